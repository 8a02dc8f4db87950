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
        Me.txtbal = New System.Windows.Forms.TextBox()
        Me.txtcramt = New System.Windows.Forms.TextBox()
        Me.txtcropp = New System.Windows.Forms.TextBox()
        Me.txtdaterange = New System.Windows.Forms.TextBox()
        Me.txtdramt = New System.Windows.Forms.TextBox()
        Me.txtdropp = New System.Windows.Forms.TextBox()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.txtopp = New System.Windows.Forms.TextBox()
        Me.txtoppmain = New System.Windows.Forms.TextBox()
        Me.datefromsale = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2opp1st = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2opp2nd = New System.Windows.Forms.DateTimePicker()
        Me.datetosale = New System.Windows.Forms.DateTimePicker()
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
        Me.txtpartymob1.Location = New System.Drawing.Point(12, 12)
        Me.txtpartymob1.Name = "txtpartymob1"
        Me.txtpartymob1.Size = New System.Drawing.Size(155, 24)
        Me.txtpartymob1.TabIndex = 0
        Me.txtpartymob1.Text = "txtpartymob1"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(177, 12)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(155, 24)
        Me.TextBox1.TabIndex = 1
        '
        'txtaddress1
        '
        Me.txtaddress1.Location = New System.Drawing.Point(342, 12)
        Me.txtaddress1.Name = "txtaddress1"
        Me.txtaddress1.Size = New System.Drawing.Size(155, 24)
        Me.txtaddress1.TabIndex = 2
        '
        'txtbal
        '
        Me.txtbal.Location = New System.Drawing.Point(507, 12)
        Me.txtbal.Name = "txtbal"
        Me.txtbal.Size = New System.Drawing.Size(155, 24)
        Me.txtbal.TabIndex = 3
        '
        'txtcramt
        '
        Me.txtcramt.Location = New System.Drawing.Point(672, 12)
        Me.txtcramt.Name = "txtcramt"
        Me.txtcramt.Size = New System.Drawing.Size(155, 24)
        Me.txtcramt.TabIndex = 4
        '
        'txtcropp
        '
        Me.txtcropp.Location = New System.Drawing.Point(837, 12)
        Me.txtcropp.Name = "txtcropp"
        Me.txtcropp.Size = New System.Drawing.Size(155, 24)
        Me.txtcropp.TabIndex = 5
        '
        'txtdaterange
        '
        Me.txtdaterange.Location = New System.Drawing.Point(12, 42)
        Me.txtdaterange.Name = "txtdaterange"
        Me.txtdaterange.Size = New System.Drawing.Size(155, 24)
        Me.txtdaterange.TabIndex = 6
        '
        'txtdramt
        '
        Me.txtdramt.Location = New System.Drawing.Point(177, 42)
        Me.txtdramt.Name = "txtdramt"
        Me.txtdramt.Size = New System.Drawing.Size(155, 24)
        Me.txtdramt.TabIndex = 7
        '
        'txtdropp
        '
        Me.txtdropp.Location = New System.Drawing.Point(342, 42)
        Me.txtdropp.Name = "txtdropp"
        Me.txtdropp.Size = New System.Drawing.Size(155, 24)
        Me.txtdropp.TabIndex = 8
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(507, 42)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(155, 24)
        Me.txtname.TabIndex = 9
        '
        'txtopp
        '
        Me.txtopp.Location = New System.Drawing.Point(672, 42)
        Me.txtopp.Name = "txtopp"
        Me.txtopp.Size = New System.Drawing.Size(155, 24)
        Me.txtopp.TabIndex = 10
        '
        'txtoppmain
        '
        Me.txtoppmain.Location = New System.Drawing.Point(837, 42)
        Me.txtoppmain.Name = "txtoppmain"
        Me.txtoppmain.Size = New System.Drawing.Size(155, 24)
        Me.txtoppmain.TabIndex = 11
        '
        'datefromsale
        '
        Me.datefromsale.Location = New System.Drawing.Point(12, 72)
        Me.datefromsale.Name = "datefromsale"
        Me.datefromsale.Size = New System.Drawing.Size(155, 24)
        Me.datefromsale.TabIndex = 12
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(177, 72)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(155, 24)
        Me.DateTimePicker1.TabIndex = 13
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Location = New System.Drawing.Point(342, 72)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(155, 24)
        Me.DateTimePicker2.TabIndex = 14
        '
        'DateTimePicker2opp1st
        '
        Me.DateTimePicker2opp1st.Location = New System.Drawing.Point(507, 72)
        Me.DateTimePicker2opp1st.Name = "DateTimePicker2opp1st"
        Me.DateTimePicker2opp1st.Size = New System.Drawing.Size(155, 24)
        Me.DateTimePicker2opp1st.TabIndex = 15
        '
        'DateTimePicker2opp2nd
        '
        Me.DateTimePicker2opp2nd.Location = New System.Drawing.Point(672, 72)
        Me.DateTimePicker2opp2nd.Name = "DateTimePicker2opp2nd"
        Me.DateTimePicker2opp2nd.Size = New System.Drawing.Size(155, 24)
        Me.DateTimePicker2opp2nd.TabIndex = 16
        '
        'datetosale
        '
        Me.datetosale.Location = New System.Drawing.Point(837, 72)
        Me.datetosale.Name = "datetosale"
        Me.datetosale.Size = New System.Drawing.Size(155, 24)
        Me.datetosale.TabIndex = 17
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(12, 102)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox2.TabIndex = 18
        Me.CheckBox2.Text = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(177, 102)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(155, 24)
        Me.Button2.TabIndex = 19
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(342, 102)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(155, 24)
        Me.Button5.TabIndex = 20
        Me.Button5.Text = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(507, 102)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox4.TabIndex = 21
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "GroupBox4"
        '
        'GroupBox5
        '
        Me.GroupBox5.Location = New System.Drawing.Point(672, 102)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox5.TabIndex = 22
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "GroupBox5"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1})
        Me.DataGridView1.ColumnCount = 8
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(12, 174)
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
        Me.DataGridView2.Location = New System.Drawing.Point(12, 366)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView2.TabIndex = 24
        '
        'ladgeraccountsingleveg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1004, 558)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.datetosale)
        Me.Controls.Add(Me.DateTimePicker2opp2nd)
        Me.Controls.Add(Me.DateTimePicker2opp1st)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.datefromsale)
        Me.Controls.Add(Me.txtoppmain)
        Me.Controls.Add(Me.txtopp)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.txtdropp)
        Me.Controls.Add(Me.txtdramt)
        Me.Controls.Add(Me.txtdaterange)
        Me.Controls.Add(Me.txtcropp)
        Me.Controls.Add(Me.txtcramt)
        Me.Controls.Add(Me.txtbal)
        Me.Controls.Add(Me.txtaddress1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.txtpartymob1)
        Me.Name = "ladgeraccountsingleveg"
        Me.Text = "ladgeraccountsingleveg"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
