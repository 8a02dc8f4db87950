<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class saleentrywho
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
        Me.txtseries = New System.Windows.Forms.TextBox()
        Me.txtinvno = New System.Windows.Forms.TextBox()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.txtaddress1 = New System.Windows.Forms.TextBox()
        Me.txtaddress2 = New System.Windows.Forms.TextBox()
        Me.txtmobno = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.cmbinvformat = New System.Windows.Forms.ComboBox()
        Me.txtpartybalance = New System.Windows.Forms.TextBox()
        Me.txtproductname = New System.Windows.Forms.TextBox()
        Me.DataGridView1ALLNOBATCH = New System.Windows.Forms.DataGridView()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.txtbatchno = New System.Windows.Forms.TextBox()
        Me.lblsearchitemtype = New System.Windows.Forms.Label()
        Me.txtbatchstock = New System.Windows.Forms.TextBox()
        Me.txtmrp = New System.Windows.Forms.TextBox()
        Me.txtsalerate = New System.Windows.Forms.TextBox()
        Me.txttax = New System.Windows.Forms.TextBox()
        Me.txtpurrateiteminfo = New System.Windows.Forms.TextBox()
        Me.txtreceiveamt = New System.Windows.Forms.TextBox()
        Me.DATETIMEPIKERreg = New System.Windows.Forms.DateTimePicker()
        Me.txttime = New System.Windows.Forms.TextBox()
        Me.cmbrefby = New System.Windows.Forms.ComboBox()
        Me.txtnotes = New System.Windows.Forms.TextBox()
        Me.txtamt = New System.Windows.Forms.TextBox()
        Me.txtdis = New System.Windows.Forms.TextBox()
        Me.txtadj = New System.Windows.Forms.TextBox()
        Me.txtfrieghtamt = New System.Windows.Forms.TextBox()
        Me.txtcashdisper = New System.Windows.Forms.TextBox()
        Me.txtcashdisamt = New System.Windows.Forms.TextBox()
        Me.txtrounded = New System.Windows.Forms.TextBox()
        Me.txtnetamt = New System.Windows.Forms.TextBox()
        Me.cmbinvmode = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.chkestimatebillon = New System.Windows.Forms.CheckBox()
        Me.txtnetamtest = New System.Windows.Forms.TextBox()
        Me.txtmrpvalue = New System.Windows.Forms.TextBox()
        Me.txttotalqty = New System.Windows.Forms.TextBox()
        Me.RichTextBox2shipto = New System.Windows.Forms.RichTextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.lblinvnoest = New System.Windows.Forms.Label()
        Me.txttotalamtest = New System.Windows.Forms.TextBox()
        Me.txttotaldisest = New System.Windows.Forms.TextBox()
        Me.txttotaltaxest = New System.Windows.Forms.TextBox()
        Me.txttranportname = New System.Windows.Forms.TextBox()
        Me.txtvehicalno = New System.Windows.Forms.TextBox()
        Me.txtewaybillno = New System.Windows.Forms.TextBox()
        Me.txtorderno = New System.Windows.Forms.TextBox()
        Me.txtchallanno = New System.Windows.Forms.TextBox()
        Me.txtroadpermitno = New System.Windows.Forms.TextBox()
        Me.txtdispatchdocno = New System.Windows.Forms.TextBox()
        Me.txtdispatchthrough = New System.Windows.Forms.TextBox()
        Me.txtdestination = New System.Windows.Forms.TextBox()
        Me.txttermofdelivery = New System.Windows.Forms.TextBox()
        Me.btndel = New System.Windows.Forms.Button()
        Me.txtgstno = New System.Windows.Forms.TextBox()
        CType(Me.DataGridView1ALLNOBATCH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtentryno
        '
        Me.txtentryno.Location = New System.Drawing.Point(10, 10)
        Me.txtentryno.Name = "txtentryno"
        Me.txtentryno.Size = New System.Drawing.Size(230, 22)
        Me.txtentryno.TabIndex = 0
        '
        'txtseries
        '
        Me.txtseries.Location = New System.Drawing.Point(255, 10)
        Me.txtseries.Name = "txtseries"
        Me.txtseries.Size = New System.Drawing.Size(230, 22)
        Me.txtseries.TabIndex = 1
        '
        'txtinvno
        '
        Me.txtinvno.Location = New System.Drawing.Point(500, 10)
        Me.txtinvno.Name = "txtinvno"
        Me.txtinvno.Size = New System.Drawing.Size(230, 22)
        Me.txtinvno.TabIndex = 2
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(745, 10)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(230, 22)
        Me.txtname.TabIndex = 3
        '
        'txtaddress1
        '
        Me.txtaddress1.Location = New System.Drawing.Point(10, 40)
        Me.txtaddress1.Name = "txtaddress1"
        Me.txtaddress1.Size = New System.Drawing.Size(230, 22)
        Me.txtaddress1.TabIndex = 4
        '
        'txtaddress2
        '
        Me.txtaddress2.Location = New System.Drawing.Point(255, 40)
        Me.txtaddress2.Name = "txtaddress2"
        Me.txtaddress2.Size = New System.Drawing.Size(230, 22)
        Me.txtaddress2.TabIndex = 5
        '
        'txtmobno
        '
        Me.txtmobno.Location = New System.Drawing.Point(500, 40)
        Me.txtmobno.Name = "txtmobno"
        Me.txtmobno.Size = New System.Drawing.Size(230, 22)
        Me.txtmobno.TabIndex = 6
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(745, 40)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(230, 28)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'cmbinvformat
        '
        Me.cmbinvformat.Location = New System.Drawing.Point(10, 70)
        Me.cmbinvformat.Name = "cmbinvformat"
        Me.cmbinvformat.Size = New System.Drawing.Size(230, 22)
        Me.cmbinvformat.TabIndex = 8
        '
        'txtpartybalance
        '
        Me.txtpartybalance.Location = New System.Drawing.Point(255, 70)
        Me.txtpartybalance.Name = "txtpartybalance"
        Me.txtpartybalance.Size = New System.Drawing.Size(230, 22)
        Me.txtpartybalance.TabIndex = 9
        '
        'txtproductname
        '
        Me.txtproductname.Location = New System.Drawing.Point(500, 70)
        Me.txtproductname.Name = "txtproductname"
        Me.txtproductname.Size = New System.Drawing.Size(230, 22)
        Me.txtproductname.TabIndex = 10
        '
        'txtbatchno
        '
        Me.txtbatchno.Location = New System.Drawing.Point(745, 70)
        Me.txtbatchno.Name = "txtbatchno"
        Me.txtbatchno.Size = New System.Drawing.Size(230, 22)
        Me.txtbatchno.TabIndex = 11
        '
        'lblsearchitemtype
        '
        Me.lblsearchitemtype.Location = New System.Drawing.Point(10, 100)
        Me.lblsearchitemtype.Name = "lblsearchitemtype"
        Me.lblsearchitemtype.Size = New System.Drawing.Size(230, 20)
        Me.lblsearchitemtype.TabIndex = 12
        Me.lblsearchitemtype.Text = "lblsearchitemtype"
        Me.lblsearchitemtype.AutoSize = False
        '
        'txtbatchstock
        '
        Me.txtbatchstock.Location = New System.Drawing.Point(255, 100)
        Me.txtbatchstock.Name = "txtbatchstock"
        Me.txtbatchstock.Size = New System.Drawing.Size(230, 22)
        Me.txtbatchstock.TabIndex = 13
        '
        'txtmrp
        '
        Me.txtmrp.Location = New System.Drawing.Point(500, 100)
        Me.txtmrp.Name = "txtmrp"
        Me.txtmrp.Size = New System.Drawing.Size(230, 22)
        Me.txtmrp.TabIndex = 14
        '
        'txtsalerate
        '
        Me.txtsalerate.Location = New System.Drawing.Point(745, 100)
        Me.txtsalerate.Name = "txtsalerate"
        Me.txtsalerate.Size = New System.Drawing.Size(230, 22)
        Me.txtsalerate.TabIndex = 15
        '
        'txttax
        '
        Me.txttax.Location = New System.Drawing.Point(10, 130)
        Me.txttax.Name = "txttax"
        Me.txttax.Size = New System.Drawing.Size(230, 22)
        Me.txttax.TabIndex = 16
        '
        'txtpurrateiteminfo
        '
        Me.txtpurrateiteminfo.Location = New System.Drawing.Point(255, 130)
        Me.txtpurrateiteminfo.Name = "txtpurrateiteminfo"
        Me.txtpurrateiteminfo.Size = New System.Drawing.Size(230, 22)
        Me.txtpurrateiteminfo.TabIndex = 17
        '
        'txtreceiveamt
        '
        Me.txtreceiveamt.Location = New System.Drawing.Point(500, 130)
        Me.txtreceiveamt.Name = "txtreceiveamt"
        Me.txtreceiveamt.Size = New System.Drawing.Size(230, 22)
        Me.txtreceiveamt.TabIndex = 18
        '
        'DATETIMEPIKERreg
        '
        Me.DATETIMEPIKERreg.Location = New System.Drawing.Point(745, 130)
        Me.DATETIMEPIKERreg.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DATETIMEPIKERreg.Name = "DATETIMEPIKERreg"
        Me.DATETIMEPIKERreg.Size = New System.Drawing.Size(230, 22)
        Me.DATETIMEPIKERreg.TabIndex = 19
        '
        'txttime
        '
        Me.txttime.Location = New System.Drawing.Point(10, 160)
        Me.txttime.Name = "txttime"
        Me.txttime.Size = New System.Drawing.Size(230, 22)
        Me.txttime.TabIndex = 20
        '
        'cmbrefby
        '
        Me.cmbrefby.Location = New System.Drawing.Point(255, 160)
        Me.cmbrefby.Name = "cmbrefby"
        Me.cmbrefby.Size = New System.Drawing.Size(230, 22)
        Me.cmbrefby.TabIndex = 21
        '
        'txtnotes
        '
        Me.txtnotes.Location = New System.Drawing.Point(500, 160)
        Me.txtnotes.Name = "txtnotes"
        Me.txtnotes.Size = New System.Drawing.Size(230, 22)
        Me.txtnotes.TabIndex = 22
        '
        'txtamt
        '
        Me.txtamt.Location = New System.Drawing.Point(745, 160)
        Me.txtamt.Name = "txtamt"
        Me.txtamt.Size = New System.Drawing.Size(230, 22)
        Me.txtamt.TabIndex = 23
        '
        'txtdis
        '
        Me.txtdis.Location = New System.Drawing.Point(10, 190)
        Me.txtdis.Name = "txtdis"
        Me.txtdis.Size = New System.Drawing.Size(230, 22)
        Me.txtdis.TabIndex = 24
        '
        'txtadj
        '
        Me.txtadj.Location = New System.Drawing.Point(255, 190)
        Me.txtadj.Name = "txtadj"
        Me.txtadj.Size = New System.Drawing.Size(230, 22)
        Me.txtadj.TabIndex = 25
        '
        'txtfrieghtamt
        '
        Me.txtfrieghtamt.Location = New System.Drawing.Point(500, 190)
        Me.txtfrieghtamt.Name = "txtfrieghtamt"
        Me.txtfrieghtamt.Size = New System.Drawing.Size(230, 22)
        Me.txtfrieghtamt.TabIndex = 26
        '
        'txtcashdisper
        '
        Me.txtcashdisper.Location = New System.Drawing.Point(745, 190)
        Me.txtcashdisper.Name = "txtcashdisper"
        Me.txtcashdisper.Size = New System.Drawing.Size(230, 22)
        Me.txtcashdisper.TabIndex = 27
        '
        'txtcashdisamt
        '
        Me.txtcashdisamt.Location = New System.Drawing.Point(10, 220)
        Me.txtcashdisamt.Name = "txtcashdisamt"
        Me.txtcashdisamt.Size = New System.Drawing.Size(230, 22)
        Me.txtcashdisamt.TabIndex = 28
        '
        'txtrounded
        '
        Me.txtrounded.Location = New System.Drawing.Point(255, 220)
        Me.txtrounded.Name = "txtrounded"
        Me.txtrounded.Size = New System.Drawing.Size(230, 22)
        Me.txtrounded.TabIndex = 29
        '
        'txtnetamt
        '
        Me.txtnetamt.Location = New System.Drawing.Point(500, 220)
        Me.txtnetamt.Name = "txtnetamt"
        Me.txtnetamt.Size = New System.Drawing.Size(230, 22)
        Me.txtnetamt.TabIndex = 30
        '
        'cmbinvmode
        '
        Me.cmbinvmode.Location = New System.Drawing.Point(745, 220)
        Me.cmbinvmode.Name = "cmbinvmode"
        Me.cmbinvmode.Size = New System.Drawing.Size(230, 22)
        Me.cmbinvmode.TabIndex = 31
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(10, 250)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(230, 28)
        Me.Button1.TabIndex = 32
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(255, 250)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(230, 20)
        Me.Label17.TabIndex = 33
        Me.Label17.Text = "Label17"
        Me.Label17.AutoSize = False
        '
        'Label68
        '
        Me.Label68.Location = New System.Drawing.Point(500, 250)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(230, 20)
        Me.Label68.TabIndex = 34
        Me.Label68.Text = "Label68"
        Me.Label68.AutoSize = False
        '
        'chkestimatebillon
        '
        Me.chkestimatebillon.Location = New System.Drawing.Point(745, 250)
        Me.chkestimatebillon.Name = "chkestimatebillon"
        Me.chkestimatebillon.Size = New System.Drawing.Size(230, 24)
        Me.chkestimatebillon.TabIndex = 35
        Me.chkestimatebillon.Text = "chkestimatebillon"
        '
        'txtnetamtest
        '
        Me.txtnetamtest.Location = New System.Drawing.Point(10, 280)
        Me.txtnetamtest.Name = "txtnetamtest"
        Me.txtnetamtest.Size = New System.Drawing.Size(230, 22)
        Me.txtnetamtest.TabIndex = 36
        '
        'txtmrpvalue
        '
        Me.txtmrpvalue.Location = New System.Drawing.Point(255, 280)
        Me.txtmrpvalue.Name = "txtmrpvalue"
        Me.txtmrpvalue.Size = New System.Drawing.Size(230, 22)
        Me.txtmrpvalue.TabIndex = 37
        '
        'txttotalqty
        '
        Me.txttotalqty.Location = New System.Drawing.Point(500, 280)
        Me.txttotalqty.Name = "txttotalqty"
        Me.txttotalqty.Size = New System.Drawing.Size(230, 22)
        Me.txttotalqty.TabIndex = 38
        '
        'RichTextBox2shipto
        '
        Me.RichTextBox2shipto.Location = New System.Drawing.Point(745, 280)
        Me.RichTextBox2shipto.Name = "RichTextBox2shipto"
        Me.RichTextBox2shipto.Size = New System.Drawing.Size(230, 22)
        Me.RichTextBox2shipto.TabIndex = 39
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(10, 310)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(230, 24)
        Me.CheckBox1.TabIndex = 40
        Me.CheckBox1.Text = "CheckBox1"
        '
        'lblinvnoest
        '
        Me.lblinvnoest.Location = New System.Drawing.Point(255, 310)
        Me.lblinvnoest.Name = "lblinvnoest"
        Me.lblinvnoest.Size = New System.Drawing.Size(230, 20)
        Me.lblinvnoest.TabIndex = 41
        Me.lblinvnoest.Text = "lblinvnoest"
        Me.lblinvnoest.AutoSize = False
        '
        'txttotalamtest
        '
        Me.txttotalamtest.Location = New System.Drawing.Point(500, 310)
        Me.txttotalamtest.Name = "txttotalamtest"
        Me.txttotalamtest.Size = New System.Drawing.Size(230, 22)
        Me.txttotalamtest.TabIndex = 42
        '
        'txttotaldisest
        '
        Me.txttotaldisest.Location = New System.Drawing.Point(745, 310)
        Me.txttotaldisest.Name = "txttotaldisest"
        Me.txttotaldisest.Size = New System.Drawing.Size(230, 22)
        Me.txttotaldisest.TabIndex = 43
        '
        'txttotaltaxest
        '
        Me.txttotaltaxest.Location = New System.Drawing.Point(10, 340)
        Me.txttotaltaxest.Name = "txttotaltaxest"
        Me.txttotaltaxest.Size = New System.Drawing.Size(230, 22)
        Me.txttotaltaxest.TabIndex = 44
        '
        'txttranportname
        '
        Me.txttranportname.Location = New System.Drawing.Point(255, 340)
        Me.txttranportname.Name = "txttranportname"
        Me.txttranportname.Size = New System.Drawing.Size(230, 22)
        Me.txttranportname.TabIndex = 45
        '
        'txtvehicalno
        '
        Me.txtvehicalno.Location = New System.Drawing.Point(500, 340)
        Me.txtvehicalno.Name = "txtvehicalno"
        Me.txtvehicalno.Size = New System.Drawing.Size(230, 22)
        Me.txtvehicalno.TabIndex = 46
        '
        'txtewaybillno
        '
        Me.txtewaybillno.Location = New System.Drawing.Point(745, 340)
        Me.txtewaybillno.Name = "txtewaybillno"
        Me.txtewaybillno.Size = New System.Drawing.Size(230, 22)
        Me.txtewaybillno.TabIndex = 47
        '
        'txtorderno
        '
        Me.txtorderno.Location = New System.Drawing.Point(10, 370)
        Me.txtorderno.Name = "txtorderno"
        Me.txtorderno.Size = New System.Drawing.Size(230, 22)
        Me.txtorderno.TabIndex = 48
        '
        'txtchallanno
        '
        Me.txtchallanno.Location = New System.Drawing.Point(255, 370)
        Me.txtchallanno.Name = "txtchallanno"
        Me.txtchallanno.Size = New System.Drawing.Size(230, 22)
        Me.txtchallanno.TabIndex = 49
        '
        'txtroadpermitno
        '
        Me.txtroadpermitno.Location = New System.Drawing.Point(500, 370)
        Me.txtroadpermitno.Name = "txtroadpermitno"
        Me.txtroadpermitno.Size = New System.Drawing.Size(230, 22)
        Me.txtroadpermitno.TabIndex = 50
        '
        'txtdispatchdocno
        '
        Me.txtdispatchdocno.Location = New System.Drawing.Point(745, 370)
        Me.txtdispatchdocno.Name = "txtdispatchdocno"
        Me.txtdispatchdocno.Size = New System.Drawing.Size(230, 22)
        Me.txtdispatchdocno.TabIndex = 51
        '
        'txtdispatchthrough
        '
        Me.txtdispatchthrough.Location = New System.Drawing.Point(10, 400)
        Me.txtdispatchthrough.Name = "txtdispatchthrough"
        Me.txtdispatchthrough.Size = New System.Drawing.Size(230, 22)
        Me.txtdispatchthrough.TabIndex = 52
        '
        'txtdestination
        '
        Me.txtdestination.Location = New System.Drawing.Point(255, 400)
        Me.txtdestination.Name = "txtdestination"
        Me.txtdestination.Size = New System.Drawing.Size(230, 22)
        Me.txtdestination.TabIndex = 53
        '
        'txttermofdelivery
        '
        Me.txttermofdelivery.Location = New System.Drawing.Point(500, 400)
        Me.txttermofdelivery.Name = "txttermofdelivery"
        Me.txttermofdelivery.Size = New System.Drawing.Size(230, 22)
        Me.txttermofdelivery.TabIndex = 54
        '
        'btndel
        '
        Me.btndel.Location = New System.Drawing.Point(745, 400)
        Me.btndel.Name = "btndel"
        Me.btndel.Size = New System.Drawing.Size(230, 28)
        Me.btndel.TabIndex = 55
        Me.btndel.Text = "btndel"
        Me.btndel.UseVisualStyleBackColor = True
        Me.btndel.Visible = False
        '
        'txtgstno
        '
        Me.txtgstno.Location = New System.Drawing.Point(10, 430)
        Me.txtgstno.Name = "txtgstno"
        Me.txtgstno.Size = New System.Drawing.Size(230, 22)
        Me.txtgstno.TabIndex = 56
        '
        'DataGridView1ALLNOBATCH
        '
        Me.DataGridView1ALLNOBATCH.AllowUserToAddRows = False
        Me.DataGridView1ALLNOBATCH.ColumnCount = 13
        Me.DataGridView1ALLNOBATCH.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1ALLNOBATCH.Location = New System.Drawing.Point(10, 470)
        Me.DataGridView1ALLNOBATCH.Name = "DataGridView1ALLNOBATCH"
        Me.DataGridView1ALLNOBATCH.Size = New System.Drawing.Size(980, 250)
        Me.DataGridView1ALLNOBATCH.TabIndex = 57
        Me.DataGridView1ALLNOBATCH.Visible = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnCount = 33
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(10, 730)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(980, 250)
        Me.DataGridView1.TabIndex = 58
        '
        'saleentrywho
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1000, 700)
        Me.Controls.Add(Me.txtgstno)
        Me.Controls.Add(Me.btndel)
        Me.Controls.Add(Me.txttermofdelivery)
        Me.Controls.Add(Me.txtdestination)
        Me.Controls.Add(Me.txtdispatchthrough)
        Me.Controls.Add(Me.txtdispatchdocno)
        Me.Controls.Add(Me.txtroadpermitno)
        Me.Controls.Add(Me.txtchallanno)
        Me.Controls.Add(Me.txtorderno)
        Me.Controls.Add(Me.txtewaybillno)
        Me.Controls.Add(Me.txtvehicalno)
        Me.Controls.Add(Me.txttranportname)
        Me.Controls.Add(Me.txttotaltaxest)
        Me.Controls.Add(Me.txttotaldisest)
        Me.Controls.Add(Me.txttotalamtest)
        Me.Controls.Add(Me.lblinvnoest)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.RichTextBox2shipto)
        Me.Controls.Add(Me.txttotalqty)
        Me.Controls.Add(Me.txtmrpvalue)
        Me.Controls.Add(Me.txtnetamtest)
        Me.Controls.Add(Me.chkestimatebillon)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.cmbinvmode)
        Me.Controls.Add(Me.txtnetamt)
        Me.Controls.Add(Me.txtrounded)
        Me.Controls.Add(Me.txtcashdisamt)
        Me.Controls.Add(Me.txtcashdisper)
        Me.Controls.Add(Me.txtfrieghtamt)
        Me.Controls.Add(Me.txtadj)
        Me.Controls.Add(Me.txtdis)
        Me.Controls.Add(Me.txtamt)
        Me.Controls.Add(Me.txtnotes)
        Me.Controls.Add(Me.cmbrefby)
        Me.Controls.Add(Me.txttime)
        Me.Controls.Add(Me.DATETIMEPIKERreg)
        Me.Controls.Add(Me.txtreceiveamt)
        Me.Controls.Add(Me.txtpurrateiteminfo)
        Me.Controls.Add(Me.txttax)
        Me.Controls.Add(Me.txtsalerate)
        Me.Controls.Add(Me.txtmrp)
        Me.Controls.Add(Me.txtbatchstock)
        Me.Controls.Add(Me.lblsearchitemtype)
        Me.Controls.Add(Me.txtbatchno)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.DataGridView1ALLNOBATCH)
        Me.Controls.Add(Me.txtproductname)
        Me.Controls.Add(Me.txtpartybalance)
        Me.Controls.Add(Me.cmbinvformat)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.txtmobno)
        Me.Controls.Add(Me.txtaddress2)
        Me.Controls.Add(Me.txtaddress1)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.txtinvno)
        Me.Controls.Add(Me.txtseries)
        Me.Controls.Add(Me.txtentryno)
        Me.Name = "saleentrywho"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "saleentrywho"
        CType(Me.DataGridView1ALLNOBATCH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtentryno As System.Windows.Forms.TextBox
    Friend WithEvents txtseries As System.Windows.Forms.TextBox
    Friend WithEvents txtinvno As System.Windows.Forms.TextBox
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    Friend WithEvents txtaddress1 As System.Windows.Forms.TextBox
    Friend WithEvents txtaddress2 As System.Windows.Forms.TextBox
    Friend WithEvents txtmobno As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents cmbinvformat As System.Windows.Forms.ComboBox
    Friend WithEvents txtpartybalance As System.Windows.Forms.TextBox
    Friend WithEvents txtproductname As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1ALLNOBATCH As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents txtbatchno As System.Windows.Forms.TextBox
    Friend WithEvents lblsearchitemtype As System.Windows.Forms.Label
    Friend WithEvents txtbatchstock As System.Windows.Forms.TextBox
    Friend WithEvents txtmrp As System.Windows.Forms.TextBox
    Friend WithEvents txtsalerate As System.Windows.Forms.TextBox
    Friend WithEvents txttax As System.Windows.Forms.TextBox
    Friend WithEvents txtpurrateiteminfo As System.Windows.Forms.TextBox
    Friend WithEvents txtreceiveamt As System.Windows.Forms.TextBox
    Friend WithEvents DATETIMEPIKERreg As System.Windows.Forms.DateTimePicker
    Friend WithEvents txttime As System.Windows.Forms.TextBox
    Friend WithEvents cmbrefby As System.Windows.Forms.ComboBox
    Friend WithEvents txtnotes As System.Windows.Forms.TextBox
    Friend WithEvents txtamt As System.Windows.Forms.TextBox
    Friend WithEvents txtdis As System.Windows.Forms.TextBox
    Friend WithEvents txtadj As System.Windows.Forms.TextBox
    Friend WithEvents txtfrieghtamt As System.Windows.Forms.TextBox
    Friend WithEvents txtcashdisper As System.Windows.Forms.TextBox
    Friend WithEvents txtcashdisamt As System.Windows.Forms.TextBox
    Friend WithEvents txtrounded As System.Windows.Forms.TextBox
    Friend WithEvents txtnetamt As System.Windows.Forms.TextBox
    Friend WithEvents cmbinvmode As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents chkestimatebillon As System.Windows.Forms.CheckBox
    Friend WithEvents txtnetamtest As System.Windows.Forms.TextBox
    Friend WithEvents txtmrpvalue As System.Windows.Forms.TextBox
    Friend WithEvents txttotalqty As System.Windows.Forms.TextBox
    Friend WithEvents RichTextBox2shipto As System.Windows.Forms.RichTextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents lblinvnoest As System.Windows.Forms.Label
    Friend WithEvents txttotalamtest As System.Windows.Forms.TextBox
    Friend WithEvents txttotaldisest As System.Windows.Forms.TextBox
    Friend WithEvents txttotaltaxest As System.Windows.Forms.TextBox
    Friend WithEvents txttranportname As System.Windows.Forms.TextBox
    Friend WithEvents txtvehicalno As System.Windows.Forms.TextBox
    Friend WithEvents txtewaybillno As System.Windows.Forms.TextBox
    Friend WithEvents txtorderno As System.Windows.Forms.TextBox
    Friend WithEvents txtchallanno As System.Windows.Forms.TextBox
    Friend WithEvents txtroadpermitno As System.Windows.Forms.TextBox
    Friend WithEvents txtdispatchdocno As System.Windows.Forms.TextBox
    Friend WithEvents txtdispatchthrough As System.Windows.Forms.TextBox
    Friend WithEvents txtdestination As System.Windows.Forms.TextBox
    Friend WithEvents txttermofdelivery As System.Windows.Forms.TextBox
    Friend WithEvents btndel As System.Windows.Forms.Button
    Friend WithEvents txtgstno As System.Windows.Forms.TextBox
End Class
