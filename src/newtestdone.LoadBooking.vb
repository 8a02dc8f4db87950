' Loads a saved test report into the form when a registration number is chosen, and copies the
' on-screen report into staging tables for printing. Choosing a registration number reads the
' header row, the test's master row, its parameter rows, a zero flag per parameter and any
' special-parameter rows, and fills MaskedTextimetime and DataGridView1 from them. The print
' handlers first empty their staging tables, then insert the header values and one row per grid
' row, then open a dependent form. All database work shares the connection cnt and the cmd and
' reader fields, and Enter in several fields moves focus onward.
Imports System.Drawing.Bitmap
Imports System.Drawing.Text
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.Windows.Forms.Keys
Imports System.Data.OleDb
Imports Excel = Microsoft.Office.Interop.Excel

Partial Public Class newtestdone
    Inherits System.Windows.Forms.Form

    Friend WithEvents datetimepicker1estbooking As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtaddress1 As System.Windows.Forms.TextBox
    Friend WithEvents cmbtestregnumber As System.Windows.Forms.ComboBox
    Friend WithEvents cmbrefby As System.Windows.Forms.ComboBox
    Friend WithEvents txtage As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents txtadd2 As System.Windows.Forms.TextBox
    Friend WithEvents txtadd1 As System.Windows.Forms.TextBox
    Friend WithEvents txtname1 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    ''' <summary>
    ''' Parameter grid: cell 0 holds the parameter name, cells 1 and 2 the result text, cell 9 a
    ''' number and cell 13 the zero flag set during loading.
    ''' </summary>
    Friend WithEvents MaskedTextimetime As System.Windows.Forms.DataGridView
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents txtmobileno As System.Windows.Forms.TextBox
    Friend WithEvents cmbtestname As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents txtname As System.Windows.Forms.ComboBox
    Friend WithEvents cmbregno As System.Windows.Forms.ComboBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15L As System.Windows.Forms.Label

    ''' <summary>
    ''' Fills the whole form from the stored report whose reportregno equals the chosen text, then
    ''' normalises and locks grid cells; any failing step stops the rest and shows the error
    ''' message.
    ''' </summary>
    Private Sub cmbtestregnumber_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbtestregnumber.SelectedIndexChanged

        ' Switches the visible buttons to the set used for a loaded report rather than a new
        ' entry.
        Button1.Hide()
        Button3.Show()
        Button6.Hide()
        Try
            Label14.Text = ""
            Label15L.Text = ""
            txttestsplreport.Text = ""
            Dim ds1 As DataSet
            Dim a As String
            Dim cb As OleDbCommandBuilder
            Dim da As OleDbDataAdapter
            ds1 = New DataSet
            a = "select * from newtestdonereport where reportregno=?"
            da = New OleDbDataAdapter(a, cnt)
            da.SelectCommand.Parameters.AddWithValue("?", cmbtestregnumber.Text)
            cb = New OleDbCommandBuilder(da)
            da.Fill(ds1, "newtestdonereport")
            ' Columns are read by fixed position, so a change to the table's column order shifts
            ' every field; with no matching report, Rows(0) throws and the catch block reports it
            ' before any field is filled.
            txtmobileno.Text = ds1.Tables(0).Rows(0).Item(1)

            datetimepicker1estbooking.Text = ds1.Tables(0).Rows(0).Item(2)
            Label13.Text = ds1.Tables(0).Rows(0).Item(3)

            cmbrefby.Text = ds1.Tables(0).Rows(0).Item(4)
            RichTextBox2.Text = ds1.Tables(0).Rows(0).Item(5)
            txtname.Text = ds1.Tables(0).Rows(0).Item(6)
            txtaddress1.Text = ds1.Tables(0).Rows(0).Item(7)
            txtage.Text = ds1.Tables(0).Rows(0).Item(13)
            ComboBox1.Text = ds1.Tables(0).Rows(0).Item(14)
            ' Column 21 feeds both the combo and Label4, so they always show the same value after
            ' loading.
            cmbregno.Text = ds1.Tables(0).Rows(0).Item(21)
            Label4.Text = ds1.Tables(0).Rows(0).Item(21)
            cmbtestname.Text = ds1.Tables(0).Rows(0).Item(20)
            DateTimePicker1report.Text = ds1.Tables(0).Rows(0).Item(12)

            txtmanualregno.Text = ds1.Tables(0).Rows(0).Item(27)

            TextBox1.Text = ""
            TextBox2.Text = ""

            ' If several testname rows match, each overwrites the previous one, so the last row
            ' read wins; with none, TextBox1 and TextBox2 stay empty from the clearing above.
            cmd = New OleDbCommand("select * from testname where testname=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbtestname.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read
                TextBox1.Text = reader(0)
                TextBox2.Text = reader(8)
                ComboBox4.Text = reader(10)
            Loop
            reader.Close()

            MaskedTextimetime.Rows.Clear()
            cmd = New OleDbCommand("select * from newtestdonedetail where testdonreg=? order by ascno asc", cnt)
            cmd.Parameters.AddWithValue("?", cmbtestregnumber.Text)
            reader = cmd.ExecuteReader
            ' Rows arrive ordered by ascno, giving the grid its initial order before the sort at
            ' the end.
            Do While reader.Read
                MaskedTextimetime.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(0), reader(11))
            Loop
            reader.Close()

            ' A matching group title replaces the TextBox2 value taken from testname just above.
            cmd = New OleDbCommand("select titlename from testgroupname where groupname=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbtestname.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read
                TextBox2.Text = reader(0)

            Loop
            reader.Close()

            ' Each row's cell 13 starts at 0 and becomes 1 only when testnamezeropara has a row
            ' for this test id and parameter name whose first column is not null; with several
            ' rows, the last one read decides.
            For aa = 0 To MaskedTextimetime.Rows.Count - 1

                MaskedTextimetime.Rows(aa).Cells(13).Value = 0

                ' Val keeps the leading number of TextBox1, so "17" gives testidno=17 and an empty
                ' box gives testidno=0, which then matches no intended test.
                cmd = New OleDbCommand("select * from testnamezeropara where testidno=" & Val(TextBox1.Text) & " and parametername=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(MaskedTextimetime.Rows(aa).Cells(0).Value))
                reader = cmd.ExecuteReader
                Do While reader.Read
                    If IsDBNull(reader(0)) = True Then
                        MaskedTextimetime.Rows(aa).Cells(13).Value = 0
                    Else
                        MaskedTextimetime.Rows(aa).Cells(13).Value = 1

                    End If
                Loop

                reader.Close()

            Next

            DataGridView1.Rows.Clear()
            ' Special parameters are keyed by the same registration number; the three label fields
            ' take the values of the last row read.
            cmd = New OleDbCommand("select * from testnameparameterspl where entryno=? order by ascno asc", cnt)
            cmd.Parameters.AddWithValue("?", cmbtestregnumber.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read
                DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(15), reader(16), reader(17), reader(18))
                Label14.Text = reader(12)
                Label15L.Text = reader(13)
                txttestsplreport.Text = reader(14)

            Loop
            reader.Close()

            ' The special-parameter grid and its labels are shown only when at least one row
            ' loaded; otherwise they are hidden and their texts blanked so nothing from a previous
            ' report remains.
            If DataGridView1.Rows.Count > 0 Then
                DataGridView1.Show()
                Label11.Show()
                DataGridView1.Show()
                DataGridView1.Enabled = True
                Label14.Show()
                Label15L.Show()
                txttestsplreport.Show()
            Else
                DataGridView1.Rows.Clear()
                Label11.Hide()
                DataGridView1.Hide()
                DataGridView1.Enabled = False
                Label14.Hide()
                Label15L.Hide()
                txttestsplreport.Hide()

                Label14.Text = ""
                Label15L.Text = ""
                txttestsplreport.Text = ""

            End If

            Dim toat As String
            Dim totsta As Decimal
            ' Cell 9 is replaced by its parsed Decimal, for example "12.50" becomes 12.50; an
            ' empty or non-numeric cell makes Decimal.Parse throw, which ends the load through the
            ' catch block.
            For aap = 0 To MaskedTextimetime.Rows.Count - 1
                toat = MaskedTextimetime.Rows(aap).Cells(9).Value
                totsta = Decimal.Parse(toat)
                MaskedTextimetime.Rows(aap).Cells(9).Value = totsta
            Next

            For ab = 0 To MaskedTextimetime.Rows.Count - 1
                ' A "-" result is rewritten as "0000" so the next check treats it as an empty
                ' result.
                If MaskedTextimetime.Rows(ab).Cells(1).Value = "-" Then
                    MaskedTextimetime.Rows(ab).Cells(2).Value = "0000"
                    MaskedTextimetime.Rows(ab).Cells(1).Value = "0000"
                End If
                ' Rows marked "0000" get both result cells locked against editing and the second
                ' cell coloured brown.
                If MaskedTextimetime.Rows(ab).Cells(1).Value = "0000" Then

                    MaskedTextimetime.Rows(ab).Cells(2).Value = "0000"
                    MaskedTextimetime.Rows(ab).Cells(2).ReadOnly = True
                    MaskedTextimetime.Rows(ab).Cells(1).ReadOnly = True
                    MaskedTextimetime.Rows(ab).Cells(2).Style.BackColor = Color.Brown

                End If

            Next
            ' Sorting runs last, after all per-row work, because the loops above index rows by
            ' position.
            MaskedTextimetime.Sort(Column7, System.ComponentModel.ListSortDirection.Ascending)

            ' A stored "0" in ComboBox4 is shown as the text "testreport" instead.
            If ComboBox4.Text = "0" Then
                ComboBox4.Text = "testreport"


            End If

        Catch ex As Exception
            ' The shared reader may be left open by the step that failed; closing it here keeps it
            ' from staying open on cnt for the next command.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try


    End Sub

    Private Sub datetimepicker1estbooking_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles datetimepicker1estbooking.KeyDown

        ' Enter moves focus from the booking date to the name field; other keys do nothing.
        If e.KeyCode = Windows.Forms.Keys.Enter Then
            txtname.Select()

        Else

        End If

    End Sub

    Private Sub datetimepicker1estbooking_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles datetimepicker1estbooking.ValueChanged

    End Sub

    Private Sub txtname_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Enter moves focus from the name field to the mobile number.
        If e.KeyCode = Windows.Forms.Keys.Enter Then
            txtmobileno.Select()
        Else

        End If
    End Sub



    Private Sub txtname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub txtaddress1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtaddress1.KeyDown
        If e.KeyCode = Windows.Forms.Keys.Enter Then
            ' Enter is turned into a Tab keystroke, moving focus to the next control in tab order.
            SendKeys.Send("{tab}")
        Else

        End If
    End Sub

    Private Sub txtaddress1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtaddress1.TextChanged

    End Sub

    Private Sub TextBox1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtage.KeyDown
        If e.KeyCode = Windows.Forms.Keys.Enter Then
            SendKeys.Send("{tab}")
        Else

        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtage.TextChanged

    End Sub

    Private Sub cmbrefby_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrefby.KeyDown
        ' Enter highlights the test-name combo and moves focus there.
        If e.KeyCode = Windows.Forms.Keys.Enter Then
            cmbtestname.BackColor = Color.GreenYellow
            cmbtestname.Select()

        End If
        ' F3 opens the Doctorname form as a form owned by this one.
        If e.KeyCode = Windows.Forms.Keys.F3 Then
            Me.AddOwnedForm(Doctorname)
            Doctorname.Show()
        End If

    End Sub
    Private Sub cmbrefby_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrefby.SelectedIndexChanged

    End Sub


    ''' <summary>
    ''' Rebuilds the reporta table with one row per grid row, repeating the nine header values on
    ''' each row beside that row's cells 0 to 2, then opens the print form.
    ''' </summary>
    Private Sub btndone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Emptying reporta first means it holds only the current report's rows when the print form
        ' opens.
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()

        For aaw = 0 To MaskedTextimetime.Rows.Count - 1
            cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12) values(?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
            cmd.Parameters.AddWithValue("?", txtname1.Text)
            cmd.Parameters.AddWithValue("?", txtadd1.Text)
            cmd.Parameters.AddWithValue("?", txtadd2.Text)
            cmd.Parameters.AddWithValue("?", cmbtestregnumber.Text)
            cmd.Parameters.AddWithValue("?", datetimepicker1estbooking.Text)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            cmd.Parameters.AddWithValue("?", txtage.Text)
            cmd.Parameters.AddWithValue("?", ComboBox1.Text)
            cmd.Parameters.AddWithValue("?", cmbrefby.Text)
            cmd.Parameters.AddWithValue("?", Convert.ToString(MaskedTextimetime.Rows(aaw).Cells(0).Value))
            cmd.Parameters.AddWithValue("?", Convert.ToString(MaskedTextimetime.Rows(aaw).Cells(1).Value))
            cmd.Parameters.AddWithValue("?", Convert.ToString(MaskedTextimetime.Rows(aaw).Cells(2).Value))
            cmd.ExecuteNonQuery()
        Next
        Me.AddOwnedForm(newtestdoneprintform)

        newtestdoneprintform.Show()

    End Sub

    ''' <summary>
    ''' Stages the current report in the two print tables, then opens newtestlistview listing the
    ''' tests joined from them.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The staging tables are emptied outside the try block, so a failure here stops the
        ' handler before anything is inserted or shown.
        cmd = New OleDbCommand("delete from newtestdonereportprint", cnt)
        cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("delete from newtestdonereportdetailprint", cnt)
        cmd.ExecuteNonQuery()

        Try
            newtestlistview.DataGridView1.Rows.Clear()
            ' The header row relies on the table's column order; the quoted literals fill the
            ' columns this form does not collect.
            cmd = New OleDbCommand("insert into newtestdonereportprint values(?,?,?,?,?,'no any',?,?,'no any','no any','no any','no any',?,?,?,'0','0','0','0','0','test name','0','no any','0','0','0','0','0','no person')", cnt)
            cmd.Parameters.AddWithValue("?", cmbtestregnumber.Text)
            cmd.Parameters.AddWithValue("?", txtmobileno.Text)
            ' The booking date is sent both as dd-MM-yyyy text, for example 05-03-2024, and as the
            ' picker's displayed text.
            cmd.Parameters.AddWithValue("?", datetimepicker1estbooking.Value.ToString("dd-MM-yyyy"))
            cmd.Parameters.AddWithValue("?", datetimepicker1estbooking.Text)
            cmd.Parameters.AddWithValue("?", cmbrefby.Text)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            cmd.Parameters.AddWithValue("?", txtaddress1.Text)
            cmd.Parameters.AddWithValue("?", datetimepicker1estbooking.Value.ToString("dd-MM-yyyy"))
            cmd.Parameters.AddWithValue("?", txtage.Text)
            cmd.Parameters.AddWithValue("?", ComboBox1.Text)
            cmd.ExecuteNonQuery()

            ' One detail row per grid row, keyed by the registration number so the query below can
            ' join it back to the header.
            For aa = 0 To MaskedTextimetime.Rows.Count - 1
                cmd = New OleDbCommand("insert into newtestdonereportdetailprint values(?,?,?,?,?)", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(MaskedTextimetime.Rows(aa).Cells(0).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(MaskedTextimetime.Rows(aa).Cells(1).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(MaskedTextimetime.Rows(aa).Cells(2).Value))
                cmd.Parameters.AddWithValue("?", cmbtestregnumber.Text)
                cmd.Parameters.AddWithValue("?", Convert.ToString(MaskedTextimetime.Rows(aa).Cells(4).Value))
                cmd.ExecuteNonQuery()
            Next

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Shows newtestlistview with Button1 available and Button2 hidden.
        newtestlistview.Button2.Hide()
        newtestlistview.Button1.Show()
        Me.AddOwnedForm(newtestlistview)
        newtestlistview.Show()
        ' The grid is cleared again just before refilling, so rows cannot build up across repeated
        ' clicks.
        newtestlistview.DataGridView1.Rows.Clear()
        ' Val turns the registration text into a number for the join, so "45" gives testdonreg=45
        ' and non-numeric text gives 0; distinct removes duplicates produced by the three-table
        ' join.
        cmd = New OleDbCommand("select distinct ne.customerid,t.testdonreg,t.testidno,te.testname,te.nameofchech,te.testgroup from newtestdonereportdetailprint t,testname te,newtestdonereportprint ne where t.testdonreg=" & Val(cmbtestregnumber.Text) & " and te.testid=t.testidno and ne.reportregno=t.testdonreg", cnt)
        reader = cmd.ExecuteReader()
        Do While reader.Read()
            ' Each listed test gets the constant 1 as its seventh cell.
            newtestlistview.DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), 1)
        Loop
        reader.Close()

    End Sub

    Private Sub DataGridView1testlist_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub


    Private Sub cmbparametername_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbparametername.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub
End Class
