<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class moneyreceipt
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtrecamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtrecamt = New System.Windows.Forms.Label()
        Me.cmbtype = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbtype = New System.Windows.Forms.Label()
        Me.txtbalancerec = New System.Windows.Forms.TextBox()
        Me.lbl21txtbalancerec = New System.Windows.Forms.Label()
        Me.txtremarks = New System.Windows.Forms.TextBox()
        Me.lbl21txtremarks = New System.Windows.Forms.Label()
        Me.txtdisamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtdisamt = New System.Windows.Forms.Label()
        Me.txtregnook = New System.Windows.Forms.TextBox()
        Me.lbl21txtregnook = New System.Windows.Forms.Label()
        Me.Label3vou = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.txtchddno = New System.Windows.Forms.TextBox()
        Me.lbl21txtchddno = New System.Windows.Forms.Label()
        Me.txtadd1 = New System.Windows.Forms.TextBox()
        Me.lbl21txtadd1 = New System.Windows.Forms.Label()
        Me.txtdob = New System.Windows.Forms.TextBox()
        Me.lbl21txtdob = New System.Windows.Forms.Label()
        Me.txtgender = New System.Windows.Forms.TextBox()
        Me.lbl21txtgender = New System.Windows.Forms.Label()
        Me.txtage = New System.Windows.Forms.TextBox()
        Me.lbl21txtage = New System.Windows.Forms.Label()
        Me.txtrefby = New System.Windows.Forms.TextBox()
        Me.lbl21txtrefby = New System.Windows.Forms.Label()
        Me.txtpatient = New System.Windows.Forms.TextBox()
        Me.lbl21txtpatient = New System.Windows.Forms.Label()
        Me.txtmob1 = New System.Windows.Forms.TextBox()
        Me.lbl21txtmob1 = New System.Windows.Forms.Label()
        Me.txtregno = New System.Windows.Forms.TextBox()
        Me.lbl21txtregno = New System.Windows.Forms.Label()
        Me.txttotalamttest = New System.Windows.Forms.TextBox()
        Me.lbl21txttotalamttest = New System.Windows.Forms.Label()
        Me.txtadjustno = New System.Windows.Forms.TextBox()
        Me.lbl21txtadjustno = New System.Windows.Forms.Label()
        Me.lblusermake = New System.Windows.Forms.Label()
        Me.txtregmaxbillno = New System.Windows.Forms.TextBox()
        Me.lbl21txtregmaxbillno = New System.Windows.Forms.Label()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.txtregnognomanual = New System.Windows.Forms.TextBox()
        Me.lbl21txtregnognomanual = New System.Windows.Forms.Label()
        Me.txttype = New System.Windows.Forms.TextBox()
        Me.lbl21txttype = New System.Windows.Forms.Label()
        Me.txtconslant = New System.Windows.Forms.TextBox()
        Me.lbl21txtconslant = New System.Windows.Forms.Label()
        Me.txtbarcode = New System.Windows.Forms.TextBox()
        Me.lbl21txtbarcode = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.lbl21TextBox1 = New System.Windows.Forms.Label()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.cmbname = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbname = New System.Windows.Forms.Label()
        Me.txtdueamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtdueamt = New System.Windows.Forms.Label()
        Me.btnok = New System.Windows.Forms.Button()
        Me.txtrecno = New System.Windows.Forms.ComboBox()
        Me.lbl21txtrecno = New System.Windows.Forms.Label()
        Me.btnupdate = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.DateTimePicker1recdate = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker1recdate = New System.Windows.Forms.Label()
        Me.txtrecamttest = New System.Windows.Forms.TextBox()
        Me.lbl21txtrecamttest = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cmbregno = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbregno = New System.Windows.Forms.Label()
        Me.lbl21ComboBox1 = New System.Windows.Forms.Label()
        Me.lbl21ComboBox5 = New System.Windows.Forms.Label()
        Me.txtadjusttype = New System.Windows.Forms.TextBox()
        Me.lbl21txtadjusttype = New System.Windows.Forms.Label()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.TextBox1t = New System.Windows.Forms.TextBox()
        Me.lbl21TextBox1t = New System.Windows.Forms.Label()
        Me.DataGridView3testwise = New System.Windows.Forms.DataGridView()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.cmbbank = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbbank = New System.Windows.Forms.Label()
        Me.txtotherpay = New System.Windows.Forms.TextBox()
        Me.lbl21txtotherpay = New System.Windows.Forms.Label()
        Me.txtcashpay = New System.Windows.Forms.TextBox()
        Me.lbl21txtcashpay = New System.Windows.Forms.Label()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.txtprinttype = New System.Windows.Forms.TextBox()
        Me.lbl21txtprinttype = New System.Windows.Forms.Label()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.cmbsearchtype = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbsearchtype = New System.Windows.Forms.Label()
        Me.txtmanualrecno = New System.Windows.Forms.TextBox()
        Me.lbl21txtmanualrecno = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.receiptentry = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.DataGridView1recno = New System.Windows.Forms.DataGridView()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3testwise, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1recno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl21txtrecamt
        '
        Me.lbl21txtrecamt.AutoSize = True
        Me.lbl21txtrecamt.Location = New System.Drawing.Point(10, 9)
        Me.lbl21txtrecamt.Name = "lbl21txtrecamt"
        Me.lbl21txtrecamt.Text = "Received Amount"
        '
        'txtrecamt
        '
        Me.txtrecamt.Location = New System.Drawing.Point(10, 23)
        Me.txtrecamt.Name = "txtrecamt"
        Me.txtrecamt.Size = New System.Drawing.Size(160, 20)
        Me.txtrecamt.TabIndex = 0
        '
        'lbl21cmbtype
        '
        Me.lbl21cmbtype.AutoSize = True
        Me.lbl21cmbtype.Location = New System.Drawing.Point(180, 9)
        Me.lbl21cmbtype.Name = "lbl21cmbtype"
        Me.lbl21cmbtype.Text = "Cash/Other"
        '
        'cmbtype
        '
        Me.cmbtype.FormattingEnabled = True
        Me.cmbtype.Location = New System.Drawing.Point(180, 23)
        Me.cmbtype.Name = "cmbtype"
        Me.cmbtype.Size = New System.Drawing.Size(160, 21)
        Me.cmbtype.TabIndex = 1
        Me.cmbtype.Items.AddRange(New Object() {"CASH", "OTHER"})
        '
        'lbl21txtbalancerec
        '
        Me.lbl21txtbalancerec.AutoSize = True
        Me.lbl21txtbalancerec.Location = New System.Drawing.Point(350, 9)
        Me.lbl21txtbalancerec.Name = "lbl21txtbalancerec"
        Me.lbl21txtbalancerec.Text = "Net Received"
        '
        'txtbalancerec
        '
        Me.txtbalancerec.Location = New System.Drawing.Point(350, 23)
        Me.txtbalancerec.Name = "txtbalancerec"
        Me.txtbalancerec.Size = New System.Drawing.Size(160, 20)
        Me.txtbalancerec.TabIndex = 2
        '
        'lbl21txtremarks
        '
        Me.lbl21txtremarks.AutoSize = True
        Me.lbl21txtremarks.Location = New System.Drawing.Point(520, 9)
        Me.lbl21txtremarks.Name = "lbl21txtremarks"
        Me.lbl21txtremarks.Text = "Remarks"
        '
        'txtremarks
        '
        Me.txtremarks.Location = New System.Drawing.Point(520, 23)
        Me.txtremarks.Name = "txtremarks"
        Me.txtremarks.Size = New System.Drawing.Size(160, 20)
        Me.txtremarks.TabIndex = 3
        '
        'lbl21txtdisamt
        '
        Me.lbl21txtdisamt.AutoSize = True
        Me.lbl21txtdisamt.Location = New System.Drawing.Point(690, 9)
        Me.lbl21txtdisamt.Name = "lbl21txtdisamt"
        Me.lbl21txtdisamt.Text = "Discount Amount"
        '
        'txtdisamt
        '
        Me.txtdisamt.Location = New System.Drawing.Point(690, 23)
        Me.txtdisamt.Name = "txtdisamt"
        Me.txtdisamt.Size = New System.Drawing.Size(160, 20)
        Me.txtdisamt.TabIndex = 4
        '
        'lbl21txtregnook
        '
        Me.lbl21txtregnook.AutoSize = True
        Me.lbl21txtregnook.Location = New System.Drawing.Point(860, 9)
        Me.lbl21txtregnook.Name = "lbl21txtregnook"
        Me.lbl21txtregnook.Text = "Reg No"
        '
        'txtregnook
        '
        Me.txtregnook.Location = New System.Drawing.Point(860, 23)
        Me.txtregnook.Name = "txtregnook"
        Me.txtregnook.Size = New System.Drawing.Size(160, 20)
        Me.txtregnook.TabIndex = 5
        '
        'Label3vou
        '
        Me.Label3vou.Location = New System.Drawing.Point(10, 68)
        Me.Label3vou.Name = "Label3vou"
        Me.Label3vou.Size = New System.Drawing.Size(160, 20)
        Me.Label3vou.TabIndex = 6
        Me.Label3vou.Text = "RECEIPT"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnCount = 5
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(10, 453)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1.TabIndex = 7
        Me.DataGridView1.Columns(0).HeaderText = "Service"
        Me.DataGridView1.Columns(1).HeaderText = "Amount"
        Me.DataGridView1.Columns(2).HeaderText = "Receipt No"
        Me.DataGridView1.Columns(3).HeaderText = "Reg No"
        Me.DataGridView1.Columns(4).HeaderText = "Charge"
        '
        'lbl21txtchddno
        '
        Me.lbl21txtchddno.AutoSize = True
        Me.lbl21txtchddno.Location = New System.Drawing.Point(180, 54)
        Me.lbl21txtchddno.Name = "lbl21txtchddno"
        Me.lbl21txtchddno.Text = "Cheque/DD No"
        '
        'txtchddno
        '
        Me.txtchddno.Location = New System.Drawing.Point(180, 68)
        Me.txtchddno.Name = "txtchddno"
        Me.txtchddno.Size = New System.Drawing.Size(160, 20)
        Me.txtchddno.TabIndex = 8
        '
        'lbl21txtadd1
        '
        Me.lbl21txtadd1.AutoSize = True
        Me.lbl21txtadd1.Location = New System.Drawing.Point(350, 54)
        Me.lbl21txtadd1.Name = "lbl21txtadd1"
        Me.lbl21txtadd1.Text = "Address"
        '
        'txtadd1
        '
        Me.txtadd1.Location = New System.Drawing.Point(350, 68)
        Me.txtadd1.Name = "txtadd1"
        Me.txtadd1.Size = New System.Drawing.Size(160, 20)
        Me.txtadd1.TabIndex = 9
        '
        'lbl21txtdob
        '
        Me.lbl21txtdob.AutoSize = True
        Me.lbl21txtdob.Location = New System.Drawing.Point(520, 54)
        Me.lbl21txtdob.Name = "lbl21txtdob"
        Me.lbl21txtdob.Text = "Date of Birth"
        '
        'txtdob
        '
        Me.txtdob.Location = New System.Drawing.Point(520, 68)
        Me.txtdob.Name = "txtdob"
        Me.txtdob.Size = New System.Drawing.Size(160, 20)
        Me.txtdob.TabIndex = 10
        '
        'lbl21txtgender
        '
        Me.lbl21txtgender.AutoSize = True
        Me.lbl21txtgender.Location = New System.Drawing.Point(690, 54)
        Me.lbl21txtgender.Name = "lbl21txtgender"
        Me.lbl21txtgender.Text = "Gender"
        '
        'txtgender
        '
        Me.txtgender.Location = New System.Drawing.Point(690, 68)
        Me.txtgender.Name = "txtgender"
        Me.txtgender.Size = New System.Drawing.Size(160, 20)
        Me.txtgender.TabIndex = 11
        '
        'lbl21txtage
        '
        Me.lbl21txtage.AutoSize = True
        Me.lbl21txtage.Location = New System.Drawing.Point(860, 54)
        Me.lbl21txtage.Name = "lbl21txtage"
        Me.lbl21txtage.Text = "Age"
        '
        'txtage
        '
        Me.txtage.Location = New System.Drawing.Point(860, 68)
        Me.txtage.Name = "txtage"
        Me.txtage.Size = New System.Drawing.Size(160, 20)
        Me.txtage.TabIndex = 12
        '
        'lbl21txtrefby
        '
        Me.lbl21txtrefby.AutoSize = True
        Me.lbl21txtrefby.Location = New System.Drawing.Point(10, 99)
        Me.lbl21txtrefby.Name = "lbl21txtrefby"
        Me.lbl21txtrefby.Text = "Ref. By"
        '
        'txtrefby
        '
        Me.txtrefby.Location = New System.Drawing.Point(10, 113)
        Me.txtrefby.Name = "txtrefby"
        Me.txtrefby.Size = New System.Drawing.Size(160, 20)
        Me.txtrefby.TabIndex = 13
        '
        'lbl21txtpatient
        '
        Me.lbl21txtpatient.AutoSize = True
        Me.lbl21txtpatient.Location = New System.Drawing.Point(180, 99)
        Me.lbl21txtpatient.Name = "lbl21txtpatient"
        Me.lbl21txtpatient.Text = "Patient"
        '
        'txtpatient
        '
        Me.txtpatient.Location = New System.Drawing.Point(180, 113)
        Me.txtpatient.Name = "txtpatient"
        Me.txtpatient.Size = New System.Drawing.Size(160, 20)
        Me.txtpatient.TabIndex = 14
        '
        'lbl21txtmob1
        '
        Me.lbl21txtmob1.AutoSize = True
        Me.lbl21txtmob1.Location = New System.Drawing.Point(350, 99)
        Me.lbl21txtmob1.Name = "lbl21txtmob1"
        Me.lbl21txtmob1.Text = "Mobile 1"
        '
        'txtmob1
        '
        Me.txtmob1.Location = New System.Drawing.Point(350, 113)
        Me.txtmob1.Name = "txtmob1"
        Me.txtmob1.Size = New System.Drawing.Size(160, 20)
        Me.txtmob1.TabIndex = 15
        '
        'lbl21txtregno
        '
        Me.lbl21txtregno.AutoSize = True
        Me.lbl21txtregno.Location = New System.Drawing.Point(520, 99)
        Me.lbl21txtregno.Name = "lbl21txtregno"
        Me.lbl21txtregno.Text = "Reg No"
        '
        'txtregno
        '
        Me.txtregno.Location = New System.Drawing.Point(520, 113)
        Me.txtregno.Name = "txtregno"
        Me.txtregno.Size = New System.Drawing.Size(160, 20)
        Me.txtregno.TabIndex = 16
        '
        'lbl21txttotalamttest
        '
        Me.lbl21txttotalamttest.AutoSize = True
        Me.lbl21txttotalamttest.Location = New System.Drawing.Point(690, 99)
        Me.lbl21txttotalamttest.Name = "lbl21txttotalamttest"
        Me.lbl21txttotalamttest.Text = "Total of Lines"
        '
        'txttotalamttest
        '
        Me.txttotalamttest.Location = New System.Drawing.Point(690, 113)
        Me.txttotalamttest.Name = "txttotalamttest"
        Me.txttotalamttest.Size = New System.Drawing.Size(160, 20)
        Me.txttotalamttest.TabIndex = 17
        '
        'lbl21txtadjustno
        '
        Me.lbl21txtadjustno.AutoSize = True
        Me.lbl21txtadjustno.Location = New System.Drawing.Point(860, 99)
        Me.lbl21txtadjustno.Name = "lbl21txtadjustno"
        Me.lbl21txtadjustno.Text = "Adjust No"
        '
        'txtadjustno
        '
        Me.txtadjustno.Location = New System.Drawing.Point(860, 113)
        Me.txtadjustno.Name = "txtadjustno"
        Me.txtadjustno.Size = New System.Drawing.Size(160, 20)
        Me.txtadjustno.TabIndex = 18
        '
        'lblusermake
        '
        Me.lblusermake.Location = New System.Drawing.Point(10, 158)
        Me.lblusermake.Name = "lblusermake"
        Me.lblusermake.Size = New System.Drawing.Size(160, 20)
        Me.lblusermake.TabIndex = 19
        Me.lblusermake.Text = ""
        '
        'lbl21txtregmaxbillno
        '
        Me.lbl21txtregmaxbillno.AutoSize = True
        Me.lbl21txtregmaxbillno.Location = New System.Drawing.Point(180, 144)
        Me.lbl21txtregmaxbillno.Name = "lbl21txtregmaxbillno"
        Me.lbl21txtregmaxbillno.Text = "Bill No"
        '
        'txtregmaxbillno
        '
        Me.txtregmaxbillno.Location = New System.Drawing.Point(180, 158)
        Me.txtregmaxbillno.Name = "txtregmaxbillno"
        Me.txtregmaxbillno.Size = New System.Drawing.Size(160, 20)
        Me.txtregmaxbillno.TabIndex = 20
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(350, 158)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(160, 20)
        Me.RadioButton1.TabIndex = 21
        Me.RadioButton1.Text = "Load Receipt On Pick"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'lbl21txtregnognomanual
        '
        Me.lbl21txtregnognomanual.AutoSize = True
        Me.lbl21txtregnognomanual.Location = New System.Drawing.Point(520, 144)
        Me.lbl21txtregnognomanual.Name = "lbl21txtregnognomanual"
        Me.lbl21txtregnognomanual.Text = "Manual Reg No"
        '
        'txtregnognomanual
        '
        Me.txtregnognomanual.Location = New System.Drawing.Point(520, 158)
        Me.txtregnognomanual.Name = "txtregnognomanual"
        Me.txtregnognomanual.Size = New System.Drawing.Size(160, 20)
        Me.txtregnognomanual.TabIndex = 22
        '
        'lbl21txttype
        '
        Me.lbl21txttype.AutoSize = True
        Me.lbl21txttype.Location = New System.Drawing.Point(690, 144)
        Me.lbl21txttype.Name = "lbl21txttype"
        Me.lbl21txttype.Text = "Patient Type"
        '
        'txttype
        '
        Me.txttype.Location = New System.Drawing.Point(690, 158)
        Me.txttype.Name = "txttype"
        Me.txttype.Size = New System.Drawing.Size(160, 20)
        Me.txttype.TabIndex = 23
        '
        'lbl21txtconslant
        '
        Me.lbl21txtconslant.AutoSize = True
        Me.lbl21txtconslant.Location = New System.Drawing.Point(860, 144)
        Me.lbl21txtconslant.Name = "lbl21txtconslant"
        Me.lbl21txtconslant.Text = "Consultant"
        '
        'txtconslant
        '
        Me.txtconslant.Location = New System.Drawing.Point(860, 158)
        Me.txtconslant.Name = "txtconslant"
        Me.txtconslant.Size = New System.Drawing.Size(160, 20)
        Me.txtconslant.TabIndex = 24
        '
        'lbl21txtbarcode
        '
        Me.lbl21txtbarcode.AutoSize = True
        Me.lbl21txtbarcode.Location = New System.Drawing.Point(10, 189)
        Me.lbl21txtbarcode.Name = "lbl21txtbarcode"
        Me.lbl21txtbarcode.Text = "Barcode"
        '
        'txtbarcode
        '
        Me.txtbarcode.Location = New System.Drawing.Point(10, 203)
        Me.txtbarcode.Name = "txtbarcode"
        Me.txtbarcode.Size = New System.Drawing.Size(160, 20)
        Me.txtbarcode.TabIndex = 25
        '
        'lbl21TextBox1
        '
        Me.lbl21TextBox1.AutoSize = True
        Me.lbl21TextBox1.Location = New System.Drawing.Point(180, 189)
        Me.lbl21TextBox1.Name = "lbl21TextBox1"
        Me.lbl21TextBox1.Text = "Reg No (Enter)"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(180, 203)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(160, 20)
        Me.TextBox1.TabIndex = 26
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(350, 203)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox3.TabIndex = 27
        Me.CheckBox3.Text = "CheckBox3"
        Me.CheckBox3.Visible = False
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(520, 203)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(160, 20)
        Me.RadioButton2.TabIndex = 28
        Me.RadioButton2.Text = "Patient List"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'lbl21cmbname
        '
        Me.lbl21cmbname.AutoSize = True
        Me.lbl21cmbname.Location = New System.Drawing.Point(690, 189)
        Me.lbl21cmbname.Name = "lbl21cmbname"
        Me.lbl21cmbname.Text = "Name"
        '
        'cmbname
        '
        Me.cmbname.FormattingEnabled = True
        Me.cmbname.Location = New System.Drawing.Point(690, 203)
        Me.cmbname.Name = "cmbname"
        Me.cmbname.Size = New System.Drawing.Size(160, 21)
        Me.cmbname.TabIndex = 29
        '
        'lbl21txtdueamt
        '
        Me.lbl21txtdueamt.AutoSize = True
        Me.lbl21txtdueamt.Location = New System.Drawing.Point(860, 189)
        Me.lbl21txtdueamt.Name = "lbl21txtdueamt"
        Me.lbl21txtdueamt.Text = "Due Amount"
        Me.lbl21txtdueamt.Visible = False
        '
        'txtdueamt
        '
        Me.txtdueamt.Location = New System.Drawing.Point(860, 203)
        Me.txtdueamt.Name = "txtdueamt"
        Me.txtdueamt.Size = New System.Drawing.Size(160, 20)
        Me.txtdueamt.TabIndex = 30
        '
        'btnok
        '
        Me.btnok.Location = New System.Drawing.Point(10, 248)
        Me.btnok.Name = "btnok"
        Me.btnok.Size = New System.Drawing.Size(160, 25)
        Me.btnok.TabIndex = 31
        Me.btnok.Text = "Ok"
        Me.btnok.UseVisualStyleBackColor = True
        '
        'lbl21txtrecno
        '
        Me.lbl21txtrecno.AutoSize = True
        Me.lbl21txtrecno.Location = New System.Drawing.Point(180, 234)
        Me.lbl21txtrecno.Name = "lbl21txtrecno"
        Me.lbl21txtrecno.Text = "Received No"
        '
        'txtrecno
        '
        Me.txtrecno.FormattingEnabled = True
        Me.txtrecno.Location = New System.Drawing.Point(180, 248)
        Me.txtrecno.Name = "txtrecno"
        Me.txtrecno.Size = New System.Drawing.Size(160, 21)
        Me.txtrecno.TabIndex = 32
        '
        'btnupdate
        '
        Me.btnupdate.Location = New System.Drawing.Point(350, 248)
        Me.btnupdate.Name = "btnupdate"
        Me.btnupdate.Size = New System.Drawing.Size(160, 25)
        Me.btnupdate.TabIndex = 33
        Me.btnupdate.Text = "Update"
        Me.btnupdate.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(520, 248)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(160, 25)
        Me.Button1.TabIndex = 34
        Me.Button1.Text = "Delete"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'lbl21DateTimePicker1recdate
        '
        Me.lbl21DateTimePicker1recdate.AutoSize = True
        Me.lbl21DateTimePicker1recdate.Location = New System.Drawing.Point(690, 234)
        Me.lbl21DateTimePicker1recdate.Name = "lbl21DateTimePicker1recdate"
        Me.lbl21DateTimePicker1recdate.Text = "Received Date"
        '
        'DateTimePicker1recdate
        '
        Me.DateTimePicker1recdate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1recdate.Location = New System.Drawing.Point(690, 248)
        Me.DateTimePicker1recdate.Name = "DateTimePicker1recdate"
        Me.DateTimePicker1recdate.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker1recdate.TabIndex = 35
        '
        'lbl21txtrecamttest
        '
        Me.lbl21txtrecamttest.AutoSize = True
        Me.lbl21txtrecamttest.Location = New System.Drawing.Point(860, 234)
        Me.lbl21txtrecamttest.Name = "lbl21txtrecamttest"
        Me.lbl21txtrecamttest.Text = "Line Amount"
        '
        'txtrecamttest
        '
        Me.txtrecamttest.Location = New System.Drawing.Point(860, 248)
        Me.txtrecamttest.Name = "txtrecamttest"
        Me.txtrecamttest.Size = New System.Drawing.Size(160, 20)
        Me.txtrecamttest.TabIndex = 36
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(10, 293)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox1.TabIndex = 37
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(520, 453)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox2.TabIndex = 38
        Me.GroupBox2.Text = "Receipt Details"
        '
        'lbl21ComboBox1
        '
        Me.lbl21ComboBox1.AutoSize = True
        Me.lbl21ComboBox1.Location = New System.Drawing.Point(10, 279)
        Me.lbl21ComboBox1.Name = "lbl21ComboBox1"
        Me.lbl21ComboBox1.Text = "Service"
        '
        'lbl21ComboBox5
        '
        Me.lbl21ComboBox5.AutoSize = True
        Me.lbl21ComboBox5.Location = New System.Drawing.Point(520, 279)
        Me.lbl21ComboBox5.Name = "lbl21ComboBox5"
        Me.lbl21ComboBox5.Text = "Company"
        '
        'lbl21cmbregno
        '
        Me.lbl21cmbregno.AutoSize = True
        Me.lbl21cmbregno.Location = New System.Drawing.Point(180, 279)
        Me.lbl21cmbregno.Name = "lbl21cmbregno"
        Me.lbl21cmbregno.Text = "Reg No"
        Me.lbl21cmbregno.Visible = False
        '
        'cmbregno
        '
        Me.cmbregno.FormattingEnabled = True
        Me.cmbregno.Location = New System.Drawing.Point(180, 293)
        Me.cmbregno.Name = "cmbregno"
        Me.cmbregno.Size = New System.Drawing.Size(160, 21)
        Me.cmbregno.TabIndex = 39
        '
        'lbl21txtadjusttype
        '
        Me.lbl21txtadjusttype.AutoSize = True
        Me.lbl21txtadjusttype.Location = New System.Drawing.Point(350, 279)
        Me.lbl21txtadjusttype.Name = "lbl21txtadjusttype"
        Me.lbl21txtadjusttype.Text = "Adjust Type"
        '
        'txtadjusttype
        '
        Me.txtadjusttype.Location = New System.Drawing.Point(350, 293)
        Me.txtadjusttype.Name = "txtadjusttype"
        Me.txtadjusttype.Size = New System.Drawing.Size(160, 20)
        Me.txtadjusttype.TabIndex = 40
        '
        'ComboBox5
        '
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Location = New System.Drawing.Point(520, 293)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox5.TabIndex = 41
        '
        'lbl21TextBox1t
        '
        Me.lbl21TextBox1t.AutoSize = True
        Me.lbl21TextBox1t.Location = New System.Drawing.Point(690, 279)
        Me.lbl21TextBox1t.Name = "lbl21TextBox1t"
        Me.lbl21TextBox1t.Text = "Screen Type"
        '
        'TextBox1t
        '
        Me.TextBox1t.Location = New System.Drawing.Point(690, 293)
        Me.TextBox1t.Name = "TextBox1t"
        Me.TextBox1t.Size = New System.Drawing.Size(160, 20)
        Me.TextBox1t.TabIndex = 42
        '
        'DataGridView3testwise
        '
        Me.DataGridView3testwise.AllowUserToAddRows = False
        Me.DataGridView3testwise.ColumnCount = 8
        Me.DataGridView3testwise.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3testwise.Location = New System.Drawing.Point(10, 643)
        Me.DataGridView3testwise.Name = "DataGridView3testwise"
        Me.DataGridView3testwise.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView3testwise.TabIndex = 43
        '
        'GroupBox5
        '
        Me.GroupBox5.Location = New System.Drawing.Point(520, 643)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox5.TabIndex = 44
        Me.GroupBox5.Text = "GroupBox5"
        Me.GroupBox5.Visible = False
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(860, 293)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(160, 20)
        Me.TextBox4.TabIndex = 45
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(10, 338)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(160, 20)
        Me.TextBox5.TabIndex = 46
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(180, 338)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(160, 25)
        Me.Button7.TabIndex = 47
        Me.Button7.Text = "Add"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(350, 338)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(160, 25)
        Me.Button10.TabIndex = 48
        Me.Button10.Text = "Re-Print"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Location = New System.Drawing.Point(10, 833)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox6.TabIndex = 49
        Me.GroupBox6.Text = "GroupBox6"
        Me.GroupBox6.Visible = False
        '
        'lbl21cmbbank
        '
        Me.lbl21cmbbank.AutoSize = True
        Me.lbl21cmbbank.Location = New System.Drawing.Point(520, 324)
        Me.lbl21cmbbank.Name = "lbl21cmbbank"
        Me.lbl21cmbbank.Text = "Bank"
        '
        'cmbbank
        '
        Me.cmbbank.FormattingEnabled = True
        Me.cmbbank.Location = New System.Drawing.Point(520, 338)
        Me.cmbbank.Name = "cmbbank"
        Me.cmbbank.Size = New System.Drawing.Size(160, 21)
        Me.cmbbank.TabIndex = 50
        '
        'lbl21txtotherpay
        '
        Me.lbl21txtotherpay.AutoSize = True
        Me.lbl21txtotherpay.Location = New System.Drawing.Point(690, 324)
        Me.lbl21txtotherpay.Name = "lbl21txtotherpay"
        Me.lbl21txtotherpay.Text = "Other Pay"
        '
        'txtotherpay
        '
        Me.txtotherpay.Location = New System.Drawing.Point(690, 338)
        Me.txtotherpay.Name = "txtotherpay"
        Me.txtotherpay.Size = New System.Drawing.Size(160, 20)
        Me.txtotherpay.TabIndex = 51
        '
        'lbl21txtcashpay
        '
        Me.lbl21txtcashpay.AutoSize = True
        Me.lbl21txtcashpay.Location = New System.Drawing.Point(860, 324)
        Me.lbl21txtcashpay.Name = "lbl21txtcashpay"
        Me.lbl21txtcashpay.Text = "Cash Pay"
        '
        'txtcashpay
        '
        Me.txtcashpay.Location = New System.Drawing.Point(860, 338)
        Me.txtcashpay.Name = "txtcashpay"
        Me.txtcashpay.Size = New System.Drawing.Size(160, 20)
        Me.txtcashpay.TabIndex = 52
        '
        'RadioButton5
        '
        Me.RadioButton5.Location = New System.Drawing.Point(10, 383)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(160, 20)
        Me.RadioButton5.TabIndex = 53
        Me.RadioButton5.Text = "By Reg No"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'lbl21txtprinttype
        '
        Me.lbl21txtprinttype.AutoSize = True
        Me.lbl21txtprinttype.Location = New System.Drawing.Point(180, 369)
        Me.lbl21txtprinttype.Name = "lbl21txtprinttype"
        Me.lbl21txtprinttype.Text = "Print Type"
        '
        'txtprinttype
        '
        Me.txtprinttype.Location = New System.Drawing.Point(180, 383)
        Me.txtprinttype.Name = "txtprinttype"
        Me.txtprinttype.Size = New System.Drawing.Size(160, 20)
        Me.txtprinttype.TabIndex = 54
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(350, 383)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox4.TabIndex = 55
        Me.CheckBox4.Text = "CheckBox4"
        Me.CheckBox4.Visible = False
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'lbl21cmbsearchtype
        '
        Me.lbl21cmbsearchtype.AutoSize = True
        Me.lbl21cmbsearchtype.Location = New System.Drawing.Point(520, 369)
        Me.lbl21cmbsearchtype.Name = "lbl21cmbsearchtype"
        Me.lbl21cmbsearchtype.Text = "Search Type"
        '
        'cmbsearchtype
        '
        Me.cmbsearchtype.FormattingEnabled = True
        Me.cmbsearchtype.Location = New System.Drawing.Point(520, 383)
        Me.cmbsearchtype.Name = "cmbsearchtype"
        Me.cmbsearchtype.Size = New System.Drawing.Size(160, 21)
        Me.cmbsearchtype.TabIndex = 56
        Me.cmbsearchtype.Items.AddRange(New Object() {"REGNO", "M.REG"})
        Me.cmbsearchtype.Text = "REGNO"
        '
        'lbl21txtmanualrecno
        '
        Me.lbl21txtmanualrecno.AutoSize = True
        Me.lbl21txtmanualrecno.Location = New System.Drawing.Point(690, 369)
        Me.lbl21txtmanualrecno.Name = "lbl21txtmanualrecno"
        Me.lbl21txtmanualrecno.Text = "Manual Received No"
        Me.lbl21txtmanualrecno.Visible = False
        '
        'txtmanualrecno
        '
        Me.txtmanualrecno.Location = New System.Drawing.Point(690, 383)
        Me.txtmanualrecno.Name = "txtmanualrecno"
        Me.txtmanualrecno.Size = New System.Drawing.Size(160, 20)
        Me.txtmanualrecno.TabIndex = 57
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(860, 383)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(160, 20)
        Me.Label3.TabIndex = 58
        Me.Label3.Text = "Label3"
        Me.Label3.Visible = False
        '
        'receiptentry
        '
        Me.receiptentry.Location = New System.Drawing.Point(10, 413)
        Me.receiptentry.Name = "receiptentry"
        Me.receiptentry.Size = New System.Drawing.Size(160, 25)
        Me.receiptentry.TabIndex = 59
        Me.receiptentry.Text = "Open Receipt"
        Me.receiptentry.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(180, 413)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(160, 25)
        Me.Button2.TabIndex = 60
        Me.Button2.Text = "New Receipt"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'DataGridView1recno
        '
        Me.DataGridView1recno.AllowUserToAddRows = False
        Me.DataGridView1recno.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1recno.Location = New System.Drawing.Point(350, 833)
        Me.DataGridView1recno.Name = "DataGridView1recno"
        Me.DataGridView1recno.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1recno.TabIndex = 61
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(10, 1023)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView2.TabIndex = 62
        '
        'moneyreceipt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1040, 835)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.DataGridView1recno)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.receiptentry)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtmanualrecno)
        Me.Controls.Add(Me.lbl21txtmanualrecno)
        Me.Controls.Add(Me.cmbsearchtype)
        Me.Controls.Add(Me.lbl21cmbsearchtype)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.txtprinttype)
        Me.Controls.Add(Me.lbl21txtprinttype)
        Me.Controls.Add(Me.RadioButton5)
        Me.Controls.Add(Me.txtcashpay)
        Me.Controls.Add(Me.lbl21txtcashpay)
        Me.Controls.Add(Me.txtotherpay)
        Me.Controls.Add(Me.lbl21txtotherpay)
        Me.Controls.Add(Me.cmbbank)
        Me.Controls.Add(Me.lbl21cmbbank)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.DataGridView3testwise)
        Me.Controls.Add(Me.TextBox1t)
        Me.Controls.Add(Me.lbl21TextBox1t)
        Me.Controls.Add(Me.ComboBox5)
        Me.Controls.Add(Me.lbl21ComboBox5)
        Me.Controls.Add(Me.txtadjusttype)
        Me.Controls.Add(Me.lbl21txtadjusttype)
        Me.Controls.Add(Me.cmbregno)
        Me.Controls.Add(Me.lbl21cmbregno)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.lbl21ComboBox1)
        Me.Controls.Add(Me.txtrecamttest)
        Me.Controls.Add(Me.lbl21txtrecamttest)
        Me.Controls.Add(Me.DateTimePicker1recdate)
        Me.Controls.Add(Me.lbl21DateTimePicker1recdate)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnupdate)
        Me.Controls.Add(Me.txtrecno)
        Me.Controls.Add(Me.lbl21txtrecno)
        Me.Controls.Add(Me.btnok)
        Me.Controls.Add(Me.txtdueamt)
        Me.Controls.Add(Me.lbl21txtdueamt)
        Me.Controls.Add(Me.cmbname)
        Me.Controls.Add(Me.lbl21cmbname)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.lbl21TextBox1)
        Me.Controls.Add(Me.txtbarcode)
        Me.Controls.Add(Me.lbl21txtbarcode)
        Me.Controls.Add(Me.txtconslant)
        Me.Controls.Add(Me.lbl21txtconslant)
        Me.Controls.Add(Me.txttype)
        Me.Controls.Add(Me.lbl21txttype)
        Me.Controls.Add(Me.txtregnognomanual)
        Me.Controls.Add(Me.lbl21txtregnognomanual)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.txtregmaxbillno)
        Me.Controls.Add(Me.lbl21txtregmaxbillno)
        Me.Controls.Add(Me.lblusermake)
        Me.Controls.Add(Me.txtadjustno)
        Me.Controls.Add(Me.lbl21txtadjustno)
        Me.Controls.Add(Me.txttotalamttest)
        Me.Controls.Add(Me.lbl21txttotalamttest)
        Me.Controls.Add(Me.txtregno)
        Me.Controls.Add(Me.lbl21txtregno)
        Me.Controls.Add(Me.txtmob1)
        Me.Controls.Add(Me.lbl21txtmob1)
        Me.Controls.Add(Me.txtpatient)
        Me.Controls.Add(Me.lbl21txtpatient)
        Me.Controls.Add(Me.txtrefby)
        Me.Controls.Add(Me.lbl21txtrefby)
        Me.Controls.Add(Me.txtage)
        Me.Controls.Add(Me.lbl21txtage)
        Me.Controls.Add(Me.txtgender)
        Me.Controls.Add(Me.lbl21txtgender)
        Me.Controls.Add(Me.txtdob)
        Me.Controls.Add(Me.lbl21txtdob)
        Me.Controls.Add(Me.txtadd1)
        Me.Controls.Add(Me.lbl21txtadd1)
        Me.Controls.Add(Me.txtchddno)
        Me.Controls.Add(Me.lbl21txtchddno)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Label3vou)
        Me.Controls.Add(Me.txtregnook)
        Me.Controls.Add(Me.lbl21txtregnook)
        Me.Controls.Add(Me.txtdisamt)
        Me.Controls.Add(Me.lbl21txtdisamt)
        Me.Controls.Add(Me.txtremarks)
        Me.Controls.Add(Me.lbl21txtremarks)
        Me.Controls.Add(Me.txtbalancerec)
        Me.Controls.Add(Me.lbl21txtbalancerec)
        Me.Controls.Add(Me.cmbtype)
        Me.Controls.Add(Me.lbl21cmbtype)
        Me.Controls.Add(Me.txtrecamt)
        Me.Controls.Add(Me.lbl21txtrecamt)
        Me.Name = "moneyreceipt"
        Me.Text = "Money Receipt"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3testwise, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1recno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents lbl21txtrecamt As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbtype As System.Windows.Forms.Label
    Friend WithEvents lbl21txtbalancerec As System.Windows.Forms.Label
    Friend WithEvents lbl21txtremarks As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdisamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtregnook As System.Windows.Forms.Label
    Friend WithEvents lbl21txtchddno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtadd1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdob As System.Windows.Forms.Label
    Friend WithEvents lbl21txtgender As System.Windows.Forms.Label
    Friend WithEvents lbl21txtage As System.Windows.Forms.Label
    Friend WithEvents lbl21txtrefby As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpatient As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmob1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtregno As System.Windows.Forms.Label
    Friend WithEvents lbl21txttotalamttest As System.Windows.Forms.Label
    Friend WithEvents lbl21txtadjustno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtregmaxbillno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtregnognomanual As System.Windows.Forms.Label
    Friend WithEvents lbl21txttype As System.Windows.Forms.Label
    Friend WithEvents lbl21txtconslant As System.Windows.Forms.Label
    Friend WithEvents lbl21txtbarcode As System.Windows.Forms.Label
    Friend WithEvents lbl21TextBox1 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdueamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtrecno As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker1recdate As System.Windows.Forms.Label
    Friend WithEvents lbl21txtrecamttest As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbregno As System.Windows.Forms.Label
    Friend WithEvents lbl21ComboBox1 As System.Windows.Forms.Label
    Friend WithEvents lbl21ComboBox5 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtadjusttype As System.Windows.Forms.Label
    Friend WithEvents lbl21TextBox1t As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbbank As System.Windows.Forms.Label
    Friend WithEvents lbl21txtotherpay As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcashpay As System.Windows.Forms.Label
    Friend WithEvents lbl21txtprinttype As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbsearchtype As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmanualrecno As System.Windows.Forms.Label

    Friend WithEvents receiptentry As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1recno As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
End Class
