<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class salereport
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblcommissionamt = New System.Windows.Forms.Label()
        Me.lblcommissionper = New System.Windows.Forms.Label()
        Me.lbltime = New System.Windows.Forms.Label()
        Me.lbluser = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.txtcnadjamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtcnadjamt = New System.Windows.Forms.Label()
        Me.txtcnamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtcnamt = New System.Windows.Forms.Label()
        Me.txtcndisamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtcndisamt = New System.Windows.Forms.Label()
        Me.txtcnfrieght = New System.Windows.Forms.TextBox()
        Me.lbl21txtcnfrieght = New System.Windows.Forms.Label()
        Me.txtcnnetamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtcnnetamt = New System.Windows.Forms.Label()
        Me.txtcnround = New System.Windows.Forms.TextBox()
        Me.lbl21txtcnround = New System.Windows.Forms.Label()
        Me.txtcntaxamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtcntaxamt = New System.Windows.Forms.Label()
        Me.txtcramt = New System.Windows.Forms.TextBox()
        Me.lbl21txtcramt = New System.Windows.Forms.Label()
        Me.txtfrieght = New System.Windows.Forms.TextBox()
        Me.lbl21txtfrieght = New System.Windows.Forms.Label()
        Me.txtnetsaletotal = New System.Windows.Forms.TextBox()
        Me.lbl21txtnetsaletotal = New System.Windows.Forms.Label()
        Me.txtregno = New System.Windows.Forms.TextBox()
        Me.lbl21txtregno = New System.Windows.Forms.Label()
        Me.txtround = New System.Windows.Forms.TextBox()
        Me.lbl21txtround = New System.Windows.Forms.Label()
        Me.txttotaladj = New System.Windows.Forms.TextBox()
        Me.lbl21txttotaladj = New System.Windows.Forms.Label()
        Me.txttotalamt = New System.Windows.Forms.TextBox()
        Me.lbl21txttotalamt = New System.Windows.Forms.Label()
        Me.txttotaldis = New System.Windows.Forms.TextBox()
        Me.lbl21txttotaldis = New System.Windows.Forms.Label()
        Me.txttotaltax = New System.Windows.Forms.TextBox()
        Me.lbl21txttotaltax = New System.Windows.Forms.Label()
        Me.cmbinvformat = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbinvformat = New System.Windows.Forms.Label()
        Me.cmbrefby = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbrefby = New System.Windows.Forms.Label()
        Me.DateTimePicker1from = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker1from = New System.Windows.Forms.Label()
        Me.DateTimePicker1to = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker1to = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.chkcreditnote = New System.Windows.Forms.CheckBox()
        Me.chkerrorhighlight = New System.Windows.Forms.CheckBox()
        Me.chkestimatesale = New System.Windows.Forms.CheckBox()
        Me.chkinclusivevalue = New System.Windows.Forms.CheckBox()
        Me.chksale = New System.Windows.Forms.CheckBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.button9 = New System.Windows.Forms.Button()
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
        Me.Label3.Text = ""
        '
        'lblcommissionamt
        '
        Me.lblcommissionamt.Location = New System.Drawing.Point(177, 12)
        Me.lblcommissionamt.Name = "lblcommissionamt"
        Me.lblcommissionamt.Size = New System.Drawing.Size(155, 24)
        Me.lblcommissionamt.TabIndex = 1
        Me.lblcommissionamt.Text = ""
        '
        'lblcommissionper
        '
        Me.lblcommissionper.Location = New System.Drawing.Point(342, 12)
        Me.lblcommissionper.Name = "lblcommissionper"
        Me.lblcommissionper.Size = New System.Drawing.Size(155, 24)
        Me.lblcommissionper.TabIndex = 2
        Me.lblcommissionper.Text = ""
        '
        'lbltime
        '
        Me.lbltime.Location = New System.Drawing.Point(507, 12)
        Me.lbltime.Name = "lbltime"
        Me.lbltime.Size = New System.Drawing.Size(155, 24)
        Me.lbltime.TabIndex = 3
        Me.lbltime.Text = ""
        '
        'lbluser
        '
        Me.lbluser.Location = New System.Drawing.Point(672, 12)
        Me.lbluser.Name = "lbluser"
        Me.lbluser.Size = New System.Drawing.Size(155, 24)
        Me.lbluser.TabIndex = 4
        Me.lbluser.Text = ""
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(837, 12)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(155, 24)
        Me.TextBox1.TabIndex = 5
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(12, 57)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(155, 24)
        Me.TextBox2.TabIndex = 6
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(177, 57)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(155, 24)
        Me.TextBox3.TabIndex = 7
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(342, 57)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(155, 24)
        Me.TextBox4.TabIndex = 8
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(507, 57)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(155, 24)
        Me.TextBox5.TabIndex = 9
        '
        'lbl21txtcnadjamt
        '
        Me.lbl21txtcnadjamt.AutoSize = True
        Me.lbl21txtcnadjamt.Location = New System.Drawing.Point(672, 43)
        Me.lbl21txtcnadjamt.Name = "lbl21txtcnadjamt"
        Me.lbl21txtcnadjamt.Text = "Cnadjamt"
        '
        'txtcnadjamt
        '
        Me.txtcnadjamt.Location = New System.Drawing.Point(672, 57)
        Me.txtcnadjamt.Name = "txtcnadjamt"
        Me.txtcnadjamt.Size = New System.Drawing.Size(155, 24)
        Me.txtcnadjamt.TabIndex = 10
        '
        'lbl21txtcnamt
        '
        Me.lbl21txtcnamt.AutoSize = True
        Me.lbl21txtcnamt.Location = New System.Drawing.Point(837, 43)
        Me.lbl21txtcnamt.Name = "lbl21txtcnamt"
        Me.lbl21txtcnamt.Text = "Cnamt"
        '
        'txtcnamt
        '
        Me.txtcnamt.Location = New System.Drawing.Point(837, 57)
        Me.txtcnamt.Name = "txtcnamt"
        Me.txtcnamt.Size = New System.Drawing.Size(155, 24)
        Me.txtcnamt.TabIndex = 11
        '
        'lbl21txtcndisamt
        '
        Me.lbl21txtcndisamt.AutoSize = True
        Me.lbl21txtcndisamt.Location = New System.Drawing.Point(12, 88)
        Me.lbl21txtcndisamt.Name = "lbl21txtcndisamt"
        Me.lbl21txtcndisamt.Text = "Cndisamt"
        '
        'txtcndisamt
        '
        Me.txtcndisamt.Location = New System.Drawing.Point(12, 102)
        Me.txtcndisamt.Name = "txtcndisamt"
        Me.txtcndisamt.Size = New System.Drawing.Size(155, 24)
        Me.txtcndisamt.TabIndex = 12
        '
        'lbl21txtcnfrieght
        '
        Me.lbl21txtcnfrieght.AutoSize = True
        Me.lbl21txtcnfrieght.Location = New System.Drawing.Point(177, 88)
        Me.lbl21txtcnfrieght.Name = "lbl21txtcnfrieght"
        Me.lbl21txtcnfrieght.Text = "Cnfrieght"
        '
        'txtcnfrieght
        '
        Me.txtcnfrieght.Location = New System.Drawing.Point(177, 102)
        Me.txtcnfrieght.Name = "txtcnfrieght"
        Me.txtcnfrieght.Size = New System.Drawing.Size(155, 24)
        Me.txtcnfrieght.TabIndex = 13
        '
        'lbl21txtcnnetamt
        '
        Me.lbl21txtcnnetamt.AutoSize = True
        Me.lbl21txtcnnetamt.Location = New System.Drawing.Point(342, 88)
        Me.lbl21txtcnnetamt.Name = "lbl21txtcnnetamt"
        Me.lbl21txtcnnetamt.Text = "Cnnetamt"
        '
        'txtcnnetamt
        '
        Me.txtcnnetamt.Location = New System.Drawing.Point(342, 102)
        Me.txtcnnetamt.Name = "txtcnnetamt"
        Me.txtcnnetamt.Size = New System.Drawing.Size(155, 24)
        Me.txtcnnetamt.TabIndex = 14
        '
        'lbl21txtcnround
        '
        Me.lbl21txtcnround.AutoSize = True
        Me.lbl21txtcnround.Location = New System.Drawing.Point(507, 88)
        Me.lbl21txtcnround.Name = "lbl21txtcnround"
        Me.lbl21txtcnround.Text = "Cnround"
        '
        'txtcnround
        '
        Me.txtcnround.Location = New System.Drawing.Point(507, 102)
        Me.txtcnround.Name = "txtcnround"
        Me.txtcnround.Size = New System.Drawing.Size(155, 24)
        Me.txtcnround.TabIndex = 15
        '
        'lbl21txtcntaxamt
        '
        Me.lbl21txtcntaxamt.AutoSize = True
        Me.lbl21txtcntaxamt.Location = New System.Drawing.Point(672, 88)
        Me.lbl21txtcntaxamt.Name = "lbl21txtcntaxamt"
        Me.lbl21txtcntaxamt.Text = "Cntaxamt"
        '
        'txtcntaxamt
        '
        Me.txtcntaxamt.Location = New System.Drawing.Point(672, 102)
        Me.txtcntaxamt.Name = "txtcntaxamt"
        Me.txtcntaxamt.Size = New System.Drawing.Size(155, 24)
        Me.txtcntaxamt.TabIndex = 16
        '
        'lbl21txtcramt
        '
        Me.lbl21txtcramt.AutoSize = True
        Me.lbl21txtcramt.Location = New System.Drawing.Point(837, 88)
        Me.lbl21txtcramt.Name = "lbl21txtcramt"
        Me.lbl21txtcramt.Text = "Cr Amount"
        '
        'txtcramt
        '
        Me.txtcramt.Location = New System.Drawing.Point(837, 102)
        Me.txtcramt.Name = "txtcramt"
        Me.txtcramt.Size = New System.Drawing.Size(155, 24)
        Me.txtcramt.TabIndex = 17
        '
        'lbl21txtfrieght
        '
        Me.lbl21txtfrieght.AutoSize = True
        Me.lbl21txtfrieght.Location = New System.Drawing.Point(12, 133)
        Me.lbl21txtfrieght.Name = "lbl21txtfrieght"
        Me.lbl21txtfrieght.Text = "Frieght"
        '
        'txtfrieght
        '
        Me.txtfrieght.Location = New System.Drawing.Point(12, 147)
        Me.txtfrieght.Name = "txtfrieght"
        Me.txtfrieght.Size = New System.Drawing.Size(155, 24)
        Me.txtfrieght.TabIndex = 18
        '
        'lbl21txtnetsaletotal
        '
        Me.lbl21txtnetsaletotal.AutoSize = True
        Me.lbl21txtnetsaletotal.Location = New System.Drawing.Point(177, 133)
        Me.lbl21txtnetsaletotal.Name = "lbl21txtnetsaletotal"
        Me.lbl21txtnetsaletotal.Text = "Net Sale Total"
        '
        'txtnetsaletotal
        '
        Me.txtnetsaletotal.Location = New System.Drawing.Point(177, 147)
        Me.txtnetsaletotal.Name = "txtnetsaletotal"
        Me.txtnetsaletotal.Size = New System.Drawing.Size(155, 24)
        Me.txtnetsaletotal.TabIndex = 19
        '
        'lbl21txtregno
        '
        Me.lbl21txtregno.AutoSize = True
        Me.lbl21txtregno.Location = New System.Drawing.Point(342, 133)
        Me.lbl21txtregno.Name = "lbl21txtregno"
        Me.lbl21txtregno.Text = "Reg No"
        '
        'txtregno
        '
        Me.txtregno.Location = New System.Drawing.Point(342, 147)
        Me.txtregno.Name = "txtregno"
        Me.txtregno.Size = New System.Drawing.Size(155, 24)
        Me.txtregno.TabIndex = 20
        '
        'lbl21txtround
        '
        Me.lbl21txtround.AutoSize = True
        Me.lbl21txtround.Location = New System.Drawing.Point(507, 133)
        Me.lbl21txtround.Name = "lbl21txtround"
        Me.lbl21txtround.Text = "Round"
        '
        'txtround
        '
        Me.txtround.Location = New System.Drawing.Point(507, 147)
        Me.txtround.Name = "txtround"
        Me.txtround.Size = New System.Drawing.Size(155, 24)
        Me.txtround.TabIndex = 21
        '
        'lbl21txttotaladj
        '
        Me.lbl21txttotaladj.AutoSize = True
        Me.lbl21txttotaladj.Location = New System.Drawing.Point(672, 133)
        Me.lbl21txttotaladj.Name = "lbl21txttotaladj"
        Me.lbl21txttotaladj.Text = "Totaladj"
        '
        'txttotaladj
        '
        Me.txttotaladj.Location = New System.Drawing.Point(672, 147)
        Me.txttotaladj.Name = "txttotaladj"
        Me.txttotaladj.Size = New System.Drawing.Size(155, 24)
        Me.txttotaladj.TabIndex = 22
        '
        'lbl21txttotalamt
        '
        Me.lbl21txttotalamt.AutoSize = True
        Me.lbl21txttotalamt.Location = New System.Drawing.Point(837, 133)
        Me.lbl21txttotalamt.Name = "lbl21txttotalamt"
        Me.lbl21txttotalamt.Text = "Totalamt"
        '
        'txttotalamt
        '
        Me.txttotalamt.Location = New System.Drawing.Point(837, 147)
        Me.txttotalamt.Name = "txttotalamt"
        Me.txttotalamt.Size = New System.Drawing.Size(155, 24)
        Me.txttotalamt.TabIndex = 23
        '
        'lbl21txttotaldis
        '
        Me.lbl21txttotaldis.AutoSize = True
        Me.lbl21txttotaldis.Location = New System.Drawing.Point(12, 178)
        Me.lbl21txttotaldis.Name = "lbl21txttotaldis"
        Me.lbl21txttotaldis.Text = "Total Discount"
        '
        'txttotaldis
        '
        Me.txttotaldis.Location = New System.Drawing.Point(12, 192)
        Me.txttotaldis.Name = "txttotaldis"
        Me.txttotaldis.Size = New System.Drawing.Size(155, 24)
        Me.txttotaldis.TabIndex = 24
        '
        'lbl21txttotaltax
        '
        Me.lbl21txttotaltax.AutoSize = True
        Me.lbl21txttotaltax.Location = New System.Drawing.Point(177, 178)
        Me.lbl21txttotaltax.Name = "lbl21txttotaltax"
        Me.lbl21txttotaltax.Text = "Total Tax"
        '
        'txttotaltax
        '
        Me.txttotaltax.Location = New System.Drawing.Point(177, 192)
        Me.txttotaltax.Name = "txttotaltax"
        Me.txttotaltax.Size = New System.Drawing.Size(155, 24)
        Me.txttotaltax.TabIndex = 25
        '
        'lbl21cmbinvformat
        '
        Me.lbl21cmbinvformat.AutoSize = True
        Me.lbl21cmbinvformat.Location = New System.Drawing.Point(342, 178)
        Me.lbl21cmbinvformat.Name = "lbl21cmbinvformat"
        Me.lbl21cmbinvformat.Text = "Inv Format"
        '
        'cmbinvformat
        '
        Me.cmbinvformat.Location = New System.Drawing.Point(342, 192)
        Me.cmbinvformat.Name = "cmbinvformat"
        Me.cmbinvformat.Size = New System.Drawing.Size(155, 24)
        Me.cmbinvformat.TabIndex = 26
        '
        'lbl21cmbrefby
        '
        Me.lbl21cmbrefby.AutoSize = True
        Me.lbl21cmbrefby.Location = New System.Drawing.Point(507, 178)
        Me.lbl21cmbrefby.Name = "lbl21cmbrefby"
        Me.lbl21cmbrefby.Text = "Doctor Name"
        '
        'cmbrefby
        '
        Me.cmbrefby.Location = New System.Drawing.Point(507, 192)
        Me.cmbrefby.Name = "cmbrefby"
        Me.cmbrefby.Size = New System.Drawing.Size(155, 24)
        Me.cmbrefby.TabIndex = 27
        '
        'lbl21DateTimePicker1from
        '
        Me.lbl21DateTimePicker1from.AutoSize = True
        Me.lbl21DateTimePicker1from.Location = New System.Drawing.Point(672, 178)
        Me.lbl21DateTimePicker1from.Name = "lbl21DateTimePicker1from"
        Me.lbl21DateTimePicker1from.Text = "From"
        '
        'DateTimePicker1from
        '
        Me.DateTimePicker1from.Location = New System.Drawing.Point(672, 192)
        Me.DateTimePicker1from.Name = "DateTimePicker1from"
        Me.DateTimePicker1from.Size = New System.Drawing.Size(155, 24)
        Me.DateTimePicker1from.TabIndex = 28
        '
        'lbl21DateTimePicker1to
        '
        Me.lbl21DateTimePicker1to.AutoSize = True
        Me.lbl21DateTimePicker1to.Location = New System.Drawing.Point(837, 178)
        Me.lbl21DateTimePicker1to.Name = "lbl21DateTimePicker1to"
        Me.lbl21DateTimePicker1to.Text = "To"
        '
        'DateTimePicker1to
        '
        Me.DateTimePicker1to.Location = New System.Drawing.Point(837, 192)
        Me.DateTimePicker1to.Name = "DateTimePicker1to"
        Me.DateTimePicker1to.Size = New System.Drawing.Size(155, 24)
        Me.DateTimePicker1to.TabIndex = 29
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(12, 222)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox1.TabIndex = 30
        Me.CheckBox1.Text = "Notes"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'chkcreditnote
        '
        Me.chkcreditnote.Location = New System.Drawing.Point(177, 222)
        Me.chkcreditnote.Name = "chkcreditnote"
        Me.chkcreditnote.Size = New System.Drawing.Size(155, 24)
        Me.chkcreditnote.TabIndex = 31
        Me.chkcreditnote.Text = "Credit Note"
        Me.chkcreditnote.UseVisualStyleBackColor = True
        '
        'chkerrorhighlight
        '
        Me.chkerrorhighlight.Location = New System.Drawing.Point(342, 222)
        Me.chkerrorhighlight.Name = "chkerrorhighlight"
        Me.chkerrorhighlight.Size = New System.Drawing.Size(155, 24)
        Me.chkerrorhighlight.TabIndex = 32
        Me.chkerrorhighlight.Text = "Highlight Errors"
        Me.chkerrorhighlight.UseVisualStyleBackColor = True
        '
        'chkestimatesale
        '
        Me.chkestimatesale.Location = New System.Drawing.Point(507, 222)
        Me.chkestimatesale.Name = "chkestimatesale"
        Me.chkestimatesale.Size = New System.Drawing.Size(155, 24)
        Me.chkestimatesale.TabIndex = 33
        Me.chkestimatesale.Text = "Estimate Sale"
        Me.chkestimatesale.UseVisualStyleBackColor = True
        '
        'chkinclusivevalue
        '
        Me.chkinclusivevalue.Location = New System.Drawing.Point(672, 222)
        Me.chkinclusivevalue.Name = "chkinclusivevalue"
        Me.chkinclusivevalue.Size = New System.Drawing.Size(155, 24)
        Me.chkinclusivevalue.TabIndex = 34
        Me.chkinclusivevalue.Text = "Inclusive Value"
        Me.chkinclusivevalue.UseVisualStyleBackColor = True
        '
        'chksale
        '
        Me.chksale.Location = New System.Drawing.Point(837, 222)
        Me.chksale.Name = "chksale"
        Me.chksale.Size = New System.Drawing.Size(155, 24)
        Me.chksale.TabIndex = 35
        Me.chksale.Text = "Sale"
        Me.chksale.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Location = New System.Drawing.Point(12, 252)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(155, 24)
        Me.LinkLabel1.TabIndex = 36
        Me.LinkLabel1.Text = "Select Dates"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(177, 252)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(155, 24)
        Me.Button1.TabIndex = 37
        Me.Button1.Text = "Show"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(342, 252)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(155, 24)
        Me.Button2.TabIndex = 38
        Me.Button2.Text = "Print"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(507, 252)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(155, 24)
        Me.Button3.TabIndex = 39
        Me.Button3.Text = "Close"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(672, 252)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(155, 24)
        Me.Button4.TabIndex = 40
        Me.Button4.Text = "Export to Excel"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(837, 252)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(155, 24)
        Me.Button5.TabIndex = 41
        Me.Button5.Text = "Open Payment Receipt"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(12, 282)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(155, 24)
        Me.Button6.TabIndex = 42
        Me.Button6.Text = "Open Payment Receipt"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(177, 282)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(155, 24)
        Me.Button7.TabIndex = 43
        Me.Button7.Text = "Open Sale Entry"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'button9
        '
        Me.button9.Location = New System.Drawing.Point(342, 282)
        Me.button9.Name = "button9"
        Me.button9.Size = New System.Drawing.Size(155, 24)
        Me.button9.TabIndex = 44
        Me.button9.Text = "Close"
        Me.button9.UseVisualStyleBackColor = True
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(507, 282)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(155, 60)
        Me.RichTextBox1.TabIndex = 45
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(672, 282)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox1.TabIndex = 46
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = ""
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(837, 282)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox2.TabIndex = 47
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = ""
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(12, 348)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox3.TabIndex = 48
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = ""
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(177, 348)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox4.TabIndex = 49
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = ""
        '
        'datagrideview1itemname
        '
        Me.datagrideview1itemname.AllowUserToAddRows = False
        Me.datagrideview1itemname.ColumnCount = 21
        Me.datagrideview1itemname.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.datagrideview1itemname.Location = New System.Drawing.Point(12, 420)
        Me.datagrideview1itemname.Name = "datagrideview1itemname"
        Me.datagrideview1itemname.Size = New System.Drawing.Size(980, 180)
        Me.datagrideview1itemname.TabIndex = 50
        '
        'DataGridView1registrationrpt
        '
        Me.DataGridView1registrationrpt.AllowUserToAddRows = False
        Me.DataGridView1registrationrpt.ColumnCount = 21
        Me.DataGridView1registrationrpt.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1registrationrpt.Location = New System.Drawing.Point(12, 612)
        Me.DataGridView1registrationrpt.Name = "DataGridView1registrationrpt"
        Me.DataGridView1registrationrpt.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView1registrationrpt.TabIndex = 51
        '
        'salereport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1004, 720)
        Me.Controls.Add(Me.DataGridView1registrationrpt)
        Me.Controls.Add(Me.datagrideview1itemname)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.button9)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.chksale)
        Me.Controls.Add(Me.chkinclusivevalue)
        Me.Controls.Add(Me.chkestimatesale)
        Me.Controls.Add(Me.chkerrorhighlight)
        Me.Controls.Add(Me.chkcreditnote)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.DateTimePicker1to)
        Me.Controls.Add(Me.lbl21DateTimePicker1to)
        Me.Controls.Add(Me.DateTimePicker1from)
        Me.Controls.Add(Me.lbl21DateTimePicker1from)
        Me.Controls.Add(Me.cmbrefby)
        Me.Controls.Add(Me.lbl21cmbrefby)
        Me.Controls.Add(Me.cmbinvformat)
        Me.Controls.Add(Me.lbl21cmbinvformat)
        Me.Controls.Add(Me.txttotaltax)
        Me.Controls.Add(Me.lbl21txttotaltax)
        Me.Controls.Add(Me.txttotaldis)
        Me.Controls.Add(Me.lbl21txttotaldis)
        Me.Controls.Add(Me.txttotalamt)
        Me.Controls.Add(Me.lbl21txttotalamt)
        Me.Controls.Add(Me.txttotaladj)
        Me.Controls.Add(Me.lbl21txttotaladj)
        Me.Controls.Add(Me.txtround)
        Me.Controls.Add(Me.lbl21txtround)
        Me.Controls.Add(Me.txtregno)
        Me.Controls.Add(Me.lbl21txtregno)
        Me.Controls.Add(Me.txtnetsaletotal)
        Me.Controls.Add(Me.lbl21txtnetsaletotal)
        Me.Controls.Add(Me.txtfrieght)
        Me.Controls.Add(Me.lbl21txtfrieght)
        Me.Controls.Add(Me.txtcramt)
        Me.Controls.Add(Me.lbl21txtcramt)
        Me.Controls.Add(Me.txtcntaxamt)
        Me.Controls.Add(Me.lbl21txtcntaxamt)
        Me.Controls.Add(Me.txtcnround)
        Me.Controls.Add(Me.lbl21txtcnround)
        Me.Controls.Add(Me.txtcnnetamt)
        Me.Controls.Add(Me.lbl21txtcnnetamt)
        Me.Controls.Add(Me.txtcnfrieght)
        Me.Controls.Add(Me.lbl21txtcnfrieght)
        Me.Controls.Add(Me.txtcndisamt)
        Me.Controls.Add(Me.lbl21txtcndisamt)
        Me.Controls.Add(Me.txtcnamt)
        Me.Controls.Add(Me.lbl21txtcnamt)
        Me.Controls.Add(Me.txtcnadjamt)
        Me.Controls.Add(Me.lbl21txtcnadjamt)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.lbluser)
        Me.Controls.Add(Me.lbltime)
        Me.Controls.Add(Me.lblcommissionper)
        Me.Controls.Add(Me.lblcommissionamt)
        Me.Controls.Add(Me.Label3)
        Me.Name = "salereport"
        Me.Text = "salereport"
        CType(Me.datagrideview1itemname, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1registrationrpt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl21txtcnadjamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcnamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcndisamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcnfrieght As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcnnetamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcnround As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcntaxamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcramt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtfrieght As System.Windows.Forms.Label
    Friend WithEvents lbl21txtnetsaletotal As System.Windows.Forms.Label
    Friend WithEvents lbl21txtregno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtround As System.Windows.Forms.Label
    Friend WithEvents lbl21txttotaladj As System.Windows.Forms.Label
    Friend WithEvents lbl21txttotalamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txttotaldis As System.Windows.Forms.Label
    Friend WithEvents lbl21txttotaltax As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbinvformat As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrefby As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker1from As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker1to As System.Windows.Forms.Label

    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents button9 As System.Windows.Forms.Button
End Class
