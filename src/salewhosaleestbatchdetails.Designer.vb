<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class salewhosaleestbatchdetails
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
        Me.txtproductname = New System.Windows.Forms.TextBox()
        Me.lbl21txtproductname = New System.Windows.Forms.Label()
        Me.txtbatchno = New System.Windows.Forms.TextBox()
        Me.lbl21txtbatchno = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lbl21txtproductname
        '
        Me.lbl21txtproductname.AutoSize = True
        Me.lbl21txtproductname.Location = New System.Drawing.Point(12, 13)
        Me.lbl21txtproductname.Name = "lbl21txtproductname"
        Me.lbl21txtproductname.Text = "Product Name"
        '
        'txtproductname
        '
        Me.txtproductname.Location = New System.Drawing.Point(12, 27)
        Me.txtproductname.Name = "txtproductname"
        Me.txtproductname.Size = New System.Drawing.Size(240, 20)
        Me.txtproductname.TabIndex = 0
        '
        'lbl21txtbatchno
        '
        Me.lbl21txtbatchno.AutoSize = True
        Me.lbl21txtbatchno.Location = New System.Drawing.Point(272, 13)
        Me.lbl21txtbatchno.Name = "lbl21txtbatchno"
        Me.lbl21txtbatchno.Text = "Batch No"
        '
        'txtbatchno
        '
        Me.txtbatchno.Location = New System.Drawing.Point(272, 27)
        Me.txtbatchno.Name = "txtbatchno"
        Me.txtbatchno.Size = New System.Drawing.Size(240, 20)
        Me.txtbatchno.TabIndex = 1
        '
        'salewhosaleestbatchdetails
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(544, 135)
        Me.Controls.Add(Me.txtbatchno)
        Me.Controls.Add(Me.lbl21txtbatchno)
        Me.Controls.Add(Me.txtproductname)
        Me.Controls.Add(Me.lbl21txtproductname)
        Me.Name = "salewhosaleestbatchdetails"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "salewhosaleestbatchdetails"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbl21txtproductname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtbatchno As System.Windows.Forms.Label
    Friend WithEvents txtproductname As System.Windows.Forms.TextBox
    Friend WithEvents txtbatchno As System.Windows.Forms.TextBox
End Class
