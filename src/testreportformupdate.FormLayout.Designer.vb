Partial Class testreportformupdate
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(testreportformupdate))
        Me.lbltestname = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.combobox0 = New System.Windows.Forms.ComboBox
        Me.txthbper = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.cmbrst1 = New System.Windows.Forms.TextBox
        Me.lblasc1 = New System.Windows.Forms.Label
        Me.lblnormal1 = New System.Windows.Forms.Label
        Me.lblp1 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.cmbrst2 = New System.Windows.Forms.TextBox
        Me.lblasc2 = New System.Windows.Forms.Label
        Me.lblnormal2 = New System.Windows.Forms.Label
        Me.lblp2 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.cmbrst3 = New System.Windows.Forms.TextBox
        Me.lblasc3 = New System.Windows.Forms.Label
        Me.lblnormal3 = New System.Windows.Forms.Label
        Me.lblp3 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.cmbrst4 = New System.Windows.Forms.TextBox
        Me.lblasc4 = New System.Windows.Forms.Label
        Me.lblnormal4 = New System.Windows.Forms.Label
        Me.lblp4 = New System.Windows.Forms.Label
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.ComboBox7 = New System.Windows.Forms.ComboBox
        Me.cmbrst8 = New System.Windows.Forms.TextBox
        Me.lblasc8 = New System.Windows.Forms.Label
        Me.lblnormal8 = New System.Windows.Forms.Label
        Me.lblp8 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.ComboBox6 = New System.Windows.Forms.ComboBox
        Me.cmbrst7 = New System.Windows.Forms.TextBox
        Me.lblasc7 = New System.Windows.Forms.Label
        Me.lblnormal7 = New System.Windows.Forms.Label
        Me.lblp7 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.cmbrst6 = New System.Windows.Forms.TextBox
        Me.lblasc6 = New System.Windows.Forms.Label
        Me.lblnormal6 = New System.Windows.Forms.Label
        Me.lblp6 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.cmbrst5 = New System.Windows.Forms.TextBox
        Me.lblasc5 = New System.Windows.Forms.Label
        Me.lblnormal5 = New System.Windows.Forms.Label
        Me.lblp5 = New System.Windows.Forms.Label
        Me.GroupBox1616 = New System.Windows.Forms.GroupBox
        Me.ComboBox15 = New System.Windows.Forms.ComboBox
        Me.cmbrst16 = New System.Windows.Forms.TextBox
        Me.lblasc16 = New System.Windows.Forms.Label
        Me.lblnormal16 = New System.Windows.Forms.Label
        Me.lblp16 = New System.Windows.Forms.Label
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.ComboBox11 = New System.Windows.Forms.ComboBox
        Me.cmbrst12 = New System.Windows.Forms.TextBox
        Me.lbl12 = New System.Windows.Forms.Label
        Me.lblnormal12 = New System.Windows.Forms.Label
        Me.lblp12 = New System.Windows.Forms.Label
        Me.GroupBox1515 = New System.Windows.Forms.GroupBox
        Me.ComboBox14 = New System.Windows.Forms.ComboBox
        Me.cmbrst15 = New System.Windows.Forms.TextBox
        Me.lblasc15 = New System.Windows.Forms.Label
        Me.lblnormal15 = New System.Windows.Forms.Label
        Me.lblp15 = New System.Windows.Forms.Label
        Me.GroupBox1111 = New System.Windows.Forms.GroupBox
        Me.ComboBox10 = New System.Windows.Forms.ComboBox
        Me.cmbrst11 = New System.Windows.Forms.TextBox
        Me.lblasc11 = New System.Windows.Forms.Label
        Me.lblnormal11 = New System.Windows.Forms.Label
        Me.lblp11 = New System.Windows.Forms.Label
        Me.GroupBox1414 = New System.Windows.Forms.GroupBox
        Me.ComboBox13 = New System.Windows.Forms.ComboBox
        Me.cmbrst14 = New System.Windows.Forms.TextBox
        Me.lblasc14 = New System.Windows.Forms.Label
        Me.lblnormal14 = New System.Windows.Forms.Label
        Me.lblp14 = New System.Windows.Forms.Label
        Me.GroupBox1010 = New System.Windows.Forms.GroupBox
        Me.ComboBox9 = New System.Windows.Forms.ComboBox
        Me.cmbrst10 = New System.Windows.Forms.TextBox
        Me.lblasc10 = New System.Windows.Forms.Label
        Me.lblnormal10 = New System.Windows.Forms.Label
        Me.lblp10 = New System.Windows.Forms.Label
        Me.GroupBox1313 = New System.Windows.Forms.GroupBox
        Me.ComboBox12 = New System.Windows.Forms.ComboBox
        Me.cmbrst13 = New System.Windows.Forms.TextBox
        Me.lbl13 = New System.Windows.Forms.Label
        Me.lblnormal13 = New System.Windows.Forms.Label
        Me.lblp13 = New System.Windows.Forms.Label
        Me.GroupBox99 = New System.Windows.Forms.GroupBox
        Me.ComboBox8 = New System.Windows.Forms.ComboBox
        Me.cmbrst9 = New System.Windows.Forms.TextBox
        Me.lblasc9 = New System.Windows.Forms.Label
        Me.lblnormal9 = New System.Windows.Forms.Label
        Me.lblp9 = New System.Windows.Forms.Label
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.ComboBox16 = New System.Windows.Forms.ComboBox
        Me.cmbrst17 = New System.Windows.Forms.TextBox
        Me.lblasc17 = New System.Windows.Forms.Label
        Me.lblnormal17 = New System.Windows.Forms.Label
        Me.lblp17 = New System.Windows.Forms.Label
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.ComboBox17 = New System.Windows.Forms.ComboBox
        Me.cmbrst18 = New System.Windows.Forms.TextBox
        Me.lblasc18 = New System.Windows.Forms.Label
        Me.lblnormal18 = New System.Windows.Forms.Label
        Me.lblp18 = New System.Windows.Forms.Label
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.ComboBox18 = New System.Windows.Forms.ComboBox
        Me.cmbrst19 = New System.Windows.Forms.TextBox
        Me.lblasc19 = New System.Windows.Forms.Label
        Me.lblnormal19 = New System.Windows.Forms.Label
        Me.lblp19 = New System.Windows.Forms.Label
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.ComboBox19 = New System.Windows.Forms.ComboBox
        Me.cmbrst20 = New System.Windows.Forms.TextBox
        Me.lblasc20 = New System.Windows.Forms.Label
        Me.lblnormal20 = New System.Windows.Forms.Label
        Me.lblp20 = New System.Windows.Forms.Label
        Me.GroupBox21 = New System.Windows.Forms.GroupBox
        Me.ComboBox20 = New System.Windows.Forms.ComboBox
        Me.cmbrst21 = New System.Windows.Forms.TextBox
        Me.lblasc21 = New System.Windows.Forms.Label
        Me.lblnormal21 = New System.Windows.Forms.Label
        Me.lblp21 = New System.Windows.Forms.Label
        Me.GroupBox22 = New System.Windows.Forms.GroupBox
        Me.cmbrst22 = New System.Windows.Forms.TextBox
        Me.lblasc22 = New System.Windows.Forms.Label
        Me.lblnormal22 = New System.Windows.Forms.Label
        Me.lblp22 = New System.Windows.Forms.Label
        Me.GroupBox23 = New System.Windows.Forms.GroupBox
        Me.cmbrst23 = New System.Windows.Forms.TextBox
        Me.lblasc23 = New System.Windows.Forms.Label
        Me.lblnormal23 = New System.Windows.Forms.Label
        Me.lblp23 = New System.Windows.Forms.Label
        Me.GroupBox24 = New System.Windows.Forms.GroupBox
        Me.cmbrst24 = New System.Windows.Forms.TextBox
        Me.lblasc24 = New System.Windows.Forms.Label
        Me.lblnormal24 = New System.Windows.Forms.Label
        Me.lblp24 = New System.Windows.Forms.Label
        Me.GroupBox25 = New System.Windows.Forms.GroupBox
        Me.cmbrst25 = New System.Windows.Forms.TextBox
        Me.lblasc25 = New System.Windows.Forms.Label
        Me.lblnormal25 = New System.Windows.Forms.Label
        Me.lblp25 = New System.Windows.Forms.Label
        Me.GroupBox26 = New System.Windows.Forms.GroupBox
        Me.cmbrst26 = New System.Windows.Forms.TextBox
        Me.lblasc26 = New System.Windows.Forms.Label
        Me.lblnormal26 = New System.Windows.Forms.Label
        Me.lblp26 = New System.Windows.Forms.Label
        Me.GroupBox27 = New System.Windows.Forms.GroupBox
        Me.cmbrst27 = New System.Windows.Forms.TextBox
        Me.lblasc27 = New System.Windows.Forms.Label
        Me.lblnormal27 = New System.Windows.Forms.Label
        Me.lblp27 = New System.Windows.Forms.Label
        Me.GroupBox28 = New System.Windows.Forms.GroupBox
        Me.cmbrst28 = New System.Windows.Forms.TextBox
        Me.lblasc28 = New System.Windows.Forms.Label
        Me.lblnormal28 = New System.Windows.Forms.Label
        Me.lblp28 = New System.Windows.Forms.Label
        Me.GroupBox29 = New System.Windows.Forms.GroupBox
        Me.cmbrst29 = New System.Windows.Forms.TextBox
        Me.lblasc29 = New System.Windows.Forms.Label
        Me.lblnormal29 = New System.Windows.Forms.Label
        Me.lblp29 = New System.Windows.Forms.Label
        Me.GroupBox30 = New System.Windows.Forms.GroupBox
        Me.cmbrst30 = New System.Windows.Forms.TextBox
        Me.lblasc30 = New System.Windows.Forms.Label
        Me.lblnormal30 = New System.Windows.Forms.Label
        Me.lblp30 = New System.Windows.Forms.Label
        Me.GroupBox31 = New System.Windows.Forms.GroupBox
        Me.cmbrst31 = New System.Windows.Forms.TextBox
        Me.lblasc31 = New System.Windows.Forms.Label
        Me.lblnormal31 = New System.Windows.Forms.Label
        Me.lblp31 = New System.Windows.Forms.Label
        Me.GroupBox32 = New System.Windows.Forms.GroupBox
        Me.cmbrst32 = New System.Windows.Forms.TextBox
        Me.lblasc32 = New System.Windows.Forms.Label
        Me.lblnormal32 = New System.Windows.Forms.Label
        Me.lblp32 = New System.Windows.Forms.Label
        Me.GroupBox33 = New System.Windows.Forms.GroupBox
        Me.cmbrst33 = New System.Windows.Forms.TextBox
        Me.lblasc33 = New System.Windows.Forms.Label
        Me.lblnormal33 = New System.Windows.Forms.Label
        Me.lblp33 = New System.Windows.Forms.Label
        Me.GroupBox34 = New System.Windows.Forms.GroupBox
        Me.cmbrst34 = New System.Windows.Forms.TextBox
        Me.lblasc34 = New System.Windows.Forms.Label
        Me.lblnormal34 = New System.Windows.Forms.Label
        Me.lblp34 = New System.Windows.Forms.Label
        Me.GroupBox35 = New System.Windows.Forms.GroupBox
        Me.cmbrst35 = New System.Windows.Forms.TextBox
        Me.lblasc35 = New System.Windows.Forms.Label
        Me.lblnormal35 = New System.Windows.Forms.Label
        Me.lblp35 = New System.Windows.Forms.Label
        Me.GroupBox36 = New System.Windows.Forms.GroupBox
        Me.cmbrst36 = New System.Windows.Forms.TextBox
        Me.lblasc36 = New System.Windows.Forms.Label
        Me.lblnormal36 = New System.Windows.Forms.Label
        Me.lblp36 = New System.Windows.Forms.Label
        Me.GroupBox37 = New System.Windows.Forms.GroupBox
        Me.cmbrst37 = New System.Windows.Forms.TextBox
        Me.lblasc37 = New System.Windows.Forms.Label
        Me.lblnormal37 = New System.Windows.Forms.Label
        Me.lblp37 = New System.Windows.Forms.Label
        Me.GroupBox38 = New System.Windows.Forms.GroupBox
        Me.cmbrst38 = New System.Windows.Forms.TextBox
        Me.lblasc38 = New System.Windows.Forms.Label
        Me.lblnormal38 = New System.Windows.Forms.Label
        Me.lblp38 = New System.Windows.Forms.Label
        Me.GroupBox39 = New System.Windows.Forms.GroupBox
        Me.cmbrst39 = New System.Windows.Forms.TextBox
        Me.lblasc39 = New System.Windows.Forms.Label
        Me.lblnormal39 = New System.Windows.Forms.Label
        Me.lblp39 = New System.Windows.Forms.Label
        Me.GroupBox40 = New System.Windows.Forms.GroupBox
        Me.cmbrst40 = New System.Windows.Forms.TextBox
        Me.lblasc40 = New System.Windows.Forms.Label
        Me.lblnormal40 = New System.Windows.Forms.Label
        Me.lblp40 = New System.Windows.Forms.Label
        Me.GroupBox41 = New System.Windows.Forms.GroupBox
        Me.cmbrst41 = New System.Windows.Forms.TextBox
        Me.lblasc41 = New System.Windows.Forms.Label
        Me.lblnormal41 = New System.Windows.Forms.Label
        Me.lblp41 = New System.Windows.Forms.Label
        Me.GroupBox42 = New System.Windows.Forms.GroupBox
        Me.cmbrst42 = New System.Windows.Forms.TextBox
        Me.lblasc42 = New System.Windows.Forms.Label
        Me.lblnormal42 = New System.Windows.Forms.Label
        Me.lblp42 = New System.Windows.Forms.Label
        Me.GroupBox43 = New System.Windows.Forms.GroupBox
        Me.cmbrst43 = New System.Windows.Forms.TextBox
        Me.lblasc43 = New System.Windows.Forms.Label
        Me.lblnormal43 = New System.Windows.Forms.Label
        Me.lblp43 = New System.Windows.Forms.Label
        Me.GroupBox44 = New System.Windows.Forms.GroupBox
        Me.cmbrst44 = New System.Windows.Forms.TextBox
        Me.lblasc44 = New System.Windows.Forms.Label
        Me.lblnormal44 = New System.Windows.Forms.Label
        Me.lblp44 = New System.Windows.Forms.Label
        Me.GroupBox45 = New System.Windows.Forms.GroupBox
        Me.cmbrst45 = New System.Windows.Forms.TextBox
        Me.lblasc45 = New System.Windows.Forms.Label
        Me.lblnormal45 = New System.Windows.Forms.Label
        Me.lblp45 = New System.Windows.Forms.Label
        Me.GroupBox46 = New System.Windows.Forms.GroupBox
        Me.cmbrst46 = New System.Windows.Forms.TextBox
        Me.lblasc46 = New System.Windows.Forms.Label
        Me.lblnormal46 = New System.Windows.Forms.Label
        Me.lblp46 = New System.Windows.Forms.Label
        Me.GroupBox47 = New System.Windows.Forms.GroupBox
        Me.cmbrst47 = New System.Windows.Forms.TextBox
        Me.lblasc47 = New System.Windows.Forms.Label
        Me.lblnormal47 = New System.Windows.Forms.Label
        Me.lblp47 = New System.Windows.Forms.Label
        Me.GroupBox48 = New System.Windows.Forms.GroupBox
        Me.cmbrst48 = New System.Windows.Forms.TextBox
        Me.lblasc48 = New System.Windows.Forms.Label
        Me.lblnormal48 = New System.Windows.Forms.Label
        Me.lblp48 = New System.Windows.Forms.Label
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.chkautonexttest = New System.Windows.Forms.CheckBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.lblmaxnotest = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.lblmaxno = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.chkaskprintonebyone = New System.Windows.Forms.CheckBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Button2 = New System.Windows.Forms.Button
        Me.lbltestid = New System.Windows.Forms.Label
        Me.lbltesttitlename = New System.Windows.Forms.Label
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
        Me.GroupBox9.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbltestname
        '
        Me.lbltestname.AutoSize = True
        Me.lbltestname.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltestname.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbltestname.Location = New System.Drawing.Point(435, 6)
        Me.lbltestname.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbltestname.Name = "lbltestname"
        Me.lbltestname.Size = New System.Drawing.Size(92, 22)
        Me.lbltestname.TabIndex = 166
        Me.lbltestname.Text = "Test_Name"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.combobox0)
        Me.GroupBox1.Controls.Add(Me.txthbper)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.cmbrst1)
        Me.GroupBox1.Controls.Add(Me.lblasc1)
        Me.GroupBox1.Controls.Add(Me.lblnormal1)
        Me.GroupBox1.Controls.Add(Me.lblp1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 28)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(679, 35)
        Me.GroupBox1.TabIndex = 167
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "-"
        '
        'combobox0
        '
        Me.combobox0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.combobox0.DropDownWidth = 200
        Me.combobox0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combobox0.FormattingEnabled = True
        Me.combobox0.Location = New System.Drawing.Point(420, 8)
        Me.combobox0.Name = "combobox0"
        Me.combobox0.Size = New System.Drawing.Size(94, 23)
        Me.combobox0.TabIndex = 177
        Me.combobox0.Text = "Select"
        '
        'txthbper
        '
        Me.txthbper.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txthbper.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txthbper.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txthbper.Location = New System.Drawing.Point(468, 8)
        Me.txthbper.Name = "txthbper"
        Me.txthbper.Size = New System.Drawing.Size(45, 22)
        Me.txthbper.TabIndex = 178
        Me.txthbper.Text = " "
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(421, 8)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(47, 20)
        Me.Label5.TabIndex = 301
        Me.Label5.Text = "Hb. %"
        '
        'cmbrst1
        '
        Me.cmbrst1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbrst1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.cmbrst1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbrst1.Location = New System.Drawing.Point(305, 8)
        Me.cmbrst1.Name = "cmbrst1"
        Me.cmbrst1.Size = New System.Drawing.Size(114, 22)
        Me.cmbrst1.TabIndex = 173
        Me.cmbrst1.Text = " "
        '
        'lblasc1
        '
        Me.lblasc1.AutoSize = True
        Me.lblasc1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblasc1.ForeColor = System.Drawing.Color.Silver
        Me.lblasc1.Location = New System.Drawing.Point(6, 10)
        Me.lblasc1.Name = "lblasc1"
        Me.lblasc1.Size = New System.Drawing.Size(15, 16)
        Me.lblasc1.TabIndex = 171
        Me.lblasc1.Text = "1"
        '
        'lblnormal1
        '
        Me.lblnormal1.AutoSize = True
        Me.lblnormal1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnormal1.ForeColor = System.Drawing.Color.Navy
        Me.lblnormal1.Location = New System.Drawing.Point(518, 12)
        Me.lblnormal1.Name = "lblnormal1"
        Me.lblnormal1.Size = New System.Drawing.Size(17, 16)
        Me.lblnormal1.TabIndex = 172
        Me.lblnormal1.Text = "A"
        '
        'lblp1
        '
        Me.lblp1.AutoSize = True
        Me.lblp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblp1.ForeColor = System.Drawing.Color.Navy
        Me.lblp1.Location = New System.Drawing.Point(31, 11)
        Me.lblp1.Name = "lblp1"
        Me.lblp1.Size = New System.Drawing.Size(22, 16)
        Me.lblp1.TabIndex = 170
        Me.lblp1.Text = "11"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ComboBox1)
        Me.GroupBox2.Controls.Add(Me.cmbrst2)
        Me.GroupBox2.Controls.Add(Me.lblasc2)
        Me.GroupBox2.Controls.Add(Me.lblnormal2)
        Me.GroupBox2.Controls.Add(Me.lblp2)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 55)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(679, 35)
        Me.GroupBox2.TabIndex = 250
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "-"
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboBox1.DropDownWidth = 200
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(420, 8)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(94, 23)
        Me.ComboBox1.TabIndex = 178
        Me.ComboBox1.Text = "Select"
        '
        'cmbrst2
        '
        Me.cmbrst2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbrst2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.cmbrst2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbrst2.Location = New System.Drawing.Point(305, 8)
        Me.cmbrst2.Name = "cmbrst2"
        Me.cmbrst2.Size = New System.Drawing.Size(114, 22)
        Me.cmbrst2.TabIndex = 174
        Me.cmbrst2.Text = " "
        '
        'lblasc2
        '
        Me.lblasc2.AutoSize = True
        Me.lblasc2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblasc2.ForeColor = System.Drawing.Color.Silver
        Me.lblasc2.Location = New System.Drawing.Point(6, 10)
        Me.lblasc2.Name = "lblasc2"
        Me.lblasc2.Size = New System.Drawing.Size(15, 16)
        Me.lblasc2.TabIndex = 171
        Me.lblasc2.Text = "2"
        '
        'lblnormal2
        '
        Me.lblnormal2.AutoSize = True
        Me.lblnormal2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnormal2.ForeColor = System.Drawing.Color.Navy
        Me.lblnormal2.Location = New System.Drawing.Point(517, 12)
        Me.lblnormal2.Name = "lblnormal2"
        Me.lblnormal2.Size = New System.Drawing.Size(17, 16)
        Me.lblnormal2.TabIndex = 172
        Me.lblnormal2.Text = "B"
        '
        'lblp2
        '
        Me.lblp2.AutoSize = True
        Me.lblp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblp2.ForeColor = System.Drawing.Color.Navy
        Me.lblp2.Location = New System.Drawing.Point(31, 11)
        Me.lblp2.Name = "lblp2"
        Me.lblp2.Size = New System.Drawing.Size(22, 16)
        Me.lblp2.TabIndex = 170
        Me.lblp2.Text = "22"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ComboBox2)
        Me.GroupBox3.Controls.Add(Me.cmbrst3)
        Me.GroupBox3.Controls.Add(Me.lblasc3)
        Me.GroupBox3.Controls.Add(Me.lblnormal3)
        Me.GroupBox3.Controls.Add(Me.lblp3)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 83)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(679, 35)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "-"
        '
        'ComboBox2
        '
        Me.ComboBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboBox2.DropDownWidth = 200
        Me.ComboBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(420, 9)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(94, 23)
        Me.ComboBox2.TabIndex = 179
        Me.ComboBox2.Text = "Select"
        '
        'cmbrst3
        '
        Me.cmbrst3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbrst3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.cmbrst3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbrst3.Location = New System.Drawing.Point(305, 9)
        Me.cmbrst3.Name = "cmbrst3"
        Me.cmbrst3.Size = New System.Drawing.Size(114, 22)
        Me.cmbrst3.TabIndex = 175
        Me.cmbrst3.Text = " "
        '
        'lblasc3
        '
        Me.lblasc3.AutoSize = True
        Me.lblasc3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblasc3.ForeColor = System.Drawing.Color.Silver
        Me.lblasc3.Location = New System.Drawing.Point(6, 10)
        Me.lblasc3.Name = "lblasc3"
        Me.lblasc3.Size = New System.Drawing.Size(15, 16)
        Me.lblasc3.TabIndex = 171
        Me.lblasc3.Text = "3"
        '
        'lblnormal3
        '
        Me.lblnormal3.AutoSize = True
        Me.lblnormal3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnormal3.ForeColor = System.Drawing.Color.Navy
        Me.lblnormal3.Location = New System.Drawing.Point(517, 12)
        Me.lblnormal3.Name = "lblnormal3"
        Me.lblnormal3.Size = New System.Drawing.Size(17, 16)
        Me.lblnormal3.TabIndex = 172
        Me.lblnormal3.Text = "C"
        '
        'lblp3
        '
        Me.lblp3.AutoSize = True
        Me.lblp3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblp3.ForeColor = System.Drawing.Color.Navy
        Me.lblp3.Location = New System.Drawing.Point(31, 11)
        Me.lblp3.Name = "lblp3"
        Me.lblp3.Size = New System.Drawing.Size(22, 16)
        Me.lblp3.TabIndex = 170
        Me.lblp3.Text = "33"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.ComboBox3)
        Me.GroupBox4.Controls.Add(Me.cmbrst4)
        Me.GroupBox4.Controls.Add(Me.lblasc4)
        Me.GroupBox4.Controls.Add(Me.lblnormal4)
        Me.GroupBox4.Controls.Add(Me.lblp4)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 111)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(679, 35)
        Me.GroupBox4.TabIndex = 252
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "-"
        '
        'ComboBox3
        '
        Me.ComboBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboBox3.DropDownWidth = 200
        Me.ComboBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(420, 7)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(94, 23)
        Me.ComboBox3.TabIndex = 180
        Me.ComboBox3.Text = "Select"
        '
        'cmbrst4
        '
        Me.cmbrst4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbrst4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.cmbrst4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbrst4.Location = New System.Drawing.Point(305, 8)
        Me.cmbrst4.Name = "cmbrst4"
        Me.cmbrst4.Size = New System.Drawing.Size(114, 22)
        Me.cmbrst4.TabIndex = 176
        Me.cmbrst4.Text = " "
        '
        'lblasc4
        '
        Me.lblasc4.AutoSize = True
        Me.lblasc4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblasc4.ForeColor = System.Drawing.Color.Silver
        Me.lblasc4.Location = New System.Drawing.Point(6, 10)
        Me.lblasc4.Name = "lblasc4"
        Me.lblasc4.Size = New System.Drawing.Size(15, 16)
        Me.lblasc4.TabIndex = 171
        Me.lblasc4.Text = "4"
        '
        'lblnormal4
        '
        Me.lblnormal4.AutoSize = True
        Me.lblnormal4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnormal4.ForeColor = System.Drawing.Color.Navy
        Me.lblnormal4.Location = New System.Drawing.Point(517, 12)
        Me.lblnormal4.Name = "lblnormal4"
        Me.lblnormal4.Size = New System.Drawing.Size(18, 16)
        Me.lblnormal4.TabIndex = 172
        Me.lblnormal4.Text = "D"
        '
        'lblp4
        '
        Me.lblp4.AutoSize = True
        Me.lblp4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblp4.ForeColor = System.Drawing.Color.Navy
        Me.lblp4.Location = New System.Drawing.Point(31, 11)
        Me.lblp4.Name = "lblp4"
        Me.lblp4.Size = New System.Drawing.Size(22, 16)
        Me.lblp4.TabIndex = 170
        Me.lblp4.Text = "44"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.ComboBox7)
        Me.GroupBox8.Controls.Add(Me.cmbrst8)
        Me.GroupBox8.Controls.Add(Me.lblasc8)
        Me.GroupBox8.Controls.Add(Me.lblnormal8)
        Me.GroupBox8.Controls.Add(Me.lblp8)
        Me.GroupBox8.Location = New System.Drawing.Point(11, 220)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(679, 35)
        Me.GroupBox8.TabIndex = 257
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "-"
        '
        'ComboBox7
        '
        Me.ComboBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboBox7.DropDownWidth = 200
        Me.ComboBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Location = New System.Drawing.Point(421, 8)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(94, 23)
        Me.ComboBox7.TabIndex = 183
        Me.ComboBox7.Text = "Select"
        '
        'cmbrst8
        '
        Me.cmbrst8.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbrst8.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.cmbrst8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbrst8.Location = New System.Drawing.Point(306, 8)
        Me.cmbrst8.Name = "cmbrst8"
        Me.cmbrst8.Size = New System.Drawing.Size(114, 22)
        Me.cmbrst8.TabIndex = 180
        Me.cmbrst8.Text = " "
        '
        'lblasc8
        '
        Me.lblasc8.AutoSize = True
        Me.lblasc8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblasc8.ForeColor = System.Drawing.Color.Silver
        Me.lblasc8.Location = New System.Drawing.Point(6, 10)
        Me.lblasc8.Name = "lblasc8"
        Me.lblasc8.Size = New System.Drawing.Size(15, 16)
        Me.lblasc8.TabIndex = 171
        Me.lblasc8.Text = "8"
        '
        'lblnormal8
        '
        Me.lblnormal8.AutoSize = True
        Me.lblnormal8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnormal8.ForeColor = System.Drawing.Color.Navy
        Me.lblnormal8.Location = New System.Drawing.Point(517, 12)
        Me.lblnormal8.Name = "lblnormal8"
        Me.lblnormal8.Size = New System.Drawing.Size(18, 16)
        Me.lblnormal8.TabIndex = 172
        Me.lblnormal8.Text = "H"
        '
        'lblp8
        '
        Me.lblp8.AutoSize = True
        Me.lblp8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblp8.ForeColor = System.Drawing.Color.Navy
        Me.lblp8.Location = New System.Drawing.Point(31, 11)
        Me.lblp8.Name = "lblp8"
        Me.lblp8.Size = New System.Drawing.Size(22, 16)
        Me.lblp8.TabIndex = 170
        Me.lblp8.Text = "88"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.ComboBox6)
        Me.GroupBox7.Controls.Add(Me.cmbrst7)
        Me.GroupBox7.Controls.Add(Me.lblasc7)
        Me.GroupBox7.Controls.Add(Me.lblnormal7)
        Me.GroupBox7.Controls.Add(Me.lblp7)
        Me.GroupBox7.Location = New System.Drawing.Point(11, 193)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(679, 35)
        Me.GroupBox7.TabIndex = 256
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "-"
        '
        'ComboBox6
        '
        Me.ComboBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboBox6.DropDownWidth = 200
        Me.ComboBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Location = New System.Drawing.Point(421, 8)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(94, 23)
        Me.ComboBox6.TabIndex = 182
        Me.ComboBox6.Text = "Select"
        '
        'cmbrst7
        '
        Me.cmbrst7.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbrst7.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.cmbrst7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbrst7.Location = New System.Drawing.Point(306, 8)
        Me.cmbrst7.Name = "cmbrst7"
        Me.cmbrst7.Size = New System.Drawing.Size(114, 22)
        Me.cmbrst7.TabIndex = 179
        Me.cmbrst7.Text = " "
        '
        'lblasc7
        '
        Me.lblasc7.AutoSize = True
        Me.lblasc7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblasc7.ForeColor = System.Drawing.Color.Silver
        Me.lblasc7.Location = New System.Drawing.Point(6, 10)
        Me.lblasc7.Name = "lblasc7"
        Me.lblasc7.Size = New System.Drawing.Size(15, 16)
        Me.lblasc7.TabIndex = 171
        Me.lblasc7.Text = "7"
        '
        'lblnormal7
        '
        Me.lblnormal7.AutoSize = True
        Me.lblnormal7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnormal7.ForeColor = System.Drawing.Color.Navy
        Me.lblnormal7.Location = New System.Drawing.Point(517, 14)
        Me.lblnormal7.Name = "lblnormal7"
        Me.lblnormal7.Size = New System.Drawing.Size(18, 16)
        Me.lblnormal7.TabIndex = 172
        Me.lblnormal7.Text = "G"
        '
        'lblp7
        '
        Me.lblp7.AutoSize = True
        Me.lblp7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblp7.ForeColor = System.Drawing.Color.Navy
        Me.lblp7.Location = New System.Drawing.Point(31, 11)
        Me.lblp7.Name = "lblp7"
        Me.lblp7.Size = New System.Drawing.Size(22, 16)
        Me.lblp7.TabIndex = 170
        Me.lblp7.Text = "77"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.ComboBox5)
        Me.GroupBox6.Controls.Add(Me.cmbrst6)
        Me.GroupBox6.Controls.Add(Me.lblasc6)
        Me.GroupBox6.Controls.Add(Me.lblnormal6)
        Me.GroupBox6.Controls.Add(Me.lblp6)
        Me.GroupBox6.Location = New System.Drawing.Point(12, 165)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(679, 35)
        Me.GroupBox6.TabIndex = 255
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "-"
        '
        'ComboBox5
        '
        Me.ComboBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboBox5.DropDownWidth = 200
        Me.ComboBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Location = New System.Drawing.Point(420, 9)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(94, 23)
        Me.ComboBox5.TabIndex = 182
        Me.ComboBox5.Text = "Select"
        '
        'cmbrst6
        '
        Me.cmbrst6.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbrst6.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.cmbrst6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbrst6.Location = New System.Drawing.Point(305, 9)
        Me.cmbrst6.Name = "cmbrst6"
        Me.cmbrst6.Size = New System.Drawing.Size(114, 22)
        Me.cmbrst6.TabIndex = 178
        Me.cmbrst6.Text = " "
        '
        'lblasc6
        '
        Me.lblasc6.AutoSize = True
        Me.lblasc6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblasc6.ForeColor = System.Drawing.Color.Silver
        Me.lblasc6.Location = New System.Drawing.Point(6, 10)
        Me.lblasc6.Name = "lblasc6"
        Me.lblasc6.Size = New System.Drawing.Size(15, 16)
        Me.lblasc6.TabIndex = 171
        Me.lblasc6.Text = "6"
        '
        'lblnormal6
        '
        Me.lblnormal6.AutoSize = True
        Me.lblnormal6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnormal6.ForeColor = System.Drawing.Color.Navy
        Me.lblnormal6.Location = New System.Drawing.Point(517, 14)
        Me.lblnormal6.Name = "lblnormal6"
        Me.lblnormal6.Size = New System.Drawing.Size(16, 16)
        Me.lblnormal6.TabIndex = 172
        Me.lblnormal6.Text = "F"
        '
        'lblp6
        '
        Me.lblp6.AutoSize = True
        Me.lblp6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblp6.ForeColor = System.Drawing.Color.Navy
        Me.lblp6.Location = New System.Drawing.Point(31, 11)
        Me.lblp6.Name = "lblp6"
        Me.lblp6.Size = New System.Drawing.Size(22, 16)
        Me.lblp6.TabIndex = 170
        Me.lblp6.Text = "66"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.ComboBox4)
        Me.GroupBox5.Controls.Add(Me.cmbrst5)
        Me.GroupBox5.Controls.Add(Me.lblasc5)
        Me.GroupBox5.Controls.Add(Me.lblnormal5)
        Me.GroupBox5.Controls.Add(Me.lblp5)
        Me.GroupBox5.Location = New System.Drawing.Point(12, 138)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(679, 35)
        Me.GroupBox5.TabIndex = 254
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "-"
        '
        'ComboBox4
        '
        Me.ComboBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboBox4.DropDownWidth = 200
        Me.ComboBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(420, 8)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(94, 23)
        Me.ComboBox4.TabIndex = 181
        Me.ComboBox4.Text = "Select"
        '
        'cmbrst5
        '
        Me.cmbrst5.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbrst5.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.cmbrst5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbrst5.Location = New System.Drawing.Point(305, 8)
        Me.cmbrst5.Name = "cmbrst5"
        Me.cmbrst5.Size = New System.Drawing.Size(114, 22)
        Me.cmbrst5.TabIndex = 177
        Me.cmbrst5.Text = " "
        '
        'lblasc5
        '
        Me.lblasc5.AutoSize = True
        Me.lblasc5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblasc5.ForeColor = System.Drawing.Color.Silver
        Me.lblasc5.Location = New System.Drawing.Point(6, 10)
        Me.lblasc5.Name = "lblasc5"
        Me.lblasc5.Size = New System.Drawing.Size(15, 16)
        Me.lblasc5.TabIndex = 171
        Me.lblasc5.Text = "5"
        '
        'lblnormal5
        '
        Me.lblnormal5.AutoSize = True
        Me.lblnormal5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnormal5.ForeColor = System.Drawing.Color.Navy
        Me.lblnormal5.Location = New System.Drawing.Point(517, 12)
        Me.lblnormal5.Name = "lblnormal5"
        Me.lblnormal5.Size = New System.Drawing.Size(17, 16)
        Me.lblnormal5.TabIndex = 172
        Me.lblnormal5.Text = "E"
        '
        'lblp5
        '
        Me.lblp5.AutoSize = True
        Me.lblp5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblp5.ForeColor = System.Drawing.Color.Navy
        Me.lblp5.Location = New System.Drawing.Point(31, 11)
        Me.lblp5.Name = "lblp5"
        Me.lblp5.Size = New System.Drawing.Size(22, 16)
        Me.lblp5.TabIndex = 170
        Me.lblp5.Text = "55"
        '
        'GroupBox1616
        '
        Me.GroupBox1616.Controls.Add(Me.ComboBox15)
        Me.GroupBox1616.Controls.Add(Me.cmbrst16)
        Me.GroupBox1616.Controls.Add(Me.lblasc16)
        Me.GroupBox1616.Controls.Add(Me.lblnormal16)
        Me.GroupBox1616.Controls.Add(Me.lblp16)
        Me.GroupBox1616.Location = New System.Drawing.Point(10, 442)
        Me.GroupBox1616.Name = "GroupBox1616"
        Me.GroupBox1616.Size = New System.Drawing.Size(679, 35)
        Me.GroupBox1616.TabIndex = 265
        Me.GroupBox1616.TabStop = False
        Me.GroupBox1616.Text = "-"
        '
        'ComboBox15
        '
        Me.ComboBox15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboBox15.DropDownWidth = 200
        Me.ComboBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Location = New System.Drawing.Point(421, 8)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.Size = New System.Drawing.Size(94, 23)
        Me.ComboBox15.TabIndex = 187
        Me.ComboBox15.Text = "Select"
        '
        'cmbrst16
        '
        Me.cmbrst16.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbrst16.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.cmbrst16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbrst16.Location = New System.Drawing.Point(305, 8)
        Me.cmbrst16.Name = "cmbrst16"
        Me.cmbrst16.Size = New System.Drawing.Size(114, 22)
        Me.cmbrst16.TabIndex = 187
        Me.cmbrst16.Text = " "
        '
        'lblasc16
        '
        Me.lblasc16.AutoSize = True
        Me.lblasc16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblasc16.ForeColor = System.Drawing.Color.Silver
        Me.lblasc16.Location = New System.Drawing.Point(6, 10)
        Me.lblasc16.Name = "lblasc16"
        Me.lblasc16.Size = New System.Drawing.Size(22, 16)
        Me.lblasc16.TabIndex = 171
        Me.lblasc16.Text = "16"
        '
        'lblnormal16
        '
        Me.lblnormal16.AutoSize = True
        Me.lblnormal16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnormal16.ForeColor = System.Drawing.Color.Navy
        Me.lblnormal16.Location = New System.Drawing.Point(517, 12)
        Me.lblnormal16.Name = "lblnormal16"
        Me.lblnormal16.Size = New System.Drawing.Size(18, 16)
        Me.lblnormal16.TabIndex = 172
        Me.lblnormal16.Text = "H"
        '
        'lblp16
        '
        Me.lblp16.AutoSize = True
        Me.lblp16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblp16.ForeColor = System.Drawing.Color.Navy
        Me.lblp16.Location = New System.Drawing.Point(31, 11)
        Me.lblp16.Name = "lblp16"
        Me.lblp16.Size = New System.Drawing.Size(36, 16)
        Me.lblp16.TabIndex = 170
        Me.lblp16.Text = "1616"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.ComboBox11)
        Me.GroupBox12.Controls.Add(Me.cmbrst12)
        Me.GroupBox12.Controls.Add(Me.lbl12)
        Me.GroupBox12.Controls.Add(Me.lblnormal12)
        Me.GroupBox12.Controls.Add(Me.lblp12)
        Me.GroupBox12.Location = New System.Drawing.Point(10, 332)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(679, 35)
        Me.GroupBox12.TabIndex = 261
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "-"
        '
        'ComboBox11
        '
        Me.ComboBox11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboBox11.DropDownWidth = 200
        Me.ComboBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Location = New System.Drawing.Point(421, 8)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(94, 23)
        Me.ComboBox11.TabIndex = 186
        Me.ComboBox11.Text = "Select"
        '
        'cmbrst12
        '
        Me.cmbrst12.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbrst12.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.cmbrst12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbrst12.Location = New System.Drawing.Point(306, 8)
        Me.cmbrst12.Name = "cmbrst12"
        Me.cmbrst12.Size = New System.Drawing.Size(114, 22)
        Me.cmbrst12.TabIndex = 183
        Me.cmbrst12.Text = " "
        '
        'lbl12
        '
        Me.lbl12.AutoSize = True
        Me.lbl12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl12.ForeColor = System.Drawing.Color.Silver
        Me.lbl12.Location = New System.Drawing.Point(6, 10)
        Me.lbl12.Name = "lbl12"
        Me.lbl12.Size = New System.Drawing.Size(22, 16)
        Me.lbl12.TabIndex = 171
        Me.lbl12.Text = "12"
        '
        'lblnormal12
        '
        Me.lblnormal12.AutoSize = True
        Me.lblnormal12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnormal12.ForeColor = System.Drawing.Color.Navy
        Me.lblnormal12.Location = New System.Drawing.Point(517, 12)
        Me.lblnormal12.Name = "lblnormal12"
        Me.lblnormal12.Size = New System.Drawing.Size(18, 16)
        Me.lblnormal12.TabIndex = 172
        Me.lblnormal12.Text = "D"
        '
        'lblp12
        '
        Me.lblp12.AutoSize = True
        Me.lblp12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblp12.ForeColor = System.Drawing.Color.Navy
        Me.lblp12.Location = New System.Drawing.Point(31, 11)
        Me.lblp12.Name = "lblp12"
        Me.lblp12.Size = New System.Drawing.Size(36, 16)
        Me.lblp12.TabIndex = 170
        Me.lblp12.Text = "1212"
        '
        'GroupBox1515
        '
        Me.GroupBox1515.Controls.Add(Me.ComboBox14)
        Me.GroupBox1515.Controls.Add(Me.cmbrst15)
        Me.GroupBox1515.Controls.Add(Me.lblasc15)
        Me.GroupBox1515.Controls.Add(Me.lblnormal15)
        Me.GroupBox1515.Controls.Add(Me.lblp15)
        Me.GroupBox1515.Location = New System.Drawing.Point(10, 414)
        Me.GroupBox1515.Name = "GroupBox1515"
        Me.GroupBox1515.Size = New System.Drawing.Size(679, 35)
        Me.GroupBox1515.TabIndex = 264
        Me.GroupBox1515.TabStop = False
        Me.GroupBox1515.Text = "-"
        '
        'ComboBox14
        '
        Me.ComboBox14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboBox14.DropDownWidth = 200
        Me.ComboBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Location = New System.Drawing.Point(421, 8)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Size = New System.Drawing.Size(94, 23)
        Me.ComboBox14.TabIndex = 178
        Me.ComboBox14.Text = "Select"
        '
        'cmbrst15
        '
        Me.cmbrst15.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbrst15.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.cmbrst15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbrst15.Location = New System.Drawing.Point(305, 8)
        Me.cmbrst15.Name = "cmbrst15"
        Me.cmbrst15.Size = New System.Drawing.Size(114, 22)
        Me.cmbrst15.TabIndex = 186
        Me.cmbrst15.Text = " "
        '
        'lblasc15
        '
        Me.lblasc15.AutoSize = True
        Me.lblasc15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblasc15.ForeColor = System.Drawing.Color.Silver
        Me.lblasc15.Location = New System.Drawing.Point(6, 10)
        Me.lblasc15.Name = "lblasc15"
        Me.lblasc15.Size = New System.Drawing.Size(22, 16)
        Me.lblasc15.TabIndex = 171
        Me.lblasc15.Text = "15"
        '
        'lblnormal15
        '
        Me.lblnormal15.AutoSize = True
        Me.lblnormal15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnormal15.ForeColor = System.Drawing.Color.Navy
        Me.lblnormal15.Location = New System.Drawing.Point(517, 14)
        Me.lblnormal15.Name = "lblnormal15"
        Me.lblnormal15.Size = New System.Drawing.Size(18, 16)
        Me.lblnormal15.TabIndex = 172
        Me.lblnormal15.Text = "G"
        '
        'lblp15
        '
        Me.lblp15.AutoSize = True
        Me.lblp15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblp15.ForeColor = System.Drawing.Color.Navy
        Me.lblp15.Location = New System.Drawing.Point(31, 11)
        Me.lblp15.Name = "lblp15"
        Me.lblp15.Size = New System.Drawing.Size(36, 16)
        Me.lblp15.TabIndex = 170
        Me.lblp15.Text = "1515"
        '
        'GroupBox1111
        '
        Me.GroupBox1111.Controls.Add(Me.ComboBox10)
        Me.GroupBox1111.Controls.Add(Me.cmbrst11)
        Me.GroupBox1111.Controls.Add(Me.lblasc11)
        Me.GroupBox1111.Controls.Add(Me.lblnormal11)
        Me.GroupBox1111.Controls.Add(Me.lblp11)
        Me.GroupBox1111.Location = New System.Drawing.Point(10, 305)
        Me.GroupBox1111.Name = "GroupBox1111"
        Me.GroupBox1111.Size = New System.Drawing.Size(679, 35)
        Me.GroupBox1111.TabIndex = 260
        Me.GroupBox1111.TabStop = False
        Me.GroupBox1111.Text = "-"
        '
        'ComboBox10
        '
        Me.ComboBox10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboBox10.DropDownWidth = 200
        Me.ComboBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Location = New System.Drawing.Point(421, 8)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(94, 23)
        Me.ComboBox10.TabIndex = 185
        Me.ComboBox10.Text = "Select"
        '
        'cmbrst11
        '
        Me.cmbrst11.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbrst11.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.cmbrst11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbrst11.Location = New System.Drawing.Point(306, 8)
        Me.cmbrst11.Name = "cmbrst11"
        Me.cmbrst11.Size = New System.Drawing.Size(114, 22)
        Me.cmbrst11.TabIndex = 183
        Me.cmbrst11.Text = " "
        '
        'lblasc11
        '
        Me.lblasc11.AutoSize = True
        Me.lblasc11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblasc11.ForeColor = System.Drawing.Color.Silver
        Me.lblasc11.Location = New System.Drawing.Point(6, 10)
        Me.lblasc11.Name = "lblasc11"
        Me.lblasc11.Size = New System.Drawing.Size(22, 16)
        Me.lblasc11.TabIndex = 171
        Me.lblasc11.Text = "11"
        '
        'lblnormal11
        '
        Me.lblnormal11.AutoSize = True
        Me.lblnormal11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnormal11.ForeColor = System.Drawing.Color.Navy
        Me.lblnormal11.Location = New System.Drawing.Point(517, 12)
        Me.lblnormal11.Name = "lblnormal11"
        Me.lblnormal11.Size = New System.Drawing.Size(17, 16)
        Me.lblnormal11.TabIndex = 172
        Me.lblnormal11.Text = "C"
        '
        'lblp11
        '
        Me.lblp11.AutoSize = True
        Me.lblp11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblp11.ForeColor = System.Drawing.Color.Navy
        Me.lblp11.Location = New System.Drawing.Point(31, 11)
        Me.lblp11.Name = "lblp11"
        Me.lblp11.Size = New System.Drawing.Size(36, 16)
        Me.lblp11.TabIndex = 170
        Me.lblp11.Text = "1111"
        '
        'GroupBox1414
        '
        Me.GroupBox1414.Controls.Add(Me.ComboBox13)
        Me.GroupBox1414.Controls.Add(Me.cmbrst14)
        Me.GroupBox1414.Controls.Add(Me.lblasc14)
        Me.GroupBox1414.Controls.Add(Me.lblnormal14)
        Me.GroupBox1414.Controls.Add(Me.lblp14)
        Me.GroupBox1414.Location = New System.Drawing.Point(10, 386)
        Me.GroupBox1414.Name = "GroupBox1414"
        Me.GroupBox1414.Size = New System.Drawing.Size(679, 35)
        Me.GroupBox1414.TabIndex = 263
        Me.GroupBox1414.TabStop = False
        Me.GroupBox1414.Text = "-"
        '
        'ComboBox13
        '
        Me.ComboBox13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboBox13.DropDownWidth = 200
        Me.ComboBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Location = New System.Drawing.Point(421, 8)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(94, 23)
        Me.ComboBox13.TabIndex = 187
        Me.ComboBox13.Text = "Select"
        '
        'cmbrst14
        '
        Me.cmbrst14.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbrst14.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.cmbrst14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbrst14.Location = New System.Drawing.Point(305, 8)
        Me.cmbrst14.Name = "cmbrst14"
        Me.cmbrst14.Size = New System.Drawing.Size(114, 22)
        Me.cmbrst14.TabIndex = 185
        Me.cmbrst14.Text = " "
        '
        'lblasc14
        '
        Me.lblasc14.AutoSize = True
        Me.lblasc14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblasc14.ForeColor = System.Drawing.Color.Silver
        Me.lblasc14.Location = New System.Drawing.Point(6, 10)
        Me.lblasc14.Name = "lblasc14"
        Me.lblasc14.Size = New System.Drawing.Size(22, 16)
        Me.lblasc14.TabIndex = 171
        Me.lblasc14.Text = "14"
        '
        'lblnormal14
        '
        Me.lblnormal14.AutoSize = True
        Me.lblnormal14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnormal14.ForeColor = System.Drawing.Color.Navy
        Me.lblnormal14.Location = New System.Drawing.Point(517, 14)
        Me.lblnormal14.Name = "lblnormal14"
        Me.lblnormal14.Size = New System.Drawing.Size(16, 16)
        Me.lblnormal14.TabIndex = 172
        Me.lblnormal14.Text = "F"
        '
        'lblp14
        '
        Me.lblp14.AutoSize = True
        Me.lblp14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblp14.ForeColor = System.Drawing.Color.Navy
        Me.lblp14.Location = New System.Drawing.Point(31, 11)
        Me.lblp14.Name = "lblp14"
        Me.lblp14.Size = New System.Drawing.Size(36, 16)
        Me.lblp14.TabIndex = 170
        Me.lblp14.Text = "1414"
        '
        'GroupBox1010
        '
        Me.GroupBox1010.Controls.Add(Me.ComboBox9)
        Me.GroupBox1010.Controls.Add(Me.cmbrst10)
        Me.GroupBox1010.Controls.Add(Me.lblasc10)
        Me.GroupBox1010.Controls.Add(Me.lblnormal10)
        Me.GroupBox1010.Controls.Add(Me.lblp10)
        Me.GroupBox1010.Location = New System.Drawing.Point(11, 277)
        Me.GroupBox1010.Name = "GroupBox1010"
        Me.GroupBox1010.Size = New System.Drawing.Size(679, 35)
        Me.GroupBox1010.TabIndex = 259
        Me.GroupBox1010.TabStop = False
        Me.GroupBox1010.Text = "-"
        '
        'ComboBox9
        '
        Me.ComboBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboBox9.DropDownWidth = 200
        Me.ComboBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Location = New System.Drawing.Point(420, 8)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(94, 23)
        Me.ComboBox9.TabIndex = 185
        Me.ComboBox9.Text = "Select"
        '
        'cmbrst10
        '
        Me.cmbrst10.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbrst10.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.cmbrst10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbrst10.Location = New System.Drawing.Point(305, 8)
        Me.cmbrst10.Name = "cmbrst10"
        Me.cmbrst10.Size = New System.Drawing.Size(114, 22)
        Me.cmbrst10.TabIndex = 182
        Me.cmbrst10.Text = " "
        '
        'lblasc10
        '
        Me.lblasc10.AutoSize = True
        Me.lblasc10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblasc10.ForeColor = System.Drawing.Color.Silver
        Me.lblasc10.Location = New System.Drawing.Point(6, 10)
        Me.lblasc10.Name = "lblasc10"
        Me.lblasc10.Size = New System.Drawing.Size(22, 16)
        Me.lblasc10.TabIndex = 171
        Me.lblasc10.Text = "10"
        '
        'lblnormal10
        '
        Me.lblnormal10.AutoSize = True
        Me.lblnormal10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnormal10.ForeColor = System.Drawing.Color.Navy
        Me.lblnormal10.Location = New System.Drawing.Point(517, 12)
        Me.lblnormal10.Name = "lblnormal10"
        Me.lblnormal10.Size = New System.Drawing.Size(17, 16)
        Me.lblnormal10.TabIndex = 172
        Me.lblnormal10.Text = "B"
        '
        'lblp10
        '
        Me.lblp10.AutoSize = True
        Me.lblp10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblp10.ForeColor = System.Drawing.Color.Navy
        Me.lblp10.Location = New System.Drawing.Point(31, 11)
        Me.lblp10.Name = "lblp10"
        Me.lblp10.Size = New System.Drawing.Size(36, 16)
        Me.lblp10.TabIndex = 170
        Me.lblp10.Text = "1010"
        '
        'GroupBox1313
        '
        Me.GroupBox1313.Controls.Add(Me.ComboBox12)
        Me.GroupBox1313.Controls.Add(Me.cmbrst13)
        Me.GroupBox1313.Controls.Add(Me.lbl13)
        Me.GroupBox1313.Controls.Add(Me.lblnormal13)
        Me.GroupBox1313.Controls.Add(Me.lblp13)
        Me.GroupBox1313.Location = New System.Drawing.Point(10, 359)
        Me.GroupBox1313.Name = "GroupBox1313"
        Me.GroupBox1313.Size = New System.Drawing.Size(679, 35)
        Me.GroupBox1313.TabIndex = 262
        Me.GroupBox1313.TabStop = False
        Me.GroupBox1313.Text = "-"
        '
        'ComboBox12
        '
        Me.ComboBox12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboBox12.DropDownWidth = 200
        Me.ComboBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Location = New System.Drawing.Point(421, 8)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(94, 23)
        Me.ComboBox12.TabIndex = 186
        Me.ComboBox12.Text = "Select"
        '
        'cmbrst13
        '
        Me.cmbrst13.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbrst13.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.cmbrst13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbrst13.Location = New System.Drawing.Point(306, 8)
        Me.cmbrst13.Name = "cmbrst13"
        Me.cmbrst13.Size = New System.Drawing.Size(114, 22)
        Me.cmbrst13.TabIndex = 184
        Me.cmbrst13.Text = " "
        '
        'lbl13
        '
        Me.lbl13.AutoSize = True
        Me.lbl13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl13.ForeColor = System.Drawing.Color.Silver
        Me.lbl13.Location = New System.Drawing.Point(6, 10)
        Me.lbl13.Name = "lbl13"
        Me.lbl13.Size = New System.Drawing.Size(22, 16)
        Me.lbl13.TabIndex = 171
        Me.lbl13.Text = "13"
        '
        'lblnormal13
        '
        Me.lblnormal13.AutoSize = True
        Me.lblnormal13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnormal13.ForeColor = System.Drawing.Color.Navy
        Me.lblnormal13.Location = New System.Drawing.Point(517, 12)
        Me.lblnormal13.Name = "lblnormal13"
        Me.lblnormal13.Size = New System.Drawing.Size(17, 16)
        Me.lblnormal13.TabIndex = 172
        Me.lblnormal13.Text = "E"
        '
        'lblp13
        '
        Me.lblp13.AutoSize = True
        Me.lblp13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblp13.ForeColor = System.Drawing.Color.Navy
        Me.lblp13.Location = New System.Drawing.Point(31, 11)
        Me.lblp13.Name = "lblp13"
        Me.lblp13.Size = New System.Drawing.Size(36, 16)
        Me.lblp13.TabIndex = 170
        Me.lblp13.Text = "1313"
        '
        'GroupBox99
        '
        Me.GroupBox99.Controls.Add(Me.ComboBox8)
        Me.GroupBox99.Controls.Add(Me.cmbrst9)
        Me.GroupBox99.Controls.Add(Me.lblasc9)
        Me.GroupBox99.Controls.Add(Me.lblnormal9)
        Me.GroupBox99.Controls.Add(Me.lblp9)
        Me.GroupBox99.Location = New System.Drawing.Point(11, 248)
        Me.GroupBox99.Name = "GroupBox99"
        Me.GroupBox99.Size = New System.Drawing.Size(679, 35)
        Me.GroupBox99.TabIndex = 258
        Me.GroupBox99.TabStop = False
        Me.GroupBox99.Text = "-"
        '
        'ComboBox8
        '
        Me.ComboBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboBox8.DropDownWidth = 200
        Me.ComboBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Location = New System.Drawing.Point(421, 7)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(94, 23)
        Me.ComboBox8.TabIndex = 184
        Me.ComboBox8.Text = "Select"
        '
        'cmbrst9
        '
        Me.cmbrst9.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbrst9.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.cmbrst9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbrst9.Location = New System.Drawing.Point(305, 8)
        Me.cmbrst9.Name = "cmbrst9"
        Me.cmbrst9.Size = New System.Drawing.Size(114, 22)
        Me.cmbrst9.TabIndex = 181
        Me.cmbrst9.Text = " "
        '
        'lblasc9
        '
        Me.lblasc9.AutoSize = True
        Me.lblasc9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblasc9.ForeColor = System.Drawing.Color.Silver
        Me.lblasc9.Location = New System.Drawing.Point(6, 10)
        Me.lblasc9.Name = "lblasc9"
        Me.lblasc9.Size = New System.Drawing.Size(15, 16)
        Me.lblasc9.TabIndex = 171
        Me.lblasc9.Text = "9"
        '
        'lblnormal9
        '
        Me.lblnormal9.AutoSize = True
        Me.lblnormal9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnormal9.ForeColor = System.Drawing.Color.Navy
        Me.lblnormal9.Location = New System.Drawing.Point(517, 12)
        Me.lblnormal9.Name = "lblnormal9"
        Me.lblnormal9.Size = New System.Drawing.Size(17, 16)
        Me.lblnormal9.TabIndex = 172
        Me.lblnormal9.Text = "A"
        '
        'lblp9
        '
        Me.lblp9.AutoSize = True
        Me.lblp9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblp9.ForeColor = System.Drawing.Color.Navy
        Me.lblp9.Location = New System.Drawing.Point(31, 11)
        Me.lblp9.Name = "lblp9"
        Me.lblp9.Size = New System.Drawing.Size(22, 16)
        Me.lblp9.TabIndex = 170
        Me.lblp9.Text = "99"
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.ComboBox16)
        Me.GroupBox17.Controls.Add(Me.cmbrst17)
        Me.GroupBox17.Controls.Add(Me.lblasc17)
        Me.GroupBox17.Controls.Add(Me.lblnormal17)
        Me.GroupBox17.Controls.Add(Me.lblp17)
        Me.GroupBox17.Location = New System.Drawing.Point(10, 469)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(679, 35)
        Me.GroupBox17.TabIndex = 266
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "-"
        '
        'ComboBox16
        '
        Me.ComboBox16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboBox16.DropDownWidth = 200
        Me.ComboBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Location = New System.Drawing.Point(421, 8)
        Me.ComboBox16.Name = "ComboBox16"
        Me.ComboBox16.Size = New System.Drawing.Size(94, 23)
        Me.ComboBox16.TabIndex = 188
        Me.ComboBox16.Text = "Select"
        '
        'cmbrst17
        '
        Me.cmbrst17.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbrst17.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.cmbrst17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbrst17.Location = New System.Drawing.Point(305, 8)
        Me.cmbrst17.Name = "cmbrst17"
        Me.cmbrst17.Size = New System.Drawing.Size(114, 22)
        Me.cmbrst17.TabIndex = 188
        Me.cmbrst17.Text = " "
        '
        'lblasc17
        '
        Me.lblasc17.AutoSize = True
        Me.lblasc17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblasc17.ForeColor = System.Drawing.Color.Silver
        Me.lblasc17.Location = New System.Drawing.Point(6, 10)
        Me.lblasc17.Name = "lblasc17"
        Me.lblasc17.Size = New System.Drawing.Size(22, 16)
        Me.lblasc17.TabIndex = 171
        Me.lblasc17.Text = "17"
        '
        'lblnormal17
        '
        Me.lblnormal17.AutoSize = True
        Me.lblnormal17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnormal17.ForeColor = System.Drawing.Color.Navy
        Me.lblnormal17.Location = New System.Drawing.Point(517, 12)
        Me.lblnormal17.Name = "lblnormal17"
        Me.lblnormal17.Size = New System.Drawing.Size(17, 16)
        Me.lblnormal17.TabIndex = 172
        Me.lblnormal17.Text = "A"
        '
        'lblp17
        '
        Me.lblp17.AutoSize = True
        Me.lblp17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblp17.ForeColor = System.Drawing.Color.Navy
        Me.lblp17.Location = New System.Drawing.Point(31, 11)
        Me.lblp17.Name = "lblp17"
        Me.lblp17.Size = New System.Drawing.Size(36, 16)
        Me.lblp17.TabIndex = 170
        Me.lblp17.Text = "1717"
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.ComboBox17)
        Me.GroupBox18.Controls.Add(Me.cmbrst18)
        Me.GroupBox18.Controls.Add(Me.lblasc18)
        Me.GroupBox18.Controls.Add(Me.lblnormal18)
        Me.GroupBox18.Controls.Add(Me.lblp18)
        Me.GroupBox18.Location = New System.Drawing.Point(9, 497)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(679, 35)
        Me.GroupBox18.TabIndex = 267
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "-"
        '
        'ComboBox17
        '
        Me.ComboBox17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboBox17.DropDownWidth = 200
        Me.ComboBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Location = New System.Drawing.Point(422, 7)
        Me.ComboBox17.Name = "ComboBox17"
        Me.ComboBox17.Size = New System.Drawing.Size(94, 23)
        Me.ComboBox17.TabIndex = 190
        Me.ComboBox17.Text = "Select"
        '
        'cmbrst18
        '
        Me.cmbrst18.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbrst18.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.cmbrst18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbrst18.Location = New System.Drawing.Point(305, 8)
        Me.cmbrst18.Name = "cmbrst18"
        Me.cmbrst18.Size = New System.Drawing.Size(115, 22)
        Me.cmbrst18.TabIndex = 189
        Me.cmbrst18.Text = " "
        '
        'lblasc18
        '
        Me.lblasc18.AutoSize = True
        Me.lblasc18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblasc18.ForeColor = System.Drawing.Color.Silver
        Me.lblasc18.Location = New System.Drawing.Point(6, 10)
        Me.lblasc18.Name = "lblasc18"
        Me.lblasc18.Size = New System.Drawing.Size(22, 16)
        Me.lblasc18.TabIndex = 171
        Me.lblasc18.Text = "18"
        '
        'lblnormal18
        '
        Me.lblnormal18.AutoSize = True
        Me.lblnormal18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnormal18.ForeColor = System.Drawing.Color.Navy
        Me.lblnormal18.Location = New System.Drawing.Point(517, 12)
        Me.lblnormal18.Name = "lblnormal18"
        Me.lblnormal18.Size = New System.Drawing.Size(17, 16)
        Me.lblnormal18.TabIndex = 172
        Me.lblnormal18.Text = "B"
        '
        'lblp18
        '
        Me.lblp18.AutoSize = True
        Me.lblp18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblp18.ForeColor = System.Drawing.Color.Navy
        Me.lblp18.Location = New System.Drawing.Point(31, 11)
        Me.lblp18.Name = "lblp18"
        Me.lblp18.Size = New System.Drawing.Size(36, 16)
        Me.lblp18.TabIndex = 170
        Me.lblp18.Text = "1818"
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.ComboBox18)
        Me.GroupBox19.Controls.Add(Me.cmbrst19)
        Me.GroupBox19.Controls.Add(Me.lblasc19)
        Me.GroupBox19.Controls.Add(Me.lblnormal19)
        Me.GroupBox19.Controls.Add(Me.lblp19)
        Me.GroupBox19.Location = New System.Drawing.Point(9, 526)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(679, 35)
        Me.GroupBox19.TabIndex = 268
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "-"
        '
        'ComboBox18
        '
        Me.ComboBox18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboBox18.DropDownWidth = 200
        Me.ComboBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Location = New System.Drawing.Point(422, 6)
        Me.ComboBox18.Name = "ComboBox18"
        Me.ComboBox18.Size = New System.Drawing.Size(94, 23)
        Me.ComboBox18.TabIndex = 191
        Me.ComboBox18.Text = "Select"
        '
        'cmbrst19
        '
        Me.cmbrst19.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbrst19.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.cmbrst19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbrst19.Location = New System.Drawing.Point(306, 7)
        Me.cmbrst19.Name = "cmbrst19"
        Me.cmbrst19.Size = New System.Drawing.Size(114, 22)
        Me.cmbrst19.TabIndex = 190
        Me.cmbrst19.Text = " "
        '
        'lblasc19
        '
        Me.lblasc19.AutoSize = True
        Me.lblasc19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblasc19.ForeColor = System.Drawing.Color.Silver
        Me.lblasc19.Location = New System.Drawing.Point(6, 10)
        Me.lblasc19.Name = "lblasc19"
        Me.lblasc19.Size = New System.Drawing.Size(22, 16)
        Me.lblasc19.TabIndex = 171
        Me.lblasc19.Text = "19"
        '
        'lblnormal19
        '
        Me.lblnormal19.AutoSize = True
        Me.lblnormal19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnormal19.ForeColor = System.Drawing.Color.Navy
        Me.lblnormal19.Location = New System.Drawing.Point(519, 11)
        Me.lblnormal19.Name = "lblnormal19"
        Me.lblnormal19.Size = New System.Drawing.Size(17, 16)
        Me.lblnormal19.TabIndex = 172
        Me.lblnormal19.Text = "C"
        '
        'lblp19
        '
        Me.lblp19.AutoSize = True
        Me.lblp19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblp19.ForeColor = System.Drawing.Color.Navy
        Me.lblp19.Location = New System.Drawing.Point(31, 11)
        Me.lblp19.Name = "lblp19"
        Me.lblp19.Size = New System.Drawing.Size(36, 16)
        Me.lblp19.TabIndex = 170
        Me.lblp19.Text = "1919"
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.ComboBox19)
        Me.GroupBox20.Controls.Add(Me.cmbrst20)
        Me.GroupBox20.Controls.Add(Me.lblasc20)
        Me.GroupBox20.Controls.Add(Me.lblnormal20)
        Me.GroupBox20.Controls.Add(Me.lblp20)
        Me.GroupBox20.Location = New System.Drawing.Point(9, 553)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(679, 35)
        Me.GroupBox20.TabIndex = 269
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "-"
        '
        'ComboBox19
        '
        Me.ComboBox19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboBox19.DropDownWidth = 200
        Me.ComboBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox19.FormattingEnabled = True
        Me.ComboBox19.Location = New System.Drawing.Point(423, 8)
        Me.ComboBox19.Name = "ComboBox19"
        Me.ComboBox19.Size = New System.Drawing.Size(94, 23)
        Me.ComboBox19.TabIndex = 191
        Me.ComboBox19.Text = "Select"
        '
        'cmbrst20
        '
        Me.cmbrst20.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbrst20.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.cmbrst20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbrst20.Location = New System.Drawing.Point(307, 8)
        Me.cmbrst20.Name = "cmbrst20"
        Me.cmbrst20.Size = New System.Drawing.Size(114, 22)
        Me.cmbrst20.TabIndex = 191
        Me.cmbrst20.Text = " "
        '
        'lblasc20
        '
        Me.lblasc20.AutoSize = True
        Me.lblasc20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblasc20.ForeColor = System.Drawing.Color.Silver
        Me.lblasc20.Location = New System.Drawing.Point(6, 10)
        Me.lblasc20.Name = "lblasc20"
        Me.lblasc20.Size = New System.Drawing.Size(22, 16)
        Me.lblasc20.TabIndex = 171
        Me.lblasc20.Text = "20"
        '
        'lblnormal20
        '
        Me.lblnormal20.AutoSize = True
        Me.lblnormal20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnormal20.ForeColor = System.Drawing.Color.Navy
        Me.lblnormal20.Location = New System.Drawing.Point(519, 11)
        Me.lblnormal20.Name = "lblnormal20"
        Me.lblnormal20.Size = New System.Drawing.Size(18, 16)
        Me.lblnormal20.TabIndex = 172
        Me.lblnormal20.Text = "D"
        '
        'lblp20
        '
        Me.lblp20.AutoSize = True
        Me.lblp20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblp20.ForeColor = System.Drawing.Color.Navy
        Me.lblp20.Location = New System.Drawing.Point(31, 11)
        Me.lblp20.Name = "lblp20"
        Me.lblp20.Size = New System.Drawing.Size(36, 16)
        Me.lblp20.TabIndex = 170
        Me.lblp20.Text = "2020"
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.ComboBox20)
        Me.GroupBox21.Controls.Add(Me.cmbrst21)
        Me.GroupBox21.Controls.Add(Me.lblasc21)
        Me.GroupBox21.Controls.Add(Me.lblnormal21)
        Me.GroupBox21.Controls.Add(Me.lblp21)
        Me.GroupBox21.Location = New System.Drawing.Point(9, 580)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(679, 35)
        Me.GroupBox21.TabIndex = 270
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "-"
        '
        'ComboBox20
        '
        Me.ComboBox20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboBox20.DropDownWidth = 200
        Me.ComboBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox20.FormattingEnabled = True
        Me.ComboBox20.Location = New System.Drawing.Point(422, 9)
        Me.ComboBox20.Name = "ComboBox20"
        Me.ComboBox20.Size = New System.Drawing.Size(94, 23)
        Me.ComboBox20.TabIndex = 187
        Me.ComboBox20.Text = "Select"
        '
        'cmbrst21
        '
        Me.cmbrst21.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbrst21.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.cmbrst21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbrst21.Location = New System.Drawing.Point(307, 9)
        Me.cmbrst21.Name = "cmbrst21"
        Me.cmbrst21.Size = New System.Drawing.Size(114, 22)
        Me.cmbrst21.TabIndex = 191
        Me.cmbrst21.Text = " "
        '
        'lblasc21
        '
        Me.lblasc21.AutoSize = True
        Me.lblasc21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblasc21.ForeColor = System.Drawing.Color.Silver
        Me.lblasc21.Location = New System.Drawing.Point(6, 10)
        Me.lblasc21.Name = "lblasc21"
        Me.lblasc21.Size = New System.Drawing.Size(22, 16)
        Me.lblasc21.TabIndex = 171
        Me.lblasc21.Text = "21"
        '
        'lblnormal21
        '
        Me.lblnormal21.AutoSize = True
        Me.lblnormal21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnormal21.ForeColor = System.Drawing.Color.Navy
        Me.lblnormal21.Location = New System.Drawing.Point(519, 11)
        Me.lblnormal21.Name = "lblnormal21"
        Me.lblnormal21.Size = New System.Drawing.Size(17, 16)
        Me.lblnormal21.TabIndex = 172
        Me.lblnormal21.Text = "E"
        '
        'lblp21
        '
        Me.lblp21.AutoSize = True
        Me.lblp21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblp21.ForeColor = System.Drawing.Color.Navy
        Me.lblp21.Location = New System.Drawing.Point(31, 11)
        Me.lblp21.Name = "lblp21"
        Me.lblp21.Size = New System.Drawing.Size(36, 16)
        Me.lblp21.TabIndex = 170
        Me.lblp21.Text = "2121"
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.cmbrst22)
        Me.GroupBox22.Controls.Add(Me.lblasc22)
        Me.GroupBox22.Controls.Add(Me.lblnormal22)
        Me.GroupBox22.Controls.Add(Me.lblp22)
        Me.GroupBox22.Location = New System.Drawing.Point(9, 607)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(679, 35)
        Me.GroupBox22.TabIndex = 271
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "-"
        '
        'cmbrst22
        '
        Me.cmbrst22.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbrst22.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.cmbrst22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbrst22.Location = New System.Drawing.Point(306, 8)
        Me.cmbrst22.Name = "cmbrst22"
        Me.cmbrst22.Size = New System.Drawing.Size(114, 22)
        Me.cmbrst22.TabIndex = 192
        Me.cmbrst22.Text = " "
        '
        'lblasc22
        '
        Me.lblasc22.AutoSize = True
        Me.lblasc22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblasc22.ForeColor = System.Drawing.Color.Silver
        Me.lblasc22.Location = New System.Drawing.Point(6, 10)
        Me.lblasc22.Name = "lblasc22"
        Me.lblasc22.Size = New System.Drawing.Size(22, 16)
        Me.lblasc22.TabIndex = 171
        Me.lblasc22.Text = "22"
        '
        'lblnormal22
        '
        Me.lblnormal22.AutoSize = True
        Me.lblnormal22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnormal22.ForeColor = System.Drawing.Color.Navy
        Me.lblnormal22.Location = New System.Drawing.Point(519, 13)
        Me.lblnormal22.Name = "lblnormal22"
        Me.lblnormal22.Size = New System.Drawing.Size(16, 16)
        Me.lblnormal22.TabIndex = 172
        Me.lblnormal22.Text = "F"
        '
        'lblp22
        '
        Me.lblp22.AutoSize = True
        Me.lblp22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblp22.ForeColor = System.Drawing.Color.Navy
        Me.lblp22.Location = New System.Drawing.Point(31, 11)
        Me.lblp22.Name = "lblp22"
        Me.lblp22.Size = New System.Drawing.Size(36, 16)
        Me.lblp22.TabIndex = 170
        Me.lblp22.Text = "2222"
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.cmbrst23)
        Me.GroupBox23.Controls.Add(Me.lblasc23)
        Me.GroupBox23.Controls.Add(Me.lblnormal23)
        Me.GroupBox23.Controls.Add(Me.lblp23)
        Me.GroupBox23.Location = New System.Drawing.Point(9, 635)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(679, 35)
        Me.GroupBox23.TabIndex = 272
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "-"
        '
        'cmbrst23
        '
        Me.cmbrst23.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbrst23.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.cmbrst23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbrst23.Location = New System.Drawing.Point(306, 8)
        Me.cmbrst23.Name = "cmbrst23"
        Me.cmbrst23.Size = New System.Drawing.Size(114, 22)
        Me.cmbrst23.TabIndex = 193
        Me.cmbrst23.Text = " "
        '
        'lblasc23
        '
        Me.lblasc23.AutoSize = True
        Me.lblasc23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblasc23.ForeColor = System.Drawing.Color.Silver
        Me.lblasc23.Location = New System.Drawing.Point(6, 10)
        Me.lblasc23.Name = "lblasc23"
        Me.lblasc23.Size = New System.Drawing.Size(22, 16)
        Me.lblasc23.TabIndex = 171
        Me.lblasc23.Text = "23"
        '
        'lblnormal23
        '
        Me.lblnormal23.AutoSize = True
        Me.lblnormal23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnormal23.ForeColor = System.Drawing.Color.Navy
        Me.lblnormal23.Location = New System.Drawing.Point(519, 13)
        Me.lblnormal23.Name = "lblnormal23"
        Me.lblnormal23.Size = New System.Drawing.Size(18, 16)
        Me.lblnormal23.TabIndex = 172
        Me.lblnormal23.Text = "G"
        '
        'lblp23
        '
        Me.lblp23.AutoSize = True
        Me.lblp23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblp23.ForeColor = System.Drawing.Color.Navy
        Me.lblp23.Location = New System.Drawing.Point(31, 11)
        Me.lblp23.Name = "lblp23"
        Me.lblp23.Size = New System.Drawing.Size(36, 16)
        Me.lblp23.TabIndex = 170
        Me.lblp23.Text = "2323"
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.cmbrst24)
        Me.GroupBox24.Controls.Add(Me.lblasc24)
        Me.GroupBox24.Controls.Add(Me.lblnormal24)
        Me.GroupBox24.Controls.Add(Me.lblp24)
        Me.GroupBox24.Location = New System.Drawing.Point(9, 663)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(679, 35)
        Me.GroupBox24.TabIndex = 273
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "-"
        '
        'cmbrst24
        '
        Me.cmbrst24.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbrst24.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.cmbrst24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbrst24.Location = New System.Drawing.Point(306, 8)
        Me.cmbrst24.Name = "cmbrst24"
        Me.cmbrst24.Size = New System.Drawing.Size(114, 22)
        Me.cmbrst24.TabIndex = 194
        Me.cmbrst24.Text = " "
        '
        'lblasc24
        '
        Me.lblasc24.AutoSize = True
        Me.lblasc24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblasc24.ForeColor = System.Drawing.Color.Silver
        Me.lblasc24.Location = New System.Drawing.Point(6, 10)
        Me.lblasc24.Name = "lblasc24"
        Me.lblasc24.Size = New System.Drawing.Size(22, 16)
        Me.lblasc24.TabIndex = 171
        Me.lblasc24.Text = "24"
        '
        'lblnormal24
        '
        Me.lblnormal24.AutoSize = True
        Me.lblnormal24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnormal24.ForeColor = System.Drawing.Color.Navy
        Me.lblnormal24.Location = New System.Drawing.Point(519, 11)
        Me.lblnormal24.Name = "lblnormal24"
        Me.lblnormal24.Size = New System.Drawing.Size(18, 16)
        Me.lblnormal24.TabIndex = 172
        Me.lblnormal24.Text = "H"
        '
        'lblp24
        '
        Me.lblp24.AutoSize = True
        Me.lblp24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblp24.ForeColor = System.Drawing.Color.Navy
        Me.lblp24.Location = New System.Drawing.Point(31, 11)
        Me.lblp24.Name = "lblp24"
        Me.lblp24.Size = New System.Drawing.Size(36, 16)
        Me.lblp24.TabIndex = 170
        Me.lblp24.Text = "2424"
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.cmbrst25)
        Me.GroupBox25.Controls.Add(Me.lblasc25)
        Me.GroupBox25.Controls.Add(Me.lblnormal25)
        Me.GroupBox25.Controls.Add(Me.lblp25)
        Me.GroupBox25.Location = New System.Drawing.Point(697, 28)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(443, 35)
        Me.GroupBox25.TabIndex = 275
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "-"
        '
        'cmbrst25
        '
        Me.cmbrst25.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbrst25.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.cmbrst25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbrst25.Location = New System.Drawing.Point(220, 8)
        Me.cmbrst25.Name = "cmbrst25"
        Me.cmbrst25.Size = New System.Drawing.Size(100, 22)
        Me.cmbrst25.TabIndex = 174
        Me.cmbrst25.Text = " "
        '
        'lblasc25
        '
        Me.lblasc25.AutoSize = True
        Me.lblasc25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblasc25.ForeColor = System.Drawing.Color.DarkGray
        Me.lblasc25.Location = New System.Drawing.Point(6, 10)
        Me.lblasc25.Name = "lblasc25"
        Me.lblasc25.Size = New System.Drawing.Size(22, 16)
        Me.lblasc25.TabIndex = 171
        Me.lblasc25.Text = "25"
        '
        'lblnormal25
        '
        Me.lblnormal25.AutoSize = True
        Me.lblnormal25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnormal25.Location = New System.Drawing.Point(332, 12)
        Me.lblnormal25.Name = "lblnormal25"
        Me.lblnormal25.Size = New System.Drawing.Size(17, 16)
        Me.lblnormal25.TabIndex = 172
        Me.lblnormal25.Text = "A"
        '
        'lblp25
        '
        Me.lblp25.AutoSize = True
        Me.lblp25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblp25.ForeColor = System.Drawing.Color.Navy
        Me.lblp25.Location = New System.Drawing.Point(35, 11)
        Me.lblp25.Name = "lblp25"
        Me.lblp25.Size = New System.Drawing.Size(22, 16)
        Me.lblp25.TabIndex = 170
        Me.lblp25.Text = "25"
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.cmbrst26)
        Me.GroupBox26.Controls.Add(Me.lblasc26)
        Me.GroupBox26.Controls.Add(Me.lblnormal26)
        Me.GroupBox26.Controls.Add(Me.lblp26)
        Me.GroupBox26.Location = New System.Drawing.Point(697, 55)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(443, 35)
        Me.GroupBox26.TabIndex = 276
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "-"
        '
        'cmbrst26
        '
        Me.cmbrst26.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbrst26.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.cmbrst26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbrst26.Location = New System.Drawing.Point(220, 8)
        Me.cmbrst26.Name = "cmbrst26"
        Me.cmbrst26.Size = New System.Drawing.Size(100, 22)
        Me.cmbrst26.TabIndex = 175
        Me.cmbrst26.Text = " "
        '
        'lblasc26
        '
        Me.lblasc26.AutoSize = True
        Me.lblasc26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblasc26.ForeColor = System.Drawing.Color.DarkGray
        Me.lblasc26.Location = New System.Drawing.Point(6, 10)
        Me.lblasc26.Name = "lblasc26"
        Me.lblasc26.Size = New System.Drawing.Size(22, 16)
        Me.lblasc26.TabIndex = 171
        Me.lblasc26.Text = "26"
        '
        'lblnormal26
        '
        Me.lblnormal26.AutoSize = True
        Me.lblnormal26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnormal26.Location = New System.Drawing.Point(332, 12)
        Me.lblnormal26.Name = "lblnormal26"
        Me.lblnormal26.Size = New System.Drawing.Size(17, 16)
        Me.lblnormal26.TabIndex = 172
        Me.lblnormal26.Text = "B"
        '
        'lblp26
        '
        Me.lblp26.AutoSize = True
        Me.lblp26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblp26.ForeColor = System.Drawing.Color.Navy
        Me.lblp26.Location = New System.Drawing.Point(35, 11)
        Me.lblp26.Name = "lblp26"
        Me.lblp26.Size = New System.Drawing.Size(22, 16)
        Me.lblp26.TabIndex = 170
        Me.lblp26.Text = "26"
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.cmbrst27)
        Me.GroupBox27.Controls.Add(Me.lblasc27)
        Me.GroupBox27.Controls.Add(Me.lblnormal27)
        Me.GroupBox27.Controls.Add(Me.lblp27)
        Me.GroupBox27.Location = New System.Drawing.Point(697, 83)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(443, 35)
        Me.GroupBox27.TabIndex = 277
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "-"
        '
        'cmbrst27
        '
        Me.cmbrst27.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbrst27.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.cmbrst27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbrst27.Location = New System.Drawing.Point(220, 8)
        Me.cmbrst27.Name = "cmbrst27"
        Me.cmbrst27.Size = New System.Drawing.Size(100, 22)
        Me.cmbrst27.TabIndex = 176
        Me.cmbrst27.Text = " "
        '
        'lblasc27
        '
        Me.lblasc27.AutoSize = True
        Me.lblasc27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblasc27.ForeColor = System.Drawing.Color.DarkGray
        Me.lblasc27.Location = New System.Drawing.Point(6, 10)
        Me.lblasc27.Name = "lblasc27"
        Me.lblasc27.Size = New System.Drawing.Size(22, 16)
        Me.lblasc27.TabIndex = 171
        Me.lblasc27.Text = "27"
        '
        'lblnormal27
        '
        Me.lblnormal27.AutoSize = True
        Me.lblnormal27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnormal27.Location = New System.Drawing.Point(332, 12)
        Me.lblnormal27.Name = "lblnormal27"
        Me.lblnormal27.Size = New System.Drawing.Size(17, 16)
        Me.lblnormal27.TabIndex = 172
        Me.lblnormal27.Text = "C"
        '
        'lblp27
        '
        Me.lblp27.AutoSize = True
        Me.lblp27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblp27.ForeColor = System.Drawing.Color.Navy
        Me.lblp27.Location = New System.Drawing.Point(35, 11)
        Me.lblp27.Name = "lblp27"
        Me.lblp27.Size = New System.Drawing.Size(22, 16)
        Me.lblp27.TabIndex = 170
        Me.lblp27.Text = "27"
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.cmbrst28)
        Me.GroupBox28.Controls.Add(Me.lblasc28)
        Me.GroupBox28.Controls.Add(Me.lblnormal28)
        Me.GroupBox28.Controls.Add(Me.lblp28)
        Me.GroupBox28.Location = New System.Drawing.Point(697, 111)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(443, 35)
        Me.GroupBox28.TabIndex = 278
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "-"
        '
        'cmbrst28
        '
        Me.cmbrst28.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbrst28.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.cmbrst28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbrst28.Location = New System.Drawing.Point(220, 8)
        Me.cmbrst28.Name = "cmbrst28"
        Me.cmbrst28.Size = New System.Drawing.Size(100, 22)
        Me.cmbrst28.TabIndex = 177
        Me.cmbrst28.Text = " "
        '
        'lblasc28
        '
        Me.lblasc28.AutoSize = True
        Me.lblasc28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblasc28.ForeColor = System.Drawing.Color.DarkGray
        Me.lblasc28.Location = New System.Drawing.Point(6, 10)
        Me.lblasc28.Name = "lblasc28"
        Me.lblasc28.Size = New System.Drawing.Size(22, 16)
        Me.lblasc28.TabIndex = 171
        Me.lblasc28.Text = "28"
        '
        'lblnormal28
        '
        Me.lblnormal28.AutoSize = True
        Me.lblnormal28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnormal28.Location = New System.Drawing.Point(332, 12)
        Me.lblnormal28.Name = "lblnormal28"
        Me.lblnormal28.Size = New System.Drawing.Size(18, 16)
        Me.lblnormal28.TabIndex = 172
        Me.lblnormal28.Text = "D"
        '
        'lblp28
        '
        Me.lblp28.AutoSize = True
        Me.lblp28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblp28.ForeColor = System.Drawing.Color.Navy
        Me.lblp28.Location = New System.Drawing.Point(35, 11)
        Me.lblp28.Name = "lblp28"
        Me.lblp28.Size = New System.Drawing.Size(22, 16)
        Me.lblp28.TabIndex = 170
        Me.lblp28.Text = "28"
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.cmbrst29)
        Me.GroupBox29.Controls.Add(Me.lblasc29)
        Me.GroupBox29.Controls.Add(Me.lblnormal29)
        Me.GroupBox29.Controls.Add(Me.lblp29)
        Me.GroupBox29.Location = New System.Drawing.Point(697, 138)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(443, 35)
        Me.GroupBox29.TabIndex = 279
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "-"
        '
        'cmbrst29
        '
        Me.cmbrst29.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbrst29.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.cmbrst29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbrst29.Location = New System.Drawing.Point(219, 8)
        Me.cmbrst29.Name = "cmbrst29"
        Me.cmbrst29.Size = New System.Drawing.Size(100, 22)
        Me.cmbrst29.TabIndex = 178
        Me.cmbrst29.Text = " "
        '
        'lblasc29
        '
        Me.lblasc29.AutoSize = True
        Me.lblasc29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblasc29.ForeColor = System.Drawing.Color.DarkGray
        Me.lblasc29.Location = New System.Drawing.Point(6, 10)
        Me.lblasc29.Name = "lblasc29"
        Me.lblasc29.Size = New System.Drawing.Size(22, 16)
        Me.lblasc29.TabIndex = 171
        Me.lblasc29.Text = "29"
        '
        'lblnormal29
        '
        Me.lblnormal29.AutoSize = True
        Me.lblnormal29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnormal29.Location = New System.Drawing.Point(332, 12)
        Me.lblnormal29.Name = "lblnormal29"
        Me.lblnormal29.Size = New System.Drawing.Size(17, 16)
        Me.lblnormal29.TabIndex = 172
        Me.lblnormal29.Text = "E"
        '
        'lblp29
        '
        Me.lblp29.AutoSize = True
        Me.lblp29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblp29.ForeColor = System.Drawing.Color.Navy
        Me.lblp29.Location = New System.Drawing.Point(35, 11)
        Me.lblp29.Name = "lblp29"
        Me.lblp29.Size = New System.Drawing.Size(22, 16)
        Me.lblp29.TabIndex = 170
        Me.lblp29.Text = "29"
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.cmbrst30)
        Me.GroupBox30.Controls.Add(Me.lblasc30)
        Me.GroupBox30.Controls.Add(Me.lblnormal30)
        Me.GroupBox30.Controls.Add(Me.lblp30)
        Me.GroupBox30.Location = New System.Drawing.Point(697, 165)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(443, 35)
        Me.GroupBox30.TabIndex = 280
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "-"
        '
        'cmbrst30
        '
        Me.cmbrst30.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbrst30.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.cmbrst30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbrst30.Location = New System.Drawing.Point(219, 8)
        Me.cmbrst30.Name = "cmbrst30"
        Me.cmbrst30.Size = New System.Drawing.Size(100, 22)
        Me.cmbrst30.TabIndex = 179
        Me.cmbrst30.Text = " "
        '
        'lblasc30
        '
        Me.lblasc30.AutoSize = True
        Me.lblasc30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblasc30.ForeColor = System.Drawing.Color.DarkGray
        Me.lblasc30.Location = New System.Drawing.Point(6, 10)
        Me.lblasc30.Name = "lblasc30"
        Me.lblasc30.Size = New System.Drawing.Size(22, 16)
        Me.lblasc30.TabIndex = 171
        Me.lblasc30.Text = "30"
        '
        'lblnormal30
        '
        Me.lblnormal30.AutoSize = True
        Me.lblnormal30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnormal30.Location = New System.Drawing.Point(332, 12)
        Me.lblnormal30.Name = "lblnormal30"
        Me.lblnormal30.Size = New System.Drawing.Size(16, 16)
        Me.lblnormal30.TabIndex = 172
        Me.lblnormal30.Text = "F"
        '
        'lblp30
        '
        Me.lblp30.AutoSize = True
        Me.lblp30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblp30.ForeColor = System.Drawing.Color.Navy
        Me.lblp30.Location = New System.Drawing.Point(35, 11)
        Me.lblp30.Name = "lblp30"
        Me.lblp30.Size = New System.Drawing.Size(22, 16)
        Me.lblp30.TabIndex = 170
        Me.lblp30.Text = "30"
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.cmbrst31)
        Me.GroupBox31.Controls.Add(Me.lblasc31)
        Me.GroupBox31.Controls.Add(Me.lblnormal31)
        Me.GroupBox31.Controls.Add(Me.lblp31)
        Me.GroupBox31.Location = New System.Drawing.Point(696, 193)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(443, 35)
        Me.GroupBox31.TabIndex = 281
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "-"
        '
        'cmbrst31
        '
        Me.cmbrst31.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbrst31.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.cmbrst31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbrst31.Location = New System.Drawing.Point(220, 8)
        Me.cmbrst31.Name = "cmbrst31"
        Me.cmbrst31.Size = New System.Drawing.Size(100, 22)
        Me.cmbrst31.TabIndex = 180
        Me.cmbrst31.Text = " "
        '
        'lblasc31
        '
        Me.lblasc31.AutoSize = True
        Me.lblasc31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblasc31.ForeColor = System.Drawing.Color.DarkGray
        Me.lblasc31.Location = New System.Drawing.Point(6, 10)
        Me.lblasc31.Name = "lblasc31"
        Me.lblasc31.Size = New System.Drawing.Size(22, 16)
        Me.lblasc31.TabIndex = 171
        Me.lblasc31.Text = "31"
        '
        'lblnormal31
        '
        Me.lblnormal31.AutoSize = True
        Me.lblnormal31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnormal31.Location = New System.Drawing.Point(332, 11)
        Me.lblnormal31.Name = "lblnormal31"
        Me.lblnormal31.Size = New System.Drawing.Size(18, 16)
        Me.lblnormal31.TabIndex = 172
        Me.lblnormal31.Text = "G"
        '
        'lblp31
        '
        Me.lblp31.AutoSize = True
        Me.lblp31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblp31.ForeColor = System.Drawing.Color.Navy
        Me.lblp31.Location = New System.Drawing.Point(35, 11)
        Me.lblp31.Name = "lblp31"
        Me.lblp31.Size = New System.Drawing.Size(22, 16)
        Me.lblp31.TabIndex = 170
        Me.lblp31.Text = "31"
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.cmbrst32)
        Me.GroupBox32.Controls.Add(Me.lblasc32)
        Me.GroupBox32.Controls.Add(Me.lblnormal32)
        Me.GroupBox32.Controls.Add(Me.lblp32)
        Me.GroupBox32.Location = New System.Drawing.Point(696, 220)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(443, 35)
        Me.GroupBox32.TabIndex = 282
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "-"
        '
        'cmbrst32
        '
        Me.cmbrst32.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbrst32.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.cmbrst32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbrst32.Location = New System.Drawing.Point(220, 8)
        Me.cmbrst32.Name = "cmbrst32"
        Me.cmbrst32.Size = New System.Drawing.Size(100, 22)
        Me.cmbrst32.TabIndex = 181
        Me.cmbrst32.Text = " "
        '
        'lblasc32
        '
        Me.lblasc32.AutoSize = True
        Me.lblasc32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblasc32.ForeColor = System.Drawing.Color.DarkGray
        Me.lblasc32.Location = New System.Drawing.Point(6, 10)
        Me.lblasc32.Name = "lblasc32"
        Me.lblasc32.Size = New System.Drawing.Size(22, 16)
        Me.lblasc32.TabIndex = 171
        Me.lblasc32.Text = "32"
        '
        'lblnormal32
        '
        Me.lblnormal32.AutoSize = True
        Me.lblnormal32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnormal32.Location = New System.Drawing.Point(332, 12)
        Me.lblnormal32.Name = "lblnormal32"
        Me.lblnormal32.Size = New System.Drawing.Size(18, 16)
        Me.lblnormal32.TabIndex = 172
        Me.lblnormal32.Text = "H"
        '
        'lblp32
        '
        Me.lblp32.AutoSize = True
        Me.lblp32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblp32.ForeColor = System.Drawing.Color.Navy
        Me.lblp32.Location = New System.Drawing.Point(35, 11)
        Me.lblp32.Name = "lblp32"
        Me.lblp32.Size = New System.Drawing.Size(22, 16)
        Me.lblp32.TabIndex = 170
        Me.lblp32.Text = "32"
        '
        'GroupBox33
        '
        Me.GroupBox33.Controls.Add(Me.cmbrst33)
        Me.GroupBox33.Controls.Add(Me.lblasc33)
        Me.GroupBox33.Controls.Add(Me.lblnormal33)
        Me.GroupBox33.Controls.Add(Me.lblp33)
        Me.GroupBox33.Location = New System.Drawing.Point(696, 248)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(443, 35)
        Me.GroupBox33.TabIndex = 283
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = "-"
        '
        'cmbrst33
        '
        Me.cmbrst33.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbrst33.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.cmbrst33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbrst33.Location = New System.Drawing.Point(219, 9)
        Me.cmbrst33.Name = "cmbrst33"
        Me.cmbrst33.Size = New System.Drawing.Size(100, 22)
        Me.cmbrst33.TabIndex = 182
        Me.cmbrst33.Text = " "
        '
        'lblasc33
        '
        Me.lblasc33.AutoSize = True
        Me.lblasc33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblasc33.ForeColor = System.Drawing.Color.DarkGray
        Me.lblasc33.Location = New System.Drawing.Point(6, 10)
        Me.lblasc33.Name = "lblasc33"
        Me.lblasc33.Size = New System.Drawing.Size(22, 16)
        Me.lblasc33.TabIndex = 171
        Me.lblasc33.Text = "33"
        '
        'lblnormal33
        '
        Me.lblnormal33.AutoSize = True
        Me.lblnormal33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnormal33.Location = New System.Drawing.Point(332, 12)
        Me.lblnormal33.Name = "lblnormal33"
        Me.lblnormal33.Size = New System.Drawing.Size(17, 16)
        Me.lblnormal33.TabIndex = 172
        Me.lblnormal33.Text = "A"
        '
        'lblp33
        '
        Me.lblp33.AutoSize = True
        Me.lblp33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblp33.ForeColor = System.Drawing.Color.Navy
        Me.lblp33.Location = New System.Drawing.Point(35, 11)
        Me.lblp33.Name = "lblp33"
        Me.lblp33.Size = New System.Drawing.Size(22, 16)
        Me.lblp33.TabIndex = 170
        Me.lblp33.Text = "33"
        '
        'GroupBox34
        '
        Me.GroupBox34.Controls.Add(Me.cmbrst34)
        Me.GroupBox34.Controls.Add(Me.lblasc34)
        Me.GroupBox34.Controls.Add(Me.lblnormal34)
        Me.GroupBox34.Controls.Add(Me.lblp34)
        Me.GroupBox34.Location = New System.Drawing.Point(696, 277)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(443, 35)
        Me.GroupBox34.TabIndex = 284
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "-"
        '
        'cmbrst34
        '
        Me.cmbrst34.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbrst34.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.cmbrst34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbrst34.Location = New System.Drawing.Point(219, 8)
        Me.cmbrst34.Name = "cmbrst34"
        Me.cmbrst34.Size = New System.Drawing.Size(100, 22)
        Me.cmbrst34.TabIndex = 183
        Me.cmbrst34.Text = " "
        '
        'lblasc34
        '
        Me.lblasc34.AutoSize = True
        Me.lblasc34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblasc34.ForeColor = System.Drawing.Color.DarkGray
        Me.lblasc34.Location = New System.Drawing.Point(6, 10)
        Me.lblasc34.Name = "lblasc34"
        Me.lblasc34.Size = New System.Drawing.Size(22, 16)
        Me.lblasc34.TabIndex = 171
        Me.lblasc34.Text = "34"
        '
        'lblnormal34
        '
        Me.lblnormal34.AutoSize = True
        Me.lblnormal34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnormal34.Location = New System.Drawing.Point(332, 12)
        Me.lblnormal34.Name = "lblnormal34"
        Me.lblnormal34.Size = New System.Drawing.Size(17, 16)
        Me.lblnormal34.TabIndex = 172
        Me.lblnormal34.Text = "B"
        '
        'lblp34
        '
        Me.lblp34.AutoSize = True
        Me.lblp34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblp34.ForeColor = System.Drawing.Color.Navy
        Me.lblp34.Location = New System.Drawing.Point(35, 11)
        Me.lblp34.Name = "lblp34"
        Me.lblp34.Size = New System.Drawing.Size(22, 16)
        Me.lblp34.TabIndex = 170
        Me.lblp34.Text = "34"
        '
        'GroupBox35
        '
        Me.GroupBox35.Controls.Add(Me.cmbrst35)
        Me.GroupBox35.Controls.Add(Me.lblasc35)
        Me.GroupBox35.Controls.Add(Me.lblnormal35)
        Me.GroupBox35.Controls.Add(Me.lblp35)
        Me.GroupBox35.Location = New System.Drawing.Point(695, 305)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Size = New System.Drawing.Size(443, 35)
        Me.GroupBox35.TabIndex = 285
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Text = "-"
        '
        'cmbrst35
        '
        Me.cmbrst35.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbrst35.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.cmbrst35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbrst35.Location = New System.Drawing.Point(220, 8)
        Me.cmbrst35.Name = "cmbrst35"
        Me.cmbrst35.Size = New System.Drawing.Size(100, 22)
        Me.cmbrst35.TabIndex = 175
        Me.cmbrst35.Text = " "
        '
        'lblasc35
        '
        Me.lblasc35.AutoSize = True
        Me.lblasc35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblasc35.ForeColor = System.Drawing.Color.DarkGray
        Me.lblasc35.Location = New System.Drawing.Point(6, 10)
        Me.lblasc35.Name = "lblasc35"
        Me.lblasc35.Size = New System.Drawing.Size(22, 16)
        Me.lblasc35.TabIndex = 171
        Me.lblasc35.Text = "35"
        '
        'lblnormal35
        '
        Me.lblnormal35.AutoSize = True
        Me.lblnormal35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnormal35.Location = New System.Drawing.Point(332, 12)
        Me.lblnormal35.Name = "lblnormal35"
        Me.lblnormal35.Size = New System.Drawing.Size(17, 16)
        Me.lblnormal35.TabIndex = 172
        Me.lblnormal35.Text = "C"
        '
        'lblp35
        '
        Me.lblp35.AutoSize = True
        Me.lblp35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblp35.ForeColor = System.Drawing.Color.Navy
        Me.lblp35.Location = New System.Drawing.Point(35, 11)
        Me.lblp35.Name = "lblp35"
        Me.lblp35.Size = New System.Drawing.Size(22, 16)
        Me.lblp35.TabIndex = 170
        Me.lblp35.Text = "35"
        '
        'GroupBox36
        '
        Me.GroupBox36.Controls.Add(Me.cmbrst36)
        Me.GroupBox36.Controls.Add(Me.lblasc36)
        Me.GroupBox36.Controls.Add(Me.lblnormal36)
        Me.GroupBox36.Controls.Add(Me.lblp36)
        Me.GroupBox36.Location = New System.Drawing.Point(695, 332)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Size = New System.Drawing.Size(443, 35)
        Me.GroupBox36.TabIndex = 286
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = "-"
        '
        'cmbrst36
        '
        Me.cmbrst36.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbrst36.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.cmbrst36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbrst36.Location = New System.Drawing.Point(220, 8)
        Me.cmbrst36.Name = "cmbrst36"
        Me.cmbrst36.Size = New System.Drawing.Size(100, 22)
        Me.cmbrst36.TabIndex = 176
        Me.cmbrst36.Text = " "
        '
        'lblasc36
        '
        Me.lblasc36.AutoSize = True
        Me.lblasc36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblasc36.ForeColor = System.Drawing.Color.DarkGray
        Me.lblasc36.Location = New System.Drawing.Point(6, 10)
        Me.lblasc36.Name = "lblasc36"
        Me.lblasc36.Size = New System.Drawing.Size(22, 16)
        Me.lblasc36.TabIndex = 171
        Me.lblasc36.Text = "36"
        '
        'lblnormal36
        '
        Me.lblnormal36.AutoSize = True
        Me.lblnormal36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnormal36.Location = New System.Drawing.Point(332, 12)
        Me.lblnormal36.Name = "lblnormal36"
        Me.lblnormal36.Size = New System.Drawing.Size(18, 16)
        Me.lblnormal36.TabIndex = 172
        Me.lblnormal36.Text = "D"
        '
        'lblp36
        '
        Me.lblp36.AutoSize = True
        Me.lblp36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblp36.ForeColor = System.Drawing.Color.Navy
        Me.lblp36.Location = New System.Drawing.Point(35, 11)
        Me.lblp36.Name = "lblp36"
        Me.lblp36.Size = New System.Drawing.Size(22, 16)
        Me.lblp36.TabIndex = 170
        Me.lblp36.Text = "36"
        '
        'GroupBox37
        '
        Me.GroupBox37.Controls.Add(Me.cmbrst37)
        Me.GroupBox37.Controls.Add(Me.lblasc37)
        Me.GroupBox37.Controls.Add(Me.lblnormal37)
        Me.GroupBox37.Controls.Add(Me.lblp37)
        Me.GroupBox37.Location = New System.Drawing.Point(695, 359)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Size = New System.Drawing.Size(443, 35)
        Me.GroupBox37.TabIndex = 287
        Me.GroupBox37.TabStop = False
        Me.GroupBox37.Text = "-"
        '
        'cmbrst37
        '
        Me.cmbrst37.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbrst37.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.cmbrst37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbrst37.Location = New System.Drawing.Point(220, 8)
        Me.cmbrst37.Name = "cmbrst37"
        Me.cmbrst37.Size = New System.Drawing.Size(100, 22)
        Me.cmbrst37.TabIndex = 177
        Me.cmbrst37.Text = " "
        '
        'lblasc37
        '
        Me.lblasc37.AutoSize = True
        Me.lblasc37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblasc37.ForeColor = System.Drawing.Color.DarkGray
        Me.lblasc37.Location = New System.Drawing.Point(6, 10)
        Me.lblasc37.Name = "lblasc37"
        Me.lblasc37.Size = New System.Drawing.Size(22, 16)
        Me.lblasc37.TabIndex = 171
        Me.lblasc37.Text = "37"
        '
        'lblnormal37
        '
        Me.lblnormal37.AutoSize = True
        Me.lblnormal37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnormal37.Location = New System.Drawing.Point(332, 12)
        Me.lblnormal37.Name = "lblnormal37"
        Me.lblnormal37.Size = New System.Drawing.Size(17, 16)
        Me.lblnormal37.TabIndex = 172
        Me.lblnormal37.Text = "E"
        '
        'lblp37
        '
        Me.lblp37.AutoSize = True
        Me.lblp37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblp37.ForeColor = System.Drawing.Color.Navy
        Me.lblp37.Location = New System.Drawing.Point(35, 11)
        Me.lblp37.Name = "lblp37"
        Me.lblp37.Size = New System.Drawing.Size(22, 16)
        Me.lblp37.TabIndex = 170
        Me.lblp37.Text = "37"
        '
        'GroupBox38
        '
        Me.GroupBox38.Controls.Add(Me.cmbrst38)
        Me.GroupBox38.Controls.Add(Me.lblasc38)
        Me.GroupBox38.Controls.Add(Me.lblnormal38)
        Me.GroupBox38.Controls.Add(Me.lblp38)
        Me.GroupBox38.Location = New System.Drawing.Point(695, 386)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.Size = New System.Drawing.Size(443, 35)
        Me.GroupBox38.TabIndex = 288
        Me.GroupBox38.TabStop = False
        Me.GroupBox38.Text = "-"
        '
        'cmbrst38
        '
        Me.cmbrst38.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbrst38.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.cmbrst38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbrst38.Location = New System.Drawing.Point(220, 8)
        Me.cmbrst38.Name = "cmbrst38"
        Me.cmbrst38.Size = New System.Drawing.Size(100, 22)
        Me.cmbrst38.TabIndex = 175
        Me.cmbrst38.Text = " "
        '
        'lblasc38
        '
        Me.lblasc38.AutoSize = True
        Me.lblasc38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblasc38.ForeColor = System.Drawing.Color.DarkGray
        Me.lblasc38.Location = New System.Drawing.Point(6, 10)
        Me.lblasc38.Name = "lblasc38"
        Me.lblasc38.Size = New System.Drawing.Size(22, 16)
        Me.lblasc38.TabIndex = 171
        Me.lblasc38.Text = "38"
        '
        'lblnormal38
        '
        Me.lblnormal38.AutoSize = True
        Me.lblnormal38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnormal38.Location = New System.Drawing.Point(332, 14)
        Me.lblnormal38.Name = "lblnormal38"
        Me.lblnormal38.Size = New System.Drawing.Size(16, 16)
        Me.lblnormal38.TabIndex = 172
        Me.lblnormal38.Text = "F"
        '
        'lblp38
        '
        Me.lblp38.AutoSize = True
        Me.lblp38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblp38.ForeColor = System.Drawing.Color.Navy
        Me.lblp38.Location = New System.Drawing.Point(35, 11)
        Me.lblp38.Name = "lblp38"
        Me.lblp38.Size = New System.Drawing.Size(22, 16)
        Me.lblp38.TabIndex = 170
        Me.lblp38.Text = "38"
        '
        'GroupBox39
        '
        Me.GroupBox39.Controls.Add(Me.cmbrst39)
        Me.GroupBox39.Controls.Add(Me.lblasc39)
        Me.GroupBox39.Controls.Add(Me.lblnormal39)
        Me.GroupBox39.Controls.Add(Me.lblp39)
        Me.GroupBox39.Location = New System.Drawing.Point(695, 414)
        Me.GroupBox39.Name = "GroupBox39"
        Me.GroupBox39.Size = New System.Drawing.Size(443, 35)
        Me.GroupBox39.TabIndex = 289
        Me.GroupBox39.TabStop = False
        Me.GroupBox39.Text = "-"
        '
        'cmbrst39
        '
        Me.cmbrst39.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbrst39.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.cmbrst39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbrst39.Location = New System.Drawing.Point(220, 8)
        Me.cmbrst39.Name = "cmbrst39"
        Me.cmbrst39.Size = New System.Drawing.Size(100, 22)
        Me.cmbrst39.TabIndex = 175
        Me.cmbrst39.Text = " "
        '
        'lblasc39
        '
        Me.lblasc39.AutoSize = True
        Me.lblasc39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblasc39.ForeColor = System.Drawing.Color.DarkGray
        Me.lblasc39.Location = New System.Drawing.Point(6, 10)
        Me.lblasc39.Name = "lblasc39"
        Me.lblasc39.Size = New System.Drawing.Size(22, 16)
        Me.lblasc39.TabIndex = 171
        Me.lblasc39.Text = "39"
        '
        'lblnormal39
        '
        Me.lblnormal39.AutoSize = True
        Me.lblnormal39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnormal39.Location = New System.Drawing.Point(332, 14)
        Me.lblnormal39.Name = "lblnormal39"
        Me.lblnormal39.Size = New System.Drawing.Size(18, 16)
        Me.lblnormal39.TabIndex = 172
        Me.lblnormal39.Text = "G"
        '
        'lblp39
        '
        Me.lblp39.AutoSize = True
        Me.lblp39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblp39.ForeColor = System.Drawing.Color.Navy
        Me.lblp39.Location = New System.Drawing.Point(35, 11)
        Me.lblp39.Name = "lblp39"
        Me.lblp39.Size = New System.Drawing.Size(22, 16)
        Me.lblp39.TabIndex = 170
        Me.lblp39.Text = "39"
        '
        'GroupBox40
        '
        Me.GroupBox40.Controls.Add(Me.cmbrst40)
        Me.GroupBox40.Controls.Add(Me.lblasc40)
        Me.GroupBox40.Controls.Add(Me.lblnormal40)
        Me.GroupBox40.Controls.Add(Me.lblp40)
        Me.GroupBox40.Location = New System.Drawing.Point(695, 442)
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.Size = New System.Drawing.Size(443, 35)
        Me.GroupBox40.TabIndex = 290
        Me.GroupBox40.TabStop = False
        Me.GroupBox40.Text = "-"
        '
        'cmbrst40
        '
        Me.cmbrst40.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbrst40.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.cmbrst40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbrst40.Location = New System.Drawing.Point(220, 8)
        Me.cmbrst40.Name = "cmbrst40"
        Me.cmbrst40.Size = New System.Drawing.Size(100, 22)
        Me.cmbrst40.TabIndex = 176
        Me.cmbrst40.Text = " "
        '
        'lblasc40
        '
        Me.lblasc40.AutoSize = True
        Me.lblasc40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblasc40.ForeColor = System.Drawing.Color.DarkGray
        Me.lblasc40.Location = New System.Drawing.Point(6, 10)
        Me.lblasc40.Name = "lblasc40"
        Me.lblasc40.Size = New System.Drawing.Size(22, 16)
        Me.lblasc40.TabIndex = 171
        Me.lblasc40.Text = "40"
        '
        'lblnormal40
        '
        Me.lblnormal40.AutoSize = True
        Me.lblnormal40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnormal40.Location = New System.Drawing.Point(332, 12)
        Me.lblnormal40.Name = "lblnormal40"
        Me.lblnormal40.Size = New System.Drawing.Size(18, 16)
        Me.lblnormal40.TabIndex = 172
        Me.lblnormal40.Text = "H"
        '
        'lblp40
        '
        Me.lblp40.AutoSize = True
        Me.lblp40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblp40.ForeColor = System.Drawing.Color.Navy
        Me.lblp40.Location = New System.Drawing.Point(35, 11)
        Me.lblp40.Name = "lblp40"
        Me.lblp40.Size = New System.Drawing.Size(22, 16)
        Me.lblp40.TabIndex = 170
        Me.lblp40.Text = "40"
        '
        'GroupBox41
        '
        Me.GroupBox41.Controls.Add(Me.cmbrst41)
        Me.GroupBox41.Controls.Add(Me.lblasc41)
        Me.GroupBox41.Controls.Add(Me.lblnormal41)
        Me.GroupBox41.Controls.Add(Me.lblp41)
        Me.GroupBox41.Location = New System.Drawing.Point(695, 469)
        Me.GroupBox41.Name = "GroupBox41"
        Me.GroupBox41.Size = New System.Drawing.Size(443, 35)
        Me.GroupBox41.TabIndex = 291
        Me.GroupBox41.TabStop = False
        Me.GroupBox41.Text = "-"
        '
        'cmbrst41
        '
        Me.cmbrst41.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbrst41.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.cmbrst41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbrst41.Location = New System.Drawing.Point(220, 8)
        Me.cmbrst41.Name = "cmbrst41"
        Me.cmbrst41.Size = New System.Drawing.Size(100, 22)
        Me.cmbrst41.TabIndex = 177
        Me.cmbrst41.Text = " "
        '
        'lblasc41
        '
        Me.lblasc41.AutoSize = True
        Me.lblasc41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblasc41.ForeColor = System.Drawing.Color.DarkGray
        Me.lblasc41.Location = New System.Drawing.Point(6, 10)
        Me.lblasc41.Name = "lblasc41"
        Me.lblasc41.Size = New System.Drawing.Size(22, 16)
        Me.lblasc41.TabIndex = 171
        Me.lblasc41.Text = "41"
        '
        'lblnormal41
        '
        Me.lblnormal41.AutoSize = True
        Me.lblnormal41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnormal41.Location = New System.Drawing.Point(332, 12)
        Me.lblnormal41.Name = "lblnormal41"
        Me.lblnormal41.Size = New System.Drawing.Size(17, 16)
        Me.lblnormal41.TabIndex = 172
        Me.lblnormal41.Text = "A"
        '
        'lblp41
        '
        Me.lblp41.AutoSize = True
        Me.lblp41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblp41.ForeColor = System.Drawing.Color.Navy
        Me.lblp41.Location = New System.Drawing.Point(35, 11)
        Me.lblp41.Name = "lblp41"
        Me.lblp41.Size = New System.Drawing.Size(22, 16)
        Me.lblp41.TabIndex = 170
        Me.lblp41.Text = "41"
        '
        'GroupBox42
        '
        Me.GroupBox42.Controls.Add(Me.cmbrst42)
        Me.GroupBox42.Controls.Add(Me.lblasc42)
        Me.GroupBox42.Controls.Add(Me.lblnormal42)
        Me.GroupBox42.Controls.Add(Me.lblp42)
        Me.GroupBox42.Location = New System.Drawing.Point(694, 497)
        Me.GroupBox42.Name = "GroupBox42"
        Me.GroupBox42.Size = New System.Drawing.Size(443, 35)
        Me.GroupBox42.TabIndex = 292
        Me.GroupBox42.TabStop = False
        Me.GroupBox42.Text = "-"
        '
        'cmbrst42
        '
        Me.cmbrst42.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbrst42.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.cmbrst42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbrst42.Location = New System.Drawing.Point(220, 8)
        Me.cmbrst42.Name = "cmbrst42"
        Me.cmbrst42.Size = New System.Drawing.Size(100, 22)
        Me.cmbrst42.TabIndex = 175
        Me.cmbrst42.Text = " "
        '
        'lblasc42
        '
        Me.lblasc42.AutoSize = True
        Me.lblasc42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblasc42.ForeColor = System.Drawing.Color.DarkGray
        Me.lblasc42.Location = New System.Drawing.Point(6, 10)
        Me.lblasc42.Name = "lblasc42"
        Me.lblasc42.Size = New System.Drawing.Size(22, 16)
        Me.lblasc42.TabIndex = 171
        Me.lblasc42.Text = "42"
        '
        'lblnormal42
        '
        Me.lblnormal42.AutoSize = True
        Me.lblnormal42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnormal42.Location = New System.Drawing.Point(332, 12)
        Me.lblnormal42.Name = "lblnormal42"
        Me.lblnormal42.Size = New System.Drawing.Size(17, 16)
        Me.lblnormal42.TabIndex = 172
        Me.lblnormal42.Text = "B"
        '
        'lblp42
        '
        Me.lblp42.AutoSize = True
        Me.lblp42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblp42.ForeColor = System.Drawing.Color.Navy
        Me.lblp42.Location = New System.Drawing.Point(35, 11)
        Me.lblp42.Name = "lblp42"
        Me.lblp42.Size = New System.Drawing.Size(22, 16)
        Me.lblp42.TabIndex = 170
        Me.lblp42.Text = "42"
        '
        'GroupBox43
        '
        Me.GroupBox43.Controls.Add(Me.cmbrst43)
        Me.GroupBox43.Controls.Add(Me.lblasc43)
        Me.GroupBox43.Controls.Add(Me.lblnormal43)
        Me.GroupBox43.Controls.Add(Me.lblp43)
        Me.GroupBox43.Location = New System.Drawing.Point(694, 526)
        Me.GroupBox43.Name = "GroupBox43"
        Me.GroupBox43.Size = New System.Drawing.Size(443, 35)
        Me.GroupBox43.TabIndex = 293
        Me.GroupBox43.TabStop = False
        Me.GroupBox43.Text = "-"
        '
        'cmbrst43
        '
        Me.cmbrst43.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbrst43.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.cmbrst43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbrst43.Location = New System.Drawing.Point(221, 8)
        Me.cmbrst43.Name = "cmbrst43"
        Me.cmbrst43.Size = New System.Drawing.Size(100, 22)
        Me.cmbrst43.TabIndex = 176
        Me.cmbrst43.Text = " "
        '
        'lblasc43
        '
        Me.lblasc43.AutoSize = True
        Me.lblasc43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblasc43.ForeColor = System.Drawing.Color.DarkGray
        Me.lblasc43.Location = New System.Drawing.Point(6, 10)
        Me.lblasc43.Name = "lblasc43"
        Me.lblasc43.Size = New System.Drawing.Size(22, 16)
        Me.lblasc43.TabIndex = 171
        Me.lblasc43.Text = "43"
        '
        'lblnormal43
        '
        Me.lblnormal43.AutoSize = True
        Me.lblnormal43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnormal43.Location = New System.Drawing.Point(334, 12)
        Me.lblnormal43.Name = "lblnormal43"
        Me.lblnormal43.Size = New System.Drawing.Size(17, 16)
        Me.lblnormal43.TabIndex = 172
        Me.lblnormal43.Text = "C"
        '
        'lblp43
        '
        Me.lblp43.AutoSize = True
        Me.lblp43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblp43.ForeColor = System.Drawing.Color.Navy
        Me.lblp43.Location = New System.Drawing.Point(35, 11)
        Me.lblp43.Name = "lblp43"
        Me.lblp43.Size = New System.Drawing.Size(22, 16)
        Me.lblp43.TabIndex = 170
        Me.lblp43.Text = "43"
        '
        'GroupBox44
        '
        Me.GroupBox44.Controls.Add(Me.cmbrst44)
        Me.GroupBox44.Controls.Add(Me.lblasc44)
        Me.GroupBox44.Controls.Add(Me.lblnormal44)
        Me.GroupBox44.Controls.Add(Me.lblp44)
        Me.GroupBox44.Location = New System.Drawing.Point(694, 553)
        Me.GroupBox44.Name = "GroupBox44"
        Me.GroupBox44.Size = New System.Drawing.Size(443, 35)
        Me.GroupBox44.TabIndex = 294
        Me.GroupBox44.TabStop = False
        Me.GroupBox44.Text = "-"
        '
        'cmbrst44
        '
        Me.cmbrst44.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbrst44.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.cmbrst44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbrst44.Location = New System.Drawing.Point(221, 8)
        Me.cmbrst44.Name = "cmbrst44"
        Me.cmbrst44.Size = New System.Drawing.Size(100, 22)
        Me.cmbrst44.TabIndex = 300
        Me.cmbrst44.Text = " "
        '
        'lblasc44
        '
        Me.lblasc44.AutoSize = True
        Me.lblasc44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblasc44.ForeColor = System.Drawing.Color.DarkGray
        Me.lblasc44.Location = New System.Drawing.Point(6, 10)
        Me.lblasc44.Name = "lblasc44"
        Me.lblasc44.Size = New System.Drawing.Size(22, 16)
        Me.lblasc44.TabIndex = 171
        Me.lblasc44.Text = "44"
        '
        'lblnormal44
        '
        Me.lblnormal44.AutoSize = True
        Me.lblnormal44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnormal44.Location = New System.Drawing.Point(334, 12)
        Me.lblnormal44.Name = "lblnormal44"
        Me.lblnormal44.Size = New System.Drawing.Size(18, 16)
        Me.lblnormal44.TabIndex = 172
        Me.lblnormal44.Text = "D"
        '
        'lblp44
        '
        Me.lblp44.AutoSize = True
        Me.lblp44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblp44.ForeColor = System.Drawing.Color.Navy
        Me.lblp44.Location = New System.Drawing.Point(35, 11)
        Me.lblp44.Name = "lblp44"
        Me.lblp44.Size = New System.Drawing.Size(22, 16)
        Me.lblp44.TabIndex = 170
        Me.lblp44.Text = "44"
        '
        'GroupBox45
        '
        Me.GroupBox45.Controls.Add(Me.cmbrst45)
        Me.GroupBox45.Controls.Add(Me.lblasc45)
        Me.GroupBox45.Controls.Add(Me.lblnormal45)
        Me.GroupBox45.Controls.Add(Me.lblp45)
        Me.GroupBox45.Location = New System.Drawing.Point(694, 580)
        Me.GroupBox45.Name = "GroupBox45"
        Me.GroupBox45.Size = New System.Drawing.Size(443, 35)
        Me.GroupBox45.TabIndex = 295
        Me.GroupBox45.TabStop = False
        Me.GroupBox45.Text = "-"
        '
        'cmbrst45
        '
        Me.cmbrst45.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbrst45.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.cmbrst45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbrst45.Location = New System.Drawing.Point(221, 8)
        Me.cmbrst45.Name = "cmbrst45"
        Me.cmbrst45.Size = New System.Drawing.Size(100, 22)
        Me.cmbrst45.TabIndex = 301
        Me.cmbrst45.Text = " "
        '
        'lblasc45
        '
        Me.lblasc45.AutoSize = True
        Me.lblasc45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblasc45.ForeColor = System.Drawing.Color.DarkGray
        Me.lblasc45.Location = New System.Drawing.Point(6, 10)
        Me.lblasc45.Name = "lblasc45"
        Me.lblasc45.Size = New System.Drawing.Size(22, 16)
        Me.lblasc45.TabIndex = 171
        Me.lblasc45.Text = "45"
        '
        'lblnormal45
        '
        Me.lblnormal45.AutoSize = True
        Me.lblnormal45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnormal45.Location = New System.Drawing.Point(334, 12)
        Me.lblnormal45.Name = "lblnormal45"
        Me.lblnormal45.Size = New System.Drawing.Size(17, 16)
        Me.lblnormal45.TabIndex = 172
        Me.lblnormal45.Text = "E"
        '
        'lblp45
        '
        Me.lblp45.AutoSize = True
        Me.lblp45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblp45.ForeColor = System.Drawing.Color.Navy
        Me.lblp45.Location = New System.Drawing.Point(35, 11)
        Me.lblp45.Name = "lblp45"
        Me.lblp45.Size = New System.Drawing.Size(22, 16)
        Me.lblp45.TabIndex = 170
        Me.lblp45.Text = "45"
        '
        'GroupBox46
        '
        Me.GroupBox46.Controls.Add(Me.cmbrst46)
        Me.GroupBox46.Controls.Add(Me.lblasc46)
        Me.GroupBox46.Controls.Add(Me.lblnormal46)
        Me.GroupBox46.Controls.Add(Me.lblp46)
        Me.GroupBox46.Location = New System.Drawing.Point(694, 608)
        Me.GroupBox46.Name = "GroupBox46"
        Me.GroupBox46.Size = New System.Drawing.Size(443, 35)
        Me.GroupBox46.TabIndex = 296
        Me.GroupBox46.TabStop = False
        Me.GroupBox46.Text = "-"
        '
        'cmbrst46
        '
        Me.cmbrst46.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbrst46.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.cmbrst46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbrst46.Location = New System.Drawing.Point(221, 8)
        Me.cmbrst46.Name = "cmbrst46"
        Me.cmbrst46.Size = New System.Drawing.Size(100, 22)
        Me.cmbrst46.TabIndex = 302
        Me.cmbrst46.Text = " "
        '
        'lblasc46
        '
        Me.lblasc46.AutoSize = True
        Me.lblasc46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblasc46.ForeColor = System.Drawing.Color.DarkGray
        Me.lblasc46.Location = New System.Drawing.Point(6, 10)
        Me.lblasc46.Name = "lblasc46"
        Me.lblasc46.Size = New System.Drawing.Size(22, 16)
        Me.lblasc46.TabIndex = 171
        Me.lblasc46.Text = "46"
        '
        'lblnormal46
        '
        Me.lblnormal46.AutoSize = True
        Me.lblnormal46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnormal46.Location = New System.Drawing.Point(334, 14)
        Me.lblnormal46.Name = "lblnormal46"
        Me.lblnormal46.Size = New System.Drawing.Size(16, 16)
        Me.lblnormal46.TabIndex = 172
        Me.lblnormal46.Text = "F"
        '
        'lblp46
        '
        Me.lblp46.AutoSize = True
        Me.lblp46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblp46.ForeColor = System.Drawing.Color.Navy
        Me.lblp46.Location = New System.Drawing.Point(35, 11)
        Me.lblp46.Name = "lblp46"
        Me.lblp46.Size = New System.Drawing.Size(22, 16)
        Me.lblp46.TabIndex = 170
        Me.lblp46.Text = "46"
        '
        'GroupBox47
        '
        Me.GroupBox47.Controls.Add(Me.cmbrst47)
        Me.GroupBox47.Controls.Add(Me.lblasc47)
        Me.GroupBox47.Controls.Add(Me.lblnormal47)
        Me.GroupBox47.Controls.Add(Me.lblp47)
        Me.GroupBox47.Location = New System.Drawing.Point(694, 636)
        Me.GroupBox47.Name = "GroupBox47"
        Me.GroupBox47.Size = New System.Drawing.Size(443, 35)
        Me.GroupBox47.TabIndex = 297
        Me.GroupBox47.TabStop = False
        Me.GroupBox47.Text = "-"
        '
        'cmbrst47
        '
        Me.cmbrst47.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbrst47.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.cmbrst47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbrst47.Location = New System.Drawing.Point(221, 8)
        Me.cmbrst47.Name = "cmbrst47"
        Me.cmbrst47.Size = New System.Drawing.Size(100, 22)
        Me.cmbrst47.TabIndex = 175
        Me.cmbrst47.Text = " "
        '
        'lblasc47
        '
        Me.lblasc47.AutoSize = True
        Me.lblasc47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblasc47.ForeColor = System.Drawing.Color.DarkGray
        Me.lblasc47.Location = New System.Drawing.Point(6, 10)
        Me.lblasc47.Name = "lblasc47"
        Me.lblasc47.Size = New System.Drawing.Size(22, 16)
        Me.lblasc47.TabIndex = 171
        Me.lblasc47.Text = "47"
        '
        'lblnormal47
        '
        Me.lblnormal47.AutoSize = True
        Me.lblnormal47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnormal47.Location = New System.Drawing.Point(334, 14)
        Me.lblnormal47.Name = "lblnormal47"
        Me.lblnormal47.Size = New System.Drawing.Size(18, 16)
        Me.lblnormal47.TabIndex = 172
        Me.lblnormal47.Text = "G"
        '
        'lblp47
        '
        Me.lblp47.AutoSize = True
        Me.lblp47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblp47.ForeColor = System.Drawing.Color.Navy
        Me.lblp47.Location = New System.Drawing.Point(35, 11)
        Me.lblp47.Name = "lblp47"
        Me.lblp47.Size = New System.Drawing.Size(22, 16)
        Me.lblp47.TabIndex = 170
        Me.lblp47.Text = "47"
        '
        'GroupBox48
        '
        Me.GroupBox48.Controls.Add(Me.cmbrst48)
        Me.GroupBox48.Controls.Add(Me.lblasc48)
        Me.GroupBox48.Controls.Add(Me.lblnormal48)
        Me.GroupBox48.Controls.Add(Me.lblp48)
        Me.GroupBox48.Location = New System.Drawing.Point(694, 664)
        Me.GroupBox48.Name = "GroupBox48"
        Me.GroupBox48.Size = New System.Drawing.Size(443, 35)
        Me.GroupBox48.TabIndex = 298
        Me.GroupBox48.TabStop = False
        Me.GroupBox48.Text = "-"
        '
        'cmbrst48
        '
        Me.cmbrst48.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbrst48.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.cmbrst48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbrst48.Location = New System.Drawing.Point(221, 8)
        Me.cmbrst48.Name = "cmbrst48"
        Me.cmbrst48.Size = New System.Drawing.Size(100, 22)
        Me.cmbrst48.TabIndex = 176
        Me.cmbrst48.Text = " "
        '
        'lblasc48
        '
        Me.lblasc48.AutoSize = True
        Me.lblasc48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblasc48.ForeColor = System.Drawing.Color.DarkGray
        Me.lblasc48.Location = New System.Drawing.Point(6, 10)
        Me.lblasc48.Name = "lblasc48"
        Me.lblasc48.Size = New System.Drawing.Size(22, 16)
        Me.lblasc48.TabIndex = 171
        Me.lblasc48.Text = "48"
        '
        'lblnormal48
        '
        Me.lblnormal48.AutoSize = True
        Me.lblnormal48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnormal48.Location = New System.Drawing.Point(334, 12)
        Me.lblnormal48.Name = "lblnormal48"
        Me.lblnormal48.Size = New System.Drawing.Size(18, 16)
        Me.lblnormal48.TabIndex = 172
        Me.lblnormal48.Text = "H"
        '
        'lblp48
        '
        Me.lblp48.AutoSize = True
        Me.lblp48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblp48.ForeColor = System.Drawing.Color.Navy
        Me.lblp48.Location = New System.Drawing.Point(35, 11)
        Me.lblp48.Name = "lblp48"
        Me.lblp48.Size = New System.Drawing.Size(22, 16)
        Me.lblp48.TabIndex = 170
        Me.lblp48.Text = "48"
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.Navy
        Me.GroupBox9.Controls.Add(Me.Label9)
        Me.GroupBox9.Controls.Add(Me.chkautonexttest)
        Me.GroupBox9.Controls.Add(Me.Label8)
        Me.GroupBox9.Controls.Add(Me.Label7)
        Me.GroupBox9.Controls.Add(Me.lblmaxnotest)
        Me.GroupBox9.Controls.Add(Me.Label6)
        Me.GroupBox9.Controls.Add(Me.lblmaxno)
        Me.GroupBox9.Controls.Add(Me.Label4)
        Me.GroupBox9.Controls.Add(Me.chkaskprintonebyone)
        Me.GroupBox9.Controls.Add(Me.Label3)
        Me.GroupBox9.Controls.Add(Me.Label2)
        Me.GroupBox9.Controls.Add(Me.Button1)
        Me.GroupBox9.Location = New System.Drawing.Point(11, 697)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(1126, 45)
        Me.GroupBox9.TabIndex = 299
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "-"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Yellow
        Me.Label9.Location = New System.Drawing.Point(717, 10)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(201, 13)
        Me.Label9.TabIndex = 238
        Me.Label9.Text = "Help : Press ' End ' For Auto Save"
        '
        'chkautonexttest
        '
        Me.chkautonexttest.AutoSize = True
        Me.chkautonexttest.BackColor = System.Drawing.Color.Navy
        Me.chkautonexttest.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkautonexttest.ForeColor = System.Drawing.Color.Yellow
        Me.chkautonexttest.Location = New System.Drawing.Point(300, 7)
        Me.chkautonexttest.Name = "chkautonexttest"
        Me.chkautonexttest.Size = New System.Drawing.Size(176, 20)
        Me.chkautonexttest.TabIndex = 237
        Me.chkautonexttest.Text = "Auto Next Test And Save"
        Me.chkautonexttest.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Yellow
        Me.Label8.Location = New System.Drawing.Point(383, 26)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(57, 13)
        Me.Label8.TabIndex = 236
        Me.Label8.Text = "Printformat"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Yellow
        Me.Label7.Location = New System.Drawing.Point(338, 29)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(13, 13)
        Me.Label7.TabIndex = 235
        Me.Label7.Text = "0"
        '
        'lblmaxnotest
        '
        Me.lblmaxnotest.AutoSize = True
        Me.lblmaxnotest.ForeColor = System.Drawing.Color.Yellow
        Me.lblmaxnotest.Location = New System.Drawing.Point(212, 30)
        Me.lblmaxnotest.Name = "lblmaxnotest"
        Me.lblmaxnotest.Size = New System.Drawing.Size(13, 13)
        Me.lblmaxnotest.TabIndex = 234
        Me.lblmaxnotest.Text = "0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Yellow
        Me.Label6.Location = New System.Drawing.Point(123, 29)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(83, 13)
        Me.Label6.TabIndex = 233
        Me.Label6.Text = "Test Max No:"
        '
        'lblmaxno
        '
        Me.lblmaxno.AutoSize = True
        Me.lblmaxno.ForeColor = System.Drawing.Color.Yellow
        Me.lblmaxno.Location = New System.Drawing.Point(88, 26)
        Me.lblmaxno.Name = "lblmaxno"
        Me.lblmaxno.Size = New System.Drawing.Size(13, 13)
        Me.lblmaxno.TabIndex = 232
        Me.lblmaxno.Text = "0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Yellow
        Me.Label4.Location = New System.Drawing.Point(7, 26)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 13)
        Me.Label4.TabIndex = 231
        Me.Label4.Text = "Max No :"
        '
        'chkaskprintonebyone
        '
        Me.chkaskprintonebyone.AutoSize = True
        Me.chkaskprintonebyone.BackColor = System.Drawing.Color.Navy
        Me.chkaskprintonebyone.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkaskprintonebyone.ForeColor = System.Drawing.Color.Yellow
        Me.chkaskprintonebyone.Location = New System.Drawing.Point(126, 10)
        Me.chkaskprintonebyone.Name = "chkaskprintonebyone"
        Me.chkaskprintonebyone.Size = New System.Drawing.Size(169, 20)
        Me.chkaskprintonebyone.TabIndex = 230
        Me.chkaskprintonebyone.Text = "Ask Print One By One ...."
        Me.chkaskprintonebyone.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Yellow
        Me.Label3.Location = New System.Drawing.Point(88, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(13, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "0"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Yellow
        Me.Label2.Location = New System.Drawing.Point(7, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "No of Test :"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Yellow
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Maroon
        Me.Button1.Location = New System.Drawing.Point(501, 1)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(157, 33)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "&Next .....(Alt+n)"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.Cyan
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1})
        Me.DataGridView1.Location = New System.Drawing.Point(1046, 702)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(91, 36)
        Me.DataGridView1.TabIndex = 181
        '
        'Column1
        '
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Maroon
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle1
        Me.Column1.HeaderText = "Name"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 381
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Yellow
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Maroon
        Me.Button2.Location = New System.Drawing.Point(12, 3)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(131, 28)
        Me.Button2.TabIndex = 300
        Me.Button2.Text = "&Next .....(Alt+n)"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'lbltestid
        '
        Me.lbltestid.AutoSize = True
        Me.lbltestid.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltestid.Location = New System.Drawing.Point(1135, 7)
        Me.lbltestid.Name = "lbltestid"
        Me.lbltestid.Size = New System.Drawing.Size(15, 16)
        Me.lbltestid.TabIndex = 301
        Me.lbltestid.Text = "0"
        '
        'lbltesttitlename
        '
        Me.lbltesttitlename.AutoSize = True
        Me.lbltesttitlename.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltesttitlename.ForeColor = System.Drawing.Color.Maroon
        Me.lbltesttitlename.Location = New System.Drawing.Point(810, 6)
        Me.lbltesttitlename.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbltesttitlename.Name = "lbltesttitlename"
        Me.lbltesttitlename.Size = New System.Drawing.Size(78, 18)
        Me.lbltesttitlename.TabIndex = 302
        Me.lbltesttitlename.Text = "Test Title : "
        '
        'testreportformupdate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1316, 745)
        Me.Controls.Add(Me.lbltesttitlename)
        Me.Controls.Add(Me.lbltestid)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox25)
        Me.Controls.Add(Me.GroupBox26)
        Me.Controls.Add(Me.GroupBox27)
        Me.Controls.Add(Me.GroupBox28)
        Me.Controls.Add(Me.GroupBox29)
        Me.Controls.Add(Me.GroupBox30)
        Me.Controls.Add(Me.GroupBox31)
        Me.Controls.Add(Me.GroupBox32)
        Me.Controls.Add(Me.GroupBox33)
        Me.Controls.Add(Me.GroupBox34)
        Me.Controls.Add(Me.GroupBox35)
        Me.Controls.Add(Me.GroupBox36)
        Me.Controls.Add(Me.GroupBox37)
        Me.Controls.Add(Me.GroupBox38)
        Me.Controls.Add(Me.GroupBox39)
        Me.Controls.Add(Me.GroupBox40)
        Me.Controls.Add(Me.GroupBox41)
        Me.Controls.Add(Me.GroupBox42)
        Me.Controls.Add(Me.GroupBox43)
        Me.Controls.Add(Me.GroupBox44)
        Me.Controls.Add(Me.GroupBox45)
        Me.Controls.Add(Me.GroupBox46)
        Me.Controls.Add(Me.GroupBox47)
        Me.Controls.Add(Me.GroupBox48)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.lbltestname)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox99)
        Me.Controls.Add(Me.GroupBox1010)
        Me.Controls.Add(Me.GroupBox1111)
        Me.Controls.Add(Me.GroupBox12)
        Me.Controls.Add(Me.GroupBox1313)
        Me.Controls.Add(Me.GroupBox1414)
        Me.Controls.Add(Me.GroupBox1515)
        Me.Controls.Add(Me.GroupBox1616)
        Me.Controls.Add(Me.GroupBox17)
        Me.Controls.Add(Me.GroupBox18)
        Me.Controls.Add(Me.GroupBox19)
        Me.Controls.Add(Me.GroupBox20)
        Me.Controls.Add(Me.GroupBox21)
        Me.Controls.Add(Me.GroupBox22)
        Me.Controls.Add(Me.GroupBox23)
        Me.Controls.Add(Me.GroupBox24)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "testreportformupdate"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Test Report Form(Update)"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox1616.ResumeLayout(False)
        Me.GroupBox1616.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox1515.ResumeLayout(False)
        Me.GroupBox1515.PerformLayout()
        Me.GroupBox1111.ResumeLayout(False)
        Me.GroupBox1111.PerformLayout()
        Me.GroupBox1414.ResumeLayout(False)
        Me.GroupBox1414.PerformLayout()
        Me.GroupBox1010.ResumeLayout(False)
        Me.GroupBox1010.PerformLayout()
        Me.GroupBox1313.ResumeLayout(False)
        Me.GroupBox1313.PerformLayout()
        Me.GroupBox99.ResumeLayout(False)
        Me.GroupBox99.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox29.PerformLayout()
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox30.PerformLayout()
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox32.PerformLayout()
        Me.GroupBox33.ResumeLayout(False)
        Me.GroupBox33.PerformLayout()
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox34.PerformLayout()
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox35.PerformLayout()
        Me.GroupBox36.ResumeLayout(False)
        Me.GroupBox36.PerformLayout()
        Me.GroupBox37.ResumeLayout(False)
        Me.GroupBox37.PerformLayout()
        Me.GroupBox38.ResumeLayout(False)
        Me.GroupBox38.PerformLayout()
        Me.GroupBox39.ResumeLayout(False)
        Me.GroupBox39.PerformLayout()
        Me.GroupBox40.ResumeLayout(False)
        Me.GroupBox40.PerformLayout()
        Me.GroupBox41.ResumeLayout(False)
        Me.GroupBox41.PerformLayout()
        Me.GroupBox42.ResumeLayout(False)
        Me.GroupBox42.PerformLayout()
        Me.GroupBox43.ResumeLayout(False)
        Me.GroupBox43.PerformLayout()
        Me.GroupBox44.ResumeLayout(False)
        Me.GroupBox44.PerformLayout()
        Me.GroupBox45.ResumeLayout(False)
        Me.GroupBox45.PerformLayout()
        Me.GroupBox46.ResumeLayout(False)
        Me.GroupBox46.PerformLayout()
        Me.GroupBox47.ResumeLayout(False)
        Me.GroupBox47.PerformLayout()
        Me.GroupBox48.ResumeLayout(False)
        Me.GroupBox48.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
