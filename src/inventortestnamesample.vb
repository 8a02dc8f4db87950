' A test picker form that lists test names from the testname table in DataGridView1, lets the user
' narrow the list by typing, and shows the net cost of the current row in lblrate. On Enter it
' sends the chosen test back to the sampleentry form, either adding a billed line and raising that
' form's totals or opening the labname form instead. Load fills the grid and sets the two option
' checkboxes from stored settings, and the key handlers act on the grid after that. Every query
' reuses the same cmd and reader, so each reader is closed before the next command runs on cnt.
Imports System.Windows
Imports System.Data
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Drawing.Printing
Public Class inventortestnamesample
    ''' <summary>
    ''' Chooses the search pattern in the key-press filter: 0 gives a prefix match (text%), any
    ''' other value a contains match (%text%). The key-press handler sets it to 1 before it is
    ''' tested.
    ''' </summary>
    Dim likeproduct As Decimal
    ''' <summary>
    ''' Column index of the grid's current cell, captured on each key press. The list is only
    ''' refiltered while it is 0, the test name column.
    ''' </summary>
    Dim curcell As Integer
    Dim counter As Integer
    Dim CompanyName As String
    Dim groupname As String
    ''' <summary>
    ''' Paints every row whose first, second or third cell is selected gray on white text and resets
    ''' all other rows to black on white. It then refreshes the rate for the row the click made
    ''' current.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Dim I As Integer
        For I = 0 To DataGridView1.Rows.Count - 1
            If (DataGridView1.Rows(I).Cells(0).Selected = True Or DataGridView1.Rows(I).Cells(1).Selected = True Or DataGridView1.Rows(I).Cells(2).Selected = True) Then
                DataGridView1.Rows(I).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1.Rows(I).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1.Rows(I).DefaultCellStyle.BackColor = Color.White
                DataGridView1.Rows(I).DefaultCellStyle.ForeColor = Color.Black
            End If

        Next
        testnamedetails()
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        testnamedetails()
    End Sub
    ''' <summary>
    ''' Looks up nettestcost for the test name in column 0 of the current row. lblrate is reset to 0
    ''' first, so a name with no match shows 0, and if several rows match, the last one read stays
    ''' shown. Any error closes the reader and is shown in a message box.
    ''' </summary>
    Sub testnamedetails()
        If DataGridView1.Rows.Count > 0 Then
            Try
                lblrate.Text = 0
                cmd = New OleDbCommand("select nettestcost from testname where testname=?", cnt)
                ' Concatenating with "" turns an empty cell (Nothing) into an empty string before
                ' it is bound to the parameter.
                cmd.Parameters.AddWithValue("?", "" & DataGridView1.CurrentRow.Cells(0).Value)
                reader = cmd.ExecuteReader
                While reader.Read
                    lblrate.Text = reader(0)
                End While
                reader.Close()
            Catch ex As Exception
                If reader IsNot Nothing Then reader.Close()
                MsgBox(ex.Message)
            End Try
        End If

    End Sub
    ''' <summary>
    ''' Handles Escape (leave, optionally saving the sample), Enter (take the current test), F3
    ''' (open the test master) and F5 (open the account editor filled from the current row's name).
    ''' </summary>
    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        If e.KeyCode = Keys.Escape Then
            sampleentry.DataGridView1.Hide()

            ' With the escape-save option on, the user is asked whether to save, and only a Yes
            ' calls savesamplenew.
            If (CheckBox1escsave.Checked = True) Then

                If (MsgBox("<-- DO YOU WANT TO SAVE --> ", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes) Then
                    sampleentry.savesamplenew()
                    sampleentry.cmbtestname.Text = ""
                    sampleentry.cmbtestname.Select()
                    Me.Close()
                End If
            Else

                sampleentry.cmbtestname.Text = ""
                sampleentry.cmbtestname.Select()
                Me.Close()
            End If

            ' These run on every Escape, whatever the answer above, so the form always closes with
            ' sampleentry's test box cleared and focused.
            sampleentry.cmbtestname.Text = ""
            sampleentry.cmbtestname.Select()
            Me.Close()
        End If

        ' An empty grid only shows a message. Otherwise the current row's name is written into
        ' sampleentry.cmbtestname and marked aquamarine.
        If e.KeyCode = Keys.Enter Then
            If (DataGridView1.Rows.Count = 0) Then
                MsgBox("<-- Please Add Account Name --->")
            Else
                sampleentry.cmbtestname.Text = DataGridView1.CurrentRow.Cells(0).Value
                sampleentry.cmbtestname.BackColor = Color.Aquamarine
                ' With the lab-name option checked, the test name is handed to the labname form
                ' and no line is added to sampleentry here.
                If (chklabname.Checked = True) Then
                    AddOwnedForm(labname)
                    labname.Show()
                    labname.Label3tst.Text = DataGridView1.CurrentRow.Cells(0).Value
                Else
                    ' Adds one sampleentry line per matching testname row: "DEL", code, name, cost
                    ' (twice), then sampleentry's id, booking date, patient and reg no, followed
                    ' by fixed default values.
                    cmd = New OleDbCommand("select codeoftest, testname,nettestcost from testname where testname=?", cnt)
                    cmd.Parameters.AddWithValue("?", sampleentry.cmbtestname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        sampleentry.DataGridView1username.Rows.Add("DEL", reader(0), reader(1), reader(2), reader(2), sampleentry.txtidno.Text, sampleentry.DATETIMEPIKER1testbooking.Text, sampleentry.cmbpatient.Text, sampleentry.cmbregno.Text, 0, "No Any", 0, 0, 0)
                        ' Both branches add the cost to total, net, cash pay and total cash
                        ' received. Only the "N" branch also adds it to paid amount. Val treats a
                        ' blank box as 0, so an empty total plus a cost of 150 gives 150, and a
                        ' total of 200 plus 150 gives 350.
                        If (sampleentry.Label62.Text = "N") Then
                            sampleentry.txttotalamt.Text = Val(sampleentry.txttotalamt.Text) + reader(2)
                            sampleentry.txtnetamt.Text = Val(sampleentry.txtnetamt.Text) + reader(2)
                            sampleentry.txtpaidamt.Text = Val(sampleentry.txtpaidamt.Text) + reader(2)
                            sampleentry.txtcashpay.Text = Val(sampleentry.txtcashpay.Text) + reader(2)
                            sampleentry.txttotalcashrec.Text = Val(sampleentry.txttotalcashrec.Text) + reader(2)
                            ' The second date is the booking date moved forward by the number of
                            ' days in column 1 of sampleentry's current line.
                            sampleentry.DateTimePicker2.Value = sampleentry.DATETIMEPIKER1testbooking.Value.AddDays(Val(sampleentry.DataGridView1username.CurrentRow.Cells(1).Value))
                        Else
                            sampleentry.txttotalamt.Text = Val(sampleentry.txttotalamt.Text) + reader(2)
                            sampleentry.txtnetamt.Text = Val(sampleentry.txtnetamt.Text) + reader(2)
                            sampleentry.txtcashpay.Text = Val(sampleentry.txtcashpay.Text) + reader(2)
                            sampleentry.txttotalcashrec.Text = Val(sampleentry.txttotalcashrec.Text) + reader(2)
                            sampleentry.DateTimePicker2.Value = sampleentry.DATETIMEPIKER1testbooking.Value.AddDays(Val(sampleentry.DataGridView1username.CurrentRow.Cells(1).Value))
                        End If

                    End While
                    reader.Close()
                End If
                ' Cleared only after the query above has used its text as the parameter.
                sampleentry.cmbtestname.Text = ""
                Me.Close()
                If e.KeyCode = Keys.Escape Then
                    Me.Close()
                End If
            End If
        End If
        If e.KeyCode = Keys.F3 Then
            AddOwnedForm(testname)
            testname.Show()
        End If
        ' Opens ladzerentery with Buttons 2 and 3 shown and Button1 hidden, then fills its fields
        ' from accountnameentry by column position 0 to 18, so the table's column order must match
        ' this mapping.
        If e.KeyCode = Keys.F5 Then
            AddOwnedForm(ladzerentery)
            ladzerentery.Show()
            ladzerentery.Button2.Show()
            ladzerentery.Button3.Show()
            ladzerentery.Button1.Hide()
            Try
                cmd = New OleDbCommand("select * from accountnameentry where accname=?", cnt)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1.CurrentRow.Cells(0).Value)
                reader = cmd.ExecuteReader
                While reader.Read
                    ladzerentery.TextBox5.Text = reader(0)
                    ladzerentery.cmbgroup.Text = reader(1)
                    ladzerentery.txtname.Text = reader(2)
                    ladzerentery.txtaddress1.Text = reader(3)
                    ladzerentery.txtaddress2.Text = reader(4)
                    ladzerentery.cmbcity.Text = reader(5)
                    ladzerentery.txtpicode.Text = reader(6)
                    ladzerentery.txtmob1.Text = reader(7)
                    ladzerentery.txtmoB2.Text = reader(8)
                    ladzerentery.txtemail.Text = reader(9)
                    ladzerentery.txtpanno.Text = reader(10)
                    ladzerentery.txtaadharno.Text = reader(11)
                    ladzerentery.txtregno.Text = reader(12)
                    ladzerentery.txtdropp.Text = reader(13)
                    ladzerentery.txtcropp.Text = reader(14)
                    ladzerentery.txtcreditlimit.Text = reader(15)
                    ladzerentery.cmbstate.Text = reader(16)
                    ladzerentery.cmbperson.Text = reader(17)
                    ladzerentery.txtdlno.Text = reader(18)
                End While

                reader.Close()
            Catch ex As Exception
                If reader IsNot Nothing Then reader.Close()
                MsgBox(ex.Message)
            End Try
        End If

    End Sub
    Private Sub inventortestnamesample_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

    End Sub
    ''' <summary>
    ''' Lists the distinct name, group and id of tests, restricted to sampleentry's group when one
    ''' is chosen, and focuses the grid. It then reads two stored options into chklabname and
    ''' CheckBox1escsave.
    ''' </summary>
    Private Sub inventoryaccountlist_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        DataGridView1.Rows.Clear()
        If (sampleentry.cmbgroup.Text = "") Then
            cmd = New OleDbCommand("select distinct testname,testgroup,testid from testname", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1.Rows.Add(reader(0), reader(1), reader(2))
            End While
            reader.Close()
            DataGridView1.Select()
        Else
            cmd = New OleDbCommand("select distinct testname,testgroup,testid from testname where testgroup=?", cnt)
            cmd.Parameters.AddWithValue("?", sampleentry.cmbgroup.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1.Rows.Add(reader(0), reader(1), reader(2))
            End While
            reader.Close()
            DataGridView1.Select()
        End If

        Try
            ' A stored value of 1 checks the box, and anything else clears it. If the table has
            ' several rows, the last one decides. Changing Checked here can raise
            ' chklabname_CheckedChanged, which writes the same value back.
            cmd = New OleDbCommand("select sampleentryautolabname from settingoption", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If (reader(0) = 1) Then
                    chklabname.Checked = True
                Else
                    chklabname.Checked = False
                End If
            End While
            reader.Close()
            ' Only the value "Y" turns on the ask-to-save-on-Escape option.
            cmd = New OleDbCommand("select escautosavebillmsg from samplesetup", cnt)
            reader = cmd.ExecuteReader
            While reader.Read

                If (reader(0) = "Y") Then
                    CheckBox1escsave.Checked = True
                Else
                    CheckBox1escsave.Checked = False
                End If
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Builds the search text in lblsearch from typed characters and refilters the grid. With
    ''' likeproduct at 1 the pattern is %text%, so typing "gl" lists every test whose name contains
    ''' "gl" anywhere. Errors are shown in a message box.
    ''' </summary>
    Private Sub DataGridView1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1.KeyPress
        Try
            likeproduct = 1
            ' Control characters other than Backspace are neither added to the search text nor used
            ' to reload the list.
            If Char.IsControl(e.KeyChar) AndAlso Asc(e.KeyChar) <> 8 Then
            Else
                If Asc(e.KeyChar) = 8 Then
                    If Not lblsearch.Text = "" Then
                        ' Drops the last character. The empty check keeps Remove from being called
                        ' with an index of -1.
                        lblsearch.Text = lblsearch.Text.Remove(lblsearch.Text.Count - 1, 1)
                    End If
                Else
                    lblsearch.Text = lblsearch.Text & e.KeyChar
                End If
                ' The list is reloaded only while suggest.sign is 0.
                If suggest.sign = 0 Then
                    If Me.DataGridView1.Rows.Count > 0 Then
                        ' With an empty grid there is no current cell, so curcell keeps its
                        ' previous value and the filter still runs after a search that emptied the
                        ' list.
                        curcell = Me.DataGridView1.CurrentCell.ColumnIndex
                    End If
                    If (sampleentry.cmbgroup.Text = "") Then
                        If curcell = 0 Then
                            If likeproduct = 0 Then
                                Me.DataGridView1.Rows.Clear()
                                cmd = New OleDbCommand("select distinct testname,testgroup,testid from testname where testname like ?", cnt)
                                cmd.Parameters.AddWithValue("?", lblsearch.Text & "%")
                                reader = cmd.ExecuteReader
                                While reader.Read
                                    DataGridView1.Rows.Add(reader(0), reader(1), reader(2))
                                End While
                                reader.Close()
                            Else
                                Me.DataGridView1.Rows.Clear()
                                cmd = New OleDbCommand("select distinct testname,testgroup,testid from testname where testname like ?", cnt)
                                cmd.Parameters.AddWithValue("?", "%" & lblsearch.Text & "%")
                                reader = cmd.ExecuteReader
                                While reader.Read
                                    DataGridView1.Rows.Add(reader(0), reader(1), reader(2))
                                End While
                                reader.Close()
                                If Me.DataGridView1.Rows.Count = 0 Then
                                    Exit Sub
                                End If
                            End If
                        End If
                    Else
                        If curcell = 0 Then
                            If likeproduct = 0 Then
                                Me.DataGridView1.Rows.Clear()
                                ' OleDb binds "?" placeholders by position, so the group must be
                                ' added before the name pattern.
                                cmd = New OleDbCommand("select distinct testname,testgroup,testid from testname where testgroup=? and testname like ?", cnt)
                                cmd.Parameters.AddWithValue("?", sampleentry.cmbgroup.Text)
                                cmd.Parameters.AddWithValue("?", lblsearch.Text & "%")
                                reader = cmd.ExecuteReader
                                While reader.Read
                                    DataGridView1.Rows.Add(reader(0), reader(1), reader(2))
                                End While
                                reader.Close()
                            Else
                                Me.DataGridView1.Rows.Clear()
                                cmd = New OleDbCommand("select distinct testname,testgroup,testid from testname where testgroup=? and testname like ?", cnt)
                                cmd.Parameters.AddWithValue("?", sampleentry.cmbgroup.Text)
                                cmd.Parameters.AddWithValue("?", "%" & lblsearch.Text & "%")
                                reader = cmd.ExecuteReader
                                While reader.Read
                                    DataGridView1.Rows.Add(reader(0), reader(1), reader(2))
                                End While
                                reader.Close()
                            End If
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Repaints the row highlight the same way as a click, so moving with the arrow keys keeps the
    ''' selected row gray, and then refreshes the rate for the new current row.
    ''' </summary>
    Private Sub DataGridView1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyUp
        Dim I As Integer
        For I = 0 To DataGridView1.Rows.Count - 1
            If (DataGridView1.Rows(I).Cells(0).Selected = True Or DataGridView1.Rows(I).Cells(1).Selected = True Or DataGridView1.Rows(I).Cells(2).Selected = True) Then
                DataGridView1.Rows(I).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1.Rows(I).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1.Rows(I).DefaultCellStyle.BackColor = Color.White
                DataGridView1.Rows(I).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
        testnamedetails()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Saves the lab-name option as 1 or 0. The statement has no WHERE clause, so every row of
    ''' settingoption is updated, and Load reads that value back the next time the form opens.
    ''' </summary>
    Private Sub chklabname_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chklabname.CheckedChanged
        If chklabname.Checked = True Then
            cmd = New OleDbCommand("update settingoption set sampleentryautolabname=" & 1 & "", cnt)
            cmd.ExecuteNonQuery()
        Else
            cmd = New OleDbCommand("update settingoption set sampleentryautolabname=" & 0 & "", cnt)
            cmd.ExecuteNonQuery()
        End If
    End Sub
End Class
