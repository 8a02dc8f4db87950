<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class quatationvegetable
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtaddress1 = New System.Windows.Forms.TextBox()
        Me.txtamountmid = New System.Windows.Forms.TextBox()
        Me.txtamounttotalmid = New System.Windows.Forms.TextBox()
        Me.txtamt = New System.Windows.Forms.TextBox()
        Me.txtcarringcharge = New System.Windows.Forms.TextBox()
        Me.txtcode = New System.Windows.Forms.TextBox()
        Me.txtcureentqty = New System.Windows.Forms.TextBox()
        Me.txtdis = New System.Windows.Forms.TextBox()
        Me.txtfareamt = New System.Windows.Forms.TextBox()
        Me.txtgaddicharge = New System.Windows.Forms.TextBox()
        Me.txtgexp = New System.Windows.Forms.TextBox()
        Me.txtinvnoauoto = New System.Windows.Forms.TextBox()
        Me.txtinvnoparty = New System.Windows.Forms.TextBox()
        Me.txtlabour = New System.Windows.Forms.TextBox()
        Me.txtlabourcharge = New System.Windows.Forms.TextBox()
        Me.txtmobno = New System.Windows.Forms.TextBox()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.txtnetamt = New System.Windows.Forms.TextBox()
        Me.txtothercharge = New System.Windows.Forms.TextBox()
        Me.txtproductname = New System.Windows.Forms.TextBox()
        Me.txtqty = New System.Windows.Forms.TextBox()
        Me.txtsalerate = New System.Windows.Forms.TextBox()
        Me.txttax = New System.Windows.Forms.TextBox()
        Me.txttime = New System.Windows.Forms.TextBox()
        Me.txttotalcharge = New System.Windows.Forms.TextBox()
        Me.txttrademarkcompany = New System.Windows.Forms.TextBox()
        Me.txttransportcharge = New System.Windows.Forms.TextBox()
        Me.txttransportname = New System.Windows.Forms.TextBox()
        Me.txtvanno = New System.Windows.Forms.TextBox()
        Me.txtvannoitem = New System.Windows.Forms.TextBox()
        Me.txtweight = New System.Windows.Forms.TextBox()
        Me.cmbrefby = New System.Windows.Forms.ComboBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.txtcarry = New System.Windows.Forms.ComboBox()
        Me.DATETIMEPIKERreg = New System.Windows.Forms.DateTimePicker()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.DataGridView2accountname = New System.Windows.Forms.DataGridView()
        Me.DataGridView3productname = New System.Windows.Forms.DataGridView()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2accountname, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3productname, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(12, 12)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(155, 24)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "Label20"
        '
        'txtaddress1
        '
        Me.txtaddress1.Location = New System.Drawing.Point(177, 12)
        Me.txtaddress1.Name = "txtaddress1"
        Me.txtaddress1.Size = New System.Drawing.Size(155, 24)
        Me.txtaddress1.TabIndex = 1
        '
        'txtamountmid
        '
        Me.txtamountmid.Location = New System.Drawing.Point(342, 12)
        Me.txtamountmid.Name = "txtamountmid"
        Me.txtamountmid.Size = New System.Drawing.Size(155, 24)
        Me.txtamountmid.TabIndex = 2
        '
        'txtamounttotalmid
        '
        Me.txtamounttotalmid.Location = New System.Drawing.Point(507, 12)
        Me.txtamounttotalmid.Name = "txtamounttotalmid"
        Me.txtamounttotalmid.Size = New System.Drawing.Size(155, 24)
        Me.txtamounttotalmid.TabIndex = 3
        '
        'txtamt
        '
        Me.txtamt.Location = New System.Drawing.Point(672, 12)
        Me.txtamt.Name = "txtamt"
        Me.txtamt.Size = New System.Drawing.Size(155, 24)
        Me.txtamt.TabIndex = 4
        '
        'txtcarringcharge
        '
        Me.txtcarringcharge.Location = New System.Drawing.Point(837, 12)
        Me.txtcarringcharge.Name = "txtcarringcharge"
        Me.txtcarringcharge.Text = "0"
        Me.txtcarringcharge.Size = New System.Drawing.Size(155, 24)
        Me.txtcarringcharge.TabIndex = 5
        '
        'txtcode
        '
        Me.txtcode.Location = New System.Drawing.Point(12, 42)
        Me.txtcode.Name = "txtcode"
        Me.txtcode.Size = New System.Drawing.Size(155, 24)
        Me.txtcode.TabIndex = 6
        '
        'txtcureentqty
        '
        Me.txtcureentqty.Location = New System.Drawing.Point(177, 42)
        Me.txtcureentqty.Name = "txtcureentqty"
        Me.txtcureentqty.Size = New System.Drawing.Size(155, 24)
        Me.txtcureentqty.TabIndex = 7
        '
        'txtdis
        '
        Me.txtdis.Location = New System.Drawing.Point(342, 42)
        Me.txtdis.Name = "txtdis"
        Me.txtdis.Size = New System.Drawing.Size(155, 24)
        Me.txtdis.TabIndex = 8
        '
        'txtfareamt
        '
        Me.txtfareamt.Location = New System.Drawing.Point(507, 42)
        Me.txtfareamt.Name = "txtfareamt"
        Me.txtfareamt.Text = "0"
        Me.txtfareamt.Size = New System.Drawing.Size(155, 24)
        Me.txtfareamt.TabIndex = 9
        '
        'txtgaddicharge
        '
        Me.txtgaddicharge.Location = New System.Drawing.Point(672, 42)
        Me.txtgaddicharge.Name = "txtgaddicharge"
        Me.txtgaddicharge.Text = "0"
        Me.txtgaddicharge.Size = New System.Drawing.Size(155, 24)
        Me.txtgaddicharge.TabIndex = 10
        '
        'txtgexp
        '
        Me.txtgexp.Location = New System.Drawing.Point(837, 42)
        Me.txtgexp.Name = "txtgexp"
        Me.txtgexp.Size = New System.Drawing.Size(155, 24)
        Me.txtgexp.TabIndex = 11
        '
        'txtinvnoauoto
        '
        Me.txtinvnoauoto.Location = New System.Drawing.Point(12, 72)
        Me.txtinvnoauoto.Name = "txtinvnoauoto"
        Me.txtinvnoauoto.Size = New System.Drawing.Size(155, 24)
        Me.txtinvnoauoto.TabIndex = 12
        '
        'txtinvnoparty
        '
        Me.txtinvnoparty.Location = New System.Drawing.Point(177, 72)
        Me.txtinvnoparty.Name = "txtinvnoparty"
        Me.txtinvnoparty.Size = New System.Drawing.Size(155, 24)
        Me.txtinvnoparty.TabIndex = 13
        '
        'txtlabour
        '
        Me.txtlabour.Location = New System.Drawing.Point(342, 72)
        Me.txtlabour.Name = "txtlabour"
        Me.txtlabour.Size = New System.Drawing.Size(155, 24)
        Me.txtlabour.TabIndex = 14
        '
        'txtlabourcharge
        '
        Me.txtlabourcharge.Location = New System.Drawing.Point(507, 72)
        Me.txtlabourcharge.Name = "txtlabourcharge"
        Me.txtlabourcharge.Text = "0"
        Me.txtlabourcharge.Size = New System.Drawing.Size(155, 24)
        Me.txtlabourcharge.TabIndex = 15
        '
        'txtmobno
        '
        Me.txtmobno.Location = New System.Drawing.Point(672, 72)
        Me.txtmobno.Name = "txtmobno"
        Me.txtmobno.Size = New System.Drawing.Size(155, 24)
        Me.txtmobno.TabIndex = 16
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(837, 72)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(155, 24)
        Me.txtname.TabIndex = 17
        '
        'txtnetamt
        '
        Me.txtnetamt.Location = New System.Drawing.Point(12, 102)
        Me.txtnetamt.Name = "txtnetamt"
        Me.txtnetamt.Size = New System.Drawing.Size(155, 24)
        Me.txtnetamt.TabIndex = 18
        '
        'txtothercharge
        '
        Me.txtothercharge.Location = New System.Drawing.Point(177, 102)
        Me.txtothercharge.Name = "txtothercharge"
        Me.txtothercharge.Text = "0"
        Me.txtothercharge.Size = New System.Drawing.Size(155, 24)
        Me.txtothercharge.TabIndex = 19
        '
        'txtproductname
        '
        Me.txtproductname.Location = New System.Drawing.Point(342, 102)
        Me.txtproductname.Name = "txtproductname"
        Me.txtproductname.Size = New System.Drawing.Size(155, 24)
        Me.txtproductname.TabIndex = 20
        '
        'txtqty
        '
        Me.txtqty.Location = New System.Drawing.Point(507, 102)
        Me.txtqty.Name = "txtqty"
        Me.txtqty.Size = New System.Drawing.Size(155, 24)
        Me.txtqty.TabIndex = 21
        '
        'txtsalerate
        '
        Me.txtsalerate.Location = New System.Drawing.Point(672, 102)
        Me.txtsalerate.Name = "txtsalerate"
        Me.txtsalerate.Size = New System.Drawing.Size(155, 24)
        Me.txtsalerate.TabIndex = 22
        '
        'txttax
        '
        Me.txttax.Location = New System.Drawing.Point(837, 102)
        Me.txttax.Name = "txttax"
        Me.txttax.Size = New System.Drawing.Size(155, 24)
        Me.txttax.TabIndex = 23
        '
        'txttime
        '
        Me.txttime.Location = New System.Drawing.Point(12, 132)
        Me.txttime.Name = "txttime"
        Me.txttime.Size = New System.Drawing.Size(155, 24)
        Me.txttime.TabIndex = 24
        '
        'txttotalcharge
        '
        Me.txttotalcharge.Location = New System.Drawing.Point(177, 132)
        Me.txttotalcharge.Name = "txttotalcharge"
        Me.txttotalcharge.Size = New System.Drawing.Size(155, 24)
        Me.txttotalcharge.TabIndex = 25
        '
        'txttrademarkcompany
        '
        Me.txttrademarkcompany.Location = New System.Drawing.Point(342, 132)
        Me.txttrademarkcompany.Name = "txttrademarkcompany"
        Me.txttrademarkcompany.Size = New System.Drawing.Size(155, 24)
        Me.txttrademarkcompany.TabIndex = 26
        '
        'txttransportcharge
        '
        Me.txttransportcharge.Location = New System.Drawing.Point(507, 132)
        Me.txttransportcharge.Name = "txttransportcharge"
        Me.txttransportcharge.Text = "0"
        Me.txttransportcharge.Size = New System.Drawing.Size(155, 24)
        Me.txttransportcharge.TabIndex = 27
        '
        'txttransportname
        '
        Me.txttransportname.Location = New System.Drawing.Point(672, 132)
        Me.txttransportname.Name = "txttransportname"
        Me.txttransportname.Size = New System.Drawing.Size(155, 24)
        Me.txttransportname.TabIndex = 28
        '
        'txtvanno
        '
        Me.txtvanno.Location = New System.Drawing.Point(837, 132)
        Me.txtvanno.Name = "txtvanno"
        Me.txtvanno.Size = New System.Drawing.Size(155, 24)
        Me.txtvanno.TabIndex = 29
        '
        'txtvannoitem
        '
        Me.txtvannoitem.Location = New System.Drawing.Point(12, 162)
        Me.txtvannoitem.Name = "txtvannoitem"
        Me.txtvannoitem.Size = New System.Drawing.Size(155, 24)
        Me.txtvannoitem.TabIndex = 30
        '
        'txtweight
        '
        Me.txtweight.Location = New System.Drawing.Point(177, 162)
        Me.txtweight.Name = "txtweight"
        Me.txtweight.Size = New System.Drawing.Size(155, 24)
        Me.txtweight.TabIndex = 31
        '
        'cmbrefby
        '
        Me.cmbrefby.Location = New System.Drawing.Point(342, 162)
        Me.cmbrefby.Name = "cmbrefby"
        Me.cmbrefby.Size = New System.Drawing.Size(155, 24)
        Me.cmbrefby.TabIndex = 32
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(507, 162)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(155, 24)
        Me.ComboBox1.TabIndex = 33
        '
        'txtcarry
        '
        Me.txtcarry.Location = New System.Drawing.Point(672, 162)
        Me.txtcarry.Name = "txtcarry"
        Me.txtcarry.Size = New System.Drawing.Size(155, 24)
        Me.txtcarry.TabIndex = 34
        '
        'DATETIMEPIKERreg
        '
        Me.DATETIMEPIKERreg.Location = New System.Drawing.Point(837, 162)
        Me.DATETIMEPIKERreg.Name = "DATETIMEPIKERreg"
        Me.DATETIMEPIKERreg.Size = New System.Drawing.Size(155, 24)
        Me.DATETIMEPIKERreg.TabIndex = 35
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(12, 192)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox1.TabIndex = 36
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(177, 192)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox2.TabIndex = 37
        Me.CheckBox2.Text = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(342, 192)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox3.TabIndex = 38
        Me.CheckBox3.Text = "CheckBox3"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(507, 192)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(155, 24)
        Me.Button1.TabIndex = 39
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(672, 192)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(155, 24)
        Me.Button2.TabIndex = 40
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(837, 192)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(155, 24)
        Me.Button3.TabIndex = 41
        Me.Button3.Text = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(12, 222)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(155, 24)
        Me.Button5.TabIndex = 42
        Me.Button5.Text = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(177, 222)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(155, 24)
        Me.Button6.TabIndex = 43
        Me.Button6.Text = "Button6"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(342, 222)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox3.TabIndex = 44
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "GroupBox3"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnCount = 17
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(12, 294)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView1.TabIndex = 45
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.ColumnCount = 1
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(12, 486)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView2.TabIndex = 46
        '
        'DataGridView2accountname
        '
        Me.DataGridView2accountname.AllowUserToAddRows = False
        Me.DataGridView2accountname.ColumnCount = 4
        Me.DataGridView2accountname.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2accountname.Location = New System.Drawing.Point(12, 678)
        Me.DataGridView2accountname.Name = "DataGridView2accountname"
        Me.DataGridView2accountname.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView2accountname.TabIndex = 47
        '
        'DataGridView3productname
        '
        Me.DataGridView3productname.AllowUserToAddRows = False
        Me.DataGridView3productname.ColumnCount = 7
        Me.DataGridView3productname.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3productname.Location = New System.Drawing.Point(12, 870)
        Me.DataGridView3productname.Name = "DataGridView3productname"
        Me.DataGridView3productname.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView3productname.TabIndex = 48
        '
        'quatationvegetable
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1004, 660)
        Me.Controls.Add(Me.DataGridView3productname)
        Me.Controls.Add(Me.DataGridView2accountname)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.DATETIMEPIKERreg)
        Me.Controls.Add(Me.txtcarry)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.cmbrefby)
        Me.Controls.Add(Me.txtweight)
        Me.Controls.Add(Me.txtvannoitem)
        Me.Controls.Add(Me.txtvanno)
        Me.Controls.Add(Me.txttransportname)
        Me.Controls.Add(Me.txttransportcharge)
        Me.Controls.Add(Me.txttrademarkcompany)
        Me.Controls.Add(Me.txttotalcharge)
        Me.Controls.Add(Me.txttime)
        Me.Controls.Add(Me.txttax)
        Me.Controls.Add(Me.txtsalerate)
        Me.Controls.Add(Me.txtqty)
        Me.Controls.Add(Me.txtproductname)
        Me.Controls.Add(Me.txtothercharge)
        Me.Controls.Add(Me.txtnetamt)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.txtmobno)
        Me.Controls.Add(Me.txtlabourcharge)
        Me.Controls.Add(Me.txtlabour)
        Me.Controls.Add(Me.txtinvnoparty)
        Me.Controls.Add(Me.txtinvnoauoto)
        Me.Controls.Add(Me.txtgexp)
        Me.Controls.Add(Me.txtgaddicharge)
        Me.Controls.Add(Me.txtfareamt)
        Me.Controls.Add(Me.txtdis)
        Me.Controls.Add(Me.txtcureentqty)
        Me.Controls.Add(Me.txtcode)
        Me.Controls.Add(Me.txtcarringcharge)
        Me.Controls.Add(Me.txtamt)
        Me.Controls.Add(Me.txtamounttotalmid)
        Me.Controls.Add(Me.txtamountmid)
        Me.Controls.Add(Me.txtaddress1)
        Me.Controls.Add(Me.Label20)
        Me.Name = "quatationvegetable"
        Me.Text = "quatationvegetable"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2accountname, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3productname, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txttime As System.Windows.Forms.TextBox
End Class
