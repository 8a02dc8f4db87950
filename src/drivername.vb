' Maintains the drivername table of an OLE DB database through three groups of controls: new-entry
' fields, edit fields and a delete combo. On load, it fills the grid and the name and van combos
' from the table and proposes the next driver id. Insert, update and delete each ask for a Yes/No
' confirmation, then run a parameterized command on the shared connection cnt and refresh the grid
' and combos. Every query goes through the shared cmd and reader, and cnt must already be open,
' because ExecuteReader and ExecuteNonQuery fail on a closed OleDbConnection. Enter in most fields
' moves focus forward like Tab.
Imports System.Data.OleDb
Public Class drivername
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub txtidno_KeyDown(sender As Object, e As KeyEventArgs) Handles txtdriveridno.KeyDown
        ' SendKeys.Send("{tab}") simulates a Tab keystroke, so Enter moves focus to the next
        ' control in tab order; the same pattern repeats in the KeyDown handlers below.
        If (e.KeyCode = Keys.Enter) Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtidno_TextChanged(sender As Object, e As EventArgs) Handles txtdriveridno.TextChanged

    End Sub

    Private Sub txtpersonname_KeyDown(sender As Object, e As KeyEventArgs) Handles txtdrivername.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtpersonname_TextChanged(sender As Object, e As EventArgs) Handles txtdrivername.TextChanged

    End Sub

    Private Sub txtqualification_KeyDown(sender As Object, e As KeyEventArgs) Handles txtaddres1.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtqualification_TextChanged(sender As Object, e As EventArgs) Handles txtaddres1.TextChanged

    End Sub

    Private Sub txttypeof_KeyDown(sender As Object, e As KeyEventArgs) Handles txtdlno.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txttypeof_TextChanged(sender As Object, e As EventArgs) Handles txtdlno.TextChanged

    End Sub

    Private Sub DateTimePicker1_KeyDown(sender As Object, e As KeyEventArgs)
        If (e.KeyCode = Keys.Enter) Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub DateTimePicker2_KeyDown(sender As Object, e As KeyEventArgs)
        If (e.KeyCode = Keys.Enter) Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub DateTimePicker2_ValueChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub txtaddress_KeyDown(sender As Object, e As KeyEventArgs) Handles txtremarks.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtaddress_TextChanged(sender As Object, e As EventArgs) Handles txtremarks.TextChanged

    End Sub

    Private Sub txtmob1_KeyDown(sender As Object, e As KeyEventArgs) Handles txtmob1.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtmob1_TextChanged(sender As Object, e As EventArgs) Handles txtmob1.TextChanged

    End Sub

    Private Sub txtmob2_KeyDown(sender As Object, e As KeyEventArgs) Handles txtmob2.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtmob2_TextChanged(sender As Object, e As EventArgs) Handles txtmob2.TextChanged

    End Sub

    Private Sub drivername_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The grid is filled before the combos, so the list of drivers shows even if the combo
        ' query below fails.
        gridfill()

        'combo box select driver
        cmbdrivername.Select()
        Try
            ' The combos are cleared first because this routine also runs again after each insert,
            ' and without clearing, every reload would add each name and van a second time.
            cmbdrivername.Items.Clear()
            cmbdriverdelete.Items.Clear()
            txtvanname.Items.Clear()
            cmbvanedit.Items.Clear()
            ' Columns are read by position: 0 is driverid, 1 is drivername and 9 is usevan,
            ' matching the order used by the insert and update statements.
            cmd = New OleDbCommand("select * from drivername", cnt)
            reader = cmd.ExecuteReader
            While reader.Read = True
                cmbdrivername.Items.Add(reader(1))
                cmbdriverdelete.Items.Add(reader(1))
                txtvanname.Items.Add(reader(9))
                cmbvanedit.Items.Add(reader(9))
                ' These three assignments repeat for every row, so after the loop they hold the
                ' values of the last row returned; with an empty table the loop never runs and
                ' they keep their previous text.
                txtdriveriidedit.Text = reader(0)
                cmbvanedit.Text = reader(9)
                txtvanname.Text = reader(9)
            End While
            reader.Close()
        Catch ex As Exception
            reader.Close()
            MsgBox(ex.Message)
        End Try

        'text box selecting by id no
        txtdriveridno.Select()
        Try
            ' The proposed id is one above the largest stored id, e.g. ids 1, 2 and 7 give 8.
            cmd = New OleDbCommand("select max(driverid)+1 from drivername", cnt)
            reader = cmd.ExecuteReader
            While reader.Read = True
                ' On an empty table MAX returns NULL, which surfaces as DBNull, so numbering
                ' starts at 1 instead of failing on the addition.
                If IsDBNull(reader(0)) = True Then
                    txtdriveridno.Text = 1
                Else
                    txtdriveridno.Text = reader(0)
                End If

            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Focus ends on the name field, since the id has already been filled in.
        txtdrivername.Select()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        gridfill()
        Dim result As Integer
        ' MsgBox returns the button pressed; only Yes performs the insert, and No leaves
        ' everything unchanged.
        result = MsgBox("S U C C E S S - E N T R Y", vbInformation + vbYesNo)
        Select Case result
            Case vbYes


                Try
                    ' OLE DB matches ? placeholders by position, not by the names given to
                    ' AddWithValue, and the statement has no column list, so the ten parameters
                    ' must follow the table's column order exactly.
                    cmd = New OleDbCommand("insert into drivername values(?,?,?,?,?,?,?,?,?,? )", cnt)
                    ' If the id box holds non-numeric text, CDbl throws, the Catch shows the
                    ' message, and nothing is inserted.
                    cmd.Parameters.AddWithValue("@driverid", CDbl(txtdriveridno.Text))
                    cmd.Parameters.AddWithValue("@drivername", txtdrivername.Text)
                    cmd.Parameters.AddWithValue("@address1", txtaddres1.Text)
                    cmd.Parameters.AddWithValue("@dlno", txtdlno.Text)
                    ' Dates are stored as text with a two-digit day, the current culture's
                    ' abbreviated month name and a four-digit year, the same format the edit
                    ' button writes.
                    cmd.Parameters.AddWithValue("@issuedate", DateTimePicker1essu.Value.ToString("dd-MMM-yyyy"))
                    cmd.Parameters.AddWithValue("@expirydate", DateTimePicker2exp.Value.ToString("dd-MMM-yyyy"))
                    cmd.Parameters.AddWithValue("@remarks", txtremarks.Text)
                    cmd.Parameters.AddWithValue("@mob1", txtmob1.Text)
                    cmd.Parameters.AddWithValue("@mob2", txtmob2.Text)
                    cmd.Parameters.AddWithValue("@usevan", txtvanname.Text)
                    cmd.ExecuteNonQuery() 'command execute

                    ' After a successful insert the form is reset: name and address become empty,
                    ' and the licence, remarks and phone boxes become "0".
                    txtdrivername.Text = ""
                    txtaddres1.Text = ""
                    txtdlno.Text = "0"
                    txtremarks.Text = "0"
                    txtmob1.Text = "0"
                    txtmob2.Text = "0"
                    ' The id advances locally, e.g. 8 becomes 9; the reload below then recomputes
                    ' max+1 from the table, which yields the same 9 after this insert.
                    txtdriveridno.Text = CDbl(txtdriveridno.Text) + 1
                    ' The reload overwrites the edit id and van with the last row's values, so the
                    ' current edit selection is saved here and restored right after it.
                    Dim editid As String = txtdriveriidedit.Text
                    Dim editvan As String = cmbvanedit.Text
                    drivername_Load(sender, e)
                    txtdriveriidedit.Text = editid
                    cmbvanedit.Text = editvan
                    gridfill()
                    txtdriveridno.Focus()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
        End Select
    End Sub

    Private Sub cmbdrivername_KeyDown(sender As Object, e As KeyEventArgs) Handles cmbdrivername.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    ''' <summary>
    ''' Selecting a name loads that driver's full record into the edit fields.
    ''' </summary>
    Private Sub cmbdrivername_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbdrivername.SelectedIndexChanged
        gridfill()
        Try
            ' Rows are matched by name, not id; if several drivers share a name, the loop leaves
            ' the edit fields holding the last matching row.
            cmd = New OleDbCommand("select * from drivername where drivername=?", cnt)
            cmd.Parameters.AddWithValue("@drivername", cmbdrivername.Text)
            reader = cmd.ExecuteReader
            While reader.Read = True
                txtdriveriidedit.Text = reader(0)
                txtdrivernameedit.Text = reader(1)
                txtaddressedit.Text = reader(2)
                txtdlnoedit.Text = reader(3)
                ' The stored date text is assigned to the picker's Text, so it must be in a form
                ' the picker can parse.
                datetime1dateissueedit.Text = (reader(4))
                datetime2dateexpiryedit.Text = (reader(5))
                txtremarksedit.Text = reader(6)
                txtmob1edit.Text = reader(7)
                txtmob2edit.Text = reader(8)
                cmbvanedit.Text = (reader(9))
            End While
            reader.Close()
        Catch ex As Exception
            reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the grid from scratch on each call, showing only driverid and drivername per row;
    ''' the grid needs at least two columns for each two-value row to be added.
    ''' </summary>
    Public Sub gridfill()
        DataGridView1drivername.Rows.Clear()
        cmd = New OleDbCommand("select * from drivername", cnt)
        reader = cmd.ExecuteReader
        Dim row1 As Object()

        While reader.Read = True
            Dim rows As DataGridViewRowCollection = DataGridView1drivername.Rows()
            ' A new two-element array is built per row because Rows.Add copies the values into new
            ' cells.
            row1 = New Object() {reader(0), reader(1)}
            rows.Add(row1)
        End While
        reader.Close()
    End Sub

    Private Sub btnedit_Click(sender As Object, e As EventArgs) Handles btnedit.Click
        Dim result As Integer
        result = MsgBox("S U C C E S S - E N T R Y", vbInformation + vbYesNo)
        Select Case result
            Case vbYes
                Try
                    ' The placeholders are positional, so the ten AddWithValue calls below must
                    ' follow this order, with driverid last for the WHERE clause.
                    cmd = New OleDbCommand("update drivername set drivername=?,address1=?,dlno=?,issuedate=?,expirydate=?,remarks=?,mob1=?,mob2=?,usevan=? where driverid=?", cnt)
                    cmd.Parameters.AddWithValue("@drivername", txtdrivernameedit.Text)
                    cmd.Parameters.AddWithValue("@address1", txtaddressedit.Text)
                    cmd.Parameters.AddWithValue("@dlno", txtdlnoedit.Text)
                    cmd.Parameters.AddWithValue("@issuedate", datetime1dateissueedit.Value.ToString("dd-MMM-yyyy"))
                    cmd.Parameters.AddWithValue("@expirydate", datetime2dateexpiryedit.Value.ToString("dd-MMM-yyyy"))
                    cmd.Parameters.AddWithValue("@remarks", txtremarksedit.Text)
                    cmd.Parameters.AddWithValue("@mob1", txtmob1edit.Text)
                    cmd.Parameters.AddWithValue("@mob2", txtmob2edit.Text)
                    cmd.Parameters.AddWithValue("@usevan", cmbvanedit.Text)
                    ' The row to change is chosen by the id in the edit id box, so editing the
                    ' name in the edit fields renames that same record instead of creating a new
                    ' one.
                    cmd.Parameters.AddWithValue("@driverid", CDbl(txtdriveriidedit.Text))
                    cmd.ExecuteNonQuery() 'command execute
                    ' The name list is patched in place instead of reloaded: the old name shown in
                    ' the combo is removed and the edited name is added at the end.
                    cmbdrivername.Items.Remove(cmbdrivername.Text)
                    cmbdrivername.Items.Add(txtdrivernameedit.Text)
                    gridfill()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
        End Select
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Dim result As Integer
        ' As with insert, only the Yes button lets the delete run.
        result = MsgBox("S U C C E S S - E N T R Y", vbInformation + vbYesNo)
        Select Case result
            Case vbYes

                Try
                    ' The delete matches by name, so it removes every row whose drivername equals
                    ' the chosen text, not just one record.
                    cmd = New OleDbCommand("delete from drivername where drivername=?", cnt)
                    cmd.Parameters.AddWithValue("@drivername", cmbdriverdelete.Text)
                    cmd.ExecuteNonQuery() 'command execute
                    ' Only the selection combo is updated here; the grid is rebuilt from the table
                    ' right after.
                    cmbdrivername.Items.Remove(cmbdriverdelete.Text)
                    gridfill()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
        End Select
    End Sub

    Private Sub DateTimePicker1essu_KeyDown(sender As Object, e As KeyEventArgs) Handles DateTimePicker1essu.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub DateTimePicker1essu_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1essu.ValueChanged

    End Sub

    Private Sub DateTimePicker2exp_KeyDown(sender As Object, e As KeyEventArgs) Handles DateTimePicker2exp.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub DateTimePicker2exp_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker2exp.ValueChanged

    End Sub

    Private Sub txtvanname_KeyDown(sender As Object, e As KeyEventArgs) Handles txtvanname.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtvanname_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtvanname.SelectedIndexChanged

    End Sub

    Private Sub Button1_KeyDown(sender As Object, e As KeyEventArgs) Handles Button1.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtdriveriidedit_KeyDown(sender As Object, e As KeyEventArgs) Handles txtdriveriidedit.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtdriveriidedit_TextChanged(sender As Object, e As EventArgs) Handles txtdriveriidedit.TextChanged

    End Sub

    Private Sub txtdrivernameedit_KeyDown(sender As Object, e As KeyEventArgs) Handles txtdrivernameedit.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtdrivernameedit_TextChanged(sender As Object, e As EventArgs) Handles txtdrivernameedit.TextChanged

    End Sub

    Private Sub txtaddressedit_KeyDown(sender As Object, e As KeyEventArgs) Handles txtaddressedit.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtaddressedit_TextChanged(sender As Object, e As EventArgs) Handles txtaddressedit.TextChanged

    End Sub

    Private Sub txtdlnoedit_KeyDown(sender As Object, e As KeyEventArgs) Handles txtdlnoedit.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtdlnoedit_TextChanged(sender As Object, e As EventArgs) Handles txtdlnoedit.TextChanged

    End Sub

    Private Sub datetime1dateissueedit_KeyDown(sender As Object, e As KeyEventArgs) Handles datetime1dateissueedit.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub datetime1dateissueedit_ValueChanged(sender As Object, e As EventArgs) Handles datetime1dateissueedit.ValueChanged

    End Sub

    Private Sub datetime2dateexpiryedit_KeyDown(sender As Object, e As KeyEventArgs) Handles datetime2dateexpiryedit.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub datetime2dateexpiryedit_ValueChanged(sender As Object, e As EventArgs) Handles datetime2dateexpiryedit.ValueChanged

    End Sub

    Private Sub txtremarksedit_KeyDown(sender As Object, e As KeyEventArgs) Handles txtremarksedit.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtremarksedit_TextChanged(sender As Object, e As EventArgs) Handles txtremarksedit.TextChanged

    End Sub

    Private Sub txtmob1edit_KeyDown(sender As Object, e As KeyEventArgs) Handles txtmob1edit.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtmob1edit_TextChanged(sender As Object, e As EventArgs) Handles txtmob1edit.TextChanged

    End Sub

    Private Sub txtmob2edit_KeyDown(sender As Object, e As KeyEventArgs) Handles txtmob2edit.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtmob2edit_TextChanged(sender As Object, e As EventArgs) Handles txtmob2edit.TextChanged

    End Sub

    Private Sub cmbvanedit_KeyDown(sender As Object, e As KeyEventArgs) Handles cmbvanedit.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub cmbvanedit_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbvanedit.SelectedIndexChanged

    End Sub

    Private Sub btnedit_KeyDown(sender As Object, e As KeyEventArgs) Handles btnedit.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    ''' <summary>
    ''' Cancel closes the form without saving, like Button2; any unsaved field values are discarded.
    ''' </summary>
    Private Sub btncancel_Click(sender As Object, e As EventArgs) Handles btncancel.Click
        Me.Close()
    End Sub
End Class
