<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class collectionreport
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
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.chkpartywise = New System.Windows.Forms.CheckBox()
        Me.CheckBox2sale = New System.Windows.Forms.CheckBox()
        Me.CheckBox1money = New System.Windows.Forms.CheckBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.DataGridView2res = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnrec = New System.Windows.Forms.Button()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DataGridView1receipt = New System.Windows.Forms.DataGridView()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.chkaccountnamepur = New System.Windows.Forms.CheckBox()
        Me.chkpurexp = New System.Windows.Forms.CheckBox()
        Me.chkexpamt = New System.Windows.Forms.CheckBox()
        Me.btnexp = New System.Windows.Forms.Button()
        Me.DateTimePicker3end = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker4start = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DataGridView1voucher = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.DataGridView1ho = New System.Windows.Forms.DataGridView()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.DataGridView2res, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1receipt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        CType(Me.DataGridView1voucher, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1ho, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(2, 32)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1100, 616)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.ComboBox1)
        Me.TabPage2.Controls.Add(Me.chkpartywise)
        Me.TabPage2.Controls.Add(Me.CheckBox2sale)
        Me.TabPage2.Controls.Add(Me.CheckBox1money)
        Me.TabPage2.Controls.Add(Me.Button6)
        Me.TabPage2.Controls.Add(Me.Button7)
        Me.TabPage2.Controls.Add(Me.Button8)
        Me.TabPage2.Controls.Add(Me.DataGridView2res)
        Me.TabPage2.Controls.Add(Me.btnrec)
        Me.TabPage2.Controls.Add(Me.DateTimePicker1)
        Me.TabPage2.Controls.Add(Me.DateTimePicker2)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.DataGridView1receipt)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1092, 587)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Receipt Information ....."
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(552, 6)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(226, 24)
        Me.ComboBox1.TabIndex = 112
        '
        'chkpartywise
        '
        Me.chkpartywise.AutoSize = True
        Me.chkpartywise.Location = New System.Drawing.Point(461, 8)
        Me.chkpartywise.Name = "chkpartywise"
        Me.chkpartywise.Size = New System.Drawing.Size(92, 20)
        Me.chkpartywise.TabIndex = 111
        Me.chkpartywise.Text = "Party Wise"
        Me.chkpartywise.UseVisualStyleBackColor = True
        '
        'CheckBox2sale
        '
        Me.CheckBox2sale.AutoSize = True
        Me.CheckBox2sale.Location = New System.Drawing.Point(963, 24)
        Me.CheckBox2sale.Name = "CheckBox2sale"
        Me.CheckBox2sale.Size = New System.Drawing.Size(105, 20)
        Me.CheckBox2sale.TabIndex = 110
        Me.CheckBox2sale.Text = "Sale Receipt"
        Me.CheckBox2sale.UseVisualStyleBackColor = True
        '
        'CheckBox1money
        '
        Me.CheckBox1money.AutoSize = True
        Me.CheckBox1money.Location = New System.Drawing.Point(963, 3)
        Me.CheckBox1money.Name = "CheckBox1money"
        Me.CheckBox1money.Size = New System.Drawing.Size(122, 20)
        Me.CheckBox1money.TabIndex = 109
        Me.CheckBox1money.Text = "Monery Receipt"
        Me.CheckBox1money.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(601, 548)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(97, 31)
        Me.Button6.TabIndex = 108
        Me.Button6.Text = "&Back"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(409, 548)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(97, 31)
        Me.Button7.TabIndex = 107
        Me.Button7.Text = "&Excel"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(505, 548)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(97, 31)
        Me.Button8.TabIndex = 106
        Me.Button8.Text = "&Print"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'DataGridView2res
        '
        Me.DataGridView2res.AllowUserToAddRows = False
        Me.DataGridView2res.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView2res.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2res.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11})
        Me.DataGridView2res.Location = New System.Drawing.Point(6, 396)
        Me.DataGridView2res.Name = "DataGridView2res"
        Me.DataGridView2res.RowHeadersVisible = False
        Me.DataGridView2res.Size = New System.Drawing.Size(248, 185)
        Me.DataGridView2res.TabIndex = 105
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.HeaderText = "Payment Type"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 121
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.HeaderText = "Rs."
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'btnrec
        '
        Me.btnrec.Location = New System.Drawing.Point(345, 4)
        Me.btnrec.Name = "btnrec"
        Me.btnrec.Size = New System.Drawing.Size(73, 28)
        Me.btnrec.TabIndex = 98
        Me.btnrec.Text = "Show"
        Me.btnrec.UseVisualStyleBackColor = True
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(216, 5)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(129, 26)
        Me.DateTimePicker1.TabIndex = 97
        Me.DateTimePicker1.Value = New Date(2025, 2, 21, 0, 0, 0, 0)
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(81, 5)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(129, 26)
        Me.DateTimePicker2.TabIndex = 96
        Me.DateTimePicker2.Value = New Date(2025, 2, 21, 0, 0, 0, 0)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 20)
        Me.Label3.TabIndex = 99
        Me.Label3.Text = "Search..."
        '
        'DataGridView1receipt
        '
        Me.DataGridView1receipt.AllowUserToAddRows = False
        Me.DataGridView1receipt.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1receipt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1receipt.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1receipt.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column8, Me.Column1, Me.Column2, Me.Column4, Me.Column5, Me.Column3, Me.Column6, Me.Column7, Me.Column9, Me.Column12})
        Me.DataGridView1receipt.Location = New System.Drawing.Point(3, 48)
        Me.DataGridView1receipt.Name = "DataGridView1receipt"
        Me.DataGridView1receipt.RowHeadersVisible = False
        Me.DataGridView1receipt.Size = New System.Drawing.Size(1078, 344)
        Me.DataGridView1receipt.TabIndex = 83
        '
        'Column8
        '
        Me.Column8.HeaderText = "Type"
        Me.Column8.Name = "Column8"
        Me.Column8.Width = 70
        '
        'Column1
        '
        Me.Column1.HeaderText = "Entry no"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 90
        '
        'Column2
        '
        Me.Column2.HeaderText = "Date"
        Me.Column2.Name = "Column2"
        '
        'Column4
        '
        Me.Column4.HeaderText = "Account Name"
        Me.Column4.Name = "Column4"
        Me.Column4.Width = 141
        '
        'Column5
        '
        Me.Column5.HeaderText = "Mobile No"
        Me.Column5.Name = "Column5"
        '
        'Column3
        '
        Me.Column3.HeaderText = "Receipt Amt"
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 111
        '
        'Column6
        '
        Me.Column6.HeaderText = "Cash"
        Me.Column6.Name = "Column6"
        Me.Column6.Width = 80
        '
        'Column7
        '
        Me.Column7.HeaderText = "Bank/Other/Card"
        Me.Column7.Name = "Column7"
        Me.Column7.Width = 121
        '
        'Column9
        '
        Me.Column9.HeaderText = "Total Collection"
        Me.Column9.Name = "Column9"
        Me.Column9.Width = 131
        '
        'Column12
        '
        Me.Column12.HeaderText = "Mode"
        Me.Column12.Name = "Column12"
        Me.Column12.Width = 121
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.ComboBox2)
        Me.TabPage1.Controls.Add(Me.chkaccountnamepur)
        Me.TabPage1.Controls.Add(Me.chkpurexp)
        Me.TabPage1.Controls.Add(Me.chkexpamt)
        Me.TabPage1.Controls.Add(Me.btnexp)
        Me.TabPage1.Controls.Add(Me.DateTimePicker3end)
        Me.TabPage1.Controls.Add(Me.DateTimePicker4start)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.DataGridView1voucher)
        Me.TabPage1.Controls.Add(Me.Button4)
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.Button5)
        Me.TabPage1.Controls.Add(Me.DataGridView1ho)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1092, 587)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Voucher Information ....."
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'ComboBox2
        '
        Me.ComboBox2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(571, 9)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(273, 24)
        Me.ComboBox2.TabIndex = 122
        '
        'chkaccountnamepur
        '
        Me.chkaccountnamepur.AutoSize = True
        Me.chkaccountnamepur.Location = New System.Drawing.Point(476, 11)
        Me.chkaccountnamepur.Name = "chkaccountnamepur"
        Me.chkaccountnamepur.Size = New System.Drawing.Size(92, 20)
        Me.chkaccountnamepur.TabIndex = 121
        Me.chkaccountnamepur.Text = "Party Wise"
        Me.chkaccountnamepur.UseVisualStyleBackColor = True
        '
        'chkpurexp
        '
        Me.chkpurexp.AutoSize = True
        Me.chkpurexp.Location = New System.Drawing.Point(964, 22)
        Me.chkpurexp.Name = "chkpurexp"
        Me.chkpurexp.Size = New System.Drawing.Size(73, 20)
        Me.chkpurexp.TabIndex = 120
        Me.chkpurexp.Text = "Pur Exp"
        Me.chkpurexp.UseVisualStyleBackColor = True
        '
        'chkexpamt
        '
        Me.chkexpamt.AutoSize = True
        Me.chkexpamt.Location = New System.Drawing.Point(964, 4)
        Me.chkexpamt.Name = "chkexpamt"
        Me.chkexpamt.Size = New System.Drawing.Size(113, 20)
        Me.chkexpamt.TabIndex = 119
        Me.chkexpamt.Text = "Expense Entry"
        Me.chkexpamt.UseVisualStyleBackColor = True
        '
        'btnexp
        '
        Me.btnexp.Location = New System.Drawing.Point(348, 5)
        Me.btnexp.Name = "btnexp"
        Me.btnexp.Size = New System.Drawing.Size(73, 28)
        Me.btnexp.TabIndex = 116
        Me.btnexp.Text = "Show"
        Me.btnexp.UseVisualStyleBackColor = True
        '
        'DateTimePicker3end
        '
        Me.DateTimePicker3end.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker3end.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker3end.Location = New System.Drawing.Point(219, 6)
        Me.DateTimePicker3end.Name = "DateTimePicker3end"
        Me.DateTimePicker3end.Size = New System.Drawing.Size(129, 26)
        Me.DateTimePicker3end.TabIndex = 115
        Me.DateTimePicker3end.Value = New Date(2025, 2, 21, 0, 0, 0, 0)
        '
        'DateTimePicker4start
        '
        Me.DateTimePicker4start.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker4start.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker4start.Location = New System.Drawing.Point(84, 6)
        Me.DateTimePicker4start.Name = "DateTimePicker4start"
        Me.DateTimePicker4start.Size = New System.Drawing.Size(129, 26)
        Me.DateTimePicker4start.TabIndex = 114
        Me.DateTimePicker4start.Value = New Date(2025, 2, 21, 0, 0, 0, 0)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(9, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 20)
        Me.Label2.TabIndex = 117
        Me.Label2.Text = "Search..."
        '
        'DataGridView1voucher
        '
        Me.DataGridView1voucher.AllowUserToAddRows = False
        Me.DataGridView1voucher.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1voucher.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1voucher.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1voucher.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14})
        Me.DataGridView1voucher.Location = New System.Drawing.Point(6, 44)
        Me.DataGridView1voucher.Name = "DataGridView1voucher"
        Me.DataGridView1voucher.RowHeadersVisible = False
        Me.DataGridView1voucher.Size = New System.Drawing.Size(1078, 349)
        Me.DataGridView1voucher.TabIndex = 113
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "Type"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 70
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "Entry no"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 90
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "Account Name"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 141
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "Mobile No"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "Voucher Amt"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 111
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "Cash"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 80
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.HeaderText = "Bank/Other/Card"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Width = 121
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.HeaderText = "Total Collection"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Width = 131
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.HeaderText = "Mode"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Width = 121
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(601, 540)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(97, 31)
        Me.Button4.TabIndex = 107
        Me.Button4.Text = "&Back"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(409, 540)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(97, 31)
        Me.Button3.TabIndex = 106
        Me.Button3.Text = "&Excel"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(505, 540)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(97, 31)
        Me.Button5.TabIndex = 105
        Me.Button5.Text = "&Print"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'DataGridView1ho
        '
        Me.DataGridView1ho.AllowUserToAddRows = False
        Me.DataGridView1ho.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView1ho.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1ho.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column10, Me.Column11})
        Me.DataGridView1ho.Location = New System.Drawing.Point(6, 396)
        Me.DataGridView1ho.Name = "DataGridView1ho"
        Me.DataGridView1ho.RowHeadersVisible = False
        Me.DataGridView1ho.Size = New System.Drawing.Size(248, 185)
        Me.DataGridView1ho.TabIndex = 104
        '
        'Column10
        '
        Me.Column10.HeaderText = "Payment Type"
        Me.Column10.Name = "Column10"
        Me.Column10.Width = 121
        '
        'Column11
        '
        Me.Column11.HeaderText = "Rs."
        Me.Column11.Name = "Column11"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(411, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(174, 24)
        Me.Label1.TabIndex = 101
        Me.Label1.Text = "  Collection Report  "
        '
        'collectionreport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LavenderBlush
        Me.ClientSize = New System.Drawing.Size(1370, 749)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "collectionreport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "collectionreport"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.DataGridView2res, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1receipt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.DataGridView1voucher, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1ho, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1receipt As System.Windows.Forms.DataGridView
    Friend WithEvents btnrec As System.Windows.Forms.Button
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1ho As System.Windows.Forms.DataGridView
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView2res As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents CheckBox2sale As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1money As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents chkpartywise As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents chkaccountnamepur As System.Windows.Forms.CheckBox
    Friend WithEvents chkpurexp As System.Windows.Forms.CheckBox
    Friend WithEvents chkexpamt As System.Windows.Forms.CheckBox
    Friend WithEvents btnexp As System.Windows.Forms.Button
    Friend WithEvents DateTimePicker3end As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker4start As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1voucher As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
