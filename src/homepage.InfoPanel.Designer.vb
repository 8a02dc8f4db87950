Partial Class homepage
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'PendingReportToolStripMenuItem
        '
        Me.PendingReportToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.PendingReportToolStripMenuItem.Text = "Pending Report"
        '
        'TestReporDoneTNameWiseToolStripMenuItem
        '
        Me.TestReporDoneTNameWiseToolStripMenuItem.Name = "TestReporDoneTNameWiseToolStripMenuItem"
        Me.TestReporDoneTNameWiseToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.TestReporDoneTNameWiseToolStripMenuItem.Text = "Test Report Done(Name Wise)"
        '
        'CommissionReportToolStripMenuItem
        '
        Me.CommissionReportToolStripMenuItem.Name = "CommissionReportToolStripMenuItem"
        Me.CommissionReportToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.CommissionReportToolStripMenuItem.Text = "Commission Report"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel1.Controls.Add(Me.lblregopentype)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.lblcityname)
        Me.Panel1.Controls.Add(Me.lblstatename)
        Me.Panel1.Controls.Add(Me.lblsoftwarecodeopen)
        Me.Panel1.Controls.Add(Me.homepicadd1)
        Me.Panel1.Controls.Add(Me.DateTimePicker3to)
        Me.Panel1.Controls.Add(Me.DATETIMEPIKER1today)
        Me.Panel1.Controls.Add(Me.lbltime)
        Me.Panel1.Controls.Add(Me.Label26dataname)
        Me.Panel1.Controls.Add(Me.PictureBox3evlazo)
        Me.Panel1.Controls.Add(Me.PictureBox6)
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.Labelcompany)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.lblpcnamewithdate)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label12mac)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.lblmobileno1)
        Me.Panel1.Controls.Add(Me.lblregno)
        Me.Panel1.Controls.Add(Me.PictureBox4)
        Me.Panel1.Controls.Add(Me.lblmobil)
        Me.Panel1.Controls.Add(Me.LinkLabel1)
        Me.Panel1.Controls.Add(Me.lblwebsite)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.lblemailid)
        Me.Panel1.Controls.Add(Me.Label6path)
        Me.Panel1.Controls.Add(Me.Labeldays)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label4ip)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.DateTimePicker2)
        Me.Panel1.Controls.Add(Me.DateTimePicker1)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Labelmob1)
        Me.Panel1.Controls.Add(Me.Labeladd2)
        Me.Panel1.Controls.Add(Me.Labeladd1)
        Me.Panel1.Controls.Add(Me.lblpcname)
        Me.Panel1.Location = New System.Drawing.Point(11, 553)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1356, 197)
        Me.Panel1.TabIndex = 1
        '
        'lblregopentype
        '
        Me.lblregopentype.AutoSize = True
        Me.lblregopentype.BackColor = System.Drawing.Color.Transparent
        Me.lblregopentype.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblregopentype.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblregopentype.Location = New System.Drawing.Point(1046, 57)
        Me.lblregopentype.Name = "lblregopentype"
        Me.lblregopentype.Size = New System.Drawing.Size(15, 16)
        Me.lblregopentype.TabIndex = 170
        Me.lblregopentype.Text = "0"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(571, 127)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(115, 15)
        Me.Label8.TabIndex = 169
        Me.Label8.Text = "Service Provider."
        '
        'lblcityname
        '
        Me.lblcityname.AutoSize = True
        Me.lblcityname.Location = New System.Drawing.Point(219, 168)
        Me.lblcityname.Name = "lblcityname"
        Me.lblcityname.Size = New System.Drawing.Size(49, 13)
        Me.lblcityname.TabIndex = 167
        Me.lblcityname.Text = "cityname"
        '
        'lblstatename
        '
        Me.lblstatename.AutoSize = True
        Me.lblstatename.Location = New System.Drawing.Point(480, 166)
        Me.lblstatename.Name = "lblstatename"
        Me.lblstatename.Size = New System.Drawing.Size(56, 13)
        Me.lblstatename.TabIndex = 166
        Me.lblstatename.Text = "statename"
        '
        'lblsoftwarecodeopen
        '
        Me.lblsoftwarecodeopen.AutoSize = True
        Me.lblsoftwarecodeopen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsoftwarecodeopen.Location = New System.Drawing.Point(1244, 83)
        Me.lblsoftwarecodeopen.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblsoftwarecodeopen.Name = "lblsoftwarecodeopen"
        Me.lblsoftwarecodeopen.Size = New System.Drawing.Size(16, 16)
        Me.lblsoftwarecodeopen.TabIndex = 165
        Me.lblsoftwarecodeopen.Text = "0"
        '
        'homepicadd1
        '
        Me.homepicadd1.AutoSize = True
        Me.homepicadd1.BackColor = System.Drawing.Color.Transparent
        Me.homepicadd1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.homepicadd1.ForeColor = System.Drawing.Color.Maroon
        Me.homepicadd1.Location = New System.Drawing.Point(857, 169)
        Me.homepicadd1.Name = "homepicadd1"
        Me.homepicadd1.Size = New System.Drawing.Size(83, 15)
        Me.homepicadd1.TabIndex = 28
        Me.homepicadd1.Text = "homepicadd1"
        '
        'DateTimePicker3to
        '
        Me.DateTimePicker3to.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker3to.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker3to.Location = New System.Drawing.Point(1217, 29)
        Me.DateTimePicker3to.Margin = New System.Windows.Forms.Padding(4)
        Me.DateTimePicker3to.Name = "DateTimePicker3to"
        Me.DateTimePicker3to.Size = New System.Drawing.Size(86, 22)
        Me.DateTimePicker3to.TabIndex = 53
        '
        'DATETIMEPIKER1today
        '
        Me.DATETIMEPIKER1today.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DATETIMEPIKER1today.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DATETIMEPIKER1today.Location = New System.Drawing.Point(1122, 29)
        Me.DATETIMEPIKER1today.Margin = New System.Windows.Forms.Padding(4)
        Me.DATETIMEPIKER1today.Name = "DATETIMEPIKER1today"
        Me.DATETIMEPIKER1today.Size = New System.Drawing.Size(94, 22)
        Me.DATETIMEPIKER1today.TabIndex = 52
        '
        'lbltime
        '
        Me.lbltime.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbltime.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lbltime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltime.Location = New System.Drawing.Point(1121, 9)
        Me.lbltime.Margin = New System.Windows.Forms.Padding(4)
        Me.lbltime.Name = "lbltime"
        Me.lbltime.ReadOnly = True
        Me.lbltime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbltime.Size = New System.Drawing.Size(90, 15)
        Me.lbltime.TabIndex = 51
        Me.lbltime.TabStop = False
        Me.lbltime.Text = "0.0.0"
        '
        'Label26dataname
        '
        Me.Label26dataname.AutoSize = True
        Me.Label26dataname.BackColor = System.Drawing.Color.Transparent
        Me.Label26dataname.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26dataname.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label26dataname.Location = New System.Drawing.Point(1172, 168)
        Me.Label26dataname.Name = "Label26dataname"
        Me.Label26dataname.Size = New System.Drawing.Size(44, 15)
        Me.Label26dataname.TabIndex = 50
        Me.Label26dataname.Text = "tortanix1"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(688, 129)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(13, 16)
        Me.Label27.TabIndex = 48
        Me.Label27.Text = "-"
        '
        'Labelcompany
        '
        Me.Labelcompany.AutoSize = True
        Me.Labelcompany.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Labelcompany.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelcompany.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Labelcompany.Location = New System.Drawing.Point(568, 8)
        Me.Labelcompany.Name = "Labelcompany"
        Me.Labelcompany.Size = New System.Drawing.Size(151, 20)
        Me.Labelcompany.TabIndex = 2
        Me.Labelcompany.Text = "COMPANYNAME"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Brown
        Me.Label7.Location = New System.Drawing.Point(564, 7)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(172, 24)
        Me.Label7.TabIndex = 29
        Me.Label7.Text = "COMPANYNAME"
        '
        'lblpcnamewithdate
        '
        Me.lblpcnamewithdate.AutoSize = True
        Me.lblpcnamewithdate.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblpcnamewithdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpcnamewithdate.ForeColor = System.Drawing.Color.Maroon
        Me.lblpcnamewithdate.Location = New System.Drawing.Point(590, 170)
        Me.lblpcnamewithdate.Name = "lblpcnamewithdate"
        Me.lblpcnamewithdate.Size = New System.Drawing.Size(222, 15)
        Me.lblpcnamewithdate.TabIndex = 45
        Me.lblpcnamewithdate.Text = "-------------------------------------------"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(1000, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 16)
        Me.Label1.TabIndex = 43
        Me.Label1.Text = "Current Time :"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(1090, 121)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(14, 15)
        Me.Label12.TabIndex = 42
        Me.Label12.Text = "0"
        '
        'Label12mac
        '
        Me.Label12mac.AutoSize = True
        Me.Label12mac.BackColor = System.Drawing.Color.Transparent
        Me.Label12mac.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12mac.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label12mac.Location = New System.Drawing.Point(1054, 149)
        Me.Label12mac.Name = "Label12mac"
        Me.Label12mac.Size = New System.Drawing.Size(16, 16)
        Me.Label12mac.TabIndex = 40
        Me.Label12mac.Text = "0"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(1003, 148)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(44, 16)
        Me.Label11.TabIndex = 39
        Me.Label11.Text = "L.no->"
        '
        'lblmobileno1
        '
        Me.lblmobileno1.AutoSize = True
        Me.lblmobileno1.Location = New System.Drawing.Point(881, 110)
        Me.lblmobileno1.Name = "lblmobileno1"
        Me.lblmobileno1.Size = New System.Drawing.Size(45, 13)
        Me.lblmobileno1.TabIndex = 38
        Me.lblmobileno1.Text = "Label11"
        '
        'lblregno
        '
        Me.lblregno.AutoSize = True
        Me.lblregno.Location = New System.Drawing.Point(881, 93)
        Me.lblregno.Name = "lblregno"
        Me.lblregno.Size = New System.Drawing.Size(45, 13)
        Me.lblregno.TabIndex = 37
        Me.lblregno.Text = "Label11"
        '
        'lblmobil
        '
        Me.lblmobil.AutoSize = True
        Me.lblmobil.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblmobil.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmobil.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblmobil.Location = New System.Drawing.Point(805, 111)
        Me.lblmobil.Name = "lblmobil"
        Me.lblmobil.Size = New System.Drawing.Size(61, 16)
        Me.lblmobil.TabIndex = 35
        Me.lblmobil.Text = "MOB NO"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.ActiveLinkColor = System.Drawing.Color.Yellow
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LinkLabel1.LinkColor = System.Drawing.Color.White
        Me.LinkLabel1.Location = New System.Drawing.Point(818, 170)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(122, 20)
        Me.LinkLabel1.TabIndex = 2
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Import Picture"
        '
        'lblwebsite
        '
        Me.lblwebsite.AutoSize = True
        Me.lblwebsite.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblwebsite.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblwebsite.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblwebsite.Location = New System.Drawing.Point(570, 110)
        Me.lblwebsite.Name = "lblwebsite"
        Me.lblwebsite.Size = New System.Drawing.Size(69, 16)
        Me.lblwebsite.TabIndex = 34
        Me.lblwebsite.Text = "WEBSITE"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(805, 91)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(66, 16)
        Me.Label10.TabIndex = 33
        Me.Label10.Text = "REG NO :"
        '
        'lblemailid
        '
        Me.lblemailid.AutoSize = True
        Me.lblemailid.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblemailid.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblemailid.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblemailid.Location = New System.Drawing.Point(570, 92)
        Me.lblemailid.Name = "lblemailid"
        Me.lblemailid.Size = New System.Drawing.Size(60, 16)
        Me.lblemailid.TabIndex = 31
        Me.lblemailid.Text = "EMAILID"
        '
        'Label6path
        '
        Me.Label6path.AutoSize = True
        Me.Label6path.Location = New System.Drawing.Point(1001, 132)
        Me.Label6path.Name = "Label6path"
        Me.Label6path.Size = New System.Drawing.Size(60, 13)
        Me.Label6path.TabIndex = 22
        Me.Label6path.Text = "Label6path"
        '
        'Labeldays
        '
        Me.Labeldays.AutoSize = True
        Me.Labeldays.BackColor = System.Drawing.Color.Transparent
        Me.Labeldays.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labeldays.ForeColor = System.Drawing.Color.Maroon
        Me.Labeldays.Location = New System.Drawing.Point(1266, 7)
        Me.Labeldays.Name = "Labeldays"
        Me.Labeldays.Size = New System.Drawing.Size(17, 18)
        Me.Labeldays.TabIndex = 27
        Me.Labeldays.Text = "0"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(1210, 7)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(50, 18)
        Me.Label9.TabIndex = 26
        Me.Label9.Text = "Days :"
        '
        'Label4ip
        '
        Me.Label4ip.AutoSize = True
        Me.Label4ip.BackColor = System.Drawing.Color.Transparent
        Me.Label4ip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4ip.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4ip.Location = New System.Drawing.Point(1054, 167)
        Me.Label4ip.Name = "Label4ip"
        Me.Label4ip.Size = New System.Drawing.Size(16, 16)
        Me.Label4ip.TabIndex = 24
        Me.Label4ip.Text = "0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(1002, 167)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(33, 16)
        Me.Label6.TabIndex = 23
        Me.Label6.Text = "L.no"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(1000, 102)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(70, 16)
        Me.Label5.TabIndex = 22
        Me.Label5.Text = "Pc Name :"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.CalendarMonthBackground = System.Drawing.Color.Gray
        Me.DateTimePicker2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(1121, 78)
        Me.DateTimePicker2.Margin = New System.Windows.Forms.Padding(4)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(120, 24)
        Me.DateTimePicker2.TabIndex = 21
        Me.DateTimePicker2.Value = New Date(2024, 1, 1, 0, 0, 0, 0)
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CalendarMonthBackground = System.Drawing.Color.Gray
        Me.DateTimePicker1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(1121, 54)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(4)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(120, 24)
        Me.DateTimePicker1.TabIndex = 20
        Me.DateTimePicker1.Value = New Date(2024, 1, 1, 0, 0, 0, 0)
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(1002, 56)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(43, 16)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "Year :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(1002, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 16)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "Current Date :"
        '
        'Labelmob1
        '
        Me.Labelmob1.AutoSize = True
        Me.Labelmob1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Labelmob1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelmob1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Labelmob1.Location = New System.Drawing.Point(570, 74)
        Me.Labelmob1.Name = "Labelmob1"
        Me.Labelmob1.Size = New System.Drawing.Size(85, 16)
        Me.Labelmob1.TabIndex = 5
        Me.Labelmob1.Text = "LOGINPATH"
        '
        'Labeladd2
        '
        Me.Labeladd2.AutoSize = True
        Me.Labeladd2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Labeladd2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labeladd2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Labeladd2.Location = New System.Drawing.Point(570, 57)
        Me.Labeladd2.Name = "Labeladd2"
        Me.Labeladd2.Size = New System.Drawing.Size(50, 16)
        Me.Labeladd2.TabIndex = 4
        Me.Labeladd2.Text = "ADD2  "
        '
        'Labeladd1
        '
        Me.Labeladd1.AutoSize = True
        Me.Labeladd1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Labeladd1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labeladd1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Labeladd1.Location = New System.Drawing.Point(570, 40)
        Me.Labeladd1.Name = "Labeladd1"
        Me.Labeladd1.Size = New System.Drawing.Size(44, 16)
        Me.Labeladd1.TabIndex = 3
        Me.Labeladd1.Text = "ADD1"
        '
        'lblpcname
        '
        Me.lblpcname.AutoSize = True
        Me.lblpcname.BackColor = System.Drawing.Color.Transparent
        Me.lblpcname.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpcname.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblpcname.Location = New System.Drawing.Point(1090, 105)
        Me.lblpcname.Name = "lblpcname"
        Me.lblpcname.Size = New System.Drawing.Size(14, 15)
        Me.lblpcname.TabIndex = 25
        Me.lblpcname.Text = "0"
        '
        'mainmenu
        '
        Me.mainmenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.mainmenu.Controls.Add(Me.btnregistratonwithopd)
        Me.mainmenu.Controls.Add(Me.btnregistrationwithopddigital)
        Me.mainmenu.Controls.Add(Me.PictureBox7ckinfo)
        Me.mainmenu.Controls.Add(Me.Button17)
        Me.mainmenu.Controls.Add(Me.Button16)
        Me.mainmenu.Controls.Add(Me.Button15)
        Me.mainmenu.Controls.Add(Me.Button9)
        Me.mainmenu.Controls.Add(Me.Button12)
        Me.mainmenu.Controls.Add(Me.Button3)
        Me.mainmenu.Controls.Add(Me.Label2user)
        Me.mainmenu.Controls.Add(Me.PictureBox5)
        Me.mainmenu.Controls.Add(Me.Button7)
        Me.mainmenu.Controls.Add(Me.GroupBox1)
        Me.mainmenu.Controls.Add(Me.Button10)
        Me.mainmenu.Controls.Add(Me.Button6)
        Me.mainmenu.Controls.Add(Me.Button5)
        Me.mainmenu.Controls.Add(Me.Button1)
        Me.mainmenu.Controls.Add(Me.Button4)
        Me.mainmenu.Controls.Add(Me.Button2)
        Me.mainmenu.Location = New System.Drawing.Point(1, 30)
        Me.mainmenu.Name = "mainmenu"
        Me.mainmenu.Size = New System.Drawing.Size(224, 721)
        Me.mainmenu.TabIndex = 3
        Me.mainmenu.TabStop = False
        Me.mainmenu.Text = "---"
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button17.Location = New System.Drawing.Point(105, 296)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(110, 29)
        Me.Button17.TabIndex = 35
        Me.Button17.Text = "Lab/Sample"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button16.Location = New System.Drawing.Point(6, 394)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(212, 30)
        Me.Button16.TabIndex = 34
        Me.Button16.Text = "OPD Bill Direct"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button15.Location = New System.Drawing.Point(5, 628)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(211, 28)
        Me.Button15.TabIndex = 33
        Me.Button15.Text = "Ms Word Letter Pad"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'btnregistratonwithopd
        '
        Me.btnregistratonwithopd.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnregistratonwithopd.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnregistratonwithopd.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnregistratonwithopd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnregistratonwithopd.Location = New System.Drawing.Point(11, 255)
        Me.btnregistratonwithopd.Name = "btnregistratonwithopd"
        Me.btnregistratonwithopd.Size = New System.Drawing.Size(195, 38)
        Me.btnregistratonwithopd.TabIndex = 32
        Me.btnregistratonwithopd.Text = "Registration with OPD"
        Me.btnregistratonwithopd.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button9.Location = New System.Drawing.Point(5, 603)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(211, 25)
        Me.Button9.TabIndex = 31
        Me.Button9.Text = "Import Attandance...."
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button12.Location = New System.Drawing.Point(5, 577)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(211, 25)
        Me.Button12.TabIndex = 29
        Me.Button12.Text = "Gate Pass...."
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Silver
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button3.Location = New System.Drawing.Point(4, 295)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(100, 30)
        Me.Button3.TabIndex = 7
        Me.Button3.Text = "IPD REG .."
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Label2user
        '
        Me.Label2user.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2user.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label2user.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2user.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label2user.Location = New System.Drawing.Point(33, 158)
        Me.Label2user.Name = "Label2user"
        Me.Label2user.ReadOnly = True
        Me.Label2user.Size = New System.Drawing.Size(152, 15)
        Me.Label2user.TabIndex = 28
        Me.Label2user.Text = "----"
        Me.Label2user.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.Red
        Me.Button7.Location = New System.Drawing.Point(4, 458)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(212, 30)
        Me.Button7.TabIndex = 24
        Me.Button7.Text = "IPD Dues Summary"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.CheckBox2)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox1.Location = New System.Drawing.Point(4, 322)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(212, 70)
        Me.GroupBox1.TabIndex = 23
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "-------------------"
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.ForeColor = System.Drawing.Color.White
        Me.CheckBox2.Location = New System.Drawing.Point(3, 13)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(201, 22)
        Me.CheckBox2.TabIndex = 25
        Me.CheckBox2.Text = "Check To Auto Receipt"
        Me.CheckBox2.UseVisualStyleBackColor = False
        '
        'ComboBox1
        '
        Me.ComboBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ComboBox1.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(2, 37)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(211, 31)
        Me.ComboBox1.TabIndex = 24
        Me.ComboBox1.Text = "Select Test Name"
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button10.Location = New System.Drawing.Point(5, 552)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(211, 25)
        Me.Button10.TabIndex = 22
        Me.Button10.Text = "Visitor Pass...."
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button6.Location = New System.Drawing.Point(4, 176)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(211, 38)
        Me.Button6.TabIndex = 20
        Me.Button6.Text = "Number Booking"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button5.Location = New System.Drawing.Point(6, 521)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(209, 30)
        Me.Button5.TabIndex = 19
        Me.Button5.Text = "Opd Reminder"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(4, 491)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(211, 30)
        Me.Button1.TabIndex = 18
        Me.Button1.Text = "Risk Bond"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button4.Location = New System.Drawing.Point(4, 427)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(212, 30)
        Me.Button4.TabIndex = 17
        Me.Button4.Text = "OPD (Doctor Prescribe)"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.Location = New System.Drawing.Point(4, 215)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(211, 38)
        Me.Button2.TabIndex = 9
        Me.Button2.Text = "Patient Registration."
        Me.Button2.UseVisualStyleBackColor = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Linkdailyreg
        '
        Me.Linkdailyreg.AutoSize = True
        Me.Linkdailyreg.BackColor = System.Drawing.Color.Silver
        Me.Linkdailyreg.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Linkdailyreg.ForeColor = System.Drawing.Color.White
        Me.Linkdailyreg.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Linkdailyreg.Location = New System.Drawing.Point(912, 57)
        Me.Linkdailyreg.Name = "Linkdailyreg"
        Me.Linkdailyreg.Size = New System.Drawing.Size(197, 18)
        Me.Linkdailyreg.TabIndex = 4
        Me.Linkdailyreg.TabStop = True
        Me.Linkdailyreg.Text = "Daily Collection And Exp."
        '
        'Linkregreport
        '
        Me.Linkregreport.AutoSize = True
        Me.Linkregreport.BackColor = System.Drawing.Color.Silver
        Me.Linkregreport.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Linkregreport.ForeColor = System.Drawing.Color.White
        Me.Linkregreport.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Linkregreport.Location = New System.Drawing.Point(954, 78)
        Me.Linkregreport.Name = "Linkregreport"
        Me.Linkregreport.Size = New System.Drawing.Size(155, 18)
        Me.Linkregreport.TabIndex = 5
        Me.Linkregreport.TabStop = True
        Me.Linkregreport.Text = "Registration Report"
        '
        'Linkdischargereport
        '
        Me.Linkdischargereport.AutoSize = True
        Me.Linkdischargereport.BackColor = System.Drawing.Color.Silver
        Me.Linkdischargereport.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Linkdischargereport.ForeColor = System.Drawing.Color.White
        Me.Linkdischargereport.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Linkdischargereport.Location = New System.Drawing.Point(969, 99)
        Me.Linkdischargereport.Name = "Linkdischargereport"
        Me.Linkdischargereport.Size = New System.Drawing.Size(140, 18)
        Me.Linkdischargereport.TabIndex = 6
        Me.Linkdischargereport.TabStop = True
        Me.Linkdischargereport.Text = "Discharge Report"
        '
        'Linkruppies
        '
        Me.Linkruppies.AutoSize = True
        Me.Linkruppies.BackColor = System.Drawing.Color.Silver
        Me.Linkruppies.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Linkruppies.ForeColor = System.Drawing.Color.White
        Me.Linkruppies.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Linkruppies.Location = New System.Drawing.Point(982, 164)
        Me.Linkruppies.Name = "Linkruppies"
        Me.Linkruppies.Size = New System.Drawing.Size(126, 18)
        Me.Linkruppies.TabIndex = 9
        Me.Linkruppies.TabStop = True
        Me.Linkruppies.Text = "R.s. Counting..."
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 500
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.bt56)
        Me.Panel2.Controls.Add(Me.bt49)
        Me.Panel2.Controls.Add(Me.bt42)
        Me.Panel2.Controls.Add(Me.bt35)
        Me.Panel2.Controls.Add(Me.bt28)
        Me.Panel2.Controls.Add(Me.bt21)
        Me.Panel2.Controls.Add(Me.bt14)
        Me.Panel2.Controls.Add(Me.bt7)
        Me.Panel2.Controls.Add(Me.bt55)
        Me.Panel2.Controls.Add(Me.bt48)
        Me.Panel2.Controls.Add(Me.bt41)
        Me.Panel2.Controls.Add(Me.bt34)
        Me.Panel2.Controls.Add(Me.bt27)
        Me.Panel2.Controls.Add(Me.bt20)
        Me.Panel2.Controls.Add(Me.bt13)
        Me.Panel2.Controls.Add(Me.bt6)
        Me.Panel2.Controls.Add(Me.bt54)
        Me.Panel2.Controls.Add(Me.bt47)
        Me.Panel2.Controls.Add(Me.bt40)
        Me.Panel2.Controls.Add(Me.bt33)
        Me.Panel2.Controls.Add(Me.bt26)
        Me.Panel2.Controls.Add(Me.bt19)
        Me.Panel2.Controls.Add(Me.bt12)
        Me.Panel2.Controls.Add(Me.bt5)
        Me.Panel2.Controls.Add(Me.bt53)
        Me.Panel2.Controls.Add(Me.bt46)
        Me.Panel2.Controls.Add(Me.bt39)
        Me.Panel2.Controls.Add(Me.bt32)
        Me.Panel2.Controls.Add(Me.bt25)
        Me.Panel2.Controls.Add(Me.bt18)
        Me.Panel2.Controls.Add(Me.bt11)
        Me.Panel2.Controls.Add(Me.bt4)
        Me.Panel2.Controls.Add(Me.bt52)
        Me.Panel2.Controls.Add(Me.bt45)
        Me.Panel2.Controls.Add(Me.bt38)
        Me.Panel2.Controls.Add(Me.bt31)
        Me.Panel2.Controls.Add(Me.bt24)
        Me.Panel2.Controls.Add(Me.bt17)
        Me.Panel2.Controls.Add(Me.bt10)
        Me.Panel2.Controls.Add(Me.bt3)
        Me.Panel2.Controls.Add(Me.bt51)
        Me.Panel2.Controls.Add(Me.bt44)
        Me.Panel2.Controls.Add(Me.bt37)
        Me.Panel2.Controls.Add(Me.bt30)
        Me.Panel2.Controls.Add(Me.bt23)
        Me.Panel2.Controls.Add(Me.bt16)
        Me.Panel2.Controls.Add(Me.bt9)
        Me.Panel2.Controls.Add(Me.bt2)
        Me.Panel2.Controls.Add(Me.bt50)
        Me.Panel2.Controls.Add(Me.bt43)
        Me.Panel2.Controls.Add(Me.bt36)
        Me.Panel2.Controls.Add(Me.bt29)
        Me.Panel2.Controls.Add(Me.bt22)
        Me.Panel2.Controls.Add(Me.bt15)
        Me.Panel2.Controls.Add(Me.bt8)
        Me.Panel2.Controls.Add(Me.GroupBox2)
        Me.Panel2.Controls.Add(Me.bt1)
        Me.Panel2.Location = New System.Drawing.Point(226, 264)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1138, 294)
        Me.Panel2.TabIndex = 18
        '
        'bt56
        '
        Me.bt56.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt56.Location = New System.Drawing.Point(694, 248)
        Me.bt56.Name = "bt56"
        Me.bt56.Size = New System.Drawing.Size(115, 37)
        Me.bt56.TabIndex = 56
        Me.bt56.Text = "56"
        Me.bt56.UseVisualStyleBackColor = True
        '
        'bt49
        '
        Me.bt49.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt49.Location = New System.Drawing.Point(694, 211)
        Me.bt49.Name = "bt49"
        Me.bt49.Size = New System.Drawing.Size(115, 37)
        Me.bt49.TabIndex = 55
        Me.bt49.Text = "49"
        Me.bt49.UseVisualStyleBackColor = True
        '
        'bt42
        '
        Me.bt42.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt42.Location = New System.Drawing.Point(694, 177)
        Me.bt42.Name = "bt42"
        Me.bt42.Size = New System.Drawing.Size(115, 35)
        Me.bt42.TabIndex = 54
        Me.bt42.Text = "42"
        Me.bt42.UseVisualStyleBackColor = True
        '
        'bt35
        '
        Me.bt35.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt35.Location = New System.Drawing.Point(694, 142)
        Me.bt35.Name = "bt35"
        Me.bt35.Size = New System.Drawing.Size(115, 36)
        Me.bt35.TabIndex = 53
        Me.bt35.Text = "35"
        Me.bt35.UseVisualStyleBackColor = True
        '
        'bt28
        '
        Me.bt28.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt28.Location = New System.Drawing.Point(694, 108)
        Me.bt28.Name = "bt28"
        Me.bt28.Size = New System.Drawing.Size(115, 35)
        Me.bt28.TabIndex = 52
        Me.bt28.Text = "28"
        Me.bt28.UseVisualStyleBackColor = True
        '
        'bt21
        '
        Me.bt21.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt21.Location = New System.Drawing.Point(694, 73)
        Me.bt21.Name = "bt21"
        Me.bt21.Size = New System.Drawing.Size(115, 36)
        Me.bt21.TabIndex = 51
        Me.bt21.Text = "21"
        Me.bt21.UseVisualStyleBackColor = True
        '
        'bt14
        '
        Me.bt14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt14.Location = New System.Drawing.Point(694, 38)
        Me.bt14.Name = "bt14"
        Me.bt14.Size = New System.Drawing.Size(115, 36)
        Me.bt14.TabIndex = 50
        Me.bt14.Text = "14"
        Me.bt14.UseVisualStyleBackColor = True
        '
        'bt7
        '
        Me.bt7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt7.Location = New System.Drawing.Point(694, 3)
        Me.bt7.Name = "bt7"
        Me.bt7.Size = New System.Drawing.Size(115, 36)
        Me.bt7.TabIndex = 49
        Me.bt7.Text = "7"
        Me.bt7.UseVisualStyleBackColor = True
        '
        'bt55
        '
        Me.bt55.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt55.Location = New System.Drawing.Point(579, 248)
        Me.bt55.Name = "bt55"
    End Sub

End Class
