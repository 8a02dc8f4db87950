' Lets the user search the accountnameentry table, view one account's details, and export the grid
' to Excel. Each search handler clears DataGridView1 and runs a parameterised OleDb query on the
' shared connection cnt through the shared cmd and reader fields. It adds one grid row per record
' with the same eight columns and writes the running row count into txtnetamt. Keystrokes in the
' grid build the name search text in lblsearch, and key releases highlight selected rows and call
' accountinfo to refill the detail labels. Button4 writes the grid to a workbook on the desktop.
Imports System.Data.OleDb
Partial Public Class ladzerenteryupdate
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the grid to a new Excel workbook through COM interop, with a header row first and
    ''' then one sheet row per grid row. Columns are chosen by the back colour of the first grid
    ''' row's cells, so that row acts as the column selection marker.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim xlApp As Microsoft.Office.Interop.Excel._Application = New Microsoft.Office.Interop.Excel.ApplicationClass

        Dim xlWorkBook As Microsoft.Office.Interop.Excel._Workbook = xlApp.Workbooks.Add(Type.Missing)

        Dim xlWorkSheet As Microsoft.Office.Interop.Excel._Worksheet = Nothing

        Try
            xlWorkSheet = xlWorkBook.ActiveSheet 'u can give also name of the sheetname like Sheet 1 in the place of  "xlWorkBook.ActiveSheet"
            xlWorkSheet.Name = "ExportedFromDatGrid"

            Dim StartRow As Integer = 1
            Dim StartCol As Integer = 1

            ' Becomes 1 if any cell in the first grid row is orange. Then only orange columns are
            ' exported; otherwise every column is. If the grid has no rows, Rows(0) throws and the
            ' Catch shows the message, so nothing is saved.
            Dim chkr As Integer = 0

            For j As Integer = 0 To DataGridView1.Columns.Count - 1 ' to check hided or not
                If DataGridView1.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                    chkr = 1
                End If
            Next

            ' The two branches never both fire for one column. An orange column forces chkr to 1,
            ' and when chkr is 0 no column is orange. Example: with three columns where only the
            ' second is orange, just that header goes to A1. With none orange, the three headers
            ' go to A1, B1 and C1.
            For j As Integer = 0 To DataGridView1.Columns.Count - 1   ' write 
                If DataGridView1.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                    If StartRow = 1 Then
                        xlWorkSheet.Cells(StartRow, StartCol) = DataGridView1.Columns(j).HeaderText
                    End If
                    StartCol += 1
                End If
                If chkr = 0 Then
                    If StartRow = 1 Then
                        xlWorkSheet.Cells(StartRow, StartCol) = DataGridView1.Columns(j).HeaderText
                    End If
                    StartCol += 1
                End If
            Next
            ' Resets to the first sheet column and moves below the header row, so data starts at
            ' row 2.
            StartCol = 1
            StartRow += 1

            ' Uses the same column choice as the header loop, so values line up under their
            ' headers. StartCol restarts at 1 for each grid row.
            For i As Integer = 0 To DataGridView1.Rows.Count - 1   'write
                For j As Integer = 0 To DataGridView1.Columns.Count - 1
                    If DataGridView1.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                        ' A cell whose value compares equal to Nothing is written as the text 0.00
                        ' instead of being left blank, so every exported column stays filled.
                        If DataGridView1.Rows(i).Cells(j).Value <> Nothing Then
                            xlWorkSheet.Cells(StartRow, StartCol) = DataGridView1.Rows(i).Cells(j).Value.ToString
                            StartCol += 1  ' and value dont add!
                        Else
                            xlWorkSheet.Cells(StartRow, StartCol) = "0.00"
                            StartCol += 1
                        End If
                    End If
                    If chkr = 0 Then
                        If DataGridView1.Rows(i).Cells(j).Value <> Nothing Then
                            xlWorkSheet.Cells(StartRow, StartCol) = DataGridView1.Rows(i).Cells(j).Value.ToString
                            StartCol += 1  ' and value dont add!
                        Else
                            xlWorkSheet.Cells(StartRow, StartCol) = "0.00"
                            StartCol += 1
                        End If
                    End If
                Next
                StartCol = 1
                StartRow += 1  ' and value dont add!
            Next

            ' The file name and folder are fixed, so each export targets the same desktop file.
            xlWorkBook.SaveAs(System.Environment.GetFolderPath(Environment.SpecialFolder.Desktop) + "\ACCOUNT NAME LIST.xlsx") ' that location u can change!
            MessageBox.Show("Export Successfull-> ACCOUNT NAME LIST")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Runs whether or not the export succeeded, so the Excel process started above is told
            ' to quit in both cases.
            xlApp.Quit()
            xlWorkBook = Nothing
            xlApp = Nothing
        End Try
    End Sub

    Private Sub DataGridView1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1.KeyPress
        Try
            ' Control characters other than Backspace are not added to the search text and do not
            ' trigger a search.
            If Char.IsControl(e.KeyChar) AndAlso Asc(e.KeyChar) <> Keys.Back Then

            Else
                ' Backspace drops the last character of the search text. When the text is already
                ' empty, nothing is removed and the search still runs.
                If Asc(e.KeyChar) = Keys.Back Then
                    If lblsearch.Text <> "" Then
                        lblsearch.Text = lblsearch.Text.Remove(lblsearch.Text.Count - 1, 1)
                    End If
                Else
                    lblsearch.Text = lblsearch.Text + e.KeyChar
                End If

                ' The grid is refilled only when suggest.sign is False and sampleentry.cmbgroup
                ' has no text; otherwise keystrokes just update lblsearch.
                If suggest.sign = False Then ' use when auto suggest pressed
                    If DataGridView1.Rows.Count > 0 Then
                        ' Remembers the column the cursor was in before the rows are cleared and
                        ' reloaded.
                        curcell = DataGridView1.CurrentCell.ColumnIndex
                    End If
                    If sampleentry.cmbgroup.Text = "" Then
                        ' likeproduct 0 gives a prefix match and any other value a contains match.
                        ' For example, typing r then a makes lblsearch "ra", which searches "ra%"
                        ' in the first case and "%ra%" in the second.
                        If likeproduct = 0 Then
                            DataGridView1.Rows.Clear()

                            cmd = New OleDbCommand("select idno,accname,accgroup,add1,gstin,dlno,mob1,printingname from accountnameentry where accname like ?", cnt)
                            cmd.Parameters.AddWithValue("?", lblsearch.Text & "%")
                            reader = cmd.ExecuteReader
                            While reader.Read = True
                                DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7))
                                ' Set inside the loop, so it ends up holding the number of rows
                                ' loaded.
                                txtnetamt.Text = DataGridView1.Rows.Count
                            End While
                            reader.Close()
                        Else 'like search
                            DataGridView1.Rows.Clear()
                            cmd = New OleDbCommand("select idno,accname,accgroup,add1,gstin,dlno,mob1,printingname from accountnameentry where accname like ?", cnt)
                            cmd.Parameters.AddWithValue("?", "%" & lblsearch.Text & "%")
                            reader = cmd.ExecuteReader
                            While reader.Read = True
                                DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7))
                                txtnetamt.Text = DataGridView1.Rows.Count
                            End While
                            reader.Close()
                        End If
                    End If


                End If

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub DataGridView1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyUp
        ' Paints a row gray with white text when any of its first six cells is selected, and
        ' resets every other row to white with black text. This runs on every key release,
        ' including those that typed search text.
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            If Me.DataGridView1.Rows(i).Cells(0).Selected = True Or Me.DataGridView1.Rows(i).Cells(1).Selected = True Or Me.DataGridView1.Rows(i).Cells(2).Selected = True Or Me.DataGridView1.Rows(i).Cells(3).Selected = True Or Me.DataGridView1.Rows(i).Cells(4).Selected = True Or Me.DataGridView1.Rows(i).Cells(5).Selected = True Then
                DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next

        ' Refreshes the detail labels for whatever row is current after the key was handled.
        accountinfo()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()
    End Sub
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

        If CheckBox1.Checked = True Then
            GroupBox1.Show()
        Else
            GroupBox2.Hide()
        End If

    End Sub

    Private Sub txtmobileno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmobileno.TextChanged
        ' Reruns on every change to the box, with a contains match on mob1. An empty box gives the
        ' pattern %%, which matches any non-null value.
        DataGridView1.Rows.Clear()
        txtnetamt.Text = 0
        cmd = New OleDbCommand("select idno,accname,accgroup,add1,gstin,dlno,mob1,printingname from accountnameentry where mob1 like ?", cnt)
        cmd.Parameters.AddWithValue("?", "%" & txtmobileno.Text & "%")
        reader = cmd.ExecuteReader
        While reader.Read = True
            DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7))
            txtnetamt.Text = DataGridView1.Rows.Count
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Same flow as the mobile search, matching the typed text anywhere inside gstin.
    ''' </summary>
    Private Sub txtgstno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtgstno.TextChanged
        DataGridView1.Rows.Clear()
        txtnetamt.Text = 0
        cmd = New OleDbCommand("select idno,accname,accgroup,add1,gstin,dlno,mob1,printingname from accountnameentry where gstin like ?", cnt)
        cmd.Parameters.AddWithValue("?", "%" & txtgstno.Text & "%")
        reader = cmd.ExecuteReader
        While reader.Read = True
            DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7))
            txtnetamt.Text = DataGridView1.Rows.Count
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Same flow as the mobile search, matching the typed text anywhere inside add1.
    ''' </summary>
    Private Sub txtaddress1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtaddress1.TextChanged
        DataGridView1.Rows.Clear()
        txtnetamt.Text = 0
        cmd = New OleDbCommand("select idno,accname,accgroup,add1,gstin,dlno,mob1,printingname from accountnameentry where add1 like ?", cnt)
        cmd.Parameters.AddWithValue("?", "%" & txtaddress1.Text & "%")
        reader = cmd.ExecuteReader
        While reader.Read = True
            DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7))
            txtnetamt.Text = DataGridView1.Rows.Count
        End While
        reader.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

    End Sub

    ''' <summary>
    ''' Searches only when Enter is pressed. Empty text lists every account unfiltered; otherwise
    ''' hqtname must equal the text exactly, with no wildcards.
    ''' </summary>
    Private Sub cmbhqtname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbhqtname.KeyDown

        If e.KeyCode = Keys.Enter Then
            DataGridView1.Rows.Clear()
            txtnetamt.Text = 0

            If cmbhqtname.Text = "" Then
                cmd = New OleDbCommand("select idno,accname,accgroup,add1,gstin,dlno,mob1,printingname from accountnameentry", cnt)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7))
                    txtnetamt.Text = DataGridView1.Rows.Count
                End While
                reader.Close()
            Else
                cmd = New OleDbCommand("select idno,accname,accgroup,add1,gstin,dlno,mob1,printingname from accountnameentry where hqtname=?", cnt)
                cmd.Parameters.AddWithValue("?", cmbhqtname.Text)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7))
                    txtnetamt.Text = DataGridView1.Rows.Count
                End While
                reader.Close()
            End If
        End If

    End Sub

    Private Sub cmbhqtname_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbhqtname.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Same Enter-driven flow as the headquarters box, filtering on an exact city match.
    ''' </summary>
    Private Sub cmbcitytown_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbcitytown.KeyDown

        If e.KeyCode = Keys.Enter Then
            DataGridView1.Rows.Clear()
            txtnetamt.Text = 0

            If cmbcitytown.Text = "" Then
                cmd = New OleDbCommand("select idno,accname,accgroup,add1,gstin,dlno,mob1,printingname from accountnameentry", cnt)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7))
                    txtnetamt.Text = DataGridView1.Rows.Count
                End While
                reader.Close()
            Else
                cmd = New OleDbCommand("select idno,accname,accgroup,add1,gstin,dlno,mob1,printingname from accountnameentry where city=?", cnt)
                cmd.Parameters.AddWithValue("?", cmbcitytown.Text)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7))
                    txtnetamt.Text = DataGridView1.Rows.Count
                End While
                reader.Close()
            End If
        End If

    End Sub

    Private Sub cmbcitytown_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbcitytown.SelectedIndexChanged

    End Sub


    ''' <summary>
    ''' Looks up the current grid row's account name, taken from cell 1, and copies the first
    ''' matching record's fields into the detail labels. Does nothing but refocus the grid when it
    ''' has no rows.
    ''' </summary>
    Sub accountinfo()
        If DataGridView1.Rows.Count > 0 Then
            Try
                ' The labels are set to a dash first. If the lookup fails part way, labels not yet
                ' reached keep the dash rather than the previous account's values.
                lbldlno.Text = "-"
                lblgstin.Text = "-"
                lblstate.Text = "-"
                lbladd1.Text = "-"
                lbladd2.Text = "-"
                lblhqtarea.Text = "-"
                lblmobno.Text = "-"
                lblcityname.Text = "-"
                lblpincode.Text = "-"
                lblemaiid.Text = "-"
                lblpanno.Text = "-"
                lblbillingon.Text = "-"

                Dim ds As New DataSet
                Dim st As String = "select dlno,gstin,statename,add1,add2,hqtname,mob1,city,pincode,emailno,panno,billingon,oppamtdate from accountnameentry where accname=?"
                Dim da As New OleDb.OleDbDataAdapter(st, cnt)
                ' Concatenating an empty string turns a Nothing cell value into an empty string,
                ' so the parameter always gets a string.
                da.SelectCommand.Parameters.AddWithValue("?", CStr(Me.DataGridView1.CurrentRow.Cells(1).Value & ""))
                Dim cbr As New OleDb.OleDbCommandBuilder(da)
                da.Fill(ds, "accountnameentry")
                ' Only the first matching row is used. With no match, Rows(0) throws and the Catch
                ' shows the message. A null column also throws when assigned to Text, leaving
                ' later labels unchanged.
                lbldlno.Text = ds.Tables(0).Rows(0).Item(0)
                lblgstin.Text = ds.Tables(0).Rows(0).Item(1)
                lblstate.Text = ds.Tables(0).Rows(0).Item(2)
                lbladd1.Text = ds.Tables(0).Rows(0).Item(3)
                lbladd2.Text = ds.Tables(0).Rows(0).Item(4)
                lblhqtarea.Text = ds.Tables(0).Rows(0).Item(5)
                lblmobno.Text = ds.Tables(0).Rows(0).Item(6)
                lblcityname.Text = ds.Tables(0).Rows(0).Item(7)
                lblpincode.Text = ds.Tables(0).Rows(0).Item(8)
                lblemaiid.Text = ds.Tables(0).Rows(0).Item(9)
                lblpanno.Text = ds.Tables(0).Rows(0).Item(10)
                lblbillingon.Text = ds.Tables(0).Rows(0).Item(11)
                lbloppdate.Text = ds.Tables(0).Rows(0).Item(12)


            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
        ' Puts focus back on the grid so keyboard searching can go on after a lookup or an error
        ' message.
        DataGridView1.Select()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Registering ladzerentery as an owned form keeps it above this form and ties it to this
        ' form's lifetime. Its Button2 and Button3 are hidden after it is shown.
        Me.AddOwnedForm(ladzerentery)
        ladzerentery.Show()
        ladzerentery.Button2.Hide()
        ladzerentery.Button3.Hide()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        DataGridView1.Rows.Clear()
        txtnetamt.Text = 0
        ' Lists only the accounts whose city is the literal value NO_WORK, resetting the count to
        ' 0 first.
        cmd = New OleDbCommand("select idno,accname,accgroup,add1,gstin,dlno,mob1,printingname from accountnameentry where city='NO_WORK'", cnt)
        reader = cmd.ExecuteReader
        While reader.Read = True
            DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7))
            txtnetamt.Text = DataGridView1.Rows.Count
        End While
        reader.Close()
    End Sub

End Class
