' Recomputes the outstanding dues for the account named in txtname and stores them back on that
' account. realtimepartydues reads the account's opening debit and credit, then runs one SUM query
' per ledger table filtered by the same name. It reuses the class-level cnt connection and the cmd
' and reader fields, closing each reader before the next command runs on that connection. The sums
' fold into the shared cramttotal and dramttotal fields, their difference goes to lblbackdues, and
' that label value is written to the account's balanceamt column. cnt must already be open,
' because no step here opens it.
Imports System.Data.OleDb

Partial Public Class salewhosaleposjms
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Overwrites cramttotal, dramttotal, lblbackdues.Text and the stored balance, so call it only
    ''' once txtname and lblaccgroup describe the same account.
    ''' </summary>
    Sub realtimepartydues()

        ' Each Val result is stored in a Double, so fractional sums keep their fraction.
        ' For example, 12.5 stays 12.5.
        Dim a, cra, crar, crarr, crarrr, crarrrr, crarrrrr, crarrrrrr, crarrrrrrr, crarrrrrrrr As Double
        Dim dra, drar, drarr, drarrr, drarrrr, drarrrrr, drarrrrrr, drarrrrrrr, drarrrrrrrr As Double
        ' xamount takes oppdr and goes into the debit total; xamout takes oppcr and goes into the
        ' credit total.
        Dim xamount, xamout As Double
        Dim arr() As String
        xamount = 0
        xamout = 0

        cmd = New OleDbCommand("select oppdr,oppcr from accountnameentry where accname=?", cnt)
        cmd.Parameters.AddWithValue("@accname", txtname.Text)
        reader = cmd.ExecuteReader
        ' Only the first matching account row is read. A null opening value stays 0.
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

        ' Each block below follows one pattern: reset its variable to 0, then sum the column over
        ' the account's rows. SUM over no rows returns NULL, so IsDBNull keeps the 0 and an
        ' account without entries in a table adds nothing.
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

        ' Sale netamt sums from saleentry, saleentrywho and saleentrywhoest all land in the debit
        ' total.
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

        ' crar is never assigned after this reset, so its slot in the debit total always adds 0. a
        ' takes the credit-note total, which counts on the credit side.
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
        ' The receiveamt sums from the three sale tables all count on the credit side and offset
        ' the sale netamt sums on the debit side.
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

        ' dra and drarr stay 0 to the end, so they add nothing. The purchase netamt sum goes into
        ' drarrr, which counts on the credit side despite its prefix.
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
        ' The debit-note total counts on the debit side.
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

        ' cra also stays 0. The expamt sum goes to the debit side, while the incomeamt sum from
        ' the same table went to the credit side.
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
        ' The voucherhospital expamount sum is added only in the Else branch, so it never affects
        ' the dues for a COMPANY-SUNDRY CRE account.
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
        ' The receiveamt sums for purchaseentry and purchaseentryestimate count on the debit side,
        ' against the purchase netamt sums on the credit side.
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

        ' The group label flips the sign. With oppdr 1000, a sale netamt of 500, a sale receiveamt
        ' of 300 and everything else 0, the debit total is 1500 and the credit total is 300. That
        ' gives 1200 in the Else branch and -1200 for COMPANY-SUNDRY CRE.
        If lblaccgroup.Text = "COMPANY-SUNDRY CRE" Then
            cramttotal = Val(xamout + Val(a) + Val(crarrrr) + Val(crarrrrrr) + Val(dra) + Val(drarrr) + Val(crarrrrrrrr) + Val(cra) + Val(crarrrrr) + Val(crarrrrrrr))
            dramttotal = Val(xamount + Val(drar) + Val(crarr) + Val(crar) + Val(crarrr) + Val(drarr) + Val(drarrrrrr) + Val(drarrrr) + drarrrrrrrr + drarrrrrrr)
            ' The Double result becomes label text through implicit conversion, and the update
            ' below reads it back from this label.
            lblbackdues.Text = Val(cramttotal) - Val(dramttotal)
        Else
            cramttotal = Val(xamout + Val(a) + Val(crarrrr) + Val(crarrrrrr) + Val(dra) + Val(drarrr) + Val(crarrrrrrrr) + Val(cra) + Val(crarrrrr) + Val(crarrrrrrr))
            dramttotal = Val(xamount + Val(drar) + Val(crarr) + Val(crar) + Val(crarrr) + Val(drarr) + Val(drarrrrrr) + Val(drarrrr) + drarrrrrrrr + drarrrrrrr + drarrrrr)
            lblbackdues.Text = Val(dramttotal) - Val(cramttotal)
        End If

        ' Every part of the totals is a Double, so the dues may hold a fraction. Val reads
        ' the label text back without loss, for example "-200" gives -200, and the value is
        ' placed directly into the SQL text. The only bound parameter is the account name,
        ' matched by position to the one ?.
        arr = {"update accountnameentry set balanceamt=", Val(lblbackdues.Text), " where accname=?"}
        cmd = New OleDbCommand(String.Concat(arr), cnt)
        cmd.Parameters.AddWithValue("@accname", txtname.Text)
        ' The update touches every accountnameentry row whose accname matches, not just the single
        ' row read at the top.
        cmd.ExecuteNonQuery()

    End Sub

End Class
