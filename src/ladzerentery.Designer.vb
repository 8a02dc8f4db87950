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
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.txtaadharno = New System.Windows.Forms.TextBox()
        Me.txtaccountnameedit = New System.Windows.Forms.TextBox()
        Me.txtaddress1 = New System.Windows.Forms.TextBox()
        Me.txtaddress2 = New System.Windows.Forms.TextBox()
        Me.txtcreditlimit = New System.Windows.Forms.TextBox()
        Me.txtcropp = New System.Windows.Forms.TextBox()
        Me.txtdlno = New System.Windows.Forms.TextBox()
        Me.txtdropp = New System.Windows.Forms.TextBox()
        Me.txtemail = New System.Windows.Forms.TextBox()
        Me.txtmob1 = New System.Windows.Forms.TextBox()
        Me.txtmoB2 = New System.Windows.Forms.TextBox()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.txtpanno = New System.Windows.Forms.TextBox()
        Me.txtpatientregno = New System.Windows.Forms.TextBox()
        Me.txtpicode = New System.Windows.Forms.TextBox()
        Me.txtprintingname = New System.Windows.Forms.TextBox()
        Me.txtregno = New System.Windows.Forms.TextBox()
        Me.cmbbillingon = New System.Windows.Forms.ComboBox()
        Me.cmbcity = New System.Windows.Forms.ComboBox()
        Me.cmbhqtname = New System.Windows.Forms.ComboBox()
        Me.cmbperson = New System.Windows.Forms.ComboBox()
        Me.cmbstate = New System.Windows.Forms.ComboBox()
        Me.DateTimePicker1oppdate = New System.Windows.Forms.DateTimePicker()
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
        Me.Label18.Location = New System.Drawing.Point(12, 12)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(155, 24)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "Label18"
        '
        'lblopeninglock
        '
        Me.lblopeninglock.Location = New System.Drawing.Point(177, 12)
        Me.lblopeninglock.Name = "lblopeninglock"
        Me.lblopeninglock.Size = New System.Drawing.Size(155, 24)
        Me.lblopeninglock.TabIndex = 1
        Me.lblopeninglock.Text = "Openinglock"
        '
        'cmbgroup
        '
        Me.cmbgroup.Location = New System.Drawing.Point(342, 12)
        Me.cmbgroup.Name = "cmbgroup"
        Me.cmbgroup.Size = New System.Drawing.Size(155, 24)
        Me.cmbgroup.TabIndex = 2
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(507, 12)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(155, 24)
        Me.TextBox5.TabIndex = 3
        '
        'txtaadharno
        '
        Me.txtaadharno.Location = New System.Drawing.Point(672, 12)
        Me.txtaadharno.Name = "txtaadharno"
        Me.txtaadharno.Size = New System.Drawing.Size(155, 24)
        Me.txtaadharno.TabIndex = 4
        '
        'txtaccountnameedit
        '
        Me.txtaccountnameedit.Location = New System.Drawing.Point(837, 12)
        Me.txtaccountnameedit.Name = "txtaccountnameedit"
        Me.txtaccountnameedit.Size = New System.Drawing.Size(155, 24)
        Me.txtaccountnameedit.TabIndex = 5
        '
        'txtaddress1
        '
        Me.txtaddress1.Location = New System.Drawing.Point(12, 42)
        Me.txtaddress1.Name = "txtaddress1"
        Me.txtaddress1.Size = New System.Drawing.Size(155, 24)
        Me.txtaddress1.TabIndex = 6
        '
        'txtaddress2
        '
        Me.txtaddress2.Location = New System.Drawing.Point(177, 42)
        Me.txtaddress2.Name = "txtaddress2"
        Me.txtaddress2.Size = New System.Drawing.Size(155, 24)
        Me.txtaddress2.TabIndex = 7
        '
        'txtcreditlimit
        '
        Me.txtcreditlimit.Location = New System.Drawing.Point(342, 42)
        Me.txtcreditlimit.Name = "txtcreditlimit"
        Me.txtcreditlimit.Size = New System.Drawing.Size(155, 24)
        Me.txtcreditlimit.TabIndex = 8
        Me.txtcreditlimit.Text = "0"
        '
        'txtcropp
        '
        Me.txtcropp.Location = New System.Drawing.Point(507, 42)
        Me.txtcropp.Name = "txtcropp"
        Me.txtcropp.Size = New System.Drawing.Size(155, 24)
        Me.txtcropp.TabIndex = 9
        Me.txtcropp.Text = "0"
        '
        'txtdlno
        '
        Me.txtdlno.Location = New System.Drawing.Point(672, 42)
        Me.txtdlno.Name = "txtdlno"
        Me.txtdlno.Size = New System.Drawing.Size(155, 24)
        Me.txtdlno.TabIndex = 10
        '
        'txtdropp
        '
        Me.txtdropp.Location = New System.Drawing.Point(837, 42)
        Me.txtdropp.Name = "txtdropp"
        Me.txtdropp.Size = New System.Drawing.Size(155, 24)
        Me.txtdropp.TabIndex = 11
        Me.txtdropp.Text = "0"
        '
        'txtemail
        '
        Me.txtemail.Location = New System.Drawing.Point(12, 72)
        Me.txtemail.Name = "txtemail"
        Me.txtemail.Size = New System.Drawing.Size(155, 24)
        Me.txtemail.TabIndex = 12
        '
        'txtmob1
        '
        Me.txtmob1.Location = New System.Drawing.Point(177, 72)
        Me.txtmob1.Name = "txtmob1"
        Me.txtmob1.Size = New System.Drawing.Size(155, 24)
        Me.txtmob1.TabIndex = 13
        '
        'txtmoB2
        '
        Me.txtmoB2.Location = New System.Drawing.Point(342, 72)
        Me.txtmoB2.Name = "txtmoB2"
        Me.txtmoB2.Size = New System.Drawing.Size(155, 24)
        Me.txtmoB2.TabIndex = 14
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(507, 72)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(155, 24)
        Me.txtname.TabIndex = 15
        '
        'txtpanno
        '
        Me.txtpanno.Location = New System.Drawing.Point(672, 72)
        Me.txtpanno.Name = "txtpanno"
        Me.txtpanno.Size = New System.Drawing.Size(155, 24)
        Me.txtpanno.TabIndex = 16
        '
        'txtpatientregno
        '
        Me.txtpatientregno.Location = New System.Drawing.Point(837, 72)
        Me.txtpatientregno.Name = "txtpatientregno"
        Me.txtpatientregno.Size = New System.Drawing.Size(155, 24)
        Me.txtpatientregno.TabIndex = 17
        '
        'txtpicode
        '
        Me.txtpicode.Location = New System.Drawing.Point(12, 102)
        Me.txtpicode.Name = "txtpicode"
        Me.txtpicode.Size = New System.Drawing.Size(155, 24)
        Me.txtpicode.TabIndex = 18
        '
        'txtprintingname
        '
        Me.txtprintingname.Location = New System.Drawing.Point(177, 102)
        Me.txtprintingname.Name = "txtprintingname"
        Me.txtprintingname.Size = New System.Drawing.Size(155, 24)
        Me.txtprintingname.TabIndex = 19
        '
        'txtregno
        '
        Me.txtregno.Location = New System.Drawing.Point(342, 102)
        Me.txtregno.Name = "txtregno"
        Me.txtregno.Size = New System.Drawing.Size(155, 24)
        Me.txtregno.TabIndex = 20
        '
        'cmbbillingon
        '
        Me.cmbbillingon.Location = New System.Drawing.Point(507, 102)
        Me.cmbbillingon.Name = "cmbbillingon"
        Me.cmbbillingon.Size = New System.Drawing.Size(155, 24)
        Me.cmbbillingon.TabIndex = 21
        '
        'cmbcity
        '
        Me.cmbcity.Location = New System.Drawing.Point(672, 102)
        Me.cmbcity.Name = "cmbcity"
        Me.cmbcity.Size = New System.Drawing.Size(155, 24)
        Me.cmbcity.TabIndex = 22
        '
        'cmbhqtname
        '
        Me.cmbhqtname.Location = New System.Drawing.Point(837, 102)
        Me.cmbhqtname.Name = "cmbhqtname"
        Me.cmbhqtname.Size = New System.Drawing.Size(155, 24)
        Me.cmbhqtname.TabIndex = 23
        '
        'cmbperson
        '
        Me.cmbperson.Location = New System.Drawing.Point(12, 132)
        Me.cmbperson.Name = "cmbperson"
        Me.cmbperson.Size = New System.Drawing.Size(155, 24)
        Me.cmbperson.TabIndex = 24
        '
        'cmbstate
        '
        Me.cmbstate.Location = New System.Drawing.Point(177, 132)
        Me.cmbstate.Name = "cmbstate"
        Me.cmbstate.Size = New System.Drawing.Size(155, 24)
        Me.cmbstate.TabIndex = 25
        '
        'DateTimePicker1oppdate
        '
        Me.DateTimePicker1oppdate.Location = New System.Drawing.Point(342, 132)
        Me.DateTimePicker1oppdate.Name = "DateTimePicker1oppdate"
        Me.DateTimePicker1oppdate.Size = New System.Drawing.Size(155, 24)
        Me.DateTimePicker1oppdate.TabIndex = 26
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Location = New System.Drawing.Point(507, 132)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(155, 24)
        Me.LinkLabel1.TabIndex = 27
        Me.LinkLabel1.Text = "Label1"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(672, 132)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(155, 24)
        Me.Button1.TabIndex = 28
        Me.Button1.Text = "Save Account"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(837, 132)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(155, 24)
        Me.Button2.TabIndex = 29
        Me.Button2.Text = "Update Account"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(12, 162)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(155, 24)
        Me.Button3.TabIndex = 30
        Me.Button3.Text = "Delete Account"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(177, 162)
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
        Me.DataGridView1.Location = New System.Drawing.Point(12, 198)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView1.TabIndex = 32
        '
        'DataGridView2
        '
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.ColumnCount = 3
        Me.DataGridView2.Location = New System.Drawing.Point(12, 390)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView2.TabIndex = 33
        '
        'ladzerentery
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1004, 582)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.DateTimePicker1oppdate)
        Me.Controls.Add(Me.cmbstate)
        Me.Controls.Add(Me.cmbperson)
        Me.Controls.Add(Me.cmbhqtname)
        Me.Controls.Add(Me.cmbcity)
        Me.Controls.Add(Me.cmbbillingon)
        Me.Controls.Add(Me.txtregno)
        Me.Controls.Add(Me.txtprintingname)
        Me.Controls.Add(Me.txtpicode)
        Me.Controls.Add(Me.txtpatientregno)
        Me.Controls.Add(Me.txtpanno)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.txtmoB2)
        Me.Controls.Add(Me.txtmob1)
        Me.Controls.Add(Me.txtemail)
        Me.Controls.Add(Me.txtdropp)
        Me.Controls.Add(Me.txtdlno)
        Me.Controls.Add(Me.txtcropp)
        Me.Controls.Add(Me.txtcreditlimit)
        Me.Controls.Add(Me.txtaddress2)
        Me.Controls.Add(Me.txtaddress1)
        Me.Controls.Add(Me.txtaccountnameedit)
        Me.Controls.Add(Me.txtaadharno)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.cmbgroup)
        Me.Controls.Add(Me.lblopeninglock)
        Me.Controls.Add(Me.Label18)
        Me.Name = "ladzerentery"
        Me.Text = "ladzerentery"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
End Class
