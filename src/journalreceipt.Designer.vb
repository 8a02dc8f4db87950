<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class journalreceipt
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
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblentryno = New System.Windows.Forms.Label()
        Me.cmbentryno = New System.Windows.Forms.ComboBox()
        Me.lblDateTimePicker1depa = New System.Windows.Forms.Label()
        Me.DateTimePicker1depa = New System.Windows.Forms.DateTimePicker()
        Me.lblentrytype = New System.Windows.Forms.Label()
        Me.cmbentrytype = New System.Windows.Forms.ComboBox()
        Me.lbllineAccount = New System.Windows.Forms.Label()
        Me.lbllineCrDr = New System.Windows.Forms.Label()
        Me.lbllineCredit = New System.Windows.Forms.Label()
        Me.lbllineDebit = New System.Windows.Forms.Label()
        Me.cmbaccount1 = New System.Windows.Forms.ComboBox()
        Me.txtcr1 = New System.Windows.Forms.TextBox()
        Me.txtcramt1 = New System.Windows.Forms.TextBox()
        Me.txtdramt1 = New System.Windows.Forms.TextBox()
        Me.cmbaccount2 = New System.Windows.Forms.ComboBox()
        Me.txtdr2 = New System.Windows.Forms.TextBox()
        Me.txtcramt2 = New System.Windows.Forms.TextBox()
        Me.txtdramt2 = New System.Windows.Forms.TextBox()
        Me.cmbaccount3 = New System.Windows.Forms.ComboBox()
        Me.txtdccr3 = New System.Windows.Forms.TextBox()
        Me.txtcramt3 = New System.Windows.Forms.TextBox()
        Me.txtdramt3 = New System.Windows.Forms.TextBox()
        Me.lbltotal = New System.Windows.Forms.Label()
        Me.txtcramttotal = New System.Windows.Forms.TextBox()
        Me.txtdramttotal = New System.Windows.Forms.TextBox()
        Me.lblTextBox1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.lblDateTimePicker1 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.lblpersonname = New System.Windows.Forms.Label()
        Me.cmbpersonname = New System.Windows.Forms.ComboBox()
        Me.lblregbillno = New System.Windows.Forms.Label()
        Me.txtregbillno = New System.Windows.Forms.TextBox()
        Me.lblremarks = New System.Windows.Forms.Label()
        Me.txtremarks = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(12, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.AutoSize = True
        Me.Label6.Text = "JOURNAL"
        '
        'lblentryno
        '
        Me.lblentryno.Location = New System.Drawing.Point(12, 33)
        Me.lblentryno.Name = "lblentryno"
        Me.lblentryno.AutoSize = True
        Me.lblentryno.Text = "Journal No"
        '
        'cmbentryno
        '
        Me.cmbentryno.Location = New System.Drawing.Point(130, 30)
        Me.cmbentryno.Name = "cmbentryno"
        Me.cmbentryno.Size = New System.Drawing.Size(120, 21)
        Me.cmbentryno.TabIndex = 0
        '
        'lblDateTimePicker1depa
        '
        Me.lblDateTimePicker1depa.Location = New System.Drawing.Point(12, 61)
        Me.lblDateTimePicker1depa.Name = "lblDateTimePicker1depa"
        Me.lblDateTimePicker1depa.AutoSize = True
        Me.lblDateTimePicker1depa.Text = "Date"
        '
        'DateTimePicker1depa
        '
        Me.DateTimePicker1depa.Location = New System.Drawing.Point(130, 58)
        Me.DateTimePicker1depa.Name = "DateTimePicker1depa"
        Me.DateTimePicker1depa.Size = New System.Drawing.Size(120, 21)
        Me.DateTimePicker1depa.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1depa.CustomFormat = "dd-MM-yyyy"
        Me.DateTimePicker1depa.TabIndex = 1
        '
        'lblentrytype
        '
        Me.lblentrytype.Location = New System.Drawing.Point(12, 89)
        Me.lblentrytype.Name = "lblentrytype"
        Me.lblentrytype.AutoSize = True
        Me.lblentrytype.Text = "Entry Type"
        '
        'cmbentrytype
        '
        Me.cmbentrytype.Location = New System.Drawing.Point(130, 86)
        Me.cmbentrytype.Name = "cmbentrytype"
        Me.cmbentrytype.Size = New System.Drawing.Size(160, 21)
        Me.cmbentrytype.TabIndex = 2
        '
        'lbllineAccount
        '
        Me.lbllineAccount.Location = New System.Drawing.Point(12, 118)
        Me.lbllineAccount.Name = "lbllineAccount"
        Me.lbllineAccount.AutoSize = True
        Me.lbllineAccount.Text = "Account"
        '
        'lbllineCrDr
        '
        Me.lbllineCrDr.Location = New System.Drawing.Point(232, 118)
        Me.lbllineCrDr.Name = "lbllineCrDr"
        Me.lbllineCrDr.AutoSize = True
        Me.lbllineCrDr.Text = "Cr/Dr"
        '
        'lbllineCredit
        '
        Me.lbllineCredit.Location = New System.Drawing.Point(292, 118)
        Me.lbllineCredit.Name = "lbllineCredit"
        Me.lbllineCredit.AutoSize = True
        Me.lbllineCredit.Text = "Credit"
        '
        'lbllineDebit
        '
        Me.lbllineDebit.Location = New System.Drawing.Point(392, 118)
        Me.lbllineDebit.Name = "lbllineDebit"
        Me.lbllineDebit.AutoSize = True
        Me.lbllineDebit.Text = "Debit"
        '
        'cmbaccount1
        '
        Me.cmbaccount1.Location = New System.Drawing.Point(12, 144)
        Me.cmbaccount1.Name = "cmbaccount1"
        Me.cmbaccount1.Size = New System.Drawing.Size(210, 21)
        Me.cmbaccount1.TabIndex = 3
        '
        'txtcr1
        '
        Me.txtcr1.Location = New System.Drawing.Point(232, 144)
        Me.txtcr1.Name = "txtcr1"
        Me.txtcr1.Size = New System.Drawing.Size(50, 20)
        Me.txtcr1.TabIndex = 4
        '
        'txtcramt1
        '
        Me.txtcramt1.Location = New System.Drawing.Point(292, 144)
        Me.txtcramt1.Name = "txtcramt1"
        Me.txtcramt1.Size = New System.Drawing.Size(90, 20)
        Me.txtcramt1.TabIndex = 5
        '
        'txtdramt1
        '
        Me.txtdramt1.Location = New System.Drawing.Point(392, 144)
        Me.txtdramt1.Name = "txtdramt1"
        Me.txtdramt1.Size = New System.Drawing.Size(90, 20)
        Me.txtdramt1.TabIndex = 6
        '
        'cmbaccount2
        '
        Me.cmbaccount2.Location = New System.Drawing.Point(12, 170)
        Me.cmbaccount2.Name = "cmbaccount2"
        Me.cmbaccount2.Size = New System.Drawing.Size(210, 21)
        Me.cmbaccount2.TabIndex = 7
        '
        'txtdr2
        '
        Me.txtdr2.Location = New System.Drawing.Point(232, 170)
        Me.txtdr2.Name = "txtdr2"
        Me.txtdr2.Size = New System.Drawing.Size(50, 20)
        Me.txtdr2.TabIndex = 8
        '
        'txtcramt2
        '
        Me.txtcramt2.Location = New System.Drawing.Point(292, 170)
        Me.txtcramt2.Name = "txtcramt2"
        Me.txtcramt2.Size = New System.Drawing.Size(90, 20)
        Me.txtcramt2.TabIndex = 9
        '
        'txtdramt2
        '
        Me.txtdramt2.Location = New System.Drawing.Point(392, 170)
        Me.txtdramt2.Name = "txtdramt2"
        Me.txtdramt2.Size = New System.Drawing.Size(90, 20)
        Me.txtdramt2.TabIndex = 10
        '
        'cmbaccount3
        '
        Me.cmbaccount3.Location = New System.Drawing.Point(12, 196)
        Me.cmbaccount3.Name = "cmbaccount3"
        Me.cmbaccount3.Size = New System.Drawing.Size(210, 21)
        Me.cmbaccount3.TabIndex = 11
        '
        'txtdccr3
        '
        Me.txtdccr3.Location = New System.Drawing.Point(232, 196)
        Me.txtdccr3.Name = "txtdccr3"
        Me.txtdccr3.Size = New System.Drawing.Size(50, 20)
        Me.txtdccr3.TabIndex = 12
        '
        'txtcramt3
        '
        Me.txtcramt3.Location = New System.Drawing.Point(292, 196)
        Me.txtcramt3.Name = "txtcramt3"
        Me.txtcramt3.Size = New System.Drawing.Size(90, 20)
        Me.txtcramt3.TabIndex = 13
        '
        'txtdramt3
        '
        Me.txtdramt3.Location = New System.Drawing.Point(392, 196)
        Me.txtdramt3.Name = "txtdramt3"
        Me.txtdramt3.Size = New System.Drawing.Size(90, 20)
        Me.txtdramt3.TabIndex = 14
        '
        'lbltotal
        '
        Me.lbltotal.Location = New System.Drawing.Point(232, 226)
        Me.lbltotal.Name = "lbltotal"
        Me.lbltotal.AutoSize = True
        Me.lbltotal.Text = "Total"
        Me.lbltotal.Visible = False
        '
        'txtcramttotal
        '
        Me.txtcramttotal.Location = New System.Drawing.Point(292, 222)
        Me.txtcramttotal.Name = "txtcramttotal"
        Me.txtcramttotal.Size = New System.Drawing.Size(90, 20)
        Me.txtcramttotal.TabIndex = 15
        '
        'txtdramttotal
        '
        Me.txtdramttotal.Location = New System.Drawing.Point(392, 222)
        Me.txtdramttotal.Name = "txtdramttotal"
        Me.txtdramttotal.Size = New System.Drawing.Size(90, 20)
        Me.txtdramttotal.TabIndex = 16
        '
        'lblTextBox1
        '
        Me.lblTextBox1.Location = New System.Drawing.Point(12, 255)
        Me.lblTextBox1.Name = "lblTextBox1"
        Me.lblTextBox1.AutoSize = True
        Me.lblTextBox1.Text = "Cheque No"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(130, 252)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(160, 21)
        Me.TextBox1.TabIndex = 17
        '
        'lblDateTimePicker1
        '
        Me.lblDateTimePicker1.Location = New System.Drawing.Point(12, 283)
        Me.lblDateTimePicker1.Name = "lblDateTimePicker1"
        Me.lblDateTimePicker1.AutoSize = True
        Me.lblDateTimePicker1.Text = "Cheque Date"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(130, 280)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(120, 21)
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.CustomFormat = "dd-MM-yyyy"
        Me.DateTimePicker1.TabIndex = 18
        '
        'lblpersonname
        '
        Me.lblpersonname.Location = New System.Drawing.Point(12, 311)
        Me.lblpersonname.Name = "lblpersonname"
        Me.lblpersonname.AutoSize = True
        Me.lblpersonname.Text = "Person"
        '
        'cmbpersonname
        '
        Me.cmbpersonname.Location = New System.Drawing.Point(130, 308)
        Me.cmbpersonname.Name = "cmbpersonname"
        Me.cmbpersonname.Size = New System.Drawing.Size(240, 21)
        Me.cmbpersonname.TabIndex = 19
        '
        'lblregbillno
        '
        Me.lblregbillno.Location = New System.Drawing.Point(12, 339)
        Me.lblregbillno.Name = "lblregbillno"
        Me.lblregbillno.AutoSize = True
        Me.lblregbillno.Text = "Bill Adjust No"
        '
        'txtregbillno
        '
        Me.txtregbillno.Location = New System.Drawing.Point(130, 336)
        Me.txtregbillno.Name = "txtregbillno"
        Me.txtregbillno.Size = New System.Drawing.Size(120, 21)
        Me.txtregbillno.TabIndex = 20
        '
        'lblremarks
        '
        Me.lblremarks.Location = New System.Drawing.Point(12, 367)
        Me.lblremarks.Name = "lblremarks"
        Me.lblremarks.AutoSize = True
        Me.lblremarks.Text = "Remarks"
        Me.lblremarks.Visible = False
        '
        'txtremarks
        '
        Me.txtremarks.Location = New System.Drawing.Point(130, 364)
        Me.txtremarks.Name = "txtremarks"
        Me.txtremarks.Size = New System.Drawing.Size(350, 21)
        Me.txtremarks.TabIndex = 21
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 396)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(90, 26)
        Me.Button1.TabIndex = 22
        Me.Button1.Text = "Save"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(108, 396)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(90, 26)
        Me.Button2.TabIndex = 23
        Me.Button2.Text = "Update"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(204, 396)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(90, 26)
        Me.Button3.TabIndex = 24
        Me.Button3.Text = "Delete"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(300, 396)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(90, 26)
        Me.Button4.TabIndex = 25
        Me.Button4.Text = "Close"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'journalreceipt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(500, 432)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lblentryno)
        Me.Controls.Add(Me.cmbentryno)
        Me.Controls.Add(Me.lblDateTimePicker1depa)
        Me.Controls.Add(Me.DateTimePicker1depa)
        Me.Controls.Add(Me.lblentrytype)
        Me.Controls.Add(Me.cmbentrytype)
        Me.Controls.Add(Me.lbllineAccount)
        Me.Controls.Add(Me.lbllineCrDr)
        Me.Controls.Add(Me.lbllineCredit)
        Me.Controls.Add(Me.lbllineDebit)
        Me.Controls.Add(Me.cmbaccount1)
        Me.Controls.Add(Me.txtcr1)
        Me.Controls.Add(Me.txtcramt1)
        Me.Controls.Add(Me.txtdramt1)
        Me.Controls.Add(Me.cmbaccount2)
        Me.Controls.Add(Me.txtdr2)
        Me.Controls.Add(Me.txtcramt2)
        Me.Controls.Add(Me.txtdramt2)
        Me.Controls.Add(Me.cmbaccount3)
        Me.Controls.Add(Me.txtdccr3)
        Me.Controls.Add(Me.txtcramt3)
        Me.Controls.Add(Me.txtdramt3)
        Me.Controls.Add(Me.lbltotal)
        Me.Controls.Add(Me.txtcramttotal)
        Me.Controls.Add(Me.txtdramttotal)
        Me.Controls.Add(Me.lblTextBox1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.lblDateTimePicker1)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.lblpersonname)
        Me.Controls.Add(Me.cmbpersonname)
        Me.Controls.Add(Me.lblregbillno)
        Me.Controls.Add(Me.txtregbillno)
        Me.Controls.Add(Me.lblremarks)
        Me.Controls.Add(Me.txtremarks)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Name = "journalreceipt"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Journal Entry"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblentryno As System.Windows.Forms.Label
    Friend WithEvents cmbentryno As System.Windows.Forms.ComboBox
    Friend WithEvents lblDateTimePicker1depa As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1depa As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblentrytype As System.Windows.Forms.Label
    Friend WithEvents cmbentrytype As System.Windows.Forms.ComboBox
    Friend WithEvents lbllineAccount As System.Windows.Forms.Label
    Friend WithEvents lbllineCrDr As System.Windows.Forms.Label
    Friend WithEvents lbllineCredit As System.Windows.Forms.Label
    Friend WithEvents lbllineDebit As System.Windows.Forms.Label
    Friend WithEvents cmbaccount1 As System.Windows.Forms.ComboBox
    Friend WithEvents txtcr1 As System.Windows.Forms.TextBox
    Friend WithEvents txtcramt1 As System.Windows.Forms.TextBox
    Friend WithEvents txtdramt1 As System.Windows.Forms.TextBox
    Friend WithEvents cmbaccount2 As System.Windows.Forms.ComboBox
    Friend WithEvents txtdr2 As System.Windows.Forms.TextBox
    Friend WithEvents txtcramt2 As System.Windows.Forms.TextBox
    Friend WithEvents txtdramt2 As System.Windows.Forms.TextBox
    Friend WithEvents cmbaccount3 As System.Windows.Forms.ComboBox
    Friend WithEvents txtdccr3 As System.Windows.Forms.TextBox
    Friend WithEvents txtcramt3 As System.Windows.Forms.TextBox
    Friend WithEvents txtdramt3 As System.Windows.Forms.TextBox
    Friend WithEvents lbltotal As System.Windows.Forms.Label
    Friend WithEvents txtcramttotal As System.Windows.Forms.TextBox
    Friend WithEvents txtdramttotal As System.Windows.Forms.TextBox
    Friend WithEvents lblTextBox1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents lblDateTimePicker1 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblpersonname As System.Windows.Forms.Label
    Friend WithEvents cmbpersonname As System.Windows.Forms.ComboBox
    Friend WithEvents lblregbillno As System.Windows.Forms.Label
    Friend WithEvents txtregbillno As System.Windows.Forms.TextBox
    Friend WithEvents lblremarks As System.Windows.Forms.Label
    Friend WithEvents txtremarks As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
End Class
