Partial Class receiptentrypathoerp
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtentryno = New System.Windows.Forms.TextBox()
        Me.lbl21txtentryno = New System.Windows.Forms.Label()
        Me.txtpateintname = New System.Windows.Forms.TextBox()
        Me.lbl21txtpateintname = New System.Windows.Forms.Label()
        Me.cmbcashcredit = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbcashcredit = New System.Windows.Forms.Label()
        Me.txtremarks = New System.Windows.Forms.TextBox()
        Me.lbl21txtremarks = New System.Windows.Forms.Label()
        Me.txtchddno = New System.Windows.Forms.TextBox()
        Me.lbl21txtchddno = New System.Windows.Forms.Label()
        Me.btnupdate = New System.Windows.Forms.Button()
        Me.btnok = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.txtamount = New System.Windows.Forms.TextBox()
        Me.lbl21txtamount = New System.Windows.Forms.Label()
        Me.txtaddress1 = New System.Windows.Forms.TextBox()
        Me.lbl21txtaddress1 = New System.Windows.Forms.Label()
        Me.txtmob1 = New System.Windows.Forms.TextBox()
        Me.lbl21txtmob1 = New System.Windows.Forms.Label()
        Me.txtdisamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtdisamt = New System.Windows.Forms.Label()
        Me.txtnetrecamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtnetrecamt = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.DataGridView1username = New System.Windows.Forms.DataGridView()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.txtadjustno = New System.Windows.Forms.TextBox()
        Me.lbl21txtadjustno = New System.Windows.Forms.Label()
        Me.txtregno = New System.Windows.Forms.ComboBox()
        Me.lbl21txtregno = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.cmbbank = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbbank = New System.Windows.Forms.Label()
        Me.txtotherpay = New System.Windows.Forms.TextBox()
        Me.lbl21txtotherpay = New System.Windows.Forms.Label()
        Me.txtcashpay = New System.Windows.Forms.TextBox()
        Me.lbl21txtcashpay = New System.Windows.Forms.Label()
        Me.DateTimePicker1from = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker1from = New System.Windows.Forms.Label()
        Me.txtmaxbillno = New System.Windows.Forms.TextBox()
        Me.lbl21txtmaxbillno = New System.Windows.Forms.Label()
        Me.cmbservicename = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbservicename = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txtregnognomanual = New System.Windows.Forms.TextBox()
        Me.lbl21txtregnognomanual = New System.Windows.Forms.Label()
        Me.txtrelativename = New System.Windows.Forms.TextBox()
        Me.lbl21txtrelativename = New System.Windows.Forms.Label()
        Me.txtregmaxbillno = New System.Windows.Forms.TextBox()
        Me.lbl21txtregmaxbillno = New System.Windows.Forms.Label()
        Me.txttokentno = New System.Windows.Forms.TextBox()
        Me.lbl21txttokentno = New System.Windows.Forms.Label()
        Me.btndelete = New System.Windows.Forms.Button()
        Me.Column7 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.cmbregno = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbregno = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.lblpatient21 = New System.Windows.Forms.Label()
        Me.txtpatient = New System.Windows.Forms.TextBox()
        Me.lblrefby21 = New System.Windows.Forms.Label()
        Me.txtrefby = New System.Windows.Forms.TextBox()
        Me.lblage21 = New System.Windows.Forms.Label()
        Me.txtage = New System.Windows.Forms.TextBox()
        Me.lblgender21 = New System.Windows.Forms.Label()
        Me.txtgender = New System.Windows.Forms.TextBox()
        Me.lbldob21 = New System.Windows.Forms.Label()
        Me.txtdob = New System.Windows.Forms.TextBox()
        Me.lbladd121 = New System.Windows.Forms.Label()
        Me.txtadd1 = New System.Windows.Forms.TextBox()
        Me.lblregnook21 = New System.Windows.Forms.Label()
        Me.txtregnook = New System.Windows.Forms.TextBox()
        Me.lblconslant21 = New System.Windows.Forms.Label()
        Me.txtconslant = New System.Windows.Forms.TextBox()
        Me.lbltype21 = New System.Windows.Forms.Label()
        Me.txttype = New System.Windows.Forms.TextBox()
        Me.lblbarcode21 = New System.Windows.Forms.Label()
        Me.txtbarcode = New System.Windows.Forms.TextBox()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.DataGridView1username, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(10, 23)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(160, 20)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Label9"
        '
        'lbl21txtentryno
        '
        Me.lbl21txtentryno.AutoSize = True
        Me.lbl21txtentryno.Location = New System.Drawing.Point(180, 9)
        Me.lbl21txtentryno.Name = "lbl21txtentryno"
        Me.lbl21txtentryno.Text = "Receipt No"
        '
        'txtentryno
        '
        Me.txtentryno.Location = New System.Drawing.Point(180, 23)
        Me.txtentryno.Name = "txtentryno"
        Me.txtentryno.Size = New System.Drawing.Size(160, 20)
        Me.txtentryno.TabIndex = 1
        '
        'lbl21txtpateintname
        '
        Me.lbl21txtpateintname.AutoSize = True
        Me.lbl21txtpateintname.Location = New System.Drawing.Point(350, 9)
        Me.lbl21txtpateintname.Name = "lbl21txtpateintname"
        Me.lbl21txtpateintname.Text = "Patient Name"
        '
        'txtpateintname
        '
        Me.txtpateintname.Location = New System.Drawing.Point(350, 23)
        Me.txtpateintname.Name = "txtpateintname"
        Me.txtpateintname.Size = New System.Drawing.Size(160, 20)
        Me.txtpateintname.TabIndex = 2
        '
        'lbl21cmbcashcredit
        '
        Me.lbl21cmbcashcredit.AutoSize = True
        Me.lbl21cmbcashcredit.Location = New System.Drawing.Point(520, 9)
        Me.lbl21cmbcashcredit.Name = "lbl21cmbcashcredit"
        Me.lbl21cmbcashcredit.Text = "Cash / Other"
        '
        'cmbcashcredit
        '
        Me.cmbcashcredit.FormattingEnabled = True
        Me.cmbcashcredit.Location = New System.Drawing.Point(520, 23)
        Me.cmbcashcredit.Name = "cmbcashcredit"
        Me.cmbcashcredit.Size = New System.Drawing.Size(160, 21)
        Me.cmbcashcredit.TabIndex = 3
        '
        'lbl21txtremarks
        '
        Me.lbl21txtremarks.AutoSize = True
        Me.lbl21txtremarks.Location = New System.Drawing.Point(690, 9)
        Me.lbl21txtremarks.Name = "lbl21txtremarks"
        Me.lbl21txtremarks.Text = "Remarks"
        '
        'txtremarks
        '
        Me.txtremarks.Location = New System.Drawing.Point(690, 23)
        Me.txtremarks.Name = "txtremarks"
        Me.txtremarks.Size = New System.Drawing.Size(160, 20)
        Me.txtremarks.TabIndex = 4
        '
        'lbl21txtchddno
        '
        Me.lbl21txtchddno.AutoSize = True
        Me.lbl21txtchddno.Location = New System.Drawing.Point(860, 9)
        Me.lbl21txtchddno.Name = "lbl21txtchddno"
        Me.lbl21txtchddno.Text = "Cheque / DD No"
        '
        'txtchddno
        '
        Me.txtchddno.Location = New System.Drawing.Point(860, 23)
        Me.txtchddno.Name = "txtchddno"
        Me.txtchddno.Size = New System.Drawing.Size(160, 20)
        Me.txtchddno.TabIndex = 5
        '
        'btnupdate
        '
        Me.btnupdate.Location = New System.Drawing.Point(10, 68)
        Me.btnupdate.Name = "btnupdate"
        Me.btnupdate.Size = New System.Drawing.Size(160, 25)
        Me.btnupdate.TabIndex = 6
        Me.btnupdate.Text = "Update"
        Me.btnupdate.UseVisualStyleBackColor = True
        '
        'btnok
        '
        Me.btnok.Location = New System.Drawing.Point(180, 68)
        Me.btnok.Name = "btnok"
        Me.btnok.Size = New System.Drawing.Size(160, 25)
        Me.btnok.TabIndex = 7
        Me.btnok.Text = "Ok"
        Me.btnok.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(350, 68)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(160, 25)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "Edit IPD Service"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'lbl21txtamount
        '
        Me.lbl21txtamount.AutoSize = True
        Me.lbl21txtamount.Location = New System.Drawing.Point(520, 54)
        Me.lbl21txtamount.Name = "lbl21txtamount"
        Me.lbl21txtamount.Text = "Received Amount"
        '
        'txtamount
        '
        Me.txtamount.Location = New System.Drawing.Point(520, 68)
        Me.txtamount.Name = "txtamount"
        Me.txtamount.Size = New System.Drawing.Size(160, 20)
        Me.txtamount.TabIndex = 9
        '
        'lbl21txtaddress1
        '
        Me.lbl21txtaddress1.AutoSize = True
        Me.lbl21txtaddress1.Location = New System.Drawing.Point(690, 54)
        Me.lbl21txtaddress1.Name = "lbl21txtaddress1"
        Me.lbl21txtaddress1.Text = "Address"
        '
        'txtaddress1
        '
        Me.txtaddress1.Location = New System.Drawing.Point(690, 68)
        Me.txtaddress1.Name = "txtaddress1"
        Me.txtaddress1.Size = New System.Drawing.Size(160, 20)
        Me.txtaddress1.TabIndex = 10
        '
        'lbl21txtmob1
        '
        Me.lbl21txtmob1.AutoSize = True
        Me.lbl21txtmob1.Location = New System.Drawing.Point(860, 54)
        Me.lbl21txtmob1.Name = "lbl21txtmob1"
        Me.lbl21txtmob1.Text = "Mobile 1"
        '
        'txtmob1
        '
        Me.txtmob1.Location = New System.Drawing.Point(860, 68)
        Me.txtmob1.Name = "txtmob1"
        Me.txtmob1.Size = New System.Drawing.Size(160, 20)
        Me.txtmob1.TabIndex = 11
        '
        'lbl21txtdisamt
        '
        Me.lbl21txtdisamt.AutoSize = True
        Me.lbl21txtdisamt.Location = New System.Drawing.Point(10, 99)
        Me.lbl21txtdisamt.Name = "lbl21txtdisamt"
        Me.lbl21txtdisamt.Text = "Discount Amount"
        '
        'txtdisamt
        '
        Me.txtdisamt.Location = New System.Drawing.Point(10, 113)
        Me.txtdisamt.Name = "txtdisamt"
        Me.txtdisamt.Size = New System.Drawing.Size(160, 20)
        Me.txtdisamt.TabIndex = 12
        Me.txtdisamt.Text = "0"
        '
        'lbl21txtnetrecamt
        '
        Me.lbl21txtnetrecamt.AutoSize = True
        Me.lbl21txtnetrecamt.Location = New System.Drawing.Point(180, 99)
        Me.lbl21txtnetrecamt.Name = "lbl21txtnetrecamt"
        Me.lbl21txtnetrecamt.Text = "Net Amount"
        '
        'txtnetrecamt
        '
        Me.txtnetrecamt.Location = New System.Drawing.Point(180, 113)
        Me.txtnetrecamt.Name = "txtnetrecamt"
        Me.txtnetrecamt.Size = New System.Drawing.Size(160, 20)
        Me.txtnetrecamt.TabIndex = 13
        Me.txtnetrecamt.Text = "0"
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(10, 273)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox2.TabIndex = 14
        Me.GroupBox2.Text = "Users"
        '
        'DataGridView1username
        '
        Me.DataGridView1username.AllowUserToAddRows = False
        Me.DataGridView1username.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1username.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column7, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.Column27, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.Column5, Me.Column6, Me.Column19, Me.Column28})
        Me.DataGridView1username.Location = New System.Drawing.Point(350, 273)
        Me.DataGridView1username.Name = "DataGridView1username"
        Me.DataGridView1username.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1username.TabIndex = 15
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(350, 113)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox1.TabIndex = 16
        Me.CheckBox1.Text = "Show Patient"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(860, 273)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(160, 120)
        Me.PictureBox1.TabIndex = 17
        '
        'lbl21txtadjustno
        '
        Me.lbl21txtadjustno.AutoSize = True
        Me.lbl21txtadjustno.Location = New System.Drawing.Point(520, 99)
        Me.lbl21txtadjustno.Name = "lbl21txtadjustno"
        Me.lbl21txtadjustno.Text = "Sample Entry No"
        '
        'txtadjustno
        '
        Me.txtadjustno.Location = New System.Drawing.Point(520, 113)
        Me.txtadjustno.Name = "txtadjustno"
        Me.txtadjustno.Size = New System.Drawing.Size(160, 20)
        Me.txtadjustno.TabIndex = 18
        '
        'lbl21txtregno
        '
        Me.lbl21txtregno.AutoSize = True
        Me.lbl21txtregno.Location = New System.Drawing.Point(690, 99)
        Me.lbl21txtregno.Name = "lbl21txtregno"
        Me.lbl21txtregno.Text = "Reg No"
        '
        'txtregno
        '
        Me.txtregno.FormattingEnabled = True
        Me.txtregno.Location = New System.Drawing.Point(690, 113)
        Me.txtregno.Name = "txtregno"
        Me.txtregno.Size = New System.Drawing.Size(160, 21)
        Me.txtregno.TabIndex = 19
        '
        'GroupBox6
        '
        Me.GroupBox6.Location = New System.Drawing.Point(10, 463)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox6.TabIndex = 20
        Me.GroupBox6.Text = "Payment"
        '
        'lbl21cmbbank
        '
        Me.lbl21cmbbank.AutoSize = True
        Me.lbl21cmbbank.Location = New System.Drawing.Point(860, 99)
        Me.lbl21cmbbank.Name = "lbl21cmbbank"
        Me.lbl21cmbbank.Text = "Bank Name"
        '
        'cmbbank
        '
        Me.cmbbank.FormattingEnabled = True
        Me.cmbbank.Location = New System.Drawing.Point(860, 113)
        Me.cmbbank.Name = "cmbbank"
        Me.cmbbank.Size = New System.Drawing.Size(160, 21)
        Me.cmbbank.TabIndex = 21
        '
        'lbl21txtotherpay
        '
        Me.lbl21txtotherpay.AutoSize = True
        Me.lbl21txtotherpay.Location = New System.Drawing.Point(10, 144)
        Me.lbl21txtotherpay.Name = "lbl21txtotherpay"
        Me.lbl21txtotherpay.Text = "Other Pay"
        '
        'txtotherpay
        '
        Me.txtotherpay.Location = New System.Drawing.Point(10, 158)
        Me.txtotherpay.Name = "txtotherpay"
        Me.txtotherpay.Size = New System.Drawing.Size(160, 20)
        Me.txtotherpay.TabIndex = 22
        '
        'lbl21txtcashpay
        '
        Me.lbl21txtcashpay.AutoSize = True
        Me.lbl21txtcashpay.Location = New System.Drawing.Point(180, 144)
        Me.lbl21txtcashpay.Name = "lbl21txtcashpay"
        Me.lbl21txtcashpay.Text = "Cash Pay"
        '
        'txtcashpay
        '
        Me.txtcashpay.Location = New System.Drawing.Point(180, 158)
        Me.txtcashpay.Name = "txtcashpay"
        Me.txtcashpay.Size = New System.Drawing.Size(160, 20)
        Me.txtcashpay.TabIndex = 23
        '
        'lbl21DateTimePicker1from
        '
        Me.lbl21DateTimePicker1from.AutoSize = True
        Me.lbl21DateTimePicker1from.Location = New System.Drawing.Point(350, 144)
        Me.lbl21DateTimePicker1from.Name = "lbl21DateTimePicker1from"
        Me.lbl21DateTimePicker1from.Text = "Receipt Date"
        '
        'DateTimePicker1from
        '
        Me.DateTimePicker1from.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1from.Location = New System.Drawing.Point(350, 158)
        Me.DateTimePicker1from.Name = "DateTimePicker1from"
        Me.DateTimePicker1from.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker1from.TabIndex = 24
        '
        'lbl21txtmaxbillno
        '
        Me.lbl21txtmaxbillno.AutoSize = True
        Me.lbl21txtmaxbillno.Location = New System.Drawing.Point(520, 144)
        Me.lbl21txtmaxbillno.Name = "lbl21txtmaxbillno"
        Me.lbl21txtmaxbillno.Text = "Reg Bill No"
        '
        'txtmaxbillno
        '
        Me.txtmaxbillno.Location = New System.Drawing.Point(520, 158)
        Me.txtmaxbillno.Name = "txtmaxbillno"
        Me.txtmaxbillno.Size = New System.Drawing.Size(160, 20)
        Me.txtmaxbillno.TabIndex = 25
        Me.txtmaxbillno.Text = "0"
        '
        'lbl21cmbservicename
        '
        Me.lbl21cmbservicename.AutoSize = True
        Me.lbl21cmbservicename.Location = New System.Drawing.Point(690, 144)
        Me.lbl21cmbservicename.Name = "lbl21cmbservicename"
        Me.lbl21cmbservicename.Text = "Service Name"
        '
        'cmbservicename
        '
        Me.cmbservicename.FormattingEnabled = True
        Me.cmbservicename.Location = New System.Drawing.Point(690, 158)
        Me.cmbservicename.Name = "cmbservicename"
        Me.cmbservicename.Size = New System.Drawing.Size(160, 21)
        Me.cmbservicename.TabIndex = 26
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(350, 463)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(660, 136)
        Me.GroupBox3.TabIndex = 27
        Me.GroupBox3.Text = "Patient"
        '
        'lbl21txtregnognomanual
        '
        Me.lbl21txtregnognomanual.AutoSize = True
        Me.lbl21txtregnognomanual.Location = New System.Drawing.Point(860, 144)
        Me.lbl21txtregnognomanual.Name = "lbl21txtregnognomanual"
        Me.lbl21txtregnognomanual.Text = "Manual Reg No"
        '
        'txtregnognomanual
        '
        Me.txtregnognomanual.Location = New System.Drawing.Point(860, 158)
        Me.txtregnognomanual.Name = "txtregnognomanual"
        Me.txtregnognomanual.Size = New System.Drawing.Size(160, 20)
        Me.txtregnognomanual.TabIndex = 28
        '
        'lbl21txtrelativename
        '
        Me.lbl21txtrelativename.AutoSize = True
        Me.lbl21txtrelativename.Location = New System.Drawing.Point(10, 189)
        Me.lbl21txtrelativename.Name = "lbl21txtrelativename"
        Me.lbl21txtrelativename.Text = "Relative Name"
        '
        'txtrelativename
        '
        Me.txtrelativename.Location = New System.Drawing.Point(10, 203)
        Me.txtrelativename.Name = "txtrelativename"
        Me.txtrelativename.Size = New System.Drawing.Size(160, 20)
        Me.txtrelativename.TabIndex = 29
        '
        'lbl21txtregmaxbillno
        '
        Me.lbl21txtregmaxbillno.AutoSize = True
        Me.lbl21txtregmaxbillno.Location = New System.Drawing.Point(180, 189)
        Me.lbl21txtregmaxbillno.Name = "lbl21txtregmaxbillno"
        Me.lbl21txtregmaxbillno.Text = "Last Reg Bill No"
        '
        'txtregmaxbillno
        '
        Me.txtregmaxbillno.Location = New System.Drawing.Point(180, 203)
        Me.txtregmaxbillno.Name = "txtregmaxbillno"
        Me.txtregmaxbillno.Size = New System.Drawing.Size(160, 20)
        Me.txtregmaxbillno.TabIndex = 30
        '
        'lbl21txttokentno
        '
        Me.lbl21txttokentno.AutoSize = True
        Me.lbl21txttokentno.Location = New System.Drawing.Point(350, 189)
        Me.lbl21txttokentno.Name = "lbl21txttokentno"
        Me.lbl21txttokentno.Text = "Token No"
        '
        'txttokentno
        '
        Me.txttokentno.Location = New System.Drawing.Point(350, 203)
        Me.txttokentno.Name = "txttokentno"
        Me.txttokentno.Size = New System.Drawing.Size(160, 20)
        Me.txttokentno.TabIndex = 31
        '
        'btndelete
        '
        Me.btndelete.Location = New System.Drawing.Point(520, 203)
        Me.btndelete.Name = "btndelete"
        Me.btndelete.Size = New System.Drawing.Size(160, 25)
        Me.btndelete.TabIndex = 32
        Me.btndelete.Text = "Delete"
        Me.btndelete.UseVisualStyleBackColor = True
        '
        'Column7
        '
        Me.Column7.HeaderText = "Column7"
        Me.Column7.Name = "Column7"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'Column27
        '
        Me.Column27.HeaderText = "Column27"
        Me.Column27.Name = "Column27"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'Column5
        '
        Me.Column5.HeaderText = "Column5"
        Me.Column5.Name = "Column5"
        '
        'Column6
        '
        Me.Column6.HeaderText = "Column6"
        Me.Column6.Name = "Column6"
        '
        'Column19
        '
        Me.Column19.HeaderText = "Column19"
        Me.Column19.Name = "Column19"
        '
        'Column28
        '
        Me.Column28.HeaderText = "Column28"
        Me.Column28.Name = "Column28"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(690, 203)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(160, 20)
        Me.TextBox1.TabIndex = 33
        Me.TextBox1.Visible = False
        '
        'lbl21cmbregno
        '
        Me.lbl21cmbregno.AutoSize = True
        Me.lbl21cmbregno.Location = New System.Drawing.Point(860, 189)
        Me.lbl21cmbregno.Name = "lbl21cmbregno"
        Me.lbl21cmbregno.Text = "Reg No (Search)"
        Me.lbl21cmbregno.Visible = False
        '
        'cmbregno
        '
        Me.cmbregno.FormattingEnabled = True
        Me.cmbregno.Location = New System.Drawing.Point(860, 203)
        Me.cmbregno.Name = "cmbregno"
        Me.cmbregno.Size = New System.Drawing.Size(160, 21)
        Me.cmbregno.TabIndex = 34
        Me.cmbregno.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(10, 233)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(160, 20)
        Me.TextBox3.TabIndex = 35
        Me.TextBox3.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(180, 233)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(160, 20)
        Me.TextBox2.TabIndex = 36
        Me.TextBox2.Visible = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(350, 233)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(160, 25)
        Me.Button3.TabIndex = 37
        Me.Button3.Text = "Button3"
        Me.Button3.Visible = False
        Me.Button3.UseVisualStyleBackColor = True
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(520, 233)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(160, 20)
        Me.TextBox4.TabIndex = 38
        Me.TextBox4.Visible = False
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(690, 233)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(160, 25)
        Me.Button4.TabIndex = 39
        Me.Button4.Text = "Button4"
        Me.Button4.Visible = False
        Me.Button4.UseVisualStyleBackColor = True
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(860, 233)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(160, 20)
        Me.TextBox5.TabIndex = 40
        Me.TextBox5.Visible = False
        '
        'lblpatient21
        '
        Me.lblpatient21.Location = New System.Drawing.Point(8, 16)
        Me.lblpatient21.Name = "lblpatient21"
        Me.lblpatient21.Size = New System.Drawing.Size(155, 14)
        Me.lblpatient21.Text = "Patient"
        '
        'txtpatient
        '
        Me.txtpatient.Location = New System.Drawing.Point(8, 30)
        Me.txtpatient.Name = "txtpatient"
        Me.txtpatient.Size = New System.Drawing.Size(155, 20)
        '
        'lblrefby21
        '
        Me.lblrefby21.Location = New System.Drawing.Point(170, 16)
        Me.lblrefby21.Name = "lblrefby21"
        Me.lblrefby21.Size = New System.Drawing.Size(155, 14)
        Me.lblrefby21.Text = "Ref. By"
        '
        'txtrefby
        '
        Me.txtrefby.Location = New System.Drawing.Point(170, 30)
        Me.txtrefby.Name = "txtrefby"
        Me.txtrefby.Size = New System.Drawing.Size(155, 20)
        '
        'lblage21
        '
        Me.lblage21.Location = New System.Drawing.Point(332, 16)
        Me.lblage21.Name = "lblage21"
        Me.lblage21.Size = New System.Drawing.Size(155, 14)
        Me.lblage21.Text = "Age"
        '
        'txtage
        '
        Me.txtage.Location = New System.Drawing.Point(332, 30)
        Me.txtage.Name = "txtage"
        Me.txtage.Size = New System.Drawing.Size(155, 20)
        '
        'lblgender21
        '
        Me.lblgender21.Location = New System.Drawing.Point(494, 16)
        Me.lblgender21.Name = "lblgender21"
        Me.lblgender21.Size = New System.Drawing.Size(155, 14)
        Me.lblgender21.Text = "Sex"
        '
        'txtgender
        '
        Me.txtgender.Location = New System.Drawing.Point(494, 30)
        Me.txtgender.Name = "txtgender"
        Me.txtgender.Size = New System.Drawing.Size(155, 20)
        '
        'lbldob21
        '
        Me.lbldob21.Location = New System.Drawing.Point(8, 56)
        Me.lbldob21.Name = "lbldob21"
        Me.lbldob21.Size = New System.Drawing.Size(155, 14)
        Me.lbldob21.Text = "Date of Birth"
        '
        'txtdob
        '
        Me.txtdob.Location = New System.Drawing.Point(8, 70)
        Me.txtdob.Name = "txtdob"
        Me.txtdob.Size = New System.Drawing.Size(155, 20)
        '
        'lbladd121
        '
        Me.lbladd121.Location = New System.Drawing.Point(170, 56)
        Me.lbladd121.Name = "lbladd121"
        Me.lbladd121.Size = New System.Drawing.Size(155, 14)
        Me.lbladd121.Text = "Address"
        '
        'txtadd1
        '
        Me.txtadd1.Location = New System.Drawing.Point(170, 70)
        Me.txtadd1.Name = "txtadd1"
        Me.txtadd1.Size = New System.Drawing.Size(155, 20)
        '
        'lblregnook21
        '
        Me.lblregnook21.Location = New System.Drawing.Point(332, 56)
        Me.lblregnook21.Name = "lblregnook21"
        Me.lblregnook21.Size = New System.Drawing.Size(155, 14)
        Me.lblregnook21.Text = "Reg. No"
        '
        'txtregnook
        '
        Me.txtregnook.Location = New System.Drawing.Point(332, 70)
        Me.txtregnook.Name = "txtregnook"
        Me.txtregnook.Size = New System.Drawing.Size(155, 20)
        '
        'lblconslant21
        '
        Me.lblconslant21.Location = New System.Drawing.Point(494, 56)
        Me.lblconslant21.Name = "lblconslant21"
        Me.lblconslant21.Size = New System.Drawing.Size(155, 14)
        Me.lblconslant21.Text = "Consultant"
        '
        'txtconslant
        '
        Me.txtconslant.Location = New System.Drawing.Point(494, 70)
        Me.txtconslant.Name = "txtconslant"
        Me.txtconslant.Size = New System.Drawing.Size(155, 20)
        '
        'lbltype21
        '
        Me.lbltype21.Location = New System.Drawing.Point(8, 96)
        Me.lbltype21.Name = "lbltype21"
        Me.lbltype21.Size = New System.Drawing.Size(155, 14)
        Me.lbltype21.Text = "Patient Type"
        '
        'txttype
        '
        Me.txttype.Location = New System.Drawing.Point(8, 110)
        Me.txttype.Name = "txttype"
        Me.txttype.Size = New System.Drawing.Size(155, 20)
        '
        'lblbarcode21
        '
        Me.lblbarcode21.Location = New System.Drawing.Point(170, 96)
        Me.lblbarcode21.Name = "lblbarcode21"
        Me.lblbarcode21.Size = New System.Drawing.Size(155, 14)
        Me.lblbarcode21.Text = "Barcode No"
        '
        'txtbarcode
        '
        Me.txtbarcode.Location = New System.Drawing.Point(170, 110)
        Me.txtbarcode.Name = "txtbarcode"
        Me.txtbarcode.Size = New System.Drawing.Size(155, 20)
        Me.GroupBox3.Controls.Add(Me.lblpatient21)
        Me.GroupBox3.Controls.Add(Me.txtpatient)
        Me.GroupBox3.Controls.Add(Me.lblrefby21)
        Me.GroupBox3.Controls.Add(Me.txtrefby)
        Me.GroupBox3.Controls.Add(Me.lblage21)
        Me.GroupBox3.Controls.Add(Me.txtage)
        Me.GroupBox3.Controls.Add(Me.lblgender21)
        Me.GroupBox3.Controls.Add(Me.txtgender)
        Me.GroupBox3.Controls.Add(Me.lbldob21)
        Me.GroupBox3.Controls.Add(Me.txtdob)
        Me.GroupBox3.Controls.Add(Me.lbladd121)
        Me.GroupBox3.Controls.Add(Me.txtadd1)
        Me.GroupBox3.Controls.Add(Me.lblregnook21)
        Me.GroupBox3.Controls.Add(Me.txtregnook)
        Me.GroupBox3.Controls.Add(Me.lblconslant21)
        Me.GroupBox3.Controls.Add(Me.txtconslant)
        Me.GroupBox3.Controls.Add(Me.lbltype21)
        Me.GroupBox3.Controls.Add(Me.txttype)
        Me.GroupBox3.Controls.Add(Me.lblbarcode21)
        Me.GroupBox3.Controls.Add(Me.txtbarcode)
        '
        'receiptentrypathoerp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1040, 609)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.cmbregno)
        Me.Controls.Add(Me.lbl21cmbregno)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.btndelete)
        Me.Controls.Add(Me.txttokentno)
        Me.Controls.Add(Me.lbl21txttokentno)
        Me.Controls.Add(Me.txtregmaxbillno)
        Me.Controls.Add(Me.lbl21txtregmaxbillno)
        Me.Controls.Add(Me.txtrelativename)
        Me.Controls.Add(Me.lbl21txtrelativename)
        Me.Controls.Add(Me.txtregnognomanual)
        Me.Controls.Add(Me.lbl21txtregnognomanual)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.cmbservicename)
        Me.Controls.Add(Me.lbl21cmbservicename)
        Me.Controls.Add(Me.txtmaxbillno)
        Me.Controls.Add(Me.lbl21txtmaxbillno)
        Me.Controls.Add(Me.DateTimePicker1from)
        Me.Controls.Add(Me.lbl21DateTimePicker1from)
        Me.Controls.Add(Me.txtcashpay)
        Me.Controls.Add(Me.lbl21txtcashpay)
        Me.Controls.Add(Me.txtotherpay)
        Me.Controls.Add(Me.lbl21txtotherpay)
        Me.Controls.Add(Me.cmbbank)
        Me.Controls.Add(Me.lbl21cmbbank)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.txtregno)
        Me.Controls.Add(Me.lbl21txtregno)
        Me.Controls.Add(Me.txtadjustno)
        Me.Controls.Add(Me.lbl21txtadjustno)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.DataGridView1username)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.txtnetrecamt)
        Me.Controls.Add(Me.lbl21txtnetrecamt)
        Me.Controls.Add(Me.txtdisamt)
        Me.Controls.Add(Me.lbl21txtdisamt)
        Me.Controls.Add(Me.txtmob1)
        Me.Controls.Add(Me.lbl21txtmob1)
        Me.Controls.Add(Me.txtaddress1)
        Me.Controls.Add(Me.lbl21txtaddress1)
        Me.Controls.Add(Me.txtamount)
        Me.Controls.Add(Me.lbl21txtamount)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnok)
        Me.Controls.Add(Me.btnupdate)
        Me.Controls.Add(Me.txtchddno)
        Me.Controls.Add(Me.lbl21txtchddno)
        Me.Controls.Add(Me.txtremarks)
        Me.Controls.Add(Me.lbl21txtremarks)
        Me.Controls.Add(Me.cmbcashcredit)
        Me.Controls.Add(Me.lbl21cmbcashcredit)
        Me.Controls.Add(Me.txtpateintname)
        Me.Controls.Add(Me.lbl21txtpateintname)
        Me.Controls.Add(Me.txtentryno)
        Me.Controls.Add(Me.lbl21txtentryno)
        Me.Controls.Add(Me.Label9)
        Me.Name = "receiptentrypathoerp"
        Me.Text = "receiptentrypathoerp"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.DataGridView1username, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents lbl21txtentryno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpateintname As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbcashcredit As System.Windows.Forms.Label
    Friend WithEvents lbl21txtremarks As System.Windows.Forms.Label
    Friend WithEvents lbl21txtchddno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtamount As System.Windows.Forms.Label
    Friend WithEvents lbl21txtaddress1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmob1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdisamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtnetrecamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtadjustno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtregno As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbbank As System.Windows.Forms.Label
    Friend WithEvents lbl21txtotherpay As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcashpay As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker1from As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmaxbillno As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbservicename As System.Windows.Forms.Label
    Friend WithEvents lbl21txtregnognomanual As System.Windows.Forms.Label
    Friend WithEvents lbl21txtrelativename As System.Windows.Forms.Label
    Friend WithEvents lbl21txtregmaxbillno As System.Windows.Forms.Label
    Friend WithEvents lbl21txttokentno As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbregno As System.Windows.Forms.Label

    Friend WithEvents cmbregno As System.Windows.Forms.ComboBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents lblpatient21 As System.Windows.Forms.Label
    Friend WithEvents lblrefby21 As System.Windows.Forms.Label
    Friend WithEvents lblage21 As System.Windows.Forms.Label
    Friend WithEvents lblgender21 As System.Windows.Forms.Label
    Friend WithEvents lbldob21 As System.Windows.Forms.Label
    Friend WithEvents lbladd121 As System.Windows.Forms.Label
    Friend WithEvents lblregnook21 As System.Windows.Forms.Label
    Friend WithEvents lblconslant21 As System.Windows.Forms.Label
    Friend WithEvents lbltype21 As System.Windows.Forms.Label
    Friend WithEvents lblbarcode21 As System.Windows.Forms.Label
End Class
