' Seeds lookup tables from fixed lists that are first shown in grids and stored on a button press.
' Button1 reads the highest stored diagnosticid and fills the diagnosis grid with complaint and
' duration rows numbered after it. Button8 then inserts those rows into diagnosticname after a Yes
' answer. Button2/Button3 and Button4/Button5 do the same for dose quantities and timing phrases.
' All handlers share the cmd, cnt and reader objects, which are not declared in this class.
Imports System.Data.OleDb
Public Class deflltcomplaintsname
    ''' <summary>
    ''' Holds the highest stored diagnosticid, or 0 for an empty table; it is set only by Button1,
    ''' so Button1 must run before its rows are numbered.
    ''' </summary>
    Dim sno As Decimal

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        If MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                ' AllowUserToAddRows is off for this grid, so Rows.Count counts only real rows and
                ' no blank row is inserted. Each saved row leaves the grid, so the first row left is
                ' the next one, and saving again sends only rows not yet stored.
                Do While DataGridView1diagnosis.Rows.Count > 0
                    ' OleDb binds "?" placeholders by position, not by name, so grid columns 0 to
                    ' 8 must be in the same order as the table's nine columns.
                    cmd = New OleDbCommand("insert into diagnosticname values(?,?,?,?,?,?,?,?,? )", cnt)
                    For c As Integer = 0 To 8
                        cmd.Parameters.AddWithValue("?", DataGridView1diagnosis.Rows(0).Cells(c).Value)
                    Next
                    cmd.ExecuteNonQuery()
                    ' A row is removed only after its insert succeeds, so a failing insert leaves
                    ' that row first in the grid and ends the loop.
                    DataGridView1diagnosis.Rows.RemoveAt(0)
                Loop
            Catch ex As Exception
                ' There is no transaction, so rows inserted before the error stay stored and only
                ' the unsaved rows remain in the grid.
                MsgBox(ex.Message)
            End Try
        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Clearing first means a second click rebuilds the list with fresh ids instead of
        ' appending duplicates.
        DataGridView1diagnosis.Rows.Clear()
        ' New ids continue after the highest diagnosticid already stored; with an empty table MAX
        ' returns NULL, so numbering starts at 1. With a stored maximum of 40, the 28 rows below
        ' get ids from 41 up to 69.
        cmd = New OleDb.OleDbCommand("select max(diagnosticid) from diagnosticname", cnt)

        reader = cmd.ExecuteReader
        ' MAX returns a single row, so this loop body runs once.
        While reader.Read
            If IsDBNull(reader.Item(0)) Then
                sno = 0
            Else
                sno = reader.Item(0)
            End If
        End While
        reader.Close()
        ' Each row has nine values: id, name, the constants 1, 0, 0, 0, a category, a Hindi label
        ' and "No". Button8 reads them back by index 0 to 8.
        DataGridView1diagnosis.Rows.Add(sno + 1, "PAIN OF MOUTH", 1, 0, 0, 0, "COMPLAINTS", "मुंह का दर्द", "No")
        DataGridView1diagnosis.Rows.Add(sno + 2, "PAIN OF FINGER", 1, 0, 0, 0, "COMPLAINTS", "उंगली का दर्द", "No")
        DataGridView1diagnosis.Rows.Add(sno + 3, "PAIN OF HAND", 1, 0, 0, 0, "COMPLAINTS", "हाथ का दर्द", "No")
        DataGridView1diagnosis.Rows.Add(sno + 4, "PAIN OF HEAD", 1, 0, 0, 0, "COMPLAINTS", "सिर का दर्द", "No")
        DataGridView1diagnosis.Rows.Add(sno + 5, "PAIN OF FOOT", 1, 0, 0, 0, "COMPLAINTS", "पैर का दर्द", "No")
        DataGridView1diagnosis.Rows.Add(sno + 6, "PAIN OF CHEST", 1, 0, 0, 0, "COMPLAINTS", "सीने में दर्द", "No")
        DataGridView1diagnosis.Rows.Add(sno + 7, "PAIN OF KNEE", 1, 0, 0, 0, "COMPLAINTS", "घुटने का दर्द", "No")
        DataGridView1diagnosis.Rows.Add(sno + 8, "PAIN OF ELBOW", 1, 0, 0, 0, "COMPLAINTS", "कोहनी का दर्द ", "No")
        DataGridView1diagnosis.Rows.Add(sno + 9, "PAIN OF NECK", 1, 0, 0, 0, "COMPLAINTS", "गर्दन का दर्द", "No")
        DataGridView1diagnosis.Rows.Add(sno + 10, "PAIN OF LEG", 1, 0, 0, 0, "COMPLAINTS", "पैर का दर्द", "No")
        DataGridView1diagnosis.Rows.Add(sno + 11, "PAIN OF TOE", 1, 0, 0, 0, "COMPLAINTS", "पैर की अंगुली का दर्द", "No")
        DataGridView1diagnosis.Rows.Add(sno + 12, "PAIN OF SHOULDER", 1, 0, 0, 0, "COMPLAINTS", "कंधे का दर्द", "No")
        DataGridView1diagnosis.Rows.Add(sno + 13, "PAIN OF WRIST", 1, 0, 0, 0, "COMPLAINTS", "कलाई का दर्द ", "No")
        DataGridView1diagnosis.Rows.Add(sno + 14, "PAIN OF WAIST", 1, 0, 0, 0, "COMPLAINTS", "कमर का दर्द", "No")
        DataGridView1diagnosis.Rows.Add(sno + 15, "PAIN OF THIGH", 1, 0, 0, 0, "COMPLAINTS", "जांघ का दर्द ", "No")
        DataGridView1diagnosis.Rows.Add(sno + 16, "PAIN OF CHEEKS", 1, 0, 0, 0, "COMPLAINTS", "गालों का दर्द ", "No")
        DataGridView1diagnosis.Rows.Add(sno + 17, "PAIN OF NOSE", 1, 0, 0, 0, "COMPLAINTS", "नाक का दर्द ", "No")
        DataGridView1diagnosis.Rows.Add(sno + 18, "PAIN OF BACK", 1, 0, 0, 0, "COMPLAINTS", "पीठ का दर्द ", "No")
        DataGridView1diagnosis.Rows.Add(sno + 19, "PAIN OF PALATE", 1, 0, 0, 0, "COMPLAINTS", "तालु का दर्द ", "No")
        DataGridView1diagnosis.Rows.Add(sno + 20, "PAIN OF TOOTH", 1, 0, 0, 0, "COMPLAINTS", "दांत का दर्द", "No")
        DataGridView1diagnosis.Rows.Add(sno + 21, "PAIN OF BRAIN", 1, 0, 0, 0, "COMPLAINTS", "दिमाग(मस्तिष्क)का दर्द", "No")



        ' Offset 22 is never used, so the DAYS rows skip one id. With a stored maximum of 40, the
        ' complaints get 41 to 61 and the durations get 63 to 69.
        DataGridView1diagnosis.Rows.Add(sno + 23, "1 DAY", 1, 0, 0, 0, "DAYS", "NO", "No")
        DataGridView1diagnosis.Rows.Add(sno + 24, "2 DAY", 1, 0, 0, 0, "DAYS", "NO", "No")
        DataGridView1diagnosis.Rows.Add(sno + 25, "3 DAY", 1, 0, 0, 0, "DAYS", "NO", "No")
        DataGridView1diagnosis.Rows.Add(sno + 26, "4 DAY", 1, 0, 0, 0, "DAYS", "NO", "No")
        DataGridView1diagnosis.Rows.Add(sno + 27, "1 MONTH", 1, 0, 0, 0, "DAYS", "NO", "No")
        DataGridView1diagnosis.Rows.Add(sno + 28, "2 MONTH", 1, 0, 0, 0, "DAYS", "NO", "No")
        DataGridView1diagnosis.Rows.Add(sno + 29, "3 MONTH", 1, 0, 0, 0, "DAYS", "NO", "No")

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Each row's first cell fills the first column, and the other two columns are the literals
        ' 'NO' and 'N'. There is no Try and no clearing here, so a failure leaves earlier rows
        ' stored, and a second click inserts every row again.
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            cmd = New OleDbCommand("insert into advicemedicineqty values(?, 'NO','N')", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(0).Value)
            cmd.ExecuteNonQuery()
        Next
        MsgBox("<-- Success -->")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Cleared first so that repeat clicks do not stack a second copy of the list.
        DataGridView1.Rows.Clear()
        DataGridView1.Rows.Add("1 Tab")
        DataGridView1.Rows.Add("1 Drop")
        DataGridView1.Rows.Add("1 Cap")
        DataGridView1.Rows.Add("1/2 Tab")
        DataGridView1.Rows.Add("1/2 Cap")
        DataGridView1.Rows.Add("2.5 ML")
        DataGridView1.Rows.Add("5 ML")
        DataGridView1.Rows.Add("10 ML")

        DataGridView1.Rows.Add("2 बूंद")
        DataGridView1.Rows.Add("5 बूंद")
        DataGridView1.Rows.Add("10 बूंद")
        DataGridView1.Rows.Add("2 चम्मच")
        DataGridView1.Rows.Add("5 चम्मच")
        DataGridView1.Rows.Add("10 चम्मच")
    End Sub

    ''' <summary>
    ''' The load handler is empty, so the grids stay blank until their buttons fill them.
    ''' </summary>
    Private Sub deflltcomplaintsname_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Unlike Button2, there is no Clear, so each click appends another copy of the four
        ' phrases, and Button5 would store all of them.
        DataGridView2use.Rows.Add("खाने के बाद")
        DataGridView2use.Rows.Add("खाने से पहले")
        DataGridView2use.Rows.Add("सुबह खाली पेट")
        DataGridView2use.Rows.Add("सुबह नास्ते के बाद")
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Inserts each row's first cell into the single-column table. The grid is not emptied
        ' afterwards, so pressing again stores the same phrases again.
        For i As Integer = 0 To DataGridView2use.Rows.Count - 1
            cmd = New OleDbCommand("insert into advicemecicinetime values(?)", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView2use.Rows(i).Cells(0).Value)
            cmd.ExecuteNonQuery()
        Next
        MsgBox("< Success >")
    End Sub
End Class
