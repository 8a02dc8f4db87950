<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class debitnoteentry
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
        Me.txtpartybalance = New System.Windows.Forms.TextBox()
        Me.txtproductname = New System.Windows.Forms.TextBox()
        Me.txtqty = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.DataGridView1ALLNOBATCH = New System.Windows.Forms.DataGridView()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.txtbatchnomiddile = New System.Windows.Forms.TextBox()
        Me.DataGridView1debitnoteitemdetail = New System.Windows.Forms.DataGridView()
        Me.txtentryno = New System.Windows.Forms.TextBox()
        Me.txtinvnoauoto = New System.Windows.Forms.TextBox()
        Me.txtseriesinvnomanual = New System.Windows.Forms.TextBox()
        Me.DATETIMEPIKERreg = New System.Windows.Forms.DateTimePicker()
        Me.txttime = New System.Windows.Forms.TextBox()
        Me.txtaddress2 = New System.Windows.Forms.TextBox()
        Me.cmbrefby = New System.Windows.Forms.ComboBox()
        Me.txtnotes = New System.Windows.Forms.TextBox()
        Me.txtamt = New System.Windows.Forms.TextBox()
        Me.txtdis = New System.Windows.Forms.TextBox()
        Me.txttax = New System.Windows.Forms.TextBox()
        Me.txtadj = New System.Windows.Forms.TextBox()
        Me.txtfrieghtamt = New System.Windows.Forms.TextBox()
        Me.txtcashdisper = New System.Windows.Forms.TextBox()
        Me.txtcashdisamt = New System.Windows.Forms.TextBox()
        Me.txtrounded = New System.Windows.Forms.TextBox()
        Me.txtnetamt = New System.Windows.Forms.TextBox()
        Me.txtreceiveamt = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.btndel = New System.Windows.Forms.Button()
        Me.lbltxtname = New System.Windows.Forms.Label()
        Me.lbltxtmobno = New System.Windows.Forms.Label()
        Me.lbltxtaddress1 = New System.Windows.Forms.Label()
        Me.lbltxtpartybalance = New System.Windows.Forms.Label()
        Me.lbltxtproductname = New System.Windows.Forms.Label()
        Me.lbltxtbatchnomiddile = New System.Windows.Forms.Label()
        Me.lbltxtentryno = New System.Windows.Forms.Label()
        Me.lbltxtinvnoauoto = New System.Windows.Forms.Label()
        Me.lbltxtseriesinvnomanual = New System.Windows.Forms.Label()
        Me.lblDATETIMEPIKERreg = New System.Windows.Forms.Label()
        Me.lbltxttime = New System.Windows.Forms.Label()
        Me.lbltxtaddress2 = New System.Windows.Forms.Label()
        Me.lblcmbrefby = New System.Windows.Forms.Label()
        Me.lbltxtnotes = New System.Windows.Forms.Label()
        Me.lbltxtamt = New System.Windows.Forms.Label()
        Me.lbltxtdis = New System.Windows.Forms.Label()
        Me.lbltxttax = New System.Windows.Forms.Label()
        Me.lbltxtadj = New System.Windows.Forms.Label()
        Me.lbltxtfrieghtamt = New System.Windows.Forms.Label()
        Me.lbltxtcashdisper = New System.Windows.Forms.Label()
        Me.lbltxtcashdisamt = New System.Windows.Forms.Label()
        Me.lbltxtrounded = New System.Windows.Forms.Label()
        Me.lbltxtnetamt = New System.Windows.Forms.Label()
        Me.lbltxtreceiveamt = New System.Windows.Forms.Label()
        Me.lblComboBox1 = New System.Windows.Forms.Label()
        Me.lbltxtqty = New System.Windows.Forms.Label()
        CType(Me.DataGridView1ALLNOBATCH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1debitnoteitemdetail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(105, 10)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(135, 22)
        Me.txtname.TabIndex = 0
        '
        'txtmobno
        '
        Me.txtmobno.Location = New System.Drawing.Point(350, 10)
        Me.txtmobno.Name = "txtmobno"
        Me.txtmobno.Size = New System.Drawing.Size(135, 22)
        Me.txtmobno.TabIndex = 1
        '
        'txtaddress1
        '
        Me.txtaddress1.Location = New System.Drawing.Point(595, 10)
        Me.txtaddress1.Name = "txtaddress1"
        Me.txtaddress1.Size = New System.Drawing.Size(135, 22)
        Me.txtaddress1.TabIndex = 2
        '
        'txtpartybalance
        '
        Me.txtpartybalance.Location = New System.Drawing.Point(840, 10)
        Me.txtpartybalance.Name = "txtpartybalance"
        Me.txtpartybalance.Size = New System.Drawing.Size(135, 22)
        Me.txtpartybalance.TabIndex = 3
        '
        'txtproductname
        '
        Me.txtproductname.Location = New System.Drawing.Point(105, 40)
        Me.txtproductname.Name = "txtproductname"
        Me.txtproductname.Size = New System.Drawing.Size(135, 22)
        Me.txtproductname.TabIndex = 4
        '
        'txtqty
        '
        Me.txtqty.Location = New System.Drawing.Point(500, 260)
        Me.txtqty.Name = "txtqty"
        Me.txtqty.Size = New System.Drawing.Size(100, 22)
        Me.txtqty.TabIndex = 5
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(255, 40)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(230, 20)
        Me.Label37.TabIndex = 5
        Me.Label37.Text = "Stock batches (no purchase from this party)"
        Me.Label37.Visible = False
        Me.Label37.AutoSize = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Location = New System.Drawing.Point(500, 40)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(230, 22)
        Me.GroupBox5.TabIndex = 6
        Me.GroupBox5.Text = "Batch No"
        Me.GroupBox5.Visible = False
        '
        'txtbatchnomiddile
        '
        Me.txtbatchnomiddile.Location = New System.Drawing.Point(840, 40)
        Me.txtbatchnomiddile.Name = "txtbatchnomiddile"
        Me.txtbatchnomiddile.Size = New System.Drawing.Size(135, 22)
        Me.txtbatchnomiddile.TabIndex = 7
        '
        'txtentryno
        '
        Me.txtentryno.Location = New System.Drawing.Point(105, 70)
        Me.txtentryno.Name = "txtentryno"
        Me.txtentryno.Size = New System.Drawing.Size(135, 22)
        Me.txtentryno.TabIndex = 8
        '
        'txtinvnoauoto
        '
        Me.txtinvnoauoto.Location = New System.Drawing.Point(350, 70)
        Me.txtinvnoauoto.Name = "txtinvnoauoto"
        Me.txtinvnoauoto.Size = New System.Drawing.Size(135, 22)
        Me.txtinvnoauoto.TabIndex = 9
        '
        'txtseriesinvnomanual
        '
        Me.txtseriesinvnomanual.Location = New System.Drawing.Point(595, 70)
        Me.txtseriesinvnomanual.Name = "txtseriesinvnomanual"
        Me.txtseriesinvnomanual.Size = New System.Drawing.Size(135, 22)
        Me.txtseriesinvnomanual.TabIndex = 10
        '
        'DATETIMEPIKERreg
        '
        Me.DATETIMEPIKERreg.Location = New System.Drawing.Point(840, 70)
        Me.DATETIMEPIKERreg.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DATETIMEPIKERreg.Name = "DATETIMEPIKERreg"
        Me.DATETIMEPIKERreg.Size = New System.Drawing.Size(135, 22)
        Me.DATETIMEPIKERreg.TabIndex = 11
        '
        'txttime
        '
        Me.txttime.Location = New System.Drawing.Point(105, 100)
        Me.txttime.Name = "txttime"
        Me.txttime.Size = New System.Drawing.Size(135, 22)
        Me.txttime.TabIndex = 12
        '
        'txtaddress2
        '
        Me.txtaddress2.Location = New System.Drawing.Point(350, 100)
        Me.txtaddress2.Name = "txtaddress2"
        Me.txtaddress2.Size = New System.Drawing.Size(135, 22)
        Me.txtaddress2.TabIndex = 13
        '
        'cmbrefby
        '
        Me.cmbrefby.Location = New System.Drawing.Point(595, 100)
        Me.cmbrefby.Name = "cmbrefby"
        Me.cmbrefby.Size = New System.Drawing.Size(135, 22)
        Me.cmbrefby.TabIndex = 14
        '
        'txtnotes
        '
        Me.txtnotes.Location = New System.Drawing.Point(840, 100)
        Me.txtnotes.Name = "txtnotes"
        Me.txtnotes.Size = New System.Drawing.Size(135, 22)
        Me.txtnotes.TabIndex = 15
        '
        'txtamt
        '
        Me.txtamt.Location = New System.Drawing.Point(105, 130)
        Me.txtamt.Name = "txtamt"
        Me.txtamt.Size = New System.Drawing.Size(135, 22)
        Me.txtamt.TabIndex = 16
        '
        'txtdis
        '
        Me.txtdis.Location = New System.Drawing.Point(350, 130)
        Me.txtdis.Name = "txtdis"
        Me.txtdis.Size = New System.Drawing.Size(135, 22)
        Me.txtdis.TabIndex = 17
        '
        'txttax
        '
        Me.txttax.Location = New System.Drawing.Point(595, 130)
        Me.txttax.Name = "txttax"
        Me.txttax.Size = New System.Drawing.Size(135, 22)
        Me.txttax.TabIndex = 18
        '
        'txtadj
        '
        Me.txtadj.Location = New System.Drawing.Point(840, 130)
        Me.txtadj.Name = "txtadj"
        Me.txtadj.Size = New System.Drawing.Size(135, 22)
        Me.txtadj.TabIndex = 19
        '
        'txtfrieghtamt
        '
        Me.txtfrieghtamt.Location = New System.Drawing.Point(105, 160)
        Me.txtfrieghtamt.Name = "txtfrieghtamt"
        Me.txtfrieghtamt.Size = New System.Drawing.Size(135, 22)
        Me.txtfrieghtamt.TabIndex = 20
        '
        'txtcashdisper
        '
        Me.txtcashdisper.Location = New System.Drawing.Point(350, 160)
        Me.txtcashdisper.Name = "txtcashdisper"
        Me.txtcashdisper.Size = New System.Drawing.Size(135, 22)
        Me.txtcashdisper.TabIndex = 21
        '
        'txtcashdisamt
        '
        Me.txtcashdisamt.Location = New System.Drawing.Point(595, 160)
        Me.txtcashdisamt.Name = "txtcashdisamt"
        Me.txtcashdisamt.Size = New System.Drawing.Size(135, 22)
        Me.txtcashdisamt.TabIndex = 22
        '
        'txtrounded
        '
        Me.txtrounded.Location = New System.Drawing.Point(840, 160)
        Me.txtrounded.Name = "txtrounded"
        Me.txtrounded.Size = New System.Drawing.Size(135, 22)
        Me.txtrounded.TabIndex = 23
        '
        'txtnetamt
        '
        Me.txtnetamt.Location = New System.Drawing.Point(105, 190)
        Me.txtnetamt.Name = "txtnetamt"
        Me.txtnetamt.Size = New System.Drawing.Size(135, 22)
        Me.txtnetamt.TabIndex = 24
        '
        'txtreceiveamt
        '
        Me.txtreceiveamt.Location = New System.Drawing.Point(350, 190)
        Me.txtreceiveamt.Name = "txtreceiveamt"
        Me.txtreceiveamt.Size = New System.Drawing.Size(135, 22)
        Me.txtreceiveamt.TabIndex = 25
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(595, 190)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(135, 22)
        Me.ComboBox1.TabIndex = 26
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(745, 190)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(230, 28)
        Me.Button1.TabIndex = 27
        Me.Button1.Text = "Save"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(10, 220)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(230, 28)
        Me.Button2.TabIndex = 28
        Me.Button2.Text = "Update"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(255, 220)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(230, 20)
        Me.Label17.TabIndex = 29
        Me.Label17.Text = "New"
        Me.Label17.AutoSize = False
        '
        'btndel
        '
        Me.btndel.Location = New System.Drawing.Point(500, 220)
        Me.btndel.Name = "btndel"
        Me.btndel.Size = New System.Drawing.Size(230, 28)
        Me.btndel.TabIndex = 30
        Me.btndel.Text = "Delete"
        Me.btndel.UseVisualStyleBackColor = True
        Me.btndel.Visible = False
        '
        'DataGridView1ALLNOBATCH
        '
        Me.DataGridView1ALLNOBATCH.AllowUserToAddRows = False
        Me.DataGridView1ALLNOBATCH.ColumnCount = 12
        Me.DataGridView1ALLNOBATCH.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1ALLNOBATCH.Location = New System.Drawing.Point(10, 260)
        Me.DataGridView1ALLNOBATCH.Name = "DataGridView1ALLNOBATCH"
        Me.DataGridView1ALLNOBATCH.Size = New System.Drawing.Size(980, 250)
        Me.DataGridView1ALLNOBATCH.TabIndex = 31
        Me.DataGridView1ALLNOBATCH.Visible = False
        '
        'DataGridView1debitnoteitemdetail
        '
        Me.DataGridView1debitnoteitemdetail.AllowUserToAddRows = False
        Me.DataGridView1debitnoteitemdetail.ColumnCount = 28
        Me.DataGridView1debitnoteitemdetail.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1debitnoteitemdetail.Location = New System.Drawing.Point(10, 520)
        Me.DataGridView1debitnoteitemdetail.Name = "DataGridView1debitnoteitemdetail"
        Me.DataGridView1debitnoteitemdetail.Size = New System.Drawing.Size(980, 250)
        Me.DataGridView1debitnoteitemdetail.TabIndex = 32
        '
        'debitnoteentry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1000, 700)
        Me.Controls.Add(Me.btndel)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.txtreceiveamt)
        Me.Controls.Add(Me.txtnetamt)
        Me.Controls.Add(Me.txtrounded)
        Me.Controls.Add(Me.txtcashdisamt)
        Me.Controls.Add(Me.txtcashdisper)
        Me.Controls.Add(Me.txtfrieghtamt)
        Me.Controls.Add(Me.txtadj)
        Me.Controls.Add(Me.txttax)
        Me.Controls.Add(Me.txtdis)
        Me.Controls.Add(Me.txtamt)
        Me.Controls.Add(Me.txtnotes)
        Me.Controls.Add(Me.cmbrefby)
        Me.Controls.Add(Me.txtaddress2)
        Me.Controls.Add(Me.txttime)
        Me.Controls.Add(Me.DATETIMEPIKERreg)
        Me.Controls.Add(Me.txtseriesinvnomanual)
        Me.Controls.Add(Me.txtinvnoauoto)
        Me.Controls.Add(Me.txtentryno)
        Me.Controls.Add(Me.DataGridView1debitnoteitemdetail)
        Me.Controls.Add(Me.txtbatchnomiddile)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.DataGridView1ALLNOBATCH)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.txtqty)
        Me.Controls.Add(Me.txtproductname)
        Me.Controls.Add(Me.txtpartybalance)
        Me.Controls.Add(Me.txtaddress1)
        Me.Controls.Add(Me.txtmobno)
        Me.Controls.Add(Me.txtname)
        '
        'lbltxtname
        '
        Me.lbltxtname.Location = New System.Drawing.Point(10, 13)
        Me.lbltxtname.Name = "lbltxtname"
        Me.lbltxtname.Size = New System.Drawing.Size(93, 18)
        Me.lbltxtname.Text = "Account Name"
        Me.Controls.Add(Me.lbltxtname)
        '
        'lbltxtmobno
        '
        Me.lbltxtmobno.Location = New System.Drawing.Point(255, 13)
        Me.lbltxtmobno.Name = "lbltxtmobno"
        Me.lbltxtmobno.Size = New System.Drawing.Size(93, 18)
        Me.lbltxtmobno.Text = "Mobile No"
        Me.Controls.Add(Me.lbltxtmobno)
        '
        'lbltxtaddress1
        '
        Me.lbltxtaddress1.Location = New System.Drawing.Point(500, 13)
        Me.lbltxtaddress1.Name = "lbltxtaddress1"
        Me.lbltxtaddress1.Size = New System.Drawing.Size(93, 18)
        Me.lbltxtaddress1.Text = "Address 1"
        Me.Controls.Add(Me.lbltxtaddress1)
        '
        'lbltxtpartybalance
        '
        Me.lbltxtpartybalance.Location = New System.Drawing.Point(745, 13)
        Me.lbltxtpartybalance.Name = "lbltxtpartybalance"
        Me.lbltxtpartybalance.Size = New System.Drawing.Size(93, 18)
        Me.lbltxtpartybalance.Text = "Party Balance"
        Me.Controls.Add(Me.lbltxtpartybalance)
        '
        'lbltxtproductname
        '
        Me.lbltxtproductname.Location = New System.Drawing.Point(10, 43)
        Me.lbltxtproductname.Name = "lbltxtproductname"
        Me.lbltxtproductname.Size = New System.Drawing.Size(93, 18)
        Me.lbltxtproductname.Text = "Item Name"
        Me.Controls.Add(Me.lbltxtproductname)
        '
        'lbltxtbatchnomiddile
        '
        Me.lbltxtbatchnomiddile.Location = New System.Drawing.Point(745, 43)
        Me.lbltxtbatchnomiddile.Name = "lbltxtbatchnomiddile"
        Me.lbltxtbatchnomiddile.Size = New System.Drawing.Size(93, 18)
        Me.lbltxtbatchnomiddile.Text = "Batch No"
        Me.Controls.Add(Me.lbltxtbatchnomiddile)
        '
        'lbltxtentryno
        '
        Me.lbltxtentryno.Location = New System.Drawing.Point(10, 73)
        Me.lbltxtentryno.Name = "lbltxtentryno"
        Me.lbltxtentryno.Size = New System.Drawing.Size(93, 18)
        Me.lbltxtentryno.Text = "Entry No"
        Me.Controls.Add(Me.lbltxtentryno)
        '
        'lbltxtinvnoauoto
        '
        Me.lbltxtinvnoauoto.Location = New System.Drawing.Point(255, 73)
        Me.lbltxtinvnoauoto.Name = "lbltxtinvnoauoto"
        Me.lbltxtinvnoauoto.Size = New System.Drawing.Size(93, 18)
        Me.lbltxtinvnoauoto.Text = "Debit Note No"
        Me.Controls.Add(Me.lbltxtinvnoauoto)
        '
        'lbltxtseriesinvnomanual
        '
        Me.lbltxtseriesinvnomanual.Location = New System.Drawing.Point(500, 73)
        Me.lbltxtseriesinvnomanual.Name = "lbltxtseriesinvnomanual"
        Me.lbltxtseriesinvnomanual.Size = New System.Drawing.Size(93, 18)
        Me.lbltxtseriesinvnomanual.Text = "Party Inv No"
        Me.Controls.Add(Me.lbltxtseriesinvnomanual)
        '
        'lblDATETIMEPIKERreg
        '
        Me.lblDATETIMEPIKERreg.Location = New System.Drawing.Point(745, 73)
        Me.lblDATETIMEPIKERreg.Name = "lblDATETIMEPIKERreg"
        Me.lblDATETIMEPIKERreg.Size = New System.Drawing.Size(93, 18)
        Me.lblDATETIMEPIKERreg.Text = "Date"
        Me.Controls.Add(Me.lblDATETIMEPIKERreg)
        '
        'lbltxttime
        '
        Me.lbltxttime.Location = New System.Drawing.Point(10, 103)
        Me.lbltxttime.Name = "lbltxttime"
        Me.lbltxttime.Size = New System.Drawing.Size(93, 18)
        Me.lbltxttime.Text = "Time"
        Me.Controls.Add(Me.lbltxttime)
        '
        'lbltxtaddress2
        '
        Me.lbltxtaddress2.Location = New System.Drawing.Point(255, 103)
        Me.lbltxtaddress2.Name = "lbltxtaddress2"
        Me.lbltxtaddress2.Size = New System.Drawing.Size(93, 18)
        Me.lbltxtaddress2.Text = "Address 2"
        Me.Controls.Add(Me.lbltxtaddress2)
        '
        'lblcmbrefby
        '
        Me.lblcmbrefby.Location = New System.Drawing.Point(500, 103)
        Me.lblcmbrefby.Name = "lblcmbrefby"
        Me.lblcmbrefby.Size = New System.Drawing.Size(93, 18)
        Me.lblcmbrefby.Text = "Ref By"
        Me.Controls.Add(Me.lblcmbrefby)
        '
        'lbltxtnotes
        '
        Me.lbltxtnotes.Location = New System.Drawing.Point(745, 103)
        Me.lbltxtnotes.Name = "lbltxtnotes"
        Me.lbltxtnotes.Size = New System.Drawing.Size(93, 18)
        Me.lbltxtnotes.Text = "Notes"
        Me.Controls.Add(Me.lbltxtnotes)
        '
        'lbltxtamt
        '
        Me.lbltxtamt.Location = New System.Drawing.Point(10, 133)
        Me.lbltxtamt.Name = "lbltxtamt"
        Me.lbltxtamt.Size = New System.Drawing.Size(93, 18)
        Me.lbltxtamt.Text = "Amount"
        Me.Controls.Add(Me.lbltxtamt)
        '
        'lbltxtdis
        '
        Me.lbltxtdis.Location = New System.Drawing.Point(255, 133)
        Me.lbltxtdis.Name = "lbltxtdis"
        Me.lbltxtdis.Size = New System.Drawing.Size(93, 18)
        Me.lbltxtdis.Text = "Discount"
        Me.Controls.Add(Me.lbltxtdis)
        '
        'lbltxttax
        '
        Me.lbltxttax.Location = New System.Drawing.Point(500, 133)
        Me.lbltxttax.Name = "lbltxttax"
        Me.lbltxttax.Size = New System.Drawing.Size(93, 18)
        Me.lbltxttax.Text = "Tax Amt"
        Me.Controls.Add(Me.lbltxttax)
        '
        'lbltxtadj
        '
        Me.lbltxtadj.Location = New System.Drawing.Point(745, 133)
        Me.lbltxtadj.Name = "lbltxtadj"
        Me.lbltxtadj.Size = New System.Drawing.Size(93, 18)
        Me.lbltxtadj.Text = "Add/Less"
        Me.Controls.Add(Me.lbltxtadj)
        '
        'lbltxtfrieghtamt
        '
        Me.lbltxtfrieghtamt.Location = New System.Drawing.Point(10, 163)
        Me.lbltxtfrieghtamt.Name = "lbltxtfrieghtamt"
        Me.lbltxtfrieghtamt.Size = New System.Drawing.Size(93, 18)
        Me.lbltxtfrieghtamt.Text = "Freight"
        Me.Controls.Add(Me.lbltxtfrieghtamt)
        '
        'lbltxtcashdisper
        '
        Me.lbltxtcashdisper.Location = New System.Drawing.Point(255, 163)
        Me.lbltxtcashdisper.Name = "lbltxtcashdisper"
        Me.lbltxtcashdisper.Size = New System.Drawing.Size(93, 18)
        Me.lbltxtcashdisper.Text = "Cash Dis %"
        Me.Controls.Add(Me.lbltxtcashdisper)
        '
        'lbltxtcashdisamt
        '
        Me.lbltxtcashdisamt.Location = New System.Drawing.Point(500, 163)
        Me.lbltxtcashdisamt.Name = "lbltxtcashdisamt"
        Me.lbltxtcashdisamt.Size = New System.Drawing.Size(93, 18)
        Me.lbltxtcashdisamt.Text = "Cash Dis Amt"
        Me.Controls.Add(Me.lbltxtcashdisamt)
        '
        'lbltxtrounded
        '
        Me.lbltxtrounded.Location = New System.Drawing.Point(745, 163)
        Me.lbltxtrounded.Name = "lbltxtrounded"
        Me.lbltxtrounded.Size = New System.Drawing.Size(93, 18)
        Me.lbltxtrounded.Text = "Round Off"
        Me.Controls.Add(Me.lbltxtrounded)
        '
        'lbltxtnetamt
        '
        Me.lbltxtnetamt.Location = New System.Drawing.Point(10, 193)
        Me.lbltxtnetamt.Name = "lbltxtnetamt"
        Me.lbltxtnetamt.Size = New System.Drawing.Size(93, 18)
        Me.lbltxtnetamt.Text = "Net Amt"
        Me.Controls.Add(Me.lbltxtnetamt)
        '
        'lbltxtreceiveamt
        '
        Me.lbltxtreceiveamt.Location = New System.Drawing.Point(255, 193)
        Me.lbltxtreceiveamt.Name = "lbltxtreceiveamt"
        Me.lbltxtreceiveamt.Size = New System.Drawing.Size(93, 18)
        Me.lbltxtreceiveamt.Text = "Paid Amt"
        Me.Controls.Add(Me.lbltxtreceiveamt)
        '
        'lblComboBox1
        '
        Me.lblComboBox1.Location = New System.Drawing.Point(500, 193)
        Me.lblComboBox1.Name = "lblComboBox1"
        Me.lblComboBox1.Size = New System.Drawing.Size(93, 18)
        Me.lblComboBox1.Text = "Cash/Credit"
        Me.Controls.Add(Me.lblComboBox1)
        '
        'lbltxtqty
        '
        Me.lbltxtqty.Location = New System.Drawing.Point(440, 263)
        Me.lbltxtqty.Name = "lbltxtqty"
        Me.lbltxtqty.Size = New System.Drawing.Size(58, 18)
        Me.lbltxtqty.Text = "Qty"
        Me.Controls.Add(Me.lbltxtqty)
        Me.Name = "debitnoteentry"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "debitnoteentry"
        CType(Me.DataGridView1ALLNOBATCH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1debitnoteitemdetail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    Friend WithEvents txtmobno As System.Windows.Forms.TextBox
    Friend WithEvents txtaddress1 As System.Windows.Forms.TextBox
    Friend WithEvents txtpartybalance As System.Windows.Forms.TextBox
    Friend WithEvents txtproductname As System.Windows.Forms.TextBox
    Friend WithEvents txtqty As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1ALLNOBATCH As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents txtbatchnomiddile As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1debitnoteitemdetail As System.Windows.Forms.DataGridView
    Friend WithEvents txtentryno As System.Windows.Forms.TextBox
    Friend WithEvents txtinvnoauoto As System.Windows.Forms.TextBox
    Friend WithEvents txtseriesinvnomanual As System.Windows.Forms.TextBox
    Friend WithEvents DATETIMEPIKERreg As System.Windows.Forms.DateTimePicker
    Friend WithEvents txttime As System.Windows.Forms.TextBox
    Friend WithEvents txtaddress2 As System.Windows.Forms.TextBox
    Friend WithEvents cmbrefby As System.Windows.Forms.ComboBox
    Friend WithEvents txtnotes As System.Windows.Forms.TextBox
    Friend WithEvents txtamt As System.Windows.Forms.TextBox
    Friend WithEvents txtdis As System.Windows.Forms.TextBox
    Friend WithEvents txttax As System.Windows.Forms.TextBox
    Friend WithEvents txtadj As System.Windows.Forms.TextBox
    Friend WithEvents txtfrieghtamt As System.Windows.Forms.TextBox
    Friend WithEvents txtcashdisper As System.Windows.Forms.TextBox
    Friend WithEvents txtcashdisamt As System.Windows.Forms.TextBox
    Friend WithEvents txtrounded As System.Windows.Forms.TextBox
    Friend WithEvents txtnetamt As System.Windows.Forms.TextBox
    Friend WithEvents txtreceiveamt As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents btndel As System.Windows.Forms.Button
    Friend WithEvents lbltxtname As System.Windows.Forms.Label
    Friend WithEvents lbltxtmobno As System.Windows.Forms.Label
    Friend WithEvents lbltxtaddress1 As System.Windows.Forms.Label
    Friend WithEvents lbltxtpartybalance As System.Windows.Forms.Label
    Friend WithEvents lbltxtproductname As System.Windows.Forms.Label
    Friend WithEvents lbltxtbatchnomiddile As System.Windows.Forms.Label
    Friend WithEvents lbltxtentryno As System.Windows.Forms.Label
    Friend WithEvents lbltxtinvnoauoto As System.Windows.Forms.Label
    Friend WithEvents lbltxtseriesinvnomanual As System.Windows.Forms.Label
    Friend WithEvents lblDATETIMEPIKERreg As System.Windows.Forms.Label
    Friend WithEvents lbltxttime As System.Windows.Forms.Label
    Friend WithEvents lbltxtaddress2 As System.Windows.Forms.Label
    Friend WithEvents lblcmbrefby As System.Windows.Forms.Label
    Friend WithEvents lbltxtnotes As System.Windows.Forms.Label
    Friend WithEvents lbltxtamt As System.Windows.Forms.Label
    Friend WithEvents lbltxtdis As System.Windows.Forms.Label
    Friend WithEvents lbltxttax As System.Windows.Forms.Label
    Friend WithEvents lbltxtadj As System.Windows.Forms.Label
    Friend WithEvents lbltxtfrieghtamt As System.Windows.Forms.Label
    Friend WithEvents lbltxtcashdisper As System.Windows.Forms.Label
    Friend WithEvents lbltxtcashdisamt As System.Windows.Forms.Label
    Friend WithEvents lbltxtrounded As System.Windows.Forms.Label
    Friend WithEvents lbltxtnetamt As System.Windows.Forms.Label
    Friend WithEvents lbltxtreceiveamt As System.Windows.Forms.Label
    Friend WithEvents lblComboBox1 As System.Windows.Forms.Label
    Friend WithEvents lbltxtqty As System.Windows.Forms.Label
End Class
