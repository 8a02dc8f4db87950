Partial Class purwhosalepos
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'lblcompany
        '
        Me.lblcompany.Location = New System.Drawing.Point(304, 15)
        Me.lblcompany.Name = "lblcompany"
        Me.lblcompany.Size = New System.Drawing.Size(12, 16)
        Me.lblcompany.TabIndex = 22
        Me.lblcompany.Text = "-"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label95.Location = New System.Drawing.Point(291, 58)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(11, 16)
        Me.Label95.TabIndex = 21
        Me.Label95.Text = ":"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label97.Location = New System.Drawing.Point(291, 36)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(11, 16)
        Me.Label97.TabIndex = 20
        Me.Label97.Text = ":"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label98.Location = New System.Drawing.Point(291, 15)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(11, 16)
        Me.Label98.TabIndex = 19
        Me.Label98.Text = ":"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label99.Location = New System.Drawing.Point(223, 58)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(37, 16)
        Me.Label99.TabIndex = 18
        Me.Label99.Text = "Date"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label100.Location = New System.Drawing.Point(223, 36)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(74, 16)
        Me.Label100.TabIndex = 17
        Me.Label100.Text = "SUPPLIER"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label101.Location = New System.Drawing.Point(223, 15)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(66, 16)
        Me.Label101.TabIndex = 16
        Me.Label101.Text = "Company"
        '
        'lblenteyno
        '
        Me.lblenteyno.AutoSize = True
        Me.lblenteyno.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblenteyno.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblenteyno.Location = New System.Drawing.Point(87, 60)
        Me.lblenteyno.Name = "lblenteyno"
        Me.lblenteyno.Size = New System.Drawing.Size(12, 16)
        Me.lblenteyno.TabIndex = 15
        Me.lblenteyno.Text = "-"
        '
        'lblbillno
        '
        Me.lblbillno.AutoSize = True
        Me.lblbillno.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbillno.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblbillno.Location = New System.Drawing.Point(87, 40)
        Me.lblbillno.Name = "lblbillno"
        Me.lblbillno.Size = New System.Drawing.Size(12, 16)
        Me.lblbillno.TabIndex = 14
        Me.lblbillno.Text = "-"
        '
        'lbldisper
        '
        Me.lbldisper.AutoSize = True
        Me.lbldisper.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldisper.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbldisper.Location = New System.Drawing.Point(87, 17)
        Me.lbldisper.Name = "lbldisper"
        Me.lbldisper.Size = New System.Drawing.Size(12, 16)
        Me.lbldisper.TabIndex = 13
        Me.lbldisper.Text = "-"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label105.Location = New System.Drawing.Point(74, 60)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(11, 16)
        Me.Label105.TabIndex = 12
        Me.Label105.Text = ":"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label106.Location = New System.Drawing.Point(74, 38)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(11, 16)
        Me.Label106.TabIndex = 11
        Me.Label106.Text = ":"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label107.Location = New System.Drawing.Point(74, 17)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(11, 16)
        Me.Label107.TabIndex = 10
        Me.Label107.Text = ":"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label108.Location = New System.Drawing.Point(6, 60)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(59, 16)
        Me.Label108.TabIndex = 9
        Me.Label108.Text = "Entry No"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label109.Location = New System.Drawing.Point(6, 38)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(47, 16)
        Me.Label109.TabIndex = 8
        Me.Label109.Text = "Bill No"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label110.Location = New System.Drawing.Point(6, 17)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(43, 16)
        Me.Label110.TabIndex = 7
        Me.Label110.Text = "Dis %"
        '
        'GroupBox7itemgride
        '
        Me.GroupBox7itemgride.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupBox7itemgride.Controls.Add(Me.Button1)
        Me.GroupBox7itemgride.Controls.Add(Me.DataGridView4posgride)
        Me.GroupBox7itemgride.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7itemgride.Location = New System.Drawing.Point(5, 254)
        Me.GroupBox7itemgride.Name = "GroupBox7itemgride"
        Me.GroupBox7itemgride.Size = New System.Drawing.Size(1073, 324)
        Me.GroupBox7itemgride.TabIndex = 252
        Me.GroupBox7itemgride.TabStop = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(4, 298)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(76, 25)
        Me.Button1.TabIndex = 253
        Me.Button1.Text = "&Order"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.Black
        Me.Button7.Location = New System.Drawing.Point(3, 588)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(57, 21)
        Me.Button7.TabIndex = 1693
        Me.Button7.Text = "Order"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'txtbarcodeno
        '
        Me.txtbarcodeno.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtbarcodeno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtbarcodeno.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbarcodeno.Location = New System.Drawing.Point(386, 215)
        Me.txtbarcodeno.Margin = New System.Windows.Forms.Padding(4)
        Me.txtbarcodeno.Name = "txtbarcodeno"
        Me.txtbarcodeno.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtbarcodeno.Size = New System.Drawing.Size(93, 29)
        Me.txtbarcodeno.TabIndex = 1694
        Me.txtbarcodeno.TabStop = False
        '
        'ckhroundedoff
        '
        Me.ckhroundedoff.AutoSize = True
        Me.ckhroundedoff.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckhroundedoff.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ckhroundedoff.Location = New System.Drawing.Point(1096, 514)
        Me.ckhroundedoff.Name = "ckhroundedoff"
        Me.ckhroundedoff.Size = New System.Drawing.Size(71, 19)
        Me.ckhroundedoff.TabIndex = 1695
        Me.ckhroundedoff.Text = "R.Off ....."
        Me.ckhroundedoff.UseVisualStyleBackColor = True
        '
        'cmbitemsearch
        '
        Me.cmbitemsearch.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbitemsearch.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbitemsearch.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmbitemsearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbitemsearch.FormattingEnabled = True
        Me.cmbitemsearch.Items.AddRange(New Object() {"ITEM", "BARCODE", "GROUP", "COMPANY", "UNIT"})
        Me.cmbitemsearch.Location = New System.Drawing.Point(209, 608)
        Me.cmbitemsearch.Name = "cmbitemsearch"
        Me.cmbitemsearch.Size = New System.Drawing.Size(99, 23)
        Me.cmbitemsearch.TabIndex = 1696
        Me.cmbitemsearch.Text = "ITEM"
        '
        'chkitemsearchtype
        '
        Me.chkitemsearchtype.AutoSize = True
        Me.chkitemsearchtype.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkitemsearchtype.ForeColor = System.Drawing.Color.Maroon
        Me.chkitemsearchtype.Location = New System.Drawing.Point(63, 610)
        Me.chkitemsearchtype.Name = "chkitemsearchtype"
        Me.chkitemsearchtype.Size = New System.Drawing.Size(145, 19)
        Me.chkitemsearchtype.TabIndex = 1697
        Me.chkitemsearchtype.Text = "Item Search Type :"
        Me.chkitemsearchtype.UseVisualStyleBackColor = True
        '
        'chkpack1
        '
        Me.chkpack1.AutoSize = True
        Me.chkpack1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkpack1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkpack1.Location = New System.Drawing.Point(1247, 5)
        Me.chkpack1.Name = "chkpack1"
        Me.chkpack1.Size = New System.Drawing.Size(114, 19)
        Me.chkpack1.TabIndex = 1698
        Me.chkpack1.Text = "Check To Pack1"
        Me.chkpack1.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.lblreturn)
        Me.GroupBox7.Controls.Add(Me.lblbillamt)
        Me.GroupBox7.Controls.Add(Me.Label111)
        Me.GroupBox7.Controls.Add(Me.Label44)
        Me.GroupBox7.Controls.Add(Me.Label45)
        Me.GroupBox7.Controls.Add(Me.txtnetamt)
        Me.GroupBox7.Location = New System.Drawing.Point(1093, 533)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(141, 104)
        Me.GroupBox7.TabIndex = 1699
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "."
        '
        'lblreturn
        '
        Me.lblreturn.AutoSize = True
        Me.lblreturn.Location = New System.Drawing.Point(98, 83)
        Me.lblreturn.Name = "lblreturn"
        Me.lblreturn.Size = New System.Drawing.Size(13, 13)
        Me.lblreturn.TabIndex = 250
        Me.lblreturn.Text = "0"
        '
        'lblbillamt
        '
        Me.lblbillamt.AutoSize = True
        Me.lblbillamt.Location = New System.Drawing.Point(98, 66)
        Me.lblbillamt.Name = "lblbillamt"
        Me.lblbillamt.Size = New System.Drawing.Size(13, 13)
        Me.lblbillamt.TabIndex = 249
        Me.lblbillamt.Text = "0"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(6, 82)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(60, 13)
        Me.Label111.TabIndex = 244
        Me.Label111.Text = "Return Amt"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(6, 65)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(41, 13)
        Me.Label44.TabIndex = 243
        Me.Label44.Text = "Bill Amt"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.ForeColor = System.Drawing.Color.Black
        Me.Label113.Location = New System.Drawing.Point(1095, 358)
        Me.Label113.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(53, 15)
        Me.Label113.TabIndex = 1701
        Me.Label113.Text = "Item No."
        '
        'lblnoofitem
        '
        Me.lblnoofitem.AutoSize = True
        Me.lblnoofitem.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnoofitem.ForeColor = System.Drawing.Color.Black
        Me.lblnoofitem.Location = New System.Drawing.Point(1154, 358)
        Me.lblnoofitem.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblnoofitem.Name = "lblnoofitem"
        Me.lblnoofitem.Size = New System.Drawing.Size(14, 15)
        Me.lblnoofitem.TabIndex = 1702
        Me.lblnoofitem.Text = "0"
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox5.ForeColor = System.Drawing.Color.Maroon
        Me.CheckBox5.Location = New System.Drawing.Point(678, 590)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(68, 19)
        Me.CheckBox5.TabIndex = 1703
        Me.CheckBox5.Text = "Format."
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.ForeColor = System.Drawing.Color.Red
        Me.Label116.Location = New System.Drawing.Point(1115, 641)
        Me.Label116.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(107, 20)
        Me.Label116.TabIndex = 1705
        Me.Label116.Text = "Dues Amount"
        '
        'txtdusesamt
        '
        Me.txtdusesamt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtdusesamt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtdusesamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdusesamt.ForeColor = System.Drawing.Color.Red
        Me.txtdusesamt.Location = New System.Drawing.Point(1096, 663)
        Me.txtdusesamt.Margin = New System.Windows.Forms.Padding(4)
        Me.txtdusesamt.Name = "txtdusesamt"
        Me.txtdusesamt.ReadOnly = True
        Me.txtdusesamt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtdusesamt.Size = New System.Drawing.Size(133, 19)
        Me.txtdusesamt.TabIndex = 1704
        Me.txtdusesamt.TabStop = False
        Me.txtdusesamt.Text = "0.00"
        Me.txtdusesamt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBox8.Controls.Add(Me.Label127)
        Me.GroupBox8.Controls.Add(Me.Label126)
        Me.GroupBox8.Controls.Add(Me.Label125)
        Me.GroupBox8.Controls.Add(Me.Label124)
        Me.GroupBox8.Controls.Add(Me.Label123)
        Me.GroupBox8.Controls.Add(Me.Label122)
        Me.GroupBox8.Controls.Add(Me.Label121)
        Me.GroupBox8.Controls.Add(Me.Label120)
        Me.GroupBox8.Controls.Add(Me.Label119)
        Me.GroupBox8.Controls.Add(Me.Label118)
        Me.GroupBox8.Controls.Add(Me.Label117)
        Me.GroupBox8.Location = New System.Drawing.Point(4, 187)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(1089, 27)
        Me.GroupBox8.TabIndex = 1710
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "."
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.ForeColor = System.Drawing.Color.Black
        Me.Label127.Location = New System.Drawing.Point(310, 5)
        Me.Label127.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(75, 19)
        Me.Label127.TabIndex = 41
        Me.Label127.Text = "Salt Code"
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.ForeColor = System.Drawing.Color.Black
        Me.Label126.Location = New System.Drawing.Point(5, 5)
        Me.Label126.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(138, 19)
        Me.Label126.TabIndex = 40
        Me.Label126.Text = "PRODUCT NAME"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.ForeColor = System.Drawing.Color.Black
        Me.Label125.Location = New System.Drawing.Point(981, 5)
        Me.Label125.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(80, 19)
        Me.Label125.TabIndex = 39
        Me.Label125.Text = "AMOUNT"
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.ForeColor = System.Drawing.Color.Black
        Me.Label124.Location = New System.Drawing.Point(908, 5)
        Me.Label124.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(58, 19)
        Me.Label124.TabIndex = 38
        Me.Label124.Text = "TAX %"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.ForeColor = System.Drawing.Color.Black
        Me.Label123.Location = New System.Drawing.Point(828, 6)
        Me.Label123.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(73, 19)
        Me.Label123.TabIndex = 37
        Me.Label123.Text = "DIS AMT"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.ForeColor = System.Drawing.Color.Black
        Me.Label122.Location = New System.Drawing.Point(770, 5)
        Me.Label122.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(49, 19)
        Me.Label122.TabIndex = 36
        Me.Label122.Text = "DIS%"
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.ForeColor = System.Drawing.Color.Black
        Me.Label121.Location = New System.Drawing.Point(719, 5)
        Me.Label121.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(41, 19)
        Me.Label121.TabIndex = 35
        Me.Label121.Text = "QTY"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.ForeColor = System.Drawing.Color.Black
        Me.Label120.Location = New System.Drawing.Point(637, 5)
        Me.Label120.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(48, 19)
        Me.Label120.TabIndex = 34
        Me.Label120.Text = "RATE"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.ForeColor = System.Drawing.Color.Black
        Me.Label119.Location = New System.Drawing.Point(558, 5)
        Me.Label119.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(45, 19)
        Me.Label119.TabIndex = 33
        Me.Label119.Text = "MRP"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.ForeColor = System.Drawing.Color.Black
        Me.Label118.Location = New System.Drawing.Point(480, 5)
        Me.Label118.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(61, 19)
        Me.Label118.TabIndex = 32
        Me.Label118.Text = "BATCH"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.ForeColor = System.Drawing.Color.Black
        Me.Label117.Location = New System.Drawing.Point(386, 6)
        Me.Label117.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(87, 19)
        Me.Label117.TabIndex = 31
        Me.Label117.Text = "BARCODE"
        '
        'lblcalculation
        '
        Me.lblcalculation.AutoSize = True
        Me.lblcalculation.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcalculation.ForeColor = System.Drawing.Color.Blue
        Me.lblcalculation.Location = New System.Drawing.Point(11, 11)
        Me.lblcalculation.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcalculation.Name = "lblcalculation"
        Me.lblcalculation.Size = New System.Drawing.Size(15, 14)
        Me.lblcalculation.TabIndex = 1699
        Me.lblcalculation.Text = "A"
        '
        'txtsaltcode
        '
        Me.txtsaltcode.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtsaltcode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtsaltcode.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsaltcode.Location = New System.Drawing.Point(318, 215)
        Me.txtsaltcode.Margin = New System.Windows.Forms.Padding(4)
        Me.txtsaltcode.Name = "txtsaltcode"
        Me.txtsaltcode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtsaltcode.Size = New System.Drawing.Size(68, 26)
        Me.txtsaltcode.TabIndex = 1711
        Me.txtsaltcode.TabStop = False
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.ForeColor = System.Drawing.Color.Maroon
        Me.Label131.Location = New System.Drawing.Point(1095, 490)
        Me.Label131.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(53, 18)
        Me.Label131.TabIndex = 1721
        Me.Label131.Text = "Frieght"
        '
        'txtfrieghtamt
        '
        Me.txtfrieghtamt.BackColor = System.Drawing.Color.White
        Me.txtfrieghtamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtfrieghtamt.Location = New System.Drawing.Point(1162, 490)
        Me.txtfrieghtamt.Margin = New System.Windows.Forms.Padding(4)
        Me.txtfrieghtamt.Name = "txtfrieghtamt"
        Me.txtfrieghtamt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtfrieghtamt.Size = New System.Drawing.Size(73, 21)
        Me.txtfrieghtamt.TabIndex = 1720
        Me.txtfrieghtamt.TabStop = False
        Me.txtfrieghtamt.Text = "0"
        Me.txtfrieghtamt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtdisperfoot
        '
        Me.txtdisperfoot.BackColor = System.Drawing.Color.Yellow
        Me.txtdisperfoot.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdisperfoot.Location = New System.Drawing.Point(1137, 467)
        Me.txtdisperfoot.Margin = New System.Windows.Forms.Padding(4)
        Me.txtdisperfoot.Name = "txtdisperfoot"
        Me.txtdisperfoot.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtdisperfoot.Size = New System.Drawing.Size(27, 21)
        Me.txtdisperfoot.TabIndex = 1719
        Me.txtdisperfoot.TabStop = False
        Me.txtdisperfoot.Text = "0"
        Me.txtdisperfoot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.ForeColor = System.Drawing.Color.Maroon
        Me.Label112.Location = New System.Drawing.Point(1095, 468)
        Me.Label112.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(47, 18)
        Me.Label112.TabIndex = 1718
        Me.Label112.Text = "Dis%."
        '
        'txtdisperamtfoot
        '
        Me.txtdisperamtfoot.BackColor = System.Drawing.Color.White
        Me.txtdisperamtfoot.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdisperamtfoot.Location = New System.Drawing.Point(1166, 467)
        Me.txtdisperamtfoot.Margin = New System.Windows.Forms.Padding(4)
        Me.txtdisperamtfoot.Name = "txtdisperamtfoot"
        Me.txtdisperamtfoot.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtdisperamtfoot.Size = New System.Drawing.Size(69, 21)
        Me.txtdisperamtfoot.TabIndex = 1717
        Me.txtdisperamtfoot.TabStop = False
        Me.txtdisperamtfoot.Text = "0"
        Me.txtdisperamtfoot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'purwhosalepos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LavenderBlush
        Me.ClientSize = New System.Drawing.Size(1370, 749)
        Me.Controls.Add(Me.GroupBox7batchdetails)
        Me.Controls.Add(Me.Label131)
        Me.Controls.Add(Me.txtfrieghtamt)
        Me.Controls.Add(Me.txtdisperfoot)
        Me.Controls.Add(Me.Label112)
        Me.Controls.Add(Me.txtdisperamtfoot)
        Me.Controls.Add(Me.txtsaltcode)
        Me.Controls.Add(Me.lblcalculation)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.Label116)
        Me.Controls.Add(Me.txtdusesamt)
        Me.Controls.Add(Me.cmbformatname)
        Me.Controls.Add(Me.CheckBox5)
        Me.Controls.Add(Me.lblnoofitem)
        Me.Controls.Add(Me.Label113)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.chkpack1)
        Me.Controls.Add(Me.chkitemsearchtype)
        Me.Controls.Add(Me.cmbitemsearch)
        Me.Controls.Add(Me.txtrounded)
        Me.Controls.Add(Me.ckhroundedoff)
        Me.Controls.Add(Me.txtbarcodeno)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.GroupBox7itemgride)
        Me.Controls.Add(Me.DataGridView1purinfo)
        Me.Controls.Add(Me.DataGridView3)
        Me.Controls.Add(Me.chkbarcodebill)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.txtaddless)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.txttaxamtfooter)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.txtdisfooter)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.txtamountfooter)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.txtamount)
        Me.Controls.Add(Me.txttaxper)
        Me.Controls.Add(Me.txtdisamt)
        Me.Controls.Add(Me.txtdisper)
        Me.Controls.Add(Me.txtqty)
        Me.Controls.Add(Me.txtpurrate)
        Me.Controls.Add(Me.txtmrp)
        Me.Controls.Add(Me.txtbatchno)
        Me.Controls.Add(Me.txtproductname)
        Me.Controls.Add(Me.DataGridView1sale)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.btndel)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.btnupdate)
        Me.Controls.Add(Me.btnsave)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "purwhosalepos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Purchase ( Point of Pur )"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.DataGridView1sale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox7item.ResumeLayout(False)
        Me.GroupBox7item.PerformLayout()
        CType(Me.DataGridView1purinfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView4posgride, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView4batch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7batchdetails.ResumeLayout(False)
        Me.GroupBox7batchdetails.PerformLayout()
        Me.GroupBox7itemgride.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
