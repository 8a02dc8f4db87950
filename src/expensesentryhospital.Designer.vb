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
        Me.cmbentrytype = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbentrytype = New System.Windows.Forms.Label()
        Me.btnupdate = New System.Windows.Forms.Button()
        Me.txtexpamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtexpamt = New System.Windows.Forms.Label()
        Me.cmbpaymenttype = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbpaymenttype = New System.Windows.Forms.Label()
        Me.btnok = New System.Windows.Forms.Button()
        Me.cmbbank = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbbank = New System.Windows.Forms.Label()
        Me.DateTimePicker1from = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker1from = New System.Windows.Forms.Label()
        Me.txtaccountname = New System.Windows.Forms.TextBox()
        Me.lbl21txtaccountname = New System.Windows.Forms.Label()
        Me.txtcashpay = New System.Windows.Forms.TextBox()
        Me.lbl21txtcashpay = New System.Windows.Forms.Label()
        Me.txtchddno = New System.Windows.Forms.TextBox()
        Me.lbl21txtchddno = New System.Windows.Forms.Label()
        Me.txtentryno = New System.Windows.Forms.TextBox()
        Me.lbl21txtentryno = New System.Windows.Forms.Label()
        Me.txtotherpay = New System.Windows.Forms.TextBox()
        Me.lbl21txtotherpay = New System.Windows.Forms.Label()
        Me.txtpayto = New System.Windows.Forms.TextBox()
        Me.lbl21txtpayto = New System.Windows.Forms.Label()
        Me.txtremarks = New System.Windows.Forms.TextBox()
        Me.lbl21txtremarks = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lbl21cmbentrytype
        '
        Me.lbl21cmbentrytype.AutoSize = True
        Me.lbl21cmbentrytype.Location = New System.Drawing.Point(12, 13)
        Me.lbl21cmbentrytype.Name = "lbl21cmbentrytype"
        Me.lbl21cmbentrytype.Text = "Entry Type"
        '
        'cmbentrytype
        '
        Me.cmbentrytype.Location = New System.Drawing.Point(12, 27)
        Me.cmbentrytype.Name = "cmbentrytype"
        Me.cmbentrytype.Size = New System.Drawing.Size(240, 21)
        Me.cmbentrytype.TabIndex = 0
        '
        'btnupdate
        '
        Me.btnupdate.Location = New System.Drawing.Point(272, 27)
        Me.btnupdate.Name = "btnupdate"
        Me.btnupdate.Size = New System.Drawing.Size(100, 23)
        Me.btnupdate.TabIndex = 1
        Me.btnupdate.Text = "btnupdate"
        Me.btnupdate.UseVisualStyleBackColor = True
        '
        'lbl21txtexpamt
        '
        Me.lbl21txtexpamt.AutoSize = True
        Me.lbl21txtexpamt.Location = New System.Drawing.Point(532, 13)
        Me.lbl21txtexpamt.Name = "lbl21txtexpamt"
        Me.lbl21txtexpamt.Text = "Exp. Amount"
        '
        'txtexpamt
        '
        Me.txtexpamt.Location = New System.Drawing.Point(532, 27)
        Me.txtexpamt.Name = "txtexpamt"
        Me.txtexpamt.Size = New System.Drawing.Size(240, 20)
        Me.txtexpamt.TabIndex = 2
        '
        'lbl21cmbpaymenttype
        '
        Me.lbl21cmbpaymenttype.AutoSize = True
        Me.lbl21cmbpaymenttype.Location = New System.Drawing.Point(12, 60)
        Me.lbl21cmbpaymenttype.Name = "lbl21cmbpaymenttype"
        Me.lbl21cmbpaymenttype.Text = "Payment Type"
        '
        'cmbpaymenttype
        '
        Me.cmbpaymenttype.Location = New System.Drawing.Point(12, 74)
        Me.cmbpaymenttype.Name = "cmbpaymenttype"
        Me.cmbpaymenttype.Size = New System.Drawing.Size(240, 21)
        Me.cmbpaymenttype.TabIndex = 3
        '
        'btnok
        '
        Me.btnok.Location = New System.Drawing.Point(272, 74)
        Me.btnok.Name = "btnok"
        Me.btnok.Size = New System.Drawing.Size(100, 23)
        Me.btnok.TabIndex = 4
        Me.btnok.Text = "btnok"
        Me.btnok.UseVisualStyleBackColor = True
        '
        'lbl21cmbbank
        '
        Me.lbl21cmbbank.AutoSize = True
        Me.lbl21cmbbank.Location = New System.Drawing.Point(532, 60)
        Me.lbl21cmbbank.Name = "lbl21cmbbank"
        Me.lbl21cmbbank.Text = "Bank"
        '
        'cmbbank
        '
        Me.cmbbank.Location = New System.Drawing.Point(532, 74)
        Me.cmbbank.Name = "cmbbank"
        Me.cmbbank.Size = New System.Drawing.Size(240, 21)
        Me.cmbbank.TabIndex = 5
        '
        'lbl21DateTimePicker1from
        '
        Me.lbl21DateTimePicker1from.AutoSize = True
        Me.lbl21DateTimePicker1from.Location = New System.Drawing.Point(12, 107)
        Me.lbl21DateTimePicker1from.Name = "lbl21DateTimePicker1from"
        Me.lbl21DateTimePicker1from.Text = "From"
        '
        'DateTimePicker1from
        '
        Me.DateTimePicker1from.Location = New System.Drawing.Point(12, 121)
        Me.DateTimePicker1from.Name = "DateTimePicker1from"
        Me.DateTimePicker1from.Size = New System.Drawing.Size(240, 20)
        Me.DateTimePicker1from.TabIndex = 6
        '
        'lbl21txtaccountname
        '
        Me.lbl21txtaccountname.AutoSize = True
        Me.lbl21txtaccountname.Location = New System.Drawing.Point(272, 107)
        Me.lbl21txtaccountname.Name = "lbl21txtaccountname"
        Me.lbl21txtaccountname.Text = "Account Name"
        '
        'txtaccountname
        '
        Me.txtaccountname.Location = New System.Drawing.Point(272, 121)
        Me.txtaccountname.Name = "txtaccountname"
        Me.txtaccountname.Size = New System.Drawing.Size(240, 20)
        Me.txtaccountname.TabIndex = 7
        '
        'lbl21txtcashpay
        '
        Me.lbl21txtcashpay.AutoSize = True
        Me.lbl21txtcashpay.Location = New System.Drawing.Point(532, 107)
        Me.lbl21txtcashpay.Name = "lbl21txtcashpay"
        Me.lbl21txtcashpay.Text = "Cash Pay"
        '
        'txtcashpay
        '
        Me.txtcashpay.Location = New System.Drawing.Point(532, 121)
        Me.txtcashpay.Name = "txtcashpay"
        Me.txtcashpay.Size = New System.Drawing.Size(240, 20)
        Me.txtcashpay.TabIndex = 8
        '
        'lbl21txtchddno
        '
        Me.lbl21txtchddno.AutoSize = True
        Me.lbl21txtchddno.Location = New System.Drawing.Point(12, 154)
        Me.lbl21txtchddno.Name = "lbl21txtchddno"
        Me.lbl21txtchddno.Text = "Chddno"
        '
        'txtchddno
        '
        Me.txtchddno.Location = New System.Drawing.Point(12, 168)
        Me.txtchddno.Name = "txtchddno"
        Me.txtchddno.Size = New System.Drawing.Size(240, 20)
        Me.txtchddno.TabIndex = 9
        '
        'lbl21txtentryno
        '
        Me.lbl21txtentryno.AutoSize = True
        Me.lbl21txtentryno.Location = New System.Drawing.Point(272, 154)
        Me.lbl21txtentryno.Name = "lbl21txtentryno"
        Me.lbl21txtentryno.Text = "Entry No"
        '
        'txtentryno
        '
        Me.txtentryno.Location = New System.Drawing.Point(272, 168)
        Me.txtentryno.Name = "txtentryno"
        Me.txtentryno.Size = New System.Drawing.Size(240, 20)
        Me.txtentryno.TabIndex = 10
        '
        'lbl21txtotherpay
        '
        Me.lbl21txtotherpay.AutoSize = True
        Me.lbl21txtotherpay.Location = New System.Drawing.Point(532, 154)
        Me.lbl21txtotherpay.Name = "lbl21txtotherpay"
        Me.lbl21txtotherpay.Text = "Other Pay"
        '
        'txtotherpay
        '
        Me.txtotherpay.Location = New System.Drawing.Point(532, 168)
        Me.txtotherpay.Name = "txtotherpay"
        Me.txtotherpay.Size = New System.Drawing.Size(240, 20)
        Me.txtotherpay.TabIndex = 11
        '
        'lbl21txtpayto
        '
        Me.lbl21txtpayto.AutoSize = True
        Me.lbl21txtpayto.Location = New System.Drawing.Point(12, 201)
        Me.lbl21txtpayto.Name = "lbl21txtpayto"
        Me.lbl21txtpayto.Text = "Pay To"
        '
        'txtpayto
        '
        Me.txtpayto.Location = New System.Drawing.Point(12, 215)
        Me.txtpayto.Name = "txtpayto"
        Me.txtpayto.Size = New System.Drawing.Size(240, 20)
        Me.txtpayto.TabIndex = 12
        '
        'lbl21txtremarks
        '
        Me.lbl21txtremarks.AutoSize = True
        Me.lbl21txtremarks.Location = New System.Drawing.Point(272, 201)
        Me.lbl21txtremarks.Name = "lbl21txtremarks"
        Me.lbl21txtremarks.Text = "Remarks"
        '
        'txtremarks
        '
        Me.txtremarks.Location = New System.Drawing.Point(272, 215)
        Me.txtremarks.Name = "txtremarks"
        Me.txtremarks.Size = New System.Drawing.Size(240, 20)
        Me.txtremarks.TabIndex = 13
        '
        'expensesentryhospital
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 265)
        Me.Controls.Add(Me.txtremarks)
        Me.Controls.Add(Me.lbl21txtremarks)
        Me.Controls.Add(Me.txtpayto)
        Me.Controls.Add(Me.lbl21txtpayto)
        Me.Controls.Add(Me.txtotherpay)
        Me.Controls.Add(Me.lbl21txtotherpay)
        Me.Controls.Add(Me.txtentryno)
        Me.Controls.Add(Me.lbl21txtentryno)
        Me.Controls.Add(Me.txtchddno)
        Me.Controls.Add(Me.lbl21txtchddno)
        Me.Controls.Add(Me.txtcashpay)
        Me.Controls.Add(Me.lbl21txtcashpay)
        Me.Controls.Add(Me.txtaccountname)
        Me.Controls.Add(Me.lbl21txtaccountname)
        Me.Controls.Add(Me.DateTimePicker1from)
        Me.Controls.Add(Me.lbl21DateTimePicker1from)
        Me.Controls.Add(Me.cmbbank)
        Me.Controls.Add(Me.lbl21cmbbank)
        Me.Controls.Add(Me.btnok)
        Me.Controls.Add(Me.cmbpaymenttype)
        Me.Controls.Add(Me.lbl21cmbpaymenttype)
        Me.Controls.Add(Me.txtexpamt)
        Me.Controls.Add(Me.lbl21txtexpamt)
        Me.Controls.Add(Me.btnupdate)
        Me.Controls.Add(Me.cmbentrytype)
        Me.Controls.Add(Me.lbl21cmbentrytype)
        Me.Name = "expensesentryhospital"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "expensesentryhospital"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbl21cmbentrytype As System.Windows.Forms.Label
    Friend WithEvents lbl21txtexpamt As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbpaymenttype As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbbank As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker1from As System.Windows.Forms.Label
    Friend WithEvents lbl21txtaccountname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcashpay As System.Windows.Forms.Label
    Friend WithEvents lbl21txtchddno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtentryno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtotherpay As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpayto As System.Windows.Forms.Label
    Friend WithEvents lbl21txtremarks As System.Windows.Forms.Label
    Friend WithEvents cmbentrytype As System.Windows.Forms.ComboBox
    Friend WithEvents btnupdate As System.Windows.Forms.Button
    Friend WithEvents txtexpamt As System.Windows.Forms.TextBox
    Friend WithEvents cmbpaymenttype As System.Windows.Forms.ComboBox
    Friend WithEvents btnok As System.Windows.Forms.Button
    Friend WithEvents cmbbank As System.Windows.Forms.ComboBox
    Friend WithEvents DateTimePicker1from As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtaccountname As System.Windows.Forms.TextBox
    Friend WithEvents txtcashpay As System.Windows.Forms.TextBox
    Friend WithEvents txtchddno As System.Windows.Forms.TextBox
    Friend WithEvents txtentryno As System.Windows.Forms.TextBox
    Friend WithEvents txtotherpay As System.Windows.Forms.TextBox
    Friend WithEvents txtpayto As System.Windows.Forms.TextBox
    Friend WithEvents txtremarks As System.Windows.Forms.TextBox
End Class
