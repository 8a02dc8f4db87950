<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class operationdateentryeye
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
        Me.lblentryno = New System.Windows.Forms.Label()
        Me.txtentryno = New System.Windows.Forms.ComboBox()
        Me.lblDateTimePicker1entry = New System.Windows.Forms.Label()
        Me.DateTimePicker1entry = New System.Windows.Forms.DateTimePicker()
        Me.lblpatientregno = New System.Windows.Forms.Label()
        Me.cmbpatientregno = New System.Windows.Forms.ComboBox()
        Me.lblpatientbillno = New System.Windows.Forms.Label()
        Me.txtpatientbillno = New System.Windows.Forms.TextBox()
        Me.lblpatientname = New System.Windows.Forms.Label()
        Me.txtpatientname = New System.Windows.Forms.TextBox()
        Me.lblupdatemobno = New System.Windows.Forms.Label()
        Me.txtupdatemobno = New System.Windows.Forms.TextBox()
        Me.lblrefbydoctor = New System.Windows.Forms.Label()
        Me.cmbrefbydoctor = New System.Windows.Forms.ComboBox()
        Me.lblDateTimePicker1operation = New System.Windows.Forms.Label()
        Me.DateTimePicker1operation = New System.Windows.Forms.DateTimePicker()
        Me.lbloperationtime = New System.Windows.Forms.Label()
        Me.txtoperationtime = New System.Windows.Forms.TextBox()
        Me.lbloperationnametype = New System.Windows.Forms.Label()
        Me.cmboperationnametype = New System.Windows.Forms.ComboBox()
        Me.lbloperationamt = New System.Windows.Forms.Label()
        Me.txtoperationamt = New System.Windows.Forms.TextBox()
        Me.lblotherextraamt = New System.Windows.Forms.Label()
        Me.txtotherextraamt = New System.Windows.Forms.TextBox()
        Me.lbltotalnetamt = New System.Windows.Forms.Label()
        Me.txttotalnetamt = New System.Windows.Forms.TextBox()
        Me.btnsave = New System.Windows.Forms.Button()
        Me.btnupdate = New System.Windows.Forms.Button()
        Me.btnndel = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.chkbilledit = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'lblentryno
        '
        Me.lblentryno.Location = New System.Drawing.Point(12, 15)
        Me.lblentryno.Name = "lblentryno"
        Me.lblentryno.AutoSize = True
        Me.lblentryno.Text = "Entry No"
        '
        'txtentryno
        '
        Me.txtentryno.Location = New System.Drawing.Point(150, 12)
        Me.txtentryno.Name = "txtentryno"
        Me.txtentryno.Size = New System.Drawing.Size(260, 21)
        Me.txtentryno.TabIndex = 0
        '
        'lblDateTimePicker1entry
        '
        Me.lblDateTimePicker1entry.Location = New System.Drawing.Point(12, 43)
        Me.lblDateTimePicker1entry.Name = "lblDateTimePicker1entry"
        Me.lblDateTimePicker1entry.AutoSize = True
        Me.lblDateTimePicker1entry.Text = "Entry Date"
        '
        'DateTimePicker1entry
        '
        Me.DateTimePicker1entry.Location = New System.Drawing.Point(150, 40)
        Me.DateTimePicker1entry.Name = "DateTimePicker1entry"
        Me.DateTimePicker1entry.Size = New System.Drawing.Size(260, 20)
        Me.DateTimePicker1entry.TabIndex = 1
        Me.DateTimePicker1entry.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1entry.CustomFormat = "dd-MM-yyyy"
        '
        'lblpatientregno
        '
        Me.lblpatientregno.Location = New System.Drawing.Point(12, 71)
        Me.lblpatientregno.Name = "lblpatientregno"
        Me.lblpatientregno.AutoSize = True
        Me.lblpatientregno.Text = "Patient Reg No"
        '
        'cmbpatientregno
        '
        Me.cmbpatientregno.Location = New System.Drawing.Point(150, 68)
        Me.cmbpatientregno.Name = "cmbpatientregno"
        Me.cmbpatientregno.Size = New System.Drawing.Size(260, 21)
        Me.cmbpatientregno.TabIndex = 2
        '
        'lblpatientbillno
        '
        Me.lblpatientbillno.Location = New System.Drawing.Point(12, 99)
        Me.lblpatientbillno.Name = "lblpatientbillno"
        Me.lblpatientbillno.AutoSize = True
        Me.lblpatientbillno.Text = "Bill No"
        '
        'txtpatientbillno
        '
        Me.txtpatientbillno.Location = New System.Drawing.Point(150, 96)
        Me.txtpatientbillno.Name = "txtpatientbillno"
        Me.txtpatientbillno.Size = New System.Drawing.Size(260, 20)
        Me.txtpatientbillno.TabIndex = 3
        '
        'lblpatientname
        '
        Me.lblpatientname.Location = New System.Drawing.Point(12, 127)
        Me.lblpatientname.Name = "lblpatientname"
        Me.lblpatientname.AutoSize = True
        Me.lblpatientname.Text = "Patient Name"
        '
        'txtpatientname
        '
        Me.txtpatientname.Location = New System.Drawing.Point(150, 124)
        Me.txtpatientname.Name = "txtpatientname"
        Me.txtpatientname.Size = New System.Drawing.Size(260, 20)
        Me.txtpatientname.TabIndex = 4
        '
        'lblupdatemobno
        '
        Me.lblupdatemobno.Location = New System.Drawing.Point(12, 155)
        Me.lblupdatemobno.Name = "lblupdatemobno"
        Me.lblupdatemobno.AutoSize = True
        Me.lblupdatemobno.Text = "Mobile No"
        '
        'txtupdatemobno
        '
        Me.txtupdatemobno.Location = New System.Drawing.Point(150, 152)
        Me.txtupdatemobno.Name = "txtupdatemobno"
        Me.txtupdatemobno.Size = New System.Drawing.Size(260, 20)
        Me.txtupdatemobno.TabIndex = 5
        '
        'lblrefbydoctor
        '
        Me.lblrefbydoctor.Location = New System.Drawing.Point(12, 183)
        Me.lblrefbydoctor.Name = "lblrefbydoctor"
        Me.lblrefbydoctor.AutoSize = True
        Me.lblrefbydoctor.Text = "Ref By Doctor"
        '
        'cmbrefbydoctor
        '
        Me.cmbrefbydoctor.Location = New System.Drawing.Point(150, 180)
        Me.cmbrefbydoctor.Name = "cmbrefbydoctor"
        Me.cmbrefbydoctor.Size = New System.Drawing.Size(260, 21)
        Me.cmbrefbydoctor.TabIndex = 6
        '
        'lblDateTimePicker1operation
        '
        Me.lblDateTimePicker1operation.Location = New System.Drawing.Point(12, 211)
        Me.lblDateTimePicker1operation.Name = "lblDateTimePicker1operation"
        Me.lblDateTimePicker1operation.AutoSize = True
        Me.lblDateTimePicker1operation.Text = "Operation Date"
        '
        'DateTimePicker1operation
        '
        Me.DateTimePicker1operation.Location = New System.Drawing.Point(150, 208)
        Me.DateTimePicker1operation.Name = "DateTimePicker1operation"
        Me.DateTimePicker1operation.Size = New System.Drawing.Size(260, 20)
        Me.DateTimePicker1operation.TabIndex = 7
        Me.DateTimePicker1operation.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1operation.CustomFormat = "dd-MM-yyyy"
        '
        'lbloperationtime
        '
        Me.lbloperationtime.Location = New System.Drawing.Point(12, 239)
        Me.lbloperationtime.Name = "lbloperationtime"
        Me.lbloperationtime.AutoSize = True
        Me.lbloperationtime.Text = "Operation Time"
        '
        'txtoperationtime
        '
        Me.txtoperationtime.Location = New System.Drawing.Point(150, 236)
        Me.txtoperationtime.Name = "txtoperationtime"
        Me.txtoperationtime.Size = New System.Drawing.Size(260, 20)
        Me.txtoperationtime.TabIndex = 8
        '
        'lbloperationnametype
        '
        Me.lbloperationnametype.Location = New System.Drawing.Point(12, 267)
        Me.lbloperationnametype.Name = "lbloperationnametype"
        Me.lbloperationnametype.AutoSize = True
        Me.lbloperationnametype.Text = "Operation"
        '
        'cmboperationnametype
        '
        Me.cmboperationnametype.Location = New System.Drawing.Point(150, 264)
        Me.cmboperationnametype.Name = "cmboperationnametype"
        Me.cmboperationnametype.Size = New System.Drawing.Size(260, 21)
        Me.cmboperationnametype.TabIndex = 9
        '
        'lbloperationamt
        '
        Me.lbloperationamt.Location = New System.Drawing.Point(12, 295)
        Me.lbloperationamt.Name = "lbloperationamt"
        Me.lbloperationamt.AutoSize = True
        Me.lbloperationamt.Text = "Operation Amount"
        '
        'txtoperationamt
        '
        Me.txtoperationamt.Location = New System.Drawing.Point(150, 292)
        Me.txtoperationamt.Name = "txtoperationamt"
        Me.txtoperationamt.Size = New System.Drawing.Size(260, 20)
        Me.txtoperationamt.TabIndex = 10
        '
        'lblotherextraamt
        '
        Me.lblotherextraamt.Location = New System.Drawing.Point(12, 323)
        Me.lblotherextraamt.Name = "lblotherextraamt"
        Me.lblotherextraamt.AutoSize = True
        Me.lblotherextraamt.Text = "Other Extra Amount"
        '
        'txtotherextraamt
        '
        Me.txtotherextraamt.Location = New System.Drawing.Point(150, 320)
        Me.txtotherextraamt.Name = "txtotherextraamt"
        Me.txtotherextraamt.Size = New System.Drawing.Size(260, 20)
        Me.txtotherextraamt.TabIndex = 11
        '
        'lbltotalnetamt
        '
        Me.lbltotalnetamt.Location = New System.Drawing.Point(12, 351)
        Me.lbltotalnetamt.Name = "lbltotalnetamt"
        Me.lbltotalnetamt.AutoSize = True
        Me.lbltotalnetamt.Text = "Net Amount"
        '
        'txttotalnetamt
        '
        Me.txttotalnetamt.Location = New System.Drawing.Point(150, 348)
        Me.txttotalnetamt.Name = "txttotalnetamt"
        Me.txttotalnetamt.Size = New System.Drawing.Size(260, 20)
        Me.txttotalnetamt.TabIndex = 12
        '
        'btnsave
        '
        Me.btnsave.Location = New System.Drawing.Point(12, 376)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(90, 26)
        Me.btnsave.TabIndex = 13
        Me.btnsave.Text = "Save"
        Me.btnsave.UseVisualStyleBackColor = True
        '
        'btnupdate
        '
        Me.btnupdate.Location = New System.Drawing.Point(108, 376)
        Me.btnupdate.Name = "btnupdate"
        Me.btnupdate.Size = New System.Drawing.Size(90, 26)
        Me.btnupdate.TabIndex = 14
        Me.btnupdate.Text = "Update"
        Me.btnupdate.UseVisualStyleBackColor = True
        '
        'btnndel
        '
        Me.btnndel.Location = New System.Drawing.Point(204, 376)
        Me.btnndel.Name = "btnndel"
        Me.btnndel.Size = New System.Drawing.Size(90, 26)
        Me.btnndel.TabIndex = 15
        Me.btnndel.Text = "Delete"
        Me.btnndel.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(300, 376)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(90, 26)
        Me.Button4.TabIndex = 16
        Me.Button4.Text = "Close"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'chkbilledit
        '
        Me.chkbilledit.Location = New System.Drawing.Point(12, 412)
        Me.chkbilledit.Name = "chkbilledit"
        Me.chkbilledit.Size = New System.Drawing.Size(120, 20)
        Me.chkbilledit.TabIndex = 17
        Me.chkbilledit.Text = "Edit entry"
        Me.chkbilledit.Visible = False
        '
        'operationdateentryeye
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(440, 422)
        Me.Controls.Add(Me.lblentryno)
        Me.Controls.Add(Me.txtentryno)
        Me.Controls.Add(Me.lblDateTimePicker1entry)
        Me.Controls.Add(Me.DateTimePicker1entry)
        Me.Controls.Add(Me.lblpatientregno)
        Me.Controls.Add(Me.cmbpatientregno)
        Me.Controls.Add(Me.lblpatientbillno)
        Me.Controls.Add(Me.txtpatientbillno)
        Me.Controls.Add(Me.lblpatientname)
        Me.Controls.Add(Me.txtpatientname)
        Me.Controls.Add(Me.lblupdatemobno)
        Me.Controls.Add(Me.txtupdatemobno)
        Me.Controls.Add(Me.lblrefbydoctor)
        Me.Controls.Add(Me.cmbrefbydoctor)
        Me.Controls.Add(Me.lblDateTimePicker1operation)
        Me.Controls.Add(Me.DateTimePicker1operation)
        Me.Controls.Add(Me.lbloperationtime)
        Me.Controls.Add(Me.txtoperationtime)
        Me.Controls.Add(Me.lbloperationnametype)
        Me.Controls.Add(Me.cmboperationnametype)
        Me.Controls.Add(Me.lbloperationamt)
        Me.Controls.Add(Me.txtoperationamt)
        Me.Controls.Add(Me.lblotherextraamt)
        Me.Controls.Add(Me.txtotherextraamt)
        Me.Controls.Add(Me.lbltotalnetamt)
        Me.Controls.Add(Me.txttotalnetamt)
        Me.Controls.Add(Me.btnsave)
        Me.Controls.Add(Me.btnupdate)
        Me.Controls.Add(Me.btnndel)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.chkbilledit)
        Me.Name = "operationdateentryeye"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Operation Date Entry"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblentryno As System.Windows.Forms.Label
    Friend WithEvents txtentryno As System.Windows.Forms.ComboBox
    Friend WithEvents lblDateTimePicker1entry As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1entry As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblpatientregno As System.Windows.Forms.Label
    Friend WithEvents cmbpatientregno As System.Windows.Forms.ComboBox
    Friend WithEvents lblpatientbillno As System.Windows.Forms.Label
    Friend WithEvents txtpatientbillno As System.Windows.Forms.TextBox
    Friend WithEvents lblpatientname As System.Windows.Forms.Label
    Friend WithEvents txtpatientname As System.Windows.Forms.TextBox
    Friend WithEvents lblupdatemobno As System.Windows.Forms.Label
    Friend WithEvents txtupdatemobno As System.Windows.Forms.TextBox
    Friend WithEvents lblrefbydoctor As System.Windows.Forms.Label
    Friend WithEvents cmbrefbydoctor As System.Windows.Forms.ComboBox
    Friend WithEvents lblDateTimePicker1operation As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1operation As System.Windows.Forms.DateTimePicker
    Friend WithEvents lbloperationtime As System.Windows.Forms.Label
    Friend WithEvents txtoperationtime As System.Windows.Forms.TextBox
    Friend WithEvents lbloperationnametype As System.Windows.Forms.Label
    Friend WithEvents cmboperationnametype As System.Windows.Forms.ComboBox
    Friend WithEvents lbloperationamt As System.Windows.Forms.Label
    Friend WithEvents txtoperationamt As System.Windows.Forms.TextBox
    Friend WithEvents lblotherextraamt As System.Windows.Forms.Label
    Friend WithEvents txtotherextraamt As System.Windows.Forms.TextBox
    Friend WithEvents lbltotalnetamt As System.Windows.Forms.Label
    Friend WithEvents txttotalnetamt As System.Windows.Forms.TextBox
    Friend WithEvents btnsave As System.Windows.Forms.Button
    Friend WithEvents btnupdate As System.Windows.Forms.Button
    Friend WithEvents btnndel As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents chkbilledit As System.Windows.Forms.CheckBox
End Class
