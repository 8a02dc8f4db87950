Partial Class testreportform
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbltestname = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblasc1 = New System.Windows.Forms.Label()
        Me.lblp1 = New System.Windows.Forms.Label()
        Me.lblnormal1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblasc2 = New System.Windows.Forms.Label()
        Me.lblnormal2 = New System.Windows.Forms.Label()
        Me.lblp2 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.lblasc3 = New System.Windows.Forms.Label()
        Me.lblnormal3 = New System.Windows.Forms.Label()
        Me.lblp3 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.lblasc4 = New System.Windows.Forms.Label()
        Me.lblnormal4 = New System.Windows.Forms.Label()
        Me.lblp4 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.lblasc8 = New System.Windows.Forms.Label()
        Me.lblnormal8 = New System.Windows.Forms.Label()
        Me.lblp8 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.lblasc7 = New System.Windows.Forms.Label()
        Me.lblnormal7 = New System.Windows.Forms.Label()
        Me.lblp7 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.lblasc6 = New System.Windows.Forms.Label()
        Me.lblnormal6 = New System.Windows.Forms.Label()
        Me.lblp6 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.lblasc5 = New System.Windows.Forms.Label()
        Me.lblnormal5 = New System.Windows.Forms.Label()
        Me.lblp5 = New System.Windows.Forms.Label()
        Me.GroupBox1616 = New System.Windows.Forms.GroupBox()
        Me.lblasc16 = New System.Windows.Forms.Label()
        Me.lblnormal16 = New System.Windows.Forms.Label()
        Me.lblp16 = New System.Windows.Forms.Label()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.lbl12 = New System.Windows.Forms.Label()
        Me.lblnormal12 = New System.Windows.Forms.Label()
        Me.lblp12 = New System.Windows.Forms.Label()
        Me.GroupBox1515 = New System.Windows.Forms.GroupBox()
        Me.lblasc15 = New System.Windows.Forms.Label()
        Me.lblnormal15 = New System.Windows.Forms.Label()
        Me.lblp15 = New System.Windows.Forms.Label()
        Me.GroupBox1111 = New System.Windows.Forms.GroupBox()
        Me.lblasc11 = New System.Windows.Forms.Label()
        Me.lblnormal11 = New System.Windows.Forms.Label()
        Me.lblp11 = New System.Windows.Forms.Label()
        Me.GroupBox1414 = New System.Windows.Forms.GroupBox()
        Me.lblasc14 = New System.Windows.Forms.Label()
        Me.lblnormal14 = New System.Windows.Forms.Label()
        Me.lblp14 = New System.Windows.Forms.Label()
        Me.GroupBox1010 = New System.Windows.Forms.GroupBox()
        Me.lblasc10 = New System.Windows.Forms.Label()
        Me.lblnormal10 = New System.Windows.Forms.Label()
        Me.lblp10 = New System.Windows.Forms.Label()
        Me.GroupBox1313 = New System.Windows.Forms.GroupBox()
        Me.lbl13 = New System.Windows.Forms.Label()
        Me.lblnormal13 = New System.Windows.Forms.Label()
        Me.lblp13 = New System.Windows.Forms.Label()
        Me.GroupBox99 = New System.Windows.Forms.GroupBox()
        Me.lblasc9 = New System.Windows.Forms.Label()
        Me.lblnormal9 = New System.Windows.Forms.Label()
        Me.lblp9 = New System.Windows.Forms.Label()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.lblasc17 = New System.Windows.Forms.Label()
        Me.lblnormal17 = New System.Windows.Forms.Label()
        Me.lblp17 = New System.Windows.Forms.Label()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.lblasc18 = New System.Windows.Forms.Label()
        Me.lblnormal18 = New System.Windows.Forms.Label()
        Me.lblp18 = New System.Windows.Forms.Label()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.lblasc19 = New System.Windows.Forms.Label()
        Me.lblnormal19 = New System.Windows.Forms.Label()
        Me.lblp19 = New System.Windows.Forms.Label()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.lblasc20 = New System.Windows.Forms.Label()
        Me.lblnormal20 = New System.Windows.Forms.Label()
        Me.lblp20 = New System.Windows.Forms.Label()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.lblasc21 = New System.Windows.Forms.Label()
        Me.lblnormal21 = New System.Windows.Forms.Label()
        Me.lblp21 = New System.Windows.Forms.Label()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.lblasc22 = New System.Windows.Forms.Label()
        Me.lblnormal22 = New System.Windows.Forms.Label()
        Me.lblp22 = New System.Windows.Forms.Label()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.lblasc23 = New System.Windows.Forms.Label()
        Me.lblnormal23 = New System.Windows.Forms.Label()
        Me.lblp23 = New System.Windows.Forms.Label()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.lblasc24 = New System.Windows.Forms.Label()
        Me.lblnormal24 = New System.Windows.Forms.Label()
        Me.lblp24 = New System.Windows.Forms.Label()
        Me.GroupBox25 = New System.Windows.Forms.GroupBox()
        Me.lblasc25 = New System.Windows.Forms.Label()
        Me.lblnormal25 = New System.Windows.Forms.Label()
        Me.lblp25 = New System.Windows.Forms.Label()
        Me.GroupBox26 = New System.Windows.Forms.GroupBox()
        Me.lblasc26 = New System.Windows.Forms.Label()
        Me.lblnormal26 = New System.Windows.Forms.Label()
        Me.lblp26 = New System.Windows.Forms.Label()
        Me.GroupBox27 = New System.Windows.Forms.GroupBox()
        Me.lblasc27 = New System.Windows.Forms.Label()
        Me.lblnormal27 = New System.Windows.Forms.Label()
        Me.lblp27 = New System.Windows.Forms.Label()
        Me.GroupBox28 = New System.Windows.Forms.GroupBox()
        Me.lblasc28 = New System.Windows.Forms.Label()
        Me.lblnormal28 = New System.Windows.Forms.Label()
        Me.lblp28 = New System.Windows.Forms.Label()
        Me.GroupBox29 = New System.Windows.Forms.GroupBox()
        Me.lblasc29 = New System.Windows.Forms.Label()
        Me.lblnormal29 = New System.Windows.Forms.Label()
        Me.lblp29 = New System.Windows.Forms.Label()
        Me.GroupBox30 = New System.Windows.Forms.GroupBox()
        Me.lblasc30 = New System.Windows.Forms.Label()
        Me.lblnormal30 = New System.Windows.Forms.Label()
        Me.lblp30 = New System.Windows.Forms.Label()
        Me.GroupBox31 = New System.Windows.Forms.GroupBox()
        Me.lblasc31 = New System.Windows.Forms.Label()
        Me.lblnormal31 = New System.Windows.Forms.Label()
        Me.lblp31 = New System.Windows.Forms.Label()
        Me.GroupBox32 = New System.Windows.Forms.GroupBox()
        Me.lblasc32 = New System.Windows.Forms.Label()
        Me.lblnormal32 = New System.Windows.Forms.Label()
        Me.lblp32 = New System.Windows.Forms.Label()
        Me.GroupBox33 = New System.Windows.Forms.GroupBox()
        Me.lblasc33 = New System.Windows.Forms.Label()
        Me.lblnormal33 = New System.Windows.Forms.Label()
        Me.lblp33 = New System.Windows.Forms.Label()
        Me.GroupBox34 = New System.Windows.Forms.GroupBox()
        Me.lblasc34 = New System.Windows.Forms.Label()
        Me.lblnormal34 = New System.Windows.Forms.Label()
        Me.lblp34 = New System.Windows.Forms.Label()
        Me.GroupBox35 = New System.Windows.Forms.GroupBox()
        Me.lblasc35 = New System.Windows.Forms.Label()
        Me.lblnormal35 = New System.Windows.Forms.Label()
        Me.lblp35 = New System.Windows.Forms.Label()
        Me.GroupBox36 = New System.Windows.Forms.GroupBox()
        Me.lblasc36 = New System.Windows.Forms.Label()
        Me.lblnormal36 = New System.Windows.Forms.Label()
        Me.lblp36 = New System.Windows.Forms.Label()
        Me.GroupBox37 = New System.Windows.Forms.GroupBox()
        Me.lblasc37 = New System.Windows.Forms.Label()
        Me.lblnormal37 = New System.Windows.Forms.Label()
        Me.lblp37 = New System.Windows.Forms.Label()
        Me.GroupBox38 = New System.Windows.Forms.GroupBox()
        Me.lblasc38 = New System.Windows.Forms.Label()
        Me.lblnormal38 = New System.Windows.Forms.Label()
        Me.lblp38 = New System.Windows.Forms.Label()
        Me.GroupBox39 = New System.Windows.Forms.GroupBox()
        Me.lblasc39 = New System.Windows.Forms.Label()
        Me.lblnormal39 = New System.Windows.Forms.Label()
        Me.lblp39 = New System.Windows.Forms.Label()
        Me.GroupBox40 = New System.Windows.Forms.GroupBox()
        Me.lblasc40 = New System.Windows.Forms.Label()
        Me.lblnormal40 = New System.Windows.Forms.Label()
        Me.lblp40 = New System.Windows.Forms.Label()
        Me.GroupBox41 = New System.Windows.Forms.GroupBox()
        Me.lblasc41 = New System.Windows.Forms.Label()
        Me.lblnormal41 = New System.Windows.Forms.Label()
        Me.lblp41 = New System.Windows.Forms.Label()
        Me.GroupBox42 = New System.Windows.Forms.GroupBox()
        Me.lblasc42 = New System.Windows.Forms.Label()
        Me.lblnormal42 = New System.Windows.Forms.Label()
        Me.lblp42 = New System.Windows.Forms.Label()
        Me.GroupBox43 = New System.Windows.Forms.GroupBox()
        Me.lblasc43 = New System.Windows.Forms.Label()
        Me.lblnormal43 = New System.Windows.Forms.Label()
        Me.lblp43 = New System.Windows.Forms.Label()
        Me.GroupBox44 = New System.Windows.Forms.GroupBox()
        Me.lblasc44 = New System.Windows.Forms.Label()
        Me.lblnormal44 = New System.Windows.Forms.Label()
        Me.lblp44 = New System.Windows.Forms.Label()
        Me.GroupBox45 = New System.Windows.Forms.GroupBox()
        Me.lblasc45 = New System.Windows.Forms.Label()
        Me.lblnormal45 = New System.Windows.Forms.Label()
        Me.lblp45 = New System.Windows.Forms.Label()
        Me.GroupBox46 = New System.Windows.Forms.GroupBox()
        Me.lblasc46 = New System.Windows.Forms.Label()
        Me.lblnormal46 = New System.Windows.Forms.Label()
        Me.lblp46 = New System.Windows.Forms.Label()
        Me.GroupBox47 = New System.Windows.Forms.GroupBox()
        Me.lblasc47 = New System.Windows.Forms.Label()
        Me.lblnormal47 = New System.Windows.Forms.Label()
        Me.lblp47 = New System.Windows.Forms.Label()
        Me.GroupBox48 = New System.Windows.Forms.GroupBox()
        Me.lblasc48 = New System.Windows.Forms.Label()
        Me.lblnormal48 = New System.Windows.Forms.Label()
        Me.lblp48 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.cmbrst1 = New System.Windows.Forms.TextBox()
        Me.lbl21cmbrst1 = New System.Windows.Forms.Label()
        Me.cmbrst2 = New System.Windows.Forms.TextBox()
        Me.lbl21cmbrst2 = New System.Windows.Forms.Label()
        Me.cmbrst3 = New System.Windows.Forms.TextBox()
        Me.lbl21cmbrst3 = New System.Windows.Forms.Label()
        Me.cmbrst4 = New System.Windows.Forms.TextBox()
        Me.lbl21cmbrst4 = New System.Windows.Forms.Label()
        Me.cmbrst8 = New System.Windows.Forms.TextBox()
        Me.lbl21cmbrst8 = New System.Windows.Forms.Label()
        Me.cmbrst7 = New System.Windows.Forms.TextBox()
        Me.lbl21cmbrst7 = New System.Windows.Forms.Label()
        Me.cmbrst6 = New System.Windows.Forms.TextBox()
        Me.lbl21cmbrst6 = New System.Windows.Forms.Label()
        Me.cmbrst5 = New System.Windows.Forms.TextBox()
        Me.lbl21cmbrst5 = New System.Windows.Forms.Label()
        Me.cmbrst16 = New System.Windows.Forms.TextBox()
        Me.lbl21cmbrst16 = New System.Windows.Forms.Label()
        Me.cmbrst12 = New System.Windows.Forms.TextBox()
        Me.lbl21cmbrst12 = New System.Windows.Forms.Label()
        Me.cmbrst15 = New System.Windows.Forms.TextBox()
        Me.lbl21cmbrst15 = New System.Windows.Forms.Label()
        Me.cmbrst11 = New System.Windows.Forms.TextBox()
        Me.lbl21cmbrst11 = New System.Windows.Forms.Label()
        Me.cmbrst14 = New System.Windows.Forms.TextBox()
        Me.lbl21cmbrst14 = New System.Windows.Forms.Label()
        Me.cmbrst10 = New System.Windows.Forms.TextBox()
        Me.lbl21cmbrst10 = New System.Windows.Forms.Label()
        Me.cmbrst13 = New System.Windows.Forms.TextBox()
        Me.lbl21cmbrst13 = New System.Windows.Forms.Label()
        Me.cmbrst9 = New System.Windows.Forms.TextBox()
        Me.lbl21cmbrst9 = New System.Windows.Forms.Label()
        Me.cmbrst17 = New System.Windows.Forms.TextBox()
        Me.lbl21cmbrst17 = New System.Windows.Forms.Label()
        Me.cmbrst18 = New System.Windows.Forms.TextBox()
        Me.lbl21cmbrst18 = New System.Windows.Forms.Label()
        Me.cmbrst19 = New System.Windows.Forms.TextBox()
        Me.lbl21cmbrst19 = New System.Windows.Forms.Label()
        Me.cmbrst20 = New System.Windows.Forms.TextBox()
        Me.lbl21cmbrst20 = New System.Windows.Forms.Label()
        Me.cmbrst21 = New System.Windows.Forms.TextBox()
        Me.lbl21cmbrst21 = New System.Windows.Forms.Label()
        Me.cmbrst22 = New System.Windows.Forms.TextBox()
        Me.lbl21cmbrst22 = New System.Windows.Forms.Label()
        Me.cmbrst23 = New System.Windows.Forms.TextBox()
        Me.lbl21cmbrst23 = New System.Windows.Forms.Label()
        Me.cmbrst24 = New System.Windows.Forms.TextBox()
        Me.lbl21cmbrst24 = New System.Windows.Forms.Label()
        Me.cmbrst26 = New System.Windows.Forms.TextBox()
        Me.lbl21cmbrst26 = New System.Windows.Forms.Label()
        Me.cmbrst25 = New System.Windows.Forms.TextBox()
        Me.lbl21cmbrst25 = New System.Windows.Forms.Label()
        Me.cmbrst27 = New System.Windows.Forms.TextBox()
        Me.lbl21cmbrst27 = New System.Windows.Forms.Label()
        Me.cmbrst28 = New System.Windows.Forms.TextBox()
        Me.lbl21cmbrst28 = New System.Windows.Forms.Label()
        Me.cmbrst29 = New System.Windows.Forms.TextBox()
        Me.lbl21cmbrst29 = New System.Windows.Forms.Label()
        Me.cmbrst30 = New System.Windows.Forms.TextBox()
        Me.lbl21cmbrst30 = New System.Windows.Forms.Label()
        Me.cmbrst31 = New System.Windows.Forms.TextBox()
        Me.lbl21cmbrst31 = New System.Windows.Forms.Label()
        Me.cmbrst32 = New System.Windows.Forms.TextBox()
        Me.lbl21cmbrst32 = New System.Windows.Forms.Label()
        Me.cmbrst33 = New System.Windows.Forms.TextBox()
        Me.lbl21cmbrst33 = New System.Windows.Forms.Label()
        Me.cmbrst34 = New System.Windows.Forms.TextBox()
        Me.lbl21cmbrst34 = New System.Windows.Forms.Label()
        Me.cmbrst35 = New System.Windows.Forms.TextBox()
        Me.lbl21cmbrst35 = New System.Windows.Forms.Label()
        Me.cmbrst36 = New System.Windows.Forms.TextBox()
        Me.lbl21cmbrst36 = New System.Windows.Forms.Label()
        Me.cmbrst37 = New System.Windows.Forms.TextBox()
        Me.lbl21cmbrst37 = New System.Windows.Forms.Label()
        Me.cmbrst38 = New System.Windows.Forms.TextBox()
        Me.lbl21cmbrst38 = New System.Windows.Forms.Label()
        Me.cmbrst39 = New System.Windows.Forms.TextBox()
        Me.lbl21cmbrst39 = New System.Windows.Forms.Label()
        Me.cmbrst40 = New System.Windows.Forms.TextBox()
        Me.lbl21cmbrst40 = New System.Windows.Forms.Label()
        Me.cmbrst41 = New System.Windows.Forms.TextBox()
        Me.lbl21cmbrst41 = New System.Windows.Forms.Label()
        Me.cmbrst42 = New System.Windows.Forms.TextBox()
        Me.lbl21cmbrst42 = New System.Windows.Forms.Label()
        Me.cmbrst43 = New System.Windows.Forms.TextBox()
        Me.lbl21cmbrst43 = New System.Windows.Forms.Label()
        Me.cmbrst44 = New System.Windows.Forms.TextBox()
        Me.lbl21cmbrst44 = New System.Windows.Forms.Label()
        Me.cmbrst45 = New System.Windows.Forms.TextBox()
        Me.lbl21cmbrst45 = New System.Windows.Forms.Label()
        Me.cmbrst46 = New System.Windows.Forms.TextBox()
        Me.lbl21cmbrst46 = New System.Windows.Forms.Label()
        Me.cmbrst47 = New System.Windows.Forms.TextBox()
        Me.lbl21cmbrst47 = New System.Windows.Forms.Label()
        Me.cmbrst48 = New System.Windows.Forms.TextBox()
        Me.lbl21cmbrst48 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.chkaskprintonebyone = New System.Windows.Forms.CheckBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.combobox0 = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.ComboBox15 = New System.Windows.Forms.ComboBox()
        Me.ComboBox11 = New System.Windows.Forms.ComboBox()
        Me.ComboBox14 = New System.Windows.Forms.ComboBox()
        Me.ComboBox10 = New System.Windows.Forms.ComboBox()
        Me.ComboBox13 = New System.Windows.Forms.ComboBox()
        Me.ComboBox9 = New System.Windows.Forms.ComboBox()
        Me.ComboBox12 = New System.Windows.Forms.ComboBox()
        Me.ComboBox8 = New System.Windows.Forms.ComboBox()
        Me.ComboBox16 = New System.Windows.Forms.ComboBox()
        Me.ComboBox17 = New System.Windows.Forms.ComboBox()
        Me.ComboBox18 = New System.Windows.Forms.ComboBox()
        Me.ComboBox19 = New System.Windows.Forms.ComboBox()
        Me.ComboBox20 = New System.Windows.Forms.ComboBox()
        Me.txthbper = New System.Windows.Forms.TextBox()
        Me.lbl21txthbper = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.chkautonexttest = New System.Windows.Forms.CheckBox()
        Me.lbltesttitlename = New System.Windows.Forms.Label()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cmbdefultvalue = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbdefultvalue = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox1616.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox1515.SuspendLayout()
        Me.GroupBox1111.SuspendLayout()
        Me.GroupBox1414.SuspendLayout()
        Me.GroupBox1010.SuspendLayout()
        Me.GroupBox1313.SuspendLayout()
        Me.GroupBox99.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.GroupBox32.SuspendLayout()
        Me.GroupBox33.SuspendLayout()
        Me.GroupBox34.SuspendLayout()
        Me.GroupBox35.SuspendLayout()
        Me.GroupBox36.SuspendLayout()
        Me.GroupBox37.SuspendLayout()
        Me.GroupBox38.SuspendLayout()
        Me.GroupBox39.SuspendLayout()
        Me.GroupBox40.SuspendLayout()
        Me.GroupBox41.SuspendLayout()
        Me.GroupBox42.SuspendLayout()
        Me.GroupBox43.SuspendLayout()
        Me.GroupBox44.SuspendLayout()
        Me.GroupBox45.SuspendLayout()
        Me.GroupBox46.SuspendLayout()
        Me.GroupBox47.SuspendLayout()
        Me.GroupBox48.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbltestname
        '
        Me.lbltestname.Location = New System.Drawing.Point(10, 8)
        Me.lbltestname.Name = "lbltestname"
        Me.lbltestname.Size = New System.Drawing.Size(160, 20)
        Me.lbltestname.TabIndex = 0
        Me.lbltestname.Text = "Testname"
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(10, 1323)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.Text = ""
        '
        'lblasc1
        '
        Me.lblasc1.Location = New System.Drawing.Point(180, 8)
        Me.lblasc1.Name = "lblasc1"
        Me.lblasc1.Size = New System.Drawing.Size(160, 20)
        Me.lblasc1.TabIndex = 2
        Me.lblasc1.Text = "Asc1"
        '
        'lblp1
        '
        Me.lblp1.Location = New System.Drawing.Point(350, 8)
        Me.lblp1.Name = "lblp1"
        Me.lblp1.Size = New System.Drawing.Size(160, 20)
        Me.lblp1.TabIndex = 3
        Me.lblp1.Text = "P1"
        '
        'lblnormal1
        '
        Me.lblnormal1.Location = New System.Drawing.Point(520, 8)
        Me.lblnormal1.Name = "lblnormal1"
        Me.lblnormal1.Size = New System.Drawing.Size(160, 20)
        Me.lblnormal1.TabIndex = 4
        Me.lblnormal1.Text = ""
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(350, 1323)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.Text = ""
        '
        'lblasc2
        '
        Me.lblasc2.Location = New System.Drawing.Point(690, 8)
        Me.lblasc2.Name = "lblasc2"
        Me.lblasc2.Size = New System.Drawing.Size(160, 20)
        Me.lblasc2.TabIndex = 6
        Me.lblasc2.Text = "Asc2"
        '
        'lblnormal2
        '
        Me.lblnormal2.Location = New System.Drawing.Point(860, 8)
        Me.lblnormal2.Name = "lblnormal2"
        Me.lblnormal2.Size = New System.Drawing.Size(160, 20)
        Me.lblnormal2.TabIndex = 7
        Me.lblnormal2.Text = ""
        '
        'lblp2
        '
        Me.lblp2.Location = New System.Drawing.Point(10, 38)
        Me.lblp2.Name = "lblp2"
        Me.lblp2.Size = New System.Drawing.Size(160, 20)
        Me.lblp2.TabIndex = 8
        Me.lblp2.Text = "P2"
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(690, 1323)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox3.TabIndex = 9
        Me.GroupBox3.Text = ""
        '
        'lblasc3
        '
        Me.lblasc3.Location = New System.Drawing.Point(180, 38)
        Me.lblasc3.Name = "lblasc3"
        Me.lblasc3.Size = New System.Drawing.Size(160, 20)
        Me.lblasc3.TabIndex = 10
        Me.lblasc3.Text = "Asc3"
        '
        'lblnormal3
        '
        Me.lblnormal3.Location = New System.Drawing.Point(350, 38)
        Me.lblnormal3.Name = "lblnormal3"
        Me.lblnormal3.Size = New System.Drawing.Size(160, 20)
        Me.lblnormal3.TabIndex = 11
        Me.lblnormal3.Text = ""
        '
        'lblp3
        '
        Me.lblp3.Location = New System.Drawing.Point(520, 38)
        Me.lblp3.Name = "lblp3"
        Me.lblp3.Size = New System.Drawing.Size(160, 20)
        Me.lblp3.TabIndex = 12
        Me.lblp3.Text = "P3"
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(10, 1423)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox4.TabIndex = 13
        Me.GroupBox4.Text = ""
        '
        'lblasc4
        '
        Me.lblasc4.Location = New System.Drawing.Point(690, 38)
        Me.lblasc4.Name = "lblasc4"
        Me.lblasc4.Size = New System.Drawing.Size(160, 20)
        Me.lblasc4.TabIndex = 14
        Me.lblasc4.Text = "Asc4"
        '
        'lblnormal4
        '
        Me.lblnormal4.Location = New System.Drawing.Point(860, 38)
        Me.lblnormal4.Name = "lblnormal4"
        Me.lblnormal4.Size = New System.Drawing.Size(160, 20)
        Me.lblnormal4.TabIndex = 15
        Me.lblnormal4.Text = ""
        '
        'lblp4
        '
        Me.lblp4.Location = New System.Drawing.Point(10, 68)
        Me.lblp4.Name = "lblp4"
        Me.lblp4.Size = New System.Drawing.Size(160, 20)
        Me.lblp4.TabIndex = 16
        Me.lblp4.Text = "P4"
        '
        'GroupBox8
        '
        Me.GroupBox8.Location = New System.Drawing.Point(350, 1423)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox8.TabIndex = 17
        Me.GroupBox8.Text = ""
        '
        'lblasc8
        '
        Me.lblasc8.Location = New System.Drawing.Point(180, 68)
        Me.lblasc8.Name = "lblasc8"
        Me.lblasc8.Size = New System.Drawing.Size(160, 20)
        Me.lblasc8.TabIndex = 18
        Me.lblasc8.Text = "Asc8"
        '
        'lblnormal8
        '
        Me.lblnormal8.Location = New System.Drawing.Point(350, 68)
        Me.lblnormal8.Name = "lblnormal8"
        Me.lblnormal8.Size = New System.Drawing.Size(160, 20)
        Me.lblnormal8.TabIndex = 19
        Me.lblnormal8.Text = ""
        '
        'lblp8
        '
        Me.lblp8.Location = New System.Drawing.Point(520, 68)
        Me.lblp8.Name = "lblp8"
        Me.lblp8.Size = New System.Drawing.Size(160, 20)
        Me.lblp8.TabIndex = 20
        Me.lblp8.Text = "P8"
        '
        'GroupBox7
        '
        Me.GroupBox7.Location = New System.Drawing.Point(690, 1423)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox7.TabIndex = 21
        Me.GroupBox7.Text = ""
        '
        'lblasc7
        '
        Me.lblasc7.Location = New System.Drawing.Point(690, 68)
        Me.lblasc7.Name = "lblasc7"
        Me.lblasc7.Size = New System.Drawing.Size(160, 20)
        Me.lblasc7.TabIndex = 22
        Me.lblasc7.Text = "Asc7"
        '
        'lblnormal7
        '
        Me.lblnormal7.Location = New System.Drawing.Point(860, 68)
        Me.lblnormal7.Name = "lblnormal7"
        Me.lblnormal7.Size = New System.Drawing.Size(160, 20)
        Me.lblnormal7.TabIndex = 23
        Me.lblnormal7.Text = ""
        '
        'lblp7
        '
        Me.lblp7.Location = New System.Drawing.Point(10, 98)
        Me.lblp7.Name = "lblp7"
        Me.lblp7.Size = New System.Drawing.Size(160, 20)
        Me.lblp7.TabIndex = 24
        Me.lblp7.Text = "P7"
        '
        'GroupBox6
        '
        Me.GroupBox6.Location = New System.Drawing.Point(10, 1523)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox6.TabIndex = 25
        Me.GroupBox6.Text = ""
        '
        'lblasc6
        '
        Me.lblasc6.Location = New System.Drawing.Point(180, 98)
        Me.lblasc6.Name = "lblasc6"
        Me.lblasc6.Size = New System.Drawing.Size(160, 20)
        Me.lblasc6.TabIndex = 26
        Me.lblasc6.Text = "Asc6"
        '
        'lblnormal6
        '
        Me.lblnormal6.Location = New System.Drawing.Point(350, 98)
        Me.lblnormal6.Name = "lblnormal6"
        Me.lblnormal6.Size = New System.Drawing.Size(160, 20)
        Me.lblnormal6.TabIndex = 27
        Me.lblnormal6.Text = ""
        '
        'lblp6
        '
        Me.lblp6.Location = New System.Drawing.Point(520, 98)
        Me.lblp6.Name = "lblp6"
        Me.lblp6.Size = New System.Drawing.Size(160, 20)
        Me.lblp6.TabIndex = 28
        Me.lblp6.Text = "P6"
        '
        'GroupBox5
        '
        Me.GroupBox5.Location = New System.Drawing.Point(350, 1523)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox5.TabIndex = 29
        Me.GroupBox5.Text = ""
        '
        'lblasc5
        '
        Me.lblasc5.Location = New System.Drawing.Point(690, 98)
        Me.lblasc5.Name = "lblasc5"
        Me.lblasc5.Size = New System.Drawing.Size(160, 20)
        Me.lblasc5.TabIndex = 30
        Me.lblasc5.Text = "Asc5"
        '
        'lblnormal5
        '
        Me.lblnormal5.Location = New System.Drawing.Point(860, 98)
        Me.lblnormal5.Name = "lblnormal5"
        Me.lblnormal5.Size = New System.Drawing.Size(160, 20)
        Me.lblnormal5.TabIndex = 31
        Me.lblnormal5.Text = ""
        '
        'lblp5
        '
        Me.lblp5.Location = New System.Drawing.Point(10, 128)
        Me.lblp5.Name = "lblp5"
        Me.lblp5.Size = New System.Drawing.Size(160, 20)
        Me.lblp5.TabIndex = 32
        Me.lblp5.Text = "P5"
        '
        'GroupBox1616
        '
        Me.GroupBox1616.Location = New System.Drawing.Point(690, 1523)
        Me.GroupBox1616.Name = "GroupBox1616"
        Me.GroupBox1616.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox1616.TabIndex = 33
        Me.GroupBox1616.Text = ""
        '
        'lblasc16
        '
        Me.lblasc16.Location = New System.Drawing.Point(180, 128)
        Me.lblasc16.Name = "lblasc16"
        Me.lblasc16.Size = New System.Drawing.Size(160, 20)
        Me.lblasc16.TabIndex = 34
        Me.lblasc16.Text = "Asc16"
        '
        'lblnormal16
        '
        Me.lblnormal16.Location = New System.Drawing.Point(350, 128)
        Me.lblnormal16.Name = "lblnormal16"
        Me.lblnormal16.Size = New System.Drawing.Size(160, 20)
        Me.lblnormal16.TabIndex = 35
        Me.lblnormal16.Text = ""
        '
        'lblp16
        '
        Me.lblp16.Location = New System.Drawing.Point(520, 128)
        Me.lblp16.Name = "lblp16"
        Me.lblp16.Size = New System.Drawing.Size(160, 20)
        Me.lblp16.TabIndex = 36
        Me.lblp16.Text = "P16"
        '
        'GroupBox12
        '
        Me.GroupBox12.Location = New System.Drawing.Point(10, 1623)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox12.TabIndex = 37
        Me.GroupBox12.Text = ""
        '
        'lbl12
        '
        Me.lbl12.Location = New System.Drawing.Point(690, 128)
        Me.lbl12.Name = "lbl12"
        Me.lbl12.Size = New System.Drawing.Size(160, 20)
        Me.lbl12.TabIndex = 38
        Me.lbl12.Text = "12"
        '
        'lblnormal12
        '
        Me.lblnormal12.Location = New System.Drawing.Point(860, 128)
        Me.lblnormal12.Name = "lblnormal12"
        Me.lblnormal12.Size = New System.Drawing.Size(160, 20)
        Me.lblnormal12.TabIndex = 39
        Me.lblnormal12.Text = ""
        '
        'lblp12
        '
        Me.lblp12.Location = New System.Drawing.Point(10, 158)
        Me.lblp12.Name = "lblp12"
        Me.lblp12.Size = New System.Drawing.Size(160, 20)
        Me.lblp12.TabIndex = 40
        Me.lblp12.Text = "P12"
        '
        'GroupBox1515
        '
        Me.GroupBox1515.Location = New System.Drawing.Point(350, 1623)
        Me.GroupBox1515.Name = "GroupBox1515"
        Me.GroupBox1515.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox1515.TabIndex = 41
        Me.GroupBox1515.Text = ""
        '
        'lblasc15
        '
        Me.lblasc15.Location = New System.Drawing.Point(180, 158)
        Me.lblasc15.Name = "lblasc15"
        Me.lblasc15.Size = New System.Drawing.Size(160, 20)
        Me.lblasc15.TabIndex = 42
        Me.lblasc15.Text = "Asc15"
        '
        'lblnormal15
        '
        Me.lblnormal15.Location = New System.Drawing.Point(350, 158)
        Me.lblnormal15.Name = "lblnormal15"
        Me.lblnormal15.Size = New System.Drawing.Size(160, 20)
        Me.lblnormal15.TabIndex = 43
        Me.lblnormal15.Text = ""
        '
        'lblp15
        '
        Me.lblp15.Location = New System.Drawing.Point(520, 158)
        Me.lblp15.Name = "lblp15"
        Me.lblp15.Size = New System.Drawing.Size(160, 20)
        Me.lblp15.TabIndex = 44
        Me.lblp15.Text = "P15"
        '
        'GroupBox1111
        '
        Me.GroupBox1111.Location = New System.Drawing.Point(690, 1623)
        Me.GroupBox1111.Name = "GroupBox1111"
        Me.GroupBox1111.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox1111.TabIndex = 45
        Me.GroupBox1111.Text = ""
        '
        'lblasc11
        '
        Me.lblasc11.Location = New System.Drawing.Point(690, 158)
        Me.lblasc11.Name = "lblasc11"
        Me.lblasc11.Size = New System.Drawing.Size(160, 20)
        Me.lblasc11.TabIndex = 46
        Me.lblasc11.Text = "Asc11"
        '
        'lblnormal11
        '
        Me.lblnormal11.Location = New System.Drawing.Point(860, 158)
        Me.lblnormal11.Name = "lblnormal11"
        Me.lblnormal11.Size = New System.Drawing.Size(160, 20)
        Me.lblnormal11.TabIndex = 47
        Me.lblnormal11.Text = ""
        '
        'lblp11
        '
        Me.lblp11.Location = New System.Drawing.Point(10, 188)
        Me.lblp11.Name = "lblp11"
        Me.lblp11.Size = New System.Drawing.Size(160, 20)
        Me.lblp11.TabIndex = 48
        Me.lblp11.Text = "P11"
        '
        'GroupBox1414
        '
        Me.GroupBox1414.Location = New System.Drawing.Point(10, 1723)
        Me.GroupBox1414.Name = "GroupBox1414"
        Me.GroupBox1414.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox1414.TabIndex = 49
        Me.GroupBox1414.Text = ""
        '
        'lblasc14
        '
        Me.lblasc14.Location = New System.Drawing.Point(180, 188)
        Me.lblasc14.Name = "lblasc14"
        Me.lblasc14.Size = New System.Drawing.Size(160, 20)
        Me.lblasc14.TabIndex = 50
        Me.lblasc14.Text = "Asc14"
        '
        'lblnormal14
        '
        Me.lblnormal14.Location = New System.Drawing.Point(350, 188)
        Me.lblnormal14.Name = "lblnormal14"
        Me.lblnormal14.Size = New System.Drawing.Size(160, 20)
        Me.lblnormal14.TabIndex = 51
        Me.lblnormal14.Text = ""
        '
        'lblp14
        '
        Me.lblp14.Location = New System.Drawing.Point(520, 188)
        Me.lblp14.Name = "lblp14"
        Me.lblp14.Size = New System.Drawing.Size(160, 20)
        Me.lblp14.TabIndex = 52
        Me.lblp14.Text = "P14"
        '
        'GroupBox1010
        '
        Me.GroupBox1010.Location = New System.Drawing.Point(350, 1723)
        Me.GroupBox1010.Name = "GroupBox1010"
        Me.GroupBox1010.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox1010.TabIndex = 53
        Me.GroupBox1010.Text = ""
        '
        'lblasc10
        '
        Me.lblasc10.Location = New System.Drawing.Point(690, 188)
        Me.lblasc10.Name = "lblasc10"
        Me.lblasc10.Size = New System.Drawing.Size(160, 20)
        Me.lblasc10.TabIndex = 54
        Me.lblasc10.Text = "Asc10"
        '
        'lblnormal10
        '
        Me.lblnormal10.Location = New System.Drawing.Point(860, 188)
        Me.lblnormal10.Name = "lblnormal10"
        Me.lblnormal10.Size = New System.Drawing.Size(160, 20)
        Me.lblnormal10.TabIndex = 55
        Me.lblnormal10.Text = ""
        '
        'lblp10
        '
        Me.lblp10.Location = New System.Drawing.Point(10, 218)
        Me.lblp10.Name = "lblp10"
        Me.lblp10.Size = New System.Drawing.Size(160, 20)
        Me.lblp10.TabIndex = 56
        Me.lblp10.Text = "P10"
        '
        'GroupBox1313
        '
        Me.GroupBox1313.Location = New System.Drawing.Point(690, 1723)
        Me.GroupBox1313.Name = "GroupBox1313"
        Me.GroupBox1313.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox1313.TabIndex = 57
        Me.GroupBox1313.Text = ""
        '
        'lbl13
        '
        Me.lbl13.Location = New System.Drawing.Point(180, 218)
        Me.lbl13.Name = "lbl13"
        Me.lbl13.Size = New System.Drawing.Size(160, 20)
        Me.lbl13.TabIndex = 58
        Me.lbl13.Text = "13"
        '
        'lblnormal13
        '
        Me.lblnormal13.Location = New System.Drawing.Point(350, 218)
        Me.lblnormal13.Name = "lblnormal13"
        Me.lblnormal13.Size = New System.Drawing.Size(160, 20)
        Me.lblnormal13.TabIndex = 59
        Me.lblnormal13.Text = ""
        '
        'lblp13
        '
        Me.lblp13.Location = New System.Drawing.Point(520, 218)
        Me.lblp13.Name = "lblp13"
        Me.lblp13.Size = New System.Drawing.Size(160, 20)
        Me.lblp13.TabIndex = 60
        Me.lblp13.Text = "P13"
        '
        'GroupBox99
        '
        Me.GroupBox99.Location = New System.Drawing.Point(10, 1823)
        Me.GroupBox99.Name = "GroupBox99"
        Me.GroupBox99.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox99.TabIndex = 61
        Me.GroupBox99.Text = ""
        '
        'lblasc9
        '
        Me.lblasc9.Location = New System.Drawing.Point(690, 218)
        Me.lblasc9.Name = "lblasc9"
        Me.lblasc9.Size = New System.Drawing.Size(160, 20)
        Me.lblasc9.TabIndex = 62
        Me.lblasc9.Text = "Asc9"
        '
        'lblnormal9
        '
        Me.lblnormal9.Location = New System.Drawing.Point(860, 218)
        Me.lblnormal9.Name = "lblnormal9"
        Me.lblnormal9.Size = New System.Drawing.Size(160, 20)
        Me.lblnormal9.TabIndex = 63
        Me.lblnormal9.Text = ""
        '
        'lblp9
        '
        Me.lblp9.Location = New System.Drawing.Point(10, 248)
        Me.lblp9.Name = "lblp9"
        Me.lblp9.Size = New System.Drawing.Size(160, 20)
        Me.lblp9.TabIndex = 64
        Me.lblp9.Text = "P9"
        '
        'GroupBox17
        '
        Me.GroupBox17.Location = New System.Drawing.Point(350, 1823)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox17.TabIndex = 65
        Me.GroupBox17.Text = ""
        '
        'lblasc17
        '
        Me.lblasc17.Location = New System.Drawing.Point(180, 248)
        Me.lblasc17.Name = "lblasc17"
        Me.lblasc17.Size = New System.Drawing.Size(160, 20)
        Me.lblasc17.TabIndex = 66
        Me.lblasc17.Text = "Asc17"
        '
        'lblnormal17
        '
        Me.lblnormal17.Location = New System.Drawing.Point(350, 248)
        Me.lblnormal17.Name = "lblnormal17"
        Me.lblnormal17.Size = New System.Drawing.Size(160, 20)
        Me.lblnormal17.TabIndex = 67
        Me.lblnormal17.Text = ""
        '
        'lblp17
        '
        Me.lblp17.Location = New System.Drawing.Point(520, 248)
        Me.lblp17.Name = "lblp17"
        Me.lblp17.Size = New System.Drawing.Size(160, 20)
        Me.lblp17.TabIndex = 68
        Me.lblp17.Text = "P17"
        '
        'GroupBox18
        '
        Me.GroupBox18.Location = New System.Drawing.Point(690, 1823)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox18.TabIndex = 69
        Me.GroupBox18.Text = ""
        '
        'lblasc18
        '
        Me.lblasc18.Location = New System.Drawing.Point(690, 248)
        Me.lblasc18.Name = "lblasc18"
        Me.lblasc18.Size = New System.Drawing.Size(160, 20)
        Me.lblasc18.TabIndex = 70
        Me.lblasc18.Text = "Asc18"
        '
        'lblnormal18
        '
        Me.lblnormal18.Location = New System.Drawing.Point(860, 248)
        Me.lblnormal18.Name = "lblnormal18"
        Me.lblnormal18.Size = New System.Drawing.Size(160, 20)
        Me.lblnormal18.TabIndex = 71
        Me.lblnormal18.Text = ""
        '
        'lblp18
        '
        Me.lblp18.Location = New System.Drawing.Point(10, 278)
        Me.lblp18.Name = "lblp18"
        Me.lblp18.Size = New System.Drawing.Size(160, 20)
        Me.lblp18.TabIndex = 72
        Me.lblp18.Text = "P18"
        '
        'GroupBox19
        '
        Me.GroupBox19.Location = New System.Drawing.Point(10, 1923)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox19.TabIndex = 73
        Me.GroupBox19.Text = ""
        '
        'lblasc19
        '
        Me.lblasc19.Location = New System.Drawing.Point(180, 278)
        Me.lblasc19.Name = "lblasc19"
        Me.lblasc19.Size = New System.Drawing.Size(160, 20)
        Me.lblasc19.TabIndex = 74
        Me.lblasc19.Text = "Asc19"
        '
        'lblnormal19
        '
        Me.lblnormal19.Location = New System.Drawing.Point(350, 278)
        Me.lblnormal19.Name = "lblnormal19"
        Me.lblnormal19.Size = New System.Drawing.Size(160, 20)
        Me.lblnormal19.TabIndex = 75
        Me.lblnormal19.Text = ""
        '
        'lblp19
        '
        Me.lblp19.Location = New System.Drawing.Point(520, 278)
        Me.lblp19.Name = "lblp19"
        Me.lblp19.Size = New System.Drawing.Size(160, 20)
        Me.lblp19.TabIndex = 76
        Me.lblp19.Text = "P19"
        '
        'GroupBox20
        '
        Me.GroupBox20.Location = New System.Drawing.Point(350, 1923)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox20.TabIndex = 77
        Me.GroupBox20.Text = ""
        '
        'lblasc20
        '
        Me.lblasc20.Location = New System.Drawing.Point(690, 278)
        Me.lblasc20.Name = "lblasc20"
        Me.lblasc20.Size = New System.Drawing.Size(160, 20)
        Me.lblasc20.TabIndex = 78
        Me.lblasc20.Text = "Asc20"
        '
        'lblnormal20
        '
        Me.lblnormal20.Location = New System.Drawing.Point(860, 278)
        Me.lblnormal20.Name = "lblnormal20"
        Me.lblnormal20.Size = New System.Drawing.Size(160, 20)
        Me.lblnormal20.TabIndex = 79
        Me.lblnormal20.Text = ""
        '
        'lblp20
        '
        Me.lblp20.Location = New System.Drawing.Point(10, 308)
        Me.lblp20.Name = "lblp20"
        Me.lblp20.Size = New System.Drawing.Size(160, 20)
        Me.lblp20.TabIndex = 80
        Me.lblp20.Text = "P20"
        '
        'GroupBox21
        '
        Me.GroupBox21.Location = New System.Drawing.Point(690, 1923)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox21.TabIndex = 81
        Me.GroupBox21.Text = ""
        '
        'lblasc21
        '
        Me.lblasc21.Location = New System.Drawing.Point(180, 308)
        Me.lblasc21.Name = "lblasc21"
        Me.lblasc21.Size = New System.Drawing.Size(160, 20)
        Me.lblasc21.TabIndex = 82
        Me.lblasc21.Text = "Asc21"
        '
        'lblnormal21
        '
        Me.lblnormal21.Location = New System.Drawing.Point(350, 308)
        Me.lblnormal21.Name = "lblnormal21"
        Me.lblnormal21.Size = New System.Drawing.Size(160, 20)
        Me.lblnormal21.TabIndex = 83
        Me.lblnormal21.Text = ""
        '
        'lblp21
        '
        Me.lblp21.Location = New System.Drawing.Point(520, 308)
        Me.lblp21.Name = "lblp21"
        Me.lblp21.Size = New System.Drawing.Size(160, 20)
        Me.lblp21.TabIndex = 84
        Me.lblp21.Text = "P21"
        '
        'GroupBox22
        '
        Me.GroupBox22.Location = New System.Drawing.Point(10, 2023)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox22.TabIndex = 85
        Me.GroupBox22.Text = ""
        '
        'lblasc22
        '
        Me.lblasc22.Location = New System.Drawing.Point(690, 308)
        Me.lblasc22.Name = "lblasc22"
        Me.lblasc22.Size = New System.Drawing.Size(160, 20)
        Me.lblasc22.TabIndex = 86
        Me.lblasc22.Text = "Asc22"
        '
        'lblnormal22
        '
        Me.lblnormal22.Location = New System.Drawing.Point(860, 308)
        Me.lblnormal22.Name = "lblnormal22"
        Me.lblnormal22.Size = New System.Drawing.Size(160, 20)
        Me.lblnormal22.TabIndex = 87
        Me.lblnormal22.Text = ""
        '
        'lblp22
        '
        Me.lblp22.Location = New System.Drawing.Point(10, 338)
        Me.lblp22.Name = "lblp22"
        Me.lblp22.Size = New System.Drawing.Size(160, 20)
        Me.lblp22.TabIndex = 88
        Me.lblp22.Text = "P22"
        '
        'GroupBox23
        '
        Me.GroupBox23.Location = New System.Drawing.Point(350, 2023)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox23.TabIndex = 89
        Me.GroupBox23.Text = ""
        '
        'lblasc23
        '
        Me.lblasc23.Location = New System.Drawing.Point(180, 338)
        Me.lblasc23.Name = "lblasc23"
        Me.lblasc23.Size = New System.Drawing.Size(160, 20)
        Me.lblasc23.TabIndex = 90
        Me.lblasc23.Text = "Asc23"
        '
        'lblnormal23
        '
        Me.lblnormal23.Location = New System.Drawing.Point(350, 338)
        Me.lblnormal23.Name = "lblnormal23"
        Me.lblnormal23.Size = New System.Drawing.Size(160, 20)
        Me.lblnormal23.TabIndex = 91
        Me.lblnormal23.Text = ""
        '
        'lblp23
        '
        Me.lblp23.Location = New System.Drawing.Point(520, 338)
        Me.lblp23.Name = "lblp23"
        Me.lblp23.Size = New System.Drawing.Size(160, 20)
        Me.lblp23.TabIndex = 92
        Me.lblp23.Text = "P23"
        '
        'GroupBox24
        '
        Me.GroupBox24.Location = New System.Drawing.Point(690, 2023)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox24.TabIndex = 93
        Me.GroupBox24.Text = ""
        '
        'lblasc24
        '
        Me.lblasc24.Location = New System.Drawing.Point(690, 338)
        Me.lblasc24.Name = "lblasc24"
        Me.lblasc24.Size = New System.Drawing.Size(160, 20)
        Me.lblasc24.TabIndex = 94
        Me.lblasc24.Text = "Asc24"
        '
        'lblnormal24
        '
        Me.lblnormal24.Location = New System.Drawing.Point(860, 338)
        Me.lblnormal24.Name = "lblnormal24"
        Me.lblnormal24.Size = New System.Drawing.Size(160, 20)
        Me.lblnormal24.TabIndex = 95
        Me.lblnormal24.Text = ""
        '
        'lblp24
        '
        Me.lblp24.Location = New System.Drawing.Point(10, 368)
        Me.lblp24.Name = "lblp24"
        Me.lblp24.Size = New System.Drawing.Size(160, 20)
        Me.lblp24.TabIndex = 96
        Me.lblp24.Text = "P24"
        '
        'GroupBox25
        '
        Me.GroupBox25.Location = New System.Drawing.Point(10, 2123)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox25.TabIndex = 97
        Me.GroupBox25.Text = ""
        '
        'lblasc25
        '
        Me.lblasc25.Location = New System.Drawing.Point(180, 368)
        Me.lblasc25.Name = "lblasc25"
        Me.lblasc25.Size = New System.Drawing.Size(160, 20)
        Me.lblasc25.TabIndex = 98
        Me.lblasc25.Text = "Asc25"
        '
        'lblnormal25
        '
        Me.lblnormal25.Location = New System.Drawing.Point(350, 368)
        Me.lblnormal25.Name = "lblnormal25"
        Me.lblnormal25.Size = New System.Drawing.Size(160, 20)
        Me.lblnormal25.TabIndex = 99
        Me.lblnormal25.Text = ""
        '
        'lblp25
        '
        Me.lblp25.Location = New System.Drawing.Point(520, 368)
        Me.lblp25.Name = "lblp25"
        Me.lblp25.Size = New System.Drawing.Size(160, 20)
        Me.lblp25.TabIndex = 100
        Me.lblp25.Text = "P25"
        '
        'GroupBox26
        '
        Me.GroupBox26.Location = New System.Drawing.Point(350, 2123)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox26.TabIndex = 101
        Me.GroupBox26.Text = ""
        '
        'lblasc26
        '
        Me.lblasc26.Location = New System.Drawing.Point(690, 368)
        Me.lblasc26.Name = "lblasc26"
        Me.lblasc26.Size = New System.Drawing.Size(160, 20)
        Me.lblasc26.TabIndex = 102
        Me.lblasc26.Text = "Asc26"
        '
        'lblnormal26
        '
        Me.lblnormal26.Location = New System.Drawing.Point(860, 368)
        Me.lblnormal26.Name = "lblnormal26"
        Me.lblnormal26.Size = New System.Drawing.Size(160, 20)
        Me.lblnormal26.TabIndex = 103
        Me.lblnormal26.Text = ""
        '
        'lblp26
        '
        Me.lblp26.Location = New System.Drawing.Point(10, 398)
        Me.lblp26.Name = "lblp26"
        Me.lblp26.Size = New System.Drawing.Size(160, 20)
        Me.lblp26.TabIndex = 104
        Me.lblp26.Text = "P26"
        '
        'GroupBox27
        '
        Me.GroupBox27.Location = New System.Drawing.Point(690, 2123)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox27.TabIndex = 105
        Me.GroupBox27.Text = ""
        '
        'lblasc27
        '
        Me.lblasc27.Location = New System.Drawing.Point(180, 398)
        Me.lblasc27.Name = "lblasc27"
        Me.lblasc27.Size = New System.Drawing.Size(160, 20)
        Me.lblasc27.TabIndex = 106
        Me.lblasc27.Text = "Asc27"
        '
        'lblnormal27
        '
        Me.lblnormal27.Location = New System.Drawing.Point(350, 398)
        Me.lblnormal27.Name = "lblnormal27"
        Me.lblnormal27.Size = New System.Drawing.Size(160, 20)
        Me.lblnormal27.TabIndex = 107
        Me.lblnormal27.Text = ""
        '
        'lblp27
        '
        Me.lblp27.Location = New System.Drawing.Point(520, 398)
        Me.lblp27.Name = "lblp27"
        Me.lblp27.Size = New System.Drawing.Size(160, 20)
        Me.lblp27.TabIndex = 108
        Me.lblp27.Text = "P27"
        '
        'GroupBox28
        '
        Me.GroupBox28.Location = New System.Drawing.Point(10, 2223)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox28.TabIndex = 109
        Me.GroupBox28.Text = ""
        '
        'lblasc28
        '
        Me.lblasc28.Location = New System.Drawing.Point(690, 398)
        Me.lblasc28.Name = "lblasc28"
        Me.lblasc28.Size = New System.Drawing.Size(160, 20)
        Me.lblasc28.TabIndex = 110
        Me.lblasc28.Text = "Asc28"
        '
        'lblnormal28
        '
        Me.lblnormal28.Location = New System.Drawing.Point(860, 398)
        Me.lblnormal28.Name = "lblnormal28"
        Me.lblnormal28.Size = New System.Drawing.Size(160, 20)
        Me.lblnormal28.TabIndex = 111
        Me.lblnormal28.Text = ""
        '
        'lblp28
        '
        Me.lblp28.Location = New System.Drawing.Point(10, 428)
        Me.lblp28.Name = "lblp28"
        Me.lblp28.Size = New System.Drawing.Size(160, 20)
        Me.lblp28.TabIndex = 112
        Me.lblp28.Text = "P28"
        '
        'GroupBox29
        '
        Me.GroupBox29.Location = New System.Drawing.Point(350, 2223)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox29.TabIndex = 113
        Me.GroupBox29.Text = ""
        '
        'lblasc29
        '
        Me.lblasc29.Location = New System.Drawing.Point(180, 428)
        Me.lblasc29.Name = "lblasc29"
        Me.lblasc29.Size = New System.Drawing.Size(160, 20)
        Me.lblasc29.TabIndex = 114
        Me.lblasc29.Text = "Asc29"
        '
        'lblnormal29
        '
        Me.lblnormal29.Location = New System.Drawing.Point(350, 428)
        Me.lblnormal29.Name = "lblnormal29"
        Me.lblnormal29.Size = New System.Drawing.Size(160, 20)
        Me.lblnormal29.TabIndex = 115
        Me.lblnormal29.Text = ""
        '
        'lblp29
        '
        Me.lblp29.Location = New System.Drawing.Point(520, 428)
        Me.lblp29.Name = "lblp29"
        Me.lblp29.Size = New System.Drawing.Size(160, 20)
        Me.lblp29.TabIndex = 116
        Me.lblp29.Text = "P29"
        '
        'GroupBox30
        '
        Me.GroupBox30.Location = New System.Drawing.Point(690, 2223)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox30.TabIndex = 117
        Me.GroupBox30.Text = ""
        '
        'lblasc30
        '
        Me.lblasc30.Location = New System.Drawing.Point(690, 428)
        Me.lblasc30.Name = "lblasc30"
        Me.lblasc30.Size = New System.Drawing.Size(160, 20)
        Me.lblasc30.TabIndex = 118
        Me.lblasc30.Text = "Asc30"
        '
        'lblnormal30
        '
        Me.lblnormal30.Location = New System.Drawing.Point(860, 428)
        Me.lblnormal30.Name = "lblnormal30"
        Me.lblnormal30.Size = New System.Drawing.Size(160, 20)
        Me.lblnormal30.TabIndex = 119
        Me.lblnormal30.Text = ""
        '
        'lblp30
        '
        Me.lblp30.Location = New System.Drawing.Point(10, 458)
        Me.lblp30.Name = "lblp30"
        Me.lblp30.Size = New System.Drawing.Size(160, 20)
        Me.lblp30.TabIndex = 120
        Me.lblp30.Text = "P30"
        '
        'GroupBox31
        '
        Me.GroupBox31.Location = New System.Drawing.Point(10, 2323)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox31.TabIndex = 121
        Me.GroupBox31.Text = ""
        '
        'lblasc31
        '
        Me.lblasc31.Location = New System.Drawing.Point(180, 458)
        Me.lblasc31.Name = "lblasc31"
        Me.lblasc31.Size = New System.Drawing.Size(160, 20)
        Me.lblasc31.TabIndex = 122
        Me.lblasc31.Text = "Asc31"
        '
        'lblnormal31
        '
        Me.lblnormal31.Location = New System.Drawing.Point(350, 458)
        Me.lblnormal31.Name = "lblnormal31"
        Me.lblnormal31.Size = New System.Drawing.Size(160, 20)
        Me.lblnormal31.TabIndex = 123
        Me.lblnormal31.Text = ""
        '
        'lblp31
        '
        Me.lblp31.Location = New System.Drawing.Point(520, 458)
        Me.lblp31.Name = "lblp31"
        Me.lblp31.Size = New System.Drawing.Size(160, 20)
        Me.lblp31.TabIndex = 124
        Me.lblp31.Text = "P31"
        '
        'GroupBox32
        '
        Me.GroupBox32.Location = New System.Drawing.Point(350, 2323)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox32.TabIndex = 125
        Me.GroupBox32.Text = ""
        '
        'lblasc32
        '
        Me.lblasc32.Location = New System.Drawing.Point(690, 458)
        Me.lblasc32.Name = "lblasc32"
        Me.lblasc32.Size = New System.Drawing.Size(160, 20)
        Me.lblasc32.TabIndex = 126
        Me.lblasc32.Text = "Asc32"
        '
        'lblnormal32
        '
        Me.lblnormal32.Location = New System.Drawing.Point(860, 458)
        Me.lblnormal32.Name = "lblnormal32"
        Me.lblnormal32.Size = New System.Drawing.Size(160, 20)
        Me.lblnormal32.TabIndex = 127
        Me.lblnormal32.Text = ""
        '
        'lblp32
        '
        Me.lblp32.Location = New System.Drawing.Point(10, 488)
        Me.lblp32.Name = "lblp32"
        Me.lblp32.Size = New System.Drawing.Size(160, 20)
        Me.lblp32.TabIndex = 128
        Me.lblp32.Text = "P32"
        '
        'GroupBox33
        '
        Me.GroupBox33.Location = New System.Drawing.Point(690, 2323)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox33.TabIndex = 129
        Me.GroupBox33.Text = ""
        '
        'lblasc33
        '
        Me.lblasc33.Location = New System.Drawing.Point(180, 488)
        Me.lblasc33.Name = "lblasc33"
        Me.lblasc33.Size = New System.Drawing.Size(160, 20)
        Me.lblasc33.TabIndex = 130
        Me.lblasc33.Text = "Asc33"
        '
        'lblnormal33
        '
        Me.lblnormal33.Location = New System.Drawing.Point(350, 488)
        Me.lblnormal33.Name = "lblnormal33"
        Me.lblnormal33.Size = New System.Drawing.Size(160, 20)
        Me.lblnormal33.TabIndex = 131
        Me.lblnormal33.Text = ""
        '
        'lblp33
        '
        Me.lblp33.Location = New System.Drawing.Point(520, 488)
        Me.lblp33.Name = "lblp33"
        Me.lblp33.Size = New System.Drawing.Size(160, 20)
        Me.lblp33.TabIndex = 132
        Me.lblp33.Text = "P33"
        '
        'GroupBox34
        '
        Me.GroupBox34.Location = New System.Drawing.Point(10, 2423)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox34.TabIndex = 133
        Me.GroupBox34.Text = ""
        '
        'lblasc34
        '
        Me.lblasc34.Location = New System.Drawing.Point(690, 488)
        Me.lblasc34.Name = "lblasc34"
        Me.lblasc34.Size = New System.Drawing.Size(160, 20)
        Me.lblasc34.TabIndex = 134
        Me.lblasc34.Text = "Asc34"
        '
        'lblnormal34
        '
        Me.lblnormal34.Location = New System.Drawing.Point(860, 488)
        Me.lblnormal34.Name = "lblnormal34"
        Me.lblnormal34.Size = New System.Drawing.Size(160, 20)
        Me.lblnormal34.TabIndex = 135
        Me.lblnormal34.Text = ""
        '
        'lblp34
        '
        Me.lblp34.Location = New System.Drawing.Point(10, 518)
        Me.lblp34.Name = "lblp34"
        Me.lblp34.Size = New System.Drawing.Size(160, 20)
        Me.lblp34.TabIndex = 136
        Me.lblp34.Text = "P34"
        '
        'GroupBox35
        '
        Me.GroupBox35.Location = New System.Drawing.Point(350, 2423)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox35.TabIndex = 137
        Me.GroupBox35.Text = ""
        '
        'lblasc35
        '
        Me.lblasc35.Location = New System.Drawing.Point(180, 518)
        Me.lblasc35.Name = "lblasc35"
        Me.lblasc35.Size = New System.Drawing.Size(160, 20)
        Me.lblasc35.TabIndex = 138
        Me.lblasc35.Text = "Asc35"
        '
        'lblnormal35
        '
        Me.lblnormal35.Location = New System.Drawing.Point(350, 518)
        Me.lblnormal35.Name = "lblnormal35"
        Me.lblnormal35.Size = New System.Drawing.Size(160, 20)
        Me.lblnormal35.TabIndex = 139
        Me.lblnormal35.Text = ""
        '
        'lblp35
        '
        Me.lblp35.Location = New System.Drawing.Point(520, 518)
        Me.lblp35.Name = "lblp35"
        Me.lblp35.Size = New System.Drawing.Size(160, 20)
        Me.lblp35.TabIndex = 140
        Me.lblp35.Text = "P35"
        '
        'GroupBox36
        '
        Me.GroupBox36.Location = New System.Drawing.Point(690, 2423)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox36.TabIndex = 141
        Me.GroupBox36.Text = ""
        '
        'lblasc36
        '
        Me.lblasc36.Location = New System.Drawing.Point(690, 518)
        Me.lblasc36.Name = "lblasc36"
        Me.lblasc36.Size = New System.Drawing.Size(160, 20)
        Me.lblasc36.TabIndex = 142
        Me.lblasc36.Text = "Asc36"
        '
        'lblnormal36
        '
        Me.lblnormal36.Location = New System.Drawing.Point(860, 518)
        Me.lblnormal36.Name = "lblnormal36"
        Me.lblnormal36.Size = New System.Drawing.Size(160, 20)
        Me.lblnormal36.TabIndex = 143
        Me.lblnormal36.Text = ""
        '
        'lblp36
        '
        Me.lblp36.Location = New System.Drawing.Point(10, 548)
        Me.lblp36.Name = "lblp36"
        Me.lblp36.Size = New System.Drawing.Size(160, 20)
        Me.lblp36.TabIndex = 144
        Me.lblp36.Text = "P36"
        '
        'GroupBox37
        '
        Me.GroupBox37.Location = New System.Drawing.Point(10, 2523)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox37.TabIndex = 145
        Me.GroupBox37.Text = ""
        '
        'lblasc37
        '
        Me.lblasc37.Location = New System.Drawing.Point(180, 548)
        Me.lblasc37.Name = "lblasc37"
        Me.lblasc37.Size = New System.Drawing.Size(160, 20)
        Me.lblasc37.TabIndex = 146
        Me.lblasc37.Text = "Asc37"
        '
        'lblnormal37
        '
        Me.lblnormal37.Location = New System.Drawing.Point(350, 548)
        Me.lblnormal37.Name = "lblnormal37"
        Me.lblnormal37.Size = New System.Drawing.Size(160, 20)
        Me.lblnormal37.TabIndex = 147
        Me.lblnormal37.Text = ""
        '
        'lblp37
        '
        Me.lblp37.Location = New System.Drawing.Point(520, 548)
        Me.lblp37.Name = "lblp37"
        Me.lblp37.Size = New System.Drawing.Size(160, 20)
        Me.lblp37.TabIndex = 148
        Me.lblp37.Text = "P37"
        '
        'GroupBox38
        '
        Me.GroupBox38.Location = New System.Drawing.Point(350, 2523)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox38.TabIndex = 149
        Me.GroupBox38.Text = ""
        '
        'lblasc38
        '
        Me.lblasc38.Location = New System.Drawing.Point(690, 548)
        Me.lblasc38.Name = "lblasc38"
        Me.lblasc38.Size = New System.Drawing.Size(160, 20)
        Me.lblasc38.TabIndex = 150
        Me.lblasc38.Text = "Asc38"
        '
        'lblnormal38
        '
        Me.lblnormal38.Location = New System.Drawing.Point(860, 548)
        Me.lblnormal38.Name = "lblnormal38"
        Me.lblnormal38.Size = New System.Drawing.Size(160, 20)
        Me.lblnormal38.TabIndex = 151
        Me.lblnormal38.Text = ""
        '
        'lblp38
        '
        Me.lblp38.Location = New System.Drawing.Point(10, 578)
        Me.lblp38.Name = "lblp38"
        Me.lblp38.Size = New System.Drawing.Size(160, 20)
        Me.lblp38.TabIndex = 152
        Me.lblp38.Text = "P38"
        '
        'GroupBox39
        '
        Me.GroupBox39.Location = New System.Drawing.Point(690, 2523)
        Me.GroupBox39.Name = "GroupBox39"
        Me.GroupBox39.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox39.TabIndex = 153
        Me.GroupBox39.Text = ""
        '
        'lblasc39
        '
        Me.lblasc39.Location = New System.Drawing.Point(180, 578)
        Me.lblasc39.Name = "lblasc39"
        Me.lblasc39.Size = New System.Drawing.Size(160, 20)
        Me.lblasc39.TabIndex = 154
        Me.lblasc39.Text = "Asc39"
        '
        'lblnormal39
        '
        Me.lblnormal39.Location = New System.Drawing.Point(350, 578)
        Me.lblnormal39.Name = "lblnormal39"
        Me.lblnormal39.Size = New System.Drawing.Size(160, 20)
        Me.lblnormal39.TabIndex = 155
        Me.lblnormal39.Text = ""
        '
        'lblp39
        '
        Me.lblp39.Location = New System.Drawing.Point(520, 578)
        Me.lblp39.Name = "lblp39"
        Me.lblp39.Size = New System.Drawing.Size(160, 20)
        Me.lblp39.TabIndex = 156
        Me.lblp39.Text = "P39"
        '
        'GroupBox40
        '
        Me.GroupBox40.Location = New System.Drawing.Point(10, 2623)
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox40.TabIndex = 157
        Me.GroupBox40.Text = ""
        '
        'lblasc40
        '
        Me.lblasc40.Location = New System.Drawing.Point(690, 578)
        Me.lblasc40.Name = "lblasc40"
        Me.lblasc40.Size = New System.Drawing.Size(160, 20)
        Me.lblasc40.TabIndex = 158
        Me.lblasc40.Text = "Asc40"
        '
        'lblnormal40
        '
        Me.lblnormal40.Location = New System.Drawing.Point(860, 578)
        Me.lblnormal40.Name = "lblnormal40"
        Me.lblnormal40.Size = New System.Drawing.Size(160, 20)
        Me.lblnormal40.TabIndex = 159
        Me.lblnormal40.Text = ""
        '
        'lblp40
        '
        Me.lblp40.Location = New System.Drawing.Point(10, 608)
        Me.lblp40.Name = "lblp40"
        Me.lblp40.Size = New System.Drawing.Size(160, 20)
        Me.lblp40.TabIndex = 160
        Me.lblp40.Text = "P40"
        '
        'GroupBox41
        '
        Me.GroupBox41.Location = New System.Drawing.Point(350, 2623)
        Me.GroupBox41.Name = "GroupBox41"
        Me.GroupBox41.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox41.TabIndex = 161
        Me.GroupBox41.Text = ""
        '
        'lblasc41
        '
        Me.lblasc41.Location = New System.Drawing.Point(180, 608)
        Me.lblasc41.Name = "lblasc41"
        Me.lblasc41.Size = New System.Drawing.Size(160, 20)
        Me.lblasc41.TabIndex = 162
        Me.lblasc41.Text = "Asc41"
        '
        'lblnormal41
        '
        Me.lblnormal41.Location = New System.Drawing.Point(350, 608)
        Me.lblnormal41.Name = "lblnormal41"
        Me.lblnormal41.Size = New System.Drawing.Size(160, 20)
        Me.lblnormal41.TabIndex = 163
        Me.lblnormal41.Text = ""
        '
        'lblp41
        '
        Me.lblp41.Location = New System.Drawing.Point(520, 608)
        Me.lblp41.Name = "lblp41"
        Me.lblp41.Size = New System.Drawing.Size(160, 20)
        Me.lblp41.TabIndex = 164
        Me.lblp41.Text = "P41"
        '
        'GroupBox42
        '
        Me.GroupBox42.Location = New System.Drawing.Point(690, 2623)
        Me.GroupBox42.Name = "GroupBox42"
        Me.GroupBox42.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox42.TabIndex = 165
        Me.GroupBox42.Text = ""
        '
        'lblasc42
        '
        Me.lblasc42.Location = New System.Drawing.Point(690, 608)
        Me.lblasc42.Name = "lblasc42"
        Me.lblasc42.Size = New System.Drawing.Size(160, 20)
        Me.lblasc42.TabIndex = 166
        Me.lblasc42.Text = "Asc42"
        '
        'lblnormal42
        '
        Me.lblnormal42.Location = New System.Drawing.Point(860, 608)
        Me.lblnormal42.Name = "lblnormal42"
        Me.lblnormal42.Size = New System.Drawing.Size(160, 20)
        Me.lblnormal42.TabIndex = 167
        Me.lblnormal42.Text = ""
        '
        'lblp42
        '
        Me.lblp42.Location = New System.Drawing.Point(10, 638)
        Me.lblp42.Name = "lblp42"
        Me.lblp42.Size = New System.Drawing.Size(160, 20)
        Me.lblp42.TabIndex = 168
        Me.lblp42.Text = "P42"
        '
        'GroupBox43
        '
        Me.GroupBox43.Location = New System.Drawing.Point(10, 2723)
        Me.GroupBox43.Name = "GroupBox43"
        Me.GroupBox43.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox43.TabIndex = 169
        Me.GroupBox43.Text = ""
        '
        'lblasc43
        '
        Me.lblasc43.Location = New System.Drawing.Point(180, 638)
        Me.lblasc43.Name = "lblasc43"
        Me.lblasc43.Size = New System.Drawing.Size(160, 20)
        Me.lblasc43.TabIndex = 170
        Me.lblasc43.Text = "Asc43"
        '
        'lblnormal43
        '
        Me.lblnormal43.Location = New System.Drawing.Point(350, 638)
        Me.lblnormal43.Name = "lblnormal43"
        Me.lblnormal43.Size = New System.Drawing.Size(160, 20)
        Me.lblnormal43.TabIndex = 171
        Me.lblnormal43.Text = ""
        '
        'lblp43
        '
        Me.lblp43.Location = New System.Drawing.Point(520, 638)
        Me.lblp43.Name = "lblp43"
        Me.lblp43.Size = New System.Drawing.Size(160, 20)
        Me.lblp43.TabIndex = 172
        Me.lblp43.Text = "P43"
        '
        'GroupBox44
        '
        Me.GroupBox44.Location = New System.Drawing.Point(350, 2723)
        Me.GroupBox44.Name = "GroupBox44"
        Me.GroupBox44.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox44.TabIndex = 173
        Me.GroupBox44.Text = ""
        '
        'lblasc44
        '
        Me.lblasc44.Location = New System.Drawing.Point(690, 638)
        Me.lblasc44.Name = "lblasc44"
        Me.lblasc44.Size = New System.Drawing.Size(160, 20)
        Me.lblasc44.TabIndex = 174
        Me.lblasc44.Text = "Asc44"
        '
        'lblnormal44
        '
        Me.lblnormal44.Location = New System.Drawing.Point(860, 638)
        Me.lblnormal44.Name = "lblnormal44"
        Me.lblnormal44.Size = New System.Drawing.Size(160, 20)
        Me.lblnormal44.TabIndex = 175
        Me.lblnormal44.Text = ""
        '
        'lblp44
        '
        Me.lblp44.Location = New System.Drawing.Point(10, 668)
        Me.lblp44.Name = "lblp44"
        Me.lblp44.Size = New System.Drawing.Size(160, 20)
        Me.lblp44.TabIndex = 176
        Me.lblp44.Text = "P44"
        '
        'GroupBox45
        '
        Me.GroupBox45.Location = New System.Drawing.Point(690, 2723)
        Me.GroupBox45.Name = "GroupBox45"
        Me.GroupBox45.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox45.TabIndex = 177
        Me.GroupBox45.Text = ""
        '
        'lblasc45
        '
        Me.lblasc45.Location = New System.Drawing.Point(180, 668)
        Me.lblasc45.Name = "lblasc45"
        Me.lblasc45.Size = New System.Drawing.Size(160, 20)
        Me.lblasc45.TabIndex = 178
        Me.lblasc45.Text = "Asc45"
        '
        'lblnormal45
        '
        Me.lblnormal45.Location = New System.Drawing.Point(350, 668)
        Me.lblnormal45.Name = "lblnormal45"
        Me.lblnormal45.Size = New System.Drawing.Size(160, 20)
        Me.lblnormal45.TabIndex = 179
        Me.lblnormal45.Text = ""
        '
        'lblp45
        '
        Me.lblp45.Location = New System.Drawing.Point(520, 668)
        Me.lblp45.Name = "lblp45"
        Me.lblp45.Size = New System.Drawing.Size(160, 20)
        Me.lblp45.TabIndex = 180
        Me.lblp45.Text = "P45"
        '
        'GroupBox46
        '
        Me.GroupBox46.Location = New System.Drawing.Point(10, 2823)
        Me.GroupBox46.Name = "GroupBox46"
        Me.GroupBox46.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox46.TabIndex = 181
        Me.GroupBox46.Text = ""
        '
        'lblasc46
        '
        Me.lblasc46.Location = New System.Drawing.Point(690, 668)
        Me.lblasc46.Name = "lblasc46"
        Me.lblasc46.Size = New System.Drawing.Size(160, 20)
        Me.lblasc46.TabIndex = 182
        Me.lblasc46.Text = "Asc46"
        '
        'lblnormal46
        '
        Me.lblnormal46.Location = New System.Drawing.Point(860, 668)
        Me.lblnormal46.Name = "lblnormal46"
        Me.lblnormal46.Size = New System.Drawing.Size(160, 20)
        Me.lblnormal46.TabIndex = 183
        Me.lblnormal46.Text = ""
        '
        'lblp46
        '
        Me.lblp46.Location = New System.Drawing.Point(10, 698)
        Me.lblp46.Name = "lblp46"
        Me.lblp46.Size = New System.Drawing.Size(160, 20)
        Me.lblp46.TabIndex = 184
        Me.lblp46.Text = "P46"
        '
        'GroupBox47
        '
        Me.GroupBox47.Location = New System.Drawing.Point(350, 2823)
        Me.GroupBox47.Name = "GroupBox47"
        Me.GroupBox47.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox47.TabIndex = 185
        Me.GroupBox47.Text = ""
        '
        'lblasc47
        '
        Me.lblasc47.Location = New System.Drawing.Point(180, 698)
        Me.lblasc47.Name = "lblasc47"
        Me.lblasc47.Size = New System.Drawing.Size(160, 20)
        Me.lblasc47.TabIndex = 186
        Me.lblasc47.Text = "Asc47"
        '
        'lblnormal47
        '
        Me.lblnormal47.Location = New System.Drawing.Point(350, 698)
        Me.lblnormal47.Name = "lblnormal47"
        Me.lblnormal47.Size = New System.Drawing.Size(160, 20)
        Me.lblnormal47.TabIndex = 187
        Me.lblnormal47.Text = ""
        '
        'lblp47
        '
        Me.lblp47.Location = New System.Drawing.Point(520, 698)
        Me.lblp47.Name = "lblp47"
        Me.lblp47.Size = New System.Drawing.Size(160, 20)
        Me.lblp47.TabIndex = 188
        Me.lblp47.Text = "P47"
        '
        'GroupBox48
        '
        Me.GroupBox48.Location = New System.Drawing.Point(690, 2823)
        Me.GroupBox48.Name = "GroupBox48"
        Me.GroupBox48.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox48.TabIndex = 189
        Me.GroupBox48.Text = ""
        '
        'lblasc48
        '
        Me.lblasc48.Location = New System.Drawing.Point(690, 698)
        Me.lblasc48.Name = "lblasc48"
        Me.lblasc48.Size = New System.Drawing.Size(160, 20)
        Me.lblasc48.TabIndex = 190
        Me.lblasc48.Text = "Asc48"
        '
        'lblnormal48
        '
        Me.lblnormal48.Location = New System.Drawing.Point(860, 698)
        Me.lblnormal48.Name = "lblnormal48"
        Me.lblnormal48.Size = New System.Drawing.Size(160, 20)
        Me.lblnormal48.TabIndex = 191
        Me.lblnormal48.Text = ""
        '
        'lblp48
        '
        Me.lblp48.Location = New System.Drawing.Point(10, 743)
        Me.lblp48.Name = "lblp48"
        Me.lblp48.Size = New System.Drawing.Size(160, 20)
        Me.lblp48.TabIndex = 192
        Me.lblp48.Text = "P48"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(180, 743)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(160, 25)
        Me.Button1.TabIndex = 193
        Me.Button1.Text = "Show"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'lbl21cmbrst1
        '
        Me.lbl21cmbrst1.AutoSize = True
        Me.lbl21cmbrst1.Location = New System.Drawing.Point(350, 729)
        Me.lbl21cmbrst1.Name = "lbl21cmbrst1"
        Me.lbl21cmbrst1.Text = "Rst 1"
        '
        'cmbrst1
        '
        Me.cmbrst1.Location = New System.Drawing.Point(350, 743)
        Me.cmbrst1.Name = "cmbrst1"
        Me.cmbrst1.Size = New System.Drawing.Size(160, 20)
        Me.cmbrst1.TabIndex = 194
        '
        'lbl21cmbrst2
        '
        Me.lbl21cmbrst2.AutoSize = True
        Me.lbl21cmbrst2.Location = New System.Drawing.Point(520, 729)
        Me.lbl21cmbrst2.Name = "lbl21cmbrst2"
        Me.lbl21cmbrst2.Text = "Rst 2"
        '
        'cmbrst2
        '
        Me.cmbrst2.Location = New System.Drawing.Point(520, 743)
        Me.cmbrst2.Name = "cmbrst2"
        Me.cmbrst2.Size = New System.Drawing.Size(160, 20)
        Me.cmbrst2.TabIndex = 195
        '
        'lbl21cmbrst3
        '
        Me.lbl21cmbrst3.AutoSize = True
        Me.lbl21cmbrst3.Location = New System.Drawing.Point(690, 729)
        Me.lbl21cmbrst3.Name = "lbl21cmbrst3"
        Me.lbl21cmbrst3.Text = "Rst 3"
        '
        'cmbrst3
        '
        Me.cmbrst3.Location = New System.Drawing.Point(690, 743)
        Me.cmbrst3.Name = "cmbrst3"
        Me.cmbrst3.Size = New System.Drawing.Size(160, 20)
        Me.cmbrst3.TabIndex = 196
        '
        'lbl21cmbrst4
        '
        Me.lbl21cmbrst4.AutoSize = True
        Me.lbl21cmbrst4.Location = New System.Drawing.Point(860, 729)
        Me.lbl21cmbrst4.Name = "lbl21cmbrst4"
        Me.lbl21cmbrst4.Text = "Rst 4"
        '
        'cmbrst4
        '
        Me.cmbrst4.Location = New System.Drawing.Point(860, 743)
        Me.cmbrst4.Name = "cmbrst4"
        Me.cmbrst4.Size = New System.Drawing.Size(160, 20)
        Me.cmbrst4.TabIndex = 197
        '
        'lbl21cmbrst8
        '
        Me.lbl21cmbrst8.AutoSize = True
        Me.lbl21cmbrst8.Location = New System.Drawing.Point(10, 774)
        Me.lbl21cmbrst8.Name = "lbl21cmbrst8"
        Me.lbl21cmbrst8.Text = "Rst 8"
        '
        'cmbrst8
        '
        Me.cmbrst8.Location = New System.Drawing.Point(10, 788)
        Me.cmbrst8.Name = "cmbrst8"
        Me.cmbrst8.Size = New System.Drawing.Size(160, 20)
        Me.cmbrst8.TabIndex = 198
        '
        'lbl21cmbrst7
        '
        Me.lbl21cmbrst7.AutoSize = True
        Me.lbl21cmbrst7.Location = New System.Drawing.Point(180, 774)
        Me.lbl21cmbrst7.Name = "lbl21cmbrst7"
        Me.lbl21cmbrst7.Text = "Rst 7"
        '
        'cmbrst7
        '
        Me.cmbrst7.Location = New System.Drawing.Point(180, 788)
        Me.cmbrst7.Name = "cmbrst7"
        Me.cmbrst7.Size = New System.Drawing.Size(160, 20)
        Me.cmbrst7.TabIndex = 199
        '
        'lbl21cmbrst6
        '
        Me.lbl21cmbrst6.AutoSize = True
        Me.lbl21cmbrst6.Location = New System.Drawing.Point(350, 774)
        Me.lbl21cmbrst6.Name = "lbl21cmbrst6"
        Me.lbl21cmbrst6.Text = "Rst 6"
        '
        'cmbrst6
        '
        Me.cmbrst6.Location = New System.Drawing.Point(350, 788)
        Me.cmbrst6.Name = "cmbrst6"
        Me.cmbrst6.Size = New System.Drawing.Size(160, 20)
        Me.cmbrst6.TabIndex = 200
        '
        'lbl21cmbrst5
        '
        Me.lbl21cmbrst5.AutoSize = True
        Me.lbl21cmbrst5.Location = New System.Drawing.Point(520, 774)
        Me.lbl21cmbrst5.Name = "lbl21cmbrst5"
        Me.lbl21cmbrst5.Text = "Rst 5"
        '
        'cmbrst5
        '
        Me.cmbrst5.Location = New System.Drawing.Point(520, 788)
        Me.cmbrst5.Name = "cmbrst5"
        Me.cmbrst5.Size = New System.Drawing.Size(160, 20)
        Me.cmbrst5.TabIndex = 201
        '
        'lbl21cmbrst16
        '
        Me.lbl21cmbrst16.AutoSize = True
        Me.lbl21cmbrst16.Location = New System.Drawing.Point(690, 774)
        Me.lbl21cmbrst16.Name = "lbl21cmbrst16"
        Me.lbl21cmbrst16.Text = "Rst 16"
        '
        'cmbrst16
        '
        Me.cmbrst16.Location = New System.Drawing.Point(690, 788)
        Me.cmbrst16.Name = "cmbrst16"
        Me.cmbrst16.Size = New System.Drawing.Size(160, 20)
        Me.cmbrst16.TabIndex = 202
        '
        'lbl21cmbrst12
        '
        Me.lbl21cmbrst12.AutoSize = True
        Me.lbl21cmbrst12.Location = New System.Drawing.Point(860, 774)
        Me.lbl21cmbrst12.Name = "lbl21cmbrst12"
        Me.lbl21cmbrst12.Text = "Rst 12"
        '
        'cmbrst12
        '
        Me.cmbrst12.Location = New System.Drawing.Point(860, 788)
        Me.cmbrst12.Name = "cmbrst12"
        Me.cmbrst12.Size = New System.Drawing.Size(160, 20)
        Me.cmbrst12.TabIndex = 203
        '
        'lbl21cmbrst15
        '
        Me.lbl21cmbrst15.AutoSize = True
        Me.lbl21cmbrst15.Location = New System.Drawing.Point(10, 819)
        Me.lbl21cmbrst15.Name = "lbl21cmbrst15"
        Me.lbl21cmbrst15.Text = "Rst 15"
        '
        'cmbrst15
        '
        Me.cmbrst15.Location = New System.Drawing.Point(10, 833)
        Me.cmbrst15.Name = "cmbrst15"
        Me.cmbrst15.Size = New System.Drawing.Size(160, 20)
        Me.cmbrst15.TabIndex = 204
        '
        'lbl21cmbrst11
        '
        Me.lbl21cmbrst11.AutoSize = True
        Me.lbl21cmbrst11.Location = New System.Drawing.Point(180, 819)
        Me.lbl21cmbrst11.Name = "lbl21cmbrst11"
        Me.lbl21cmbrst11.Text = "Rst 11"
        '
        'cmbrst11
        '
        Me.cmbrst11.Location = New System.Drawing.Point(180, 833)
        Me.cmbrst11.Name = "cmbrst11"
        Me.cmbrst11.Size = New System.Drawing.Size(160, 20)
        Me.cmbrst11.TabIndex = 205
        '
        'lbl21cmbrst14
        '
        Me.lbl21cmbrst14.AutoSize = True
        Me.lbl21cmbrst14.Location = New System.Drawing.Point(350, 819)
        Me.lbl21cmbrst14.Name = "lbl21cmbrst14"
        Me.lbl21cmbrst14.Text = "Rst 14"
        '
        'cmbrst14
        '
        Me.cmbrst14.Location = New System.Drawing.Point(350, 833)
        Me.cmbrst14.Name = "cmbrst14"
        Me.cmbrst14.Size = New System.Drawing.Size(160, 20)
        Me.cmbrst14.TabIndex = 206
        '
        'lbl21cmbrst10
        '
        Me.lbl21cmbrst10.AutoSize = True
        Me.lbl21cmbrst10.Location = New System.Drawing.Point(520, 819)
        Me.lbl21cmbrst10.Name = "lbl21cmbrst10"
        Me.lbl21cmbrst10.Text = "Rst 10"
        '
        'cmbrst10
        '
        Me.cmbrst10.Location = New System.Drawing.Point(520, 833)
        Me.cmbrst10.Name = "cmbrst10"
        Me.cmbrst10.Size = New System.Drawing.Size(160, 20)
        Me.cmbrst10.TabIndex = 207
        '
        'lbl21cmbrst13
        '
        Me.lbl21cmbrst13.AutoSize = True
        Me.lbl21cmbrst13.Location = New System.Drawing.Point(690, 819)
        Me.lbl21cmbrst13.Name = "lbl21cmbrst13"
        Me.lbl21cmbrst13.Text = "Rst 13"
        '
        'cmbrst13
        '
        Me.cmbrst13.Location = New System.Drawing.Point(690, 833)
        Me.cmbrst13.Name = "cmbrst13"
        Me.cmbrst13.Size = New System.Drawing.Size(160, 20)
        Me.cmbrst13.TabIndex = 208
        '
        'lbl21cmbrst9
        '
        Me.lbl21cmbrst9.AutoSize = True
        Me.lbl21cmbrst9.Location = New System.Drawing.Point(860, 819)
        Me.lbl21cmbrst9.Name = "lbl21cmbrst9"
        Me.lbl21cmbrst9.Text = "Rst 9"
        '
        'cmbrst9
        '
        Me.cmbrst9.Location = New System.Drawing.Point(860, 833)
        Me.cmbrst9.Name = "cmbrst9"
        Me.cmbrst9.Size = New System.Drawing.Size(160, 20)
        Me.cmbrst9.TabIndex = 209
        '
        'lbl21cmbrst17
        '
        Me.lbl21cmbrst17.AutoSize = True
        Me.lbl21cmbrst17.Location = New System.Drawing.Point(10, 864)
        Me.lbl21cmbrst17.Name = "lbl21cmbrst17"
        Me.lbl21cmbrst17.Text = "Rst 17"
        '
        'cmbrst17
        '
        Me.cmbrst17.Location = New System.Drawing.Point(10, 878)
        Me.cmbrst17.Name = "cmbrst17"
        Me.cmbrst17.Size = New System.Drawing.Size(160, 20)
        Me.cmbrst17.TabIndex = 210
        '
        'lbl21cmbrst18
        '
        Me.lbl21cmbrst18.AutoSize = True
        Me.lbl21cmbrst18.Location = New System.Drawing.Point(180, 864)
        Me.lbl21cmbrst18.Name = "lbl21cmbrst18"
        Me.lbl21cmbrst18.Text = "Rst 18"
        '
        'cmbrst18
        '
        Me.cmbrst18.Location = New System.Drawing.Point(180, 878)
        Me.cmbrst18.Name = "cmbrst18"
        Me.cmbrst18.Size = New System.Drawing.Size(160, 20)
        Me.cmbrst18.TabIndex = 211
        '
        'lbl21cmbrst19
        '
        Me.lbl21cmbrst19.AutoSize = True
        Me.lbl21cmbrst19.Location = New System.Drawing.Point(350, 864)
        Me.lbl21cmbrst19.Name = "lbl21cmbrst19"
        Me.lbl21cmbrst19.Text = "Rst 19"
        '
        'cmbrst19
        '
        Me.cmbrst19.Location = New System.Drawing.Point(350, 878)
        Me.cmbrst19.Name = "cmbrst19"
        Me.cmbrst19.Size = New System.Drawing.Size(160, 20)
        Me.cmbrst19.TabIndex = 212
        '
        'lbl21cmbrst20
        '
        Me.lbl21cmbrst20.AutoSize = True
        Me.lbl21cmbrst20.Location = New System.Drawing.Point(520, 864)
        Me.lbl21cmbrst20.Name = "lbl21cmbrst20"
        Me.lbl21cmbrst20.Text = "Rst 20"
        '
        'cmbrst20
        '
        Me.cmbrst20.Location = New System.Drawing.Point(520, 878)
        Me.cmbrst20.Name = "cmbrst20"
        Me.cmbrst20.Size = New System.Drawing.Size(160, 20)
        Me.cmbrst20.TabIndex = 213
        '
        'lbl21cmbrst21
        '
        Me.lbl21cmbrst21.AutoSize = True
        Me.lbl21cmbrst21.Location = New System.Drawing.Point(690, 864)
        Me.lbl21cmbrst21.Name = "lbl21cmbrst21"
        Me.lbl21cmbrst21.Text = "Rst 21"
        '
        'cmbrst21
        '
        Me.cmbrst21.Location = New System.Drawing.Point(690, 878)
        Me.cmbrst21.Name = "cmbrst21"
        Me.cmbrst21.Size = New System.Drawing.Size(160, 20)
        Me.cmbrst21.TabIndex = 214
        '
        'lbl21cmbrst22
        '
        Me.lbl21cmbrst22.AutoSize = True
        Me.lbl21cmbrst22.Location = New System.Drawing.Point(860, 864)
        Me.lbl21cmbrst22.Name = "lbl21cmbrst22"
        Me.lbl21cmbrst22.Text = "Rst 22"
        '
        'cmbrst22
        '
        Me.cmbrst22.Location = New System.Drawing.Point(860, 878)
        Me.cmbrst22.Name = "cmbrst22"
        Me.cmbrst22.Size = New System.Drawing.Size(160, 20)
        Me.cmbrst22.TabIndex = 215
        '
        'lbl21cmbrst23
        '
        Me.lbl21cmbrst23.AutoSize = True
        Me.lbl21cmbrst23.Location = New System.Drawing.Point(10, 909)
        Me.lbl21cmbrst23.Name = "lbl21cmbrst23"
        Me.lbl21cmbrst23.Text = "Rst 23"
        '
        'cmbrst23
        '
        Me.cmbrst23.Location = New System.Drawing.Point(10, 923)
        Me.cmbrst23.Name = "cmbrst23"
        Me.cmbrst23.Size = New System.Drawing.Size(160, 20)
        Me.cmbrst23.TabIndex = 216
        '
        'lbl21cmbrst24
        '
        Me.lbl21cmbrst24.AutoSize = True
        Me.lbl21cmbrst24.Location = New System.Drawing.Point(180, 909)
        Me.lbl21cmbrst24.Name = "lbl21cmbrst24"
        Me.lbl21cmbrst24.Text = "Rst 24"
        '
        'cmbrst24
        '
        Me.cmbrst24.Location = New System.Drawing.Point(180, 923)
        Me.cmbrst24.Name = "cmbrst24"
        Me.cmbrst24.Size = New System.Drawing.Size(160, 20)
        Me.cmbrst24.TabIndex = 217
        '
        'lbl21cmbrst26
        '
        Me.lbl21cmbrst26.AutoSize = True
        Me.lbl21cmbrst26.Location = New System.Drawing.Point(350, 909)
        Me.lbl21cmbrst26.Name = "lbl21cmbrst26"
        Me.lbl21cmbrst26.Text = "Rst 26"
        '
        'cmbrst26
        '
        Me.cmbrst26.Location = New System.Drawing.Point(350, 923)
        Me.cmbrst26.Name = "cmbrst26"
        Me.cmbrst26.Size = New System.Drawing.Size(160, 20)
        Me.cmbrst26.TabIndex = 218
        '
        'lbl21cmbrst25
        '
        Me.lbl21cmbrst25.AutoSize = True
        Me.lbl21cmbrst25.Location = New System.Drawing.Point(520, 909)
        Me.lbl21cmbrst25.Name = "lbl21cmbrst25"
        Me.lbl21cmbrst25.Text = "Rst 25"
        '
        'cmbrst25
        '
        Me.cmbrst25.Location = New System.Drawing.Point(520, 923)
        Me.cmbrst25.Name = "cmbrst25"
        Me.cmbrst25.Size = New System.Drawing.Size(160, 20)
        Me.cmbrst25.TabIndex = 219
        '
        'lbl21cmbrst27
        '
        Me.lbl21cmbrst27.AutoSize = True
        Me.lbl21cmbrst27.Location = New System.Drawing.Point(690, 909)
        Me.lbl21cmbrst27.Name = "lbl21cmbrst27"
        Me.lbl21cmbrst27.Text = "Rst 27"
        '
        'cmbrst27
        '
        Me.cmbrst27.Location = New System.Drawing.Point(690, 923)
        Me.cmbrst27.Name = "cmbrst27"
        Me.cmbrst27.Size = New System.Drawing.Size(160, 20)
        Me.cmbrst27.TabIndex = 220
        '
        'lbl21cmbrst28
        '
        Me.lbl21cmbrst28.AutoSize = True
        Me.lbl21cmbrst28.Location = New System.Drawing.Point(860, 909)
        Me.lbl21cmbrst28.Name = "lbl21cmbrst28"
        Me.lbl21cmbrst28.Text = "Rst 28"
        '
        'cmbrst28
        '
        Me.cmbrst28.Location = New System.Drawing.Point(860, 923)
        Me.cmbrst28.Name = "cmbrst28"
        Me.cmbrst28.Size = New System.Drawing.Size(160, 20)
        Me.cmbrst28.TabIndex = 221
        '
        'lbl21cmbrst29
        '
        Me.lbl21cmbrst29.AutoSize = True
        Me.lbl21cmbrst29.Location = New System.Drawing.Point(10, 954)
        Me.lbl21cmbrst29.Name = "lbl21cmbrst29"
        Me.lbl21cmbrst29.Text = "Rst 29"
        '
        'cmbrst29
        '
        Me.cmbrst29.Location = New System.Drawing.Point(10, 968)
        Me.cmbrst29.Name = "cmbrst29"
        Me.cmbrst29.Size = New System.Drawing.Size(160, 20)
        Me.cmbrst29.TabIndex = 222
        '
        'lbl21cmbrst30
        '
        Me.lbl21cmbrst30.AutoSize = True
        Me.lbl21cmbrst30.Location = New System.Drawing.Point(180, 954)
        Me.lbl21cmbrst30.Name = "lbl21cmbrst30"
        Me.lbl21cmbrst30.Text = "Rst 30"
        '
        'cmbrst30
        '
        Me.cmbrst30.Location = New System.Drawing.Point(180, 968)
        Me.cmbrst30.Name = "cmbrst30"
        Me.cmbrst30.Size = New System.Drawing.Size(160, 20)
        Me.cmbrst30.TabIndex = 223
        '
        'lbl21cmbrst31
        '
        Me.lbl21cmbrst31.AutoSize = True
        Me.lbl21cmbrst31.Location = New System.Drawing.Point(350, 954)
        Me.lbl21cmbrst31.Name = "lbl21cmbrst31"
        Me.lbl21cmbrst31.Text = "Rst 31"
        '
        'cmbrst31
        '
        Me.cmbrst31.Location = New System.Drawing.Point(350, 968)
        Me.cmbrst31.Name = "cmbrst31"
        Me.cmbrst31.Size = New System.Drawing.Size(160, 20)
        Me.cmbrst31.TabIndex = 224
        '
        'lbl21cmbrst32
        '
        Me.lbl21cmbrst32.AutoSize = True
        Me.lbl21cmbrst32.Location = New System.Drawing.Point(520, 954)
        Me.lbl21cmbrst32.Name = "lbl21cmbrst32"
        Me.lbl21cmbrst32.Text = "Rst 32"
        '
        'cmbrst32
        '
        Me.cmbrst32.Location = New System.Drawing.Point(520, 968)
        Me.cmbrst32.Name = "cmbrst32"
        Me.cmbrst32.Size = New System.Drawing.Size(160, 20)
        Me.cmbrst32.TabIndex = 225
        '
        'lbl21cmbrst33
        '
        Me.lbl21cmbrst33.AutoSize = True
        Me.lbl21cmbrst33.Location = New System.Drawing.Point(690, 954)
        Me.lbl21cmbrst33.Name = "lbl21cmbrst33"
        Me.lbl21cmbrst33.Text = "Rst 33"
        '
        'cmbrst33
        '
        Me.cmbrst33.Location = New System.Drawing.Point(690, 968)
        Me.cmbrst33.Name = "cmbrst33"
        Me.cmbrst33.Size = New System.Drawing.Size(160, 20)
        Me.cmbrst33.TabIndex = 226
        '
        'lbl21cmbrst34
        '
        Me.lbl21cmbrst34.AutoSize = True
        Me.lbl21cmbrst34.Location = New System.Drawing.Point(860, 954)
        Me.lbl21cmbrst34.Name = "lbl21cmbrst34"
        Me.lbl21cmbrst34.Text = "Rst 34"
        '
        'cmbrst34
        '
        Me.cmbrst34.Location = New System.Drawing.Point(860, 968)
        Me.cmbrst34.Name = "cmbrst34"
        Me.cmbrst34.Size = New System.Drawing.Size(160, 20)
        Me.cmbrst34.TabIndex = 227
        '
        'lbl21cmbrst35
        '
        Me.lbl21cmbrst35.AutoSize = True
        Me.lbl21cmbrst35.Location = New System.Drawing.Point(10, 999)
        Me.lbl21cmbrst35.Name = "lbl21cmbrst35"
        Me.lbl21cmbrst35.Text = "Rst 35"
        '
        'cmbrst35
        '
        Me.cmbrst35.Location = New System.Drawing.Point(10, 1013)
        Me.cmbrst35.Name = "cmbrst35"
        Me.cmbrst35.Size = New System.Drawing.Size(160, 20)
        Me.cmbrst35.TabIndex = 228
        '
        'lbl21cmbrst36
        '
        Me.lbl21cmbrst36.AutoSize = True
        Me.lbl21cmbrst36.Location = New System.Drawing.Point(180, 999)
        Me.lbl21cmbrst36.Name = "lbl21cmbrst36"
        Me.lbl21cmbrst36.Text = "Rst 36"
        '
        'cmbrst36
        '
        Me.cmbrst36.Location = New System.Drawing.Point(180, 1013)
        Me.cmbrst36.Name = "cmbrst36"
        Me.cmbrst36.Size = New System.Drawing.Size(160, 20)
        Me.cmbrst36.TabIndex = 229
        '
        'lbl21cmbrst37
        '
        Me.lbl21cmbrst37.AutoSize = True
        Me.lbl21cmbrst37.Location = New System.Drawing.Point(350, 999)
        Me.lbl21cmbrst37.Name = "lbl21cmbrst37"
        Me.lbl21cmbrst37.Text = "Rst 37"
        '
        'cmbrst37
        '
        Me.cmbrst37.Location = New System.Drawing.Point(350, 1013)
        Me.cmbrst37.Name = "cmbrst37"
        Me.cmbrst37.Size = New System.Drawing.Size(160, 20)
        Me.cmbrst37.TabIndex = 230
        '
        'lbl21cmbrst38
        '
        Me.lbl21cmbrst38.AutoSize = True
        Me.lbl21cmbrst38.Location = New System.Drawing.Point(520, 999)
        Me.lbl21cmbrst38.Name = "lbl21cmbrst38"
        Me.lbl21cmbrst38.Text = "Rst 38"
        '
        'cmbrst38
        '
        Me.cmbrst38.Location = New System.Drawing.Point(520, 1013)
        Me.cmbrst38.Name = "cmbrst38"
        Me.cmbrst38.Size = New System.Drawing.Size(160, 20)
        Me.cmbrst38.TabIndex = 231
        '
        'lbl21cmbrst39
        '
        Me.lbl21cmbrst39.AutoSize = True
        Me.lbl21cmbrst39.Location = New System.Drawing.Point(690, 999)
        Me.lbl21cmbrst39.Name = "lbl21cmbrst39"
        Me.lbl21cmbrst39.Text = "Rst 39"
        '
        'cmbrst39
        '
        Me.cmbrst39.Location = New System.Drawing.Point(690, 1013)
        Me.cmbrst39.Name = "cmbrst39"
        Me.cmbrst39.Size = New System.Drawing.Size(160, 20)
        Me.cmbrst39.TabIndex = 232
        '
        'lbl21cmbrst40
        '
        Me.lbl21cmbrst40.AutoSize = True
        Me.lbl21cmbrst40.Location = New System.Drawing.Point(860, 999)
        Me.lbl21cmbrst40.Name = "lbl21cmbrst40"
        Me.lbl21cmbrst40.Text = "Rst 40"
        '
        'cmbrst40
        '
        Me.cmbrst40.Location = New System.Drawing.Point(860, 1013)
        Me.cmbrst40.Name = "cmbrst40"
        Me.cmbrst40.Size = New System.Drawing.Size(160, 20)
        Me.cmbrst40.TabIndex = 233
        '
        'lbl21cmbrst41
        '
        Me.lbl21cmbrst41.AutoSize = True
        Me.lbl21cmbrst41.Location = New System.Drawing.Point(10, 1044)
        Me.lbl21cmbrst41.Name = "lbl21cmbrst41"
        Me.lbl21cmbrst41.Text = "Rst 41"
        '
        'cmbrst41
        '
        Me.cmbrst41.Location = New System.Drawing.Point(10, 1058)
        Me.cmbrst41.Name = "cmbrst41"
        Me.cmbrst41.Size = New System.Drawing.Size(160, 20)
        Me.cmbrst41.TabIndex = 234
        '
        'lbl21cmbrst42
        '
        Me.lbl21cmbrst42.AutoSize = True
        Me.lbl21cmbrst42.Location = New System.Drawing.Point(180, 1044)
        Me.lbl21cmbrst42.Name = "lbl21cmbrst42"
        Me.lbl21cmbrst42.Text = "Rst 42"
        '
        'cmbrst42
        '
        Me.cmbrst42.Location = New System.Drawing.Point(180, 1058)
        Me.cmbrst42.Name = "cmbrst42"
        Me.cmbrst42.Size = New System.Drawing.Size(160, 20)
        Me.cmbrst42.TabIndex = 235
        '
        'lbl21cmbrst43
        '
        Me.lbl21cmbrst43.AutoSize = True
        Me.lbl21cmbrst43.Location = New System.Drawing.Point(350, 1044)
        Me.lbl21cmbrst43.Name = "lbl21cmbrst43"
        Me.lbl21cmbrst43.Text = "Rst 43"
        '
        'cmbrst43
        '
        Me.cmbrst43.Location = New System.Drawing.Point(350, 1058)
        Me.cmbrst43.Name = "cmbrst43"
        Me.cmbrst43.Size = New System.Drawing.Size(160, 20)
        Me.cmbrst43.TabIndex = 236
        '
        'lbl21cmbrst44
        '
        Me.lbl21cmbrst44.AutoSize = True
        Me.lbl21cmbrst44.Location = New System.Drawing.Point(520, 1044)
        Me.lbl21cmbrst44.Name = "lbl21cmbrst44"
        Me.lbl21cmbrst44.Text = "Rst 44"
        '
        'cmbrst44
        '
        Me.cmbrst44.Location = New System.Drawing.Point(520, 1058)
        Me.cmbrst44.Name = "cmbrst44"
        Me.cmbrst44.Size = New System.Drawing.Size(160, 20)
        Me.cmbrst44.TabIndex = 237
        '
        'lbl21cmbrst45
        '
        Me.lbl21cmbrst45.AutoSize = True
        Me.lbl21cmbrst45.Location = New System.Drawing.Point(690, 1044)
        Me.lbl21cmbrst45.Name = "lbl21cmbrst45"
        Me.lbl21cmbrst45.Text = "Rst 45"
        '
        'cmbrst45
        '
        Me.cmbrst45.Location = New System.Drawing.Point(690, 1058)
        Me.cmbrst45.Name = "cmbrst45"
        Me.cmbrst45.Size = New System.Drawing.Size(160, 20)
        Me.cmbrst45.TabIndex = 238
        '
        'lbl21cmbrst46
        '
        Me.lbl21cmbrst46.AutoSize = True
        Me.lbl21cmbrst46.Location = New System.Drawing.Point(860, 1044)
        Me.lbl21cmbrst46.Name = "lbl21cmbrst46"
        Me.lbl21cmbrst46.Text = "Rst 46"
        '
        'cmbrst46
        '
        Me.cmbrst46.Location = New System.Drawing.Point(860, 1058)
        Me.cmbrst46.Name = "cmbrst46"
        Me.cmbrst46.Size = New System.Drawing.Size(160, 20)
        Me.cmbrst46.TabIndex = 239
        '
        'lbl21cmbrst47
        '
        Me.lbl21cmbrst47.AutoSize = True
        Me.lbl21cmbrst47.Location = New System.Drawing.Point(10, 1089)
        Me.lbl21cmbrst47.Name = "lbl21cmbrst47"
        Me.lbl21cmbrst47.Text = "Rst 47"
        '
        'cmbrst47
        '
        Me.cmbrst47.Location = New System.Drawing.Point(10, 1103)
        Me.cmbrst47.Name = "cmbrst47"
        Me.cmbrst47.Size = New System.Drawing.Size(160, 20)
        Me.cmbrst47.TabIndex = 240
        '
        'lbl21cmbrst48
        '
        Me.lbl21cmbrst48.AutoSize = True
        Me.lbl21cmbrst48.Location = New System.Drawing.Point(180, 1089)
        Me.lbl21cmbrst48.Name = "lbl21cmbrst48"
        Me.lbl21cmbrst48.Text = "Rst 48"
        '
        'cmbrst48
        '
        Me.cmbrst48.Location = New System.Drawing.Point(180, 1103)
        Me.cmbrst48.Name = "cmbrst48"
        Me.cmbrst48.Size = New System.Drawing.Size(160, 20)
        Me.cmbrst48.TabIndex = 241
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(350, 1103)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(160, 20)
        Me.Label3.TabIndex = 242
        Me.Label3.Text = "0"
        '
        'chkaskprintonebyone
        '
        Me.chkaskprintonebyone.Location = New System.Drawing.Point(520, 1103)
        Me.chkaskprintonebyone.Name = "chkaskprintonebyone"
        Me.chkaskprintonebyone.Size = New System.Drawing.Size(160, 20)
        Me.chkaskprintonebyone.TabIndex = 243
        Me.chkaskprintonebyone.Text = "Askprintonebyone"
        Me.chkaskprintonebyone.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1})
        Me.DataGridView1.Location = New System.Drawing.Point(10, 2923)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1.TabIndex = 244
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(690, 1103)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(160, 25)
        Me.Button2.TabIndex = 245
        Me.Button2.Text = "Show"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'combobox0
        '
        Me.combobox0.FormattingEnabled = True
        Me.combobox0.Location = New System.Drawing.Point(860, 1103)
        Me.combobox0.Name = "combobox0"
        Me.combobox0.Size = New System.Drawing.Size(160, 21)
        Me.combobox0.TabIndex = 246
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(10, 1133)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(160, 20)
        Me.Label6.TabIndex = 247
        Me.Label6.Text = "Hb %"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(180, 1133)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox1.TabIndex = 248
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(350, 1133)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox2.TabIndex = 249
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(520, 1133)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox3.TabIndex = 250
        '
        'ComboBox7
        '
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Location = New System.Drawing.Point(690, 1133)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox7.TabIndex = 251
        '
        'ComboBox6
        '
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Location = New System.Drawing.Point(860, 1133)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox6.TabIndex = 252
        '
        'ComboBox5
        '
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Location = New System.Drawing.Point(10, 1163)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox5.TabIndex = 253
        '
        'ComboBox4
        '
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(180, 1163)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox4.TabIndex = 254
        '
        'ComboBox15
        '
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Location = New System.Drawing.Point(350, 1163)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox15.TabIndex = 255
        '
        'ComboBox11
        '
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Location = New System.Drawing.Point(520, 1163)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox11.TabIndex = 256
        '
        'ComboBox14
        '
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Location = New System.Drawing.Point(690, 1163)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox14.TabIndex = 257
        '
        'ComboBox10
        '
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Location = New System.Drawing.Point(860, 1163)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox10.TabIndex = 258
        '
        'ComboBox13
        '
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Location = New System.Drawing.Point(10, 1193)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox13.TabIndex = 259
        '
        'ComboBox9
        '
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Location = New System.Drawing.Point(180, 1193)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox9.TabIndex = 260
        '
        'ComboBox12
        '
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Location = New System.Drawing.Point(350, 1193)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox12.TabIndex = 261
        '
        'ComboBox8
        '
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Location = New System.Drawing.Point(520, 1193)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox8.TabIndex = 262
        '
        'ComboBox16
        '
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Location = New System.Drawing.Point(690, 1193)
        Me.ComboBox16.Name = "ComboBox16"
        Me.ComboBox16.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox16.TabIndex = 263
        '
        'ComboBox17
        '
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Location = New System.Drawing.Point(860, 1193)
        Me.ComboBox17.Name = "ComboBox17"
        Me.ComboBox17.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox17.TabIndex = 264
        '
        'ComboBox18
        '
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Location = New System.Drawing.Point(10, 1238)
        Me.ComboBox18.Name = "ComboBox18"
        Me.ComboBox18.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox18.TabIndex = 265
        '
        'ComboBox19
        '
        Me.ComboBox19.FormattingEnabled = True
        Me.ComboBox19.Location = New System.Drawing.Point(180, 1238)
        Me.ComboBox19.Name = "ComboBox19"
        Me.ComboBox19.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox19.TabIndex = 266
        '
        'ComboBox20
        '
        Me.ComboBox20.FormattingEnabled = True
        Me.ComboBox20.Location = New System.Drawing.Point(350, 1238)
        Me.ComboBox20.Name = "ComboBox20"
        Me.ComboBox20.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox20.TabIndex = 267
        '
        'lbl21txthbper
        '
        Me.lbl21txthbper.AutoSize = True
        Me.lbl21txthbper.Location = New System.Drawing.Point(520, 1224)
        Me.lbl21txthbper.Name = "lbl21txthbper"
        Me.lbl21txthbper.Text = "Hbper"
        '
        'txthbper
        '
        Me.txthbper.Location = New System.Drawing.Point(520, 1238)
        Me.txthbper.Name = "txthbper"
        Me.txthbper.Size = New System.Drawing.Size(160, 20)
        Me.txthbper.TabIndex = 268
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(690, 1238)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(160, 20)
        Me.Label5.TabIndex = 269
        Me.Label5.Text = "Hb %"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(860, 1238)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(160, 20)
        Me.Label7.TabIndex = 270
        Me.Label7.Text = "0"
        Me.Label7.Visible = False
        '
        'chkautonexttest
        '
        Me.chkautonexttest.Location = New System.Drawing.Point(10, 1283)
        Me.chkautonexttest.Name = "chkautonexttest"
        Me.chkautonexttest.Size = New System.Drawing.Size(160, 20)
        Me.chkautonexttest.TabIndex = 271
        Me.chkautonexttest.Text = "Autonexttest"
        Me.chkautonexttest.UseVisualStyleBackColor = True
        '
        'lbltesttitlename
        '
        Me.lbltesttitlename.Location = New System.Drawing.Point(180, 1283)
        Me.lbltesttitlename.Name = "lbltesttitlename"
        Me.lbltesttitlename.Size = New System.Drawing.Size(160, 20)
        Me.lbltesttitlename.TabIndex = 272
        Me.lbltesttitlename.Text = ""
        '
        'Column1
        '
        Me.Column1.HeaderText = "Default Value"
        Me.Column1.Name = "Column1"
        '
        'lbl21cmbdefultvalue
        '
        Me.lbl21cmbdefultvalue.AutoSize = True
        Me.lbl21cmbdefultvalue.Location = New System.Drawing.Point(350, 1269)
        Me.lbl21cmbdefultvalue.Name = "lbl21cmbdefultvalue"
        Me.lbl21cmbdefultvalue.Text = "Defult Value"
        Me.lbl21cmbdefultvalue.Visible = False
        '
        'cmbdefultvalue
        '
        Me.cmbdefultvalue.FormattingEnabled = True
        Me.cmbdefultvalue.Location = New System.Drawing.Point(350, 1283)
        Me.cmbdefultvalue.Name = "cmbdefultvalue"
        Me.cmbdefultvalue.Size = New System.Drawing.Size(160, 21)
        Me.cmbdefultvalue.TabIndex = 273
        Me.cmbdefultvalue.Visible = False
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(520, 1283)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(160, 20)
        Me.Label23.TabIndex = 274
        Me.Label23.Text = ""
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(690, 1283)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(160, 25)
        Me.Button3.TabIndex = 275
        Me.Button3.Text = "Close"
        Me.Button3.Visible = False
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(860, 1283)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(160, 25)
        Me.Button4.TabIndex = 276
        Me.Button4.Text = "Close"
        Me.Button4.Visible = False
        Me.Button4.UseVisualStyleBackColor = True
        '
        'testreportform
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1040, 865)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.cmbdefultvalue)
        Me.Controls.Add(Me.lbl21cmbdefultvalue)
        Me.Controls.Add(Me.lbltesttitlename)
        Me.Controls.Add(Me.chkautonexttest)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txthbper)
        Me.Controls.Add(Me.lbl21txthbper)
        Me.Controls.Add(Me.ComboBox20)
        Me.Controls.Add(Me.ComboBox19)
        Me.Controls.Add(Me.ComboBox18)
        Me.Controls.Add(Me.ComboBox17)
        Me.Controls.Add(Me.ComboBox16)
        Me.Controls.Add(Me.ComboBox8)
        Me.Controls.Add(Me.ComboBox12)
        Me.Controls.Add(Me.ComboBox9)
        Me.Controls.Add(Me.ComboBox13)
        Me.Controls.Add(Me.ComboBox10)
        Me.Controls.Add(Me.ComboBox14)
        Me.Controls.Add(Me.ComboBox11)
        Me.Controls.Add(Me.ComboBox15)
        Me.Controls.Add(Me.ComboBox4)
        Me.Controls.Add(Me.ComboBox5)
        Me.Controls.Add(Me.ComboBox6)
        Me.Controls.Add(Me.ComboBox7)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.combobox0)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.chkaskprintonebyone)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cmbrst48)
        Me.Controls.Add(Me.lbl21cmbrst48)
        Me.Controls.Add(Me.cmbrst47)
        Me.Controls.Add(Me.lbl21cmbrst47)
        Me.Controls.Add(Me.cmbrst46)
        Me.Controls.Add(Me.lbl21cmbrst46)
        Me.Controls.Add(Me.cmbrst45)
        Me.Controls.Add(Me.lbl21cmbrst45)
        Me.Controls.Add(Me.cmbrst44)
        Me.Controls.Add(Me.lbl21cmbrst44)
        Me.Controls.Add(Me.cmbrst43)
        Me.Controls.Add(Me.lbl21cmbrst43)
        Me.Controls.Add(Me.cmbrst42)
        Me.Controls.Add(Me.lbl21cmbrst42)
        Me.Controls.Add(Me.cmbrst41)
        Me.Controls.Add(Me.lbl21cmbrst41)
        Me.Controls.Add(Me.cmbrst40)
        Me.Controls.Add(Me.lbl21cmbrst40)
        Me.Controls.Add(Me.cmbrst39)
        Me.Controls.Add(Me.lbl21cmbrst39)
        Me.Controls.Add(Me.cmbrst38)
        Me.Controls.Add(Me.lbl21cmbrst38)
        Me.Controls.Add(Me.cmbrst37)
        Me.Controls.Add(Me.lbl21cmbrst37)
        Me.Controls.Add(Me.cmbrst36)
        Me.Controls.Add(Me.lbl21cmbrst36)
        Me.Controls.Add(Me.cmbrst35)
        Me.Controls.Add(Me.lbl21cmbrst35)
        Me.Controls.Add(Me.cmbrst34)
        Me.Controls.Add(Me.lbl21cmbrst34)
        Me.Controls.Add(Me.cmbrst33)
        Me.Controls.Add(Me.lbl21cmbrst33)
        Me.Controls.Add(Me.cmbrst32)
        Me.Controls.Add(Me.lbl21cmbrst32)
        Me.Controls.Add(Me.cmbrst31)
        Me.Controls.Add(Me.lbl21cmbrst31)
        Me.Controls.Add(Me.cmbrst30)
        Me.Controls.Add(Me.lbl21cmbrst30)
        Me.Controls.Add(Me.cmbrst29)
        Me.Controls.Add(Me.lbl21cmbrst29)
        Me.Controls.Add(Me.cmbrst28)
        Me.Controls.Add(Me.lbl21cmbrst28)
        Me.Controls.Add(Me.cmbrst27)
        Me.Controls.Add(Me.lbl21cmbrst27)
        Me.Controls.Add(Me.cmbrst25)
        Me.Controls.Add(Me.lbl21cmbrst25)
        Me.Controls.Add(Me.cmbrst26)
        Me.Controls.Add(Me.lbl21cmbrst26)
        Me.Controls.Add(Me.cmbrst24)
        Me.Controls.Add(Me.lbl21cmbrst24)
        Me.Controls.Add(Me.cmbrst23)
        Me.Controls.Add(Me.lbl21cmbrst23)
        Me.Controls.Add(Me.cmbrst22)
        Me.Controls.Add(Me.lbl21cmbrst22)
        Me.Controls.Add(Me.cmbrst21)
        Me.Controls.Add(Me.lbl21cmbrst21)
        Me.Controls.Add(Me.cmbrst20)
        Me.Controls.Add(Me.lbl21cmbrst20)
        Me.Controls.Add(Me.cmbrst19)
        Me.Controls.Add(Me.lbl21cmbrst19)
        Me.Controls.Add(Me.cmbrst18)
        Me.Controls.Add(Me.lbl21cmbrst18)
        Me.Controls.Add(Me.cmbrst17)
        Me.Controls.Add(Me.lbl21cmbrst17)
        Me.Controls.Add(Me.cmbrst9)
        Me.Controls.Add(Me.lbl21cmbrst9)
        Me.Controls.Add(Me.cmbrst13)
        Me.Controls.Add(Me.lbl21cmbrst13)
        Me.Controls.Add(Me.cmbrst10)
        Me.Controls.Add(Me.lbl21cmbrst10)
        Me.Controls.Add(Me.cmbrst14)
        Me.Controls.Add(Me.lbl21cmbrst14)
        Me.Controls.Add(Me.cmbrst11)
        Me.Controls.Add(Me.lbl21cmbrst11)
        Me.Controls.Add(Me.cmbrst15)
        Me.Controls.Add(Me.lbl21cmbrst15)
        Me.Controls.Add(Me.cmbrst12)
        Me.Controls.Add(Me.lbl21cmbrst12)
        Me.Controls.Add(Me.cmbrst16)
        Me.Controls.Add(Me.lbl21cmbrst16)
        Me.Controls.Add(Me.cmbrst5)
        Me.Controls.Add(Me.lbl21cmbrst5)
        Me.Controls.Add(Me.cmbrst6)
        Me.Controls.Add(Me.lbl21cmbrst6)
        Me.Controls.Add(Me.cmbrst7)
        Me.Controls.Add(Me.lbl21cmbrst7)
        Me.Controls.Add(Me.cmbrst8)
        Me.Controls.Add(Me.lbl21cmbrst8)
        Me.Controls.Add(Me.cmbrst4)
        Me.Controls.Add(Me.lbl21cmbrst4)
        Me.Controls.Add(Me.cmbrst3)
        Me.Controls.Add(Me.lbl21cmbrst3)
        Me.Controls.Add(Me.cmbrst2)
        Me.Controls.Add(Me.lbl21cmbrst2)
        Me.Controls.Add(Me.cmbrst1)
        Me.Controls.Add(Me.lbl21cmbrst1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lblp48)
        Me.Controls.Add(Me.lblnormal48)
        Me.Controls.Add(Me.lblasc48)
        Me.Controls.Add(Me.GroupBox48)
        Me.Controls.Add(Me.lblp47)
        Me.Controls.Add(Me.lblnormal47)
        Me.Controls.Add(Me.lblasc47)
        Me.Controls.Add(Me.GroupBox47)
        Me.Controls.Add(Me.lblp46)
        Me.Controls.Add(Me.lblnormal46)
        Me.Controls.Add(Me.lblasc46)
        Me.Controls.Add(Me.GroupBox46)
        Me.Controls.Add(Me.lblp45)
        Me.Controls.Add(Me.lblnormal45)
        Me.Controls.Add(Me.lblasc45)
        Me.Controls.Add(Me.GroupBox45)
        Me.Controls.Add(Me.lblp44)
        Me.Controls.Add(Me.lblnormal44)
        Me.Controls.Add(Me.lblasc44)
        Me.Controls.Add(Me.GroupBox44)
        Me.Controls.Add(Me.lblp43)
        Me.Controls.Add(Me.lblnormal43)
        Me.Controls.Add(Me.lblasc43)
        Me.Controls.Add(Me.GroupBox43)
        Me.Controls.Add(Me.lblp42)
        Me.Controls.Add(Me.lblnormal42)
        Me.Controls.Add(Me.lblasc42)
        Me.Controls.Add(Me.GroupBox42)
        Me.Controls.Add(Me.lblp41)
        Me.Controls.Add(Me.lblnormal41)
        Me.Controls.Add(Me.lblasc41)
        Me.Controls.Add(Me.GroupBox41)
        Me.Controls.Add(Me.lblp40)
        Me.Controls.Add(Me.lblnormal40)
        Me.Controls.Add(Me.lblasc40)
        Me.Controls.Add(Me.GroupBox40)
        Me.Controls.Add(Me.lblp39)
        Me.Controls.Add(Me.lblnormal39)
        Me.Controls.Add(Me.lblasc39)
        Me.Controls.Add(Me.GroupBox39)
        Me.Controls.Add(Me.lblp38)
        Me.Controls.Add(Me.lblnormal38)
        Me.Controls.Add(Me.lblasc38)
        Me.Controls.Add(Me.GroupBox38)
        Me.Controls.Add(Me.lblp37)
        Me.Controls.Add(Me.lblnormal37)
        Me.Controls.Add(Me.lblasc37)
        Me.Controls.Add(Me.GroupBox37)
        Me.Controls.Add(Me.lblp36)
        Me.Controls.Add(Me.lblnormal36)
        Me.Controls.Add(Me.lblasc36)
        Me.Controls.Add(Me.GroupBox36)
        Me.Controls.Add(Me.lblp35)
        Me.Controls.Add(Me.lblnormal35)
        Me.Controls.Add(Me.lblasc35)
        Me.Controls.Add(Me.GroupBox35)
        Me.Controls.Add(Me.lblp34)
        Me.Controls.Add(Me.lblnormal34)
        Me.Controls.Add(Me.lblasc34)
        Me.Controls.Add(Me.GroupBox34)
        Me.Controls.Add(Me.lblp33)
        Me.Controls.Add(Me.lblnormal33)
        Me.Controls.Add(Me.lblasc33)
        Me.Controls.Add(Me.GroupBox33)
        Me.Controls.Add(Me.lblp32)
        Me.Controls.Add(Me.lblnormal32)
        Me.Controls.Add(Me.lblasc32)
        Me.Controls.Add(Me.GroupBox32)
        Me.Controls.Add(Me.lblp31)
        Me.Controls.Add(Me.lblnormal31)
        Me.Controls.Add(Me.lblasc31)
        Me.Controls.Add(Me.GroupBox31)
        Me.Controls.Add(Me.lblp30)
        Me.Controls.Add(Me.lblnormal30)
        Me.Controls.Add(Me.lblasc30)
        Me.Controls.Add(Me.GroupBox30)
        Me.Controls.Add(Me.lblp29)
        Me.Controls.Add(Me.lblnormal29)
        Me.Controls.Add(Me.lblasc29)
        Me.Controls.Add(Me.GroupBox29)
        Me.Controls.Add(Me.lblp28)
        Me.Controls.Add(Me.lblnormal28)
        Me.Controls.Add(Me.lblasc28)
        Me.Controls.Add(Me.GroupBox28)
        Me.Controls.Add(Me.lblp27)
        Me.Controls.Add(Me.lblnormal27)
        Me.Controls.Add(Me.lblasc27)
        Me.Controls.Add(Me.GroupBox27)
        Me.Controls.Add(Me.lblp26)
        Me.Controls.Add(Me.lblnormal26)
        Me.Controls.Add(Me.lblasc26)
        Me.Controls.Add(Me.GroupBox26)
        Me.Controls.Add(Me.lblp25)
        Me.Controls.Add(Me.lblnormal25)
        Me.Controls.Add(Me.lblasc25)
        Me.Controls.Add(Me.GroupBox25)
        Me.Controls.Add(Me.lblp24)
        Me.Controls.Add(Me.lblnormal24)
        Me.Controls.Add(Me.lblasc24)
        Me.Controls.Add(Me.GroupBox24)
        Me.Controls.Add(Me.lblp23)
        Me.Controls.Add(Me.lblnormal23)
        Me.Controls.Add(Me.lblasc23)
        Me.Controls.Add(Me.GroupBox23)
        Me.Controls.Add(Me.lblp22)
        Me.Controls.Add(Me.lblnormal22)
        Me.Controls.Add(Me.lblasc22)
        Me.Controls.Add(Me.GroupBox22)
        Me.Controls.Add(Me.lblp21)
        Me.Controls.Add(Me.lblnormal21)
        Me.Controls.Add(Me.lblasc21)
        Me.Controls.Add(Me.GroupBox21)
        Me.Controls.Add(Me.lblp20)
        Me.Controls.Add(Me.lblnormal20)
        Me.Controls.Add(Me.lblasc20)
        Me.Controls.Add(Me.GroupBox20)
        Me.Controls.Add(Me.lblp19)
        Me.Controls.Add(Me.lblnormal19)
        Me.Controls.Add(Me.lblasc19)
        Me.Controls.Add(Me.GroupBox19)
        Me.Controls.Add(Me.lblp18)
        Me.Controls.Add(Me.lblnormal18)
        Me.Controls.Add(Me.lblasc18)
        Me.Controls.Add(Me.GroupBox18)
        Me.Controls.Add(Me.lblp17)
        Me.Controls.Add(Me.lblnormal17)
        Me.Controls.Add(Me.lblasc17)
        Me.Controls.Add(Me.GroupBox17)
        Me.Controls.Add(Me.lblp9)
        Me.Controls.Add(Me.lblnormal9)
        Me.Controls.Add(Me.lblasc9)
        Me.Controls.Add(Me.GroupBox99)
        Me.Controls.Add(Me.lblp13)
        Me.Controls.Add(Me.lblnormal13)
        Me.Controls.Add(Me.lbl13)
        Me.Controls.Add(Me.GroupBox1313)
        Me.Controls.Add(Me.lblp10)
        Me.Controls.Add(Me.lblnormal10)
        Me.Controls.Add(Me.lblasc10)
        Me.Controls.Add(Me.GroupBox1010)
        Me.Controls.Add(Me.lblp14)
        Me.Controls.Add(Me.lblnormal14)
        Me.Controls.Add(Me.lblasc14)
        Me.Controls.Add(Me.GroupBox1414)
        Me.Controls.Add(Me.lblp11)
        Me.Controls.Add(Me.lblnormal11)
        Me.Controls.Add(Me.lblasc11)
        Me.Controls.Add(Me.GroupBox1111)
        Me.Controls.Add(Me.lblp15)
        Me.Controls.Add(Me.lblnormal15)
        Me.Controls.Add(Me.lblasc15)
        Me.Controls.Add(Me.GroupBox1515)
        Me.Controls.Add(Me.lblp12)
        Me.Controls.Add(Me.lblnormal12)
        Me.Controls.Add(Me.lbl12)
        Me.Controls.Add(Me.GroupBox12)
        Me.Controls.Add(Me.lblp16)
        Me.Controls.Add(Me.lblnormal16)
        Me.Controls.Add(Me.lblasc16)
        Me.Controls.Add(Me.GroupBox1616)
        Me.Controls.Add(Me.lblp5)
        Me.Controls.Add(Me.lblnormal5)
        Me.Controls.Add(Me.lblasc5)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.lblp6)
        Me.Controls.Add(Me.lblnormal6)
        Me.Controls.Add(Me.lblasc6)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.lblp7)
        Me.Controls.Add(Me.lblnormal7)
        Me.Controls.Add(Me.lblasc7)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.lblp8)
        Me.Controls.Add(Me.lblnormal8)
        Me.Controls.Add(Me.lblasc8)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.lblp4)
        Me.Controls.Add(Me.lblnormal4)
        Me.Controls.Add(Me.lblasc4)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.lblp3)
        Me.Controls.Add(Me.lblnormal3)
        Me.Controls.Add(Me.lblasc3)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.lblp2)
        Me.Controls.Add(Me.lblnormal2)
        Me.Controls.Add(Me.lblasc2)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.lblnormal1)
        Me.Controls.Add(Me.lblp1)
        Me.Controls.Add(Me.lblasc1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.lbltestname)
        Me.Name = "testreportform"
        Me.Text = "testreportform"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox1616.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox1515.ResumeLayout(False)
        Me.GroupBox1111.ResumeLayout(False)
        Me.GroupBox1414.ResumeLayout(False)
        Me.GroupBox1010.ResumeLayout(False)
        Me.GroupBox1313.ResumeLayout(False)
        Me.GroupBox99.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox33.ResumeLayout(False)
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox36.ResumeLayout(False)
        Me.GroupBox37.ResumeLayout(False)
        Me.GroupBox38.ResumeLayout(False)
        Me.GroupBox39.ResumeLayout(False)
        Me.GroupBox40.ResumeLayout(False)
        Me.GroupBox41.ResumeLayout(False)
        Me.GroupBox42.ResumeLayout(False)
        Me.GroupBox43.ResumeLayout(False)
        Me.GroupBox44.ResumeLayout(False)
        Me.GroupBox45.ResumeLayout(False)
        Me.GroupBox46.ResumeLayout(False)
        Me.GroupBox47.ResumeLayout(False)
        Me.GroupBox48.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents lbl21cmbrst1 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrst2 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrst3 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrst4 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrst8 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrst7 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrst6 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrst5 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrst16 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrst12 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrst15 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrst11 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrst14 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrst10 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrst13 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrst9 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrst17 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrst18 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrst19 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrst20 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrst21 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrst22 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrst23 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrst24 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrst26 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrst25 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrst27 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrst28 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrst29 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrst30 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrst31 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrst32 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrst33 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrst34 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrst35 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrst36 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrst37 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrst38 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrst39 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrst40 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrst41 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrst42 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrst43 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrst44 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrst45 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrst46 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrst47 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrst48 As System.Windows.Forms.Label
    Friend WithEvents lbl21txthbper As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbdefultvalue As System.Windows.Forms.Label

    Friend WithEvents cmbdefultvalue As System.Windows.Forms.ComboBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
End Class
