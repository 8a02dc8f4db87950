<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class gstr1retail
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(gstr1retail))
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.txti0 = New System.Windows.Forms.TextBox()
        Me.txti28 = New System.Windows.Forms.TextBox()
        Me.txti18 = New System.Windows.Forms.TextBox()
        Me.txti12 = New System.Windows.Forms.TextBox()
        Me.txti5 = New System.Windows.Forms.TextBox()
        Me.txtg0 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtg28 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtg18 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtg12 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtg5 = New System.Windows.Forms.TextBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.datetogstr1 = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.datefromgstr1 = New System.Windows.Forms.DateTimePicker()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(1178, 7)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(175, 20)
        Me.CheckBox1.TabIndex = 608
        Me.CheckBox1.Text = "View RPT Setting ......"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'txti0
        '
        Me.txti0.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txti0.Location = New System.Drawing.Point(123, 618)
        Me.txti0.Name = "txti0"
        Me.txti0.Size = New System.Drawing.Size(66, 20)
        Me.txti0.TabIndex = 607
        Me.txti0.Text = "0"
        '
        'txti28
        '
        Me.txti28.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txti28.Location = New System.Drawing.Point(123, 701)
        Me.txti28.Name = "txti28"
        Me.txti28.Size = New System.Drawing.Size(66, 20)
        Me.txti28.TabIndex = 606
        Me.txti28.Text = "28"
        '
        'txti18
        '
        Me.txti18.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txti18.Location = New System.Drawing.Point(123, 681)
        Me.txti18.Name = "txti18"
        Me.txti18.Size = New System.Drawing.Size(66, 20)
        Me.txti18.TabIndex = 605
        Me.txti18.Text = "18"
        '
        'txti12
        '
        Me.txti12.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txti12.Location = New System.Drawing.Point(123, 661)
        Me.txti12.Name = "txti12"
        Me.txti12.Size = New System.Drawing.Size(66, 20)
        Me.txti12.TabIndex = 604
        Me.txti12.Text = "12"
        '
        'txti5
        '
        Me.txti5.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txti5.Location = New System.Drawing.Point(123, 641)
        Me.txti5.Name = "txti5"
        Me.txti5.Size = New System.Drawing.Size(66, 20)
        Me.txti5.TabIndex = 603
        Me.txti5.Text = "5"
        '
        'txtg0
        '
        Me.txtg0.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtg0.Location = New System.Drawing.Point(51, 616)
        Me.txtg0.Name = "txtg0"
        Me.txtg0.Size = New System.Drawing.Size(66, 20)
        Me.txtg0.TabIndex = 602
        Me.txtg0.Text = "0"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(3, 618)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(47, 16)
        Me.Label7.TabIndex = 601
        Me.Label7.Text = "GST :"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(3, 700)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(47, 16)
        Me.Label6.TabIndex = 600
        Me.Label6.Text = "GST :"
        '
        'txtg28
        '
        Me.txtg28.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtg28.Location = New System.Drawing.Point(51, 699)
        Me.txtg28.Name = "txtg28"
        Me.txtg28.Size = New System.Drawing.Size(66, 20)
        Me.txtg28.TabIndex = 599
        Me.txtg28.Text = "28"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(1, 680)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(47, 16)
        Me.Label5.TabIndex = 598
        Me.Label5.Text = "GST :"
        '
        'txtg18
        '
        Me.txtg18.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtg18.Location = New System.Drawing.Point(51, 679)
        Me.txtg18.Name = "txtg18"
        Me.txtg18.Size = New System.Drawing.Size(66, 20)
        Me.txtg18.TabIndex = 597
        Me.txtg18.Text = "18"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(2, 659)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(47, 16)
        Me.Label4.TabIndex = 596
        Me.Label4.Text = "GST :"
        '
        'txtg12
        '
        Me.txtg12.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtg12.Location = New System.Drawing.Point(51, 659)
        Me.txtg12.Name = "txtg12"
        Me.txtg12.Size = New System.Drawing.Size(66, 20)
        Me.txtg12.TabIndex = 595
        Me.txtg12.Text = "12"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 639)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 16)
        Me.Label2.TabIndex = 594
        Me.Label2.Text = "GST :"
        '
        'txtg5
        '
        Me.txtg5.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtg5.Location = New System.Drawing.Point(51, 639)
        Me.txtg5.Name = "txtg5"
        Me.txtg5.Size = New System.Drawing.Size(66, 20)
        Me.txtg5.TabIndex = 593
        Me.txtg5.Text = "5"
        '
        'ComboBox2
        '
        Me.ComboBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"JAN", "FEB", "MAR", "APR", "MAY", "JUN", "JUL", "AUG", "SEP", "OCT", "NOV", "DEC"})
        Me.ComboBox2.Location = New System.Drawing.Point(191, 29)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(118, 26)
        Me.ComboBox2.TabIndex = 592
        Me.ComboBox2.Text = "JUL"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(190, 5)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(115, 20)
        Me.Label10.TabIndex = 591
        Me.Label10.Text = "Select Month"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(545, 12)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(108, 43)
        Me.Button3.TabIndex = 590
        Me.Button3.Text = "Win &Print"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(433, 12)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(112, 43)
        Me.Button2.TabIndex = 589
        Me.Button2.Text = "EXCEL"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'datetogstr1
        '
        Me.datetogstr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datetogstr1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.datetogstr1.Location = New System.Drawing.Point(57, 31)
        Me.datetogstr1.Name = "datetogstr1"
        Me.datetogstr1.Size = New System.Drawing.Size(131, 24)
        Me.datetogstr1.TabIndex = 586
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Honeydew
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(2, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(34, 20)
        Me.Label1.TabIndex = 588
        Me.Label1.Text = "To."
        '
        'datefromgstr1
        '
        Me.datefromgstr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datefromgstr1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.datefromgstr1.Location = New System.Drawing.Point(57, 4)
        Me.datefromgstr1.Name = "datefromgstr1"
        Me.datefromgstr1.Size = New System.Drawing.Size(131, 24)
        Me.datefromgstr1.TabIndex = 585
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(310, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(121, 43)
        Me.Button1.TabIndex = 584
        Me.Button1.Text = "SHOW PUR"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Honeydew
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(1, 5)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(55, 20)
        Me.Label3.TabIndex = 587
        Me.Label3.Text = "From."
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(2, 56)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(1354, 551)
        Me.DataGridView1.TabIndex = 583
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(267, 29)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1085, 217)
        Me.PictureBox1.TabIndex = 609
        Me.PictureBox1.TabStop = False
        '
        'gstr1retail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1368, 692)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.txti0)
        Me.Controls.Add(Me.txti28)
        Me.Controls.Add(Me.txti18)
        Me.Controls.Add(Me.txti12)
        Me.Controls.Add(Me.txti5)
        Me.Controls.Add(Me.txtg0)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtg28)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtg18)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtg12)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtg5)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.datetogstr1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.datefromgstr1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DataGridView1)
        Me.Name = "gstr1retail"
        Me.Text = "gstr1retail"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents txti0 As System.Windows.Forms.TextBox
    Friend WithEvents txti28 As System.Windows.Forms.TextBox
    Friend WithEvents txti18 As System.Windows.Forms.TextBox
    Friend WithEvents txti12 As System.Windows.Forms.TextBox
    Friend WithEvents txti5 As System.Windows.Forms.TextBox
    Friend WithEvents txtg0 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtg28 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtg18 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtg12 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtg5 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents datetogstr1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents datefromgstr1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
End Class
