Partial Class newjobentry
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtaccountname = New System.Windows.Forms.TextBox()
        Me.txtaddress1 = New System.Windows.Forms.TextBox()
        Me.txtbalanceamt = New System.Windows.Forms.TextBox()
        Me.txtbatteryserial = New System.Windows.Forms.TextBox()
        Me.txtchargerserial = New System.Windows.Forms.TextBox()
        Me.txtentryno = New System.Windows.Forms.TextBox()
        Me.txthddssdserial = New System.Windows.Forms.TextBox()
        Me.txtmobileno = New System.Windows.Forms.TextBox()
        Me.txtmodel = New System.Windows.Forms.TextBox()
        Me.txtramserial = New System.Windows.Forms.TextBox()
        Me.txtrecamt = New System.Windows.Forms.TextBox()
        Me.txtserialimeino = New System.Windows.Forms.TextBox()
        Me.txtserviceamt = New System.Windows.Forms.TextBox()
        Me.cmbbatteryrec = New System.Windows.Forms.ComboBox()
        Me.cmbbrand = New System.Windows.Forms.ComboBox()
        Me.cmbchargerrec = New System.Windows.Forms.ComboBox()
        Me.cmbformatname = New System.Windows.Forms.ComboBox()
        Me.cmbhddsdd = New System.Windows.Forms.ComboBox()
        Me.cmbram = New System.Windows.Forms.ComboBox()
        Me.txtstate = New System.Windows.Forms.ComboBox()
        Me.DateTimePicker1rec = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2exp = New System.Windows.Forms.DateTimePicker()
        Me.ckhqrcode = New System.Windows.Forms.CheckBox()
        Me.ckhqrcodebilldetails = New System.Windows.Forms.CheckBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox3 = New System.Windows.Forms.RichTextBox()
        Me.SuspendLayout()
        '
        'txtaccountname
        '
        Me.txtaccountname.Location = New System.Drawing.Point(12, 12)
        Me.txtaccountname.Name = "txtaccountname"
        Me.txtaccountname.Size = New System.Drawing.Size(155, 24)
        Me.txtaccountname.TabIndex = 0
        '
        'txtaddress1
        '
        Me.txtaddress1.Location = New System.Drawing.Point(177, 12)
        Me.txtaddress1.Name = "txtaddress1"
        Me.txtaddress1.Size = New System.Drawing.Size(155, 24)
        Me.txtaddress1.TabIndex = 1
        '
        'txtbalanceamt
        '
        Me.txtbalanceamt.Location = New System.Drawing.Point(342, 12)
        Me.txtbalanceamt.Name = "txtbalanceamt"
        Me.txtbalanceamt.Size = New System.Drawing.Size(155, 24)
        Me.txtbalanceamt.TabIndex = 2
        '
        'txtbatteryserial
        '
        Me.txtbatteryserial.Location = New System.Drawing.Point(507, 12)
        Me.txtbatteryserial.Name = "txtbatteryserial"
        Me.txtbatteryserial.Size = New System.Drawing.Size(155, 24)
        Me.txtbatteryserial.TabIndex = 3
        '
        'txtchargerserial
        '
        Me.txtchargerserial.Location = New System.Drawing.Point(672, 12)
        Me.txtchargerserial.Name = "txtchargerserial"
        Me.txtchargerserial.Size = New System.Drawing.Size(155, 24)
        Me.txtchargerserial.TabIndex = 4
        '
        'txtentryno
        '
        Me.txtentryno.Location = New System.Drawing.Point(837, 12)
        Me.txtentryno.Name = "txtentryno"
        Me.txtentryno.Size = New System.Drawing.Size(155, 24)
        Me.txtentryno.TabIndex = 5
        '
        'txthddssdserial
        '
        Me.txthddssdserial.Location = New System.Drawing.Point(12, 42)
        Me.txthddssdserial.Name = "txthddssdserial"
        Me.txthddssdserial.Size = New System.Drawing.Size(155, 24)
        Me.txthddssdserial.TabIndex = 6
        '
        'txtmobileno
        '
        Me.txtmobileno.Location = New System.Drawing.Point(177, 42)
        Me.txtmobileno.Name = "txtmobileno"
        Me.txtmobileno.Size = New System.Drawing.Size(155, 24)
        Me.txtmobileno.TabIndex = 7
        '
        'txtmodel
        '
        Me.txtmodel.Location = New System.Drawing.Point(342, 42)
        Me.txtmodel.Name = "txtmodel"
        Me.txtmodel.Size = New System.Drawing.Size(155, 24)
        Me.txtmodel.TabIndex = 8
        '
        'txtramserial
        '
        Me.txtramserial.Location = New System.Drawing.Point(507, 42)
        Me.txtramserial.Name = "txtramserial"
        Me.txtramserial.Size = New System.Drawing.Size(155, 24)
        Me.txtramserial.TabIndex = 9
        '
        'txtrecamt
        '
        Me.txtrecamt.Location = New System.Drawing.Point(672, 42)
        Me.txtrecamt.Name = "txtrecamt"
        Me.txtrecamt.Size = New System.Drawing.Size(155, 24)
        Me.txtrecamt.TabIndex = 10
        '
        'txtserialimeino
        '
        Me.txtserialimeino.Location = New System.Drawing.Point(837, 42)
        Me.txtserialimeino.Name = "txtserialimeino"
        Me.txtserialimeino.Size = New System.Drawing.Size(155, 24)
        Me.txtserialimeino.TabIndex = 11
        '
        'txtserviceamt
        '
        Me.txtserviceamt.Location = New System.Drawing.Point(12, 72)
        Me.txtserviceamt.Name = "txtserviceamt"
        Me.txtserviceamt.Size = New System.Drawing.Size(155, 24)
        Me.txtserviceamt.TabIndex = 12
        '
        'cmbbatteryrec
        '
        Me.cmbbatteryrec.Location = New System.Drawing.Point(177, 72)
        Me.cmbbatteryrec.Name = "cmbbatteryrec"
        Me.cmbbatteryrec.Size = New System.Drawing.Size(155, 24)
        Me.cmbbatteryrec.TabIndex = 13
        '
        'cmbbrand
        '
        Me.cmbbrand.Location = New System.Drawing.Point(342, 72)
        Me.cmbbrand.Name = "cmbbrand"
        Me.cmbbrand.Size = New System.Drawing.Size(155, 24)
        Me.cmbbrand.TabIndex = 14
        '
        'cmbchargerrec
        '
        Me.cmbchargerrec.Location = New System.Drawing.Point(507, 72)
        Me.cmbchargerrec.Name = "cmbchargerrec"
        Me.cmbchargerrec.Size = New System.Drawing.Size(155, 24)
        Me.cmbchargerrec.TabIndex = 15
        '
        'cmbformatname
        '
        Me.cmbformatname.Location = New System.Drawing.Point(672, 72)
        Me.cmbformatname.Name = "cmbformatname"
        Me.cmbformatname.Size = New System.Drawing.Size(155, 24)
        Me.cmbformatname.TabIndex = 16
        '
        'cmbhddsdd
        '
        Me.cmbhddsdd.Location = New System.Drawing.Point(837, 72)
        Me.cmbhddsdd.Name = "cmbhddsdd"
        Me.cmbhddsdd.Size = New System.Drawing.Size(155, 24)
        Me.cmbhddsdd.TabIndex = 17
        '
        'cmbram
        '
        Me.cmbram.Location = New System.Drawing.Point(12, 102)
        Me.cmbram.Name = "cmbram"
        Me.cmbram.Size = New System.Drawing.Size(155, 24)
        Me.cmbram.TabIndex = 18
        '
        'txtstate
        '
        Me.txtstate.Location = New System.Drawing.Point(177, 102)
        Me.txtstate.Name = "txtstate"
        Me.txtstate.Size = New System.Drawing.Size(155, 24)
        Me.txtstate.TabIndex = 19
        '
        'DateTimePicker1rec
        '
        Me.DateTimePicker1rec.Location = New System.Drawing.Point(342, 102)
        Me.DateTimePicker1rec.Name = "DateTimePicker1rec"
        Me.DateTimePicker1rec.Size = New System.Drawing.Size(155, 24)
        Me.DateTimePicker1rec.TabIndex = 20
        '
        'DateTimePicker2exp
        '
        Me.DateTimePicker2exp.Location = New System.Drawing.Point(507, 102)
        Me.DateTimePicker2exp.Name = "DateTimePicker2exp"
        Me.DateTimePicker2exp.Size = New System.Drawing.Size(155, 24)
        Me.DateTimePicker2exp.TabIndex = 21
        '
        'ckhqrcode
        '
        Me.ckhqrcode.Location = New System.Drawing.Point(672, 102)
        Me.ckhqrcode.Name = "ckhqrcode"
        Me.ckhqrcode.Size = New System.Drawing.Size(155, 24)
        Me.ckhqrcode.TabIndex = 22
        Me.ckhqrcode.Text = "Qrcode"
        Me.ckhqrcode.UseVisualStyleBackColor = True
        '
        'ckhqrcodebilldetails
        '
        Me.ckhqrcodebilldetails.Location = New System.Drawing.Point(837, 102)
        Me.ckhqrcodebilldetails.Name = "ckhqrcodebilldetails"
        Me.ckhqrcodebilldetails.Size = New System.Drawing.Size(155, 24)
        Me.ckhqrcodebilldetails.TabIndex = 23
        Me.ckhqrcodebilldetails.Text = "Qrcodebilldetails"
        Me.ckhqrcodebilldetails.UseVisualStyleBackColor = True
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(12, 132)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(155, 60)
        Me.RichTextBox1.TabIndex = 24
        '
        'RichTextBox2
        '
        Me.RichTextBox2.Location = New System.Drawing.Point(177, 132)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(155, 60)
        Me.RichTextBox2.TabIndex = 25
        '
        'RichTextBox3
        '
        Me.RichTextBox3.Location = New System.Drawing.Point(342, 132)
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.Size = New System.Drawing.Size(155, 60)
        Me.RichTextBox3.TabIndex = 26
        '
        'newjobentry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1004, 204)
        Me.Controls.Add(Me.RichTextBox3)
        Me.Controls.Add(Me.RichTextBox2)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.ckhqrcodebilldetails)
        Me.Controls.Add(Me.ckhqrcode)
        Me.Controls.Add(Me.DateTimePicker2exp)
        Me.Controls.Add(Me.DateTimePicker1rec)
        Me.Controls.Add(Me.txtstate)
        Me.Controls.Add(Me.cmbram)
        Me.Controls.Add(Me.cmbhddsdd)
        Me.Controls.Add(Me.cmbformatname)
        Me.Controls.Add(Me.cmbchargerrec)
        Me.Controls.Add(Me.cmbbrand)
        Me.Controls.Add(Me.cmbbatteryrec)
        Me.Controls.Add(Me.txtserviceamt)
        Me.Controls.Add(Me.txtserialimeino)
        Me.Controls.Add(Me.txtrecamt)
        Me.Controls.Add(Me.txtramserial)
        Me.Controls.Add(Me.txtmodel)
        Me.Controls.Add(Me.txtmobileno)
        Me.Controls.Add(Me.txthddssdserial)
        Me.Controls.Add(Me.txtentryno)
        Me.Controls.Add(Me.txtchargerserial)
        Me.Controls.Add(Me.txtbatteryserial)
        Me.Controls.Add(Me.txtbalanceamt)
        Me.Controls.Add(Me.txtaddress1)
        Me.Controls.Add(Me.txtaccountname)
        Me.Name = "newjobentry"
        Me.Text = "newjobentry"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
