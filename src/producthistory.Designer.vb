<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class producthistory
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
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.DATETIMEPIKERreg = New System.Windows.Forms.DateTimePicker()
        Me.txtcompanyname = New System.Windows.Forms.TextBox()
        Me.txtpack = New System.Windows.Forms.TextBox()
        Me.cmbbatchno = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(10, 10)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(465, 22)
        Me.txtname.TabIndex = 0
        '
        'DATETIMEPIKERreg
        '
        Me.DATETIMEPIKERreg.Location = New System.Drawing.Point(10, 40)
        Me.DATETIMEPIKERreg.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DATETIMEPIKERreg.Name = "DATETIMEPIKERreg"
        Me.DATETIMEPIKERreg.Size = New System.Drawing.Size(465, 22)
        Me.DATETIMEPIKERreg.TabIndex = 1
        '
        'txtcompanyname
        '
        Me.txtcompanyname.Location = New System.Drawing.Point(10, 70)
        Me.txtcompanyname.Name = "txtcompanyname"
        Me.txtcompanyname.Size = New System.Drawing.Size(465, 22)
        Me.txtcompanyname.TabIndex = 2
        '
        'txtpack
        '
        Me.txtpack.Location = New System.Drawing.Point(10, 100)
        Me.txtpack.Name = "txtpack"
        Me.txtpack.Size = New System.Drawing.Size(465, 22)
        Me.txtpack.TabIndex = 3
        '
        'cmbbatchno
        '
        Me.cmbbatchno.Location = New System.Drawing.Point(10, 130)
        Me.cmbbatchno.Name = "cmbbatchno"
        Me.cmbbatchno.Size = New System.Drawing.Size(465, 22)
        Me.cmbbatchno.TabIndex = 4
        '
        'producthistory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(500, 180)
        Me.Controls.Add(Me.cmbbatchno)
        Me.Controls.Add(Me.txtpack)
        Me.Controls.Add(Me.txtcompanyname)
        Me.Controls.Add(Me.DATETIMEPIKERreg)
        Me.Controls.Add(Me.txtname)
        Me.Name = "producthistory"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "producthistory"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    Friend WithEvents DATETIMEPIKERreg As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtcompanyname As System.Windows.Forms.TextBox
    Friend WithEvents txtpack As System.Windows.Forms.TextBox
    Friend WithEvents cmbbatchno As System.Windows.Forms.ComboBox
End Class
