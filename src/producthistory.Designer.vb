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
        Me.lbl21txtname = New System.Windows.Forms.Label()
        Me.DATETIMEPIKERreg = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DATETIMEPIKERreg = New System.Windows.Forms.Label()
        Me.txtcompanyname = New System.Windows.Forms.TextBox()
        Me.lbl21txtcompanyname = New System.Windows.Forms.Label()
        Me.txtpack = New System.Windows.Forms.TextBox()
        Me.lbl21txtpack = New System.Windows.Forms.Label()
        Me.cmbbatchno = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbbatchno = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lbl21txtname
        '
        Me.lbl21txtname.AutoSize = True
        Me.lbl21txtname.Location = New System.Drawing.Point(10, 11)
        Me.lbl21txtname.Name = "lbl21txtname"
        Me.lbl21txtname.Text = "Name"
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(10, 25)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(465, 22)
        Me.txtname.TabIndex = 0
        '
        'lbl21DATETIMEPIKERreg
        '
        Me.lbl21DATETIMEPIKERreg.AutoSize = True
        Me.lbl21DATETIMEPIKERreg.Location = New System.Drawing.Point(10, 56)
        Me.lbl21DATETIMEPIKERreg.Name = "lbl21DATETIMEPIKERreg"
        Me.lbl21DATETIMEPIKERreg.Text = "Reg"
        '
        'DATETIMEPIKERreg
        '
        Me.DATETIMEPIKERreg.Location = New System.Drawing.Point(10, 70)
        Me.DATETIMEPIKERreg.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DATETIMEPIKERreg.Name = "DATETIMEPIKERreg"
        Me.DATETIMEPIKERreg.Size = New System.Drawing.Size(465, 22)
        Me.DATETIMEPIKERreg.TabIndex = 1
        '
        'lbl21txtcompanyname
        '
        Me.lbl21txtcompanyname.AutoSize = True
        Me.lbl21txtcompanyname.Location = New System.Drawing.Point(10, 101)
        Me.lbl21txtcompanyname.Name = "lbl21txtcompanyname"
        Me.lbl21txtcompanyname.Text = "Company Name"
        '
        'txtcompanyname
        '
        Me.txtcompanyname.Location = New System.Drawing.Point(10, 115)
        Me.txtcompanyname.Name = "txtcompanyname"
        Me.txtcompanyname.Size = New System.Drawing.Size(465, 22)
        Me.txtcompanyname.TabIndex = 2
        '
        'lbl21txtpack
        '
        Me.lbl21txtpack.AutoSize = True
        Me.lbl21txtpack.Location = New System.Drawing.Point(10, 146)
        Me.lbl21txtpack.Name = "lbl21txtpack"
        Me.lbl21txtpack.Text = "Pack"
        '
        'txtpack
        '
        Me.txtpack.Location = New System.Drawing.Point(10, 160)
        Me.txtpack.Name = "txtpack"
        Me.txtpack.Size = New System.Drawing.Size(465, 22)
        Me.txtpack.TabIndex = 3
        '
        'lbl21cmbbatchno
        '
        Me.lbl21cmbbatchno.AutoSize = True
        Me.lbl21cmbbatchno.Location = New System.Drawing.Point(10, 191)
        Me.lbl21cmbbatchno.Name = "lbl21cmbbatchno"
        Me.lbl21cmbbatchno.Text = "Batch No"
        '
        'cmbbatchno
        '
        Me.cmbbatchno.Location = New System.Drawing.Point(10, 205)
        Me.cmbbatchno.Name = "cmbbatchno"
        Me.cmbbatchno.Size = New System.Drawing.Size(465, 22)
        Me.cmbbatchno.TabIndex = 4
        '
        'producthistory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(500, 255)
        Me.Controls.Add(Me.cmbbatchno)
        Me.Controls.Add(Me.lbl21cmbbatchno)
        Me.Controls.Add(Me.txtpack)
        Me.Controls.Add(Me.lbl21txtpack)
        Me.Controls.Add(Me.txtcompanyname)
        Me.Controls.Add(Me.lbl21txtcompanyname)
        Me.Controls.Add(Me.DATETIMEPIKERreg)
        Me.Controls.Add(Me.lbl21DATETIMEPIKERreg)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.lbl21txtname)
        Me.Name = "producthistory"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "producthistory"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl21txtname As System.Windows.Forms.Label
    Friend WithEvents lbl21DATETIMEPIKERreg As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcompanyname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpack As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbbatchno As System.Windows.Forms.Label
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    Friend WithEvents DATETIMEPIKERreg As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtcompanyname As System.Windows.Forms.TextBox
    Friend WithEvents txtpack As System.Windows.Forms.TextBox
    Friend WithEvents cmbbatchno As System.Windows.Forms.ComboBox
End Class
