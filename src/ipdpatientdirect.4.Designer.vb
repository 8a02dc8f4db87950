Partial Class ipdpatientdirect
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.cmbcatogryofpatient = New System.Windows.Forms.ComboBox()
        Me.cmbrefby = New System.Windows.Forms.ComboBox()
        Me.txtregno = New System.Windows.Forms.TextBox()
        Me.cmbnewoldgroup = New System.Windows.Forms.ComboBox()
        Me.txtstate = New System.Windows.Forms.ComboBox()
        Me.txtcity = New System.Windows.Forms.ComboBox()
        Me.txtmob1 = New System.Windows.Forms.TextBox()
        Me.txtaddress1 = New System.Windows.Forms.TextBox()
        Me.txtnameofrelation = New System.Windows.Forms.TextBox()
        Me.cmbselectrelation = New System.Windows.Forms.ComboBox()
        Me.cmbdiagnosis = New System.Windows.Forms.ComboBox()
        Me.txtviewfee = New System.Windows.Forms.TextBox()
        Me.txtdays = New System.Windows.Forms.TextBox()
        Me.txtmonth = New System.Windows.Forms.TextBox()
        Me.txtpaidfee = New System.Windows.Forms.TextBox()
        Me.txtprbpm = New System.Windows.Forms.TextBox()
        Me.txtspo2 = New System.Windows.Forms.TextBox()
        Me.txtyear = New System.Windows.Forms.TextBox()
        Me.cmbconsltantby = New System.Windows.Forms.ComboBox()
        Me.cmbpatienttype = New System.Windows.Forms.ComboBox()
        Me.cmbgender = New System.Windows.Forms.ComboBox()
        Me.txtweight = New System.Windows.Forms.TextBox()
        Me.txtheight = New System.Windows.Forms.TextBox()
        Me.lblregtime = New System.Windows.Forms.DateTimePicker()
        Me.txtdisper = New System.Windows.Forms.TextBox()
        Me.txtchddno = New System.Windows.Forms.TextBox()
        Me.cmbbank = New System.Windows.Forms.ComboBox()
        Me.txtdiscountamt = New System.Windows.Forms.TextBox()
        Me.txtotherpay = New System.Windows.Forms.TextBox()
        Me.txtcashpay = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.txtroomcharge = New System.Windows.Forms.TextBox()
        Me.Cmbroomname = New System.Windows.Forms.ComboBox()
        Me.cmbroomtype = New System.Windows.Forms.ComboBox()
        Me.txtno = New System.Windows.Forms.TextBox()
        Me.txtmob2 = New System.Windows.Forms.ComboBox()
        Me.cmbcountryname = New System.Windows.Forms.ComboBox()
        Me.cmbipdentrynumber = New System.Windows.Forms.Label()
        Me.lblregnonew = New System.Windows.Forms.Label()
        Me.lblageyear = New System.Windows.Forms.Label()
        Me.lblregno = New System.Windows.Forms.Label()
        Me.txtrebbillno = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.cmbtitle = New System.Windows.Forms.ComboBox()
        Me.txtbillno = New System.Windows.Forms.TextBox()
        Me.txtmanualregno = New System.Windows.Forms.TextBox()
        Me.DATETIMEPIKERreg = New System.Windows.Forms.DateTimePicker()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.Column29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(10, 8)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(160, 20)
        Me.txtname.TabIndex = 0
        '
        'cmbcatogryofpatient
        '
        Me.cmbcatogryofpatient.FormattingEnabled = True
        Me.cmbcatogryofpatient.Location = New System.Drawing.Point(180, 8)
        Me.cmbcatogryofpatient.Name = "cmbcatogryofpatient"
        Me.cmbcatogryofpatient.Size = New System.Drawing.Size(160, 21)
        Me.cmbcatogryofpatient.TabIndex = 1
        '
        'cmbrefby
        '
        Me.cmbrefby.FormattingEnabled = True
        Me.cmbrefby.Location = New System.Drawing.Point(350, 8)
        Me.cmbrefby.Name = "cmbrefby"
        Me.cmbrefby.Size = New System.Drawing.Size(160, 21)
        Me.cmbrefby.TabIndex = 2
        '
        'txtregno
        '
        Me.txtregno.Location = New System.Drawing.Point(520, 8)
        Me.txtregno.Name = "txtregno"
        Me.txtregno.Size = New System.Drawing.Size(160, 20)
        Me.txtregno.TabIndex = 3
        '
        'cmbnewoldgroup
        '
        Me.cmbnewoldgroup.FormattingEnabled = True
        Me.cmbnewoldgroup.Location = New System.Drawing.Point(690, 8)
        Me.cmbnewoldgroup.Name = "cmbnewoldgroup"
        Me.cmbnewoldgroup.Size = New System.Drawing.Size(160, 21)
        Me.cmbnewoldgroup.TabIndex = 4
        '
        'txtstate
        '
        Me.txtstate.FormattingEnabled = True
        Me.txtstate.Location = New System.Drawing.Point(860, 8)
        Me.txtstate.Name = "txtstate"
        Me.txtstate.Size = New System.Drawing.Size(160, 21)
        Me.txtstate.TabIndex = 5
        '
        'txtcity
        '
        Me.txtcity.FormattingEnabled = True
        Me.txtcity.Location = New System.Drawing.Point(10, 38)
        Me.txtcity.Name = "txtcity"
        Me.txtcity.Size = New System.Drawing.Size(160, 21)
        Me.txtcity.TabIndex = 6
        '
        'txtmob1
        '
        Me.txtmob1.Location = New System.Drawing.Point(180, 38)
        Me.txtmob1.Name = "txtmob1"
        Me.txtmob1.Size = New System.Drawing.Size(160, 20)
        Me.txtmob1.TabIndex = 7
        '
        'txtaddress1
        '
        Me.txtaddress1.Location = New System.Drawing.Point(350, 38)
        Me.txtaddress1.Name = "txtaddress1"
        Me.txtaddress1.Size = New System.Drawing.Size(160, 20)
        Me.txtaddress1.TabIndex = 8
        '
        'txtnameofrelation
        '
        Me.txtnameofrelation.Location = New System.Drawing.Point(520, 38)
        Me.txtnameofrelation.Name = "txtnameofrelation"
        Me.txtnameofrelation.Size = New System.Drawing.Size(160, 20)
        Me.txtnameofrelation.TabIndex = 9
        '
        'cmbselectrelation
        '
        Me.cmbselectrelation.FormattingEnabled = True
        Me.cmbselectrelation.Location = New System.Drawing.Point(690, 38)
        Me.cmbselectrelation.Name = "cmbselectrelation"
        Me.cmbselectrelation.Size = New System.Drawing.Size(160, 21)
        Me.cmbselectrelation.TabIndex = 10
        '
        'cmbdiagnosis
        '
        Me.cmbdiagnosis.FormattingEnabled = True
        Me.cmbdiagnosis.Location = New System.Drawing.Point(860, 38)
        Me.cmbdiagnosis.Name = "cmbdiagnosis"
        Me.cmbdiagnosis.Size = New System.Drawing.Size(160, 21)
        Me.cmbdiagnosis.TabIndex = 11
        '
        'txtviewfee
        '
        Me.txtviewfee.Location = New System.Drawing.Point(10, 68)
        Me.txtviewfee.Name = "txtviewfee"
        Me.txtviewfee.Size = New System.Drawing.Size(160, 20)
        Me.txtviewfee.TabIndex = 12
        '
        'txtdays
        '
        Me.txtdays.Location = New System.Drawing.Point(180, 68)
        Me.txtdays.Name = "txtdays"
        Me.txtdays.Size = New System.Drawing.Size(160, 20)
        Me.txtdays.TabIndex = 13
        '
        'txtmonth
        '
        Me.txtmonth.Location = New System.Drawing.Point(350, 68)
        Me.txtmonth.Name = "txtmonth"
        Me.txtmonth.Size = New System.Drawing.Size(160, 20)
        Me.txtmonth.TabIndex = 14
        '
        'txtpaidfee
        '
        Me.txtpaidfee.Location = New System.Drawing.Point(520, 68)
        Me.txtpaidfee.Name = "txtpaidfee"
        Me.txtpaidfee.Size = New System.Drawing.Size(160, 20)
        Me.txtpaidfee.TabIndex = 15
        '
        'txtprbpm
        '
        Me.txtprbpm.Location = New System.Drawing.Point(690, 68)
        Me.txtprbpm.Name = "txtprbpm"
        Me.txtprbpm.Size = New System.Drawing.Size(160, 20)
        Me.txtprbpm.TabIndex = 16
        '
        'txtspo2
        '
        Me.txtspo2.Location = New System.Drawing.Point(860, 68)
        Me.txtspo2.Name = "txtspo2"
        Me.txtspo2.Size = New System.Drawing.Size(160, 20)
        Me.txtspo2.TabIndex = 17
        '
        'txtyear
        '
        Me.txtyear.Location = New System.Drawing.Point(10, 98)
        Me.txtyear.Name = "txtyear"
        Me.txtyear.Size = New System.Drawing.Size(160, 20)
        Me.txtyear.TabIndex = 18
        '
        'cmbconsltantby
        '
        Me.cmbconsltantby.FormattingEnabled = True
        Me.cmbconsltantby.Location = New System.Drawing.Point(180, 98)
        Me.cmbconsltantby.Name = "cmbconsltantby"
        Me.cmbconsltantby.Size = New System.Drawing.Size(160, 21)
        Me.cmbconsltantby.TabIndex = 19
        '
        'cmbpatienttype
        '
        Me.cmbpatienttype.FormattingEnabled = True
        Me.cmbpatienttype.Location = New System.Drawing.Point(350, 98)
        Me.cmbpatienttype.Name = "cmbpatienttype"
        Me.cmbpatienttype.Size = New System.Drawing.Size(160, 21)
        Me.cmbpatienttype.TabIndex = 20
        '
        'cmbgender
        '
        Me.cmbgender.FormattingEnabled = True
        Me.cmbgender.Location = New System.Drawing.Point(520, 98)
        Me.cmbgender.Name = "cmbgender"
        Me.cmbgender.Size = New System.Drawing.Size(160, 21)
        Me.cmbgender.TabIndex = 21
        '
        'txtweight
        '
        Me.txtweight.Location = New System.Drawing.Point(690, 98)
        Me.txtweight.Name = "txtweight"
        Me.txtweight.Size = New System.Drawing.Size(160, 20)
        Me.txtweight.TabIndex = 22
        '
        'txtheight
        '
        Me.txtheight.Location = New System.Drawing.Point(860, 98)
        Me.txtheight.Name = "txtheight"
        Me.txtheight.Size = New System.Drawing.Size(160, 20)
        Me.txtheight.TabIndex = 23
        '
        'lblregtime
        '
        Me.lblregtime.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.lblregtime.Location = New System.Drawing.Point(10, 128)
        Me.lblregtime.Name = "lblregtime"
        Me.lblregtime.Size = New System.Drawing.Size(160, 20)
        Me.lblregtime.TabIndex = 24
        '
        'txtdisper
        '
        Me.txtdisper.Location = New System.Drawing.Point(180, 128)
        Me.txtdisper.Name = "txtdisper"
        Me.txtdisper.Size = New System.Drawing.Size(160, 20)
        Me.txtdisper.TabIndex = 25
        '
        'txtchddno
        '
        Me.txtchddno.Location = New System.Drawing.Point(350, 128)
        Me.txtchddno.Name = "txtchddno"
        Me.txtchddno.Size = New System.Drawing.Size(160, 20)
        Me.txtchddno.TabIndex = 26
        '
        'cmbbank
        '
        Me.cmbbank.FormattingEnabled = True
        Me.cmbbank.Location = New System.Drawing.Point(520, 128)
        Me.cmbbank.Name = "cmbbank"
        Me.cmbbank.Size = New System.Drawing.Size(160, 21)
        Me.cmbbank.TabIndex = 27
        '
        'txtdiscountamt
        '
        Me.txtdiscountamt.Location = New System.Drawing.Point(690, 128)
        Me.txtdiscountamt.Name = "txtdiscountamt"
        Me.txtdiscountamt.Size = New System.Drawing.Size(160, 20)
        Me.txtdiscountamt.TabIndex = 28
        '
        'txtotherpay
        '
        Me.txtotherpay.Location = New System.Drawing.Point(860, 128)
        Me.txtotherpay.Name = "txtotherpay"
        Me.txtotherpay.Size = New System.Drawing.Size(160, 20)
        Me.txtotherpay.TabIndex = 29
        '
        'txtcashpay
        '
        Me.txtcashpay.Location = New System.Drawing.Point(10, 158)
        Me.txtcashpay.Name = "txtcashpay"
        Me.txtcashpay.Size = New System.Drawing.Size(160, 20)
        Me.txtcashpay.TabIndex = 30
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(180, 158)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(160, 25)
        Me.Button3.TabIndex = 31
        Me.Button3.Text = "Close"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'txtroomcharge
        '
        Me.txtroomcharge.Location = New System.Drawing.Point(350, 158)
        Me.txtroomcharge.Name = "txtroomcharge"
        Me.txtroomcharge.Size = New System.Drawing.Size(160, 20)
        Me.txtroomcharge.TabIndex = 32
        '
        'Cmbroomname
        '
        Me.Cmbroomname.FormattingEnabled = True
        Me.Cmbroomname.Location = New System.Drawing.Point(520, 158)
        Me.Cmbroomname.Name = "Cmbroomname"
        Me.Cmbroomname.Size = New System.Drawing.Size(160, 21)
        Me.Cmbroomname.TabIndex = 33
        '
        'cmbroomtype
        '
        Me.cmbroomtype.FormattingEnabled = True
        Me.cmbroomtype.Location = New System.Drawing.Point(690, 158)
        Me.cmbroomtype.Name = "cmbroomtype"
        Me.cmbroomtype.Size = New System.Drawing.Size(160, 21)
        Me.cmbroomtype.TabIndex = 34
        '
        'txtno
        '
        Me.txtno.Location = New System.Drawing.Point(860, 158)
        Me.txtno.Name = "txtno"
        Me.txtno.Size = New System.Drawing.Size(160, 20)
        Me.txtno.TabIndex = 35
        '
        'txtmob2
        '
        Me.txtmob2.FormattingEnabled = True
        Me.txtmob2.Location = New System.Drawing.Point(10, 188)
        Me.txtmob2.Name = "txtmob2"
        Me.txtmob2.Size = New System.Drawing.Size(160, 21)
        Me.txtmob2.TabIndex = 36
        '
        'cmbcountryname
        '
        Me.cmbcountryname.FormattingEnabled = True
        Me.cmbcountryname.Location = New System.Drawing.Point(180, 188)
        Me.cmbcountryname.Name = "cmbcountryname"
        Me.cmbcountryname.Size = New System.Drawing.Size(160, 21)
        Me.cmbcountryname.TabIndex = 37
        '
        'cmbipdentrynumber
        '
        Me.cmbipdentrynumber.Location = New System.Drawing.Point(350, 188)
        Me.cmbipdentrynumber.Name = "cmbipdentrynumber"
        Me.cmbipdentrynumber.Size = New System.Drawing.Size(160, 20)
        Me.cmbipdentrynumber.TabIndex = 38
        Me.cmbipdentrynumber.Text = "cmbipdentrynumber"
        '
        'lblregnonew
        '
        Me.lblregnonew.Location = New System.Drawing.Point(520, 188)
        Me.lblregnonew.Name = "lblregnonew"
        Me.lblregnonew.Size = New System.Drawing.Size(160, 20)
        Me.lblregnonew.TabIndex = 39
        Me.lblregnonew.Text = "Regnonew"
        '
        'lblageyear
        '
        Me.lblageyear.Location = New System.Drawing.Point(690, 188)
        Me.lblageyear.Name = "lblageyear"
        Me.lblageyear.Size = New System.Drawing.Size(160, 20)
        Me.lblageyear.TabIndex = 40
        Me.lblageyear.Text = "Ageyear"
        '
        'lblregno
        '
        Me.lblregno.Location = New System.Drawing.Point(860, 188)
        Me.lblregno.Name = "lblregno"
        Me.lblregno.Size = New System.Drawing.Size(160, 20)
        Me.lblregno.TabIndex = 41
        Me.lblregno.Text = "Regno"
        '
        'txtrebbillno
        '
        Me.txtrebbillno.Location = New System.Drawing.Point(10, 218)
        Me.txtrebbillno.Name = "txtrebbillno"
        Me.txtrebbillno.Size = New System.Drawing.Size(160, 20)
        Me.txtrebbillno.TabIndex = 42
        Me.txtrebbillno.Text = "txtrebbillno"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(180, 218)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(160, 25)
        Me.Button1.TabIndex = 43
        Me.Button1.Text = "IPD Service Bill"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'cmbtitle
        '
        Me.cmbtitle.FormattingEnabled = True
        Me.cmbtitle.Location = New System.Drawing.Point(350, 218)
        Me.cmbtitle.Name = "cmbtitle"
        Me.cmbtitle.Size = New System.Drawing.Size(160, 21)
        Me.cmbtitle.TabIndex = 44
        '
        'txtbillno
        '
        Me.txtbillno.Location = New System.Drawing.Point(520, 218)
        Me.txtbillno.Name = "txtbillno"
        Me.txtbillno.Size = New System.Drawing.Size(160, 20)
        Me.txtbillno.TabIndex = 45
        '
        'txtmanualregno
        '
        Me.txtmanualregno.Location = New System.Drawing.Point(690, 218)
        Me.txtmanualregno.Name = "txtmanualregno"
        Me.txtmanualregno.Size = New System.Drawing.Size(160, 20)
        Me.txtmanualregno.TabIndex = 46
        '
        'DATETIMEPIKERreg
        '
        Me.DATETIMEPIKERreg.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DATETIMEPIKERreg.Location = New System.Drawing.Point(860, 218)
        Me.DATETIMEPIKERreg.Name = "DATETIMEPIKERreg"
        Me.DATETIMEPIKERreg.Size = New System.Drawing.Size(160, 20)
        Me.DATETIMEPIKERreg.TabIndex = 47
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(10, 248)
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
        Me.DataGridView3.Location = New System.Drawing.Point(10, 288)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView3.TabIndex = 49
        '
        'Column29
        '
        Me.Column29.HeaderText = "Column29"
        Me.Column29.Name = "Column29"
        '
        'Column31
        '
        Me.Column31.HeaderText = "Column31"
        Me.Column31.Name = "Column31"
        '
        'Column30
        '
        Me.Column30.HeaderText = "Column30"
        Me.Column30.Name = "Column30"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(180, 248)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(160, 25)
        Me.Button4.TabIndex = 50
        Me.Button4.Text = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(350, 248)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(160, 25)
        Me.Button5.TabIndex = 51
        Me.Button5.Text = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(520, 248)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(160, 20)
        Me.TextBox2.TabIndex = 52
        '
        'ipdpatientdirect
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1040, 478)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.DataGridView3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.DATETIMEPIKERreg)
        Me.Controls.Add(Me.txtmanualregno)
        Me.Controls.Add(Me.txtbillno)
        Me.Controls.Add(Me.cmbtitle)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.txtrebbillno)
        Me.Controls.Add(Me.lblregno)
        Me.Controls.Add(Me.lblageyear)
        Me.Controls.Add(Me.lblregnonew)
        Me.Controls.Add(Me.cmbipdentrynumber)
        Me.Controls.Add(Me.cmbcountryname)
        Me.Controls.Add(Me.txtmob2)
        Me.Controls.Add(Me.txtno)
        Me.Controls.Add(Me.cmbroomtype)
        Me.Controls.Add(Me.Cmbroomname)
        Me.Controls.Add(Me.txtroomcharge)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.txtcashpay)
        Me.Controls.Add(Me.txtotherpay)
        Me.Controls.Add(Me.txtdiscountamt)
        Me.Controls.Add(Me.cmbbank)
        Me.Controls.Add(Me.txtchddno)
        Me.Controls.Add(Me.txtdisper)
        Me.Controls.Add(Me.lblregtime)
        Me.Controls.Add(Me.txtheight)
        Me.Controls.Add(Me.txtweight)
        Me.Controls.Add(Me.cmbgender)
        Me.Controls.Add(Me.cmbpatienttype)
        Me.Controls.Add(Me.cmbconsltantby)
        Me.Controls.Add(Me.txtyear)
        Me.Controls.Add(Me.txtspo2)
        Me.Controls.Add(Me.txtprbpm)
        Me.Controls.Add(Me.txtpaidfee)
        Me.Controls.Add(Me.txtmonth)
        Me.Controls.Add(Me.txtdays)
        Me.Controls.Add(Me.txtviewfee)
        Me.Controls.Add(Me.cmbdiagnosis)
        Me.Controls.Add(Me.cmbselectrelation)
        Me.Controls.Add(Me.txtnameofrelation)
        Me.Controls.Add(Me.txtaddress1)
        Me.Controls.Add(Me.txtmob1)
        Me.Controls.Add(Me.txtcity)
        Me.Controls.Add(Me.txtstate)
        Me.Controls.Add(Me.cmbnewoldgroup)
        Me.Controls.Add(Me.txtregno)
        Me.Controls.Add(Me.cmbrefby)
        Me.Controls.Add(Me.cmbcatogryofpatient)
        Me.Controls.Add(Me.txtname)
        Me.Name = "ipdpatientdirect"
        Me.Text = "ipdpatientdirect"
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
