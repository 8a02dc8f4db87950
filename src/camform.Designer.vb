<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class camform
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(camform))
        Me.bntSave = New System.Windows.Forms.Button()
        Me.bntCapture = New System.Windows.Forms.Button()
        Me.btnstart = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.crobPictureBox = New System.Windows.Forms.PictureBox()
        Me.pcbpreview = New System.Windows.Forms.PictureBox()
        Me.pcbnow = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        CType(Me.crobPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcbpreview, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcbnow, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bntSave
        '
        Me.bntSave.Location = New System.Drawing.Point(533, 334)
        Me.bntSave.Name = "bntSave"
        Me.bntSave.Size = New System.Drawing.Size(90, 36)
        Me.bntSave.TabIndex = 164
        Me.bntSave.Text = "&Finish"
        Me.bntSave.UseVisualStyleBackColor = True
        '
        'bntCapture
        '
        Me.bntCapture.Location = New System.Drawing.Point(232, 334)
        Me.bntCapture.Name = "bntCapture"
        Me.bntCapture.Size = New System.Drawing.Size(96, 36)
        Me.bntCapture.TabIndex = 163
        Me.bntCapture.Text = "&Capture Image"
        Me.bntCapture.UseVisualStyleBackColor = True
        '
        'btnstart
        '
        Me.btnstart.Location = New System.Drawing.Point(112, 334)
        Me.btnstart.Name = "btnstart"
        Me.btnstart.Size = New System.Drawing.Size(86, 36)
        Me.btnstart.TabIndex = 161
        Me.btnstart.Text = "&Start"
        Me.btnstart.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(516, 256)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(150, 16)
        Me.Label4.TabIndex = 172
        Me.Label4.Text = "Save Image Preview"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(307, 255)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(118, 16)
        Me.Label2.TabIndex = 173
        Me.Label2.Text = "Captured Image"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(66, 255)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(143, 16)
        Me.Label1.TabIndex = 171
        Me.Label1.Text = "Now Camera Image"
        '
        'crobPictureBox
        '
        Me.crobPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.crobPictureBox.Cursor = System.Windows.Forms.Cursors.Cross
        Me.crobPictureBox.Location = New System.Drawing.Point(257, 2)
        Me.crobPictureBox.Name = "crobPictureBox"
        Me.crobPictureBox.Size = New System.Drawing.Size(250, 250)
        Me.crobPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.crobPictureBox.TabIndex = 174
        Me.crobPictureBox.TabStop = False
        '
        'pcbpreview
        '
        Me.pcbpreview.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pcbpreview.Location = New System.Drawing.Point(546, 157)
        Me.pcbpreview.Name = "pcbpreview"
        Me.pcbpreview.Size = New System.Drawing.Size(98, 95)
        Me.pcbpreview.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pcbpreview.TabIndex = 170
        Me.pcbpreview.TabStop = False
        '
        'pcbnow
        '
        Me.pcbnow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pcbnow.Location = New System.Drawing.Point(1, 2)
        Me.pcbnow.Name = "pcbnow"
        Me.pcbnow.Size = New System.Drawing.Size(250, 250)
        Me.pcbnow.TabIndex = 169
        Me.pcbnow.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(200, 344)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(31, 16)
        Me.Label3.TabIndex = 175
        Me.Label3.Text = "--->"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Maroon
        Me.Label5.Location = New System.Drawing.Point(331, 343)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(201, 16)
        Me.Label5.TabIndex = 176
        Me.Label5.Text = "-- Drage Captured image -->"
        '
        'camform
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(810, 431)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.crobPictureBox)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.pcbpreview)
        Me.Controls.Add(Me.pcbnow)
        Me.Controls.Add(Me.bntSave)
        Me.Controls.Add(Me.bntCapture)
        Me.Controls.Add(Me.btnstart)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(300, 50)
        Me.MaximizeBox = False
        Me.Name = "camform"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Camera"
        CType(Me.crobPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcbpreview, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcbnow, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents bntSave As System.Windows.Forms.Button
    Private WithEvents bntCapture As System.Windows.Forms.Button
    Friend WithEvents btnstart As System.Windows.Forms.Button
    Friend WithEvents crobPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pcbpreview As System.Windows.Forms.PictureBox
    Friend WithEvents pcbnow As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
