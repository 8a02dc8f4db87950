<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class expensesentryhospital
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
        Me.txtentryno = New System.Windows.Forms.TextBox()
        Me.lblDateTimePicker1from = New System.Windows.Forms.Label()
        Me.DateTimePicker1from = New System.Windows.Forms.DateTimePicker()
        Me.lblentrytype = New System.Windows.Forms.Label()
        Me.cmbentrytype = New System.Windows.Forms.ComboBox()
        Me.lblaccountname = New System.Windows.Forms.Label()
        Me.txtaccountname = New System.Windows.Forms.TextBox()
        Me.lblpayto = New System.Windows.Forms.Label()
        Me.txtpayto = New System.Windows.Forms.TextBox()
        Me.lblpaymenttype = New System.Windows.Forms.Label()
        Me.cmbpaymenttype = New System.Windows.Forms.ComboBox()
        Me.lblexpamt = New System.Windows.Forms.Label()
        Me.txtexpamt = New System.Windows.Forms.TextBox()
        Me.lblcashpay = New System.Windows.Forms.Label()
        Me.txtcashpay = New System.Windows.Forms.TextBox()
        Me.lblotherpay = New System.Windows.Forms.Label()
        Me.txtotherpay = New System.Windows.Forms.TextBox()
        Me.lblbank = New System.Windows.Forms.Label()
        Me.cmbbank = New System.Windows.Forms.ComboBox()
        Me.lblchddno = New System.Windows.Forms.Label()
        Me.txtchddno = New System.Windows.Forms.TextBox()
        Me.lblremarks = New System.Windows.Forms.Label()
        Me.txtremarks = New System.Windows.Forms.TextBox()
        Me.btnok = New System.Windows.Forms.Button()
        Me.btnupdate = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblentryno
        '
        Me.lblentryno.Location = New System.Drawing.Point(12, 15)
        Me.lblentryno.Name = "lblentryno"
        Me.lblentryno.AutoSize = True
        Me.lblentryno.Text = "Voucher No"
        '
        'txtentryno
        '
        Me.txtentryno.Location = New System.Drawing.Point(150, 12)
        Me.txtentryno.Name = "txtentryno"
        Me.txtentryno.Size = New System.Drawing.Size(260, 20)
        Me.txtentryno.TabIndex = 0
        '
        'lblDateTimePicker1from
        '
        Me.lblDateTimePicker1from.Location = New System.Drawing.Point(12, 43)
        Me.lblDateTimePicker1from.Name = "lblDateTimePicker1from"
        Me.lblDateTimePicker1from.AutoSize = True
        Me.lblDateTimePicker1from.Text = "Date"
        '
        'DateTimePicker1from
        '
        Me.DateTimePicker1from.Location = New System.Drawing.Point(150, 40)
        Me.DateTimePicker1from.Name = "DateTimePicker1from"
        Me.DateTimePicker1from.Size = New System.Drawing.Size(260, 20)
        Me.DateTimePicker1from.TabIndex = 1
        Me.DateTimePicker1from.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1from.CustomFormat = "dd-MM-yyyy"
        '
        'lblentrytype
        '
        Me.lblentrytype.Location = New System.Drawing.Point(12, 71)
        Me.lblentrytype.Name = "lblentrytype"
        Me.lblentrytype.AutoSize = True
        Me.lblentrytype.Text = "Entry Type"
        '
        'cmbentrytype
        '
        Me.cmbentrytype.Location = New System.Drawing.Point(150, 68)
        Me.cmbentrytype.Name = "cmbentrytype"
        Me.cmbentrytype.Size = New System.Drawing.Size(260, 21)
        Me.cmbentrytype.TabIndex = 2
        '
        'lblaccountname
        '
        Me.lblaccountname.Location = New System.Drawing.Point(12, 99)
        Me.lblaccountname.Name = "lblaccountname"
        Me.lblaccountname.AutoSize = True
        Me.lblaccountname.Text = "Expense Account"
        '
        'txtaccountname
        '
        Me.txtaccountname.Location = New System.Drawing.Point(150, 96)
        Me.txtaccountname.Name = "txtaccountname"
        Me.txtaccountname.Size = New System.Drawing.Size(260, 20)
        Me.txtaccountname.TabIndex = 3
        '
        'lblpayto
        '
        Me.lblpayto.Location = New System.Drawing.Point(12, 127)
        Me.lblpayto.Name = "lblpayto"
        Me.lblpayto.AutoSize = True
        Me.lblpayto.Text = "Paid To"
        '
        'txtpayto
        '
        Me.txtpayto.Location = New System.Drawing.Point(150, 124)
        Me.txtpayto.Name = "txtpayto"
        Me.txtpayto.Size = New System.Drawing.Size(260, 20)
        Me.txtpayto.TabIndex = 4
        '
        'lblpaymenttype
        '
        Me.lblpaymenttype.Location = New System.Drawing.Point(12, 155)
        Me.lblpaymenttype.Name = "lblpaymenttype"
        Me.lblpaymenttype.AutoSize = True
        Me.lblpaymenttype.Text = "Payment (CASH/OTHER)"
        '
        'cmbpaymenttype
        '
        Me.cmbpaymenttype.Location = New System.Drawing.Point(150, 152)
        Me.cmbpaymenttype.Name = "cmbpaymenttype"
        Me.cmbpaymenttype.Size = New System.Drawing.Size(260, 21)
        Me.cmbpaymenttype.TabIndex = 5
        '
        'lblexpamt
        '
        Me.lblexpamt.Location = New System.Drawing.Point(12, 183)
        Me.lblexpamt.Name = "lblexpamt"
        Me.lblexpamt.AutoSize = True
        Me.lblexpamt.Text = "Amount"
        '
        'txtexpamt
        '
        Me.txtexpamt.Location = New System.Drawing.Point(150, 180)
        Me.txtexpamt.Name = "txtexpamt"
        Me.txtexpamt.Size = New System.Drawing.Size(260, 20)
        Me.txtexpamt.TabIndex = 6
        '
        'lblcashpay
        '
        Me.lblcashpay.Location = New System.Drawing.Point(12, 211)
        Me.lblcashpay.Name = "lblcashpay"
        Me.lblcashpay.AutoSize = True
        Me.lblcashpay.Text = "Cash Paid"
        '
        'txtcashpay
        '
        Me.txtcashpay.Location = New System.Drawing.Point(150, 208)
        Me.txtcashpay.Name = "txtcashpay"
        Me.txtcashpay.Size = New System.Drawing.Size(260, 20)
        Me.txtcashpay.TabIndex = 7
        '
        'lblotherpay
        '
        Me.lblotherpay.Location = New System.Drawing.Point(12, 239)
        Me.lblotherpay.Name = "lblotherpay"
        Me.lblotherpay.AutoSize = True
        Me.lblotherpay.Text = "Other (Bank/Online) Paid"
        '
        'txtotherpay
        '
        Me.txtotherpay.Location = New System.Drawing.Point(150, 236)
        Me.txtotherpay.Name = "txtotherpay"
        Me.txtotherpay.Size = New System.Drawing.Size(260, 20)
        Me.txtotherpay.TabIndex = 8
        '
        'lblbank
        '
        Me.lblbank.Location = New System.Drawing.Point(12, 267)
        Me.lblbank.Name = "lblbank"
        Me.lblbank.AutoSize = True
        Me.lblbank.Text = "Bank / Online Account"
        '
        'cmbbank
        '
        Me.cmbbank.Location = New System.Drawing.Point(150, 264)
        Me.cmbbank.Name = "cmbbank"
        Me.cmbbank.Size = New System.Drawing.Size(260, 21)
        Me.cmbbank.TabIndex = 9
        '
        'lblchddno
        '
        Me.lblchddno.Location = New System.Drawing.Point(12, 295)
        Me.lblchddno.Name = "lblchddno"
        Me.lblchddno.AutoSize = True
        Me.lblchddno.Text = "Cheque/DD/Card No"
        '
        'txtchddno
        '
        Me.txtchddno.Location = New System.Drawing.Point(150, 292)
        Me.txtchddno.Name = "txtchddno"
        Me.txtchddno.Size = New System.Drawing.Size(260, 20)
        Me.txtchddno.TabIndex = 10
        '
        'lblremarks
        '
        Me.lblremarks.Location = New System.Drawing.Point(12, 323)
        Me.lblremarks.Name = "lblremarks"
        Me.lblremarks.AutoSize = True
        Me.lblremarks.Text = "Remarks"
        Me.lblremarks.Visible = False
        '
        'txtremarks
        '
        Me.txtremarks.Location = New System.Drawing.Point(150, 320)
        Me.txtremarks.Name = "txtremarks"
        Me.txtremarks.Size = New System.Drawing.Size(260, 20)
        Me.txtremarks.TabIndex = 11
        '
        'btnok
        '
        Me.btnok.Location = New System.Drawing.Point(12, 348)
        Me.btnok.Name = "btnok"
        Me.btnok.Size = New System.Drawing.Size(90, 26)
        Me.btnok.TabIndex = 12
        Me.btnok.Text = "Save"
        Me.btnok.UseVisualStyleBackColor = True
        '
        'btnupdate
        '
        Me.btnupdate.Location = New System.Drawing.Point(108, 348)
        Me.btnupdate.Name = "btnupdate"
        Me.btnupdate.Size = New System.Drawing.Size(90, 26)
        Me.btnupdate.TabIndex = 13
        Me.btnupdate.Text = "Update"
        Me.btnupdate.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(204, 348)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(90, 26)
        Me.Button4.TabIndex = 14
        Me.Button4.Text = "Close"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'expensesentryhospital
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(440, 394)
        Me.Controls.Add(Me.lblentryno)
        Me.Controls.Add(Me.txtentryno)
        Me.Controls.Add(Me.lblDateTimePicker1from)
        Me.Controls.Add(Me.DateTimePicker1from)
        Me.Controls.Add(Me.lblentrytype)
        Me.Controls.Add(Me.cmbentrytype)
        Me.Controls.Add(Me.lblaccountname)
        Me.Controls.Add(Me.txtaccountname)
        Me.Controls.Add(Me.lblpayto)
        Me.Controls.Add(Me.txtpayto)
        Me.Controls.Add(Me.lblpaymenttype)
        Me.Controls.Add(Me.cmbpaymenttype)
        Me.Controls.Add(Me.lblexpamt)
        Me.Controls.Add(Me.txtexpamt)
        Me.Controls.Add(Me.lblcashpay)
        Me.Controls.Add(Me.txtcashpay)
        Me.Controls.Add(Me.lblotherpay)
        Me.Controls.Add(Me.txtotherpay)
        Me.Controls.Add(Me.lblbank)
        Me.Controls.Add(Me.cmbbank)
        Me.Controls.Add(Me.lblchddno)
        Me.Controls.Add(Me.txtchddno)
        Me.Controls.Add(Me.lblremarks)
        Me.Controls.Add(Me.txtremarks)
        Me.Controls.Add(Me.btnok)
        Me.Controls.Add(Me.btnupdate)
        Me.Controls.Add(Me.Button4)
        Me.Name = "expensesentryhospital"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Expenses Voucher Entry"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblentryno As System.Windows.Forms.Label
    Friend WithEvents txtentryno As System.Windows.Forms.TextBox
    Friend WithEvents lblDateTimePicker1from As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1from As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblentrytype As System.Windows.Forms.Label
    Friend WithEvents cmbentrytype As System.Windows.Forms.ComboBox
    Friend WithEvents lblaccountname As System.Windows.Forms.Label
    Friend WithEvents txtaccountname As System.Windows.Forms.TextBox
    Friend WithEvents lblpayto As System.Windows.Forms.Label
    Friend WithEvents txtpayto As System.Windows.Forms.TextBox
    Friend WithEvents lblpaymenttype As System.Windows.Forms.Label
    Friend WithEvents cmbpaymenttype As System.Windows.Forms.ComboBox
    Friend WithEvents lblexpamt As System.Windows.Forms.Label
    Friend WithEvents txtexpamt As System.Windows.Forms.TextBox
    Friend WithEvents lblcashpay As System.Windows.Forms.Label
    Friend WithEvents txtcashpay As System.Windows.Forms.TextBox
    Friend WithEvents lblotherpay As System.Windows.Forms.Label
    Friend WithEvents txtotherpay As System.Windows.Forms.TextBox
    Friend WithEvents lblbank As System.Windows.Forms.Label
    Friend WithEvents cmbbank As System.Windows.Forms.ComboBox
    Friend WithEvents lblchddno As System.Windows.Forms.Label
    Friend WithEvents txtchddno As System.Windows.Forms.TextBox
    Friend WithEvents lblremarks As System.Windows.Forms.Label
    Friend WithEvents txtremarks As System.Windows.Forms.TextBox
    Friend WithEvents btnok As System.Windows.Forms.Button
    Friend WithEvents btnupdate As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
End Class
