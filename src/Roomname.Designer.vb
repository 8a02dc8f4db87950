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
        Me.lblroomidno = New System.Windows.Forms.Label()
        Me.txtroomidno = New System.Windows.Forms.TextBox()
        Me.lblroomname = New System.Windows.Forms.Label()
        Me.txtroomname = New System.Windows.Forms.TextBox()
        Me.lblroomtype = New System.Windows.Forms.Label()
        Me.cmbroomtype = New System.Windows.Forms.ComboBox()
        Me.lblrentamt = New System.Windows.Forms.Label()
        Me.txtrentamt = New System.Windows.Forms.TextBox()
        Me.lbltaxname = New System.Windows.Forms.Label()
        Me.cmbtaxname = New System.Windows.Forms.ComboBox()
        Me.lblnetamt = New System.Windows.Forms.Label()
        Me.txtnetamt = New System.Windows.Forms.TextBox()
        Me.lblremarks = New System.Windows.Forms.Label()
        Me.txtremarks = New System.Windows.Forms.TextBox()
        Me.lblroomstatus = New System.Windows.Forms.Label()
        Me.cmbroomstatus = New System.Windows.Forms.ComboBox()
        Me.btndoneroom = New System.Windows.Forms.Button()
        Me.btneditroom = New System.Windows.Forms.Button()
        Me.btndeleteromm = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblroomidno
        '
        Me.lblroomidno.Location = New System.Drawing.Point(12, 15)
        Me.lblroomidno.Name = "lblroomidno"
        Me.lblroomidno.AutoSize = True
        Me.lblroomidno.Text = "Room Id No"
        '
        'txtroomidno
        '
        Me.txtroomidno.Location = New System.Drawing.Point(150, 12)
        Me.txtroomidno.Name = "txtroomidno"
        Me.txtroomidno.Size = New System.Drawing.Size(260, 20)
        Me.txtroomidno.TabIndex = 0
        '
        'lblroomname
        '
        Me.lblroomname.Location = New System.Drawing.Point(12, 43)
        Me.lblroomname.Name = "lblroomname"
        Me.lblroomname.AutoSize = True
        Me.lblroomname.Text = "Room / Bed Name"
        '
        'txtroomname
        '
        Me.txtroomname.Location = New System.Drawing.Point(150, 40)
        Me.txtroomname.Name = "txtroomname"
        Me.txtroomname.Size = New System.Drawing.Size(260, 20)
        Me.txtroomname.TabIndex = 1
        '
        'lblroomtype
        '
        Me.lblroomtype.Location = New System.Drawing.Point(12, 71)
        Me.lblroomtype.Name = "lblroomtype"
        Me.lblroomtype.AutoSize = True
        Me.lblroomtype.Text = "Room Type"
        '
        'cmbroomtype
        '
        Me.cmbroomtype.Location = New System.Drawing.Point(150, 68)
        Me.cmbroomtype.Name = "cmbroomtype"
        Me.cmbroomtype.Size = New System.Drawing.Size(260, 21)
        Me.cmbroomtype.TabIndex = 2
        '
        'lblrentamt
        '
        Me.lblrentamt.Location = New System.Drawing.Point(12, 99)
        Me.lblrentamt.Name = "lblrentamt"
        Me.lblrentamt.AutoSize = True
        Me.lblrentamt.Text = "Rent Amount"
        '
        'txtrentamt
        '
        Me.txtrentamt.Location = New System.Drawing.Point(150, 96)
        Me.txtrentamt.Name = "txtrentamt"
        Me.txtrentamt.Size = New System.Drawing.Size(260, 20)
        Me.txtrentamt.TabIndex = 3
        '
        'lbltaxname
        '
        Me.lbltaxname.Location = New System.Drawing.Point(12, 127)
        Me.lbltaxname.Name = "lbltaxname"
        Me.lbltaxname.AutoSize = True
        Me.lbltaxname.Text = "Tax Name"
        '
        'cmbtaxname
        '
        Me.cmbtaxname.Location = New System.Drawing.Point(150, 124)
        Me.cmbtaxname.Name = "cmbtaxname"
        Me.cmbtaxname.Size = New System.Drawing.Size(260, 21)
        Me.cmbtaxname.TabIndex = 4
        '
        'lblnetamt
        '
        Me.lblnetamt.Location = New System.Drawing.Point(12, 155)
        Me.lblnetamt.Name = "lblnetamt"
        Me.lblnetamt.AutoSize = True
        Me.lblnetamt.Text = "Net Amount (per day)"
        '
        'txtnetamt
        '
        Me.txtnetamt.Location = New System.Drawing.Point(150, 152)
        Me.txtnetamt.Name = "txtnetamt"
        Me.txtnetamt.Size = New System.Drawing.Size(260, 20)
        Me.txtnetamt.TabIndex = 5
        '
        'lblremarks
        '
        Me.lblremarks.Location = New System.Drawing.Point(12, 183)
        Me.lblremarks.Name = "lblremarks"
        Me.lblremarks.AutoSize = True
        Me.lblremarks.Text = "Remarks"
        Me.lblremarks.Visible = False
        '
        'txtremarks
        '
        Me.txtremarks.Location = New System.Drawing.Point(150, 180)
        Me.txtremarks.Name = "txtremarks"
        Me.txtremarks.Size = New System.Drawing.Size(260, 20)
        Me.txtremarks.TabIndex = 6
        '
        'lblroomstatus
        '
        Me.lblroomstatus.Location = New System.Drawing.Point(12, 211)
        Me.lblroomstatus.Name = "lblroomstatus"
        Me.lblroomstatus.AutoSize = True
        Me.lblroomstatus.Text = "Booked (Y/N)"
        '
        'cmbroomstatus
        '
        Me.cmbroomstatus.Location = New System.Drawing.Point(150, 208)
        Me.cmbroomstatus.Name = "cmbroomstatus"
        Me.cmbroomstatus.Size = New System.Drawing.Size(260, 21)
        Me.cmbroomstatus.TabIndex = 7
        '
        'btndoneroom
        '
        Me.btndoneroom.Location = New System.Drawing.Point(12, 236)
        Me.btndoneroom.Name = "btndoneroom"
        Me.btndoneroom.Size = New System.Drawing.Size(90, 26)
        Me.btndoneroom.TabIndex = 8
        Me.btndoneroom.Text = "Save"
        Me.btndoneroom.UseVisualStyleBackColor = True
        '
        'btneditroom
        '
        Me.btneditroom.Location = New System.Drawing.Point(108, 236)
        Me.btneditroom.Name = "btneditroom"
        Me.btneditroom.Size = New System.Drawing.Size(90, 26)
        Me.btneditroom.TabIndex = 9
        Me.btneditroom.Text = "Update"
        Me.btneditroom.UseVisualStyleBackColor = True
        '
        'btndeleteromm
        '
        Me.btndeleteromm.Location = New System.Drawing.Point(204, 236)
        Me.btndeleteromm.Name = "btndeleteromm"
        Me.btndeleteromm.Size = New System.Drawing.Size(90, 26)
        Me.btndeleteromm.TabIndex = 10
        Me.btndeleteromm.Text = "Delete"
        Me.btndeleteromm.UseVisualStyleBackColor = True
        '
        'Roomname
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(440, 282)
        Me.Controls.Add(Me.lblroomidno)
        Me.Controls.Add(Me.txtroomidno)
        Me.Controls.Add(Me.lblroomname)
        Me.Controls.Add(Me.txtroomname)
        Me.Controls.Add(Me.lblroomtype)
        Me.Controls.Add(Me.cmbroomtype)
        Me.Controls.Add(Me.lblrentamt)
        Me.Controls.Add(Me.txtrentamt)
        Me.Controls.Add(Me.lbltaxname)
        Me.Controls.Add(Me.cmbtaxname)
        Me.Controls.Add(Me.lblnetamt)
        Me.Controls.Add(Me.txtnetamt)
        Me.Controls.Add(Me.lblremarks)
        Me.Controls.Add(Me.txtremarks)
        Me.Controls.Add(Me.lblroomstatus)
        Me.Controls.Add(Me.cmbroomstatus)
        Me.Controls.Add(Me.btndoneroom)
        Me.Controls.Add(Me.btneditroom)
        Me.Controls.Add(Me.btndeleteromm)
        Me.Name = "Roomname"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Room / Bed Name Entry"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblroomidno As System.Windows.Forms.Label
    Friend WithEvents txtroomidno As System.Windows.Forms.TextBox
    Friend WithEvents lblroomname As System.Windows.Forms.Label
    Friend WithEvents txtroomname As System.Windows.Forms.TextBox
    Friend WithEvents lblroomtype As System.Windows.Forms.Label
    Friend WithEvents cmbroomtype As System.Windows.Forms.ComboBox
    Friend WithEvents lblrentamt As System.Windows.Forms.Label
    Friend WithEvents txtrentamt As System.Windows.Forms.TextBox
    Friend WithEvents lbltaxname As System.Windows.Forms.Label
    Friend WithEvents cmbtaxname As System.Windows.Forms.ComboBox
    Friend WithEvents lblnetamt As System.Windows.Forms.Label
    Friend WithEvents txtnetamt As System.Windows.Forms.TextBox
    Friend WithEvents lblremarks As System.Windows.Forms.Label
    Friend WithEvents txtremarks As System.Windows.Forms.TextBox
    Friend WithEvents lblroomstatus As System.Windows.Forms.Label
    Friend WithEvents cmbroomstatus As System.Windows.Forms.ComboBox
    Friend WithEvents btndoneroom As System.Windows.Forms.Button
    Friend WithEvents btneditroom As System.Windows.Forms.Button
    Friend WithEvents btndeleteromm As System.Windows.Forms.Button
End Class
