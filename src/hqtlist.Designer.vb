<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class hqtlist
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.DataGridView3selectedcom = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.DataGridView2companylist = New System.Windows.Forms.DataGridView()
        Me.Column18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtcomapnyfind = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.GroupBox5.SuspendLayout()
        CType(Me.DataGridView3selectedcom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.DataGridView2companylist, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(356, 5)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(173, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "    Head Qtr/Area List    "
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.DataGridView3selectedcom)
        Me.GroupBox5.Location = New System.Drawing.Point(458, 42)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox5.Size = New System.Drawing.Size(423, 410)
        Me.GroupBox5.TabIndex = 753
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "-"
        '
        'DataGridView3selectedcom
        '
        Me.DataGridView3selectedcom.AllowUserToAddRows = False
        Me.DataGridView3selectedcom.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView3selectedcom.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView3selectedcom.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3selectedcom.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1})
        Me.DataGridView3selectedcom.GridColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView3selectedcom.Location = New System.Drawing.Point(6, 45)
        Me.DataGridView3selectedcom.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridView3selectedcom.Name = "DataGridView3selectedcom"
        Me.DataGridView3selectedcom.RowHeadersVisible = False
        Me.DataGridView3selectedcom.Size = New System.Drawing.Size(416, 346)
        Me.DataGridView3selectedcom.TabIndex = 750
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "Selected Head Qtr ....."
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 300
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.DataGridView2companylist)
        Me.GroupBox4.Controls.Add(Me.txtcomapnyfind)
        Me.GroupBox4.Controls.Add(Me.Label45)
        Me.GroupBox4.Controls.Add(Me.Label46)
        Me.GroupBox4.Location = New System.Drawing.Point(5, 42)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Size = New System.Drawing.Size(427, 410)
        Me.GroupBox4.TabIndex = 752
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "-"
        '
        'DataGridView2companylist
        '
        Me.DataGridView2companylist.AllowUserToAddRows = False
        Me.DataGridView2companylist.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView2companylist.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView2companylist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2companylist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column18, Me.Column1})
        Me.DataGridView2companylist.GridColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView2companylist.Location = New System.Drawing.Point(6, 45)
        Me.DataGridView2companylist.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridView2companylist.Name = "DataGridView2companylist"
        Me.DataGridView2companylist.RowHeadersVisible = False
        Me.DataGridView2companylist.Size = New System.Drawing.Size(414, 351)
        Me.DataGridView2companylist.TabIndex = 750
        '
        'Column18
        '
        Me.Column18.HeaderText = "Head Qtr Name List ...."
        Me.Column18.Name = "Column18"
        Me.Column18.Width = 300
        '
        'Column1
        '
        Me.Column1.HeaderText = "No of"
        Me.Column1.Name = "Column1"
        '
        'txtcomapnyfind
        '
        Me.txtcomapnyfind.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtcomapnyfind.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtcomapnyfind.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcomapnyfind.Location = New System.Drawing.Point(151, 22)
        Me.txtcomapnyfind.Margin = New System.Windows.Forms.Padding(4)
        Me.txtcomapnyfind.Name = "txtcomapnyfind"
        Me.txtcomapnyfind.Size = New System.Drawing.Size(254, 19)
        Me.txtcomapnyfind.TabIndex = 749
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.DarkRed
        Me.Label45.Location = New System.Drawing.Point(122, 20)
        Me.Label45.Margin = New System.Windows.Forms.Padding(9, 0, 9, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(14, 20)
        Me.Label45.TabIndex = 199
        Me.Label45.Text = ":"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.DarkRed
        Me.Label46.Location = New System.Drawing.Point(9, 21)
        Me.Label46.Margin = New System.Windows.Forms.Padding(9, 0, 9, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(109, 20)
        Me.Label46.TabIndex = 198
        Me.Label46.Text = "Find Head Qtr"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.Label47)
        Me.GroupBox1.Controls.Add(Me.Button9)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Location = New System.Drawing.Point(0, 454)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(893, 116)
        Me.GroupBox1.TabIndex = 754
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "-"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Location = New System.Drawing.Point(8, 56)
        Me.Label47.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(220, 48)
        Me.Label47.TabIndex = 752
        Me.Label47.Text = "Head Qtr List Select All            : F3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Delete Selected Head Qtr    : Delete" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Head Qty List Un Select All : F4"
        '
        'Button9
        '
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.Location = New System.Drawing.Point(715, 75)
        Me.Button9.Margin = New System.Windows.Forms.Padding(6)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(90, 36)
        Me.Button9.TabIndex = 155
        Me.Button9.Text = "&Back  . . ."
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(804, 75)
        Me.Button4.Margin = New System.Windows.Forms.Padding(6)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(84, 36)
        Me.Button4.TabIndex = 154
        Me.Button4.Text = "&Next  . . ."
        Me.Button4.UseVisualStyleBackColor = True
        '
        'hqtlist
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(893, 570)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "hqtlist"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "hqtlist"
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.DataGridView3selectedcom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.DataGridView2companylist, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridView3selectedcom As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridView2companylist As System.Windows.Forms.DataGridView
    Friend WithEvents txtcomapnyfind As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Column18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
