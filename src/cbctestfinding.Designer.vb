<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cbctestfinding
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbl1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtname1 = New System.Windows.Forms.TextBox()
        Me.txtname2 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lbl2 = New System.Windows.Forms.Label()
        Me.txtname3 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lbl3 = New System.Windows.Forms.Label()
        Me.txtname4 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lbl4 = New System.Windows.Forms.Label()
        Me.txtname5 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lbl5 = New System.Windows.Forms.Label()
        Me.txtname6 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lbl6 = New System.Windows.Forms.Label()
        Me.txtname12 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lbl12 = New System.Windows.Forms.Label()
        Me.txtname11 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lbl11 = New System.Windows.Forms.Label()
        Me.txtname10 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lbl10 = New System.Windows.Forms.Label()
        Me.txtname9 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lbl9 = New System.Windows.Forms.Label()
        Me.txtname8 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.lbl8 = New System.Windows.Forms.Label()
        Me.txtname7 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.lbl7 = New System.Windows.Forms.Label()
        Me.txtname24 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.lbl24 = New System.Windows.Forms.Label()
        Me.txtname23 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.lbl23 = New System.Windows.Forms.Label()
        Me.txtname22 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.lbl22 = New System.Windows.Forms.Label()
        Me.txtname21 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.lbl21 = New System.Windows.Forms.Label()
        Me.txtname20 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.lbl20 = New System.Windows.Forms.Label()
        Me.txtname19 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.lbl19 = New System.Windows.Forms.Label()
        Me.txtname18 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.lbl18 = New System.Windows.Forms.Label()
        Me.txtname17 = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.lbl17 = New System.Windows.Forms.Label()
        Me.txtname16 = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.lbl16 = New System.Windows.Forms.Label()
        Me.txtname15 = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.lbl15 = New System.Windows.Forms.Label()
        Me.txtname14 = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.lbl14 = New System.Windows.Forms.Label()
        Me.txtname13 = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.lbl13 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(331, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(179, 20)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "HAEMOGRAM (CBC)"
        '
        'lbl1
        '
        Me.lbl1.AutoSize = True
        Me.lbl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1.Location = New System.Drawing.Point(35, 37)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(129, 20)
        Me.lbl1.TabIndex = 3
        Me.lbl1.Text = "HAEMOGLOBIN"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(4, 37)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(18, 20)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "1"
        '
        'txtname1
        '
        Me.txtname1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtname1.Location = New System.Drawing.Point(232, 36)
        Me.txtname1.Name = "txtname1"
        Me.txtname1.Size = New System.Drawing.Size(100, 22)
        Me.txtname1.TabIndex = 0
        Me.txtname1.Text = " "
        '
        'txtname2
        '
        Me.txtname2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtname2.Location = New System.Drawing.Point(232, 59)
        Me.txtname2.Name = "txtname2"
        Me.txtname2.Size = New System.Drawing.Size(100, 22)
        Me.txtname2.TabIndex = 1
        Me.txtname2.Text = " "
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(4, 60)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(18, 20)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "2"
        '
        'lbl2
        '
        Me.lbl2.AutoSize = True
        Me.lbl2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2.Location = New System.Drawing.Point(35, 60)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(94, 20)
        Me.lbl2.TabIndex = 6
        Me.lbl2.Text = "Total R.B.C."
        '
        'txtname3
        '
        Me.txtname3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtname3.Location = New System.Drawing.Point(232, 83)
        Me.txtname3.Name = "txtname3"
        Me.txtname3.Size = New System.Drawing.Size(100, 22)
        Me.txtname3.TabIndex = 2
        Me.txtname3.Text = " "
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(4, 84)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(18, 20)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "3"
        '
        'lbl3
        '
        Me.lbl3.AutoSize = True
        Me.lbl3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3.Location = New System.Drawing.Point(35, 84)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(105, 20)
        Me.lbl3.TabIndex = 9
        Me.lbl3.Text = "Total W. B. C."
        '
        'txtname4
        '
        Me.txtname4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtname4.Location = New System.Drawing.Point(232, 108)
        Me.txtname4.Name = "txtname4"
        Me.txtname4.ReadOnly = True
        Me.txtname4.Size = New System.Drawing.Size(100, 22)
        Me.txtname4.TabIndex = 3
        Me.txtname4.TabStop = False
        Me.txtname4.Text = " "
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(4, 109)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(18, 20)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "4"
        '
        'lbl4
        '
        Me.lbl4.AutoSize = True
        Me.lbl4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4.Location = New System.Drawing.Point(35, 109)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Size = New System.Drawing.Size(184, 20)
        Me.lbl4.TabIndex = 12
        Me.lbl4.Text = "DIFFERENTIAL COUNT"
        '
        'txtname5
        '
        Me.txtname5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtname5.Location = New System.Drawing.Point(232, 131)
        Me.txtname5.Name = "txtname5"
        Me.txtname5.Size = New System.Drawing.Size(100, 22)
        Me.txtname5.TabIndex = 4
        Me.txtname5.Text = " "
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(4, 132)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(18, 20)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "5"
        '
        'lbl5
        '
        Me.lbl5.AutoSize = True
        Me.lbl5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5.Location = New System.Drawing.Point(35, 132)
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Size = New System.Drawing.Size(91, 20)
        Me.lbl5.TabIndex = 15
        Me.lbl5.Text = "Polymorphs"
        '
        'txtname6
        '
        Me.txtname6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtname6.Location = New System.Drawing.Point(232, 157)
        Me.txtname6.Name = "txtname6"
        Me.txtname6.Size = New System.Drawing.Size(100, 22)
        Me.txtname6.TabIndex = 5
        Me.txtname6.Text = " "
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(4, 158)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(18, 20)
        Me.Label12.TabIndex = 19
        Me.Label12.Text = "6"
        '
        'lbl6
        '
        Me.lbl6.AutoSize = True
        Me.lbl6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl6.Location = New System.Drawing.Point(35, 158)
        Me.lbl6.Name = "lbl6"
        Me.lbl6.Size = New System.Drawing.Size(102, 20)
        Me.lbl6.TabIndex = 18
        Me.lbl6.Text = "Lymphocytes"
        '
        'txtname12
        '
        Me.txtname12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtname12.Location = New System.Drawing.Point(232, 304)
        Me.txtname12.Name = "txtname12"
        Me.txtname12.Size = New System.Drawing.Size(100, 22)
        Me.txtname12.TabIndex = 11
        Me.txtname12.Text = " "
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(4, 305)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(27, 20)
        Me.Label14.TabIndex = 37
        Me.Label14.Text = "12"
        '
        'lbl12
        '
        Me.lbl12.AutoSize = True
        Me.lbl12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl12.Location = New System.Drawing.Point(35, 305)
        Me.lbl12.Name = "lbl12"
        Me.lbl12.Size = New System.Drawing.Size(53, 20)
        Me.lbl12.TabIndex = 36
        Me.lbl12.Text = "H.C.T."
        '
        'txtname11
        '
        Me.txtname11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtname11.Location = New System.Drawing.Point(232, 278)
        Me.txtname11.Name = "txtname11"
        Me.txtname11.ReadOnly = True
        Me.txtname11.Size = New System.Drawing.Size(100, 22)
        Me.txtname11.TabIndex = 10
        Me.txtname11.TabStop = False
        Me.txtname11.Text = " "
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(4, 279)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(27, 20)
        Me.Label16.TabIndex = 34
        Me.Label16.Text = "11"
        '
        'lbl11
        '
        Me.lbl11.AutoSize = True
        Me.lbl11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl11.Location = New System.Drawing.Point(35, 279)
        Me.lbl11.Name = "lbl11"
        Me.lbl11.Size = New System.Drawing.Size(135, 20)
        Me.lbl11.TabIndex = 33
        Me.lbl11.Text = "BLOOD INDICES"
        '
        'txtname10
        '
        Me.txtname10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtname10.Location = New System.Drawing.Point(232, 255)
        Me.txtname10.Name = "txtname10"
        Me.txtname10.Size = New System.Drawing.Size(100, 22)
        Me.txtname10.TabIndex = 9
        Me.txtname10.Text = " "
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(4, 256)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(27, 20)
        Me.Label18.TabIndex = 31
        Me.Label18.Text = "10"
        '
        'lbl10
        '
        Me.lbl10.AutoSize = True
        Me.lbl10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl10.Location = New System.Drawing.Point(35, 256)
        Me.lbl10.Name = "lbl10"
        Me.lbl10.Size = New System.Drawing.Size(147, 20)
        Me.lbl10.TabIndex = 30
        Me.lbl10.Text = "PLATELET COUNT"
        '
        'txtname9
        '
        Me.txtname9.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtname9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtname9.ForeColor = System.Drawing.Color.Maroon
        Me.txtname9.Location = New System.Drawing.Point(232, 232)
        Me.txtname9.Name = "txtname9"
        Me.txtname9.Size = New System.Drawing.Size(100, 21)
        Me.txtname9.TabIndex = 8
        Me.txtname9.Text = "100"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(4, 231)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(18, 20)
        Me.Label20.TabIndex = 28
        Me.Label20.Text = "9"
        '
        'lbl9
        '
        Me.lbl9.AutoSize = True
        Me.lbl9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl9.Location = New System.Drawing.Point(35, 231)
        Me.lbl9.Name = "lbl9"
        Me.lbl9.Size = New System.Drawing.Size(78, 20)
        Me.lbl9.TabIndex = 27
        Me.lbl9.Text = "Basophils"
        '
        'txtname8
        '
        Me.txtname8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtname8.Location = New System.Drawing.Point(232, 206)
        Me.txtname8.Name = "txtname8"
        Me.txtname8.Size = New System.Drawing.Size(100, 22)
        Me.txtname8.TabIndex = 7
        Me.txtname8.Text = " "
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(4, 207)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(18, 20)
        Me.Label22.TabIndex = 25
        Me.Label22.Text = "8"
        '
        'lbl8
        '
        Me.lbl8.AutoSize = True
        Me.lbl8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl8.Location = New System.Drawing.Point(35, 207)
        Me.lbl8.Name = "lbl8"
        Me.lbl8.Size = New System.Drawing.Size(86, 20)
        Me.lbl8.TabIndex = 24
        Me.lbl8.Text = "Monocytes"
        '
        'txtname7
        '
        Me.txtname7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtname7.Location = New System.Drawing.Point(232, 183)
        Me.txtname7.Name = "txtname7"
        Me.txtname7.Size = New System.Drawing.Size(100, 22)
        Me.txtname7.TabIndex = 6
        Me.txtname7.Text = " "
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(4, 184)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(18, 20)
        Me.Label24.TabIndex = 22
        Me.Label24.Text = "7"
        '
        'lbl7
        '
        Me.lbl7.AutoSize = True
        Me.lbl7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl7.Location = New System.Drawing.Point(35, 184)
        Me.lbl7.Name = "lbl7"
        Me.lbl7.Size = New System.Drawing.Size(90, 20)
        Me.lbl7.TabIndex = 21
        Me.lbl7.Text = "Eosinophils"
        '
        'txtname24
        '
        Me.txtname24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtname24.Location = New System.Drawing.Point(232, 596)
        Me.txtname24.Name = "txtname24"
        Me.txtname24.Size = New System.Drawing.Size(100, 22)
        Me.txtname24.TabIndex = 23
        Me.txtname24.Text = " "
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(4, 597)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(27, 20)
        Me.Label26.TabIndex = 73
        Me.Label26.Text = "24"
        '
        'lbl24
        '
        Me.lbl24.AutoSize = True
        Me.lbl24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl24.Location = New System.Drawing.Point(35, 597)
        Me.lbl24.Name = "lbl24"
        Me.lbl24.Size = New System.Drawing.Size(75, 20)
        Me.lbl24.TabIndex = 72
        Me.lbl24.Text = "Parasites"
        '
        'txtname23
        '
        Me.txtname23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtname23.Location = New System.Drawing.Point(232, 570)
        Me.txtname23.Name = "txtname23"
        Me.txtname23.Size = New System.Drawing.Size(100, 22)
        Me.txtname23.TabIndex = 22
        Me.txtname23.Text = " "
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(4, 571)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(27, 20)
        Me.Label28.TabIndex = 70
        Me.Label28.Text = "23"
        '
        'lbl23
        '
        Me.lbl23.AutoSize = True
        Me.lbl23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl23.Location = New System.Drawing.Point(35, 571)
        Me.lbl23.Name = "lbl23"
        Me.lbl23.Size = New System.Drawing.Size(143, 20)
        Me.lbl23.TabIndex = 69
        Me.lbl23.Text = "Platelets on Smear"
        '
        'txtname22
        '
        Me.txtname22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtname22.Location = New System.Drawing.Point(232, 547)
        Me.txtname22.Name = "txtname22"
        Me.txtname22.Size = New System.Drawing.Size(100, 22)
        Me.txtname22.TabIndex = 21
        Me.txtname22.Text = " "
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(4, 548)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(27, 20)
        Me.Label30.TabIndex = 67
        Me.Label30.Text = "22"
        '
        'lbl22
        '
        Me.lbl22.AutoSize = True
        Me.lbl22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl22.Location = New System.Drawing.Point(35, 548)
        Me.lbl22.Name = "lbl22"
        Me.lbl22.Size = New System.Drawing.Size(132, 20)
        Me.lbl22.TabIndex = 66
        Me.lbl22.Text = "WBC Morphology"
        '
        'txtname21
        '
        Me.txtname21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtname21.Location = New System.Drawing.Point(232, 522)
        Me.txtname21.Name = "txtname21"
        Me.txtname21.Size = New System.Drawing.Size(100, 22)
        Me.txtname21.TabIndex = 20
        Me.txtname21.Text = " "
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(4, 523)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(27, 20)
        Me.Label32.TabIndex = 64
        Me.Label32.Text = "21"
        '
        'lbl21
        '
        Me.lbl21.AutoSize = True
        Me.lbl21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl21.Location = New System.Drawing.Point(35, 523)
        Me.lbl21.Name = "lbl21"
        Me.lbl21.Size = New System.Drawing.Size(129, 20)
        Me.lbl21.TabIndex = 63
        Me.lbl21.Text = "RBC Morphology"
        '
        'txtname20
        '
        Me.txtname20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtname20.Location = New System.Drawing.Point(232, 498)
        Me.txtname20.Name = "txtname20"
        Me.txtname20.Size = New System.Drawing.Size(100, 22)
        Me.txtname20.TabIndex = 19
        Me.txtname20.Text = " "
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(4, 499)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(27, 20)
        Me.Label34.TabIndex = 61
        Me.Label34.Text = "20"
        '
        'lbl20
        '
        Me.lbl20.AutoSize = True
        Me.lbl20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl20.Location = New System.Drawing.Point(35, 499)
        Me.lbl20.Name = "lbl20"
        Me.lbl20.Size = New System.Drawing.Size(163, 20)
        Me.lbl20.TabIndex = 60
        Me.lbl20.Text = "PBS EXAMINATION :"
        '
        'txtname19
        '
        Me.txtname19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtname19.Location = New System.Drawing.Point(232, 475)
        Me.txtname19.Name = "txtname19"
        Me.txtname19.Size = New System.Drawing.Size(100, 22)
        Me.txtname19.TabIndex = 18
        Me.txtname19.Text = " "
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(4, 476)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(27, 20)
        Me.Label36.TabIndex = 58
        Me.Label36.Text = "19"
        '
        'lbl19
        '
        Me.lbl19.AutoSize = True
        Me.lbl19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl19.Location = New System.Drawing.Point(35, 477)
        Me.lbl19.Name = "lbl19"
        Me.lbl19.Size = New System.Drawing.Size(202, 16)
        Me.lbl19.TabIndex = 57
        Me.lbl19.Text = "Absolute Eosinophil Count (AEC)"
        '
        'txtname18
        '
        Me.txtname18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtname18.Location = New System.Drawing.Point(232, 449)
        Me.txtname18.Name = "txtname18"
        Me.txtname18.Size = New System.Drawing.Size(100, 22)
        Me.txtname18.TabIndex = 17
        Me.txtname18.Text = " "
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(4, 450)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(27, 20)
        Me.Label38.TabIndex = 55
        Me.Label38.Text = "18"
        '
        'lbl18
        '
        Me.lbl18.AutoSize = True
        Me.lbl18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl18.Location = New System.Drawing.Point(35, 450)
        Me.lbl18.Name = "lbl18"
        Me.lbl18.Size = New System.Drawing.Size(127, 20)
        Me.lbl18.TabIndex = 54
        Me.lbl18.Text = "Plateletcrit (PCT)"
        '
        'txtname17
        '
        Me.txtname17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtname17.Location = New System.Drawing.Point(232, 423)
        Me.txtname17.Name = "txtname17"
        Me.txtname17.Size = New System.Drawing.Size(100, 22)
        Me.txtname17.TabIndex = 16
        Me.txtname17.Text = " "
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(4, 424)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(27, 20)
        Me.Label40.TabIndex = 52
        Me.Label40.Text = "17"
        '
        'lbl17
        '
        Me.lbl17.AutoSize = True
        Me.lbl17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl17.Location = New System.Drawing.Point(35, 424)
        Me.lbl17.Name = "lbl17"
        Me.lbl17.Size = New System.Drawing.Size(55, 20)
        Me.lbl17.TabIndex = 51
        Me.lbl17.Text = "M.P.V."
        '
        'txtname16
        '
        Me.txtname16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtname16.Location = New System.Drawing.Point(232, 400)
        Me.txtname16.Name = "txtname16"
        Me.txtname16.Size = New System.Drawing.Size(100, 22)
        Me.txtname16.TabIndex = 15
        Me.txtname16.Text = " "
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(4, 401)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(27, 20)
        Me.Label42.TabIndex = 49
        Me.Label42.Text = "16"
        '
        'lbl16
        '
        Me.lbl16.AutoSize = True
        Me.lbl16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl16.Location = New System.Drawing.Point(35, 401)
        Me.lbl16.Name = "lbl16"
        Me.lbl16.Size = New System.Drawing.Size(60, 20)
        Me.lbl16.TabIndex = 48
        Me.lbl16.Text = "R.D.W."
        '
        'txtname15
        '
        Me.txtname15.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtname15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtname15.ForeColor = System.Drawing.Color.Maroon
        Me.txtname15.Location = New System.Drawing.Point(232, 376)
        Me.txtname15.Name = "txtname15"
        Me.txtname15.Size = New System.Drawing.Size(100, 21)
        Me.txtname15.TabIndex = 14
        Me.txtname15.Text = "100"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(4, 376)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(27, 20)
        Me.Label44.TabIndex = 46
        Me.Label44.Text = "15"
        '
        'lbl15
        '
        Me.lbl15.AutoSize = True
        Me.lbl15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl15.Location = New System.Drawing.Point(35, 376)
        Me.lbl15.Name = "lbl15"
        Me.lbl15.Size = New System.Drawing.Size(72, 20)
        Me.lbl15.TabIndex = 45
        Me.lbl15.Text = "M.C.H.C."
        '
        'txtname14
        '
        Me.txtname14.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtname14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtname14.ForeColor = System.Drawing.Color.Maroon
        Me.txtname14.Location = New System.Drawing.Point(232, 352)
        Me.txtname14.Name = "txtname14"
        Me.txtname14.Size = New System.Drawing.Size(100, 21)
        Me.txtname14.TabIndex = 13
        Me.txtname14.Text = "100"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(4, 352)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(27, 20)
        Me.Label46.TabIndex = 43
        Me.Label46.Text = "14"
        '
        'lbl14
        '
        Me.lbl14.AutoSize = True
        Me.lbl14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl14.Location = New System.Drawing.Point(35, 352)
        Me.lbl14.Name = "lbl14"
        Me.lbl14.Size = New System.Drawing.Size(57, 20)
        Me.lbl14.TabIndex = 42
        Me.lbl14.Text = "M.C.H."
        '
        'txtname13
        '
        Me.txtname13.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtname13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtname13.ForeColor = System.Drawing.Color.Maroon
        Me.txtname13.Location = New System.Drawing.Point(232, 329)
        Me.txtname13.Name = "txtname13"
        Me.txtname13.Size = New System.Drawing.Size(100, 21)
        Me.txtname13.TabIndex = 12
        Me.txtname13.Text = "100"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(4, 329)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(27, 20)
        Me.Label48.TabIndex = 40
        Me.Label48.Text = "13"
        '
        'lbl13
        '
        Me.lbl13.AutoSize = True
        Me.lbl13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl13.Location = New System.Drawing.Point(35, 329)
        Me.lbl13.Name = "lbl13"
        Me.lbl13.Size = New System.Drawing.Size(56, 20)
        Me.lbl13.TabIndex = 39
        Me.lbl13.Text = "M.C.V."
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(338, 36)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(47, 20)
        Me.Label50.TabIndex = 75
        Me.Label50.Text = "mg/dl"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(337, 598)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(45, 20)
        Me.Label51.TabIndex = 98
        Me.Label51.Text = "0000"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(337, 572)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(45, 20)
        Me.Label52.TabIndex = 97
        Me.Label52.Text = "0000"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(337, 549)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(45, 20)
        Me.Label53.TabIndex = 96
        Me.Label53.Text = "0000"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(337, 524)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(45, 20)
        Me.Label54.TabIndex = 95
        Me.Label54.Text = "0000"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(337, 500)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(45, 20)
        Me.Label55.TabIndex = 94
        Me.Label55.Text = "0000"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(337, 477)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(25, 20)
        Me.Label56.TabIndex = 93
        Me.Label56.Text = "/ul"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(337, 451)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(23, 20)
        Me.Label57.TabIndex = 92
        Me.Label57.Text = "%"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(337, 425)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(23, 20)
        Me.Label58.TabIndex = 91
        Me.Label58.Text = "%"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(337, 402)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(23, 20)
        Me.Label59.TabIndex = 90
        Me.Label59.Text = "%"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(337, 377)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(34, 20)
        Me.Label60.TabIndex = 89
        Me.Label60.Text = "g/dl"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(337, 353)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(27, 20)
        Me.Label61.TabIndex = 88
        Me.Label61.Text = "pg"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(337, 330)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(17, 20)
        Me.Label62.TabIndex = 87
        Me.Label62.Text = "fl"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(337, 306)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(23, 20)
        Me.Label63.TabIndex = 86
        Me.Label63.Text = "%"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(337, 280)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(45, 20)
        Me.Label64.TabIndex = 85
        Me.Label64.Text = "0000"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(337, 257)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(23, 20)
        Me.Label65.TabIndex = 84
        Me.Label65.Text = "%"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(337, 232)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(23, 20)
        Me.Label66.TabIndex = 83
        Me.Label66.Text = "%"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(337, 208)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(23, 20)
        Me.Label67.TabIndex = 82
        Me.Label67.Text = "%"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(337, 185)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(23, 20)
        Me.Label68.TabIndex = 81
        Me.Label68.Text = "%"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(337, 159)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(23, 20)
        Me.Label69.TabIndex = 80
        Me.Label69.Text = "%"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(337, 133)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(23, 20)
        Me.Label70.TabIndex = 79
        Me.Label70.Text = "%"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(337, 110)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(45, 20)
        Me.Label71.TabIndex = 78
        Me.Label71.Text = "0000"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(337, 85)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(56, 20)
        Me.Label72.TabIndex = 77
        Me.Label72.Text = "/cumm"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(337, 61)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(78, 20)
        Me.Label73.TabIndex = 76
        Me.Label73.Text = "mill/cumm"
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Gray
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(524, 37)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(100, 29)
        Me.Button5.TabIndex = 221
        Me.Button5.Text = "&Add To ...."
        Me.Button5.UseVisualStyleBackColor = False
        '
        'cbctestfinding
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(966, 746)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.Label65)
        Me.Controls.Add(Me.Label66)
        Me.Controls.Add(Me.Label67)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.Label70)
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.Label72)
        Me.Controls.Add(Me.Label73)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.txtname24)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.lbl24)
        Me.Controls.Add(Me.txtname23)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.lbl23)
        Me.Controls.Add(Me.txtname22)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.lbl22)
        Me.Controls.Add(Me.txtname21)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.lbl21)
        Me.Controls.Add(Me.txtname20)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.lbl20)
        Me.Controls.Add(Me.txtname19)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.lbl19)
        Me.Controls.Add(Me.txtname18)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.lbl18)
        Me.Controls.Add(Me.txtname17)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.lbl17)
        Me.Controls.Add(Me.txtname16)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.lbl16)
        Me.Controls.Add(Me.txtname15)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.lbl15)
        Me.Controls.Add(Me.txtname14)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.lbl14)
        Me.Controls.Add(Me.txtname13)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.lbl13)
        Me.Controls.Add(Me.txtname12)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.lbl12)
        Me.Controls.Add(Me.txtname11)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.lbl11)
        Me.Controls.Add(Me.txtname10)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.lbl10)
        Me.Controls.Add(Me.txtname9)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.lbl9)
        Me.Controls.Add(Me.txtname8)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.lbl8)
        Me.Controls.Add(Me.txtname7)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.lbl7)
        Me.Controls.Add(Me.txtname6)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.lbl6)
        Me.Controls.Add(Me.txtname5)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.lbl5)
        Me.Controls.Add(Me.txtname4)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lbl4)
        Me.Controls.Add(Me.txtname3)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lbl3)
        Me.Controls.Add(Me.txtname2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lbl2)
        Me.Controls.Add(Me.txtname1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lbl1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "cbctestfinding"
        Me.Text = "cbctestfinding"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbl1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtname1 As System.Windows.Forms.TextBox
    Friend WithEvents txtname2 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lbl2 As System.Windows.Forms.Label
    Friend WithEvents txtname3 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lbl3 As System.Windows.Forms.Label
    Friend WithEvents txtname4 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lbl4 As System.Windows.Forms.Label
    Friend WithEvents txtname5 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lbl5 As System.Windows.Forms.Label
    Friend WithEvents txtname6 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lbl6 As System.Windows.Forms.Label
    Friend WithEvents txtname12 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lbl12 As System.Windows.Forms.Label
    Friend WithEvents txtname11 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lbl11 As System.Windows.Forms.Label
    Friend WithEvents txtname10 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lbl10 As System.Windows.Forms.Label
    Friend WithEvents txtname9 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents lbl9 As System.Windows.Forms.Label
    Friend WithEvents txtname8 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents lbl8 As System.Windows.Forms.Label
    Friend WithEvents txtname7 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents lbl7 As System.Windows.Forms.Label
    Friend WithEvents txtname24 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents lbl24 As System.Windows.Forms.Label
    Friend WithEvents txtname23 As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents lbl23 As System.Windows.Forms.Label
    Friend WithEvents txtname22 As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents lbl22 As System.Windows.Forms.Label
    Friend WithEvents txtname21 As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents lbl21 As System.Windows.Forms.Label
    Friend WithEvents txtname20 As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents lbl20 As System.Windows.Forms.Label
    Friend WithEvents txtname19 As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents lbl19 As System.Windows.Forms.Label
    Friend WithEvents txtname18 As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents lbl18 As System.Windows.Forms.Label
    Friend WithEvents txtname17 As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents lbl17 As System.Windows.Forms.Label
    Friend WithEvents txtname16 As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents lbl16 As System.Windows.Forms.Label
    Friend WithEvents txtname15 As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents lbl15 As System.Windows.Forms.Label
    Friend WithEvents txtname14 As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents lbl14 As System.Windows.Forms.Label
    Friend WithEvents txtname13 As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents lbl13 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
End Class
