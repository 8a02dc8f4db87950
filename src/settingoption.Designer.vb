<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class settingoption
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
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.btnsave = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Btndone1 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DataGridView1parammeterdetail = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cmbtestname = New System.Windows.Forms.ComboBox()
        Me.txtidno = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.cmbtestnameedit = New System.Windows.Forms.ComboBox()
        Me.txttestidedit = New System.Windows.Forms.TextBox()
        Me.nameoftest = New System.Windows.Forms.Label()
        Me.idno = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.BTNDELETE = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.BTNEDIT = New System.Windows.Forms.Button()
        Me.btndone = New System.Windows.Forms.Button()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataGridView1parammeterdetail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(3, 3)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(941, 634)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.btnsave)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.Btndone1)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 27)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TabPage1.Size = New System.Drawing.Size(933, 603)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Patho Setting"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'btnsave
        '
        Me.btnsave.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnsave.Location = New System.Drawing.Point(364, 514)
        Me.btnsave.Margin = New System.Windows.Forms.Padding(4)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(146, 44)
        Me.btnsave.TabIndex = 16
        Me.btnsave.Text = "Save"
        Me.btnsave.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button2.Location = New System.Drawing.Point(725, 514)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(146, 44)
        Me.Button2.TabIndex = 15
        Me.Button2.Text = "Cancel"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Btndone1
        '
        Me.Btndone1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Btndone1.Location = New System.Drawing.Point(156, 514)
        Me.Btndone1.Margin = New System.Windows.Forms.Padding(4)
        Me.Btndone1.Name = "Btndone1"
        Me.Btndone1.Size = New System.Drawing.Size(159, 44)
        Me.Btndone1.TabIndex = 14
        Me.Btndone1.Text = "Edit & Save"
        Me.Btndone1.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Gray
        Me.GroupBox1.Controls.Add(Me.DataGridView1parammeterdetail)
        Me.GroupBox1.Controls.Add(Me.cmbtestname)
        Me.GroupBox1.Controls.Add(Me.txtidno)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.cmbtestnameedit)
        Me.GroupBox1.Controls.Add(Me.txttestidedit)
        Me.GroupBox1.Controls.Add(Me.nameoftest)
        Me.GroupBox1.Controls.Add(Me.idno)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(8, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(863, 500)
        Me.GroupBox1.TabIndex = 13
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Change Name"
        '
        'DataGridView1parammeterdetail
        '
        Me.DataGridView1parammeterdetail.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Sunken
        Me.DataGridView1parammeterdetail.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1parammeterdetail.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1})
        Me.DataGridView1parammeterdetail.Location = New System.Drawing.Point(147, 88)
        Me.DataGridView1parammeterdetail.Name = "DataGridView1parammeterdetail"
        Me.DataGridView1parammeterdetail.RowHeadersVisible = False
        Me.DataGridView1parammeterdetail.Size = New System.Drawing.Size(355, 406)
        Me.DataGridView1parammeterdetail.TabIndex = 2
        '
        'Column1
        '
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle24
        Me.Column1.HeaderText = "Click and Type Parameter Name"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 350
        '
        'cmbtestname
        '
        Me.cmbtestname.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbtestname.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbtestname.FormattingEnabled = True
        Me.cmbtestname.Location = New System.Drawing.Point(148, 57)
        Me.cmbtestname.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbtestname.Name = "cmbtestname"
        Me.cmbtestname.Size = New System.Drawing.Size(354, 24)
        Me.cmbtestname.TabIndex = 1
        '
        'txtidno
        '
        Me.txtidno.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtidno.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtidno.Location = New System.Drawing.Point(616, 59)
        Me.txtidno.Margin = New System.Windows.Forms.Padding(4)
        Me.txtidno.Name = "txtidno"
        Me.txtidno.ReadOnly = True
        Me.txtidno.Size = New System.Drawing.Size(45, 22)
        Me.txtidno.TabIndex = 75
        Me.txtidno.TabStop = False
        Me.txtidno.Text = "0"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(21, 57)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(119, 20)
        Me.Label2.TabIndex = 74
        Me.Label2.Text = "Name Of Test  :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(547, 60)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 20)
        Me.Label3.TabIndex = 73
        Me.Label3.Text = "ID NO :"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox2.Controls.Add(Me.Button6)
        Me.GroupBox2.Location = New System.Drawing.Point(666, 13)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(191, 84)
        Me.GroupBox2.TabIndex = 71
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "-"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(16, 22)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(156, 42)
        Me.Button6.TabIndex = 44
        Me.Button6.Text = "Edit"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'cmbtestnameedit
        '
        Me.cmbtestnameedit.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbtestnameedit.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbtestnameedit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbtestnameedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbtestnameedit.FormattingEnabled = True
        Me.cmbtestnameedit.Location = New System.Drawing.Point(148, 26)
        Me.cmbtestnameedit.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbtestnameedit.Name = "cmbtestnameedit"
        Me.cmbtestnameedit.Size = New System.Drawing.Size(354, 24)
        Me.cmbtestnameedit.TabIndex = 1
        '
        'txttestidedit
        '
        Me.txttestidedit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txttestidedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttestidedit.Location = New System.Drawing.Point(616, 28)
        Me.txttestidedit.Margin = New System.Windows.Forms.Padding(4)
        Me.txttestidedit.Name = "txttestidedit"
        Me.txttestidedit.ReadOnly = True
        Me.txttestidedit.Size = New System.Drawing.Size(45, 22)
        Me.txttestidedit.TabIndex = 70
        Me.txttestidedit.TabStop = False
        Me.txttestidedit.Text = "0"
        '
        'nameoftest
        '
        Me.nameoftest.AutoSize = True
        Me.nameoftest.BackColor = System.Drawing.Color.White
        Me.nameoftest.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nameoftest.Location = New System.Drawing.Point(21, 26)
        Me.nameoftest.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.nameoftest.Name = "nameoftest"
        Me.nameoftest.Size = New System.Drawing.Size(119, 20)
        Me.nameoftest.TabIndex = 69
        Me.nameoftest.Text = "Name Of Test  :"
        '
        'idno
        '
        Me.idno.AutoSize = True
        Me.idno.BackColor = System.Drawing.Color.White
        Me.idno.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idno.Location = New System.Drawing.Point(547, 29)
        Me.idno.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.idno.Name = "idno"
        Me.idno.Size = New System.Drawing.Size(61, 20)
        Me.idno.TabIndex = 68
        Me.idno.Text = "ID NO :"
        '
        'TabPage2
        '
        Me.TabPage2.Location = New System.Drawing.Point(4, 27)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.TabPage2.Size = New System.Drawing.Size(933, 603)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'BTNDELETE
        '
        Me.BTNDELETE.Location = New System.Drawing.Point(18, 157)
        Me.BTNDELETE.Name = "BTNDELETE"
        Me.BTNDELETE.Size = New System.Drawing.Size(156, 42)
        Me.BTNDELETE.TabIndex = 46
        Me.BTNDELETE.Text = "Delete"
        Me.BTNDELETE.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(18, 109)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(156, 42)
        Me.Button4.TabIndex = 45
        Me.Button4.Text = "Cancel"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'BTNEDIT
        '
        Me.BTNEDIT.Location = New System.Drawing.Point(18, 61)
        Me.BTNEDIT.Name = "BTNEDIT"
        Me.BTNEDIT.Size = New System.Drawing.Size(156, 42)
        Me.BTNEDIT.TabIndex = 44
        Me.BTNEDIT.Text = "Edit & Print"
        Me.BTNEDIT.UseVisualStyleBackColor = True
        '
        'btndone
        '
        Me.btndone.Location = New System.Drawing.Point(18, 13)
        Me.btndone.Name = "btndone"
        Me.btndone.Size = New System.Drawing.Size(156, 42)
        Me.btndone.TabIndex = 43
        Me.btndone.Text = "Done & Print"
        Me.btndone.UseVisualStyleBackColor = True
        '
        'settingoption
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(943, 745)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Name = "settingoption"
        Me.Text = "settingoption"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DataGridView1parammeterdetail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Btndone1 As System.Windows.Forms.Button
    Friend WithEvents cmbtestnameedit As System.Windows.Forms.ComboBox
    Friend WithEvents txttestidedit As System.Windows.Forms.TextBox
    Friend WithEvents nameoftest As System.Windows.Forms.Label
    Friend WithEvents idno As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents BTNDELETE As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents BTNEDIT As System.Windows.Forms.Button
    Friend WithEvents btndone As System.Windows.Forms.Button
    Friend WithEvents btnsave As System.Windows.Forms.Button
    Friend WithEvents cmbtestname As System.Windows.Forms.ComboBox
    Friend WithEvents txtidno As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1parammeterdetail As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
