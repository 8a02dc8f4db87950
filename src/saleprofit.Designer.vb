<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class saleprofit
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
        Me.DataGridView1profit = New System.Windows.Forms.DataGridView()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtbillno = New System.Windows.Forms.TextBox()
        Me.txttotprofitamt = New System.Windows.Forms.TextBox()
        Me.txttotsaleamt = New System.Windows.Forms.TextBox()
        Me.txttotpuramt = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.DataGridView1profit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1profit
        '
        Me.DataGridView1profit.AllowUserToAddRows = False
        Me.DataGridView1profit.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1profit.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1profit.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column8, Me.Column1, Me.Column9, Me.Column10, Me.Column11, Me.Column5, Me.Column4, Me.Column6, Me.Column2, Me.Column7})
        Me.DataGridView1profit.Location = New System.Drawing.Point(1, 0)
        Me.DataGridView1profit.Name = "DataGridView1profit"
        Me.DataGridView1profit.ReadOnly = True
        Me.DataGridView1profit.Size = New System.Drawing.Size(859, 337)
        Me.DataGridView1profit.TabIndex = 116
        '
        'Column8
        '
        Me.Column8.HeaderText = "P.code"
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        Me.Column8.Width = 60
        '
        'Column1
        '
        Me.Column1.HeaderText = "Product"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 150
        '
        'Column9
        '
        Me.Column9.HeaderText = "Batch"
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        Me.Column9.Width = 60
        '
        'Column10
        '
        Me.Column10.HeaderText = "Qty"
        Me.Column10.Name = "Column10"
        Me.Column10.ReadOnly = True
        Me.Column10.Width = 40
        '
        'Column11
        '
        Me.Column11.HeaderText = "Free"
        Me.Column11.Name = "Column11"
        Me.Column11.ReadOnly = True
        Me.Column11.Width = 40
        '
        'Column5
        '
        Me.Column5.HeaderText = "S.Net.Rate"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Width = 90
        '
        'Column4
        '
        Me.Column4.HeaderText = "S.Net Amt"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Width = 90
        '
        'Column6
        '
        Me.Column6.HeaderText = "P.Net.Rate"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Width = 90
        '
        'Column2
        '
        Me.Column2.HeaderText = "P.Net Amt"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 90
        '
        'Column7
        '
        Me.Column7.HeaderText = "Profit Amt"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        '
        'txtbillno
        '
        Me.txtbillno.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtbillno.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtbillno.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbillno.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtbillno.Location = New System.Drawing.Point(12, 339)
        Me.txtbillno.Name = "txtbillno"
        Me.txtbillno.ReadOnly = True
        Me.txtbillno.Size = New System.Drawing.Size(65, 19)
        Me.txtbillno.TabIndex = 345
        Me.txtbillno.Text = "0"
        Me.txtbillno.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txttotprofitamt
        '
        Me.txttotprofitamt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txttotprofitamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttotprofitamt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txttotprofitamt.Location = New System.Drawing.Point(760, 339)
        Me.txttotprofitamt.Name = "txttotprofitamt"
        Me.txttotprofitamt.ReadOnly = True
        Me.txttotprofitamt.Size = New System.Drawing.Size(86, 26)
        Me.txttotprofitamt.TabIndex = 347
        Me.txttotprofitamt.Text = "0"
        Me.txttotprofitamt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txttotsaleamt
        '
        Me.txttotsaleamt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txttotsaleamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttotsaleamt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txttotsaleamt.Location = New System.Drawing.Point(496, 338)
        Me.txttotsaleamt.Name = "txttotsaleamt"
        Me.txttotsaleamt.ReadOnly = True
        Me.txttotsaleamt.Size = New System.Drawing.Size(91, 26)
        Me.txttotsaleamt.TabIndex = 348
        Me.txttotsaleamt.Text = "0"
        Me.txttotsaleamt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txttotpuramt
        '
        Me.txttotpuramt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txttotpuramt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttotpuramt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txttotpuramt.Location = New System.Drawing.Point(663, 339)
        Me.txttotpuramt.Name = "txttotpuramt"
        Me.txttotpuramt.ReadOnly = True
        Me.txttotpuramt.Size = New System.Drawing.Size(83, 26)
        Me.txttotpuramt.TabIndex = 349
        Me.txttotpuramt.Text = "0"
        Me.txttotpuramt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(427, 339)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 24)
        Me.Label1.TabIndex = 350
        Me.Label1.Text = "Total :"
        '
        'saleprofit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(861, 368)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txttotpuramt)
        Me.Controls.Add(Me.txttotsaleamt)
        Me.Controls.Add(Me.txttotprofitamt)
        Me.Controls.Add(Me.txtbillno)
        Me.Controls.Add(Me.DataGridView1profit)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "saleprofit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Show Sale Bill Profit"
        CType(Me.DataGridView1profit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1profit As System.Windows.Forms.DataGridView
    Friend WithEvents txtbillno As System.Windows.Forms.TextBox
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txttotprofitamt As System.Windows.Forms.TextBox
    Friend WithEvents txttotsaleamt As System.Windows.Forms.TextBox
    Friend WithEvents txttotpuramt As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
