' Switches the sample entry form between new-entry and edit mode, lists the day's saved entries
' and loads a chosen entry back into the form. All queries run through the shared connection
' object. Each one replaces connection.cmd and connection.reader, and the code closes each reader
' before it builds the next command. Checking CheckBox10 fills the list grid, and a click or key
' release in that grid calls samplebillshow, which loads the header, detail rows, bill number and
' registration ages for the selected id. Button3 clears the form and takes the next id and
' registration numbers from the table maxima.
Imports System.Data.OleDb
Imports System.IO.File
Imports System.Data.SqlClient
Partial Public Class sampleentry
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' samplebillshow fills txtconsl, lblusermake, txttokenno, Label53 and txtmanualregno from
    ''' saved records, and Button3 resets cmbregnoday and cmbotherpaytype when a new entry starts.
    ''' </summary>
    Friend WithEvents txtconsl As System.Windows.Forms.TextBox
    Friend WithEvents lblusermake As System.Windows.Forms.Label
    Friend WithEvents txttokenno As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents txtmanualregno As System.Windows.Forms.TextBox
    Friend WithEvents cmbregnoday As System.Windows.Forms.ComboBox
    Friend WithEvents cmbotherpaytype As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Checked puts the form in edit mode, with update, delete and the list grid showing; unchecked
    ''' goes back to save-only entry mode.
    ''' </summary>
    Private Sub CheckBox10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox10.CheckedChanged
        If CheckBox10.Checked = True Then

            btnsave.Hide()
            btnupdate.Show()
            btndel.Show()
            DataGridView2showsamplentry.Show()
            ' Clearing first stops a second check from adding the same rows again.
            DataGridView2showsamplentry.Rows.Clear()

            DataGridView1testname.Hide()
            Button3.Show()
            ' OleDb binds "?" placeholders in the order they are added, and both get the same day
            ' here, so the range spans only that one date.
            connection.cmd = New OleDbCommand("select idno,receivedate,patientregno,paitentname from sampleentry where receivedate between ? and ? order by idno asc", connection.cnt)
            connection.cmd.Parameters.Add("?", OleDbType.Date).Value = homepage.DATETIMEPIKER1today.Value.Date
            connection.cmd.Parameters.Add("?", OleDbType.Date).Value = homepage.DATETIMEPIKER1today.Value.Date
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read

                ' Columns follow the select order. samplebillshow reads Cells(0) as idno and
                ' Cells(2) as patientregno, so this order must not change.
                Me.DataGridView2showsamplentry.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3))
            End While
            connection.reader.Close()
            ' Returning here skips the hide and show steps below, which belong only to the
            ' unchecked case.
            Exit Sub
        End If
        DataGridView2showsamplentry.Hide()

        Button3.Hide()
        btnsave.Show()
        btnupdate.Hide()
        btndel.Hide()
    End Sub

    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Resets the form for a new entry, with amounts at zero and the other payment type back to
        ' "Bank".
        CheckBox8.Checked = False
        txttotalamt.Text = 0
        txtdisper.Text = 0
        txtdisamt.Text = 0
        txtnetamt.Text = 0
        txtpaidamt.Text = 0
        txtdue.Text = 0
        txtcashpay.Text = 0
        txtotherpay.Text = 0
        txtdiscountdramt.Text = 0
        txtdiscountdrper.Text = 0
        cmbotherpaytype.Text = "Bank"
        btnsave.Show()
        btnupdate.Hide()
        btndel.Hide()

        DateTimePicker2.Enabled = False
        CheckBox5.Checked = False
        cmbpatient.Text = " "
        txttotalamt.Text = 0
        txtage.Text = 0
        cmbyear.Text = " "
        txtyearmonthday.Text = "0 Y ,0 M, 0 D"
        txtmob.Text = 0
        txtnic.Text = 0
        txtaddress.Text = " "
        txttotalamt.Text = 0
        txtdisper.Text = 0
        txtdisamt.Text = 0
        txtnetamt.Text = 0
        txtpaidamt.Text = 0
        txtdue.Text = 0
        txtcashpay.Text = 0
        txtotherpay.Text = 0
        txtdiscountdramt.Text = 0
        txtdiscountdrper.Text = 0
        cmbotherpaytype.Text = "Bank"
        DataGridView1username.Rows.Clear()
        DATETIMEPIKER1testbooking.Select()
        ' This local increment is overwritten below by max(idno)+1, because an aggregate query
        ' always returns one row.
        txtidno.Text = Val(txtidno.Text) + 1
        ' The token number is only incremented locally and is never checked against the table.
        txttokenno.Text = Val(txttokenno.Text) + 1
        Try
            If chkautoregno.Checked = True Then
                ' Takes the highest stored registration number plus one, so a maximum of 41 gives
                ' 42 in both cmbregno and cmbregnoday. An empty table returns DBNull, which starts
                ' numbering at 1.
                connection.cmd = New OleDbCommand("select max(patientregno)+1 from sampleentry", connection.cnt)
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read
                    If IsDBNull(connection.reader(0)) Then
                        cmbregno.Text = 1
                        cmbregnoday.Text = 1
                    Else
                        cmbregno.Text = connection.reader(0)
                        cmbregnoday.Text = connection.reader(0)
                    End If
                End While
                connection.reader.Close()
            End If
        Catch ex As Exception
            ' A failed registration lookup only shows a message, and the id lookup below still
            ' runs.
            MsgBox(ex.Message)
        End Try



        ' A highest idno of 120 gives 121, and an empty table gives 1.
        connection.cmd = New OleDbCommand("select max(idno)+1 from sampleentry", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        While connection.reader.Read
            If IsDBNull(connection.reader(0)) Then

                txtidno.Text = 1
            Else
                txtidno.Text = connection.reader(0)
            End If
        End While
        connection.reader.Close()
    End Sub

    Private Sub DataGridView2showsamplentry_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2showsamplentry.CellClick
        samplebillshow()
    End Sub
    ''' <summary>
    ''' Does anything only in edit mode. The guard skips the call when no row is selected or the
    ''' selected row has no id, such as the grid's blank new row.
    ''' </summary>
    Sub samplebillshow()
        If CheckBox10.Checked = True Then
            If DataGridView2showsamplentry.CurrentRow Is Nothing OrElse DataGridView2showsamplentry.CurrentRow.Cells(0).Value Is Nothing Then
                Exit Sub
            End If
            btnupdate.Show()
            btndel.Show()
            btnsave.Hide()
            ' Payment fields start at zero and stay that way if no sampleentry row matches the id.
            txtpaidamt.Text = 0
            txtcashpay.Text = 0
            txtotherpay.Text = 0
            cmbotherpaytype.Text = 0
            DataGridView1username.Rows.Clear()

            ' Fields are read by column position, so every index below depends on the table's
            ' column order. Positions 23 to 25, 28 and 29 are not read.
            connection.cmd = New OleDbCommand("select * from sampleentry where idno=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", DataGridView2showsamplentry.CurrentRow.Cells(0).Value)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                txtidno.Text = connection.reader(0)
                DATETIMEPIKER1testbooking.Text = connection.reader(1)

                cmbpatient.Text = connection.reader(2)
                ' Label53 keeps a copy of the registration value as it was loaded.
                Label53.Text = connection.reader(2)
                txtage.Text = connection.reader(3)
                cmbyear.Text = connection.reader(4)
                cmbgender.Text = connection.reader(5)
                txtmob.Text = connection.reader(6)
                txtnic.Text = connection.reader(7)
                txtaddress.Text = connection.reader(8)
                cmbdoctor.Text = connection.reader(9)
                cmbperson.Text = connection.reader(10)
                txttotalamt.Text = connection.reader(11)
                txtdisper.Text = connection.reader(12)
                txtdisamt.Text = connection.reader(13)
                txtnetamt.Text = connection.reader(14)
                txtpaidamt.Text = connection.reader(15)
                txtdue.Text = connection.reader(16)
                DateTimePicker1.Text = connection.reader(17)

                cmbregno.Text = connection.reader(18)
                txtmanualregno.Text = connection.reader(19)
                txtcashpay.Text = connection.reader(20)
                txtotherpay.Text = connection.reader(21)
                cmbotherpaytype.Text = connection.reader(22)

                txtdiscountdrper.Text = connection.reader(30)
                txtdiscountdramt.Text = connection.reader(31)
                txttokenno.Text = connection.reader(26)
                lblusermake.Text = connection.reader(27)

            End While
            connection.reader.Close()


            connection.cmd = New OleDbCommand("select * from sampledetails where idno=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", DataGridView2showsamplentry.CurrentRow.Cells(0).Value)
            connection.reader = connection.cmd.ExecuteReader

            While connection.reader.Read
                ' Each detail row starts with an "EDIT" marker column. Column 8 is written as 0
                ' rather than the stored value.
                Me.DataGridView1username.Rows.Add("EDIT", connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7), 0, connection.reader(9), connection.reader(10), connection.reader(11), connection.reader(12), connection.reader(13))
            End While
            connection.reader.Close()
            ' When an entry has several detail rows, the last row read decides txtregmaxbillno.
            connection.cmd = New OleDbCommand("select regbillno from sampledetails where idno=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", DataGridView2showsamplentry.CurrentRow.Cells(0).Value)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read

                txtregmaxbillno.Text = connection.reader(0)
            End While
            connection.reader.Close()
            ' Looks the patient up by the grid's patientregno cell and builds the age text, so
            ' stored values 34, 2 and 5 become "34 Y ,2 M ,5 D".
            connection.cmd = New OleDbCommand("select age,agemonth,ageday,consltant from registration where regid=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", DataGridView2showsamplentry.CurrentRow.Cells(2).Value)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read

                txtyearmonthday.Text = connection.reader(0) & " Y ," & connection.reader(1) & " M ," & connection.reader(2) & " D"
                txtconsl.Text = connection.reader(3)
            End While
            connection.reader.Close()
        End If
    End Sub

    Private Sub DataGridView2showsamplentry_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2showsamplentry.CellContentClick

    End Sub

    ''' <summary>
    ''' Reloading on key release means moving through the list with the arrow keys also updates the
    ''' form.
    ''' </summary>
    Private Sub DataGridView2showsamplentry_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView2showsamplentry.KeyUp
        samplebillshow()
    End Sub

    Private Sub cmbpatientfindtype_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbpatientfindtype.SelectedIndexChanged
        ' Changing the search type moves focus straight to the registration number box.
        cmbregno.Select()
    End Sub

    Private Sub cmbperson_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbperson.KeyDown
        ' F3 opens ladzerentery as a form owned by this one, with its group set to PERSON so a new
        ' person can be added.
        If e.KeyCode = Keys.F3 Then
            Me.AddOwnedForm(ladzerentery)

            ladzerentery.Show()
            ladzerentery.cmbgroup.Text = "PERSON"

        End If
        If e.KeyCode = Keys.F5 Then
            Try
                ' F5 clears the list and refills it, first with account names in the PERSON group
                ' and then with the second column of personname, so pressing it again does not add
                ' duplicates.
                cmbperson.Items.Clear()
                connection.cmd = New OleDbCommand("select accname from accountnameentry where accgroup='PERSON'", connection.cnt)
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read
                    cmbperson.Items.Add(connection.reader(0))
                End While
                connection.reader.Close()
                connection.cmd = New OleDbCommand("select * from personname", connection.cnt)
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read
                    cmbperson.Items.Add(connection.reader(1))
                End While
                connection.reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub cmbperson_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbperson.SelectedIndexChanged

    End Sub
End Class
