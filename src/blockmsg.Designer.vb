<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class blockmsg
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(blockmsg))
        Me.Btnsave = New System.Windows.Forms.Button()
        Me.CheckBox2reg = New System.Windows.Forms.CheckBox()
        Me.CheckBox1jou = New System.Windows.Forms.CheckBox()
        Me.CheckBox3rec = New System.Windows.Forms.CheckBox()
        Me.CheckBox4vou = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.CheckBox1group = New System.Windows.Forms.CheckBox()
        Me.CheckBox1offersms = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CheckBox1pos = New System.Windows.Forms.CheckBox()
        Me.chkblocksmsregno = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.chkblokwhats = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'Btnsave
        '
        Me.Btnsave.Location = New System.Drawing.Point(290, 198)
        Me.Btnsave.Name = "Btnsave"
        Me.Btnsave.Size = New System.Drawing.Size(92, 30)
        Me.Btnsave.TabIndex = 168
        Me.Btnsave.Text = "&Save"
        Me.Btnsave.UseVisualStyleBackColor = True
        '
        'CheckBox2reg
        '
        Me.CheckBox2reg.AutoSize = True
        Me.CheckBox2reg.ForeColor = System.Drawing.Color.Black
        Me.CheckBox2reg.Location = New System.Drawing.Point(4, 6)
        Me.CheckBox2reg.Name = "CheckBox2reg"
        Me.CheckBox2reg.Size = New System.Drawing.Size(125, 17)
        Me.CheckBox2reg.TabIndex = 174
        Me.CheckBox2reg.Text = "Block Message Reg "
        Me.CheckBox2reg.UseVisualStyleBackColor = True
        '
        'CheckBox1jou
        '
        Me.CheckBox1jou.AutoSize = True
        Me.CheckBox1jou.ForeColor = System.Drawing.Color.Black
        Me.CheckBox1jou.Location = New System.Drawing.Point(4, 26)
        Me.CheckBox1jou.Name = "CheckBox1jou"
        Me.CheckBox1jou.Size = New System.Drawing.Size(136, 17)
        Me.CheckBox1jou.TabIndex = 175
        Me.CheckBox1jou.Text = "Block Message Journal"
        Me.CheckBox1jou.UseVisualStyleBackColor = True
        '
        'CheckBox3rec
        '
        Me.CheckBox3rec.AutoSize = True
        Me.CheckBox3rec.ForeColor = System.Drawing.Color.Black
        Me.CheckBox3rec.Location = New System.Drawing.Point(4, 49)
        Me.CheckBox3rec.Name = "CheckBox3rec"
        Me.CheckBox3rec.Size = New System.Drawing.Size(142, 17)
        Me.CheckBox3rec.TabIndex = 176
        Me.CheckBox3rec.Text = "Block Message Receipt "
        Me.CheckBox3rec.UseVisualStyleBackColor = True
        '
        'CheckBox4vou
        '
        Me.CheckBox4vou.AutoSize = True
        Me.CheckBox4vou.ForeColor = System.Drawing.Color.Black
        Me.CheckBox4vou.Location = New System.Drawing.Point(4, 71)
        Me.CheckBox4vou.Name = "CheckBox4vou"
        Me.CheckBox4vou.Size = New System.Drawing.Size(142, 17)
        Me.CheckBox4vou.TabIndex = 177
        Me.CheckBox4vou.Text = "Block Message Voucher"
        Me.CheckBox4vou.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(384, 198)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(92, 30)
        Me.Button1.TabIndex = 178
        Me.Button1.Text = "&Cancel"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'CheckBox1group
        '
        Me.CheckBox1group.AutoSize = True
        Me.CheckBox1group.ForeColor = System.Drawing.Color.Black
        Me.CheckBox1group.Location = New System.Drawing.Point(4, 94)
        Me.CheckBox1group.Name = "CheckBox1group"
        Me.CheckBox1group.Size = New System.Drawing.Size(191, 17)
        Me.CheckBox1group.TabIndex = 179
        Me.CheckBox1group.Text = "Block Message Group Outstanding"
        Me.CheckBox1group.UseVisualStyleBackColor = True
        '
        'CheckBox1offersms
        '
        Me.CheckBox1offersms.AutoSize = True
        Me.CheckBox1offersms.ForeColor = System.Drawing.Color.Black
        Me.CheckBox1offersms.Location = New System.Drawing.Point(4, 117)
        Me.CheckBox1offersms.Name = "CheckBox1offersms"
        Me.CheckBox1offersms.Size = New System.Drawing.Size(176, 17)
        Me.CheckBox1offersms.TabIndex = 180
        Me.CheckBox1offersms.Text = "Block Message Group offer sms"
        Me.CheckBox1offersms.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(4, 201)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(107, 13)
        Me.Label1.TabIndex = 181
        Me.Label1.Text = "Check For Block sms"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(4, 218)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(124, 13)
        Me.Label2.TabIndex = 182
        Me.Label2.Text = "Un-Check For Block sms"
        '
        'CheckBox1pos
        '
        Me.CheckBox1pos.AutoSize = True
        Me.CheckBox1pos.ForeColor = System.Drawing.Color.Black
        Me.CheckBox1pos.Location = New System.Drawing.Point(3, 139)
        Me.CheckBox1pos.Name = "CheckBox1pos"
        Me.CheckBox1pos.Size = New System.Drawing.Size(119, 17)
        Me.CheckBox1pos.TabIndex = 183
        Me.CheckBox1pos.Text = "Block Message pos"
        Me.CheckBox1pos.UseVisualStyleBackColor = True
        '
        'chkblocksmsregno
        '
        Me.chkblocksmsregno.AutoSize = True
        Me.chkblocksmsregno.ForeColor = System.Drawing.Color.Black
        Me.chkblocksmsregno.Location = New System.Drawing.Point(243, 4)
        Me.chkblocksmsregno.Name = "chkblocksmsregno"
        Me.chkblocksmsregno.Size = New System.Drawing.Size(241, 17)
        Me.chkblocksmsregno.TabIndex = 184
        Me.chkblocksmsregno.Text = "Block Whats's Message Hospital+Patho(Reg)"
        Me.chkblocksmsregno.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.ForeColor = System.Drawing.Color.Black
        Me.CheckBox2.Location = New System.Drawing.Point(242, 25)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(188, 17)
        Me.CheckBox2.TabIndex = 185
        Me.CheckBox2.Text = "Block Whats's Message Accounts"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'chkblokwhats
        '
        Me.chkblokwhats.AutoSize = True
        Me.chkblokwhats.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkblokwhats.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkblokwhats.Location = New System.Drawing.Point(242, 45)
        Me.chkblokwhats.Name = "chkblokwhats"
        Me.chkblokwhats.Size = New System.Drawing.Size(208, 20)
        Me.chkblokwhats.TabIndex = 186
        Me.chkblokwhats.Text = "Block Whats App Sms And Bill"
        Me.chkblokwhats.UseVisualStyleBackColor = True
        '
        'blockmsg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(490, 240)
        Me.Controls.Add(Me.chkblokwhats)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.chkblocksmsregno)
        Me.Controls.Add(Me.CheckBox1pos)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CheckBox1offersms)
        Me.Controls.Add(Me.CheckBox1group)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.CheckBox4vou)
        Me.Controls.Add(Me.CheckBox3rec)
        Me.Controls.Add(Me.CheckBox1jou)
        Me.Controls.Add(Me.CheckBox2reg)
        Me.Controls.Add(Me.Btnsave)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(300, 50)
        Me.Name = "blockmsg"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Block Messege"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Btnsave As System.Windows.Forms.Button
    Friend WithEvents CheckBox2reg As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1jou As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3rec As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4vou As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1group As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1offersms As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1pos As System.Windows.Forms.CheckBox
    Friend WithEvents chkblocksmsregno As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkblokwhats As System.Windows.Forms.CheckBox
End Class
