Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class birthcertificateprintview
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
        Me.components = New System.ComponentModel.Container()
        Me.Tortanix1DataSet = New tortanix.tortanix1DataSet()
        Me.ReportaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportaTableAdapter = New tortanix.tortanix1DataSetTableAdapters.reportaTableAdapter()
        Me.TableAdapterManager = New tortanix.tortanix1DataSetTableAdapters.TableAdapterManager()
        Me.CrystalReportViewer1 = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.birthcertificatecrystal1 = New tortanix.birthcertificatecrystal()
        CType(Me.Tortanix1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Tortanix1DataSet
        '
        Me.Tortanix1DataSet.DataSetName = "tortanix1DataSet"
        Me.Tortanix1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportaBindingSource
        '
        Me.ReportaBindingSource.DataMember = "reporta"
        Me.ReportaBindingSource.DataSource = Me.Tortanix1DataSet
        '
        'ReportaTableAdapter
        '
        Me.ReportaTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.reportaTableAdapter = Me.ReportaTableAdapter
        Me.TableAdapterManager.UpdateOrder = tortanix.tortanix1DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'CrystalReportViewer1
        '
        Me.CrystalReportViewer1.ActiveViewIndex = 0
        Me.CrystalReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CrystalReportViewer1.DisplayGroupTree = False
        Me.CrystalReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CrystalReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.CrystalReportViewer1.Name = "CrystalReportViewer1"
        Me.CrystalReportViewer1.ReportSource = Me.birthcertificatecrystal1
        Me.CrystalReportViewer1.Size = New System.Drawing.Size(1366, 655)
        Me.CrystalReportViewer1.TabIndex = 0
        '
        'birthcertificateprintview
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1366, 655)
        Me.Controls.Add(Me.CrystalReportViewer1)
        Me.Name = "birthcertificateprintview"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "birthcertificateprintview"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Tortanix1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Tortanix1DataSet As tortanix.tortanix1DataSet
    Friend WithEvents ReportaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ReportaTableAdapter As tortanix.tortanix1DataSetTableAdapters.reportaTableAdapter
    Friend WithEvents TableAdapterManager As tortanix.tortanix1DataSetTableAdapters.TableAdapterManager
    Friend WithEvents CrystalReportViewer1 As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents birthcertificatecrystal1 As tortanix.birthcertificatecrystal
End Class
