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
        Me.lblidno = New System.Windows.Forms.Label()
        Me.txtidno = New System.Windows.Forms.TextBox()
        Me.lblDATETIMEPIKER1testbooking = New System.Windows.Forms.Label()
        Me.DATETIMEPIKER1testbooking = New System.Windows.Forms.DateTimePicker()
        Me.lblaccountname = New System.Windows.Forms.Label()
        Me.txtaccountname = New System.Windows.Forms.TextBox()
        Me.lblComboBox3 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.lblaccounttype = New System.Windows.Forms.Label()
        Me.cmbaccounttype = New System.Windows.Forms.ComboBox()
        Me.lblmob1 = New System.Windows.Forms.Label()
        Me.txtmob1 = New System.Windows.Forms.TextBox()
        Me.lblselectdoct = New System.Windows.Forms.Label()
        Me.cmbselectdoct = New System.Windows.Forms.ComboBox()
        Me.lblmeettime = New System.Windows.Forms.Label()
        Me.cmbmeettime = New System.Windows.Forms.ComboBox()
        Me.lblremarks = New System.Windows.Forms.Label()
        Me.txtremarks = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblidno
        '
        Me.lblidno.Location = New System.Drawing.Point(12, 15)
        Me.lblidno.Name = "lblidno"
        Me.lblidno.AutoSize = True
        Me.lblidno.Text = "Id No"
        '
        'txtidno
        '
        Me.txtidno.Location = New System.Drawing.Point(150, 12)
        Me.txtidno.Name = "txtidno"
        Me.txtidno.Size = New System.Drawing.Size(260, 20)
        Me.txtidno.TabIndex = 0
        '
        'lblDATETIMEPIKER1testbooking
        '
        Me.lblDATETIMEPIKER1testbooking.Location = New System.Drawing.Point(12, 43)
        Me.lblDATETIMEPIKER1testbooking.Name = "lblDATETIMEPIKER1testbooking"
        Me.lblDATETIMEPIKER1testbooking.AutoSize = True
        Me.lblDATETIMEPIKER1testbooking.Text = "Appointment Date"
        '
        'DATETIMEPIKER1testbooking
        '
        Me.DATETIMEPIKER1testbooking.Location = New System.Drawing.Point(150, 40)
        Me.DATETIMEPIKER1testbooking.Name = "DATETIMEPIKER1testbooking"
        Me.DATETIMEPIKER1testbooking.Size = New System.Drawing.Size(260, 20)
        Me.DATETIMEPIKER1testbooking.TabIndex = 1
        Me.DATETIMEPIKER1testbooking.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DATETIMEPIKER1testbooking.CustomFormat = "dd-MM-yyyy"
        '
        'lblaccountname
        '
        Me.lblaccountname.Location = New System.Drawing.Point(12, 71)
        Me.lblaccountname.Name = "lblaccountname"
        Me.lblaccountname.AutoSize = True
        Me.lblaccountname.Text = "Patient Name"
        '
        'txtaccountname
        '
        Me.txtaccountname.Location = New System.Drawing.Point(150, 68)
        Me.txtaccountname.Name = "txtaccountname"
        Me.txtaccountname.Size = New System.Drawing.Size(260, 20)
        Me.txtaccountname.TabIndex = 2
        '
        'lblComboBox3
        '
        Me.lblComboBox3.Location = New System.Drawing.Point(12, 99)
        Me.lblComboBox3.Name = "lblComboBox3"
        Me.lblComboBox3.AutoSize = True
        Me.lblComboBox3.Text = "Appointment Type"
        '
        'ComboBox3
        '
        Me.ComboBox3.Location = New System.Drawing.Point(150, 96)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(260, 21)
        Me.ComboBox3.TabIndex = 3
        '
        'lblaccounttype
        '
        Me.lblaccounttype.Location = New System.Drawing.Point(12, 127)
        Me.lblaccounttype.Name = "lblaccounttype"
        Me.lblaccounttype.AutoSize = True
        Me.lblaccounttype.Text = "Type"
        '
        'cmbaccounttype
        '
        Me.cmbaccounttype.Location = New System.Drawing.Point(150, 124)
        Me.cmbaccounttype.Name = "cmbaccounttype"
        Me.cmbaccounttype.Size = New System.Drawing.Size(260, 21)
        Me.cmbaccounttype.TabIndex = 4
        '
        'lblmob1
        '
        Me.lblmob1.Location = New System.Drawing.Point(12, 155)
        Me.lblmob1.Name = "lblmob1"
        Me.lblmob1.AutoSize = True
        Me.lblmob1.Text = "Mobile No"
        '
        'txtmob1
        '
        Me.txtmob1.Location = New System.Drawing.Point(150, 152)
        Me.txtmob1.Name = "txtmob1"
        Me.txtmob1.Size = New System.Drawing.Size(260, 20)
        Me.txtmob1.TabIndex = 5
        '
        'lblselectdoct
        '
        Me.lblselectdoct.Location = New System.Drawing.Point(12, 183)
        Me.lblselectdoct.Name = "lblselectdoct"
        Me.lblselectdoct.AutoSize = True
        Me.lblselectdoct.Text = "Doctor"
        '
        'cmbselectdoct
        '
        Me.cmbselectdoct.Location = New System.Drawing.Point(150, 180)
        Me.cmbselectdoct.Name = "cmbselectdoct"
        Me.cmbselectdoct.Size = New System.Drawing.Size(260, 21)
        Me.cmbselectdoct.TabIndex = 6
        '
        'lblmeettime
        '
        Me.lblmeettime.Location = New System.Drawing.Point(12, 211)
        Me.lblmeettime.Name = "lblmeettime"
        Me.lblmeettime.AutoSize = True
        Me.lblmeettime.Text = "Time"
        '
        'cmbmeettime
        '
        Me.cmbmeettime.Location = New System.Drawing.Point(150, 208)
        Me.cmbmeettime.Name = "cmbmeettime"
        Me.cmbmeettime.Size = New System.Drawing.Size(260, 21)
        Me.cmbmeettime.TabIndex = 7
        '
        'lblremarks
        '
        Me.lblremarks.Location = New System.Drawing.Point(12, 239)
        Me.lblremarks.Name = "lblremarks"
        Me.lblremarks.AutoSize = True
        Me.lblremarks.Text = "Remarks"
        Me.lblremarks.Visible = False
        '
        'txtremarks
        '
        Me.txtremarks.Location = New System.Drawing.Point(150, 236)
        Me.txtremarks.Name = "txtremarks"
        Me.txtremarks.Size = New System.Drawing.Size(260, 20)
        Me.txtremarks.TabIndex = 8
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 264)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(90, 26)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "Save"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(108, 264)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(90, 26)
        Me.Button4.TabIndex = 10
        Me.Button4.Text = "Update"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(204, 264)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(90, 26)
        Me.Button3.TabIndex = 11
        Me.Button3.Text = "Delete"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(300, 264)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(90, 26)
        Me.Button2.TabIndex = 12
        Me.Button2.Text = "Close"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'appointmententry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(440, 310)
        Me.Controls.Add(Me.lblidno)
        Me.Controls.Add(Me.txtidno)
        Me.Controls.Add(Me.lblDATETIMEPIKER1testbooking)
        Me.Controls.Add(Me.DATETIMEPIKER1testbooking)
        Me.Controls.Add(Me.lblaccountname)
        Me.Controls.Add(Me.txtaccountname)
        Me.Controls.Add(Me.lblComboBox3)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.lblaccounttype)
        Me.Controls.Add(Me.cmbaccounttype)
        Me.Controls.Add(Me.lblmob1)
        Me.Controls.Add(Me.txtmob1)
        Me.Controls.Add(Me.lblselectdoct)
        Me.Controls.Add(Me.cmbselectdoct)
        Me.Controls.Add(Me.lblmeettime)
        Me.Controls.Add(Me.cmbmeettime)
        Me.Controls.Add(Me.lblremarks)
        Me.Controls.Add(Me.txtremarks)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Name = "appointmententry"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Appointment Entry"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblidno As System.Windows.Forms.Label
    Friend WithEvents txtidno As System.Windows.Forms.TextBox
    Friend WithEvents lblDATETIMEPIKER1testbooking As System.Windows.Forms.Label
    Friend WithEvents DATETIMEPIKER1testbooking As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblaccountname As System.Windows.Forms.Label
    Friend WithEvents txtaccountname As System.Windows.Forms.TextBox
    Friend WithEvents lblComboBox3 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents lblaccounttype As System.Windows.Forms.Label
    Friend WithEvents cmbaccounttype As System.Windows.Forms.ComboBox
    Friend WithEvents lblmob1 As System.Windows.Forms.Label
    Friend WithEvents txtmob1 As System.Windows.Forms.TextBox
    Friend WithEvents lblselectdoct As System.Windows.Forms.Label
    Friend WithEvents cmbselectdoct As System.Windows.Forms.ComboBox
    Friend WithEvents lblmeettime As System.Windows.Forms.Label
    Friend WithEvents cmbmeettime As System.Windows.Forms.ComboBox
    Friend WithEvents lblremarks As System.Windows.Forms.Label
    Friend WithEvents txtremarks As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
