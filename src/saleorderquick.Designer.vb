<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class saleorderquick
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
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.txtmobno = New System.Windows.Forms.TextBox()
        Me.txtaddress1 = New System.Windows.Forms.TextBox()
        Me.txtitemname = New System.Windows.Forms.TextBox()
        Me.txtsuppliername = New System.Windows.Forms.TextBox()
        Me.txtorderqty = New System.Windows.Forms.TextBox()
        Me.txtremarks = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(10, 10)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(465, 22)
        Me.txtname.TabIndex = 0
        '
        'txtmobno
        '
        Me.txtmobno.Location = New System.Drawing.Point(10, 40)
        Me.txtmobno.Name = "txtmobno"
        Me.txtmobno.Size = New System.Drawing.Size(230, 22)
        Me.txtmobno.TabIndex = 1
        '
        'txtaddress1
        '
        Me.txtaddress1.Location = New System.Drawing.Point(245, 40)
        Me.txtaddress1.Name = "txtaddress1"
        Me.txtaddress1.Size = New System.Drawing.Size(230, 22)
        Me.txtaddress1.TabIndex = 2
        '
        'txtitemname
        '
        Me.txtitemname.Location = New System.Drawing.Point(10, 70)
        Me.txtitemname.Name = "txtitemname"
        Me.txtitemname.Size = New System.Drawing.Size(150, 22)
        Me.txtitemname.TabIndex = 3
        '
        'txtsuppliername
        '
        Me.txtsuppliername.Location = New System.Drawing.Point(165, 70)
        Me.txtsuppliername.Name = "txtsuppliername"
        Me.txtsuppliername.Size = New System.Drawing.Size(150, 22)
        Me.txtsuppliername.TabIndex = 4
        '
        'txtorderqty
        '
        Me.txtorderqty.Location = New System.Drawing.Point(320, 70)
        Me.txtorderqty.Name = "txtorderqty"
        Me.txtorderqty.Size = New System.Drawing.Size(70, 22)
        Me.txtorderqty.TabIndex = 5
        '
        'txtremarks
        '
        Me.txtremarks.Location = New System.Drawing.Point(10, 310)
        Me.txtremarks.Name = "txtremarks"
        Me.txtremarks.Size = New System.Drawing.Size(465, 22)
        Me.txtremarks.TabIndex = 6
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnCount = 3
        Me.DataGridView1.Location = New System.Drawing.Point(10, 100)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(465, 200)
        Me.DataGridView1.TabIndex = 7
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(10, 340)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(150, 22)
        Me.DateTimePicker1.TabIndex = 8
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(375, 340)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 25)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "Save"
        '
        'saleorderquick
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(500, 380)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.txtremarks)
        Me.Controls.Add(Me.txtorderqty)
        Me.Controls.Add(Me.txtsuppliername)
        Me.Controls.Add(Me.txtitemname)
        Me.Controls.Add(Me.txtaddress1)
        Me.Controls.Add(Me.txtmobno)
        Me.Controls.Add(Me.txtname)
        Me.Name = "saleorderquick"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "saleorderquick"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    Friend WithEvents txtmobno As System.Windows.Forms.TextBox
    Friend WithEvents txtaddress1 As System.Windows.Forms.TextBox
    Friend WithEvents txtitemname As System.Windows.Forms.TextBox
    Friend WithEvents txtsuppliername As System.Windows.Forms.TextBox
    Friend WithEvents txtorderqty As System.Windows.Forms.TextBox
    Friend WithEvents txtremarks As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
