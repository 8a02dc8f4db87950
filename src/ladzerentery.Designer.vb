<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ladzerentery
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lblopeninglock = New System.Windows.Forms.Label()
        Me.cmbgroup = New System.Windows.Forms.TextBox()
        Me.lbl21cmbgroup = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.lbl21TextBox5 = New System.Windows.Forms.Label()
        Me.txtaadharno = New System.Windows.Forms.TextBox()
        Me.lbl21txtaadharno = New System.Windows.Forms.Label()
        Me.txtaccountnameedit = New System.Windows.Forms.TextBox()
        Me.lbl21txtaccountnameedit = New System.Windows.Forms.Label()
        Me.txtaddress1 = New System.Windows.Forms.TextBox()
        Me.lbl21txtaddress1 = New System.Windows.Forms.Label()
        Me.txtaddress2 = New System.Windows.Forms.TextBox()
        Me.lbl21txtaddress2 = New System.Windows.Forms.Label()
        Me.txtcreditlimit = New System.Windows.Forms.TextBox()
        Me.lbl21txtcreditlimit = New System.Windows.Forms.Label()
        Me.txtcropp = New System.Windows.Forms.TextBox()
        Me.lbl21txtcropp = New System.Windows.Forms.Label()
        Me.txtdlno = New System.Windows.Forms.TextBox()
        Me.lbl21txtdlno = New System.Windows.Forms.Label()
        Me.txtdropp = New System.Windows.Forms.TextBox()
        Me.lbl21txtdropp = New System.Windows.Forms.Label()
        Me.txtemail = New System.Windows.Forms.TextBox()
        Me.lbl21txtemail = New System.Windows.Forms.Label()
        Me.txtmob1 = New System.Windows.Forms.TextBox()
        Me.lbl21txtmob1 = New System.Windows.Forms.Label()
        Me.txtmoB2 = New System.Windows.Forms.TextBox()
        Me.lbl21txtmoB2 = New System.Windows.Forms.Label()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.lbl21txtname = New System.Windows.Forms.Label()
        Me.txtpanno = New System.Windows.Forms.TextBox()
        Me.lbl21txtpanno = New System.Windows.Forms.Label()
        Me.txtpatientregno = New System.Windows.Forms.TextBox()
        Me.lbl21txtpatientregno = New System.Windows.Forms.Label()
        Me.txtpicode = New System.Windows.Forms.TextBox()
        Me.lbl21txtpicode = New System.Windows.Forms.Label()
        Me.txtprintingname = New System.Windows.Forms.TextBox()
        Me.lbl21txtprintingname = New System.Windows.Forms.Label()
        Me.txtregno = New System.Windows.Forms.TextBox()
        Me.lbl21txtregno = New System.Windows.Forms.Label()
        Me.cmbbillingon = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbbillingon = New System.Windows.Forms.Label()
        Me.cmbcity = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbcity = New System.Windows.Forms.Label()
        Me.cmbhqtname = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbhqtname = New System.Windows.Forms.Label()
        Me.cmbperson = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbperson = New System.Windows.Forms.Label()
        Me.cmbstate = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbstate = New System.Windows.Forms.Label()
        Me.DateTimePicker1oppdate = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker1oppdate = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(12, 27)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(155, 24)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = ""
        '
        'lblopeninglock
        '
        Me.lblopeninglock.Location = New System.Drawing.Point(177, 27)
        Me.lblopeninglock.Name = "lblopeninglock"
        Me.lblopeninglock.Size = New System.Drawing.Size(155, 24)
        Me.lblopeninglock.TabIndex = 1
        Me.lblopeninglock.Text = "Openinglock"
        '
        'lbl21cmbgroup
        '
        Me.lbl21cmbgroup.AutoSize = True
        Me.lbl21cmbgroup.Location = New System.Drawing.Point(342, 13)
        Me.lbl21cmbgroup.Name = "lbl21cmbgroup"
        Me.lbl21cmbgroup.Text = "Account Group"
        '
        'cmbgroup
        '
        Me.cmbgroup.Location = New System.Drawing.Point(342, 27)
        Me.cmbgroup.Name = "cmbgroup"
        Me.cmbgroup.Size = New System.Drawing.Size(155, 24)
        Me.cmbgroup.TabIndex = 2
        '
        'lbl21TextBox5
        '
        Me.lbl21TextBox5.AutoSize = True
        Me.lbl21TextBox5.Location = New System.Drawing.Point(507, 13)
        Me.lbl21TextBox5.Name = "lbl21TextBox5"
        Me.lbl21TextBox5.Text = "Account Id"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(507, 27)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(155, 24)
        Me.TextBox5.TabIndex = 3
        '
        'lbl21txtaadharno
        '
        Me.lbl21txtaadharno.AutoSize = True
        Me.lbl21txtaadharno.Location = New System.Drawing.Point(672, 13)
        Me.lbl21txtaadharno.Name = "lbl21txtaadharno"
        Me.lbl21txtaadharno.Text = "Aadhar No"
        '
        'txtaadharno
        '
        Me.txtaadharno.Location = New System.Drawing.Point(672, 27)
        Me.txtaadharno.Name = "txtaadharno"
        Me.txtaadharno.Size = New System.Drawing.Size(155, 24)
        Me.txtaadharno.TabIndex = 4
        '
        'lbl21txtaccountnameedit
        '
        Me.lbl21txtaccountnameedit.AutoSize = True
        Me.lbl21txtaccountnameedit.Location = New System.Drawing.Point(837, 13)
        Me.lbl21txtaccountnameedit.Name = "lbl21txtaccountnameedit"
        Me.lbl21txtaccountnameedit.Text = "Old Name (Edit)"
        '
        'txtaccountnameedit
        '
        Me.txtaccountnameedit.Location = New System.Drawing.Point(837, 27)
        Me.txtaccountnameedit.Name = "txtaccountnameedit"
        Me.txtaccountnameedit.Size = New System.Drawing.Size(155, 24)
        Me.txtaccountnameedit.TabIndex = 5
        '
        'lbl21txtaddress1
        '
        Me.lbl21txtaddress1.AutoSize = True
        Me.lbl21txtaddress1.Location = New System.Drawing.Point(12, 58)
        Me.lbl21txtaddress1.Name = "lbl21txtaddress1"
        Me.lbl21txtaddress1.Text = "Address 1"
        '
        'txtaddress1
        '
        Me.txtaddress1.Location = New System.Drawing.Point(12, 72)
        Me.txtaddress1.Name = "txtaddress1"
        Me.txtaddress1.Size = New System.Drawing.Size(155, 24)
        Me.txtaddress1.TabIndex = 6
        '
        'lbl21txtaddress2
        '
        Me.lbl21txtaddress2.AutoSize = True
        Me.lbl21txtaddress2.Location = New System.Drawing.Point(177, 58)
        Me.lbl21txtaddress2.Name = "lbl21txtaddress2"
        Me.lbl21txtaddress2.Text = "Address 2"
        '
        'txtaddress2
        '
        Me.txtaddress2.Location = New System.Drawing.Point(177, 72)
        Me.txtaddress2.Name = "txtaddress2"
        Me.txtaddress2.Size = New System.Drawing.Size(155, 24)
        Me.txtaddress2.TabIndex = 7
        '
        'lbl21txtcreditlimit
        '
        Me.lbl21txtcreditlimit.AutoSize = True
        Me.lbl21txtcreditlimit.Location = New System.Drawing.Point(342, 58)
        Me.lbl21txtcreditlimit.Name = "lbl21txtcreditlimit"
        Me.lbl21txtcreditlimit.Text = "Credit Limit"
        '
        'txtcreditlimit
        '
        Me.txtcreditlimit.Location = New System.Drawing.Point(342, 72)
        Me.txtcreditlimit.Name = "txtcreditlimit"
        Me.txtcreditlimit.Size = New System.Drawing.Size(155, 24)
        Me.txtcreditlimit.TabIndex = 8
        Me.txtcreditlimit.Text = "0"
        '
        'lbl21txtcropp
        '
        Me.lbl21txtcropp.AutoSize = True
        Me.lbl21txtcropp.Location = New System.Drawing.Point(507, 58)
        Me.lbl21txtcropp.Name = "lbl21txtcropp"
        Me.lbl21txtcropp.Text = "Opening Cr"
        '
        'txtcropp
        '
        Me.txtcropp.Location = New System.Drawing.Point(507, 72)
        Me.txtcropp.Name = "txtcropp"
        Me.txtcropp.Size = New System.Drawing.Size(155, 24)
        Me.txtcropp.TabIndex = 9
        Me.txtcropp.Text = "0"
        '
        'lbl21txtdlno
        '
        Me.lbl21txtdlno.AutoSize = True
        Me.lbl21txtdlno.Location = New System.Drawing.Point(672, 58)
        Me.lbl21txtdlno.Name = "lbl21txtdlno"
        Me.lbl21txtdlno.Text = "DL No"
        '
        'txtdlno
        '
        Me.txtdlno.Location = New System.Drawing.Point(672, 72)
        Me.txtdlno.Name = "txtdlno"
        Me.txtdlno.Size = New System.Drawing.Size(155, 24)
        Me.txtdlno.TabIndex = 10
        '
        'lbl21txtdropp
        '
        Me.lbl21txtdropp.AutoSize = True
        Me.lbl21txtdropp.Location = New System.Drawing.Point(837, 58)
        Me.lbl21txtdropp.Name = "lbl21txtdropp"
        Me.lbl21txtdropp.Text = "Opening Dr"
        '
        'txtdropp
        '
        Me.txtdropp.Location = New System.Drawing.Point(837, 72)
        Me.txtdropp.Name = "txtdropp"
        Me.txtdropp.Size = New System.Drawing.Size(155, 24)
        Me.txtdropp.TabIndex = 11
        Me.txtdropp.Text = "0"
        '
        'lbl21txtemail
        '
        Me.lbl21txtemail.AutoSize = True
        Me.lbl21txtemail.Location = New System.Drawing.Point(12, 103)
        Me.lbl21txtemail.Name = "lbl21txtemail"
        Me.lbl21txtemail.Text = "Email"
        '
        'txtemail
        '
        Me.txtemail.Location = New System.Drawing.Point(12, 117)
        Me.txtemail.Name = "txtemail"
        Me.txtemail.Size = New System.Drawing.Size(155, 24)
        Me.txtemail.TabIndex = 12
        '
        'lbl21txtmob1
        '
        Me.lbl21txtmob1.AutoSize = True
        Me.lbl21txtmob1.Location = New System.Drawing.Point(177, 103)
        Me.lbl21txtmob1.Name = "lbl21txtmob1"
        Me.lbl21txtmob1.Text = "Mobile 1"
        '
        'txtmob1
        '
        Me.txtmob1.Location = New System.Drawing.Point(177, 117)
        Me.txtmob1.Name = "txtmob1"
        Me.txtmob1.Size = New System.Drawing.Size(155, 24)
        Me.txtmob1.TabIndex = 13
        '
        'lbl21txtmoB2
        '
        Me.lbl21txtmoB2.AutoSize = True
        Me.lbl21txtmoB2.Location = New System.Drawing.Point(342, 103)
        Me.lbl21txtmoB2.Name = "lbl21txtmoB2"
        Me.lbl21txtmoB2.Text = "Mobile 2"
        '
        'txtmoB2
        '
        Me.txtmoB2.Location = New System.Drawing.Point(342, 117)
        Me.txtmoB2.Name = "txtmoB2"
        Me.txtmoB2.Size = New System.Drawing.Size(155, 24)
        Me.txtmoB2.TabIndex = 14
        '
        'lbl21txtname
        '
        Me.lbl21txtname.AutoSize = True
        Me.lbl21txtname.Location = New System.Drawing.Point(507, 103)
        Me.lbl21txtname.Name = "lbl21txtname"
        Me.lbl21txtname.Text = "Account Name"
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(507, 117)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(155, 24)
        Me.txtname.TabIndex = 15
        '
        'lbl21txtpanno
        '
        Me.lbl21txtpanno.AutoSize = True
        Me.lbl21txtpanno.Location = New System.Drawing.Point(672, 103)
        Me.lbl21txtpanno.Name = "lbl21txtpanno"
        Me.lbl21txtpanno.Text = "PAN No"
        '
        'txtpanno
        '
        Me.txtpanno.Location = New System.Drawing.Point(672, 117)
        Me.txtpanno.Name = "txtpanno"
        Me.txtpanno.Size = New System.Drawing.Size(155, 24)
        Me.txtpanno.TabIndex = 16
        '
        'lbl21txtpatientregno
        '
        Me.lbl21txtpatientregno.AutoSize = True
        Me.lbl21txtpatientregno.Location = New System.Drawing.Point(837, 103)
        Me.lbl21txtpatientregno.Name = "lbl21txtpatientregno"
        Me.lbl21txtpatientregno.Text = "Patient Reg No"
        '
        'txtpatientregno
        '
        Me.txtpatientregno.Location = New System.Drawing.Point(837, 117)
        Me.txtpatientregno.Name = "txtpatientregno"
        Me.txtpatientregno.Size = New System.Drawing.Size(155, 24)
        Me.txtpatientregno.TabIndex = 17
        '
        'lbl21txtpicode
        '
        Me.lbl21txtpicode.AutoSize = True
        Me.lbl21txtpicode.Location = New System.Drawing.Point(12, 148)
        Me.lbl21txtpicode.Name = "lbl21txtpicode"
        Me.lbl21txtpicode.Text = "Pincode"
        '
        'txtpicode
        '
        Me.txtpicode.Location = New System.Drawing.Point(12, 162)
        Me.txtpicode.Name = "txtpicode"
        Me.txtpicode.Size = New System.Drawing.Size(155, 24)
        Me.txtpicode.TabIndex = 18
        '
        'lbl21txtprintingname
        '
        Me.lbl21txtprintingname.AutoSize = True
        Me.lbl21txtprintingname.Location = New System.Drawing.Point(177, 148)
        Me.lbl21txtprintingname.Name = "lbl21txtprintingname"
        Me.lbl21txtprintingname.Text = "Printing Name"
        '
        'txtprintingname
        '
        Me.txtprintingname.Location = New System.Drawing.Point(177, 162)
        Me.txtprintingname.Name = "txtprintingname"
        Me.txtprintingname.Size = New System.Drawing.Size(155, 24)
        Me.txtprintingname.TabIndex = 19
        '
        'lbl21txtregno
        '
        Me.lbl21txtregno.AutoSize = True
        Me.lbl21txtregno.Location = New System.Drawing.Point(342, 148)
        Me.lbl21txtregno.Name = "lbl21txtregno"
        Me.lbl21txtregno.Text = "GSTIN"
        '
        'txtregno
        '
        Me.txtregno.Location = New System.Drawing.Point(342, 162)
        Me.txtregno.Name = "txtregno"
        Me.txtregno.Size = New System.Drawing.Size(155, 24)
        Me.txtregno.TabIndex = 20
        '
        'lbl21cmbbillingon
        '
        Me.lbl21cmbbillingon.AutoSize = True
        Me.lbl21cmbbillingon.Location = New System.Drawing.Point(507, 148)
        Me.lbl21cmbbillingon.Name = "lbl21cmbbillingon"
        Me.lbl21cmbbillingon.Text = "Billing On"
        '
        'cmbbillingon
        '
        Me.cmbbillingon.Location = New System.Drawing.Point(507, 162)
        Me.cmbbillingon.Name = "cmbbillingon"
        Me.cmbbillingon.Size = New System.Drawing.Size(155, 24)
        Me.cmbbillingon.TabIndex = 21
        '
        'lbl21cmbcity
        '
        Me.lbl21cmbcity.AutoSize = True
        Me.lbl21cmbcity.Location = New System.Drawing.Point(672, 148)
        Me.lbl21cmbcity.Name = "lbl21cmbcity"
        Me.lbl21cmbcity.Text = "City"
        '
        'cmbcity
        '
        Me.cmbcity.Location = New System.Drawing.Point(672, 162)
        Me.cmbcity.Name = "cmbcity"
        Me.cmbcity.Size = New System.Drawing.Size(155, 24)
        Me.cmbcity.TabIndex = 22
        '
        'lbl21cmbhqtname
        '
        Me.lbl21cmbhqtname.AutoSize = True
        Me.lbl21cmbhqtname.Location = New System.Drawing.Point(837, 148)
        Me.lbl21cmbhqtname.Name = "lbl21cmbhqtname"
        Me.lbl21cmbhqtname.Text = "HQ Name"
        '
        'cmbhqtname
        '
        Me.cmbhqtname.Location = New System.Drawing.Point(837, 162)
        Me.cmbhqtname.Name = "cmbhqtname"
        Me.cmbhqtname.Size = New System.Drawing.Size(155, 24)
        Me.cmbhqtname.TabIndex = 23
        '
        'lbl21cmbperson
        '
        Me.lbl21cmbperson.AutoSize = True
        Me.lbl21cmbperson.Location = New System.Drawing.Point(12, 193)
        Me.lbl21cmbperson.Name = "lbl21cmbperson"
        Me.lbl21cmbperson.Text = "Person Name"
        '
        'cmbperson
        '
        Me.cmbperson.Location = New System.Drawing.Point(12, 207)
        Me.cmbperson.Name = "cmbperson"
        Me.cmbperson.Size = New System.Drawing.Size(155, 24)
        Me.cmbperson.TabIndex = 24
        '
        'lbl21cmbstate
        '
        Me.lbl21cmbstate.AutoSize = True
        Me.lbl21cmbstate.Location = New System.Drawing.Point(177, 193)
        Me.lbl21cmbstate.Name = "lbl21cmbstate"
        Me.lbl21cmbstate.Text = "State Name"
        '
        'cmbstate
        '
        Me.cmbstate.Location = New System.Drawing.Point(177, 207)
        Me.cmbstate.Name = "cmbstate"
        Me.cmbstate.Size = New System.Drawing.Size(155, 24)
        Me.cmbstate.TabIndex = 25
        '
        'lbl21DateTimePicker1oppdate
        '
        Me.lbl21DateTimePicker1oppdate.AutoSize = True
        Me.lbl21DateTimePicker1oppdate.Location = New System.Drawing.Point(342, 193)
        Me.lbl21DateTimePicker1oppdate.Name = "lbl21DateTimePicker1oppdate"
        Me.lbl21DateTimePicker1oppdate.Text = "Opening Date"
        '
        'DateTimePicker1oppdate
        '
        Me.DateTimePicker1oppdate.Location = New System.Drawing.Point(342, 207)
        Me.DateTimePicker1oppdate.Name = "DateTimePicker1oppdate"
        Me.DateTimePicker1oppdate.Size = New System.Drawing.Size(155, 24)
        Me.DateTimePicker1oppdate.TabIndex = 26
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Location = New System.Drawing.Point(507, 207)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(155, 24)
        Me.LinkLabel1.TabIndex = 27
        Me.LinkLabel1.Text = "Help Video"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(672, 207)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(155, 24)
        Me.Button1.TabIndex = 28
        Me.Button1.Text = "Save Account"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(837, 207)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(155, 24)
        Me.Button2.TabIndex = 29
        Me.Button2.Text = "Update Account"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(12, 237)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(155, 24)
        Me.Button3.TabIndex = 30
        Me.Button3.Text = "Delete Account"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(177, 237)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(155, 24)
        Me.Button4.TabIndex = 31
        Me.Button4.Text = "Close"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnCount = 1
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(12, 273)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView1.TabIndex = 32
        '
        'DataGridView2
        '
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.ColumnCount = 3
        Me.DataGridView2.Location = New System.Drawing.Point(12, 465)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView2.TabIndex = 33
        '
        'ladzerentery
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1004, 657)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.DateTimePicker1oppdate)
        Me.Controls.Add(Me.lbl21DateTimePicker1oppdate)
        Me.Controls.Add(Me.cmbstate)
        Me.Controls.Add(Me.lbl21cmbstate)
        Me.Controls.Add(Me.cmbperson)
        Me.Controls.Add(Me.lbl21cmbperson)
        Me.Controls.Add(Me.cmbhqtname)
        Me.Controls.Add(Me.lbl21cmbhqtname)
        Me.Controls.Add(Me.cmbcity)
        Me.Controls.Add(Me.lbl21cmbcity)
        Me.Controls.Add(Me.cmbbillingon)
        Me.Controls.Add(Me.lbl21cmbbillingon)
        Me.Controls.Add(Me.txtregno)
        Me.Controls.Add(Me.lbl21txtregno)
        Me.Controls.Add(Me.txtprintingname)
        Me.Controls.Add(Me.lbl21txtprintingname)
        Me.Controls.Add(Me.txtpicode)
        Me.Controls.Add(Me.lbl21txtpicode)
        Me.Controls.Add(Me.txtpatientregno)
        Me.Controls.Add(Me.lbl21txtpatientregno)
        Me.Controls.Add(Me.txtpanno)
        Me.Controls.Add(Me.lbl21txtpanno)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.lbl21txtname)
        Me.Controls.Add(Me.txtmoB2)
        Me.Controls.Add(Me.lbl21txtmoB2)
        Me.Controls.Add(Me.txtmob1)
        Me.Controls.Add(Me.lbl21txtmob1)
        Me.Controls.Add(Me.txtemail)
        Me.Controls.Add(Me.lbl21txtemail)
        Me.Controls.Add(Me.txtdropp)
        Me.Controls.Add(Me.lbl21txtdropp)
        Me.Controls.Add(Me.txtdlno)
        Me.Controls.Add(Me.lbl21txtdlno)
        Me.Controls.Add(Me.txtcropp)
        Me.Controls.Add(Me.lbl21txtcropp)
        Me.Controls.Add(Me.txtcreditlimit)
        Me.Controls.Add(Me.lbl21txtcreditlimit)
        Me.Controls.Add(Me.txtaddress2)
        Me.Controls.Add(Me.lbl21txtaddress2)
        Me.Controls.Add(Me.txtaddress1)
        Me.Controls.Add(Me.lbl21txtaddress1)
        Me.Controls.Add(Me.txtaccountnameedit)
        Me.Controls.Add(Me.lbl21txtaccountnameedit)
        Me.Controls.Add(Me.txtaadharno)
        Me.Controls.Add(Me.lbl21txtaadharno)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.lbl21TextBox5)
        Me.Controls.Add(Me.cmbgroup)
        Me.Controls.Add(Me.lbl21cmbgroup)
        Me.Controls.Add(Me.lblopeninglock)
        Me.Controls.Add(Me.Label18)
        Me.Name = "ladzerentery"
        Me.Text = "ladzerentery"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl21cmbgroup As System.Windows.Forms.Label
    Friend WithEvents lbl21TextBox5 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtaadharno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtaccountnameedit As System.Windows.Forms.Label
    Friend WithEvents lbl21txtaddress1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtaddress2 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcreditlimit As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcropp As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdlno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdropp As System.Windows.Forms.Label
    Friend WithEvents lbl21txtemail As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmob1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmoB2 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpanno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpatientregno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpicode As System.Windows.Forms.Label
    Friend WithEvents lbl21txtprintingname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtregno As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbbillingon As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbcity As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbhqtname As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbperson As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbstate As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker1oppdate As System.Windows.Forms.Label

    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
End Class
