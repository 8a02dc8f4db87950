' A lookup dialog that lists distinct patient records from the sampleentry table and hands the
' chosen one to another open form. On load it lists patients received on homepage's current date.
' Typing in any of the five search boxes reruns the query, filtered by that field with a
' contains-match over the range between homepage's two date pickers. Every query clears the grid
' and refills it through the shared cmd and reader, closing the reader before it returns. Enter
' copies the current row to sampleentry, or from the grid possibly only the name to
' realtimebillhospitalpatho, then closes; Escape closes and Down moves into the grid.
Imports System.Data.OleDb
Public Class samplepatientmanual

    ''' <summary>
    ''' Escape closes the dialog; the same rule is repeated in the box, button and group box
    ''' handlers so it works wherever focus sits.
    ''' </summary>
    Private Sub samplepatientmanual_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub samplepatientmanual_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Clearing first means the grid never stacks rows from an earlier fill.
        DataGridView1.Rows.Clear()
        ' Both ends of BETWEEN are the same picker value, so only samples whose receivedate falls
        ' on that one day are listed, unlike the wider range the search handlers use. The date is
        ' written month first between # signs, the Access literal form, so day 5 of month 3 is
        ' sent with 03 as the month. DISTINCT merges repeat samples only when all five columns
        ' match; a patient whose age differs between two entries shows twice.
        cmd = New OleDbCommand("select distinct paitentname,phone1,ageday,add1,geneder from sampleentry where receivedate between #" + homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") + "# and #" + homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") + "#", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            ' New Object(4) gives five slots, indexes 0 to 4, one per selected column in SELECT
            ' order; the grid's columns must follow that order, since the Enter handlers read
            ' cells 0 to 4 back as name, phone, age, address and gender.
            Dim add As Object() = New Object(4) {}
            add(0) = reader(0)
            add(1) = reader(1)
            add(2) = reader(2)
            add(3) = reader(3)
            add(4) = reader(4)
            DataGridView1.Rows.Add(add)
        End While
        ' Closing releases the shared reader so the next query on cnt can open its own.
        reader.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub txtpatientname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpatientname.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' A row count of zero means the current filter matched nothing and there is no current
            ' row to copy, so an alert owned by this dialog is shown and focus goes back to the
            ' box instead.
            If DataGridView1.Rows.Count = 0 Then
                Me.AddOwnedForm(massagealert)
                massagealert.Show()
                massagealert.lblalertname.Text = "Please Enter Patient Name"
                Me.txtpatientname.Select()
                Exit Sub
            End If
            ' The highlighted row is taken, not necessarily the first, so moving down into the
            ' grid changes which patient is copied. Cells 1 to 4 go through "" &, which turns a
            ' DBNull from the database into empty text in the target box.
            sampleentry.cmbpatient.Text = DataGridView1.CurrentRow.Cells(0).Value
            sampleentry.txtmob.Text = "" & DataGridView1.CurrentRow.Cells(1).Value
            sampleentry.txtage.Text = "" & DataGridView1.CurrentRow.Cells(2).Value
            sampleentry.txtaddress.Text = "" & DataGridView1.CurrentRow.Cells(3).Value
            sampleentry.cmbgender.Text = "" & DataGridView1.CurrentRow.Cells(4).Value
            ' Focus lands on sampleentry's address box before this dialog closes, so typing
            ' continues there.
            sampleentry.txtaddress.Select()
            Me.Close()
        End If
        ' Down hands focus to the grid so arrow keys choose a row; Enter there is handled by
        ' DataGridView1_KeyDown.
        If e.KeyCode = Keys.Down Then
            Me.DataGridView1.Select()
        End If
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Runs on each change of the box's text, so the query uses the text as it now stands, with the
    ''' key just typed or deleted.
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtpatientname.TextChanged
        ' Each keystroke clears the grid and runs one full query.
        DataGridView1.Rows.Clear()
        ' The ? is an OleDb positional placeholder, so the name @search plays no part in binding;
        ' only the order of added parameters matters. The range runs from
        ' homepage.DateTimePicker3to up to DATETIMEPIKER1today, both sent month first as in the
        ' load query.
        cmd = New OleDbCommand("select distinct paitentname,phone1,ageday,add1,geneder from sampleentry where paitentname like ? and receivedate between #" + homepage.DateTimePicker3to.Value.ToString("MM-dd-yyyy") + "# and #" + homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") + "#", cnt)
        ' Wrapping the text in % gives a contains-match: typing ra sends %ra% and lists any name
        ' with ra anywhere, while an empty box sends %% and lists every non-null name in the
        ' range. Through OleDb the % wildcard applies rather than the * used in Access's own query
        ' view.
        cmd.Parameters.AddWithValue("@search", "%" + txtpatientname.Text + "%")
        reader = cmd.ExecuteReader
        While reader.Read
            Dim add As Object() = New Object(4) {}
            add(0) = reader(0)
            add(1) = reader(1)
            add(2) = reader(2)
            add(3) = reader(3)
            add(4) = reader(4)
            DataGridView1.Rows.Add(add)
        End While
        reader.Close()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtpatientname.TextChanged

    End Sub

    ''' <summary>
    ''' Enter, Escape and Down behave as in the name box, with an alert worded for the mobile
    ''' number.
    ''' </summary>
    Private Sub txtmobileno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtmobileno.KeyDown
        If e.KeyCode = Keys.Enter Then
            If DataGridView1.Rows.Count = 0 Then
                Me.AddOwnedForm(massagealert)
                massagealert.Show()
                massagealert.lblalertname.Text = "Please Enter Patient Mobile No"
                Me.txtmobileno.Select()
                Exit Sub
            End If
            sampleentry.cmbpatient.Text = DataGridView1.CurrentRow.Cells(0).Value
            sampleentry.txtmob.Text = "" & DataGridView1.CurrentRow.Cells(1).Value
            sampleentry.txtage.Text = "" & DataGridView1.CurrentRow.Cells(2).Value
            sampleentry.txtaddress.Text = "" & DataGridView1.CurrentRow.Cells(3).Value
            sampleentry.cmbgender.Text = "" & DataGridView1.CurrentRow.Cells(4).Value
            sampleentry.txtaddress.Select()
            Me.Close()
        End If
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
        If e.KeyCode = Keys.Down Then
            Me.DataGridView1.Select()
        End If
    End Sub

    Private Sub TextBox2_KeyPress(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtmobileno.TextChanged
        DataGridView1.Rows.Clear()
        ' Same query shape as the name search but filtered on phone1; typing 98 lists every phone
        ' containing 98 anywhere, not only at the start.
        cmd = New OleDbCommand("select distinct paitentname,phone1,ageday,add1,geneder from sampleentry where phone1 like ? and receivedate between #" + homepage.DateTimePicker3to.Value.ToString("MM-dd-yyyy") + "# and #" + homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") + "#", cnt)
        cmd.Parameters.AddWithValue("@search", "%" + txtmobileno.Text + "%")
        reader = cmd.ExecuteReader
        While reader.Read
            Dim add As Object() = New Object(4) {}
            add(0) = reader(0)
            add(1) = reader(1)
            add(2) = reader(2)
            add(3) = reader(3)
            add(4) = reader(4)
            DataGridView1.Rows.Add(add)
        End While
        reader.Close()
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmobileno.TextChanged

    End Sub

    Private Sub txtage_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtage.KeyDown

        ' Enter, Escape and Down follow the same pattern as the other search boxes.
        If e.KeyCode = Keys.Enter Then
            If DataGridView1.Rows.Count = 0 Then
                Me.AddOwnedForm(massagealert)
                massagealert.Show()
                massagealert.lblalertname.Text = "Please Enter Patient Age"
                Me.txtpatientname.Select()
                Exit Sub
            End If
            sampleentry.cmbpatient.Text = DataGridView1.CurrentRow.Cells(0).Value
            sampleentry.txtmob.Text = "" & DataGridView1.CurrentRow.Cells(1).Value
            sampleentry.txtage.Text = "" & DataGridView1.CurrentRow.Cells(2).Value
            sampleentry.txtaddress.Text = "" & DataGridView1.CurrentRow.Cells(3).Value
            sampleentry.cmbgender.Text = "" & DataGridView1.CurrentRow.Cells(4).Value
            sampleentry.txtaddress.Select()
            Me.Close()
        End If
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
        If e.KeyCode = Keys.Down Then
            Me.DataGridView1.Select()
        End If
    End Sub

    Private Sub txtage_KeyPress(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtage.TextChanged
        DataGridView1.Rows.Clear()
        ' ageday is matched with LIKE, so typing 2 also lists ages such as 12 or 25, not only
        ' exactly 2.
        cmd = New OleDbCommand("select distinct paitentname,phone1,ageday,add1,geneder from sampleentry where ageday like ? and receivedate between #" + homepage.DateTimePicker3to.Value.ToString("MM-dd-yyyy") + "# and #" + homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") + "#", cnt)
        cmd.Parameters.AddWithValue("@search", "%" + txtage.Text + "%")
        reader = cmd.ExecuteReader
        While reader.Read
            Dim add As Object() = New Object(4) {}
            add(0) = reader(0)
            add(1) = reader(1)
            add(2) = reader(2)
            add(3) = reader(3)
            add(4) = reader(4)
            DataGridView1.Rows.Add(add)
        End While
        reader.Close()
    End Sub

    Private Sub txtage_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtage.TextChanged

    End Sub

    Private Sub txtaddress_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtaddress.KeyDown
        ' Same accept, close and move-down keys as the other boxes, with an address-specific
        ' alert.
        If e.KeyCode = Keys.Enter Then
            If DataGridView1.Rows.Count = 0 Then
                Me.AddOwnedForm(massagealert)
                massagealert.Show()
                massagealert.lblalertname.Text = "Please Enter Patient Address"
                Me.txtaddress.Select()
                Exit Sub
            End If
            sampleentry.cmbpatient.Text = DataGridView1.CurrentRow.Cells(0).Value
            sampleentry.txtmob.Text = "" & DataGridView1.CurrentRow.Cells(1).Value
            sampleentry.txtage.Text = "" & DataGridView1.CurrentRow.Cells(2).Value
            sampleentry.txtaddress.Text = "" & DataGridView1.CurrentRow.Cells(3).Value
            sampleentry.cmbgender.Text = "" & DataGridView1.CurrentRow.Cells(4).Value
            sampleentry.txtaddress.Select()
            Me.Close()
        End If
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
        If e.KeyCode = Keys.Down Then
            Me.DataGridView1.Select()
        End If
    End Sub

    Private Sub txtaddress_KeyPress(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtaddress.TextChanged
        DataGridView1.Rows.Clear()
        ' Contains-match on add1, so a partial street or area name is enough to find the patient.
        cmd = New OleDbCommand("select distinct paitentname,phone1,ageday,add1,geneder from sampleentry where add1 like ? and receivedate between #" + homepage.DateTimePicker3to.Value.ToString("MM-dd-yyyy") + "# and #" + homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") + "#", cnt)
        cmd.Parameters.AddWithValue("@search", "%" + txtaddress.Text + "%")
        reader = cmd.ExecuteReader
        While reader.Read
            Dim add As Object() = New Object(4) {}
            add(0) = reader(0)
            add(1) = reader(1)
            add(2) = reader(2)
            add(3) = reader(3)
            add(4) = reader(4)
            DataGridView1.Rows.Add(add)
        End While
        reader.Close()
    End Sub

    Private Sub txtaddress_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtaddress.TextChanged

    End Sub

    Private Sub txtgender_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtgender.KeyDown
        ' Same key handling as the other boxes, with a gender-specific alert.
        If e.KeyCode = Keys.Enter Then
            If DataGridView1.Rows.Count = 0 Then
                Me.AddOwnedForm(massagealert)
                massagealert.Show()
                massagealert.lblalertname.Text = "Please Enter Patient Gender"
                Me.txtgender.Select()
                Exit Sub
            End If
            sampleentry.cmbpatient.Text = DataGridView1.CurrentRow.Cells(0).Value
            sampleentry.txtmob.Text = "" & DataGridView1.CurrentRow.Cells(1).Value
            sampleentry.txtage.Text = "" & DataGridView1.CurrentRow.Cells(2).Value
            sampleentry.txtaddress.Text = "" & DataGridView1.CurrentRow.Cells(3).Value
            sampleentry.cmbgender.Text = "" & DataGridView1.CurrentRow.Cells(4).Value
            sampleentry.txtaddress.Select()
            Me.Close()
        End If
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
        If e.KeyCode = Keys.Down Then
            Me.DataGridView1.Select()
        End If
    End Sub

    Private Sub txtgender_KeyPress(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtgender.TextChanged
        DataGridView1.Rows.Clear()
        ' Contains-match on the gender column; a single letter matches every stored value
        ' containing it.
        cmd = New OleDbCommand("select distinct paitentname,phone1,ageday,add1,geneder from sampleentry where geneder like ? and receivedate between #" + homepage.DateTimePicker3to.Value.ToString("MM-dd-yyyy") + "# and #" + homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") + "#", cnt)
        cmd.Parameters.AddWithValue("@search", "%" + txtgender.Text + "%")
        reader = cmd.ExecuteReader
        While reader.Read
            Dim add As Object() = New Object(4) {}
            add(0) = reader(0)
            add(1) = reader(1)
            add(2) = reader(2)
            add(3) = reader(3)
            add(4) = reader(4)
            DataGridView1.Rows.Add(add)
        End While
        reader.Close()
    End Sub

    Private Sub txtgender_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtgender.TextChanged

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        ' In the grid Escape does not close the dialog; it only returns focus to the name box so
        ' the search can be refined with the list kept.
        If e.KeyCode = Keys.Escape Then
            Me.txtpatientname.Select()
        End If
        If e.KeyCode = Keys.Enter Then
            If DataGridView1.Rows.Count = 0 Then
                Me.AddOwnedForm(massagealert)
                massagealert.Show()
                massagealert.lblalertname.Text = "Please Enter Patient Name"
                Me.txtpatientname.Select()
                Exit Sub
            End If
            ' The label text on realtimebillhospitalpatho picks the target. When it reads SAMPLE,
            ' only the patient name is copied, into that form's txtaccountname. Any other text
            ' falls through to filling all five sampleentry fields. The search-box Enter handlers
            ' do not make this check and always fill sampleentry.
            If realtimebillhospitalpatho.lblbillopentype.Text = "SAMPLE" Then
                realtimebillhospitalpatho.txtaccountname.Text = DataGridView1.CurrentRow.Cells(0).Value
                realtimebillhospitalpatho.txtaccountname.Select()
                Me.Close()
            Else
                sampleentry.cmbpatient.Text = DataGridView1.CurrentRow.Cells(0).Value
                sampleentry.txtmob.Text = "" & DataGridView1.CurrentRow.Cells(1).Value
                sampleentry.txtage.Text = "" & DataGridView1.CurrentRow.Cells(2).Value
                sampleentry.txtaddress.Text = "" & DataGridView1.CurrentRow.Cells(3).Value
                sampleentry.cmbgender.Text = "" & DataGridView1.CurrentRow.Cells(4).Value
                sampleentry.txtaddress.Select()
                Me.Close()
            End If

        End If
    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub GroupBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GroupBox1.KeyDown
        ' Escape closes the dialog while focus is on the first group box.
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub Button2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button2.KeyDown
        ' Escape on the close button closes the dialog, as clicking it does.
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub

    Private Sub GroupBox2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GroupBox2.KeyDown
        ' Escape closes the dialog while focus is on the second group box.
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub
End Class
