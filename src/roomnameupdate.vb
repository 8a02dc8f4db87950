' Lists the rooms in the roomname table in DataGridView1, filters them by room name or by room
' type, and shows the patient booked into the selected room. Every query uses the shared cmd and
' reader fields over the cnt connection, so each reader must be closed before the next command
' runs. Each grid load first adds the eight table columns, then makes a second pass that rewrites
' column 7 from the stored booked value to "Y" or "N". patientinfoshow reads that "Y" to decide
' whether to look up roombooking. Function keys on the grid open the Roomname form to add or edit
' a room, refresh the list, or delete a room.
Imports System.Data.OleDb
Public Class roomnameupdate

    
    Private Sub roomnameupdate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The filter boxes and the group-rate button stay hidden until one of the two radio
        ' buttons is checked.
        txtgrouprate.Hide()
        Button1.Hide()
        txtroomtype.Hide()
        txtroomname.Hide()
        Try
            Dim i As Integer

            ' Grid cells are filled by position, so the grid's columns must follow the SELECT
            ' order: 0 roomidno, 1 roomname, 2 roomtype, 3 taxname, 4 rentamt, 5 netame, 6
            ' roomremarks, 7 booked.
            Me.DataGridView1.Rows.Clear()
            cmd = New OleDbCommand("select roomidno,roomname,roomtype,taxname,rentamt,netame,roomremarks,booked from roomname order by roomname asc", cnt)
            reader = cmd.ExecuteReader()
            While reader.Read
                DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7))
            End While
            reader.Close()

            ' Looks up booked again for each row by room name and turns it into a flag, for
            ' example 1 becomes "Y" and 0 becomes "N". If two rooms share a name, the last row
            ' read sets the flag.
            For i = 0 To DataGridView1.Rows.Count - 1
                cmd = New OleDbCommand("select booked from roomname where roomname=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(1).Value)
                reader = cmd.ExecuteReader()
                While reader.Read
                    If reader(0) = 1 Then
                        DataGridView1.Rows(i).Cells(7).Value = "Y"
                    Else
                        DataGridView1.Rows(i).Cells(7).Value = "N"
                    End If
                End While
                reader.Close()
            Next


        Catch ex As Exception
            MsgBox(ex.Message)
            ' Only this handler closes a reader left open by an error, which stops the next
            ' ExecuteReader on cnt from failing.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
        End Try
    End Sub
    Private Sub txtroomname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtroomname.TextChanged
        ' Runs only in name-filter mode. The text box is hidden otherwise, but it keeps its last
        ' text for F5.
        If RadioButton1.Checked = True Then
            Try
                Dim i As Integer
                Me.DataGridView1.Rows.Clear()
                cmd = New OleDbCommand("select roomidno,roomname,roomtype,taxname,rentamt,netame,roomremarks,booked from roomname where roomname like ? order by roomname asc", cnt)
                ' The text is wrapped in % wildcards, so typing "10" matches both "A101" and
                ' "210". An empty box gives "%%", which lists every room with a non-null name.
                cmd.Parameters.AddWithValue("?", "%" & txtroomname.Text & "%")
                reader = cmd.ExecuteReader()
                While reader.Read
                    DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7))
                End While
                reader.Close()

                For i = 0 To DataGridView1.Rows.Count - 1
                    cmd = New OleDbCommand("select booked from roomname where roomname=?", cnt)
                    cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(1).Value)
                    reader = cmd.ExecuteReader()
                    While reader.Read
                        If reader(0) = 1 Then
                            DataGridView1.Rows(i).Cells(7).Value = "Y"
                        Else
                            DataGridView1.Rows(i).Cells(7).Value = "N"
                        End If
                    End While
                    reader.Close()
                Next

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

    End Sub
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked = True Then
            txtroomname.Show()
            txtroomname.Select()
        Else
            txtroomname.Hide()
        End If
    End Sub
    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' The booking panel is refreshed on every cell click. KeyUp below does the same for
        ' keyboard moves, so arrow-key navigation also updates it.
        patientinfoshow()
    End Sub

    Public Sub patientinfoshow()
        ' Resets every label first, so a room that is not booked, or a failed lookup, shows dashes
        ' instead of the previous patient.
        lblpatient.Text = "-"
        lbladdress.Text = "-"
        lblmobile.Text = "-"
        lblrelativename.Text = "-"
        lblgender.Text = "-"
        lbldob.Text = "-"
        lblregno.Text = "-"
        lbladmittdate.Text = "-"
        lblbedallno.Text = "-"
        ' Relies on the "Y"/"N" flag written into column 7 by the grid loaders.
        If DataGridView1.CurrentRow.Cells(7).Value = "Y" Then
            Try
                Dim ds As New DataSet
                ' This local cmd is a command builder, not the shared OleDbCommand field, which it
                ' hides inside this method. Fill only reads.
                Dim cmd As OleDbCommandBuilder
                Dim da As OleDbDataAdapter
                Dim syntax As String = "select patientname,add,mob,nameofrel,sex,dateofbirth,regnumber,dateadmitt,ipdno from roombooking where nameofroom=?"
                da = New OleDbDataAdapter(syntax, cnt)
                ' Matches roombooking.nameofroom against the grid's room name, not its room id.
                da.SelectCommand.Parameters.AddWithValue("?", DataGridView1.CurrentRow.Cells(1).Value)
                cmd = New OleDbCommandBuilder(da)
                da.Fill(ds, "registration")
                ' Only the first matching booking is shown. If nothing matches, Rows(0) throws and
                ' the message box shows the error while the labels stay "-".
                lblpatient.Text = ds.Tables(0).Rows(0)(0)
                lbladdress.Text = ds.Tables(0).Rows(0)(1)
                lblmobile.Text = ds.Tables(0).Rows(0)(2)
                lblrelativename.Text = ds.Tables(0).Rows(0)(3)
                lblgender.Text = ds.Tables(0).Rows(0)(4)
                lbldob.Text = ds.Tables(0).Rows(0)(5)
                lblregno.Text = ds.Tables(0).Rows(0)(6)
                lbladmittdate.Text = ds.Tables(0).Rows(0)(7)
                lblbedallno.Text = ds.Tables(0).Rows(0)(8)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try


        End If
    End Sub
 
    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DataGridView1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        ' F3 opens Roomname empty for a new room, with the status combo locked.
        If e.KeyCode = Keys.F3 Then
            ' As an owned form, Roomname stays in front of this form and is minimized and closed
            ' along with it.
            Me.AddOwnedForm(Roomname)
            Roomname.Show()
            Roomname.cmbroomstatus.Enabled = False
        End If
        If e.KeyCode = Keys.F4 Then
            If DataGridView1.CurrentRow Is Nothing Then Exit Sub
            Me.AddOwnedForm(Roomname)
            Roomname.Show()
            ' F4 copies the current row's eight cells into Roomname in column order.
            ' Convert.ToString turns a null cell into an empty string.
            Roomname.txtroomidno.Text = Convert.ToString(DataGridView1.CurrentRow.Cells(0).Value)
            Roomname.txtroomname.Text = Convert.ToString(DataGridView1.CurrentRow.Cells(1).Value)
            Roomname.cmbroomtype.Text = Convert.ToString(DataGridView1.CurrentRow.Cells(2).Value)
            Roomname.cmbtaxname.Text = Convert.ToString(DataGridView1.CurrentRow.Cells(3).Value)
            Roomname.txtrentamt.Text = Convert.ToString(DataGridView1.CurrentRow.Cells(4).Value)
            Roomname.txtnetamt.Text = Convert.ToString(DataGridView1.CurrentRow.Cells(5).Value)
            Roomname.txtremarks.Text = Convert.ToString(DataGridView1.CurrentRow.Cells(6).Value)
            Roomname.cmbroomstatus.Text = Convert.ToString(DataGridView1.CurrentRow.Cells(7).Value)
            ' Edit mode shows the delete and edit buttons and hides the done button.
            Roomname.btndeleteromm.Show()
            Roomname.btneditroom.Show()
            Roomname.btndoneroom.Hide()
            Roomname.txtroomname.Select()
        End If
        If e.KeyCode = Keys.F5 Then
            Try
                Dim i As Integer
                Me.DataGridView1.Rows.Clear()
                cmd = New OleDbCommand("select roomidno,roomname,roomtype,taxname,rentamt,netame,roomremarks,booked from roomname where roomname like ? order by roomname asc", cnt)
                ' F5 always reapplies the room-name filter from txtroomname, even in room-type
                ' mode. An empty box reloads every room.
                cmd.Parameters.AddWithValue("?", "%" & txtroomname.Text & "%")
                reader = cmd.ExecuteReader()
                While reader.Read
                    DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7))
                End While
                reader.Close()

                For i = 0 To DataGridView1.Rows.Count - 1
                    cmd = New OleDbCommand("select booked from roomname where roomname=?", cnt)
                    cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(1).Value)
                    reader = cmd.ExecuteReader()
                    While reader.Read
                        If reader(0) = 1 Then
                            DataGridView1.Rows(i).Cells(7).Value = "Y"
                        Else
                            DataGridView1.Rows(i).Cells(7).Value = "N"
                        End If
                    End While
                    reader.Close()
                Next

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
        If e.KeyCode = Keys.Delete Then
            ' Deletes only after the user answers Yes. The grid is not reloaded, so the deleted
            ' row stays visible until the next F5 or filter change.
            If MsgBox("S U C C E S S - D E L E T E", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Try
                    cmd = New OleDbCommand("delete from roomname where roomidno=?", cnt)
                    ' The room is deleted by its id in column 0 of the current row.
                    cmd.Parameters.AddWithValue("?", DataGridView1.CurrentRow.Cells(0).Value)
                    cmd.ExecuteNonQuery()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
        End If
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ' Room-type mode also shows the group-rate box and the button that applies it.
        If RadioButton2.Checked = True Then
            txtroomtype.Show()
            txtgrouprate.Show()
            Button1.Show()
            txtroomtype.Select()
        Else
            txtroomtype.Hide()
            txtgrouprate.Hide()
            Button1.Hide()
        End If
    End Sub

    Private Sub txtroomtype_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtroomtype.TextChanged
        ' Runs only in room-type mode, with the same two-pass load as the name filter.
        If RadioButton2.Checked = True Then
            Try
                Dim i As Integer
                Me.DataGridView1.Rows.Clear()
                ' The match is by room type with wildcards, but the rows stay sorted by room name.
                cmd = New OleDbCommand("select roomidno,roomname,roomtype,taxname,rentamt,netame,roomremarks,booked from roomname where roomtype like ? order by roomname asc", cnt)
                cmd.Parameters.AddWithValue("?", "%" & txtroomtype.Text & "%")
                reader = cmd.ExecuteReader()
                While reader.Read
                    DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7))
                End While
                reader.Close()


                For i = 0 To DataGridView1.Rows.Count - 1
                    cmd = New OleDbCommand("select booked from roomname where roomname=?", cnt)
                    cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(1).Value)
                    reader = cmd.ExecuteReader()
                    While reader.Read
                        If reader(0) = 1 Then
                            DataGridView1.Rows(i).Cells(7).Value = "Y"
                        Else
                            DataGridView1.Rows(i).Cells(7).Value = "N"
                        End If
                    End While
                    reader.Close()
                Next


            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub DataGridView1_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyUp
        patientinfoshow()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' OleDb parameters are bound by position, so the three AddWithValue calls must stay in
            ' the order of the question marks.
            cmd = New OleDbCommand("update roomname set rentamt=?,netame=? where roomtype=?", cnt)
            ' One rate sets both rentamt and netame. For type "Deluxe" and rate 1500, every Deluxe
            ' room gets 1500 in both columns.
            cmd.Parameters.AddWithValue("?", txtgrouprate.Text)
            cmd.Parameters.AddWithValue("?", txtgrouprate.Text)
            ' This update matches the room type exactly, unlike the LIKE filter, so a partial type
            ' typed to filter the grid updates no rows.
            cmd.Parameters.AddWithValue("?", txtroomtype.Text)
            cmd.ExecuteNonQuery()
            ' The success message appears even when no row matched, because the affected-row count
            ' is not checked. The grid keeps showing the old amounts until it is reloaded.
            MsgBox("<-- Success -->")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
