' Loads and saves the registration setup options edited on this form, and lets the form renumber
' the latest registration. On Load, the columns of registrationsetup are copied by position into
' 42 controls. Then max(regid) from registration seeds both txtmaxregno and lblmaxregno. Button7
' writes the same 42 control texts back in the same order, by deleting the table and inserting one
' row, and then moves registrations from the loaded maximum id to the typed one. The reader
' indices, the values array and the table's column order must stay aligned, and the combo boxes
' open their lists on focus and use Enter to move on.
Imports System.Data.OleDb
Partial Public Class registrationsetup
    Inherits System.Windows.Forms.Form

#Region "new"
    ''' <summary>
    ''' Opening the list as soon as the box gets focus lets the user pick an option without
    ''' clicking; the GotFocus handlers below follow the same pattern.
    ''' </summary>
    Private Sub cmbviewfee_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbviewfee.GotFocus
        cmbviewfee.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Enter is turned into a Tab keystroke, so keyboard entry moves focus to the next control in
    ''' tab order; SendKeys acts on whichever window is active.
    ''' </summary>
    Private Sub ComboBox15_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbviewfee.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub ComboBox15_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbviewfee.SelectedIndexChanged

    End Sub

    Private Sub cmbselectdia_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbselectdia.GotFocus
        cmbselectdia.DroppedDown = True
    End Sub

    Private Sub ComboBox16_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbselectdia.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub ComboBox16_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbselectdia.SelectedIndexChanged

    End Sub

    Private Sub cmbpateinttype_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbpateinttype.GotFocus
        cmbpateinttype.DroppedDown = True
    End Sub

    Private Sub ComboBox17_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbpateinttype.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub ComboBox17_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbpateinttype.SelectedIndexChanged

    End Sub

    Private Sub cmbremarks_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbremarks.GotFocus
        cmbremarks.DroppedDown = True
    End Sub

    Private Sub ComboBox18_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbremarks.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub ComboBox18_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbremarks.SelectedIndexChanged

    End Sub

    Private Sub cmbbarcode_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbbarcode.GotFocus
        cmbbarcode.DroppedDown = True
    End Sub

    Private Sub ComboBox19_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbbarcode.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub
    Private Sub ComboBox19_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbbarcode.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Closes the form without saving, so edits not yet written by Button7 are discarded.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Saves only after a Yes answer; No leaves both the database and homepage unchanged.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If MsgBox("DO YOU WANT TO NEW - REGISTRATION SET-UP", MsgBoxStyle.YesNo _
        + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
            Dim tran As OleDbTransaction = Nothing
            Try

                ' The patient-number choice is applied to homepage immediately, before any
                ' database work, so it takes effect whatever the outcome of the save below; any
                ' text other than "Y" hides the two controls.
                If cmbpatientno.Text = "Y" Then
                    homepage.Label30.Show()
                    homepage.txtpatientno.Show()
                Else
                    homepage.Label30.Hide()
                    homepage.txtpatientno.Hide()
                End If

                ' The delete and the insert share one transaction, so the table is not left empty:
                ' if the insert throws, the catch rolls back the delete as well.
                tran = cnt.BeginTransaction()
                cmd = New OleDbCommand("delete from registrationsetup", cnt)
                cmd.Transaction = tran
                cmd.ExecuteNonQuery()

                ' There are 42 values, and their order must match the table's column order,
                ' because the insert names no columns. It must also match the reader indices used
                ' in registrationsetup_Load.
                Dim values() As String = {cmbrecfee.Text, cmbrefroom.Text, cmbtypeoppatient.Text, cmbselectrel.Text, _
                                          cmbnameofrel.Text, cmbadd.Text, cmbcity.Text, cmbstate.Text, cmbmob1.Text, _
                                          cmbmob2.Text, cmboccupation.Text, cmbdateofbirth.Text, cmbgender.Text, cmbheig.Text, cmbweight.Text, cmbviewfee.Text, cmbselectdia.Text, _
                                          cmbpateinttype.Text, cmbremarks.Text, cmbbarcode.Text, cmbconsltat.Text, cmbadd2.Text, cmbage.Text, cmbdefultsavebtn.Text, cmbmanualregno.Text, cmbprintopd.Text, _
                                          cmbmaritalstatus.Text, cmbcountryname.Text, cmbspo2andprbpm.Text, cmbautoregno.Text, txtspo2.Text, _
                                          txtprbpm.Text, cmbpatientno.Text, cmbautopatientnooff.Text, cmbdefulttile.Text, txtre.Text, txtle.Text, _
                                          cmbpreviesyearregno.Text, cmbregfeereplacedr.Text, cmbcitynameautolist.Text, cmbstatenameatolist.Text, cmbregistraionform.Text}
                ' One "?" is generated per value, so 42 values give values(?,?,...,?) with 42
                ' marks. Adding a setting means appending it here, adding a table column in the
                ' same position and reading the same index on load.
                cmd = New OleDbCommand("insert into registrationsetup " & _
                                       "values(" & String.Join(",", Enumerable.Repeat("?", values.Length)) & " )", cnt)
                cmd.Transaction = tran
                ' OleDb binds parameters by position, not by the "?" name, so they must be added
                ' in array order.
                For Each value As String In values
                    cmd.Parameters.AddWithValue("?", value)
                Next
                cmd.ExecuteNonQuery()
                tran.Commit()
                ' Clearing tran after Commit keeps the catch from calling Rollback on a finished
                ' transaction if the update below throws.
                tran = Nothing

                ' Renumbers registrations that carry the id loaded at startup (lblmaxregno) to the
                ' id in txtmaxregno. For example, loaded 120 and typed 500 moves rows with regid
                ' 120 to 500, and unchanged text rewrites the same value. This runs after the
                ' commit, so an error here leaves the new setup saved.
                cmd = New OleDbCommand("update registration set regid=? where regid=?", cnt)
                cmd.Parameters.AddWithValue("?", txtmaxregno.Text)
                cmd.Parameters.AddWithValue("?", lblmaxregno.Text)
                cmd.ExecuteNonQuery()
                MsgBox("<----- SUCCESS- REGISTRATION SETUP ---->")

            Catch ex As Exception
                ' tran is Nothing when the error came before BeginTransaction succeeded or after
                ' the commit; rollback is skipped in those cases.
                If tran IsNot Nothing Then
                    tran.Rollback()
                End If
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Fills the form from the database when it opens, then loads the current highest registration
    ''' id.
    ''' </summary>
    Private Sub registrationsetup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            cmd = New OleDbCommand("select * from registrationsetup", cnt)
            reader = cmd.ExecuteReader

            ' Each row overwrites all 42 controls, so with several rows the last one read wins;
            ' with no rows the controls keep their designer values. A DBNull column cannot convert
            ' to text, so the exception jumps to the catch, and the remaining controls and the max
            ' id stay unloaded.
            While (reader.Read())
                cmbrecfee.Text = reader(0)
                cmbrefroom.Text = reader(1)
                cmbtypeoppatient.Text = reader(2)
                cmbselectrel.Text = reader(3)
                cmbnameofrel.Text = reader(4)
                cmbadd.Text = reader(5)
                cmbcity.Text = reader(6)
                cmbstate.Text = reader(7)
                cmbmob1.Text = reader(8)
                cmbmob2.Text = reader(9)
                cmboccupation.Text = reader(10)
                cmbdateofbirth.Text = reader(11)
                cmbgender.Text = reader(12)
                cmbheig.Text = reader(13)
                cmbweight.Text = reader(14)
                cmbviewfee.Text = reader(15)
                cmbselectdia.Text = reader(16)
                cmbpateinttype.Text = reader(17)
                cmbremarks.Text = reader(18)
                cmbbarcode.Text = reader(19)
                cmbconsltat.Text = reader(20)
                cmbadd2.Text = reader(21)
                cmbage.Text = reader(22)
                cmbdefultsavebtn.Text = reader(23)
                cmbmanualregno.Text = reader(24)
                cmbprintopd.Text = reader(25)
                cmbmaritalstatus.Text = reader(26)
                cmbcountryname.Text = reader(27)
                cmbspo2andprbpm.Text = reader(28)
                cmbautoregno.Text = reader(29)
                txtspo2.Text = reader(30)
                txtprbpm.Text = reader(31)
                cmbpatientno.Text = reader(32)
                cmbautopatientnooff.Text = reader(33)
                cmbdefulttile.Text = reader(34)
                txtre.Text = reader(35)
                txtle.Text = reader(36)
                cmbpreviesyearregno.Text = reader(37)
                cmbregfeereplacedr.Text = reader(38)
                cmbcitynameautolist.Text = reader(39)
                cmbstatenameatolist.Text = reader(40)
                cmbregistraionform.Text = reader(41)

            End While
            ' Closing the reader frees the connection for the next query on the same cmd and
            ' reader.
            reader.Close()


            ' max(regid) returns one row, which is NULL when registration has no rows; that case
            ' is mapped to 0.
            cmd = New OleDbCommand("select max(regid) from registration", cnt)
            reader = cmd.ExecuteReader
            While (reader.Read)
                If IsDBNull(reader(0)) Then
                    txtmaxregno.Text = 0
                    lblmaxregno.Text = 0
                Else
                    ' Both controls start equal. lblmaxregno keeps the original id, which the save
                    ' uses to find the rows to renumber, while txtmaxregno holds the target id.
                    txtmaxregno.Text = reader(0)
                    lblmaxregno.Text = reader(0)
                End If
            End While
            reader.Close()


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub cmbconsltat_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbconsltat.GotFocus
        cmbconsltat.DroppedDown = True
    End Sub
    ''' <summary>
    ''' Enter jumps straight to cmbdefultsavebtn rather than tabbing. With the handlers below, this
    ''' chains cmbconsltat, cmbdefultsavebtn, cmbmanualregno, cmbprintopd and then Button7,
    ''' independent of tab order; other keys are left alone.
    ''' </summary>
    Private Sub cmbconsltat_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbconsltat.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmbdefultsavebtn.Select()
        Else
        End If
    End Sub

    Private Sub cmbconsltat_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbconsltat.SelectedIndexChanged

    End Sub

    Private Sub cmbadd2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbadd2.GotFocus
        cmbadd2.DroppedDown = True
    End Sub
    Private Sub cmbadd2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbadd2.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub cmbadd2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbadd2.SelectedIndexChanged

    End Sub
    Private Sub cmbage_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbage.GotFocus
        cmbage.DroppedDown = True
    End Sub
    Private Sub cmbage_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbage.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub cmbage_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbage.SelectedIndexChanged

    End Sub

    Private Sub cmbdefultsavebtn_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbdefultsavebtn.GotFocus
        cmbdefultsavebtn.DroppedDown = True
    End Sub

    Private Sub cmbdefultsavebtn_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbdefultsavebtn.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmbmanualregno.Select()
        Else
        End If
    End Sub
    Private Sub cmbdefultsavebtn_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbdefultsavebtn.SelectedIndexChanged

    End Sub

    Private Sub cmbmanualregno_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbmanualregno.GotFocus
        cmbmanualregno.DroppedDown = True
    End Sub
    Private Sub cmbmanualregno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbmanualregno.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmbprintopd.Select()
        Else
        End If
    End Sub

    Private Sub cmbmanualregno_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbmanualregno.SelectedIndexChanged

    End Sub

    Private Sub cmbprintopd_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbprintopd.GotFocus
        cmbprintopd.DroppedDown = True
    End Sub
    Private Sub cmbprintopd_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbprintopd.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' The keyboard chain ends on the save button.
            Button7.Select()
        Else
        End If
    End Sub
    Private Sub cmbprintopd_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbprintopd.SelectedIndexChanged

    End Sub

    Private Sub txtmaxregno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmaxregno.TextChanged

    End Sub
#End Region

End Class
