Partial Class registrationoldnouse
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.lbl21txtregno = New System.Windows.Forms.Label()
        Me.lbl21cmbrefby = New System.Windows.Forms.Label()
        Me.lbl21cmbcatogryofpatient = New System.Windows.Forms.Label()
        Me.lbl21txtname = New System.Windows.Forms.Label()
        Me.lbl21cmbselectrelation = New System.Windows.Forms.Label()
        Me.lbl21txtnameofrelation = New System.Windows.Forms.Label()
        Me.lbl21txtaddress1 = New System.Windows.Forms.Label()
        Me.lbl21txtaddress2 = New System.Windows.Forms.Label()
        Me.lbl21txtcity = New System.Windows.Forms.Label()
        Me.lbl21txtstate = New System.Windows.Forms.Label()
        Me.lbl21txtmob1 = New System.Windows.Forms.Label()
        Me.lbl21txtmob2 = New System.Windows.Forms.Label()
        Me.lbl21cmboccupation = New System.Windows.Forms.Label()
        Me.lbl21datetimetxtdateofbirth = New System.Windows.Forms.Label()
        Me.lbl21txtyear = New System.Windows.Forms.Label()
        Me.lbl21cmbgender = New System.Windows.Forms.Label()
        Me.lbl21txtheight = New System.Windows.Forms.Label()
        Me.lbl21txtweight = New System.Windows.Forms.Label()
        Me.lbl21txtremarks = New System.Windows.Forms.Label()
        Me.lbl21txtpaidfee = New System.Windows.Forms.Label()
        Me.lbl21txtrefroomno = New System.Windows.Forms.Label()
        Me.lbl21cmbconsltantby = New System.Windows.Forms.Label()
        Me.lbl21cmbpatienttype = New System.Windows.Forms.Label()
        Me.lbl21txtbarcode = New System.Windows.Forms.Label()
        Me.lbl21txtno = New System.Windows.Forms.Label()
        Me.lbl21cmbmarotalstatus = New System.Windows.Forms.Label()
        Me.lbl21txtspo2 = New System.Windows.Forms.Label()
        Me.lbl21txtprbpm = New System.Windows.Forms.Label()
        Me.lbl21cmbcountryname = New System.Windows.Forms.Label()
        Me.lbl21txtmanualregno = New System.Windows.Forms.Label()
        Me.lbl21txtcashpay = New System.Windows.Forms.Label()
        Me.lbl21txtotherpay = New System.Windows.Forms.Label()
        Me.lbl21cmbbank = New System.Windows.Forms.Label()
        Me.lbl21txtchddno = New System.Windows.Forms.Label()
        Me.lbl21txtbillno = New System.Windows.Forms.Label()
        Me.lbl21txtmonth = New System.Windows.Forms.Label()
        Me.lbl21txtdays = New System.Windows.Forms.Label()
        Me.lbl21txtdiscountamt = New System.Windows.Forms.Label()
        Me.lbl21txtdisper = New System.Windows.Forms.Label()
        Me.lbl21DATETIMEPIKERreg = New System.Windows.Forms.Label()
        Me.lbl21txtduesamt = New System.Windows.Forms.Label()
        Me.lbl21DateTimePicker1validupto = New System.Windows.Forms.Label()
        Me.lbl21TextBox19 = New System.Windows.Forms.Label()
        '
        'lbl21txtdays
        '
        Me.lbl21txtdays.AutoSize = True
        Me.lbl21txtdays.Location = New System.Drawing.Point(10, 711)
        Me.lbl21txtdays.Name = "lbl21txtdays"
        Me.lbl21txtdays.Text = "Age Day"
        '
        'txtdays
        '
        Me.txtdays.Location = New System.Drawing.Point(10, 730)
        Me.txtdays.Name = "txtdays"
        Me.txtdays.Size = New System.Drawing.Size(160, 20)
        '
        'Label133
        '
        Me.Label133.Location = New System.Drawing.Point(180, 730)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(160, 20)
        Me.Label133.Text = ""
        '
        'lbl21txtmonth
        '
        Me.lbl21txtmonth.AutoSize = True
        Me.lbl21txtmonth.Location = New System.Drawing.Point(350, 711)
        Me.lbl21txtmonth.Name = "lbl21txtmonth"
        Me.lbl21txtmonth.Text = "Age Month"
        '
        'txtmonth
        '
        Me.txtmonth.Location = New System.Drawing.Point(350, 730)
        Me.txtmonth.Name = "txtmonth"
        Me.txtmonth.Size = New System.Drawing.Size(160, 20)
        '
        'Label86
        '
        Me.Label86.Location = New System.Drawing.Point(520, 730)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(160, 20)
        Me.Label86.Text = ""
        '
        'Label84
        '
        Me.Label84.Location = New System.Drawing.Point(690, 730)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(160, 20)
        Me.Label84.Text = ""
        '
        'lbl21DateTimePicker1validupto
        '
        Me.lbl21DateTimePicker1validupto.AutoSize = True
        Me.lbl21DateTimePicker1validupto.Location = New System.Drawing.Point(860, 711)
        Me.lbl21DateTimePicker1validupto.Name = "lbl21DateTimePicker1validupto"
        Me.lbl21DateTimePicker1validupto.Text = "Valid Up To"
        '
        'DateTimePicker1validupto
        '
        Me.DateTimePicker1validupto.Location = New System.Drawing.Point(860, 730)
        Me.DateTimePicker1validupto.Name = "DateTimePicker1validupto"
        Me.DateTimePicker1validupto.Size = New System.Drawing.Size(160, 20)
        '
        'lbl21txtbillno
        '
        Me.lbl21txtbillno.AutoSize = True
        Me.lbl21txtbillno.Location = New System.Drawing.Point(10, 759)
        Me.lbl21txtbillno.Name = "lbl21txtbillno"
        Me.lbl21txtbillno.Text = "Reg Bill No"
        '
        'txtbillno
        '
        Me.txtbillno.Location = New System.Drawing.Point(10, 778)
        Me.txtbillno.Name = "txtbillno"
        Me.txtbillno.Size = New System.Drawing.Size(160, 20)
        '
        'Label82
        '
        Me.Label82.Location = New System.Drawing.Point(180, 778)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(160, 20)
        Me.Label82.Text = ""
        '
        'lbl21txtrefroomno
        '
        Me.lbl21txtrefroomno.AutoSize = True
        Me.lbl21txtrefroomno.Location = New System.Drawing.Point(350, 759)
        Me.lbl21txtrefroomno.Name = "lbl21txtrefroomno"
        Me.lbl21txtrefroomno.Text = "Ref Room No"
        '
        'txtrefroomno
        '
        Me.txtrefroomno.Location = New System.Drawing.Point(350, 778)
        Me.txtrefroomno.Name = "txtrefroomno"
        Me.txtrefroomno.Size = New System.Drawing.Size(160, 20)
        '
        'GroupBox6
        '
        Me.GroupBox6.Location = New System.Drawing.Point(10, 1322)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(330, 120)
        Me.GroupBox6.Text = "GroupBox6"
        Me.GroupBox6.Visible = False
        '
        'lbl21txtdisper
        '
        Me.lbl21txtdisper.AutoSize = True
        Me.lbl21txtdisper.Location = New System.Drawing.Point(10, 1510)
        Me.lbl21txtdisper.Name = "lbl21txtdisper"
        Me.lbl21txtdisper.Text = "Discount %"
        '
        'txtdisper
        '
        Me.txtdisper.Location = New System.Drawing.Point(10, 1525)
        Me.txtdisper.Name = "txtdisper"
        Me.txtdisper.Size = New System.Drawing.Size(160, 20)
        '
        'Label151
        '
        Me.Label151.Location = New System.Drawing.Point(180, 1525)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(160, 20)
        Me.Label151.Text = ""
        '
        'lbl21txtduesamt
        '
        Me.lbl21txtduesamt.AutoSize = True
        Me.lbl21txtduesamt.Location = New System.Drawing.Point(350, 1510)
        Me.lbl21txtduesamt.Name = "lbl21txtduesamt"
        Me.lbl21txtduesamt.Text = "Dues Amt"
        '
        'txtduesamt
        '
        Me.txtduesamt.Location = New System.Drawing.Point(350, 1525)
        Me.txtduesamt.Name = "txtduesamt"
        Me.txtduesamt.Size = New System.Drawing.Size(160, 20)
        '
        'lbl21txtchddno
        '
        Me.lbl21txtchddno.AutoSize = True
        Me.lbl21txtchddno.Location = New System.Drawing.Point(520, 1510)
        Me.lbl21txtchddno.Name = "lbl21txtchddno"
        Me.lbl21txtchddno.Text = "Ch/DD No"
        '
        'txtchddno
        '
        Me.txtchddno.Location = New System.Drawing.Point(520, 1525)
        Me.txtchddno.Name = "txtchddno"
        Me.txtchddno.Size = New System.Drawing.Size(160, 20)
        '
        'lbl21cmbbank
        '
        Me.lbl21cmbbank.AutoSize = True
        Me.lbl21cmbbank.Location = New System.Drawing.Point(690, 1510)
        Me.lbl21cmbbank.Name = "lbl21cmbbank"
        Me.lbl21cmbbank.Text = "Other Type"
        '
        'cmbbank
        '
        Me.cmbbank.FormattingEnabled = True
        Me.cmbbank.Location = New System.Drawing.Point(690, 1525)
        Me.cmbbank.Name = "cmbbank"
        Me.cmbbank.Size = New System.Drawing.Size(160, 21)
        '
        'Label148
        '
        Me.Label148.Location = New System.Drawing.Point(860, 1525)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(160, 20)
        Me.Label148.Text = ""
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(10, 1573)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(160, 20)
        Me.Label22.Text = ""
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(180, 1573)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(160, 20)
        Me.Label55.Text = ""
        '
        'lbl21txtdiscountamt
        '
        Me.lbl21txtdiscountamt.AutoSize = True
        Me.lbl21txtdiscountamt.Location = New System.Drawing.Point(350, 1558)
        Me.lbl21txtdiscountamt.Name = "lbl21txtdiscountamt"
        Me.lbl21txtdiscountamt.Text = "Discount Amt"
        '
        'txtdiscountamt
        '
        Me.txtdiscountamt.Location = New System.Drawing.Point(350, 1573)
        Me.txtdiscountamt.Name = "txtdiscountamt"
        Me.txtdiscountamt.Size = New System.Drawing.Size(160, 20)
        '
        'lbl21txtotherpay
        '
        Me.lbl21txtotherpay.AutoSize = True
        Me.lbl21txtotherpay.Location = New System.Drawing.Point(520, 1558)
        Me.lbl21txtotherpay.Name = "lbl21txtotherpay"
        Me.lbl21txtotherpay.Text = "Other Receive"
        '
        'txtotherpay
        '
        Me.txtotherpay.Location = New System.Drawing.Point(520, 1573)
        Me.txtotherpay.Name = "txtotherpay"
        Me.txtotherpay.Size = New System.Drawing.Size(160, 20)
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(690, 1573)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(160, 20)
        Me.Label57.Text = ""
        '
        'Label147
        '
        Me.Label147.Location = New System.Drawing.Point(860, 1573)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(160, 20)
        Me.Label147.Text = ""
        '
        'lbl21txtcashpay
        '
        Me.lbl21txtcashpay.AutoSize = True
        Me.lbl21txtcashpay.Location = New System.Drawing.Point(10, 1606)
        Me.lbl21txtcashpay.Name = "lbl21txtcashpay"
        Me.lbl21txtcashpay.Text = "Cash Receive"
        '
        'txtcashpay
        '
        Me.txtcashpay.Location = New System.Drawing.Point(10, 1621)
        Me.txtcashpay.Name = "txtcashpay"
        Me.txtcashpay.Size = New System.Drawing.Size(160, 20)
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(180, 1621)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(160, 20)
        Me.Label66.Text = ""
        '
        'txtregnoextra
        '
        Me.txtregnoextra.Location = New System.Drawing.Point(520, 778)
        Me.txtregnoextra.Name = "txtregnoextra"
        Me.txtregnoextra.Size = New System.Drawing.Size(160, 20)
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(690, 778)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(160, 25)
        Me.Button7.Text = "Button7"
        Me.Button7.Visible = False
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(860, 778)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(160, 25)
        Me.Button2.Text = "Close"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(10, 826)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(160, 20)
        Me.Label35.Text = "Label35"
        Me.Label35.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(180, 826)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(160, 25)
        Me.Button1.Text = "Button1"
        Me.Button1.Visible = False
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(350, 826)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(160, 20)
        Me.Label18.Text = "Label18"
        Me.Label18.Visible = False
        '
        'lbl21txtpaidfee
        '
        Me.lbl21txtpaidfee.AutoSize = True
        Me.lbl21txtpaidfee.Location = New System.Drawing.Point(520, 807)
        Me.lbl21txtpaidfee.Name = "lbl21txtpaidfee"
        Me.lbl21txtpaidfee.Text = "Paid Fee"
        '
        'txtpaidfee
        '
        Me.txtpaidfee.Location = New System.Drawing.Point(520, 826)
        Me.txtpaidfee.Name = "txtpaidfee"
        Me.txtpaidfee.Size = New System.Drawing.Size(160, 20)
        '
        'lbl21datetimetxtdateofbirth
        '
        Me.lbl21datetimetxtdateofbirth.AutoSize = True
        Me.lbl21datetimetxtdateofbirth.Location = New System.Drawing.Point(690, 807)
        Me.lbl21datetimetxtdateofbirth.Name = "lbl21datetimetxtdateofbirth"
        Me.lbl21datetimetxtdateofbirth.Text = "Date of Birth"
        '
        'datetimetxtdateofbirth
        '
        Me.datetimetxtdateofbirth.Location = New System.Drawing.Point(690, 826)
        Me.datetimetxtdateofbirth.Name = "datetimetxtdateofbirth"
        Me.datetimetxtdateofbirth.Size = New System.Drawing.Size(160, 20)
        '
        'lbl21txtmanualregno
        '
        Me.lbl21txtmanualregno.AutoSize = True
        Me.lbl21txtmanualregno.Location = New System.Drawing.Point(860, 807)
        Me.lbl21txtmanualregno.Name = "lbl21txtmanualregno"
        Me.lbl21txtmanualregno.Text = "Manual Reg No"
        '
        'txtmanualregno
        '
        Me.txtmanualregno.Location = New System.Drawing.Point(860, 826)
        Me.txtmanualregno.Name = "txtmanualregno"
        Me.txtmanualregno.Size = New System.Drawing.Size(160, 20)
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(10, 874)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(160, 20)
        Me.Label27.Text = "Label27"
        Me.Label27.Visible = False
        '
        'lbl21txtbarcode
        '
        Me.lbl21txtbarcode.AutoSize = True
        Me.lbl21txtbarcode.Location = New System.Drawing.Point(180, 855)
        Me.lbl21txtbarcode.Name = "lbl21txtbarcode"
        Me.lbl21txtbarcode.Text = "Barcode No"
        '
        'txtbarcode
        '
        Me.txtbarcode.Location = New System.Drawing.Point(180, 874)
        Me.txtbarcode.Name = "txtbarcode"
        Me.txtbarcode.Size = New System.Drawing.Size(160, 20)
        '
        'Label77
        '
        Me.Label77.Location = New System.Drawing.Point(350, 874)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(160, 20)
        Me.Label77.Text = ""
        '
        'lbl21cmbcountryname
        '
        Me.lbl21cmbcountryname.AutoSize = True
        Me.lbl21cmbcountryname.Location = New System.Drawing.Point(520, 855)
        Me.lbl21cmbcountryname.Name = "lbl21cmbcountryname"
        Me.lbl21cmbcountryname.Text = "Country"
        '
        'cmbcountryname
        '
        Me.cmbcountryname.FormattingEnabled = True
        Me.cmbcountryname.Location = New System.Drawing.Point(520, 874)
        Me.cmbcountryname.Name = "cmbcountryname"
        Me.cmbcountryname.Size = New System.Drawing.Size(160, 21)
        '
        'Label74
        '
        Me.Label74.Location = New System.Drawing.Point(690, 874)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(160, 20)
        Me.Label74.Text = ""
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(860, 874)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(160, 20)
        Me.Label17.Text = "Label17"
        Me.Label17.Visible = False
        '
        'lbl21txtremarks
        '
        Me.lbl21txtremarks.AutoSize = True
        Me.lbl21txtremarks.Location = New System.Drawing.Point(350, 1303)
        Me.lbl21txtremarks.Name = "lbl21txtremarks"
        Me.lbl21txtremarks.Text = "Remarks"
        '
        'txtremarks
        '
        Me.txtremarks.Location = New System.Drawing.Point(350, 1322)
        Me.txtremarks.Name = "txtremarks"
        Me.txtremarks.Size = New System.Drawing.Size(330, 90)
        '
        'lbl21txtprbpm
        '
        Me.lbl21txtprbpm.AutoSize = True
        Me.lbl21txtprbpm.Location = New System.Drawing.Point(10, 903)
        Me.lbl21txtprbpm.Name = "lbl21txtprbpm"
        Me.lbl21txtprbpm.Text = "PR bpm"
        '
        'txtprbpm
        '
        Me.txtprbpm.Location = New System.Drawing.Point(10, 922)
        Me.txtprbpm.Name = "txtprbpm"
        Me.txtprbpm.Size = New System.Drawing.Size(160, 20)
        '
        'Label70
        '
        Me.Label70.Location = New System.Drawing.Point(180, 922)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(160, 20)
        Me.Label70.Text = ""
        '
        'lbl21txtspo2
        '
        Me.lbl21txtspo2.AutoSize = True
        Me.lbl21txtspo2.Location = New System.Drawing.Point(350, 903)
        Me.lbl21txtspo2.Name = "lbl21txtspo2"
        Me.lbl21txtspo2.Text = "SpO2"
        '
        'txtspo2
        '
        Me.txtspo2.Location = New System.Drawing.Point(350, 922)
        Me.txtspo2.Name = "txtspo2"
        Me.txtspo2.Size = New System.Drawing.Size(160, 20)
        '
        'Label69
        '
        Me.Label69.Location = New System.Drawing.Point(520, 922)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(160, 20)
        Me.Label69.Text = ""
        '
        'txtregnodublicate
        '
        Me.txtregnodublicate.Location = New System.Drawing.Point(690, 922)
        Me.txtregnodublicate.Name = "txtregnodublicate"
        Me.txtregnodublicate.Size = New System.Drawing.Size(160, 20)
        Me.txtregnodublicate.Text = ""
        '
        'lblopdprint
        '
        Me.lblopdprint.Location = New System.Drawing.Point(860, 922)
        Me.lblopdprint.Name = "lblopdprint"
        Me.lblopdprint.Size = New System.Drawing.Size(160, 20)
        Me.lblopdprint.Text = "opdprint"
        Me.lblopdprint.Visible = False
        '
        'lbl21cmbmarotalstatus
        '
        Me.lbl21cmbmarotalstatus.AutoSize = True
        Me.lbl21cmbmarotalstatus.Location = New System.Drawing.Point(10, 951)
        Me.lbl21cmbmarotalstatus.Name = "lbl21cmbmarotalstatus"
        Me.lbl21cmbmarotalstatus.Text = "Marital Status"
        '
        'cmbmarotalstatus
        '
        Me.cmbmarotalstatus.FormattingEnabled = True
        Me.cmbmarotalstatus.Location = New System.Drawing.Point(10, 970)
        Me.cmbmarotalstatus.Name = "cmbmarotalstatus"
        Me.cmbmarotalstatus.Size = New System.Drawing.Size(160, 21)
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(180, 970)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(160, 20)
        Me.Label50.Text = ""
        '
        'lbl21txtmob2
        '
        Me.lbl21txtmob2.AutoSize = True
        Me.lbl21txtmob2.Location = New System.Drawing.Point(350, 951)
        Me.lbl21txtmob2.Name = "lbl21txtmob2"
        Me.lbl21txtmob2.Text = "Mob 2"
        '
        'txtmob2
        '
        Me.txtmob2.FormattingEnabled = True
        Me.txtmob2.Location = New System.Drawing.Point(350, 970)
        Me.txtmob2.Name = "txtmob2"
        Me.txtmob2.Size = New System.Drawing.Size(160, 21)
        '
        'lbl21txtyear
        '
        Me.lbl21txtyear.AutoSize = True
        Me.lbl21txtyear.Location = New System.Drawing.Point(520, 951)
        Me.lbl21txtyear.Name = "lbl21txtyear"
        Me.lbl21txtyear.Text = "Age"
        '
        'txtyear
        '
        Me.txtyear.Location = New System.Drawing.Point(520, 970)
        Me.txtyear.Name = "txtyear"
        Me.txtyear.Size = New System.Drawing.Size(160, 20)
        '
        'lbl21txtstate
        '
        Me.lbl21txtstate.AutoSize = True
        Me.lbl21txtstate.Location = New System.Drawing.Point(690, 951)
        Me.lbl21txtstate.Name = "lbl21txtstate"
        Me.lbl21txtstate.Text = "State"
        '
        'txtstate
        '
        Me.txtstate.FormattingEnabled = True
        Me.txtstate.Location = New System.Drawing.Point(690, 970)
        Me.txtstate.Name = "txtstate"
        Me.txtstate.Size = New System.Drawing.Size(160, 21)
        '
        'lbl21txtcity
        '
        Me.lbl21txtcity.AutoSize = True
        Me.lbl21txtcity.Location = New System.Drawing.Point(860, 951)
        Me.lbl21txtcity.Name = "lbl21txtcity"
        Me.lbl21txtcity.Text = "City"
        '
        'txtcity
        '
        Me.txtcity.FormattingEnabled = True
        Me.txtcity.Location = New System.Drawing.Point(860, 970)
        Me.txtcity.Name = "txtcity"
        Me.txtcity.Size = New System.Drawing.Size(160, 21)
        '
        'lbl21cmbconsltantby
        '
        Me.lbl21cmbconsltantby.AutoSize = True
        Me.lbl21cmbconsltantby.Location = New System.Drawing.Point(10, 999)
        Me.lbl21cmbconsltantby.Name = "lbl21cmbconsltantby"
        Me.lbl21cmbconsltantby.Text = "Consultant"
        '
        'cmbconsltantby
        '
        Me.cmbconsltantby.FormattingEnabled = True
        Me.cmbconsltantby.Location = New System.Drawing.Point(10, 1018)
        Me.cmbconsltantby.Name = "cmbconsltantby"
        Me.cmbconsltantby.Size = New System.Drawing.Size(160, 21)
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(180, 1018)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(160, 20)
        Me.Label60.Text = ""
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(350, 1018)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(160, 20)
        Me.Label48.Text = "Label48"
        Me.Label48.Visible = False
        '
        'lbl21txtno
        '
        Me.lbl21txtno.AutoSize = True
        Me.lbl21txtno.Location = New System.Drawing.Point(520, 999)
        Me.lbl21txtno.Name = "lbl21txtno"
        Me.lbl21txtno.Text = "Patient No"
        '
        'txtno
        '
        Me.txtno.Location = New System.Drawing.Point(520, 1018)
        Me.txtno.Name = "txtno"
        Me.txtno.Size = New System.Drawing.Size(160, 20)
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(690, 1018)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(160, 20)
        Me.Label58.Text = ""
        '
        'lblsize
        '
        Me.lblsize.Location = New System.Drawing.Point(860, 1018)
        Me.lblsize.Name = "lblsize"
        Me.lblsize.Size = New System.Drawing.Size(160, 20)
        Me.lblsize.Text = "size"
        Me.lblsize.Visible = False
        '
        'lblmrp
        '
        Me.lblmrp.Location = New System.Drawing.Point(10, 1066)
        Me.lblmrp.Name = "lblmrp"
        Me.lblmrp.Size = New System.Drawing.Size(160, 20)
        Me.lblmrp.Text = "mrp"
        Me.lblmrp.Visible = False
        '
        'lblbcode
        '
        Me.lblbcode.Location = New System.Drawing.Point(180, 1066)
        Me.lblbcode.Name = "lblbcode"
        Me.lblbcode.Size = New System.Drawing.Size(160, 20)
        Me.lblbcode.Text = "bcode"
        Me.lblbcode.Visible = False
        '
        'txtrecno
        '
        Me.txtrecno.Location = New System.Drawing.Point(350, 1066)
        Me.txtrecno.Name = "txtrecno"
        Me.txtrecno.Size = New System.Drawing.Size(160, 20)
        '
        'lbl21cmbpatienttype
        '
        Me.lbl21cmbpatienttype.AutoSize = True
        Me.lbl21cmbpatienttype.Location = New System.Drawing.Point(520, 1047)
        Me.lbl21cmbpatienttype.Name = "lbl21cmbpatienttype"
        Me.lbl21cmbpatienttype.Text = "Patient Type"
        '
        'cmbpatienttype
        '
        Me.cmbpatienttype.FormattingEnabled = True
        Me.cmbpatienttype.Location = New System.Drawing.Point(520, 1066)
        Me.cmbpatienttype.Name = "cmbpatienttype"
        Me.cmbpatienttype.Size = New System.Drawing.Size(160, 21)
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(690, 1066)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(160, 20)
        Me.Label32.Text = "Label32"
        Me.Label32.Visible = False
        '
        'lbl21DATETIMEPIKERreg
        '
        Me.lbl21DATETIMEPIKERreg.AutoSize = True
        Me.lbl21DATETIMEPIKERreg.Location = New System.Drawing.Point(860, 1047)
        Me.lbl21DATETIMEPIKERreg.Name = "lbl21DATETIMEPIKERreg"
        Me.lbl21DATETIMEPIKERreg.Text = "Reg Date"
        '
        'DATETIMEPIKERreg
        '
        Me.DATETIMEPIKERreg.Location = New System.Drawing.Point(860, 1066)
        Me.DATETIMEPIKERreg.Name = "DATETIMEPIKERreg"
        Me.DATETIMEPIKERreg.Size = New System.Drawing.Size(160, 20)
        '
        'lbl21cmbgender
        '
        Me.lbl21cmbgender.AutoSize = True
        Me.lbl21cmbgender.Location = New System.Drawing.Point(10, 1095)
        Me.lbl21cmbgender.Name = "lbl21cmbgender"
        Me.lbl21cmbgender.Text = "Sex"
        '
        'cmbgender
        '
        Me.cmbgender.FormattingEnabled = True
        Me.cmbgender.Location = New System.Drawing.Point(10, 1114)
        Me.cmbgender.Name = "cmbgender"
        Me.cmbgender.Size = New System.Drawing.Size(160, 21)
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(180, 1114)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(160, 20)
        Me.Label36.Text = "Label36"
        Me.Label36.Visible = False
        '
        'lbl21txtweight
        '
        Me.lbl21txtweight.AutoSize = True
        Me.lbl21txtweight.Location = New System.Drawing.Point(350, 1095)
        Me.lbl21txtweight.Name = "lbl21txtweight"
        Me.lbl21txtweight.Text = "Weight"
        '
        'txtweight
        '
        Me.txtweight.Location = New System.Drawing.Point(350, 1114)
        Me.txtweight.Name = "txtweight"
        Me.txtweight.Size = New System.Drawing.Size(160, 20)
        '
        'lbl21cmboccupation
        '
        Me.lbl21cmboccupation.AutoSize = True
        Me.lbl21cmboccupation.Location = New System.Drawing.Point(520, 1095)
        Me.lbl21cmboccupation.Name = "lbl21cmboccupation"
        Me.lbl21cmboccupation.Text = "Occupation"
        '
        'cmboccupation
        '
        Me.cmboccupation.FormattingEnabled = True
        Me.cmboccupation.Location = New System.Drawing.Point(520, 1114)
        Me.cmboccupation.Name = "cmboccupation"
        Me.cmboccupation.Size = New System.Drawing.Size(160, 21)
        '
        'lbl21txtheight
        '
        Me.lbl21txtheight.AutoSize = True
        Me.lbl21txtheight.Location = New System.Drawing.Point(690, 1095)
        Me.lbl21txtheight.Name = "lbl21txtheight"
        Me.lbl21txtheight.Text = "Height"
        '
        'txtheight
        '
        Me.txtheight.Location = New System.Drawing.Point(690, 1114)
        Me.txtheight.Name = "txtheight"
        Me.txtheight.Size = New System.Drawing.Size(160, 20)
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(860, 1114)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(160, 20)
        Me.Label16.Text = "Label16"
        Me.Label16.Visible = False
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(10, 1162)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(160, 20)
        Me.Label15.Text = "Label15"
        Me.Label15.Visible = False
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(180, 1162)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(160, 20)
        Me.Label14.Text = "Label14"
        Me.Label14.Visible = False
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(350, 1162)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(160, 20)
        Me.Label13.Text = "Label13"
        Me.Label13.Visible = False
        '
        'lbl21txtmob1
        '
        Me.lbl21txtmob1.AutoSize = True
        Me.lbl21txtmob1.Location = New System.Drawing.Point(520, 1143)
        Me.lbl21txtmob1.Name = "lbl21txtmob1"
        Me.lbl21txtmob1.Text = "Mob 1"
        '
        'txtmob1
        '
        Me.txtmob1.Location = New System.Drawing.Point(520, 1162)
        Me.txtmob1.Name = "txtmob1"
        Me.txtmob1.Size = New System.Drawing.Size(160, 20)
        '
        'lbl21txtaddress2
        '
        Me.lbl21txtaddress2.AutoSize = True
        Me.lbl21txtaddress2.Location = New System.Drawing.Point(690, 1143)
        Me.lbl21txtaddress2.Name = "lbl21txtaddress2"
        Me.lbl21txtaddress2.Text = "Address 2"
        '
        'txtaddress2
        '
        Me.txtaddress2.Location = New System.Drawing.Point(690, 1162)
        Me.txtaddress2.Name = "txtaddress2"
        Me.txtaddress2.Size = New System.Drawing.Size(160, 20)
        '
        'lbl21txtaddress1
        '
        Me.lbl21txtaddress1.AutoSize = True
        Me.lbl21txtaddress1.Location = New System.Drawing.Point(860, 1143)
        Me.lbl21txtaddress1.Name = "lbl21txtaddress1"
        Me.lbl21txtaddress1.Text = "Address 1"
        '
        'txtaddress1
        '
        Me.txtaddress1.Location = New System.Drawing.Point(860, 1162)
        Me.txtaddress1.Name = "txtaddress1"
        Me.txtaddress1.Size = New System.Drawing.Size(160, 20)
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(10, 1210)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(160, 20)
        Me.Label12.Text = "Label12"
        Me.Label12.Visible = False
        '
        'lbl21txtnameofrelation
        '
        Me.lbl21txtnameofrelation.AutoSize = True
        Me.lbl21txtnameofrelation.Location = New System.Drawing.Point(180, 1191)
        Me.lbl21txtnameofrelation.Name = "lbl21txtnameofrelation"
        Me.lbl21txtnameofrelation.Text = "Relation Name"
        '
        'txtnameofrelation
        '
        Me.txtnameofrelation.Location = New System.Drawing.Point(180, 1210)
        Me.txtnameofrelation.Name = "txtnameofrelation"
        Me.txtnameofrelation.Size = New System.Drawing.Size(160, 20)
        '
        'lbl21cmbselectrelation
        '
        Me.lbl21cmbselectrelation.AutoSize = True
        Me.lbl21cmbselectrelation.Location = New System.Drawing.Point(350, 1191)
        Me.lbl21cmbselectrelation.Name = "lbl21cmbselectrelation"
        Me.lbl21cmbselectrelation.Text = "Relation"
        '
        'cmbselectrelation
        '
        Me.cmbselectrelation.FormattingEnabled = True
        Me.cmbselectrelation.Location = New System.Drawing.Point(350, 1210)
        Me.cmbselectrelation.Name = "cmbselectrelation"
        Me.cmbselectrelation.Size = New System.Drawing.Size(160, 21)
        '
        'lbl21txtname
        '
        Me.lbl21txtname.AutoSize = True
        Me.lbl21txtname.Location = New System.Drawing.Point(520, 1191)
        Me.lbl21txtname.Name = "lbl21txtname"
        Me.lbl21txtname.Text = "Patient Name"
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(520, 1210)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(160, 20)
        '
        'lbl21cmbcatogryofpatient
        '
        Me.lbl21cmbcatogryofpatient.AutoSize = True
        Me.lbl21cmbcatogryofpatient.Location = New System.Drawing.Point(690, 1191)
        Me.lbl21cmbcatogryofpatient.Name = "lbl21cmbcatogryofpatient"
        Me.lbl21cmbcatogryofpatient.Text = "Type of Patient"
        '
        'cmbcatogryofpatient
        '
        Me.cmbcatogryofpatient.FormattingEnabled = True
        Me.cmbcatogryofpatient.Location = New System.Drawing.Point(690, 1210)
        Me.cmbcatogryofpatient.Name = "cmbcatogryofpatient"
        Me.cmbcatogryofpatient.Size = New System.Drawing.Size(160, 21)
        '
        'lbl21cmbrefby
        '
        Me.lbl21cmbrefby.AutoSize = True
        Me.lbl21cmbrefby.Location = New System.Drawing.Point(860, 1191)
        Me.lbl21cmbrefby.Name = "lbl21cmbrefby"
        Me.lbl21cmbrefby.Text = "Ref By"
        '
        'cmbrefby
        '
        Me.cmbrefby.FormattingEnabled = True
        Me.cmbrefby.Location = New System.Drawing.Point(860, 1210)
        Me.cmbrefby.Name = "cmbrefby"
        Me.cmbrefby.Size = New System.Drawing.Size(160, 21)
        '
        'lbl21txtregno
        '
        Me.lbl21txtregno.AutoSize = True
        Me.lbl21txtregno.Location = New System.Drawing.Point(10, 1239)
        Me.lbl21txtregno.Name = "lbl21txtregno"
        Me.lbl21txtregno.Text = "Reg No"
        '
        'txtregno
        '
        Me.txtregno.Location = New System.Drawing.Point(10, 1258)
        '
        'Label150
        '
        Me.Label150.Location = New System.Drawing.Point(10, 152)
        '
        'ComboBox7
        '
        Me.ComboBox7.Location = New System.Drawing.Point(350, 1621)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox7.Visible = False
        '
        'ComboBox8
        '
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Location = New System.Drawing.Point(520, 1621)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox8.Visible = False
        '
        'Label105
        '
        Me.Label105.Location = New System.Drawing.Point(690, 1621)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(160, 20)
        Me.Label105.Text = ""
        '
        'Label106
        '
        Me.Label106.Location = New System.Drawing.Point(860, 1621)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(160, 20)
        Me.Label106.Text = ""
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(10, 1669)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(160, 20)
        Me.TextBox16.Visible = False
        '
        'Label107
        '
        Me.Label107.Location = New System.Drawing.Point(180, 1669)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(160, 20)
        Me.Label107.Text = ""
        '
        'Label108
        '
        Me.Label108.Location = New System.Drawing.Point(350, 1669)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(160, 20)
        Me.Label108.Text = ""
        '
        'Label109
        '
        Me.Label109.Location = New System.Drawing.Point(520, 1669)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(160, 20)
        Me.Label109.Text = ""
        '
        'Label110
        '
        Me.Label110.Location = New System.Drawing.Point(690, 1669)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(160, 20)
        Me.Label110.Text = ""
        '
        'Label111
        '
        Me.Label111.Location = New System.Drawing.Point(860, 1669)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(160, 20)
        Me.Label111.Text = ""
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(10, 1925)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(160, 120)
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(10, 1717)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(160, 20)
        Me.TextBox17.Visible = False
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(180, 1717)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(160, 20)
        Me.TextBox18.Visible = False
        '
        'ComboBox9
        '
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Location = New System.Drawing.Point(350, 1717)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox9.Visible = False
        '
        'Label112
        '
        Me.Label112.Location = New System.Drawing.Point(520, 1717)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(160, 20)
        Me.Label112.Text = ""
        '
        'Label113
        '
        Me.Label113.Location = New System.Drawing.Point(690, 1717)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(160, 20)
        Me.Label113.Text = ""
        '
        'ComboBox10
        '
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Location = New System.Drawing.Point(860, 1717)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox10.Visible = False
        '
        'Label114
        '
        Me.Label114.Location = New System.Drawing.Point(10, 1765)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(160, 20)
        Me.Label114.Text = ""
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.Location = New System.Drawing.Point(180, 1765)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker3.Visible = False
        '
        'Label115
        '
        Me.Label115.Location = New System.Drawing.Point(350, 1765)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(160, 20)
        Me.Label115.Text = ""
        '
        'ComboBox11
        '
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Location = New System.Drawing.Point(520, 1765)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox11.Visible = False
        '
        'Label116
        '
        Me.Label116.Location = New System.Drawing.Point(690, 1765)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(160, 20)
        Me.Label116.Text = ""
        '
        'lbl21TextBox19
        '
        Me.lbl21TextBox19.AutoSize = True
        Me.lbl21TextBox19.Location = New System.Drawing.Point(860, 1750)
        Me.lbl21TextBox19.Name = "lbl21TextBox19"
        Me.lbl21TextBox19.Text = "Edit Ch/DD No"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(860, 1765)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(160, 20)
        '
        'ComboBox12
        '
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Location = New System.Drawing.Point(10, 1813)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox12.Visible = False
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(180, 1813)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(160, 20)
        Me.TextBox20.Visible = False
        '
        'Label117
        '
        Me.Label117.Location = New System.Drawing.Point(350, 1813)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(160, 20)
        Me.Label117.Text = ""
        '
        'Label118
        '
        Me.Label118.Location = New System.Drawing.Point(520, 1813)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(160, 20)
        Me.Label118.Text = ""
        '
        'Label119
        '
        Me.Label119.Location = New System.Drawing.Point(690, 1813)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(160, 20)
        Me.Label119.Text = ""
        '
        'Label120
        '
        Me.Label120.Location = New System.Drawing.Point(860, 1813)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(160, 20)
        Me.Label120.Text = ""
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(10, 1861)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(160, 20)
        Me.TextBox21.Visible = False
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(180, 1861)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(160, 20)
        Me.TextBox22.Visible = False
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(350, 1861)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(160, 20)
        Me.TextBox23.Visible = False
        '
        'Label121
        '
        Me.Label121.Location = New System.Drawing.Point(520, 1861)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(160, 20)
        Me.Label121.Text = ""
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(690, 1861)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(160, 20)
        Me.TextBox24.Visible = False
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
        Me.TabPage1.Controls.Add(Me.lbl21txtregno)
        Me.TabPage1.Controls.Add(Me.lbl21cmbrefby)
        Me.TabPage1.Controls.Add(Me.lbl21cmbcatogryofpatient)
        Me.TabPage1.Controls.Add(Me.lbl21txtname)
        Me.TabPage1.Controls.Add(Me.lbl21cmbselectrelation)
        Me.TabPage1.Controls.Add(Me.lbl21txtnameofrelation)
        Me.TabPage1.Controls.Add(Me.lbl21txtaddress1)
        Me.TabPage1.Controls.Add(Me.lbl21txtaddress2)
        Me.TabPage1.Controls.Add(Me.lbl21txtcity)
        Me.TabPage1.Controls.Add(Me.lbl21txtstate)
        Me.TabPage1.Controls.Add(Me.lbl21txtmob1)
        Me.TabPage1.Controls.Add(Me.lbl21txtmob2)
        Me.TabPage1.Controls.Add(Me.lbl21cmboccupation)
        Me.TabPage1.Controls.Add(Me.lbl21datetimetxtdateofbirth)
        Me.TabPage1.Controls.Add(Me.lbl21txtyear)
        Me.TabPage1.Controls.Add(Me.lbl21cmbgender)
        Me.TabPage1.Controls.Add(Me.lbl21txtheight)
        Me.TabPage1.Controls.Add(Me.lbl21txtweight)
        Me.TabPage1.Controls.Add(Me.lbl21txtremarks)
        Me.TabPage1.Controls.Add(Me.lbl21txtpaidfee)
        Me.TabPage1.Controls.Add(Me.lbl21txtrefroomno)
        Me.TabPage1.Controls.Add(Me.lbl21cmbconsltantby)
        Me.TabPage1.Controls.Add(Me.lbl21cmbpatienttype)
        Me.TabPage1.Controls.Add(Me.lbl21txtbarcode)
        Me.TabPage1.Controls.Add(Me.lbl21txtno)
        Me.TabPage1.Controls.Add(Me.lbl21cmbmarotalstatus)
        Me.TabPage1.Controls.Add(Me.lbl21txtspo2)
        Me.TabPage1.Controls.Add(Me.lbl21txtprbpm)
        Me.TabPage1.Controls.Add(Me.lbl21cmbcountryname)
        Me.TabPage1.Controls.Add(Me.lbl21txtmanualregno)
        Me.Controls.Add(Me.lbl21txtcashpay)
        Me.Controls.Add(Me.lbl21txtotherpay)
        Me.Controls.Add(Me.lbl21cmbbank)
        Me.Controls.Add(Me.lbl21txtchddno)
        Me.TabPage1.Controls.Add(Me.lbl21txtbillno)
        Me.TabPage1.Controls.Add(Me.lbl21txtmonth)
        Me.TabPage1.Controls.Add(Me.lbl21txtdays)
        Me.Controls.Add(Me.lbl21txtdiscountamt)
        Me.Controls.Add(Me.lbl21txtdisper)
        Me.TabPage1.Controls.Add(Me.lbl21DATETIMEPIKERreg)
        Me.Controls.Add(Me.lbl21txtduesamt)
        Me.TabPage1.Controls.Add(Me.lbl21DateTimePicker1validupto)
        Me.Controls.Add(Me.lbl21TextBox19)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'TabControl1
        '
        Me.TabControl1.Size = New System.Drawing.Size(1038, 1482)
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

    Friend WithEvents lbl21txtregno As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrefby As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbcatogryofpatient As System.Windows.Forms.Label
    Friend WithEvents lbl21txtname As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbselectrelation As System.Windows.Forms.Label
    Friend WithEvents lbl21txtnameofrelation As System.Windows.Forms.Label
    Friend WithEvents lbl21txtaddress1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtaddress2 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcity As System.Windows.Forms.Label
    Friend WithEvents lbl21txtstate As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmob1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmob2 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmboccupation As System.Windows.Forms.Label
    Friend WithEvents lbl21datetimetxtdateofbirth As System.Windows.Forms.Label
    Friend WithEvents lbl21txtyear As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbgender As System.Windows.Forms.Label
    Friend WithEvents lbl21txtheight As System.Windows.Forms.Label
    Friend WithEvents lbl21txtweight As System.Windows.Forms.Label
    Friend WithEvents lbl21txtremarks As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpaidfee As System.Windows.Forms.Label
    Friend WithEvents lbl21txtrefroomno As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbconsltantby As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbpatienttype As System.Windows.Forms.Label
    Friend WithEvents lbl21txtbarcode As System.Windows.Forms.Label
    Friend WithEvents lbl21txtno As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbmarotalstatus As System.Windows.Forms.Label
    Friend WithEvents lbl21txtspo2 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtprbpm As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbcountryname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmanualregno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcashpay As System.Windows.Forms.Label
    Friend WithEvents lbl21txtotherpay As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbbank As System.Windows.Forms.Label
    Friend WithEvents lbl21txtchddno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtbillno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmonth As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdays As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdiscountamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdisper As System.Windows.Forms.Label
    Friend WithEvents lbl21DATETIMEPIKERreg As System.Windows.Forms.Label
    Friend WithEvents lbl21txtduesamt As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker1validupto As System.Windows.Forms.Label
    Friend WithEvents lbl21TextBox19 As System.Windows.Forms.Label
End Class
