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
        Me.txtinvnoauoto = New System.Windows.Forms.TextBox()
        Me.txtinvnoparty = New System.Windows.Forms.TextBox()
        Me.DATETIMEPIKERreg = New System.Windows.Forms.DateTimePicker()
        Me.txttime = New System.Windows.Forms.TextBox()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.txtaddress1 = New System.Windows.Forms.TextBox()
        Me.txtaddress2 = New System.Windows.Forms.TextBox()
        Me.txtmobno = New System.Windows.Forms.TextBox()
        Me.cmbrefby = New System.Windows.Forms.ComboBox()
        Me.txtnotes = New System.Windows.Forms.TextBox()
        Me.txtamt = New System.Windows.Forms.TextBox()
        Me.txtdis = New System.Windows.Forms.TextBox()
        Me.txttax = New System.Windows.Forms.TextBox()
        Me.txtadj = New System.Windows.Forms.TextBox()
        Me.txtfrieghtamt = New System.Windows.Forms.TextBox()
        Me.txtcashdisper = New System.Windows.Forms.TextBox()
        Me.txtcashdisamt = New System.Windows.Forms.TextBox()
        Me.txtrounded = New System.Windows.Forms.TextBox()
        Me.txtnetamt = New System.Windows.Forms.TextBox()
        Me.txtreceiveamt = New System.Windows.Forms.TextBox()
        Me.cmbinvmode = New System.Windows.Forms.ComboBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Button1save = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Button2update = New System.Windows.Forms.Button()
        Me.btndel = New System.Windows.Forms.Button()
        Me.txtpartybalance = New System.Windows.Forms.TextBox()
        Me.DateTimePicker2entrydate = New System.Windows.Forms.DateTimePicker()
        Me.txtinvoiceamtmanual = New System.Windows.Forms.TextBox()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.txtproductname = New System.Windows.Forms.TextBox()
        Me.txtbatchno = New System.Windows.Forms.TextBox()
        Me.txtmrp = New System.Windows.Forms.TextBox()
        Me.txtpurrate = New System.Windows.Forms.TextBox()
        Me.txtqty = New System.Windows.Forms.TextBox()
        Me.txttaxper = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'txtentryno
        '
        Me.txtentryno.Location = New System.Drawing.Point(10, 10)
        Me.txtentryno.Name = "txtentryno"
        Me.txtentryno.Size = New System.Drawing.Size(230, 22)
        Me.txtentryno.TabIndex = 0
        '
        'txtinvnoauoto
        '
        Me.txtinvnoauoto.Location = New System.Drawing.Point(255, 10)
        Me.txtinvnoauoto.Name = "txtinvnoauoto"
        Me.txtinvnoauoto.Size = New System.Drawing.Size(230, 22)
        Me.txtinvnoauoto.TabIndex = 1
        '
        'txtinvnoparty
        '
        Me.txtinvnoparty.Location = New System.Drawing.Point(500, 10)
        Me.txtinvnoparty.Name = "txtinvnoparty"
        Me.txtinvnoparty.Size = New System.Drawing.Size(230, 22)
        Me.txtinvnoparty.TabIndex = 2
        '
        'DATETIMEPIKERreg
        '
        Me.DATETIMEPIKERreg.Location = New System.Drawing.Point(745, 10)
        Me.DATETIMEPIKERreg.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DATETIMEPIKERreg.Name = "DATETIMEPIKERreg"
        Me.DATETIMEPIKERreg.Size = New System.Drawing.Size(230, 22)
        Me.DATETIMEPIKERreg.TabIndex = 3
        '
        'txttime
        '
        Me.txttime.Location = New System.Drawing.Point(10, 40)
        Me.txttime.Name = "txttime"
        Me.txttime.Size = New System.Drawing.Size(230, 22)
        Me.txttime.TabIndex = 4
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(255, 40)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(230, 22)
        Me.txtname.TabIndex = 5
        '
        'txtaddress1
        '
        Me.txtaddress1.Location = New System.Drawing.Point(500, 40)
        Me.txtaddress1.Name = "txtaddress1"
        Me.txtaddress1.Size = New System.Drawing.Size(230, 22)
        Me.txtaddress1.TabIndex = 6
        '
        'txtaddress2
        '
        Me.txtaddress2.Location = New System.Drawing.Point(745, 40)
        Me.txtaddress2.Name = "txtaddress2"
        Me.txtaddress2.Size = New System.Drawing.Size(230, 22)
        Me.txtaddress2.TabIndex = 7
        '
        'txtmobno
        '
        Me.txtmobno.Location = New System.Drawing.Point(10, 70)
        Me.txtmobno.Name = "txtmobno"
        Me.txtmobno.Size = New System.Drawing.Size(230, 22)
        Me.txtmobno.TabIndex = 8
        '
        'cmbrefby
        '
        Me.cmbrefby.Location = New System.Drawing.Point(255, 70)
        Me.cmbrefby.Name = "cmbrefby"
        Me.cmbrefby.Size = New System.Drawing.Size(230, 22)
        Me.cmbrefby.TabIndex = 9
        '
        'txtnotes
        '
        Me.txtnotes.Location = New System.Drawing.Point(500, 70)
        Me.txtnotes.Name = "txtnotes"
        Me.txtnotes.Size = New System.Drawing.Size(230, 22)
        Me.txtnotes.TabIndex = 10
        '
        'txtamt
        '
        Me.txtamt.Location = New System.Drawing.Point(745, 70)
        Me.txtamt.Name = "txtamt"
        Me.txtamt.Size = New System.Drawing.Size(230, 22)
        Me.txtamt.TabIndex = 11
        '
        'txtdis
        '
        Me.txtdis.Location = New System.Drawing.Point(10, 100)
        Me.txtdis.Name = "txtdis"
        Me.txtdis.Size = New System.Drawing.Size(230, 22)
        Me.txtdis.TabIndex = 12
        '
        'txttax
        '
        Me.txttax.Location = New System.Drawing.Point(255, 100)
        Me.txttax.Name = "txttax"
        Me.txttax.Size = New System.Drawing.Size(230, 22)
        Me.txttax.TabIndex = 13
        '
        'txtadj
        '
        Me.txtadj.Location = New System.Drawing.Point(500, 100)
        Me.txtadj.Name = "txtadj"
        Me.txtadj.Size = New System.Drawing.Size(230, 22)
        Me.txtadj.TabIndex = 14
        '
        'txtfrieghtamt
        '
        Me.txtfrieghtamt.Location = New System.Drawing.Point(745, 100)
        Me.txtfrieghtamt.Name = "txtfrieghtamt"
        Me.txtfrieghtamt.Size = New System.Drawing.Size(230, 22)
        Me.txtfrieghtamt.TabIndex = 15
        '
        'txtcashdisper
        '
        Me.txtcashdisper.Location = New System.Drawing.Point(10, 130)
        Me.txtcashdisper.Name = "txtcashdisper"
        Me.txtcashdisper.Size = New System.Drawing.Size(230, 22)
        Me.txtcashdisper.TabIndex = 16
        '
        'txtcashdisamt
        '
        Me.txtcashdisamt.Location = New System.Drawing.Point(255, 130)
        Me.txtcashdisamt.Name = "txtcashdisamt"
        Me.txtcashdisamt.Size = New System.Drawing.Size(230, 22)
        Me.txtcashdisamt.TabIndex = 17
        '
        'txtrounded
        '
        Me.txtrounded.Location = New System.Drawing.Point(500, 130)
        Me.txtrounded.Name = "txtrounded"
        Me.txtrounded.Size = New System.Drawing.Size(230, 22)
        Me.txtrounded.TabIndex = 18
        '
        'txtnetamt
        '
        Me.txtnetamt.Location = New System.Drawing.Point(745, 130)
        Me.txtnetamt.Name = "txtnetamt"
        Me.txtnetamt.Size = New System.Drawing.Size(230, 22)
        Me.txtnetamt.TabIndex = 19
        '
        'txtreceiveamt
        '
        Me.txtreceiveamt.Location = New System.Drawing.Point(10, 160)
        Me.txtreceiveamt.Name = "txtreceiveamt"
        Me.txtreceiveamt.Size = New System.Drawing.Size(230, 22)
        Me.txtreceiveamt.TabIndex = 20
        '
        'cmbinvmode
        '
        Me.cmbinvmode.Location = New System.Drawing.Point(255, 160)
        Me.cmbinvmode.Name = "cmbinvmode"
        Me.cmbinvmode.Size = New System.Drawing.Size(230, 22)
        Me.cmbinvmode.TabIndex = 21
        '
        'Button1save
        '
        Me.Button1save.Location = New System.Drawing.Point(500, 160)
        Me.Button1save.Name = "Button1save"
        Me.Button1save.Size = New System.Drawing.Size(230, 28)
        Me.Button1save.TabIndex = 22
        Me.Button1save.Text = "Button1save"
        Me.Button1save.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(745, 160)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(230, 24)
        Me.CheckBox1.TabIndex = 23
        Me.CheckBox1.Text = "CheckBox1"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(10, 190)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(230, 20)
        Me.Label17.TabIndex = 24
        Me.Label17.Text = "Label17"
        Me.Label17.AutoSize = False
        '
        'Button2update
        '
        Me.Button2update.Location = New System.Drawing.Point(255, 190)
        Me.Button2update.Name = "Button2update"
        Me.Button2update.Size = New System.Drawing.Size(230, 28)
        Me.Button2update.TabIndex = 25
        Me.Button2update.Text = "Button2update"
        Me.Button2update.UseVisualStyleBackColor = True
        '
        'btndel
        '
        Me.btndel.Location = New System.Drawing.Point(500, 190)
        Me.btndel.Name = "btndel"
        Me.btndel.Size = New System.Drawing.Size(230, 28)
        Me.btndel.TabIndex = 26
        Me.btndel.Text = "btndel"
        Me.btndel.UseVisualStyleBackColor = True
        '
        'txtpartybalance
        '
        Me.txtpartybalance.Location = New System.Drawing.Point(745, 190)
        Me.txtpartybalance.Name = "txtpartybalance"
        Me.txtpartybalance.Size = New System.Drawing.Size(230, 22)
        Me.txtpartybalance.TabIndex = 27
        '
        'DateTimePicker2entrydate
        '
        Me.DateTimePicker2entrydate.Location = New System.Drawing.Point(10, 220)
        Me.DateTimePicker2entrydate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2entrydate.Name = "DateTimePicker2entrydate"
        Me.DateTimePicker2entrydate.Size = New System.Drawing.Size(230, 22)
        Me.DateTimePicker2entrydate.TabIndex = 28
        '
        'txtinvoiceamtmanual
        '
        Me.txtinvoiceamtmanual.Location = New System.Drawing.Point(255, 220)
        Me.txtinvoiceamtmanual.Name = "txtinvoiceamtmanual"
        Me.txtinvoiceamtmanual.Size = New System.Drawing.Size(230, 22)
        Me.txtinvoiceamtmanual.TabIndex = 29
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnCount = 28
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(10, 260)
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
        Me.ClientSize = New System.Drawing.Size(1000, 530)
        Me.Controls.Add(Me.txtinvoiceamtmanual)
        Me.Controls.Add(Me.DateTimePicker2entrydate)
        Me.Controls.Add(Me.txtpartybalance)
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
        Me.Controls.Add(Me.txtreceiveamt)
        Me.Controls.Add(Me.txtnetamt)
        Me.Controls.Add(Me.txtrounded)
        Me.Controls.Add(Me.txtcashdisamt)
        Me.Controls.Add(Me.txtcashdisper)
        Me.Controls.Add(Me.txtfrieghtamt)
        Me.Controls.Add(Me.txtadj)
        Me.Controls.Add(Me.txttax)
        Me.Controls.Add(Me.txtdis)
        Me.Controls.Add(Me.txtamt)
        Me.Controls.Add(Me.txtnotes)
        Me.Controls.Add(Me.cmbrefby)
        Me.Controls.Add(Me.txtmobno)
        Me.Controls.Add(Me.txtaddress2)
        Me.Controls.Add(Me.txtaddress1)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.txttime)
        Me.Controls.Add(Me.DATETIMEPIKERreg)
        Me.Controls.Add(Me.txtinvnoparty)
        Me.Controls.Add(Me.txtinvnoauoto)
        Me.Controls.Add(Me.txtentryno)
        Me.Name = "purchaseentryestimate"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "purchaseentryestimate"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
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
