<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class realtimebillhospitalpatho
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtaccountname = New System.Windows.Forms.TextBox()
        Me.lbl21txtaccountname = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.lblbillopentype = New System.Windows.Forms.Label()
        Me.cmbshowtype = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbshowtype = New System.Windows.Forms.Label()
        Me.DateTimePicker1end = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker1end = New System.Windows.Forms.Label()
        Me.DateTimePicker1start = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker1start = New System.Windows.Forms.Label()
        Me.DataGridView1registrationrpt = New System.Windows.Forms.DataGridView()
        Me.txtnetamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtnetamt = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        CType(Me.DataGridView1registrationrpt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl21txtaccountname
        '
        Me.lbl21txtaccountname.AutoSize = True
        Me.lbl21txtaccountname.Location = New System.Drawing.Point(10, 9)
        Me.lbl21txtaccountname.Name = "lbl21txtaccountname"
        Me.lbl21txtaccountname.Text = "Account Name"
        '
        'txtaccountname
        '
        Me.txtaccountname.Location = New System.Drawing.Point(10, 23)
        Me.txtaccountname.Name = "txtaccountname"
        Me.txtaccountname.Size = New System.Drawing.Size(160, 20)
        Me.txtaccountname.TabIndex = 0
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(180, 23)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(160, 20)
        Me.TextBox1.TabIndex = 1
        '
        'lblbillopentype
        '
        Me.lblbillopentype.Location = New System.Drawing.Point(350, 23)
        Me.lblbillopentype.Name = "lblbillopentype"
        Me.lblbillopentype.Size = New System.Drawing.Size(160, 20)
        Me.lblbillopentype.TabIndex = 2
        Me.lblbillopentype.Text = ""
        '
        'lbl21cmbshowtype
        '
        Me.lbl21cmbshowtype.AutoSize = True
        Me.lbl21cmbshowtype.Location = New System.Drawing.Point(520, 9)
        Me.lbl21cmbshowtype.Name = "lbl21cmbshowtype"
        Me.lbl21cmbshowtype.Text = "Showtype"
        '
        'cmbshowtype
        '
        Me.cmbshowtype.FormattingEnabled = True
        Me.cmbshowtype.Location = New System.Drawing.Point(520, 23)
        Me.cmbshowtype.Name = "cmbshowtype"
        Me.cmbshowtype.Size = New System.Drawing.Size(160, 21)
        Me.cmbshowtype.TabIndex = 3
        '
        'lbl21DateTimePicker1end
        '
        Me.lbl21DateTimePicker1end.AutoSize = True
        Me.lbl21DateTimePicker1end.Location = New System.Drawing.Point(690, 9)
        Me.lbl21DateTimePicker1end.Name = "lbl21DateTimePicker1end"
        Me.lbl21DateTimePicker1end.Text = "End"
        '
        'DateTimePicker1end
        '
        Me.DateTimePicker1end.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1end.Location = New System.Drawing.Point(690, 23)
        Me.DateTimePicker1end.Name = "DateTimePicker1end"
        Me.DateTimePicker1end.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker1end.TabIndex = 4
        '
        'lbl21DateTimePicker1start
        '
        Me.lbl21DateTimePicker1start.AutoSize = True
        Me.lbl21DateTimePicker1start.Location = New System.Drawing.Point(860, 9)
        Me.lbl21DateTimePicker1start.Name = "lbl21DateTimePicker1start"
        Me.lbl21DateTimePicker1start.Text = "Start"
        '
        'DateTimePicker1start
        '
        Me.DateTimePicker1start.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1start.Location = New System.Drawing.Point(860, 23)
        Me.DateTimePicker1start.Name = "DateTimePicker1start"
        Me.DateTimePicker1start.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker1start.TabIndex = 5
        '
        'DataGridView1registrationrpt
        '
        Me.DataGridView1registrationrpt.AllowUserToAddRows = False
        Me.DataGridView1registrationrpt.ColumnCount = 5
        Me.DataGridView1registrationrpt.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1registrationrpt.Location = New System.Drawing.Point(10, 108)
        Me.DataGridView1registrationrpt.Name = "DataGridView1registrationrpt"
        Me.DataGridView1registrationrpt.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1registrationrpt.TabIndex = 6
        '
        'lbl21txtnetamt
        '
        Me.lbl21txtnetamt.AutoSize = True
        Me.lbl21txtnetamt.Location = New System.Drawing.Point(10, 54)
        Me.lbl21txtnetamt.Name = "lbl21txtnetamt"
        Me.lbl21txtnetamt.Text = "Net Amount"
        '
        'txtnetamt
        '
        Me.txtnetamt.Location = New System.Drawing.Point(10, 68)
        Me.txtnetamt.Name = "txtnetamt"
        Me.txtnetamt.Size = New System.Drawing.Size(160, 20)
        Me.txtnetamt.TabIndex = 7
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(180, 68)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(160, 25)
        Me.Button7.TabIndex = 8
        Me.Button7.Text = "Party-wise Bills"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(350, 68)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(160, 25)
        Me.Button3.TabIndex = 9
        Me.Button3.Text = "Button3"
        Me.Button3.Visible = False
        Me.Button3.UseVisualStyleBackColor = True
        '
        'realtimebillhospitalpatho
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1040, 330)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.txtnetamt)
        Me.Controls.Add(Me.lbl21txtnetamt)
        Me.Controls.Add(Me.DataGridView1registrationrpt)
        Me.Controls.Add(Me.DateTimePicker1start)
        Me.Controls.Add(Me.lbl21DateTimePicker1start)
        Me.Controls.Add(Me.DateTimePicker1end)
        Me.Controls.Add(Me.lbl21DateTimePicker1end)
        Me.Controls.Add(Me.cmbshowtype)
        Me.Controls.Add(Me.lbl21cmbshowtype)
        Me.Controls.Add(Me.lblbillopentype)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.txtaccountname)
        Me.Controls.Add(Me.lbl21txtaccountname)
        Me.Name = "realtimebillhospitalpatho"
        Me.Text = "realtimebillhospitalpatho"
        CType(Me.DataGridView1registrationrpt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents lbl21txtaccountname As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbshowtype As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker1end As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker1start As System.Windows.Forms.Label
    Friend WithEvents lbl21txtnetamt As System.Windows.Forms.Label

    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
End Class
