<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class purchaseentryestimate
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
        Me.txtinvnoauoto = New System.Windows.Forms.TextBox()
        Me.lbl21txtinvnoauoto = New System.Windows.Forms.Label()
        Me.txtinvnoparty = New System.Windows.Forms.TextBox()
        Me.lbl21txtinvnoparty = New System.Windows.Forms.Label()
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
        Me.cmbrefby = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbrefby = New System.Windows.Forms.Label()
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
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Button1save = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Button2update = New System.Windows.Forms.Button()
        Me.btndel = New System.Windows.Forms.Button()
        Me.txtpartybalance = New System.Windows.Forms.TextBox()
        Me.lbl21txtpartybalance = New System.Windows.Forms.Label()
        Me.DateTimePicker2entrydate = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker2entrydate = New System.Windows.Forms.Label()
        Me.txtinvoiceamtmanual = New System.Windows.Forms.TextBox()
        Me.lbl21txtinvoiceamtmanual = New System.Windows.Forms.Label()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.txtproductname = New System.Windows.Forms.TextBox()
        Me.txtbatchno = New System.Windows.Forms.TextBox()
        Me.txtmrp = New System.Windows.Forms.TextBox()
        Me.txtpurrate = New System.Windows.Forms.TextBox()
        Me.txtqty = New System.Windows.Forms.TextBox()
        Me.txttaxper = New System.Windows.Forms.TextBox()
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
        'lbl21txtinvnoauoto
        '
        Me.lbl21txtinvnoauoto.AutoSize = True
        Me.lbl21txtinvnoauoto.Location = New System.Drawing.Point(255, 11)
        Me.lbl21txtinvnoauoto.Name = "lbl21txtinvnoauoto"
        Me.lbl21txtinvnoauoto.Text = "Invnoauoto"
        '
        'txtinvnoauoto
        '
        Me.txtinvnoauoto.Location = New System.Drawing.Point(255, 25)
        Me.txtinvnoauoto.Name = "txtinvnoauoto"
        Me.txtinvnoauoto.Size = New System.Drawing.Size(230, 22)
        Me.txtinvnoauoto.TabIndex = 1
        '
        'lbl21txtinvnoparty
        '
        Me.lbl21txtinvnoparty.AutoSize = True
        Me.lbl21txtinvnoparty.Location = New System.Drawing.Point(500, 11)
        Me.lbl21txtinvnoparty.Name = "lbl21txtinvnoparty"
        Me.lbl21txtinvnoparty.Text = "Inv No Party"
        '
        'txtinvnoparty
        '
        Me.txtinvnoparty.Location = New System.Drawing.Point(500, 25)
        Me.txtinvnoparty.Name = "txtinvnoparty"
        Me.txtinvnoparty.Size = New System.Drawing.Size(230, 22)
        Me.txtinvnoparty.TabIndex = 2
        '
        'lbl21DATETIMEPIKERreg
        '
        Me.lbl21DATETIMEPIKERreg.AutoSize = True
        Me.lbl21DATETIMEPIKERreg.Location = New System.Drawing.Point(745, 11)
        Me.lbl21DATETIMEPIKERreg.Name = "lbl21DATETIMEPIKERreg"
        Me.lbl21DATETIMEPIKERreg.Text = "Reg"
        '
        'DATETIMEPIKERreg
        '
        Me.DATETIMEPIKERreg.Location = New System.Drawing.Point(745, 25)
        Me.DATETIMEPIKERreg.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DATETIMEPIKERreg.Name = "DATETIMEPIKERreg"
        Me.DATETIMEPIKERreg.Size = New System.Drawing.Size(230, 22)
        Me.DATETIMEPIKERreg.TabIndex = 3
        '
        'lbl21txttime
        '
        Me.lbl21txttime.AutoSize = True
        Me.lbl21txttime.Location = New System.Drawing.Point(10, 56)
        Me.lbl21txttime.Name = "lbl21txttime"
        Me.lbl21txttime.Text = "Time"
        '
        'txttime
        '
        Me.txttime.Location = New System.Drawing.Point(10, 70)
        Me.txttime.Name = "txttime"
        Me.txttime.Size = New System.Drawing.Size(230, 22)
        Me.txttime.TabIndex = 4
        '
        'lbl21txtname
        '
        Me.lbl21txtname.AutoSize = True
        Me.lbl21txtname.Location = New System.Drawing.Point(255, 56)
        Me.lbl21txtname.Name = "lbl21txtname"
        Me.lbl21txtname.Text = "Name"
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(255, 70)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(230, 22)
        Me.txtname.TabIndex = 5
        '
        'lbl21txtaddress1
        '
        Me.lbl21txtaddress1.AutoSize = True
        Me.lbl21txtaddress1.Location = New System.Drawing.Point(500, 56)
        Me.lbl21txtaddress1.Name = "lbl21txtaddress1"
        Me.lbl21txtaddress1.Text = "Address1"
        '
        'txtaddress1
        '
        Me.txtaddress1.Location = New System.Drawing.Point(500, 70)
        Me.txtaddress1.Name = "txtaddress1"
        Me.txtaddress1.Size = New System.Drawing.Size(230, 22)
        Me.txtaddress1.TabIndex = 6
        '
        'lbl21txtaddress2
        '
        Me.lbl21txtaddress2.AutoSize = True
        Me.lbl21txtaddress2.Location = New System.Drawing.Point(745, 56)
        Me.lbl21txtaddress2.Name = "lbl21txtaddress2"
        Me.lbl21txtaddress2.Text = "Address2"
        '
        'txtaddress2
        '
        Me.txtaddress2.Location = New System.Drawing.Point(745, 70)
        Me.txtaddress2.Name = "txtaddress2"
        Me.txtaddress2.Size = New System.Drawing.Size(230, 22)
        Me.txtaddress2.TabIndex = 7
        '
        'lbl21txtmobno
        '
        Me.lbl21txtmobno.AutoSize = True
        Me.lbl21txtmobno.Location = New System.Drawing.Point(10, 101)
        Me.lbl21txtmobno.Name = "lbl21txtmobno"
        Me.lbl21txtmobno.Text = "Mobile No"
        '
        'txtmobno
        '
        Me.txtmobno.Location = New System.Drawing.Point(10, 115)
        Me.txtmobno.Name = "txtmobno"
        Me.txtmobno.Size = New System.Drawing.Size(230, 22)
        Me.txtmobno.TabIndex = 8
        '
        'lbl21cmbrefby
        '
        Me.lbl21cmbrefby.AutoSize = True
        Me.lbl21cmbrefby.Location = New System.Drawing.Point(255, 101)
        Me.lbl21cmbrefby.Name = "lbl21cmbrefby"
        Me.lbl21cmbrefby.Text = "Ref. By"
        '
        'cmbrefby
        '
        Me.cmbrefby.Location = New System.Drawing.Point(255, 115)
        Me.cmbrefby.Name = "cmbrefby"
        Me.cmbrefby.Size = New System.Drawing.Size(230, 22)
        Me.cmbrefby.TabIndex = 9
        '
        'lbl21txtnotes
        '
        Me.lbl21txtnotes.AutoSize = True
        Me.lbl21txtnotes.Location = New System.Drawing.Point(500, 101)
        Me.lbl21txtnotes.Name = "lbl21txtnotes"
        Me.lbl21txtnotes.Text = "Notes"
        '
        'txtnotes
        '
        Me.txtnotes.Location = New System.Drawing.Point(500, 115)
        Me.txtnotes.Name = "txtnotes"
        Me.txtnotes.Size = New System.Drawing.Size(230, 22)
        Me.txtnotes.TabIndex = 10
        '
        'lbl21txtamt
        '
        Me.lbl21txtamt.AutoSize = True
        Me.lbl21txtamt.Location = New System.Drawing.Point(745, 101)
        Me.lbl21txtamt.Name = "lbl21txtamt"
        Me.lbl21txtamt.Text = "Amount"
        '
        'txtamt
        '
        Me.txtamt.Location = New System.Drawing.Point(745, 115)
        Me.txtamt.Name = "txtamt"
        Me.txtamt.Size = New System.Drawing.Size(230, 22)
        Me.txtamt.TabIndex = 11
        '
        'lbl21txtdis
        '
        Me.lbl21txtdis.AutoSize = True
        Me.lbl21txtdis.Location = New System.Drawing.Point(10, 146)
        Me.lbl21txtdis.Name = "lbl21txtdis"
        Me.lbl21txtdis.Text = "Discount"
        '
        'txtdis
        '
        Me.txtdis.Location = New System.Drawing.Point(10, 160)
        Me.txtdis.Name = "txtdis"
        Me.txtdis.Size = New System.Drawing.Size(230, 22)
        Me.txtdis.TabIndex = 12
        '
        'lbl21txttax
        '
        Me.lbl21txttax.AutoSize = True
        Me.lbl21txttax.Location = New System.Drawing.Point(255, 146)
        Me.lbl21txttax.Name = "lbl21txttax"
        Me.lbl21txttax.Text = "Tax"
        '
        'txttax
        '
        Me.txttax.Location = New System.Drawing.Point(255, 160)
        Me.txttax.Name = "txttax"
        Me.txttax.Size = New System.Drawing.Size(230, 22)
        Me.txttax.TabIndex = 13
        '
        'lbl21txtadj
        '
        Me.lbl21txtadj.AutoSize = True
        Me.lbl21txtadj.Location = New System.Drawing.Point(500, 146)
        Me.lbl21txtadj.Name = "lbl21txtadj"
        Me.lbl21txtadj.Text = "Adj"
        '
        'txtadj
        '
        Me.txtadj.Location = New System.Drawing.Point(500, 160)
        Me.txtadj.Name = "txtadj"
        Me.txtadj.Size = New System.Drawing.Size(230, 22)
        Me.txtadj.TabIndex = 14
        '
        'lbl21txtfrieghtamt
        '
        Me.lbl21txtfrieghtamt.AutoSize = True
        Me.lbl21txtfrieghtamt.Location = New System.Drawing.Point(745, 146)
        Me.lbl21txtfrieghtamt.Name = "lbl21txtfrieghtamt"
        Me.lbl21txtfrieghtamt.Text = "Frieght Amount"
        '
        'txtfrieghtamt
        '
        Me.txtfrieghtamt.Location = New System.Drawing.Point(745, 160)
        Me.txtfrieghtamt.Name = "txtfrieghtamt"
        Me.txtfrieghtamt.Size = New System.Drawing.Size(230, 22)
        Me.txtfrieghtamt.TabIndex = 15
        '
        'lbl21txtcashdisper
        '
        Me.lbl21txtcashdisper.AutoSize = True
        Me.lbl21txtcashdisper.Location = New System.Drawing.Point(10, 191)
        Me.lbl21txtcashdisper.Name = "lbl21txtcashdisper"
        Me.lbl21txtcashdisper.Text = "Cash Discount %"
        '
        'txtcashdisper
        '
        Me.txtcashdisper.Location = New System.Drawing.Point(10, 205)
        Me.txtcashdisper.Name = "txtcashdisper"
        Me.txtcashdisper.Size = New System.Drawing.Size(230, 22)
        Me.txtcashdisper.TabIndex = 16
        '
        'lbl21txtcashdisamt
        '
        Me.lbl21txtcashdisamt.AutoSize = True
        Me.lbl21txtcashdisamt.Location = New System.Drawing.Point(255, 191)
        Me.lbl21txtcashdisamt.Name = "lbl21txtcashdisamt"
        Me.lbl21txtcashdisamt.Text = "Cash Discount Amount"
        '
        'txtcashdisamt
        '
        Me.txtcashdisamt.Location = New System.Drawing.Point(255, 205)
        Me.txtcashdisamt.Name = "txtcashdisamt"
        Me.txtcashdisamt.Size = New System.Drawing.Size(230, 22)
        Me.txtcashdisamt.TabIndex = 17
        '
        'lbl21txtrounded
        '
        Me.lbl21txtrounded.AutoSize = True
        Me.lbl21txtrounded.Location = New System.Drawing.Point(500, 191)
        Me.lbl21txtrounded.Name = "lbl21txtrounded"
        Me.lbl21txtrounded.Text = "Rounded"
        '
        'txtrounded
        '
        Me.txtrounded.Location = New System.Drawing.Point(500, 205)
        Me.txtrounded.Name = "txtrounded"
        Me.txtrounded.Size = New System.Drawing.Size(230, 22)
        Me.txtrounded.TabIndex = 18
        '
        'lbl21txtnetamt
        '
        Me.lbl21txtnetamt.AutoSize = True
        Me.lbl21txtnetamt.Location = New System.Drawing.Point(745, 191)
        Me.lbl21txtnetamt.Name = "lbl21txtnetamt"
        Me.lbl21txtnetamt.Text = "Net Amount"
        '
        'txtnetamt
        '
        Me.txtnetamt.Location = New System.Drawing.Point(745, 205)
        Me.txtnetamt.Name = "txtnetamt"
        Me.txtnetamt.Size = New System.Drawing.Size(230, 22)
        Me.txtnetamt.TabIndex = 19
        '
        'lbl21txtreceiveamt
        '
        Me.lbl21txtreceiveamt.AutoSize = True
        Me.lbl21txtreceiveamt.Location = New System.Drawing.Point(10, 236)
        Me.lbl21txtreceiveamt.Name = "lbl21txtreceiveamt"
        Me.lbl21txtreceiveamt.Text = "Receive Amount"
        '
        'txtreceiveamt
        '
        Me.txtreceiveamt.Location = New System.Drawing.Point(10, 250)
        Me.txtreceiveamt.Name = "txtreceiveamt"
        Me.txtreceiveamt.Size = New System.Drawing.Size(230, 22)
        Me.txtreceiveamt.TabIndex = 20
        '
        'lbl21cmbinvmode
        '
        Me.lbl21cmbinvmode.AutoSize = True
        Me.lbl21cmbinvmode.Location = New System.Drawing.Point(255, 236)
        Me.lbl21cmbinvmode.Name = "lbl21cmbinvmode"
        Me.lbl21cmbinvmode.Text = "Inv Mode"
        '
        'cmbinvmode
        '
        Me.cmbinvmode.Location = New System.Drawing.Point(255, 250)
        Me.cmbinvmode.Name = "cmbinvmode"
        Me.cmbinvmode.Size = New System.Drawing.Size(230, 22)
        Me.cmbinvmode.TabIndex = 21
        '
        'Button1save
        '
        Me.Button1save.Location = New System.Drawing.Point(500, 250)
        Me.Button1save.Name = "Button1save"
        Me.Button1save.Size = New System.Drawing.Size(230, 28)
        Me.Button1save.TabIndex = 22
        Me.Button1save.Text = "Save"
        Me.Button1save.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(745, 250)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(230, 24)
        Me.CheckBox1.TabIndex = 23
        Me.CheckBox1.Text = "CheckBox1"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(10, 295)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(230, 20)
        Me.Label17.TabIndex = 24
        Me.Label17.Text = "Label17"
        Me.Label17.AutoSize = False
        '
        'Button2update
        '
        Me.Button2update.Location = New System.Drawing.Point(255, 295)
        Me.Button2update.Name = "Button2update"
        Me.Button2update.Size = New System.Drawing.Size(230, 28)
        Me.Button2update.TabIndex = 25
        Me.Button2update.Text = "Update"
        Me.Button2update.UseVisualStyleBackColor = True
        '
        'btndel
        '
        Me.btndel.Location = New System.Drawing.Point(500, 295)
        Me.btndel.Name = "btndel"
        Me.btndel.Size = New System.Drawing.Size(230, 28)
        Me.btndel.TabIndex = 26
        Me.btndel.Text = "btndel"
        Me.btndel.UseVisualStyleBackColor = True
        '
        'lbl21txtpartybalance
        '
        Me.lbl21txtpartybalance.AutoSize = True
        Me.lbl21txtpartybalance.Location = New System.Drawing.Point(745, 281)
        Me.lbl21txtpartybalance.Name = "lbl21txtpartybalance"
        Me.lbl21txtpartybalance.Text = "Party Balance"
        '
        'txtpartybalance
        '
        Me.txtpartybalance.Location = New System.Drawing.Point(745, 295)
        Me.txtpartybalance.Name = "txtpartybalance"
        Me.txtpartybalance.Size = New System.Drawing.Size(230, 22)
        Me.txtpartybalance.TabIndex = 27
        '
        'lbl21DateTimePicker2entrydate
        '
        Me.lbl21DateTimePicker2entrydate.AutoSize = True
        Me.lbl21DateTimePicker2entrydate.Location = New System.Drawing.Point(10, 326)
        Me.lbl21DateTimePicker2entrydate.Name = "lbl21DateTimePicker2entrydate"
        Me.lbl21DateTimePicker2entrydate.Text = "Entry Date"
        '
        'DateTimePicker2entrydate
        '
        Me.DateTimePicker2entrydate.Location = New System.Drawing.Point(10, 340)
        Me.DateTimePicker2entrydate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2entrydate.Name = "DateTimePicker2entrydate"
        Me.DateTimePicker2entrydate.Size = New System.Drawing.Size(230, 22)
        Me.DateTimePicker2entrydate.TabIndex = 28
        '
        'lbl21txtinvoiceamtmanual
        '
        Me.lbl21txtinvoiceamtmanual.AutoSize = True
        Me.lbl21txtinvoiceamtmanual.Location = New System.Drawing.Point(255, 326)
        Me.lbl21txtinvoiceamtmanual.Name = "lbl21txtinvoiceamtmanual"
        Me.lbl21txtinvoiceamtmanual.Text = "Invoice Amount Manual"
        '
        'txtinvoiceamtmanual
        '
        Me.txtinvoiceamtmanual.Location = New System.Drawing.Point(255, 340)
        Me.txtinvoiceamtmanual.Name = "txtinvoiceamtmanual"
        Me.txtinvoiceamtmanual.Size = New System.Drawing.Size(230, 22)
        Me.txtinvoiceamtmanual.TabIndex = 29
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnCount = 28
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(10, 380)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(980, 250)
        Me.DataGridView1.TabIndex = 30
        '
        'txtproductname
        '
        Me.txtproductname.Location = New System.Drawing.Point(10, 520)
        Me.txtproductname.Name = "txtproductname"
        Me.txtproductname.Size = New System.Drawing.Size(150, 22)
        Me.txtproductname.TabIndex = 100
        '
        'txtbatchno
        '
        Me.txtbatchno.Location = New System.Drawing.Point(170, 520)
        Me.txtbatchno.Name = "txtbatchno"
        Me.txtbatchno.Size = New System.Drawing.Size(150, 22)
        Me.txtbatchno.TabIndex = 101
        '
        'txtmrp
        '
        Me.txtmrp.Location = New System.Drawing.Point(330, 520)
        Me.txtmrp.Name = "txtmrp"
        Me.txtmrp.Size = New System.Drawing.Size(150, 22)
        Me.txtmrp.TabIndex = 102
        '
        'txtpurrate
        '
        Me.txtpurrate.Location = New System.Drawing.Point(490, 520)
        Me.txtpurrate.Name = "txtpurrate"
        Me.txtpurrate.Size = New System.Drawing.Size(150, 22)
        Me.txtpurrate.TabIndex = 103
        '
        'txtqty
        '
        Me.txtqty.Location = New System.Drawing.Point(650, 520)
        Me.txtqty.Name = "txtqty"
        Me.txtqty.Size = New System.Drawing.Size(150, 22)
        Me.txtqty.TabIndex = 104
        '
        'txttaxper
        '
        Me.txttaxper.Location = New System.Drawing.Point(810, 520)
        Me.txttaxper.Name = "txttaxper"
        Me.txttaxper.Size = New System.Drawing.Size(150, 22)
        Me.txttaxper.TabIndex = 105
        '
        'purchaseentryestimate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1000, 650)
        Me.Controls.Add(Me.txtinvoiceamtmanual)
        Me.Controls.Add(Me.lbl21txtinvoiceamtmanual)
        Me.Controls.Add(Me.DateTimePicker2entrydate)
        Me.Controls.Add(Me.lbl21DateTimePicker2entrydate)
        Me.Controls.Add(Me.txtpartybalance)
        Me.Controls.Add(Me.lbl21txtpartybalance)
        Me.Controls.Add(Me.btndel)
        Me.Controls.Add(Me.Button2update)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Button1save)
        Me.Controls.Add(Me.txtproductname)
        Me.Controls.Add(Me.txtbatchno)
        Me.Controls.Add(Me.txtmrp)
        Me.Controls.Add(Me.txtpurrate)
        Me.Controls.Add(Me.txtqty)
        Me.Controls.Add(Me.txttaxper)
        Me.Controls.Add(Me.DataGridView1)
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
        Me.Controls.Add(Me.cmbrefby)
        Me.Controls.Add(Me.lbl21cmbrefby)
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
        Me.Controls.Add(Me.txtinvnoparty)
        Me.Controls.Add(Me.lbl21txtinvnoparty)
        Me.Controls.Add(Me.txtinvnoauoto)
        Me.Controls.Add(Me.lbl21txtinvnoauoto)
        Me.Controls.Add(Me.txtentryno)
        Me.Controls.Add(Me.lbl21txtentryno)
        Me.Name = "purchaseentryestimate"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "purchaseentryestimate"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl21txtentryno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtinvnoauoto As System.Windows.Forms.Label
    Friend WithEvents lbl21txtinvnoparty As System.Windows.Forms.Label
    Friend WithEvents lbl21DATETIMEPIKERreg As System.Windows.Forms.Label
    Friend WithEvents lbl21txttime As System.Windows.Forms.Label
    Friend WithEvents lbl21txtname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtaddress1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtaddress2 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmobno As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrefby As System.Windows.Forms.Label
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
    Friend WithEvents lbl21txtpartybalance As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker2entrydate As System.Windows.Forms.Label
    Friend WithEvents lbl21txtinvoiceamtmanual As System.Windows.Forms.Label
    Friend WithEvents txtentryno As System.Windows.Forms.TextBox
    Friend WithEvents txtinvnoauoto As System.Windows.Forms.TextBox
    Friend WithEvents txtinvnoparty As System.Windows.Forms.TextBox
    Friend WithEvents DATETIMEPIKERreg As System.Windows.Forms.DateTimePicker
    Friend WithEvents txttime As System.Windows.Forms.TextBox
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    Friend WithEvents txtaddress1 As System.Windows.Forms.TextBox
    Friend WithEvents txtaddress2 As System.Windows.Forms.TextBox
    Friend WithEvents txtmobno As System.Windows.Forms.TextBox
    Friend WithEvents cmbrefby As System.Windows.Forms.ComboBox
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
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents txtproductname As System.Windows.Forms.TextBox
    Friend WithEvents txtbatchno As System.Windows.Forms.TextBox
    Friend WithEvents txtmrp As System.Windows.Forms.TextBox
    Friend WithEvents txtpurrate As System.Windows.Forms.TextBox
    Friend WithEvents txtqty As System.Windows.Forms.TextBox
    Friend WithEvents txttaxper As System.Windows.Forms.TextBox
    Friend WithEvents Button1save As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Button2update As System.Windows.Forms.Button
    Friend WithEvents btndel As System.Windows.Forms.Button
    Friend WithEvents txtpartybalance As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker2entrydate As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtinvoiceamtmanual As System.Windows.Forms.TextBox
End Class
