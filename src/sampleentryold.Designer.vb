<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sampleentryold
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmbpatient = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbpatient = New System.Windows.Forms.Label()
        Me.txtidno = New System.Windows.Forms.TextBox()
        Me.lbl21txtidno = New System.Windows.Forms.Label()
        Me.DATETIMEPIKER1testbooking = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DATETIMEPIKER1testbooking = New System.Windows.Forms.Label()
        Me.txtage = New System.Windows.Forms.TextBox()
        Me.lbl21txtage = New System.Windows.Forms.Label()
        Me.cmbyear = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbyear = New System.Windows.Forms.Label()
        Me.cmbgender = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbgender = New System.Windows.Forms.Label()
        Me.txtmob = New System.Windows.Forms.TextBox()
        Me.lbl21txtmob = New System.Windows.Forms.Label()
        Me.txtnic = New System.Windows.Forms.TextBox()
        Me.lbl21txtnic = New System.Windows.Forms.Label()
        Me.txtaddress = New System.Windows.Forms.TextBox()
        Me.lbl21txtaddress = New System.Windows.Forms.Label()
        Me.cmbtestname = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbtestname = New System.Windows.Forms.Label()
        Me.cmbtestcode = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbtestcode = New System.Windows.Forms.Label()
        Me.DataGridView1username = New System.Windows.Forms.DataGridView()
        Me.cmbdoctor = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbdoctor = New System.Windows.Forms.Label()
        Me.cmbperson = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbperson = New System.Windows.Forms.Label()
        Me.txtamount = New System.Windows.Forms.TextBox()
        Me.lbl21txtamount = New System.Windows.Forms.Label()
        Me.txtdisper = New System.Windows.Forms.TextBox()
        Me.lbl21txtdisper = New System.Windows.Forms.Label()
        Me.txtdisamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtdisamt = New System.Windows.Forms.Label()
        Me.txtnetamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtnetamt = New System.Windows.Forms.Label()
        Me.txtpaidamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtpaidamt = New System.Windows.Forms.Label()
        Me.txtdue = New System.Windows.Forms.TextBox()
        Me.lbl21txtdue = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.cmbregno = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbregno = New System.Windows.Forms.Label()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.cmbgroup = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbgroup = New System.Windows.Forms.Label()
        Me.txtconsl = New System.Windows.Forms.TextBox()
        Me.lbl21txtconsl = New System.Windows.Forms.Label()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.Label4time = New System.Windows.Forms.Label()
        Me.btndel = New System.Windows.Forms.Button()
        Me.btnupdate = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker1 = New System.Windows.Forms.Label()
        Me.txtreceiptno = New System.Windows.Forms.TextBox()
        Me.lbl21txtreceiptno = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.lbl21ComboBox2 = New System.Windows.Forms.Label()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.lblusermake = New System.Windows.Forms.Label()
        Me.DateTimePicker3dob = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker3dob = New System.Windows.Forms.Label()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.txttokenno = New System.Windows.Forms.TextBox()
        Me.lbl21txttokenno = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.lbl21ComboBox3 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        CType(Me.DataGridView1username, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl21cmbpatient
        '
        Me.lbl21cmbpatient.AutoSize = True
        Me.lbl21cmbpatient.Location = New System.Drawing.Point(10, 9)
        Me.lbl21cmbpatient.Name = "lbl21cmbpatient"
        Me.lbl21cmbpatient.Text = "Patient Name"
        '
        'cmbpatient
        '
        Me.cmbpatient.FormattingEnabled = True
        Me.cmbpatient.Location = New System.Drawing.Point(10, 23)
        Me.cmbpatient.Name = "cmbpatient"
        Me.cmbpatient.Size = New System.Drawing.Size(160, 21)
        Me.cmbpatient.TabIndex = 0
        '
        'lbl21txtidno
        '
        Me.lbl21txtidno.AutoSize = True
        Me.lbl21txtidno.Location = New System.Drawing.Point(180, 9)
        Me.lbl21txtidno.Name = "lbl21txtidno"
        Me.lbl21txtidno.Text = "Id No"
        '
        'txtidno
        '
        Me.txtidno.Location = New System.Drawing.Point(180, 23)
        Me.txtidno.Name = "txtidno"
        Me.txtidno.Size = New System.Drawing.Size(160, 20)
        Me.txtidno.TabIndex = 1
        '
        'lbl21DATETIMEPIKER1testbooking
        '
        Me.lbl21DATETIMEPIKER1testbooking.AutoSize = True
        Me.lbl21DATETIMEPIKER1testbooking.Location = New System.Drawing.Point(350, 9)
        Me.lbl21DATETIMEPIKER1testbooking.Name = "lbl21DATETIMEPIKER1testbooking"
        Me.lbl21DATETIMEPIKER1testbooking.Text = "Receive Date"
        '
        'DATETIMEPIKER1testbooking
        '
        Me.DATETIMEPIKER1testbooking.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DATETIMEPIKER1testbooking.Location = New System.Drawing.Point(350, 23)
        Me.DATETIMEPIKER1testbooking.Name = "DATETIMEPIKER1testbooking"
        Me.DATETIMEPIKER1testbooking.Size = New System.Drawing.Size(160, 20)
        Me.DATETIMEPIKER1testbooking.TabIndex = 2
        '
        'lbl21txtage
        '
        Me.lbl21txtage.AutoSize = True
        Me.lbl21txtage.Location = New System.Drawing.Point(520, 9)
        Me.lbl21txtage.Name = "lbl21txtage"
        Me.lbl21txtage.Text = "Age Day"
        '
        'txtage
        '
        Me.txtage.Location = New System.Drawing.Point(520, 23)
        Me.txtage.Name = "txtage"
        Me.txtage.Size = New System.Drawing.Size(160, 20)
        Me.txtage.TabIndex = 3
        '
        'lbl21cmbyear
        '
        Me.lbl21cmbyear.AutoSize = True
        Me.lbl21cmbyear.Location = New System.Drawing.Point(690, 9)
        Me.lbl21cmbyear.Name = "lbl21cmbyear"
        Me.lbl21cmbyear.Text = "Year"
        '
        'cmbyear
        '
        Me.cmbyear.FormattingEnabled = True
        Me.cmbyear.Location = New System.Drawing.Point(690, 23)
        Me.cmbyear.Name = "cmbyear"
        Me.cmbyear.Size = New System.Drawing.Size(160, 21)
        Me.cmbyear.TabIndex = 4
        '
        'lbl21cmbgender
        '
        Me.lbl21cmbgender.AutoSize = True
        Me.lbl21cmbgender.Location = New System.Drawing.Point(860, 9)
        Me.lbl21cmbgender.Name = "lbl21cmbgender"
        Me.lbl21cmbgender.Text = "Gender"
        '
        'cmbgender
        '
        Me.cmbgender.FormattingEnabled = True
        Me.cmbgender.Location = New System.Drawing.Point(860, 23)
        Me.cmbgender.Name = "cmbgender"
        Me.cmbgender.Size = New System.Drawing.Size(160, 21)
        Me.cmbgender.TabIndex = 5
        '
        'lbl21txtmob
        '
        Me.lbl21txtmob.AutoSize = True
        Me.lbl21txtmob.Location = New System.Drawing.Point(10, 54)
        Me.lbl21txtmob.Name = "lbl21txtmob"
        Me.lbl21txtmob.Text = "Phone 1"
        '
        'txtmob
        '
        Me.txtmob.Location = New System.Drawing.Point(10, 68)
        Me.txtmob.Name = "txtmob"
        Me.txtmob.Size = New System.Drawing.Size(160, 20)
        Me.txtmob.TabIndex = 6
        '
        'lbl21txtnic
        '
        Me.lbl21txtnic.AutoSize = True
        Me.lbl21txtnic.Location = New System.Drawing.Point(180, 54)
        Me.lbl21txtnic.Name = "lbl21txtnic"
        Me.lbl21txtnic.Text = "Nic"
        '
        'txtnic
        '
        Me.txtnic.Location = New System.Drawing.Point(180, 68)
        Me.txtnic.Name = "txtnic"
        Me.txtnic.Size = New System.Drawing.Size(160, 20)
        Me.txtnic.TabIndex = 7
        '
        'lbl21txtaddress
        '
        Me.lbl21txtaddress.AutoSize = True
        Me.lbl21txtaddress.Location = New System.Drawing.Point(350, 54)
        Me.lbl21txtaddress.Name = "lbl21txtaddress"
        Me.lbl21txtaddress.Text = "Add1"
        '
        'txtaddress
        '
        Me.txtaddress.Location = New System.Drawing.Point(350, 68)
        Me.txtaddress.Name = "txtaddress"
        Me.txtaddress.Size = New System.Drawing.Size(160, 20)
        Me.txtaddress.TabIndex = 8
        '
        'lbl21cmbtestname
        '
        Me.lbl21cmbtestname.AutoSize = True
        Me.lbl21cmbtestname.Location = New System.Drawing.Point(520, 54)
        Me.lbl21cmbtestname.Name = "lbl21cmbtestname"
        Me.lbl21cmbtestname.Text = "Testname"
        '
        'cmbtestname
        '
        Me.cmbtestname.FormattingEnabled = True
        Me.cmbtestname.Location = New System.Drawing.Point(520, 68)
        Me.cmbtestname.Name = "cmbtestname"
        Me.cmbtestname.Size = New System.Drawing.Size(160, 21)
        Me.cmbtestname.TabIndex = 9
        '
        'lbl21cmbtestcode
        '
        Me.lbl21cmbtestcode.AutoSize = True
        Me.lbl21cmbtestcode.Location = New System.Drawing.Point(690, 54)
        Me.lbl21cmbtestcode.Name = "lbl21cmbtestcode"
        Me.lbl21cmbtestcode.Text = "Test Code"
        '
        'cmbtestcode
        '
        Me.cmbtestcode.FormattingEnabled = True
        Me.cmbtestcode.Location = New System.Drawing.Point(690, 68)
        Me.cmbtestcode.Name = "cmbtestcode"
        Me.cmbtestcode.Size = New System.Drawing.Size(160, 21)
        Me.cmbtestcode.TabIndex = 10
        '
        'DataGridView1username
        '
        Me.DataGridView1username.AllowUserToAddRows = False
        Me.DataGridView1username.ColumnCount = 10
        Me.DataGridView1username.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1username.Location = New System.Drawing.Point(10, 363)
        Me.DataGridView1username.Name = "DataGridView1username"
        Me.DataGridView1username.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1username.TabIndex = 11
        '
        'lbl21cmbdoctor
        '
        Me.lbl21cmbdoctor.AutoSize = True
        Me.lbl21cmbdoctor.Location = New System.Drawing.Point(860, 54)
        Me.lbl21cmbdoctor.Name = "lbl21cmbdoctor"
        Me.lbl21cmbdoctor.Text = "Select Doctor"
        '
        'cmbdoctor
        '
        Me.cmbdoctor.FormattingEnabled = True
        Me.cmbdoctor.Location = New System.Drawing.Point(860, 68)
        Me.cmbdoctor.Name = "cmbdoctor"
        Me.cmbdoctor.Size = New System.Drawing.Size(160, 21)
        Me.cmbdoctor.TabIndex = 12
        '
        'lbl21cmbperson
        '
        Me.lbl21cmbperson.AutoSize = True
        Me.lbl21cmbperson.Location = New System.Drawing.Point(10, 99)
        Me.lbl21cmbperson.Name = "lbl21cmbperson"
        Me.lbl21cmbperson.Text = "Person"
        '
        'cmbperson
        '
        Me.cmbperson.FormattingEnabled = True
        Me.cmbperson.Location = New System.Drawing.Point(10, 113)
        Me.cmbperson.Name = "cmbperson"
        Me.cmbperson.Size = New System.Drawing.Size(160, 21)
        Me.cmbperson.TabIndex = 13
        '
        'lbl21txtamount
        '
        Me.lbl21txtamount.AutoSize = True
        Me.lbl21txtamount.Location = New System.Drawing.Point(180, 99)
        Me.lbl21txtamount.Name = "lbl21txtamount"
        Me.lbl21txtamount.Text = "Totalamt"
        '
        'txtamount
        '
        Me.txtamount.Location = New System.Drawing.Point(180, 113)
        Me.txtamount.Name = "txtamount"
        Me.txtamount.Size = New System.Drawing.Size(160, 20)
        Me.txtamount.TabIndex = 14
        '
        'lbl21txtdisper
        '
        Me.lbl21txtdisper.AutoSize = True
        Me.lbl21txtdisper.Location = New System.Drawing.Point(350, 99)
        Me.lbl21txtdisper.Name = "lbl21txtdisper"
        Me.lbl21txtdisper.Text = "Discount %"
        '
        'txtdisper
        '
        Me.txtdisper.Location = New System.Drawing.Point(350, 113)
        Me.txtdisper.Name = "txtdisper"
        Me.txtdisper.Size = New System.Drawing.Size(160, 20)
        Me.txtdisper.TabIndex = 15
        '
        'lbl21txtdisamt
        '
        Me.lbl21txtdisamt.AutoSize = True
        Me.lbl21txtdisamt.Location = New System.Drawing.Point(520, 99)
        Me.lbl21txtdisamt.Name = "lbl21txtdisamt"
        Me.lbl21txtdisamt.Text = "Discount Amount"
        '
        'txtdisamt
        '
        Me.txtdisamt.Location = New System.Drawing.Point(520, 113)
        Me.txtdisamt.Name = "txtdisamt"
        Me.txtdisamt.Size = New System.Drawing.Size(160, 20)
        Me.txtdisamt.TabIndex = 16
        '
        'lbl21txtnetamt
        '
        Me.lbl21txtnetamt.AutoSize = True
        Me.lbl21txtnetamt.Location = New System.Drawing.Point(690, 99)
        Me.lbl21txtnetamt.Name = "lbl21txtnetamt"
        Me.lbl21txtnetamt.Text = "Net Amount"
        '
        'txtnetamt
        '
        Me.txtnetamt.Location = New System.Drawing.Point(690, 113)
        Me.txtnetamt.Name = "txtnetamt"
        Me.txtnetamt.Size = New System.Drawing.Size(160, 20)
        Me.txtnetamt.TabIndex = 17
        '
        'lbl21txtpaidamt
        '
        Me.lbl21txtpaidamt.AutoSize = True
        Me.lbl21txtpaidamt.Location = New System.Drawing.Point(860, 99)
        Me.lbl21txtpaidamt.Name = "lbl21txtpaidamt"
        Me.lbl21txtpaidamt.Text = "Paid Amount"
        '
        'txtpaidamt
        '
        Me.txtpaidamt.Location = New System.Drawing.Point(860, 113)
        Me.txtpaidamt.Name = "txtpaidamt"
        Me.txtpaidamt.Size = New System.Drawing.Size(160, 20)
        Me.txtpaidamt.TabIndex = 18
        '
        'lbl21txtdue
        '
        Me.lbl21txtdue.AutoSize = True
        Me.lbl21txtdue.Location = New System.Drawing.Point(10, 144)
        Me.lbl21txtdue.Name = "lbl21txtdue"
        Me.lbl21txtdue.Text = "Due Amount"
        '
        'txtdue
        '
        Me.txtdue.Location = New System.Drawing.Point(10, 158)
        Me.txtdue.Name = "txtdue"
        Me.txtdue.Size = New System.Drawing.Size(160, 20)
        Me.txtdue.TabIndex = 19
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnCount = 18
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(520, 363)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1.TabIndex = 20
        '
        'lbl21cmbregno
        '
        Me.lbl21cmbregno.AutoSize = True
        Me.lbl21cmbregno.Location = New System.Drawing.Point(180, 144)
        Me.lbl21cmbregno.Name = "lbl21cmbregno"
        Me.lbl21cmbregno.Text = "Reg Id"
        '
        'cmbregno
        '
        Me.cmbregno.FormattingEnabled = True
        Me.cmbregno.Location = New System.Drawing.Point(180, 158)
        Me.cmbregno.Name = "cmbregno"
        Me.cmbregno.Size = New System.Drawing.Size(160, 21)
        Me.cmbregno.TabIndex = 21
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(350, 158)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox2.TabIndex = 22
        Me.CheckBox2.Text = "Show Photo"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(10, 553)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(160, 120)
        Me.PictureBox1.TabIndex = 23
        '
        'lbl21cmbgroup
        '
        Me.lbl21cmbgroup.AutoSize = True
        Me.lbl21cmbgroup.Location = New System.Drawing.Point(520, 144)
        Me.lbl21cmbgroup.Name = "lbl21cmbgroup"
        Me.lbl21cmbgroup.Text = "Group"
        '
        'cmbgroup
        '
        Me.cmbgroup.FormattingEnabled = True
        Me.cmbgroup.Location = New System.Drawing.Point(520, 158)
        Me.cmbgroup.Name = "cmbgroup"
        Me.cmbgroup.Size = New System.Drawing.Size(160, 21)
        Me.cmbgroup.TabIndex = 24
        '
        'lbl21txtconsl
        '
        Me.lbl21txtconsl.AutoSize = True
        Me.lbl21txtconsl.Location = New System.Drawing.Point(690, 144)
        Me.lbl21txtconsl.Name = "lbl21txtconsl"
        Me.lbl21txtconsl.Text = "Dr Consultant"
        '
        'txtconsl
        '
        Me.txtconsl.Location = New System.Drawing.Point(690, 158)
        Me.txtconsl.Name = "txtconsl"
        Me.txtconsl.Size = New System.Drawing.Size(160, 20)
        Me.txtconsl.TabIndex = 25
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(860, 158)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox3.TabIndex = 26
        Me.CheckBox3.Text = "Test Group"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(10, 188)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker2.TabIndex = 27
        '
        'CheckBox5
        '
        Me.CheckBox5.Location = New System.Drawing.Point(180, 188)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox5.TabIndex = 28
        Me.CheckBox5.Text = "Report Date"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.Location = New System.Drawing.Point(350, 188)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(160, 20)
        Me.RadioButton3.TabIndex = 29
        Me.RadioButton3.Text = "By Reg No"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'Label4time
        '
        Me.Label4time.Location = New System.Drawing.Point(520, 188)
        Me.Label4time.Name = "Label4time"
        Me.Label4time.Size = New System.Drawing.Size(160, 20)
        Me.Label4time.TabIndex = 30
        Me.Label4time.Text = ""
        '
        'btndel
        '
        Me.btndel.Location = New System.Drawing.Point(690, 188)
        Me.btndel.Name = "btndel"
        Me.btndel.Size = New System.Drawing.Size(160, 25)
        Me.btndel.TabIndex = 31
        Me.btndel.Text = "Delete"
        Me.btndel.UseVisualStyleBackColor = True
        '
        'btnupdate
        '
        Me.btnupdate.Location = New System.Drawing.Point(860, 188)
        Me.btnupdate.Name = "btnupdate"
        Me.btnupdate.Size = New System.Drawing.Size(160, 25)
        Me.btnupdate.TabIndex = 32
        Me.btnupdate.Text = "Update"
        Me.btnupdate.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(10, 233)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(160, 25)
        Me.Button1.TabIndex = 33
        Me.Button1.Text = "Button1"
        Me.Button1.Visible = False
        Me.Button1.UseVisualStyleBackColor = True
        '
        'lbl21DateTimePicker1
        '
        Me.lbl21DateTimePicker1.AutoSize = True
        Me.lbl21DateTimePicker1.Location = New System.Drawing.Point(180, 219)
        Me.lbl21DateTimePicker1.Name = "lbl21DateTimePicker1"
        Me.lbl21DateTimePicker1.Text = "Report Date"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(180, 233)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker1.TabIndex = 34
        '
        'lbl21txtreceiptno
        '
        Me.lbl21txtreceiptno.AutoSize = True
        Me.lbl21txtreceiptno.Location = New System.Drawing.Point(350, 219)
        Me.lbl21txtreceiptno.Name = "lbl21txtreceiptno"
        Me.lbl21txtreceiptno.Text = "Receipt No"
        '
        'txtreceiptno
        '
        Me.txtreceiptno.Location = New System.Drawing.Point(350, 233)
        Me.txtreceiptno.Name = "txtreceiptno"
        Me.txtreceiptno.Size = New System.Drawing.Size(160, 20)
        Me.txtreceiptno.TabIndex = 35
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(520, 233)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox1.TabIndex = 36
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(690, 233)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(160, 20)
        Me.RadioButton1.TabIndex = 37
        Me.RadioButton1.Text = "RadioButton1"
        Me.RadioButton1.Visible = False
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(860, 233)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(160, 20)
        Me.RadioButton2.TabIndex = 38
        Me.RadioButton2.Text = "Discount"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'lbl21ComboBox2
        '
        Me.lbl21ComboBox2.AutoSize = True
        Me.lbl21ComboBox2.Location = New System.Drawing.Point(10, 264)
        Me.lbl21ComboBox2.Name = "lbl21ComboBox2"
        Me.lbl21ComboBox2.Text = "Parameter"
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(10, 278)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox2.TabIndex = 39
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(180, 278)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox4.TabIndex = 40
        Me.CheckBox4.Text = "Test Details"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'lblusermake
        '
        Me.lblusermake.Location = New System.Drawing.Point(350, 278)
        Me.lblusermake.Name = "lblusermake"
        Me.lblusermake.Size = New System.Drawing.Size(160, 20)
        Me.lblusermake.TabIndex = 41
        Me.lblusermake.Text = "Usermake"
        '
        'lbl21DateTimePicker3dob
        '
        Me.lbl21DateTimePicker3dob.AutoSize = True
        Me.lbl21DateTimePicker3dob.Location = New System.Drawing.Point(520, 264)
        Me.lbl21DateTimePicker3dob.Name = "lbl21DateTimePicker3dob"
        Me.lbl21DateTimePicker3dob.Text = "Date Of Birth"
        '
        'DateTimePicker3dob
        '
        Me.DateTimePicker3dob.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker3dob.Location = New System.Drawing.Point(520, 278)
        Me.DateTimePicker3dob.Name = "DateTimePicker3dob"
        Me.DateTimePicker3dob.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker3dob.TabIndex = 42
        '
        'CheckBox6
        '
        Me.CheckBox6.Location = New System.Drawing.Point(690, 278)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox6.TabIndex = 43
        Me.CheckBox6.Text = "Today's Patients"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'lbl21txttokenno
        '
        Me.lbl21txttokenno.AutoSize = True
        Me.lbl21txttokenno.Location = New System.Drawing.Point(860, 264)
        Me.lbl21txttokenno.Name = "lbl21txttokenno"
        Me.lbl21txttokenno.Text = "Token No"
        '
        'txttokenno
        '
        Me.txttokenno.Location = New System.Drawing.Point(860, 278)
        Me.txttokenno.Name = "txttokenno"
        Me.txttokenno.Size = New System.Drawing.Size(160, 20)
        Me.txttokenno.TabIndex = 44
        '
        'lbl21ComboBox3
        '
        Me.lbl21ComboBox3.AutoSize = True
        Me.lbl21ComboBox3.Location = New System.Drawing.Point(10, 309)
        Me.lbl21ComboBox3.Name = "lbl21ComboBox3"
        Me.lbl21ComboBox3.Text = "Testname"
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(10, 323)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox3.TabIndex = 45
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(180, 323)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(160, 20)
        Me.TextBox2.TabIndex = 46
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(350, 323)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(160, 25)
        Me.Button5.TabIndex = 47
        Me.Button5.Text = "Repair Table"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(520, 323)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(160, 25)
        Me.Button4.TabIndex = 48
        Me.Button4.Text = "Delete"
        Me.Button4.Visible = False
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(690, 323)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(160, 25)
        Me.Button3.TabIndex = 49
        Me.Button3.Text = "Save and Print"
        Me.Button3.Visible = False
        Me.Button3.UseVisualStyleBackColor = True
        '
        'sampleentryold
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1040, 683)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.lbl21ComboBox3)
        Me.Controls.Add(Me.txttokenno)
        Me.Controls.Add(Me.lbl21txttokenno)
        Me.Controls.Add(Me.CheckBox6)
        Me.Controls.Add(Me.DateTimePicker3dob)
        Me.Controls.Add(Me.lbl21DateTimePicker3dob)
        Me.Controls.Add(Me.lblusermake)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.lbl21ComboBox2)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.txtreceiptno)
        Me.Controls.Add(Me.lbl21txtreceiptno)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.lbl21DateTimePicker1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnupdate)
        Me.Controls.Add(Me.btndel)
        Me.Controls.Add(Me.Label4time)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.CheckBox5)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.txtconsl)
        Me.Controls.Add(Me.lbl21txtconsl)
        Me.Controls.Add(Me.cmbgroup)
        Me.Controls.Add(Me.lbl21cmbgroup)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.cmbregno)
        Me.Controls.Add(Me.lbl21cmbregno)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.txtdue)
        Me.Controls.Add(Me.lbl21txtdue)
        Me.Controls.Add(Me.txtpaidamt)
        Me.Controls.Add(Me.lbl21txtpaidamt)
        Me.Controls.Add(Me.txtnetamt)
        Me.Controls.Add(Me.lbl21txtnetamt)
        Me.Controls.Add(Me.txtdisamt)
        Me.Controls.Add(Me.lbl21txtdisamt)
        Me.Controls.Add(Me.txtdisper)
        Me.Controls.Add(Me.lbl21txtdisper)
        Me.Controls.Add(Me.txtamount)
        Me.Controls.Add(Me.lbl21txtamount)
        Me.Controls.Add(Me.cmbperson)
        Me.Controls.Add(Me.lbl21cmbperson)
        Me.Controls.Add(Me.cmbdoctor)
        Me.Controls.Add(Me.lbl21cmbdoctor)
        Me.Controls.Add(Me.DataGridView1username)
        Me.Controls.Add(Me.cmbtestcode)
        Me.Controls.Add(Me.lbl21cmbtestcode)
        Me.Controls.Add(Me.cmbtestname)
        Me.Controls.Add(Me.lbl21cmbtestname)
        Me.Controls.Add(Me.txtaddress)
        Me.Controls.Add(Me.lbl21txtaddress)
        Me.Controls.Add(Me.txtnic)
        Me.Controls.Add(Me.lbl21txtnic)
        Me.Controls.Add(Me.txtmob)
        Me.Controls.Add(Me.lbl21txtmob)
        Me.Controls.Add(Me.cmbgender)
        Me.Controls.Add(Me.lbl21cmbgender)
        Me.Controls.Add(Me.cmbyear)
        Me.Controls.Add(Me.lbl21cmbyear)
        Me.Controls.Add(Me.txtage)
        Me.Controls.Add(Me.lbl21txtage)
        Me.Controls.Add(Me.DATETIMEPIKER1testbooking)
        Me.Controls.Add(Me.lbl21DATETIMEPIKER1testbooking)
        Me.Controls.Add(Me.txtidno)
        Me.Controls.Add(Me.lbl21txtidno)
        Me.Controls.Add(Me.cmbpatient)
        Me.Controls.Add(Me.lbl21cmbpatient)
        Me.Name = "sampleentryold"
        Me.Text = "sampleentryold"
        CType(Me.DataGridView1username, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents lbl21cmbpatient As System.Windows.Forms.Label
    Friend WithEvents lbl21txtidno As System.Windows.Forms.Label
    Friend WithEvents lbl21DATETIMEPIKER1testbooking As System.Windows.Forms.Label
    Friend WithEvents lbl21txtage As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbyear As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbgender As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmob As System.Windows.Forms.Label
    Friend WithEvents lbl21txtnic As System.Windows.Forms.Label
    Friend WithEvents lbl21txtaddress As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbtestname As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbtestcode As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbdoctor As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbperson As System.Windows.Forms.Label
    Friend WithEvents lbl21txtamount As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdisper As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdisamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtnetamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpaidamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdue As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbregno As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbgroup As System.Windows.Forms.Label
    Friend WithEvents lbl21txtconsl As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtreceiptno As System.Windows.Forms.Label
    Friend WithEvents lbl21ComboBox2 As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker3dob As System.Windows.Forms.Label
    Friend WithEvents lbl21txttokenno As System.Windows.Forms.Label
    Friend WithEvents lbl21ComboBox3 As System.Windows.Forms.Label

    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
End Class
