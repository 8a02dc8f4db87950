''' <summary>
''' When Button3 is clicked, fills DataGridView1 with a van loading report for the dates chosen in
''' datefromsale and datetosale. It first lists each sale invoice joined to its party's account
''' record. After two blank rows, it adds a header row and one row per distinct product code sold,
''' then sums each product's quantity into the QTY column. All queries share connection's command
''' and reader, so each reader is closed before the next command runs.
''' </summary>
Public Class Vanloadingreport

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Try
            DataGridView1.Rows.Clear()
            ' Dates are written month-day-year between # marks as Access date literals, and
            ' BETWEEN includes both end dates.
            connection.cmd = New OleDb.OleDbCommand("select sa.sdate,sa.invno,sa.sparty,sa.totalnetamountfooter,sa.scashcredit,acc.persone,acc.hqt from saleentry sa,accmaster acc where acc.mastercode=sa.partyidno and sa.sdate between #" & datefromsale.Value.ToString("MM-dd-yyyy") & "# and #" & datetosale.Value.ToString("MM-dd-yyyy") & "#", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read = True
                DataGridView1.Rows.Add(connection.reader.Item(0), connection.reader.Item(1), connection.reader.Item(2), connection.reader.Item(3), connection.reader.Item(4), connection.reader.Item(5), connection.reader.Item(6))
            End While
            connection.reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        DataGridView1.Rows.Add("")
        DataGridView1.Rows.Add("")
        Try
            ' Rows.Add returns the new row's index, so adding 1 gives the first product row; with
            ' 5 invoices, the header lands at index 7 and products start at 8.
            Dim firstProductRow As Integer = DataGridView1.Rows.Add("P.CODE", "---", "PRODUCT NAME ", "QTY", "NO OF CASES") + 1
            connection.cmd = New OleDb.OleDbCommand("select distinct sd.procode,sd.product from saleentrydetail sd where sd.saledate between #" & datefromsale.Value.ToString("MM-dd-yyyy") & "# and #" & datetosale.Value.ToString("MM-dd-yyyy") & "#", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read = True
                DataGridView1.Rows.Add(connection.reader.Item(0), "---", connection.reader.Item(1))
            End While
            connection.reader.Close()
            Dim i As Integer
            For i = firstProductRow To DataGridView1.Rows.Count - 1
                connection.cmd = New OleDb.OleDbCommand("select sum(sd.qty) from saleentrydetail sd where sd.procode like ? and sd.saledate between #" & datefromsale.Value.ToString("MM-dd-yyyy") & "# and #" & datetosale.Value.ToString("MM-dd-yyyy") & "#", connection.cnt)
                ' Concatenating with "" turns an empty cell into an empty string before it is
                ' bound to the ? placeholder.
                connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(0).Value)
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read = True
                    ' SUM returns NULL when no detail rows match, so QTY shows 0 instead.
                    If IsDBNull(connection.reader.Item(0)) = True Then
                        DataGridView1.Rows(i).Cells(3).Value = 0
                    Else
                        DataGridView1.Rows(i).Cells(3).Value = connection.reader.Item(0)
                    End If
                End While
                connection.reader.Close()
            Next
            connection.reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
End Class
