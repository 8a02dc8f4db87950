Partial Class accountwork
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(accountwork))
        '
        'btnsalereportretail
        '
        Me.btnsalereportretail.Text = "Sale Report(R)"
        Me.btnsalereportretail.UseVisualStyleBackColor = True
        '
        'btnstockwhosale
        '
        Me.btnstockwhosale.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnstockwhosale.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnstockwhosale.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnstockwhosale.ForeColor = System.Drawing.Color.Maroon
        Me.btnstockwhosale.Location = New System.Drawing.Point(3, 179)
        Me.btnstockwhosale.Margin = New System.Windows.Forms.Padding(2)
        Me.btnstockwhosale.Name = "btnstockwhosale"
        Me.btnstockwhosale.Size = New System.Drawing.Size(106, 27)
        Me.btnstockwhosale.TabIndex = 12
        Me.btnstockwhosale.Text = "Stock Whosale"
        Me.btnstockwhosale.UseVisualStyleBackColor = True
        '
        'btnledger
        '
        Me.btnledger.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnledger.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnledger.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnledger.ForeColor = System.Drawing.Color.Maroon
        Me.btnledger.Location = New System.Drawing.Point(3, 150)
        Me.btnledger.Margin = New System.Windows.Forms.Padding(2)
        Me.btnledger.Name = "btnledger"
        Me.btnledger.Size = New System.Drawing.Size(109, 27)
        Me.btnledger.TabIndex = 11
        Me.btnledger.Text = "Ledger ........"
        Me.btnledger.UseVisualStyleBackColor = True
        '
        'btnvoucher
        '
        Me.btnvoucher.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnvoucher.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnvoucher.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnvoucher.ForeColor = System.Drawing.Color.Maroon
        Me.btnvoucher.Location = New System.Drawing.Point(3, 124)
        Me.btnvoucher.Margin = New System.Windows.Forms.Padding(2)
        Me.btnvoucher.Name = "btnvoucher"
        Me.btnvoucher.Size = New System.Drawing.Size(109, 24)
        Me.btnvoucher.TabIndex = 5
        Me.btnvoucher.Text = "New &Voucher"
        Me.btnvoucher.UseVisualStyleBackColor = True
        '
        'btneceipt
        '
        Me.btneceipt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btneceipt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btneceipt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btneceipt.ForeColor = System.Drawing.Color.Maroon
        Me.btneceipt.Location = New System.Drawing.Point(3, 100)
        Me.btneceipt.Margin = New System.Windows.Forms.Padding(2)
        Me.btneceipt.Name = "btneceipt"
        Me.btneceipt.Size = New System.Drawing.Size(109, 24)
        Me.btneceipt.TabIndex = 4
        Me.btneceipt.Text = "New &Receipt"
        Me.btneceipt.UseVisualStyleBackColor = True
        '
        'btnpur
        '
        Me.btnpur.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnpur.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnpur.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnpur.ForeColor = System.Drawing.Color.Maroon
        Me.btnpur.Location = New System.Drawing.Point(3, 76)
        Me.btnpur.Margin = New System.Windows.Forms.Padding(2)
        Me.btnpur.Name = "btnpur"
        Me.btnpur.Size = New System.Drawing.Size(109, 24)
        Me.btnpur.TabIndex = 2
        Me.btnpur.Text = "New Pur"
        Me.btnpur.UseVisualStyleBackColor = True
        '
        'btnretail
        '
        Me.btnretail.BackColor = System.Drawing.Color.White
        Me.btnretail.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnretail.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnretail.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnretail.ForeColor = System.Drawing.Color.Maroon
        Me.btnretail.Location = New System.Drawing.Point(5, 51)
        Me.btnretail.Margin = New System.Windows.Forms.Padding(2)
        Me.btnretail.Name = "btnretail"
        Me.btnretail.Size = New System.Drawing.Size(107, 24)
        Me.btnretail.TabIndex = 1
        Me.btnretail.Text = "New &Sale"
        Me.btnretail.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GroupBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.GroupBox1.Controls.Add(Me.btnstockwhosale)
        Me.GroupBox1.Controls.Add(Me.btnstockreportwhoerp2025)
        Me.GroupBox1.Controls.Add(Me.Button9pop)
        Me.GroupBox1.Controls.Add(Me.Label205)
        Me.GroupBox1.Controls.Add(Me.txtupiname)
        Me.GroupBox1.Controls.Add(Me.Label204)
        Me.GroupBox1.Controls.Add(Me.txtpayername)
        Me.GroupBox1.Controls.Add(Me.Button7)
        Me.GroupBox1.Controls.Add(Me.btnsalereportwhosale)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Controls.Add(Me.btnrefreshexpiry)
        Me.GroupBox1.Controls.Add(Me.btnwhosale)
        Me.GroupBox1.Controls.Add(Me.btnprofitreport)
        Me.GroupBox1.Controls.Add(Me.btndailyreport)
        Me.GroupBox1.Controls.Add(Me.btnstockretails)
        Me.GroupBox1.Controls.Add(Me.btnpurreport)
        Me.GroupBox1.Controls.Add(Me.Button14)
        Me.GroupBox1.Controls.Add(Me.btnsalereportretail)
        Me.GroupBox1.Controls.Add(Me.btnledger)
        Me.GroupBox1.Controls.Add(Me.btnvoucher)
        Me.GroupBox1.Controls.Add(Me.btneceipt)
        Me.GroupBox1.Controls.Add(Me.btnpur)
        Me.GroupBox1.Controls.Add(Me.btnretail)
        Me.GroupBox1.Location = New System.Drawing.Point(0, 27)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(114, 662)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "--"
        '
        'btnstockreportwhoerp2025
        '
        Me.btnstockreportwhoerp2025.BackColor = System.Drawing.Color.White
        Me.btnstockreportwhoerp2025.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnstockreportwhoerp2025.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnstockreportwhoerp2025.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnstockreportwhoerp2025.ForeColor = System.Drawing.Color.Maroon
        Me.btnstockreportwhoerp2025.Location = New System.Drawing.Point(5, 179)
        Me.btnstockreportwhoerp2025.Margin = New System.Windows.Forms.Padding(2)
        Me.btnstockreportwhoerp2025.Name = "btnstockreportwhoerp2025"
        Me.btnstockreportwhoerp2025.Size = New System.Drawing.Size(107, 27)
        Me.btnstockreportwhoerp2025.TabIndex = 255
        Me.btnstockreportwhoerp2025.Text = "Stock Whosale 2025"
        Me.btnstockreportwhoerp2025.UseVisualStyleBackColor = False
        '
        'Button9pop
        '
        Me.Button9pop.BackColor = System.Drawing.Color.White
        Me.Button9pop.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button9pop.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9pop.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9pop.ForeColor = System.Drawing.Color.Maroon
        Me.Button9pop.Location = New System.Drawing.Point(3, 75)
        Me.Button9pop.Margin = New System.Windows.Forms.Padding(2)
        Me.Button9pop.Name = "Button9pop"
        Me.Button9pop.Size = New System.Drawing.Size(105, 24)
        Me.Button9pop.TabIndex = 39
        Me.Button9pop.Text = "Point of &Pur"
        Me.Button9pop.UseVisualStyleBackColor = False
        '
        'Label205
        '
        Me.Label205.AutoSize = True
        Me.Label205.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label205.ForeColor = System.Drawing.Color.Blue
        Me.Label205.Location = New System.Drawing.Point(1, 533)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(46, 13)
        Me.Label205.TabIndex = 254
        Me.Label205.Text = "PAYER."
        '
        'txtupiname
        '
        Me.txtupiname.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtupiname.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtupiname.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtupiname.Location = New System.Drawing.Point(3, 515)
        Me.txtupiname.Name = "txtupiname"
        Me.txtupiname.ReadOnly = True
        Me.txtupiname.Size = New System.Drawing.Size(107, 14)
        Me.txtupiname.TabIndex = 251
        Me.txtupiname.Text = "MOBILENO@ybl"
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label204.ForeColor = System.Drawing.Color.Blue
        Me.Label204.Location = New System.Drawing.Point(2, 499)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(47, 13)
        Me.Label204.TabIndex = 253
        Me.Label204.Text = "UPD ID."
        '
        'txtpayername
        '
        Me.txtpayername.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtpayername.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtpayername.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpayername.Location = New System.Drawing.Point(6, 546)
        Me.txtpayername.Name = "txtpayername"
        Me.txtpayername.ReadOnly = True
        Me.txtpayername.Size = New System.Drawing.Size(104, 14)
        Me.txtpayername.TabIndex = 252
        Me.txtpayername.Text = "PAYER NAME"
        '
        'Button7
        '
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.Maroon
        Me.Button7.Location = New System.Drawing.Point(3, 456)
        Me.Button7.Margin = New System.Windows.Forms.Padding(2)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(108, 40)
        Me.Button7.TabIndex = 36
        Me.Button7.Text = "Product Monitor"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'btnsalereportwhosale
        '
        Me.btnsalereportwhosale.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnsalereportwhosale.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnsalereportwhosale.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsalereportwhosale.ForeColor = System.Drawing.Color.Maroon
        Me.btnsalereportwhosale.Location = New System.Drawing.Point(3, 290)
        Me.btnsalereportwhosale.Margin = New System.Windows.Forms.Padding(2)
        Me.btnsalereportwhosale.Name = "btnsalereportwhosale"
        Me.btnsalereportwhosale.Size = New System.Drawing.Size(109, 27)
        Me.btnsalereportwhosale.TabIndex = 35
        Me.btnsalereportwhosale.Text = "Sale Report(W)"
        Me.btnsalereportwhosale.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(4, 562)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(107, 100)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'btnrefreshexpiry
        '
        Me.btnrefreshexpiry.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnrefreshexpiry.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnrefreshexpiry.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnrefreshexpiry.ForeColor = System.Drawing.Color.Maroon
        Me.btnrefreshexpiry.Location = New System.Drawing.Point(3, 415)
        Me.btnrefreshexpiry.Margin = New System.Windows.Forms.Padding(2)
        Me.btnrefreshexpiry.Name = "btnrefreshexpiry"
        Me.btnrefreshexpiry.Size = New System.Drawing.Size(108, 40)
        Me.btnrefreshexpiry.TabIndex = 34
        Me.btnrefreshexpiry.Text = "Refresh Expiry" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Scroll"
        Me.btnrefreshexpiry.UseVisualStyleBackColor = True
        '
        'btnwhosale
        '
        Me.btnwhosale.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnwhosale.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnwhosale.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnwhosale.ForeColor = System.Drawing.Color.Maroon
        Me.btnwhosale.Location = New System.Drawing.Point(3, 51)
        Me.btnwhosale.Margin = New System.Windows.Forms.Padding(2)
        Me.btnwhosale.Name = "btnwhosale"
        Me.btnwhosale.Size = New System.Drawing.Size(105, 24)
        Me.btnwhosale.TabIndex = 33
        Me.btnwhosale.Text = "New &Sale"
        Me.btnwhosale.UseVisualStyleBackColor = True
        '
        'btnprofitreport
        '
        Me.btnprofitreport.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnprofitreport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnprofitreport.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnprofitreport.ForeColor = System.Drawing.Color.Maroon
        Me.btnprofitreport.Location = New System.Drawing.Point(2, 374)
        Me.btnprofitreport.Margin = New System.Windows.Forms.Padding(2)
        Me.btnprofitreport.Name = "btnprofitreport"
        Me.btnprofitreport.Size = New System.Drawing.Size(109, 40)
        Me.btnprofitreport.TabIndex = 32
        Me.btnprofitreport.Text = "Profit Bill Wise (With Out Tax)"
        Me.btnprofitreport.UseVisualStyleBackColor = True
        '
        'btndailyreport
        '
        Me.btndailyreport.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btndailyreport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btndailyreport.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btndailyreport.ForeColor = System.Drawing.Color.Maroon
        Me.btndailyreport.Location = New System.Drawing.Point(3, 346)
        Me.btndailyreport.Margin = New System.Windows.Forms.Padding(2)
        Me.btndailyreport.Name = "btndailyreport"
        Me.btndailyreport.Size = New System.Drawing.Size(109, 27)
        Me.btndailyreport.TabIndex = 31
        Me.btndailyreport.Text = "Daily Report"
        Me.btndailyreport.UseVisualStyleBackColor = True
        '
        'btnstockretails
        '
        Me.btnstockretails.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnstockretails.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnstockretails.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnstockretails.ForeColor = System.Drawing.Color.Maroon
        Me.btnstockretails.Location = New System.Drawing.Point(3, 208)
        Me.btnstockretails.Margin = New System.Windows.Forms.Padding(2)
        Me.btnstockretails.Name = "btnstockretails"
        Me.btnstockretails.Size = New System.Drawing.Size(109, 27)
        Me.btnstockretails.TabIndex = 30
        Me.btnstockretails.Text = "Stock Retail"
        Me.btnstockretails.UseVisualStyleBackColor = True
        '
        'btnpurreport
        '
        Me.btnpurreport.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnpurreport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnpurreport.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnpurreport.ForeColor = System.Drawing.Color.Maroon
        Me.btnpurreport.Location = New System.Drawing.Point(3, 318)
        Me.btnpurreport.Margin = New System.Windows.Forms.Padding(2)
        Me.btnpurreport.Name = "btnpurreport"
        Me.btnpurreport.Size = New System.Drawing.Size(109, 27)
        Me.btnpurreport.TabIndex = 29
        Me.btnpurreport.Text = "Pur Report"
        Me.btnpurreport.UseVisualStyleBackColor = True
        '
        'lblusername
        '
        Me.lblusername.AutoSize = True
        Me.lblusername.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblusername.ForeColor = System.Drawing.Color.Maroon
        Me.lblusername.Location = New System.Drawing.Point(392, 125)
        Me.lblusername.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblusername.Name = "lblusername"
        Me.lblusername.Size = New System.Drawing.Size(60, 16)
        Me.lblusername.TabIndex = 10
        Me.lblusername.Text = "usrname"
        '
        'Labeldays
        '
        Me.Labeldays.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Labeldays.ForeColor = System.Drawing.Color.Maroon
        Me.Labeldays.Location = New System.Drawing.Point(95, 95)
        Me.Labeldays.Margin = New System.Windows.Forms.Padding(2)
        Me.Labeldays.Name = "Labeldays"
        Me.Labeldays.ReadOnly = True
        Me.Labeldays.Size = New System.Drawing.Size(65, 22)
        Me.Labeldays.TabIndex = 17
        Me.Labeldays.Text = "0"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Maroon
        Me.Label12.Location = New System.Drawing.Point(6, 99)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(74, 16)
        Me.Label12.TabIndex = 16
        Me.Label12.Text = "Total Days"
        '
        'lbltime
        '
        Me.lbltime.AutoSize = True
        Me.lbltime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltime.Location = New System.Drawing.Point(211, 99)
        Me.lbltime.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lbltime.Name = "lbltime"
        Me.lbltime.Size = New System.Drawing.Size(16, 16)
        Me.lbltime.TabIndex = 15
        Me.lbltime.Text = "0"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox4.Controls.Add(Me.Button10)
        Me.GroupBox4.Controls.Add(Me.Button19)
        Me.GroupBox4.Controls.Add(Me.Button18)
        Me.GroupBox4.Controls.Add(Me.txtreporttype)
        Me.GroupBox4.Controls.Add(Me.Button17)
        Me.GroupBox4.Controls.Add(Me.DateTimePicker2)
        Me.GroupBox4.Controls.Add(Me.DateTimePicker3)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.txttotaldebit)
        Me.GroupBox4.Controls.Add(Me.txttotalcredit)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Location = New System.Drawing.Point(114, 510)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox4.Size = New System.Drawing.Size(900, 36)
        Me.GroupBox4.TabIndex = 14
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "--"
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(723, 9)
        Me.Button10.Margin = New System.Windows.Forms.Padding(2)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(177, 24)
        Me.Button10.TabIndex = 728
        Me.Button10.Text = "&Back To Home"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.Lime
        Me.Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button19.Location = New System.Drawing.Point(448, 11)
        Me.Button19.Margin = New System.Windows.Forms.Padding(2)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(48, 24)
        Me.Button19.TabIndex = 727
        Me.Button19.Text = "&Excel"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.Silver
        Me.Button18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button18.Location = New System.Drawing.Point(398, 11)
        Me.Button18.Margin = New System.Windows.Forms.Padding(2)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(56, 24)
        Me.Button18.TabIndex = 726
        Me.Button18.Text = "&Print"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'txtreporttype
        '
        Me.txtreporttype.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtreporttype.ForeColor = System.Drawing.Color.Maroon
        Me.txtreporttype.FormattingEnabled = True
        Me.txtreporttype.Items.AddRange(New Object() {"SALE", "PURCHASE", "RECEIPT", "VOUCHER", "CREDIT_NOTE", "DEBIT_NOTE", "JOURNAL", "DAY_BOOK"})
        Me.txtreporttype.Location = New System.Drawing.Point(2, 12)
        Me.txtreporttype.Margin = New System.Windows.Forms.Padding(2)
        Me.txtreporttype.Name = "txtreporttype"
        Me.txtreporttype.Size = New System.Drawing.Size(85, 21)
        Me.txtreporttype.TabIndex = 725
        Me.txtreporttype.Text = "DAY_BOOK"
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(340, 11)
        Me.Button17.Margin = New System.Windows.Forms.Padding(2)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(66, 24)
        Me.Button17.TabIndex = 724
        Me.Button17.Text = "Show"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.CalendarMonthBackground = System.Drawing.Color.Cyan
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(249, 12)
        Me.DateTimePicker2.Margin = New System.Windows.Forms.Padding(2)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(90, 22)
        Me.DateTimePicker2.TabIndex = 723
        Me.DateTimePicker2.Value = New Date(2025, 3, 3, 0, 0, 0, 0)
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.CalendarMonthBackground = System.Drawing.Color.Cyan
        Me.DateTimePicker3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker3.Location = New System.Drawing.Point(162, 12)
        Me.DateTimePicker3.Margin = New System.Windows.Forms.Padding(2)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.Size = New System.Drawing.Size(87, 22)
        Me.DateTimePicker3.TabIndex = 721
        Me.DateTimePicker3.Value = New Date(2025, 3, 3, 0, 0, 0, 0)
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Maroon
        Me.Label15.Location = New System.Drawing.Point(86, 15)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(96, 16)
        Me.Label15.TabIndex = 722
        Me.Label15.Text = "Date Range....."
        '
        'txttotaldebit
        '
        Me.txttotaldebit.BackColor = System.Drawing.Color.White
        Me.txttotaldebit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txttotaldebit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttotaldebit.ForeColor = System.Drawing.Color.Maroon
        Me.txttotaldebit.Location = New System.Drawing.Point(573, 13)
        Me.txttotaldebit.Margin = New System.Windows.Forms.Padding(2)
        Me.txttotaldebit.Name = "txttotaldebit"
        Me.txttotaldebit.Size = New System.Drawing.Size(66, 17)
        Me.txttotaldebit.TabIndex = 720
        Me.txttotaldebit.Text = "0"
        Me.txttotaldebit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txttotalcredit
        '
        Me.txttotalcredit.BackColor = System.Drawing.Color.White
        Me.txttotalcredit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txttotalcredit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttotalcredit.ForeColor = System.Drawing.Color.Maroon
        Me.txttotalcredit.Location = New System.Drawing.Point(643, 13)
        Me.txttotalcredit.Margin = New System.Windows.Forms.Padding(2)
        Me.txttotalcredit.Name = "txttotalcredit"
        Me.txttotalcredit.Size = New System.Drawing.Size(74, 17)
        Me.txttotalcredit.TabIndex = 719
        Me.txttotalcredit.Text = "0"
        Me.txttotalcredit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(495, 14)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(74, 16)
        Me.Label14.TabIndex = 718
        Me.Label14.Text = "Total Amt .."
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(164, 98)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(47, 16)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Time:"
        '
        'DateTimePicker2end
        '
        Me.DateTimePicker2end.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2end.Location = New System.Drawing.Point(202, 119)
        Me.DateTimePicker2end.Margin = New System.Windows.Forms.Padding(2)
        Me.DateTimePicker2end.Name = "DateTimePicker2end"
        Me.DateTimePicker2end.Size = New System.Drawing.Size(102, 22)
        Me.DateTimePicker2end.TabIndex = 12
        Me.DateTimePicker2end.Value = New Date(2025, 3, 3, 0, 0, 0, 0)
        '
        'DateTimePicker1start
        '
        Me.DateTimePicker1start.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1start.Location = New System.Drawing.Point(95, 119)
        Me.DateTimePicker1start.Margin = New System.Windows.Forms.Padding(2)
        Me.DateTimePicker1start.Name = "DateTimePicker1start"
        Me.DateTimePicker1start.Size = New System.Drawing.Size(105, 22)
        Me.DateTimePicker1start.TabIndex = 3
        Me.DateTimePicker1start.Value = New Date(2025, 3, 3, 0, 0, 0, 0)
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Silver
        Me.Label5.Location = New System.Drawing.Point(5, 8)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(94, 16)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Current Date"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Silver
        Me.Label4.Location = New System.Drawing.Point(5, 122)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(105, 16)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Software Year"
        '
        'lblpcname
        '
        Me.lblpcname.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblpcname.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblpcname.Location = New System.Drawing.Point(95, 72)
        Me.lblpcname.Margin = New System.Windows.Forms.Padding(2)
        Me.lblpcname.Name = "lblpcname"
        Me.lblpcname.ReadOnly = True
        Me.lblpcname.Size = New System.Drawing.Size(119, 22)
        Me.lblpcname.TabIndex = 9
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Silver
        Me.Label3.Location = New System.Drawing.Point(6, 77)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 16)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Pc Name"
        '
        'txtusername
        '
        Me.txtusername.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtusername.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtusername.Location = New System.Drawing.Point(95, 50)
        Me.txtusername.Margin = New System.Windows.Forms.Padding(2)
        Me.txtusername.Name = "txtusername"
        Me.txtusername.ReadOnly = True
        Me.txtusername.Size = New System.Drawing.Size(119, 22)
        Me.txtusername.TabIndex = 7
        Me.txtusername.Text = "Username"
        '
        'Labelmobileno
        '
        Me.Labelmobileno.AutoSize = True
        Me.Labelmobileno.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelmobileno.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Labelmobileno.Location = New System.Drawing.Point(319, 80)
        Me.Labelmobileno.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Labelmobileno.Name = "Labelmobileno"
        Me.Labelmobileno.Size = New System.Drawing.Size(77, 16)
        Me.Labelmobileno.TabIndex = 9
        Me.Labelmobileno.Text = "MOBILENO"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Maroon
        Me.Label11.Location = New System.Drawing.Point(230, 80)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(101, 16)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "MOBILE NO      :"
        '
        'Labeldlno
        '
        Me.Labeldlno.AutoSize = True
        Me.Labeldlno.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labeldlno.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Labeldlno.Location = New System.Drawing.Point(62, 78)
        Me.Labeldlno.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Labeldlno.Name = "Labeldlno"
        Me.Labeldlno.Size = New System.Drawing.Size(45, 16)
        Me.Labeldlno.TabIndex = 7
        Me.Labeldlno.Text = "DLNO"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Maroon
        Me.Label10.Location = New System.Drawing.Point(6, 78)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(54, 16)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "DL NO :"
        '
        'Labelstate
        '
        Me.Labelstate.AutoSize = True
        Me.Labelstate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelstate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Labelstate.Location = New System.Drawing.Point(328, 56)
        Me.Labelstate.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Labelstate.Name = "Labelstate"
        Me.Labelstate.Size = New System.Drawing.Size(101, 16)
        Me.Labelstate.TabIndex = 5
        Me.Labelstate.Text = "STATE NAME :"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Maroon
        Me.Label8.Location = New System.Drawing.Point(230, 56)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(101, 16)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "STATE NAME :"
        '
        'Labelgstno
        '
        Me.Labelgstno.AutoSize = True
        Me.Labelgstno.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelgstno.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Labelgstno.Location = New System.Drawing.Point(59, 56)
        Me.Labelgstno.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Labelgstno.Name = "Labelgstno"
        Me.Labelgstno.Size = New System.Drawing.Size(69, 16)
        Me.Labelgstno.TabIndex = 3
        Me.Labelgstno.Text = "GSTINNO"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GroupBox2.Controls.Add(Me.lblcityname)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.lblcompanywebsite)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.lblcompanyemail)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.lblpcnamewithdate)
        Me.GroupBox2.Controls.Add(Me.Labelcompany)
        Me.GroupBox2.Controls.Add(Me.Labelmobileno)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Labeldlno)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Labelstate)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Labelgstno)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Labeladdress1)
        Me.GroupBox2.Location = New System.Drawing.Point(114, 548)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Size = New System.Drawing.Size(425, 142)
        Me.GroupBox2.TabIndex = 9
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "f3"
        '
        'lblcityname
        '
        Me.lblcityname.AutoSize = True
        Me.lblcityname.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcityname.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblcityname.Location = New System.Drawing.Point(319, 119)
        Me.lblcityname.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcityname.Name = "lblcityname"
        Me.lblcityname.Size = New System.Drawing.Size(77, 16)
        Me.lblcityname.TabIndex = 52
        Me.lblcityname.Text = "CITYNAME"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Maroon
        Me.Label18.Location = New System.Drawing.Point(230, 119)
        Me.Label18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(88, 15)
        Me.Label18.TabIndex = 51
        Me.Label18.Text = "CITY NAME     :"
        '
        'lblcompanywebsite
        '
        Me.lblcompanywebsite.AutoSize = True
        Me.lblcompanywebsite.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcompanywebsite.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblcompanywebsite.Location = New System.Drawing.Point(319, 101)
        Me.lblcompanywebsite.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcompanywebsite.Name = "lblcompanywebsite"
        Me.lblcompanywebsite.Size = New System.Drawing.Size(108, 16)
        Me.lblcompanywebsite.TabIndex = 50
        Me.lblcompanywebsite.Text = "WEBSITENAME"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Maroon
        Me.Label17.Location = New System.Drawing.Point(230, 101)
        Me.Label17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(87, 16)
        Me.Label17.TabIndex = 49
        Me.Label17.Text = "WEBSITE     :"
        '
        'lblcompanyemail
        '
        Me.lblcompanyemail.AutoSize = True
        Me.lblcompanyemail.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcompanyemail.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblcompanyemail.Location = New System.Drawing.Point(61, 98)
        Me.lblcompanyemail.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcompanyemail.Name = "lblcompanyemail"
        Me.lblcompanyemail.Size = New System.Drawing.Size(60, 16)
        Me.lblcompanyemail.TabIndex = 48
        Me.lblcompanyemail.Text = "EMAILID"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Maroon
        Me.Label16.Location = New System.Drawing.Point(6, 98)
        Me.Label16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(53, 16)
        Me.Label16.TabIndex = 47
        Me.Label16.Text = "EMAIL :"
        '
        'lblpcnamewithdate
        '
        Me.lblpcnamewithdate.AutoSize = True
        Me.lblpcnamewithdate.BackColor = System.Drawing.Color.White
        Me.lblpcnamewithdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpcnamewithdate.ForeColor = System.Drawing.Color.Maroon
        Me.lblpcnamewithdate.Location = New System.Drawing.Point(3, 118)
        Me.lblpcnamewithdate.Name = "lblpcnamewithdate"
        Me.lblpcnamewithdate.Size = New System.Drawing.Size(222, 15)
        Me.lblpcnamewithdate.TabIndex = 46
        Me.lblpcnamewithdate.Text = "-------------------------------------------"
        '
        'Labelcompany
        '
        Me.Labelcompany.AutoSize = True
        Me.Labelcompany.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Labelcompany.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelcompany.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Labelcompany.Location = New System.Drawing.Point(5, 16)
        Me.Labelcompany.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Labelcompany.Name = "Labelcompany"
        Me.Labelcompany.Size = New System.Drawing.Size(140, 20)
        Me.Labelcompany.TabIndex = 0
        Me.Labelcompany.Text = "lblcompantname"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Maroon
        Me.Label9.Location = New System.Drawing.Point(6, 56)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(55, 16)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "GSTIN :"
        '
        'Labeladdress1
        '
        Me.Labeladdress1.AutoSize = True
        Me.Labeladdress1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labeladdress1.ForeColor = System.Drawing.Color.Maroon
        Me.Labeladdress1.Location = New System.Drawing.Point(6, 38)
        Me.Labeladdress1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Labeladdress1.Name = "Labeladdress1"
        Me.Labeladdress1.Size = New System.Drawing.Size(39, 16)
        Me.Labeladdress1.TabIndex = 1
        Me.Labeladdress1.Text = "add1"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Silver
        Me.Label2.Location = New System.Drawing.Point(5, 51)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(86, 16)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "User Name"
        '
        'txtidno
        '
        Me.txtidno.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtidno.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtidno.Location = New System.Drawing.Point(176, 28)
        Me.txtidno.Margin = New System.Windows.Forms.Padding(2)
        Me.txtidno.Name = "txtidno"
        Me.txtidno.ReadOnly = True
        Me.txtidno.Size = New System.Drawing.Size(38, 22)
        Me.txtidno.TabIndex = 5
        Me.txtidno.Text = "1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Silver
        Me.Label1.Location = New System.Drawing.Point(5, 30)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(86, 16)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Data Name"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GroupBox3.Controls.Add(Me.PictureBox9)
        Me.GroupBox3.Controls.Add(Me.lblfinancialdayas)
        Me.GroupBox3.Controls.Add(Me.DateTimePicker1endfinan)
        Me.GroupBox3.Controls.Add(Me.DateTimePicker4startfinan)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.lblserviceprovicerdetails)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.lblsofwaretype)
        Me.GroupBox3.Controls.Add(Me.DATETIMEPIKER1today)
        Me.GroupBox3.Controls.Add(Me.lblsoftwarecodeopen)
        Me.GroupBox3.Controls.Add(Me.homepicadd1)
        Me.GroupBox3.Controls.Add(Me.lblusername)

    End Sub
End Class
