<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class registrationentryeye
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
        Me.lblregid = New System.Windows.Forms.Label()
        Me.txtregid = New System.Windows.Forms.TextBox()
        Me.lblregbillno = New System.Windows.Forms.Label()
        Me.txtregbillno = New System.Windows.Forms.TextBox()
        Me.lblDateTimePicker1reg = New System.Windows.Forms.Label()
        Me.DateTimePicker1reg = New System.Windows.Forms.DateTimePicker()
        Me.lblname = New System.Windows.Forms.Label()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.lblage = New System.Windows.Forms.Label()
        Me.txtage = New System.Windows.Forms.TextBox()
        Me.lblsex = New System.Windows.Forms.Label()
        Me.cmbsex = New System.Windows.Forms.ComboBox()
        Me.lblmob1 = New System.Windows.Forms.Label()
        Me.txtmob1 = New System.Windows.Forms.TextBox()
        Me.lbladdress1 = New System.Windows.Forms.Label()
        Me.txtaddress1 = New System.Windows.Forms.TextBox()
        Me.lblrefby = New System.Windows.Forms.Label()
        Me.cmbrefby = New System.Windows.Forms.ComboBox()
        Me.lblgroup = New System.Windows.Forms.Label()
        Me.cmbgroup = New System.Windows.Forms.ComboBox()
        Me.lblpatienttype = New System.Windows.Forms.Label()
        Me.cmbpatienttype = New System.Windows.Forms.ComboBox()
        Me.lblviewfee = New System.Windows.Forms.Label()
        Me.txtviewfee = New System.Windows.Forms.TextBox()
        Me.lblpaidfee = New System.Windows.Forms.Label()
        Me.txtpaidfee = New System.Windows.Forms.TextBox()
        Me.btnsave = New System.Windows.Forms.Button()
        Me.btnupdate = New System.Windows.Forms.Button()
        Me.btnndel = New System.Windows.Forms.Button()
        Me.btnpritonly = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.SuspendLayout()
        '
        'lblregid
        '
        Me.lblregid.Location = New System.Drawing.Point(12, 27)
        Me.lblregid.Name = "lblregid"
        Me.lblregid.AutoSize = True
        Me.lblregid.Text = "Reg No"
        '
        'txtregid
        '
        Me.txtregid.Location = New System.Drawing.Point(150, 24)
        Me.txtregid.Name = "txtregid"
        Me.txtregid.Size = New System.Drawing.Size(260, 20)
        Me.txtregid.TabIndex = 0
        '
        'lblregbillno
        '
        Me.lblregbillno.Location = New System.Drawing.Point(12, 55)
        Me.lblregbillno.Name = "lblregbillno"
        Me.lblregbillno.AutoSize = True
        Me.lblregbillno.Text = "Bill No"
        '
        'txtregbillno
        '
        Me.txtregbillno.Location = New System.Drawing.Point(150, 52)
        Me.txtregbillno.Name = "txtregbillno"
        Me.txtregbillno.Size = New System.Drawing.Size(260, 20)
        Me.txtregbillno.TabIndex = 1
        '
        'lblDateTimePicker1reg
        '
        Me.lblDateTimePicker1reg.Location = New System.Drawing.Point(12, 83)
        Me.lblDateTimePicker1reg.Name = "lblDateTimePicker1reg"
        Me.lblDateTimePicker1reg.AutoSize = True
        Me.lblDateTimePicker1reg.Text = "Reg Date"
        '
        'DateTimePicker1reg
        '
        Me.DateTimePicker1reg.Location = New System.Drawing.Point(150, 80)
        Me.DateTimePicker1reg.Name = "DateTimePicker1reg"
        Me.DateTimePicker1reg.Size = New System.Drawing.Size(260, 20)
        Me.DateTimePicker1reg.TabIndex = 2
        Me.DateTimePicker1reg.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1reg.CustomFormat = "dd-MM-yyyy"
        '
        'lblname
        '
        Me.lblname.Location = New System.Drawing.Point(12, 111)
        Me.lblname.Name = "lblname"
        Me.lblname.AutoSize = True
        Me.lblname.Text = "Patient Name"
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(150, 108)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(260, 20)
        Me.txtname.TabIndex = 3
        '
        'lblage
        '
        Me.lblage.Location = New System.Drawing.Point(12, 139)
        Me.lblage.Name = "lblage"
        Me.lblage.AutoSize = True
        Me.lblage.Text = "Age"
        Me.lblage.Visible = False
        '
        'txtage
        '
        Me.txtage.Location = New System.Drawing.Point(150, 136)
        Me.txtage.Name = "txtage"
        Me.txtage.Size = New System.Drawing.Size(260, 20)
        Me.txtage.TabIndex = 4
        '
        'lblsex
        '
        Me.lblsex.Location = New System.Drawing.Point(12, 167)
        Me.lblsex.Name = "lblsex"
        Me.lblsex.AutoSize = True
        Me.lblsex.Text = "Sex"
        Me.lblsex.Visible = False
        '
        'cmbsex
        '
        Me.cmbsex.Location = New System.Drawing.Point(150, 164)
        Me.cmbsex.Name = "cmbsex"
        Me.cmbsex.Size = New System.Drawing.Size(260, 21)
        Me.cmbsex.TabIndex = 5
        '
        'lblmob1
        '
        Me.lblmob1.Location = New System.Drawing.Point(12, 195)
        Me.lblmob1.Name = "lblmob1"
        Me.lblmob1.AutoSize = True
        Me.lblmob1.Text = "Mobile No"
        '
        'txtmob1
        '
        Me.txtmob1.Location = New System.Drawing.Point(150, 192)
        Me.txtmob1.Name = "txtmob1"
        Me.txtmob1.Size = New System.Drawing.Size(260, 20)
        Me.txtmob1.TabIndex = 6
        '
        'lbladdress1
        '
        Me.lbladdress1.Location = New System.Drawing.Point(12, 223)
        Me.lbladdress1.Name = "lbladdress1"
        Me.lbladdress1.AutoSize = True
        Me.lbladdress1.Text = "Address"
        '
        'txtaddress1
        '
        Me.txtaddress1.Location = New System.Drawing.Point(150, 220)
        Me.txtaddress1.Name = "txtaddress1"
        Me.txtaddress1.Size = New System.Drawing.Size(260, 20)
        Me.txtaddress1.TabIndex = 7
        '
        'lblrefby
        '
        Me.lblrefby.Location = New System.Drawing.Point(12, 251)
        Me.lblrefby.Name = "lblrefby"
        Me.lblrefby.AutoSize = True
        Me.lblrefby.Text = "Ref By"
        '
        'cmbrefby
        '
        Me.cmbrefby.Location = New System.Drawing.Point(150, 248)
        Me.cmbrefby.Name = "cmbrefby"
        Me.cmbrefby.Size = New System.Drawing.Size(260, 21)
        Me.cmbrefby.TabIndex = 8
        '
        'lblgroup
        '
        Me.lblgroup.Location = New System.Drawing.Point(12, 279)
        Me.lblgroup.Name = "lblgroup"
        Me.lblgroup.AutoSize = True
        Me.lblgroup.Text = "Patient Type"
        '
        'cmbgroup
        '
        Me.cmbgroup.Location = New System.Drawing.Point(150, 276)
        Me.cmbgroup.Name = "cmbgroup"
        Me.cmbgroup.Size = New System.Drawing.Size(260, 21)
        Me.cmbgroup.TabIndex = 9
        '
        'lblpatienttype
        '
        Me.lblpatienttype.Location = New System.Drawing.Point(12, 307)
        Me.lblpatienttype.Name = "lblpatienttype"
        Me.lblpatienttype.AutoSize = True
        Me.lblpatienttype.Text = "Cabin"
        '
        'cmbpatienttype
        '
        Me.cmbpatienttype.Location = New System.Drawing.Point(150, 304)
        Me.cmbpatienttype.Name = "cmbpatienttype"
        Me.cmbpatienttype.Size = New System.Drawing.Size(260, 21)
        Me.cmbpatienttype.TabIndex = 10
        '
        'lblviewfee
        '
        Me.lblviewfee.Location = New System.Drawing.Point(12, 335)
        Me.lblviewfee.Name = "lblviewfee"
        Me.lblviewfee.AutoSize = True
        Me.lblviewfee.Text = "Fee"
        '
        'txtviewfee
        '
        Me.txtviewfee.Location = New System.Drawing.Point(150, 332)
        Me.txtviewfee.Name = "txtviewfee"
        Me.txtviewfee.Size = New System.Drawing.Size(260, 20)
        Me.txtviewfee.TabIndex = 11
        '
        'lblpaidfee
        '
        Me.lblpaidfee.Location = New System.Drawing.Point(12, 363)
        Me.lblpaidfee.Name = "lblpaidfee"
        Me.lblpaidfee.AutoSize = True
        Me.lblpaidfee.Text = "Paid"
        '
        'txtpaidfee
        '
        Me.txtpaidfee.Location = New System.Drawing.Point(150, 360)
        Me.txtpaidfee.Name = "txtpaidfee"
        Me.txtpaidfee.Size = New System.Drawing.Size(260, 20)
        Me.txtpaidfee.TabIndex = 12
        '
        'btnsave
        '
        Me.btnsave.Location = New System.Drawing.Point(12, 400)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(90, 26)
        Me.btnsave.TabIndex = 13
        Me.btnsave.Text = "Save"
        Me.btnsave.UseVisualStyleBackColor = True
        '
        'btnupdate
        '
        Me.btnupdate.Location = New System.Drawing.Point(108, 400)
        Me.btnupdate.Name = "btnupdate"
        Me.btnupdate.Size = New System.Drawing.Size(90, 26)
        Me.btnupdate.TabIndex = 14
        Me.btnupdate.Text = "Update"
        Me.btnupdate.UseVisualStyleBackColor = True
        '
        'btnndel
        '
        Me.btnndel.Location = New System.Drawing.Point(204, 400)
        Me.btnndel.Name = "btnndel"
        Me.btnndel.Size = New System.Drawing.Size(90, 26)
        Me.btnndel.TabIndex = 15
        Me.btnndel.Text = "Delete"
        Me.btnndel.UseVisualStyleBackColor = True
        '
        'btnpritonly
        '
        Me.btnpritonly.Location = New System.Drawing.Point(300, 400)
        Me.btnpritonly.Name = "btnpritonly"
        Me.btnpritonly.Size = New System.Drawing.Size(90, 26)
        Me.btnpritonly.TabIndex = 16
        Me.btnpritonly.Text = "Print"
        Me.btnpritonly.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(396, 400)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(90, 26)
        Me.Button4.TabIndex = 17
        Me.Button4.Text = "Close"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(6, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(440, 390)
        Me.GroupBox2.TabIndex = 18
        Me.GroupBox2.Text = "Registration"
        '
        'DataGridView3
        '
        Me.DataGridView3.Location = New System.Drawing.Point(460, 12)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.Size = New System.Drawing.Size(330, 380)
        Me.DataGridView3.Visible = False
        Me.DataGridView3.TabIndex = 19
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.ColumnCount = 3
        Me.DataGridView3.Columns(0).HeaderText = "Reg Date"
        Me.DataGridView3.Columns(1).HeaderText = "Reg No"
        Me.DataGridView3.Columns(2).HeaderText = "Bill No"
                '
        'registrationentryeye
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 440)
        Me.GroupBox2.Controls.Add(Me.lblregid)
        Me.GroupBox2.Controls.Add(Me.txtregid)
        Me.GroupBox2.Controls.Add(Me.lblregbillno)
        Me.GroupBox2.Controls.Add(Me.txtregbillno)
        Me.GroupBox2.Controls.Add(Me.lblDateTimePicker1reg)
        Me.GroupBox2.Controls.Add(Me.DateTimePicker1reg)
        Me.GroupBox2.Controls.Add(Me.lblname)
        Me.GroupBox2.Controls.Add(Me.txtname)
        Me.GroupBox2.Controls.Add(Me.lblage)
        Me.GroupBox2.Controls.Add(Me.txtage)
        Me.GroupBox2.Controls.Add(Me.lblsex)
        Me.GroupBox2.Controls.Add(Me.cmbsex)
        Me.GroupBox2.Controls.Add(Me.lblmob1)
        Me.GroupBox2.Controls.Add(Me.txtmob1)
        Me.GroupBox2.Controls.Add(Me.lbladdress1)
        Me.GroupBox2.Controls.Add(Me.txtaddress1)
        Me.GroupBox2.Controls.Add(Me.lblrefby)
        Me.GroupBox2.Controls.Add(Me.cmbrefby)
        Me.GroupBox2.Controls.Add(Me.lblgroup)
        Me.GroupBox2.Controls.Add(Me.cmbgroup)
        Me.GroupBox2.Controls.Add(Me.lblpatienttype)
        Me.GroupBox2.Controls.Add(Me.cmbpatienttype)
        Me.GroupBox2.Controls.Add(Me.lblviewfee)
        Me.GroupBox2.Controls.Add(Me.txtviewfee)
        Me.GroupBox2.Controls.Add(Me.lblpaidfee)
        Me.GroupBox2.Controls.Add(Me.txtpaidfee)
        Me.Controls.Add(Me.btnsave)
        Me.Controls.Add(Me.btnupdate)
        Me.Controls.Add(Me.btnndel)
        Me.Controls.Add(Me.btnpritonly)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.DataGridView3)
        Me.Name = "registrationentryeye"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Eye OPD Registration"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblregid As System.Windows.Forms.Label
    Friend WithEvents txtregid As System.Windows.Forms.TextBox
    Friend WithEvents lblregbillno As System.Windows.Forms.Label
    Friend WithEvents txtregbillno As System.Windows.Forms.TextBox
    Friend WithEvents lblDateTimePicker1reg As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1reg As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblname As System.Windows.Forms.Label
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    Friend WithEvents lblage As System.Windows.Forms.Label
    Friend WithEvents txtage As System.Windows.Forms.TextBox
    Friend WithEvents lblsex As System.Windows.Forms.Label
    Friend WithEvents cmbsex As System.Windows.Forms.ComboBox
    Friend WithEvents lblmob1 As System.Windows.Forms.Label
    Friend WithEvents txtmob1 As System.Windows.Forms.TextBox
    Friend WithEvents lbladdress1 As System.Windows.Forms.Label
    Friend WithEvents txtaddress1 As System.Windows.Forms.TextBox
    Friend WithEvents lblrefby As System.Windows.Forms.Label
    Friend WithEvents cmbrefby As System.Windows.Forms.ComboBox
    Friend WithEvents lblgroup As System.Windows.Forms.Label
    Friend WithEvents cmbgroup As System.Windows.Forms.ComboBox
    Friend WithEvents lblpatienttype As System.Windows.Forms.Label
    Friend WithEvents cmbpatienttype As System.Windows.Forms.ComboBox
    Friend WithEvents lblviewfee As System.Windows.Forms.Label
    Friend WithEvents txtviewfee As System.Windows.Forms.TextBox
    Friend WithEvents lblpaidfee As System.Windows.Forms.Label
    Friend WithEvents txtpaidfee As System.Windows.Forms.TextBox
    Friend WithEvents btnsave As System.Windows.Forms.Button
    Friend WithEvents btnupdate As System.Windows.Forms.Button
    Friend WithEvents btnndel As System.Windows.Forms.Button
    Friend WithEvents btnpritonly As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
End Class
