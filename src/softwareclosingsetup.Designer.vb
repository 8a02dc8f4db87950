<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class softwareclosingsetup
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
        Me.components = New System.ComponentModel.Container()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.DateTimePicker2end = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker3start = New System.Windows.Forms.DateTimePicker()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtfoldername = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DateTimePicker1hospitalend = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2hospitalstatrt = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cmbbatch = New System.Windows.Forms.ComboBox()
        Me.cmbpartybal = New System.Windows.Forms.ComboBox()
        Me.cmbsupplierbal = New System.Windows.Forms.ComboBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(-4, 2)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1118, 536)
        Me.TabControl1.TabIndex = 92
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.DateTimePicker1hospitalend)
        Me.TabPage1.Controls.Add(Me.DateTimePicker2hospitalstatrt)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Button4)
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage1.Size = New System.Drawing.Size(937, 508)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Hospital And Patho ............."
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(5, 155)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(174, 40)
        Me.Button4.TabIndex = 96
        Me.Button4.Text = "Setup Serial No ----- 3."
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(5, 99)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(174, 40)
        Me.Button3.TabIndex = 95
        Me.Button3.Text = "Closing ----- 2."
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(5, 42)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(174, 40)
        Me.Button2.TabIndex = 94
        Me.Button2.Text = "Backup ----- 1."
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Button9)
        Me.TabPage3.Controls.Add(Me.Button8)
        Me.TabPage3.Controls.Add(Me.cmbsupplierbal)
        Me.TabPage3.Controls.Add(Me.cmbpartybal)
        Me.TabPage3.Controls.Add(Me.cmbbatch)
        Me.TabPage3.Controls.Add(Me.Label7)
        Me.TabPage3.Controls.Add(Me.Label6)
        Me.TabPage3.Controls.Add(Me.Label5)
        Me.TabPage3.Controls.Add(Me.Button7)
        Me.TabPage3.Controls.Add(Me.Button5)
        Me.TabPage3.Controls.Add(Me.Button6)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1110, 507)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Account Work ..............."
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(194, 272)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(164, 40)
        Me.Button5.TabIndex = 97
        Me.Button5.Text = "Closing ----- 5."
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(198, 14)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(161, 40)
        Me.Button6.TabIndex = 96
        Me.Button6.Text = "Backup ----- 1."
        Me.Button6.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(937, 508)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Properties Deal ............"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.txtfoldername)
        Me.TabPage5.Controls.Add(Me.Label2)
        Me.TabPage5.Controls.Add(Me.Label1)
        Me.TabPage5.Controls.Add(Me.DateTimePicker2end)
        Me.TabPage5.Controls.Add(Me.DateTimePicker3start)
        Me.TabPage5.Controls.Add(Me.Label15)
        Me.TabPage5.Controls.Add(Me.Button11)
        Me.TabPage5.Controls.Add(Me.Button10)
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(937, 508)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Backup ......."
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(33, 61)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(174, 40)
        Me.Button10.TabIndex = 95
        Me.Button10.Text = "Backup ----- 1."
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(33, 121)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(174, 40)
        Me.Button11.TabIndex = 96
        Me.Button11.Text = "Created New Year"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'DateTimePicker2end
        '
        Me.DateTimePicker2end.CalendarMonthBackground = System.Drawing.Color.Cyan
        Me.DateTimePicker2end.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2end.Location = New System.Drawing.Point(495, 10)
        Me.DateTimePicker2end.Margin = New System.Windows.Forms.Padding(2)
        Me.DateTimePicker2end.Name = "DateTimePicker2end"
        Me.DateTimePicker2end.Size = New System.Drawing.Size(126, 22)
        Me.DateTimePicker2end.TabIndex = 726
        Me.DateTimePicker2end.Value = New Date(2023, 12, 8, 20, 55, 8, 0)
        '
        'DateTimePicker3start
        '
        Me.DateTimePicker3start.CalendarMonthBackground = System.Drawing.Color.Cyan
        Me.DateTimePicker3start.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker3start.Location = New System.Drawing.Point(341, 11)
        Me.DateTimePicker3start.Margin = New System.Windows.Forms.Padding(2)
        Me.DateTimePicker3start.Name = "DateTimePicker3start"
        Me.DateTimePicker3start.Size = New System.Drawing.Size(118, 22)
        Me.DateTimePicker3start.TabIndex = 724
        Me.DateTimePicker3start.Value = New Date(2023, 12, 8, 20, 55, 8, 0)
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Maroon
        Me.Label15.Location = New System.Drawing.Point(242, 14)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(96, 16)
        Me.Label15.TabIndex = 725
        Me.Label15.Text = "Date Range....."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(466, 13)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(25, 16)
        Me.Label1.TabIndex = 727
        Me.Label1.Text = "To"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(242, 39)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(87, 16)
        Me.Label2.TabIndex = 728
        Me.Label2.Text = "Folder Name"
        '
        'txtfoldername
        '
        Me.txtfoldername.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtfoldername.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfoldername.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtfoldername.Location = New System.Drawing.Point(341, 36)
        Me.txtfoldername.Margin = New System.Windows.Forms.Padding(4)
        Me.txtfoldername.Name = "txtfoldername"
        Me.txtfoldername.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtfoldername.Size = New System.Drawing.Size(280, 24)
        Me.txtfoldername.TabIndex = 729
        Me.txtfoldername.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(451, 13)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(25, 16)
        Me.Label3.TabIndex = 731
        Me.Label3.Text = "To"
        '
        'DateTimePicker1hospitalend
        '
        Me.DateTimePicker1hospitalend.CalendarMonthBackground = System.Drawing.Color.Cyan
        Me.DateTimePicker1hospitalend.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1hospitalend.Location = New System.Drawing.Point(480, 10)
        Me.DateTimePicker1hospitalend.Margin = New System.Windows.Forms.Padding(2)
        Me.DateTimePicker1hospitalend.Name = "DateTimePicker1hospitalend"
        Me.DateTimePicker1hospitalend.Size = New System.Drawing.Size(126, 22)
        Me.DateTimePicker1hospitalend.TabIndex = 730
        Me.DateTimePicker1hospitalend.Value = New Date(2023, 12, 8, 20, 55, 8, 0)
        '
        'DateTimePicker2hospitalstatrt
        '
        Me.DateTimePicker2hospitalstatrt.CalendarMonthBackground = System.Drawing.Color.Cyan
        Me.DateTimePicker2hospitalstatrt.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2hospitalstatrt.Location = New System.Drawing.Point(326, 11)
        Me.DateTimePicker2hospitalstatrt.Margin = New System.Windows.Forms.Padding(2)
        Me.DateTimePicker2hospitalstatrt.Name = "DateTimePicker2hospitalstatrt"
        Me.DateTimePicker2hospitalstatrt.Size = New System.Drawing.Size(118, 22)
        Me.DateTimePicker2hospitalstatrt.TabIndex = 728
        Me.DateTimePicker2hospitalstatrt.Value = New Date(2023, 12, 8, 20, 55, 8, 0)
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Maroon
        Me.Label4.Location = New System.Drawing.Point(6, 11)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(238, 16)
        Me.Label4.TabIndex = 729
        Me.Label4.Text = "Delete Reg+ipdservice Data Range ...."
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(198, 101)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(161, 40)
        Me.Button7.TabIndex = 98
        Me.Button7.Text = "Maintain Stock ----- 2."
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Maroon
        Me.Label5.Location = New System.Drawing.Point(195, 190)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(156, 16)
        Me.Label5.TabIndex = 726
        Me.Label5.Text = "Delete Zero Stock Batch "
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Maroon
        Me.Label6.Location = New System.Drawing.Point(195, 218)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(145, 16)
        Me.Label6.TabIndex = 727
        Me.Label6.Text = "Party Balance Transfer"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Maroon
        Me.Label7.Location = New System.Drawing.Point(195, 244)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(164, 16)
        Me.Label7.TabIndex = 728
        Me.Label7.Text = "Supplier Balance Transfer"
        '
        'cmbbatch
        '
        Me.cmbbatch.FormattingEnabled = True
        Me.cmbbatch.Items.AddRange(New Object() {"Y", "N"})
        Me.cmbbatch.Location = New System.Drawing.Point(357, 189)
        Me.cmbbatch.Name = "cmbbatch"
        Me.cmbbatch.Size = New System.Drawing.Size(41, 24)
        Me.cmbbatch.TabIndex = 729
        Me.cmbbatch.Text = "Y"
        '
        'cmbpartybal
        '
        Me.cmbpartybal.FormattingEnabled = True
        Me.cmbpartybal.Items.AddRange(New Object() {"Y", "N"})
        Me.cmbpartybal.Location = New System.Drawing.Point(357, 214)
        Me.cmbpartybal.Name = "cmbpartybal"
        Me.cmbpartybal.Size = New System.Drawing.Size(41, 24)
        Me.cmbpartybal.TabIndex = 730
        Me.cmbpartybal.Text = "Y"
        '
        'cmbsupplierbal
        '
        Me.cmbsupplierbal.FormattingEnabled = True
        Me.cmbsupplierbal.Items.AddRange(New Object() {"Y", "N"})
        Me.cmbsupplierbal.Location = New System.Drawing.Point(357, 240)
        Me.cmbsupplierbal.Name = "cmbsupplierbal"
        Me.cmbsupplierbal.Size = New System.Drawing.Size(41, 24)
        Me.cmbsupplierbal.TabIndex = 731
        Me.cmbsupplierbal.Text = "Y"
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(198, 142)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(160, 40)
        Me.Button8.TabIndex = 732
        Me.Button8.Text = "Maintain Balance -----3"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(199, 58)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(160, 40)
        Me.Button9.TabIndex = 733
        Me.Button9.Text = "Maintain Breakage Expiry -- 4"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'softwareclosingsetup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MistyRose
        Me.ClientSize = New System.Drawing.Size(1366, 746)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "softwareclosingsetup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "softwareclosingsetup"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents DateTimePicker2end As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker3start As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtfoldername As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1hospitalend As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker2hospitalstatrt As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents cmbsupplierbal As System.Windows.Forms.ComboBox
    Friend WithEvents cmbpartybal As System.Windows.Forms.ComboBox
    Friend WithEvents cmbbatch As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button

End Class
