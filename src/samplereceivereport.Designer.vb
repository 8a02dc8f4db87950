<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class samplereceivereport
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
    Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(samplereceivereport))
    Me.Button3 = New System.Windows.Forms.Button()
    Me.GroupBox6 = New System.Windows.Forms.GroupBox()
    Me.Label7 = New System.Windows.Forms.Label()
    Me.Button6 = New System.Windows.Forms.Button()
    Me.GroupBox1 = New System.Windows.Forms.GroupBox()
    Me.Button2 = New System.Windows.Forms.Button()
    Me.DateTimePicker1from = New System.Windows.Forms.DateTimePicker()
    Me.DateTimePicker1to = New System.Windows.Forms.DateTimePicker()
    Me.Label19 = New System.Windows.Forms.Label()
    Me.DataGridView1registrationrpt = New System.Windows.Forms.DataGridView()
    Me.Button1 = New System.Windows.Forms.Button()
    Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.lbltotalamt = New System.Windows.Forms.Label()
    Me.GroupBox6.SuspendLayout()
    Me.GroupBox1.SuspendLayout()
    CType(Me.DataGridView1registrationrpt, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'Button3
    '
    Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Button3.ForeColor = System.Drawing.Color.White
    Me.Button3.Location = New System.Drawing.Point(600, 513)
    Me.Button3.Name = "Button3"
    Me.Button3.Size = New System.Drawing.Size(109, 33)
    Me.Button3.TabIndex = 213
    Me.Button3.Text = "&Excel"
    Me.Button3.UseVisualStyleBackColor = False
    '
    'GroupBox6
    '
    Me.GroupBox6.BackColor = System.Drawing.Color.DodgerBlue
    Me.GroupBox6.Controls.Add(Me.Label7)
    Me.GroupBox6.Location = New System.Drawing.Point(1, 1)
    Me.GroupBox6.Name = "GroupBox6"
    Me.GroupBox6.Size = New System.Drawing.Size(1349, 49)
    Me.GroupBox6.TabIndex = 208
    Me.GroupBox6.TabStop = False
    Me.GroupBox6.Text = "---"
    '
    'Label7
    '
    Me.Label7.AutoSize = True
    Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label7.ForeColor = System.Drawing.Color.White
    Me.Label7.Location = New System.Drawing.Point(6, 11)
    Me.Label7.Name = "Label7"
    Me.Label7.Size = New System.Drawing.Size(488, 25)
    Me.Label7.TabIndex = 18
    Me.Label7.Text = "Sample Report Next Date Patient Wise .  . . . "
    '
    'Button6
    '
    Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Button6.Location = New System.Drawing.Point(215, 50)
    Me.Button6.Margin = New System.Windows.Forms.Padding(4)
    Me.Button6.Name = "Button6"
    Me.Button6.Size = New System.Drawing.Size(83, 28)
    Me.Button6.TabIndex = 199
    Me.Button6.Text = "Show  All. . ."
    Me.Button6.UseVisualStyleBackColor = True
    '
    'GroupBox1
    '
    Me.GroupBox1.Controls.Add(Me.Button2)
    Me.GroupBox1.Controls.Add(Me.Button6)
    Me.GroupBox1.Controls.Add(Me.DateTimePicker1from)
    Me.GroupBox1.Controls.Add(Me.DateTimePicker1to)
    Me.GroupBox1.Controls.Add(Me.Label19)
    Me.GroupBox1.Location = New System.Drawing.Point(4, 53)
    Me.GroupBox1.Name = "GroupBox1"
    Me.GroupBox1.Size = New System.Drawing.Size(303, 459)
    Me.GroupBox1.TabIndex = 209
    Me.GroupBox1.TabStop = False
    Me.GroupBox1.Text = "-"
    '
    'Button2
    '
    Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Button2.Location = New System.Drawing.Point(48, 82)
    Me.Button2.Margin = New System.Windows.Forms.Padding(4)
    Me.Button2.Name = "Button2"
    Me.Button2.Size = New System.Drawing.Size(250, 28)
    Me.Button2.TabIndex = 200
    Me.Button2.Text = "Show  Next Date Wise"
    Me.Button2.UseVisualStyleBackColor = True
    '
    'DateTimePicker1from
    '
    Me.DateTimePicker1from.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DateTimePicker1from.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
    Me.DateTimePicker1from.Location = New System.Drawing.Point(48, 21)
    Me.DateTimePicker1from.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.DateTimePicker1from.Name = "DateTimePicker1from"
    Me.DateTimePicker1from.Size = New System.Drawing.Size(126, 26)
    Me.DateTimePicker1from.TabIndex = 0
    Me.DateTimePicker1from.Value = New Date(2024, 3, 23, 0, 0, 0, 0)
    '
    'DateTimePicker1to
    '
    Me.DateTimePicker1to.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DateTimePicker1to.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
    Me.DateTimePicker1to.Location = New System.Drawing.Point(175, 21)
    Me.DateTimePicker1to.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.DateTimePicker1to.Name = "DateTimePicker1to"
    Me.DateTimePicker1to.Size = New System.Drawing.Size(123, 26)
    Me.DateTimePicker1to.TabIndex = 1
    Me.DateTimePicker1to.Value = New Date(2024, 3, 23, 0, 0, 0, 0)
    '
    'Label19
    '
    Me.Label19.AutoSize = True
    Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label19.ForeColor = System.Drawing.Color.DimGray
    Me.Label19.Location = New System.Drawing.Point(-1, 24)
    Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.Label19.Name = "Label19"
    Me.Label19.Size = New System.Drawing.Size(58, 20)
    Me.Label19.TabIndex = 193
    Me.Label19.Text = "Date.."
    '
    'DataGridView1registrationrpt
    '
    Me.DataGridView1registrationrpt.AllowUserToAddRows = False
    Me.DataGridView1registrationrpt.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.DataGridView1registrationrpt.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.DataGridView1registrationrpt.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column2, Me.Column3, Me.Column10, Me.Column1, Me.Column4, Me.Column14, Me.Column5, Me.Column6, Me.Column7, Me.Column9, Me.Column8, Me.Column11})
    Me.DataGridView1registrationrpt.GridColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.DataGridView1registrationrpt.Location = New System.Drawing.Point(309, 58)
    Me.DataGridView1registrationrpt.Name = "DataGridView1registrationrpt"
    Me.DataGridView1registrationrpt.RowHeadersVisible = False
    Me.DataGridView1registrationrpt.Size = New System.Drawing.Size(943, 454)
    Me.DataGridView1registrationrpt.TabIndex = 210
    '
    'Button1
    '
    Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Button1.ForeColor = System.Drawing.Color.White
    Me.Button1.Location = New System.Drawing.Point(715, 514)
    Me.Button1.Name = "Button1"
    Me.Button1.Size = New System.Drawing.Size(109, 33)
    Me.Button1.TabIndex = 214
    Me.Button1.Text = "&Auto Sms "
    Me.Button1.UseVisualStyleBackColor = False
    '
    'Column2
    '
    Me.Column2.HeaderText = "E.No"
    Me.Column2.Name = "Column2"
    Me.Column2.Width = 50
    '
    'Column3
    '
    DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Column3.DefaultCellStyle = DataGridViewCellStyle1
    Me.Column3.HeaderText = "Entry Date"
    Me.Column3.Name = "Column3"
    Me.Column3.Width = 80
    '
    'Column10
    '
    DataGridViewCellStyle2.Format = "dd/MM/yyyy"
    Me.Column10.DefaultCellStyle = DataGridViewCellStyle2
    Me.Column10.HeaderText = "Report Date"
    Me.Column10.Name = "Column10"
    Me.Column10.Width = 90
    '
    'Column1
    '
    DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle3.Format = "dd/MM/yyyy"
    Me.Column1.DefaultCellStyle = DataGridViewCellStyle3
    Me.Column1.HeaderText = "Next Date"
    Me.Column1.Name = "Column1"
    '
    'Column4
    '
    Me.Column4.HeaderText = "Pateint Name"
    Me.Column4.Name = "Column4"
    Me.Column4.Width = 104
    '
    'Column14
    '
    Me.Column14.HeaderText = "REG"
    Me.Column14.Name = "Column14"
    Me.Column14.Width = 40
    '
    'Column5
    '
    Me.Column5.HeaderText = "Address"
    Me.Column5.Name = "Column5"
    Me.Column5.Width = 80
    '
    'Column6
    '
    Me.Column6.HeaderText = "Age"
    Me.Column6.Name = "Column6"
    Me.Column6.Width = 54
    '
    'Column7
    '
    Me.Column7.HeaderText = "Gender"
    Me.Column7.Name = "Column7"
    Me.Column7.Width = 50
    '
    'Column9
    '
    Me.Column9.HeaderText = "Mobile No"
    Me.Column9.Name = "Column9"
    Me.Column9.Width = 80
    '
    'Column8
    '
    Me.Column8.HeaderText = "Doctor Name"
    Me.Column8.Name = "Column8"
    '
    'Column11
    '
    Me.Column11.HeaderText = "Total Amt"
    Me.Column11.Name = "Column11"
    Me.Column11.Width = 80
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label1.Location = New System.Drawing.Point(1025, 519)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(107, 16)
    Me.Label1.TabIndex = 215
    Me.Label1.Text = "Total Amount :"
    '
    'lbltotalamt
    '
    Me.lbltotalamt.AutoSize = True
    Me.lbltotalamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbltotalamt.Location = New System.Drawing.Point(1152, 519)
    Me.lbltotalamt.Name = "lbltotalamt"
    Me.lbltotalamt.Size = New System.Drawing.Size(24, 16)
    Me.lbltotalamt.TabIndex = 216
    Me.lbltotalamt.Text = "00"
    '
    'samplereceivereport
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(1258, 749)
    Me.Controls.Add(Me.lbltotalamt)
    Me.Controls.Add(Me.Label1)
    Me.Controls.Add(Me.Button1)
    Me.Controls.Add(Me.Button3)
    Me.Controls.Add(Me.GroupBox6)
    Me.Controls.Add(Me.GroupBox1)
    Me.Controls.Add(Me.DataGridView1registrationrpt)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.Name = "samplereceivereport"
    Me.Text = "samplereceivereport"
    Me.GroupBox6.ResumeLayout(False)
    Me.GroupBox6.PerformLayout()
    Me.GroupBox1.ResumeLayout(False)
    Me.GroupBox1.PerformLayout()
    CType(Me.DataGridView1registrationrpt, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents Button3 As System.Windows.Forms.Button
  Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
  Friend WithEvents Label7 As System.Windows.Forms.Label
  Friend WithEvents Button6 As System.Windows.Forms.Button
  Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
  Friend WithEvents DateTimePicker1from As System.Windows.Forms.DateTimePicker
  Friend WithEvents DateTimePicker1to As System.Windows.Forms.DateTimePicker
  Friend WithEvents Label19 As System.Windows.Forms.Label
  Friend WithEvents DataGridView1registrationrpt As System.Windows.Forms.DataGridView
  Friend WithEvents Button2 As System.Windows.Forms.Button
  Friend WithEvents Button1 As System.Windows.Forms.Button
  Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents lbltotalamt As System.Windows.Forms.Label
End Class
