<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class purchasevegetable
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtaddress1 = New System.Windows.Forms.TextBox()
        Me.txtamountmid = New System.Windows.Forms.TextBox()
        Me.txtamt = New System.Windows.Forms.TextBox()
        Me.txtcode = New System.Windows.Forms.TextBox()
        Me.txtcureentqty = New System.Windows.Forms.TextBox()
        Me.txtdis = New System.Windows.Forms.TextBox()
        Me.txtinvnoauoto = New System.Windows.Forms.TextBox()
        Me.txtinvnoparty = New System.Windows.Forms.TextBox()
        Me.txtmaxentryno = New System.Windows.Forms.TextBox()
        Me.txtmobno = New System.Windows.Forms.TextBox()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.txtnetamt = New System.Windows.Forms.TextBox()
        Me.txtnetamtformula = New System.Windows.Forms.TextBox()
        Me.txtnetpurratemid = New System.Windows.Forms.TextBox()
        Me.txtnotes = New System.Windows.Forms.TextBox()
        Me.txtproductname = New System.Windows.Forms.TextBox()
        Me.txtpurrate = New System.Windows.Forms.TextBox()
        Me.txtqty = New System.Windows.Forms.TextBox()
        Me.txttax = New System.Windows.Forms.TextBox()
        Me.txttransportname = New System.Windows.Forms.TextBox()
        Me.txtvanno = New System.Windows.Forms.TextBox()
        Me.txtvannoedit = New System.Windows.Forms.TextBox()
        Me.txtweight = New System.Windows.Forms.TextBox()
        Me.txtweightfrieght = New System.Windows.Forms.TextBox()
        Me.cmbrefby = New System.Windows.Forms.ComboBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.DATETIMEPIKERreg = New System.Windows.Forms.DateTimePicker()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.btndel = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridView2accountname = New System.Windows.Forms.DataGridView()
        Me.DataGridView3productname = New System.Windows.Forms.DataGridView()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2accountname, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3productname, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtaddress1
        '
        Me.txtaddress1.Location = New System.Drawing.Point(12, 12)
        Me.txtaddress1.Name = "txtaddress1"
        Me.txtaddress1.Size = New System.Drawing.Size(155, 24)
        Me.txtaddress1.TabIndex = 0
        '
        'txtamountmid
        '
        Me.txtamountmid.Location = New System.Drawing.Point(177, 12)
        Me.txtamountmid.Name = "txtamountmid"
        Me.txtamountmid.Size = New System.Drawing.Size(155, 24)
        Me.txtamountmid.TabIndex = 1
        '
        'txtamt
        '
        Me.txtamt.Location = New System.Drawing.Point(342, 12)
        Me.txtamt.Name = "txtamt"
        Me.txtamt.Size = New System.Drawing.Size(155, 24)
        Me.txtamt.TabIndex = 2
        '
        'txtcode
        '
        Me.txtcode.Location = New System.Drawing.Point(507, 12)
        Me.txtcode.Name = "txtcode"
        Me.txtcode.Size = New System.Drawing.Size(155, 24)
        Me.txtcode.TabIndex = 3
        '
        'txtcureentqty
        '
        Me.txtcureentqty.Location = New System.Drawing.Point(672, 12)
        Me.txtcureentqty.Name = "txtcureentqty"
        Me.txtcureentqty.Size = New System.Drawing.Size(155, 24)
        Me.txtcureentqty.TabIndex = 4
        '
        'txtdis
        '
        Me.txtdis.Location = New System.Drawing.Point(837, 12)
        Me.txtdis.Name = "txtdis"
        Me.txtdis.Size = New System.Drawing.Size(155, 24)
        Me.txtdis.TabIndex = 5
        '
        'txtinvnoauoto
        '
        Me.txtinvnoauoto.Location = New System.Drawing.Point(12, 42)
        Me.txtinvnoauoto.Name = "txtinvnoauoto"
        Me.txtinvnoauoto.Size = New System.Drawing.Size(155, 24)
        Me.txtinvnoauoto.TabIndex = 6
        '
        'txtinvnoparty
        '
        Me.txtinvnoparty.Location = New System.Drawing.Point(177, 42)
        Me.txtinvnoparty.Name = "txtinvnoparty"
        Me.txtinvnoparty.Size = New System.Drawing.Size(155, 24)
        Me.txtinvnoparty.TabIndex = 7
        '
        'txtmaxentryno
        '
        Me.txtmaxentryno.Location = New System.Drawing.Point(342, 42)
        Me.txtmaxentryno.Name = "txtmaxentryno"
        Me.txtmaxentryno.Size = New System.Drawing.Size(155, 24)
        Me.txtmaxentryno.TabIndex = 8
        '
        'txtmobno
        '
        Me.txtmobno.Location = New System.Drawing.Point(507, 42)
        Me.txtmobno.Name = "txtmobno"
        Me.txtmobno.Size = New System.Drawing.Size(155, 24)
        Me.txtmobno.TabIndex = 9
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(672, 42)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(155, 24)
        Me.txtname.TabIndex = 10
        '
        'txtnetamt
        '
        Me.txtnetamt.Location = New System.Drawing.Point(837, 42)
        Me.txtnetamt.Name = "txtnetamt"
        Me.txtnetamt.Size = New System.Drawing.Size(155, 24)
        Me.txtnetamt.TabIndex = 11
        '
        'txtnetamtformula
        '
        Me.txtnetamtformula.Location = New System.Drawing.Point(12, 72)
        Me.txtnetamtformula.Name = "txtnetamtformula"
        Me.txtnetamtformula.Size = New System.Drawing.Size(155, 24)
        Me.txtnetamtformula.TabIndex = 12
        '
        'txtnetpurratemid
        '
        Me.txtnetpurratemid.Location = New System.Drawing.Point(177, 72)
        Me.txtnetpurratemid.Name = "txtnetpurratemid"
        Me.txtnetpurratemid.Size = New System.Drawing.Size(155, 24)
        Me.txtnetpurratemid.TabIndex = 13
        '
        'txtnotes
        '
        Me.txtnotes.Location = New System.Drawing.Point(342, 72)
        Me.txtnotes.Name = "txtnotes"
        Me.txtnotes.Size = New System.Drawing.Size(155, 24)
        Me.txtnotes.TabIndex = 14
        '
        'txtproductname
        '
        Me.txtproductname.Location = New System.Drawing.Point(507, 72)
        Me.txtproductname.Name = "txtproductname"
        Me.txtproductname.Size = New System.Drawing.Size(155, 24)
        Me.txtproductname.TabIndex = 15
        '
        'txtpurrate
        '
        Me.txtpurrate.Location = New System.Drawing.Point(672, 72)
        Me.txtpurrate.Name = "txtpurrate"
        Me.txtpurrate.Size = New System.Drawing.Size(155, 24)
        Me.txtpurrate.TabIndex = 16
        '
        'txtqty
        '
        Me.txtqty.Location = New System.Drawing.Point(837, 72)
        Me.txtqty.Name = "txtqty"
        Me.txtqty.Size = New System.Drawing.Size(155, 24)
        Me.txtqty.TabIndex = 17
        '
        'txttax
        '
        Me.txttax.Location = New System.Drawing.Point(12, 102)
        Me.txttax.Name = "txttax"
        Me.txttax.Size = New System.Drawing.Size(155, 24)
        Me.txttax.TabIndex = 18
        '
        'txttransportname
        '
        Me.txttransportname.Location = New System.Drawing.Point(177, 102)
        Me.txttransportname.Name = "txttransportname"
        Me.txttransportname.Size = New System.Drawing.Size(155, 24)
        Me.txttransportname.TabIndex = 19
        '
        'txtvanno
        '
        Me.txtvanno.Location = New System.Drawing.Point(342, 102)
        Me.txtvanno.Name = "txtvanno"
        Me.txtvanno.Size = New System.Drawing.Size(155, 24)
        Me.txtvanno.TabIndex = 20
        '
        'txtvannoedit
        '
        Me.txtvannoedit.Location = New System.Drawing.Point(507, 102)
        Me.txtvannoedit.Name = "txtvannoedit"
        Me.txtvannoedit.Size = New System.Drawing.Size(155, 24)
        Me.txtvannoedit.TabIndex = 21
        '
        'txtweight
        '
        Me.txtweight.Location = New System.Drawing.Point(672, 102)
        Me.txtweight.Name = "txtweight"
        Me.txtweight.Size = New System.Drawing.Size(155, 24)
        Me.txtweight.TabIndex = 22
        '
        'txtweightfrieght
        '
        Me.txtweightfrieght.Location = New System.Drawing.Point(837, 102)
        Me.txtweightfrieght.Name = "txtweightfrieght"
        Me.txtweightfrieght.Size = New System.Drawing.Size(155, 24)
        Me.txtweightfrieght.TabIndex = 23
        '
        'cmbrefby
        '
        Me.cmbrefby.Location = New System.Drawing.Point(12, 132)
        Me.cmbrefby.Name = "cmbrefby"
        Me.cmbrefby.Size = New System.Drawing.Size(155, 24)
        Me.cmbrefby.TabIndex = 24
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(177, 132)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(155, 24)
        Me.ComboBox1.TabIndex = 25
        '
        'DATETIMEPIKERreg
        '
        Me.DATETIMEPIKERreg.Location = New System.Drawing.Point(342, 132)
        Me.DATETIMEPIKERreg.Name = "DATETIMEPIKERreg"
        Me.DATETIMEPIKERreg.Size = New System.Drawing.Size(155, 24)
        Me.DATETIMEPIKERreg.TabIndex = 26
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(507, 132)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox1.TabIndex = 27
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(672, 132)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox4.TabIndex = 28
        Me.CheckBox4.Text = "Adjust Net Amount"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'btndel
        '
        Me.btndel.Location = New System.Drawing.Point(837, 132)
        Me.btndel.Name = "btndel"
        Me.btndel.Size = New System.Drawing.Size(155, 24)
        Me.btndel.TabIndex = 29
        Me.btndel.Text = "Del"
        Me.btndel.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 162)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(155, 24)
        Me.Button1.TabIndex = 30
        Me.Button1.Text = "Add Item"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(177, 162)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(155, 24)
        Me.Button2.TabIndex = 31
        Me.Button2.Text = "New Account"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(342, 162)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(155, 24)
        Me.Button3.TabIndex = 32
        Me.Button3.Text = "Close"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(507, 162)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(155, 24)
        Me.Button4.TabIndex = 33
        Me.Button4.Text = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(672, 162)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(155, 24)
        Me.Button5.TabIndex = 34
        Me.Button5.Text = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(837, 162)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(155, 24)
        Me.Button7.TabIndex = 35
        Me.Button7.Text = "Shortage Stock"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(12, 192)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(155, 24)
        Me.Button8.TabIndex = 36
        Me.Button8.Text = "Repair Table"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(177, 192)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox3.TabIndex = 37
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Net Amount"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnCount = 14
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(12, 264)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView1.TabIndex = 38
        '
        'DataGridView2accountname
        '
        Me.DataGridView2accountname.AllowUserToAddRows = False
        Me.DataGridView2accountname.ColumnCount = 4
        Me.DataGridView2accountname.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2accountname.Location = New System.Drawing.Point(12, 456)
        Me.DataGridView2accountname.Name = "DataGridView2accountname"
        Me.DataGridView2accountname.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView2accountname.TabIndex = 39
        '
        'DataGridView3productname
        '
        Me.DataGridView3productname.AllowUserToAddRows = False
        Me.DataGridView3productname.ColumnCount = 4
        Me.DataGridView3productname.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3productname.Location = New System.Drawing.Point(12, 648)
        Me.DataGridView3productname.Name = "DataGridView3productname"
        Me.DataGridView3productname.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView3productname.TabIndex = 40
        '
        'purchasevegetable
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1004, 660)
        Me.Controls.Add(Me.DataGridView3productname)
        Me.Controls.Add(Me.DataGridView2accountname)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btndel)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.DATETIMEPIKERreg)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.cmbrefby)
        Me.Controls.Add(Me.txtweightfrieght)
        Me.Controls.Add(Me.txtweight)
        Me.Controls.Add(Me.txtvannoedit)
        Me.Controls.Add(Me.txtvanno)
        Me.Controls.Add(Me.txttransportname)
        Me.Controls.Add(Me.txttax)
        Me.Controls.Add(Me.txtqty)
        Me.Controls.Add(Me.txtpurrate)
        Me.Controls.Add(Me.txtproductname)
        Me.Controls.Add(Me.txtnotes)
        Me.Controls.Add(Me.txtnetpurratemid)
        Me.Controls.Add(Me.txtnetamtformula)
        Me.Controls.Add(Me.txtnetamt)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.txtmobno)
        Me.Controls.Add(Me.txtmaxentryno)
        Me.Controls.Add(Me.txtinvnoparty)
        Me.Controls.Add(Me.txtinvnoauoto)
        Me.Controls.Add(Me.txtdis)
        Me.Controls.Add(Me.txtcureentqty)
        Me.Controls.Add(Me.txtcode)
        Me.Controls.Add(Me.txtamt)
        Me.Controls.Add(Me.txtamountmid)
        Me.Controls.Add(Me.txtaddress1)
        Me.Name = "purchasevegetable"
        Me.Text = "purchasevegetable"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2accountname, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3productname, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txtinvnoauoto As System.Windows.Forms.TextBox
    Friend WithEvents txtinvnoparty As System.Windows.Forms.TextBox
    Friend WithEvents txtnotes As System.Windows.Forms.TextBox
    Friend WithEvents txttransportname As System.Windows.Forms.TextBox
    Friend WithEvents cmbrefby As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
End Class
