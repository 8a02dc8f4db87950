Partial Class salevegetable
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.txtaddress1 = New System.Windows.Forms.TextBox()
        Me.txtamountmid = New System.Windows.Forms.TextBox()
        Me.txtamounttotalmid = New System.Windows.Forms.TextBox()
        Me.txtamt = New System.Windows.Forms.TextBox()
        Me.txtcarringcharge = New System.Windows.Forms.TextBox()
        Me.txtcode = New System.Windows.Forms.TextBox()
        Me.txtcureentqty = New System.Windows.Forms.TextBox()
        Me.txtdis = New System.Windows.Forms.TextBox()
        Me.txtfareamt = New System.Windows.Forms.TextBox()
        Me.txtgaddicharge = New System.Windows.Forms.TextBox()
        Me.txtgexp = New System.Windows.Forms.TextBox()
        Me.txtinvnoauoto = New System.Windows.Forms.TextBox()
        Me.txtinvnoparty = New System.Windows.Forms.TextBox()
        Me.txtlabour = New System.Windows.Forms.TextBox()
        Me.txtlabourcharge = New System.Windows.Forms.TextBox()
        Me.txtlessamt = New System.Windows.Forms.TextBox()
        Me.txtmobno = New System.Windows.Forms.TextBox()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.txtnameeditchange = New System.Windows.Forms.TextBox()
        Me.txtnetamt = New System.Windows.Forms.TextBox()
        Me.txtnetamtformula = New System.Windows.Forms.TextBox()
        Me.txtnetpurrate = New System.Windows.Forms.TextBox()
        Me.txtnotes = New System.Windows.Forms.TextBox()
        Me.txtothercharge = New System.Windows.Forms.TextBox()
        Me.txtotherexp = New System.Windows.Forms.TextBox()
        Me.txtproductname = New System.Windows.Forms.TextBox()
        Me.txtqty = New System.Windows.Forms.TextBox()
        Me.txtrounded = New System.Windows.Forms.TextBox()
        Me.txtsalerate = New System.Windows.Forms.TextBox()
        Me.txtselffrieght = New System.Windows.Forms.TextBox()
        Me.txtsupplierfrieght = New System.Windows.Forms.TextBox()
        Me.txttax = New System.Windows.Forms.TextBox()
        Me.txttime = New System.Windows.Forms.TextBox()
        Me.txttotalcharge = New System.Windows.Forms.TextBox()
        Me.txttrademarkcompany = New System.Windows.Forms.TextBox()
        Me.txttransportcharge = New System.Windows.Forms.TextBox()
        Me.txttransportname = New System.Windows.Forms.TextBox()
        Me.txtvanno = New System.Windows.Forms.TextBox()
        Me.txtvannoitem = New System.Windows.Forms.TextBox()
        Me.txtweight = New System.Windows.Forms.TextBox()
        Me.txtweightfrieght = New System.Windows.Forms.TextBox()
        Me.cmbcarring = New System.Windows.Forms.ComboBox()
        Me.cmbfare = New System.Windows.Forms.ComboBox()
        Me.cmbrefby = New System.Windows.Forms.ComboBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.txtcarry = New System.Windows.Forms.ComboBox()
        Me.DATETIMEPIKERreg = New System.Windows.Forms.DateTimePicker()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.chkcarring = New System.Windows.Forms.CheckBox()
        Me.chkfare = New System.Windows.Forms.CheckBox()
        Me.chkroundedoff = New System.Windows.Forms.CheckBox()
        Me.chkzerostock = New System.Windows.Forms.CheckBox()
        Me.btndel = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.DataGridView2accountname = New System.Windows.Forms.DataGridView()
        Me.DataGridView3productname = New System.Windows.Forms.DataGridView()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2accountname, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3productname, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(12, 12)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(155, 24)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "Label20"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(177, 12)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(155, 24)
        Me.TextBox1.TabIndex = 1
        Me.TextBox1.Text = "0"
        '
        'txtaddress1
        '
        Me.txtaddress1.Location = New System.Drawing.Point(342, 12)
        Me.txtaddress1.Name = "txtaddress1"
        Me.txtaddress1.Size = New System.Drawing.Size(155, 24)
        Me.txtaddress1.TabIndex = 2
        '
        'txtamountmid
        '
        Me.txtamountmid.Location = New System.Drawing.Point(507, 12)
        Me.txtamountmid.Name = "txtamountmid"
        Me.txtamountmid.Size = New System.Drawing.Size(155, 24)
        Me.txtamountmid.TabIndex = 3
        '
        'txtamounttotalmid
        '
        Me.txtamounttotalmid.Location = New System.Drawing.Point(672, 12)
        Me.txtamounttotalmid.Name = "txtamounttotalmid"
        Me.txtamounttotalmid.Size = New System.Drawing.Size(155, 24)
        Me.txtamounttotalmid.TabIndex = 4
        '
        'txtamt
        '
        Me.txtamt.Location = New System.Drawing.Point(837, 12)
        Me.txtamt.Name = "txtamt"
        Me.txtamt.Size = New System.Drawing.Size(155, 24)
        Me.txtamt.TabIndex = 5
        '
        'txtcarringcharge
        '
        Me.txtcarringcharge.Location = New System.Drawing.Point(12, 42)
        Me.txtcarringcharge.Name = "txtcarringcharge"
        Me.txtcarringcharge.Size = New System.Drawing.Size(155, 24)
        Me.txtcarringcharge.TabIndex = 6
        Me.txtcarringcharge.Text = "0"
        '
        'txtcode
        '
        Me.txtcode.Location = New System.Drawing.Point(177, 42)
        Me.txtcode.Name = "txtcode"
        Me.txtcode.Size = New System.Drawing.Size(155, 24)
        Me.txtcode.TabIndex = 7
        '
        'txtcureentqty
        '
        Me.txtcureentqty.Location = New System.Drawing.Point(342, 42)
        Me.txtcureentqty.Name = "txtcureentqty"
        Me.txtcureentqty.Size = New System.Drawing.Size(155, 24)
        Me.txtcureentqty.TabIndex = 8
        '
        'txtdis
        '
        Me.txtdis.Location = New System.Drawing.Point(507, 42)
        Me.txtdis.Name = "txtdis"
        Me.txtdis.Size = New System.Drawing.Size(155, 24)
        Me.txtdis.TabIndex = 9
        Me.txtdis.Text = "0"
        '
        'txtfareamt
        '
        Me.txtfareamt.Location = New System.Drawing.Point(672, 42)
        Me.txtfareamt.Name = "txtfareamt"
        Me.txtfareamt.Size = New System.Drawing.Size(155, 24)
        Me.txtfareamt.TabIndex = 10
        '
        'txtgaddicharge
        '
        Me.txtgaddicharge.Location = New System.Drawing.Point(837, 42)
        Me.txtgaddicharge.Name = "txtgaddicharge"
        Me.txtgaddicharge.Size = New System.Drawing.Size(155, 24)
        Me.txtgaddicharge.TabIndex = 11
        Me.txtgaddicharge.Text = "0"
        '
        'txtgexp
        '
        Me.txtgexp.Location = New System.Drawing.Point(12, 72)
        Me.txtgexp.Name = "txtgexp"
        Me.txtgexp.Size = New System.Drawing.Size(155, 24)
        Me.txtgexp.TabIndex = 12
        '
        'txtinvnoauoto
        '
        Me.txtinvnoauoto.Location = New System.Drawing.Point(177, 72)
        Me.txtinvnoauoto.Name = "txtinvnoauoto"
        Me.txtinvnoauoto.Size = New System.Drawing.Size(155, 24)
        Me.txtinvnoauoto.TabIndex = 13
        '
        'txtinvnoparty
        '
        Me.txtinvnoparty.Location = New System.Drawing.Point(342, 72)
        Me.txtinvnoparty.Name = "txtinvnoparty"
        Me.txtinvnoparty.Size = New System.Drawing.Size(155, 24)
        Me.txtinvnoparty.TabIndex = 14
        '
        'txtlabour
        '
        Me.txtlabour.Location = New System.Drawing.Point(507, 72)
        Me.txtlabour.Name = "txtlabour"
        Me.txtlabour.Size = New System.Drawing.Size(155, 24)
        Me.txtlabour.TabIndex = 15
        '
        'txtlabourcharge
        '
        Me.txtlabourcharge.Location = New System.Drawing.Point(672, 72)
        Me.txtlabourcharge.Name = "txtlabourcharge"
        Me.txtlabourcharge.Size = New System.Drawing.Size(155, 24)
        Me.txtlabourcharge.TabIndex = 16
        Me.txtlabourcharge.Text = "0"
        '
        'txtlessamt
        '
        Me.txtlessamt.Location = New System.Drawing.Point(837, 72)
        Me.txtlessamt.Name = "txtlessamt"
        Me.txtlessamt.Size = New System.Drawing.Size(155, 24)
        Me.txtlessamt.TabIndex = 17
        '
        'txtmobno
        '
        Me.txtmobno.Location = New System.Drawing.Point(12, 102)
        Me.txtmobno.Name = "txtmobno"
        Me.txtmobno.Size = New System.Drawing.Size(155, 24)
        Me.txtmobno.TabIndex = 18
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(177, 102)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(155, 24)
        Me.txtname.TabIndex = 19
        '
        'txtnameeditchange
        '
        Me.txtnameeditchange.Location = New System.Drawing.Point(342, 102)
        Me.txtnameeditchange.Name = "txtnameeditchange"
        Me.txtnameeditchange.Size = New System.Drawing.Size(155, 24)
        Me.txtnameeditchange.TabIndex = 20
        '
        'txtnetamt
        '
        Me.txtnetamt.Location = New System.Drawing.Point(507, 102)
        Me.txtnetamt.Name = "txtnetamt"
        Me.txtnetamt.Size = New System.Drawing.Size(155, 24)
        Me.txtnetamt.TabIndex = 21
        '
        'txtnetamtformula
        '
        Me.txtnetamtformula.Location = New System.Drawing.Point(672, 102)
        Me.txtnetamtformula.Name = "txtnetamtformula"
        Me.txtnetamtformula.Size = New System.Drawing.Size(155, 24)
        Me.txtnetamtformula.TabIndex = 22
        '
        'txtnetpurrate
        '
        Me.txtnetpurrate.Location = New System.Drawing.Point(837, 102)
        Me.txtnetpurrate.Name = "txtnetpurrate"
        Me.txtnetpurrate.Size = New System.Drawing.Size(155, 24)
        Me.txtnetpurrate.TabIndex = 23
        '
        'txtnotes
        '
        Me.txtnotes.Location = New System.Drawing.Point(12, 132)
        Me.txtnotes.Name = "txtnotes"
        Me.txtnotes.Size = New System.Drawing.Size(155, 24)
        Me.txtnotes.TabIndex = 24
        '
        'txtothercharge
        '
        Me.txtothercharge.Location = New System.Drawing.Point(177, 132)
        Me.txtothercharge.Name = "txtothercharge"
        Me.txtothercharge.Size = New System.Drawing.Size(155, 24)
        Me.txtothercharge.TabIndex = 25
        Me.txtothercharge.Text = "0"
        '
        'txtotherexp
        '
        Me.txtotherexp.Location = New System.Drawing.Point(342, 132)
        Me.txtotherexp.Name = "txtotherexp"
        Me.txtotherexp.Size = New System.Drawing.Size(155, 24)
        Me.txtotherexp.TabIndex = 26
        '
        'txtproductname
        '
        Me.txtproductname.Location = New System.Drawing.Point(507, 132)
        Me.txtproductname.Name = "txtproductname"
        Me.txtproductname.Size = New System.Drawing.Size(155, 24)
        Me.txtproductname.TabIndex = 27
        '
        'txtqty
        '
        Me.txtqty.Location = New System.Drawing.Point(672, 132)
        Me.txtqty.Name = "txtqty"
        Me.txtqty.Size = New System.Drawing.Size(155, 24)
        Me.txtqty.TabIndex = 28
        '
        'txtrounded
        '
        Me.txtrounded.Location = New System.Drawing.Point(837, 132)
        Me.txtrounded.Name = "txtrounded"
        Me.txtrounded.Size = New System.Drawing.Size(155, 24)
        Me.txtrounded.TabIndex = 29
        '
        'txtsalerate
        '
        Me.txtsalerate.Location = New System.Drawing.Point(12, 162)
        Me.txtsalerate.Name = "txtsalerate"
        Me.txtsalerate.Size = New System.Drawing.Size(155, 24)
        Me.txtsalerate.TabIndex = 30
        '
        'txtselffrieght
        '
        Me.txtselffrieght.Location = New System.Drawing.Point(177, 162)
        Me.txtselffrieght.Name = "txtselffrieght"
        Me.txtselffrieght.Size = New System.Drawing.Size(155, 24)
        Me.txtselffrieght.TabIndex = 31
        '
        'txtsupplierfrieght
        '
        Me.txtsupplierfrieght.Location = New System.Drawing.Point(342, 162)
        Me.txtsupplierfrieght.Name = "txtsupplierfrieght"
        Me.txtsupplierfrieght.Size = New System.Drawing.Size(155, 24)
        Me.txtsupplierfrieght.TabIndex = 32
        '
        'txttax
        '
        Me.txttax.Location = New System.Drawing.Point(507, 162)
        Me.txttax.Name = "txttax"
        Me.txttax.Size = New System.Drawing.Size(155, 24)
        Me.txttax.TabIndex = 33
        Me.txttax.Text = "0"
        '
        'txttime
        '
        Me.txttime.Location = New System.Drawing.Point(672, 162)
        Me.txttime.Name = "txttime"
        Me.txttime.Size = New System.Drawing.Size(155, 24)
        Me.txttime.TabIndex = 34
        '
        'txttotalcharge
        '
        Me.txttotalcharge.Location = New System.Drawing.Point(837, 162)
        Me.txttotalcharge.Name = "txttotalcharge"
        Me.txttotalcharge.Size = New System.Drawing.Size(155, 24)
        Me.txttotalcharge.TabIndex = 35
        '
        'txttrademarkcompany
        '
        Me.txttrademarkcompany.Location = New System.Drawing.Point(12, 192)
        Me.txttrademarkcompany.Name = "txttrademarkcompany"
        Me.txttrademarkcompany.Size = New System.Drawing.Size(155, 24)
        Me.txttrademarkcompany.TabIndex = 36
        '
        'txttransportcharge
        '
        Me.txttransportcharge.Location = New System.Drawing.Point(177, 192)
        Me.txttransportcharge.Name = "txttransportcharge"
        Me.txttransportcharge.Size = New System.Drawing.Size(155, 24)
        Me.txttransportcharge.TabIndex = 37
        Me.txttransportcharge.Text = "0"
        '
        'txttransportname
        '
        Me.txttransportname.Location = New System.Drawing.Point(342, 192)
        Me.txttransportname.Name = "txttransportname"
        Me.txttransportname.Size = New System.Drawing.Size(155, 24)
        Me.txttransportname.TabIndex = 38
        '
        'txtvanno
        '
        Me.txtvanno.Location = New System.Drawing.Point(507, 192)
        Me.txtvanno.Name = "txtvanno"
        Me.txtvanno.Size = New System.Drawing.Size(155, 24)
        Me.txtvanno.TabIndex = 39
        '
        'txtvannoitem
        '
        Me.txtvannoitem.Location = New System.Drawing.Point(672, 192)
        Me.txtvannoitem.Name = "txtvannoitem"
        Me.txtvannoitem.Size = New System.Drawing.Size(155, 24)
        Me.txtvannoitem.TabIndex = 40
        '
        'txtweight
        '
        Me.txtweight.Location = New System.Drawing.Point(837, 192)
        Me.txtweight.Name = "txtweight"
        Me.txtweight.Size = New System.Drawing.Size(155, 24)
        Me.txtweight.TabIndex = 41
        '
        'txtweightfrieght
        '
        Me.txtweightfrieght.Location = New System.Drawing.Point(12, 222)
        Me.txtweightfrieght.Name = "txtweightfrieght"
        Me.txtweightfrieght.Size = New System.Drawing.Size(155, 24)
        Me.txtweightfrieght.TabIndex = 42
        '
        'cmbcarring
        '
        Me.cmbcarring.Location = New System.Drawing.Point(177, 222)
        Me.cmbcarring.Name = "cmbcarring"
        Me.cmbcarring.Size = New System.Drawing.Size(155, 24)
        Me.cmbcarring.TabIndex = 43
        '
        'cmbfare
        '
        Me.cmbfare.Location = New System.Drawing.Point(342, 222)
        Me.cmbfare.Name = "cmbfare"
        Me.cmbfare.Size = New System.Drawing.Size(155, 24)
        Me.cmbfare.TabIndex = 44
        '
        'cmbrefby
        '
        Me.cmbrefby.Location = New System.Drawing.Point(507, 222)
        Me.cmbrefby.Name = "cmbrefby"
        Me.cmbrefby.Size = New System.Drawing.Size(155, 24)
        Me.cmbrefby.TabIndex = 45
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(672, 222)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(155, 24)
        Me.ComboBox1.TabIndex = 46
        '
        'txtcarry
        '
        Me.txtcarry.Location = New System.Drawing.Point(837, 222)
        Me.txtcarry.Name = "txtcarry"
        Me.txtcarry.Size = New System.Drawing.Size(155, 24)
        Me.txtcarry.TabIndex = 47
        '
        'DATETIMEPIKERreg
        '
        Me.DATETIMEPIKERreg.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DATETIMEPIKERreg.Location = New System.Drawing.Point(12, 252)
        Me.DATETIMEPIKERreg.Name = "DATETIMEPIKERreg"
        Me.DATETIMEPIKERreg.Size = New System.Drawing.Size(155, 24)
        Me.DATETIMEPIKERreg.TabIndex = 48
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(177, 252)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox2.TabIndex = 49
        Me.CheckBox2.Text = "Charges"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(342, 252)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox3.TabIndex = 50
        Me.CheckBox3.Text = "Print After Save"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(507, 252)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox4.TabIndex = 51
        Me.CheckBox4.Text = "Freight"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'chkcarring
        '
        Me.chkcarring.Location = New System.Drawing.Point(672, 252)
        Me.chkcarring.Name = "chkcarring"
        Me.chkcarring.Size = New System.Drawing.Size(155, 24)
        Me.chkcarring.TabIndex = 52
        Me.chkcarring.Text = "Carring"
        Me.chkcarring.UseVisualStyleBackColor = True
        '
        'chkfare
        '
        Me.chkfare.Location = New System.Drawing.Point(837, 252)
        Me.chkfare.Name = "chkfare"
        Me.chkfare.Size = New System.Drawing.Size(155, 24)
        Me.chkfare.TabIndex = 53
        Me.chkfare.Text = "Fare"
        Me.chkfare.UseVisualStyleBackColor = True
        '
        'chkroundedoff
        '
        Me.chkroundedoff.Location = New System.Drawing.Point(12, 282)
        Me.chkroundedoff.Name = "chkroundedoff"
        Me.chkroundedoff.Size = New System.Drawing.Size(155, 24)
        Me.chkroundedoff.TabIndex = 54
        Me.chkroundedoff.Text = "Roundedoff"
        Me.chkroundedoff.UseVisualStyleBackColor = True
        '
        'chkzerostock
        '
        Me.chkzerostock.Location = New System.Drawing.Point(177, 282)
        Me.chkzerostock.Name = "chkzerostock"
        Me.chkzerostock.Size = New System.Drawing.Size(155, 24)
        Me.chkzerostock.TabIndex = 55
        Me.chkzerostock.Text = "Zerostock"
        Me.chkzerostock.UseVisualStyleBackColor = True
        '
        'btndel
        '
        Me.btndel.Location = New System.Drawing.Point(342, 282)
        Me.btndel.Name = "btndel"
        Me.btndel.Size = New System.Drawing.Size(155, 24)
        Me.btndel.TabIndex = 56
        Me.btndel.Text = "Del"
        Me.btndel.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(507, 282)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(155, 24)
        Me.Button1.TabIndex = 57
        Me.Button1.Text = "Add Item"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(672, 282)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(155, 24)
        Me.Button2.TabIndex = 58
        Me.Button2.Text = "New Account"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(837, 282)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(155, 24)
        Me.Button3.TabIndex = 59
        Me.Button3.Text = "Close"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(12, 312)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(155, 24)
        Me.Button4.TabIndex = 60
        Me.Button4.Text = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(177, 312)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(155, 24)
        Me.Button5.TabIndex = 61
        Me.Button5.Text = "Save"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(342, 312)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(155, 24)
        Me.Button6.TabIndex = 62
        Me.Button6.Text = "Calculator"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(507, 312)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(155, 24)
        Me.Button7.TabIndex = 63
        Me.Button7.Text = "Account and Stock"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(672, 312)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox3.TabIndex = 64
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Charges"
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(837, 312)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox4.TabIndex = 65
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Freight"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnCount = 17
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(12, 384)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView1.TabIndex = 66
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.ColumnCount = 2
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(12, 576)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView2.TabIndex = 67
        '
        'DataGridView2accountname
        '
        Me.DataGridView2accountname.AllowUserToAddRows = False
        Me.DataGridView2accountname.ColumnCount = 4
        Me.DataGridView2accountname.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2accountname.Location = New System.Drawing.Point(12, 768)
        Me.DataGridView2accountname.Name = "DataGridView2accountname"
        Me.DataGridView2accountname.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView2accountname.TabIndex = 68
        '
        'DataGridView3productname
        '
        Me.DataGridView3productname.AllowUserToAddRows = False
        Me.DataGridView3productname.ColumnCount = 7
        Me.DataGridView3productname.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3productname.Location = New System.Drawing.Point(12, 960)
        Me.DataGridView3productname.Name = "DataGridView3productname"
        Me.DataGridView3productname.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView3productname.TabIndex = 69
        '
        'salevegetable
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1004, 660)
        Me.Controls.Add(Me.DataGridView3productname)
        Me.Controls.Add(Me.DataGridView2accountname)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btndel)
        Me.Controls.Add(Me.chkzerostock)
        Me.Controls.Add(Me.chkroundedoff)
        Me.Controls.Add(Me.chkfare)
        Me.Controls.Add(Me.chkcarring)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.DATETIMEPIKERreg)
        Me.Controls.Add(Me.txtcarry)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.cmbrefby)
        Me.Controls.Add(Me.cmbfare)
        Me.Controls.Add(Me.cmbcarring)
        Me.Controls.Add(Me.txtweightfrieght)
        Me.Controls.Add(Me.txtweight)
        Me.Controls.Add(Me.txtvannoitem)
        Me.Controls.Add(Me.txtvanno)
        Me.Controls.Add(Me.txttransportname)
        Me.Controls.Add(Me.txttransportcharge)
        Me.Controls.Add(Me.txttrademarkcompany)
        Me.Controls.Add(Me.txttotalcharge)
        Me.Controls.Add(Me.txttime)
        Me.Controls.Add(Me.txttax)
        Me.Controls.Add(Me.txtsupplierfrieght)
        Me.Controls.Add(Me.txtselffrieght)
        Me.Controls.Add(Me.txtsalerate)
        Me.Controls.Add(Me.txtrounded)
        Me.Controls.Add(Me.txtqty)
        Me.Controls.Add(Me.txtproductname)
        Me.Controls.Add(Me.txtotherexp)
        Me.Controls.Add(Me.txtothercharge)
        Me.Controls.Add(Me.txtnotes)
        Me.Controls.Add(Me.txtnetpurrate)
        Me.Controls.Add(Me.txtnetamtformula)
        Me.Controls.Add(Me.txtnetamt)
        Me.Controls.Add(Me.txtnameeditchange)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.txtmobno)
        Me.Controls.Add(Me.txtlessamt)
        Me.Controls.Add(Me.txtlabourcharge)
        Me.Controls.Add(Me.txtlabour)
        Me.Controls.Add(Me.txtinvnoparty)
        Me.Controls.Add(Me.txtinvnoauoto)
        Me.Controls.Add(Me.txtgexp)
        Me.Controls.Add(Me.txtgaddicharge)
        Me.Controls.Add(Me.txtfareamt)
        Me.Controls.Add(Me.txtdis)
        Me.Controls.Add(Me.txtcureentqty)
        Me.Controls.Add(Me.txtcode)
        Me.Controls.Add(Me.txtcarringcharge)
        Me.Controls.Add(Me.txtamt)
        Me.Controls.Add(Me.txtamounttotalmid)
        Me.Controls.Add(Me.txtamountmid)
        Me.Controls.Add(Me.txtaddress1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label20)
        Me.Name = "salevegetable"
        Me.Text = "salevegetable"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2accountname, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3productname, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
