Imports System.Data.OleDb
''' <summary>
''' Journal voucher: journal update and the account screens fill it when a voucher is opened.
''' Each account line with an amount is one journalentry row (ascno 1 to 3) under one billno,
''' which the ledgers, the day book and journalupdate read. Journal update opens a voucher with
''' Button1 hidden and Button2 (update) and Button3 (delete) shown.
''' </summary>
Public Class journalreceipt

    Private Sub journalreceipt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Button2.Hide()
        Button3.Hide()
        cmbentrytype.Items.Clear()
        cmbentrytype.Items.Add("JOURNAL")
        cmbentrytype.Text = "JOURNAL"
        DateTimePicker1depa.Value = Now
        DateTimePicker1.Value = Now
        Try
            For Each c In {cmbaccount1, cmbaccount2, cmbaccount3}
                c.Items.Clear()
            Next
            cmd = New OleDbCommand("select accname from accountnameentry order by accname asc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbaccount1.Items.Add(reader(0))
                cmbaccount2.Items.Add(reader(0))
                cmbaccount3.Items.Add(reader(0))
            End While
            reader.Close()
            journalclear()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Sub journalclear()
        For Each c In {cmbaccount1, cmbaccount2, cmbaccount3}
            c.Text = ""
        Next
        For Each t In {txtcramt1, txtcramt2, txtcramt3, txtdramt1, txtdramt2, txtdramt3}
            t.Text = 0
        Next
        TextBox1.Text = ""
        txtregbillno.Text = "0"
        txtremarks.Text = ""
        cmbentryno.Items.Clear()
        cmd = New OleDbCommand("select max(billno)+1 from journalentry", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            If IsDBNull(reader(0)) Then
                cmbentryno.Text = 1
            Else
                cmbentryno.Text = reader(0)
            End If
        End While
        reader.Close()
        cmbaccount1.Select()
    End Sub

    ' Totals and the Cr/Dr mark of each line follow the amounts typed.
    Private Sub amounts_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcramt1.TextChanged, txtcramt2.TextChanged, txtcramt3.TextChanged, txtdramt1.TextChanged, txtdramt2.TextChanged, txtdramt3.TextChanged
        txtcramttotal.Text = Val(txtcramt1.Text) + Val(txtcramt2.Text) + Val(txtcramt3.Text)
        txtdramttotal.Text = Val(txtdramt1.Text) + Val(txtdramt2.Text) + Val(txtdramt3.Text)
        txtcr1.Text = If(Val(txtdramt1.Text) = 0, "Cr", "Dr")
        txtdr2.Text = If(Val(txtdramt2.Text) = 0, "Cr", "Dr")
        txtdccr3.Text = If(Val(txtdramt3.Text) = 0, "Cr", "Dr")
    End Sub

    ' Writes the lines of the voucher under the number in cmbentryno; each line's type is the
    ' account on the other side (the first line's is the second account, the others' the first).
    Function journalsave() As Boolean
        If Val(txtcramttotal.Text) = 0 Or Val(txtcramttotal.Text) <> Val(txtdramttotal.Text) Then
            MsgBox("< Debit And Credit Total Not Match >")
            Return False
        End If
        Dim accounts = {cmbaccount1, cmbaccount2, cmbaccount3}
        Dim cr = {txtcramt1, txtcramt2, txtcramt3}
        Dim dr = {txtdramt1, txtdramt2, txtdramt3}
        For i As Integer = 0 To 2
            If accounts(i).Text <> "" And (Val(cr(i).Text) <> 0 Or Val(dr(i).Text) <> 0) Then
                cmd = New OleDbCommand("insert into journalentry (billno,dateentry,accountname,remarks,cramt,dramt,mode,type,chno,chdate,person,billadj,entrytype,ascno) values (?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                cmd.Parameters.AddWithValue("?", Val(cmbentryno.Text))
                cmd.Parameters.AddWithValue("?", DateTimePicker1depa.Value.Date)
                cmd.Parameters.AddWithValue("?", accounts(i).Text)
                cmd.Parameters.AddWithValue("?", txtremarks.Text)
                cmd.Parameters.AddWithValue("?", Val(cr(i).Text))
                cmd.Parameters.AddWithValue("?", Val(dr(i).Text))
                cmd.Parameters.AddWithValue("?", "JOURNAL")
                cmd.Parameters.AddWithValue("?", If(i = 0, cmbaccount2.Text, cmbaccount1.Text))
                cmd.Parameters.AddWithValue("?", TextBox1.Text)
                cmd.Parameters.AddWithValue("?", DateTimePicker1.Value.Date)
                cmd.Parameters.AddWithValue("?", cmbpersonname.Text)
                cmd.Parameters.AddWithValue("?", txtregbillno.Text)
                cmd.Parameters.AddWithValue("?", cmbentrytype.Text)
                cmd.Parameters.AddWithValue("?", i + 1)
                cmd.ExecuteNonQuery()
            End If
        Next
        Return True
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                If journalsave() Then journalclear()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Sub journaldelete()
        cmd = New OleDbCommand("delete from journalentry where billno=?", cnt)
        cmd.Parameters.AddWithValue("?", Val(cmbentryno.Text))
        cmd.ExecuteNonQuery()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If Val(txtcramttotal.Text) = 0 Or Val(txtcramttotal.Text) <> Val(txtdramttotal.Text) Then
            MsgBox("< Debit And Credit Total Not Match >")
            Exit Sub
        End If
        If MsgBox("S U C C E S S - U P D A T E", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                journaldelete()
                journalsave()
                Me.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If MsgBox("S U C C E S S - D E L E T E", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                journaldelete()
                Me.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub
End Class
