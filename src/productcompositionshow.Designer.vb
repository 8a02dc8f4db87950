<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class productcompositionshow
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
        Me.txttotalsaleamt = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1product = New System.Windows.Forms.Label()
        Me.DataGridView1salecomposition = New System.Windows.Forms.DataGridView()
        Me.txtproductidno = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbcompositionname = New System.Windows.Forms.ComboBox()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataGridView1salecomposition, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txttotalsaleamt
        '
        Me.txttotalsaleamt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txttotalsaleamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttotalsaleamt.Location = New System.Drawing.Point(166, 320)
        Me.txttotalsaleamt.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txttotalsaleamt.Name = "txttotalsaleamt"
        Me.txttotalsaleamt.ReadOnly = True
        Me.txttotalsaleamt.Size = New System.Drawing.Size(127, 26)
        Me.txttotalsaleamt.TabIndex = 26
        Me.txttotalsaleamt.Text = "0"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(887, 4)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 24)
        Me.Label2.TabIndex = 23
        Me.Label2.Text = "Id No"
        '
        'Label1product
        '
        Me.Label1product.AutoSize = True
        Me.Label1product.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1product.Location = New System.Drawing.Point(3, 5)
        Me.Label1product.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1product.Name = "Label1product"
        Me.Label1product.Size = New System.Drawing.Size(193, 24)
        Me.Label1product.TabIndex = 22
        Me.Label1product.Text = "Composition Name:"
        '
        'DataGridView1salecomposition
        '
        Me.DataGridView1salecomposition.AllowUserToAddRows = False
        Me.DataGridView1salecomposition.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1salecomposition.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Column8})
        Me.DataGridView1salecomposition.Location = New System.Drawing.Point(4, 36)
        Me.DataGridView1salecomposition.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.DataGridView1salecomposition.Name = "DataGridView1salecomposition"
        Me.DataGridView1salecomposition.ReadOnly = True
        Me.DataGridView1salecomposition.RowHeadersVisible = False
        Me.DataGridView1salecomposition.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        Me.DataGridView1salecomposition.Size = New System.Drawing.Size(1006, 280)
        Me.DataGridView1salecomposition.TabIndex = 19
        '
        'txtproductidno
        '
        Me.txtproductidno.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtproductidno.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtproductidno.Location = New System.Drawing.Point(949, 1)
        Me.txtproductidno.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtproductidno.Name = "txtproductidno"
        Me.txtproductidno.ReadOnly = True
        Me.txtproductidno.Size = New System.Drawing.Size(61, 29)
        Me.txtproductidno.TabIndex = 21
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(7, 321)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(145, 24)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "Total Sale Amt"
        '
        'cmbcompositionname
        '
        Me.cmbcompositionname.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cmbcompositionname.FormattingEnabled = True
        Me.cmbcompositionname.Location = New System.Drawing.Point(203, 6)
        Me.cmbcompositionname.Name = "cmbcompositionname"
        Me.cmbcompositionname.Size = New System.Drawing.Size(677, 23)
        Me.cmbcompositionname.TabIndex = 28
        '
        'Column1
        '
        Me.Column1.HeaderText = "procode"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'Column2
        '
        Me.Column2.HeaderText = "composition name"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 200
        '
        'Column3
        '
        Me.Column3.HeaderText = "batch no"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        '
        'Column4
        '
        Me.Column4.HeaderText = "mrp"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        '
        'Column5
        '
        Me.Column5.HeaderText = "sale"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        '
        'Column6
        '
        Me.Column6.HeaderText = "pur rate"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        '
        'Column7
        '
        Me.Column7.HeaderText = "Dp rate"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        '
        'Column8
        '
        Me.Column8.HeaderText = "Other"
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        '
        'productcompositionshow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1022, 352)
        Me.Controls.Add(Me.cmbcompositionname)
        Me.Controls.Add(Me.txttotalsaleamt)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1product)
        Me.Controls.Add(Me.DataGridView1salecomposition)
        Me.Controls.Add(Me.txtproductidno)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "productcompositionshow"
        Me.Text = "product composition show"
        CType(Me.DataGridView1salecomposition, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txttotalsaleamt As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1product As System.Windows.Forms.Label
    Friend WithEvents DataGridView1salecomposition As System.Windows.Forms.DataGridView
    Friend WithEvents txtproductidno As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbcompositionname As System.Windows.Forms.ComboBox
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
