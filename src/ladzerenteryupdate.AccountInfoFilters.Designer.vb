Partial Class ladzerenteryupdate
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbladd1 = New System.Windows.Forms.Label()
        Me.lbladd2 = New System.Windows.Forms.Label()
        Me.lblbillingon = New System.Windows.Forms.Label()
        Me.lblcityname = New System.Windows.Forms.Label()
        Me.lbldlno = New System.Windows.Forms.Label()
        Me.lblemaiid = New System.Windows.Forms.Label()
        Me.lblgstin = New System.Windows.Forms.Label()
        Me.lblhqtarea = New System.Windows.Forms.Label()
        Me.lblmobno = New System.Windows.Forms.Label()
        Me.lbloppdate = New System.Windows.Forms.Label()
        Me.lblpanno = New System.Windows.Forms.Label()
        Me.lblpincode = New System.Windows.Forms.Label()
        Me.lblsearch = New System.Windows.Forms.Label()
        Me.lblstate = New System.Windows.Forms.Label()
        Me.txtaddress1 = New System.Windows.Forms.TextBox()
        Me.lbl21txtaddress1 = New System.Windows.Forms.Label()
        Me.txtgstno = New System.Windows.Forms.TextBox()
        Me.lbl21txtgstno = New System.Windows.Forms.Label()
        Me.txtmobileno = New System.Windows.Forms.TextBox()
        Me.lbl21txtmobileno = New System.Windows.Forms.Label()
        Me.txtnetamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtnetamt = New System.Windows.Forms.Label()
        Me.cmbcitytown = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbcitytown = New System.Windows.Forms.Label()
        Me.cmbgroupname = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbgroupname = New System.Windows.Forms.Label()
        Me.cmbhqtname = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbhqtname = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbladd1
        '
        Me.lbladd1.Location = New System.Drawing.Point(12, 12)
        Me.lbladd1.Name = "lbladd1"
        Me.lbladd1.Size = New System.Drawing.Size(155, 24)
        Me.lbladd1.TabIndex = 0
        Me.lbladd1.Text = ""
        '
        'lbladd2
        '
        Me.lbladd2.Location = New System.Drawing.Point(177, 12)
        Me.lbladd2.Name = "lbladd2"
        Me.lbladd2.Size = New System.Drawing.Size(155, 24)
        Me.lbladd2.TabIndex = 1
        Me.lbladd2.Text = ""
        '
        'lblbillingon
        '
        Me.lblbillingon.Location = New System.Drawing.Point(342, 12)
        Me.lblbillingon.Name = "lblbillingon"
        Me.lblbillingon.Size = New System.Drawing.Size(155, 24)
        Me.lblbillingon.TabIndex = 2
        Me.lblbillingon.Text = ""
        '
        'lblcityname
        '
        Me.lblcityname.Location = New System.Drawing.Point(507, 12)
        Me.lblcityname.Name = "lblcityname"
        Me.lblcityname.Size = New System.Drawing.Size(155, 24)
        Me.lblcityname.TabIndex = 3
        Me.lblcityname.Text = ""
        '
        'lbldlno
        '
        Me.lbldlno.Location = New System.Drawing.Point(672, 12)
        Me.lbldlno.Name = "lbldlno"
        Me.lbldlno.Size = New System.Drawing.Size(155, 24)
        Me.lbldlno.TabIndex = 4
        Me.lbldlno.Text = ""
        '
        'lblemaiid
        '
        Me.lblemaiid.Location = New System.Drawing.Point(837, 12)
        Me.lblemaiid.Name = "lblemaiid"
        Me.lblemaiid.Size = New System.Drawing.Size(155, 24)
        Me.lblemaiid.TabIndex = 5
        Me.lblemaiid.Text = ""
        '
        'lblgstin
        '
        Me.lblgstin.Location = New System.Drawing.Point(12, 42)
        Me.lblgstin.Name = "lblgstin"
        Me.lblgstin.Size = New System.Drawing.Size(155, 24)
        Me.lblgstin.TabIndex = 6
        Me.lblgstin.Text = ""
        '
        'lblhqtarea
        '
        Me.lblhqtarea.Location = New System.Drawing.Point(177, 42)
        Me.lblhqtarea.Name = "lblhqtarea"
        Me.lblhqtarea.Size = New System.Drawing.Size(155, 24)
        Me.lblhqtarea.TabIndex = 7
        Me.lblhqtarea.Text = ""
        '
        'lblmobno
        '
        Me.lblmobno.Location = New System.Drawing.Point(342, 42)
        Me.lblmobno.Name = "lblmobno"
        Me.lblmobno.Size = New System.Drawing.Size(155, 24)
        Me.lblmobno.TabIndex = 8
        Me.lblmobno.Text = ""
        '
        'lbloppdate
        '
        Me.lbloppdate.Location = New System.Drawing.Point(507, 42)
        Me.lbloppdate.Name = "lbloppdate"
        Me.lbloppdate.Size = New System.Drawing.Size(155, 24)
        Me.lbloppdate.TabIndex = 9
        Me.lbloppdate.Text = ""
        '
        'lblpanno
        '
        Me.lblpanno.Location = New System.Drawing.Point(672, 42)
        Me.lblpanno.Name = "lblpanno"
        Me.lblpanno.Size = New System.Drawing.Size(155, 24)
        Me.lblpanno.TabIndex = 10
        Me.lblpanno.Text = ""
        '
        'lblpincode
        '
        Me.lblpincode.Location = New System.Drawing.Point(837, 42)
        Me.lblpincode.Name = "lblpincode"
        Me.lblpincode.Size = New System.Drawing.Size(155, 24)
        Me.lblpincode.TabIndex = 11
        Me.lblpincode.Text = ""
        '
        'lblsearch
        '
        Me.lblsearch.Location = New System.Drawing.Point(12, 87)
        Me.lblsearch.Name = "lblsearch"
        Me.lblsearch.Size = New System.Drawing.Size(155, 24)
        Me.lblsearch.TabIndex = 12
        Me.lblsearch.Text = ""
        '
        'lblstate
        '
        Me.lblstate.Location = New System.Drawing.Point(177, 87)
        Me.lblstate.Name = "lblstate"
        Me.lblstate.Size = New System.Drawing.Size(155, 24)
        Me.lblstate.TabIndex = 13
        Me.lblstate.Text = ""
        '
        'lbl21txtaddress1
        '
        Me.lbl21txtaddress1.AutoSize = True
        Me.lbl21txtaddress1.Location = New System.Drawing.Point(342, 73)
        Me.lbl21txtaddress1.Name = "lbl21txtaddress1"
        Me.lbl21txtaddress1.Text = "Address1"
        '
        'txtaddress1
        '
        Me.txtaddress1.Location = New System.Drawing.Point(342, 87)
        Me.txtaddress1.Name = "txtaddress1"
        Me.txtaddress1.Size = New System.Drawing.Size(155, 24)
        Me.txtaddress1.TabIndex = 14
        '
        'lbl21txtgstno
        '
        Me.lbl21txtgstno.AutoSize = True
        Me.lbl21txtgstno.Location = New System.Drawing.Point(507, 73)
        Me.lbl21txtgstno.Name = "lbl21txtgstno"
        Me.lbl21txtgstno.Text = "GST No"
        '
        'txtgstno
        '
        Me.txtgstno.Location = New System.Drawing.Point(507, 87)
        Me.txtgstno.Name = "txtgstno"
        Me.txtgstno.Size = New System.Drawing.Size(155, 24)
        Me.txtgstno.TabIndex = 15
        '
        'lbl21txtmobileno
        '
        Me.lbl21txtmobileno.AutoSize = True
        Me.lbl21txtmobileno.Location = New System.Drawing.Point(672, 73)
        Me.lbl21txtmobileno.Name = "lbl21txtmobileno"
        Me.lbl21txtmobileno.Text = "Mobile No"
        '
        'txtmobileno
        '
        Me.txtmobileno.Location = New System.Drawing.Point(672, 87)
        Me.txtmobileno.Name = "txtmobileno"
        Me.txtmobileno.Size = New System.Drawing.Size(155, 24)
        Me.txtmobileno.TabIndex = 16
        '
        'lbl21txtnetamt
        '
        Me.lbl21txtnetamt.AutoSize = True
        Me.lbl21txtnetamt.Location = New System.Drawing.Point(837, 73)
        Me.lbl21txtnetamt.Name = "lbl21txtnetamt"
        Me.lbl21txtnetamt.Text = "Net Amount"
        '
        'txtnetamt
        '
        Me.txtnetamt.Location = New System.Drawing.Point(837, 87)
        Me.txtnetamt.Name = "txtnetamt"
        Me.txtnetamt.Size = New System.Drawing.Size(155, 24)
        Me.txtnetamt.TabIndex = 17
        '
        'lbl21cmbcitytown
        '
        Me.lbl21cmbcitytown.AutoSize = True
        Me.lbl21cmbcitytown.Location = New System.Drawing.Point(12, 118)
        Me.lbl21cmbcitytown.Name = "lbl21cmbcitytown"
        Me.lbl21cmbcitytown.Text = "City"
        '
        'cmbcitytown
        '
        Me.cmbcitytown.Location = New System.Drawing.Point(12, 132)
        Me.cmbcitytown.Name = "cmbcitytown"
        Me.cmbcitytown.Size = New System.Drawing.Size(155, 24)
        Me.cmbcitytown.TabIndex = 18
        '
        'lbl21cmbgroupname
        '
        Me.lbl21cmbgroupname.AutoSize = True
        Me.lbl21cmbgroupname.Location = New System.Drawing.Point(177, 118)
        Me.lbl21cmbgroupname.Name = "lbl21cmbgroupname"
        Me.lbl21cmbgroupname.Text = "Account Group"
        '
        'cmbgroupname
        '
        Me.cmbgroupname.Location = New System.Drawing.Point(177, 132)
        Me.cmbgroupname.Name = "cmbgroupname"
        Me.cmbgroupname.Size = New System.Drawing.Size(155, 24)
        Me.cmbgroupname.TabIndex = 19
        '
        'lbl21cmbhqtname
        '
        Me.lbl21cmbhqtname.AutoSize = True
        Me.lbl21cmbhqtname.Location = New System.Drawing.Point(342, 118)
        Me.lbl21cmbhqtname.Name = "lbl21cmbhqtname"
        Me.lbl21cmbhqtname.Text = "HQ Name"
        '
        'cmbhqtname
        '
        Me.cmbhqtname.Location = New System.Drawing.Point(342, 132)
        Me.cmbhqtname.Name = "cmbhqtname"
        Me.cmbhqtname.Size = New System.Drawing.Size(155, 24)
        Me.cmbhqtname.TabIndex = 20
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(507, 132)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox1.TabIndex = 21
        Me.CheckBox1.Text = "Filters"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(672, 132)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(155, 24)
        Me.Button1.TabIndex = 22
        Me.Button1.Text = "Open Account Master"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(837, 132)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(155, 24)
        Me.Button2.TabIndex = 23
        Me.Button2.Text = "Unused Accounts"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(12, 162)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(155, 24)
        Me.Button3.TabIndex = 24
        Me.Button3.Text = "Button3"
        Me.Button3.Visible = False
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(177, 162)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(155, 24)
        Me.Button4.TabIndex = 25
        Me.Button4.Text = "Export to Excel"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(342, 162)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(155, 24)
        Me.Button5.TabIndex = 26
        Me.Button5.Text = "Close"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(507, 162)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(155, 24)
        Me.Button6.TabIndex = 27
        Me.Button6.Text = "With GSTIN"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(672, 162)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(155, 24)
        Me.Button7.TabIndex = 28
        Me.Button7.Text = "Without GSTIN"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(837, 162)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(155, 24)
        Me.Button8.TabIndex = 29
        Me.Button8.Text = "With Mobile"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(12, 192)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(155, 24)
        Me.Button9.TabIndex = 30
        Me.Button9.Text = "Without Mobile"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(177, 192)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(155, 24)
        Me.Button10.TabIndex = 31
        Me.Button10.Text = "With DL No"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(342, 192)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(155, 24)
        Me.Button11.TabIndex = 32
        Me.Button11.Text = "Without DL No"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(507, 192)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox1.TabIndex = 33
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = ""
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(672, 192)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox2.TabIndex = 34
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = ""
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(837, 192)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox4.TabIndex = 35
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = ""
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnCount = 8
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(12, 264)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView1.TabIndex = 36
        '
        'ladzerenteryupdate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1004, 456)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.cmbhqtname)
        Me.Controls.Add(Me.lbl21cmbhqtname)
        Me.Controls.Add(Me.cmbgroupname)
        Me.Controls.Add(Me.lbl21cmbgroupname)
        Me.Controls.Add(Me.cmbcitytown)
        Me.Controls.Add(Me.lbl21cmbcitytown)
        Me.Controls.Add(Me.txtnetamt)
        Me.Controls.Add(Me.lbl21txtnetamt)
        Me.Controls.Add(Me.txtmobileno)
        Me.Controls.Add(Me.lbl21txtmobileno)
        Me.Controls.Add(Me.txtgstno)
        Me.Controls.Add(Me.lbl21txtgstno)
        Me.Controls.Add(Me.txtaddress1)
        Me.Controls.Add(Me.lbl21txtaddress1)
        Me.Controls.Add(Me.lblstate)
        Me.Controls.Add(Me.lblsearch)
        Me.Controls.Add(Me.lblpincode)
        Me.Controls.Add(Me.lblpanno)
        Me.Controls.Add(Me.lbloppdate)
        Me.Controls.Add(Me.lblmobno)
        Me.Controls.Add(Me.lblhqtarea)
        Me.Controls.Add(Me.lblgstin)
        Me.Controls.Add(Me.lblemaiid)
        Me.Controls.Add(Me.lbldlno)
        Me.Controls.Add(Me.lblcityname)
        Me.Controls.Add(Me.lblbillingon)
        Me.Controls.Add(Me.lbladd2)
        Me.Controls.Add(Me.lbladd1)
        Me.Name = "ladzerenteryupdate"
        Me.Text = "ladzerenteryupdate"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl21txtaddress1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtgstno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmobileno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtnetamt As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbcitytown As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbgroupname As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbhqtname As System.Windows.Forms.Label
End Class
