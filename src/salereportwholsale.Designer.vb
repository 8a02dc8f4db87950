<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class salereportwholsale
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.txtcnadjamt = New System.Windows.Forms.TextBox()
        Me.txtcnamt = New System.Windows.Forms.TextBox()
        Me.txtcndisamt = New System.Windows.Forms.TextBox()
        Me.txtcnfrieght = New System.Windows.Forms.TextBox()
        Me.txtcnnetamt = New System.Windows.Forms.TextBox()
        Me.txtcnround = New System.Windows.Forms.TextBox()
        Me.txtcntaxamt = New System.Windows.Forms.TextBox()
        Me.txtcramt = New System.Windows.Forms.TextBox()
        Me.txtfrieght = New System.Windows.Forms.TextBox()
        Me.txtnetsaletotal = New System.Windows.Forms.TextBox()
        Me.txtregno = New System.Windows.Forms.TextBox()
        Me.txtround = New System.Windows.Forms.TextBox()
        Me.txttotaladj = New System.Windows.Forms.TextBox()
        Me.txttotalamt = New System.Windows.Forms.TextBox()
        Me.txttotaldis = New System.Windows.Forms.TextBox()
        Me.txttotaltax = New System.Windows.Forms.TextBox()
        Me.cmbinvmode = New System.Windows.Forms.ComboBox()
        Me.cmbrefby = New System.Windows.Forms.ComboBox()
        Me.DateTimePicker1from = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1to = New System.Windows.Forms.DateTimePicker()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.chkerrorhighlight = New System.Windows.Forms.CheckBox()
        Me.chkinclusivevalue = New System.Windows.Forms.CheckBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.datagrideview1itemname = New System.Windows.Forms.DataGridView()
        Me.DataGridView1registrationrpt = New System.Windows.Forms.DataGridView()
        CType(Me.datagrideview1itemname, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1registrationrpt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(155, 24)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Label3"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(177, 12)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(155, 24)
        Me.TextBox2.TabIndex = 1
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(342, 12)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(155, 24)
        Me.TextBox3.TabIndex = 2
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(507, 12)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(155, 24)
        Me.TextBox4.TabIndex = 3
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(672, 12)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(155, 24)
        Me.TextBox5.TabIndex = 4
        '
        'txtcnadjamt
        '
        Me.txtcnadjamt.Location = New System.Drawing.Point(837, 12)
        Me.txtcnadjamt.Name = "txtcnadjamt"
        Me.txtcnadjamt.Size = New System.Drawing.Size(155, 24)
        Me.txtcnadjamt.TabIndex = 5
        '
        'txtcnamt
        '
        Me.txtcnamt.Location = New System.Drawing.Point(12, 42)
        Me.txtcnamt.Name = "txtcnamt"
        Me.txtcnamt.Size = New System.Drawing.Size(155, 24)
        Me.txtcnamt.TabIndex = 6
        '
        'txtcndisamt
        '
        Me.txtcndisamt.Location = New System.Drawing.Point(177, 42)
        Me.txtcndisamt.Name = "txtcndisamt"
        Me.txtcndisamt.Size = New System.Drawing.Size(155, 24)
        Me.txtcndisamt.TabIndex = 7
        '
        'txtcnfrieght
        '
        Me.txtcnfrieght.Location = New System.Drawing.Point(342, 42)
        Me.txtcnfrieght.Name = "txtcnfrieght"
        Me.txtcnfrieght.Size = New System.Drawing.Size(155, 24)
        Me.txtcnfrieght.TabIndex = 8
        '
        'txtcnnetamt
        '
        Me.txtcnnetamt.Location = New System.Drawing.Point(507, 42)
        Me.txtcnnetamt.Name = "txtcnnetamt"
        Me.txtcnnetamt.Size = New System.Drawing.Size(155, 24)
        Me.txtcnnetamt.TabIndex = 9
        '
        'txtcnround
        '
        Me.txtcnround.Location = New System.Drawing.Point(672, 42)
        Me.txtcnround.Name = "txtcnround"
        Me.txtcnround.Size = New System.Drawing.Size(155, 24)
        Me.txtcnround.TabIndex = 10
        '
        'txtcntaxamt
        '
        Me.txtcntaxamt.Location = New System.Drawing.Point(837, 42)
        Me.txtcntaxamt.Name = "txtcntaxamt"
        Me.txtcntaxamt.Size = New System.Drawing.Size(155, 24)
        Me.txtcntaxamt.TabIndex = 11
        '
        'txtcramt
        '
        Me.txtcramt.Location = New System.Drawing.Point(12, 72)
        Me.txtcramt.Name = "txtcramt"
        Me.txtcramt.Size = New System.Drawing.Size(155, 24)
        Me.txtcramt.TabIndex = 12
        '
        'txtfrieght
        '
        Me.txtfrieght.Location = New System.Drawing.Point(177, 72)
        Me.txtfrieght.Name = "txtfrieght"
        Me.txtfrieght.Size = New System.Drawing.Size(155, 24)
        Me.txtfrieght.TabIndex = 13
        '
        'txtnetsaletotal
        '
        Me.txtnetsaletotal.Location = New System.Drawing.Point(342, 72)
        Me.txtnetsaletotal.Name = "txtnetsaletotal"
        Me.txtnetsaletotal.Size = New System.Drawing.Size(155, 24)
        Me.txtnetsaletotal.TabIndex = 14
        '
        'txtregno
        '
        Me.txtregno.Location = New System.Drawing.Point(507, 72)
        Me.txtregno.Name = "txtregno"
        Me.txtregno.Size = New System.Drawing.Size(155, 24)
        Me.txtregno.TabIndex = 15
        '
        'txtround
        '
        Me.txtround.Location = New System.Drawing.Point(672, 72)
        Me.txtround.Name = "txtround"
        Me.txtround.Size = New System.Drawing.Size(155, 24)
        Me.txtround.TabIndex = 16
        '
        'txttotaladj
        '
        Me.txttotaladj.Location = New System.Drawing.Point(837, 72)
        Me.txttotaladj.Name = "txttotaladj"
        Me.txttotaladj.Size = New System.Drawing.Size(155, 24)
        Me.txttotaladj.TabIndex = 17
        '
        'txttotalamt
        '
        Me.txttotalamt.Location = New System.Drawing.Point(12, 102)
        Me.txttotalamt.Name = "txttotalamt"
        Me.txttotalamt.Size = New System.Drawing.Size(155, 24)
        Me.txttotalamt.TabIndex = 18
        '
        'txttotaldis
        '
        Me.txttotaldis.Location = New System.Drawing.Point(177, 102)
        Me.txttotaldis.Name = "txttotaldis"
        Me.txttotaldis.Size = New System.Drawing.Size(155, 24)
        Me.txttotaldis.TabIndex = 19
        '
        'txttotaltax
        '
        Me.txttotaltax.Location = New System.Drawing.Point(342, 102)
        Me.txttotaltax.Name = "txttotaltax"
        Me.txttotaltax.Size = New System.Drawing.Size(155, 24)
        Me.txttotaltax.TabIndex = 20
        '
        'cmbinvmode
        '
        Me.cmbinvmode.Location = New System.Drawing.Point(507, 102)
        Me.cmbinvmode.Name = "cmbinvmode"
        Me.cmbinvmode.Size = New System.Drawing.Size(155, 24)
        Me.cmbinvmode.TabIndex = 21
        '
        'cmbrefby
        '
        Me.cmbrefby.Location = New System.Drawing.Point(672, 102)
        Me.cmbrefby.Name = "cmbrefby"
        Me.cmbrefby.Size = New System.Drawing.Size(155, 24)
        Me.cmbrefby.TabIndex = 22
        '
        'DateTimePicker1from
        '
        Me.DateTimePicker1from.Location = New System.Drawing.Point(837, 102)
        Me.DateTimePicker1from.Name = "DateTimePicker1from"
        Me.DateTimePicker1from.Size = New System.Drawing.Size(155, 24)
        Me.DateTimePicker1from.TabIndex = 23
        '
        'DateTimePicker1to
        '
        Me.DateTimePicker1to.Location = New System.Drawing.Point(12, 132)
        Me.DateTimePicker1to.Name = "DateTimePicker1to"
        Me.DateTimePicker1to.Size = New System.Drawing.Size(155, 24)
        Me.DateTimePicker1to.TabIndex = 24
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(177, 132)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox1.TabIndex = 25
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(342, 132)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox2.TabIndex = 26
        Me.CheckBox2.Text = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'chkerrorhighlight
        '
        Me.chkerrorhighlight.Location = New System.Drawing.Point(507, 132)
        Me.chkerrorhighlight.Name = "chkerrorhighlight"
        Me.chkerrorhighlight.Size = New System.Drawing.Size(155, 24)
        Me.chkerrorhighlight.TabIndex = 27
        Me.chkerrorhighlight.Text = "Errorhighlight"
        Me.chkerrorhighlight.UseVisualStyleBackColor = True
        '
        'chkinclusivevalue
        '
        Me.chkinclusivevalue.Location = New System.Drawing.Point(672, 132)
        Me.chkinclusivevalue.Name = "chkinclusivevalue"
        Me.chkinclusivevalue.Size = New System.Drawing.Size(155, 24)
        Me.chkinclusivevalue.TabIndex = 28
        Me.chkinclusivevalue.Text = "Inclusivevalue"
        Me.chkinclusivevalue.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Location = New System.Drawing.Point(837, 132)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(155, 24)
        Me.LinkLabel1.TabIndex = 29
        Me.LinkLabel1.Text = "Label1"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(12, 162)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(155, 24)
        Me.Button2.TabIndex = 30
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(177, 162)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(155, 24)
        Me.Button3.TabIndex = 31
        Me.Button3.Text = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(342, 162)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(155, 24)
        Me.Button4.TabIndex = 32
        Me.Button4.Text = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(507, 162)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(155, 24)
        Me.Button5.TabIndex = 33
        Me.Button5.Text = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(672, 162)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(155, 24)
        Me.Button6.TabIndex = 34
        Me.Button6.Text = "Button6"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(837, 162)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(155, 24)
        Me.Button7.TabIndex = 35
        Me.Button7.Text = "Button7"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(12, 192)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(155, 60)
        Me.RichTextBox1.TabIndex = 36
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(177, 192)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox1.TabIndex = 37
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(342, 192)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox2.TabIndex = 38
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "GroupBox2"
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(507, 192)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox3.TabIndex = 39
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "GroupBox3"
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(672, 192)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox4.TabIndex = 40
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "GroupBox4"
        '
        'datagrideview1itemname
        '
        Me.datagrideview1itemname.AllowUserToAddRows = False
        Me.datagrideview1itemname.ColumnCount = 21
        Me.datagrideview1itemname.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.datagrideview1itemname.Location = New System.Drawing.Point(12, 264)
        Me.datagrideview1itemname.Name = "datagrideview1itemname"
        Me.datagrideview1itemname.Size = New System.Drawing.Size(980, 180)
        Me.datagrideview1itemname.TabIndex = 41
        '
        'DataGridView1registrationrpt
        '
        Me.DataGridView1registrationrpt.AllowUserToAddRows = False
        Me.DataGridView1registrationrpt.ColumnCount = 15
        Me.DataGridView1registrationrpt.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1registrationrpt.Location = New System.Drawing.Point(12, 456)
        Me.DataGridView1registrationrpt.Name = "DataGridView1registrationrpt"
        Me.DataGridView1registrationrpt.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView1registrationrpt.TabIndex = 42
        '
        'salereportwholsale
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1004, 648)
        Me.Controls.Add(Me.DataGridView1registrationrpt)
        Me.Controls.Add(Me.datagrideview1itemname)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.chkinclusivevalue)
        Me.Controls.Add(Me.chkerrorhighlight)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.DateTimePicker1to)
        Me.Controls.Add(Me.DateTimePicker1from)
        Me.Controls.Add(Me.cmbrefby)
        Me.Controls.Add(Me.cmbinvmode)
        Me.Controls.Add(Me.txttotaltax)
        Me.Controls.Add(Me.txttotaldis)
        Me.Controls.Add(Me.txttotalamt)
        Me.Controls.Add(Me.txttotaladj)
        Me.Controls.Add(Me.txtround)
        Me.Controls.Add(Me.txtregno)
        Me.Controls.Add(Me.txtnetsaletotal)
        Me.Controls.Add(Me.txtfrieght)
        Me.Controls.Add(Me.txtcramt)
        Me.Controls.Add(Me.txtcntaxamt)
        Me.Controls.Add(Me.txtcnround)
        Me.Controls.Add(Me.txtcnnetamt)
        Me.Controls.Add(Me.txtcnfrieght)
        Me.Controls.Add(Me.txtcndisamt)
        Me.Controls.Add(Me.txtcnamt)
        Me.Controls.Add(Me.txtcnadjamt)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label3)
        Me.Name = "salereportwholsale"
        Me.Text = "salereportwholsale"
        CType(Me.datagrideview1itemname, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1registrationrpt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents txtcnadjamt As System.Windows.Forms.TextBox
    Friend WithEvents txtcnamt As System.Windows.Forms.TextBox
    Friend WithEvents txtcndisamt As System.Windows.Forms.TextBox
    Friend WithEvents txtcnfrieght As System.Windows.Forms.TextBox
    Friend WithEvents txtcnnetamt As System.Windows.Forms.TextBox
    Friend WithEvents txtcnround As System.Windows.Forms.TextBox
    Friend WithEvents txtcntaxamt As System.Windows.Forms.TextBox
    Friend WithEvents txtfrieght As System.Windows.Forms.TextBox
    Friend WithEvents txtnetsaletotal As System.Windows.Forms.TextBox
    Friend WithEvents txtround As System.Windows.Forms.TextBox
    Friend WithEvents chkerrorhighlight As System.Windows.Forms.CheckBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
End Class
