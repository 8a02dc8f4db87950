Imports System.Data.OleDb
Partial Public Class opticalbill

    ' A new bill: the next optical entry number, the sale entry, series and invoice number its sale
    ' bill takes (as "Item wise Bill" reads them), today's dates, the time and the item list.
    Private Sub opticalbill_Load(sender As Object, e As EventArgs) Handles Me.Load
        newbill()
    End Sub

    Sub newbill()
        Try
            cmd = New OleDbCommand("select max(entryno)+1 from saleentryoptical", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) Then
                    txtrecnobillno.Text = 1
                Else
                    txtrecnobillno.Text = reader(0)
                End If
            End While
            reader.Close()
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
            cmd = New OleDbCommand("select invname from invno", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                txtseries.Text = reader(0)
            End While
            reader.Close()
            cmd = New OleDbCommand("select max(invno)+1 from saleentrywho", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) Then
                    txtinvno.Text = 1
                Else
                    txtinvno.Text = reader(0)
                End If
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        DateTimePicker3entry.Value = Date.Today
        DateTimePicker1order.Value = Date.Today
        DateTimePicker2delivery.Value = Date.Today
        DateTimePicker3.Value = Date.Today
        txttime.Text = accountwork.lbltime.Text
        DataGridView1.Rows.Clear()
        txtamountfooter.Text = 0
        txtdisfooter.Text = 0
        txttaxamtfooter.Text = 0
        txtroundedoff.Text = 0
        txtnetamtfooter.Text = 0
        itemlist()
    End Sub

    ' The item list (F3/F4 and Enter in DataGridView3): name, stock, group, sale rate, purchase
    ' rate and tax of each product.
    Sub itemlist()
        Try
            DataGridView3.Rows.Clear()
            cmd = New OleDbCommand("select p.productname,sum(s.totalstock),p.groupname,p.salerate,max(s.purrate),p.saletax from productname p left join stockentry s on s.productname=p.productname group by p.productname,p.groupname,p.salerate,p.saletax order by p.productname", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView3.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5))
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        itemlist()
    End Sub

    ' Add: the line's amount is its rate times its quantity; middlecal checks and adds it.
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        txtamount.Text = Val(txtsalerate.Text) * Val(txtqty.Text)
        middlecal()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    ' Save: the optical record with the columns Update writes, its sale bill in saleentrywho, and
    ' through salebillupdateset the bill's amounts and its item lines.
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If txtpatientname.Text = " " Or txtpatientname.Text = "" Then
            MsgBox("<-- Please Enter Patient Name -->")
            txtpatientname.Select()
            Exit Sub
        End If
        If MsgBox("DO YOU WANT TO SAVE", MsgBoxStyle.Information Or MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
        Try
            cmd = New OleDbCommand("insert into saleentryoptical (entryno,tokenno,invdate,regno,regbillno,patientname,patientaddress,patientmobno,orderdate,deliverydate,sphrighteye,sphlefteye,sphadd,cylrighteye,cyllefteye,cyladd,axisrighteye,axislefteye,axisadd,framerate,lensrate,totalamt,advamt,cashrec,onlinerec,onlinerectype,username,entrytime) values (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
            For Each v As Object In {txtrecnobillno.Text, txttokentno.Text, DateTimePicker3entry.Text, txtregno.Text, 1, txtpatientname.Text, txtaddress.Text, txtmobileno.Text, DateTimePicker1order.Text, DateTimePicker2delivery.Text,
                                     txtsphright.Text, txtsphleft.Text, txtsphadd.Text, txtcylright.Text, txtcylleft.Text, txtcyladd.Text, txtaxisright.Text, txtaxisleft.Text, txtaxisadd.Text,
                                     Val(txtframe.Text), Val(txtlens.Text), Val(txttotalamt.Text), Val(txtadv.Text), Val(txtcashadv.Text), Val(txtonlineadv.Text), cmbonlinetype.Text, accountwork.lblusername.Text, txttime.Text}
                cmd.Parameters.AddWithValue("?", v)
            Next
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("insert into saleentrywho values(?,?,?,?,?,?,?,?,?,?,'0',?,?,?,?,0,0,0,?,?,?,?,'0','0','0',?,'0','0','SALE-POS','0','0','0','0','0','0','0',?,?,?,'0','0')", cnt)
            For Each v As Object In {Val(txtentryno.Text), Val(txtinvno.Text), txtseries.Text, DateTimePicker3entry.Text, txttime.Text, txtpatientname.Text, txtaddress.Text, txtaddress.Text, txtmobileno.Text, cmbrefby.Text,
                                     Val(txtamountfooter.Text), Val(txtdisfooter.Text), Val(txttaxamtfooter.Text), Val(txtaddless.Text), Val(txtroundedoff.Text), Val(txtnetamtfooter.Text), Val(txtadv.Text), "Cash",
                                     accountwork.lblusername.Text, Val(txtonlineadv.Text), cmbonlinetype.Text, Val(txtcashadv.Text)}
                cmd.Parameters.AddWithValue("?", v)
            Next
            cmd.ExecuteNonQuery()
            connection.cmd = New OleDb.OleDbCommand("insert into userwork values('" & "" & "OPTICAL SALE" & "','" & "SAVE" & "',?,?,?,?,'" & 0 & "',?,?,? )", cnt)
            cmd.Parameters.AddWithValue("?", txtregno.Text)
            cmd.Parameters.AddWithValue("?", DateTimePicker3entry.Text)
            cmd.Parameters.AddWithValue("?", txtentryno.Text)
            cmd.Parameters.AddWithValue("?", txtpatientname.Text)
            cmd.Parameters.AddWithValue("?", accountwork.txtusername.Text)
            cmd.Parameters.AddWithValue("?", accountwork.lbltime.Text)
            cmd.Parameters.AddWithValue("?", DateTimePicker3.Text)
            cmd.ExecuteNonQuery()
            salebillupdateset()
        Catch ex As Exception
            MsgBox(ex.Message)
            MsgBox("<-- Please Check sale Optical Entery -->")
            Exit Sub
        End Try
        If MsgBox("SAVE SUCCESS [ DO YOU WANT TO PRINT ]... ", MsgBoxStyle.Information Or MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            winprint()
        End If
        newbill()
    End Sub

    ' Delete: the optical record, its sale bill and the bill's item lines.
    Private Sub btndel_Click(sender As Object, e As EventArgs) Handles btndel.Click
        If MsgBox("DO YOU WANT TO DELETE", MsgBoxStyle.Information Or MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
        Try
            cmd = New OleDbCommand("delete from saleentryoptical where entryno=?", cnt)
            cmd.Parameters.AddWithValue("?", txtrecnobillno.Text)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("delete from saleentrywho where entryno=?", cnt)
            cmd.Parameters.AddWithValue("?", txtentryno.Text)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("delete from salewhosaledetail where entryno=?", cnt)
            cmd.Parameters.AddWithValue("?", txtentryno.Text)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        MsgBox("<---- Delete Success ---->")
        newbill()
    End Sub
End Class
