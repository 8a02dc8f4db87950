<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class leavemaster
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
        Me.cmbregid = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.DateTimePicker1leaveapply = New System.Windows.Forms.DateTimePicker()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cmbname = New System.Windows.Forms.ComboBox()
        Me.txtdes = New System.Windows.Forms.TextBox()
        Me.txtdep = New System.Windows.Forms.TextBox()
        Me.txtpurposeofleave = New System.Windows.Forms.TextBox()
        Me.DateTimePicker1from = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2to = New System.Windows.Forms.DateTimePicker()
        Me.txtcl = New System.Windows.Forms.TextBox()
        Me.txtcpl = New System.Windows.Forms.TextBox()
        Me.txtblleave = New System.Windows.Forms.TextBox()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnEdit = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtnoofdays = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtremarks = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtbalanceleave = New System.Windows.Forms.TextBox()
        Me.txttakeleave = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtallowleave = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtempidno = New System.Windows.Forms.TextBox()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmbregid
        '
        Me.cmbregid.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cmbregid.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbregid.Location = New System.Drawing.Point(202, 22)
        Me.cmbregid.Name = "cmbregid"
        Me.cmbregid.Size = New System.Drawing.Size(81, 28)
        Me.cmbregid.TabIndex = 199
        Me.cmbregid.Text = "0"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(28, 23)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 27)
        Me.Label7.TabIndex = 200
        Me.Label7.Text = "Entry No:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 73)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(199, 18)
        Me.Label1.TabIndex = 201
        Me.Label1.Text = "  Name of the Employee  "
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 122)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(839, 18)
        Me.Label2.TabIndex = 202
        Me.Label2.Text = "  Designation _________________________________ Department _____________________________________"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(19, 165)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(836, 18)
        Me.Label4.TabIndex = 204
        Me.Label4.Text = "  Purpose for Leave ___________________________________________________________________________"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(23, 210)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(832, 18)
        Me.Label5.TabIndex = 205
        Me.Label5.Text = "  Date of Leave From _________________________________ To _____________________________________"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(43, 259)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(812, 18)
        Me.Label6.TabIndex = 206
        Me.Label6.Text = "CL_________________ CPL _____________________ BL. Leave ___________________________________"
        '
        'DateTimePicker1leaveapply
        '
        Me.DateTimePicker1leaveapply.CustomFormat = "dd-MMM-yyyy"
        Me.DateTimePicker1leaveapply.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1leaveapply.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1leaveapply.Location = New System.Drawing.Point(549, 30)
        Me.DateTimePicker1leaveapply.Name = "DateTimePicker1leaveapply"
        Me.DateTimePicker1leaveapply.Size = New System.Drawing.Size(100, 20)
        Me.DateTimePicker1leaveapply.TabIndex = 209
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(426, 28)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 27)
        Me.Label10.TabIndex = 210
        Me.Label10.Text = "Date:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbname
        '
        Me.cmbname.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cmbname.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbname.Location = New System.Drawing.Point(202, 69)
        Me.cmbname.Name = "cmbname"
        Me.cmbname.Size = New System.Drawing.Size(324, 28)
        Me.cmbname.TabIndex = 211
        Me.cmbname.Text = "0"
        '
        'txtdes
        '
        Me.txtdes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtdes.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtdes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdes.ForeColor = System.Drawing.Color.Black
        Me.txtdes.Location = New System.Drawing.Point(202, 120)
        Me.txtdes.Name = "txtdes"
        Me.txtdes.Size = New System.Drawing.Size(138, 20)
        Me.txtdes.TabIndex = 212
        Me.txtdes.Text = " "
        '
        'txtdep
        '
        Me.txtdep.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtdep.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtdep.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdep.ForeColor = System.Drawing.Color.Black
        Me.txtdep.Location = New System.Drawing.Point(445, 120)
        Me.txtdep.Name = "txtdep"
        Me.txtdep.Size = New System.Drawing.Size(410, 20)
        Me.txtdep.TabIndex = 213
        Me.txtdep.Text = " "
        '
        'txtpurposeofleave
        '
        Me.txtpurposeofleave.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpurposeofleave.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtpurposeofleave.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpurposeofleave.ForeColor = System.Drawing.Color.Black
        Me.txtpurposeofleave.Location = New System.Drawing.Point(202, 167)
        Me.txtpurposeofleave.Name = "txtpurposeofleave"
        Me.txtpurposeofleave.Size = New System.Drawing.Size(468, 20)
        Me.txtpurposeofleave.TabIndex = 214
        Me.txtpurposeofleave.Text = " "
        '
        'DateTimePicker1from
        '
        Me.DateTimePicker1from.CustomFormat = "dd-MMM-yyyy"
        Me.DateTimePicker1from.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1from.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1from.Location = New System.Drawing.Point(202, 208)
        Me.DateTimePicker1from.Name = "DateTimePicker1from"
        Me.DateTimePicker1from.Size = New System.Drawing.Size(131, 20)
        Me.DateTimePicker1from.TabIndex = 215
        '
        'DateTimePicker2to
        '
        Me.DateTimePicker2to.CustomFormat = "dd-MMM-yyyy"
        Me.DateTimePicker2to.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2to.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker2to.Location = New System.Drawing.Point(523, 210)
        Me.DateTimePicker2to.Name = "DateTimePicker2to"
        Me.DateTimePicker2to.Size = New System.Drawing.Size(147, 20)
        Me.DateTimePicker2to.TabIndex = 216
        '
        'txtcl
        '
        Me.txtcl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcl.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtcl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcl.ForeColor = System.Drawing.Color.Black
        Me.txtcl.Location = New System.Drawing.Point(82, 257)
        Me.txtcl.Name = "txtcl"
        Me.txtcl.Size = New System.Drawing.Size(98, 20)
        Me.txtcl.TabIndex = 217
        Me.txtcl.Text = " "
        '
        'txtcpl
        '
        Me.txtcpl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcpl.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtcpl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcpl.ForeColor = System.Drawing.Color.Black
        Me.txtcpl.Location = New System.Drawing.Point(215, 257)
        Me.txtcpl.Name = "txtcpl"
        Me.txtcpl.Size = New System.Drawing.Size(145, 20)
        Me.txtcpl.TabIndex = 218
        Me.txtcpl.Text = " "
        '
        'txtblleave
        '
        Me.txtblleave.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtblleave.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtblleave.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtblleave.ForeColor = System.Drawing.Color.Black
        Me.txtblleave.Location = New System.Drawing.Point(440, 256)
        Me.txtblleave.Name = "txtblleave"
        Me.txtblleave.Size = New System.Drawing.Size(409, 20)
        Me.txtblleave.TabIndex = 219
        Me.txtblleave.Text = " "
        '
        'btnDelete
        '
        Me.btnDelete.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.ForeColor = System.Drawing.Color.Black
        Me.btnDelete.Location = New System.Drawing.Point(474, 349)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(72, 23)
        Me.btnDelete.TabIndex = 222
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.Black
        Me.btnCancel.Location = New System.Drawing.Point(569, 349)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 23)
        Me.btnCancel.TabIndex = 223
        Me.btnCancel.Text = "Ca&ncel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnEdit
        '
        Me.btnEdit.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnEdit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEdit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEdit.ForeColor = System.Drawing.Color.Black
        Me.btnEdit.Location = New System.Drawing.Point(339, 349)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(112, 23)
        Me.btnEdit.TabIndex = 221
        Me.btnEdit.Text = "&Edit_Print"
        Me.btnEdit.UseVisualStyleBackColor = False
        '
        'btnSave
        '
        Me.btnSave.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.ForeColor = System.Drawing.Color.Black
        Me.btnSave.Location = New System.Drawing.Point(224, 349)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(109, 23)
        Me.btnSave.TabIndex = 220
        Me.btnSave.Text = "&Save_Print"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(676, 167)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(117, 20)
        Me.Label3.TabIndex = 224
        Me.Label3.Text = "NO OF DAYS"
        '
        'txtnoofdays
        '
        Me.txtnoofdays.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtnoofdays.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtnoofdays.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtnoofdays.ForeColor = System.Drawing.Color.Black
        Me.txtnoofdays.Location = New System.Drawing.Point(799, 165)
        Me.txtnoofdays.Name = "txtnoofdays"
        Me.txtnoofdays.Size = New System.Drawing.Size(56, 20)
        Me.txtnoofdays.TabIndex = 225
        Me.txtnoofdays.Text = " 0"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(22, 298)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(106, 20)
        Me.Label8.TabIndex = 226
        Me.Label8.Text = "REMARKS :"
        '
        'txtremarks
        '
        Me.txtremarks.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtremarks.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtremarks.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtremarks.ForeColor = System.Drawing.Color.Black
        Me.txtremarks.Location = New System.Drawing.Point(124, 301)
        Me.txtremarks.Name = "txtremarks"
        Me.txtremarks.Size = New System.Drawing.Size(725, 20)
        Me.txtremarks.TabIndex = 227
        Me.txtremarks.Text = " "
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.GroupBox1.Controls.Add(Me.txtbalanceleave)
        Me.GroupBox1.Controls.Add(Me.txttakeleave)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.txtallowleave)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Location = New System.Drawing.Point(710, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(205, 102)
        Me.GroupBox1.TabIndex = 228
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Some Info"
        '
        'txtbalanceleave
        '
        Me.txtbalanceleave.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtbalanceleave.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtbalanceleave.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbalanceleave.ForeColor = System.Drawing.Color.Black
        Me.txtbalanceleave.Location = New System.Drawing.Point(133, 69)
        Me.txtbalanceleave.Name = "txtbalanceleave"
        Me.txtbalanceleave.ReadOnly = True
        Me.txtbalanceleave.Size = New System.Drawing.Size(63, 20)
        Me.txtbalanceleave.TabIndex = 234
        Me.txtbalanceleave.Text = " 0"
        '
        'txttakeleave
        '
        Me.txttakeleave.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txttakeleave.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txttakeleave.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttakeleave.ForeColor = System.Drawing.Color.Black
        Me.txttakeleave.Location = New System.Drawing.Point(133, 42)
        Me.txttakeleave.Name = "txttakeleave"
        Me.txttakeleave.ReadOnly = True
        Me.txttakeleave.Size = New System.Drawing.Size(65, 20)
        Me.txttakeleave.TabIndex = 234
        Me.txttakeleave.Text = " 0"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(5, 66)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(140, 27)
        Me.Label13.TabIndex = 233
        Me.Label13.Text = "Balance Leave"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(7, 39)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(140, 27)
        Me.Label12.TabIndex = 233
        Me.Label12.Text = "Take Leave"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtallowleave
        '
        Me.txtallowleave.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtallowleave.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtallowleave.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtallowleave.ForeColor = System.Drawing.Color.Black
        Me.txtallowleave.Location = New System.Drawing.Point(133, 17)
        Me.txtallowleave.Name = "txtallowleave"
        Me.txtallowleave.ReadOnly = True
        Me.txtallowleave.Size = New System.Drawing.Size(66, 20)
        Me.txtallowleave.TabIndex = 232
        Me.txtallowleave.Text = " 0"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(2, 14)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(140, 27)
        Me.Label11.TabIndex = 231
        Me.Label11.Text = " Allow Leave"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(532, 68)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 27)
        Me.Label9.TabIndex = 229
        Me.Label9.Text = " Emp Id."
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtempidno
        '
        Me.txtempidno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtempidno.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtempidno.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtempidno.ForeColor = System.Drawing.Color.Black
        Me.txtempidno.Location = New System.Drawing.Point(604, 71)
        Me.txtempidno.Name = "txtempidno"
        Me.txtempidno.ReadOnly = True
        Me.txtempidno.Size = New System.Drawing.Size(45, 20)
        Me.txtempidno.TabIndex = 230
        Me.txtempidno.Text = " 0"
        '
        'leavemaster
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(927, 530)
        Me.Controls.Add(Me.txtempidno)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.txtremarks)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtnoofdays)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.txtblleave)
        Me.Controls.Add(Me.txtcpl)
        Me.Controls.Add(Me.txtcl)
        Me.Controls.Add(Me.DateTimePicker2to)
        Me.Controls.Add(Me.DateTimePicker1from)
        Me.Controls.Add(Me.txtpurposeofleave)
        Me.Controls.Add(Me.txtdep)
        Me.Controls.Add(Me.txtdes)
        Me.Controls.Add(Me.cmbname)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.DateTimePicker1leaveapply)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmbregid)
        Me.Controls.Add(Me.Label7)
        Me.Name = "leavemaster"
        Me.Text = "leavemaster"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmbregid As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1leaveapply As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cmbname As System.Windows.Forms.ComboBox
    Friend WithEvents txtdes As System.Windows.Forms.TextBox
    Friend WithEvents txtdep As System.Windows.Forms.TextBox
    Friend WithEvents txtpurposeofleave As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker1from As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker2to As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtcl As System.Windows.Forms.TextBox
    Friend WithEvents txtcpl As System.Windows.Forms.TextBox
    Friend WithEvents txtblleave As System.Windows.Forms.TextBox
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtnoofdays As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtremarks As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtbalanceleave As System.Windows.Forms.TextBox
    Friend WithEvents txttakeleave As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtallowleave As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtempidno As System.Windows.Forms.TextBox
End Class
