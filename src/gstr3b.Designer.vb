<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class gstr3b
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(gstr3b))
        Me.datetogstr1 = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.datefromgstr1 = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtoutward = New System.Windows.Forms.TextBox()
        Me.txtcgst = New System.Windows.Forms.TextBox()
        Me.txtsgst = New System.Windows.Forms.TextBox()
        Me.tztstateuttax = New System.Windows.Forms.TextBox()
        Me.txtcesssale = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtigsttaxsale = New System.Windows.Forms.TextBox()
        Me.Label8UREGIGST = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label7igst = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label6UNREG = New System.Windows.Forms.Label()
        Me.Label5REG = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtnillrates = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtnongstsuppliespurnillrats = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txt0gst = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtoigst = New System.Windows.Forms.TextBox()
        Me.txtnonigstsuppliesnillrates = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtigstpur = New System.Windows.Forms.TextBox()
        Me.txtcgstpur = New System.Windows.Forms.TextBox()
        Me.txtsgstpur = New System.Windows.Forms.TextBox()
        Me.txti5 = New System.Windows.Forms.TextBox()
        Me.txti12 = New System.Windows.Forms.TextBox()
        Me.txti18 = New System.Windows.Forms.TextBox()
        Me.txti28 = New System.Windows.Forms.TextBox()
        Me.txtg28per = New System.Windows.Forms.TextBox()
        Me.txtg18per = New System.Windows.Forms.TextBox()
        Me.txtg12per = New System.Windows.Forms.TextBox()
        Me.txtg5per = New System.Windows.Forms.TextBox()
        Me.txtreggst = New System.Windows.Forms.TextBox()
        Me.txtunreggst = New System.Windows.Forms.TextBox()
        Me.txtregigst = New System.Windows.Forms.TextBox()
        Me.txtunregigst = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txtcesspur = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txttotalregtax = New System.Windows.Forms.TextBox()
        Me.txttotalunregtax = New System.Windows.Forms.TextBox()
        Me.txttotalregtaxigst = New System.Windows.Forms.TextBox()
        Me.txttotalunregtaxigst = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'datetogstr1
        '
        Me.datetogstr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datetogstr1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.datetogstr1.Location = New System.Drawing.Point(256, 49)
        Me.datetogstr1.Name = "datetogstr1"
        Me.datetogstr1.Size = New System.Drawing.Size(131, 24)
        Me.datetogstr1.TabIndex = 486
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Honeydew
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(201, 49)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(34, 20)
        Me.Label1.TabIndex = 489
        Me.Label1.Text = "To."
        '
        'datefromgstr1
        '
        Me.datefromgstr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datefromgstr1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.datefromgstr1.Location = New System.Drawing.Point(256, 22)
        Me.datefromgstr1.Name = "datefromgstr1"
        Me.datefromgstr1.Size = New System.Drawing.Size(131, 24)
        Me.datefromgstr1.TabIndex = 485
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Honeydew
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(200, 23)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(55, 20)
        Me.Label3.TabIndex = 488
        Me.Label3.Text = "From."
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(417, 23)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(101, 51)
        Me.Button1.TabIndex = 487
        Me.Button1.Text = "Show"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(0, 16)
        Me.Label4.TabIndex = 491
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 3)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(293, 16)
        Me.Label5.TabIndex = 492
        Me.Label5.Text = "STEP -1 ........................................................"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(2, 50)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(76, 25)
        Me.Label7.TabIndex = 494
        Me.Label7.Text = "Year :"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(3, 22)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 24)
        Me.Label8.TabIndex = 495
        Me.Label8.Text = "Month :"
        '
        'ComboBox1
        '
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"2024", "2023"})
        Me.ComboBox1.Location = New System.Drawing.Point(76, 49)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(121, 28)
        Me.ComboBox1.TabIndex = 496
        Me.ComboBox1.Text = "2024"
        '
        'ComboBox2
        '
        Me.ComboBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"JAN", "FEB", "MAR", "APR", "MAY", "JUN", "JULY", "AUG", "SEP", "OCT", "NOV", "DEC"})
        Me.ComboBox2.Location = New System.Drawing.Point(76, 21)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(121, 28)
        Me.ComboBox2.TabIndex = 497
        Me.ComboBox2.Text = "JULY"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(417, 105)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(101, 43)
        Me.Button2.TabIndex = 520
        Me.Button2.Text = "&Print Page 1"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(4, 96)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(273, 16)
        Me.Label2.TabIndex = 521
        Me.Label2.Text = "STEP -2  .................................................."
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 217)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(217, 16)
        Me.Label6.TabIndex = 522
        Me.Label6.Text = "OUTWART TAXABLE VALUE :"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(6, 243)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(163, 16)
        Me.Label9.TabIndex = 523
        Me.Label9.Text = "TOTAL CGST + SGST:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(6, 268)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(57, 16)
        Me.Label10.TabIndex = 524
        Me.Label10.Text = "SGST :"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(6, 310)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(124, 16)
        Me.Label11.TabIndex = 525
        Me.Label11.Text = "STATE UT TAX :"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(6, 336)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(56, 16)
        Me.Label12.TabIndex = 526
        Me.Label12.Text = "CESS :"
        '
        'txtoutward
        '
        Me.txtoutward.Location = New System.Drawing.Point(238, 217)
        Me.txtoutward.Name = "txtoutward"
        Me.txtoutward.Size = New System.Drawing.Size(100, 20)
        Me.txtoutward.TabIndex = 527
        Me.txtoutward.Text = "0.00"
        '
        'txtcgst
        '
        Me.txtcgst.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtcgst.Location = New System.Drawing.Point(238, 243)
        Me.txtcgst.Name = "txtcgst"
        Me.txtcgst.Size = New System.Drawing.Size(100, 20)
        Me.txtcgst.TabIndex = 528
        Me.txtcgst.Text = "0.00"
        '
        'txtsgst
        '
        Me.txtsgst.Location = New System.Drawing.Point(238, 266)
        Me.txtsgst.Name = "txtsgst"
        Me.txtsgst.Size = New System.Drawing.Size(100, 20)
        Me.txtsgst.TabIndex = 529
        Me.txtsgst.Text = "0.00"
        '
        'tztstateuttax
        '
        Me.tztstateuttax.Location = New System.Drawing.Point(238, 312)
        Me.tztstateuttax.Name = "tztstateuttax"
        Me.tztstateuttax.Size = New System.Drawing.Size(100, 20)
        Me.tztstateuttax.TabIndex = 530
        Me.tztstateuttax.Text = "0.00"
        '
        'txtcesssale
        '
        Me.txtcesssale.Location = New System.Drawing.Point(238, 337)
        Me.txtcesssale.Name = "txtcesssale"
        Me.txtcesssale.Size = New System.Drawing.Size(100, 20)
        Me.txtcesssale.TabIndex = 531
        Me.txtcesssale.Text = "0.00"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(7, 288)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(155, 16)
        Me.Label13.TabIndex = 532
        Me.Label13.Text = "IGST :(REG & UNREG)"
        '
        'txtigsttaxsale
        '
        Me.txtigsttaxsale.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtigsttaxsale.Location = New System.Drawing.Point(238, 289)
        Me.txtigsttaxsale.Name = "txtigsttaxsale"
        Me.txtigsttaxsale.Size = New System.Drawing.Size(100, 20)
        Me.txtigsttaxsale.TabIndex = 533
        Me.txtigsttaxsale.Text = "0.00"
        '
        'Label8UREGIGST
        '
        Me.Label8UREGIGST.AutoSize = True
        Me.Label8UREGIGST.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8UREGIGST.ForeColor = System.Drawing.Color.Blue
        Me.Label8UREGIGST.Location = New System.Drawing.Point(1335, 55)
        Me.Label8UREGIGST.Name = "Label8UREGIGST"
        Me.Label8UREGIGST.Size = New System.Drawing.Size(13, 20)
        Me.Label8UREGIGST.TabIndex = 541
        Me.Label8UREGIGST.Text = "i"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(1067, 53)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(198, 20)
        Me.Label14.TabIndex = 540
        Me.Label14.Text = "UNREGISTERED IGST"
        '
        'Label7igst
        '
        Me.Label7igst.AutoSize = True
        Me.Label7igst.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7igst.ForeColor = System.Drawing.Color.Blue
        Me.Label7igst.Location = New System.Drawing.Point(1335, 75)
        Me.Label7igst.Name = "Label7igst"
        Me.Label7igst.Size = New System.Drawing.Size(13, 20)
        Me.Label7igst.TabIndex = 539
        Me.Label7igst.Text = "i"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(1067, 73)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(173, 20)
        Me.Label15.TabIndex = 538
        Me.Label15.Text = "REGISTERED IGST"
        '
        'Label6UNREG
        '
        Me.Label6UNREG.AutoSize = True
        Me.Label6UNREG.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6UNREG.ForeColor = System.Drawing.Color.Blue
        Me.Label6UNREG.Location = New System.Drawing.Point(1332, 32)
        Me.Label6UNREG.Name = "Label6UNREG"
        Me.Label6UNREG.Size = New System.Drawing.Size(22, 20)
        Me.Label6UNREG.TabIndex = 537
        Me.Label6UNREG.Text = "R"
        '
        'Label5REG
        '
        Me.Label5REG.AutoSize = True
        Me.Label5REG.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5REG.ForeColor = System.Drawing.Color.Blue
        Me.Label5REG.Location = New System.Drawing.Point(1331, 10)
        Me.Label5REG.Name = "Label5REG"
        Me.Label5REG.Size = New System.Drawing.Size(22, 20)
        Me.Label5REG.TabIndex = 536
        Me.Label5REG.Text = "R"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(1066, 32)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(267, 20)
        Me.Label16.TabIndex = 535
        Me.Label16.Text = "UNREGISTERED :CGST & SGST"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(1066, 9)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(266, 20)
        Me.Label17.TabIndex = 534
        Me.Label17.Text = "REGISTERED(CGST) & (SGST) :"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(417, 216)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(70, 20)
        Me.TextBox1.TabIndex = 542
        Me.TextBox1.Text = "0.00"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(340, 218)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(77, 16)
        Me.Label18.TabIndex = 543
        Me.Label18.Text = "DIS AMT :"
        '
        'txtnillrates
        '
        Me.txtnillrates.Location = New System.Drawing.Point(238, 365)
        Me.txtnillrates.Name = "txtnillrates"
        Me.txtnillrates.Size = New System.Drawing.Size(100, 20)
        Me.txtnillrates.TabIndex = 545
        Me.txtnillrates.Text = "0.00"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(6, 365)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(102, 16)
        Me.Label19.TabIndex = 544
        Me.Label19.Text = "NILL RATES :"
        '
        'txtnongstsuppliespurnillrats
        '
        Me.txtnongstsuppliespurnillrats.Location = New System.Drawing.Point(238, 390)
        Me.txtnongstsuppliespurnillrats.Name = "txtnongstsuppliespurnillrats"
        Me.txtnongstsuppliespurnillrats.Size = New System.Drawing.Size(100, 20)
        Me.txtnongstsuppliespurnillrats.TabIndex = 547
        Me.txtnongstsuppliespurnillrats.Text = "0.00"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(6, 393)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(257, 16)
        Me.Label20.TabIndex = 546
        Me.Label20.Text = "NON GST SUPPLIES(NILL RATES) :"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(340, 392)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(47, 16)
        Me.Label21.TabIndex = 549
        Me.Label21.Text = "GST :"
        '
        'txt0gst
        '
        Me.txt0gst.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txt0gst.Location = New System.Drawing.Point(389, 390)
        Me.txt0gst.Name = "txt0gst"
        Me.txt0gst.Size = New System.Drawing.Size(66, 20)
        Me.txt0gst.TabIndex = 548
        Me.txt0gst.Text = "GST0%"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(337, 419)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(51, 16)
        Me.Label22.TabIndex = 551
        Me.Label22.Text = "IGST :"
        '
        'txtoigst
        '
        Me.txtoigst.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtoigst.Location = New System.Drawing.Point(389, 416)
        Me.txtoigst.Name = "txtoigst"
        Me.txtoigst.Size = New System.Drawing.Size(66, 20)
        Me.txtoigst.TabIndex = 550
        Me.txtoigst.Text = "IGST0%"
        '
        'txtnonigstsuppliesnillrates
        '
        Me.txtnonigstsuppliesnillrates.Location = New System.Drawing.Point(238, 416)
        Me.txtnonigstsuppliesnillrates.Name = "txtnonigstsuppliesnillrates"
        Me.txtnonigstsuppliesnillrates.Size = New System.Drawing.Size(100, 20)
        Me.txtnonigstsuppliesnillrates.TabIndex = 553
        Me.txtnonigstsuppliesnillrates.Text = "0.00"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(6, 419)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(261, 16)
        Me.Label23.TabIndex = 552
        Me.Label23.Text = "NON IGST SUPPLIES(NILL RATES) :"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(7, 458)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(1017, 16)
        Me.Label24.TabIndex = 554
        Me.Label24.Text = "3.2 of the supplies show in 3.1(a) above,details of inter-state supplies made to u" & _
    "nregistered persons, composition taxable persons and UIN holders"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4})
        Me.DataGridView1.Location = New System.Drawing.Point(9, 478)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(419, 150)
        Me.DataGridView1.TabIndex = 555
        '
        'Column1
        '
        Me.Column1.HeaderText = "1" & vbTab & vbTab
        Me.Column1.Name = "Column1"
        '
        'Column2
        '
        Me.Column2.HeaderText = "2" & vbTab
        Me.Column2.Name = "Column2"
        '
        'Column3
        '
        Me.Column3.HeaderText = "3" & vbTab
        Me.Column3.Name = "Column3"
        '
        'Column4
        '
        Me.Column4.HeaderText = "4" & vbTab
        Me.Column4.Name = "Column4"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(11, 631)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(287, 16)
        Me.Label25.TabIndex = 556
        Me.Label25.Text = "OTHER STATE UNREGESTERED SALE"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(7, 669)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(123, 16)
        Me.Label26.TabIndex = 557
        Me.Label26.Text = "ALL OTHER ITC."
        '
        'txtigstpur
        '
        Me.txtigstpur.Location = New System.Drawing.Point(136, 669)
        Me.txtigstpur.Name = "txtigstpur"
        Me.txtigstpur.Size = New System.Drawing.Size(100, 20)
        Me.txtigstpur.TabIndex = 558
        Me.txtigstpur.Text = "0.00"
        '
        'txtcgstpur
        '
        Me.txtcgstpur.Location = New System.Drawing.Point(242, 669)
        Me.txtcgstpur.Name = "txtcgstpur"
        Me.txtcgstpur.Size = New System.Drawing.Size(100, 20)
        Me.txtcgstpur.TabIndex = 559
        Me.txtcgstpur.Text = "0.00"
        '
        'txtsgstpur
        '
        Me.txtsgstpur.Location = New System.Drawing.Point(348, 669)
        Me.txtsgstpur.Name = "txtsgstpur"
        Me.txtsgstpur.Size = New System.Drawing.Size(100, 20)
        Me.txtsgstpur.TabIndex = 560
        Me.txtsgstpur.Text = "0.00"
        '
        'txti5
        '
        Me.txti5.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txti5.Location = New System.Drawing.Point(994, 11)
        Me.txti5.Name = "txti5"
        Me.txti5.Size = New System.Drawing.Size(66, 20)
        Me.txti5.TabIndex = 561
        Me.txti5.Text = "IGST5%"
        '
        'txti12
        '
        Me.txti12.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txti12.Location = New System.Drawing.Point(994, 33)
        Me.txti12.Name = "txti12"
        Me.txti12.Size = New System.Drawing.Size(66, 20)
        Me.txti12.TabIndex = 562
        Me.txti12.Text = "IGST12%"
        '
        'txti18
        '
        Me.txti18.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txti18.Location = New System.Drawing.Point(994, 54)
        Me.txti18.Name = "txti18"
        Me.txti18.Size = New System.Drawing.Size(66, 20)
        Me.txti18.TabIndex = 563
        Me.txti18.Text = "IGST18%"
        '
        'txti28
        '
        Me.txti28.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txti28.Location = New System.Drawing.Point(994, 73)
        Me.txti28.Name = "txti28"
        Me.txti28.Size = New System.Drawing.Size(66, 20)
        Me.txti28.TabIndex = 564
        Me.txti28.Text = "IGST28%"
        '
        'txtg28per
        '
        Me.txtg28per.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtg28per.Location = New System.Drawing.Point(927, 73)
        Me.txtg28per.Name = "txtg28per"
        Me.txtg28per.Size = New System.Drawing.Size(66, 20)
        Me.txtg28per.TabIndex = 568
        Me.txtg28per.Text = "GST28%"
        '
        'txtg18per
        '
        Me.txtg18per.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtg18per.Location = New System.Drawing.Point(927, 54)
        Me.txtg18per.Name = "txtg18per"
        Me.txtg18per.Size = New System.Drawing.Size(66, 20)
        Me.txtg18per.TabIndex = 567
        Me.txtg18per.Text = "GST18%"
        '
        'txtg12per
        '
        Me.txtg12per.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtg12per.Location = New System.Drawing.Point(927, 33)
        Me.txtg12per.Name = "txtg12per"
        Me.txtg12per.Size = New System.Drawing.Size(66, 20)
        Me.txtg12per.TabIndex = 566
        Me.txtg12per.Text = "GST12%"
        '
        'txtg5per
        '
        Me.txtg5per.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtg5per.Location = New System.Drawing.Point(927, 11)
        Me.txtg5per.Name = "txtg5per"
        Me.txtg5per.Size = New System.Drawing.Size(66, 20)
        Me.txtg5per.TabIndex = 565
        Me.txtg5per.Text = "GST5%"
        '
        'txtreggst
        '
        Me.txtreggst.BackColor = System.Drawing.Color.Silver
        Me.txtreggst.Location = New System.Drawing.Point(493, 216)
        Me.txtreggst.Name = "txtreggst"
        Me.txtreggst.Size = New System.Drawing.Size(100, 20)
        Me.txtreggst.TabIndex = 569
        Me.txtreggst.Text = "0.00"
        '
        'txtunreggst
        '
        Me.txtunreggst.BackColor = System.Drawing.Color.Silver
        Me.txtunreggst.Location = New System.Drawing.Point(593, 216)
        Me.txtunreggst.Name = "txtunreggst"
        Me.txtunreggst.Size = New System.Drawing.Size(100, 20)
        Me.txtunreggst.TabIndex = 570
        Me.txtunreggst.Text = "0.00"
        '
        'txtregigst
        '
        Me.txtregigst.BackColor = System.Drawing.Color.Silver
        Me.txtregigst.Location = New System.Drawing.Point(693, 216)
        Me.txtregigst.Name = "txtregigst"
        Me.txtregigst.Size = New System.Drawing.Size(100, 20)
        Me.txtregigst.TabIndex = 571
        Me.txtregigst.Text = "0.00"
        '
        'txtunregigst
        '
        Me.txtunregigst.BackColor = System.Drawing.Color.Silver
        Me.txtunregigst.Location = New System.Drawing.Point(793, 216)
        Me.txtunregigst.Name = "txtunregigst"
        Me.txtunregigst.Size = New System.Drawing.Size(100, 20)
        Me.txtunregigst.TabIndex = 572
        Me.txtunregigst.Text = "0.00"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(496, 197)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(83, 16)
        Me.Label27.TabIndex = 573
        Me.Label27.Text = "REG GST :"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(593, 197)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(97, 16)
        Me.Label28.TabIndex = 574
        Me.Label28.Text = "UNREG GST"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(694, 197)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(87, 16)
        Me.Label29.TabIndex = 575
        Me.Label29.Text = "REG IGST :"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(792, 197)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(109, 16)
        Me.Label30.TabIndex = 576
        Me.Label30.Text = "UNREG IGST :"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(138, 651)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(79, 16)
        Me.Label31.TabIndex = 577
        Me.Label31.Text = "IGST PUR"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(244, 652)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(85, 16)
        Me.Label32.TabIndex = 578
        Me.Label32.Text = "CGST PUR"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(350, 651)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(85, 16)
        Me.Label33.TabIndex = 579
        Me.Label33.Text = "SGST PUR"
        '
        'txtcesspur
        '
        Me.txtcesspur.Location = New System.Drawing.Point(454, 669)
        Me.txtcesspur.Name = "txtcesspur"
        Me.txtcesspur.Size = New System.Drawing.Size(100, 20)
        Me.txtcesspur.TabIndex = 580
        Me.txtcesspur.Text = "0.00"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(456, 650)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(81, 16)
        Me.Label34.TabIndex = 581
        Me.Label34.Text = "CESS TAX"
        '
        'txttotalregtax
        '
        Me.txttotalregtax.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txttotalregtax.Location = New System.Drawing.Point(493, 239)
        Me.txttotalregtax.Name = "txttotalregtax"
        Me.txttotalregtax.Size = New System.Drawing.Size(100, 20)
        Me.txttotalregtax.TabIndex = 582
        Me.txttotalregtax.Text = "0.00"
        '
        'txttotalunregtax
        '
        Me.txttotalunregtax.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txttotalunregtax.Location = New System.Drawing.Point(596, 239)
        Me.txttotalunregtax.Name = "txttotalunregtax"
        Me.txttotalunregtax.Size = New System.Drawing.Size(95, 20)
        Me.txttotalunregtax.TabIndex = 583
        Me.txttotalunregtax.Text = "0.00"
        '
        'txttotalregtaxigst
        '
        Me.txttotalregtaxigst.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txttotalregtaxigst.Location = New System.Drawing.Point(693, 239)
        Me.txttotalregtaxigst.Name = "txttotalregtaxigst"
        Me.txttotalregtaxigst.Size = New System.Drawing.Size(100, 20)
        Me.txttotalregtaxigst.TabIndex = 584
        Me.txttotalregtaxigst.Text = "0.00"
        '
        'txttotalunregtaxigst
        '
        Me.txttotalunregtaxigst.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txttotalunregtaxigst.Location = New System.Drawing.Point(795, 239)
        Me.txttotalunregtaxigst.Name = "txttotalunregtaxigst"
        Me.txttotalunregtaxigst.Size = New System.Drawing.Size(96, 20)
        Me.txttotalunregtaxigst.TabIndex = 585
        Me.txttotalunregtaxigst.Text = "0.00"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(417, 148)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(101, 43)
        Me.Button3.TabIndex = 586
        Me.Button3.Text = "&Print Page 2"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'gstr3b
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1366, 745)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.txttotalunregtaxigst)
        Me.Controls.Add(Me.txttotalregtaxigst)
        Me.Controls.Add(Me.txttotalunregtax)
        Me.Controls.Add(Me.txttotalregtax)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.txtcesspur)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.txtunregigst)
        Me.Controls.Add(Me.txtregigst)
        Me.Controls.Add(Me.txtunreggst)
        Me.Controls.Add(Me.txtreggst)
        Me.Controls.Add(Me.txtg28per)
        Me.Controls.Add(Me.txtg18per)
        Me.Controls.Add(Me.txtg12per)
        Me.Controls.Add(Me.txtg5per)
        Me.Controls.Add(Me.txti28)
        Me.Controls.Add(Me.txti18)
        Me.Controls.Add(Me.txti12)
        Me.Controls.Add(Me.txti5)
        Me.Controls.Add(Me.txtsgstpur)
        Me.Controls.Add(Me.txtcgstpur)
        Me.Controls.Add(Me.txtigstpur)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.txtnonigstsuppliesnillrates)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.txtoigst)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.txt0gst)
        Me.Controls.Add(Me.txtnongstsuppliespurnillrats)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.txtnillrates)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label8UREGIGST)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label7igst)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label6UNREG)
        Me.Controls.Add(Me.Label5REG)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.txtigsttaxsale)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txtcesssale)
        Me.Controls.Add(Me.tztstateuttax)
        Me.Controls.Add(Me.txtsgst)
        Me.Controls.Add(Me.txtcgst)
        Me.Controls.Add(Me.txtoutward)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.datetogstr1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.datefromgstr1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "gstr3b"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "gstr3b"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents datetogstr1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents datefromgstr1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtoutward As System.Windows.Forms.TextBox
    Friend WithEvents txtcgst As System.Windows.Forms.TextBox
    Friend WithEvents txtsgst As System.Windows.Forms.TextBox
    Friend WithEvents tztstateuttax As System.Windows.Forms.TextBox
    Friend WithEvents txtcesssale As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtigsttaxsale As System.Windows.Forms.TextBox
    Friend WithEvents Label8UREGIGST As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label7igst As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label6UNREG As System.Windows.Forms.Label
    Friend WithEvents Label5REG As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtnillrates As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtnongstsuppliespurnillrats As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txt0gst As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtoigst As System.Windows.Forms.TextBox
    Friend WithEvents txtnonigstsuppliesnillrates As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtigstpur As System.Windows.Forms.TextBox
    Friend WithEvents txtcgstpur As System.Windows.Forms.TextBox
    Friend WithEvents txtsgstpur As System.Windows.Forms.TextBox
    Friend WithEvents txti5 As System.Windows.Forms.TextBox
    Friend WithEvents txti12 As System.Windows.Forms.TextBox
    Friend WithEvents txti18 As System.Windows.Forms.TextBox
    Friend WithEvents txti28 As System.Windows.Forms.TextBox
    Friend WithEvents txtg28per As System.Windows.Forms.TextBox
    Friend WithEvents txtg18per As System.Windows.Forms.TextBox
    Friend WithEvents txtg12per As System.Windows.Forms.TextBox
    Friend WithEvents txtg5per As System.Windows.Forms.TextBox
    Friend WithEvents txtreggst As System.Windows.Forms.TextBox
    Friend WithEvents txtunreggst As System.Windows.Forms.TextBox
    Friend WithEvents txtregigst As System.Windows.Forms.TextBox
    Friend WithEvents txtunregigst As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents txtcesspur As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents txttotalregtax As System.Windows.Forms.TextBox
    Friend WithEvents txttotalunregtax As System.Windows.Forms.TextBox
    Friend WithEvents txttotalregtaxigst As System.Windows.Forms.TextBox
    Friend WithEvents txttotalunregtaxigst As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
End Class
