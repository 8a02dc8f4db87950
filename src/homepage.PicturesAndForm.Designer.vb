Imports System.Drawing.Drawing2D
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports Microsoft.Office.Interop
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Partial Class homepage
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(homepage))
        Me.PictureBox7ckinfo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7ckinfo.TabIndex = 170
        Me.PictureBox7ckinfo.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(33, 11)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(150, 143)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 27
        Me.PictureBox5.TabStop = False
        '
        'PictureBox3evlazo
        '
        Me.PictureBox3evlazo.Image = CType(resources.GetObject("PictureBox3evlazo.Image"), System.Drawing.Image)
        Me.PictureBox3evlazo.Location = New System.Drawing.Point(216, 0)
        Me.PictureBox3evlazo.Name = "PictureBox3evlazo"
        Me.PictureBox3evlazo.Size = New System.Drawing.Size(309, 144)
        Me.PictureBox3evlazo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3evlazo.TabIndex = 28
        Me.PictureBox3evlazo.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(217, 3)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(295, 118)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 49
        Me.PictureBox6.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(1235, 123)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(74, 68)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 30
        Me.PictureBox4.TabStop = False
        '
        'TransportingToolStripMenuItem1
        '
        Me.TransportingToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DriverNameToolStripMenuItem1, Me.VanNameToolStripMenuItem1})
        Me.TransportingToolStripMenuItem1.Image = CType(resources.GetObject("TransportingToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.TransportingToolStripMenuItem1.Name = "TransportingToolStripMenuItem1"
        Me.TransportingToolStripMenuItem1.Size = New System.Drawing.Size(417, 22)
        Me.TransportingToolStripMenuItem1.Text = "Transporting"
        '
        'DriverNameToolStripMenuItem1
        '
        Me.DriverNameToolStripMenuItem1.Name = "DriverNameToolStripMenuItem1"
        Me.DriverNameToolStripMenuItem1.Size = New System.Drawing.Size(156, 22)
        Me.DriverNameToolStripMenuItem1.Text = "Driver Name"
        '
        'VanNameToolStripMenuItem1
        '
        Me.VanNameToolStripMenuItem1.Name = "VanNameToolStripMenuItem1"
        Me.VanNameToolStripMenuItem1.Size = New System.Drawing.Size(156, 22)
        Me.VanNameToolStripMenuItem1.Text = "Van Name"
        '
        'RoomNameToolStripMenuItem1
        '
        Me.RoomNameToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem15, Me.UpdateToolStripMenuItem3})
        Me.RoomNameToolStripMenuItem1.Image = CType(resources.GetObject("RoomNameToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.RoomNameToolStripMenuItem1.Name = "RoomNameToolStripMenuItem1"
        Me.RoomNameToolStripMenuItem1.Size = New System.Drawing.Size(417, 22)
        Me.RoomNameToolStripMenuItem1.Text = "Room Name "
        '
        'NewToolStripMenuItem15
        '
        Me.NewToolStripMenuItem15.Name = "NewToolStripMenuItem15"
        Me.NewToolStripMenuItem15.Size = New System.Drawing.Size(121, 22)
        Me.NewToolStripMenuItem15.Text = "Entry"
        '
        'UpdateToolStripMenuItem3
        '
        Me.UpdateToolStripMenuItem3.Name = "UpdateToolStripMenuItem3"
        Me.UpdateToolStripMenuItem3.Size = New System.Drawing.Size(121, 22)
        Me.UpdateToolStripMenuItem3.Text = "Update"
        '
        'NewRegistrationToolStripMenuItem
        '
        Me.NewRegistrationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem10, Me.UpdateToolStripMenuItem2, Me.VideoLinkToolStripMenuItem2})
        Me.NewRegistrationToolStripMenuItem.Image = CType(resources.GetObject("NewRegistrationToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NewRegistrationToolStripMenuItem.Name = "NewRegistrationToolStripMenuItem"
        Me.NewRegistrationToolStripMenuItem.Size = New System.Drawing.Size(281, 22)
        Me.NewRegistrationToolStripMenuItem.Text = "Patient Registration"
        '
        'NewToolStripMenuItem10
        '
        Me.NewToolStripMenuItem10.Name = "NewToolStripMenuItem10"
        Me.NewToolStripMenuItem10.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem10.Size = New System.Drawing.Size(153, 22)
        Me.NewToolStripMenuItem10.Text = "New"
        '
        'UpdateToolStripMenuItem2
        '
        Me.UpdateToolStripMenuItem2.Name = "UpdateToolStripMenuItem2"
        Me.UpdateToolStripMenuItem2.Size = New System.Drawing.Size(153, 22)
        Me.UpdateToolStripMenuItem2.Text = "Update"
        '
        'VideoLinkToolStripMenuItem2
        '
        Me.VideoLinkToolStripMenuItem2.Name = "VideoLinkToolStripMenuItem2"
        Me.VideoLinkToolStripMenuItem2.Size = New System.Drawing.Size(153, 22)
        Me.VideoLinkToolStripMenuItem2.Text = "Video Link"
        '
        'QRPrintFindToolStripMenuItem
        '
        Me.QRPrintFindToolStripMenuItem.Image = CType(resources.GetObject("QRPrintFindToolStripMenuItem.Image"), System.Drawing.Image)
        Me.QRPrintFindToolStripMenuItem.Name = "QRPrintFindToolStripMenuItem"
        Me.QRPrintFindToolStripMenuItem.Size = New System.Drawing.Size(281, 22)
        Me.QRPrintFindToolStripMenuItem.Text = "QR Print & Find ...."
        '
        'RoomBookingToolStripMenuItem
        '
        Me.RoomBookingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem9, Me.UpdateDeleteToolStripMenuItem, Me.BedTransferToolStripMenuItem})
        Me.RoomBookingToolStripMenuItem.Image = CType(resources.GetObject("RoomBookingToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RoomBookingToolStripMenuItem.Name = "RoomBookingToolStripMenuItem"
        Me.RoomBookingToolStripMenuItem.Size = New System.Drawing.Size(224, 22)
        Me.RoomBookingToolStripMenuItem.Text = "Bed Allow"
        '
        'NewToolStripMenuItem9
        '
        Me.NewToolStripMenuItem9.Name = "NewToolStripMenuItem9"
        Me.NewToolStripMenuItem9.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem9.Size = New System.Drawing.Size(170, 22)
        Me.NewToolStripMenuItem9.Text = "Entry"
        '
        'UpdateDeleteToolStripMenuItem
        '
        Me.UpdateDeleteToolStripMenuItem.Name = "UpdateDeleteToolStripMenuItem"
        Me.UpdateDeleteToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.UpdateDeleteToolStripMenuItem.Text = "Update & Delete"
        '
        'BedTransferToolStripMenuItem
        '
        Me.BedTransferToolStripMenuItem.Name = "BedTransferToolStripMenuItem"
        Me.BedTransferToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.BedTransferToolStripMenuItem.Text = "Bed Transfer"
        '
        'IpdServiceToolStripMenuItem
        '
        Me.IpdServiceToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem17, Me.IpdServiceViewGroupToolStripMenuItem, Me.GroupReportSetupToolStripMenuItem, Me.VideoLinkToolStripMenuItem, Me.EntryDateWiseToolStripMenuItem})
        Me.IpdServiceToolStripMenuItem.Image = CType(resources.GetObject("IpdServiceToolStripMenuItem.Image"), System.Drawing.Image)
        Me.IpdServiceToolStripMenuItem.Name = "IpdServiceToolStripMenuItem"
        Me.IpdServiceToolStripMenuItem.Size = New System.Drawing.Size(224, 22)
        Me.IpdServiceToolStripMenuItem.Text = "Ipd Service / Bill Entry"
        '
        'NewToolStripMenuItem17
        '
        Me.NewToolStripMenuItem17.Name = "NewToolStripMenuItem17"
        Me.NewToolStripMenuItem17.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.I), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem17.Size = New System.Drawing.Size(202, 22)
        Me.NewToolStripMenuItem17.Text = "Entry"
        '
        'IpdServiceViewGroupToolStripMenuItem
        '
        Me.IpdServiceViewGroupToolStripMenuItem.Name = "IpdServiceViewGroupToolStripMenuItem"
        Me.IpdServiceViewGroupToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.IpdServiceViewGroupToolStripMenuItem.Text = "Ipd Group Wise Bill"
        '
        'GroupReportSetupToolStripMenuItem
        '
        Me.GroupReportSetupToolStripMenuItem.Name = "GroupReportSetupToolStripMenuItem"
        Me.GroupReportSetupToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.GroupReportSetupToolStripMenuItem.Text = "Group Report Setup"
        '
        'VideoLinkToolStripMenuItem
        '
        Me.VideoLinkToolStripMenuItem.Name = "VideoLinkToolStripMenuItem"
        Me.VideoLinkToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.VideoLinkToolStripMenuItem.Text = "Video Link"
        '
        'EntryDateWiseToolStripMenuItem
        '
        Me.EntryDateWiseToolStripMenuItem.Name = "EntryDateWiseToolStripMenuItem"
        Me.EntryDateWiseToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.EntryDateWiseToolStripMenuItem.Text = "Entry Date Wise"
        '
        'DigitalDashBoardToolStripMenuItem
        '
        Me.DigitalDashBoardToolStripMenuItem.Name = "DigitalDashBoardToolStripMenuItem"
        Me.DigitalDashBoardToolStripMenuItem.Size = New System.Drawing.Size(281, 22)
        Me.DigitalDashBoardToolStripMenuItem.Text = "Digital Dash Board"
        '
        'homepage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1370, 749)
        Me.Controls.Add(Me.LinkLabel3)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.txtpatientno)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.PictureBox7foradd)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Linkruppies)
        Me.Controls.Add(Me.Linkpatientreport)
        Me.Controls.Add(Me.Linkdischargereport)
        Me.Controls.Add(Me.Linkregreport)
        Me.Controls.Add(Me.Linkdailyreg)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.mainmenu)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "homepage"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CK Info Solution ( Evlazo )"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.mainmenu.ResumeLayout(False)
        Me.mainmenu.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7foradd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7ckinfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3evlazo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
