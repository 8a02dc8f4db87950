<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sampleerrorsetup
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.DataGridView1testname = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.DateTimePicker3to = New System.Windows.Forms.DateTimePicker()
        Me.DATETIMEPIKER1today = New System.Windows.Forms.DateTimePicker()
        Me.txtdisffamt = New System.Windows.Forms.TextBox()
        Me.txtsampledetailamt = New System.Windows.Forms.TextBox()
        Me.txtsampleamt = New System.Windows.Forms.TextBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button12 = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1testname, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2})
        Me.DataGridView1.Location = New System.Drawing.Point(3, 34)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(284, 315)
        Me.DataGridView1.TabIndex = 0
        '
        'Column1
        '
        Me.Column1.HeaderText = "Entryno"
        Me.Column1.Name = "Column1"
        '
        'Column2
        '
        Me.Column2.HeaderText = "Username"
        Me.Column2.Name = "Column2"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(5, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(138, 29)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Show"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(149, 2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(138, 29)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "Update"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(1, 387)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(185, 38)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "Update Dublicate Sample Entry"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(2, 465)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(185, 38)
        Me.Button4.TabIndex = 4
        Me.Button4.Text = "Sample Details Dbnull"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Maroon
        Me.Button5.Location = New System.Drawing.Point(1, 355)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(185, 33)
        Me.Button5.TabIndex = 5
        Me.Button5.Text = "Refresh"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(190, 365)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Delete Sno"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(2, 504)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(185, 40)
        Me.Button6.TabIndex = 7
        Me.Button6.Text = "Delete Sno No Sample Entry"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'DataGridView1testname
        '
        Me.DataGridView1testname.AllowUserToAddRows = False
        Me.DataGridView1testname.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1testname.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.Column4, Me.Column3, Me.Column5})
        Me.DataGridView1testname.Location = New System.Drawing.Point(299, 35)
        Me.DataGridView1testname.Name = "DataGridView1testname"
        Me.DataGridView1testname.RowHeadersVisible = False
        Me.DataGridView1testname.Size = New System.Drawing.Size(518, 315)
        Me.DataGridView1testname.TabIndex = 8
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "Entryno"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Username"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'Column4
        '
        Me.Column4.HeaderText = "Sale Entry"
        Me.Column4.Name = "Column4"
        '
        'Column3
        '
        Me.Column3.HeaderText = "Sale Detail"
        Me.Column3.Name = "Column3"
        '
        'Column5
        '
        Me.Column5.HeaderText = "Different"
        Me.Column5.Name = "Column5"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(483, 2)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(138, 29)
        Me.Button7.TabIndex = 9
        Me.Button7.Text = "Sample Show"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'DateTimePicker3to
        '
        Me.DateTimePicker3to.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker3to.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker3to.Location = New System.Drawing.Point(396, 6)
        Me.DateTimePicker3to.Margin = New System.Windows.Forms.Padding(4)
        Me.DateTimePicker3to.Name = "DateTimePicker3to"
        Me.DateTimePicker3to.Size = New System.Drawing.Size(86, 22)
        Me.DateTimePicker3to.TabIndex = 55
        '
        'DATETIMEPIKER1today
        '
        Me.DATETIMEPIKER1today.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DATETIMEPIKER1today.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DATETIMEPIKER1today.Location = New System.Drawing.Point(301, 6)
        Me.DATETIMEPIKER1today.Margin = New System.Windows.Forms.Padding(4)
        Me.DATETIMEPIKER1today.Name = "DATETIMEPIKER1today"
        Me.DATETIMEPIKER1today.Size = New System.Drawing.Size(94, 22)
        Me.DATETIMEPIKER1today.TabIndex = 54
        '
        'txtdisffamt
        '
        Me.txtdisffamt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtdisffamt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtdisffamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdisffamt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtdisffamt.Location = New System.Drawing.Point(701, 353)
        Me.txtdisffamt.Name = "txtdisffamt"
        Me.txtdisffamt.ReadOnly = True
        Me.txtdisffamt.Size = New System.Drawing.Size(99, 15)
        Me.txtdisffamt.TabIndex = 184
        Me.txtdisffamt.Text = "0"
        Me.txtdisffamt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtsampledetailamt
        '
        Me.txtsampledetailamt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtsampledetailamt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtsampledetailamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsampledetailamt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtsampledetailamt.Location = New System.Drawing.Point(602, 353)
        Me.txtsampledetailamt.Name = "txtsampledetailamt"
        Me.txtsampledetailamt.ReadOnly = True
        Me.txtsampledetailamt.Size = New System.Drawing.Size(95, 15)
        Me.txtsampledetailamt.TabIndex = 185
        Me.txtsampledetailamt.Text = "0"
        Me.txtsampledetailamt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtsampleamt
        '
        Me.txtsampleamt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtsampleamt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtsampleamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsampleamt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtsampleamt.Location = New System.Drawing.Point(504, 353)
        Me.txtsampleamt.Name = "txtsampleamt"
        Me.txtsampleamt.ReadOnly = True
        Me.txtsampleamt.Size = New System.Drawing.Size(95, 15)
        Me.txtsampleamt.TabIndex = 186
        Me.txtsampleamt.Text = "0"
        Me.txtsampleamt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(679, 2)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(138, 29)
        Me.Button8.TabIndex = 187
        Me.Button8.Text = "Sample Update Bill"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(2, 426)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(185, 38)
        Me.Button9.TabIndex = 188
        Me.Button9.Text = "Update Dublicate Sample Details"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(2, 545)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(185, 40)
        Me.Button10.TabIndex = 189
        Me.Button10.Text = "Dublicate test Name Delete"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(3, 588)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(185, 40)
        Me.Button11.TabIndex = 190
        Me.Button11.Text = "Date Error Sample Entry And Detail"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn5, Me.Column6})
        Me.DataGridView2.Location = New System.Drawing.Point(193, 458)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.Size = New System.Drawing.Size(518, 191)
        Me.DataGridView2.TabIndex = 191
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "Entryno"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle1.Format = "dd/MM/yyyy"
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn5.HeaderText = "sample Date Entry"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 150
        '
        'Column6
        '
        DataGridViewCellStyle2.Format = "dd/MM/yyyy"
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column6.HeaderText = "Sample Date Details"
        Me.Column6.Name = "Column6"
        Me.Column6.Width = 150
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(334, 652)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(185, 40)
        Me.Button12.TabIndex = 192
        Me.Button12.Text = "Update"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'sampleerrorsetup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1155, 749)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.txtsampleamt)
        Me.Controls.Add(Me.txtsampledetailamt)
        Me.Controls.Add(Me.txtdisffamt)
        Me.Controls.Add(Me.DateTimePicker3to)
        Me.Controls.Add(Me.DATETIMEPIKER1today)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.DataGridView1testname)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Name = "sampleerrorsetup"
        Me.Text = "sampleerrorsetup"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1testname, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1testname As System.Windows.Forms.DataGridView
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents DateTimePicker3to As System.Windows.Forms.DateTimePicker
    Friend WithEvents DATETIMEPIKER1today As System.Windows.Forms.DateTimePicker
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtdisffamt As System.Windows.Forms.TextBox
    Friend WithEvents txtsampledetailamt As System.Windows.Forms.TextBox
    Friend WithEvents txtsampleamt As System.Windows.Forms.TextBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button12 As System.Windows.Forms.Button
End Class
