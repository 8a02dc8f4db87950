<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class saleprofitbillwise
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(saleprofitbillwise))
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewLinkColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.datefromsale = New System.Windows.Forms.DateTimePicker()
        Me.datetosale = New System.Windows.Forms.DateTimePicker()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.DataGridView1saleentry = New System.Windows.Forms.DataGridView()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.product78 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Batch78 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mrp78 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Rate78 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Qty78 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Free78 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Disper78 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Disamt78 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tax78 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.amount78 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.exp78 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.manualcode78 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.netrate78 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.natamt78 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sch78 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txtbill = New System.Windows.Forms.TextBox()
        Me.Txtcost = New System.Windows.Forms.TextBox()
        Me.txtprofit = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txtroundedoff = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtdiscountamt = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtprofitvaluepur = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtcostvalue = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtcashdis = New System.Windows.Forms.TextBox()
        Me.txtonamtsale = New System.Windows.Forms.TextBox()
        Me.txtadj = New System.Windows.Forms.TextBox()
        Me.txtfrieght = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtsalevalue = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.chkgstrayeyn = New System.Windows.Forms.ComboBox()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataGridView1saleentry, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Column8})
        Me.DataGridView1.Location = New System.Drawing.Point(2, 0)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(1109, 454)
        Me.DataGridView1.TabIndex = 0
        '
        'Column1
        '
        DataGridViewCellStyle16.Format = "dd/MM/yyyy"
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle16
        Me.Column1.HeaderText = "Date"
        Me.Column1.Name = "Column1"
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'Column2
        '
        Me.Column2.HeaderText = "Bill No"
        Me.Column2.Name = "Column2"
        Me.Column2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Column3
        '
        DataGridViewCellStyle31.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle31
        Me.Column3.HeaderText = "Name"
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 221
        '
        'Column4
        '
        Me.Column4.HeaderText = "Total Qty"
        Me.Column4.Name = "Column4"
        '
        'Column5
        '
        Me.Column5.HeaderText = "Bill Amount"
        Me.Column5.Name = "Column5"
        Me.Column5.Width = 121
        '
        'Column6
        '
        Me.Column6.HeaderText = "Cost"
        Me.Column6.Name = "Column6"
        '
        'Column7
        '
        Me.Column7.HeaderText = "Profti/Loss"
        Me.Column7.Name = "Column7"
        Me.Column7.Width = 151
        '
        'Column8
        '
        Me.Column8.HeaderText = "%"
        Me.Column8.Name = "Column8"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Silver
        Me.GroupBox1.Controls.Add(Me.chkgstrayeyn)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.datefromsale)
        Me.GroupBox1.Controls.Add(Me.datetosale)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(419, 224)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Sale Profit Bill Wise."
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(139, 150)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(139, 41)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Show"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(24, 32)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(107, 24)
        Me.Label2.TabIndex = 217
        Me.Label2.Text = "From Date"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(21, 65)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(95, 25)
        Me.Label1.TabIndex = 216
        Me.Label1.Text = "To Date"
        '
        'datefromsale
        '
        Me.datefromsale.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datefromsale.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.datefromsale.Location = New System.Drawing.Point(139, 30)
        Me.datefromsale.Margin = New System.Windows.Forms.Padding(4)
        Me.datefromsale.Name = "datefromsale"
        Me.datefromsale.Size = New System.Drawing.Size(139, 26)
        Me.datefromsale.TabIndex = 1
        '
        'datetosale
        '
        Me.datetosale.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datetosale.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.datetosale.Location = New System.Drawing.Point(139, 64)
        Me.datetosale.Margin = New System.Windows.Forms.Padding(4)
        Me.datetosale.Name = "datetosale"
        Me.datetosale.Size = New System.Drawing.Size(139, 26)
        Me.datetosale.TabIndex = 2
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(953, 454)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(75, 27)
        Me.Button7.TabIndex = 268
        Me.Button7.Text = "Win &Print"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button6.Location = New System.Drawing.Point(1027, 454)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(83, 27)
        Me.Button6.TabIndex = 267
        Me.Button6.Text = "&Excel"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button2.Location = New System.Drawing.Point(953, 481)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(159, 28)
        Me.Button2.TabIndex = 269
        Me.Button2.Text = "&Cancel"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(865, 455)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(88, 20)
        Me.LinkLabel1.TabIndex = 270
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "RE-OPEN"
        '
        'DataGridView1saleentry
        '
        Me.DataGridView1saleentry.AllowUserToAddRows = False
        Me.DataGridView1saleentry.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1saleentry.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1saleentry.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1saleentry.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column9, Me.product78, Me.Batch78, Me.mrp78, Me.Rate78, Me.Qty78, Me.Free78, Me.Disper78, Me.Disamt78, Me.tax78, Me.amount78, Me.exp78, Me.manualcode78, Me.DataGridViewTextBoxColumn44, Me.netrate78, Me.natamt78, Me.Sch78, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.Column10})
        Me.DataGridView1saleentry.Location = New System.Drawing.Point(4, 455)
        Me.DataGridView1saleentry.Name = "DataGridView1saleentry"
        Me.DataGridView1saleentry.ReadOnly = True
        Me.DataGridView1saleentry.RowHeadersVisible = False
        Me.DataGridView1saleentry.Size = New System.Drawing.Size(522, 189)
        Me.DataGridView1saleentry.TabIndex = 275
        '
        'Column9
        '
        DataGridViewCellStyle36.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Column9.DefaultCellStyle = DataGridViewCellStyle36
        Me.Column9.HeaderText = "Pur Rate"
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        '
        'product78
        '
        DataGridViewCellStyle30.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.product78.DefaultCellStyle = DataGridViewCellStyle30
        Me.product78.HeaderText = "Product Name"
        Me.product78.Name = "product78"
        Me.product78.ReadOnly = True
        Me.product78.Width = 151
        '
        'Batch78
        '
        DataGridViewCellStyle33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Batch78.DefaultCellStyle = DataGridViewCellStyle33
        Me.Batch78.HeaderText = "Batch/Code"
        Me.Batch78.Name = "Batch78"
        Me.Batch78.ReadOnly = True
        Me.Batch78.Width = 80
        '
        'mrp78
        '
        DataGridViewCellStyle37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mrp78.DefaultCellStyle = DataGridViewCellStyle37
        Me.mrp78.HeaderText = "Mrp"
        Me.mrp78.Name = "mrp78"
        Me.mrp78.ReadOnly = True
        Me.mrp78.Width = 60
        '
        'Rate78
        '
        DataGridViewCellStyle34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rate78.DefaultCellStyle = DataGridViewCellStyle34
        Me.Rate78.HeaderText = "Rate"
        Me.Rate78.Name = "Rate78"
        Me.Rate78.ReadOnly = True
        Me.Rate78.Width = 60
        '
        'Qty78
        '
        DataGridViewCellStyle35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qty78.DefaultCellStyle = DataGridViewCellStyle35
        Me.Qty78.HeaderText = "Qty"
        Me.Qty78.Name = "Qty78"
        Me.Qty78.ReadOnly = True
        Me.Qty78.Width = 50
        '
        'Free78
        '
        DataGridViewCellStyle38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Free78.DefaultCellStyle = DataGridViewCellStyle38
        Me.Free78.HeaderText = "Free"
        Me.Free78.Name = "Free78"
        Me.Free78.ReadOnly = True
        Me.Free78.Width = 60
        '
        'Disper78
        '
        DataGridViewCellStyle32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Disper78.DefaultCellStyle = DataGridViewCellStyle32
        Me.Disper78.HeaderText = "Dis%"
        Me.Disper78.Name = "Disper78"
        Me.Disper78.ReadOnly = True
        Me.Disper78.Width = 60
        '
        'Disamt78
        '
        DataGridViewCellStyle39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Disamt78.DefaultCellStyle = DataGridViewCellStyle39
        Me.Disamt78.HeaderText = "Dis.%"
        Me.Disamt78.Name = "Disamt78"
        Me.Disamt78.ReadOnly = True
        Me.Disamt78.Width = 70
        '
        'tax78
        '
        DataGridViewCellStyle40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tax78.DefaultCellStyle = DataGridViewCellStyle40
        Me.tax78.HeaderText = "Tax%"
        Me.tax78.Name = "tax78"
        Me.tax78.ReadOnly = True
        Me.tax78.Width = 88
        '
        'amount78
        '
        DataGridViewCellStyle41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.amount78.DefaultCellStyle = DataGridViewCellStyle41
        Me.amount78.HeaderText = "Amount"
        Me.amount78.Name = "amount78"
        Me.amount78.ReadOnly = True
        Me.amount78.Width = 98
        '
        'exp78
        '
        DataGridViewCellStyle42.Format = "MM/yyyy"
        DataGridViewCellStyle42.NullValue = Nothing
        Me.exp78.DefaultCellStyle = DataGridViewCellStyle42
        Me.exp78.HeaderText = "Date"
        Me.exp78.Name = "exp78"
        Me.exp78.ReadOnly = True
        '
        'manualcode78
        '
        DataGridViewCellStyle43.NullValue = "NA"
        Me.manualcode78.DefaultCellStyle = DataGridViewCellStyle43
        Me.manualcode78.HeaderText = "m. code"
        Me.manualcode78.Name = "manualcode78"
        Me.manualcode78.ReadOnly = True
        Me.manualcode78.Width = 150
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.HeaderText = "Godown"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.ReadOnly = True
        '
        'netrate78
        '
        Me.netrate78.HeaderText = "Net Rate"
        Me.netrate78.Name = "netrate78"
        Me.netrate78.ReadOnly = True
        Me.netrate78.Width = 120
        '
        'natamt78
        '
        DataGridViewCellStyle44.Format = "N2"
        DataGridViewCellStyle44.NullValue = "0"
        Me.natamt78.DefaultCellStyle = DataGridViewCellStyle44
        Me.natamt78.HeaderText = "Net Amt"
        Me.natamt78.Name = "natamt78"
        Me.natamt78.ReadOnly = True
        Me.natamt78.Width = 120
        '
        'Sch78
        '
        Me.Sch78.HeaderText = "Scheme"
        Me.Sch78.Name = "Sch78"
        Me.Sch78.ReadOnly = True
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.HeaderText = "Actrate"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.ReadOnly = True
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.HeaderText = "Dis Amt"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.ReadOnly = True
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.HeaderText = "Tax Amt"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.ReadOnly = True
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.HeaderText = "inv no"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.ReadOnly = True
        '
        'Column10
        '
        Me.Column10.HeaderText = "procode"
        Me.Column10.Name = "Column10"
        Me.Column10.ReadOnly = True
        '
        'Txtbill
        '
        Me.Txtbill.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txtbill.Location = New System.Drawing.Point(528, 455)
        Me.Txtbill.Name = "Txtbill"
        Me.Txtbill.Size = New System.Drawing.Size(118, 22)
        Me.Txtbill.TabIndex = 276
        Me.Txtbill.Text = "0.00"
        Me.Txtbill.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txtcost
        '
        Me.Txtcost.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txtcost.Location = New System.Drawing.Point(646, 455)
        Me.Txtcost.Name = "Txtcost"
        Me.Txtcost.Size = New System.Drawing.Size(99, 22)
        Me.Txtcost.TabIndex = 277
        Me.Txtcost.Text = "0.00"
        Me.Txtcost.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtprofit
        '
        Me.txtprofit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtprofit.Location = New System.Drawing.Point(745, 455)
        Me.txtprofit.Name = "txtprofit"
        Me.txtprofit.Size = New System.Drawing.Size(118, 22)
        Me.txtprofit.TabIndex = 278
        Me.txtprofit.Text = "0.00"
        Me.txtprofit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GroupBox3.Controls.Add(Me.txtroundedoff)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.txtdiscountamt)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.txtprofitvaluepur)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.txtcostvalue)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.txtcashdis)
        Me.GroupBox3.Controls.Add(Me.txtonamtsale)
        Me.GroupBox3.Controls.Add(Me.txtadj)
        Me.GroupBox3.Controls.Add(Me.txtfrieght)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.txtsalevalue)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Location = New System.Drawing.Point(532, 481)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(331, 197)
        Me.GroupBox3.TabIndex = 281
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Net Profit Amt . . . . "
        '
        'txtroundedoff
        '
        Me.txtroundedoff.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtroundedoff.Location = New System.Drawing.Point(293, 102)
        Me.txtroundedoff.Name = "txtroundedoff"
        Me.txtroundedoff.ReadOnly = True
        Me.txtroundedoff.Size = New System.Drawing.Size(27, 22)
        Me.txtroundedoff.TabIndex = 298
        Me.txtroundedoff.Text = "0.00"
        Me.txtroundedoff.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(254, 105)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(44, 16)
        Me.Label11.TabIndex = 297
        Me.Label11.Text = "R.off."
        '
        'txtdiscountamt
        '
        Me.txtdiscountamt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtdiscountamt.Location = New System.Drawing.Point(187, 36)
        Me.txtdiscountamt.Name = "txtdiscountamt"
        Me.txtdiscountamt.ReadOnly = True
        Me.txtdiscountamt.Size = New System.Drawing.Size(133, 22)
        Me.txtdiscountamt.TabIndex = 296
        Me.txtdiscountamt.Text = "0.00"
        Me.txtdiscountamt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(7, 38)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(202, 16)
        Me.Label10.TabIndex = 295
        Me.Label10.Text = "Discount Amt.........................."
        '
        'txtprofitvaluepur
        '
        Me.txtprofitvaluepur.BackColor = System.Drawing.Color.Lime
        Me.txtprofitvaluepur.Location = New System.Drawing.Point(187, 171)
        Me.txtprofitvaluepur.Name = "txtprofitvaluepur"
        Me.txtprofitvaluepur.ReadOnly = True
        Me.txtprofitvaluepur.Size = New System.Drawing.Size(133, 22)
        Me.txtprofitvaluepur.TabIndex = 294
        Me.txtprofitvaluepur.Text = "0.00"
        Me.txtprofitvaluepur.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(9, 174)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(181, 16)
        Me.Label9.TabIndex = 293
        Me.Label9.Text = "Profit Value With out Tax."
        '
        'txtcostvalue
        '
        Me.txtcostvalue.BackColor = System.Drawing.Color.White
        Me.txtcostvalue.Location = New System.Drawing.Point(187, 148)
        Me.txtcostvalue.Name = "txtcostvalue"
        Me.txtcostvalue.ReadOnly = True
        Me.txtcostvalue.Size = New System.Drawing.Size(133, 22)
        Me.txtcostvalue.TabIndex = 292
        Me.txtcostvalue.Text = "0.00"
        Me.txtcostvalue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(9, 151)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(176, 16)
        Me.Label8.TabIndex = 291
        Me.Label8.Text = "Cost Value With out Tax."
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(9, 108)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(164, 16)
        Me.Label7.TabIndex = 290
        Me.Label7.Text = "Cash Dis Amt................"
        '
        'txtcashdis
        '
        Me.txtcashdis.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtcashdis.Location = New System.Drawing.Point(187, 102)
        Me.txtcashdis.Name = "txtcashdis"
        Me.txtcashdis.ReadOnly = True
        Me.txtcashdis.Size = New System.Drawing.Size(64, 22)
        Me.txtcashdis.TabIndex = 289
        Me.txtcashdis.Text = "0.00"
        Me.txtcashdis.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtonamtsale
        '
        Me.txtonamtsale.BackColor = System.Drawing.Color.White
        Me.txtonamtsale.Location = New System.Drawing.Point(187, 125)
        Me.txtonamtsale.Name = "txtonamtsale"
        Me.txtonamtsale.ReadOnly = True
        Me.txtonamtsale.Size = New System.Drawing.Size(133, 22)
        Me.txtonamtsale.TabIndex = 288
        Me.txtonamtsale.Text = "0.00"
        Me.txtonamtsale.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtadj
        '
        Me.txtadj.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtadj.Location = New System.Drawing.Point(187, 80)
        Me.txtadj.Name = "txtadj"
        Me.txtadj.ReadOnly = True
        Me.txtadj.Size = New System.Drawing.Size(133, 22)
        Me.txtadj.TabIndex = 287
        Me.txtadj.Text = "0.00"
        Me.txtadj.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtfrieght
        '
        Me.txtfrieght.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtfrieght.Location = New System.Drawing.Point(187, 58)
        Me.txtfrieght.Name = "txtfrieght"
        Me.txtfrieght.ReadOnly = True
        Me.txtfrieght.Size = New System.Drawing.Size(133, 22)
        Me.txtfrieght.TabIndex = 286
        Me.txtfrieght.Text = "0.00"
        Me.txtfrieght.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(7, 128)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(175, 16)
        Me.Label6.TabIndex = 285
        Me.Label6.Text = "On Amount With out Tax."
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(7, 84)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(168, 16)
        Me.Label5.TabIndex = 284
        Me.Label5.Text = "Adjustment ...................."
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(7, 60)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(164, 16)
        Me.Label4.TabIndex = 283
        Me.Label4.Text = "Frieght .........................."
        '
        'txtsalevalue
        '
        Me.txtsalevalue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtsalevalue.Location = New System.Drawing.Point(187, 13)
        Me.txtsalevalue.Name = "txtsalevalue"
        Me.txtsalevalue.ReadOnly = True
        Me.txtsalevalue.Size = New System.Drawing.Size(133, 22)
        Me.txtsalevalue.TabIndex = 282
        Me.txtsalevalue.Text = "0.00"
        Me.txtsalevalue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(7, 16)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(185, 16)
        Me.Label3.TabIndex = 218
        Me.Label3.Text = "Sale Values With out Tax."
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(24, 97)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(204, 20)
        Me.Label12.TabIndex = 219
        Me.Label12.Text = "Bill Show WithOut Gst Rate"
        '
        'chkgstrayeyn
        '
        Me.chkgstrayeyn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkgstrayeyn.FormattingEnabled = True
        Me.chkgstrayeyn.Location = New System.Drawing.Point(228, 95)
        Me.chkgstrayeyn.Name = "chkgstrayeyn"
        Me.chkgstrayeyn.Size = New System.Drawing.Size(50, 24)
        Me.chkgstrayeyn.TabIndex = 220
        Me.chkgstrayeyn.Text = "N"
        '
        'saleprofitbillwise
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1370, 749)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.txtprofit)
        Me.Controls.Add(Me.Txtcost)
        Me.Controls.Add(Me.Txtbill)
        Me.Controls.Add(Me.DataGridView1saleentry)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.DataGridView1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "saleprofitbillwise"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "saleprofitbillwise"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DataGridView1saleentry, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents datefromsale As System.Windows.Forms.DateTimePicker
    Friend WithEvents datetosale As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView1saleentry As System.Windows.Forms.DataGridView
    Friend WithEvents Txtbill As System.Windows.Forms.TextBox
    Friend WithEvents Txtcost As System.Windows.Forms.TextBox
    Friend WithEvents txtprofit As System.Windows.Forms.TextBox
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents product78 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Batch78 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mrp78 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rate78 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Qty78 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Free78 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Disper78 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Disamt78 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tax78 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents amount78 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents exp78 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents manualcode78 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents netrate78 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents natamt78 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sch78 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn48 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtcashdis As System.Windows.Forms.TextBox
    Friend WithEvents txtonamtsale As System.Windows.Forms.TextBox
    Friend WithEvents txtadj As System.Windows.Forms.TextBox
    Friend WithEvents txtfrieght As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtsalevalue As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtprofitvaluepur As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtcostvalue As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtdiscountamt As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtroundedoff As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents chkgstrayeyn As System.Windows.Forms.ComboBox
End Class
