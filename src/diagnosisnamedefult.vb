' Builds a fixed list of 24 default charge items, numbers them to follow the largest diagnosticid
' already in the diagnosticname table, and shows them in a grid. Loading reads that maximum once
' through the shared cmd, reader and cnt objects, and sno carries it to the row numbering. Saving
' inserts the grid rows one by one, in grid order, as nine positional parameters.
Imports System.Data.OleDb

Public Class diagnosisnamedefult
    ''' <summary>
    ''' Holds the largest stored diagnosticid, or 0 when the table has no rows.
    ''' </summary>
    Dim sno As Decimal
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Me.Close()
    End Sub

    Private Sub diagnosisnamedefult_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ExecuteReader does not open the connection, so cnt must already be open.
        cmd = New OleDbCommand("select max(diagnosticid) from diagnosticname", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            ' MAX over an empty table gives a single NULL row, so an empty table makes sno 0 and
            ' the ids run 1 to 24.
            If IsDBNull(reader(0)) Then
                sno = 0
            Else
                sno = reader(0)
            End If
        End While
        ' The reader is closed before the insert commands reuse the same connection.
        reader.Close()
        ' Ids are offsets from the stored maximum, so a maximum of 57 gives ids 58 to 81.
        DataGridView1diagnosis.Rows.Add(sno + 1, "Nusring", 1, 0, 0, 0, "DIAGNOSIS", "Remarks", "No")
        DataGridView1diagnosis.Rows.Add(sno + 2, "Doctor Fee", 2, 0, 0, 0, "DIAGNOSIS", "Remarks", "No")
        DataGridView1diagnosis.Rows.Add(sno + 3, "Room Charge", 2, 0, 0, 0, "DIAGNOSIS", "Remarks", "No")
        DataGridView1diagnosis.Rows.Add(sno + 4, "R.B.S", 2, 0, 0, 0, "DIAGNOSIS", "Remarks", "No")
        DataGridView1diagnosis.Rows.Add(sno + 5, "Dressing", 2, 0, 0, 0, "DIAGNOSIS", "Remarks", "No")
        DataGridView1diagnosis.Rows.Add(sno + 6, "E.C.G", 2, 0, 0, 0, "DIAGNOSIS", "Remarks", "No")
        DataGridView1diagnosis.Rows.Add(sno + 7, "R.M.O", 2, 0, 0, 0, "DIAGNOSIS", "Remarks", "No")
        DataGridView1diagnosis.Rows.Add(sno + 8, "Traction", 2, 0, 0, 0, "DIAGNOSIS", "Remarks", "No")
        DataGridView1diagnosis.Rows.Add(sno + 9, "Admission Free", 2, 0, 0, 0, "DIAGNOSIS", "Remarks", "No")
        DataGridView1diagnosis.Rows.Add(sno + 10, "Consultation", 2, 0, 0, 0, "DIAGNOSIS", "Remarks", "No")
        DataGridView1diagnosis.Rows.Add(sno + 11, "C.S.F TYPING", 2, 0, 0, 0, "DIAGNOSIS", "Remarks", "No")
        DataGridView1diagnosis.Rows.Add(sno + 12, "TYPING", 2, 0, 0, 0, "DIAGNOSIS", "Remarks", "No")
        DataGridView1diagnosis.Rows.Add(sno + 13, "DELIVERY CHARGE", 2, 0, 0, 0, "DIAGNOSIS", "Remarks", "No")
        DataGridView1diagnosis.Rows.Add(sno + 14, "OPERATION CHARGE", 2, 0, 0, 0, "DIAGNOSIS", "Remarks", "No")
        DataGridView1diagnosis.Rows.Add(sno + 15, "Saline", 2, 0, 0, 0, "DIAGNOSIS", "Remarks", "No")
        DataGridView1diagnosis.Rows.Add(sno + 16, "OT CHARGE", 2, 0, 0, 0, "DIAGNOSIS", "Remarks", "No")
        DataGridView1diagnosis.Rows.Add(sno + 17, "MEDICINE CHARGE", 2, 0, 0, 0, "DIAGNOSIS", "Remarks", "No")
        ' This row alone uses "ROOM/BED" in the seventh column instead of "DIAGNOSIS".
        DataGridView1diagnosis.Rows.Add(sno + 18, "ICU CHARGE", 2, 0, 0, 0, "ROOM/BED", "Remarks", "No")
        DataGridView1diagnosis.Rows.Add(sno + 19, "ECG CHARGE", 2, 0, 0, 0, "DIAGNOSIS", "Remarks", "No")
        DataGridView1diagnosis.Rows.Add(sno + 20, "OXYGEN CHARGE", 2, 0, 0, 0, "DIAGNOSIS", "Remarks", "No")
        DataGridView1diagnosis.Rows.Add(sno + 21, "NICU CHARGE", 2, 0, 0, 0, "DIAGNOSIS", "Remarks", "No")
        DataGridView1diagnosis.Rows.Add(sno + 22, "Doctor Charge", 2, 0, 0, 0, "DIAGNOSIS", "Remarks", "No")
        DataGridView1diagnosis.Rows.Add(sno + 23, "C.S DELIVERY", 2, 0, 0, 0, "DIAGNOSIS", "Remarks", "No")
        DataGridView1diagnosis.Rows.Add(sno + 24, "NORMAL DELIVERY", 2, 0, 0, 0, "DIAGNOSIS", "Remarks", "No")
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        If MsgBox("S U C C E S S - E N T R Y", vbYesNo + vbInformation) = vbYes Then
            Try
                ' The grid does not allow user-added rows, so every row is one listed item.
                ' Each saved row leaves the grid, so the first row left is always the next one,
                ' the rows go in the listed order, and saving again sends only rows not yet stored.
                Do While DataGridView1diagnosis.Rows.Count > 0
                    ' A new command is built for each row, so parameters from earlier rows do not
                    ' pile up; OleDb binds the ? markers by position.
                    cmd = New OleDbCommand("insert into diagnosticname values(?,?,?,?,?,?,?,?,? )", cnt)
                    For j As Integer = 0 To 8
                        ' Empty cells hold Nothing, which is swapped for DBNull.Value so the
                        ' column receives a database NULL.
                        cmd.Parameters.AddWithValue("?", If(DataGridView1diagnosis.Rows(0).Cells(j).Value, DBNull.Value))
                    Next
                    cmd.ExecuteNonQuery()
                    ' The row is removed only after its insert succeeds, so a failing insert
                    ' leaves that row and the ones below it in the grid.
                    DataGridView1diagnosis.Rows.RemoveAt(0)
                Loop
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
End Class
