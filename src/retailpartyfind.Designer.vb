<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class retailpartyfind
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
        Me.Label30 = New System.Windows.Forms.Label()
        Me.DataGridView1registrationrpt = New System.Windows.Forms.DataGridView()
        Me.txtaddress1 = New System.Windows.Forms.TextBox()
        Me.txtmobileno = New System.Windows.Forms.TextBox()
        Me.txtaccountname = New System.Windows.Forms.TextBox()
        CType(Me.DataGridView1registrationrpt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(10, 10)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(230, 20)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "Label30"
        Me.Label30.AutoSize = False
        '
        'txtaddress1
        '
        Me.txtaddress1.Location = New System.Drawing.Point(255, 10)
        Me.txtaddress1.Name = "txtaddress1"
        Me.txtaddress1.Size = New System.Drawing.Size(230, 22)
        Me.txtaddress1.TabIndex = 1
        '
        'txtmobileno
        '
        Me.txtmobileno.Location = New System.Drawing.Point(500, 10)
        Me.txtmobileno.Name = "txtmobileno"
        Me.txtmobileno.Size = New System.Drawing.Size(230, 22)
        Me.txtmobileno.TabIndex = 2
        '
        'txtaccountname
        '
        Me.txtaccountname.Location = New System.Drawing.Point(745, 10)
        Me.txtaccountname.Name = "txtaccountname"
        Me.txtaccountname.Size = New System.Drawing.Size(230, 22)
        Me.txtaccountname.TabIndex = 3
        '
        'DataGridView1registrationrpt
        '
        Me.DataGridView1registrationrpt.AllowUserToAddRows = False
        Me.DataGridView1registrationrpt.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1registrationrpt.Location = New System.Drawing.Point(10, 50)
        Me.DataGridView1registrationrpt.Name = "DataGridView1registrationrpt"
        Me.DataGridView1registrationrpt.Size = New System.Drawing.Size(980, 250)
        Me.DataGridView1registrationrpt.TabIndex = 4
        '
        'retailpartyfind
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1000, 320)
        Me.Controls.Add(Me.txtaccountname)
        Me.Controls.Add(Me.txtmobileno)
        Me.Controls.Add(Me.txtaddress1)
        Me.Controls.Add(Me.DataGridView1registrationrpt)
        Me.Controls.Add(Me.Label30)
        Me.Name = "retailpartyfind"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "retailpartyfind"
        CType(Me.DataGridView1registrationrpt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1registrationrpt As System.Windows.Forms.DataGridView
    Friend WithEvents txtaddress1 As System.Windows.Forms.TextBox
    Friend WithEvents txtmobileno As System.Windows.Forms.TextBox
    Friend WithEvents txtaccountname As System.Windows.Forms.TextBox
End Class
