Partial Class registrationsetup
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmbrecfee = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbrecfee = New System.Windows.Forms.Label()
        Me.cmbrefroom = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbrefroom = New System.Windows.Forms.Label()
        Me.cmbtypeoppatient = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbtypeoppatient = New System.Windows.Forms.Label()
        Me.cmbselectrel = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbselectrel = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.cmbnameofrel = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbnameofrel = New System.Windows.Forms.Label()
        Me.cmbadd = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbadd = New System.Windows.Forms.Label()
        Me.cmbcity = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbcity = New System.Windows.Forms.Label()
        Me.cmbstate = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbstate = New System.Windows.Forms.Label()
        Me.cmbmob1 = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbmob1 = New System.Windows.Forms.Label()
        Me.cmbmob2 = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbmob2 = New System.Windows.Forms.Label()
        Me.cmboccupation = New System.Windows.Forms.ComboBox()
        Me.lbl21cmboccupation = New System.Windows.Forms.Label()
        Me.cmbdateofbirth = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbdateofbirth = New System.Windows.Forms.Label()
        Me.cmbgender = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbgender = New System.Windows.Forms.Label()
        Me.cmbheig = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbheig = New System.Windows.Forms.Label()
        Me.cmbweight = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbweight = New System.Windows.Forms.Label()
        Me.cmbviewfee = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbviewfee = New System.Windows.Forms.Label()
        Me.cmbselectdia = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbselectdia = New System.Windows.Forms.Label()
        Me.cmbpateinttype = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbpateinttype = New System.Windows.Forms.Label()
        Me.cmbremarks = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbremarks = New System.Windows.Forms.Label()
        Me.cmbbarcode = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbbarcode = New System.Windows.Forms.Label()
        Me.cmbconsltat = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbconsltat = New System.Windows.Forms.Label()
        Me.cmbadd2 = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbadd2 = New System.Windows.Forms.Label()
        Me.cmbage = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbage = New System.Windows.Forms.Label()
        Me.cmbdefultsavebtn = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbdefultsavebtn = New System.Windows.Forms.Label()
        Me.cmbmanualregno = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbmanualregno = New System.Windows.Forms.Label()
        Me.cmbprintopd = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbprintopd = New System.Windows.Forms.Label()
        Me.cmbmaritalstatus = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbmaritalstatus = New System.Windows.Forms.Label()
        Me.cmbcountryname = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbcountryname = New System.Windows.Forms.Label()
        Me.cmbspo2andprbpm = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbspo2andprbpm = New System.Windows.Forms.Label()
        Me.cmbautoregno = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbautoregno = New System.Windows.Forms.Label()
        Me.txtspo2 = New System.Windows.Forms.TextBox()
        Me.lbl21txtspo2 = New System.Windows.Forms.Label()
        Me.txtprbpm = New System.Windows.Forms.TextBox()
        Me.lbl21txtprbpm = New System.Windows.Forms.Label()
        Me.txtmaxregno = New System.Windows.Forms.TextBox()
        Me.lbl21txtmaxregno = New System.Windows.Forms.Label()
        Me.lblmaxregno = New System.Windows.Forms.Label()
        Me.cmbpatientno = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbpatientno = New System.Windows.Forms.Label()
        Me.cmbautopatientnooff = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbautopatientnooff = New System.Windows.Forms.Label()
        Me.cmbdefulttile = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbdefulttile = New System.Windows.Forms.Label()
        Me.txtle = New System.Windows.Forms.TextBox()
        Me.lbl21txtle = New System.Windows.Forms.Label()
        Me.txtre = New System.Windows.Forms.TextBox()
        Me.lbl21txtre = New System.Windows.Forms.Label()
        Me.cmbpreviesyearregno = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbpreviesyearregno = New System.Windows.Forms.Label()
        Me.cmbregfeereplacedr = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbregfeereplacedr = New System.Windows.Forms.Label()
        Me.cmbcitynameautolist = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbcitynameautolist = New System.Windows.Forms.Label()
        Me.cmbstatenameatolist = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbstatenameatolist = New System.Windows.Forms.Label()
        Me.cmbregistraionform = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbregistraionform = New System.Windows.Forms.Label()
        Me.ComboBox15 = New System.Windows.Forms.ComboBox()
        Me.ComboBox16 = New System.Windows.Forms.ComboBox()
        Me.ComboBox17 = New System.Windows.Forms.ComboBox()
        Me.ComboBox18 = New System.Windows.Forms.ComboBox()
        Me.ComboBox19 = New System.Windows.Forms.ComboBox()
        Me.Cmbbgroup = New System.Windows.Forms.ComboBox()
        Me.lbl21Cmbbgroup = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.ComboBox8 = New System.Windows.Forms.ComboBox()
        Me.ComboBox9 = New System.Windows.Forms.ComboBox()
        Me.ComboBox10 = New System.Windows.Forms.ComboBox()
        Me.ComboBox11 = New System.Windows.Forms.ComboBox()
        Me.ComboBox12 = New System.Windows.Forms.ComboBox()
        Me.ComboBox13 = New System.Windows.Forms.ComboBox()
        Me.ComboBox14 = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'lbl21cmbrecfee
        '
        Me.lbl21cmbrecfee.AutoSize = True
        Me.lbl21cmbrecfee.Location = New System.Drawing.Point(10, 9)
        Me.lbl21cmbrecfee.Name = "lbl21cmbrecfee"
        Me.lbl21cmbrecfee.Text = "Received Fee"
        '
        'cmbrecfee
        '
        Me.cmbrecfee.FormattingEnabled = True
        Me.cmbrecfee.Location = New System.Drawing.Point(10, 23)
        Me.cmbrecfee.Name = "cmbrecfee"
        Me.cmbrecfee.Size = New System.Drawing.Size(160, 21)
        Me.cmbrecfee.TabIndex = 0
        '
        'lbl21cmbrefroom
        '
        Me.lbl21cmbrefroom.AutoSize = True
        Me.lbl21cmbrefroom.Location = New System.Drawing.Point(180, 9)
        Me.lbl21cmbrefroom.Name = "lbl21cmbrefroom"
        Me.lbl21cmbrefroom.Text = "Ref Room"
        '
        'cmbrefroom
        '
        Me.cmbrefroom.FormattingEnabled = True
        Me.cmbrefroom.Location = New System.Drawing.Point(180, 23)
        Me.cmbrefroom.Name = "cmbrefroom"
        Me.cmbrefroom.Size = New System.Drawing.Size(160, 21)
        Me.cmbrefroom.TabIndex = 1
        '
        'lbl21cmbtypeoppatient
        '
        Me.lbl21cmbtypeoppatient.AutoSize = True
        Me.lbl21cmbtypeoppatient.Location = New System.Drawing.Point(350, 9)
        Me.lbl21cmbtypeoppatient.Name = "lbl21cmbtypeoppatient"
        Me.lbl21cmbtypeoppatient.Text = "Typeoppatient"
        '
        'cmbtypeoppatient
        '
        Me.cmbtypeoppatient.FormattingEnabled = True
        Me.cmbtypeoppatient.Location = New System.Drawing.Point(350, 23)
        Me.cmbtypeoppatient.Name = "cmbtypeoppatient"
        Me.cmbtypeoppatient.Size = New System.Drawing.Size(160, 21)
        Me.cmbtypeoppatient.TabIndex = 2
        '
        'lbl21cmbselectrel
        '
        Me.lbl21cmbselectrel.AutoSize = True
        Me.lbl21cmbselectrel.Location = New System.Drawing.Point(520, 9)
        Me.lbl21cmbselectrel.Name = "lbl21cmbselectrel"
        Me.lbl21cmbselectrel.Text = "Select Rel"
        '
        'cmbselectrel
        '
        Me.cmbselectrel.FormattingEnabled = True
        Me.cmbselectrel.Location = New System.Drawing.Point(520, 23)
        Me.cmbselectrel.Name = "cmbselectrel"
        Me.cmbselectrel.Size = New System.Drawing.Size(160, 21)
        Me.cmbselectrel.TabIndex = 3
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(690, 23)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(160, 25)
        Me.Button7.TabIndex = 4
        Me.Button7.Text = "Save"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(860, 23)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(160, 25)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "Close"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'lbl21cmbnameofrel
        '
        Me.lbl21cmbnameofrel.AutoSize = True
        Me.lbl21cmbnameofrel.Location = New System.Drawing.Point(10, 54)
        Me.lbl21cmbnameofrel.Name = "lbl21cmbnameofrel"
        Me.lbl21cmbnameofrel.Text = "Nameof Rel"
        '
        'cmbnameofrel
        '
        Me.cmbnameofrel.FormattingEnabled = True
        Me.cmbnameofrel.Location = New System.Drawing.Point(10, 68)
        Me.cmbnameofrel.Name = "cmbnameofrel"
        Me.cmbnameofrel.Size = New System.Drawing.Size(160, 21)
        Me.cmbnameofrel.TabIndex = 6
        '
        'lbl21cmbadd
        '
        Me.lbl21cmbadd.AutoSize = True
        Me.lbl21cmbadd.Location = New System.Drawing.Point(180, 54)
        Me.lbl21cmbadd.Name = "lbl21cmbadd"
        Me.lbl21cmbadd.Text = "Address"
        '
        'cmbadd
        '
        Me.cmbadd.FormattingEnabled = True
        Me.cmbadd.Location = New System.Drawing.Point(180, 68)
        Me.cmbadd.Name = "cmbadd"
        Me.cmbadd.Size = New System.Drawing.Size(160, 21)
        Me.cmbadd.TabIndex = 7
        '
        'lbl21cmbcity
        '
        Me.lbl21cmbcity.AutoSize = True
        Me.lbl21cmbcity.Location = New System.Drawing.Point(350, 54)
        Me.lbl21cmbcity.Name = "lbl21cmbcity"
        Me.lbl21cmbcity.Text = "City"
        '
        'cmbcity
        '
        Me.cmbcity.FormattingEnabled = True
        Me.cmbcity.Location = New System.Drawing.Point(350, 68)
        Me.cmbcity.Name = "cmbcity"
        Me.cmbcity.Size = New System.Drawing.Size(160, 21)
        Me.cmbcity.TabIndex = 8
        '
        'lbl21cmbstate
        '
        Me.lbl21cmbstate.AutoSize = True
        Me.lbl21cmbstate.Location = New System.Drawing.Point(520, 54)
        Me.lbl21cmbstate.Name = "lbl21cmbstate"
        Me.lbl21cmbstate.Text = "State"
        '
        'cmbstate
        '
        Me.cmbstate.FormattingEnabled = True
        Me.cmbstate.Location = New System.Drawing.Point(520, 68)
        Me.cmbstate.Name = "cmbstate"
        Me.cmbstate.Size = New System.Drawing.Size(160, 21)
        Me.cmbstate.TabIndex = 9
        '
        'lbl21cmbmob1
        '
        Me.lbl21cmbmob1.AutoSize = True
        Me.lbl21cmbmob1.Location = New System.Drawing.Point(690, 54)
        Me.lbl21cmbmob1.Name = "lbl21cmbmob1"
        Me.lbl21cmbmob1.Text = "Mobile 1"
        '
        'cmbmob1
        '
        Me.cmbmob1.FormattingEnabled = True
        Me.cmbmob1.Location = New System.Drawing.Point(690, 68)
        Me.cmbmob1.Name = "cmbmob1"
        Me.cmbmob1.Size = New System.Drawing.Size(160, 21)
        Me.cmbmob1.TabIndex = 10
        '
        'lbl21cmbmob2
        '
        Me.lbl21cmbmob2.AutoSize = True
        Me.lbl21cmbmob2.Location = New System.Drawing.Point(860, 54)
        Me.lbl21cmbmob2.Name = "lbl21cmbmob2"
        Me.lbl21cmbmob2.Text = "Mobile 2"
        '
        'cmbmob2
        '
        Me.cmbmob2.FormattingEnabled = True
        Me.cmbmob2.Location = New System.Drawing.Point(860, 68)
        Me.cmbmob2.Name = "cmbmob2"
        Me.cmbmob2.Size = New System.Drawing.Size(160, 21)
        Me.cmbmob2.TabIndex = 11
        '
        'lbl21cmboccupation
        '
        Me.lbl21cmboccupation.AutoSize = True
        Me.lbl21cmboccupation.Location = New System.Drawing.Point(10, 99)
        Me.lbl21cmboccupation.Name = "lbl21cmboccupation"
        Me.lbl21cmboccupation.Text = "Occupation"
        '
        'cmboccupation
        '
        Me.cmboccupation.FormattingEnabled = True
        Me.cmboccupation.Location = New System.Drawing.Point(10, 113)
        Me.cmboccupation.Name = "cmboccupation"
        Me.cmboccupation.Size = New System.Drawing.Size(160, 21)
        Me.cmboccupation.TabIndex = 12
        '
        'lbl21cmbdateofbirth
        '
        Me.lbl21cmbdateofbirth.AutoSize = True
        Me.lbl21cmbdateofbirth.Location = New System.Drawing.Point(180, 99)
        Me.lbl21cmbdateofbirth.Name = "lbl21cmbdateofbirth"
        Me.lbl21cmbdateofbirth.Text = "Date Of Birth"
        '
        'cmbdateofbirth
        '
        Me.cmbdateofbirth.FormattingEnabled = True
        Me.cmbdateofbirth.Location = New System.Drawing.Point(180, 113)
        Me.cmbdateofbirth.Name = "cmbdateofbirth"
        Me.cmbdateofbirth.Size = New System.Drawing.Size(160, 21)
        Me.cmbdateofbirth.TabIndex = 13
        '
        'lbl21cmbgender
        '
        Me.lbl21cmbgender.AutoSize = True
        Me.lbl21cmbgender.Location = New System.Drawing.Point(350, 99)
        Me.lbl21cmbgender.Name = "lbl21cmbgender"
        Me.lbl21cmbgender.Text = "Gender"
        '
        'cmbgender
        '
        Me.cmbgender.FormattingEnabled = True
        Me.cmbgender.Location = New System.Drawing.Point(350, 113)
        Me.cmbgender.Name = "cmbgender"
        Me.cmbgender.Size = New System.Drawing.Size(160, 21)
        Me.cmbgender.TabIndex = 14
        '
        'lbl21cmbheig
        '
        Me.lbl21cmbheig.AutoSize = True
        Me.lbl21cmbheig.Location = New System.Drawing.Point(520, 99)
        Me.lbl21cmbheig.Name = "lbl21cmbheig"
        Me.lbl21cmbheig.Text = "Heig"
        '
        'cmbheig
        '
        Me.cmbheig.FormattingEnabled = True
        Me.cmbheig.Location = New System.Drawing.Point(520, 113)
        Me.cmbheig.Name = "cmbheig"
        Me.cmbheig.Size = New System.Drawing.Size(160, 21)
        Me.cmbheig.TabIndex = 15
        '
        'lbl21cmbweight
        '
        Me.lbl21cmbweight.AutoSize = True
        Me.lbl21cmbweight.Location = New System.Drawing.Point(690, 99)
        Me.lbl21cmbweight.Name = "lbl21cmbweight"
        Me.lbl21cmbweight.Text = "Weight"
        '
        'cmbweight
        '
        Me.cmbweight.FormattingEnabled = True
        Me.cmbweight.Location = New System.Drawing.Point(690, 113)
        Me.cmbweight.Name = "cmbweight"
        Me.cmbweight.Size = New System.Drawing.Size(160, 21)
        Me.cmbweight.TabIndex = 16
        '
        'lbl21cmbviewfee
        '
        Me.lbl21cmbviewfee.AutoSize = True
        Me.lbl21cmbviewfee.Location = New System.Drawing.Point(860, 99)
        Me.lbl21cmbviewfee.Name = "lbl21cmbviewfee"
        Me.lbl21cmbviewfee.Text = "View Fee"
        '
        'cmbviewfee
        '
        Me.cmbviewfee.FormattingEnabled = True
        Me.cmbviewfee.Location = New System.Drawing.Point(860, 113)
        Me.cmbviewfee.Name = "cmbviewfee"
        Me.cmbviewfee.Size = New System.Drawing.Size(160, 21)
        Me.cmbviewfee.TabIndex = 17
        '
        'lbl21cmbselectdia
        '
        Me.lbl21cmbselectdia.AutoSize = True
        Me.lbl21cmbselectdia.Location = New System.Drawing.Point(10, 144)
        Me.lbl21cmbselectdia.Name = "lbl21cmbselectdia"
        Me.lbl21cmbselectdia.Text = "Select Dia"
        '
        'cmbselectdia
        '
        Me.cmbselectdia.FormattingEnabled = True
        Me.cmbselectdia.Location = New System.Drawing.Point(10, 158)
        Me.cmbselectdia.Name = "cmbselectdia"
        Me.cmbselectdia.Size = New System.Drawing.Size(160, 21)
        Me.cmbselectdia.TabIndex = 18
        '
        'lbl21cmbpateinttype
        '
        Me.lbl21cmbpateinttype.AutoSize = True
        Me.lbl21cmbpateinttype.Location = New System.Drawing.Point(180, 144)
        Me.lbl21cmbpateinttype.Name = "lbl21cmbpateinttype"
        Me.lbl21cmbpateinttype.Text = "Patient Type"
        '
        'cmbpateinttype
        '
        Me.cmbpateinttype.FormattingEnabled = True
        Me.cmbpateinttype.Location = New System.Drawing.Point(180, 158)
        Me.cmbpateinttype.Name = "cmbpateinttype"
        Me.cmbpateinttype.Size = New System.Drawing.Size(160, 21)
        Me.cmbpateinttype.TabIndex = 19
        '
        'lbl21cmbremarks
        '
        Me.lbl21cmbremarks.AutoSize = True
        Me.lbl21cmbremarks.Location = New System.Drawing.Point(350, 144)
        Me.lbl21cmbremarks.Name = "lbl21cmbremarks"
        Me.lbl21cmbremarks.Text = "Remarks"
        '
        'cmbremarks
        '
        Me.cmbremarks.FormattingEnabled = True
        Me.cmbremarks.Location = New System.Drawing.Point(350, 158)
        Me.cmbremarks.Name = "cmbremarks"
        Me.cmbremarks.Size = New System.Drawing.Size(160, 21)
        Me.cmbremarks.TabIndex = 20
        '
        'lbl21cmbbarcode
        '
        Me.lbl21cmbbarcode.AutoSize = True
        Me.lbl21cmbbarcode.Location = New System.Drawing.Point(520, 144)
        Me.lbl21cmbbarcode.Name = "lbl21cmbbarcode"
        Me.lbl21cmbbarcode.Text = "Barcode"
        '
        'cmbbarcode
        '
        Me.cmbbarcode.FormattingEnabled = True
        Me.cmbbarcode.Location = New System.Drawing.Point(520, 158)
        Me.cmbbarcode.Name = "cmbbarcode"
        Me.cmbbarcode.Size = New System.Drawing.Size(160, 21)
        Me.cmbbarcode.TabIndex = 21
        '
        'lbl21cmbconsltat
        '
        Me.lbl21cmbconsltat.AutoSize = True
        Me.lbl21cmbconsltat.Location = New System.Drawing.Point(690, 144)
        Me.lbl21cmbconsltat.Name = "lbl21cmbconsltat"
        Me.lbl21cmbconsltat.Text = "Consltat"
        '
        'cmbconsltat
        '
        Me.cmbconsltat.FormattingEnabled = True
        Me.cmbconsltat.Location = New System.Drawing.Point(690, 158)
        Me.cmbconsltat.Name = "cmbconsltat"
        Me.cmbconsltat.Size = New System.Drawing.Size(160, 21)
        Me.cmbconsltat.TabIndex = 22
        '
        'lbl21cmbadd2
        '
        Me.lbl21cmbadd2.AutoSize = True
        Me.lbl21cmbadd2.Location = New System.Drawing.Point(860, 144)
        Me.lbl21cmbadd2.Name = "lbl21cmbadd2"
        Me.lbl21cmbadd2.Text = "Add2"
        '
        'cmbadd2
        '
        Me.cmbadd2.FormattingEnabled = True
        Me.cmbadd2.Location = New System.Drawing.Point(860, 158)
        Me.cmbadd2.Name = "cmbadd2"
        Me.cmbadd2.Size = New System.Drawing.Size(160, 21)
        Me.cmbadd2.TabIndex = 23
        '
        'lbl21cmbage
        '
        Me.lbl21cmbage.AutoSize = True
        Me.lbl21cmbage.Location = New System.Drawing.Point(10, 189)
        Me.lbl21cmbage.Name = "lbl21cmbage"
        Me.lbl21cmbage.Text = "Age"
        '
        'cmbage
        '
        Me.cmbage.FormattingEnabled = True
        Me.cmbage.Location = New System.Drawing.Point(10, 203)
        Me.cmbage.Name = "cmbage"
        Me.cmbage.Size = New System.Drawing.Size(160, 21)
        Me.cmbage.TabIndex = 24
        '
        'lbl21cmbdefultsavebtn
        '
        Me.lbl21cmbdefultsavebtn.AutoSize = True
        Me.lbl21cmbdefultsavebtn.Location = New System.Drawing.Point(180, 189)
        Me.lbl21cmbdefultsavebtn.Name = "lbl21cmbdefultsavebtn"
        Me.lbl21cmbdefultsavebtn.Text = "Defult Save Btn"
        '
        'cmbdefultsavebtn
        '
        Me.cmbdefultsavebtn.FormattingEnabled = True
        Me.cmbdefultsavebtn.Location = New System.Drawing.Point(180, 203)
        Me.cmbdefultsavebtn.Name = "cmbdefultsavebtn"
        Me.cmbdefultsavebtn.Size = New System.Drawing.Size(160, 21)
        Me.cmbdefultsavebtn.TabIndex = 25
        '
        'lbl21cmbmanualregno
        '
        Me.lbl21cmbmanualregno.AutoSize = True
        Me.lbl21cmbmanualregno.Location = New System.Drawing.Point(350, 189)
        Me.lbl21cmbmanualregno.Name = "lbl21cmbmanualregno"
        Me.lbl21cmbmanualregno.Text = "Manual Reg No"
        '
        'cmbmanualregno
        '
        Me.cmbmanualregno.FormattingEnabled = True
        Me.cmbmanualregno.Location = New System.Drawing.Point(350, 203)
        Me.cmbmanualregno.Name = "cmbmanualregno"
        Me.cmbmanualregno.Size = New System.Drawing.Size(160, 21)
        Me.cmbmanualregno.TabIndex = 26
        '
        'lbl21cmbprintopd
        '
        Me.lbl21cmbprintopd.AutoSize = True
        Me.lbl21cmbprintopd.Location = New System.Drawing.Point(520, 189)
        Me.lbl21cmbprintopd.Name = "lbl21cmbprintopd"
        Me.lbl21cmbprintopd.Text = "Print Opd"
        '
        'cmbprintopd
        '
        Me.cmbprintopd.FormattingEnabled = True
        Me.cmbprintopd.Location = New System.Drawing.Point(520, 203)
        Me.cmbprintopd.Name = "cmbprintopd"
        Me.cmbprintopd.Size = New System.Drawing.Size(160, 21)
        Me.cmbprintopd.TabIndex = 27
        '
        'lbl21cmbmaritalstatus
        '
        Me.lbl21cmbmaritalstatus.AutoSize = True
        Me.lbl21cmbmaritalstatus.Location = New System.Drawing.Point(690, 189)
        Me.lbl21cmbmaritalstatus.Name = "lbl21cmbmaritalstatus"
        Me.lbl21cmbmaritalstatus.Text = "Marital Status"
        '
        'cmbmaritalstatus
        '
        Me.cmbmaritalstatus.FormattingEnabled = True
        Me.cmbmaritalstatus.Location = New System.Drawing.Point(690, 203)
        Me.cmbmaritalstatus.Name = "cmbmaritalstatus"
        Me.cmbmaritalstatus.Size = New System.Drawing.Size(160, 21)
        Me.cmbmaritalstatus.TabIndex = 28
        '
        'lbl21cmbcountryname
        '
        Me.lbl21cmbcountryname.AutoSize = True
        Me.lbl21cmbcountryname.Location = New System.Drawing.Point(860, 189)
        Me.lbl21cmbcountryname.Name = "lbl21cmbcountryname"
        Me.lbl21cmbcountryname.Text = "Country Name"
        '
        'cmbcountryname
        '
        Me.cmbcountryname.FormattingEnabled = True
        Me.cmbcountryname.Location = New System.Drawing.Point(860, 203)
        Me.cmbcountryname.Name = "cmbcountryname"
        Me.cmbcountryname.Size = New System.Drawing.Size(160, 21)
        Me.cmbcountryname.TabIndex = 29
        '
        'lbl21cmbspo2andprbpm
        '
        Me.lbl21cmbspo2andprbpm.AutoSize = True
        Me.lbl21cmbspo2andprbpm.Location = New System.Drawing.Point(10, 234)
        Me.lbl21cmbspo2andprbpm.Name = "lbl21cmbspo2andprbpm"
        Me.lbl21cmbspo2andprbpm.Text = "Spo2 And Prbpm"
        '
        'cmbspo2andprbpm
        '
        Me.cmbspo2andprbpm.FormattingEnabled = True
        Me.cmbspo2andprbpm.Location = New System.Drawing.Point(10, 248)
        Me.cmbspo2andprbpm.Name = "cmbspo2andprbpm"
        Me.cmbspo2andprbpm.Size = New System.Drawing.Size(160, 21)
        Me.cmbspo2andprbpm.TabIndex = 30
        '
        'lbl21cmbautoregno
        '
        Me.lbl21cmbautoregno.AutoSize = True
        Me.lbl21cmbautoregno.Location = New System.Drawing.Point(180, 234)
        Me.lbl21cmbautoregno.Name = "lbl21cmbautoregno"
        Me.lbl21cmbautoregno.Text = "Auto Reg No"
        '
        'cmbautoregno
        '
        Me.cmbautoregno.FormattingEnabled = True
        Me.cmbautoregno.Location = New System.Drawing.Point(180, 248)
        Me.cmbautoregno.Name = "cmbautoregno"
        Me.cmbautoregno.Size = New System.Drawing.Size(160, 21)
        Me.cmbautoregno.TabIndex = 31
        '
        'lbl21txtspo2
        '
        Me.lbl21txtspo2.AutoSize = True
        Me.lbl21txtspo2.Location = New System.Drawing.Point(350, 234)
        Me.lbl21txtspo2.Name = "lbl21txtspo2"
        Me.lbl21txtspo2.Text = "Spo2"
        '
        'txtspo2
        '
        Me.txtspo2.Location = New System.Drawing.Point(350, 248)
        Me.txtspo2.Name = "txtspo2"
        Me.txtspo2.Size = New System.Drawing.Size(160, 20)
        Me.txtspo2.TabIndex = 32
        '
        'lbl21txtprbpm
        '
        Me.lbl21txtprbpm.AutoSize = True
        Me.lbl21txtprbpm.Location = New System.Drawing.Point(520, 234)
        Me.lbl21txtprbpm.Name = "lbl21txtprbpm"
        Me.lbl21txtprbpm.Text = "Prbpm"
        '
        'txtprbpm
        '
        Me.txtprbpm.Location = New System.Drawing.Point(520, 248)
        Me.txtprbpm.Name = "txtprbpm"
        Me.txtprbpm.Size = New System.Drawing.Size(160, 20)
        Me.txtprbpm.TabIndex = 33
        '
        'lbl21txtmaxregno
        '
        Me.lbl21txtmaxregno.AutoSize = True
        Me.lbl21txtmaxregno.Location = New System.Drawing.Point(690, 234)
        Me.lbl21txtmaxregno.Name = "lbl21txtmaxregno"
        Me.lbl21txtmaxregno.Text = "Reg Id"
        '
        'txtmaxregno
        '
        Me.txtmaxregno.Location = New System.Drawing.Point(690, 248)
        Me.txtmaxregno.Name = "txtmaxregno"
        Me.txtmaxregno.Size = New System.Drawing.Size(160, 20)
        Me.txtmaxregno.TabIndex = 34
        '
        'lblmaxregno
        '
        Me.lblmaxregno.Location = New System.Drawing.Point(860, 248)
        Me.lblmaxregno.Name = "lblmaxregno"
        Me.lblmaxregno.Size = New System.Drawing.Size(160, 20)
        Me.lblmaxregno.TabIndex = 35
        Me.lblmaxregno.Text = ""
        '
        'lbl21cmbpatientno
        '
        Me.lbl21cmbpatientno.AutoSize = True
        Me.lbl21cmbpatientno.Location = New System.Drawing.Point(10, 279)
        Me.lbl21cmbpatientno.Name = "lbl21cmbpatientno"
        Me.lbl21cmbpatientno.Text = "Patient No"
        '
        'cmbpatientno
        '
        Me.cmbpatientno.FormattingEnabled = True
        Me.cmbpatientno.Location = New System.Drawing.Point(10, 293)
        Me.cmbpatientno.Name = "cmbpatientno"
        Me.cmbpatientno.Size = New System.Drawing.Size(160, 21)
        Me.cmbpatientno.TabIndex = 36
        '
        'lbl21cmbautopatientnooff
        '
        Me.lbl21cmbautopatientnooff.AutoSize = True
        Me.lbl21cmbautopatientnooff.Location = New System.Drawing.Point(180, 279)
        Me.lbl21cmbautopatientnooff.Name = "lbl21cmbautopatientnooff"
        Me.lbl21cmbautopatientnooff.Text = "Auto Patient No Off"
        '
        'cmbautopatientnooff
        '
        Me.cmbautopatientnooff.FormattingEnabled = True
        Me.cmbautopatientnooff.Location = New System.Drawing.Point(180, 293)
        Me.cmbautopatientnooff.Name = "cmbautopatientnooff"
        Me.cmbautopatientnooff.Size = New System.Drawing.Size(160, 21)
        Me.cmbautopatientnooff.TabIndex = 37
        '
        'lbl21cmbdefulttile
        '
        Me.lbl21cmbdefulttile.AutoSize = True
        Me.lbl21cmbdefulttile.Location = New System.Drawing.Point(350, 279)
        Me.lbl21cmbdefulttile.Name = "lbl21cmbdefulttile"
        Me.lbl21cmbdefulttile.Text = "Defult Tile"
        '
        'cmbdefulttile
        '
        Me.cmbdefulttile.FormattingEnabled = True
        Me.cmbdefulttile.Location = New System.Drawing.Point(350, 293)
        Me.cmbdefulttile.Name = "cmbdefulttile"
        Me.cmbdefulttile.Size = New System.Drawing.Size(160, 21)
        Me.cmbdefulttile.TabIndex = 38
        '
        'lbl21txtle
        '
        Me.lbl21txtle.AutoSize = True
        Me.lbl21txtle.Location = New System.Drawing.Point(520, 279)
        Me.lbl21txtle.Name = "lbl21txtle"
        Me.lbl21txtle.Text = "Le"
        '
        'txtle
        '
        Me.txtle.Location = New System.Drawing.Point(520, 293)
        Me.txtle.Name = "txtle"
        Me.txtle.Size = New System.Drawing.Size(160, 20)
        Me.txtle.TabIndex = 39
        '
        'lbl21txtre
        '
        Me.lbl21txtre.AutoSize = True
        Me.lbl21txtre.Location = New System.Drawing.Point(690, 279)
        Me.lbl21txtre.Name = "lbl21txtre"
        Me.lbl21txtre.Text = "Re"
        '
        'txtre
        '
        Me.txtre.Location = New System.Drawing.Point(690, 293)
        Me.txtre.Name = "txtre"
        Me.txtre.Size = New System.Drawing.Size(160, 20)
        Me.txtre.TabIndex = 40
        '
        'lbl21cmbpreviesyearregno
        '
        Me.lbl21cmbpreviesyearregno.AutoSize = True
        Me.lbl21cmbpreviesyearregno.Location = New System.Drawing.Point(860, 279)
        Me.lbl21cmbpreviesyearregno.Name = "lbl21cmbpreviesyearregno"
        Me.lbl21cmbpreviesyearregno.Text = "Previesyearregno"
        '
        'cmbpreviesyearregno
        '
        Me.cmbpreviesyearregno.FormattingEnabled = True
        Me.cmbpreviesyearregno.Location = New System.Drawing.Point(860, 293)
        Me.cmbpreviesyearregno.Name = "cmbpreviesyearregno"
        Me.cmbpreviesyearregno.Size = New System.Drawing.Size(160, 21)
        Me.cmbpreviesyearregno.TabIndex = 41
        '
        'lbl21cmbregfeereplacedr
        '
        Me.lbl21cmbregfeereplacedr.AutoSize = True
        Me.lbl21cmbregfeereplacedr.Location = New System.Drawing.Point(10, 324)
        Me.lbl21cmbregfeereplacedr.Name = "lbl21cmbregfeereplacedr"
        Me.lbl21cmbregfeereplacedr.Text = "Regfeereplacedr"
        '
        'cmbregfeereplacedr
        '
        Me.cmbregfeereplacedr.FormattingEnabled = True
        Me.cmbregfeereplacedr.Location = New System.Drawing.Point(10, 338)
        Me.cmbregfeereplacedr.Name = "cmbregfeereplacedr"
        Me.cmbregfeereplacedr.Size = New System.Drawing.Size(160, 21)
        Me.cmbregfeereplacedr.TabIndex = 42
        '
        'lbl21cmbcitynameautolist
        '
        Me.lbl21cmbcitynameautolist.AutoSize = True
        Me.lbl21cmbcitynameautolist.Location = New System.Drawing.Point(180, 324)
        Me.lbl21cmbcitynameautolist.Name = "lbl21cmbcitynameautolist"
        Me.lbl21cmbcitynameautolist.Text = "City Name Auto List"
        '
        'cmbcitynameautolist
        '
        Me.cmbcitynameautolist.FormattingEnabled = True
        Me.cmbcitynameautolist.Location = New System.Drawing.Point(180, 338)
        Me.cmbcitynameautolist.Name = "cmbcitynameautolist"
        Me.cmbcitynameautolist.Size = New System.Drawing.Size(160, 21)
        Me.cmbcitynameautolist.TabIndex = 43
        '
        'lbl21cmbstatenameatolist
        '
        Me.lbl21cmbstatenameatolist.AutoSize = True
        Me.lbl21cmbstatenameatolist.Location = New System.Drawing.Point(350, 324)
        Me.lbl21cmbstatenameatolist.Name = "lbl21cmbstatenameatolist"
        Me.lbl21cmbstatenameatolist.Text = "Statenameatolist"
        '
        'cmbstatenameatolist
        '
        Me.cmbstatenameatolist.FormattingEnabled = True
        Me.cmbstatenameatolist.Location = New System.Drawing.Point(350, 338)
        Me.cmbstatenameatolist.Name = "cmbstatenameatolist"
        Me.cmbstatenameatolist.Size = New System.Drawing.Size(160, 21)
        Me.cmbstatenameatolist.TabIndex = 44
        '
        'lbl21cmbregistraionform
        '
        Me.lbl21cmbregistraionform.AutoSize = True
        Me.lbl21cmbregistraionform.Location = New System.Drawing.Point(520, 324)
        Me.lbl21cmbregistraionform.Name = "lbl21cmbregistraionform"
        Me.lbl21cmbregistraionform.Text = "Registraionform"
        '
        'cmbregistraionform
        '
        Me.cmbregistraionform.FormattingEnabled = True
        Me.cmbregistraionform.Location = New System.Drawing.Point(520, 338)
        Me.cmbregistraionform.Name = "cmbregistraionform"
        Me.cmbregistraionform.Size = New System.Drawing.Size(160, 21)
        Me.cmbregistraionform.TabIndex = 45
        '
        'ComboBox15
        '
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Location = New System.Drawing.Point(690, 338)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox15.TabIndex = 46
        Me.ComboBox15.Visible = False
        '
        'ComboBox16
        '
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Location = New System.Drawing.Point(860, 338)
        Me.ComboBox16.Name = "ComboBox16"
        Me.ComboBox16.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox16.TabIndex = 47
        Me.ComboBox16.Visible = False
        '
        'ComboBox17
        '
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Location = New System.Drawing.Point(10, 383)
        Me.ComboBox17.Name = "ComboBox17"
        Me.ComboBox17.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox17.TabIndex = 48
        Me.ComboBox17.Visible = False
        '
        'ComboBox18
        '
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Location = New System.Drawing.Point(180, 383)
        Me.ComboBox18.Name = "ComboBox18"
        Me.ComboBox18.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox18.TabIndex = 49
        Me.ComboBox18.Visible = False
        '
        'ComboBox19
        '
        Me.ComboBox19.FormattingEnabled = True
        Me.ComboBox19.Location = New System.Drawing.Point(350, 383)
        Me.ComboBox19.Name = "ComboBox19"
        Me.ComboBox19.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox19.TabIndex = 50
        Me.ComboBox19.Visible = False
        '
        'lbl21Cmbbgroup
        '
        Me.lbl21Cmbbgroup.AutoSize = True
        Me.lbl21Cmbbgroup.Location = New System.Drawing.Point(520, 369)
        Me.lbl21Cmbbgroup.Name = "lbl21Cmbbgroup"
        Me.lbl21Cmbbgroup.Text = "Bgroup"
        Me.lbl21Cmbbgroup.Visible = False
        '
        'Cmbbgroup
        '
        Me.Cmbbgroup.FormattingEnabled = True
        Me.Cmbbgroup.Location = New System.Drawing.Point(520, 383)
        Me.Cmbbgroup.Name = "Cmbbgroup"
        Me.Cmbbgroup.Size = New System.Drawing.Size(160, 21)
        Me.Cmbbgroup.TabIndex = 51
        Me.Cmbbgroup.Visible = False
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(690, 383)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox1.TabIndex = 52
        Me.ComboBox1.Visible = False
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(860, 383)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox2.TabIndex = 53
        Me.ComboBox2.Visible = False
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(10, 413)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox3.TabIndex = 54
        Me.ComboBox3.Visible = False
        '
        'ComboBox4
        '
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(180, 413)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox4.TabIndex = 55
        Me.ComboBox4.Visible = False
        '
        'ComboBox5
        '
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Location = New System.Drawing.Point(350, 413)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox5.TabIndex = 56
        Me.ComboBox5.Visible = False
        '
        'ComboBox6
        '
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Location = New System.Drawing.Point(520, 413)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox6.TabIndex = 57
        Me.ComboBox6.Visible = False
        '
        'ComboBox7
        '
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Location = New System.Drawing.Point(690, 413)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox7.TabIndex = 58
        Me.ComboBox7.Visible = False
        '
        'ComboBox8
        '
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Location = New System.Drawing.Point(860, 413)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox8.TabIndex = 59
        Me.ComboBox8.Visible = False
        '
        'ComboBox9
        '
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Location = New System.Drawing.Point(10, 443)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox9.TabIndex = 60
        Me.ComboBox9.Visible = False
        '
        'ComboBox10
        '
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Location = New System.Drawing.Point(180, 443)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox10.TabIndex = 61
        Me.ComboBox10.Visible = False
        '
        'ComboBox11
        '
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Location = New System.Drawing.Point(350, 443)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox11.TabIndex = 62
        Me.ComboBox11.Visible = False
        '
        'ComboBox12
        '
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Location = New System.Drawing.Point(520, 443)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox12.TabIndex = 63
        Me.ComboBox12.Visible = False
        '
        'ComboBox13
        '
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Location = New System.Drawing.Point(690, 443)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox13.TabIndex = 64
        Me.ComboBox13.Visible = False
        '
        'ComboBox14
        '
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Location = New System.Drawing.Point(860, 443)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox14.TabIndex = 65
        Me.ComboBox14.Visible = False
        '
        'registrationsetup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1040, 493)
        Me.Controls.Add(Me.ComboBox14)
        Me.Controls.Add(Me.ComboBox13)
        Me.Controls.Add(Me.ComboBox12)
        Me.Controls.Add(Me.ComboBox11)
        Me.Controls.Add(Me.ComboBox10)
        Me.Controls.Add(Me.ComboBox9)
        Me.Controls.Add(Me.ComboBox8)
        Me.Controls.Add(Me.ComboBox7)
        Me.Controls.Add(Me.ComboBox6)
        Me.Controls.Add(Me.ComboBox5)
        Me.Controls.Add(Me.ComboBox4)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Cmbbgroup)
        Me.Controls.Add(Me.lbl21Cmbbgroup)
        Me.Controls.Add(Me.ComboBox19)
        Me.Controls.Add(Me.ComboBox18)
        Me.Controls.Add(Me.ComboBox17)
        Me.Controls.Add(Me.ComboBox16)
        Me.Controls.Add(Me.ComboBox15)
        Me.Controls.Add(Me.cmbregistraionform)
        Me.Controls.Add(Me.lbl21cmbregistraionform)
        Me.Controls.Add(Me.cmbstatenameatolist)
        Me.Controls.Add(Me.lbl21cmbstatenameatolist)
        Me.Controls.Add(Me.cmbcitynameautolist)
        Me.Controls.Add(Me.lbl21cmbcitynameautolist)
        Me.Controls.Add(Me.cmbregfeereplacedr)
        Me.Controls.Add(Me.lbl21cmbregfeereplacedr)
        Me.Controls.Add(Me.cmbpreviesyearregno)
        Me.Controls.Add(Me.lbl21cmbpreviesyearregno)
        Me.Controls.Add(Me.txtre)
        Me.Controls.Add(Me.lbl21txtre)
        Me.Controls.Add(Me.txtle)
        Me.Controls.Add(Me.lbl21txtle)
        Me.Controls.Add(Me.cmbdefulttile)
        Me.Controls.Add(Me.lbl21cmbdefulttile)
        Me.Controls.Add(Me.cmbautopatientnooff)
        Me.Controls.Add(Me.lbl21cmbautopatientnooff)
        Me.Controls.Add(Me.cmbpatientno)
        Me.Controls.Add(Me.lbl21cmbpatientno)
        Me.Controls.Add(Me.lblmaxregno)
        Me.Controls.Add(Me.txtmaxregno)
        Me.Controls.Add(Me.lbl21txtmaxregno)
        Me.Controls.Add(Me.txtprbpm)
        Me.Controls.Add(Me.lbl21txtprbpm)
        Me.Controls.Add(Me.txtspo2)
        Me.Controls.Add(Me.lbl21txtspo2)
        Me.Controls.Add(Me.cmbautoregno)
        Me.Controls.Add(Me.lbl21cmbautoregno)
        Me.Controls.Add(Me.cmbspo2andprbpm)
        Me.Controls.Add(Me.lbl21cmbspo2andprbpm)
        Me.Controls.Add(Me.cmbcountryname)
        Me.Controls.Add(Me.lbl21cmbcountryname)
        Me.Controls.Add(Me.cmbmaritalstatus)
        Me.Controls.Add(Me.lbl21cmbmaritalstatus)
        Me.Controls.Add(Me.cmbprintopd)
        Me.Controls.Add(Me.lbl21cmbprintopd)
        Me.Controls.Add(Me.cmbmanualregno)
        Me.Controls.Add(Me.lbl21cmbmanualregno)
        Me.Controls.Add(Me.cmbdefultsavebtn)
        Me.Controls.Add(Me.lbl21cmbdefultsavebtn)
        Me.Controls.Add(Me.cmbage)
        Me.Controls.Add(Me.lbl21cmbage)
        Me.Controls.Add(Me.cmbadd2)
        Me.Controls.Add(Me.lbl21cmbadd2)
        Me.Controls.Add(Me.cmbconsltat)
        Me.Controls.Add(Me.lbl21cmbconsltat)
        Me.Controls.Add(Me.cmbbarcode)
        Me.Controls.Add(Me.lbl21cmbbarcode)
        Me.Controls.Add(Me.cmbremarks)
        Me.Controls.Add(Me.lbl21cmbremarks)
        Me.Controls.Add(Me.cmbpateinttype)
        Me.Controls.Add(Me.lbl21cmbpateinttype)
        Me.Controls.Add(Me.cmbselectdia)
        Me.Controls.Add(Me.lbl21cmbselectdia)
        Me.Controls.Add(Me.cmbviewfee)
        Me.Controls.Add(Me.lbl21cmbviewfee)
        Me.Controls.Add(Me.cmbweight)
        Me.Controls.Add(Me.lbl21cmbweight)
        Me.Controls.Add(Me.cmbheig)
        Me.Controls.Add(Me.lbl21cmbheig)
        Me.Controls.Add(Me.cmbgender)
        Me.Controls.Add(Me.lbl21cmbgender)
        Me.Controls.Add(Me.cmbdateofbirth)
        Me.Controls.Add(Me.lbl21cmbdateofbirth)
        Me.Controls.Add(Me.cmboccupation)
        Me.Controls.Add(Me.lbl21cmboccupation)
        Me.Controls.Add(Me.cmbmob2)
        Me.Controls.Add(Me.lbl21cmbmob2)
        Me.Controls.Add(Me.cmbmob1)
        Me.Controls.Add(Me.lbl21cmbmob1)
        Me.Controls.Add(Me.cmbstate)
        Me.Controls.Add(Me.lbl21cmbstate)
        Me.Controls.Add(Me.cmbcity)
        Me.Controls.Add(Me.lbl21cmbcity)
        Me.Controls.Add(Me.cmbadd)
        Me.Controls.Add(Me.lbl21cmbadd)
        Me.Controls.Add(Me.cmbnameofrel)
        Me.Controls.Add(Me.lbl21cmbnameofrel)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.cmbselectrel)
        Me.Controls.Add(Me.lbl21cmbselectrel)
        Me.Controls.Add(Me.cmbtypeoppatient)
        Me.Controls.Add(Me.lbl21cmbtypeoppatient)
        Me.Controls.Add(Me.cmbrefroom)
        Me.Controls.Add(Me.lbl21cmbrefroom)
        Me.Controls.Add(Me.cmbrecfee)
        Me.Controls.Add(Me.lbl21cmbrecfee)
        Me.Name = "registrationsetup"
        Me.Text = "registrationsetup"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents lbl21cmbrecfee As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrefroom As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbtypeoppatient As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbselectrel As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbnameofrel As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbadd As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbcity As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbstate As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbmob1 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbmob2 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmboccupation As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbdateofbirth As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbgender As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbheig As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbweight As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbviewfee As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbselectdia As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbpateinttype As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbremarks As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbbarcode As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbconsltat As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbadd2 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbage As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbdefultsavebtn As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbmanualregno As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbprintopd As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbmaritalstatus As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbcountryname As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbspo2andprbpm As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbautoregno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtspo2 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtprbpm As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmaxregno As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbpatientno As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbautopatientnooff As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbdefulttile As System.Windows.Forms.Label
    Friend WithEvents lbl21txtle As System.Windows.Forms.Label
    Friend WithEvents lbl21txtre As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbpreviesyearregno As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbregfeereplacedr As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbcitynameautolist As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbstatenameatolist As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbregistraionform As System.Windows.Forms.Label
    Friend WithEvents lbl21Cmbbgroup As System.Windows.Forms.Label

    Friend WithEvents ComboBox15 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox16 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox17 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox18 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox19 As System.Windows.Forms.ComboBox
    Friend WithEvents Cmbbgroup As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox10 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox11 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox12 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox13 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox14 As System.Windows.Forms.ComboBox
End Class
