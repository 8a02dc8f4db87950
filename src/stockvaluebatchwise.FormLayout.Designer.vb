Partial Class stockvaluebatchwise
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.lblbarcode = New System.Windows.Forms.Label()
        Me.lblcompanyname = New System.Windows.Forms.Label()
        Me.lblconvpack = New System.Windows.Forms.Label()
        Me.lblgstper = New System.Windows.Forms.Label()
        Me.lblhsncode = New System.Windows.Forms.Label()
        Me.lblmrp = New System.Windows.Forms.Label()
        Me.lblmrpstock = New System.Windows.Forms.Label()
        Me.lblperbox = New System.Windows.Forms.Label()
        Me.lblprofitper = New System.Windows.Forms.Label()
        Me.lblpurrate = New System.Windows.Forms.Label()
        Me.lblpurstock = New System.Windows.Forms.Label()
        Me.lblqtyloose = New System.Windows.Forms.Label()
        Me.lblrackno = New System.Windows.Forms.Label()
        Me.lblsalerate = New System.Windows.Forms.Label()
        Me.lblsalestock = New System.Windows.Forms.Label()
        Me.lblsalt = New System.Windows.Forms.Label()
        Me.lblscheme = New System.Windows.Forms.Label()
        Me.lblsearch = New System.Windows.Forms.TextBox()
        Me.lbl21lblsearch = New System.Windows.Forms.Label()
        Me.txtaddress1 = New System.Windows.Forms.TextBox()
        Me.lbl21txtaddress1 = New System.Windows.Forms.Label()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.lbl21txtname = New System.Windows.Forms.Label()
        Me.cmbdaterange = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbdaterange = New System.Windows.Forms.Label()
        Me.cmbqtyloose = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbqtyloose = New System.Windows.Forms.Label()
        Me.cmbrate = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbrate = New System.Windows.Forms.Label()
        Me.cmbrealtimestock = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbrealtimestock = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.lbl21ComboBox1 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.lbl21ComboBox2 = New System.Windows.Forms.Label()
        Me.DateTimePicker1to = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker1to = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.DataGridView1itemsale = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataGridView1itemsale, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(12, 12)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(155, 24)
        Me.Label42.TabIndex = 0
        Me.Label42.Text = "Label42"
        Me.Label42.Visible = False
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(177, 12)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(155, 24)
        Me.Label46.TabIndex = 1
        Me.Label46.Text = ""
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(342, 12)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(155, 24)
        Me.Label47.TabIndex = 2
        Me.Label47.Text = ""
        '
        'lblbarcode
        '
        Me.lblbarcode.Location = New System.Drawing.Point(507, 12)
        Me.lblbarcode.Name = "lblbarcode"
        Me.lblbarcode.Size = New System.Drawing.Size(155, 24)
        Me.lblbarcode.TabIndex = 3
        Me.lblbarcode.Text = "Barcode"
        Me.lblbarcode.Visible = False
        '
        'lblcompanyname
        '
        Me.lblcompanyname.Location = New System.Drawing.Point(672, 12)
        Me.lblcompanyname.Name = "lblcompanyname"
        Me.lblcompanyname.Size = New System.Drawing.Size(155, 24)
        Me.lblcompanyname.TabIndex = 4
        Me.lblcompanyname.Text = "Companyname"
        Me.lblcompanyname.Visible = False
        '
        'lblconvpack
        '
        Me.lblconvpack.Location = New System.Drawing.Point(837, 12)
        Me.lblconvpack.Name = "lblconvpack"
        Me.lblconvpack.Size = New System.Drawing.Size(155, 24)
        Me.lblconvpack.TabIndex = 5
        Me.lblconvpack.Text = "Convpack"
        Me.lblconvpack.Visible = False
        '
        'lblgstper
        '
        Me.lblgstper.Location = New System.Drawing.Point(12, 42)
        Me.lblgstper.Name = "lblgstper"
        Me.lblgstper.Size = New System.Drawing.Size(155, 24)
        Me.lblgstper.TabIndex = 6
        Me.lblgstper.Text = "Gstper"
        Me.lblgstper.Visible = False
        '
        'lblhsncode
        '
        Me.lblhsncode.Location = New System.Drawing.Point(177, 42)
        Me.lblhsncode.Name = "lblhsncode"
        Me.lblhsncode.Size = New System.Drawing.Size(155, 24)
        Me.lblhsncode.TabIndex = 7
        Me.lblhsncode.Text = "Hsncode"
        Me.lblhsncode.Visible = False
        '
        'lblmrp
        '
        Me.lblmrp.Location = New System.Drawing.Point(342, 42)
        Me.lblmrp.Name = "lblmrp"
        Me.lblmrp.Size = New System.Drawing.Size(155, 24)
        Me.lblmrp.TabIndex = 8
        Me.lblmrp.Text = "Mrp"
        Me.lblmrp.Visible = False
        '
        'lblmrpstock
        '
        Me.lblmrpstock.Location = New System.Drawing.Point(507, 42)
        Me.lblmrpstock.Name = "lblmrpstock"
        Me.lblmrpstock.Size = New System.Drawing.Size(155, 24)
        Me.lblmrpstock.TabIndex = 9
        Me.lblmrpstock.Text = ""
        '
        'lblperbox
        '
        Me.lblperbox.Location = New System.Drawing.Point(672, 42)
        Me.lblperbox.Name = "lblperbox"
        Me.lblperbox.Size = New System.Drawing.Size(155, 24)
        Me.lblperbox.TabIndex = 10
        Me.lblperbox.Text = "Perbox"
        Me.lblperbox.Visible = False
        '
        'lblprofitper
        '
        Me.lblprofitper.Location = New System.Drawing.Point(837, 42)
        Me.lblprofitper.Name = "lblprofitper"
        Me.lblprofitper.Size = New System.Drawing.Size(155, 24)
        Me.lblprofitper.TabIndex = 11
        Me.lblprofitper.Text = "Profitper"
        Me.lblprofitper.Visible = False
        '
        'lblpurrate
        '
        Me.lblpurrate.Location = New System.Drawing.Point(12, 72)
        Me.lblpurrate.Name = "lblpurrate"
        Me.lblpurrate.Size = New System.Drawing.Size(155, 24)
        Me.lblpurrate.TabIndex = 12
        Me.lblpurrate.Text = "Purrate"
        '
        'lblpurstock
        '
        Me.lblpurstock.Location = New System.Drawing.Point(177, 72)
        Me.lblpurstock.Name = "lblpurstock"
        Me.lblpurstock.Size = New System.Drawing.Size(155, 24)
        Me.lblpurstock.TabIndex = 13
        Me.lblpurstock.Text = ""
        '
        'lblqtyloose
        '
        Me.lblqtyloose.Location = New System.Drawing.Point(342, 72)
        Me.lblqtyloose.Name = "lblqtyloose"
        Me.lblqtyloose.Size = New System.Drawing.Size(155, 24)
        Me.lblqtyloose.TabIndex = 14
        Me.lblqtyloose.Text = "Qtyloose"
        Me.lblqtyloose.Visible = False
        '
        'lblrackno
        '
        Me.lblrackno.Location = New System.Drawing.Point(507, 72)
        Me.lblrackno.Name = "lblrackno"
        Me.lblrackno.Size = New System.Drawing.Size(155, 24)
        Me.lblrackno.TabIndex = 15
        Me.lblrackno.Text = "Rackno"
        Me.lblrackno.Visible = False
        '
        'lblsalerate
        '
        Me.lblsalerate.Location = New System.Drawing.Point(672, 72)
        Me.lblsalerate.Name = "lblsalerate"
        Me.lblsalerate.Size = New System.Drawing.Size(155, 24)
        Me.lblsalerate.TabIndex = 16
        Me.lblsalerate.Text = "Salerate"
        '
        'lblsalestock
        '
        Me.lblsalestock.Location = New System.Drawing.Point(837, 72)
        Me.lblsalestock.Name = "lblsalestock"
        Me.lblsalestock.Size = New System.Drawing.Size(155, 24)
        Me.lblsalestock.TabIndex = 17
        Me.lblsalestock.Text = ""
        '
        'lblsalt
        '
        Me.lblsalt.Location = New System.Drawing.Point(12, 117)
        Me.lblsalt.Name = "lblsalt"
        Me.lblsalt.Size = New System.Drawing.Size(155, 24)
        Me.lblsalt.TabIndex = 18
        Me.lblsalt.Text = "Salt"
        Me.lblsalt.Visible = False
        '
        'lblscheme
        '
        Me.lblscheme.Location = New System.Drawing.Point(177, 117)
        Me.lblscheme.Name = "lblscheme"
        Me.lblscheme.Size = New System.Drawing.Size(155, 24)
        Me.lblscheme.TabIndex = 19
        Me.lblscheme.Text = "Scheme"
        Me.lblscheme.Visible = False
        '
        'lbl21lblsearch
        '
        Me.lbl21lblsearch.AutoSize = True
        Me.lbl21lblsearch.Location = New System.Drawing.Point(342, 103)
        Me.lbl21lblsearch.Name = "lbl21lblsearch"
        Me.lbl21lblsearch.Text = "Search"
        '
        'lblsearch
        '
        Me.lblsearch.Location = New System.Drawing.Point(342, 117)
        Me.lblsearch.Name = "lblsearch"
        Me.lblsearch.Size = New System.Drawing.Size(155, 24)
        Me.lblsearch.TabIndex = 20
        '
        'lbl21txtaddress1
        '
        Me.lbl21txtaddress1.AutoSize = True
        Me.lbl21txtaddress1.Location = New System.Drawing.Point(507, 103)
        Me.lbl21txtaddress1.Name = "lbl21txtaddress1"
        Me.lbl21txtaddress1.Text = "Address1"
        '
        'txtaddress1
        '
        Me.txtaddress1.Location = New System.Drawing.Point(507, 117)
        Me.txtaddress1.Name = "txtaddress1"
        Me.txtaddress1.Size = New System.Drawing.Size(155, 24)
        Me.txtaddress1.TabIndex = 21
        '
        'lbl21txtname
        '
        Me.lbl21txtname.AutoSize = True
        Me.lbl21txtname.Location = New System.Drawing.Point(672, 103)
        Me.lbl21txtname.Name = "lbl21txtname"
        Me.lbl21txtname.Text = "Name"
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(672, 117)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(155, 24)
        Me.txtname.TabIndex = 22
        '
        'lbl21cmbdaterange
        '
        Me.lbl21cmbdaterange.AutoSize = True
        Me.lbl21cmbdaterange.Location = New System.Drawing.Point(837, 103)
        Me.lbl21cmbdaterange.Name = "lbl21cmbdaterange"
        Me.lbl21cmbdaterange.Text = "Date Range"
        '
        'cmbdaterange
        '
        Me.cmbdaterange.Items.AddRange(New Object() {"Y", "N"})
        Me.cmbdaterange.Location = New System.Drawing.Point(837, 117)
        Me.cmbdaterange.Name = "cmbdaterange"
        Me.cmbdaterange.Size = New System.Drawing.Size(155, 24)
        Me.cmbdaterange.TabIndex = 23
        '
        'lbl21cmbqtyloose
        '
        Me.lbl21cmbqtyloose.AutoSize = True
        Me.lbl21cmbqtyloose.Location = New System.Drawing.Point(12, 148)
        Me.lbl21cmbqtyloose.Name = "lbl21cmbqtyloose"
        Me.lbl21cmbqtyloose.Text = "Qty Loose"
        '
        'cmbqtyloose
        '
        Me.cmbqtyloose.Items.AddRange(New Object() {"Y", "N"})
        Me.cmbqtyloose.Location = New System.Drawing.Point(12, 162)
        Me.cmbqtyloose.Name = "cmbqtyloose"
        Me.cmbqtyloose.Size = New System.Drawing.Size(155, 24)
        Me.cmbqtyloose.TabIndex = 24
        '
        'lbl21cmbrate
        '
        Me.lbl21cmbrate.AutoSize = True
        Me.lbl21cmbrate.Location = New System.Drawing.Point(177, 148)
        Me.lbl21cmbrate.Name = "lbl21cmbrate"
        Me.lbl21cmbrate.Text = "Rate"
        '
        'cmbrate
        '
        Me.cmbrate.Items.AddRange(New Object() {"ALL RATES", "PUR", "SALE", "MRP", "N.PUR"})
        Me.cmbrate.Location = New System.Drawing.Point(177, 162)
        Me.cmbrate.Name = "cmbrate"
        Me.cmbrate.Size = New System.Drawing.Size(155, 24)
        Me.cmbrate.TabIndex = 25
        '
        'lbl21cmbrealtimestock
        '
        Me.lbl21cmbrealtimestock.AutoSize = True
        Me.lbl21cmbrealtimestock.Location = New System.Drawing.Point(342, 148)
        Me.lbl21cmbrealtimestock.Name = "lbl21cmbrealtimestock"
        Me.lbl21cmbrealtimestock.Text = "Realtimestock"
        '
        'cmbrealtimestock
        '
        Me.cmbrealtimestock.Items.AddRange(New Object() {"Y", "N"})
        Me.cmbrealtimestock.Location = New System.Drawing.Point(342, 162)
        Me.cmbrealtimestock.Name = "cmbrealtimestock"
        Me.cmbrealtimestock.Size = New System.Drawing.Size(155, 24)
        Me.cmbrealtimestock.TabIndex = 26
        '
        'lbl21ComboBox1
        '
        Me.lbl21ComboBox1.AutoSize = True
        Me.lbl21ComboBox1.Location = New System.Drawing.Point(507, 148)
        Me.lbl21ComboBox1.Name = "lbl21ComboBox1"
        Me.lbl21ComboBox1.Text = "Stock"
        '
        'ComboBox1
        '
        Me.ComboBox1.Items.AddRange(New Object() {"Available", "Zero"})
        Me.ComboBox1.Location = New System.Drawing.Point(507, 162)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(155, 24)
        Me.ComboBox1.TabIndex = 27
        '
        'lbl21ComboBox2
        '
        Me.lbl21ComboBox2.AutoSize = True
        Me.lbl21ComboBox2.Location = New System.Drawing.Point(672, 148)
        Me.lbl21ComboBox2.Name = "lbl21ComboBox2"
        Me.lbl21ComboBox2.Text = "Search By"
        '
        'ComboBox2
        '
        Me.ComboBox2.Items.AddRange(New Object() {"PRODUCT", "RACK", "COMPSITION/SALT", "COMPANY", "ENTER QTY"})
        Me.ComboBox2.Location = New System.Drawing.Point(672, 162)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(155, 24)
        Me.ComboBox2.TabIndex = 28
        '
        'lbl21DateTimePicker1to
        '
        Me.lbl21DateTimePicker1to.AutoSize = True
        Me.lbl21DateTimePicker1to.Location = New System.Drawing.Point(837, 148)
        Me.lbl21DateTimePicker1to.Name = "lbl21DateTimePicker1to"
        Me.lbl21DateTimePicker1to.Text = "To"
        '
        'DateTimePicker1to
        '
        Me.DateTimePicker1to.Location = New System.Drawing.Point(837, 162)
        Me.DateTimePicker1to.Name = "DateTimePicker1to"
        Me.DateTimePicker1to.Size = New System.Drawing.Size(155, 24)
        Me.DateTimePicker1to.TabIndex = 29
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 192)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(155, 24)
        Me.Button1.TabIndex = 30
        Me.Button1.Text = "Export to Excel"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(177, 192)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(155, 24)
        Me.Button2.TabIndex = 31
        Me.Button2.Text = "Print"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(342, 192)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(155, 24)
        Me.Button3.TabIndex = 32
        Me.Button3.Text = "Close"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(507, 192)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(155, 24)
        Me.Button4.TabIndex = 33
        Me.Button4.Text = "Show"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(672, 192)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(155, 24)
        Me.Button5.TabIndex = 34
        Me.Button5.Text = "Open Product Master"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(837, 192)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(155, 24)
        Me.Button6.TabIndex = 35
        Me.Button6.Text = "Open Product Master"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(12, 222)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(155, 24)
        Me.Button9.TabIndex = 36
        Me.Button9.Text = "Close"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(177, 222)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(155, 24)
        Me.Button10.TabIndex = 37
        Me.Button10.Text = "Close"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(342, 222)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox1.TabIndex = 38
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = ""
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(507, 222)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox2.TabIndex = 39
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = ""
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(672, 222)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox3.TabIndex = 40
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = ""
        '
        'DataGridView1itemsale
        '
        Me.DataGridView1itemsale.AllowUserToAddRows = False
        Me.DataGridView1itemsale.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1itemsale.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column6, Me.Column7, Me.Column8, Me.Column9, Me.Column10})
        Me.DataGridView1itemsale.Location = New System.Drawing.Point(12, 294)
        Me.DataGridView1itemsale.Name = "DataGridView1itemsale"
        Me.DataGridView1itemsale.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView1itemsale.TabIndex = 41
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "productname"
        Me.Column1.HeaderText = "Product"
        Me.Column1.Name = "Column1"
        '
        'Column6
        '
        Me.Column6.DataPropertyName = "batchno"
        Me.Column6.HeaderText = "Batch"
        Me.Column6.Name = "Column6"
        '
        'Column7
        '
        Me.Column7.DataPropertyName = "mrprate"
        Me.Column7.HeaderText = "MRP"
        Me.Column7.Name = "Column7"
        '
        'Column8
        '
        Me.Column8.DataPropertyName = "salerate"
        Me.Column8.HeaderText = "Sale Rate"
        Me.Column8.Name = "Column8"
        '
        'Column9
        '
        Me.Column9.DataPropertyName = "purrate"
        Me.Column9.HeaderText = "Pur Rate"
        Me.Column9.Name = "Column9"
        '
        'Column10
        '
        Me.Column10.DataPropertyName = "totalstock"
        Me.Column10.HeaderText = "Stock"
        Me.Column10.Name = "Column10"
        '
        'stockvaluebatchwise
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1004, 486)
        Me.Controls.Add(Me.DataGridView1itemsale)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DateTimePicker1to)
        Me.Controls.Add(Me.lbl21DateTimePicker1to)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.lbl21ComboBox2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.lbl21ComboBox1)
        Me.Controls.Add(Me.cmbrealtimestock)
        Me.Controls.Add(Me.lbl21cmbrealtimestock)
        Me.Controls.Add(Me.cmbrate)
        Me.Controls.Add(Me.lbl21cmbrate)
        Me.Controls.Add(Me.cmbqtyloose)
        Me.Controls.Add(Me.lbl21cmbqtyloose)
        Me.Controls.Add(Me.cmbdaterange)
        Me.Controls.Add(Me.lbl21cmbdaterange)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.lbl21txtname)
        Me.Controls.Add(Me.txtaddress1)
        Me.Controls.Add(Me.lbl21txtaddress1)
        Me.Controls.Add(Me.lblsearch)
        Me.Controls.Add(Me.lbl21lblsearch)
        Me.Controls.Add(Me.lblscheme)
        Me.Controls.Add(Me.lblsalt)
        Me.Controls.Add(Me.lblsalestock)
        Me.Controls.Add(Me.lblsalerate)
        Me.Controls.Add(Me.lblrackno)
        Me.Controls.Add(Me.lblqtyloose)
        Me.Controls.Add(Me.lblpurstock)
        Me.Controls.Add(Me.lblpurrate)
        Me.Controls.Add(Me.lblprofitper)
        Me.Controls.Add(Me.lblperbox)
        Me.Controls.Add(Me.lblmrpstock)
        Me.Controls.Add(Me.lblmrp)
        Me.Controls.Add(Me.lblhsncode)
        Me.Controls.Add(Me.lblgstper)
        Me.Controls.Add(Me.lblconvpack)
        Me.Controls.Add(Me.lblcompanyname)
        Me.Controls.Add(Me.lblbarcode)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label42)
        Me.Name = "stockvaluebatchwise"
        Me.Text = "stockvaluebatchwise"
        CType(Me.DataGridView1itemsale, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl21lblsearch As System.Windows.Forms.Label
    Friend WithEvents lbl21txtaddress1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtname As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbdaterange As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbqtyloose As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrate As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrealtimestock As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker1to As System.Windows.Forms.Label
    Friend WithEvents lbl21ComboBox1 As System.Windows.Forms.Label
    Friend WithEvents lbl21ComboBox2 As System.Windows.Forms.Label
End Class
