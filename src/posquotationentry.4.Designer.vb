Partial Class posquotationentry
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.lblreturnamt = New System.Windows.Forms.Label()
        Me.cmbinvtype = New System.Windows.Forms.TextBox()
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
        Me.txtamount = New System.Windows.Forms.TextBox()
        Me.txtbalanceamt = New System.Windows.Forms.TextBox()
        Me.txtbcode = New System.Windows.Forms.TextBox()
        Me.txtbcodestock = New System.Windows.Forms.TextBox()
        Me.txtbillamt = New System.Windows.Forms.TextBox()
        Me.txtbillfrieght = New System.Windows.Forms.TextBox()
        Me.txtcashdisamt = New System.Windows.Forms.TextBox()
        Me.txtchallanno = New System.Windows.Forms.TextBox()
        Me.txtdisamt = New System.Windows.Forms.TextBox()
        Me.txtdisper = New System.Windows.Forms.TextBox()
        Me.txtfrieght = New System.Windows.Forms.TextBox()
        Me.txthsn = New System.Windows.Forms.TextBox()
        Me.txtmaxno = New System.Windows.Forms.TextBox()
        Me.txtmob1 = New System.Windows.Forms.TextBox()
        Me.txtmrprate = New System.Windows.Forms.TextBox()
        Me.txtnetamt = New System.Windows.Forms.TextBox()
        Me.Txtnoofitemsale = New System.Windows.Forms.TextBox()
        Me.txtnoofreppies = New System.Windows.Forms.TextBox()
        Me.txtonamt = New System.Windows.Forms.TextBox()
        Me.txtpartydetals = New System.Windows.Forms.TextBox()
        Me.txtper = New System.Windows.Forms.TextBox()
        Me.txtpno = New System.Windows.Forms.TextBox()
        Me.txtproductdis = New System.Windows.Forms.TextBox()
        Me.txtqty = New System.Windows.Forms.TextBox()
        Me.txtrate = New System.Windows.Forms.TextBox()
        Me.txtrecamt = New System.Windows.Forms.TextBox()
        Me.txtreceiveamt = New System.Windows.Forms.TextBox()
        Me.txtremarks = New System.Windows.Forms.TextBox()
        Me.txtroadpermitno = New System.Windows.Forms.TextBox()
        Me.txtroundedoffsale = New System.Windows.Forms.TextBox()
        Me.txttaxamt = New System.Windows.Forms.TextBox()
        Me.txttaxamtfooter = New System.Windows.Forms.TextBox()
        Me.txttaxper = New System.Windows.Forms.TextBox()
        Me.txttot2 = New System.Windows.Forms.TextBox()
        Me.txttot5 = New System.Windows.Forms.TextBox()
        Me.txttot10 = New System.Windows.Forms.TextBox()
        Me.txttot20 = New System.Windows.Forms.TextBox()
        Me.txttot50 = New System.Windows.Forms.TextBox()
        Me.txttot100 = New System.Windows.Forms.TextBox()
        Me.txttot500 = New System.Windows.Forms.TextBox()
        Me.txttot1000 = New System.Windows.Forms.TextBox()
        Me.txttot2000 = New System.Windows.Forms.TextBox()
        Me.txttotal1 = New System.Windows.Forms.TextBox()
        Me.txttotalamt = New System.Windows.Forms.TextBox()
        Me.cmbinvformat = New System.Windows.Forms.ComboBox()
        Me.cmbpartyname = New System.Windows.Forms.ComboBox()
        Me.cmbpaydetail = New System.Windows.Forms.ComboBox()
        Me.cmbperson = New System.Windows.Forms.ComboBox()
        Me.cmbproductname = New System.Windows.Forms.ComboBox()
        Me.cmbtaxper = New System.Windows.Forms.ComboBox()
        Me.cmbtransport = New System.Windows.Forms.ComboBox()
        Me.cmbvehıcla = New System.Windows.Forms.ComboBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.txtinvno = New System.Windows.Forms.ComboBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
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
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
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
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(12, 12)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(155, 24)
        Me.Label33.TabIndex = 0
        Me.Label33.Text = "Label33"
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(177, 12)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(155, 24)
        Me.Label64.TabIndex = 1
        Me.Label64.Text = "Label64"
        '
        'lblreturnamt
        '
        Me.lblreturnamt.Location = New System.Drawing.Point(342, 12)
        Me.lblreturnamt.Name = "lblreturnamt"
        Me.lblreturnamt.Size = New System.Drawing.Size(155, 24)
        Me.lblreturnamt.TabIndex = 2
        Me.lblreturnamt.Text = "Returnamt"
        '
        'cmbinvtype
        '
        Me.cmbinvtype.Location = New System.Drawing.Point(507, 12)
        Me.cmbinvtype.Name = "cmbinvtype"
        Me.cmbinvtype.Size = New System.Drawing.Size(155, 24)
        Me.cmbinvtype.TabIndex = 3
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(672, 12)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(155, 24)
        Me.TextBox1.TabIndex = 4
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(837, 12)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(155, 24)
        Me.TextBox3.TabIndex = 5
        '
        'txt1
        '
        Me.txt1.Location = New System.Drawing.Point(12, 42)
        Me.txt1.Name = "txt1"
        Me.txt1.Size = New System.Drawing.Size(155, 24)
        Me.txt1.TabIndex = 6
        '
        'txt2
        '
        Me.txt2.Location = New System.Drawing.Point(177, 42)
        Me.txt2.Name = "txt2"
        Me.txt2.Size = New System.Drawing.Size(155, 24)
        Me.txt2.TabIndex = 7
        '
        'txt5
        '
        Me.txt5.Location = New System.Drawing.Point(342, 42)
        Me.txt5.Name = "txt5"
        Me.txt5.Size = New System.Drawing.Size(155, 24)
        Me.txt5.TabIndex = 8
        '
        'txt10
        '
        Me.txt10.Location = New System.Drawing.Point(507, 42)
        Me.txt10.Name = "txt10"
        Me.txt10.Size = New System.Drawing.Size(155, 24)
        Me.txt10.TabIndex = 9
        '
        'txt20
        '
        Me.txt20.Location = New System.Drawing.Point(672, 42)
        Me.txt20.Name = "txt20"
        Me.txt20.Size = New System.Drawing.Size(155, 24)
        Me.txt20.TabIndex = 10
        '
        'txt50
        '
        Me.txt50.Location = New System.Drawing.Point(837, 42)
        Me.txt50.Name = "txt50"
        Me.txt50.Size = New System.Drawing.Size(155, 24)
        Me.txt50.TabIndex = 11
        '
        'txt100
        '
        Me.txt100.Location = New System.Drawing.Point(12, 72)
        Me.txt100.Name = "txt100"
        Me.txt100.Size = New System.Drawing.Size(155, 24)
        Me.txt100.TabIndex = 12
        '
        'txt500
        '
        Me.txt500.Location = New System.Drawing.Point(177, 72)
        Me.txt500.Name = "txt500"
        Me.txt500.Size = New System.Drawing.Size(155, 24)
        Me.txt500.TabIndex = 13
        '
        'txt1000
        '
        Me.txt1000.Location = New System.Drawing.Point(342, 72)
        Me.txt1000.Name = "txt1000"
        Me.txt1000.Size = New System.Drawing.Size(155, 24)
        Me.txt1000.TabIndex = 14
        '
        'txt2000
        '
        Me.txt2000.Location = New System.Drawing.Point(507, 72)
        Me.txt2000.Name = "txt2000"
        Me.txt2000.Size = New System.Drawing.Size(155, 24)
        Me.txt2000.TabIndex = 15
        '
        'txtaddress1
        '
        Me.txtaddress1.Location = New System.Drawing.Point(672, 72)
        Me.txtaddress1.Name = "txtaddress1"
        Me.txtaddress1.Size = New System.Drawing.Size(155, 24)
        Me.txtaddress1.TabIndex = 16
        '
        'txtamount
        '
        Me.txtamount.Location = New System.Drawing.Point(837, 72)
        Me.txtamount.Name = "txtamount"
        Me.txtamount.Size = New System.Drawing.Size(155, 24)
        Me.txtamount.TabIndex = 17
        '
        'txtbalanceamt
        '
        Me.txtbalanceamt.Location = New System.Drawing.Point(12, 102)
        Me.txtbalanceamt.Name = "txtbalanceamt"
        Me.txtbalanceamt.Size = New System.Drawing.Size(155, 24)
        Me.txtbalanceamt.TabIndex = 18
        '
        'txtbcode
        '
        Me.txtbcode.Location = New System.Drawing.Point(177, 102)
        Me.txtbcode.Name = "txtbcode"
        Me.txtbcode.Size = New System.Drawing.Size(155, 24)
        Me.txtbcode.TabIndex = 19
        '
        'txtbcodestock
        '
        Me.txtbcodestock.Location = New System.Drawing.Point(342, 102)
        Me.txtbcodestock.Name = "txtbcodestock"
        Me.txtbcodestock.Size = New System.Drawing.Size(155, 24)
        Me.txtbcodestock.TabIndex = 20
        '
        'txtbillamt
        '
        Me.txtbillamt.Location = New System.Drawing.Point(507, 102)
        Me.txtbillamt.Name = "txtbillamt"
        Me.txtbillamt.Size = New System.Drawing.Size(155, 24)
        Me.txtbillamt.TabIndex = 21
        '
        'txtbillfrieght
        '
        Me.txtbillfrieght.Location = New System.Drawing.Point(672, 102)
        Me.txtbillfrieght.Name = "txtbillfrieght"
        Me.txtbillfrieght.Size = New System.Drawing.Size(155, 24)
        Me.txtbillfrieght.TabIndex = 22
        '
        'txtcashdisamt
        '
        Me.txtcashdisamt.Location = New System.Drawing.Point(837, 102)
        Me.txtcashdisamt.Name = "txtcashdisamt"
        Me.txtcashdisamt.Size = New System.Drawing.Size(155, 24)
        Me.txtcashdisamt.TabIndex = 23
        '
        'txtchallanno
        '
        Me.txtchallanno.Location = New System.Drawing.Point(12, 132)
        Me.txtchallanno.Name = "txtchallanno"
        Me.txtchallanno.Size = New System.Drawing.Size(155, 24)
        Me.txtchallanno.TabIndex = 24
        '
        'txtdisamt
        '
        Me.txtdisamt.Location = New System.Drawing.Point(177, 132)
        Me.txtdisamt.Name = "txtdisamt"
        Me.txtdisamt.Size = New System.Drawing.Size(155, 24)
        Me.txtdisamt.TabIndex = 25
        '
        'txtdisper
        '
        Me.txtdisper.Location = New System.Drawing.Point(342, 132)
        Me.txtdisper.Name = "txtdisper"
        Me.txtdisper.Size = New System.Drawing.Size(155, 24)
        Me.txtdisper.TabIndex = 26
        '
        'txtfrieght
        '
        Me.txtfrieght.Location = New System.Drawing.Point(507, 132)
        Me.txtfrieght.Name = "txtfrieght"
        Me.txtfrieght.Size = New System.Drawing.Size(155, 24)
        Me.txtfrieght.TabIndex = 27
        '
        'txthsn
        '
        Me.txthsn.Location = New System.Drawing.Point(672, 132)
        Me.txthsn.Name = "txthsn"
        Me.txthsn.Size = New System.Drawing.Size(155, 24)
        Me.txthsn.TabIndex = 28
        '
        'txtmaxno
        '
        Me.txtmaxno.Location = New System.Drawing.Point(837, 132)
        Me.txtmaxno.Name = "txtmaxno"
        Me.txtmaxno.Size = New System.Drawing.Size(155, 24)
        Me.txtmaxno.TabIndex = 29
        '
        'txtmob1
        '
        Me.txtmob1.Location = New System.Drawing.Point(12, 162)
        Me.txtmob1.Name = "txtmob1"
        Me.txtmob1.Size = New System.Drawing.Size(155, 24)
        Me.txtmob1.TabIndex = 30
        '
        'txtmrprate
        '
        Me.txtmrprate.Location = New System.Drawing.Point(177, 162)
        Me.txtmrprate.Name = "txtmrprate"
        Me.txtmrprate.Size = New System.Drawing.Size(155, 24)
        Me.txtmrprate.TabIndex = 31
        '
        'txtnetamt
        '
        Me.txtnetamt.Location = New System.Drawing.Point(342, 162)
        Me.txtnetamt.Name = "txtnetamt"
        Me.txtnetamt.Size = New System.Drawing.Size(155, 24)
        Me.txtnetamt.TabIndex = 32
        '
        'Txtnoofitemsale
        '
        Me.Txtnoofitemsale.Location = New System.Drawing.Point(507, 162)
        Me.Txtnoofitemsale.Name = "Txtnoofitemsale"
        Me.Txtnoofitemsale.Size = New System.Drawing.Size(155, 24)
        Me.Txtnoofitemsale.TabIndex = 33
        '
        'txtnoofreppies
        '
        Me.txtnoofreppies.Location = New System.Drawing.Point(672, 162)
        Me.txtnoofreppies.Name = "txtnoofreppies"
        Me.txtnoofreppies.Size = New System.Drawing.Size(155, 24)
        Me.txtnoofreppies.TabIndex = 34
        '
        'txtonamt
        '
        Me.txtonamt.Location = New System.Drawing.Point(837, 162)
        Me.txtonamt.Name = "txtonamt"
        Me.txtonamt.Size = New System.Drawing.Size(155, 24)
        Me.txtonamt.TabIndex = 35
        '
        'txtpartydetals
        '
        Me.txtpartydetals.Location = New System.Drawing.Point(12, 192)
        Me.txtpartydetals.Name = "txtpartydetals"
        Me.txtpartydetals.Size = New System.Drawing.Size(155, 24)
        Me.txtpartydetals.TabIndex = 36
        '
        'txtper
        '
        Me.txtper.Location = New System.Drawing.Point(177, 192)
        Me.txtper.Name = "txtper"
        Me.txtper.Size = New System.Drawing.Size(155, 24)
        Me.txtper.TabIndex = 37
        '
        'txtpno
        '
        Me.txtpno.Location = New System.Drawing.Point(342, 192)
        Me.txtpno.Name = "txtpno"
        Me.txtpno.Size = New System.Drawing.Size(155, 24)
        Me.txtpno.TabIndex = 38
        '
        'txtproductdis
        '
        Me.txtproductdis.Location = New System.Drawing.Point(507, 192)
        Me.txtproductdis.Name = "txtproductdis"
        Me.txtproductdis.Size = New System.Drawing.Size(155, 24)
        Me.txtproductdis.TabIndex = 39
        '
        'txtqty
        '
        Me.txtqty.Location = New System.Drawing.Point(672, 192)
        Me.txtqty.Name = "txtqty"
        Me.txtqty.Size = New System.Drawing.Size(155, 24)
        Me.txtqty.TabIndex = 40
        '
        'txtrate
        '
        Me.txtrate.Location = New System.Drawing.Point(837, 192)
        Me.txtrate.Name = "txtrate"
        Me.txtrate.Size = New System.Drawing.Size(155, 24)
        Me.txtrate.TabIndex = 41
        '
        'txtrecamt
        '
        Me.txtrecamt.Location = New System.Drawing.Point(12, 222)
        Me.txtrecamt.Name = "txtrecamt"
        Me.txtrecamt.Size = New System.Drawing.Size(155, 24)
        Me.txtrecamt.TabIndex = 42
        '
        'txtreceiveamt
        '
        Me.txtreceiveamt.Location = New System.Drawing.Point(177, 222)
        Me.txtreceiveamt.Name = "txtreceiveamt"
        Me.txtreceiveamt.Size = New System.Drawing.Size(155, 24)
        Me.txtreceiveamt.TabIndex = 43
        '
        'txtremarks
        '
        Me.txtremarks.Location = New System.Drawing.Point(342, 222)
        Me.txtremarks.Name = "txtremarks"
        Me.txtremarks.Size = New System.Drawing.Size(155, 24)
        Me.txtremarks.TabIndex = 44
        '
        'txtroadpermitno
        '
        Me.txtroadpermitno.Location = New System.Drawing.Point(507, 222)
        Me.txtroadpermitno.Name = "txtroadpermitno"
        Me.txtroadpermitno.Size = New System.Drawing.Size(155, 24)
        Me.txtroadpermitno.TabIndex = 45
        '
        'txtroundedoffsale
        '
        Me.txtroundedoffsale.Location = New System.Drawing.Point(672, 222)
        Me.txtroundedoffsale.Name = "txtroundedoffsale"
        Me.txtroundedoffsale.Size = New System.Drawing.Size(155, 24)
        Me.txtroundedoffsale.TabIndex = 46
        '
        'txttaxamt
        '
        Me.txttaxamt.Location = New System.Drawing.Point(837, 222)
        Me.txttaxamt.Name = "txttaxamt"
        Me.txttaxamt.Size = New System.Drawing.Size(155, 24)
        Me.txttaxamt.TabIndex = 47
        '
        'txttaxamtfooter
        '
        Me.txttaxamtfooter.Location = New System.Drawing.Point(12, 252)
        Me.txttaxamtfooter.Name = "txttaxamtfooter"
        Me.txttaxamtfooter.Size = New System.Drawing.Size(155, 24)
        Me.txttaxamtfooter.TabIndex = 48
        '
        'txttaxper
        '
        Me.txttaxper.Location = New System.Drawing.Point(177, 252)
        Me.txttaxper.Name = "txttaxper"
        Me.txttaxper.Size = New System.Drawing.Size(155, 24)
        Me.txttaxper.TabIndex = 49
        '
        'txttot2
        '
        Me.txttot2.Location = New System.Drawing.Point(342, 252)
        Me.txttot2.Name = "txttot2"
        Me.txttot2.Size = New System.Drawing.Size(155, 24)
        Me.txttot2.TabIndex = 50
        '
        'txttot5
        '
        Me.txttot5.Location = New System.Drawing.Point(507, 252)
        Me.txttot5.Name = "txttot5"
        Me.txttot5.Size = New System.Drawing.Size(155, 24)
        Me.txttot5.TabIndex = 51
        '
        'txttot10
        '
        Me.txttot10.Location = New System.Drawing.Point(672, 252)
        Me.txttot10.Name = "txttot10"
        Me.txttot10.Size = New System.Drawing.Size(155, 24)
        Me.txttot10.TabIndex = 52
        '
        'txttot20
        '
        Me.txttot20.Location = New System.Drawing.Point(837, 252)
        Me.txttot20.Name = "txttot20"
        Me.txttot20.Size = New System.Drawing.Size(155, 24)
        Me.txttot20.TabIndex = 53
        '
        'txttot50
        '
        Me.txttot50.Location = New System.Drawing.Point(12, 282)
        Me.txttot50.Name = "txttot50"
        Me.txttot50.Size = New System.Drawing.Size(155, 24)
        Me.txttot50.TabIndex = 54
        '
        'txttot100
        '
        Me.txttot100.Location = New System.Drawing.Point(177, 282)
        Me.txttot100.Name = "txttot100"
        Me.txttot100.Size = New System.Drawing.Size(155, 24)
        Me.txttot100.TabIndex = 55
        '
        'txttot500
        '
        Me.txttot500.Location = New System.Drawing.Point(342, 282)
        Me.txttot500.Name = "txttot500"
        Me.txttot500.Size = New System.Drawing.Size(155, 24)
        Me.txttot500.TabIndex = 56
        '
        'txttot1000
        '
        Me.txttot1000.Location = New System.Drawing.Point(507, 282)
        Me.txttot1000.Name = "txttot1000"
        Me.txttot1000.Size = New System.Drawing.Size(155, 24)
        Me.txttot1000.TabIndex = 57
        '
        'txttot2000
        '
        Me.txttot2000.Location = New System.Drawing.Point(672, 282)
        Me.txttot2000.Name = "txttot2000"
        Me.txttot2000.Size = New System.Drawing.Size(155, 24)
        Me.txttot2000.TabIndex = 58
        '
        'txttotal1
        '
        Me.txttotal1.Location = New System.Drawing.Point(837, 282)
        Me.txttotal1.Name = "txttotal1"
        Me.txttotal1.Size = New System.Drawing.Size(155, 24)
        Me.txttotal1.TabIndex = 59
        '
        'txttotalamt
        '
        Me.txttotalamt.Location = New System.Drawing.Point(12, 312)
        Me.txttotalamt.Name = "txttotalamt"
        Me.txttotalamt.Size = New System.Drawing.Size(155, 24)
        Me.txttotalamt.TabIndex = 60
        '
        'cmbinvformat
        '
        Me.cmbinvformat.Location = New System.Drawing.Point(177, 312)
        Me.cmbinvformat.Name = "cmbinvformat"
        Me.cmbinvformat.Size = New System.Drawing.Size(155, 24)
        Me.cmbinvformat.TabIndex = 61
        '
        'cmbpartyname
        '
        Me.cmbpartyname.Location = New System.Drawing.Point(342, 312)
        Me.cmbpartyname.Name = "cmbpartyname"
        Me.cmbpartyname.Size = New System.Drawing.Size(155, 24)
        Me.cmbpartyname.TabIndex = 62
        '
        'cmbpaydetail
        '
        Me.cmbpaydetail.Location = New System.Drawing.Point(507, 312)
        Me.cmbpaydetail.Name = "cmbpaydetail"
        Me.cmbpaydetail.Size = New System.Drawing.Size(155, 24)
        Me.cmbpaydetail.TabIndex = 63
        '
        'cmbperson
        '
        Me.cmbperson.Location = New System.Drawing.Point(672, 312)
        Me.cmbperson.Name = "cmbperson"
        Me.cmbperson.Size = New System.Drawing.Size(155, 24)
        Me.cmbperson.TabIndex = 64
        '
        'cmbproductname
        '
        Me.cmbproductname.Location = New System.Drawing.Point(837, 312)
        Me.cmbproductname.Name = "cmbproductname"
        Me.cmbproductname.Size = New System.Drawing.Size(155, 24)
        Me.cmbproductname.TabIndex = 65
        '
        'cmbtaxper
        '
        Me.cmbtaxper.Location = New System.Drawing.Point(12, 342)
        Me.cmbtaxper.Name = "cmbtaxper"
        Me.cmbtaxper.Size = New System.Drawing.Size(155, 24)
        Me.cmbtaxper.TabIndex = 66
        '
        'cmbtransport
        '
        Me.cmbtransport.Location = New System.Drawing.Point(177, 342)
        Me.cmbtransport.Name = "cmbtransport"
        Me.cmbtransport.Size = New System.Drawing.Size(155, 24)
        Me.cmbtransport.TabIndex = 67
        '
        'cmbvehıcla
        '
        Me.cmbvehıcla.Location = New System.Drawing.Point(342, 342)
        Me.cmbvehıcla.Name = "cmbvehıcla"
        Me.cmbvehıcla.Size = New System.Drawing.Size(155, 24)
        Me.cmbvehıcla.TabIndex = 68
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(507, 342)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(155, 24)
        Me.ComboBox1.TabIndex = 69
        '
        'ComboBox2
        '
        Me.ComboBox2.Location = New System.Drawing.Point(672, 342)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(155, 24)
        Me.ComboBox2.TabIndex = 70
        '
        'txtinvno
        '
        Me.txtinvno.Location = New System.Drawing.Point(837, 342)
        Me.txtinvno.Name = "txtinvno"
        Me.txtinvno.Size = New System.Drawing.Size(155, 24)
        Me.txtinvno.TabIndex = 71
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(12, 372)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(155, 24)
        Me.DateTimePicker1.TabIndex = 72
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(177, 372)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox1.TabIndex = 73
        Me.CheckBox1.Text = "Edit Address"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox1rounded
        '
        Me.CheckBox1rounded.Location = New System.Drawing.Point(342, 372)
        Me.CheckBox1rounded.Name = "CheckBox1rounded"
        Me.CheckBox1rounded.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox1rounded.TabIndex = 74
        Me.CheckBox1rounded.Text = "Round Off"
        Me.CheckBox1rounded.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(507, 372)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox2.TabIndex = 75
        Me.CheckBox2.Text = "Sale Type"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(672, 372)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox3.TabIndex = 76
        Me.CheckBox3.Text = "Tax Footer"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(837, 372)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox4.TabIndex = 77
        Me.CheckBox4.Text = "Notes"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.Location = New System.Drawing.Point(12, 402)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox5.TabIndex = 78
        Me.CheckBox5.Text = "Party Details"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.Location = New System.Drawing.Point(177, 402)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox6.TabIndex = 79
        Me.CheckBox6.Text = "Payment Details"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(342, 402)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(155, 24)
        Me.RadioButton1.TabIndex = 80
        Me.RadioButton1.Text = "Cash Discount"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(507, 402)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(155, 24)
        Me.RadioButton2.TabIndex = 81
        Me.RadioButton2.Text = "Freight"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.Location = New System.Drawing.Point(672, 402)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(155, 24)
        Me.RadioButton3.TabIndex = 82
        Me.RadioButton3.Text = "Inv No"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.Location = New System.Drawing.Point(837, 402)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(155, 24)
        Me.RadioButton5.TabIndex = 83
        Me.RadioButton5.Text = "Party Name"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 432)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(155, 24)
        Me.Button1.TabIndex = 84
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(177, 432)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(155, 24)
        Me.Button2.TabIndex = 85
        Me.Button2.Text = "Update and Print"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(342, 432)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(155, 24)
        Me.Button3.TabIndex = 86
        Me.Button3.Text = "Save and Print"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(507, 432)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(155, 24)
        Me.Button4.TabIndex = 87
        Me.Button4.Text = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(672, 432)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(155, 24)
        Me.Button6.TabIndex = 88
        Me.Button6.Text = "Save"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(837, 432)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(155, 24)
        Me.Button10.TabIndex = 89
        Me.Button10.Text = "Set Tax"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(12, 462)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(155, 24)
        Me.Button11.TabIndex = 90
        Me.Button11.Text = "Recalculate"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(177, 462)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(155, 24)
        Me.Button12.TabIndex = 91
        Me.Button12.Text = "Print (DOS)"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button12edit
        '
        Me.Button12edit.Location = New System.Drawing.Point(342, 462)
        Me.Button12edit.Name = "Button12edit"
        Me.Button12edit.Size = New System.Drawing.Size(155, 24)
        Me.Button12edit.TabIndex = 92
        Me.Button12edit.Text = "Remove Item"
        Me.Button12edit.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(507, 462)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(155, 24)
        Me.Button14.TabIndex = 93
        Me.Button14.Text = "Account and Stock"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(672, 462)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(155, 24)
        Me.Button15.TabIndex = 94
        Me.Button15.Text = "Save and Print (DOS)"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(837, 462)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(155, 24)
        Me.Button16.TabIndex = 95
        Me.Button16.Text = "Save Bill and Print (DOS)"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(12, 492)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(155, 60)
        Me.RichTextBox1.TabIndex = 96
        '
        'RichTextBox2
        '
        Me.RichTextBox2.Location = New System.Drawing.Point(177, 492)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(155, 60)
        Me.RichTextBox2.TabIndex = 97
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(342, 492)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox1.TabIndex = 98
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Tax"
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(507, 492)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox2.TabIndex = 99
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "GroupBox2"
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(672, 492)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox3.TabIndex = 100
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Address"
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(837, 492)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox4.TabIndex = 101
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Party Details"
        '
        'GroupBox5
        '
        Me.GroupBox5.Location = New System.Drawing.Point(12, 558)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox5.TabIndex = 102
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Payment Details"
        '
        'GroupBox8
        '
        Me.GroupBox8.Location = New System.Drawing.Point(177, 558)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox8.TabIndex = 103
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Notes"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnCount = 1
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(12, 630)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView1.TabIndex = 104
        '
        'DataGridView1batchdetails
        '
        Me.DataGridView1batchdetails.AllowUserToAddRows = False
        Me.DataGridView1batchdetails.ColumnCount = 9
        Me.DataGridView1batchdetails.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1batchdetails.Location = New System.Drawing.Point(12, 822)
        Me.DataGridView1batchdetails.Name = "DataGridView1batchdetails"
        Me.DataGridView1batchdetails.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView1batchdetails.TabIndex = 105
        '
        'DataGridView1saleentry
        '
        Me.DataGridView1saleentry.AllowUserToAddRows = False
        Me.DataGridView1saleentry.ColumnCount = 19
        Me.DataGridView1saleentry.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1saleentry.Location = New System.Drawing.Point(12, 1014)
        Me.DataGridView1saleentry.Name = "DataGridView1saleentry"
        Me.DataGridView1saleentry.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView1saleentry.TabIndex = 106
        '
        'posquotationentry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1004, 660)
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
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.RadioButton5)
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
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.txtinvno)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.cmbvehıcla)
        Me.Controls.Add(Me.cmbtransport)
        Me.Controls.Add(Me.cmbtaxper)
        Me.Controls.Add(Me.cmbproductname)
        Me.Controls.Add(Me.cmbperson)
        Me.Controls.Add(Me.cmbpaydetail)
        Me.Controls.Add(Me.cmbpartyname)
        Me.Controls.Add(Me.cmbinvformat)
        Me.Controls.Add(Me.txttotalamt)
        Me.Controls.Add(Me.txttotal1)
        Me.Controls.Add(Me.txttot2000)
        Me.Controls.Add(Me.txttot1000)
        Me.Controls.Add(Me.txttot500)
        Me.Controls.Add(Me.txttot100)
        Me.Controls.Add(Me.txttot50)
        Me.Controls.Add(Me.txttot20)
        Me.Controls.Add(Me.txttot10)
        Me.Controls.Add(Me.txttot5)
        Me.Controls.Add(Me.txttot2)
        Me.Controls.Add(Me.txttaxper)
        Me.Controls.Add(Me.txttaxamtfooter)
        Me.Controls.Add(Me.txttaxamt)
        Me.Controls.Add(Me.txtroundedoffsale)
        Me.Controls.Add(Me.txtroadpermitno)
        Me.Controls.Add(Me.txtremarks)
        Me.Controls.Add(Me.txtreceiveamt)
        Me.Controls.Add(Me.txtrecamt)
        Me.Controls.Add(Me.txtrate)
        Me.Controls.Add(Me.txtqty)
        Me.Controls.Add(Me.txtproductdis)
        Me.Controls.Add(Me.txtpno)
        Me.Controls.Add(Me.txtper)
        Me.Controls.Add(Me.txtpartydetals)
        Me.Controls.Add(Me.txtonamt)
        Me.Controls.Add(Me.txtnoofreppies)
        Me.Controls.Add(Me.Txtnoofitemsale)
        Me.Controls.Add(Me.txtnetamt)
        Me.Controls.Add(Me.txtmrprate)
        Me.Controls.Add(Me.txtmob1)
        Me.Controls.Add(Me.txtmaxno)
        Me.Controls.Add(Me.txthsn)
        Me.Controls.Add(Me.txtfrieght)
        Me.Controls.Add(Me.txtdisper)
        Me.Controls.Add(Me.txtdisamt)
        Me.Controls.Add(Me.txtchallanno)
        Me.Controls.Add(Me.txtcashdisamt)
        Me.Controls.Add(Me.txtbillfrieght)
        Me.Controls.Add(Me.txtbillamt)
        Me.Controls.Add(Me.txtbcodestock)
        Me.Controls.Add(Me.txtbcode)
        Me.Controls.Add(Me.txtbalanceamt)
        Me.Controls.Add(Me.txtamount)
        Me.Controls.Add(Me.txtaddress1)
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
        Me.Controls.Add(Me.lblreturnamt)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.Label33)
        Me.Name = "posquotationentry"
        Me.Text = "posquotationentry"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1batchdetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1saleentry, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
