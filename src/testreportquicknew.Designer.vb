<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class testreportquicknew
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtaddress = New System.Windows.Forms.TextBox()
        Me.txtrefby = New System.Windows.Forms.TextBox()
        Me.txtage = New System.Windows.Forms.TextBox()
        Me.txtpatient = New System.Windows.Forms.TextBox()
        Me.txtentryno = New System.Windows.Forms.TextBox()
        Me.DataGridView1selecttest = New System.Windows.Forms.DataGridView()
        Me.txtregno = New System.Windows.Forms.TextBox()
        Me.txttestname = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.cmbformatname = New System.Windows.Forms.ComboBox()
        Me.txtunitname = New System.Windows.Forms.TextBox()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.txtyearday = New System.Windows.Forms.TextBox()
        Me.txtgroupname = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.chkadvanceprinton = New System.Windows.Forms.CheckBox()
        Me.txttimename = New System.Windows.Forms.TextBox()
        Me.chkremarksprintauto = New System.Windows.Forms.CheckBox()
        Me.txtpateintmob = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.cmbtestregnumber = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.lblusermake = New System.Windows.Forms.Label()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.txtgender = New System.Windows.Forms.ComboBox()
        Me.txtcollectiondate = New System.Windows.Forms.DateTimePicker()
        Me.txtreportdate = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.chkupdate = New System.Windows.Forms.CheckBox()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.chkformulaon = New System.Windows.Forms.CheckBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.DataGridView1fillreport = New System.Windows.Forms.DataGridView()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.DataGridView1selecttest, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1fillreport, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtaddress
        '
        Me.txtaddress.Location = New System.Drawing.Point(10, 8)
        Me.txtaddress.Name = "txtaddress"
        Me.txtaddress.Size = New System.Drawing.Size(160, 20)
        Me.txtaddress.TabIndex = 0
        '
        'txtrefby
        '
        Me.txtrefby.Location = New System.Drawing.Point(180, 8)
        Me.txtrefby.Name = "txtrefby"
        Me.txtrefby.Size = New System.Drawing.Size(160, 20)
        Me.txtrefby.TabIndex = 1
        '
        'txtage
        '
        Me.txtage.Location = New System.Drawing.Point(350, 8)
        Me.txtage.Name = "txtage"
        Me.txtage.Size = New System.Drawing.Size(160, 20)
        Me.txtage.TabIndex = 2
        '
        'txtpatient
        '
        Me.txtpatient.Location = New System.Drawing.Point(520, 8)
        Me.txtpatient.Name = "txtpatient"
        Me.txtpatient.Size = New System.Drawing.Size(160, 20)
        Me.txtpatient.TabIndex = 3
        '
        'txtentryno
        '
        Me.txtentryno.Location = New System.Drawing.Point(690, 8)
        Me.txtentryno.Name = "txtentryno"
        Me.txtentryno.Size = New System.Drawing.Size(160, 20)
        Me.txtentryno.TabIndex = 4
        '
        'DataGridView1selecttest
        '
        Me.DataGridView1selecttest.AllowUserToAddRows = False
        Me.DataGridView1selecttest.ColumnCount = 3
        Me.DataGridView1selecttest.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1selecttest.Location = New System.Drawing.Point(10, 228)
        Me.DataGridView1selecttest.Name = "DataGridView1selecttest"
        Me.DataGridView1selecttest.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1selecttest.TabIndex = 5
        '
        'txtregno
        '
        Me.txtregno.Location = New System.Drawing.Point(860, 8)
        Me.txtregno.Name = "txtregno"
        Me.txtregno.Size = New System.Drawing.Size(160, 20)
        Me.txtregno.TabIndex = 6
        '
        'txttestname
        '
        Me.txttestname.Location = New System.Drawing.Point(10, 38)
        Me.txttestname.Name = "txttestname"
        Me.txttestname.Size = New System.Drawing.Size(160, 20)
        Me.txttestname.TabIndex = 7
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnCount = 15
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(520, 228)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1.TabIndex = 8
        '
        'cmbformatname
        '
        Me.cmbformatname.FormattingEnabled = True
        Me.cmbformatname.Location = New System.Drawing.Point(180, 38)
        Me.cmbformatname.Name = "cmbformatname"
        Me.cmbformatname.Size = New System.Drawing.Size(160, 21)
        Me.cmbformatname.TabIndex = 9
        '
        'txtunitname
        '
        Me.txtunitname.Location = New System.Drawing.Point(350, 38)
        Me.txtunitname.Name = "txtunitname"
        Me.txtunitname.Size = New System.Drawing.Size(160, 20)
        Me.txtunitname.TabIndex = 10
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.ColumnCount = 7
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(10, 418)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView2.TabIndex = 11
        '
        'txtyearday
        '
        Me.txtyearday.Location = New System.Drawing.Point(520, 38)
        Me.txtyearday.Name = "txtyearday"
        Me.txtyearday.Size = New System.Drawing.Size(160, 20)
        Me.txtyearday.TabIndex = 12
        '
        'txtgroupname
        '
        Me.txtgroupname.Location = New System.Drawing.Point(690, 38)
        Me.txtgroupname.Name = "txtgroupname"
        Me.txtgroupname.Size = New System.Drawing.Size(160, 20)
        Me.txtgroupname.TabIndex = 13
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(860, 38)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox1.TabIndex = 14
        '
        'chkadvanceprinton
        '
        Me.chkadvanceprinton.Location = New System.Drawing.Point(10, 68)
        Me.chkadvanceprinton.Name = "chkadvanceprinton"
        Me.chkadvanceprinton.Size = New System.Drawing.Size(160, 20)
        Me.chkadvanceprinton.TabIndex = 15
        Me.chkadvanceprinton.Text = "Advanceprinton"
        Me.chkadvanceprinton.UseVisualStyleBackColor = True
        '
        'txttimename
        '
        Me.txttimename.Location = New System.Drawing.Point(180, 68)
        Me.txttimename.Name = "txttimename"
        Me.txttimename.Size = New System.Drawing.Size(160, 20)
        Me.txttimename.TabIndex = 16
        '
        'chkremarksprintauto
        '
        Me.chkremarksprintauto.Location = New System.Drawing.Point(350, 68)
        Me.chkremarksprintauto.Name = "chkremarksprintauto"
        Me.chkremarksprintauto.Size = New System.Drawing.Size(160, 20)
        Me.chkremarksprintauto.TabIndex = 17
        Me.chkremarksprintauto.Text = "Remarksprintauto"
        Me.chkremarksprintauto.UseVisualStyleBackColor = True
        '
        'txtpateintmob
        '
        Me.txtpateintmob.Location = New System.Drawing.Point(520, 68)
        Me.txtpateintmob.Name = "txtpateintmob"
        Me.txtpateintmob.Size = New System.Drawing.Size(160, 20)
        Me.txtpateintmob.TabIndex = 18
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(690, 68)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(160, 25)
        Me.Button5.TabIndex = 19
        Me.Button5.Text = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(860, 68)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(160, 25)
        Me.Button4.TabIndex = 20
        Me.Button4.Text = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(10, 98)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(160, 25)
        Me.Button3.TabIndex = 21
        Me.Button3.Text = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'cmbtestregnumber
        '
        Me.cmbtestregnumber.FormattingEnabled = True
        Me.cmbtestregnumber.Location = New System.Drawing.Point(180, 98)
        Me.cmbtestregnumber.Name = "cmbtestregnumber"
        Me.cmbtestregnumber.Size = New System.Drawing.Size(160, 21)
        Me.cmbtestregnumber.TabIndex = 22
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(350, 98)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(160, 25)
        Me.Button1.TabIndex = 23
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'lblusermake
        '
        Me.lblusermake.Location = New System.Drawing.Point(520, 98)
        Me.lblusermake.Name = "lblusermake"
        Me.lblusermake.Size = New System.Drawing.Size(160, 20)
        Me.lblusermake.TabIndex = 24
        Me.lblusermake.Text = "Usermake"
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(690, 98)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox2.TabIndex = 25
        Me.CheckBox2.Text = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(520, 418)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(330, 90)
        Me.RichTextBox1.TabIndex = 26
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(860, 98)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(160, 25)
        Me.Button6.TabIndex = 27
        Me.Button6.Text = "Button6"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.Location = New System.Drawing.Point(10, 128)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox9.TabIndex = 28
        Me.CheckBox9.Text = "CheckBox9"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(180, 128)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox1.TabIndex = 29
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(350, 128)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox3.TabIndex = 30
        Me.CheckBox3.Text = "CheckBox3"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(520, 128)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox4.TabIndex = 31
        Me.CheckBox4.Text = "CheckBox4"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(10, 608)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox2.TabIndex = 32
        Me.GroupBox2.Text = "GroupBox2"
        '
        'CheckBox5
        '
        Me.CheckBox5.Location = New System.Drawing.Point(690, 128)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox5.TabIndex = 33
        Me.CheckBox5.Text = "CheckBox5"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'txtgender
        '
        Me.txtgender.FormattingEnabled = True
        Me.txtgender.Location = New System.Drawing.Point(860, 128)
        Me.txtgender.Name = "txtgender"
        Me.txtgender.Size = New System.Drawing.Size(160, 21)
        Me.txtgender.TabIndex = 34
        '
        'txtcollectiondate
        '
        Me.txtcollectiondate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtcollectiondate.Location = New System.Drawing.Point(10, 158)
        Me.txtcollectiondate.Name = "txtcollectiondate"
        Me.txtcollectiondate.Size = New System.Drawing.Size(160, 20)
        Me.txtcollectiondate.TabIndex = 35
        '
        'txtreportdate
        '
        Me.txtreportdate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtreportdate.Location = New System.Drawing.Point(180, 158)
        Me.txtreportdate.Name = "txtreportdate"
        Me.txtreportdate.Size = New System.Drawing.Size(160, 20)
        Me.txtreportdate.TabIndex = 36
        '
        'GroupBox5
        '
        Me.GroupBox5.Location = New System.Drawing.Point(350, 608)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox5.TabIndex = 37
        Me.GroupBox5.Text = "GroupBox5"
        '
        'chkupdate
        '
        Me.chkupdate.Location = New System.Drawing.Point(350, 158)
        Me.chkupdate.Name = "chkupdate"
        Me.chkupdate.Size = New System.Drawing.Size(160, 20)
        Me.chkupdate.TabIndex = 38
        Me.chkupdate.Text = "Update"
        Me.chkupdate.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(520, 158)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(160, 20)
        Me.RadioButton2.TabIndex = 39
        Me.RadioButton2.Text = "RadioButton2"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Location = New System.Drawing.Point(690, 608)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox6.TabIndex = 40
        Me.GroupBox6.Text = "GroupBox6"
        '
        'chkformulaon
        '
        Me.chkformulaon.Location = New System.Drawing.Point(690, 158)
        Me.chkformulaon.Name = "chkformulaon"
        Me.chkformulaon.Size = New System.Drawing.Size(160, 20)
        Me.chkformulaon.TabIndex = 41
        Me.chkformulaon.Text = "Formulaon"
        Me.chkformulaon.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(860, 158)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(160, 25)
        Me.Button7.TabIndex = 42
        Me.Button7.Text = "Button7"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'DataGridView1fillreport
        '
        Me.DataGridView1fillreport.AllowUserToAddRows = False
        Me.DataGridView1fillreport.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1fillreport.Location = New System.Drawing.Point(10, 708)
        Me.DataGridView1fillreport.Name = "DataGridView1fillreport"
        Me.DataGridView1fillreport.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1fillreport.TabIndex = 43
        '
        'CheckBox6
        '
        Me.CheckBox6.Location = New System.Drawing.Point(10, 188)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox6.TabIndex = 44
        Me.CheckBox6.Text = "CheckBox6"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(180, 188)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(160, 20)
        Me.RadioButton1.TabIndex = 45
        Me.RadioButton1.Text = "RadioButton1"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.Location = New System.Drawing.Point(350, 188)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(160, 20)
        Me.RadioButton3.TabIndex = 46
        Me.RadioButton3.Text = "RadioButton3"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(520, 188)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(160, 25)
        Me.Button2.TabIndex = 47
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(690, 188)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(160, 25)
        Me.Button8.TabIndex = 48
        Me.Button8.Text = "Button8"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'testreportquicknew
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1040, 700)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.CheckBox6)
        Me.Controls.Add(Me.DataGridView1fillreport)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.chkformulaon)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.chkupdate)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.txtreportdate)
        Me.Controls.Add(Me.txtcollectiondate)
        Me.Controls.Add(Me.txtgender)
        Me.Controls.Add(Me.CheckBox5)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.CheckBox9)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.lblusermake)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.cmbtestregnumber)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.txtpateintmob)
        Me.Controls.Add(Me.chkremarksprintauto)
        Me.Controls.Add(Me.txttimename)
        Me.Controls.Add(Me.chkadvanceprinton)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.txtgroupname)
        Me.Controls.Add(Me.txtyearday)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.txtunitname)
        Me.Controls.Add(Me.cmbformatname)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.txttestname)
        Me.Controls.Add(Me.txtregno)
        Me.Controls.Add(Me.DataGridView1selecttest)
        Me.Controls.Add(Me.txtentryno)
        Me.Controls.Add(Me.txtpatient)
        Me.Controls.Add(Me.txtage)
        Me.Controls.Add(Me.txtrefby)
        Me.Controls.Add(Me.txtaddress)
        Me.Name = "testreportquicknew"
        Me.Text = "testreportquicknew"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.DataGridView1selecttest, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1fillreport, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents chkupdate As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents chkformulaon As System.Windows.Forms.CheckBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1fillreport As System.Windows.Forms.DataGridView
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
End Class
