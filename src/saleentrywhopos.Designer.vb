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
        Me.txtaddress2 = New System.Windows.Forms.TextBox()
        Me.txtadj = New System.Windows.Forms.TextBox()
        Me.txtamt = New System.Windows.Forms.TextBox()
        Me.txtascmaxno = New System.Windows.Forms.TextBox()
        Me.txtbatchno = New System.Windows.Forms.TextBox()
        Me.txtbatchstock = New System.Windows.Forms.TextBox()
        Me.txtboxenter = New System.Windows.Forms.TextBox()
        Me.txtboxpack = New System.Windows.Forms.TextBox()
        Me.txtcashdisamt = New System.Windows.Forms.TextBox()
        Me.txtcashdisper = New System.Windows.Forms.TextBox()
        Me.txtchallanno = New System.Windows.Forms.TextBox()
        Me.txtdestination = New System.Windows.Forms.TextBox()
        Me.txtdis = New System.Windows.Forms.TextBox()
        Me.txtdisamt = New System.Windows.Forms.TextBox()
        Me.txtdispatchdocno = New System.Windows.Forms.TextBox()
        Me.txtdispatchthrough = New System.Windows.Forms.TextBox()
        Me.txtdisper = New System.Windows.Forms.TextBox()
        Me.txtentryno = New System.Windows.Forms.TextBox()
        Me.txtewaybillno = New System.Windows.Forms.TextBox()
        Me.txtfree = New System.Windows.Forms.TextBox()
        Me.txtfrieghtamt = New System.Windows.Forms.TextBox()
        Me.txtgstper = New System.Windows.Forms.TextBox()
        Me.txtinvno = New System.Windows.Forms.TextBox()
        Me.txtitemnotes1 = New System.Windows.Forms.TextBox()
        Me.txtitemnotes2 = New System.Windows.Forms.TextBox()
        Me.txtmobno = New System.Windows.Forms.TextBox()
        Me.txtmrp = New System.Windows.Forms.TextBox()
        Me.txtmrpvalue = New System.Windows.Forms.TextBox()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.txtnetamt = New System.Windows.Forms.TextBox()
        Me.txtnotes = New System.Windows.Forms.TextBox()
        Me.txtorderno = New System.Windows.Forms.TextBox()
        Me.txtotherrec = New System.Windows.Forms.TextBox()
        Me.txtpartybalance = New System.Windows.Forms.TextBox()
        Me.txtproductname = New System.Windows.Forms.TextBox()
        Me.txtqty = New System.Windows.Forms.TextBox()
        Me.txtrecbalance = New System.Windows.Forms.TextBox()
        Me.txtreceiveamt = New System.Windows.Forms.TextBox()
        Me.txtroadpermitno = New System.Windows.Forms.TextBox()
        Me.txtrounded = New System.Windows.Forms.TextBox()
        Me.txtsalerate = New System.Windows.Forms.TextBox()
        Me.txtseries = New System.Windows.Forms.TextBox()
        Me.txttax = New System.Windows.Forms.TextBox()
        Me.txttermofdelivery = New System.Windows.Forms.TextBox()
        Me.txttime = New System.Windows.Forms.TextBox()
        Me.txttotalqty = New System.Windows.Forms.TextBox()
        Me.txttranportname = New System.Windows.Forms.TextBox()
        Me.txtvehicalno = New System.Windows.Forms.TextBox()
        Me.cmbinvformat = New System.Windows.Forms.ComboBox()
        Me.cmbinvmode = New System.Windows.Forms.ComboBox()
        Me.cmbrefby = New System.Windows.Forms.ComboBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DATETIMEPIKERreg = New System.Windows.Forms.DateTimePicker()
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
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(155, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Label1"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(177, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(155, 24)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Label3"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(342, 12)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(155, 24)
        Me.Label17.TabIndex = 2
        Me.Label17.Text = "Label17"
        '
        'Label67
        '
        Me.Label67.Location = New System.Drawing.Point(507, 12)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(155, 24)
        Me.Label67.TabIndex = 3
        Me.Label67.Text = "Label67"
        '
        'Label68
        '
        Me.Label68.Location = New System.Drawing.Point(672, 12)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(155, 24)
        Me.Label68.TabIndex = 4
        Me.Label68.Text = "Label68"
        '
        'txtaddress1
        '
        Me.txtaddress1.Location = New System.Drawing.Point(837, 12)
        Me.txtaddress1.Name = "txtaddress1"
        Me.txtaddress1.Size = New System.Drawing.Size(155, 24)
        Me.txtaddress1.TabIndex = 5
        '
        'txtaddress2
        '
        Me.txtaddress2.Location = New System.Drawing.Point(12, 42)
        Me.txtaddress2.Name = "txtaddress2"
        Me.txtaddress2.Size = New System.Drawing.Size(155, 24)
        Me.txtaddress2.TabIndex = 6
        '
        'txtadj
        '
        Me.txtadj.Location = New System.Drawing.Point(177, 42)
        Me.txtadj.Name = "txtadj"
        Me.txtadj.Size = New System.Drawing.Size(155, 24)
        Me.txtadj.TabIndex = 7
        '
        'txtamt
        '
        Me.txtamt.Location = New System.Drawing.Point(342, 42)
        Me.txtamt.Name = "txtamt"
        Me.txtamt.Size = New System.Drawing.Size(155, 24)
        Me.txtamt.TabIndex = 8
        '
        'txtascmaxno
        '
        Me.txtascmaxno.Location = New System.Drawing.Point(507, 42)
        Me.txtascmaxno.Name = "txtascmaxno"
        Me.txtascmaxno.Size = New System.Drawing.Size(155, 24)
        Me.txtascmaxno.TabIndex = 9
        '
        'txtbatchno
        '
        Me.txtbatchno.Location = New System.Drawing.Point(672, 42)
        Me.txtbatchno.Name = "txtbatchno"
        Me.txtbatchno.Size = New System.Drawing.Size(155, 24)
        Me.txtbatchno.TabIndex = 10
        '
        'txtbatchstock
        '
        Me.txtbatchstock.Location = New System.Drawing.Point(837, 42)
        Me.txtbatchstock.Name = "txtbatchstock"
        Me.txtbatchstock.Size = New System.Drawing.Size(155, 24)
        Me.txtbatchstock.TabIndex = 11
        '
        'txtboxenter
        '
        Me.txtboxenter.Location = New System.Drawing.Point(12, 72)
        Me.txtboxenter.Name = "txtboxenter"
        Me.txtboxenter.Size = New System.Drawing.Size(155, 24)
        Me.txtboxenter.TabIndex = 12
        '
        'txtboxpack
        '
        Me.txtboxpack.Location = New System.Drawing.Point(177, 72)
        Me.txtboxpack.Name = "txtboxpack"
        Me.txtboxpack.Size = New System.Drawing.Size(155, 24)
        Me.txtboxpack.TabIndex = 13
        '
        'txtcashdisamt
        '
        Me.txtcashdisamt.Location = New System.Drawing.Point(342, 72)
        Me.txtcashdisamt.Name = "txtcashdisamt"
        Me.txtcashdisamt.Size = New System.Drawing.Size(155, 24)
        Me.txtcashdisamt.TabIndex = 14
        '
        'txtcashdisper
        '
        Me.txtcashdisper.Location = New System.Drawing.Point(507, 72)
        Me.txtcashdisper.Name = "txtcashdisper"
        Me.txtcashdisper.Size = New System.Drawing.Size(155, 24)
        Me.txtcashdisper.TabIndex = 15
        '
        'txtchallanno
        '
        Me.txtchallanno.Location = New System.Drawing.Point(672, 72)
        Me.txtchallanno.Name = "txtchallanno"
        Me.txtchallanno.Size = New System.Drawing.Size(155, 24)
        Me.txtchallanno.TabIndex = 16
        '
        'txtdestination
        '
        Me.txtdestination.Location = New System.Drawing.Point(837, 72)
        Me.txtdestination.Name = "txtdestination"
        Me.txtdestination.Size = New System.Drawing.Size(155, 24)
        Me.txtdestination.TabIndex = 17
        '
        'txtdis
        '
        Me.txtdis.Location = New System.Drawing.Point(12, 102)
        Me.txtdis.Name = "txtdis"
        Me.txtdis.Size = New System.Drawing.Size(155, 24)
        Me.txtdis.TabIndex = 18
        '
        'txtdisamt
        '
        Me.txtdisamt.Location = New System.Drawing.Point(177, 102)
        Me.txtdisamt.Name = "txtdisamt"
        Me.txtdisamt.Size = New System.Drawing.Size(155, 24)
        Me.txtdisamt.TabIndex = 19
        '
        'txtdispatchdocno
        '
        Me.txtdispatchdocno.Location = New System.Drawing.Point(342, 102)
        Me.txtdispatchdocno.Name = "txtdispatchdocno"
        Me.txtdispatchdocno.Size = New System.Drawing.Size(155, 24)
        Me.txtdispatchdocno.TabIndex = 20
        '
        'txtdispatchthrough
        '
        Me.txtdispatchthrough.Location = New System.Drawing.Point(507, 102)
        Me.txtdispatchthrough.Name = "txtdispatchthrough"
        Me.txtdispatchthrough.Size = New System.Drawing.Size(155, 24)
        Me.txtdispatchthrough.TabIndex = 21
        '
        'txtdisper
        '
        Me.txtdisper.Location = New System.Drawing.Point(672, 102)
        Me.txtdisper.Name = "txtdisper"
        Me.txtdisper.Size = New System.Drawing.Size(155, 24)
        Me.txtdisper.TabIndex = 22
        '
        'txtentryno
        '
        Me.txtentryno.Location = New System.Drawing.Point(837, 102)
        Me.txtentryno.Name = "txtentryno"
        Me.txtentryno.Size = New System.Drawing.Size(155, 24)
        Me.txtentryno.TabIndex = 23
        '
        'txtewaybillno
        '
        Me.txtewaybillno.Location = New System.Drawing.Point(12, 132)
        Me.txtewaybillno.Name = "txtewaybillno"
        Me.txtewaybillno.Size = New System.Drawing.Size(155, 24)
        Me.txtewaybillno.TabIndex = 24
        '
        'txtfree
        '
        Me.txtfree.Location = New System.Drawing.Point(177, 132)
        Me.txtfree.Name = "txtfree"
        Me.txtfree.Size = New System.Drawing.Size(155, 24)
        Me.txtfree.TabIndex = 25
        '
        'txtfrieghtamt
        '
        Me.txtfrieghtamt.Location = New System.Drawing.Point(342, 132)
        Me.txtfrieghtamt.Name = "txtfrieghtamt"
        Me.txtfrieghtamt.Size = New System.Drawing.Size(155, 24)
        Me.txtfrieghtamt.TabIndex = 26
        '
        'txtgstper
        '
        Me.txtgstper.Location = New System.Drawing.Point(507, 132)
        Me.txtgstper.Name = "txtgstper"
        Me.txtgstper.Size = New System.Drawing.Size(155, 24)
        Me.txtgstper.TabIndex = 27
        '
        'txtinvno
        '
        Me.txtinvno.Location = New System.Drawing.Point(672, 132)
        Me.txtinvno.Name = "txtinvno"
        Me.txtinvno.Size = New System.Drawing.Size(155, 24)
        Me.txtinvno.TabIndex = 28
        '
        'txtitemnotes1
        '
        Me.txtitemnotes1.Location = New System.Drawing.Point(837, 132)
        Me.txtitemnotes1.Name = "txtitemnotes1"
        Me.txtitemnotes1.Size = New System.Drawing.Size(155, 24)
        Me.txtitemnotes1.TabIndex = 29
        '
        'txtitemnotes2
        '
        Me.txtitemnotes2.Location = New System.Drawing.Point(12, 162)
        Me.txtitemnotes2.Name = "txtitemnotes2"
        Me.txtitemnotes2.Size = New System.Drawing.Size(155, 24)
        Me.txtitemnotes2.TabIndex = 30
        '
        'txtmobno
        '
        Me.txtmobno.Location = New System.Drawing.Point(177, 162)
        Me.txtmobno.Name = "txtmobno"
        Me.txtmobno.Size = New System.Drawing.Size(155, 24)
        Me.txtmobno.TabIndex = 31
        '
        'txtmrp
        '
        Me.txtmrp.Location = New System.Drawing.Point(342, 162)
        Me.txtmrp.Name = "txtmrp"
        Me.txtmrp.Size = New System.Drawing.Size(155, 24)
        Me.txtmrp.TabIndex = 32
        '
        'txtmrpvalue
        '
        Me.txtmrpvalue.Location = New System.Drawing.Point(507, 162)
        Me.txtmrpvalue.Name = "txtmrpvalue"
        Me.txtmrpvalue.Size = New System.Drawing.Size(155, 24)
        Me.txtmrpvalue.TabIndex = 33
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(672, 162)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(155, 24)
        Me.txtname.TabIndex = 34
        '
        'txtnetamt
        '
        Me.txtnetamt.Location = New System.Drawing.Point(837, 162)
        Me.txtnetamt.Name = "txtnetamt"
        Me.txtnetamt.Size = New System.Drawing.Size(155, 24)
        Me.txtnetamt.TabIndex = 35
        '
        'txtnotes
        '
        Me.txtnotes.Location = New System.Drawing.Point(12, 192)
        Me.txtnotes.Name = "txtnotes"
        Me.txtnotes.Size = New System.Drawing.Size(155, 24)
        Me.txtnotes.TabIndex = 36
        '
        'txtorderno
        '
        Me.txtorderno.Location = New System.Drawing.Point(177, 192)
        Me.txtorderno.Name = "txtorderno"
        Me.txtorderno.Size = New System.Drawing.Size(155, 24)
        Me.txtorderno.TabIndex = 37
        '
        'txtotherrec
        '
        Me.txtotherrec.Location = New System.Drawing.Point(342, 192)
        Me.txtotherrec.Name = "txtotherrec"
        Me.txtotherrec.Size = New System.Drawing.Size(155, 24)
        Me.txtotherrec.TabIndex = 38
        '
        'txtpartybalance
        '
        Me.txtpartybalance.Location = New System.Drawing.Point(507, 192)
        Me.txtpartybalance.Name = "txtpartybalance"
        Me.txtpartybalance.Size = New System.Drawing.Size(155, 24)
        Me.txtpartybalance.TabIndex = 39
        '
        'txtproductname
        '
        Me.txtproductname.Location = New System.Drawing.Point(672, 192)
        Me.txtproductname.Name = "txtproductname"
        Me.txtproductname.Size = New System.Drawing.Size(155, 24)
        Me.txtproductname.TabIndex = 40
        '
        'txtqty
        '
        Me.txtqty.Location = New System.Drawing.Point(837, 192)
        Me.txtqty.Name = "txtqty"
        Me.txtqty.Size = New System.Drawing.Size(155, 24)
        Me.txtqty.TabIndex = 41
        '
        'txtrecbalance
        '
        Me.txtrecbalance.Location = New System.Drawing.Point(12, 222)
        Me.txtrecbalance.Name = "txtrecbalance"
        Me.txtrecbalance.Size = New System.Drawing.Size(155, 24)
        Me.txtrecbalance.TabIndex = 42
        '
        'txtreceiveamt
        '
        Me.txtreceiveamt.Location = New System.Drawing.Point(177, 222)
        Me.txtreceiveamt.Name = "txtreceiveamt"
        Me.txtreceiveamt.Size = New System.Drawing.Size(155, 24)
        Me.txtreceiveamt.TabIndex = 43
        '
        'txtroadpermitno
        '
        Me.txtroadpermitno.Location = New System.Drawing.Point(342, 222)
        Me.txtroadpermitno.Name = "txtroadpermitno"
        Me.txtroadpermitno.Size = New System.Drawing.Size(155, 24)
        Me.txtroadpermitno.TabIndex = 44
        '
        'txtrounded
        '
        Me.txtrounded.Location = New System.Drawing.Point(507, 222)
        Me.txtrounded.Name = "txtrounded"
        Me.txtrounded.Size = New System.Drawing.Size(155, 24)
        Me.txtrounded.TabIndex = 45
        '
        'txtsalerate
        '
        Me.txtsalerate.Location = New System.Drawing.Point(672, 222)
        Me.txtsalerate.Name = "txtsalerate"
        Me.txtsalerate.Size = New System.Drawing.Size(155, 24)
        Me.txtsalerate.TabIndex = 46
        '
        'txtseries
        '
        Me.txtseries.Location = New System.Drawing.Point(837, 222)
        Me.txtseries.Name = "txtseries"
        Me.txtseries.Size = New System.Drawing.Size(155, 24)
        Me.txtseries.TabIndex = 47
        '
        'txttax
        '
        Me.txttax.Location = New System.Drawing.Point(12, 252)
        Me.txttax.Name = "txttax"
        Me.txttax.Size = New System.Drawing.Size(155, 24)
        Me.txttax.TabIndex = 48
        '
        'txttermofdelivery
        '
        Me.txttermofdelivery.Location = New System.Drawing.Point(177, 252)
        Me.txttermofdelivery.Name = "txttermofdelivery"
        Me.txttermofdelivery.Size = New System.Drawing.Size(155, 24)
        Me.txttermofdelivery.TabIndex = 49
        '
        'txttime
        '
        Me.txttime.Location = New System.Drawing.Point(342, 252)
        Me.txttime.Name = "txttime"
        Me.txttime.Size = New System.Drawing.Size(155, 24)
        Me.txttime.TabIndex = 50
        '
        'txttotalqty
        '
        Me.txttotalqty.Location = New System.Drawing.Point(507, 252)
        Me.txttotalqty.Name = "txttotalqty"
        Me.txttotalqty.Size = New System.Drawing.Size(155, 24)
        Me.txttotalqty.TabIndex = 51
        '
        'txttranportname
        '
        Me.txttranportname.Location = New System.Drawing.Point(672, 252)
        Me.txttranportname.Name = "txttranportname"
        Me.txttranportname.Size = New System.Drawing.Size(155, 24)
        Me.txttranportname.TabIndex = 52
        '
        'txtvehicalno
        '
        Me.txtvehicalno.Location = New System.Drawing.Point(837, 252)
        Me.txtvehicalno.Name = "txtvehicalno"
        Me.txtvehicalno.Size = New System.Drawing.Size(155, 24)
        Me.txtvehicalno.TabIndex = 53
        '
        'cmbinvformat
        '
        Me.cmbinvformat.Location = New System.Drawing.Point(12, 282)
        Me.cmbinvformat.Name = "cmbinvformat"
        Me.cmbinvformat.Size = New System.Drawing.Size(155, 24)
        Me.cmbinvformat.TabIndex = 54
        '
        'cmbinvmode
        '
        Me.cmbinvmode.Location = New System.Drawing.Point(177, 282)
        Me.cmbinvmode.Name = "cmbinvmode"
        Me.cmbinvmode.Size = New System.Drawing.Size(155, 24)
        Me.cmbinvmode.TabIndex = 55
        '
        'cmbrefby
        '
        Me.cmbrefby.Location = New System.Drawing.Point(342, 282)
        Me.cmbrefby.Name = "cmbrefby"
        Me.cmbrefby.Size = New System.Drawing.Size(155, 24)
        Me.cmbrefby.TabIndex = 56
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(507, 282)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(155, 24)
        Me.ComboBox1.TabIndex = 57
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(672, 282)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(155, 24)
        Me.DateTimePicker1.TabIndex = 58
        '
        'DATETIMEPIKERreg
        '
        Me.DATETIMEPIKERreg.Location = New System.Drawing.Point(837, 282)
        Me.DATETIMEPIKERreg.Name = "DATETIMEPIKERreg"
        Me.DATETIMEPIKERreg.Size = New System.Drawing.Size(155, 24)
        Me.DATETIMEPIKERreg.TabIndex = 59
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(12, 312)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox1.TabIndex = 60
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(177, 312)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox3.TabIndex = 61
        Me.CheckBox3.Text = "CheckBox3"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(342, 312)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox4.TabIndex = 62
        Me.CheckBox4.Text = "CheckBox4"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.Location = New System.Drawing.Point(507, 312)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox6.TabIndex = 63
        Me.CheckBox6.Text = "CheckBox6"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(672, 312)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(155, 24)
        Me.RadioButton1.TabIndex = 64
        Me.RadioButton1.Text = "RadioButton1"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'btndel
        '
        Me.btndel.Location = New System.Drawing.Point(837, 312)
        Me.btndel.Name = "btndel"
        Me.btndel.Size = New System.Drawing.Size(155, 24)
        Me.btndel.TabIndex = 65
        Me.btndel.Text = "Del"
        Me.btndel.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 342)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(155, 24)
        Me.Button1.TabIndex = 66
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(177, 342)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(155, 24)
        Me.Button2.TabIndex = 67
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(342, 342)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(155, 60)
        Me.RichTextBox1.TabIndex = 68
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(507, 342)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox1.TabIndex = 69
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(672, 342)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox3.TabIndex = 70
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "GroupBox3"
        '
        'GroupBox5
        '
        Me.GroupBox5.Location = New System.Drawing.Point(837, 342)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox5.TabIndex = 71
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "GroupBox5"
        '
        'GroupBox6
        '
        Me.GroupBox6.Location = New System.Drawing.Point(12, 408)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox6.TabIndex = 72
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "GroupBox6"
        '
        'GroupBox8
        '
        Me.GroupBox8.Location = New System.Drawing.Point(177, 408)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox8.TabIndex = 73
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "GroupBox8"
        '
        'DataGridView1ALLNOBATCH
        '
        Me.DataGridView1ALLNOBATCH.AllowUserToAddRows = False
        Me.DataGridView1ALLNOBATCH.ColumnCount = 12
        Me.DataGridView1ALLNOBATCH.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1ALLNOBATCH.Location = New System.Drawing.Point(12, 480)
        Me.DataGridView1ALLNOBATCH.Name = "DataGridView1ALLNOBATCH"
        Me.DataGridView1ALLNOBATCH.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView1ALLNOBATCH.TabIndex = 74
        '
        'DataGridView1itemsale
        '
        Me.DataGridView1itemsale.AllowUserToAddRows = False
        Me.DataGridView1itemsale.ColumnCount = 30
        Me.DataGridView1itemsale.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1itemsale.Location = New System.Drawing.Point(12, 672)
        Me.DataGridView1itemsale.Name = "DataGridView1itemsale"
        Me.DataGridView1itemsale.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView1itemsale.TabIndex = 75
        '
        'DataGridView1previes
        '
        Me.DataGridView1previes.AllowUserToAddRows = False
        Me.DataGridView1previes.ColumnCount = 3
        Me.DataGridView1previes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1previes.Location = New System.Drawing.Point(12, 864)
        Me.DataGridView1previes.Name = "DataGridView1previes"
        Me.DataGridView1previes.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView1previes.TabIndex = 76
        '
        'saleentrywhopos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1004, 660)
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
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.cmbrefby)
        Me.Controls.Add(Me.cmbinvmode)
        Me.Controls.Add(Me.cmbinvformat)
        Me.Controls.Add(Me.txtvehicalno)
        Me.Controls.Add(Me.txttranportname)
        Me.Controls.Add(Me.txttotalqty)
        Me.Controls.Add(Me.txttime)
        Me.Controls.Add(Me.txttermofdelivery)
        Me.Controls.Add(Me.txttax)
        Me.Controls.Add(Me.txtseries)
        Me.Controls.Add(Me.txtsalerate)
        Me.Controls.Add(Me.txtrounded)
        Me.Controls.Add(Me.txtroadpermitno)
        Me.Controls.Add(Me.txtreceiveamt)
        Me.Controls.Add(Me.txtrecbalance)
        Me.Controls.Add(Me.txtqty)
        Me.Controls.Add(Me.txtproductname)
        Me.Controls.Add(Me.txtpartybalance)
        Me.Controls.Add(Me.txtotherrec)
        Me.Controls.Add(Me.txtorderno)
        Me.Controls.Add(Me.txtnotes)
        Me.Controls.Add(Me.txtnetamt)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.txtmrpvalue)
        Me.Controls.Add(Me.txtmrp)
        Me.Controls.Add(Me.txtmobno)
        Me.Controls.Add(Me.txtitemnotes2)
        Me.Controls.Add(Me.txtitemnotes1)
        Me.Controls.Add(Me.txtinvno)
        Me.Controls.Add(Me.txtgstper)
        Me.Controls.Add(Me.txtfrieghtamt)
        Me.Controls.Add(Me.txtfree)
        Me.Controls.Add(Me.txtewaybillno)
        Me.Controls.Add(Me.txtentryno)
        Me.Controls.Add(Me.txtdisper)
        Me.Controls.Add(Me.txtdispatchthrough)
        Me.Controls.Add(Me.txtdispatchdocno)
        Me.Controls.Add(Me.txtdisamt)
        Me.Controls.Add(Me.txtdis)
        Me.Controls.Add(Me.txtdestination)
        Me.Controls.Add(Me.txtchallanno)
        Me.Controls.Add(Me.txtcashdisper)
        Me.Controls.Add(Me.txtcashdisamt)
        Me.Controls.Add(Me.txtboxpack)
        Me.Controls.Add(Me.txtboxenter)
        Me.Controls.Add(Me.txtbatchstock)
        Me.Controls.Add(Me.txtbatchno)
        Me.Controls.Add(Me.txtascmaxno)
        Me.Controls.Add(Me.txtamt)
        Me.Controls.Add(Me.txtadj)
        Me.Controls.Add(Me.txtaddress2)
        Me.Controls.Add(Me.txtaddress1)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.Label67)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Name = "saleentrywhopos"
        Me.Text = "saleentrywhopos"
        CType(Me.DataGridView1ALLNOBATCH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1itemsale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1previes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents btndel As System.Windows.Forms.Button
End Class
