<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class saleentry

    'The boxes its callers fill beyond the screen it is.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtsale = New System.Windows.Forms.TextBox()
        Me.txtpatientregno = New System.Windows.Forms.TextBox()
        Me.lblusername = New System.Windows.Forms.Label()
        Me.txtageandgender = New System.Windows.Forms.TextBox()
        Me.txtregbillno = New System.Windows.Forms.TextBox()
        Me.chkroundoff = New System.Windows.Forms.CheckBox()
        Me.lblbillseries = New System.Windows.Forms.Label()
        Me.txttotalkacha = New System.Windows.Forms.TextBox()
        Me.txtdiskacha = New System.Windows.Forms.TextBox()
        Me.txttaxkacha = New System.Windows.Forms.TextBox()
        Me.txtnetamtkacha = New System.Windows.Forms.TextBox()
        Me.txtitemnotes = New System.Windows.Forms.TextBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        ' Its callers read the item grid up to column 30 and the batch list up to column 12.
        Me.DataGridView1itemsale.ColumnCount = 31
        Me.DataGridView1ALLNOBATCH.ColumnCount = 13
        ' The save writes the other receipt as a number and sets it back to 0 after each bill.
        Me.txtotherrec.Text = "0"
        '
        'txtsale
        '
        Me.txtsale.Location = New System.Drawing.Point(12, 860)
        Me.txtsale.Name = "txtsale"
        Me.txtsale.Size = New System.Drawing.Size(230, 22)
        Me.txtsale.TabIndex = 200
        '
        'txtpatientregno
        '
        Me.txtpatientregno.Location = New System.Drawing.Point(257, 860)
        Me.txtpatientregno.Name = "txtpatientregno"
        Me.txtpatientregno.Size = New System.Drawing.Size(230, 22)
        Me.txtpatientregno.TabIndex = 201
        '
        'lblusername
        '
        Me.lblusername.Location = New System.Drawing.Point(502, 860)
        Me.lblusername.Name = "lblusername"
        Me.lblusername.Size = New System.Drawing.Size(230, 20)
        Me.lblusername.Text = "lblusername"
        Me.lblusername.AutoSize = False
        Me.lblusername.TabIndex = 202
        '
        'txtageandgender
        '
        Me.txtageandgender.Location = New System.Drawing.Point(747, 860)
        Me.txtageandgender.Name = "txtageandgender"
        Me.txtageandgender.Size = New System.Drawing.Size(230, 22)
        Me.txtageandgender.TabIndex = 203
        '
        'txtregbillno
        '
        Me.txtregbillno.Location = New System.Drawing.Point(992, 860)
        Me.txtregbillno.Name = "txtregbillno"
        Me.txtregbillno.Size = New System.Drawing.Size(230, 22)
        Me.txtregbillno.TabIndex = 204
        '
        'chkroundoff
        '
        Me.chkroundoff.Location = New System.Drawing.Point(12, 890)
        Me.chkroundoff.Name = "chkroundoff"
        Me.chkroundoff.Size = New System.Drawing.Size(230, 24)
        Me.chkroundoff.Text = "chkroundoff"
        Me.chkroundoff.TabIndex = 205
        '
        'lblbillseries
        '
        Me.lblbillseries.Location = New System.Drawing.Point(257, 890)
        Me.lblbillseries.Name = "lblbillseries"
        Me.lblbillseries.Size = New System.Drawing.Size(230, 20)
        Me.lblbillseries.Text = "lblbillseries"
        Me.lblbillseries.AutoSize = False
        Me.lblbillseries.TabIndex = 206
        '
        'txttotalkacha
        '
        Me.txttotalkacha.Location = New System.Drawing.Point(502, 890)
        Me.txttotalkacha.Name = "txttotalkacha"
        Me.txttotalkacha.Size = New System.Drawing.Size(230, 22)
        Me.txttotalkacha.TabIndex = 207
        '
        'txtdiskacha
        '
        Me.txtdiskacha.Location = New System.Drawing.Point(747, 890)
        Me.txtdiskacha.Name = "txtdiskacha"
        Me.txtdiskacha.Size = New System.Drawing.Size(230, 22)
        Me.txtdiskacha.TabIndex = 208
        '
        'txttaxkacha
        '
        Me.txttaxkacha.Location = New System.Drawing.Point(992, 890)
        Me.txttaxkacha.Name = "txttaxkacha"
        Me.txttaxkacha.Size = New System.Drawing.Size(230, 22)
        Me.txttaxkacha.TabIndex = 209
        '
        'txtnetamtkacha
        '
        Me.txtnetamtkacha.Location = New System.Drawing.Point(12, 920)
        Me.txtnetamtkacha.Name = "txtnetamtkacha"
        Me.txtnetamtkacha.Size = New System.Drawing.Size(230, 22)
        Me.txtnetamtkacha.TabIndex = 210
        '
        'txtitemnotes
        '
        Me.txtitemnotes.Location = New System.Drawing.Point(257, 920)
        Me.txtitemnotes.Name = "txtitemnotes"
        Me.txtitemnotes.Size = New System.Drawing.Size(230, 22)
        Me.txtitemnotes.TabIndex = 211
        '
        'CheckBox5
        '
        Me.CheckBox5.Location = New System.Drawing.Point(502, 920)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(230, 24)
        Me.CheckBox5.Text = "CheckBox5"
        Me.CheckBox5.TabIndex = 212
        '
        'saleentry
        '
        Me.Controls.Add(Me.CheckBox5)
        Me.Controls.Add(Me.txtitemnotes)
        Me.Controls.Add(Me.txtnetamtkacha)
        Me.Controls.Add(Me.txttaxkacha)
        Me.Controls.Add(Me.txtdiskacha)
        Me.Controls.Add(Me.txttotalkacha)
        Me.Controls.Add(Me.lblbillseries)
        Me.Controls.Add(Me.chkroundoff)
        Me.Controls.Add(Me.txtregbillno)
        Me.Controls.Add(Me.txtageandgender)
        Me.Controls.Add(Me.lblusername)
        Me.Controls.Add(Me.txtpatientregno)
        Me.Controls.Add(Me.txtsale)
        Me.Name = "saleentry"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtsale As System.Windows.Forms.TextBox
    Friend WithEvents txtpatientregno As System.Windows.Forms.TextBox
    Friend WithEvents lblusername As System.Windows.Forms.Label
    Friend WithEvents txtageandgender As System.Windows.Forms.TextBox
    Friend WithEvents txtregbillno As System.Windows.Forms.TextBox
    Friend WithEvents chkroundoff As System.Windows.Forms.CheckBox
    Friend WithEvents lblbillseries As System.Windows.Forms.Label
    Friend WithEvents txttotalkacha As System.Windows.Forms.TextBox
    Friend WithEvents txtdiskacha As System.Windows.Forms.TextBox
    Friend WithEvents txttaxkacha As System.Windows.Forms.TextBox
    Friend WithEvents txtnetamtkacha As System.Windows.Forms.TextBox
    Friend WithEvents txtitemnotes As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
End Class
