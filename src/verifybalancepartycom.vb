' Recomputes the closing balance of every account in accountnameentry and writes it back to that
' table. The Load handler fills the grid with one row per account. Button1 then walks those rows
' and runs a series of SUM queries for each account name against the sale, purchase, note, journal
' and income/expense tables. It combines them into credit and debit totals, shows the signed
' result in column 5, and stores its absolute value plus the account group. All queries share the
' cnt connection and the cmd and reader variables, so each reader is closed before the next
' command runs, and Button1 works on whatever rows Load put in the grid.
Imports System.Data.OleDb
Public Class verifybalancepartycom
    ''' <summary>
    ''' Kept at class level rather than per row, so the opening debit and credit read for one
    ''' account stay in place until a later row assigns them again.
    ''' </summary>
    Dim opdr, opcr, opbalance As Decimal
    ''' <summary>
    ''' Decimal holders for the final debit total, credit total and signed balance of the current
    ''' row; the per-table sums that feed them are Integer locals in Button1.
    ''' </summary>
    Dim cramt, dramt, balance As Decimal
    Private Sub verifybalancepartycom_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Clearing first keeps the grid to exactly one row per account returned by the query
        ' below.
        DataGridView1.Rows.Clear()
      
        ' Accounts whose name is the string '0' are left out; rows come back sorted by name, which
        ' fixes the grid order Button1 later walks.
        cmd = New OleDbCommand("select idno,accname,add1,mob1,accgroup from accountnameentry where accname<>'0' order by accname asc", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read
            ' Columns are idno, name, address, mobile, group, then a 0 in column 5 that Button1
            ' overwrites with the computed balance.
            DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), 0)
        Loop
        ' Closed before any other command runs on cnt, since the same connection carries every
        ' later query.
        reader.Close()

    End Sub



    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Every per-table sum is Integer, so each Double from Val is rounded on assignment: 10.5
        ' becomes 10 and 11.5 becomes 12 (round half to even), and a sum above Integer.MaxValue
        ' throws OverflowException.
        Dim sundrycre, sundrydeb, salestax, creditcard, inc, recpt, pay, paye, purchasetax As Integer
        Dim saletotal, saletotalwho, saletotalflex, saletotalwhoest, saletotal0, saletotalwho0, saletotalwhoest0, saletotalest, purchasetotal, purchasetotalest, expensegrouptotal As Integer
        Dim saletaxamt, purchasetaxamt As Integer
        Dim purchasertotal, salercttotalwho, salercttotalflex, salercttotalwhoest, purchaserctotal, purchaserctotalest As Integer
        ' Each row is handled on its own: group normalised, opening figures read, about two dozen
        ' sums gathered, balance computed, then written back to accountnameentry.
        For i1 As Integer = 0 To DataGridView1.Rows.Count - 1
            ' PARTY and CUSTOMER are folded into one group name; the update at the end stores this
            ' cell as accgroup, so the renaming persists in the table.
            If DataGridView1.Rows(i1).Cells(4).Value = "PARTY" Or DataGridView1.Rows(i1).Cells(4).Value = "CUSTOMER" Then
                DataGridView1.Rows(i1).Cells(4).Value = "PARTY-SUNDRY DEB"
            End If

            cmd = New OleDbCommand("select oppdr,oppcr from accountnameentry where accname=?", cnt)
            ' The account name comes from grid column 1 and goes in as a parameter, so quotes in a
            ' name need no escaping.
            cmd.Parameters.AddWithValue("@accname", DataGridView1.Rows(i1).Cells(1).Value)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) Then
            Else
                opdr = Val(reader(0))
                opcr = Val(reader(1))
                If DataGridView1.Rows(i1).Cells(4).Value = "COMPANY-SUNDRY CRE" Then

                    opbalance = Val(opcr - opdr)
                Else
                    opbalance = Val(opdr - opcr)
                End If
            End If
            reader.Close()

            ' Resetting to 0 before each query matters because SUM over no matching rows returns
            ' one row holding NULL, and the IsDBNull test then skips the assignment, leaving this
            ' 0 in place.
            saletotal = 0
            cmd = New OleDbCommand("select sum(netamt) from saleentry where accountname=?", cnt)
            cmd.Parameters.AddWithValue("@accountname", DataGridView1.Rows(i1).Cells(1).Value)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) Then
            Else
                saletotal = Val(reader(0))
            End If
            reader.Close()
            'saletotalwho

            saletotalwho = 0
            ' The sale tables are each summed on netamt by account name and all land on the debit
            ' side; the saleentryflex total is used only in the non-credit branch.
            cmd = New OleDbCommand("select sum(netamt) from saleentrywho where accountname=?", cnt)
            cmd.Parameters.AddWithValue("@accountname", DataGridView1.Rows(i1).Cells(1).Value)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) Then
            Else
                saletotalwho = Val(reader(0))
            End If
            reader.Close()
            'saletotalflex
            saletotalflex = 0
            cmd = New OleDbCommand("select sum(netamt) from saleentryflex where accountname=?", cnt)
            cmd.Parameters.AddWithValue("@accountname", DataGridView1.Rows(i1).Cells(1).Value)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) Then
            Else
                saletotalflex = Val(reader(0))
            End If
            reader.Close()

            saletotalwhoest = 0
            cmd = New OleDbCommand("select sum(netamt) from saleentrywhoest where accountname=?", cnt)
            cmd.Parameters.AddWithValue("@accountname", DataGridView1.Rows(i1).Cells(1).Value)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) Then
            Else
                saletotalwhoest = Val(reader(0))
            End If
            reader.Close()
            saletotal0 = 0
            ' Here the account name is matched against entrytype rather than accountname, so this
            ' total collects sales whose entry type is this account; it goes to the debit side in
            ' both branches.
            cmd = New OleDbCommand("select sum(netamt) from saleentry where entrytype=?", cnt)
            cmd.Parameters.AddWithValue("@entrytype", DataGridView1.Rows(i1).Cells(1).Value)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) Then
            Else
                saletotal0 = Val(reader(0))
            End If
            reader.Close()

            saletotalwho0 = 0

            cmd = New OleDbCommand("select sum(netamt) from saleentrywho where entrytype=?", cnt)
            cmd.Parameters.AddWithValue("@entrytype", DataGridView1.Rows(i1).Cells(1).Value)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) Then
            Else
                saletotalwho0 = Val(reader(0))
            End If
            reader.Close()
            saletotalwhoest0 = 0

            cmd = New OleDbCommand("select sum(netamt) from saleentrywhoest where entrytype=?", cnt)
            cmd.Parameters.AddWithValue("@entrytype", DataGridView1.Rows(i1).Cells(1).Value)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) Then
            Else
                saletotalwhoest0 = Val(reader(0))
            End If
            reader.Close()

            saletotalest = 0

            cmd = New OleDbCommand("select sum(netamt) from saleentryest where  accountname=?", cnt)
            cmd.Parameters.AddWithValue("@accountname", DataGridView1.Rows(i1).Cells(1).Value)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) Then
            Else
                saletotalest = Val(reader(0))
            End If
            reader.Close()


            saletaxamt = 0
            purchasetaxamt = 0

            ' saleposdetails feeds two sums: salebillamt into saletaxamt on the debit side, and
            ' recamt (next query) into purchasetaxamt on the credit side.
            cmd = New OleDbCommand("select sum(salebillamt) from saleposdetails where partyname=?", cnt)
            cmd.Parameters.AddWithValue("@partyname", DataGridView1.Rows(i1).Cells(1).Value)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) Then
            Else
                saletaxamt = Val(reader(0))
            End If
            reader.Close()
            cmd = New OleDbCommand("select sum(recamt) from saleposdetails where partyname=?", cnt)
            cmd.Parameters.AddWithValue("@partyname", DataGridView1.Rows(i1).Cells(1).Value)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) Then
            Else
                purchasetaxamt = Val(reader(0))
            End If
            reader.Close()

            'sundrycre
            sundrycre = 0
            ' Credit note totals go to the credit side; debit note totals from debitnoteentry,
            ' further down, go to the debit side.
            cmd = New OleDbCommand("select sum(netamt) from creditnoteentry where  accountname=?", cnt)
            cmd.Parameters.AddWithValue("@accountname", DataGridView1.Rows(i1).Cells(1).Value)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) Then
            Else
                sundrycre = Val(reader(0))
            End If
            reader.Close()

            'creditcard
            creditcard = 0
            ' incomeexp is read twice: incomeamt here lands on the credit side as creditcard, and
            ' expamt further down lands on the debit side as expensegrouptotal.
            cmd = New OleDbCommand("select sum(incomeamt) from incomeexp where accountname=?", cnt)
            cmd.Parameters.AddWithValue("@accountname", DataGridView1.Rows(i1).Cells(1).Value)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) Then
            Else
                creditcard = Val(reader(0))
            End If
            reader.Close()
            recpt = 0

            ' Amounts received against sale entries count as credits, the opposite side to the
            ' sale netamt totals; the saleentrywho and saleentryflex receipts are added only in
            ' the non-credit branch.
            cmd = New OleDbCommand("select sum(receiveamt) from saleentry where accountname=?", cnt)
            cmd.Parameters.AddWithValue("@accountname", DataGridView1.Rows(i1).Cells(1).Value)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) Then
            Else
                recpt = Val(reader(0))
            End If
            reader.Close()
            salercttotalwho = 0

            cmd = New OleDbCommand("select sum(receiveamt) from saleentrywho where accountname=?", cnt)
            cmd.Parameters.AddWithValue("@accountname", DataGridView1.Rows(i1).Cells(1).Value)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) Then
            Else
                salercttotalwho = Val(reader(0))
            End If
            reader.Close()
            salercttotalflex = 0
            cmd = New OleDbCommand("select sum(receiveamt) from saleentryflex where accountname=?", cnt)
            cmd.Parameters.AddWithValue("@accountname", DataGridView1.Rows(i1).Cells(1).Value)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) Then
            Else
                salercttotalflex = Val(reader(0))
            End If
            reader.Close()
            salercttotalwhoest = 0
            cmd = New OleDbCommand("select sum(receiveamt) from saleentrywhoest where accountname=?", cnt)
            cmd.Parameters.AddWithValue("@accountname", DataGridView1.Rows(i1).Cells(1).Value)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) Then
            Else
                salercttotalwhoest = Val(reader(0))
            End If
            reader.Close()
            inc = 0
            cmd = New OleDbCommand("select sum(receiveamt) from saleentryest where accountname=?", cnt)
            cmd.Parameters.AddWithValue("@accountname", DataGridView1.Rows(i1).Cells(1).Value)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) Then
            Else
                inc = Val(reader(0))
            End If
            reader.Close()
            pay = 0
            ' Journal credit amounts become pay on the credit side; journal debit amounts, read
            ' next, become paye on the debit side.
            cmd = New OleDbCommand("select sum(cramt) from journalentry where accountname=?", cnt)
            cmd.Parameters.AddWithValue("@accountname", DataGridView1.Rows(i1).Cells(1).Value)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) Then
            Else
                pay = Val(reader(0))
            End If
            reader.Close()
            paye = 0
            cmd = New OleDbCommand("select sum(dramt) from journalentry where accountname=?", cnt)
            cmd.Parameters.AddWithValue("@accountname", DataGridView1.Rows(i1).Cells(1).Value)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) Then
            Else
                paye = Val(reader(0))
            End If
            reader.Close()
            purchasetotal = 0
            cmd = New OleDbCommand("select sum(netamt) from purchaseentry where accountname=?", cnt)
            cmd.Parameters.AddWithValue("@accountname", DataGridView1.Rows(i1).Cells(1).Value)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) Then
            Else
                purchasetotal = Val(reader(0))
            End If
            reader.Close()
            purchasertotal = 0
            ' As with sales, this matches the account name against entrytype; the result goes to
            ' the credit side in both branches.
            cmd = New OleDbCommand("select sum(netamt) from purchaseentry where entrytype=?", cnt)
            cmd.Parameters.AddWithValue("@entrytype", DataGridView1.Rows(i1).Cells(1).Value)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) Then
            Else
                purchasertotal = Val(reader(0))
            End If
            reader.Close()
            'sundrydeb
            sundrydeb = 0
            cmd = New OleDbCommand("select sum(netamt) from debitnoteentry where accountname=?", cnt)
            cmd.Parameters.AddWithValue("@accountname", DataGridView1.Rows(i1).Cells(1).Value)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) Then
            Else
                sundrydeb = Val(reader(0))
            End If
            reader.Close()
            purchasetotalest = 0
            ' Estimate purchases mirror purchaseentry: netamt goes on the credit side, and
            ' receiveamt, read further down, goes on the debit side.
            cmd = New OleDbCommand("select sum(netamt) from purchaseentryestimate where accountname=?", cnt)
            cmd.Parameters.AddWithValue("@accountname", DataGridView1.Rows(i1).Cells(1).Value)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) Then
            Else
                purchasetotalest = Val(reader(0))
            End If
            reader.Close()
            'expensegrouptotal
            expensegrouptotal = 0
            cmd = New OleDbCommand("select sum(expamt) from incomeexp where accountname=?", cnt)
            cmd.Parameters.AddWithValue("@accountname", DataGridView1.Rows(i1).Cells(1).Value)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) Then
            Else
                expensegrouptotal = Val(reader(0))
            End If
            reader.Close()
            purchaserctotal = 0

            ' Amounts paid against purchases go on the debit side, opposite the purchase netamt
            ' totals on the credit side.
            cmd = New OleDbCommand("select sum(receiveamt) from purchaseentry where accountname=?", cnt)
            cmd.Parameters.AddWithValue("@accountname", DataGridView1.Rows(i1).Cells(1).Value)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) Then
            Else
                purchaserctotal = Val(reader(0))
            End If
            reader.Close()
            purchaserctotalest = 0

            cmd = New OleDbCommand("select sum(receiveamt) from purchaseentryestimate where accountname=?", cnt)
            cmd.Parameters.AddWithValue("@accountname", DataGridView1.Rows(i1).Cells(1).Value)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader(0)) Then
            Else
                purchaserctotalest = Val(reader(0))
            End If
            reader.Close()
            salestax = 0
            ' Only accounts in the Duty & Taxes group get GST sums. Val reads the leading number
            ' of the account name as the rate, so a name of "18" gives 18, while a name starting
            ' with letters gives 0 and matches rows whose gstper is 0.
            If DataGridView1.Rows(i1).Cells(4).Value = "Duty & Taxes" Then
                If IsNumeric(Val(DataGridView1.Rows(i1).Cells(1).Value)) Then
                    ' Sale-side GST for that rate goes into the debit total; purchase-side GST,
                    ' summed below, goes into the credit total.
                    cmd = New OleDbCommand("select sum(gstamt) from saleentrydetail where gstper=?", cnt)
                    cmd.Parameters.AddWithValue("@gstper", Val(DataGridView1.Rows(i1).Cells(1).Value))
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader(0)) Then
                    Else
                        salestax = Val(reader(0))
                    End If
                    reader.Close()
                End If
            End If
            purchasetax = 0
            If DataGridView1.Rows(i1).Cells(4).Value = "Duty & Taxes" Then
                If IsNumeric(Val(DataGridView1.Rows(i1).Cells(1).Value)) Then
                    cmd = New OleDbCommand("select sum(gstamt) from purchaseentrydetail where gstper=?", cnt)
                    cmd.Parameters.AddWithValue("@gstper", Val(DataGridView1.Rows(i1).Cells(1).Value))
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader(0)) Then
                    Else
                        purchasetax = Val(reader(0))
                    End If
                    reader.Close()
                End If
            End If

            ' Credit-natured groups take credits minus debits. Example: opcr 0, cramt 800, opdr
            ' 200, dramt 100 gives (0+800)-(200+100)=500.
            If DataGridView1.Rows(i1).Cells(4).Value = "COMPANY-SUNDRY CRE" Or DataGridView1.Rows(i1).Cells(4).Value = "PURCHASE" Then
                ' This credit total leaves out salercttotalwho and salercttotalflex, and the debit
                ' total below leaves out saletotalflex; the other branch adds all three.
                cramt = Val(Val(sundrycre) + Val(creditcard) + Val(pay) + Val(purchasetotal) + Val(purchasetotalest) + Val(recpt) + Val(inc) + purchasetaxamt + salercttotalwhoest + purchasertotal + purchasetax)
                dramt = Val(Val(saletotal) + saletotalwho + saletotalwhoest + Val(saletaxamt) + Val(saletotalest) + Val(paye) + Val(expensegrouptotal) + Val(sundrydeb) + purchaserctotalest + purchaserctotal + saletotal0 + saletotalwho0 + saletotalwhoest0 + salestax)
                balance = Val(Val(opcr) + Val(cramt)) - Val(Val(opdr) + Val(dramt))
                DataGridView1.Rows(i1).Cells(5).Value = Val(balance)
            Else
                ' Every other group takes debits minus credits. Example: opdr 1000, dramt 500,
                ' opcr 0, cramt 300 gives (1000+500)-(0+300)=1200.
                cramt = Val(Val(sundrycre) + Val(creditcard) + salercttotalwho + Val(pay) + Val(purchasetotal) + Val(purchasetotalest) + Val(recpt) + salercttotalflex + Val(inc) + purchasetaxamt + salercttotalwhoest + purchasertotal + purchasetax)
                dramt = Val(Val(saletotal) + saletotalwho + saletotalwhoest + Val(saletaxamt) + Val(saletotalest) + Val(paye) + Val(expensegrouptotal) + Val(sundrydeb) + purchaserctotalest + purchaserctotal + purchaserctotal + saletotal0 + saletotalwho0 + saletotalflex + saletotalwhoest0 + salestax)
                balance = Val(Val(opdr) + Val(dramt)) - Val(Val(opcr) + Val(cramt))
                DataGridView1.Rows(i1).Cells(5).Value = Val(balance)

            End If

            ' Only the magnitude is stored: a grid balance of -250 is written as 250, so the sign
            ' shown in column 5 is not kept in balanceamt. The amount is joined into the SQL text,
            ' while accgroup and accname go in as parameters.
            cmd = New OleDbCommand("update accountnameentry set balanceamt=" & Math.Abs(Val(DataGridView1.Rows(i1).Cells(5).Value)) & ",accgroup=? where accname=?", cnt)
            ' OleDb binds parameters by position, not by name, so accgroup must be added before
            ' accname to match the order of the ? marks.
            cmd.Parameters.AddWithValue("@accgroup", DataGridView1.Rows(i1).Cells(4).Value)
            cmd.Parameters.AddWithValue("@accname", DataGridView1.Rows(i1).Cells(1).Value)
            cmd.ExecuteNonQuery()
        Next
        ' Shown once after the loop; an exception in any query ends the handler before this point,
        ' with the rows already processed left updated.
        MsgBox("Success Account Balance Update")
    End Sub
End Class
