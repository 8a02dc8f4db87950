Partial Class dischargesummaryeye
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmbentryno = New System.Windows.Forms.ComboBox()
        Me.cmbregno = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.txtsecondreveiw = New System.Windows.Forms.TextBox()
        Me.txtfirstreview = New System.Windows.Forms.TextBox()
        Me.txtfollowup = New System.Windows.Forms.TextBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.ComboBox2 = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.cnbdose = New System.Windows.Forms.ComboBox()
        Me.DateTimePicker3to = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2from = New System.Windows.Forms.DateTimePicker()
        Me.txtw1 = New System.Windows.Forms.TextBox()
        Me.txtw7 = New System.Windows.Forms.TextBox()
        Me.txtw5 = New System.Windows.Forms.TextBox()
        Me.txtw6 = New System.Windows.Forms.TextBox()
        Me.txtw4 = New System.Windows.Forms.TextBox()
        Me.txtw3 = New System.Windows.Forms.TextBox()
        Me.txtw2 = New System.Windows.Forms.TextBox()
        Me.txtdays = New System.Windows.Forms.TextBox()
        Me.cmbmedicine = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtpostoperative = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.txtpinhold = New System.Windows.Forms.TextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.txtvisualability = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.RichTextBox2dischargenotes = New System.Windows.Forms.RichTextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.RichTextBox1eyenotes = New System.Windows.Forms.RichTextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.txttypeofsurgery = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.RichTextBox1treatmentgiven = New System.Windows.Forms.RichTextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.txtlefteye = New System.Windows.Forms.TextBox()
        Me.txtrighteye = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lbldischargetime = New System.Windows.Forms.DateTimePicker()
        Me.datetimepickerdischargedate = New System.Windows.Forms.DateTimePicker()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.lbladmittime = New System.Windows.Forms.Label()
        Me.lblagetype = New System.Windows.Forms.Label()
        Me.lblage = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.lbllefteye = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.lblrighteye = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblbedgroup = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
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
        Me.txtregmaxbillno = New System.Windows.Forms.Label()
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.lblrelativename = New System.Windows.Forms.Label()
        Me.lblmobile = New System.Windows.Forms.Label()
        Me.lblrefby = New System.Windows.Forms.Label()
        Me.lbladdress = New System.Windows.Forms.Label()
        Me.lblpatient = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.DateTimePicker2entrydate = New System.Windows.Forms.DateTimePicker()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GroupBox2.Controls.Add(Me.CheckBox1)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Location = New System.Drawing.Point(0, -1)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1368, 30)
        Me.GroupBox2.TabIndex = 165
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "---"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(1197, 11)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(145, 17)
        Me.CheckBox1.TabIndex = 160
        Me.CheckBox1.Text = "VIEW RPT SETTING"
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe Print", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(6, 1)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(207, 28)
        Me.Label3.TabIndex = 40
        Me.Label3.Text = "Discharge Summary ......."
        '
        'cmbentryno
        '
        Me.cmbentryno.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cmbentryno.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbentryno.FormattingEnabled = True
        Me.cmbentryno.Location = New System.Drawing.Point(1032, 35)
        Me.cmbentryno.Name = "cmbentryno"
        Me.cmbentryno.Size = New System.Drawing.Size(68, 24)
        Me.cmbentryno.TabIndex = 267
        Me.cmbentryno.Text = "0"
        '
        'cmbregno
        '
        Me.cmbregno.BackColor = System.Drawing.Color.Cyan
        Me.cmbregno.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbregno.FormattingEnabled = True
        Me.cmbregno.Location = New System.Drawing.Point(175, 32)
        Me.cmbregno.Name = "cmbregno"
        Me.cmbregno.Size = New System.Drawing.Size(123, 24)
        Me.cmbregno.TabIndex = 266
        Me.cmbregno.Text = "0"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox5)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Button13)
        Me.GroupBox1.Controls.Add(Me.ComboBox2)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.txtpostoperative)
        Me.GroupBox1.Controls.Add(Me.Label68)
        Me.GroupBox1.Controls.Add(Me.Label70)
        Me.GroupBox1.Controls.Add(Me.txtpinhold)
        Me.GroupBox1.Controls.Add(Me.Label69)
        Me.GroupBox1.Controls.Add(Me.txtvisualability)
        Me.GroupBox1.Controls.Add(Me.Label66)
        Me.GroupBox1.Controls.Add(Me.Label67)
        Me.GroupBox1.Controls.Add(Me.RichTextBox2dischargenotes)
        Me.GroupBox1.Controls.Add(Me.Label64)
        Me.GroupBox1.Controls.Add(Me.Label65)
        Me.GroupBox1.Controls.Add(Me.RichTextBox1eyenotes)
        Me.GroupBox1.Controls.Add(Me.Label62)
        Me.GroupBox1.Controls.Add(Me.Label63)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Controls.Add(Me.Label60)
        Me.GroupBox1.Controls.Add(Me.Label61)
        Me.GroupBox1.Controls.Add(Me.txttypeofsurgery)
        Me.GroupBox1.Controls.Add(Me.Label58)
        Me.GroupBox1.Controls.Add(Me.Label59)
        Me.GroupBox1.Controls.Add(Me.Label57)
        Me.GroupBox1.Controls.Add(Me.RichTextBox1treatmentgiven)
        Me.GroupBox1.Controls.Add(Me.Label55)
        Me.GroupBox1.Controls.Add(Me.Label56)
        Me.GroupBox1.Controls.Add(Me.txtlefteye)
        Me.GroupBox1.Controls.Add(Me.txtrighteye)
        Me.GroupBox1.Controls.Add(Me.Label54)
        Me.GroupBox1.Controls.Add(Me.Label53)
        Me.GroupBox1.Controls.Add(Me.Label52)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.lbldischargetime)
        Me.GroupBox1.Controls.Add(Me.datetimepickerdischargedate)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Location = New System.Drawing.Point(5, 59)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1215, 612)
        Me.GroupBox1.TabIndex = 270
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "--"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.txtsecondreveiw)
        Me.GroupBox5.Controls.Add(Me.txtfirstreview)
        Me.GroupBox5.Controls.Add(Me.txtfollowup)
        Me.GroupBox5.Controls.Add(Me.Label77)
        Me.GroupBox5.Controls.Add(Me.Label76)
        Me.GroupBox5.Controls.Add(Me.Label75)
        Me.GroupBox5.Location = New System.Drawing.Point(693, 92)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(494, 100)
        Me.GroupBox5.TabIndex = 1709
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "-"
        '
        'txtsecondreveiw
        '
        Me.txtsecondreveiw.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtsecondreveiw.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtsecondreveiw.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsecondreveiw.Location = New System.Drawing.Point(134, 71)
        Me.txtsecondreveiw.Name = "txtsecondreveiw"
        Me.txtsecondreveiw.Size = New System.Drawing.Size(354, 20)
        Me.txtsecondreveiw.TabIndex = 1686
        Me.txtsecondreveiw.Text = "-"
        '
        'txtfirstreview
        '
        Me.txtfirstreview.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtfirstreview.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtfirstreview.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtfirstreview.Location = New System.Drawing.Point(134, 43)
        Me.txtfirstreview.Name = "txtfirstreview"
        Me.txtfirstreview.Size = New System.Drawing.Size(354, 20)
        Me.txtfirstreview.TabIndex = 1685
        Me.txtfirstreview.Text = "-"
        '
        'txtfollowup
        '
        Me.txtfollowup.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtfollowup.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtfollowup.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtfollowup.Location = New System.Drawing.Point(134, 18)
        Me.txtfollowup.Name = "txtfollowup"
        Me.txtfollowup.Size = New System.Drawing.Size(354, 20)
        Me.txtfollowup.TabIndex = 1684
        Me.txtfollowup.Text = "-"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(6, 72)
        Me.Label77.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(124, 18)
        Me.Label77.TabIndex = 1683
        Me.Label77.Text = "Second Review"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(7, 44)
        Me.Label76.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(101, 18)
        Me.Label76.TabIndex = 1682
        Me.Label76.Text = "First Review"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(6, 16)
        Me.Label75.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(81, 18)
        Me.Label75.TabIndex = 1681
        Me.Label75.Text = "Follow up"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Location = New System.Drawing.Point(643, 269)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(139, 35)
        Me.Button4.TabIndex = 1708
        Me.Button4.Text = "&Open 2nd Page Link"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.Location = New System.Drawing.Point(1094, 269)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(104, 35)
        Me.Button3.TabIndex = 1707
        Me.Button3.Text = "&Delete"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Location = New System.Drawing.Point(970, 269)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(124, 35)
        Me.Button2.TabIndex = 1706
        Me.Button2.Text = "&Update_Print"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(866, 269)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(104, 35)
        Me.Button1.TabIndex = 1705
        Me.Button1.Text = "&Save_Print"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.Black
        Me.Button13.Location = New System.Drawing.Point(782, 269)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(86, 35)
        Me.Button13.TabIndex = 1704
        Me.Button13.Text = "&Back"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'ComboBox2
        '
        Me.ComboBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ComboBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.Location = New System.Drawing.Point(1113, 322)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(56, 20)
        Me.ComboBox2.TabIndex = 0
        Me.ComboBox2.Text = "-"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox3.Controls.Add(Me.Button6)
        Me.GroupBox3.Controls.Add(Me.cnbdose)
        Me.GroupBox3.Controls.Add(Me.DateTimePicker3to)
        Me.GroupBox3.Controls.Add(Me.DateTimePicker2from)
        Me.GroupBox3.Controls.Add(Me.txtw1)
        Me.GroupBox3.Controls.Add(Me.txtw7)
        Me.GroupBox3.Controls.Add(Me.txtw5)
        Me.GroupBox3.Controls.Add(Me.txtw6)
        Me.GroupBox3.Controls.Add(Me.txtw4)
        Me.GroupBox3.Controls.Add(Me.txtw3)
        Me.GroupBox3.Controls.Add(Me.txtw2)
        Me.GroupBox3.Controls.Add(Me.txtdays)
        Me.GroupBox3.Controls.Add(Me.cmbmedicine)
        Me.GroupBox3.Controls.Add(Me.DataGridView1)
        Me.GroupBox3.Location = New System.Drawing.Point(7, 314)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(1202, 151)
        Me.GroupBox3.TabIndex = 1702
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "--"
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(1162, 5)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(35, 26)
        Me.Button6.TabIndex = 12
        Me.Button6.Text = "Add-Save"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'cnbdose
        '
        Me.cnbdose.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cnbdose.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cnbdose.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cnbdose.FormattingEnabled = True
        Me.cnbdose.Items.AddRange(New Object() {"1 -- 1 -- 1", "1 -- 0 -- 0", "1 -- 1 -- 0", "1 -- 0 -- 1", "0 -- 0 -- 1", "0 -- 1 -- 1", "0 -- 1 -- 0"})
        Me.cnbdose.Location = New System.Drawing.Point(1007, 6)
        Me.cnbdose.Name = "cnbdose"
        Me.cnbdose.Size = New System.Drawing.Size(97, 24)
        Me.cnbdose.TabIndex = 11
        Me.cnbdose.Text = "1 -- 1 -- 1"
        '
        'DateTimePicker3to
        '
        Me.DateTimePicker3to.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker3to.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker3to.Location = New System.Drawing.Point(356, 8)
        Me.DateTimePicker3to.Margin = New System.Windows.Forms.Padding(4)
        Me.DateTimePicker3to.Name = "DateTimePicker3to"
        Me.DateTimePicker3to.Size = New System.Drawing.Size(90, 20)
        Me.DateTimePicker3to.TabIndex = 3
        '
        'DateTimePicker2from
        '
        Me.DateTimePicker2from.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2from.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2from.Location = New System.Drawing.Point(266, 8)
        Me.DateTimePicker2from.Margin = New System.Windows.Forms.Padding(4)
        Me.DateTimePicker2from.Name = "DateTimePicker2from"
        Me.DateTimePicker2from.Size = New System.Drawing.Size(90, 20)
        Me.DateTimePicker2from.TabIndex = 2
        '
        'txtw1
        '
        Me.txtw1.BackColor = System.Drawing.Color.White
        Me.txtw1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtw1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtw1.ForeColor = System.Drawing.Color.Blue
        Me.txtw1.Location = New System.Drawing.Point(446, 8)
        Me.txtw1.Name = "txtw1"
        Me.txtw1.Size = New System.Drawing.Size(79, 22)
        Me.txtw1.TabIndex = 4
        Me.txtw1.Text = "0"
        '
        'txtw7
        '
        Me.txtw7.BackColor = System.Drawing.Color.White
        Me.txtw7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtw7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtw7.ForeColor = System.Drawing.Color.Blue
        Me.txtw7.Location = New System.Drawing.Point(926, 8)
        Me.txtw7.Name = "txtw7"
        Me.txtw7.Size = New System.Drawing.Size(79, 22)
        Me.txtw7.TabIndex = 10
        Me.txtw7.Text = "0"
        '
        'txtw5
        '
        Me.txtw5.BackColor = System.Drawing.Color.White
        Me.txtw5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtw5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtw5.ForeColor = System.Drawing.Color.Blue
        Me.txtw5.Location = New System.Drawing.Point(766, 8)
        Me.txtw5.Name = "txtw5"
        Me.txtw5.Size = New System.Drawing.Size(79, 22)
        Me.txtw5.TabIndex = 8
        Me.txtw5.Text = "0"
        '
        'txtw6
        '
        Me.txtw6.BackColor = System.Drawing.Color.White
        Me.txtw6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtw6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtw6.ForeColor = System.Drawing.Color.Blue
        Me.txtw6.Location = New System.Drawing.Point(846, 8)
        Me.txtw6.Name = "txtw6"
        Me.txtw6.Size = New System.Drawing.Size(79, 22)
        Me.txtw6.TabIndex = 9
        Me.txtw6.Text = "0"
        '
        'txtw4
        '
        Me.txtw4.BackColor = System.Drawing.Color.White
        Me.txtw4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtw4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtw4.ForeColor = System.Drawing.Color.Blue
        Me.txtw4.Location = New System.Drawing.Point(686, 8)
        Me.txtw4.Name = "txtw4"
        Me.txtw4.Size = New System.Drawing.Size(79, 22)
        Me.txtw4.TabIndex = 7
        Me.txtw4.Text = "0"
        '
        'txtw3
        '
        Me.txtw3.BackColor = System.Drawing.Color.White
        Me.txtw3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtw3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtw3.ForeColor = System.Drawing.Color.Blue
        Me.txtw3.Location = New System.Drawing.Point(606, 8)
        Me.txtw3.Name = "txtw3"
        Me.txtw3.Size = New System.Drawing.Size(79, 22)
        Me.txtw3.TabIndex = 6
        Me.txtw3.Text = "0"
        '
        'txtw2
        '
        Me.txtw2.BackColor = System.Drawing.Color.White
        Me.txtw2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtw2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtw2.ForeColor = System.Drawing.Color.Blue
        Me.txtw2.Location = New System.Drawing.Point(526, 8)
        Me.txtw2.Name = "txtw2"
        Me.txtw2.Size = New System.Drawing.Size(79, 22)
        Me.txtw2.TabIndex = 5
        Me.txtw2.Text = "0"
        '
        'txtdays
        '
        Me.txtdays.BackColor = System.Drawing.Color.White
        Me.txtdays.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtdays.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdays.ForeColor = System.Drawing.Color.Blue
        Me.txtdays.Location = New System.Drawing.Point(206, 8)
        Me.txtdays.Name = "txtdays"
        Me.txtdays.Size = New System.Drawing.Size(59, 22)
        Me.txtdays.TabIndex = 1
        Me.txtdays.Text = "0"
        '
        'cmbmedicine
        '
        Me.cmbmedicine.BackColor = System.Drawing.Color.White
        Me.cmbmedicine.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbmedicine.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbmedicine.ForeColor = System.Drawing.Color.Blue
        Me.cmbmedicine.Location = New System.Drawing.Point(4, 8)
        Me.cmbmedicine.Name = "cmbmedicine"
        Me.cmbmedicine.Size = New System.Drawing.Size(200, 22)
        Me.cmbmedicine.TabIndex = 0
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Column8, Me.Column9, Me.Column10, Me.Column11, Me.Column12, Me.Column13})
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridView1.GridColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridView1.Location = New System.Drawing.Point(4, 31)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(1193, 115)
        Me.DataGridView1.TabIndex = 0
        '
        'Column1
        '
        Me.Column1.HeaderText = "Medicine Name"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 200
        '
        'Column2
        '
        Me.Column2.HeaderText = "Days"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 60
        '
        'Column3
        '
        Me.Column3.HeaderText = "From Date"
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 90
        '
        'Column4
        '
        Me.Column4.HeaderText = "To Date"
        Me.Column4.Name = "Column4"
        Me.Column4.Width = 90
        '
        'Column5
        '
        Me.Column5.HeaderText = "Week 1"
        Me.Column5.Name = "Column5"
        Me.Column5.Width = 80
        '
        'Column6
        '
        Me.Column6.HeaderText = "Week 2"
        Me.Column6.Name = "Column6"
        Me.Column6.Width = 80
        '
        'Column7
        '
        Me.Column7.HeaderText = "Week 3"
        Me.Column7.Name = "Column7"
        Me.Column7.Width = 80
        '
        'Column8
        '
        Me.Column8.HeaderText = "Week 4"
        Me.Column8.Name = "Column8"
        Me.Column8.Width = 80
        '
        'Column9
        '
        Me.Column9.HeaderText = "Week 5"
        Me.Column9.Name = "Column9"
        Me.Column9.Width = 80
        '
        'Column10
        '
        Me.Column10.HeaderText = "Week 6"
        Me.Column10.Name = "Column10"
        Me.Column10.Width = 80
        '
        'Column11
        '
        Me.Column11.HeaderText = "Week 7"
        Me.Column11.Name = "Column11"
        Me.Column11.Width = 80
        '
        'Column12
        '
        Me.Column12.HeaderText = "User Type"
        Me.Column12.Name = "Column12"
        '
        'Column13
        '
        Me.Column13.HeaderText = "--"
        Me.Column13.Name = "Column13"
        Me.Column13.Width = 80
        '
        'txtpostoperative
        '
        Me.txtpostoperative.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtpostoperative.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtpostoperative.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpostoperative.Location = New System.Drawing.Point(167, 288)
        Me.txtpostoperative.Name = "txtpostoperative"
        Me.txtpostoperative.Size = New System.Drawing.Size(200, 20)
        Me.txtpostoperative.TabIndex = 1701
        Me.txtpostoperative.Text = "-"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(150, 288)
        Me.Label68.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(13, 18)
        Me.Label68.TabIndex = 1700
        Me.Label68.Text = ":"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(2, 291)
        Me.Label70.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(145, 16)
        Me.Label70.TabIndex = 1699
        Me.Label70.Text = "Post Operative System"
        '
        'txtpinhold
        '
        Me.txtpinhold.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtpinhold.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtpinhold.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpinhold.Location = New System.Drawing.Point(456, 266)
        Me.txtpinhold.Name = "txtpinhold"
        Me.txtpinhold.Size = New System.Drawing.Size(181, 20)
        Me.txtpinhold.TabIndex = 1698
        Me.txtpinhold.Text = "-"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(372, 265)
        Me.Label69.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(87, 18)
        Me.Label69.TabIndex = 1696
        Me.Label69.Text = "Pin Hold : "
        '
        'txtvisualability
        '
        Me.txtvisualability.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtvisualability.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtvisualability.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvisualability.Location = New System.Drawing.Point(167, 264)
        Me.txtvisualability.Name = "txtvisualability"
        Me.txtvisualability.Size = New System.Drawing.Size(200, 20)
        Me.txtvisualability.TabIndex = 1695
        Me.txtvisualability.Text = "-"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(149, 264)
        Me.Label66.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(13, 18)
        Me.Label66.TabIndex = 1694
        Me.Label66.Text = ":"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(1, 263)
        Me.Label67.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(102, 18)
        Me.Label67.TabIndex = 1693
        Me.Label67.Text = "Visual Ability"
        '
        'RichTextBox2dischargenotes
        '
        Me.RichTextBox2dischargenotes.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RichTextBox2dischargenotes.Location = New System.Drawing.Point(168, 219)
        Me.RichTextBox2dischargenotes.Name = "RichTextBox2dischargenotes"
        Me.RichTextBox2dischargenotes.Size = New System.Drawing.Size(468, 42)
        Me.RichTextBox2dischargenotes.TabIndex = 1692
        Me.RichTextBox2dischargenotes.Text = "-"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(149, 219)
        Me.Label64.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(13, 18)
        Me.Label64.TabIndex = 1691
        Me.Label64.Text = ":"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(2, 219)
        Me.Label65.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(134, 18)
        Me.Label65.TabIndex = 1690
        Me.Label65.Text = "Discharge Notes"
        '
        'RichTextBox1eyenotes
        '
        Me.RichTextBox1eyenotes.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RichTextBox1eyenotes.Location = New System.Drawing.Point(168, 183)
        Me.RichTextBox1eyenotes.Name = "RichTextBox1eyenotes"
        Me.RichTextBox1eyenotes.Size = New System.Drawing.Size(468, 34)
        Me.RichTextBox1eyenotes.TabIndex = 1689
        Me.RichTextBox1eyenotes.Text = "-"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(149, 185)
        Me.Label62.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(13, 18)
        Me.Label62.TabIndex = 1688
        Me.Label62.Text = ":"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(2, 185)
        Me.Label63.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(86, 18)
        Me.Label63.TabIndex = 1687
        Me.Label63.Text = "Eye Notes"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(169, 157)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(4)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(123, 22)
        Me.DateTimePicker1.TabIndex = 1686
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(147, 158)
        Me.Label60.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(13, 18)
        Me.Label60.TabIndex = 1685
        Me.Label60.Text = ":"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(1, 158)
        Me.Label61.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(126, 18)
        Me.Label61.TabIndex = 1684
        Me.Label61.Text = "Date of Surgery"
        '
        'txttypeofsurgery
        '
        Me.txttypeofsurgery.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txttypeofsurgery.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txttypeofsurgery.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttypeofsurgery.Location = New System.Drawing.Point(169, 132)
        Me.txttypeofsurgery.Name = "txttypeofsurgery"
        Me.txttypeofsurgery.Size = New System.Drawing.Size(468, 20)
        Me.txttypeofsurgery.TabIndex = 1682
        Me.txttypeofsurgery.Text = "-"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(148, 132)
        Me.Label58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(13, 18)
        Me.Label58.TabIndex = 1681
        Me.Label58.Text = ":"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(1, 132)
        Me.Label59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(127, 18)
        Me.Label59.TabIndex = 1680
        Me.Label59.Text = "Type of Surgery"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(153, 65)
        Me.Label57.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(13, 18)
        Me.Label57.TabIndex = 1679
        Me.Label57.Text = ":"
        '
        'RichTextBox1treatmentgiven
        '
        Me.RichTextBox1treatmentgiven.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RichTextBox1treatmentgiven.Location = New System.Drawing.Point(169, 91)
        Me.RichTextBox1treatmentgiven.Name = "RichTextBox1treatmentgiven"
        Me.RichTextBox1treatmentgiven.Size = New System.Drawing.Size(468, 39)
        Me.RichTextBox1treatmentgiven.TabIndex = 1678
        Me.RichTextBox1treatmentgiven.Text = "-"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(150, 93)
        Me.Label55.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(13, 18)
        Me.Label55.TabIndex = 1669
        Me.Label55.Text = ":"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(3, 92)
        Me.Label56.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(132, 18)
        Me.Label56.TabIndex = 1668
        Me.Label56.Text = "Operation Notes"
        '
        'txtlefteye
        '
        Me.txtlefteye.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtlefteye.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtlefteye.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtlefteye.Location = New System.Drawing.Point(170, 65)
        Me.txtlefteye.Name = "txtlefteye"
        Me.txtlefteye.Size = New System.Drawing.Size(464, 20)
        Me.txtlefteye.TabIndex = 1667
        Me.txtlefteye.Text = "-"
        '
        'txtrighteye
        '
        Me.txtrighteye.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtrighteye.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtrighteye.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtrighteye.Location = New System.Drawing.Point(169, 39)
        Me.txtrighteye.Name = "txtrighteye"
        Me.txtrighteye.Size = New System.Drawing.Size(465, 20)
        Me.txtrighteye.TabIndex = 1666
        Me.txtrighteye.Text = "-"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label54.Location = New System.Drawing.Point(85, 64)
        Me.Label54.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(61, 18)
        Me.Label54.TabIndex = 248
        Me.Label54.Text = "Left Eye"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label53.Location = New System.Drawing.Point(84, 38)
        Me.Label53.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(71, 18)
        Me.Label53.TabIndex = 247
        Me.Label53.Text = "Right Eye"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(154, 38)
        Me.Label52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(13, 18)
        Me.Label52.TabIndex = 246
        Me.Label52.Text = ":"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(3, 38)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(83, 18)
        Me.Label31.TabIndex = 245
        Me.Label31.Text = "Diagnosis"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(493, 14)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(13, 18)
        Me.Label30.TabIndex = 244
        Me.Label30.Text = ":"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(364, 15)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(126, 18)
        Me.Label29.TabIndex = 243
        Me.Label29.Text = "Discharge Time"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(154, 14)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(13, 18)
        Me.Label19.TabIndex = 242
        Me.Label19.Text = ":"
        '
        'lbldischargetime
        '
        Me.lbldischargetime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldischargetime.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.lbldischargetime.Location = New System.Drawing.Point(510, 13)
        Me.lbldischargetime.Name = "lbldischargetime"
        Me.lbldischargetime.Size = New System.Drawing.Size(123, 22)
        Me.lbldischargetime.TabIndex = 241
        '
        'datetimepickerdischargedate
        '
        Me.datetimepickerdischargedate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datetimepickerdischargedate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.datetimepickerdischargedate.Location = New System.Drawing.Point(170, 13)
        Me.datetimepickerdischargedate.Margin = New System.Windows.Forms.Padding(4)
        Me.datetimepickerdischargedate.Name = "datetimepickerdischargedate"
        Me.datetimepickerdischargedate.Size = New System.Drawing.Size(123, 22)
        Me.datetimepickerdischargedate.TabIndex = 239
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(3, 14)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(124, 18)
        Me.Label17.TabIndex = 238
        Me.Label17.Text = "Discharge Date"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox4.Controls.Add(Me.lbladmittime)
        Me.GroupBox4.Controls.Add(Me.lblagetype)
        Me.GroupBox4.Controls.Add(Me.lblage)
        Me.GroupBox4.Controls.Add(Me.Label74)
        Me.GroupBox4.Controls.Add(Me.Label73)
        Me.GroupBox4.Controls.Add(Me.Label72)
        Me.GroupBox4.Controls.Add(Me.Label71)
        Me.GroupBox4.Controls.Add(Me.lbllefteye)
        Me.GroupBox4.Controls.Add(Me.Label28)
        Me.GroupBox4.Controls.Add(Me.lblrighteye)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.lblbedgroup)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.Label16)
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
        Me.GroupBox4.Controls.Add(Me.txtregmaxbillno)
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
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.Controls.Add(Me.Label20)
        Me.GroupBox4.Controls.Add(Me.Label21)
        Me.GroupBox4.Controls.Add(Me.Label22)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.Label24)
        Me.GroupBox4.Controls.Add(Me.Label25)
        Me.GroupBox4.Controls.Add(Me.Label26)
        Me.GroupBox4.Controls.Add(Me.Label27)
        Me.GroupBox4.Controls.Add(Me.lblrelativename)
        Me.GroupBox4.Controls.Add(Me.lblmobile)
        Me.GroupBox4.Controls.Add(Me.lblrefby)
        Me.GroupBox4.Controls.Add(Me.lbladdress)
        Me.GroupBox4.Controls.Add(Me.lblpatient)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Location = New System.Drawing.Point(1, 469)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Size = New System.Drawing.Size(1212, 141)
        Me.GroupBox4.TabIndex = 169
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "-"
        '
        'lbladmittime
        '
        Me.lbladmittime.AutoSize = True
        Me.lbladmittime.ForeColor = System.Drawing.Color.Gray
        Me.lbladmittime.Location = New System.Drawing.Point(544, 91)
        Me.lbladmittime.Name = "lbladmittime"
        Me.lbladmittime.Size = New System.Drawing.Size(10, 13)
        Me.lbladmittime.TabIndex = 283
        Me.lbladmittime.Text = "-"
        '
        'lblagetype
        '
        Me.lblagetype.AutoSize = True
        Me.lblagetype.ForeColor = System.Drawing.Color.Gray
        Me.lblagetype.Location = New System.Drawing.Point(1145, 110)
        Me.lblagetype.Name = "lblagetype"
        Me.lblagetype.Size = New System.Drawing.Size(10, 13)
        Me.lblagetype.TabIndex = 282
        Me.lblagetype.Text = "-"
        '
        'lblage
        '
        Me.lblage.AutoSize = True
        Me.lblage.ForeColor = System.Drawing.Color.Gray
        Me.lblage.Location = New System.Drawing.Point(1143, 90)
        Me.lblage.Name = "lblage"
        Me.lblage.Size = New System.Drawing.Size(10, 13)
        Me.lblage.TabIndex = 281
        Me.lblage.Text = "-"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(1131, 89)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(10, 13)
        Me.Label74.TabIndex = 280
        Me.Label74.Text = ":"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(1135, 109)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(10, 13)
        Me.Label73.TabIndex = 279
        Me.Label73.Text = ":"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.ForeColor = System.Drawing.Color.Gray
        Me.Label72.Location = New System.Drawing.Point(1083, 109)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(56, 13)
        Me.Label72.TabIndex = 278
        Me.Label72.Text = "Age Type "
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.ForeColor = System.Drawing.Color.Gray
        Me.Label71.Location = New System.Drawing.Point(1083, 87)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(29, 13)
        Me.Label71.TabIndex = 277
        Me.Label71.Text = "Age "
        '
        'lbllefteye
        '
        Me.lbllefteye.AutoSize = True
        Me.lbllefteye.ForeColor = System.Drawing.Color.Gray
        Me.lbllefteye.Location = New System.Drawing.Point(1116, 65)
        Me.lbllefteye.Name = "lbllefteye"
        Me.lbllefteye.Size = New System.Drawing.Size(10, 13)
        Me.lbllefteye.TabIndex = 276
        Me.lbllefteye.Text = "-"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.ForeColor = System.Drawing.Color.Gray
        Me.Label28.Location = New System.Drawing.Point(1083, 67)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(29, 13)
        Me.Label28.TabIndex = 275
        Me.Label28.Text = "LE : "
        '
        'lblrighteye
        '
        Me.lblrighteye.AutoSize = True
        Me.lblrighteye.ForeColor = System.Drawing.Color.Gray
        Me.lblrighteye.Location = New System.Drawing.Point(1116, 48)
        Me.lblrighteye.Name = "lblrighteye"
        Me.lblrighteye.Size = New System.Drawing.Size(10, 13)
        Me.lblrighteye.TabIndex = 274
        Me.lblrighteye.Text = "-"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Gray
        Me.Label4.Location = New System.Drawing.Point(1083, 49)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(31, 13)
        Me.Label4.TabIndex = 273
        Me.Label4.Text = "RE : "
        '
        'lblbedgroup
        '
        Me.lblbedgroup.AutoSize = True
        Me.lblbedgroup.ForeColor = System.Drawing.Color.Gray
        Me.lblbedgroup.Location = New System.Drawing.Point(1158, 29)
        Me.lblbedgroup.Name = "lblbedgroup"
        Me.lblbedgroup.Size = New System.Drawing.Size(10, 13)
        Me.lblbedgroup.TabIndex = 272
        Me.lblbedgroup.Text = "-"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(1145, 29)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(10, 13)
        Me.Label5.TabIndex = 271
        Me.Label5.Text = ":"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.Gray
        Me.Label16.Location = New System.Drawing.Point(1083, 29)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(58, 13)
        Me.Label16.TabIndex = 270
        Me.Label16.Text = "Bed Group"
        '
        'lblconltantby
        '
        Me.lblconltantby.AutoSize = True
        Me.lblconltantby.ForeColor = System.Drawing.Color.Gray
        Me.lblconltantby.Location = New System.Drawing.Point(969, 117)
        Me.lblconltantby.Name = "lblconltantby"
        Me.lblconltantby.Size = New System.Drawing.Size(10, 13)
        Me.lblconltantby.TabIndex = 85
        Me.lblconltantby.Text = "-"
        '
        'meritalstatus
        '
        Me.meritalstatus.AutoSize = True
        Me.meritalstatus.ForeColor = System.Drawing.Color.Gray
        Me.meritalstatus.Location = New System.Drawing.Point(969, 93)
        Me.meritalstatus.Name = "meritalstatus"
        Me.meritalstatus.Size = New System.Drawing.Size(10, 13)
        Me.meritalstatus.TabIndex = 84
        Me.meritalstatus.Text = "-"
        '
        'lblcity
        '
        Me.lblcity.AutoSize = True
        Me.lblcity.ForeColor = System.Drawing.Color.Gray
        Me.lblcity.Location = New System.Drawing.Point(969, 71)
        Me.lblcity.Name = "lblcity"
        Me.lblcity.Size = New System.Drawing.Size(10, 13)
        Me.lblcity.TabIndex = 83
        Me.lblcity.Text = "-"
        '
        'lblstate
        '
        Me.lblstate.AutoSize = True
        Me.lblstate.ForeColor = System.Drawing.Color.Gray
        Me.lblstate.Location = New System.Drawing.Point(970, 49)
        Me.lblstate.Name = "lblstate"
        Me.lblstate.Size = New System.Drawing.Size(10, 13)
        Me.lblstate.TabIndex = 82
        Me.lblstate.Text = "-"
        '
        'lblprbpm
        '
        Me.lblprbpm.AutoSize = True
        Me.lblprbpm.ForeColor = System.Drawing.Color.Gray
        Me.lblprbpm.Location = New System.Drawing.Point(970, 27)
        Me.lblprbpm.Name = "lblprbpm"
        Me.lblprbpm.Size = New System.Drawing.Size(10, 13)
        Me.lblprbpm.TabIndex = 81
        Me.lblprbpm.Text = "-"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(958, 118)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(10, 13)
        Me.Label42.TabIndex = 80
        Me.Label42.Text = ":"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(958, 95)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(10, 13)
        Me.Label43.TabIndex = 79
        Me.Label43.Text = ":"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(958, 72)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(10, 13)
        Me.Label44.TabIndex = 78
        Me.Label44.Text = ":"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(958, 48)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(10, 13)
        Me.Label45.TabIndex = 77
        Me.Label45.Text = ":"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(958, 25)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(10, 13)
        Me.Label46.TabIndex = 76
        Me.Label46.Text = ":"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.ForeColor = System.Drawing.Color.Gray
        Me.Label47.Location = New System.Drawing.Point(855, 118)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(68, 13)
        Me.Label47.TabIndex = 75
        Me.Label47.Text = "Reg Cons Dr"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.ForeColor = System.Drawing.Color.Gray
        Me.Label48.Location = New System.Drawing.Point(855, 95)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(71, 13)
        Me.Label48.TabIndex = 74
        Me.Label48.Text = "Marital Status"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.ForeColor = System.Drawing.Color.Gray
        Me.Label49.Location = New System.Drawing.Point(855, 72)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(24, 13)
        Me.Label49.TabIndex = 73
        Me.Label49.Text = "City"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.ForeColor = System.Drawing.Color.Gray
        Me.Label50.Location = New System.Drawing.Point(855, 48)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(32, 13)
        Me.Label50.TabIndex = 72
        Me.Label50.Text = "State"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.ForeColor = System.Drawing.Color.Gray
        Me.Label51.Location = New System.Drawing.Point(854, 25)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(45, 13)
        Me.Label51.TabIndex = 71
        Me.Label51.Text = "PRBPM"
        '
        'spo2
        '
        Me.spo2.AutoSize = True
        Me.spo2.ForeColor = System.Drawing.Color.Gray
        Me.spo2.Location = New System.Drawing.Point(712, 117)
        Me.spo2.Name = "spo2"
        Me.spo2.Size = New System.Drawing.Size(10, 13)
        Me.spo2.TabIndex = 70
        Me.spo2.Text = "-"
        '
        'lblheight
        '
        Me.lblheight.AutoSize = True
        Me.lblheight.ForeColor = System.Drawing.Color.Gray
        Me.lblheight.Location = New System.Drawing.Point(712, 93)
        Me.lblheight.Name = "lblheight"
        Me.lblheight.Size = New System.Drawing.Size(10, 13)
        Me.lblheight.TabIndex = 69
        Me.lblheight.Text = "-"
        '
        'lblweight
        '
        Me.lblweight.AutoSize = True
        Me.lblweight.ForeColor = System.Drawing.Color.Gray
        Me.lblweight.Location = New System.Drawing.Point(712, 71)
        Me.lblweight.Name = "lblweight"
        Me.lblweight.Size = New System.Drawing.Size(10, 13)
        Me.lblweight.TabIndex = 68
        Me.lblweight.Text = "-"
        '
        'lbloldnew
        '
        Me.lbloldnew.AutoSize = True
        Me.lbloldnew.ForeColor = System.Drawing.Color.Gray
        Me.lbloldnew.Location = New System.Drawing.Point(713, 49)
        Me.lbloldnew.Name = "lbloldnew"
        Me.lbloldnew.Size = New System.Drawing.Size(10, 13)
        Me.lbloldnew.TabIndex = 67
        Me.lbloldnew.Text = "-"
        '
        'txtregmaxbillno
        '
        Me.txtregmaxbillno.AutoSize = True
        Me.txtregmaxbillno.ForeColor = System.Drawing.Color.Gray
        Me.txtregmaxbillno.Location = New System.Drawing.Point(713, 26)
        Me.txtregmaxbillno.Name = "txtregmaxbillno"
        Me.txtregmaxbillno.Size = New System.Drawing.Size(10, 13)
        Me.txtregmaxbillno.TabIndex = 66
        Me.txtregmaxbillno.Text = "-"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(701, 117)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(10, 13)
        Me.Label32.TabIndex = 65
        Me.Label32.Text = ":"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(701, 94)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(10, 13)
        Me.Label33.TabIndex = 64
        Me.Label33.Text = ":"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(701, 71)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(10, 13)
        Me.Label34.TabIndex = 63
        Me.Label34.Text = ":"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(701, 47)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(10, 13)
        Me.Label35.TabIndex = 62
        Me.Label35.Text = ":"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(701, 24)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(10, 13)
        Me.Label36.TabIndex = 61
        Me.Label36.Text = ":"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.ForeColor = System.Drawing.Color.Gray
        Me.Label37.Location = New System.Drawing.Point(598, 117)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(32, 13)
        Me.Label37.TabIndex = 60
        Me.Label37.Text = "Spo2"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.ForeColor = System.Drawing.Color.Gray
        Me.Label38.Location = New System.Drawing.Point(598, 94)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(38, 13)
        Me.Label38.TabIndex = 59
        Me.Label38.Text = "Height"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.ForeColor = System.Drawing.Color.Gray
        Me.Label39.Location = New System.Drawing.Point(598, 71)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(41, 13)
        Me.Label39.TabIndex = 58
        Me.Label39.Text = "Weight"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.ForeColor = System.Drawing.Color.Gray
        Me.Label40.Location = New System.Drawing.Point(598, 47)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(50, 13)
        Me.Label40.TabIndex = 57
        Me.Label40.Text = "Old/New"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.ForeColor = System.Drawing.Color.Gray
        Me.Label41.Location = New System.Drawing.Point(598, 24)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(60, 13)
        Me.Label41.TabIndex = 56
        Me.Label41.Text = "Reg Bill No"
        '
        'lblbedallno
        '
        Me.lblbedallno.AutoSize = True
        Me.lblbedallno.ForeColor = System.Drawing.Color.Gray
        Me.lblbedallno.Location = New System.Drawing.Point(468, 115)
        Me.lblbedallno.Name = "lblbedallno"
        Me.lblbedallno.Size = New System.Drawing.Size(10, 13)
        Me.lblbedallno.TabIndex = 55
        Me.lblbedallno.Text = "-"
        '
        'lbladmittdate
        '
        Me.lbladmittdate.AutoSize = True
        Me.lbladmittdate.ForeColor = System.Drawing.Color.Gray
        Me.lbladmittdate.Location = New System.Drawing.Point(468, 91)
        Me.lbladmittdate.Name = "lbladmittdate"
        Me.lbladmittdate.Size = New System.Drawing.Size(10, 13)
        Me.lbladmittdate.TabIndex = 54
        Me.lbladmittdate.Text = "-"
        '
        'lblregno
        '
        Me.lblregno.AutoSize = True
        Me.lblregno.ForeColor = System.Drawing.Color.Gray
        Me.lblregno.Location = New System.Drawing.Point(468, 69)
        Me.lblregno.Name = "lblregno"
        Me.lblregno.Size = New System.Drawing.Size(10, 13)
        Me.lblregno.TabIndex = 53
        Me.lblregno.Text = "-"
        '
        'lbldob
        '
        Me.lbldob.AutoSize = True
        Me.lbldob.ForeColor = System.Drawing.Color.Gray
        Me.lbldob.Location = New System.Drawing.Point(469, 47)
        Me.lbldob.Name = "lbldob"
        Me.lbldob.Size = New System.Drawing.Size(10, 13)
        Me.lbldob.TabIndex = 52
        Me.lbldob.Text = "-"
        '
        'lblgender
        '
        Me.lblgender.AutoSize = True
        Me.lblgender.ForeColor = System.Drawing.Color.Gray
        Me.lblgender.Location = New System.Drawing.Point(469, 25)
        Me.lblgender.Name = "lblgender"
        Me.lblgender.Size = New System.Drawing.Size(10, 13)
        Me.lblgender.TabIndex = 51
        Me.lblgender.Text = "-"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(457, 115)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(10, 13)
        Me.Label18.TabIndex = 50
        Me.Label18.Text = ":"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(457, 92)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(10, 13)
        Me.Label1.TabIndex = 49
        Me.Label1.Text = ":"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(457, 69)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(10, 13)
        Me.Label20.TabIndex = 48
        Me.Label20.Text = ":"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(457, 45)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(10, 13)
        Me.Label21.TabIndex = 47
        Me.Label21.Text = ":"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(457, 22)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(10, 13)
        Me.Label22.TabIndex = 46
        Me.Label22.Text = ":"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Gray
        Me.Label2.Location = New System.Drawing.Point(354, 115)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(71, 13)
        Me.Label2.TabIndex = 45
        Me.Label2.Text = "Bed Allow No"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.ForeColor = System.Drawing.Color.Gray
        Me.Label24.Location = New System.Drawing.Point(354, 92)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(62, 13)
        Me.Label24.TabIndex = 44
        Me.Label24.Text = "Admitt Date"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.ForeColor = System.Drawing.Color.Gray
        Me.Label25.Location = New System.Drawing.Point(354, 69)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(44, 13)
        Me.Label25.TabIndex = 43
        Me.Label25.Text = "Reg No"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.ForeColor = System.Drawing.Color.Gray
        Me.Label26.Location = New System.Drawing.Point(354, 45)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(27, 13)
        Me.Label26.TabIndex = 42
        Me.Label26.Text = "Dob"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.ForeColor = System.Drawing.Color.Gray
        Me.Label27.Location = New System.Drawing.Point(354, 22)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(42, 13)
        Me.Label27.TabIndex = 41
        Me.Label27.Text = "Gender"
        '
        'lblrelativename
        '
        Me.lblrelativename.AutoSize = True
        Me.lblrelativename.ForeColor = System.Drawing.Color.Gray
        Me.lblrelativename.Location = New System.Drawing.Point(121, 112)
        Me.lblrelativename.Name = "lblrelativename"
        Me.lblrelativename.Size = New System.Drawing.Size(10, 13)
        Me.lblrelativename.TabIndex = 40
        Me.lblrelativename.Text = "-"
        '
        'lblmobile
        '
        Me.lblmobile.AutoSize = True
        Me.lblmobile.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmobile.ForeColor = System.Drawing.Color.Maroon
        Me.lblmobile.Location = New System.Drawing.Point(121, 87)
        Me.lblmobile.Name = "lblmobile"
        Me.lblmobile.Size = New System.Drawing.Size(12, 15)
        Me.lblmobile.TabIndex = 39
        Me.lblmobile.Text = "-"
        '
        'lblrefby
        '
        Me.lblrefby.AutoSize = True
        Me.lblrefby.ForeColor = System.Drawing.Color.Gray
        Me.lblrefby.Location = New System.Drawing.Point(121, 66)
        Me.lblrefby.Name = "lblrefby"
        Me.lblrefby.Size = New System.Drawing.Size(10, 13)
        Me.lblrefby.TabIndex = 38
        Me.lblrefby.Text = "-"
        '
        'lbladdress
        '
        Me.lbladdress.AutoSize = True
        Me.lbladdress.ForeColor = System.Drawing.Color.Gray
        Me.lbladdress.Location = New System.Drawing.Point(122, 44)
        Me.lbladdress.Name = "lbladdress"
        Me.lbladdress.Size = New System.Drawing.Size(10, 13)
        Me.lbladdress.TabIndex = 37
        Me.lbladdress.Text = "-"
        '
        'lblpatient
        '
        Me.lblpatient.AutoSize = True
        Me.lblpatient.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpatient.ForeColor = System.Drawing.Color.Maroon
        Me.lblpatient.Location = New System.Drawing.Point(122, 21)
        Me.lblpatient.Name = "lblpatient"
        Me.lblpatient.Size = New System.Drawing.Size(13, 16)
        Me.lblpatient.TabIndex = 36
        Me.lblpatient.Text = "-"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(110, 112)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(10, 13)
        Me.Label12.TabIndex = 35
        Me.Label12.Text = ":"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(110, 89)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(10, 13)
        Me.Label11.TabIndex = 34
        Me.Label11.Text = ":"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(110, 66)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(10, 13)
        Me.Label10.TabIndex = 33
        Me.Label10.Text = ":"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(110, 42)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(10, 13)
        Me.Label9.TabIndex = 32
        Me.Label9.Text = ":"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(110, 19)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(10, 13)
        Me.Label8.TabIndex = 31
        Me.Label8.Text = ":"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Gray
        Me.Label7.Location = New System.Drawing.Point(7, 112)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(77, 13)
        Me.Label7.TabIndex = 30
        Me.Label7.Text = "Relative Name"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Gray
        Me.Label6.Location = New System.Drawing.Point(7, 89)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(55, 13)
        Me.Label6.TabIndex = 29
        Me.Label6.Text = "Mobile No"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.Gray
        Me.Label13.Location = New System.Drawing.Point(7, 66)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(39, 13)
        Me.Label13.TabIndex = 28
        Me.Label13.Text = "Ref By"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.Gray
        Me.Label14.Location = New System.Drawing.Point(7, 42)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(45, 13)
        Me.Label14.TabIndex = 27
        Me.Label14.Text = "Address"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.Color.Gray
        Me.Label15.Location = New System.Drawing.Point(7, 19)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(71, 13)
        Me.Label15.TabIndex = 26
        Me.Label15.Text = "Patient Name"
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.Location = New System.Drawing.Point(6, 34)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(166, 20)
        Me.CheckBox2.TabIndex = 271
        Me.CheckBox2.Text = "Select New Reg No."
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'DateTimePicker2entrydate
        '
        Me.DateTimePicker2entrydate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2entrydate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2entrydate.Location = New System.Drawing.Point(1100, 36)
        Me.DateTimePicker2entrydate.Margin = New System.Windows.Forms.Padding(4)
        Me.DateTimePicker2entrydate.Name = "DateTimePicker2entrydate"
        Me.DateTimePicker2entrydate.Size = New System.Drawing.Size(118, 22)
        Me.DateTimePicker2entrydate.TabIndex = 1710
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox3.Location = New System.Drawing.Point(899, 37)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(128, 20)
        Me.CheckBox3.TabIndex = 1711
        Me.CheckBox3.Text = "Check To Edit."
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'dischargesummaryeye
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1327, 749)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.DateTimePicker2entrydate)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cmbentryno)
        Me.Controls.Add(Me.cmbregno)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "dischargesummaryeye"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "dischargesummaryeye"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
