Imports System.Data.OleDb
Partial Public Class moneyreceipt

    ''' <summary>
    ''' Adds the service picked in ComboBox1 with the amount typed in txtrecamttest as a line of the
    ''' receipt, in the columns the receipt load fills: service, amount, receipt no, reg no. The
    ''' received amount is the total of the lines.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If ComboBox1.Text = "" Or Val(txtrecamttest.Text) = 0 Then
            ComboBox1.Select()
            Exit Sub
        End If
        DataGridView1.Rows.Add(ComboBox1.Text, Val(txtrecamttest.Text), Val(txtrecno.Text), Val(txtregnook.Text))
        txttotalamttest.Text = Val(txttotalamttest.Text) + Val(txtrecamttest.Text)
        txtrecamt.Text = txttotalamttest.Text
        ComboBox1.Text = ""
        txtrecamttest.Text = ""
        ComboBox1.Select()
    End Sub

    ''' <summary>
    ''' Saves the receipt under the next receipt number: its row in moneyreceiptamt, in the column
    ''' order the receipt load reads back, and one receipttype row per line, keyed by entryno =
    ''' recno, as the lab receipt screen saves them.
    ''' </summary>
    Private Sub btnok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnok.Click
        If DataGridView1.Rows.Count = 0 And ComboBox1.Text <> "" Then
            Button7.PerformClick()
        End If
        If Val(txtrecamt.Text) = 0 Then
            AddOwnedForm(massagealert)
            massagealert.Show()
            massagealert.lblalertname.Text = "Please Enter Amount"
            txtrecamt.Select()
            Exit Sub
        End If
        Try
            nextrecno()
            receiptsave()
            If MsgBox("DO YOU WANT TO PRINT .....", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                receiptprint()
            End If
            receiptclear()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Update rewrites the loaded receipt under its own number: its moneyreceiptamt row is
    ''' replaced and its receipttype lines are saved again from the grid.
    ''' </summary>
    Private Sub btnupdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnupdate.Click
        If MsgBox("DO YOU WANT TO UPDATE", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                receiptdelete()
                receiptsave()
                If MsgBox("DO YOU WANT TO PRINT .....", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    receiptprint()
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Delete removes the loaded receipt and its lines (the user lock moneyd disables it).
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If MsgBox("DO YOU WANT TO DELETE", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                receiptdelete()
                receiptclear()
                btnupdate.Hide()
                Button1.Hide()
                btnok.Show()
                Button7.Show()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Try
            receiptprint()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Re-Print mode, set by the menu after the screen is shown: the saving buttons go, as the
    ''' Load's re-print check hides them, and the receipt number is opened so a saved receipt can
    ''' be loaded (Enter) and printed again with Button10.
    ''' </summary>
    Private Sub txtprinttype_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtprinttype.TextChanged
        If txtprinttype.Text = "RE-PRINT" Then
            btnok.Hide()
            btnupdate.Hide()
            Button7.Hide()
            txtrecno.Enabled = True
            txtrecno.Select()
        End If
    End Sub

    ''' <summary>
    ''' Opens the receipt number, which the Load leaves disabled, so a saved receipt can be loaded
    ''' (Enter) for Update or Delete; the Re-Print menu disables this button with the entry boxes.
    ''' </summary>
    Private Sub receiptentry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles receiptentry.Click
        txtrecno.Enabled = True
        txtrecno.Select()
    End Sub

    Private Sub receiptsave()
        ' Net received is the amount less the discount; with CASH the whole net is cash.
        txtbalancerec.Text = Val(txtrecamt.Text) - Val(txtdisamt.Text)
        If cmbtype.Text = "CASH" Then
            txtotherpay.Text = 0
            txtcashpay.Text = txtbalancerec.Text
        End If
        cmd = New OleDbCommand("insert into moneyreceiptamt values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
        For Each value As Object In New Object() {Val(txtrecno.Text), DateTimePicker1recdate.Value.Date, cmbtype.Text, cmbname.Text, Val(txtdueamt.Text), Val(txtrecamt.Text), Val(txtdisamt.Text), Val(txtbalancerec.Text), txtremarks.Text, Label3vou.Text, Val(txtregnook.Text), cmbbank.Text, txtchddno.Text, txtadjustno.Text, txtadjusttype.Text, homepage.Label2user.Text, homepage.lbltime.Text, Val(txtcashpay.Text), Val(txtotherpay.Text), Val(txtregmaxbillno.Text)}
            cmd.Parameters.AddWithValue("?", value)
        Next
        cmd.ExecuteNonQuery()
        For i = 0 To DataGridView1.Rows.Count - 1
            cmd = New OleDbCommand("insert into receipttype values(?,?,?,?,?,?,'RECEIPT',?)", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(0).Value & "")
            cmd.Parameters.AddWithValue("?", Val(DataGridView1.Rows(i).Cells(1).Value))
            cmd.Parameters.AddWithValue("?", Val(txtrecno.Text))
            cmd.Parameters.AddWithValue("?", Val(txtregnook.Text))
            cmd.Parameters.AddWithValue("?", DateTimePicker1recdate.Value.Date)
            cmd.Parameters.AddWithValue("?", cmbname.Text)
            cmd.Parameters.AddWithValue("?", Val(txtregmaxbillno.Text))
            cmd.ExecuteNonQuery()
        Next
        gridfill()
    End Sub

    ' The entry is cleared for the next receipt, which takes the next free number, as the lab
    ' receipt screen does after its save.
    Private Sub receiptclear()
        nextrecno()
        DataGridView1.Rows.Clear()
        txttotalamttest.Text = 0
        txtrecamt.Text = 0
        txtdisamt.Text = 0
        txtbalancerec.Text = 0
        txtremarks.Text = ""
        txtchddno.Text = ""
    End Sub

    ' The next free receipt number.
    Private Sub nextrecno()
        cmd = New OleDbCommand("select max(recno)+1 from moneyreceiptamt", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            If IsDBNull(reader(0)) Then
                txtrecno.Text = 1
            Else
                txtrecno.Text = reader(0)
            End If
        End While
        reader.Close()
    End Sub

    Private Sub receiptdelete()
        cmd = New OleDbCommand("delete from moneyreceiptamt where recno=?", cnt)
        cmd.Parameters.AddWithValue("?", Val(txtrecno.Text))
        cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("delete from receipttype where entryno=?", cnt)
        cmd.Parameters.AddWithValue("?", Val(txtrecno.Text))
        cmd.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Fills reporta with the receipt on screen in the columns the lab receipt screen's
    ''' receiptprint fills, and shows it through printshow as "receipt".
    ''' </summary>
    Public Sub receiptprint()
        Dim services As String = ""
        For i = 0 To DataGridView1.Rows.Count - 1
            services = services & IIf(i > 0, ", ", "") & DataGridView1.Rows(i).Cells(0).Value
        Next
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r28,r29,r30,r31,r32,r33,r34,r35,r39,r40,r41,r42,r43) values(?,?,?,?,'backdues',?,'0',?,?,?,?,'0','0',?,?,?,?,?,?,?,'RECEIPT',?,?,?,'0',?,?,?,?,?,?,?,?,'','',?,? )", cnt)
        For Each value As Object In New Object() {DateTimePicker1recdate.Text, CStr(Val(txtrecno.Text)), cmbtype.Text, txtchddno.Text, cmbname.Text, txtrecamt.Text, txtdisamt.Text, txtbalancerec.Text, txtremarks.Text, txtrefby.Text, txtage.Text, txtgender.Text, txtdob.Text, txtadd1.Text, txtmob1.Text, txtregnook.Text, txtconslant.Text, txtregnognomanual.Text, homepage.Labelcompany.Text, homepage.Labeladd1.Text, homepage.Labeladd2.Text, homepage.lblemailid.Text, homepage.lblwebsite.Text, homepage.lblregno.Text, homepage.lblmobileno1.Text, homepage.Label2user.Text, DateTimePicker1recdate.Value.ToString("yyyy") & "/" & txtregmaxbillno.Text & "/" & txtregnook.Text, txtregnognomanual.Text, services}
            cmd.Parameters.AddWithValue("?", value)
        Next
        cmd.ExecuteNonQuery()
        printshow.Label1printshow.Text = "receipt"
        AddOwnedForm(printshow)
        printshow.Show()
    End Sub

End Class
