<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class receiptsetup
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
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblmaxregno = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txtmaxregno = New System.Windows.Forms.TextBox()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblmaxregno)
        Me.GroupBox2.Controls.Add(Me.Label30)
        Me.GroupBox2.Controls.Add(Me.txtmaxregno)
        Me.GroupBox2.Location = New System.Drawing.Point(31, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(490, 312)
        Me.GroupBox2.TabIndex = 162
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "--"
        '
        'lblmaxregno
        '
        Me.lblmaxregno.AutoSize = True
        Me.lblmaxregno.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmaxregno.ForeColor = System.Drawing.Color.Black
        Me.lblmaxregno.Location = New System.Drawing.Point(164, 13)
        Me.lblmaxregno.Name = "lblmaxregno"
        Me.lblmaxregno.Size = New System.Drawing.Size(13, 15)
        Me.lblmaxregno.TabIndex = 163
        Me.lblmaxregno.Text = "0"
        Me.lblmaxregno.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(6, 12)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(92, 17)
        Me.Label30.TabIndex = 162
        Me.Label30.Text = "Max Reg No"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtmaxregno
        '
        Me.txtmaxregno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmaxregno.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmaxregno.ForeColor = System.Drawing.Color.Maroon
        Me.txtmaxregno.Location = New System.Drawing.Point(101, 10)
        Me.txtmaxregno.Name = "txtmaxregno"
        Me.txtmaxregno.Size = New System.Drawing.Size(59, 22)
        Me.txtmaxregno.TabIndex = 161
        Me.txtmaxregno.Text = "0"
        '
        'receiptsetup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(759, 471)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "receiptsetup"
        Me.Text = "receiptsetup"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblmaxregno As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents txtmaxregno As System.Windows.Forms.TextBox
End Class
