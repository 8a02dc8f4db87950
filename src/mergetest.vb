' Fills the reporta table with one row per result parameter of each checked test in DataGridView1,
' then opens testview. The click handler first empties reporta. For each checked grid row it reads
' column 7 of the matching testname row and the parameter rows of testdeonedetail. It inserts each
' parameter together with patient fields from the testdonereport form and cells from that grid
' row. It shares cmd, reader and the connection cnt, which must already be open for the commands
' to run.
Imports System.Data.OleDb
Public Class mergetest

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub mergetest_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim a As String

        ' Clears all earlier rows, so reporta holds only what this click builds.
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()


        Try
            For x = 0 To DataGridView1.Rows.Count - 1
                ' Column 0 is the check cell. Its value is compared with both True and 1, so
                ' either form of a checked state selects the row.
                If DataGridView1.Rows(x).Cells(0).Value = True Or DataGridView1.Rows(x).Cells(0).Value = 1 Then

                    cmd = New OleDbCommand("select * from testname where testid=?", cnt)
                    cmd.Parameters.AddWithValue("@testid", DataGridView1.Rows(x).Cells(3).Value)
                    a = ""
                    reader = cmd.ExecuteReader()
                    While reader.Read()
                        ' Keeps column 7 of the last matching row. With no match, a stays
                        ' empty.
                        a = reader(7) & ""
                    End While
                    reader.Close()
                    ' Column 2 of the grid row keys the detail rows. Each detail row read here
                    ' produces one inserted reporta row.
                    cmd = New OleDbCommand("select parameter,normalvalue,result from testdeonedetail where testdonreg=?", cnt)
                    cmd.Parameters.AddWithValue("@testdonreg", DataGridView1.Rows(x).Cells(2).Value)
                    reader = cmd.ExecuteReader()
                    While reader.Read()
                        ' OleDb binds ? placeholders by position, so the AddWithValue calls below
                        ' must stay in the order of the listed columns. The parameter names play
                        ' no part in matching.
                        cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r58,r59,r60) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                        cmd.Parameters.AddWithValue("@r1", My.Forms.testdonereport.txtname.Text)
                        cmd.Parameters.AddWithValue("@r2", My.Forms.testdonereport.txtage.Text)
                        cmd.Parameters.AddWithValue("@r3", My.Forms.testdonereport.cmbgender.Text)
                        cmd.Parameters.AddWithValue("@r4", My.Forms.testdonereport.datetimetxtdateofbirth.Text)
                        cmd.Parameters.AddWithValue("@r5", My.Forms.testdonereport.txtnameofrelation.Text)
                        cmd.Parameters.AddWithValue("@r6", My.Forms.testdonereport.TXTREGNO.Text)
                        cmd.Parameters.AddWithValue("@r7", My.Forms.testdonereport.DateTimePicker1reportdate.Text)
                        cmd.Parameters.AddWithValue("@r8", My.Forms.testdonereport.cmbdoctorname.Text)
                        cmd.Parameters.AddWithValue("@r9", My.Forms.testdonereport.txtroomno.Text)
                        cmd.Parameters.AddWithValue("@r10", My.Forms.testdonereport.txtpaidfee.Text)
                        ' Appending an empty string turns a Nothing or DBNull cell into empty
                        ' text.
                        cmd.Parameters.AddWithValue("@r11", DataGridView1.Rows(x).Cells(5).Value & "")
                        cmd.Parameters.AddWithValue("@r12", DataGridView1.Rows(x).Cells(4).Value & "")
                        cmd.Parameters.AddWithValue("@r13", DataGridView1.Rows(x).Cells(6).Value & "")
                        cmd.Parameters.AddWithValue("@r14", reader(0) & "")
                        cmd.Parameters.AddWithValue("@r16", reader(1) & "")
                        cmd.Parameters.AddWithValue("@r17", reader(2) & "")
                        cmd.Parameters.AddWithValue("@r18", a & "")
                        cmd.Parameters.AddWithValue("@r58", My.Forms.testdonereport.txtname.Text)
                        cmd.Parameters.AddWithValue("@r59", My.Forms.testdonereport.txtadd1.Text)
                        cmd.Parameters.AddWithValue("@r60", My.Forms.testdonereport.txtadd2.Text)
                        cmd.ExecuteNonQuery()
                    End While
                    ' Closed before the next grid row, so the reader variable is free for that
                    ' row's testname query.
                    reader.Close()

                End If
            Next
            ' Shown only after every checked row has been inserted.
            My.Forms.testview.Show()


        Catch ex As Exception
            ' Closes a reader left open by the failure, so that later commands on cnt can run.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
