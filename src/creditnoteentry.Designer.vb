<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class creditnoteentry

    'The boxes its callers fill beyond the screen it is.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmbrefby = New System.Windows.Forms.ComboBox()
        Me.txtnotes = New System.Windows.Forms.TextBox()
        Me.txtfrieghtamt = New System.Windows.Forms.TextBox()
        Me.txtcashdisper = New System.Windows.Forms.TextBox()
        Me.txtcashdisamt = New System.Windows.Forms.TextBox()
        Me.txtreceiveamt = New System.Windows.Forms.TextBox()
        Me.txtregbillno = New System.Windows.Forms.TextBox()
        Me.txtinvnosearch = New System.Windows.Forms.TextBox()
        Me.lblsoftwaretype = New System.Windows.Forms.Label()
        Me.txtpatienttype = New System.Windows.Forms.TextBox()
        Me.txtpatientregno = New System.Windows.Forms.TextBox()
        Me.txtageandgender = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        ' The reports that open a bill here fill its item grid with rows of up to 29 cells.
        Me.DataGridView1sale.ColumnCount = 29
        '
        'cmbrefby
        '
        Me.cmbrefby.Location = New System.Drawing.Point(12, 760)
        Me.cmbrefby.Name = "cmbrefby"
        Me.cmbrefby.Size = New System.Drawing.Size(230, 22)
        Me.cmbrefby.TabIndex = 200
        '
        'txtnotes
        '
        Me.txtnotes.Location = New System.Drawing.Point(257, 760)
        Me.txtnotes.Name = "txtnotes"
        Me.txtnotes.Size = New System.Drawing.Size(230, 22)
        Me.txtnotes.TabIndex = 201
        '
        'txtfrieghtamt
        '
        Me.txtfrieghtamt.Location = New System.Drawing.Point(502, 760)
        Me.txtfrieghtamt.Name = "txtfrieghtamt"
        Me.txtfrieghtamt.Size = New System.Drawing.Size(230, 22)
        Me.txtfrieghtamt.TabIndex = 202
        '
        'txtcashdisper
        '
        Me.txtcashdisper.Location = New System.Drawing.Point(747, 760)
        Me.txtcashdisper.Name = "txtcashdisper"
        Me.txtcashdisper.Size = New System.Drawing.Size(230, 22)
        Me.txtcashdisper.TabIndex = 203
        '
        'txtcashdisamt
        '
        Me.txtcashdisamt.Location = New System.Drawing.Point(992, 760)
        Me.txtcashdisamt.Name = "txtcashdisamt"
        Me.txtcashdisamt.Size = New System.Drawing.Size(230, 22)
        Me.txtcashdisamt.TabIndex = 204
        '
        'txtreceiveamt
        '
        Me.txtreceiveamt.Location = New System.Drawing.Point(12, 790)
        Me.txtreceiveamt.Name = "txtreceiveamt"
        Me.txtreceiveamt.Size = New System.Drawing.Size(230, 22)
        Me.txtreceiveamt.TabIndex = 205
        '
        'txtregbillno
        '
        Me.txtregbillno.Location = New System.Drawing.Point(257, 790)
        Me.txtregbillno.Name = "txtregbillno"
        Me.txtregbillno.Size = New System.Drawing.Size(230, 22)
        Me.txtregbillno.TabIndex = 206
        '
        'txtinvnosearch
        '
        Me.txtinvnosearch.Location = New System.Drawing.Point(502, 790)
        Me.txtinvnosearch.Name = "txtinvnosearch"
        Me.txtinvnosearch.Size = New System.Drawing.Size(230, 22)
        Me.txtinvnosearch.TabIndex = 207
        '
        'lblsoftwaretype
        '
        Me.lblsoftwaretype.Location = New System.Drawing.Point(747, 790)
        Me.lblsoftwaretype.Name = "lblsoftwaretype"
        Me.lblsoftwaretype.Size = New System.Drawing.Size(230, 20)
        Me.lblsoftwaretype.Text = "lblsoftwaretype"
        Me.lblsoftwaretype.AutoSize = False
        Me.lblsoftwaretype.TabIndex = 208
        '
        'txtpatienttype
        '
        Me.txtpatienttype.Location = New System.Drawing.Point(992, 790)
        Me.txtpatienttype.Name = "txtpatienttype"
        Me.txtpatienttype.Size = New System.Drawing.Size(230, 22)
        Me.txtpatienttype.TabIndex = 209
        '
        'txtpatientregno
        '
        Me.txtpatientregno.Location = New System.Drawing.Point(12, 820)
        Me.txtpatientregno.Name = "txtpatientregno"
        Me.txtpatientregno.Size = New System.Drawing.Size(230, 22)
        Me.txtpatientregno.TabIndex = 210
        '
        'txtageandgender
        '
        Me.txtageandgender.Location = New System.Drawing.Point(257, 820)
        Me.txtageandgender.Name = "txtageandgender"
        Me.txtageandgender.Size = New System.Drawing.Size(230, 22)
        Me.txtageandgender.TabIndex = 211
        '
        'creditnoteentry
        '
        Me.Controls.Add(Me.txtageandgender)
        Me.Controls.Add(Me.txtpatientregno)
        Me.Controls.Add(Me.txtpatienttype)
        Me.Controls.Add(Me.lblsoftwaretype)
        Me.Controls.Add(Me.txtinvnosearch)
        Me.Controls.Add(Me.txtregbillno)
        Me.Controls.Add(Me.txtreceiveamt)
        Me.Controls.Add(Me.txtcashdisamt)
        Me.Controls.Add(Me.txtcashdisper)
        Me.Controls.Add(Me.txtfrieghtamt)
        Me.Controls.Add(Me.txtnotes)
        Me.Controls.Add(Me.cmbrefby)
        Me.Name = "creditnoteentry"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmbrefby As System.Windows.Forms.ComboBox
    Friend WithEvents txtnotes As System.Windows.Forms.TextBox
    Friend WithEvents txtfrieghtamt As System.Windows.Forms.TextBox
    Friend WithEvents txtcashdisper As System.Windows.Forms.TextBox
    Friend WithEvents txtcashdisamt As System.Windows.Forms.TextBox
    Friend WithEvents txtreceiveamt As System.Windows.Forms.TextBox
    Friend WithEvents txtregbillno As System.Windows.Forms.TextBox
    Friend WithEvents txtinvnosearch As System.Windows.Forms.TextBox
    Friend WithEvents lblsoftwaretype As System.Windows.Forms.Label
    Friend WithEvents txtpatienttype As System.Windows.Forms.TextBox
    Friend WithEvents txtpatientregno As System.Windows.Forms.TextBox
    Friend WithEvents txtageandgender As System.Windows.Forms.TextBox
End Class
