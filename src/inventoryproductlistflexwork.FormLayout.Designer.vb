Partial Class inventoryproductlistflexwork
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.lblqtydata = New System.Windows.Forms.Label()
        Me.lblrealtimestock = New System.Windows.Forms.Label()
        Me.txtbarcodeno = New System.Windows.Forms.TextBox()
        Me.lbl21txtbarcodeno = New System.Windows.Forms.Label()
        Me.txtbatchbarcode = New System.Windows.Forms.TextBox()
        Me.lbl21txtbatchbarcode = New System.Windows.Forms.Label()
        Me.txtpack2 = New System.Windows.Forms.TextBox()
        Me.lbl21txtpack2 = New System.Windows.Forms.Label()
        Me.txtpackqty = New System.Windows.Forms.TextBox()
        Me.lbl21txtpackqty = New System.Windows.Forms.Label()
        Me.txtserialno = New System.Windows.Forms.TextBox()
        Me.lbl21txtserialno = New System.Windows.Forms.Label()
        Me.cmbgroup = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbgroup = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.lblhsncode = New System.Windows.Forms.Label()
        Me.lblgstper = New System.Windows.Forms.Label()
        Me.lblsalt = New System.Windows.Forms.Label()
        Me.lblbarcode = New System.Windows.Forms.Label()
        Me.lblperbox = New System.Windows.Forms.Label()
        Me.lblconvpack = New System.Windows.Forms.Label()
        Me.lblrackno = New System.Windows.Forms.Label()
        Me.lblpurrate = New System.Windows.Forms.Label()
        Me.lblsalerate = New System.Windows.Forms.Label()
        Me.lblscheme = New System.Windows.Forms.Label()
        Me.lblprofitper = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.DataGridView3composition = New System.Windows.Forms.DataGridView()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3composition, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(155, 24)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = ""
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(177, 27)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(155, 24)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = ""
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(342, 27)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(155, 24)
        Me.Label40.TabIndex = 2
        Me.Label40.Text = ""
        '
        'lblqtydata
        '
        Me.lblqtydata.Location = New System.Drawing.Point(507, 27)
        Me.lblqtydata.Name = "lblqtydata"
        Me.lblqtydata.Size = New System.Drawing.Size(155, 24)
        Me.lblqtydata.TabIndex = 3
        Me.lblqtydata.Text = ""
        '
        'lblrealtimestock
        '
        Me.lblrealtimestock.Location = New System.Drawing.Point(672, 27)
        Me.lblrealtimestock.Name = "lblrealtimestock"
        Me.lblrealtimestock.Size = New System.Drawing.Size(155, 24)
        Me.lblrealtimestock.TabIndex = 4
        Me.lblrealtimestock.Text = "0"
        '
        'lbl21txtbarcodeno
        '
        Me.lbl21txtbarcodeno.AutoSize = True
        Me.lbl21txtbarcodeno.Location = New System.Drawing.Point(837, 13)
        Me.lbl21txtbarcodeno.Name = "lbl21txtbarcodeno"
        Me.lbl21txtbarcodeno.Text = "Barcode No"
        '
        'txtbarcodeno
        '
        Me.txtbarcodeno.Location = New System.Drawing.Point(837, 27)
        Me.txtbarcodeno.Name = "txtbarcodeno"
        Me.txtbarcodeno.Size = New System.Drawing.Size(155, 24)
        Me.txtbarcodeno.TabIndex = 5
        '
        'lbl21txtbatchbarcode
        '
        Me.lbl21txtbatchbarcode.AutoSize = True
        Me.lbl21txtbatchbarcode.Location = New System.Drawing.Point(12, 58)
        Me.lbl21txtbatchbarcode.Name = "lbl21txtbatchbarcode"
        Me.lbl21txtbatchbarcode.Text = "Batch Barcode"
        '
        'txtbatchbarcode
        '
        Me.txtbatchbarcode.Location = New System.Drawing.Point(12, 72)
        Me.txtbatchbarcode.Name = "txtbatchbarcode"
        Me.txtbatchbarcode.Size = New System.Drawing.Size(155, 24)
        Me.txtbatchbarcode.TabIndex = 6
        '
        'lbl21txtpack2
        '
        Me.lbl21txtpack2.AutoSize = True
        Me.lbl21txtpack2.Location = New System.Drawing.Point(177, 58)
        Me.lbl21txtpack2.Name = "lbl21txtpack2"
        Me.lbl21txtpack2.Text = "Pack 2"
        '
        'txtpack2
        '
        Me.txtpack2.Location = New System.Drawing.Point(177, 72)
        Me.txtpack2.Name = "txtpack2"
        Me.txtpack2.Size = New System.Drawing.Size(155, 24)
        Me.txtpack2.TabIndex = 7
        '
        'lbl21txtpackqty
        '
        Me.lbl21txtpackqty.AutoSize = True
        Me.lbl21txtpackqty.Location = New System.Drawing.Point(342, 58)
        Me.lbl21txtpackqty.Name = "lbl21txtpackqty"
        Me.lbl21txtpackqty.Text = "Pack Qty"
        '
        'txtpackqty
        '
        Me.txtpackqty.Location = New System.Drawing.Point(342, 72)
        Me.txtpackqty.Name = "txtpackqty"
        Me.txtpackqty.Size = New System.Drawing.Size(155, 24)
        Me.txtpackqty.TabIndex = 8
        '
        'lbl21txtserialno
        '
        Me.lbl21txtserialno.AutoSize = True
        Me.lbl21txtserialno.Location = New System.Drawing.Point(507, 58)
        Me.lbl21txtserialno.Name = "lbl21txtserialno"
        Me.lbl21txtserialno.Text = "Serial No"
        '
        'txtserialno
        '
        Me.txtserialno.Location = New System.Drawing.Point(507, 72)
        Me.txtserialno.Name = "txtserialno"
        Me.txtserialno.Size = New System.Drawing.Size(155, 24)
        Me.txtserialno.TabIndex = 9
        '
        'lbl21cmbgroup
        '
        Me.lbl21cmbgroup.AutoSize = True
        Me.lbl21cmbgroup.Location = New System.Drawing.Point(672, 58)
        Me.lbl21cmbgroup.Name = "lbl21cmbgroup"
        Me.lbl21cmbgroup.Text = "Group"
        '
        'cmbgroup
        '
        Me.cmbgroup.Location = New System.Drawing.Point(672, 72)
        Me.cmbgroup.Name = "cmbgroup"
        Me.cmbgroup.Size = New System.Drawing.Size(155, 24)
        Me.cmbgroup.TabIndex = 10
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(837, 72)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(155, 24)
        Me.Button1.TabIndex = 11
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(12, 102)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox1.TabIndex = 12
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = ""
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(177, 102)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox2.TabIndex = 13
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = ""
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.lblprofitper)
        Me.GroupBox4.Controls.Add(Me.lblscheme)
        Me.GroupBox4.Controls.Add(Me.lblsalerate)
        Me.GroupBox4.Controls.Add(Me.lblpurrate)
        Me.GroupBox4.Controls.Add(Me.lblrackno)
        Me.GroupBox4.Controls.Add(Me.lblconvpack)
        Me.GroupBox4.Controls.Add(Me.lblperbox)
        Me.GroupBox4.Controls.Add(Me.lblbarcode)
        Me.GroupBox4.Controls.Add(Me.lblsalt)
        Me.GroupBox4.Controls.Add(Me.lblgstper)
        Me.GroupBox4.Controls.Add(Me.lblhsncode)
        Me.GroupBox4.Location = New System.Drawing.Point(342, 102)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(650, 60)
        Me.GroupBox4.TabIndex = 14
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = ""
        '
        'lblhsncode
        '
        Me.lblhsncode.Location = New System.Drawing.Point(6, 16)
        Me.lblhsncode.Name = "lblhsncode"
        Me.lblhsncode.Size = New System.Drawing.Size(105, 20)
        Me.lblhsncode.TabIndex = 0
        Me.lblhsncode.Text = ""
        '
        'lblgstper
        '
        Me.lblgstper.Location = New System.Drawing.Point(113, 16)
        Me.lblgstper.Name = "lblgstper"
        Me.lblgstper.Size = New System.Drawing.Size(105, 20)
        Me.lblgstper.TabIndex = 1
        Me.lblgstper.Text = ""
        '
        'lblsalt
        '
        Me.lblsalt.Location = New System.Drawing.Point(220, 16)
        Me.lblsalt.Name = "lblsalt"
        Me.lblsalt.Size = New System.Drawing.Size(105, 20)
        Me.lblsalt.TabIndex = 2
        Me.lblsalt.Text = ""
        '
        'lblbarcode
        '
        Me.lblbarcode.Location = New System.Drawing.Point(327, 16)
        Me.lblbarcode.Name = "lblbarcode"
        Me.lblbarcode.Size = New System.Drawing.Size(105, 20)
        Me.lblbarcode.TabIndex = 3
        Me.lblbarcode.Text = ""
        '
        'lblperbox
        '
        Me.lblperbox.Location = New System.Drawing.Point(434, 16)
        Me.lblperbox.Name = "lblperbox"
        Me.lblperbox.Size = New System.Drawing.Size(105, 20)
        Me.lblperbox.TabIndex = 4
        Me.lblperbox.Text = ""
        '
        'lblconvpack
        '
        Me.lblconvpack.Location = New System.Drawing.Point(541, 16)
        Me.lblconvpack.Name = "lblconvpack"
        Me.lblconvpack.Size = New System.Drawing.Size(105, 20)
        Me.lblconvpack.TabIndex = 5
        Me.lblconvpack.Text = ""
        '
        'lblrackno
        '
        Me.lblrackno.Location = New System.Drawing.Point(6, 36)
        Me.lblrackno.Name = "lblrackno"
        Me.lblrackno.Size = New System.Drawing.Size(105, 20)
        Me.lblrackno.TabIndex = 6
        Me.lblrackno.Text = ""
        '
        'lblpurrate
        '
        Me.lblpurrate.Location = New System.Drawing.Point(113, 36)
        Me.lblpurrate.Name = "lblpurrate"
        Me.lblpurrate.Size = New System.Drawing.Size(105, 20)
        Me.lblpurrate.TabIndex = 7
        Me.lblpurrate.Text = ""
        '
        'lblsalerate
        '
        Me.lblsalerate.Location = New System.Drawing.Point(220, 36)
        Me.lblsalerate.Name = "lblsalerate"
        Me.lblsalerate.Size = New System.Drawing.Size(105, 20)
        Me.lblsalerate.TabIndex = 8
        Me.lblsalerate.Text = ""
        '
        'lblscheme
        '
        Me.lblscheme.Location = New System.Drawing.Point(327, 36)
        Me.lblscheme.Name = "lblscheme"
        Me.lblscheme.Size = New System.Drawing.Size(105, 20)
        Me.lblscheme.TabIndex = 9
        Me.lblscheme.Text = ""
        '
        'lblprofitper
        '
        Me.lblprofitper.Location = New System.Drawing.Point(434, 36)
        Me.lblprofitper.Name = "lblprofitper"
        Me.lblprofitper.Size = New System.Drawing.Size(212, 20)
        Me.lblprofitper.TabIndex = 10
        Me.lblprofitper.Text = ""
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnCount = 6
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(12, 174)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView1.TabIndex = 15
        '
        'DataGridView2
        '
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(12, 366)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView2.TabIndex = 16
        '
        'DataGridView3composition
        '
        Me.DataGridView3composition.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3composition.Location = New System.Drawing.Point(12, 558)
        Me.DataGridView3composition.Name = "DataGridView3composition"
        Me.DataGridView3composition.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView3composition.TabIndex = 17
        '
        'inventoryproductlistflexwork
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1004, 690)
        Me.Controls.Add(Me.DataGridView3composition)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.cmbgroup)
        Me.Controls.Add(Me.lbl21cmbgroup)
        Me.Controls.Add(Me.txtserialno)
        Me.Controls.Add(Me.lbl21txtserialno)
        Me.Controls.Add(Me.txtpackqty)
        Me.Controls.Add(Me.lbl21txtpackqty)
        Me.Controls.Add(Me.txtpack2)
        Me.Controls.Add(Me.lbl21txtpack2)
        Me.Controls.Add(Me.txtbatchbarcode)
        Me.Controls.Add(Me.lbl21txtbatchbarcode)
        Me.Controls.Add(Me.txtbarcodeno)
        Me.Controls.Add(Me.lbl21txtbarcodeno)
        Me.Controls.Add(Me.lblrealtimestock)
        Me.Controls.Add(Me.lblqtydata)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label2)
        Me.Name = "inventoryproductlistflexwork"
        Me.Text = "inventoryproductlistflexwork"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3composition, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl21txtbarcodeno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtbatchbarcode As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpack2 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpackqty As System.Windows.Forms.Label
    Friend WithEvents lbl21txtserialno As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbgroup As System.Windows.Forms.Label
End Class
