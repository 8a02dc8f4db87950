Partial Class salegrennvegreturn
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.lbl21TextBox1 = New System.Windows.Forms.Label()
        Me.txtaddress1 = New System.Windows.Forms.TextBox()
        Me.lbl21txtaddress1 = New System.Windows.Forms.Label()
        Me.txtamountmid = New System.Windows.Forms.TextBox()
        Me.lbl21txtamountmid = New System.Windows.Forms.Label()
        Me.txtamounttotalmid = New System.Windows.Forms.TextBox()
        Me.lbl21txtamounttotalmid = New System.Windows.Forms.Label()
        Me.txtamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtamt = New System.Windows.Forms.Label()
        Me.txtcarringcharge = New System.Windows.Forms.TextBox()
        Me.lbl21txtcarringcharge = New System.Windows.Forms.Label()
        Me.txtcode = New System.Windows.Forms.TextBox()
        Me.lbl21txtcode = New System.Windows.Forms.Label()
        Me.txtcureentqty = New System.Windows.Forms.TextBox()
        Me.lbl21txtcureentqty = New System.Windows.Forms.Label()
        Me.txtdis = New System.Windows.Forms.TextBox()
        Me.lbl21txtdis = New System.Windows.Forms.Label()
        Me.txtfareamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtfareamt = New System.Windows.Forms.Label()
        Me.txtgaddicharge = New System.Windows.Forms.TextBox()
        Me.lbl21txtgaddicharge = New System.Windows.Forms.Label()
        Me.txtgexp = New System.Windows.Forms.TextBox()
        Me.lbl21txtgexp = New System.Windows.Forms.Label()
        Me.txtinvnoauoto = New System.Windows.Forms.TextBox()
        Me.lbl21txtinvnoauoto = New System.Windows.Forms.Label()
        Me.txtinvnoparty = New System.Windows.Forms.TextBox()
        Me.lbl21txtinvnoparty = New System.Windows.Forms.Label()
        Me.txtlabour = New System.Windows.Forms.TextBox()
        Me.lbl21txtlabour = New System.Windows.Forms.Label()
        Me.txtlabourcharge = New System.Windows.Forms.TextBox()
        Me.lbl21txtlabourcharge = New System.Windows.Forms.Label()
        Me.txtlessamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtlessamt = New System.Windows.Forms.Label()
        Me.txtmobno = New System.Windows.Forms.TextBox()
        Me.lbl21txtmobno = New System.Windows.Forms.Label()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.lbl21txtname = New System.Windows.Forms.Label()
        Me.txtnameedit = New System.Windows.Forms.TextBox()
        Me.lbl21txtnameedit = New System.Windows.Forms.Label()
        Me.txtnetamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtnetamt = New System.Windows.Forms.Label()
        Me.txtnetamtformula = New System.Windows.Forms.TextBox()
        Me.lbl21txtnetamtformula = New System.Windows.Forms.Label()
        Me.txtnetpurrate = New System.Windows.Forms.TextBox()
        Me.lbl21txtnetpurrate = New System.Windows.Forms.Label()
        Me.txtnotes = New System.Windows.Forms.TextBox()
        Me.lbl21txtnotes = New System.Windows.Forms.Label()
        Me.txtothercharge = New System.Windows.Forms.TextBox()
        Me.lbl21txtothercharge = New System.Windows.Forms.Label()
        Me.txtotherexp = New System.Windows.Forms.TextBox()
        Me.lbl21txtotherexp = New System.Windows.Forms.Label()
        Me.txtproductname = New System.Windows.Forms.TextBox()
        Me.lbl21txtproductname = New System.Windows.Forms.Label()
        Me.txtqty = New System.Windows.Forms.TextBox()
        Me.lbl21txtqty = New System.Windows.Forms.Label()
        Me.txtsalerate = New System.Windows.Forms.TextBox()
        Me.lbl21txtsalerate = New System.Windows.Forms.Label()
        Me.txtselffrieght = New System.Windows.Forms.TextBox()
        Me.lbl21txtselffrieght = New System.Windows.Forms.Label()
        Me.txtsupplierfrieght = New System.Windows.Forms.TextBox()
        Me.lbl21txtsupplierfrieght = New System.Windows.Forms.Label()
        Me.txttax = New System.Windows.Forms.TextBox()
        Me.lbl21txttax = New System.Windows.Forms.Label()
        Me.txttime = New System.Windows.Forms.TextBox()
        Me.lbl21txttime = New System.Windows.Forms.Label()
        Me.txttotalcharge = New System.Windows.Forms.TextBox()
        Me.lbl21txttotalcharge = New System.Windows.Forms.Label()
        Me.txttrademarkcompany = New System.Windows.Forms.TextBox()
        Me.lbl21txttrademarkcompany = New System.Windows.Forms.Label()
        Me.txttransportcharge = New System.Windows.Forms.TextBox()
        Me.lbl21txttransportcharge = New System.Windows.Forms.Label()
        Me.txttransportname = New System.Windows.Forms.TextBox()
        Me.lbl21txttransportname = New System.Windows.Forms.Label()
        Me.txtvanno = New System.Windows.Forms.TextBox()
        Me.lbl21txtvanno = New System.Windows.Forms.Label()
        Me.txtvannoitem = New System.Windows.Forms.TextBox()
        Me.lbl21txtvannoitem = New System.Windows.Forms.Label()
        Me.txtweight = New System.Windows.Forms.TextBox()
        Me.lbl21txtweight = New System.Windows.Forms.Label()
        Me.txtweightfrieght = New System.Windows.Forms.TextBox()
        Me.lbl21txtweightfrieght = New System.Windows.Forms.Label()
        Me.cmbcarring = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbcarring = New System.Windows.Forms.Label()
        Me.cmbfare = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbfare = New System.Windows.Forms.Label()
        Me.cmbrefby = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbrefby = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.lbl21ComboBox1 = New System.Windows.Forms.Label()
        Me.txtcarry = New System.Windows.Forms.ComboBox()
        Me.lbl21txtcarry = New System.Windows.Forms.Label()
        Me.DATETIMEPIKERreg = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DATETIMEPIKERreg = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.chkcarring = New System.Windows.Forms.CheckBox()
        Me.chkfare = New System.Windows.Forms.CheckBox()
        Me.btndel = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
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
        Me.Label20.Location = New System.Drawing.Point(12, 27)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(155, 24)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "Label20"
        Me.Label20.Visible = False
        '
        'lbl21TextBox1
        '
        Me.lbl21TextBox1.AutoSize = True
        Me.lbl21TextBox1.Location = New System.Drawing.Point(177, 13)
        Me.lbl21TextBox1.Name = "lbl21TextBox1"
        Me.lbl21TextBox1.Text = "Net Rate"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(177, 27)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(155, 24)
        Me.TextBox1.TabIndex = 1
        Me.TextBox1.Text = "0"
        '
        'lbl21txtaddress1
        '
        Me.lbl21txtaddress1.AutoSize = True
        Me.lbl21txtaddress1.Location = New System.Drawing.Point(342, 13)
        Me.lbl21txtaddress1.Name = "lbl21txtaddress1"
        Me.lbl21txtaddress1.Text = "Address1"
        '
        'txtaddress1
        '
        Me.txtaddress1.Location = New System.Drawing.Point(342, 27)
        Me.txtaddress1.Name = "txtaddress1"
        Me.txtaddress1.Size = New System.Drawing.Size(155, 24)
        Me.txtaddress1.TabIndex = 2
        '
        'lbl21txtamountmid
        '
        Me.lbl21txtamountmid.AutoSize = True
        Me.lbl21txtamountmid.Location = New System.Drawing.Point(507, 13)
        Me.lbl21txtamountmid.Name = "lbl21txtamountmid"
        Me.lbl21txtamountmid.Text = "Line Amount"
        '
        'txtamountmid
        '
        Me.txtamountmid.Location = New System.Drawing.Point(507, 27)
        Me.txtamountmid.Name = "txtamountmid"
        Me.txtamountmid.Size = New System.Drawing.Size(155, 24)
        Me.txtamountmid.TabIndex = 3
        Me.txtamountmid.Text = "0"
        '
        'lbl21txtamounttotalmid
        '
        Me.lbl21txtamounttotalmid.AutoSize = True
        Me.lbl21txtamounttotalmid.Location = New System.Drawing.Point(672, 13)
        Me.lbl21txtamounttotalmid.Name = "lbl21txtamounttotalmid"
        Me.lbl21txtamounttotalmid.Text = "Line Total"
        '
        'txtamounttotalmid
        '
        Me.txtamounttotalmid.Location = New System.Drawing.Point(672, 27)
        Me.txtamounttotalmid.Name = "txtamounttotalmid"
        Me.txtamounttotalmid.Size = New System.Drawing.Size(155, 24)
        Me.txtamounttotalmid.TabIndex = 4
        Me.txtamounttotalmid.Text = "0"
        '
        'lbl21txtamt
        '
        Me.lbl21txtamt.AutoSize = True
        Me.lbl21txtamt.Location = New System.Drawing.Point(837, 13)
        Me.lbl21txtamt.Name = "lbl21txtamt"
        Me.lbl21txtamt.Text = "Totalamt"
        '
        'txtamt
        '
        Me.txtamt.Location = New System.Drawing.Point(837, 27)
        Me.txtamt.Name = "txtamt"
        Me.txtamt.Size = New System.Drawing.Size(155, 24)
        Me.txtamt.TabIndex = 5
        Me.txtamt.Text = "0"
        '
        'lbl21txtcarringcharge
        '
        Me.lbl21txtcarringcharge.AutoSize = True
        Me.lbl21txtcarringcharge.Location = New System.Drawing.Point(12, 58)
        Me.lbl21txtcarringcharge.Name = "lbl21txtcarringcharge"
        Me.lbl21txtcarringcharge.Text = "Carring Amount"
        '
        'txtcarringcharge
        '
        Me.txtcarringcharge.Location = New System.Drawing.Point(12, 72)
        Me.txtcarringcharge.Name = "txtcarringcharge"
        Me.txtcarringcharge.Size = New System.Drawing.Size(155, 24)
        Me.txtcarringcharge.TabIndex = 6
        Me.txtcarringcharge.Text = "0"
        '
        'lbl21txtcode
        '
        Me.lbl21txtcode.AutoSize = True
        Me.lbl21txtcode.Location = New System.Drawing.Point(177, 58)
        Me.lbl21txtcode.Name = "lbl21txtcode"
        Me.lbl21txtcode.Text = "Code"
        '
        'txtcode
        '
        Me.txtcode.Location = New System.Drawing.Point(177, 72)
        Me.txtcode.Name = "txtcode"
        Me.txtcode.Size = New System.Drawing.Size(155, 24)
        Me.txtcode.TabIndex = 7
        '
        'lbl21txtcureentqty
        '
        Me.lbl21txtcureentqty.AutoSize = True
        Me.lbl21txtcureentqty.Location = New System.Drawing.Point(342, 58)
        Me.lbl21txtcureentqty.Name = "lbl21txtcureentqty"
        Me.lbl21txtcureentqty.Text = "Cureent Qty"
        '
        'txtcureentqty
        '
        Me.txtcureentqty.Location = New System.Drawing.Point(342, 72)
        Me.txtcureentqty.Name = "txtcureentqty"
        Me.txtcureentqty.Size = New System.Drawing.Size(155, 24)
        Me.txtcureentqty.TabIndex = 8
        '
        'lbl21txtdis
        '
        Me.lbl21txtdis.AutoSize = True
        Me.lbl21txtdis.Location = New System.Drawing.Point(507, 58)
        Me.lbl21txtdis.Name = "lbl21txtdis"
        Me.lbl21txtdis.Text = "Total Discount Amount"
        '
        'txtdis
        '
        Me.txtdis.Location = New System.Drawing.Point(507, 72)
        Me.txtdis.Name = "txtdis"
        Me.txtdis.Size = New System.Drawing.Size(155, 24)
        Me.txtdis.TabIndex = 9
        Me.txtdis.Text = "0"
        '
        'lbl21txtfareamt
        '
        Me.lbl21txtfareamt.AutoSize = True
        Me.lbl21txtfareamt.Location = New System.Drawing.Point(672, 58)
        Me.lbl21txtfareamt.Name = "lbl21txtfareamt"
        Me.lbl21txtfareamt.Text = "Fare Amount"
        '
        'txtfareamt
        '
        Me.txtfareamt.Location = New System.Drawing.Point(672, 72)
        Me.txtfareamt.Name = "txtfareamt"
        Me.txtfareamt.Size = New System.Drawing.Size(155, 24)
        Me.txtfareamt.TabIndex = 10
        Me.txtfareamt.Text = "0"
        '
        'lbl21txtgaddicharge
        '
        Me.lbl21txtgaddicharge.AutoSize = True
        Me.lbl21txtgaddicharge.Location = New System.Drawing.Point(837, 58)
        Me.lbl21txtgaddicharge.Name = "lbl21txtgaddicharge"
        Me.lbl21txtgaddicharge.Text = "Gaddi Amount"
        '
        'txtgaddicharge
        '
        Me.txtgaddicharge.Location = New System.Drawing.Point(837, 72)
        Me.txtgaddicharge.Name = "txtgaddicharge"
        Me.txtgaddicharge.Size = New System.Drawing.Size(155, 24)
        Me.txtgaddicharge.TabIndex = 11
        Me.txtgaddicharge.Text = "0"
        '
        'lbl21txtgexp
        '
        Me.lbl21txtgexp.AutoSize = True
        Me.lbl21txtgexp.Location = New System.Drawing.Point(12, 103)
        Me.lbl21txtgexp.Name = "lbl21txtgexp"
        Me.lbl21txtgexp.Text = "G. Exp."
        '
        'txtgexp
        '
        Me.txtgexp.Location = New System.Drawing.Point(12, 117)
        Me.txtgexp.Name = "txtgexp"
        Me.txtgexp.Size = New System.Drawing.Size(155, 24)
        Me.txtgexp.TabIndex = 12
        Me.txtgexp.Text = "0"
        '
        'lbl21txtinvnoauoto
        '
        Me.lbl21txtinvnoauoto.AutoSize = True
        Me.lbl21txtinvnoauoto.Location = New System.Drawing.Point(177, 103)
        Me.lbl21txtinvnoauoto.Name = "lbl21txtinvnoauoto"
        Me.lbl21txtinvnoauoto.Text = "Entry No"
        '
        'txtinvnoauoto
        '
        Me.txtinvnoauoto.Location = New System.Drawing.Point(177, 117)
        Me.txtinvnoauoto.Name = "txtinvnoauoto"
        Me.txtinvnoauoto.Size = New System.Drawing.Size(155, 24)
        Me.txtinvnoauoto.TabIndex = 13
        '
        'lbl21txtinvnoparty
        '
        Me.lbl21txtinvnoparty.AutoSize = True
        Me.lbl21txtinvnoparty.Location = New System.Drawing.Point(342, 103)
        Me.lbl21txtinvnoparty.Name = "lbl21txtinvnoparty"
        Me.lbl21txtinvnoparty.Text = "Bill No"
        '
        'txtinvnoparty
        '
        Me.txtinvnoparty.Location = New System.Drawing.Point(342, 117)
        Me.txtinvnoparty.Name = "txtinvnoparty"
        Me.txtinvnoparty.Size = New System.Drawing.Size(155, 24)
        Me.txtinvnoparty.TabIndex = 14
        '
        'lbl21txtlabour
        '
        Me.lbl21txtlabour.AutoSize = True
        Me.lbl21txtlabour.Location = New System.Drawing.Point(507, 103)
        Me.lbl21txtlabour.Name = "lbl21txtlabour"
        Me.lbl21txtlabour.Text = "Labour"
        '
        'txtlabour
        '
        Me.txtlabour.Location = New System.Drawing.Point(507, 117)
        Me.txtlabour.Name = "txtlabour"
        Me.txtlabour.Size = New System.Drawing.Size(155, 24)
        Me.txtlabour.TabIndex = 15
        Me.txtlabour.Text = "0"
        '
        'lbl21txtlabourcharge
        '
        Me.lbl21txtlabourcharge.AutoSize = True
        Me.lbl21txtlabourcharge.Location = New System.Drawing.Point(672, 103)
        Me.lbl21txtlabourcharge.Name = "lbl21txtlabourcharge"
        Me.lbl21txtlabourcharge.Text = "Labour Amount"
        '
        'txtlabourcharge
        '
        Me.txtlabourcharge.Location = New System.Drawing.Point(672, 117)
        Me.txtlabourcharge.Name = "txtlabourcharge"
        Me.txtlabourcharge.Size = New System.Drawing.Size(155, 24)
        Me.txtlabourcharge.TabIndex = 16
        Me.txtlabourcharge.Text = "0"
        '
        'lbl21txtlessamt
        '
        Me.lbl21txtlessamt.AutoSize = True
        Me.lbl21txtlessamt.Location = New System.Drawing.Point(837, 103)
        Me.lbl21txtlessamt.Name = "lbl21txtlessamt"
        Me.lbl21txtlessamt.Text = "Less Amount"
        '
        'txtlessamt
        '
        Me.txtlessamt.Location = New System.Drawing.Point(837, 117)
        Me.txtlessamt.Name = "txtlessamt"
        Me.txtlessamt.Size = New System.Drawing.Size(155, 24)
        Me.txtlessamt.TabIndex = 17
        '
        'lbl21txtmobno
        '
        Me.lbl21txtmobno.AutoSize = True
        Me.lbl21txtmobno.Location = New System.Drawing.Point(12, 148)
        Me.lbl21txtmobno.Name = "lbl21txtmobno"
        Me.lbl21txtmobno.Text = "Mobile No"
        '
        'txtmobno
        '
        Me.txtmobno.Location = New System.Drawing.Point(12, 162)
        Me.txtmobno.Name = "txtmobno"
        Me.txtmobno.Size = New System.Drawing.Size(155, 24)
        Me.txtmobno.TabIndex = 18
        '
        'lbl21txtname
        '
        Me.lbl21txtname.AutoSize = True
        Me.lbl21txtname.Location = New System.Drawing.Point(177, 148)
        Me.lbl21txtname.Name = "lbl21txtname"
        Me.lbl21txtname.Text = "Party Name"
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(177, 162)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(155, 24)
        Me.txtname.TabIndex = 19
        '
        'lbl21txtnameedit
        '
        Me.lbl21txtnameedit.AutoSize = True
        Me.lbl21txtnameedit.Location = New System.Drawing.Point(342, 148)
        Me.lbl21txtnameedit.Name = "lbl21txtnameedit"
        Me.lbl21txtnameedit.Text = "Name Edit"
        '
        'txtnameedit
        '
        Me.txtnameedit.Location = New System.Drawing.Point(342, 162)
        Me.txtnameedit.Name = "txtnameedit"
        Me.txtnameedit.Size = New System.Drawing.Size(155, 24)
        Me.txtnameedit.TabIndex = 20
        '
        'lbl21txtnetamt
        '
        Me.lbl21txtnetamt.AutoSize = True
        Me.lbl21txtnetamt.Location = New System.Drawing.Point(507, 148)
        Me.lbl21txtnetamt.Name = "lbl21txtnetamt"
        Me.lbl21txtnetamt.Text = "Total Net Amount"
        '
        'txtnetamt
        '
        Me.txtnetamt.Location = New System.Drawing.Point(507, 162)
        Me.txtnetamt.Name = "txtnetamt"
        Me.txtnetamt.Size = New System.Drawing.Size(155, 24)
        Me.txtnetamt.TabIndex = 21
        Me.txtnetamt.Text = "0"
        '
        'lbl21txtnetamtformula
        '
        Me.lbl21txtnetamtformula.AutoSize = True
        Me.lbl21txtnetamtformula.Location = New System.Drawing.Point(672, 148)
        Me.lbl21txtnetamtformula.Name = "lbl21txtnetamtformula"
        Me.lbl21txtnetamtformula.Text = "Net Rate"
        '
        'txtnetamtformula
        '
        Me.txtnetamtformula.Location = New System.Drawing.Point(672, 162)
        Me.txtnetamtformula.Name = "txtnetamtformula"
        Me.txtnetamtformula.Size = New System.Drawing.Size(155, 24)
        Me.txtnetamtformula.TabIndex = 22
        Me.txtnetamtformula.Text = "0"
        '
        'lbl21txtnetpurrate
        '
        Me.lbl21txtnetpurrate.AutoSize = True
        Me.lbl21txtnetpurrate.Location = New System.Drawing.Point(837, 148)
        Me.lbl21txtnetpurrate.Name = "lbl21txtnetpurrate"
        Me.lbl21txtnetpurrate.Text = "Net Purchase Rate"
        '
        'txtnetpurrate
        '
        Me.txtnetpurrate.Location = New System.Drawing.Point(837, 162)
        Me.txtnetpurrate.Name = "txtnetpurrate"
        Me.txtnetpurrate.Size = New System.Drawing.Size(155, 24)
        Me.txtnetpurrate.TabIndex = 23
        '
        'lbl21txtnotes
        '
        Me.lbl21txtnotes.AutoSize = True
        Me.lbl21txtnotes.Location = New System.Drawing.Point(12, 193)
        Me.lbl21txtnotes.Name = "lbl21txtnotes"
        Me.lbl21txtnotes.Text = "Bill Notes"
        '
        'txtnotes
        '
        Me.txtnotes.Location = New System.Drawing.Point(12, 207)
        Me.txtnotes.Name = "txtnotes"
        Me.txtnotes.Size = New System.Drawing.Size(155, 24)
        Me.txtnotes.TabIndex = 24
        '
        'lbl21txtothercharge
        '
        Me.lbl21txtothercharge.AutoSize = True
        Me.lbl21txtothercharge.Location = New System.Drawing.Point(177, 193)
        Me.lbl21txtothercharge.Name = "lbl21txtothercharge"
        Me.lbl21txtothercharge.Text = "Other Amount"
        '
        'txtothercharge
        '
        Me.txtothercharge.Location = New System.Drawing.Point(177, 207)
        Me.txtothercharge.Name = "txtothercharge"
        Me.txtothercharge.Size = New System.Drawing.Size(155, 24)
        Me.txtothercharge.TabIndex = 25
        Me.txtothercharge.Text = "0"
        '
        'lbl21txtotherexp
        '
        Me.lbl21txtotherexp.AutoSize = True
        Me.lbl21txtotherexp.Location = New System.Drawing.Point(342, 193)
        Me.lbl21txtotherexp.Name = "lbl21txtotherexp"
        Me.lbl21txtotherexp.Text = "Other Exp."
        '
        'txtotherexp
        '
        Me.txtotherexp.Location = New System.Drawing.Point(342, 207)
        Me.txtotherexp.Name = "txtotherexp"
        Me.txtotherexp.Size = New System.Drawing.Size(155, 24)
        Me.txtotherexp.TabIndex = 26
        '
        'lbl21txtproductname
        '
        Me.lbl21txtproductname.AutoSize = True
        Me.lbl21txtproductname.Location = New System.Drawing.Point(507, 193)
        Me.lbl21txtproductname.Name = "lbl21txtproductname"
        Me.lbl21txtproductname.Text = "Product Name"
        '
        'txtproductname
        '
        Me.txtproductname.Location = New System.Drawing.Point(507, 207)
        Me.txtproductname.Name = "txtproductname"
        Me.txtproductname.Size = New System.Drawing.Size(155, 24)
        Me.txtproductname.TabIndex = 27
        '
        'lbl21txtqty
        '
        Me.lbl21txtqty.AutoSize = True
        Me.lbl21txtqty.Location = New System.Drawing.Point(672, 193)
        Me.lbl21txtqty.Name = "lbl21txtqty"
        Me.lbl21txtqty.Text = "Qty"
        '
        'txtqty
        '
        Me.txtqty.Location = New System.Drawing.Point(672, 207)
        Me.txtqty.Name = "txtqty"
        Me.txtqty.Size = New System.Drawing.Size(155, 24)
        Me.txtqty.TabIndex = 28
        '
        'lbl21txtsalerate
        '
        Me.lbl21txtsalerate.AutoSize = True
        Me.lbl21txtsalerate.Location = New System.Drawing.Point(837, 193)
        Me.lbl21txtsalerate.Name = "lbl21txtsalerate"
        Me.lbl21txtsalerate.Text = "Sale Rate"
        '
        'txtsalerate
        '
        Me.txtsalerate.Location = New System.Drawing.Point(837, 207)
        Me.txtsalerate.Name = "txtsalerate"
        Me.txtsalerate.Size = New System.Drawing.Size(155, 24)
        Me.txtsalerate.TabIndex = 29
        '
        'lbl21txtselffrieght
        '
        Me.lbl21txtselffrieght.AutoSize = True
        Me.lbl21txtselffrieght.Location = New System.Drawing.Point(12, 238)
        Me.lbl21txtselffrieght.Name = "lbl21txtselffrieght"
        Me.lbl21txtselffrieght.Text = "Self Frieght"
        '
        'txtselffrieght
        '
        Me.txtselffrieght.Location = New System.Drawing.Point(12, 252)
        Me.txtselffrieght.Name = "txtselffrieght"
        Me.txtselffrieght.Size = New System.Drawing.Size(155, 24)
        Me.txtselffrieght.TabIndex = 30
        '
        'lbl21txtsupplierfrieght
        '
        Me.lbl21txtsupplierfrieght.AutoSize = True
        Me.lbl21txtsupplierfrieght.Location = New System.Drawing.Point(177, 238)
        Me.lbl21txtsupplierfrieght.Name = "lbl21txtsupplierfrieght"
        Me.lbl21txtsupplierfrieght.Text = "Supplier Frieght"
        '
        'txtsupplierfrieght
        '
        Me.txtsupplierfrieght.Location = New System.Drawing.Point(177, 252)
        Me.txtsupplierfrieght.Name = "txtsupplierfrieght"
        Me.txtsupplierfrieght.Size = New System.Drawing.Size(155, 24)
        Me.txtsupplierfrieght.TabIndex = 31
        '
        'lbl21txttax
        '
        Me.lbl21txttax.AutoSize = True
        Me.lbl21txttax.Location = New System.Drawing.Point(342, 238)
        Me.lbl21txttax.Name = "lbl21txttax"
        Me.lbl21txttax.Text = "Total Tax Amount"
        '
        'txttax
        '
        Me.txttax.Location = New System.Drawing.Point(342, 252)
        Me.txttax.Name = "txttax"
        Me.txttax.Size = New System.Drawing.Size(155, 24)
        Me.txttax.TabIndex = 32
        Me.txttax.Text = "0"
        '
        'lbl21txttime
        '
        Me.lbl21txttime.AutoSize = True
        Me.lbl21txttime.Location = New System.Drawing.Point(507, 238)
        Me.lbl21txttime.Name = "lbl21txttime"
        Me.lbl21txttime.Text = "Time"
        '
        'txttime
        '
        Me.txttime.Location = New System.Drawing.Point(507, 252)
        Me.txttime.Name = "txttime"
        Me.txttime.Size = New System.Drawing.Size(155, 24)
        Me.txttime.TabIndex = 33
        '
        'lbl21txttotalcharge
        '
        Me.lbl21txttotalcharge.AutoSize = True
        Me.lbl21txttotalcharge.Location = New System.Drawing.Point(672, 238)
        Me.lbl21txttotalcharge.Name = "lbl21txttotalcharge"
        Me.lbl21txttotalcharge.Text = "Total Charge"
        '
        'txttotalcharge
        '
        Me.txttotalcharge.Location = New System.Drawing.Point(672, 252)
        Me.txttotalcharge.Name = "txttotalcharge"
        Me.txttotalcharge.Size = New System.Drawing.Size(155, 24)
        Me.txttotalcharge.TabIndex = 34
        Me.txttotalcharge.Text = "0"
        '
        'lbl21txttrademarkcompany
        '
        Me.lbl21txttrademarkcompany.AutoSize = True
        Me.lbl21txttrademarkcompany.Location = New System.Drawing.Point(837, 238)
        Me.lbl21txttrademarkcompany.Name = "lbl21txttrademarkcompany"
        Me.lbl21txttrademarkcompany.Text = "Trademark Company"
        '
        'txttrademarkcompany
        '
        Me.txttrademarkcompany.Location = New System.Drawing.Point(837, 252)
        Me.txttrademarkcompany.Name = "txttrademarkcompany"
        Me.txttrademarkcompany.Size = New System.Drawing.Size(155, 24)
        Me.txttrademarkcompany.TabIndex = 35
        '
        'lbl21txttransportcharge
        '
        Me.lbl21txttransportcharge.AutoSize = True
        Me.lbl21txttransportcharge.Location = New System.Drawing.Point(12, 283)
        Me.lbl21txttransportcharge.Name = "lbl21txttransportcharge"
        Me.lbl21txttransportcharge.Text = "Transport Amount"
        '
        'txttransportcharge
        '
        Me.txttransportcharge.Location = New System.Drawing.Point(12, 297)
        Me.txttransportcharge.Name = "txttransportcharge"
        Me.txttransportcharge.Size = New System.Drawing.Size(155, 24)
        Me.txttransportcharge.TabIndex = 36
        Me.txttransportcharge.Text = "0"
        '
        'lbl21txttransportname
        '
        Me.lbl21txttransportname.AutoSize = True
        Me.lbl21txttransportname.Location = New System.Drawing.Point(177, 283)
        Me.lbl21txttransportname.Name = "lbl21txttransportname"
        Me.lbl21txttransportname.Text = "Transport Name"
        '
        'txttransportname
        '
        Me.txttransportname.Location = New System.Drawing.Point(177, 297)
        Me.txttransportname.Name = "txttransportname"
        Me.txttransportname.Size = New System.Drawing.Size(155, 24)
        Me.txttransportname.TabIndex = 37
        '
        'lbl21txtvanno
        '
        Me.lbl21txtvanno.AutoSize = True
        Me.lbl21txtvanno.Location = New System.Drawing.Point(342, 283)
        Me.lbl21txtvanno.Name = "lbl21txtvanno"
        Me.lbl21txtvanno.Text = "Van No"
        '
        'txtvanno
        '
        Me.txtvanno.Location = New System.Drawing.Point(342, 297)
        Me.txtvanno.Name = "txtvanno"
        Me.txtvanno.Size = New System.Drawing.Size(155, 24)
        Me.txtvanno.TabIndex = 38
        '
        'lbl21txtvannoitem
        '
        Me.lbl21txtvannoitem.AutoSize = True
        Me.lbl21txtvannoitem.Location = New System.Drawing.Point(507, 283)
        Me.lbl21txtvannoitem.Name = "lbl21txtvannoitem"
        Me.lbl21txtvannoitem.Text = "Van No Item"
        '
        'txtvannoitem
        '
        Me.txtvannoitem.Location = New System.Drawing.Point(507, 297)
        Me.txtvannoitem.Name = "txtvannoitem"
        Me.txtvannoitem.Size = New System.Drawing.Size(155, 24)
        Me.txtvannoitem.TabIndex = 39
        '
        'lbl21txtweight
        '
        Me.lbl21txtweight.AutoSize = True
        Me.lbl21txtweight.Location = New System.Drawing.Point(672, 283)
        Me.lbl21txtweight.Name = "lbl21txtweight"
        Me.lbl21txtweight.Text = "Weight"
        '
        'txtweight
        '
        Me.txtweight.Location = New System.Drawing.Point(672, 297)
        Me.txtweight.Name = "txtweight"
        Me.txtweight.Size = New System.Drawing.Size(155, 24)
        Me.txtweight.TabIndex = 40
        '
        'lbl21txtweightfrieght
        '
        Me.lbl21txtweightfrieght.AutoSize = True
        Me.lbl21txtweightfrieght.Location = New System.Drawing.Point(837, 283)
        Me.lbl21txtweightfrieght.Name = "lbl21txtweightfrieght"
        Me.lbl21txtweightfrieght.Text = "Weight Frieght"
        '
        'txtweightfrieght
        '
        Me.txtweightfrieght.Location = New System.Drawing.Point(837, 297)
        Me.txtweightfrieght.Name = "txtweightfrieght"
        Me.txtweightfrieght.Size = New System.Drawing.Size(155, 24)
        Me.txtweightfrieght.TabIndex = 41
        Me.txtweightfrieght.Text = "0"
        '
        'lbl21cmbcarring
        '
        Me.lbl21cmbcarring.AutoSize = True
        Me.lbl21cmbcarring.Location = New System.Drawing.Point(12, 328)
        Me.lbl21cmbcarring.Name = "lbl21cmbcarring"
        Me.lbl21cmbcarring.Text = "Carring Heading Name"
        '
        'cmbcarring
        '
        Me.cmbcarring.Location = New System.Drawing.Point(12, 342)
        Me.cmbcarring.Name = "cmbcarring"
        Me.cmbcarring.Size = New System.Drawing.Size(155, 24)
        Me.cmbcarring.TabIndex = 42
        '
        'lbl21cmbfare
        '
        Me.lbl21cmbfare.AutoSize = True
        Me.lbl21cmbfare.Location = New System.Drawing.Point(177, 328)
        Me.lbl21cmbfare.Name = "lbl21cmbfare"
        Me.lbl21cmbfare.Text = "Fare Heading Name"
        '
        'cmbfare
        '
        Me.cmbfare.Location = New System.Drawing.Point(177, 342)
        Me.cmbfare.Name = "cmbfare"
        Me.cmbfare.Size = New System.Drawing.Size(155, 24)
        Me.cmbfare.TabIndex = 43
        '
        'lbl21cmbrefby
        '
        Me.lbl21cmbrefby.AutoSize = True
        Me.lbl21cmbrefby.Location = New System.Drawing.Point(342, 328)
        Me.lbl21cmbrefby.Name = "lbl21cmbrefby"
        Me.lbl21cmbrefby.Text = "Person"
        '
        'cmbrefby
        '
        Me.cmbrefby.Location = New System.Drawing.Point(342, 342)
        Me.cmbrefby.Name = "cmbrefby"
        Me.cmbrefby.Size = New System.Drawing.Size(155, 24)
        Me.cmbrefby.TabIndex = 44
        '
        'lbl21ComboBox1
        '
        Me.lbl21ComboBox1.AutoSize = True
        Me.lbl21ComboBox1.Location = New System.Drawing.Point(507, 328)
        Me.lbl21ComboBox1.Name = "lbl21ComboBox1"
        Me.lbl21ComboBox1.Text = "Mode"
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(507, 342)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(155, 24)
        Me.ComboBox1.TabIndex = 45
        '
        'lbl21txtcarry
        '
        Me.lbl21txtcarry.AutoSize = True
        Me.lbl21txtcarry.Location = New System.Drawing.Point(672, 328)
        Me.lbl21txtcarry.Name = "lbl21txtcarry"
        Me.lbl21txtcarry.Text = "Carry / Unit"
        '
        'txtcarry
        '
        Me.txtcarry.Location = New System.Drawing.Point(672, 342)
        Me.txtcarry.Name = "txtcarry"
        Me.txtcarry.Size = New System.Drawing.Size(155, 24)
        Me.txtcarry.TabIndex = 46
        '
        'lbl21DATETIMEPIKERreg
        '
        Me.lbl21DATETIMEPIKERreg.AutoSize = True
        Me.lbl21DATETIMEPIKERreg.Location = New System.Drawing.Point(837, 328)
        Me.lbl21DATETIMEPIKERreg.Name = "lbl21DATETIMEPIKERreg"
        Me.lbl21DATETIMEPIKERreg.Text = "Bill Date"
        '
        'DATETIMEPIKERreg
        '
        Me.DATETIMEPIKERreg.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DATETIMEPIKERreg.Location = New System.Drawing.Point(837, 342)
        Me.DATETIMEPIKERreg.Name = "DATETIMEPIKERreg"
        Me.DATETIMEPIKERreg.Size = New System.Drawing.Size(155, 24)
        Me.DATETIMEPIKERreg.TabIndex = 47
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(12, 372)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox1.TabIndex = 48
        Me.CheckBox1.Text = "Add Charges"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(177, 372)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox2.TabIndex = 49
        Me.CheckBox2.Text = "Charges"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(342, 372)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox3.TabIndex = 50
        Me.CheckBox3.Text = "Print"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(507, 372)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox4.TabIndex = 51
        Me.CheckBox4.Text = "Freight"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.Location = New System.Drawing.Point(672, 372)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox5.TabIndex = 52
        Me.CheckBox5.Text = "Show Stock"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'chkcarring
        '
        Me.chkcarring.Location = New System.Drawing.Point(837, 372)
        Me.chkcarring.Name = "chkcarring"
        Me.chkcarring.Size = New System.Drawing.Size(155, 24)
        Me.chkcarring.TabIndex = 53
        Me.chkcarring.Text = "Carrying"
        Me.chkcarring.UseVisualStyleBackColor = True
        '
        'chkfare
        '
        Me.chkfare.Location = New System.Drawing.Point(12, 402)
        Me.chkfare.Name = "chkfare"
        Me.chkfare.Size = New System.Drawing.Size(155, 24)
        Me.chkfare.TabIndex = 54
        Me.chkfare.Text = "Fare"
        Me.chkfare.UseVisualStyleBackColor = True
        '
        'btndel
        '
        Me.btndel.Location = New System.Drawing.Point(177, 402)
        Me.btndel.Name = "btndel"
        Me.btndel.Size = New System.Drawing.Size(155, 24)
        Me.btndel.TabIndex = 55
        Me.btndel.Text = "Delete"
        Me.btndel.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(342, 402)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(155, 24)
        Me.Button1.TabIndex = 56
        Me.Button1.Text = "Add Item"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(507, 402)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(155, 24)
        Me.Button2.TabIndex = 57
        Me.Button2.Text = "Open Account Master"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(672, 402)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(155, 24)
        Me.Button3.TabIndex = 58
        Me.Button3.Text = "Close"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(837, 402)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(155, 24)
        Me.Button4.TabIndex = 59
        Me.Button4.Text = "Save and Print"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(12, 432)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(155, 24)
        Me.Button5.TabIndex = 60
        Me.Button5.Text = "Save and Print"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(177, 432)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(155, 24)
        Me.Button6.TabIndex = 61
        Me.Button6.Text = "Calculator"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(342, 432)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox3.TabIndex = 62
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Charges"
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(507, 432)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox4.TabIndex = 63
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = ""
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnCount = 17
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(12, 504)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView1.TabIndex = 64
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.ColumnCount = 2
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(12, 696)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView2.TabIndex = 65
        '
        'DataGridView2accountname
        '
        Me.DataGridView2accountname.AllowUserToAddRows = False
        Me.DataGridView2accountname.ColumnCount = 4
        Me.DataGridView2accountname.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2accountname.Location = New System.Drawing.Point(12, 888)
        Me.DataGridView2accountname.Name = "DataGridView2accountname"
        Me.DataGridView2accountname.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView2accountname.TabIndex = 66
        '
        'DataGridView3productname
        '
        Me.DataGridView3productname.AllowUserToAddRows = False
        Me.DataGridView3productname.ColumnCount = 8
        Me.DataGridView3productname.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3productname.Location = New System.Drawing.Point(12, 1080)
        Me.DataGridView3productname.Name = "DataGridView3productname"
        Me.DataGridView3productname.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView3productname.TabIndex = 67
        '
        'salegrennvegreturn
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1004, 780)
        Me.Controls.Add(Me.DataGridView3productname)
        Me.Controls.Add(Me.DataGridView2accountname)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btndel)
        Me.Controls.Add(Me.chkfare)
        Me.Controls.Add(Me.chkcarring)
        Me.Controls.Add(Me.CheckBox5)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.DATETIMEPIKERreg)
        Me.Controls.Add(Me.lbl21DATETIMEPIKERreg)
        Me.Controls.Add(Me.txtcarry)
        Me.Controls.Add(Me.lbl21txtcarry)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.lbl21ComboBox1)
        Me.Controls.Add(Me.cmbrefby)
        Me.Controls.Add(Me.lbl21cmbrefby)
        Me.Controls.Add(Me.cmbfare)
        Me.Controls.Add(Me.lbl21cmbfare)
        Me.Controls.Add(Me.cmbcarring)
        Me.Controls.Add(Me.lbl21cmbcarring)
        Me.Controls.Add(Me.txtweightfrieght)
        Me.Controls.Add(Me.lbl21txtweightfrieght)
        Me.Controls.Add(Me.txtweight)
        Me.Controls.Add(Me.lbl21txtweight)
        Me.Controls.Add(Me.txtvannoitem)
        Me.Controls.Add(Me.lbl21txtvannoitem)
        Me.Controls.Add(Me.txtvanno)
        Me.Controls.Add(Me.lbl21txtvanno)
        Me.Controls.Add(Me.txttransportname)
        Me.Controls.Add(Me.lbl21txttransportname)
        Me.Controls.Add(Me.txttransportcharge)
        Me.Controls.Add(Me.lbl21txttransportcharge)
        Me.Controls.Add(Me.txttrademarkcompany)
        Me.Controls.Add(Me.lbl21txttrademarkcompany)
        Me.Controls.Add(Me.txttotalcharge)
        Me.Controls.Add(Me.lbl21txttotalcharge)
        Me.Controls.Add(Me.txttime)
        Me.Controls.Add(Me.lbl21txttime)
        Me.Controls.Add(Me.txttax)
        Me.Controls.Add(Me.lbl21txttax)
        Me.Controls.Add(Me.txtsupplierfrieght)
        Me.Controls.Add(Me.lbl21txtsupplierfrieght)
        Me.Controls.Add(Me.txtselffrieght)
        Me.Controls.Add(Me.lbl21txtselffrieght)
        Me.Controls.Add(Me.txtsalerate)
        Me.Controls.Add(Me.lbl21txtsalerate)
        Me.Controls.Add(Me.txtqty)
        Me.Controls.Add(Me.lbl21txtqty)
        Me.Controls.Add(Me.txtproductname)
        Me.Controls.Add(Me.lbl21txtproductname)
        Me.Controls.Add(Me.txtotherexp)
        Me.Controls.Add(Me.lbl21txtotherexp)
        Me.Controls.Add(Me.txtothercharge)
        Me.Controls.Add(Me.lbl21txtothercharge)
        Me.Controls.Add(Me.txtnotes)
        Me.Controls.Add(Me.lbl21txtnotes)
        Me.Controls.Add(Me.txtnetpurrate)
        Me.Controls.Add(Me.lbl21txtnetpurrate)
        Me.Controls.Add(Me.txtnetamtformula)
        Me.Controls.Add(Me.lbl21txtnetamtformula)
        Me.Controls.Add(Me.txtnetamt)
        Me.Controls.Add(Me.lbl21txtnetamt)
        Me.Controls.Add(Me.txtnameedit)
        Me.Controls.Add(Me.lbl21txtnameedit)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.lbl21txtname)
        Me.Controls.Add(Me.txtmobno)
        Me.Controls.Add(Me.lbl21txtmobno)
        Me.Controls.Add(Me.txtlessamt)
        Me.Controls.Add(Me.lbl21txtlessamt)
        Me.Controls.Add(Me.txtlabourcharge)
        Me.Controls.Add(Me.lbl21txtlabourcharge)
        Me.Controls.Add(Me.txtlabour)
        Me.Controls.Add(Me.lbl21txtlabour)
        Me.Controls.Add(Me.txtinvnoparty)
        Me.Controls.Add(Me.lbl21txtinvnoparty)
        Me.Controls.Add(Me.txtinvnoauoto)
        Me.Controls.Add(Me.lbl21txtinvnoauoto)
        Me.Controls.Add(Me.txtgexp)
        Me.Controls.Add(Me.lbl21txtgexp)
        Me.Controls.Add(Me.txtgaddicharge)
        Me.Controls.Add(Me.lbl21txtgaddicharge)
        Me.Controls.Add(Me.txtfareamt)
        Me.Controls.Add(Me.lbl21txtfareamt)
        Me.Controls.Add(Me.txtdis)
        Me.Controls.Add(Me.lbl21txtdis)
        Me.Controls.Add(Me.txtcureentqty)
        Me.Controls.Add(Me.lbl21txtcureentqty)
        Me.Controls.Add(Me.txtcode)
        Me.Controls.Add(Me.lbl21txtcode)
        Me.Controls.Add(Me.txtcarringcharge)
        Me.Controls.Add(Me.lbl21txtcarringcharge)
        Me.Controls.Add(Me.txtamt)
        Me.Controls.Add(Me.lbl21txtamt)
        Me.Controls.Add(Me.txtamounttotalmid)
        Me.Controls.Add(Me.lbl21txtamounttotalmid)
        Me.Controls.Add(Me.txtamountmid)
        Me.Controls.Add(Me.lbl21txtamountmid)
        Me.Controls.Add(Me.txtaddress1)
        Me.Controls.Add(Me.lbl21txtaddress1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.lbl21TextBox1)
        Me.Controls.Add(Me.Label20)
        Me.Name = "salegrennvegreturn"
        Me.Text = "salegrennvegreturn"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2accountname, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3productname, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl21TextBox1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtaddress1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtamountmid As System.Windows.Forms.Label
    Friend WithEvents lbl21txtamounttotalmid As System.Windows.Forms.Label
    Friend WithEvents lbl21txtamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcarringcharge As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcode As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcureentqty As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdis As System.Windows.Forms.Label
    Friend WithEvents lbl21txtfareamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtgaddicharge As System.Windows.Forms.Label
    Friend WithEvents lbl21txtgexp As System.Windows.Forms.Label
    Friend WithEvents lbl21txtinvnoauoto As System.Windows.Forms.Label
    Friend WithEvents lbl21txtinvnoparty As System.Windows.Forms.Label
    Friend WithEvents lbl21txtlabour As System.Windows.Forms.Label
    Friend WithEvents lbl21txtlabourcharge As System.Windows.Forms.Label
    Friend WithEvents lbl21txtlessamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmobno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtnameedit As System.Windows.Forms.Label
    Friend WithEvents lbl21txtnetamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtnetamtformula As System.Windows.Forms.Label
    Friend WithEvents lbl21txtnetpurrate As System.Windows.Forms.Label
    Friend WithEvents lbl21txtnotes As System.Windows.Forms.Label
    Friend WithEvents lbl21txtothercharge As System.Windows.Forms.Label
    Friend WithEvents lbl21txtotherexp As System.Windows.Forms.Label
    Friend WithEvents lbl21txtproductname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtqty As System.Windows.Forms.Label
    Friend WithEvents lbl21txtsalerate As System.Windows.Forms.Label
    Friend WithEvents lbl21txtselffrieght As System.Windows.Forms.Label
    Friend WithEvents lbl21txtsupplierfrieght As System.Windows.Forms.Label
    Friend WithEvents lbl21txttax As System.Windows.Forms.Label
    Friend WithEvents lbl21txttime As System.Windows.Forms.Label
    Friend WithEvents lbl21txttotalcharge As System.Windows.Forms.Label
    Friend WithEvents lbl21txttrademarkcompany As System.Windows.Forms.Label
    Friend WithEvents lbl21txttransportcharge As System.Windows.Forms.Label
    Friend WithEvents lbl21txttransportname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtvanno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtvannoitem As System.Windows.Forms.Label
    Friend WithEvents lbl21txtweight As System.Windows.Forms.Label
    Friend WithEvents lbl21txtweightfrieght As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbcarring As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbfare As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrefby As System.Windows.Forms.Label
    Friend WithEvents lbl21ComboBox1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcarry As System.Windows.Forms.Label
    Friend WithEvents lbl21DATETIMEPIKERreg As System.Windows.Forms.Label
End Class
