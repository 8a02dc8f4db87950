<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ladgeraccount
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lbladd1 = New System.Windows.Forms.Label()
        Me.lbladd2 = New System.Windows.Forms.Label()
        Me.lblbillingon = New System.Windows.Forms.Label()
        Me.lblcityname = New System.Windows.Forms.Label()
        Me.lbldlno = New System.Windows.Forms.Label()
        Me.lblemaiid = New System.Windows.Forms.Label()
        Me.lblgstin = New System.Windows.Forms.Label()
        Me.lblhqtarea = New System.Windows.Forms.Label()
        Me.lblmobno = New System.Windows.Forms.Label()
        Me.lbloppcramt = New System.Windows.Forms.Label()
        Me.lbloppdate = New System.Windows.Forms.Label()
        Me.lblpanno = New System.Windows.Forms.Label()
        Me.lblpincode = New System.Windows.Forms.Label()
        Me.lblsearch = New System.Windows.Forms.Label()
        Me.lblstate = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.lbl21TextBox1 = New System.Windows.Forms.Label()
        Me.txtbal = New System.Windows.Forms.TextBox()
        Me.lbl21txtbal = New System.Windows.Forms.Label()
        Me.txtcr = New System.Windows.Forms.TextBox()
        Me.lbl21txtcr = New System.Windows.Forms.Label()
        Me.txtdr = New System.Windows.Forms.TextBox()
        Me.lbl21txtdr = New System.Windows.Forms.Label()
        Me.cmbarea = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbarea = New System.Windows.Forms.Label()
        Me.cmbgroupname = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbgroupname = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(12, 12)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(155, 24)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = ""
        '
        'lbladd1
        '
        Me.lbladd1.Location = New System.Drawing.Point(177, 12)
        Me.lbladd1.Name = "lbladd1"
        Me.lbladd1.Size = New System.Drawing.Size(155, 24)
        Me.lbladd1.TabIndex = 1
        Me.lbladd1.Text = ""
        '
        'lbladd2
        '
        Me.lbladd2.Location = New System.Drawing.Point(342, 12)
        Me.lbladd2.Name = "lbladd2"
        Me.lbladd2.Size = New System.Drawing.Size(155, 24)
        Me.lbladd2.TabIndex = 2
        Me.lbladd2.Text = ""
        '
        'lblbillingon
        '
        Me.lblbillingon.Location = New System.Drawing.Point(507, 12)
        Me.lblbillingon.Name = "lblbillingon"
        Me.lblbillingon.Size = New System.Drawing.Size(155, 24)
        Me.lblbillingon.TabIndex = 3
        Me.lblbillingon.Text = ""
        '
        'lblcityname
        '
        Me.lblcityname.Location = New System.Drawing.Point(672, 12)
        Me.lblcityname.Name = "lblcityname"
        Me.lblcityname.Size = New System.Drawing.Size(155, 24)
        Me.lblcityname.TabIndex = 4
        Me.lblcityname.Text = ""
        '
        'lbldlno
        '
        Me.lbldlno.Location = New System.Drawing.Point(837, 12)
        Me.lbldlno.Name = "lbldlno"
        Me.lbldlno.Size = New System.Drawing.Size(155, 24)
        Me.lbldlno.TabIndex = 5
        Me.lbldlno.Text = ""
        '
        'lblemaiid
        '
        Me.lblemaiid.Location = New System.Drawing.Point(12, 42)
        Me.lblemaiid.Name = "lblemaiid"
        Me.lblemaiid.Size = New System.Drawing.Size(155, 24)
        Me.lblemaiid.TabIndex = 6
        Me.lblemaiid.Text = ""
        '
        'lblgstin
        '
        Me.lblgstin.Location = New System.Drawing.Point(177, 42)
        Me.lblgstin.Name = "lblgstin"
        Me.lblgstin.Size = New System.Drawing.Size(155, 24)
        Me.lblgstin.TabIndex = 7
        Me.lblgstin.Text = ""
        '
        'lblhqtarea
        '
        Me.lblhqtarea.Location = New System.Drawing.Point(342, 42)
        Me.lblhqtarea.Name = "lblhqtarea"
        Me.lblhqtarea.Size = New System.Drawing.Size(155, 24)
        Me.lblhqtarea.TabIndex = 8
        Me.lblhqtarea.Text = ""
        '
        'lblmobno
        '
        Me.lblmobno.Location = New System.Drawing.Point(507, 42)
        Me.lblmobno.Name = "lblmobno"
        Me.lblmobno.Size = New System.Drawing.Size(155, 24)
        Me.lblmobno.TabIndex = 9
        Me.lblmobno.Text = ""
        '
        'lbloppcramt
        '
        Me.lbloppcramt.Location = New System.Drawing.Point(672, 42)
        Me.lbloppcramt.Name = "lbloppcramt"
        Me.lbloppcramt.Size = New System.Drawing.Size(155, 24)
        Me.lbloppcramt.TabIndex = 10
        Me.lbloppcramt.Text = ""
        '
        'lbloppdate
        '
        Me.lbloppdate.Location = New System.Drawing.Point(837, 42)
        Me.lbloppdate.Name = "lbloppdate"
        Me.lbloppdate.Size = New System.Drawing.Size(155, 24)
        Me.lbloppdate.TabIndex = 11
        Me.lbloppdate.Text = ""
        '
        'lblpanno
        '
        Me.lblpanno.Location = New System.Drawing.Point(12, 87)
        Me.lblpanno.Name = "lblpanno"
        Me.lblpanno.Size = New System.Drawing.Size(155, 24)
        Me.lblpanno.TabIndex = 12
        Me.lblpanno.Text = ""
        '
        'lblpincode
        '
        Me.lblpincode.Location = New System.Drawing.Point(177, 87)
        Me.lblpincode.Name = "lblpincode"
        Me.lblpincode.Size = New System.Drawing.Size(155, 24)
        Me.lblpincode.TabIndex = 13
        Me.lblpincode.Text = ""
        '
        'lblsearch
        '
        Me.lblsearch.Location = New System.Drawing.Point(342, 87)
        Me.lblsearch.Name = "lblsearch"
        Me.lblsearch.Size = New System.Drawing.Size(155, 24)
        Me.lblsearch.TabIndex = 14
        Me.lblsearch.Text = ""
        '
        'lblstate
        '
        Me.lblstate.Location = New System.Drawing.Point(507, 87)
        Me.lblstate.Name = "lblstate"
        Me.lblstate.Size = New System.Drawing.Size(155, 24)
        Me.lblstate.TabIndex = 15
        Me.lblstate.Text = ""
        '
        'lbl21TextBox1
        '
        Me.lbl21TextBox1.AutoSize = True
        Me.lbl21TextBox1.Location = New System.Drawing.Point(672, 73)
        Me.lbl21TextBox1.Name = "lbl21TextBox1"
        Me.lbl21TextBox1.Text = "Search"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(672, 87)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(155, 24)
        Me.TextBox1.TabIndex = 16
        '
        'lbl21txtbal
        '
        Me.lbl21txtbal.AutoSize = True
        Me.lbl21txtbal.Location = New System.Drawing.Point(837, 73)
        Me.lbl21txtbal.Name = "lbl21txtbal"
        Me.lbl21txtbal.Text = "Balance"
        '
        'txtbal
        '
        Me.txtbal.Location = New System.Drawing.Point(837, 87)
        Me.txtbal.Name = "txtbal"
        Me.txtbal.Size = New System.Drawing.Size(155, 24)
        Me.txtbal.TabIndex = 17
        '
        'lbl21txtcr
        '
        Me.lbl21txtcr.AutoSize = True
        Me.lbl21txtcr.Location = New System.Drawing.Point(12, 118)
        Me.lbl21txtcr.Name = "lbl21txtcr"
        Me.lbl21txtcr.Text = "Cr"
        '
        'txtcr
        '
        Me.txtcr.Location = New System.Drawing.Point(12, 132)
        Me.txtcr.Name = "txtcr"
        Me.txtcr.Size = New System.Drawing.Size(155, 24)
        Me.txtcr.TabIndex = 18
        '
        'lbl21txtdr
        '
        Me.lbl21txtdr.AutoSize = True
        Me.lbl21txtdr.Location = New System.Drawing.Point(177, 118)
        Me.lbl21txtdr.Name = "lbl21txtdr"
        Me.lbl21txtdr.Text = "Dr"
        '
        'txtdr
        '
        Me.txtdr.Location = New System.Drawing.Point(177, 132)
        Me.txtdr.Name = "txtdr"
        Me.txtdr.Size = New System.Drawing.Size(155, 24)
        Me.txtdr.TabIndex = 19
        '
        'lbl21cmbarea
        '
        Me.lbl21cmbarea.AutoSize = True
        Me.lbl21cmbarea.Location = New System.Drawing.Point(342, 118)
        Me.lbl21cmbarea.Name = "lbl21cmbarea"
        Me.lbl21cmbarea.Text = "Area"
        '
        'cmbarea
        '
        Me.cmbarea.Location = New System.Drawing.Point(342, 132)
        Me.cmbarea.Name = "cmbarea"
        Me.cmbarea.Size = New System.Drawing.Size(155, 24)
        Me.cmbarea.TabIndex = 20
        '
        'lbl21cmbgroupname
        '
        Me.lbl21cmbgroupname.AutoSize = True
        Me.lbl21cmbgroupname.Location = New System.Drawing.Point(507, 118)
        Me.lbl21cmbgroupname.Name = "lbl21cmbgroupname"
        Me.lbl21cmbgroupname.Text = "Account Group"
        '
        'cmbgroupname
        '
        Me.cmbgroupname.Location = New System.Drawing.Point(507, 132)
        Me.cmbgroupname.Name = "cmbgroupname"
        Me.cmbgroupname.Size = New System.Drawing.Size(155, 24)
        Me.cmbgroupname.TabIndex = 21
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(672, 132)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox1.TabIndex = 22
        Me.CheckBox1.Text = ""
        Me.CheckBox1.Visible = False
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(837, 132)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(155, 24)
        Me.Button1.TabIndex = 23
        Me.Button1.Text = "WhatsApp Party"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(12, 162)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(155, 24)
        Me.Button12.TabIndex = 24
        Me.Button12.Text = "Print Group Outstanding"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(177, 162)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(155, 24)
        Me.Button15.TabIndex = 25
        Me.Button15.Text = "Show Ledger"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(342, 162)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox4.TabIndex = 26
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = ""
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnCount = 7
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(12, 234)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView1.TabIndex = 27
        '
        'ladgeraccount
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1004, 426)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.cmbgroupname)
        Me.Controls.Add(Me.lbl21cmbgroupname)
        Me.Controls.Add(Me.cmbarea)
        Me.Controls.Add(Me.lbl21cmbarea)
        Me.Controls.Add(Me.txtdr)
        Me.Controls.Add(Me.lbl21txtdr)
        Me.Controls.Add(Me.txtcr)
        Me.Controls.Add(Me.lbl21txtcr)
        Me.Controls.Add(Me.txtbal)
        Me.Controls.Add(Me.lbl21txtbal)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.lbl21TextBox1)
        Me.Controls.Add(Me.lblstate)
        Me.Controls.Add(Me.lblsearch)
        Me.Controls.Add(Me.lblpincode)
        Me.Controls.Add(Me.lblpanno)
        Me.Controls.Add(Me.lbloppdate)
        Me.Controls.Add(Me.lbloppcramt)
        Me.Controls.Add(Me.lblmobno)
        Me.Controls.Add(Me.lblhqtarea)
        Me.Controls.Add(Me.lblgstin)
        Me.Controls.Add(Me.lblemaiid)
        Me.Controls.Add(Me.lbldlno)
        Me.Controls.Add(Me.lblcityname)
        Me.Controls.Add(Me.lblbillingon)
        Me.Controls.Add(Me.lbladd2)
        Me.Controls.Add(Me.lbladd1)
        Me.Controls.Add(Me.Label8)
        Me.Name = "ladgeraccount"
        Me.Text = "ladgeraccount"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl21TextBox1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtbal As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcr As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdr As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbarea As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbgroupname As System.Windows.Forms.Label

    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
End Class
