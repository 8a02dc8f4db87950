<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class newultrasound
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
        Me.cmbtitle = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbtitle = New System.Windows.Forms.Label()
        Me.DateTimePicker1from = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker1from = New System.Windows.Forms.Label()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.lbl21txtname = New System.Windows.Forms.Label()
        Me.cmbgender = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbgender = New System.Windows.Forms.Label()
        Me.txtage = New System.Windows.Forms.TextBox()
        Me.lbl21txtage = New System.Windows.Forms.Label()
        Me.cmbdoctro = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbdoctro = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lbl21cmbtitle
        '
        Me.lbl21cmbtitle.AutoSize = True
        Me.lbl21cmbtitle.Location = New System.Drawing.Point(10, 11)
        Me.lbl21cmbtitle.Name = "lbl21cmbtitle"
        Me.lbl21cmbtitle.Text = "Title"
        '
        'cmbtitle
        '
        Me.cmbtitle.Location = New System.Drawing.Point(10, 25)
        Me.cmbtitle.Name = "cmbtitle"
        Me.cmbtitle.Size = New System.Drawing.Size(230, 22)
        Me.cmbtitle.TabIndex = 0
        '
        'lbl21DateTimePicker1from
        '
        Me.lbl21DateTimePicker1from.AutoSize = True
        Me.lbl21DateTimePicker1from.Location = New System.Drawing.Point(255, 11)
        Me.lbl21DateTimePicker1from.Name = "lbl21DateTimePicker1from"
        Me.lbl21DateTimePicker1from.Text = "From"
        '
        'DateTimePicker1from
        '
        Me.DateTimePicker1from.Location = New System.Drawing.Point(255, 25)
        Me.DateTimePicker1from.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1from.Name = "DateTimePicker1from"
        Me.DateTimePicker1from.Size = New System.Drawing.Size(230, 22)
        Me.DateTimePicker1from.TabIndex = 1
        '
        'lbl21txtname
        '
        Me.lbl21txtname.AutoSize = True
        Me.lbl21txtname.Location = New System.Drawing.Point(500, 11)
        Me.lbl21txtname.Name = "lbl21txtname"
        Me.lbl21txtname.Text = "Name"
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(500, 25)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(230, 22)
        Me.txtname.TabIndex = 2
        '
        'lbl21cmbgender
        '
        Me.lbl21cmbgender.AutoSize = True
        Me.lbl21cmbgender.Location = New System.Drawing.Point(745, 11)
        Me.lbl21cmbgender.Name = "lbl21cmbgender"
        Me.lbl21cmbgender.Text = "Gender"
        '
        'cmbgender
        '
        Me.cmbgender.Location = New System.Drawing.Point(745, 25)
        Me.cmbgender.Name = "cmbgender"
        Me.cmbgender.Size = New System.Drawing.Size(230, 22)
        Me.cmbgender.TabIndex = 3
        '
        'lbl21txtage
        '
        Me.lbl21txtage.AutoSize = True
        Me.lbl21txtage.Location = New System.Drawing.Point(10, 56)
        Me.lbl21txtage.Name = "lbl21txtage"
        Me.lbl21txtage.Text = "Age"
        '
        'txtage
        '
        Me.txtage.Location = New System.Drawing.Point(10, 70)
        Me.txtage.Name = "txtage"
        Me.txtage.Size = New System.Drawing.Size(230, 22)
        Me.txtage.TabIndex = 4
        '
        'lbl21cmbdoctro
        '
        Me.lbl21cmbdoctro.AutoSize = True
        Me.lbl21cmbdoctro.Location = New System.Drawing.Point(255, 56)
        Me.lbl21cmbdoctro.Name = "lbl21cmbdoctro"
        Me.lbl21cmbdoctro.Text = "Doctro"
        '
        'cmbdoctro
        '
        Me.cmbdoctro.Location = New System.Drawing.Point(255, 70)
        Me.cmbdoctro.Name = "cmbdoctro"
        Me.cmbdoctro.Size = New System.Drawing.Size(230, 22)
        Me.cmbdoctro.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(500, 70)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(230, 20)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = ""
        Me.Label1.AutoSize = False
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(745, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(230, 20)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = ""
        Me.Label2.AutoSize = False
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(10, 100)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(230, 20)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = ""
        Me.Label3.AutoSize = False
        '
        'newultrasound
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1000, 150)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmbdoctro)
        Me.Controls.Add(Me.lbl21cmbdoctro)
        Me.Controls.Add(Me.txtage)
        Me.Controls.Add(Me.lbl21txtage)
        Me.Controls.Add(Me.cmbgender)
        Me.Controls.Add(Me.lbl21cmbgender)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.lbl21txtname)
        Me.Controls.Add(Me.DateTimePicker1from)
        Me.Controls.Add(Me.lbl21DateTimePicker1from)
        Me.Controls.Add(Me.cmbtitle)
        Me.Controls.Add(Me.lbl21cmbtitle)
        Me.Name = "newultrasound"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "newultrasound"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl21cmbtitle As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker1from As System.Windows.Forms.Label
    Friend WithEvents lbl21txtname As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbgender As System.Windows.Forms.Label
    Friend WithEvents lbl21txtage As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbdoctro As System.Windows.Forms.Label
    Friend WithEvents cmbtitle As System.Windows.Forms.ComboBox
    Friend WithEvents DateTimePicker1from As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    Friend WithEvents cmbgender As System.Windows.Forms.ComboBox
    Friend WithEvents txtage As System.Windows.Forms.TextBox
    Friend WithEvents cmbdoctro As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
