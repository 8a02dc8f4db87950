<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class login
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(login))
        Me.picupdate1 = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnform1cancel = New System.Windows.Forms.Button()
        Me.btnform1ok = New System.Windows.Forms.Button()
        Me.Txtpassword = New System.Windows.Forms.TextBox()
        Me.txtuserid = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Password = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label26dataname = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label6path = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DATETIMEPIKER1today = New System.Windows.Forms.DateTimePicker()
        Me.lbltime = New System.Windows.Forms.TextBox()
        Me.txtrefpersonname = New System.Windows.Forms.TextBox()
        Me.lblnoof = New System.Windows.Forms.Label()
        Me.DATETIMEPIKERreg = New System.Windows.Forms.DateTimePicker()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        CType(Me.picupdate1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picupdate1
        '
        Me.picupdate1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.picupdate1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picupdate1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picupdate1.Image = CType(resources.GetObject("picupdate1.Image"), System.Drawing.Image)
        Me.picupdate1.Location = New System.Drawing.Point(4, 2)
        Me.picupdate1.Name = "picupdate1"
        Me.picupdate1.Size = New System.Drawing.Size(674, 300)
        Me.picupdate1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picupdate1.TabIndex = 30
        Me.picupdate1.TabStop = False
        '
        'Button1
        '
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Location = New System.Drawing.Point(9, 179)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(38, 34)
        Me.Button1.TabIndex = 32
        Me.Button1.Text = "."
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btnform1cancel
        '
        Me.btnform1cancel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnform1cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnform1cancel.ForeColor = System.Drawing.Color.Black
        Me.btnform1cancel.Location = New System.Drawing.Point(157, 179)
        Me.btnform1cancel.Name = "btnform1cancel"
        Me.btnform1cancel.Size = New System.Drawing.Size(88, 36)
        Me.btnform1cancel.TabIndex = 4
        Me.btnform1cancel.Text = "&Back"
        Me.btnform1cancel.UseVisualStyleBackColor = False
        '
        'btnform1ok
        '
        Me.btnform1ok.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnform1ok.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnform1ok.ForeColor = System.Drawing.Color.Black
        Me.btnform1ok.Location = New System.Drawing.Point(68, 179)
        Me.btnform1ok.Name = "btnform1ok"
        Me.btnform1ok.Size = New System.Drawing.Size(86, 36)
        Me.btnform1ok.TabIndex = 3
        Me.btnform1ok.Text = "&Ok"
        Me.btnform1ok.UseVisualStyleBackColor = True
        '
        'Txtpassword
        '
        Me.Txtpassword.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Txtpassword.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txtpassword.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.Txtpassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txtpassword.ForeColor = System.Drawing.Color.Black
        Me.Txtpassword.Location = New System.Drawing.Point(9, 142)
        Me.Txtpassword.Name = "Txtpassword"
        Me.Txtpassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(43)
        Me.Txtpassword.Size = New System.Drawing.Size(326, 24)
        Me.Txtpassword.TabIndex = 2
        Me.Txtpassword.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtuserid
        '
        Me.txtuserid.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.txtuserid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtuserid.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.txtuserid.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtuserid.ForeColor = System.Drawing.Color.Black
        Me.txtuserid.Location = New System.Drawing.Point(9, 84)
        Me.txtuserid.Name = "txtuserid"
        Me.txtuserid.Size = New System.Drawing.Size(326, 24)
        Me.txtuserid.TabIndex = 1
        Me.txtuserid.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ComboBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"BACKUP_DRIVE", "BACKUP_OFFLINE", "www.evlazo.example"})
        Me.ComboBox1.Location = New System.Drawing.Point(9, 25)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(326, 32)
        Me.ComboBox1.TabIndex = 34
        '
        'Password
        '
        Me.Password.AutoSize = True
        Me.Password.BackColor = System.Drawing.Color.Transparent
        Me.Password.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Password.ForeColor = System.Drawing.Color.White
        Me.Password.Location = New System.Drawing.Point(12, 121)
        Me.Password.Name = "Password"
        Me.Password.Size = New System.Drawing.Size(93, 18)
        Me.Password.TabIndex = 7
        Me.Password.Text = "Password :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(12, 63)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(103, 18)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "User Name :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(12, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(128, 18)
        Me.Label3.TabIndex = 35
        Me.Label3.Text = "Account Name :"
        '
        'Label26dataname
        '
        Me.Label26dataname.AutoSize = True
        Me.Label26dataname.Location = New System.Drawing.Point(638, 284)
        Me.Label26dataname.Name = "Label26dataname"
        Me.Label26dataname.Size = New System.Drawing.Size(37, 13)
        Me.Label26dataname.TabIndex = 36
        Me.Label26dataname.Text = "tortanix1"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(3, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(674, 300)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 38
        Me.PictureBox1.TabStop = False
        '
        'Label6path
        '
        Me.Label6path.AutoSize = True
        Me.Label6path.Location = New System.Drawing.Point(243, 285)
        Me.Label6path.Name = "Label6path"
        Me.Label6path.Size = New System.Drawing.Size(60, 13)
        Me.Label6path.TabIndex = 39
        Me.Label6path.Text = "Label6path"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2})
        Me.DataGridView1.Location = New System.Drawing.Point(3, 219)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(255, 80)
        Me.DataGridView1.TabIndex = 40
        '
        'Column1
        '
        Me.Column1.HeaderText = "User Name"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 121
        '
        'Column2
        '
        Me.Column2.HeaderText = "Software Type"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 121
        '
        'DATETIMEPIKER1today
        '
        Me.DATETIMEPIKER1today.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DATETIMEPIKER1today.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DATETIMEPIKER1today.Location = New System.Drawing.Point(157, 2)
        Me.DATETIMEPIKER1today.Margin = New System.Windows.Forms.Padding(4)
        Me.DATETIMEPIKER1today.Name = "DATETIMEPIKER1today"
        Me.DATETIMEPIKER1today.Size = New System.Drawing.Size(94, 22)
        Me.DATETIMEPIKER1today.TabIndex = 53
        '
        'lbltime
        '
        Me.lbltime.BackColor = System.Drawing.Color.White
        Me.lbltime.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lbltime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltime.Location = New System.Drawing.Point(259, 6)
        Me.lbltime.Margin = New System.Windows.Forms.Padding(4)
        Me.lbltime.Name = "lbltime"
        Me.lbltime.ReadOnly = True
        Me.lbltime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbltime.Size = New System.Drawing.Size(75, 15)
        Me.lbltime.TabIndex = 54
        Me.lbltime.TabStop = False
        Me.lbltime.Text = "0.0.0"
        '
        'txtrefpersonname
        '
        Me.txtrefpersonname.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.txtrefpersonname.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtrefpersonname.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtrefpersonname.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtrefpersonname.Location = New System.Drawing.Point(2, 305)
        Me.txtrefpersonname.Name = "txtrefpersonname"
        Me.txtrefpersonname.Size = New System.Drawing.Size(674, 17)
        Me.txtrefpersonname.TabIndex = 56
        Me.txtrefpersonname.Text = "Company Name"
        Me.txtrefpersonname.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblnoof
        '
        Me.lblnoof.AutoSize = True
        Me.lblnoof.BackColor = System.Drawing.Color.Transparent
        Me.lblnoof.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnoof.ForeColor = System.Drawing.Color.White
        Me.lblnoof.Location = New System.Drawing.Point(622, 283)
        Me.lblnoof.Name = "lblnoof"
        Me.lblnoof.Size = New System.Drawing.Size(14, 15)
        Me.lblnoof.TabIndex = 57
        Me.lblnoof.Text = "0"
        '
        'DATETIMEPIKERreg
        '
        Me.DATETIMEPIKERreg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DATETIMEPIKERreg.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DATETIMEPIKERreg.Location = New System.Drawing.Point(511, 278)
        Me.DATETIMEPIKERreg.Margin = New System.Windows.Forms.Padding(4)
        Me.DATETIMEPIKERreg.Name = "DATETIMEPIKERreg"
        Me.DATETIMEPIKERreg.Size = New System.Drawing.Size(103, 22)
        Me.DATETIMEPIKERreg.TabIndex = 58
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(338, 4)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(338, 297)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 61
        Me.PictureBox2.TabStop = False
        '
        'login
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.CancelButton = Me.btnform1cancel
        Me.ClientSize = New System.Drawing.Size(678, 325)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.DATETIMEPIKERreg)
        Me.Controls.Add(Me.lblnoof)
        Me.Controls.Add(Me.txtrefpersonname)
        Me.Controls.Add(Me.Label6path)
        Me.Controls.Add(Me.Label26dataname)
        Me.Controls.Add(Me.btnform1cancel)
        Me.Controls.Add(Me.btnform1ok)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.txtuserid)
        Me.Controls.Add(Me.Txtpassword)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Password)
        Me.Controls.Add(Me.picupdate1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lbltime)
        Me.Controls.Add(Me.DATETIMEPIKER1today)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "login"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Login Page ( Visit : www.evlazo.example )"
        CType(Me.picupdate1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents picupdate1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnform1cancel As System.Windows.Forms.Button
    Friend WithEvents btnform1ok As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Txtpassword As System.Windows.Forms.TextBox
    Friend WithEvents txtuserid As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Password As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label26dataname As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label6path As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DATETIMEPIKER1today As System.Windows.Forms.DateTimePicker
    Friend WithEvents lbltime As System.Windows.Forms.TextBox
    Friend WithEvents txtrefpersonname As System.Windows.Forms.TextBox
    Friend WithEvents lblnoof As System.Windows.Forms.Label
    Friend WithEvents DATETIMEPIKERreg As System.Windows.Forms.DateTimePicker
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox

End Class
