Partial Class newjobentry
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtentryno = New System.Windows.Forms.TextBox()
        Me.lbl21txtentryno = New System.Windows.Forms.Label()
        Me.DateTimePicker1rec = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker1rec = New System.Windows.Forms.Label()
        Me.DateTimePicker2exp = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker2exp = New System.Windows.Forms.Label()
        Me.txtaccountname = New System.Windows.Forms.TextBox()
        Me.lbl21txtaccountname = New System.Windows.Forms.Label()
        Me.txtmobileno = New System.Windows.Forms.TextBox()
        Me.lbl21txtmobileno = New System.Windows.Forms.Label()
        Me.txtaddress1 = New System.Windows.Forms.TextBox()
        Me.lbl21txtaddress1 = New System.Windows.Forms.Label()
        Me.txtcity = New System.Windows.Forms.ComboBox()
        Me.lbl21txtcity = New System.Windows.Forms.Label()
        Me.txtstate = New System.Windows.Forms.ComboBox()
        Me.lbl21txtstate = New System.Windows.Forms.Label()
        Me.cmbbrand = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbbrand = New System.Windows.Forms.Label()
        Me.txtmodel = New System.Windows.Forms.TextBox()
        Me.lbl21txtmodel = New System.Windows.Forms.Label()
        Me.txtmodelyear = New System.Windows.Forms.TextBox()
        Me.lbl21txtmodelyear = New System.Windows.Forms.Label()
        Me.txtcolor = New System.Windows.Forms.TextBox()
        Me.lbl21txtcolor = New System.Windows.Forms.Label()
        Me.txtserialimeino = New System.Windows.Forms.TextBox()
        Me.lbl21txtserialimeino = New System.Windows.Forms.Label()
        Me.cmbwarranty = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbwarranty = New System.Windows.Forms.Label()
        Me.cmbtechniciananme = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbtechniciananme = New System.Windows.Forms.Label()
        Me.cmbbatteryrec = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbbatteryrec = New System.Windows.Forms.Label()
        Me.txtbatteryserial = New System.Windows.Forms.TextBox()
        Me.lbl21txtbatteryserial = New System.Windows.Forms.Label()
        Me.cmbchargerrec = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbchargerrec = New System.Windows.Forms.Label()
        Me.txtchargerserial = New System.Windows.Forms.TextBox()
        Me.lbl21txtchargerserial = New System.Windows.Forms.Label()
        Me.cmbvendername = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbvendername = New System.Windows.Forms.Label()
        Me.cmbram = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbram = New System.Windows.Forms.Label()
        Me.txtramserial = New System.Windows.Forms.TextBox()
        Me.lbl21txtramserial = New System.Windows.Forms.Label()
        Me.cmbhddsdd = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbhddsdd = New System.Windows.Forms.Label()
        Me.txthddssdserial = New System.Windows.Forms.TextBox()
        Me.lbl21txthddssdserial = New System.Windows.Forms.Label()
        Me.cmbserviceprovider = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbserviceprovider = New System.Windows.Forms.Label()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.lbl21RichTextBox1 = New System.Windows.Forms.Label()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.lbl21RichTextBox2 = New System.Windows.Forms.Label()
        Me.RichTextBox3 = New System.Windows.Forms.RichTextBox()
        Me.lbl21RichTextBox3 = New System.Windows.Forms.Label()
        Me.txtserviceamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtserviceamt = New System.Windows.Forms.Label()
        Me.txtrecamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtrecamt = New System.Windows.Forms.Label()
        Me.txtbalanceamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtbalanceamt = New System.Windows.Forms.Label()
        Me.cmbformatname = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbformatname = New System.Windows.Forms.Label()
        Me.ckhqrcode = New System.Windows.Forms.CheckBox()
        Me.ckhqrcodebilldetails = New System.Windows.Forms.CheckBox()
        Me.btnsave = New System.Windows.Forms.Button()
        Me.btnupdate = New System.Windows.Forms.Button()
        Me.btnback = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lbl21txtentryno
        '
        Me.lbl21txtentryno.AutoSize = True
        Me.lbl21txtentryno.Location = New System.Drawing.Point(12, 13)
        Me.lbl21txtentryno.Name = "lbl21txtentryno"
        Me.lbl21txtentryno.Text = "Entry No"
        '
        'txtentryno
        '
        Me.txtentryno.Location = New System.Drawing.Point(12, 27)
        Me.txtentryno.Name = "txtentryno"
        Me.txtentryno.Size = New System.Drawing.Size(175, 24)
        Me.txtentryno.TabIndex = 0
        '
        'lbl21DateTimePicker1rec
        '
        Me.lbl21DateTimePicker1rec.AutoSize = True
        Me.lbl21DateTimePicker1rec.Location = New System.Drawing.Point(197, 13)
        Me.lbl21DateTimePicker1rec.Name = "lbl21DateTimePicker1rec"
        Me.lbl21DateTimePicker1rec.Text = "Received Date"
        '
        'DateTimePicker1rec
        '
        Me.DateTimePicker1rec.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePicker1rec.Location = New System.Drawing.Point(197, 27)
        Me.DateTimePicker1rec.Name = "DateTimePicker1rec"
        Me.DateTimePicker1rec.Size = New System.Drawing.Size(175, 24)
        Me.DateTimePicker1rec.TabIndex = 1
        '
        'lbl21DateTimePicker2exp
        '
        Me.lbl21DateTimePicker2exp.AutoSize = True
        Me.lbl21DateTimePicker2exp.Location = New System.Drawing.Point(382, 13)
        Me.lbl21DateTimePicker2exp.Name = "lbl21DateTimePicker2exp"
        Me.lbl21DateTimePicker2exp.Text = "Delivery Date"
        '
        'DateTimePicker2exp
        '
        Me.DateTimePicker2exp.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePicker2exp.Location = New System.Drawing.Point(382, 27)
        Me.DateTimePicker2exp.Name = "DateTimePicker2exp"
        Me.DateTimePicker2exp.Size = New System.Drawing.Size(175, 24)
        Me.DateTimePicker2exp.TabIndex = 2
        '
        'lbl21txtaccountname
        '
        Me.lbl21txtaccountname.AutoSize = True
        Me.lbl21txtaccountname.Location = New System.Drawing.Point(567, 13)
        Me.lbl21txtaccountname.Name = "lbl21txtaccountname"
        Me.lbl21txtaccountname.Text = "Customer Name"
        '
        'txtaccountname
        '
        Me.txtaccountname.Location = New System.Drawing.Point(567, 27)
        Me.txtaccountname.Name = "txtaccountname"
        Me.txtaccountname.Size = New System.Drawing.Size(175, 24)
        Me.txtaccountname.TabIndex = 3
        '
        'lbl21txtmobileno
        '
        Me.lbl21txtmobileno.AutoSize = True
        Me.lbl21txtmobileno.Location = New System.Drawing.Point(752, 13)
        Me.lbl21txtmobileno.Name = "lbl21txtmobileno"
        Me.lbl21txtmobileno.Text = "Mobile No"
        '
        'txtmobileno
        '
        Me.txtmobileno.Location = New System.Drawing.Point(752, 27)
        Me.txtmobileno.Name = "txtmobileno"
        Me.txtmobileno.Size = New System.Drawing.Size(175, 24)
        Me.txtmobileno.TabIndex = 4
        '
        'lbl21txtaddress1
        '
        Me.lbl21txtaddress1.AutoSize = True
        Me.lbl21txtaddress1.Location = New System.Drawing.Point(12, 58)
        Me.lbl21txtaddress1.Name = "lbl21txtaddress1"
        Me.lbl21txtaddress1.Text = "Address"
        '
        'txtaddress1
        '
        Me.txtaddress1.Location = New System.Drawing.Point(12, 72)
        Me.txtaddress1.Name = "txtaddress1"
        Me.txtaddress1.Size = New System.Drawing.Size(175, 24)
        Me.txtaddress1.TabIndex = 5
        '
        'lbl21txtcity
        '
        Me.lbl21txtcity.AutoSize = True
        Me.lbl21txtcity.Location = New System.Drawing.Point(197, 58)
        Me.lbl21txtcity.Name = "lbl21txtcity"
        Me.lbl21txtcity.Text = "City"
        '
        'txtcity
        '
        Me.txtcity.Location = New System.Drawing.Point(197, 72)
        Me.txtcity.Name = "txtcity"
        Me.txtcity.Size = New System.Drawing.Size(175, 24)
        Me.txtcity.TabIndex = 6
        '
        'lbl21txtstate
        '
        Me.lbl21txtstate.AutoSize = True
        Me.lbl21txtstate.Location = New System.Drawing.Point(382, 58)
        Me.lbl21txtstate.Name = "lbl21txtstate"
        Me.lbl21txtstate.Text = "State"
        '
        'txtstate
        '
        Me.txtstate.Items.AddRange(New Object() {"Andaman and Nicobar Islands", "Andhra Pradesh", "Arunachal Pradesh", "Assam", "Bihar", "Chandigarh", "Chhattisgarh", "Dadra and Nagar Haveli", "Daman and Diu", "Delhi", "Goa", "Gujarat", "Haryana", "Himachal Pradesh", "Jammu and Kashmir", "Jharkhand", "Karnataka", "Kerala", "Lakshadweep", "Madhya Pradesh", "Maharashtra", "Manipur", "Meghalaya", "Mizoram", "Nagaland", "Odisha", "Puducherry", "Punjab", "Rajasthan", "Sikkim", "Tamil Nadu", "Tripura", "Uttar Pradesh", "Uttarakhand", "West Bengal"})
        Me.txtstate.Location = New System.Drawing.Point(382, 72)
        Me.txtstate.Name = "txtstate"
        Me.txtstate.Size = New System.Drawing.Size(175, 24)
        Me.txtstate.TabIndex = 7
        '
        'lbl21cmbbrand
        '
        Me.lbl21cmbbrand.AutoSize = True
        Me.lbl21cmbbrand.Location = New System.Drawing.Point(567, 58)
        Me.lbl21cmbbrand.Name = "lbl21cmbbrand"
        Me.lbl21cmbbrand.Text = "Brand"
        '
        'cmbbrand
        '
        Me.cmbbrand.Location = New System.Drawing.Point(567, 72)
        Me.cmbbrand.Name = "cmbbrand"
        Me.cmbbrand.Size = New System.Drawing.Size(175, 24)
        Me.cmbbrand.TabIndex = 8
        '
        'lbl21txtmodel
        '
        Me.lbl21txtmodel.AutoSize = True
        Me.lbl21txtmodel.Location = New System.Drawing.Point(752, 58)
        Me.lbl21txtmodel.Name = "lbl21txtmodel"
        Me.lbl21txtmodel.Text = "Model"
        '
        'txtmodel
        '
        Me.txtmodel.Location = New System.Drawing.Point(752, 72)
        Me.txtmodel.Name = "txtmodel"
        Me.txtmodel.Size = New System.Drawing.Size(175, 24)
        Me.txtmodel.TabIndex = 9
        '
        'lbl21txtmodelyear
        '
        Me.lbl21txtmodelyear.AutoSize = True
        Me.lbl21txtmodelyear.Location = New System.Drawing.Point(12, 103)
        Me.lbl21txtmodelyear.Name = "lbl21txtmodelyear"
        Me.lbl21txtmodelyear.Text = "Model Year"
        '
        'txtmodelyear
        '
        Me.txtmodelyear.Location = New System.Drawing.Point(12, 117)
        Me.txtmodelyear.Name = "txtmodelyear"
        Me.txtmodelyear.Size = New System.Drawing.Size(175, 24)
        Me.txtmodelyear.TabIndex = 10
        '
        'lbl21txtcolor
        '
        Me.lbl21txtcolor.AutoSize = True
        Me.lbl21txtcolor.Location = New System.Drawing.Point(197, 103)
        Me.lbl21txtcolor.Name = "lbl21txtcolor"
        Me.lbl21txtcolor.Text = "Colour"
        '
        'txtcolor
        '
        Me.txtcolor.Location = New System.Drawing.Point(197, 117)
        Me.txtcolor.Name = "txtcolor"
        Me.txtcolor.Size = New System.Drawing.Size(175, 24)
        Me.txtcolor.TabIndex = 11
        '
        'lbl21txtserialimeino
        '
        Me.lbl21txtserialimeino.AutoSize = True
        Me.lbl21txtserialimeino.Location = New System.Drawing.Point(382, 103)
        Me.lbl21txtserialimeino.Name = "lbl21txtserialimeino"
        Me.lbl21txtserialimeino.Text = "Serial / IMEI No"
        '
        'txtserialimeino
        '
        Me.txtserialimeino.Location = New System.Drawing.Point(382, 117)
        Me.txtserialimeino.Name = "txtserialimeino"
        Me.txtserialimeino.Size = New System.Drawing.Size(175, 24)
        Me.txtserialimeino.TabIndex = 12
        '
        'lbl21cmbwarranty
        '
        Me.lbl21cmbwarranty.AutoSize = True
        Me.lbl21cmbwarranty.Location = New System.Drawing.Point(567, 103)
        Me.lbl21cmbwarranty.Name = "lbl21cmbwarranty"
        Me.lbl21cmbwarranty.Text = "Warranty"
        '
        'cmbwarranty
        '
        Me.cmbwarranty.Items.AddRange(New Object() {"Y", "N"})
        Me.cmbwarranty.Location = New System.Drawing.Point(567, 117)
        Me.cmbwarranty.Name = "cmbwarranty"
        Me.cmbwarranty.Size = New System.Drawing.Size(175, 24)
        Me.cmbwarranty.TabIndex = 13
        '
        'lbl21cmbtechniciananme
        '
        Me.lbl21cmbtechniciananme.AutoSize = True
        Me.lbl21cmbtechniciananme.Location = New System.Drawing.Point(752, 103)
        Me.lbl21cmbtechniciananme.Name = "lbl21cmbtechniciananme"
        Me.lbl21cmbtechniciananme.Text = "Technician"
        '
        'cmbtechniciananme
        '
        Me.cmbtechniciananme.Location = New System.Drawing.Point(752, 117)
        Me.cmbtechniciananme.Name = "cmbtechniciananme"
        Me.cmbtechniciananme.Size = New System.Drawing.Size(175, 24)
        Me.cmbtechniciananme.TabIndex = 14
        '
        'lbl21cmbbatteryrec
        '
        Me.lbl21cmbbatteryrec.AutoSize = True
        Me.lbl21cmbbatteryrec.Location = New System.Drawing.Point(12, 148)
        Me.lbl21cmbbatteryrec.Name = "lbl21cmbbatteryrec"
        Me.lbl21cmbbatteryrec.Text = "Battery Received"
        '
        'cmbbatteryrec
        '
        Me.cmbbatteryrec.Items.AddRange(New Object() {"Y", "N"})
        Me.cmbbatteryrec.Location = New System.Drawing.Point(12, 162)
        Me.cmbbatteryrec.Name = "cmbbatteryrec"
        Me.cmbbatteryrec.Size = New System.Drawing.Size(175, 24)
        Me.cmbbatteryrec.TabIndex = 15
        '
        'lbl21txtbatteryserial
        '
        Me.lbl21txtbatteryserial.AutoSize = True
        Me.lbl21txtbatteryserial.Location = New System.Drawing.Point(197, 148)
        Me.lbl21txtbatteryserial.Name = "lbl21txtbatteryserial"
        Me.lbl21txtbatteryserial.Text = "Battery Serial No"
        '
        'txtbatteryserial
        '
        Me.txtbatteryserial.Location = New System.Drawing.Point(197, 162)
        Me.txtbatteryserial.Name = "txtbatteryserial"
        Me.txtbatteryserial.Size = New System.Drawing.Size(175, 24)
        Me.txtbatteryserial.TabIndex = 16
        '
        'lbl21cmbchargerrec
        '
        Me.lbl21cmbchargerrec.AutoSize = True
        Me.lbl21cmbchargerrec.Location = New System.Drawing.Point(382, 148)
        Me.lbl21cmbchargerrec.Name = "lbl21cmbchargerrec"
        Me.lbl21cmbchargerrec.Text = "Charger Received"
        '
        'cmbchargerrec
        '
        Me.cmbchargerrec.Items.AddRange(New Object() {"Y", "N"})
        Me.cmbchargerrec.Location = New System.Drawing.Point(382, 162)
        Me.cmbchargerrec.Name = "cmbchargerrec"
        Me.cmbchargerrec.Size = New System.Drawing.Size(175, 24)
        Me.cmbchargerrec.TabIndex = 17
        '
        'lbl21txtchargerserial
        '
        Me.lbl21txtchargerserial.AutoSize = True
        Me.lbl21txtchargerserial.Location = New System.Drawing.Point(567, 148)
        Me.lbl21txtchargerserial.Name = "lbl21txtchargerserial"
        Me.lbl21txtchargerserial.Text = "Charger Serial No"
        '
        'txtchargerserial
        '
        Me.txtchargerserial.Location = New System.Drawing.Point(567, 162)
        Me.txtchargerserial.Name = "txtchargerserial"
        Me.txtchargerserial.Size = New System.Drawing.Size(175, 24)
        Me.txtchargerserial.TabIndex = 18
        '
        'lbl21cmbvendername
        '
        Me.lbl21cmbvendername.AutoSize = True
        Me.lbl21cmbvendername.Location = New System.Drawing.Point(752, 148)
        Me.lbl21cmbvendername.Name = "lbl21cmbvendername"
        Me.lbl21cmbvendername.Text = "Vendor"
        '
        'cmbvendername
        '
        Me.cmbvendername.Location = New System.Drawing.Point(752, 162)
        Me.cmbvendername.Name = "cmbvendername"
        Me.cmbvendername.Size = New System.Drawing.Size(175, 24)
        Me.cmbvendername.TabIndex = 19
        '
        'lbl21cmbram
        '
        Me.lbl21cmbram.AutoSize = True
        Me.lbl21cmbram.Location = New System.Drawing.Point(12, 193)
        Me.lbl21cmbram.Name = "lbl21cmbram"
        Me.lbl21cmbram.Text = "RAM"
        '
        'cmbram
        '
        Me.cmbram.Location = New System.Drawing.Point(12, 207)
        Me.cmbram.Name = "cmbram"
        Me.cmbram.Size = New System.Drawing.Size(175, 24)
        Me.cmbram.TabIndex = 20
        '
        'lbl21txtramserial
        '
        Me.lbl21txtramserial.AutoSize = True
        Me.lbl21txtramserial.Location = New System.Drawing.Point(197, 193)
        Me.lbl21txtramserial.Name = "lbl21txtramserial"
        Me.lbl21txtramserial.Text = "RAM Serial No"
        '
        'txtramserial
        '
        Me.txtramserial.Location = New System.Drawing.Point(197, 207)
        Me.txtramserial.Name = "txtramserial"
        Me.txtramserial.Size = New System.Drawing.Size(175, 24)
        Me.txtramserial.TabIndex = 21
        '
        'lbl21cmbhddsdd
        '
        Me.lbl21cmbhddsdd.AutoSize = True
        Me.lbl21cmbhddsdd.Location = New System.Drawing.Point(382, 193)
        Me.lbl21cmbhddsdd.Name = "lbl21cmbhddsdd"
        Me.lbl21cmbhddsdd.Text = "HDD / SSD"
        '
        'cmbhddsdd
        '
        Me.cmbhddsdd.Location = New System.Drawing.Point(382, 207)
        Me.cmbhddsdd.Name = "cmbhddsdd"
        Me.cmbhddsdd.Size = New System.Drawing.Size(175, 24)
        Me.cmbhddsdd.TabIndex = 22
        '
        'lbl21txthddssdserial
        '
        Me.lbl21txthddssdserial.AutoSize = True
        Me.lbl21txthddssdserial.Location = New System.Drawing.Point(567, 193)
        Me.lbl21txthddssdserial.Name = "lbl21txthddssdserial"
        Me.lbl21txthddssdserial.Text = "HDD / SSD Serial No"
        '
        'txthddssdserial
        '
        Me.txthddssdserial.Location = New System.Drawing.Point(567, 207)
        Me.txthddssdserial.Name = "txthddssdserial"
        Me.txthddssdserial.Size = New System.Drawing.Size(175, 24)
        Me.txthddssdserial.TabIndex = 23
        '
        'lbl21cmbserviceprovider
        '
        Me.lbl21cmbserviceprovider.AutoSize = True
        Me.lbl21cmbserviceprovider.Location = New System.Drawing.Point(752, 193)
        Me.lbl21cmbserviceprovider.Name = "lbl21cmbserviceprovider"
        Me.lbl21cmbserviceprovider.Text = "Service Provider"
        '
        'cmbserviceprovider
        '
        Me.cmbserviceprovider.Location = New System.Drawing.Point(752, 207)
        Me.cmbserviceprovider.Name = "cmbserviceprovider"
        Me.cmbserviceprovider.Size = New System.Drawing.Size(175, 24)
        Me.cmbserviceprovider.TabIndex = 24
        '
        'lbl21RichTextBox1
        '
        Me.lbl21RichTextBox1.AutoSize = True
        Me.lbl21RichTextBox1.Location = New System.Drawing.Point(12, 238)
        Me.lbl21RichTextBox1.Name = "lbl21RichTextBox1"
        Me.lbl21RichTextBox1.Text = "Problem"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(12, 252)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(300, 60)
        Me.RichTextBox1.TabIndex = 25
        '
        'lbl21RichTextBox2
        '
        Me.lbl21RichTextBox2.AutoSize = True
        Me.lbl21RichTextBox2.Location = New System.Drawing.Point(322, 238)
        Me.lbl21RichTextBox2.Name = "lbl21RichTextBox2"
        Me.lbl21RichTextBox2.Text = "Device Condition"
        '
        'RichTextBox2
        '
        Me.RichTextBox2.Location = New System.Drawing.Point(322, 252)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(300, 60)
        Me.RichTextBox2.TabIndex = 26
        '
        'lbl21RichTextBox3
        '
        Me.lbl21RichTextBox3.AutoSize = True
        Me.lbl21RichTextBox3.Location = New System.Drawing.Point(632, 238)
        Me.lbl21RichTextBox3.Name = "lbl21RichTextBox3"
        Me.lbl21RichTextBox3.Text = "Job Working Remarks"
        '
        'RichTextBox3
        '
        Me.RichTextBox3.Location = New System.Drawing.Point(632, 252)
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.Size = New System.Drawing.Size(300, 60)
        Me.RichTextBox3.TabIndex = 27
        '
        'lbl21txtserviceamt
        '
        Me.lbl21txtserviceamt.AutoSize = True
        Me.lbl21txtserviceamt.Location = New System.Drawing.Point(12, 322)
        Me.lbl21txtserviceamt.Name = "lbl21txtserviceamt"
        Me.lbl21txtserviceamt.Text = "Service Amount"
        '
        'txtserviceamt
        '
        Me.txtserviceamt.Location = New System.Drawing.Point(12, 336)
        Me.txtserviceamt.Name = "txtserviceamt"
        Me.txtserviceamt.Size = New System.Drawing.Size(175, 24)
        Me.txtserviceamt.TabIndex = 28
        '
        'lbl21txtrecamt
        '
        Me.lbl21txtrecamt.AutoSize = True
        Me.lbl21txtrecamt.Location = New System.Drawing.Point(197, 322)
        Me.lbl21txtrecamt.Name = "lbl21txtrecamt"
        Me.lbl21txtrecamt.Text = "Received Amount"
        '
        'txtrecamt
        '
        Me.txtrecamt.Location = New System.Drawing.Point(197, 336)
        Me.txtrecamt.Name = "txtrecamt"
        Me.txtrecamt.Size = New System.Drawing.Size(175, 24)
        Me.txtrecamt.TabIndex = 29
        '
        'lbl21txtbalanceamt
        '
        Me.lbl21txtbalanceamt.AutoSize = True
        Me.lbl21txtbalanceamt.Location = New System.Drawing.Point(382, 322)
        Me.lbl21txtbalanceamt.Name = "lbl21txtbalanceamt"
        Me.lbl21txtbalanceamt.Text = "Balance Amount"
        '
        'txtbalanceamt
        '
        Me.txtbalanceamt.Location = New System.Drawing.Point(382, 336)
        Me.txtbalanceamt.Name = "txtbalanceamt"
        Me.txtbalanceamt.Size = New System.Drawing.Size(175, 24)
        Me.txtbalanceamt.TabIndex = 30
        '
        'lbl21cmbformatname
        '
        Me.lbl21cmbformatname.AutoSize = True
        Me.lbl21cmbformatname.Location = New System.Drawing.Point(567, 322)
        Me.lbl21cmbformatname.Name = "lbl21cmbformatname"
        Me.lbl21cmbformatname.Text = "Print Format"
        '
        'cmbformatname
        '
        Me.cmbformatname.Items.AddRange(New Object() {"jobentry"})
        Me.cmbformatname.Location = New System.Drawing.Point(567, 336)
        Me.cmbformatname.Name = "cmbformatname"
        Me.cmbformatname.Size = New System.Drawing.Size(175, 24)
        Me.cmbformatname.TabIndex = 31
        '
        'ckhqrcode
        '
        Me.ckhqrcode.Location = New System.Drawing.Point(752, 336)
        Me.ckhqrcode.Name = "ckhqrcode"
        Me.ckhqrcode.Size = New System.Drawing.Size(175, 24)
        Me.ckhqrcode.TabIndex = 32
        Me.ckhqrcode.Text = "UPI Payment QR Code"
        Me.ckhqrcode.UseVisualStyleBackColor = True
        '
        'ckhqrcodebilldetails
        '
        Me.ckhqrcodebilldetails.Location = New System.Drawing.Point(752, 360)
        Me.ckhqrcodebilldetails.Name = "ckhqrcodebilldetails"
        Me.ckhqrcodebilldetails.Size = New System.Drawing.Size(175, 24)
        Me.ckhqrcodebilldetails.TabIndex = 33
        Me.ckhqrcodebilldetails.Text = "Bill Details QR Code"
        Me.ckhqrcodebilldetails.UseVisualStyleBackColor = True
        '
        'btnsave
        '
        Me.btnsave.Location = New System.Drawing.Point(382, 377)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(175, 32)
        Me.btnsave.TabIndex = 34
        Me.btnsave.Text = "&Save"
        Me.btnsave.UseVisualStyleBackColor = True
        '
        'btnupdate
        '
        Me.btnupdate.Location = New System.Drawing.Point(567, 377)
        Me.btnupdate.Name = "btnupdate"
        Me.btnupdate.Size = New System.Drawing.Size(175, 32)
        Me.btnupdate.TabIndex = 35
        Me.btnupdate.Text = "&Update"
        Me.btnupdate.UseVisualStyleBackColor = True
        '
        'btnback
        '
        Me.btnback.Location = New System.Drawing.Point(752, 377)
        Me.btnback.Name = "btnback"
        Me.btnback.Size = New System.Drawing.Size(175, 32)
        Me.btnback.TabIndex = 36
        Me.btnback.Text = "&Back"
        Me.btnback.UseVisualStyleBackColor = True
        '
        'newjobentry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(937, 422)
        Me.Controls.Add(Me.btnback)
        Me.Controls.Add(Me.btnupdate)
        Me.Controls.Add(Me.btnsave)
        Me.Controls.Add(Me.ckhqrcodebilldetails)
        Me.Controls.Add(Me.ckhqrcode)
        Me.Controls.Add(Me.lbl21cmbformatname)
        Me.Controls.Add(Me.cmbformatname)
        Me.Controls.Add(Me.lbl21txtbalanceamt)
        Me.Controls.Add(Me.txtbalanceamt)
        Me.Controls.Add(Me.lbl21txtrecamt)
        Me.Controls.Add(Me.txtrecamt)
        Me.Controls.Add(Me.lbl21txtserviceamt)
        Me.Controls.Add(Me.txtserviceamt)
        Me.Controls.Add(Me.lbl21RichTextBox3)
        Me.Controls.Add(Me.RichTextBox3)
        Me.Controls.Add(Me.lbl21RichTextBox2)
        Me.Controls.Add(Me.RichTextBox2)
        Me.Controls.Add(Me.lbl21RichTextBox1)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.lbl21cmbserviceprovider)
        Me.Controls.Add(Me.cmbserviceprovider)
        Me.Controls.Add(Me.lbl21txthddssdserial)
        Me.Controls.Add(Me.txthddssdserial)
        Me.Controls.Add(Me.lbl21cmbhddsdd)
        Me.Controls.Add(Me.cmbhddsdd)
        Me.Controls.Add(Me.lbl21txtramserial)
        Me.Controls.Add(Me.txtramserial)
        Me.Controls.Add(Me.lbl21cmbram)
        Me.Controls.Add(Me.cmbram)
        Me.Controls.Add(Me.lbl21cmbvendername)
        Me.Controls.Add(Me.cmbvendername)
        Me.Controls.Add(Me.lbl21txtchargerserial)
        Me.Controls.Add(Me.txtchargerserial)
        Me.Controls.Add(Me.lbl21cmbchargerrec)
        Me.Controls.Add(Me.cmbchargerrec)
        Me.Controls.Add(Me.lbl21txtbatteryserial)
        Me.Controls.Add(Me.txtbatteryserial)
        Me.Controls.Add(Me.lbl21cmbbatteryrec)
        Me.Controls.Add(Me.cmbbatteryrec)
        Me.Controls.Add(Me.lbl21cmbtechniciananme)
        Me.Controls.Add(Me.cmbtechniciananme)
        Me.Controls.Add(Me.lbl21cmbwarranty)
        Me.Controls.Add(Me.cmbwarranty)
        Me.Controls.Add(Me.lbl21txtserialimeino)
        Me.Controls.Add(Me.txtserialimeino)
        Me.Controls.Add(Me.lbl21txtcolor)
        Me.Controls.Add(Me.txtcolor)
        Me.Controls.Add(Me.lbl21txtmodelyear)
        Me.Controls.Add(Me.txtmodelyear)
        Me.Controls.Add(Me.lbl21txtmodel)
        Me.Controls.Add(Me.txtmodel)
        Me.Controls.Add(Me.lbl21cmbbrand)
        Me.Controls.Add(Me.cmbbrand)
        Me.Controls.Add(Me.lbl21txtstate)
        Me.Controls.Add(Me.txtstate)
        Me.Controls.Add(Me.lbl21txtcity)
        Me.Controls.Add(Me.txtcity)
        Me.Controls.Add(Me.lbl21txtaddress1)
        Me.Controls.Add(Me.txtaddress1)
        Me.Controls.Add(Me.lbl21txtmobileno)
        Me.Controls.Add(Me.txtmobileno)
        Me.Controls.Add(Me.lbl21txtaccountname)
        Me.Controls.Add(Me.txtaccountname)
        Me.Controls.Add(Me.lbl21DateTimePicker2exp)
        Me.Controls.Add(Me.DateTimePicker2exp)
        Me.Controls.Add(Me.lbl21DateTimePicker1rec)
        Me.Controls.Add(Me.DateTimePicker1rec)
        Me.Controls.Add(Me.lbl21txtentryno)
        Me.Controls.Add(Me.txtentryno)
        Me.Name = "newjobentry"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Job Entry"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl21txtentryno As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker1rec As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker2exp As System.Windows.Forms.Label
    Friend WithEvents lbl21txtaccountname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmobileno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtaddress1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcity As System.Windows.Forms.Label
    Friend WithEvents lbl21txtstate As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbbrand As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmodel As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmodelyear As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcolor As System.Windows.Forms.Label
    Friend WithEvents lbl21txtserialimeino As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbwarranty As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbtechniciananme As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbbatteryrec As System.Windows.Forms.Label
    Friend WithEvents lbl21txtbatteryserial As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbchargerrec As System.Windows.Forms.Label
    Friend WithEvents lbl21txtchargerserial As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbvendername As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbram As System.Windows.Forms.Label
    Friend WithEvents lbl21txtramserial As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbhddsdd As System.Windows.Forms.Label
    Friend WithEvents lbl21txthddssdserial As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbserviceprovider As System.Windows.Forms.Label
    Friend WithEvents lbl21RichTextBox1 As System.Windows.Forms.Label
    Friend WithEvents lbl21RichTextBox2 As System.Windows.Forms.Label
    Friend WithEvents lbl21RichTextBox3 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtserviceamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtrecamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtbalanceamt As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbformatname As System.Windows.Forms.Label
End Class
