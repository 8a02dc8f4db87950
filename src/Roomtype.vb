' Maintains the roomtype table through the shared connection object, whose cmd and reader fields
' each method here overwrites in turn. On load the form proposes the next id and fills the id
' drop-down and two grids. Picking an id loads that row and switches the buttons from add to edit
' and delete. Add, edit and delete each ask for a Yes before running SQL, then refresh the grid
' through gridfill and keep the cmbroomtype list on the Roomname form in step by name. Because
' every command shares connection.cnt, each reader is closed before the next command runs.
Imports System.Data.OleDb
Public Class Roomtype

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles btncencelroom.Click
        Me.Close()
    End Sub

    Private Sub txtroomtypeid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        If e.KeyCode = Keys.Enter Then
            ' Enter is turned into a Tab keystroke so the user can move to the next field with
            ' Enter; the same pattern recurs in the other KeyDown handlers.
            SendKeys.Send("{tab}")
        End If
        If e.KeyCode = Keys.F2 Then
            ' F2 shows the lookup panel and moves focus into its grid, so the Tab that follows is
            ' received by the grid rather than by this box.
            Groupoproomtype.Show()
            DataGridView1roomtypeid.Select()
            SendKeys.Send("{tab}")
        End If

    End Sub

    Private Sub txtroomtypeid_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub


    Private Sub txtroomtype_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtroomtypename.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If

        If e.KeyCode = Keys.Escape Then
            ' Escape closes the form at once, discarding anything typed and not yet saved.
            Me.Close()
        End If

    End Sub

    Private Sub txtroomtype_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtroomtypename.TextChanged, txtroomtypename.TextChanged

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndoneroom.Click
        ' The grid is refreshed before the name check, so this runs even when the name is empty or
        ' the user later answers No.
        gridfill()
        If txtroomtypename.Text = "" Then
            MsgBox("PLS TYPE ROOM TYPE NAME")
        Else
            Dim intresponse As MsgBoxResult
            ' The Yes/No answer gates the insert; choosing No leaves both the database and the
            ' form unchanged.
            intresponse = MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.YesNo Or MsgBoxStyle.Information)
            If intresponse = MsgBoxResult.Yes Then
                Try

                    ' Parameters bind by position, not by name, so their order must match the
                    ' table's column order of id, name, remarks. The id is whatever the id box
                    ' holds, either proposed by Roomtype_Load or typed by the user.
                    connection.cmd = New OleDbCommand("insert into roomtype values(?,?,?)", connection.cnt)
                    connection.cmd.Parameters.AddWithValue("?", txtroomytpeid.Text)
                    connection.cmd.Parameters.AddWithValue("?", txtroomtypename.Text)
                    connection.cmd.Parameters.AddWithValue("?", txtremarks.Text)
                    connection.cmd.ExecuteNonQuery()

                    ' The new name is appended to the Roomname form's drop-down and selected
                    ' there, so that form shows the type without reloading its list.
                    Roomname.cmbroomtype.Items.Add(txtroomtypename.Text)
                    Roomname.cmbroomtype.Text = txtroomtypename.Text
                    ' Late-bound + converts the text to a number, so "6" becomes 7. Roomtype_Load
                    ' on the next line then recomputes the id from the table, giving the same 7
                    ' after a successful insert of 6.
                    txtroomytpeid.Text = txtroomytpeid.Text + 1
                    ' Reloading refills the id list and the lookup grid, re-hides the edit and
                    ' delete buttons and hides the lookup panel, returning the form to add mode.
                    Roomtype_Load(sender, e)
                    gridfill()
                    txtroomtypename.Text = ""
                    txtroomtypename.Focus()

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

            End If
        End If
    End Sub

    Private Sub Button3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btndoneroom.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub Roomtype_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        gridfill()
        btndeleteromm.Hide()
        btneditroom.Hide()
        txtroomtypename.Select()
        Groupoproomtype.Hide()
        Try

            ' max(roomtypeid)+1 gives the next free id: with ids 1, 2 and 5 it returns 6. On an
            ' empty table max is NULL, NULL+1 stays NULL, and the DBNull branch sets 1.
            connection.cmd = New OleDbCommand("select max(roomtypeid)+1 from roomtype", connection.cnt)

            connection.reader = connection.cmd.ExecuteReader

            ' The aggregate query yields a single row, so the loop body runs once.
            While connection.reader.Read
                If IsDBNull(connection.reader(0)) Then
                    txtroomytpeid.Text = 1
                Else
                    txtroomytpeid.Text = connection.reader(0)

                End If

            End While
            connection.reader.Close()


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            ' The id list and the lookup grid are cleared first so repeated loads, as after each
            ' insert, do not duplicate entries.
            txtroomytpeid.Items.Clear()
            DataGridView1roomtypeid.Rows.Clear()
            connection.cmd = New OleDbCommand("select * from roomtype", connection.cnt)

            connection.reader = connection.cmd.ExecuteReader


            While connection.reader.Read
                ' Column 0 (the id) feeds the drop-down, while the lookup grid shows id and name
                ' and leaves remarks out.
                txtroomytpeid.Items.Add(connection.reader(0))

                DataGridView1roomtypeid.Rows.Add(connection.reader(0), connection.reader(1))

            End While
            connection.reader.Close()


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cmbroomtype_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub cmbroomtype_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cmbtaxname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If

    End Sub

    Private Sub cmbtaxname_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txttaxamt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If

    End Sub

    Private Sub txttaxamt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtnetamt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtnetamt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtremarks_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtremarks.KeyDown

        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtremarks_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtremarks.TextChanged

    End Sub

    Private Sub btndeleteromm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndeleteromm.Click

        ' The guard checks the name box, but deletion is by id; the name box is filled when an id
        ' is picked from the list.
        If txtroomtypename.Text = "" Then
            MsgBox("PLS TYPE ROOM TYPE NAME")
        Else
            Dim intresponse As MsgBoxResult
            intresponse = MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.YesNo Or MsgBoxStyle.Information)
            If intresponse = MsgBoxResult.Yes Then
                Try

                    ' Only the id box decides which row is removed; the name and remarks boxes
                    ' play no part in the SQL.
                    connection.cmd = New OleDbCommand("delete from roomtype where roomtypeid=?", connection.cnt)
                    connection.cmd.Parameters.AddWithValue("?", txtroomytpeid.Text)
                    connection.cmd.ExecuteNonQuery()

                    ' The Roomname drop-down entry is removed by matching its text against the
                    ' name box, so it depends on that box still holding the loaded name.
                    Roomname.cmbroomtype.Items.Remove(txtroomtypename.Text)
                    txtroomtypename.Text = ""
                    gridfill()

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
        End If

    End Sub


    Private Sub btneditroom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btneditroom.Click
        If txtroomtypename.Text = "" Then
            MsgBox("PLS TYPE ROOM TYPE NAME")
        Else
            Dim intresponse As MsgBoxResult
            intresponse = MsgBox("S U C C E S S - E D I T", MsgBoxStyle.YesNo Or MsgBoxStyle.Information)
            If intresponse = MsgBoxResult.Yes Then
                ' Declared outside Try so the Catch can roll back. It is set to Nothing after
                ' Commit, so a failure in the later UI steps does not try to roll back a committed
                ' transaction.
                Dim tr As OleDbTransaction = Nothing
                Try
                    ' An update is done as a delete followed by an insert with the same id, so the
                    ' row keeps its id and all three columns are rewritten. Both run in one
                    ' transaction, so a failed insert leaves the old row in place.
                    tr = connection.cnt.BeginTransaction()
                    connection.cmd = New OleDbCommand("delete from roomtype where roomtypeid=?", connection.cnt)
                    ' In ADO.NET a command on a connection with a pending transaction must have
                    ' its Transaction set explicitly, or it is rejected; both commands do this.
                    connection.cmd.Transaction = tr
                    connection.cmd.Parameters.AddWithValue("?", txtroomytpeid.Text)
                    connection.cmd.ExecuteNonQuery()


                    connection.cmd = New OleDbCommand("insert into roomtype values(?,?,?)", connection.cnt)
                    connection.cmd.Transaction = tr
                    connection.cmd.Parameters.AddWithValue("?", txtroomytpeid.Text)
                    connection.cmd.Parameters.AddWithValue("?", txtroomtypename.Text)
                    connection.cmd.Parameters.AddWithValue("?", txtremarks.Text)
                    connection.cmd.ExecuteNonQuery()
                    tr.Commit()
                    tr = Nothing

                    ' Only an Add is made to the Roomname drop-down here; any entry holding the
                    ' previous name is left as it was.
                    Roomname.cmbroomtype.Items.Add(txtroomtypename.Text)

                    gridfill()
                Catch ex As Exception
                    If tr IsNot Nothing Then tr.Rollback()
                    MsgBox(ex.Message)
                End Try
            End If

        End If
    End Sub
    ''' <summary>
    ''' Rebuilds DataGridView1type from the whole table, showing id and name. It has no Try of its
    ''' own, so a query error passes up to the caller. Afterwards connection.cmd and reader refer to
    ''' this query, so callers build a fresh command after calling it.
    ''' </summary>
    Public Sub gridfill()
        ' Clearing first keeps repeated calls from stacking duplicate rows.
        Me.DataGridView1type.Rows.Clear()

        connection.cmd = New OleDbCommand("select * from roomtype", connection.cnt)

        connection.reader = connection.cmd.ExecuteReader


        While connection.reader.Read
            DataGridView1type.Rows.Add(connection.reader(0), connection.reader(1))
        End While

        ' The reader is closed so later commands on the same connection can run, since an open
        ' reader blocks further commands there.
        connection.reader.Close()
    End Sub


    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Hides the lookup panel without changing the id box or any loaded values.
        Groupoproomtype.Hide()
    End Sub

    Private Sub DataGridView1opdregno_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1roomtypeid.CellContentClick, DataGridView1roomtypeid.CellContentClick

    End Sub
    Private Sub DataGridView1opdregno_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView1roomtypeid.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Copies the id in the first cell of the row holding the cell cursor into the id box,
            ' then hides the panel and tabs onward.
            txtroomytpeid.Text = DataGridView1roomtypeid.CurrentRow.Cells(0).Value
            txtroomytpeid.Select()
            Groupoproomtype.Hide()
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtroomidno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtroomytpeid.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
        If e.KeyCode = Keys.F2 Then
            Groupoproomtype.Show()
            DataGridView1roomtypeid.Select()
            SendKeys.Send("{tab}")
        End If
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If

    End Sub

    Private Sub txtroomidno_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtroomytpeid.SelectedIndexChanged, txtroomytpeid.SelectedIndexChanged
        ' Picking an id switches the form into edit mode: edit and delete are shown and the add
        ' button is hidden.
        gridfill()
        btneditroom.Show()
        btndeleteromm.Show()
        btndoneroom.Hide()
        Try
            ' Reads back the row for the chosen id and fills the id, name and remarks boxes from
            ' its three columns; an id with no matching row leaves the boxes as they were.
            connection.cmd = New OleDbCommand("select * from roomtype where roomtypeid=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", txtroomytpeid.Text)

            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                txtroomytpeid.Text = connection.reader(0)
                txtroomtypename.Text = connection.reader(1)
                txtremarks.Text = connection.reader(2)
            End While

            connection.reader.Close()


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
