Partial Class ipdpatientdirect
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.lbl21txtname = New System.Windows.Forms.Label()
        Me.cmbcatogryofpatient = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbcatogryofpatient = New System.Windows.Forms.Label()
        Me.cmbrefby = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbrefby = New System.Windows.Forms.Label()
        Me.txtregno = New System.Windows.Forms.TextBox()
        Me.lbl21txtregno = New System.Windows.Forms.Label()
        Me.cmbnewoldgroup = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbnewoldgroup = New System.Windows.Forms.Label()
        Me.txtstate = New System.Windows.Forms.ComboBox()
        Me.lbl21txtstate = New System.Windows.Forms.Label()
        Me.txtcity = New System.Windows.Forms.ComboBox()
        Me.lbl21txtcity = New System.Windows.Forms.Label()
        Me.txtmob1 = New System.Windows.Forms.TextBox()
        Me.lbl21txtmob1 = New System.Windows.Forms.Label()
        Me.txtaddress1 = New System.Windows.Forms.TextBox()
        Me.lbl21txtaddress1 = New System.Windows.Forms.Label()
        Me.txtnameofrelation = New System.Windows.Forms.TextBox()
        Me.lbl21txtnameofrelation = New System.Windows.Forms.Label()
        Me.cmbselectrelation = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbselectrelation = New System.Windows.Forms.Label()
        Me.cmbdiagnosis = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbdiagnosis = New System.Windows.Forms.Label()
        Me.txtviewfee = New System.Windows.Forms.TextBox()
        Me.lbl21txtviewfee = New System.Windows.Forms.Label()
        Me.txtdays = New System.Windows.Forms.TextBox()
        Me.lbl21txtdays = New System.Windows.Forms.Label()
        Me.txtmonth = New System.Windows.Forms.TextBox()
        Me.lbl21txtmonth = New System.Windows.Forms.Label()
        Me.txtpaidfee = New System.Windows.Forms.TextBox()
        Me.lbl21txtpaidfee = New System.Windows.Forms.Label()
        Me.txtprbpm = New System.Windows.Forms.TextBox()
        Me.lbl21txtprbpm = New System.Windows.Forms.Label()
        Me.txtspo2 = New System.Windows.Forms.TextBox()
        Me.lbl21txtspo2 = New System.Windows.Forms.Label()
        Me.txtyear = New System.Windows.Forms.TextBox()
        Me.lbl21txtyear = New System.Windows.Forms.Label()
        Me.cmbconsltantby = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbconsltantby = New System.Windows.Forms.Label()
        Me.cmbpatienttype = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbpatienttype = New System.Windows.Forms.Label()
        Me.cmbgender = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbgender = New System.Windows.Forms.Label()
        Me.txtweight = New System.Windows.Forms.TextBox()
        Me.lbl21txtweight = New System.Windows.Forms.Label()
        Me.txtheight = New System.Windows.Forms.TextBox()
        Me.lbl21txtheight = New System.Windows.Forms.Label()
        Me.lblregtime = New System.Windows.Forms.DateTimePicker()
        Me.lbl21lblregtime = New System.Windows.Forms.Label()
        Me.txtdisper = New System.Windows.Forms.TextBox()
        Me.lbl21txtdisper = New System.Windows.Forms.Label()
        Me.txtchddno = New System.Windows.Forms.TextBox()
        Me.lbl21txtchddno = New System.Windows.Forms.Label()
        Me.cmbbank = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbbank = New System.Windows.Forms.Label()
        Me.txtdiscountamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtdiscountamt = New System.Windows.Forms.Label()
        Me.txtotherpay = New System.Windows.Forms.TextBox()
        Me.lbl21txtotherpay = New System.Windows.Forms.Label()
        Me.txtcashpay = New System.Windows.Forms.TextBox()
        Me.lbl21txtcashpay = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.txtroomcharge = New System.Windows.Forms.TextBox()
        Me.lbl21txtroomcharge = New System.Windows.Forms.Label()
        Me.Cmbroomname = New System.Windows.Forms.ComboBox()
        Me.lbl21Cmbroomname = New System.Windows.Forms.Label()
        Me.cmbroomtype = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbroomtype = New System.Windows.Forms.Label()
        Me.txtno = New System.Windows.Forms.TextBox()
        Me.lbl21txtno = New System.Windows.Forms.Label()
        Me.lbl21TextBox2 = New System.Windows.Forms.Label()
        Me.lbl21cmbipdentrynumber = New System.Windows.Forms.Label()
        Me.txtmob2 = New System.Windows.Forms.ComboBox()
        Me.lbl21txtmob2 = New System.Windows.Forms.Label()
        Me.cmbcountryname = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbcountryname = New System.Windows.Forms.Label()
        Me.cmbipdentrynumber = New System.Windows.Forms.Label()
        Me.lblregnonew = New System.Windows.Forms.Label()
        Me.lblageyear = New System.Windows.Forms.Label()
        Me.lblregno = New System.Windows.Forms.Label()
        Me.txtrebbillno = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.cmbtitle = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbtitle = New System.Windows.Forms.Label()
        Me.txtbillno = New System.Windows.Forms.TextBox()
        Me.lbl21txtbillno = New System.Windows.Forms.Label()
        Me.txtmanualregno = New System.Windows.Forms.TextBox()
        Me.lbl21txtmanualregno = New System.Windows.Forms.Label()
        Me.DATETIMEPIKERreg = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DATETIMEPIKERreg = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.Column29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.txtaddress2 = New System.Windows.Forms.TextBox()
        Me.lbl21txtaddress2 = New System.Windows.Forms.Label()
        Me.cmboccupation = New System.Windows.Forms.ComboBox()
        Me.lbl21cmboccupation = New System.Windows.Forms.Label()
        Me.datetimetxtdateofbirth = New System.Windows.Forms.DateTimePicker()
        Me.lbl21datetimetxtdateofbirth = New System.Windows.Forms.Label()
        Me.txtremarks = New System.Windows.Forms.TextBox()
        Me.lbl21txtremarks = New System.Windows.Forms.Label()
        Me.txtbarcode = New System.Windows.Forms.TextBox()
        Me.lbl21txtbarcode = New System.Windows.Forms.Label()
        Me.cmbmarotalstatus = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbmarotalstatus = New System.Windows.Forms.Label()
        Me.txtrighteye = New System.Windows.Forms.TextBox()
        Me.lbl21txtrighteye = New System.Windows.Forms.Label()
        Me.txtlefteye = New System.Windows.Forms.TextBox()
        Me.lbl21txtlefteye = New System.Windows.Forms.Label()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl21txtname
        '
        Me.lbl21txtname.AutoSize = True
        Me.lbl21txtname.Location = New System.Drawing.Point(10, 9)
        Me.lbl21txtname.Name = "lbl21txtname"
        Me.lbl21txtname.Text = "Name"
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(10, 23)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(160, 20)
        Me.txtname.TabIndex = 0
        '
        'lbl21cmbcatogryofpatient
        '
        Me.lbl21cmbcatogryofpatient.AutoSize = True
        Me.lbl21cmbcatogryofpatient.Location = New System.Drawing.Point(180, 9)
        Me.lbl21cmbcatogryofpatient.Name = "lbl21cmbcatogryofpatient"
        Me.lbl21cmbcatogryofpatient.Text = "Category of Patient"
        '
        'cmbcatogryofpatient
        '
        Me.cmbcatogryofpatient.FormattingEnabled = True
        Me.cmbcatogryofpatient.Location = New System.Drawing.Point(180, 23)
        Me.cmbcatogryofpatient.Name = "cmbcatogryofpatient"
        Me.cmbcatogryofpatient.Size = New System.Drawing.Size(160, 21)
        Me.cmbcatogryofpatient.TabIndex = 1
        '
        'lbl21cmbrefby
        '
        Me.lbl21cmbrefby.AutoSize = True
        Me.lbl21cmbrefby.Location = New System.Drawing.Point(350, 9)
        Me.lbl21cmbrefby.Name = "lbl21cmbrefby"
        Me.lbl21cmbrefby.Text = "Ref. By"
        '
        'cmbrefby
        '
        Me.cmbrefby.FormattingEnabled = True
        Me.cmbrefby.Location = New System.Drawing.Point(350, 23)
        Me.cmbrefby.Name = "cmbrefby"
        Me.cmbrefby.Size = New System.Drawing.Size(160, 21)
        Me.cmbrefby.TabIndex = 2
        '
        'lbl21txtregno
        '
        Me.lbl21txtregno.AutoSize = True
        Me.lbl21txtregno.Location = New System.Drawing.Point(520, 9)
        Me.lbl21txtregno.Name = "lbl21txtregno"
        Me.lbl21txtregno.Text = "Reg No"
        '
        'txtregno
        '
        Me.txtregno.Location = New System.Drawing.Point(520, 23)
        Me.txtregno.Name = "txtregno"
        Me.txtregno.Size = New System.Drawing.Size(160, 20)
        Me.txtregno.TabIndex = 3
        '
        'lbl21cmbnewoldgroup
        '
        Me.lbl21cmbnewoldgroup.AutoSize = True
        Me.lbl21cmbnewoldgroup.Location = New System.Drawing.Point(690, 9)
        Me.lbl21cmbnewoldgroup.Name = "lbl21cmbnewoldgroup"
        Me.lbl21cmbnewoldgroup.Text = "New Old Group"
        '
        'cmbnewoldgroup
        '
        Me.cmbnewoldgroup.FormattingEnabled = True
        Me.cmbnewoldgroup.Location = New System.Drawing.Point(690, 23)
        Me.cmbnewoldgroup.Name = "cmbnewoldgroup"
        Me.cmbnewoldgroup.Size = New System.Drawing.Size(160, 21)
        Me.cmbnewoldgroup.TabIndex = 4
        '
        'lbl21txtstate
        '
        Me.lbl21txtstate.AutoSize = True
        Me.lbl21txtstate.Location = New System.Drawing.Point(860, 9)
        Me.lbl21txtstate.Name = "lbl21txtstate"
        Me.lbl21txtstate.Text = "State"
        '
        'txtstate
        '
        Me.txtstate.FormattingEnabled = True
        Me.txtstate.Location = New System.Drawing.Point(860, 23)
        Me.txtstate.Name = "txtstate"
        Me.txtstate.Size = New System.Drawing.Size(160, 21)
        Me.txtstate.TabIndex = 5
        '
        'lbl21txtcity
        '
        Me.lbl21txtcity.AutoSize = True
        Me.lbl21txtcity.Location = New System.Drawing.Point(10, 54)
        Me.lbl21txtcity.Name = "lbl21txtcity"
        Me.lbl21txtcity.Text = "City"
        '
        'txtcity
        '
        Me.txtcity.FormattingEnabled = True
        Me.txtcity.Location = New System.Drawing.Point(10, 68)
        Me.txtcity.Name = "txtcity"
        Me.txtcity.Size = New System.Drawing.Size(160, 21)
        Me.txtcity.TabIndex = 6
        '
        'lbl21txtmob1
        '
        Me.lbl21txtmob1.AutoSize = True
        Me.lbl21txtmob1.Location = New System.Drawing.Point(180, 54)
        Me.lbl21txtmob1.Name = "lbl21txtmob1"
        Me.lbl21txtmob1.Text = "Mobile 1"
        '
        'txtmob1
        '
        Me.txtmob1.Location = New System.Drawing.Point(180, 68)
        Me.txtmob1.Name = "txtmob1"
        Me.txtmob1.Size = New System.Drawing.Size(160, 20)
        Me.txtmob1.TabIndex = 7
        '
        'lbl21txtaddress1
        '
        Me.lbl21txtaddress1.AutoSize = True
        Me.lbl21txtaddress1.Location = New System.Drawing.Point(350, 54)
        Me.lbl21txtaddress1.Name = "lbl21txtaddress1"
        Me.lbl21txtaddress1.Text = "Address1"
        '
        'txtaddress1
        '
        Me.txtaddress1.Location = New System.Drawing.Point(350, 68)
        Me.txtaddress1.Name = "txtaddress1"
        Me.txtaddress1.Size = New System.Drawing.Size(160, 20)
        Me.txtaddress1.TabIndex = 8
        '
        'lbl21txtnameofrelation
        '
        Me.lbl21txtnameofrelation.AutoSize = True
        Me.lbl21txtnameofrelation.Location = New System.Drawing.Point(520, 54)
        Me.lbl21txtnameofrelation.Name = "lbl21txtnameofrelation"
        Me.lbl21txtnameofrelation.Text = "Name of Relation"
        '
        'txtnameofrelation
        '
        Me.txtnameofrelation.Location = New System.Drawing.Point(520, 68)
        Me.txtnameofrelation.Name = "txtnameofrelation"
        Me.txtnameofrelation.Size = New System.Drawing.Size(160, 20)
        Me.txtnameofrelation.TabIndex = 9
        '
        'lbl21cmbselectrelation
        '
        Me.lbl21cmbselectrelation.AutoSize = True
        Me.lbl21cmbselectrelation.Location = New System.Drawing.Point(690, 54)
        Me.lbl21cmbselectrelation.Name = "lbl21cmbselectrelation"
        Me.lbl21cmbselectrelation.Text = "Select Relation"
        '
        'cmbselectrelation
        '
        Me.cmbselectrelation.FormattingEnabled = True
        Me.cmbselectrelation.Location = New System.Drawing.Point(690, 68)
        Me.cmbselectrelation.Name = "cmbselectrelation"
        Me.cmbselectrelation.Size = New System.Drawing.Size(160, 21)
        Me.cmbselectrelation.TabIndex = 10
        '
        'lbl21cmbdiagnosis
        '
        Me.lbl21cmbdiagnosis.AutoSize = True
        Me.lbl21cmbdiagnosis.Location = New System.Drawing.Point(860, 54)
        Me.lbl21cmbdiagnosis.Name = "lbl21cmbdiagnosis"
        Me.lbl21cmbdiagnosis.Text = "Diagnosis"
        '
        'cmbdiagnosis
        '
        Me.cmbdiagnosis.FormattingEnabled = True
        Me.cmbdiagnosis.Location = New System.Drawing.Point(860, 68)
        Me.cmbdiagnosis.Name = "cmbdiagnosis"
        Me.cmbdiagnosis.Size = New System.Drawing.Size(160, 21)
        Me.cmbdiagnosis.TabIndex = 11
        '
        'lbl21txtviewfee
        '
        Me.lbl21txtviewfee.AutoSize = True
        Me.lbl21txtviewfee.Location = New System.Drawing.Point(10, 99)
        Me.lbl21txtviewfee.Name = "lbl21txtviewfee"
        Me.lbl21txtviewfee.Text = "View Fee"
        '
        'txtviewfee
        '
        Me.txtviewfee.Location = New System.Drawing.Point(10, 113)
        Me.txtviewfee.Name = "txtviewfee"
        Me.txtviewfee.Size = New System.Drawing.Size(160, 20)
        Me.txtviewfee.TabIndex = 12
        '
        'lbl21txtdays
        '
        Me.lbl21txtdays.AutoSize = True
        Me.lbl21txtdays.Location = New System.Drawing.Point(180, 99)
        Me.lbl21txtdays.Name = "lbl21txtdays"
        Me.lbl21txtdays.Text = "Days"
        '
        'txtdays
        '
        Me.txtdays.Location = New System.Drawing.Point(180, 113)
        Me.txtdays.Name = "txtdays"
        Me.txtdays.Size = New System.Drawing.Size(160, 20)
        Me.txtdays.TabIndex = 13
        '
        'lbl21txtmonth
        '
        Me.lbl21txtmonth.AutoSize = True
        Me.lbl21txtmonth.Location = New System.Drawing.Point(350, 99)
        Me.lbl21txtmonth.Name = "lbl21txtmonth"
        Me.lbl21txtmonth.Text = "Month"
        '
        'txtmonth
        '
        Me.txtmonth.Location = New System.Drawing.Point(350, 113)
        Me.txtmonth.Name = "txtmonth"
        Me.txtmonth.Size = New System.Drawing.Size(160, 20)
        Me.txtmonth.TabIndex = 14
        '
        'lbl21txtpaidfee
        '
        Me.lbl21txtpaidfee.AutoSize = True
        Me.lbl21txtpaidfee.Location = New System.Drawing.Point(520, 99)
        Me.lbl21txtpaidfee.Name = "lbl21txtpaidfee"
        Me.lbl21txtpaidfee.Text = "Paid Fee"
        '
        'txtpaidfee
        '
        Me.txtpaidfee.Location = New System.Drawing.Point(520, 113)
        Me.txtpaidfee.Name = "txtpaidfee"
        Me.txtpaidfee.Size = New System.Drawing.Size(160, 20)
        Me.txtpaidfee.TabIndex = 15
        '
        'lbl21txtprbpm
        '
        Me.lbl21txtprbpm.AutoSize = True
        Me.lbl21txtprbpm.Location = New System.Drawing.Point(690, 99)
        Me.lbl21txtprbpm.Name = "lbl21txtprbpm"
        Me.lbl21txtprbpm.Text = "PR/BPM"
        '
        'txtprbpm
        '
        Me.txtprbpm.Location = New System.Drawing.Point(690, 113)
        Me.txtprbpm.Name = "txtprbpm"
        Me.txtprbpm.Size = New System.Drawing.Size(160, 20)
        Me.txtprbpm.TabIndex = 16
        '
        'lbl21txtspo2
        '
        Me.lbl21txtspo2.AutoSize = True
        Me.lbl21txtspo2.Location = New System.Drawing.Point(860, 99)
        Me.lbl21txtspo2.Name = "lbl21txtspo2"
        Me.lbl21txtspo2.Text = "SPO2"
        '
        'txtspo2
        '
        Me.txtspo2.Location = New System.Drawing.Point(860, 113)
        Me.txtspo2.Name = "txtspo2"
        Me.txtspo2.Size = New System.Drawing.Size(160, 20)
        Me.txtspo2.TabIndex = 17
        '
        'lbl21txtyear
        '
        Me.lbl21txtyear.AutoSize = True
        Me.lbl21txtyear.Location = New System.Drawing.Point(10, 144)
        Me.lbl21txtyear.Name = "lbl21txtyear"
        Me.lbl21txtyear.Text = "Year"
        '
        'txtyear
        '
        Me.txtyear.Location = New System.Drawing.Point(10, 158)
        Me.txtyear.Name = "txtyear"
        Me.txtyear.Size = New System.Drawing.Size(160, 20)
        Me.txtyear.TabIndex = 18
        '
        'lbl21cmbconsltantby
        '
        Me.lbl21cmbconsltantby.AutoSize = True
        Me.lbl21cmbconsltantby.Location = New System.Drawing.Point(180, 144)
        Me.lbl21cmbconsltantby.Name = "lbl21cmbconsltantby"
        Me.lbl21cmbconsltantby.Text = "Doctor Name"
        '
        'cmbconsltantby
        '
        Me.cmbconsltantby.FormattingEnabled = True
        Me.cmbconsltantby.Location = New System.Drawing.Point(180, 158)
        Me.cmbconsltantby.Name = "cmbconsltantby"
        Me.cmbconsltantby.Size = New System.Drawing.Size(160, 21)
        Me.cmbconsltantby.TabIndex = 19
        '
        'lbl21cmbpatienttype
        '
        Me.lbl21cmbpatienttype.AutoSize = True
        Me.lbl21cmbpatienttype.Location = New System.Drawing.Point(350, 144)
        Me.lbl21cmbpatienttype.Name = "lbl21cmbpatienttype"
        Me.lbl21cmbpatienttype.Text = "Patient Type"
        '
        'cmbpatienttype
        '
        Me.cmbpatienttype.FormattingEnabled = True
        Me.cmbpatienttype.Location = New System.Drawing.Point(350, 158)
        Me.cmbpatienttype.Name = "cmbpatienttype"
        Me.cmbpatienttype.Size = New System.Drawing.Size(160, 21)
        Me.cmbpatienttype.TabIndex = 20
        '
        'lbl21cmbgender
        '
        Me.lbl21cmbgender.AutoSize = True
        Me.lbl21cmbgender.Location = New System.Drawing.Point(520, 144)
        Me.lbl21cmbgender.Name = "lbl21cmbgender"
        Me.lbl21cmbgender.Text = "Gender"
        '
        'cmbgender
        '
        Me.cmbgender.FormattingEnabled = True
        Me.cmbgender.Location = New System.Drawing.Point(520, 158)
        Me.cmbgender.Name = "cmbgender"
        Me.cmbgender.Size = New System.Drawing.Size(160, 21)
        Me.cmbgender.TabIndex = 21
        '
        'lbl21txtweight
        '
        Me.lbl21txtweight.AutoSize = True
        Me.lbl21txtweight.Location = New System.Drawing.Point(690, 144)
        Me.lbl21txtweight.Name = "lbl21txtweight"
        Me.lbl21txtweight.Text = "Weight"
        '
        'txtweight
        '
        Me.txtweight.Location = New System.Drawing.Point(690, 158)
        Me.txtweight.Name = "txtweight"
        Me.txtweight.Size = New System.Drawing.Size(160, 20)
        Me.txtweight.TabIndex = 22
        '
        'lbl21txtheight
        '
        Me.lbl21txtheight.AutoSize = True
        Me.lbl21txtheight.Location = New System.Drawing.Point(860, 144)
        Me.lbl21txtheight.Name = "lbl21txtheight"
        Me.lbl21txtheight.Text = "Height"
        '
        'txtheight
        '
        Me.txtheight.Location = New System.Drawing.Point(860, 158)
        Me.txtheight.Name = "txtheight"
        Me.txtheight.Size = New System.Drawing.Size(160, 20)
        Me.txtheight.TabIndex = 23
        '
        'lbl21lblregtime
        '
        Me.lbl21lblregtime.AutoSize = True
        Me.lbl21lblregtime.Location = New System.Drawing.Point(10, 189)
        Me.lbl21lblregtime.Name = "lbl21lblregtime"
        Me.lbl21lblregtime.Text = "Reg Time"
        '
        'lblregtime
        '
        Me.lblregtime.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.lblregtime.Location = New System.Drawing.Point(10, 203)
        Me.lblregtime.Name = "lblregtime"
        Me.lblregtime.Size = New System.Drawing.Size(160, 20)
        Me.lblregtime.TabIndex = 24
        '
        'lbl21txtdisper
        '
        Me.lbl21txtdisper.AutoSize = True
        Me.lbl21txtdisper.Location = New System.Drawing.Point(180, 189)
        Me.lbl21txtdisper.Name = "lbl21txtdisper"
        Me.lbl21txtdisper.Text = "Discount %"
        '
        'txtdisper
        '
        Me.txtdisper.Location = New System.Drawing.Point(180, 203)
        Me.txtdisper.Name = "txtdisper"
        Me.txtdisper.Size = New System.Drawing.Size(160, 20)
        Me.txtdisper.TabIndex = 25
        '
        'lbl21txtchddno
        '
        Me.lbl21txtchddno.AutoSize = True
        Me.lbl21txtchddno.Location = New System.Drawing.Point(350, 189)
        Me.lbl21txtchddno.Name = "lbl21txtchddno"
        Me.lbl21txtchddno.Text = "Cheque/DD No"
        '
        'txtchddno
        '
        Me.txtchddno.Location = New System.Drawing.Point(350, 203)
        Me.txtchddno.Name = "txtchddno"
        Me.txtchddno.Size = New System.Drawing.Size(160, 20)
        Me.txtchddno.TabIndex = 26
        '
        'lbl21cmbbank
        '
        Me.lbl21cmbbank.AutoSize = True
        Me.lbl21cmbbank.Location = New System.Drawing.Point(520, 189)
        Me.lbl21cmbbank.Name = "lbl21cmbbank"
        Me.lbl21cmbbank.Text = "Bank"
        '
        'cmbbank
        '
        Me.cmbbank.FormattingEnabled = True
        Me.cmbbank.Location = New System.Drawing.Point(520, 203)
        Me.cmbbank.Name = "cmbbank"
        Me.cmbbank.Size = New System.Drawing.Size(160, 21)
        Me.cmbbank.TabIndex = 27
        '
        'lbl21txtdiscountamt
        '
        Me.lbl21txtdiscountamt.AutoSize = True
        Me.lbl21txtdiscountamt.Location = New System.Drawing.Point(690, 189)
        Me.lbl21txtdiscountamt.Name = "lbl21txtdiscountamt"
        Me.lbl21txtdiscountamt.Text = "Discount Amount"
        '
        'txtdiscountamt
        '
        Me.txtdiscountamt.Location = New System.Drawing.Point(690, 203)
        Me.txtdiscountamt.Name = "txtdiscountamt"
        Me.txtdiscountamt.Size = New System.Drawing.Size(160, 20)
        Me.txtdiscountamt.TabIndex = 28
        '
        'lbl21txtotherpay
        '
        Me.lbl21txtotherpay.AutoSize = True
        Me.lbl21txtotherpay.Location = New System.Drawing.Point(860, 189)
        Me.lbl21txtotherpay.Name = "lbl21txtotherpay"
        Me.lbl21txtotherpay.Text = "Other Pay"
        '
        'txtotherpay
        '
        Me.txtotherpay.Location = New System.Drawing.Point(860, 203)
        Me.txtotherpay.Name = "txtotherpay"
        Me.txtotherpay.Size = New System.Drawing.Size(160, 20)
        Me.txtotherpay.TabIndex = 29
        '
        'lbl21txtcashpay
        '
        Me.lbl21txtcashpay.AutoSize = True
        Me.lbl21txtcashpay.Location = New System.Drawing.Point(10, 234)
        Me.lbl21txtcashpay.Name = "lbl21txtcashpay"
        Me.lbl21txtcashpay.Text = "Cash Pay"
        '
        'txtcashpay
        '
        Me.txtcashpay.Location = New System.Drawing.Point(10, 248)
        Me.txtcashpay.Name = "txtcashpay"
        Me.txtcashpay.Size = New System.Drawing.Size(160, 20)
        Me.txtcashpay.TabIndex = 30
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(180, 248)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(160, 25)
        Me.Button3.TabIndex = 31
        Me.Button3.Text = "Close"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'lbl21txtroomcharge
        '
        Me.lbl21txtroomcharge.AutoSize = True
        Me.lbl21txtroomcharge.Location = New System.Drawing.Point(350, 234)
        Me.lbl21txtroomcharge.Name = "lbl21txtroomcharge"
        Me.lbl21txtroomcharge.Text = "Room Charge"
        '
        'txtroomcharge
        '
        Me.txtroomcharge.Location = New System.Drawing.Point(350, 248)
        Me.txtroomcharge.Name = "txtroomcharge"
        Me.txtroomcharge.Size = New System.Drawing.Size(160, 20)
        Me.txtroomcharge.TabIndex = 32
        '
        'lbl21Cmbroomname
        '
        Me.lbl21Cmbroomname.AutoSize = True
        Me.lbl21Cmbroomname.Location = New System.Drawing.Point(520, 234)
        Me.lbl21Cmbroomname.Name = "lbl21Cmbroomname"
        Me.lbl21Cmbroomname.Text = "Room Name"
        '
        'Cmbroomname
        '
        Me.Cmbroomname.FormattingEnabled = True
        Me.Cmbroomname.Location = New System.Drawing.Point(520, 248)
        Me.Cmbroomname.Name = "Cmbroomname"
        Me.Cmbroomname.Size = New System.Drawing.Size(160, 21)
        Me.Cmbroomname.TabIndex = 33
        '
        'lbl21cmbroomtype
        '
        Me.lbl21cmbroomtype.AutoSize = True
        Me.lbl21cmbroomtype.Location = New System.Drawing.Point(690, 234)
        Me.lbl21cmbroomtype.Name = "lbl21cmbroomtype"
        Me.lbl21cmbroomtype.Text = "Room Type"
        '
        'cmbroomtype
        '
        Me.cmbroomtype.FormattingEnabled = True
        Me.cmbroomtype.Location = New System.Drawing.Point(690, 248)
        Me.cmbroomtype.Name = "cmbroomtype"
        Me.cmbroomtype.Size = New System.Drawing.Size(160, 21)
        Me.cmbroomtype.TabIndex = 34
        '
        'lbl21txtno
        '
        Me.lbl21txtno.AutoSize = True
        Me.lbl21txtno.Location = New System.Drawing.Point(860, 234)
        Me.lbl21txtno.Name = "lbl21txtno"
        Me.lbl21txtno.Text = "Patient No"
        '
        'txtno
        '
        Me.txtno.Location = New System.Drawing.Point(860, 248)
        Me.txtno.Name = "txtno"
        Me.txtno.Size = New System.Drawing.Size(160, 20)
        Me.txtno.TabIndex = 35
        '
        'lbl21txtmob2
        '
        Me.lbl21txtmob2.AutoSize = True
        Me.lbl21txtmob2.Location = New System.Drawing.Point(10, 279)
        Me.lbl21txtmob2.Name = "lbl21txtmob2"
        Me.lbl21txtmob2.Text = "Mobile 2"
        '
        'txtmob2
        '
        Me.txtmob2.FormattingEnabled = True
        Me.txtmob2.Location = New System.Drawing.Point(10, 293)
        Me.txtmob2.Name = "txtmob2"
        Me.txtmob2.Size = New System.Drawing.Size(160, 21)
        Me.txtmob2.TabIndex = 36
        '
        'lbl21cmbcountryname
        '
        Me.lbl21cmbcountryname.AutoSize = True
        Me.lbl21cmbcountryname.Location = New System.Drawing.Point(180, 279)
        Me.lbl21cmbcountryname.Name = "lbl21cmbcountryname"
        Me.lbl21cmbcountryname.Text = "Country Name"
        '
        'cmbcountryname
        '
        Me.cmbcountryname.FormattingEnabled = True
        Me.cmbcountryname.Location = New System.Drawing.Point(180, 293)
        Me.cmbcountryname.Name = "cmbcountryname"
        Me.cmbcountryname.Size = New System.Drawing.Size(160, 21)
        Me.cmbcountryname.TabIndex = 37
        '
        'cmbipdentrynumber
        '
        Me.cmbipdentrynumber.Location = New System.Drawing.Point(350, 293)
        Me.cmbipdentrynumber.Name = "cmbipdentrynumber"
        Me.cmbipdentrynumber.Size = New System.Drawing.Size(160, 20)
        Me.cmbipdentrynumber.TabIndex = 38
        Me.cmbipdentrynumber.Text = ""
        '
        'lblregnonew
        '
        Me.lblregnonew.Location = New System.Drawing.Point(520, 293)
        Me.lblregnonew.Name = "lblregnonew"
        Me.lblregnonew.Size = New System.Drawing.Size(160, 20)
        Me.lblregnonew.TabIndex = 39
        Me.lblregnonew.Text = ""
        '
        'lblageyear
        '
        Me.lblageyear.Location = New System.Drawing.Point(690, 293)
        Me.lblageyear.Name = "lblageyear"
        Me.lblageyear.Size = New System.Drawing.Size(160, 20)
        Me.lblageyear.TabIndex = 40
        Me.lblageyear.Text = ""
        '
        'lblregno
        '
        Me.lblregno.Location = New System.Drawing.Point(860, 293)
        Me.lblregno.Name = "lblregno"
        Me.lblregno.Size = New System.Drawing.Size(160, 20)
        Me.lblregno.TabIndex = 41
        Me.lblregno.Text = ""
        '
        'txtrebbillno
        '
        Me.txtrebbillno.Location = New System.Drawing.Point(10, 338)
        Me.txtrebbillno.Name = "txtrebbillno"
        Me.txtrebbillno.Size = New System.Drawing.Size(160, 20)
        Me.txtrebbillno.TabIndex = 42
        Me.txtrebbillno.Text = ""
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(180, 338)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(160, 25)
        Me.Button1.TabIndex = 43
        Me.Button1.Text = "IPD Service Bill"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'lbl21cmbtitle
        '
        Me.lbl21cmbtitle.AutoSize = True
        Me.lbl21cmbtitle.Location = New System.Drawing.Point(350, 324)
        Me.lbl21cmbtitle.Name = "lbl21cmbtitle"
        Me.lbl21cmbtitle.Text = "Title"
        '
        'cmbtitle
        '
        Me.cmbtitle.FormattingEnabled = True
        Me.cmbtitle.Location = New System.Drawing.Point(350, 338)
        Me.cmbtitle.Name = "cmbtitle"
        Me.cmbtitle.Size = New System.Drawing.Size(160, 21)
        Me.cmbtitle.TabIndex = 44
        '
        'lbl21txtbillno
        '
        Me.lbl21txtbillno.AutoSize = True
        Me.lbl21txtbillno.Location = New System.Drawing.Point(520, 324)
        Me.lbl21txtbillno.Name = "lbl21txtbillno"
        Me.lbl21txtbillno.Text = "Bill No"
        '
        'txtbillno
        '
        Me.txtbillno.Location = New System.Drawing.Point(520, 338)
        Me.txtbillno.Name = "txtbillno"
        Me.txtbillno.Size = New System.Drawing.Size(160, 20)
        Me.txtbillno.TabIndex = 45
        '
        'lbl21txtmanualregno
        '
        Me.lbl21txtmanualregno.AutoSize = True
        Me.lbl21txtmanualregno.Location = New System.Drawing.Point(690, 324)
        Me.lbl21txtmanualregno.Name = "lbl21txtmanualregno"
        Me.lbl21txtmanualregno.Text = "Manual Reg No"
        '
        'txtmanualregno
        '
        Me.txtmanualregno.Location = New System.Drawing.Point(690, 338)
        Me.txtmanualregno.Name = "txtmanualregno"
        Me.txtmanualregno.Size = New System.Drawing.Size(160, 20)
        Me.txtmanualregno.TabIndex = 46
        '
        'lbl21DATETIMEPIKERreg
        '
        Me.lbl21DATETIMEPIKERreg.AutoSize = True
        Me.lbl21DATETIMEPIKERreg.Location = New System.Drawing.Point(860, 324)
        Me.lbl21DATETIMEPIKERreg.Name = "lbl21DATETIMEPIKERreg"
        Me.lbl21DATETIMEPIKERreg.Text = "Reg Date"
        '
        'DATETIMEPIKERreg
        '
        Me.DATETIMEPIKERreg.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DATETIMEPIKERreg.Location = New System.Drawing.Point(860, 338)
        Me.DATETIMEPIKERreg.Name = "DATETIMEPIKERreg"
        Me.DATETIMEPIKERreg.Size = New System.Drawing.Size(160, 20)
        Me.DATETIMEPIKERreg.TabIndex = 47
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(10, 368)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(160, 25)
        Me.Button2.TabIndex = 48
        Me.Button2.Text = "Save Room Booking"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column29, Me.Column31, Me.Column30})
        Me.DataGridView3.Location = New System.Drawing.Point(10, 408)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView3.TabIndex = 49
        '
        'Column29
        '
        Me.Column29.HeaderText = "Reg Date"
        Me.Column29.Name = "Column29"
        '
        'Column31
        '
        Me.Column31.HeaderText = "Reg No"
        Me.Column31.Name = "Column31"
        '
        'Column30
        '
        Me.Column30.HeaderText = "Bill No"
        Me.Column30.Name = "Column30"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(180, 368)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(160, 25)
        Me.Button4.TabIndex = 50
        Me.Button4.Text = "Button4"
        Me.Button4.Visible = False
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(350, 368)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(160, 25)
        Me.Button5.TabIndex = 51
        Me.Button5.Text = "Button5"
        Me.Button5.Visible = False
        Me.Button5.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(520, 368)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(160, 20)
        Me.TextBox2.TabIndex = 52
        '
        'lbl21cmbipdentrynumber
        '
        Me.lbl21cmbipdentrynumber.AutoSize = True
        Me.lbl21cmbipdentrynumber.Location = New System.Drawing.Point(350, 279)
        Me.lbl21cmbipdentrynumber.Name = "lbl21cmbipdentrynumber"
        Me.lbl21cmbipdentrynumber.Text = "IPD No"
        '
        'lbl21TextBox2
        '
        Me.lbl21TextBox2.AutoSize = True
        Me.lbl21TextBox2.Location = New System.Drawing.Point(520, 354)
        Me.lbl21TextBox2.Name = "lbl21TextBox2"
        Me.lbl21TextBox2.Text = "Find Reg No (Enter)"
        '
        'lbl21txtaddress2
        '
        Me.lbl21txtaddress2.AutoSize = True
        Me.lbl21txtaddress2.Location = New System.Drawing.Point(520, 408)
        Me.lbl21txtaddress2.Name = "lbl21txtaddress2"
        Me.lbl21txtaddress2.Text = "Address 2"
        '
        'txtaddress2
        '
        Me.txtaddress2.Location = New System.Drawing.Point(520, 422)
        Me.txtaddress2.Name = "txtaddress2"
        Me.txtaddress2.Size = New System.Drawing.Size(160, 20)
        Me.txtaddress2.TabIndex = 60
        '
        'lbl21cmboccupation
        '
        Me.lbl21cmboccupation.AutoSize = True
        Me.lbl21cmboccupation.Location = New System.Drawing.Point(690, 408)
        Me.lbl21cmboccupation.Name = "lbl21cmboccupation"
        Me.lbl21cmboccupation.Text = "Occupation"
        '
        'cmboccupation
        '
        Me.cmboccupation.FormattingEnabled = True
        Me.cmboccupation.Location = New System.Drawing.Point(690, 422)
        Me.cmboccupation.Name = "cmboccupation"
        Me.cmboccupation.Size = New System.Drawing.Size(160, 21)
        Me.cmboccupation.TabIndex = 61
        '
        'lbl21datetimetxtdateofbirth
        '
        Me.lbl21datetimetxtdateofbirth.AutoSize = True
        Me.lbl21datetimetxtdateofbirth.Location = New System.Drawing.Point(860, 408)
        Me.lbl21datetimetxtdateofbirth.Name = "lbl21datetimetxtdateofbirth"
        Me.lbl21datetimetxtdateofbirth.Text = "Date of Birth"
        '
        'datetimetxtdateofbirth
        '
        Me.datetimetxtdateofbirth.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.datetimetxtdateofbirth.Location = New System.Drawing.Point(860, 422)
        Me.datetimetxtdateofbirth.Name = "datetimetxtdateofbirth"
        Me.datetimetxtdateofbirth.ShowCheckBox = True
        Me.datetimetxtdateofbirth.Size = New System.Drawing.Size(160, 20)
        Me.datetimetxtdateofbirth.TabIndex = 62
        '
        'lbl21txtremarks
        '
        Me.lbl21txtremarks.AutoSize = True
        Me.lbl21txtremarks.Location = New System.Drawing.Point(520, 453)
        Me.lbl21txtremarks.Name = "lbl21txtremarks"
        Me.lbl21txtremarks.Text = "Remarks"
        '
        'txtremarks
        '
        Me.txtremarks.Location = New System.Drawing.Point(520, 467)
        Me.txtremarks.Name = "txtremarks"
        Me.txtremarks.Size = New System.Drawing.Size(160, 20)
        Me.txtremarks.TabIndex = 63
        '
        'lbl21txtbarcode
        '
        Me.lbl21txtbarcode.AutoSize = True
        Me.lbl21txtbarcode.Location = New System.Drawing.Point(690, 453)
        Me.lbl21txtbarcode.Name = "lbl21txtbarcode"
        Me.lbl21txtbarcode.Text = "Barcode"
        '
        'txtbarcode
        '
        Me.txtbarcode.Location = New System.Drawing.Point(690, 467)
        Me.txtbarcode.Name = "txtbarcode"
        Me.txtbarcode.Size = New System.Drawing.Size(160, 20)
        Me.txtbarcode.TabIndex = 64
        '
        'lbl21cmbmarotalstatus
        '
        Me.lbl21cmbmarotalstatus.AutoSize = True
        Me.lbl21cmbmarotalstatus.Location = New System.Drawing.Point(860, 453)
        Me.lbl21cmbmarotalstatus.Name = "lbl21cmbmarotalstatus"
        Me.lbl21cmbmarotalstatus.Text = "Marital Status"
        '
        'cmbmarotalstatus
        '
        Me.cmbmarotalstatus.FormattingEnabled = True
        Me.cmbmarotalstatus.Location = New System.Drawing.Point(860, 467)
        Me.cmbmarotalstatus.Name = "cmbmarotalstatus"
        Me.cmbmarotalstatus.Size = New System.Drawing.Size(160, 21)
        Me.cmbmarotalstatus.TabIndex = 65
        '
        'lbl21txtrighteye
        '
        Me.lbl21txtrighteye.AutoSize = True
        Me.lbl21txtrighteye.Location = New System.Drawing.Point(520, 498)
        Me.lbl21txtrighteye.Name = "lbl21txtrighteye"
        Me.lbl21txtrighteye.Text = "Right Eye"
        '
        'txtrighteye
        '
        Me.txtrighteye.Location = New System.Drawing.Point(520, 512)
        Me.txtrighteye.Name = "txtrighteye"
        Me.txtrighteye.Size = New System.Drawing.Size(160, 20)
        Me.txtrighteye.TabIndex = 66
        '
        'lbl21txtlefteye
        '
        Me.lbl21txtlefteye.AutoSize = True
        Me.lbl21txtlefteye.Location = New System.Drawing.Point(690, 498)
        Me.lbl21txtlefteye.Name = "lbl21txtlefteye"
        Me.lbl21txtlefteye.Text = "Left Eye"
        '
        'txtlefteye
        '
        Me.txtlefteye.Location = New System.Drawing.Point(690, 512)
        Me.txtlefteye.Name = "txtlefteye"
        Me.txtlefteye.Size = New System.Drawing.Size(160, 20)
        Me.txtlefteye.TabIndex = 67
        '
        'ipdpatientdirect
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1040, 598)
        Me.Controls.Add(Me.txtaddress2)
        Me.Controls.Add(Me.lbl21txtaddress2)
        Me.Controls.Add(Me.cmboccupation)
        Me.Controls.Add(Me.lbl21cmboccupation)
        Me.Controls.Add(Me.datetimetxtdateofbirth)
        Me.Controls.Add(Me.lbl21datetimetxtdateofbirth)
        Me.Controls.Add(Me.txtremarks)
        Me.Controls.Add(Me.lbl21txtremarks)
        Me.Controls.Add(Me.txtbarcode)
        Me.Controls.Add(Me.lbl21txtbarcode)
        Me.Controls.Add(Me.cmbmarotalstatus)
        Me.Controls.Add(Me.lbl21cmbmarotalstatus)
        Me.Controls.Add(Me.txtrighteye)
        Me.Controls.Add(Me.lbl21txtrighteye)
        Me.Controls.Add(Me.txtlefteye)
        Me.Controls.Add(Me.lbl21txtlefteye)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.lbl21TextBox2)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.DataGridView3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.DATETIMEPIKERreg)
        Me.Controls.Add(Me.lbl21DATETIMEPIKERreg)
        Me.Controls.Add(Me.txtmanualregno)
        Me.Controls.Add(Me.lbl21txtmanualregno)
        Me.Controls.Add(Me.txtbillno)
        Me.Controls.Add(Me.lbl21txtbillno)
        Me.Controls.Add(Me.cmbtitle)
        Me.Controls.Add(Me.lbl21cmbtitle)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.txtrebbillno)
        Me.Controls.Add(Me.lblregno)
        Me.Controls.Add(Me.lblageyear)
        Me.Controls.Add(Me.lblregnonew)
        Me.Controls.Add(Me.cmbipdentrynumber)
        Me.Controls.Add(Me.lbl21cmbipdentrynumber)
        Me.Controls.Add(Me.cmbcountryname)
        Me.Controls.Add(Me.lbl21cmbcountryname)
        Me.Controls.Add(Me.txtmob2)
        Me.Controls.Add(Me.lbl21txtmob2)
        Me.Controls.Add(Me.txtno)
        Me.Controls.Add(Me.lbl21txtno)
        Me.Controls.Add(Me.cmbroomtype)
        Me.Controls.Add(Me.lbl21cmbroomtype)
        Me.Controls.Add(Me.Cmbroomname)
        Me.Controls.Add(Me.lbl21Cmbroomname)
        Me.Controls.Add(Me.txtroomcharge)
        Me.Controls.Add(Me.lbl21txtroomcharge)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.txtcashpay)
        Me.Controls.Add(Me.lbl21txtcashpay)
        Me.Controls.Add(Me.txtotherpay)
        Me.Controls.Add(Me.lbl21txtotherpay)
        Me.Controls.Add(Me.txtdiscountamt)
        Me.Controls.Add(Me.lbl21txtdiscountamt)
        Me.Controls.Add(Me.cmbbank)
        Me.Controls.Add(Me.lbl21cmbbank)
        Me.Controls.Add(Me.txtchddno)
        Me.Controls.Add(Me.lbl21txtchddno)
        Me.Controls.Add(Me.txtdisper)
        Me.Controls.Add(Me.lbl21txtdisper)
        Me.Controls.Add(Me.lblregtime)
        Me.Controls.Add(Me.lbl21lblregtime)
        Me.Controls.Add(Me.txtheight)
        Me.Controls.Add(Me.lbl21txtheight)
        Me.Controls.Add(Me.txtweight)
        Me.Controls.Add(Me.lbl21txtweight)
        Me.Controls.Add(Me.cmbgender)
        Me.Controls.Add(Me.lbl21cmbgender)
        Me.Controls.Add(Me.cmbpatienttype)
        Me.Controls.Add(Me.lbl21cmbpatienttype)
        Me.Controls.Add(Me.cmbconsltantby)
        Me.Controls.Add(Me.lbl21cmbconsltantby)
        Me.Controls.Add(Me.txtyear)
        Me.Controls.Add(Me.lbl21txtyear)
        Me.Controls.Add(Me.txtspo2)
        Me.Controls.Add(Me.lbl21txtspo2)
        Me.Controls.Add(Me.txtprbpm)
        Me.Controls.Add(Me.lbl21txtprbpm)
        Me.Controls.Add(Me.txtpaidfee)
        Me.Controls.Add(Me.lbl21txtpaidfee)
        Me.Controls.Add(Me.txtmonth)
        Me.Controls.Add(Me.lbl21txtmonth)
        Me.Controls.Add(Me.txtdays)
        Me.Controls.Add(Me.lbl21txtdays)
        Me.Controls.Add(Me.txtviewfee)
        Me.Controls.Add(Me.lbl21txtviewfee)
        Me.Controls.Add(Me.cmbdiagnosis)
        Me.Controls.Add(Me.lbl21cmbdiagnosis)
        Me.Controls.Add(Me.cmbselectrelation)
        Me.Controls.Add(Me.lbl21cmbselectrelation)
        Me.Controls.Add(Me.txtnameofrelation)
        Me.Controls.Add(Me.lbl21txtnameofrelation)
        Me.Controls.Add(Me.txtaddress1)
        Me.Controls.Add(Me.lbl21txtaddress1)
        Me.Controls.Add(Me.txtmob1)
        Me.Controls.Add(Me.lbl21txtmob1)
        Me.Controls.Add(Me.txtcity)
        Me.Controls.Add(Me.lbl21txtcity)
        Me.Controls.Add(Me.txtstate)
        Me.Controls.Add(Me.lbl21txtstate)
        Me.Controls.Add(Me.cmbnewoldgroup)
        Me.Controls.Add(Me.lbl21cmbnewoldgroup)
        Me.Controls.Add(Me.txtregno)
        Me.Controls.Add(Me.lbl21txtregno)
        Me.Controls.Add(Me.cmbrefby)
        Me.Controls.Add(Me.lbl21cmbrefby)
        Me.Controls.Add(Me.cmbcatogryofpatient)
        Me.Controls.Add(Me.lbl21cmbcatogryofpatient)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.lbl21txtname)
        Me.Name = "ipdpatientdirect"
        Me.Text = "IPD Registration Direct"
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents lbl21txtname As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbcatogryofpatient As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrefby As System.Windows.Forms.Label
    Friend WithEvents lbl21txtregno As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbnewoldgroup As System.Windows.Forms.Label
    Friend WithEvents lbl21txtstate As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcity As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmob1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtaddress1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtnameofrelation As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbselectrelation As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbdiagnosis As System.Windows.Forms.Label
    Friend WithEvents lbl21txtviewfee As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdays As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmonth As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpaidfee As System.Windows.Forms.Label
    Friend WithEvents lbl21txtprbpm As System.Windows.Forms.Label
    Friend WithEvents lbl21txtspo2 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtyear As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbconsltantby As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbpatienttype As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbgender As System.Windows.Forms.Label
    Friend WithEvents lbl21txtweight As System.Windows.Forms.Label
    Friend WithEvents lbl21txtheight As System.Windows.Forms.Label
    Friend WithEvents lbl21lblregtime As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdisper As System.Windows.Forms.Label
    Friend WithEvents lbl21txtchddno As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbbank As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdiscountamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtotherpay As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcashpay As System.Windows.Forms.Label
    Friend WithEvents lbl21txtroomcharge As System.Windows.Forms.Label
    Friend WithEvents lbl21Cmbroomname As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbroomtype As System.Windows.Forms.Label
    Friend WithEvents lbl21txtno As System.Windows.Forms.Label
    Friend WithEvents lbl21TextBox2 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbipdentrynumber As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmob2 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbcountryname As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbtitle As System.Windows.Forms.Label
    Friend WithEvents lbl21txtbillno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmanualregno As System.Windows.Forms.Label
    Friend WithEvents lbl21DATETIMEPIKERreg As System.Windows.Forms.Label
    Friend WithEvents txtaddress2 As System.Windows.Forms.TextBox
    Friend WithEvents lbl21txtaddress2 As System.Windows.Forms.Label
    Friend WithEvents cmboccupation As System.Windows.Forms.ComboBox
    Friend WithEvents lbl21cmboccupation As System.Windows.Forms.Label
    Friend WithEvents datetimetxtdateofbirth As System.Windows.Forms.DateTimePicker
    Friend WithEvents lbl21datetimetxtdateofbirth As System.Windows.Forms.Label
    Friend WithEvents txtremarks As System.Windows.Forms.TextBox
    Friend WithEvents lbl21txtremarks As System.Windows.Forms.Label
    Friend WithEvents txtbarcode As System.Windows.Forms.TextBox
    Friend WithEvents lbl21txtbarcode As System.Windows.Forms.Label
    Friend WithEvents cmbmarotalstatus As System.Windows.Forms.ComboBox
    Friend WithEvents lbl21cmbmarotalstatus As System.Windows.Forms.Label
    Friend WithEvents txtrighteye As System.Windows.Forms.TextBox
    Friend WithEvents lbl21txtrighteye As System.Windows.Forms.Label
    Friend WithEvents txtlefteye As System.Windows.Forms.TextBox
    Friend WithEvents lbl21txtlefteye As System.Windows.Forms.Label
End Class
