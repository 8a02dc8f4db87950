<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class purchaseentry

    'The boxes its callers fill beyond the screen it is.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtboxpack = New System.Windows.Forms.TextBox()
        Me.cmbrefby = New System.Windows.Forms.ComboBox()
        Me.txtnotes = New System.Windows.Forms.TextBox()
        Me.txtreceiveamt = New System.Windows.Forms.TextBox()
        Me.txtmanualgattaxentry = New System.Windows.Forms.TextBox()
        Me.DateTimePicker2entrydate = New System.Windows.Forms.DateTimePicker()
        Me.txtinvoiceamtmanual = New System.Windows.Forms.TextBox()
        Me.txtamountcalculate = New System.Windows.Forms.TextBox()
        Me.txttcsper = New System.Windows.Forms.TextBox()
        Me.txttcsamt = New System.Windows.Forms.TextBox()
        Me.txtpartybalance = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        ' The reports that open a bill here fill its item grid with rows of up to 30 cells.
        Me.DataGridView1sale.ColumnCount = 30
        '
        'txtboxpack
        '
        Me.txtboxpack.Location = New System.Drawing.Point(12, 760)
        Me.txtboxpack.Name = "txtboxpack"
        Me.txtboxpack.Size = New System.Drawing.Size(230, 22)
        Me.txtboxpack.TabIndex = 200
        '
        'cmbrefby
        '
        Me.cmbrefby.Location = New System.Drawing.Point(257, 760)
        Me.cmbrefby.Name = "cmbrefby"
        Me.cmbrefby.Size = New System.Drawing.Size(230, 22)
        Me.cmbrefby.TabIndex = 201
        '
        'txtnotes
        '
        Me.txtnotes.Location = New System.Drawing.Point(502, 760)
        Me.txtnotes.Name = "txtnotes"
        Me.txtnotes.Size = New System.Drawing.Size(230, 22)
        Me.txtnotes.TabIndex = 202
        '
        'txtreceiveamt
        '
        Me.txtreceiveamt.Location = New System.Drawing.Point(747, 760)
        Me.txtreceiveamt.Name = "txtreceiveamt"
        Me.txtreceiveamt.Size = New System.Drawing.Size(230, 22)
        Me.txtreceiveamt.TabIndex = 203
        '
        'txtmanualgattaxentry
        '
        Me.txtmanualgattaxentry.Location = New System.Drawing.Point(992, 760)
        Me.txtmanualgattaxentry.Name = "txtmanualgattaxentry"
        Me.txtmanualgattaxentry.Size = New System.Drawing.Size(230, 22)
        Me.txtmanualgattaxentry.TabIndex = 204
        '
        'DateTimePicker2entrydate
        '
        Me.DateTimePicker2entrydate.Location = New System.Drawing.Point(12, 790)
        Me.DateTimePicker2entrydate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2entrydate.Name = "DateTimePicker2entrydate"
        Me.DateTimePicker2entrydate.Size = New System.Drawing.Size(230, 22)
        Me.DateTimePicker2entrydate.TabIndex = 205
        '
        'txtinvoiceamtmanual
        '
        Me.txtinvoiceamtmanual.Location = New System.Drawing.Point(257, 790)
        Me.txtinvoiceamtmanual.Name = "txtinvoiceamtmanual"
        Me.txtinvoiceamtmanual.Size = New System.Drawing.Size(230, 22)
        Me.txtinvoiceamtmanual.TabIndex = 206
        '
        'txtamountcalculate
        '
        Me.txtamountcalculate.Location = New System.Drawing.Point(502, 790)
        Me.txtamountcalculate.Name = "txtamountcalculate"
        Me.txtamountcalculate.Size = New System.Drawing.Size(230, 22)
        Me.txtamountcalculate.TabIndex = 207
        '
        'txttcsper
        '
        Me.txttcsper.Location = New System.Drawing.Point(747, 790)
        Me.txttcsper.Name = "txttcsper"
        Me.txttcsper.Size = New System.Drawing.Size(230, 22)
        Me.txttcsper.TabIndex = 208
        '
        'txttcsamt
        '
        Me.txttcsamt.Location = New System.Drawing.Point(992, 790)
        Me.txttcsamt.Name = "txttcsamt"
        Me.txttcsamt.Size = New System.Drawing.Size(230, 22)
        Me.txttcsamt.TabIndex = 209
        '
        'txtpartybalance
        '
        Me.txtpartybalance.Location = New System.Drawing.Point(12, 820)
        Me.txtpartybalance.Name = "txtpartybalance"
        Me.txtpartybalance.Size = New System.Drawing.Size(230, 22)
        Me.txtpartybalance.TabIndex = 210
        '
        'purchaseentry
        '
        Me.Controls.Add(Me.txtpartybalance)
        Me.Controls.Add(Me.txttcsamt)
        Me.Controls.Add(Me.txttcsper)
        Me.Controls.Add(Me.txtamountcalculate)
        Me.Controls.Add(Me.txtinvoiceamtmanual)
        Me.Controls.Add(Me.DateTimePicker2entrydate)
        Me.Controls.Add(Me.txtmanualgattaxentry)
        Me.Controls.Add(Me.txtreceiveamt)
        Me.Controls.Add(Me.txtnotes)
        Me.Controls.Add(Me.cmbrefby)
        Me.Controls.Add(Me.txtboxpack)
        Me.Name = "purchaseentry"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtboxpack As System.Windows.Forms.TextBox
    Friend WithEvents cmbrefby As System.Windows.Forms.ComboBox
    Friend WithEvents txtnotes As System.Windows.Forms.TextBox
    Friend WithEvents txtreceiveamt As System.Windows.Forms.TextBox
    Friend WithEvents txtmanualgattaxentry As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker2entrydate As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtinvoiceamtmanual As System.Windows.Forms.TextBox
    Friend WithEvents txtamountcalculate As System.Windows.Forms.TextBox
    Friend WithEvents txttcsper As System.Windows.Forms.TextBox
    Friend WithEvents txttcsamt As System.Windows.Forms.TextBox
    Friend WithEvents txtpartybalance As System.Windows.Forms.TextBox
End Class
