<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class saleflexentry
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtproductname = New System.Windows.Forms.TextBox()
        Me.lbl21txtproductname = New System.Windows.Forms.Label()
        Me.txtsalerate = New System.Windows.Forms.TextBox()
        Me.lbl21txtsalerate = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.txtheight = New System.Windows.Forms.TextBox()
        Me.lbl21txtheight = New System.Windows.Forms.Label()
        Me.txtwight = New System.Windows.Forms.TextBox()
        Me.lbl21txtwight = New System.Windows.Forms.Label()
        Me.txtentryno = New System.Windows.Forms.TextBox()
        Me.lbl21txtentryno = New System.Windows.Forms.Label()
        Me.txtinvno = New System.Windows.Forms.TextBox()
        Me.lbl21txtinvno = New System.Windows.Forms.Label()
        Me.txtseries = New System.Windows.Forms.TextBox()
        Me.lbl21txtseries = New System.Windows.Forms.Label()
        Me.DATETIMEPIKERreg = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DATETIMEPIKERreg = New System.Windows.Forms.Label()
        Me.txttime = New System.Windows.Forms.TextBox()
        Me.lbl21txttime = New System.Windows.Forms.Label()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.lbl21txtname = New System.Windows.Forms.Label()
        Me.txtaddress1 = New System.Windows.Forms.TextBox()
        Me.lbl21txtaddress1 = New System.Windows.Forms.Label()
        Me.txtaddress2 = New System.Windows.Forms.TextBox()
        Me.lbl21txtaddress2 = New System.Windows.Forms.Label()
        Me.txtmobno = New System.Windows.Forms.TextBox()
        Me.lbl21txtmobno = New System.Windows.Forms.Label()
        Me.cmbframinggstper = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbframinggstper = New System.Windows.Forms.Label()
        Me.txtnotes = New System.Windows.Forms.TextBox()
        Me.lbl21txtnotes = New System.Windows.Forms.Label()
        Me.txtamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtamt = New System.Windows.Forms.Label()
        Me.txtdis = New System.Windows.Forms.TextBox()
        Me.lbl21txtdis = New System.Windows.Forms.Label()
        Me.txttax = New System.Windows.Forms.TextBox()
        Me.lbl21txttax = New System.Windows.Forms.Label()
        Me.txtadj = New System.Windows.Forms.TextBox()
        Me.lbl21txtadj = New System.Windows.Forms.Label()
        Me.txtfrieghtamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtfrieghtamt = New System.Windows.Forms.Label()
        Me.txtcashdisper = New System.Windows.Forms.TextBox()
        Me.lbl21txtcashdisper = New System.Windows.Forms.Label()
        Me.txtcashdisamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtcashdisamt = New System.Windows.Forms.Label()
        Me.txtrounded = New System.Windows.Forms.TextBox()
        Me.lbl21txtrounded = New System.Windows.Forms.Label()
        Me.txtnetamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtnetamt = New System.Windows.Forms.Label()
        Me.txtreceiveamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtreceiveamt = New System.Windows.Forms.Label()
        Me.cmbinvmode = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbinvmode = New System.Windows.Forms.Label()
        Me.txttranportname = New System.Windows.Forms.TextBox()
        Me.lbl21txttranportname = New System.Windows.Forms.Label()
        Me.txtvehicalno = New System.Windows.Forms.TextBox()
        Me.lbl21txtvehicalno = New System.Windows.Forms.Label()
        Me.txtewaybillno = New System.Windows.Forms.TextBox()
        Me.lbl21txtewaybillno = New System.Windows.Forms.Label()
        Me.txtorderno = New System.Windows.Forms.TextBox()
        Me.lbl21txtorderno = New System.Windows.Forms.Label()
        Me.txtchallanno = New System.Windows.Forms.TextBox()
        Me.lbl21txtchallanno = New System.Windows.Forms.Label()
        Me.txtroadpermitno = New System.Windows.Forms.TextBox()
        Me.lbl21txtroadpermitno = New System.Windows.Forms.Label()
        Me.txtdispatchdocno = New System.Windows.Forms.TextBox()
        Me.lbl21txtdispatchdocno = New System.Windows.Forms.Label()
        Me.txtdispatchthrough = New System.Windows.Forms.TextBox()
        Me.lbl21txtdispatchthrough = New System.Windows.Forms.Label()
        Me.txtdestination = New System.Windows.Forms.TextBox()
        Me.lbl21txtdestination = New System.Windows.Forms.Label()
        Me.txttermofdelivery = New System.Windows.Forms.TextBox()
        Me.lbl21txttermofdelivery = New System.Windows.Forms.Label()
        Me.DataGridView1itemsale = New System.Windows.Forms.DataGridView()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.txtqty = New System.Windows.Forms.TextBox()
        Me.lbl21txtqty = New System.Windows.Forms.Label()
        CType(Me.DataGridView1itemsale, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl21txtproductname
        '
        Me.lbl21txtproductname.AutoSize = True
        Me.lbl21txtproductname.Location = New System.Drawing.Point(10, 11)
        Me.lbl21txtproductname.Name = "lbl21txtproductname"
        Me.lbl21txtproductname.Text = "Product Name"
        '
        'txtproductname
        '
        Me.txtproductname.Location = New System.Drawing.Point(10, 25)
        Me.txtproductname.Name = "txtproductname"
        Me.txtproductname.Size = New System.Drawing.Size(230, 22)
        Me.txtproductname.TabIndex = 0
        '
        'lbl21txtsalerate
        '
        Me.lbl21txtsalerate.AutoSize = True
        Me.lbl21txtsalerate.Location = New System.Drawing.Point(255, 11)
        Me.lbl21txtsalerate.Name = "lbl21txtsalerate"
        Me.lbl21txtsalerate.Text = "Sale Rate"
        '
        'txtsalerate
        '
        Me.txtsalerate.Location = New System.Drawing.Point(255, 25)
        Me.txtsalerate.Name = "txtsalerate"
        Me.txtsalerate.Size = New System.Drawing.Size(230, 22)
        Me.txtsalerate.TabIndex = 1
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(500, 25)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(230, 20)
        Me.Label64.TabIndex = 2
        Me.Label64.Text = ""
        Me.Label64.AutoSize = False
        '
        'lbl21txtheight
        '
        Me.lbl21txtheight.AutoSize = True
        Me.lbl21txtheight.Location = New System.Drawing.Point(745, 11)
        Me.lbl21txtheight.Name = "lbl21txtheight"
        Me.lbl21txtheight.Text = "Height"
        '
        'txtheight
        '
        Me.txtheight.Location = New System.Drawing.Point(745, 25)
        Me.txtheight.Name = "txtheight"
        Me.txtheight.Size = New System.Drawing.Size(230, 22)
        Me.txtheight.TabIndex = 3
        '
        'lbl21txtwight
        '
        Me.lbl21txtwight.AutoSize = True
        Me.lbl21txtwight.Location = New System.Drawing.Point(10, 56)
        Me.lbl21txtwight.Name = "lbl21txtwight"
        Me.lbl21txtwight.Text = "Wight"
        '
        'txtwight
        '
        Me.txtwight.Location = New System.Drawing.Point(10, 70)
        Me.txtwight.Name = "txtwight"
        Me.txtwight.Size = New System.Drawing.Size(230, 22)
        Me.txtwight.TabIndex = 4
        '
        'lbl21txtentryno
        '
        Me.lbl21txtentryno.AutoSize = True
        Me.lbl21txtentryno.Location = New System.Drawing.Point(255, 56)
        Me.lbl21txtentryno.Name = "lbl21txtentryno"
        Me.lbl21txtentryno.Text = "Entry No"
        '
        'txtentryno
        '
        Me.txtentryno.Location = New System.Drawing.Point(255, 70)
        Me.txtentryno.Name = "txtentryno"
        Me.txtentryno.Size = New System.Drawing.Size(230, 22)
        Me.txtentryno.TabIndex = 5
        '
        'lbl21txtinvno
        '
        Me.lbl21txtinvno.AutoSize = True
        Me.lbl21txtinvno.Location = New System.Drawing.Point(500, 56)
        Me.lbl21txtinvno.Name = "lbl21txtinvno"
        Me.lbl21txtinvno.Text = "Inv No"
        '
        'txtinvno
        '
        Me.txtinvno.Location = New System.Drawing.Point(500, 70)
        Me.txtinvno.Name = "txtinvno"
        Me.txtinvno.Size = New System.Drawing.Size(230, 22)
        Me.txtinvno.TabIndex = 6
        '
        'lbl21txtseries
        '
        Me.lbl21txtseries.AutoSize = True
        Me.lbl21txtseries.Location = New System.Drawing.Point(745, 56)
        Me.lbl21txtseries.Name = "lbl21txtseries"
        Me.lbl21txtseries.Text = "Series"
        '
        'txtseries
        '
        Me.txtseries.Location = New System.Drawing.Point(745, 70)
        Me.txtseries.Name = "txtseries"
        Me.txtseries.Size = New System.Drawing.Size(230, 22)
        Me.txtseries.TabIndex = 7
        '
        'lbl21DATETIMEPIKERreg
        '
        Me.lbl21DATETIMEPIKERreg.AutoSize = True
        Me.lbl21DATETIMEPIKERreg.Location = New System.Drawing.Point(10, 101)
        Me.lbl21DATETIMEPIKERreg.Name = "lbl21DATETIMEPIKERreg"
        Me.lbl21DATETIMEPIKERreg.Text = "Reg"
        '
        'DATETIMEPIKERreg
        '
        Me.DATETIMEPIKERreg.Location = New System.Drawing.Point(10, 115)
        Me.DATETIMEPIKERreg.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DATETIMEPIKERreg.Name = "DATETIMEPIKERreg"
        Me.DATETIMEPIKERreg.Size = New System.Drawing.Size(230, 22)
        Me.DATETIMEPIKERreg.TabIndex = 8
        '
        'lbl21txttime
        '
        Me.lbl21txttime.AutoSize = True
        Me.lbl21txttime.Location = New System.Drawing.Point(255, 101)
        Me.lbl21txttime.Name = "lbl21txttime"
        Me.lbl21txttime.Text = "Time"
        '
        'txttime
        '
        Me.txttime.Location = New System.Drawing.Point(255, 115)
        Me.txttime.Name = "txttime"
        Me.txttime.Size = New System.Drawing.Size(230, 22)
        Me.txttime.TabIndex = 9
        '
        'lbl21txtname
        '
        Me.lbl21txtname.AutoSize = True
        Me.lbl21txtname.Location = New System.Drawing.Point(500, 101)
        Me.lbl21txtname.Name = "lbl21txtname"
        Me.lbl21txtname.Text = "Name"
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(500, 115)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(230, 22)
        Me.txtname.TabIndex = 10
        '
        'lbl21txtaddress1
        '
        Me.lbl21txtaddress1.AutoSize = True
        Me.lbl21txtaddress1.Location = New System.Drawing.Point(745, 101)
        Me.lbl21txtaddress1.Name = "lbl21txtaddress1"
        Me.lbl21txtaddress1.Text = "Address1"
        '
        'txtaddress1
        '
        Me.txtaddress1.Location = New System.Drawing.Point(745, 115)
        Me.txtaddress1.Name = "txtaddress1"
        Me.txtaddress1.Size = New System.Drawing.Size(230, 22)
        Me.txtaddress1.TabIndex = 11
        '
        'lbl21txtaddress2
        '
        Me.lbl21txtaddress2.AutoSize = True
        Me.lbl21txtaddress2.Location = New System.Drawing.Point(10, 146)
        Me.lbl21txtaddress2.Name = "lbl21txtaddress2"
        Me.lbl21txtaddress2.Text = "Address2"
        '
        'txtaddress2
        '
        Me.txtaddress2.Location = New System.Drawing.Point(10, 160)
        Me.txtaddress2.Name = "txtaddress2"
        Me.txtaddress2.Size = New System.Drawing.Size(230, 22)
        Me.txtaddress2.TabIndex = 12
        '
        'lbl21txtmobno
        '
        Me.lbl21txtmobno.AutoSize = True
        Me.lbl21txtmobno.Location = New System.Drawing.Point(255, 146)
        Me.lbl21txtmobno.Name = "lbl21txtmobno"
        Me.lbl21txtmobno.Text = "Mobile No"
        '
        'txtmobno
        '
        Me.txtmobno.Location = New System.Drawing.Point(255, 160)
        Me.txtmobno.Name = "txtmobno"
        Me.txtmobno.Size = New System.Drawing.Size(230, 22)
        Me.txtmobno.TabIndex = 13
        '
        'lbl21cmbframinggstper
        '
        Me.lbl21cmbframinggstper.AutoSize = True
        Me.lbl21cmbframinggstper.Location = New System.Drawing.Point(500, 146)
        Me.lbl21cmbframinggstper.Name = "lbl21cmbframinggstper"
        Me.lbl21cmbframinggstper.Text = "Fra Ming GST %"
        '
        'cmbframinggstper
        '
        Me.cmbframinggstper.Location = New System.Drawing.Point(500, 160)
        Me.cmbframinggstper.Name = "cmbframinggstper"
        Me.cmbframinggstper.Size = New System.Drawing.Size(230, 22)
        Me.cmbframinggstper.TabIndex = 14
        '
        'lbl21txtnotes
        '
        Me.lbl21txtnotes.AutoSize = True
        Me.lbl21txtnotes.Location = New System.Drawing.Point(745, 146)
        Me.lbl21txtnotes.Name = "lbl21txtnotes"
        Me.lbl21txtnotes.Text = "Notes"
        '
        'txtnotes
        '
        Me.txtnotes.Location = New System.Drawing.Point(745, 160)
        Me.txtnotes.Name = "txtnotes"
        Me.txtnotes.Size = New System.Drawing.Size(230, 22)
        Me.txtnotes.TabIndex = 15
        '
        'lbl21txtamt
        '
        Me.lbl21txtamt.AutoSize = True
        Me.lbl21txtamt.Location = New System.Drawing.Point(10, 191)
        Me.lbl21txtamt.Name = "lbl21txtamt"
        Me.lbl21txtamt.Text = "Amount"
        '
        'txtamt
        '
        Me.txtamt.Location = New System.Drawing.Point(10, 205)
        Me.txtamt.Name = "txtamt"
        Me.txtamt.Size = New System.Drawing.Size(230, 22)
        Me.txtamt.TabIndex = 16
        '
        'lbl21txtdis
        '
        Me.lbl21txtdis.AutoSize = True
        Me.lbl21txtdis.Location = New System.Drawing.Point(255, 191)
        Me.lbl21txtdis.Name = "lbl21txtdis"
        Me.lbl21txtdis.Text = "Discount"
        '
        'txtdis
        '
        Me.txtdis.Location = New System.Drawing.Point(255, 205)
        Me.txtdis.Name = "txtdis"
        Me.txtdis.Size = New System.Drawing.Size(230, 22)
        Me.txtdis.TabIndex = 17
        '
        'lbl21txttax
        '
        Me.lbl21txttax.AutoSize = True
        Me.lbl21txttax.Location = New System.Drawing.Point(500, 191)
        Me.lbl21txttax.Name = "lbl21txttax"
        Me.lbl21txttax.Text = "Tax"
        '
        'txttax
        '
        Me.txttax.Location = New System.Drawing.Point(500, 205)
        Me.txttax.Name = "txttax"
        Me.txttax.Size = New System.Drawing.Size(230, 22)
        Me.txttax.TabIndex = 18
        '
        'lbl21txtadj
        '
        Me.lbl21txtadj.AutoSize = True
        Me.lbl21txtadj.Location = New System.Drawing.Point(745, 191)
        Me.lbl21txtadj.Name = "lbl21txtadj"
        Me.lbl21txtadj.Text = "Adj"
        '
        'txtadj
        '
        Me.txtadj.Location = New System.Drawing.Point(745, 205)
        Me.txtadj.Name = "txtadj"
        Me.txtadj.Size = New System.Drawing.Size(230, 22)
        Me.txtadj.TabIndex = 19
        '
        'lbl21txtfrieghtamt
        '
        Me.lbl21txtfrieghtamt.AutoSize = True
        Me.lbl21txtfrieghtamt.Location = New System.Drawing.Point(10, 236)
        Me.lbl21txtfrieghtamt.Name = "lbl21txtfrieghtamt"
        Me.lbl21txtfrieghtamt.Text = "Frieght Amount"
        '
        'txtfrieghtamt
        '
        Me.txtfrieghtamt.Location = New System.Drawing.Point(10, 250)
        Me.txtfrieghtamt.Name = "txtfrieghtamt"
        Me.txtfrieghtamt.Size = New System.Drawing.Size(230, 22)
        Me.txtfrieghtamt.TabIndex = 20
        '
        'lbl21txtcashdisper
        '
        Me.lbl21txtcashdisper.AutoSize = True
        Me.lbl21txtcashdisper.Location = New System.Drawing.Point(255, 236)
        Me.lbl21txtcashdisper.Name = "lbl21txtcashdisper"
        Me.lbl21txtcashdisper.Text = "Cash Discount %"
        '
        'txtcashdisper
        '
        Me.txtcashdisper.Location = New System.Drawing.Point(255, 250)
        Me.txtcashdisper.Name = "txtcashdisper"
        Me.txtcashdisper.Size = New System.Drawing.Size(230, 22)
        Me.txtcashdisper.TabIndex = 21
        '
        'lbl21txtcashdisamt
        '
        Me.lbl21txtcashdisamt.AutoSize = True
        Me.lbl21txtcashdisamt.Location = New System.Drawing.Point(500, 236)
        Me.lbl21txtcashdisamt.Name = "lbl21txtcashdisamt"
        Me.lbl21txtcashdisamt.Text = "Cash Discount Amount"
        '
        'txtcashdisamt
        '
        Me.txtcashdisamt.Location = New System.Drawing.Point(500, 250)
        Me.txtcashdisamt.Name = "txtcashdisamt"
        Me.txtcashdisamt.Size = New System.Drawing.Size(230, 22)
        Me.txtcashdisamt.TabIndex = 22
        '
        'lbl21txtrounded
        '
        Me.lbl21txtrounded.AutoSize = True
        Me.lbl21txtrounded.Location = New System.Drawing.Point(745, 236)
        Me.lbl21txtrounded.Name = "lbl21txtrounded"
        Me.lbl21txtrounded.Text = "Rounded"
        '
        'txtrounded
        '
        Me.txtrounded.Location = New System.Drawing.Point(745, 250)
        Me.txtrounded.Name = "txtrounded"
        Me.txtrounded.Size = New System.Drawing.Size(230, 22)
        Me.txtrounded.TabIndex = 23
        '
        'lbl21txtnetamt
        '
        Me.lbl21txtnetamt.AutoSize = True
        Me.lbl21txtnetamt.Location = New System.Drawing.Point(10, 281)
        Me.lbl21txtnetamt.Name = "lbl21txtnetamt"
        Me.lbl21txtnetamt.Text = "Net Amount"
        '
        'txtnetamt
        '
        Me.txtnetamt.Location = New System.Drawing.Point(10, 295)
        Me.txtnetamt.Name = "txtnetamt"
        Me.txtnetamt.Size = New System.Drawing.Size(230, 22)
        Me.txtnetamt.TabIndex = 24
        '
        'lbl21txtreceiveamt
        '
        Me.lbl21txtreceiveamt.AutoSize = True
        Me.lbl21txtreceiveamt.Location = New System.Drawing.Point(255, 281)
        Me.lbl21txtreceiveamt.Name = "lbl21txtreceiveamt"
        Me.lbl21txtreceiveamt.Text = "Receive Amount"
        '
        'txtreceiveamt
        '
        Me.txtreceiveamt.Location = New System.Drawing.Point(255, 295)
        Me.txtreceiveamt.Name = "txtreceiveamt"
        Me.txtreceiveamt.Size = New System.Drawing.Size(230, 22)
        Me.txtreceiveamt.TabIndex = 25
        '
        'lbl21cmbinvmode
        '
        Me.lbl21cmbinvmode.AutoSize = True
        Me.lbl21cmbinvmode.Location = New System.Drawing.Point(500, 281)
        Me.lbl21cmbinvmode.Name = "lbl21cmbinvmode"
        Me.lbl21cmbinvmode.Text = "Inv Mode"
        '
        'cmbinvmode
        '
        Me.cmbinvmode.Location = New System.Drawing.Point(500, 295)
        Me.cmbinvmode.Name = "cmbinvmode"
        Me.cmbinvmode.Size = New System.Drawing.Size(230, 22)
        Me.cmbinvmode.TabIndex = 26
        '
        'lbl21txttranportname
        '
        Me.lbl21txttranportname.AutoSize = True
        Me.lbl21txttranportname.Location = New System.Drawing.Point(745, 281)
        Me.lbl21txttranportname.Name = "lbl21txttranportname"
        Me.lbl21txttranportname.Text = "Tranport Name"
        '
        'txttranportname
        '
        Me.txttranportname.Location = New System.Drawing.Point(745, 295)
        Me.txttranportname.Name = "txttranportname"
        Me.txttranportname.Size = New System.Drawing.Size(230, 22)
        Me.txttranportname.TabIndex = 27
        '
        'lbl21txtvehicalno
        '
        Me.lbl21txtvehicalno.AutoSize = True
        Me.lbl21txtvehicalno.Location = New System.Drawing.Point(10, 326)
        Me.lbl21txtvehicalno.Name = "lbl21txtvehicalno"
        Me.lbl21txtvehicalno.Text = "Vehical No"
        '
        'txtvehicalno
        '
        Me.txtvehicalno.Location = New System.Drawing.Point(10, 340)
        Me.txtvehicalno.Name = "txtvehicalno"
        Me.txtvehicalno.Size = New System.Drawing.Size(230, 22)
        Me.txtvehicalno.TabIndex = 28
        '
        'lbl21txtewaybillno
        '
        Me.lbl21txtewaybillno.AutoSize = True
        Me.lbl21txtewaybillno.Location = New System.Drawing.Point(255, 326)
        Me.lbl21txtewaybillno.Name = "lbl21txtewaybillno"
        Me.lbl21txtewaybillno.Text = "Ewaybillno"
        '
        'txtewaybillno
        '
        Me.txtewaybillno.Location = New System.Drawing.Point(255, 340)
        Me.txtewaybillno.Name = "txtewaybillno"
        Me.txtewaybillno.Size = New System.Drawing.Size(230, 22)
        Me.txtewaybillno.TabIndex = 29
        '
        'lbl21txtorderno
        '
        Me.lbl21txtorderno.AutoSize = True
        Me.lbl21txtorderno.Location = New System.Drawing.Point(500, 326)
        Me.lbl21txtorderno.Name = "lbl21txtorderno"
        Me.lbl21txtorderno.Text = "Order No"
        '
        'txtorderno
        '
        Me.txtorderno.Location = New System.Drawing.Point(500, 340)
        Me.txtorderno.Name = "txtorderno"
        Me.txtorderno.Size = New System.Drawing.Size(230, 22)
        Me.txtorderno.TabIndex = 30
        '
        'lbl21txtchallanno
        '
        Me.lbl21txtchallanno.AutoSize = True
        Me.lbl21txtchallanno.Location = New System.Drawing.Point(745, 326)
        Me.lbl21txtchallanno.Name = "lbl21txtchallanno"
        Me.lbl21txtchallanno.Text = "Challan No"
        '
        'txtchallanno
        '
        Me.txtchallanno.Location = New System.Drawing.Point(745, 340)
        Me.txtchallanno.Name = "txtchallanno"
        Me.txtchallanno.Size = New System.Drawing.Size(230, 22)
        Me.txtchallanno.TabIndex = 31
        '
        'lbl21txtroadpermitno
        '
        Me.lbl21txtroadpermitno.AutoSize = True
        Me.lbl21txtroadpermitno.Location = New System.Drawing.Point(10, 371)
        Me.lbl21txtroadpermitno.Name = "lbl21txtroadpermitno"
        Me.lbl21txtroadpermitno.Text = "Road Permit No"
        '
        'txtroadpermitno
        '
        Me.txtroadpermitno.Location = New System.Drawing.Point(10, 385)
        Me.txtroadpermitno.Name = "txtroadpermitno"
        Me.txtroadpermitno.Size = New System.Drawing.Size(230, 22)
        Me.txtroadpermitno.TabIndex = 32
        '
        'lbl21txtdispatchdocno
        '
        Me.lbl21txtdispatchdocno.AutoSize = True
        Me.lbl21txtdispatchdocno.Location = New System.Drawing.Point(255, 371)
        Me.lbl21txtdispatchdocno.Name = "lbl21txtdispatchdocno"
        Me.lbl21txtdispatchdocno.Text = "Dispatch Doc No"
        '
        'txtdispatchdocno
        '
        Me.txtdispatchdocno.Location = New System.Drawing.Point(255, 385)
        Me.txtdispatchdocno.Name = "txtdispatchdocno"
        Me.txtdispatchdocno.Size = New System.Drawing.Size(230, 22)
        Me.txtdispatchdocno.TabIndex = 33
        '
        'lbl21txtdispatchthrough
        '
        Me.lbl21txtdispatchthrough.AutoSize = True
        Me.lbl21txtdispatchthrough.Location = New System.Drawing.Point(500, 371)
        Me.lbl21txtdispatchthrough.Name = "lbl21txtdispatchthrough"
        Me.lbl21txtdispatchthrough.Text = "Dispatch Through"
        '
        'txtdispatchthrough
        '
        Me.txtdispatchthrough.Location = New System.Drawing.Point(500, 385)
        Me.txtdispatchthrough.Name = "txtdispatchthrough"
        Me.txtdispatchthrough.Size = New System.Drawing.Size(230, 22)
        Me.txtdispatchthrough.TabIndex = 34
        '
        'lbl21txtdestination
        '
        Me.lbl21txtdestination.AutoSize = True
        Me.lbl21txtdestination.Location = New System.Drawing.Point(745, 371)
        Me.lbl21txtdestination.Name = "lbl21txtdestination"
        Me.lbl21txtdestination.Text = "Destination"
        '
        'txtdestination
        '
        Me.txtdestination.Location = New System.Drawing.Point(745, 385)
        Me.txtdestination.Name = "txtdestination"
        Me.txtdestination.Size = New System.Drawing.Size(230, 22)
        Me.txtdestination.TabIndex = 35
        '
        'lbl21txttermofdelivery
        '
        Me.lbl21txttermofdelivery.AutoSize = True
        Me.lbl21txttermofdelivery.Location = New System.Drawing.Point(10, 416)
        Me.lbl21txttermofdelivery.Name = "lbl21txttermofdelivery"
        Me.lbl21txttermofdelivery.Text = "Term Of Delivery"
        '
        'txttermofdelivery
        '
        Me.txttermofdelivery.Location = New System.Drawing.Point(10, 430)
        Me.txttermofdelivery.Name = "txttermofdelivery"
        Me.txttermofdelivery.Size = New System.Drawing.Size(230, 22)
        Me.txttermofdelivery.TabIndex = 36
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(255, 430)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(230, 28)
        Me.Button1.TabIndex = 37
        Me.Button1.Text = "Save"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(500, 430)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(230, 20)
        Me.Label17.TabIndex = 38
        Me.Label17.Text = ""
        Me.Label17.AutoSize = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(745, 430)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(230, 28)
        Me.Button2.TabIndex = 39
        Me.Button2.Text = "Update"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'lbl21txtqty
        '
        Me.lbl21txtqty.AutoSize = True
        Me.lbl21txtqty.Location = New System.Drawing.Point(10, 461)
        Me.lbl21txtqty.Name = "lbl21txtqty"
        Me.lbl21txtqty.Text = "Qty"
        '
        'txtqty
        '
        Me.txtqty.Location = New System.Drawing.Point(10, 475)
        Me.txtqty.Name = "txtqty"
        Me.txtqty.Size = New System.Drawing.Size(230, 22)
        Me.txtqty.TabIndex = 41
        '
        'DataGridView1itemsale
        '
        Me.DataGridView1itemsale.AllowUserToAddRows = False
        Me.DataGridView1itemsale.ColumnCount = 29
        Me.DataGridView1itemsale.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1itemsale.Location = New System.Drawing.Point(10, 515)
        Me.DataGridView1itemsale.Name = "DataGridView1itemsale"
        Me.DataGridView1itemsale.Size = New System.Drawing.Size(980, 250)
        Me.DataGridView1itemsale.TabIndex = 40
        '
        'saleflexentry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1000, 785)
        Me.Controls.Add(Me.txtqty)
        Me.Controls.Add(Me.lbl21txtqty)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DataGridView1itemsale)
        Me.Controls.Add(Me.txttermofdelivery)
        Me.Controls.Add(Me.lbl21txttermofdelivery)
        Me.Controls.Add(Me.txtdestination)
        Me.Controls.Add(Me.lbl21txtdestination)
        Me.Controls.Add(Me.txtdispatchthrough)
        Me.Controls.Add(Me.lbl21txtdispatchthrough)
        Me.Controls.Add(Me.txtdispatchdocno)
        Me.Controls.Add(Me.lbl21txtdispatchdocno)
        Me.Controls.Add(Me.txtroadpermitno)
        Me.Controls.Add(Me.lbl21txtroadpermitno)
        Me.Controls.Add(Me.txtchallanno)
        Me.Controls.Add(Me.lbl21txtchallanno)
        Me.Controls.Add(Me.txtorderno)
        Me.Controls.Add(Me.lbl21txtorderno)
        Me.Controls.Add(Me.txtewaybillno)
        Me.Controls.Add(Me.lbl21txtewaybillno)
        Me.Controls.Add(Me.txtvehicalno)
        Me.Controls.Add(Me.lbl21txtvehicalno)
        Me.Controls.Add(Me.txttranportname)
        Me.Controls.Add(Me.lbl21txttranportname)
        Me.Controls.Add(Me.cmbinvmode)
        Me.Controls.Add(Me.lbl21cmbinvmode)
        Me.Controls.Add(Me.txtreceiveamt)
        Me.Controls.Add(Me.lbl21txtreceiveamt)
        Me.Controls.Add(Me.txtnetamt)
        Me.Controls.Add(Me.lbl21txtnetamt)
        Me.Controls.Add(Me.txtrounded)
        Me.Controls.Add(Me.lbl21txtrounded)
        Me.Controls.Add(Me.txtcashdisamt)
        Me.Controls.Add(Me.lbl21txtcashdisamt)
        Me.Controls.Add(Me.txtcashdisper)
        Me.Controls.Add(Me.lbl21txtcashdisper)
        Me.Controls.Add(Me.txtfrieghtamt)
        Me.Controls.Add(Me.lbl21txtfrieghtamt)
        Me.Controls.Add(Me.txtadj)
        Me.Controls.Add(Me.lbl21txtadj)
        Me.Controls.Add(Me.txttax)
        Me.Controls.Add(Me.lbl21txttax)
        Me.Controls.Add(Me.txtdis)
        Me.Controls.Add(Me.lbl21txtdis)
        Me.Controls.Add(Me.txtamt)
        Me.Controls.Add(Me.lbl21txtamt)
        Me.Controls.Add(Me.txtnotes)
        Me.Controls.Add(Me.lbl21txtnotes)
        Me.Controls.Add(Me.cmbframinggstper)
        Me.Controls.Add(Me.lbl21cmbframinggstper)
        Me.Controls.Add(Me.txtmobno)
        Me.Controls.Add(Me.lbl21txtmobno)
        Me.Controls.Add(Me.txtaddress2)
        Me.Controls.Add(Me.lbl21txtaddress2)
        Me.Controls.Add(Me.txtaddress1)
        Me.Controls.Add(Me.lbl21txtaddress1)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.lbl21txtname)
        Me.Controls.Add(Me.txttime)
        Me.Controls.Add(Me.lbl21txttime)
        Me.Controls.Add(Me.DATETIMEPIKERreg)
        Me.Controls.Add(Me.lbl21DATETIMEPIKERreg)
        Me.Controls.Add(Me.txtseries)
        Me.Controls.Add(Me.lbl21txtseries)
        Me.Controls.Add(Me.txtinvno)
        Me.Controls.Add(Me.lbl21txtinvno)
        Me.Controls.Add(Me.txtentryno)
        Me.Controls.Add(Me.lbl21txtentryno)
        Me.Controls.Add(Me.txtwight)
        Me.Controls.Add(Me.lbl21txtwight)
        Me.Controls.Add(Me.txtheight)
        Me.Controls.Add(Me.lbl21txtheight)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.txtsalerate)
        Me.Controls.Add(Me.lbl21txtsalerate)
        Me.Controls.Add(Me.txtproductname)
        Me.Controls.Add(Me.lbl21txtproductname)
        Me.Name = "saleflexentry"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Flex Sale Entry"
        CType(Me.DataGridView1itemsale, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl21txtproductname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtsalerate As System.Windows.Forms.Label
    Friend WithEvents lbl21txtheight As System.Windows.Forms.Label
    Friend WithEvents lbl21txtwight As System.Windows.Forms.Label
    Friend WithEvents lbl21txtentryno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtinvno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtseries As System.Windows.Forms.Label
    Friend WithEvents lbl21DATETIMEPIKERreg As System.Windows.Forms.Label
    Friend WithEvents lbl21txttime As System.Windows.Forms.Label
    Friend WithEvents lbl21txtname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtaddress1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtaddress2 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmobno As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbframinggstper As System.Windows.Forms.Label
    Friend WithEvents lbl21txtnotes As System.Windows.Forms.Label
    Friend WithEvents lbl21txtamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdis As System.Windows.Forms.Label
    Friend WithEvents lbl21txttax As System.Windows.Forms.Label
    Friend WithEvents lbl21txtadj As System.Windows.Forms.Label
    Friend WithEvents lbl21txtfrieghtamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcashdisper As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcashdisamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtrounded As System.Windows.Forms.Label
    Friend WithEvents lbl21txtnetamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtreceiveamt As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbinvmode As System.Windows.Forms.Label
    Friend WithEvents lbl21txttranportname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtvehicalno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtewaybillno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtorderno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtchallanno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtroadpermitno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdispatchdocno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdispatchthrough As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdestination As System.Windows.Forms.Label
    Friend WithEvents lbl21txttermofdelivery As System.Windows.Forms.Label
    Friend WithEvents txtproductname As System.Windows.Forms.TextBox
    Friend WithEvents txtsalerate As System.Windows.Forms.TextBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents txtheight As System.Windows.Forms.TextBox
    Friend WithEvents txtwight As System.Windows.Forms.TextBox
    Friend WithEvents txtentryno As System.Windows.Forms.TextBox
    Friend WithEvents txtinvno As System.Windows.Forms.TextBox
    Friend WithEvents txtseries As System.Windows.Forms.TextBox
    Friend WithEvents DATETIMEPIKERreg As System.Windows.Forms.DateTimePicker
    Friend WithEvents txttime As System.Windows.Forms.TextBox
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    Friend WithEvents txtaddress1 As System.Windows.Forms.TextBox
    Friend WithEvents txtaddress2 As System.Windows.Forms.TextBox
    Friend WithEvents txtmobno As System.Windows.Forms.TextBox
    Friend WithEvents cmbframinggstper As System.Windows.Forms.ComboBox
    Friend WithEvents txtnotes As System.Windows.Forms.TextBox
    Friend WithEvents txtamt As System.Windows.Forms.TextBox
    Friend WithEvents txtdis As System.Windows.Forms.TextBox
    Friend WithEvents txttax As System.Windows.Forms.TextBox
    Friend WithEvents txtadj As System.Windows.Forms.TextBox
    Friend WithEvents txtfrieghtamt As System.Windows.Forms.TextBox
    Friend WithEvents txtcashdisper As System.Windows.Forms.TextBox
    Friend WithEvents txtcashdisamt As System.Windows.Forms.TextBox
    Friend WithEvents txtrounded As System.Windows.Forms.TextBox
    Friend WithEvents txtnetamt As System.Windows.Forms.TextBox
    Friend WithEvents txtreceiveamt As System.Windows.Forms.TextBox
    Friend WithEvents cmbinvmode As System.Windows.Forms.ComboBox
    Friend WithEvents txttranportname As System.Windows.Forms.TextBox
    Friend WithEvents txtvehicalno As System.Windows.Forms.TextBox
    Friend WithEvents txtewaybillno As System.Windows.Forms.TextBox
    Friend WithEvents txtorderno As System.Windows.Forms.TextBox
    Friend WithEvents txtchallanno As System.Windows.Forms.TextBox
    Friend WithEvents txtroadpermitno As System.Windows.Forms.TextBox
    Friend WithEvents txtdispatchdocno As System.Windows.Forms.TextBox
    Friend WithEvents txtdispatchthrough As System.Windows.Forms.TextBox
    Friend WithEvents txtdestination As System.Windows.Forms.TextBox
    Friend WithEvents txttermofdelivery As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1itemsale As System.Windows.Forms.DataGridView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents txtqty As System.Windows.Forms.TextBox
    Friend WithEvents lbl21txtqty As System.Windows.Forms.Label
End Class
