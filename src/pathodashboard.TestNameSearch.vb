' Drives a two-step lookup. Enter on the test-group grid fills DataGridView2testname with that
' group's tests, and Enter on cmbtestname reads the current row of that grid and opens newtestdone
' filled for that test. The handlers share the cmd, reader and cnt members, so each query closes
' its reader before the next one is opened. The test id from cell 1 of the selected test row keys
' the testname, testnamedetail and testnameparameter queries. newtestdone is filled before it is
' shown, and its parameter grid is loaded once more afterwards.
Imports System.Data.OleDb
Partial Public Class pathodashboard
    Inherits System.Windows.Forms.Form

    Private Sub cmbtestname_KeyDown(sender As Object, e As KeyEventArgs) Handles cmbtestname.KeyDown
        If e.KeyCode = Keys.Enter Then


            ' The registration combos are locked before loading, and their current text is copied
            ' into every detail row added below.
            newtestdone.cmbtestregnumber.Enabled = False
            newtestdone.cmbregno.Enabled = False
            ' Cell 0 of the selected test row holds the test name and cell 1 the test id, as
            ' loaded by DataGridView1testgroup_KeyDown.
            newtestdone.cmbtestname.Text = DataGridView2testname.CurrentRow.Cells(0).Value
            newtestdone.TextBox1.Text = DataGridView2testname.CurrentRow.Cells(1).Value


            Try

                newtestdone.Label11.Hide()

                newtestdone.DataGridView1.Hide()
                cmd = New OleDbCommand("select * from testname where testid=?", cnt)
                cmd.Parameters.AddWithValue("?", newtestdone.TextBox1.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    ' TextBox1 is overwritten with column 0 of the matching testname row and
                    ' TextBox2 with column 8. With several matches the last row wins, and with
                    ' none both keep their values.
                    newtestdone.TextBox1.Text = reader(0)
                    newtestdone.TextBox2.Text = reader(8)
                End While
                reader.Close()


            Catch ex As Exception
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
                MsgBox(ex.Message)
            End Try


            Try
                'Get All The Item Of testnamedetail Into The Form.

                newtestdone.MaskedTextimetime.Rows.Clear()
                ' Detail rows come in ascno order, and each becomes one grid row with a 0 in its
                ' third column and the two registration texts in its fourth and sixth columns.
                cmd = New OleDbCommand("select * from testnamedetail where testid=? order by ascno asc", cnt)
                cmd.Parameters.AddWithValue("?", newtestdone.TextBox1.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    newtestdone.MaskedTextimetime.Rows.Add(reader(0), reader(1), 0, newtestdone.cmbtestregnumber.Text, reader(2), newtestdone.cmbregno.Text, reader(3), reader(4), reader(5), reader(6), reader(7), reader(8))
                    newtestdone.cmbtestname.Select()
                End While
                reader.Close()


                '' REFERENCES SHOW

                cmd = New OleDbCommand("select * from testnameparameter where testid=? order by ascno asc", cnt)
                ' The id is read again from the selected test row rather than from TextBox1, which
                ' the testname query may have overwritten; concatenating with an empty string
                ' turns Nothing into an empty string.
                cmd.Parameters.AddWithValue("?", "" & DataGridView2testname.CurrentRow.Cells(1).Value)
                reader = cmd.ExecuteReader
                While reader.Read

                    newtestdone.DataGridView1.Rows.Add(reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12), reader(13), reader(0), reader(1))
                    ' Label14 and Label15L end up with columns 14 and 15 of the last parameter row
                    ' read.
                    newtestdone.Label14.Text = reader(14)
                    newtestdone.Label15L.Text = reader(15)
                    newtestdone.txttestsplreport.Show()
                    newtestdone.cmbtestname.Select()
                End While
                reader.Close()


                ' This first parameter pass only decides visibility: the grid is cleared either
                ' way, and Label14, Label15L and txttestsplreport are shown only when at least one
                ' parameter row was found.
                If newtestdone.DataGridView1.Rows.Count > 0 Then

                    newtestdone.DataGridView1.Rows.Clear()
                    newtestdone.Label11.Show()

                    newtestdone.DataGridView1.Show()
                    newtestdone.DataGridView1.Enabled = True
                    newtestdone.Label14.Show()
                    newtestdone.Label15L.Show()
                    newtestdone.txttestsplreport.Show()

                Else

                    newtestdone.DataGridView1.Rows.Clear()
                    newtestdone.Label11.Hide()

                    newtestdone.DataGridView1.Hide()

                    newtestdone.DataGridView1.Enabled = False
                    newtestdone.Label14.Hide()
                    newtestdone.Label15L.Hide()
                    newtestdone.txttestsplreport.Hide()


                End If

                ' A test with no detail rows still gets one row, built from the test name, the id
                ' in TextBox1 and the registration texts, with zeros elsewhere.
                If newtestdone.MaskedTextimetime.Rows.Count = 0 Then

                    newtestdone.MaskedTextimetime.Rows.Add(newtestdone.cmbtestname.Text, 0, 0, newtestdone.cmbtestregnumber.Text, newtestdone.TextBox1.Text, newtestdone.cmbregno.Text, 0, 0, 0, 0, 0, 0)

                End If

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try


            Dim counter As Integer
            For counter = 0 To newtestdone.MaskedTextimetime.Rows.Count - 1
                ' The cell is compared as text, so the placeholder's 0 does not match.
                If Convert.ToString(newtestdone.MaskedTextimetime.Rows(counter).Cells(1).Value) = "0000" Then

                    ' For example, a row whose second cell reads "0000" gets "0000" in its third
                    ' cell, shaded brown.
                    newtestdone.MaskedTextimetime.Rows(counter).Cells(2).Value = "0000"
                    newtestdone.MaskedTextimetime.Rows(counter).Cells(2).Style.BackColor = Color.Brown
                End If
            Next


            newtestdone.MaskedTextimetime.Select()

            ' As an owned form, newtestdone stays above this dashboard and is minimized or closed
            ' along with it.
            Me.AddOwnedForm(newtestdone)
            newtestdone.Show()



            ' After the form is shown, the parameter grid is loaded again with the same query, so
            ' its rows appear only now. Label11 and the grid are shown if any rows came back;
            ' otherwise they stay as the first pass left them.
            newtestdone.DataGridView1.Rows.Clear()
            Try
            cmd = New OleDbCommand("select * from testnameparameter where testid=? order by ascno asc", cnt)
            cmd.Parameters.AddWithValue("?", "" & DataGridView2testname.CurrentRow.Cells(1).Value)


            reader = cmd.ExecuteReader
            While reader.Read

                newtestdone.DataGridView1.Rows.Add(reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12), reader(13), reader(0), reader(1))

            End While
            reader.Close()
            Catch ex As Exception
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
                MsgBox(ex.Message)
            End Try

            If newtestdone.DataGridView1.Rows.Count > 0 Then

                newtestdone.Label11.Show()

                newtestdone.DataGridView1.Show()
                newtestdone.DataGridView1.Enabled = True

            End If

        End If

    End Sub

    Private Sub cmbtestname_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbtestname.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Filling DataGridView2testname here supplies the row that cmbtestname_KeyDown later reads the
    ''' test name and id from.
    ''' </summary>
    Private Sub DataGridView1testgroup_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView1testgroup.KeyDown
        If e.KeyCode = Keys.Enter Then

            Try
                'Get All The Item Of TESTName Into The Form.
                DataGridView2testname.Rows.Clear()
                ' Only the name and id of each test in the group named in cell 0 are loaded, in
                ' the order the database returns them.
                cmd = New OleDbCommand("select testname,testid from testname where testgroup =?", cnt)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1testgroup.CurrentRow.Cells(0).Value)
                reader = cmd.ExecuteReader()
                While reader.Read
                    DataGridView2testname.Rows.Add(reader(0), reader(1))
                End While
                reader.Close()
                ' Focus moves to the test list only when its row count exceeds one; otherwise it
                ' stays on the group grid.
                If DataGridView2testname.Rows.Count > 1 Then
                    DataGridView2testname.Select()
                End If

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
End Class
