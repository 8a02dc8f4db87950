<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Change_Password
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtcurrentpass = New System.Windows.Forms.TextBox()
        Me.txtnewpass = New System.Windows.Forms.TextBox()
        Me.txtreenterpass = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.cmbcurrentuser = New System.Windows.Forms.ComboBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.CMBusernameDELETE = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TXTCURRENTPASSDELETE = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.cmbtype = New System.Windows.Forms.ComboBox()
        Me.txtidno = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtcompany = New System.Windows.Forms.TextBox()
        Me.txtnewuser = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtnewpassword = New System.Windows.Forms.TextBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.chkdailycollection = New System.Windows.Forms.CheckBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.chkopticaldel = New System.Windows.Forms.CheckBox()
        Me.chkopticalupdate = New System.Windows.Forms.CheckBox()
        Me.chkopeninglock = New System.Windows.Forms.CheckBox()
        Me.chksaledatelock = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.chkvoucherupdatemed = New System.Windows.Forms.CheckBox()
        Me.chkreceiptupdatemed = New System.Windows.Forms.CheckBox()
        Me.chkpurupdatemed = New System.Windows.Forms.CheckBox()
        Me.chksaleupdatemed = New System.Windows.Forms.CheckBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.chkdiaentry = New System.Windows.Forms.CheckBox()
        Me.chkdiadel = New System.Windows.Forms.CheckBox()
        Me.chkdiaupdate = New System.Windows.Forms.CheckBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.chkfeeentry = New System.Windows.Forms.CheckBox()
        Me.chkfeedel = New System.Windows.Forms.CheckBox()
        Me.chkfeeupdate = New System.Windows.Forms.CheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.chkipdentry = New System.Windows.Forms.CheckBox()
        Me.chkipddelete = New System.Windows.Forms.CheckBox()
        Me.chkipdupdate = New System.Windows.Forms.CheckBox()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.chksampleentry = New System.Windows.Forms.CheckBox()
        Me.chksampledelete = New System.Windows.Forms.CheckBox()
        Me.chksampleupdate = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ckhdischargeentry = New System.Windows.Forms.CheckBox()
        Me.chkdischargedelete = New System.Windows.Forms.CheckBox()
        Me.chkdischargeupdate = New System.Windows.Forms.CheckBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.chktestnameentry = New System.Windows.Forms.CheckBox()
        Me.chktestdelete = New System.Windows.Forms.CheckBox()
        Me.chktestupdate = New System.Windows.Forms.CheckBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.chkvouent = New System.Windows.Forms.CheckBox()
        Me.chkvoudelete = New System.Windows.Forms.CheckBox()
        Me.chkvouupdate = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chkmoneyent = New System.Windows.Forms.CheckBox()
        Me.chkmoneydel = New System.Windows.Forms.CheckBox()
        Me.chkmoneyupdate = New System.Windows.Forms.CheckBox()
        Me.grouppur = New System.Windows.Forms.GroupBox()
        Me.chkoldpatientname = New System.Windows.Forms.CheckBox()
        Me.chkalldatelock = New System.Windows.Forms.CheckBox()
        Me.chkreddatelock = New System.Windows.Forms.CheckBox()
        Me.chkmedicinehospital = New System.Windows.Forms.CheckBox()
        Me.chkfeereceiveamt = New System.Windows.Forms.CheckBox()
        Me.chkregentry = New System.Windows.Forms.CheckBox()
        Me.chkregdelete = New System.Windows.Forms.CheckBox()
        Me.chkregupdate = New System.Windows.Forms.CheckBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtuserpass = New System.Windows.Forms.TextBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.cmbadminsoftwaretype = New System.Windows.Forms.ComboBox()
        Me.txtcompanyidadmin = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtcompanynameadmin = New System.Windows.Forms.TextBox()
        Me.txtadminname = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txtadminpassword = New System.Windows.Forms.TextBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.chkloginpassword = New System.Windows.Forms.CheckBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.grouppur.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel12.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 18)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(117, 20)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Current User:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(13, 52)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(128, 20)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Old Password :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(4, 149)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(0, 20)
        Me.Label4.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(16, 83)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(130, 20)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "New Password:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(16, 113)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(131, 20)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Re-Enter Pass:"
        '
        'txtcurrentpass
        '
        Me.txtcurrentpass.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtcurrentpass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcurrentpass.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcurrentpass.Location = New System.Drawing.Point(155, 45)
        Me.txtcurrentpass.Name = "txtcurrentpass"
        Me.txtcurrentpass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(43)
        Me.txtcurrentpass.Size = New System.Drawing.Size(215, 29)
        Me.txtcurrentpass.TabIndex = 1
        '
        'txtnewpass
        '
        Me.txtnewpass.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtnewpass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtnewpass.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtnewpass.Location = New System.Drawing.Point(155, 78)
        Me.txtnewpass.Name = "txtnewpass"
        Me.txtnewpass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(43)
        Me.txtnewpass.Size = New System.Drawing.Size(216, 29)
        Me.txtnewpass.TabIndex = 2
        '
        'txtreenterpass
        '
        Me.txtreenterpass.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtreenterpass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtreenterpass.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtreenterpass.Location = New System.Drawing.Point(155, 108)
        Me.txtreenterpass.Name = "txtreenterpass"
        Me.txtreenterpass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(43)
        Me.txtreenterpass.Size = New System.Drawing.Size(216, 29)
        Me.txtreenterpass.TabIndex = 3
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(498, 1)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(97, 36)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Save"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(599, 1)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(90, 36)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "Cancel"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.ComboBox3)
        Me.Panel1.Controls.Add(Me.cmbcurrentuser)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.txtreenterpass)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.txtnewpass)
        Me.Panel1.Controls.Add(Me.txtcurrentpass)
        Me.Panel1.Location = New System.Drawing.Point(156, 18)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(536, 254)
        Me.Panel1.TabIndex = 14
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(18, 155)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(129, 20)
        Me.Label21.TabIndex = 8
        Me.Label21.Text = "Software Type:"
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"HOSPITAL", "PATHO", "PATHO_ERP", "ULTRSOUND", "CLINIC", "HOSPITAL_PATHO", "DR_PRESCRIBE", "HOSPITAL_EYE", "VEG_WORK", "SERVICEWORK"})
        Me.ComboBox3.Location = New System.Drawing.Point(154, 149)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(217, 28)
        Me.ComboBox3.TabIndex = 4
        Me.ComboBox3.Text = "HOSPITAL"
        '
        'cmbcurrentuser
        '
        Me.cmbcurrentuser.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbcurrentuser.FormattingEnabled = True
        Me.cmbcurrentuser.Location = New System.Drawing.Point(154, 13)
        Me.cmbcurrentuser.Name = "cmbcurrentuser"
        Me.cmbcurrentuser.Size = New System.Drawing.Size(216, 28)
        Me.cmbcurrentuser.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.DimGray
        Me.Panel2.Controls.Add(Me.Button2)
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Location = New System.Drawing.Point(0, 321)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(692, 38)
        Me.Panel2.TabIndex = 15
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button3.Location = New System.Drawing.Point(582, 0)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(97, 36)
        Me.Button3.TabIndex = 0
        Me.Button3.Text = "Delete"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Location = New System.Drawing.Point(0, 39)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1368, 425)
        Me.TabControl1.TabIndex = 16
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Controls.Add(Me.Panel2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 29)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1360, 392)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Change Password"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabPage2.Controls.Add(Me.Panel4)
        Me.TabPage2.Controls.Add(Me.Panel3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 29)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1360, 392)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "User Name Delete"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.DimGray
        Me.Panel4.Controls.Add(Me.Button4)
        Me.Panel4.Controls.Add(Me.Button3)
        Me.Panel4.Location = New System.Drawing.Point(0, 322)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(780, 38)
        Me.Panel4.TabIndex = 16
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(685, 1)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(90, 36)
        Me.Button4.TabIndex = 7
        Me.Button4.Text = "Cancel"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.CMBusernameDELETE)
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Controls.Add(Me.Label13)
        Me.Panel3.Controls.Add(Me.Label14)
        Me.Panel3.Controls.Add(Me.TXTCURRENTPASSDELETE)
        Me.Panel3.Location = New System.Drawing.Point(177, 49)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(403, 188)
        Me.Panel3.TabIndex = 15
        '
        'CMBusernameDELETE
        '
        Me.CMBusernameDELETE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMBusernameDELETE.FormattingEnabled = True
        Me.CMBusernameDELETE.Location = New System.Drawing.Point(164, 13)
        Me.CMBusernameDELETE.Name = "CMBusernameDELETE"
        Me.CMBusernameDELETE.Size = New System.Drawing.Size(206, 28)
        Me.CMBusernameDELETE.TabIndex = 0
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(9, 18)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(117, 20)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Current User:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(9, 55)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(155, 20)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "Current password:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(4, 149)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(0, 20)
        Me.Label14.TabIndex = 3
        '
        'TXTCURRENTPASSDELETE
        '
        Me.TXTCURRENTPASSDELETE.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXTCURRENTPASSDELETE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXTCURRENTPASSDELETE.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTCURRENTPASSDELETE.Location = New System.Drawing.Point(165, 48)
        Me.TXTCURRENTPASSDELETE.Name = "TXTCURRENTPASSDELETE"
        Me.TXTCURRENTPASSDELETE.PasswordChar = Global.Microsoft.VisualBasic.ChrW(43)
        Me.TXTCURRENTPASSDELETE.Size = New System.Drawing.Size(205, 29)
        Me.TXTCURRENTPASSDELETE.TabIndex = 1
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabPage3.Controls.Add(Me.Panel6)
        Me.TabPage3.Controls.Add(Me.Panel5)
        Me.TabPage3.Location = New System.Drawing.Point(4, 29)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1360, 392)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Create User Name & Password"
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Label20)
        Me.Panel6.Controls.Add(Me.cmbtype)
        Me.Panel6.Controls.Add(Me.txtidno)
        Me.Panel6.Controls.Add(Me.Label18)
        Me.Panel6.Controls.Add(Me.txtcompany)
        Me.Panel6.Controls.Add(Me.txtnewuser)
        Me.Panel6.Controls.Add(Me.Label12)
        Me.Panel6.Controls.Add(Me.Label16)
        Me.Panel6.Controls.Add(Me.Label17)
        Me.Panel6.Controls.Add(Me.txtnewpassword)
        Me.Panel6.Location = New System.Drawing.Point(129, 51)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(518, 171)
        Me.Panel6.TabIndex = 17
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(13, 114)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(129, 20)
        Me.Label20.TabIndex = 11
        Me.Label20.Text = "Software Type:"
        '
        'cmbtype
        '
        Me.cmbtype.FormattingEnabled = True
        Me.cmbtype.Items.AddRange(New Object() {"HOSPITAL", "PATHO", "PATHO_ERP", "ULTRSOUND", "CLINIC", "HOSPITAL_PATHO", "ACCOUNTS", "DR_PRESCRIBE", "VEG_WORK", "SERVICEWORK"})
        Me.cmbtype.Location = New System.Drawing.Point(170, 108)
        Me.cmbtype.Name = "cmbtype"
        Me.cmbtype.Size = New System.Drawing.Size(199, 28)
        Me.cmbtype.TabIndex = 3
        Me.cmbtype.Text = "HOSPITAL"
        '
        'txtidno
        '
        Me.txtidno.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtidno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtidno.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtidno.Location = New System.Drawing.Point(474, 5)
        Me.txtidno.Name = "txtidno"
        Me.txtidno.ReadOnly = True
        Me.txtidno.Size = New System.Drawing.Size(39, 29)
        Me.txtidno.TabIndex = 9
        Me.txtidno.Text = "0"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(10, 7)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(153, 20)
        Me.Label18.TabIndex = 8
        Me.Label18.Text = "Current Company:"
        '
        'txtcompany
        '
        Me.txtcompany.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtcompany.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcompany.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcompany.Location = New System.Drawing.Point(170, 6)
        Me.txtcompany.Name = "txtcompany"
        Me.txtcompany.ReadOnly = True
        Me.txtcompany.Size = New System.Drawing.Size(298, 29)
        Me.txtcompany.TabIndex = 0
        '
        'txtnewuser
        '
        Me.txtnewuser.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtnewuser.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtnewuser.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtnewuser.Location = New System.Drawing.Point(170, 40)
        Me.txtnewuser.Name = "txtnewuser"
        Me.txtnewuser.Size = New System.Drawing.Size(199, 29)
        Me.txtnewuser.TabIndex = 1
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(13, 45)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(91, 20)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "New User:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(13, 79)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(129, 20)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "New password:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(4, 149)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(0, 20)
        Me.Label17.TabIndex = 3
        '
        'txtnewpassword
        '
        Me.txtnewpassword.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtnewpassword.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtnewpassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtnewpassword.Location = New System.Drawing.Point(170, 72)
        Me.txtnewpassword.Name = "txtnewpassword"
        Me.txtnewpassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(43)
        Me.txtnewpassword.Size = New System.Drawing.Size(199, 29)
        Me.txtnewpassword.TabIndex = 2
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.DimGray
        Me.Panel5.Controls.Add(Me.Button5)
        Me.Panel5.Controls.Add(Me.Button6)
        Me.Panel5.Location = New System.Drawing.Point(3, 328)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(653, 38)
        Me.Panel5.TabIndex = 16
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(559, 1)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(90, 36)
        Me.Button5.TabIndex = 7
        Me.Button5.Text = "Cancel"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button6.Location = New System.Drawing.Point(448, 1)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(97, 36)
        Me.Button6.TabIndex = 0
        Me.Button6.Text = "Save"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.White
        Me.TabPage4.Controls.Add(Me.GroupBox12)
        Me.TabPage4.Controls.Add(Me.GroupBox11)
        Me.TabPage4.Controls.Add(Me.GroupBox9)
        Me.TabPage4.Controls.Add(Me.GroupBox8)
        Me.TabPage4.Controls.Add(Me.GroupBox4)
        Me.TabPage4.Controls.Add(Me.Panel11)
        Me.TabPage4.Controls.Add(Me.GroupBox5)
        Me.TabPage4.Controls.Add(Me.GroupBox3)
        Me.TabPage4.Controls.Add(Me.GroupBox6)
        Me.TabPage4.Controls.Add(Me.Panel8)
        Me.TabPage4.Controls.Add(Me.GroupBox2)
        Me.TabPage4.Controls.Add(Me.GroupBox1)
        Me.TabPage4.Controls.Add(Me.grouppur)
        Me.TabPage4.Controls.Add(Me.Panel7)
        Me.TabPage4.Location = New System.Drawing.Point(4, 29)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(1360, 392)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "User Setting"
        '
        'GroupBox12
        '
        Me.GroupBox12.BackColor = System.Drawing.Color.White
        Me.GroupBox12.Controls.Add(Me.chkdailycollection)
        Me.GroupBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox12.Location = New System.Drawing.Point(1108, 15)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(244, 278)
        Me.GroupBox12.TabIndex = 31
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Hospital Report"
        '
        'chkdailycollection
        '
        Me.chkdailycollection.AutoSize = True
        Me.chkdailycollection.Location = New System.Drawing.Point(9, 23)
        Me.chkdailycollection.Name = "chkdailycollection"
        Me.chkdailycollection.Size = New System.Drawing.Size(216, 19)
        Me.chkdailycollection.TabIndex = 12
        Me.chkdailycollection.Text = "DAILY COLLECTION AND EXP"
        Me.chkdailycollection.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.BackColor = System.Drawing.Color.White
        Me.GroupBox11.Controls.Add(Me.chkopticaldel)
        Me.GroupBox11.Controls.Add(Me.chkopticalupdate)
        Me.GroupBox11.Controls.Add(Me.chkopeninglock)
        Me.GroupBox11.Controls.Add(Me.chksaledatelock)
        Me.GroupBox11.Controls.Add(Me.CheckBox5)
        Me.GroupBox11.Controls.Add(Me.CheckBox4)
        Me.GroupBox11.Controls.Add(Me.CheckBox3)
        Me.GroupBox11.Controls.Add(Me.CheckBox2)
        Me.GroupBox11.Controls.Add(Me.chkvoucherupdatemed)
        Me.GroupBox11.Controls.Add(Me.chkreceiptupdatemed)
        Me.GroupBox11.Controls.Add(Me.chkpurupdatemed)
        Me.GroupBox11.Controls.Add(Me.chksaleupdatemed)
        Me.GroupBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox11.Location = New System.Drawing.Point(843, 10)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(262, 278)
        Me.GroupBox11.TabIndex = 30
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Medicine Account"
        '
        'chkopticaldel
        '
        Me.chkopticaldel.AutoSize = True
        Me.chkopticaldel.Location = New System.Drawing.Point(10, 255)
        Me.chkopticaldel.Name = "chkopticaldel"
        Me.chkopticaldel.Size = New System.Drawing.Size(187, 20)
        Me.chkopticaldel.TabIndex = 15
        Me.chkopticaldel.Text = "OPTICAL BILL DELETE"
        Me.chkopticaldel.UseVisualStyleBackColor = True
        '
        'chkopticalupdate
        '
        Me.chkopticalupdate.AutoSize = True
        Me.chkopticalupdate.Location = New System.Drawing.Point(10, 235)
        Me.chkopticalupdate.Name = "chkopticalupdate"
        Me.chkopticalupdate.Size = New System.Drawing.Size(190, 20)
        Me.chkopticalupdate.TabIndex = 14
        Me.chkopticalupdate.Text = "OPTICAL BILL UPDATE"
        Me.chkopticalupdate.UseVisualStyleBackColor = True
        '
        'chkopeninglock
        '
        Me.chkopeninglock.AutoSize = True
        Me.chkopeninglock.Location = New System.Drawing.Point(9, 213)
        Me.chkopeninglock.Name = "chkopeninglock"
        Me.chkopeninglock.Size = New System.Drawing.Size(137, 20)
        Me.chkopeninglock.TabIndex = 13
        Me.chkopeninglock.Text = "OPENING LOCK"
        Me.chkopeninglock.UseVisualStyleBackColor = True
        '
        'chksaledatelock
        '
        Me.chksaledatelock.AutoSize = True
        Me.chksaledatelock.Location = New System.Drawing.Point(9, 19)
        Me.chksaledatelock.Name = "chksaledatelock"
        Me.chksaledatelock.Size = New System.Drawing.Size(152, 20)
        Me.chksaledatelock.TabIndex = 12
        Me.chksaledatelock.Text = "SALE DATE LOCK"
        Me.chksaledatelock.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(9, 103)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(164, 20)
        Me.CheckBox5.TabIndex = 11
        Me.CheckBox5.Text = "VOUCHER DELETE"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(9, 82)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(155, 20)
        Me.CheckBox4.TabIndex = 10
        Me.CheckBox4.Text = "RECEIPT DELETE"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(9, 61)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(122, 20)
        Me.CheckBox3.TabIndex = 9
        Me.CheckBox3.Text = "PUR DELETE"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(9, 41)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(128, 20)
        Me.CheckBox2.TabIndex = 8
        Me.CheckBox2.Text = "SALE DELETE"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'chkvoucherupdatemed
        '
        Me.chkvoucherupdatemed.AutoSize = True
        Me.chkvoucherupdatemed.Location = New System.Drawing.Point(9, 192)
        Me.chkvoucherupdatemed.Name = "chkvoucherupdatemed"
        Me.chkvoucherupdatemed.Size = New System.Drawing.Size(167, 20)
        Me.chkvoucherupdatemed.TabIndex = 7
        Me.chkvoucherupdatemed.Text = "VOUCHER UPDATE"
        Me.chkvoucherupdatemed.UseVisualStyleBackColor = True
        '
        'chkreceiptupdatemed
        '
        Me.chkreceiptupdatemed.AutoSize = True
        Me.chkreceiptupdatemed.Location = New System.Drawing.Point(9, 169)
        Me.chkreceiptupdatemed.Name = "chkreceiptupdatemed"
        Me.chkreceiptupdatemed.Size = New System.Drawing.Size(158, 20)
        Me.chkreceiptupdatemed.TabIndex = 6
        Me.chkreceiptupdatemed.Text = "RECEIPT UPDATE"
        Me.chkreceiptupdatemed.UseVisualStyleBackColor = True
        '
        'chkpurupdatemed
        '
        Me.chkpurupdatemed.AutoSize = True
        Me.chkpurupdatemed.Location = New System.Drawing.Point(9, 147)
        Me.chkpurupdatemed.Name = "chkpurupdatemed"
        Me.chkpurupdatemed.Size = New System.Drawing.Size(125, 20)
        Me.chkpurupdatemed.TabIndex = 5
        Me.chkpurupdatemed.Text = "PUR UPDATE"
        Me.chkpurupdatemed.UseVisualStyleBackColor = True
        '
        'chksaleupdatemed
        '
        Me.chksaleupdatemed.AutoSize = True
        Me.chksaleupdatemed.Location = New System.Drawing.Point(9, 124)
        Me.chksaleupdatemed.Name = "chksaleupdatemed"
        Me.chksaleupdatemed.Size = New System.Drawing.Size(131, 20)
        Me.chksaleupdatemed.TabIndex = 4
        Me.chksaleupdatemed.Text = "SALE UPDATE"
        Me.chksaleupdatemed.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.White
        Me.GroupBox9.Controls.Add(Me.chkdiaentry)
        Me.GroupBox9.Controls.Add(Me.chkdiadel)
        Me.GroupBox9.Controls.Add(Me.chkdiaupdate)
        Me.GroupBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.Location = New System.Drawing.Point(689, 199)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(148, 90)
        Me.GroupBox9.TabIndex = 30
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Diagnosis Name"
        '
        'chkdiaentry
        '
        Me.chkdiaentry.AutoSize = True
        Me.chkdiaentry.Location = New System.Drawing.Point(9, 26)
        Me.chkdiaentry.Name = "chkdiaentry"
        Me.chkdiaentry.Size = New System.Drawing.Size(82, 22)
        Me.chkdiaentry.TabIndex = 2
        Me.chkdiaentry.Text = "ENTRY"
        Me.chkdiaentry.UseVisualStyleBackColor = True
        '
        'chkdiadel
        '
        Me.chkdiadel.AutoSize = True
        Me.chkdiadel.Location = New System.Drawing.Point(9, 68)
        Me.chkdiadel.Name = "chkdiadel"
        Me.chkdiadel.Size = New System.Drawing.Size(91, 22)
        Me.chkdiadel.TabIndex = 1
        Me.chkdiadel.Text = "DELETE"
        Me.chkdiadel.UseVisualStyleBackColor = True
        '
        'chkdiaupdate
        '
        Me.chkdiaupdate.AutoSize = True
        Me.chkdiaupdate.Location = New System.Drawing.Point(9, 47)
        Me.chkdiaupdate.Name = "chkdiaupdate"
        Me.chkdiaupdate.Size = New System.Drawing.Size(93, 22)
        Me.chkdiaupdate.TabIndex = 0
        Me.chkdiaupdate.Text = "UPDATE"
        Me.chkdiaupdate.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.White
        Me.GroupBox8.Controls.Add(Me.chkfeeentry)
        Me.GroupBox8.Controls.Add(Me.chkfeedel)
        Me.GroupBox8.Controls.Add(Me.chkfeeupdate)
        Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(688, 105)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(149, 90)
        Me.GroupBox8.TabIndex = 29
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Free Setup"
        '
        'chkfeeentry
        '
        Me.chkfeeentry.AutoSize = True
        Me.chkfeeentry.Location = New System.Drawing.Point(9, 26)
        Me.chkfeeentry.Name = "chkfeeentry"
        Me.chkfeeentry.Size = New System.Drawing.Size(82, 22)
        Me.chkfeeentry.TabIndex = 2
        Me.chkfeeentry.Text = "ENTRY"
        Me.chkfeeentry.UseVisualStyleBackColor = True
        '
        'chkfeedel
        '
        Me.chkfeedel.AutoSize = True
        Me.chkfeedel.Location = New System.Drawing.Point(9, 68)
        Me.chkfeedel.Name = "chkfeedel"
        Me.chkfeedel.Size = New System.Drawing.Size(91, 22)
        Me.chkfeedel.TabIndex = 1
        Me.chkfeedel.Text = "DELETE"
        Me.chkfeedel.UseVisualStyleBackColor = True
        '
        'chkfeeupdate
        '
        Me.chkfeeupdate.AutoSize = True
        Me.chkfeeupdate.Location = New System.Drawing.Point(9, 47)
        Me.chkfeeupdate.Name = "chkfeeupdate"
        Me.chkfeeupdate.Size = New System.Drawing.Size(93, 22)
        Me.chkfeeupdate.TabIndex = 0
        Me.chkfeeupdate.Text = "UPDATE"
        Me.chkfeeupdate.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.White
        Me.GroupBox4.Controls.Add(Me.chkipdentry)
        Me.GroupBox4.Controls.Add(Me.chkipddelete)
        Me.GroupBox4.Controls.Add(Me.chkipdupdate)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(559, 199)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(129, 90)
        Me.GroupBox4.TabIndex = 31
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Ipd Service"
        '
        'chkipdentry
        '
        Me.chkipdentry.AutoSize = True
        Me.chkipdentry.Location = New System.Drawing.Point(9, 26)
        Me.chkipdentry.Name = "chkipdentry"
        Me.chkipdentry.Size = New System.Drawing.Size(82, 22)
        Me.chkipdentry.TabIndex = 2
        Me.chkipdentry.Text = "ENTRY"
        Me.chkipdentry.UseVisualStyleBackColor = True
        '
        'chkipddelete
        '
        Me.chkipddelete.AutoSize = True
        Me.chkipddelete.Location = New System.Drawing.Point(9, 68)
        Me.chkipddelete.Name = "chkipddelete"
        Me.chkipddelete.Size = New System.Drawing.Size(91, 22)
        Me.chkipddelete.TabIndex = 1
        Me.chkipddelete.Text = "DELETE"
        Me.chkipddelete.UseVisualStyleBackColor = True
        '
        'chkipdupdate
        '
        Me.chkipdupdate.AutoSize = True
        Me.chkipdupdate.Location = New System.Drawing.Point(9, 47)
        Me.chkipdupdate.Name = "chkipdupdate"
        Me.chkipdupdate.Size = New System.Drawing.Size(93, 22)
        Me.chkipdupdate.TabIndex = 0
        Me.chkipdupdate.Text = "UPDATE"
        Me.chkipdupdate.UseVisualStyleBackColor = True
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.Button11)
        Me.Panel11.Controls.Add(Me.TextBox4)
        Me.Panel11.Controls.Add(Me.ComboBox4)
        Me.Panel11.Controls.Add(Me.Label32)
        Me.Panel11.Controls.Add(Me.Label34)
        Me.Panel11.Controls.Add(Me.Label35)
        Me.Panel11.Location = New System.Drawing.Point(8, 6)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(275, 131)
        Me.Panel11.TabIndex = 28
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button11.Location = New System.Drawing.Point(146, 82)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(124, 36)
        Me.Button11.TabIndex = 30
        Me.Button11.Text = "Show"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(146, 47)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.PasswordChar = Global.Microsoft.VisualBasic.ChrW(43)
        Me.TextBox4.Size = New System.Drawing.Size(125, 29)
        Me.TextBox4.TabIndex = 2
        '
        'ComboBox4
        '
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(146, 13)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(125, 28)
        Me.ComboBox4.TabIndex = 1
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(4, 16)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(118, 20)
        Me.Label32.TabIndex = 1
        Me.Label32.Text = "Select admin:"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(4, 50)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(151, 20)
        Me.Label34.TabIndex = 2
        Me.Label34.Text = "Admin Password :"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(4, 149)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(0, 20)
        Me.Label35.TabIndex = 3
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.White
        Me.GroupBox5.Controls.Add(Me.chksampleentry)
        Me.GroupBox5.Controls.Add(Me.chksampledelete)
        Me.GroupBox5.Controls.Add(Me.chksampleupdate)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(430, 199)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(129, 90)
        Me.GroupBox5.TabIndex = 30
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Sample Entry"
        '
        'chksampleentry
        '
        Me.chksampleentry.AutoSize = True
        Me.chksampleentry.Location = New System.Drawing.Point(9, 26)
        Me.chksampleentry.Name = "chksampleentry"
        Me.chksampleentry.Size = New System.Drawing.Size(82, 22)
        Me.chksampleentry.TabIndex = 2
        Me.chksampleentry.Text = "ENTRY"
        Me.chksampleentry.UseVisualStyleBackColor = True
        '
        'chksampledelete
        '
        Me.chksampledelete.AutoSize = True
        Me.chksampledelete.Location = New System.Drawing.Point(9, 68)
        Me.chksampledelete.Name = "chksampledelete"
        Me.chksampledelete.Size = New System.Drawing.Size(91, 22)
        Me.chksampledelete.TabIndex = 1
        Me.chksampledelete.Text = "DELETE"
        Me.chksampledelete.UseVisualStyleBackColor = True
        '
        'chksampleupdate
        '
        Me.chksampleupdate.AutoSize = True
        Me.chksampleupdate.Location = New System.Drawing.Point(9, 47)
        Me.chksampleupdate.Name = "chksampleupdate"
        Me.chksampleupdate.Size = New System.Drawing.Size(93, 22)
        Me.chksampleupdate.TabIndex = 0
        Me.chksampleupdate.Text = "UPDATE"
        Me.chksampleupdate.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.ckhdischargeentry)
        Me.GroupBox3.Controls.Add(Me.chkdischargedelete)
        Me.GroupBox3.Controls.Add(Me.chkdischargeupdate)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(559, 105)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(129, 90)
        Me.GroupBox3.TabIndex = 28
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Discharge Bill"
        '
        'ckhdischargeentry
        '
        Me.ckhdischargeentry.AutoSize = True
        Me.ckhdischargeentry.Location = New System.Drawing.Point(9, 26)
        Me.ckhdischargeentry.Name = "ckhdischargeentry"
        Me.ckhdischargeentry.Size = New System.Drawing.Size(82, 22)
        Me.ckhdischargeentry.TabIndex = 2
        Me.ckhdischargeentry.Text = "ENTRY"
        Me.ckhdischargeentry.UseVisualStyleBackColor = True
        '
        'chkdischargedelete
        '
        Me.chkdischargedelete.AutoSize = True
        Me.chkdischargedelete.Location = New System.Drawing.Point(9, 68)
        Me.chkdischargedelete.Name = "chkdischargedelete"
        Me.chkdischargedelete.Size = New System.Drawing.Size(91, 22)
        Me.chkdischargedelete.TabIndex = 1
        Me.chkdischargedelete.Text = "DELETE"
        Me.chkdischargedelete.UseVisualStyleBackColor = True
        '
        'chkdischargeupdate
        '
        Me.chkdischargeupdate.AutoSize = True
        Me.chkdischargeupdate.Location = New System.Drawing.Point(9, 47)
        Me.chkdischargeupdate.Name = "chkdischargeupdate"
        Me.chkdischargeupdate.Size = New System.Drawing.Size(93, 22)
        Me.chkdischargeupdate.TabIndex = 0
        Me.chkdischargeupdate.Text = "UPDATE"
        Me.chkdischargeupdate.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.White
        Me.GroupBox6.Controls.Add(Me.chktestnameentry)
        Me.GroupBox6.Controls.Add(Me.chktestdelete)
        Me.GroupBox6.Controls.Add(Me.chktestupdate)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(291, 201)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(140, 88)
        Me.GroupBox6.TabIndex = 29
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Test Name"
        '
        'chktestnameentry
        '
        Me.chktestnameentry.AutoSize = True
        Me.chktestnameentry.Location = New System.Drawing.Point(9, 26)
        Me.chktestnameentry.Name = "chktestnameentry"
        Me.chktestnameentry.Size = New System.Drawing.Size(79, 20)
        Me.chktestnameentry.TabIndex = 2
        Me.chktestnameentry.Text = "ENTRY"
        Me.chktestnameentry.UseVisualStyleBackColor = True
        '
        'chktestdelete
        '
        Me.chktestdelete.AutoSize = True
        Me.chktestdelete.Location = New System.Drawing.Point(9, 68)
        Me.chktestdelete.Name = "chktestdelete"
        Me.chktestdelete.Size = New System.Drawing.Size(86, 20)
        Me.chktestdelete.TabIndex = 1
        Me.chktestdelete.Text = "DELETE"
        Me.chktestdelete.UseVisualStyleBackColor = True
        '
        'chktestupdate
        '
        Me.chktestupdate.AutoSize = True
        Me.chktestupdate.Location = New System.Drawing.Point(9, 47)
        Me.chktestupdate.Name = "chktestupdate"
        Me.chktestupdate.Size = New System.Drawing.Size(89, 20)
        Me.chktestupdate.TabIndex = 0
        Me.chktestupdate.Text = "UPDATE"
        Me.chktestupdate.UseVisualStyleBackColor = True
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.DimGray
        Me.Panel8.Controls.Add(Me.Label24)
        Me.Panel8.Controls.Add(Me.Button7)
        Me.Panel8.Controls.Add(Me.Button8)
        Me.Panel8.Location = New System.Drawing.Point(2, 353)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(1305, 38)
        Me.Panel8.TabIndex = 28
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.ForeColor = System.Drawing.Color.Gray
        Me.Label24.Location = New System.Drawing.Point(15, 9)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(38, 20)
        Me.Label24.TabIndex = 29
        Me.Label24.Text = " EE"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(1209, 3)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(90, 30)
        Me.Button7.TabIndex = 7
        Me.Button7.Text = "&Cancel"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button8.Location = New System.Drawing.Point(1106, 3)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(97, 30)
        Me.Button8.TabIndex = 4
        Me.Button8.Text = "&Save"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.chkvouent)
        Me.GroupBox2.Controls.Add(Me.chkvoudelete)
        Me.GroupBox2.Controls.Add(Me.chkvouupdate)
        Me.GroupBox2.Location = New System.Drawing.Point(430, 105)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(129, 90)
        Me.GroupBox2.TabIndex = 27
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Voucher"
        '
        'chkvouent
        '
        Me.chkvouent.AutoSize = True
        Me.chkvouent.Location = New System.Drawing.Point(9, 26)
        Me.chkvouent.Name = "chkvouent"
        Me.chkvouent.Size = New System.Drawing.Size(87, 24)
        Me.chkvouent.TabIndex = 2
        Me.chkvouent.Text = "ENTRY"
        Me.chkvouent.UseVisualStyleBackColor = True
        '
        'chkvoudelete
        '
        Me.chkvoudelete.AutoSize = True
        Me.chkvoudelete.Location = New System.Drawing.Point(9, 68)
        Me.chkvoudelete.Name = "chkvoudelete"
        Me.chkvoudelete.Size = New System.Drawing.Size(97, 24)
        Me.chkvoudelete.TabIndex = 1
        Me.chkvoudelete.Text = "DELETE"
        Me.chkvoudelete.UseVisualStyleBackColor = True
        '
        'chkvouupdate
        '
        Me.chkvouupdate.AutoSize = True
        Me.chkvouupdate.Location = New System.Drawing.Point(9, 47)
        Me.chkvouupdate.Name = "chkvouupdate"
        Me.chkvouupdate.Size = New System.Drawing.Size(99, 24)
        Me.chkvouupdate.TabIndex = 0
        Me.chkvouupdate.Text = "UPDATE"
        Me.chkvouupdate.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.chkmoneyent)
        Me.GroupBox1.Controls.Add(Me.chkmoneydel)
        Me.GroupBox1.Controls.Add(Me.chkmoneyupdate)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(291, 107)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(140, 88)
        Me.GroupBox1.TabIndex = 26
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Money Receipt"
        '
        'chkmoneyent
        '
        Me.chkmoneyent.AutoSize = True
        Me.chkmoneyent.Location = New System.Drawing.Point(9, 26)
        Me.chkmoneyent.Name = "chkmoneyent"
        Me.chkmoneyent.Size = New System.Drawing.Size(79, 20)
        Me.chkmoneyent.TabIndex = 2
        Me.chkmoneyent.Text = "ENTRY"
        Me.chkmoneyent.UseVisualStyleBackColor = True
        '
        'chkmoneydel
        '
        Me.chkmoneydel.AutoSize = True
        Me.chkmoneydel.Location = New System.Drawing.Point(9, 68)
        Me.chkmoneydel.Name = "chkmoneydel"
        Me.chkmoneydel.Size = New System.Drawing.Size(86, 20)
        Me.chkmoneydel.TabIndex = 1
        Me.chkmoneydel.Text = "DELETE"
        Me.chkmoneydel.UseVisualStyleBackColor = True
        '
        'chkmoneyupdate
        '
        Me.chkmoneyupdate.AutoSize = True
        Me.chkmoneyupdate.Location = New System.Drawing.Point(9, 47)
        Me.chkmoneyupdate.Name = "chkmoneyupdate"
        Me.chkmoneyupdate.Size = New System.Drawing.Size(89, 20)
        Me.chkmoneyupdate.TabIndex = 0
        Me.chkmoneyupdate.Text = "UPDATE"
        Me.chkmoneyupdate.UseVisualStyleBackColor = True
        '
        'grouppur
        '
        Me.grouppur.BackColor = System.Drawing.Color.White
        Me.grouppur.Controls.Add(Me.chkoldpatientname)
        Me.grouppur.Controls.Add(Me.chkalldatelock)
        Me.grouppur.Controls.Add(Me.chkreddatelock)
        Me.grouppur.Controls.Add(Me.chkmedicinehospital)
        Me.grouppur.Controls.Add(Me.chkfeereceiveamt)
        Me.grouppur.Controls.Add(Me.chkregentry)
        Me.grouppur.Controls.Add(Me.chkregdelete)
        Me.grouppur.Controls.Add(Me.chkregupdate)
        Me.grouppur.Location = New System.Drawing.Point(291, 6)
        Me.grouppur.Name = "grouppur"
        Me.grouppur.Size = New System.Drawing.Size(546, 96)
        Me.grouppur.TabIndex = 24
        Me.grouppur.TabStop = False
        Me.grouppur.Text = "Registration"
        '
        'chkoldpatientname
        '
        Me.chkoldpatientname.AutoSize = True
        Me.chkoldpatientname.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkoldpatientname.Location = New System.Drawing.Point(123, 70)
        Me.chkoldpatientname.Name = "chkoldpatientname"
        Me.chkoldpatientname.Size = New System.Drawing.Size(229, 22)
        Me.chkoldpatientname.TabIndex = 6
        Me.chkoldpatientname.Text = "OLD Patient Name Change"
        Me.chkoldpatientname.UseVisualStyleBackColor = True
        '
        'chkalldatelock
        '
        Me.chkalldatelock.AutoSize = True
        Me.chkalldatelock.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkalldatelock.Location = New System.Drawing.Point(372, 51)
        Me.chkalldatelock.Name = "chkalldatelock"
        Me.chkalldatelock.Size = New System.Drawing.Size(127, 19)
        Me.chkalldatelock.TabIndex = 5
        Me.chkalldatelock.Text = "All Entry Date Lock"
        Me.chkalldatelock.UseVisualStyleBackColor = True
        '
        'chkreddatelock
        '
        Me.chkreddatelock.AutoSize = True
        Me.chkreddatelock.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkreddatelock.Location = New System.Drawing.Point(372, 26)
        Me.chkreddatelock.Name = "chkreddatelock"
        Me.chkreddatelock.Size = New System.Drawing.Size(161, 22)
        Me.chkreddatelock.TabIndex = 4
        Me.chkreddatelock.Text = "REG DATE LOCK"
        Me.chkreddatelock.UseVisualStyleBackColor = True
        '
        'chkmedicinehospital
        '
        Me.chkmedicinehospital.AutoSize = True
        Me.chkmedicinehospital.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkmedicinehospital.Location = New System.Drawing.Point(123, 47)
        Me.chkmedicinehospital.Name = "chkmedicinehospital"
        Me.chkmedicinehospital.Size = New System.Drawing.Size(218, 22)
        Me.chkmedicinehospital.TabIndex = 2
        Me.chkmedicinehospital.Text = "Medicine In Hospital Hide"
        Me.chkmedicinehospital.UseVisualStyleBackColor = True
        '
        'chkfeereceiveamt
        '
        Me.chkfeereceiveamt.AutoSize = True
        Me.chkfeereceiveamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkfeereceiveamt.Location = New System.Drawing.Point(123, 26)
        Me.chkfeereceiveamt.Name = "chkfeereceiveamt"
        Me.chkfeereceiveamt.Size = New System.Drawing.Size(211, 22)
        Me.chkfeereceiveamt.TabIndex = 3
        Me.chkfeereceiveamt.Text = "RECEIVE FEE AMOUNT"
        Me.chkfeereceiveamt.UseVisualStyleBackColor = True
        '
        'chkregentry
        '
        Me.chkregentry.AutoSize = True
        Me.chkregentry.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkregentry.Location = New System.Drawing.Point(11, 69)
        Me.chkregentry.Name = "chkregentry"
        Me.chkregentry.Size = New System.Drawing.Size(82, 22)
        Me.chkregentry.TabIndex = 2
        Me.chkregentry.Text = "ENTRY"
        Me.chkregentry.UseVisualStyleBackColor = True
        '
        'chkregdelete
        '
        Me.chkregdelete.AutoSize = True
        Me.chkregdelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkregdelete.Location = New System.Drawing.Point(11, 47)
        Me.chkregdelete.Name = "chkregdelete"
        Me.chkregdelete.Size = New System.Drawing.Size(91, 22)
        Me.chkregdelete.TabIndex = 1
        Me.chkregdelete.Text = "DELETE"
        Me.chkregdelete.UseVisualStyleBackColor = True
        '
        'chkregupdate
        '
        Me.chkregupdate.AutoSize = True
        Me.chkregupdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkregupdate.Location = New System.Drawing.Point(11, 26)
        Me.chkregupdate.Name = "chkregupdate"
        Me.chkregupdate.Size = New System.Drawing.Size(93, 22)
        Me.chkregupdate.TabIndex = 0
        Me.chkregupdate.Text = "UPDATE"
        Me.chkregupdate.UseVisualStyleBackColor = True
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.Button15)
        Me.Panel7.Controls.Add(Me.Label25)
        Me.Panel7.Controls.Add(Me.ComboBox2)
        Me.Panel7.Controls.Add(Me.Label19)
        Me.Panel7.Controls.Add(Me.Label15)
        Me.Panel7.Controls.Add(Me.Label22)
        Me.Panel7.Controls.Add(Me.Label23)
        Me.Panel7.Controls.Add(Me.txtuserpass)
        Me.Panel7.Location = New System.Drawing.Point(8, 142)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(275, 151)
        Me.Panel7.TabIndex = 15
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.Location = New System.Drawing.Point(146, 117)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(126, 30)
        Me.Button15.TabIndex = 30
        Me.Button15.Text = "Lock One Time"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(3, 87)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(129, 20)
        Me.Label25.TabIndex = 7
        Me.Label25.Text = "Software Type:"
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(146, 13)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(125, 28)
        Me.ComboBox2.TabIndex = 1
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(4, 16)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(108, 20)
        Me.Label19.TabIndex = 1
        Me.Label19.Text = "Select User:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(146, 86)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(96, 25)
        Me.Label15.TabIndex = 27
        Me.Label15.Text = "--"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(4, 50)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(139, 20)
        Me.Label22.TabIndex = 2
        Me.Label22.Text = "User Password :"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(4, 149)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(0, 20)
        Me.Label23.TabIndex = 3
        '
        'txtuserpass
        '
        Me.txtuserpass.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtuserpass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtuserpass.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtuserpass.Location = New System.Drawing.Point(146, 47)
        Me.txtuserpass.Name = "txtuserpass"
        Me.txtuserpass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(43)
        Me.txtuserpass.Size = New System.Drawing.Size(125, 29)
        Me.txtuserpass.TabIndex = 2
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Panel9)
        Me.TabPage5.Controls.Add(Me.Panel10)
        Me.TabPage5.Location = New System.Drawing.Point(4, 29)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(1360, 392)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Create Admin Name & Password"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Panel9
        '
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.Label26)
        Me.Panel9.Controls.Add(Me.cmbadminsoftwaretype)
        Me.Panel9.Controls.Add(Me.txtcompanyidadmin)
        Me.Panel9.Controls.Add(Me.Label27)
        Me.Panel9.Controls.Add(Me.txtcompanynameadmin)
        Me.Panel9.Controls.Add(Me.txtadminname)
        Me.Panel9.Controls.Add(Me.Label28)
        Me.Panel9.Controls.Add(Me.Label29)
        Me.Panel9.Controls.Add(Me.Label30)
        Me.Panel9.Controls.Add(Me.txtadminpassword)
        Me.Panel9.Location = New System.Drawing.Point(132, 76)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(518, 171)
        Me.Panel9.TabIndex = 19
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(13, 114)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(129, 20)
        Me.Label26.TabIndex = 11
        Me.Label26.Text = "Software Type:"
        '
        'cmbadminsoftwaretype
        '
        Me.cmbadminsoftwaretype.FormattingEnabled = True
        Me.cmbadminsoftwaretype.Items.AddRange(New Object() {"HOSPITAL", "PATHO", "ULTRSOUND", "CLINIC", "HOSPITAL_PATHO"})
        Me.cmbadminsoftwaretype.Location = New System.Drawing.Point(170, 108)
        Me.cmbadminsoftwaretype.Name = "cmbadminsoftwaretype"
        Me.cmbadminsoftwaretype.Size = New System.Drawing.Size(199, 28)
        Me.cmbadminsoftwaretype.TabIndex = 3
        Me.cmbadminsoftwaretype.Text = "HOSPITAL"
        '
        'txtcompanyidadmin
        '
        Me.txtcompanyidadmin.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtcompanyidadmin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcompanyidadmin.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcompanyidadmin.Location = New System.Drawing.Point(471, 8)
        Me.txtcompanyidadmin.Name = "txtcompanyidadmin"
        Me.txtcompanyidadmin.ReadOnly = True
        Me.txtcompanyidadmin.Size = New System.Drawing.Size(39, 24)
        Me.txtcompanyidadmin.TabIndex = 9
        Me.txtcompanyidadmin.Text = "0"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(10, 7)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(153, 20)
        Me.Label27.TabIndex = 8
        Me.Label27.Text = "Current Company:"
        '
        'txtcompanynameadmin
        '
        Me.txtcompanynameadmin.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtcompanynameadmin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcompanynameadmin.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcompanynameadmin.Location = New System.Drawing.Point(170, 6)
        Me.txtcompanynameadmin.Name = "txtcompanynameadmin"
        Me.txtcompanynameadmin.ReadOnly = True
        Me.txtcompanynameadmin.Size = New System.Drawing.Size(298, 29)
        Me.txtcompanynameadmin.TabIndex = 0
        '
        'txtadminname
        '
        Me.txtadminname.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtadminname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtadminname.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtadminname.Location = New System.Drawing.Point(170, 40)
        Me.txtadminname.Name = "txtadminname"
        Me.txtadminname.ReadOnly = True
        Me.txtadminname.Size = New System.Drawing.Size(199, 29)
        Me.txtadminname.TabIndex = 1
        Me.txtadminname.Text = "admin"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(13, 45)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(103, 20)
        Me.Label28.TabIndex = 1
        Me.Label28.Text = "New Admin:"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(13, 79)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(129, 20)
        Me.Label29.TabIndex = 2
        Me.Label29.Text = "New password:"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(4, 149)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(0, 20)
        Me.Label30.TabIndex = 3
        '
        'txtadminpassword
        '
        Me.txtadminpassword.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtadminpassword.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtadminpassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtadminpassword.Location = New System.Drawing.Point(170, 72)
        Me.txtadminpassword.Name = "txtadminpassword"
        Me.txtadminpassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(43)
        Me.txtadminpassword.Size = New System.Drawing.Size(199, 29)
        Me.txtadminpassword.TabIndex = 2
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.DimGray
        Me.Panel10.Controls.Add(Me.Button9)
        Me.Panel10.Controls.Add(Me.Button10)
        Me.Panel10.Location = New System.Drawing.Point(6, 353)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(653, 38)
        Me.Panel10.TabIndex = 18
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(559, 1)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(90, 36)
        Me.Button9.TabIndex = 7
        Me.Button9.Text = "Cancel"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button10.Location = New System.Drawing.Point(448, 1)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(97, 36)
        Me.Button10.TabIndex = 0
        Me.Button10.Text = "Save"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.TextBox5)
        Me.TabPage6.Controls.Add(Me.GroupBox7)
        Me.TabPage6.Controls.Add(Me.DataGridView1)
        Me.TabPage6.Controls.Add(Me.Panel12)
        Me.TabPage6.Location = New System.Drawing.Point(4, 29)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(1360, 392)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "User Lock Update"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(8, 6)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.PasswordChar = Global.Microsoft.VisualBasic.ChrW(43)
        Me.TextBox5.Size = New System.Drawing.Size(199, 29)
        Me.TextBox5.TabIndex = 21
        Me.TextBox5.Visible = False
        '
        'GroupBox7
        '
        Me.GroupBox7.Location = New System.Drawing.Point(384, 32)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(100, 308)
        Me.GroupBox7.TabIndex = 20
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "-----"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4})
        Me.DataGridView1.Location = New System.Drawing.Point(261, 6)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(561, 241)
        Me.DataGridView1.TabIndex = 18
        '
        'Column1
        '
        Me.Column1.HeaderText = "User Name"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 121
        '
        'Column2
        '
        Me.Column2.HeaderText = "Password"
        Me.Column2.Name = "Column2"
        '
        'Column3
        '
        Me.Column3.HeaderText = "Type"
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 121
        '
        'Column4
        '
        Me.Column4.HeaderText = "Add User Lock"
        Me.Column4.Name = "Column4"
        Me.Column4.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column4.Width = 200
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.DimGray
        Me.Panel12.Controls.Add(Me.Button12)
        Me.Panel12.Controls.Add(Me.Button13)
        Me.Panel12.Location = New System.Drawing.Point(6, 351)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(780, 38)
        Me.Panel12.TabIndex = 17
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(685, 1)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(90, 36)
        Me.Button12.TabIndex = 7
        Me.Button12.Text = "Cancel"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button13.Location = New System.Drawing.Point(582, 0)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(97, 36)
        Me.Button13.TabIndex = 0
        Me.Button13.Text = "Update"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.Button17)
        Me.TabPage7.Controls.Add(Me.Button16)
        Me.TabPage7.Controls.Add(Me.chkloginpassword)
        Me.TabPage7.Controls.Add(Me.Label31)
        Me.TabPage7.Controls.Add(Me.TextBox6)
        Me.TabPage7.Controls.Add(Me.Button14)
        Me.TabPage7.Location = New System.Drawing.Point(4, 29)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(1360, 392)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Password And Version on ...."
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.Location = New System.Drawing.Point(609, 350)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(97, 33)
        Me.Button17.TabIndex = 10
        Me.Button17.Text = "&Back"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.Location = New System.Drawing.Point(506, 350)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(97, 33)
        Me.Button16.TabIndex = 9
        Me.Button16.Text = "Save"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'chkloginpassword
        '
        Me.chkloginpassword.AutoSize = True
        Me.chkloginpassword.Location = New System.Drawing.Point(8, 51)
        Me.chkloginpassword.Name = "chkloginpassword"
        Me.chkloginpassword.Size = New System.Drawing.Size(322, 24)
        Me.chkloginpassword.TabIndex = 8
        Me.chkloginpassword.Text = "Check To Login Paaword Enebal ......"
        Me.chkloginpassword.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(8, 14)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(91, 20)
        Me.Label31.TabIndex = 7
        Me.Label31.Visible = False
        Me.Label31.Text = "Password:"
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(142, 9)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.PasswordChar = Global.Microsoft.VisualBasic.ChrW(43)
        Me.TextBox6.Size = New System.Drawing.Size(216, 29)
        Me.TextBox6.TabIndex = 6
        Me.TextBox6.Visible = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button14.Location = New System.Drawing.Point(364, 3)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(97, 36)
        Me.Button14.TabIndex = 5
        Me.Button14.Visible = False
        Me.Button14.Text = "Save"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(154, 13)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(216, 21)
        Me.ComboBox1.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 18)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(69, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Current User:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(18, 113)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(78, 13)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "Re-Enter Pass:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(13, 52)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(69, 13)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "Current pass:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(4, 149)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(0, 13)
        Me.Label9.TabIndex = 3
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(155, 108)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(43)
        Me.TextBox1.Size = New System.Drawing.Size(215, 29)
        Me.TextBox1.TabIndex = 5
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(16, 83)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(58, 13)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "New Pass:"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(155, 78)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(43)
        Me.TextBox2.Size = New System.Drawing.Size(216, 29)
        Me.TextBox2.TabIndex = 4
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(155, 45)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(43)
        Me.TextBox3.Size = New System.Drawing.Size(215, 29)
        Me.TextBox3.TabIndex = 3
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.Color.MistyRose
        Me.GroupBox10.Controls.Add(Me.Label33)
        Me.GroupBox10.Location = New System.Drawing.Point(0, 1)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(1361, 39)
        Me.GroupBox10.TabIndex = 79
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "---"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Segoe Print", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Maroon
        Me.Label33.Location = New System.Drawing.Point(7, 7)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(192, 28)
        Me.Label33.TabIndex = 41
        Me.Label33.Text = "User Control Setting...."
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.ForeColor = System.Drawing.Color.Maroon
        Me.Label36.Location = New System.Drawing.Point(506, 467)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(21, 20)
        Me.Label36.TabIndex = 80
        Me.Label36.Text = "--"
        '
        'Change_Password
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SeaShell
        Me.ClientSize = New System.Drawing.Size(1370, 745)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "Change_Password"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Change_Password"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.grouppur.ResumeLayout(False)
        Me.grouppur.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel12.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
