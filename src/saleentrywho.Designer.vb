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
        Me.lblsearchitemtype.Location = New System.Drawing.Point(1000, 4)
        Me.lblsearchitemtype.Name = "lblsearchitemtype"
        Me.lblsearchitemtype.Size = New System.Drawing.Size(16, 16)
        Me.lblsearchitemtype.TabIndex = 12
        Me.lblsearchitemtype.Text = "lblsearchitemtype"
        Me.lblsearchitemtype.AutoSize = False
        Me.lblsearchitemtype.Visible = False
        '
        'txtpurrateiteminfo
        '
        Me.txtpurrateiteminfo.Location = New System.Drawing.Point(1020, 4)
        Me.txtpurrateiteminfo.Name = "txtpurrateiteminfo"
        Me.txtpurrateiteminfo.Size = New System.Drawing.Size(16, 16)
        Me.txtpurrateiteminfo.TabIndex = 17
        Me.txtpurrateiteminfo.Visible = False
        '
        'chkestimatebillon
        '
        Me.chkestimatebillon.Location = New System.Drawing.Point(1040, 4)
        Me.chkestimatebillon.Name = "chkestimatebillon"
        Me.chkestimatebillon.Size = New System.Drawing.Size(16, 16)
        Me.chkestimatebillon.TabIndex = 35
        Me.chkestimatebillon.Text = "chkestimatebillon"
        Me.chkestimatebillon.Visible = False
        '
        'txtnetamtest
        '
        Me.txtnetamtest.Location = New System.Drawing.Point(1060, 4)
        Me.txtnetamtest.Name = "txtnetamtest"
        Me.txtnetamtest.Size = New System.Drawing.Size(16, 16)
        Me.txtnetamtest.TabIndex = 36
        Me.txtnetamtest.Visible = False
        '
        'RichTextBox2shipto
        '
        Me.RichTextBox2shipto.Location = New System.Drawing.Point(1080, 4)
        Me.RichTextBox2shipto.Name = "RichTextBox2shipto"
        Me.RichTextBox2shipto.Size = New System.Drawing.Size(16, 16)
        Me.RichTextBox2shipto.TabIndex = 39
        Me.RichTextBox2shipto.Visible = False
        '
        'lblinvnoest
        '
        Me.lblinvnoest.Location = New System.Drawing.Point(1100, 4)
        Me.lblinvnoest.Name = "lblinvnoest"
        Me.lblinvnoest.Size = New System.Drawing.Size(16, 16)
        Me.lblinvnoest.TabIndex = 41
        Me.lblinvnoest.Text = "lblinvnoest"
        Me.lblinvnoest.AutoSize = False
        Me.lblinvnoest.Visible = False
        '
        'txttotalamtest
        '
        Me.txttotalamtest.Location = New System.Drawing.Point(1120, 4)
        Me.txttotalamtest.Name = "txttotalamtest"
        Me.txttotalamtest.Size = New System.Drawing.Size(16, 16)
        Me.txttotalamtest.TabIndex = 42
        Me.txttotalamtest.Visible = False
        '
        'txttotaldisest
        '
        Me.txttotaldisest.Location = New System.Drawing.Point(1140, 4)
        Me.txttotaldisest.Name = "txttotaldisest"
        Me.txttotaldisest.Size = New System.Drawing.Size(16, 16)
        Me.txttotaldisest.TabIndex = 43
        Me.txttotaldisest.Visible = False
        '
        'txttotaltaxest
        '
        Me.txttotaltaxest.Location = New System.Drawing.Point(1160, 4)
        Me.txttotaltaxest.Name = "txttotaltaxest"
        Me.txttotaltaxest.Size = New System.Drawing.Size(16, 16)
        Me.txttotaltaxest.TabIndex = 44
        Me.txttotaltaxest.Visible = False
        '
        'txtgstno
        '
        Me.txtgstno.Location = New System.Drawing.Point(1180, 4)
        Me.txtgstno.Name = "txtgstno"
        Me.txtgstno.Size = New System.Drawing.Size(16, 16)
        Me.txtgstno.TabIndex = 56
        Me.txtgstno.Visible = False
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
