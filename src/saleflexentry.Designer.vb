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
        Me.txtsalerate = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.txtheight = New System.Windows.Forms.TextBox()
        Me.txtwight = New System.Windows.Forms.TextBox()
        Me.txtentryno = New System.Windows.Forms.TextBox()
        Me.txtinvno = New System.Windows.Forms.TextBox()
        Me.txtseries = New System.Windows.Forms.TextBox()
        Me.DATETIMEPIKERreg = New System.Windows.Forms.DateTimePicker()
        Me.txttime = New System.Windows.Forms.TextBox()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.txtaddress1 = New System.Windows.Forms.TextBox()
        Me.txtaddress2 = New System.Windows.Forms.TextBox()
        Me.txtmobno = New System.Windows.Forms.TextBox()
        Me.cmbframinggstper = New System.Windows.Forms.ComboBox()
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
        Me.txttranportname = New System.Windows.Forms.TextBox()
        Me.txtvehicalno = New System.Windows.Forms.TextBox()
        Me.txtewaybillno = New System.Windows.Forms.TextBox()
        Me.txtorderno = New System.Windows.Forms.TextBox()
        Me.txtchallanno = New System.Windows.Forms.TextBox()
        Me.txtroadpermitno = New System.Windows.Forms.TextBox()
        Me.txtdispatchdocno = New System.Windows.Forms.TextBox()
        Me.txtdispatchthrough = New System.Windows.Forms.TextBox()
        Me.txtdestination = New System.Windows.Forms.TextBox()
        Me.txttermofdelivery = New System.Windows.Forms.TextBox()
        Me.DataGridView1itemsale = New System.Windows.Forms.DataGridView()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        CType(Me.DataGridView1itemsale, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtproductname
        '
        Me.txtproductname.Location = New System.Drawing.Point(10, 10)
        Me.txtproductname.Name = "txtproductname"
        Me.txtproductname.Size = New System.Drawing.Size(230, 22)
        Me.txtproductname.TabIndex = 0
        '
        'txtsalerate
        '
        Me.txtsalerate.Location = New System.Drawing.Point(255, 10)
        Me.txtsalerate.Name = "txtsalerate"
        Me.txtsalerate.Size = New System.Drawing.Size(230, 22)
        Me.txtsalerate.TabIndex = 1
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(500, 10)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(230, 20)
        Me.Label64.TabIndex = 2
        Me.Label64.Text = "Label64"
        Me.Label64.AutoSize = False
        '
        'txtheight
        '
        Me.txtheight.Location = New System.Drawing.Point(745, 10)
        Me.txtheight.Name = "txtheight"
        Me.txtheight.Size = New System.Drawing.Size(230, 22)
        Me.txtheight.TabIndex = 3
        '
        'txtwight
        '
        Me.txtwight.Location = New System.Drawing.Point(10, 40)
        Me.txtwight.Name = "txtwight"
        Me.txtwight.Size = New System.Drawing.Size(230, 22)
        Me.txtwight.TabIndex = 4
        '
        'txtentryno
        '
        Me.txtentryno.Location = New System.Drawing.Point(255, 40)
        Me.txtentryno.Name = "txtentryno"
        Me.txtentryno.Size = New System.Drawing.Size(230, 22)
        Me.txtentryno.TabIndex = 5
        '
        'txtinvno
        '
        Me.txtinvno.Location = New System.Drawing.Point(500, 40)
        Me.txtinvno.Name = "txtinvno"
        Me.txtinvno.Size = New System.Drawing.Size(230, 22)
        Me.txtinvno.TabIndex = 6
        '
        'txtseries
        '
        Me.txtseries.Location = New System.Drawing.Point(745, 40)
        Me.txtseries.Name = "txtseries"
        Me.txtseries.Size = New System.Drawing.Size(230, 22)
        Me.txtseries.TabIndex = 7
        '
        'DATETIMEPIKERreg
        '
        Me.DATETIMEPIKERreg.Location = New System.Drawing.Point(10, 70)
        Me.DATETIMEPIKERreg.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DATETIMEPIKERreg.Name = "DATETIMEPIKERreg"
        Me.DATETIMEPIKERreg.Size = New System.Drawing.Size(230, 22)
        Me.DATETIMEPIKERreg.TabIndex = 8
        '
        'txttime
        '
        Me.txttime.Location = New System.Drawing.Point(255, 70)
        Me.txttime.Name = "txttime"
        Me.txttime.Size = New System.Drawing.Size(230, 22)
        Me.txttime.TabIndex = 9
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(500, 70)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(230, 22)
        Me.txtname.TabIndex = 10
        '
        'txtaddress1
        '
        Me.txtaddress1.Location = New System.Drawing.Point(745, 70)
        Me.txtaddress1.Name = "txtaddress1"
        Me.txtaddress1.Size = New System.Drawing.Size(230, 22)
        Me.txtaddress1.TabIndex = 11
        '
        'txtaddress2
        '
        Me.txtaddress2.Location = New System.Drawing.Point(10, 100)
        Me.txtaddress2.Name = "txtaddress2"
        Me.txtaddress2.Size = New System.Drawing.Size(230, 22)
        Me.txtaddress2.TabIndex = 12
        '
        'txtmobno
        '
        Me.txtmobno.Location = New System.Drawing.Point(255, 100)
        Me.txtmobno.Name = "txtmobno"
        Me.txtmobno.Size = New System.Drawing.Size(230, 22)
        Me.txtmobno.TabIndex = 13
        '
        'cmbframinggstper
        '
        Me.cmbframinggstper.Location = New System.Drawing.Point(500, 100)
        Me.cmbframinggstper.Name = "cmbframinggstper"
        Me.cmbframinggstper.Size = New System.Drawing.Size(230, 22)
        Me.cmbframinggstper.TabIndex = 14
        '
        'txtnotes
        '
        Me.txtnotes.Location = New System.Drawing.Point(745, 100)
        Me.txtnotes.Name = "txtnotes"
        Me.txtnotes.Size = New System.Drawing.Size(230, 22)
        Me.txtnotes.TabIndex = 15
        '
        'txtamt
        '
        Me.txtamt.Location = New System.Drawing.Point(10, 130)
        Me.txtamt.Name = "txtamt"
        Me.txtamt.Size = New System.Drawing.Size(230, 22)
        Me.txtamt.TabIndex = 16
        '
        'txtdis
        '
        Me.txtdis.Location = New System.Drawing.Point(255, 130)
        Me.txtdis.Name = "txtdis"
        Me.txtdis.Size = New System.Drawing.Size(230, 22)
        Me.txtdis.TabIndex = 17
        '
        'txttax
        '
        Me.txttax.Location = New System.Drawing.Point(500, 130)
        Me.txttax.Name = "txttax"
        Me.txttax.Size = New System.Drawing.Size(230, 22)
        Me.txttax.TabIndex = 18
        '
        'txtadj
        '
        Me.txtadj.Location = New System.Drawing.Point(745, 130)
        Me.txtadj.Name = "txtadj"
        Me.txtadj.Size = New System.Drawing.Size(230, 22)
        Me.txtadj.TabIndex = 19
        '
        'txtfrieghtamt
        '
        Me.txtfrieghtamt.Location = New System.Drawing.Point(10, 160)
        Me.txtfrieghtamt.Name = "txtfrieghtamt"
        Me.txtfrieghtamt.Size = New System.Drawing.Size(230, 22)
        Me.txtfrieghtamt.TabIndex = 20
        '
        'txtcashdisper
        '
        Me.txtcashdisper.Location = New System.Drawing.Point(255, 160)
        Me.txtcashdisper.Name = "txtcashdisper"
        Me.txtcashdisper.Size = New System.Drawing.Size(230, 22)
        Me.txtcashdisper.TabIndex = 21
        '
        'txtcashdisamt
        '
        Me.txtcashdisamt.Location = New System.Drawing.Point(500, 160)
        Me.txtcashdisamt.Name = "txtcashdisamt"
        Me.txtcashdisamt.Size = New System.Drawing.Size(230, 22)
        Me.txtcashdisamt.TabIndex = 22
        '
        'txtrounded
        '
        Me.txtrounded.Location = New System.Drawing.Point(745, 160)
        Me.txtrounded.Name = "txtrounded"
        Me.txtrounded.Size = New System.Drawing.Size(230, 22)
        Me.txtrounded.TabIndex = 23
        '
        'txtnetamt
        '
        Me.txtnetamt.Location = New System.Drawing.Point(10, 190)
        Me.txtnetamt.Name = "txtnetamt"
        Me.txtnetamt.Size = New System.Drawing.Size(230, 22)
        Me.txtnetamt.TabIndex = 24
        '
        'txtreceiveamt
        '
        Me.txtreceiveamt.Location = New System.Drawing.Point(255, 190)
        Me.txtreceiveamt.Name = "txtreceiveamt"
        Me.txtreceiveamt.Size = New System.Drawing.Size(230, 22)
        Me.txtreceiveamt.TabIndex = 25
        '
        'cmbinvmode
        '
        Me.cmbinvmode.Location = New System.Drawing.Point(500, 190)
        Me.cmbinvmode.Name = "cmbinvmode"
        Me.cmbinvmode.Size = New System.Drawing.Size(230, 22)
        Me.cmbinvmode.TabIndex = 26
        '
        'txttranportname
        '
        Me.txttranportname.Location = New System.Drawing.Point(745, 190)
        Me.txttranportname.Name = "txttranportname"
        Me.txttranportname.Size = New System.Drawing.Size(230, 22)
        Me.txttranportname.TabIndex = 27
        '
        'txtvehicalno
        '
        Me.txtvehicalno.Location = New System.Drawing.Point(10, 220)
        Me.txtvehicalno.Name = "txtvehicalno"
        Me.txtvehicalno.Size = New System.Drawing.Size(230, 22)
        Me.txtvehicalno.TabIndex = 28
        '
        'txtewaybillno
        '
        Me.txtewaybillno.Location = New System.Drawing.Point(255, 220)
        Me.txtewaybillno.Name = "txtewaybillno"
        Me.txtewaybillno.Size = New System.Drawing.Size(230, 22)
        Me.txtewaybillno.TabIndex = 29
        '
        'txtorderno
        '
        Me.txtorderno.Location = New System.Drawing.Point(500, 220)
        Me.txtorderno.Name = "txtorderno"
        Me.txtorderno.Size = New System.Drawing.Size(230, 22)
        Me.txtorderno.TabIndex = 30
        '
        'txtchallanno
        '
        Me.txtchallanno.Location = New System.Drawing.Point(745, 220)
        Me.txtchallanno.Name = "txtchallanno"
        Me.txtchallanno.Size = New System.Drawing.Size(230, 22)
        Me.txtchallanno.TabIndex = 31
        '
        'txtroadpermitno
        '
        Me.txtroadpermitno.Location = New System.Drawing.Point(10, 250)
        Me.txtroadpermitno.Name = "txtroadpermitno"
        Me.txtroadpermitno.Size = New System.Drawing.Size(230, 22)
        Me.txtroadpermitno.TabIndex = 32
        '
        'txtdispatchdocno
        '
        Me.txtdispatchdocno.Location = New System.Drawing.Point(255, 250)
        Me.txtdispatchdocno.Name = "txtdispatchdocno"
        Me.txtdispatchdocno.Size = New System.Drawing.Size(230, 22)
        Me.txtdispatchdocno.TabIndex = 33
        '
        'txtdispatchthrough
        '
        Me.txtdispatchthrough.Location = New System.Drawing.Point(500, 250)
        Me.txtdispatchthrough.Name = "txtdispatchthrough"
        Me.txtdispatchthrough.Size = New System.Drawing.Size(230, 22)
        Me.txtdispatchthrough.TabIndex = 34
        '
        'txtdestination
        '
        Me.txtdestination.Location = New System.Drawing.Point(745, 250)
        Me.txtdestination.Name = "txtdestination"
        Me.txtdestination.Size = New System.Drawing.Size(230, 22)
        Me.txtdestination.TabIndex = 35
        '
        'txttermofdelivery
        '
        Me.txttermofdelivery.Location = New System.Drawing.Point(10, 280)
        Me.txttermofdelivery.Name = "txttermofdelivery"
        Me.txttermofdelivery.Size = New System.Drawing.Size(230, 22)
        Me.txttermofdelivery.TabIndex = 36
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(255, 280)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(230, 28)
        Me.Button1.TabIndex = 37
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(500, 280)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(230, 20)
        Me.Label17.TabIndex = 38
        Me.Label17.Text = "Label17"
        Me.Label17.AutoSize = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(745, 280)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(230, 28)
        Me.Button2.TabIndex = 39
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'DataGridView1itemsale
        '
        Me.DataGridView1itemsale.AllowUserToAddRows = False
        Me.DataGridView1itemsale.ColumnCount = 29
        Me.DataGridView1itemsale.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1itemsale.Location = New System.Drawing.Point(10, 320)
        Me.DataGridView1itemsale.Name = "DataGridView1itemsale"
        Me.DataGridView1itemsale.Size = New System.Drawing.Size(980, 250)
        Me.DataGridView1itemsale.TabIndex = 40
        '
        'saleflexentry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1000, 590)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DataGridView1itemsale)
        Me.Controls.Add(Me.txttermofdelivery)
        Me.Controls.Add(Me.txtdestination)
        Me.Controls.Add(Me.txtdispatchthrough)
        Me.Controls.Add(Me.txtdispatchdocno)
        Me.Controls.Add(Me.txtroadpermitno)
        Me.Controls.Add(Me.txtchallanno)
        Me.Controls.Add(Me.txtorderno)
        Me.Controls.Add(Me.txtewaybillno)
        Me.Controls.Add(Me.txtvehicalno)
        Me.Controls.Add(Me.txttranportname)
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
        Me.Controls.Add(Me.cmbframinggstper)
        Me.Controls.Add(Me.txtmobno)
        Me.Controls.Add(Me.txtaddress2)
        Me.Controls.Add(Me.txtaddress1)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.txttime)
        Me.Controls.Add(Me.DATETIMEPIKERreg)
        Me.Controls.Add(Me.txtseries)
        Me.Controls.Add(Me.txtinvno)
        Me.Controls.Add(Me.txtentryno)
        Me.Controls.Add(Me.txtwight)
        Me.Controls.Add(Me.txtheight)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.txtsalerate)
        Me.Controls.Add(Me.txtproductname)
        Me.Name = "saleflexentry"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "saleflexentry"
        CType(Me.DataGridView1itemsale, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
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
End Class
