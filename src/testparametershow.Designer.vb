<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class testparametershow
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
        Me.lbltestname = New System.Windows.Forms.Label()
        Me.lbltestparameter = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lbltestname
        '
        Me.lbltestname.AutoSize = True
        Me.lbltestname.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltestname.ForeColor = System.Drawing.Color.Black
        Me.lbltestname.Location = New System.Drawing.Point(7, 6)
        Me.lbltestname.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbltestname.Name = "lbltestname"
        Me.lbltestname.Size = New System.Drawing.Size(14, 20)
        Me.lbltestname.TabIndex = 268
        Me.lbltestname.Text = "-"
        '
        'lbltestparameter
        '
        Me.lbltestparameter.AutoSize = True
        Me.lbltestparameter.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltestparameter.ForeColor = System.Drawing.Color.Black
        Me.lbltestparameter.Location = New System.Drawing.Point(7, 31)
        Me.lbltestparameter.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbltestparameter.Name = "lbltestparameter"
        Me.lbltestparameter.Size = New System.Drawing.Size(14, 20)
        Me.lbltestparameter.TabIndex = 269
        Me.lbltestparameter.Text = "-"
        '
        'ComboBox1
        '
        Me.ComboBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(2, 65)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(395, 33)
        Me.ComboBox1.TabIndex = 270
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(81, 236)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(239, 49)
        Me.Button1.TabIndex = 271
        Me.Button1.Text = "Add"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'testparametershow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gray
        Me.ClientSize = New System.Drawing.Size(406, 313)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.lbltestparameter)
        Me.Controls.Add(Me.lbltestname)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "testparametershow"
        Me.Text = "testparametershow"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbltestname As System.Windows.Forms.Label
    Friend WithEvents lbltestparameter As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
