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
        Me.txtcramt1 = New System.Windows.Forms.TextBox()
        Me.lbl21txtcramt1 = New System.Windows.Forms.Label()
        Me.txtcramt2 = New System.Windows.Forms.TextBox()
        Me.lbl21txtcramt2 = New System.Windows.Forms.Label()
        Me.txtdramt1 = New System.Windows.Forms.TextBox()
        Me.lbl21txtdramt1 = New System.Windows.Forms.Label()
        Me.txtdramt2 = New System.Windows.Forms.TextBox()
        Me.lbl21txtdramt2 = New System.Windows.Forms.Label()
        Me.txtcramt3 = New System.Windows.Forms.TextBox()
        Me.lbl21txtcramt3 = New System.Windows.Forms.Label()
        Me.txtdramt3 = New System.Windows.Forms.TextBox()
        Me.lbl21txtdramt3 = New System.Windows.Forms.Label()
        Me.txtdramttotal = New System.Windows.Forms.TextBox()
        Me.lbl21txtdramttotal = New System.Windows.Forms.Label()
        Me.txtcramttotal = New System.Windows.Forms.TextBox()
        Me.lbl21txtcramttotal = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.txtremarks = New System.Windows.Forms.TextBox()
        Me.lbl21txtremarks = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.cmbentryno = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbentryno = New System.Windows.Forms.Label()
        Me.DateTimePicker1depa = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker1depa = New System.Windows.Forms.Label()
        Me.cmbaccount1 = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbaccount1 = New System.Windows.Forms.Label()
        Me.cmbentrytype = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbentrytype = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.cmbpersonname = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbpersonname = New System.Windows.Forms.Label()
        Me.txtcr1 = New System.Windows.Forms.TextBox()
        Me.lbl21txtcr1 = New System.Windows.Forms.Label()
        Me.cmbaccount2 = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbaccount2 = New System.Windows.Forms.Label()
        Me.txtdr2 = New System.Windows.Forms.TextBox()
        Me.lbl21txtdr2 = New System.Windows.Forms.Label()
        Me.cmbaccount3 = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbaccount3 = New System.Windows.Forms.Label()
        Me.txtdccr3 = New System.Windows.Forms.TextBox()
        Me.lbl21txtdccr3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtregbillno = New System.Windows.Forms.TextBox()
        Me.lbl21txtregbillno = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lbl21txtcramt1
        '
        Me.lbl21txtcramt1.AutoSize = True
        Me.lbl21txtcramt1.Location = New System.Drawing.Point(10, 11)
        Me.lbl21txtcramt1.Name = "lbl21txtcramt1"
        Me.lbl21txtcramt1.Text = "Cr Amount 1"
        '
        'txtcramt1
        '
        Me.txtcramt1.Location = New System.Drawing.Point(10, 25)
        Me.txtcramt1.Name = "txtcramt1"
        Me.txtcramt1.Size = New System.Drawing.Size(230, 22)
        Me.txtcramt1.TabIndex = 0
        '
        'lbl21txtcramt2
        '
        Me.lbl21txtcramt2.AutoSize = True
        Me.lbl21txtcramt2.Location = New System.Drawing.Point(255, 11)
        Me.lbl21txtcramt2.Name = "lbl21txtcramt2"
        Me.lbl21txtcramt2.Text = "Cr Amount 2"
        '
        'txtcramt2
        '
        Me.txtcramt2.Location = New System.Drawing.Point(255, 25)
        Me.txtcramt2.Name = "txtcramt2"
        Me.txtcramt2.Size = New System.Drawing.Size(230, 22)
        Me.txtcramt2.TabIndex = 1
        '
        'lbl21txtdramt1
        '
        Me.lbl21txtdramt1.AutoSize = True
        Me.lbl21txtdramt1.Location = New System.Drawing.Point(500, 11)
        Me.lbl21txtdramt1.Name = "lbl21txtdramt1"
        Me.lbl21txtdramt1.Text = "Dr Amount 1"
        '
        'txtdramt1
        '
        Me.txtdramt1.Location = New System.Drawing.Point(500, 25)
        Me.txtdramt1.Name = "txtdramt1"
        Me.txtdramt1.Size = New System.Drawing.Size(230, 22)
        Me.txtdramt1.TabIndex = 2
        '
        'lbl21txtdramt2
        '
        Me.lbl21txtdramt2.AutoSize = True
        Me.lbl21txtdramt2.Location = New System.Drawing.Point(745, 11)
        Me.lbl21txtdramt2.Name = "lbl21txtdramt2"
        Me.lbl21txtdramt2.Text = "Dr Amount 2"
        '
        'txtdramt2
        '
        Me.txtdramt2.Location = New System.Drawing.Point(745, 25)
        Me.txtdramt2.Name = "txtdramt2"
        Me.txtdramt2.Size = New System.Drawing.Size(230, 22)
        Me.txtdramt2.TabIndex = 3
        '
        'lbl21txtcramt3
        '
        Me.lbl21txtcramt3.AutoSize = True
        Me.lbl21txtcramt3.Location = New System.Drawing.Point(10, 56)
        Me.lbl21txtcramt3.Name = "lbl21txtcramt3"
        Me.lbl21txtcramt3.Text = "Cr Amount 3"
        '
        'txtcramt3
        '
        Me.txtcramt3.Location = New System.Drawing.Point(10, 70)
        Me.txtcramt3.Name = "txtcramt3"
        Me.txtcramt3.Size = New System.Drawing.Size(230, 22)
        Me.txtcramt3.TabIndex = 4
        '
        'lbl21txtdramt3
        '
        Me.lbl21txtdramt3.AutoSize = True
        Me.lbl21txtdramt3.Location = New System.Drawing.Point(255, 56)
        Me.lbl21txtdramt3.Name = "lbl21txtdramt3"
        Me.lbl21txtdramt3.Text = "Dr Amount 3"
        '
        'txtdramt3
        '
        Me.txtdramt3.Location = New System.Drawing.Point(255, 70)
        Me.txtdramt3.Name = "txtdramt3"
        Me.txtdramt3.Size = New System.Drawing.Size(230, 22)
        Me.txtdramt3.TabIndex = 5
        '
        'lbl21txtdramttotal
        '
        Me.lbl21txtdramttotal.AutoSize = True
        Me.lbl21txtdramttotal.Location = New System.Drawing.Point(500, 56)
        Me.lbl21txtdramttotal.Name = "lbl21txtdramttotal"
        Me.lbl21txtdramttotal.Text = "Dr Amount Total"
        '
        'txtdramttotal
        '
        Me.txtdramttotal.Location = New System.Drawing.Point(500, 70)
        Me.txtdramttotal.Name = "txtdramttotal"
        Me.txtdramttotal.Size = New System.Drawing.Size(230, 22)
        Me.txtdramttotal.TabIndex = 6
        '
        'lbl21txtcramttotal
        '
        Me.lbl21txtcramttotal.AutoSize = True
        Me.lbl21txtcramttotal.Location = New System.Drawing.Point(745, 56)
        Me.lbl21txtcramttotal.Name = "lbl21txtcramttotal"
        Me.lbl21txtcramttotal.Text = "Cr Amount Total"
        '
        'txtcramttotal
        '
        Me.txtcramttotal.Location = New System.Drawing.Point(745, 70)
        Me.txtcramttotal.Name = "txtcramttotal"
        Me.txtcramttotal.Size = New System.Drawing.Size(230, 22)
        Me.txtcramttotal.TabIndex = 7
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(10, 115)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(230, 22)
        Me.TextBox1.TabIndex = 8
        '
        'lbl21txtremarks
        '
        Me.lbl21txtremarks.AutoSize = True
        Me.lbl21txtremarks.Location = New System.Drawing.Point(255, 101)
        Me.lbl21txtremarks.Name = "lbl21txtremarks"
        Me.lbl21txtremarks.Text = "Remarks"
        '
        'txtremarks
        '
        Me.txtremarks.Location = New System.Drawing.Point(255, 115)
        Me.txtremarks.Name = "txtremarks"
        Me.txtremarks.Size = New System.Drawing.Size(230, 22)
        Me.txtremarks.TabIndex = 9
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(500, 115)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(230, 28)
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(745, 115)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(230, 28)
        Me.Button2.TabIndex = 11
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(10, 160)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(230, 28)
        Me.Button3.TabIndex = 12
        Me.Button3.Text = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'lbl21cmbentryno
        '
        Me.lbl21cmbentryno.AutoSize = True
        Me.lbl21cmbentryno.Location = New System.Drawing.Point(255, 146)
        Me.lbl21cmbentryno.Name = "lbl21cmbentryno"
        Me.lbl21cmbentryno.Text = "Entry No"
        '
        'cmbentryno
        '
        Me.cmbentryno.Location = New System.Drawing.Point(255, 160)
        Me.cmbentryno.Name = "cmbentryno"
        Me.cmbentryno.Size = New System.Drawing.Size(230, 22)
        Me.cmbentryno.TabIndex = 13
        '
        'lbl21DateTimePicker1depa
        '
        Me.lbl21DateTimePicker1depa.AutoSize = True
        Me.lbl21DateTimePicker1depa.Location = New System.Drawing.Point(500, 146)
        Me.lbl21DateTimePicker1depa.Name = "lbl21DateTimePicker1depa"
        Me.lbl21DateTimePicker1depa.Text = "Depa"
        '
        'DateTimePicker1depa
        '
        Me.DateTimePicker1depa.Location = New System.Drawing.Point(500, 160)
        Me.DateTimePicker1depa.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1depa.Name = "DateTimePicker1depa"
        Me.DateTimePicker1depa.Size = New System.Drawing.Size(230, 22)
        Me.DateTimePicker1depa.TabIndex = 14
        '
        'lbl21cmbaccount1
        '
        Me.lbl21cmbaccount1.AutoSize = True
        Me.lbl21cmbaccount1.Location = New System.Drawing.Point(745, 146)
        Me.lbl21cmbaccount1.Name = "lbl21cmbaccount1"
        Me.lbl21cmbaccount1.Text = "Account 1"
        '
        'cmbaccount1
        '
        Me.cmbaccount1.Location = New System.Drawing.Point(745, 160)
        Me.cmbaccount1.Name = "cmbaccount1"
        Me.cmbaccount1.Size = New System.Drawing.Size(230, 22)
        Me.cmbaccount1.TabIndex = 15
        '
        'lbl21cmbentrytype
        '
        Me.lbl21cmbentrytype.AutoSize = True
        Me.lbl21cmbentrytype.Location = New System.Drawing.Point(10, 191)
        Me.lbl21cmbentrytype.Name = "lbl21cmbentrytype"
        Me.lbl21cmbentrytype.Text = "Entry Type"
        '
        'cmbentrytype
        '
        Me.cmbentrytype.Location = New System.Drawing.Point(10, 205)
        Me.cmbentrytype.Name = "cmbentrytype"
        Me.cmbentrytype.Size = New System.Drawing.Size(230, 22)
        Me.cmbentrytype.TabIndex = 16
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(255, 205)
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(230, 22)
        Me.DateTimePicker1.TabIndex = 17
        '
        'lbl21cmbpersonname
        '
        Me.lbl21cmbpersonname.AutoSize = True
        Me.lbl21cmbpersonname.Location = New System.Drawing.Point(500, 191)
        Me.lbl21cmbpersonname.Name = "lbl21cmbpersonname"
        Me.lbl21cmbpersonname.Text = "Person Name"
        '
        'cmbpersonname
        '
        Me.cmbpersonname.Location = New System.Drawing.Point(500, 205)
        Me.cmbpersonname.Name = "cmbpersonname"
        Me.cmbpersonname.Size = New System.Drawing.Size(230, 22)
        Me.cmbpersonname.TabIndex = 18
        '
        'lbl21txtcr1
        '
        Me.lbl21txtcr1.AutoSize = True
        Me.lbl21txtcr1.Location = New System.Drawing.Point(745, 191)
        Me.lbl21txtcr1.Name = "lbl21txtcr1"
        Me.lbl21txtcr1.Text = "Cr 1"
        '
        'txtcr1
        '
        Me.txtcr1.Location = New System.Drawing.Point(745, 205)
        Me.txtcr1.Name = "txtcr1"
        Me.txtcr1.Size = New System.Drawing.Size(230, 22)
        Me.txtcr1.TabIndex = 19
        '
        'lbl21cmbaccount2
        '
        Me.lbl21cmbaccount2.AutoSize = True
        Me.lbl21cmbaccount2.Location = New System.Drawing.Point(10, 236)
        Me.lbl21cmbaccount2.Name = "lbl21cmbaccount2"
        Me.lbl21cmbaccount2.Text = "Account 2"
        '
        'cmbaccount2
        '
        Me.cmbaccount2.Location = New System.Drawing.Point(10, 250)
        Me.cmbaccount2.Name = "cmbaccount2"
        Me.cmbaccount2.Size = New System.Drawing.Size(230, 22)
        Me.cmbaccount2.TabIndex = 20
        '
        'lbl21txtdr2
        '
        Me.lbl21txtdr2.AutoSize = True
        Me.lbl21txtdr2.Location = New System.Drawing.Point(255, 236)
        Me.lbl21txtdr2.Name = "lbl21txtdr2"
        Me.lbl21txtdr2.Text = "Dr 2"
        '
        'txtdr2
        '
        Me.txtdr2.Location = New System.Drawing.Point(255, 250)
        Me.txtdr2.Name = "txtdr2"
        Me.txtdr2.Size = New System.Drawing.Size(230, 22)
        Me.txtdr2.TabIndex = 21
        '
        'lbl21cmbaccount3
        '
        Me.lbl21cmbaccount3.AutoSize = True
        Me.lbl21cmbaccount3.Location = New System.Drawing.Point(500, 236)
        Me.lbl21cmbaccount3.Name = "lbl21cmbaccount3"
        Me.lbl21cmbaccount3.Text = "Account 3"
        '
        'cmbaccount3
        '
        Me.cmbaccount3.Location = New System.Drawing.Point(500, 250)
        Me.cmbaccount3.Name = "cmbaccount3"
        Me.cmbaccount3.Size = New System.Drawing.Size(230, 22)
        Me.cmbaccount3.TabIndex = 22
        '
        'lbl21txtdccr3
        '
        Me.lbl21txtdccr3.AutoSize = True
        Me.lbl21txtdccr3.Location = New System.Drawing.Point(745, 236)
        Me.lbl21txtdccr3.Name = "lbl21txtdccr3"
        Me.lbl21txtdccr3.Text = "Dccr3"
        '
        'txtdccr3
        '
        Me.txtdccr3.Location = New System.Drawing.Point(745, 250)
        Me.txtdccr3.Name = "txtdccr3"
        Me.txtdccr3.Size = New System.Drawing.Size(230, 22)
        Me.txtdccr3.TabIndex = 23
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(10, 295)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(230, 20)
        Me.Label6.TabIndex = 24
        Me.Label6.Text = "Label6"
        Me.Label6.AutoSize = False
        '
        'lbl21txtregbillno
        '
        Me.lbl21txtregbillno.AutoSize = True
        Me.lbl21txtregbillno.Location = New System.Drawing.Point(255, 281)
        Me.lbl21txtregbillno.Name = "lbl21txtregbillno"
        Me.lbl21txtregbillno.Text = "Reg Bill No"
        '
        'txtregbillno
        '
        Me.txtregbillno.Location = New System.Drawing.Point(255, 295)
        Me.txtregbillno.Name = "txtregbillno"
        Me.txtregbillno.Size = New System.Drawing.Size(230, 22)
        Me.txtregbillno.TabIndex = 25
        '
        'journalreceipt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1000, 345)
        Me.Controls.Add(Me.txtregbillno)
        Me.Controls.Add(Me.lbl21txtregbillno)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtdccr3)
        Me.Controls.Add(Me.lbl21txtdccr3)
        Me.Controls.Add(Me.cmbaccount3)
        Me.Controls.Add(Me.lbl21cmbaccount3)
        Me.Controls.Add(Me.txtdr2)
        Me.Controls.Add(Me.lbl21txtdr2)
        Me.Controls.Add(Me.cmbaccount2)
        Me.Controls.Add(Me.lbl21cmbaccount2)
        Me.Controls.Add(Me.txtcr1)
        Me.Controls.Add(Me.lbl21txtcr1)
        Me.Controls.Add(Me.cmbpersonname)
        Me.Controls.Add(Me.lbl21cmbpersonname)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.cmbentrytype)
        Me.Controls.Add(Me.lbl21cmbentrytype)
        Me.Controls.Add(Me.cmbaccount1)
        Me.Controls.Add(Me.lbl21cmbaccount1)
        Me.Controls.Add(Me.DateTimePicker1depa)
        Me.Controls.Add(Me.lbl21DateTimePicker1depa)
        Me.Controls.Add(Me.cmbentryno)
        Me.Controls.Add(Me.lbl21cmbentryno)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.txtremarks)
        Me.Controls.Add(Me.lbl21txtremarks)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.txtcramttotal)
        Me.Controls.Add(Me.lbl21txtcramttotal)
        Me.Controls.Add(Me.txtdramttotal)
        Me.Controls.Add(Me.lbl21txtdramttotal)
        Me.Controls.Add(Me.txtdramt3)
        Me.Controls.Add(Me.lbl21txtdramt3)
        Me.Controls.Add(Me.txtcramt3)
        Me.Controls.Add(Me.lbl21txtcramt3)
        Me.Controls.Add(Me.txtdramt2)
        Me.Controls.Add(Me.lbl21txtdramt2)
        Me.Controls.Add(Me.txtdramt1)
        Me.Controls.Add(Me.lbl21txtdramt1)
        Me.Controls.Add(Me.txtcramt2)
        Me.Controls.Add(Me.lbl21txtcramt2)
        Me.Controls.Add(Me.txtcramt1)
        Me.Controls.Add(Me.lbl21txtcramt1)
        Me.Name = "journalreceipt"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "journalreceipt"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl21txtcramt1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcramt2 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdramt1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdramt2 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcramt3 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdramt3 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdramttotal As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcramttotal As System.Windows.Forms.Label
    Friend WithEvents lbl21txtremarks As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbentryno As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker1depa As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbaccount1 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbentrytype As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbpersonname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcr1 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbaccount2 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdr2 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbaccount3 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdccr3 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtregbillno As System.Windows.Forms.Label
    Friend WithEvents txtcramt1 As System.Windows.Forms.TextBox
    Friend WithEvents txtcramt2 As System.Windows.Forms.TextBox
    Friend WithEvents txtdramt1 As System.Windows.Forms.TextBox
    Friend WithEvents txtdramt2 As System.Windows.Forms.TextBox
    Friend WithEvents txtcramt3 As System.Windows.Forms.TextBox
    Friend WithEvents txtdramt3 As System.Windows.Forms.TextBox
    Friend WithEvents txtdramttotal As System.Windows.Forms.TextBox
    Friend WithEvents txtcramttotal As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents txtremarks As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents cmbentryno As System.Windows.Forms.ComboBox
    Friend WithEvents DateTimePicker1depa As System.Windows.Forms.DateTimePicker
    Friend WithEvents cmbaccount1 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbentrytype As System.Windows.Forms.ComboBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents cmbpersonname As System.Windows.Forms.ComboBox
    Friend WithEvents txtcr1 As System.Windows.Forms.TextBox
    Friend WithEvents cmbaccount2 As System.Windows.Forms.ComboBox
    Friend WithEvents txtdr2 As System.Windows.Forms.TextBox
    Friend WithEvents cmbaccount3 As System.Windows.Forms.ComboBox
    Friend WithEvents txtdccr3 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtregbillno As System.Windows.Forms.TextBox
End Class
