<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class saleentry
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
        Me.txtentryno = New System.Windows.Forms.TextBox()
        Me.txtinvno = New System.Windows.Forms.TextBox()
        Me.txtseries = New System.Windows.Forms.TextBox()
        Me.DATETIMEPIKERreg = New System.Windows.Forms.DateTimePicker()
        Me.txttime = New System.Windows.Forms.TextBox()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.txtaddress1 = New System.Windows.Forms.TextBox()
        Me.txtaddress2 = New System.Windows.Forms.TextBox()
        Me.txtmobno = New System.Windows.Forms.TextBox()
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
        Me.DataGridView1itemsale = New System.Windows.Forms.DataGridView()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtproductname = New System.Windows.Forms.TextBox()
        Me.DataGridView1ALLNOBATCH = New System.Windows.Forms.DataGridView()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.txtbatchno = New System.Windows.Forms.TextBox()
        Me.txtitemnotes = New System.Windows.Forms.TextBox()
        Me.txtpatientregno = New System.Windows.Forms.TextBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.txtmrpvalue = New System.Windows.Forms.TextBox()
        Me.txttotalqty = New System.Windows.Forms.TextBox()
        Me.txttotalkacha = New System.Windows.Forms.TextBox()
        Me.txtdiskacha = New System.Windows.Forms.TextBox()
        Me.txttaxkacha = New System.Windows.Forms.TextBox()
        Me.txtnetamtkacha = New System.Windows.Forms.TextBox()
        Me.lblusername = New System.Windows.Forms.Label()
        Me.txtageandgender = New System.Windows.Forms.TextBox()
        Me.txtregbillno = New System.Windows.Forms.TextBox()
        Me.chkroundoff = New System.Windows.Forms.CheckBox()
        Me.lblbillseries = New System.Windows.Forms.Label()
        Me.txtmrp = New System.Windows.Forms.TextBox()
        Me.txtsale = New System.Windows.Forms.TextBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.txtgstper = New System.Windows.Forms.TextBox()
        Me.txtbatchstock = New System.Windows.Forms.TextBox()
        Me.btndel = New System.Windows.Forms.Button()
        CType(Me.DataGridView1itemsale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1ALLNOBATCH, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtentryno
        '
        Me.txtentryno.Location = New System.Drawing.Point(10, 10)
        Me.txtentryno.Name = "txtentryno"
        Me.txtentryno.Size = New System.Drawing.Size(230, 22)
        Me.txtentryno.TabIndex = 0
        '
        'txtinvno
        '
        Me.txtinvno.Location = New System.Drawing.Point(255, 10)
        Me.txtinvno.Name = "txtinvno"
        Me.txtinvno.Size = New System.Drawing.Size(230, 22)
        Me.txtinvno.TabIndex = 1
        '
        'txtseries
        '
        Me.txtseries.Location = New System.Drawing.Point(500, 10)
        Me.txtseries.Name = "txtseries"
        Me.txtseries.Size = New System.Drawing.Size(230, 22)
        Me.txtseries.TabIndex = 2
        '
        'DATETIMEPIKERreg
        '
        Me.DATETIMEPIKERreg.Location = New System.Drawing.Point(745, 10)
        Me.DATETIMEPIKERreg.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DATETIMEPIKERreg.Name = "DATETIMEPIKERreg"
        Me.DATETIMEPIKERreg.Size = New System.Drawing.Size(230, 22)
        Me.DATETIMEPIKERreg.TabIndex = 3
        '
        'txttime
        '
        Me.txttime.Location = New System.Drawing.Point(10, 40)
        Me.txttime.Name = "txttime"
        Me.txttime.Size = New System.Drawing.Size(230, 22)
        Me.txttime.TabIndex = 4
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(255, 40)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(230, 22)
        Me.txtname.TabIndex = 5
        '
        'txtaddress1
        '
        Me.txtaddress1.Location = New System.Drawing.Point(500, 40)
        Me.txtaddress1.Name = "txtaddress1"
        Me.txtaddress1.Size = New System.Drawing.Size(230, 22)
        Me.txtaddress1.TabIndex = 6
        '
        'txtaddress2
        '
        Me.txtaddress2.Location = New System.Drawing.Point(745, 40)
        Me.txtaddress2.Name = "txtaddress2"
        Me.txtaddress2.Size = New System.Drawing.Size(230, 22)
        Me.txtaddress2.TabIndex = 7
        '
        'txtmobno
        '
        Me.txtmobno.Location = New System.Drawing.Point(10, 70)
        Me.txtmobno.Name = "txtmobno"
        Me.txtmobno.Size = New System.Drawing.Size(230, 22)
        Me.txtmobno.TabIndex = 8
        '
        'cmbrefby
        '
        Me.cmbrefby.Location = New System.Drawing.Point(255, 70)
        Me.cmbrefby.Name = "cmbrefby"
        Me.cmbrefby.Size = New System.Drawing.Size(230, 22)
        Me.cmbrefby.TabIndex = 9
        '
        'txtnotes
        '
        Me.txtnotes.Location = New System.Drawing.Point(500, 70)
        Me.txtnotes.Name = "txtnotes"
        Me.txtnotes.Size = New System.Drawing.Size(230, 22)
        Me.txtnotes.TabIndex = 10
        '
        'txtamt
        '
        Me.txtamt.Location = New System.Drawing.Point(745, 70)
        Me.txtamt.Name = "txtamt"
        Me.txtamt.Size = New System.Drawing.Size(230, 22)
        Me.txtamt.TabIndex = 11
        '
        'txtdis
        '
        Me.txtdis.Location = New System.Drawing.Point(10, 100)
        Me.txtdis.Name = "txtdis"
        Me.txtdis.Size = New System.Drawing.Size(230, 22)
        Me.txtdis.TabIndex = 12
        '
        'txttax
        '
        Me.txttax.Location = New System.Drawing.Point(255, 100)
        Me.txttax.Name = "txttax"
        Me.txttax.Size = New System.Drawing.Size(230, 22)
        Me.txttax.TabIndex = 13
        '
        'txtadj
        '
        Me.txtadj.Location = New System.Drawing.Point(500, 100)
        Me.txtadj.Name = "txtadj"
        Me.txtadj.Size = New System.Drawing.Size(230, 22)
        Me.txtadj.TabIndex = 14
        '
        'txtfrieghtamt
        '
        Me.txtfrieghtamt.Location = New System.Drawing.Point(745, 100)
        Me.txtfrieghtamt.Name = "txtfrieghtamt"
        Me.txtfrieghtamt.Size = New System.Drawing.Size(230, 22)
        Me.txtfrieghtamt.TabIndex = 15
        '
        'txtcashdisper
        '
        Me.txtcashdisper.Location = New System.Drawing.Point(10, 130)
        Me.txtcashdisper.Name = "txtcashdisper"
        Me.txtcashdisper.Size = New System.Drawing.Size(230, 22)
        Me.txtcashdisper.TabIndex = 16
        '
        'txtcashdisamt
        '
        Me.txtcashdisamt.Location = New System.Drawing.Point(255, 130)
        Me.txtcashdisamt.Name = "txtcashdisamt"
        Me.txtcashdisamt.Size = New System.Drawing.Size(230, 22)
        Me.txtcashdisamt.TabIndex = 17
        '
        'txtrounded
        '
        Me.txtrounded.Location = New System.Drawing.Point(500, 130)
        Me.txtrounded.Name = "txtrounded"
        Me.txtrounded.Size = New System.Drawing.Size(230, 22)
        Me.txtrounded.TabIndex = 18
        '
        'txtnetamt
        '
        Me.txtnetamt.Location = New System.Drawing.Point(745, 130)
        Me.txtnetamt.Name = "txtnetamt"
        Me.txtnetamt.Size = New System.Drawing.Size(230, 22)
        Me.txtnetamt.TabIndex = 19
        '
        'txtreceiveamt
        '
        Me.txtreceiveamt.Location = New System.Drawing.Point(10, 160)
        Me.txtreceiveamt.Name = "txtreceiveamt"
        Me.txtreceiveamt.Size = New System.Drawing.Size(230, 22)
        Me.txtreceiveamt.TabIndex = 20
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(255, 160)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(230, 22)
        Me.ComboBox1.TabIndex = 21
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(500, 160)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(230, 28)
        Me.Button1.TabIndex = 22
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(745, 160)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(230, 28)
        Me.Button2.TabIndex = 23
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(10, 190)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(230, 20)
        Me.Label17.TabIndex = 24
        Me.Label17.Text = "Label17"
        Me.Label17.AutoSize = False
        '
        'txtproductname
        '
        Me.txtproductname.Location = New System.Drawing.Point(255, 190)
        Me.txtproductname.Name = "txtproductname"
        Me.txtproductname.Size = New System.Drawing.Size(230, 22)
        Me.txtproductname.TabIndex = 25
        '
        'GroupBox5
        '
        Me.GroupBox5.Location = New System.Drawing.Point(500, 190)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(230, 22)
        Me.GroupBox5.TabIndex = 26
        Me.GroupBox5.Text = "GroupBox5"
        Me.GroupBox5.Visible = False
        '
        'txtbatchno
        '
        Me.txtbatchno.Location = New System.Drawing.Point(745, 190)
        Me.txtbatchno.Name = "txtbatchno"
        Me.txtbatchno.Size = New System.Drawing.Size(230, 22)
        Me.txtbatchno.TabIndex = 27
        '
        'txtitemnotes
        '
        Me.txtitemnotes.Location = New System.Drawing.Point(10, 220)
        Me.txtitemnotes.Name = "txtitemnotes"
        Me.txtitemnotes.Size = New System.Drawing.Size(230, 22)
        Me.txtitemnotes.TabIndex = 28
        '
        'txtpatientregno
        '
        Me.txtpatientregno.Location = New System.Drawing.Point(255, 220)
        Me.txtpatientregno.Name = "txtpatientregno"
        Me.txtpatientregno.Size = New System.Drawing.Size(230, 22)
        Me.txtpatientregno.TabIndex = 29
        '
        'CheckBox5
        '
        Me.CheckBox5.Location = New System.Drawing.Point(500, 220)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(230, 24)
        Me.CheckBox5.TabIndex = 30
        Me.CheckBox5.Text = "CheckBox5"
        '
        'txtmrpvalue
        '
        Me.txtmrpvalue.Location = New System.Drawing.Point(745, 220)
        Me.txtmrpvalue.Name = "txtmrpvalue"
        Me.txtmrpvalue.Size = New System.Drawing.Size(230, 22)
        Me.txtmrpvalue.TabIndex = 31
        '
        'txttotalqty
        '
        Me.txttotalqty.Location = New System.Drawing.Point(10, 250)
        Me.txttotalqty.Name = "txttotalqty"
        Me.txttotalqty.Size = New System.Drawing.Size(230, 22)
        Me.txttotalqty.TabIndex = 32
        '
        'txttotalkacha
        '
        Me.txttotalkacha.Location = New System.Drawing.Point(255, 250)
        Me.txttotalkacha.Name = "txttotalkacha"
        Me.txttotalkacha.Size = New System.Drawing.Size(230, 22)
        Me.txttotalkacha.TabIndex = 33
        '
        'txtdiskacha
        '
        Me.txtdiskacha.Location = New System.Drawing.Point(500, 250)
        Me.txtdiskacha.Name = "txtdiskacha"
        Me.txtdiskacha.Size = New System.Drawing.Size(230, 22)
        Me.txtdiskacha.TabIndex = 34
        '
        'txttaxkacha
        '
        Me.txttaxkacha.Location = New System.Drawing.Point(745, 250)
        Me.txttaxkacha.Name = "txttaxkacha"
        Me.txttaxkacha.Size = New System.Drawing.Size(230, 22)
        Me.txttaxkacha.TabIndex = 35
        '
        'txtnetamtkacha
        '
        Me.txtnetamtkacha.Location = New System.Drawing.Point(10, 280)
        Me.txtnetamtkacha.Name = "txtnetamtkacha"
        Me.txtnetamtkacha.Size = New System.Drawing.Size(230, 22)
        Me.txtnetamtkacha.TabIndex = 36
        '
        'lblusername
        '
        Me.lblusername.Location = New System.Drawing.Point(255, 280)
        Me.lblusername.Name = "lblusername"
        Me.lblusername.Size = New System.Drawing.Size(230, 20)
        Me.lblusername.TabIndex = 37
        Me.lblusername.Text = "lblusername"
        Me.lblusername.AutoSize = False
        '
        'txtageandgender
        '
        Me.txtageandgender.Location = New System.Drawing.Point(500, 280)
        Me.txtageandgender.Name = "txtageandgender"
        Me.txtageandgender.Size = New System.Drawing.Size(230, 22)
        Me.txtageandgender.TabIndex = 38
        '
        'txtregbillno
        '
        Me.txtregbillno.Location = New System.Drawing.Point(745, 280)
        Me.txtregbillno.Name = "txtregbillno"
        Me.txtregbillno.Size = New System.Drawing.Size(230, 22)
        Me.txtregbillno.TabIndex = 39
        '
        'chkroundoff
        '
        Me.chkroundoff.Location = New System.Drawing.Point(10, 310)
        Me.chkroundoff.Name = "chkroundoff"
        Me.chkroundoff.Size = New System.Drawing.Size(230, 24)
        Me.chkroundoff.TabIndex = 40
        Me.chkroundoff.Text = "chkroundoff"
        '
        'lblbillseries
        '
        Me.lblbillseries.Location = New System.Drawing.Point(255, 310)
        Me.lblbillseries.Name = "lblbillseries"
        Me.lblbillseries.Size = New System.Drawing.Size(230, 20)
        Me.lblbillseries.TabIndex = 41
        Me.lblbillseries.Text = "lblbillseries"
        Me.lblbillseries.AutoSize = False
        '
        'txtmrp
        '
        Me.txtmrp.Location = New System.Drawing.Point(500, 310)
        Me.txtmrp.Name = "txtmrp"
        Me.txtmrp.Size = New System.Drawing.Size(230, 22)
        Me.txtmrp.TabIndex = 42
        '
        'txtsale
        '
        Me.txtsale.Location = New System.Drawing.Point(745, 310)
        Me.txtsale.Name = "txtsale"
        Me.txtsale.Size = New System.Drawing.Size(230, 22)
        Me.txtsale.TabIndex = 43
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(10, 340)
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(230, 22)
        Me.DateTimePicker1.TabIndex = 44
        '
        'txtgstper
        '
        Me.txtgstper.Location = New System.Drawing.Point(255, 340)
        Me.txtgstper.Name = "txtgstper"
        Me.txtgstper.Size = New System.Drawing.Size(230, 22)
        Me.txtgstper.TabIndex = 45
        '
        'txtbatchstock
        '
        Me.txtbatchstock.Location = New System.Drawing.Point(500, 340)
        Me.txtbatchstock.Name = "txtbatchstock"
        Me.txtbatchstock.Size = New System.Drawing.Size(230, 22)
        Me.txtbatchstock.TabIndex = 46
        '
        'btndel
        '
        Me.btndel.Location = New System.Drawing.Point(745, 340)
        Me.btndel.Name = "btndel"
        Me.btndel.Size = New System.Drawing.Size(230, 28)
        Me.btndel.TabIndex = 47
        Me.btndel.Text = "btndel"
        Me.btndel.UseVisualStyleBackColor = True
        Me.btndel.Visible = False
        '
        'DataGridView1itemsale
        '
        Me.DataGridView1itemsale.AllowUserToAddRows = False
        Me.DataGridView1itemsale.ColumnCount = 31
        Me.DataGridView1itemsale.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1itemsale.Location = New System.Drawing.Point(10, 380)
        Me.DataGridView1itemsale.Name = "DataGridView1itemsale"
        Me.DataGridView1itemsale.Size = New System.Drawing.Size(980, 250)
        Me.DataGridView1itemsale.TabIndex = 48
        '
        'DataGridView1ALLNOBATCH
        '
        Me.DataGridView1ALLNOBATCH.AllowUserToAddRows = False
        Me.DataGridView1ALLNOBATCH.ColumnCount = 13
        Me.DataGridView1ALLNOBATCH.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1ALLNOBATCH.Location = New System.Drawing.Point(10, 640)
        Me.DataGridView1ALLNOBATCH.Name = "DataGridView1ALLNOBATCH"
        Me.DataGridView1ALLNOBATCH.Size = New System.Drawing.Size(980, 250)
        Me.DataGridView1ALLNOBATCH.TabIndex = 49
        Me.DataGridView1ALLNOBATCH.Visible = False
        '
        'saleentry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1000, 700)
        Me.Controls.Add(Me.btndel)
        Me.Controls.Add(Me.txtbatchstock)
        Me.Controls.Add(Me.txtgstper)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.txtsale)
        Me.Controls.Add(Me.txtmrp)
        Me.Controls.Add(Me.lblbillseries)
        Me.Controls.Add(Me.chkroundoff)
        Me.Controls.Add(Me.txtregbillno)
        Me.Controls.Add(Me.txtageandgender)
        Me.Controls.Add(Me.lblusername)
        Me.Controls.Add(Me.txtnetamtkacha)
        Me.Controls.Add(Me.txttaxkacha)
        Me.Controls.Add(Me.txtdiskacha)
        Me.Controls.Add(Me.txttotalkacha)
        Me.Controls.Add(Me.txttotalqty)
        Me.Controls.Add(Me.txtmrpvalue)
        Me.Controls.Add(Me.CheckBox5)
        Me.Controls.Add(Me.txtpatientregno)
        Me.Controls.Add(Me.txtitemnotes)
        Me.Controls.Add(Me.txtbatchno)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.DataGridView1ALLNOBATCH)
        Me.Controls.Add(Me.txtproductname)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DataGridView1itemsale)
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
        Me.Controls.Add(Me.txtmobno)
        Me.Controls.Add(Me.txtaddress2)
        Me.Controls.Add(Me.txtaddress1)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.txttime)
        Me.Controls.Add(Me.DATETIMEPIKERreg)
        Me.Controls.Add(Me.txtseries)
        Me.Controls.Add(Me.txtinvno)
        Me.Controls.Add(Me.txtentryno)
        Me.Name = "saleentry"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "saleentry"
        CType(Me.DataGridView1itemsale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1ALLNOBATCH, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtentryno As System.Windows.Forms.TextBox
    Friend WithEvents txtinvno As System.Windows.Forms.TextBox
    Friend WithEvents txtseries As System.Windows.Forms.TextBox
    Friend WithEvents DATETIMEPIKERreg As System.Windows.Forms.DateTimePicker
    Friend WithEvents txttime As System.Windows.Forms.TextBox
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    Friend WithEvents txtaddress1 As System.Windows.Forms.TextBox
    Friend WithEvents txtaddress2 As System.Windows.Forms.TextBox
    Friend WithEvents txtmobno As System.Windows.Forms.TextBox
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
    Friend WithEvents DataGridView1itemsale As System.Windows.Forms.DataGridView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtproductname As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1ALLNOBATCH As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents txtbatchno As System.Windows.Forms.TextBox
    Friend WithEvents txtitemnotes As System.Windows.Forms.TextBox
    Friend WithEvents txtpatientregno As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents txtmrpvalue As System.Windows.Forms.TextBox
    Friend WithEvents txttotalqty As System.Windows.Forms.TextBox
    Friend WithEvents txttotalkacha As System.Windows.Forms.TextBox
    Friend WithEvents txtdiskacha As System.Windows.Forms.TextBox
    Friend WithEvents txttaxkacha As System.Windows.Forms.TextBox
    Friend WithEvents txtnetamtkacha As System.Windows.Forms.TextBox
    Friend WithEvents lblusername As System.Windows.Forms.Label
    Friend WithEvents txtageandgender As System.Windows.Forms.TextBox
    Friend WithEvents txtregbillno As System.Windows.Forms.TextBox
    Friend WithEvents chkroundoff As System.Windows.Forms.CheckBox
    Friend WithEvents lblbillseries As System.Windows.Forms.Label
    Friend WithEvents txtmrp As System.Windows.Forms.TextBox
    Friend WithEvents txtsale As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtgstper As System.Windows.Forms.TextBox
    Friend WithEvents txtbatchstock As System.Windows.Forms.TextBox
    Friend WithEvents btndel As System.Windows.Forms.Button
End Class
