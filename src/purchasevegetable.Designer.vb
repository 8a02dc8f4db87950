<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class purchasevegetable
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtaddress1 = New System.Windows.Forms.TextBox()
        Me.lbl21txtaddress1 = New System.Windows.Forms.Label()
        Me.txtamountmid = New System.Windows.Forms.TextBox()
        Me.lbl21txtamountmid = New System.Windows.Forms.Label()
        Me.txtamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtamt = New System.Windows.Forms.Label()
        Me.txtcode = New System.Windows.Forms.TextBox()
        Me.lbl21txtcode = New System.Windows.Forms.Label()
        Me.txtcureentqty = New System.Windows.Forms.TextBox()
        Me.lbl21txtcureentqty = New System.Windows.Forms.Label()
        Me.txtdis = New System.Windows.Forms.TextBox()
        Me.lbl21txtdis = New System.Windows.Forms.Label()
        Me.txtinvnoauoto = New System.Windows.Forms.TextBox()
        Me.lbl21txtinvnoauoto = New System.Windows.Forms.Label()
        Me.txtinvnoparty = New System.Windows.Forms.TextBox()
        Me.lbl21txtinvnoparty = New System.Windows.Forms.Label()
        Me.txtmaxentryno = New System.Windows.Forms.TextBox()
        Me.lbl21txtmaxentryno = New System.Windows.Forms.Label()
        Me.txtmobno = New System.Windows.Forms.TextBox()
        Me.lbl21txtmobno = New System.Windows.Forms.Label()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.lbl21txtname = New System.Windows.Forms.Label()
        Me.txtnetamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtnetamt = New System.Windows.Forms.Label()
        Me.txtnetamtformula = New System.Windows.Forms.TextBox()
        Me.lbl21txtnetamtformula = New System.Windows.Forms.Label()
        Me.txtnetpurratemid = New System.Windows.Forms.TextBox()
        Me.lbl21txtnetpurratemid = New System.Windows.Forms.Label()
        Me.txtnotes = New System.Windows.Forms.TextBox()
        Me.lbl21txtnotes = New System.Windows.Forms.Label()
        Me.txtproductname = New System.Windows.Forms.TextBox()
        Me.lbl21txtproductname = New System.Windows.Forms.Label()
        Me.txtpurrate = New System.Windows.Forms.TextBox()
        Me.lbl21txtpurrate = New System.Windows.Forms.Label()
        Me.txtqty = New System.Windows.Forms.TextBox()
        Me.lbl21txtqty = New System.Windows.Forms.Label()
        Me.txttax = New System.Windows.Forms.TextBox()
        Me.lbl21txttax = New System.Windows.Forms.Label()
        Me.txttransportname = New System.Windows.Forms.TextBox()
        Me.lbl21txttransportname = New System.Windows.Forms.Label()
        Me.txtvanno = New System.Windows.Forms.TextBox()
        Me.lbl21txtvanno = New System.Windows.Forms.Label()
        Me.txtvannoedit = New System.Windows.Forms.TextBox()
        Me.lbl21txtvannoedit = New System.Windows.Forms.Label()
        Me.txtweight = New System.Windows.Forms.TextBox()
        Me.lbl21txtweight = New System.Windows.Forms.Label()
        Me.txtweightfrieght = New System.Windows.Forms.TextBox()
        Me.lbl21txtweightfrieght = New System.Windows.Forms.Label()
        Me.cmbrefby = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbrefby = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.DATETIMEPIKERreg = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DATETIMEPIKERreg = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.btndel = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridView2accountname = New System.Windows.Forms.DataGridView()
        Me.DataGridView3productname = New System.Windows.Forms.DataGridView()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2accountname, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3productname, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl21txtaddress1
        '
        Me.lbl21txtaddress1.AutoSize = True
        Me.lbl21txtaddress1.Location = New System.Drawing.Point(12, 13)
        Me.lbl21txtaddress1.Name = "lbl21txtaddress1"
        Me.lbl21txtaddress1.Text = "Address"
        '
        'txtaddress1
        '
        Me.txtaddress1.Location = New System.Drawing.Point(12, 27)
        Me.txtaddress1.Name = "txtaddress1"
        Me.txtaddress1.Size = New System.Drawing.Size(155, 24)
        Me.txtaddress1.TabIndex = 0
        '
        'lbl21txtamountmid
        '
        Me.lbl21txtamountmid.AutoSize = True
        Me.lbl21txtamountmid.Location = New System.Drawing.Point(177, 13)
        Me.lbl21txtamountmid.Name = "lbl21txtamountmid"
        Me.lbl21txtamountmid.Text = "Amount"
        '
        'txtamountmid
        '
        Me.txtamountmid.Location = New System.Drawing.Point(177, 27)
        Me.txtamountmid.Name = "txtamountmid"
        Me.txtamountmid.Size = New System.Drawing.Size(155, 24)
        Me.txtamountmid.TabIndex = 1
        '
        'lbl21txtamt
        '
        Me.lbl21txtamt.AutoSize = True
        Me.lbl21txtamt.Location = New System.Drawing.Point(342, 13)
        Me.lbl21txtamt.Name = "lbl21txtamt"
        Me.lbl21txtamt.Text = "Amount"
        '
        'txtamt
        '
        Me.txtamt.Location = New System.Drawing.Point(342, 27)
        Me.txtamt.Name = "txtamt"
        Me.txtamt.Size = New System.Drawing.Size(155, 24)
        Me.txtamt.TabIndex = 2
        '
        'lbl21txtcode
        '
        Me.lbl21txtcode.AutoSize = True
        Me.lbl21txtcode.Location = New System.Drawing.Point(507, 13)
        Me.lbl21txtcode.Name = "lbl21txtcode"
        Me.lbl21txtcode.Text = "Code"
        '
        'txtcode
        '
        Me.txtcode.Location = New System.Drawing.Point(507, 27)
        Me.txtcode.Name = "txtcode"
        Me.txtcode.Size = New System.Drawing.Size(155, 24)
        Me.txtcode.TabIndex = 3
        '
        'lbl21txtcureentqty
        '
        Me.lbl21txtcureentqty.AutoSize = True
        Me.lbl21txtcureentqty.Location = New System.Drawing.Point(672, 13)
        Me.lbl21txtcureentqty.Name = "lbl21txtcureentqty"
        Me.lbl21txtcureentqty.Text = "Cureent Qty"
        '
        'txtcureentqty
        '
        Me.txtcureentqty.Location = New System.Drawing.Point(672, 27)
        Me.txtcureentqty.Name = "txtcureentqty"
        Me.txtcureentqty.Size = New System.Drawing.Size(155, 24)
        Me.txtcureentqty.TabIndex = 4
        '
        'lbl21txtdis
        '
        Me.lbl21txtdis.AutoSize = True
        Me.lbl21txtdis.Location = New System.Drawing.Point(837, 13)
        Me.lbl21txtdis.Name = "lbl21txtdis"
        Me.lbl21txtdis.Text = "Discount"
        '
        'txtdis
        '
        Me.txtdis.Location = New System.Drawing.Point(837, 27)
        Me.txtdis.Name = "txtdis"
        Me.txtdis.Size = New System.Drawing.Size(155, 24)
        Me.txtdis.TabIndex = 5
        '
        'lbl21txtinvnoauoto
        '
        Me.lbl21txtinvnoauoto.AutoSize = True
        Me.lbl21txtinvnoauoto.Location = New System.Drawing.Point(12, 58)
        Me.lbl21txtinvnoauoto.Name = "lbl21txtinvnoauoto"
        Me.lbl21txtinvnoauoto.Text = "Entry No"
        '
        'txtinvnoauoto
        '
        Me.txtinvnoauoto.Location = New System.Drawing.Point(12, 72)
        Me.txtinvnoauoto.Name = "txtinvnoauoto"
        Me.txtinvnoauoto.Size = New System.Drawing.Size(155, 24)
        Me.txtinvnoauoto.TabIndex = 6
        '
        'lbl21txtinvnoparty
        '
        Me.lbl21txtinvnoparty.AutoSize = True
        Me.lbl21txtinvnoparty.Location = New System.Drawing.Point(177, 58)
        Me.lbl21txtinvnoparty.Name = "lbl21txtinvnoparty"
        Me.lbl21txtinvnoparty.Text = "Inv No Party"
        '
        'txtinvnoparty
        '
        Me.txtinvnoparty.Location = New System.Drawing.Point(177, 72)
        Me.txtinvnoparty.Name = "txtinvnoparty"
        Me.txtinvnoparty.Size = New System.Drawing.Size(155, 24)
        Me.txtinvnoparty.TabIndex = 7
        '
        'lbl21txtmaxentryno
        '
        Me.lbl21txtmaxentryno.AutoSize = True
        Me.lbl21txtmaxentryno.Location = New System.Drawing.Point(342, 58)
        Me.lbl21txtmaxentryno.Name = "lbl21txtmaxentryno"
        Me.lbl21txtmaxentryno.Text = "Max Entry No"
        '
        'txtmaxentryno
        '
        Me.txtmaxentryno.Location = New System.Drawing.Point(342, 72)
        Me.txtmaxentryno.Name = "txtmaxentryno"
        Me.txtmaxentryno.Size = New System.Drawing.Size(155, 24)
        Me.txtmaxentryno.TabIndex = 8
        '
        'lbl21txtmobno
        '
        Me.lbl21txtmobno.AutoSize = True
        Me.lbl21txtmobno.Location = New System.Drawing.Point(507, 58)
        Me.lbl21txtmobno.Name = "lbl21txtmobno"
        Me.lbl21txtmobno.Text = "Mobile No"
        '
        'txtmobno
        '
        Me.txtmobno.Location = New System.Drawing.Point(507, 72)
        Me.txtmobno.Name = "txtmobno"
        Me.txtmobno.Size = New System.Drawing.Size(155, 24)
        Me.txtmobno.TabIndex = 9
        '
        'lbl21txtname
        '
        Me.lbl21txtname.AutoSize = True
        Me.lbl21txtname.Location = New System.Drawing.Point(672, 58)
        Me.lbl21txtname.Name = "lbl21txtname"
        Me.lbl21txtname.Text = "Name"
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(672, 72)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(155, 24)
        Me.txtname.TabIndex = 10
        '
        'lbl21txtnetamt
        '
        Me.lbl21txtnetamt.AutoSize = True
        Me.lbl21txtnetamt.Location = New System.Drawing.Point(837, 58)
        Me.lbl21txtnetamt.Name = "lbl21txtnetamt"
        Me.lbl21txtnetamt.Text = "Net Amount"
        '
        'txtnetamt
        '
        Me.txtnetamt.Location = New System.Drawing.Point(837, 72)
        Me.txtnetamt.Name = "txtnetamt"
        Me.txtnetamt.Size = New System.Drawing.Size(155, 24)
        Me.txtnetamt.TabIndex = 11
        '
        'lbl21txtnetamtformula
        '
        Me.lbl21txtnetamtformula.AutoSize = True
        Me.lbl21txtnetamtformula.Location = New System.Drawing.Point(12, 103)
        Me.lbl21txtnetamtformula.Name = "lbl21txtnetamtformula"
        Me.lbl21txtnetamtformula.Text = "Net Amount"
        '
        'txtnetamtformula
        '
        Me.txtnetamtformula.Location = New System.Drawing.Point(12, 117)
        Me.txtnetamtformula.Name = "txtnetamtformula"
        Me.txtnetamtformula.Size = New System.Drawing.Size(155, 24)
        Me.txtnetamtformula.TabIndex = 12
        '
        'lbl21txtnetpurratemid
        '
        Me.lbl21txtnetpurratemid.AutoSize = True
        Me.lbl21txtnetpurratemid.Location = New System.Drawing.Point(177, 103)
        Me.lbl21txtnetpurratemid.Name = "lbl21txtnetpurratemid"
        Me.lbl21txtnetpurratemid.Text = "Net Purchase Rate"
        '
        'txtnetpurratemid
        '
        Me.txtnetpurratemid.Location = New System.Drawing.Point(177, 117)
        Me.txtnetpurratemid.Name = "txtnetpurratemid"
        Me.txtnetpurratemid.Size = New System.Drawing.Size(155, 24)
        Me.txtnetpurratemid.TabIndex = 13
        '
        'lbl21txtnotes
        '
        Me.lbl21txtnotes.AutoSize = True
        Me.lbl21txtnotes.Location = New System.Drawing.Point(342, 103)
        Me.lbl21txtnotes.Name = "lbl21txtnotes"
        Me.lbl21txtnotes.Text = "Notes"
        '
        'txtnotes
        '
        Me.txtnotes.Location = New System.Drawing.Point(342, 117)
        Me.txtnotes.Name = "txtnotes"
        Me.txtnotes.Size = New System.Drawing.Size(155, 24)
        Me.txtnotes.TabIndex = 14
        '
        'lbl21txtproductname
        '
        Me.lbl21txtproductname.AutoSize = True
        Me.lbl21txtproductname.Location = New System.Drawing.Point(507, 103)
        Me.lbl21txtproductname.Name = "lbl21txtproductname"
        Me.lbl21txtproductname.Text = "Product Name"
        '
        'txtproductname
        '
        Me.txtproductname.Location = New System.Drawing.Point(507, 117)
        Me.txtproductname.Name = "txtproductname"
        Me.txtproductname.Size = New System.Drawing.Size(155, 24)
        Me.txtproductname.TabIndex = 15
        '
        'lbl21txtpurrate
        '
        Me.lbl21txtpurrate.AutoSize = True
        Me.lbl21txtpurrate.Location = New System.Drawing.Point(672, 103)
        Me.lbl21txtpurrate.Name = "lbl21txtpurrate"
        Me.lbl21txtpurrate.Text = "Purchase Rate"
        '
        'txtpurrate
        '
        Me.txtpurrate.Location = New System.Drawing.Point(672, 117)
        Me.txtpurrate.Name = "txtpurrate"
        Me.txtpurrate.Size = New System.Drawing.Size(155, 24)
        Me.txtpurrate.TabIndex = 16
        '
        'lbl21txtqty
        '
        Me.lbl21txtqty.AutoSize = True
        Me.lbl21txtqty.Location = New System.Drawing.Point(837, 103)
        Me.lbl21txtqty.Name = "lbl21txtqty"
        Me.lbl21txtqty.Text = "Qty"
        '
        'txtqty
        '
        Me.txtqty.Location = New System.Drawing.Point(837, 117)
        Me.txtqty.Name = "txtqty"
        Me.txtqty.Size = New System.Drawing.Size(155, 24)
        Me.txtqty.TabIndex = 17
        '
        'lbl21txttax
        '
        Me.lbl21txttax.AutoSize = True
        Me.lbl21txttax.Location = New System.Drawing.Point(12, 148)
        Me.lbl21txttax.Name = "lbl21txttax"
        Me.lbl21txttax.Text = "Tax"
        '
        'txttax
        '
        Me.txttax.Location = New System.Drawing.Point(12, 162)
        Me.txttax.Name = "txttax"
        Me.txttax.Size = New System.Drawing.Size(155, 24)
        Me.txttax.TabIndex = 18
        '
        'lbl21txttransportname
        '
        Me.lbl21txttransportname.AutoSize = True
        Me.lbl21txttransportname.Location = New System.Drawing.Point(177, 148)
        Me.lbl21txttransportname.Name = "lbl21txttransportname"
        Me.lbl21txttransportname.Text = "Transport Name"
        '
        'txttransportname
        '
        Me.txttransportname.Location = New System.Drawing.Point(177, 162)
        Me.txttransportname.Name = "txttransportname"
        Me.txttransportname.Size = New System.Drawing.Size(155, 24)
        Me.txttransportname.TabIndex = 19
        '
        'lbl21txtvanno
        '
        Me.lbl21txtvanno.AutoSize = True
        Me.lbl21txtvanno.Location = New System.Drawing.Point(342, 148)
        Me.lbl21txtvanno.Name = "lbl21txtvanno"
        Me.lbl21txtvanno.Text = "Van No"
        '
        'txtvanno
        '
        Me.txtvanno.Location = New System.Drawing.Point(342, 162)
        Me.txtvanno.Name = "txtvanno"
        Me.txtvanno.Size = New System.Drawing.Size(155, 24)
        Me.txtvanno.TabIndex = 20
        '
        'lbl21txtvannoedit
        '
        Me.lbl21txtvannoedit.AutoSize = True
        Me.lbl21txtvannoedit.Location = New System.Drawing.Point(507, 148)
        Me.lbl21txtvannoedit.Name = "lbl21txtvannoedit"
        Me.lbl21txtvannoedit.Text = "Van No Edit"
        '
        'txtvannoedit
        '
        Me.txtvannoedit.Location = New System.Drawing.Point(507, 162)
        Me.txtvannoedit.Name = "txtvannoedit"
        Me.txtvannoedit.Size = New System.Drawing.Size(155, 24)
        Me.txtvannoedit.TabIndex = 21
        '
        'lbl21txtweight
        '
        Me.lbl21txtweight.AutoSize = True
        Me.lbl21txtweight.Location = New System.Drawing.Point(672, 148)
        Me.lbl21txtweight.Name = "lbl21txtweight"
        Me.lbl21txtweight.Text = "Weight"
        '
        'txtweight
        '
        Me.txtweight.Location = New System.Drawing.Point(672, 162)
        Me.txtweight.Name = "txtweight"
        Me.txtweight.Size = New System.Drawing.Size(155, 24)
        Me.txtweight.TabIndex = 22
        '
        'lbl21txtweightfrieght
        '
        Me.lbl21txtweightfrieght.AutoSize = True
        Me.lbl21txtweightfrieght.Location = New System.Drawing.Point(837, 148)
        Me.lbl21txtweightfrieght.Name = "lbl21txtweightfrieght"
        Me.lbl21txtweightfrieght.Text = "Weight Frieght"
        '
        'txtweightfrieght
        '
        Me.txtweightfrieght.Location = New System.Drawing.Point(837, 162)
        Me.txtweightfrieght.Name = "txtweightfrieght"
        Me.txtweightfrieght.Size = New System.Drawing.Size(155, 24)
        Me.txtweightfrieght.TabIndex = 23
        '
        'lbl21cmbrefby
        '
        Me.lbl21cmbrefby.AutoSize = True
        Me.lbl21cmbrefby.Location = New System.Drawing.Point(12, 193)
        Me.lbl21cmbrefby.Name = "lbl21cmbrefby"
        Me.lbl21cmbrefby.Text = "Ref. By"
        '
        'cmbrefby
        '
        Me.cmbrefby.Location = New System.Drawing.Point(12, 207)
        Me.cmbrefby.Name = "cmbrefby"
        Me.cmbrefby.Size = New System.Drawing.Size(155, 24)
        Me.cmbrefby.TabIndex = 24
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(177, 207)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(155, 24)
        Me.ComboBox1.TabIndex = 25
        '
        'lbl21DATETIMEPIKERreg
        '
        Me.lbl21DATETIMEPIKERreg.AutoSize = True
        Me.lbl21DATETIMEPIKERreg.Location = New System.Drawing.Point(342, 193)
        Me.lbl21DATETIMEPIKERreg.Name = "lbl21DATETIMEPIKERreg"
        Me.lbl21DATETIMEPIKERreg.Text = "Reg"
        '
        'DATETIMEPIKERreg
        '
        Me.DATETIMEPIKERreg.Location = New System.Drawing.Point(342, 207)
        Me.DATETIMEPIKERreg.Name = "DATETIMEPIKERreg"
        Me.DATETIMEPIKERreg.Size = New System.Drawing.Size(155, 24)
        Me.DATETIMEPIKERreg.TabIndex = 26
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(507, 207)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox1.TabIndex = 27
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.Visible = False
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(672, 207)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox4.TabIndex = 28
        Me.CheckBox4.Text = "Adjust Net Amount"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'btndel
        '
        Me.btndel.Location = New System.Drawing.Point(837, 207)
        Me.btndel.Name = "btndel"
        Me.btndel.Size = New System.Drawing.Size(155, 24)
        Me.btndel.TabIndex = 29
        Me.btndel.Text = "Delete"
        Me.btndel.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 237)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(155, 24)
        Me.Button1.TabIndex = 30
        Me.Button1.Text = "Add Item"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(177, 237)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(155, 24)
        Me.Button2.TabIndex = 31
        Me.Button2.Text = "New Account"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(342, 237)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(155, 24)
        Me.Button3.TabIndex = 32
        Me.Button3.Text = "Close"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(507, 237)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(155, 24)
        Me.Button4.TabIndex = 33
        Me.Button4.Text = "Update"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(672, 237)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(155, 24)
        Me.Button5.TabIndex = 34
        Me.Button5.Text = "Save"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(837, 237)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(155, 24)
        Me.Button7.TabIndex = 35
        Me.Button7.Text = "Shortage Stock"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(12, 267)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(155, 24)
        Me.Button8.TabIndex = 36
        Me.Button8.Text = "Repair Table"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(177, 267)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox3.TabIndex = 37
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Net Amount"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnCount = 14
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(12, 339)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView1.TabIndex = 38
        '
        'DataGridView2accountname
        '
        Me.DataGridView2accountname.AllowUserToAddRows = False
        Me.DataGridView2accountname.ColumnCount = 4
        Me.DataGridView2accountname.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2accountname.Location = New System.Drawing.Point(12, 531)
        Me.DataGridView2accountname.Name = "DataGridView2accountname"
        Me.DataGridView2accountname.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView2accountname.TabIndex = 39
        '
        'DataGridView3productname
        '
        Me.DataGridView3productname.AllowUserToAddRows = False
        Me.DataGridView3productname.ColumnCount = 4
        Me.DataGridView3productname.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3productname.Location = New System.Drawing.Point(12, 723)
        Me.DataGridView3productname.Name = "DataGridView3productname"
        Me.DataGridView3productname.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView3productname.TabIndex = 40
        '
        'purchasevegetable
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1004, 735)
        Me.txtsupplierfrieght = New System.Windows.Forms.TextBox()
        Me.txtsupplierfrieght.Location = New System.Drawing.Point(12, 929)
        Me.txtsupplierfrieght.Name = "txtsupplierfrieght"
        Me.txtsupplierfrieght.Size = New System.Drawing.Size(155, 24)
        Me.Controls.Add(Me.txtsupplierfrieght)
        Me.txtselffrieght = New System.Windows.Forms.TextBox()
        Me.txtselffrieght.Location = New System.Drawing.Point(177, 929)
        Me.txtselffrieght.Name = "txtselffrieght"
        Me.txtselffrieght.Size = New System.Drawing.Size(155, 24)
        Me.Controls.Add(Me.txtselffrieght)
        Me.txtotherexp = New System.Windows.Forms.TextBox()
        Me.txtotherexp.Location = New System.Drawing.Point(342, 929)
        Me.txtotherexp.Name = "txtotherexp"
        Me.txtotherexp.Size = New System.Drawing.Size(155, 24)
        Me.Controls.Add(Me.txtotherexp)
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button6.Location = New System.Drawing.Point(507, 929)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(155, 24)
        Me.Button6.Text = "Calculator"
        Me.Controls.Add(Me.Button6)
        Me.lbl21txtsupplierfrieght = New System.Windows.Forms.Label()
        Me.lbl21txtsupplierfrieght.AutoSize = True
        Me.lbl21txtsupplierfrieght.Location = New System.Drawing.Point(12, 915)
        Me.lbl21txtsupplierfrieght.Name = "lbl21txtsupplierfrieght"
        Me.lbl21txtsupplierfrieght.Text = "Supplier Freight"
        Me.Controls.Add(Me.lbl21txtsupplierfrieght)
        Me.lbl21txtselffrieght = New System.Windows.Forms.Label()
        Me.lbl21txtselffrieght.AutoSize = True
        Me.lbl21txtselffrieght.Location = New System.Drawing.Point(177, 915)
        Me.lbl21txtselffrieght.Name = "lbl21txtselffrieght"
        Me.lbl21txtselffrieght.Text = "Self Freight"
        Me.Controls.Add(Me.lbl21txtselffrieght)
        Me.lbl21txtotherexp = New System.Windows.Forms.Label()
        Me.lbl21txtotherexp.AutoSize = True
        Me.lbl21txtotherexp.Location = New System.Drawing.Point(342, 915)
        Me.lbl21txtotherexp.Name = "lbl21txtotherexp"
        Me.lbl21txtotherexp.Text = "Other Expenses"
        Me.Controls.Add(Me.lbl21txtotherexp)
        Me.Controls.Add(Me.DataGridView3productname)
        Me.Controls.Add(Me.DataGridView2accountname)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btndel)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.DATETIMEPIKERreg)
        Me.Controls.Add(Me.lbl21DATETIMEPIKERreg)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.cmbrefby)
        Me.Controls.Add(Me.lbl21cmbrefby)
        Me.Controls.Add(Me.txtweightfrieght)
        Me.Controls.Add(Me.lbl21txtweightfrieght)
        Me.Controls.Add(Me.txtweight)
        Me.Controls.Add(Me.lbl21txtweight)
        Me.Controls.Add(Me.txtvannoedit)
        Me.Controls.Add(Me.lbl21txtvannoedit)
        Me.Controls.Add(Me.txtvanno)
        Me.Controls.Add(Me.lbl21txtvanno)
        Me.Controls.Add(Me.txttransportname)
        Me.Controls.Add(Me.lbl21txttransportname)
        Me.Controls.Add(Me.txttax)
        Me.Controls.Add(Me.lbl21txttax)
        Me.Controls.Add(Me.txtqty)
        Me.Controls.Add(Me.lbl21txtqty)
        Me.Controls.Add(Me.txtpurrate)
        Me.Controls.Add(Me.lbl21txtpurrate)
        Me.Controls.Add(Me.txtproductname)
        Me.Controls.Add(Me.lbl21txtproductname)
        Me.Controls.Add(Me.txtnotes)
        Me.Controls.Add(Me.lbl21txtnotes)
        Me.Controls.Add(Me.txtnetpurratemid)
        Me.Controls.Add(Me.lbl21txtnetpurratemid)
        Me.Controls.Add(Me.txtnetamtformula)
        Me.Controls.Add(Me.lbl21txtnetamtformula)
        Me.Controls.Add(Me.txtnetamt)
        Me.Controls.Add(Me.lbl21txtnetamt)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.lbl21txtname)
        Me.Controls.Add(Me.txtmobno)
        Me.Controls.Add(Me.lbl21txtmobno)
        Me.Controls.Add(Me.txtmaxentryno)
        Me.Controls.Add(Me.lbl21txtmaxentryno)
        Me.Controls.Add(Me.txtinvnoparty)
        Me.Controls.Add(Me.lbl21txtinvnoparty)
        Me.Controls.Add(Me.txtinvnoauoto)
        Me.Controls.Add(Me.lbl21txtinvnoauoto)
        Me.Controls.Add(Me.txtdis)
        Me.Controls.Add(Me.lbl21txtdis)
        Me.Controls.Add(Me.txtcureentqty)
        Me.Controls.Add(Me.lbl21txtcureentqty)
        Me.Controls.Add(Me.txtcode)
        Me.Controls.Add(Me.lbl21txtcode)
        Me.Controls.Add(Me.txtamt)
        Me.Controls.Add(Me.lbl21txtamt)
        Me.Controls.Add(Me.txtamountmid)
        Me.Controls.Add(Me.lbl21txtamountmid)
        Me.Controls.Add(Me.txtaddress1)
        Me.Controls.Add(Me.lbl21txtaddress1)
        Me.Name = "purchasevegetable"
        Me.Text = "purchasevegetable"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2accountname, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3productname, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl21txtaddress1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtsupplierfrieght As System.Windows.Forms.Label
    Friend WithEvents lbl21txtselffrieght As System.Windows.Forms.Label
    Friend WithEvents lbl21txtotherexp As System.Windows.Forms.Label
    Friend WithEvents lbl21txtamountmid As System.Windows.Forms.Label
    Friend WithEvents lbl21txtamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcode As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcureentqty As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdis As System.Windows.Forms.Label
    Friend WithEvents lbl21txtinvnoauoto As System.Windows.Forms.Label
    Friend WithEvents lbl21txtinvnoparty As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmaxentryno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmobno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtnetamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtnetamtformula As System.Windows.Forms.Label
    Friend WithEvents lbl21txtnetpurratemid As System.Windows.Forms.Label
    Friend WithEvents lbl21txtnotes As System.Windows.Forms.Label
    Friend WithEvents lbl21txtproductname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpurrate As System.Windows.Forms.Label
    Friend WithEvents lbl21txtqty As System.Windows.Forms.Label
    Friend WithEvents lbl21txttax As System.Windows.Forms.Label
    Friend WithEvents lbl21txttransportname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtvanno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtvannoedit As System.Windows.Forms.Label
    Friend WithEvents lbl21txtweight As System.Windows.Forms.Label
    Friend WithEvents lbl21txtweightfrieght As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrefby As System.Windows.Forms.Label
    Friend WithEvents lbl21DATETIMEPIKERreg As System.Windows.Forms.Label

    Friend WithEvents txtinvnoauoto As System.Windows.Forms.TextBox
    Friend WithEvents txtinvnoparty As System.Windows.Forms.TextBox
    Friend WithEvents txtnotes As System.Windows.Forms.TextBox
    Friend WithEvents txttransportname As System.Windows.Forms.TextBox
    Friend WithEvents cmbrefby As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
End Class
