<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class daybook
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
        Me.txtdramt = New System.Windows.Forms.TextBox()
        Me.lbl21txtdramt = New System.Windows.Forms.Label()
        Me.txtcramt = New System.Windows.Forms.TextBox()
        Me.lbl21txtcramt = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtbalance = New System.Windows.Forms.TextBox()
        Me.lbl21txtbalance = New System.Windows.Forms.Label()
        Me.txttotalcash = New System.Windows.Forms.TextBox()
        Me.lbl21txttotalcash = New System.Windows.Forms.Label()
        Me.txtopeningcash = New System.Windows.Forms.TextBox()
        Me.lbl21txtopeningcash = New System.Windows.Forms.Label()
        Me.txttotalsalecash = New System.Windows.Forms.TextBox()
        Me.lbl21txttotalsalecash = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl21txtdramt
        '
        Me.lbl21txtdramt.AutoSize = True
        Me.lbl21txtdramt.Location = New System.Drawing.Point(10, 11)
        Me.lbl21txtdramt.Name = "lbl21txtdramt"
        Me.lbl21txtdramt.Text = "Dr Amount"
        '
        'txtdramt
        '
        Me.txtdramt.Location = New System.Drawing.Point(10, 25)
        Me.txtdramt.Name = "txtdramt"
        Me.txtdramt.Size = New System.Drawing.Size(230, 22)
        Me.txtdramt.TabIndex = 0
        Me.txtdramt.Visible = False
        '
        'lbl21txtcramt
        '
        Me.lbl21txtcramt.AutoSize = True
        Me.lbl21txtcramt.Location = New System.Drawing.Point(255, 11)
        Me.lbl21txtcramt.Name = "lbl21txtcramt"
        Me.lbl21txtcramt.Text = "Cr Amount"
        '
        'txtcramt
        '
        Me.txtcramt.Location = New System.Drawing.Point(255, 25)
        Me.txtcramt.Name = "txtcramt"
        Me.txtcramt.Size = New System.Drawing.Size(230, 22)
        Me.txtcramt.TabIndex = 1
        Me.txtcramt.Visible = False
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(500, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(230, 20)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = ""
        Me.Label3.AutoSize = False
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(745, 25)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(230, 20)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = ""
        Me.Label11.AutoSize = False
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(10, 70)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(230, 20)
        Me.Label12.TabIndex = 4
        Me.Label12.Text = ""
        Me.Label12.AutoSize = False
        '
        'lbl21txtbalance
        '
        Me.lbl21txtbalance.AutoSize = True
        Me.lbl21txtbalance.Location = New System.Drawing.Point(255, 56)
        Me.lbl21txtbalance.Name = "lbl21txtbalance"
        Me.lbl21txtbalance.Text = "Balance"
        '
        'txtbalance
        '
        Me.txtbalance.Location = New System.Drawing.Point(255, 70)
        Me.txtbalance.Name = "txtbalance"
        Me.txtbalance.Size = New System.Drawing.Size(230, 22)
        Me.txtbalance.TabIndex = 5
        '
        'lbl21txttotalcash
        '
        Me.lbl21txttotalcash.AutoSize = True
        Me.lbl21txttotalcash.Location = New System.Drawing.Point(500, 56)
        Me.lbl21txttotalcash.Name = "lbl21txttotalcash"
        Me.lbl21txttotalcash.Text = "Total Cash"
        '
        'txttotalcash
        '
        Me.txttotalcash.Location = New System.Drawing.Point(500, 70)
        Me.txttotalcash.Name = "txttotalcash"
        Me.txttotalcash.Size = New System.Drawing.Size(230, 22)
        Me.txttotalcash.TabIndex = 6
        '
        'lbl21txtopeningcash
        '
        Me.lbl21txtopeningcash.AutoSize = True
        Me.lbl21txtopeningcash.Location = New System.Drawing.Point(745, 56)
        Me.lbl21txtopeningcash.Name = "lbl21txtopeningcash"
        Me.lbl21txtopeningcash.Text = "Opening Cash"
        '
        'txtopeningcash
        '
        Me.txtopeningcash.Location = New System.Drawing.Point(745, 70)
        Me.txtopeningcash.Name = "txtopeningcash"
        Me.txtopeningcash.Size = New System.Drawing.Size(230, 22)
        Me.txtopeningcash.TabIndex = 7
        '
        'lbl21txttotalsalecash
        '
        Me.lbl21txttotalsalecash.AutoSize = True
        Me.lbl21txttotalsalecash.Location = New System.Drawing.Point(10, 101)
        Me.lbl21txttotalsalecash.Name = "lbl21txttotalsalecash"
        Me.lbl21txttotalsalecash.Text = "Total Sale Cash"
        '
        'txttotalsalecash
        '
        Me.txttotalsalecash.Location = New System.Drawing.Point(10, 115)
        Me.txttotalsalecash.Name = "txttotalsalecash"
        Me.txttotalsalecash.Size = New System.Drawing.Size(230, 22)
        Me.txttotalsalecash.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(255, 115)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(230, 20)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = ""
        Me.Label5.AutoSize = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnCount = 8
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(10, 155)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(980, 250)
        Me.DataGridView1.TabIndex = 10
        Me.DataGridView1.Visible = False
        '
        'daybook
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1000, 425)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txttotalsalecash)
        Me.Controls.Add(Me.lbl21txttotalsalecash)
        Me.Controls.Add(Me.txtopeningcash)
        Me.Controls.Add(Me.lbl21txtopeningcash)
        Me.Controls.Add(Me.txttotalcash)
        Me.Controls.Add(Me.lbl21txttotalcash)
        Me.Controls.Add(Me.txtbalance)
        Me.Controls.Add(Me.lbl21txtbalance)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtcramt)
        Me.Controls.Add(Me.lbl21txtcramt)
        Me.Controls.Add(Me.txtdramt)
        Me.Controls.Add(Me.lbl21txtdramt)
        Me.Controls.Add(Me.DataGridView1)
        Me.Name = "daybook"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "daybook"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl21txtdramt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcramt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtbalance As System.Windows.Forms.Label
    Friend WithEvents lbl21txttotalcash As System.Windows.Forms.Label
    Friend WithEvents lbl21txtopeningcash As System.Windows.Forms.Label
    Friend WithEvents lbl21txttotalsalecash As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents txtdramt As System.Windows.Forms.TextBox
    Friend WithEvents txtcramt As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtbalance As System.Windows.Forms.TextBox
    Friend WithEvents txttotalcash As System.Windows.Forms.TextBox
    Friend WithEvents txtopeningcash As System.Windows.Forms.TextBox
    Friend WithEvents txttotalsalecash As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
