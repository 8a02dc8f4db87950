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
        Me.lbl21cmbrednoedit = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtaddress = New System.Windows.Forms.TextBox()
        Me.lbl21txtaddress = New System.Windows.Forms.Label()
        Me.txtadmitdate = New System.Windows.Forms.TextBox()
        Me.lbl21txtadmitdate = New System.Windows.Forms.Label()
        Me.txtage = New System.Windows.Forms.TextBox()
        Me.lbl21txtage = New System.Windows.Forms.Label()
        Me.txtamounttotal = New System.Windows.Forms.TextBox()
        Me.lbl21txtamounttotal = New System.Windows.Forms.Label()
        Me.txtdues = New System.Windows.Forms.TextBox()
        Me.lbl21txtdues = New System.Windows.Forms.Label()
        Me.txtgender = New System.Windows.Forms.TextBox()
        Me.lbl21txtgender = New System.Windows.Forms.Label()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.lbl21txtname = New System.Windows.Forms.Label()
        Me.txtpay = New System.Windows.Forms.TextBox()
        Me.lbl21txtpay = New System.Windows.Forms.Label()
        Me.txtroomname = New System.Windows.Forms.TextBox()
        Me.lbl21txtroomname = New System.Windows.Forms.Label()
        CType(Me.DataGridView1ipd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1ipd
        '
        Me.DataGridView1ipd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1ipd.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Column8})
        Me.DataGridView1ipd.Location = New System.Drawing.Point(12, 206)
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
        'lbl21cmbrednoedit
        '
        Me.lbl21cmbrednoedit.AutoSize = True
        Me.lbl21cmbrednoedit.Location = New System.Drawing.Point(12, 13)
        Me.lbl21cmbrednoedit.Name = "lbl21cmbrednoedit"
        Me.lbl21cmbrednoedit.Text = "Rednoedit"
        '
        'cmbrednoedit
        '
        Me.cmbrednoedit.Location = New System.Drawing.Point(12, 27)
        Me.cmbrednoedit.Name = "cmbrednoedit"
        Me.cmbrednoedit.Size = New System.Drawing.Size(240, 21)
        Me.cmbrednoedit.TabIndex = 1
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(272, 27)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(60, 13)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "IPD Report Date Wise ......."
        '
        'lbl21txtaddress
        '
        Me.lbl21txtaddress.AutoSize = True
        Me.lbl21txtaddress.Location = New System.Drawing.Point(532, 13)
        Me.lbl21txtaddress.Name = "lbl21txtaddress"
        Me.lbl21txtaddress.Text = "Address"
        '
        'txtaddress
        '
        Me.txtaddress.Location = New System.Drawing.Point(532, 27)
        Me.txtaddress.Name = "txtaddress"
        Me.txtaddress.Size = New System.Drawing.Size(240, 20)
        Me.txtaddress.TabIndex = 3
        '
        'lbl21txtadmitdate
        '
        Me.lbl21txtadmitdate.AutoSize = True
        Me.lbl21txtadmitdate.Location = New System.Drawing.Point(12, 60)
        Me.lbl21txtadmitdate.Name = "lbl21txtadmitdate"
        Me.lbl21txtadmitdate.Text = "Admit Date"
        '
        'txtadmitdate
        '
        Me.txtadmitdate.Location = New System.Drawing.Point(12, 74)
        Me.txtadmitdate.Name = "txtadmitdate"
        Me.txtadmitdate.Size = New System.Drawing.Size(240, 20)
        Me.txtadmitdate.TabIndex = 4
        '
        'lbl21txtage
        '
        Me.lbl21txtage.AutoSize = True
        Me.lbl21txtage.Location = New System.Drawing.Point(272, 60)
        Me.lbl21txtage.Name = "lbl21txtage"
        Me.lbl21txtage.Text = "Age"
        '
        'txtage
        '
        Me.txtage.Location = New System.Drawing.Point(272, 74)
        Me.txtage.Name = "txtage"
        Me.txtage.Size = New System.Drawing.Size(240, 20)
        Me.txtage.TabIndex = 5
        '
        'lbl21txtamounttotal
        '
        Me.lbl21txtamounttotal.AutoSize = True
        Me.lbl21txtamounttotal.Location = New System.Drawing.Point(532, 60)
        Me.lbl21txtamounttotal.Name = "lbl21txtamounttotal"
        Me.lbl21txtamounttotal.Text = "Amount Total"
        '
        'txtamounttotal
        '
        Me.txtamounttotal.Location = New System.Drawing.Point(532, 74)
        Me.txtamounttotal.Name = "txtamounttotal"
        Me.txtamounttotal.Size = New System.Drawing.Size(240, 20)
        Me.txtamounttotal.TabIndex = 6
        '
        'lbl21txtdues
        '
        Me.lbl21txtdues.AutoSize = True
        Me.lbl21txtdues.Location = New System.Drawing.Point(12, 107)
        Me.lbl21txtdues.Name = "lbl21txtdues"
        Me.lbl21txtdues.Text = "Dues"
        '
        'txtdues
        '
        Me.txtdues.Location = New System.Drawing.Point(12, 121)
        Me.txtdues.Name = "txtdues"
        Me.txtdues.Size = New System.Drawing.Size(240, 20)
        Me.txtdues.TabIndex = 7
        '
        'lbl21txtgender
        '
        Me.lbl21txtgender.AutoSize = True
        Me.lbl21txtgender.Location = New System.Drawing.Point(272, 107)
        Me.lbl21txtgender.Name = "lbl21txtgender"
        Me.lbl21txtgender.Text = "Gender"
        '
        'txtgender
        '
        Me.txtgender.Location = New System.Drawing.Point(272, 121)
        Me.txtgender.Name = "txtgender"
        Me.txtgender.Size = New System.Drawing.Size(240, 20)
        Me.txtgender.TabIndex = 8
        '
        'lbl21txtname
        '
        Me.lbl21txtname.AutoSize = True
        Me.lbl21txtname.Location = New System.Drawing.Point(532, 107)
        Me.lbl21txtname.Name = "lbl21txtname"
        Me.lbl21txtname.Text = "Name"
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(532, 121)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(240, 20)
        Me.txtname.TabIndex = 9
        '
        'lbl21txtpay
        '
        Me.lbl21txtpay.AutoSize = True
        Me.lbl21txtpay.Location = New System.Drawing.Point(12, 154)
        Me.lbl21txtpay.Name = "lbl21txtpay"
        Me.lbl21txtpay.Text = "Pay"
        '
        'txtpay
        '
        Me.txtpay.Location = New System.Drawing.Point(12, 168)
        Me.txtpay.Name = "txtpay"
        Me.txtpay.Size = New System.Drawing.Size(240, 20)
        Me.txtpay.TabIndex = 10
        '
        'lbl21txtroomname
        '
        Me.lbl21txtroomname.AutoSize = True
        Me.lbl21txtroomname.Location = New System.Drawing.Point(272, 154)
        Me.lbl21txtroomname.Name = "lbl21txtroomname"
        Me.lbl21txtroomname.Text = "Room Name"
        '
        'txtroomname
        '
        Me.txtroomname.Location = New System.Drawing.Point(272, 168)
        Me.txtroomname.Name = "txtroomname"
        Me.txtroomname.Size = New System.Drawing.Size(240, 20)
        Me.txtroomname.TabIndex = 11
        '
        'patientidpdatewise
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 430)
        Me.Controls.Add(Me.txtroomname)
        Me.Controls.Add(Me.lbl21txtroomname)
        Me.Controls.Add(Me.txtpay)
        Me.Controls.Add(Me.lbl21txtpay)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.lbl21txtname)
        Me.Controls.Add(Me.txtgender)
        Me.Controls.Add(Me.lbl21txtgender)
        Me.Controls.Add(Me.txtdues)
        Me.Controls.Add(Me.lbl21txtdues)
        Me.Controls.Add(Me.txtamounttotal)
        Me.Controls.Add(Me.lbl21txtamounttotal)
        Me.Controls.Add(Me.txtage)
        Me.Controls.Add(Me.lbl21txtage)
        Me.Controls.Add(Me.txtadmitdate)
        Me.Controls.Add(Me.lbl21txtadmitdate)
        Me.Controls.Add(Me.txtaddress)
        Me.Controls.Add(Me.lbl21txtaddress)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.cmbrednoedit)
        Me.Controls.Add(Me.lbl21cmbrednoedit)
        Me.Controls.Add(Me.DataGridView1ipd)
        Me.Name = "patientidpdatewise"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "patientidpdatewise"
        CType(Me.DataGridView1ipd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl21cmbrednoedit As System.Windows.Forms.Label
    Friend WithEvents lbl21txtaddress As System.Windows.Forms.Label
    Friend WithEvents lbl21txtadmitdate As System.Windows.Forms.Label
    Friend WithEvents lbl21txtage As System.Windows.Forms.Label
    Friend WithEvents lbl21txtamounttotal As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdues As System.Windows.Forms.Label
    Friend WithEvents lbl21txtgender As System.Windows.Forms.Label
    Friend WithEvents lbl21txtname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpay As System.Windows.Forms.Label
    Friend WithEvents lbl21txtroomname As System.Windows.Forms.Label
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
