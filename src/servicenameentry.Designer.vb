<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class servicenameentry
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
        Me.lblservicename = New System.Windows.Forms.Label()
        Me.txtservicename = New System.Windows.Forms.TextBox()
        Me.lblcharge = New System.Windows.Forms.Label()
        Me.txtcharge = New System.Windows.Forms.TextBox()
        Me.btnsave = New System.Windows.Forms.Button()
        Me.btnupdate = New System.Windows.Forms.Button()
        Me.btndelete = New System.Windows.Forms.Button()
        Me.DataGridView1service = New System.Windows.Forms.DataGridView()
        Me.SuspendLayout()
        '
        'lblservicename
        '
        Me.lblservicename.Location = New System.Drawing.Point(12, 15)
        Me.lblservicename.Name = "lblservicename"
        Me.lblservicename.AutoSize = True
        Me.lblservicename.Text = "Service Name"
        '
        'txtservicename
        '
        Me.txtservicename.Location = New System.Drawing.Point(150, 12)
        Me.txtservicename.Name = "txtservicename"
        Me.txtservicename.Size = New System.Drawing.Size(260, 20)
        Me.txtservicename.TabIndex = 0
        '
        'lblcharge
        '
        Me.lblcharge.Location = New System.Drawing.Point(12, 43)
        Me.lblcharge.Name = "lblcharge"
        Me.lblcharge.AutoSize = True
        Me.lblcharge.Text = "Charge"
        '
        'txtcharge
        '
        Me.txtcharge.Location = New System.Drawing.Point(150, 40)
        Me.txtcharge.Name = "txtcharge"
        Me.txtcharge.Size = New System.Drawing.Size(260, 20)
        Me.txtcharge.TabIndex = 1
        '
        'btnsave
        '
        Me.btnsave.Location = New System.Drawing.Point(12, 68)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(90, 26)
        Me.btnsave.TabIndex = 2
        Me.btnsave.Text = "Save"
        Me.btnsave.UseVisualStyleBackColor = True
        '
        'btnupdate
        '
        Me.btnupdate.Location = New System.Drawing.Point(108, 68)
        Me.btnupdate.Name = "btnupdate"
        Me.btnupdate.Size = New System.Drawing.Size(90, 26)
        Me.btnupdate.TabIndex = 3
        Me.btnupdate.Text = "Update"
        Me.btnupdate.UseVisualStyleBackColor = True
        '
        'btndelete
        '
        Me.btndelete.Location = New System.Drawing.Point(204, 68)
        Me.btndelete.Name = "btndelete"
        Me.btndelete.Size = New System.Drawing.Size(90, 26)
        Me.btndelete.TabIndex = 4
        Me.btndelete.Text = "Delete"
        Me.btndelete.UseVisualStyleBackColor = True
        '
        'DataGridView1service
        '
        Me.DataGridView1service.Location = New System.Drawing.Point(12, 104)
        Me.DataGridView1service.Name = "DataGridView1service"
        Me.DataGridView1service.Size = New System.Drawing.Size(400, 200)
        Me.DataGridView1service.TabIndex = 5
        Me.DataGridView1service.AllowUserToAddRows = False
        Me.DataGridView1service.ReadOnly = True
        Me.DataGridView1service.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1service.ColumnCount = 2
        Me.DataGridView1service.Columns(0).HeaderText = "Service Name"
        Me.DataGridView1service.Columns(1).HeaderText = "Charge"
        '
        'servicenameentry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(440, 320)
        Me.Controls.Add(Me.lblservicename)
        Me.Controls.Add(Me.txtservicename)
        Me.Controls.Add(Me.lblcharge)
        Me.Controls.Add(Me.txtcharge)
        Me.Controls.Add(Me.btnsave)
        Me.Controls.Add(Me.btnupdate)
        Me.Controls.Add(Me.btndelete)
        Me.Controls.Add(Me.DataGridView1service)
        Me.Name = "servicenameentry"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Service Name Entry"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblservicename As System.Windows.Forms.Label
    Friend WithEvents txtservicename As System.Windows.Forms.TextBox
    Friend WithEvents lblcharge As System.Windows.Forms.Label
    Friend WithEvents txtcharge As System.Windows.Forms.TextBox
    Friend WithEvents btnsave As System.Windows.Forms.Button
    Friend WithEvents btnupdate As System.Windows.Forms.Button
    Friend WithEvents btndelete As System.Windows.Forms.Button
    Friend WithEvents DataGridView1service As System.Windows.Forms.DataGridView
End Class
