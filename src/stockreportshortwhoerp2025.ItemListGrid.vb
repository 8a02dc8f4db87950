' Keeps the item list grid's highlighting, its box-and-pack text and its stock label in step with
' where the user is in the grid. On key up, rows with a selected cell in the first six columns
' turn gray with white text. The current row's product is then looked up for its pack size, and
' the quantity in cell 5 is split into boxes and loose packs in TextBox1. On selection change, the
' summed stock for that product goes into lblqtydata. Both handlers reuse the form-level cmd,
' reader and cnt, and close the shared reader after reading.
Partial Public Class stockreportshortwhoerp2025
    Inherits System.Windows.Forms.Form

    Private Sub DataGridView1ALLNOBATCH_KeyUp(sender As Object, e As KeyEventArgs) Handles DataGridView1itemlist.KeyUp

        ' Every row is repainted, not only the current one, so a row that has lost its selection
        ' goes back to black on white.
        For it As Integer = 0 To DataGridView1itemlist.Rows.Count - 1

            If DataGridView1itemlist.Rows(it).Cells(0).Selected = True Or DataGridView1itemlist.Rows(it).Cells(1).Selected = True Or DataGridView1itemlist.Rows(it).Cells(2).Selected = True Or DataGridView1itemlist.Rows(it).Cells(3).Selected = True Or DataGridView1itemlist.Rows(it).Cells(4).Selected = True Or DataGridView1itemlist.Rows(it).Cells(5).Selected = True Then
                DataGridView1itemlist.Rows(it).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1itemlist.Rows(it).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1itemlist.Rows(it).DefaultCellStyle.BackColor = Color.White
                DataGridView1itemlist.Rows(it).DefaultCellStyle.ForeColor = Color.Black

            End If

        Next


        ' This is skipped on an empty grid, where CurrentRow has no row to read.
        If DataGridView1itemlist.Rows.Count > 0 Then

            Try

                Dim pitm As String

                pitm = ""
                ' The first column is the constant 1. The second column, packqty, is the number of
                ' packs that make one box.
                cmd = New OleDb.OleDbCommand("select 1,pr.packqty from productname pr where pr.productname=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1itemlist.CurrentRow.Cells(0).Value))
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader.Item(0)) Then
                        If DataGridView1itemlist.CurrentRow.Cells(1).Value = "" Then
                            DataGridView1itemlist.CurrentRow.Cells(0).Value = ""

                        Else
                            DataGridView1itemlist.CurrentRow.Cells(0).Value = 0
                        End If

                    Else
                        If reader.Item(0) = 0 Then
                            If DataGridView1itemlist.CurrentRow.Cells(1).Value = "" Then
                                DataGridView1itemlist.CurrentRow.Cells(0).Value = ""

                            Else
                                DataGridView1itemlist.CurrentRow.Cells(0).Value = 0
                            End If


                        Else
                            Dim str As String
                            Dim box, pac As Integer
                            str = ""
                            box = 0 : pac = 0
                            ' Counts the quantity in cell 5 one pack at a time and rolls every
                            ' full packqty into a box. For example, 25 with packqty 12 gives box 2
                            ' and pac 1, shown as "2 - 1". Val turns non-numeric text into 0, so
                            ' the loop does not run and "0 - 0" is shown. A null packqty leaves
                            ' box at 0 and pac at the full quantity.
                            For i As Double = 0 To Val(DataGridView1itemlist.CurrentRow.Cells(5).Value) - 1
                                pac = pac + 1
                                If Not IsDBNull(reader.Item(1)) AndAlso pac = reader.Item(1) Then
                                    box = box + 1 : pac = 0
                                End If
                            Next
                            str = box & " - " & pac
                            TextBox1.Text = str

                        End If
                    End If

                End While
                reader.Close()

            Catch ex As Exception
                ' The shared reader is closed only if it is still open, so a later command on cmd
                ' can read again.
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
                MsgBox(ex.Message)
            End Try

            ' With rows present, iteminfodetals runs here and again below, with DataGridView2
            ' cleared between the two calls. An empty grid gets only the second call.
            iteminfodetals()
            DataGridView2.Rows.Clear()

        End If

        iteminfodetals()

    End Sub

    Private Sub DataGridView1itemlist_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView1itemlist.SelectionChanged

        If DataGridView1itemlist.Rows.Count > 0 Then
            ' Sums the stock over every stockentry row whose product name matches the current
            ' row's cell 0.
            cmd = New OleDb.OleDbCommand("select sum(totalstock) from stockentry  where productname=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1itemlist.CurrentRow.Cells(0).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                ' A product with no stock entries gives a null sum, which is shown as 0.
                If IsDBNull(reader.Item(0)) Then
                    lblqtydata.Text = "0"
                Else
                    ' The sum replaces the number already in the label.
                    ' For example, a label of 10 and a sum of 5 show 5.
                    lblqtydata.Text = reader.Item(0)
                End If
            End While

            reader.Close()


        End If
    End Sub

End Class
