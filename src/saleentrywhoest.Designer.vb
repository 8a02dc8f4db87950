<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class saleentrywhoest

    'The boxes its callers fill beyond the screen it is.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmbrefby = New System.Windows.Forms.ComboBox()
        Me.txtnotes = New System.Windows.Forms.TextBox()
        Me.txtfrieghtamt = New System.Windows.Forms.TextBox()
        Me.txtcashdisper = New System.Windows.Forms.TextBox()
        Me.txtcashdisamt = New System.Windows.Forms.TextBox()
        Me.txtreceiveamt = New System.Windows.Forms.TextBox()
        Me.txttranportname = New System.Windows.Forms.TextBox()
        Me.txtvehicalno = New System.Windows.Forms.TextBox()
        Me.txtewaybillno = New System.Windows.Forms.TextBox()
        Me.txtorderno = New System.Windows.Forms.TextBox()
        Me.txtchallanno = New System.Windows.Forms.TextBox()
        Me.txtroadpermitno = New System.Windows.Forms.TextBox()
        Me.txtdispatchdocno = New System.Windows.Forms.TextBox()
        Me.txtdispatchthrough = New System.Windows.Forms.TextBox()
        Me.txtdestination = New System.Windows.Forms.TextBox()
        Me.txttermofdelivery = New System.Windows.Forms.TextBox()
        Me.txtbatchstock = New System.Windows.Forms.TextBox()
        Me.DataGridView1ALLNOBATCH = New System.Windows.Forms.DataGridView()
        CType(Me.DataGridView1ALLNOBATCH, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'txttranportname
        '
        Me.txttranportname.Location = New System.Drawing.Point(257, 790)
        Me.txttranportname.Name = "txttranportname"
        Me.txttranportname.Size = New System.Drawing.Size(230, 22)
        Me.txttranportname.TabIndex = 206
        '
        'txtvehicalno
        '
        Me.txtvehicalno.Location = New System.Drawing.Point(502, 790)
        Me.txtvehicalno.Name = "txtvehicalno"
        Me.txtvehicalno.Size = New System.Drawing.Size(230, 22)
        Me.txtvehicalno.TabIndex = 207
        '
        'txtewaybillno
        '
        Me.txtewaybillno.Location = New System.Drawing.Point(747, 790)
        Me.txtewaybillno.Name = "txtewaybillno"
        Me.txtewaybillno.Size = New System.Drawing.Size(230, 22)
        Me.txtewaybillno.TabIndex = 208
        '
        'txtorderno
        '
        Me.txtorderno.Location = New System.Drawing.Point(992, 790)
        Me.txtorderno.Name = "txtorderno"
        Me.txtorderno.Size = New System.Drawing.Size(230, 22)
        Me.txtorderno.TabIndex = 209
        '
        'txtchallanno
        '
        Me.txtchallanno.Location = New System.Drawing.Point(12, 820)
        Me.txtchallanno.Name = "txtchallanno"
        Me.txtchallanno.Size = New System.Drawing.Size(230, 22)
        Me.txtchallanno.TabIndex = 210
        '
        'txtroadpermitno
        '
        Me.txtroadpermitno.Location = New System.Drawing.Point(257, 820)
        Me.txtroadpermitno.Name = "txtroadpermitno"
        Me.txtroadpermitno.Size = New System.Drawing.Size(230, 22)
        Me.txtroadpermitno.TabIndex = 211
        '
        'txtdispatchdocno
        '
        Me.txtdispatchdocno.Location = New System.Drawing.Point(502, 820)
        Me.txtdispatchdocno.Name = "txtdispatchdocno"
        Me.txtdispatchdocno.Size = New System.Drawing.Size(230, 22)
        Me.txtdispatchdocno.TabIndex = 212
        '
        'txtdispatchthrough
        '
        Me.txtdispatchthrough.Location = New System.Drawing.Point(747, 820)
        Me.txtdispatchthrough.Name = "txtdispatchthrough"
        Me.txtdispatchthrough.Size = New System.Drawing.Size(230, 22)
        Me.txtdispatchthrough.TabIndex = 213
        '
        'txtdestination
        '
        Me.txtdestination.Location = New System.Drawing.Point(992, 820)
        Me.txtdestination.Name = "txtdestination"
        Me.txtdestination.Size = New System.Drawing.Size(230, 22)
        Me.txtdestination.TabIndex = 214
        '
        'txttermofdelivery
        '
        Me.txttermofdelivery.Location = New System.Drawing.Point(12, 850)
        Me.txttermofdelivery.Name = "txttermofdelivery"
        Me.txttermofdelivery.Size = New System.Drawing.Size(230, 22)
        Me.txttermofdelivery.TabIndex = 215
        '
        'txtbatchstock
        '
        Me.txtbatchstock.Location = New System.Drawing.Point(257, 850)
        Me.txtbatchstock.Name = "txtbatchstock"
        Me.txtbatchstock.Size = New System.Drawing.Size(230, 22)
        Me.txtbatchstock.TabIndex = 216
        '
        'DataGridView1ALLNOBATCH
        '
        Me.DataGridView1ALLNOBATCH.Location = New System.Drawing.Point(502, 850)
        Me.DataGridView1ALLNOBATCH.AllowUserToAddRows = False
        Me.DataGridView1ALLNOBATCH.ColumnCount = 12
        Me.DataGridView1ALLNOBATCH.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1ALLNOBATCH.Name = "DataGridView1ALLNOBATCH"
        Me.DataGridView1ALLNOBATCH.Size = New System.Drawing.Size(980, 250)
        Me.DataGridView1ALLNOBATCH.Visible = False
        Me.DataGridView1ALLNOBATCH.TabIndex = 217
        '
        'saleentrywhoest
        '
        Me.Controls.Add(Me.DataGridView1ALLNOBATCH)
        Me.Controls.Add(Me.txtbatchstock)
        Me.Controls.Add(Me.txttermofdelivery)
        Me.Controls.Add(Me.txtdestination)
        Me.Controls.Add(Me.txtdispatchthrough)
        Me.Controls.Add(Me.txtdispatchdocno)
        Me.Controls.Add(Me.txtroadpermitno)
        Me.Controls.Add(Me.txtchallanno)
        Me.Controls.Add(Me.txtorderno)
        Me.Controls.Add(Me.txtewaybillno)
        Me.Controls.Add(Me.txtvehicalno)
        Me.Controls.Add(Me.txttranportname)
        Me.Controls.Add(Me.txtreceiveamt)
        Me.Controls.Add(Me.txtcashdisamt)
        Me.Controls.Add(Me.txtcashdisper)
        Me.Controls.Add(Me.txtfrieghtamt)
        Me.Controls.Add(Me.txtnotes)
        Me.Controls.Add(Me.cmbrefby)
        Me.Name = "saleentrywhoest"
        CType(Me.DataGridView1ALLNOBATCH, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmbrefby As System.Windows.Forms.ComboBox
    Friend WithEvents txtnotes As System.Windows.Forms.TextBox
    Friend WithEvents txtfrieghtamt As System.Windows.Forms.TextBox
    Friend WithEvents txtcashdisper As System.Windows.Forms.TextBox
    Friend WithEvents txtcashdisamt As System.Windows.Forms.TextBox
    Friend WithEvents txtreceiveamt As System.Windows.Forms.TextBox
    Friend WithEvents txttranportname As System.Windows.Forms.TextBox
    Friend WithEvents txtvehicalno As System.Windows.Forms.TextBox
    Friend WithEvents txtewaybillno As System.Windows.Forms.TextBox
    Friend WithEvents txtorderno As System.Windows.Forms.TextBox
    Friend WithEvents txtchallanno As System.Windows.Forms.TextBox
    Friend WithEvents txtroadpermitno As System.Windows.Forms.TextBox
    Friend WithEvents txtdispatchdocno As System.Windows.Forms.TextBox
    Friend WithEvents txtdispatchthrough As System.Windows.Forms.TextBox
    Friend WithEvents txtdestination As System.Windows.Forms.TextBox
    Friend WithEvents txttermofdelivery As System.Windows.Forms.TextBox
    Friend WithEvents txtbatchstock As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1ALLNOBATCH As System.Windows.Forms.DataGridView
End Class
