<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Conpanyheadear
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
        Me.txtcompanyname = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtaddress1 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtaddress2 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtmobileno = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtemailid = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtwebsite = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtregno = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtcityname = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtstatename = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtpersonname = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtupiidno = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtpayername = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtcompanygstno = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtcompanydlno = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtcompanyfssaino = New System.Windows.Forms.TextBox()
        Me.btnsave = New System.Windows.Forms.Button()
        Me.btnclose = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Company Name:"
        '
        'txtcompanyname
        '
        Me.txtcompanyname.Location = New System.Drawing.Point(112, 15)
        Me.txtcompanyname.Name = "txtcompanyname"
        Me.txtcompanyname.Size = New System.Drawing.Size(210, 20)
        Me.txtcompanyname.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Address 1:"
        '
        'txtaddress1
        '
        Me.txtaddress1.Location = New System.Drawing.Point(112, 45)
        Me.txtaddress1.Name = "txtaddress1"
        Me.txtaddress1.Size = New System.Drawing.Size(210, 20)
        Me.txtaddress1.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 78)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Address 2:"
        '
        'txtaddress2
        '
        Me.txtaddress2.Location = New System.Drawing.Point(112, 75)
        Me.txtaddress2.Name = "txtaddress2"
        Me.txtaddress2.Size = New System.Drawing.Size(210, 20)
        Me.txtaddress2.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 108)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Mobile No:"
        '
        'txtmobileno
        '
        Me.txtmobileno.Location = New System.Drawing.Point(112, 105)
        Me.txtmobileno.Name = "txtmobileno"
        Me.txtmobileno.Size = New System.Drawing.Size(210, 20)
        Me.txtmobileno.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 138)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Email Id:"
        '
        'txtemailid
        '
        Me.txtemailid.Location = New System.Drawing.Point(112, 135)
        Me.txtemailid.Name = "txtemailid"
        Me.txtemailid.Size = New System.Drawing.Size(210, 20)
        Me.txtemailid.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 168)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Website:"
        '
        'txtwebsite
        '
        Me.txtwebsite.Location = New System.Drawing.Point(112, 165)
        Me.txtwebsite.Name = "txtwebsite"
        Me.txtwebsite.Size = New System.Drawing.Size(210, 20)
        Me.txtwebsite.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 198)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(90, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Reg No:"
        '
        'txtregno
        '
        Me.txtregno.Location = New System.Drawing.Point(112, 195)
        Me.txtregno.Name = "txtregno"
        Me.txtregno.Size = New System.Drawing.Size(210, 20)
        Me.txtregno.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 228)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(90, 13)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "City:"
        '
        'txtcityname
        '
        Me.txtcityname.Location = New System.Drawing.Point(112, 225)
        Me.txtcityname.Name = "txtcityname"
        Me.txtcityname.Size = New System.Drawing.Size(210, 20)
        Me.txtcityname.TabIndex = 15
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(342, 18)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(90, 13)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "State:"
        '
        'txtstatename
        '
        Me.txtstatename.Location = New System.Drawing.Point(442, 15)
        Me.txtstatename.Name = "txtstatename"
        Me.txtstatename.Size = New System.Drawing.Size(210, 20)
        Me.txtstatename.TabIndex = 17
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(342, 48)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(90, 13)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Person Name:"
        '
        'txtpersonname
        '
        Me.txtpersonname.Location = New System.Drawing.Point(442, 45)
        Me.txtpersonname.Name = "txtpersonname"
        Me.txtpersonname.Size = New System.Drawing.Size(210, 20)
        Me.txtpersonname.TabIndex = 19
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(342, 78)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(90, 13)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "UPI Id:"
        '
        'txtupiidno
        '
        Me.txtupiidno.Location = New System.Drawing.Point(442, 75)
        Me.txtupiidno.Name = "txtupiidno"
        Me.txtupiidno.Size = New System.Drawing.Size(210, 20)
        Me.txtupiidno.TabIndex = 21
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(342, 108)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(90, 13)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "Payer Name:"
        '
        'txtpayername
        '
        Me.txtpayername.Location = New System.Drawing.Point(442, 105)
        Me.txtpayername.Name = "txtpayername"
        Me.txtpayername.Size = New System.Drawing.Size(210, 20)
        Me.txtpayername.TabIndex = 23
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(342, 138)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(90, 13)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "GST No:"
        '
        'txtcompanygstno
        '
        Me.txtcompanygstno.Location = New System.Drawing.Point(442, 135)
        Me.txtcompanygstno.Name = "txtcompanygstno"
        Me.txtcompanygstno.Size = New System.Drawing.Size(210, 20)
        Me.txtcompanygstno.TabIndex = 25
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(342, 168)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(90, 13)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "DL No:"
        '
        'txtcompanydlno
        '
        Me.txtcompanydlno.Location = New System.Drawing.Point(442, 165)
        Me.txtcompanydlno.Name = "txtcompanydlno"
        Me.txtcompanydlno.Size = New System.Drawing.Size(210, 20)
        Me.txtcompanydlno.TabIndex = 27
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(342, 198)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(90, 13)
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "FSSAI No:"
        '
        'txtcompanyfssaino
        '
        Me.txtcompanyfssaino.Location = New System.Drawing.Point(442, 195)
        Me.txtcompanyfssaino.Name = "txtcompanyfssaino"
        Me.txtcompanyfssaino.Size = New System.Drawing.Size(210, 20)
        Me.txtcompanyfssaino.TabIndex = 29
        '
        'btnsave
        '
        Me.btnsave.Location = New System.Drawing.Point(462, 255)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(90, 28)
        Me.btnsave.TabIndex = 30
        Me.btnsave.Text = "&Save"
        Me.btnsave.UseVisualStyleBackColor = True
        '
        'btnclose
        '
        Me.btnclose.Location = New System.Drawing.Point(562, 255)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.Size = New System.Drawing.Size(90, 28)
        Me.btnclose.TabIndex = 31
        Me.btnclose.Text = "&Close"
        Me.btnclose.UseVisualStyleBackColor = True
        '
        'Conpanyheadear
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(670, 295)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtcompanyname)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtaddress1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtaddress2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtmobileno)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtemailid)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtwebsite)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtregno)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtcityname)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtstatename)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtpersonname)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtupiidno)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtpayername)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txtcompanygstno)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.txtcompanydlno)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.txtcompanyfssaino)
        Me.Controls.Add(Me.btnsave)
        Me.Controls.Add(Me.btnclose)
        Me.KeyPreview = True
        Me.Name = "Conpanyheadear"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Company Information"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtcompanyname As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtaddress1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtaddress2 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtmobileno As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtemailid As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtwebsite As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtregno As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtcityname As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtstatename As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtpersonname As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtupiidno As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtpayername As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtcompanygstno As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtcompanydlno As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtcompanyfssaino As System.Windows.Forms.TextBox
    Friend WithEvents btnsave As System.Windows.Forms.Button
    Friend WithEvents btnclose As System.Windows.Forms.Button
End Class
