<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class opdbillentry
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txttotaldues = New System.Windows.Forms.TextBox()
        Me.txtdisper = New System.Windows.Forms.TextBox()
        Me.txtotherpay = New System.Windows.Forms.TextBox()
        Me.txtcashpay = New System.Windows.Forms.TextBox()
        Me.cmbentryno = New System.Windows.Forms.ComboBox()
        Me.datetimepickerregdate = New System.Windows.Forms.DateTimePicker()
        Me.txtpayment = New System.Windows.Forms.TextBox()
        Me.txtparentname = New System.Windows.Forms.TextBox()
        Me.txtregno = New System.Windows.Forms.TextBox()
        Me.txtaddress = New System.Windows.Forms.TextBox()
        Me.txtage = New System.Windows.Forms.TextBox()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.DataGridView1ipd = New System.Windows.Forms.DataGridView()
        Me.cmbservicename = New System.Windows.Forms.ComboBox()
        Me.txtdues = New System.Windows.Forms.TextBox()
        Me.txtpay = New System.Windows.Forms.TextBox()
        Me.txtamounttotal = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.txtremarks = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.txtopdno = New System.Windows.Forms.TextBox()
        Me.txtmobno = New System.Windows.Forms.TextBox()
        Me.txtdoctorconsult = New System.Windows.Forms.ComboBox()
        Me.txtgender = New System.Windows.Forms.ComboBox()
        Me.lblsearch = New System.Windows.Forms.TextBox()
        Me.txtmanualregno = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.txtlastpayment = New System.Windows.Forms.TextBox()
        Me.DateTimePicker1lastdt = New System.Windows.Forms.DateTimePicker()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.txtregbillnomax = New System.Windows.Forms.TextBox()
        Me.DateTimePicker1opddate = New System.Windows.Forms.DateTimePicker()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.cmbrednoedit = New System.Windows.Forms.ComboBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.cmbregno = New System.Windows.Forms.ComboBox()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.DataGridView1ipd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txttotaldues
        '
        Me.txttotaldues.Location = New System.Drawing.Point(10, 8)
        Me.txttotaldues.Name = "txttotaldues"
        Me.txttotaldues.Size = New System.Drawing.Size(160, 20)
        Me.txttotaldues.TabIndex = 0
        '
        'txtdisper
        '
        Me.txtdisper.Location = New System.Drawing.Point(180, 8)
        Me.txtdisper.Name = "txtdisper"
        Me.txtdisper.Size = New System.Drawing.Size(160, 20)
        Me.txtdisper.TabIndex = 1
        '
        'txtotherpay
        '
        Me.txtotherpay.Location = New System.Drawing.Point(350, 8)
        Me.txtotherpay.Name = "txtotherpay"
        Me.txtotherpay.Size = New System.Drawing.Size(160, 20)
        Me.txtotherpay.TabIndex = 2
        '
        'txtcashpay
        '
        Me.txtcashpay.Location = New System.Drawing.Point(520, 8)
        Me.txtcashpay.Name = "txtcashpay"
        Me.txtcashpay.Size = New System.Drawing.Size(160, 20)
        Me.txtcashpay.TabIndex = 3
        '
        'cmbentryno
        '
        Me.cmbentryno.FormattingEnabled = True
        Me.cmbentryno.Location = New System.Drawing.Point(690, 8)
        Me.cmbentryno.Name = "cmbentryno"
        Me.cmbentryno.Size = New System.Drawing.Size(160, 21)
        Me.cmbentryno.TabIndex = 4
        '
        'datetimepickerregdate
        '
        Me.datetimepickerregdate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.datetimepickerregdate.Location = New System.Drawing.Point(860, 8)
        Me.datetimepickerregdate.Name = "datetimepickerregdate"
        Me.datetimepickerregdate.Size = New System.Drawing.Size(160, 20)
        Me.datetimepickerregdate.TabIndex = 5
        '
        'txtpayment
        '
        Me.txtpayment.Location = New System.Drawing.Point(10, 38)
        Me.txtpayment.Name = "txtpayment"
        Me.txtpayment.Size = New System.Drawing.Size(160, 20)
        Me.txtpayment.TabIndex = 6
        '
        'txtparentname
        '
        Me.txtparentname.Location = New System.Drawing.Point(180, 38)
        Me.txtparentname.Name = "txtparentname"
        Me.txtparentname.Size = New System.Drawing.Size(160, 20)
        Me.txtparentname.TabIndex = 7
        '
        'txtregno
        '
        Me.txtregno.Location = New System.Drawing.Point(350, 38)
        Me.txtregno.Name = "txtregno"
        Me.txtregno.Size = New System.Drawing.Size(160, 20)
        Me.txtregno.TabIndex = 8
        '
        'txtaddress
        '
        Me.txtaddress.Location = New System.Drawing.Point(520, 38)
        Me.txtaddress.Name = "txtaddress"
        Me.txtaddress.Size = New System.Drawing.Size(160, 20)
        Me.txtaddress.TabIndex = 9
        '
        'txtage
        '
        Me.txtage.Location = New System.Drawing.Point(690, 38)
        Me.txtage.Name = "txtage"
        Me.txtage.Size = New System.Drawing.Size(160, 20)
        Me.txtage.TabIndex = 10
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(860, 38)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(160, 20)
        Me.txtname.TabIndex = 11
        '
        'DataGridView1ipd
        '
        Me.DataGridView1ipd.AllowUserToAddRows = False
        Me.DataGridView1ipd.ColumnCount = 12
        Me.DataGridView1ipd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1ipd.Location = New System.Drawing.Point(10, 228)
        Me.DataGridView1ipd.Name = "DataGridView1ipd"
        Me.DataGridView1ipd.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1ipd.TabIndex = 12
        '
        'cmbservicename
        '
        Me.cmbservicename.FormattingEnabled = True
        Me.cmbservicename.Location = New System.Drawing.Point(10, 68)
        Me.cmbservicename.Name = "cmbservicename"
        Me.cmbservicename.Size = New System.Drawing.Size(160, 21)
        Me.cmbservicename.TabIndex = 13
        '
        'txtdues
        '
        Me.txtdues.Location = New System.Drawing.Point(180, 68)
        Me.txtdues.Name = "txtdues"
        Me.txtdues.Size = New System.Drawing.Size(160, 20)
        Me.txtdues.TabIndex = 14
        '
        'txtpay
        '
        Me.txtpay.Location = New System.Drawing.Point(350, 68)
        Me.txtpay.Name = "txtpay"
        Me.txtpay.Size = New System.Drawing.Size(160, 20)
        Me.txtpay.TabIndex = 15
        '
        'txtamounttotal
        '
        Me.txtamounttotal.Location = New System.Drawing.Point(520, 68)
        Me.txtamounttotal.Name = "txtamounttotal"
        Me.txtamounttotal.Size = New System.Drawing.Size(160, 20)
        Me.txtamounttotal.TabIndex = 16
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(690, 68)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(160, 20)
        Me.TextBox1.TabIndex = 17
        '
        'txtremarks
        '
        Me.txtremarks.Location = New System.Drawing.Point(860, 68)
        Me.txtremarks.Name = "txtremarks"
        Me.txtremarks.Size = New System.Drawing.Size(160, 20)
        Me.txtremarks.TabIndex = 18
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(10, 98)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(160, 25)
        Me.Button2.TabIndex = 19
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(180, 98)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(160, 25)
        Me.Button3.TabIndex = 20
        Me.Button3.Text = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'txtopdno
        '
        Me.txtopdno.Location = New System.Drawing.Point(350, 98)
        Me.txtopdno.Name = "txtopdno"
        Me.txtopdno.Size = New System.Drawing.Size(160, 20)
        Me.txtopdno.TabIndex = 21
        '
        'txtmobno
        '
        Me.txtmobno.Location = New System.Drawing.Point(520, 98)
        Me.txtmobno.Name = "txtmobno"
        Me.txtmobno.Size = New System.Drawing.Size(160, 20)
        Me.txtmobno.TabIndex = 22
        '
        'txtdoctorconsult
        '
        Me.txtdoctorconsult.FormattingEnabled = True
        Me.txtdoctorconsult.Location = New System.Drawing.Point(690, 98)
        Me.txtdoctorconsult.Name = "txtdoctorconsult"
        Me.txtdoctorconsult.Size = New System.Drawing.Size(160, 21)
        Me.txtdoctorconsult.TabIndex = 23
        '
        'txtgender
        '
        Me.txtgender.FormattingEnabled = True
        Me.txtgender.Location = New System.Drawing.Point(860, 98)
        Me.txtgender.Name = "txtgender"
        Me.txtgender.Size = New System.Drawing.Size(160, 21)
        Me.txtgender.TabIndex = 24
        '
        'lblsearch
        '
        Me.lblsearch.Location = New System.Drawing.Point(10, 128)
        Me.lblsearch.Name = "lblsearch"
        Me.lblsearch.Size = New System.Drawing.Size(160, 20)
        Me.lblsearch.TabIndex = 25
        '
        'txtmanualregno
        '
        Me.txtmanualregno.Location = New System.Drawing.Point(180, 128)
        Me.txtmanualregno.Name = "txtmanualregno"
        Me.txtmanualregno.Size = New System.Drawing.Size(160, 20)
        Me.txtmanualregno.TabIndex = 26
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(520, 228)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox4.TabIndex = 27
        Me.GroupBox4.Text = "GroupBox4"
        '
        'txtlastpayment
        '
        Me.txtlastpayment.Location = New System.Drawing.Point(350, 128)
        Me.txtlastpayment.Name = "txtlastpayment"
        Me.txtlastpayment.Size = New System.Drawing.Size(160, 20)
        Me.txtlastpayment.TabIndex = 28
        '
        'DateTimePicker1lastdt
        '
        Me.DateTimePicker1lastdt.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1lastdt.Location = New System.Drawing.Point(520, 128)
        Me.DateTimePicker1lastdt.Name = "DateTimePicker1lastdt"
        Me.DateTimePicker1lastdt.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker1lastdt.TabIndex = 29
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(690, 128)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox3.TabIndex = 30
        Me.CheckBox3.Text = "More Details"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Location = New System.Drawing.Point(10, 418)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox5.TabIndex = 31
        Me.GroupBox5.Text = "GroupBox5"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(350, 418)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1.TabIndex = 32
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(860, 128)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox1.TabIndex = 33
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(10, 158)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(160, 20)
        Me.RadioButton1.TabIndex = 34
        Me.RadioButton1.Text = "Search"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'txtregbillnomax
        '
        Me.txtregbillnomax.Location = New System.Drawing.Point(180, 158)
        Me.txtregbillnomax.Name = "txtregbillnomax"
        Me.txtregbillnomax.Size = New System.Drawing.Size(160, 20)
        Me.txtregbillnomax.TabIndex = 35
        '
        'DateTimePicker1opddate
        '
        Me.DateTimePicker1opddate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1opddate.Location = New System.Drawing.Point(350, 158)
        Me.DateTimePicker1opddate.Name = "DateTimePicker1opddate"
        Me.DateTimePicker1opddate.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker1opddate.TabIndex = 36
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(520, 158)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(160, 25)
        Me.Button6.TabIndex = 37
        Me.Button6.Text = "OPD Bill Report"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'cmbrednoedit
        '
        Me.cmbrednoedit.FormattingEnabled = True
        Me.cmbrednoedit.Location = New System.Drawing.Point(690, 158)
        Me.cmbrednoedit.Name = "cmbrednoedit"
        Me.cmbrednoedit.Size = New System.Drawing.Size(160, 21)
        Me.cmbrednoedit.TabIndex = 38
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(860, 158)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox1.TabIndex = 39
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(10, 188)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(160, 20)
        Me.TextBox2.TabIndex = 40
        '
        'cmbregno
        '
        Me.cmbregno.FormattingEnabled = True
        Me.cmbregno.Location = New System.Drawing.Point(180, 188)
        Me.cmbregno.Name = "cmbregno"
        Me.cmbregno.Size = New System.Drawing.Size(160, 21)
        Me.cmbregno.TabIndex = 41
        '
        'opdbillentry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1040, 608)
        Me.Controls.Add(Me.cmbregno)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.cmbrednoedit)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.DateTimePicker1opddate)
        Me.Controls.Add(Me.txtregbillnomax)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.DateTimePicker1lastdt)
        Me.Controls.Add(Me.txtlastpayment)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.txtmanualregno)
        Me.Controls.Add(Me.lblsearch)
        Me.Controls.Add(Me.txtgender)
        Me.Controls.Add(Me.txtdoctorconsult)
        Me.Controls.Add(Me.txtmobno)
        Me.Controls.Add(Me.txtopdno)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.txtremarks)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.txtamounttotal)
        Me.Controls.Add(Me.txtpay)
        Me.Controls.Add(Me.txtdues)
        Me.Controls.Add(Me.cmbservicename)
        Me.Controls.Add(Me.DataGridView1ipd)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.txtage)
        Me.Controls.Add(Me.txtaddress)
        Me.Controls.Add(Me.txtregno)
        Me.Controls.Add(Me.txtparentname)
        Me.Controls.Add(Me.txtpayment)
        Me.Controls.Add(Me.datetimepickerregdate)
        Me.Controls.Add(Me.cmbentryno)
        Me.Controls.Add(Me.txtcashpay)
        Me.Controls.Add(Me.txtotherpay)
        Me.Controls.Add(Me.txtdisper)
        Me.Controls.Add(Me.txttotaldues)
        Me.Name = "opdbillentry"
        Me.Text = "opdbillentry"
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.DataGridView1ipd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents DateTimePicker1opddate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents cmbrednoedit As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents cmbregno As System.Windows.Forms.ComboBox
End Class
