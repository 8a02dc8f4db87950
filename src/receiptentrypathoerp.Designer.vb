Partial Class receiptentrypathoerp
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtentryno = New System.Windows.Forms.TextBox()
        Me.txtpateintname = New System.Windows.Forms.TextBox()
        Me.cmbcashcredit = New System.Windows.Forms.ComboBox()
        Me.txtremarks = New System.Windows.Forms.TextBox()
        Me.txtchddno = New System.Windows.Forms.TextBox()
        Me.btnupdate = New System.Windows.Forms.Button()
        Me.btnok = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.txtamount = New System.Windows.Forms.TextBox()
        Me.txtaddress1 = New System.Windows.Forms.TextBox()
        Me.txtmob1 = New System.Windows.Forms.TextBox()
        Me.txtdisamt = New System.Windows.Forms.TextBox()
        Me.txtnetrecamt = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.DataGridView1username = New System.Windows.Forms.DataGridView()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.txtadjustno = New System.Windows.Forms.TextBox()
        Me.txtregno = New System.Windows.Forms.ComboBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.cmbbank = New System.Windows.Forms.ComboBox()
        Me.txtotherpay = New System.Windows.Forms.TextBox()
        Me.txtcashpay = New System.Windows.Forms.TextBox()
        Me.DateTimePicker1from = New System.Windows.Forms.DateTimePicker()
        Me.txtmaxbillno = New System.Windows.Forms.TextBox()
        Me.cmbservicename = New System.Windows.Forms.ComboBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txtregnognomanual = New System.Windows.Forms.TextBox()
        Me.txtrelativename = New System.Windows.Forms.TextBox()
        Me.txtregmaxbillno = New System.Windows.Forms.TextBox()
        Me.txttokentno = New System.Windows.Forms.TextBox()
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
        Me.Label9.Location = New System.Drawing.Point(10, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(160, 20)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Label9"
        '
        'txtentryno
        '
        Me.txtentryno.Location = New System.Drawing.Point(180, 8)
        Me.txtentryno.Name = "txtentryno"
        Me.txtentryno.Size = New System.Drawing.Size(160, 20)
        Me.txtentryno.TabIndex = 1
        '
        'txtpateintname
        '
        Me.txtpateintname.Location = New System.Drawing.Point(350, 8)
        Me.txtpateintname.Name = "txtpateintname"
        Me.txtpateintname.Size = New System.Drawing.Size(160, 20)
        Me.txtpateintname.TabIndex = 2
        '
        'cmbcashcredit
        '
        Me.cmbcashcredit.FormattingEnabled = True
        Me.cmbcashcredit.Location = New System.Drawing.Point(520, 8)
        Me.cmbcashcredit.Name = "cmbcashcredit"
        Me.cmbcashcredit.Size = New System.Drawing.Size(160, 21)
        Me.cmbcashcredit.TabIndex = 3
        '
        'txtremarks
        '
        Me.txtremarks.Location = New System.Drawing.Point(690, 8)
        Me.txtremarks.Name = "txtremarks"
        Me.txtremarks.Size = New System.Drawing.Size(160, 20)
        Me.txtremarks.TabIndex = 4
        '
        'txtchddno
        '
        Me.txtchddno.Location = New System.Drawing.Point(860, 8)
        Me.txtchddno.Name = "txtchddno"
        Me.txtchddno.Size = New System.Drawing.Size(160, 20)
        Me.txtchddno.TabIndex = 5
        '
        'btnupdate
        '
        Me.btnupdate.Location = New System.Drawing.Point(10, 38)
        Me.btnupdate.Name = "btnupdate"
        Me.btnupdate.Size = New System.Drawing.Size(160, 25)
        Me.btnupdate.TabIndex = 6
        Me.btnupdate.Text = "Update"
        Me.btnupdate.UseVisualStyleBackColor = True
        '
        'btnok
        '
        Me.btnok.Location = New System.Drawing.Point(180, 38)
        Me.btnok.Name = "btnok"
        Me.btnok.Size = New System.Drawing.Size(160, 25)
        Me.btnok.TabIndex = 7
        Me.btnok.Text = "Ok"
        Me.btnok.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(350, 38)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(160, 25)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "Edit IPD Service"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'txtamount
        '
        Me.txtamount.Location = New System.Drawing.Point(520, 38)
        Me.txtamount.Name = "txtamount"
        Me.txtamount.Size = New System.Drawing.Size(160, 20)
        Me.txtamount.TabIndex = 9
        '
        'txtaddress1
        '
        Me.txtaddress1.Location = New System.Drawing.Point(690, 38)
        Me.txtaddress1.Name = "txtaddress1"
        Me.txtaddress1.Size = New System.Drawing.Size(160, 20)
        Me.txtaddress1.TabIndex = 10
        '
        'txtmob1
        '
        Me.txtmob1.Location = New System.Drawing.Point(860, 38)
        Me.txtmob1.Name = "txtmob1"
        Me.txtmob1.Size = New System.Drawing.Size(160, 20)
        Me.txtmob1.TabIndex = 11
        '
        'txtdisamt
        '
        Me.txtdisamt.Location = New System.Drawing.Point(10, 68)
        Me.txtdisamt.Name = "txtdisamt"
        Me.txtdisamt.Size = New System.Drawing.Size(160, 20)
        Me.txtdisamt.TabIndex = 12
        Me.txtdisamt.Text = "0"
        '
        'txtnetrecamt
        '
        Me.txtnetrecamt.Location = New System.Drawing.Point(180, 68)
        Me.txtnetrecamt.Name = "txtnetrecamt"
        Me.txtnetrecamt.Size = New System.Drawing.Size(160, 20)
        Me.txtnetrecamt.TabIndex = 13
        Me.txtnetrecamt.Text = "0"
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(10, 198)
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
        Me.DataGridView1username.Location = New System.Drawing.Point(350, 198)
        Me.DataGridView1username.Name = "DataGridView1username"
        Me.DataGridView1username.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1username.TabIndex = 15
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(350, 68)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox1.TabIndex = 16
        Me.CheckBox1.Text = "Show Patient"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(860, 198)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(160, 120)
        Me.PictureBox1.TabIndex = 17
        '
        'txtadjustno
        '
        Me.txtadjustno.Location = New System.Drawing.Point(520, 68)
        Me.txtadjustno.Name = "txtadjustno"
        Me.txtadjustno.Size = New System.Drawing.Size(160, 20)
        Me.txtadjustno.TabIndex = 18
        '
        'txtregno
        '
        Me.txtregno.FormattingEnabled = True
        Me.txtregno.Location = New System.Drawing.Point(690, 68)
        Me.txtregno.Name = "txtregno"
        Me.txtregno.Size = New System.Drawing.Size(160, 21)
        Me.txtregno.TabIndex = 19
        '
        'GroupBox6
        '
        Me.GroupBox6.Location = New System.Drawing.Point(10, 388)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox6.TabIndex = 20
        Me.GroupBox6.Text = "Payment"
        '
        'cmbbank
        '
        Me.cmbbank.FormattingEnabled = True
        Me.cmbbank.Location = New System.Drawing.Point(860, 68)
        Me.cmbbank.Name = "cmbbank"
        Me.cmbbank.Size = New System.Drawing.Size(160, 21)
        Me.cmbbank.TabIndex = 21
        '
        'txtotherpay
        '
        Me.txtotherpay.Location = New System.Drawing.Point(10, 98)
        Me.txtotherpay.Name = "txtotherpay"
        Me.txtotherpay.Size = New System.Drawing.Size(160, 20)
        Me.txtotherpay.TabIndex = 22
        '
        'txtcashpay
        '
        Me.txtcashpay.Location = New System.Drawing.Point(180, 98)
        Me.txtcashpay.Name = "txtcashpay"
        Me.txtcashpay.Size = New System.Drawing.Size(160, 20)
        Me.txtcashpay.TabIndex = 23
        '
        'DateTimePicker1from
        '
        Me.DateTimePicker1from.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1from.Location = New System.Drawing.Point(350, 98)
        Me.DateTimePicker1from.Name = "DateTimePicker1from"
        Me.DateTimePicker1from.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker1from.TabIndex = 24
        '
        'txtmaxbillno
        '
        Me.txtmaxbillno.Location = New System.Drawing.Point(520, 98)
        Me.txtmaxbillno.Name = "txtmaxbillno"
        Me.txtmaxbillno.Size = New System.Drawing.Size(160, 20)
        Me.txtmaxbillno.TabIndex = 25
        Me.txtmaxbillno.Text = "0"
        '
        'cmbservicename
        '
        Me.cmbservicename.FormattingEnabled = True
        Me.cmbservicename.Location = New System.Drawing.Point(690, 98)
        Me.cmbservicename.Name = "cmbservicename"
        Me.cmbservicename.Size = New System.Drawing.Size(160, 21)
        Me.cmbservicename.TabIndex = 26
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(350, 388)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(660, 136)
        Me.GroupBox3.TabIndex = 27
        Me.GroupBox3.Text = "Patient"
        '
        'txtregnognomanual
        '
        Me.txtregnognomanual.Location = New System.Drawing.Point(860, 98)
        Me.txtregnognomanual.Name = "txtregnognomanual"
        Me.txtregnognomanual.Size = New System.Drawing.Size(160, 20)
        Me.txtregnognomanual.TabIndex = 28
        '
        'txtrelativename
        '
        Me.txtrelativename.Location = New System.Drawing.Point(10, 128)
        Me.txtrelativename.Name = "txtrelativename"
        Me.txtrelativename.Size = New System.Drawing.Size(160, 20)
        Me.txtrelativename.TabIndex = 29
        '
        'txtregmaxbillno
        '
        Me.txtregmaxbillno.Location = New System.Drawing.Point(180, 128)
        Me.txtregmaxbillno.Name = "txtregmaxbillno"
        Me.txtregmaxbillno.Size = New System.Drawing.Size(160, 20)
        Me.txtregmaxbillno.TabIndex = 30
        '
        'txttokentno
        '
        Me.txttokentno.Location = New System.Drawing.Point(350, 128)
        Me.txttokentno.Name = "txttokentno"
        Me.txttokentno.Size = New System.Drawing.Size(160, 20)
        Me.txttokentno.TabIndex = 31
        '
        'btndelete
        '
        Me.btndelete.Location = New System.Drawing.Point(520, 128)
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
        Me.TextBox1.Location = New System.Drawing.Point(690, 128)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(160, 20)
        Me.TextBox1.TabIndex = 33
        '
        'cmbregno
        '
        Me.cmbregno.FormattingEnabled = True
        Me.cmbregno.Location = New System.Drawing.Point(860, 128)
        Me.cmbregno.Name = "cmbregno"
        Me.cmbregno.Size = New System.Drawing.Size(160, 21)
        Me.cmbregno.TabIndex = 34
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(10, 158)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(160, 20)
        Me.TextBox3.TabIndex = 35
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(180, 158)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(160, 20)
        Me.TextBox2.TabIndex = 36
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(350, 158)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(160, 25)
        Me.Button3.TabIndex = 37
        Me.Button3.Text = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(520, 158)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(160, 20)
        Me.TextBox4.TabIndex = 38
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(690, 158)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(160, 25)
        Me.Button4.TabIndex = 39
        Me.Button4.Text = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(860, 158)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(160, 20)
        Me.TextBox5.TabIndex = 40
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
        Me.ClientSize = New System.Drawing.Size(1040, 534)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.cmbregno)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.btndelete)
        Me.Controls.Add(Me.txttokentno)
        Me.Controls.Add(Me.txtregmaxbillno)
        Me.Controls.Add(Me.txtrelativename)
        Me.Controls.Add(Me.txtregnognomanual)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.cmbservicename)
        Me.Controls.Add(Me.txtmaxbillno)
        Me.Controls.Add(Me.DateTimePicker1from)
        Me.Controls.Add(Me.txtcashpay)
        Me.Controls.Add(Me.txtotherpay)
        Me.Controls.Add(Me.cmbbank)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.txtregno)
        Me.Controls.Add(Me.txtadjustno)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.DataGridView1username)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.txtnetrecamt)
        Me.Controls.Add(Me.txtdisamt)
        Me.Controls.Add(Me.txtmob1)
        Me.Controls.Add(Me.txtaddress1)
        Me.Controls.Add(Me.txtamount)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnok)
        Me.Controls.Add(Me.btnupdate)
        Me.Controls.Add(Me.txtchddno)
        Me.Controls.Add(Me.txtremarks)
        Me.Controls.Add(Me.cmbcashcredit)
        Me.Controls.Add(Me.txtpateintname)
        Me.Controls.Add(Me.txtentryno)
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
