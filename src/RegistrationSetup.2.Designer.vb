Partial Class registrationsetup
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmbrecfee = New System.Windows.Forms.ComboBox()
        Me.cmbrefroom = New System.Windows.Forms.ComboBox()
        Me.cmbtypeoppatient = New System.Windows.Forms.ComboBox()
        Me.cmbselectrel = New System.Windows.Forms.ComboBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.cmbnameofrel = New System.Windows.Forms.ComboBox()
        Me.cmbadd = New System.Windows.Forms.ComboBox()
        Me.cmbcity = New System.Windows.Forms.ComboBox()
        Me.cmbstate = New System.Windows.Forms.ComboBox()
        Me.cmbmob1 = New System.Windows.Forms.ComboBox()
        Me.cmbmob2 = New System.Windows.Forms.ComboBox()
        Me.cmboccupation = New System.Windows.Forms.ComboBox()
        Me.cmbdateofbirth = New System.Windows.Forms.ComboBox()
        Me.cmbgender = New System.Windows.Forms.ComboBox()
        Me.cmbheig = New System.Windows.Forms.ComboBox()
        Me.cmbweight = New System.Windows.Forms.ComboBox()
        Me.cmbviewfee = New System.Windows.Forms.ComboBox()
        Me.cmbselectdia = New System.Windows.Forms.ComboBox()
        Me.cmbpateinttype = New System.Windows.Forms.ComboBox()
        Me.cmbremarks = New System.Windows.Forms.ComboBox()
        Me.cmbbarcode = New System.Windows.Forms.ComboBox()
        Me.cmbconsltat = New System.Windows.Forms.ComboBox()
        Me.cmbadd2 = New System.Windows.Forms.ComboBox()
        Me.cmbage = New System.Windows.Forms.ComboBox()
        Me.cmbdefultsavebtn = New System.Windows.Forms.ComboBox()
        Me.cmbmanualregno = New System.Windows.Forms.ComboBox()
        Me.cmbprintopd = New System.Windows.Forms.ComboBox()
        Me.cmbmaritalstatus = New System.Windows.Forms.ComboBox()
        Me.cmbcountryname = New System.Windows.Forms.ComboBox()
        Me.cmbspo2andprbpm = New System.Windows.Forms.ComboBox()
        Me.cmbautoregno = New System.Windows.Forms.ComboBox()
        Me.txtspo2 = New System.Windows.Forms.TextBox()
        Me.txtprbpm = New System.Windows.Forms.TextBox()
        Me.txtmaxregno = New System.Windows.Forms.TextBox()
        Me.lblmaxregno = New System.Windows.Forms.Label()
        Me.cmbpatientno = New System.Windows.Forms.ComboBox()
        Me.cmbautopatientnooff = New System.Windows.Forms.ComboBox()
        Me.cmbdefulttile = New System.Windows.Forms.ComboBox()
        Me.txtle = New System.Windows.Forms.TextBox()
        Me.txtre = New System.Windows.Forms.TextBox()
        Me.cmbpreviesyearregno = New System.Windows.Forms.ComboBox()
        Me.cmbregfeereplacedr = New System.Windows.Forms.ComboBox()
        Me.cmbcitynameautolist = New System.Windows.Forms.ComboBox()
        Me.cmbstatenameatolist = New System.Windows.Forms.ComboBox()
        Me.cmbregistraionform = New System.Windows.Forms.ComboBox()
        Me.ComboBox15 = New System.Windows.Forms.ComboBox()
        Me.ComboBox16 = New System.Windows.Forms.ComboBox()
        Me.ComboBox17 = New System.Windows.Forms.ComboBox()
        Me.ComboBox18 = New System.Windows.Forms.ComboBox()
        Me.ComboBox19 = New System.Windows.Forms.ComboBox()
        Me.Cmbbgroup = New System.Windows.Forms.ComboBox()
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
        'cmbrecfee
        '
        Me.cmbrecfee.FormattingEnabled = True
        Me.cmbrecfee.Location = New System.Drawing.Point(10, 8)
        Me.cmbrecfee.Name = "cmbrecfee"
        Me.cmbrecfee.Size = New System.Drawing.Size(160, 21)
        Me.cmbrecfee.TabIndex = 0
        '
        'cmbrefroom
        '
        Me.cmbrefroom.FormattingEnabled = True
        Me.cmbrefroom.Location = New System.Drawing.Point(180, 8)
        Me.cmbrefroom.Name = "cmbrefroom"
        Me.cmbrefroom.Size = New System.Drawing.Size(160, 21)
        Me.cmbrefroom.TabIndex = 1
        '
        'cmbtypeoppatient
        '
        Me.cmbtypeoppatient.FormattingEnabled = True
        Me.cmbtypeoppatient.Location = New System.Drawing.Point(350, 8)
        Me.cmbtypeoppatient.Name = "cmbtypeoppatient"
        Me.cmbtypeoppatient.Size = New System.Drawing.Size(160, 21)
        Me.cmbtypeoppatient.TabIndex = 2
        '
        'cmbselectrel
        '
        Me.cmbselectrel.FormattingEnabled = True
        Me.cmbselectrel.Location = New System.Drawing.Point(520, 8)
        Me.cmbselectrel.Name = "cmbselectrel"
        Me.cmbselectrel.Size = New System.Drawing.Size(160, 21)
        Me.cmbselectrel.TabIndex = 3
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(690, 8)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(160, 25)
        Me.Button7.TabIndex = 4
        Me.Button7.Text = "Button7"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(860, 8)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(160, 25)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'cmbnameofrel
        '
        Me.cmbnameofrel.FormattingEnabled = True
        Me.cmbnameofrel.Location = New System.Drawing.Point(10, 38)
        Me.cmbnameofrel.Name = "cmbnameofrel"
        Me.cmbnameofrel.Size = New System.Drawing.Size(160, 21)
        Me.cmbnameofrel.TabIndex = 6
        '
        'cmbadd
        '
        Me.cmbadd.FormattingEnabled = True
        Me.cmbadd.Location = New System.Drawing.Point(180, 38)
        Me.cmbadd.Name = "cmbadd"
        Me.cmbadd.Size = New System.Drawing.Size(160, 21)
        Me.cmbadd.TabIndex = 7
        '
        'cmbcity
        '
        Me.cmbcity.FormattingEnabled = True
        Me.cmbcity.Location = New System.Drawing.Point(350, 38)
        Me.cmbcity.Name = "cmbcity"
        Me.cmbcity.Size = New System.Drawing.Size(160, 21)
        Me.cmbcity.TabIndex = 8
        '
        'cmbstate
        '
        Me.cmbstate.FormattingEnabled = True
        Me.cmbstate.Location = New System.Drawing.Point(520, 38)
        Me.cmbstate.Name = "cmbstate"
        Me.cmbstate.Size = New System.Drawing.Size(160, 21)
        Me.cmbstate.TabIndex = 9
        '
        'cmbmob1
        '
        Me.cmbmob1.FormattingEnabled = True
        Me.cmbmob1.Location = New System.Drawing.Point(690, 38)
        Me.cmbmob1.Name = "cmbmob1"
        Me.cmbmob1.Size = New System.Drawing.Size(160, 21)
        Me.cmbmob1.TabIndex = 10
        '
        'cmbmob2
        '
        Me.cmbmob2.FormattingEnabled = True
        Me.cmbmob2.Location = New System.Drawing.Point(860, 38)
        Me.cmbmob2.Name = "cmbmob2"
        Me.cmbmob2.Size = New System.Drawing.Size(160, 21)
        Me.cmbmob2.TabIndex = 11
        '
        'cmboccupation
        '
        Me.cmboccupation.FormattingEnabled = True
        Me.cmboccupation.Location = New System.Drawing.Point(10, 68)
        Me.cmboccupation.Name = "cmboccupation"
        Me.cmboccupation.Size = New System.Drawing.Size(160, 21)
        Me.cmboccupation.TabIndex = 12
        '
        'cmbdateofbirth
        '
        Me.cmbdateofbirth.FormattingEnabled = True
        Me.cmbdateofbirth.Location = New System.Drawing.Point(180, 68)
        Me.cmbdateofbirth.Name = "cmbdateofbirth"
        Me.cmbdateofbirth.Size = New System.Drawing.Size(160, 21)
        Me.cmbdateofbirth.TabIndex = 13
        '
        'cmbgender
        '
        Me.cmbgender.FormattingEnabled = True
        Me.cmbgender.Location = New System.Drawing.Point(350, 68)
        Me.cmbgender.Name = "cmbgender"
        Me.cmbgender.Size = New System.Drawing.Size(160, 21)
        Me.cmbgender.TabIndex = 14
        '
        'cmbheig
        '
        Me.cmbheig.FormattingEnabled = True
        Me.cmbheig.Location = New System.Drawing.Point(520, 68)
        Me.cmbheig.Name = "cmbheig"
        Me.cmbheig.Size = New System.Drawing.Size(160, 21)
        Me.cmbheig.TabIndex = 15
        '
        'cmbweight
        '
        Me.cmbweight.FormattingEnabled = True
        Me.cmbweight.Location = New System.Drawing.Point(690, 68)
        Me.cmbweight.Name = "cmbweight"
        Me.cmbweight.Size = New System.Drawing.Size(160, 21)
        Me.cmbweight.TabIndex = 16
        '
        'cmbviewfee
        '
        Me.cmbviewfee.FormattingEnabled = True
        Me.cmbviewfee.Location = New System.Drawing.Point(860, 68)
        Me.cmbviewfee.Name = "cmbviewfee"
        Me.cmbviewfee.Size = New System.Drawing.Size(160, 21)
        Me.cmbviewfee.TabIndex = 17
        '
        'cmbselectdia
        '
        Me.cmbselectdia.FormattingEnabled = True
        Me.cmbselectdia.Location = New System.Drawing.Point(10, 98)
        Me.cmbselectdia.Name = "cmbselectdia"
        Me.cmbselectdia.Size = New System.Drawing.Size(160, 21)
        Me.cmbselectdia.TabIndex = 18
        '
        'cmbpateinttype
        '
        Me.cmbpateinttype.FormattingEnabled = True
        Me.cmbpateinttype.Location = New System.Drawing.Point(180, 98)
        Me.cmbpateinttype.Name = "cmbpateinttype"
        Me.cmbpateinttype.Size = New System.Drawing.Size(160, 21)
        Me.cmbpateinttype.TabIndex = 19
        '
        'cmbremarks
        '
        Me.cmbremarks.FormattingEnabled = True
        Me.cmbremarks.Location = New System.Drawing.Point(350, 98)
        Me.cmbremarks.Name = "cmbremarks"
        Me.cmbremarks.Size = New System.Drawing.Size(160, 21)
        Me.cmbremarks.TabIndex = 20
        '
        'cmbbarcode
        '
        Me.cmbbarcode.FormattingEnabled = True
        Me.cmbbarcode.Location = New System.Drawing.Point(520, 98)
        Me.cmbbarcode.Name = "cmbbarcode"
        Me.cmbbarcode.Size = New System.Drawing.Size(160, 21)
        Me.cmbbarcode.TabIndex = 21
        '
        'cmbconsltat
        '
        Me.cmbconsltat.FormattingEnabled = True
        Me.cmbconsltat.Location = New System.Drawing.Point(690, 98)
        Me.cmbconsltat.Name = "cmbconsltat"
        Me.cmbconsltat.Size = New System.Drawing.Size(160, 21)
        Me.cmbconsltat.TabIndex = 22
        '
        'cmbadd2
        '
        Me.cmbadd2.FormattingEnabled = True
        Me.cmbadd2.Location = New System.Drawing.Point(860, 98)
        Me.cmbadd2.Name = "cmbadd2"
        Me.cmbadd2.Size = New System.Drawing.Size(160, 21)
        Me.cmbadd2.TabIndex = 23
        '
        'cmbage
        '
        Me.cmbage.FormattingEnabled = True
        Me.cmbage.Location = New System.Drawing.Point(10, 128)
        Me.cmbage.Name = "cmbage"
        Me.cmbage.Size = New System.Drawing.Size(160, 21)
        Me.cmbage.TabIndex = 24
        '
        'cmbdefultsavebtn
        '
        Me.cmbdefultsavebtn.FormattingEnabled = True
        Me.cmbdefultsavebtn.Location = New System.Drawing.Point(180, 128)
        Me.cmbdefultsavebtn.Name = "cmbdefultsavebtn"
        Me.cmbdefultsavebtn.Size = New System.Drawing.Size(160, 21)
        Me.cmbdefultsavebtn.TabIndex = 25
        '
        'cmbmanualregno
        '
        Me.cmbmanualregno.FormattingEnabled = True
        Me.cmbmanualregno.Location = New System.Drawing.Point(350, 128)
        Me.cmbmanualregno.Name = "cmbmanualregno"
        Me.cmbmanualregno.Size = New System.Drawing.Size(160, 21)
        Me.cmbmanualregno.TabIndex = 26
        '
        'cmbprintopd
        '
        Me.cmbprintopd.FormattingEnabled = True
        Me.cmbprintopd.Location = New System.Drawing.Point(520, 128)
        Me.cmbprintopd.Name = "cmbprintopd"
        Me.cmbprintopd.Size = New System.Drawing.Size(160, 21)
        Me.cmbprintopd.TabIndex = 27
        '
        'cmbmaritalstatus
        '
        Me.cmbmaritalstatus.FormattingEnabled = True
        Me.cmbmaritalstatus.Location = New System.Drawing.Point(690, 128)
        Me.cmbmaritalstatus.Name = "cmbmaritalstatus"
        Me.cmbmaritalstatus.Size = New System.Drawing.Size(160, 21)
        Me.cmbmaritalstatus.TabIndex = 28
        '
        'cmbcountryname
        '
        Me.cmbcountryname.FormattingEnabled = True
        Me.cmbcountryname.Location = New System.Drawing.Point(860, 128)
        Me.cmbcountryname.Name = "cmbcountryname"
        Me.cmbcountryname.Size = New System.Drawing.Size(160, 21)
        Me.cmbcountryname.TabIndex = 29
        '
        'cmbspo2andprbpm
        '
        Me.cmbspo2andprbpm.FormattingEnabled = True
        Me.cmbspo2andprbpm.Location = New System.Drawing.Point(10, 158)
        Me.cmbspo2andprbpm.Name = "cmbspo2andprbpm"
        Me.cmbspo2andprbpm.Size = New System.Drawing.Size(160, 21)
        Me.cmbspo2andprbpm.TabIndex = 30
        '
        'cmbautoregno
        '
        Me.cmbautoregno.FormattingEnabled = True
        Me.cmbautoregno.Location = New System.Drawing.Point(180, 158)
        Me.cmbautoregno.Name = "cmbautoregno"
        Me.cmbautoregno.Size = New System.Drawing.Size(160, 21)
        Me.cmbautoregno.TabIndex = 31
        '
        'txtspo2
        '
        Me.txtspo2.Location = New System.Drawing.Point(350, 158)
        Me.txtspo2.Name = "txtspo2"
        Me.txtspo2.Size = New System.Drawing.Size(160, 20)
        Me.txtspo2.TabIndex = 32
        '
        'txtprbpm
        '
        Me.txtprbpm.Location = New System.Drawing.Point(520, 158)
        Me.txtprbpm.Name = "txtprbpm"
        Me.txtprbpm.Size = New System.Drawing.Size(160, 20)
        Me.txtprbpm.TabIndex = 33
        '
        'txtmaxregno
        '
        Me.txtmaxregno.Location = New System.Drawing.Point(690, 158)
        Me.txtmaxregno.Name = "txtmaxregno"
        Me.txtmaxregno.Size = New System.Drawing.Size(160, 20)
        Me.txtmaxregno.TabIndex = 34
        '
        'lblmaxregno
        '
        Me.lblmaxregno.Location = New System.Drawing.Point(860, 158)
        Me.lblmaxregno.Name = "lblmaxregno"
        Me.lblmaxregno.Size = New System.Drawing.Size(160, 20)
        Me.lblmaxregno.TabIndex = 35
        Me.lblmaxregno.Text = "Maxregno"
        '
        'cmbpatientno
        '
        Me.cmbpatientno.FormattingEnabled = True
        Me.cmbpatientno.Location = New System.Drawing.Point(10, 188)
        Me.cmbpatientno.Name = "cmbpatientno"
        Me.cmbpatientno.Size = New System.Drawing.Size(160, 21)
        Me.cmbpatientno.TabIndex = 36
        '
        'cmbautopatientnooff
        '
        Me.cmbautopatientnooff.FormattingEnabled = True
        Me.cmbautopatientnooff.Location = New System.Drawing.Point(180, 188)
        Me.cmbautopatientnooff.Name = "cmbautopatientnooff"
        Me.cmbautopatientnooff.Size = New System.Drawing.Size(160, 21)
        Me.cmbautopatientnooff.TabIndex = 37
        '
        'cmbdefulttile
        '
        Me.cmbdefulttile.FormattingEnabled = True
        Me.cmbdefulttile.Location = New System.Drawing.Point(350, 188)
        Me.cmbdefulttile.Name = "cmbdefulttile"
        Me.cmbdefulttile.Size = New System.Drawing.Size(160, 21)
        Me.cmbdefulttile.TabIndex = 38
        '
        'txtle
        '
        Me.txtle.Location = New System.Drawing.Point(520, 188)
        Me.txtle.Name = "txtle"
        Me.txtle.Size = New System.Drawing.Size(160, 20)
        Me.txtle.TabIndex = 39
        '
        'txtre
        '
        Me.txtre.Location = New System.Drawing.Point(690, 188)
        Me.txtre.Name = "txtre"
        Me.txtre.Size = New System.Drawing.Size(160, 20)
        Me.txtre.TabIndex = 40
        '
        'cmbpreviesyearregno
        '
        Me.cmbpreviesyearregno.FormattingEnabled = True
        Me.cmbpreviesyearregno.Location = New System.Drawing.Point(860, 188)
        Me.cmbpreviesyearregno.Name = "cmbpreviesyearregno"
        Me.cmbpreviesyearregno.Size = New System.Drawing.Size(160, 21)
        Me.cmbpreviesyearregno.TabIndex = 41
        '
        'cmbregfeereplacedr
        '
        Me.cmbregfeereplacedr.FormattingEnabled = True
        Me.cmbregfeereplacedr.Location = New System.Drawing.Point(10, 218)
        Me.cmbregfeereplacedr.Name = "cmbregfeereplacedr"
        Me.cmbregfeereplacedr.Size = New System.Drawing.Size(160, 21)
        Me.cmbregfeereplacedr.TabIndex = 42
        '
        'cmbcitynameautolist
        '
        Me.cmbcitynameautolist.FormattingEnabled = True
        Me.cmbcitynameautolist.Location = New System.Drawing.Point(180, 218)
        Me.cmbcitynameautolist.Name = "cmbcitynameautolist"
        Me.cmbcitynameautolist.Size = New System.Drawing.Size(160, 21)
        Me.cmbcitynameautolist.TabIndex = 43
        '
        'cmbstatenameatolist
        '
        Me.cmbstatenameatolist.FormattingEnabled = True
        Me.cmbstatenameatolist.Location = New System.Drawing.Point(350, 218)
        Me.cmbstatenameatolist.Name = "cmbstatenameatolist"
        Me.cmbstatenameatolist.Size = New System.Drawing.Size(160, 21)
        Me.cmbstatenameatolist.TabIndex = 44
        '
        'cmbregistraionform
        '
        Me.cmbregistraionform.FormattingEnabled = True
        Me.cmbregistraionform.Location = New System.Drawing.Point(520, 218)
        Me.cmbregistraionform.Name = "cmbregistraionform"
        Me.cmbregistraionform.Size = New System.Drawing.Size(160, 21)
        Me.cmbregistraionform.TabIndex = 45
        '
        'ComboBox15
        '
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Location = New System.Drawing.Point(690, 218)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox15.TabIndex = 46
        '
        'ComboBox16
        '
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Location = New System.Drawing.Point(860, 218)
        Me.ComboBox16.Name = "ComboBox16"
        Me.ComboBox16.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox16.TabIndex = 47
        '
        'ComboBox17
        '
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Location = New System.Drawing.Point(10, 248)
        Me.ComboBox17.Name = "ComboBox17"
        Me.ComboBox17.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox17.TabIndex = 48
        '
        'ComboBox18
        '
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Location = New System.Drawing.Point(180, 248)
        Me.ComboBox18.Name = "ComboBox18"
        Me.ComboBox18.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox18.TabIndex = 49
        '
        'ComboBox19
        '
        Me.ComboBox19.FormattingEnabled = True
        Me.ComboBox19.Location = New System.Drawing.Point(350, 248)
        Me.ComboBox19.Name = "ComboBox19"
        Me.ComboBox19.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox19.TabIndex = 50
        '
        'Cmbbgroup
        '
        Me.Cmbbgroup.FormattingEnabled = True
        Me.Cmbbgroup.Location = New System.Drawing.Point(520, 248)
        Me.Cmbbgroup.Name = "Cmbbgroup"
        Me.Cmbbgroup.Size = New System.Drawing.Size(160, 21)
        Me.Cmbbgroup.TabIndex = 51
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(690, 248)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox1.TabIndex = 52
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(860, 248)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox2.TabIndex = 53
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(10, 278)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox3.TabIndex = 54
        '
        'ComboBox4
        '
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(180, 278)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox4.TabIndex = 55
        '
        'ComboBox5
        '
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Location = New System.Drawing.Point(350, 278)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox5.TabIndex = 56
        '
        'ComboBox6
        '
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Location = New System.Drawing.Point(520, 278)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox6.TabIndex = 57
        '
        'ComboBox7
        '
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Location = New System.Drawing.Point(690, 278)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox7.TabIndex = 58
        '
        'ComboBox8
        '
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Location = New System.Drawing.Point(860, 278)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox8.TabIndex = 59
        '
        'ComboBox9
        '
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Location = New System.Drawing.Point(10, 308)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox9.TabIndex = 60
        '
        'ComboBox10
        '
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Location = New System.Drawing.Point(180, 308)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox10.TabIndex = 61
        '
        'ComboBox11
        '
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Location = New System.Drawing.Point(350, 308)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox11.TabIndex = 62
        '
        'ComboBox12
        '
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Location = New System.Drawing.Point(520, 308)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox12.TabIndex = 63
        '
        'ComboBox13
        '
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Location = New System.Drawing.Point(690, 308)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox13.TabIndex = 64
        '
        'ComboBox14
        '
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Location = New System.Drawing.Point(860, 308)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox14.TabIndex = 65
        '
        'registrationsetup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1040, 358)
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
        Me.Controls.Add(Me.ComboBox19)
        Me.Controls.Add(Me.ComboBox18)
        Me.Controls.Add(Me.ComboBox17)
        Me.Controls.Add(Me.ComboBox16)
        Me.Controls.Add(Me.ComboBox15)
        Me.Controls.Add(Me.cmbregistraionform)
        Me.Controls.Add(Me.cmbstatenameatolist)
        Me.Controls.Add(Me.cmbcitynameautolist)
        Me.Controls.Add(Me.cmbregfeereplacedr)
        Me.Controls.Add(Me.cmbpreviesyearregno)
        Me.Controls.Add(Me.txtre)
        Me.Controls.Add(Me.txtle)
        Me.Controls.Add(Me.cmbdefulttile)
        Me.Controls.Add(Me.cmbautopatientnooff)
        Me.Controls.Add(Me.cmbpatientno)
        Me.Controls.Add(Me.lblmaxregno)
        Me.Controls.Add(Me.txtmaxregno)
        Me.Controls.Add(Me.txtprbpm)
        Me.Controls.Add(Me.txtspo2)
        Me.Controls.Add(Me.cmbautoregno)
        Me.Controls.Add(Me.cmbspo2andprbpm)
        Me.Controls.Add(Me.cmbcountryname)
        Me.Controls.Add(Me.cmbmaritalstatus)
        Me.Controls.Add(Me.cmbprintopd)
        Me.Controls.Add(Me.cmbmanualregno)
        Me.Controls.Add(Me.cmbdefultsavebtn)
        Me.Controls.Add(Me.cmbage)
        Me.Controls.Add(Me.cmbadd2)
        Me.Controls.Add(Me.cmbconsltat)
        Me.Controls.Add(Me.cmbbarcode)
        Me.Controls.Add(Me.cmbremarks)
        Me.Controls.Add(Me.cmbpateinttype)
        Me.Controls.Add(Me.cmbselectdia)
        Me.Controls.Add(Me.cmbviewfee)
        Me.Controls.Add(Me.cmbweight)
        Me.Controls.Add(Me.cmbheig)
        Me.Controls.Add(Me.cmbgender)
        Me.Controls.Add(Me.cmbdateofbirth)
        Me.Controls.Add(Me.cmboccupation)
        Me.Controls.Add(Me.cmbmob2)
        Me.Controls.Add(Me.cmbmob1)
        Me.Controls.Add(Me.cmbstate)
        Me.Controls.Add(Me.cmbcity)
        Me.Controls.Add(Me.cmbadd)
        Me.Controls.Add(Me.cmbnameofrel)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.cmbselectrel)
        Me.Controls.Add(Me.cmbtypeoppatient)
        Me.Controls.Add(Me.cmbrefroom)
        Me.Controls.Add(Me.cmbrecfee)
        Me.Name = "registrationsetup"
        Me.Text = "registrationsetup"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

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
