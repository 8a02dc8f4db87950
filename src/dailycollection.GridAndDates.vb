' Handles the daily collection form's grids, date pickers and report export, using the shared cmd,
' reader and cnt members one after another. Each reader must be closed before the next command
' runs on the same connection. Clicking a row or releasing a key repaints the rows so the selected
' one stands out. Enter on a row opens a form picked by the row's type text, and Enter on the date
' pickers moves focus toward Button1. Button7 copies the sample-group grid and the form's totals
' into reporta for printshow. Clicking that grid rebuilds a per-test breakdown from sampledetails
' for the chosen dates.
Imports System.Data.OleDb

Partial Public Class dailycollection
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtopdamt As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Each of its rows becomes one reporta row in Button7_Click. Clicking its first two columns
    ''' fills DataGridView1testname.
    ''' </summary>
    Friend WithEvents DataGridView1samplegroupreport As System.Windows.Forms.DataGridView

    ''' <summary>
    ''' Restyles every row, not only the clicked one, so an earlier highlight is cleared. A row
    ''' counts as selected if any of cells 0 to 5 is selected, so the grid needs at least six
    ''' columns. Column 2 gets wheat on blue in both branches. Clicking row 3 turns row 3 hot pink
    ''' and every other row white.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles datagrideview1.CellClick

        For x As Integer = 0 To datagrideview1.Rows.Count - 1
            If datagrideview1.Rows(x).Cells(0).Selected = True Or datagrideview1.Rows(x).Cells(1).Selected = True Or datagrideview1.Rows(x).Cells(2).Selected = True Or datagrideview1.Rows(x).Cells(3).Selected = True Or datagrideview1.Rows(x).Cells(4).Selected = True Or datagrideview1.Rows(x).Cells(5).Selected = True Then
                datagrideview1.Rows(x).DefaultCellStyle.BackColor = Color.HotPink
                datagrideview1.Rows(x).DefaultCellStyle.ForeColor = Color.White
                datagrideview1.Rows(x).Cells(2).Style.BackColor = Color.Wheat
                datagrideview1.Rows(x).Cells(2).Style.ForeColor = Color.Blue
            Else
                datagrideview1.Rows(x).DefaultCellStyle.BackColor = Color.White
                datagrideview1.Rows(x).DefaultCellStyle.ForeColor = Color.Black
                datagrideview1.Rows(x).Cells(2).Style.BackColor = Color.Wheat
                datagrideview1.Rows(x).Cells(2).Style.ForeColor = Color.Blue
            End If

        Next
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles datagrideview1.CellContentClick

    End Sub


    ''' <summary>
    ''' Escape hands focus back to ComboBox1 in GroupBox1. Enter compares column 2 of the current
    ''' row with five fixed type strings and opens a new owned form for each match, passing column
    ''' 1's value into that form's key field.
    ''' </summary>
    Private Sub MaskedTextimetime_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles datagrideview1.KeyDown
        If e.KeyCode = Keys.Escape Then
            GroupBox1.Show()
            ComboBox1.Select()
        ElseIf e.KeyCode = Keys.Enter Then
            If datagrideview1.CurrentRow.Cells(2).Value = "Receipt" Then
                Dim frm4 = New moneyreceipt
                Me.AddOwnedForm(frm4)
                frm4.Show()
                ' The key is set after Show, so the new form's Load code has already run when this
                ' text arrives.
                frm4.txtrecno.Text = datagrideview1.CurrentRow.Cells(1).Value
            End If

            If datagrideview1.CurrentRow.Cells(2).Value = "REG_RECEIPT" Then
                Dim frm4 = New registration
                Me.AddOwnedForm(frm4)
                frm4.Show()
                ' Tab index 1 is selected before the registration number is typed into its search
                ' box.
                frm4.TabControl1.SelectTab(1)
                frm4.cmbsearchregnoedit.Text = datagrideview1.CurrentRow.Cells(1).Value
            End If



            If datagrideview1.CurrentRow.Cells(2).Value = "DISCHARGE_RECEIPT" Then
                Dim frm4 = New dischargebill
                Me.AddOwnedForm(frm4)
                frm4.Show()
                frm4.cmbrednoedit.Text = datagrideview1.CurrentRow.Cells(1).Value
            End If
            If datagrideview1.CurrentRow.Cells(2).Value = "SAMPLE_RECEIPT" Then
                Dim frm4 = New sampleentry
                Me.AddOwnedForm(frm4)
                frm4.Show()
                frm4.txtidno.Text = datagrideview1.CurrentRow.Cells(1).Value
            End If
            If datagrideview1.CurrentRow.Cells(2).Value = "OPD_RECEIPT" Then
                Dim frm4 = New opdbillentry
                Me.AddOwnedForm(frm4)
                frm4.Show()
                frm4.cmbentryno.Text = datagrideview1.CurrentRow.Cells(1).Value
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same repaint as the click handler, run on key-up so arrow-key moves highlight the row the
    ''' cursor has just reached.
    ''' </summary>
    Private Sub MaskedTextimetime_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles datagrideview1.KeyUp

        For x As Integer = 0 To datagrideview1.Rows.Count - 1
            If datagrideview1.Rows(x).Cells(0).Selected = True Or datagrideview1.Rows(x).Cells(1).Selected = True Or datagrideview1.Rows(x).Cells(2).Selected = True Or datagrideview1.Rows(x).Cells(3).Selected = True Or datagrideview1.Rows(x).Cells(4).Selected = True Or datagrideview1.Rows(x).Cells(5).Selected = True Then
                datagrideview1.Rows(x).DefaultCellStyle.BackColor = Color.HotPink
                datagrideview1.Rows(x).DefaultCellStyle.ForeColor = Color.White
                datagrideview1.Rows(x).Cells(2).Style.BackColor = Color.Wheat
                datagrideview1.Rows(x).Cells(2).Style.ForeColor = Color.Blue
            Else
                datagrideview1.Rows(x).DefaultCellStyle.BackColor = Color.White
                datagrideview1.Rows(x).DefaultCellStyle.ForeColor = Color.Black
                datagrideview1.Rows(x).Cells(2).Style.BackColor = Color.Wheat
                datagrideview1.Rows(x).Cells(2).Style.ForeColor = Color.Blue
            End If

        Next
    End Sub

    ''' <summary>
    ''' Enter chains focus from the start date to the end date, and the next handler moves it on to
    ''' Button1.
    ''' </summary>
    Private Sub datetimepicker1estbooking_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles datetimepicker1start.KeyDown
        If e.KeyCode = Keys.Enter Then
            DateTimePicker1end.Select()

        End If
    End Sub

    Private Sub datetimepicker1estbooking_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles datetimepicker1start.ValueChanged

    End Sub

    ''' <summary>
    ''' Second step of the Enter chain, which leaves focus on Button1.
    ''' </summary>
    Private Sub DateTimePicker1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1end.KeyDown
        If e.KeyCode = Keys.Enter Then

            Button1.Select()
        End If
    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1end.ValueChanged

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Empties reporta first, so the report shows only the rows written by this click.
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        ' Sets printshow's label before the form is shown.
        printshow.Label1printshow.Text = "incomeexpsummary"
        ' With an empty grid, one row of five zeros is added so a report row with the form totals
        ' is still written. Cells past index 4 in that row stay Nothing and are written as empty
        ' strings.
        If DataGridView1samplegroupreport.Rows.Count = 0 Then
            DataGridView1samplegroupreport.Rows.Add(0, 0, 0, 0, 0)
        End If
        For z As Integer = 0 To DataGridView1samplegroupreport.Rows.Count - 1

            ' OleDb placeholders are positional, so the 38 values below must follow the 38 listed
            ' columns in order. For example, r12 to r14 take grid cells 6 to 8, r16 and r17 take
            ' the two date texts, and r59 takes txtonlinetotal.
            cmd = New OleDbCommand("insert into reporta(r12,r13,r14,r16,r17,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34,r35,r36,r37,r38,r39,r40,r41,r42,r43,r44,r45,r46,r47,r48,r49,r50,r51,r52,r53,r54,r59) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
            Dim values() As Object = {DataGridView1samplegroupreport.Rows(z).Cells(6).Value, DataGridView1samplegroupreport.Rows(z).Cells(7).Value, DataGridView1samplegroupreport.Rows(z).Cells(8).Value, datetimepicker1start.Text, DateTimePicker1end.Text, cmbusername.Text, txtopdamt.Text, txtreceiptamt.Text, txtsampleamttotal.Text, txtipdamt.Text, txtdischargeamt.Text, txtvoucheramt.Text, txtopdbillamt.Text, txttotalamt.Text, DataGridView1samplegroupreport.Rows(z).Cells(0).Value, DataGridView1samplegroupreport.Rows(z).Cells(1).Value, DataGridView1samplegroupreport.Rows(z).Cells(2).Value, DataGridView1samplegroupreport.Rows(z).Cells(3).Value, txtduesamt.Text, txtdisamt.Text, txtsamplecash.Text, txtonlinerecsample.Text, txtduesamt.Text, txtdisamt.Text, txtregcash.Text, txtopdregonline.Text, txtsamplecash.Text, txtonlinerecsample.Text, DataGridView1samplegroupreport.Rows(z).Cells(4).Value, txtregnoof.Text, DataGridView1samplegroupreport.Rows(z).Cells(5).Value, txtrefnodaily.Text, txtcashtotal.Text, txtdischargecash.Text, txtdischargeonline.Text, txtvoucash.Text, txtvouonline.Text, txtonlinetotal.Text}
            For Each v As Object In values
                ' Concatenating with an empty string sends every value as text, and a Nothing cell
                ' becomes an empty string.
                cmd.Parameters.AddWithValue("?", "" & v)
            Next
            cmd.ExecuteNonQuery()
        Next
        Me.AddOwnedForm(printshow)
        printshow.Show()
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Me.AddOwnedForm(registrationreport)
        registrationreport.Show()
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        Me.AddOwnedForm(Testbookingreport)
        Testbookingreport.Show()
    End Sub

    ''' <summary>
    ''' Runs only when cell 0 or 1 of the current row is selected. It rebuilds the test list and
    ''' fills four figures per test for the picked dates.
    ''' </summary>
    Private Sub DataGridView1sample_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1samplegroupreport.CellClick
        If DataGridView1samplegroupreport.CurrentRow.Cells(0).Selected = True Or DataGridView1samplegroupreport.CurrentRow.Cells(1).Selected = True Then
            ' Every test from testname is loaded with a 0 in column 2 as a placeholder for the
            ' sum.
            DataGridView1testname.Rows.Clear()
            cmd = New OleDbCommand("select testgroup,testname,0 from testname", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                DataGridView1testname.Rows.Add(reader(0), reader(1), reader(2))
            Loop
            reader.Close()

            For i As Integer = 0 To DataGridView1testname.Rows.Count - 1

                ' Column 2 is the total received for the test. The dates are built into
                ' #MM-dd-yyyy# literals holding only the date, while the test name goes in as a
                ' parameter. A sum with no matching rows comes back as DBNull and is stored as 0.
                cmd = New OleDbCommand("select sum(receivetestamt) from sampledetails where testname=? and entrydate between #" & datetimepicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "#", cnt)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1testname.Rows(i).Cells(1).Value)
                reader = cmd.ExecuteReader

                Do While reader.Read
                    If IsDBNull(reader(0)) Then
                        DataGridView1testname.Rows(i).Cells(2).Value = 0
                    Else
                        DataGridView1testname.Rows(i).Cells(2).Value = reader(0)
                    End If

                Loop
                reader.Close()

                ' Column 3 sums only rows whose regno is not 0.
                cmd = New OleDbCommand("select sum(receivetestamt) from sampledetails where testname=? and entrydate between #" & datetimepicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "# and regno<>" & 0 & "", cnt)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1testname.Rows(i).Cells(1).Value)

                reader = cmd.ExecuteReader


                Do While reader.Read
                    If IsDBNull(reader(0)) Then
                        DataGridView1testname.Rows(i).Cells(3).Value = 0
                    Else
                        DataGridView1testname.Rows(i).Cells(3).Value = reader(0)
                    End If

                Loop
                reader.Close()


                ' Column 4 sums only rows whose regno is 0, so columns 3 and 4 split column 2.
                cmd = New OleDbCommand("select sum(receivetestamt) from sampledetails where testname=? and entrydate between #" & datetimepicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "# and regno=" & 0 & "", cnt)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1testname.Rows(i).Cells(1).Value)

                reader = cmd.ExecuteReader


                Do While reader.Read
                    If IsDBNull(reader(0)) Then
                        DataGridView1testname.Rows(i).Cells(4).Value = 0
                    Else
                        DataGridView1testname.Rows(i).Cells(4).Value = reader(0)
                    End If

                Loop
                reader.Close()



                ' Column 5 counts the regno 0 rows that have a non-null amount. Count returns 0
                ' rather than DBNull, but the same check is kept.
                cmd = New OleDbCommand("select count(receivetestamt) from sampledetails where testname=? and entrydate between #" & datetimepicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "# and regno=" & 0 & "", cnt)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1testname.Rows(i).Cells(1).Value)

                reader = cmd.ExecuteReader


                Do While reader.Read
                    If IsDBNull(reader(0)) Then
                        DataGridView1testname.Rows(i).Cells(5).Value = 0
                    Else
                        DataGridView1testname.Rows(i).Cells(5).Value = reader(0)
                    End If

                Loop
                reader.Close()


            Next
            DataGridView1testname.Show()
' Removing a row shifts the later rows up, so after each removal the scan restarts from index 0.
' It ends after a full pass finds no zero total. Totals 5, 0, 0, 7 lose index 1 twice, leaving 5
' and 7.
loop1:
            For f As Integer = 0 To DataGridView1testname.Rows.Count - 1
                If DataGridView1testname.Rows(f).Cells(2).Value = 0 Then
                    DataGridView1testname.Rows.RemoveAt(f)
                    GoTo loop1
                End If
            Next

        End If
    End Sub
End Class
