<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class saleentrywho

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblsearchitemtype = New System.Windows.Forms.Label()
        Me.txtpurrateiteminfo = New System.Windows.Forms.TextBox()
        Me.chkestimatebillon = New System.Windows.Forms.CheckBox()
        Me.txtnetamtest = New System.Windows.Forms.TextBox()
        Me.RichTextBox2shipto = New System.Windows.Forms.RichTextBox()
        Me.lblinvnoest = New System.Windows.Forms.Label()
        Me.txttotalamtest = New System.Windows.Forms.TextBox()
        Me.txttotaldisest = New System.Windows.Forms.TextBox()
        Me.txttotaltaxest = New System.Windows.Forms.TextBox()
        Me.txtgstno = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        ' Its callers read the item grid up to column 32 and the batch list up to column 12.
        Me.DataGridView1itemsale.ColumnCount = 33
        Me.DataGridView1ALLNOBATCH.ColumnCount = 13
        ' The save writes the other receipt as a number and sets it back to 0 after each bill.
        Me.txtotherrec.Text = "0"
        '
        'lblsearchitemtype
        '
        Me.lblsearchitemtype.Location = New System.Drawing.Point(12, 860)
        Me.lblsearchitemtype.Name = "lblsearchitemtype"
        Me.lblsearchitemtype.Size = New System.Drawing.Size(230, 20)
        Me.lblsearchitemtype.TabIndex = 12
        Me.lblsearchitemtype.Text = "lblsearchitemtype"
        Me.lblsearchitemtype.AutoSize = False
        '
        'txtpurrateiteminfo
        '
        Me.txtpurrateiteminfo.Location = New System.Drawing.Point(257, 860)
        Me.txtpurrateiteminfo.Name = "txtpurrateiteminfo"
        Me.txtpurrateiteminfo.Size = New System.Drawing.Size(230, 22)
        Me.txtpurrateiteminfo.TabIndex = 17
        '
        'chkestimatebillon
        '
        Me.chkestimatebillon.Location = New System.Drawing.Point(502, 860)
        Me.chkestimatebillon.Name = "chkestimatebillon"
        Me.chkestimatebillon.Size = New System.Drawing.Size(230, 24)
        Me.chkestimatebillon.TabIndex = 35
        Me.chkestimatebillon.Text = "chkestimatebillon"
        '
        'txtnetamtest
        '
        Me.txtnetamtest.Location = New System.Drawing.Point(747, 860)
        Me.txtnetamtest.Name = "txtnetamtest"
        Me.txtnetamtest.Size = New System.Drawing.Size(230, 22)
        Me.txtnetamtest.TabIndex = 36
        '
        'RichTextBox2shipto
        '
        Me.RichTextBox2shipto.Location = New System.Drawing.Point(12, 890)
        Me.RichTextBox2shipto.Name = "RichTextBox2shipto"
        Me.RichTextBox2shipto.Size = New System.Drawing.Size(230, 22)
        Me.RichTextBox2shipto.TabIndex = 39
        '
        'lblinvnoest
        '
        Me.lblinvnoest.Location = New System.Drawing.Point(257, 890)
        Me.lblinvnoest.Name = "lblinvnoest"
        Me.lblinvnoest.Size = New System.Drawing.Size(230, 20)
        Me.lblinvnoest.TabIndex = 41
        Me.lblinvnoest.Text = "lblinvnoest"
        Me.lblinvnoest.AutoSize = False
        '
        'txttotalamtest
        '
        Me.txttotalamtest.Location = New System.Drawing.Point(502, 890)
        Me.txttotalamtest.Name = "txttotalamtest"
        Me.txttotalamtest.Size = New System.Drawing.Size(230, 22)
        Me.txttotalamtest.TabIndex = 42
        '
        'txttotaldisest
        '
        Me.txttotaldisest.Location = New System.Drawing.Point(747, 890)
        Me.txttotaldisest.Name = "txttotaldisest"
        Me.txttotaldisest.Size = New System.Drawing.Size(230, 22)
        Me.txttotaldisest.TabIndex = 43
        '
        'txttotaltaxest
        '
        Me.txttotaltaxest.Location = New System.Drawing.Point(12, 920)
        Me.txttotaltaxest.Name = "txttotaltaxest"
        Me.txttotaltaxest.Size = New System.Drawing.Size(230, 22)
        Me.txttotaltaxest.TabIndex = 44
        '
        'txtgstno
        '
        Me.txtgstno.Location = New System.Drawing.Point(257, 920)
        Me.txtgstno.Name = "txtgstno"
        Me.txtgstno.Size = New System.Drawing.Size(230, 22)
        Me.txtgstno.TabIndex = 56
        '
        'saleentrywho
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.Controls.Add(Me.txtgstno)
        Me.Controls.Add(Me.txttotaltaxest)
        Me.Controls.Add(Me.txttotaldisest)
        Me.Controls.Add(Me.txttotalamtest)
        Me.Controls.Add(Me.lblinvnoest)
        Me.Controls.Add(Me.RichTextBox2shipto)
        Me.Controls.Add(Me.txtnetamtest)
        Me.Controls.Add(Me.chkestimatebillon)
        Me.Controls.Add(Me.txtpurrateiteminfo)
        Me.Controls.Add(Me.lblsearchitemtype)
        Me.Name = "saleentrywho"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "saleentrywho"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblsearchitemtype As System.Windows.Forms.Label
    Friend WithEvents txtpurrateiteminfo As System.Windows.Forms.TextBox
    Friend WithEvents chkestimatebillon As System.Windows.Forms.CheckBox
    Friend WithEvents txtnetamtest As System.Windows.Forms.TextBox
    Friend WithEvents RichTextBox2shipto As System.Windows.Forms.RichTextBox
    Friend WithEvents lblinvnoest As System.Windows.Forms.Label
    Friend WithEvents txttotalamtest As System.Windows.Forms.TextBox
    Friend WithEvents txttotaldisest As System.Windows.Forms.TextBox
    Friend WithEvents txttotaltaxest As System.Windows.Forms.TextBox
    Friend WithEvents txtgstno As System.Windows.Forms.TextBox
End Class
