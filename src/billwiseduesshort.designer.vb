<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class billwiseduesshort
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(billwiseduesshort))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Column19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label5 = New System.Windows.Forms.Label
        Me.Column18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lblrealtimebal = New System.Windows.Forms.Label
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column24 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column22 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label23 = New System.Windows.Forms.Label
        Me.Column23 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lblother = New System.Windows.Forms.Label
        Me.Column21 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label27 = New System.Windows.Forms.Label
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label24 = New System.Windows.Forms.Label
        Me.lblcredit = New System.Windows.Forms.Label
        Me.lblbillingon = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.lblpanno = New System.Windows.Forms.Label
        Me.datagrideview1itemname = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column25 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column26 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column27 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column28 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.cmbinvmode = New System.Windows.Forms.ComboBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.chkestimatesale = New System.Windows.Forms.CheckBox
        Me.lblcash = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.lblcityname = New System.Windows.Forms.Label
        Me.lblpincode = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.lblhqtarea = New System.Windows.Forms.Label
        Me.lbladd2 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.lblstate = New System.Windows.Forms.Label
        Me.lbltime = New System.Windows.Forms.Label
        Me.lbluser = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtnetduesamt = New System.Windows.Forms.TextBox
        Me.txtcnround = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtround = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtcnfrieght = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtfrieght = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtcnadjamt = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtcntaxamt = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtcndisamt = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtcnamt = New System.Windows.Forms.TextBox
        Me.txtpaidamt = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txttotaladj = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txttotaltax = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txttotaldis = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cmbshowtype = New System.Windows.Forms.ComboBox
        Me.chkcproductdetails = New System.Windows.Forms.CheckBox
        Me.chksale = New System.Windows.Forms.CheckBox
        Me.DateTimePicker1to = New System.Windows.Forms.DateTimePicker
        Me.DateTimePicker1from = New System.Windows.Forms.DateTimePicker
        Me.Button9 = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.txttotalamt = New System.Windows.Forms.TextBox
        Me.txttotalbillamt = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Button13 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.txtname = New System.Windows.Forms.ComboBox
        Me.txtmobileno = New System.Windows.Forms.TextBox
        Me.txtaddressdetails = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column39 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column40 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column44 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column41 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column45 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column42 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column43 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridView1productdetails = New System.Windows.Forms.DataGridView
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column46 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column47 = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.datagrideview1itemname, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1productdetails, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Column19
        '
        Me.Column19.HeaderText = "Cess Amt"
        Me.Column19.Name = "Column19"
        Me.Column19.Width = 121
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(4, 10)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(152, 20)
        Me.Label5.TabIndex = 243
        Me.Label5.Text = "Sale Report . . . ."
        '
        'Column18
        '
        Me.Column18.HeaderText = "Cess%"
        Me.Column18.Name = "Column18"
        '
        'lblrealtimebal
        '
        Me.lblrealtimebal.AutoSize = True
        Me.lblrealtimebal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblrealtimebal.ForeColor = System.Drawing.Color.White
        Me.lblrealtimebal.Location = New System.Drawing.Point(927, 60)
        Me.lblrealtimebal.Name = "lblrealtimebal"
        Me.lblrealtimebal.Size = New System.Drawing.Size(12, 16)
        Me.lblrealtimebal.TabIndex = 45
        Me.lblrealtimebal.Text = "-"
        '
        'Column15
        '
        Me.Column15.HeaderText = "Tax Amt"
        Me.Column15.Name = "Column15"
        '
        'Column17
        '
        Me.Column17.HeaderText = "Net Rate"
        Me.Column17.Name = "Column17"
        '
        'Column20
        '
        Me.Column20.HeaderText = "Product Code"
        Me.Column20.Name = "Column20"
        Me.Column20.Width = 141
        '
        'Column16
        '
        Me.Column16.HeaderText = "Net Amt"
        Me.Column16.Name = "Column16"
        '
        'Column24
        '
        Me.Column24.HeaderText = "Asc No"
        Me.Column24.Name = "Column24"
        '
        'Column22
        '
        Me.Column22.HeaderText = "Scheme"
        Me.Column22.Name = "Column22"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(914, 60)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(12, 16)
        Me.Label23.TabIndex = 44
        Me.Label23.Text = "-"
        '
        'Column23
        '
        Me.Column23.HeaderText = "Actual Rate"
        Me.Column23.Name = "Column23"
        Me.Column23.Width = 110
        '
        'lblother
        '
        Me.lblother.AutoSize = True
        Me.lblother.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblother.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblother.Location = New System.Drawing.Point(727, 14)
        Me.lblother.Name = "lblother"
        Me.lblother.Size = New System.Drawing.Size(15, 16)
        Me.lblother.TabIndex = 317
        Me.lblother.Text = "0"
        '
        'Column21
        '
        Me.Column21.HeaderText = "Account Code/Barcodeno"
        Me.Column21.Name = "Column21"
        Me.Column21.Width = 251
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(641, 13)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(80, 16)
        Me.Label27.TabIndex = 316
        Me.Label27.Text = "Total Other :"
        '
        'Column14
        '
        Me.Column14.HeaderText = "On Amt"
        Me.Column14.Name = "Column14"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(823, 60)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(12, 16)
        Me.Label24.TabIndex = 43
        Me.Label24.Text = "-"
        '
        'lblcredit
        '
        Me.lblcredit.AutoSize = True
        Me.lblcredit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcredit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblcredit.Location = New System.Drawing.Point(602, 13)
        Me.lblcredit.Name = "lblcredit"
        Me.lblcredit.Size = New System.Drawing.Size(15, 16)
        Me.lblcredit.TabIndex = 315
        Me.lblcredit.Text = "0"
        '
        'lblbillingon
        '
        Me.lblbillingon.AutoSize = True
        Me.lblbillingon.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbillingon.ForeColor = System.Drawing.Color.White
        Me.lblbillingon.Location = New System.Drawing.Point(775, 60)
        Me.lblbillingon.Name = "lblbillingon"
        Me.lblbillingon.Size = New System.Drawing.Size(12, 16)
        Me.lblbillingon.TabIndex = 42
        Me.lblbillingon.Text = "-"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label25.Location = New System.Drawing.Point(508, 12)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(83, 16)
        Me.Label25.TabIndex = 314
        Me.Label25.Text = "Total Credit :"
        '
        'lblpanno
        '
        Me.lblpanno.AutoSize = True
        Me.lblpanno.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpanno.ForeColor = System.Drawing.Color.White
        Me.lblpanno.Location = New System.Drawing.Point(775, 40)
        Me.lblpanno.Name = "lblpanno"
        Me.lblpanno.Size = New System.Drawing.Size(12, 16)
        Me.lblpanno.TabIndex = 41
        Me.lblpanno.Text = "-"
        '
        'datagrideview1itemname
        '
        Me.datagrideview1itemname.AllowUserToAddRows = False
        Me.datagrideview1itemname.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        Me.datagrideview1itemname.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.datagrideview1itemname.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.datagrideview1itemname.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.Column11, Me.Column12, Me.Column13, Me.Column14, Me.Column15, Me.Column16, Me.Column17, Me.Column18, Me.Column19, Me.Column20, Me.Column21, Me.Column22, Me.Column23, Me.Column24, Me.Column25, Me.Column26, Me.Column27, Me.Column28})
        Me.datagrideview1itemname.GridColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.datagrideview1itemname.Location = New System.Drawing.Point(1136, 2)
        Me.datagrideview1itemname.Margin = New System.Windows.Forms.Padding(4)
        Me.datagrideview1itemname.Name = "datagrideview1itemname"
        Me.datagrideview1itemname.RowHeadersVisible = False
        Me.datagrideview1itemname.Size = New System.Drawing.Size(229, 600)
        Me.datagrideview1itemname.TabIndex = 324
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "Product Name"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 300
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Batch No"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "Mrp Rate"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "Pur Rate"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "Qty"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 90
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "Free"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 90
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "Dis %"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 75
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "Dis Amt"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 90
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "Gst %"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 80
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 111
        '
        'Column11
        '
        Me.Column11.HeaderText = "Exp Date"
        Me.Column11.Name = "Column11"
        '
        'Column12
        '
        Me.Column12.HeaderText = "totloose"
        Me.Column12.Name = "Column12"
        Me.Column12.ReadOnly = True
        '
        'Column13
        '
        Me.Column13.HeaderText = "Total Dis"
        Me.Column13.Name = "Column13"
        '
        'Column25
        '
        Me.Column25.HeaderText = "Pack2"
        Me.Column25.Name = "Column25"
        '
        'Column26
        '
        Me.Column26.HeaderText = "Net Pur Rate"
        Me.Column26.Name = "Column26"
        Me.Column26.Width = 121
        '
        'Column27
        '
        Me.Column27.HeaderText = "Sale Rate"
        Me.Column27.Name = "Column27"
        '
        'Column28
        '
        Me.Column28.HeaderText = "Trade Rate"
        Me.Column28.Name = "Column28"
        Me.Column28.Width = 111
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(1135, 2)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(230, 600)
        Me.RichTextBox1.TabIndex = 323
        Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        '
        'cmbinvmode
        '
        Me.cmbinvmode.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbinvmode.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmbinvmode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbinvmode.FormattingEnabled = True
        Me.cmbinvmode.Items.AddRange(New Object() {"ALL TYPE", "CASH", "CREDIT", "OTHER"})
        Me.cmbinvmode.Location = New System.Drawing.Point(278, 129)
        Me.cmbinvmode.Margin = New System.Windows.Forms.Padding(6)
        Me.cmbinvmode.Name = "cmbinvmode"
        Me.cmbinvmode.Size = New System.Drawing.Size(195, 23)
        Me.cmbinvmode.TabIndex = 300
        Me.cmbinvmode.Text = "ALL TYPE"
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox2.Location = New System.Drawing.Point(182, 130)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(91, 20)
        Me.CheckBox2.TabIndex = 299
        Me.CheckBox2.Text = "Inv Mode . "
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'chkestimatesale
        '
        Me.chkestimatesale.AutoSize = True
        Me.chkestimatesale.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkestimatesale.ForeColor = System.Drawing.Color.Blue
        Me.chkestimatesale.Location = New System.Drawing.Point(184, 82)
        Me.chkestimatesale.Name = "chkestimatesale"
        Me.chkestimatesale.Size = New System.Drawing.Size(203, 20)
        Me.chkestimatesale.TabIndex = 295
        Me.chkestimatesale.Text = "Display Sale Estimate Report"
        Me.chkestimatesale.UseVisualStyleBackColor = True
        '
        'lblcash
        '
        Me.lblcash.AutoSize = True
        Me.lblcash.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcash.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblcash.Location = New System.Drawing.Point(465, 13)
        Me.lblcash.Name = "lblcash"
        Me.lblcash.Size = New System.Drawing.Size(15, 16)
        Me.lblcash.TabIndex = 313
        Me.lblcash.Text = "0"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(762, 60)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(12, 16)
        Me.Label26.TabIndex = 39
        Me.Label26.Text = "-"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(375, 12)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(79, 16)
        Me.Label22.TabIndex = 312
        Me.Label22.Text = "Total Cash :"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(762, 38)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(12, 16)
        Me.Label28.TabIndex = 38
        Me.Label28.Text = "-"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.White
        Me.Label30.Location = New System.Drawing.Point(694, 60)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(12, 16)
        Me.Label30.TabIndex = 36
        Me.Label30.Text = "-"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Location = New System.Drawing.Point(694, 38)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(12, 16)
        Me.Label31.TabIndex = 35
        Me.Label31.Text = "-"
        '
        'lblcityname
        '
        Me.lblcityname.AutoSize = True
        Me.lblcityname.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcityname.ForeColor = System.Drawing.Color.White
        Me.lblcityname.Location = New System.Drawing.Point(586, 58)
        Me.lblcityname.Name = "lblcityname"
        Me.lblcityname.Size = New System.Drawing.Size(12, 16)
        Me.lblcityname.TabIndex = 33
        Me.lblcityname.Text = "-"
        '
        'lblpincode
        '
        Me.lblpincode.AutoSize = True
        Me.lblpincode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpincode.ForeColor = System.Drawing.Color.White
        Me.lblpincode.Location = New System.Drawing.Point(586, 38)
        Me.lblpincode.Name = "lblpincode"
        Me.lblpincode.Size = New System.Drawing.Size(12, 16)
        Me.lblpincode.TabIndex = 32
        Me.lblpincode.Text = "-"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(573, 58)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(12, 16)
        Me.Label34.TabIndex = 30
        Me.Label34.Text = "-"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(573, 36)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(12, 16)
        Me.Label35.TabIndex = 29
        Me.Label35.Text = "-"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.Location = New System.Drawing.Point(505, 58)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(12, 16)
        Me.Label37.TabIndex = 27
        Me.Label37.Text = "-"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.White
        Me.Label38.Location = New System.Drawing.Point(505, 36)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(12, 16)
        Me.Label38.TabIndex = 26
        Me.Label38.Text = "-"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.White
        Me.Label39.Location = New System.Drawing.Point(505, 15)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(12, 16)
        Me.Label39.TabIndex = 25
        Me.Label39.Text = "-"
        '
        'lblhqtarea
        '
        Me.lblhqtarea.AutoSize = True
        Me.lblhqtarea.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblhqtarea.ForeColor = System.Drawing.Color.White
        Me.lblhqtarea.Location = New System.Drawing.Point(304, 58)
        Me.lblhqtarea.Name = "lblhqtarea"
        Me.lblhqtarea.Size = New System.Drawing.Size(12, 16)
        Me.lblhqtarea.TabIndex = 24
        Me.lblhqtarea.Text = "-"
        '
        'lbladd2
        '
        Me.lbladd2.AutoSize = True
        Me.lbladd2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbladd2.ForeColor = System.Drawing.Color.White
        Me.lbladd2.Location = New System.Drawing.Point(304, 38)
        Me.lbladd2.Name = "lbladd2"
        Me.lbladd2.Size = New System.Drawing.Size(12, 16)
        Me.lbladd2.TabIndex = 23
        Me.lbladd2.Text = "-"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.lblrealtimebal)
        Me.GroupBox5.Controls.Add(Me.lblother)
        Me.GroupBox5.Controls.Add(Me.Label23)
        Me.GroupBox5.Controls.Add(Me.Label27)
        Me.GroupBox5.Controls.Add(Me.Label24)
        Me.GroupBox5.Controls.Add(Me.lblcredit)
        Me.GroupBox5.Controls.Add(Me.lblbillingon)
        Me.GroupBox5.Controls.Add(Me.Label25)
        Me.GroupBox5.Controls.Add(Me.lblpanno)
        Me.GroupBox5.Controls.Add(Me.lblcash)
        Me.GroupBox5.Controls.Add(Me.Label26)
        Me.GroupBox5.Controls.Add(Me.Label22)
        Me.GroupBox5.Controls.Add(Me.Label28)
        Me.GroupBox5.Controls.Add(Me.Label30)
        Me.GroupBox5.Controls.Add(Me.Label31)
        Me.GroupBox5.Controls.Add(Me.lblcityname)
        Me.GroupBox5.Controls.Add(Me.lblpincode)
        Me.GroupBox5.Controls.Add(Me.Label34)
        Me.GroupBox5.Controls.Add(Me.Label35)
        Me.GroupBox5.Controls.Add(Me.Label37)
        Me.GroupBox5.Controls.Add(Me.Label38)
        Me.GroupBox5.Controls.Add(Me.Label39)
        Me.GroupBox5.Controls.Add(Me.lblhqtarea)
        Me.GroupBox5.Controls.Add(Me.lbladd2)
        Me.GroupBox5.Controls.Add(Me.Label45)
        Me.GroupBox5.Controls.Add(Me.Label46)
        Me.GroupBox5.Controls.Add(Me.Label48)
        Me.GroupBox5.Controls.Add(Me.Label49)
        Me.GroupBox5.Controls.Add(Me.Label50)
        Me.GroupBox5.Controls.Add(Me.lblstate)
        Me.GroupBox5.Controls.Add(Me.lbltime)
        Me.GroupBox5.Controls.Add(Me.lbluser)
        Me.GroupBox5.Controls.Add(Me.Label51)
        Me.GroupBox5.Controls.Add(Me.Label52)
        Me.GroupBox5.Controls.Add(Me.Label53)
        Me.GroupBox5.Controls.Add(Me.Label54)
        Me.GroupBox5.Controls.Add(Me.Label55)
        Me.GroupBox5.Controls.Add(Me.Label56)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(3, 604)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(1106, 82)
        Me.GroupBox5.TabIndex = 325
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Account Name Basic Info"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(291, 58)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(12, 16)
        Me.Label45.TabIndex = 21
        Me.Label45.Text = "-"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(291, 36)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(12, 16)
        Me.Label46.TabIndex = 20
        Me.Label46.Text = "-"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.White
        Me.Label48.Location = New System.Drawing.Point(223, 58)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(12, 16)
        Me.Label48.TabIndex = 18
        Me.Label48.Text = "-"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.White
        Me.Label49.Location = New System.Drawing.Point(223, 36)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(12, 16)
        Me.Label49.TabIndex = 17
        Me.Label49.Text = "-"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.White
        Me.Label50.Location = New System.Drawing.Point(223, 15)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(12, 16)
        Me.Label50.TabIndex = 16
        Me.Label50.Text = "-"
        '
        'lblstate
        '
        Me.lblstate.AutoSize = True
        Me.lblstate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblstate.ForeColor = System.Drawing.Color.White
        Me.lblstate.Location = New System.Drawing.Point(87, 60)
        Me.lblstate.Name = "lblstate"
        Me.lblstate.Size = New System.Drawing.Size(12, 16)
        Me.lblstate.TabIndex = 15
        Me.lblstate.Text = "-"
        '
        'lbltime
        '
        Me.lbltime.AutoSize = True
        Me.lbltime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltime.ForeColor = System.Drawing.Color.White
        Me.lbltime.Location = New System.Drawing.Point(87, 40)
        Me.lbltime.Name = "lbltime"
        Me.lbltime.Size = New System.Drawing.Size(12, 16)
        Me.lbltime.TabIndex = 14
        Me.lbltime.Text = "-"
        '
        'lbluser
        '
        Me.lbluser.AutoSize = True
        Me.lbluser.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbluser.ForeColor = System.Drawing.Color.White
        Me.lbluser.Location = New System.Drawing.Point(87, 17)
        Me.lbluser.Name = "lbluser"
        Me.lbluser.Size = New System.Drawing.Size(12, 16)
        Me.lbluser.TabIndex = 13
        Me.lbluser.Text = "-"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(74, 60)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(11, 16)
        Me.Label51.TabIndex = 12
        Me.Label51.Text = ":"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(74, 38)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(11, 16)
        Me.Label52.TabIndex = 11
        Me.Label52.Text = ":"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(74, 17)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(11, 16)
        Me.Label53.TabIndex = 10
        Me.Label53.Text = ":"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.White
        Me.Label54.Location = New System.Drawing.Point(6, 60)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(12, 16)
        Me.Label54.TabIndex = 9
        Me.Label54.Text = "-"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.White
        Me.Label55.Location = New System.Drawing.Point(6, 38)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(39, 16)
        Me.Label55.TabIndex = 8
        Me.Label55.Text = "Time"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.White
        Me.Label56.Location = New System.Drawing.Point(6, 17)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(73, 16)
        Me.Label56.TabIndex = 7
        Me.Label56.Text = "Use Name"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Crimson
        Me.Label21.Location = New System.Drawing.Point(921, 17)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(72, 16)
        Me.Label21.TabIndex = 311
        Me.Label21.Text = "Net Sale."
        '
        'txtnetduesamt
        '
        Me.txtnetduesamt.BackColor = System.Drawing.Color.White
        Me.txtnetduesamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtnetduesamt.Location = New System.Drawing.Point(920, 42)
        Me.txtnetduesamt.Name = "txtnetduesamt"
        Me.txtnetduesamt.ReadOnly = True
        Me.txtnetduesamt.Size = New System.Drawing.Size(71, 22)
        Me.txtnetduesamt.TabIndex = 310
        Me.txtnetduesamt.Text = "0.00"
        Me.txtnetduesamt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtcnround
        '
        Me.txtcnround.BackColor = System.Drawing.Color.White
        Me.txtcnround.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtcnround.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcnround.Location = New System.Drawing.Point(769, 46)
        Me.txtcnround.Name = "txtcnround"
        Me.txtcnround.Size = New System.Drawing.Size(55, 17)
        Me.txtcnround.TabIndex = 308
        Me.txtcnround.Text = "0.00"
        Me.txtcnround.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(725, 44)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(40, 18)
        Me.Label19.TabIndex = 309
        Me.Label19.Text = "R.off"
        '
        'txtround
        '
        Me.txtround.BackColor = System.Drawing.Color.White
        Me.txtround.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtround.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtround.Location = New System.Drawing.Point(769, 18)
        Me.txtround.Name = "txtround"
        Me.txtround.Size = New System.Drawing.Size(55, 17)
        Me.txtround.TabIndex = 306
        Me.txtround.Text = "0.00"
        Me.txtround.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(725, 16)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(43, 18)
        Me.Label20.TabIndex = 307
        Me.Label20.Text = "R.Off"
        '
        'txtcnfrieght
        '
        Me.txtcnfrieght.BackColor = System.Drawing.Color.White
        Me.txtcnfrieght.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtcnfrieght.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcnfrieght.Location = New System.Drawing.Point(661, 46)
        Me.txtcnfrieght.Name = "txtcnfrieght"
        Me.txtcnfrieght.Size = New System.Drawing.Size(55, 17)
        Me.txtcnfrieght.TabIndex = 304
        Me.txtcnfrieght.Text = "0.00"
        Me.txtcnfrieght.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(609, 44)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(57, 18)
        Me.Label17.TabIndex = 305
        Me.Label17.Text = "Frieght."
        '
        'txtfrieght
        '
        Me.txtfrieght.BackColor = System.Drawing.Color.White
        Me.txtfrieght.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtfrieght.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtfrieght.Location = New System.Drawing.Point(661, 18)
        Me.txtfrieght.Name = "txtfrieght"
        Me.txtfrieght.Size = New System.Drawing.Size(55, 17)
        Me.txtfrieght.TabIndex = 302
        Me.txtfrieght.Text = "0.00"
        Me.txtfrieght.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(609, 16)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(57, 18)
        Me.Label18.TabIndex = 303
        Me.Label18.Text = "Frieght."
        '
        'txtcnadjamt
        '
        Me.txtcnadjamt.BackColor = System.Drawing.Color.White
        Me.txtcnadjamt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtcnadjamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcnadjamt.Location = New System.Drawing.Point(544, 45)
        Me.txtcnadjamt.Name = "txtcnadjamt"
        Me.txtcnadjamt.Size = New System.Drawing.Size(55, 17)
        Me.txtcnadjamt.TabIndex = 300
        Me.txtcnadjamt.Text = "0.00"
        Me.txtcnadjamt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(482, 43)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(60, 18)
        Me.Label13.TabIndex = 301
        Me.Label13.Text = "Adj(+/-):"
        '
        'txtcntaxamt
        '
        Me.txtcntaxamt.BackColor = System.Drawing.Color.White
        Me.txtcntaxamt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtcntaxamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcntaxamt.Location = New System.Drawing.Point(402, 44)
        Me.txtcntaxamt.Name = "txtcntaxamt"
        Me.txtcntaxamt.Size = New System.Drawing.Size(74, 17)
        Me.txtcntaxamt.TabIndex = 298
        Me.txtcntaxamt.Text = "0.00"
        Me.txtcntaxamt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(335, 43)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(62, 18)
        Me.Label14.TabIndex = 299
        Me.Label14.Text = "Tax Amt"
        '
        'txtcndisamt
        '
        Me.txtcndisamt.BackColor = System.Drawing.Color.White
        Me.txtcndisamt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtcndisamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcndisamt.Location = New System.Drawing.Point(261, 44)
        Me.txtcndisamt.Name = "txtcndisamt"
        Me.txtcndisamt.Size = New System.Drawing.Size(67, 17)
        Me.txtcndisamt.TabIndex = 296
        Me.txtcndisamt.Text = "0.00"
        Me.txtcndisamt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(191, 43)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(64, 18)
        Me.Label15.TabIndex = 297
        Me.Label15.Text = "Dis Amt:"
        '
        'txtcnamt
        '
        Me.txtcnamt.BackColor = System.Drawing.Color.White
        Me.txtcnamt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtcnamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcnamt.Location = New System.Drawing.Point(96, 43)
        Me.txtcnamt.Name = "txtcnamt"
        Me.txtcnamt.Size = New System.Drawing.Size(84, 17)
        Me.txtcnamt.TabIndex = 294
        Me.txtcnamt.Text = "0.00"
        Me.txtcnamt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpaidamt
        '
        Me.txtpaidamt.BackColor = System.Drawing.Color.White
        Me.txtpaidamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpaidamt.Location = New System.Drawing.Point(836, 41)
        Me.txtpaidamt.Name = "txtpaidamt"
        Me.txtpaidamt.ReadOnly = True
        Me.txtpaidamt.Size = New System.Drawing.Size(82, 24)
        Me.txtpaidamt.TabIndex = 293
        Me.txtpaidamt.Text = "0.00"
        Me.txtpaidamt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(8, 43)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(75, 18)
        Me.Label16.TabIndex = 295
        Me.Label16.Text = "Total CN :"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox1.Location = New System.Drawing.Point(116, 69)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(144, 24)
        Me.CheckBox1.TabIndex = 292
        Me.CheckBox1.Text = "View Setting .."
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Brown
        Me.Label2.Location = New System.Drawing.Point(991, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(109, 16)
        Me.Label2.TabIndex = 291
        Me.Label2.Text = "Find Advance F3"
        '
        'txttotaladj
        '
        Me.txttotaladj.BackColor = System.Drawing.Color.White
        Me.txttotaladj.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txttotaladj.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttotaladj.Location = New System.Drawing.Point(544, 17)
        Me.txttotaladj.Name = "txttotaladj"
        Me.txttotaladj.Size = New System.Drawing.Size(55, 17)
        Me.txttotaladj.TabIndex = 289
        Me.txttotaladj.Text = "0.00"
        Me.txttotaladj.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(482, 15)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(60, 18)
        Me.Label9.TabIndex = 290
        Me.Label9.Text = "Adj(+/-):"
        '
        'txttotaltax
        '
        Me.txttotaltax.BackColor = System.Drawing.Color.White
        Me.txttotaltax.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txttotaltax.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttotaltax.Location = New System.Drawing.Point(402, 16)
        Me.txttotaltax.Name = "txttotaltax"
        Me.txttotaltax.Size = New System.Drawing.Size(74, 17)
        Me.txttotaltax.TabIndex = 287
        Me.txttotaltax.Text = "0.00"
        Me.txttotaltax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(335, 15)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(62, 18)
        Me.Label8.TabIndex = 288
        Me.Label8.Text = "Tax Amt"
        '
        'txttotaldis
        '
        Me.txttotaldis.BackColor = System.Drawing.Color.White
        Me.txttotaldis.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txttotaldis.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttotaldis.Location = New System.Drawing.Point(261, 16)
        Me.txttotaldis.Name = "txttotaldis"
        Me.txttotaldis.Size = New System.Drawing.Size(67, 17)
        Me.txttotaldis.TabIndex = 285
        Me.txttotaldis.Text = "0.00"
        Me.txttotaldis.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(191, 15)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(64, 18)
        Me.Label7.TabIndex = 286
        Me.Label7.Text = "Dis Amt:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Crimson
        Me.Label12.Location = New System.Drawing.Point(991, 31)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(55, 16)
        Me.Label12.TabIndex = 284
        Me.Label12.Text = "No Of ."
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(267, 65)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(166, 30)
        Me.Button6.TabIndex = 280
        Me.Button6.Text = "New &Voucher Entry"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(431, 65)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(158, 30)
        Me.Button5.TabIndex = 279
        Me.Button5.Text = "New &Receipt Entry"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.cmbshowtype)
        Me.GroupBox1.Controls.Add(Me.cmbinvmode)
        Me.GroupBox1.Controls.Add(Me.CheckBox2)
        Me.GroupBox1.Controls.Add(Me.chkestimatesale)
        Me.GroupBox1.Controls.Add(Me.chkcproductdetails)
        Me.GroupBox1.Controls.Add(Me.chksale)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1to)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1from)
        Me.GroupBox1.Controls.Add(Me.Button9)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Location = New System.Drawing.Point(1, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(476, 363)
        Me.GroupBox1.TabIndex = 322
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "-----------"
        '
        'cmbshowtype
        '
        Me.cmbshowtype.BackColor = System.Drawing.Color.Yellow
        Me.cmbshowtype.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbshowtype.FormattingEnabled = True
        Me.cmbshowtype.Items.AddRange(New Object() {"NO", "ALL"})
        Me.cmbshowtype.Location = New System.Drawing.Point(417, 27)
        Me.cmbshowtype.Name = "cmbshowtype"
        Me.cmbshowtype.Size = New System.Drawing.Size(56, 23)
        Me.cmbshowtype.TabIndex = 301
        Me.cmbshowtype.Text = "ALL"
        '
        'chkcproductdetails
        '
        Me.chkcproductdetails.AutoSize = True
        Me.chkcproductdetails.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkcproductdetails.ForeColor = System.Drawing.Color.Blue
        Me.chkcproductdetails.Location = New System.Drawing.Point(183, 105)
        Me.chkcproductdetails.Name = "chkcproductdetails"
        Me.chkcproductdetails.Size = New System.Drawing.Size(167, 20)
        Me.chkcproductdetails.TabIndex = 294
        Me.chkcproductdetails.Text = "Display Product Details"
        Me.chkcproductdetails.UseVisualStyleBackColor = True
        '
        'chksale
        '
        Me.chksale.AutoSize = True
        Me.chksale.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chksale.ForeColor = System.Drawing.Color.Blue
        Me.chksale.Location = New System.Drawing.Point(184, 61)
        Me.chksale.Name = "chksale"
        Me.chksale.Size = New System.Drawing.Size(148, 20)
        Me.chksale.TabIndex = 293
        Me.chksale.Text = "Display Sale Report"
        Me.chksale.UseVisualStyleBackColor = True
        '
        'DateTimePicker1to
        '
        Me.DateTimePicker1to.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1to.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1to.Location = New System.Drawing.Point(303, 26)
        Me.DateTimePicker1to.Margin = New System.Windows.Forms.Padding(6)
        Me.DateTimePicker1to.Name = "DateTimePicker1to"
        Me.DateTimePicker1to.Size = New System.Drawing.Size(114, 26)
        Me.DateTimePicker1to.TabIndex = 180
        '
        'DateTimePicker1from
        '
        Me.DateTimePicker1from.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1from.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1from.Location = New System.Drawing.Point(183, 26)
        Me.DateTimePicker1from.Margin = New System.Windows.Forms.Padding(6)
        Me.DateTimePicker1from.Name = "DateTimePicker1from"
        Me.DateTimePicker1from.Size = New System.Drawing.Size(119, 26)
        Me.DateTimePicker1from.TabIndex = 179
        '
        'Button9
        '
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.Location = New System.Drawing.Point(272, 298)
        Me.Button9.Margin = New System.Windows.Forms.Padding(4)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(98, 33)
        Me.Button9.TabIndex = 153
        Me.Button9.Text = "&Back  . . ."
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.DarkRed
        Me.Label6.Location = New System.Drawing.Point(7, 27)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(167, 20)
        Me.Label6.TabIndex = 152
        Me.Label6.Text = "Select Date Range."
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(371, 297)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(98, 34)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "&Next  . . ."
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Crimson
        Me.Label11.Location = New System.Drawing.Point(991, 12)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(55, 16)
        Me.Label11.TabIndex = 283
        Me.Label11.Text = "No Of ."
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(1, 69)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(114, 25)
        Me.LinkLabel1.TabIndex = 255
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "RE-OPEN"
        '
        'txttotalamt
        '
        Me.txttotalamt.BackColor = System.Drawing.Color.White
        Me.txttotalamt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txttotalamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttotalamt.Location = New System.Drawing.Point(96, 15)
        Me.txttotalamt.Name = "txttotalamt"
        Me.txttotalamt.Size = New System.Drawing.Size(84, 17)
        Me.txttotalamt.TabIndex = 272
        Me.txttotalamt.Text = "0.00"
        Me.txttotalamt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txttotalbillamt
        '
        Me.txttotalbillamt.BackColor = System.Drawing.Color.White
        Me.txttotalbillamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttotalbillamt.Location = New System.Drawing.Point(836, 13)
        Me.txttotalbillamt.Name = "txttotalbillamt"
        Me.txttotalbillamt.ReadOnly = True
        Me.txttotalbillamt.Size = New System.Drawing.Size(82, 24)
        Me.txttotalbillamt.TabIndex = 271
        Me.txttotalbillamt.Text = "0.00"
        Me.txttotalbillamt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox1.Location = New System.Drawing.Point(162, 4)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(623, 19)
        Me.TextBox1.TabIndex = 244
        Me.TextBox1.TabStop = False
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.Info
        Me.GroupBox3.Controls.Add(Me.Button13)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.txtnetduesamt)
        Me.GroupBox3.Controls.Add(Me.txtcnround)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.txtround)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.txtcnfrieght)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.txtfrieght)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.txtcnadjamt)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.txtcntaxamt)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.txtcndisamt)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.txtcnamt)
        Me.GroupBox3.Controls.Add(Me.txtpaidamt)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.CheckBox1)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.txttotaladj)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.txttotaltax)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.txttotaldis)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.LinkLabel1)
        Me.GroupBox3.Controls.Add(Me.Button6)
        Me.GroupBox3.Controls.Add(Me.Button5)
        Me.GroupBox3.Controls.Add(Me.txttotalamt)
        Me.GroupBox3.Controls.Add(Me.txttotalbillamt)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.Button2)
        Me.GroupBox3.Controls.Add(Me.Button4)
        Me.GroupBox3.Controls.Add(Me.Button3)
        Me.GroupBox3.Location = New System.Drawing.Point(3, 503)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(1129, 99)
        Me.GroupBox3.TabIndex = 321
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "--"
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.Location = New System.Drawing.Point(934, 67)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(86, 30)
        Me.Button13.TabIndex = 312
        Me.Button13.Text = "&Excel"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(8, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 18)
        Me.Label1.TabIndex = 276
        Me.Label1.Text = "Total Sale :"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(713, 67)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(111, 30)
        Me.Button2.TabIndex = 274
        Me.Button2.Text = "&Print . . . ."
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(823, 67)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(112, 30)
        Me.Button4.TabIndex = 275
        Me.Button4.Text = "&Excel Index"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(1019, 67)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(107, 30)
        Me.Button3.TabIndex = 273
        Me.Button3.Text = "&Back"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.txtname)
        Me.GroupBox4.Controls.Add(Me.txtmobileno)
        Me.GroupBox4.Controls.Add(Me.txtaddressdetails)
        Me.GroupBox4.Controls.Add(Me.TextBox2)
        Me.GroupBox4.Location = New System.Drawing.Point(7, 27)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(1125, 32)
        Me.GroupBox4.TabIndex = 245
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "----"
        '
        'txtname
        '
        Me.txtname.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtname.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.txtname.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtname.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtname.FormattingEnabled = True
        Me.txtname.Location = New System.Drawing.Point(1006, 8)
        Me.txtname.Margin = New System.Windows.Forms.Padding(6)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(115, 21)
        Me.txtname.TabIndex = 290
        '
        'txtmobileno
        '
        Me.txtmobileno.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtmobileno.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtmobileno.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmobileno.Location = New System.Drawing.Point(907, 10)
        Me.txtmobileno.Name = "txtmobileno"
        Me.txtmobileno.Size = New System.Drawing.Size(96, 17)
        Me.txtmobileno.TabIndex = 276
        '
        'txtaddressdetails
        '
        Me.txtaddressdetails.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtaddressdetails.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtaddressdetails.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtaddressdetails.Location = New System.Drawing.Point(685, 10)
        Me.txtaddressdetails.Name = "txtaddressdetails"
        Me.txtaddressdetails.Size = New System.Drawing.Size(218, 17)
        Me.txtaddressdetails.TabIndex = 275
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(78, 10)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(63, 17)
        Me.TextBox2.TabIndex = 273
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.Info
        Me.GroupBox2.Controls.Add(Me.GroupBox4)
        Me.GroupBox2.Controls.Add(Me.TextBox1)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Location = New System.Drawing.Point(0, 2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1134, 60)
        Me.GroupBox2.TabIndex = 320
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "-"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(787, 11)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 20)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Date Range...."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(897, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 20)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Date."
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.Column39, Me.Column40, Me.Column44, Me.Column1, Me.Column2, Me.Column41, Me.Column45, Me.Column42, Me.Column43, Me.Column3, Me.Column8, Me.Column9})
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView1.Location = New System.Drawing.Point(3, 65)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(1127, 322)
        Me.DataGridView1.TabIndex = 1710
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Width = 80
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.HeaderText = "Inv No"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Width = 65
        '
        'DataGridViewTextBoxColumn13
        '
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn13.HeaderText = "Dues"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Width = 61
        '
        'DataGridViewTextBoxColumn14
        '
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn14.HeaderText = "Bill Amt"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Width = 90
        '
        'DataGridViewTextBoxColumn15
        '
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn15.HeaderText = "Total Paid Amt"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'Column39
        '
        Me.Column39.HeaderText = "Paid Cash"
        Me.Column39.Name = "Column39"
        Me.Column39.Width = 80
        '
        'Column40
        '
        Me.Column40.HeaderText = "Paid Online"
        Me.Column40.Name = "Column40"
        '
        'Column44
        '
        Me.Column44.HeaderText = "Receive By A/c"
        Me.Column44.Name = "Column44"
        Me.Column44.Width = 111
        '
        'Column1
        '
        Me.Column1.HeaderText = "Address Details"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 221
        '
        'Column2
        '
        Me.Column2.HeaderText = "Mobile No"
        Me.Column2.Name = "Column2"
        '
        'Column41
        '
        Me.Column41.HeaderText = "Receipt Details With Date"
        Me.Column41.Name = "Column41"
        Me.Column41.Width = 251
        '
        'Column45
        '
        Me.Column45.HeaderText = "Account Name"
        Me.Column45.Name = "Column45"
        Me.Column45.Width = 131
        '
        'Column42
        '
        Me.Column42.HeaderText = "No of Days"
        Me.Column42.Name = "Column42"
        '
        'Column43
        '
        Me.Column43.HeaderText = "Sale W/E"
        Me.Column43.Name = "Column43"
        '
        'Column3
        '
        Me.Column3.HeaderText = "Remarks"
        Me.Column3.Name = "Column3"
        '
        'Column8
        '
        Me.Column8.HeaderText = "Sale Qty"
        Me.Column8.Name = "Column8"
        '
        'Column9
        '
        Me.Column9.HeaderText = "Product Name Details"
        Me.Column9.Name = "Column9"
        Me.Column9.Width = 200
        '
        'DataGridView1productdetails
        '
        Me.DataGridView1productdetails.AllowUserToAddRows = False
        Me.DataGridView1productdetails.BackgroundColor = System.Drawing.Color.AliceBlue
        Me.DataGridView1productdetails.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1productdetails.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridView1productdetails.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1productdetails.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.DataGridViewTextBoxColumn16, Me.Column46, Me.Column47})
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1productdetails.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridView1productdetails.Location = New System.Drawing.Point(5, 384)
        Me.DataGridView1productdetails.Name = "DataGridView1productdetails"
        Me.DataGridView1productdetails.RowHeadersVisible = False
        Me.DataGridView1productdetails.Size = New System.Drawing.Size(1127, 119)
        Me.DataGridView1productdetails.TabIndex = 1711
        '
        'Column4
        '
        Me.Column4.HeaderText = "Date"
        Me.Column4.Name = "Column4"
        Me.Column4.Width = 80
        '
        'Column5
        '
        Me.Column5.HeaderText = "Inv No"
        Me.Column5.Name = "Column5"
        Me.Column5.Width = 65
        '
        'Column6
        '
        Me.Column6.HeaderText = "Produt . Qty+Free"
        Me.Column6.Name = "Column6"
        Me.Column6.Width = 400
        '
        'Column7
        '
        Me.Column7.HeaderText = "Rate"
        Me.Column7.Name = "Column7"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.HeaderText = "Dis%"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'Column46
        '
        Me.Column46.HeaderText = "Account Name"
        Me.Column46.Name = "Column46"
        Me.Column46.Width = 121
        '
        'Column47
        '
        Me.Column47.HeaderText = "Entry Type"
        Me.Column47.Name = "Column47"
        '
        'billwiseduesshort
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1308, 678)
        Me.Controls.Add(Me.DataGridView1productdetails)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.datagrideview1itemname)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "billwiseduesshort"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "billwiseduesshort"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.datagrideview1itemname, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1productdetails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
