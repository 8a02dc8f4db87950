<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class saleentrywhoestnouse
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
        Me.DataGridView1ALLNOBATCH = New System.Windows.Forms.DataGridView()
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
        Me.txtproductname = New System.Windows.Forms.TextBox()
        Me.lbl21txtproductname = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.txtbatchno = New System.Windows.Forms.TextBox()
        Me.lbl21txtbatchno = New System.Windows.Forms.Label()
        Me.txtsalerate = New System.Windows.Forms.TextBox()
        Me.lbl21txtsalerate = New System.Windows.Forms.Label()
        Me.txtbatchstock = New System.Windows.Forms.TextBox()
        Me.lbl21txtbatchstock = New System.Windows.Forms.Label()
        Me.txtmrp = New System.Windows.Forms.TextBox()
        Me.lbl21txtmrp = New System.Windows.Forms.Label()
        Me.txttax = New System.Windows.Forms.TextBox()
        Me.lbl21txttax = New System.Windows.Forms.Label()
        CType(Me.DataGridView1ALLNOBATCH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1ALLNOBATCH
        '
        Me.DataGridView1ALLNOBATCH.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1ALLNOBATCH.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Column8, Me.Column9, Me.Column10, Me.Column11, Me.Column12})
        Me.DataGridView1ALLNOBATCH.Location = New System.Drawing.Point(12, 112)
        Me.DataGridView1ALLNOBATCH.Name = "DataGridView1ALLNOBATCH"
        Me.DataGridView1ALLNOBATCH.Size = New System.Drawing.Size(776, 200)
        Me.DataGridView1ALLNOBATCH.TabIndex = 0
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
        'lbl21txtproductname
        '
        Me.lbl21txtproductname.AutoSize = True
        Me.lbl21txtproductname.Location = New System.Drawing.Point(12, 13)
        Me.lbl21txtproductname.Name = "lbl21txtproductname"
        Me.lbl21txtproductname.Text = "Product Name"
        '
        'txtproductname
        '
        Me.txtproductname.Location = New System.Drawing.Point(12, 27)
        Me.txtproductname.Name = "txtproductname"
        Me.txtproductname.Size = New System.Drawing.Size(240, 20)
        Me.txtproductname.TabIndex = 1
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(12, 324)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(776, 200)
        Me.DataGridView1.TabIndex = 2
        '
        'lbl21txtbatchno
        '
        Me.lbl21txtbatchno.AutoSize = True
        Me.lbl21txtbatchno.Location = New System.Drawing.Point(272, 13)
        Me.lbl21txtbatchno.Name = "lbl21txtbatchno"
        Me.lbl21txtbatchno.Text = "Batch No"
        '
        'txtbatchno
        '
        Me.txtbatchno.Location = New System.Drawing.Point(272, 27)
        Me.txtbatchno.Name = "txtbatchno"
        Me.txtbatchno.Size = New System.Drawing.Size(240, 20)
        Me.txtbatchno.TabIndex = 3
        '
        'lbl21txtsalerate
        '
        Me.lbl21txtsalerate.AutoSize = True
        Me.lbl21txtsalerate.Location = New System.Drawing.Point(532, 13)
        Me.lbl21txtsalerate.Name = "lbl21txtsalerate"
        Me.lbl21txtsalerate.Text = "Sale Rate"
        '
        'txtsalerate
        '
        Me.txtsalerate.Location = New System.Drawing.Point(532, 27)
        Me.txtsalerate.Name = "txtsalerate"
        Me.txtsalerate.Size = New System.Drawing.Size(240, 20)
        Me.txtsalerate.TabIndex = 4
        '
        'lbl21txtbatchstock
        '
        Me.lbl21txtbatchstock.AutoSize = True
        Me.lbl21txtbatchstock.Location = New System.Drawing.Point(12, 60)
        Me.lbl21txtbatchstock.Name = "lbl21txtbatchstock"
        Me.lbl21txtbatchstock.Text = "Batch Stock"
        '
        'txtbatchstock
        '
        Me.txtbatchstock.Location = New System.Drawing.Point(12, 74)
        Me.txtbatchstock.Name = "txtbatchstock"
        Me.txtbatchstock.Size = New System.Drawing.Size(240, 20)
        Me.txtbatchstock.TabIndex = 5
        '
        'lbl21txtmrp
        '
        Me.lbl21txtmrp.AutoSize = True
        Me.lbl21txtmrp.Location = New System.Drawing.Point(272, 60)
        Me.lbl21txtmrp.Name = "lbl21txtmrp"
        Me.lbl21txtmrp.Text = "MRP"
        '
        'txtmrp
        '
        Me.txtmrp.Location = New System.Drawing.Point(272, 74)
        Me.txtmrp.Name = "txtmrp"
        Me.txtmrp.Size = New System.Drawing.Size(240, 20)
        Me.txtmrp.TabIndex = 6
        '
        'lbl21txttax
        '
        Me.lbl21txttax.AutoSize = True
        Me.lbl21txttax.Location = New System.Drawing.Point(532, 60)
        Me.lbl21txttax.Name = "lbl21txttax"
        Me.lbl21txttax.Text = "Tax"
        '
        'txttax
        '
        Me.txttax.Location = New System.Drawing.Point(532, 74)
        Me.txttax.Name = "txttax"
        Me.txttax.Size = New System.Drawing.Size(240, 20)
        Me.txttax.TabIndex = 7
        '
        'saleentrywhoestnouse
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 548)
        Me.Controls.Add(Me.txttax)
        Me.Controls.Add(Me.lbl21txttax)
        Me.Controls.Add(Me.txtmrp)
        Me.Controls.Add(Me.lbl21txtmrp)
        Me.Controls.Add(Me.txtbatchstock)
        Me.Controls.Add(Me.lbl21txtbatchstock)
        Me.Controls.Add(Me.txtsalerate)
        Me.Controls.Add(Me.lbl21txtsalerate)
        Me.Controls.Add(Me.txtbatchno)
        Me.Controls.Add(Me.lbl21txtbatchno)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.txtproductname)
        Me.Controls.Add(Me.lbl21txtproductname)
        Me.Controls.Add(Me.DataGridView1ALLNOBATCH)
        Me.Name = "saleentrywhoestnouse"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "saleentrywhoestnouse"
        CType(Me.DataGridView1ALLNOBATCH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbl21txtproductname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtbatchno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtsalerate As System.Windows.Forms.Label
    Friend WithEvents lbl21txtbatchstock As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmrp As System.Windows.Forms.Label
    Friend WithEvents lbl21txttax As System.Windows.Forms.Label
    Friend WithEvents DataGridView1ALLNOBATCH As System.Windows.Forms.DataGridView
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
    Friend WithEvents txtproductname As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents txtbatchno As System.Windows.Forms.TextBox
    Friend WithEvents txtsalerate As System.Windows.Forms.TextBox
    Friend WithEvents txtbatchstock As System.Windows.Forms.TextBox
    Friend WithEvents txtmrp As System.Windows.Forms.TextBox
    Friend WithEvents txttax As System.Windows.Forms.TextBox
End Class
