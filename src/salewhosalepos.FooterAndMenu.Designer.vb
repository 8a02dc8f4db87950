Partial Class salewhosalepos
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'Column39
        '
        Me.Column39.HeaderText = "Paid Cash"
        Me.Column39.Name = "Column39"
        '
        'Column40
        '
        Me.Column40.HeaderText = "Paid Online"
        Me.Column40.Name = "Column40"
        '
        'Column44
        '
        Me.Column44.HeaderText = "Receive By A/c"
        Me.Column44.Name = "Column44"
        Me.Column44.Width = 111
        '
        'Column41
        '
        Me.Column41.HeaderText = "Receipt Details"
        Me.Column41.Name = "Column41"
        Me.Column41.Width = 251
        '
        'Column42
        '
        Me.Column42.HeaderText = "No of Days"
        Me.Column42.Name = "Column42"
        '
        'Column43
        '
        Me.Column43.HeaderText = "Sale W/E"
        Me.Column43.Name = "Column43"
        '
        'Column45
        '
        Me.Column45.HeaderText = "Account Name"
        Me.Column45.Name = "Column45"
        Me.Column45.Width = 121
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CheckBox6.Location = New System.Drawing.Point(678, 583)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(68, 34)
        Me.CheckBox6.TabIndex = 1710
        Me.CheckBox6.Text = "Self" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Format."
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.Black
        Me.Button8.Location = New System.Drawing.Point(3, 610)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(49, 32)
        Me.Button8.TabIndex = 1711
        Me.Button8.Text = "Stock" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Maintain"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.ForeColor = System.Drawing.Color.Maroon
        Me.Label130.Location = New System.Drawing.Point(1091, 489)
        Me.Label130.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(47, 18)
        Me.Label130.TabIndex = 1713
        Me.Label130.Text = "Dis%."
        '
        'txtdisperamtfoot
        '
        Me.txtdisperamtfoot.BackColor = System.Drawing.Color.White
        Me.txtdisperamtfoot.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdisperamtfoot.Location = New System.Drawing.Point(1162, 488)
        Me.txtdisperamtfoot.Margin = New System.Windows.Forms.Padding(4)
        Me.txtdisperamtfoot.Name = "txtdisperamtfoot"
        Me.txtdisperamtfoot.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtdisperamtfoot.Size = New System.Drawing.Size(73, 21)
        Me.txtdisperamtfoot.TabIndex = 1712
        Me.txtdisperamtfoot.TabStop = False
        Me.txtdisperamtfoot.Text = "0"
        Me.txtdisperamtfoot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtdisperfoot
        '
        Me.txtdisperfoot.BackColor = System.Drawing.Color.Yellow
        Me.txtdisperfoot.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdisperfoot.Location = New System.Drawing.Point(1133, 487)
        Me.txtdisperfoot.Margin = New System.Windows.Forms.Padding(4)
        Me.txtdisperfoot.Name = "txtdisperfoot"
        Me.txtdisperfoot.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtdisperfoot.Size = New System.Drawing.Size(27, 21)
        Me.txtdisperfoot.TabIndex = 1714
        Me.txtdisperfoot.TabStop = False
        Me.txtdisperfoot.Text = "0"
        Me.txtdisperfoot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label131friehgt
        '
        Me.Label131friehgt.AutoSize = True
        Me.Label131friehgt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131friehgt.ForeColor = System.Drawing.Color.Maroon
        Me.Label131friehgt.Location = New System.Drawing.Point(1091, 512)
        Me.Label131friehgt.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label131friehgt.Name = "Label131friehgt"
        Me.Label131friehgt.Size = New System.Drawing.Size(53, 18)
        Me.Label131friehgt.TabIndex = 1716
        Me.Label131friehgt.Text = "Frieght"
        '
        'txtfrieghtamt
        '
        Me.txtfrieghtamt.BackColor = System.Drawing.Color.White
        Me.txtfrieghtamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtfrieghtamt.Location = New System.Drawing.Point(1158, 512)
        Me.txtfrieghtamt.Margin = New System.Windows.Forms.Padding(4)
        Me.txtfrieghtamt.Name = "txtfrieghtamt"
        Me.txtfrieghtamt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtfrieghtamt.Size = New System.Drawing.Size(77, 21)
        Me.txtfrieghtamt.TabIndex = 1715
        Me.txtfrieghtamt.TabStop = False
        Me.txtfrieghtamt.Text = "0"
        Me.txtfrieghtamt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtinclusiveamt
        '
        Me.txtinclusiveamt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtinclusiveamt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtinclusiveamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtinclusiveamt.Location = New System.Drawing.Point(1238, 409)
        Me.txtinclusiveamt.Margin = New System.Windows.Forms.Padding(4)
        Me.txtinclusiveamt.Name = "txtinclusiveamt"
        Me.txtinclusiveamt.ReadOnly = True
        Me.txtinclusiveamt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtinclusiveamt.Size = New System.Drawing.Size(75, 17)
        Me.txtinclusiveamt.TabIndex = 1717
        Me.txtinclusiveamt.TabStop = False
        Me.txtinclusiveamt.Text = "0"
        Me.txtinclusiveamt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1370, 24)
        Me.MenuStrip1.TabIndex = 1718
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(43, 20)
        Me.NewToolStripMenuItem.Text = "New"
        '
        'salewhosalepos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LavenderBlush
        Me.ClientSize = New System.Drawing.Size(1370, 749)
        Me.Controls.Add(Me.txtinclusiveamt)
        Me.Controls.Add(Me.Label131friehgt)
        Me.Controls.Add(Me.txtfrieghtamt)
        Me.Controls.Add(Me.txtdisperfoot)
        Me.Controls.Add(Me.Label130)
        Me.Controls.Add(Me.txtdisperamtfoot)
        Me.Controls.Add(Me.lblupdate)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.GroupBox7batchdetails)
        Me.Controls.Add(Me.cmbformatname)
        Me.Controls.Add(Me.CheckBox6)
        Me.Controls.Add(Me.DataGridView4mobbilldues)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.Label116)
        Me.Controls.Add(Me.txtdusesamt)
        Me.Controls.Add(Me.RichTextBox2itemdesc)
        Me.Controls.Add(Me.Label114)
        Me.Controls.Add(Me.RichTextBox2shipto)
        Me.Controls.Add(Me.lblnoofitem)
        Me.Controls.Add(Me.Label113)
        Me.Controls.Add(Me.Label112)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.chkpack1)
        Me.Controls.Add(Me.chkitemsearchtype)
        Me.Controls.Add(Me.cmbitemsearch)
        Me.Controls.Add(Me.txtrounded)
        Me.Controls.Add(Me.ckhroundedoff)
        Me.Controls.Add(Me.txtbarcodeno)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.GroupBox7itemgride)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.DataGridView3)
        Me.Controls.Add(Me.chkbarcodebill)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.Label43ledd)
        Me.Controls.Add(Me.txtaddless)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.txttaxamtfooter)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.txtdisfooter)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.txtamountfooter)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.txtamount)
        Me.Controls.Add(Me.txttaxper)
        Me.Controls.Add(Me.txtdisamt)
        Me.Controls.Add(Me.txtdisper)
        Me.Controls.Add(Me.txtqty)
        Me.Controls.Add(Me.txtsalerate)
        Me.Controls.Add(Me.txtmrp)
        Me.Controls.Add(Me.txtbatchno)
        Me.Controls.Add(Me.txtproductname)
        Me.Controls.Add(Me.DataGridView1sale)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.btndel)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.btnupdate)
        Me.Controls.Add(Me.btnsave)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "salewhosalepos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sale ( Point of Sale )"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.DataGridView1sale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox7item.ResumeLayout(False)
        Me.GroupBox7item.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView4posgride, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView4batch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7batchdetails.ResumeLayout(False)
        Me.GroupBox7batchdetails.PerformLayout()
        Me.GroupBox7itemgride.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.DataGridView4mobbilldues, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


End Class
