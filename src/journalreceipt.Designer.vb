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
        Me.txtcramt2 = New System.Windows.Forms.TextBox()
        Me.txtdramt1 = New System.Windows.Forms.TextBox()
        Me.txtdramt2 = New System.Windows.Forms.TextBox()
        Me.txtcramt3 = New System.Windows.Forms.TextBox()
        Me.txtdramt3 = New System.Windows.Forms.TextBox()
        Me.txtdramttotal = New System.Windows.Forms.TextBox()
        Me.txtcramttotal = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.txtremarks = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.cmbentryno = New System.Windows.Forms.ComboBox()
        Me.DateTimePicker1depa = New System.Windows.Forms.DateTimePicker()
        Me.cmbaccount1 = New System.Windows.Forms.ComboBox()
        Me.cmbentrytype = New System.Windows.Forms.ComboBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.cmbpersonname = New System.Windows.Forms.ComboBox()
        Me.txtcr1 = New System.Windows.Forms.TextBox()
        Me.cmbaccount2 = New System.Windows.Forms.ComboBox()
        Me.txtdr2 = New System.Windows.Forms.TextBox()
        Me.cmbaccount3 = New System.Windows.Forms.ComboBox()
        Me.txtdccr3 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtregbillno = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'txtcramt1
        '
        Me.txtcramt1.Location = New System.Drawing.Point(10, 10)
        Me.txtcramt1.Name = "txtcramt1"
        Me.txtcramt1.Size = New System.Drawing.Size(230, 22)
        Me.txtcramt1.TabIndex = 0
        '
        'txtcramt2
        '
        Me.txtcramt2.Location = New System.Drawing.Point(255, 10)
        Me.txtcramt2.Name = "txtcramt2"
        Me.txtcramt2.Size = New System.Drawing.Size(230, 22)
        Me.txtcramt2.TabIndex = 1
        '
        'txtdramt1
        '
        Me.txtdramt1.Location = New System.Drawing.Point(500, 10)
        Me.txtdramt1.Name = "txtdramt1"
        Me.txtdramt1.Size = New System.Drawing.Size(230, 22)
        Me.txtdramt1.TabIndex = 2
        '
        'txtdramt2
        '
        Me.txtdramt2.Location = New System.Drawing.Point(745, 10)
        Me.txtdramt2.Name = "txtdramt2"
        Me.txtdramt2.Size = New System.Drawing.Size(230, 22)
        Me.txtdramt2.TabIndex = 3
        '
        'txtcramt3
        '
        Me.txtcramt3.Location = New System.Drawing.Point(10, 40)
        Me.txtcramt3.Name = "txtcramt3"
        Me.txtcramt3.Size = New System.Drawing.Size(230, 22)
        Me.txtcramt3.TabIndex = 4
        '
        'txtdramt3
        '
        Me.txtdramt3.Location = New System.Drawing.Point(255, 40)
        Me.txtdramt3.Name = "txtdramt3"
        Me.txtdramt3.Size = New System.Drawing.Size(230, 22)
        Me.txtdramt3.TabIndex = 5
        '
        'txtdramttotal
        '
        Me.txtdramttotal.Location = New System.Drawing.Point(500, 40)
        Me.txtdramttotal.Name = "txtdramttotal"
        Me.txtdramttotal.Size = New System.Drawing.Size(230, 22)
        Me.txtdramttotal.TabIndex = 6
        '
        'txtcramttotal
        '
        Me.txtcramttotal.Location = New System.Drawing.Point(745, 40)
        Me.txtcramttotal.Name = "txtcramttotal"
        Me.txtcramttotal.Size = New System.Drawing.Size(230, 22)
        Me.txtcramttotal.TabIndex = 7
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(10, 70)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(230, 22)
        Me.TextBox1.TabIndex = 8
        '
        'txtremarks
        '
        Me.txtremarks.Location = New System.Drawing.Point(255, 70)
        Me.txtremarks.Name = "txtremarks"
        Me.txtremarks.Size = New System.Drawing.Size(230, 22)
        Me.txtremarks.TabIndex = 9
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(500, 70)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(230, 28)
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(745, 70)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(230, 28)
        Me.Button2.TabIndex = 11
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(10, 100)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(230, 28)
        Me.Button3.TabIndex = 12
        Me.Button3.Text = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'cmbentryno
        '
        Me.cmbentryno.Location = New System.Drawing.Point(255, 100)
        Me.cmbentryno.Name = "cmbentryno"
        Me.cmbentryno.Size = New System.Drawing.Size(230, 22)
        Me.cmbentryno.TabIndex = 13
        '
        'DateTimePicker1depa
        '
        Me.DateTimePicker1depa.Location = New System.Drawing.Point(500, 100)
        Me.DateTimePicker1depa.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1depa.Name = "DateTimePicker1depa"
        Me.DateTimePicker1depa.Size = New System.Drawing.Size(230, 22)
        Me.DateTimePicker1depa.TabIndex = 14
        '
        'cmbaccount1
        '
        Me.cmbaccount1.Location = New System.Drawing.Point(745, 100)
        Me.cmbaccount1.Name = "cmbaccount1"
        Me.cmbaccount1.Size = New System.Drawing.Size(230, 22)
        Me.cmbaccount1.TabIndex = 15
        '
        'cmbentrytype
        '
        Me.cmbentrytype.Location = New System.Drawing.Point(10, 130)
        Me.cmbentrytype.Name = "cmbentrytype"
        Me.cmbentrytype.Size = New System.Drawing.Size(230, 22)
        Me.cmbentrytype.TabIndex = 16
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(255, 130)
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(230, 22)
        Me.DateTimePicker1.TabIndex = 17
        '
        'cmbpersonname
        '
        Me.cmbpersonname.Location = New System.Drawing.Point(500, 130)
        Me.cmbpersonname.Name = "cmbpersonname"
        Me.cmbpersonname.Size = New System.Drawing.Size(230, 22)
        Me.cmbpersonname.TabIndex = 18
        '
        'txtcr1
        '
        Me.txtcr1.Location = New System.Drawing.Point(745, 130)
        Me.txtcr1.Name = "txtcr1"
        Me.txtcr1.Size = New System.Drawing.Size(230, 22)
        Me.txtcr1.TabIndex = 19
        '
        'cmbaccount2
        '
        Me.cmbaccount2.Location = New System.Drawing.Point(10, 160)
        Me.cmbaccount2.Name = "cmbaccount2"
        Me.cmbaccount2.Size = New System.Drawing.Size(230, 22)
        Me.cmbaccount2.TabIndex = 20
        '
        'txtdr2
        '
        Me.txtdr2.Location = New System.Drawing.Point(255, 160)
        Me.txtdr2.Name = "txtdr2"
        Me.txtdr2.Size = New System.Drawing.Size(230, 22)
        Me.txtdr2.TabIndex = 21
        '
        'cmbaccount3
        '
        Me.cmbaccount3.Location = New System.Drawing.Point(500, 160)
        Me.cmbaccount3.Name = "cmbaccount3"
        Me.cmbaccount3.Size = New System.Drawing.Size(230, 22)
        Me.cmbaccount3.TabIndex = 22
        '
        'txtdccr3
        '
        Me.txtdccr3.Location = New System.Drawing.Point(745, 160)
        Me.txtdccr3.Name = "txtdccr3"
        Me.txtdccr3.Size = New System.Drawing.Size(230, 22)
        Me.txtdccr3.TabIndex = 23
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(10, 190)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(230, 20)
        Me.Label6.TabIndex = 24
        Me.Label6.Text = "Label6"
        Me.Label6.AutoSize = False
        '
        'txtregbillno
        '
        Me.txtregbillno.Location = New System.Drawing.Point(255, 190)
        Me.txtregbillno.Name = "txtregbillno"
        Me.txtregbillno.Size = New System.Drawing.Size(230, 22)
        Me.txtregbillno.TabIndex = 25
        '
        'journalreceipt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1000, 240)
        Me.Controls.Add(Me.txtregbillno)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtdccr3)
        Me.Controls.Add(Me.cmbaccount3)
        Me.Controls.Add(Me.txtdr2)
        Me.Controls.Add(Me.cmbaccount2)
        Me.Controls.Add(Me.txtcr1)
        Me.Controls.Add(Me.cmbpersonname)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.cmbentrytype)
        Me.Controls.Add(Me.cmbaccount1)
        Me.Controls.Add(Me.DateTimePicker1depa)
        Me.Controls.Add(Me.cmbentryno)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.txtremarks)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.txtcramttotal)
        Me.Controls.Add(Me.txtdramttotal)
        Me.Controls.Add(Me.txtdramt3)
        Me.Controls.Add(Me.txtcramt3)
        Me.Controls.Add(Me.txtdramt2)
        Me.Controls.Add(Me.txtdramt1)
        Me.Controls.Add(Me.txtcramt2)
        Me.Controls.Add(Me.txtcramt1)
        Me.Name = "journalreceipt"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "journalreceipt"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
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
