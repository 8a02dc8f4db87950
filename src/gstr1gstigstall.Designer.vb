<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class gstr1gstigstall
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(gstr1gstigstall))
        Me.txti0 = New System.Windows.Forms.TextBox
        Me.txti28 = New System.Windows.Forms.TextBox
        Me.txti18 = New System.Windows.Forms.TextBox
        Me.txti12 = New System.Windows.Forms.TextBox
        Me.txti5 = New System.Windows.Forms.TextBox
        Me.txtg0 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtg28 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtg18 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtg12 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtg5 = New System.Windows.Forms.TextBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.datetogstr1 = New System.Windows.Forms.DateTimePicker
        Me.Label1 = New System.Windows.Forms.Label
        Me.datefromgstr1 = New System.Windows.Forms.DateTimePicker
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.Column1 = New System.Windows.Forms.DataGridViewLinkColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txti0
        '
        Me.txti0.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txti0.Location = New System.Drawing.Point(124, 618)
        Me.txti0.Name = "txti0"
        Me.txti0.Size = New System.Drawing.Size(66, 20)
        Me.txti0.TabIndex = 580
        Me.txti0.Text = "0"
        '
        'txti28
        '
        Me.txti28.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txti28.Location = New System.Drawing.Point(124, 701)
        Me.txti28.Name = "txti28"
        Me.txti28.Size = New System.Drawing.Size(66, 20)
        Me.txti28.TabIndex = 579
        Me.txti28.Text = "28"
        '
        'txti18
        '
        Me.txti18.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txti18.Location = New System.Drawing.Point(124, 681)
        Me.txti18.Name = "txti18"
        Me.txti18.Size = New System.Drawing.Size(66, 20)
        Me.txti18.TabIndex = 578
        Me.txti18.Text = "18"
        '
        'txti12
        '
        Me.txti12.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txti12.Location = New System.Drawing.Point(124, 661)
        Me.txti12.Name = "txti12"
        Me.txti12.Size = New System.Drawing.Size(66, 20)
        Me.txti12.TabIndex = 577
        Me.txti12.Text = "12"
        '
        'txti5
        '
        Me.txti5.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txti5.Location = New System.Drawing.Point(124, 641)
        Me.txti5.Name = "txti5"
        Me.txti5.Size = New System.Drawing.Size(66, 20)
        Me.txti5.TabIndex = 576
        Me.txti5.Text = "5"
        '
        'txtg0
        '
        Me.txtg0.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtg0.Location = New System.Drawing.Point(52, 616)
        Me.txtg0.Name = "txtg0"
        Me.txtg0.Size = New System.Drawing.Size(66, 20)
        Me.txtg0.TabIndex = 575
        Me.txtg0.Text = "0"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(4, 618)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(47, 16)
        Me.Label7.TabIndex = 574
        Me.Label7.Text = "GST :"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(4, 700)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(47, 16)
        Me.Label6.TabIndex = 573
        Me.Label6.Text = "GST :"
        '
        'txtg28
        '
        Me.txtg28.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtg28.Location = New System.Drawing.Point(52, 699)
        Me.txtg28.Name = "txtg28"
        Me.txtg28.Size = New System.Drawing.Size(66, 20)
        Me.txtg28.TabIndex = 572
        Me.txtg28.Text = "28"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(2, 680)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(47, 16)
        Me.Label5.TabIndex = 571
        Me.Label5.Text = "GST :"
        '
        'txtg18
        '
        Me.txtg18.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtg18.Location = New System.Drawing.Point(52, 679)
        Me.txtg18.Name = "txtg18"
        Me.txtg18.Size = New System.Drawing.Size(66, 20)
        Me.txtg18.TabIndex = 570
        Me.txtg18.Text = "18"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(3, 659)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(47, 16)
        Me.Label4.TabIndex = 569
        Me.Label4.Text = "GST :"
        '
        'txtg12
        '
        Me.txtg12.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtg12.Location = New System.Drawing.Point(52, 659)
        Me.txtg12.Name = "txtg12"
        Me.txtg12.Size = New System.Drawing.Size(66, 20)
        Me.txtg12.TabIndex = 568
        Me.txtg12.Text = "12"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(4, 639)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 16)
        Me.Label2.TabIndex = 567
        Me.Label2.Text = "GST :"
        '
        'txtg5
        '
        Me.txtg5.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtg5.Location = New System.Drawing.Point(52, 639)
        Me.txtg5.Name = "txtg5"
        Me.txtg5.Size = New System.Drawing.Size(66, 20)
        Me.txtg5.TabIndex = 566
        Me.txtg5.Text = "5"
        '
        'ComboBox2
        '
        Me.ComboBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"JAN", "FEB", "MAR", "APR", "MAY", "JUN", "JUL", "AUG", "SEP", "OCT", "NOV", "DEC"})
        Me.ComboBox2.Location = New System.Drawing.Point(192, 29)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(118, 26)
        Me.ComboBox2.TabIndex = 565
        Me.ComboBox2.Text = "JUL"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(191, 5)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(115, 20)
        Me.Label10.TabIndex = 564
        Me.Label10.Text = "Select Month"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(546, 12)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(108, 43)
        Me.Button3.TabIndex = 563
        Me.Button3.Text = "Win &Print"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(434, 12)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(112, 43)
        Me.Button2.TabIndex = 562
        Me.Button2.Text = "EXCEL"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'datetogstr1
        '
        Me.datetogstr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datetogstr1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.datetogstr1.Location = New System.Drawing.Point(58, 31)
        Me.datetogstr1.Name = "datetogstr1"
        Me.datetogstr1.Size = New System.Drawing.Size(131, 24)
        Me.datetogstr1.TabIndex = 559
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Honeydew
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(34, 20)
        Me.Label1.TabIndex = 561
        Me.Label1.Text = "To."
        '
        'datefromgstr1
        '
        Me.datefromgstr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datefromgstr1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.datefromgstr1.Location = New System.Drawing.Point(58, 4)
        Me.datefromgstr1.Name = "datefromgstr1"
        Me.datefromgstr1.Size = New System.Drawing.Size(131, 24)
        Me.datefromgstr1.TabIndex = 558
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(311, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(121, 43)
        Me.Button1.TabIndex = 557
        Me.Button1.Text = "SHOW PUR"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Honeydew
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(2, 5)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(55, 20)
        Me.Label3.TabIndex = 560
        Me.Label3.Text = "From."
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column15, Me.Column7, Me.Column8, Me.Column9, Me.Column14, Me.Column10, Me.Column11, Me.Column12, Me.Column13, Me.Column16, Me.Column17})
        Me.DataGridView1.Location = New System.Drawing.Point(3, 56)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(1354, 551)
        Me.DataGridView1.TabIndex = 556
        '
        'Column1
        '
        Me.Column1.HeaderText = "Sno"
        Me.Column1.Name = "Column1"
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column1.Width = 50
        '
        'Column2
        '
        DataGridViewCellStyle1.Format = "dd/MM/yyyy"
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle1
        Me.Column2.HeaderText = "Invoice Date"
        Me.Column2.Name = "Column2"
        '
        'Column3
        '
        Me.Column3.HeaderText = "Name & Address Customer"
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 200
        '
        'Column4
        '
        Me.Column4.HeaderText = "GSTIN of Customer"
        Me.Column4.Name = "Column4"
        Me.Column4.Width = 121
        '
        'Column5
        '
        Me.Column5.HeaderText = "Invoice no"
        Me.Column5.Name = "Column5"
        Me.Column5.Width = 111
        '
        'Column6
        '
        Me.Column6.HeaderText = "Inward Exempted"
        Me.Column6.Name = "Column6"
        Me.Column6.Width = 111
        '
        'Column15
        '
        Me.Column15.HeaderText = "Inward 0%"
        Me.Column15.Name = "Column15"
        '
        'Column7
        '
        Me.Column7.HeaderText = "Inward 5%"
        Me.Column7.Name = "Column7"
        Me.Column7.Width = 90
        '
        'Column8
        '
        Me.Column8.HeaderText = "Inward 12%"
        Me.Column8.Name = "Column8"
        Me.Column8.Width = 90
        '
        'Column9
        '
        Me.Column9.HeaderText = "Inward 18%"
        Me.Column9.Name = "Column9"
        Me.Column9.Width = 90
        '
        'Column14
        '
        Me.Column14.HeaderText = "Inward 28%"
        Me.Column14.Name = "Column14"
        '
        'Column10
        '
        Me.Column10.HeaderText = "IGST Paid"
        Me.Column10.Name = "Column10"
        Me.Column10.Width = 90
        '
        'Column11
        '
        Me.Column11.HeaderText = "CGST Paid"
        Me.Column11.Name = "Column11"
        Me.Column11.Width = 90
        '
        'Column12
        '
        Me.Column12.HeaderText = "SGST Paid"
        Me.Column12.Name = "Column12"
        '
        'Column13
        '
        Me.Column13.HeaderText = " Invoice Value"
        Me.Column13.Name = "Column13"
        '
        'Column16
        '
        Me.Column16.HeaderText = "State Name"
        Me.Column16.Name = "Column16"
        '
        'Column17
        '
        Me.Column17.HeaderText = "Type"
        Me.Column17.Name = "Column17"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(1179, 7)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(175, 20)
        Me.CheckBox1.TabIndex = 581
        Me.CheckBox1.Text = "View RPT Setting ......"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(268, 29)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1085, 217)
        Me.PictureBox1.TabIndex = 582
        Me.PictureBox1.TabStop = False
        '
        'gstr1gstigstall
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1366, 745)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.txti0)
        Me.Controls.Add(Me.txti28)
        Me.Controls.Add(Me.txti18)
        Me.Controls.Add(Me.txti12)
        Me.Controls.Add(Me.txti5)
        Me.Controls.Add(Me.txtg0)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtg28)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtg18)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtg12)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtg5)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.datetogstr1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.datefromgstr1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DataGridView1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "gstr1gstigstall"
        Me.Text = "gstr1gstigstall"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txti0 As System.Windows.Forms.TextBox
    Friend WithEvents txti28 As System.Windows.Forms.TextBox
    Friend WithEvents txti18 As System.Windows.Forms.TextBox
    Friend WithEvents txti12 As System.Windows.Forms.TextBox
    Friend WithEvents txti5 As System.Windows.Forms.TextBox
    Friend WithEvents txtg0 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtg28 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtg18 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtg12 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtg5 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents datetogstr1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents datefromgstr1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
