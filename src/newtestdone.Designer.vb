<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class newtestdone
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.datetimepicker1estbooking = New System.Windows.Forms.DateTimePicker()
        Me.txtaddress1 = New System.Windows.Forms.TextBox()
        Me.cmbtestregnumber = New System.Windows.Forms.ComboBox()
        Me.cmbrefby = New System.Windows.Forms.ComboBox()
        Me.txtage = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.txtadd2 = New System.Windows.Forms.TextBox()
        Me.txtadd1 = New System.Windows.Forms.TextBox()
        Me.txtname1 = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.MaskedTextimetime = New System.Windows.Forms.DataGridView()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.txtmobileno = New System.Windows.Forms.TextBox()
        Me.cmbtestname = New System.Windows.Forms.ComboBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.txtname = New System.Windows.Forms.ComboBox()
        Me.cmbregno = New System.Windows.Forms.ComboBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15L = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label16L = New System.Windows.Forms.Label()
        Me.txttestsplreport = New System.Windows.Forms.ComboBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cmbparametername = New System.Windows.Forms.ComboBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DateTimePicker1report = New System.Windows.Forms.DateTimePicker()
        Me.txtmanualregno = New System.Windows.Forms.TextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.txtpid = New System.Windows.Forms.TextBox()
        Me.btndone = New System.Windows.Forms.Button()
        Me.DataGridView1testlist = New System.Windows.Forms.DataGridView()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.GroupBox7.SuspendLayout()
        CType(Me.MaskedTextimetime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1testlist, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'datetimepicker1estbooking
        '
        Me.datetimepicker1estbooking.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.datetimepicker1estbooking.Location = New System.Drawing.Point(10, 8)
        Me.datetimepicker1estbooking.Name = "datetimepicker1estbooking"
        Me.datetimepicker1estbooking.Size = New System.Drawing.Size(160, 20)
        Me.datetimepicker1estbooking.TabIndex = 0
        '
        'txtaddress1
        '
        Me.txtaddress1.Location = New System.Drawing.Point(180, 8)
        Me.txtaddress1.Name = "txtaddress1"
        Me.txtaddress1.Size = New System.Drawing.Size(160, 20)
        Me.txtaddress1.TabIndex = 1
        '
        'cmbtestregnumber
        '
        Me.cmbtestregnumber.FormattingEnabled = True
        Me.cmbtestregnumber.Location = New System.Drawing.Point(350, 8)
        Me.cmbtestregnumber.Name = "cmbtestregnumber"
        Me.cmbtestregnumber.Size = New System.Drawing.Size(160, 21)
        Me.cmbtestregnumber.TabIndex = 2
        '
        'cmbrefby
        '
        Me.cmbrefby.FormattingEnabled = True
        Me.cmbrefby.Location = New System.Drawing.Point(520, 8)
        Me.cmbrefby.Name = "cmbrefby"
        Me.cmbrefby.Size = New System.Drawing.Size(160, 21)
        Me.cmbrefby.TabIndex = 3
        '
        'txtage
        '
        Me.txtage.Location = New System.Drawing.Point(690, 8)
        Me.txtage.Name = "txtage"
        Me.txtage.Size = New System.Drawing.Size(160, 20)
        Me.txtage.TabIndex = 4
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(860, 8)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox1.TabIndex = 5
        '
        'txtadd2
        '
        Me.txtadd2.Location = New System.Drawing.Point(10, 38)
        Me.txtadd2.Name = "txtadd2"
        Me.txtadd2.Size = New System.Drawing.Size(160, 20)
        Me.txtadd2.TabIndex = 6
        '
        'txtadd1
        '
        Me.txtadd1.Location = New System.Drawing.Point(180, 38)
        Me.txtadd1.Name = "txtadd1"
        Me.txtadd1.Size = New System.Drawing.Size(160, 20)
        Me.txtadd1.TabIndex = 7
        '
        'txtname1
        '
        Me.txtname1.Location = New System.Drawing.Point(350, 38)
        Me.txtname1.Name = "txtname1"
        Me.txtname1.Size = New System.Drawing.Size(160, 20)
        Me.txtname1.TabIndex = 8
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(520, 38)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(160, 25)
        Me.Button2.TabIndex = 9
        Me.Button2.Text = "Test List"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'MaskedTextimetime
        '
        Me.MaskedTextimetime.AllowUserToAddRows = False
        Me.MaskedTextimetime.ColumnCount = 9
        Me.MaskedTextimetime.Columns.Add(Me.Column7)
        Me.MaskedTextimetime.ColumnCount = 18
        Me.MaskedTextimetime.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MaskedTextimetime.Location = New System.Drawing.Point(10, 258)
        Me.MaskedTextimetime.Name = "MaskedTextimetime"
        Me.MaskedTextimetime.Size = New System.Drawing.Size(500, 180)
        Me.MaskedTextimetime.TabIndex = 10
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(690, 38)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(160, 25)
        Me.Button3.TabIndex = 11
        Me.Button3.Text = "Save and Print"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(860, 38)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(160, 25)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'txtmobileno
        '
        Me.txtmobileno.Location = New System.Drawing.Point(10, 68)
        Me.txtmobileno.Name = "txtmobileno"
        Me.txtmobileno.Size = New System.Drawing.Size(160, 20)
        Me.txtmobileno.TabIndex = 13
        '
        'cmbtestname
        '
        Me.cmbtestname.FormattingEnabled = True
        Me.cmbtestname.Location = New System.Drawing.Point(180, 68)
        Me.cmbtestname.Name = "cmbtestname"
        Me.cmbtestname.Size = New System.Drawing.Size(160, 21)
        Me.cmbtestname.TabIndex = 14
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(350, 68)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(160, 20)
        Me.TextBox1.TabIndex = 15
        '
        'txtname
        '
        Me.txtname.FormattingEnabled = True
        Me.txtname.Location = New System.Drawing.Point(520, 68)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(160, 21)
        Me.txtname.TabIndex = 16
        '
        'cmbregno
        '
        Me.cmbregno.FormattingEnabled = True
        Me.cmbregno.Location = New System.Drawing.Point(690, 68)
        Me.cmbregno.Name = "cmbregno"
        Me.cmbregno.Size = New System.Drawing.Size(160, 21)
        Me.cmbregno.TabIndex = 17
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(860, 68)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(160, 25)
        Me.Button6.TabIndex = 18
        Me.Button6.Text = "Button6"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(10, 98)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(160, 20)
        Me.TextBox2.TabIndex = 19
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnCount = 16
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(520, 258)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1.TabIndex = 20
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(180, 98)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(160, 20)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "Label11"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(350, 98)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(160, 20)
        Me.Label13.TabIndex = 22
        Me.Label13.Text = "Label13"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(520, 98)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(160, 20)
        Me.Label14.TabIndex = 23
        Me.Label14.Text = "Label14"
        '
        'Label15L
        '
        Me.Label15L.Location = New System.Drawing.Point(690, 98)
        Me.Label15L.Name = "Label15L"
        Me.Label15L.Size = New System.Drawing.Size(160, 20)
        Me.Label15L.TabIndex = 24
        Me.Label15L.Text = "Label15L"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(860, 98)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(160, 20)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "Label3"
        '
        'Label16L
        '
        Me.Label16L.Location = New System.Drawing.Point(10, 128)
        Me.Label16L.Name = "Label16L"
        Me.Label16L.Size = New System.Drawing.Size(160, 20)
        Me.Label16L.TabIndex = 26
        Me.Label16L.Text = "Label16L"
        '
        'txttestsplreport
        '
        Me.txttestsplreport.FormattingEnabled = True
        Me.txttestsplreport.Location = New System.Drawing.Point(180, 128)
        Me.txttestsplreport.Name = "txttestsplreport"
        Me.txttestsplreport.Size = New System.Drawing.Size(160, 21)
        Me.txttestsplreport.TabIndex = 27
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(10, 448)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(330, 90)
        Me.RichTextBox1.TabIndex = 28
        '
        'ComboBox4
        '
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(350, 128)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox4.TabIndex = 29
        '
        'GroupBox7
        '
        Me.GroupBox7.Location = New System.Drawing.Point(350, 448)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox7.TabIndex = 30
        Me.GroupBox7.Text = "Remarks"
        '
        'RichTextBox2
        '
        Me.RichTextBox2.Location = New System.Drawing.Point(690, 448)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(330, 90)
        Me.RichTextBox2.TabIndex = 31
        '
        'Column7
        '
        Me.Column7.HeaderText = "Column7"
        Me.Column7.Name = "Column7"
        '
        'cmbparametername
        '
        Me.cmbparametername.FormattingEnabled = True
        Me.cmbparametername.Location = New System.Drawing.Point(520, 128)
        Me.cmbparametername.Name = "cmbparametername"
        Me.cmbparametername.Size = New System.Drawing.Size(160, 21)
        Me.cmbparametername.TabIndex = 32
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(690, 128)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(160, 20)
        Me.RadioButton1.TabIndex = 33
        Me.RadioButton1.Text = "By Reg No"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(860, 128)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(160, 20)
        Me.Label4.TabIndex = 34
        Me.Label4.Text = "Label4"
        '
        'DateTimePicker1report
        '
        Me.DateTimePicker1report.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1report.Location = New System.Drawing.Point(10, 158)
        Me.DateTimePicker1report.Name = "DateTimePicker1report"
        Me.DateTimePicker1report.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker1report.TabIndex = 35
        '
        'txtmanualregno
        '
        Me.txtmanualregno.Location = New System.Drawing.Point(180, 158)
        Me.txtmanualregno.Name = "txtmanualregno"
        Me.txtmanualregno.Size = New System.Drawing.Size(160, 20)
        Me.txtmanualregno.TabIndex = 36
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(350, 158)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox1.TabIndex = 37
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(520, 158)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(160, 25)
        Me.Button5.TabIndex = 38
        Me.Button5.Text = "Confirm Booking"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(690, 158)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(160, 25)
        Me.Button4.TabIndex = 39
        Me.Button4.Text = "Close"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'txtpid
        '
        Me.txtpid.Location = New System.Drawing.Point(860, 158)
        Me.txtpid.Name = "txtpid"
        Me.txtpid.Size = New System.Drawing.Size(160, 20)
        Me.txtpid.TabIndex = 40
        '
        'btndone
        '
        Me.btndone.Location = New System.Drawing.Point(10, 188)
        Me.btndone.Name = "btndone"
        Me.btndone.Size = New System.Drawing.Size(160, 25)
        Me.btndone.TabIndex = 41
        Me.btndone.Text = "Done"
        Me.btndone.UseVisualStyleBackColor = True
        '
        'DataGridView1testlist
        '
        Me.DataGridView1testlist.AllowUserToAddRows = False
        Me.DataGridView1testlist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1testlist.Location = New System.Drawing.Point(10, 548)
        Me.DataGridView1testlist.Name = "DataGridView1testlist"
        Me.DataGridView1testlist.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1testlist.TabIndex = 42
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(180, 188)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(160, 25)
        Me.Button8.TabIndex = 43
        Me.Button8.Text = "Button8"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(350, 188)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(160, 25)
        Me.Button9.TabIndex = 44
        Me.Button9.Text = "Button9"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(520, 188)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox2.TabIndex = 45
        Me.CheckBox2.Text = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(690, 188)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox3.TabIndex = 46
        Me.CheckBox3.Text = "CheckBox3"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(860, 188)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox4.TabIndex = 47
        Me.CheckBox4.Text = "CheckBox4"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(10, 218)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(160, 20)
        Me.RadioButton2.TabIndex = 48
        Me.RadioButton2.Text = "RadioButton2"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'newtestdone
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1040, 700)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.DataGridView1testlist)
        Me.Controls.Add(Me.btndone)
        Me.Controls.Add(Me.txtpid)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.txtmanualregno)
        Me.Controls.Add(Me.DateTimePicker1report)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.cmbparametername)
        Me.Controls.Add(Me.RichTextBox2)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.ComboBox4)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.txttestsplreport)
        Me.Controls.Add(Me.Label16L)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label15L)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.cmbregno)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.cmbtestname)
        Me.Controls.Add(Me.txtmobileno)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.MaskedTextimetime)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.txtname1)
        Me.Controls.Add(Me.txtadd1)
        Me.Controls.Add(Me.txtadd2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.txtage)
        Me.Controls.Add(Me.cmbrefby)
        Me.Controls.Add(Me.cmbtestregnumber)
        Me.Controls.Add(Me.txtaddress1)
        Me.Controls.Add(Me.datetimepicker1estbooking)
        Me.Name = "newtestdone"
        Me.Text = "newtestdone"
        Me.GroupBox7.ResumeLayout(False)
        CType(Me.MaskedTextimetime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1testlist, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents txtpid As System.Windows.Forms.TextBox
    Friend WithEvents btndone As System.Windows.Forms.Button
    Friend WithEvents DataGridView1testlist As System.Windows.Forms.DataGridView
End Class
