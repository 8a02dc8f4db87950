<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class purchasesinformations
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.txttotalsaleamt = New System.Windows.Forms.TextBox()
        Me.txttotalfree = New System.Windows.Forms.TextBox()
        Me.txttotalqty = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label1product = New System.Windows.Forms.Label()
        Me.txtproductidno = New System.Windows.Forms.TextBox()
        Me.txtproductname = New System.Windows.Forms.TextBox()
        Me.DataGridView1saleprodsuctinfo = New System.Windows.Forms.DataGridView()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.DataGridView1saleprodsuctinfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txttotalsaleamt
        '
        Me.txttotalsaleamt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txttotalsaleamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttotalsaleamt.Location = New System.Drawing.Point(159, 277)
        Me.txttotalsaleamt.Name = "txttotalsaleamt"
        Me.txttotalsaleamt.ReadOnly = True
        Me.txttotalsaleamt.Size = New System.Drawing.Size(96, 26)
        Me.txttotalsaleamt.TabIndex = 17
        Me.txttotalsaleamt.Text = "0"
        '
        'txttotalfree
        '
        Me.txttotalfree.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txttotalfree.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttotalfree.Location = New System.Drawing.Point(736, 274)
        Me.txttotalfree.Name = "txttotalfree"
        Me.txttotalfree.ReadOnly = True
        Me.txttotalfree.Size = New System.Drawing.Size(47, 22)
        Me.txttotalfree.TabIndex = 16
        Me.txttotalfree.Text = "0"
        '
        'txttotalqty
        '
        Me.txttotalqty.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txttotalqty.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttotalqty.Location = New System.Drawing.Point(640, 274)
        Me.txttotalqty.Name = "txttotalqty"
        Me.txttotalqty.ReadOnly = True
        Me.txttotalqty.Size = New System.Drawing.Size(47, 22)
        Me.txttotalqty.TabIndex = 15
        Me.txttotalqty.Text = "0"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(816, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 24)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "Id No"
        '
        'Column9
        '
        Me.Column9.HeaderText = "Dis Amt"
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        '
        'Label1product
        '
        Me.Label1product.AutoSize = True
        Me.Label1product.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1product.Location = New System.Drawing.Point(8, 4)
        Me.Label1product.Name = "Label1product"
        Me.Label1product.Size = New System.Drawing.Size(149, 24)
        Me.Label1product.TabIndex = 13
        Me.Label1product.Text = "Product Name:"
        '
        'txtproductidno
        '
        Me.txtproductidno.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtproductidno.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtproductidno.Location = New System.Drawing.Point(877, 3)
        Me.txtproductidno.Name = "txtproductidno"
        Me.txtproductidno.ReadOnly = True
        Me.txtproductidno.Size = New System.Drawing.Size(47, 29)
        Me.txtproductidno.TabIndex = 12
        '
        'txtproductname
        '
        Me.txtproductname.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtproductname.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtproductname.Location = New System.Drawing.Point(160, 2)
        Me.txtproductname.Name = "txtproductname"
        Me.txtproductname.ReadOnly = True
        Me.txtproductname.Size = New System.Drawing.Size(596, 29)
        Me.txtproductname.TabIndex = 11
        '
        'DataGridView1saleprodsuctinfo
        '
        Me.DataGridView1saleprodsuctinfo.AllowUserToAddRows = False
        Me.DataGridView1saleprodsuctinfo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1saleprodsuctinfo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column8, Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Column9})
        Me.DataGridView1saleprodsuctinfo.Location = New System.Drawing.Point(9, 31)
        Me.DataGridView1saleprodsuctinfo.Name = "DataGridView1saleprodsuctinfo"
        Me.DataGridView1saleprodsuctinfo.ReadOnly = True
        Me.DataGridView1saleprodsuctinfo.RowHeadersVisible = False
        Me.DataGridView1saleprodsuctinfo.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        Me.DataGridView1saleprodsuctinfo.Size = New System.Drawing.Size(915, 243)
        Me.DataGridView1saleprodsuctinfo.TabIndex = 10
        '
        'Column8
        '
        Me.Column8.HeaderText = "Party Name"
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        Me.Column8.Width = 230
        '
        'Column1
        '
        Me.Column1.HeaderText = "Inv No"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'Column2
        '
        DataGridViewCellStyle2.Format = "dd/MM/yyyy"
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column2.HeaderText = "Date"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        '
        'Column3
        '
        Me.Column3.HeaderText = "Mrp"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        '
        'Column4
        '
        Me.Column4.HeaderText = "Sale"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        '
        'Column5
        '
        Me.Column5.HeaderText = "Qty"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        '
        'Column6
        '
        Me.Column6.HeaderText = "Free"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Width = 50
        '
        'Column7
        '
        Me.Column7.HeaderText = "Dis%"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.Width = 50
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(11, 278)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(145, 24)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "Total Sale Amt"
        '
        'purchasesinformation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(927, 305)
        Me.Controls.Add(Me.txttotalsaleamt)
        Me.Controls.Add(Me.txttotalfree)
        Me.Controls.Add(Me.txttotalqty)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1product)
        Me.Controls.Add(Me.txtproductidno)
        Me.Controls.Add(Me.txtproductname)
        Me.Controls.Add(Me.DataGridView1saleprodsuctinfo)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Name = "purchasesinformation"
        Me.Text = "purchases information"
        CType(Me.DataGridView1saleprodsuctinfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txttotalsaleamt As System.Windows.Forms.TextBox
    Friend WithEvents txttotalfree As System.Windows.Forms.TextBox
    Friend WithEvents txttotalqty As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1product As System.Windows.Forms.Label
    Friend WithEvents txtproductidno As System.Windows.Forms.TextBox
    Friend WithEvents txtproductname As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1saleprodsuctinfo As System.Windows.Forms.DataGridView
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
