Partial Class newtestdonespl
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmbregno = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbregno = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.txttestsplreport = New System.Windows.Forms.ComboBox()
        Me.lbl21txttestsplreport = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.cmbtestname = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbtestname = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.lbl21TextBox1 = New System.Windows.Forms.Label()
        Me.cmbrefby = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbrefby = New System.Windows.Forms.Label()
        Me.txtname = New System.Windows.Forms.ComboBox()
        Me.lbl21txtname = New System.Windows.Forms.Label()
        Me.cmbtestregnumber = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbtestregnumber = New System.Windows.Forms.Label()
        Me.Label15L = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.cmbregtype = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbregtype = New System.Windows.Forms.Label()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl21cmbregno
        '
        Me.lbl21cmbregno.AutoSize = True
        Me.lbl21cmbregno.Location = New System.Drawing.Point(10, 9)
        Me.lbl21cmbregno.Name = "lbl21cmbregno"
        Me.lbl21cmbregno.Text = "Reg No"
        '
        'cmbregno
        '
        Me.cmbregno.FormattingEnabled = True
        Me.cmbregno.Location = New System.Drawing.Point(10, 23)
        Me.cmbregno.Name = "cmbregno"
        Me.cmbregno.Size = New System.Drawing.Size(160, 21)
        Me.cmbregno.TabIndex = 0
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(180, 23)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(160, 25)
        Me.Button3.TabIndex = 1
        Me.Button3.Text = "Button3"
        Me.Button3.Visible = False
        Me.Button3.UseVisualStyleBackColor = True
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(10, 108)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(330, 90)
        Me.RichTextBox1.TabIndex = 2
        '
        'lbl21txttestsplreport
        '
        Me.lbl21txttestsplreport.AutoSize = True
        Me.lbl21txttestsplreport.Location = New System.Drawing.Point(350, 9)
        Me.lbl21txttestsplreport.Name = "lbl21txttestsplreport"
        Me.lbl21txttestsplreport.Text = "Test Special Report"
        '
        'txttestsplreport
        '
        Me.txttestsplreport.FormattingEnabled = True
        Me.txttestsplreport.Location = New System.Drawing.Point(350, 23)
        Me.txttestsplreport.Name = "txttestsplreport"
        Me.txttestsplreport.Size = New System.Drawing.Size(160, 21)
        Me.txttestsplreport.TabIndex = 3
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(520, 23)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(160, 20)
        Me.Label14.TabIndex = 4
        Me.Label14.Text = ""
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column10, Me.Column15, Me.Column16, Me.Column17, Me.Column18, Me.Column19, Me.Column20, Me.Column21, Me.Column22, Me.Column23, Me.Column24, Me.Column26, Me.Column27, Me.Column28, Me.Column25, Me.Column29})
        Me.DataGridView1.Location = New System.Drawing.Point(350, 108)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1.TabIndex = 5
        '
        'lbl21cmbtestname
        '
        Me.lbl21cmbtestname.AutoSize = True
        Me.lbl21cmbtestname.Location = New System.Drawing.Point(690, 9)
        Me.lbl21cmbtestname.Name = "lbl21cmbtestname"
        Me.lbl21cmbtestname.Text = "Testname"
        '
        'cmbtestname
        '
        Me.cmbtestname.FormattingEnabled = True
        Me.cmbtestname.Location = New System.Drawing.Point(690, 23)
        Me.cmbtestname.Name = "cmbtestname"
        Me.cmbtestname.Size = New System.Drawing.Size(160, 21)
        Me.cmbtestname.TabIndex = 6
        '
        'lbl21TextBox1
        '
        Me.lbl21TextBox1.AutoSize = True
        Me.lbl21TextBox1.Location = New System.Drawing.Point(860, 9)
        Me.lbl21TextBox1.Name = "lbl21TextBox1"
        Me.lbl21TextBox1.Text = "Test Id"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(860, 23)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(160, 20)
        Me.TextBox1.TabIndex = 7
        '
        'lbl21cmbrefby
        '
        Me.lbl21cmbrefby.AutoSize = True
        Me.lbl21cmbrefby.Location = New System.Drawing.Point(10, 54)
        Me.lbl21cmbrefby.Name = "lbl21cmbrefby"
        Me.lbl21cmbrefby.Text = "Ref. By"
        '
        'cmbrefby
        '
        Me.cmbrefby.FormattingEnabled = True
        Me.cmbrefby.Location = New System.Drawing.Point(10, 68)
        Me.cmbrefby.Name = "cmbrefby"
        Me.cmbrefby.Size = New System.Drawing.Size(160, 21)
        Me.cmbrefby.TabIndex = 8
        '
        'lbl21txtname
        '
        Me.lbl21txtname.AutoSize = True
        Me.lbl21txtname.Location = New System.Drawing.Point(180, 54)
        Me.lbl21txtname.Name = "lbl21txtname"
        Me.lbl21txtname.Text = "Name"
        '
        'txtname
        '
        Me.txtname.FormattingEnabled = True
        Me.txtname.Location = New System.Drawing.Point(180, 68)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(160, 21)
        Me.txtname.TabIndex = 9
        '
        'lbl21cmbtestregnumber
        '
        Me.lbl21cmbtestregnumber.AutoSize = True
        Me.lbl21cmbtestregnumber.Location = New System.Drawing.Point(350, 54)
        Me.lbl21cmbtestregnumber.Name = "lbl21cmbtestregnumber"
        Me.lbl21cmbtestregnumber.Text = "Test Reg Number"
        '
        'cmbtestregnumber
        '
        Me.cmbtestregnumber.FormattingEnabled = True
        Me.cmbtestregnumber.Location = New System.Drawing.Point(350, 68)
        Me.cmbtestregnumber.Name = "cmbtestregnumber"
        Me.cmbtestregnumber.Size = New System.Drawing.Size(160, 21)
        Me.cmbtestregnumber.TabIndex = 10
        '
        'Label15L
        '
        Me.Label15L.Location = New System.Drawing.Point(520, 68)
        Me.Label15L.Name = "Label15L"
        Me.Label15L.Size = New System.Drawing.Size(160, 20)
        Me.Label15L.TabIndex = 11
        Me.Label15L.Text = ""
        '
        'GroupBox7
        '
        Me.GroupBox7.Location = New System.Drawing.Point(10, 298)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox7.TabIndex = 12
        Me.GroupBox7.Text = ""
        '
        'GroupBox5
        '
        Me.GroupBox5.Location = New System.Drawing.Point(350, 298)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox5.TabIndex = 13
        Me.GroupBox5.Text = ""
        '
        'lbl21cmbregtype
        '
        Me.lbl21cmbregtype.AutoSize = True
        Me.lbl21cmbregtype.Location = New System.Drawing.Point(690, 54)
        Me.lbl21cmbregtype.Name = "lbl21cmbregtype"
        Me.lbl21cmbregtype.Text = "Reg Type"
        '
        'cmbregtype
        '
        Me.cmbregtype.FormattingEnabled = True
        Me.cmbregtype.Location = New System.Drawing.Point(690, 68)
        Me.cmbregtype.Name = "cmbregtype"
        Me.cmbregtype.Size = New System.Drawing.Size(160, 21)
        Me.cmbregtype.TabIndex = 14
        '
        'Column10
        '
        Me.Column10.HeaderText = "Column10"
        Me.Column10.Name = "Column10"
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
        'Column20
        '
        Me.Column20.HeaderText = "Column20"
        Me.Column20.Name = "Column20"
        '
        'Column21
        '
        Me.Column21.HeaderText = "Column21"
        Me.Column21.Name = "Column21"
        '
        'Column22
        '
        Me.Column22.HeaderText = "Column22"
        Me.Column22.Name = "Column22"
        '
        'Column23
        '
        Me.Column23.HeaderText = "Column23"
        Me.Column23.Name = "Column23"
        '
        'Column24
        '
        Me.Column24.HeaderText = "Column24"
        Me.Column24.Name = "Column24"
        '
        'Column26
        '
        Me.Column26.HeaderText = "Column26"
        Me.Column26.Name = "Column26"
        '
        'Column27
        '
        Me.Column27.HeaderText = "Column27"
        Me.Column27.Name = "Column27"
        '
        'Column28
        '
        Me.Column28.HeaderText = "Column28"
        Me.Column28.Name = "Column28"
        '
        'Column25
        '
        Me.Column25.HeaderText = "Column25"
        Me.Column25.Name = "Column25"
        '
        'Column29
        '
        Me.Column29.HeaderText = "Column29"
        Me.Column29.Name = "Column29"
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(860, 68)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox4.TabIndex = 15
        Me.CheckBox4.Text = "CheckBox4"
        Me.CheckBox4.Visible = False
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'newtestdonespl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1040, 398)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.cmbregtype)
        Me.Controls.Add(Me.lbl21cmbregtype)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.Label15L)
        Me.Controls.Add(Me.cmbtestregnumber)
        Me.Controls.Add(Me.lbl21cmbtestregnumber)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.lbl21txtname)
        Me.Controls.Add(Me.cmbrefby)
        Me.Controls.Add(Me.lbl21cmbrefby)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.lbl21TextBox1)
        Me.Controls.Add(Me.cmbtestname)
        Me.Controls.Add(Me.lbl21cmbtestname)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.txttestsplreport)
        Me.Controls.Add(Me.lbl21txttestsplreport)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.cmbregno)
        Me.Controls.Add(Me.lbl21cmbregno)
        Me.Name = "newtestdonespl"
        Me.Text = "newtestdonespl"
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents lbl21cmbregno As System.Windows.Forms.Label
    Friend WithEvents lbl21txttestsplreport As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbtestname As System.Windows.Forms.Label
    Friend WithEvents lbl21TextBox1 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrefby As System.Windows.Forms.Label
    Friend WithEvents lbl21txtname As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbtestregnumber As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbregtype As System.Windows.Forms.Label
End Class
