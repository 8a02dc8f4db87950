<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class creditnoteentrywho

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
        Me.SuspendLayout()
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
        'creditnoteentrywho
        '
        Me.Controls.Add(Me.txtregbillno)
        Me.Controls.Add(Me.txtreceiveamt)
        Me.Controls.Add(Me.txtcashdisamt)
        Me.Controls.Add(Me.txtcashdisper)
        Me.Controls.Add(Me.txtfrieghtamt)
        Me.Controls.Add(Me.txtnotes)
        Me.Controls.Add(Me.cmbrefby)
        Me.Name = "creditnoteentrywho"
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
End Class
