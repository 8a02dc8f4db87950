<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class invoicebillformat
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
        Me.cmbtype = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbtype = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.lbl21ComboBox1 = New System.Windows.Forms.Label()
        Me.lbl21TextBox1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lbl21cmbtype
        '
        Me.lbl21cmbtype.AutoSize = True
        Me.lbl21cmbtype.Location = New System.Drawing.Point(12, 13)
        Me.lbl21cmbtype.Name = "lbl21cmbtype"
        Me.lbl21cmbtype.Text = "Type"
        '
        'cmbtype
        '
        Me.cmbtype.Items.AddRange(New Object() {"REG", "PATHO", "IPDSERVICE", "SALE RETAIL", "Sale Report(R)", "POSBILL", "VACCINE"})
        Me.cmbtype.Location = New System.Drawing.Point(12, 27)
        Me.cmbtype.Name = "cmbtype"
        Me.cmbtype.Size = New System.Drawing.Size(240, 21)
        Me.cmbtype.TabIndex = 0
        '
        'lbl21ComboBox1
        '
        Me.lbl21ComboBox1.AutoSize = True
        Me.lbl21ComboBox1.Location = New System.Drawing.Point(272, 13)
        Me.lbl21ComboBox1.Name = "lbl21ComboBox1"
        Me.lbl21ComboBox1.Text = "Saved Formats"
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(272, 27)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(240, 21)
        Me.ComboBox1.TabIndex = 1
        '
        'lbl21TextBox1
        '
        Me.lbl21TextBox1.AutoSize = True
        Me.lbl21TextBox1.Location = New System.Drawing.Point(532, 13)
        Me.lbl21TextBox1.Name = "lbl21TextBox1"
        Me.lbl21TextBox1.Text = "Format Name"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(532, 27)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(240, 20)
        Me.TextBox1.TabIndex = 2
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(532, 60)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(240, 28)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Save"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'invoicebillformat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 135)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.lbl21TextBox1)
        Me.Controls.Add(Me.lbl21ComboBox1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.cmbtype)
        Me.Controls.Add(Me.lbl21cmbtype)
        Me.Name = "invoicebillformat"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Invoice Bill Format"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbl21cmbtype As System.Windows.Forms.Label
    Friend WithEvents cmbtype As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents lbl21ComboBox1 As System.Windows.Forms.Label
    Friend WithEvents lbl21TextBox1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
