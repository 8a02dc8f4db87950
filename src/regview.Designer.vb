<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class regview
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
        Me.lblprintsetup = New System.Windows.Forms.Label()
        Me.btnopdupdate = New System.Windows.Forms.Button()
        Me.btnopdnew = New System.Windows.Forms.Button()
        Me.lblopdbillno = New System.Windows.Forms.Label()
        Me.lblpatientno = New System.Windows.Forms.Label()
        Me.lblregnoopd = New System.Windows.Forms.Label()
        Me.CrystalReportViewer1 = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.SuspendLayout()
        '
        'lblprintsetup
        '
        Me.lblprintsetup.AutoSize = True
        Me.lblprintsetup.Location = New System.Drawing.Point(12, 12)
        Me.lblprintsetup.Name = "lblprintsetup"
        Me.lblprintsetup.Size = New System.Drawing.Size(60, 13)
        Me.lblprintsetup.TabIndex = 0
        Me.lblprintsetup.Text = ""
        '
        'btnopdupdate
        '
        Me.btnopdupdate.Location = New System.Drawing.Point(272, 12)
        Me.btnopdupdate.Name = "btnopdupdate"
        Me.btnopdupdate.Size = New System.Drawing.Size(100, 23)
        Me.btnopdupdate.TabIndex = 1
        Me.btnopdupdate.Text = ""
        Me.btnopdupdate.Visible = False
        Me.btnopdupdate.UseVisualStyleBackColor = True
        '
        'btnopdnew
        '
        Me.btnopdnew.Location = New System.Drawing.Point(532, 12)
        Me.btnopdnew.Name = "btnopdnew"
        Me.btnopdnew.Size = New System.Drawing.Size(100, 23)
        Me.btnopdnew.TabIndex = 2
        Me.btnopdnew.Text = "btnopdnew"
        Me.btnopdnew.Visible = False
        Me.btnopdnew.UseVisualStyleBackColor = True
        '
        'lblopdbillno
        '
        Me.lblopdbillno.AutoSize = True
        Me.lblopdbillno.Location = New System.Drawing.Point(12, 44)
        Me.lblopdbillno.Name = "lblopdbillno"
        Me.lblopdbillno.Size = New System.Drawing.Size(60, 13)
        Me.lblopdbillno.TabIndex = 3
        Me.lblopdbillno.Text = ""
        '
        'lblpatientno
        '
        Me.lblpatientno.AutoSize = True
        Me.lblpatientno.Location = New System.Drawing.Point(272, 44)
        Me.lblpatientno.Name = "lblpatientno"
        Me.lblpatientno.Size = New System.Drawing.Size(60, 13)
        Me.lblpatientno.TabIndex = 4
        Me.lblpatientno.Text = ""
        '
        'lblregnoopd
        '
        Me.lblregnoopd.AutoSize = True
        Me.lblregnoopd.Location = New System.Drawing.Point(532, 44)
        Me.lblregnoopd.Name = "lblregnoopd"
        Me.lblregnoopd.Size = New System.Drawing.Size(60, 13)
        Me.lblregnoopd.TabIndex = 5
        Me.lblregnoopd.Text = ""
        '
        'CrystalReportViewer1
        '
        Me.CrystalReportViewer1.ActiveViewIndex = -1
        Me.CrystalReportViewer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CrystalReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CrystalReportViewer1.DisplayGroupTree = False
        Me.CrystalReportViewer1.Location = New System.Drawing.Point(0, 70)
        Me.CrystalReportViewer1.Name = "CrystalReportViewer1"
        Me.CrystalReportViewer1.SelectionFormula = ""
        Me.CrystalReportViewer1.Size = New System.Drawing.Size(800, 530)
        Me.CrystalReportViewer1.TabIndex = 6
        Me.CrystalReportViewer1.ViewTimeSelectionFormula = ""
        '
        'regview
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.CrystalReportViewer1)
        Me.Controls.Add(Me.lblregnoopd)
        Me.Controls.Add(Me.lblpatientno)
        Me.Controls.Add(Me.lblopdbillno)
        Me.Controls.Add(Me.btnopdnew)
        Me.Controls.Add(Me.btnopdupdate)
        Me.Controls.Add(Me.lblprintsetup)
        Me.Name = "regview"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "regview"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblprintsetup As System.Windows.Forms.Label
    Friend WithEvents btnopdupdate As System.Windows.Forms.Button
    Friend WithEvents btnopdnew As System.Windows.Forms.Button
    Friend WithEvents lblopdbillno As System.Windows.Forms.Label
    Friend WithEvents lblpatientno As System.Windows.Forms.Label
    Friend WithEvents lblregnoopd As System.Windows.Forms.Label
    Friend WithEvents CrystalReportViewer1 As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
