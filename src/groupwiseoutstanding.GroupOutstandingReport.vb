' Builds a group-wise outstanding report for the accounts of the chosen group. Button1 lists those
' accounts in DataGridView1. For each account it then reads the opening debit and credit and runs
' a series of sum queries over the sale, purchase, note, income/expense and journal tables. It
' folds these into debit, credit and closing-balance columns, adds a total row and copies the
' totals into the text boxes. The Load handler fills the group list and sets the default date
' range from the accountwork form's financial-year pickers, so the report depends on that form
' already holding those dates. Each query uses the shared cmd, reader and cnt, and each reader is
' closed before the next command is executed.
Imports System.Data.OleDb
Partial Public Class groupwiseoutstanding
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Rebuilds the whole report on every click in two passes: the first adds one row per account
    ''' with zero placeholders, and the second fills columns 4 to 7 for each of those rows.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        DataGridView1.Show()
        step1.Hide()

        CheckBox1.BackColor = Color.Yellow
        CheckBox1estin.BackColor = Color.Yellow
        CheckBox3estout.BackColor = Color.Yellow
        CheckBox1.BackColor = Color.Yellow

        Try
            DataGridView1.Rows.Clear()

            ' The text boxes and the running totals are reset here so that a second click does not
            ' add onto the figures from the previous run.
            txtopp.Text = 0
            txtdr.Text = 0
            txtcr.Text = 0
            txtbal.Text = 0

            cramt = 0
            dramt = 0
            balance = 0
            totop = 0
            totdr = 0
            totc = 0
            totb = 0
            partymob = 0

            ' Returns the accounts of the selected group in alphabetical order. Every later
            ' per-row query is keyed on Cells(1), the account name, rather than on idno in
            ' Cells(0).
            cmd = New OleDbCommand("select  idno,accname,add1,mob1 from accountnameentry where accgroup=? order by accname asc", cnt)
            cmd.Parameters.AddWithValue("?", cmbgroupname.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), 0, 0, 0, 0, "Send Sms")
            Loop
            reader.Close()

            For i = 0 To DataGridView1.Rows.Count - 1
                ' Reads the opening debit and credit from the first row whose accname matches the
                ' row's account name.
                cmd = New OleDbCommand("select oppdr,oppcr from accountnameentry where accname=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader(0)) Then
                Else
                    opdr = Val(reader(0))
                    opcr = Val(reader(1))

                    ' The group is matched on its exact text. This one group takes credit minus
                    ' debit for its opening balance: with opdr 500 and opcr 100 it shows -400,
                    ' where any other group shows 400.
                    If cmbgroupname.Text = "COMPANY-SUNDRY CRE" Then
                        opbalance = Val(opcr - opdr)
                    Else
                        opbalance = Val(opdr - opcr)
                    End If
                End If
                reader.Close()


                ' These are Integer locals, so each Double from Val is rounded to a whole number
                ' when assigned. VB rounds halves to even, so 12.5 becomes 12 and 13.5 becomes 14.
                Dim pursaleamt, debittotalnewestin, debittotalesti, saleest, purchaseest, incomeamount, saleamount, cramtsum, dramtsum, jdr, jcr, expamt, debittotalnew, creditotalnew, debittotalest, creditotalestin, debittotalestin As Integer

                pursaleamt = 0
                ' This is the only sum that is not limited to the picker dates; it totals the
                ' netamt of every saleentrywho row for the account. The result goes to the debit
                ' side.
                cmd = New OleDbCommand("select sum(netamt) from saleentrywho where accountname=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                ' SUM over no matching rows returns NULL, so the zero assigned just above is kept.
                If IsDBNull(reader(0)) Then
                Else
                    pursaleamt = Val(reader(0))
                End If
                reader.Close()

                saleest = 0
                ' Only when this box is ticked is the account's purchaseentryestimate netamt for
                ' the period added to the debit side.
                If CheckBox3estout.Checked = True Then
                    ' The dates are inlined as #MM-dd-yyyy# literals, and BETWEEN includes both
                    ' end dates. OleDb binds the ? parameter by position, so the account name must
                    ' be the only parameter added.
                    cmd = New OleDbCommand("select sum(netamt) from purchaseentryestimate where invdate between #" & datetimepicker1.Value.ToString("MM-dd-yyyy") & "# and #" & datetosale.Value.ToString("MM-dd-yyyy") & "# and accountname=?", cnt)
                    cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(1).Value)
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader(0)) Then
                    Else
                        saleest = Val(reader(0))
                    End If
                    reader.Close()
                End If
                debittotalesti = 0

                cramtsum = 0
                saleamount = 0
                ' The credit-note netamt for the period goes to the credit side.
                cmd = New OleDbCommand("select sum(netamt) from creditnoteentry where invdate between #" & datetimepicker1.Value.ToString("MM-dd-yyyy") & "# and #" & datetosale.Value.ToString("MM-dd-yyyy") & "# and accountname=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader(0)) Then
                Else
                    saleamount = Val(reader(0))
                End If
                reader.Close()
                incomeamount = 0
                ' The period's income amounts go to the credit side; the expense column of the
                ' same table is summed further down for the debit side.
                cmd = New OleDbCommand("select sum(incomeamt) from incomeexp where dateentry between #" & datetimepicker1.Value.ToString("MM-dd-yyyy") & "# and #" & datetosale.Value.ToString("MM-dd-yyyy") & "# and accountname=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader(0)) Then
                Else
                    incomeamount = Val(reader(0))
                End If
                reader.Close()

                creditotalnew = 0
                ' Amounts received on saleentrywho in the period go to the credit side. The sum at
                ' 122 over saleentrywhoest does the same.
                cmd = New OleDbCommand("select sum(receiveamt) from saleentrywho where invdate between #" & datetimepicker1.Value.ToString("MM-dd-yyyy") & "# and #" & datetosale.Value.ToString("MM-dd-yyyy") & "# and accountname=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader(0)) Then
                Else
                    creditotalnew = Val(reader(0))
                End If
                reader.Close()


                debittotalnew = 0
                cmd = New OleDbCommand("select sum(receiveamt) from saleentrywhoest where invdate between #" & datetimepicker1.Value.ToString("MM-dd-yyyy") & "# and #" & datetosale.Value.ToString("MM-dd-yyyy") & "# and accountname=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader(0)) Then
                Else
                    debittotalnew = Val(reader(0))
                End If
                reader.Close()


                jcr = 0
                ' Journal credits here and journal debits in the next query feed the credit and
                ' debit sides respectively.
                cmd = New OleDbCommand("select sum(cramt) from journalentry where dateentry between #" & datetimepicker1.Value.ToString("MM-dd-yyyy") & "# and #" & datetosale.Value.ToString("MM-dd-yyyy") & "# and accountname=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader(0)) Then
                Else
                    jcr = Val(reader(0))
                End If
                reader.Close()
                jdr = 0
                cmd = New OleDbCommand("select sum(dramt) from journalentry where dateentry between #" & datetimepicker1.Value.ToString("MM-dd-yyyy") & "# and #" & datetosale.Value.ToString("MM-dd-yyyy") & "# and accountname=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader(0)) Then
                Else
                    jdr = Val(reader(0))
                End If
                reader.Close()

                debittotalestin = 0
                ' The purchaseentry netamt for the period goes into cramt. The identical query at
                ' 201 is stored in debittotalest, which goes into dramt.
                cmd = New OleDbCommand("select sum(netamt) from purchaseentry where invdate between #" & datetimepicker1.Value.ToString("MM-dd-yyyy") & "# and #" & datetosale.Value.ToString("MM-dd-yyyy") & "# and accountname=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader(0)) Then
                Else
                    debittotalestin = Val(reader(0))
                End If
                reader.Close()

                debittotalnewestin = 0
                cmd = New OleDbCommand("select sum(netamt) from debitnoteentry where invdate between #" & datetimepicker1.Value.ToString("MM-dd-yyyy") & "# and #" & datetosale.Value.ToString("MM-dd-yyyy") & "# and accountname=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader(0)) Then
                Else
                    debittotalnewestin = Val(reader(0))
                End If
                reader.Close()
                purchaseest = 0
                ' When this box is ticked, purchaseentryestimate netamt is added to cramt. The
                ' same sum is also read unconditionally at 212 into creditotalestin, which goes
                ' into dramt.
                If CheckBox1estin.Checked = True Then
                    cmd = New OleDbCommand("select sum(netamt) from purchaseentryestimate where invdate between #" & datetimepicker1.Value.ToString("MM-dd-yyyy") & "# and #" & datetosale.Value.ToString("MM-dd-yyyy") & "# and accountname=?", cnt)
                    cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(1).Value)
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader(0)) Then
                    Else
                        purchaseest = Val(reader(0))
                    End If
                    reader.Close()
                End If

                dramtsum = 0
                expamt = 0
                ' The expense amounts for the period go to the debit side.
                cmd = New OleDbCommand("select sum(expamt) from incomeexp where dateentry between #" & datetimepicker1.Value.ToString("MM-dd-yyyy") & "# and #" & datetosale.Value.ToString("MM-dd-yyyy") & "# and accountname=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader(0)) Then
                Else
                    expamt = Val(reader(0))
                End If
                reader.Close()

                debittotalest = 0
                cmd = New OleDbCommand("select sum(netamt) from purchaseentry where invdate between #" & datetimepicker1.Value.ToString("MM-dd-yyyy") & "# and #" & datetosale.Value.ToString("MM-dd-yyyy") & "# and accountname=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader(0)) Then
                Else
                    debittotalest = Val(reader(0))
                End If
                reader.Close()

                creditotalestin = 0
                cmd = New OleDbCommand("select sum(netamt) from purchaseentryestimate where invdate between #" & datetimepicker1.Value.ToString("MM-dd-yyyy") & "# and #" & datetosale.Value.ToString("MM-dd-yyyy") & "# and accountname=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader(0)) Then
                Else
                    creditotalestin = Val(reader(0))
                End If
                reader.Close()

                ' Both branches build cramt and dramt in the same way and write the same cells;
                ' only the closing-balance formula differs. For example, with opdr 500, opcr 100,
                ' dramt 2000 and cramt 1200, this branch gives (100+1200)-(500+2000) = -1200, and
                ' the Else branch gives 1200.
                If cmbgroupname.Text = "COMPANY-SUNDRY CRE" Then
                    cramt = Val(Val(saleamount) + Val(incomeamount) + Val(jcr) + Val(debittotalestin) + Val(purchaseest) + Val(dramtsum) + Val(creditotalnew) + Val(debittotalnew) + cramtsum)
                    dramt = Val(Val(pursaleamt) + Val(debittotalesti) + Val(saleest) + Val(jdr) + Val(expamt) + Val(debittotalnewestin) + creditotalestin + debittotalest)
                    balance = Val(Val(opcr) + Val(cramt)) - Val(Val(opdr) + Val(dramt))
                    ' Column 4 shows the opening balance worked out at 51, column 5 debits, column
                    ' 6 credits and column 7 the closing balance.
                    DataGridView1.Rows(i).Cells(4).Value = Val(opbalance)
                    DataGridView1.Rows(i).Cells(5).Value = Val(dramt)
                    DataGridView1.Rows(i).Cells(6).Value = Val(cramt)
                    DataGridView1.Rows(i).Cells(7).Value = Val(balance)
                    DataGridView1.Rows(i).Cells(8).Value = "Send Sms"
                    ' The running totals accumulate across rows and feed both the total row and
                    ' the text boxes after the loop.
                    totop = Val(totop) + Val(opbalance)
                    totdr = Val(totdr) + Val(dramt)
                    totc = Val(totc) + Val(cramt)
                    totb = Val(totb) + Val(balance)
                Else
                    cramt = Val(Val(saleamount) + Val(incomeamount) + Val(jcr) + Val(debittotalestin) + Val(purchaseest) + Val(dramtsum) + Val(creditotalnew) + Val(debittotalnew) + cramtsum)
                    dramt = Val(Val(pursaleamt) + Val(debittotalesti) + Val(saleest) + Val(jdr) + Val(expamt) + Val(debittotalnewestin) + creditotalestin + debittotalest)
                    balance = Val(Val(opdr) + Val(dramt)) - Val(Val(opcr) + Val(cramt))
                    DataGridView1.Rows(i).Cells(4).Value = Val(opbalance)
                    DataGridView1.Rows(i).Cells(5).Value = Val(dramt)
                    DataGridView1.Rows(i).Cells(6).Value = Val(cramt)
                    DataGridView1.Rows(i).Cells(7).Value = Val(balance)
                    DataGridView1.Rows(i).Cells(8).Value = "Send Sms"
                    totop = Val(totop) + Val(opbalance)
                    totdr = Val(totdr) + Val(dramt)
                    totc = Val(totc) + Val(cramt)
                    totb = Val(totb) + Val(balance)

                End If

            Next
            ' The total row is appended after the loop so it is never processed as an account. It
            ' carries eight values, so its ninth cell, the Send Sms column, stays empty, and its
            ' idno is 0.
            DataGridView1.Rows.Add(0, "Total :", "-", "-", Val(totop), Val(totdr), Val(totc), Val(totb))

            ' The text boxes mirror the values in the total row.
            txtopp.Text = Val(totop)
            txtdr.Text = Val(totdr)
            txtcr.Text = Val(totc)
            txtbal.Text = Val(totb)
            step1.Hide()
            DataGridView1.Select()
        Catch ex As Exception
            ' Any failure stops the remaining rows and only shows the message. Rows already filled
            ' stay on screen, and no total row or text-box totals are written.
            MsgBox(ex.Message)
        End Try

    End Sub


    Private Sub groupwiseoutstanding_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
    End Sub

    ''' <summary>
    ''' Hides the controls that are not used on this screen and keeps the grid hidden until a report
    ''' is run.
    ''' </summary>
    Private Sub groupwiseoutstanding_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBox1.Hide()
        Button10.Hide()
        PictureBox1.Hide()
        ' The default period is copied as text from the accountwork form's financial-year start
        ' and end pickers.
        datetimepicker1.Text = accountwork.DateTimePicker4startfinan.Text
        datetosale.Text = accountwork.DateTimePicker1endfinan.Text

        DataGridView1.Hide()
        datetimepicker1.Select()
        Try
            cmbgroupname.Items.Clear()
            ' Each distinct account group becomes a choice. Button1 filters on the combo's Text,
            ' so typed text that matches no group simply produces an empty report followed by a
            ' zero total row.
            cmd = New OleDbCommand("select distinct accgroup from accountnameentry", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                cmbgroupname.Items.Add(reader.Item(0))
            Loop
            reader.Close()

            ' ComboBox1 is filled with area names even though Load hides it.
            cmd = New OleDbCommand("select areaname from headqtr", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                ComboBox1.Items.Add(reader.Item(0))
            Loop
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        cmbshowtype.Select()
    End Sub


    Private Sub ComboBox1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbgroupname.GotFocus
        ' Opening the list on focus lets the user pick a group with the arrow keys straight away.
        cmbgroupname.DroppedDown = True
    End Sub

    Private Sub cmbgroupname_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbgroupname.KeyDown
        ' Enter only moves focus to Button1; a further key press or click on the button is needed
        ' to run the report.
        If e.KeyCode = Keys.Enter Then
            Button1.Select()
        End If
        If e.KeyCode = Keys.Escape Then
            CheckBox1.Select()
        Else

        End If
    End Sub


    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbgroupname.SelectedIndexChanged

    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Any cell click, including a click on the total row, calls accountinfo. The event
        ' arguments with the clicked row and column are not passed on.
        accountinfo()
    End Sub
End Class
