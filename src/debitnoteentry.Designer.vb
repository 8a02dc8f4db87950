<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class debitnoteentry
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
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.txtmobno = New System.Windows.Forms.TextBox()
        Me.txtaddress1 = New System.Windows.Forms.TextBox()
        Me.txtpartybalance = New System.Windows.Forms.TextBox()
        Me.txtproductname = New System.Windows.Forms.TextBox()
        Me.txtqty = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.DataGridView1ALLNOBATCH = New System.Windows.Forms.DataGridView()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.txtbatchnomiddile = New System.Windows.Forms.TextBox()
        Me.DataGridView1debitnoteitemdetail = New System.Windows.Forms.DataGridView()
        Me.txtentryno = New System.Windows.Forms.TextBox()
        Me.txtinvnoauoto = New System.Windows.Forms.TextBox()
        Me.txtseriesinvnomanual = New System.Windows.Forms.TextBox()
        Me.DATETIMEPIKERreg = New System.Windows.Forms.DateTimePicker()
        Me.txttime = New System.Windows.Forms.TextBox()
        Me.txtaddress2 = New System.Windows.Forms.TextBox()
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
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.btndel = New System.Windows.Forms.Button()
        CType(Me.DataGridView1ALLNOBATCH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1debitnoteitemdetail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(10, 10)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(230, 22)
        Me.txtname.TabIndex = 0
        '
        'txtmobno
        '
        Me.txtmobno.Location = New System.Drawing.Point(255, 10)
        Me.txtmobno.Name = "txtmobno"
        Me.txtmobno.Size = New System.Drawing.Size(230, 22)
        Me.txtmobno.TabIndex = 1
        '
        'txtaddress1
        '
        Me.txtaddress1.Location = New System.Drawing.Point(500, 10)
        Me.txtaddress1.Name = "txtaddress1"
        Me.txtaddress1.Size = New System.Drawing.Size(230, 22)
        Me.txtaddress1.TabIndex = 2
        '
        'txtpartybalance
        '
        Me.txtpartybalance.Location = New System.Drawing.Point(745, 10)
        Me.txtpartybalance.Name = "txtpartybalance"
        Me.txtpartybalance.Size = New System.Drawing.Size(230, 22)
        Me.txtpartybalance.TabIndex = 3
        '
        'txtproductname
        '
        Me.txtproductname.Location = New System.Drawing.Point(10, 40)
        Me.txtproductname.Name = "txtproductname"
        Me.txtproductname.Size = New System.Drawing.Size(230, 22)
        Me.txtproductname.TabIndex = 4
        '
        'txtqty
        '
        Me.txtqty.Location = New System.Drawing.Point(500, 260)
        Me.txtqty.Name = "txtqty"
        Me.txtqty.Size = New System.Drawing.Size(100, 22)
        Me.txtqty.TabIndex = 5
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(255, 40)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(230, 20)
        Me.Label37.TabIndex = 5
        Me.Label37.Text = "Label37"
        Me.Label37.AutoSize = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Location = New System.Drawing.Point(500, 40)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(230, 22)
        Me.GroupBox5.TabIndex = 6
        Me.GroupBox5.Text = "GroupBox5"
        Me.GroupBox5.Visible = False
        '
        'txtbatchnomiddile
        '
        Me.txtbatchnomiddile.Location = New System.Drawing.Point(745, 40)
        Me.txtbatchnomiddile.Name = "txtbatchnomiddile"
        Me.txtbatchnomiddile.Size = New System.Drawing.Size(230, 22)
        Me.txtbatchnomiddile.TabIndex = 7
        '
        'txtentryno
        '
        Me.txtentryno.Location = New System.Drawing.Point(10, 70)
        Me.txtentryno.Name = "txtentryno"
        Me.txtentryno.Size = New System.Drawing.Size(230, 22)
        Me.txtentryno.TabIndex = 8
        '
        'txtinvnoauoto
        '
        Me.txtinvnoauoto.Location = New System.Drawing.Point(255, 70)
        Me.txtinvnoauoto.Name = "txtinvnoauoto"
        Me.txtinvnoauoto.Size = New System.Drawing.Size(230, 22)
        Me.txtinvnoauoto.TabIndex = 9
        '
        'txtseriesinvnomanual
        '
        Me.txtseriesinvnomanual.Location = New System.Drawing.Point(500, 70)
        Me.txtseriesinvnomanual.Name = "txtseriesinvnomanual"
        Me.txtseriesinvnomanual.Size = New System.Drawing.Size(230, 22)
        Me.txtseriesinvnomanual.TabIndex = 10
        '
        'DATETIMEPIKERreg
        '
        Me.DATETIMEPIKERreg.Location = New System.Drawing.Point(745, 70)
        Me.DATETIMEPIKERreg.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DATETIMEPIKERreg.Name = "DATETIMEPIKERreg"
        Me.DATETIMEPIKERreg.Size = New System.Drawing.Size(230, 22)
        Me.DATETIMEPIKERreg.TabIndex = 11
        '
        'txttime
        '
        Me.txttime.Location = New System.Drawing.Point(10, 100)
        Me.txttime.Name = "txttime"
        Me.txttime.Size = New System.Drawing.Size(230, 22)
        Me.txttime.TabIndex = 12
        '
        'txtaddress2
        '
        Me.txtaddress2.Location = New System.Drawing.Point(255, 100)
        Me.txtaddress2.Name = "txtaddress2"
        Me.txtaddress2.Size = New System.Drawing.Size(230, 22)
        Me.txtaddress2.TabIndex = 13
        '
        'cmbrefby
        '
        Me.cmbrefby.Location = New System.Drawing.Point(500, 100)
        Me.cmbrefby.Name = "cmbrefby"
        Me.cmbrefby.Size = New System.Drawing.Size(230, 22)
        Me.cmbrefby.TabIndex = 14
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
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(500, 190)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(230, 22)
        Me.ComboBox1.TabIndex = 26
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(745, 190)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(230, 28)
        Me.Button1.TabIndex = 27
        Me.Button1.Text = "Save"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(10, 220)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(230, 28)
        Me.Button2.TabIndex = 28
        Me.Button2.Text = "Update"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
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
        'btndel
        '
        Me.btndel.Location = New System.Drawing.Point(500, 220)
        Me.btndel.Name = "btndel"
        Me.btndel.Size = New System.Drawing.Size(230, 28)
        Me.btndel.TabIndex = 30
        Me.btndel.Text = "btndel"
        Me.btndel.UseVisualStyleBackColor = True
        Me.btndel.Visible = False
        '
        'DataGridView1ALLNOBATCH
        '
        Me.DataGridView1ALLNOBATCH.AllowUserToAddRows = False
        Me.DataGridView1ALLNOBATCH.ColumnCount = 12
        Me.DataGridView1ALLNOBATCH.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1ALLNOBATCH.Location = New System.Drawing.Point(10, 260)
        Me.DataGridView1ALLNOBATCH.Name = "DataGridView1ALLNOBATCH"
        Me.DataGridView1ALLNOBATCH.Size = New System.Drawing.Size(980, 250)
        Me.DataGridView1ALLNOBATCH.TabIndex = 31
        Me.DataGridView1ALLNOBATCH.Visible = False
        '
        'DataGridView1debitnoteitemdetail
        '
        Me.DataGridView1debitnoteitemdetail.AllowUserToAddRows = False
        Me.DataGridView1debitnoteitemdetail.ColumnCount = 28
        Me.DataGridView1debitnoteitemdetail.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1debitnoteitemdetail.Location = New System.Drawing.Point(10, 520)
        Me.DataGridView1debitnoteitemdetail.Name = "DataGridView1debitnoteitemdetail"
        Me.DataGridView1debitnoteitemdetail.Size = New System.Drawing.Size(980, 250)
        Me.DataGridView1debitnoteitemdetail.TabIndex = 32
        '
        'debitnoteentry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1000, 700)
        Me.Controls.Add(Me.btndel)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ComboBox1)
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
        Me.Controls.Add(Me.txtaddress2)
        Me.Controls.Add(Me.txttime)
        Me.Controls.Add(Me.DATETIMEPIKERreg)
        Me.Controls.Add(Me.txtseriesinvnomanual)
        Me.Controls.Add(Me.txtinvnoauoto)
        Me.Controls.Add(Me.txtentryno)
        Me.Controls.Add(Me.DataGridView1debitnoteitemdetail)
        Me.Controls.Add(Me.txtbatchnomiddile)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.DataGridView1ALLNOBATCH)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.txtqty)
        Me.Controls.Add(Me.txtproductname)
        Me.Controls.Add(Me.txtpartybalance)
        Me.Controls.Add(Me.txtaddress1)
        Me.Controls.Add(Me.txtmobno)
        Me.Controls.Add(Me.txtname)
        Me.Name = "debitnoteentry"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "debitnoteentry"
        CType(Me.DataGridView1ALLNOBATCH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1debitnoteitemdetail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    Friend WithEvents txtmobno As System.Windows.Forms.TextBox
    Friend WithEvents txtaddress1 As System.Windows.Forms.TextBox
    Friend WithEvents txtpartybalance As System.Windows.Forms.TextBox
    Friend WithEvents txtproductname As System.Windows.Forms.TextBox
    Friend WithEvents txtqty As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1ALLNOBATCH As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents txtbatchnomiddile As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1debitnoteitemdetail As System.Windows.Forms.DataGridView
    Friend WithEvents txtentryno As System.Windows.Forms.TextBox
    Friend WithEvents txtinvnoauoto As System.Windows.Forms.TextBox
    Friend WithEvents txtseriesinvnomanual As System.Windows.Forms.TextBox
    Friend WithEvents DATETIMEPIKERreg As System.Windows.Forms.DateTimePicker
    Friend WithEvents txttime As System.Windows.Forms.TextBox
    Friend WithEvents txtaddress2 As System.Windows.Forms.TextBox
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
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents btndel As System.Windows.Forms.Button
End Class
