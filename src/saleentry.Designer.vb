<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class saleentry

    'The boxes its callers fill beyond the screen it is.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtsale = New System.Windows.Forms.TextBox()
        Me.txtpatientregno = New System.Windows.Forms.TextBox()
        Me.lbl21txtpatientregno = New System.Windows.Forms.Label()
        Me.lblusername = New System.Windows.Forms.Label()
        Me.txtageandgender = New System.Windows.Forms.TextBox()
        Me.lbl21txtageandgender = New System.Windows.Forms.Label()
        Me.txtregbillno = New System.Windows.Forms.TextBox()
        Me.lbl21txtregbillno = New System.Windows.Forms.Label()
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
        Me.txtsale.Location = New System.Drawing.Point(1000, 4)
        Me.txtsale.Name = "txtsale"
        Me.txtsale.Size = New System.Drawing.Size(16, 16)
        Me.txtsale.TabIndex = 200
        Me.txtsale.Visible = False
        '
        'lbl21txtpatientregno
        '
        Me.lbl21txtpatientregno.AutoSize = True
        Me.lbl21txtpatientregno.Location = New System.Drawing.Point(660, 628)
        Me.lbl21txtpatientregno.Name = "lbl21txtpatientregno"
        Me.lbl21txtpatientregno.Text = "Reg No"
        '
        'txtpatientregno
        '
        Me.txtpatientregno.Location = New System.Drawing.Point(660, 642)
        Me.txtpatientregno.Name = "txtpatientregno"
        Me.txtpatientregno.Size = New System.Drawing.Size(120, 22)
        Me.txtpatientregno.TabIndex = 201
        '
        'lblusername
        '
        Me.lblusername.Location = New System.Drawing.Point(1020, 4)
        Me.lblusername.Name = "lblusername"
        Me.lblusername.Size = New System.Drawing.Size(16, 16)
        Me.lblusername.Text = "lblusername"
        Me.lblusername.AutoSize = False
        Me.lblusername.TabIndex = 202
        Me.lblusername.Visible = False
        '
        'lbl21txtageandgender
        '
        Me.lbl21txtageandgender.AutoSize = True
        Me.lbl21txtageandgender.Location = New System.Drawing.Point(916, 628)
        Me.lbl21txtageandgender.Name = "lbl21txtageandgender"
        Me.lbl21txtageandgender.Text = "Age / Gender"
        '
        'txtageandgender
        '
        Me.txtageandgender.Location = New System.Drawing.Point(916, 642)
        Me.txtageandgender.Name = "txtageandgender"
        Me.txtageandgender.Size = New System.Drawing.Size(120, 22)
        Me.txtageandgender.TabIndex = 203
        '
        'lbl21txtregbillno
        '
        Me.lbl21txtregbillno.AutoSize = True
        Me.lbl21txtregbillno.Location = New System.Drawing.Point(788, 628)
        Me.lbl21txtregbillno.Name = "lbl21txtregbillno"
        Me.lbl21txtregbillno.Text = "Reg Bill No"
        '
        'txtregbillno
        '
        Me.txtregbillno.Location = New System.Drawing.Point(788, 642)
        Me.txtregbillno.Name = "txtregbillno"
        Me.txtregbillno.Size = New System.Drawing.Size(120, 22)
        Me.txtregbillno.TabIndex = 204
        '
        'chkroundoff
        '
        Me.chkroundoff.Location = New System.Drawing.Point(1040, 4)
        Me.chkroundoff.Name = "chkroundoff"
        Me.chkroundoff.Size = New System.Drawing.Size(16, 16)
        Me.chkroundoff.Text = "chkroundoff"
        Me.chkroundoff.TabIndex = 205
        Me.chkroundoff.Visible = False
        '
        'lblbillseries
        '
        Me.lblbillseries.Location = New System.Drawing.Point(1060, 4)
        Me.lblbillseries.Name = "lblbillseries"
        Me.lblbillseries.Size = New System.Drawing.Size(16, 16)
        Me.lblbillseries.Text = "lblbillseries"
        Me.lblbillseries.AutoSize = False
        Me.lblbillseries.TabIndex = 206
        Me.lblbillseries.Visible = False
        '
        'txttotalkacha
        '
        Me.txttotalkacha.Location = New System.Drawing.Point(1080, 4)
        Me.txttotalkacha.Name = "txttotalkacha"
        Me.txttotalkacha.Size = New System.Drawing.Size(16, 16)
        Me.txttotalkacha.TabIndex = 207
        Me.txttotalkacha.Visible = False
        '
        'txtdiskacha
        '
        Me.txtdiskacha.Location = New System.Drawing.Point(1100, 4)
        Me.txtdiskacha.Name = "txtdiskacha"
        Me.txtdiskacha.Size = New System.Drawing.Size(16, 16)
        Me.txtdiskacha.TabIndex = 208
        Me.txtdiskacha.Visible = False
        '
        'txttaxkacha
        '
        Me.txttaxkacha.Location = New System.Drawing.Point(1120, 4)
        Me.txttaxkacha.Name = "txttaxkacha"
        Me.txttaxkacha.Size = New System.Drawing.Size(16, 16)
        Me.txttaxkacha.TabIndex = 209
        Me.txttaxkacha.Visible = False
        '
        'txtnetamtkacha
        '
        Me.txtnetamtkacha.Location = New System.Drawing.Point(1140, 4)
        Me.txtnetamtkacha.Name = "txtnetamtkacha"
        Me.txtnetamtkacha.Size = New System.Drawing.Size(16, 16)
        Me.txtnetamtkacha.TabIndex = 210
        Me.txtnetamtkacha.Visible = False
        '
        'txtitemnotes
        '
        Me.txtitemnotes.Location = New System.Drawing.Point(1160, 4)
        Me.txtitemnotes.Name = "txtitemnotes"
        Me.txtitemnotes.Size = New System.Drawing.Size(16, 16)
        Me.txtitemnotes.TabIndex = 211
        Me.txtitemnotes.Visible = False
        '
        'CheckBox5
        '
        Me.CheckBox5.Location = New System.Drawing.Point(1180, 4)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(16, 16)
        Me.CheckBox5.Text = "CheckBox5"
        Me.CheckBox5.TabIndex = 212
        Me.CheckBox5.Visible = False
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
        Me.Controls.Add(Me.lbl21txtregbillno)
        Me.Controls.Add(Me.txtageandgender)
        Me.Controls.Add(Me.lbl21txtageandgender)
        Me.Controls.Add(Me.lblusername)
        Me.Controls.Add(Me.txtpatientregno)
        Me.Controls.Add(Me.lbl21txtpatientregno)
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
    Friend WithEvents lbl21txtpatientregno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtregbillno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtageandgender As System.Windows.Forms.Label
End Class
