<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class realtimebillopen
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblbillopentype = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.lbl21TextBox1 = New System.Windows.Forms.Label()
        Me.txtaccountname = New System.Windows.Forms.TextBox()
        Me.lbl21txtaccountname = New System.Windows.Forms.Label()
        Me.txtnetamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtnetamt = New System.Windows.Forms.Label()
        Me.cmbshowtype = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbshowtype = New System.Windows.Forms.Label()
        Me.DateTimePicker1end = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker1end = New System.Windows.Forms.Label()
        Me.DateTimePicker1start = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker1start = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DataGridView1registrationrpt = New System.Windows.Forms.DataGridView()
        CType(Me.DataGridView1registrationrpt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblbillopentype
        '
        Me.lblbillopentype.Location = New System.Drawing.Point(12, 27)
        Me.lblbillopentype.Name = "lblbillopentype"
        Me.lblbillopentype.Size = New System.Drawing.Size(155, 24)
        Me.lblbillopentype.TabIndex = 0
        Me.lblbillopentype.Text = ""
        '
        'lbl21TextBox1
        '
        Me.lbl21TextBox1.AutoSize = True
        Me.lbl21TextBox1.Location = New System.Drawing.Point(177, 13)
        Me.lbl21TextBox1.Name = "lbl21TextBox1"
        Me.lbl21TextBox1.Text = "Inv No"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(177, 27)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(155, 24)
        Me.TextBox1.TabIndex = 1
        '
        'lbl21txtaccountname
        '
        Me.lbl21txtaccountname.AutoSize = True
        Me.lbl21txtaccountname.Location = New System.Drawing.Point(342, 13)
        Me.lbl21txtaccountname.Name = "lbl21txtaccountname"
        Me.lbl21txtaccountname.Text = "Account Name"
        '
        'txtaccountname
        '
        Me.txtaccountname.Location = New System.Drawing.Point(342, 27)
        Me.txtaccountname.Name = "txtaccountname"
        Me.txtaccountname.Size = New System.Drawing.Size(155, 24)
        Me.txtaccountname.TabIndex = 2
        '
        'lbl21txtnetamt
        '
        Me.lbl21txtnetamt.AutoSize = True
        Me.lbl21txtnetamt.Location = New System.Drawing.Point(507, 13)
        Me.lbl21txtnetamt.Name = "lbl21txtnetamt"
        Me.lbl21txtnetamt.Text = "Net Amount"
        '
        'txtnetamt
        '
        Me.txtnetamt.Location = New System.Drawing.Point(507, 27)
        Me.txtnetamt.Name = "txtnetamt"
        Me.txtnetamt.Size = New System.Drawing.Size(155, 24)
        Me.txtnetamt.TabIndex = 3
        '
        'lbl21cmbshowtype
        '
        Me.lbl21cmbshowtype.AutoSize = True
        Me.lbl21cmbshowtype.Location = New System.Drawing.Point(672, 13)
        Me.lbl21cmbshowtype.Name = "lbl21cmbshowtype"
        Me.lbl21cmbshowtype.Text = "Showtype"
        '
        'cmbshowtype
        '
        Me.cmbshowtype.Location = New System.Drawing.Point(672, 27)
        Me.cmbshowtype.Name = "cmbshowtype"
        Me.cmbshowtype.Size = New System.Drawing.Size(155, 24)
        Me.cmbshowtype.TabIndex = 4
        '
        'lbl21DateTimePicker1end
        '
        Me.lbl21DateTimePicker1end.AutoSize = True
        Me.lbl21DateTimePicker1end.Location = New System.Drawing.Point(837, 13)
        Me.lbl21DateTimePicker1end.Name = "lbl21DateTimePicker1end"
        Me.lbl21DateTimePicker1end.Text = "End"
        '
        'DateTimePicker1end
        '
        Me.DateTimePicker1end.Location = New System.Drawing.Point(837, 27)
        Me.DateTimePicker1end.Name = "DateTimePicker1end"
        Me.DateTimePicker1end.Size = New System.Drawing.Size(155, 24)
        Me.DateTimePicker1end.TabIndex = 5
        '
        'lbl21DateTimePicker1start
        '
        Me.lbl21DateTimePicker1start.AutoSize = True
        Me.lbl21DateTimePicker1start.Location = New System.Drawing.Point(12, 58)
        Me.lbl21DateTimePicker1start.Name = "lbl21DateTimePicker1start"
        Me.lbl21DateTimePicker1start.Text = "Start"
        '
        'DateTimePicker1start
        '
        Me.DateTimePicker1start.Location = New System.Drawing.Point(12, 72)
        Me.DateTimePicker1start.Name = "DateTimePicker1start"
        Me.DateTimePicker1start.Size = New System.Drawing.Size(155, 24)
        Me.DateTimePicker1start.TabIndex = 6
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(177, 72)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(155, 24)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "Open Bill"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(342, 72)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(155, 24)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = "Close"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(507, 72)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(155, 24)
        Me.Button3.TabIndex = 9
        Me.Button3.Text = "Date-wise Bills"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(672, 72)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(155, 24)
        Me.Button7.TabIndex = 10
        Me.Button7.Text = "Party-wise Bills"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(837, 72)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = ""
        '
        'DataGridView1registrationrpt
        '
        Me.DataGridView1registrationrpt.AllowUserToAddRows = False
        Me.DataGridView1registrationrpt.ColumnCount = 6
        Me.DataGridView1registrationrpt.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1registrationrpt.Location = New System.Drawing.Point(12, 144)
        Me.DataGridView1registrationrpt.Name = "DataGridView1registrationrpt"
        Me.DataGridView1registrationrpt.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView1registrationrpt.TabIndex = 12
        '
        'realtimebillopen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1004, 336)
        Me.Controls.Add(Me.DataGridView1registrationrpt)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DateTimePicker1start)
        Me.Controls.Add(Me.lbl21DateTimePicker1start)
        Me.Controls.Add(Me.DateTimePicker1end)
        Me.Controls.Add(Me.lbl21DateTimePicker1end)
        Me.Controls.Add(Me.cmbshowtype)
        Me.Controls.Add(Me.lbl21cmbshowtype)
        Me.Controls.Add(Me.txtnetamt)
        Me.Controls.Add(Me.lbl21txtnetamt)
        Me.Controls.Add(Me.txtaccountname)
        Me.Controls.Add(Me.lbl21txtaccountname)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.lbl21TextBox1)
        Me.Controls.Add(Me.lblbillopentype)
        Me.Name = "realtimebillopen"
        Me.Text = "realtimebillopen"
        CType(Me.DataGridView1registrationrpt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl21TextBox1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtaccountname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtnetamt As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbshowtype As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker1end As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker1start As System.Windows.Forms.Label
End Class
