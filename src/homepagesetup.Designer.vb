<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class homepagesetup
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(homepagesetup))
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.cmbpatient = New System.Windows.Forms.ComboBox
        Me.cmbdischargerep = New System.Windows.Forms.ComboBox
        Me.cmbdailycolection = New System.Windows.Forms.ComboBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.LinkLabel6 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.cmbregreport = New System.Windows.Forms.ComboBox
        Me.cmbruppiescount = New System.Windows.Forms.ComboBox
        Me.numberbook = New System.Windows.Forms.ComboBox
        Me.cmbpatientreg = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmboperation = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.cmbautorec = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.cmbopd = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.cmbbirthcer = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.cmbdeatcer = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.cmbriskbond = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.cmbopdreminder = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.cmbdoctorvisit = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.cmbultrasound = New System.Windows.Forms.ComboBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.cmbpathlogy = New System.Windows.Forms.ComboBox
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cmbregwithopddigitaldashboardshow = New System.Windows.Forms.ComboBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(349, 474)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(108, 36)
        Me.Button7.TabIndex = 15
        Me.Button7.Text = "&Save"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(463, 474)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(113, 36)
        Me.Button2.TabIndex = 16
        Me.Button2.Text = "&Back"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'cmbpatient
        '
        Me.cmbpatient.AutoCompleteCustomSource.AddRange(New String() {"GENERAL ", "EMERGENCY"})
        Me.cmbpatient.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbpatient.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbpatient.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbpatient.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbpatient.FormattingEnabled = True
        Me.cmbpatient.Items.AddRange(New Object() {"Y", "N"})
        Me.cmbpatient.Location = New System.Drawing.Point(267, 166)
        Me.cmbpatient.Name = "cmbpatient"
        Me.cmbpatient.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbpatient.Size = New System.Drawing.Size(59, 26)
        Me.cmbpatient.TabIndex = 3
        Me.cmbpatient.Text = "Y"
        '
        'cmbdischargerep
        '
        Me.cmbdischargerep.AutoCompleteCustomSource.AddRange(New String() {"GENERAL ", "EMERGENCY"})
        Me.cmbdischargerep.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbdischargerep.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbdischargerep.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbdischargerep.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbdischargerep.FormattingEnabled = True
        Me.cmbdischargerep.Items.AddRange(New Object() {"Y", "N"})
        Me.cmbdischargerep.Location = New System.Drawing.Point(267, 139)
        Me.cmbdischargerep.Name = "cmbdischargerep"
        Me.cmbdischargerep.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbdischargerep.Size = New System.Drawing.Size(59, 26)
        Me.cmbdischargerep.TabIndex = 2
        Me.cmbdischargerep.Text = "Y"
        '
        'cmbdailycolection
        '
        Me.cmbdailycolection.AutoCompleteCustomSource.AddRange(New String() {"GENERAL ", "EMERGENCY"})
        Me.cmbdailycolection.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbdailycolection.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbdailycolection.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbdailycolection.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbdailycolection.FormattingEnabled = True
        Me.cmbdailycolection.Items.AddRange(New Object() {"Y", "N"})
        Me.cmbdailycolection.Location = New System.Drawing.Point(268, 84)
        Me.cmbdailycolection.Name = "cmbdailycolection"
        Me.cmbdailycolection.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbdailycolection.Size = New System.Drawing.Size(59, 26)
        Me.cmbdailycolection.TabIndex = 0
        Me.cmbdailycolection.Text = "Y"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(1, 1)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1291, 49)
        Me.GroupBox1.TabIndex = 133
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "--"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(5, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(281, 33)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Homepage Setup .."
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(65, 159)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(25, 27)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 147
        Me.PictureBox2.TabStop = False
        '
        'LinkLabel6
        '
        Me.LinkLabel6.AutoSize = True
        Me.LinkLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel6.LinkColor = System.Drawing.Color.Navy
        Me.LinkLabel6.Location = New System.Drawing.Point(97, 195)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.Size = New System.Drawing.Size(167, 20)
        Me.LinkLabel6.TabIndex = 146
        Me.LinkLabel6.TabStop = True
        Me.LinkLabel6.Text = "Ruppies Counting..."
        '
        'LinkLabel5
        '
        Me.LinkLabel5.AutoSize = True
        Me.LinkLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel5.LinkColor = System.Drawing.Color.Navy
        Me.LinkLabel5.Location = New System.Drawing.Point(140, 169)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(124, 20)
        Me.LinkLabel5.TabIndex = 145
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "Patient Status"
        '
        'LinkLabel4
        '
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel4.LinkColor = System.Drawing.Color.Navy
        Me.LinkLabel4.Location = New System.Drawing.Point(117, 141)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(150, 20)
        Me.LinkLabel4.TabIndex = 144
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "Discharge Report"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel3.LinkColor = System.Drawing.Color.Navy
        Me.LinkLabel3.Location = New System.Drawing.Point(98, 115)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(167, 20)
        Me.LinkLabel3.TabIndex = 143
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Registration Report"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.LinkColor = System.Drawing.Color.Navy
        Me.LinkLabel2.Location = New System.Drawing.Point(12, 86)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(252, 20)
        Me.LinkLabel2.TabIndex = 142
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Daily Collection And Expenses"
        '
        'cmbregreport
        '
        Me.cmbregreport.AutoCompleteCustomSource.AddRange(New String() {"GENERAL ", "EMERGENCY"})
        Me.cmbregreport.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbregreport.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbregreport.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbregreport.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbregreport.FormattingEnabled = True
        Me.cmbregreport.Items.AddRange(New Object() {"Y", "N"})
        Me.cmbregreport.Location = New System.Drawing.Point(267, 113)
        Me.cmbregreport.Name = "cmbregreport"
        Me.cmbregreport.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbregreport.Size = New System.Drawing.Size(59, 26)
        Me.cmbregreport.TabIndex = 1
        Me.cmbregreport.Text = "Y"
        '
        'cmbruppiescount
        '
        Me.cmbruppiescount.AutoCompleteCustomSource.AddRange(New String() {"GENERAL ", "EMERGENCY"})
        Me.cmbruppiescount.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbruppiescount.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbruppiescount.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbruppiescount.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbruppiescount.FormattingEnabled = True
        Me.cmbruppiescount.Items.AddRange(New Object() {"Y", "N"})
        Me.cmbruppiescount.Location = New System.Drawing.Point(267, 192)
        Me.cmbruppiescount.Name = "cmbruppiescount"
        Me.cmbruppiescount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbruppiescount.Size = New System.Drawing.Size(59, 26)
        Me.cmbruppiescount.TabIndex = 4
        Me.cmbruppiescount.Text = "Y"
        '
        'numberbook
        '
        Me.numberbook.AutoCompleteCustomSource.AddRange(New String() {"GENERAL ", "EMERGENCY"})
        Me.numberbook.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.numberbook.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.numberbook.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.numberbook.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numberbook.FormattingEnabled = True
        Me.numberbook.Items.AddRange(New Object() {"Y", "N"})
        Me.numberbook.Location = New System.Drawing.Point(267, 219)
        Me.numberbook.Name = "numberbook"
        Me.numberbook.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.numberbook.Size = New System.Drawing.Size(59, 26)
        Me.numberbook.TabIndex = 5
        Me.numberbook.Text = "Y"
        '
        'cmbpatientreg
        '
        Me.cmbpatientreg.AutoCompleteCustomSource.AddRange(New String() {"GENERAL ", "EMERGENCY"})
        Me.cmbpatientreg.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbpatientreg.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbpatientreg.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbpatientreg.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbpatientreg.FormattingEnabled = True
        Me.cmbpatientreg.Items.AddRange(New Object() {"Y", "N"})
        Me.cmbpatientreg.Location = New System.Drawing.Point(267, 245)
        Me.cmbpatientreg.Name = "cmbpatientreg"
        Me.cmbpatientreg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbpatientreg.Size = New System.Drawing.Size(59, 26)
        Me.cmbpatientreg.TabIndex = 6
        Me.cmbpatientreg.Text = "Y"
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(85, 246)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(179, 22)
        Me.Label2.TabIndex = 151
        Me.Label2.Text = "Patient Registration."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmboperation
        '
        Me.cmboperation.AutoCompleteCustomSource.AddRange(New String() {"GENERAL ", "EMERGENCY"})
        Me.cmboperation.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmboperation.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmboperation.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmboperation.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmboperation.FormattingEnabled = True
        Me.cmboperation.Items.AddRange(New Object() {"Y", "N"})
        Me.cmboperation.Location = New System.Drawing.Point(267, 272)
        Me.cmboperation.Name = "cmboperation"
        Me.cmboperation.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmboperation.Size = New System.Drawing.Size(59, 26)
        Me.cmboperation.TabIndex = 7
        Me.cmboperation.Text = "Y"
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(16, 274)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(247, 22)
        Me.Label3.TabIndex = 153
        Me.Label3.Text = "IPD Registration / Operation"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbautorec
        '
        Me.cmbautorec.AutoCompleteCustomSource.AddRange(New String() {"GENERAL ", "EMERGENCY"})
        Me.cmbautorec.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbautorec.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbautorec.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbautorec.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbautorec.FormattingEnabled = True
        Me.cmbautorec.Items.AddRange(New Object() {"Y", "N"})
        Me.cmbautorec.Location = New System.Drawing.Point(267, 298)
        Me.cmbautorec.Name = "cmbautorec"
        Me.cmbautorec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbautorec.Size = New System.Drawing.Size(59, 26)
        Me.cmbautorec.TabIndex = 8
        Me.cmbautorec.Text = "Y"
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(148, 300)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(116, 22)
        Me.Label4.TabIndex = 155
        Me.Label4.Text = "Auto Receipt"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbopd
        '
        Me.cmbopd.AutoCompleteCustomSource.AddRange(New String() {"GENERAL ", "EMERGENCY"})
        Me.cmbopd.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbopd.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbopd.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbopd.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbopd.FormattingEnabled = True
        Me.cmbopd.Items.AddRange(New Object() {"Y", "N"})
        Me.cmbopd.Location = New System.Drawing.Point(267, 325)
        Me.cmbopd.Name = "cmbopd"
        Me.cmbopd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbopd.Size = New System.Drawing.Size(59, 26)
        Me.cmbopd.TabIndex = 9
        Me.cmbopd.Text = "Y"
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(213, 327)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(51, 22)
        Me.Label5.TabIndex = 157
        Me.Label5.Text = "OPD"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbbirthcer
        '
        Me.cmbbirthcer.AutoCompleteCustomSource.AddRange(New String() {"GENERAL ", "EMERGENCY"})
        Me.cmbbirthcer.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbbirthcer.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbbirthcer.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbbirthcer.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbbirthcer.FormattingEnabled = True
        Me.cmbbirthcer.Items.AddRange(New Object() {"Y", "N"})
        Me.cmbbirthcer.Location = New System.Drawing.Point(267, 351)
        Me.cmbbirthcer.Name = "cmbbirthcer"
        Me.cmbbirthcer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbbirthcer.Size = New System.Drawing.Size(59, 26)
        Me.cmbbirthcer.TabIndex = 10
        Me.cmbbirthcer.Text = "Y"
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(121, 353)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(144, 22)
        Me.Label6.TabIndex = 159
        Me.Label6.Text = "Birth Certificate"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbdeatcer
        '
        Me.cmbdeatcer.AutoCompleteCustomSource.AddRange(New String() {"GENERAL ", "EMERGENCY"})
        Me.cmbdeatcer.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbdeatcer.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbdeatcer.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbdeatcer.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbdeatcer.FormattingEnabled = True
        Me.cmbdeatcer.Items.AddRange(New Object() {"Y", "N"})
        Me.cmbdeatcer.Location = New System.Drawing.Point(267, 378)
        Me.cmbdeatcer.Name = "cmbdeatcer"
        Me.cmbdeatcer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbdeatcer.Size = New System.Drawing.Size(59, 26)
        Me.cmbdeatcer.TabIndex = 11
        Me.cmbdeatcer.Text = "Y"
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(113, 380)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(151, 22)
        Me.Label7.TabIndex = 161
        Me.Label7.Text = "Death Certificate"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbriskbond
        '
        Me.cmbriskbond.AutoCompleteCustomSource.AddRange(New String() {"GENERAL ", "EMERGENCY"})
        Me.cmbriskbond.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbriskbond.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbriskbond.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbriskbond.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbriskbond.FormattingEnabled = True
        Me.cmbriskbond.Items.AddRange(New Object() {"Y", "N"})
        Me.cmbriskbond.Location = New System.Drawing.Point(267, 404)
        Me.cmbriskbond.Name = "cmbriskbond"
        Me.cmbriskbond.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbriskbond.Size = New System.Drawing.Size(59, 26)
        Me.cmbriskbond.TabIndex = 12
        Me.cmbriskbond.Text = "Y"
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(169, 406)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(96, 22)
        Me.Label8.TabIndex = 163
        Me.Label8.Text = "Risk Bond"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbopdreminder
        '
        Me.cmbopdreminder.AutoCompleteCustomSource.AddRange(New String() {"GENERAL ", "EMERGENCY"})
        Me.cmbopdreminder.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbopdreminder.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbopdreminder.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbopdreminder.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbopdreminder.FormattingEnabled = True
        Me.cmbopdreminder.Items.AddRange(New Object() {"Y", "N"})
        Me.cmbopdreminder.Location = New System.Drawing.Point(267, 430)
        Me.cmbopdreminder.Name = "cmbopdreminder"
        Me.cmbopdreminder.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbopdreminder.Size = New System.Drawing.Size(59, 26)
        Me.cmbopdreminder.TabIndex = 13
        Me.cmbopdreminder.Text = "Y"
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(127, 432)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(137, 22)
        Me.Label9.TabIndex = 165
        Me.Label9.Text = "OPD Remindor"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbdoctorvisit
        '
        Me.cmbdoctorvisit.AutoCompleteCustomSource.AddRange(New String() {"GENERAL ", "EMERGENCY"})
        Me.cmbdoctorvisit.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbdoctorvisit.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbdoctorvisit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbdoctorvisit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbdoctorvisit.FormattingEnabled = True
        Me.cmbdoctorvisit.Items.AddRange(New Object() {"Y", "N"})
        Me.cmbdoctorvisit.Location = New System.Drawing.Point(267, 456)
        Me.cmbdoctorvisit.Name = "cmbdoctorvisit"
        Me.cmbdoctorvisit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbdoctorvisit.Size = New System.Drawing.Size(59, 26)
        Me.cmbdoctorvisit.TabIndex = 14
        Me.cmbdoctorvisit.Text = "Y"
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(149, 458)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(116, 22)
        Me.Label10.TabIndex = 167
        Me.Label10.Text = "Doctor Visits"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(114, 220)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(150, 22)
        Me.Label18.TabIndex = 140
        Me.Label18.Text = "Number Booking"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbultrasound
        '
        Me.cmbultrasound.AutoCompleteCustomSource.AddRange(New String() {"GENERAL ", "EMERGENCY"})
        Me.cmbultrasound.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbultrasound.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbultrasound.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbultrasound.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbultrasound.FormattingEnabled = True
        Me.cmbultrasound.Items.AddRange(New Object() {"Y", "N"})
        Me.cmbultrasound.Location = New System.Drawing.Point(674, 83)
        Me.cmbultrasound.Name = "cmbultrasound"
        Me.cmbultrasound.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbultrasound.Size = New System.Drawing.Size(59, 26)
        Me.cmbultrasound.TabIndex = 168
        Me.cmbultrasound.Text = "N"
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Fuchsia
        Me.Label11.Location = New System.Drawing.Point(18, 56)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(215, 22)
        Me.Label11.TabIndex = 169
        Me.Label11.Text = "Show And Hide Button...."
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label12.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Fuchsia
        Me.Label12.Location = New System.Drawing.Point(518, 57)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(215, 22)
        Me.Label12.TabIndex = 170
        Me.Label12.Text = "Show And Hide Button...."
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(536, 87)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(136, 17)
        Me.Label13.TabIndex = 171
        Me.Label13.Text = "Ultrsound Report : "
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(586, 115)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(85, 17)
        Me.Label14.TabIndex = 173
        Me.Label14.Text = "Pathlogy   : "
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbpathlogy
        '
        Me.cmbpathlogy.AutoCompleteCustomSource.AddRange(New String() {"GENERAL ", "EMERGENCY"})
        Me.cmbpathlogy.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbpathlogy.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbpathlogy.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbpathlogy.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbpathlogy.FormattingEnabled = True
        Me.cmbpathlogy.Items.AddRange(New Object() {"Y", "N"})
        Me.cmbpathlogy.Location = New System.Drawing.Point(674, 111)
        Me.cmbpathlogy.Name = "cmbpathlogy"
        Me.cmbpathlogy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbpathlogy.Size = New System.Drawing.Size(59, 26)
        Me.cmbpathlogy.TabIndex = 172
        Me.cmbpathlogy.Text = "N"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2})
        Me.DataGridView1.Location = New System.Drawing.Point(1049, 55)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(240, 67)
        Me.DataGridView1.TabIndex = 174
        '
        'Column1
        '
        Me.Column1.HeaderText = "dailycollection"
        Me.Column1.Name = "Column1"
        '
        'Column2
        '
        Me.Column2.HeaderText = "reg report"
        Me.Column2.Name = "Column2"
        '
        'cmbregwithopddigitaldashboardshow
        '
        Me.cmbregwithopddigitaldashboardshow.AutoCompleteCustomSource.AddRange(New String() {"GENERAL ", "EMERGENCY"})
        Me.cmbregwithopddigitaldashboardshow.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbregwithopddigitaldashboardshow.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbregwithopddigitaldashboardshow.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbregwithopddigitaldashboardshow.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbregwithopddigitaldashboardshow.FormattingEnabled = True
        Me.cmbregwithopddigitaldashboardshow.Items.AddRange(New Object() {"Y", "N"})
        Me.cmbregwithopddigitaldashboardshow.Location = New System.Drawing.Point(674, 138)
        Me.cmbregwithopddigitaldashboardshow.Name = "cmbregwithopddigitaldashboardshow"
        Me.cmbregwithopddigitaldashboardshow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbregwithopddigitaldashboardshow.Size = New System.Drawing.Size(59, 26)
        Me.cmbregwithopddigitaldashboardshow.TabIndex = 175
        Me.cmbregwithopddigitaldashboardshow.Text = "N"
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(375, 142)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(297, 17)
        Me.Label15.TabIndex = 176
        Me.Label15.Text = "Registration With Opd Digital Dash Board : "
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'homepagesetup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1370, 749)
        Me.Controls.Add(Me.cmbregwithopddigitaldashboardshow)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.cmbpathlogy)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.cmbultrasound)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.cmbdoctorvisit)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.cmbopdreminder)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.cmbriskbond)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.cmbdeatcer)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.cmbbirthcer)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.cmbopd)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cmbautorec)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cmboperation)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cmbpatientreg)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.numberbook)
        Me.Controls.Add(Me.cmbruppiescount)
        Me.Controls.Add(Me.cmbregreport)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.LinkLabel6)
        Me.Controls.Add(Me.LinkLabel5)
        Me.Controls.Add(Me.LinkLabel4)
        Me.Controls.Add(Me.LinkLabel3)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.cmbpatient)
        Me.Controls.Add(Me.cmbdischargerep)
        Me.Controls.Add(Me.cmbdailycolection)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "homepagesetup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "homepagesetup"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents cmbpatient As System.Windows.Forms.ComboBox
    Friend WithEvents cmbdischargerep As System.Windows.Forms.ComboBox
    Friend WithEvents cmbdailycolection As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel6 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents cmbregreport As System.Windows.Forms.ComboBox
    Friend WithEvents cmbruppiescount As System.Windows.Forms.ComboBox
    Friend WithEvents numberbook As System.Windows.Forms.ComboBox
    Friend WithEvents cmbpatientreg As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmboperation As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbautorec As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmbopd As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmbbirthcer As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmbdeatcer As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cmbriskbond As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cmbopdreminder As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cmbdoctorvisit As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents cmbultrasound As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents cmbpathlogy As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmbregwithopddigitaldashboardshow As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
End Class
