<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class patientidpdatewise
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
        Me.DataGridView1ipd = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cmbrednoedit = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtaddress = New System.Windows.Forms.TextBox()
        Me.txtadmitdate = New System.Windows.Forms.TextBox()
        Me.txtage = New System.Windows.Forms.TextBox()
        Me.txtamounttotal = New System.Windows.Forms.TextBox()
        Me.txtdues = New System.Windows.Forms.TextBox()
        Me.txtgender = New System.Windows.Forms.TextBox()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.txtpay = New System.Windows.Forms.TextBox()
        Me.txtroomname = New System.Windows.Forms.TextBox()
        CType(Me.DataGridView1ipd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1ipd
        '
        Me.DataGridView1ipd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1ipd.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Column8})
        Me.DataGridView1ipd.Location = New System.Drawing.Point(12, 146)
        Me.DataGridView1ipd.Name = "DataGridView1ipd"
        Me.DataGridView1ipd.Size = New System.Drawing.Size(776, 200)
        Me.DataGridView1ipd.TabIndex = 0
        '
        'Column1
        '
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Name = "Column1"
        '
        'Column2
        '
        Me.Column2.HeaderText = "Column2"
        Me.Column2.Name = "Column2"
        '
        'Column3
        '
        Me.Column3.HeaderText = "Column3"
        Me.Column3.Name = "Column3"
        '
        'Column4
        '
        Me.Column4.HeaderText = "Column4"
        Me.Column4.Name = "Column4"
        '
        'Column5
        '
        Me.Column5.HeaderText = "Column5"
        Me.Column5.Name = "Column5"
        '
        'Column6
        '
        Me.Column6.HeaderText = "Column6"
        Me.Column6.Name = "Column6"
        '
        'Column7
        '
        Me.Column7.HeaderText = "Column7"
        Me.Column7.Name = "Column7"
        '
        'Column8
        '
        Me.Column8.HeaderText = "Column8"
        Me.Column8.Name = "Column8"
        '
        'cmbrednoedit
        '
        Me.cmbrednoedit.Location = New System.Drawing.Point(12, 12)
        Me.cmbrednoedit.Name = "cmbrednoedit"
        Me.cmbrednoedit.Size = New System.Drawing.Size(240, 21)
        Me.cmbrednoedit.TabIndex = 1
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(272, 12)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(60, 13)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "IPD Report Date Wise ......."
        '
        'txtaddress
        '
        Me.txtaddress.Location = New System.Drawing.Point(532, 12)
        Me.txtaddress.Name = "txtaddress"
        Me.txtaddress.Size = New System.Drawing.Size(240, 20)
        Me.txtaddress.TabIndex = 3
        '
        'txtadmitdate
        '
        Me.txtadmitdate.Location = New System.Drawing.Point(12, 44)
        Me.txtadmitdate.Name = "txtadmitdate"
        Me.txtadmitdate.Size = New System.Drawing.Size(240, 20)
        Me.txtadmitdate.TabIndex = 4
        '
        'txtage
        '
        Me.txtage.Location = New System.Drawing.Point(272, 44)
        Me.txtage.Name = "txtage"
        Me.txtage.Size = New System.Drawing.Size(240, 20)
        Me.txtage.TabIndex = 5
        '
        'txtamounttotal
        '
        Me.txtamounttotal.Location = New System.Drawing.Point(532, 44)
        Me.txtamounttotal.Name = "txtamounttotal"
        Me.txtamounttotal.Size = New System.Drawing.Size(240, 20)
        Me.txtamounttotal.TabIndex = 6
        '
        'txtdues
        '
        Me.txtdues.Location = New System.Drawing.Point(12, 76)
        Me.txtdues.Name = "txtdues"
        Me.txtdues.Size = New System.Drawing.Size(240, 20)
        Me.txtdues.TabIndex = 7
        '
        'txtgender
        '
        Me.txtgender.Location = New System.Drawing.Point(272, 76)
        Me.txtgender.Name = "txtgender"
        Me.txtgender.Size = New System.Drawing.Size(240, 20)
        Me.txtgender.TabIndex = 8
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(532, 76)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(240, 20)
        Me.txtname.TabIndex = 9
        '
        'txtpay
        '
        Me.txtpay.Location = New System.Drawing.Point(12, 108)
        Me.txtpay.Name = "txtpay"
        Me.txtpay.Size = New System.Drawing.Size(240, 20)
        Me.txtpay.TabIndex = 10
        '
        'txtroomname
        '
        Me.txtroomname.Location = New System.Drawing.Point(272, 108)
        Me.txtroomname.Name = "txtroomname"
        Me.txtroomname.Size = New System.Drawing.Size(240, 20)
        Me.txtroomname.TabIndex = 11
        '
        'patientidpdatewise
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 370)
        Me.Controls.Add(Me.txtroomname)
        Me.Controls.Add(Me.txtpay)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.txtgender)
        Me.Controls.Add(Me.txtdues)
        Me.Controls.Add(Me.txtamounttotal)
        Me.Controls.Add(Me.txtage)
        Me.Controls.Add(Me.txtadmitdate)
        Me.Controls.Add(Me.txtaddress)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.cmbrednoedit)
        Me.Controls.Add(Me.DataGridView1ipd)
        Me.Name = "patientidpdatewise"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "patientidpdatewise"
        CType(Me.DataGridView1ipd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1ipd As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmbrednoedit As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtaddress As System.Windows.Forms.TextBox
    Friend WithEvents txtadmitdate As System.Windows.Forms.TextBox
    Friend WithEvents txtage As System.Windows.Forms.TextBox
    Friend WithEvents txtamounttotal As System.Windows.Forms.TextBox
    Friend WithEvents txtdues As System.Windows.Forms.TextBox
    Friend WithEvents txtgender As System.Windows.Forms.TextBox
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    Friend WithEvents txtpay As System.Windows.Forms.TextBox
    Friend WithEvents txtroomname As System.Windows.Forms.TextBox
End Class
