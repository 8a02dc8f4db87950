Partial Class registrationoldnouse
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.cmbdiagnosis = New System.Windows.Forms.ComboBox()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.txtregfee = New System.Windows.Forms.TextBox()
        Me.chkregfee = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.txtviewfee = New System.Windows.Forms.TextBox()
        Me.txtdrfee = New System.Windows.Forms.TextBox()
        Me.grouppatientprevies = New System.Windows.Forms.GroupBox()
        Me.txtpreviesyear = New System.Windows.Forms.TextBox()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.lblmaxregno = New System.Windows.Forms.Label()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.DateTimePicker2pre = New System.Windows.Forms.DateTimePicker()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.txttotaldays = New System.Windows.Forms.TextBox()
        Me.cmbregprevies = New System.Windows.Forms.ComboBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.cmbtitle = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txtlefteye = New System.Windows.Forms.TextBox()
        Me.Label141le = New System.Windows.Forms.Label()
        Me.txtrighteye = New System.Windows.Forms.TextBox()
        Me.Label140re = New System.Windows.Forms.Label()
        Me.lbldoctorwisepatientno = New System.Windows.Forms.Label()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.lblregtime = New System.Windows.Forms.DateTimePicker()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.txtdays = New System.Windows.Forms.TextBox()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.txtmonth = New System.Windows.Forms.TextBox()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.DateTimePicker1validupto = New System.Windows.Forms.DateTimePicker()
        Me.txtbillno = New System.Windows.Forms.TextBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.txtrefroomno = New System.Windows.Forms.TextBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.txtdisper = New System.Windows.Forms.TextBox()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.txtduesamt = New System.Windows.Forms.TextBox()
        Me.txtchddno = New System.Windows.Forms.TextBox()
        Me.cmbbank = New System.Windows.Forms.ComboBox()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.txtdiscountamt = New System.Windows.Forms.TextBox()
        Me.txtotherpay = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.txtcashpay = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.txtregnoextra = New System.Windows.Forms.TextBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtpaidfee = New System.Windows.Forms.TextBox()
        Me.datetimetxtdateofbirth = New System.Windows.Forms.DateTimePicker()
        Me.txtmanualregno = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtbarcode = New System.Windows.Forms.TextBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.cmbcountryname = New System.Windows.Forms.ComboBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtremarks = New System.Windows.Forms.RichTextBox()
        Me.txtprbpm = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.txtspo2 = New System.Windows.Forms.TextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.txtregnodublicate = New System.Windows.Forms.Label()
        Me.lblopdprint = New System.Windows.Forms.Label()
        Me.cmbmarotalstatus = New System.Windows.Forms.ComboBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.txtmob2 = New System.Windows.Forms.ComboBox()
        Me.txtyear = New System.Windows.Forms.TextBox()
        Me.txtstate = New System.Windows.Forms.ComboBox()
        Me.txtcity = New System.Windows.Forms.ComboBox()
        Me.cmbconsltantby = New System.Windows.Forms.ComboBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.txtno = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.lblsize = New System.Windows.Forms.Label()
        Me.lblmrp = New System.Windows.Forms.Label()
        Me.lblbcode = New System.Windows.Forms.Label()
        Me.txtrecno = New System.Windows.Forms.TextBox()
        Me.cmbpatienttype = New System.Windows.Forms.ComboBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.DATETIMEPIKERreg = New System.Windows.Forms.DateTimePicker()
        Me.cmbgender = New System.Windows.Forms.ComboBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txtweight = New System.Windows.Forms.TextBox()
        Me.cmboccupation = New System.Windows.Forms.ComboBox()
        Me.txtheight = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtmob1 = New System.Windows.Forms.TextBox()
        Me.txtaddress2 = New System.Windows.Forms.TextBox()
        Me.txtaddress1 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtnameofrelation = New System.Windows.Forms.TextBox()
        Me.cmbselectrelation = New System.Windows.Forms.ComboBox()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.cmbcatogryofpatient = New System.Windows.Forms.ComboBox()
        Me.cmbrefby = New System.Windows.Forms.ComboBox()
        Me.txtregno = New System.Windows.Forms.TextBox()
        Me.cmbnewoldgroup = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.regno = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.ComboBox18 = New System.Windows.Forms.ComboBox()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.ComboBox17 = New System.Windows.Forms.ComboBox()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.cmbdiagnosisedit = New System.Windows.Forms.ComboBox()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.txtregfeeedit = New System.Windows.Forms.TextBox()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.Column29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.chkregfeeedit = New System.Windows.Forms.CheckBox()
        Me.txtdrfeeedit = New System.Windows.Forms.TextBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.txtlefteyeedit = New System.Windows.Forms.TextBox()
        Me.Label143leedit = New System.Windows.Forms.Label()
        Me.txtrighteyeedit = New System.Windows.Forms.TextBox()
        Me.Label144reedit = New System.Windows.Forms.Label()
        Me.DateTimePicker4edittime = New System.Windows.Forms.DateTimePicker()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.txtdayedit = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtmonthedit = New System.Windows.Forms.TextBox()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.DateTimePicker1validuptoedit = New System.Windows.Forms.DateTimePicker()
        Me.txtbillnoedit = New System.Windows.Forms.TextBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.txtyearedit = New System.Windows.Forms.ComboBox()
        Me.cmbconsltantbyedit = New System.Windows.Forms.ComboBox()
        Me.txtrefroomnoedit = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtdisperedit = New System.Windows.Forms.TextBox()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.txtduesamtedit = New System.Windows.Forms.TextBox()
        Me.txtchddcardedit = New System.Windows.Forms.TextBox()
        Me.cmbotherreceiveedit = New System.Windows.Forms.ComboBox()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.txtdiscountamtedit = New System.Windows.Forms.TextBox()
        Me.txtotherreceiveedit = New System.Windows.Forms.TextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.txtcashpayedit = New System.Windows.Forms.TextBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtpaidfeeedit = New System.Windows.Forms.TextBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.txtmanualregedit = New System.Windows.Forms.TextBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.cmbcountrynameedit = New System.Windows.Forms.ComboBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txtbarcodeedit = New System.Windows.Forms.TextBox()
        Me.txtremarksedit = New System.Windows.Forms.RichTextBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.cmbtitleedit = New System.Windows.Forms.ComboBox()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.txtprbpmedit = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.txtspo2edit = New System.Windows.Forms.TextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.cmbmaritalstatusedit = New System.Windows.Forms.ComboBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtnameofrelationedit = New System.Windows.Forms.TextBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.txtnoed = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.txtviewedit = New System.Windows.Forms.TextBox()
        Me.cmbpatienttypeedit = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.datetimepikeredit = New System.Windows.Forms.DateTimePicker()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.cmbbarcodeserach = New System.Windows.Forms.ComboBox()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.cmbsearchregnoedit = New System.Windows.Forms.TextBox()
        Me.cmbpatientmobnoedit = New System.Windows.Forms.ComboBox()
        Me.dateofbirthedit = New System.Windows.Forms.DateTimePicker()
        Me.cmbsexedit = New System.Windows.Forms.ComboBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.txtageedit = New System.Windows.Forms.TextBox()
        Me.txtweightedit = New System.Windows.Forms.TextBox()
        Me.Cmboccupationedit = New System.Windows.Forms.ComboBox()
        Me.txtheightedit = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.txtmob1edit = New System.Windows.Forms.TextBox()
        Me.txtstateedit = New System.Windows.Forms.TextBox()
        Me.txtcityedit = New System.Windows.Forms.TextBox()
        Me.txtaddressedit2 = New System.Windows.Forms.TextBox()
        Me.txtaddressedit1 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.cmbselectrelectionedit = New System.Windows.Forms.ComboBox()
        Me.txtnameedit = New System.Windows.Forms.TextBox()
        Me.cmbcategoryofpatientedit = New System.Windows.Forms.ComboBox()
        Me.cmbrefedit = New System.Windows.Forms.ComboBox()
        Me.txtregidedit = New System.Windows.Forms.TextBox()
        Me.CMBgroupedit = New System.Windows.Forms.ComboBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.DataGridView1registrationrpt = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.cmbregnamedelete = New System.Windows.Forms.ComboBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.DateTimePicker4regdefulttoday = New System.Windows.Forms.DateTimePicker()
        Me.lblpatientname = New System.Windows.Forms.Label()
        Me.lblpatientno = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4qrpayment = New System.Windows.Forms.PictureBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.txtyeartoday = New System.Windows.Forms.TextBox()
        Me.txtmonthtoday = New System.Windows.Forms.TextBox()
        Me.txtddtoday = New System.Windows.Forms.TextBox()
        Me.txtyearold = New System.Windows.Forms.TextBox()
        Me.txtmonthold = New System.Windows.Forms.TextBox()
        Me.txtddold = New System.Windows.Forms.TextBox()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.chkautopatientnooff = New System.Windows.Forms.CheckBox()
        Me.chkwhatsappon = New System.Windows.Forms.CheckBox()
        Me.chkautoregno = New System.Windows.Forms.CheckBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.lblusermake = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.chkdefultpicture = New System.Windows.Forms.CheckBox()
        Me.Cachedtestdonereportshortrpt11 = New tortanix.Cachedtestdonereportshortrpt1()
        Me.picboxpatientqrcode = New System.Windows.Forms.PictureBox()
        Me.picture1photo = New System.Windows.Forms.PictureBox()
        Me.cmbformatname = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txttimeedit = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.ComboBox8 = New System.Windows.Forms.ComboBox()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.ComboBox9 = New System.Windows.Forms.ComboBox()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.ComboBox10 = New System.Windows.Forms.ComboBox()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.ComboBox11 = New System.Windows.Forms.ComboBox()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.ComboBox12 = New System.Windows.Forms.ComboBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.ComboBox13 = New System.Windows.Forms.ComboBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.ComboBox14 = New System.Windows.Forms.ComboBox()
        Me.ComboBox15 = New System.Windows.Forms.ComboBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.ComboBox16 = New System.Windows.Forms.ComboBox()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.lblregnew = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.DataGridView2showregdetails = New System.Windows.Forms.DataGridView()
        Me.Column18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.grouppatientprevies.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.DataGridView1registrationrpt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4qrpayment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picboxpatientqrcode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture1photo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2showregdetails, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(0, 1)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1003, 647)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.cmbdiagnosis)
        Me.TabPage1.Controls.Add(Me.RadioButton7)
        Me.TabPage1.Controls.Add(Me.Label141)
        Me.TabPage1.Controls.Add(Me.txtregfee)
        Me.TabPage1.Controls.Add(Me.chkregfee)
        Me.TabPage1.Controls.Add(Me.CheckBox9)
        Me.TabPage1.Controls.Add(Me.txtviewfee)
        Me.TabPage1.Controls.Add(Me.txtdrfee)
        Me.TabPage1.Controls.Add(Me.grouppatientprevies)
        Me.TabPage1.Controls.Add(Me.Label31)
        Me.TabPage1.Controls.Add(Me.cmbtitle)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.Label142)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.lbldoctorwisepatientno)
        Me.TabPage1.Controls.Add(Me.Button14)
        Me.TabPage1.Controls.Add(Me.lblregtime)
        Me.TabPage1.Controls.Add(Me.Label138)
        Me.TabPage1.Controls.Add(Me.CheckBox5)
        Me.TabPage1.Controls.Add(Me.CheckBox3)
        Me.TabPage1.Controls.Add(Me.txtdays)
        Me.TabPage1.Controls.Add(Me.Label133)
        Me.TabPage1.Controls.Add(Me.txtmonth)
        Me.TabPage1.Controls.Add(Me.Label86)
        Me.TabPage1.Controls.Add(Me.Label84)
        Me.TabPage1.Controls.Add(Me.DateTimePicker1validupto)
        Me.TabPage1.Controls.Add(Me.txtbillno)
        Me.TabPage1.Controls.Add(Me.Label82)
        Me.TabPage1.Controls.Add(Me.txtrefroomno)
        Me.TabPage1.Controls.Add(Me.GroupBox6)
        Me.TabPage1.Controls.Add(Me.txtregnoextra)
        Me.TabPage1.Controls.Add(Me.Button7)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.Label35)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.Label18)
        Me.TabPage1.Controls.Add(Me.txtpaidfee)
        Me.TabPage1.Controls.Add(Me.datetimetxtdateofbirth)
        Me.TabPage1.Controls.Add(Me.txtmanualregno)
        Me.TabPage1.Controls.Add(Me.Label27)
        Me.TabPage1.Controls.Add(Me.txtbarcode)
        Me.TabPage1.Controls.Add(Me.Label77)
        Me.TabPage1.Controls.Add(Me.cmbcountryname)
        Me.TabPage1.Controls.Add(Me.Label74)
        Me.TabPage1.Controls.Add(Me.Label17)
        Me.TabPage1.Controls.Add(Me.txtremarks)
        Me.TabPage1.Controls.Add(Me.txtprbpm)
        Me.TabPage1.Controls.Add(Me.Label70)
        Me.TabPage1.Controls.Add(Me.txtspo2)
        Me.TabPage1.Controls.Add(Me.Label69)
        Me.TabPage1.Controls.Add(Me.txtregnodublicate)
        Me.TabPage1.Controls.Add(Me.lblopdprint)
        Me.TabPage1.Controls.Add(Me.cmbmarotalstatus)
        Me.TabPage1.Controls.Add(Me.Label50)
        Me.TabPage1.Controls.Add(Me.txtmob2)
        Me.TabPage1.Controls.Add(Me.txtyear)
        Me.TabPage1.Controls.Add(Me.txtstate)
        Me.TabPage1.Controls.Add(Me.txtcity)
        Me.TabPage1.Controls.Add(Me.cmbconsltantby)
        Me.TabPage1.Controls.Add(Me.Label60)
        Me.TabPage1.Controls.Add(Me.Label48)
        Me.TabPage1.Controls.Add(Me.txtno)
        Me.TabPage1.Controls.Add(Me.Label58)
        Me.TabPage1.Controls.Add(Me.lblsize)
        Me.TabPage1.Controls.Add(Me.lblmrp)
        Me.TabPage1.Controls.Add(Me.lblbcode)
        Me.TabPage1.Controls.Add(Me.txtrecno)
        Me.TabPage1.Controls.Add(Me.cmbpatienttype)
        Me.TabPage1.Controls.Add(Me.Label32)
        Me.TabPage1.Controls.Add(Me.DATETIMEPIKERreg)
        Me.TabPage1.Controls.Add(Me.cmbgender)
        Me.TabPage1.Controls.Add(Me.Label36)
        Me.TabPage1.Controls.Add(Me.txtweight)
        Me.TabPage1.Controls.Add(Me.cmboccupation)
        Me.TabPage1.Controls.Add(Me.txtheight)
        Me.TabPage1.Controls.Add(Me.Label16)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.txtmob1)
        Me.TabPage1.Controls.Add(Me.txtaddress2)
        Me.TabPage1.Controls.Add(Me.txtaddress1)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.txtnameofrelation)
        Me.TabPage1.Controls.Add(Me.cmbselectrelation)
        Me.TabPage1.Controls.Add(Me.txtname)
        Me.TabPage1.Controls.Add(Me.cmbcatogryofpatient)
        Me.TabPage1.Controls.Add(Me.cmbrefby)
        Me.TabPage1.Controls.Add(Me.txtregno)
        Me.TabPage1.Controls.Add(Me.cmbnewoldgroup)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.regno)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.TabPage1.Location = New System.Drawing.Point(4, 27)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(995, 616)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "New Registration       ->"
        '
        'cmbdiagnosis
        '
        Me.cmbdiagnosis.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbdiagnosis.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbdiagnosis.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmbdiagnosis.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbdiagnosis.FormattingEnabled = True
        Me.cmbdiagnosis.Location = New System.Drawing.Point(165, 358)
        Me.cmbdiagnosis.Name = "cmbdiagnosis"
        Me.cmbdiagnosis.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbdiagnosis.Size = New System.Drawing.Size(203, 28)
        Me.cmbdiagnosis.TabIndex = 19
        Me.cmbdiagnosis.Text = "NO ANY"
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton7.Location = New System.Drawing.Point(4, 362)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(165, 19)
        Me.RadioButton7.TabIndex = 268
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "Complaints By Pataint"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.ForeColor = System.Drawing.Color.Red
        Me.Label141.Location = New System.Drawing.Point(269, 60)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(17, 19)
        Me.Label141.TabIndex = 263
        Me.Label141.Text = ".."
        '
        'txtregfee
        '
        Me.txtregfee.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtregfee.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtregfee.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtregfee.ForeColor = System.Drawing.Color.Red
        Me.txtregfee.Location = New System.Drawing.Point(466, 389)
        Me.txtregfee.Name = "txtregfee"
        Me.txtregfee.Size = New System.Drawing.Size(64, 19)
        Me.txtregfee.TabIndex = 259
        Me.txtregfee.Text = "0"
        Me.txtregfee.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkregfee
        '
        Me.chkregfee.AutoSize = True
        Me.chkregfee.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkregfee.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkregfee.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkregfee.Location = New System.Drawing.Point(374, 389)
        Me.chkregfee.Name = "chkregfee"
        Me.chkregfee.Size = New System.Drawing.Size(93, 19)
        Me.chkregfee.TabIndex = 262
        Me.chkregfee.Text = "Reg Free ."
        Me.chkregfee.UseVisualStyleBackColor = False
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.BackColor = System.Drawing.Color.White
        Me.CheckBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckBox9.Location = New System.Drawing.Point(536, 389)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(68, 17)
        Me.CheckBox9.TabIndex = 261
        Me.CheckBox9.Text = "Dr Fee."
        Me.CheckBox9.UseVisualStyleBackColor = False
        '
        'txtviewfee
        '
        Me.txtviewfee.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtviewfee.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtviewfee.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtviewfee.Location = New System.Drawing.Point(306, 417)
        Me.txtviewfee.Name = "txtviewfee"
        Me.txtviewfee.ReadOnly = True
        Me.txtviewfee.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtviewfee.Size = New System.Drawing.Size(63, 22)
        Me.txtviewfee.TabIndex = 22
        Me.txtviewfee.Text = "0"
        '
        'txtdrfee
        '
        Me.txtdrfee.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtdrfee.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtdrfee.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdrfee.ForeColor = System.Drawing.Color.Red
        Me.txtdrfee.Location = New System.Drawing.Point(606, 388)
        Me.txtdrfee.Name = "txtdrfee"
        Me.txtdrfee.Size = New System.Drawing.Size(49, 19)
        Me.txtdrfee.TabIndex = 248
        Me.txtdrfee.Text = "0"
        Me.txtdrfee.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'grouppatientprevies
        '
        Me.grouppatientprevies.BackColor = System.Drawing.Color.LightCyan
        Me.grouppatientprevies.Controls.Add(Me.txtpreviesyear)
        Me.grouppatientprevies.Controls.Add(Me.Label146)
        Me.grouppatientprevies.Controls.Add(Me.lblmaxregno)
        Me.grouppatientprevies.Controls.Add(Me.CheckBox2)
        Me.grouppatientprevies.Controls.Add(Me.Label135)
        Me.grouppatientprevies.Controls.Add(Me.TextBox2)
        Me.grouppatientprevies.Controls.Add(Me.DateTimePicker2pre)
        Me.grouppatientprevies.Controls.Add(Me.Label73)
        Me.grouppatientprevies.Controls.Add(Me.Label65)
        Me.grouppatientprevies.Controls.Add(Me.txttotaldays)
        Me.grouppatientprevies.Controls.Add(Me.cmbregprevies)
        Me.grouppatientprevies.Controls.Add(Me.Label64)
        Me.grouppatientprevies.Location = New System.Drawing.Point(709, 1)
        Me.grouppatientprevies.Name = "grouppatientprevies"
        Me.grouppatientprevies.Size = New System.Drawing.Size(277, 151)
        Me.grouppatientprevies.TabIndex = 47
        Me.grouppatientprevies.TabStop = False
        Me.grouppatientprevies.Text = "-"
        '
        'txtpreviesyear
        '
        Me.txtpreviesyear.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtpreviesyear.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpreviesyear.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpreviesyear.Location = New System.Drawing.Point(234, 121)
        Me.txtpreviesyear.Name = "txtpreviesyear"
        Me.txtpreviesyear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtpreviesyear.Size = New System.Drawing.Size(31, 24)
        Me.txtpreviesyear.TabIndex = 257
        Me.txtpreviesyear.TabStop = False
        Me.txtpreviesyear.Text = "0"
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label146.Location = New System.Drawing.Point(149, 125)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(82, 17)
        Me.Label146.TabIndex = 132
        Me.Label146.Text = "Previes year"
        '
        'lblmaxregno
        '
        Me.lblmaxregno.AutoSize = True
        Me.lblmaxregno.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmaxregno.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblmaxregno.Location = New System.Drawing.Point(85, 124)
        Me.lblmaxregno.Name = "lblmaxregno"
        Me.lblmaxregno.Size = New System.Drawing.Size(16, 16)
        Me.lblmaxregno.TabIndex = 131
        Me.lblmaxregno.Text = "0"
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CheckBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.CheckBox2.Location = New System.Drawing.Point(12, 18)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(164, 17)
        Me.CheckBox2.TabIndex = 130
        Me.CheckBox2.Text = "SELECT LIST REG NO :"
        Me.CheckBox2.UseVisualStyleBackColor = False
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label135.Location = New System.Drawing.Point(9, 45)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(163, 17)
        Me.Label135.TabIndex = 129
        Me.Label135.Text = "SELECT OLD REG NO :"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(177, 42)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox2.Size = New System.Drawing.Size(87, 26)
        Me.TextBox2.TabIndex = 128
        '
        'DateTimePicker2pre
        '
        Me.DateTimePicker2pre.CalendarMonthBackground = System.Drawing.Color.Gray
        Me.DateTimePicker2pre.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2pre.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2pre.Location = New System.Drawing.Point(178, 69)
        Me.DateTimePicker2pre.Margin = New System.Windows.Forms.Padding(4)
        Me.DateTimePicker2pre.Name = "DateTimePicker2pre"
        Me.DateTimePicker2pre.Size = New System.Drawing.Size(85, 22)
        Me.DateTimePicker2pre.TabIndex = 127
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label73.Location = New System.Drawing.Point(39, 126)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(16, 16)
        Me.Label73.TabIndex = 49
        Me.Label73.Text = "0"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label65.Location = New System.Drawing.Point(6, 98)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(131, 21)
        Me.Label65.TabIndex = 48
        Me.Label65.Text = "TOTAL DAYS :"
        '
        'txttotaldays
        '
        Me.txttotaldays.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txttotaldays.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txttotaldays.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttotaldays.Location = New System.Drawing.Point(178, 92)
        Me.txttotaldays.Name = "txttotaldays"
        Me.txttotaldays.ReadOnly = True
        Me.txttotaldays.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txttotaldays.Size = New System.Drawing.Size(86, 26)
        Me.txttotaldays.TabIndex = 47
        Me.txttotaldays.Text = "0"
        '
        'cmbregprevies
        '
        Me.cmbregprevies.AutoCompleteCustomSource.AddRange(New String() {"GENERAL ", "EMERGENCY"})
        Me.cmbregprevies.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbregprevies.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbregprevies.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbregprevies.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cmbregprevies.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbregprevies.FormattingEnabled = True
        Me.cmbregprevies.Location = New System.Drawing.Point(177, 13)
        Me.cmbregprevies.Name = "cmbregprevies"
        Me.cmbregprevies.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbregprevies.Size = New System.Drawing.Size(87, 28)
        Me.cmbregprevies.TabIndex = 43
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label64.Location = New System.Drawing.Point(8, 71)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(109, 21)
        Me.Label64.TabIndex = 44
        Me.Label64.Text = "REG DATE :"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label31.Location = New System.Drawing.Point(254, 419)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(51, 19)
        Me.Label31.TabIndex = 257
        Me.Label31.Text = "Total ."
        '
        'cmbtitle
        '
        Me.cmbtitle.BackColor = System.Drawing.Color.White
        Me.cmbtitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbtitle.ForeColor = System.Drawing.Color.Maroon
        Me.cmbtitle.FormattingEnabled = True
        Me.cmbtitle.Items.AddRange(New Object() {"Mr", "Miss", "Mester", "Mrs", "Ms", "MD", "Shri", "Shrimati", "Kumari", "Baby of"})
        Me.cmbtitle.Location = New System.Drawing.Point(165, 82)
        Me.cmbtitle.Name = "cmbtitle"
        Me.cmbtitle.Size = New System.Drawing.Size(98, 26)
        Me.cmbtitle.TabIndex = 117
        Me.cmbtitle.Text = "Mr"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label6.Location = New System.Drawing.Point(4, 86)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(175, 19)
        Me.Label6.TabIndex = 256
        Me.Label6.Text = "Title And Patient Name :"
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.BackColor = System.Drawing.Color.White
        Me.Label142.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.ForeColor = System.Drawing.Color.Black
        Me.Label142.Location = New System.Drawing.Point(20, 490)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(143, 19)
        Me.Label142.TabIndex = 255
        Me.Label142.Text = "Complaints By Pataint"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.txtlefteye)
        Me.GroupBox3.Controls.Add(Me.Label141le)
        Me.GroupBox3.Controls.Add(Me.txtrighteye)
        Me.GroupBox3.Controls.Add(Me.Label140re)
        Me.GroupBox3.Location = New System.Drawing.Point(164, 488)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(203, 53)
        Me.GroupBox3.TabIndex = 254
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "--"
        '
        'txtlefteye
        '
        Me.txtlefteye.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtlefteye.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtlefteye.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtlefteye.Location = New System.Drawing.Point(56, 28)
        Me.txtlefteye.Name = "txtlefteye"
        Me.txtlefteye.Size = New System.Drawing.Size(143, 19)
        Me.txtlefteye.TabIndex = 241
        Me.txtlefteye.Text = "-"
        '
        'Label141le
        '
        Me.Label141le.AutoSize = True
        Me.Label141le.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141le.ForeColor = System.Drawing.Color.Maroon
        Me.Label141le.Location = New System.Drawing.Point(3, 28)
        Me.Label141le.Name = "Label141le"
        Me.Label141le.Size = New System.Drawing.Size(37, 17)
        Me.Label141le.TabIndex = 240
        Me.Label141le.Text = "LE :"
        '
        'txtrighteye
        '
        Me.txtrighteye.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtrighteye.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtrighteye.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtrighteye.Location = New System.Drawing.Point(56, 5)
        Me.txtrighteye.Name = "txtrighteye"
        Me.txtrighteye.Size = New System.Drawing.Size(143, 19)
        Me.txtrighteye.TabIndex = 239
        Me.txtrighteye.Text = "-"
        '
        'Label140re
        '
        Me.Label140re.AutoSize = True
        Me.Label140re.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140re.ForeColor = System.Drawing.Color.Maroon
        Me.Label140re.Location = New System.Drawing.Point(4, 5)
        Me.Label140re.Name = "Label140re"
        Me.Label140re.Size = New System.Drawing.Size(38, 17)
        Me.Label140re.TabIndex = 31
        Me.Label140re.Text = "RE :"
        '
        'lbldoctorwisepatientno
        '
        Me.lbldoctorwisepatientno.AutoSize = True
        Me.lbldoctorwisepatientno.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldoctorwisepatientno.Location = New System.Drawing.Point(661, 367)
        Me.lbldoctorwisepatientno.Name = "lbldoctorwisepatientno"
        Me.lbldoctorwisepatientno.Size = New System.Drawing.Size(16, 16)
        Me.lbldoctorwisepatientno.TabIndex = 253
        Me.lbldoctorwisepatientno.Text = "0"
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.White
        Me.Button14.Location = New System.Drawing.Point(280, 576)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(107, 36)
        Me.Button14.TabIndex = 252
        Me.Button14.Text = "&Refresh"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'lblregtime
        '
        Me.lblregtime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblregtime.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.lblregtime.Location = New System.Drawing.Point(165, 591)
        Me.lblregtime.Name = "lblregtime"
        Me.lblregtime.Size = New System.Drawing.Size(110, 22)
        Me.lblregtime.TabIndex = 251
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.ForeColor = System.Drawing.Color.Gray
        Me.Label138.Location = New System.Drawing.Point(91, 592)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(38, 19)
        Me.Label138.TabIndex = 249
        Me.Label138.Text = "Time"
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.BackColor = System.Drawing.Color.White
        Me.CheckBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckBox5.Location = New System.Drawing.Point(658, 288)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(54, 16)
        Me.CheckBox5.TabIndex = 248
        Me.CheckBox5.Text = "Chk-2"
        Me.CheckBox5.UseVisualStyleBackColor = False
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.BackColor = System.Drawing.Color.White
        Me.CheckBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckBox3.Location = New System.Drawing.Point(657, 261)
        Me.CheckBox3.Name = "CheckBox3"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()

    End Sub
End Class
