<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class drivername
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
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.DateTimePicker2exp = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1essu = New System.Windows.Forms.DateTimePicker()
        Me.txtvanname = New System.Windows.Forms.ComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtmob2 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtmob1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtremarks = New System.Windows.Forms.TextBox()
        Me.txtdlno = New System.Windows.Forms.TextBox()
        Me.txtdriveridno = New System.Windows.Forms.TextBox()
        Me.txtaddres1 = New System.Windows.Forms.TextBox()
        Me.txtdrivername = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.cmbdrivername = New System.Windows.Forms.ComboBox()
        Me.cmbvanedit = New System.Windows.Forms.ComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.datetime2dateexpiryedit = New System.Windows.Forms.DateTimePicker()
        Me.datetime1dateissueedit = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtmob2edit = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtmob1edit = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtremarksedit = New System.Windows.Forms.TextBox()
        Me.txtdlnoedit = New System.Windows.Forms.TextBox()
        Me.txtdriveriidedit = New System.Windows.Forms.TextBox()
        Me.txtaddressedit = New System.Windows.Forms.TextBox()
        Me.txtdrivernameedit = New System.Windows.Forms.TextBox()
        Me.btncancel = New System.Windows.Forms.Button()
        Me.btnedit = New System.Windows.Forms.Button()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.txtdriveriddelete = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.cmbdriverdelete = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.DataGridView1drivername = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.DataGridView1drivername, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(1, -1)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(561, 373)
        Me.TabControl1.TabIndex = 16
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.DateTimePicker2exp)
        Me.TabPage1.Controls.Add(Me.DateTimePicker1essu)
        Me.TabPage1.Controls.Add(Me.txtvanname)
        Me.TabPage1.Controls.Add(Me.Label21)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.Label19)
        Me.TabPage1.Controls.Add(Me.txtmob2)
        Me.TabPage1.Controls.Add(Me.Label18)
        Me.TabPage1.Controls.Add(Me.txtmob1)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.txtremarks)
        Me.TabPage1.Controls.Add(Me.txtdlno)
        Me.TabPage1.Controls.Add(Me.txtdriveridno)
        Me.TabPage1.Controls.Add(Me.txtaddres1)
        Me.TabPage1.Controls.Add(Me.txtdrivername)
        Me.TabPage1.Location = New System.Drawing.Point(4, 27)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(553, 342)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "New Driver Entry"
        '
        'DateTimePicker2exp
        '
        Me.DateTimePicker2exp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2exp.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2exp.Location = New System.Drawing.Point(136, 159)
        Me.DateTimePicker2exp.Margin = New System.Windows.Forms.Padding(4)
        Me.DateTimePicker2exp.Name = "DateTimePicker2exp"
        Me.DateTimePicker2exp.Size = New System.Drawing.Size(103, 22)
        Me.DateTimePicker2exp.TabIndex = 6
        '
        'DateTimePicker1essu
        '
        Me.DateTimePicker1essu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1essu.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1essu.Location = New System.Drawing.Point(136, 130)
        Me.DateTimePicker1essu.Margin = New System.Windows.Forms.Padding(4)
        Me.DateTimePicker1essu.Name = "DateTimePicker1essu"
        Me.DateTimePicker1essu.Size = New System.Drawing.Size(103, 22)
        Me.DateTimePicker1essu.TabIndex = 5
        '
        'txtvanname
        '
        Me.txtvanname.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvanname.FormattingEnabled = True
        Me.txtvanname.Location = New System.Drawing.Point(132, 249)
        Me.txtvanname.Name = "txtvanname"
        Me.txtvanname.Size = New System.Drawing.Size(274, 24)
        Me.txtvanname.TabIndex = 10
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(48, 252)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(81, 18)
        Me.Label21.TabIndex = 33
        Me.Label21.Text = "Use Van :"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(45, 189)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(86, 18)
        Me.Label14.TabIndex = 23
        Me.Label14.Text = "Remarks :"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(29, 162)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(104, 18)
        Me.Label12.TabIndex = 20
        Me.Label12.Text = "Expiry Date :"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(35, 132)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(98, 18)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "Issue Date :"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(253, 220)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(18, 18)
        Me.Label19.TabIndex = 18
        Me.Label19.Text = "+"
        '
        'txtmob2
        '
        Me.txtmob2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtmob2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtmob2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmob2.Location = New System.Drawing.Point(274, 216)
        Me.txtmob2.Name = "txtmob2"
        Me.txtmob2.Size = New System.Drawing.Size(131, 22)
        Me.txtmob2.TabIndex = 9
        Me.txtmob2.Text = "0"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(81, 220)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(46, 18)
        Me.Label18.TabIndex = 15
        Me.Label18.Text = "Mob:"
        '
        'txtmob1
        '
        Me.txtmob1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtmob1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtmob1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmob1.Location = New System.Drawing.Point(132, 217)
        Me.txtmob1.Name = "txtmob1"
        Me.txtmob1.Size = New System.Drawing.Size(120, 22)
        Me.txtmob1.TabIndex = 8
        Me.txtmob1.Text = "0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(76, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 18)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "ID NO"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(69, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(62, 18)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Name :"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button2.Location = New System.Drawing.Point(441, 302)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(90, 34)
        Me.Button2.TabIndex = 12
        Me.Button2.Text = "CANCEL"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(57, 76)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(74, 18)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Address:"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(338, 302)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(88, 34)
        Me.Button1.TabIndex = 11
        Me.Button1.Text = "DONE"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(70, 102)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(61, 18)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Dl No :"
        '
        'txtremarks
        '
        Me.txtremarks.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtremarks.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtremarks.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtremarks.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtremarks.Location = New System.Drawing.Point(136, 187)
        Me.txtremarks.Name = "txtremarks"
        Me.txtremarks.Size = New System.Drawing.Size(269, 22)
        Me.txtremarks.TabIndex = 7
        Me.txtremarks.Text = "0"
        '
        'txtdlno
        '
        Me.txtdlno.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtdlno.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtdlno.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtdlno.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdlno.Location = New System.Drawing.Point(135, 100)
        Me.txtdlno.Name = "txtdlno"
        Me.txtdlno.Size = New System.Drawing.Size(159, 22)
        Me.txtdlno.TabIndex = 4
        Me.txtdlno.Text = "0"
        '
        'txtdriveridno
        '
        Me.txtdriveridno.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtdriveridno.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtdriveridno.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdriveridno.Location = New System.Drawing.Point(135, 12)
        Me.txtdriveridno.Name = "txtdriveridno"
        Me.txtdriveridno.Size = New System.Drawing.Size(79, 22)
        Me.txtdriveridno.TabIndex = 1
        Me.txtdriveridno.Text = "0"
        '
        'txtaddres1
        '
        Me.txtaddres1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtaddres1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtaddres1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtaddres1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtaddres1.Location = New System.Drawing.Point(135, 74)
        Me.txtaddres1.Name = "txtaddres1"
        Me.txtaddres1.Size = New System.Drawing.Size(270, 22)
        Me.txtaddres1.TabIndex = 3
        Me.txtaddres1.Text = "NO ANY"
        '
        'txtdrivername
        '
        Me.txtdrivername.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtdrivername.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtdrivername.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtdrivername.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdrivername.Location = New System.Drawing.Point(135, 43)
        Me.txtdrivername.Name = "txtdrivername"
        Me.txtdrivername.Size = New System.Drawing.Size(270, 22)
        Me.txtdrivername.TabIndex = 2
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabPage2.Controls.Add(Me.Label23)
        Me.TabPage2.Controls.Add(Me.cmbdrivername)
        Me.TabPage2.Controls.Add(Me.cmbvanedit)
        Me.TabPage2.Controls.Add(Me.Label22)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.datetime2dateexpiryedit)
        Me.TabPage2.Controls.Add(Me.datetime1dateissueedit)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.txtmob2edit)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.txtmob1edit)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.Label20)
        Me.TabPage2.Controls.Add(Me.txtremarksedit)
        Me.TabPage2.Controls.Add(Me.txtdlnoedit)
        Me.TabPage2.Controls.Add(Me.txtdriveriidedit)
        Me.TabPage2.Controls.Add(Me.txtaddressedit)
        Me.TabPage2.Controls.Add(Me.txtdrivernameedit)
        Me.TabPage2.Controls.Add(Me.btncancel)
        Me.TabPage2.Controls.Add(Me.btnedit)
        Me.TabPage2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage2.Location = New System.Drawing.Point(4, 27)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(553, 342)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Edit  >"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(31, 4)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(95, 18)
        Me.Label23.TabIndex = 45
        Me.Label23.Text = "Search By :"
        '
        'cmbdrivername
        '
        Me.cmbdrivername.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbdrivername.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbdrivername.FormattingEnabled = True
        Me.cmbdrivername.Location = New System.Drawing.Point(130, 1)
        Me.cmbdrivername.Name = "cmbdrivername"
        Me.cmbdrivername.Size = New System.Drawing.Size(270, 24)
        Me.cmbdrivername.TabIndex = 1
        Me.cmbdrivername.Text = "search Driver Name Pls Click"
        '
        'cmbvanedit
        '
        Me.cmbvanedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbvanedit.FormattingEnabled = True
        Me.cmbvanedit.Location = New System.Drawing.Point(125, 263)
        Me.cmbvanedit.Name = "cmbvanedit"
        Me.cmbvanedit.Size = New System.Drawing.Size(274, 24)
        Me.cmbvanedit.TabIndex = 11
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(41, 265)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(81, 18)
        Me.Label22.TabIndex = 43
        Me.Label22.Text = "Use Van :"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(43, 200)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(81, 18)
        Me.Label5.TabIndex = 41
        Me.Label5.Text = "Remarks:"
        '
        'datetime2dateexpiryedit
        '
        Me.datetime2dateexpiryedit.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.datetime2dateexpiryedit.Location = New System.Drawing.Point(129, 169)
        Me.datetime2dateexpiryedit.Name = "datetime2dateexpiryedit"
        Me.datetime2dateexpiryedit.Size = New System.Drawing.Size(115, 26)
        Me.datetime2dateexpiryedit.TabIndex = 7
        Me.datetime2dateexpiryedit.Value = New Date(2015, 9, 11, 6, 12, 11, 0)
        '
        'datetime1dateissueedit
        '
        Me.datetime1dateissueedit.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.datetime1dateissueedit.Location = New System.Drawing.Point(130, 139)
        Me.datetime1dateissueedit.Name = "datetime1dateissueedit"
        Me.datetime1dateissueedit.Size = New System.Drawing.Size(115, 26)
        Me.datetime1dateissueedit.TabIndex = 6
        Me.datetime1dateissueedit.Value = New Date(2015, 9, 11, 6, 12, 11, 0)
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(23, 173)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 18)
        Me.Label6.TabIndex = 40
        Me.Label6.Text = "Expiry Date :"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(29, 142)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(98, 18)
        Me.Label7.TabIndex = 39
        Me.Label7.Text = "Issue Date :"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(247, 231)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(18, 18)
        Me.Label8.TabIndex = 38
        Me.Label8.Text = "+"
        '
        'txtmob2edit
        '
        Me.txtmob2edit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtmob2edit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtmob2edit.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmob2edit.Location = New System.Drawing.Point(273, 228)
        Me.txtmob2edit.Name = "txtmob2edit"
        Me.txtmob2edit.Size = New System.Drawing.Size(125, 22)
        Me.txtmob2edit.TabIndex = 10
        Me.txtmob2edit.Text = "0"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(74, 231)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(46, 18)
        Me.Label9.TabIndex = 37
        Me.Label9.Text = "Mob:"
        '
        'txtmob1edit
        '
        Me.txtmob1edit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtmob1edit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtmob1edit.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmob1edit.Location = New System.Drawing.Point(126, 229)
        Me.txtmob1edit.Name = "txtmob1edit"
        Me.txtmob1edit.Size = New System.Drawing.Size(120, 22)
        Me.txtmob1edit.TabIndex = 9
        Me.txtmob1edit.Text = "0"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(72, 30)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(54, 18)
        Me.Label10.TabIndex = 24
        Me.Label10.Text = "ID NO"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(63, 57)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(62, 18)
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "Name :"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(51, 89)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(74, 18)
        Me.Label15.TabIndex = 27
        Me.Label15.Text = "Address:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(64, 114)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(61, 18)
        Me.Label20.TabIndex = 29
        Me.Label20.Text = "Dl No :"
        '
        'txtremarksedit
        '
        Me.txtremarksedit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtremarksedit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtremarksedit.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtremarksedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtremarksedit.Location = New System.Drawing.Point(130, 199)
        Me.txtremarksedit.Name = "txtremarksedit"
        Me.txtremarksedit.Size = New System.Drawing.Size(269, 22)
        Me.txtremarksedit.TabIndex = 8
        Me.txtremarksedit.Text = "0"
        '
        'txtdlnoedit
        '
        Me.txtdlnoedit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtdlnoedit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtdlnoedit.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtdlnoedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdlnoedit.Location = New System.Drawing.Point(129, 112)
        Me.txtdlnoedit.Name = "txtdlnoedit"
        Me.txtdlnoedit.Size = New System.Drawing.Size(159, 22)
        Me.txtdlnoedit.TabIndex = 5
        Me.txtdlnoedit.Text = "0"
        '
        'txtdriveriidedit
        '
        Me.txtdriveriidedit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtdriveriidedit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtdriveriidedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdriveriidedit.Location = New System.Drawing.Point(130, 28)
        Me.txtdriveriidedit.Name = "txtdriveriidedit"
        Me.txtdriveriidedit.ReadOnly = True
        Me.txtdriveriidedit.Size = New System.Drawing.Size(79, 22)
        Me.txtdriveriidedit.TabIndex = 2
        Me.txtdriveriidedit.Text = "0"
        '
        'txtaddressedit
        '
        Me.txtaddressedit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtaddressedit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtaddressedit.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtaddressedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtaddressedit.Location = New System.Drawing.Point(129, 86)
        Me.txtaddressedit.Name = "txtaddressedit"
        Me.txtaddressedit.Size = New System.Drawing.Size(270, 22)
        Me.txtaddressedit.TabIndex = 4
        Me.txtaddressedit.Text = "NO ANY"
        '
        'txtdrivernameedit
        '
        Me.txtdrivernameedit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtdrivernameedit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtdrivernameedit.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtdrivernameedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdrivernameedit.Location = New System.Drawing.Point(129, 55)
        Me.txtdrivernameedit.Name = "txtdrivernameedit"
        Me.txtdrivernameedit.Size = New System.Drawing.Size(270, 22)
        Me.txtdrivernameedit.TabIndex = 3
        '
        'btncancel
        '
        Me.btncancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btncancel.Location = New System.Drawing.Point(422, 305)
        Me.btncancel.Name = "btncancel"
        Me.btncancel.Size = New System.Drawing.Size(114, 34)
        Me.btncancel.TabIndex = 13
        Me.btncancel.Text = "CANCEL"
        Me.btncancel.UseVisualStyleBackColor = False
        '
        'btnedit
        '
        Me.btnedit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnedit.Location = New System.Drawing.Point(304, 305)
        Me.btnedit.Name = "btnedit"
        Me.btnedit.Size = New System.Drawing.Size(112, 34)
        Me.btnedit.TabIndex = 12
        Me.btnedit.Text = "Edit"
        Me.btnedit.UseVisualStyleBackColor = False
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabPage3.Controls.Add(Me.txtdriveriddelete)
        Me.TabPage3.Controls.Add(Me.Button3)
        Me.TabPage3.Controls.Add(Me.Label16)
        Me.TabPage3.Controls.Add(Me.cmbdriverdelete)
        Me.TabPage3.Controls.Add(Me.Label17)
        Me.TabPage3.Controls.Add(Me.Button5)
        Me.TabPage3.Location = New System.Drawing.Point(4, 27)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(553, 342)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Delete"
        '
        'txtdriveriddelete
        '
        Me.txtdriveriddelete.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtdriveriddelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdriveriddelete.Location = New System.Drawing.Point(165, 82)
        Me.txtdriveriddelete.Name = "txtdriveriddelete"
        Me.txtdriveriddelete.ReadOnly = True
        Me.txtdriveriddelete.Size = New System.Drawing.Size(79, 22)
        Me.txtdriveriddelete.TabIndex = 35
        Me.txtdriveriddelete.Text = "0"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button3.Location = New System.Drawing.Point(433, 301)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(117, 35)
        Me.Button3.TabIndex = 34
        Me.Button3.Text = "Cancel"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(67, 42)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(95, 18)
        Me.Label16.TabIndex = 33
        Me.Label16.Text = "Search By :"
        '
        'cmbdriverdelete
        '
        Me.cmbdriverdelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbdriverdelete.FormattingEnabled = True
        Me.cmbdriverdelete.Location = New System.Drawing.Point(165, 40)
        Me.cmbdriverdelete.Name = "cmbdriverdelete"
        Me.cmbdriverdelete.Size = New System.Drawing.Size(270, 24)
        Me.cmbdriverdelete.TabIndex = 1
        Me.cmbdriverdelete.Text = "search Driver Name Pls Click"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(69, 82)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(54, 18)
        Me.Label17.TabIndex = 31
        Me.Label17.Text = "ID NO"
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button5.Location = New System.Drawing.Point(310, 303)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(117, 35)
        Me.Button5.TabIndex = 3
        Me.Button5.Text = "Delete"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'DataGridView1drivername
        '
        Me.DataGridView1drivername.AllowUserToAddRows = False
        Me.DataGridView1drivername.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView1drivername.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1drivername.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2})
        Me.DataGridView1drivername.Location = New System.Drawing.Point(561, 24)
        Me.DataGridView1drivername.Name = "DataGridView1drivername"
        Me.DataGridView1drivername.RowHeadersVisible = False
        Me.DataGridView1drivername.Size = New System.Drawing.Size(320, 348)
        Me.DataGridView1drivername.TabIndex = 17
        '
        'Column1
        '
        DataGridViewCellStyle36.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle36.ForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle36.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle36.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle36
        Me.Column1.HeaderText = "Id"
        Me.Column1.Name = "Column1"
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column1.Width = 60
        '
        'Column2
        '
        Me.Column2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle37.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle37.ForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle37.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle37.SelectionForeColor = System.Drawing.Color.Blue
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle37
        Me.Column2.HeaderText = " Name"
        Me.Column2.MinimumWidth = 20
        Me.Column2.Name = "Column2"
        '
        'drivername
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 374)
        Me.Controls.Add(Me.DataGridView1drivername)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "drivername"
        Me.Text = "drivername"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.DataGridView1drivername, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents Label19 As Label
    Friend WithEvents txtmob2 As TextBox
    Friend WithEvents Label18 As Label
    Friend WithEvents txtmob1 As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Button2 As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents Label4 As Label
    Friend WithEvents txtremarks As TextBox
    Friend WithEvents txtdlno As TextBox
    Friend WithEvents txtdriveridno As TextBox
    Friend WithEvents txtaddres1 As TextBox
    Friend WithEvents txtdrivername As TextBox
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents btncancel As Button
    Friend WithEvents btnedit As Button
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents Button3 As Button
    Friend WithEvents Label16 As Label
    Friend WithEvents cmbdriverdelete As ComboBox
    Friend WithEvents Label17 As Label
    Friend WithEvents Button5 As Button
    Friend WithEvents Label12 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents datetime2dateexpiryedit As DateTimePicker
    Friend WithEvents datetime1dateissueedit As DateTimePicker
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents txtmob2edit As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents txtmob1edit As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents txtremarksedit As TextBox
    Friend WithEvents txtdlnoedit As TextBox
    Friend WithEvents txtdriveriidedit As TextBox
    Friend WithEvents txtaddressedit As TextBox
    Friend WithEvents txtdrivernameedit As TextBox
    Friend WithEvents Label21 As Label
    Friend WithEvents cmbvanedit As ComboBox
    Friend WithEvents Label22 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents cmbdrivername As ComboBox
    Friend WithEvents DataGridView1drivername As DataGridView
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents txtdriveriddelete As TextBox
    Friend WithEvents txtvanname As ComboBox
    Friend WithEvents DateTimePicker2exp As DateTimePicker
    Friend WithEvents DateTimePicker1essu As DateTimePicker
End Class
