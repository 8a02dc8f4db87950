Partial Class registration
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'Label146
        '
        Me.Label146.Location = New System.Drawing.Point(10, 155)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(160, 20)
        Me.Label146.Text = ""
        '
        'lblmaxregno
        '
        Me.lblmaxregno.Location = New System.Drawing.Point(180, 155)
        Me.lblmaxregno.Name = "lblmaxregno"
        Me.lblmaxregno.Size = New System.Drawing.Size(160, 20)
        Me.lblmaxregno.Text = "maxregno"
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(350, 155)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox2.Text = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Label135
        '
        Me.Label135.Location = New System.Drawing.Point(520, 155)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(160, 20)
        Me.Label135.Text = ""
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(690, 155)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(160, 20)
        '
        'DateTimePicker2pre
        '
        Me.DateTimePicker2pre.Location = New System.Drawing.Point(860, 155)
        Me.DateTimePicker2pre.Name = "DateTimePicker2pre"
        Me.DateTimePicker2pre.Size = New System.Drawing.Size(160, 20)
        '
        'Label73
        '
        Me.Label73.Location = New System.Drawing.Point(10, 185)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(160, 20)
        Me.Label73.Text = "Label73"
        '
        'Label65
        '
        Me.Label65.Location = New System.Drawing.Point(180, 185)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(160, 20)
        Me.Label65.Text = ""
        '
        'txttotaldays
        '
        Me.txttotaldays.Location = New System.Drawing.Point(350, 185)
        Me.txttotaldays.Name = "txttotaldays"
        Me.txttotaldays.Size = New System.Drawing.Size(160, 20)
        '
        'cmbregprevies
        '
        Me.cmbregprevies.FormattingEnabled = True
        Me.cmbregprevies.Location = New System.Drawing.Point(520, 185)
        Me.cmbregprevies.Name = "cmbregprevies"
        Me.cmbregprevies.Size = New System.Drawing.Size(160, 21)
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(690, 185)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(160, 20)
        Me.Label64.Text = ""
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(10, 574)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(160, 20)
        Me.Label31.Text = ""
        '
        'cmbtitle
        '
        Me.cmbtitle.FormattingEnabled = True
        Me.cmbtitle.Location = New System.Drawing.Point(180, 574)
        Me.cmbtitle.Name = "cmbtitle"
        Me.cmbtitle.Size = New System.Drawing.Size(160, 21)
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(350, 574)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(160, 20)
        Me.Label6.Text = ""
        '
        'Label142
        '
        Me.Label142.Location = New System.Drawing.Point(520, 574)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(160, 20)
        Me.Label142.Text = ""
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(10, 974)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(330, 120)
        Me.GroupBox3.Text = "GroupBox3"
        '
        'txtlefteye
        '
        Me.txtlefteye.Location = New System.Drawing.Point(10, 746)
        Me.txtlefteye.Name = "txtlefteye"
        Me.txtlefteye.Size = New System.Drawing.Size(160, 20)
        '
        'Label141le
        '
        Me.Label141le.Location = New System.Drawing.Point(180, 746)
        Me.Label141le.Name = "Label141le"
        Me.Label141le.Size = New System.Drawing.Size(160, 20)
        Me.Label141le.Text = "Label141le"
        '
        'txtrighteye
        '
        Me.txtrighteye.Location = New System.Drawing.Point(350, 746)
        Me.txtrighteye.Name = "txtrighteye"
        Me.txtrighteye.Size = New System.Drawing.Size(160, 20)
        '
        'Label140re
        '
        Me.Label140re.Location = New System.Drawing.Point(520, 746)
        Me.Label140re.Name = "Label140re"
        Me.Label140re.Size = New System.Drawing.Size(160, 20)
        Me.Label140re.Text = "Label140re"
        '
        'lbldoctorwisepatientno
        '
        Me.lbldoctorwisepatientno.Location = New System.Drawing.Point(690, 574)
        Me.lbldoctorwisepatientno.Name = "lbldoctorwisepatientno"
        Me.lbldoctorwisepatientno.Size = New System.Drawing.Size(160, 20)
        Me.lbldoctorwisepatientno.Text = "doctorwisepatientno"
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(860, 574)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(160, 25)
        Me.Button14.Text = "Button14"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'lblregtime
        '
        Me.lblregtime.Location = New System.Drawing.Point(10, 604)
        Me.lblregtime.Name = "lblregtime"
        Me.lblregtime.Size = New System.Drawing.Size(160, 20)
        '
        'Label138
        '
        Me.Label138.Location = New System.Drawing.Point(180, 604)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(160, 20)
        Me.Label138.Text = ""
        '
        'CheckBox5
        '
        Me.CheckBox5.Location = New System.Drawing.Point(350, 604)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox5.Text = "Age to Date of Birth"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(520, 604)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox3.Text = "CheckBox3"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'txtdays
        '
        Me.txtdays.Location = New System.Drawing.Point(690, 604)
        Me.txtdays.Name = "txtdays"
        Me.txtdays.Size = New System.Drawing.Size(160, 20)
        '
        'Label133
        '
        Me.Label133.Location = New System.Drawing.Point(860, 604)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(160, 20)
        Me.Label133.Text = ""
        '
        'txtmonth
        '
        Me.txtmonth.Location = New System.Drawing.Point(10, 634)
        Me.txtmonth.Name = "txtmonth"
        Me.txtmonth.Size = New System.Drawing.Size(160, 20)
        '
        'Label86
        '
        Me.Label86.Location = New System.Drawing.Point(180, 634)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(160, 20)
        Me.Label86.Text = ""
        '
        'Label84
        '
        Me.Label84.Location = New System.Drawing.Point(350, 634)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(160, 20)
        Me.Label84.Text = ""
        '
        'DateTimePicker1validupto
        '
        Me.DateTimePicker1validupto.Location = New System.Drawing.Point(520, 634)
        Me.DateTimePicker1validupto.Name = "DateTimePicker1validupto"
        Me.DateTimePicker1validupto.Size = New System.Drawing.Size(160, 20)
        '
        'txtbillno
        '
        Me.txtbillno.Location = New System.Drawing.Point(690, 634)
        Me.txtbillno.Name = "txtbillno"
        Me.txtbillno.Size = New System.Drawing.Size(160, 20)
        '
        'Label82
        '
        Me.Label82.Location = New System.Drawing.Point(860, 634)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(160, 20)
        Me.Label82.Text = ""
        '
        'txtrefroomno
        '
        Me.txtrefroomno.Location = New System.Drawing.Point(10, 664)
        Me.txtrefroomno.Name = "txtrefroomno"
        Me.txtrefroomno.Size = New System.Drawing.Size(160, 20)
        '
        'GroupBox6
        '
        Me.GroupBox6.Location = New System.Drawing.Point(350, 974)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(330, 120)
        Me.GroupBox6.Text = "GroupBox6"
        '
        'txtdisper
        '
        Me.txtdisper.Location = New System.Drawing.Point(690, 746)
        Me.txtdisper.Name = "txtdisper"
        Me.txtdisper.Size = New System.Drawing.Size(160, 20)
        '
        'Label151
        '
        Me.Label151.Location = New System.Drawing.Point(860, 746)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(160, 20)
        Me.Label151.Text = ""
        '
        'txtduesamt
        '
        Me.txtduesamt.Location = New System.Drawing.Point(10, 776)
        Me.txtduesamt.Name = "txtduesamt"
        Me.txtduesamt.Size = New System.Drawing.Size(160, 20)
        '
        'txtchddno
        '
        Me.txtchddno.Location = New System.Drawing.Point(180, 776)
        Me.txtchddno.Name = "txtchddno"
        Me.txtchddno.Size = New System.Drawing.Size(160, 20)
        '
        'cmbbank
        '
        Me.cmbbank.FormattingEnabled = True
        Me.cmbbank.Location = New System.Drawing.Point(350, 776)
        Me.cmbbank.Name = "cmbbank"
        Me.cmbbank.Size = New System.Drawing.Size(160, 21)
        '
        'Label148
        '
        Me.Label148.Location = New System.Drawing.Point(520, 776)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(160, 20)
        Me.Label148.Text = ""
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(690, 776)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(160, 20)
        Me.Label22.Text = ""
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(860, 776)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(160, 20)
        Me.Label55.Text = ""
        '
        'txtdiscountamt
        '
        Me.txtdiscountamt.Location = New System.Drawing.Point(10, 806)
        Me.txtdiscountamt.Name = "txtdiscountamt"
        Me.txtdiscountamt.Size = New System.Drawing.Size(160, 20)
        '
        'txtotherpay
        '
        Me.txtotherpay.Location = New System.Drawing.Point(180, 806)
        Me.txtotherpay.Name = "txtotherpay"
        Me.txtotherpay.Size = New System.Drawing.Size(160, 20)
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(350, 806)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(160, 20)
        Me.Label57.Text = ""
        '
        'Label147
        '
        Me.Label147.Location = New System.Drawing.Point(520, 806)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(160, 20)
        Me.Label147.Text = ""
        '
        'txtcashpay
        '
        Me.txtcashpay.Location = New System.Drawing.Point(690, 806)
        Me.txtcashpay.Name = "txtcashpay"
        Me.txtcashpay.Size = New System.Drawing.Size(160, 20)
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(860, 806)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(160, 20)
        Me.Label66.Text = ""
        '
        'txtregnoextra
        '
        Me.txtregnoextra.Location = New System.Drawing.Point(180, 664)
        Me.txtregnoextra.Name = "txtregnoextra"
        Me.txtregnoextra.Size = New System.Drawing.Size(160, 20)
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(350, 664)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(160, 25)
        Me.Button7.Text = "Button7"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(520, 664)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(160, 25)
        Me.Button2.Text = "Close"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(690, 664)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(160, 20)
        Me.Label35.Text = ""
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(860, 664)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(160, 25)
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(10, 694)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(160, 20)
        Me.Label18.Text = ""
        '
        'txtpaidfee
        '
        Me.txtpaidfee.Location = New System.Drawing.Point(180, 694)
        Me.txtpaidfee.Name = "txtpaidfee"
        Me.txtpaidfee.Size = New System.Drawing.Size(160, 20)
        '
        'datetimetxtdateofbirth
        '
        Me.datetimetxtdateofbirth.Location = New System.Drawing.Point(350, 694)
        Me.datetimetxtdateofbirth.Name = "datetimetxtdateofbirth"
        Me.datetimetxtdateofbirth.Size = New System.Drawing.Size(160, 20)
        '
        'txtmanualregno
        '
        Me.txtmanualregno.Location = New System.Drawing.Point(520, 694)
        Me.txtmanualregno.Name = "txtmanualregno"
        Me.txtmanualregno.Size = New System.Drawing.Size(160, 20)
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(690, 694)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(160, 20)
        Me.Label27.Text = ""
        '
        'txtbarcode
        '
        Me.txtbarcode.Location = New System.Drawing.Point(860, 694)
        Me.txtbarcode.Name = "txtbarcode"
        Me.txtbarcode.Size = New System.Drawing.Size(160, 20)
        '
        'Label77
        '
        Me.Label77.Location = New System.Drawing.Point(10, 724)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(160, 20)
        Me.Label77.Text = ""
        '
        'cmbcountryname
        '
        Me.cmbcountryname.FormattingEnabled = True
        Me.cmbcountryname.Location = New System.Drawing.Point(180, 724)
        Me.cmbcountryname.Name = "cmbcountryname"
        Me.cmbcountryname.Size = New System.Drawing.Size(160, 21)
        '
        'Label74
        '
        Me.Label74.Location = New System.Drawing.Point(350, 724)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(160, 20)
        Me.Label74.Text = ""
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(520, 724)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(160, 20)
        Me.Label17.Text = ""
        '
        'txtremarks
        '
        Me.txtremarks.Location = New System.Drawing.Point(690, 974)
        Me.txtremarks.Name = "txtremarks"
        Me.txtremarks.Size = New System.Drawing.Size(330, 90)
        '
        'txtprbpm
        '
        Me.txtprbpm.Location = New System.Drawing.Point(690, 724)
        Me.txtprbpm.Name = "txtprbpm"
        Me.txtprbpm.Size = New System.Drawing.Size(160, 20)
        '
        'Label70
        '
        Me.Label70.Location = New System.Drawing.Point(860, 724)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(160, 20)
        Me.Label70.Text = ""
        '
        'txtspo2
        '
        Me.txtspo2.Location = New System.Drawing.Point(10, 754)
        Me.txtspo2.Name = "txtspo2"
        Me.txtspo2.Size = New System.Drawing.Size(160, 20)
        '
        'Label69
        '
        Me.Label69.Location = New System.Drawing.Point(180, 754)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(160, 20)
        Me.Label69.Text = ""
        '
        'txtregnodublicate
        '
        Me.txtregnodublicate.Location = New System.Drawing.Point(350, 754)
        Me.txtregnodublicate.Name = "txtregnodublicate"
        Me.txtregnodublicate.Size = New System.Drawing.Size(160, 20)
        Me.txtregnodublicate.Text = "txtregnodublicate"
        '
        'lblopdprint
        '
        Me.lblopdprint.Location = New System.Drawing.Point(520, 754)
        Me.lblopdprint.Name = "lblopdprint"
        Me.lblopdprint.Size = New System.Drawing.Size(160, 20)
        Me.lblopdprint.Text = "opdprint"
        '
        'cmbmarotalstatus
        '
        Me.cmbmarotalstatus.FormattingEnabled = True
        Me.cmbmarotalstatus.Location = New System.Drawing.Point(690, 754)
        Me.cmbmarotalstatus.Name = "cmbmarotalstatus"
        Me.cmbmarotalstatus.Size = New System.Drawing.Size(160, 21)
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(860, 754)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(160, 20)
        Me.Label50.Text = ""
        '
        'txtmob2
        '
        Me.txtmob2.FormattingEnabled = True
        Me.txtmob2.Location = New System.Drawing.Point(10, 784)
        Me.txtmob2.Name = "txtmob2"
        Me.txtmob2.Size = New System.Drawing.Size(160, 21)
        '
        'txtyear
        '
        Me.txtyear.Location = New System.Drawing.Point(180, 784)
        Me.txtyear.Name = "txtyear"
        Me.txtyear.Size = New System.Drawing.Size(160, 20)
        '
        'txtstate
        '
        Me.txtstate.FormattingEnabled = True
        Me.txtstate.Location = New System.Drawing.Point(350, 784)
        Me.txtstate.Name = "txtstate"
        Me.txtstate.Size = New System.Drawing.Size(160, 21)
        '
        'txtcity
        '
        Me.txtcity.FormattingEnabled = True
        Me.txtcity.Location = New System.Drawing.Point(520, 784)
        Me.txtcity.Name = "txtcity"
        Me.txtcity.Size = New System.Drawing.Size(160, 21)
        '
        'cmbconsltantby
        '
        Me.cmbconsltantby.FormattingEnabled = True
        Me.cmbconsltantby.Location = New System.Drawing.Point(690, 784)
        Me.cmbconsltantby.Name = "cmbconsltantby"
        Me.cmbconsltantby.Size = New System.Drawing.Size(160, 21)
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(860, 784)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(160, 20)
        Me.Label60.Text = ""
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(10, 814)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(160, 20)
        Me.Label48.Text = ""
        '
        'txtno
        '
        Me.txtno.Location = New System.Drawing.Point(180, 814)
        Me.txtno.Name = "txtno"
        Me.txtno.Size = New System.Drawing.Size(160, 20)
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(350, 814)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(160, 20)
        Me.Label58.Text = ""
        '
        'lblsize
        '
        Me.lblsize.Location = New System.Drawing.Point(520, 814)
        Me.lblsize.Name = "lblsize"
        Me.lblsize.Size = New System.Drawing.Size(160, 20)
        Me.lblsize.Text = "size"
        '
        'lblmrp
        '
        Me.lblmrp.Location = New System.Drawing.Point(690, 814)
        Me.lblmrp.Name = "lblmrp"
        Me.lblmrp.Size = New System.Drawing.Size(160, 20)
        Me.lblmrp.Text = "mrp"
        '
        'lblbcode
        '
        Me.lblbcode.Location = New System.Drawing.Point(860, 814)
        Me.lblbcode.Name = "lblbcode"
        Me.lblbcode.Size = New System.Drawing.Size(160, 20)
        Me.lblbcode.Text = "bcode"
        '
        'txtrecno
        '
        Me.txtrecno.Location = New System.Drawing.Point(10, 844)
        Me.txtrecno.Name = "txtrecno"
        Me.txtrecno.Size = New System.Drawing.Size(160, 20)
        '
        'cmbpatienttype
        '
        Me.cmbpatienttype.FormattingEnabled = True
        Me.cmbpatienttype.Location = New System.Drawing.Point(180, 844)
        Me.cmbpatienttype.Name = "cmbpatienttype"
        Me.cmbpatienttype.Size = New System.Drawing.Size(160, 21)
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(350, 844)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(160, 20)
        Me.Label32.Text = ""
        '
        'DATETIMEPIKERreg
        '
        Me.DATETIMEPIKERreg.Location = New System.Drawing.Point(520, 844)
        Me.DATETIMEPIKERreg.Name = "DATETIMEPIKERreg"
        Me.DATETIMEPIKERreg.Size = New System.Drawing.Size(160, 20)
        '
        'cmbgender
        '
        Me.cmbgender.FormattingEnabled = True
        Me.cmbgender.Location = New System.Drawing.Point(690, 844)
        Me.cmbgender.Name = "cmbgender"
        Me.cmbgender.Size = New System.Drawing.Size(160, 21)
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(860, 844)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(160, 20)
        Me.Label36.Text = ""
        '
        'txtweight
        '
        Me.txtweight.Location = New System.Drawing.Point(10, 874)
        Me.txtweight.Name = "txtweight"
        Me.txtweight.Size = New System.Drawing.Size(160, 20)
        '
        'cmboccupation
        '
        Me.cmboccupation.FormattingEnabled = True
        Me.cmboccupation.Location = New System.Drawing.Point(180, 874)
        Me.cmboccupation.Name = "cmboccupation"
        Me.cmboccupation.Size = New System.Drawing.Size(160, 21)
        '
        'txtheight
        '
        Me.txtheight.Location = New System.Drawing.Point(350, 874)
        Me.txtheight.Name = "txtheight"
        Me.txtheight.Size = New System.Drawing.Size(160, 20)
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(520, 874)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(160, 20)
        Me.Label16.Text = ""
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(690, 874)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(160, 20)
        Me.Label15.Text = ""
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(860, 874)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(160, 20)
        Me.Label14.Text = ""
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(10, 904)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(160, 20)
        Me.Label13.Text = ""
        '
        'txtmob1
        '
        Me.txtmob1.Location = New System.Drawing.Point(180, 904)
        Me.txtmob1.Name = "txtmob1"
        Me.txtmob1.Size = New System.Drawing.Size(160, 20)
        '
        'txtaddress2
        '
        Me.txtaddress2.Location = New System.Drawing.Point(350, 904)
        Me.txtaddress2.Name = "txtaddress2"
        Me.txtaddress2.Size = New System.Drawing.Size(160, 20)
        '
        'txtaddress1
        '
        Me.txtaddress1.Location = New System.Drawing.Point(520, 904)
        Me.txtaddress1.Name = "txtaddress1"
        Me.txtaddress1.Size = New System.Drawing.Size(160, 20)
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(690, 904)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(160, 20)
        Me.Label12.Text = ""
        '
        'txtnameofrelation
        '
        Me.txtnameofrelation.Location = New System.Drawing.Point(860, 904)
        Me.txtnameofrelation.Name = "txtnameofrelation"
        Me.txtnameofrelation.Size = New System.Drawing.Size(160, 20)
        '
        'cmbselectrelation
        '
        Me.cmbselectrelation.FormattingEnabled = True
        Me.cmbselectrelation.Location = New System.Drawing.Point(10, 934)
        Me.cmbselectrelation.Name = "cmbselectrelation"
        Me.cmbselectrelation.Size = New System.Drawing.Size(160, 21)
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(180, 934)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(160, 20)
        '
        'cmbcatogryofpatient
        '
        Me.cmbcatogryofpatient.FormattingEnabled = True
        Me.cmbcatogryofpatient.Location = New System.Drawing.Point(350, 934)
        Me.cmbcatogryofpatient.Name = "cmbcatogryofpatient"
        Me.cmbcatogryofpatient.Size = New System.Drawing.Size(160, 21)
        '
        'cmbrefby
        '
        Me.cmbrefby.FormattingEnabled = True
        Me.cmbrefby.Location = New System.Drawing.Point(520, 934)
        Me.cmbrefby.Name = "cmbrefby"
        Me.cmbrefby.Size = New System.Drawing.Size(160, 21)
        '
        'txtregno
        '
        Me.txtregno.Location = New System.Drawing.Point(690, 934)
        Me.txtregno.Name = "txtregno"
        '
        'Label79
        '
        Me.Label79.Location = New System.Drawing.Point(10, 152)
        '
        'Label80
        '
        Me.Label80.Location = New System.Drawing.Point(180, 152)
        '
        'Label81
        '
        Me.Label81.Location = New System.Drawing.Point(350, 152)
        '
        'Label99
        '
        Me.Label99.Location = New System.Drawing.Point(10, 836)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(160, 20)
        Me.Label99.Text = ""
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(10, 1176)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(330, 90)
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(180, 836)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(160, 20)
        '
        'Label100
        '
        Me.Label100.Location = New System.Drawing.Point(350, 836)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(160, 20)
        Me.Label100.Text = ""
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(520, 836)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(160, 20)
        '
        'Label101
        '
        Me.Label101.Location = New System.Drawing.Point(690, 836)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(160, 20)
        Me.Label101.Text = ""
        '
        'Label102
        '
        Me.Label102.Location = New System.Drawing.Point(860, 836)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(160, 20)
        Me.Label102.Text = ""
        '
        'Label103
        '
        Me.Label103.Location = New System.Drawing.Point(10, 866)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(160, 20)
        Me.Label103.Text = ""
        '
        'ComboBox4
        '
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(180, 866)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(160, 21)
        '
        'Label104
        '
        Me.Label104.Location = New System.Drawing.Point(350, 866)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(160, 20)
        Me.Label104.Text = ""
        '
        'ComboBox5
        '
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Location = New System.Drawing.Point(520, 866)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(160, 21)
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(690, 866)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(160, 20)
        '
        'ComboBox6
        '
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Location = New System.Drawing.Point(860, 866)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(160, 21)
        '
        'ComboBox7
        '
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Location = New System.Drawing.Point(10, 896)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(160, 21)
        '
        'ComboBox8
        '
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Location = New System.Drawing.Point(180, 896)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(160, 21)
        '
        'Label105
        '
        Me.Label105.Location = New System.Drawing.Point(350, 896)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(160, 20)
        Me.Label105.Text = ""
        '
        'Label106
        '
        Me.Label106.Location = New System.Drawing.Point(520, 896)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(160, 20)
        Me.Label106.Text = ""
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(690, 896)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(160, 20)
        '
        'Label107
        '
        Me.Label107.Location = New System.Drawing.Point(860, 896)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(160, 20)
        Me.Label107.Text = ""
        '
        'Label108
        '
        Me.Label108.Location = New System.Drawing.Point(10, 926)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(160, 20)
        Me.Label108.Text = ""
        '
        'Label109
        '
        Me.Label109.Location = New System.Drawing.Point(180, 926)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(160, 20)
        Me.Label109.Text = ""
        '
        'Label110
        '
        Me.Label110.Location = New System.Drawing.Point(350, 926)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(160, 20)
        Me.Label110.Text = ""
        '
        'Label111
        '
        Me.Label111.Location = New System.Drawing.Point(520, 926)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(160, 20)
        Me.Label111.Text = ""
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(350, 1176)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(160, 120)
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(690, 926)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(160, 20)
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(860, 926)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(160, 20)
        '
        'ComboBox9
        '
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Location = New System.Drawing.Point(10, 956)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(160, 21)
        '
        'Label112
        '
        Me.Label112.Location = New System.Drawing.Point(180, 956)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(160, 20)
        Me.Label112.Text = ""
        '
        'Label113
        '
        Me.Label113.Location = New System.Drawing.Point(350, 956)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(160, 20)
        Me.Label113.Text = ""
        '
        'ComboBox10
        '
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Location = New System.Drawing.Point(520, 956)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(160, 21)
        '
        'Label114
        '
        Me.Label114.Location = New System.Drawing.Point(690, 956)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(160, 20)
        Me.Label114.Text = ""
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.Location = New System.Drawing.Point(860, 956)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.Size = New System.Drawing.Size(160, 20)
        '
        'Label115
        '
        Me.Label115.Location = New System.Drawing.Point(10, 986)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(160, 20)
        Me.Label115.Text = ""
        '
        'ComboBox11
        '
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Location = New System.Drawing.Point(180, 986)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(160, 21)
        '
        'Label116
        '
        Me.Label116.Location = New System.Drawing.Point(350, 986)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(160, 20)
        Me.Label116.Text = ""
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(520, 986)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(160, 20)
        '
        'ComboBox12
        '
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Location = New System.Drawing.Point(690, 986)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(160, 21)
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(860, 986)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(160, 20)
        '
        'Label117
        '
        Me.Label117.Location = New System.Drawing.Point(10, 1016)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(160, 20)
        Me.Label117.Text = ""
        '
        'Label118
        '
        Me.Label118.Location = New System.Drawing.Point(180, 1016)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(160, 20)
        Me.Label118.Text = ""
        '
        'Label119
        '
        Me.Label119.Location = New System.Drawing.Point(350, 1016)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(160, 20)
        Me.Label119.Text = ""
        '
        'Label120
        '
        Me.Label120.Location = New System.Drawing.Point(520, 1016)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(160, 20)
        Me.Label120.Text = ""
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(690, 1016)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(160, 20)
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(860, 1016)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(160, 20)
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(10, 1046)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(160, 20)
        '
        'Label121
        '
        Me.Label121.Location = New System.Drawing.Point(180, 1046)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(160, 20)
        Me.Label121.Text = ""
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(350, 1046)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(160, 20)
        '
        'ComboBox13
        '
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Location = New System.Drawing.Point(520, 1046)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(160, 21)
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(690, 1046)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(160, 20)
        '
        'ComboBox14
        '
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Location = New System.Drawing.Point(860, 1046)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Size = New System.Drawing.Size(160, 21)
        '
        'ComboBox15
        '
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Location = New System.Drawing.Point(10, 1076)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.Size = New System.Drawing.Size(160, 21)
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(180, 1076)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(160, 20)
        '
        'ComboBox16
        '
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Location = New System.Drawing.Point(350, 1076)
        Me.ComboBox16.Name = "ComboBox16"
        Me.ComboBox16.Size = New System.Drawing.Size(160, 21)
        '
        'Label122
        '
        Me.Label122.Location = New System.Drawing.Point(520, 1076)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(160, 20)
        Me.Label122.Text = ""
        '
        'Label123
        '
        Me.Label123.Location = New System.Drawing.Point(690, 1076)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(160, 20)
        Me.Label123.Text = ""
        '
        'Label124
        '
        Me.Label124.Location = New System.Drawing.Point(860, 1076)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(160, 20)
        Me.Label124.Text = ""
        '
        'Label125
        '
        Me.Label125.Location = New System.Drawing.Point(10, 1106)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(160, 20)
        Me.Label125.Text = ""
        '
        'Label126
        '
        Me.Label126.Location = New System.Drawing.Point(180, 1106)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(160, 20)
        Me.Label126.Text = ""
        '
        'Label127
        '
        Me.Label127.Location = New System.Drawing.Point(350, 1106)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(160, 20)
        Me.Label127.Text = ""
        '
        'Label128
        '
        Me.Label128.Location = New System.Drawing.Point(520, 1106)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(160, 20)
        Me.Label128.Text = ""
        '
        'Label129
        '
        Me.Label129.Location = New System.Drawing.Point(690, 1106)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(160, 20)
        Me.Label129.Text = ""
        '
        'Label130
        '
        Me.Label130.Location = New System.Drawing.Point(860, 1106)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(160, 20)
        Me.Label130.Text = ""
        '
        'Label131
        '
        Me.Label131.Location = New System.Drawing.Point(10, 1136)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(160, 20)
        Me.Label131.Text = ""
        '
        'Label132
        '
        Me.Label132.Location = New System.Drawing.Point(180, 1136)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(160, 20)
        Me.Label132.Text = ""
        '
        'lblregnew
        '
        Me.lblregnew.Location = New System.Drawing.Point(350, 1136)
        Me.lblregnew.Name = "lblregnew"
        Me.lblregnew.Size = New System.Drawing.Size(160, 20)
        Me.lblregnew.Text = "regnew"
        '
        'DataGridView2showregdetails
        '
        Me.DataGridView2showregdetails.Location = New System.Drawing.Point(520, 1176)
        Me.DataGridView2showregdetails.Name = "DataGridView2showregdetails"
        Me.DataGridView2showregdetails.Size = New System.Drawing.Size(500, 180)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'DataGridView2showregdetails
        '
        Me.DataGridView2showregdetails.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column18, Me.Column20, Me.Column17, Me.Column21})
        Me.Column18.HeaderText = "Column18"
        Me.Column18.Name = "Column18"
        Me.Column20.HeaderText = "Column20"
        Me.Column20.Name = "Column20"
        Me.Column17.HeaderText = "Column17"
        Me.Column17.Name = "Column17"
        Me.Column21.HeaderText = "Column21"
        Me.Column21.Name = "Column21"
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'TabControl1
        '
        Me.TabControl1.Size = New System.Drawing.Size(1038, 1134)
        '
        'grouppatientprevies
        '
        Me.grouppatientprevies.Size = New System.Drawing.Size(1030, 216)
        '
        'GroupBox5
        '
        Me.GroupBox5.Size = New System.Drawing.Size(252, 135)
        '
        'GroupBox4
        '
        Me.GroupBox4.Size = New System.Drawing.Size(208, 60)
        '
        'GroupBox1
        '
        Me.GroupBox1.Size = New System.Drawing.Size(464, 180)
        '
        'Panel1
        '
        Me.Panel1.Size = New System.Drawing.Size(715, 39)
        '
        'GroupBox2
        '
        Me.GroupBox2.Size = New System.Drawing.Size(251, 152)
        Me.AutoScroll = True
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'registration
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1024, 700)
        Me.Controls.Add(Me.DataGridView2showregdetails)
        Me.Controls.Add(Me.lblregnew)
        Me.Controls.Add(Me.Label132)
        Me.Controls.Add(Me.Label131)
        Me.Controls.Add(Me.Label130)
        Me.Controls.Add(Me.Label129)
        Me.Controls.Add(Me.Label128)
        Me.Controls.Add(Me.Label127)
        Me.Controls.Add(Me.Label126)
        Me.Controls.Add(Me.Label125)
        Me.Controls.Add(Me.Label124)
        Me.Controls.Add(Me.Label123)
        Me.Controls.Add(Me.Label122)
        Me.Controls.Add(Me.ComboBox16)
        Me.Controls.Add(Me.TextBox26)
        Me.Controls.Add(Me.ComboBox15)
        Me.Controls.Add(Me.ComboBox14)
        Me.Controls.Add(Me.TextBox25)
        Me.Controls.Add(Me.ComboBox13)
        Me.Controls.Add(Me.TextBox24)
        Me.Controls.Add(Me.Label121)
        Me.Controls.Add(Me.TextBox23)
        Me.Controls.Add(Me.TextBox22)
        Me.Controls.Add(Me.TextBox21)
        Me.Controls.Add(Me.Label120)
        Me.Controls.Add(Me.Label119)
        Me.Controls.Add(Me.Label118)
        Me.Controls.Add(Me.Label117)
        Me.Controls.Add(Me.TextBox20)
        Me.Controls.Add(Me.ComboBox12)
        Me.Controls.Add(Me.TextBox19)
        Me.Controls.Add(Me.Label116)
        Me.Controls.Add(Me.ComboBox11)
        Me.Controls.Add(Me.Label115)
        Me.Controls.Add(Me.DateTimePicker3)
        Me.Controls.Add(Me.Label114)
        Me.Controls.Add(Me.ComboBox10)
        Me.Controls.Add(Me.Label113)
        Me.Controls.Add(Me.Label112)
        Me.Controls.Add(Me.ComboBox9)
        Me.Controls.Add(Me.TextBox18)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.Label111)
        Me.Controls.Add(Me.Label110)
        Me.Controls.Add(Me.Label109)
        Me.Controls.Add(Me.Label108)
        Me.Controls.Add(Me.Label107)
        Me.Controls.Add(Me.TextBox16)
        Me.Controls.Add(Me.Label106)
        Me.Controls.Add(Me.Label105)
        Me.Controls.Add(Me.ComboBox8)
        Me.Controls.Add(Me.ComboBox7)
        Me.Controls.Add(Me.ComboBox6)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.ComboBox5)
        Me.Controls.Add(Me.Label104)
        Me.Controls.Add(Me.ComboBox4)
        Me.Controls.Add(Me.Label103)
        Me.Controls.Add(Me.Label102)
        Me.Controls.Add(Me.Label101)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.Label100)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.Label99)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.Label98)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Label97)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.Label96)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.Label95)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Label94)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.Label89)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Label88)
        Me.Controls.Add(Me.Label87)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.txttimeedit)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cmbformatname)
        Me.Controls.Add(Me.picture1photo)
        Me.Controls.Add(Me.picboxpatientqrcode)
        Me.Controls.Add(Me.chkdefultpicture)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.lblusermake)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label66)
        Me.Controls.Add(Me.txtcashpay)
        Me.Controls.Add(Me.Label147)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.txtotherpay)
        Me.Controls.Add(Me.txtdiscountamt)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label148)
        Me.Controls.Add(Me.cmbbank)
        Me.Controls.Add(Me.txtchddno)
        Me.Controls.Add(Me.txtduesamt)
        Me.Controls.Add(Me.Label151)
        Me.Controls.Add(Me.txtdisper)
        Me.Controls.Add(Me.Label140re)
        Me.Controls.Add(Me.txtrighteye)
        Me.Controls.Add(Me.Label141le)
        Me.Controls.Add(Me.txtlefteye)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "registration"
        Me.Text = "registration"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.grouppatientprevies.ResumeLayout(False)
        Me.grouppatientprevies.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1registrationrpt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4qrpayment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picboxpatientqrcode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture1photo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2showregdetails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
