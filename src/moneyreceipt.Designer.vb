<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class moneyreceipt
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtrecamt = New System.Windows.Forms.TextBox()
        Me.cmbtype = New System.Windows.Forms.ComboBox()
        Me.txtbalancerec = New System.Windows.Forms.TextBox()
        Me.txtremarks = New System.Windows.Forms.TextBox()
        Me.txtdisamt = New System.Windows.Forms.TextBox()
        Me.txtregnook = New System.Windows.Forms.TextBox()
        Me.Label3vou = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.txtchddno = New System.Windows.Forms.TextBox()
        Me.txtadd1 = New System.Windows.Forms.TextBox()
        Me.txtdob = New System.Windows.Forms.TextBox()
        Me.txtgender = New System.Windows.Forms.TextBox()
        Me.txtage = New System.Windows.Forms.TextBox()
        Me.txtrefby = New System.Windows.Forms.TextBox()
        Me.txtpatient = New System.Windows.Forms.TextBox()
        Me.txtmob1 = New System.Windows.Forms.TextBox()
        Me.txtregno = New System.Windows.Forms.TextBox()
        Me.txttotalamttest = New System.Windows.Forms.TextBox()
        Me.txtadjustno = New System.Windows.Forms.TextBox()
        Me.lblusermake = New System.Windows.Forms.Label()
        Me.txtregmaxbillno = New System.Windows.Forms.TextBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.txtregnognomanual = New System.Windows.Forms.TextBox()
        Me.txttype = New System.Windows.Forms.TextBox()
        Me.txtconslant = New System.Windows.Forms.TextBox()
        Me.txtbarcode = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.cmbname = New System.Windows.Forms.ComboBox()
        Me.txtdueamt = New System.Windows.Forms.TextBox()
        Me.btnok = New System.Windows.Forms.Button()
        Me.txtrecno = New System.Windows.Forms.ComboBox()
        Me.btnupdate = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.DateTimePicker1recdate = New System.Windows.Forms.DateTimePicker()
        Me.txtrecamttest = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cmbregno = New System.Windows.Forms.ComboBox()
        Me.txtadjusttype = New System.Windows.Forms.TextBox()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.TextBox1t = New System.Windows.Forms.TextBox()
        Me.DataGridView3testwise = New System.Windows.Forms.DataGridView()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.cmbbank = New System.Windows.Forms.ComboBox()
        Me.txtotherpay = New System.Windows.Forms.TextBox()
        Me.txtcashpay = New System.Windows.Forms.TextBox()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.txtprinttype = New System.Windows.Forms.TextBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.cmbsearchtype = New System.Windows.Forms.ComboBox()
        Me.txtmanualrecno = New System.Windows.Forms.TextBox()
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
        'txtrecamt
        '
        Me.txtrecamt.Location = New System.Drawing.Point(10, 8)
        Me.txtrecamt.Name = "txtrecamt"
        Me.txtrecamt.Size = New System.Drawing.Size(160, 20)
        Me.txtrecamt.TabIndex = 0
        '
        'cmbtype
        '
        Me.cmbtype.FormattingEnabled = True
        Me.cmbtype.Location = New System.Drawing.Point(180, 8)
        Me.cmbtype.Name = "cmbtype"
        Me.cmbtype.Size = New System.Drawing.Size(160, 21)
        Me.cmbtype.TabIndex = 1
        '
        'txtbalancerec
        '
        Me.txtbalancerec.Location = New System.Drawing.Point(350, 8)
        Me.txtbalancerec.Name = "txtbalancerec"
        Me.txtbalancerec.Size = New System.Drawing.Size(160, 20)
        Me.txtbalancerec.TabIndex = 2
        '
        'txtremarks
        '
        Me.txtremarks.Location = New System.Drawing.Point(520, 8)
        Me.txtremarks.Name = "txtremarks"
        Me.txtremarks.Size = New System.Drawing.Size(160, 20)
        Me.txtremarks.TabIndex = 3
        '
        'txtdisamt
        '
        Me.txtdisamt.Location = New System.Drawing.Point(690, 8)
        Me.txtdisamt.Name = "txtdisamt"
        Me.txtdisamt.Size = New System.Drawing.Size(160, 20)
        Me.txtdisamt.TabIndex = 4
        '
        'txtregnook
        '
        Me.txtregnook.Location = New System.Drawing.Point(860, 8)
        Me.txtregnook.Name = "txtregnook"
        Me.txtregnook.Size = New System.Drawing.Size(160, 20)
        Me.txtregnook.TabIndex = 5
        '
        'Label3vou
        '
        Me.Label3vou.Location = New System.Drawing.Point(10, 38)
        Me.Label3vou.Name = "Label3vou"
        Me.Label3vou.Size = New System.Drawing.Size(160, 20)
        Me.Label3vou.TabIndex = 6
        Me.Label3vou.Text = "Label3vou"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnCount = 5
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(10, 318)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1.TabIndex = 7
        '
        'txtchddno
        '
        Me.txtchddno.Location = New System.Drawing.Point(180, 38)
        Me.txtchddno.Name = "txtchddno"
        Me.txtchddno.Size = New System.Drawing.Size(160, 20)
        Me.txtchddno.TabIndex = 8
        '
        'txtadd1
        '
        Me.txtadd1.Location = New System.Drawing.Point(350, 38)
        Me.txtadd1.Name = "txtadd1"
        Me.txtadd1.Size = New System.Drawing.Size(160, 20)
        Me.txtadd1.TabIndex = 9
        '
        'txtdob
        '
        Me.txtdob.Location = New System.Drawing.Point(520, 38)
        Me.txtdob.Name = "txtdob"
        Me.txtdob.Size = New System.Drawing.Size(160, 20)
        Me.txtdob.TabIndex = 10
        '
        'txtgender
        '
        Me.txtgender.Location = New System.Drawing.Point(690, 38)
        Me.txtgender.Name = "txtgender"
        Me.txtgender.Size = New System.Drawing.Size(160, 20)
        Me.txtgender.TabIndex = 11
        '
        'txtage
        '
        Me.txtage.Location = New System.Drawing.Point(860, 38)
        Me.txtage.Name = "txtage"
        Me.txtage.Size = New System.Drawing.Size(160, 20)
        Me.txtage.TabIndex = 12
        '
        'txtrefby
        '
        Me.txtrefby.Location = New System.Drawing.Point(10, 68)
        Me.txtrefby.Name = "txtrefby"
        Me.txtrefby.Size = New System.Drawing.Size(160, 20)
        Me.txtrefby.TabIndex = 13
        '
        'txtpatient
        '
        Me.txtpatient.Location = New System.Drawing.Point(180, 68)
        Me.txtpatient.Name = "txtpatient"
        Me.txtpatient.Size = New System.Drawing.Size(160, 20)
        Me.txtpatient.TabIndex = 14
        '
        'txtmob1
        '
        Me.txtmob1.Location = New System.Drawing.Point(350, 68)
        Me.txtmob1.Name = "txtmob1"
        Me.txtmob1.Size = New System.Drawing.Size(160, 20)
        Me.txtmob1.TabIndex = 15
        '
        'txtregno
        '
        Me.txtregno.Location = New System.Drawing.Point(520, 68)
        Me.txtregno.Name = "txtregno"
        Me.txtregno.Size = New System.Drawing.Size(160, 20)
        Me.txtregno.TabIndex = 16
        '
        'txttotalamttest
        '
        Me.txttotalamttest.Location = New System.Drawing.Point(690, 68)
        Me.txttotalamttest.Name = "txttotalamttest"
        Me.txttotalamttest.Size = New System.Drawing.Size(160, 20)
        Me.txttotalamttest.TabIndex = 17
        '
        'txtadjustno
        '
        Me.txtadjustno.Location = New System.Drawing.Point(860, 68)
        Me.txtadjustno.Name = "txtadjustno"
        Me.txtadjustno.Size = New System.Drawing.Size(160, 20)
        Me.txtadjustno.TabIndex = 18
        '
        'lblusermake
        '
        Me.lblusermake.Location = New System.Drawing.Point(10, 98)
        Me.lblusermake.Name = "lblusermake"
        Me.lblusermake.Size = New System.Drawing.Size(160, 20)
        Me.lblusermake.TabIndex = 19
        Me.lblusermake.Text = "Usermake"
        '
        'txtregmaxbillno
        '
        Me.txtregmaxbillno.Location = New System.Drawing.Point(180, 98)
        Me.txtregmaxbillno.Name = "txtregmaxbillno"
        Me.txtregmaxbillno.Size = New System.Drawing.Size(160, 20)
        Me.txtregmaxbillno.TabIndex = 20
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(350, 98)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(160, 20)
        Me.RadioButton1.TabIndex = 21
        Me.RadioButton1.Text = "RadioButton1"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'txtregnognomanual
        '
        Me.txtregnognomanual.Location = New System.Drawing.Point(520, 98)
        Me.txtregnognomanual.Name = "txtregnognomanual"
        Me.txtregnognomanual.Size = New System.Drawing.Size(160, 20)
        Me.txtregnognomanual.TabIndex = 22
        '
        'txttype
        '
        Me.txttype.Location = New System.Drawing.Point(690, 98)
        Me.txttype.Name = "txttype"
        Me.txttype.Size = New System.Drawing.Size(160, 20)
        Me.txttype.TabIndex = 23
        '
        'txtconslant
        '
        Me.txtconslant.Location = New System.Drawing.Point(860, 98)
        Me.txtconslant.Name = "txtconslant"
        Me.txtconslant.Size = New System.Drawing.Size(160, 20)
        Me.txtconslant.TabIndex = 24
        '
        'txtbarcode
        '
        Me.txtbarcode.Location = New System.Drawing.Point(10, 128)
        Me.txtbarcode.Name = "txtbarcode"
        Me.txtbarcode.Size = New System.Drawing.Size(160, 20)
        Me.txtbarcode.TabIndex = 25
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(180, 128)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(160, 20)
        Me.TextBox1.TabIndex = 26
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(350, 128)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox3.TabIndex = 27
        Me.CheckBox3.Text = "CheckBox3"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(520, 128)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(160, 20)
        Me.RadioButton2.TabIndex = 28
        Me.RadioButton2.Text = "RadioButton2"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'cmbname
        '
        Me.cmbname.FormattingEnabled = True
        Me.cmbname.Location = New System.Drawing.Point(690, 128)
        Me.cmbname.Name = "cmbname"
        Me.cmbname.Size = New System.Drawing.Size(160, 21)
        Me.cmbname.TabIndex = 29
        '
        'txtdueamt
        '
        Me.txtdueamt.Location = New System.Drawing.Point(860, 128)
        Me.txtdueamt.Name = "txtdueamt"
        Me.txtdueamt.Size = New System.Drawing.Size(160, 20)
        Me.txtdueamt.TabIndex = 30
        '
        'btnok
        '
        Me.btnok.Location = New System.Drawing.Point(10, 158)
        Me.btnok.Name = "btnok"
        Me.btnok.Size = New System.Drawing.Size(160, 25)
        Me.btnok.TabIndex = 31
        Me.btnok.Text = "Ok"
        Me.btnok.UseVisualStyleBackColor = True
        '
        'txtrecno
        '
        Me.txtrecno.FormattingEnabled = True
        Me.txtrecno.Location = New System.Drawing.Point(180, 158)
        Me.txtrecno.Name = "txtrecno"
        Me.txtrecno.Size = New System.Drawing.Size(160, 21)
        Me.txtrecno.TabIndex = 32
        '
        'btnupdate
        '
        Me.btnupdate.Location = New System.Drawing.Point(350, 158)
        Me.btnupdate.Name = "btnupdate"
        Me.btnupdate.Size = New System.Drawing.Size(160, 25)
        Me.btnupdate.TabIndex = 33
        Me.btnupdate.Text = "Update"
        Me.btnupdate.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(520, 158)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(160, 25)
        Me.Button1.TabIndex = 34
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'DateTimePicker1recdate
        '
        Me.DateTimePicker1recdate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1recdate.Location = New System.Drawing.Point(690, 158)
        Me.DateTimePicker1recdate.Name = "DateTimePicker1recdate"
        Me.DateTimePicker1recdate.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker1recdate.TabIndex = 35
        '
        'txtrecamttest
        '
        Me.txtrecamttest.Location = New System.Drawing.Point(860, 158)
        Me.txtrecamttest.Name = "txtrecamttest"
        Me.txtrecamttest.Size = New System.Drawing.Size(160, 20)
        Me.txtrecamttest.TabIndex = 36
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(10, 188)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox1.TabIndex = 37
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(520, 318)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox2.TabIndex = 38
        Me.GroupBox2.Text = "GroupBox2"
        '
        'cmbregno
        '
        Me.cmbregno.FormattingEnabled = True
        Me.cmbregno.Location = New System.Drawing.Point(180, 188)
        Me.cmbregno.Name = "cmbregno"
        Me.cmbregno.Size = New System.Drawing.Size(160, 21)
        Me.cmbregno.TabIndex = 39
        '
        'txtadjusttype
        '
        Me.txtadjusttype.Location = New System.Drawing.Point(350, 188)
        Me.txtadjusttype.Name = "txtadjusttype"
        Me.txtadjusttype.Size = New System.Drawing.Size(160, 20)
        Me.txtadjusttype.TabIndex = 40
        '
        'ComboBox5
        '
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Location = New System.Drawing.Point(520, 188)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox5.TabIndex = 41
        '
        'TextBox1t
        '
        Me.TextBox1t.Location = New System.Drawing.Point(690, 188)
        Me.TextBox1t.Name = "TextBox1t"
        Me.TextBox1t.Size = New System.Drawing.Size(160, 20)
        Me.TextBox1t.TabIndex = 42
        '
        'DataGridView3testwise
        '
        Me.DataGridView3testwise.AllowUserToAddRows = False
        Me.DataGridView3testwise.ColumnCount = 8
        Me.DataGridView3testwise.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3testwise.Location = New System.Drawing.Point(10, 508)
        Me.DataGridView3testwise.Name = "DataGridView3testwise"
        Me.DataGridView3testwise.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView3testwise.TabIndex = 43
        '
        'GroupBox5
        '
        Me.GroupBox5.Location = New System.Drawing.Point(520, 508)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox5.TabIndex = 44
        Me.GroupBox5.Text = "GroupBox5"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(860, 188)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(160, 20)
        Me.TextBox4.TabIndex = 45
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(10, 218)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(160, 20)
        Me.TextBox5.TabIndex = 46
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(180, 218)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(160, 25)
        Me.Button7.TabIndex = 47
        Me.Button7.Text = "Button7"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(350, 218)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(160, 25)
        Me.Button10.TabIndex = 48
        Me.Button10.Text = "Button10"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Location = New System.Drawing.Point(10, 698)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox6.TabIndex = 49
        Me.GroupBox6.Text = "GroupBox6"
        '
        'cmbbank
        '
        Me.cmbbank.FormattingEnabled = True
        Me.cmbbank.Location = New System.Drawing.Point(520, 218)
        Me.cmbbank.Name = "cmbbank"
        Me.cmbbank.Size = New System.Drawing.Size(160, 21)
        Me.cmbbank.TabIndex = 50
        '
        'txtotherpay
        '
        Me.txtotherpay.Location = New System.Drawing.Point(690, 218)
        Me.txtotherpay.Name = "txtotherpay"
        Me.txtotherpay.Size = New System.Drawing.Size(160, 20)
        Me.txtotherpay.TabIndex = 51
        '
        'txtcashpay
        '
        Me.txtcashpay.Location = New System.Drawing.Point(860, 218)
        Me.txtcashpay.Name = "txtcashpay"
        Me.txtcashpay.Size = New System.Drawing.Size(160, 20)
        Me.txtcashpay.TabIndex = 52
        '
        'RadioButton5
        '
        Me.RadioButton5.Location = New System.Drawing.Point(10, 248)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(160, 20)
        Me.RadioButton5.TabIndex = 53
        Me.RadioButton5.Text = "By Reg No"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'txtprinttype
        '
        Me.txtprinttype.Location = New System.Drawing.Point(180, 248)
        Me.txtprinttype.Name = "txtprinttype"
        Me.txtprinttype.Size = New System.Drawing.Size(160, 20)
        Me.txtprinttype.TabIndex = 54
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(350, 248)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox4.TabIndex = 55
        Me.CheckBox4.Text = "CheckBox4"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'cmbsearchtype
        '
        Me.cmbsearchtype.FormattingEnabled = True
        Me.cmbsearchtype.Location = New System.Drawing.Point(520, 248)
        Me.cmbsearchtype.Name = "cmbsearchtype"
        Me.cmbsearchtype.Size = New System.Drawing.Size(160, 21)
        Me.cmbsearchtype.TabIndex = 56
        '
        'txtmanualrecno
        '
        Me.txtmanualrecno.Location = New System.Drawing.Point(690, 248)
        Me.txtmanualrecno.Name = "txtmanualrecno"
        Me.txtmanualrecno.Size = New System.Drawing.Size(160, 20)
        Me.txtmanualrecno.TabIndex = 57
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(860, 248)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(160, 20)
        Me.Label3.TabIndex = 58
        Me.Label3.Text = "Label3"
        '
        'receiptentry
        '
        Me.receiptentry.Location = New System.Drawing.Point(10, 278)
        Me.receiptentry.Name = "receiptentry"
        Me.receiptentry.Size = New System.Drawing.Size(160, 25)
        Me.receiptentry.TabIndex = 59
        Me.receiptentry.Text = "receiptentry"
        Me.receiptentry.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(180, 278)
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
        Me.DataGridView1recno.Location = New System.Drawing.Point(350, 698)
        Me.DataGridView1recno.Name = "DataGridView1recno"
        Me.DataGridView1recno.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1recno.TabIndex = 61
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(10, 888)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView2.TabIndex = 62
        '
        'moneyreceipt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1040, 700)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.DataGridView1recno)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.receiptentry)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtmanualrecno)
        Me.Controls.Add(Me.cmbsearchtype)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.txtprinttype)
        Me.Controls.Add(Me.RadioButton5)
        Me.Controls.Add(Me.txtcashpay)
        Me.Controls.Add(Me.txtotherpay)
        Me.Controls.Add(Me.cmbbank)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.DataGridView3testwise)
        Me.Controls.Add(Me.TextBox1t)
        Me.Controls.Add(Me.ComboBox5)
        Me.Controls.Add(Me.txtadjusttype)
        Me.Controls.Add(Me.cmbregno)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.txtrecamttest)
        Me.Controls.Add(Me.DateTimePicker1recdate)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnupdate)
        Me.Controls.Add(Me.txtrecno)
        Me.Controls.Add(Me.btnok)
        Me.Controls.Add(Me.txtdueamt)
        Me.Controls.Add(Me.cmbname)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.txtbarcode)
        Me.Controls.Add(Me.txtconslant)
        Me.Controls.Add(Me.txttype)
        Me.Controls.Add(Me.txtregnognomanual)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.txtregmaxbillno)
        Me.Controls.Add(Me.lblusermake)
        Me.Controls.Add(Me.txtadjustno)
        Me.Controls.Add(Me.txttotalamttest)
        Me.Controls.Add(Me.txtregno)
        Me.Controls.Add(Me.txtmob1)
        Me.Controls.Add(Me.txtpatient)
        Me.Controls.Add(Me.txtrefby)
        Me.Controls.Add(Me.txtage)
        Me.Controls.Add(Me.txtgender)
        Me.Controls.Add(Me.txtdob)
        Me.Controls.Add(Me.txtadd1)
        Me.Controls.Add(Me.txtchddno)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Label3vou)
        Me.Controls.Add(Me.txtregnook)
        Me.Controls.Add(Me.txtdisamt)
        Me.Controls.Add(Me.txtremarks)
        Me.Controls.Add(Me.txtbalancerec)
        Me.Controls.Add(Me.cmbtype)
        Me.Controls.Add(Me.txtrecamt)
        Me.Name = "moneyreceipt"
        Me.Text = "moneyreceipt"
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

    Friend WithEvents receiptentry As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1recno As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
End Class
