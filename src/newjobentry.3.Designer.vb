Partial Class newjobentry
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtaccountname = New System.Windows.Forms.TextBox()
        Me.lbl21txtaccountname = New System.Windows.Forms.Label()
        Me.txtaddress1 = New System.Windows.Forms.TextBox()
        Me.lbl21txtaddress1 = New System.Windows.Forms.Label()
        Me.txtbalanceamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtbalanceamt = New System.Windows.Forms.Label()
        Me.txtbatteryserial = New System.Windows.Forms.TextBox()
        Me.lbl21txtbatteryserial = New System.Windows.Forms.Label()
        Me.txtchargerserial = New System.Windows.Forms.TextBox()
        Me.lbl21txtchargerserial = New System.Windows.Forms.Label()
        Me.txtentryno = New System.Windows.Forms.TextBox()
        Me.lbl21txtentryno = New System.Windows.Forms.Label()
        Me.txthddssdserial = New System.Windows.Forms.TextBox()
        Me.lbl21txthddssdserial = New System.Windows.Forms.Label()
        Me.txtmobileno = New System.Windows.Forms.TextBox()
        Me.lbl21txtmobileno = New System.Windows.Forms.Label()
        Me.txtmodel = New System.Windows.Forms.TextBox()
        Me.lbl21txtmodel = New System.Windows.Forms.Label()
        Me.txtramserial = New System.Windows.Forms.TextBox()
        Me.lbl21txtramserial = New System.Windows.Forms.Label()
        Me.txtrecamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtrecamt = New System.Windows.Forms.Label()
        Me.txtserialimeino = New System.Windows.Forms.TextBox()
        Me.lbl21txtserialimeino = New System.Windows.Forms.Label()
        Me.txtserviceamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtserviceamt = New System.Windows.Forms.Label()
        Me.cmbbatteryrec = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbbatteryrec = New System.Windows.Forms.Label()
        Me.cmbbrand = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbbrand = New System.Windows.Forms.Label()
        Me.cmbchargerrec = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbchargerrec = New System.Windows.Forms.Label()
        Me.cmbformatname = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbformatname = New System.Windows.Forms.Label()
        Me.cmbhddsdd = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbhddsdd = New System.Windows.Forms.Label()
        Me.cmbram = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbram = New System.Windows.Forms.Label()
        Me.txtstate = New System.Windows.Forms.ComboBox()
        Me.lbl21txtstate = New System.Windows.Forms.Label()
        Me.DateTimePicker1rec = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker1rec = New System.Windows.Forms.Label()
        Me.DateTimePicker2exp = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker2exp = New System.Windows.Forms.Label()
        Me.ckhqrcode = New System.Windows.Forms.CheckBox()
        Me.ckhqrcodebilldetails = New System.Windows.Forms.CheckBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox3 = New System.Windows.Forms.RichTextBox()
        Me.SuspendLayout()
        '
        'lbl21txtaccountname
        '
        Me.lbl21txtaccountname.AutoSize = True
        Me.lbl21txtaccountname.Location = New System.Drawing.Point(12, 13)
        Me.lbl21txtaccountname.Name = "lbl21txtaccountname"
        Me.lbl21txtaccountname.Text = "Account Name"
        '
        'txtaccountname
        '
        Me.txtaccountname.Location = New System.Drawing.Point(12, 27)
        Me.txtaccountname.Name = "txtaccountname"
        Me.txtaccountname.Size = New System.Drawing.Size(155, 24)
        Me.txtaccountname.TabIndex = 0
        '
        'lbl21txtaddress1
        '
        Me.lbl21txtaddress1.AutoSize = True
        Me.lbl21txtaddress1.Location = New System.Drawing.Point(177, 13)
        Me.lbl21txtaddress1.Name = "lbl21txtaddress1"
        Me.lbl21txtaddress1.Text = "Address1"
        '
        'txtaddress1
        '
        Me.txtaddress1.Location = New System.Drawing.Point(177, 27)
        Me.txtaddress1.Name = "txtaddress1"
        Me.txtaddress1.Size = New System.Drawing.Size(155, 24)
        Me.txtaddress1.TabIndex = 1
        '
        'lbl21txtbalanceamt
        '
        Me.lbl21txtbalanceamt.AutoSize = True
        Me.lbl21txtbalanceamt.Location = New System.Drawing.Point(342, 13)
        Me.lbl21txtbalanceamt.Name = "lbl21txtbalanceamt"
        Me.lbl21txtbalanceamt.Text = "Balance Amount"
        '
        'txtbalanceamt
        '
        Me.txtbalanceamt.Location = New System.Drawing.Point(342, 27)
        Me.txtbalanceamt.Name = "txtbalanceamt"
        Me.txtbalanceamt.Size = New System.Drawing.Size(155, 24)
        Me.txtbalanceamt.TabIndex = 2
        '
        'lbl21txtbatteryserial
        '
        Me.lbl21txtbatteryserial.AutoSize = True
        Me.lbl21txtbatteryserial.Location = New System.Drawing.Point(507, 13)
        Me.lbl21txtbatteryserial.Name = "lbl21txtbatteryserial"
        Me.lbl21txtbatteryserial.Text = "Battery Serial"
        '
        'txtbatteryserial
        '
        Me.txtbatteryserial.Location = New System.Drawing.Point(507, 27)
        Me.txtbatteryserial.Name = "txtbatteryserial"
        Me.txtbatteryserial.Size = New System.Drawing.Size(155, 24)
        Me.txtbatteryserial.TabIndex = 3
        '
        'lbl21txtchargerserial
        '
        Me.lbl21txtchargerserial.AutoSize = True
        Me.lbl21txtchargerserial.Location = New System.Drawing.Point(672, 13)
        Me.lbl21txtchargerserial.Name = "lbl21txtchargerserial"
        Me.lbl21txtchargerserial.Text = "Chargerserial"
        '
        'txtchargerserial
        '
        Me.txtchargerserial.Location = New System.Drawing.Point(672, 27)
        Me.txtchargerserial.Name = "txtchargerserial"
        Me.txtchargerserial.Size = New System.Drawing.Size(155, 24)
        Me.txtchargerserial.TabIndex = 4
        '
        'lbl21txtentryno
        '
        Me.lbl21txtentryno.AutoSize = True
        Me.lbl21txtentryno.Location = New System.Drawing.Point(837, 13)
        Me.lbl21txtentryno.Name = "lbl21txtentryno"
        Me.lbl21txtentryno.Text = "Entry No"
        '
        'txtentryno
        '
        Me.txtentryno.Location = New System.Drawing.Point(837, 27)
        Me.txtentryno.Name = "txtentryno"
        Me.txtentryno.Size = New System.Drawing.Size(155, 24)
        Me.txtentryno.TabIndex = 5
        '
        'lbl21txthddssdserial
        '
        Me.lbl21txthddssdserial.AutoSize = True
        Me.lbl21txthddssdserial.Location = New System.Drawing.Point(12, 58)
        Me.lbl21txthddssdserial.Name = "lbl21txthddssdserial"
        Me.lbl21txthddssdserial.Text = "Hdd Ssd Serial"
        '
        'txthddssdserial
        '
        Me.txthddssdserial.Location = New System.Drawing.Point(12, 72)
        Me.txthddssdserial.Name = "txthddssdserial"
        Me.txthddssdserial.Size = New System.Drawing.Size(155, 24)
        Me.txthddssdserial.TabIndex = 6
        '
        'lbl21txtmobileno
        '
        Me.lbl21txtmobileno.AutoSize = True
        Me.lbl21txtmobileno.Location = New System.Drawing.Point(177, 58)
        Me.lbl21txtmobileno.Name = "lbl21txtmobileno"
        Me.lbl21txtmobileno.Text = "Mobile No"
        '
        'txtmobileno
        '
        Me.txtmobileno.Location = New System.Drawing.Point(177, 72)
        Me.txtmobileno.Name = "txtmobileno"
        Me.txtmobileno.Size = New System.Drawing.Size(155, 24)
        Me.txtmobileno.TabIndex = 7
        '
        'lbl21txtmodel
        '
        Me.lbl21txtmodel.AutoSize = True
        Me.lbl21txtmodel.Location = New System.Drawing.Point(342, 58)
        Me.lbl21txtmodel.Name = "lbl21txtmodel"
        Me.lbl21txtmodel.Text = "Model"
        '
        'txtmodel
        '
        Me.txtmodel.Location = New System.Drawing.Point(342, 72)
        Me.txtmodel.Name = "txtmodel"
        Me.txtmodel.Size = New System.Drawing.Size(155, 24)
        Me.txtmodel.TabIndex = 8
        '
        'lbl21txtramserial
        '
        Me.lbl21txtramserial.AutoSize = True
        Me.lbl21txtramserial.Location = New System.Drawing.Point(507, 58)
        Me.lbl21txtramserial.Name = "lbl21txtramserial"
        Me.lbl21txtramserial.Text = "Ram Serial"
        '
        'txtramserial
        '
        Me.txtramserial.Location = New System.Drawing.Point(507, 72)
        Me.txtramserial.Name = "txtramserial"
        Me.txtramserial.Size = New System.Drawing.Size(155, 24)
        Me.txtramserial.TabIndex = 9
        '
        'lbl21txtrecamt
        '
        Me.lbl21txtrecamt.AutoSize = True
        Me.lbl21txtrecamt.Location = New System.Drawing.Point(672, 58)
        Me.lbl21txtrecamt.Name = "lbl21txtrecamt"
        Me.lbl21txtrecamt.Text = "Received Amount"
        '
        'txtrecamt
        '
        Me.txtrecamt.Location = New System.Drawing.Point(672, 72)
        Me.txtrecamt.Name = "txtrecamt"
        Me.txtrecamt.Size = New System.Drawing.Size(155, 24)
        Me.txtrecamt.TabIndex = 10
        '
        'lbl21txtserialimeino
        '
        Me.lbl21txtserialimeino.AutoSize = True
        Me.lbl21txtserialimeino.Location = New System.Drawing.Point(837, 58)
        Me.lbl21txtserialimeino.Name = "lbl21txtserialimeino"
        Me.lbl21txtserialimeino.Text = "Serial Imei No"
        '
        'txtserialimeino
        '
        Me.txtserialimeino.Location = New System.Drawing.Point(837, 72)
        Me.txtserialimeino.Name = "txtserialimeino"
        Me.txtserialimeino.Size = New System.Drawing.Size(155, 24)
        Me.txtserialimeino.TabIndex = 11
        '
        'lbl21txtserviceamt
        '
        Me.lbl21txtserviceamt.AutoSize = True
        Me.lbl21txtserviceamt.Location = New System.Drawing.Point(12, 103)
        Me.lbl21txtserviceamt.Name = "lbl21txtserviceamt"
        Me.lbl21txtserviceamt.Text = "Service Amount"
        '
        'txtserviceamt
        '
        Me.txtserviceamt.Location = New System.Drawing.Point(12, 117)
        Me.txtserviceamt.Name = "txtserviceamt"
        Me.txtserviceamt.Size = New System.Drawing.Size(155, 24)
        Me.txtserviceamt.TabIndex = 12
        '
        'lbl21cmbbatteryrec
        '
        Me.lbl21cmbbatteryrec.AutoSize = True
        Me.lbl21cmbbatteryrec.Location = New System.Drawing.Point(177, 103)
        Me.lbl21cmbbatteryrec.Name = "lbl21cmbbatteryrec"
        Me.lbl21cmbbatteryrec.Text = "Battery Received"
        '
        'cmbbatteryrec
        '
        Me.cmbbatteryrec.Location = New System.Drawing.Point(177, 117)
        Me.cmbbatteryrec.Name = "cmbbatteryrec"
        Me.cmbbatteryrec.Size = New System.Drawing.Size(155, 24)
        Me.cmbbatteryrec.TabIndex = 13
        '
        'lbl21cmbbrand
        '
        Me.lbl21cmbbrand.AutoSize = True
        Me.lbl21cmbbrand.Location = New System.Drawing.Point(342, 103)
        Me.lbl21cmbbrand.Name = "lbl21cmbbrand"
        Me.lbl21cmbbrand.Text = "Brand"
        '
        'cmbbrand
        '
        Me.cmbbrand.Location = New System.Drawing.Point(342, 117)
        Me.cmbbrand.Name = "cmbbrand"
        Me.cmbbrand.Size = New System.Drawing.Size(155, 24)
        Me.cmbbrand.TabIndex = 14
        '
        'lbl21cmbchargerrec
        '
        Me.lbl21cmbchargerrec.AutoSize = True
        Me.lbl21cmbchargerrec.Location = New System.Drawing.Point(507, 103)
        Me.lbl21cmbchargerrec.Name = "lbl21cmbchargerrec"
        Me.lbl21cmbchargerrec.Text = "Chargerrec"
        '
        'cmbchargerrec
        '
        Me.cmbchargerrec.Location = New System.Drawing.Point(507, 117)
        Me.cmbchargerrec.Name = "cmbchargerrec"
        Me.cmbchargerrec.Size = New System.Drawing.Size(155, 24)
        Me.cmbchargerrec.TabIndex = 15
        '
        'lbl21cmbformatname
        '
        Me.lbl21cmbformatname.AutoSize = True
        Me.lbl21cmbformatname.Location = New System.Drawing.Point(672, 103)
        Me.lbl21cmbformatname.Name = "lbl21cmbformatname"
        Me.lbl21cmbformatname.Text = "Format Name"
        '
        'cmbformatname
        '
        Me.cmbformatname.Location = New System.Drawing.Point(672, 117)
        Me.cmbformatname.Name = "cmbformatname"
        Me.cmbformatname.Size = New System.Drawing.Size(155, 24)
        Me.cmbformatname.TabIndex = 16
        '
        'lbl21cmbhddsdd
        '
        Me.lbl21cmbhddsdd.AutoSize = True
        Me.lbl21cmbhddsdd.Location = New System.Drawing.Point(837, 103)
        Me.lbl21cmbhddsdd.Name = "lbl21cmbhddsdd"
        Me.lbl21cmbhddsdd.Text = "Hddsdd"
        '
        'cmbhddsdd
        '
        Me.cmbhddsdd.Location = New System.Drawing.Point(837, 117)
        Me.cmbhddsdd.Name = "cmbhddsdd"
        Me.cmbhddsdd.Size = New System.Drawing.Size(155, 24)
        Me.cmbhddsdd.TabIndex = 17
        '
        'lbl21cmbram
        '
        Me.lbl21cmbram.AutoSize = True
        Me.lbl21cmbram.Location = New System.Drawing.Point(12, 148)
        Me.lbl21cmbram.Name = "lbl21cmbram"
        Me.lbl21cmbram.Text = "Ram"
        '
        'cmbram
        '
        Me.cmbram.Location = New System.Drawing.Point(12, 162)
        Me.cmbram.Name = "cmbram"
        Me.cmbram.Size = New System.Drawing.Size(155, 24)
        Me.cmbram.TabIndex = 18
        '
        'lbl21txtstate
        '
        Me.lbl21txtstate.AutoSize = True
        Me.lbl21txtstate.Location = New System.Drawing.Point(177, 148)
        Me.lbl21txtstate.Name = "lbl21txtstate"
        Me.lbl21txtstate.Text = "State"
        '
        'txtstate
        '
        Me.txtstate.Location = New System.Drawing.Point(177, 162)
        Me.txtstate.Name = "txtstate"
        Me.txtstate.Size = New System.Drawing.Size(155, 24)
        Me.txtstate.TabIndex = 19
        '
        'lbl21DateTimePicker1rec
        '
        Me.lbl21DateTimePicker1rec.AutoSize = True
        Me.lbl21DateTimePicker1rec.Location = New System.Drawing.Point(342, 148)
        Me.lbl21DateTimePicker1rec.Name = "lbl21DateTimePicker1rec"
        Me.lbl21DateTimePicker1rec.Text = "Received"
        '
        'DateTimePicker1rec
        '
        Me.DateTimePicker1rec.Location = New System.Drawing.Point(342, 162)
        Me.DateTimePicker1rec.Name = "DateTimePicker1rec"
        Me.DateTimePicker1rec.Size = New System.Drawing.Size(155, 24)
        Me.DateTimePicker1rec.TabIndex = 20
        '
        'lbl21DateTimePicker2exp
        '
        Me.lbl21DateTimePicker2exp.AutoSize = True
        Me.lbl21DateTimePicker2exp.Location = New System.Drawing.Point(507, 148)
        Me.lbl21DateTimePicker2exp.Name = "lbl21DateTimePicker2exp"
        Me.lbl21DateTimePicker2exp.Text = "Exp."
        '
        'DateTimePicker2exp
        '
        Me.DateTimePicker2exp.Location = New System.Drawing.Point(507, 162)
        Me.DateTimePicker2exp.Name = "DateTimePicker2exp"
        Me.DateTimePicker2exp.Size = New System.Drawing.Size(155, 24)
        Me.DateTimePicker2exp.TabIndex = 21
        '
        'ckhqrcode
        '
        Me.ckhqrcode.Location = New System.Drawing.Point(672, 162)
        Me.ckhqrcode.Name = "ckhqrcode"
        Me.ckhqrcode.Size = New System.Drawing.Size(155, 24)
        Me.ckhqrcode.TabIndex = 22
        Me.ckhqrcode.Text = "Qrcode"
        Me.ckhqrcode.UseVisualStyleBackColor = True
        '
        'ckhqrcodebilldetails
        '
        Me.ckhqrcodebilldetails.Location = New System.Drawing.Point(837, 162)
        Me.ckhqrcodebilldetails.Name = "ckhqrcodebilldetails"
        Me.ckhqrcodebilldetails.Size = New System.Drawing.Size(155, 24)
        Me.ckhqrcodebilldetails.TabIndex = 23
        Me.ckhqrcodebilldetails.Text = "Qrcodebilldetails"
        Me.ckhqrcodebilldetails.UseVisualStyleBackColor = True
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(12, 192)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(155, 60)
        Me.RichTextBox1.TabIndex = 24
        '
        'RichTextBox2
        '
        Me.RichTextBox2.Location = New System.Drawing.Point(177, 192)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(155, 60)
        Me.RichTextBox2.TabIndex = 25
        '
        'RichTextBox3
        '
        Me.RichTextBox3.Location = New System.Drawing.Point(342, 192)
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.Size = New System.Drawing.Size(155, 60)
        Me.RichTextBox3.TabIndex = 26
        '
        'newjobentry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1004, 264)
        Me.Controls.Add(Me.RichTextBox3)
        Me.Controls.Add(Me.RichTextBox2)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.ckhqrcodebilldetails)
        Me.Controls.Add(Me.ckhqrcode)
        Me.Controls.Add(Me.DateTimePicker2exp)
        Me.Controls.Add(Me.lbl21DateTimePicker2exp)
        Me.Controls.Add(Me.DateTimePicker1rec)
        Me.Controls.Add(Me.lbl21DateTimePicker1rec)
        Me.Controls.Add(Me.txtstate)
        Me.Controls.Add(Me.lbl21txtstate)
        Me.Controls.Add(Me.cmbram)
        Me.Controls.Add(Me.lbl21cmbram)
        Me.Controls.Add(Me.cmbhddsdd)
        Me.Controls.Add(Me.lbl21cmbhddsdd)
        Me.Controls.Add(Me.cmbformatname)
        Me.Controls.Add(Me.lbl21cmbformatname)
        Me.Controls.Add(Me.cmbchargerrec)
        Me.Controls.Add(Me.lbl21cmbchargerrec)
        Me.Controls.Add(Me.cmbbrand)
        Me.Controls.Add(Me.lbl21cmbbrand)
        Me.Controls.Add(Me.cmbbatteryrec)
        Me.Controls.Add(Me.lbl21cmbbatteryrec)
        Me.Controls.Add(Me.txtserviceamt)
        Me.Controls.Add(Me.lbl21txtserviceamt)
        Me.Controls.Add(Me.txtserialimeino)
        Me.Controls.Add(Me.lbl21txtserialimeino)
        Me.Controls.Add(Me.txtrecamt)
        Me.Controls.Add(Me.lbl21txtrecamt)
        Me.Controls.Add(Me.txtramserial)
        Me.Controls.Add(Me.lbl21txtramserial)
        Me.Controls.Add(Me.txtmodel)
        Me.Controls.Add(Me.lbl21txtmodel)
        Me.Controls.Add(Me.txtmobileno)
        Me.Controls.Add(Me.lbl21txtmobileno)
        Me.Controls.Add(Me.txthddssdserial)
        Me.Controls.Add(Me.lbl21txthddssdserial)
        Me.Controls.Add(Me.txtentryno)
        Me.Controls.Add(Me.lbl21txtentryno)
        Me.Controls.Add(Me.txtchargerserial)
        Me.Controls.Add(Me.lbl21txtchargerserial)
        Me.Controls.Add(Me.txtbatteryserial)
        Me.Controls.Add(Me.lbl21txtbatteryserial)
        Me.Controls.Add(Me.txtbalanceamt)
        Me.Controls.Add(Me.lbl21txtbalanceamt)
        Me.Controls.Add(Me.txtaddress1)
        Me.Controls.Add(Me.lbl21txtaddress1)
        Me.Controls.Add(Me.txtaccountname)
        Me.Controls.Add(Me.lbl21txtaccountname)
        Me.Name = "newjobentry"
        Me.Text = "newjobentry"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl21txtaccountname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtaddress1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtbalanceamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtbatteryserial As System.Windows.Forms.Label
    Friend WithEvents lbl21txtchargerserial As System.Windows.Forms.Label
    Friend WithEvents lbl21txtentryno As System.Windows.Forms.Label
    Friend WithEvents lbl21txthddssdserial As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmobileno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmodel As System.Windows.Forms.Label
    Friend WithEvents lbl21txtramserial As System.Windows.Forms.Label
    Friend WithEvents lbl21txtrecamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtserialimeino As System.Windows.Forms.Label
    Friend WithEvents lbl21txtserviceamt As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbbatteryrec As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbbrand As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbchargerrec As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbformatname As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbhddsdd As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbram As System.Windows.Forms.Label
    Friend WithEvents lbl21txtstate As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker1rec As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker2exp As System.Windows.Forms.Label
End Class
