<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class purchaseentryproperties
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(purchaseentryproperties))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.DATETIMEPIKERreg = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbparty = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtflotnoold1 = New System.Windows.Forms.TextBox()
        Me.txtqty = New System.Windows.Forms.TextBox()
        Me.txtplotnonew1 = New System.Windows.Forms.TextBox()
        Me.txtkhatanonew1 = New System.Windows.Forms.TextBox()
        Me.txtkhatanoold = New System.Windows.Forms.TextBox()
        Me.txtrakbanonew1 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtkittano = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtdemandno = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txtvalue = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txtextraamt = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtrate = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.cmbtypeper = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.cmbagentname = New System.Windows.Forms.ComboBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.cmbsidename = New System.Windows.Forms.ComboBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.txtchddno = New System.Windows.Forms.TextBox()
        Me.cmbothertype = New System.Windows.Forms.ComboBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.cmbpaymenttype = New System.Windows.Forms.ComboBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.txtpaymentamt = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.cmbentryno = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtagentrateper = New System.Windows.Forms.TextBox()
        Me.txtmauza1 = New System.Windows.Forms.TextBox()
        Me.txtrakbanoold1 = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.txtowner = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.txtrelation = New System.Windows.Forms.TextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.DataGridView1new = New System.Windows.Forms.DataGridView()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.DataGridView2old = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.DataGridView1new, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.DataGridView2old, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'GroupBox2
        Me.GroupBox2.BackColor = System.Drawing.Color.MistyRose
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1369, 39)
        Me.GroupBox2.TabIndex = 80
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "---"
        'Label9
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe Print", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Maroon
        Me.Label9.Location = New System.Drawing.Point(7, 4)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(184, 28)
        Me.Label9.TabIndex = 41
        Me.Label9.Text = "Purchase Propeties ...."
        'DATETIMEPIKERreg
        Me.DATETIMEPIKERreg.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DATETIMEPIKERreg.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DATETIMEPIKERreg.Location = New System.Drawing.Point(175, 48)
        Me.DATETIMEPIKERreg.Margin = New System.Windows.Forms.Padding(4)
        Me.DATETIMEPIKERreg.Name = "DATETIMEPIKERreg"
        Me.DATETIMEPIKERreg.Size = New System.Drawing.Size(156, 24)
        Me.DATETIMEPIKERreg.TabIndex = 0
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 19)
        Me.Label2.TabIndex = 81
        Me.Label2.Text = "DATE"
        'cmbparty
        Me.cmbparty.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbparty.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbparty.BackColor = System.Drawing.Color.White
        Me.cmbparty.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbparty.FormattingEnabled = True
        Me.cmbparty.Location = New System.Drawing.Point(174, 75)
        Me.cmbparty.Name = "cmbparty"
        Me.cmbparty.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbparty.Size = New System.Drawing.Size(334, 26)
        Me.cmbparty.TabIndex = 1
        'Label19
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(152, 73)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(16, 24)
        Me.Label19.TabIndex = 116
        Me.Label19.Text = ":"
        'Label12
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(8, 77)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(142, 20)
        Me.Label12.TabIndex = 115
        Me.Label12.Text = "Party Name (Saler)"
        'txtflotnoold1
        Me.txtflotnoold1.BackColor = System.Drawing.Color.White
        Me.txtflotnoold1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtflotnoold1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtflotnoold1.Location = New System.Drawing.Point(143, 10)
        Me.txtflotnoold1.Name = "txtflotnoold1"
        Me.txtflotnoold1.Size = New System.Drawing.Size(140, 24)
        Me.txtflotnoold1.TabIndex = 8
        Me.txtflotnoold1.Text = "0"
        'txtqty
        Me.txtqty.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtqty.Location = New System.Drawing.Point(174, 46)
        Me.txtqty.Name = "txtqty"
        Me.txtqty.Size = New System.Drawing.Size(103, 22)
        Me.txtqty.TabIndex = 1
        Me.txtqty.Text = "0"
        'txtplotnonew1
        Me.txtplotnonew1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtplotnonew1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtplotnonew1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtplotnonew1.Location = New System.Drawing.Point(210, 12)
        Me.txtplotnonew1.Name = "txtplotnonew1"
        Me.txtplotnonew1.Size = New System.Drawing.Size(103, 24)
        Me.txtplotnonew1.TabIndex = 5
        Me.txtplotnonew1.Text = "0"
        'txtkhatanonew1
        Me.txtkhatanonew1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtkhatanonew1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtkhatanonew1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtkhatanonew1.Location = New System.Drawing.Point(106, 12)
        Me.txtkhatanonew1.Name = "txtkhatanonew1"
        Me.txtkhatanonew1.Size = New System.Drawing.Size(103, 24)
        Me.txtkhatanonew1.TabIndex = 4
        Me.txtkhatanonew1.Text = "0"
        'txtkhatanoold
        Me.txtkhatanoold.BackColor = System.Drawing.Color.White
        Me.txtkhatanoold.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtkhatanoold.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtkhatanoold.Location = New System.Drawing.Point(1, 10)
        Me.txtkhatanoold.Name = "txtkhatanoold"
        Me.txtkhatanoold.Size = New System.Drawing.Size(142, 24)
        Me.txtkhatanoold.TabIndex = 7
        Me.txtkhatanoold.Text = "0"
        'txtrakbanonew1
        Me.txtrakbanonew1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtrakbanonew1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrakbanonew1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtrakbanonew1.Location = New System.Drawing.Point(315, 12)
        Me.txtrakbanonew1.Name = "txtrakbanonew1"
        Me.txtrakbanonew1.Size = New System.Drawing.Size(103, 24)
        Me.txtrakbanonew1.TabIndex = 6
        Me.txtrakbanonew1.Text = "0"
        'Label11
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(153, 366)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(16, 24)
        Me.Label11.TabIndex = 135
        Me.Label11.Text = ":"
        'Label13
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(8, 367)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(41, 20)
        Me.Label13.TabIndex = 134
        Me.Label13.Text = "Kitta"
        'txtkittano
        Me.txtkittano.BackColor = System.Drawing.Color.White
        Me.txtkittano.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtkittano.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtkittano.Location = New System.Drawing.Point(174, 366)
        Me.txtkittano.Name = "txtkittano"
        Me.txtkittano.Size = New System.Drawing.Size(103, 24)
        Me.txtkittano.TabIndex = 10
        Me.txtkittano.Text = "0"
        'Label14
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(153, 392)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(16, 24)
        Me.Label14.TabIndex = 138
        Me.Label14.Text = ":"
        'Label15
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(8, 393)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(98, 20)
        Me.Label15.TabIndex = 137
        Me.Label15.Text = "Demand No."
        'txtdemandno
        Me.txtdemandno.BackColor = System.Drawing.Color.White
        Me.txtdemandno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtdemandno.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdemandno.Location = New System.Drawing.Point(174, 392)
        Me.txtdemandno.Name = "txtdemandno"
        Me.txtdemandno.Size = New System.Drawing.Size(103, 24)
        Me.txtdemandno.TabIndex = 11
        Me.txtdemandno.Text = "0"
        'Label16
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(724, 78)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(16, 24)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = ":"
        'Label17
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(657, 82)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(68, 20)
        Me.Label17.TabIndex = 140
        Me.Label17.Text = "Address"
        'TextBox8
        Me.TextBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(746, 79)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(431, 22)
        Me.TextBox8.TabIndex = 2
        Me.TextBox8.TabStop = False
        'GroupBox1
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.txtvalue)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.txtextraamt)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.txtrate)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.cmbtypeper)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.txtqty)
        Me.GroupBox1.Location = New System.Drawing.Point(0, 417)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(508, 101)
        Me.GroupBox1.TabIndex = 145
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "----"
        'Label31
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(283, 70)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(89, 20)
        Me.Label31.TabIndex = 157
        Me.Label31.Text = "Total Value"
        'Label32
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(374, 66)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(16, 24)
        Me.Label32.TabIndex = 4
        Me.Label32.Text = ":"
        'txtvalue
        Me.txtvalue.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtvalue.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtvalue.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvalue.Location = New System.Drawing.Point(391, 69)
        Me.txtvalue.Name = "txtvalue"
        Me.txtvalue.ReadOnly = True
        Me.txtvalue.Size = New System.Drawing.Size(103, 22)
        Me.txtvalue.TabIndex = 4
        Me.txtvalue.TabStop = False
        Me.txtvalue.Text = "0"
        'Label29
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(283, 44)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(77, 20)
        Me.Label29.TabIndex = 154
        Me.Label29.Text = "Extra Exp"
        'Label30
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(374, 41)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(16, 24)
        Me.Label30.TabIndex = 3
        Me.Label30.Text = ":"
        'txtextraamt
        Me.txtextraamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtextraamt.Location = New System.Drawing.Point(391, 44)
        Me.txtextraamt.Name = "txtextraamt"
        Me.txtextraamt.Size = New System.Drawing.Size(103, 22)
        Me.txtextraamt.TabIndex = 3
        Me.txtextraamt.Text = "0"
        'Label27
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(6, 70)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(72, 20)
        Me.Label27.TabIndex = 151
        Me.Label27.Text = "Rate Per"
        'Label28
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(153, 67)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(16, 24)
        Me.Label28.TabIndex = 2
        Me.Label28.Text = ":"
        'txtrate
        Me.txtrate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtrate.Location = New System.Drawing.Point(174, 70)
        Me.txtrate.Name = "txtrate"
        Me.txtrate.Size = New System.Drawing.Size(103, 22)
        Me.txtrate.TabIndex = 2
        Me.txtrate.Text = "0"
        'Label26
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(6, 45)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(33, 20)
        Me.Label26.TabIndex = 148
        Me.Label26.Text = "Qty"
        'Label25
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(153, 42)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(16, 24)
        Me.Label25.TabIndex = 147
        Me.Label25.Text = ":"
        'Label24
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(153, 15)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(16, 24)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = ":"
        'cmbtypeper
        Me.cmbtypeper.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbtypeper.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbtypeper.BackColor = System.Drawing.Color.White
        Me.cmbtypeper.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbtypeper.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbtypeper.FormattingEnabled = True
        Me.cmbtypeper.Items.AddRange(New Object() {"KHATTA", "BIGHA", "DECMIL", "ACRE"})
        Me.cmbtypeper.Location = New System.Drawing.Point(174, 14)
        Me.cmbtypeper.Name = "cmbtypeper"
        Me.cmbtypeper.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbtypeper.Size = New System.Drawing.Size(103, 26)
        Me.cmbtypeper.TabIndex = 0
        'Label23
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(7, 18)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(43, 20)
        Me.Label23.TabIndex = 144
        Me.Label23.Text = "Type"
        'Label33
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(154, 518)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(16, 24)
        Me.Label33.TabIndex = 149
        Me.Label33.Text = ":"
        'cmbagentname
        Me.cmbagentname.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbagentname.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbagentname.BackColor = System.Drawing.Color.White
        Me.cmbagentname.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbagentname.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbagentname.FormattingEnabled = True
        Me.cmbagentname.Location = New System.Drawing.Point(175, 518)
        Me.cmbagentname.Name = "cmbagentname"
        Me.cmbagentname.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbagentname.Size = New System.Drawing.Size(333, 26)
        Me.cmbagentname.TabIndex = 14
        'Label34
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(8, 521)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(98, 20)
        Me.Label34.TabIndex = 147
        Me.Label34.Text = "Agent Name"
        'Label35
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(154, 576)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(16, 24)
        Me.Label35.TabIndex = 152
        Me.Label35.Text = ":"
        'cmbsidename
        Me.cmbsidename.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmbsidename.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbsidename.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbsidename.FormattingEnabled = True
        Me.cmbsidename.Location = New System.Drawing.Point(175, 576)
        Me.cmbsidename.Name = "cmbsidename"
        Me.cmbsidename.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbsidename.Size = New System.Drawing.Size(333, 26)
        Me.cmbsidename.TabIndex = 16
        'Label36
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(8, 579)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(83, 20)
        Me.Label36.TabIndex = 150
        Me.Label36.Text = "Site Name"
        'Button3
        Me.Button3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.Location = New System.Drawing.Point(175, 629)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(73, 34)
        Me.Button3.TabIndex = 156
        Me.Button3.Text = "&Delete"
        Me.Button3.UseVisualStyleBackColor = False
        'Button1
        Me.Button1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(248, 629)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(81, 34)
        Me.Button1.TabIndex = 155
        Me.Button1.Text = "&Update"
        Me.Button1.UseVisualStyleBackColor = False
        'Button4
        Me.Button4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Location = New System.Drawing.Point(328, 629)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(80, 34)
        Me.Button4.TabIndex = 17
        Me.Button4.Text = "&Save"
        Me.Button4.UseVisualStyleBackColor = False
        'Button2
        Me.Button2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Location = New System.Drawing.Point(408, 629)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(92, 34)
        Me.Button2.TabIndex = 153
        Me.Button2.Text = "&Back"
        Me.Button2.UseVisualStyleBackColor = False
        'GroupBox3
        Me.GroupBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox3.Controls.Add(Me.GroupBox4)
        Me.GroupBox3.Controls.Add(Me.cmbpaymenttype)
        Me.GroupBox3.Controls.Add(Me.Label41)
        Me.GroupBox3.Controls.Add(Me.Label42)
        Me.GroupBox3.Controls.Add(Me.Label43)
        Me.GroupBox3.Controls.Add(Me.Label44)
        Me.GroupBox3.Controls.Add(Me.txtpaymentamt)
        Me.GroupBox3.Location = New System.Drawing.Point(513, 431)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(339, 171)
        Me.GroupBox3.TabIndex = 157
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "---"
        'GroupBox4
        Me.GroupBox4.Controls.Add(Me.Label37)
        Me.GroupBox4.Controls.Add(Me.Label38)
        Me.GroupBox4.Controls.Add(Me.txtchddno)
        Me.GroupBox4.Controls.Add(Me.cmbothertype)
        Me.GroupBox4.Controls.Add(Me.Label39)
        Me.GroupBox4.Controls.Add(Me.Label40)
        Me.GroupBox4.Location = New System.Drawing.Point(10, 88)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(367, 85)
        Me.GroupBox4.TabIndex = 122
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "--"
        'Label37
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(158, 46)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(16, 24)
        Me.Label37.TabIndex = 119
        Me.Label37.Text = ":"
        'Label38
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(6, 49)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(81, 20)
        Me.Label38.TabIndex = 118
        Me.Label38.Text = "Ch/dd/sno"
        'txtchddno
        Me.txtchddno.BackColor = System.Drawing.Color.White
        Me.txtchddno.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtchddno.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtchddno.Location = New System.Drawing.Point(178, 48)
        Me.txtchddno.Name = "txtchddno"
        Me.txtchddno.Size = New System.Drawing.Size(145, 22)
        Me.txtchddno.TabIndex = 117
        Me.txtchddno.Text = "0"
        'cmbothertype
        Me.cmbothertype.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbothertype.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbothertype.BackColor = System.Drawing.Color.White
        Me.cmbothertype.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbothertype.FormattingEnabled = True
        Me.cmbothertype.Location = New System.Drawing.Point(178, 14)
        Me.cmbothertype.Name = "cmbothertype"
        Me.cmbothertype.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbothertype.Size = New System.Drawing.Size(145, 26)
        Me.cmbothertype.TabIndex = 114
        Me.cmbothertype.Text = "CASH"
        'Label39
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(158, 15)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(16, 24)
        Me.Label39.TabIndex = 116
        Me.Label39.Text = ":"
        'Label40
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(6, 20)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(87, 20)
        Me.Label40.TabIndex = 115
        Me.Label40.Text = "Other Type"
        'cmbpaymenttype
        Me.cmbpaymenttype.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbpaymenttype.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbpaymenttype.BackColor = System.Drawing.Color.White
        Me.cmbpaymenttype.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbpaymenttype.FormattingEnabled = True
        Me.cmbpaymenttype.Items.AddRange(New Object() {"CASH", "OTHER"})
        Me.cmbpaymenttype.Location = New System.Drawing.Point(188, 51)
        Me.cmbpaymenttype.Name = "cmbpaymenttype"
        Me.cmbpaymenttype.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbpaymenttype.Size = New System.Drawing.Size(145, 26)
        Me.cmbpaymenttype.TabIndex = 121
        Me.cmbpaymenttype.Text = "CASH"
        'Label41
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(170, 51)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(16, 24)
        Me.Label41.TabIndex = 120
        Me.Label41.Text = ":"
        'Label42
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Maroon
        Me.Label42.Location = New System.Drawing.Point(6, 52)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(131, 24)
        Me.Label42.TabIndex = 119
        Me.Label42.Text = "Payment Type"
        'Label43
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(170, 15)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(16, 24)
        Me.Label43.TabIndex = 118
        Me.Label43.Text = ":"
        'Label44
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Maroon
        Me.Label44.Location = New System.Drawing.Point(6, 14)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(163, 24)
        Me.Label44.TabIndex = 117
        Me.Label44.Text = "Advance Payment"
        'txtpaymentamt
        Me.txtpaymentamt.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtpaymentamt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpaymentamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpaymentamt.Location = New System.Drawing.Point(188, 12)
        Me.txtpaymentamt.Name = "txtpaymentamt"
        Me.txtpaymentamt.Size = New System.Drawing.Size(145, 29)
        Me.txtpaymentamt.TabIndex = 116
        Me.txtpaymentamt.Text = "0"
        'Label45
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(152, 47)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(16, 24)
        Me.Label45.TabIndex = 158
        Me.Label45.Text = ":"
        'Label46
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Gray
        Me.Label46.Location = New System.Drawing.Point(344, 52)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(62, 15)
        Me.Label46.TabIndex = 159
        Me.Label46.Text = "Entry No :"
        'cmbentryno
        Me.cmbentryno.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmbentryno.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbentryno.FormattingEnabled = True
        Me.cmbentryno.Location = New System.Drawing.Point(408, 48)
        Me.cmbentryno.Name = "cmbentryno"
        Me.cmbentryno.Size = New System.Drawing.Size(100, 24)
        Me.cmbentryno.TabIndex = 160
        'Label18
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(8, 548)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(119, 20)
        Me.Label18.TabIndex = 160
        Me.Label18.Text = "Agent Rate Per"
        'Label22
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(155, 545)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(16, 24)
        Me.Label22.TabIndex = 159
        Me.Label22.Text = ":"
        'txtagentrateper
        Me.txtagentrateper.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtagentrateper.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtagentrateper.Location = New System.Drawing.Point(176, 548)
        Me.txtagentrateper.Name = "txtagentrateper"
        Me.txtagentrateper.Size = New System.Drawing.Size(103, 24)
        Me.txtagentrateper.TabIndex = 15
        Me.txtagentrateper.Text = "0"
        'txtmauza1
        Me.txtmauza1.BackColor = System.Drawing.Color.White
        Me.txtmauza1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmauza1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmauza1.Location = New System.Drawing.Point(2, 12)
        Me.txtmauza1.Name = "txtmauza1"
        Me.txtmauza1.Size = New System.Drawing.Size(103, 24)
        Me.txtmauza1.TabIndex = 3
        Me.txtmauza1.Text = "0"
        'txtrakbanoold1
        Me.txtrakbanoold1.BackColor = System.Drawing.Color.White
        Me.txtrakbanoold1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrakbanoold1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtrakbanoold1.Location = New System.Drawing.Point(284, 10)
        Me.txtrakbanoold1.Name = "txtrakbanoold1"
        Me.txtrakbanoold1.Size = New System.Drawing.Size(139, 24)
        Me.txtrakbanoold1.TabIndex = 9
        Me.txtrakbanoold1.Text = "0"
        'Label51
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(348, 367)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(16, 24)
        Me.Label51.TabIndex = 169
        Me.Label51.Text = ":"
        'Label52
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(283, 368)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(55, 20)
        Me.Label52.TabIndex = 168
        Me.Label52.Text = "Owner"
        'txtowner
        Me.txtowner.BackColor = System.Drawing.Color.White
        Me.txtowner.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtowner.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtowner.Location = New System.Drawing.Point(370, 368)
        Me.txtowner.Name = "txtowner"
        Me.txtowner.Size = New System.Drawing.Size(281, 24)
        Me.txtowner.TabIndex = 12
        Me.txtowner.Text = " "
        'Label53
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(349, 395)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(16, 24)
        Me.Label53.TabIndex = 172
        Me.Label53.Text = ":"
        'Label54
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(282, 397)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(68, 20)
        Me.Label54.TabIndex = 171
        Me.Label54.Text = "Relation"
        'txtrelation
        Me.txtrelation.BackColor = System.Drawing.Color.White
        Me.txtrelation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrelation.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtrelation.Location = New System.Drawing.Point(370, 395)
        Me.txtrelation.Name = "txtrelation"
        Me.txtrelation.Size = New System.Drawing.Size(281, 24)
        Me.txtrelation.TabIndex = 13
        Me.txtrelation.Text = " "
        'CheckBox1
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(887, 45)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(136, 20)
        Me.CheckBox1.TabIndex = 173
        Me.CheckBox1.Text = "View Setting ....."
        Me.CheckBox1.UseVisualStyleBackColor = True
        'RichTextBox1
        Me.RichTextBox1.Location = New System.Drawing.Point(1099, 71)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(204, 520)
        Me.RichTextBox1.TabIndex = 174
        Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        'GroupBox5
        Me.GroupBox5.Controls.Add(Me.DataGridView1new)
        Me.GroupBox5.Controls.Add(Me.Button5)
        Me.GroupBox5.Controls.Add(Me.txtmauza1)
        Me.GroupBox5.Controls.Add(Me.txtkhatanonew1)
        Me.GroupBox5.Controls.Add(Me.txtplotnonew1)
        Me.GroupBox5.Controls.Add(Me.txtrakbanonew1)
        Me.GroupBox5.Location = New System.Drawing.Point(174, 201)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(541, 162)
        Me.GroupBox5.TabIndex = 175
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "----"
        'DataGridView1new
        Me.DataGridView1new.AllowUserToAddRows = False
        Me.DataGridView1new.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1new.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1new.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1new.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column3, Me.Column1, Me.Column2, Me.Column4, Me.Column5, Me.Column7})
        Me.DataGridView1new.Location = New System.Drawing.Point(2, 37)
        Me.DataGridView1new.Name = "DataGridView1new"
        Me.DataGridView1new.RowHeadersVisible = False
        Me.DataGridView1new.Size = New System.Drawing.Size(533, 119)
        Me.DataGridView1new.TabIndex = 158
        'Column3
        Me.Column3.HeaderText = "Mauza"
        Me.Column3.Name = "Column3"
        'Column1
        Me.Column1.HeaderText = "Khata New...."
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 105
        'Column2
        Me.Column2.HeaderText = "Plot No New"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 105
        'Column4
        Me.Column4.HeaderText = "Rakba No New"
        Me.Column4.Name = "Column4"
        Me.Column4.Width = 105
        'Column5
        Me.Column5.HeaderText = "Asc"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Width = 50
        'Column7
        Me.Column7.HeaderText = " "
        Me.Column7.Name = "Column7"
        Me.Column7.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column7.Width = 60
        'Button5
        Me.Button5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.Location = New System.Drawing.Point(421, 11)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(54, 25)
        Me.Button5.TabIndex = 157
        Me.Button5.Text = "&Add"
        Me.Button5.UseVisualStyleBackColor = False
        'GroupBox6
        Me.GroupBox6.Controls.Add(Me.DataGridView2old)
        Me.GroupBox6.Controls.Add(Me.Button6)
        Me.GroupBox6.Controls.Add(Me.txtkhatanoold)
        Me.GroupBox6.Controls.Add(Me.txtflotnoold1)
        Me.GroupBox6.Controls.Add(Me.txtrakbanoold1)
        Me.GroupBox6.Location = New System.Drawing.Point(762, 204)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(541, 159)
        Me.GroupBox6.TabIndex = 176
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "----"
        'DataGridView2old
        Me.DataGridView2old.AllowUserToAddRows = False
        Me.DataGridView2old.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView2old.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView2old.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2old.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.Column6})
        Me.DataGridView2old.Location = New System.Drawing.Point(2, 35)
        Me.DataGridView2old.Name = "DataGridView2old"
        Me.DataGridView2old.RowHeadersVisible = False
        Me.DataGridView2old.Size = New System.Drawing.Size(533, 118)
        Me.DataGridView2old.TabIndex = 159
        'DataGridViewTextBoxColumn2
        Me.DataGridViewTextBoxColumn2.HeaderText = "Khata Old...."
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 140
        'DataGridViewTextBoxColumn3
        Me.DataGridViewTextBoxColumn3.HeaderText = "Plot No Old"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 140
        'DataGridViewTextBoxColumn4
        Me.DataGridViewTextBoxColumn4.HeaderText = "Rakba No Old"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 140
        'DataGridViewTextBoxColumn5
        Me.DataGridViewTextBoxColumn5.HeaderText = "Asc"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 50
        'Column6
        Me.Column6.HeaderText = " "
        Me.Column6.Name = "Column6"
        Me.Column6.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column6.Width = 60
        'Button6
        Me.Button6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button6.ForeColor = System.Drawing.Color.Black
        Me.Button6.Location = New System.Drawing.Point(424, 9)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(51, 25)
        Me.Button6.TabIndex = 157
        Me.Button6.Text = "&Add"
        Me.Button6.UseVisualStyleBackColor = False
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(153, 208)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(16, 24)
        Me.Label1.TabIndex = 177
        Me.Label1.Text = ":"
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(13, 211)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 20)
        Me.Label3.TabIndex = 178
        Me.Label3.Text = "New"
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(745, 212)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(16, 24)
        Me.Label4.TabIndex = 179
        Me.Label4.Text = ":"
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(715, 215)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(33, 20)
        Me.Label5.TabIndex = 180
        Me.Label5.Text = "Old"
        'RichTextBox2
        Me.RichTextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RichTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RichTextBox2.Location = New System.Drawing.Point(175, 107)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(333, 97)
        Me.RichTextBox2.TabIndex = 181
        Me.RichTextBox2.Text = ""
        'Label6
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(8, 110)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(141, 20)
        Me.Label6.TabIndex = 182
        Me.Label6.Text = "Party (Saler) Detail"
        'Label7
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(154, 110)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(16, 24)
        Me.Label7.TabIndex = 183
        Me.Label7.Text = ":"
        'Button7
        Me.Button7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button7.ForeColor = System.Drawing.Color.Black
        Me.Button7.Location = New System.Drawing.Point(513, 75)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(54, 25)
        Me.Button7.TabIndex = 159
        Me.Button7.Text = "&Add"
        Me.Button7.UseVisualStyleBackColor = False
        'Label8
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(254, 19)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(150, 16)
        Me.Label8.TabIndex = 185
        Me.Label8.Text = " F3 New , F5 Refresh"
        'purchaseentryproperties
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1366, 746)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.RichTextBox2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.txtrelation)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.txtowner)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.cmbentryno)
        Me.Controls.Add(Me.txtagentrateper)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.cmbsidename)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.cmbagentname)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.txtdemandno)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txtkittano)
        Me.Controls.Add(Me.cmbparty)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.DATETIMEPIKERreg)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "purchaseentryproperties"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "purchaseentryproperties"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.DataGridView1new, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.DataGridView2old, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents DATETIMEPIKERreg As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtflotnoold1 As System.Windows.Forms.TextBox
    Friend WithEvents txtqty As System.Windows.Forms.TextBox
    Friend WithEvents txtplotnonew1 As System.Windows.Forms.TextBox
    Friend WithEvents txtkhatanonew1 As System.Windows.Forms.TextBox
    Friend WithEvents txtkhatanoold As System.Windows.Forms.TextBox
    Friend WithEvents txtrakbanonew1 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtkittano As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtdemandno As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents txtvalue As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents txtextraamt As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents txtrate As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents cmbtypeper As System.Windows.Forms.ComboBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents cmbagentname As System.Windows.Forms.ComboBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents cmbsidename As System.Windows.Forms.ComboBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents txtchddno As System.Windows.Forms.TextBox
    Friend WithEvents cmbothertype As System.Windows.Forms.ComboBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
End Class
