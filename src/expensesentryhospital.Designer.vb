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
        Me.btnupdate = New System.Windows.Forms.Button()
        Me.txtexpamt = New System.Windows.Forms.TextBox()
        Me.cmbpaymenttype = New System.Windows.Forms.ComboBox()
        Me.btnok = New System.Windows.Forms.Button()
        Me.cmbbank = New System.Windows.Forms.ComboBox()
        Me.DateTimePicker1from = New System.Windows.Forms.DateTimePicker()
        Me.txtaccountname = New System.Windows.Forms.TextBox()
        Me.txtcashpay = New System.Windows.Forms.TextBox()
        Me.txtchddno = New System.Windows.Forms.TextBox()
        Me.txtentryno = New System.Windows.Forms.TextBox()
        Me.txtotherpay = New System.Windows.Forms.TextBox()
        Me.txtpayto = New System.Windows.Forms.TextBox()
        Me.txtremarks = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'cmbentrytype
        '
        Me.cmbentrytype.Location = New System.Drawing.Point(12, 12)
        Me.cmbentrytype.Name = "cmbentrytype"
        Me.cmbentrytype.Size = New System.Drawing.Size(240, 21)
        Me.cmbentrytype.TabIndex = 0
        '
        'btnupdate
        '
        Me.btnupdate.Location = New System.Drawing.Point(272, 12)
        Me.btnupdate.Name = "btnupdate"
        Me.btnupdate.Size = New System.Drawing.Size(100, 23)
        Me.btnupdate.TabIndex = 1
        Me.btnupdate.Text = "btnupdate"
        Me.btnupdate.UseVisualStyleBackColor = True
        '
        'txtexpamt
        '
        Me.txtexpamt.Location = New System.Drawing.Point(532, 12)
        Me.txtexpamt.Name = "txtexpamt"
        Me.txtexpamt.Size = New System.Drawing.Size(240, 20)
        Me.txtexpamt.TabIndex = 2
        '
        'cmbpaymenttype
        '
        Me.cmbpaymenttype.Location = New System.Drawing.Point(12, 44)
        Me.cmbpaymenttype.Name = "cmbpaymenttype"
        Me.cmbpaymenttype.Size = New System.Drawing.Size(240, 21)
        Me.cmbpaymenttype.TabIndex = 3
        '
        'btnok
        '
        Me.btnok.Location = New System.Drawing.Point(272, 44)
        Me.btnok.Name = "btnok"
        Me.btnok.Size = New System.Drawing.Size(100, 23)
        Me.btnok.TabIndex = 4
        Me.btnok.Text = "btnok"
        Me.btnok.UseVisualStyleBackColor = True
        '
        'cmbbank
        '
        Me.cmbbank.Location = New System.Drawing.Point(532, 44)
        Me.cmbbank.Name = "cmbbank"
        Me.cmbbank.Size = New System.Drawing.Size(240, 21)
        Me.cmbbank.TabIndex = 5
        '
        'DateTimePicker1from
        '
        Me.DateTimePicker1from.Location = New System.Drawing.Point(12, 76)
        Me.DateTimePicker1from.Name = "DateTimePicker1from"
        Me.DateTimePicker1from.Size = New System.Drawing.Size(240, 20)
        Me.DateTimePicker1from.TabIndex = 6
        '
        'txtaccountname
        '
        Me.txtaccountname.Location = New System.Drawing.Point(272, 76)
        Me.txtaccountname.Name = "txtaccountname"
        Me.txtaccountname.Size = New System.Drawing.Size(240, 20)
        Me.txtaccountname.TabIndex = 7
        '
        'txtcashpay
        '
        Me.txtcashpay.Location = New System.Drawing.Point(532, 76)
        Me.txtcashpay.Name = "txtcashpay"
        Me.txtcashpay.Size = New System.Drawing.Size(240, 20)
        Me.txtcashpay.TabIndex = 8
        '
        'txtchddno
        '
        Me.txtchddno.Location = New System.Drawing.Point(12, 108)
        Me.txtchddno.Name = "txtchddno"
        Me.txtchddno.Size = New System.Drawing.Size(240, 20)
        Me.txtchddno.TabIndex = 9
        '
        'txtentryno
        '
        Me.txtentryno.Location = New System.Drawing.Point(272, 108)
        Me.txtentryno.Name = "txtentryno"
        Me.txtentryno.Size = New System.Drawing.Size(240, 20)
        Me.txtentryno.TabIndex = 10
        '
        'txtotherpay
        '
        Me.txtotherpay.Location = New System.Drawing.Point(532, 108)
        Me.txtotherpay.Name = "txtotherpay"
        Me.txtotherpay.Size = New System.Drawing.Size(240, 20)
        Me.txtotherpay.TabIndex = 11
        '
        'txtpayto
        '
        Me.txtpayto.Location = New System.Drawing.Point(12, 140)
        Me.txtpayto.Name = "txtpayto"
        Me.txtpayto.Size = New System.Drawing.Size(240, 20)
        Me.txtpayto.TabIndex = 12
        '
        'txtremarks
        '
        Me.txtremarks.Location = New System.Drawing.Point(272, 140)
        Me.txtremarks.Name = "txtremarks"
        Me.txtremarks.Size = New System.Drawing.Size(240, 20)
        Me.txtremarks.TabIndex = 13
        '
        'expensesentryhospital
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 190)
        Me.Controls.Add(Me.txtremarks)
        Me.Controls.Add(Me.txtpayto)
        Me.Controls.Add(Me.txtotherpay)
        Me.Controls.Add(Me.txtentryno)
        Me.Controls.Add(Me.txtchddno)
        Me.Controls.Add(Me.txtcashpay)
        Me.Controls.Add(Me.txtaccountname)
        Me.Controls.Add(Me.DateTimePicker1from)
        Me.Controls.Add(Me.cmbbank)
        Me.Controls.Add(Me.btnok)
        Me.Controls.Add(Me.cmbpaymenttype)
        Me.Controls.Add(Me.txtexpamt)
        Me.Controls.Add(Me.btnupdate)
        Me.Controls.Add(Me.cmbentrytype)
        Me.Name = "expensesentryhospital"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "expensesentryhospital"
        Me.ResumeLayout(False)

    End Sub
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
