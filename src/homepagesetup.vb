''' <summary>
''' Lets the user switch home-page features on or off with a set of Y/N drop-down boxes stored as
''' one row of the homepagesetup table. On load, every column of that row is copied by position into
''' its box, and DataGridView1 is quietly given a row as a marker that the table has a record.
''' Saving inserts a default row first if that marker is missing, then writes all eighteen boxes
''' back with one positional UPDATE. It then shows or hides controls on the homepage form straight
''' away. Throughout, each box opens its list when it gets focus, and Enter moves on to the next
''' control like Tab.
''' </summary>
Public Class homepagesetup

    Private Sub cmbdailycolection_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbdailycolection.GotFocus
        ' Opening the list on focus lets the user pick Y or N from the keyboard without clicking;
        ' every box in this form follows the same pattern.
        cmbdailycolection.DroppedDown = True
    End Sub

    Private Sub cmbrecfee_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbdailycolection.KeyDown
        ' Enter is turned into a Tab keystroke, so focus follows the form's tab order to the next
        ' box; the boxes below repeat this handler.
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub cmbrecfee_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbdailycolection.SelectedIndexChanged

    End Sub

    Private Sub cmbregreport_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbregreport.GotFocus
        cmbregreport.DroppedDown = True
    End Sub

    Private Sub ComboBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbregreport.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbregreport.SelectedIndexChanged

    End Sub

    Private Sub cmbdischargerep_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbdischargerep.GotFocus
        cmbdischargerep.DroppedDown = True
    End Sub

    Private Sub cmbrefroom_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbdischargerep.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If

    End Sub

    Private Sub cmbrefroom_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbdischargerep.SelectedIndexChanged

    End Sub

    Private Sub cmbpatient_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbpatient.GotFocus
        cmbpatient.DroppedDown = True
    End Sub

    Private Sub cmbtypeoppatient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbpatient.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub cmbtypeoppatient_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbpatient.SelectedIndexChanged

    End Sub

    Private Sub cmbruppiescount_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbruppiescount.GotFocus
        cmbruppiescount.DroppedDown = True
    End Sub

    Private Sub ComboBox2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbruppiescount.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbruppiescount.SelectedIndexChanged

    End Sub

    Private Sub numberbook_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles numberbook.GotFocus
        numberbook.DroppedDown = True
    End Sub

    Private Sub ComboBox3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles numberbook.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numberbook.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Like the other flags, this list opens when the box gets focus; it also opens on drag
    ''' feedback.
    ''' </summary>
    Private Sub cmbpatientreg_GiveFeedback(ByVal sender As Object, ByVal e As System.Windows.Forms.GiveFeedbackEventArgs) Handles cmbpatientreg.GiveFeedback
        cmbpatientreg.DroppedDown = True
    End Sub

    Private Sub cmbpatientreg_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbpatientreg.GotFocus
        cmbpatientreg.DroppedDown = True
    End Sub

    Private Sub ComboBox4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbpatientreg.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbpatientreg.SelectedIndexChanged

    End Sub

    Private Sub cmboperation_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmboperation.GotFocus
        cmboperation.DroppedDown = True
    End Sub

    Private Sub ComboBox5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmboperation.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub ComboBox5_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmboperation.SelectedIndexChanged

    End Sub

    Private Sub cmbautorec_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbautorec.GotFocus
        cmbautorec.DroppedDown = True
    End Sub

    Private Sub ComboBox6_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbautorec.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub ComboBox6_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbautorec.SelectedIndexChanged

    End Sub

    Private Sub cbopd_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbopd.GotFocus
        cmbopd.DroppedDown = True
    End Sub

    Private Sub ComboBox7_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbopd.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub ComboBox7_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbopd.SelectedIndexChanged

    End Sub

    Private Sub cmbbirthcer_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbbirthcer.GotFocus
        cmbbirthcer.DroppedDown = True
    End Sub

    Private Sub ComboBox8_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbbirthcer.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub ComboBox8_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbbirthcer.SelectedIndexChanged

    End Sub

    Private Sub cmbdeatcer_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbdeatcer.GotFocus
        cmbdeatcer.DroppedDown = True
    End Sub

    Private Sub ComboBox9_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbdeatcer.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub ComboBox9_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbdeatcer.SelectedIndexChanged

    End Sub

    Private Sub cmbriskbond_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbriskbond.GotFocus
        cmbriskbond.DroppedDown = True
    End Sub

    Private Sub ComboBox10_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbriskbond.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub ComboBox10_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbriskbond.SelectedIndexChanged

    End Sub

    Private Sub cmbopdreminder_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbopdreminder.GotFocus
        cmbopdreminder.DroppedDown = True
    End Sub

    Private Sub ComboBox11_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbopdreminder.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub ComboBox11_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbopdreminder.SelectedIndexChanged

    End Sub

    Private Sub cmbdoctorvisit_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbdoctorvisit.GotFocus
        cmbdoctorvisit.DroppedDown = True
    End Sub

    Private Sub ComboBox12_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbdoctorvisit.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub ComboBox12_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbdoctorvisit.SelectedIndexChanged

    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Closes without saving; changes made in the boxes are lost unless the save button was
        ' used first.
        Me.Close()
    End Sub

    Private Sub homepagesetup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The grid stays hidden; it is used only to count whether a homepagesetup row has been
        ' loaded, which the save button checks before updating.
        DataGridView1.Hide()
        Try


            ' cmd, reader and cnt are not declared in this method, so they are state shared with
            ' the rest of the program; cnt must already be open for ExecuteReader to succeed.
            cmd = New OleDb.OleDbCommand("select * from homepagesetup", cnt)
            reader = cmd.ExecuteReader
            ' If the table has no rows, the loop never runs: the grid stays empty and the boxes
            ' keep their designer values. If it has several rows, the last one read decides what
            ' the boxes show.
            While reader.Read
                ' Only the first two columns go into the grid; what matters is that a row now
                ' exists there.
                DataGridView1.Rows.Add(reader.Item(0), reader.Item(1))
                ' Columns are read by ordinal, so the table's column order must match this list:
                ' column 0 goes to the first box, and so on up to column 17 for the last one. The
                ' save button's UPDATE names the same eighteen columns in the same order.
                cmbdailycolection.Text = reader.Item(0)
                cmbregreport.Text = reader.Item(1)
                cmbdischargerep.Text = reader.Item(2)
                cmbpatient.Text = reader.Item(3)
                cmbruppiescount.Text = reader.Item(4)
                numberbook.Text = reader.Item(5)
                cmbpatientreg.Text = reader.Item(6)
                cmboperation.Text = reader.Item(7)
                cmbautorec.Text = reader.Item(8)
                cmbopd.Text = reader.Item(9)
                cmbbirthcer.Text = reader.Item(10)
                cmbdeatcer.Text = reader.Item(11)
                cmbriskbond.Text = reader.Item(12)
                cmbopdreminder.Text = reader.Item(13)
                cmbdoctorvisit.Text = reader.Item(14)
                cmbultrasound.Text = reader.Item(15)
                cmbpathlogy.Text = reader.Item(16)
                cmbregwithopddigitaldashboardshow.Text = reader.Item(17)


            End While
            ' Closing here frees the shared reader for the next command on cnt. The Finally block
            ' closes it as well when an exception is thrown part way through reading.
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Checking IsClosed avoids closing the reader a second time after the normal path has
            ' already closed it.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
        End Try
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' An empty grid means the load found no row, and the UPDATE below would then change
        ' nothing, so a default row is created first.
        If DataGridView1.Rows.Count = 0 Then
            ' The VALUES list is positional, so the table must have exactly eighteen columns in
            ' this order. The defaults turn every feature on except the last column, which starts
            ' as 'N'. The insert runs before the confirmation question, so the row stays even if
            ' the user then answers No.
            cmd = New OleDb.OleDbCommand("insert into homepagesetup values('Y','Y','Y','Y','Y','Y','Y','Y','Y','Y','Y','Y','Y','Y','Y','Y','Y','N' )", cnt)
            cmd.ExecuteNonQuery()
            ' Adding a grid row marks the record as present, so clicking save again does not
            ' insert a second row.
            DataGridView1.Rows.Add("Y", "Y")

        End If
        If MsgBox("DO YOU WANT TO NEW - HOME-PAGE SET-UP", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
            Try

                ' The statement has no WHERE clause, so it overwrites every row in the table; the
                ' form treats the table as holding a single settings row.
                cmd = New OleDb.OleDbCommand("update homepagesetup set dailycoll=?,regreport=?,dischargereport=?,patientstatus=?,ruppiescount=?,numberbook=?,patientreg=?,operation=?,autoreceipt=?,opd=?,birthcer=?,deadcre=?,riskbond=?,opdreminder=?,doctorvisit=?,ultrasound=?,pathlogy=?,regopddigital=?", cnt)
                ' OleDb binds "?" placeholders by position and ignores the parameter names. The
                ' AddWithValue calls must therefore keep the column order of the SQL: the third
                ' one, cmbdischargerep, fills dischargereport, and the eighteenth fills
                ' regopddigital.
                cmd.Parameters.AddWithValue("?", cmbdailycolection.Text)
                cmd.Parameters.AddWithValue("?", cmbregreport.Text)
                cmd.Parameters.AddWithValue("?", cmbdischargerep.Text)
                cmd.Parameters.AddWithValue("?", cmbpatient.Text)
                cmd.Parameters.AddWithValue("?", cmbruppiescount.Text)
                cmd.Parameters.AddWithValue("?", numberbook.Text)
                cmd.Parameters.AddWithValue("?", cmbpatientreg.Text)
                cmd.Parameters.AddWithValue("?", cmboperation.Text)
                cmd.Parameters.AddWithValue("?", cmbautorec.Text)
                cmd.Parameters.AddWithValue("?", cmbopd.Text)
                cmd.Parameters.AddWithValue("?", cmbbirthcer.Text)
                cmd.Parameters.AddWithValue("?", cmbdeatcer.Text)
                cmd.Parameters.AddWithValue("?", cmbriskbond.Text)
                cmd.Parameters.AddWithValue("?", cmbopdreminder.Text)
                cmd.Parameters.AddWithValue("?", cmbdoctorvisit.Text)
                cmd.Parameters.AddWithValue("?", cmbultrasound.Text)
                cmd.Parameters.AddWithValue("?", cmbpathlogy.Text)
                cmd.Parameters.AddWithValue("?", cmbregwithopddigitaldashboardshow.Text)
                cmd.ExecuteNonQuery()
                If cmbultrasound.Text = "N" Then
                Else

                End If
                ' Only the exact text "N" turns a feature off. Any other value, such as "Y", a
                ' blank box or a lowercase "n", takes the Else branch and turns it on.
                If cmbpathlogy.Text = "N" Then
                    ' The change is applied to the homepage form at once, so an open home page
                    ' reflects the new setting without a restart. Hiding the item and also
                    ' disabling it stops it from being used through a shortcut key as well as by
                    ' clicking.
                    homepage.PathlogyToolStripMenuItem.Visible = False
                    homepage.PathlogyToolStripMenuItem.Enabled = False
                Else
                    homepage.PathlogyToolStripMenuItem.Visible = True
                    homepage.PathlogyToolStripMenuItem.Enabled = True
                End If
                If cmboperation.Text = "N" Then
                    ' With operation set to N, Button3 on the home page is hidden; any other value
                    ' shows it again.
                    homepage.Button3.Hide()

                Else
                    homepage.Button3.Show()

                End If
                ' The two registration buttons are mutually exclusive, so exactly one of them is
                ' visible afterwards. For example, "N" shows btnregistratonwithopd and hides the
                ' digital one, while "Y" does the reverse.
                If cmbregwithopddigitaldashboardshow.Text = "N" Then
                    homepage.btnregistratonwithopd.Show()
                    homepage.btnregistrationwithopddigital.Hide()
                Else
                    homepage.btnregistratonwithopd.Hide()
                    homepage.btnregistrationwithopddigital.Show()
                End If
                ' This message appears only when the UPDATE and the home-page changes all
                ' complete. Any exception skips it, and the Catch shows the error text instead.
                MsgBox("<----- SUCCESS- HOME-PAGE SETUP ---->")
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If
    End Sub
End Class
