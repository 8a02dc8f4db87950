Partial Class registrationoldnouse
    Inherits System.Windows.Forms.Form

    'Windows Form Designer generated code
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(registrationoldnouse))
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ComboBox13.Items.AddRange(New Object() {"FATHER", "MOTHER", "HUSBAND", "WIFE", "OTHER", "SELF"})
        Me.ComboBox13.Location = New System.Drawing.Point(165, 116)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox13.Size = New System.Drawing.Size(137, 24)
        Me.ComboBox13.TabIndex = 5
        Me.ComboBox13.Text = "SELF"
        '
        'TextBox25
        '
        Me.TextBox25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox25.Location = New System.Drawing.Point(229, 82)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox25.Size = New System.Drawing.Size(427, 26)
        Me.TextBox25.TabIndex = 4
        '
        'ComboBox14
        '
        Me.ComboBox14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Items.AddRange(New Object() {"GENERAL", "INSURANCE", "GOV"})
        Me.ComboBox14.Location = New System.Drawing.Point(165, 57)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox14.Size = New System.Drawing.Size(98, 24)
        Me.ComboBox14.TabIndex = 3
        Me.ComboBox14.Text = "GENERAL"
        '
        'ComboBox15
        '
        Me.ComboBox15.AutoCompleteCustomSource.AddRange(New String() {"No Any"})
        Me.ComboBox15.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox15.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Items.AddRange(New Object() {"SELF"})
        Me.ComboBox15.Location = New System.Drawing.Point(165, 32)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox15.Size = New System.Drawing.Size(259, 24)
        Me.ComboBox15.TabIndex = 2
        Me.ComboBox15.Text = "SELF"
        '
        'TextBox26
        '
        Me.TextBox26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox26.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox26.Location = New System.Drawing.Point(499, 6)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.ReadOnly = True
        Me.TextBox26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox26.Size = New System.Drawing.Size(72, 24)
        Me.TextBox26.TabIndex = 3
        Me.TextBox26.TabStop = False
        Me.TextBox26.Text = "0"
        '
        'ComboBox16
        '
        Me.ComboBox16.AutoCompleteCustomSource.AddRange(New String() {"GENERAL ", "EMERGENCY"})
        Me.ComboBox16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Items.AddRange(New Object() {"NEW", "OLD"})
        Me.ComboBox16.Location = New System.Drawing.Point(165, 7)
        Me.ComboBox16.Name = "ComboBox16"
        Me.ComboBox16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox16.Size = New System.Drawing.Size(98, 24)
        Me.ComboBox16.TabIndex = 0
        Me.ComboBox16.Text = "NEW"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.Location = New System.Drawing.Point(110, 259)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(52, 19)
        Me.Label122.TabIndex = 10
        Me.Label122.Text = "MOB :"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.Location = New System.Drawing.Point(404, 232)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(53, 19)
        Me.Label123.TabIndex = 9
        Me.Label123.Text = "STATE"
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.Location = New System.Drawing.Point(111, 230)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(51, 19)
        Me.Label124.TabIndex = 8
        Me.Label124.Text = "CITY :"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.Location = New System.Drawing.Point(73, 173)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(90, 19)
        Me.Label125.TabIndex = 7
        Me.Label125.Text = "ADDRESS  :"
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.Location = New System.Drawing.Point(10, 120)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(146, 17)
        Me.Label126.TabIndex = 6
        Me.Label126.Text = "SELECT RELATION :"
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.Location = New System.Drawing.Point(35, 84)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(127, 19)
        Me.Label127.TabIndex = 5
        Me.Label127.Text = "PATIENT NAME :"
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.Location = New System.Drawing.Point(77, 61)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(92, 17)
        Me.Label128.TabIndex = 4
        Me.Label128.Text = "CATEGORY :"
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.Location = New System.Drawing.Point(96, 34)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(62, 19)
        Me.Label129.TabIndex = 3
        Me.Label129.Text = "REF BY"
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.Location = New System.Drawing.Point(426, 9)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(74, 19)
        Me.Label130.TabIndex = 2
        Me.Label130.Text = "REG NO :"
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.Location = New System.Drawing.Point(266, 9)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(54, 19)
        Me.Label131.TabIndex = 1
        Me.Label131.Text = "DATE :"
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.Location = New System.Drawing.Point(81, 9)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(81, 19)
        Me.Label132.TabIndex = 0
        Me.Label132.Text = "NEW/OLD"
        '
        'lblregnew
        '
        Me.lblregnew.AutoSize = True
        Me.lblregnew.Font = New System.Drawing.Font("Times New Roman", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblregnew.ForeColor = System.Drawing.Color.Maroon
        Me.lblregnew.Location = New System.Drawing.Point(345, 676)
        Me.lblregnew.Name = "lblregnew"
        Me.lblregnew.Size = New System.Drawing.Size(91, 36)
        Me.lblregnew.TabIndex = 249
        Me.lblregnew.Text = "NEW"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'DataGridView2showregdetails
        '
        Me.DataGridView2showregdetails.AllowUserToAddRows = False
        Me.DataGridView2showregdetails.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridView2showregdetails.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2showregdetails.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column18, Me.Column20, Me.Column17, Me.Column21})
        Me.DataGridView2showregdetails.Location = New System.Drawing.Point(1005, 186)
        Me.DataGridView2showregdetails.Name = "DataGridView2showregdetails"
        Me.DataGridView2showregdetails.ReadOnly = True
        Me.DataGridView2showregdetails.RowHeadersVisible = False
        Me.DataGridView2showregdetails.Size = New System.Drawing.Size(315, 458)
        Me.DataGridView2showregdetails.TabIndex = 267
        '
        'Column18
        '
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column18.DefaultCellStyle = DataGridViewCellStyle5
        Me.Column18.HeaderText = "Date"
        Me.Column18.Name = "Column18"
        Me.Column18.ReadOnly = True
        Me.Column18.Width = 90
        '
        'Column20
        '
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column20.DefaultCellStyle = DataGridViewCellStyle6
        Me.Column20.HeaderText = "Reg No"
        Me.Column20.Name = "Column20"
        Me.Column20.ReadOnly = True
        Me.Column20.Width = 70
        '
        'Column17
        '
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column17.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column17.HeaderText = "BIll No"
        Me.Column17.Name = "Column17"
        Me.Column17.ReadOnly = True
        Me.Column17.Width = 75
        '
        'Column21
        '
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column21.DefaultCellStyle = DataGridViewCellStyle8
        Me.Column21.HeaderText = "Patient Name"
        Me.Column21.Name = "Column21"
        Me.Column21.ReadOnly = True
        '
        'registrationoldnouse
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1366, 749)
        Me.Controls.Add(Me.DataGridView2showregdetails)
        Me.Controls.Add(Me.lblregnew)
        Me.Controls.Add(Me.txttimeedit)
        Me.Controls.Add(Me.cmbformatname)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.chkdefultpicture)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.picboxpatientqrcode)
        Me.Controls.Add(Me.picture1photo)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.lblusermake)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "registrationoldnouse"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Patient Registration Entry(nouse old)"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.grouppatientprevies.ResumeLayout(False)
        Me.grouppatientprevies.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.DataGridView1registrationrpt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4qrpayment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picboxpatientqrcode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture1photo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2showregdetails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


End Class
