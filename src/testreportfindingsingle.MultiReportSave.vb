' Builds the print staging data for one patient's report from saved test results, then prepares
' the group grid for printing. multireportsavenext stops early when DataGridView2 is empty.
' Otherwise it loads results into DataGridView1result, empties newtestdonereportprint and
' newtestdonereportdetailprint, writes one header row and one detail row per result, then fills a
' title and print format for each row of DataGridView2. It shares the form's cmd, reader and cnt,
' so each reader is closed before the next command runs on the connection.
Imports System.Data.SqlClient
Imports System.Drawing.Imaging
Imports System.Data.Sql
Partial Public Class testreportfindingsingle
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the last autoboldresult read from settingoption. A value of 1 makes the detail rows
    ''' take their result from cell 14 instead of cell 2.
    ''' </summary>
    Dim autoboldonoff As Decimal
    Public Sub multireportsavenext()
        ' With no group rows there is nothing to print, so the alert is shown, focus goes back to
        ' test selection and nothing is written.
        If DataGridView2.Rows.Count = 0 Then
            AddOwnedForm(massagealert)
            massagealert.Show()
            massagealert.lblalertname.Text = "Please Fill Test Result Then Print"

            DataGridView1selecttest.Select()
            Exit Sub
        End If

        reportupdatesetup()
        DataGridView1result.Rows.Clear()
        ' Both the registration number and the patient name must match. Ordering by ascno keeps
        ' the detail print rows in entry order. CDec throws if txtregno is not numeric.
        cmd = New OleDb.OleDbCommand("select parameter,normalvalue,result,testdonreg,testidno,regno,uppervalue,lowervalue,unitname from newtestdonedetail where regno=? and patientname=? order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", CDec(txtregno.Text))
        cmd.Parameters.AddWithValue("?", txtpatient.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            ' Eleven values fill cells 0–10. Cell 9 starts at 0 and unitname goes into both cell 8
            ' and cell 10. Cells 17–21 are filled further down.
            DataGridView1result.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), 0, reader(8))
        End While
        reader.Close()
        ' Both print tables are emptied completely, not per patient, so afterwards they hold only
        ' this report.
        cmd = New OleDb.OleDbCommand("delete from newtestdonereportprint", cnt)
        cmd.ExecuteNonQuery()
        cmd = New OleDb.OleDbCommand("delete from newtestdonereportdetailprint", cnt)
        cmd.ExecuteNonQuery()
        ' With no column list, the values must follow the table's column order. The ten
        ' placeholders bind in sequence, and txtreportdate is bound twice, as the 3rd and 8th
        ' values. The rest are fixed defaults.
        cmd = New OleDb.OleDbCommand("insert into newtestdonereportprint values(?,?,?,?,?,'no any',?,?,'no any','no any','no any','no any',?,?,?,'0','0','0','0','0','test name','0','no any','0','0','0','0','0','no person')", cnt)
        cmd.Parameters.AddWithValue("?", CDec(txtentryno.Text))
        cmd.Parameters.AddWithValue("?", CDec(txtregno.Text))
        cmd.Parameters.AddWithValue("?", txtreportdate.Text)
        cmd.Parameters.AddWithValue("?", txtcollectiondate.Text)
        cmd.Parameters.AddWithValue("?", txtrefby.Text)
        cmd.Parameters.AddWithValue("?", txtpatient.Text)
        cmd.Parameters.AddWithValue("?", txtaddress.Text)
        cmd.Parameters.AddWithValue("?", txtreportdate.Text)
        cmd.Parameters.AddWithValue("?", txtage.Text)
        cmd.Parameters.AddWithValue("?", txtgender.Text)
        cmd.ExecuteNonQuery()
        cmd = New OleDb.OleDbCommand("select autoboldresult from settingoption ", cnt)
        reader = cmd.ExecuteReader
        ' multical runs once for each settingoption row equal to 1. It runs after the result grid
        ' is loaded, so for example two such rows call it twice.
        While reader.Read
            If reader(0) = 1 Then
                multical()
            End If

        End While
        reader.Close()
        cmd = New OleDb.OleDbCommand("select autoboldresult from settingoption ", cnt)
        reader = cmd.ExecuteReader
        ' The last row read wins. If settingoption has no rows, autoboldonoff keeps its earlier
        ' value, which is 0 on first use.
        While reader.Read
            autoboldonoff = reader(0)
        End While
        reader.Close()
        For i As Integer = 0 To DataGridView1result.Rows.Count - 1
            ' Method and remarks are matched by test id (cell 4) and parameter name (cell 0). If
            ' nothing matches, cells 17–21 stay empty and are inserted as empty strings, because
            ' "" & Nothing is "".
            cmd = New OleDb.OleDbCommand("select testmethod,testremarks1,testremarks2,testremarks3,testremarks4 from testnameerp where id=? and testname=? ", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(i).Cells(4).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1result.Rows(i).Cells(0).Value)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1result.Rows(i).Cells(17).Value = reader(0)
                DataGridView1result.Rows(i).Cells(18).Value = reader(1)
                DataGridView1result.Rows(i).Cells(19).Value = reader(2)
                DataGridView1result.Rows(i).Cells(20).Value = reader(3)
                DataGridView1result.Rows(i).Cells(21).Value = reader(4)
            End While
            reader.Close()
        Next
        ' The two loops differ only in the third inserted value: cell 14 when autoboldonoff is 1,
        ' the raw result in cell 2 otherwise.
        If autoboldonoff = 1 Then
            For i As Integer = 0 To DataGridView1result.Rows.Count - 1
                cmd = New OleDb.OleDbCommand("insert into newtestdonereportdetailprint values(?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1result.Rows(i).Cells(0).Value)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1result.Rows(i).Cells(1).Value)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1result.Rows(i).Cells(14).Value)
                cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(i).Cells(3).Value)
                cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(i).Cells(4).Value)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1result.Rows(i).Cells(10).Value)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1result.Rows(i).Cells(11).Value)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1result.Rows(i).Cells(17).Value)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1result.Rows(i).Cells(18).Value)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1result.Rows(i).Cells(19).Value)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1result.Rows(i).Cells(20).Value)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1result.Rows(i).Cells(21).Value)
                cmd.ExecuteNonQuery()
            Next
        Else
            For i As Integer = 0 To DataGridView1result.Rows.Count - 1
                cmd = New OleDb.OleDbCommand("insert into newtestdonereportdetailprint values(?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1result.Rows(i).Cells(0).Value)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1result.Rows(i).Cells(1).Value)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1result.Rows(i).Cells(2).Value)
                cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(i).Cells(3).Value)
                cmd.Parameters.AddWithValue("?", DataGridView1result.Rows(i).Cells(4).Value)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1result.Rows(i).Cells(10).Value)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1result.Rows(i).Cells(11).Value)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1result.Rows(i).Cells(17).Value)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1result.Rows(i).Cells(18).Value)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1result.Rows(i).Cells(19).Value)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1result.Rows(i).Cells(20).Value)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1result.Rows(i).Cells(21).Value)
                cmd.ExecuteNonQuery()
            Next
        End If
        For i As Integer = 0 To DataGridView2.Rows.Count - 1
            ' A row whose cell 2 is 0 uses its own name (cell 3) as both title and format.
            ' Otherwise the group's title and print format come from testgroupname. The join
            ' returns one row per test in that group, and the last one read is kept. If nothing
            ' matches, cells 4 and 5 keep their previous values.
            If DataGridView2.Rows(i).Cells(2).Value = 0 Then
                DataGridView2.Rows(i).Cells(4).Value = DataGridView2.Rows(i).Cells(3).Value
                DataGridView2.Rows(i).Cells(5).Value = DataGridView2.Rows(i).Cells(3).Value
            Else
                cmd = New OleDb.OleDbCommand("select t.testgroupname,tg.titlename,tg.printfomatename from testnameerp t,testgroupname tg where tg.groupname=t.testgroupname and tg.groupname=?", cnt)
                cmd.Parameters.AddWithValue("?", "" & DataGridView2.Rows(i).Cells(3).Value)
                reader = cmd.ExecuteReader
                While reader.Read
                    DataGridView2.Rows(i).Cells(4).Value = reader(1)
                    DataGridView2.Rows(i).Cells(5).Value = reader(2)
                End While
                reader.Close()
            End If

        Next
        ' The results now live in the print tables, so the grid is cleared. Button6 replaces
        ' Button1 and takes focus for the next step.
        DataGridView1result.Rows.Clear()
        Button6.Show()
        Button1.Hide()
        DataGridView2.Show()
        Button6.Select()
    End Sub
End Class
