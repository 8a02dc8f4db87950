<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Roomname
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmbroomstatus = New System.Windows.Forms.ComboBox()
        Me.cmbroomtype = New System.Windows.Forms.ComboBox()
        Me.txtroomname = New System.Windows.Forms.TextBox()
        Me.btndeleteromm = New System.Windows.Forms.Button()
        Me.btndoneroom = New System.Windows.Forms.Button()
        Me.btneditroom = New System.Windows.Forms.Button()
        Me.cmbtaxname = New System.Windows.Forms.ComboBox()
        Me.txtnetamt = New System.Windows.Forms.TextBox()
        Me.txtremarks = New System.Windows.Forms.TextBox()
        Me.txtrentamt = New System.Windows.Forms.TextBox()
        Me.txtroomidno = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'cmbroomstatus
        '
        Me.cmbroomstatus.Location = New System.Drawing.Point(12, 12)
        Me.cmbroomstatus.Name = "cmbroomstatus"
        Me.cmbroomstatus.Size = New System.Drawing.Size(240, 21)
        Me.cmbroomstatus.TabIndex = 0
        '
        'cmbroomtype
        '
        Me.cmbroomtype.Location = New System.Drawing.Point(272, 12)
        Me.cmbroomtype.Name = "cmbroomtype"
        Me.cmbroomtype.Size = New System.Drawing.Size(240, 21)
        Me.cmbroomtype.TabIndex = 1
        '
        'txtroomname
        '
        Me.txtroomname.Location = New System.Drawing.Point(532, 12)
        Me.txtroomname.Name = "txtroomname"
        Me.txtroomname.Size = New System.Drawing.Size(240, 20)
        Me.txtroomname.TabIndex = 2
        '
        'btndeleteromm
        '
        Me.btndeleteromm.Location = New System.Drawing.Point(12, 44)
        Me.btndeleteromm.Name = "btndeleteromm"
        Me.btndeleteromm.Size = New System.Drawing.Size(100, 23)
        Me.btndeleteromm.TabIndex = 3
        Me.btndeleteromm.Text = "btndeleteromm"
        Me.btndeleteromm.UseVisualStyleBackColor = True
        '
        'btndoneroom
        '
        Me.btndoneroom.Location = New System.Drawing.Point(272, 44)
        Me.btndoneroom.Name = "btndoneroom"
        Me.btndoneroom.Size = New System.Drawing.Size(100, 23)
        Me.btndoneroom.TabIndex = 4
        Me.btndoneroom.Text = "btndoneroom"
        Me.btndoneroom.UseVisualStyleBackColor = True
        '
        'btneditroom
        '
        Me.btneditroom.Location = New System.Drawing.Point(532, 44)
        Me.btneditroom.Name = "btneditroom"
        Me.btneditroom.Size = New System.Drawing.Size(100, 23)
        Me.btneditroom.TabIndex = 5
        Me.btneditroom.Text = "btneditroom"
        Me.btneditroom.UseVisualStyleBackColor = True
        '
        'cmbtaxname
        '
        Me.cmbtaxname.Location = New System.Drawing.Point(12, 76)
        Me.cmbtaxname.Name = "cmbtaxname"
        Me.cmbtaxname.Size = New System.Drawing.Size(240, 21)
        Me.cmbtaxname.TabIndex = 6
        '
        'txtnetamt
        '
        Me.txtnetamt.Location = New System.Drawing.Point(272, 76)
        Me.txtnetamt.Name = "txtnetamt"
        Me.txtnetamt.Size = New System.Drawing.Size(240, 20)
        Me.txtnetamt.TabIndex = 7
        '
        'txtremarks
        '
        Me.txtremarks.Location = New System.Drawing.Point(532, 76)
        Me.txtremarks.Name = "txtremarks"
        Me.txtremarks.Size = New System.Drawing.Size(240, 20)
        Me.txtremarks.TabIndex = 8
        '
        'txtrentamt
        '
        Me.txtrentamt.Location = New System.Drawing.Point(12, 108)
        Me.txtrentamt.Name = "txtrentamt"
        Me.txtrentamt.Size = New System.Drawing.Size(240, 20)
        Me.txtrentamt.TabIndex = 9
        '
        'txtroomidno
        '
        Me.txtroomidno.Location = New System.Drawing.Point(272, 108)
        Me.txtroomidno.Name = "txtroomidno"
        Me.txtroomidno.Size = New System.Drawing.Size(240, 20)
        Me.txtroomidno.TabIndex = 10
        '
        'Roomname
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 158)
        Me.Controls.Add(Me.txtroomidno)
        Me.Controls.Add(Me.txtrentamt)
        Me.Controls.Add(Me.txtremarks)
        Me.Controls.Add(Me.txtnetamt)
        Me.Controls.Add(Me.cmbtaxname)
        Me.Controls.Add(Me.btneditroom)
        Me.Controls.Add(Me.btndoneroom)
        Me.Controls.Add(Me.btndeleteromm)
        Me.Controls.Add(Me.txtroomname)
        Me.Controls.Add(Me.cmbroomtype)
        Me.Controls.Add(Me.cmbroomstatus)
        Me.Name = "Roomname"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Roomname"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmbroomstatus As System.Windows.Forms.ComboBox
    Friend WithEvents cmbroomtype As System.Windows.Forms.ComboBox
    Friend WithEvents txtroomname As System.Windows.Forms.TextBox
    Friend WithEvents btndeleteromm As System.Windows.Forms.Button
    Friend WithEvents btndoneroom As System.Windows.Forms.Button
    Friend WithEvents btneditroom As System.Windows.Forms.Button
    Friend WithEvents cmbtaxname As System.Windows.Forms.ComboBox
    Friend WithEvents txtnetamt As System.Windows.Forms.TextBox
    Friend WithEvents txtremarks As System.Windows.Forms.TextBox
    Friend WithEvents txtrentamt As System.Windows.Forms.TextBox
    Friend WithEvents txtroomidno As System.Windows.Forms.TextBox
End Class
