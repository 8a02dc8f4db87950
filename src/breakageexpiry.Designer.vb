<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class breakageexpiry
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
        Me.cmbproductnamebr = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbproductnamebr = New System.Windows.Forms.Label()
        Me.cmbserial = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbserial = New System.Windows.Forms.Label()
        Me.DataGridView1registrationrpt = New System.Windows.Forms.DataGridView()
        CType(Me.DataGridView1registrationrpt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl21cmbproductnamebr
        '
        Me.lbl21cmbproductnamebr.AutoSize = True
        Me.lbl21cmbproductnamebr.Location = New System.Drawing.Point(12, 13)
        Me.lbl21cmbproductnamebr.Name = "lbl21cmbproductnamebr"
        Me.lbl21cmbproductnamebr.Text = "Productnamebr"
        '
        'cmbproductnamebr
        '
        Me.cmbproductnamebr.Location = New System.Drawing.Point(12, 27)
        Me.cmbproductnamebr.Name = "cmbproductnamebr"
        Me.cmbproductnamebr.Size = New System.Drawing.Size(240, 21)
        Me.cmbproductnamebr.TabIndex = 0
        '
        'lbl21cmbserial
        '
        Me.lbl21cmbserial.AutoSize = True
        Me.lbl21cmbserial.Location = New System.Drawing.Point(272, 13)
        Me.lbl21cmbserial.Name = "lbl21cmbserial"
        Me.lbl21cmbserial.Text = "Serial"
        '
        'cmbserial
        '
        Me.cmbserial.Location = New System.Drawing.Point(272, 27)
        Me.cmbserial.Name = "cmbserial"
        Me.cmbserial.Size = New System.Drawing.Size(240, 21)
        Me.cmbserial.TabIndex = 1
        '
        'DataGridView1registrationrpt
        '
        Me.DataGridView1registrationrpt.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1registrationrpt.Location = New System.Drawing.Point(12, 65)
        Me.DataGridView1registrationrpt.Name = "DataGridView1registrationrpt"
        Me.DataGridView1registrationrpt.Size = New System.Drawing.Size(776, 200)
        Me.DataGridView1registrationrpt.TabIndex = 2
        '
        'breakageexpiry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 289)
        Me.Controls.Add(Me.DataGridView1registrationrpt)
        Me.Controls.Add(Me.cmbserial)
        Me.Controls.Add(Me.lbl21cmbserial)
        Me.Controls.Add(Me.cmbproductnamebr)
        Me.Controls.Add(Me.lbl21cmbproductnamebr)
        Me.Name = "breakageexpiry"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "breakageexpiry"
        CType(Me.DataGridView1registrationrpt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbl21cmbproductnamebr As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbserial As System.Windows.Forms.Label
    Friend WithEvents cmbproductnamebr As System.Windows.Forms.ComboBox
    Friend WithEvents cmbserial As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridView1registrationrpt As System.Windows.Forms.DataGridView
End Class
