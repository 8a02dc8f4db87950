<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class labname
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
        Me.Label3tst = New System.Windows.Forms.Label()
        Me.lbl21cmblabname = New System.Windows.Forms.Label()
        Me.cmblabname = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'Label3tst
        '
        Me.Label3tst.AutoSize = True
        Me.Label3tst.Location = New System.Drawing.Point(12, 12)
        Me.Label3tst.Name = "Label3tst"
        Me.Label3tst.Size = New System.Drawing.Size(60, 13)
        Me.Label3tst.TabIndex = 0
        Me.Label3tst.Text = ""
        '
        'lbl21cmblabname
        '
        Me.lbl21cmblabname.AutoSize = True
        Me.lbl21cmblabname.Location = New System.Drawing.Point(12, 40)
        Me.lbl21cmblabname.Name = "lbl21cmblabname"
        Me.lbl21cmblabname.Text = "Lab Name"
        '
        'cmblabname
        '
        Me.cmblabname.Location = New System.Drawing.Point(12, 54)
        Me.cmblabname.Name = "cmblabname"
        Me.cmblabname.Size = New System.Drawing.Size(260, 21)
        Me.cmblabname.TabIndex = 1
        '
        'labname
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 120)
        Me.Controls.Add(Me.cmblabname)
        Me.Controls.Add(Me.lbl21cmblabname)
        Me.Controls.Add(Me.Label3tst)
        Me.Name = "labname"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lab Name"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label3tst As System.Windows.Forms.Label
    Friend WithEvents lbl21cmblabname As System.Windows.Forms.Label
    Friend WithEvents cmblabname As System.Windows.Forms.ComboBox
End Class
