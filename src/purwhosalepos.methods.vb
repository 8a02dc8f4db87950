Imports System.Data.OleDb
Imports System.Math
Partial Class purwhosalepos
    Dim saleratemaster As Decimal

    Public Sub dueamatshow()
        txtdusesamt.Text = Round(Val(txtnetamt.Text) - Val((Val(txtcash.Text) + (Val(txtonline.Text)))), 2)
    End Sub

    Sub realtimepartydues()
        Dim a, cra, crar, crarr, crarrr, crarrrr, crarrrrr, crarrrrrr, crarrrrrrr, crarrrrrrrr As Integer
        Dim dra, drar, drarr, drarrr, drarrrr, drarrrrr, drarrrrrr, drarrrrrrr, drarrrrrrrr As Integer
        Dim xamount, xamout As Integer
        Dim arr() As String
        xamount = 0
        xamout = 0
        cmd = New OleDbCommand("select oppdr,oppcr from accountnameentry where accname=?", cnt)
        cmd.Parameters.AddWithValue("@accname", txtname.Text)
        reader = cmd.ExecuteReader
        reader.Read()
        If IsDBNull(reader.Item(0)) Then
        Else
            xamount = Val(reader.Item(0))
        End If
        If IsDBNull(reader.Item(1)) Then
        Else
            xamout = Val(reader.Item(1))
        End If
        reader.Close()
        drar = 0
        cmd = New OleDbCommand("select sum(netamt) from saleentry where accountname=?", cnt)
        cmd.Parameters.AddWithValue("@accountname", txtname.Text)
        reader = cmd.ExecuteReader
        reader.Read()
        If IsDBNull(reader.Item(0)) Then
        Else
            drar = Val(reader.Item(0))
        End If
        reader.Close()
        crarr = 0
        cmd = New OleDbCommand("select sum(netamt) from saleentrywho where accountname=?", cnt)
        cmd.Parameters.AddWithValue("@accountname", txtname.Text)
        reader = cmd.ExecuteReader
        reader.Read()
        If IsDBNull(reader.Item(0)) Then
        Else
            crarr = Val(reader.Item(0))
        End If
        reader.Close()
        crarrr = 0
        cmd = New OleDbCommand("select sum(netamt) from saleentrywhoest where accountname=?", cnt)
        cmd.Parameters.AddWithValue("@accountname", txtname.Text)
        reader = cmd.ExecuteReader
        reader.Read()
        If IsDBNull(reader.Item(0)) Then
        Else
            crarrr = Val(reader.Item(0))
        End If
        reader.Close()
        crar = 0
        a = 0
        cmd = New OleDbCommand("select sum(netamt) from creditnoteentry where  accountname=?", cnt)
        cmd.Parameters.AddWithValue("@accountname", txtname.Text)
        reader = cmd.ExecuteReader
        reader.Read()
        If IsDBNull(reader.Item(0)) Then
        Else
            a = Val(reader.Item(0))
        End If
        reader.Close()
        crarrrr = 0
        cmd = New OleDbCommand("select sum(incomeamt) from incomeexp where accountname=?", cnt)
        cmd.Parameters.AddWithValue("@accountname", txtname.Text)
        reader = cmd.ExecuteReader
        reader.Read()
        If IsDBNull(reader.Item(0)) Then
        Else
            crarrrr = Val(reader.Item(0))
        End If
        reader.Close()
        crarrrrr = 0
        cmd = New OleDbCommand("select sum(receiveamt) from saleentry where accountname=?", cnt)
        cmd.Parameters.AddWithValue("@accountname", txtname.Text)
        reader = cmd.ExecuteReader
        reader.Read()
        If IsDBNull(reader.Item(0)) Then
        Else
            crarrrrr = Val(reader.Item(0))
        End If
        reader.Close()
        crarrrrrr = 0
        cmd = New OleDbCommand("select sum(receiveamt) from saleentrywho where accountname=?", cnt)
        cmd.Parameters.AddWithValue("@accountname", txtname.Text)
        reader = cmd.ExecuteReader
        reader.Read()
        If IsDBNull(reader.Item(0)) Then
        Else
            crarrrrrr = Val(reader.Item(0))
        End If
        reader.Close()
        crarrrrrrr = 0
        cmd = New OleDbCommand("select sum(receiveamt) from saleentrywhoest where accountname=?", cnt)
        cmd.Parameters.AddWithValue("@accountname", txtname.Text)
        reader = cmd.ExecuteReader
        reader.Read()
        If IsDBNull(reader.Item(0)) Then
        Else
            crarrrrrrr = Val(reader.Item(0))
        End If
        reader.Close()
        dra = 0
        drarr = 0
        drarrr = 0
        cmd = New OleDbCommand("select sum(netamt) from purchaseentry where accountname=?", cnt)
        cmd.Parameters.AddWithValue("@accountname", txtname.Text)
        reader = cmd.ExecuteReader
        reader.Read()
        If IsDBNull(reader.Item(0)) Then
        Else
            drarrr = Val(reader.Item(0))
        End If
        reader.Close()
        drarrrr = 0
        cmd = New OleDbCommand("select sum(netamt) from debitnoteentry where accountname=?", cnt)
        cmd.Parameters.AddWithValue("@accountname", txtname.Text)
        reader = cmd.ExecuteReader
        reader.Read()
        If IsDBNull(reader.Item(0)) Then
        Else
            drarrrr = Val(reader.Item(0))
        End If
        reader.Close()
        crarrrrrrrr = 0
        cmd = New OleDbCommand("select sum(netamt) from purchaseentryestimate where accountname=?", cnt)
        cmd.Parameters.AddWithValue("@accountname", txtname.Text)
        reader = cmd.ExecuteReader
        reader.Read()
        If IsDBNull(reader.Item(0)) Then
        Else
            crarrrrrrrr = Val(reader.Item(0))
        End If
        reader.Close()
        cra = 0
        drarrrrrr = 0
        cmd = New OleDbCommand("select sum(expamt) from incomeexp where accountname=?", cnt)
        cmd.Parameters.AddWithValue("@accountname", txtname.Text)
        reader = cmd.ExecuteReader
        reader.Read()
        If IsDBNull(reader.Item(0)) Then
        Else
            drarrrrrr = Val(reader.Item(0))
        End If
        reader.Close()
        drarrrrr = 0
        cmd = New OleDbCommand("select sum(expamount) from voucherhospital where accountname=?", cnt)
        cmd.Parameters.AddWithValue("@accountname", txtname.Text)
        reader = cmd.ExecuteReader
        reader.Read()
        If IsDBNull(reader.Item(0)) Then
        Else
            drarrrrr = Val(reader.Item(0))
        End If
        reader.Close()
        drarrrrrrr = 0
        cmd = New OleDbCommand("select sum(receiveamt) from purchaseentry where accountname=?", cnt)
        cmd.Parameters.AddWithValue("@accountname", txtname.Text)
        reader = cmd.ExecuteReader
        reader.Read()
        If IsDBNull(reader.Item(0)) Then
        Else
            drarrrrrrr = Val(reader.Item(0))
        End If
        reader.Close()
        drarrrrrrrr = 0
        cmd = New OleDbCommand("select sum(receiveamt) from purchaseentryestimate where accountname=?", cnt)
        cmd.Parameters.AddWithValue("@accountname", txtname.Text)
        reader = cmd.ExecuteReader
        reader.Read()
        If IsDBNull(reader.Item(0)) Then
        Else
            drarrrrrrrr = Val(reader.Item(0))
        End If
        reader.Close()
        If lblaccgroup.Text = "COMPANY-SUNDRY CRE" Then
            cramttotal = Val(xamout + Val(a) + Val(crarrrr) + Val(crarrrrrr) + Val(dra) + Val(drarrr) + Val(crarrrrrrrr) + Val(cra) + Val(crarrrrr) + Val(crarrrrrrr))
            dramttotal = Val(xamount + Val(drar) + Val(crarr) + Val(crar) + Val(crarrr) + Val(drarr) + Val(drarrrrrr) + Val(drarrrr) + drarrrrrrrr + drarrrrrrr)
            lblbackdues.Text = Val(cramttotal) - Val(dramttotal)
        Else
            cramttotal = Val(xamout + Val(a) + Val(crarrrr) + Val(crarrrrrr) + Val(dra) + Val(drarrr) + Val(crarrrrrrrr) + Val(cra) + Val(crarrrrr) + Val(crarrrrrrr))
            dramttotal = Val(xamount + Val(drar) + Val(crarr) + Val(crar) + Val(crarrr) + Val(drarr) + Val(drarrrrrr) + Val(drarrrr) + drarrrrrrrr + drarrrrrrr + drarrrrr)
            lblbackdues.Text = Val(dramttotal) - Val(cramttotal)
        End If
        arr = {"update accountnameentry set balanceamt=", Val(lblbackdues.Text), " where accname=?"}
        cmd = New OleDbCommand(String.Concat(arr), cnt)
        cmd.Parameters.AddWithValue("@accname", txtname.Text)
        cmd.ExecuteNonQuery()
    End Sub

    Sub winprint()
        Dim vbatchbarcode, vbatchmfgdate, vbatchmfgname, vunitname, vhsncode As String
        Dim vpincode, vemailno, vpanno, vadharno, vregno, vhqtname, vcity, vprtname As String
        Dim vdate As Date
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("select gstin,statename,pincode,emailno,panno,adharno,regno,hqtname,city,printingname from accountnameentry where accname=?", cnt)
        cmd.Parameters.AddWithValue("@accname", txtname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            If txtgstno.Text = "" Or txtgstno.Text = "0" Or txtgstno.Text = " " Then txtgstno.Text = reader(0)
            lblstatename.Text = reader(1) : vpincode = reader(2)
            vemailno = reader(3) : vpanno = reader(4)
            vadharno = reader(5) : vregno = reader(6) : vhqtname = reader(7) : vcity = reader(8) : vprtname = reader(9)
        End While
        reader.Close()
        For j = 0 To DataGridView1sale.Rows.Count - 1
            cmd = New OleDbCommand("select unitname,hsncode from productname where productname=? ", cnt)
            cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1sale.Rows(j).Cells(0).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                vunitname = reader(0) : vhsncode = reader(1)
            End While
            reader.Close()
            cmd = New OleDbCommand("select expirydate,traderate,batchbarcode,batchmfgname,salerate from stockentry where productname=? and batchno=? ", cnt)
            cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1sale.Rows(j).Cells(0).Value))
            cmd.Parameters.AddWithValue("@batchno", Convert.ToString(DataGridView1sale.Rows(j).Cells(1).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                vdate = reader(0) : vbatchmfgdate = reader(1) : vbatchbarcode = reader(2)
                vbatchmfgname = reader(3) : saleratemaster = reader(4)
            End While
            reader.Close()
            If ckhqrcode.Checked = False And ckhqrcodebilldetails.Checked = False Then
                cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34,r35,r36,r37,r38,r39,r40,r41,r42,r43,r44,r45,r46,r47,r48,r49,r50,r51,r52,r53,r54,r55,r56,r57,r58,r59,r60,r61,r62,r63,itemactualrate,partycnamt,partybilltime) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                AddTextParameters(cmd, accountwork.Labelcompany.Text, accountwork.Labeladdress1.Text, accountwork.Labeladdress1.Text, txtentryno.Text, "Bill Amt: " & lblbillamt.Text & " , Return Amt: " & lblreturn.Text, vprtname, txtaddress1.Text, DateTimePicker3entry.Text, DateTimePicker3entry.Text, txtmobileno.Text, DateTimePicker3entry.Text, cmbbilltype.Text, txtcash.Text, cmbonlinetype.Text, txtonline.Text, vpincode, vemailno, vpanno, vadharno, vregno, vhqtname, vcity, 0, 0, 0, txtentryno.Text,
                    DataGridView1sale.Rows(j).Cells(1).Value, DataGridView1sale.Rows(j).Cells(2).Value, DataGridView1sale.Rows(j).Cells(3).Value, DataGridView1sale.Rows(j).Cells(4).Value, DataGridView1sale.Rows(j).Cells(5).Value, DataGridView1sale.Rows(j).Cells(6).Value, DataGridView1sale.Rows(j).Cells(7).Value, DataGridView1sale.Rows(j).Cells(8).Value,
                    txtamountfooter.Text, txtdisfooter.Text, txttaxamtfooter.Text, txtaddless.Text, txtrounded.Text, txtnetamt.Text, DataGridView1sale.Rows(j).Cells(0).Value, 0, 0, 0, DataGridView1sale.Rows(j).Cells(13).Value, txtaddress2.Text, txtgstno.Text, DataGridView1sale.Rows(j).Cells(14).Value, DataGridView1sale.Rows(j).Cells(15).Value,
                    vunitname, vdate.ToString("MM-yyyy"), vbatchmfgdate, vbatchbarcode, vbatchmfgname, lblbackdues.Text, vhsncode, txtgstno.Text, lblstatename.Text)
                cmd.Parameters.AddWithValue("?", j + 1)
                AddTextParameters(cmd, txtdusesamt.Text, DataGridView1sale.Rows(j).Cells(8).Value, saleratemaster, DataGridView1sale.Rows(j).Cells(20).Value, lblreturn.Text, accountwork.lbltime.Text)
                cmd.ExecuteNonQuery()
                vunitname = ""
            Else
                Dim upiid As String = accountwork.txtupiname.Text
                Dim VnamePayee As String = accountwork.txtpayername.Text
                Dim VAmount As String = Val(txtnetamt.Text)
                Dim Vcurrency As String = "INR"
                Dim vallinput As String
                vallinput = "upi://pay?pa=" & upiid & "&pn=" & Uri.EscapeDataString(VnamePayee) & "&am=" & VAmount & "&cu=" & Vcurrency
                Dim sInput As String = "Bill No.=" & txtentryno.Text & "  ,Date.=" & DateTimePicker3entry.Text & " ,Bill Amt.=" & txtnetamt.Text & " ,No Of item.=" & lblnoofitem.Text & "  ,Account Name.=" & txtname.Text & " ,Reguard :=" & accountwork.Labelcompany.Text
                Dim SInput2 As String = "https://drive.example/file/d/billdetails/view"
                Dim qrcode0 As Byte() = GenerateQRCode(vallinput)
                Dim qrcode As Byte() = GenerateQRCode(sInput)
                Dim qrcode3 As Byte() = GenerateQRCode(SInput2)
                reader.Close()
                cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34,r35,r36,r37,r38,r39,r40,r41,r42,r43,r44,r45,r46,r47,r48,r49,r50,r51,r52,r53,r54,r55,r56,r57,r58,r59,r60,r62,r63,ro61,ro62,ro63,itemactualrate,partycnamt,partybilltime) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                AddTextParameters(cmd, accountwork.Labelcompany.Text, accountwork.Labeladdress1.Text, accountwork.Labeladdress1.Text, txtentryno.Text, "Bill Amt: " & lblbillamt.Text & " , Return Amt: " & lblreturn.Text, vprtname, txtaddress1.Text, DateTimePicker3entry.Text, DateTimePicker3entry.Text, txtmobileno.Text, DateTimePicker3entry.Text, cmbbilltype.Text, txtcash.Text, cmbonlinetype.Text, txtonline.Text, vpincode, vemailno, vpanno, vadharno, vregno, vhqtname, vcity, 0, 0, 0, txtentryno.Text,
                    DataGridView1sale.Rows(j).Cells(1).Value, DataGridView1sale.Rows(j).Cells(2).Value, DataGridView1sale.Rows(j).Cells(3).Value, DataGridView1sale.Rows(j).Cells(4).Value, DataGridView1sale.Rows(j).Cells(5).Value, DataGridView1sale.Rows(j).Cells(6).Value, DataGridView1sale.Rows(j).Cells(7).Value, DataGridView1sale.Rows(j).Cells(8).Value,
                    txtamountfooter.Text, txtdisfooter.Text, txttaxamtfooter.Text, txtaddless.Text, txtrounded.Text, txtnetamt.Text, DataGridView1sale.Rows(j).Cells(0).Value, 0, 0, 0, DataGridView1sale.Rows(j).Cells(13).Value, txtaddress2.Text, txtgstno.Text, DataGridView1sale.Rows(j).Cells(14).Value, DataGridView1sale.Rows(j).Cells(15).Value,
                    vunitname, vdate.ToString("MM-yyyy"), vbatchmfgdate, vbatchbarcode, vbatchmfgname, lblbackdues.Text, vhsncode, txtgstno.Text, lblstatename.Text)
                cmd.Parameters.AddWithValue("?", j + 1)
                AddTextParameters(cmd, DataGridView1sale.Rows(j).Cells(8).Value, saleratemaster)
                cmd.Parameters.AddWithValue("@ro61", qrcode0)
                cmd.Parameters.AddWithValue("@ro62", qrcode)
                cmd.Parameters.AddWithValue("@ro63", qrcode3)
                AddTextParameters(cmd, DataGridView1sale.Rows(j).Cells(20).Value, lblreturn.Text, accountwork.lbltime.Text)
                cmd.ExecuteNonQuery()
                vunitname = ""
            End If
        Next
        cmd = New OleDbCommand("select statename from accountnameentry where accname=?", cnt)
        cmd.Parameters.AddWithValue("@accname", txtname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblstatename.Text = reader(0)
        End While
        reader.Close()
        printshow.lblcursorstop.Text = "POS"
        If CheckBox6.Checked = False Then
            If lblstatename.Text = accountwork.Labelstate.Text Then
                cmbformatname.Text = "posbill"
            Else
                cmbformatname.Text = "posbilligst"
            End If
        End If
        printshow.Label1printshow.Text = cmbformatname.Text
        Me.AddOwnedForm(printshow)
        printshow.Show()
    End Sub

    Private Shared Sub AddTextParameters(ByVal command As OleDbCommand, ByVal ParamArray values() As Object)
        For Each value As Object In values
            command.Parameters.AddWithValue("?", Convert.ToString(value))
        Next
    End Sub

    ''' <summary>
    ''' Saves a new purchase bill: takes the next entry number, writes the purchaseentry header and
    ''' then the lines and stock through salebillupdateset, as an update does. A failure sets erroshow.
    ''' </summary>
    Sub saleetrywhosetup()
        Try
            cmd = New OleDbCommand("select max(entryno)+1 from purchaseentry", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) Then
                    txtentryno.Text = 1
                Else
                    txtentryno.Text = reader(0)
                End If
            End While
            reader.Close()
            cmd = New OleDbCommand("insert into purchaseentry(entryno,invno,invseries,invdate,invtime,accountname,address1,address2,mobileno,drname,totalamt,totaldis,totaltax,adjamt,frieghtamt,cashdisper,cashdisamt,roundedamt,netamt,receiveamt,invmode,entrydate,entrytype) values(?,?,?,?,?,?,?,?,?,'0',?,?,?,?,?,?,?,?,?,?,?,?,'PUR')", cnt)
            cmd.Parameters.AddWithValue("?", Val(txtentryno.Text))
            cmd.Parameters.AddWithValue("?", txtinvnopur.Text)
            cmd.Parameters.AddWithValue("?", txtseries.Text)
            cmd.Parameters.AddWithValue("?", DateTimePicker3entry.Text)
            cmd.Parameters.AddWithValue("?", txttime.Text)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            cmd.Parameters.AddWithValue("?", txtaddress1.Text)
            cmd.Parameters.AddWithValue("?", txtaddress2.Text)
            cmd.Parameters.AddWithValue("?", txtmobileno.Text)
            cmd.Parameters.AddWithValue("?", Val(txtamountfooter.Text))
            cmd.Parameters.AddWithValue("?", Val(txtdisfooter.Text))
            cmd.Parameters.AddWithValue("?", Val(txttaxamtfooter.Text))
            cmd.Parameters.AddWithValue("?", Val(txtaddless.Text))
            cmd.Parameters.AddWithValue("?", Val(txtfrieghtamt.Text))
            cmd.Parameters.AddWithValue("?", Val(txtdisperfoot.Text))
            cmd.Parameters.AddWithValue("?", Val(txtdisperamtfoot.Text))
            cmd.Parameters.AddWithValue("?", Val(txtrounded.Text))
            cmd.Parameters.AddWithValue("?", Val(txtnetamt.Text))
            cmd.Parameters.AddWithValue("?", Val(txtcash.Text) + Val(txtonline.Text))
            cmd.Parameters.AddWithValue("?", cmbbilltype.Text)
            cmd.Parameters.AddWithValue("?", Today)
            cmd.ExecuteNonQuery()
            salebillupdateset()
        Catch ex As Exception
            MsgBox(ex.Message)
            MsgBox("<-- Please Check Purchase Entery -->")
            erroshow = 1
        End Try
    End Sub

End Class
