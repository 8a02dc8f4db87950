Imports System.Data.OleDb
Partial Class salewhosalepos

    Sub casesprint()
        Try
            Dim strp As String = ""
            Dim k As Integer
            Dim j1 As Integer
            Dim a1 As String
            Dim a As Double
            For i As Integer = 0 To DataGridView1sale.Rows.Count - 1
                cmd = New OleDbCommand("select 1,pr.packqty from productname pr where pr.productname=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(0).Value))
                reader = cmd.ExecuteReader
                Do While reader.Read
                    If IsDBNull(reader(1)) = True Then
                        If DataGridView1sale.Rows(i).Cells(1).Value = "" Then
                            DataGridView1sale.Rows(i).Cells(15).Value = ""
                        Else
                            DataGridView1sale.Rows(i).Cells(15).Value = 0
                        End If
                    Else
                        If reader(1) = 0 Then
                            If DataGridView1sale.Rows(i).Cells(1).Value = "" Then
                                DataGridView1sale.Rows(i).Cells(15).Value = ""
                            Else
                                DataGridView1sale.Rows(i).Cells(15).Value = 0
                            End If
                        Else
                            a1 = ""
                            j1 = 0
                            k = 0
                            For a = 0 To (Val(DataGridView1sale.Rows(i).Cells(4).Value)) - 1
                                k = k + 1
                                If k = reader(1) Then
                                    j1 = j1 + 1
                                    k = 0
                                End If
                            Next
                            a1 = j1 & " - " & k
                            DataGridView1sale.Rows(i).Cells(15).Value = a1
                        End If
                    End If
                Loop
                reader.Close()
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Public Sub dosprint()
        Dim line1 As String
        Dim line2 As String
        Dim line3 As String
        Dim fcomp As String
        Dim finvterms As String
        Dim companyname As String
        Dim fsgstab As String
        Dim fsstab As String
        Dim faddless As String
        Dim fgm As String
        Try
            Dim newspace As String
            Dim newspace1 As String
            newspace = ""
            newspace1 = ""
            Dim sw As String
            sw = ""
            cmd = New OleDbCommand("select * from accountnameentry where accname=?", cnt)
            cmd.Parameters.AddWithValue("@accname", txtname.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read
            Loop
            reader.Close()
            Dim hname As String
            Dim CompGSTNO As String
            Dim FOODNO As String
            Dim Email As String
            Dim WEBSITE As String
            Dim dlno As String
            Dim mobno As String
            cmd = New OleDbCommand("select * from companyinfo", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                dlno = reader(1)
                CompGSTNO = reader(6)
            Loop
            reader.Close()
            sw = System.Text.Encoding.ASCII.GetString(New Byte() {&H1B})
            line1 = sw + "E"
            line2 = sw + "F"
            line3 = sw + "j9"
            newspace = newspace & (line3) & (line3) & (line3) & (line3) & (line3)
            If (printheadonoff) = 1 Then
                newspace = newspace & (line1) & (printheadname) & (printheadleftright) & (printheadupdown) & (line2) & (vbNewLine)
            End If
            If (companyonoff) = 1 Then
                newspace = (newspace) & (sw) & ("W1") & (line1) & (companyname) & (companyleftright) & (companyupdown) & (line2) & (sw) & ("W0" + vbNewLine)
            End If
            If (companyadd1onoff) = 1 Then
                newspace = newspace & (vbTab) & (companyadd1) & (companyadd1leftright) & (companyadd1updown) & (vbTab + vbNewLine)
            End If
            If (companyadd2onoff) = 1 Then
                newspace = newspace & (vbTab) & (companyadd2) & (companyadd2leftright) & (companyadd2updown) & (vbTab + vbNewLine)
            End If
            If (companyemailonoff) = 1 Then
                newspace = newspace & (vbTab) & (companyemail) & (companyemailleftright) & (companyemailupdown) & (vbTab + vbNewLine)
            End If
            If (companywebsiteonoff) = 1 Then
                newspace = newspace & (vbTab) & (companywebsite) & (companywebsiteleftright) & (companywebsiteupdown) & (vbTab + vbNewLine)
            End If
            If (companymobnoonoff) = 1 Then
                newspace = newspace & (vbTab) & (companymobno) & (companymobnoleftright) & (companymobnoupdown) & (vbTab + vbNewLine)
            End If
            If (companydlnoonoff) = 1 Then
                newspace = newspace & (vbTab) & (companydlno) & (companydlnoleftright) & (companydlnoupdown) & (vbTab + vbNewLine)
            End If
            newspace = newspace & (fcomp) & (vbNewLine)
            newspace = newspace & ("-------------------" & (vbNewLine))
            newspace = newspace & (line1) & ("") & LSet((txtname.Text), 20) & (line2) & ("," & line1 & ", DATE: " & DateTimePicker1.Text & line1) & LSet((""), 1) & (vbNewLine)
            newspace = newspace & ("") & LSet((txtaddress1.Text), 20) & ("INVNO:" & (txtinvno.Text) & line2 & (vbNewLine))
            newspace = newspace & ("") & LSet((txtaddress2.Text), 20) & (vbNewLine)
            newspace = newspace & ("MOB :") & LSet((txtmobileno.Text), 15) & (vbNewLine)
            newspace = newspace & ("-------------------" & (vbNewLine))
            newspace = newspace & ("SNO:PARTICULARS       ") & LSet((":"), 1) & ("MRP ") & LSet((""), 1) & ("RATE") & LSet((""), 1) & ("QTY") & LSet((""), 1) & (" DIS%") & LSet((""), 2) & ("NET AMT") & LSet((""), 2) & ("" + vbNewLine)
            newspace = newspace & ("-------------------------" & (vbNewLine))
            For j As Integer = 0 To DataGridView1sale.Rows.Count - 1
                Dim items1 As Integer = 0
                Dim sno As Decimal = 4
                Dim s1 As Double
                s1 = Val(DataGridView1sale.Rows(j).Cells(17).Value)
                Dim vv As String
                vv = s1.ToString("F2")
                newspace = newspace & (LSet((j + 1), 3)) & (LSet((":"), 1)) & (LSet((DataGridView1sale.Rows(j).Cells(0).Value), 18)) & (LSet((":"), 1)) & (LSet((DataGridView1sale.Rows(j).Cells(2).Value), 5)) & (LSet((""), 1)) & (LSet((DataGridView1sale.Rows(j).Cells(3).Value), 5)) & (LSet((""), 1)) & (LSet((DataGridView1sale.Rows(j).Cells(4).Value), 4)) & (LSet((""), 1)) & (LSet((Convert.ToInt16(Val(DataGridView1sale.Rows(j).Cells(5).Value))), 2)) & (LSet((""), 1)) & (LSet((DataGridView1sale.Rows(j).Cells(12).Value), 7)) & (vbNewLine)
            Next
            newspace = newspace & ("----------------------- " & (vbNewLine))
            newspace = newspace & ("REMARKS :") & LSet(("remarks"), 10) & vbTab & ("        SALE AMOUNT:") & Math.Round(Val(txtamountfooter.Text), 2) & line2 & (vbNewLine)
            newspace = newspace & ("NO OF ITEM-") & LSet((0), 10) & (vbTab) & ("DISCOUNT:") & (txtdisfooter.Text) & (vbNewLine)
            newspace = newspace & (Chr(15)) & LSet((fsgstab), 10) & (Chr(18)) & (vbTab) & ("CGST       :" & vbTab) & (Val(txttaxamtfooter.Text) / 2) & (vbNewLine)
            newspace = newspace & (Chr(15)) & LSet((fsstab), 10) & (Chr(18)) & (vbTab) & ("SGST       :" & vbTab) & (Val(txttaxamtfooter.Text) / 2) & (vbNewLine)
            newspace = newspace & (Chr(15)) & LSet((faddless), 10) & (Chr(18)) & (vbTab) & ("ADJ(+/-):" & vbTab) & (txtaddless.Text) & (vbNewLine)
            newspace = newspace & (Chr(15)) & LSet(("----"), 10) & (Chr(18)) & (vbTab) & ("ROUNDED OFF    :" & vbTab) & (txtrounded.Text) & (vbNewLine)
            newspace = newspace & ("----------------------- " & (vbNewLine))
            newspace = newspace & ("----------------------- " & (vbNewLine))
            newspace = newspace & ("!! Thank For Visit Again !! " & (vbNewLine))
            newspace = newspace & ("-------------------------------------------------------------------------------" & (vbNewLine))
            newspace = newspace & (Chr(15)) & (finvterms) & (Chr(18) & (vbNewLine))
            newspace = newspace & (Chr(15)) & (fgm) & (Chr(18) & (vbNewLine))
            newspace = newspace & ("" & (vbNewLine))
            newspace = newspace & ("" & (vbNewLine))
            newspace = newspace & ("" & (vbNewLine))
            newspace = newspace & ("" & (vbNewLine))
            newspace = newspace & ("" & (vbNewLine))
            newspace = newspace & ("" & (vbNewLine))
            newspace = newspace & ("" & (vbNewLine))
            newspace = newspace & ("" & (vbNewLine))
            System.IO.File.WriteAllText(Application.StartupPath & "\new.txt", newspace)
            Dim pdlg As New PrintDialog()
            pdlg.PrinterSettings = New System.Drawing.Printing.PrinterSettings()
            If pdlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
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

    Sub saleetrywhosetup()
        Try
            cmd = New OleDbCommand("select max(entryno)+1 from saleentrywho", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) Then
                    txtentryno.Text = 1
                Else
                    txtentryno.Text = reader(0)
                End If
            End While
            reader.Close()
            cmd = New OleDbCommand("select max(invno+1) from invno" & " where invname=?", cnt)
            cmd.Parameters.AddWithValue("?", txtseries.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) Then
                    txtinvno.Text = 1
                Else
                    txtinvno.Text = reader(0)
                End If
            End While
            reader.Close()
            cmd = New OleDbCommand("update invno set invno=? where invname=?", cnt)
            cmd.Parameters.AddWithValue("?", Val(txtinvno.Text))
            cmd.Parameters.AddWithValue("?", txtseries.Text)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("insert into saleentrywho values(?,?,?,?,?,?,?,?,?,?,'" & 0 & "',?,?,?,?," & 0 & "," & 0 & "," & 0 & ",?,?,?,?,'" & 0 & "','" & 0 & "','" & 0 & "',?,'" & 0 & "','" & 0 & "','SALE-POS','" & 0 & "','" & 0 & "','" & 0 & "','" & 0 & "','" & 0 & "','" & 0 & "','" & 0 & "',?,?,?,?,?)", cnt)
            cmd.Parameters.AddWithValue("?", Val(txtentryno.Text))
            cmd.Parameters.AddWithValue("?", Val(txtinvno.Text))
            cmd.Parameters.AddWithValue("?", txtseries.Text)
            cmd.Parameters.AddWithValue("?", DateTimePicker3entry.Text)
            cmd.Parameters.AddWithValue("?", txttime.Text)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            cmd.Parameters.AddWithValue("?", txtaddress1.Text)
            cmd.Parameters.AddWithValue("?", txtaddress2.Text)
            cmd.Parameters.AddWithValue("?", txtmobileno.Text)
            cmd.Parameters.AddWithValue("?", cmbsalesman.Text)
            cmd.Parameters.AddWithValue("?", Val(txtamountfooter.Text))
            cmd.Parameters.AddWithValue("?", Val(txtdisfooter.Text))
            cmd.Parameters.AddWithValue("?", Val(txttaxamtfooter.Text))
            cmd.Parameters.AddWithValue("?", Val(txtaddless.Text))
            cmd.Parameters.AddWithValue("?", Val(txtrounded.Text))
            cmd.Parameters.AddWithValue("?", Val(txtnetamt.Text))
            cmd.Parameters.AddWithValue("?", Val(txtcash.Text) + Val(txtonline.Text))
            cmd.Parameters.AddWithValue("?", cmbbilltype.Text)
            cmd.Parameters.AddWithValue("?", accountwork.lblusername.Text)
            cmd.Parameters.AddWithValue("?", Val(txtonline.Text))
            cmd.Parameters.AddWithValue("?", cmbonlinetype.Text)
            cmd.Parameters.AddWithValue("?", Val(txtcash.Text))
            cmd.Parameters.AddWithValue("?", RichTextBox2shipto.Text)
            cmd.Parameters.AddWithValue("?", txtgstno.Text)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
            MsgBox("<-- Please Check sale Entery -->")
            erroshow = 1
            Exit Sub
        End Try
        Try
            For ii As Integer = 0 To DataGridView1sale.Rows.Count - 1
                If DataGridView1sale.Rows(ii).Cells(20).Value = "0" Then
                    DataGridView1sale.Rows(ii).Cells(20).Value = DataGridView1sale.Rows(ii).Cells(3).Value
                End If
                cmd = New OleDbCommand("insert into salewhosaledetail values(" & ii + 1 & ",?,?,?,?,?," & 0 & ",?,?,?,?,?,?,?,?," & IIf(Val(DataGridView1sale.Rows(ii).Cells(4).Value) = 0, Val(0), Val(DataGridView1sale.Rows(ii).Cells(12).Value) / Val(DataGridView1sale.Rows(ii).Cells(4).Value)) & ",?," & 0 & "," & 0 & "," & 0 & "," & 0 & ",?,?,?,?," & 1 & ",?,?," & 0 & ",'" & 0 & "',?,?,?," & 0 & ",?)", cnt)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1sale.Rows(ii).Cells(0).Value)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1sale.Rows(ii).Cells(1).Value)
                cmd.Parameters.AddWithValue("?", Val(DataGridView1sale.Rows(ii).Cells(2).Value))
                cmd.Parameters.AddWithValue("?", Val(DataGridView1sale.Rows(ii).Cells(3).Value))
                cmd.Parameters.AddWithValue("?", Val(DataGridView1sale.Rows(ii).Cells(4).Value))
                cmd.Parameters.AddWithValue("?", Val(DataGridView1sale.Rows(ii).Cells(5).Value))
                cmd.Parameters.AddWithValue("?", Val(DataGridView1sale.Rows(ii).Cells(6).Value))
                cmd.Parameters.AddWithValue("?", Val(DataGridView1sale.Rows(ii).Cells(8).Value))
                cmd.Parameters.AddWithValue("?", Val(DataGridView1sale.Rows(ii).Cells(9).Value))
                cmd.Parameters.AddWithValue("?", Val(DataGridView1sale.Rows(ii).Cells(10).Value))
                cmd.Parameters.AddWithValue("?", Val(DataGridView1sale.Rows(ii).Cells(7).Value))
                cmd.Parameters.AddWithValue("?", Val(DataGridView1sale.Rows(ii).Cells(11).Value))
                cmd.Parameters.AddWithValue("?", DateTimePicker3entry.Text)
                cmd.Parameters.AddWithValue("?", Val(DataGridView1sale.Rows(ii).Cells(12).Value))
                cmd.Parameters.AddWithValue("?", Val(txtentryno.Text))
                cmd.Parameters.AddWithValue("?", DateTimePicker3entry.Text)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1sale.Rows(ii).Cells(17).Value)
                cmd.Parameters.AddWithValue("?", Val(DataGridView1sale.Rows(ii).Cells(4).Value))
                cmd.Parameters.AddWithValue("?", Val(DataGridView1sale.Rows(ii).Cells(14).Value))
                cmd.Parameters.AddWithValue("?", Val(DataGridView1sale.Rows(ii).Cells(20).Value))
                cmd.Parameters.AddWithValue("?", "" & DataGridView1sale.Rows(ii).Cells(13).Value)
                cmd.Parameters.AddWithValue("?", Val(DataGridView1sale.Rows(ii).Cells(14).Value))
                cmd.Parameters.AddWithValue("?", "" & DataGridView1sale.Rows(ii).Cells(19).Value)
                cmd.ExecuteNonQuery()
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
            MsgBox("<-- Please Check sale details Entery -->")
            erroshow = 1
            Exit Sub
        End Try
        lblnoofitem.Text = DataGridView1sale.Rows.Count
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
            If txtgstno.Text = "" Or txtgstno.Text = "0" Or txtgstno.Text = " " Then txtgstno.Text = Convert.ToString(reader(0))
            lblstatename.Text = Convert.ToString(reader(1)) : vpincode = Convert.ToString(reader(2))
            vemailno = Convert.ToString(reader(3)) : vpanno = Convert.ToString(reader(4))
            vadharno = Convert.ToString(reader(5)) : vregno = Convert.ToString(reader(6)) : vhqtname = Convert.ToString(reader(7)) : vcity = Convert.ToString(reader(8)) : vprtname = Convert.ToString(reader(9))
        End While
        reader.Close()
        For j = 0 To DataGridView1sale.Rows.Count - 1
            vunitname = "" : vhsncode = "" : vdate = Nothing : vbatchmfgdate = "" : vbatchbarcode = "" : vbatchmfgname = "" : saleratemaster = Nothing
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
                vdate = If(IsDBNull(reader(0)), Nothing, CDate(reader(0))) : vbatchmfgdate = Convert.ToString(reader(1)) : vbatchbarcode = Convert.ToString(reader(2))
                vbatchmfgname = Convert.ToString(reader(3)) : saleratemaster = reader(4)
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

End Class
