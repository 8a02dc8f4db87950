Partial Class accountworkprintsetup
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(accountworkprintsetup))
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtcompanymobno = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtcompanydlno = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtcompanyemail = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtcompanyadd2 = New System.Windows.Forms.TextBox()
        Me.txtcompanyadd1 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtcompanywebsite = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtcompanygstno = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtcompanyfoodlno = New System.Windows.Forms.TextBox()
        Me.txtcompanyname = New System.Windows.Forms.TextBox()
        Me.tortanix = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btncencelroom = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtcompanyfont = New System.Windows.Forms.TextBox()
        Me.txtcompanyfoodfont = New System.Windows.Forms.TextBox()
        Me.txtcompanygstfont = New System.Windows.Forms.TextBox()
        Me.txtcompanywebsitefont = New System.Windows.Forms.TextBox()
        Me.txtcompanymobfont = New System.Windows.Forms.TextBox()
        Me.txtcompanydlnofont = New System.Windows.Forms.TextBox()
        Me.txtcompanyemailfont = New System.Windows.Forms.TextBox()
        Me.txtcompanyadd2fornt = New System.Windows.Forms.TextBox()
        Me.txtcompanyadd1font = New System.Windows.Forms.TextBox()
        Me.txtcompanyleftright = New System.Windows.Forms.TextBox()
        Me.txtcompanyfoodleftright = New System.Windows.Forms.TextBox()
        Me.txtcompanygstleftright = New System.Windows.Forms.TextBox()
        Me.txtcompanywebsiteleftright = New System.Windows.Forms.TextBox()
        Me.txtcompanymobleftright = New System.Windows.Forms.TextBox()
        Me.txtcompanydlnoleftright = New System.Windows.Forms.TextBox()
        Me.txtcompanyemailleftright = New System.Windows.Forms.TextBox()
        Me.txtcompanyadd2leftright = New System.Windows.Forms.TextBox()
        Me.txtcompanyadd1leftright = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtcompanyupdown = New System.Windows.Forms.TextBox()
        Me.txtcompanyfoodupdown = New System.Windows.Forms.TextBox()
        Me.txtcompanygstnoupdown = New System.Windows.Forms.TextBox()
        Me.txtcompanywebsiteupdown = New System.Windows.Forms.TextBox()
        Me.txtcompanymobupdown = New System.Windows.Forms.TextBox()
        Me.txtcompanydlnoupdown = New System.Windows.Forms.TextBox()
        Me.txtcompanyemailupdown = New System.Windows.Forms.TextBox()
        Me.txtcompanyadd2updown = New System.Windows.Forms.TextBox()
        Me.txtcompanyadd1updown = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtcompanyonoff = New System.Windows.Forms.TextBox()
        Me.txtcompanyfoodnoff = New System.Windows.Forms.TextBox()
        Me.txtcompanygstonoff = New System.Windows.Forms.TextBox()
        Me.txtcompanywebsiteonoff = New System.Windows.Forms.TextBox()
        Me.txtcompanymoboonoff = New System.Windows.Forms.TextBox()
        Me.txtcompanydlnoonoff = New System.Windows.Forms.TextBox()
        Me.txtcompanyemailonoff = New System.Windows.Forms.TextBox()
        Me.txtcompanyadd2onoff = New System.Windows.Forms.TextBox()
        Me.txtcompanyadd1onoff = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtprintheadonoff = New System.Windows.Forms.TextBox()
        Me.txtprintheadupdown = New System.Windows.Forms.TextBox()
        Me.txtprintheadmargine = New System.Windows.Forms.TextBox()
        Me.txtprintheadfont = New System.Windows.Forms.TextBox()
        Me.txtprintheading = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtline1onoff = New System.Windows.Forms.TextBox()
        Me.txtline1updown = New System.Windows.Forms.TextBox()
        Me.txtline1leftright = New System.Windows.Forms.TextBox()
        Me.txtline1font = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtline1 = New System.Windows.Forms.TextBox()
        Me.txtline2onoff = New System.Windows.Forms.TextBox()
        Me.txtline2updown = New System.Windows.Forms.TextBox()
        Me.txtline2leftright = New System.Windows.Forms.TextBox()
        Me.txtline2font = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtline2 = New System.Windows.Forms.TextBox()
        Me.txtline3onoff = New System.Windows.Forms.TextBox()
        Me.txtline3updown = New System.Windows.Forms.TextBox()
        Me.txtline3leftright = New System.Windows.Forms.TextBox()
        Me.txtline3font = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtline3 = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.RichTextBox1itemheadname = New System.Windows.Forms.RichTextBox()
        Me.txtitemheadonoff = New System.Windows.Forms.TextBox()
        Me.txtitemheadupdown = New System.Windows.Forms.TextBox()
        Me.txtitemheadleftright = New System.Windows.Forms.TextBox()
        Me.txtitemheaderfontsize = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.TextBox45 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TextBox46 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TextBox47 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TextBox49 = New System.Windows.Forms.TextBox()
        Me.TextBox50 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(14, 202)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(79, 20)
        Me.Label13.TabIndex = 144
        Me.Label13.Text = "Mobile No"
        '
        'txtcompanymobno
        '
        Me.txtcompanymobno.BackColor = System.Drawing.Color.White
        Me.txtcompanymobno.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcompanymobno.Location = New System.Drawing.Point(130, 199)
        Me.txtcompanymobno.Name = "txtcompanymobno"
        Me.txtcompanymobno.Size = New System.Drawing.Size(221, 22)
        Me.txtcompanymobno.TabIndex = 143
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(16, 224)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(54, 20)
        Me.Label12.TabIndex = 142
        Me.Label12.Text = "DL No"
        '
        'txtcompanydlno
        '
        Me.txtcompanydlno.BackColor = System.Drawing.Color.White
        Me.txtcompanydlno.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcompanydlno.Location = New System.Drawing.Point(130, 224)
        Me.txtcompanydlno.Name = "txtcompanydlno"
        Me.txtcompanydlno.Size = New System.Drawing.Size(221, 22)
        Me.txtcompanydlno.TabIndex = 141
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(13, 178)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(74, 20)
        Me.Label11.TabIndex = 140
        Me.Label11.Text = "Web Site"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(13, 153)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(72, 20)
        Me.Label10.TabIndex = 139
        Me.Label10.Text = "Email id :"
        '
        'txtcompanyemail
        '
        Me.txtcompanyemail.BackColor = System.Drawing.Color.White
        Me.txtcompanyemail.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcompanyemail.Location = New System.Drawing.Point(130, 152)
        Me.txtcompanyemail.Name = "txtcompanyemail"
        Me.txtcompanyemail.Size = New System.Drawing.Size(221, 22)
        Me.txtcompanyemail.TabIndex = 138
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(13, 129)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 20)
        Me.Label1.TabIndex = 137
        Me.Label1.Text = "Address-2 :"
        '
        'txtcompanyadd2
        '
        Me.txtcompanyadd2.BackColor = System.Drawing.Color.White
        Me.txtcompanyadd2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtcompanyadd2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcompanyadd2.Location = New System.Drawing.Point(130, 129)
        Me.txtcompanyadd2.Name = "txtcompanyadd2"
        Me.txtcompanyadd2.Size = New System.Drawing.Size(221, 22)
        Me.txtcompanyadd2.TabIndex = 135
        '
        'txtcompanyadd1
        '
        Me.txtcompanyadd1.BackColor = System.Drawing.Color.White
        Me.txtcompanyadd1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtcompanyadd1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcompanyadd1.Location = New System.Drawing.Point(130, 104)
        Me.txtcompanyadd1.Name = "txtcompanyadd1"
        Me.txtcompanyadd1.Size = New System.Drawing.Size(221, 22)
        Me.txtcompanyadd1.TabIndex = 134
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(13, 104)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 20)
        Me.Label5.TabIndex = 136
        Me.Label5.Text = "Address-1 :"
        '
        'txtcompanywebsite
        '
        Me.txtcompanywebsite.BackColor = System.Drawing.Color.White
        Me.txtcompanywebsite.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcompanywebsite.Location = New System.Drawing.Point(130, 175)
        Me.txtcompanywebsite.Name = "txtcompanywebsite"
        Me.txtcompanywebsite.Size = New System.Drawing.Size(221, 22)
        Me.txtcompanywebsite.TabIndex = 145
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 251)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(66, 20)
        Me.Label2.TabIndex = 147
        Me.Label2.Text = "GST No"
        '
        'txtcompanygstno
        '
        Me.txtcompanygstno.BackColor = System.Drawing.Color.White
        Me.txtcompanygstno.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcompanygstno.Location = New System.Drawing.Point(130, 249)
        Me.txtcompanygstno.Name = "txtcompanygstno"
        Me.txtcompanygstno.Size = New System.Drawing.Size(221, 22)
        Me.txtcompanygstno.TabIndex = 146
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(18, 275)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(95, 20)
        Me.Label3.TabIndex = 149
        Me.Label3.Text = "FOOD L.NO"
        '
        'txtcompanyfoodlno
        '
        Me.txtcompanyfoodlno.BackColor = System.Drawing.Color.White
        Me.txtcompanyfoodlno.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcompanyfoodlno.Location = New System.Drawing.Point(130, 273)
        Me.txtcompanyfoodlno.Name = "txtcompanyfoodlno"
        Me.txtcompanyfoodlno.Size = New System.Drawing.Size(221, 22)
        Me.txtcompanyfoodlno.TabIndex = 148
        '
        'txtcompanyname
        '
        Me.txtcompanyname.BackColor = System.Drawing.Color.White
        Me.txtcompanyname.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtcompanyname.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcompanyname.Location = New System.Drawing.Point(130, 79)
        Me.txtcompanyname.Name = "txtcompanyname"
        Me.txtcompanyname.Size = New System.Drawing.Size(221, 22)
        Me.txtcompanyname.TabIndex = 150
        '
        'tortanix
        '
        Me.tortanix.BackColor = System.Drawing.Color.White
        Me.tortanix.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tortanix.Location = New System.Drawing.Point(354, 79)
        Me.tortanix.Name = "tortanix"
        Me.tortanix.Size = New System.Drawing.Size(96, 22)
        Me.tortanix.TabIndex = 151
        Me.tortanix.Text = "9"
        Me.tortanix.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(13, 79)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(122, 20)
        Me.Label4.TabIndex = 151
        Me.Label4.Text = "Company Name"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Blue
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(300, 477)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(96, 34)
        Me.Button1.TabIndex = 154
        Me.Button1.Text = "SAVE"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'btncencelroom
        '
        Me.btncencelroom.BackColor = System.Drawing.Color.Blue
        Me.btncencelroom.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btncencelroom.ForeColor = System.Drawing.Color.White
        Me.btncencelroom.Location = New System.Drawing.Point(395, 477)
        Me.btncencelroom.Name = "btncencelroom"
        Me.btncencelroom.Size = New System.Drawing.Size(100, 34)
        Me.btncencelroom.TabIndex = 153
        Me.btncencelroom.Text = "&Back"
        Me.btncencelroom.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Maroon
        Me.Label6.Location = New System.Drawing.Point(126, 30)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(107, 20)
        Me.Label6.TabIndex = 156
        Me.Label6.Text = "Print Name :"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Maroon
        Me.Label7.Location = New System.Drawing.Point(356, 32)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(90, 18)
        Me.Label7.TabIndex = 157
        Me.Label7.Text = "Font Size :"
        '
        'txtcompanyfont
        '
        Me.txtcompanyfont.BackColor = System.Drawing.Color.White
        Me.txtcompanyfont.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtcompanyfont.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcompanyfont.Location = New System.Drawing.Point(354, 79)
        Me.txtcompanyfont.Name = "txtcompanyfont"
        Me.txtcompanyfont.Size = New System.Drawing.Size(96, 22)
        Me.txtcompanyfont.TabIndex = 166
        Me.txtcompanyfont.Text = "9"
        Me.txtcompanyfont.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtcompanyfoodfont
        '
        Me.txtcompanyfoodfont.BackColor = System.Drawing.Color.White
        Me.txtcompanyfoodfont.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcompanyfoodfont.Location = New System.Drawing.Point(354, 273)
        Me.txtcompanyfoodfont.Name = "txtcompanyfoodfont"
        Me.txtcompanyfoodfont.Size = New System.Drawing.Size(96, 22)
        Me.txtcompanyfoodfont.TabIndex = 165
        Me.txtcompanyfoodfont.Text = "9"
        Me.txtcompanyfoodfont.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtcompanygstfont
        '
        Me.txtcompanygstfont.BackColor = System.Drawing.Color.White
        Me.txtcompanygstfont.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcompanygstfont.Location = New System.Drawing.Point(354, 249)
        Me.txtcompanygstfont.Name = "txtcompanygstfont"
        Me.txtcompanygstfont.Size = New System.Drawing.Size(96, 22)
        Me.txtcompanygstfont.TabIndex = 164
        Me.txtcompanygstfont.Text = "9"
        Me.txtcompanygstfont.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtcompanywebsitefont
        '
        Me.txtcompanywebsitefont.BackColor = System.Drawing.Color.White
        Me.txtcompanywebsitefont.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcompanywebsitefont.Location = New System.Drawing.Point(354, 175)
        Me.txtcompanywebsitefont.Name = "txtcompanywebsitefont"
        Me.txtcompanywebsitefont.Size = New System.Drawing.Size(96, 22)
        Me.txtcompanywebsitefont.TabIndex = 163
        Me.txtcompanywebsitefont.Text = "9"
        Me.txtcompanywebsitefont.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtcompanymobfont
        '
        Me.txtcompanymobfont.BackColor = System.Drawing.Color.White
        Me.txtcompanymobfont.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcompanymobfont.Location = New System.Drawing.Point(354, 199)
        Me.txtcompanymobfont.Name = "txtcompanymobfont"
        Me.txtcompanymobfont.Size = New System.Drawing.Size(96, 22)
        Me.txtcompanymobfont.TabIndex = 162
        Me.txtcompanymobfont.Text = "9"
        Me.txtcompanymobfont.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtcompanydlnofont
        '
        Me.txtcompanydlnofont.BackColor = System.Drawing.Color.White
        Me.txtcompanydlnofont.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcompanydlnofont.Location = New System.Drawing.Point(354, 224)
        Me.txtcompanydlnofont.Name = "txtcompanydlnofont"
        Me.txtcompanydlnofont.Size = New System.Drawing.Size(96, 22)
        Me.txtcompanydlnofont.TabIndex = 161
        Me.txtcompanydlnofont.Text = "9"
        Me.txtcompanydlnofont.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtcompanyemailfont
        '
        Me.txtcompanyemailfont.BackColor = System.Drawing.Color.White
        Me.txtcompanyemailfont.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcompanyemailfont.Location = New System.Drawing.Point(354, 152)
        Me.txtcompanyemailfont.Name = "txtcompanyemailfont"
        Me.txtcompanyemailfont.Size = New System.Drawing.Size(96, 22)
        Me.txtcompanyemailfont.TabIndex = 160
        Me.txtcompanyemailfont.Text = "9"
        Me.txtcompanyemailfont.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtcompanyadd2fornt
        '
        Me.txtcompanyadd2fornt.BackColor = System.Drawing.Color.White
        Me.txtcompanyadd2fornt.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtcompanyadd2fornt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcompanyadd2fornt.Location = New System.Drawing.Point(354, 129)
        Me.txtcompanyadd2fornt.Name = "txtcompanyadd2fornt"
        Me.txtcompanyadd2fornt.Size = New System.Drawing.Size(96, 22)
        Me.txtcompanyadd2fornt.TabIndex = 159
        Me.txtcompanyadd2fornt.Text = "9"
        Me.txtcompanyadd2fornt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtcompanyadd1font
        '
        Me.txtcompanyadd1font.BackColor = System.Drawing.Color.White
        Me.txtcompanyadd1font.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtcompanyadd1font.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcompanyadd1font.Location = New System.Drawing.Point(354, 104)
        Me.txtcompanyadd1font.Name = "txtcompanyadd1font"
        Me.txtcompanyadd1font.Size = New System.Drawing.Size(96, 22)
        Me.txtcompanyadd1font.TabIndex = 158
        Me.txtcompanyadd1font.Text = "9"
        Me.txtcompanyadd1font.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtcompanyleftright
        '
        Me.txtcompanyleftright.BackColor = System.Drawing.Color.White
        Me.txtcompanyleftright.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtcompanyleftright.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcompanyleftright.Location = New System.Drawing.Point(452, 79)
        Me.txtcompanyleftright.Name = "txtcompanyleftright"
        Me.txtcompanyleftright.Size = New System.Drawing.Size(82, 22)
        Me.txtcompanyleftright.TabIndex = 176
        Me.txtcompanyleftright.Text = "0"
        '
        'txtcompanyfoodleftright
        '
        Me.txtcompanyfoodleftright.BackColor = System.Drawing.Color.White
        Me.txtcompanyfoodleftright.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcompanyfoodleftright.Location = New System.Drawing.Point(452, 273)
        Me.txtcompanyfoodleftright.Name = "txtcompanyfoodleftright"
        Me.txtcompanyfoodleftright.Size = New System.Drawing.Size(82, 22)
        Me.txtcompanyfoodleftright.TabIndex = 175
        Me.txtcompanyfoodleftright.Text = "0"
        '
        'txtcompanygstleftright
        '
        Me.txtcompanygstleftright.BackColor = System.Drawing.Color.White
        Me.txtcompanygstleftright.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcompanygstleftright.Location = New System.Drawing.Point(452, 249)
        Me.txtcompanygstleftright.Name = "txtcompanygstleftright"
        Me.txtcompanygstleftright.Size = New System.Drawing.Size(82, 22)
        Me.txtcompanygstleftright.TabIndex = 174
        Me.txtcompanygstleftright.Text = "0"
        '
        'txtcompanywebsiteleftright
        '
        Me.txtcompanywebsiteleftright.BackColor = System.Drawing.Color.White
        Me.txtcompanywebsiteleftright.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcompanywebsiteleftright.Location = New System.Drawing.Point(452, 175)
        Me.txtcompanywebsiteleftright.Name = "txtcompanywebsiteleftright"
        Me.txtcompanywebsiteleftright.Size = New System.Drawing.Size(82, 22)
        Me.txtcompanywebsiteleftright.TabIndex = 173
        Me.txtcompanywebsiteleftright.Text = "0"
        '
        'txtcompanymobleftright
        '
        Me.txtcompanymobleftright.BackColor = System.Drawing.Color.White
        Me.txtcompanymobleftright.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcompanymobleftright.Location = New System.Drawing.Point(452, 199)
        Me.txtcompanymobleftright.Name = "txtcompanymobleftright"
        Me.txtcompanymobleftright.Size = New System.Drawing.Size(82, 22)
        Me.txtcompanymobleftright.TabIndex = 172
        Me.txtcompanymobleftright.Text = "0"
        '
        'txtcompanydlnoleftright
        '
        Me.txtcompanydlnoleftright.BackColor = System.Drawing.Color.White
        Me.txtcompanydlnoleftright.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcompanydlnoleftright.Location = New System.Drawing.Point(452, 224)
        Me.txtcompanydlnoleftright.Name = "txtcompanydlnoleftright"
        Me.txtcompanydlnoleftright.Size = New System.Drawing.Size(82, 22)
        Me.txtcompanydlnoleftright.TabIndex = 171
        Me.txtcompanydlnoleftright.Text = "0"
        '
        'txtcompanyemailleftright
        '
        Me.txtcompanyemailleftright.BackColor = System.Drawing.Color.White
        Me.txtcompanyemailleftright.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcompanyemailleftright.Location = New System.Drawing.Point(452, 152)
        Me.txtcompanyemailleftright.Name = "txtcompanyemailleftright"
        Me.txtcompanyemailleftright.Size = New System.Drawing.Size(82, 22)
        Me.txtcompanyemailleftright.TabIndex = 170
        Me.txtcompanyemailleftright.Text = "0"
        '
        'txtcompanyadd2leftright
        '
        Me.txtcompanyadd2leftright.BackColor = System.Drawing.Color.White
        Me.txtcompanyadd2leftright.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtcompanyadd2leftright.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcompanyadd2leftright.Location = New System.Drawing.Point(452, 129)
        Me.txtcompanyadd2leftright.Name = "txtcompanyadd2leftright"
        Me.txtcompanyadd2leftright.Size = New System.Drawing.Size(82, 22)
        Me.txtcompanyadd2leftright.TabIndex = 169
        Me.txtcompanyadd2leftright.Text = "0"
        '
        'txtcompanyadd1leftright
        '
        Me.txtcompanyadd1leftright.BackColor = System.Drawing.Color.White
        Me.txtcompanyadd1leftright.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtcompanyadd1leftright.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcompanyadd1leftright.Location = New System.Drawing.Point(452, 104)
        Me.txtcompanyadd1leftright.Name = "txtcompanyadd1leftright"
        Me.txtcompanyadd1leftright.Size = New System.Drawing.Size(82, 22)
        Me.txtcompanyadd1leftright.TabIndex = 168
        Me.txtcompanyadd1leftright.Text = "0"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Maroon
        Me.Label8.Location = New System.Drawing.Point(454, 32)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 18)
        Me.Label8.TabIndex = 167
        Me.Label8.Text = "Left Right"
        '
        'txtcompanyupdown
        '
        Me.txtcompanyupdown.BackColor = System.Drawing.Color.White
        Me.txtcompanyupdown.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtcompanyupdown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcompanyupdown.Location = New System.Drawing.Point(537, 79)
        Me.txtcompanyupdown.Name = "txtcompanyupdown"
        Me.txtcompanyupdown.Size = New System.Drawing.Size(79, 22)
        Me.txtcompanyupdown.TabIndex = 186
        Me.txtcompanyupdown.Text = "0"
        '
        'txtcompanyfoodupdown
        '
        Me.txtcompanyfoodupdown.BackColor = System.Drawing.Color.White
        Me.txtcompanyfoodupdown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcompanyfoodupdown.Location = New System.Drawing.Point(537, 273)
        Me.txtcompanyfoodupdown.Name = "txtcompanyfoodupdown"
        Me.txtcompanyfoodupdown.Size = New System.Drawing.Size(79, 22)
        Me.txtcompanyfoodupdown.TabIndex = 185
        Me.txtcompanyfoodupdown.Text = "0"
        '
        'txtcompanygstnoupdown
        '
        Me.txtcompanygstnoupdown.BackColor = System.Drawing.Color.White
        Me.txtcompanygstnoupdown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcompanygstnoupdown.Location = New System.Drawing.Point(537, 249)
        Me.txtcompanygstnoupdown.Name = "txtcompanygstnoupdown"
        Me.txtcompanygstnoupdown.Size = New System.Drawing.Size(79, 22)
        Me.txtcompanygstnoupdown.TabIndex = 184
        Me.txtcompanygstnoupdown.Text = "0"
        '
        'txtcompanywebsiteupdown
        '
        Me.txtcompanywebsiteupdown.BackColor = System.Drawing.Color.White
        Me.txtcompanywebsiteupdown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcompanywebsiteupdown.Location = New System.Drawing.Point(537, 175)
        Me.txtcompanywebsiteupdown.Name = "txtcompanywebsiteupdown"
        Me.txtcompanywebsiteupdown.Size = New System.Drawing.Size(79, 22)
        Me.txtcompanywebsiteupdown.TabIndex = 183
        Me.txtcompanywebsiteupdown.Text = "0"
        '
        'txtcompanymobupdown
        '
        Me.txtcompanymobupdown.BackColor = System.Drawing.Color.White
        Me.txtcompanymobupdown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcompanymobupdown.Location = New System.Drawing.Point(537, 199)
        Me.txtcompanymobupdown.Name = "txtcompanymobupdown"
        Me.txtcompanymobupdown.Size = New System.Drawing.Size(79, 22)
        Me.txtcompanymobupdown.TabIndex = 182
        Me.txtcompanymobupdown.Text = "0"
        '
        'txtcompanydlnoupdown
        '
        Me.txtcompanydlnoupdown.BackColor = System.Drawing.Color.White
        Me.txtcompanydlnoupdown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcompanydlnoupdown.Location = New System.Drawing.Point(537, 224)
        Me.txtcompanydlnoupdown.Name = "txtcompanydlnoupdown"
        Me.txtcompanydlnoupdown.Size = New System.Drawing.Size(79, 22)
        Me.txtcompanydlnoupdown.TabIndex = 181
        Me.txtcompanydlnoupdown.Text = "0"
        '
        'txtcompanyemailupdown
        '
        Me.txtcompanyemailupdown.BackColor = System.Drawing.Color.White
        Me.txtcompanyemailupdown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcompanyemailupdown.Location = New System.Drawing.Point(537, 152)
        Me.txtcompanyemailupdown.Name = "txtcompanyemailupdown"
        Me.txtcompanyemailupdown.Size = New System.Drawing.Size(79, 22)
        Me.txtcompanyemailupdown.TabIndex = 180
        Me.txtcompanyemailupdown.Text = "0"
        '
        'txtcompanyadd2updown
        '
        Me.txtcompanyadd2updown.BackColor = System.Drawing.Color.White
        Me.txtcompanyadd2updown.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtcompanyadd2updown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcompanyadd2updown.Location = New System.Drawing.Point(537, 129)
        Me.txtcompanyadd2updown.Name = "txtcompanyadd2updown"
        Me.txtcompanyadd2updown.Size = New System.Drawing.Size(79, 22)
        Me.txtcompanyadd2updown.TabIndex = 179
        Me.txtcompanyadd2updown.Text = "0"
        '
        'txtcompanyadd1updown
        '
        Me.txtcompanyadd1updown.BackColor = System.Drawing.Color.White
        Me.txtcompanyadd1updown.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtcompanyadd1updown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcompanyadd1updown.Location = New System.Drawing.Point(537, 104)
        Me.txtcompanyadd1updown.Name = "txtcompanyadd1updown"
        Me.txtcompanyadd1updown.Size = New System.Drawing.Size(79, 22)
        Me.txtcompanyadd1updown.TabIndex = 178
        Me.txtcompanyadd1updown.Text = "0"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Maroon
        Me.Label9.Location = New System.Drawing.Point(539, 32)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(77, 18)
        Me.Label9.TabIndex = 177
        Me.Label9.Text = "Up Down"
        '
        'txtcompanyonoff
        '
        Me.txtcompanyonoff.BackColor = System.Drawing.Color.White
        Me.txtcompanyonoff.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtcompanyonoff.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcompanyonoff.Location = New System.Drawing.Point(618, 79)
        Me.txtcompanyonoff.Name = "txtcompanyonoff"
        Me.txtcompanyonoff.Size = New System.Drawing.Size(57, 22)
        Me.txtcompanyonoff.TabIndex = 196
        Me.txtcompanyonoff.Text = "1"
        Me.txtcompanyonoff.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtcompanyfoodnoff
        '
        Me.txtcompanyfoodnoff.BackColor = System.Drawing.Color.White
        Me.txtcompanyfoodnoff.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcompanyfoodnoff.Location = New System.Drawing.Point(618, 273)
        Me.txtcompanyfoodnoff.Name = "txtcompanyfoodnoff"
        Me.txtcompanyfoodnoff.Size = New System.Drawing.Size(57, 22)
        Me.txtcompanyfoodnoff.TabIndex = 195
        Me.txtcompanyfoodnoff.Text = "1"
        Me.txtcompanyfoodnoff.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtcompanygstonoff
        '
        Me.txtcompanygstonoff.BackColor = System.Drawing.Color.White
        Me.txtcompanygstonoff.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcompanygstonoff.Location = New System.Drawing.Point(618, 249)
        Me.txtcompanygstonoff.Name = "txtcompanygstonoff"
        Me.txtcompanygstonoff.Size = New System.Drawing.Size(57, 22)
        Me.txtcompanygstonoff.TabIndex = 194
        Me.txtcompanygstonoff.Text = "1"
        Me.txtcompanygstonoff.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtcompanywebsiteonoff
        '
        Me.txtcompanywebsiteonoff.BackColor = System.Drawing.Color.White
        Me.txtcompanywebsiteonoff.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcompanywebsiteonoff.Location = New System.Drawing.Point(618, 175)
        Me.txtcompanywebsiteonoff.Name = "txtcompanywebsiteonoff"
        Me.txtcompanywebsiteonoff.Size = New System.Drawing.Size(57, 22)
        Me.txtcompanywebsiteonoff.TabIndex = 193
        Me.txtcompanywebsiteonoff.Text = "1"
        Me.txtcompanywebsiteonoff.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtcompanymoboonoff
        '
        Me.txtcompanymoboonoff.BackColor = System.Drawing.Color.White
        Me.txtcompanymoboonoff.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcompanymoboonoff.Location = New System.Drawing.Point(618, 199)
        Me.txtcompanymoboonoff.Name = "txtcompanymoboonoff"
        Me.txtcompanymoboonoff.Size = New System.Drawing.Size(57, 22)
        Me.txtcompanymoboonoff.TabIndex = 192
        Me.txtcompanymoboonoff.Text = "1"
        Me.txtcompanymoboonoff.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtcompanydlnoonoff
        '
        Me.txtcompanydlnoonoff.BackColor = System.Drawing.Color.White
        Me.txtcompanydlnoonoff.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcompanydlnoonoff.Location = New System.Drawing.Point(618, 224)
        Me.txtcompanydlnoonoff.Name = "txtcompanydlnoonoff"
        Me.txtcompanydlnoonoff.Size = New System.Drawing.Size(57, 22)
        Me.txtcompanydlnoonoff.TabIndex = 191
        Me.txtcompanydlnoonoff.Text = "1"
        Me.txtcompanydlnoonoff.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtcompanyemailonoff
        '
        Me.txtcompanyemailonoff.BackColor = System.Drawing.Color.White
        Me.txtcompanyemailonoff.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcompanyemailonoff.Location = New System.Drawing.Point(618, 152)
        Me.txtcompanyemailonoff.Name = "txtcompanyemailonoff"
        Me.txtcompanyemailonoff.Size = New System.Drawing.Size(57, 22)
        Me.txtcompanyemailonoff.TabIndex = 190
        Me.txtcompanyemailonoff.Text = "1"
        Me.txtcompanyemailonoff.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtcompanyadd2onoff
        '
        Me.txtcompanyadd2onoff.BackColor = System.Drawing.Color.White
        Me.txtcompanyadd2onoff.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtcompanyadd2onoff.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcompanyadd2onoff.Location = New System.Drawing.Point(618, 129)
        Me.txtcompanyadd2onoff.Name = "txtcompanyadd2onoff"
        Me.txtcompanyadd2onoff.Size = New System.Drawing.Size(57, 22)
        Me.txtcompanyadd2onoff.TabIndex = 189
        Me.txtcompanyadd2onoff.Text = "1"
        Me.txtcompanyadd2onoff.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtcompanyadd1onoff
        '
        Me.txtcompanyadd1onoff.BackColor = System.Drawing.Color.White
        Me.txtcompanyadd1onoff.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtcompanyadd1onoff.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcompanyadd1onoff.Location = New System.Drawing.Point(618, 104)
        Me.txtcompanyadd1onoff.Name = "txtcompanyadd1onoff"
        Me.txtcompanyadd1onoff.Size = New System.Drawing.Size(57, 22)
        Me.txtcompanyadd1onoff.TabIndex = 188
        Me.txtcompanyadd1onoff.Text = "1"
        Me.txtcompanyadd1onoff.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Maroon
        Me.Label14.Location = New System.Drawing.Point(618, 32)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(55, 18)
        Me.Label14.TabIndex = 187
        Me.Label14.Text = "On off"
        '
        'txtprintheadonoff
        '
        Me.txtprintheadonoff.BackColor = System.Drawing.Color.White
        Me.txtprintheadonoff.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtprintheadonoff.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtprintheadonoff.Location = New System.Drawing.Point(618, 55)
        Me.txtprintheadonoff.Name = "txtprintheadonoff"
        Me.txtprintheadonoff.Size = New System.Drawing.Size(57, 22)
        Me.txtprintheadonoff.TabIndex = 202
        Me.txtprintheadonoff.Text = "1"
        Me.txtprintheadonoff.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtprintheadupdown
        '
        Me.txtprintheadupdown.BackColor = System.Drawing.Color.White
        Me.txtprintheadupdown.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtprintheadupdown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtprintheadupdown.Location = New System.Drawing.Point(537, 55)
        Me.txtprintheadupdown.Name = "txtprintheadupdown"
        Me.txtprintheadupdown.Size = New System.Drawing.Size(79, 22)
        Me.txtprintheadupdown.TabIndex = 201
        Me.txtprintheadupdown.Text = "0"
        '
        'txtprintheadmargine
        '
        Me.txtprintheadmargine.BackColor = System.Drawing.Color.White
        Me.txtprintheadmargine.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtprintheadmargine.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtprintheadmargine.Location = New System.Drawing.Point(452, 55)
        Me.txtprintheadmargine.Name = "txtprintheadmargine"
        Me.txtprintheadmargine.Size = New System.Drawing.Size(82, 22)
        Me.txtprintheadmargine.TabIndex = 200
        Me.txtprintheadmargine.Text = "0"
        '
        'txtprintheadfont
        '
        Me.txtprintheadfont.BackColor = System.Drawing.Color.White
        Me.txtprintheadfont.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtprintheadfont.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtprintheadfont.Location = New System.Drawing.Point(354, 55)
        Me.txtprintheadfont.Name = "txtprintheadfont"
        Me.txtprintheadfont.Size = New System.Drawing.Size(96, 22)
        Me.txtprintheadfont.TabIndex = 199
        Me.txtprintheadfont.Text = "9"
        Me.txtprintheadfont.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtprintheading
        '
        Me.txtprintheading.BackColor = System.Drawing.Color.White
        Me.txtprintheading.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtprintheading.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtprintheading.Location = New System.Drawing.Point(130, 55)
        Me.txtprintheading.Name = "txtprintheading"
        Me.txtprintheading.Size = New System.Drawing.Size(221, 22)
        Me.txtprintheading.TabIndex = 197
        Me.txtprintheading.Text = "TAX INVOICE"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(13, 55)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(105, 20)
        Me.Label15.TabIndex = 198
        Me.Label15.Text = "Print Heading"
        '
        'txtline1onoff
        '
        Me.txtline1onoff.BackColor = System.Drawing.Color.White
        Me.txtline1onoff.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtline1onoff.Location = New System.Drawing.Point(619, 298)
        Me.txtline1onoff.Name = "txtline1onoff"
        Me.txtline1onoff.Size = New System.Drawing.Size(57, 22)
        Me.txtline1onoff.TabIndex = 208
        Me.txtline1onoff.Text = "1"
        Me.txtline1onoff.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtline1updown
        '
        Me.txtline1updown.BackColor = System.Drawing.Color.White
        Me.txtline1updown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtline1updown.Location = New System.Drawing.Point(538, 298)
        Me.txtline1updown.Name = "txtline1updown"
        Me.txtline1updown.Size = New System.Drawing.Size(79, 22)
        Me.txtline1updown.TabIndex = 207
        Me.txtline1updown.Text = "0"
        '
        'txtline1leftright
        '
        Me.txtline1leftright.BackColor = System.Drawing.Color.White
        Me.txtline1leftright.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtline1leftright.Location = New System.Drawing.Point(453, 298)
        Me.txtline1leftright.Name = "txtline1leftright"
        Me.txtline1leftright.Size = New System.Drawing.Size(82, 22)
        Me.txtline1leftright.TabIndex = 206
        Me.txtline1leftright.Text = "0"
        '
        'txtline1font
        '
        Me.txtline1font.BackColor = System.Drawing.Color.White
        Me.txtline1font.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtline1font.Location = New System.Drawing.Point(355, 298)
        Me.txtline1font.Name = "txtline1font"
        Me.txtline1font.Size = New System.Drawing.Size(96, 22)
        Me.txtline1font.TabIndex = 205
        Me.txtline1font.Text = "9"
        Me.txtline1font.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(19, 300)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(58, 20)
        Me.Label16.TabIndex = 204
        Me.Label16.Text = "LINE 1"
        '
        'txtline1
        '
        Me.txtline1.BackColor = System.Drawing.Color.White
        Me.txtline1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtline1.Location = New System.Drawing.Point(131, 298)
        Me.txtline1.Name = "txtline1"
        Me.txtline1.Size = New System.Drawing.Size(221, 22)
        Me.txtline1.TabIndex = 203
        Me.txtline1.Text = "...................................................."
        '
        'txtline2onoff
        '
        Me.txtline2onoff.BackColor = System.Drawing.Color.White
        Me.txtline2onoff.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtline2onoff.Location = New System.Drawing.Point(618, 323)
        Me.txtline2onoff.Name = "txtline2onoff"
        Me.txtline2onoff.Size = New System.Drawing.Size(57, 22)
        Me.txtline2onoff.TabIndex = 214
        Me.txtline2onoff.Text = "1"
        Me.txtline2onoff.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtline2updown
        '
        Me.txtline2updown.BackColor = System.Drawing.Color.White
        Me.txtline2updown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtline2updown.Location = New System.Drawing.Point(537, 323)
        Me.txtline2updown.Name = "txtline2updown"
        Me.txtline2updown.Size = New System.Drawing.Size(79, 22)
        Me.txtline2updown.TabIndex = 213
        Me.txtline2updown.Text = "0"
        '
        'txtline2leftright
        '
        Me.txtline2leftright.BackColor = System.Drawing.Color.White
        Me.txtline2leftright.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtline2leftright.Location = New System.Drawing.Point(452, 323)
        Me.txtline2leftright.Name = "txtline2leftright"
        Me.txtline2leftright.Size = New System.Drawing.Size(82, 22)
        Me.txtline2leftright.TabIndex = 212
        Me.txtline2leftright.Text = "0"
        '
        'txtline2font
        '
        Me.txtline2font.BackColor = System.Drawing.Color.White
        Me.txtline2font.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtline2font.Location = New System.Drawing.Point(354, 323)
        Me.txtline2font.Name = "txtline2font"
        Me.txtline2font.Size = New System.Drawing.Size(96, 22)
        Me.txtline2font.TabIndex = 211
        Me.txtline2font.Text = "9"
        Me.txtline2font.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(18, 325)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(58, 20)
        Me.Label17.TabIndex = 210
        Me.Label17.Text = "LINE 2"
        '
        'txtline2
        '
        Me.txtline2.BackColor = System.Drawing.Color.White
        Me.txtline2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtline2.Location = New System.Drawing.Point(130, 323)
        Me.txtline2.Name = "txtline2"
        Me.txtline2.Size = New System.Drawing.Size(221, 22)
        Me.txtline2.TabIndex = 209
        Me.txtline2.Text = "...................................................."
        '
        'txtline3onoff
        '
        Me.txtline3onoff.BackColor = System.Drawing.Color.White
        Me.txtline3onoff.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtline3onoff.Location = New System.Drawing.Point(618, 347)
        Me.txtline3onoff.Name = "txtline3onoff"
        Me.txtline3onoff.Size = New System.Drawing.Size(57, 22)
        Me.txtline3onoff.TabIndex = 220
        Me.txtline3onoff.Text = "1"
        Me.txtline3onoff.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtline3updown
        '
        Me.txtline3updown.BackColor = System.Drawing.Color.White
        Me.txtline3updown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtline3updown.Location = New System.Drawing.Point(537, 347)
        Me.txtline3updown.Name = "txtline3updown"
        Me.txtline3updown.Size = New System.Drawing.Size(79, 22)
        Me.txtline3updown.TabIndex = 219
        Me.txtline3updown.Text = "0"
        '
        'txtline3leftright
        '
        Me.txtline3leftright.BackColor = System.Drawing.Color.White
        Me.txtline3leftright.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtline3leftright.Location = New System.Drawing.Point(452, 347)
        Me.txtline3leftright.Name = "txtline3leftright"
        Me.txtline3leftright.Size = New System.Drawing.Size(82, 22)
        Me.txtline3leftright.TabIndex = 218
        Me.txtline3leftright.Text = "0"
        '
        'txtline3font
        '
        Me.txtline3font.BackColor = System.Drawing.Color.White
        Me.txtline3font.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtline3font.Location = New System.Drawing.Point(354, 347)
        Me.txtline3font.Name = "txtline3font"
        Me.txtline3font.Size = New System.Drawing.Size(96, 22)
        Me.txtline3font.TabIndex = 217
        Me.txtline3font.Text = "9"
        Me.txtline3font.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(18, 349)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(58, 20)
        Me.Label18.TabIndex = 216
        Me.Label18.Text = "LINE 3"
        '
        'txtline3
        '
        Me.txtline3.BackColor = System.Drawing.Color.White
        Me.txtline3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtline3.Location = New System.Drawing.Point(130, 347)
        Me.txtline3.Name = "txtline3"
        Me.txtline3.Size = New System.Drawing.Size(221, 22)
        Me.txtline3.TabIndex = 215
        Me.txtline3.Text = "...................................................."
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.Yellow
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"DEFULT"})
        Me.ComboBox1.Location = New System.Drawing.Point(130, 4)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(111, 24)
        Me.ComboBox1.TabIndex = 221
        Me.ComboBox1.Text = "DEFULT"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(10, 6)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(130, 20)
        Me.RadioButton1.TabIndex = 222
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Select Format ."
        Me.RadioButton1.UseVisualStyleBackColor = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(18, 372)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(109, 18)
        Me.Label19.TabIndex = 223
        Me.Label19.Text = "ITEM HEADER"
        '
        'RichTextBox1itemheadname
        '
        Me.RichTextBox1itemheadname.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RichTextBox1itemheadname.Location = New System.Drawing.Point(130, 370)
        Me.RichTextBox1itemheadname.Name = "RichTextBox1itemheadname"
        Me.RichTextBox1itemheadname.Size = New System.Drawing.Size(546, 48)
        Me.RichTextBox1itemheadname.TabIndex = 224
        Me.RichTextBox1itemheadname.Text = resources.GetString("RichTextBox1itemheadname.Text")
        '
        'txtitemheadonoff
        '
        Me.txtitemheadonoff.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtitemheadonoff.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtitemheadonoff.Location = New System.Drawing.Point(618, 424)
        Me.txtitemheadonoff.Name = "txtitemheadonoff"
        Me.txtitemheadonoff.Size = New System.Drawing.Size(57, 22)
        Me.txtitemheadonoff.TabIndex = 228
        Me.txtitemheadonoff.Text = "1"
        Me.txtitemheadonoff.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtitemheadupdown
        '
        Me.txtitemheadupdown.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtitemheadupdown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtitemheadupdown.Location = New System.Drawing.Point(537, 424)
        Me.txtitemheadupdown.Name = "txtitemheadupdown"
        Me.txtitemheadupdown.Size = New System.Drawing.Size(79, 22)
        Me.txtitemheadupdown.TabIndex = 227
        Me.txtitemheadupdown.Text = "0"
        '
        'txtitemheadleftright
        '
        Me.txtitemheadleftright.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtitemheadleftright.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtitemheadleftright.Location = New System.Drawing.Point(452, 424)
        Me.txtitemheadleftright.Name = "txtitemheadleftright"
        Me.txtitemheadleftright.Size = New System.Drawing.Size(82, 22)
        Me.txtitemheadleftright.TabIndex = 226
        Me.txtitemheadleftright.Text = "0"
        '
        'txtitemheaderfontsize
        '
        Me.txtitemheaderfontsize.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtitemheaderfontsize.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtitemheaderfontsize.Location = New System.Drawing.Point(354, 424)
        Me.txtitemheaderfontsize.Name = "txtitemheaderfontsize"
        Me.txtitemheaderfontsize.Size = New System.Drawing.Size(96, 22)
        Me.txtitemheaderfontsize.TabIndex = 225
        Me.txtitemheaderfontsize.Text = "9"
        Me.txtitemheaderfontsize.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Controls.Add(Me.TextBox4)
        Me.GroupBox1.Controls.Add(Me.TextBox5)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.TextBox6)
        Me.GroupBox1.Controls.Add(Me.TextBox7)
        Me.GroupBox1.Controls.Add(Me.TextBox8)
        Me.GroupBox1.Controls.Add(Me.TextBox9)
        Me.GroupBox1.Controls.Add(Me.TextBox10)
        Me.GroupBox1.Controls.Add(Me.TextBox11)
        Me.GroupBox1.Controls.Add(Me.TextBox12)
        Me.GroupBox1.Controls.Add(Me.TextBox13)
        Me.GroupBox1.Controls.Add(Me.TextBox14)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.TextBox15)
        Me.GroupBox1.Controls.Add(Me.TextBox16)
        Me.GroupBox1.Controls.Add(Me.TextBox17)
        Me.GroupBox1.Controls.Add(Me.TextBox18)
        Me.GroupBox1.Controls.Add(Me.TextBox19)
        Me.GroupBox1.Controls.Add(Me.TextBox20)
        Me.GroupBox1.Controls.Add(Me.TextBox21)
        Me.GroupBox1.Controls.Add(Me.TextBox22)
        Me.GroupBox1.Controls.Add(Me.TextBox23)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.TextBox24)
        Me.GroupBox1.Controls.Add(Me.TextBox25)
        Me.GroupBox1.Controls.Add(Me.TextBox26)
        Me.GroupBox1.Controls.Add(Me.TextBox27)
        Me.GroupBox1.Controls.Add(Me.TextBox28)
        Me.GroupBox1.Controls.Add(Me.TextBox29)
        Me.GroupBox1.Controls.Add(Me.TextBox30)
        Me.GroupBox1.Controls.Add(Me.TextBox31)
        Me.GroupBox1.Controls.Add(Me.TextBox32)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.TextBox33)
        Me.GroupBox1.Controls.Add(Me.TextBox34)
        Me.GroupBox1.Controls.Add(Me.TextBox35)
        Me.GroupBox1.Controls.Add(Me.TextBox36)
        Me.GroupBox1.Controls.Add(Me.TextBox37)
        Me.GroupBox1.Controls.Add(Me.TextBox38)
        Me.GroupBox1.Controls.Add(Me.TextBox39)
        Me.GroupBox1.Controls.Add(Me.TextBox40)
        Me.GroupBox1.Controls.Add(Me.TextBox41)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.TextBox42)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.TextBox43)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.TextBox44)
        Me.GroupBox1.Controls.Add(Me.TextBox45)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.TextBox46)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.TextBox47)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.TextBox48)
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.TextBox49)
        Me.GroupBox1.Controls.Add(Me.TextBox50)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(680, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(614, 416)
        Me.GroupBox1.TabIndex = 229
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Customer Print Title ...."
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(529, 51)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(57, 22)
        Me.TextBox1.TabIndex = 267
        Me.TextBox1.Text = "1"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.White
        Me.TextBox2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(448, 51)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(79, 22)
        Me.TextBox2.TabIndex = 266
        Me.TextBox2.Text = "0"
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.White
        Me.TextBox3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(363, 51)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(82, 22)
        Me.TextBox3.TabIndex = 265
        Me.TextBox3.Text = "0"
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.White
        Me.TextBox4.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(265, 51)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(96, 22)
        Me.TextBox4.TabIndex = 264
        Me.TextBox4.Text = "9"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.White
        Me.TextBox5.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(124, 51)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(139, 22)
        Me.TextBox5.TabIndex = 262
        Me.TextBox5.Text = "PARTY DETAILS"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(7, 51)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(105, 20)
        Me.Label20.TabIndex = 263
        Me.Label20.Text = "Print Heading"
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.White
        Me.TextBox6.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(529, 75)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(57, 22)
        Me.TextBox6.TabIndex = 261
        Me.TextBox6.Text = "1"
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.White
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(529, 269)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(57, 22)
        Me.TextBox7.TabIndex = 260
        Me.TextBox7.Text = "1"
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.White
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(529, 245)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(57, 22)
        Me.TextBox8.TabIndex = 259
        Me.TextBox8.Text = "1"
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.White
        Me.TextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(529, 171)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(57, 22)
        Me.TextBox9.TabIndex = 258
        Me.TextBox9.Text = "1"
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.Color.White
        Me.TextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(529, 195)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(57, 22)
        Me.TextBox10.TabIndex = 257
        Me.TextBox10.Text = "1"
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.Color.White
        Me.TextBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(529, 220)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(57, 22)
        Me.TextBox11.TabIndex = 256
        Me.TextBox11.Text = "1"
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.Color.White
        Me.TextBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.Location = New System.Drawing.Point(529, 148)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(57, 22)
        Me.TextBox12.TabIndex = 255
        Me.TextBox12.Text = "1"
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.Color.White
        Me.TextBox13.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(529, 125)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(57, 22)
        Me.TextBox13.TabIndex = 254
        Me.TextBox13.Text = "1"
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.Color.White
        Me.TextBox14.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(529, 100)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(57, 22)
        Me.TextBox14.TabIndex = 253
        Me.TextBox14.Text = "1"
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Maroon
        Me.Label21.Location = New System.Drawing.Point(529, 28)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(55, 18)
        Me.Label21.TabIndex = 252
        Me.Label21.Text = "On off"
        '
        'TextBox15
        '
        Me.TextBox15.BackColor = System.Drawing.Color.White
        Me.TextBox15.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox15.Location = New System.Drawing.Point(448, 75)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(79, 22)
        Me.TextBox15.TabIndex = 251
        Me.TextBox15.Text = "0"
        '
        'TextBox16
        '
        Me.TextBox16.BackColor = System.Drawing.Color.White
        Me.TextBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox16.Location = New System.Drawing.Point(448, 269)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(79, 22)
        Me.TextBox16.TabIndex = 250
        Me.TextBox16.Text = "0"
        '
        'TextBox17
        '
        Me.TextBox17.BackColor = System.Drawing.Color.White
        Me.TextBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17.Location = New System.Drawing.Point(448, 245)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(79, 22)
        Me.TextBox17.TabIndex = 249
        Me.TextBox17.Text = "0"
        '
        'TextBox18
        '
        Me.TextBox18.BackColor = System.Drawing.Color.White
        Me.TextBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox18.Location = New System.Drawing.Point(448, 171)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(79, 22)
        Me.TextBox18.TabIndex = 248
        Me.TextBox18.Text = "0"
        '
        'TextBox19
        '
        Me.TextBox19.BackColor = System.Drawing.Color.White
        Me.TextBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox19.Location = New System.Drawing.Point(448, 195)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(79, 22)
        Me.TextBox19.TabIndex = 247
        Me.TextBox19.Text = "0"
        '
        'TextBox20
        '
        Me.TextBox20.BackColor = System.Drawing.Color.White
        Me.TextBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox20.Location = New System.Drawing.Point(448, 220)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(79, 22)
        Me.TextBox20.TabIndex = 246
        Me.TextBox20.Text = "0"
        '
        'TextBox21
        '
        Me.TextBox21.BackColor = System.Drawing.Color.White
        Me.TextBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox21.Location = New System.Drawing.Point(448, 148)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(79, 22)
        Me.TextBox21.TabIndex = 245
        Me.TextBox21.Text = "0"
        '
        'TextBox22
        '
        Me.TextBox22.BackColor = System.Drawing.Color.White
        Me.TextBox22.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox22.Location = New System.Drawing.Point(448, 125)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(79, 22)
        Me.TextBox22.TabIndex = 244
        Me.TextBox22.Text = "0"
        '
        'TextBox23
        '
        Me.TextBox23.BackColor = System.Drawing.Color.White
        Me.TextBox23.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox23.Location = New System.Drawing.Point(448, 100)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(79, 22)
        Me.TextBox23.TabIndex = 243
        Me.TextBox23.Text = "0"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Maroon
        Me.Label22.Location = New System.Drawing.Point(450, 28)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(77, 18)
        Me.Label22.TabIndex = 242
        Me.Label22.Text = "Up Down"
        '
        'TextBox24
        '
        Me.TextBox24.BackColor = System.Drawing.Color.White
        Me.TextBox24.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox24.Location = New System.Drawing.Point(363, 75)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(82, 22)
        Me.TextBox24.TabIndex = 241
        Me.TextBox24.Text = "0"
        '
        'TextBox25
        '
        Me.TextBox25.BackColor = System.Drawing.Color.White
        Me.TextBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox25.Location = New System.Drawing.Point(363, 269)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(82, 22)
        Me.TextBox25.TabIndex = 240
        Me.TextBox25.Text = "0"
        '
        'TextBox26
        '
        Me.TextBox26.BackColor = System.Drawing.Color.White
        Me.TextBox26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox26.Location = New System.Drawing.Point(363, 245)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(82, 22)
        Me.TextBox26.TabIndex = 239
        Me.TextBox26.Text = "0"
        '
        'TextBox27
        '
        Me.TextBox27.BackColor = System.Drawing.Color.White
        Me.TextBox27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox27.Location = New System.Drawing.Point(363, 171)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(82, 22)
        Me.TextBox27.TabIndex = 238
        Me.TextBox27.Text = "0"
        '
        'TextBox28
        '
        Me.TextBox28.BackColor = System.Drawing.Color.White
        Me.TextBox28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox28.Location = New System.Drawing.Point(363, 195)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(82, 22)
        Me.TextBox28.TabIndex = 237
        Me.TextBox28.Text = "0"
        '
        'TextBox29
        '
        Me.TextBox29.BackColor = System.Drawing.Color.White
        Me.TextBox29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox29.Location = New System.Drawing.Point(363, 220)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(82, 22)
        Me.TextBox29.TabIndex = 236
        Me.TextBox29.Text = "0"
        '
        'TextBox30
        '
        Me.TextBox30.BackColor = System.Drawing.Color.White
        Me.TextBox30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox30.Location = New System.Drawing.Point(363, 148)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(82, 22)
        Me.TextBox30.TabIndex = 235
        Me.TextBox30.Text = "0"
        '
        'TextBox31
        '
        Me.TextBox31.BackColor = System.Drawing.Color.White
        Me.TextBox31.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox31.Location = New System.Drawing.Point(363, 125)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(82, 22)
        Me.TextBox31.TabIndex = 234
        Me.TextBox31.Text = "0"
        '
        'TextBox32
        '
        Me.TextBox32.BackColor = System.Drawing.Color.White
        Me.TextBox32.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox32.Location = New System.Drawing.Point(363, 100)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(82, 22)
        Me.TextBox32.TabIndex = 233
        Me.TextBox32.Text = "0"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Maroon
        Me.Label23.Location = New System.Drawing.Point(365, 28)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(80, 18)
        Me.Label23.TabIndex = 232
        Me.Label23.Text = "Left Right"
        '
        'TextBox33
        '
        Me.TextBox33.BackColor = System.Drawing.Color.White
        Me.TextBox33.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox33.Location = New System.Drawing.Point(265, 75)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(96, 22)
        Me.TextBox33.TabIndex = 231
        Me.TextBox33.Text = "9"
        Me.TextBox33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox34
        '
        Me.TextBox34.BackColor = System.Drawing.Color.White
        Me.TextBox34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox34.Location = New System.Drawing.Point(265, 269)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(96, 22)
        Me.TextBox34.TabIndex = 230
        Me.TextBox34.Text = "9"
        Me.TextBox34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox35
        '
        Me.TextBox35.BackColor = System.Drawing.Color.White
        Me.TextBox35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox35.Location = New System.Drawing.Point(265, 245)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(96, 22)
        Me.TextBox35.TabIndex = 229
        Me.TextBox35.Text = "9"
        Me.TextBox35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox36
        '
        Me.TextBox36.BackColor = System.Drawing.Color.White
        Me.TextBox36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox36.Location = New System.Drawing.Point(265, 171)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(96, 22)
        Me.TextBox36.TabIndex = 228
        Me.TextBox36.Text = "9"
        Me.TextBox36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox37
        '
        Me.TextBox37.BackColor = System.Drawing.Color.White
        Me.TextBox37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox37.Location = New System.Drawing.Point(265, 195)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(96, 22)
        Me.TextBox37.TabIndex = 227
        Me.TextBox37.Text = "9"
        Me.TextBox37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox38
        '
        Me.TextBox38.BackColor = System.Drawing.Color.White
        Me.TextBox38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox38.Location = New System.Drawing.Point(265, 220)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(96, 22)
        Me.TextBox38.TabIndex = 226
        Me.TextBox38.Text = "9"
        Me.TextBox38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox39
        '
        Me.TextBox39.BackColor = System.Drawing.Color.White
        Me.TextBox39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox39.Location = New System.Drawing.Point(265, 148)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(96, 22)
        Me.TextBox39.TabIndex = 225
        Me.TextBox39.Text = "9"
        Me.TextBox39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox40
        '
        Me.TextBox40.BackColor = System.Drawing.Color.White
        Me.TextBox40.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox40.Location = New System.Drawing.Point(265, 125)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(96, 22)
        Me.TextBox40.TabIndex = 224
        Me.TextBox40.Text = "9"
        Me.TextBox40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox41
        '
        Me.TextBox41.BackColor = System.Drawing.Color.White
        Me.TextBox41.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox41.Location = New System.Drawing.Point(265, 100)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(96, 22)
        Me.TextBox41.TabIndex = 223
        Me.TextBox41.Text = "9"
        Me.TextBox41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Maroon
        Me.Label24.Location = New System.Drawing.Point(267, 28)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(90, 18)
        Me.Label24.TabIndex = 222
        Me.Label24.Text = "Font Size :"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Maroon
        Me.Label25.Location = New System.Drawing.Point(120, 26)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(107, 20)
        Me.Label25.TabIndex = 221
        Me.Label25.Text = "Print Name :"
        '
        'TextBox42
        '
        Me.TextBox42.BackColor = System.Drawing.Color.White
        Me.TextBox42.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox42.Location = New System.Drawing.Point(124, 75)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(139, 22)
        Me.TextBox42.TabIndex = 219
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(7, 75)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(111, 20)
        Me.Label26.TabIndex = 220
        Me.Label26.Text = "Customer Title"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(12, 271)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(95, 20)
        Me.Label27.TabIndex = 218
        Me.Label27.Text = "FOOD L.NO"
        '
        'TextBox43
        '
        Me.TextBox43.BackColor = System.Drawing.Color.White
        Me.TextBox43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox43.Location = New System.Drawing.Point(124, 269)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(139, 22)
        Me.TextBox43.TabIndex = 217
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(10, 247)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(66, 20)
        Me.Label28.TabIndex = 216
        Me.Label28.Text = "GST No"
        '
        'TextBox44
        '
        Me.TextBox44.BackColor = System.Drawing.Color.White
        Me.TextBox44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox44.Location = New System.Drawing.Point(124, 245)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(139, 22)
        Me.TextBox44.TabIndex = 215
        '
        'TextBox45
        '
        Me.TextBox45.BackColor = System.Drawing.Color.White
        Me.TextBox45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox45.Location = New System.Drawing.Point(124, 171)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(139, 22)
        Me.TextBox45.TabIndex = 214
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(8, 198)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(79, 20)
        Me.Label29.TabIndex = 213
        Me.Label29.Text = "Mobile No"
        '
        'TextBox46
        '
        Me.TextBox46.BackColor = System.Drawing.Color.White
        Me.TextBox46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox46.Location = New System.Drawing.Point(124, 195)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(139, 22)
        Me.TextBox46.TabIndex = 212
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(10, 220)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(54, 20)
        Me.Label30.TabIndex = 211
        Me.Label30.Text = "DL No"
        '
        'TextBox47
        '
        Me.TextBox47.BackColor = System.Drawing.Color.White
        Me.TextBox47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox47.Location = New System.Drawing.Point(124, 220)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(139, 22)
        Me.TextBox47.TabIndex = 210
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(7, 174)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(74, 20)
        Me.Label31.TabIndex = 209
        Me.Label31.Text = "Web Site"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(7, 149)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(72, 20)
        Me.Label32.TabIndex = 208
        Me.Label32.Text = "Email id :"
        '
        'TextBox48
        '
        Me.TextBox48.BackColor = System.Drawing.Color.White
        Me.TextBox48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox48.Location = New System.Drawing.Point(124, 148)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(139, 22)
        Me.TextBox48.TabIndex = 207
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(7, 125)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(90, 20)
        Me.Label33.TabIndex = 206
        Me.Label33.Text = "Address-2 :"
        '
        'TextBox49
        '
        Me.TextBox49.BackColor = System.Drawing.Color.White
        Me.TextBox49.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox49.Location = New System.Drawing.Point(124, 125)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(139, 22)
        Me.TextBox49.TabIndex = 204
        '
        'TextBox50
        '
        Me.TextBox50.BackColor = System.Drawing.Color.White
        Me.TextBox50.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox50.Location = New System.Drawing.Point(124, 100)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(139, 22)
        Me.TextBox50.TabIndex = 203
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(7, 100)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(90, 20)
        Me.Label34.TabIndex = 205
        Me.Label34.Text = "Address-1 :"
        '
        'accountworkprintsetup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LavenderBlush
        Me.ClientSize = New System.Drawing.Size(1306, 509)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.txtitemheadonoff)
        Me.Controls.Add(Me.txtitemheadupdown)
        Me.Controls.Add(Me.txtitemheadleftright)
        Me.Controls.Add(Me.txtitemheaderfontsize)
        Me.Controls.Add(Me.RichTextBox1itemheadname)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.txtline3onoff)
        Me.Controls.Add(Me.txtline3updown)
        Me.Controls.Add(Me.txtline3leftright)
        Me.Controls.Add(Me.txtline3font)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.txtline3)
        Me.Controls.Add(Me.txtline2onoff)
        Me.Controls.Add(Me.txtline2updown)
        Me.Controls.Add(Me.txtline2leftright)
        Me.Controls.Add(Me.txtline2font)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.txtline2)
        Me.Controls.Add(Me.txtline1onoff)
        Me.Controls.Add(Me.txtline1updown)
        Me.Controls.Add(Me.txtline1leftright)
        Me.Controls.Add(Me.txtline1font)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.txtline1)
        Me.Controls.Add(Me.txtprintheadonoff)
        Me.Controls.Add(Me.txtprintheadupdown)
        Me.Controls.Add(Me.txtprintheadmargine)
        Me.Controls.Add(Me.txtprintheadfont)
        Me.Controls.Add(Me.txtprintheading)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.txtcompanyonoff)
        Me.Controls.Add(Me.txtcompanyfoodnoff)
        Me.Controls.Add(Me.txtcompanygstonoff)
        Me.Controls.Add(Me.txtcompanywebsiteonoff)
        Me.Controls.Add(Me.txtcompanymoboonoff)
        Me.Controls.Add(Me.txtcompanydlnoonoff)
        Me.Controls.Add(Me.txtcompanyemailonoff)
        Me.Controls.Add(Me.txtcompanyadd2onoff)
        Me.Controls.Add(Me.txtcompanyadd1onoff)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.txtcompanyupdown)
        Me.Controls.Add(Me.txtcompanyfoodupdown)
        Me.Controls.Add(Me.txtcompanygstnoupdown)
        Me.Controls.Add(Me.txtcompanywebsiteupdown)
        Me.Controls.Add(Me.txtcompanymobupdown)
        Me.Controls.Add(Me.txtcompanydlnoupdown)
        Me.Controls.Add(Me.txtcompanyemailupdown)
        Me.Controls.Add(Me.txtcompanyadd2updown)
        Me.Controls.Add(Me.txtcompanyadd1updown)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtcompanyleftright)
        Me.Controls.Add(Me.txtcompanyfoodleftright)
        Me.Controls.Add(Me.txtcompanygstleftright)
        Me.Controls.Add(Me.txtcompanywebsiteleftright)
        Me.Controls.Add(Me.txtcompanymobleftright)
        Me.Controls.Add(Me.txtcompanydlnoleftright)
        Me.Controls.Add(Me.txtcompanyemailleftright)
        Me.Controls.Add(Me.txtcompanyadd2leftright)
        Me.Controls.Add(Me.txtcompanyadd1leftright)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtcompanyfont)
        Me.Controls.Add(Me.txtcompanyfoodfont)
        Me.Controls.Add(Me.txtcompanygstfont)
        Me.Controls.Add(Me.txtcompanywebsitefont)
        Me.Controls.Add(Me.txtcompanymobfont)
        Me.Controls.Add(Me.txtcompanydlnofont)
        Me.Controls.Add(Me.txtcompanyemailfont)
        Me.Controls.Add(Me.txtcompanyadd2fornt)
        Me.Controls.Add(Me.txtcompanyadd1font)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btncencelroom)
        Me.Controls.Add(Me.txtcompanyname)
        Me.Controls.Add(Me.tortanix)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtcompanyfoodlno)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtcompanygstno)
        Me.Controls.Add(Me.txtcompanywebsite)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txtcompanymobno)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtcompanydlno)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtcompanyemail)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtcompanyadd2)
        Me.Controls.Add(Me.txtcompanyadd1)
        Me.Controls.Add(Me.Label5)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "accountworkprintsetup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "accountworkprintsetup"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
