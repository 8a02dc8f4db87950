<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Doctorname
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
        Me.lbldoctorname = New System.Windows.Forms.Label()
        Me.txtdoctorname = New System.Windows.Forms.TextBox()
        Me.lblqualification = New System.Windows.Forms.Label()
        Me.txtqualification = New System.Windows.Forms.TextBox()
        Me.lbldoctortype = New System.Windows.Forms.Label()
        Me.cmbdoctortype = New System.Windows.Forms.ComboBox()
        Me.lblmob2 = New System.Windows.Forms.Label()
        Me.txtmob2 = New System.Windows.Forms.TextBox()
        Me.lblroomno = New System.Windows.Forms.Label()
        Me.txtroomno = New System.Windows.Forms.TextBox()
        Me.lbldoctorfee = New System.Windows.Forms.Label()
        Me.txtdoctorfee = New System.Windows.Forms.TextBox()
        Me.lblpecrntage = New System.Windows.Forms.Label()
        Me.txtpecrntage = New System.Windows.Forms.TextBox()
        Me.lblvalidedays = New System.Windows.Forms.Label()
        Me.txtvalidedays = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.cmbtypeedit = New System.Windows.Forms.ComboBox()
        Me.DataGridView1doctorname = New System.Windows.Forms.DataGridView()
        Me.SuspendLayout()
        '
        'lbldoctorname
        '
        Me.lbldoctorname.Location = New System.Drawing.Point(12, 15)
        Me.lbldoctorname.Name = "lbldoctorname"
        Me.lbldoctorname.AutoSize = True
        Me.lbldoctorname.Text = "Doctor Name"
        '
        'txtdoctorname
        '
        Me.txtdoctorname.Location = New System.Drawing.Point(150, 12)
        Me.txtdoctorname.Name = "txtdoctorname"
        Me.txtdoctorname.Size = New System.Drawing.Size(260, 20)
        Me.txtdoctorname.TabIndex = 0
        '
        'lblqualification
        '
        Me.lblqualification.Location = New System.Drawing.Point(12, 43)
        Me.lblqualification.Name = "lblqualification"
        Me.lblqualification.AutoSize = True
        Me.lblqualification.Text = "Qualification"
        Me.lblqualification.Visible = False
        '
        'txtqualification
        '
        Me.txtqualification.Location = New System.Drawing.Point(150, 40)
        Me.txtqualification.Name = "txtqualification"
        Me.txtqualification.Size = New System.Drawing.Size(260, 20)
        Me.txtqualification.TabIndex = 1
        '
        'lbldoctortype
        '
        Me.lbldoctortype.Location = New System.Drawing.Point(12, 71)
        Me.lbldoctortype.Name = "lbldoctortype"
        Me.lbldoctortype.AutoSize = True
        Me.lbldoctortype.Text = "Doctor Type"
        '
        'cmbdoctortype
        '
        Me.cmbdoctortype.Location = New System.Drawing.Point(150, 68)
        Me.cmbdoctortype.Name = "cmbdoctortype"
        Me.cmbdoctortype.Size = New System.Drawing.Size(260, 21)
        Me.cmbdoctortype.TabIndex = 2
        '
        'lblmob2
        '
        Me.lblmob2.Location = New System.Drawing.Point(12, 99)
        Me.lblmob2.Name = "lblmob2"
        Me.lblmob2.AutoSize = True
        Me.lblmob2.Text = "Mobile No"
        '
        'txtmob2
        '
        Me.txtmob2.Location = New System.Drawing.Point(150, 96)
        Me.txtmob2.Name = "txtmob2"
        Me.txtmob2.Size = New System.Drawing.Size(260, 20)
        Me.txtmob2.TabIndex = 3
        '
        'lblroomno
        '
        Me.lblroomno.Location = New System.Drawing.Point(12, 127)
        Me.lblroomno.Name = "lblroomno"
        Me.lblroomno.AutoSize = True
        Me.lblroomno.Text = "Room No"
        '
        'txtroomno
        '
        Me.txtroomno.Location = New System.Drawing.Point(150, 124)
        Me.txtroomno.Name = "txtroomno"
        Me.txtroomno.Size = New System.Drawing.Size(260, 20)
        Me.txtroomno.TabIndex = 4
        '
        'lbldoctorfee
        '
        Me.lbldoctorfee.Location = New System.Drawing.Point(12, 155)
        Me.lbldoctorfee.Name = "lbldoctorfee"
        Me.lbldoctorfee.AutoSize = True
        Me.lbldoctorfee.Text = "Doctor Fee"
        '
        'txtdoctorfee
        '
        Me.txtdoctorfee.Location = New System.Drawing.Point(150, 152)
        Me.txtdoctorfee.Name = "txtdoctorfee"
        Me.txtdoctorfee.Size = New System.Drawing.Size(260, 20)
        Me.txtdoctorfee.TabIndex = 5
        '
        'lblpecrntage
        '
        Me.lblpecrntage.Location = New System.Drawing.Point(12, 183)
        Me.lblpecrntage.Name = "lblpecrntage"
        Me.lblpecrntage.AutoSize = True
        Me.lblpecrntage.Text = "Commission %"
        '
        'txtpecrntage
        '
        Me.txtpecrntage.Location = New System.Drawing.Point(150, 180)
        Me.txtpecrntage.Name = "txtpecrntage"
        Me.txtpecrntage.Size = New System.Drawing.Size(260, 20)
        Me.txtpecrntage.TabIndex = 6
        '
        'lblvalidedays
        '
        Me.lblvalidedays.Location = New System.Drawing.Point(12, 211)
        Me.lblvalidedays.Name = "lblvalidedays"
        Me.lblvalidedays.AutoSize = True
        Me.lblvalidedays.Text = "Fee Valid Days"
        '
        'txtvalidedays
        '
        Me.txtvalidedays.Location = New System.Drawing.Point(150, 208)
        Me.txtvalidedays.Name = "txtvalidedays"
        Me.txtvalidedays.Size = New System.Drawing.Size(260, 20)
        Me.txtvalidedays.TabIndex = 7
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 236)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(90, 26)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "Save"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(108, 236)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(90, 26)
        Me.Button4.TabIndex = 9
        Me.Button4.Text = "Close"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'cmbtypeedit
        '
        Me.cmbtypeedit.Location = New System.Drawing.Point(12, 272)
        Me.cmbtypeedit.Name = "cmbtypeedit"
        Me.cmbtypeedit.Size = New System.Drawing.Size(200, 21)
        Me.cmbtypeedit.TabIndex = 10
        Me.cmbtypeedit.Visible = False
        '
        'DataGridView1doctorname
        '
        Me.DataGridView1doctorname.Location = New System.Drawing.Point(12, 272)
        Me.DataGridView1doctorname.Name = "DataGridView1doctorname"
        Me.DataGridView1doctorname.Size = New System.Drawing.Size(400, 200)
        Me.DataGridView1doctorname.TabIndex = 11
        Me.DataGridView1doctorname.AllowUserToAddRows = False
        Me.DataGridView1doctorname.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1doctorname.ColumnCount = 3
        Me.DataGridView1doctorname.Columns(0).HeaderText = "Doctor Name"
        Me.DataGridView1doctorname.Columns(1).HeaderText = "Qualification"
        Me.DataGridView1doctorname.Columns(2).HeaderText = "Mobile No"
        '
        'Doctorname
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(440, 492)
        Me.Controls.Add(Me.lbldoctorname)
        Me.Controls.Add(Me.txtdoctorname)
        Me.Controls.Add(Me.lblqualification)
        Me.Controls.Add(Me.txtqualification)
        Me.Controls.Add(Me.lbldoctortype)
        Me.Controls.Add(Me.cmbdoctortype)
        Me.Controls.Add(Me.lblmob2)
        Me.Controls.Add(Me.txtmob2)
        Me.Controls.Add(Me.lblroomno)
        Me.Controls.Add(Me.txtroomno)
        Me.Controls.Add(Me.lbldoctorfee)
        Me.Controls.Add(Me.txtdoctorfee)
        Me.Controls.Add(Me.lblpecrntage)
        Me.Controls.Add(Me.txtpecrntage)
        Me.Controls.Add(Me.lblvalidedays)
        Me.Controls.Add(Me.txtvalidedays)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.cmbtypeedit)
        Me.Controls.Add(Me.DataGridView1doctorname)
        Me.Name = "Doctorname"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Doctor Name (Ref By) Entry"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbldoctorname As System.Windows.Forms.Label
    Friend WithEvents txtdoctorname As System.Windows.Forms.TextBox
    Friend WithEvents lblqualification As System.Windows.Forms.Label
    Friend WithEvents txtqualification As System.Windows.Forms.TextBox
    Friend WithEvents lbldoctortype As System.Windows.Forms.Label
    Friend WithEvents cmbdoctortype As System.Windows.Forms.ComboBox
    Friend WithEvents lblmob2 As System.Windows.Forms.Label
    Friend WithEvents txtmob2 As System.Windows.Forms.TextBox
    Friend WithEvents lblroomno As System.Windows.Forms.Label
    Friend WithEvents txtroomno As System.Windows.Forms.TextBox
    Friend WithEvents lbldoctorfee As System.Windows.Forms.Label
    Friend WithEvents txtdoctorfee As System.Windows.Forms.TextBox
    Friend WithEvents lblpecrntage As System.Windows.Forms.Label
    Friend WithEvents txtpecrntage As System.Windows.Forms.TextBox
    Friend WithEvents lblvalidedays As System.Windows.Forms.Label
    Friend WithEvents txtvalidedays As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents cmbtypeedit As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridView1doctorname As System.Windows.Forms.DataGridView
End Class
