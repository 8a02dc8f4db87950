' Handles the report form's search grid and its links to other forms. Each keystroke in the grid
' edits a search string kept in lblregno. The grid's current column picks which report field is
' searched, and the grid is refilled from the testdonereport table through the shared cmd, reader
' and cnt objects. An empty search string reloads every record. Other handlers open the money
' receipt or booking form as owned forms and copy the current name or id into them.
Imports System.Data.OleDb
Partial Public Class testdonereport
    Inherits System.Windows.Forms.Form

    Private Sub DataGridView1regno_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1regno.KeyPress
        ' Control characters other than Backspace are ignored. They neither change the search text
        ' nor run a search.
        If Char.IsControl(e.KeyChar) AndAlso Asc(e.KeyChar) <> 8 Then Exit Sub
        ' Key code 8 is Backspace. It drops the last character, and does nothing when the string
        ' is already empty.
        If Asc(e.KeyChar) = 8 Then
            If lblregno.Text <> "" Then lblregno.Text = lblregno.Text.Remove(lblregno.Text.Count - 1, 1)
        Else
            lblregno.Text = lblregno.Text & e.KeyChar
        End If
        ' j stays 0 when the grid has no rows. No column search runs then, and the final reload
        ' selects column 0.
        Dim j As Integer = 0
        If DataGridView1regno.Rows.Count > 0 Then
            ' The current column decides the field searched: 0 is reportregno, 1 patientname, 3
            ' mobno, 4 address1, 5 cityname. Column 2 has no branch, so typing there only changes
            ' the label.
            j = DataGridView1regno.CurrentCell.ColumnIndex
            If j = 0 Then
                ' Val reads the leading number of the text. For example, "12a" gives 12, while ""
                ' or "abc" gives 0, so the query looks for reportregno = 0.
                cmd = New OleDbCommand("select * from testdonereport where reportregno =" & Val(lblregno.Text) & "", cnt)
                reader = cmd.ExecuteReader()
                ' Clearing the rows also clears CurrentCell, which is why the current cell is set
                ' again after loading.
                DataGridView1regno.Rows.Clear()
                Do While reader.Read
                    With DataGridView1regno
                        ' Grid columns 0 to 5 are filled from record fields 0, 6, 2, 10, 7 and 8,
                        ' in that order. Every query in this handler uses the same layout.
                        .Rows.Add(reader(0), reader(6), reader(2), reader(10), reader(7), reader(8))
                    End With
                Loop
                ' The reader is closed before the next command runs on the same connection.
                reader.Close()
                If DataGridView1regno.Rows.Count > 0 Then

                    ' Putting the current cell back on the searched column keeps the next
                    ' keystroke searching the same field.
                    DataGridView1regno.CurrentCell = DataGridView1regno.Rows(0).Cells(0)
                End If
            End If
            If j = 1 Then
                cmd = New OleDbCommand("select * from testdonereport where patientname like ?", cnt)
                ' The trailing "%" makes this a prefix match. For example, "Ra" matches "Ram" and
                ' "Rakesh".
                cmd.Parameters.AddWithValue("?", lblregno.Text & "%")
                reader = cmd.ExecuteReader()
                DataGridView1regno.Rows.Clear()
                Do While reader.Read
                    With DataGridView1regno
                        .Rows.Add(reader(0), reader(6), reader(2), reader(10), reader(7), reader(8))
                    End With
                Loop
                reader.Close()
                If DataGridView1regno.Rows.Count > 0 Then
                    DataGridView1regno.CurrentCell = DataGridView1regno.Rows(0).Cells(1)
                End If
            End If
            If j = 3 Then
                cmd = New OleDbCommand("select * from testdonereport where mobno like ?", cnt)
                cmd.Parameters.AddWithValue("?", lblregno.Text & "%")
                reader = cmd.ExecuteReader()
                DataGridView1regno.Rows.Clear()
                Do While reader.Read
                    With DataGridView1regno
                        .Rows.Add(reader(0), reader(6), reader(2), reader(10), reader(7), reader(8))
                    End With
                Loop
                reader.Close()
                If DataGridView1regno.Rows.Count > 0 Then
                    DataGridView1regno.CurrentCell = DataGridView1regno.Rows(0).Cells(3)
                End If
            End If
            If j = 4 Then
                cmd = New OleDbCommand("select * from testdonereport where address1 like ?", cnt)
                cmd.Parameters.AddWithValue("?", lblregno.Text & "%")
                reader = cmd.ExecuteReader()
                DataGridView1regno.Rows.Clear()
                Do While reader.Read
                    With DataGridView1regno
                        .Rows.Add(reader(0), reader(6), reader(2), reader(10), reader(7), reader(8))
                    End With
                Loop
                reader.Close()
                If DataGridView1regno.Rows.Count > 0 Then
                    DataGridView1regno.CurrentCell = DataGridView1regno.Rows(0).Cells(4)
                End If
            End If
            If j = 5 Then
                cmd = New OleDbCommand("select * from testdonereport where cityname like ?", cnt)
                cmd.Parameters.AddWithValue("?", lblregno.Text & "%")
                reader = cmd.ExecuteReader()
                DataGridView1regno.Rows.Clear()
                Do While reader.Read
                    With DataGridView1regno
                        .Rows.Add(reader(0), reader(6), reader(2), reader(10), reader(7), reader(8))
                    End With
                Loop
                reader.Close()
                If DataGridView1regno.Rows.Count > 0 Then
                    DataGridView1regno.CurrentCell = DataGridView1regno.Rows(0).Cells(5)
                End If
            End If
        End If
        ' This check runs after any column search. So when Backspace empties the text, the full
        ' table replaces whatever that search loaded.
        If lblregno.Text = "" Then
            cmd = New OleDbCommand("select * from testdonereport", cnt)
            reader = cmd.ExecuteReader()
            DataGridView1regno.Rows.Clear()
            Do While reader.Read
                With DataGridView1regno
                    .Rows.Add(reader(0), reader(6), reader(2), reader(10), reader(7), reader(8))
                End With
            Loop
            reader.Close()
            If DataGridView1regno.Rows.Count > 0 Then
                ' j is the column read before the search ran, or 0 if the grid was empty then.
                DataGridView1regno.CurrentCell = DataGridView1regno.Rows(0).Cells(j)
            End If
        End If
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.AddOwnedForm(moneyreceipt)
        moneyreceipt.Show()
    End Sub


    ''' <summary>
    ''' The money receipt form is shown first, and then given the patient name with the cursor
    ''' placed in its received-amount box.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Me.AddOwnedForm(moneyreceipt)
        moneyreceipt.Show()
        moneyreceipt.cmbname.Text = txtname.Text
        moneyreceipt.txtrecamt.Select()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Me.AddOwnedForm(conformbooking)
        conformbooking.Show()
        ' The id is taken from the combo box, unlike LinkLabel2, which takes it from the id grid.
        conformbooking.patientidno.Text = cmbidnumber.Text
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Me.AddOwnedForm(conformbooking)
        conformbooking.Show()
        ' Without a current row nothing is copied. Otherwise the first cell's value becomes the
        ' booking form's patient id.
        If DataGridView1idnumber.CurrentRow IsNot Nothing Then conformbooking.patientidno.Text = DataGridView1idnumber.CurrentRow.Cells(0).Value

    End Sub

    Private Sub DateTimePicker1reportdate_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1reportdate.KeyDown
        ' Enter is turned into a Tab keystroke, so focus moves on to the next control.
        If e.KeyCode = Keys.Enter Then SendKeys.Send("{tab}")
    End Sub

    Private Sub DateTimePicker1reportdate_ValueChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1reportdate.ValueChanged

    End Sub

    Private Sub grouppatient_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grouppatient.Enter

    End Sub

End Class
