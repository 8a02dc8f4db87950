<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class gstr1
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
        Me.DateTimePicker1from = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker1from = New System.Windows.Forms.Label()
        Me.DateTimePicker1to = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker1to = New System.Windows.Forms.Label()
        Me.lblemailid = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'lbl21DateTimePicker1from
        '
        Me.lbl21DateTimePicker1from.AutoSize = True
        Me.lbl21DateTimePicker1from.Location = New System.Drawing.Point(12, 13)
        Me.lbl21DateTimePicker1from.Name = "lbl21DateTimePicker1from"
        Me.lbl21DateTimePicker1from.Text = "From"
        '
        'DateTimePicker1from
        '
        Me.DateTimePicker1from.Location = New System.Drawing.Point(12, 27)
        Me.DateTimePicker1from.Name = "DateTimePicker1from"
        Me.DateTimePicker1from.Size = New System.Drawing.Size(240, 20)
        Me.DateTimePicker1from.TabIndex = 0
        '
        'lbl21DateTimePicker1to
        '
        Me.lbl21DateTimePicker1to.AutoSize = True
        Me.lbl21DateTimePicker1to.Location = New System.Drawing.Point(272, 13)
        Me.lbl21DateTimePicker1to.Name = "lbl21DateTimePicker1to"
        Me.lbl21DateTimePicker1to.Text = "To"
        '
        'DateTimePicker1to
        '
        Me.DateTimePicker1to.Location = New System.Drawing.Point(272, 27)
        Me.DateTimePicker1to.Name = "DateTimePicker1to"
        Me.DateTimePicker1to.Size = New System.Drawing.Size(240, 20)
        Me.DateTimePicker1to.TabIndex = 1
        '
        'lblemailid
        '
        Me.lblemailid.AutoSize = True
        Me.lblemailid.Location = New System.Drawing.Point(532, 27)
        Me.lblemailid.Name = "lblemailid"
        Me.lblemailid.Size = New System.Drawing.Size(60, 13)
        Me.lblemailid.TabIndex = 2
        Me.lblemailid.Text = ""
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(12, 59)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(240, 21)
        Me.ComboBox1.TabIndex = 3
        '
        'gstr1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 135)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.lblemailid)
        Me.Controls.Add(Me.DateTimePicker1to)
        Me.Controls.Add(Me.lbl21DateTimePicker1to)
        Me.Controls.Add(Me.DateTimePicker1from)
        Me.Controls.Add(Me.lbl21DateTimePicker1from)
        Me.Name = "gstr1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "gstr1"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl21DateTimePicker1from As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker1to As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1from As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1to As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblemailid As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
End Class
