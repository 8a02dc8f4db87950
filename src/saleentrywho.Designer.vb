<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class saleentrywho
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
        Me.txtentryno = New System.Windows.Forms.TextBox()
        Me.lbl21txtentryno = New System.Windows.Forms.Label()
        Me.txtseries = New System.Windows.Forms.TextBox()
        Me.lbl21txtseries = New System.Windows.Forms.Label()
        Me.txtinvno = New System.Windows.Forms.TextBox()
        Me.lbl21txtinvno = New System.Windows.Forms.Label()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.lbl21txtname = New System.Windows.Forms.Label()
        Me.txtaddress1 = New System.Windows.Forms.TextBox()
        Me.lbl21txtaddress1 = New System.Windows.Forms.Label()
        Me.txtaddress2 = New System.Windows.Forms.TextBox()
        Me.lbl21txtaddress2 = New System.Windows.Forms.Label()
        Me.txtmobno = New System.Windows.Forms.TextBox()
        Me.lbl21txtmobno = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.cmbinvformat = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbinvformat = New System.Windows.Forms.Label()
        Me.txtpartybalance = New System.Windows.Forms.TextBox()
        Me.lbl21txtpartybalance = New System.Windows.Forms.Label()
        Me.txtproductname = New System.Windows.Forms.TextBox()
        Me.lbl21txtproductname = New System.Windows.Forms.Label()
        Me.DataGridView1ALLNOBATCH = New System.Windows.Forms.DataGridView()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.txtbatchno = New System.Windows.Forms.TextBox()
        Me.lbl21txtbatchno = New System.Windows.Forms.Label()
        Me.lblsearchitemtype = New System.Windows.Forms.Label()
        Me.txtbatchstock = New System.Windows.Forms.TextBox()
        Me.lbl21txtbatchstock = New System.Windows.Forms.Label()
        Me.txtmrp = New System.Windows.Forms.TextBox()
        Me.lbl21txtmrp = New System.Windows.Forms.Label()
        Me.txtsalerate = New System.Windows.Forms.TextBox()
        Me.lbl21txtsalerate = New System.Windows.Forms.Label()
        Me.txttax = New System.Windows.Forms.TextBox()
        Me.lbl21txttax = New System.Windows.Forms.Label()
        Me.txtpurrateiteminfo = New System.Windows.Forms.TextBox()
        Me.lbl21txtpurrateiteminfo = New System.Windows.Forms.Label()
        Me.txtreceiveamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtreceiveamt = New System.Windows.Forms.Label()
        Me.DATETIMEPIKERreg = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DATETIMEPIKERreg = New System.Windows.Forms.Label()
        Me.txttime = New System.Windows.Forms.TextBox()
        Me.lbl21txttime = New System.Windows.Forms.Label()
        Me.cmbrefby = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbrefby = New System.Windows.Forms.Label()
        Me.txtnotes = New System.Windows.Forms.TextBox()
        Me.lbl21txtnotes = New System.Windows.Forms.Label()
        Me.txtamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtamt = New System.Windows.Forms.Label()
        Me.txtdis = New System.Windows.Forms.TextBox()
        Me.lbl21txtdis = New System.Windows.Forms.Label()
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
        Me.cmbinvmode = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbinvmode = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.chkestimatebillon = New System.Windows.Forms.CheckBox()
        Me.txtnetamtest = New System.Windows.Forms.TextBox()
        Me.lbl21txtnetamtest = New System.Windows.Forms.Label()
        Me.txtmrpvalue = New System.Windows.Forms.TextBox()
        Me.lbl21txtmrpvalue = New System.Windows.Forms.Label()
        Me.txttotalqty = New System.Windows.Forms.TextBox()
        Me.lbl21txttotalqty = New System.Windows.Forms.Label()
        Me.RichTextBox2shipto = New System.Windows.Forms.RichTextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.lblinvnoest = New System.Windows.Forms.Label()
        Me.txttotalamtest = New System.Windows.Forms.TextBox()
        Me.lbl21txttotalamtest = New System.Windows.Forms.Label()
        Me.txttotaldisest = New System.Windows.Forms.TextBox()
        Me.lbl21txttotaldisest = New System.Windows.Forms.Label()
        Me.txttotaltaxest = New System.Windows.Forms.TextBox()
        Me.lbl21txttotaltaxest = New System.Windows.Forms.Label()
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
        Me.btndel = New System.Windows.Forms.Button()
        Me.txtgstno = New System.Windows.Forms.TextBox()
        Me.lbl21txtgstno = New System.Windows.Forms.Label()
        CType(Me.DataGridView1ALLNOBATCH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl21txtentryno
        '
        Me.lbl21txtentryno.AutoSize = True
        Me.lbl21txtentryno.Location = New System.Drawing.Point(10, 11)
        Me.lbl21txtentryno.Name = "lbl21txtentryno"
        Me.lbl21txtentryno.Text = "Entry No"
        '
        'txtentryno
        '
        Me.txtentryno.Location = New System.Drawing.Point(10, 25)
        Me.txtentryno.Name = "txtentryno"
        Me.txtentryno.Size = New System.Drawing.Size(230, 22)
        Me.txtentryno.TabIndex = 0
        '
        'lbl21txtseries
        '
        Me.lbl21txtseries.AutoSize = True
        Me.lbl21txtseries.Location = New System.Drawing.Point(255, 11)
        Me.lbl21txtseries.Name = "lbl21txtseries"
        Me.lbl21txtseries.Text = "Series"
        '
        'txtseries
        '
        Me.txtseries.Location = New System.Drawing.Point(255, 25)
        Me.txtseries.Name = "txtseries"
        Me.txtseries.Size = New System.Drawing.Size(230, 22)
        Me.txtseries.TabIndex = 1
        '
        'lbl21txtinvno
        '
        Me.lbl21txtinvno.AutoSize = True
        Me.lbl21txtinvno.Location = New System.Drawing.Point(500, 11)
        Me.lbl21txtinvno.Name = "lbl21txtinvno"
        Me.lbl21txtinvno.Text = "Inv No"
        '
        'txtinvno
        '
        Me.txtinvno.Location = New System.Drawing.Point(500, 25)
        Me.txtinvno.Name = "txtinvno"
        Me.txtinvno.Size = New System.Drawing.Size(230, 22)
        Me.txtinvno.TabIndex = 2
        '
        'lbl21txtname
        '
        Me.lbl21txtname.AutoSize = True
        Me.lbl21txtname.Location = New System.Drawing.Point(745, 11)
        Me.lbl21txtname.Name = "lbl21txtname"
        Me.lbl21txtname.Text = "Name"
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(745, 25)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(230, 22)
        Me.txtname.TabIndex = 3
        '
        'lbl21txtaddress1
        '
        Me.lbl21txtaddress1.AutoSize = True
        Me.lbl21txtaddress1.Location = New System.Drawing.Point(10, 56)
        Me.lbl21txtaddress1.Name = "lbl21txtaddress1"
        Me.lbl21txtaddress1.Text = "Address1"
        '
        'txtaddress1
        '
        Me.txtaddress1.Location = New System.Drawing.Point(10, 70)
        Me.txtaddress1.Name = "txtaddress1"
        Me.txtaddress1.Size = New System.Drawing.Size(230, 22)
        Me.txtaddress1.TabIndex = 4
        '
        'lbl21txtaddress2
        '
        Me.lbl21txtaddress2.AutoSize = True
        Me.lbl21txtaddress2.Location = New System.Drawing.Point(255, 56)
        Me.lbl21txtaddress2.Name = "lbl21txtaddress2"
        Me.lbl21txtaddress2.Text = "Address2"
        '
        'txtaddress2
        '
        Me.txtaddress2.Location = New System.Drawing.Point(255, 70)
        Me.txtaddress2.Name = "txtaddress2"
        Me.txtaddress2.Size = New System.Drawing.Size(230, 22)
        Me.txtaddress2.TabIndex = 5
        '
        'lbl21txtmobno
        '
        Me.lbl21txtmobno.AutoSize = True
        Me.lbl21txtmobno.Location = New System.Drawing.Point(500, 56)
        Me.lbl21txtmobno.Name = "lbl21txtmobno"
        Me.lbl21txtmobno.Text = "Mobile No"
        '
        'txtmobno
        '
        Me.txtmobno.Location = New System.Drawing.Point(500, 70)
        Me.txtmobno.Name = "txtmobno"
        Me.txtmobno.Size = New System.Drawing.Size(230, 22)
        Me.txtmobno.TabIndex = 6
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(745, 70)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(230, 28)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'lbl21cmbinvformat
        '
        Me.lbl21cmbinvformat.AutoSize = True
        Me.lbl21cmbinvformat.Location = New System.Drawing.Point(10, 101)
        Me.lbl21cmbinvformat.Name = "lbl21cmbinvformat"
        Me.lbl21cmbinvformat.Text = "Inv Format"
        '
        'cmbinvformat
        '
        Me.cmbinvformat.Location = New System.Drawing.Point(10, 115)
        Me.cmbinvformat.Name = "cmbinvformat"
        Me.cmbinvformat.Size = New System.Drawing.Size(230, 22)
        Me.cmbinvformat.TabIndex = 8
        '
        'lbl21txtpartybalance
        '
        Me.lbl21txtpartybalance.AutoSize = True
        Me.lbl21txtpartybalance.Location = New System.Drawing.Point(255, 101)
        Me.lbl21txtpartybalance.Name = "lbl21txtpartybalance"
        Me.lbl21txtpartybalance.Text = "Party Balance"
        '
        'txtpartybalance
        '
        Me.txtpartybalance.Location = New System.Drawing.Point(255, 115)
        Me.txtpartybalance.Name = "txtpartybalance"
        Me.txtpartybalance.Size = New System.Drawing.Size(230, 22)
        Me.txtpartybalance.TabIndex = 9
        '
        'lbl21txtproductname
        '
        Me.lbl21txtproductname.AutoSize = True
        Me.lbl21txtproductname.Location = New System.Drawing.Point(500, 101)
        Me.lbl21txtproductname.Name = "lbl21txtproductname"
        Me.lbl21txtproductname.Text = "Product Name"
        '
        'txtproductname
        '
        Me.txtproductname.Location = New System.Drawing.Point(500, 115)
        Me.txtproductname.Name = "txtproductname"
        Me.txtproductname.Size = New System.Drawing.Size(230, 22)
        Me.txtproductname.TabIndex = 10
        '
        'lbl21txtbatchno
        '
        Me.lbl21txtbatchno.AutoSize = True
        Me.lbl21txtbatchno.Location = New System.Drawing.Point(745, 101)
        Me.lbl21txtbatchno.Name = "lbl21txtbatchno"
        Me.lbl21txtbatchno.Text = "Batch No"
        '
        'txtbatchno
        '
        Me.txtbatchno.Location = New System.Drawing.Point(745, 115)
        Me.txtbatchno.Name = "txtbatchno"
        Me.txtbatchno.Size = New System.Drawing.Size(230, 22)
        Me.txtbatchno.TabIndex = 11
        '
        'lblsearchitemtype
        '
        Me.lblsearchitemtype.Location = New System.Drawing.Point(10, 160)
        Me.lblsearchitemtype.Name = "lblsearchitemtype"
        Me.lblsearchitemtype.Size = New System.Drawing.Size(230, 20)
        Me.lblsearchitemtype.TabIndex = 12
        Me.lblsearchitemtype.Text = "lblsearchitemtype"
        Me.lblsearchitemtype.AutoSize = False
        '
        'lbl21txtbatchstock
        '
        Me.lbl21txtbatchstock.AutoSize = True
        Me.lbl21txtbatchstock.Location = New System.Drawing.Point(255, 146)
        Me.lbl21txtbatchstock.Name = "lbl21txtbatchstock"
        Me.lbl21txtbatchstock.Text = "Batch Stock"
        '
        'txtbatchstock
        '
        Me.txtbatchstock.Location = New System.Drawing.Point(255, 160)
        Me.txtbatchstock.Name = "txtbatchstock"
        Me.txtbatchstock.Size = New System.Drawing.Size(230, 22)
        Me.txtbatchstock.TabIndex = 13
        '
        'lbl21txtmrp
        '
        Me.lbl21txtmrp.AutoSize = True
        Me.lbl21txtmrp.Location = New System.Drawing.Point(500, 146)
        Me.lbl21txtmrp.Name = "lbl21txtmrp"
        Me.lbl21txtmrp.Text = "MRP"
        '
        'txtmrp
        '
        Me.txtmrp.Location = New System.Drawing.Point(500, 160)
        Me.txtmrp.Name = "txtmrp"
        Me.txtmrp.Size = New System.Drawing.Size(230, 22)
        Me.txtmrp.TabIndex = 14
        '
        'lbl21txtsalerate
        '
        Me.lbl21txtsalerate.AutoSize = True
        Me.lbl21txtsalerate.Location = New System.Drawing.Point(745, 146)
        Me.lbl21txtsalerate.Name = "lbl21txtsalerate"
        Me.lbl21txtsalerate.Text = "Sale Rate"
        '
        'txtsalerate
        '
        Me.txtsalerate.Location = New System.Drawing.Point(745, 160)
        Me.txtsalerate.Name = "txtsalerate"
        Me.txtsalerate.Size = New System.Drawing.Size(230, 22)
        Me.txtsalerate.TabIndex = 15
        '
        'lbl21txttax
        '
        Me.lbl21txttax.AutoSize = True
        Me.lbl21txttax.Location = New System.Drawing.Point(10, 191)
        Me.lbl21txttax.Name = "lbl21txttax"
        Me.lbl21txttax.Text = "Tax"
        '
        'txttax
        '
        Me.txttax.Location = New System.Drawing.Point(10, 205)
        Me.txttax.Name = "txttax"
        Me.txttax.Size = New System.Drawing.Size(230, 22)
        Me.txttax.TabIndex = 16
        '
        'lbl21txtpurrateiteminfo
        '
        Me.lbl21txtpurrateiteminfo.AutoSize = True
        Me.lbl21txtpurrateiteminfo.Location = New System.Drawing.Point(255, 191)
        Me.lbl21txtpurrateiteminfo.Name = "lbl21txtpurrateiteminfo"
        Me.lbl21txtpurrateiteminfo.Text = "Purchase Rate Item Info"
        '
        'txtpurrateiteminfo
        '
        Me.txtpurrateiteminfo.Location = New System.Drawing.Point(255, 205)
        Me.txtpurrateiteminfo.Name = "txtpurrateiteminfo"
        Me.txtpurrateiteminfo.Size = New System.Drawing.Size(230, 22)
        Me.txtpurrateiteminfo.TabIndex = 17
        '
        'lbl21txtreceiveamt
        '
        Me.lbl21txtreceiveamt.AutoSize = True
        Me.lbl21txtreceiveamt.Location = New System.Drawing.Point(500, 191)
        Me.lbl21txtreceiveamt.Name = "lbl21txtreceiveamt"
        Me.lbl21txtreceiveamt.Text = "Receive Amount"
        '
        'txtreceiveamt
        '
        Me.txtreceiveamt.Location = New System.Drawing.Point(500, 205)
        Me.txtreceiveamt.Name = "txtreceiveamt"
        Me.txtreceiveamt.Size = New System.Drawing.Size(230, 22)
        Me.txtreceiveamt.TabIndex = 18
        '
        'lbl21DATETIMEPIKERreg
        '
        Me.lbl21DATETIMEPIKERreg.AutoSize = True
        Me.lbl21DATETIMEPIKERreg.Location = New System.Drawing.Point(745, 191)
        Me.lbl21DATETIMEPIKERreg.Name = "lbl21DATETIMEPIKERreg"
        Me.lbl21DATETIMEPIKERreg.Text = "Reg"
        '
        'DATETIMEPIKERreg
        '
        Me.DATETIMEPIKERreg.Location = New System.Drawing.Point(745, 205)
        Me.DATETIMEPIKERreg.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DATETIMEPIKERreg.Name = "DATETIMEPIKERreg"
        Me.DATETIMEPIKERreg.Size = New System.Drawing.Size(230, 22)
        Me.DATETIMEPIKERreg.TabIndex = 19
        '
        'lbl21txttime
        '
        Me.lbl21txttime.AutoSize = True
        Me.lbl21txttime.Location = New System.Drawing.Point(10, 236)
        Me.lbl21txttime.Name = "lbl21txttime"
        Me.lbl21txttime.Text = "Time"
        '
        'txttime
        '
        Me.txttime.Location = New System.Drawing.Point(10, 250)
        Me.txttime.Name = "txttime"
        Me.txttime.Size = New System.Drawing.Size(230, 22)
        Me.txttime.TabIndex = 20
        '
        'lbl21cmbrefby
        '
        Me.lbl21cmbrefby.AutoSize = True
        Me.lbl21cmbrefby.Location = New System.Drawing.Point(255, 236)
        Me.lbl21cmbrefby.Name = "lbl21cmbrefby"
        Me.lbl21cmbrefby.Text = "Ref. By"
        '
        'cmbrefby
        '
        Me.cmbrefby.Location = New System.Drawing.Point(255, 250)
        Me.cmbrefby.Name = "cmbrefby"
        Me.cmbrefby.Size = New System.Drawing.Size(230, 22)
        Me.cmbrefby.TabIndex = 21
        '
        'lbl21txtnotes
        '
        Me.lbl21txtnotes.AutoSize = True
        Me.lbl21txtnotes.Location = New System.Drawing.Point(500, 236)
        Me.lbl21txtnotes.Name = "lbl21txtnotes"
        Me.lbl21txtnotes.Text = "Notes"
        '
        'txtnotes
        '
        Me.txtnotes.Location = New System.Drawing.Point(500, 250)
        Me.txtnotes.Name = "txtnotes"
        Me.txtnotes.Size = New System.Drawing.Size(230, 22)
        Me.txtnotes.TabIndex = 22
        '
        'lbl21txtamt
        '
        Me.lbl21txtamt.AutoSize = True
        Me.lbl21txtamt.Location = New System.Drawing.Point(745, 236)
        Me.lbl21txtamt.Name = "lbl21txtamt"
        Me.lbl21txtamt.Text = "Amount"
        '
        'txtamt
        '
        Me.txtamt.Location = New System.Drawing.Point(745, 250)
        Me.txtamt.Name = "txtamt"
        Me.txtamt.Size = New System.Drawing.Size(230, 22)
        Me.txtamt.TabIndex = 23
        '
        'lbl21txtdis
        '
        Me.lbl21txtdis.AutoSize = True
        Me.lbl21txtdis.Location = New System.Drawing.Point(10, 281)
        Me.lbl21txtdis.Name = "lbl21txtdis"
        Me.lbl21txtdis.Text = "Discount"
        '
        'txtdis
        '
        Me.txtdis.Location = New System.Drawing.Point(10, 295)
        Me.txtdis.Name = "txtdis"
        Me.txtdis.Size = New System.Drawing.Size(230, 22)
        Me.txtdis.TabIndex = 24
        '
        'lbl21txtadj
        '
        Me.lbl21txtadj.AutoSize = True
        Me.lbl21txtadj.Location = New System.Drawing.Point(255, 281)
        Me.lbl21txtadj.Name = "lbl21txtadj"
        Me.lbl21txtadj.Text = "Adj"
        '
        'txtadj
        '
        Me.txtadj.Location = New System.Drawing.Point(255, 295)
        Me.txtadj.Name = "txtadj"
        Me.txtadj.Size = New System.Drawing.Size(230, 22)
        Me.txtadj.TabIndex = 25
        '
        'lbl21txtfrieghtamt
        '
        Me.lbl21txtfrieghtamt.AutoSize = True
        Me.lbl21txtfrieghtamt.Location = New System.Drawing.Point(500, 281)
        Me.lbl21txtfrieghtamt.Name = "lbl21txtfrieghtamt"
        Me.lbl21txtfrieghtamt.Text = "Frieght Amount"
        '
        'txtfrieghtamt
        '
        Me.txtfrieghtamt.Location = New System.Drawing.Point(500, 295)
        Me.txtfrieghtamt.Name = "txtfrieghtamt"
        Me.txtfrieghtamt.Size = New System.Drawing.Size(230, 22)
        Me.txtfrieghtamt.TabIndex = 26
        '
        'lbl21txtcashdisper
        '
        Me.lbl21txtcashdisper.AutoSize = True
        Me.lbl21txtcashdisper.Location = New System.Drawing.Point(745, 281)
        Me.lbl21txtcashdisper.Name = "lbl21txtcashdisper"
        Me.lbl21txtcashdisper.Text = "Cash Discount %"
        '
        'txtcashdisper
        '
        Me.txtcashdisper.Location = New System.Drawing.Point(745, 295)
        Me.txtcashdisper.Name = "txtcashdisper"
        Me.txtcashdisper.Size = New System.Drawing.Size(230, 22)
        Me.txtcashdisper.TabIndex = 27
        '
        'lbl21txtcashdisamt
        '
        Me.lbl21txtcashdisamt.AutoSize = True
        Me.lbl21txtcashdisamt.Location = New System.Drawing.Point(10, 326)
        Me.lbl21txtcashdisamt.Name = "lbl21txtcashdisamt"
        Me.lbl21txtcashdisamt.Text = "Cash Discount Amount"
        '
        'txtcashdisamt
        '
        Me.txtcashdisamt.Location = New System.Drawing.Point(10, 340)
        Me.txtcashdisamt.Name = "txtcashdisamt"
        Me.txtcashdisamt.Size = New System.Drawing.Size(230, 22)
        Me.txtcashdisamt.TabIndex = 28
        '
        'lbl21txtrounded
        '
        Me.lbl21txtrounded.AutoSize = True
        Me.lbl21txtrounded.Location = New System.Drawing.Point(255, 326)
        Me.lbl21txtrounded.Name = "lbl21txtrounded"
        Me.lbl21txtrounded.Text = "Rounded"
        '
        'txtrounded
        '
        Me.txtrounded.Location = New System.Drawing.Point(255, 340)
        Me.txtrounded.Name = "txtrounded"
        Me.txtrounded.Size = New System.Drawing.Size(230, 22)
        Me.txtrounded.TabIndex = 29
        '
        'lbl21txtnetamt
        '
        Me.lbl21txtnetamt.AutoSize = True
        Me.lbl21txtnetamt.Location = New System.Drawing.Point(500, 326)
        Me.lbl21txtnetamt.Name = "lbl21txtnetamt"
        Me.lbl21txtnetamt.Text = "Net Amount"
        '
        'txtnetamt
        '
        Me.txtnetamt.Location = New System.Drawing.Point(500, 340)
        Me.txtnetamt.Name = "txtnetamt"
        Me.txtnetamt.Size = New System.Drawing.Size(230, 22)
        Me.txtnetamt.TabIndex = 30
        '
        'lbl21cmbinvmode
        '
        Me.lbl21cmbinvmode.AutoSize = True
        Me.lbl21cmbinvmode.Location = New System.Drawing.Point(745, 326)
        Me.lbl21cmbinvmode.Name = "lbl21cmbinvmode"
        Me.lbl21cmbinvmode.Text = "Inv Mode"
        '
        'cmbinvmode
        '
        Me.cmbinvmode.Location = New System.Drawing.Point(745, 340)
        Me.cmbinvmode.Name = "cmbinvmode"
        Me.cmbinvmode.Size = New System.Drawing.Size(230, 22)
        Me.cmbinvmode.TabIndex = 31
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(10, 370)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(230, 28)
        Me.Button1.TabIndex = 32
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(255, 370)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(230, 20)
        Me.Label17.TabIndex = 33
        Me.Label17.Text = "Label17"
        Me.Label17.AutoSize = False
        '
        'Label68
        '
        Me.Label68.Location = New System.Drawing.Point(500, 370)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(230, 20)
        Me.Label68.TabIndex = 34
        Me.Label68.Text = "Label68"
        Me.Label68.AutoSize = False
        '
        'chkestimatebillon
        '
        Me.chkestimatebillon.Location = New System.Drawing.Point(745, 370)
        Me.chkestimatebillon.Name = "chkestimatebillon"
        Me.chkestimatebillon.Size = New System.Drawing.Size(230, 24)
        Me.chkestimatebillon.TabIndex = 35
        Me.chkestimatebillon.Text = "chkestimatebillon"
        '
        'lbl21txtnetamtest
        '
        Me.lbl21txtnetamtest.AutoSize = True
        Me.lbl21txtnetamtest.Location = New System.Drawing.Point(10, 401)
        Me.lbl21txtnetamtest.Name = "lbl21txtnetamtest"
        Me.lbl21txtnetamtest.Text = "Net Amount Est"
        '
        'txtnetamtest
        '
        Me.txtnetamtest.Location = New System.Drawing.Point(10, 415)
        Me.txtnetamtest.Name = "txtnetamtest"
        Me.txtnetamtest.Size = New System.Drawing.Size(230, 22)
        Me.txtnetamtest.TabIndex = 36
        '
        'lbl21txtmrpvalue
        '
        Me.lbl21txtmrpvalue.AutoSize = True
        Me.lbl21txtmrpvalue.Location = New System.Drawing.Point(255, 401)
        Me.lbl21txtmrpvalue.Name = "lbl21txtmrpvalue"
        Me.lbl21txtmrpvalue.Text = "MRP Value"
        '
        'txtmrpvalue
        '
        Me.txtmrpvalue.Location = New System.Drawing.Point(255, 415)
        Me.txtmrpvalue.Name = "txtmrpvalue"
        Me.txtmrpvalue.Size = New System.Drawing.Size(230, 22)
        Me.txtmrpvalue.TabIndex = 37
        '
        'lbl21txttotalqty
        '
        Me.lbl21txttotalqty.AutoSize = True
        Me.lbl21txttotalqty.Location = New System.Drawing.Point(500, 401)
        Me.lbl21txttotalqty.Name = "lbl21txttotalqty"
        Me.lbl21txttotalqty.Text = "Total Qty"
        '
        'txttotalqty
        '
        Me.txttotalqty.Location = New System.Drawing.Point(500, 415)
        Me.txttotalqty.Name = "txttotalqty"
        Me.txttotalqty.Size = New System.Drawing.Size(230, 22)
        Me.txttotalqty.TabIndex = 38
        '
        'RichTextBox2shipto
        '
        Me.RichTextBox2shipto.Location = New System.Drawing.Point(745, 415)
        Me.RichTextBox2shipto.Name = "RichTextBox2shipto"
        Me.RichTextBox2shipto.Size = New System.Drawing.Size(230, 22)
        Me.RichTextBox2shipto.TabIndex = 39
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(10, 460)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(230, 24)
        Me.CheckBox1.TabIndex = 40
        Me.CheckBox1.Text = "CheckBox1"
        '
        'lblinvnoest
        '
        Me.lblinvnoest.Location = New System.Drawing.Point(255, 460)
        Me.lblinvnoest.Name = "lblinvnoest"
        Me.lblinvnoest.Size = New System.Drawing.Size(230, 20)
        Me.lblinvnoest.TabIndex = 41
        Me.lblinvnoest.Text = "lblinvnoest"
        Me.lblinvnoest.AutoSize = False
        '
        'lbl21txttotalamtest
        '
        Me.lbl21txttotalamtest.AutoSize = True
        Me.lbl21txttotalamtest.Location = New System.Drawing.Point(500, 446)
        Me.lbl21txttotalamtest.Name = "lbl21txttotalamtest"
        Me.lbl21txttotalamtest.Text = "Totalamt Est"
        '
        'txttotalamtest
        '
        Me.txttotalamtest.Location = New System.Drawing.Point(500, 460)
        Me.txttotalamtest.Name = "txttotalamtest"
        Me.txttotalamtest.Size = New System.Drawing.Size(230, 22)
        Me.txttotalamtest.TabIndex = 42
        '
        'lbl21txttotaldisest
        '
        Me.lbl21txttotaldisest.AutoSize = True
        Me.lbl21txttotaldisest.Location = New System.Drawing.Point(745, 446)
        Me.lbl21txttotaldisest.Name = "lbl21txttotaldisest"
        Me.lbl21txttotaldisest.Text = "Total Discount Est"
        '
        'txttotaldisest
        '
        Me.txttotaldisest.Location = New System.Drawing.Point(745, 460)
        Me.txttotaldisest.Name = "txttotaldisest"
        Me.txttotaldisest.Size = New System.Drawing.Size(230, 22)
        Me.txttotaldisest.TabIndex = 43
        '
        'lbl21txttotaltaxest
        '
        Me.lbl21txttotaltaxest.AutoSize = True
        Me.lbl21txttotaltaxest.Location = New System.Drawing.Point(10, 491)
        Me.lbl21txttotaltaxest.Name = "lbl21txttotaltaxest"
        Me.lbl21txttotaltaxest.Text = "Total Tax Est"
        '
        'txttotaltaxest
        '
        Me.txttotaltaxest.Location = New System.Drawing.Point(10, 505)
        Me.txttotaltaxest.Name = "txttotaltaxest"
        Me.txttotaltaxest.Size = New System.Drawing.Size(230, 22)
        Me.txttotaltaxest.TabIndex = 44
        '
        'lbl21txttranportname
        '
        Me.lbl21txttranportname.AutoSize = True
        Me.lbl21txttranportname.Location = New System.Drawing.Point(255, 491)
        Me.lbl21txttranportname.Name = "lbl21txttranportname"
        Me.lbl21txttranportname.Text = "Tranport Name"
        '
        'txttranportname
        '
        Me.txttranportname.Location = New System.Drawing.Point(255, 505)
        Me.txttranportname.Name = "txttranportname"
        Me.txttranportname.Size = New System.Drawing.Size(230, 22)
        Me.txttranportname.TabIndex = 45
        '
        'lbl21txtvehicalno
        '
        Me.lbl21txtvehicalno.AutoSize = True
        Me.lbl21txtvehicalno.Location = New System.Drawing.Point(500, 491)
        Me.lbl21txtvehicalno.Name = "lbl21txtvehicalno"
        Me.lbl21txtvehicalno.Text = "Vehical No"
        '
        'txtvehicalno
        '
        Me.txtvehicalno.Location = New System.Drawing.Point(500, 505)
        Me.txtvehicalno.Name = "txtvehicalno"
        Me.txtvehicalno.Size = New System.Drawing.Size(230, 22)
        Me.txtvehicalno.TabIndex = 46
        '
        'lbl21txtewaybillno
        '
        Me.lbl21txtewaybillno.AutoSize = True
        Me.lbl21txtewaybillno.Location = New System.Drawing.Point(745, 491)
        Me.lbl21txtewaybillno.Name = "lbl21txtewaybillno"
        Me.lbl21txtewaybillno.Text = "Ewaybillno"
        '
        'txtewaybillno
        '
        Me.txtewaybillno.Location = New System.Drawing.Point(745, 505)
        Me.txtewaybillno.Name = "txtewaybillno"
        Me.txtewaybillno.Size = New System.Drawing.Size(230, 22)
        Me.txtewaybillno.TabIndex = 47
        '
        'lbl21txtorderno
        '
        Me.lbl21txtorderno.AutoSize = True
        Me.lbl21txtorderno.Location = New System.Drawing.Point(10, 536)
        Me.lbl21txtorderno.Name = "lbl21txtorderno"
        Me.lbl21txtorderno.Text = "Order No"
        '
        'txtorderno
        '
        Me.txtorderno.Location = New System.Drawing.Point(10, 550)
        Me.txtorderno.Name = "txtorderno"
        Me.txtorderno.Size = New System.Drawing.Size(230, 22)
        Me.txtorderno.TabIndex = 48
        '
        'lbl21txtchallanno
        '
        Me.lbl21txtchallanno.AutoSize = True
        Me.lbl21txtchallanno.Location = New System.Drawing.Point(255, 536)
        Me.lbl21txtchallanno.Name = "lbl21txtchallanno"
        Me.lbl21txtchallanno.Text = "Challan No"
        '
        'txtchallanno
        '
        Me.txtchallanno.Location = New System.Drawing.Point(255, 550)
        Me.txtchallanno.Name = "txtchallanno"
        Me.txtchallanno.Size = New System.Drawing.Size(230, 22)
        Me.txtchallanno.TabIndex = 49
        '
        'lbl21txtroadpermitno
        '
        Me.lbl21txtroadpermitno.AutoSize = True
        Me.lbl21txtroadpermitno.Location = New System.Drawing.Point(500, 536)
        Me.lbl21txtroadpermitno.Name = "lbl21txtroadpermitno"
        Me.lbl21txtroadpermitno.Text = "Road Permit No"
        '
        'txtroadpermitno
        '
        Me.txtroadpermitno.Location = New System.Drawing.Point(500, 550)
        Me.txtroadpermitno.Name = "txtroadpermitno"
        Me.txtroadpermitno.Size = New System.Drawing.Size(230, 22)
        Me.txtroadpermitno.TabIndex = 50
        '
        'lbl21txtdispatchdocno
        '
        Me.lbl21txtdispatchdocno.AutoSize = True
        Me.lbl21txtdispatchdocno.Location = New System.Drawing.Point(745, 536)
        Me.lbl21txtdispatchdocno.Name = "lbl21txtdispatchdocno"
        Me.lbl21txtdispatchdocno.Text = "Dispatch Doc No"
        '
        'txtdispatchdocno
        '
        Me.txtdispatchdocno.Location = New System.Drawing.Point(745, 550)
        Me.txtdispatchdocno.Name = "txtdispatchdocno"
        Me.txtdispatchdocno.Size = New System.Drawing.Size(230, 22)
        Me.txtdispatchdocno.TabIndex = 51
        '
        'lbl21txtdispatchthrough
        '
        Me.lbl21txtdispatchthrough.AutoSize = True
        Me.lbl21txtdispatchthrough.Location = New System.Drawing.Point(10, 581)
        Me.lbl21txtdispatchthrough.Name = "lbl21txtdispatchthrough"
        Me.lbl21txtdispatchthrough.Text = "Dispatch Through"
        '
        'txtdispatchthrough
        '
        Me.txtdispatchthrough.Location = New System.Drawing.Point(10, 595)
        Me.txtdispatchthrough.Name = "txtdispatchthrough"
        Me.txtdispatchthrough.Size = New System.Drawing.Size(230, 22)
        Me.txtdispatchthrough.TabIndex = 52
        '
        'lbl21txtdestination
        '
        Me.lbl21txtdestination.AutoSize = True
        Me.lbl21txtdestination.Location = New System.Drawing.Point(255, 581)
        Me.lbl21txtdestination.Name = "lbl21txtdestination"
        Me.lbl21txtdestination.Text = "Destination"
        '
        'txtdestination
        '
        Me.txtdestination.Location = New System.Drawing.Point(255, 595)
        Me.txtdestination.Name = "txtdestination"
        Me.txtdestination.Size = New System.Drawing.Size(230, 22)
        Me.txtdestination.TabIndex = 53
        '
        'lbl21txttermofdelivery
        '
        Me.lbl21txttermofdelivery.AutoSize = True
        Me.lbl21txttermofdelivery.Location = New System.Drawing.Point(500, 581)
        Me.lbl21txttermofdelivery.Name = "lbl21txttermofdelivery"
        Me.lbl21txttermofdelivery.Text = "Term Of Delivery"
        '
        'txttermofdelivery
        '
        Me.txttermofdelivery.Location = New System.Drawing.Point(500, 595)
        Me.txttermofdelivery.Name = "txttermofdelivery"
        Me.txttermofdelivery.Size = New System.Drawing.Size(230, 22)
        Me.txttermofdelivery.TabIndex = 54
        '
        'btndel
        '
        Me.btndel.Location = New System.Drawing.Point(745, 595)
        Me.btndel.Name = "btndel"
        Me.btndel.Size = New System.Drawing.Size(230, 28)
        Me.btndel.TabIndex = 55
        Me.btndel.Text = "btndel"
        Me.btndel.UseVisualStyleBackColor = True
        Me.btndel.Visible = False
        '
        'lbl21txtgstno
        '
        Me.lbl21txtgstno.AutoSize = True
        Me.lbl21txtgstno.Location = New System.Drawing.Point(10, 626)
        Me.lbl21txtgstno.Name = "lbl21txtgstno"
        Me.lbl21txtgstno.Text = "GST No"
        '
        'txtgstno
        '
        Me.txtgstno.Location = New System.Drawing.Point(10, 640)
        Me.txtgstno.Name = "txtgstno"
        Me.txtgstno.Size = New System.Drawing.Size(230, 22)
        Me.txtgstno.TabIndex = 56
        '
        'DataGridView1ALLNOBATCH
        '
        Me.DataGridView1ALLNOBATCH.AllowUserToAddRows = False
        Me.DataGridView1ALLNOBATCH.ColumnCount = 13
        Me.DataGridView1ALLNOBATCH.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1ALLNOBATCH.Location = New System.Drawing.Point(10, 680)
        Me.DataGridView1ALLNOBATCH.Name = "DataGridView1ALLNOBATCH"
        Me.DataGridView1ALLNOBATCH.Size = New System.Drawing.Size(980, 250)
        Me.DataGridView1ALLNOBATCH.TabIndex = 57
        Me.DataGridView1ALLNOBATCH.Visible = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnCount = 33
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(10, 940)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(980, 250)
        Me.DataGridView1.TabIndex = 58
        '
        'saleentrywho
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1000, 910)
        Me.Controls.Add(Me.txtgstno)
        Me.Controls.Add(Me.lbl21txtgstno)
        Me.Controls.Add(Me.btndel)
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
        Me.Controls.Add(Me.txttotaltaxest)
        Me.Controls.Add(Me.lbl21txttotaltaxest)
        Me.Controls.Add(Me.txttotaldisest)
        Me.Controls.Add(Me.lbl21txttotaldisest)
        Me.Controls.Add(Me.txttotalamtest)
        Me.Controls.Add(Me.lbl21txttotalamtest)
        Me.Controls.Add(Me.lblinvnoest)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.RichTextBox2shipto)
        Me.Controls.Add(Me.txttotalqty)
        Me.Controls.Add(Me.lbl21txttotalqty)
        Me.Controls.Add(Me.txtmrpvalue)
        Me.Controls.Add(Me.lbl21txtmrpvalue)
        Me.Controls.Add(Me.txtnetamtest)
        Me.Controls.Add(Me.lbl21txtnetamtest)
        Me.Controls.Add(Me.chkestimatebillon)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.cmbinvmode)
        Me.Controls.Add(Me.lbl21cmbinvmode)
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
        Me.Controls.Add(Me.txtdis)
        Me.Controls.Add(Me.lbl21txtdis)
        Me.Controls.Add(Me.txtamt)
        Me.Controls.Add(Me.lbl21txtamt)
        Me.Controls.Add(Me.txtnotes)
        Me.Controls.Add(Me.lbl21txtnotes)
        Me.Controls.Add(Me.cmbrefby)
        Me.Controls.Add(Me.lbl21cmbrefby)
        Me.Controls.Add(Me.txttime)
        Me.Controls.Add(Me.lbl21txttime)
        Me.Controls.Add(Me.DATETIMEPIKERreg)
        Me.Controls.Add(Me.lbl21DATETIMEPIKERreg)
        Me.Controls.Add(Me.txtreceiveamt)
        Me.Controls.Add(Me.lbl21txtreceiveamt)
        Me.Controls.Add(Me.txtpurrateiteminfo)
        Me.Controls.Add(Me.lbl21txtpurrateiteminfo)
        Me.Controls.Add(Me.txttax)
        Me.Controls.Add(Me.lbl21txttax)
        Me.Controls.Add(Me.txtsalerate)
        Me.Controls.Add(Me.lbl21txtsalerate)
        Me.Controls.Add(Me.txtmrp)
        Me.Controls.Add(Me.lbl21txtmrp)
        Me.Controls.Add(Me.txtbatchstock)
        Me.Controls.Add(Me.lbl21txtbatchstock)
        Me.Controls.Add(Me.lblsearchitemtype)
        Me.Controls.Add(Me.txtbatchno)
        Me.Controls.Add(Me.lbl21txtbatchno)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.DataGridView1ALLNOBATCH)
        Me.Controls.Add(Me.txtproductname)
        Me.Controls.Add(Me.lbl21txtproductname)
        Me.Controls.Add(Me.txtpartybalance)
        Me.Controls.Add(Me.lbl21txtpartybalance)
        Me.Controls.Add(Me.cmbinvformat)
        Me.Controls.Add(Me.lbl21cmbinvformat)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.txtmobno)
        Me.Controls.Add(Me.lbl21txtmobno)
        Me.Controls.Add(Me.txtaddress2)
        Me.Controls.Add(Me.lbl21txtaddress2)
        Me.Controls.Add(Me.txtaddress1)
        Me.Controls.Add(Me.lbl21txtaddress1)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.lbl21txtname)
        Me.Controls.Add(Me.txtinvno)
        Me.Controls.Add(Me.lbl21txtinvno)
        Me.Controls.Add(Me.txtseries)
        Me.Controls.Add(Me.lbl21txtseries)
        Me.Controls.Add(Me.txtentryno)
        Me.Controls.Add(Me.lbl21txtentryno)
        Me.Name = "saleentrywho"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "saleentrywho"
        CType(Me.DataGridView1ALLNOBATCH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl21txtentryno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtseries As System.Windows.Forms.Label
    Friend WithEvents lbl21txtinvno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtaddress1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtaddress2 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmobno As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbinvformat As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpartybalance As System.Windows.Forms.Label
    Friend WithEvents lbl21txtproductname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtbatchno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtbatchstock As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmrp As System.Windows.Forms.Label
    Friend WithEvents lbl21txtsalerate As System.Windows.Forms.Label
    Friend WithEvents lbl21txttax As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpurrateiteminfo As System.Windows.Forms.Label
    Friend WithEvents lbl21txtreceiveamt As System.Windows.Forms.Label
    Friend WithEvents lbl21DATETIMEPIKERreg As System.Windows.Forms.Label
    Friend WithEvents lbl21txttime As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrefby As System.Windows.Forms.Label
    Friend WithEvents lbl21txtnotes As System.Windows.Forms.Label
    Friend WithEvents lbl21txtamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdis As System.Windows.Forms.Label
    Friend WithEvents lbl21txtadj As System.Windows.Forms.Label
    Friend WithEvents lbl21txtfrieghtamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcashdisper As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcashdisamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtrounded As System.Windows.Forms.Label
    Friend WithEvents lbl21txtnetamt As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbinvmode As System.Windows.Forms.Label
    Friend WithEvents lbl21txtnetamtest As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmrpvalue As System.Windows.Forms.Label
    Friend WithEvents lbl21txttotalqty As System.Windows.Forms.Label
    Friend WithEvents lbl21txttotalamtest As System.Windows.Forms.Label
    Friend WithEvents lbl21txttotaldisest As System.Windows.Forms.Label
    Friend WithEvents lbl21txttotaltaxest As System.Windows.Forms.Label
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
    Friend WithEvents lbl21txtgstno As System.Windows.Forms.Label
    Friend WithEvents txtentryno As System.Windows.Forms.TextBox
    Friend WithEvents txtseries As System.Windows.Forms.TextBox
    Friend WithEvents txtinvno As System.Windows.Forms.TextBox
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    Friend WithEvents txtaddress1 As System.Windows.Forms.TextBox
    Friend WithEvents txtaddress2 As System.Windows.Forms.TextBox
    Friend WithEvents txtmobno As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents cmbinvformat As System.Windows.Forms.ComboBox
    Friend WithEvents txtpartybalance As System.Windows.Forms.TextBox
    Friend WithEvents txtproductname As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1ALLNOBATCH As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents txtbatchno As System.Windows.Forms.TextBox
    Friend WithEvents lblsearchitemtype As System.Windows.Forms.Label
    Friend WithEvents txtbatchstock As System.Windows.Forms.TextBox
    Friend WithEvents txtmrp As System.Windows.Forms.TextBox
    Friend WithEvents txtsalerate As System.Windows.Forms.TextBox
    Friend WithEvents txttax As System.Windows.Forms.TextBox
    Friend WithEvents txtpurrateiteminfo As System.Windows.Forms.TextBox
    Friend WithEvents txtreceiveamt As System.Windows.Forms.TextBox
    Friend WithEvents DATETIMEPIKERreg As System.Windows.Forms.DateTimePicker
    Friend WithEvents txttime As System.Windows.Forms.TextBox
    Friend WithEvents cmbrefby As System.Windows.Forms.ComboBox
    Friend WithEvents txtnotes As System.Windows.Forms.TextBox
    Friend WithEvents txtamt As System.Windows.Forms.TextBox
    Friend WithEvents txtdis As System.Windows.Forms.TextBox
    Friend WithEvents txtadj As System.Windows.Forms.TextBox
    Friend WithEvents txtfrieghtamt As System.Windows.Forms.TextBox
    Friend WithEvents txtcashdisper As System.Windows.Forms.TextBox
    Friend WithEvents txtcashdisamt As System.Windows.Forms.TextBox
    Friend WithEvents txtrounded As System.Windows.Forms.TextBox
    Friend WithEvents txtnetamt As System.Windows.Forms.TextBox
    Friend WithEvents cmbinvmode As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents chkestimatebillon As System.Windows.Forms.CheckBox
    Friend WithEvents txtnetamtest As System.Windows.Forms.TextBox
    Friend WithEvents txtmrpvalue As System.Windows.Forms.TextBox
    Friend WithEvents txttotalqty As System.Windows.Forms.TextBox
    Friend WithEvents RichTextBox2shipto As System.Windows.Forms.RichTextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents lblinvnoest As System.Windows.Forms.Label
    Friend WithEvents txttotalamtest As System.Windows.Forms.TextBox
    Friend WithEvents txttotaldisest As System.Windows.Forms.TextBox
    Friend WithEvents txttotaltaxest As System.Windows.Forms.TextBox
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
    Friend WithEvents btndel As System.Windows.Forms.Button
    Friend WithEvents txtgstno As System.Windows.Forms.TextBox
End Class
