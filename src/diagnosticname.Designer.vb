<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class diagnosticname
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
        Me.lbldiagnosticid = New System.Windows.Forms.Label()
        Me.txtdiagnosticid = New System.Windows.Forms.TextBox()
        Me.lbldiagnosticname = New System.Windows.Forms.Label()
        Me.txtdiagnosticname = New System.Windows.Forms.TextBox()
        Me.lbldiagnosticcode = New System.Windows.Forms.Label()
        Me.txtdiagnosticcode = New System.Windows.Forms.TextBox()
        Me.lbldiagnosticgroup = New System.Windows.Forms.Label()
        Me.cmbdiagnosticgroup = New System.Windows.Forms.ComboBox()
        Me.lbldiagnosticcharge = New System.Windows.Forms.Label()
        Me.txtdiagnosticcharge = New System.Windows.Forms.TextBox()
        Me.lbltex = New System.Windows.Forms.Label()
        Me.txttex = New System.Windows.Forms.TextBox()
        Me.lblnetdiagnosticcost = New System.Windows.Forms.Label()
        Me.txtnetdiagnosticcost = New System.Windows.Forms.TextBox()
        Me.lblremarks = New System.Windows.Forms.Label()
        Me.txtremarks = New System.Windows.Forms.TextBox()
        Me.lblspldoctor = New System.Windows.Forms.Label()
        Me.txtspldoctor = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.cmbgroupedit = New System.Windows.Forms.ComboBox()
        Me.DataGridView1diagnosis = New System.Windows.Forms.DataGridView()
        Me.SuspendLayout()
        '
        'lbldiagnosticid
        '
        Me.lbldiagnosticid.Location = New System.Drawing.Point(12, 15)
        Me.lbldiagnosticid.Name = "lbldiagnosticid"
        Me.lbldiagnosticid.AutoSize = True
        Me.lbldiagnosticid.Text = "Id No"
        '
        'txtdiagnosticid
        '
        Me.txtdiagnosticid.Location = New System.Drawing.Point(150, 12)
        Me.txtdiagnosticid.Name = "txtdiagnosticid"
        Me.txtdiagnosticid.Size = New System.Drawing.Size(260, 20)
        Me.txtdiagnosticid.TabIndex = 0
        '
        'lbldiagnosticname
        '
        Me.lbldiagnosticname.Location = New System.Drawing.Point(12, 43)
        Me.lbldiagnosticname.Name = "lbldiagnosticname"
        Me.lbldiagnosticname.AutoSize = True
        Me.lbldiagnosticname.Text = "Diagnosis / Treatment Name"
        '
        'txtdiagnosticname
        '
        Me.txtdiagnosticname.Location = New System.Drawing.Point(150, 40)
        Me.txtdiagnosticname.Name = "txtdiagnosticname"
        Me.txtdiagnosticname.Size = New System.Drawing.Size(260, 20)
        Me.txtdiagnosticname.TabIndex = 1
        '
        'lbldiagnosticcode
        '
        Me.lbldiagnosticcode.Location = New System.Drawing.Point(12, 71)
        Me.lbldiagnosticcode.Name = "lbldiagnosticcode"
        Me.lbldiagnosticcode.AutoSize = True
        Me.lbldiagnosticcode.Text = "Code"
        '
        'txtdiagnosticcode
        '
        Me.txtdiagnosticcode.Location = New System.Drawing.Point(150, 68)
        Me.txtdiagnosticcode.Name = "txtdiagnosticcode"
        Me.txtdiagnosticcode.Size = New System.Drawing.Size(260, 20)
        Me.txtdiagnosticcode.TabIndex = 2
        '
        'lbldiagnosticgroup
        '
        Me.lbldiagnosticgroup.Location = New System.Drawing.Point(12, 99)
        Me.lbldiagnosticgroup.Name = "lbldiagnosticgroup"
        Me.lbldiagnosticgroup.AutoSize = True
        Me.lbldiagnosticgroup.Text = "Group"
        '
        'cmbdiagnosticgroup
        '
        Me.cmbdiagnosticgroup.Location = New System.Drawing.Point(150, 96)
        Me.cmbdiagnosticgroup.Name = "cmbdiagnosticgroup"
        Me.cmbdiagnosticgroup.Size = New System.Drawing.Size(260, 21)
        Me.cmbdiagnosticgroup.TabIndex = 3
        '
        'lbldiagnosticcharge
        '
        Me.lbldiagnosticcharge.Location = New System.Drawing.Point(12, 127)
        Me.lbldiagnosticcharge.Name = "lbldiagnosticcharge"
        Me.lbldiagnosticcharge.AutoSize = True
        Me.lbldiagnosticcharge.Text = "Charge"
        '
        'txtdiagnosticcharge
        '
        Me.txtdiagnosticcharge.Location = New System.Drawing.Point(150, 124)
        Me.txtdiagnosticcharge.Name = "txtdiagnosticcharge"
        Me.txtdiagnosticcharge.Size = New System.Drawing.Size(260, 20)
        Me.txtdiagnosticcharge.TabIndex = 4
        '
        'lbltex
        '
        Me.lbltex.Location = New System.Drawing.Point(12, 155)
        Me.lbltex.Name = "lbltex"
        Me.lbltex.AutoSize = True
        Me.lbltex.Text = "Tax"
        '
        'txttex
        '
        Me.txttex.Location = New System.Drawing.Point(150, 152)
        Me.txttex.Name = "txttex"
        Me.txttex.Size = New System.Drawing.Size(260, 20)
        Me.txttex.TabIndex = 5
        '
        'lblnetdiagnosticcost
        '
        Me.lblnetdiagnosticcost.Location = New System.Drawing.Point(12, 183)
        Me.lblnetdiagnosticcost.Name = "lblnetdiagnosticcost"
        Me.lblnetdiagnosticcost.AutoSize = True
        Me.lblnetdiagnosticcost.Text = "Net Charge"
        '
        'txtnetdiagnosticcost
        '
        Me.txtnetdiagnosticcost.Location = New System.Drawing.Point(150, 180)
        Me.txtnetdiagnosticcost.Name = "txtnetdiagnosticcost"
        Me.txtnetdiagnosticcost.Size = New System.Drawing.Size(260, 20)
        Me.txtnetdiagnosticcost.TabIndex = 6
        '
        'lblremarks
        '
        Me.lblremarks.Location = New System.Drawing.Point(12, 211)
        Me.lblremarks.Name = "lblremarks"
        Me.lblremarks.AutoSize = True
        Me.lblremarks.Text = "Remarks"
        Me.lblremarks.Visible = False
        '
        'txtremarks
        '
        Me.txtremarks.Location = New System.Drawing.Point(150, 208)
        Me.txtremarks.Name = "txtremarks"
        Me.txtremarks.Size = New System.Drawing.Size(260, 20)
        Me.txtremarks.TabIndex = 7
        '
        'lblspldoctor
        '
        Me.lblspldoctor.Location = New System.Drawing.Point(12, 239)
        Me.lblspldoctor.Name = "lblspldoctor"
        Me.lblspldoctor.AutoSize = True
        Me.lblspldoctor.Text = "Special Doctor (Yes/No)"
        '
        'txtspldoctor
        '
        Me.txtspldoctor.Location = New System.Drawing.Point(150, 236)
        Me.txtspldoctor.Name = "txtspldoctor"
        Me.txtspldoctor.Size = New System.Drawing.Size(260, 20)
        Me.txtspldoctor.TabIndex = 8
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 264)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(90, 26)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "Save"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(108, 264)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(90, 26)
        Me.Button4.TabIndex = 10
        Me.Button4.Text = "Close"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'cmbgroupedit
        '
        Me.cmbgroupedit.Location = New System.Drawing.Point(12, 300)
        Me.cmbgroupedit.Name = "cmbgroupedit"
        Me.cmbgroupedit.Size = New System.Drawing.Size(200, 21)
        Me.cmbgroupedit.TabIndex = 11
        Me.cmbgroupedit.Visible = False
        '
        'DataGridView1diagnosis
        '
        Me.DataGridView1diagnosis.Location = New System.Drawing.Point(12, 300)
        Me.DataGridView1diagnosis.Name = "DataGridView1diagnosis"
        Me.DataGridView1diagnosis.Size = New System.Drawing.Size(400, 200)
        Me.DataGridView1diagnosis.TabIndex = 12
        Me.DataGridView1diagnosis.AllowUserToAddRows = False
        Me.DataGridView1diagnosis.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1diagnosis.ColumnCount = 4
        Me.DataGridView1diagnosis.Columns(0).HeaderText = "Id No"
        Me.DataGridView1diagnosis.Columns(1).HeaderText = "Name"
        Me.DataGridView1diagnosis.Columns(2).HeaderText = "Group"
        Me.DataGridView1diagnosis.Columns(3).HeaderText = "Net Charge"
        '
        'diagnosticname
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(440, 520)
        Me.Controls.Add(Me.lbldiagnosticid)
        Me.Controls.Add(Me.txtdiagnosticid)
        Me.Controls.Add(Me.lbldiagnosticname)
        Me.Controls.Add(Me.txtdiagnosticname)
        Me.Controls.Add(Me.lbldiagnosticcode)
        Me.Controls.Add(Me.txtdiagnosticcode)
        Me.Controls.Add(Me.lbldiagnosticgroup)
        Me.Controls.Add(Me.cmbdiagnosticgroup)
        Me.Controls.Add(Me.lbldiagnosticcharge)
        Me.Controls.Add(Me.txtdiagnosticcharge)
        Me.Controls.Add(Me.lbltex)
        Me.Controls.Add(Me.txttex)
        Me.Controls.Add(Me.lblnetdiagnosticcost)
        Me.Controls.Add(Me.txtnetdiagnosticcost)
        Me.Controls.Add(Me.lblremarks)
        Me.Controls.Add(Me.txtremarks)
        Me.Controls.Add(Me.lblspldoctor)
        Me.Controls.Add(Me.txtspldoctor)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.cmbgroupedit)
        Me.Controls.Add(Me.DataGridView1diagnosis)
        Me.Name = "diagnosticname"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Diagnosis / Treatment Name Entry"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbldiagnosticid As System.Windows.Forms.Label
    Friend WithEvents txtdiagnosticid As System.Windows.Forms.TextBox
    Friend WithEvents lbldiagnosticname As System.Windows.Forms.Label
    Friend WithEvents txtdiagnosticname As System.Windows.Forms.TextBox
    Friend WithEvents lbldiagnosticcode As System.Windows.Forms.Label
    Friend WithEvents txtdiagnosticcode As System.Windows.Forms.TextBox
    Friend WithEvents lbldiagnosticgroup As System.Windows.Forms.Label
    Friend WithEvents cmbdiagnosticgroup As System.Windows.Forms.ComboBox
    Friend WithEvents lbldiagnosticcharge As System.Windows.Forms.Label
    Friend WithEvents txtdiagnosticcharge As System.Windows.Forms.TextBox
    Friend WithEvents lbltex As System.Windows.Forms.Label
    Friend WithEvents txttex As System.Windows.Forms.TextBox
    Friend WithEvents lblnetdiagnosticcost As System.Windows.Forms.Label
    Friend WithEvents txtnetdiagnosticcost As System.Windows.Forms.TextBox
    Friend WithEvents lblremarks As System.Windows.Forms.Label
    Friend WithEvents txtremarks As System.Windows.Forms.TextBox
    Friend WithEvents lblspldoctor As System.Windows.Forms.Label
    Friend WithEvents txtspldoctor As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents cmbgroupedit As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridView1diagnosis As System.Windows.Forms.DataGridView
End Class
