<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class gstr1ontımehospital
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(gstr1ontımehospital))
        Me.DataGridView1b2b = New System.Windows.Forms.DataGridView
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column22 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label1 = New System.Windows.Forms.Label
        Me.DataGridView2b2cl = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label2 = New System.Windows.Forms.Label
        Me.DataGridView3b2cs = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column23 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column45 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column46 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column47 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label3 = New System.Windows.Forms.Label
        Me.DataGridView1hsn = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column24 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column25 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column26 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column27 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column28 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column29 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column31 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column32 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column33 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column34 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column35 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column36 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column30 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column37 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column38 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column39 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column40 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column41 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column42 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column43 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column44 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column53 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column54 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column55 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column48 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column49 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column50 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column51 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column52 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label4 = New System.Windows.Forms.Label
        Me.Button26 = New System.Windows.Forms.Button
        Me.Button25 = New System.Windows.Forms.Button
        Me.Label7igst = New System.Windows.Forms.Label
        Me.Label6UNREG = New System.Windows.Forms.Label
        Me.Label5REG = New System.Windows.Forms.Label
        Me.txt28 = New System.Windows.Forms.TextBox
        Me.txt18 = New System.Windows.Forms.TextBox
        Me.txt12 = New System.Windows.Forms.TextBox
        Me.txt5 = New System.Windows.Forms.TextBox
        Me.picwatch1 = New System.Windows.Forms.PictureBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.DataGridView1docs = New System.Windows.Forms.DataGridView
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridView1exemp = New System.Windows.Forms.DataGridView
        Me.Column18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column21 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column56 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column57 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column58 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label6 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        CType(Me.DataGridView1b2b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2b2cl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3b2cs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1hsn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picwatch1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1docs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1exemp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'DataGridView1b2b
        Me.DataGridView1b2b.AllowUserToAddRows = False
        Me.DataGridView1b2b.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridView1b2b.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1b2b.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column12, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column22, Me.Column7, Me.Column8, Me.Column9, Me.Column10, Me.Column11})
        Me.DataGridView1b2b.Location = New System.Drawing.Point(1, 58)
        Me.DataGridView1b2b.Name = "DataGridView1b2b"
        Me.DataGridView1b2b.RowHeadersVisible = False
        Me.DataGridView1b2b.Size = New System.Drawing.Size(773, 263)
        Me.DataGridView1b2b.TabIndex = 1
        'Column1
        Me.Column1.HeaderText = "GSTIN/UIN of Recipient"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 151
        'Column12
        Me.Column12.HeaderText = "Recever Name"
        Me.Column12.Name = "Column12"
        Me.Column12.Width = 121
        'Column2
        Me.Column2.HeaderText = "Invoice Number"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 151
        'Column3
        DataGridViewCellStyle1.Format = "dd/MM/yyyy"
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle1
        Me.Column3.HeaderText = "Invoice date"
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 141
        'Column4
        Me.Column4.HeaderText = "Invoice Value"
        Me.Column4.Name = "Column4"
        Me.Column4.Width = 141
        'Column5
        Me.Column5.HeaderText = "Place Of Supply"
        Me.Column5.Name = "Column5"
        Me.Column5.Width = 141
        'Column6
        Me.Column6.HeaderText = "Reverse Charge"
        Me.Column6.Name = "Column6"
        Me.Column6.Width = 111
        'Column22
        Me.Column22.HeaderText = "Applicable % of Tax Rate"
        Me.Column22.Name = "Column22"
        'Column7
        Me.Column7.HeaderText = "Invoice Type"
        Me.Column7.Name = "Column7"
        'Column8
        Me.Column8.HeaderText = "E-Commerce GSTIN"
        Me.Column8.Name = "Column8"
        Me.Column8.Width = 151
        'Column9
        Me.Column9.HeaderText = "Rate"
        Me.Column9.Name = "Column9"
        Me.Column9.Width = 50
        'Column10
        Me.Column10.HeaderText = "Taxable Value"
        Me.Column10.Name = "Column10"
        'Column11
        Me.Column11.HeaderText = "Cess Amount"
        Me.Column11.Name = "Column11"
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Yellow
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 37)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 20)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "1 B2B"
        'DataGridView2b2cl
        Me.DataGridView2b2cl.AllowUserToAddRows = False
        Me.DataGridView2b2cl.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridView2b2cl.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2b2cl.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8})
        Me.DataGridView2b2cl.Location = New System.Drawing.Point(780, 59)
        Me.DataGridView2b2cl.Name = "DataGridView2b2cl"
        Me.DataGridView2b2cl.RowHeadersVisible = False
        Me.DataGridView2b2cl.Size = New System.Drawing.Size(438, 262)
        Me.DataGridView2b2cl.TabIndex = 3
        'DataGridViewTextBoxColumn1
        Me.DataGridViewTextBoxColumn1.HeaderText = "Invoice Number"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 151
        'DataGridViewTextBoxColumn2
        DataGridViewCellStyle2.Format = "dd/MM/yyyy"
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn2.HeaderText = "Invoice date"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 141
        'DataGridViewTextBoxColumn3
        Me.DataGridViewTextBoxColumn3.HeaderText = "Invoice Value"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 141
        'DataGridViewTextBoxColumn4
        Me.DataGridViewTextBoxColumn4.HeaderText = "Place Of Supply"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 141
        'DataGridViewTextBoxColumn5
        Me.DataGridViewTextBoxColumn5.HeaderText = "Rate"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 50
        'DataGridViewTextBoxColumn6
        Me.DataGridViewTextBoxColumn6.HeaderText = "Taxable Value"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        'DataGridViewTextBoxColumn7
        Me.DataGridViewTextBoxColumn7.HeaderText = "Cess Amount"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        'DataGridViewTextBoxColumn8
        Me.DataGridViewTextBoxColumn8.HeaderText = "E-Commerce GSTIN"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 151
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Yellow
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(780, 37)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 20)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "2 B2CL"
        'DataGridView3b2cs
        Me.DataGridView3b2cs.AllowUserToAddRows = False
        Me.DataGridView3b2cs.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridView3b2cs.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3b2cs.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.Column23, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.Column45, Me.Column46, Me.Column47})
        Me.DataGridView3b2cs.Location = New System.Drawing.Point(1, 345)
        Me.DataGridView3b2cs.Name = "DataGridView3b2cs"
        Me.DataGridView3b2cs.RowHeadersVisible = False
        Me.DataGridView3b2cs.Size = New System.Drawing.Size(773, 120)
        Me.DataGridView3b2cs.TabIndex = 5
        'DataGridViewTextBoxColumn9
        Me.DataGridViewTextBoxColumn9.HeaderText = "Type"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        'DataGridViewTextBoxColumn10
        Me.DataGridViewTextBoxColumn10.HeaderText = "Place Of Supply"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 141
        'Column23
        Me.Column23.HeaderText = "Applicable % Of Tax Rate"
        Me.Column23.Name = "Column23"
        Me.Column23.Width = 110
        'DataGridViewTextBoxColumn11
        Me.DataGridViewTextBoxColumn11.HeaderText = "Rate"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Width = 50
        'DataGridViewTextBoxColumn12
        Me.DataGridViewTextBoxColumn12.HeaderText = "Taxable Value"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        'DataGridViewTextBoxColumn13
        Me.DataGridViewTextBoxColumn13.HeaderText = "Cess Amount"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        'DataGridViewTextBoxColumn14
        Me.DataGridViewTextBoxColumn14.HeaderText = "E-Commerce GSTIN"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Width = 151
        'Column45
        Me.Column45.HeaderText = "Bill Sale"
        Me.Column45.Name = "Column45"
        'Column46
        Me.Column46.HeaderText = "Bill Resturn"
        Me.Column46.Name = "Column46"
        'Column47
        Me.Column47.HeaderText = "Extra Cn"
        Me.Column47.Name = "Column47"
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Yellow
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(3, 323)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 20)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "3 B2CS"
        'DataGridView1hsn
        Me.DataGridView1hsn.AllowUserToAddRows = False
        Me.DataGridView1hsn.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1hsn.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.Column24, Me.Column25, Me.Column26, Me.Column27, Me.Column28, Me.Column29, Me.Column31, Me.Column32, Me.Column33, Me.Column34, Me.Column35, Me.Column36, Me.Column30, Me.Column37, Me.Column38, Me.Column39, Me.Column40, Me.Column41, Me.Column42, Me.Column43, Me.Column44, Me.Column53, Me.Column54, Me.Column55, Me.Column48, Me.Column49, Me.Column50, Me.Column51, Me.Column52})
        Me.DataGridView1hsn.Location = New System.Drawing.Point(780, 345)
        Me.DataGridView1hsn.Name = "DataGridView1hsn"
        Me.DataGridView1hsn.Size = New System.Drawing.Size(438, 120)
        Me.DataGridView1hsn.TabIndex = 219
        'DataGridViewTextBoxColumn15
        Me.DataGridViewTextBoxColumn15.HeaderText = "HSN CODE"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Width = 200
        'DataGridViewTextBoxColumn16
        Me.DataGridViewTextBoxColumn16.HeaderText = "DECRIPTION"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        'DataGridViewTextBoxColumn17
        Me.DataGridViewTextBoxColumn17.HeaderText = "UQC"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        'DataGridViewTextBoxColumn18
        Me.DataGridViewTextBoxColumn18.HeaderText = "Total Qty"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        'DataGridViewTextBoxColumn19
        Me.DataGridViewTextBoxColumn19.HeaderText = "Total Value"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        'DataGridViewTextBoxColumn20
        Me.DataGridViewTextBoxColumn20.HeaderText = "Taxable Value"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        'DataGridViewTextBoxColumn21
        Me.DataGridViewTextBoxColumn21.HeaderText = "Integrated Tax Amount"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.Width = 141
        'DataGridViewTextBoxColumn22
        Me.DataGridViewTextBoxColumn22.HeaderText = "Central Tax Amount"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.Width = 131
        'DataGridViewTextBoxColumn23
        Me.DataGridViewTextBoxColumn23.HeaderText = "State/UT Tax Amount"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.Width = 141
        'DataGridViewTextBoxColumn24
        Me.DataGridViewTextBoxColumn24.HeaderText = "Cess Amount"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        'Column24
        Me.Column24.HeaderText = "Rate"
        Me.Column24.Name = "Column24"
        'Column25
        Me.Column25.HeaderText = "GST0%"
        Me.Column25.Name = "Column25"
        'Column26
        Me.Column26.HeaderText = "GST5%"
        Me.Column26.Name = "Column26"
        'Column27
        Me.Column27.HeaderText = "GST12%"
        Me.Column27.Name = "Column27"
        'Column28
        Me.Column28.HeaderText = "GST18%"
        Me.Column28.Name = "Column28"
        'Column29
        Me.Column29.HeaderText = "GST28%"
        Me.Column29.Name = "Column29"
        'Column31
        Me.Column31.HeaderText = "IGST0%"
        Me.Column31.Name = "Column31"
        'Column32
        Me.Column32.HeaderText = "IGST5%"
        Me.Column32.Name = "Column32"
        'Column33
        Me.Column33.HeaderText = "IGST12%"
        Me.Column33.Name = "Column33"
        'Column34
        Me.Column34.HeaderText = "IGST18%"
        Me.Column34.Name = "Column34"
        'Column35
        Me.Column35.HeaderText = "IGST28%"
        Me.Column35.Name = "Column35"
        'Column36
        Me.Column36.HeaderText = "PROCODE"
        Me.Column36.Name = "Column36"
        'Column30
        Me.Column30.HeaderText = "QTY CN"
        Me.Column30.Name = "Column30"
        'Column37
        Me.Column37.HeaderText = "NET AMT CN"
        Me.Column37.Name = "Column37"
        'Column38
        Me.Column38.HeaderText = "TAXABLE CN"
        Me.Column38.Name = "Column38"
        'Column39
        Me.Column39.HeaderText = "GST AMT CN"
        Me.Column39.Name = "Column39"
        'Column40
        Me.Column40.HeaderText = "GST0 CN"
        Me.Column40.Name = "Column40"
        'Column41
        Me.Column41.HeaderText = "GST5 CN"
        Me.Column41.Name = "Column41"
        'Column42
        Me.Column42.HeaderText = "GST12 CN"
        Me.Column42.Name = "Column42"
        'Column43
        Me.Column43.HeaderText = "GST18 CN"
        Me.Column43.Name = "Column43"
        'Column44
        Me.Column44.HeaderText = "GST 28 CN"
        Me.Column44.Name = "Column44"
        'Column53
        Me.Column53.HeaderText = "Tot Qty EX.CN"
        Me.Column53.Name = "Column53"
        Me.Column53.Width = 111
        'Column54
        Me.Column54.HeaderText = "NET AMT EX.CN"
        Me.Column54.Name = "Column54"
        Me.Column54.Width = 111
        'Column55
        Me.Column55.HeaderText = "TAXABLE AMT EX.CN"
        Me.Column55.Name = "Column55"
        Me.Column55.Width = 121
        'Column48
        Me.Column48.HeaderText = "GST 0 EX.CN"
        Me.Column48.Name = "Column48"
        'Column49
        Me.Column49.HeaderText = "GST 5 EX.CN"
        Me.Column49.Name = "Column49"
        'Column50
        Me.Column50.HeaderText = "GST 12 EX.CN"
        Me.Column50.Name = "Column50"
        'Column51
        Me.Column51.HeaderText = "GST 18 EX.CN"
        Me.Column51.Name = "Column51"
        'Column52
        Me.Column52.HeaderText = "GST 28 EX.CN"
        Me.Column52.Name = "Column52"
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Yellow
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(780, 323)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(116, 20)
        Me.Label4.TabIndex = 220
        Me.Label4.Text = "4 HSN CODE"
        'Button26
        Me.Button26.Location = New System.Drawing.Point(257, 8)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(80, 44)
        Me.Button26.TabIndex = 520
        Me.Button26.Text = "Excel"
        Me.Button26.UseVisualStyleBackColor = True
        'Button25
        Me.Button25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button25.Location = New System.Drawing.Point(165, 8)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(86, 44)
        Me.Button25.TabIndex = 519
        Me.Button25.Text = "Show"
        Me.Button25.UseVisualStyleBackColor = True
        'Label7igst
        Me.Label7igst.AutoSize = True
        Me.Label7igst.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7igst.ForeColor = System.Drawing.Color.Gray
        Me.Label7igst.Location = New System.Drawing.Point(1345, 48)
        Me.Label7igst.Name = "Label7igst"
        Me.Label7igst.Size = New System.Drawing.Size(13, 20)
        Me.Label7igst.TabIndex = 524
        Me.Label7igst.Text = "i"
        'Label6UNREG
        Me.Label6UNREG.AutoSize = True
        Me.Label6UNREG.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6UNREG.ForeColor = System.Drawing.Color.Gray
        Me.Label6UNREG.Location = New System.Drawing.Point(1339, 28)
        Me.Label6UNREG.Name = "Label6UNREG"
        Me.Label6UNREG.Size = New System.Drawing.Size(22, 20)
        Me.Label6UNREG.TabIndex = 523
        Me.Label6UNREG.Text = "R"
        'Label5REG
        Me.Label5REG.AutoSize = True
        Me.Label5REG.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5REG.ForeColor = System.Drawing.Color.Gray
        Me.Label5REG.Location = New System.Drawing.Point(1339, 8)
        Me.Label5REG.Name = "Label5REG"
        Me.Label5REG.Size = New System.Drawing.Size(19, 20)
        Me.Label5REG.TabIndex = 522
        Me.Label5REG.Text = "T"
        'txt28
        Me.txt28.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txt28.Location = New System.Drawing.Point(1328, 131)
        Me.txt28.Name = "txt28"
        Me.txt28.ReadOnly = True
        Me.txt28.Size = New System.Drawing.Size(33, 20)
        Me.txt28.TabIndex = 529
        Me.txt28.Text = "28"
        'txt18
        Me.txt18.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txt18.Location = New System.Drawing.Point(1328, 111)
        Me.txt18.Name = "txt18"
        Me.txt18.ReadOnly = True
        Me.txt18.Size = New System.Drawing.Size(33, 20)
        Me.txt18.TabIndex = 528
        Me.txt18.Text = "18"
        'txt12
        Me.txt12.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txt12.Location = New System.Drawing.Point(1328, 91)
        Me.txt12.Name = "txt12"
        Me.txt12.ReadOnly = True
        Me.txt12.Size = New System.Drawing.Size(33, 20)
        Me.txt12.TabIndex = 527
        Me.txt12.Text = "12"
        'txt5
        Me.txt5.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txt5.Location = New System.Drawing.Point(1328, 71)
        Me.txt5.Name = "txt5"
        Me.txt5.ReadOnly = True
        Me.txt5.Size = New System.Drawing.Size(33, 20)
        Me.txt5.TabIndex = 526
        Me.txt5.Text = "5"
        'picwatch1
        Me.picwatch1.Image = CType(resources.GetObject("picwatch1.Image"), System.Drawing.Image)
        Me.picwatch1.Location = New System.Drawing.Point(682, 279)
        Me.picwatch1.Name = "picwatch1"
        Me.picwatch1.Size = New System.Drawing.Size(204, 186)
        Me.picwatch1.TabIndex = 521
        Me.picwatch1.TabStop = False
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Yellow
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(1, 467)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(74, 20)
        Me.Label5.TabIndex = 530
        Me.Label5.Text = "5.DOCS"
        'DataGridView1docs
        Me.DataGridView1docs.AllowUserToAddRows = False
        Me.DataGridView1docs.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridView1docs.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1docs.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column13, Me.Column14, Me.Column15, Me.Column16, Me.Column17})
        Me.DataGridView1docs.Location = New System.Drawing.Point(1, 487)
        Me.DataGridView1docs.Name = "DataGridView1docs"
        Me.DataGridView1docs.RowHeadersVisible = False
        Me.DataGridView1docs.Size = New System.Drawing.Size(538, 145)
        Me.DataGridView1docs.TabIndex = 531
        'Column13
        Me.Column13.HeaderText = "Nature Of Document"
        Me.Column13.Name = "Column13"
        Me.Column13.Width = 201
        'Column14
        Me.Column14.HeaderText = "Sr.No.Form"
        Me.Column14.Name = "Column14"
        Me.Column14.Width = 80
        'Column15
        Me.Column15.HeaderText = "Sr.No.To"
        Me.Column15.Name = "Column15"
        Me.Column15.Width = 70
        'Column16
        Me.Column16.HeaderText = "Total Number"
        Me.Column16.Name = "Column16"
        'Column17
        Me.Column17.HeaderText = "Cancelled"
        Me.Column17.Name = "Column17"
        Me.Column17.Width = 80
        'DataGridView1exemp
        Me.DataGridView1exemp.AllowUserToAddRows = False
        Me.DataGridView1exemp.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridView1exemp.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1exemp.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column18, Me.Column19, Me.Column20, Me.Column21, Me.Column56, Me.Column57, Me.Column58})
        Me.DataGridView1exemp.Location = New System.Drawing.Point(542, 487)
        Me.DataGridView1exemp.Name = "DataGridView1exemp"
        Me.DataGridView1exemp.RowHeadersVisible = False
        Me.DataGridView1exemp.Size = New System.Drawing.Size(676, 145)
        Me.DataGridView1exemp.TabIndex = 532
        'Column18
        Me.Column18.HeaderText = "Disscription"
        Me.Column18.Name = "Column18"
        Me.Column18.Width = 211
        'Column19
        Me.Column19.HeaderText = "Nil Rates supplies"
        Me.Column19.Name = "Column19"
        Me.Column19.Width = 151
        'Column20
        Me.Column20.HeaderText = "Exempted(other than nil rated/non GST supply)"
        Me.Column20.Name = "Column20"
        Me.Column20.Width = 151
        'Column21
        Me.Column21.HeaderText = "Non-GST Supplies"
        Me.Column21.Name = "Column21"
        Me.Column21.Width = 151
        'Column56
        Me.Column56.HeaderText = "BILL CN"
        Me.Column56.Name = "Column56"
        'Column57
        Me.Column57.HeaderText = "EX CN"
        Me.Column57.Name = "Column57"
        'Column58
        Me.Column58.HeaderText = "SALE BILL"
        Me.Column58.Name = "Column58"
        'Label6
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Yellow
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(543, 466)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(85, 20)
        Me.Label6.TabIndex = 533
        Me.Label6.Text = "6.EXEMP"
        'Button1
        Me.Button1.Location = New System.Drawing.Point(341, 8)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(91, 44)
        Me.Button1.TabIndex = 534
        Me.Button1.Text = "GST PORTAL"
        Me.Button1.UseVisualStyleBackColor = True
        'gstr1ontımehospital
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1366, 745)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.DataGridView1exemp)
        Me.Controls.Add(Me.DataGridView1docs)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txt28)
        Me.Controls.Add(Me.txt18)
        Me.Controls.Add(Me.txt12)
        Me.Controls.Add(Me.txt5)
        Me.Controls.Add(Me.Label7igst)
        Me.Controls.Add(Me.Label6UNREG)
        Me.Controls.Add(Me.Label5REG)
        Me.Controls.Add(Me.picwatch1)
        Me.Controls.Add(Me.Button26)
        Me.Controls.Add(Me.Button25)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.DataGridView1hsn)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DataGridView3b2cs)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DataGridView2b2cl)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DataGridView1b2b)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "gstr1ontımehospital"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "gstr1ontıme( H / RETAIL PHARMA )"
        CType(Me.DataGridView1b2b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2b2cl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3b2cs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1hsn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picwatch1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1docs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1exemp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1b2b As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DataGridView2b2cl As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DataGridView3b2cs As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1hsn As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column53 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column54 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column55 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column48 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column49 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column51 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column52 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents txt28 As System.Windows.Forms.TextBox
    Friend WithEvents txt18 As System.Windows.Forms.TextBox
    Friend WithEvents txt12 As System.Windows.Forms.TextBox
    Friend WithEvents txt5 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1docs As System.Windows.Forms.DataGridView
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView1exemp As System.Windows.Forms.DataGridView
    Friend WithEvents Column18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column56 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column57 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column58 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
