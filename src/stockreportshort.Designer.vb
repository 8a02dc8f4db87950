<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class stockreportshort
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblbarcode = New System.Windows.Forms.Label()
        Me.lblconvpack = New System.Windows.Forms.Label()
        Me.lblgstper = New System.Windows.Forms.Label()
        Me.lblhsncode = New System.Windows.Forms.Label()
        Me.lblminqty = New System.Windows.Forms.Label()
        Me.lblmrprate = New System.Windows.Forms.Label()
        Me.lblperbox = New System.Windows.Forms.Label()
        Me.lblprofitper = New System.Windows.Forms.Label()
        Me.lblpurrate = New System.Windows.Forms.Label()
        Me.lblrackno = New System.Windows.Forms.Label()
        Me.lblsalerate = New System.Windows.Forms.Label()
        Me.lblsalt = New System.Windows.Forms.Label()
        Me.lblscheme = New System.Windows.Forms.Label()
        Me.lblsearch = New System.Windows.Forms.Label()
        Me.lblserialno = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.txtprosuctnamesearch = New System.Windows.Forms.TextBox()
        Me.lbl21txtprosuctnamesearch = New System.Windows.Forms.Label()
        Me.txttotalstockvalue = New System.Windows.Forms.TextBox()
        Me.lbl21txttotalstockvalue = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.DataGridView1productlist = New System.Windows.Forms.DataGridView()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        CType(Me.DataGridView1productlist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(155, 24)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = ""
        '
        'lblbarcode
        '
        Me.lblbarcode.Location = New System.Drawing.Point(177, 12)
        Me.lblbarcode.Name = "lblbarcode"
        Me.lblbarcode.Size = New System.Drawing.Size(155, 24)
        Me.lblbarcode.TabIndex = 1
        Me.lblbarcode.Text = ""
        '
        'lblconvpack
        '
        Me.lblconvpack.Location = New System.Drawing.Point(342, 12)
        Me.lblconvpack.Name = "lblconvpack"
        Me.lblconvpack.Size = New System.Drawing.Size(155, 24)
        Me.lblconvpack.TabIndex = 2
        Me.lblconvpack.Text = ""
        '
        'lblgstper
        '
        Me.lblgstper.Location = New System.Drawing.Point(507, 12)
        Me.lblgstper.Name = "lblgstper"
        Me.lblgstper.Size = New System.Drawing.Size(155, 24)
        Me.lblgstper.TabIndex = 3
        Me.lblgstper.Text = ""
        '
        'lblhsncode
        '
        Me.lblhsncode.Location = New System.Drawing.Point(672, 12)
        Me.lblhsncode.Name = "lblhsncode"
        Me.lblhsncode.Size = New System.Drawing.Size(155, 24)
        Me.lblhsncode.TabIndex = 4
        Me.lblhsncode.Text = ""
        '
        'lblminqty
        '
        Me.lblminqty.Location = New System.Drawing.Point(837, 12)
        Me.lblminqty.Name = "lblminqty"
        Me.lblminqty.Size = New System.Drawing.Size(155, 24)
        Me.lblminqty.TabIndex = 5
        Me.lblminqty.Text = ""
        '
        'lblmrprate
        '
        Me.lblmrprate.Location = New System.Drawing.Point(12, 42)
        Me.lblmrprate.Name = "lblmrprate"
        Me.lblmrprate.Size = New System.Drawing.Size(155, 24)
        Me.lblmrprate.TabIndex = 6
        Me.lblmrprate.Text = ""
        '
        'lblperbox
        '
        Me.lblperbox.Location = New System.Drawing.Point(177, 42)
        Me.lblperbox.Name = "lblperbox"
        Me.lblperbox.Size = New System.Drawing.Size(155, 24)
        Me.lblperbox.TabIndex = 7
        Me.lblperbox.Text = ""
        '
        'lblprofitper
        '
        Me.lblprofitper.Location = New System.Drawing.Point(342, 42)
        Me.lblprofitper.Name = "lblprofitper"
        Me.lblprofitper.Size = New System.Drawing.Size(155, 24)
        Me.lblprofitper.TabIndex = 8
        Me.lblprofitper.Text = ""
        '
        'lblpurrate
        '
        Me.lblpurrate.Location = New System.Drawing.Point(507, 42)
        Me.lblpurrate.Name = "lblpurrate"
        Me.lblpurrate.Size = New System.Drawing.Size(155, 24)
        Me.lblpurrate.TabIndex = 9
        Me.lblpurrate.Text = ""
        '
        'lblrackno
        '
        Me.lblrackno.Location = New System.Drawing.Point(672, 42)
        Me.lblrackno.Name = "lblrackno"
        Me.lblrackno.Size = New System.Drawing.Size(155, 24)
        Me.lblrackno.TabIndex = 10
        Me.lblrackno.Text = ""
        '
        'lblsalerate
        '
        Me.lblsalerate.Location = New System.Drawing.Point(837, 42)
        Me.lblsalerate.Name = "lblsalerate"
        Me.lblsalerate.Size = New System.Drawing.Size(155, 24)
        Me.lblsalerate.TabIndex = 11
        Me.lblsalerate.Text = ""
        '
        'lblsalt
        '
        Me.lblsalt.Location = New System.Drawing.Point(12, 87)
        Me.lblsalt.Name = "lblsalt"
        Me.lblsalt.Size = New System.Drawing.Size(155, 24)
        Me.lblsalt.TabIndex = 12
        Me.lblsalt.Text = ""
        '
        'lblscheme
        '
        Me.lblscheme.Location = New System.Drawing.Point(177, 87)
        Me.lblscheme.Name = "lblscheme"
        Me.lblscheme.Size = New System.Drawing.Size(155, 24)
        Me.lblscheme.TabIndex = 13
        Me.lblscheme.Text = ""
        '
        'lblsearch
        '
        Me.lblsearch.Location = New System.Drawing.Point(342, 87)
        Me.lblsearch.Name = "lblsearch"
        Me.lblsearch.Size = New System.Drawing.Size(155, 24)
        Me.lblsearch.TabIndex = 14
        Me.lblsearch.Text = ""
        '
        'lblserialno
        '
        Me.lblserialno.Location = New System.Drawing.Point(507, 87)
        Me.lblserialno.Name = "lblserialno"
        Me.lblserialno.Size = New System.Drawing.Size(155, 24)
        Me.lblserialno.TabIndex = 15
        Me.lblserialno.Text = ""
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(672, 87)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(155, 24)
        Me.TextBox1.TabIndex = 16
        '
        'lbl21txtprosuctnamesearch
        '
        Me.lbl21txtprosuctnamesearch.AutoSize = True
        Me.lbl21txtprosuctnamesearch.Location = New System.Drawing.Point(837, 73)
        Me.lbl21txtprosuctnamesearch.Name = "lbl21txtprosuctnamesearch"
        Me.lbl21txtprosuctnamesearch.Text = "Prosuct Name Search"
        '
        'txtprosuctnamesearch
        '
        Me.txtprosuctnamesearch.Location = New System.Drawing.Point(837, 87)
        Me.txtprosuctnamesearch.Name = "txtprosuctnamesearch"
        Me.txtprosuctnamesearch.Size = New System.Drawing.Size(155, 24)
        Me.txtprosuctnamesearch.TabIndex = 17
        '
        'lbl21txttotalstockvalue
        '
        Me.lbl21txttotalstockvalue.AutoSize = True
        Me.lbl21txttotalstockvalue.Location = New System.Drawing.Point(12, 118)
        Me.lbl21txttotalstockvalue.Name = "lbl21txttotalstockvalue"
        Me.lbl21txttotalstockvalue.Text = "Total Stock Value"
        Me.lbl21txttotalstockvalue.Visible = False
        '
        'txttotalstockvalue
        '
        Me.txttotalstockvalue.Location = New System.Drawing.Point(12, 132)
        Me.txttotalstockvalue.Name = "txttotalstockvalue"
        Me.txttotalstockvalue.Size = New System.Drawing.Size(155, 24)
        Me.txttotalstockvalue.TabIndex = 18
        Me.txttotalstockvalue.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(177, 132)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(155, 24)
        Me.Button2.TabIndex = 19
        Me.Button2.Text = "Show"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(342, 132)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(155, 24)
        Me.Button8.TabIndex = 20
        Me.Button8.Text = "Open Product Master"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(507, 132)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(155, 24)
        Me.Button10.TabIndex = 21
        Me.Button10.Text = ""
        Me.Button10.Visible = False
        Me.Button10.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(672, 132)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox3.TabIndex = 22
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = ""
        '
        'DataGridView1productlist
        '
        Me.DataGridView1productlist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1productlist.Location = New System.Drawing.Point(12, 204)
        Me.DataGridView1productlist.Name = "DataGridView1productlist"
        Me.DataGridView1productlist.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView1productlist.TabIndex = 23
        '
        'DataGridView2
        '
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(12, 396)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView2.TabIndex = 24
        '
        'stockreportshort
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1004, 588)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.DataGridView1productlist)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.txttotalstockvalue)
        Me.Controls.Add(Me.lbl21txttotalstockvalue)
        Me.Controls.Add(Me.txtprosuctnamesearch)
        Me.Controls.Add(Me.lbl21txtprosuctnamesearch)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.lblserialno)
        Me.Controls.Add(Me.lblsearch)
        Me.Controls.Add(Me.lblscheme)
        Me.Controls.Add(Me.lblsalt)
        Me.Controls.Add(Me.lblsalerate)
        Me.Controls.Add(Me.lblrackno)
        Me.Controls.Add(Me.lblpurrate)
        Me.Controls.Add(Me.lblprofitper)
        Me.Controls.Add(Me.lblperbox)
        Me.Controls.Add(Me.lblmrprate)
        Me.Controls.Add(Me.lblminqty)
        Me.Controls.Add(Me.lblhsncode)
        Me.Controls.Add(Me.lblgstper)
        Me.Controls.Add(Me.lblconvpack)
        Me.Controls.Add(Me.lblbarcode)
        Me.Controls.Add(Me.Label3)
        Me.Name = "stockreportshort"
        Me.Text = "stockreportshort"
        CType(Me.DataGridView1productlist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl21txtprosuctnamesearch As System.Windows.Forms.Label
    Friend WithEvents lbl21txttotalstockvalue As System.Windows.Forms.Label

    Friend WithEvents txtprosuctnamesearch As System.Windows.Forms.TextBox
    Friend WithEvents txttotalstockvalue As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
End Class
