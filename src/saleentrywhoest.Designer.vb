<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class saleentrywhoest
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
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.txtproductname = New System.Windows.Forms.TextBox()
        Me.txtsalerate = New System.Windows.Forms.TextBox()
        Me.DataGridView1ALLNOBATCH = New System.Windows.Forms.DataGridView()
        Me.txtbatchno = New System.Windows.Forms.TextBox()
        Me.txtbatchstock = New System.Windows.Forms.TextBox()
        Me.txtmrp = New System.Windows.Forms.TextBox()
        Me.txttax = New System.Windows.Forms.TextBox()
        Me.txtentryno = New System.Windows.Forms.TextBox()
        Me.txtinvno = New System.Windows.Forms.TextBox()
        Me.txtseries = New System.Windows.Forms.TextBox()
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
        Me.txtadj = New System.Windows.Forms.TextBox()
        Me.txtfrieghtamt = New System.Windows.Forms.TextBox()
        Me.txtcashdisper = New System.Windows.Forms.TextBox()
        Me.txtcashdisamt = New System.Windows.Forms.TextBox()
        Me.txtrounded = New System.Windows.Forms.TextBox()
        Me.txtnetamt = New System.Windows.Forms.TextBox()
        Me.txtreceiveamt = New System.Windows.Forms.TextBox()
        Me.cmbinvmode = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnupdate = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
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
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1ALLNOBATCH, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'txtbatchno
        '
        Me.txtbatchno.Location = New System.Drawing.Point(500, 10)
        Me.txtbatchno.Name = "txtbatchno"
        Me.txtbatchno.Size = New System.Drawing.Size(230, 22)
        Me.txtbatchno.TabIndex = 2
        '
        'txtbatchstock
        '
        Me.txtbatchstock.Location = New System.Drawing.Point(745, 10)
        Me.txtbatchstock.Name = "txtbatchstock"
        Me.txtbatchstock.Size = New System.Drawing.Size(230, 22)
        Me.txtbatchstock.TabIndex = 3
        '
        'txtmrp
        '
        Me.txtmrp.Location = New System.Drawing.Point(10, 40)
        Me.txtmrp.Name = "txtmrp"
        Me.txtmrp.Size = New System.Drawing.Size(230, 22)
        Me.txtmrp.TabIndex = 4
        '
        'txttax
        '
        Me.txttax.Location = New System.Drawing.Point(255, 40)
        Me.txttax.Name = "txttax"
        Me.txttax.Size = New System.Drawing.Size(230, 22)
        Me.txttax.TabIndex = 5
        '
        'txtentryno
        '
        Me.txtentryno.Location = New System.Drawing.Point(500, 40)
        Me.txtentryno.Name = "txtentryno"
        Me.txtentryno.Size = New System.Drawing.Size(230, 22)
        Me.txtentryno.TabIndex = 6
        '
        'txtinvno
        '
        Me.txtinvno.Location = New System.Drawing.Point(745, 40)
        Me.txtinvno.Name = "txtinvno"
        Me.txtinvno.Size = New System.Drawing.Size(230, 22)
        Me.txtinvno.TabIndex = 7
        '
        'txtseries
        '
        Me.txtseries.Location = New System.Drawing.Point(10, 70)
        Me.txtseries.Name = "txtseries"
        Me.txtseries.Size = New System.Drawing.Size(230, 22)
        Me.txtseries.TabIndex = 8
        '
        'DATETIMEPIKERreg
        '
        Me.DATETIMEPIKERreg.Location = New System.Drawing.Point(255, 70)
        Me.DATETIMEPIKERreg.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DATETIMEPIKERreg.Name = "DATETIMEPIKERreg"
        Me.DATETIMEPIKERreg.Size = New System.Drawing.Size(230, 22)
        Me.DATETIMEPIKERreg.TabIndex = 9
        '
        'txttime
        '
        Me.txttime.Location = New System.Drawing.Point(500, 70)
        Me.txttime.Name = "txttime"
        Me.txttime.Size = New System.Drawing.Size(230, 22)
        Me.txttime.TabIndex = 10
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(745, 70)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(230, 22)
        Me.txtname.TabIndex = 11
        '
        'txtaddress1
        '
        Me.txtaddress1.Location = New System.Drawing.Point(10, 100)
        Me.txtaddress1.Name = "txtaddress1"
        Me.txtaddress1.Size = New System.Drawing.Size(230, 22)
        Me.txtaddress1.TabIndex = 12
        '
        'txtaddress2
        '
        Me.txtaddress2.Location = New System.Drawing.Point(255, 100)
        Me.txtaddress2.Name = "txtaddress2"
        Me.txtaddress2.Size = New System.Drawing.Size(230, 22)
        Me.txtaddress2.TabIndex = 13
        '
        'txtmobno
        '
        Me.txtmobno.Location = New System.Drawing.Point(500, 100)
        Me.txtmobno.Name = "txtmobno"
        Me.txtmobno.Size = New System.Drawing.Size(230, 22)
        Me.txtmobno.TabIndex = 14
        '
        'cmbrefby
        '
        Me.cmbrefby.Location = New System.Drawing.Point(745, 100)
        Me.cmbrefby.Name = "cmbrefby"
        Me.cmbrefby.Size = New System.Drawing.Size(230, 22)
        Me.cmbrefby.TabIndex = 15
        '
        'txtnotes
        '
        Me.txtnotes.Location = New System.Drawing.Point(10, 130)
        Me.txtnotes.Name = "txtnotes"
        Me.txtnotes.Size = New System.Drawing.Size(230, 22)
        Me.txtnotes.TabIndex = 16
        '
        'txtamt
        '
        Me.txtamt.Location = New System.Drawing.Point(255, 130)
        Me.txtamt.Name = "txtamt"
        Me.txtamt.Size = New System.Drawing.Size(230, 22)
        Me.txtamt.TabIndex = 17
        '
        'txtdis
        '
        Me.txtdis.Location = New System.Drawing.Point(500, 130)
        Me.txtdis.Name = "txtdis"
        Me.txtdis.Size = New System.Drawing.Size(230, 22)
        Me.txtdis.TabIndex = 18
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
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(745, 190)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(230, 28)
        Me.Button1.TabIndex = 27
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btnupdate
        '
        Me.btnupdate.Location = New System.Drawing.Point(10, 220)
        Me.btnupdate.Name = "btnupdate"
        Me.btnupdate.Size = New System.Drawing.Size(230, 28)
        Me.btnupdate.TabIndex = 28
        Me.btnupdate.Text = "btnupdate"
        Me.btnupdate.UseVisualStyleBackColor = True
        Me.btnupdate.Visible = False
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(255, 220)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(230, 20)
        Me.Label17.TabIndex = 29
        Me.Label17.Text = "Label17"
        Me.Label17.AutoSize = False
        '
        'txttranportname
        '
        Me.txttranportname.Location = New System.Drawing.Point(500, 220)
        Me.txttranportname.Name = "txttranportname"
        Me.txttranportname.Size = New System.Drawing.Size(230, 22)
        Me.txttranportname.TabIndex = 30
        '
        'txtvehicalno
        '
        Me.txtvehicalno.Location = New System.Drawing.Point(745, 220)
        Me.txtvehicalno.Name = "txtvehicalno"
        Me.txtvehicalno.Size = New System.Drawing.Size(230, 22)
        Me.txtvehicalno.TabIndex = 31
        '
        'txtewaybillno
        '
        Me.txtewaybillno.Location = New System.Drawing.Point(10, 250)
        Me.txtewaybillno.Name = "txtewaybillno"
        Me.txtewaybillno.Size = New System.Drawing.Size(230, 22)
        Me.txtewaybillno.TabIndex = 32
        '
        'txtorderno
        '
        Me.txtorderno.Location = New System.Drawing.Point(255, 250)
        Me.txtorderno.Name = "txtorderno"
        Me.txtorderno.Size = New System.Drawing.Size(230, 22)
        Me.txtorderno.TabIndex = 33
        '
        'txtchallanno
        '
        Me.txtchallanno.Location = New System.Drawing.Point(500, 250)
        Me.txtchallanno.Name = "txtchallanno"
        Me.txtchallanno.Size = New System.Drawing.Size(230, 22)
        Me.txtchallanno.TabIndex = 34
        '
        'txtroadpermitno
        '
        Me.txtroadpermitno.Location = New System.Drawing.Point(745, 250)
        Me.txtroadpermitno.Name = "txtroadpermitno"
        Me.txtroadpermitno.Size = New System.Drawing.Size(230, 22)
        Me.txtroadpermitno.TabIndex = 35
        '
        'txtdispatchdocno
        '
        Me.txtdispatchdocno.Location = New System.Drawing.Point(10, 280)
        Me.txtdispatchdocno.Name = "txtdispatchdocno"
        Me.txtdispatchdocno.Size = New System.Drawing.Size(230, 22)
        Me.txtdispatchdocno.TabIndex = 36
        '
        'txtdispatchthrough
        '
        Me.txtdispatchthrough.Location = New System.Drawing.Point(255, 280)
        Me.txtdispatchthrough.Name = "txtdispatchthrough"
        Me.txtdispatchthrough.Size = New System.Drawing.Size(230, 22)
        Me.txtdispatchthrough.TabIndex = 37
        '
        'txtdestination
        '
        Me.txtdestination.Location = New System.Drawing.Point(500, 280)
        Me.txtdestination.Name = "txtdestination"
        Me.txtdestination.Size = New System.Drawing.Size(230, 22)
        Me.txtdestination.TabIndex = 38
        '
        'txttermofdelivery
        '
        Me.txttermofdelivery.Location = New System.Drawing.Point(745, 280)
        Me.txttermofdelivery.Name = "txttermofdelivery"
        Me.txttermofdelivery.Size = New System.Drawing.Size(230, 22)
        Me.txttermofdelivery.TabIndex = 39
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnCount = 29
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(10, 320)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(980, 250)
        Me.DataGridView1.TabIndex = 40
        '
        'DataGridView1ALLNOBATCH
        '
        Me.DataGridView1ALLNOBATCH.AllowUserToAddRows = False
        Me.DataGridView1ALLNOBATCH.ColumnCount = 12
        Me.DataGridView1ALLNOBATCH.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1ALLNOBATCH.Location = New System.Drawing.Point(10, 580)
        Me.DataGridView1ALLNOBATCH.Name = "DataGridView1ALLNOBATCH"
        Me.DataGridView1ALLNOBATCH.Size = New System.Drawing.Size(980, 250)
        Me.DataGridView1ALLNOBATCH.TabIndex = 41
        Me.DataGridView1ALLNOBATCH.Visible = False
        '
        'saleentrywhoest
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1000, 700)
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
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.btnupdate)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.cmbinvmode)
        Me.Controls.Add(Me.txtreceiveamt)
        Me.Controls.Add(Me.txtnetamt)
        Me.Controls.Add(Me.txtrounded)
        Me.Controls.Add(Me.txtcashdisamt)
        Me.Controls.Add(Me.txtcashdisper)
        Me.Controls.Add(Me.txtfrieghtamt)
        Me.Controls.Add(Me.txtadj)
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
        Me.Controls.Add(Me.txtseries)
        Me.Controls.Add(Me.txtinvno)
        Me.Controls.Add(Me.txtentryno)
        Me.Controls.Add(Me.txttax)
        Me.Controls.Add(Me.txtmrp)
        Me.Controls.Add(Me.txtbatchstock)
        Me.Controls.Add(Me.txtbatchno)
        Me.Controls.Add(Me.DataGridView1ALLNOBATCH)
        Me.Controls.Add(Me.txtsalerate)
        Me.Controls.Add(Me.txtproductname)
        Me.Controls.Add(Me.DataGridView1)
        Me.Name = "saleentrywhoest"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "saleentrywhoest"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1ALLNOBATCH, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents txtproductname As System.Windows.Forms.TextBox
    Friend WithEvents txtsalerate As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1ALLNOBATCH As System.Windows.Forms.DataGridView
    Friend WithEvents txtbatchno As System.Windows.Forms.TextBox
    Friend WithEvents txtbatchstock As System.Windows.Forms.TextBox
    Friend WithEvents txtmrp As System.Windows.Forms.TextBox
    Friend WithEvents txttax As System.Windows.Forms.TextBox
    Friend WithEvents txtentryno As System.Windows.Forms.TextBox
    Friend WithEvents txtinvno As System.Windows.Forms.TextBox
    Friend WithEvents txtseries As System.Windows.Forms.TextBox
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
    Friend WithEvents txtadj As System.Windows.Forms.TextBox
    Friend WithEvents txtfrieghtamt As System.Windows.Forms.TextBox
    Friend WithEvents txtcashdisper As System.Windows.Forms.TextBox
    Friend WithEvents txtcashdisamt As System.Windows.Forms.TextBox
    Friend WithEvents txtrounded As System.Windows.Forms.TextBox
    Friend WithEvents txtnetamt As System.Windows.Forms.TextBox
    Friend WithEvents txtreceiveamt As System.Windows.Forms.TextBox
    Friend WithEvents cmbinvmode As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btnupdate As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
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
End Class
