<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class pathoparameterdetails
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
        Me.lbllbltestidno = New System.Windows.Forms.Label()
        Me.lbltestidno = New System.Windows.Forms.Label()
        Me.lblTextBox12 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.lblnormalvalue = New System.Windows.Forms.Label()
        Me.txtnormalvalue = New System.Windows.Forms.TextBox()
        Me.lbllowervalue = New System.Windows.Forms.Label()
        Me.txtlowervalue = New System.Windows.Forms.TextBox()
        Me.lbluppervalue = New System.Windows.Forms.Label()
        Me.txtuppervalue = New System.Windows.Forms.TextBox()
        Me.lblunit = New System.Windows.Forms.Label()
        Me.txtunit = New System.Windows.Forms.TextBox()
        Me.lblascno = New System.Windows.Forms.Label()
        Me.txtascno = New System.Windows.Forms.TextBox()
        Me.lblparameter2print = New System.Windows.Forms.Label()
        Me.txtparameter2print = New System.Windows.Forms.TextBox()
        Me.lblremarks = New System.Windows.Forms.Label()
        Me.txtremarks = New System.Windows.Forms.TextBox()
        Me.lblremarks2 = New System.Windows.Forms.Label()
        Me.txtremarks2 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.DataGridView1parameter = New System.Windows.Forms.DataGridView()
        Me.SuspendLayout()
        '
        'lbllbltestidno
        '
        Me.lbllbltestidno.Location = New System.Drawing.Point(12, 15)
        Me.lbllbltestidno.Name = "lbllbltestidno"
        Me.lbllbltestidno.AutoSize = True
        Me.lbllbltestidno.Text = "Test Id No"
        '
        'lbltestidno
        '
        Me.lbltestidno.Location = New System.Drawing.Point(150, 12)
        Me.lbltestidno.Name = "lbltestidno"
        Me.lbltestidno.AutoSize = True
        '
        'lblTextBox12
        '
        Me.lblTextBox12.Location = New System.Drawing.Point(12, 43)
        Me.lblTextBox12.Name = "lblTextBox12"
        Me.lblTextBox12.AutoSize = True
        Me.lblTextBox12.Text = "Parameter Name"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(150, 40)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(260, 20)
        Me.TextBox12.TabIndex = 0
        '
        'lblnormalvalue
        '
        Me.lblnormalvalue.Location = New System.Drawing.Point(12, 71)
        Me.lblnormalvalue.Name = "lblnormalvalue"
        Me.lblnormalvalue.AutoSize = True
        Me.lblnormalvalue.Text = "Normal Range (report text)"
        '
        'txtnormalvalue
        '
        Me.txtnormalvalue.Location = New System.Drawing.Point(150, 68)
        Me.txtnormalvalue.Name = "txtnormalvalue"
        Me.txtnormalvalue.Size = New System.Drawing.Size(260, 20)
        Me.txtnormalvalue.TabIndex = 1
        '
        'lbllowervalue
        '
        Me.lbllowervalue.Location = New System.Drawing.Point(12, 99)
        Me.lbllowervalue.Name = "lbllowervalue"
        Me.lbllowervalue.AutoSize = True
        Me.lbllowervalue.Text = "Lower Value"
        '
        'txtlowervalue
        '
        Me.txtlowervalue.Location = New System.Drawing.Point(150, 96)
        Me.txtlowervalue.Name = "txtlowervalue"
        Me.txtlowervalue.Size = New System.Drawing.Size(260, 20)
        Me.txtlowervalue.TabIndex = 2
        '
        'lbluppervalue
        '
        Me.lbluppervalue.Location = New System.Drawing.Point(12, 127)
        Me.lbluppervalue.Name = "lbluppervalue"
        Me.lbluppervalue.AutoSize = True
        Me.lbluppervalue.Text = "Upper Value"
        '
        'txtuppervalue
        '
        Me.txtuppervalue.Location = New System.Drawing.Point(150, 124)
        Me.txtuppervalue.Name = "txtuppervalue"
        Me.txtuppervalue.Size = New System.Drawing.Size(260, 20)
        Me.txtuppervalue.TabIndex = 3
        '
        'lblunit
        '
        Me.lblunit.Location = New System.Drawing.Point(12, 155)
        Me.lblunit.Name = "lblunit"
        Me.lblunit.AutoSize = True
        Me.lblunit.Text = "Unit"
        Me.lblunit.Visible = False
        '
        'txtunit
        '
        Me.txtunit.Location = New System.Drawing.Point(150, 152)
        Me.txtunit.Name = "txtunit"
        Me.txtunit.Size = New System.Drawing.Size(260, 20)
        Me.txtunit.TabIndex = 4
        '
        'lblascno
        '
        Me.lblascno.Location = New System.Drawing.Point(12, 183)
        Me.lblascno.Name = "lblascno"
        Me.lblascno.AutoSize = True
        Me.lblascno.Text = "Order No"
        '
        'txtascno
        '
        Me.txtascno.Location = New System.Drawing.Point(150, 180)
        Me.txtascno.Name = "txtascno"
        Me.txtascno.Size = New System.Drawing.Size(260, 20)
        Me.txtascno.TabIndex = 5
        '
        'lblparameter2print
        '
        Me.lblparameter2print.Location = New System.Drawing.Point(12, 211)
        Me.lblparameter2print.Name = "lblparameter2print"
        Me.lblparameter2print.AutoSize = True
        Me.lblparameter2print.Text = "Print Name"
        '
        'txtparameter2print
        '
        Me.txtparameter2print.Location = New System.Drawing.Point(150, 208)
        Me.txtparameter2print.Name = "txtparameter2print"
        Me.txtparameter2print.Size = New System.Drawing.Size(260, 20)
        Me.txtparameter2print.TabIndex = 6
        '
        'lblremarks
        '
        Me.lblremarks.Location = New System.Drawing.Point(12, 239)
        Me.lblremarks.Name = "lblremarks"
        Me.lblremarks.AutoSize = True
        Me.lblremarks.Text = "Method"
        '
        'txtremarks
        '
        Me.txtremarks.Location = New System.Drawing.Point(150, 236)
        Me.txtremarks.Name = "txtremarks"
        Me.txtremarks.Size = New System.Drawing.Size(260, 20)
        Me.txtremarks.TabIndex = 7
        '
        'lblremarks2
        '
        Me.lblremarks2.Location = New System.Drawing.Point(12, 267)
        Me.lblremarks2.Name = "lblremarks2"
        Me.lblremarks2.AutoSize = True
        Me.lblremarks2.Text = "Rate"
        '
        'txtremarks2
        '
        Me.txtremarks2.Location = New System.Drawing.Point(150, 264)
        Me.txtremarks2.Name = "txtremarks2"
        Me.txtremarks2.Size = New System.Drawing.Size(260, 20)
        Me.txtremarks2.TabIndex = 8
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 292)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(90, 26)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "Save"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(108, 292)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(90, 26)
        Me.Button2.TabIndex = 10
        Me.Button2.Text = "Close"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'DataGridView1parameter
        '
        Me.DataGridView1parameter.Location = New System.Drawing.Point(12, 328)
        Me.DataGridView1parameter.Name = "DataGridView1parameter"
        Me.DataGridView1parameter.Size = New System.Drawing.Size(400, 180)
        Me.DataGridView1parameter.TabIndex = 11
        Me.DataGridView1parameter.AllowUserToAddRows = False
        Me.DataGridView1parameter.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1parameter.ColumnCount = 4
        Me.DataGridView1parameter.Columns(0).HeaderText = "Parameter"
        Me.DataGridView1parameter.Columns(1).HeaderText = "Normal Range"
        Me.DataGridView1parameter.Columns(2).HeaderText = "Unit"
        Me.DataGridView1parameter.Columns(3).HeaderText = "Order No"
        '
        'pathoparameterdetails
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(440, 528)
        Me.Controls.Add(Me.lbllbltestidno)
        Me.Controls.Add(Me.lbltestidno)
        Me.Controls.Add(Me.lblTextBox12)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.lblnormalvalue)
        Me.Controls.Add(Me.txtnormalvalue)
        Me.Controls.Add(Me.lbllowervalue)
        Me.Controls.Add(Me.txtlowervalue)
        Me.Controls.Add(Me.lbluppervalue)
        Me.Controls.Add(Me.txtuppervalue)
        Me.Controls.Add(Me.lblunit)
        Me.Controls.Add(Me.txtunit)
        Me.Controls.Add(Me.lblascno)
        Me.Controls.Add(Me.txtascno)
        Me.Controls.Add(Me.lblparameter2print)
        Me.Controls.Add(Me.txtparameter2print)
        Me.Controls.Add(Me.lblremarks)
        Me.Controls.Add(Me.txtremarks)
        Me.Controls.Add(Me.lblremarks2)
        Me.Controls.Add(Me.txtremarks2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.DataGridView1parameter)
        Me.Name = "pathoparameterdetails"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Test Parameters And Normal Ranges"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbllbltestidno As System.Windows.Forms.Label
    Friend WithEvents lbltestidno As System.Windows.Forms.Label
    Friend WithEvents lblTextBox12 As System.Windows.Forms.Label
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents lblnormalvalue As System.Windows.Forms.Label
    Friend WithEvents txtnormalvalue As System.Windows.Forms.TextBox
    Friend WithEvents lbllowervalue As System.Windows.Forms.Label
    Friend WithEvents txtlowervalue As System.Windows.Forms.TextBox
    Friend WithEvents lbluppervalue As System.Windows.Forms.Label
    Friend WithEvents txtuppervalue As System.Windows.Forms.TextBox
    Friend WithEvents lblunit As System.Windows.Forms.Label
    Friend WithEvents txtunit As System.Windows.Forms.TextBox
    Friend WithEvents lblascno As System.Windows.Forms.Label
    Friend WithEvents txtascno As System.Windows.Forms.TextBox
    Friend WithEvents lblparameter2print As System.Windows.Forms.Label
    Friend WithEvents txtparameter2print As System.Windows.Forms.TextBox
    Friend WithEvents lblremarks As System.Windows.Forms.Label
    Friend WithEvents txtremarks As System.Windows.Forms.TextBox
    Friend WithEvents lblremarks2 As System.Windows.Forms.Label
    Friend WithEvents txtremarks2 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1parameter As System.Windows.Forms.DataGridView
End Class
