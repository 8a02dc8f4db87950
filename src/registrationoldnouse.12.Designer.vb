Partial Class registrationoldnouse
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'txtdays
        '
        Me.txtdays.Location = New System.Drawing.Point(10, 623)
        Me.txtdays.Name = "txtdays"
        Me.txtdays.Size = New System.Drawing.Size(160, 20)
        '
        'Label133
        '
        Me.Label133.Location = New System.Drawing.Point(180, 623)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(160, 20)
        Me.Label133.Text = ""
        '
        'txtmonth
        '
        Me.txtmonth.Location = New System.Drawing.Point(350, 623)
        Me.txtmonth.Name = "txtmonth"
        Me.txtmonth.Size = New System.Drawing.Size(160, 20)
        '
        'Label86
        '
        Me.Label86.Location = New System.Drawing.Point(520, 623)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(160, 20)
        Me.Label86.Text = ""
        '
        'Label84
        '
        Me.Label84.Location = New System.Drawing.Point(690, 623)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(160, 20)
        Me.Label84.Text = ""
        '
        'DateTimePicker1validupto
        '
        Me.DateTimePicker1validupto.Location = New System.Drawing.Point(860, 623)
        Me.DateTimePicker1validupto.Name = "DateTimePicker1validupto"
        Me.DateTimePicker1validupto.Size = New System.Drawing.Size(160, 20)
        '
        'txtbillno
        '
        Me.txtbillno.Location = New System.Drawing.Point(10, 653)
        Me.txtbillno.Name = "txtbillno"
        Me.txtbillno.Size = New System.Drawing.Size(160, 20)
        '
        'Label82
        '
        Me.Label82.Location = New System.Drawing.Point(180, 653)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(160, 20)
        Me.Label82.Text = ""
        '
        'txtrefroomno
        '
        Me.txtrefroomno.Location = New System.Drawing.Point(350, 653)
        Me.txtrefroomno.Name = "txtrefroomno"
        Me.txtrefroomno.Size = New System.Drawing.Size(160, 20)
        '
        'GroupBox6
        '
        Me.GroupBox6.Location = New System.Drawing.Point(10, 993)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(330, 120)
        Me.GroupBox6.Text = "GroupBox6"
        '
        'txtdisper
        '
        Me.txtdisper.Location = New System.Drawing.Point(10, 746)
        Me.txtdisper.Name = "txtdisper"
        Me.txtdisper.Size = New System.Drawing.Size(160, 20)
        '
        'Label151
        '
        Me.Label151.Location = New System.Drawing.Point(180, 746)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(160, 20)
        Me.Label151.Text = ""
        '
        'txtduesamt
        '
        Me.txtduesamt.Location = New System.Drawing.Point(350, 746)
        Me.txtduesamt.Name = "txtduesamt"
        Me.txtduesamt.Size = New System.Drawing.Size(160, 20)
        '
        'txtchddno
        '
        Me.txtchddno.Location = New System.Drawing.Point(520, 746)
        Me.txtchddno.Name = "txtchddno"
        Me.txtchddno.Size = New System.Drawing.Size(160, 20)
        '
        'cmbbank
        '
        Me.cmbbank.FormattingEnabled = True
        Me.cmbbank.Location = New System.Drawing.Point(690, 746)
        Me.cmbbank.Name = "cmbbank"
        Me.cmbbank.Size = New System.Drawing.Size(160, 21)
        '
        'Label148
        '
        Me.Label148.Location = New System.Drawing.Point(860, 746)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(160, 20)
        Me.Label148.Text = ""
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(10, 776)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(160, 20)
        Me.Label22.Text = ""
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(180, 776)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(160, 20)
        Me.Label55.Text = ""
        '
        'txtdiscountamt
        '
        Me.txtdiscountamt.Location = New System.Drawing.Point(350, 776)
        Me.txtdiscountamt.Name = "txtdiscountamt"
        Me.txtdiscountamt.Size = New System.Drawing.Size(160, 20)
        '
        'txtotherpay
        '
        Me.txtotherpay.Location = New System.Drawing.Point(520, 776)
        Me.txtotherpay.Name = "txtotherpay"
        Me.txtotherpay.Size = New System.Drawing.Size(160, 20)
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(690, 776)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(160, 20)
        Me.Label57.Text = ""
        '
        'Label147
        '
        Me.Label147.Location = New System.Drawing.Point(860, 776)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(160, 20)
        Me.Label147.Text = ""
        '
        'txtcashpay
        '
        Me.txtcashpay.Location = New System.Drawing.Point(10, 806)
        Me.txtcashpay.Name = "txtcashpay"
        Me.txtcashpay.Size = New System.Drawing.Size(160, 20)
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(180, 806)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(160, 20)
        Me.Label66.Text = ""
        '
        'txtregnoextra
        '
        Me.txtregnoextra.Location = New System.Drawing.Point(520, 653)
        Me.txtregnoextra.Name = "txtregnoextra"
        Me.txtregnoextra.Size = New System.Drawing.Size(160, 20)
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(690, 653)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(160, 25)
        Me.Button7.Text = "Button7"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(860, 653)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(160, 25)
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(10, 683)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(160, 20)
        Me.Label35.Text = "Label35"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(180, 683)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(160, 25)
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(350, 683)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(160, 20)
        Me.Label18.Text = "Label18"
        '
        'txtpaidfee
        '
        Me.txtpaidfee.Location = New System.Drawing.Point(520, 683)
        Me.txtpaidfee.Name = "txtpaidfee"
        Me.txtpaidfee.Size = New System.Drawing.Size(160, 20)
        '
        'datetimetxtdateofbirth
        '
        Me.datetimetxtdateofbirth.Location = New System.Drawing.Point(690, 683)
        Me.datetimetxtdateofbirth.Name = "datetimetxtdateofbirth"
        Me.datetimetxtdateofbirth.Size = New System.Drawing.Size(160, 20)
        '
        'txtmanualregno
        '
        Me.txtmanualregno.Location = New System.Drawing.Point(860, 683)
        Me.txtmanualregno.Name = "txtmanualregno"
        Me.txtmanualregno.Size = New System.Drawing.Size(160, 20)
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(10, 713)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(160, 20)
        Me.Label27.Text = "Label27"
        '
        'txtbarcode
        '
        Me.txtbarcode.Location = New System.Drawing.Point(180, 713)
        Me.txtbarcode.Name = "txtbarcode"
        Me.txtbarcode.Size = New System.Drawing.Size(160, 20)
        '
        'Label77
        '
        Me.Label77.Location = New System.Drawing.Point(350, 713)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(160, 20)
        Me.Label77.Text = ""
        '
        'cmbcountryname
        '
        Me.cmbcountryname.FormattingEnabled = True
        Me.cmbcountryname.Location = New System.Drawing.Point(520, 713)
        Me.cmbcountryname.Name = "cmbcountryname"
        Me.cmbcountryname.Size = New System.Drawing.Size(160, 21)
        '
        'Label74
        '
        Me.Label74.Location = New System.Drawing.Point(690, 713)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(160, 20)
        Me.Label74.Text = "Label74"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(860, 713)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(160, 20)
        Me.Label17.Text = "Label17"
        '
        'txtremarks
        '
        Me.txtremarks.Location = New System.Drawing.Point(350, 993)
        Me.txtremarks.Name = "txtremarks"
        Me.txtremarks.Size = New System.Drawing.Size(330, 90)
        '
        'txtprbpm
        '
        Me.txtprbpm.Location = New System.Drawing.Point(10, 743)
        Me.txtprbpm.Name = "txtprbpm"
        Me.txtprbpm.Size = New System.Drawing.Size(160, 20)
        '
        'Label70
        '
        Me.Label70.Location = New System.Drawing.Point(180, 743)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(160, 20)
        Me.Label70.Text = "Label70"
        '
        'txtspo2
        '
        Me.txtspo2.Location = New System.Drawing.Point(350, 743)
        Me.txtspo2.Name = "txtspo2"
        Me.txtspo2.Size = New System.Drawing.Size(160, 20)
        '
        'Label69
        '
        Me.Label69.Location = New System.Drawing.Point(520, 743)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(160, 20)
        Me.Label69.Text = "Label69"
        '
        'txtregnodublicate
        '
        Me.txtregnodublicate.Location = New System.Drawing.Point(690, 743)
        Me.txtregnodublicate.Name = "txtregnodublicate"
        Me.txtregnodublicate.Size = New System.Drawing.Size(160, 20)
        Me.txtregnodublicate.Text = "txtregnodublicate"
        '
        'lblopdprint
        '
        Me.lblopdprint.Location = New System.Drawing.Point(860, 743)
        Me.lblopdprint.Name = "lblopdprint"
        Me.lblopdprint.Size = New System.Drawing.Size(160, 20)
        Me.lblopdprint.Text = "opdprint"
        '
        'cmbmarotalstatus
        '
        Me.cmbmarotalstatus.FormattingEnabled = True
        Me.cmbmarotalstatus.Location = New System.Drawing.Point(10, 773)
        Me.cmbmarotalstatus.Name = "cmbmarotalstatus"
        Me.cmbmarotalstatus.Size = New System.Drawing.Size(160, 21)
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(180, 773)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(160, 20)
        Me.Label50.Text = "Label50"
        '
        'txtmob2
        '
        Me.txtmob2.FormattingEnabled = True
        Me.txtmob2.Location = New System.Drawing.Point(350, 773)
        Me.txtmob2.Name = "txtmob2"
        Me.txtmob2.Size = New System.Drawing.Size(160, 21)
        '
        'txtyear
        '
        Me.txtyear.Location = New System.Drawing.Point(520, 773)
        Me.txtyear.Name = "txtyear"
        Me.txtyear.Size = New System.Drawing.Size(160, 20)
        '
        'txtstate
        '
        Me.txtstate.FormattingEnabled = True
        Me.txtstate.Location = New System.Drawing.Point(690, 773)
        Me.txtstate.Name = "txtstate"
        Me.txtstate.Size = New System.Drawing.Size(160, 21)
        '
        'txtcity
        '
        Me.txtcity.FormattingEnabled = True
        Me.txtcity.Location = New System.Drawing.Point(860, 773)
        Me.txtcity.Name = "txtcity"
        Me.txtcity.Size = New System.Drawing.Size(160, 21)
        '
        'cmbconsltantby
        '
        Me.cmbconsltantby.FormattingEnabled = True
        Me.cmbconsltantby.Location = New System.Drawing.Point(10, 803)
        Me.cmbconsltantby.Name = "cmbconsltantby"
        Me.cmbconsltantby.Size = New System.Drawing.Size(160, 21)
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(180, 803)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(160, 20)
        Me.Label60.Text = ""
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(350, 803)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(160, 20)
        Me.Label48.Text = "Label48"
        '
        'txtno
        '
        Me.txtno.Location = New System.Drawing.Point(520, 803)
        Me.txtno.Name = "txtno"
        Me.txtno.Size = New System.Drawing.Size(160, 20)
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(690, 803)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(160, 20)
        Me.Label58.Text = ""
        '
        'lblsize
        '
        Me.lblsize.Location = New System.Drawing.Point(860, 803)
        Me.lblsize.Name = "lblsize"
        Me.lblsize.Size = New System.Drawing.Size(160, 20)
        Me.lblsize.Text = "size"
        '
        'lblmrp
        '
        Me.lblmrp.Location = New System.Drawing.Point(10, 833)
        Me.lblmrp.Name = "lblmrp"
        Me.lblmrp.Size = New System.Drawing.Size(160, 20)
        Me.lblmrp.Text = "mrp"
        '
        'lblbcode
        '
        Me.lblbcode.Location = New System.Drawing.Point(180, 833)
        Me.lblbcode.Name = "lblbcode"
        Me.lblbcode.Size = New System.Drawing.Size(160, 20)
        Me.lblbcode.Text = "bcode"
        '
        'txtrecno
        '
        Me.txtrecno.Location = New System.Drawing.Point(350, 833)
        Me.txtrecno.Name = "txtrecno"
        Me.txtrecno.Size = New System.Drawing.Size(160, 20)
        '
        'cmbpatienttype
        '
        Me.cmbpatienttype.FormattingEnabled = True
        Me.cmbpatienttype.Location = New System.Drawing.Point(520, 833)
        Me.cmbpatienttype.Name = "cmbpatienttype"
        Me.cmbpatienttype.Size = New System.Drawing.Size(160, 21)
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(690, 833)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(160, 20)
        Me.Label32.Text = "Label32"
        '
        'DATETIMEPIKERreg
        '
        Me.DATETIMEPIKERreg.Location = New System.Drawing.Point(860, 833)
        Me.DATETIMEPIKERreg.Name = "DATETIMEPIKERreg"
        Me.DATETIMEPIKERreg.Size = New System.Drawing.Size(160, 20)
        '
        'cmbgender
        '
        Me.cmbgender.FormattingEnabled = True
        Me.cmbgender.Location = New System.Drawing.Point(10, 863)
        Me.cmbgender.Name = "cmbgender"
        Me.cmbgender.Size = New System.Drawing.Size(160, 21)
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(180, 863)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(160, 20)
        Me.Label36.Text = "Label36"
        '
        'txtweight
        '
        Me.txtweight.Location = New System.Drawing.Point(350, 863)
        Me.txtweight.Name = "txtweight"
        Me.txtweight.Size = New System.Drawing.Size(160, 20)
        '
        'cmboccupation
        '
        Me.cmboccupation.FormattingEnabled = True
        Me.cmboccupation.Location = New System.Drawing.Point(520, 863)
        Me.cmboccupation.Name = "cmboccupation"
        Me.cmboccupation.Size = New System.Drawing.Size(160, 21)
        '
        'txtheight
        '
        Me.txtheight.Location = New System.Drawing.Point(690, 863)
        Me.txtheight.Name = "txtheight"
        Me.txtheight.Size = New System.Drawing.Size(160, 20)
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(860, 863)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(160, 20)
        Me.Label16.Text = "Label16"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(10, 893)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(160, 20)
        Me.Label15.Text = "Label15"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(180, 893)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(160, 20)
        Me.Label14.Text = "Label14"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(350, 893)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(160, 20)
        Me.Label13.Text = "Label13"
        '
        'txtmob1
        '
        Me.txtmob1.Location = New System.Drawing.Point(520, 893)
        Me.txtmob1.Name = "txtmob1"
        Me.txtmob1.Size = New System.Drawing.Size(160, 20)
        '
        'txtaddress2
        '
        Me.txtaddress2.Location = New System.Drawing.Point(690, 893)
        Me.txtaddress2.Name = "txtaddress2"
        Me.txtaddress2.Size = New System.Drawing.Size(160, 20)
        '
        'txtaddress1
        '
        Me.txtaddress1.Location = New System.Drawing.Point(860, 893)
        Me.txtaddress1.Name = "txtaddress1"
        Me.txtaddress1.Size = New System.Drawing.Size(160, 20)
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(10, 923)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(160, 20)
        Me.Label12.Text = "Label12"
        '
        'txtnameofrelation
        '
        Me.txtnameofrelation.Location = New System.Drawing.Point(180, 923)
        Me.txtnameofrelation.Name = "txtnameofrelation"
        Me.txtnameofrelation.Size = New System.Drawing.Size(160, 20)
        '
        'cmbselectrelation
        '
        Me.cmbselectrelation.FormattingEnabled = True
        Me.cmbselectrelation.Location = New System.Drawing.Point(350, 923)
        Me.cmbselectrelation.Name = "cmbselectrelation"
        Me.cmbselectrelation.Size = New System.Drawing.Size(160, 21)
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(520, 923)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(160, 20)
        '
        'cmbcatogryofpatient
        '
        Me.cmbcatogryofpatient.FormattingEnabled = True
        Me.cmbcatogryofpatient.Location = New System.Drawing.Point(690, 923)
        Me.cmbcatogryofpatient.Name = "cmbcatogryofpatient"
        Me.cmbcatogryofpatient.Size = New System.Drawing.Size(160, 21)
        '
        'cmbrefby
        '
        Me.cmbrefby.FormattingEnabled = True
        Me.cmbrefby.Location = New System.Drawing.Point(860, 923)
        Me.cmbrefby.Name = "cmbrefby"
        Me.cmbrefby.Size = New System.Drawing.Size(160, 21)
        '
        'txtregno
        '
        Me.txtregno.Location = New System.Drawing.Point(10, 953)
        '
        'Label150
        '
        Me.Label150.Location = New System.Drawing.Point(10, 152)
        '
        'ComboBox7
        '
        Me.ComboBox7.Location = New System.Drawing.Point(350, 806)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(160, 21)
        '
        'ComboBox8
        '
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Location = New System.Drawing.Point(520, 806)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(160, 21)
        '
        'Label105
        '
        Me.Label105.Location = New System.Drawing.Point(690, 806)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(160, 20)
        Me.Label105.Text = ""
        '
        'Label106
        '
        Me.Label106.Location = New System.Drawing.Point(860, 806)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(160, 20)
        Me.Label106.Text = ""
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(10, 836)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(160, 20)
        '
        'Label107
        '
        Me.Label107.Location = New System.Drawing.Point(180, 836)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(160, 20)
        Me.Label107.Text = ""
        '
        'Label108
        '
        Me.Label108.Location = New System.Drawing.Point(350, 836)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(160, 20)
        Me.Label108.Text = ""
        '
        'Label109
        '
        Me.Label109.Location = New System.Drawing.Point(520, 836)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(160, 20)
        Me.Label109.Text = ""
        '
        'Label110
        '
        Me.Label110.Location = New System.Drawing.Point(690, 836)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(160, 20)
        Me.Label110.Text = ""
        '
        'Label111
        '
        Me.Label111.Location = New System.Drawing.Point(860, 836)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(160, 20)
        Me.Label111.Text = ""
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(10, 996)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(160, 120)
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(10, 866)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(160, 20)
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(180, 866)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(160, 20)
        '
        'ComboBox9
        '
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Location = New System.Drawing.Point(350, 866)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(160, 21)
        '
        'Label112
        '
        Me.Label112.Location = New System.Drawing.Point(520, 866)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(160, 20)
        Me.Label112.Text = ""
        '
        'Label113
        '
        Me.Label113.Location = New System.Drawing.Point(690, 866)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(160, 20)
        Me.Label113.Text = ""
        '
        'ComboBox10
        '
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Location = New System.Drawing.Point(860, 866)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(160, 21)
        '
        'Label114
        '
        Me.Label114.Location = New System.Drawing.Point(10, 896)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(160, 20)
        Me.Label114.Text = ""
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.Location = New System.Drawing.Point(180, 896)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.Size = New System.Drawing.Size(160, 20)
        '
        'Label115
        '
        Me.Label115.Location = New System.Drawing.Point(350, 896)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(160, 20)
        Me.Label115.Text = ""
        '
        'ComboBox11
        '
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Location = New System.Drawing.Point(520, 896)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(160, 21)
        '
        'Label116
        '
        Me.Label116.Location = New System.Drawing.Point(690, 896)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(160, 20)
        Me.Label116.Text = ""
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(860, 896)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(160, 20)
        '
        'ComboBox12
        '
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Location = New System.Drawing.Point(10, 926)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(160, 21)
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(180, 926)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(160, 20)
        '
        'Label117
        '
        Me.Label117.Location = New System.Drawing.Point(350, 926)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(160, 20)
        Me.Label117.Text = ""
        '
        'Label118
        '
        Me.Label118.Location = New System.Drawing.Point(520, 926)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(160, 20)
        Me.Label118.Text = ""
        '
        'Label119
        '
        Me.Label119.Location = New System.Drawing.Point(690, 926)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(160, 20)
        Me.Label119.Text = ""
        '
        'Label120
        '
        Me.Label120.Location = New System.Drawing.Point(860, 926)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(160, 20)
        Me.Label120.Text = ""
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(10, 956)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(160, 20)
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(180, 956)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(160, 20)
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(350, 956)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(160, 20)
        '
        'Label121
        '
        Me.Label121.Location = New System.Drawing.Point(520, 956)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(160, 20)
        Me.Label121.Text = ""
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(690, 956)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(160, 20)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.Controls.Add(Me.txtdisper)
        Me.Controls.Add(Me.Label151)
        Me.Controls.Add(Me.txtduesamt)
        Me.Controls.Add(Me.txtchddno)
        Me.Controls.Add(Me.cmbbank)
        Me.Controls.Add(Me.Label148)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.txtdiscountamt)
        Me.Controls.Add(Me.txtotherpay)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label147)
        Me.Controls.Add(Me.txtcashpay)
        Me.Controls.Add(Me.Label66)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Label87)
        Me.Controls.Add(Me.Label88)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.Label89)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Label94)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Label95)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.Label96)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.Label97)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Label98)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.Label99)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.Label100)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.Label101)
        Me.Controls.Add(Me.Label102)
        Me.Controls.Add(Me.Label103)
        Me.Controls.Add(Me.ComboBox4)
        Me.Controls.Add(Me.Label104)
        Me.Controls.Add(Me.ComboBox5)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.ComboBox6)
        Me.Controls.Add(Me.ComboBox7)
        Me.Controls.Add(Me.ComboBox8)
        Me.Controls.Add(Me.Label105)
        Me.Controls.Add(Me.Label106)
        Me.Controls.Add(Me.TextBox16)
        Me.Controls.Add(Me.Label107)
        Me.Controls.Add(Me.Label108)
        Me.Controls.Add(Me.Label109)
        Me.Controls.Add(Me.Label110)
        Me.Controls.Add(Me.Label111)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.TextBox18)
        Me.Controls.Add(Me.ComboBox9)
        Me.Controls.Add(Me.Label112)
        Me.Controls.Add(Me.Label113)
        Me.Controls.Add(Me.ComboBox10)
        Me.Controls.Add(Me.Label114)
        Me.Controls.Add(Me.DateTimePicker3)
        Me.Controls.Add(Me.Label115)
        Me.Controls.Add(Me.ComboBox11)
        Me.Controls.Add(Me.Label116)
        Me.Controls.Add(Me.TextBox19)
        Me.Controls.Add(Me.ComboBox12)
        Me.Controls.Add(Me.TextBox20)
        Me.Controls.Add(Me.Label117)
        Me.Controls.Add(Me.Label118)
        Me.Controls.Add(Me.Label119)
        Me.Controls.Add(Me.Label120)
        Me.Controls.Add(Me.TextBox21)
        Me.Controls.Add(Me.TextBox22)
        Me.Controls.Add(Me.TextBox23)
        Me.Controls.Add(Me.Label121)
        Me.Controls.Add(Me.TextBox24)
        Me.Controls.Add(Me.ComboBox13)
        Me.Controls.Add(Me.TextBox25)
        Me.Controls.Add(Me.ComboBox14)
        Me.Controls.Add(Me.ComboBox15)
        Me.Controls.Add(Me.TextBox26)
        Me.Controls.Add(Me.ComboBox16)
        Me.Controls.Add(Me.Label122)
        Me.Controls.Add(Me.Label123)
        Me.Controls.Add(Me.Label124)
        Me.Controls.Add(Me.Label125)
        Me.Controls.Add(Me.Label126)
        Me.Controls.Add(Me.Label127)
        Me.Controls.Add(Me.Label128)
        Me.Controls.Add(Me.Label129)
        Me.Controls.Add(Me.Label130)
        Me.Controls.Add(Me.Label131)
        Me.Controls.Add(Me.Label132)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'TabControl1
        '
        Me.TabControl1.Size = New System.Drawing.Size(1038, 1153)
        '
        'grouppatientprevies
        '
        Me.grouppatientprevies.Size = New System.Drawing.Size(277, 155)
        '
        'GroupBox3
        '
        Me.GroupBox3.Size = New System.Drawing.Size(209, 57)
        '
        'GroupBox5
        '
        Me.GroupBox5.Size = New System.Drawing.Size(255, 130)
        '
        'GroupBox4
        '
        Me.GroupBox4.Size = New System.Drawing.Size(208, 57)
        '
        'GroupBox1
        '
        Me.GroupBox1.Size = New System.Drawing.Size(251, 180)
        '
        'Panel1
        '
        Me.Panel1.Size = New System.Drawing.Size(716, 39)
        '
        'GroupBox2
        '
        Me.GroupBox2.Size = New System.Drawing.Size(251, 152)
        Me.AutoScroll = True
    End Sub

End Class
