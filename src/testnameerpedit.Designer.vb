<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class testnameerpedit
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
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.lbl21TextBox1 = New System.Windows.Forms.Label()
        Me.txtgroupname = New System.Windows.Forms.TextBox()
        Me.lbl21txtgroupname = New System.Windows.Forms.Label()
        Me.txtascno = New System.Windows.Forms.TextBox()
        Me.lbl21txtascno = New System.Windows.Forms.Label()
        Me.txttitle = New System.Windows.Forms.TextBox()
        Me.lbl21txttitle = New System.Windows.Forms.Label()
        Me.txtrate = New System.Windows.Forms.TextBox()
        Me.lbl21txtrate = New System.Windows.Forms.Label()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl21TextBox1
        '
        Me.lbl21TextBox1.AutoSize = True
        Me.lbl21TextBox1.Location = New System.Drawing.Point(10, 11)
        Me.lbl21TextBox1.Name = "lbl21TextBox1"
        Me.lbl21TextBox1.Text = "Group Name"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(10, 25)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(230, 22)
        Me.TextBox1.TabIndex = 0
        '
        'lbl21txtgroupname
        '
        Me.lbl21txtgroupname.AutoSize = True
        Me.lbl21txtgroupname.Location = New System.Drawing.Point(255, 11)
        Me.lbl21txtgroupname.Name = "lbl21txtgroupname"
        Me.lbl21txtgroupname.Text = "Group Name"
        '
        'txtgroupname
        '
        Me.txtgroupname.Location = New System.Drawing.Point(255, 25)
        Me.txtgroupname.Name = "txtgroupname"
        Me.txtgroupname.Size = New System.Drawing.Size(230, 22)
        Me.txtgroupname.TabIndex = 1
        '
        'lbl21txtascno
        '
        Me.lbl21txtascno.AutoSize = True
        Me.lbl21txtascno.Location = New System.Drawing.Point(500, 11)
        Me.lbl21txtascno.Name = "lbl21txtascno"
        Me.lbl21txtascno.Text = "Ascno"
        '
        'txtascno
        '
        Me.txtascno.Location = New System.Drawing.Point(500, 25)
        Me.txtascno.Name = "txtascno"
        Me.txtascno.Size = New System.Drawing.Size(230, 22)
        Me.txtascno.TabIndex = 2
        '
        'lbl21txttitle
        '
        Me.lbl21txttitle.AutoSize = True
        Me.lbl21txttitle.Location = New System.Drawing.Point(745, 11)
        Me.lbl21txttitle.Name = "lbl21txttitle"
        Me.lbl21txttitle.Text = "Title"
        '
        'txttitle
        '
        Me.txttitle.Location = New System.Drawing.Point(745, 25)
        Me.txttitle.Name = "txttitle"
        Me.txttitle.Size = New System.Drawing.Size(230, 22)
        Me.txttitle.TabIndex = 3
        '
        'lbl21txtrate
        '
        Me.lbl21txtrate.AutoSize = True
        Me.lbl21txtrate.Location = New System.Drawing.Point(10, 56)
        Me.lbl21txtrate.Name = "lbl21txtrate"
        Me.lbl21txtrate.Text = "Rate"
        '
        'txtrate
        '
        Me.txtrate.Location = New System.Drawing.Point(10, 70)
        Me.txtrate.Name = "txtrate"
        Me.txtrate.Size = New System.Drawing.Size(230, 22)
        Me.txtrate.TabIndex = 4
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(255, 70)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(230, 22)
        Me.TextBox2.TabIndex = 5
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.ColumnCount = 19
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(10, 110)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(980, 250)
        Me.DataGridView2.TabIndex = 6
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnCount = 1
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(10, 370)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(980, 250)
        Me.DataGridView1.TabIndex = 7
        '
        'testnameerpedit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1000, 640)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.txtrate)
        Me.Controls.Add(Me.lbl21txtrate)
        Me.Controls.Add(Me.txttitle)
        Me.Controls.Add(Me.lbl21txttitle)
        Me.Controls.Add(Me.txtascno)
        Me.Controls.Add(Me.lbl21txtascno)
        Me.Controls.Add(Me.txtgroupname)
        Me.Controls.Add(Me.lbl21txtgroupname)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.lbl21TextBox1)
        Me.Name = "testnameerpedit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "testnameerpedit"
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl21TextBox1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtgroupname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtascno As System.Windows.Forms.Label
    Friend WithEvents lbl21txttitle As System.Windows.Forms.Label
    Friend WithEvents lbl21txtrate As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents txtgroupname As System.Windows.Forms.TextBox
    Friend WithEvents txtascno As System.Windows.Forms.TextBox
    Friend WithEvents txttitle As System.Windows.Forms.TextBox
    Friend WithEvents txtrate As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
End Class
