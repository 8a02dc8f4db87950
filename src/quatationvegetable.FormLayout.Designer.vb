<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class quatationvegetable
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label20 = New System.Windows.Forms.Label()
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
        Me.txtmobno = New System.Windows.Forms.TextBox()
        Me.lbl21txtmobno = New System.Windows.Forms.Label()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.lbl21txtname = New System.Windows.Forms.Label()
        Me.txtnetamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtnetamt = New System.Windows.Forms.Label()
        Me.txtothercharge = New System.Windows.Forms.TextBox()
        Me.lbl21txtothercharge = New System.Windows.Forms.Label()
        Me.txtproductname = New System.Windows.Forms.TextBox()
        Me.lbl21txtproductname = New System.Windows.Forms.Label()
        Me.txtqty = New System.Windows.Forms.TextBox()
        Me.lbl21txtqty = New System.Windows.Forms.Label()
        Me.txtsalerate = New System.Windows.Forms.TextBox()
        Me.lbl21txtsalerate = New System.Windows.Forms.Label()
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
        Me.cmbrefby = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbrefby = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.txtcarry = New System.Windows.Forms.ComboBox()
        Me.lbl21txtcarry = New System.Windows.Forms.Label()
        Me.DATETIMEPIKERreg = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DATETIMEPIKERreg = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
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
        'lbl21txtaddress1
        '
        Me.lbl21txtaddress1.AutoSize = True
        Me.lbl21txtaddress1.Location = New System.Drawing.Point(177, 13)
        Me.lbl21txtaddress1.Name = "lbl21txtaddress1"
        Me.lbl21txtaddress1.Text = "Address"
        '
        'txtaddress1
        '
        Me.txtaddress1.Location = New System.Drawing.Point(177, 27)
        Me.txtaddress1.Name = "txtaddress1"
        Me.txtaddress1.Size = New System.Drawing.Size(155, 24)
        Me.txtaddress1.TabIndex = 1
        '
        'lbl21txtamountmid
        '
        Me.lbl21txtamountmid.AutoSize = True
        Me.lbl21txtamountmid.Location = New System.Drawing.Point(342, 13)
        Me.lbl21txtamountmid.Name = "lbl21txtamountmid"
        Me.lbl21txtamountmid.Text = "Amount"
        '
        'txtamountmid
        '
        Me.txtamountmid.Location = New System.Drawing.Point(342, 27)
        Me.txtamountmid.Name = "txtamountmid"
        Me.txtamountmid.Size = New System.Drawing.Size(155, 24)
        Me.txtamountmid.TabIndex = 2
        '
        'lbl21txtamounttotalmid
        '
        Me.lbl21txtamounttotalmid.AutoSize = True
        Me.lbl21txtamounttotalmid.Location = New System.Drawing.Point(507, 13)
        Me.lbl21txtamounttotalmid.Name = "lbl21txtamounttotalmid"
        Me.lbl21txtamounttotalmid.Text = "Total Amount"
        '
        'txtamounttotalmid
        '
        Me.txtamounttotalmid.Location = New System.Drawing.Point(507, 27)
        Me.txtamounttotalmid.Name = "txtamounttotalmid"
        Me.txtamounttotalmid.Size = New System.Drawing.Size(155, 24)
        Me.txtamounttotalmid.TabIndex = 3
        '
        'lbl21txtamt
        '
        Me.lbl21txtamt.AutoSize = True
        Me.lbl21txtamt.Location = New System.Drawing.Point(672, 13)
        Me.lbl21txtamt.Name = "lbl21txtamt"
        Me.lbl21txtamt.Text = "Amount"
        '
        'txtamt
        '
        Me.txtamt.Location = New System.Drawing.Point(672, 27)
        Me.txtamt.Name = "txtamt"
        Me.txtamt.Size = New System.Drawing.Size(155, 24)
        Me.txtamt.TabIndex = 4
        '
        'lbl21txtcarringcharge
        '
        Me.lbl21txtcarringcharge.AutoSize = True
        Me.lbl21txtcarringcharge.Location = New System.Drawing.Point(837, 13)
        Me.lbl21txtcarringcharge.Name = "lbl21txtcarringcharge"
        Me.lbl21txtcarringcharge.Text = "Carring Charge"
        '
        'txtcarringcharge
        '
        Me.txtcarringcharge.Location = New System.Drawing.Point(837, 27)
        Me.txtcarringcharge.Name = "txtcarringcharge"
        Me.txtcarringcharge.Text = "0"
        Me.txtcarringcharge.Size = New System.Drawing.Size(155, 24)
        Me.txtcarringcharge.TabIndex = 5
        '
        'lbl21txtcode
        '
        Me.lbl21txtcode.AutoSize = True
        Me.lbl21txtcode.Location = New System.Drawing.Point(12, 58)
        Me.lbl21txtcode.Name = "lbl21txtcode"
        Me.lbl21txtcode.Text = "Code"
        '
        'txtcode
        '
        Me.txtcode.Location = New System.Drawing.Point(12, 72)
        Me.txtcode.Name = "txtcode"
        Me.txtcode.Size = New System.Drawing.Size(155, 24)
        Me.txtcode.TabIndex = 6
        '
        'lbl21txtcureentqty
        '
        Me.lbl21txtcureentqty.AutoSize = True
        Me.lbl21txtcureentqty.Location = New System.Drawing.Point(177, 58)
        Me.lbl21txtcureentqty.Name = "lbl21txtcureentqty"
        Me.lbl21txtcureentqty.Text = "Cureent Qty"
        '
        'txtcureentqty
        '
        Me.txtcureentqty.Location = New System.Drawing.Point(177, 72)
        Me.txtcureentqty.Name = "txtcureentqty"
        Me.txtcureentqty.Size = New System.Drawing.Size(155, 24)
        Me.txtcureentqty.TabIndex = 7
        '
        'lbl21txtdis
        '
        Me.lbl21txtdis.AutoSize = True
        Me.lbl21txtdis.Location = New System.Drawing.Point(342, 58)
        Me.lbl21txtdis.Name = "lbl21txtdis"
        Me.lbl21txtdis.Text = "Discount"
        '
        'txtdis
        '
        Me.txtdis.Location = New System.Drawing.Point(342, 72)
        Me.txtdis.Name = "txtdis"
        Me.txtdis.Size = New System.Drawing.Size(155, 24)
        Me.txtdis.TabIndex = 8
        '
        'lbl21txtfareamt
        '
        Me.lbl21txtfareamt.AutoSize = True
        Me.lbl21txtfareamt.Location = New System.Drawing.Point(507, 58)
        Me.lbl21txtfareamt.Name = "lbl21txtfareamt"
        Me.lbl21txtfareamt.Text = "Fare Amount"
        '
        'txtfareamt
        '
        Me.txtfareamt.Location = New System.Drawing.Point(507, 72)
        Me.txtfareamt.Name = "txtfareamt"
        Me.txtfareamt.Text = "0"
        Me.txtfareamt.Size = New System.Drawing.Size(155, 24)
        Me.txtfareamt.TabIndex = 9
        '
        'lbl21txtgaddicharge
        '
        Me.lbl21txtgaddicharge.AutoSize = True
        Me.lbl21txtgaddicharge.Location = New System.Drawing.Point(672, 58)
        Me.lbl21txtgaddicharge.Name = "lbl21txtgaddicharge"
        Me.lbl21txtgaddicharge.Text = "Gaddi Charge"
        '
        'txtgaddicharge
        '
        Me.txtgaddicharge.Location = New System.Drawing.Point(672, 72)
        Me.txtgaddicharge.Name = "txtgaddicharge"
        Me.txtgaddicharge.Text = "0"
        Me.txtgaddicharge.Size = New System.Drawing.Size(155, 24)
        Me.txtgaddicharge.TabIndex = 10
        '
        'lbl21txtgexp
        '
        Me.lbl21txtgexp.AutoSize = True
        Me.lbl21txtgexp.Location = New System.Drawing.Point(837, 58)
        Me.lbl21txtgexp.Name = "lbl21txtgexp"
        Me.lbl21txtgexp.Text = "Gexp"
        '
        'txtgexp
        '
        Me.txtgexp.Location = New System.Drawing.Point(837, 72)
        Me.txtgexp.Name = "txtgexp"
        Me.txtgexp.Size = New System.Drawing.Size(155, 24)
        Me.txtgexp.TabIndex = 11
        '
        'lbl21txtinvnoauoto
        '
        Me.lbl21txtinvnoauoto.AutoSize = True
        Me.lbl21txtinvnoauoto.Location = New System.Drawing.Point(12, 103)
        Me.lbl21txtinvnoauoto.Name = "lbl21txtinvnoauoto"
        Me.lbl21txtinvnoauoto.Text = "Entry No"
        '
        'txtinvnoauoto
        '
        Me.txtinvnoauoto.Location = New System.Drawing.Point(12, 117)
        Me.txtinvnoauoto.Name = "txtinvnoauoto"
        Me.txtinvnoauoto.Size = New System.Drawing.Size(155, 24)
        Me.txtinvnoauoto.TabIndex = 12
        '
        'lbl21txtinvnoparty
        '
        Me.lbl21txtinvnoparty.AutoSize = True
        Me.lbl21txtinvnoparty.Location = New System.Drawing.Point(177, 103)
        Me.lbl21txtinvnoparty.Name = "lbl21txtinvnoparty"
        Me.lbl21txtinvnoparty.Text = "Inv No Party"
        '
        'txtinvnoparty
        '
        Me.txtinvnoparty.Location = New System.Drawing.Point(177, 117)
        Me.txtinvnoparty.Name = "txtinvnoparty"
        Me.txtinvnoparty.Size = New System.Drawing.Size(155, 24)
        Me.txtinvnoparty.TabIndex = 13
        '
        'lbl21txtlabour
        '
        Me.lbl21txtlabour.AutoSize = True
        Me.lbl21txtlabour.Location = New System.Drawing.Point(342, 103)
        Me.lbl21txtlabour.Name = "lbl21txtlabour"
        Me.lbl21txtlabour.Text = "Labour"
        '
        'txtlabour
        '
        Me.txtlabour.Location = New System.Drawing.Point(342, 117)
        Me.txtlabour.Name = "txtlabour"
        Me.txtlabour.Size = New System.Drawing.Size(155, 24)
        Me.txtlabour.TabIndex = 14
        '
        'lbl21txtlabourcharge
        '
        Me.lbl21txtlabourcharge.AutoSize = True
        Me.lbl21txtlabourcharge.Location = New System.Drawing.Point(507, 103)
        Me.lbl21txtlabourcharge.Name = "lbl21txtlabourcharge"
        Me.lbl21txtlabourcharge.Text = "Labour Charge"
        '
        'txtlabourcharge
        '
        Me.txtlabourcharge.Location = New System.Drawing.Point(507, 117)
        Me.txtlabourcharge.Name = "txtlabourcharge"
        Me.txtlabourcharge.Text = "0"
        Me.txtlabourcharge.Size = New System.Drawing.Size(155, 24)
        Me.txtlabourcharge.TabIndex = 15
        '
        'lbl21txtmobno
        '
        Me.lbl21txtmobno.AutoSize = True
        Me.lbl21txtmobno.Location = New System.Drawing.Point(672, 103)
        Me.lbl21txtmobno.Name = "lbl21txtmobno"
        Me.lbl21txtmobno.Text = "Mobile No"
        '
        'txtmobno
        '
        Me.txtmobno.Location = New System.Drawing.Point(672, 117)
        Me.txtmobno.Name = "txtmobno"
        Me.txtmobno.Size = New System.Drawing.Size(155, 24)
        Me.txtmobno.TabIndex = 16
        '
        'lbl21txtname
        '
        Me.lbl21txtname.AutoSize = True
        Me.lbl21txtname.Location = New System.Drawing.Point(837, 103)
        Me.lbl21txtname.Name = "lbl21txtname"
        Me.lbl21txtname.Text = "Name"
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(837, 117)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(155, 24)
        Me.txtname.TabIndex = 17
        '
        'lbl21txtnetamt
        '
        Me.lbl21txtnetamt.AutoSize = True
        Me.lbl21txtnetamt.Location = New System.Drawing.Point(12, 148)
        Me.lbl21txtnetamt.Name = "lbl21txtnetamt"
        Me.lbl21txtnetamt.Text = "Net Amount"
        '
        'txtnetamt
        '
        Me.txtnetamt.Location = New System.Drawing.Point(12, 162)
        Me.txtnetamt.Name = "txtnetamt"
        Me.txtnetamt.Size = New System.Drawing.Size(155, 24)
        Me.txtnetamt.TabIndex = 18
        '
        'lbl21txtothercharge
        '
        Me.lbl21txtothercharge.AutoSize = True
        Me.lbl21txtothercharge.Location = New System.Drawing.Point(177, 148)
        Me.lbl21txtothercharge.Name = "lbl21txtothercharge"
        Me.lbl21txtothercharge.Text = "Other Charge"
        '
        'txtothercharge
        '
        Me.txtothercharge.Location = New System.Drawing.Point(177, 162)
        Me.txtothercharge.Name = "txtothercharge"
        Me.txtothercharge.Text = "0"
        Me.txtothercharge.Size = New System.Drawing.Size(155, 24)
        Me.txtothercharge.TabIndex = 19
        '
        'lbl21txtproductname
        '
        Me.lbl21txtproductname.AutoSize = True
        Me.lbl21txtproductname.Location = New System.Drawing.Point(342, 148)
        Me.lbl21txtproductname.Name = "lbl21txtproductname"
        Me.lbl21txtproductname.Text = "Product Name"
        '
        'txtproductname
        '
        Me.txtproductname.Location = New System.Drawing.Point(342, 162)
        Me.txtproductname.Name = "txtproductname"
        Me.txtproductname.Size = New System.Drawing.Size(155, 24)
        Me.txtproductname.TabIndex = 20
        '
        'lbl21txtqty
        '
        Me.lbl21txtqty.AutoSize = True
        Me.lbl21txtqty.Location = New System.Drawing.Point(507, 148)
        Me.lbl21txtqty.Name = "lbl21txtqty"
        Me.lbl21txtqty.Text = "Qty"
        '
        'txtqty
        '
        Me.txtqty.Location = New System.Drawing.Point(507, 162)
        Me.txtqty.Name = "txtqty"
        Me.txtqty.Size = New System.Drawing.Size(155, 24)
        Me.txtqty.TabIndex = 21
        '
        'lbl21txtsalerate
        '
        Me.lbl21txtsalerate.AutoSize = True
        Me.lbl21txtsalerate.Location = New System.Drawing.Point(672, 148)
        Me.lbl21txtsalerate.Name = "lbl21txtsalerate"
        Me.lbl21txtsalerate.Text = "Sale Rate"
        '
        'txtsalerate
        '
        Me.txtsalerate.Location = New System.Drawing.Point(672, 162)
        Me.txtsalerate.Name = "txtsalerate"
        Me.txtsalerate.Size = New System.Drawing.Size(155, 24)
        Me.txtsalerate.TabIndex = 22
        '
        'lbl21txttax
        '
        Me.lbl21txttax.AutoSize = True
        Me.lbl21txttax.Location = New System.Drawing.Point(837, 148)
        Me.lbl21txttax.Name = "lbl21txttax"
        Me.lbl21txttax.Text = "Tax"
        '
        'txttax
        '
        Me.txttax.Location = New System.Drawing.Point(837, 162)
        Me.txttax.Name = "txttax"
        Me.txttax.Size = New System.Drawing.Size(155, 24)
        Me.txttax.TabIndex = 23
        '
        'lbl21txttime
        '
        Me.lbl21txttime.AutoSize = True
        Me.lbl21txttime.Location = New System.Drawing.Point(12, 193)
        Me.lbl21txttime.Name = "lbl21txttime"
        Me.lbl21txttime.Text = "Time"
        '
        'txttime
        '
        Me.txttime.Location = New System.Drawing.Point(12, 207)
        Me.txttime.Name = "txttime"
        Me.txttime.Size = New System.Drawing.Size(155, 24)
        Me.txttime.TabIndex = 24
        '
        'lbl21txttotalcharge
        '
        Me.lbl21txttotalcharge.AutoSize = True
        Me.lbl21txttotalcharge.Location = New System.Drawing.Point(177, 193)
        Me.lbl21txttotalcharge.Name = "lbl21txttotalcharge"
        Me.lbl21txttotalcharge.Text = "Total Charge"
        '
        'txttotalcharge
        '
        Me.txttotalcharge.Location = New System.Drawing.Point(177, 207)
        Me.txttotalcharge.Name = "txttotalcharge"
        Me.txttotalcharge.Size = New System.Drawing.Size(155, 24)
        Me.txttotalcharge.TabIndex = 25
        '
        'lbl21txttrademarkcompany
        '
        Me.lbl21txttrademarkcompany.AutoSize = True
        Me.lbl21txttrademarkcompany.Location = New System.Drawing.Point(342, 193)
        Me.lbl21txttrademarkcompany.Name = "lbl21txttrademarkcompany"
        Me.lbl21txttrademarkcompany.Text = "Trademark Company"
        '
        'txttrademarkcompany
        '
        Me.txttrademarkcompany.Location = New System.Drawing.Point(342, 207)
        Me.txttrademarkcompany.Name = "txttrademarkcompany"
        Me.txttrademarkcompany.Size = New System.Drawing.Size(155, 24)
        Me.txttrademarkcompany.TabIndex = 26
        '
        'lbl21txttransportcharge
        '
        Me.lbl21txttransportcharge.AutoSize = True
        Me.lbl21txttransportcharge.Location = New System.Drawing.Point(507, 193)
        Me.lbl21txttransportcharge.Name = "lbl21txttransportcharge"
        Me.lbl21txttransportcharge.Text = "Transport Charge"
        '
        'txttransportcharge
        '
        Me.txttransportcharge.Location = New System.Drawing.Point(507, 207)
        Me.txttransportcharge.Name = "txttransportcharge"
        Me.txttransportcharge.Text = "0"
        Me.txttransportcharge.Size = New System.Drawing.Size(155, 24)
        Me.txttransportcharge.TabIndex = 27
        '
        'lbl21txttransportname
        '
        Me.lbl21txttransportname.AutoSize = True
        Me.lbl21txttransportname.Location = New System.Drawing.Point(672, 193)
        Me.lbl21txttransportname.Name = "lbl21txttransportname"
        Me.lbl21txttransportname.Text = "Transport Name"
        '
        'txttransportname
        '
        Me.txttransportname.Location = New System.Drawing.Point(672, 207)
        Me.txttransportname.Name = "txttransportname"
        Me.txttransportname.Size = New System.Drawing.Size(155, 24)
        Me.txttransportname.TabIndex = 28
        '
        'lbl21txtvanno
        '
        Me.lbl21txtvanno.AutoSize = True
        Me.lbl21txtvanno.Location = New System.Drawing.Point(837, 193)
        Me.lbl21txtvanno.Name = "lbl21txtvanno"
        Me.lbl21txtvanno.Text = "Van No"
        '
        'txtvanno
        '
        Me.txtvanno.Location = New System.Drawing.Point(837, 207)
        Me.txtvanno.Name = "txtvanno"
        Me.txtvanno.Size = New System.Drawing.Size(155, 24)
        Me.txtvanno.TabIndex = 29
        '
        'lbl21txtvannoitem
        '
        Me.lbl21txtvannoitem.AutoSize = True
        Me.lbl21txtvannoitem.Location = New System.Drawing.Point(12, 238)
        Me.lbl21txtvannoitem.Name = "lbl21txtvannoitem"
        Me.lbl21txtvannoitem.Text = "Van No Item"
        '
        'txtvannoitem
        '
        Me.txtvannoitem.Location = New System.Drawing.Point(12, 252)
        Me.txtvannoitem.Name = "txtvannoitem"
        Me.txtvannoitem.Size = New System.Drawing.Size(155, 24)
        Me.txtvannoitem.TabIndex = 30
        '
        'lbl21txtweight
        '
        Me.lbl21txtweight.AutoSize = True
        Me.lbl21txtweight.Location = New System.Drawing.Point(177, 238)
        Me.lbl21txtweight.Name = "lbl21txtweight"
        Me.lbl21txtweight.Text = "Weight"
        '
        'txtweight
        '
        Me.txtweight.Location = New System.Drawing.Point(177, 252)
        Me.txtweight.Name = "txtweight"
        Me.txtweight.Size = New System.Drawing.Size(155, 24)
        Me.txtweight.TabIndex = 31
        '
        'lbl21cmbrefby
        '
        Me.lbl21cmbrefby.AutoSize = True
        Me.lbl21cmbrefby.Location = New System.Drawing.Point(342, 238)
        Me.lbl21cmbrefby.Name = "lbl21cmbrefby"
        Me.lbl21cmbrefby.Text = "Ref. By"
        '
        'cmbrefby
        '
        Me.cmbrefby.Location = New System.Drawing.Point(342, 252)
        Me.cmbrefby.Name = "cmbrefby"
        Me.cmbrefby.Size = New System.Drawing.Size(155, 24)
        Me.cmbrefby.TabIndex = 32
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(507, 252)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(155, 24)
        Me.ComboBox1.TabIndex = 33
        '
        'lbl21txtcarry
        '
        Me.lbl21txtcarry.AutoSize = True
        Me.lbl21txtcarry.Location = New System.Drawing.Point(672, 238)
        Me.lbl21txtcarry.Name = "lbl21txtcarry"
        Me.lbl21txtcarry.Text = "Carry Name"
        '
        'txtcarry
        '
        Me.txtcarry.Location = New System.Drawing.Point(672, 252)
        Me.txtcarry.Name = "txtcarry"
        Me.txtcarry.Size = New System.Drawing.Size(155, 24)
        Me.txtcarry.TabIndex = 34
        '
        'lbl21DATETIMEPIKERreg
        '
        Me.lbl21DATETIMEPIKERreg.AutoSize = True
        Me.lbl21DATETIMEPIKERreg.Location = New System.Drawing.Point(837, 238)
        Me.lbl21DATETIMEPIKERreg.Name = "lbl21DATETIMEPIKERreg"
        Me.lbl21DATETIMEPIKERreg.Text = "Reg"
        '
        'DATETIMEPIKERreg
        '
        Me.DATETIMEPIKERreg.Location = New System.Drawing.Point(837, 252)
        Me.DATETIMEPIKERreg.Name = "DATETIMEPIKERreg"
        Me.DATETIMEPIKERreg.Size = New System.Drawing.Size(155, 24)
        Me.DATETIMEPIKERreg.TabIndex = 35
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(12, 282)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox1.TabIndex = 36
        Me.CheckBox1.Text = "Add Charges"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(177, 282)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox2.TabIndex = 37
        Me.CheckBox2.Text = "Charges"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(342, 282)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox3.TabIndex = 38
        Me.CheckBox3.Text = "Print"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(507, 282)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(155, 24)
        Me.Button1.TabIndex = 39
        Me.Button1.Text = "Add"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(672, 282)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(155, 24)
        Me.Button2.TabIndex = 40
        Me.Button2.Text = "Open Account Master"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(837, 282)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(155, 24)
        Me.Button3.TabIndex = 41
        Me.Button3.Text = "Close"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(12, 312)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(155, 24)
        Me.Button5.TabIndex = 42
        Me.Button5.Text = "Save and Print"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(177, 312)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(155, 24)
        Me.Button6.TabIndex = 43
        Me.Button6.Text = "Calculator"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(342, 312)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox3.TabIndex = 44
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Charges"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnCount = 17
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(12, 384)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView1.TabIndex = 45
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.ColumnCount = 1
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(12, 576)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView2.TabIndex = 46
        '
        'DataGridView2accountname
        '
        Me.DataGridView2accountname.AllowUserToAddRows = False
        Me.DataGridView2accountname.ColumnCount = 4
        Me.DataGridView2accountname.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2accountname.Location = New System.Drawing.Point(12, 768)
        Me.DataGridView2accountname.Name = "DataGridView2accountname"
        Me.DataGridView2accountname.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView2accountname.TabIndex = 47
        '
        'DataGridView3productname
        '
        Me.DataGridView3productname.AllowUserToAddRows = False
        Me.DataGridView3productname.ColumnCount = 7
        Me.DataGridView3productname.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3productname.Location = New System.Drawing.Point(12, 960)
        Me.DataGridView3productname.Name = "DataGridView3productname"
        Me.DataGridView3productname.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView3productname.TabIndex = 48
        '
        'quatationvegetable
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1004, 750)
        Me.Controls.Add(Me.DataGridView3productname)
        Me.Controls.Add(Me.DataGridView2accountname)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.DATETIMEPIKERreg)
        Me.Controls.Add(Me.lbl21DATETIMEPIKERreg)
        Me.Controls.Add(Me.txtcarry)
        Me.Controls.Add(Me.lbl21txtcarry)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.cmbrefby)
        Me.Controls.Add(Me.lbl21cmbrefby)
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
        Me.Controls.Add(Me.txtsalerate)
        Me.Controls.Add(Me.lbl21txtsalerate)
        Me.Controls.Add(Me.txtqty)
        Me.Controls.Add(Me.lbl21txtqty)
        Me.Controls.Add(Me.txtproductname)
        Me.Controls.Add(Me.lbl21txtproductname)
        Me.Controls.Add(Me.txtothercharge)
        Me.Controls.Add(Me.lbl21txtothercharge)
        Me.Controls.Add(Me.txtnetamt)
        Me.Controls.Add(Me.lbl21txtnetamt)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.lbl21txtname)
        Me.Controls.Add(Me.txtmobno)
        Me.Controls.Add(Me.lbl21txtmobno)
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
        Me.Controls.Add(Me.Label20)
        Me.Name = "quatationvegetable"
        Me.Text = "quatationvegetable"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2accountname, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3productname, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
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
    Friend WithEvents lbl21txtmobno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtnetamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtothercharge As System.Windows.Forms.Label
    Friend WithEvents lbl21txtproductname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtqty As System.Windows.Forms.Label
    Friend WithEvents lbl21txtsalerate As System.Windows.Forms.Label
    Friend WithEvents lbl21txttax As System.Windows.Forms.Label
    Friend WithEvents lbl21txttime As System.Windows.Forms.Label
    Friend WithEvents lbl21txttotalcharge As System.Windows.Forms.Label
    Friend WithEvents lbl21txttrademarkcompany As System.Windows.Forms.Label
    Friend WithEvents lbl21txttransportcharge As System.Windows.Forms.Label
    Friend WithEvents lbl21txttransportname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtvanno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtvannoitem As System.Windows.Forms.Label
    Friend WithEvents lbl21txtweight As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrefby As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcarry As System.Windows.Forms.Label
    Friend WithEvents lbl21DATETIMEPIKERreg As System.Windows.Forms.Label

    Friend WithEvents txttime As System.Windows.Forms.TextBox
End Class
