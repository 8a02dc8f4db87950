<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fetalstudyreport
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fetalstudyreport))
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.txtgender = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.datetimepickerservicedt = New System.Windows.Forms.DateTimePicker()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtpayment = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtregno = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtaddress = New System.Windows.Forms.TextBox()
        Me.txtage = New System.Windows.Forms.TextBox()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.cmbregno = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtentryno = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.txtliquor = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.txtplacenta = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtpresenttation = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.cmbrednoedit = New System.Windows.Forms.ComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtimp = New System.Windows.Forms.TextBox()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.txtftweight2 = New System.Windows.Forms.TextBox()
        Me.txtftweight = New System.Windows.Forms.TextBox()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.txtsonolgical2 = New System.Windows.Forms.TextBox()
        Me.txtsonolgicaledd1 = New System.Windows.Forms.TextBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.txtfetusmeturity2 = New System.Windows.Forms.TextBox()
        Me.txtfetusmeturity1 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.txtdays4 = New System.Windows.Forms.TextBox()
        Me.txtweek4 = New System.Windows.Forms.TextBox()
        Me.txtcm4 = New System.Windows.Forms.TextBox()
        Me.txtfl = New System.Windows.Forms.TextBox()
        Me.txtdays3 = New System.Windows.Forms.TextBox()
        Me.txtweek3 = New System.Windows.Forms.TextBox()
        Me.txtcm3 = New System.Windows.Forms.TextBox()
        Me.txtac = New System.Windows.Forms.TextBox()
        Me.txtdays2 = New System.Windows.Forms.TextBox()
        Me.txtweek2 = New System.Windows.Forms.TextBox()
        Me.txtcm2 = New System.Windows.Forms.TextBox()
        Me.txthc1 = New System.Windows.Forms.TextBox()
        Me.txtdays1 = New System.Windows.Forms.TextBox()
        Me.txtweek1 = New System.Windows.Forms.TextBox()
        Me.txtcm1 = New System.Windows.Forms.TextBox()
        Me.txtbpd = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.txtlie = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.txtftheartrate = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.txtutertus = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.cmbrefby = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(545, 47)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(182, 26)
        Me.ComboBox1.TabIndex = 5
        Me.ComboBox1.Text = "0"
        '
        'txtgender
        '
        Me.txtgender.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtgender.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtgender.Location = New System.Drawing.Point(312, 47)
        Me.txtgender.Name = "txtgender"
        Me.txtgender.Size = New System.Drawing.Size(136, 24)
        Me.txtgender.TabIndex = 2
        Me.txtgender.Text = "0"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(239, 50)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(73, 18)
        Me.Label20.TabIndex = 128
        Me.Label20.Text = "Gender :"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(415, 618)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(94, 32)
        Me.Button4.TabIndex = 200
        Me.Button4.Text = "&Update & Print"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(318, 618)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(94, 32)
        Me.Button3.TabIndex = 199
        Me.Button3.Text = "&Save & Print"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(510, 618)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(94, 32)
        Me.Button2.TabIndex = 201
        Me.Button2.Text = "&Delete"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'datetimepickerservicedt
        '
        Me.datetimepickerservicedt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datetimepickerservicedt.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.datetimepickerservicedt.Location = New System.Drawing.Point(838, 19)
        Me.datetimepickerservicedt.Margin = New System.Windows.Forms.Padding(4)
        Me.datetimepickerservicedt.Name = "datetimepickerservicedt"
        Me.datetimepickerservicedt.Size = New System.Drawing.Size(179, 26)
        Me.datetimepickerservicedt.TabIndex = 7
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(734, 23)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(96, 18)
        Me.Label18.TabIndex = 126
        Me.Label18.Text = "Service Dt :"
        '
        'txtpayment
        '
        Me.txtpayment.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtpayment.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpayment.Location = New System.Drawing.Point(545, 73)
        Me.txtpayment.Name = "txtpayment"
        Me.txtpayment.Size = New System.Drawing.Size(182, 24)
        Me.txtpayment.TabIndex = 6
        Me.txtpayment.Text = "0.00"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(454, 50)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 18)
        Me.Label8.TabIndex = 118
        Me.Label8.Text = "Person :"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(452, 76)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(83, 18)
        Me.Label10.TabIndex = 121
        Me.Label10.Text = "Payment :"
        '
        'txtregno
        '
        Me.txtregno.BackColor = System.Drawing.Color.White
        Me.txtregno.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtregno.Location = New System.Drawing.Point(545, 20)
        Me.txtregno.Name = "txtregno"
        Me.txtregno.Size = New System.Drawing.Size(182, 26)
        Me.txtregno.TabIndex = 4
        Me.txtregno.Text = "0"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(451, 23)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(75, 18)
        Me.Label5.TabIndex = 112
        Me.Label5.Text = "Reg No :"
        '
        'txtaddress
        '
        Me.txtaddress.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtaddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtaddress.Location = New System.Drawing.Point(128, 73)
        Me.txtaddress.Name = "txtaddress"
        Me.txtaddress.Size = New System.Drawing.Size(320, 24)
        Me.txtaddress.TabIndex = 3
        '
        'txtage
        '
        Me.txtage.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtage.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtage.Location = New System.Drawing.Point(128, 47)
        Me.txtage.Name = "txtage"
        Me.txtage.Size = New System.Drawing.Size(100, 24)
        Me.txtage.TabIndex = 1
        Me.txtage.Text = "0"
        '
        'txtname
        '
        Me.txtname.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtname.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtname.ForeColor = System.Drawing.Color.Blue
        Me.txtname.Location = New System.Drawing.Point(128, 21)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(320, 24)
        Me.txtname.TabIndex = 0
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CheckBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox5.Location = New System.Drawing.Point(815, 6)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(126, 20)
        Me.CheckBox5.TabIndex = 207
        Me.CheckBox5.Text = "Check TO Edit"
        Me.CheckBox5.UseVisualStyleBackColor = False
        '
        'cmbregno
        '
        Me.cmbregno.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbregno.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbregno.FormattingEnabled = True
        Me.cmbregno.Location = New System.Drawing.Point(261, 3)
        Me.cmbregno.Name = "cmbregno"
        Me.cmbregno.Size = New System.Drawing.Size(94, 28)
        Me.cmbregno.TabIndex = 198
        Me.cmbregno.Text = "0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 75)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(79, 18)
        Me.Label4.TabIndex = 107
        Me.Label4.Text = "Address :"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(4, 6)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(259, 20)
        Me.Label19.TabIndex = 205
        Me.Label19.Text = "Search Reg No For New Entry :"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBox1.Controls.Add(Me.txtentryno)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(Me.txtgender)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.datetimepickerservicedt)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.txtpayment)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.txtregno)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txtaddress)
        Me.GroupBox1.Controls.Add(Me.txtage)
        Me.GroupBox1.Controls.Add(Me.txtname)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(6, 33)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1107, 113)
        Me.GroupBox1.TabIndex = 204
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Patient Information."
        '
        'txtentryno
        '
        Me.txtentryno.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtentryno.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtentryno.Location = New System.Drawing.Point(838, 47)
        Me.txtentryno.Name = "txtentryno"
        Me.txtentryno.Size = New System.Drawing.Size(54, 24)
        Me.txtentryno.TabIndex = 134
        Me.txtentryno.Text = "0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(736, 50)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(74, 18)
        Me.Label3.TabIndex = 133
        Me.Label3.Text = "Entry No"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(7, 47)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 18)
        Me.Label2.TabIndex = 105
        Me.Label2.Text = "Age :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(7, 24)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(119, 18)
        Me.Label1.TabIndex = 104
        Me.Label1.Text = "Patient Name :"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(610, 618)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(94, 32)
        Me.Button1.TabIndex = 202
        Me.Button1.Text = "&Cancel"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'txtliquor
        '
        Me.txtliquor.BackColor = System.Drawing.Color.White
        Me.txtliquor.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtliquor.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtliquor.Location = New System.Drawing.Point(149, 113)
        Me.txtliquor.Name = "txtliquor"
        Me.txtliquor.Size = New System.Drawing.Size(945, 20)
        Me.txtliquor.TabIndex = 7
        Me.txtliquor.Text = "Adequate."
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(9, 114)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(107, 19)
        Me.TextBox4.TabIndex = 155
        Me.TextBox4.Text = "LIQUOR-"
        '
        'txtplacenta
        '
        Me.txtplacenta.BackColor = System.Drawing.Color.White
        Me.txtplacenta.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtplacenta.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtplacenta.Location = New System.Drawing.Point(151, 88)
        Me.txtplacenta.Name = "txtplacenta"
        Me.txtplacenta.Size = New System.Drawing.Size(945, 20)
        Me.txtplacenta.TabIndex = 6
        Me.txtplacenta.Text = "Grade   1   lying anterior."
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(7, 89)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(109, 19)
        Me.TextBox2.TabIndex = 153
        Me.TextBox2.Text = "PLACENTA-"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(341, 151)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(320, 20)
        Me.Label12.TabIndex = 203
        Me.Label12.Text = "<-----------   FETAL STUDY      ---------->"
        '
        'txtpresenttation
        '
        Me.txtpresenttation.BackColor = System.Drawing.Color.White
        Me.txtpresenttation.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtpresenttation.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpresenttation.Location = New System.Drawing.Point(149, 139)
        Me.txtpresenttation.Name = "txtpresenttation"
        Me.txtpresenttation.Size = New System.Drawing.Size(945, 20)
        Me.txtpresenttation.TabIndex = 10
        Me.txtpresenttation.Text = "CEPHALIC at the time of scan"
        '
        'TextBox22
        '
        Me.TextBox22.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox22.Location = New System.Drawing.Point(7, 139)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(141, 17)
        Me.TextBox22.TabIndex = 151
        Me.TextBox22.Text = "PRESENTTATION"
        '
        'cmbrednoedit
        '
        Me.cmbrednoedit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbrednoedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbrednoedit.FormattingEnabled = True
        Me.cmbrednoedit.Location = New System.Drawing.Point(943, 2)
        Me.cmbrednoedit.Name = "cmbrednoedit"
        Me.cmbrednoedit.Size = New System.Drawing.Size(104, 28)
        Me.cmbrednoedit.TabIndex = 206
        Me.cmbrednoedit.Text = "0"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GroupBox2.Controls.Add(Me.txtimp)
        Me.GroupBox2.Controls.Add(Me.TextBox34)
        Me.GroupBox2.Controls.Add(Me.txtftweight2)
        Me.GroupBox2.Controls.Add(Me.txtftweight)
        Me.GroupBox2.Controls.Add(Me.TextBox31)
        Me.GroupBox2.Controls.Add(Me.txtsonolgical2)
        Me.GroupBox2.Controls.Add(Me.txtsonolgicaledd1)
        Me.GroupBox2.Controls.Add(Me.TextBox28)
        Me.GroupBox2.Controls.Add(Me.txtfetusmeturity2)
        Me.GroupBox2.Controls.Add(Me.txtfetusmeturity1)
        Me.GroupBox2.Controls.Add(Me.TextBox25)
        Me.GroupBox2.Controls.Add(Me.txtdays4)
        Me.GroupBox2.Controls.Add(Me.txtweek4)
        Me.GroupBox2.Controls.Add(Me.txtcm4)
        Me.GroupBox2.Controls.Add(Me.txtfl)
        Me.GroupBox2.Controls.Add(Me.txtdays3)
        Me.GroupBox2.Controls.Add(Me.txtweek3)
        Me.GroupBox2.Controls.Add(Me.txtcm3)
        Me.GroupBox2.Controls.Add(Me.txtac)
        Me.GroupBox2.Controls.Add(Me.txtdays2)
        Me.GroupBox2.Controls.Add(Me.txtweek2)
        Me.GroupBox2.Controls.Add(Me.txtcm2)
        Me.GroupBox2.Controls.Add(Me.txthc1)
        Me.GroupBox2.Controls.Add(Me.txtdays1)
        Me.GroupBox2.Controls.Add(Me.txtweek1)
        Me.GroupBox2.Controls.Add(Me.txtcm1)
        Me.GroupBox2.Controls.Add(Me.txtbpd)
        Me.GroupBox2.Controls.Add(Me.TextBox5)
        Me.GroupBox2.Controls.Add(Me.txtlie)
        Me.GroupBox2.Controls.Add(Me.TextBox3)
        Me.GroupBox2.Controls.Add(Me.txtliquor)
        Me.GroupBox2.Controls.Add(Me.TextBox4)
        Me.GroupBox2.Controls.Add(Me.txtplacenta)
        Me.GroupBox2.Controls.Add(Me.TextBox2)
        Me.GroupBox2.Controls.Add(Me.txtpresenttation)
        Me.GroupBox2.Controls.Add(Me.TextBox22)
        Me.GroupBox2.Controls.Add(Me.txtftheartrate)
        Me.GroupBox2.Controls.Add(Me.TextBox20)
        Me.GroupBox2.Controls.Add(Me.txtutertus)
        Me.GroupBox2.Controls.Add(Me.TextBox17)
        Me.GroupBox2.Controls.Add(Me.cmbrefby)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 177)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1105, 435)
        Me.GroupBox2.TabIndex = 208
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "--"
        '
        'txtimp
        '
        Me.txtimp.BackColor = System.Drawing.Color.White
        Me.txtimp.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtimp.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtimp.Location = New System.Drawing.Point(147, 409)
        Me.txtimp.Name = "txtimp"
        Me.txtimp.Size = New System.Drawing.Size(950, 20)
        Me.txtimp.TabIndex = 185
        Me.txtimp.Text = "SINGLE LIVE FETUS WITH ABOVE DETAILS"
        '
        'TextBox34
        '
        Me.TextBox34.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox34.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox34.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox34.Location = New System.Drawing.Point(2, 406)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(145, 17)
        Me.TextBox34.TabIndex = 184
        Me.TextBox34.Text = "IMP"
        '
        'txtftweight2
        '
        Me.txtftweight2.BackColor = System.Drawing.Color.White
        Me.txtftweight2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtftweight2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtftweight2.Location = New System.Drawing.Point(149, 383)
        Me.txtftweight2.Name = "txtftweight2"
        Me.txtftweight2.Size = New System.Drawing.Size(950, 20)
        Me.txtftweight2.TabIndex = 183
        Me.txtftweight2.Text = " No gross congenital anomaly seen"
        '
        'txtftweight
        '
        Me.txtftweight.BackColor = System.Drawing.Color.White
        Me.txtftweight.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtftweight.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtftweight.Location = New System.Drawing.Point(151, 357)
        Me.txtftweight.Name = "txtftweight"
        Me.txtftweight.Size = New System.Drawing.Size(350, 20)
        Me.txtftweight.TabIndex = 182
        Me.txtftweight.Text = " grams   +- grams "
        '
        'TextBox31
        '
        Me.TextBox31.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox31.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox31.Location = New System.Drawing.Point(6, 358)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(145, 15)
        Me.TextBox31.TabIndex = 181
        Me.TextBox31.Text = "FT WEIGHT"
        '
        'txtsonolgical2
        '
        Me.txtsonolgical2.BackColor = System.Drawing.Color.White
        Me.txtsonolgical2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtsonolgical2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsonolgical2.Location = New System.Drawing.Point(329, 332)
        Me.txtsonolgical2.Name = "txtsonolgical2"
        Me.txtsonolgical2.Size = New System.Drawing.Size(172, 20)
        Me.txtsonolgical2.TabIndex = 180
        Me.txtsonolgical2.Text = "14 DAYS"
        '
        'txtsonolgicaledd1
        '
        Me.txtsonolgicaledd1.BackColor = System.Drawing.Color.White
        Me.txtsonolgicaledd1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtsonolgicaledd1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsonolgicaledd1.Location = New System.Drawing.Point(151, 332)
        Me.txtsonolgicaledd1.Name = "txtsonolgicaledd1"
        Me.txtsonolgicaledd1.Size = New System.Drawing.Size(172, 20)
        Me.txtsonolgicaledd1.TabIndex = 179
        Me.txtsonolgicaledd1.Text = "--       /   /2019 "
        '
        'TextBox28
        '
        Me.TextBox28.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox28.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox28.Location = New System.Drawing.Point(4, 334)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(145, 15)
        Me.TextBox28.TabIndex = 178
        Me.TextBox28.Text = "SONOLGICAL EDD. "
        '
        'txtfetusmeturity2
        '
        Me.txtfetusmeturity2.BackColor = System.Drawing.Color.White
        Me.txtfetusmeturity2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtfetusmeturity2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtfetusmeturity2.Location = New System.Drawing.Point(327, 309)
        Me.txtfetusmeturity2.Name = "txtfetusmeturity2"
        Me.txtfetusmeturity2.Size = New System.Drawing.Size(172, 20)
        Me.txtfetusmeturity2.TabIndex = 177
        Me.txtfetusmeturity2.Text = "DAYS"
        '
        'txtfetusmeturity1
        '
        Me.txtfetusmeturity1.BackColor = System.Drawing.Color.White
        Me.txtfetusmeturity1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtfetusmeturity1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtfetusmeturity1.Location = New System.Drawing.Point(149, 308)
        Me.txtfetusmeturity1.Name = "txtfetusmeturity1"
        Me.txtfetusmeturity1.Size = New System.Drawing.Size(172, 20)
        Me.txtfetusmeturity1.TabIndex = 176
        Me.txtfetusmeturity1.Text = "WEEKS"
        '
        'TextBox25
        '
        Me.TextBox25.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox25.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox25.Location = New System.Drawing.Point(4, 310)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(145, 15)
        Me.TextBox25.TabIndex = 175
        Me.TextBox25.Text = "FETUS METURITY"
        '
        'txtdays4
        '
        Me.txtdays4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdays4.Location = New System.Drawing.Point(418, 280)
        Me.txtdays4.Name = "txtdays4"
        Me.txtdays4.Size = New System.Drawing.Size(83, 22)
        Me.txtdays4.TabIndex = 174
        Me.txtdays4.Text = "DAYS"
        '
        'txtweek4
        '
        Me.txtweek4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtweek4.Location = New System.Drawing.Point(329, 280)
        Me.txtweek4.Name = "txtweek4"
        Me.txtweek4.Size = New System.Drawing.Size(83, 22)
        Me.txtweek4.TabIndex = 173
        Me.txtweek4.Text = "WEEKS"
        '
        'txtcm4
        '
        Me.txtcm4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcm4.Location = New System.Drawing.Point(240, 280)
        Me.txtcm4.Name = "txtcm4"
        Me.txtcm4.Size = New System.Drawing.Size(83, 22)
        Me.txtcm4.TabIndex = 172
        Me.txtcm4.Text = "CM"
        '
        'txtfl
        '
        Me.txtfl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtfl.Location = New System.Drawing.Point(149, 280)
        Me.txtfl.Name = "txtfl"
        Me.txtfl.Size = New System.Drawing.Size(83, 22)
        Me.txtfl.TabIndex = 171
        Me.txtfl.Text = "FL"
        '
        'txtdays3
        '
        Me.txtdays3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdays3.Location = New System.Drawing.Point(418, 257)
        Me.txtdays3.Name = "txtdays3"
        Me.txtdays3.Size = New System.Drawing.Size(83, 22)
        Me.txtdays3.TabIndex = 170
        Me.txtdays3.Text = "DAYS"
        '
        'txtweek3
        '
        Me.txtweek3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtweek3.Location = New System.Drawing.Point(329, 257)
        Me.txtweek3.Name = "txtweek3"
        Me.txtweek3.Size = New System.Drawing.Size(83, 22)
        Me.txtweek3.TabIndex = 169
        Me.txtweek3.Text = "WEEKS"
        '
        'txtcm3
        '
        Me.txtcm3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcm3.Location = New System.Drawing.Point(240, 257)
        Me.txtcm3.Name = "txtcm3"
        Me.txtcm3.Size = New System.Drawing.Size(83, 22)
        Me.txtcm3.TabIndex = 168
        Me.txtcm3.Text = "CM"
        '
        'txtac
        '
        Me.txtac.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtac.Location = New System.Drawing.Point(149, 257)
        Me.txtac.Name = "txtac"
        Me.txtac.Size = New System.Drawing.Size(83, 22)
        Me.txtac.TabIndex = 167
        Me.txtac.Text = "AC"
        '
        'txtdays2
        '
        Me.txtdays2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdays2.Location = New System.Drawing.Point(418, 234)
        Me.txtdays2.Name = "txtdays2"
        Me.txtdays2.Size = New System.Drawing.Size(83, 22)
        Me.txtdays2.TabIndex = 166
        Me.txtdays2.Text = "DAYS"
        '
        'txtweek2
        '
        Me.txtweek2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtweek2.Location = New System.Drawing.Point(329, 234)
        Me.txtweek2.Name = "txtweek2"
        Me.txtweek2.Size = New System.Drawing.Size(83, 22)
        Me.txtweek2.TabIndex = 165
        Me.txtweek2.Text = "WEEKS"
        '
        'txtcm2
        '
        Me.txtcm2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcm2.Location = New System.Drawing.Point(240, 234)
        Me.txtcm2.Name = "txtcm2"
        Me.txtcm2.Size = New System.Drawing.Size(83, 22)
        Me.txtcm2.TabIndex = 164
        Me.txtcm2.Text = "CM"
        '
        'txthc1
        '
        Me.txthc1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txthc1.Location = New System.Drawing.Point(149, 234)
        Me.txthc1.Name = "txthc1"
        Me.txthc1.Size = New System.Drawing.Size(83, 22)
        Me.txthc1.TabIndex = 163
        Me.txthc1.Text = "HC"
        '
        'txtdays1
        '
        Me.txtdays1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdays1.Location = New System.Drawing.Point(418, 211)
        Me.txtdays1.Name = "txtdays1"
        Me.txtdays1.Size = New System.Drawing.Size(83, 22)
        Me.txtdays1.TabIndex = 162
        Me.txtdays1.Text = "DAYS"
        '
        'txtweek1
        '
        Me.txtweek1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtweek1.Location = New System.Drawing.Point(329, 211)
        Me.txtweek1.Name = "txtweek1"
        Me.txtweek1.Size = New System.Drawing.Size(83, 22)
        Me.txtweek1.TabIndex = 161
        Me.txtweek1.Text = "WEEKS"
        '
        'txtcm1
        '
        Me.txtcm1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcm1.Location = New System.Drawing.Point(240, 211)
        Me.txtcm1.Name = "txtcm1"
        Me.txtcm1.Size = New System.Drawing.Size(83, 22)
        Me.txtcm1.TabIndex = 160
        Me.txtcm1.Text = "CM"
        '
        'txtbpd
        '
        Me.txtbpd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbpd.Location = New System.Drawing.Point(149, 211)
        Me.txtbpd.Name = "txtbpd"
        Me.txtbpd.Size = New System.Drawing.Size(83, 22)
        Me.txtbpd.TabIndex = 159
        Me.txtbpd.Text = "BPD"
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(6, 189)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(315, 17)
        Me.TextBox5.TabIndex = 158
        Me.TextBox5.Text = "GASTATIONAL CALCULATION"
        '
        'txtlie
        '
        Me.txtlie.BackColor = System.Drawing.Color.White
        Me.txtlie.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtlie.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtlie.Location = New System.Drawing.Point(150, 164)
        Me.txtlie.Name = "txtlie"
        Me.txtlie.Size = New System.Drawing.Size(945, 20)
        Me.txtlie.TabIndex = 156
        Me.txtlie.Text = "Longitudinal at the time of scan"
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(8, 165)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(141, 17)
        Me.TextBox3.TabIndex = 157
        Me.TextBox3.Text = "LIE"
        '
        'txtftheartrate
        '
        Me.txtftheartrate.BackColor = System.Drawing.Color.White
        Me.txtftheartrate.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtftheartrate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtftheartrate.Location = New System.Drawing.Point(151, 64)
        Me.txtftheartrate.Name = "txtftheartrate"
        Me.txtftheartrate.Size = New System.Drawing.Size(948, 20)
        Me.txtftheartrate.TabIndex = 5
        Me.txtftheartrate.Text = "1 B/M "
        '
        'TextBox20
        '
        Me.TextBox20.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox20.Location = New System.Drawing.Point(4, 64)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(141, 19)
        Me.TextBox20.TabIndex = 149
        Me.TextBox20.Text = "FT HEART RATE"
        '
        'txtutertus
        '
        Me.txtutertus.BackColor = System.Drawing.Color.White
        Me.txtutertus.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtutertus.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtutertus.Location = New System.Drawing.Point(149, 39)
        Me.txtutertus.Name = "txtutertus"
        Me.txtutertus.Size = New System.Drawing.Size(948, 20)
        Me.txtutertus.TabIndex = 1
        Me.txtutertus.Text = "cavity shows single fetus. Cardiac and somatic activity of the Fetus is present."
        '
        'TextBox17
        '
        Me.TextBox17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17.Location = New System.Drawing.Point(2, 40)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(113, 19)
        Me.TextBox17.TabIndex = 146
        Me.TextBox17.Text = "UTERTUS "
        '
        'cmbrefby
        '
        Me.cmbrefby.AutoCompleteCustomSource.AddRange(New String() {"No Any"})
        Me.cmbrefby.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbrefby.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbrefby.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbrefby.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbrefby.FormattingEnabled = True
        Me.cmbrefby.Items.AddRange(New Object() {"SELF"})
        Me.cmbrefby.Location = New System.Drawing.Point(149, 5)
        Me.cmbrefby.Name = "cmbrefby"
        Me.cmbrefby.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbrefby.Size = New System.Drawing.Size(194, 28)
        Me.cmbrefby.TabIndex = 0
        Me.cmbrefby.Text = "SELF"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(-1, 11)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(64, 19)
        Me.Label13.TabIndex = 5
        Me.Label13.Text = "REF BY"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(1211, 4)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(156, 20)
        Me.CheckBox1.TabIndex = 209
        Me.CheckBox1.Text = "View Setting..........."
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(1054, 5)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(74, 18)
        Me.Label6.TabIndex = 211
        Me.Label6.Text = "Entry No"
        '
        'ComboBox2
        '
        Me.ComboBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(1130, 1)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(71, 28)
        Me.ComboBox2.TabIndex = 212
        Me.ComboBox2.Text = "0"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(732, 80)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(628, 484)
        Me.PictureBox1.TabIndex = 210
        Me.PictureBox1.TabStop = False
        '
        'fetalstudyreport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1370, 749)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.CheckBox5)
        Me.Controls.Add(Me.cmbregno)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.cmbrednoedit)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.CheckBox1)
        Me.Name = "fetalstudyreport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "fetalstudyreport"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents txtgender As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents datetimepickerservicedt As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtpayment As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents txtregno As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtaddress As System.Windows.Forms.TextBox
    Friend WithEvents txtage As System.Windows.Forms.TextBox
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents cmbregno As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents txtliquor As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents txtplacenta As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtpresenttation As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents cmbrednoedit As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtftheartrate As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents txtutertus As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents cmbrefby As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents txtlie As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents txtdays1 As System.Windows.Forms.TextBox
    Friend WithEvents txtweek1 As System.Windows.Forms.TextBox
    Friend WithEvents txtcm1 As System.Windows.Forms.TextBox
    Friend WithEvents txtbpd As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents txtdays4 As System.Windows.Forms.TextBox
    Friend WithEvents txtweek4 As System.Windows.Forms.TextBox
    Friend WithEvents txtcm4 As System.Windows.Forms.TextBox
    Friend WithEvents txtfl As System.Windows.Forms.TextBox
    Friend WithEvents txtdays3 As System.Windows.Forms.TextBox
    Friend WithEvents txtweek3 As System.Windows.Forms.TextBox
    Friend WithEvents txtcm3 As System.Windows.Forms.TextBox
    Friend WithEvents txtac As System.Windows.Forms.TextBox
    Friend WithEvents txtdays2 As System.Windows.Forms.TextBox
    Friend WithEvents txtweek2 As System.Windows.Forms.TextBox
    Friend WithEvents txtcm2 As System.Windows.Forms.TextBox
    Friend WithEvents txthc1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents txtftweight As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents txtsonolgical2 As System.Windows.Forms.TextBox
    Friend WithEvents txtsonolgicaledd1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents txtfetusmeturity2 As System.Windows.Forms.TextBox
    Friend WithEvents txtfetusmeturity1 As System.Windows.Forms.TextBox
    Friend WithEvents txtimp As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents txtftweight2 As System.Windows.Forms.TextBox
    Friend WithEvents txtentryno As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
End Class
