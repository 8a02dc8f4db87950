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
        Me.lbl21cmbaccounttype = New System.Windows.Forms.Label()
        Me.cmbmeettime = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbmeettime = New System.Windows.Forms.Label()
        Me.cmbselectdoct = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbselectdoct = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.DATETIMEPIKER1testbooking = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DATETIMEPIKER1testbooking = New System.Windows.Forms.Label()
        Me.txtaccountname = New System.Windows.Forms.TextBox()
        Me.lbl21txtaccountname = New System.Windows.Forms.Label()
        Me.txtidno = New System.Windows.Forms.TextBox()
        Me.lbl21txtidno = New System.Windows.Forms.Label()
        Me.txtmob1 = New System.Windows.Forms.TextBox()
        Me.lbl21txtmob1 = New System.Windows.Forms.Label()
        Me.txtremarks = New System.Windows.Forms.TextBox()
        Me.lbl21txtremarks = New System.Windows.Forms.Label()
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
        'lbl21cmbaccounttype
        '
        Me.lbl21cmbaccounttype.AutoSize = True
        Me.lbl21cmbaccounttype.Location = New System.Drawing.Point(12, 45)
        Me.lbl21cmbaccounttype.Name = "lbl21cmbaccounttype"
        Me.lbl21cmbaccounttype.Text = "Account Type"
        '
        'cmbaccounttype
        '
        Me.cmbaccounttype.Location = New System.Drawing.Point(12, 59)
        Me.cmbaccounttype.Name = "cmbaccounttype"
        Me.cmbaccounttype.Size = New System.Drawing.Size(240, 21)
        Me.cmbaccounttype.TabIndex = 3
        '
        'lbl21cmbmeettime
        '
        Me.lbl21cmbmeettime.AutoSize = True
        Me.lbl21cmbmeettime.Location = New System.Drawing.Point(272, 45)
        Me.lbl21cmbmeettime.Name = "lbl21cmbmeettime"
        Me.lbl21cmbmeettime.Text = "Meet Time"
        '
        'cmbmeettime
        '
        Me.cmbmeettime.Location = New System.Drawing.Point(272, 59)
        Me.cmbmeettime.Name = "cmbmeettime"
        Me.cmbmeettime.Size = New System.Drawing.Size(240, 21)
        Me.cmbmeettime.TabIndex = 4
        '
        'lbl21cmbselectdoct
        '
        Me.lbl21cmbselectdoct.AutoSize = True
        Me.lbl21cmbselectdoct.Location = New System.Drawing.Point(532, 45)
        Me.lbl21cmbselectdoct.Name = "lbl21cmbselectdoct"
        Me.lbl21cmbselectdoct.Text = "Select Doct"
        '
        'cmbselectdoct
        '
        Me.cmbselectdoct.Location = New System.Drawing.Point(532, 59)
        Me.cmbselectdoct.Name = "cmbselectdoct"
        Me.cmbselectdoct.Size = New System.Drawing.Size(240, 21)
        Me.cmbselectdoct.TabIndex = 5
        '
        'ComboBox3
        '
        Me.ComboBox3.Location = New System.Drawing.Point(12, 106)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(240, 21)
        Me.ComboBox3.TabIndex = 6
        '
        'lbl21DATETIMEPIKER1testbooking
        '
        Me.lbl21DATETIMEPIKER1testbooking.AutoSize = True
        Me.lbl21DATETIMEPIKER1testbooking.Location = New System.Drawing.Point(272, 92)
        Me.lbl21DATETIMEPIKER1testbooking.Name = "lbl21DATETIMEPIKER1testbooking"
        Me.lbl21DATETIMEPIKER1testbooking.Text = "Testbooking"
        '
        'DATETIMEPIKER1testbooking
        '
        Me.DATETIMEPIKER1testbooking.Location = New System.Drawing.Point(272, 106)
        Me.DATETIMEPIKER1testbooking.Name = "DATETIMEPIKER1testbooking"
        Me.DATETIMEPIKER1testbooking.Size = New System.Drawing.Size(240, 20)
        Me.DATETIMEPIKER1testbooking.TabIndex = 7
        '
        'lbl21txtaccountname
        '
        Me.lbl21txtaccountname.AutoSize = True
        Me.lbl21txtaccountname.Location = New System.Drawing.Point(532, 92)
        Me.lbl21txtaccountname.Name = "lbl21txtaccountname"
        Me.lbl21txtaccountname.Text = "Account Name"
        '
        'txtaccountname
        '
        Me.txtaccountname.Location = New System.Drawing.Point(532, 106)
        Me.txtaccountname.Name = "txtaccountname"
        Me.txtaccountname.Size = New System.Drawing.Size(240, 20)
        Me.txtaccountname.TabIndex = 8
        '
        'lbl21txtidno
        '
        Me.lbl21txtidno.AutoSize = True
        Me.lbl21txtidno.Location = New System.Drawing.Point(12, 139)
        Me.lbl21txtidno.Name = "lbl21txtidno"
        Me.lbl21txtidno.Text = "Id No"
        '
        'txtidno
        '
        Me.txtidno.Location = New System.Drawing.Point(12, 153)
        Me.txtidno.Name = "txtidno"
        Me.txtidno.Size = New System.Drawing.Size(240, 20)
        Me.txtidno.TabIndex = 9
        '
        'lbl21txtmob1
        '
        Me.lbl21txtmob1.AutoSize = True
        Me.lbl21txtmob1.Location = New System.Drawing.Point(272, 139)
        Me.lbl21txtmob1.Name = "lbl21txtmob1"
        Me.lbl21txtmob1.Text = "Mobile 1"
        '
        'txtmob1
        '
        Me.txtmob1.Location = New System.Drawing.Point(272, 153)
        Me.txtmob1.Name = "txtmob1"
        Me.txtmob1.Size = New System.Drawing.Size(240, 20)
        Me.txtmob1.TabIndex = 10
        '
        'lbl21txtremarks
        '
        Me.lbl21txtremarks.AutoSize = True
        Me.lbl21txtremarks.Location = New System.Drawing.Point(532, 139)
        Me.lbl21txtremarks.Name = "lbl21txtremarks"
        Me.lbl21txtremarks.Text = "Remarks"
        '
        'txtremarks
        '
        Me.txtremarks.Location = New System.Drawing.Point(532, 153)
        Me.txtremarks.Name = "txtremarks"
        Me.txtremarks.Size = New System.Drawing.Size(240, 20)
        Me.txtremarks.TabIndex = 11
        '
        'appointmententry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 203)
        Me.Controls.Add(Me.txtremarks)
        Me.Controls.Add(Me.lbl21txtremarks)
        Me.Controls.Add(Me.txtmob1)
        Me.Controls.Add(Me.lbl21txtmob1)
        Me.Controls.Add(Me.txtidno)
        Me.Controls.Add(Me.lbl21txtidno)
        Me.Controls.Add(Me.txtaccountname)
        Me.Controls.Add(Me.lbl21txtaccountname)
        Me.Controls.Add(Me.DATETIMEPIKER1testbooking)
        Me.Controls.Add(Me.lbl21DATETIMEPIKER1testbooking)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.cmbselectdoct)
        Me.Controls.Add(Me.lbl21cmbselectdoct)
        Me.Controls.Add(Me.cmbmeettime)
        Me.Controls.Add(Me.lbl21cmbmeettime)
        Me.Controls.Add(Me.cmbaccounttype)
        Me.Controls.Add(Me.lbl21cmbaccounttype)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Name = "appointmententry"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "appointmententry"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbl21cmbaccounttype As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbmeettime As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbselectdoct As System.Windows.Forms.Label
    Friend WithEvents lbl21DATETIMEPIKER1testbooking As System.Windows.Forms.Label
    Friend WithEvents lbl21txtaccountname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtidno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmob1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtremarks As System.Windows.Forms.Label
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
