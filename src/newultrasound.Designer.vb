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
        Me.DateTimePicker1from = New System.Windows.Forms.DateTimePicker()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.cmbgender = New System.Windows.Forms.ComboBox()
        Me.txtage = New System.Windows.Forms.TextBox()
        Me.cmbdoctro = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'cmbtitle
        '
        Me.cmbtitle.Location = New System.Drawing.Point(10, 10)
        Me.cmbtitle.Name = "cmbtitle"
        Me.cmbtitle.Size = New System.Drawing.Size(230, 22)
        Me.cmbtitle.TabIndex = 0
        '
        'DateTimePicker1from
        '
        Me.DateTimePicker1from.Location = New System.Drawing.Point(255, 10)
        Me.DateTimePicker1from.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1from.Name = "DateTimePicker1from"
        Me.DateTimePicker1from.Size = New System.Drawing.Size(230, 22)
        Me.DateTimePicker1from.TabIndex = 1
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(500, 10)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(230, 22)
        Me.txtname.TabIndex = 2
        '
        'cmbgender
        '
        Me.cmbgender.Location = New System.Drawing.Point(745, 10)
        Me.cmbgender.Name = "cmbgender"
        Me.cmbgender.Size = New System.Drawing.Size(230, 22)
        Me.cmbgender.TabIndex = 3
        '
        'txtage
        '
        Me.txtage.Location = New System.Drawing.Point(10, 40)
        Me.txtage.Name = "txtage"
        Me.txtage.Size = New System.Drawing.Size(230, 22)
        Me.txtage.TabIndex = 4
        '
        'cmbdoctro
        '
        Me.cmbdoctro.Location = New System.Drawing.Point(255, 40)
        Me.cmbdoctro.Name = "cmbdoctro"
        Me.cmbdoctro.Size = New System.Drawing.Size(230, 22)
        Me.cmbdoctro.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(500, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(230, 20)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Label1"
        Me.Label1.AutoSize = False
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(745, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(230, 20)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Label2"
        Me.Label2.AutoSize = False
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(10, 70)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(230, 20)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Label3"
        Me.Label3.AutoSize = False
        '
        'newultrasound
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1000, 120)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmbdoctro)
        Me.Controls.Add(Me.txtage)
        Me.Controls.Add(Me.cmbgender)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.DateTimePicker1from)
        Me.Controls.Add(Me.cmbtitle)
        Me.Name = "newultrasound"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "newultrasound"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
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
