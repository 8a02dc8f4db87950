Partial Class ladgeraccountsingleveg
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtpartymob1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.txtaddress1 = New System.Windows.Forms.TextBox()
        Me.lbl21txtaddress1 = New System.Windows.Forms.Label()
        Me.txtbal = New System.Windows.Forms.TextBox()
        Me.lbl21txtbal = New System.Windows.Forms.Label()
        Me.txtcramt = New System.Windows.Forms.TextBox()
        Me.lbl21txtcramt = New System.Windows.Forms.Label()
        Me.txtcropp = New System.Windows.Forms.TextBox()
        Me.lbl21txtcropp = New System.Windows.Forms.Label()
        Me.txtdaterange = New System.Windows.Forms.TextBox()
        Me.lbl21txtdaterange = New System.Windows.Forms.Label()
        Me.txtdramt = New System.Windows.Forms.TextBox()
        Me.lbl21txtdramt = New System.Windows.Forms.Label()
        Me.txtdropp = New System.Windows.Forms.TextBox()
        Me.lbl21txtdropp = New System.Windows.Forms.Label()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.lbl21txtname = New System.Windows.Forms.Label()
        Me.txtopp = New System.Windows.Forms.TextBox()
        Me.lbl21txtopp = New System.Windows.Forms.Label()
        Me.txtoppmain = New System.Windows.Forms.TextBox()
        Me.lbl21txtoppmain = New System.Windows.Forms.Label()
        Me.datefromsale = New System.Windows.Forms.DateTimePicker()
        Me.lbl21datefromsale = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2opp1st = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker2opp1st = New System.Windows.Forms.Label()
        Me.DateTimePicker2opp2nd = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker2opp2nd = New System.Windows.Forms.Label()
        Me.datetosale = New System.Windows.Forms.DateTimePicker()
        Me.lbl21datetosale = New System.Windows.Forms.Label()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtpartymob1
        '
        Me.txtpartymob1.Location = New System.Drawing.Point(12, 27)
        Me.txtpartymob1.Name = "txtpartymob1"
        Me.txtpartymob1.Size = New System.Drawing.Size(155, 24)
        Me.txtpartymob1.TabIndex = 0
        Me.txtpartymob1.Text = ""
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(177, 27)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(155, 24)
        Me.TextBox1.TabIndex = 1
        '
        'lbl21txtaddress1
        '
        Me.lbl21txtaddress1.AutoSize = True
        Me.lbl21txtaddress1.Location = New System.Drawing.Point(342, 13)
        Me.lbl21txtaddress1.Name = "lbl21txtaddress1"
        Me.lbl21txtaddress1.Text = "Address1"
        '
        'txtaddress1
        '
        Me.txtaddress1.Location = New System.Drawing.Point(342, 27)
        Me.txtaddress1.Name = "txtaddress1"
        Me.txtaddress1.Size = New System.Drawing.Size(155, 24)
        Me.txtaddress1.TabIndex = 2
        '
        'lbl21txtbal
        '
        Me.lbl21txtbal.AutoSize = True
        Me.lbl21txtbal.Location = New System.Drawing.Point(507, 13)
        Me.lbl21txtbal.Name = "lbl21txtbal"
        Me.lbl21txtbal.Text = "Balance"
        '
        'txtbal
        '
        Me.txtbal.Location = New System.Drawing.Point(507, 27)
        Me.txtbal.Name = "txtbal"
        Me.txtbal.Size = New System.Drawing.Size(155, 24)
        Me.txtbal.TabIndex = 3
        '
        'lbl21txtcramt
        '
        Me.lbl21txtcramt.AutoSize = True
        Me.lbl21txtcramt.Location = New System.Drawing.Point(672, 13)
        Me.lbl21txtcramt.Name = "lbl21txtcramt"
        Me.lbl21txtcramt.Text = "Cr Amount"
        '
        'txtcramt
        '
        Me.txtcramt.Location = New System.Drawing.Point(672, 27)
        Me.txtcramt.Name = "txtcramt"
        Me.txtcramt.Size = New System.Drawing.Size(155, 24)
        Me.txtcramt.TabIndex = 4
        '
        'lbl21txtcropp
        '
        Me.lbl21txtcropp.AutoSize = True
        Me.lbl21txtcropp.Location = New System.Drawing.Point(837, 13)
        Me.lbl21txtcropp.Name = "lbl21txtcropp"
        Me.lbl21txtcropp.Text = "Cr Opening"
        '
        'txtcropp
        '
        Me.txtcropp.Location = New System.Drawing.Point(837, 27)
        Me.txtcropp.Name = "txtcropp"
        Me.txtcropp.Size = New System.Drawing.Size(155, 24)
        Me.txtcropp.TabIndex = 5
        '
        'lbl21txtdaterange
        '
        Me.lbl21txtdaterange.AutoSize = True
        Me.lbl21txtdaterange.Location = New System.Drawing.Point(12, 58)
        Me.lbl21txtdaterange.Name = "lbl21txtdaterange"
        Me.lbl21txtdaterange.Text = "Date Range"
        '
        'txtdaterange
        '
        Me.txtdaterange.Location = New System.Drawing.Point(12, 72)
        Me.txtdaterange.Name = "txtdaterange"
        Me.txtdaterange.Size = New System.Drawing.Size(155, 24)
        Me.txtdaterange.TabIndex = 6
        '
        'lbl21txtdramt
        '
        Me.lbl21txtdramt.AutoSize = True
        Me.lbl21txtdramt.Location = New System.Drawing.Point(177, 58)
        Me.lbl21txtdramt.Name = "lbl21txtdramt"
        Me.lbl21txtdramt.Text = "Dr Amount"
        '
        'txtdramt
        '
        Me.txtdramt.Location = New System.Drawing.Point(177, 72)
        Me.txtdramt.Name = "txtdramt"
        Me.txtdramt.Size = New System.Drawing.Size(155, 24)
        Me.txtdramt.TabIndex = 7
        '
        'lbl21txtdropp
        '
        Me.lbl21txtdropp.AutoSize = True
        Me.lbl21txtdropp.Location = New System.Drawing.Point(342, 58)
        Me.lbl21txtdropp.Name = "lbl21txtdropp"
        Me.lbl21txtdropp.Text = "Dr Opening"
        '
        'txtdropp
        '
        Me.txtdropp.Location = New System.Drawing.Point(342, 72)
        Me.txtdropp.Name = "txtdropp"
        Me.txtdropp.Size = New System.Drawing.Size(155, 24)
        Me.txtdropp.TabIndex = 8
        '
        'lbl21txtname
        '
        Me.lbl21txtname.AutoSize = True
        Me.lbl21txtname.Location = New System.Drawing.Point(507, 58)
        Me.lbl21txtname.Name = "lbl21txtname"
        Me.lbl21txtname.Text = "Name"
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(507, 72)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(155, 24)
        Me.txtname.TabIndex = 9
        '
        'lbl21txtopp
        '
        Me.lbl21txtopp.AutoSize = True
        Me.lbl21txtopp.Location = New System.Drawing.Point(672, 58)
        Me.lbl21txtopp.Name = "lbl21txtopp"
        Me.lbl21txtopp.Text = "Opening"
        '
        'txtopp
        '
        Me.txtopp.Location = New System.Drawing.Point(672, 72)
        Me.txtopp.Name = "txtopp"
        Me.txtopp.Size = New System.Drawing.Size(155, 24)
        Me.txtopp.TabIndex = 10
        '
        'lbl21txtoppmain
        '
        Me.lbl21txtoppmain.AutoSize = True
        Me.lbl21txtoppmain.Location = New System.Drawing.Point(837, 58)
        Me.lbl21txtoppmain.Name = "lbl21txtoppmain"
        Me.lbl21txtoppmain.Text = "Oppmain"
        '
        'txtoppmain
        '
        Me.txtoppmain.Location = New System.Drawing.Point(837, 72)
        Me.txtoppmain.Name = "txtoppmain"
        Me.txtoppmain.Size = New System.Drawing.Size(155, 24)
        Me.txtoppmain.TabIndex = 11
        '
        'lbl21datefromsale
        '
        Me.lbl21datefromsale.AutoSize = True
        Me.lbl21datefromsale.Location = New System.Drawing.Point(12, 103)
        Me.lbl21datefromsale.Name = "lbl21datefromsale"
        Me.lbl21datefromsale.Text = "Date From Sale"
        '
        'datefromsale
        '
        Me.datefromsale.Location = New System.Drawing.Point(12, 117)
        Me.datefromsale.Name = "datefromsale"
        Me.datefromsale.Size = New System.Drawing.Size(155, 24)
        Me.datefromsale.TabIndex = 12
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(177, 117)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(155, 24)
        Me.DateTimePicker1.TabIndex = 13
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Location = New System.Drawing.Point(342, 117)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(155, 24)
        Me.DateTimePicker2.TabIndex = 14
        '
        'lbl21DateTimePicker2opp1st
        '
        Me.lbl21DateTimePicker2opp1st.AutoSize = True
        Me.lbl21DateTimePicker2opp1st.Location = New System.Drawing.Point(507, 103)
        Me.lbl21DateTimePicker2opp1st.Name = "lbl21DateTimePicker2opp1st"
        Me.lbl21DateTimePicker2opp1st.Text = "Opp1st"
        '
        'DateTimePicker2opp1st
        '
        Me.DateTimePicker2opp1st.Location = New System.Drawing.Point(507, 117)
        Me.DateTimePicker2opp1st.Name = "DateTimePicker2opp1st"
        Me.DateTimePicker2opp1st.Size = New System.Drawing.Size(155, 24)
        Me.DateTimePicker2opp1st.TabIndex = 15
        '
        'lbl21DateTimePicker2opp2nd
        '
        Me.lbl21DateTimePicker2opp2nd.AutoSize = True
        Me.lbl21DateTimePicker2opp2nd.Location = New System.Drawing.Point(672, 103)
        Me.lbl21DateTimePicker2opp2nd.Name = "lbl21DateTimePicker2opp2nd"
        Me.lbl21DateTimePicker2opp2nd.Text = "Opp2nd"
        '
        'DateTimePicker2opp2nd
        '
        Me.DateTimePicker2opp2nd.Location = New System.Drawing.Point(672, 117)
        Me.DateTimePicker2opp2nd.Name = "DateTimePicker2opp2nd"
        Me.DateTimePicker2opp2nd.Size = New System.Drawing.Size(155, 24)
        Me.DateTimePicker2opp2nd.TabIndex = 16
        '
        'lbl21datetosale
        '
        Me.lbl21datetosale.AutoSize = True
        Me.lbl21datetosale.Location = New System.Drawing.Point(837, 103)
        Me.lbl21datetosale.Name = "lbl21datetosale"
        Me.lbl21datetosale.Text = "Date To Sale"
        '
        'datetosale
        '
        Me.datetosale.Location = New System.Drawing.Point(837, 117)
        Me.datetosale.Name = "datetosale"
        Me.datetosale.Size = New System.Drawing.Size(155, 24)
        Me.datetosale.TabIndex = 17
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(12, 147)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox2.TabIndex = 18
        Me.CheckBox2.Text = "Show Details"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(177, 147)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(155, 24)
        Me.Button2.TabIndex = 19
        Me.Button2.Text = "Show"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(342, 147)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(155, 24)
        Me.Button5.TabIndex = 20
        Me.Button5.Text = "WhatsApp Dues"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(507, 147)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox4.TabIndex = 21
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = ""
        '
        'GroupBox5
        '
        Me.GroupBox5.Location = New System.Drawing.Point(672, 147)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox5.TabIndex = 22
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = ""
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1})
        Me.DataGridView1.ColumnCount = 8
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(12, 219)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView1.TabIndex = 23
        '
        'Column1
        '
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Name = "Column1"
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.ColumnCount = 8
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(12, 411)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView2.TabIndex = 24
        '
        'ladgeraccountsingleveg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1004, 603)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.datetosale)
        Me.Controls.Add(Me.lbl21datetosale)
        Me.Controls.Add(Me.DateTimePicker2opp2nd)
        Me.Controls.Add(Me.lbl21DateTimePicker2opp2nd)
        Me.Controls.Add(Me.DateTimePicker2opp1st)
        Me.Controls.Add(Me.lbl21DateTimePicker2opp1st)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.datefromsale)
        Me.Controls.Add(Me.lbl21datefromsale)
        Me.Controls.Add(Me.txtoppmain)
        Me.Controls.Add(Me.lbl21txtoppmain)
        Me.Controls.Add(Me.txtopp)
        Me.Controls.Add(Me.lbl21txtopp)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.lbl21txtname)
        Me.Controls.Add(Me.txtdropp)
        Me.Controls.Add(Me.lbl21txtdropp)
        Me.Controls.Add(Me.txtdramt)
        Me.Controls.Add(Me.lbl21txtdramt)
        Me.Controls.Add(Me.txtdaterange)
        Me.Controls.Add(Me.lbl21txtdaterange)
        Me.Controls.Add(Me.txtcropp)
        Me.Controls.Add(Me.lbl21txtcropp)
        Me.Controls.Add(Me.txtcramt)
        Me.Controls.Add(Me.lbl21txtcramt)
        Me.Controls.Add(Me.txtbal)
        Me.Controls.Add(Me.lbl21txtbal)
        Me.Controls.Add(Me.txtaddress1)
        Me.Controls.Add(Me.lbl21txtaddress1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.txtpartymob1)
        Me.Name = "ladgeraccountsingleveg"
        Me.Text = "ladgeraccountsingleveg"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl21txtaddress1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtbal As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcramt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcropp As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdaterange As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdramt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdropp As System.Windows.Forms.Label
    Friend WithEvents lbl21txtname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtopp As System.Windows.Forms.Label
    Friend WithEvents lbl21txtoppmain As System.Windows.Forms.Label
    Friend WithEvents lbl21datefromsale As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker2opp1st As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker2opp2nd As System.Windows.Forms.Label
    Friend WithEvents lbl21datetosale As System.Windows.Forms.Label
End Class
