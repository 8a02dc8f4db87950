<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class pointofcreditnoteupdate
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.lbl21TextBox1 = New System.Windows.Forms.Label()
        Me.txtnetamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtnetamt = New System.Windows.Forms.Label()
        Me.txtsearchname = New System.Windows.Forms.TextBox()
        Me.lbl21txtsearchname = New System.Windows.Forms.Label()
        Me.cmbsearchtype = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbsearchtype = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.lbl21ComboBox1 = New System.Windows.Forms.Label()
        Me.DateTimePicker1end = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker1end = New System.Windows.Forms.Label()
        Me.DateTimePicker1start = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker1start = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridView1itemdetails = New System.Windows.Forms.DataGridView()
        Me.DataGridView1registrationrpt = New System.Windows.Forms.DataGridView()
        Me.DataGridView2accountname = New System.Windows.Forms.DataGridView()
        Me.DataGridView2invmode = New System.Windows.Forms.DataGridView()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1itemdetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1registrationrpt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2accountname, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2invmode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 27)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(155, 24)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = ""
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(177, 27)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(155, 24)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = ""
        '
        'lbl21TextBox1
        '
        Me.lbl21TextBox1.AutoSize = True
        Me.lbl21TextBox1.Location = New System.Drawing.Point(342, 13)
        Me.lbl21TextBox1.Name = "lbl21TextBox1"
        Me.lbl21TextBox1.Text = "Entry No"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(342, 27)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(155, 24)
        Me.TextBox1.TabIndex = 2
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
        'lbl21txtsearchname
        '
        Me.lbl21txtsearchname.AutoSize = True
        Me.lbl21txtsearchname.Location = New System.Drawing.Point(672, 13)
        Me.lbl21txtsearchname.Name = "lbl21txtsearchname"
        Me.lbl21txtsearchname.Text = "Mobile No"
        '
        'txtsearchname
        '
        Me.txtsearchname.Location = New System.Drawing.Point(672, 27)
        Me.txtsearchname.Name = "txtsearchname"
        Me.txtsearchname.Size = New System.Drawing.Size(155, 24)
        Me.txtsearchname.TabIndex = 4
        '
        'lbl21cmbsearchtype
        '
        Me.lbl21cmbsearchtype.AutoSize = True
        Me.lbl21cmbsearchtype.Location = New System.Drawing.Point(837, 13)
        Me.lbl21cmbsearchtype.Name = "lbl21cmbsearchtype"
        Me.lbl21cmbsearchtype.Text = "Search Type"
        '
        'cmbsearchtype
        '
        Me.cmbsearchtype.Location = New System.Drawing.Point(837, 27)
        Me.cmbsearchtype.Name = "cmbsearchtype"
        Me.cmbsearchtype.Size = New System.Drawing.Size(155, 24)
        Me.cmbsearchtype.TabIndex = 5
        '
        'lbl21ComboBox1
        '
        Me.lbl21ComboBox1.AutoSize = True
        Me.lbl21ComboBox1.Location = New System.Drawing.Point(12, 58)
        Me.lbl21ComboBox1.Name = "lbl21ComboBox1"
        Me.lbl21ComboBox1.Text = "Inv Mode"
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(12, 72)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(155, 24)
        Me.ComboBox1.TabIndex = 6
        '
        'lbl21DateTimePicker1end
        '
        Me.lbl21DateTimePicker1end.AutoSize = True
        Me.lbl21DateTimePicker1end.Location = New System.Drawing.Point(177, 58)
        Me.lbl21DateTimePicker1end.Name = "lbl21DateTimePicker1end"
        Me.lbl21DateTimePicker1end.Text = "End"
        '
        'DateTimePicker1end
        '
        Me.DateTimePicker1end.Location = New System.Drawing.Point(177, 72)
        Me.DateTimePicker1end.Name = "DateTimePicker1end"
        Me.DateTimePicker1end.Size = New System.Drawing.Size(155, 24)
        Me.DateTimePicker1end.TabIndex = 7
        '
        'lbl21DateTimePicker1start
        '
        Me.lbl21DateTimePicker1start.AutoSize = True
        Me.lbl21DateTimePicker1start.Location = New System.Drawing.Point(342, 58)
        Me.lbl21DateTimePicker1start.Name = "lbl21DateTimePicker1start"
        Me.lbl21DateTimePicker1start.Text = "Start"
        '
        'DateTimePicker1start
        '
        Me.DateTimePicker1start.Location = New System.Drawing.Point(342, 72)
        Me.DateTimePicker1start.Name = "DateTimePicker1start"
        Me.DateTimePicker1start.Size = New System.Drawing.Size(155, 24)
        Me.DateTimePicker1start.TabIndex = 8
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(507, 72)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(155, 24)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "Find Entry No"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(672, 72)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(155, 24)
        Me.Button2.TabIndex = 10
        Me.Button2.Text = "Show Dates"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(837, 72)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(155, 24)
        Me.Button4.TabIndex = 11
        Me.Button4.Text = "Export to Excel"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(12, 102)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(155, 24)
        Me.Button5.TabIndex = 12
        Me.Button5.Text = "Close"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(177, 102)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(155, 24)
        Me.Button6.TabIndex = 13
        Me.Button6.Text = "Open Selected Bill"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(342, 102)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(155, 24)
        Me.Button7.TabIndex = 14
        Me.Button7.Text = "Search"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(507, 102)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(155, 24)
        Me.Button8.TabIndex = 15
        Me.Button8.Text = "New Credit Note"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(672, 102)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(155, 24)
        Me.Button9.TabIndex = 16
        Me.Button9.Text = "Payment Summary"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(837, 102)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(155, 24)
        Me.Button11.TabIndex = 17
        Me.Button11.Text = "Stock Report"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(12, 132)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(155, 24)
        Me.Button12.TabIndex = 18
        Me.Button12.Text = "Day Book"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(177, 132)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(155, 24)
        Me.Button15.TabIndex = 19
        Me.Button15.Text = "Show Pay Mode"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(342, 132)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox1.TabIndex = 20
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Payment Summary"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnCount = 2
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(12, 204)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView1.TabIndex = 21
        '
        'DataGridView1itemdetails
        '
        Me.DataGridView1itemdetails.AllowUserToAddRows = False
        Me.DataGridView1itemdetails.ColumnCount = 6
        Me.DataGridView1itemdetails.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1itemdetails.Location = New System.Drawing.Point(12, 396)
        Me.DataGridView1itemdetails.Name = "DataGridView1itemdetails"
        Me.DataGridView1itemdetails.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView1itemdetails.TabIndex = 22
        '
        'DataGridView1registrationrpt
        '
        Me.DataGridView1registrationrpt.AllowUserToAddRows = False
        Me.DataGridView1registrationrpt.ColumnCount = 12
        Me.DataGridView1registrationrpt.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1registrationrpt.Location = New System.Drawing.Point(12, 588)
        Me.DataGridView1registrationrpt.Name = "DataGridView1registrationrpt"
        Me.DataGridView1registrationrpt.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView1registrationrpt.TabIndex = 23
        '
        'DataGridView2accountname
        '
        Me.DataGridView2accountname.AllowUserToAddRows = False
        Me.DataGridView2accountname.ColumnCount = 4
        Me.DataGridView2accountname.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2accountname.Location = New System.Drawing.Point(12, 780)
        Me.DataGridView2accountname.Name = "DataGridView2accountname"
        Me.DataGridView2accountname.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView2accountname.TabIndex = 24
        '
        'DataGridView2invmode
        '
        Me.DataGridView2invmode.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2invmode.Location = New System.Drawing.Point(12, 972)
        Me.DataGridView2invmode.Name = "DataGridView2invmode"
        Me.DataGridView2invmode.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView2invmode.TabIndex = 25
        '
        'pointofcreditnoteupdate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1004, 690)
        Me.Controls.Add(Me.DataGridView2invmode)
        Me.Controls.Add(Me.DataGridView2accountname)
        Me.Controls.Add(Me.DataGridView1registrationrpt)
        Me.Controls.Add(Me.DataGridView1itemdetails)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DateTimePicker1start)
        Me.Controls.Add(Me.lbl21DateTimePicker1start)
        Me.Controls.Add(Me.DateTimePicker1end)
        Me.Controls.Add(Me.lbl21DateTimePicker1end)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.lbl21ComboBox1)
        Me.Controls.Add(Me.cmbsearchtype)
        Me.Controls.Add(Me.lbl21cmbsearchtype)
        Me.Controls.Add(Me.txtsearchname)
        Me.Controls.Add(Me.lbl21txtsearchname)
        Me.Controls.Add(Me.txtnetamt)
        Me.Controls.Add(Me.lbl21txtnetamt)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.lbl21TextBox1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Name = "pointofcreditnoteupdate"
        Me.Text = "pointofcreditnoteupdate"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1itemdetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1registrationrpt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2accountname, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2invmode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl21TextBox1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtnetamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtsearchname As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbsearchtype As System.Windows.Forms.Label
    Friend WithEvents lbl21ComboBox1 As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker1end As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker1start As System.Windows.Forms.Label

    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
End Class
