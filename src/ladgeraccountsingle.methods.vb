Imports System.Data.OleDb
Partial Class ladgeraccountsingle

    Sub oppcashdatewise()
        ' The cash moved between DateTimePicker2oppstart and DateTimePicker3oppend, from the same
        ' sources the ledger reads, is added to the stored opening of the cash account.
        Dim q() As String = {
            "select sum(netamt),sum(receiveamt) from saleentry where accountname=? and invdate between ? and ?",
            "select sum(netamt),0 from saleentryest where accountname=? and invdate between ? and ?",
            "select sum(netamt),sum(receiveamt) from saleentrywho where accountname=? and invdate between ? and ?",
            "select 0,sum(cashreceiveamt) from saleentrywho where invdate between ? and ?",
            "select sum(netamt),0 from saleentryflex where accountname=? and invdate between ? and ?",
            "select sum(netamt),sum(receiveamt) from saleentrywhoest where accountname=? and invdate between ? and ?",
            "select 0,sum(cashreceiveamt) from saleentrywhoest where invdate between ? and ?",
            "select 0,sum(incomeamt) from incomeexp where accountname=? and dateentry between ? and ?",
            "select sum(expamt),0 from incomeexp where accountname=? and mode='VOUCHER' and dateentry between ? and ?",
            "select sum(dramt),sum(cramt) from journalentry where accountname=? and dateentry between ? and ?",
            "select 0,sum(netamt) from creditnoteentry where accountname=? and invdate between ? and ?",
            "select sum(receiveamt),sum(netamt) from purchaseentry where accountname=? and invdate between ? and ?",
            "select sum(receiveamt),sum(netamt) from purchaseentryestimate where accountname=? and invdate between ? and ?",
            "select sum(netamt),0 from debitnoteentry where accountname=? and invdate between ? and ?"}
        Try
            txtoppamtdatewise.Text = Val(txtopp.Text)
            txtdramtopp.Text = 0
            txtcropp.Text = 0
            For Each s As String In q
                cmd = New OleDbCommand(s, cnt)
                If s.Contains("accountname=?") Then cmd.Parameters.AddWithValue("?", txtname.Text)
                cmd.Parameters.AddWithValue("?", DateTimePicker2oppstart.Value.Date)
                cmd.Parameters.AddWithValue("?", DateTimePicker3oppend.Value.Date)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    txtdramtopp.Text = Val(txtdramtopp.Text) + Val(reader(0) & "")
                    txtcropp.Text = Val(txtcropp.Text) + Val(reader(1) & "")
                Loop
                reader.Close()
            Next
            txtbalopp.Text = Math.Round(Val(txtoppamtdatewise.Text) + Val(txtdramtopp.Text) - Val(txtcropp.Text), 2)
            txtopp.Text = txtbalopp.Text
            txtbal.Text = Math.Round(Val(txtopp.Text) + Val(txtdramt.Text) - Val(txtcramt.Text), 2)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
