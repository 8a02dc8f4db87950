' Builds an outstanding-by-bill report for chosen customer accounts over a date range, and can
' export it to an Excel template. The load handler and the filter handlers fill the name list and
' the hqtname combo from accountnameentry. Button5 reads the checked names and adds one yellow
' header row per account, followed by that account's invoice rows from saleentrywho. A second pass
' over the grid then fills the paid, balance and adjustment-detail columns from saleentrywho,
' saleentry and incomeexp. Queries go through the shared connection.cmd, connection.reader and
' connection.cnt, and Button1 exports whatever the grid holds from the last Button5 run.
Imports System.Data.OleDb
Imports System.Math
Imports Excel = Microsoft.Office.Interop.Excel
Public Class billwiseoutstanding
    ''' <summary>
    ''' These five running amounts are shared between the steps of Button5_Click and are reset to 0
    ''' at its start, so each run starts clean.
    ''' </summary>
    Dim totalrec As Decimal
    Dim totalrecnoadj As Decimal
    Dim finalrec As Decimal
    Dim salerec As Decimal
    Dim salewithrec As Decimal
    ''' <summary>
    ''' Fills the checked list with the third column of every account in group CUSTOMER, and the
    ''' combo with each distinct hqtname; any database error is shown in a message box instead of
    ''' stopping the form.
    ''' </summary>
    Private Sub billwiseoutstanding_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PictureBox1.Hide()
        DateTimePicker1.Select()
        Try
            connection.cmd = New System.Data.OleDb.OleDbCommand("select * from accountnameentry where accgroup='CUSTOMER'", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader()
            While connection.reader.Read = True
                ' Items are plain column values, so the checked text is later matched against
                ' accname and customername by value.
                CheckedListBox1NAME.Items.Add(connection.reader(2))
            End While
            connection.reader.Close()
            connection.cmd = New System.Data.OleDb.OleDbCommand("select distinct hqtname from accountnameentry ", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader()
            While connection.reader.Read = True
                ComboBox1.Items.Add(connection.reader(0))
            End While
            connection.reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        totalrec = 0
        totalrecnoadj = 0
        finalrec = 0
        salerec = 0
        salewithrec = 0
        txtbillamt.Text = 0
        txtpaidamt.Text = 0
        txttotalbalance.Text = 0
        txtbalanceamt.Text = 0
        txttotalamt.Text = 0
        txttotalpaid.Text = 0
        Dim drs As OleDbDataReader
        Dim accname As String
        accname = ""
        Dim accparams As New List(Of String)
        For i As Integer = 0 To CheckedListBox1NAME.Items.Count - 1 Step +1
            ' GetItemChecked returns a Boolean, and converting True to CheckState gives -1 rather
            ' than CheckState.Checked (1), so the second Case arm is the one that matches checked
            ' items.
            Select Case CType(CheckedListBox1NAME.GetItemChecked(i), CheckState)
                Case CheckState.Checked, CType(True, CheckState)
                    ' Builds one positional placeholder per checked name, e.g. three checked names
                    ' give "?,?,?", while accparams keeps the values in the same order for
                    ' binding.
                    If (accname = "") Then
                        accname = "?"
                    Else
                        accname = accname & "," & "?"
                    End If
                    accparams.Add(Convert.ToString(CheckedListBox1NAME.Items.Item(i)))
            End Select
        Next
        DataGridView1.Rows.Clear()
        ' With nothing checked the grid is left empty and the run ends before the second
        ' connection is opened.
        If accparams.Count = 0 Then Exit Sub
        Dim acckp As String = ""
        ' A second connection to the database file named by accountwork.txtdataname.Text is needed
        ' because an OleDb connection serves only one open reader at a time, and connection.reader
        ' stays open on connection.cnt while the invoice queries run here.
        Dim con11 As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\" & accountwork.txtdataname.Text & ".mdb;Persist Security Info=True;Jet OLEDB:Database Password=<db-password>")
        con11.Open()
        Try

        connection.cmd = New OleDb.OleDbCommand("select acc.accname,acc.hqtname,acc.mob1 from accountnameentry acc where acc.accname in(" & accname & ")", connection.cnt)
        For Each accparam As String In accparams
            connection.cmd.Parameters.AddWithValue("?", accparam)
        Next
        connection.reader = connection.cmd.ExecuteReader()
        While connection.reader.Read = True
            ' acckp holds the last account added, so consecutive duplicate names from the IN query
            ' produce only one header block.
            If (acckp <> connection.reader(0)) Then
                acckp = connection.reader(0)
                ' Header row layout is name, hqtname, mobile, from-date, then zeros for the
                ' numeric columns; cells 11 and 12 repeat name and hqtname so every row carries
                ' its account for the later queries and the export.
                Me.DataGridView1.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), DateTimePicker1.Value.ToString("dd-MM-yyyy"), 0, 0, 0, 0, 0, 0, 0, connection.reader(0), connection.reader(1))
                DataGridView1.Rows(DataGridView1.Rows.Count - 1).DefaultCellStyle.BackColor = Color.Yellow

                ' Dates go inside # delimiters as MM-dd-yyyy because Jet reads date literals
                ' month-first, while the grid shows dd-MM-yyyy. The command runs on con11 because
                ' connection.reader is still open.
                connection.cmd = New System.Data.OleDb.OleDbCommand("select sa.invdate,sa.invno,sa.netamt,0,sa.accountname from saleentrywho sa where sa.invdate between #" & Me.DateTimePicker1.Value.ToString("MM-dd-yyyy") & "# and #" & Me.DateTimePicker2.Value.ToString("MM-dd-yyyy") & "# and sa.accountname= ? order by sa.invdate asc", con11)
                connection.cmd.Parameters.AddWithValue("?", Convert.ToString(connection.reader(0)))
                drs = connection.cmd.ExecuteReader()
                While drs.Read() = True
                    ' Invoice row layout: cell 3 date, 4 the fixed type text, 5 invoice number, 6
                    ' net amount, 7 the literal 0 from the query, 8–10 zero, 11 account name, 12
                    ' the header's hqtname.
                    Me.DataGridView1.Rows.Add("", "", "", drs(0), "WHOSALE-SA", drs(1), drs(2), drs(3), 0, 0, 0, drs(4), connection.reader(1))
                End While
                drs.Close()
            End If
        End While
        connection.reader.Close()


        Dim tcount1 As Integer
        connection.reader.Close()
        ' The second pass visits every row, header rows included, and those go through the same
        ' queries with invoice number 0 and their own name in cell 11.
        For tcount1 = 0 To DataGridView1.Rows.Count - 1 Step +1
            connection.cmd = New OleDb.OleDbCommand("select sum(sa.receiveamt) from saleentrywho sa where sa.invno=? and sa.customername= ? and sa.receiveamt>0", con11)
            ' An empty invoice cell is bound as DBNull rather than Nothing, so the parameter still
            ' has a value.
            connection.cmd.Parameters.AddWithValue("?", If(DataGridView1.Rows(tcount1).Cells(5).Value, DBNull.Value))
            connection.cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(tcount1).Cells(11).Value))
            drs = connection.cmd.ExecuteReader()
            While drs.Read = True
                ' SUM always returns one row, so salewithrec is set on every pass: 0 when no
                ' positive receiveamt matches, otherwise the total.
                If (IsDBNull((drs(0))) = True) Then
                    salewithrec = 0
                Else
                    salewithrec = (drs(0))
                End If
            End While
            drs.Close()

            ' An empty combo sums income entries across all accounts in the range, while a chosen
            ' hqtname limits the sum to accounts with that hqtname; either way totalrecnoadj is
            ' overwritten on each pass.
            If ComboBox1.Text = "" Then
                connection.cmd = New OleDb.OleDbCommand("select sum(mo.incomeamt) from incomeexp mo,accountnameentry ac where mo.accountname=ac.accname and mo.dateentry between #" & DateTimePicker1.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker2.Value.ToString("MM-dd-yyyy") & "#", connection.cnt)
                drs = connection.cmd.ExecuteReader()
                While drs.Read = True
                    If (IsDBNull(drs(0)) = True) Then
                        totalrecnoadj = 0
                    Else
                        totalrecnoadj = drs(0)
                    End If
                End While
                drs.Close()
            Else
                connection.cmd = New OleDb.OleDbCommand("select sum(mo.incomeamt) from incomeexp mo,accountnameentry ac where mo.accountname=ac.accname and ac.hqtname=? and mo.dateentry between #" & DateTimePicker1.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker2.Value.ToString("MM-dd-yyyy") & "#", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", ComboBox1.Text)
                drs = connection.cmd.ExecuteReader()
                While drs.Read = True
                    If (IsDBNull(drs(0)) = True) Then
                        totalrecnoadj = 0
                    Else
                        totalrecnoadj = drs(0)
                    End If
                End While
                drs.Close()
            End If
            connection.cmd = New System.Data.OleDb.OleDbCommand("select sa.receiveamt from saleentry sa where sa.invdate between #" & Me.DateTimePicker1.Value.ToString("MM-dd-yyyy") & "# and #" & Me.DateTimePicker2.Value.ToString("MM-dd-yyyy") & "# and sa.customername= ? and sa.receiveamt>0 order by sa.invdate asc", con11)
            connection.cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(tcount1).Cells(11).Value))
            Dim drs1 As OleDb.OleDbDataReader
            drs1 = connection.cmd.ExecuteReader()
            ' Each row read overwrites salerec, so it ends holding the receiveamt of the last
            ' matching saleentry row in date order. With no rows it keeps the value from the
            ' previous pass.
            While drs1.Read() = True
                If (IsDBNull(drs1(0))) Then
                    salerec = 0
                Else
                    salerec = drs1(0)
                End If
            End While
            drs1.Close()

            ' billadj is compared as text, and only entries whose billadj equals this row's
            ' invoice number count as adjustments against the bill.
            connection.cmd = New OleDb.OleDbCommand("select sum(incomeamt) from incomeexp where billadj=? and accountname=? and billadj>'0'", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(tcount1).Cells(5).Value))
            connection.cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(tcount1).Cells(11).Value))
            ' Cell 7 is set to 0 before reading so the row keeps a number even if the reader
            ' yields nothing.
            DataGridView1.Rows(tcount1).Cells(7).Value = 0
            drs = connection.cmd.ExecuteReader()
            While drs.Read = True
                If (IsDBNull((drs(0)))) Then
                    DataGridView1.Rows(tcount1).Cells(7).Value = Decimal.Zero + salewithrec
                Else
                    ' Paid amount is adjustments plus receipts recorded on the sale itself. For
                    ' example, adjustments of 300 plus salewithrec of 200 give 500 in cell 7.
                    DataGridView1.Rows(tcount1).Cells(7).Value = (drs(0)) + salewithrec
                End If
            End While
            drs.Close()
            connection.cmd = New OleDb.OleDbCommand("select adj.dateentry,adj.incomeamt from incomeexp adj where adj.billadj=? and adj.accountname=? and adj.billadj>'0'", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(tcount1).Cells(5).Value))
            connection.cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(tcount1).Cells(11).Value))
            drs = connection.cmd.ExecuteReader()
            While drs.Read() = True
                ' A null entry date resets cell 7 to 0 and starts the detail text afresh;
                ' otherwise each adjustment appends its date and amount to cell 10.
                If (IsDBNull(drs(0)) = True) Then
                    DataGridView1.Rows(tcount1).Cells(7).Value = 0
                    DataGridView1.Rows(tcount1).Cells(10).Value = "dt:" & drs(0) & " amt:" & drs(1)
                Else
                    DataGridView1.Rows(tcount1).Cells(10).Value = DataGridView1.Rows(tcount1).Cells(10).Value & " dt:" & drs(0) & "amt:" & drs(1) & " ,"
                End If
            End While
            drs.Close()

        Next

        con11.Close()
        ' Uses the three running amounts as left by the last pass of the loop, not summed across
        ' rows.
        txttotalpaid.Text = (totalrecnoadj + salerec) + salewithrec
        For tcount1 = 0 To DataGridView1.Rows.Count - 1 Step +1
            ' Balance per row is bill minus paid. With a net amount of 1000 and 500 paid, cell 8
            ' becomes 500. Val turns empty or non-numeric cells into 0, so header rows contribute
            ' 0.
            DataGridView1.Rows(tcount1).Cells(8).Value = Val(DataGridView1.Rows(tcount1).Cells(6).Value) - Val(DataGridView1.Rows(tcount1).Cells(7).Value)
            txtbillamt.Text = Val(txtbillamt.Text) + Val(DataGridView1.Rows(tcount1).Cells(6).Value)
            txttotalamt.Text = Val(txttotalamt.Text) + Val(DataGridView1.Rows(tcount1).Cells(6).Value)
            txtpaidamt.Text = Val(txtpaidamt.Text) + Val(DataGridView1.Rows(tcount1).Cells(7).Value)
            txtbalanceamt.Text = Val(txtbalanceamt.Text) + Val(DataGridView1.Rows(tcount1).Cells(8).Value)
        Next
        ' The overall balance subtracts the separately computed total paid from the summed bill
        ' amounts, not the summed per-row balances.
        txttotalbalance.Text = Val(txttotalamt.Text) - Val(txttotalpaid.Text)
        GroupBox1.Hide()
        DataGridView1.Select()
        Finally
            ' The Finally closes con11 even when a query throws; closing an already closed
            ' connection has no effect.
            con11.Close()
        End Try
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        GroupBox1.Hide()
    End Sub

    ''' <summary>
    ''' Enter acts like Tab here and in the other KeyDown handlers, moving focus to the next
    ''' control.
    ''' </summary>
    Private Sub DateTimePicker1_KeyDown(sender As Object, e As KeyEventArgs) Handles DateTimePicker1.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged

    End Sub

    Private Sub DateTimePicker2_KeyDown(sender As Object, e As KeyEventArgs) Handles DateTimePicker2.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub DateTimePicker2_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker2.ValueChanged

    End Sub

    Private Sub CheckedListBox1NAME_KeyDown(sender As Object, e As KeyEventArgs) Handles CheckedListBox1NAME.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub CheckedListBox1NAME_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CheckedListBox1NAME.SelectedIndexChanged

    End Sub

    Private Sub Button5_KeyDown(sender As Object, e As KeyEventArgs) Handles Button5.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    ''' <summary>
    ''' Checks or unchecks every name at once to match CheckBox2.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        Dim i As Integer
        If CheckBox2.Checked = True Then
            For i = 0 To CheckedListBox1NAME.Items.Count - 1 Step +1
                CheckedListBox1NAME.SetItemChecked(i, True)
            Next
        Else
            For i = 0 To CheckedListBox1NAME.Items.Count - 1 Step +1
                CheckedListBox1NAME.SetItemChecked(i, False)
            Next
        End If
    End Sub

    Private Sub CheckBox2_KeyDown(sender As Object, e As KeyEventArgs) Handles CheckBox2.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    ''' <summary>
    ''' GroupBox1 is hidden again by Button4 and at the end of a Button5 run.
    ''' </summary>
    Private Sub lavelreport_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lavelreport.LinkClicked
        GroupBox1.Show()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            ' Copies the template ps.xlsx from the program folder to the desktop; if the copy
            ' fails the export stops before Excel is started.
            FileSystem.FileCopy(Application.StartupPath + "\ps.xlsx", Environment.GetFolderPath(Environment.SpecialFolder.Desktop) + "\ps.xlsx")
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        Dim oExcel As New Excel.Application
        Dim oBook As Excel.Workbook
        Dim oSheet As Excel.Worksheet
        oExcel.Visible = True
        ' The workbook that is filled and saved is the opened desktop copy, not this added blank
        ' one.
        oExcel.Workbooks.Add()
        oBook = oExcel.Workbooks.Open(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) + "\ps.xlsx")
        oSheet = oBook.Worksheets.Item(1)
        Dim a As Integer
        Dim totaltot As Decimal = 0
        Dim totaltot1 As Decimal = 0
        ' Data starts at sheet row 5; cells 11 and 12 (account, hqtname) go to the first two
        ' columns, followed by grid cells 3 to 10.
        a = 5
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            oSheet.Cells(a, 1).value = DataGridView1.Rows(i).Cells(11).Value
            oSheet.Cells(a, 2).value = DataGridView1.Rows(i).Cells(12).Value
            oSheet.Cells(a, 3).value = DataGridView1.Rows(i).Cells(3).Value
            oSheet.Cells(a, 4).value = DataGridView1.Rows(i).Cells(4).Value
            oSheet.Cells(a, 5).value = DataGridView1.Rows(i).Cells(5).Value
            oSheet.Cells(a, 6).value = DataGridView1.Rows(i).Cells(6).Value
            oSheet.Cells(a, 7).value = DataGridView1.Rows(i).Cells(7).Value
            oSheet.Cells(a, 8).value = DataGridView1.Rows(i).Cells(8).Value
            oSheet.Cells(a, 9).value = DataGridView1.Rows(i).Cells(9).Value
            oSheet.Cells(a, 10).value = DataGridView1.Rows(i).Cells(10).Value
            totaltot = totaltot + CDec(Val(DataGridView1.Rows(i).Cells(6).Value))
            totaltot1 = totaltot1 + CDec(Val(DataGridView1.Rows(i).Cells(7).Value))
            a = a + 1
        Next
        ' Totals of the bill and paid columns are written to row 3 above the data, over columns 6
        ' and 7.
        oSheet.Cells(3, 6).value = totaltot
        oSheet.Cells(3, 7).value = totaltot1
        ' Turning alerts off lets Save and SaveWorkspace run without Excel prompting before Quit.
        oExcel.DisplayAlerts = False
        oBook.Save()
        oExcel.SaveWorkspace()

        oExcel.Application.Quit()
    End Sub

    ''' <summary>
    ''' Toggles the picture that the load handler hides at start.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            PictureBox1.Show()
        Else
            PictureBox1.Hide()
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

    End Sub

    ''' <summary>
    ''' Runs on each key press in txtpartyname, refilling the list with accounts in group
    ''' PARTY-SUNDRY DEB whose name contains the text. KeyPress fires before the typed character
    ''' reaches Text, so the filter uses the text without the current keystroke.
    ''' </summary>
    Private Sub txtdramt_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtpartyname.KeyPress
        Try

            Me.CheckedListBox1NAME.Items.Clear()
            connection.cmd = New OleDb.OleDbCommand("select * from accountnameentry where accname like ? and accgroup='PARTY-SUNDRY DEB'", connection.cnt)
            ' The text is wrapped in % on both sides, so the match is a contains search.
            connection.cmd.Parameters.AddWithValue("?", "%" & txtpartyname.Text & "%")
            connection.reader = connection.cmd.ExecuteReader()
            While connection.reader.Read = True
                CheckedListBox1NAME.Items.Add(connection.reader(2))
            End While
            connection.reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtdramt_TextChanged(sender As Object, e As EventArgs) Handles txtpartyname.TextChanged

    End Sub

    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3who.CheckedChanged

    End Sub

    Private Sub CheckBox3_CheckedChanged_1(sender As Object, e As EventArgs) Handles CheckBox3rtl.CheckedChanged

    End Sub

    Private Sub Label12_Click(sender As Object, e As EventArgs) Handles Label12.Click

    End Sub

    Private Sub ComboBox1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ComboBox1.KeyPress

        Try
            ' Clearing first means any checks made earlier are lost whenever the filter runs.
            Me.CheckedListBox1NAME.Items.Clear()
            ' This filters on hqtname, the column the combo items come from.
            connection.cmd = New OleDb.OleDbCommand("select * from accountnameentry where hqtname like ? ", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", "%" & ComboBox1.Text & "%")
            connection.reader = connection.cmd.ExecuteReader()
            While connection.reader.Read = True
                CheckedListBox1NAME.Items.Add(connection.reader(2))
            End While
            connection.reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Refills the name list whenever the combo text changes, whether typed or picked from the
    ''' list, using the same contains match on hqtname as the KeyPress handler.
    ''' </summary>
    Private Sub ComboBox1_TextChanged(sender As Object, e As EventArgs) Handles ComboBox1.TextChanged
        Try
            Me.CheckedListBox1NAME.Items.Clear()
            connection.cmd = New OleDb.OleDbCommand("select * from accountnameentry where hqtname like ? ", connection.cnt)
            ' An empty combo gives the pattern %%, which lists every account regardless of group.
            connection.cmd.Parameters.AddWithValue("?", "%" & ComboBox1.Text & "%")
            connection.reader = connection.cmd.ExecuteReader()
            While connection.reader.Read = True
                CheckedListBox1NAME.Items.Add(connection.reader(2))
            End While
            connection.reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click

    End Sub
End Class
