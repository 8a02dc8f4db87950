<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Doctorconstlantname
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
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Doctorconstlantname))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.txtvalidedays = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtdoctorfee = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtpersent = New System.Windows.Forms.TextBox()
        Me.cmbdoctortype = New System.Windows.Forms.ComboBox()
        Me.txtqualification = New System.Windows.Forms.RichTextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtmob2 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtmob1 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtperamount = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtidno = New System.Windows.Forms.TextBox()
        Me.txtdoctorname = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.txtvalidedaysedit = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtdoctrorfeeedit = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.cmbtypeedit = New System.Windows.Forms.ComboBox()
        Me.txtqualificationedit = New System.Windows.Forms.RichTextBox()
        Me.cmbdoctoredit = New System.Windows.Forms.ComboBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnedit = New System.Windows.Forms.Button()
        Me.btncancel = New System.Windows.Forms.Button()
        Me.txtidnoedit = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtmob2edit = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtmobedit = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtdoctornameedit = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtperamtedit = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtpersentedit = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtidnodelete = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.cmbdoctordelete = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.DataGridView1doctorname = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.DataGridView1doctorname, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(-1, -1)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(522, 373)
        Me.TabControl1.TabIndex = 14
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.SeaShell
        Me.TabPage1.Controls.Add(Me.txtvalidedays)
        Me.TabPage1.Controls.Add(Me.Label27)
        Me.TabPage1.Controls.Add(Me.txtdoctorfee)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.txtpersent)
        Me.TabPage1.Controls.Add(Me.cmbdoctortype)
        Me.TabPage1.Controls.Add(Me.txtqualification)
        Me.TabPage1.Controls.Add(Me.TextBox1)
        Me.TabPage1.Controls.Add(Me.Label24)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.Label19)
        Me.TabPage1.Controls.Add(Me.txtmob2)
        Me.TabPage1.Controls.Add(Me.Label18)
        Me.TabPage1.Controls.Add(Me.txtmob1)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.txtperamount)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.txtidno)
        Me.TabPage1.Controls.Add(Me.txtdoctorname)
        Me.TabPage1.Location = New System.Drawing.Point(4, 27)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(514, 342)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "New Doctor Consultant Entry"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'txtvalidedays
        '
        Me.txtvalidedays.BackColor = System.Drawing.Color.White
        Me.txtvalidedays.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtvalidedays.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvalidedays.Location = New System.Drawing.Point(357, 240)
        Me.txtvalidedays.Name = "txtvalidedays"
        Me.txtvalidedays.Size = New System.Drawing.Size(44, 22)
        Me.txtvalidedays.TabIndex = 44
        Me.txtvalidedays.Text = "0"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(257, 242)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(71, 18)
        Me.Label27.TabIndex = 43
        Me.Label27.Text = "V. Days."
        '
        'txtdoctorfee
        '
        Me.txtdoctorfee.BackColor = System.Drawing.Color.White
        Me.txtdoctorfee.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtdoctorfee.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdoctorfee.Location = New System.Drawing.Point(135, 241)
        Me.txtdoctorfee.Name = "txtdoctorfee"
        Me.txtdoctorfee.Size = New System.Drawing.Size(120, 22)
        Me.txtdoctorfee.TabIndex = 42
        Me.txtdoctorfee.Text = "0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(27, 243)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(98, 18)
        Me.Label6.TabIndex = 41
        Me.Label6.Text = "Doctor Fee."
        '
        'txtpersent
        '
        Me.txtpersent.BackColor = System.Drawing.Color.White
        Me.txtpersent.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpersent.Location = New System.Drawing.Point(135, 116)
        Me.txtpersent.Name = "txtpersent"
        Me.txtpersent.Size = New System.Drawing.Size(79, 22)
        Me.txtpersent.TabIndex = 4
        Me.txtpersent.Text = "0"
        '
        'cmbdoctortype
        '
        Me.cmbdoctortype.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbdoctortype.FormattingEnabled = True
        Me.cmbdoctortype.Items.AddRange(New Object() {"SPL", "NORMAL"})
        Me.cmbdoctortype.Location = New System.Drawing.Point(134, 162)
        Me.cmbdoctortype.Name = "cmbdoctortype"
        Me.cmbdoctortype.Size = New System.Drawing.Size(267, 26)
        Me.cmbdoctortype.TabIndex = 6
        Me.cmbdoctortype.Text = "NORMAL"
        '
        'txtqualification
        '
        Me.txtqualification.Location = New System.Drawing.Point(134, 65)
        Me.txtqualification.Name = "txtqualification"
        Me.txtqualification.Size = New System.Drawing.Size(271, 50)
        Me.txtqualification.TabIndex = 3
        Me.txtqualification.Text = "N"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(135, 216)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(120, 22)
        Me.TextBox1.TabIndex = 40
        Me.TextBox1.Text = "0"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(27, 217)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(81, 18)
        Me.Label24.TabIndex = 39
        Me.Label24.Text = "Room No"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.SeaShell
        Me.GroupBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.GroupBox2.Controls.Add(Me.Button1)
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox2.Location = New System.Drawing.Point(240, 286)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(268, 50)
        Me.GroupBox2.TabIndex = 38
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "---"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(6, 10)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(125, 34)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "&Save"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Location = New System.Drawing.Point(153, 10)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(109, 34)
        Me.Button2.TabIndex = 10
        Me.Button2.Text = "&CANCEL"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(257, 193)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(18, 18)
        Me.Label19.TabIndex = 18
        Me.Label19.Text = "+"
        '
        'txtmob2
        '
        Me.txtmob2.BackColor = System.Drawing.Color.White
        Me.txtmob2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtmob2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmob2.Location = New System.Drawing.Point(276, 191)
        Me.txtmob2.Name = "txtmob2"
        Me.txtmob2.Size = New System.Drawing.Size(125, 22)
        Me.txtmob2.TabIndex = 8
        Me.txtmob2.Text = "0"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(27, 191)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(46, 18)
        Me.Label18.TabIndex = 15
        Me.Label18.Text = "Mob:"
        '
        'txtmob1
        '
        Me.txtmob1.BackColor = System.Drawing.Color.White
        Me.txtmob1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtmob1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmob1.Location = New System.Drawing.Point(136, 191)
        Me.txtmob1.Name = "txtmob1"
        Me.txtmob1.Size = New System.Drawing.Size(120, 22)
        Me.txtmob1.TabIndex = 7
        Me.txtmob1.Text = "0"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(24, 165)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(113, 18)
        Me.Label14.TabIndex = 14
        Me.Label14.Text = "Specialization"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(23, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 18)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "ID NO"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(23, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 20)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Name :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(23, 67)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(107, 18)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Qualification:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(23, 116)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(132, 18)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "% ....................."
        '
        'txtperamount
        '
        Me.txtperamount.BackColor = System.Drawing.Color.White
        Me.txtperamount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtperamount.Location = New System.Drawing.Point(135, 139)
        Me.txtperamount.Name = "txtperamount"
        Me.txtperamount.Size = New System.Drawing.Size(79, 22)
        Me.txtperamount.TabIndex = 5
        Me.txtperamount.Text = "0.00"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(23, 142)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(96, 18)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Per Month :"
        '
        'txtidno
        '
        Me.txtidno.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtidno.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtidno.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtidno.Location = New System.Drawing.Point(135, 13)
        Me.txtidno.Name = "txtidno"
        Me.txtidno.ReadOnly = True
        Me.txtidno.Size = New System.Drawing.Size(79, 19)
        Me.txtidno.TabIndex = 1
        Me.txtidno.Text = "0"
        '
        'txtdoctorname
        '
        Me.txtdoctorname.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtdoctorname.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtdoctorname.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdoctorname.Location = New System.Drawing.Point(135, 38)
        Me.txtdoctorname.Name = "txtdoctorname"
        Me.txtdoctorname.Size = New System.Drawing.Size(270, 19)
        Me.txtdoctorname.TabIndex = 2
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.SeaShell
        Me.TabPage2.Controls.Add(Me.txtvalidedaysedit)
        Me.TabPage2.Controls.Add(Me.Label28)
        Me.TabPage2.Controls.Add(Me.txtdoctrorfeeedit)
        Me.TabPage2.Controls.Add(Me.Label26)
        Me.TabPage2.Controls.Add(Me.cmbtypeedit)
        Me.TabPage2.Controls.Add(Me.txtqualificationedit)
        Me.TabPage2.Controls.Add(Me.cmbdoctoredit)
        Me.TabPage2.Controls.Add(Me.TextBox2)
        Me.TabPage2.Controls.Add(Me.Label25)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Controls.Add(Me.txtidnoedit)
        Me.TabPage2.Controls.Add(Me.Label20)
        Me.TabPage2.Controls.Add(Me.txtmob2edit)
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.txtmobedit)
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.txtdoctornameedit)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.txtperamtedit)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.txtpersentedit)
        Me.TabPage2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage2.Location = New System.Drawing.Point(4, 27)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(514, 342)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Edit  >"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'txtvalidedaysedit
        '
        Me.txtvalidedaysedit.BackColor = System.Drawing.Color.White
        Me.txtvalidedaysedit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtvalidedaysedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvalidedaysedit.Location = New System.Drawing.Point(348, 248)
        Me.txtvalidedaysedit.Name = "txtvalidedaysedit"
        Me.txtvalidedaysedit.Size = New System.Drawing.Size(44, 22)
        Me.txtvalidedaysedit.TabIndex = 46
        Me.txtvalidedaysedit.Text = "0"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(248, 250)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(66, 18)
        Me.Label28.TabIndex = 45
        Me.Label28.Text = "V.Days."
        '
        'txtdoctrorfeeedit
        '
        Me.txtdoctrorfeeedit.BackColor = System.Drawing.Color.White
        Me.txtdoctrorfeeedit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtdoctrorfeeedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdoctrorfeeedit.Location = New System.Drawing.Point(126, 248)
        Me.txtdoctrorfeeedit.Name = "txtdoctrorfeeedit"
        Me.txtdoctrorfeeedit.Size = New System.Drawing.Size(120, 22)
        Me.txtdoctrorfeeedit.TabIndex = 44
        Me.txtdoctrorfeeedit.Text = "0"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(13, 250)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(98, 18)
        Me.Label26.TabIndex = 43
        Me.Label26.Text = "Doctor Fee."
        '
        'cmbtypeedit
        '
        Me.cmbtypeedit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbtypeedit.FormattingEnabled = True
        Me.cmbtypeedit.Items.AddRange(New Object() {"NORMAL"})
        Me.cmbtypeedit.Location = New System.Drawing.Point(126, 165)
        Me.cmbtypeedit.Name = "cmbtypeedit"
        Me.cmbtypeedit.Size = New System.Drawing.Size(267, 28)
        Me.cmbtypeedit.TabIndex = 6
        '
        'txtqualificationedit
        '
        Me.txtqualificationedit.Location = New System.Drawing.Point(127, 65)
        Me.txtqualificationedit.Name = "txtqualificationedit"
        Me.txtqualificationedit.Size = New System.Drawing.Size(270, 50)
        Me.txtqualificationedit.TabIndex = 3
        Me.txtqualificationedit.Text = "N"
        '
        'cmbdoctoredit
        '
        Me.cmbdoctoredit.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbdoctoredit.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbdoctoredit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbdoctoredit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbdoctoredit.FormattingEnabled = True
        Me.cmbdoctoredit.Location = New System.Drawing.Point(127, 8)
        Me.cmbdoctoredit.Name = "cmbdoctoredit"
        Me.cmbdoctoredit.Size = New System.Drawing.Size(270, 28)
        Me.cmbdoctoredit.TabIndex = 1
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.White
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(126, 223)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(120, 22)
        Me.TextBox2.TabIndex = 42
        Me.TextBox2.Text = "0"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(15, 224)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(81, 18)
        Me.Label25.TabIndex = 41
        Me.Label25.Text = "Room No"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.SeaShell
        Me.GroupBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.GroupBox1.Controls.Add(Me.btnedit)
        Me.GroupBox1.Controls.Add(Me.btncancel)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox1.Location = New System.Drawing.Point(240, 286)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(268, 50)
        Me.GroupBox1.TabIndex = 37
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "---"
        '
        'btnedit
        '
        Me.btnedit.BackColor = System.Drawing.Color.Silver
        Me.btnedit.ForeColor = System.Drawing.Color.Black
        Me.btnedit.Location = New System.Drawing.Point(9, 10)
        Me.btnedit.Name = "btnedit"
        Me.btnedit.Size = New System.Drawing.Size(112, 34)
        Me.btnedit.TabIndex = 9
        Me.btnedit.Text = "&Update"
        Me.btnedit.UseVisualStyleBackColor = False
        '
        'btncancel
        '
        Me.btncancel.BackColor = System.Drawing.Color.Silver
        Me.btncancel.ForeColor = System.Drawing.Color.Black
        Me.btncancel.Location = New System.Drawing.Point(148, 10)
        Me.btncancel.Name = "btncancel"
        Me.btncancel.Size = New System.Drawing.Size(114, 34)
        Me.btncancel.TabIndex = 10
        Me.btncancel.Text = "&CANCEL"
        Me.btncancel.UseVisualStyleBackColor = False
        '
        'txtidnoedit
        '
        Me.txtidnoedit.BackColor = System.Drawing.Color.White
        Me.txtidnoedit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtidnoedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtidnoedit.Location = New System.Drawing.Point(457, 10)
        Me.txtidnoedit.Name = "txtidnoedit"
        Me.txtidnoedit.ReadOnly = True
        Me.txtidnoedit.Size = New System.Drawing.Size(42, 22)
        Me.txtidnoedit.TabIndex = 36
        Me.txtidnoedit.TabStop = False
        Me.txtidnoedit.Text = "   "
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(248, 198)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(18, 18)
        Me.Label20.TabIndex = 35
        Me.Label20.Text = "+"
        '
        'txtmob2edit
        '
        Me.txtmob2edit.BackColor = System.Drawing.Color.White
        Me.txtmob2edit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtmob2edit.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmob2edit.Location = New System.Drawing.Point(268, 196)
        Me.txtmob2edit.Name = "txtmob2edit"
        Me.txtmob2edit.Size = New System.Drawing.Size(126, 22)
        Me.txtmob2edit.TabIndex = 8
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(16, 196)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(46, 18)
        Me.Label21.TabIndex = 32
        Me.Label21.Text = "Mob:"
        '
        'txtmobedit
        '
        Me.txtmobedit.BackColor = System.Drawing.Color.White
        Me.txtmobedit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtmobedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmobedit.Location = New System.Drawing.Point(127, 196)
        Me.txtmobedit.Name = "txtmobedit"
        Me.txtmobedit.Size = New System.Drawing.Size(120, 22)
        Me.txtmobedit.TabIndex = 7
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(15, 170)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(113, 18)
        Me.Label15.TabIndex = 31
        Me.Label15.Text = "Specialization"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(11, 11)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(122, 18)
        Me.Label13.TabIndex = 29
        Me.Label13.Text = "Select Doctor :"
        '
        'txtdoctornameedit
        '
        Me.txtdoctornameedit.BackColor = System.Drawing.Color.Gainsboro
        Me.txtdoctornameedit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtdoctornameedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdoctornameedit.Location = New System.Drawing.Point(128, 38)
        Me.txtdoctornameedit.Name = "txtdoctornameedit"
        Me.txtdoctornameedit.Size = New System.Drawing.Size(270, 22)
        Me.txtdoctornameedit.TabIndex = 2
        Me.txtdoctornameedit.Text = "   "
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(403, 13)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(54, 18)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "ID NO"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(208, 119)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(22, 18)
        Me.Label8.TabIndex = 25
        Me.Label8.Text = "%"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(15, 40)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(115, 20)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "Name : ........."
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(16, 67)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(107, 18)
        Me.Label10.TabIndex = 17
        Me.Label10.Text = "Qualification:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(15, 117)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(76, 18)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "Persent :"
        '
        'txtperamtedit
        '
        Me.txtperamtedit.BackColor = System.Drawing.Color.White
        Me.txtperamtedit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtperamtedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtperamtedit.Location = New System.Drawing.Point(127, 142)
        Me.txtperamtedit.Name = "txtperamtedit"
        Me.txtperamtedit.Size = New System.Drawing.Size(79, 22)
        Me.txtperamtedit.TabIndex = 5
        Me.txtperamtedit.Text = "0.00"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(15, 145)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(106, 18)
        Me.Label12.TabIndex = 21
        Me.Label12.Text = "Per Amount :"
        '
        'txtpersentedit
        '
        Me.txtpersentedit.BackColor = System.Drawing.Color.White
        Me.txtpersentedit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtpersentedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpersentedit.Location = New System.Drawing.Point(127, 118)
        Me.txtpersentedit.Name = "txtpersentedit"
        Me.txtpersentedit.Size = New System.Drawing.Size(79, 22)
        Me.txtpersentedit.TabIndex = 4
        Me.txtpersentedit.Text = "0"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.SeaShell
        Me.TabPage3.Controls.Add(Me.Label23)
        Me.TabPage3.Controls.Add(Me.txtidnodelete)
        Me.TabPage3.Controls.Add(Me.Label22)
        Me.TabPage3.Controls.Add(Me.Button3)
        Me.TabPage3.Controls.Add(Me.Label16)
        Me.TabPage3.Controls.Add(Me.cmbdoctordelete)
        Me.TabPage3.Controls.Add(Me.Label17)
        Me.TabPage3.Controls.Add(Me.Button5)
        Me.TabPage3.Location = New System.Drawing.Point(4, 27)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(514, 342)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Delete"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(6, 41)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(65, 20)
        Me.Label23.TabIndex = 39
        Me.Label23.Text = "Name :"
        '
        'txtidnodelete
        '
        Me.txtidnodelete.BackColor = System.Drawing.Color.White
        Me.txtidnodelete.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtidnodelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtidnodelete.Location = New System.Drawing.Point(79, 16)
        Me.txtidnodelete.Name = "txtidnodelete"
        Me.txtidnodelete.ReadOnly = True
        Me.txtidnodelete.Size = New System.Drawing.Size(51, 15)
        Me.txtidnodelete.TabIndex = 38
        Me.txtidnodelete.Text = "   "
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(9, 13)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(54, 18)
        Me.Label22.TabIndex = 37
        Me.Label22.Text = "ID NO"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Silver
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.Location = New System.Drawing.Point(377, 296)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(117, 35)
        Me.Button3.TabIndex = 34
        Me.Button3.Text = "&Cancel"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(76, 103)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(0, 18)
        Me.Label16.TabIndex = 33
        '
        'cmbdoctordelete
        '
        Me.cmbdoctordelete.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbdoctordelete.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbdoctordelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbdoctordelete.FormattingEnabled = True
        Me.cmbdoctordelete.Location = New System.Drawing.Point(78, 38)
        Me.cmbdoctordelete.Name = "cmbdoctordelete"
        Me.cmbdoctordelete.Size = New System.Drawing.Size(329, 28)
        Me.cmbdoctordelete.TabIndex = 1
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(459, 104)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(0, 18)
        Me.Label17.TabIndex = 31
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Silver
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.Location = New System.Drawing.Point(254, 296)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(117, 35)
        Me.Button5.TabIndex = 3
        Me.Button5.Text = "&Delete"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'DataGridView1doctorname
        '
        Me.DataGridView1doctorname.AllowUserToAddRows = False
        Me.DataGridView1doctorname.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView1doctorname.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1doctorname.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1doctorname.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2})
        Me.DataGridView1doctorname.Location = New System.Drawing.Point(519, 25)
        Me.DataGridView1doctorname.Name = "DataGridView1doctorname"
        Me.DataGridView1doctorname.RowHeadersVisible = False
        Me.DataGridView1doctorname.Size = New System.Drawing.Size(320, 342)
        Me.DataGridView1doctorname.TabIndex = 15
        '
        'Column1
        '
        DataGridViewCellStyle48.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle48.ForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle48.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle48.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle48
        Me.Column1.HeaderText = "Id"
        Me.Column1.Name = "Column1"
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column1.Width = 60
        '
        'Column2
        '
        Me.Column2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle49.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle49.ForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle49.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle49.SelectionForeColor = System.Drawing.Color.Blue
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle49
        Me.Column2.HeaderText = " Name"
        Me.Column2.MinimumWidth = 20
        Me.Column2.Name = "Column2"
        '
        'Doctorconstlantname
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SeaShell
        Me.ClientSize = New System.Drawing.Size(844, 376)
        Me.Controls.Add(Me.DataGridView1doctorname)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Doctorconstlantname"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Doctor Consultant name"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.DataGridView1doctorname, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtmob2 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtmob1 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents cmbdoctortype As System.Windows.Forms.ComboBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents txtidnoedit As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtmob2edit As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtmobedit As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents cmbtypeedit As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents cmbdoctoredit As System.Windows.Forms.ComboBox
    Friend WithEvents txtdoctornameedit As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents btncancel As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents btnedit As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtperamtedit As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtpersentedit As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1doctorname As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents cmbdoctordelete As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtidnodelete As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtqualificationedit As System.Windows.Forms.RichTextBox
    Friend WithEvents txtqualification As System.Windows.Forms.RichTextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtperamount As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtpersent As System.Windows.Forms.TextBox
    Friend WithEvents txtidno As System.Windows.Forms.TextBox
    Friend WithEvents txtdoctorname As System.Windows.Forms.TextBox
    Friend WithEvents txtdoctorfee As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtdoctrorfeeedit As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtvalidedays As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents txtvalidedaysedit As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
End Class
