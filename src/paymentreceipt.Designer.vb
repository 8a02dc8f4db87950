<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class paymentreceipt
    Inherits quickaccounting

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.txtactiveacs = New System.Windows.Forms.TextBox()
        Me.txtadjamt = New System.Windows.Forms.TextBox()
        Me.txtbalance1 = New System.Windows.Forms.TextBox()
        Me.txtbalance2 = New System.Windows.Forms.TextBox()
        Me.txtbillamt = New System.Windows.Forms.TextBox()
        Me.txtbilldate = New System.Windows.Forms.TextBox()
        Me.txtbillno = New System.Windows.Forms.TextBox()
        Me.txtcramt1 = New System.Windows.Forms.TextBox()
        Me.txtcramt2 = New System.Windows.Forms.TextBox()
        Me.txtcramt3 = New System.Windows.Forms.TextBox()
        Me.txtdramt1 = New System.Windows.Forms.TextBox()
        Me.txtdramt2 = New System.Windows.Forms.TextBox()
        Me.txtdramt3 = New System.Windows.Forms.TextBox()
        Me.txtentrytype = New System.Windows.Forms.TextBox()
        Me.txtregbillno = New System.Windows.Forms.TextBox()
        Me.txtremarks = New System.Windows.Forms.TextBox()
        Me.txtsaleflex = New System.Windows.Forms.TextBox()
        Me.txtsaleretailpakka = New System.Windows.Forms.TextBox()
        Me.txtsalewhosalepakka = New System.Windows.Forms.TextBox()
        Me.cmbaccount1 = New System.Windows.Forms.ComboBox()
        Me.cmbaccount2 = New System.Windows.Forms.ComboBox()
        Me.cmbaccount3 = New System.Windows.Forms.ComboBox()
        Me.cmbentryno = New System.Windows.Forms.ComboBox()
        Me.cmbentrytype = New System.Windows.Forms.ComboBox()
        Me.cmbpersonname = New System.Windows.Forms.ComboBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1depa = New System.Windows.Forms.DateTimePicker()
        Me.chkbillwholsale = New System.Windows.Forms.RadioButton()
        Me.chkestimatesale = New System.Windows.Forms.RadioButton()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.DataGridView4recdetail = New System.Windows.Forms.DataGridView()
        CType(Me.DataGridView4recdetail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(507, 12)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(155, 24)
        Me.TextBox3.TabIndex = 3
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(672, 12)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(155, 24)
        Me.TextBox4.TabIndex = 4
        '
        'txtactiveacs
        '
        Me.txtactiveacs.Location = New System.Drawing.Point(837, 12)
        Me.txtactiveacs.Name = "txtactiveacs"
        Me.txtactiveacs.Size = New System.Drawing.Size(155, 24)
        Me.txtactiveacs.TabIndex = 5
        '
        'txtadjamt
        '
        Me.txtadjamt.Location = New System.Drawing.Point(12, 42)
        Me.txtadjamt.Name = "txtadjamt"
        Me.txtadjamt.Size = New System.Drawing.Size(155, 24)
        Me.txtadjamt.TabIndex = 6
        '
        'txtbalance1
        '
        Me.txtbalance1.Location = New System.Drawing.Point(177, 42)
        Me.txtbalance1.Name = "txtbalance1"
        Me.txtbalance1.Size = New System.Drawing.Size(155, 24)
        Me.txtbalance1.TabIndex = 7
        '
        'txtbalance2
        '
        Me.txtbalance2.Location = New System.Drawing.Point(342, 42)
        Me.txtbalance2.Name = "txtbalance2"
        Me.txtbalance2.Size = New System.Drawing.Size(155, 24)
        Me.txtbalance2.TabIndex = 8
        '
        'txtbillamt
        '
        Me.txtbillamt.Location = New System.Drawing.Point(507, 42)
        Me.txtbillamt.Name = "txtbillamt"
        Me.txtbillamt.Size = New System.Drawing.Size(155, 24)
        Me.txtbillamt.TabIndex = 9
        Me.txtbillamt.Visible = False
        '
        'txtbilldate
        '
        Me.txtbilldate.Location = New System.Drawing.Point(672, 42)
        Me.txtbilldate.Name = "txtbilldate"
        Me.txtbilldate.Size = New System.Drawing.Size(155, 24)
        Me.txtbilldate.TabIndex = 10
        Me.txtbilldate.Visible = False
        '
        'txtbillno
        '
        Me.txtbillno.Location = New System.Drawing.Point(837, 42)
        Me.txtbillno.Name = "txtbillno"
        Me.txtbillno.Size = New System.Drawing.Size(155, 24)
        Me.txtbillno.TabIndex = 11
        '
        'txtcramt1
        '
        Me.txtcramt1.Location = New System.Drawing.Point(12, 72)
        Me.txtcramt1.Name = "txtcramt1"
        Me.txtcramt1.Size = New System.Drawing.Size(155, 24)
        Me.txtcramt1.TabIndex = 12
        '
        'txtcramt2
        '
        Me.txtcramt2.Location = New System.Drawing.Point(177, 72)
        Me.txtcramt2.Name = "txtcramt2"
        Me.txtcramt2.Size = New System.Drawing.Size(155, 24)
        Me.txtcramt2.TabIndex = 13
        '
        'txtcramt3
        '
        Me.txtcramt3.Location = New System.Drawing.Point(342, 72)
        Me.txtcramt3.Name = "txtcramt3"
        Me.txtcramt3.Size = New System.Drawing.Size(155, 24)
        Me.txtcramt3.TabIndex = 14
        '
        'txtdramt1
        '
        Me.txtdramt1.Location = New System.Drawing.Point(507, 72)
        Me.txtdramt1.Name = "txtdramt1"
        Me.txtdramt1.Size = New System.Drawing.Size(155, 24)
        Me.txtdramt1.TabIndex = 15
        '
        'txtdramt2
        '
        Me.txtdramt2.Location = New System.Drawing.Point(672, 72)
        Me.txtdramt2.Name = "txtdramt2"
        Me.txtdramt2.Size = New System.Drawing.Size(155, 24)
        Me.txtdramt2.TabIndex = 16
        '
        'txtdramt3
        '
        Me.txtdramt3.Location = New System.Drawing.Point(837, 72)
        Me.txtdramt3.Name = "txtdramt3"
        Me.txtdramt3.Size = New System.Drawing.Size(155, 24)
        Me.txtdramt3.TabIndex = 17
        '
        'txtentrytype
        '
        Me.txtentrytype.Location = New System.Drawing.Point(12, 102)
        Me.txtentrytype.Name = "txtentrytype"
        Me.txtentrytype.Size = New System.Drawing.Size(155, 24)
        Me.txtentrytype.TabIndex = 18
        Me.txtentrytype.Visible = False
        '
        'txtregbillno
        '
        Me.txtregbillno.Location = New System.Drawing.Point(177, 102)
        Me.txtregbillno.Name = "txtregbillno"
        Me.txtregbillno.Size = New System.Drawing.Size(155, 24)
        Me.txtregbillno.TabIndex = 19
        '
        'txtremarks
        '
        Me.txtremarks.Location = New System.Drawing.Point(342, 102)
        Me.txtremarks.Name = "txtremarks"
        Me.txtremarks.Size = New System.Drawing.Size(155, 24)
        Me.txtremarks.TabIndex = 20
        '
        'txtsaleflex
        '
        Me.txtsaleflex.Location = New System.Drawing.Point(507, 102)
        Me.txtsaleflex.Name = "txtsaleflex"
        Me.txtsaleflex.Size = New System.Drawing.Size(155, 24)
        Me.txtsaleflex.TabIndex = 21
        '
        'txtsaleretailpakka
        '
        Me.txtsaleretailpakka.Location = New System.Drawing.Point(672, 102)
        Me.txtsaleretailpakka.Name = "txtsaleretailpakka"
        Me.txtsaleretailpakka.Size = New System.Drawing.Size(155, 24)
        Me.txtsaleretailpakka.TabIndex = 22
        '
        'txtsalewhosalepakka
        '
        Me.txtsalewhosalepakka.Location = New System.Drawing.Point(837, 102)
        Me.txtsalewhosalepakka.Name = "txtsalewhosalepakka"
        Me.txtsalewhosalepakka.Size = New System.Drawing.Size(155, 24)
        Me.txtsalewhosalepakka.TabIndex = 23
        '
        'cmbaccount1
        '
        Me.cmbaccount1.Location = New System.Drawing.Point(12, 132)
        Me.cmbaccount1.Name = "cmbaccount1"
        Me.cmbaccount1.Size = New System.Drawing.Size(155, 24)
        Me.cmbaccount1.TabIndex = 24
        '
        'cmbaccount2
        '
        Me.cmbaccount2.Location = New System.Drawing.Point(177, 132)
        Me.cmbaccount2.Name = "cmbaccount2"
        Me.cmbaccount2.Size = New System.Drawing.Size(155, 24)
        Me.cmbaccount2.TabIndex = 25
        '
        'cmbaccount3
        '
        Me.cmbaccount3.Location = New System.Drawing.Point(342, 132)
        Me.cmbaccount3.Name = "cmbaccount3"
        Me.cmbaccount3.Size = New System.Drawing.Size(155, 24)
        Me.cmbaccount3.TabIndex = 26
        '
        'cmbentryno
        '
        Me.cmbentryno.Location = New System.Drawing.Point(507, 132)
        Me.cmbentryno.Name = "cmbentryno"
        Me.cmbentryno.Size = New System.Drawing.Size(155, 24)
        Me.cmbentryno.TabIndex = 27
        '
        'cmbentrytype
        '
        Me.cmbentrytype.Location = New System.Drawing.Point(672, 132)
        Me.cmbentrytype.Name = "cmbentrytype"
        Me.cmbentrytype.Size = New System.Drawing.Size(155, 24)
        Me.cmbentrytype.TabIndex = 28
        '
        'cmbpersonname
        '
        Me.cmbpersonname.Location = New System.Drawing.Point(837, 132)
        Me.cmbpersonname.Name = "cmbpersonname"
        Me.cmbpersonname.Size = New System.Drawing.Size(155, 24)
        Me.cmbpersonname.TabIndex = 29
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(12, 162)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(155, 24)
        Me.DateTimePicker1.TabIndex = 30
        '
        'DateTimePicker1depa
        '
        Me.DateTimePicker1depa.Location = New System.Drawing.Point(177, 162)
        Me.DateTimePicker1depa.Name = "DateTimePicker1depa"
        Me.DateTimePicker1depa.Size = New System.Drawing.Size(155, 24)
        Me.DateTimePicker1depa.TabIndex = 31
        '
        'chkbillwholsale
        '
        Me.chkbillwholsale.Location = New System.Drawing.Point(342, 162)
        Me.chkbillwholsale.Name = "chkbillwholsale"
        Me.chkbillwholsale.Size = New System.Drawing.Size(155, 24)
        Me.chkbillwholsale.TabIndex = 32
        Me.chkbillwholsale.Text = "Wholesale Bill"
        Me.chkbillwholsale.UseVisualStyleBackColor = True
        '
        'chkestimatesale
        '
        Me.chkestimatesale.Location = New System.Drawing.Point(507, 162)
        Me.chkestimatesale.Name = "chkestimatesale"
        Me.chkestimatesale.Size = New System.Drawing.Size(155, 24)
        Me.chkestimatesale.TabIndex = 33
        Me.chkestimatesale.Text = "Estimate Sale"
        Me.chkestimatesale.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Location = New System.Drawing.Point(342, 192)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox6.TabIndex = 38
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = ""
        '
        'DataGridView4recdetail
        '
        Me.DataGridView4recdetail.AllowUserToAddRows = False
        Me.DataGridView4recdetail.ColumnCount = 6
        Me.DataGridView4recdetail.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4recdetail.Location = New System.Drawing.Point(12, 264)
        Me.DataGridView4recdetail.Name = "DataGridView4recdetail"
        Me.DataGridView4recdetail.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView4recdetail.TabIndex = 39
        '
        'paymentreceipt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.Controls.Add(Me.DataGridView4recdetail)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.chkestimatesale)
        Me.Controls.Add(Me.chkbillwholsale)
        Me.Controls.Add(Me.DateTimePicker1depa)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.cmbpersonname)
        Me.Controls.Add(Me.cmbentrytype)
        Me.Controls.Add(Me.cmbentryno)
        Me.Controls.Add(Me.cmbaccount3)
        Me.Controls.Add(Me.cmbaccount2)
        Me.Controls.Add(Me.cmbaccount1)
        Me.Controls.Add(Me.txtsalewhosalepakka)
        Me.Controls.Add(Me.txtsaleretailpakka)
        Me.Controls.Add(Me.txtsaleflex)
        Me.Controls.Add(Me.txtremarks)
        Me.Controls.Add(Me.txtregbillno)
        Me.Controls.Add(Me.txtentrytype)
        Me.Controls.Add(Me.txtdramt3)
        Me.Controls.Add(Me.txtdramt2)
        Me.Controls.Add(Me.txtdramt1)
        Me.Controls.Add(Me.txtcramt3)
        Me.Controls.Add(Me.txtcramt2)
        Me.Controls.Add(Me.txtcramt1)
        Me.Controls.Add(Me.txtbillno)
        Me.Controls.Add(Me.txtbilldate)
        Me.Controls.Add(Me.txtbillamt)
        Me.Controls.Add(Me.txtbalance2)
        Me.Controls.Add(Me.txtbalance1)
        Me.Controls.Add(Me.txtadjamt)
        Me.Controls.Add(Me.txtactiveacs)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Name = "paymentreceipt"
        Me.Text = "paymentreceipt"
        CType(Me.DataGridView4recdetail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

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
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
End Class
