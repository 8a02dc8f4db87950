''' <summary>
''' Enters, edits and prints lower-abdomen findings linked to patient registrations, using the
''' shared OleDb connection cnt and the shared cmd and reader. On load it fills the registration,
''' referring-doctor and edit lookup lists and proposes the next entry number. Picking a
''' registration copies that patient's details into the form. Saving inserts one 21-column row into
''' lowerabdomen, and updating replaces the row for the chosen entry number inside a transaction;
''' both then call lowerabdomenprint, which rewrites reporta and opens printshow. Every handler
''' reuses the same cmd and reader, so each closes its reader before the next query, and the two
''' inserts and the field loader must keep one identical column order because none of them names
''' columns.
''' </summary>
Public Class lowerabdomenreport
    Private Sub cmbregno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbregno.KeyDown
        ' Enter acts like Tab here: SendKeys posts a Tab keystroke, so focus moves to the next
        ' control. Every KeyDown handler below repeats this, so the form's TabIndex order decides
        ' where Enter goes.
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub cmbregno_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbregno.SelectedIndexChanged
        Try
            ' Every field is reset first, so a registration number with no matching row shows
            ' zeros instead of the previous patient's details.
            txtpayment.Text = 0 : txtname.Text = 0 : txtage.Text = 0 : txtgender.Text = 0 : txtaddress.Text = 0 : txtregno.Text = 0 : txtpayment.Text = 0
            ' OleDb binds parameters by position and ignores the "?" name, so the single
            ' placeholder takes the one value added next. The order of the selected columns fixes
            ' the reader indexes 0 to 5 used in the loop.
            cmd = New OleDb.OleDbCommand("select namepatient,age,sex,address1,regid,paidfee from registration where regid=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbregno.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                ' If several rows match, the last one wins. A NULL column gives an empty field.
                txtname.Text = reader(0).ToString() : txtage.Text = reader(1).ToString() : txtgender.Text = reader(2).ToString() : txtaddress.Text = reader(3).ToString() : txtregno.Text = reader(4).ToString() : txtpayment.Text = reader(5).ToString()
            End While
            ' The reader is closed before any other handler runs a reader or command on the same
            ' connection.
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtname.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtname.TextChanged

    End Sub

    Private Sub txtage_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtage.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtage_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtage.TextChanged

    End Sub

    Private Sub txtgender_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtgender.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtgender_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtgender.TextChanged

    End Sub

    Private Sub txtaddress_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtaddress.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtaddress_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtaddress.TextChanged

    End Sub

    Private Sub txtregno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtregno.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtregno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtregno.TextChanged

    End Sub

    Private Sub ComboBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub

    Private Sub txtpayment_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpayment.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtpayment_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtpayment.TextChanged

    End Sub

    Private Sub datetimepickerservicedt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles datetimepickerservicedt.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub datetimepickerservicedt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles datetimepickerservicedt.ValueChanged

    End Sub

    Private Sub cmbrefby_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrefby.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub cmbrefby_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrefby.SelectedIndexChanged

    End Sub

    Private Sub txtkineys1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtkidneys1.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtkineys1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtkidneys1.TextChanged

    End Sub

    ''' <summary>
    ''' The handler names below do not always match the controls they serve; the Handles clause does
    ''' the binding, so this one serves txtkidneys2.
    ''' </summary>
    Private Sub txtliver2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtkidneys2.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtliver2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtkidneys2.TextChanged

    End Sub

    Private Sub txtkineys2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtkidneys3.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtkineys2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtkidneys3.TextChanged

    End Sub

    Private Sub txtcbd_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtkidneys4.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtcbd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtkidneys4.TextChanged

    End Sub

    Private Sub txtureters_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtureters.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtureters_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtureters.TextChanged

    End Sub

    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtub.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtub.TextChanged

    End Sub

    Private Sub TextBox3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtuterus1.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtuterus1.TextChanged

    End Sub

    Private Sub TextBox5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtuterus2.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtuterus2.TextChanged

    End Sub

    Private Sub TextBox6_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtuterus3.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtuterus3.TextChanged

    End Sub

    Private Sub txtimp_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtimp1.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtimp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtimp1.TextChanged

    End Sub

    Private Sub TextBox7_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtimp2.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtimp2.TextChanged

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The dialog is a Yes/No confirmation. Only Yes writes anything; No leaves the form and
        ' the table untouched.
        If MsgBox("S U C C E S S - E N T R Y", vbYesNo + MsgBoxStyle.Information) = vbYes Then
            Try
                ' With no column list, the 21 values fill lowerabdomen's columns in table order.
                ' ComboBox2_SelectedIndexChanged reads them back by positions 0 to 20, so adding,
                ' removing or reordering a parameter here shifts every later column in both
                ' places.
                cmd = New OleDb.OleDbCommand("insert into lowerabdomen values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                cmd.Parameters.AddWithValue("?", txtentryno.Text)
                ' The date is sent as the picker's displayed text, so the stored form of the date
                ' follows the picker's format setting.
                cmd.Parameters.AddWithValue("?", datetimepickerservicedt.Text)
                cmd.Parameters.AddWithValue("?", txtregno.Text)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                cmd.Parameters.AddWithValue("?", txtage.Text)
                cmd.Parameters.AddWithValue("?", txtgender.Text)
                cmd.Parameters.AddWithValue("?", txtaddress.Text)
                cmd.Parameters.AddWithValue("?", ComboBox1.Text)
                cmd.Parameters.AddWithValue("?", txtpayment.Text)
                cmd.Parameters.AddWithValue("?", cmbrefby.Text)
                cmd.Parameters.AddWithValue("?", txtkidneys1.Text)
                cmd.Parameters.AddWithValue("?", txtkidneys2.Text)
                cmd.Parameters.AddWithValue("?", txtkidneys3.Text)
                cmd.Parameters.AddWithValue("?", txtkidneys4.Text)
                cmd.Parameters.AddWithValue("?", txtureters.Text)
                cmd.Parameters.AddWithValue("?", txtub.Text)
                cmd.Parameters.AddWithValue("?", txtuterus1.Text)
                cmd.Parameters.AddWithValue("?", txtuterus2.Text)
                cmd.Parameters.AddWithValue("?", txtuterus3.Text)
                cmd.Parameters.AddWithValue("?", txtimp1.Text)
                cmd.Parameters.AddWithValue("?", txtimp2.Text)
                cmd.ExecuteNonQuery()
                ' The next entry number is computed locally instead of being queried again. If 42
                ' was just saved, Val gives 42 and the box shows 43. Val of an empty or
                ' non-numeric box is 0, which gives 1.
                txtentryno.Text = Val(txtentryno.Text) + 1
                ' Printing runs only after the insert succeeds. If lowerabdomenprint throws, the
                ' row is already saved and only the message appears.
                lowerabdomenprint()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Builds the print source for printshow. reporta is emptied, then one row is written with the
    ''' company header from homepage followed by the patient and finding fields, so reporta holds
    ''' just the current report. The method has no Try of its own and runs outside any transaction,
    ''' so its exceptions reach the caller's Catch.
    ''' </summary>
    Sub lowerabdomenprint()
        ' The delete finishes before the insert, so whatever reads reporta sees only the row
        ' written below.
        cmd = New OleDb.OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        cmd.ExecuteNonQuery()
        ' The 22 listed columns take 22 positional values in the order added below: r1 to r3 get
        ' the header labels, and r4 onward get the form fields. r15 is not listed and gets no
        ' value from this statement.
        cmd = New OleDb.OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
        cmd.Parameters.AddWithValue("?", homepage.Labelcompany.Text)
        cmd.Parameters.AddWithValue("?", homepage.Labeladd1.Text)
        cmd.Parameters.AddWithValue("?", homepage.Labeladd2.Text)
        cmd.Parameters.AddWithValue("?", txtname.Text)
        cmd.Parameters.AddWithValue("?", txtage.Text)
        cmd.Parameters.AddWithValue("?", txtgender.Text)
        cmd.Parameters.AddWithValue("?", txtaddress.Text)
        cmd.Parameters.AddWithValue("?", txtregno.Text)
        cmd.Parameters.AddWithValue("?", ComboBox1.Text)
        cmd.Parameters.AddWithValue("?", txtpayment.Text)
        cmd.Parameters.AddWithValue("?", cmbrefby.Text)
        cmd.Parameters.AddWithValue("?", txtkidneys1.Text)
        cmd.Parameters.AddWithValue("?", txtkidneys2.Text)
        cmd.Parameters.AddWithValue("?", txtkidneys3.Text)
        cmd.Parameters.AddWithValue("?", txtkidneys4.Text)
        cmd.Parameters.AddWithValue("?", txtureters.Text)
        cmd.Parameters.AddWithValue("?", txtub.Text)
        cmd.Parameters.AddWithValue("?", txtuterus1.Text)
        cmd.Parameters.AddWithValue("?", txtuterus2.Text)
        cmd.Parameters.AddWithValue("?", txtuterus3.Text)
        cmd.Parameters.AddWithValue("?", txtimp1.Text)
        cmd.Parameters.AddWithValue("?", txtimp2.Text)
        cmd.ExecuteNonQuery()
        ' The string "lowerabdomen" is placed in printshow's label before Show, so it is already
        ' set when printshow appears.
        printshow.Label1printshow.Text = "lowerabdomen"
        ' Because it is an owned form, printshow stays in front of this form and minimizes and
        ' closes with it.
        Me.AddOwnedForm(printshow)
        printshow.Show()

    End Sub
    Private Sub lowerabdomenreport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The picture stays hidden until CheckBox1 is checked.
        PictureBox1.Hide()
        Try
            cmd = New OleDb.OleDbCommand("select * from registration order by regid asc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                ' The list shows column index 2 of the select * result, so the column order of
                ' registration decides what appears. cmbregno_SelectedIndexChanged then matches
                ' the chosen text against regid.
                cmbregno.Items.Add(reader(2))

            End While
            reader.Close()
            ' Referring doctors are loaded alphabetically. A name can also be typed, because only
            ' the combo's Text is saved.
            cmd = New OleDb.OleDbCommand("select doctorname from doctornameentry order by doctorname asc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbrefby.Items.Add(reader(0))
            End While
            reader.Close()
            ' max over an empty table is NULL, so the IsDBNull branch starts numbering at 1. With
            ' entries up to 41, the query returns 42.
            cmd = New OleDb.OleDbCommand("select max(entryno)+1 from lowerabdomen", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) Then
                    txtentryno.Text = 1
                Else
                    txtentryno.Text = reader(0)

                End If

            End While
            reader.Close()
            ' Distinct regno values fill the edit list, one item per patient who already has an
            ' entry, however many entries that patient has.
            cmd = New OleDb.OleDbCommand("select distinct regno from lowerabdomen order by regno asc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbrednoedit.Items.Add(reader(0))
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Closing this form also closes printshow if it was opened as an owned form.
        Close()
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            PictureBox1.Show()
        Else
            PictureBox1.Hide()
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' The update is a replace: the old row is deleted and the full row is inserted again with
        ' the current field values.
        If MsgBox("S U C C E S S - U P D AT E", vbYesNo + MsgBoxStyle.Information) = vbYes Then
            Dim tx As OleDb.OleDbTransaction = Nothing
            Try
                ' The delete and insert share tx, so the old row is removed only if its
                ' replacement is written. Each command must be given tx because the connection has
                ' a pending transaction.
                tx = cnt.BeginTransaction()
                ' The row removed is keyed by ComboBox2.Text, while the inserted row carries
                ' txtentryno.Text. These match after choosing from ComboBox2; if txtentryno was
                ' edited, the record ends up under the new number.
                cmd = New OleDb.OleDbCommand("delete from lowerabdomen where entryno=?", cnt, tx)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
                cmd = New OleDb.OleDbCommand("insert into lowerabdomen values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt, tx)
                cmd.Parameters.AddWithValue("?", txtentryno.Text)
                cmd.Parameters.AddWithValue("?", datetimepickerservicedt.Text)
                cmd.Parameters.AddWithValue("?", txtregno.Text)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                cmd.Parameters.AddWithValue("?", txtage.Text)
                cmd.Parameters.AddWithValue("?", txtgender.Text)
                cmd.Parameters.AddWithValue("?", txtaddress.Text)
                cmd.Parameters.AddWithValue("?", ComboBox1.Text)
                cmd.Parameters.AddWithValue("?", txtpayment.Text)
                cmd.Parameters.AddWithValue("?", cmbrefby.Text)
                cmd.Parameters.AddWithValue("?", txtkidneys1.Text)
                cmd.Parameters.AddWithValue("?", txtkidneys2.Text)
                cmd.Parameters.AddWithValue("?", txtkidneys3.Text)
                cmd.Parameters.AddWithValue("?", txtkidneys4.Text)
                cmd.Parameters.AddWithValue("?", txtureters.Text)
                cmd.Parameters.AddWithValue("?", txtub.Text)
                cmd.Parameters.AddWithValue("?", txtuterus1.Text)
                cmd.Parameters.AddWithValue("?", txtuterus2.Text)
                cmd.Parameters.AddWithValue("?", txtuterus3.Text)
                cmd.Parameters.AddWithValue("?", txtimp1.Text)
                cmd.Parameters.AddWithValue("?", txtimp2.Text)
                cmd.ExecuteNonQuery()
                ' Commit comes before printing, so lowerabdomenprint runs without tx, and the
                ' update stands even if printing fails.
                tx.Commit()
                lowerabdomenprint()

            Catch ex As Exception
                ' After Commit the transaction's Connection is Nothing. This guard therefore skips
                ' Rollback when the failure came from printing, and rolls back only when the
                ' delete or insert failed.
                If tx IsNot Nothing AndAlso tx.Connection IsNot Nothing Then tx.Rollback()
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub cmbrednoedit_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrednoedit.SelectedIndexChanged
        Try

            ' Choosing a registration that already has entries switches to edit mode. Delete and
            ' update appear, save is hidden, and the registration picker is locked so its handler
            ' cannot overwrite the loaded patient fields.
            Button2.Show()
            Button4.Show()
            Button3.Hide()
            cmbregno.Enabled = False
            ' The list is cleared first, so repeated selections do not accumulate entry numbers
            ' from earlier patients.
            ComboBox2.Items.Clear()
            cmd = New OleDb.OleDbCommand("select distinct entryno from lowerabdomen where regno=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbrednoedit.Text)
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
            ' A DataSet is filled here instead of using the shared reader, and the chosen entry
            ' number is the only parameter.
            Dim ds As New DataSet
            Dim strdata As String = "select * from lowerabdomen where entryno=?"
            Dim da As New OleDb.OleDbDataAdapter(strdata, cnt)
            da.SelectCommand.Parameters.AddWithValue("?", ComboBox2.Text)
            Dim builder As New OleDb.OleDbCommandBuilder(da)
            da.Fill(ds, "lowerabdomen")

            ' Rows(0) throws when no row matches, and the Catch shows that as a message. Items 0
            ' to 20 follow the inserts' column order. A NULL column cannot convert to text and
            ' throws at that field, which leaves every field after it holding its earlier value.
            txtentryno.Text = ds.Tables(0).Rows(0).Item(0)
            ' The stored date text goes back to the picker, which parses it. Text it cannot parse
            ' throws here, and the later fields are then not filled.
            datetimepickerservicedt.Text = ds.Tables(0).Rows(0).Item(1)
            txtregno.Text = ds.Tables(0).Rows(0).Item(2)
            txtname.Text = ds.Tables(0).Rows(0).Item(3)
            txtage.Text = ds.Tables(0).Rows(0).Item(4)
            txtgender.Text = ds.Tables(0).Rows(0).Item(5)
            txtaddress.Text = ds.Tables(0).Rows(0).Item(6)
            ComboBox1.Text = ds.Tables(0).Rows(0).Item(7)
            txtpayment.Text = ds.Tables(0).Rows(0).Item(8)
            cmbrefby.Text = ds.Tables(0).Rows(0).Item(9)
            txtkidneys1.Text = ds.Tables(0).Rows(0).Item(10)
            txtkidneys2.Text = ds.Tables(0).Rows(0).Item(11)
            txtkidneys3.Text = ds.Tables(0).Rows(0).Item(12)
            txtkidneys4.Text = ds.Tables(0).Rows(0).Item(13)
            txtureters.Text = ds.Tables(0).Rows(0).Item(14)
            txtub.Text = ds.Tables(0).Rows(0).Item(15)
            txtuterus1.Text = ds.Tables(0).Rows(0).Item(16)
            txtuterus2.Text = ds.Tables(0).Rows(0).Item(17)
            txtuterus3.Text = ds.Tables(0).Rows(0).Item(18)
            txtimp1.Text = ds.Tables(0).Rows(0).Item(19)
            txtimp2.Text = ds.Tables(0).Rows(0).Item(20)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Once the user answers Yes, every lowerabdomen row with the chosen entry number is
        ' deleted. The lookup lists are not reloaded here.
        If MsgBox("S U C C E S S - D E L E T E", vbYesNo + MsgBoxStyle.Information) = vbYes Then
            Try
                cmd = New OleDb.OleDbCommand("delete from lowerabdomen where entryno=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
End Class
