<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class insuranceaayushmanreport
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.cmbsearchtype = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.DateTimePicker1end = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1start = New System.Windows.Forms.DateTimePicker()
        Me.DataGridView1insuranceaayshman = New System.Windows.Forms.DataGridView()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.cmbdischargepatient = New System.Windows.Forms.ComboBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.cmbipdpatient = New System.Windows.Forms.ComboBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.lblconltantby = New System.Windows.Forms.Label()
        Me.meritalstatus = New System.Windows.Forms.Label()
        Me.lblcity = New System.Windows.Forms.Label()
        Me.lblstate = New System.Windows.Forms.Label()
        Me.lblprbpm = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.spo2 = New System.Windows.Forms.Label()
        Me.lblheight = New System.Windows.Forms.Label()
        Me.lblweight = New System.Windows.Forms.Label()
        Me.lbloldnew = New System.Windows.Forms.Label()
        Me.txtrebbillno = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.lblbedallno = New System.Windows.Forms.Label()
        Me.lbladmittdate = New System.Windows.Forms.Label()
        Me.lblregno = New System.Windows.Forms.Label()
        Me.lbldob = New System.Windows.Forms.Label()
        Me.lblgender = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.lblrelativename = New System.Windows.Forms.Label()
        Me.lblmobile = New System.Windows.Forms.Label()
        Me.lblrefby = New System.Windows.Forms.Label()
        Me.lbladdress = New System.Windows.Forms.Label()
        Me.lblpatient = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.DateTimePickerend = New System.Windows.Forms.DateTimePicker()
        Me.datetimepickerstart = New System.Windows.Forms.DateTimePicker()
        Me.DataGridView1ipdpatient = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewButtonColumn1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridViewButtonColumn2 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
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
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.txttotalreg = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtpaidfee = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.cmbsearchtypereg = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.DateTimePicker1reg = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2reg = New System.Windows.Forms.DateTimePicker()
        Me.DataGridView1reg = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.DataGridView1insuranceaayshman, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.DataGridView1ipdpatient, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataGridView1reg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(0, 2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1261, 674)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Button7)
        Me.TabPage1.Controls.Add(Me.Button6)
        Me.TabPage1.Controls.Add(Me.Button5)
        Me.TabPage1.Controls.Add(Me.Button4)
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.cmbsearchtype)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.DateTimePicker1end)
        Me.TabPage1.Controls.Add(Me.DateTimePicker1start)
        Me.TabPage1.Controls.Add(Me.DataGridView1insuranceaayshman)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1253, 645)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Payment Summary . . . . "
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.Maroon
        Me.Button7.Location = New System.Drawing.Point(556, 465)
        Me.Button7.Margin = New System.Windows.Forms.Padding(4)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(116, 28)
        Me.Button7.TabIndex = 225
        Me.Button7.Text = "New Account . ."
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.Maroon
        Me.Button6.Location = New System.Drawing.Point(671, 465)
        Me.Button6.Margin = New System.Windows.Forms.Padding(4)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(116, 28)
        Me.Button6.TabIndex = 224
        Me.Button6.Text = "Update . ."
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Maroon
        Me.Button5.Location = New System.Drawing.Point(901, 465)
        Me.Button5.Margin = New System.Windows.Forms.Padding(4)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(116, 28)
        Me.Button5.TabIndex = 223
        Me.Button5.Text = "&Print . ."
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Maroon
        Me.Button4.Location = New System.Drawing.Point(1016, 465)
        Me.Button4.Margin = New System.Windows.Forms.Padding(4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(116, 28)
        Me.Button4.TabIndex = 222
        Me.Button4.Text = "&Excel . ."
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Maroon
        Me.Button3.Location = New System.Drawing.Point(1131, 465)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(116, 28)
        Me.Button3.TabIndex = 221
        Me.Button3.Text = "&Back . ."
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Maroon
        Me.Button1.Location = New System.Drawing.Point(786, 465)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(116, 28)
        Me.Button1.TabIndex = 220
        Me.Button1.Text = "Voucher . ."
        Me.Button1.UseVisualStyleBackColor = True
        '
        'cmbsearchtype
        '
        Me.cmbsearchtype.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbsearchtype.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbsearchtype.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbsearchtype.ForeColor = System.Drawing.Color.Black
        Me.cmbsearchtype.FormattingEnabled = True
        Me.cmbsearchtype.Items.AddRange(New Object() {"ALL", "INSURANCE", "GOV"})
        Me.cmbsearchtype.Location = New System.Drawing.Point(401, 8)
        Me.cmbsearchtype.Margin = New System.Windows.Forms.Padding(6)
        Me.cmbsearchtype.Name = "cmbsearchtype"
        Me.cmbsearchtype.Size = New System.Drawing.Size(253, 28)
        Me.cmbsearchtype.TabIndex = 219
        Me.cmbsearchtype.Text = "ALL"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Maroon
        Me.Label12.Location = New System.Drawing.Point(7, 9)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(124, 24)
        Me.Label12.TabIndex = 217
        Me.Label12.Text = "Date Range : "
        '
        'Button2
        '
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Maroon
        Me.Button2.Location = New System.Drawing.Point(655, 8)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(87, 28)
        Me.Button2.TabIndex = 216
        Me.Button2.Text = "Show ......."
        Me.Button2.UseVisualStyleBackColor = True
        '
        'DateTimePicker1end
        '
        Me.DateTimePicker1end.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1end.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1end.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1end.Location = New System.Drawing.Point(264, 7)
        Me.DateTimePicker1end.Margin = New System.Windows.Forms.Padding(4)
        Me.DateTimePicker1end.Name = "DateTimePicker1end"
        Me.DateTimePicker1end.Size = New System.Drawing.Size(135, 29)
        Me.DateTimePicker1end.TabIndex = 215
        '
        'DateTimePicker1start
        '
        Me.DateTimePicker1start.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1start.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1start.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1start.Location = New System.Drawing.Point(133, 7)
        Me.DateTimePicker1start.Margin = New System.Windows.Forms.Padding(4)
        Me.DateTimePicker1start.Name = "DateTimePicker1start"
        Me.DateTimePicker1start.Size = New System.Drawing.Size(129, 29)
        Me.DateTimePicker1start.TabIndex = 214
        '
        'DataGridView1insuranceaayshman
        '
        Me.DataGridView1insuranceaayshman.AllowUserToAddRows = False
        Me.DataGridView1insuranceaayshman.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1insuranceaayshman.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1insuranceaayshman.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1insuranceaayshman.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column3, Me.Column5, Me.Column4, Me.Column2, Me.Column9, Me.Column6, Me.Column12, Me.Column13, Me.Column8, Me.Column14, Me.Column1})
        Me.DataGridView1insuranceaayshman.Location = New System.Drawing.Point(5, 60)
        Me.DataGridView1insuranceaayshman.Margin = New System.Windows.Forms.Padding(5)
        Me.DataGridView1insuranceaayshman.Name = "DataGridView1insuranceaayshman"
        Me.DataGridView1insuranceaayshman.ReadOnly = True
        Me.DataGridView1insuranceaayshman.RowHeadersVisible = False
        Me.DataGridView1insuranceaayshman.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToDisplayedHeaders
        Me.DataGridView1insuranceaayshman.Size = New System.Drawing.Size(1238, 399)
        Me.DataGridView1insuranceaayshman.TabIndex = 4
        '
        'Column3
        '
        Me.Column3.HeaderText = "Reg No."
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 90
        '
        'Column5
        '
        Me.Column5.HeaderText = "Bill No"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Width = 80
        '
        'Column4
        '
        DataGridViewCellStyle1.Format = "dd/MM/yyyy"
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle1
        Me.Column4.HeaderText = "Date"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Width = 121
        '
        'Column2
        '
        Me.Column2.HeaderText = "Patient Name"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 141
        '
        'Column9
        '
        Me.Column9.HeaderText = "Address"
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        Me.Column9.Width = 121
        '
        'Column6
        '
        Me.Column6.HeaderText = "Category (TPA)"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Width = 131
        '
        'Column12
        '
        Me.Column12.HeaderText = "Ref By"
        Me.Column12.Name = "Column12"
        Me.Column12.ReadOnly = True
        Me.Column12.Width = 121
        '
        'Column13
        '
        Me.Column13.HeaderText = "Consultant Dr Name"
        Me.Column13.Name = "Column13"
        Me.Column13.ReadOnly = True
        Me.Column13.Width = 161
        '
        'Column8
        '
        DataGridViewCellStyle4.Format = "dd/MM/yyyy"
        Me.Column8.DefaultCellStyle = DataGridViewCellStyle4
        Me.Column8.HeaderText = "Bill Mode"
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        '
        'Column14
        '
        Me.Column14.HeaderText = "OPD Bill"
        Me.Column14.Name = "Column14"
        Me.Column14.ReadOnly = True
        '
        'Column1
        '
        Me.Column1.HeaderText = "Discharge Bill"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 121
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Button21)
        Me.TabPage2.Controls.Add(Me.cmbdischargepatient)
        Me.TabPage2.Controls.Add(Me.TextBox3)
        Me.TabPage2.Controls.Add(Me.Label167)
        Me.TabPage2.Controls.Add(Me.TextBox4)
        Me.TabPage2.Controls.Add(Me.Label168)
        Me.TabPage2.Controls.Add(Me.Button17)
        Me.TabPage2.Controls.Add(Me.Button18)
        Me.TabPage2.Controls.Add(Me.Button19)
        Me.TabPage2.Controls.Add(Me.DataGridView3)
        Me.TabPage2.Controls.Add(Me.Button16)
        Me.TabPage2.Controls.Add(Me.DateTimePicker1)
        Me.TabPage2.Controls.Add(Me.DateTimePicker2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1253, 645)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Discharge Patient . . . . "
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button21.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button21.ForeColor = System.Drawing.Color.Navy
        Me.Button21.Location = New System.Drawing.Point(640, 2)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(107, 32)
        Me.Button21.TabIndex = 247
        Me.Button21.Text = "Today ...."
        Me.Button21.UseVisualStyleBackColor = False
        '
        'cmbdischargepatient
        '
        Me.cmbdischargepatient.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbdischargepatient.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbdischargepatient.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbdischargepatient.ForeColor = System.Drawing.Color.Black
        Me.cmbdischargepatient.FormattingEnabled = True
        Me.cmbdischargepatient.Items.AddRange(New Object() {"ALL", "INSURANCE", "GOV"})
        Me.cmbdischargepatient.Location = New System.Drawing.Point(279, 4)
        Me.cmbdischargepatient.Margin = New System.Windows.Forms.Padding(6)
        Me.cmbdischargepatient.Name = "cmbdischargepatient"
        Me.cmbdischargepatient.Size = New System.Drawing.Size(253, 28)
        Me.cmbdischargepatient.TabIndex = 246
        Me.cmbdischargepatient.Text = "ALL"
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(669, 616)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(50, 22)
        Me.TextBox3.TabIndex = 243
        Me.TextBox3.Text = "0.00"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label167.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.Location = New System.Drawing.Point(584, 619)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(80, 18)
        Me.Label167.TabIndex = 242
        Me.Label167.Text = "No of Reg:"
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(836, 616)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(76, 22)
        Me.TextBox4.TabIndex = 241
        Me.TextBox4.Text = "0.00"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label168.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label168.Location = New System.Drawing.Point(723, 618)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(111, 18)
        Me.Label168.TabIndex = 240
        Me.Label168.Text = "Total Paid Fee :"
        '
        'Button17
        '
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.ForeColor = System.Drawing.Color.Maroon
        Me.Button17.Location = New System.Drawing.Point(914, 612)
        Me.Button17.Margin = New System.Windows.Forms.Padding(4)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(116, 28)
        Me.Button17.TabIndex = 239
        Me.Button17.Text = "&Print . ."
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.ForeColor = System.Drawing.Color.Maroon
        Me.Button18.Location = New System.Drawing.Point(1029, 612)
        Me.Button18.Margin = New System.Windows.Forms.Padding(4)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(116, 28)
        Me.Button18.TabIndex = 238
        Me.Button18.Text = "&Excel . ."
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.ForeColor = System.Drawing.Color.Maroon
        Me.Button19.Location = New System.Drawing.Point(1144, 612)
        Me.Button19.Margin = New System.Windows.Forms.Padding(4)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(116, 28)
        Me.Button19.TabIndex = 237
        Me.Button19.Text = "&Back . ."
        Me.Button19.UseVisualStyleBackColor = True
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn14, Me.Column19, Me.Column21, Me.Column20, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20})
        Me.DataGridView3.GridColor = System.Drawing.Color.White
        Me.DataGridView3.Location = New System.Drawing.Point(8, 34)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.RowHeadersVisible = False
        Me.DataGridView3.Size = New System.Drawing.Size(1242, 577)
        Me.DataGridView3.TabIndex = 21
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.HeaderText = "Discharge Patient"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Width = 151
        '
        'Column19
        '
        Me.Column19.HeaderText = "Reg No"
        Me.Column19.Name = "Column19"
        '
        'Column21
        '
        Me.Column21.HeaderText = "Patient Name"
        Me.Column21.Name = "Column21"
        Me.Column21.Width = 200
        '
        'Column20
        '
        Me.Column20.HeaderText = "Bill No"
        Me.Column20.Name = "Column20"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.HeaderText = "Admitt Dt"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Width = 90
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.HeaderText = "Disc Dt"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.Width = 90
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.HeaderText = "TPA Company"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.Width = 151
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.HeaderText = "Company Payment"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.Width = 151
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.HeaderText = "Company Dues"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.Width = 151
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.HeaderText = "Click To Pay"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.Width = 151
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.ForeColor = System.Drawing.Color.Navy
        Me.Button16.Location = New System.Drawing.Point(532, 2)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(107, 32)
        Me.Button16.TabIndex = 20
        Me.Button16.Text = "Show ...."
        Me.Button16.UseVisualStyleBackColor = False
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(144, 4)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(134, 29)
        Me.DateTimePicker1.TabIndex = 19
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(8, 4)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(134, 29)
        Me.DateTimePicker2.TabIndex = 18
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.cmbipdpatient)
        Me.TabPage3.Controls.Add(Me.GroupBox4)
        Me.TabPage3.Controls.Add(Me.TextBox1)
        Me.TabPage3.Controls.Add(Me.Label4)
        Me.TabPage3.Controls.Add(Me.TextBox2)
        Me.TabPage3.Controls.Add(Me.Label5)
        Me.TabPage3.Controls.Add(Me.Button13)
        Me.TabPage3.Controls.Add(Me.Button14)
        Me.TabPage3.Controls.Add(Me.Button15)
        Me.TabPage3.Controls.Add(Me.Button12)
        Me.TabPage3.Controls.Add(Me.DateTimePickerend)
        Me.TabPage3.Controls.Add(Me.datetimepickerstart)
        Me.TabPage3.Controls.Add(Me.DataGridView1ipdpatient)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1253, 645)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "IPD Patient. . . . "
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'cmbipdpatient
        '
        Me.cmbipdpatient.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbipdpatient.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbipdpatient.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbipdpatient.ForeColor = System.Drawing.Color.Black
        Me.cmbipdpatient.FormattingEnabled = True
        Me.cmbipdpatient.Items.AddRange(New Object() {"ALL", "INSURANCE", "GOV"})
        Me.cmbipdpatient.Location = New System.Drawing.Point(276, 5)
        Me.cmbipdpatient.Margin = New System.Windows.Forms.Padding(6)
        Me.cmbipdpatient.Name = "cmbipdpatient"
        Me.cmbipdpatient.Size = New System.Drawing.Size(253, 28)
        Me.cmbipdpatient.TabIndex = 245
        Me.cmbipdpatient.Text = "ALL"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox4.Controls.Add(Me.lblconltantby)
        Me.GroupBox4.Controls.Add(Me.meritalstatus)
        Me.GroupBox4.Controls.Add(Me.lblcity)
        Me.GroupBox4.Controls.Add(Me.lblstate)
        Me.GroupBox4.Controls.Add(Me.lblprbpm)
        Me.GroupBox4.Controls.Add(Me.Label42)
        Me.GroupBox4.Controls.Add(Me.Label43)
        Me.GroupBox4.Controls.Add(Me.Label44)
        Me.GroupBox4.Controls.Add(Me.Label45)
        Me.GroupBox4.Controls.Add(Me.Label46)
        Me.GroupBox4.Controls.Add(Me.Label47)
        Me.GroupBox4.Controls.Add(Me.Label48)
        Me.GroupBox4.Controls.Add(Me.Label49)
        Me.GroupBox4.Controls.Add(Me.Label50)
        Me.GroupBox4.Controls.Add(Me.Label51)
        Me.GroupBox4.Controls.Add(Me.spo2)
        Me.GroupBox4.Controls.Add(Me.lblheight)
        Me.GroupBox4.Controls.Add(Me.lblweight)
        Me.GroupBox4.Controls.Add(Me.lbloldnew)
        Me.GroupBox4.Controls.Add(Me.txtrebbillno)
        Me.GroupBox4.Controls.Add(Me.Label32)
        Me.GroupBox4.Controls.Add(Me.Label33)
        Me.GroupBox4.Controls.Add(Me.Label34)
        Me.GroupBox4.Controls.Add(Me.Label35)
        Me.GroupBox4.Controls.Add(Me.Label36)
        Me.GroupBox4.Controls.Add(Me.Label37)
        Me.GroupBox4.Controls.Add(Me.Label38)
        Me.GroupBox4.Controls.Add(Me.Label39)
        Me.GroupBox4.Controls.Add(Me.Label40)
        Me.GroupBox4.Controls.Add(Me.Label41)
        Me.GroupBox4.Controls.Add(Me.lblbedallno)
        Me.GroupBox4.Controls.Add(Me.lbladmittdate)
        Me.GroupBox4.Controls.Add(Me.lblregno)
        Me.GroupBox4.Controls.Add(Me.lbldob)
        Me.GroupBox4.Controls.Add(Me.lblgender)
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Controls.Add(Me.Label19)
        Me.GroupBox4.Controls.Add(Me.Label20)
        Me.GroupBox4.Controls.Add(Me.Label21)
        Me.GroupBox4.Controls.Add(Me.Label22)
        Me.GroupBox4.Controls.Add(Me.Label23)
        Me.GroupBox4.Controls.Add(Me.Label24)
        Me.GroupBox4.Controls.Add(Me.Label25)
        Me.GroupBox4.Controls.Add(Me.Label26)
        Me.GroupBox4.Controls.Add(Me.Label27)
        Me.GroupBox4.Controls.Add(Me.lblrelativename)
        Me.GroupBox4.Controls.Add(Me.lblmobile)
        Me.GroupBox4.Controls.Add(Me.lblrefby)
        Me.GroupBox4.Controls.Add(Me.lbladdress)
        Me.GroupBox4.Controls.Add(Me.lblpatient)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Location = New System.Drawing.Point(2, 483)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Size = New System.Drawing.Size(1247, 161)
        Me.GroupBox4.TabIndex = 244
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "-"
        '
        'lblconltantby
        '
        Me.lblconltantby.AutoSize = True
        Me.lblconltantby.ForeColor = System.Drawing.Color.Gray
        Me.lblconltantby.Location = New System.Drawing.Point(969, 111)
        Me.lblconltantby.Name = "lblconltantby"
        Me.lblconltantby.Size = New System.Drawing.Size(12, 16)
        Me.lblconltantby.TabIndex = 85
        Me.lblconltantby.Text = "-"
        '
        'meritalstatus
        '
        Me.meritalstatus.AutoSize = True
        Me.meritalstatus.ForeColor = System.Drawing.Color.Gray
        Me.meritalstatus.Location = New System.Drawing.Point(969, 87)
        Me.meritalstatus.Name = "meritalstatus"
        Me.meritalstatus.Size = New System.Drawing.Size(12, 16)
        Me.meritalstatus.TabIndex = 84
        Me.meritalstatus.Text = "-"
        '
        'lblcity
        '
        Me.lblcity.AutoSize = True
        Me.lblcity.ForeColor = System.Drawing.Color.Gray
        Me.lblcity.Location = New System.Drawing.Point(969, 65)
        Me.lblcity.Name = "lblcity"
        Me.lblcity.Size = New System.Drawing.Size(12, 16)
        Me.lblcity.TabIndex = 83
        Me.lblcity.Text = "-"
        '
        'lblstate
        '
        Me.lblstate.AutoSize = True
        Me.lblstate.ForeColor = System.Drawing.Color.Gray
        Me.lblstate.Location = New System.Drawing.Point(970, 43)
        Me.lblstate.Name = "lblstate"
        Me.lblstate.Size = New System.Drawing.Size(12, 16)
        Me.lblstate.TabIndex = 82
        Me.lblstate.Text = "-"
        '
        'lblprbpm
        '
        Me.lblprbpm.AutoSize = True
        Me.lblprbpm.ForeColor = System.Drawing.Color.Gray
        Me.lblprbpm.Location = New System.Drawing.Point(970, 21)
        Me.lblprbpm.Name = "lblprbpm"
        Me.lblprbpm.Size = New System.Drawing.Size(12, 16)
        Me.lblprbpm.TabIndex = 81
        Me.lblprbpm.Text = "-"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(958, 112)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(11, 16)
        Me.Label42.TabIndex = 80
        Me.Label42.Text = ":"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(958, 89)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(11, 16)
        Me.Label43.TabIndex = 79
        Me.Label43.Text = ":"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(958, 66)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(11, 16)
        Me.Label44.TabIndex = 78
        Me.Label44.Text = ":"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(958, 42)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(11, 16)
        Me.Label45.TabIndex = 77
        Me.Label45.Text = ":"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(958, 19)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(11, 16)
        Me.Label46.TabIndex = 76
        Me.Label46.Text = ":"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.ForeColor = System.Drawing.Color.Gray
        Me.Label47.Location = New System.Drawing.Point(855, 112)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(85, 16)
        Me.Label47.TabIndex = 75
        Me.Label47.Text = "Reg Cons Dr"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.ForeColor = System.Drawing.Color.Gray
        Me.Label48.Location = New System.Drawing.Point(855, 89)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(88, 16)
        Me.Label48.TabIndex = 74
        Me.Label48.Text = "Marital Status"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.ForeColor = System.Drawing.Color.Gray
        Me.Label49.Location = New System.Drawing.Point(855, 66)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(30, 16)
        Me.Label49.TabIndex = 73
        Me.Label49.Text = "City"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.ForeColor = System.Drawing.Color.Gray
        Me.Label50.Location = New System.Drawing.Point(855, 42)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(39, 16)
        Me.Label50.TabIndex = 72
        Me.Label50.Text = "State"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.ForeColor = System.Drawing.Color.Gray
        Me.Label51.Location = New System.Drawing.Point(854, 19)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(56, 16)
        Me.Label51.TabIndex = 71
        Me.Label51.Text = "PRBPM"
        '
        'spo2
        '
        Me.spo2.AutoSize = True
        Me.spo2.ForeColor = System.Drawing.Color.Gray
        Me.spo2.Location = New System.Drawing.Point(712, 111)
        Me.spo2.Name = "spo2"
        Me.spo2.Size = New System.Drawing.Size(12, 16)
        Me.spo2.TabIndex = 70
        Me.spo2.Text = "-"
        '
        'lblheight
        '
        Me.lblheight.AutoSize = True
        Me.lblheight.ForeColor = System.Drawing.Color.Gray
        Me.lblheight.Location = New System.Drawing.Point(712, 87)
        Me.lblheight.Name = "lblheight"
        Me.lblheight.Size = New System.Drawing.Size(12, 16)
        Me.lblheight.TabIndex = 69
        Me.lblheight.Text = "-"
        '
        'lblweight
        '
        Me.lblweight.AutoSize = True
        Me.lblweight.ForeColor = System.Drawing.Color.Gray
        Me.lblweight.Location = New System.Drawing.Point(712, 65)
        Me.lblweight.Name = "lblweight"
        Me.lblweight.Size = New System.Drawing.Size(12, 16)
        Me.lblweight.TabIndex = 68
        Me.lblweight.Text = "-"
        '
        'lbloldnew
        '
        Me.lbloldnew.AutoSize = True
        Me.lbloldnew.ForeColor = System.Drawing.Color.Gray
        Me.lbloldnew.Location = New System.Drawing.Point(713, 43)
        Me.lbloldnew.Name = "lbloldnew"
        Me.lbloldnew.Size = New System.Drawing.Size(12, 16)
        Me.lbloldnew.TabIndex = 67
        Me.lbloldnew.Text = "-"
        '
        'txtrebbillno
        '
        Me.txtrebbillno.AutoSize = True
        Me.txtrebbillno.ForeColor = System.Drawing.Color.Gray
        Me.txtrebbillno.Location = New System.Drawing.Point(713, 21)
        Me.txtrebbillno.Name = "txtrebbillno"
        Me.txtrebbillno.Size = New System.Drawing.Size(12, 16)
        Me.txtrebbillno.TabIndex = 66
        Me.txtrebbillno.Text = "-"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(701, 111)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(11, 16)
        Me.Label32.TabIndex = 65
        Me.Label32.Text = ":"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(701, 88)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(11, 16)
        Me.Label33.TabIndex = 64
        Me.Label33.Text = ":"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(701, 65)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(11, 16)
        Me.Label34.TabIndex = 63
        Me.Label34.Text = ":"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(701, 41)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(11, 16)
        Me.Label35.TabIndex = 62
        Me.Label35.Text = ":"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(701, 18)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(11, 16)
        Me.Label36.TabIndex = 61
        Me.Label36.Text = ":"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.ForeColor = System.Drawing.Color.Gray
        Me.Label37.Location = New System.Drawing.Point(598, 111)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(40, 16)
        Me.Label37.TabIndex = 60
        Me.Label37.Text = "Spo2"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.ForeColor = System.Drawing.Color.Gray
        Me.Label38.Location = New System.Drawing.Point(598, 88)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(47, 16)
        Me.Label38.TabIndex = 59
        Me.Label38.Text = "Height"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.ForeColor = System.Drawing.Color.Gray
        Me.Label39.Location = New System.Drawing.Point(598, 65)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(50, 16)
        Me.Label39.TabIndex = 58
        Me.Label39.Text = "Weight"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.ForeColor = System.Drawing.Color.Gray
        Me.Label40.Location = New System.Drawing.Point(598, 41)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(60, 16)
        Me.Label40.TabIndex = 57
        Me.Label40.Text = "Old/New"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.ForeColor = System.Drawing.Color.Gray
        Me.Label41.Location = New System.Drawing.Point(598, 18)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(76, 16)
        Me.Label41.TabIndex = 56
        Me.Label41.Text = "Reg Bill No"
        '
        'lblbedallno
        '
        Me.lblbedallno.AutoSize = True
        Me.lblbedallno.ForeColor = System.Drawing.Color.Gray
        Me.lblbedallno.Location = New System.Drawing.Point(468, 109)
        Me.lblbedallno.Name = "lblbedallno"
        Me.lblbedallno.Size = New System.Drawing.Size(12, 16)
        Me.lblbedallno.TabIndex = 55
        Me.lblbedallno.Text = "-"
        '
        'lbladmittdate
        '
        Me.lbladmittdate.AutoSize = True
        Me.lbladmittdate.ForeColor = System.Drawing.Color.Gray
        Me.lbladmittdate.Location = New System.Drawing.Point(468, 85)
        Me.lbladmittdate.Name = "lbladmittdate"
        Me.lbladmittdate.Size = New System.Drawing.Size(12, 16)
        Me.lbladmittdate.TabIndex = 54
        Me.lbladmittdate.Text = "-"
        '
        'lblregno
        '
        Me.lblregno.AutoSize = True
        Me.lblregno.ForeColor = System.Drawing.Color.Gray
        Me.lblregno.Location = New System.Drawing.Point(468, 63)
        Me.lblregno.Name = "lblregno"
        Me.lblregno.Size = New System.Drawing.Size(12, 16)
        Me.lblregno.TabIndex = 53
        Me.lblregno.Text = "-"
        '
        'lbldob
        '
        Me.lbldob.AutoSize = True
        Me.lbldob.ForeColor = System.Drawing.Color.Gray
        Me.lbldob.Location = New System.Drawing.Point(469, 41)
        Me.lbldob.Name = "lbldob"
        Me.lbldob.Size = New System.Drawing.Size(12, 16)
        Me.lbldob.TabIndex = 52
        Me.lbldob.Text = "-"
        '
        'lblgender
        '
        Me.lblgender.AutoSize = True
        Me.lblgender.ForeColor = System.Drawing.Color.Gray
        Me.lblgender.Location = New System.Drawing.Point(469, 19)
        Me.lblgender.Name = "lblgender"
        Me.lblgender.Size = New System.Drawing.Size(12, 16)
        Me.lblgender.TabIndex = 51
        Me.lblgender.Text = "-"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(457, 109)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(11, 16)
        Me.Label18.TabIndex = 50
        Me.Label18.Text = ":"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(457, 86)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(11, 16)
        Me.Label19.TabIndex = 49
        Me.Label19.Text = ":"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(457, 63)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(11, 16)
        Me.Label20.TabIndex = 48
        Me.Label20.Text = ":"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(457, 39)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(11, 16)
        Me.Label21.TabIndex = 47
        Me.Label21.Text = ":"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(457, 16)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(11, 16)
        Me.Label22.TabIndex = 46
        Me.Label22.Text = ":"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.ForeColor = System.Drawing.Color.Gray
        Me.Label23.Location = New System.Drawing.Point(354, 109)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(89, 16)
        Me.Label23.TabIndex = 45
        Me.Label23.Text = "Bed Allow No"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.ForeColor = System.Drawing.Color.Gray
        Me.Label24.Location = New System.Drawing.Point(354, 86)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(77, 16)
        Me.Label24.TabIndex = 44
        Me.Label24.Text = "Admitt Date"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.ForeColor = System.Drawing.Color.Gray
        Me.Label25.Location = New System.Drawing.Point(354, 63)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(55, 16)
        Me.Label25.TabIndex = 43
        Me.Label25.Text = "Reg No"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.ForeColor = System.Drawing.Color.Gray
        Me.Label26.Location = New System.Drawing.Point(354, 39)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(34, 16)
        Me.Label26.TabIndex = 42
        Me.Label26.Text = "Dob"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.ForeColor = System.Drawing.Color.Gray
        Me.Label27.Location = New System.Drawing.Point(354, 16)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(53, 16)
        Me.Label27.TabIndex = 41
        Me.Label27.Text = "Gender"
        '
        'lblrelativename
        '
        Me.lblrelativename.AutoSize = True
        Me.lblrelativename.ForeColor = System.Drawing.Color.Gray
        Me.lblrelativename.Location = New System.Drawing.Point(121, 106)
        Me.lblrelativename.Name = "lblrelativename"
        Me.lblrelativename.Size = New System.Drawing.Size(12, 16)
        Me.lblrelativename.TabIndex = 40
        Me.lblrelativename.Text = "-"
        '
        'lblmobile
        '
        Me.lblmobile.AutoSize = True
        Me.lblmobile.ForeColor = System.Drawing.Color.Gray
        Me.lblmobile.Location = New System.Drawing.Point(121, 82)
        Me.lblmobile.Name = "lblmobile"
        Me.lblmobile.Size = New System.Drawing.Size(12, 16)
        Me.lblmobile.TabIndex = 39
        Me.lblmobile.Text = "-"
        '
        'lblrefby
        '
        Me.lblrefby.AutoSize = True
        Me.lblrefby.ForeColor = System.Drawing.Color.Gray
        Me.lblrefby.Location = New System.Drawing.Point(121, 60)
        Me.lblrefby.Name = "lblrefby"
        Me.lblrefby.Size = New System.Drawing.Size(12, 16)
        Me.lblrefby.TabIndex = 38
        Me.lblrefby.Text = "-"
        '
        'lbladdress
        '
        Me.lbladdress.AutoSize = True
        Me.lbladdress.ForeColor = System.Drawing.Color.Gray
        Me.lbladdress.Location = New System.Drawing.Point(122, 38)
        Me.lbladdress.Name = "lbladdress"
        Me.lbladdress.Size = New System.Drawing.Size(12, 16)
        Me.lbladdress.TabIndex = 37
        Me.lbladdress.Text = "-"
        '
        'lblpatient
        '
        Me.lblpatient.AutoSize = True
        Me.lblpatient.ForeColor = System.Drawing.Color.Gray
        Me.lblpatient.Location = New System.Drawing.Point(122, 16)
        Me.lblpatient.Name = "lblpatient"
        Me.lblpatient.Size = New System.Drawing.Size(12, 16)
        Me.lblpatient.TabIndex = 36
        Me.lblpatient.Text = "-"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(110, 106)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(11, 16)
        Me.Label6.TabIndex = 35
        Me.Label6.Text = ":"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(110, 83)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(11, 16)
        Me.Label11.TabIndex = 34
        Me.Label11.Text = ":"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(110, 60)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(11, 16)
        Me.Label10.TabIndex = 33
        Me.Label10.Text = ":"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(110, 36)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(11, 16)
        Me.Label9.TabIndex = 32
        Me.Label9.Text = ":"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(110, 13)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(11, 16)
        Me.Label8.TabIndex = 31
        Me.Label8.Text = ":"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Gray
        Me.Label7.Location = New System.Drawing.Point(7, 106)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(98, 16)
        Me.Label7.TabIndex = 30
        Me.Label7.Text = "Relative Name"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.Gray
        Me.Label13.Location = New System.Drawing.Point(7, 83)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(70, 16)
        Me.Label13.TabIndex = 29
        Me.Label13.Text = "Mobile No"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.Gray
        Me.Label14.Location = New System.Drawing.Point(7, 60)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(48, 16)
        Me.Label14.TabIndex = 28
        Me.Label14.Text = "Ref By"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.Color.Gray
        Me.Label15.Location = New System.Drawing.Point(7, 36)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(59, 16)
        Me.Label15.TabIndex = 27
        Me.Label15.Text = "Address"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.Gray
        Me.Label16.Location = New System.Drawing.Point(7, 13)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(89, 16)
        Me.Label16.TabIndex = 26
        Me.Label16.Text = "Patient Name"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(656, 456)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(50, 22)
        Me.TextBox1.TabIndex = 243
        Me.TextBox1.Text = "0.00"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(571, 458)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 18)
        Me.Label4.TabIndex = 242
        Me.Label4.Text = "No of Reg:"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(823, 456)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(76, 22)
        Me.TextBox2.TabIndex = 241
        Me.TextBox2.Text = "0.00"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(710, 458)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(111, 18)
        Me.Label5.TabIndex = 240
        Me.Label5.Text = "Total Paid Fee :"
        '
        'Button13
        '
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.Maroon
        Me.Button13.Location = New System.Drawing.Point(901, 454)
        Me.Button13.Margin = New System.Windows.Forms.Padding(4)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(116, 28)
        Me.Button13.TabIndex = 239
        Me.Button13.Text = "&Print . ."
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.Maroon
        Me.Button14.Location = New System.Drawing.Point(1016, 454)
        Me.Button14.Margin = New System.Windows.Forms.Padding(4)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(116, 28)
        Me.Button14.TabIndex = 238
        Me.Button14.Text = "&Excel . ."
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.ForeColor = System.Drawing.Color.Maroon
        Me.Button15.Location = New System.Drawing.Point(1131, 454)
        Me.Button15.Margin = New System.Windows.Forms.Padding(4)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(116, 28)
        Me.Button15.TabIndex = 237
        Me.Button15.Text = "&Back . ."
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ForeColor = System.Drawing.Color.Navy
        Me.Button12.Location = New System.Drawing.Point(531, 4)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(107, 30)
        Me.Button12.TabIndex = 17
        Me.Button12.Text = "Show ...."
        Me.Button12.UseVisualStyleBackColor = False
        '
        'DateTimePickerend
        '
        Me.DateTimePickerend.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePickerend.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePickerend.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerend.Location = New System.Drawing.Point(140, 5)
        Me.DateTimePickerend.Name = "DateTimePickerend"
        Me.DateTimePickerend.Size = New System.Drawing.Size(134, 29)
        Me.DateTimePickerend.TabIndex = 16
        '
        'datetimepickerstart
        '
        Me.datetimepickerstart.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datetimepickerstart.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datetimepickerstart.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.datetimepickerstart.Location = New System.Drawing.Point(4, 5)
        Me.datetimepickerstart.Name = "datetimepickerstart"
        Me.datetimepickerstart.Size = New System.Drawing.Size(134, 29)
        Me.datetimepickerstart.TabIndex = 15
        '
        'DataGridView1ipdpatient
        '
        Me.DataGridView1ipdpatient.AllowUserToAddRows = False
        Me.DataGridView1ipdpatient.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.DataGridView1ipdpatient.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1ipdpatient.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewButtonColumn1, Me.DataGridViewButtonColumn2, Me.Column18})
        Me.DataGridView1ipdpatient.GridColor = System.Drawing.Color.White
        Me.DataGridView1ipdpatient.Location = New System.Drawing.Point(3, 37)
        Me.DataGridView1ipdpatient.Name = "DataGridView1ipdpatient"
        Me.DataGridView1ipdpatient.RowHeadersVisible = False
        Me.DataGridView1ipdpatient.Size = New System.Drawing.Size(1244, 416)
        Me.DataGridView1ipdpatient.TabIndex = 6
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "Reg No"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.HeaderText = "Patient Name"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 121
        '
        'DataGridViewTextBoxColumn11
        '
        DataGridViewCellStyle5.Format = "dd-MM-yyyy"
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn11.HeaderText = "Admitt Dt"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.HeaderText = "No Days"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.HeaderText = "-"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Width = 70
        '
        'DataGridViewButtonColumn1
        '
        Me.DataGridViewButtonColumn1.HeaderText = "-"
        Me.DataGridViewButtonColumn1.Name = "DataGridViewButtonColumn1"
        Me.DataGridViewButtonColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewButtonColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewButtonColumn1.Width = 80
        '
        'DataGridViewButtonColumn2
        '
        Me.DataGridViewButtonColumn2.HeaderText = "-"
        Me.DataGridViewButtonColumn2.Name = "DataGridViewButtonColumn2"
        Me.DataGridViewButtonColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewButtonColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewButtonColumn2.Width = 80
        '
        'Column18
        '
        Me.Column18.HeaderText = "TPA Company Name"
        Me.Column18.Name = "Column18"
        Me.Column18.Width = 200
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Button20)
        Me.TabPage4.Controls.Add(Me.GroupBox1)
        Me.TabPage4.Controls.Add(Me.txttotalreg)
        Me.TabPage4.Controls.Add(Me.Label3)
        Me.TabPage4.Controls.Add(Me.txtpaidfee)
        Me.TabPage4.Controls.Add(Me.Label2)
        Me.TabPage4.Controls.Add(Me.Button8)
        Me.TabPage4.Controls.Add(Me.Button9)
        Me.TabPage4.Controls.Add(Me.Button10)
        Me.TabPage4.Controls.Add(Me.cmbsearchtypereg)
        Me.TabPage4.Controls.Add(Me.Label1)
        Me.TabPage4.Controls.Add(Me.Button11)
        Me.TabPage4.Controls.Add(Me.DateTimePicker1reg)
        Me.TabPage4.Controls.Add(Me.DateTimePicker2reg)
        Me.TabPage4.Controls.Add(Me.DataGridView1reg)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(1253, 645)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "TPA Registration . . . . "
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.ForeColor = System.Drawing.Color.Maroon
        Me.Button20.Location = New System.Drawing.Point(746, 7)
        Me.Button20.Margin = New System.Windows.Forms.Padding(4)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(97, 28)
        Me.Button20.TabIndex = 246
        Me.Button20.Text = "Today ......."
        Me.Button20.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.Label107)
        Me.GroupBox1.Controls.Add(Me.Label108)
        Me.GroupBox1.Controls.Add(Me.Label109)
        Me.GroupBox1.Controls.Add(Me.Label110)
        Me.GroupBox1.Controls.Add(Me.Label111)
        Me.GroupBox1.Controls.Add(Me.Label112)
        Me.GroupBox1.Controls.Add(Me.Label113)
        Me.GroupBox1.Controls.Add(Me.Label114)
        Me.GroupBox1.Controls.Add(Me.Label115)
        Me.GroupBox1.Controls.Add(Me.Label116)
        Me.GroupBox1.Controls.Add(Me.Label117)
        Me.GroupBox1.Controls.Add(Me.Label118)
        Me.GroupBox1.Controls.Add(Me.Label119)
        Me.GroupBox1.Controls.Add(Me.Label120)
        Me.GroupBox1.Controls.Add(Me.Label121)
        Me.GroupBox1.Controls.Add(Me.Label122)
        Me.GroupBox1.Controls.Add(Me.Label123)
        Me.GroupBox1.Controls.Add(Me.Label124)
        Me.GroupBox1.Controls.Add(Me.Label125)
        Me.GroupBox1.Controls.Add(Me.Label126)
        Me.GroupBox1.Controls.Add(Me.Label127)
        Me.GroupBox1.Controls.Add(Me.Label128)
        Me.GroupBox1.Controls.Add(Me.Label129)
        Me.GroupBox1.Controls.Add(Me.Label130)
        Me.GroupBox1.Controls.Add(Me.Label131)
        Me.GroupBox1.Controls.Add(Me.Label132)
        Me.GroupBox1.Controls.Add(Me.Label133)
        Me.GroupBox1.Controls.Add(Me.Label134)
        Me.GroupBox1.Controls.Add(Me.Label135)
        Me.GroupBox1.Controls.Add(Me.Label136)
        Me.GroupBox1.Controls.Add(Me.Label137)
        Me.GroupBox1.Controls.Add(Me.Label138)
        Me.GroupBox1.Controls.Add(Me.Label139)
        Me.GroupBox1.Controls.Add(Me.Label140)
        Me.GroupBox1.Controls.Add(Me.Label141)
        Me.GroupBox1.Controls.Add(Me.Label142)
        Me.GroupBox1.Controls.Add(Me.Label143)
        Me.GroupBox1.Controls.Add(Me.Label144)
        Me.GroupBox1.Controls.Add(Me.Label145)
        Me.GroupBox1.Controls.Add(Me.Label146)
        Me.GroupBox1.Controls.Add(Me.Label147)
        Me.GroupBox1.Controls.Add(Me.Label148)
        Me.GroupBox1.Controls.Add(Me.Label149)
        Me.GroupBox1.Controls.Add(Me.Label150)
        Me.GroupBox1.Controls.Add(Me.Label151)
        Me.GroupBox1.Controls.Add(Me.Label152)
        Me.GroupBox1.Controls.Add(Me.Label153)
        Me.GroupBox1.Controls.Add(Me.Label154)
        Me.GroupBox1.Controls.Add(Me.Label155)
        Me.GroupBox1.Controls.Add(Me.Label156)
        Me.GroupBox1.Controls.Add(Me.Label157)
        Me.GroupBox1.Controls.Add(Me.Label158)
        Me.GroupBox1.Controls.Add(Me.Label159)
        Me.GroupBox1.Controls.Add(Me.Label160)
        Me.GroupBox1.Controls.Add(Me.Label161)
        Me.GroupBox1.Controls.Add(Me.Label162)
        Me.GroupBox1.Controls.Add(Me.Label163)
        Me.GroupBox1.Controls.Add(Me.Label164)
        Me.GroupBox1.Controls.Add(Me.Label165)
        Me.GroupBox1.Controls.Add(Me.Label166)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 482)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(1247, 161)
        Me.GroupBox1.TabIndex = 245
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "-"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.ForeColor = System.Drawing.Color.Gray
        Me.Label107.Location = New System.Drawing.Point(969, 111)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(12, 16)
        Me.Label107.TabIndex = 85
        Me.Label107.Text = "-"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.ForeColor = System.Drawing.Color.Gray
        Me.Label108.Location = New System.Drawing.Point(969, 87)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(12, 16)
        Me.Label108.TabIndex = 84
        Me.Label108.Text = "-"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.ForeColor = System.Drawing.Color.Gray
        Me.Label109.Location = New System.Drawing.Point(969, 65)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(12, 16)
        Me.Label109.TabIndex = 83
        Me.Label109.Text = "-"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.ForeColor = System.Drawing.Color.Gray
        Me.Label110.Location = New System.Drawing.Point(970, 43)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(12, 16)
        Me.Label110.TabIndex = 82
        Me.Label110.Text = "-"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.ForeColor = System.Drawing.Color.Gray
        Me.Label111.Location = New System.Drawing.Point(970, 21)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(12, 16)
        Me.Label111.TabIndex = 81
        Me.Label111.Text = "-"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(958, 112)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(11, 16)
        Me.Label112.TabIndex = 80
        Me.Label112.Text = ":"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(958, 89)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(11, 16)
        Me.Label113.TabIndex = 79
        Me.Label113.Text = ":"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(958, 66)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(11, 16)
        Me.Label114.TabIndex = 78
        Me.Label114.Text = ":"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(958, 42)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(11, 16)
        Me.Label115.TabIndex = 77
        Me.Label115.Text = ":"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(958, 19)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(11, 16)
        Me.Label116.TabIndex = 76
        Me.Label116.Text = ":"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.ForeColor = System.Drawing.Color.Gray
        Me.Label117.Location = New System.Drawing.Point(855, 112)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(85, 16)
        Me.Label117.TabIndex = 75
        Me.Label117.Text = "Reg Cons Dr"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.ForeColor = System.Drawing.Color.Gray
        Me.Label118.Location = New System.Drawing.Point(855, 89)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(88, 16)
        Me.Label118.TabIndex = 74
        Me.Label118.Text = "Marital Status"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.ForeColor = System.Drawing.Color.Gray
        Me.Label119.Location = New System.Drawing.Point(855, 66)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(30, 16)
        Me.Label119.TabIndex = 73
        Me.Label119.Text = "City"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.ForeColor = System.Drawing.Color.Gray
        Me.Label120.Location = New System.Drawing.Point(855, 42)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(39, 16)
        Me.Label120.TabIndex = 72
        Me.Label120.Text = "State"
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.ForeColor = System.Drawing.Color.Gray
        Me.Label121.Location = New System.Drawing.Point(854, 19)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(56, 16)
        Me.Label121.TabIndex = 71
        Me.Label121.Text = "PRBPM"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.ForeColor = System.Drawing.Color.Gray
        Me.Label122.Location = New System.Drawing.Point(712, 111)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(12, 16)
        Me.Label122.TabIndex = 70
        Me.Label122.Text = "-"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.ForeColor = System.Drawing.Color.Gray
        Me.Label123.Location = New System.Drawing.Point(712, 87)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(12, 16)
        Me.Label123.TabIndex = 69
        Me.Label123.Text = "-"
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.ForeColor = System.Drawing.Color.Gray
        Me.Label124.Location = New System.Drawing.Point(712, 65)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(12, 16)
        Me.Label124.TabIndex = 68
        Me.Label124.Text = "-"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.ForeColor = System.Drawing.Color.Gray
        Me.Label125.Location = New System.Drawing.Point(713, 43)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(12, 16)
        Me.Label125.TabIndex = 67
        Me.Label125.Text = "-"
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.ForeColor = System.Drawing.Color.Gray
        Me.Label126.Location = New System.Drawing.Point(713, 21)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(12, 16)
        Me.Label126.TabIndex = 66
        Me.Label126.Text = "-"
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Location = New System.Drawing.Point(701, 111)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(11, 16)
        Me.Label127.TabIndex = 65
        Me.Label127.Text = ":"
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Location = New System.Drawing.Point(701, 88)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(11, 16)
        Me.Label128.TabIndex = 64
        Me.Label128.Text = ":"
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Location = New System.Drawing.Point(701, 65)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(11, 16)
        Me.Label129.TabIndex = 63
        Me.Label129.Text = ":"
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Location = New System.Drawing.Point(701, 41)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(11, 16)
        Me.Label130.TabIndex = 62
        Me.Label130.Text = ":"
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(701, 18)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(11, 16)
        Me.Label131.TabIndex = 61
        Me.Label131.Text = ":"
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.ForeColor = System.Drawing.Color.Gray
        Me.Label132.Location = New System.Drawing.Point(598, 111)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(40, 16)
        Me.Label132.TabIndex = 60
        Me.Label132.Text = "Spo2"
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.ForeColor = System.Drawing.Color.Gray
        Me.Label133.Location = New System.Drawing.Point(598, 88)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(47, 16)
        Me.Label133.TabIndex = 59
        Me.Label133.Text = "Height"
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.ForeColor = System.Drawing.Color.Gray
        Me.Label134.Location = New System.Drawing.Point(598, 65)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(50, 16)
        Me.Label134.TabIndex = 58
        Me.Label134.Text = "Weight"
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.ForeColor = System.Drawing.Color.Gray
        Me.Label135.Location = New System.Drawing.Point(598, 41)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(60, 16)
        Me.Label135.TabIndex = 57
        Me.Label135.Text = "Old/New"
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.ForeColor = System.Drawing.Color.Gray
        Me.Label136.Location = New System.Drawing.Point(598, 18)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(76, 16)
        Me.Label136.TabIndex = 56
        Me.Label136.Text = "Reg Bill No"
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.ForeColor = System.Drawing.Color.Gray
        Me.Label137.Location = New System.Drawing.Point(468, 109)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(12, 16)
        Me.Label137.TabIndex = 55
        Me.Label137.Text = "-"
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.ForeColor = System.Drawing.Color.Gray
        Me.Label138.Location = New System.Drawing.Point(468, 85)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(12, 16)
        Me.Label138.TabIndex = 54
        Me.Label138.Text = "-"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.ForeColor = System.Drawing.Color.Gray
        Me.Label139.Location = New System.Drawing.Point(468, 63)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(12, 16)
        Me.Label139.TabIndex = 53
        Me.Label139.Text = "-"
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.ForeColor = System.Drawing.Color.Gray
        Me.Label140.Location = New System.Drawing.Point(469, 41)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(12, 16)
        Me.Label140.TabIndex = 52
        Me.Label140.Text = "-"
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.ForeColor = System.Drawing.Color.Gray
        Me.Label141.Location = New System.Drawing.Point(469, 19)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(12, 16)
        Me.Label141.TabIndex = 51
        Me.Label141.Text = "-"
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Location = New System.Drawing.Point(457, 109)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(11, 16)
        Me.Label142.TabIndex = 50
        Me.Label142.Text = ":"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Location = New System.Drawing.Point(457, 86)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(11, 16)
        Me.Label143.TabIndex = 49
        Me.Label143.Text = ":"
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Location = New System.Drawing.Point(457, 63)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(11, 16)
        Me.Label144.TabIndex = 48
        Me.Label144.Text = ":"
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Location = New System.Drawing.Point(457, 39)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(11, 16)
        Me.Label145.TabIndex = 47
        Me.Label145.Text = ":"
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Location = New System.Drawing.Point(457, 16)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(11, 16)
        Me.Label146.TabIndex = 46
        Me.Label146.Text = ":"
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.ForeColor = System.Drawing.Color.Gray
        Me.Label147.Location = New System.Drawing.Point(354, 109)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(89, 16)
        Me.Label147.TabIndex = 45
        Me.Label147.Text = "Bed Allow No"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.ForeColor = System.Drawing.Color.Gray
        Me.Label148.Location = New System.Drawing.Point(354, 86)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(77, 16)
        Me.Label148.TabIndex = 44
        Me.Label148.Text = "Admitt Date"
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.ForeColor = System.Drawing.Color.Gray
        Me.Label149.Location = New System.Drawing.Point(354, 63)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(55, 16)
        Me.Label149.TabIndex = 43
        Me.Label149.Text = "Reg No"
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.ForeColor = System.Drawing.Color.Gray
        Me.Label150.Location = New System.Drawing.Point(354, 39)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(34, 16)
        Me.Label150.TabIndex = 42
        Me.Label150.Text = "Dob"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.ForeColor = System.Drawing.Color.Gray
        Me.Label151.Location = New System.Drawing.Point(354, 16)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(53, 16)
        Me.Label151.TabIndex = 41
        Me.Label151.Text = "Gender"
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.ForeColor = System.Drawing.Color.Gray
        Me.Label152.Location = New System.Drawing.Point(121, 106)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(12, 16)
        Me.Label152.TabIndex = 40
        Me.Label152.Text = "-"
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.ForeColor = System.Drawing.Color.Gray
        Me.Label153.Location = New System.Drawing.Point(121, 82)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(12, 16)
        Me.Label153.TabIndex = 39
        Me.Label153.Text = "-"
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.ForeColor = System.Drawing.Color.Gray
        Me.Label154.Location = New System.Drawing.Point(121, 60)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(12, 16)
        Me.Label154.TabIndex = 38
        Me.Label154.Text = "-"
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.ForeColor = System.Drawing.Color.Gray
        Me.Label155.Location = New System.Drawing.Point(122, 38)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(12, 16)
        Me.Label155.TabIndex = 37
        Me.Label155.Text = "-"
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.ForeColor = System.Drawing.Color.Gray
        Me.Label156.Location = New System.Drawing.Point(122, 16)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(12, 16)
        Me.Label156.TabIndex = 36
        Me.Label156.Text = "-"
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Location = New System.Drawing.Point(110, 106)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(11, 16)
        Me.Label157.TabIndex = 35
        Me.Label157.Text = ":"
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Location = New System.Drawing.Point(110, 83)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(11, 16)
        Me.Label158.TabIndex = 34
        Me.Label158.Text = ":"
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Location = New System.Drawing.Point(110, 60)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(11, 16)
        Me.Label159.TabIndex = 33
        Me.Label159.Text = ":"
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Location = New System.Drawing.Point(110, 36)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(11, 16)
        Me.Label160.TabIndex = 32
        Me.Label160.Text = ":"
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Location = New System.Drawing.Point(110, 13)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(11, 16)
        Me.Label161.TabIndex = 31
        Me.Label161.Text = ":"
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.ForeColor = System.Drawing.Color.Gray
        Me.Label162.Location = New System.Drawing.Point(7, 106)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(98, 16)
        Me.Label162.TabIndex = 30
        Me.Label162.Text = "Relative Name"
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.ForeColor = System.Drawing.Color.Gray
        Me.Label163.Location = New System.Drawing.Point(7, 83)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(70, 16)
        Me.Label163.TabIndex = 29
        Me.Label163.Text = "Mobile No"
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.ForeColor = System.Drawing.Color.Gray
        Me.Label164.Location = New System.Drawing.Point(7, 60)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(48, 16)
        Me.Label164.TabIndex = 28
        Me.Label164.Text = "Ref By"
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.ForeColor = System.Drawing.Color.Gray
        Me.Label165.Location = New System.Drawing.Point(7, 36)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(59, 16)
        Me.Label165.TabIndex = 27
        Me.Label165.Text = "Address"
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.ForeColor = System.Drawing.Color.Gray
        Me.Label166.Location = New System.Drawing.Point(7, 13)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(89, 16)
        Me.Label166.TabIndex = 26
        Me.Label166.Text = "Patient Name"
        '
        'txttotalreg
        '
        Me.txttotalreg.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txttotalreg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttotalreg.Location = New System.Drawing.Point(656, 456)
        Me.txttotalreg.Name = "txttotalreg"
        Me.txttotalreg.ReadOnly = True
        Me.txttotalreg.Size = New System.Drawing.Size(50, 22)
        Me.txttotalreg.TabIndex = 236
        Me.txttotalreg.Text = "0.00"
        Me.txttotalreg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(571, 459)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 18)
        Me.Label3.TabIndex = 235
        Me.Label3.Text = "No of Reg:"
        '
        'txtpaidfee
        '
        Me.txtpaidfee.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtpaidfee.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpaidfee.Location = New System.Drawing.Point(823, 456)
        Me.txtpaidfee.Name = "txtpaidfee"
        Me.txtpaidfee.ReadOnly = True
        Me.txtpaidfee.Size = New System.Drawing.Size(76, 22)
        Me.txtpaidfee.TabIndex = 234
        Me.txtpaidfee.Text = "0.00"
        Me.txtpaidfee.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(710, 458)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(111, 18)
        Me.Label2.TabIndex = 233
        Me.Label2.Text = "Total Paid Fee :"
        '
        'Button8
        '
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.Maroon
        Me.Button8.Location = New System.Drawing.Point(901, 452)
        Me.Button8.Margin = New System.Windows.Forms.Padding(4)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(116, 28)
        Me.Button8.TabIndex = 232
        Me.Button8.Text = "&Print . ."
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.Maroon
        Me.Button9.Location = New System.Drawing.Point(1016, 452)
        Me.Button9.Margin = New System.Windows.Forms.Padding(4)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(116, 28)
        Me.Button9.TabIndex = 231
        Me.Button9.Text = "&Excel . ."
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.Maroon
        Me.Button10.Location = New System.Drawing.Point(1131, 452)
        Me.Button10.Margin = New System.Windows.Forms.Padding(4)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(116, 28)
        Me.Button10.TabIndex = 230
        Me.Button10.Text = "&Back . ."
        Me.Button10.UseVisualStyleBackColor = True
        '
        'cmbsearchtypereg
        '
        Me.cmbsearchtypereg.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbsearchtypereg.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbsearchtypereg.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbsearchtypereg.ForeColor = System.Drawing.Color.Black
        Me.cmbsearchtypereg.FormattingEnabled = True
        Me.cmbsearchtypereg.Items.AddRange(New Object() {"ALL", "INSURANCE", "GOV"})
        Me.cmbsearchtypereg.Location = New System.Drawing.Point(404, 7)
        Me.cmbsearchtypereg.Margin = New System.Windows.Forms.Padding(6)
        Me.cmbsearchtypereg.Name = "cmbsearchtypereg"
        Me.cmbsearchtypereg.Size = New System.Drawing.Size(253, 28)
        Me.cmbsearchtypereg.TabIndex = 229
        Me.cmbsearchtypereg.Text = "ALL"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(124, 24)
        Me.Label1.TabIndex = 228
        Me.Label1.Text = "Date Range : "
        '
        'Button11
        '
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.Maroon
        Me.Button11.Location = New System.Drawing.Point(658, 7)
        Me.Button11.Margin = New System.Windows.Forms.Padding(4)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(87, 28)
        Me.Button11.TabIndex = 227
        Me.Button11.Text = "Show ......."
        Me.Button11.UseVisualStyleBackColor = True
        '
        'DateTimePicker1reg
        '
        Me.DateTimePicker1reg.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1reg.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1reg.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1reg.Location = New System.Drawing.Point(267, 6)
        Me.DateTimePicker1reg.Margin = New System.Windows.Forms.Padding(4)
        Me.DateTimePicker1reg.Name = "DateTimePicker1reg"
        Me.DateTimePicker1reg.Size = New System.Drawing.Size(135, 29)
        Me.DateTimePicker1reg.TabIndex = 226
        '
        'DateTimePicker2reg
        '
        Me.DateTimePicker2reg.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2reg.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2reg.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2reg.Location = New System.Drawing.Point(136, 6)
        Me.DateTimePicker2reg.Margin = New System.Windows.Forms.Padding(4)
        Me.DateTimePicker2reg.Name = "DateTimePicker2reg"
        Me.DateTimePicker2reg.Size = New System.Drawing.Size(129, 29)
        Me.DateTimePicker2reg.TabIndex = 225
        '
        'DataGridView1reg
        '
        Me.DataGridView1reg.AllowUserToAddRows = False
        Me.DataGridView1reg.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1reg.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1reg.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1reg.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn4, Me.Column10, Me.DataGridViewTextBoxColumn5, Me.Column11, Me.Column15, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.Column16, Me.Column17, Me.Column7})
        Me.DataGridView1reg.Location = New System.Drawing.Point(5, 38)
        Me.DataGridView1reg.Margin = New System.Windows.Forms.Padding(5)
        Me.DataGridView1reg.Name = "DataGridView1reg"
        Me.DataGridView1reg.ReadOnly = True
        Me.DataGridView1reg.RowHeadersVisible = False
        Me.DataGridView1reg.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToDisplayedHeaders
        Me.DataGridView1reg.Size = New System.Drawing.Size(1238, 412)
        Me.DataGridView1reg.TabIndex = 224
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.Frozen = True
        Me.DataGridViewTextBoxColumn1.HeaderText = "Reg No."
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 90
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle9.Format = "dd/MM/yyyy"
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn3.Frozen = True
        Me.DataGridViewTextBoxColumn3.HeaderText = "Reg Date"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 111
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.Frozen = True
        Me.DataGridViewTextBoxColumn2.HeaderText = "Bill No"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 80
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.Frozen = True
        Me.DataGridViewTextBoxColumn4.HeaderText = "Patient Name"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 141
        '
        'Column10
        '
        Me.Column10.HeaderText = "Age"
        Me.Column10.Name = "Column10"
        Me.Column10.ReadOnly = True
        Me.Column10.Width = 80
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "Address"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 121
        '
        'Column11
        '
        Me.Column11.HeaderText = "City"
        Me.Column11.Name = "Column11"
        Me.Column11.ReadOnly = True
        '
        'Column15
        '
        Me.Column15.HeaderText = "State"
        Me.Column15.Name = "Column15"
        Me.Column15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "Category (TPA)"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 131
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "Ref By"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 121
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "Consultant Dr Name"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 161
        '
        'Column16
        '
        Me.Column16.HeaderText = "Fee Receive"
        Me.Column16.Name = "Column16"
        Me.Column16.ReadOnly = True
        Me.Column16.Width = 121
        '
        'Column17
        '
        Me.Column17.HeaderText = "Patient type"
        Me.Column17.Name = "Column17"
        Me.Column17.ReadOnly = True
        Me.Column17.Width = 121
        '
        'Column7
        '
        Me.Column7.HeaderText = "User Name"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.Width = 121
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.Color.Gray
        Me.Label17.Location = New System.Drawing.Point(969, 111)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(10, 13)
        Me.Label17.TabIndex = 85
        Me.Label17.Text = "-"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.ForeColor = System.Drawing.Color.Gray
        Me.Label28.Location = New System.Drawing.Point(969, 87)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(10, 13)
        Me.Label28.TabIndex = 84
        Me.Label28.Text = "-"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.ForeColor = System.Drawing.Color.Gray
        Me.Label29.Location = New System.Drawing.Point(969, 65)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(10, 13)
        Me.Label29.TabIndex = 83
        Me.Label29.Text = "-"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.ForeColor = System.Drawing.Color.Gray
        Me.Label30.Location = New System.Drawing.Point(970, 43)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(10, 13)
        Me.Label30.TabIndex = 82
        Me.Label30.Text = "-"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.ForeColor = System.Drawing.Color.Gray
        Me.Label31.Location = New System.Drawing.Point(970, 21)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(10, 13)
        Me.Label31.TabIndex = 81
        Me.Label31.Text = "-"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(958, 112)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(10, 13)
        Me.Label52.TabIndex = 80
        Me.Label52.Text = ":"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(958, 89)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(10, 13)
        Me.Label53.TabIndex = 79
        Me.Label53.Text = ":"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(958, 66)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(10, 13)
        Me.Label54.TabIndex = 78
        Me.Label54.Text = ":"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(958, 42)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(10, 13)
        Me.Label55.TabIndex = 77
        Me.Label55.Text = ":"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(958, 19)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(10, 13)
        Me.Label56.TabIndex = 76
        Me.Label56.Text = ":"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.ForeColor = System.Drawing.Color.Gray
        Me.Label57.Location = New System.Drawing.Point(855, 112)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(68, 13)
        Me.Label57.TabIndex = 75
        Me.Label57.Text = "Reg Cons Dr"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.ForeColor = System.Drawing.Color.Gray
        Me.Label58.Location = New System.Drawing.Point(855, 89)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(71, 13)
        Me.Label58.TabIndex = 74
        Me.Label58.Text = "Marital Status"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.ForeColor = System.Drawing.Color.Gray
        Me.Label59.Location = New System.Drawing.Point(855, 66)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(24, 13)
        Me.Label59.TabIndex = 73
        Me.Label59.Text = "City"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.ForeColor = System.Drawing.Color.Gray
        Me.Label60.Location = New System.Drawing.Point(855, 42)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(32, 13)
        Me.Label60.TabIndex = 72
        Me.Label60.Text = "State"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.ForeColor = System.Drawing.Color.Gray
        Me.Label61.Location = New System.Drawing.Point(854, 19)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(45, 13)
        Me.Label61.TabIndex = 71
        Me.Label61.Text = "PRBPM"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.ForeColor = System.Drawing.Color.Gray
        Me.Label62.Location = New System.Drawing.Point(712, 111)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(10, 13)
        Me.Label62.TabIndex = 70
        Me.Label62.Text = "-"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.ForeColor = System.Drawing.Color.Gray
        Me.Label63.Location = New System.Drawing.Point(712, 87)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(10, 13)
        Me.Label63.TabIndex = 69
        Me.Label63.Text = "-"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.ForeColor = System.Drawing.Color.Gray
        Me.Label64.Location = New System.Drawing.Point(712, 65)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(10, 13)
        Me.Label64.TabIndex = 68
        Me.Label64.Text = "-"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.ForeColor = System.Drawing.Color.Gray
        Me.Label65.Location = New System.Drawing.Point(713, 43)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(10, 13)
        Me.Label65.TabIndex = 67
        Me.Label65.Text = "-"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.ForeColor = System.Drawing.Color.Gray
        Me.Label66.Location = New System.Drawing.Point(713, 21)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(10, 13)
        Me.Label66.TabIndex = 66
        Me.Label66.Text = "-"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(701, 111)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(10, 13)
        Me.Label67.TabIndex = 65
        Me.Label67.Text = ":"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(701, 88)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(10, 13)
        Me.Label68.TabIndex = 64
        Me.Label68.Text = ":"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(701, 65)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(10, 13)
        Me.Label69.TabIndex = 63
        Me.Label69.Text = ":"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(701, 41)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(10, 13)
        Me.Label70.TabIndex = 62
        Me.Label70.Text = ":"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(701, 18)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(10, 13)
        Me.Label71.TabIndex = 61
        Me.Label71.Text = ":"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.ForeColor = System.Drawing.Color.Gray
        Me.Label72.Location = New System.Drawing.Point(598, 111)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(32, 13)
        Me.Label72.TabIndex = 60
        Me.Label72.Text = "Spo2"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.ForeColor = System.Drawing.Color.Gray
        Me.Label73.Location = New System.Drawing.Point(598, 88)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(38, 13)
        Me.Label73.TabIndex = 59
        Me.Label73.Text = "Height"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.ForeColor = System.Drawing.Color.Gray
        Me.Label74.Location = New System.Drawing.Point(598, 65)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(41, 13)
        Me.Label74.TabIndex = 58
        Me.Label74.Text = "Weight"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.ForeColor = System.Drawing.Color.Gray
        Me.Label75.Location = New System.Drawing.Point(598, 41)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(50, 13)
        Me.Label75.TabIndex = 57
        Me.Label75.Text = "Old/New"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.ForeColor = System.Drawing.Color.Gray
        Me.Label76.Location = New System.Drawing.Point(598, 18)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(60, 13)
        Me.Label76.TabIndex = 56
        Me.Label76.Text = "Reg Bill No"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.ForeColor = System.Drawing.Color.Gray
        Me.Label77.Location = New System.Drawing.Point(468, 109)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(10, 13)
        Me.Label77.TabIndex = 55
        Me.Label77.Text = "-"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.ForeColor = System.Drawing.Color.Gray
        Me.Label78.Location = New System.Drawing.Point(468, 85)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(10, 13)
        Me.Label78.TabIndex = 54
        Me.Label78.Text = "-"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.ForeColor = System.Drawing.Color.Gray
        Me.Label79.Location = New System.Drawing.Point(468, 63)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(10, 13)
        Me.Label79.TabIndex = 53
        Me.Label79.Text = "-"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.ForeColor = System.Drawing.Color.Gray
        Me.Label80.Location = New System.Drawing.Point(469, 41)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(10, 13)
        Me.Label80.TabIndex = 52
        Me.Label80.Text = "-"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.ForeColor = System.Drawing.Color.Gray
        Me.Label81.Location = New System.Drawing.Point(469, 19)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(10, 13)
        Me.Label81.TabIndex = 51
        Me.Label81.Text = "-"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(457, 109)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(10, 13)
        Me.Label82.TabIndex = 50
        Me.Label82.Text = ":"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(457, 86)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(10, 13)
        Me.Label83.TabIndex = 49
        Me.Label83.Text = ":"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(457, 63)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(10, 13)
        Me.Label84.TabIndex = 48
        Me.Label84.Text = ":"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(457, 39)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(10, 13)
        Me.Label85.TabIndex = 47
        Me.Label85.Text = ":"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(457, 16)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(10, 13)
        Me.Label86.TabIndex = 46
        Me.Label86.Text = ":"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.ForeColor = System.Drawing.Color.Gray
        Me.Label87.Location = New System.Drawing.Point(354, 109)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(71, 13)
        Me.Label87.TabIndex = 45
        Me.Label87.Text = "Bed Allow No"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.ForeColor = System.Drawing.Color.Gray
        Me.Label88.Location = New System.Drawing.Point(354, 86)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(62, 13)
        Me.Label88.TabIndex = 44
        Me.Label88.Text = "Admitt Date"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.ForeColor = System.Drawing.Color.Gray
        Me.Label89.Location = New System.Drawing.Point(354, 63)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(44, 13)
        Me.Label89.TabIndex = 43
        Me.Label89.Text = "Reg No"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.ForeColor = System.Drawing.Color.Gray
        Me.Label90.Location = New System.Drawing.Point(354, 39)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(27, 13)
        Me.Label90.TabIndex = 42
        Me.Label90.Text = "Dob"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.ForeColor = System.Drawing.Color.Gray
        Me.Label91.Location = New System.Drawing.Point(354, 16)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(42, 13)
        Me.Label91.TabIndex = 41
        Me.Label91.Text = "Gender"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.ForeColor = System.Drawing.Color.Gray
        Me.Label92.Location = New System.Drawing.Point(121, 106)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(10, 13)
        Me.Label92.TabIndex = 40
        Me.Label92.Text = "-"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.ForeColor = System.Drawing.Color.Gray
        Me.Label93.Location = New System.Drawing.Point(121, 82)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(10, 13)
        Me.Label93.TabIndex = 39
        Me.Label93.Text = "-"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.ForeColor = System.Drawing.Color.Gray
        Me.Label94.Location = New System.Drawing.Point(121, 60)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(10, 13)
        Me.Label94.TabIndex = 38
        Me.Label94.Text = "-"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.ForeColor = System.Drawing.Color.Gray
        Me.Label95.Location = New System.Drawing.Point(122, 38)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(10, 13)
        Me.Label95.TabIndex = 37
        Me.Label95.Text = "-"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.ForeColor = System.Drawing.Color.Gray
        Me.Label96.Location = New System.Drawing.Point(122, 16)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(10, 13)
        Me.Label96.TabIndex = 36
        Me.Label96.Text = "-"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(110, 106)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(10, 13)
        Me.Label97.TabIndex = 35
        Me.Label97.Text = ":"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(110, 83)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(10, 13)
        Me.Label98.TabIndex = 34
        Me.Label98.Text = ":"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(110, 60)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(10, 13)
        Me.Label99.TabIndex = 33
        Me.Label99.Text = ":"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(110, 36)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(10, 13)
        Me.Label100.TabIndex = 32
        Me.Label100.Text = ":"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(110, 13)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(10, 13)
        Me.Label101.TabIndex = 31
        Me.Label101.Text = ":"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.ForeColor = System.Drawing.Color.Gray
        Me.Label102.Location = New System.Drawing.Point(7, 106)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(77, 13)
        Me.Label102.TabIndex = 30
        Me.Label102.Text = "Relative Name"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.ForeColor = System.Drawing.Color.Gray
        Me.Label103.Location = New System.Drawing.Point(7, 83)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(55, 13)
        Me.Label103.TabIndex = 29
        Me.Label103.Text = "Mobile No"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.ForeColor = System.Drawing.Color.Gray
        Me.Label104.Location = New System.Drawing.Point(7, 60)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(39, 13)
        Me.Label104.TabIndex = 28
        Me.Label104.Text = "Ref By"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.ForeColor = System.Drawing.Color.Gray
        Me.Label105.Location = New System.Drawing.Point(7, 36)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(45, 13)
        Me.Label105.TabIndex = 27
        Me.Label105.Text = "Address"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.ForeColor = System.Drawing.Color.Gray
        Me.Label106.Location = New System.Drawing.Point(7, 13)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(71, 13)
        Me.Label106.TabIndex = 26
        Me.Label106.Text = "Patient Name"
        '
        'insuranceaayushmanreport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ClientSize = New System.Drawing.Size(1306, 678)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "insuranceaayushmanreport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "insuranceaayushmanreport( TPA - Third Party Insurance)"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.DataGridView1insuranceaayshman, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.DataGridView1ipdpatient, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DataGridView1reg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
