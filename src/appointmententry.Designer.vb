<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class appointmententry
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
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.cmbaccounttype = New System.Windows.Forms.ComboBox()
        Me.cmbmeettime = New System.Windows.Forms.ComboBox()
        Me.cmbselectdoct = New System.Windows.Forms.ComboBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.DATETIMEPIKER1testbooking = New System.Windows.Forms.DateTimePicker()
        Me.txtaccountname = New System.Windows.Forms.TextBox()
        Me.txtidno = New System.Windows.Forms.TextBox()
        Me.txtmob1 = New System.Windows.Forms.TextBox()
        Me.txtremarks = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(12, 12)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(100, 23)
        Me.Button3.TabIndex = 0
        Me.Button3.Text = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(272, 12)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(100, 23)
        Me.Button4.TabIndex = 1
        Me.Button4.Text = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(532, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 23)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'cmbaccounttype
        '
        Me.cmbaccounttype.Location = New System.Drawing.Point(12, 44)
        Me.cmbaccounttype.Name = "cmbaccounttype"
        Me.cmbaccounttype.Size = New System.Drawing.Size(240, 21)
        Me.cmbaccounttype.TabIndex = 3
        '
        'cmbmeettime
        '
        Me.cmbmeettime.Location = New System.Drawing.Point(272, 44)
        Me.cmbmeettime.Name = "cmbmeettime"
        Me.cmbmeettime.Size = New System.Drawing.Size(240, 21)
        Me.cmbmeettime.TabIndex = 4
        '
        'cmbselectdoct
        '
        Me.cmbselectdoct.Location = New System.Drawing.Point(532, 44)
        Me.cmbselectdoct.Name = "cmbselectdoct"
        Me.cmbselectdoct.Size = New System.Drawing.Size(240, 21)
        Me.cmbselectdoct.TabIndex = 5
        '
        'ComboBox3
        '
        Me.ComboBox3.Location = New System.Drawing.Point(12, 76)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(240, 21)
        Me.ComboBox3.TabIndex = 6
        '
        'DATETIMEPIKER1testbooking
        '
        Me.DATETIMEPIKER1testbooking.Location = New System.Drawing.Point(272, 76)
        Me.DATETIMEPIKER1testbooking.Name = "DATETIMEPIKER1testbooking"
        Me.DATETIMEPIKER1testbooking.Size = New System.Drawing.Size(240, 20)
        Me.DATETIMEPIKER1testbooking.TabIndex = 7
        '
        'txtaccountname
        '
        Me.txtaccountname.Location = New System.Drawing.Point(532, 76)
        Me.txtaccountname.Name = "txtaccountname"
        Me.txtaccountname.Size = New System.Drawing.Size(240, 20)
        Me.txtaccountname.TabIndex = 8
        '
        'txtidno
        '
        Me.txtidno.Location = New System.Drawing.Point(12, 108)
        Me.txtidno.Name = "txtidno"
        Me.txtidno.Size = New System.Drawing.Size(240, 20)
        Me.txtidno.TabIndex = 9
        '
        'txtmob1
        '
        Me.txtmob1.Location = New System.Drawing.Point(272, 108)
        Me.txtmob1.Name = "txtmob1"
        Me.txtmob1.Size = New System.Drawing.Size(240, 20)
        Me.txtmob1.TabIndex = 10
        '
        'txtremarks
        '
        Me.txtremarks.Location = New System.Drawing.Point(532, 108)
        Me.txtremarks.Name = "txtremarks"
        Me.txtremarks.Size = New System.Drawing.Size(240, 20)
        Me.txtremarks.TabIndex = 11
        '
        'appointmententry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 158)
        Me.Controls.Add(Me.txtremarks)
        Me.Controls.Add(Me.txtmob1)
        Me.Controls.Add(Me.txtidno)
        Me.Controls.Add(Me.txtaccountname)
        Me.Controls.Add(Me.DATETIMEPIKER1testbooking)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.cmbselectdoct)
        Me.Controls.Add(Me.cmbmeettime)
        Me.Controls.Add(Me.cmbaccounttype)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Name = "appointmententry"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "appointmententry"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents cmbaccounttype As System.Windows.Forms.ComboBox
    Friend WithEvents cmbmeettime As System.Windows.Forms.ComboBox
    Friend WithEvents cmbselectdoct As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents DATETIMEPIKER1testbooking As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtaccountname As System.Windows.Forms.TextBox
    Friend WithEvents txtidno As System.Windows.Forms.TextBox
    Friend WithEvents txtmob1 As System.Windows.Forms.TextBox
    Friend WithEvents txtremarks As System.Windows.Forms.TextBox
End Class
