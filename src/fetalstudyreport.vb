' Runs the fetal study screen: it fills pick lists from the registration, doctor and fetalstudy
' tables, saves a new study row, and replaces or deletes an existing one. Each save or update also
' rewrites the single-row reporta table and opens printshow on it. Every handler reuses the shared
' cmd, reader and cnt objects, and cnt must already be open because nothing here opens it. Three
' pieces of code rely on one fixed 39-field order: addfetalstudyvalues, the column-less fetalstudy
' insert, and the index-by-index read in ComboBox2_SelectedIndexChanged.
Imports System.Data.OleDb

Public Class fetalstudyreport

    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click

    End Sub

    Private Sub fetalstudyreport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PictureBox1.Hide()
        ' All four lookups share one Try, so a failure in any query skips the ones after it and
        ' leaves their combo boxes empty.
        Try
            cmd = New OleDbCommand("select * from registration order by regid asc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read = True
                cmbregno.Items.Add(reader(2))

            End While
            reader.Close()




            'DOCTOR NAME DISPLAY IN COMBOBOX.
            cmd = New OleDbCommand("select doctorname from doctornameentry order by doctorname asc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read = True
                cmbrefby.Items.Add(reader(0))

            End While
            reader.Close()

            ' Suggests the next entry number. With rows up to 17 the query returns 18, and on an
            ' empty table MAX gives NULL, so the box shows 1.
            cmd = New OleDbCommand("select max(entryno)+1 from fetalstudy", cnt)
            reader = cmd.ExecuteReader
            While reader.Read = True
                If IsDBNull(reader(0)) Then
                    txtentryno.Text = 1
                Else
                    txtentryno.Text = reader(0)

                End If
            End While
            reader.Close()


            ' Only registration numbers that already have a study are listed for editing.
            cmd = New OleDbCommand("select distinct regno from fetalstudy order by regno asc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read = True
                cmbrednoedit.Items.Add(reader(0))

            End While
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

  
    Private Sub cmbregno_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbregno.SelectedIndexChanged
        Try
            ' Resets the patient fields to 0 first, so a number with no matching row cannot leave
            ' the previous patient's details on screen.
            txtpayment.Text = 0
            txtname.Text = 0
            txtage.Text = 0
            txtgender.Text = 0
            txtaddress.Text = 0
            txtregno.Text = 0


            txtpayment.Text = 0

            cmd = New OleDbCommand("select namepatient,age,sex,address1,regid,paidfee from registration where regid=?", cnt)
            ' CDbl throws on non-numeric text, and the Catch shows the message instead of
            ' querying.
            cmd.Parameters.AddWithValue("?", CDbl(cmbregno.Text))
            reader = cmd.ExecuteReader
            While reader.Read = True
                txtname.Text = reader(0).ToString()
                txtage.Text = reader(1).ToString()
                txtgender.Text = reader(2).ToString()
                txtaddress.Text = reader(3).ToString()
                txtregno.Text = reader(4).ToString()
                txtpayment.Text = reader(5).ToString()
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub TextBox20_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox20.TextChanged

    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub

    Private Sub TextBox32_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtftweight.TextChanged

    End Sub

    ''' <summary>
    ''' Appends the 39 form values as positional parameters to whatever cmd currently holds, so the
    ''' caller must create the command first. The order must match the fetalstudy column order,
    ''' because the insert has no column list and the edit loader reads the values back by index 0
    ''' to 38.
    ''' </summary>
    Private Sub addfetalstudyvalues()
        ' The entry number, registration number and payment go through CDbl, so empty or
        ' non-numeric text throws before any parameter is added.
        Dim values() As Object = {CDbl(txtentryno.Text), datetimepickerservicedt.Text, CDbl(txtregno.Text), txtname.Text, txtage.Text, txtgender.Text, txtaddress.Text, ComboBox1.Text, CDbl(txtpayment.Text), cmbrefby.Text, txtutertus.Text, txtftheartrate.Text, txtplacenta.Text, txtliquor.Text, txtpresenttation.Text, txtlie.Text, txtbpd.Text, txtcm1.Text, txtweek1.Text, txtdays1.Text, txthc1.Text, txtcm2.Text, txtweek2.Text, txtdays2.Text, txtac.Text, txtcm3.Text, txtweek3.Text, txtdays3.Text, txtfl.Text, txtcm4.Text, txtweek4.Text, txtdays4.Text, txtfetusmeturity1.Text, txtfetusmeturity2.Text, txtsonolgicaledd1.Text, txtsonolgical2.Text, txtftweight.Text, txtftweight2.Text, txtimp.Text}
        For Each value As Object In values
            cmd.Parameters.AddWithValue("?", value)
        Next
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Answering No aborts the save, so nothing is written.
        If MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.No Then
            Exit Sub
        End If

        Try
            cmd = New OleDbCommand("insert into fetalstudy values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
            addfetalstudyvalues()

            cmd.ExecuteNonQuery()

            ' Moves the suggested number on locally, so "18" becomes 19. This does not re-read MAX
            ' from the table.
            txtentryno.Text = Val(txtentryno.Text) + 1


            'FOR REPORT PURPOSES.
            fetalstudyprint()


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        
    End Sub

    ''' <summary>
    ''' Builds the printable copy in reporta. The table is emptied first so it holds just the
    ''' current study when printshow reads it.
    ''' </summary>
    Public Sub fetalstudyprint()
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()

        cmd.ExecuteNonQuery()

        ' Column r15 is not in the list, so the 40 named columns line up with the 40 placeholders
        ' and the 40 values below.
        cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34,r35,r36,r37,r38,r39,r40,r41) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,? )", cnt)
        ' The first three values are the header labels taken from the homepage form. The next 37
        ' are the study fields without the entry number and the service date.
        Dim values() As String = {My.Forms.homepage.Labelcompany.Text, My.Forms.homepage.Labeladd1.Text, My.Forms.homepage.Labeladd2.Text, txtname.Text, txtage.Text, txtgender.Text, txtaddress.Text, txtregno.Text, ComboBox1.Text, txtpayment.Text, cmbrefby.Text, txtutertus.Text, txtftheartrate.Text, txtplacenta.Text, txtliquor.Text, txtpresenttation.Text, txtlie.Text, txtbpd.Text, txtcm1.Text, txtweek1.Text, txtdays1.Text, txthc1.Text, txtcm2.Text, txtweek2.Text, txtdays2.Text, txtac.Text, txtcm3.Text, txtweek3.Text, txtdays3.Text, txtfl.Text, txtcm4.Text, txtweek4.Text, txtdays4.Text, txtfetusmeturity1.Text, txtfetusmeturity2.Text, txtsonolgicaledd1.Text, txtsonolgical2.Text, txtftweight.Text, txtftweight2.Text, txtimp.Text}
        For Each value As String In values
            cmd.Parameters.AddWithValue("?", value)
        Next

        cmd.ExecuteNonQuery()

        ' The reporta row is written before printshow is shown, so the form opens after its data
        ' exists.
        printshow.Label1printshow.Text = "fetalstudy"
        Me.AddOwnedForm(printshow)
        printshow.Show()
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Shows or hides the picture. Load hides it, so it stays hidden until the box is ticked.
        If CheckBox1.Checked = True Then
            PictureBox1.Show()
        Else
            PictureBox1.Hide()
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Updates by deleting the selected entry and inserting the form values again, with both steps
    ''' in one transaction. A failed insert rolls back and keeps the old row.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If MsgBox("S U C C E S S - U P D A T E", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.No Then
            Exit Sub
        End If
        Dim tx As OleDbTransaction = Nothing
        Try
            tx = cnt.BeginTransaction()
            ' Deletes by the number chosen in ComboBox2. The insert writes txtentryno, which
            ' ComboBox2_SelectedIndexChanged loaded from the same row.
            cmd = New OleDbCommand("delete from fetalstudy where entryno=?", cnt, tx)
            cmd.Parameters.AddWithValue("?", CDbl(ComboBox2.Text))

            cmd.ExecuteNonQuery()


            ' Built with tx before addfetalstudyvalues runs, so the parameters go to the
            ' transactional command.
            cmd = New OleDbCommand("insert into fetalstudy values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt, tx)
            addfetalstudyvalues()

            cmd.ExecuteNonQuery()
            ' Commits before printing, so a failure while building the report cannot undo the
            ' update.
            tx.Commit()
            '---FOR REPORT PURPOSES-----
            fetalstudyprint()
            '-----END OF REPORT PURPOSES-----
        Catch ex As Exception
            ' After a commit the transaction's Connection is Nothing, so an error raised by
            ' fetalstudyprint skips the rollback.
            If tx IsNot Nothing AndAlso tx.Connection IsNot Nothing Then tx.Rollback()
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If MsgBox("S U C C E S S - U P D A T E", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.No Then
            Exit Sub
        End If
        Try
            ' Removes the chosen entry outright, with no transaction and no report.
            cmd = New OleDbCommand("delete from fetalstudy where entryno=?", cnt)
            cmd.Parameters.AddWithValue("?", CDbl(ComboBox2.Text))

            cmd.ExecuteNonQuery()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmbrednoedit_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrednoedit.SelectedIndexChanged
        Try
            ' Switches to edit mode: update and delete appear, save is hidden, and the new-patient
            ' combo is locked.
            Button2.Show()
            Button4.Show()
            Button3.Hide()
            cmbregno.Enabled = False
            ' Cleared first so entry numbers from a previously chosen patient do not remain in the
            ' list.
            ComboBox2.Items.Clear()

            cmd = New OleDbCommand("select distinct entryno from fetalstudy where regno=?", cnt)
            cmd.Parameters.AddWithValue("?", CDbl(cmbrednoedit.Text))
            reader = cmd.ExecuteReader
            While reader.Read
                ComboBox2.Items.Add(reader(0))
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        Try
            Dim ds As New DataSet
            Dim s As String
            Dim da As OleDbDataAdapter
            Dim dc As OleDbCommandBuilder

            ' Loads one study back into the form by column position, in the same order
            ' addfetalstudyvalues writes.
            s = "select * from fetalstudy where entryno=?"
            da = New OleDbDataAdapter(s, cnt)
            da.SelectCommand.Parameters.AddWithValue("?", CDbl(ComboBox2.Text))
            dc = New OleDbCommandBuilder(da)
            da.Fill(ds, "fetalstudy")
            ' Rows(0) throws when no row matches. A NULL column cannot convert to text and stops
            ' the copy partway, and in both cases the Catch shows the error.
            txtentryno.Text = ds.Tables(0).Rows(0).Item(0)
            datetimepickerservicedt.Text = ds.Tables(0).Rows(0).Item(1)
            txtregno.Text = ds.Tables(0).Rows(0).Item(2)
            txtname.Text = ds.Tables(0).Rows(0).Item(3)
            txtage.Text = ds.Tables(0).Rows(0).Item(4)
            txtgender.Text = ds.Tables(0).Rows(0).Item(5)
            txtaddress.Text = ds.Tables(0).Rows(0).Item(6)
            ComboBox1.Text = ds.Tables(0).Rows(0).Item(7)
            txtpayment.Text = ds.Tables(0).Rows(0).Item(8)
            cmbrefby.Text = ds.Tables(0).Rows(0).Item(9)
            txtutertus.Text = ds.Tables(0).Rows(0).Item(10)
            txtftheartrate.Text = ds.Tables(0).Rows(0).Item(11)
            txtplacenta.Text = ds.Tables(0).Rows(0).Item(12)
            txtliquor.Text = ds.Tables(0).Rows(0).Item(13)
            txtpresenttation.Text = ds.Tables(0).Rows(0).Item(14)
            txtlie.Text = ds.Tables(0).Rows(0).Item(15)
            txtbpd.Text = ds.Tables(0).Rows(0).Item(16)
            txtcm1.Text = ds.Tables(0).Rows(0).Item(17)
            txtweek1.Text = ds.Tables(0).Rows(0).Item(18)
            txtdays1.Text = ds.Tables(0).Rows(0).Item(19)
            txthc1.Text = ds.Tables(0).Rows(0).Item(20)
            txtcm2.Text = ds.Tables(0).Rows(0).Item(21)
            txtweek2.Text = ds.Tables(0).Rows(0).Item(22)
            txtdays2.Text = ds.Tables(0).Rows(0).Item(23)
            txtac.Text = ds.Tables(0).Rows(0).Item(24)
            txtcm3.Text = ds.Tables(0).Rows(0).Item(25)
            txtweek3.Text = ds.Tables(0).Rows(0).Item(26)
            txtdays3.Text = ds.Tables(0).Rows(0).Item(27)
            txtfl.Text = ds.Tables(0).Rows(0).Item(28)
            txtcm4.Text = ds.Tables(0).Rows(0).Item(29)
            txtweek4.Text = ds.Tables(0).Rows(0).Item(30)
            txtdays4.Text = ds.Tables(0).Rows(0).Item(31)
            txtfetusmeturity1.Text = ds.Tables(0).Rows(0).Item(32)
            txtfetusmeturity2.Text = ds.Tables(0).Rows(0).Item(33)
            txtsonolgicaledd1.Text = ds.Tables(0).Rows(0).Item(34)
            txtsonolgical2.Text = ds.Tables(0).Rows(0).Item(35)
            txtftweight.Text = ds.Tables(0).Rows(0).Item(36)
            txtftweight2.Text = ds.Tables(0).Rows(0).Item(37)
            txtimp.Text = ds.Tables(0).Rows(0).Item(38)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
