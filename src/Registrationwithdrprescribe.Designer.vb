<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Registrationwithdrprescribe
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
        Me.DataGridView1registrationrpt = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtcashfee = New System.Windows.Forms.TextBox()
        Me.lbl21txtcashfee = New System.Windows.Forms.Label()
        Me.txtotherfee = New System.Windows.Forms.TextBox()
        Me.lbl21txtotherfee = New System.Windows.Forms.Label()
        Me.txtpaidfee = New System.Windows.Forms.TextBox()
        Me.lbl21txtpaidfee = New System.Windows.Forms.Label()
        Me.txttotalreg = New System.Windows.Forms.TextBox()
        Me.lbl21txttotalreg = New System.Windows.Forms.Label()
        CType(Me.DataGridView1registrationrpt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1registrationrpt
        '
        Me.DataGridView1registrationrpt.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1registrationrpt.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Column8, Me.Column9, Me.Column10, Me.Column11, Me.Column12, Me.Column13, Me.Column14, Me.Column15, Me.Column16, Me.Column17, Me.Column18, Me.Column19})
        Me.DataGridView1registrationrpt.Location = New System.Drawing.Point(12, 112)
        Me.DataGridView1registrationrpt.Name = "DataGridView1registrationrpt"
        Me.DataGridView1registrationrpt.AllowUserToAddRows = False
        Me.DataGridView1registrationrpt.Size = New System.Drawing.Size(776, 200)
        Me.DataGridView1registrationrpt.TabIndex = 0
        '
        'Column1
        '
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Name = "Column1"
        '
        'Column2
        '
        Me.Column2.HeaderText = "Column2"
        Me.Column2.Name = "Column2"
        '
        'Column3
        '
        Me.Column3.HeaderText = "Column3"
        Me.Column3.Name = "Column3"
        '
        'Column4
        '
        Me.Column4.HeaderText = "Column4"
        Me.Column4.Name = "Column4"
        '
        'Column5
        '
        Me.Column5.HeaderText = "Column5"
        Me.Column5.Name = "Column5"
        '
        'Column6
        '
        Me.Column6.HeaderText = "Column6"
        Me.Column6.Name = "Column6"
        '
        'Column7
        '
        Me.Column7.HeaderText = "Column7"
        Me.Column7.Name = "Column7"
        '
        'Column8
        '
        Me.Column8.HeaderText = "Column8"
        Me.Column8.Name = "Column8"
        '
        'Column9
        '
        Me.Column9.HeaderText = "Column9"
        Me.Column9.Name = "Column9"
        '
        'Column10
        '
        Me.Column10.HeaderText = "Column10"
        Me.Column10.Name = "Column10"
        '
        'Column11
        '
        Me.Column11.HeaderText = "Column11"
        Me.Column11.Name = "Column11"
        '
        'Column12
        '
        Me.Column12.HeaderText = "Column12"
        Me.Column12.Name = "Column12"
        '
        'Column13
        '
        Me.Column13.HeaderText = "Column13"
        Me.Column13.Name = "Column13"
        '
        'Column14
        '
        Me.Column14.HeaderText = "Column14"
        Me.Column14.Name = "Column14"
        '
        'Column15
        '
        Me.Column15.HeaderText = "Column15"
        Me.Column15.Name = "Column15"
        '
        'Column16
        '
        Me.Column16.HeaderText = "Column16"
        Me.Column16.Name = "Column16"
        '
        'Column17
        '
        Me.Column17.HeaderText = "Column17"
        Me.Column17.Name = "Column17"
        '
        'Column18
        '
        Me.Column18.HeaderText = "Column18"
        Me.Column18.Name = "Column18"
        '
        'Column19
        '
        Me.Column19.HeaderText = "Column19"
        Me.Column19.Name = "Column19"
        '
        'lbl21txtcashfee
        '
        Me.lbl21txtcashfee.AutoSize = True
        Me.lbl21txtcashfee.Location = New System.Drawing.Point(12, 13)
        Me.lbl21txtcashfee.Name = "lbl21txtcashfee"
        Me.lbl21txtcashfee.Text = "Cash Fee"
        '
        'txtcashfee
        '
        Me.txtcashfee.Location = New System.Drawing.Point(12, 27)
        Me.txtcashfee.Name = "txtcashfee"
        Me.txtcashfee.Size = New System.Drawing.Size(240, 20)
        Me.txtcashfee.TabIndex = 1
        '
        'lbl21txtotherfee
        '
        Me.lbl21txtotherfee.AutoSize = True
        Me.lbl21txtotherfee.Location = New System.Drawing.Point(272, 13)
        Me.lbl21txtotherfee.Name = "lbl21txtotherfee"
        Me.lbl21txtotherfee.Text = "Other Fee"
        '
        'txtotherfee
        '
        Me.txtotherfee.Location = New System.Drawing.Point(272, 27)
        Me.txtotherfee.Name = "txtotherfee"
        Me.txtotherfee.Size = New System.Drawing.Size(240, 20)
        Me.txtotherfee.TabIndex = 2
        '
        'lbl21txtpaidfee
        '
        Me.lbl21txtpaidfee.AutoSize = True
        Me.lbl21txtpaidfee.Location = New System.Drawing.Point(532, 13)
        Me.lbl21txtpaidfee.Name = "lbl21txtpaidfee"
        Me.lbl21txtpaidfee.Text = "Paid Fee"
        '
        'txtpaidfee
        '
        Me.txtpaidfee.Location = New System.Drawing.Point(532, 27)
        Me.txtpaidfee.Name = "txtpaidfee"
        Me.txtpaidfee.Size = New System.Drawing.Size(240, 20)
        Me.txtpaidfee.TabIndex = 3
        '
        'lbl21txttotalreg
        '
        Me.lbl21txttotalreg.AutoSize = True
        Me.lbl21txttotalreg.Location = New System.Drawing.Point(12, 60)
        Me.lbl21txttotalreg.Name = "lbl21txttotalreg"
        Me.lbl21txttotalreg.Text = "Total Reg"
        '
        'txttotalreg
        '
        Me.txttotalreg.Location = New System.Drawing.Point(12, 74)
        Me.txttotalreg.Name = "txttotalreg"
        Me.txttotalreg.Size = New System.Drawing.Size(240, 20)
        Me.txttotalreg.TabIndex = 4
        '
        'Registrationwithdrprescribe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 336)
        Me.Controls.Add(Me.txttotalreg)
        Me.Controls.Add(Me.lbl21txttotalreg)
        Me.Controls.Add(Me.txtpaidfee)
        Me.Controls.Add(Me.lbl21txtpaidfee)
        Me.Controls.Add(Me.txtotherfee)
        Me.Controls.Add(Me.lbl21txtotherfee)
        Me.Controls.Add(Me.txtcashfee)
        Me.Controls.Add(Me.lbl21txtcashfee)
        Me.Controls.Add(Me.DataGridView1registrationrpt)
        Me.Name = "Registrationwithdrprescribe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Registrationwithdrprescribe"
        CType(Me.DataGridView1registrationrpt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbl21txtcashfee As System.Windows.Forms.Label
    Friend WithEvents lbl21txtotherfee As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpaidfee As System.Windows.Forms.Label
    Friend WithEvents lbl21txttotalreg As System.Windows.Forms.Label
    Friend WithEvents DataGridView1registrationrpt As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtcashfee As System.Windows.Forms.TextBox
    Friend WithEvents txtotherfee As System.Windows.Forms.TextBox
    Friend WithEvents txtpaidfee As System.Windows.Forms.TextBox
    Friend WithEvents txttotalreg As System.Windows.Forms.TextBox
End Class
