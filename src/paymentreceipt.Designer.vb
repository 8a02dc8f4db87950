<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class paymentreceipt
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.txtactiveacs = New System.Windows.Forms.TextBox()
        Me.lbl21txtactiveacs = New System.Windows.Forms.Label()
        Me.txtadjamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtadjamt = New System.Windows.Forms.Label()
        Me.txtbalance1 = New System.Windows.Forms.TextBox()
        Me.lbl21txtbalance1 = New System.Windows.Forms.Label()
        Me.txtbalance2 = New System.Windows.Forms.TextBox()
        Me.lbl21txtbalance2 = New System.Windows.Forms.Label()
        Me.txtbillamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtbillamt = New System.Windows.Forms.Label()
        Me.txtbilldate = New System.Windows.Forms.TextBox()
        Me.lbl21txtbilldate = New System.Windows.Forms.Label()
        Me.txtbillno = New System.Windows.Forms.TextBox()
        Me.lbl21txtbillno = New System.Windows.Forms.Label()
        Me.txtcramt1 = New System.Windows.Forms.TextBox()
        Me.lbl21txtcramt1 = New System.Windows.Forms.Label()
        Me.txtcramt2 = New System.Windows.Forms.TextBox()
        Me.lbl21txtcramt2 = New System.Windows.Forms.Label()
        Me.txtcramt3 = New System.Windows.Forms.TextBox()
        Me.lbl21txtcramt3 = New System.Windows.Forms.Label()
        Me.txtdramt1 = New System.Windows.Forms.TextBox()
        Me.lbl21txtdramt1 = New System.Windows.Forms.Label()
        Me.txtdramt2 = New System.Windows.Forms.TextBox()
        Me.lbl21txtdramt2 = New System.Windows.Forms.Label()
        Me.txtdramt3 = New System.Windows.Forms.TextBox()
        Me.lbl21txtdramt3 = New System.Windows.Forms.Label()
        Me.txtentrytype = New System.Windows.Forms.TextBox()
        Me.lbl21txtentrytype = New System.Windows.Forms.Label()
        Me.txtregbillno = New System.Windows.Forms.TextBox()
        Me.lbl21txtregbillno = New System.Windows.Forms.Label()
        Me.txtremarks = New System.Windows.Forms.TextBox()
        Me.lbl21txtremarks = New System.Windows.Forms.Label()
        Me.txtsaleflex = New System.Windows.Forms.TextBox()
        Me.lbl21txtsaleflex = New System.Windows.Forms.Label()
        Me.txtsaleretailpakka = New System.Windows.Forms.TextBox()
        Me.lbl21txtsaleretailpakka = New System.Windows.Forms.Label()
        Me.txtsalewhosalepakka = New System.Windows.Forms.TextBox()
        Me.lbl21txtsalewhosalepakka = New System.Windows.Forms.Label()
        Me.cmbaccount1 = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbaccount1 = New System.Windows.Forms.Label()
        Me.cmbaccount2 = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbaccount2 = New System.Windows.Forms.Label()
        Me.cmbaccount3 = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbaccount3 = New System.Windows.Forms.Label()
        Me.cmbentryno = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbentryno = New System.Windows.Forms.Label()
        Me.cmbentrytype = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbentrytype = New System.Windows.Forms.Label()
        Me.cmbpersonname = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbpersonname = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1depa = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker1depa = New System.Windows.Forms.Label()
        Me.chkbillwholsale = New System.Windows.Forms.RadioButton()
        Me.chkestimatesale = New System.Windows.Forms.RadioButton()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.DataGridView4recdetail = New System.Windows.Forms.DataGridView()
        CType(Me.DataGridView4recdetail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(12, 27)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(155, 24)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Label6"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(177, 27)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(155, 24)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "Label17"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(342, 27)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(155, 24)
        Me.TextBox1.TabIndex = 2
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(507, 27)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(155, 24)
        Me.TextBox3.TabIndex = 3
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(672, 27)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(155, 24)
        Me.TextBox4.TabIndex = 4
        '
        'lbl21txtactiveacs
        '
        Me.lbl21txtactiveacs.AutoSize = True
        Me.lbl21txtactiveacs.Location = New System.Drawing.Point(837, 13)
        Me.lbl21txtactiveacs.Name = "lbl21txtactiveacs"
        Me.lbl21txtactiveacs.Text = "Activeacs"
        '
        'txtactiveacs
        '
        Me.txtactiveacs.Location = New System.Drawing.Point(837, 27)
        Me.txtactiveacs.Name = "txtactiveacs"
        Me.txtactiveacs.Size = New System.Drawing.Size(155, 24)
        Me.txtactiveacs.TabIndex = 5
        '
        'lbl21txtadjamt
        '
        Me.lbl21txtadjamt.AutoSize = True
        Me.lbl21txtadjamt.Location = New System.Drawing.Point(12, 58)
        Me.lbl21txtadjamt.Name = "lbl21txtadjamt"
        Me.lbl21txtadjamt.Text = "Adjamt"
        '
        'txtadjamt
        '
        Me.txtadjamt.Location = New System.Drawing.Point(12, 72)
        Me.txtadjamt.Name = "txtadjamt"
        Me.txtadjamt.Size = New System.Drawing.Size(155, 24)
        Me.txtadjamt.TabIndex = 6
        '
        'lbl21txtbalance1
        '
        Me.lbl21txtbalance1.AutoSize = True
        Me.lbl21txtbalance1.Location = New System.Drawing.Point(177, 58)
        Me.lbl21txtbalance1.Name = "lbl21txtbalance1"
        Me.lbl21txtbalance1.Text = "Balance 1"
        '
        'txtbalance1
        '
        Me.txtbalance1.Location = New System.Drawing.Point(177, 72)
        Me.txtbalance1.Name = "txtbalance1"
        Me.txtbalance1.Size = New System.Drawing.Size(155, 24)
        Me.txtbalance1.TabIndex = 7
        '
        'lbl21txtbalance2
        '
        Me.lbl21txtbalance2.AutoSize = True
        Me.lbl21txtbalance2.Location = New System.Drawing.Point(342, 58)
        Me.lbl21txtbalance2.Name = "lbl21txtbalance2"
        Me.lbl21txtbalance2.Text = "Balance 2"
        '
        'txtbalance2
        '
        Me.txtbalance2.Location = New System.Drawing.Point(342, 72)
        Me.txtbalance2.Name = "txtbalance2"
        Me.txtbalance2.Size = New System.Drawing.Size(155, 24)
        Me.txtbalance2.TabIndex = 8
        '
        'lbl21txtbillamt
        '
        Me.lbl21txtbillamt.AutoSize = True
        Me.lbl21txtbillamt.Location = New System.Drawing.Point(507, 58)
        Me.lbl21txtbillamt.Name = "lbl21txtbillamt"
        Me.lbl21txtbillamt.Text = "Bill Amount"
        '
        'txtbillamt
        '
        Me.txtbillamt.Location = New System.Drawing.Point(507, 72)
        Me.txtbillamt.Name = "txtbillamt"
        Me.txtbillamt.Size = New System.Drawing.Size(155, 24)
        Me.txtbillamt.TabIndex = 9
        '
        'lbl21txtbilldate
        '
        Me.lbl21txtbilldate.AutoSize = True
        Me.lbl21txtbilldate.Location = New System.Drawing.Point(672, 58)
        Me.lbl21txtbilldate.Name = "lbl21txtbilldate"
        Me.lbl21txtbilldate.Text = "Bill Date"
        '
        'txtbilldate
        '
        Me.txtbilldate.Location = New System.Drawing.Point(672, 72)
        Me.txtbilldate.Name = "txtbilldate"
        Me.txtbilldate.Size = New System.Drawing.Size(155, 24)
        Me.txtbilldate.TabIndex = 10
        '
        'lbl21txtbillno
        '
        Me.lbl21txtbillno.AutoSize = True
        Me.lbl21txtbillno.Location = New System.Drawing.Point(837, 58)
        Me.lbl21txtbillno.Name = "lbl21txtbillno"
        Me.lbl21txtbillno.Text = "Bill No"
        '
        'txtbillno
        '
        Me.txtbillno.Location = New System.Drawing.Point(837, 72)
        Me.txtbillno.Name = "txtbillno"
        Me.txtbillno.Size = New System.Drawing.Size(155, 24)
        Me.txtbillno.TabIndex = 11
        '
        'lbl21txtcramt1
        '
        Me.lbl21txtcramt1.AutoSize = True
        Me.lbl21txtcramt1.Location = New System.Drawing.Point(12, 103)
        Me.lbl21txtcramt1.Name = "lbl21txtcramt1"
        Me.lbl21txtcramt1.Text = "Cr Amount 1"
        '
        'txtcramt1
        '
        Me.txtcramt1.Location = New System.Drawing.Point(12, 117)
        Me.txtcramt1.Name = "txtcramt1"
        Me.txtcramt1.Size = New System.Drawing.Size(155, 24)
        Me.txtcramt1.TabIndex = 12
        '
        'lbl21txtcramt2
        '
        Me.lbl21txtcramt2.AutoSize = True
        Me.lbl21txtcramt2.Location = New System.Drawing.Point(177, 103)
        Me.lbl21txtcramt2.Name = "lbl21txtcramt2"
        Me.lbl21txtcramt2.Text = "Cr Amount 2"
        '
        'txtcramt2
        '
        Me.txtcramt2.Location = New System.Drawing.Point(177, 117)
        Me.txtcramt2.Name = "txtcramt2"
        Me.txtcramt2.Size = New System.Drawing.Size(155, 24)
        Me.txtcramt2.TabIndex = 13
        '
        'lbl21txtcramt3
        '
        Me.lbl21txtcramt3.AutoSize = True
        Me.lbl21txtcramt3.Location = New System.Drawing.Point(342, 103)
        Me.lbl21txtcramt3.Name = "lbl21txtcramt3"
        Me.lbl21txtcramt3.Text = "Cr Amount 3"
        '
        'txtcramt3
        '
        Me.txtcramt3.Location = New System.Drawing.Point(342, 117)
        Me.txtcramt3.Name = "txtcramt3"
        Me.txtcramt3.Size = New System.Drawing.Size(155, 24)
        Me.txtcramt3.TabIndex = 14
        '
        'lbl21txtdramt1
        '
        Me.lbl21txtdramt1.AutoSize = True
        Me.lbl21txtdramt1.Location = New System.Drawing.Point(507, 103)
        Me.lbl21txtdramt1.Name = "lbl21txtdramt1"
        Me.lbl21txtdramt1.Text = "Dr Amount 1"
        '
        'txtdramt1
        '
        Me.txtdramt1.Location = New System.Drawing.Point(507, 117)
        Me.txtdramt1.Name = "txtdramt1"
        Me.txtdramt1.Size = New System.Drawing.Size(155, 24)
        Me.txtdramt1.TabIndex = 15
        '
        'lbl21txtdramt2
        '
        Me.lbl21txtdramt2.AutoSize = True
        Me.lbl21txtdramt2.Location = New System.Drawing.Point(672, 103)
        Me.lbl21txtdramt2.Name = "lbl21txtdramt2"
        Me.lbl21txtdramt2.Text = "Dr Amount 2"
        '
        'txtdramt2
        '
        Me.txtdramt2.Location = New System.Drawing.Point(672, 117)
        Me.txtdramt2.Name = "txtdramt2"
        Me.txtdramt2.Size = New System.Drawing.Size(155, 24)
        Me.txtdramt2.TabIndex = 16
        '
        'lbl21txtdramt3
        '
        Me.lbl21txtdramt3.AutoSize = True
        Me.lbl21txtdramt3.Location = New System.Drawing.Point(837, 103)
        Me.lbl21txtdramt3.Name = "lbl21txtdramt3"
        Me.lbl21txtdramt3.Text = "Dr Amount 3"
        '
        'txtdramt3
        '
        Me.txtdramt3.Location = New System.Drawing.Point(837, 117)
        Me.txtdramt3.Name = "txtdramt3"
        Me.txtdramt3.Size = New System.Drawing.Size(155, 24)
        Me.txtdramt3.TabIndex = 17
        '
        'lbl21txtentrytype
        '
        Me.lbl21txtentrytype.AutoSize = True
        Me.lbl21txtentrytype.Location = New System.Drawing.Point(12, 148)
        Me.lbl21txtentrytype.Name = "lbl21txtentrytype"
        Me.lbl21txtentrytype.Text = "Entry Type"
        '
        'txtentrytype
        '
        Me.txtentrytype.Location = New System.Drawing.Point(12, 162)
        Me.txtentrytype.Name = "txtentrytype"
        Me.txtentrytype.Size = New System.Drawing.Size(155, 24)
        Me.txtentrytype.TabIndex = 18
        '
        'lbl21txtregbillno
        '
        Me.lbl21txtregbillno.AutoSize = True
        Me.lbl21txtregbillno.Location = New System.Drawing.Point(177, 148)
        Me.lbl21txtregbillno.Name = "lbl21txtregbillno"
        Me.lbl21txtregbillno.Text = "Reg Bill No"
        '
        'txtregbillno
        '
        Me.txtregbillno.Location = New System.Drawing.Point(177, 162)
        Me.txtregbillno.Name = "txtregbillno"
        Me.txtregbillno.Size = New System.Drawing.Size(155, 24)
        Me.txtregbillno.TabIndex = 19
        '
        'lbl21txtremarks
        '
        Me.lbl21txtremarks.AutoSize = True
        Me.lbl21txtremarks.Location = New System.Drawing.Point(342, 148)
        Me.lbl21txtremarks.Name = "lbl21txtremarks"
        Me.lbl21txtremarks.Text = "Remarks"
        '
        'txtremarks
        '
        Me.txtremarks.Location = New System.Drawing.Point(342, 162)
        Me.txtremarks.Name = "txtremarks"
        Me.txtremarks.Size = New System.Drawing.Size(155, 24)
        Me.txtremarks.TabIndex = 20
        '
        'lbl21txtsaleflex
        '
        Me.lbl21txtsaleflex.AutoSize = True
        Me.lbl21txtsaleflex.Location = New System.Drawing.Point(507, 148)
        Me.lbl21txtsaleflex.Name = "lbl21txtsaleflex"
        Me.lbl21txtsaleflex.Text = "Saleflex"
        '
        'txtsaleflex
        '
        Me.txtsaleflex.Location = New System.Drawing.Point(507, 162)
        Me.txtsaleflex.Name = "txtsaleflex"
        Me.txtsaleflex.Size = New System.Drawing.Size(155, 24)
        Me.txtsaleflex.TabIndex = 21
        '
        'lbl21txtsaleretailpakka
        '
        Me.lbl21txtsaleretailpakka.AutoSize = True
        Me.lbl21txtsaleretailpakka.Location = New System.Drawing.Point(672, 148)
        Me.lbl21txtsaleretailpakka.Name = "lbl21txtsaleretailpakka"
        Me.lbl21txtsaleretailpakka.Text = "Saleretailpakka"
        '
        'txtsaleretailpakka
        '
        Me.txtsaleretailpakka.Location = New System.Drawing.Point(672, 162)
        Me.txtsaleretailpakka.Name = "txtsaleretailpakka"
        Me.txtsaleretailpakka.Size = New System.Drawing.Size(155, 24)
        Me.txtsaleretailpakka.TabIndex = 22
        '
        'lbl21txtsalewhosalepakka
        '
        Me.lbl21txtsalewhosalepakka.AutoSize = True
        Me.lbl21txtsalewhosalepakka.Location = New System.Drawing.Point(837, 148)
        Me.lbl21txtsalewhosalepakka.Name = "lbl21txtsalewhosalepakka"
        Me.lbl21txtsalewhosalepakka.Text = "Salewhosalepakka"
        '
        'txtsalewhosalepakka
        '
        Me.txtsalewhosalepakka.Location = New System.Drawing.Point(837, 162)
        Me.txtsalewhosalepakka.Name = "txtsalewhosalepakka"
        Me.txtsalewhosalepakka.Size = New System.Drawing.Size(155, 24)
        Me.txtsalewhosalepakka.TabIndex = 23
        '
        'lbl21cmbaccount1
        '
        Me.lbl21cmbaccount1.AutoSize = True
        Me.lbl21cmbaccount1.Location = New System.Drawing.Point(12, 193)
        Me.lbl21cmbaccount1.Name = "lbl21cmbaccount1"
        Me.lbl21cmbaccount1.Text = "Account Name"
        '
        'cmbaccount1
        '
        Me.cmbaccount1.Location = New System.Drawing.Point(12, 207)
        Me.cmbaccount1.Name = "cmbaccount1"
        Me.cmbaccount1.Size = New System.Drawing.Size(155, 24)
        Me.cmbaccount1.TabIndex = 24
        '
        'lbl21cmbaccount2
        '
        Me.lbl21cmbaccount2.AutoSize = True
        Me.lbl21cmbaccount2.Location = New System.Drawing.Point(177, 193)
        Me.lbl21cmbaccount2.Name = "lbl21cmbaccount2"
        Me.lbl21cmbaccount2.Text = "Account 2"
        '
        'cmbaccount2
        '
        Me.cmbaccount2.Location = New System.Drawing.Point(177, 207)
        Me.cmbaccount2.Name = "cmbaccount2"
        Me.cmbaccount2.Size = New System.Drawing.Size(155, 24)
        Me.cmbaccount2.TabIndex = 25
        '
        'lbl21cmbaccount3
        '
        Me.lbl21cmbaccount3.AutoSize = True
        Me.lbl21cmbaccount3.Location = New System.Drawing.Point(342, 193)
        Me.lbl21cmbaccount3.Name = "lbl21cmbaccount3"
        Me.lbl21cmbaccount3.Text = "Account 3"
        '
        'cmbaccount3
        '
        Me.cmbaccount3.Location = New System.Drawing.Point(342, 207)
        Me.cmbaccount3.Name = "cmbaccount3"
        Me.cmbaccount3.Size = New System.Drawing.Size(155, 24)
        Me.cmbaccount3.TabIndex = 26
        '
        'lbl21cmbentryno
        '
        Me.lbl21cmbentryno.AutoSize = True
        Me.lbl21cmbentryno.Location = New System.Drawing.Point(507, 193)
        Me.lbl21cmbentryno.Name = "lbl21cmbentryno"
        Me.lbl21cmbentryno.Text = "Entry No"
        '
        'cmbentryno
        '
        Me.cmbentryno.Location = New System.Drawing.Point(507, 207)
        Me.cmbentryno.Name = "cmbentryno"
        Me.cmbentryno.Size = New System.Drawing.Size(155, 24)
        Me.cmbentryno.TabIndex = 27
        '
        'lbl21cmbentrytype
        '
        Me.lbl21cmbentrytype.AutoSize = True
        Me.lbl21cmbentrytype.Location = New System.Drawing.Point(672, 193)
        Me.lbl21cmbentrytype.Name = "lbl21cmbentrytype"
        Me.lbl21cmbentrytype.Text = "Entry Type"
        '
        'cmbentrytype
        '
        Me.cmbentrytype.Location = New System.Drawing.Point(672, 207)
        Me.cmbentrytype.Name = "cmbentrytype"
        Me.cmbentrytype.Size = New System.Drawing.Size(155, 24)
        Me.cmbentrytype.TabIndex = 28
        '
        'lbl21cmbpersonname
        '
        Me.lbl21cmbpersonname.AutoSize = True
        Me.lbl21cmbpersonname.Location = New System.Drawing.Point(837, 193)
        Me.lbl21cmbpersonname.Name = "lbl21cmbpersonname"
        Me.lbl21cmbpersonname.Text = "Person Name"
        '
        'cmbpersonname
        '
        Me.cmbpersonname.Location = New System.Drawing.Point(837, 207)
        Me.cmbpersonname.Name = "cmbpersonname"
        Me.cmbpersonname.Size = New System.Drawing.Size(155, 24)
        Me.cmbpersonname.TabIndex = 29
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(12, 252)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(155, 24)
        Me.DateTimePicker1.TabIndex = 30
        '
        'lbl21DateTimePicker1depa
        '
        Me.lbl21DateTimePicker1depa.AutoSize = True
        Me.lbl21DateTimePicker1depa.Location = New System.Drawing.Point(177, 238)
        Me.lbl21DateTimePicker1depa.Name = "lbl21DateTimePicker1depa"
        Me.lbl21DateTimePicker1depa.Text = "Depa"
        '
        'DateTimePicker1depa
        '
        Me.DateTimePicker1depa.Location = New System.Drawing.Point(177, 252)
        Me.DateTimePicker1depa.Name = "DateTimePicker1depa"
        Me.DateTimePicker1depa.Size = New System.Drawing.Size(155, 24)
        Me.DateTimePicker1depa.TabIndex = 31
        '
        'chkbillwholsale
        '
        Me.chkbillwholsale.Location = New System.Drawing.Point(342, 252)
        Me.chkbillwholsale.Name = "chkbillwholsale"
        Me.chkbillwholsale.Size = New System.Drawing.Size(155, 24)
        Me.chkbillwholsale.TabIndex = 32
        Me.chkbillwholsale.Text = "Billwholsale"
        Me.chkbillwholsale.UseVisualStyleBackColor = True
        '
        'chkestimatesale
        '
        Me.chkestimatesale.Location = New System.Drawing.Point(507, 252)
        Me.chkestimatesale.Name = "chkestimatesale"
        Me.chkestimatesale.Size = New System.Drawing.Size(155, 24)
        Me.chkestimatesale.TabIndex = 33
        Me.chkestimatesale.Text = "Estimatesale"
        Me.chkestimatesale.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(672, 252)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(155, 24)
        Me.Button1.TabIndex = 34
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(837, 252)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(155, 24)
        Me.Button2.TabIndex = 35
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(12, 282)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(155, 24)
        Me.Button3.TabIndex = 36
        Me.Button3.Text = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(177, 282)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(155, 24)
        Me.Button5.TabIndex = 37
        Me.Button5.Text = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Location = New System.Drawing.Point(342, 282)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox6.TabIndex = 38
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Payment"
        '
        'DataGridView4recdetail
        '
        Me.DataGridView4recdetail.AllowUserToAddRows = False
        Me.DataGridView4recdetail.ColumnCount = 6
        Me.DataGridView4recdetail.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4recdetail.Location = New System.Drawing.Point(12, 354)
        Me.DataGridView4recdetail.Name = "DataGridView4recdetail"
        Me.DataGridView4recdetail.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView4recdetail.TabIndex = 39
        '
        'paymentreceipt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1004, 546)
        Me.Controls.Add(Me.DataGridView4recdetail)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.chkestimatesale)
        Me.Controls.Add(Me.chkbillwholsale)
        Me.Controls.Add(Me.DateTimePicker1depa)
        Me.Controls.Add(Me.lbl21DateTimePicker1depa)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.cmbpersonname)
        Me.Controls.Add(Me.lbl21cmbpersonname)
        Me.Controls.Add(Me.cmbentrytype)
        Me.Controls.Add(Me.lbl21cmbentrytype)
        Me.Controls.Add(Me.cmbentryno)
        Me.Controls.Add(Me.lbl21cmbentryno)
        Me.Controls.Add(Me.cmbaccount3)
        Me.Controls.Add(Me.lbl21cmbaccount3)
        Me.Controls.Add(Me.cmbaccount2)
        Me.Controls.Add(Me.lbl21cmbaccount2)
        Me.Controls.Add(Me.cmbaccount1)
        Me.Controls.Add(Me.lbl21cmbaccount1)
        Me.Controls.Add(Me.txtsalewhosalepakka)
        Me.Controls.Add(Me.lbl21txtsalewhosalepakka)
        Me.Controls.Add(Me.txtsaleretailpakka)
        Me.Controls.Add(Me.lbl21txtsaleretailpakka)
        Me.Controls.Add(Me.txtsaleflex)
        Me.Controls.Add(Me.lbl21txtsaleflex)
        Me.Controls.Add(Me.txtremarks)
        Me.Controls.Add(Me.lbl21txtremarks)
        Me.Controls.Add(Me.txtregbillno)
        Me.Controls.Add(Me.lbl21txtregbillno)
        Me.Controls.Add(Me.txtentrytype)
        Me.Controls.Add(Me.lbl21txtentrytype)
        Me.Controls.Add(Me.txtdramt3)
        Me.Controls.Add(Me.lbl21txtdramt3)
        Me.Controls.Add(Me.txtdramt2)
        Me.Controls.Add(Me.lbl21txtdramt2)
        Me.Controls.Add(Me.txtdramt1)
        Me.Controls.Add(Me.lbl21txtdramt1)
        Me.Controls.Add(Me.txtcramt3)
        Me.Controls.Add(Me.lbl21txtcramt3)
        Me.Controls.Add(Me.txtcramt2)
        Me.Controls.Add(Me.lbl21txtcramt2)
        Me.Controls.Add(Me.txtcramt1)
        Me.Controls.Add(Me.lbl21txtcramt1)
        Me.Controls.Add(Me.txtbillno)
        Me.Controls.Add(Me.lbl21txtbillno)
        Me.Controls.Add(Me.txtbilldate)
        Me.Controls.Add(Me.lbl21txtbilldate)
        Me.Controls.Add(Me.txtbillamt)
        Me.Controls.Add(Me.lbl21txtbillamt)
        Me.Controls.Add(Me.txtbalance2)
        Me.Controls.Add(Me.lbl21txtbalance2)
        Me.Controls.Add(Me.txtbalance1)
        Me.Controls.Add(Me.lbl21txtbalance1)
        Me.Controls.Add(Me.txtadjamt)
        Me.Controls.Add(Me.lbl21txtadjamt)
        Me.Controls.Add(Me.txtactiveacs)
        Me.Controls.Add(Me.lbl21txtactiveacs)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label6)
        Me.Name = "paymentreceipt"
        Me.Text = "paymentreceipt"
        CType(Me.DataGridView4recdetail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl21txtactiveacs As System.Windows.Forms.Label
    Friend WithEvents lbl21txtadjamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtbalance1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtbalance2 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtbillamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtbilldate As System.Windows.Forms.Label
    Friend WithEvents lbl21txtbillno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcramt1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcramt2 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcramt3 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdramt1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdramt2 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdramt3 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtentrytype As System.Windows.Forms.Label
    Friend WithEvents lbl21txtregbillno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtremarks As System.Windows.Forms.Label
    Friend WithEvents lbl21txtsaleflex As System.Windows.Forms.Label
    Friend WithEvents lbl21txtsaleretailpakka As System.Windows.Forms.Label
    Friend WithEvents lbl21txtsalewhosalepakka As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbaccount1 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbaccount2 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbaccount3 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbentryno As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbentrytype As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbpersonname As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker1depa As System.Windows.Forms.Label

    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents txtactiveacs As System.Windows.Forms.TextBox
    Friend WithEvents txtbalance2 As System.Windows.Forms.TextBox
    Friend WithEvents txtcramt2 As System.Windows.Forms.TextBox
    Friend WithEvents txtcramt3 As System.Windows.Forms.TextBox
    Friend WithEvents txtdramt1 As System.Windows.Forms.TextBox
    Friend WithEvents txtdramt2 As System.Windows.Forms.TextBox
    Friend WithEvents txtdramt3 As System.Windows.Forms.TextBox
    Friend WithEvents txtremarks As System.Windows.Forms.TextBox
    Friend WithEvents cmbaccount3 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbentryno As System.Windows.Forms.ComboBox
    Friend WithEvents cmbentrytype As System.Windows.Forms.ComboBox
    Friend WithEvents cmbpersonname As System.Windows.Forms.ComboBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1depa As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
End Class
