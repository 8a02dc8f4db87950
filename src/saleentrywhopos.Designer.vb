<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class saleentrywhopos
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.txtaddress1 = New System.Windows.Forms.TextBox()
        Me.lbl21txtaddress1 = New System.Windows.Forms.Label()
        Me.txtaddress2 = New System.Windows.Forms.TextBox()
        Me.lbl21txtaddress2 = New System.Windows.Forms.Label()
        Me.txtadj = New System.Windows.Forms.TextBox()
        Me.lbl21txtadj = New System.Windows.Forms.Label()
        Me.txtamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtamt = New System.Windows.Forms.Label()
        Me.txtascmaxno = New System.Windows.Forms.TextBox()
        Me.lbl21txtascmaxno = New System.Windows.Forms.Label()
        Me.txtbatchno = New System.Windows.Forms.TextBox()
        Me.lbl21txtbatchno = New System.Windows.Forms.Label()
        Me.txtbatchstock = New System.Windows.Forms.TextBox()
        Me.lbl21txtbatchstock = New System.Windows.Forms.Label()
        Me.txtboxenter = New System.Windows.Forms.TextBox()
        Me.lbl21txtboxenter = New System.Windows.Forms.Label()
        Me.txtboxpack = New System.Windows.Forms.TextBox()
        Me.lbl21txtboxpack = New System.Windows.Forms.Label()
        Me.txtcashdisamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtcashdisamt = New System.Windows.Forms.Label()
        Me.txtcashdisper = New System.Windows.Forms.TextBox()
        Me.lbl21txtcashdisper = New System.Windows.Forms.Label()
        Me.txtchallanno = New System.Windows.Forms.TextBox()
        Me.lbl21txtchallanno = New System.Windows.Forms.Label()
        Me.txtdestination = New System.Windows.Forms.TextBox()
        Me.lbl21txtdestination = New System.Windows.Forms.Label()
        Me.txtdis = New System.Windows.Forms.TextBox()
        Me.lbl21txtdis = New System.Windows.Forms.Label()
        Me.txtdisamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtdisamt = New System.Windows.Forms.Label()
        Me.txtdispatchdocno = New System.Windows.Forms.TextBox()
        Me.lbl21txtdispatchdocno = New System.Windows.Forms.Label()
        Me.txtdispatchthrough = New System.Windows.Forms.TextBox()
        Me.lbl21txtdispatchthrough = New System.Windows.Forms.Label()
        Me.txtdisper = New System.Windows.Forms.TextBox()
        Me.lbl21txtdisper = New System.Windows.Forms.Label()
        Me.txtentryno = New System.Windows.Forms.TextBox()
        Me.lbl21txtentryno = New System.Windows.Forms.Label()
        Me.txtewaybillno = New System.Windows.Forms.TextBox()
        Me.lbl21txtewaybillno = New System.Windows.Forms.Label()
        Me.txtfree = New System.Windows.Forms.TextBox()
        Me.lbl21txtfree = New System.Windows.Forms.Label()
        Me.txtfrieghtamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtfrieghtamt = New System.Windows.Forms.Label()
        Me.txtgstper = New System.Windows.Forms.TextBox()
        Me.lbl21txtgstper = New System.Windows.Forms.Label()
        Me.txtinvno = New System.Windows.Forms.TextBox()
        Me.lbl21txtinvno = New System.Windows.Forms.Label()
        Me.txtitemnotes1 = New System.Windows.Forms.TextBox()
        Me.lbl21txtitemnotes1 = New System.Windows.Forms.Label()
        Me.txtitemnotes2 = New System.Windows.Forms.TextBox()
        Me.lbl21txtitemnotes2 = New System.Windows.Forms.Label()
        Me.txtmobno = New System.Windows.Forms.TextBox()
        Me.lbl21txtmobno = New System.Windows.Forms.Label()
        Me.txtmrp = New System.Windows.Forms.TextBox()
        Me.lbl21txtmrp = New System.Windows.Forms.Label()
        Me.txtmrpvalue = New System.Windows.Forms.TextBox()
        Me.lbl21txtmrpvalue = New System.Windows.Forms.Label()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.lbl21txtname = New System.Windows.Forms.Label()
        Me.txtnetamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtnetamt = New System.Windows.Forms.Label()
        Me.txtnotes = New System.Windows.Forms.TextBox()
        Me.lbl21txtnotes = New System.Windows.Forms.Label()
        Me.txtorderno = New System.Windows.Forms.TextBox()
        Me.lbl21txtorderno = New System.Windows.Forms.Label()
        Me.txtotherrec = New System.Windows.Forms.TextBox()
        Me.lbl21txtotherrec = New System.Windows.Forms.Label()
        Me.txtpartybalance = New System.Windows.Forms.TextBox()
        Me.lbl21txtpartybalance = New System.Windows.Forms.Label()
        Me.txtproductname = New System.Windows.Forms.TextBox()
        Me.lbl21txtproductname = New System.Windows.Forms.Label()
        Me.txtqty = New System.Windows.Forms.TextBox()
        Me.lbl21txtqty = New System.Windows.Forms.Label()
        Me.txtrecbalance = New System.Windows.Forms.TextBox()
        Me.lbl21txtrecbalance = New System.Windows.Forms.Label()
        Me.txtreceiveamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtreceiveamt = New System.Windows.Forms.Label()
        Me.txtroadpermitno = New System.Windows.Forms.TextBox()
        Me.lbl21txtroadpermitno = New System.Windows.Forms.Label()
        Me.txtrounded = New System.Windows.Forms.TextBox()
        Me.lbl21txtrounded = New System.Windows.Forms.Label()
        Me.txtsalerate = New System.Windows.Forms.TextBox()
        Me.lbl21txtsalerate = New System.Windows.Forms.Label()
        Me.txtseries = New System.Windows.Forms.TextBox()
        Me.lbl21txtseries = New System.Windows.Forms.Label()
        Me.txttax = New System.Windows.Forms.TextBox()
        Me.lbl21txttax = New System.Windows.Forms.Label()
        Me.txttermofdelivery = New System.Windows.Forms.TextBox()
        Me.lbl21txttermofdelivery = New System.Windows.Forms.Label()
        Me.txttime = New System.Windows.Forms.TextBox()
        Me.lbl21txttime = New System.Windows.Forms.Label()
        Me.txttotalqty = New System.Windows.Forms.TextBox()
        Me.lbl21txttotalqty = New System.Windows.Forms.Label()
        Me.txttranportname = New System.Windows.Forms.TextBox()
        Me.lbl21txttranportname = New System.Windows.Forms.Label()
        Me.txtvehicalno = New System.Windows.Forms.TextBox()
        Me.lbl21txtvehicalno = New System.Windows.Forms.Label()
        Me.cmbinvformat = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbinvformat = New System.Windows.Forms.Label()
        Me.cmbinvmode = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbinvmode = New System.Windows.Forms.Label()
        Me.cmbrefby = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbrefby = New System.Windows.Forms.Label()
        Me.lbl21ComboBox1 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.lbl21DateTimePicker1 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DATETIMEPIKERreg = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DATETIMEPIKERreg = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.btndel = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.DataGridView1ALLNOBATCH = New System.Windows.Forms.DataGridView()
        Me.DataGridView1itemsale = New System.Windows.Forms.DataGridView()
        Me.DataGridView1previes = New System.Windows.Forms.DataGridView()
        CType(Me.DataGridView1ALLNOBATCH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1itemsale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1previes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(210, 14)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Account Name."
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(226, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(210, 14)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Name / Add.."
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(8, 18)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(60, 22)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "New"
        '
        'Label67
        '
        Me.Label67.Location = New System.Drawing.Point(8, 4)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(16, 16)
        Me.Label67.TabIndex = 3
        Me.Label67.Text = "Label67"
        Me.Label67.Visible = False
        '
        'Label68
        '
        Me.Label68.Location = New System.Drawing.Point(540, 554)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(160, 22)
        Me.Label68.TabIndex = 48
        Me.Label68.Text = "Dues Amt : 0"
        Me.Label68.Visible = False
        '
        'lbl21txtaddress1
        '
        Me.lbl21txtaddress1.AutoSize = True
        Me.lbl21txtaddress1.Location = New System.Drawing.Point(208, 4)
        Me.lbl21txtaddress1.Name = "lbl21txtaddress1"
        Me.lbl21txtaddress1.Text = "Address1"
        Me.lbl21txtaddress1.Size = New System.Drawing.Size(16, 16)
        Me.lbl21txtaddress1.Visible = False
        '
        'txtaddress1
        '
        Me.txtaddress1.Location = New System.Drawing.Point(226, 62)
        Me.txtaddress1.Name = "txtaddress1"
        Me.txtaddress1.Size = New System.Drawing.Size(210, 22)
        Me.txtaddress1.TabIndex = 11
        '
        'lbl21txtaddress2
        '
        Me.lbl21txtaddress2.AutoSize = True
        Me.lbl21txtaddress2.Location = New System.Drawing.Point(444, 48)
        Me.lbl21txtaddress2.Name = "lbl21txtaddress2"
        Me.lbl21txtaddress2.Text = "Address2"
        '
        'txtaddress2
        '
        Me.txtaddress2.Location = New System.Drawing.Point(444, 62)
        Me.txtaddress2.Name = "txtaddress2"
        Me.txtaddress2.Size = New System.Drawing.Size(190, 22)
        Me.txtaddress2.TabIndex = 12
        '
        'lbl21txtadj
        '
        Me.lbl21txtadj.AutoSize = True
        Me.lbl21txtadj.Location = New System.Drawing.Point(952, 496)
        Me.lbl21txtadj.Name = "lbl21txtadj"
        Me.lbl21txtadj.Text = "Adjustment"
        '
        'txtadj
        '
        Me.txtadj.Location = New System.Drawing.Point(952, 510)
        Me.txtadj.Name = "txtadj"
        Me.txtadj.Size = New System.Drawing.Size(110, 22)
        Me.txtadj.TabIndex = 41
        '
        'lbl21txtamt
        '
        Me.lbl21txtamt.AutoSize = True
        Me.lbl21txtamt.Location = New System.Drawing.Point(244, 496)
        Me.lbl21txtamt.Name = "lbl21txtamt"
        Me.lbl21txtamt.Text = "Amount"
        '
        'txtamt
        '
        Me.txtamt.Location = New System.Drawing.Point(244, 510)
        Me.txtamt.Name = "txtamt"
        Me.txtamt.Size = New System.Drawing.Size(110, 22)
        Me.txtamt.TabIndex = 35
        '
        'lbl21txtascmaxno
        '
        Me.lbl21txtascmaxno.AutoSize = True
        Me.lbl21txtascmaxno.Location = New System.Drawing.Point(708, 540)
        Me.lbl21txtascmaxno.Name = "lbl21txtascmaxno"
        Me.lbl21txtascmaxno.Text = "Next Line No"
        '
        'txtascmaxno
        '
        Me.txtascmaxno.Location = New System.Drawing.Point(708, 554)
        Me.txtascmaxno.Name = "txtascmaxno"
        Me.txtascmaxno.Size = New System.Drawing.Size(100, 22)
        Me.txtascmaxno.TabIndex = 49
        '
        'lbl21txtbatchno
        '
        Me.lbl21txtbatchno.AutoSize = True
        Me.lbl21txtbatchno.Location = New System.Drawing.Point(216, 92)
        Me.lbl21txtbatchno.Name = "lbl21txtbatchno"
        Me.lbl21txtbatchno.Text = "Batch No"
        '
        'txtbatchno
        '
        Me.txtbatchno.Location = New System.Drawing.Point(216, 106)
        Me.txtbatchno.Name = "txtbatchno"
        Me.txtbatchno.Size = New System.Drawing.Size(90, 22)
        Me.txtbatchno.TabIndex = 18
        '
        'lbl21txtbatchstock
        '
        Me.lbl21txtbatchstock.AutoSize = True
        Me.lbl21txtbatchstock.Location = New System.Drawing.Point(314, 92)
        Me.lbl21txtbatchstock.Name = "lbl21txtbatchstock"
        Me.lbl21txtbatchstock.Text = "Stock"
        '
        'txtbatchstock
        '
        Me.txtbatchstock.Location = New System.Drawing.Point(314, 106)
        Me.txtbatchstock.Name = "txtbatchstock"
        Me.txtbatchstock.Size = New System.Drawing.Size(80, 22)
        Me.txtbatchstock.TabIndex = 19
        '
        'lbl21txtboxenter
        '
        Me.lbl21txtboxenter.AutoSize = True
        Me.lbl21txtboxenter.Location = New System.Drawing.Point(558, 92)
        Me.lbl21txtboxenter.Name = "lbl21txtboxenter"
        Me.lbl21txtboxenter.Text = "Boxes"
        '
        'txtboxenter
        '
        Me.txtboxenter.Location = New System.Drawing.Point(558, 106)
        Me.txtboxenter.Name = "txtboxenter"
        Me.txtboxenter.Size = New System.Drawing.Size(60, 22)
        Me.txtboxenter.TabIndex = 22
        '
        'lbl21txtboxpack
        '
        Me.lbl21txtboxpack.AutoSize = True
        Me.lbl21txtboxpack.Location = New System.Drawing.Point(626, 92)
        Me.lbl21txtboxpack.Name = "lbl21txtboxpack"
        Me.lbl21txtboxpack.Text = "Box Pack"
        '
        'txtboxpack
        '
        Me.txtboxpack.Location = New System.Drawing.Point(626, 106)
        Me.txtboxpack.Name = "txtboxpack"
        Me.txtboxpack.Size = New System.Drawing.Size(60, 22)
        Me.txtboxpack.TabIndex = 23
        '
        'lbl21txtcashdisamt
        '
        Me.lbl21txtcashdisamt.AutoSize = True
        Me.lbl21txtcashdisamt.Location = New System.Drawing.Point(716, 496)
        Me.lbl21txtcashdisamt.Name = "lbl21txtcashdisamt"
        Me.lbl21txtcashdisamt.Text = "Cash Dis. Amt"
        '
        'txtcashdisamt
        '
        Me.txtcashdisamt.Location = New System.Drawing.Point(716, 510)
        Me.txtcashdisamt.Name = "txtcashdisamt"
        Me.txtcashdisamt.Size = New System.Drawing.Size(110, 22)
        Me.txtcashdisamt.TabIndex = 39
        '
        'lbl21txtcashdisper
        '
        Me.lbl21txtcashdisper.AutoSize = True
        Me.lbl21txtcashdisper.Location = New System.Drawing.Point(598, 496)
        Me.lbl21txtcashdisper.Name = "lbl21txtcashdisper"
        Me.lbl21txtcashdisper.Text = "Cash Dis. %"
        '
        'txtcashdisper
        '
        Me.txtcashdisper.Location = New System.Drawing.Point(598, 510)
        Me.txtcashdisper.Name = "txtcashdisper"
        Me.txtcashdisper.Size = New System.Drawing.Size(110, 22)
        Me.txtcashdisper.TabIndex = 38
        '
        'lbl21txtchallanno
        '
        Me.lbl21txtchallanno.AutoSize = True
        Me.lbl21txtchallanno.Location = New System.Drawing.Point(544, 584)
        Me.lbl21txtchallanno.Name = "lbl21txtchallanno"
        Me.lbl21txtchallanno.Text = "Challan No"
        '
        'txtchallanno
        '
        Me.txtchallanno.Location = New System.Drawing.Point(544, 598)
        Me.txtchallanno.Name = "txtchallanno"
        Me.txtchallanno.Size = New System.Drawing.Size(126, 22)
        Me.txtchallanno.TabIndex = 54
        '
        'lbl21txtdestination
        '
        Me.lbl21txtdestination.AutoSize = True
        Me.lbl21txtdestination.Location = New System.Drawing.Point(1080, 584)
        Me.lbl21txtdestination.Name = "lbl21txtdestination"
        Me.lbl21txtdestination.Text = "Destination"
        '
        'txtdestination
        '
        Me.txtdestination.Location = New System.Drawing.Point(1080, 598)
        Me.txtdestination.Name = "txtdestination"
        Me.txtdestination.Size = New System.Drawing.Size(126, 22)
        Me.txtdestination.TabIndex = 58
        '
        'lbl21txtdis
        '
        Me.lbl21txtdis.AutoSize = True
        Me.lbl21txtdis.Location = New System.Drawing.Point(362, 496)
        Me.lbl21txtdis.Name = "lbl21txtdis"
        Me.lbl21txtdis.Text = "Discount"
        '
        'txtdis
        '
        Me.txtdis.Location = New System.Drawing.Point(362, 510)
        Me.txtdis.Name = "txtdis"
        Me.txtdis.Size = New System.Drawing.Size(110, 22)
        Me.txtdis.TabIndex = 36
        '
        'lbl21txtdisamt
        '
        Me.lbl21txtdisamt.AutoSize = True
        Me.lbl21txtdisamt.Location = New System.Drawing.Point(908, 92)
        Me.lbl21txtdisamt.Name = "lbl21txtdisamt"
        Me.lbl21txtdisamt.Text = "Dis. Amt"
        '
        'txtdisamt
        '
        Me.txtdisamt.Location = New System.Drawing.Point(908, 106)
        Me.txtdisamt.Name = "txtdisamt"
        Me.txtdisamt.Size = New System.Drawing.Size(70, 22)
        Me.txtdisamt.TabIndex = 27
        '
        'lbl21txtdispatchdocno
        '
        Me.lbl21txtdispatchdocno.AutoSize = True
        Me.lbl21txtdispatchdocno.Location = New System.Drawing.Point(812, 584)
        Me.lbl21txtdispatchdocno.Name = "lbl21txtdispatchdocno"
        Me.lbl21txtdispatchdocno.Text = "Dispatch Doc No"
        '
        'txtdispatchdocno
        '
        Me.txtdispatchdocno.Location = New System.Drawing.Point(812, 598)
        Me.txtdispatchdocno.Name = "txtdispatchdocno"
        Me.txtdispatchdocno.Size = New System.Drawing.Size(126, 22)
        Me.txtdispatchdocno.TabIndex = 56
        '
        'lbl21txtdispatchthrough
        '
        Me.lbl21txtdispatchthrough.AutoSize = True
        Me.lbl21txtdispatchthrough.Location = New System.Drawing.Point(946, 584)
        Me.lbl21txtdispatchthrough.Name = "lbl21txtdispatchthrough"
        Me.lbl21txtdispatchthrough.Text = "Dispatch Through"
        '
        'txtdispatchthrough
        '
        Me.txtdispatchthrough.Location = New System.Drawing.Point(946, 598)
        Me.txtdispatchthrough.Name = "txtdispatchthrough"
        Me.txtdispatchthrough.Size = New System.Drawing.Size(126, 22)
        Me.txtdispatchthrough.TabIndex = 57
        '
        'lbl21txtdisper
        '
        Me.lbl21txtdisper.AutoSize = True
        Me.lbl21txtdisper.Location = New System.Drawing.Point(830, 92)
        Me.lbl21txtdisper.Name = "lbl21txtdisper"
        Me.lbl21txtdisper.Text = "Dis. %"
        '
        'txtdisper
        '
        Me.txtdisper.Location = New System.Drawing.Point(830, 106)
        Me.txtdisper.Name = "txtdisper"
        Me.txtdisper.Size = New System.Drawing.Size(70, 22)
        Me.txtdisper.TabIndex = 26
        '
        'lbl21txtentryno
        '
        Me.lbl21txtentryno.AutoSize = True
        Me.lbl21txtentryno.Location = New System.Drawing.Point(76, 4)
        Me.lbl21txtentryno.Name = "lbl21txtentryno"
        Me.lbl21txtentryno.Text = "Entry No"
        '
        'txtentryno
        '
        Me.txtentryno.Location = New System.Drawing.Point(76, 18)
        Me.txtentryno.Name = "txtentryno"
        Me.txtentryno.Size = New System.Drawing.Size(80, 22)
        Me.txtentryno.TabIndex = 1
        '
        'lbl21txtewaybillno
        '
        Me.lbl21txtewaybillno.AutoSize = True
        Me.lbl21txtewaybillno.Location = New System.Drawing.Point(276, 584)
        Me.lbl21txtewaybillno.Name = "lbl21txtewaybillno"
        Me.lbl21txtewaybillno.Text = "E-Way Bill No"
        '
        'txtewaybillno
        '
        Me.txtewaybillno.Location = New System.Drawing.Point(276, 598)
        Me.txtewaybillno.Name = "txtewaybillno"
        Me.txtewaybillno.Size = New System.Drawing.Size(126, 22)
        Me.txtewaybillno.TabIndex = 52
        '
        'lbl21txtfree
        '
        Me.lbl21txtfree.AutoSize = True
        Me.lbl21txtfree.Location = New System.Drawing.Point(762, 92)
        Me.lbl21txtfree.Name = "lbl21txtfree"
        Me.lbl21txtfree.Text = "Free"
        '
        'txtfree
        '
        Me.txtfree.Location = New System.Drawing.Point(762, 106)
        Me.txtfree.Name = "txtfree"
        Me.txtfree.Size = New System.Drawing.Size(60, 22)
        Me.txtfree.TabIndex = 25
        '
        'lbl21txtfrieghtamt
        '
        Me.lbl21txtfrieghtamt.AutoSize = True
        Me.lbl21txtfrieghtamt.Location = New System.Drawing.Point(834, 496)
        Me.lbl21txtfrieghtamt.Name = "lbl21txtfrieghtamt"
        Me.lbl21txtfrieghtamt.Text = "Freight"
        '
        'txtfrieghtamt
        '
        Me.txtfrieghtamt.Location = New System.Drawing.Point(834, 510)
        Me.txtfrieghtamt.Name = "txtfrieghtamt"
        Me.txtfrieghtamt.Size = New System.Drawing.Size(110, 22)
        Me.txtfrieghtamt.TabIndex = 40
        '
        'lbl21txtgstper
        '
        Me.lbl21txtgstper.AutoSize = True
        Me.lbl21txtgstper.Location = New System.Drawing.Point(986, 92)
        Me.lbl21txtgstper.Name = "lbl21txtgstper"
        Me.lbl21txtgstper.Text = "GST %"
        '
        'txtgstper
        '
        Me.txtgstper.Location = New System.Drawing.Point(986, 106)
        Me.txtgstper.Name = "txtgstper"
        Me.txtgstper.Size = New System.Drawing.Size(60, 22)
        Me.txtgstper.TabIndex = 28
        '
        'lbl21txtinvno
        '
        Me.lbl21txtinvno.AutoSize = True
        Me.lbl21txtinvno.Location = New System.Drawing.Point(252, 4)
        Me.lbl21txtinvno.Name = "lbl21txtinvno"
        Me.lbl21txtinvno.Text = "Invoice No"
        '
        'txtinvno
        '
        Me.txtinvno.Location = New System.Drawing.Point(252, 18)
        Me.txtinvno.Name = "txtinvno"
        Me.txtinvno.Size = New System.Drawing.Size(90, 22)
        Me.txtinvno.TabIndex = 3
        '
        'lbl21txtitemnotes1
        '
        Me.lbl21txtitemnotes1.AutoSize = True
        Me.lbl21txtitemnotes1.Location = New System.Drawing.Point(1054, 92)
        Me.lbl21txtitemnotes1.Name = "lbl21txtitemnotes1"
        Me.lbl21txtitemnotes1.Text = "Item Notes 1"
        '
        'txtitemnotes1
        '
        Me.txtitemnotes1.Location = New System.Drawing.Point(1054, 106)
        Me.txtitemnotes1.Name = "txtitemnotes1"
        Me.txtitemnotes1.Size = New System.Drawing.Size(120, 22)
        Me.txtitemnotes1.TabIndex = 29
        '
        'lbl21txtitemnotes2
        '
        Me.lbl21txtitemnotes2.AutoSize = True
        Me.lbl21txtitemnotes2.Location = New System.Drawing.Point(1182, 92)
        Me.lbl21txtitemnotes2.Name = "lbl21txtitemnotes2"
        Me.lbl21txtitemnotes2.Text = "Item Notes 2"
        '
        'txtitemnotes2
        '
        Me.txtitemnotes2.Location = New System.Drawing.Point(1182, 106)
        Me.txtitemnotes2.Name = "txtitemnotes2"
        Me.txtitemnotes2.Size = New System.Drawing.Size(120, 22)
        Me.txtitemnotes2.TabIndex = 30
        '
        'lbl21txtmobno
        '
        Me.lbl21txtmobno.AutoSize = True
        Me.lbl21txtmobno.Location = New System.Drawing.Point(642, 48)
        Me.lbl21txtmobno.Name = "lbl21txtmobno"
        Me.lbl21txtmobno.Text = "Mobile No"
        '
        'txtmobno
        '
        Me.txtmobno.Location = New System.Drawing.Point(642, 62)
        Me.txtmobno.Name = "txtmobno"
        Me.txtmobno.Size = New System.Drawing.Size(120, 22)
        Me.txtmobno.TabIndex = 13
        '
        'lbl21txtmrp
        '
        Me.lbl21txtmrp.AutoSize = True
        Me.lbl21txtmrp.Location = New System.Drawing.Point(402, 92)
        Me.lbl21txtmrp.Name = "lbl21txtmrp"
        Me.lbl21txtmrp.Text = "MRP"
        '
        'txtmrp
        '
        Me.txtmrp.Location = New System.Drawing.Point(402, 106)
        Me.txtmrp.Name = "txtmrp"
        Me.txtmrp.Size = New System.Drawing.Size(70, 22)
        Me.txtmrp.TabIndex = 20
        '
        'lbl21txtmrpvalue
        '
        Me.lbl21txtmrpvalue.AutoSize = True
        Me.lbl21txtmrpvalue.Location = New System.Drawing.Point(126, 496)
        Me.lbl21txtmrpvalue.Name = "lbl21txtmrpvalue"
        Me.lbl21txtmrpvalue.Text = "MRP Value"
        '
        'txtmrpvalue
        '
        Me.txtmrpvalue.Location = New System.Drawing.Point(126, 510)
        Me.txtmrpvalue.Name = "txtmrpvalue"
        Me.txtmrpvalue.Size = New System.Drawing.Size(110, 22)
        Me.txtmrpvalue.TabIndex = 34
        '
        'lbl21txtname
        '
        Me.lbl21txtname.AutoSize = True
        Me.lbl21txtname.Location = New System.Drawing.Point(188, 4)
        Me.lbl21txtname.Name = "lbl21txtname"
        Me.lbl21txtname.Text = "Name"
        Me.lbl21txtname.Size = New System.Drawing.Size(16, 16)
        Me.lbl21txtname.Visible = False
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(8, 62)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(210, 22)
        Me.txtname.TabIndex = 10
        '
        'lbl21txtnetamt
        '
        Me.lbl21txtnetamt.AutoSize = True
        Me.lbl21txtnetamt.Location = New System.Drawing.Point(1188, 496)
        Me.lbl21txtnetamt.Name = "lbl21txtnetamt"
        Me.lbl21txtnetamt.Text = "Net Amount"
        '
        'txtnetamt
        '
        Me.txtnetamt.Location = New System.Drawing.Point(1188, 510)
        Me.txtnetamt.Name = "txtnetamt"
        Me.txtnetamt.Size = New System.Drawing.Size(110, 22)
        Me.txtnetamt.TabIndex = 43
        '
        'lbl21txtnotes
        '
        Me.lbl21txtnotes.AutoSize = True
        Me.lbl21txtnotes.Location = New System.Drawing.Point(898, 48)
        Me.lbl21txtnotes.Name = "lbl21txtnotes"
        Me.lbl21txtnotes.Text = "Notes"
        '
        'txtnotes
        '
        Me.txtnotes.Location = New System.Drawing.Point(898, 62)
        Me.txtnotes.Name = "txtnotes"
        Me.txtnotes.Size = New System.Drawing.Size(220, 22)
        Me.txtnotes.TabIndex = 15
        '
        'lbl21txtorderno
        '
        Me.lbl21txtorderno.AutoSize = True
        Me.lbl21txtorderno.Location = New System.Drawing.Point(410, 584)
        Me.lbl21txtorderno.Name = "lbl21txtorderno"
        Me.lbl21txtorderno.Text = "Order No"
        '
        'txtorderno
        '
        Me.txtorderno.Location = New System.Drawing.Point(410, 598)
        Me.txtorderno.Name = "txtorderno"
        Me.txtorderno.Size = New System.Drawing.Size(126, 22)
        Me.txtorderno.TabIndex = 53
        '
        'lbl21txtotherrec
        '
        Me.lbl21txtotherrec.AutoSize = True
        Me.lbl21txtotherrec.Location = New System.Drawing.Point(136, 540)
        Me.lbl21txtotherrec.Name = "lbl21txtotherrec"
        Me.lbl21txtotherrec.Text = "Other Received"
        '
        'txtotherrec
        '
        Me.txtotherrec.Location = New System.Drawing.Point(136, 554)
        Me.txtotherrec.Name = "txtotherrec"
        Me.txtotherrec.Size = New System.Drawing.Size(120, 22)
        Me.txtotherrec.TabIndex = 45
        '
        'lbl21txtpartybalance
        '
        Me.lbl21txtpartybalance.AutoSize = True
        Me.lbl21txtpartybalance.Location = New System.Drawing.Point(770, 48)
        Me.lbl21txtpartybalance.Name = "lbl21txtpartybalance"
        Me.lbl21txtpartybalance.Text = "Party Balance"
        '
        'txtpartybalance
        '
        Me.txtpartybalance.Location = New System.Drawing.Point(770, 62)
        Me.txtpartybalance.Name = "txtpartybalance"
        Me.txtpartybalance.Size = New System.Drawing.Size(120, 22)
        Me.txtpartybalance.TabIndex = 14
        '
        'lbl21txtproductname
        '
        Me.lbl21txtproductname.AutoSize = True
        Me.lbl21txtproductname.Location = New System.Drawing.Point(8, 92)
        Me.lbl21txtproductname.Name = "lbl21txtproductname"
        Me.lbl21txtproductname.Text = "Product Name"
        '
        'txtproductname
        '
        Me.txtproductname.Location = New System.Drawing.Point(8, 106)
        Me.txtproductname.Name = "txtproductname"
        Me.txtproductname.Size = New System.Drawing.Size(200, 22)
        Me.txtproductname.TabIndex = 17
        '
        'lbl21txtqty
        '
        Me.lbl21txtqty.AutoSize = True
        Me.lbl21txtqty.Location = New System.Drawing.Point(694, 92)
        Me.lbl21txtqty.Name = "lbl21txtqty"
        Me.lbl21txtqty.Text = "Qty"
        '
        'txtqty
        '
        Me.txtqty.Location = New System.Drawing.Point(694, 106)
        Me.txtqty.Name = "txtqty"
        Me.txtqty.Size = New System.Drawing.Size(60, 22)
        Me.txtqty.TabIndex = 24
        '
        'lbl21txtrecbalance
        '
        Me.lbl21txtrecbalance.AutoSize = True
        Me.lbl21txtrecbalance.Location = New System.Drawing.Point(412, 540)
        Me.lbl21txtrecbalance.Name = "lbl21txtrecbalance"
        Me.lbl21txtrecbalance.Text = "Balance"
        '
        'txtrecbalance
        '
        Me.txtrecbalance.Location = New System.Drawing.Point(412, 554)
        Me.txtrecbalance.Name = "txtrecbalance"
        Me.txtrecbalance.Size = New System.Drawing.Size(120, 22)
        Me.txtrecbalance.TabIndex = 47
        '
        'lbl21txtreceiveamt
        '
        Me.lbl21txtreceiveamt.AutoSize = True
        Me.lbl21txtreceiveamt.Location = New System.Drawing.Point(8, 540)
        Me.lbl21txtreceiveamt.Name = "lbl21txtreceiveamt"
        Me.lbl21txtreceiveamt.Text = "Received"
        '
        'txtreceiveamt
        '
        Me.txtreceiveamt.Location = New System.Drawing.Point(8, 554)
        Me.txtreceiveamt.Name = "txtreceiveamt"
        Me.txtreceiveamt.Size = New System.Drawing.Size(120, 22)
        Me.txtreceiveamt.TabIndex = 44
        '
        'lbl21txtroadpermitno
        '
        Me.lbl21txtroadpermitno.AutoSize = True
        Me.lbl21txtroadpermitno.Location = New System.Drawing.Point(678, 584)
        Me.lbl21txtroadpermitno.Name = "lbl21txtroadpermitno"
        Me.lbl21txtroadpermitno.Text = "Road Permit No"
        '
        'txtroadpermitno
        '
        Me.txtroadpermitno.Location = New System.Drawing.Point(678, 598)
        Me.txtroadpermitno.Name = "txtroadpermitno"
        Me.txtroadpermitno.Size = New System.Drawing.Size(126, 22)
        Me.txtroadpermitno.TabIndex = 55
        '
        'lbl21txtrounded
        '
        Me.lbl21txtrounded.AutoSize = True
        Me.lbl21txtrounded.Location = New System.Drawing.Point(1070, 496)
        Me.lbl21txtrounded.Name = "lbl21txtrounded"
        Me.lbl21txtrounded.Text = "Rounded"
        '
        'txtrounded
        '
        Me.txtrounded.Location = New System.Drawing.Point(1070, 510)
        Me.txtrounded.Name = "txtrounded"
        Me.txtrounded.Size = New System.Drawing.Size(110, 22)
        Me.txtrounded.TabIndex = 42
        '
        'lbl21txtsalerate
        '
        Me.lbl21txtsalerate.AutoSize = True
        Me.lbl21txtsalerate.Location = New System.Drawing.Point(480, 92)
        Me.lbl21txtsalerate.Name = "lbl21txtsalerate"
        Me.lbl21txtsalerate.Text = "Sale Rate"
        '
        'txtsalerate
        '
        Me.txtsalerate.Location = New System.Drawing.Point(480, 106)
        Me.txtsalerate.Name = "txtsalerate"
        Me.txtsalerate.Size = New System.Drawing.Size(70, 22)
        Me.txtsalerate.TabIndex = 21
        '
        'lbl21txtseries
        '
        Me.lbl21txtseries.AutoSize = True
        Me.lbl21txtseries.Location = New System.Drawing.Point(164, 4)
        Me.lbl21txtseries.Name = "lbl21txtseries"
        Me.lbl21txtseries.Text = "Series"
        '
        'txtseries
        '
        Me.txtseries.Location = New System.Drawing.Point(164, 18)
        Me.txtseries.Name = "txtseries"
        Me.txtseries.Size = New System.Drawing.Size(80, 22)
        Me.txtseries.TabIndex = 2
        '
        'lbl21txttax
        '
        Me.lbl21txttax.AutoSize = True
        Me.lbl21txttax.Location = New System.Drawing.Point(480, 496)
        Me.lbl21txttax.Name = "lbl21txttax"
        Me.lbl21txttax.Text = "Tax"
        '
        'txttax
        '
        Me.txttax.Location = New System.Drawing.Point(480, 510)
        Me.txttax.Name = "txttax"
        Me.txttax.Size = New System.Drawing.Size(110, 22)
        Me.txttax.TabIndex = 37
        '
        'lbl21txttermofdelivery
        '
        Me.lbl21txttermofdelivery.AutoSize = True
        Me.lbl21txttermofdelivery.Location = New System.Drawing.Point(1214, 584)
        Me.lbl21txttermofdelivery.Name = "lbl21txttermofdelivery"
        Me.lbl21txttermofdelivery.Text = "Terms Of Delivery"
        '
        'txttermofdelivery
        '
        Me.txttermofdelivery.Location = New System.Drawing.Point(1214, 598)
        Me.txttermofdelivery.Name = "txttermofdelivery"
        Me.txttermofdelivery.Size = New System.Drawing.Size(126, 22)
        Me.txttermofdelivery.TabIndex = 59
        '
        'lbl21txttime
        '
        Me.lbl21txttime.AutoSize = True
        Me.lbl21txttime.Location = New System.Drawing.Point(508, 4)
        Me.lbl21txttime.Name = "lbl21txttime"
        Me.lbl21txttime.Text = "Time"
        '
        'txttime
        '
        Me.txttime.Location = New System.Drawing.Point(508, 18)
        Me.txttime.Name = "txttime"
        Me.txttime.Size = New System.Drawing.Size(90, 22)
        Me.txttime.TabIndex = 5
        '
        'lbl21txttotalqty
        '
        Me.lbl21txttotalqty.AutoSize = True
        Me.lbl21txttotalqty.Location = New System.Drawing.Point(8, 496)
        Me.lbl21txttotalqty.Name = "lbl21txttotalqty"
        Me.lbl21txttotalqty.Text = "Total Qty"
        '
        'txttotalqty
        '
        Me.txttotalqty.Location = New System.Drawing.Point(8, 510)
        Me.txttotalqty.Name = "txttotalqty"
        Me.txttotalqty.Size = New System.Drawing.Size(110, 22)
        Me.txttotalqty.TabIndex = 33
        '
        'lbl21txttranportname
        '
        Me.lbl21txttranportname.AutoSize = True
        Me.lbl21txttranportname.Location = New System.Drawing.Point(8, 584)
        Me.lbl21txttranportname.Name = "lbl21txttranportname"
        Me.lbl21txttranportname.Text = "Transport Name"
        '
        'txttranportname
        '
        Me.txttranportname.Location = New System.Drawing.Point(8, 598)
        Me.txttranportname.Name = "txttranportname"
        Me.txttranportname.Size = New System.Drawing.Size(126, 22)
        Me.txttranportname.TabIndex = 50
        '
        'lbl21txtvehicalno
        '
        Me.lbl21txtvehicalno.AutoSize = True
        Me.lbl21txtvehicalno.Location = New System.Drawing.Point(142, 584)
        Me.lbl21txtvehicalno.Name = "lbl21txtvehicalno"
        Me.lbl21txtvehicalno.Text = "Vehicle No"
        '
        'txtvehicalno
        '
        Me.txtvehicalno.Location = New System.Drawing.Point(142, 598)
        Me.txtvehicalno.Name = "txtvehicalno"
        Me.txtvehicalno.Size = New System.Drawing.Size(126, 22)
        Me.txtvehicalno.TabIndex = 51
        '
        'lbl21cmbinvformat
        '
        Me.lbl21cmbinvformat.AutoSize = True
        Me.lbl21cmbinvformat.Location = New System.Drawing.Point(724, 4)
        Me.lbl21cmbinvformat.Name = "lbl21cmbinvformat"
        Me.lbl21cmbinvformat.Text = "Print Format"
        '
        'cmbinvformat
        '
        Me.cmbinvformat.Location = New System.Drawing.Point(724, 18)
        Me.cmbinvformat.Name = "cmbinvformat"
        Me.cmbinvformat.Size = New System.Drawing.Size(150, 22)
        Me.cmbinvformat.TabIndex = 7
        '
        'lbl21cmbinvmode
        '
        Me.lbl21cmbinvmode.AutoSize = True
        Me.lbl21cmbinvmode.Location = New System.Drawing.Point(606, 4)
        Me.lbl21cmbinvmode.Name = "lbl21cmbinvmode"
        Me.lbl21cmbinvmode.Text = "Bill Mode"
        '
        'cmbinvmode
        '
        Me.cmbinvmode.Location = New System.Drawing.Point(606, 18)
        Me.cmbinvmode.Name = "cmbinvmode"
        Me.cmbinvmode.Size = New System.Drawing.Size(110, 22)
        Me.cmbinvmode.TabIndex = 6
        '
        'lbl21cmbrefby
        '
        Me.lbl21cmbrefby.AutoSize = True
        Me.lbl21cmbrefby.Location = New System.Drawing.Point(882, 4)
        Me.lbl21cmbrefby.Name = "lbl21cmbrefby"
        Me.lbl21cmbrefby.Text = "Ref. By"
        '
        'cmbrefby
        '
        Me.cmbrefby.Location = New System.Drawing.Point(882, 18)
        Me.cmbrefby.Name = "cmbrefby"
        Me.cmbrefby.Size = New System.Drawing.Size(170, 22)
        Me.cmbrefby.TabIndex = 8
        '
        'lbl21ComboBox1
        '
        Me.lbl21ComboBox1.AutoSize = True
        Me.lbl21ComboBox1.Location = New System.Drawing.Point(264, 540)
        Me.lbl21ComboBox1.Name = "lbl21ComboBox1"
        Me.lbl21ComboBox1.Text = "Other Rec. Type"
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(264, 554)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(140, 22)
        Me.ComboBox1.TabIndex = 46
        '
        'lbl21DateTimePicker1
        '
        Me.lbl21DateTimePicker1.AutoSize = True
        Me.lbl21DateTimePicker1.Location = New System.Drawing.Point(1060, 4)
        Me.lbl21DateTimePicker1.Name = "lbl21DateTimePicker1"
        Me.lbl21DateTimePicker1.Text = "Discount Plan Date"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(1060, 18)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(150, 22)
        Me.DateTimePicker1.TabIndex = 9
        '
        'lbl21DATETIMEPIKERreg
        '
        Me.lbl21DATETIMEPIKERreg.AutoSize = True
        Me.lbl21DATETIMEPIKERreg.Location = New System.Drawing.Point(350, 4)
        Me.lbl21DATETIMEPIKERreg.Name = "lbl21DATETIMEPIKERreg"
        Me.lbl21DATETIMEPIKERreg.Text = "Date"
        '
        'DATETIMEPIKERreg
        '
        Me.DATETIMEPIKERreg.Location = New System.Drawing.Point(350, 18)
        Me.DATETIMEPIKERreg.Name = "DATETIMEPIKERreg"
        Me.DATETIMEPIKERreg.Size = New System.Drawing.Size(150, 22)
        Me.DATETIMEPIKERreg.TabIndex = 4
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(28, 4)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox1.TabIndex = 60
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        Me.CheckBox1.Visible = False
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(1126, 62)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(70, 22)
        Me.CheckBox3.TabIndex = 16
        Me.CheckBox3.Text = "Notes"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(8, 642)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(110, 22)
        Me.CheckBox4.TabIndex = 60
        Me.CheckBox4.Text = "Details"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.Location = New System.Drawing.Point(126, 642)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(140, 22)
        Me.CheckBox6.TabIndex = 61
        Me.CheckBox6.Text = "Payment Details"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(48, 4)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(16, 16)
        Me.RadioButton1.TabIndex = 64
        Me.RadioButton1.Text = "RadioButton1"
        Me.RadioButton1.UseVisualStyleBackColor = True
        Me.RadioButton1.Visible = False
        '
        'btndel
        '
        Me.btndel.Location = New System.Drawing.Point(510, 642)
        Me.btndel.Name = "btndel"
        Me.btndel.Size = New System.Drawing.Size(110, 26)
        Me.btndel.TabIndex = 64
        Me.btndel.Text = "Delete"
        Me.btndel.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(274, 642)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(110, 26)
        Me.Button1.TabIndex = 62
        Me.Button1.Text = "Save"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(392, 642)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(110, 26)
        Me.Button2.TabIndex = 63
        Me.Button2.Text = "Update"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(68, 4)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(16, 16)
        Me.RichTextBox1.TabIndex = 68
        Me.RichTextBox1.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(88, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(16, 16)
        Me.GroupBox1.TabIndex = 69
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Details"
        Me.GroupBox1.Visible = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(108, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(16, 16)
        Me.GroupBox3.TabIndex = 70
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Payment Details"
        Me.GroupBox3.Visible = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Location = New System.Drawing.Point(128, 4)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(16, 16)
        Me.GroupBox5.TabIndex = 71
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "GroupBox5"
        Me.GroupBox5.Visible = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Location = New System.Drawing.Point(148, 4)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(16, 16)
        Me.GroupBox6.TabIndex = 72
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Payment Details"
        Me.GroupBox6.Visible = False
        '
        'GroupBox8
        '
        Me.GroupBox8.Location = New System.Drawing.Point(168, 4)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(16, 16)
        Me.GroupBox8.TabIndex = 73
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "GroupBox8"
        Me.GroupBox8.Visible = False
        '
        'DataGridView1ALLNOBATCH
        '
        Me.DataGridView1ALLNOBATCH.AllowUserToAddRows = False
        Me.DataGridView1ALLNOBATCH.ColumnCount = 12
        Me.DataGridView1ALLNOBATCH.Columns(1).HeaderText = "Batch"
        Me.DataGridView1ALLNOBATCH.Columns(2).HeaderText = "MRP"
        Me.DataGridView1ALLNOBATCH.Columns(3).HeaderText = "Sale Rate"
        Me.DataGridView1ALLNOBATCH.Columns(4).HeaderText = "Pur. Rate"
        Me.DataGridView1ALLNOBATCH.Columns(5).HeaderText = "Scheme"
        Me.DataGridView1ALLNOBATCH.Columns(6).HeaderText = "Dis. %"
        Me.DataGridView1ALLNOBATCH.Columns(7).HeaderText = "Expiry"
        Me.DataGridView1ALLNOBATCH.Columns(8).HeaderText = "GST %"
        Me.DataGridView1ALLNOBATCH.Columns(9).HeaderText = "Stock"
        Me.DataGridView1ALLNOBATCH.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1ALLNOBATCH.Location = New System.Drawing.Point(8, 140)
        Me.DataGridView1ALLNOBATCH.Name = "DataGridView1ALLNOBATCH"
        Me.DataGridView1ALLNOBATCH.Size = New System.Drawing.Size(880, 120)
        Me.DataGridView1ALLNOBATCH.TabIndex = 31
        '
        'DataGridView1itemsale
        '
        Me.DataGridView1itemsale.AllowUserToAddRows = False
        Me.DataGridView1itemsale.ColumnCount = 30
        Me.DataGridView1itemsale.Columns(0).HeaderText = "Product"
        Me.DataGridView1itemsale.Columns(1).HeaderText = "Batch"
        Me.DataGridView1itemsale.Columns(2).HeaderText = "MRP"
        Me.DataGridView1itemsale.Columns(3).HeaderText = "Rate"
        Me.DataGridView1itemsale.Columns(4).HeaderText = "Qty"
        Me.DataGridView1itemsale.Columns(5).HeaderText = "Free"
        Me.DataGridView1itemsale.Columns(6).HeaderText = "Dis. %"
        Me.DataGridView1itemsale.Columns(7).HeaderText = "Dis. Amt"
        Me.DataGridView1itemsale.Columns(8).HeaderText = "GST %"
        Me.DataGridView1itemsale.Columns(9).HeaderText = "Amount"
        Me.DataGridView1itemsale.Columns(10).HeaderText = "Expiry"
        Me.DataGridView1itemsale.Columns(11).HeaderText = "Total Qty"
        Me.DataGridView1itemsale.Columns(12).HeaderText = "Total Dis."
        Me.DataGridView1itemsale.Columns(13).HeaderText = "Taxable"
        Me.DataGridView1itemsale.Columns(14).HeaderText = "GST Amt"
        Me.DataGridView1itemsale.Columns(15).HeaderText = "Net Rate"
        Me.DataGridView1itemsale.Columns(16).HeaderText = "Net Amt"
        Me.DataGridView1itemsale.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1itemsale.Location = New System.Drawing.Point(8, 266)
        Me.DataGridView1itemsale.Name = "DataGridView1itemsale"
        Me.DataGridView1itemsale.Size = New System.Drawing.Size(1334, 222)
        Me.DataGridView1itemsale.TabIndex = 32
        '
        'DataGridView1previes
        '
        Me.DataGridView1previes.AllowUserToAddRows = False
        Me.DataGridView1previes.ColumnCount = 3
        Me.DataGridView1previes.Columns(0).HeaderText = "Purchased From"
        Me.DataGridView1previes.Columns(1).HeaderText = "Series"
        Me.DataGridView1previes.Columns(2).HeaderText = "Date"
        Me.DataGridView1previes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1previes.Location = New System.Drawing.Point(896, 140)
        Me.DataGridView1previes.Name = "DataGridView1previes"
        Me.DataGridView1previes.Size = New System.Drawing.Size(446, 120)
        Me.DataGridView1previes.TabIndex = 65
        '
        'saleentrywhopos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1350, 700)
        Me.Controls.Add(Me.DataGridView1previes)
        Me.Controls.Add(Me.DataGridView1itemsale)
        Me.Controls.Add(Me.DataGridView1ALLNOBATCH)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btndel)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.CheckBox6)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.DATETIMEPIKERreg)
        Me.Controls.Add(Me.lbl21DATETIMEPIKERreg)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.lbl21DateTimePicker1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.lbl21ComboBox1)
        Me.Controls.Add(Me.cmbrefby)
        Me.Controls.Add(Me.lbl21cmbrefby)
        Me.Controls.Add(Me.cmbinvmode)
        Me.Controls.Add(Me.lbl21cmbinvmode)
        Me.Controls.Add(Me.cmbinvformat)
        Me.Controls.Add(Me.lbl21cmbinvformat)
        Me.Controls.Add(Me.txtvehicalno)
        Me.Controls.Add(Me.lbl21txtvehicalno)
        Me.Controls.Add(Me.txttranportname)
        Me.Controls.Add(Me.lbl21txttranportname)
        Me.Controls.Add(Me.txttotalqty)
        Me.Controls.Add(Me.lbl21txttotalqty)
        Me.Controls.Add(Me.txttime)
        Me.Controls.Add(Me.lbl21txttime)
        Me.Controls.Add(Me.txttermofdelivery)
        Me.Controls.Add(Me.lbl21txttermofdelivery)
        Me.Controls.Add(Me.txttax)
        Me.Controls.Add(Me.lbl21txttax)
        Me.Controls.Add(Me.txtseries)
        Me.Controls.Add(Me.lbl21txtseries)
        Me.Controls.Add(Me.txtsalerate)
        Me.Controls.Add(Me.lbl21txtsalerate)
        Me.Controls.Add(Me.txtrounded)
        Me.Controls.Add(Me.lbl21txtrounded)
        Me.Controls.Add(Me.txtroadpermitno)
        Me.Controls.Add(Me.lbl21txtroadpermitno)
        Me.Controls.Add(Me.txtreceiveamt)
        Me.Controls.Add(Me.lbl21txtreceiveamt)
        Me.Controls.Add(Me.txtrecbalance)
        Me.Controls.Add(Me.lbl21txtrecbalance)
        Me.Controls.Add(Me.txtqty)
        Me.Controls.Add(Me.lbl21txtqty)
        Me.Controls.Add(Me.txtproductname)
        Me.Controls.Add(Me.lbl21txtproductname)
        Me.Controls.Add(Me.txtpartybalance)
        Me.Controls.Add(Me.lbl21txtpartybalance)
        Me.Controls.Add(Me.txtotherrec)
        Me.Controls.Add(Me.lbl21txtotherrec)
        Me.Controls.Add(Me.txtorderno)
        Me.Controls.Add(Me.lbl21txtorderno)
        Me.Controls.Add(Me.txtnotes)
        Me.Controls.Add(Me.lbl21txtnotes)
        Me.Controls.Add(Me.txtnetamt)
        Me.Controls.Add(Me.lbl21txtnetamt)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.lbl21txtname)
        Me.Controls.Add(Me.txtmrpvalue)
        Me.Controls.Add(Me.lbl21txtmrpvalue)
        Me.Controls.Add(Me.txtmrp)
        Me.Controls.Add(Me.lbl21txtmrp)
        Me.Controls.Add(Me.txtmobno)
        Me.Controls.Add(Me.lbl21txtmobno)
        Me.Controls.Add(Me.txtitemnotes2)
        Me.Controls.Add(Me.lbl21txtitemnotes2)
        Me.Controls.Add(Me.txtitemnotes1)
        Me.Controls.Add(Me.lbl21txtitemnotes1)
        Me.Controls.Add(Me.txtinvno)
        Me.Controls.Add(Me.lbl21txtinvno)
        Me.Controls.Add(Me.txtgstper)
        Me.Controls.Add(Me.lbl21txtgstper)
        Me.Controls.Add(Me.txtfrieghtamt)
        Me.Controls.Add(Me.lbl21txtfrieghtamt)
        Me.Controls.Add(Me.txtfree)
        Me.Controls.Add(Me.lbl21txtfree)
        Me.Controls.Add(Me.txtewaybillno)
        Me.Controls.Add(Me.lbl21txtewaybillno)
        Me.Controls.Add(Me.txtentryno)
        Me.Controls.Add(Me.lbl21txtentryno)
        Me.Controls.Add(Me.txtdisper)
        Me.Controls.Add(Me.lbl21txtdisper)
        Me.Controls.Add(Me.txtdispatchthrough)
        Me.Controls.Add(Me.lbl21txtdispatchthrough)
        Me.Controls.Add(Me.txtdispatchdocno)
        Me.Controls.Add(Me.lbl21txtdispatchdocno)
        Me.Controls.Add(Me.txtdisamt)
        Me.Controls.Add(Me.lbl21txtdisamt)
        Me.Controls.Add(Me.txtdis)
        Me.Controls.Add(Me.lbl21txtdis)
        Me.Controls.Add(Me.txtdestination)
        Me.Controls.Add(Me.lbl21txtdestination)
        Me.Controls.Add(Me.txtchallanno)
        Me.Controls.Add(Me.lbl21txtchallanno)
        Me.Controls.Add(Me.txtcashdisper)
        Me.Controls.Add(Me.lbl21txtcashdisper)
        Me.Controls.Add(Me.txtcashdisamt)
        Me.Controls.Add(Me.lbl21txtcashdisamt)
        Me.Controls.Add(Me.txtboxpack)
        Me.Controls.Add(Me.lbl21txtboxpack)
        Me.Controls.Add(Me.txtboxenter)
        Me.Controls.Add(Me.lbl21txtboxenter)
        Me.Controls.Add(Me.txtbatchstock)
        Me.Controls.Add(Me.lbl21txtbatchstock)
        Me.Controls.Add(Me.txtbatchno)
        Me.Controls.Add(Me.lbl21txtbatchno)
        Me.Controls.Add(Me.txtascmaxno)
        Me.Controls.Add(Me.lbl21txtascmaxno)
        Me.Controls.Add(Me.txtamt)
        Me.Controls.Add(Me.lbl21txtamt)
        Me.Controls.Add(Me.txtadj)
        Me.Controls.Add(Me.lbl21txtadj)
        Me.Controls.Add(Me.txtaddress2)
        Me.Controls.Add(Me.lbl21txtaddress2)
        Me.Controls.Add(Me.txtaddress1)
        Me.Controls.Add(Me.lbl21txtaddress1)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.Label67)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Name = "saleentrywhopos"
        Me.Text = "Sale Entry"
        CType(Me.DataGridView1ALLNOBATCH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1itemsale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1previes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl21txtaddress1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtaddress2 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtadj As System.Windows.Forms.Label
    Friend WithEvents lbl21txtamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtascmaxno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtbatchno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtbatchstock As System.Windows.Forms.Label
    Friend WithEvents lbl21txtboxenter As System.Windows.Forms.Label
    Friend WithEvents lbl21txtboxpack As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcashdisamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcashdisper As System.Windows.Forms.Label
    Friend WithEvents lbl21txtchallanno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdestination As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdis As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdisamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdispatchdocno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdispatchthrough As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdisper As System.Windows.Forms.Label
    Friend WithEvents lbl21txtentryno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtewaybillno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtfree As System.Windows.Forms.Label
    Friend WithEvents lbl21txtfrieghtamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtgstper As System.Windows.Forms.Label
    Friend WithEvents lbl21txtinvno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtitemnotes1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtitemnotes2 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmobno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmrp As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmrpvalue As System.Windows.Forms.Label
    Friend WithEvents lbl21txtname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtnetamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtnotes As System.Windows.Forms.Label
    Friend WithEvents lbl21txtorderno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtotherrec As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpartybalance As System.Windows.Forms.Label
    Friend WithEvents lbl21txtproductname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtqty As System.Windows.Forms.Label
    Friend WithEvents lbl21txtrecbalance As System.Windows.Forms.Label
    Friend WithEvents lbl21txtreceiveamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtroadpermitno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtrounded As System.Windows.Forms.Label
    Friend WithEvents lbl21txtsalerate As System.Windows.Forms.Label
    Friend WithEvents lbl21txtseries As System.Windows.Forms.Label
    Friend WithEvents lbl21txttax As System.Windows.Forms.Label
    Friend WithEvents lbl21txttermofdelivery As System.Windows.Forms.Label
    Friend WithEvents lbl21txttime As System.Windows.Forms.Label
    Friend WithEvents lbl21txttotalqty As System.Windows.Forms.Label
    Friend WithEvents lbl21txttranportname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtvehicalno As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbinvformat As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbinvmode As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrefby As System.Windows.Forms.Label
    Friend WithEvents lbl21DATETIMEPIKERreg As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker1 As System.Windows.Forms.Label
    Friend WithEvents lbl21ComboBox1 As System.Windows.Forms.Label

    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents btndel As System.Windows.Forms.Button
End Class
