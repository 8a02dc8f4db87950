' Lists a patient's booked tests and passes a chosen test on to the result-entry and report forms.
' On load, the grid is filled from sampledetails for the registration number in patientidno. Each
' row whose test code already has a newtestdonedetail record is then painted green-yellow. A click
' that passes the confirmation check copies the test and patient into testdonereport and
' newtestdone, loads that test's parameters and hides this form. All queries share the
' module-level cnt, cmd and reader, so a reader has to be closed before the next command executes.
Imports System.Data.OleDb
Public Class conformbooking

    Private Sub conformbooking_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            DataGridView1conformid.Rows.Clear()

            cmd = New OleDbCommand("select idno,testname,entrydate,testcode from sampledetails where regno=?", cnt)
            cmd.Parameters.AddWithValue("?", patientidno.Text)
            reader = cmd.ExecuteReader
            While reader.Read = True
                ' Column 3 gets a 0 placeholder, column 4 holds the confirm caption that the click
                ' handler checks, and column 5 keeps the test code used by later queries.
                DataGridView1conformid.Rows.Add(reader(0), reader(1), reader(2), 0, "CLICK TO CONFIRM", reader(3))
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try

        Try
            Dim i As Integer
            ' One query runs per grid row. Any newtestdonedetail match for this registration
            ' number and test code marks the row as done, and extra matches just reapply the same
            ' colour.
            For i = 0 To DataGridView1conformid.Rows.Count - 1
                cmd = New OleDbCommand("select * from newtestdonedetail where regno=? and testidno=?", cnt)
                cmd.Parameters.AddWithValue("?", patientidno.Text)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1conformid.Rows(i).Cells(5).Value))
                reader = cmd.ExecuteReader

                While reader.Read = True

                    DataGridView1conformid.Rows(i).DefaultCellStyle.BackColor = Color.GreenYellow
                End While

                reader.Close()

            Next

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try

    End Sub

    Private Sub patientidno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles patientidno.TextChanged
      
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()

    End Sub

    Private Sub DataGridView1conformid_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1conformid.CellContentClick

        ' The existing-confirmation lookup runs only when the confirm cell in column 4 is
        ' selected. A click in any other cell goes straight to loading the test.
        If DataGridView1conformid.CurrentRow.Cells(4).Selected = True Then
            Try
                cmd = New OleDbCommand("select reportregno from newtestdonereport where idno=? and testname=?", cnt)
                cmd.Parameters.AddWithValue("?", patientidno.Text)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1conformid.CurrentRow.Cells(1).Value))
                reader = cmd.ExecuteReader
                ' When a report number is found, it is shown and the handler exits with the reader
                ' closed, so an already confirmed test is not reopened. A query error also exits.
                While reader.Read = True

                    MsgBox(" <- This Test Conform Entry No->" & reader(0) & "")
                    reader.Close()
                    Exit Sub
                End While
                reader.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub


            End Try

        End If
        testdonereport.cmbtestname.Text = DataGridView1conformid.CurrentRow.Cells(1).Value
        testdonereport.cmbidnumber.Text = patientidno.Text
        newtestdone.cmbtestname.Text = DataGridView1conformid.CurrentRow.Cells(1).Value

        Try
            newtestdone.MaskedTextimetime.Rows.Clear()

            ' Parameter rows are fetched by the test code in column 5, sorted by ascno, and each
            ' row also takes newtestdone's registration fields as they stand at this moment.
            cmd = New OleDbCommand("select * from testnamedetail where testid=? order by ascno asc", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView1conformid.CurrentRow.Cells(5).Value)
            reader = cmd.ExecuteReader
            While reader.Read = True
                newtestdone.MaskedTextimetime.Rows.Add(reader(0), reader(1), 0, newtestdone.cmbtestregnumber.Text, reader(2), newtestdone.cmbregno.Text, reader(3), reader(4), reader(5), reader(6), reader(7), reader(8))
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
        
        Dim i As Integer

        ' A row whose column 1 is "0000" gets "0000" in column 2, has both cells locked and has a
        ' brown cell background.
        For i = 0 To newtestdone.MaskedTextimetime.Rows.Count - 1

            If newtestdone.MaskedTextimetime.Rows(i).Cells(1).Value = "0000" Then
                newtestdone.MaskedTextimetime.Rows(i).Cells(2).Value = "0000"
                newtestdone.MaskedTextimetime.Rows(i).Cells(2).ReadOnly = True
                newtestdone.MaskedTextimetime.Rows(i).Cells(1).ReadOnly = True
                newtestdone.MaskedTextimetime.Rows(i).Cells(2).Style.BackColor = Color.Brown

            End If

        Next
        
        newtestdone.MaskedTextimetime.Select()
        newtestdone.cmbregno.Text = patientidno.Text
        ' Hiding keeps this form instance alive. The report form's patient group is hidden and
        ' focus moves to its grid.
        Hide()

        testdonereport.grouppatient.Hide()
        testdonereport.MaskedTextimetime.Select()
    End Sub

    Private Sub DataGridView1conformid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1conformid.KeyDown

    End Sub

   
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub

  
End Class
