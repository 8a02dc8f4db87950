Partial Class salebillprint
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.lblreturnamt = New System.Windows.Forms.Label()
        Me.cmbinvtype = New System.Windows.Forms.TextBox()
        Me.lbl21cmbinvtype = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.txt1 = New System.Windows.Forms.TextBox()
        Me.txt2 = New System.Windows.Forms.TextBox()
        Me.txt5 = New System.Windows.Forms.TextBox()
        Me.txt10 = New System.Windows.Forms.TextBox()
        Me.txt20 = New System.Windows.Forms.TextBox()
        Me.txt50 = New System.Windows.Forms.TextBox()
        Me.txt100 = New System.Windows.Forms.TextBox()
        Me.txt500 = New System.Windows.Forms.TextBox()
        Me.txt1000 = New System.Windows.Forms.TextBox()
        Me.txt2000 = New System.Windows.Forms.TextBox()
        Me.txtaddress1 = New System.Windows.Forms.TextBox()
        Me.lbl21txtaddress1 = New System.Windows.Forms.Label()
        Me.txtamount = New System.Windows.Forms.TextBox()
        Me.lbl21txtamount = New System.Windows.Forms.Label()
        Me.txtbalanceamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtbalanceamt = New System.Windows.Forms.Label()
        Me.txtbcode = New System.Windows.Forms.TextBox()
        Me.lbl21txtbcode = New System.Windows.Forms.Label()
        Me.txtbcodestock = New System.Windows.Forms.TextBox()
        Me.lbl21txtbcodestock = New System.Windows.Forms.Label()
        Me.txtbillamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtbillamt = New System.Windows.Forms.Label()
        Me.txtbillfrieght = New System.Windows.Forms.TextBox()
        Me.lbl21txtbillfrieght = New System.Windows.Forms.Label()
        Me.txtcashdisamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtcashdisamt = New System.Windows.Forms.Label()
        Me.txtchallanno = New System.Windows.Forms.TextBox()
        Me.lbl21txtchallanno = New System.Windows.Forms.Label()
        Me.txtdisamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtdisamt = New System.Windows.Forms.Label()
        Me.txtdisper = New System.Windows.Forms.TextBox()
        Me.lbl21txtdisper = New System.Windows.Forms.Label()
        Me.txtfrieght = New System.Windows.Forms.TextBox()
        Me.lbl21txtfrieght = New System.Windows.Forms.Label()
        Me.txthsn = New System.Windows.Forms.TextBox()
        Me.lbl21txthsn = New System.Windows.Forms.Label()
        Me.txtkeypresson = New System.Windows.Forms.TextBox()
        Me.lbl21txtkeypresson = New System.Windows.Forms.Label()
        Me.txtmaxno = New System.Windows.Forms.TextBox()
        Me.lbl21txtmaxno = New System.Windows.Forms.Label()
        Me.txtmob1 = New System.Windows.Forms.TextBox()
        Me.lbl21txtmob1 = New System.Windows.Forms.Label()
        Me.txtmrprate = New System.Windows.Forms.TextBox()
        Me.lbl21txtmrprate = New System.Windows.Forms.Label()
        Me.txtnetamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtnetamt = New System.Windows.Forms.Label()
        Me.Txtnoofitemsale = New System.Windows.Forms.TextBox()
        Me.lbl21Txtnoofitemsale = New System.Windows.Forms.Label()
        Me.txtnoofreppies = New System.Windows.Forms.TextBox()
        Me.lbl21txtnoofreppies = New System.Windows.Forms.Label()
        Me.txtonamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtonamt = New System.Windows.Forms.Label()
        Me.txtpartydetals = New System.Windows.Forms.TextBox()
        Me.lbl21txtpartydetals = New System.Windows.Forms.Label()
        Me.txtper = New System.Windows.Forms.TextBox()
        Me.lbl21txtper = New System.Windows.Forms.Label()
        Me.txtpno = New System.Windows.Forms.TextBox()
        Me.lbl21txtpno = New System.Windows.Forms.Label()
        Me.txtproductdis = New System.Windows.Forms.TextBox()
        Me.lbl21txtproductdis = New System.Windows.Forms.Label()
        Me.txtqty = New System.Windows.Forms.TextBox()
        Me.lbl21txtqty = New System.Windows.Forms.Label()
        Me.txtrate = New System.Windows.Forms.TextBox()
        Me.lbl21txtrate = New System.Windows.Forms.Label()
        Me.txtrecamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtrecamt = New System.Windows.Forms.Label()
        Me.txtreceiveamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtreceiveamt = New System.Windows.Forms.Label()
        Me.txtremarks = New System.Windows.Forms.TextBox()
        Me.lbl21txtremarks = New System.Windows.Forms.Label()
        Me.txtroadpermitno = New System.Windows.Forms.TextBox()
        Me.lbl21txtroadpermitno = New System.Windows.Forms.Label()
        Me.txtroundedoffsale = New System.Windows.Forms.TextBox()
        Me.lbl21txtroundedoffsale = New System.Windows.Forms.Label()
        Me.txttaxamt = New System.Windows.Forms.TextBox()
        Me.lbl21txttaxamt = New System.Windows.Forms.Label()
        Me.txttaxamtfooter = New System.Windows.Forms.TextBox()
        Me.lbl21txttaxamtfooter = New System.Windows.Forms.Label()
        Me.txttaxper = New System.Windows.Forms.TextBox()
        Me.lbl21txttaxper = New System.Windows.Forms.Label()
        Me.txttot2 = New System.Windows.Forms.TextBox()
        Me.lbl21txttot2 = New System.Windows.Forms.Label()
        Me.txttot5 = New System.Windows.Forms.TextBox()
        Me.lbl21txttot5 = New System.Windows.Forms.Label()
        Me.txttot10 = New System.Windows.Forms.TextBox()
        Me.lbl21txttot10 = New System.Windows.Forms.Label()
        Me.txttot20 = New System.Windows.Forms.TextBox()
        Me.lbl21txttot20 = New System.Windows.Forms.Label()
        Me.txttot50 = New System.Windows.Forms.TextBox()
        Me.lbl21txttot50 = New System.Windows.Forms.Label()
        Me.txttot100 = New System.Windows.Forms.TextBox()
        Me.lbl21txttot100 = New System.Windows.Forms.Label()
        Me.txttot500 = New System.Windows.Forms.TextBox()
        Me.lbl21txttot500 = New System.Windows.Forms.Label()
        Me.txttot1000 = New System.Windows.Forms.TextBox()
        Me.lbl21txttot1000 = New System.Windows.Forms.Label()
        Me.txttot2000 = New System.Windows.Forms.TextBox()
        Me.lbl21txttot2000 = New System.Windows.Forms.Label()
        Me.txttotal1 = New System.Windows.Forms.TextBox()
        Me.lbl21txttotal1 = New System.Windows.Forms.Label()
        Me.txttotalamt = New System.Windows.Forms.TextBox()
        Me.lbl21txttotalamt = New System.Windows.Forms.Label()
        Me.cmbinvformat = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbinvformat = New System.Windows.Forms.Label()
        Me.cmbpartyname = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbpartyname = New System.Windows.Forms.Label()
        Me.cmbpaydetail = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbpaydetail = New System.Windows.Forms.Label()
        Me.cmbperson = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbperson = New System.Windows.Forms.Label()
        Me.cmbproductname = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbproductname = New System.Windows.Forms.Label()
        Me.CMBsalebillingon = New System.Windows.Forms.ComboBox()
        Me.lbl21CMBsalebillingon = New System.Windows.Forms.Label()
        Me.cmbtaxper = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbtaxper = New System.Windows.Forms.Label()
        Me.cmbtransport = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbtransport = New System.Windows.Forms.Label()
        Me.cmbvehıcla = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbvehıcla = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.lbl21ComboBox2 = New System.Windows.Forms.Label()
        Me.txtinvno = New System.Windows.Forms.ComboBox()
        Me.lbl21txtinvno = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker1 = New System.Windows.Forms.Label()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker2 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1rounded = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button12edit = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridView1batchdetails = New System.Windows.Forms.DataGridView()
        Me.DataGridView1saleentry = New System.Windows.Forms.DataGridView()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1batchdetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1saleentry, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(12, 27)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(155, 24)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Label16"
        Me.Label16.Visible = False
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(177, 27)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(155, 24)
        Me.Label33.TabIndex = 1
        Me.Label33.Text = ""
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(342, 27)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(155, 24)
        Me.Label64.TabIndex = 2
        Me.Label64.Text = "Label64"
        Me.Label64.Visible = False
        '
        'lblreturnamt
        '
        Me.lblreturnamt.Location = New System.Drawing.Point(507, 27)
        Me.lblreturnamt.Name = "lblreturnamt"
        Me.lblreturnamt.Size = New System.Drawing.Size(155, 24)
        Me.lblreturnamt.TabIndex = 3
        Me.lblreturnamt.Text = ""
        '
        'lbl21cmbinvtype
        '
        Me.lbl21cmbinvtype.AutoSize = True
        Me.lbl21cmbinvtype.Location = New System.Drawing.Point(672, 13)
        Me.lbl21cmbinvtype.Name = "lbl21cmbinvtype"
        Me.lbl21cmbinvtype.Text = "Inv Type"
        '
        'cmbinvtype
        '
        Me.cmbinvtype.Location = New System.Drawing.Point(672, 27)
        Me.cmbinvtype.Name = "cmbinvtype"
        Me.cmbinvtype.Size = New System.Drawing.Size(155, 24)
        Me.cmbinvtype.TabIndex = 4
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(837, 27)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(155, 24)
        Me.TextBox1.TabIndex = 5
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(12, 57)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(155, 24)
        Me.TextBox3.TabIndex = 6
        '
        'txt1
        '
        Me.txt1.Location = New System.Drawing.Point(177, 57)
        Me.txt1.Name = "txt1"
        Me.txt1.Size = New System.Drawing.Size(155, 24)
        Me.txt1.TabIndex = 7
        '
        'txt2
        '
        Me.txt2.Location = New System.Drawing.Point(342, 57)
        Me.txt2.Name = "txt2"
        Me.txt2.Size = New System.Drawing.Size(155, 24)
        Me.txt2.TabIndex = 8
        '
        'txt5
        '
        Me.txt5.Location = New System.Drawing.Point(507, 57)
        Me.txt5.Name = "txt5"
        Me.txt5.Size = New System.Drawing.Size(155, 24)
        Me.txt5.TabIndex = 9
        '
        'txt10
        '
        Me.txt10.Location = New System.Drawing.Point(672, 57)
        Me.txt10.Name = "txt10"
        Me.txt10.Size = New System.Drawing.Size(155, 24)
        Me.txt10.TabIndex = 10
        '
        'txt20
        '
        Me.txt20.Location = New System.Drawing.Point(837, 57)
        Me.txt20.Name = "txt20"
        Me.txt20.Size = New System.Drawing.Size(155, 24)
        Me.txt20.TabIndex = 11
        '
        'txt50
        '
        Me.txt50.Location = New System.Drawing.Point(12, 102)
        Me.txt50.Name = "txt50"
        Me.txt50.Size = New System.Drawing.Size(155, 24)
        Me.txt50.TabIndex = 12
        '
        'txt100
        '
        Me.txt100.Location = New System.Drawing.Point(177, 102)
        Me.txt100.Name = "txt100"
        Me.txt100.Size = New System.Drawing.Size(155, 24)
        Me.txt100.TabIndex = 13
        '
        'txt500
        '
        Me.txt500.Location = New System.Drawing.Point(342, 102)
        Me.txt500.Name = "txt500"
        Me.txt500.Size = New System.Drawing.Size(155, 24)
        Me.txt500.TabIndex = 14
        '
        'txt1000
        '
        Me.txt1000.Location = New System.Drawing.Point(507, 102)
        Me.txt1000.Name = "txt1000"
        Me.txt1000.Size = New System.Drawing.Size(155, 24)
        Me.txt1000.TabIndex = 15
        '
        'txt2000
        '
        Me.txt2000.Location = New System.Drawing.Point(672, 102)
        Me.txt2000.Name = "txt2000"
        Me.txt2000.Size = New System.Drawing.Size(155, 24)
        Me.txt2000.TabIndex = 16
        '
        'lbl21txtaddress1
        '
        Me.lbl21txtaddress1.AutoSize = True
        Me.lbl21txtaddress1.Location = New System.Drawing.Point(837, 88)
        Me.lbl21txtaddress1.Name = "lbl21txtaddress1"
        Me.lbl21txtaddress1.Text = "Person"
        '
        'txtaddress1
        '
        Me.txtaddress1.Location = New System.Drawing.Point(837, 102)
        Me.txtaddress1.Name = "txtaddress1"
        Me.txtaddress1.Size = New System.Drawing.Size(155, 24)
        Me.txtaddress1.TabIndex = 17
        '
        'lbl21txtamount
        '
        Me.lbl21txtamount.AutoSize = True
        Me.lbl21txtamount.Location = New System.Drawing.Point(12, 133)
        Me.lbl21txtamount.Name = "lbl21txtamount"
        Me.lbl21txtamount.Text = "Amount"
        '
        'txtamount
        '
        Me.txtamount.Location = New System.Drawing.Point(12, 147)
        Me.txtamount.Name = "txtamount"
        Me.txtamount.Size = New System.Drawing.Size(155, 24)
        Me.txtamount.TabIndex = 18
        '
        'lbl21txtbalanceamt
        '
        Me.lbl21txtbalanceamt.AutoSize = True
        Me.lbl21txtbalanceamt.Location = New System.Drawing.Point(177, 133)
        Me.lbl21txtbalanceamt.Name = "lbl21txtbalanceamt"
        Me.lbl21txtbalanceamt.Text = "Balance Amount"
        '
        'txtbalanceamt
        '
        Me.txtbalanceamt.Location = New System.Drawing.Point(177, 147)
        Me.txtbalanceamt.Name = "txtbalanceamt"
        Me.txtbalanceamt.Size = New System.Drawing.Size(155, 24)
        Me.txtbalanceamt.TabIndex = 19
        '
        'lbl21txtbcode
        '
        Me.lbl21txtbcode.AutoSize = True
        Me.lbl21txtbcode.Location = New System.Drawing.Point(342, 133)
        Me.lbl21txtbcode.Name = "lbl21txtbcode"
        Me.lbl21txtbcode.Text = "Bcode"
        '
        'txtbcode
        '
        Me.txtbcode.Location = New System.Drawing.Point(342, 147)
        Me.txtbcode.Name = "txtbcode"
        Me.txtbcode.Size = New System.Drawing.Size(155, 24)
        Me.txtbcode.TabIndex = 20
        '
        'lbl21txtbcodestock
        '
        Me.lbl21txtbcodestock.AutoSize = True
        Me.lbl21txtbcodestock.Location = New System.Drawing.Point(507, 133)
        Me.lbl21txtbcodestock.Name = "lbl21txtbcodestock"
        Me.lbl21txtbcodestock.Text = "Bcodestock"
        '
        'txtbcodestock
        '
        Me.txtbcodestock.Location = New System.Drawing.Point(507, 147)
        Me.txtbcodestock.Name = "txtbcodestock"
        Me.txtbcodestock.Size = New System.Drawing.Size(155, 24)
        Me.txtbcodestock.TabIndex = 21
        '
        'lbl21txtbillamt
        '
        Me.lbl21txtbillamt.AutoSize = True
        Me.lbl21txtbillamt.Location = New System.Drawing.Point(672, 133)
        Me.lbl21txtbillamt.Name = "lbl21txtbillamt"
        Me.lbl21txtbillamt.Text = "Discount % 1"
        '
        'txtbillamt
        '
        Me.txtbillamt.Location = New System.Drawing.Point(672, 147)
        Me.txtbillamt.Name = "txtbillamt"
        Me.txtbillamt.Size = New System.Drawing.Size(155, 24)
        Me.txtbillamt.TabIndex = 22
        '
        'lbl21txtbillfrieght
        '
        Me.lbl21txtbillfrieght.AutoSize = True
        Me.lbl21txtbillfrieght.Location = New System.Drawing.Point(837, 133)
        Me.lbl21txtbillfrieght.Name = "lbl21txtbillfrieght"
        Me.lbl21txtbillfrieght.Text = "Bill Frieght"
        '
        'txtbillfrieght
        '
        Me.txtbillfrieght.Location = New System.Drawing.Point(837, 147)
        Me.txtbillfrieght.Name = "txtbillfrieght"
        Me.txtbillfrieght.Size = New System.Drawing.Size(155, 24)
        Me.txtbillfrieght.TabIndex = 23
        Me.txtbillfrieght.Text = "0"
        '
        'lbl21txtcashdisamt
        '
        Me.lbl21txtcashdisamt.AutoSize = True
        Me.lbl21txtcashdisamt.Location = New System.Drawing.Point(12, 178)
        Me.lbl21txtcashdisamt.Name = "lbl21txtcashdisamt"
        Me.lbl21txtcashdisamt.Text = "Net Rate"
        '
        'txtcashdisamt
        '
        Me.txtcashdisamt.Location = New System.Drawing.Point(12, 192)
        Me.txtcashdisamt.Name = "txtcashdisamt"
        Me.txtcashdisamt.Size = New System.Drawing.Size(155, 24)
        Me.txtcashdisamt.TabIndex = 24
        Me.txtcashdisamt.Text = "0"
        '
        'lbl21txtchallanno
        '
        Me.lbl21txtchallanno.AutoSize = True
        Me.lbl21txtchallanno.Location = New System.Drawing.Point(177, 178)
        Me.lbl21txtchallanno.Name = "lbl21txtchallanno"
        Me.lbl21txtchallanno.Text = "Lr No"
        '
        'txtchallanno
        '
        Me.txtchallanno.Location = New System.Drawing.Point(177, 192)
        Me.txtchallanno.Name = "txtchallanno"
        Me.txtchallanno.Size = New System.Drawing.Size(155, 24)
        Me.txtchallanno.TabIndex = 25
        '
        'lbl21txtdisamt
        '
        Me.lbl21txtdisamt.AutoSize = True
        Me.lbl21txtdisamt.Location = New System.Drawing.Point(342, 178)
        Me.lbl21txtdisamt.Name = "lbl21txtdisamt"
        Me.lbl21txtdisamt.Text = "Discount Amount"
        '
        'txtdisamt
        '
        Me.txtdisamt.Location = New System.Drawing.Point(342, 192)
        Me.txtdisamt.Name = "txtdisamt"
        Me.txtdisamt.Size = New System.Drawing.Size(155, 24)
        Me.txtdisamt.TabIndex = 26
        '
        'lbl21txtdisper
        '
        Me.lbl21txtdisper.AutoSize = True
        Me.lbl21txtdisper.Location = New System.Drawing.Point(507, 178)
        Me.lbl21txtdisper.Name = "lbl21txtdisper"
        Me.lbl21txtdisper.Text = "Discount %"
        '
        'txtdisper
        '
        Me.txtdisper.Location = New System.Drawing.Point(507, 192)
        Me.txtdisper.Name = "txtdisper"
        Me.txtdisper.Size = New System.Drawing.Size(155, 24)
        Me.txtdisper.TabIndex = 27
        '
        'lbl21txtfrieght
        '
        Me.lbl21txtfrieght.AutoSize = True
        Me.lbl21txtfrieght.Location = New System.Drawing.Point(672, 178)
        Me.lbl21txtfrieght.Name = "lbl21txtfrieght"
        Me.lbl21txtfrieght.Text = "Msr Name"
        '
        'txtfrieght
        '
        Me.txtfrieght.Location = New System.Drawing.Point(672, 192)
        Me.txtfrieght.Name = "txtfrieght"
        Me.txtfrieght.Size = New System.Drawing.Size(155, 24)
        Me.txtfrieght.TabIndex = 28
        Me.txtfrieght.Text = "0"
        '
        'lbl21txthsn
        '
        Me.lbl21txthsn.AutoSize = True
        Me.lbl21txthsn.Location = New System.Drawing.Point(837, 178)
        Me.lbl21txthsn.Name = "lbl21txthsn"
        Me.lbl21txthsn.Text = "HSN"
        '
        'txthsn
        '
        Me.txthsn.Location = New System.Drawing.Point(837, 192)
        Me.txthsn.Name = "txthsn"
        Me.txthsn.Size = New System.Drawing.Size(155, 24)
        Me.txthsn.TabIndex = 29
        '
        'lbl21txtkeypresson
        '
        Me.lbl21txtkeypresson.AutoSize = True
        Me.lbl21txtkeypresson.Location = New System.Drawing.Point(12, 223)
        Me.lbl21txtkeypresson.Name = "lbl21txtkeypresson"
        Me.lbl21txtkeypresson.Text = "Keypress On"
        '
        'txtkeypresson
        '
        Me.txtkeypresson.Location = New System.Drawing.Point(12, 237)
        Me.txtkeypresson.Name = "txtkeypresson"
        Me.txtkeypresson.Size = New System.Drawing.Size(155, 24)
        Me.txtkeypresson.TabIndex = 30
        '
        'lbl21txtmaxno
        '
        Me.lbl21txtmaxno.AutoSize = True
        Me.lbl21txtmaxno.Location = New System.Drawing.Point(177, 223)
        Me.lbl21txtmaxno.Name = "lbl21txtmaxno"
        Me.lbl21txtmaxno.Text = "Max No"
        '
        'txtmaxno
        '
        Me.txtmaxno.Location = New System.Drawing.Point(177, 237)
        Me.txtmaxno.Name = "txtmaxno"
        Me.txtmaxno.Size = New System.Drawing.Size(155, 24)
        Me.txtmaxno.TabIndex = 31
        '
        'lbl21txtmob1
        '
        Me.lbl21txtmob1.AutoSize = True
        Me.lbl21txtmob1.Location = New System.Drawing.Point(342, 223)
        Me.lbl21txtmob1.Name = "lbl21txtmob1"
        Me.lbl21txtmob1.Text = "Transport"
        '
        'txtmob1
        '
        Me.txtmob1.Location = New System.Drawing.Point(342, 237)
        Me.txtmob1.Name = "txtmob1"
        Me.txtmob1.Size = New System.Drawing.Size(155, 24)
        Me.txtmob1.TabIndex = 32
        '
        'lbl21txtmrprate
        '
        Me.lbl21txtmrprate.AutoSize = True
        Me.lbl21txtmrprate.Location = New System.Drawing.Point(507, 223)
        Me.lbl21txtmrprate.Name = "lbl21txtmrprate"
        Me.lbl21txtmrprate.Text = "MRP Rate"
        '
        'txtmrprate
        '
        Me.txtmrprate.Location = New System.Drawing.Point(507, 237)
        Me.txtmrprate.Name = "txtmrprate"
        Me.txtmrprate.Size = New System.Drawing.Size(155, 24)
        Me.txtmrprate.TabIndex = 33
        '
        'lbl21txtnetamt
        '
        Me.lbl21txtnetamt.AutoSize = True
        Me.lbl21txtnetamt.Location = New System.Drawing.Point(672, 223)
        Me.lbl21txtnetamt.Name = "lbl21txtnetamt"
        Me.lbl21txtnetamt.Text = "Net Amount Total"
        '
        'txtnetamt
        '
        Me.txtnetamt.Location = New System.Drawing.Point(672, 237)
        Me.txtnetamt.Name = "txtnetamt"
        Me.txtnetamt.Size = New System.Drawing.Size(155, 24)
        Me.txtnetamt.TabIndex = 34
        '
        'lbl21Txtnoofitemsale
        '
        Me.lbl21Txtnoofitemsale.AutoSize = True
        Me.lbl21Txtnoofitemsale.Location = New System.Drawing.Point(837, 223)
        Me.lbl21Txtnoofitemsale.Name = "lbl21Txtnoofitemsale"
        Me.lbl21Txtnoofitemsale.Text = "Remarks"
        '
        'Txtnoofitemsale
        '
        Me.Txtnoofitemsale.Location = New System.Drawing.Point(837, 237)
        Me.Txtnoofitemsale.Name = "Txtnoofitemsale"
        Me.Txtnoofitemsale.Size = New System.Drawing.Size(155, 24)
        Me.Txtnoofitemsale.TabIndex = 35
        Me.Txtnoofitemsale.Text = "0"
        '
        'lbl21txtnoofreppies
        '
        Me.lbl21txtnoofreppies.AutoSize = True
        Me.lbl21txtnoofreppies.Location = New System.Drawing.Point(12, 268)
        Me.lbl21txtnoofreppies.Name = "lbl21txtnoofreppies"
        Me.lbl21txtnoofreppies.Text = "Noof Reppies"
        '
        'txtnoofreppies
        '
        Me.txtnoofreppies.Location = New System.Drawing.Point(12, 282)
        Me.txtnoofreppies.Name = "txtnoofreppies"
        Me.txtnoofreppies.Size = New System.Drawing.Size(155, 24)
        Me.txtnoofreppies.TabIndex = 36
        '
        'lbl21txtonamt
        '
        Me.lbl21txtonamt.AutoSize = True
        Me.lbl21txtonamt.Location = New System.Drawing.Point(177, 268)
        Me.lbl21txtonamt.Name = "lbl21txtonamt"
        Me.lbl21txtonamt.Text = "Serial No"
        '
        'txtonamt
        '
        Me.txtonamt.Location = New System.Drawing.Point(177, 282)
        Me.txtonamt.Name = "txtonamt"
        Me.txtonamt.Size = New System.Drawing.Size(155, 24)
        Me.txtonamt.TabIndex = 37
        Me.txtonamt.Text = "0"
        '
        'lbl21txtpartydetals
        '
        Me.lbl21txtpartydetals.AutoSize = True
        Me.lbl21txtpartydetals.Location = New System.Drawing.Point(342, 268)
        Me.lbl21txtpartydetals.Name = "lbl21txtpartydetals"
        Me.lbl21txtpartydetals.Text = "Party Id"
        '
        'txtpartydetals
        '
        Me.txtpartydetals.Location = New System.Drawing.Point(342, 282)
        Me.txtpartydetals.Name = "txtpartydetals"
        Me.txtpartydetals.Size = New System.Drawing.Size(155, 24)
        Me.txtpartydetals.TabIndex = 38
        '
        'lbl21txtper
        '
        Me.lbl21txtper.AutoSize = True
        Me.lbl21txtper.Location = New System.Drawing.Point(507, 268)
        Me.lbl21txtper.Name = "lbl21txtper"
        Me.lbl21txtper.Text = "Net Amount"
        '
        'txtper
        '
        Me.txtper.Location = New System.Drawing.Point(507, 282)
        Me.txtper.Name = "txtper"
        Me.txtper.Size = New System.Drawing.Size(155, 24)
        Me.txtper.TabIndex = 39
        Me.txtper.Text = "0"
        '
        'lbl21txtpno
        '
        Me.lbl21txtpno.AutoSize = True
        Me.lbl21txtpno.Location = New System.Drawing.Point(672, 268)
        Me.lbl21txtpno.Name = "lbl21txtpno"
        Me.lbl21txtpno.Text = "Pno"
        '
        'txtpno
        '
        Me.txtpno.Location = New System.Drawing.Point(672, 282)
        Me.txtpno.Name = "txtpno"
        Me.txtpno.Size = New System.Drawing.Size(155, 24)
        Me.txtpno.TabIndex = 40
        '
        'lbl21txtproductdis
        '
        Me.lbl21txtproductdis.AutoSize = True
        Me.lbl21txtproductdis.Location = New System.Drawing.Point(837, 268)
        Me.lbl21txtproductdis.Name = "lbl21txtproductdis"
        Me.lbl21txtproductdis.Text = "Discount % 2"
        '
        'txtproductdis
        '
        Me.txtproductdis.Location = New System.Drawing.Point(837, 282)
        Me.txtproductdis.Name = "txtproductdis"
        Me.txtproductdis.Size = New System.Drawing.Size(155, 24)
        Me.txtproductdis.TabIndex = 41
        '
        'lbl21txtqty
        '
        Me.lbl21txtqty.AutoSize = True
        Me.lbl21txtqty.Location = New System.Drawing.Point(12, 313)
        Me.lbl21txtqty.Name = "lbl21txtqty"
        Me.lbl21txtqty.Text = "Qty"
        '
        'txtqty
        '
        Me.txtqty.Location = New System.Drawing.Point(12, 327)
        Me.txtqty.Name = "txtqty"
        Me.txtqty.Size = New System.Drawing.Size(155, 24)
        Me.txtqty.TabIndex = 42
        Me.txtqty.Text = "0"
        '
        'lbl21txtrate
        '
        Me.lbl21txtrate.AutoSize = True
        Me.lbl21txtrate.Location = New System.Drawing.Point(177, 313)
        Me.lbl21txtrate.Name = "lbl21txtrate"
        Me.lbl21txtrate.Text = "Rate"
        '
        'txtrate
        '
        Me.txtrate.Location = New System.Drawing.Point(177, 327)
        Me.txtrate.Name = "txtrate"
        Me.txtrate.Size = New System.Drawing.Size(155, 24)
        Me.txtrate.TabIndex = 43
        Me.txtrate.Text = "0"
        '
        'lbl21txtrecamt
        '
        Me.lbl21txtrecamt.AutoSize = True
        Me.lbl21txtrecamt.Location = New System.Drawing.Point(342, 313)
        Me.lbl21txtrecamt.Name = "lbl21txtrecamt"
        Me.lbl21txtrecamt.Text = "Qty"
        '
        'txtrecamt
        '
        Me.txtrecamt.Location = New System.Drawing.Point(342, 327)
        Me.txtrecamt.Name = "txtrecamt"
        Me.txtrecamt.Size = New System.Drawing.Size(155, 24)
        Me.txtrecamt.TabIndex = 44
        '
        'lbl21txtreceiveamt
        '
        Me.lbl21txtreceiveamt.AutoSize = True
        Me.lbl21txtreceiveamt.Location = New System.Drawing.Point(507, 313)
        Me.lbl21txtreceiveamt.Name = "lbl21txtreceiveamt"
        Me.lbl21txtreceiveamt.Text = "Receive Amount"
        '
        'txtreceiveamt
        '
        Me.txtreceiveamt.Location = New System.Drawing.Point(507, 327)
        Me.txtreceiveamt.Name = "txtreceiveamt"
        Me.txtreceiveamt.Size = New System.Drawing.Size(155, 24)
        Me.txtreceiveamt.TabIndex = 45
        Me.txtreceiveamt.Text = "0"
        '
        'lbl21txtremarks
        '
        Me.lbl21txtremarks.AutoSize = True
        Me.lbl21txtremarks.Location = New System.Drawing.Point(672, 313)
        Me.lbl21txtremarks.Name = "lbl21txtremarks"
        Me.lbl21txtremarks.Text = "Received Amount"
        '
        'txtremarks
        '
        Me.txtremarks.Location = New System.Drawing.Point(672, 327)
        Me.txtremarks.Name = "txtremarks"
        Me.txtremarks.Size = New System.Drawing.Size(155, 24)
        Me.txtremarks.TabIndex = 46
        '
        'lbl21txtroadpermitno
        '
        Me.lbl21txtroadpermitno.AutoSize = True
        Me.lbl21txtroadpermitno.Location = New System.Drawing.Point(837, 313)
        Me.lbl21txtroadpermitno.Name = "lbl21txtroadpermitno"
        Me.lbl21txtroadpermitno.Text = "Remarks"
        '
        'txtroadpermitno
        '
        Me.txtroadpermitno.Location = New System.Drawing.Point(837, 327)
        Me.txtroadpermitno.Name = "txtroadpermitno"
        Me.txtroadpermitno.Size = New System.Drawing.Size(155, 24)
        Me.txtroadpermitno.TabIndex = 47
        '
        'lbl21txtroundedoffsale
        '
        Me.lbl21txtroundedoffsale.AutoSize = True
        Me.lbl21txtroundedoffsale.Location = New System.Drawing.Point(12, 358)
        Me.lbl21txtroundedoffsale.Name = "lbl21txtroundedoffsale"
        Me.lbl21txtroundedoffsale.Text = "Noof Item"
        '
        'txtroundedoffsale
        '
        Me.txtroundedoffsale.Location = New System.Drawing.Point(12, 372)
        Me.txtroundedoffsale.Name = "txtroundedoffsale"
        Me.txtroundedoffsale.Size = New System.Drawing.Size(155, 24)
        Me.txtroundedoffsale.TabIndex = 48
        Me.txtroundedoffsale.Text = "0"
        '
        'lbl21txttaxamt
        '
        Me.lbl21txttaxamt.AutoSize = True
        Me.lbl21txttaxamt.Location = New System.Drawing.Point(177, 358)
        Me.lbl21txttaxamt.Name = "lbl21txttaxamt"
        Me.lbl21txttaxamt.Text = "Tax Amount"
        '
        'txttaxamt
        '
        Me.txttaxamt.Location = New System.Drawing.Point(177, 372)
        Me.txttaxamt.Name = "txttaxamt"
        Me.txttaxamt.Size = New System.Drawing.Size(155, 24)
        Me.txttaxamt.TabIndex = 49
        '
        'lbl21txttaxamtfooter
        '
        Me.lbl21txttaxamtfooter.AutoSize = True
        Me.lbl21txttaxamtfooter.Location = New System.Drawing.Point(342, 358)
        Me.lbl21txttaxamtfooter.Name = "lbl21txttaxamtfooter"
        Me.lbl21txttaxamtfooter.Text = "Code Manual"
        '
        'txttaxamtfooter
        '
        Me.txttaxamtfooter.Location = New System.Drawing.Point(342, 372)
        Me.txttaxamtfooter.Name = "txttaxamtfooter"
        Me.txttaxamtfooter.Size = New System.Drawing.Size(155, 24)
        Me.txttaxamtfooter.TabIndex = 50
        '
        'lbl21txttaxper
        '
        Me.lbl21txttaxper.AutoSize = True
        Me.lbl21txttaxper.Location = New System.Drawing.Point(507, 358)
        Me.lbl21txttaxper.Name = "lbl21txttaxper"
        Me.lbl21txttaxper.Text = "Tax %"
        '
        'txttaxper
        '
        Me.txttaxper.Location = New System.Drawing.Point(507, 372)
        Me.txttaxper.Name = "txttaxper"
        Me.txttaxper.Size = New System.Drawing.Size(155, 24)
        Me.txttaxper.TabIndex = 51
        '
        'lbl21txttot2
        '
        Me.lbl21txttot2.AutoSize = True
        Me.lbl21txttot2.Location = New System.Drawing.Point(672, 358)
        Me.lbl21txttot2.Name = "lbl21txttot2"
        Me.lbl21txttot2.Text = "Tot2"
        '
        'txttot2
        '
        Me.txttot2.Location = New System.Drawing.Point(672, 372)
        Me.txttot2.Name = "txttot2"
        Me.txttot2.Size = New System.Drawing.Size(155, 24)
        Me.txttot2.TabIndex = 52
        '
        'lbl21txttot5
        '
        Me.lbl21txttot5.AutoSize = True
        Me.lbl21txttot5.Location = New System.Drawing.Point(837, 358)
        Me.lbl21txttot5.Name = "lbl21txttot5"
        Me.lbl21txttot5.Text = "Tot5"
        '
        'txttot5
        '
        Me.txttot5.Location = New System.Drawing.Point(837, 372)
        Me.txttot5.Name = "txttot5"
        Me.txttot5.Size = New System.Drawing.Size(155, 24)
        Me.txttot5.TabIndex = 53
        '
        'lbl21txttot10
        '
        Me.lbl21txttot10.AutoSize = True
        Me.lbl21txttot10.Location = New System.Drawing.Point(12, 403)
        Me.lbl21txttot10.Name = "lbl21txttot10"
        Me.lbl21txttot10.Text = "Tot10"
        '
        'txttot10
        '
        Me.txttot10.Location = New System.Drawing.Point(12, 417)
        Me.txttot10.Name = "txttot10"
        Me.txttot10.Size = New System.Drawing.Size(155, 24)
        Me.txttot10.TabIndex = 54
        '
        'lbl21txttot20
        '
        Me.lbl21txttot20.AutoSize = True
        Me.lbl21txttot20.Location = New System.Drawing.Point(177, 403)
        Me.lbl21txttot20.Name = "lbl21txttot20"
        Me.lbl21txttot20.Text = "Tot20"
        '
        'txttot20
        '
        Me.txttot20.Location = New System.Drawing.Point(177, 417)
        Me.txttot20.Name = "txttot20"
        Me.txttot20.Size = New System.Drawing.Size(155, 24)
        Me.txttot20.TabIndex = 55
        '
        'lbl21txttot50
        '
        Me.lbl21txttot50.AutoSize = True
        Me.lbl21txttot50.Location = New System.Drawing.Point(342, 403)
        Me.lbl21txttot50.Name = "lbl21txttot50"
        Me.lbl21txttot50.Text = "Tot50"
        '
        'txttot50
        '
        Me.txttot50.Location = New System.Drawing.Point(342, 417)
        Me.txttot50.Name = "txttot50"
        Me.txttot50.Size = New System.Drawing.Size(155, 24)
        Me.txttot50.TabIndex = 56
        '
        'lbl21txttot100
        '
        Me.lbl21txttot100.AutoSize = True
        Me.lbl21txttot100.Location = New System.Drawing.Point(507, 403)
        Me.lbl21txttot100.Name = "lbl21txttot100"
        Me.lbl21txttot100.Text = "Tot100"
        '
        'txttot100
        '
        Me.txttot100.Location = New System.Drawing.Point(507, 417)
        Me.txttot100.Name = "txttot100"
        Me.txttot100.Size = New System.Drawing.Size(155, 24)
        Me.txttot100.TabIndex = 57
        '
        'lbl21txttot500
        '
        Me.lbl21txttot500.AutoSize = True
        Me.lbl21txttot500.Location = New System.Drawing.Point(672, 403)
        Me.lbl21txttot500.Name = "lbl21txttot500"
        Me.lbl21txttot500.Text = "Tot500"
        '
        'txttot500
        '
        Me.txttot500.Location = New System.Drawing.Point(672, 417)
        Me.txttot500.Name = "txttot500"
        Me.txttot500.Size = New System.Drawing.Size(155, 24)
        Me.txttot500.TabIndex = 58
        '
        'lbl21txttot1000
        '
        Me.lbl21txttot1000.AutoSize = True
        Me.lbl21txttot1000.Location = New System.Drawing.Point(837, 403)
        Me.lbl21txttot1000.Name = "lbl21txttot1000"
        Me.lbl21txttot1000.Text = "Tot1000"
        '
        'txttot1000
        '
        Me.txttot1000.Location = New System.Drawing.Point(837, 417)
        Me.txttot1000.Name = "txttot1000"
        Me.txttot1000.Size = New System.Drawing.Size(155, 24)
        Me.txttot1000.TabIndex = 59
        '
        'lbl21txttot2000
        '
        Me.lbl21txttot2000.AutoSize = True
        Me.lbl21txttot2000.Location = New System.Drawing.Point(12, 448)
        Me.lbl21txttot2000.Name = "lbl21txttot2000"
        Me.lbl21txttot2000.Text = "Tot2000"
        '
        'txttot2000
        '
        Me.txttot2000.Location = New System.Drawing.Point(12, 462)
        Me.txttot2000.Name = "txttot2000"
        Me.txttot2000.Size = New System.Drawing.Size(155, 24)
        Me.txttot2000.TabIndex = 60
        '
        'lbl21txttotal1
        '
        Me.lbl21txttotal1.AutoSize = True
        Me.lbl21txttotal1.Location = New System.Drawing.Point(177, 448)
        Me.lbl21txttotal1.Name = "lbl21txttotal1"
        Me.lbl21txttotal1.Text = "Total 1"
        '
        'txttotal1
        '
        Me.txttotal1.Location = New System.Drawing.Point(177, 462)
        Me.txttotal1.Name = "txttotal1"
        Me.txttotal1.Size = New System.Drawing.Size(155, 24)
        Me.txttotal1.TabIndex = 61
        '
        'lbl21txttotalamt
        '
        Me.lbl21txttotalamt.AutoSize = True
        Me.lbl21txttotalamt.Location = New System.Drawing.Point(342, 448)
        Me.lbl21txttotalamt.Name = "lbl21txttotalamt"
        Me.lbl21txttotalamt.Text = "Totalamt"
        '
        'txttotalamt
        '
        Me.txttotalamt.Location = New System.Drawing.Point(342, 462)
        Me.txttotalamt.Name = "txttotalamt"
        Me.txttotalamt.Size = New System.Drawing.Size(155, 24)
        Me.txttotalamt.TabIndex = 62
        '
        'lbl21cmbinvformat
        '
        Me.lbl21cmbinvformat.AutoSize = True
        Me.lbl21cmbinvformat.Location = New System.Drawing.Point(507, 448)
        Me.lbl21cmbinvformat.Name = "lbl21cmbinvformat"
        Me.lbl21cmbinvformat.Text = "Inv Format"
        '
        'cmbinvformat
        '
        Me.cmbinvformat.Location = New System.Drawing.Point(507, 462)
        Me.cmbinvformat.Name = "cmbinvformat"
        Me.cmbinvformat.Size = New System.Drawing.Size(155, 24)
        Me.cmbinvformat.TabIndex = 63
        '
        'lbl21cmbpartyname
        '
        Me.lbl21cmbpartyname.AutoSize = True
        Me.lbl21cmbpartyname.Location = New System.Drawing.Point(672, 448)
        Me.lbl21cmbpartyname.Name = "lbl21cmbpartyname"
        Me.lbl21cmbpartyname.Text = "Account Name"
        '
        'cmbpartyname
        '
        Me.cmbpartyname.Location = New System.Drawing.Point(672, 462)
        Me.cmbpartyname.Name = "cmbpartyname"
        Me.cmbpartyname.Size = New System.Drawing.Size(155, 24)
        Me.cmbpartyname.TabIndex = 64
        '
        'lbl21cmbpaydetail
        '
        Me.lbl21cmbpaydetail.AutoSize = True
        Me.lbl21cmbpaydetail.Location = New System.Drawing.Point(837, 448)
        Me.lbl21cmbpaydetail.Name = "lbl21cmbpaydetail"
        Me.lbl21cmbpaydetail.Text = "Party Name"
        '
        'cmbpaydetail
        '
        Me.cmbpaydetail.Location = New System.Drawing.Point(837, 462)
        Me.cmbpaydetail.Name = "cmbpaydetail"
        Me.cmbpaydetail.Size = New System.Drawing.Size(155, 24)
        Me.cmbpaydetail.TabIndex = 65
        '
        'lbl21cmbperson
        '
        Me.lbl21cmbperson.AutoSize = True
        Me.lbl21cmbperson.Location = New System.Drawing.Point(12, 493)
        Me.lbl21cmbperson.Name = "lbl21cmbperson"
        Me.lbl21cmbperson.Text = "Sale Bill Amount"
        '
        'cmbperson
        '
        Me.cmbperson.Location = New System.Drawing.Point(12, 507)
        Me.cmbperson.Name = "cmbperson"
        Me.cmbperson.Size = New System.Drawing.Size(155, 24)
        Me.cmbperson.TabIndex = 66
        '
        'lbl21cmbproductname
        '
        Me.lbl21cmbproductname.AutoSize = True
        Me.lbl21cmbproductname.Location = New System.Drawing.Point(177, 493)
        Me.lbl21cmbproductname.Name = "lbl21cmbproductname"
        Me.lbl21cmbproductname.Text = "Product Name"
        '
        'cmbproductname
        '
        Me.cmbproductname.Location = New System.Drawing.Point(177, 507)
        Me.cmbproductname.Name = "cmbproductname"
        Me.cmbproductname.Size = New System.Drawing.Size(155, 24)
        Me.cmbproductname.TabIndex = 67
        '
        'lbl21CMBsalebillingon
        '
        Me.lbl21CMBsalebillingon.AutoSize = True
        Me.lbl21CMBsalebillingon.Location = New System.Drawing.Point(342, 493)
        Me.lbl21CMBsalebillingon.Name = "lbl21CMBsalebillingon"
        Me.lbl21CMBsalebillingon.Text = "Sale Billing On"
        '
        'CMBsalebillingon
        '
        Me.CMBsalebillingon.Location = New System.Drawing.Point(342, 507)
        Me.CMBsalebillingon.Name = "CMBsalebillingon"
        Me.CMBsalebillingon.Size = New System.Drawing.Size(155, 24)
        Me.CMBsalebillingon.TabIndex = 68
        '
        'lbl21cmbtaxper
        '
        Me.lbl21cmbtaxper.AutoSize = True
        Me.lbl21cmbtaxper.Location = New System.Drawing.Point(507, 493)
        Me.lbl21cmbtaxper.Name = "lbl21cmbtaxper"
        Me.lbl21cmbtaxper.Text = "Tax Name"
        '
        'cmbtaxper
        '
        Me.cmbtaxper.Location = New System.Drawing.Point(507, 507)
        Me.cmbtaxper.Name = "cmbtaxper"
        Me.cmbtaxper.Size = New System.Drawing.Size(155, 24)
        Me.cmbtaxper.TabIndex = 69
        '
        'lbl21cmbtransport
        '
        Me.lbl21cmbtransport.AutoSize = True
        Me.lbl21cmbtransport.Location = New System.Drawing.Point(672, 493)
        Me.lbl21cmbtransport.Name = "lbl21cmbtransport"
        Me.lbl21cmbtransport.Text = "Mode"
        '
        'cmbtransport
        '
        Me.cmbtransport.Location = New System.Drawing.Point(672, 507)
        Me.cmbtransport.Name = "cmbtransport"
        Me.cmbtransport.Size = New System.Drawing.Size(155, 24)
        Me.cmbtransport.TabIndex = 70
        '
        'lbl21cmbvehıcla
        '
        Me.lbl21cmbvehıcla.AutoSize = True
        Me.lbl21cmbvehıcla.Location = New System.Drawing.Point(837, 493)
        Me.lbl21cmbvehıcla.Name = "lbl21cmbvehıcla"
        Me.lbl21cmbvehıcla.Text = "Payment Details"
        '
        'cmbvehıcla
        '
        Me.cmbvehıcla.Location = New System.Drawing.Point(837, 507)
        Me.cmbvehıcla.Name = "cmbvehıcla"
        Me.cmbvehıcla.Size = New System.Drawing.Size(155, 24)
        Me.cmbvehıcla.TabIndex = 71
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(12, 552)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(155, 24)
        Me.ComboBox1.TabIndex = 72
        '
        'lbl21ComboBox2
        '
        Me.lbl21ComboBox2.AutoSize = True
        Me.lbl21ComboBox2.Location = New System.Drawing.Point(177, 538)
        Me.lbl21ComboBox2.Name = "lbl21ComboBox2"
        Me.lbl21ComboBox2.Text = "Code No"
        '
        'ComboBox2
        '
        Me.ComboBox2.Location = New System.Drawing.Point(177, 552)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(155, 24)
        Me.ComboBox2.TabIndex = 73
        '
        'lbl21txtinvno
        '
        Me.lbl21txtinvno.AutoSize = True
        Me.lbl21txtinvno.Location = New System.Drawing.Point(342, 538)
        Me.lbl21txtinvno.Name = "lbl21txtinvno"
        Me.lbl21txtinvno.Text = "Inv No"
        '
        'txtinvno
        '
        Me.txtinvno.Location = New System.Drawing.Point(342, 552)
        Me.txtinvno.Name = "txtinvno"
        Me.txtinvno.Size = New System.Drawing.Size(155, 24)
        Me.txtinvno.TabIndex = 74
        '
        'lbl21DateTimePicker1
        '
        Me.lbl21DateTimePicker1.AutoSize = True
        Me.lbl21DateTimePicker1.Location = New System.Drawing.Point(507, 538)
        Me.lbl21DateTimePicker1.Name = "lbl21DateTimePicker1"
        Me.lbl21DateTimePicker1.Text = "Sale Date"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(507, 552)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(155, 24)
        Me.DateTimePicker1.TabIndex = 75
        '
        'lbl21DateTimePicker2
        '
        Me.lbl21DateTimePicker2.AutoSize = True
        Me.lbl21DateTimePicker2.Location = New System.Drawing.Point(672, 538)
        Me.lbl21DateTimePicker2.Name = "lbl21DateTimePicker2"
        Me.lbl21DateTimePicker2.Text = "On Amount"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Location = New System.Drawing.Point(672, 552)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(155, 24)
        Me.DateTimePicker2.TabIndex = 76
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(837, 552)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox1.TabIndex = 77
        Me.CheckBox1.Text = "Edit Contact"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox1rounded
        '
        Me.CheckBox1rounded.Location = New System.Drawing.Point(12, 582)
        Me.CheckBox1rounded.Name = "CheckBox1rounded"
        Me.CheckBox1rounded.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox1rounded.TabIndex = 78
        Me.CheckBox1rounded.Text = "Round Off"
        Me.CheckBox1rounded.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(177, 582)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox2.TabIndex = 79
        Me.CheckBox2.Text = "Sale Type"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(342, 582)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox3.TabIndex = 80
        Me.CheckBox3.Text = "Tax Footer"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(507, 582)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox4.TabIndex = 81
        Me.CheckBox4.Text = "Notes"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.Location = New System.Drawing.Point(672, 582)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox5.TabIndex = 82
        Me.CheckBox5.Text = "Party Details"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.Location = New System.Drawing.Point(837, 582)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox6.TabIndex = 83
        Me.CheckBox6.Text = "Payment Details"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(12, 612)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(155, 24)
        Me.RadioButton1.TabIndex = 84
        Me.RadioButton1.Text = "Cash Discount"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(177, 612)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(155, 24)
        Me.RadioButton2.TabIndex = 85
        Me.RadioButton2.Text = "Freight"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.Location = New System.Drawing.Point(342, 612)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(155, 24)
        Me.RadioButton3.TabIndex = 86
        Me.RadioButton3.Text = "Inv No"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(507, 612)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(155, 24)
        Me.Button1.TabIndex = 87
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(672, 612)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(155, 24)
        Me.Button2.TabIndex = 88
        Me.Button2.Text = "Save and Print"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(837, 612)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(155, 24)
        Me.Button3.TabIndex = 89
        Me.Button3.Text = "Print"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(12, 642)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(155, 24)
        Me.Button4.TabIndex = 90
        Me.Button4.Text = "Delete"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(177, 642)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(155, 24)
        Me.Button5.TabIndex = 91
        Me.Button5.Text = "Open Product Master"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(342, 642)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(155, 24)
        Me.Button6.TabIndex = 92
        Me.Button6.Text = "Save"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(507, 642)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(155, 24)
        Me.Button7.TabIndex = 93
        Me.Button7.Text = "Open Trading Details"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(672, 642)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(155, 24)
        Me.Button8.TabIndex = 94
        Me.Button8.Text = "Print"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(837, 642)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(155, 24)
        Me.Button9.TabIndex = 95
        Me.Button9.Text = "Show"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(12, 672)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(155, 24)
        Me.Button10.TabIndex = 96
        Me.Button10.Text = "Set Tax"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(177, 672)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(155, 24)
        Me.Button11.TabIndex = 97
        Me.Button11.Text = "Recalculate"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(342, 672)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(155, 24)
        Me.Button12.TabIndex = 98
        Me.Button12.Text = "Show"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button12edit
        '
        Me.Button12edit.Location = New System.Drawing.Point(507, 672)
        Me.Button12edit.Name = "Button12edit"
        Me.Button12edit.Size = New System.Drawing.Size(155, 24)
        Me.Button12edit.TabIndex = 99
        Me.Button12edit.Text = "Delete"
        Me.Button12edit.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(672, 672)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(155, 24)
        Me.Button14.TabIndex = 100
        Me.Button14.Text = "Open Account and Stock"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(837, 672)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(155, 24)
        Me.Button15.TabIndex = 101
        Me.Button15.Text = "Save and Print"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(12, 702)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(155, 24)
        Me.Button16.TabIndex = 102
        Me.Button16.Text = "Print"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(177, 702)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(155, 60)
        Me.RichTextBox1.TabIndex = 103
        '
        'RichTextBox2
        '
        Me.RichTextBox2.Location = New System.Drawing.Point(342, 702)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(155, 60)
        Me.RichTextBox2.TabIndex = 104
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(507, 702)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox1.TabIndex = 105
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Tax"
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(672, 702)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox2.TabIndex = 106
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = ""
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(837, 702)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox3.TabIndex = 107
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = ""
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(12, 768)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox4.TabIndex = 108
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Party Details"
        '
        'GroupBox5
        '
        Me.GroupBox5.Location = New System.Drawing.Point(177, 768)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox5.TabIndex = 109
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Payment Details"
        '
        'GroupBox8
        '
        Me.GroupBox8.Location = New System.Drawing.Point(342, 768)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox8.TabIndex = 110
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Notes"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnCount = 1
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(12, 840)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView1.TabIndex = 111
        '
        'DataGridView1batchdetails
        '
        Me.DataGridView1batchdetails.AllowUserToAddRows = False
        Me.DataGridView1batchdetails.ColumnCount = 9
        Me.DataGridView1batchdetails.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1batchdetails.Location = New System.Drawing.Point(12, 1032)
        Me.DataGridView1batchdetails.Name = "DataGridView1batchdetails"
        Me.DataGridView1batchdetails.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView1batchdetails.TabIndex = 112
        '
        'DataGridView1saleentry
        '
        Me.DataGridView1saleentry.AllowUserToAddRows = False
        Me.DataGridView1saleentry.ColumnCount = 19
        Me.DataGridView1saleentry.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1saleentry.Location = New System.Drawing.Point(12, 1224)
        Me.DataGridView1saleentry.Name = "DataGridView1saleentry"
        Me.DataGridView1saleentry.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView1saleentry.TabIndex = 113
        '
        'salebillprint
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1004, 840)
        Me.Controls.Add(Me.DataGridView1saleentry)
        Me.Controls.Add(Me.DataGridView1batchdetails)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.RichTextBox2)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button12edit)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.CheckBox6)
        Me.Controls.Add(Me.CheckBox5)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.CheckBox1rounded)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.lbl21DateTimePicker2)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.lbl21DateTimePicker1)
        Me.Controls.Add(Me.txtinvno)
        Me.Controls.Add(Me.lbl21txtinvno)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.lbl21ComboBox2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.cmbvehıcla)
        Me.Controls.Add(Me.lbl21cmbvehıcla)
        Me.Controls.Add(Me.cmbtransport)
        Me.Controls.Add(Me.lbl21cmbtransport)
        Me.Controls.Add(Me.cmbtaxper)
        Me.Controls.Add(Me.lbl21cmbtaxper)
        Me.Controls.Add(Me.CMBsalebillingon)
        Me.Controls.Add(Me.lbl21CMBsalebillingon)
        Me.Controls.Add(Me.cmbproductname)
        Me.Controls.Add(Me.lbl21cmbproductname)
        Me.Controls.Add(Me.cmbperson)
        Me.Controls.Add(Me.lbl21cmbperson)
        Me.Controls.Add(Me.cmbpaydetail)
        Me.Controls.Add(Me.lbl21cmbpaydetail)
        Me.Controls.Add(Me.cmbpartyname)
        Me.Controls.Add(Me.lbl21cmbpartyname)
        Me.Controls.Add(Me.cmbinvformat)
        Me.Controls.Add(Me.lbl21cmbinvformat)
        Me.Controls.Add(Me.txttotalamt)
        Me.Controls.Add(Me.lbl21txttotalamt)
        Me.Controls.Add(Me.txttotal1)
        Me.Controls.Add(Me.lbl21txttotal1)
        Me.Controls.Add(Me.txttot2000)
        Me.Controls.Add(Me.lbl21txttot2000)
        Me.Controls.Add(Me.txttot1000)
        Me.Controls.Add(Me.lbl21txttot1000)
        Me.Controls.Add(Me.txttot500)
        Me.Controls.Add(Me.lbl21txttot500)
        Me.Controls.Add(Me.txttot100)
        Me.Controls.Add(Me.lbl21txttot100)
        Me.Controls.Add(Me.txttot50)
        Me.Controls.Add(Me.lbl21txttot50)
        Me.Controls.Add(Me.txttot20)
        Me.Controls.Add(Me.lbl21txttot20)
        Me.Controls.Add(Me.txttot10)
        Me.Controls.Add(Me.lbl21txttot10)
        Me.Controls.Add(Me.txttot5)
        Me.Controls.Add(Me.lbl21txttot5)
        Me.Controls.Add(Me.txttot2)
        Me.Controls.Add(Me.lbl21txttot2)
        Me.Controls.Add(Me.txttaxper)
        Me.Controls.Add(Me.lbl21txttaxper)
        Me.Controls.Add(Me.txttaxamtfooter)
        Me.Controls.Add(Me.lbl21txttaxamtfooter)
        Me.Controls.Add(Me.txttaxamt)
        Me.Controls.Add(Me.lbl21txttaxamt)
        Me.Controls.Add(Me.txtroundedoffsale)
        Me.Controls.Add(Me.lbl21txtroundedoffsale)
        Me.Controls.Add(Me.txtroadpermitno)
        Me.Controls.Add(Me.lbl21txtroadpermitno)
        Me.Controls.Add(Me.txtremarks)
        Me.Controls.Add(Me.lbl21txtremarks)
        Me.Controls.Add(Me.txtreceiveamt)
        Me.Controls.Add(Me.lbl21txtreceiveamt)
        Me.Controls.Add(Me.txtrecamt)
        Me.Controls.Add(Me.lbl21txtrecamt)
        Me.Controls.Add(Me.txtrate)
        Me.Controls.Add(Me.lbl21txtrate)
        Me.Controls.Add(Me.txtqty)
        Me.Controls.Add(Me.lbl21txtqty)
        Me.Controls.Add(Me.txtproductdis)
        Me.Controls.Add(Me.lbl21txtproductdis)
        Me.Controls.Add(Me.txtpno)
        Me.Controls.Add(Me.lbl21txtpno)
        Me.Controls.Add(Me.txtper)
        Me.Controls.Add(Me.lbl21txtper)
        Me.Controls.Add(Me.txtpartydetals)
        Me.Controls.Add(Me.lbl21txtpartydetals)
        Me.Controls.Add(Me.txtonamt)
        Me.Controls.Add(Me.lbl21txtonamt)
        Me.Controls.Add(Me.txtnoofreppies)
        Me.Controls.Add(Me.lbl21txtnoofreppies)
        Me.Controls.Add(Me.Txtnoofitemsale)
        Me.Controls.Add(Me.lbl21Txtnoofitemsale)
        Me.Controls.Add(Me.txtnetamt)
        Me.Controls.Add(Me.lbl21txtnetamt)
        Me.Controls.Add(Me.txtmrprate)
        Me.Controls.Add(Me.lbl21txtmrprate)
        Me.Controls.Add(Me.txtmob1)
        Me.Controls.Add(Me.lbl21txtmob1)
        Me.Controls.Add(Me.txtmaxno)
        Me.Controls.Add(Me.lbl21txtmaxno)
        Me.Controls.Add(Me.txtkeypresson)
        Me.Controls.Add(Me.lbl21txtkeypresson)
        Me.Controls.Add(Me.txthsn)
        Me.Controls.Add(Me.lbl21txthsn)
        Me.Controls.Add(Me.txtfrieght)
        Me.Controls.Add(Me.lbl21txtfrieght)
        Me.Controls.Add(Me.txtdisper)
        Me.Controls.Add(Me.lbl21txtdisper)
        Me.Controls.Add(Me.txtdisamt)
        Me.Controls.Add(Me.lbl21txtdisamt)
        Me.Controls.Add(Me.txtchallanno)
        Me.Controls.Add(Me.lbl21txtchallanno)
        Me.Controls.Add(Me.txtcashdisamt)
        Me.Controls.Add(Me.lbl21txtcashdisamt)
        Me.Controls.Add(Me.txtbillfrieght)
        Me.Controls.Add(Me.lbl21txtbillfrieght)
        Me.Controls.Add(Me.txtbillamt)
        Me.Controls.Add(Me.lbl21txtbillamt)
        Me.Controls.Add(Me.txtbcodestock)
        Me.Controls.Add(Me.lbl21txtbcodestock)
        Me.Controls.Add(Me.txtbcode)
        Me.Controls.Add(Me.lbl21txtbcode)
        Me.Controls.Add(Me.txtbalanceamt)
        Me.Controls.Add(Me.lbl21txtbalanceamt)
        Me.Controls.Add(Me.txtamount)
        Me.Controls.Add(Me.lbl21txtamount)
        Me.Controls.Add(Me.txtaddress1)
        Me.Controls.Add(Me.lbl21txtaddress1)
        Me.Controls.Add(Me.txt2000)
        Me.Controls.Add(Me.txt1000)
        Me.Controls.Add(Me.txt500)
        Me.Controls.Add(Me.txt100)
        Me.Controls.Add(Me.txt50)
        Me.Controls.Add(Me.txt20)
        Me.Controls.Add(Me.txt10)
        Me.Controls.Add(Me.txt5)
        Me.Controls.Add(Me.txt2)
        Me.Controls.Add(Me.txt1)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.cmbinvtype)
        Me.Controls.Add(Me.lbl21cmbinvtype)
        Me.Controls.Add(Me.lblreturnamt)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label16)
        Me.Name = "salebillprint"
        Me.Text = "salebillprint"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1batchdetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1saleentry, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl21cmbinvtype As System.Windows.Forms.Label
    Friend WithEvents lbl21txtaddress1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtamount As System.Windows.Forms.Label
    Friend WithEvents lbl21txtbalanceamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtbcode As System.Windows.Forms.Label
    Friend WithEvents lbl21txtbcodestock As System.Windows.Forms.Label
    Friend WithEvents lbl21txtbillamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtbillfrieght As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcashdisamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtchallanno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdisamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdisper As System.Windows.Forms.Label
    Friend WithEvents lbl21txtfrieght As System.Windows.Forms.Label
    Friend WithEvents lbl21txthsn As System.Windows.Forms.Label
    Friend WithEvents lbl21txtkeypresson As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmaxno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmob1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmrprate As System.Windows.Forms.Label
    Friend WithEvents lbl21txtnetamt As System.Windows.Forms.Label
    Friend WithEvents lbl21Txtnoofitemsale As System.Windows.Forms.Label
    Friend WithEvents lbl21txtnoofreppies As System.Windows.Forms.Label
    Friend WithEvents lbl21txtonamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpartydetals As System.Windows.Forms.Label
    Friend WithEvents lbl21txtper As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtproductdis As System.Windows.Forms.Label
    Friend WithEvents lbl21txtqty As System.Windows.Forms.Label
    Friend WithEvents lbl21txtrate As System.Windows.Forms.Label
    Friend WithEvents lbl21txtrecamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtreceiveamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtremarks As System.Windows.Forms.Label
    Friend WithEvents lbl21txtroadpermitno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtroundedoffsale As System.Windows.Forms.Label
    Friend WithEvents lbl21txttaxamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txttaxamtfooter As System.Windows.Forms.Label
    Friend WithEvents lbl21txttaxper As System.Windows.Forms.Label
    Friend WithEvents lbl21txttot2 As System.Windows.Forms.Label
    Friend WithEvents lbl21txttot5 As System.Windows.Forms.Label
    Friend WithEvents lbl21txttot10 As System.Windows.Forms.Label
    Friend WithEvents lbl21txttot20 As System.Windows.Forms.Label
    Friend WithEvents lbl21txttot50 As System.Windows.Forms.Label
    Friend WithEvents lbl21txttot100 As System.Windows.Forms.Label
    Friend WithEvents lbl21txttot500 As System.Windows.Forms.Label
    Friend WithEvents lbl21txttot1000 As System.Windows.Forms.Label
    Friend WithEvents lbl21txttot2000 As System.Windows.Forms.Label
    Friend WithEvents lbl21txttotal1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txttotalamt As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbinvformat As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbpartyname As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbpaydetail As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbperson As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbproductname As System.Windows.Forms.Label
    Friend WithEvents lbl21CMBsalebillingon As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbtaxper As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbtransport As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbvehıcla As System.Windows.Forms.Label
    Friend WithEvents lbl21ComboBox2 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtinvno As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker1 As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker2 As System.Windows.Forms.Label
End Class
