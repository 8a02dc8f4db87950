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
        Me.lbl21cmbroomstatus = New System.Windows.Forms.Label()
        Me.cmbroomtype = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbroomtype = New System.Windows.Forms.Label()
        Me.txtroomname = New System.Windows.Forms.TextBox()
        Me.lbl21txtroomname = New System.Windows.Forms.Label()
        Me.btndeleteromm = New System.Windows.Forms.Button()
        Me.btndoneroom = New System.Windows.Forms.Button()
        Me.btneditroom = New System.Windows.Forms.Button()
        Me.cmbtaxname = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbtaxname = New System.Windows.Forms.Label()
        Me.txtnetamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtnetamt = New System.Windows.Forms.Label()
        Me.txtremarks = New System.Windows.Forms.TextBox()
        Me.lbl21txtremarks = New System.Windows.Forms.Label()
        Me.txtrentamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtrentamt = New System.Windows.Forms.Label()
        Me.txtroomidno = New System.Windows.Forms.TextBox()
        Me.lbl21txtroomidno = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lbl21cmbroomstatus
        '
        Me.lbl21cmbroomstatus.AutoSize = True
        Me.lbl21cmbroomstatus.Location = New System.Drawing.Point(12, 13)
        Me.lbl21cmbroomstatus.Name = "lbl21cmbroomstatus"
        Me.lbl21cmbroomstatus.Text = "Room Status"
        '
        'cmbroomstatus
        '
        Me.cmbroomstatus.Location = New System.Drawing.Point(12, 27)
        Me.cmbroomstatus.Name = "cmbroomstatus"
        Me.cmbroomstatus.Size = New System.Drawing.Size(240, 21)
        Me.cmbroomstatus.TabIndex = 0
        '
        'lbl21cmbroomtype
        '
        Me.lbl21cmbroomtype.AutoSize = True
        Me.lbl21cmbroomtype.Location = New System.Drawing.Point(272, 13)
        Me.lbl21cmbroomtype.Name = "lbl21cmbroomtype"
        Me.lbl21cmbroomtype.Text = "Room Type"
        '
        'cmbroomtype
        '
        Me.cmbroomtype.Location = New System.Drawing.Point(272, 27)
        Me.cmbroomtype.Name = "cmbroomtype"
        Me.cmbroomtype.Size = New System.Drawing.Size(240, 21)
        Me.cmbroomtype.TabIndex = 1
        '
        'lbl21txtroomname
        '
        Me.lbl21txtroomname.AutoSize = True
        Me.lbl21txtroomname.Location = New System.Drawing.Point(532, 13)
        Me.lbl21txtroomname.Name = "lbl21txtroomname"
        Me.lbl21txtroomname.Text = "Room Name"
        '
        'txtroomname
        '
        Me.txtroomname.Location = New System.Drawing.Point(532, 27)
        Me.txtroomname.Name = "txtroomname"
        Me.txtroomname.Size = New System.Drawing.Size(240, 20)
        Me.txtroomname.TabIndex = 2
        '
        'btndeleteromm
        '
        Me.btndeleteromm.Location = New System.Drawing.Point(12, 59)
        Me.btndeleteromm.Name = "btndeleteromm"
        Me.btndeleteromm.Size = New System.Drawing.Size(100, 23)
        Me.btndeleteromm.TabIndex = 3
        Me.btndeleteromm.Text = "btndeleteromm"
        Me.btndeleteromm.UseVisualStyleBackColor = True
        '
        'btndoneroom
        '
        Me.btndoneroom.Location = New System.Drawing.Point(272, 59)
        Me.btndoneroom.Name = "btndoneroom"
        Me.btndoneroom.Size = New System.Drawing.Size(100, 23)
        Me.btndoneroom.TabIndex = 4
        Me.btndoneroom.Text = "btndoneroom"
        Me.btndoneroom.UseVisualStyleBackColor = True
        '
        'btneditroom
        '
        Me.btneditroom.Location = New System.Drawing.Point(532, 59)
        Me.btneditroom.Name = "btneditroom"
        Me.btneditroom.Size = New System.Drawing.Size(100, 23)
        Me.btneditroom.TabIndex = 5
        Me.btneditroom.Text = "btneditroom"
        Me.btneditroom.UseVisualStyleBackColor = True
        '
        'lbl21cmbtaxname
        '
        Me.lbl21cmbtaxname.AutoSize = True
        Me.lbl21cmbtaxname.Location = New System.Drawing.Point(12, 92)
        Me.lbl21cmbtaxname.Name = "lbl21cmbtaxname"
        Me.lbl21cmbtaxname.Text = "Tax Name"
        '
        'cmbtaxname
        '
        Me.cmbtaxname.Location = New System.Drawing.Point(12, 106)
        Me.cmbtaxname.Name = "cmbtaxname"
        Me.cmbtaxname.Size = New System.Drawing.Size(240, 21)
        Me.cmbtaxname.TabIndex = 6
        '
        'lbl21txtnetamt
        '
        Me.lbl21txtnetamt.AutoSize = True
        Me.lbl21txtnetamt.Location = New System.Drawing.Point(272, 92)
        Me.lbl21txtnetamt.Name = "lbl21txtnetamt"
        Me.lbl21txtnetamt.Text = "Net Amount"
        '
        'txtnetamt
        '
        Me.txtnetamt.Location = New System.Drawing.Point(272, 106)
        Me.txtnetamt.Name = "txtnetamt"
        Me.txtnetamt.Size = New System.Drawing.Size(240, 20)
        Me.txtnetamt.TabIndex = 7
        '
        'lbl21txtremarks
        '
        Me.lbl21txtremarks.AutoSize = True
        Me.lbl21txtremarks.Location = New System.Drawing.Point(532, 92)
        Me.lbl21txtremarks.Name = "lbl21txtremarks"
        Me.lbl21txtremarks.Text = "Remarks"
        '
        'txtremarks
        '
        Me.txtremarks.Location = New System.Drawing.Point(532, 106)
        Me.txtremarks.Name = "txtremarks"
        Me.txtremarks.Size = New System.Drawing.Size(240, 20)
        Me.txtremarks.TabIndex = 8
        '
        'lbl21txtrentamt
        '
        Me.lbl21txtrentamt.AutoSize = True
        Me.lbl21txtrentamt.Location = New System.Drawing.Point(12, 139)
        Me.lbl21txtrentamt.Name = "lbl21txtrentamt"
        Me.lbl21txtrentamt.Text = "Rent Amount"
        '
        'txtrentamt
        '
        Me.txtrentamt.Location = New System.Drawing.Point(12, 153)
        Me.txtrentamt.Name = "txtrentamt"
        Me.txtrentamt.Size = New System.Drawing.Size(240, 20)
        Me.txtrentamt.TabIndex = 9
        '
        'lbl21txtroomidno
        '
        Me.lbl21txtroomidno.AutoSize = True
        Me.lbl21txtroomidno.Location = New System.Drawing.Point(272, 139)
        Me.lbl21txtroomidno.Name = "lbl21txtroomidno"
        Me.lbl21txtroomidno.Text = "Room Id No"
        '
        'txtroomidno
        '
        Me.txtroomidno.Location = New System.Drawing.Point(272, 153)
        Me.txtroomidno.Name = "txtroomidno"
        Me.txtroomidno.Size = New System.Drawing.Size(240, 20)
        Me.txtroomidno.TabIndex = 10
        '
        'Roomname
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 203)
        Me.Controls.Add(Me.txtroomidno)
        Me.Controls.Add(Me.lbl21txtroomidno)
        Me.Controls.Add(Me.txtrentamt)
        Me.Controls.Add(Me.lbl21txtrentamt)
        Me.Controls.Add(Me.txtremarks)
        Me.Controls.Add(Me.lbl21txtremarks)
        Me.Controls.Add(Me.txtnetamt)
        Me.Controls.Add(Me.lbl21txtnetamt)
        Me.Controls.Add(Me.cmbtaxname)
        Me.Controls.Add(Me.lbl21cmbtaxname)
        Me.Controls.Add(Me.btneditroom)
        Me.Controls.Add(Me.btndoneroom)
        Me.Controls.Add(Me.btndeleteromm)
        Me.Controls.Add(Me.txtroomname)
        Me.Controls.Add(Me.lbl21txtroomname)
        Me.Controls.Add(Me.cmbroomtype)
        Me.Controls.Add(Me.lbl21cmbroomtype)
        Me.Controls.Add(Me.cmbroomstatus)
        Me.Controls.Add(Me.lbl21cmbroomstatus)
        Me.Name = "Roomname"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Roomname"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbl21cmbroomstatus As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbroomtype As System.Windows.Forms.Label
    Friend WithEvents lbl21txtroomname As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbtaxname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtnetamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtremarks As System.Windows.Forms.Label
    Friend WithEvents lbl21txtrentamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtroomidno As System.Windows.Forms.Label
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
