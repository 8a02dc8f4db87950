' Records a pregnancy whole-abdomen ultrasound entry for a registered patient in the
' wholeabdomenpregnancy table, and can load, update or delete earlier entries. On load, the form
' fills its pick lists and proposes the next entry number. Choosing a registration number in
' cmbregno copies patient details into the text boxes. Choosing a number in cmbrednoedit, then an
' entry in cmbentryno, switches the form to edit mode and loads that stored row. Every insert and
' update goes through the shared cmd using AddEntryParameters, then calls wholeabdomenpregency to
' rebuild the single-row reporta table and open printshow.
Imports System.Data.OleDb

Public Class wholeabdomnewithpregnancy

    Private Sub wholeabdomnewithpregnancy_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Update and delete stay hidden until an existing registration is chosen in cmbrednoedit,
        ' which shows them and hides the entry button.
        PictureBox1.Hide()
        Button4.Hide()
        Button2.Hide()
        Try
            cmd = New OleDbCommand("select * from registration order by regid asc", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                ' Takes the third column (index 2) of each registration row, in regid order.
                cmbregno.Items.Add(reader.Item(2))
            Loop
            reader.Close()


            cmd = New OleDbCommand("select distinct regno from wholeabdomenpregnancy order by regno asc", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                cmbrednoedit.Items.Add(reader.Item(0))
            Loop
            reader.Close()


            ' The next entry number is one past the largest stored one, so a maximum of 41 gives
            ' 42.
            cmd = New OleDbCommand("select max(entryno)+1 from wholeabdomenpregnancy", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                ' On an empty table MAX returns NULL, which reaches the reader as DBNull, so
                ' numbering starts at 1.
                If (IsDBNull(reader(0))) Then
                    txtentryno.Text = 1
                Else
                    txtentryno.Text = reader(0)
                End If
            Loop
            reader.Close()

            cmd = New OleDbCommand("select doctorname from doctornameentry order by doctorname asc", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                cmbrefby.Items.Add(reader.Item(0))
            Loop
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub

    Private Sub cmbregno_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbregno.SelectedIndexChanged
        Try

            ' Resets the fields first, so that if no registration matches, the form shows 0 rather
            ' than the previous patient's details.
            txtpayment.Text = 0
            txtname.Text = 0
            txtage.Text = 0
            txtgender.Text = 0
            txtaddress.Text = 0
            txtregno.Text = 0
            txtpayment.Text = 0

            cmd = New OleDbCommand("select namepatient,age,sex,address1,regid,paidfee from registration where regid=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbregno.Text)
            reader = cmd.ExecuteReader
            ' If more than one row matches, the last row read is the one left in the boxes.
            Do While reader.Read = True
                txtname.Text = reader.Item(0).ToString()
                txtage.Text = reader.Item(1).ToString()
                txtgender.Text = reader.Item(2).ToString()
                txtaddress.Text = reader.Item(3).ToString()
                txtregno.Text = reader.Item(4).ToString()
                txtpayment.Text = reader.Item(5).ToString()
            Loop
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The insert runs only when the user answers Yes to the prompt.
        If MsgBox("S U C C E S S - E N T R Y", vbInformation + vbYesNo) = MsgBoxResult.Yes Then
            Try


                ' No column list is given, so the 29 placeholders are filled positionally, in the
                ' exact order AddEntryParameters adds them, and that order must match the table's
                ' column order.
                cmd = New OleDbCommand("insert into wholeabdomenpregnancy values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                AddEntryParameters()
                cmd.ExecuteNonQuery()

                ' Advances the proposed number locally after a successful insert, so "41" becomes
                ' 42, without re-querying the table.
                txtentryno.Text = Val(txtentryno.Text) + 1

                Call wholeabdomenpregency()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Appends the 29 form values to whatever command is currently in cmd. It must be called after
    ''' that command is created and before it runs. OleDb ignores the "?" names and binds by
    ''' position, so reordering these lines changes which column receives each value.
    ''' cmbentryno_SelectedIndexChanged reads the columns back using indexes 0 to 28 in this same
    ''' order.
    ''' </summary>
    Private Sub AddEntryParameters()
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
        cmd.Parameters.AddWithValue("?", txtliver1.Text)
        cmd.Parameters.AddWithValue("?", txtliver2.Text)
        cmd.Parameters.AddWithValue("?", txtgb.Text)
        cmd.Parameters.AddWithValue("?", txtcbd.Text)
        cmd.Parameters.AddWithValue("?", txtportalsys.Text)
        cmd.Parameters.AddWithValue("?", txtpancreas1.Text)
        cmd.Parameters.AddWithValue("?", txtpancereas2.Text)
        cmd.Parameters.AddWithValue("?", txtspleen.Text)
        cmd.Parameters.AddWithValue("?", txtkineys1.Text)
        cmd.Parameters.AddWithValue("?", txtkineys2.Text)
        cmd.Parameters.AddWithValue("?", txtureters.Text)
        cmd.Parameters.AddWithValue("?", txtub.Text)
        cmd.Parameters.AddWithValue("?", txtuterus1.Text)
        cmd.Parameters.AddWithValue("?", txtuterus2.Text)
        cmd.Parameters.AddWithValue("?", txtuterus3.Text)
        cmd.Parameters.AddWithValue("?", txtuterus4.Text)
        cmd.Parameters.AddWithValue("?", txtbloveries.Text)
        cmd.Parameters.AddWithValue("?", txtimp1.Text)
        cmd.Parameters.AddWithValue("?", txtimp2.Text)
    End Sub


    ''' <summary>
    ''' Empties reporta first, so it holds only the entry just saved or updated.
    ''' </summary>
    Sub wholeabdomenpregency()
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        ' There are thirty columns with r15 skipped and thirty parameters, matched by position.
        ' The entry number and service date are not copied.
        cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
        ' The first three report columns hold the header text taken from the homepage form's
        ' labels.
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
        cmd.Parameters.AddWithValue("?", txtliver1.Text)
        cmd.Parameters.AddWithValue("?", txtliver2.Text)
        cmd.Parameters.AddWithValue("?", txtgb.Text)
        cmd.Parameters.AddWithValue("?", txtcbd.Text)
        cmd.Parameters.AddWithValue("?", txtportalsys.Text)
        cmd.Parameters.AddWithValue("?", txtpancreas1.Text)
        cmd.Parameters.AddWithValue("?", txtpancereas2.Text)
        cmd.Parameters.AddWithValue("?", txtspleen.Text)
        cmd.Parameters.AddWithValue("?", txtkineys1.Text)
        cmd.Parameters.AddWithValue("?", txtkineys2.Text)
        cmd.Parameters.AddWithValue("?", txtureters.Text)
        cmd.Parameters.AddWithValue("?", txtub.Text)
        cmd.Parameters.AddWithValue("?", txtuterus1.Text)
        cmd.Parameters.AddWithValue("?", txtuterus2.Text)
        ' Unlike the table order, uterus4 is written to r27 just after uterus2, bloveries to r28,
        ' imp1 and imp2 to r29 and r30, and uterus3 goes last to r31.
        cmd.Parameters.AddWithValue("?", txtuterus4.Text)
        cmd.Parameters.AddWithValue("?", txtbloveries.Text)
        cmd.Parameters.AddWithValue("?", txtimp1.Text)
        cmd.Parameters.AddWithValue("?", txtimp2.Text)
        cmd.Parameters.AddWithValue("?", txtuterus3.Text)
        cmd.ExecuteNonQuery()
        ' Sets printshow's label text before showing printshow as a form owned by this one.
        printshow.Label1printshow.Text = "wholeabdomenwithpregnancy"
        Me.AddOwnedForm(printshow)
        printshow.Show()
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            PictureBox1.Show()
        Else
            PictureBox1.Hide()
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub cmbrednoedit_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrednoedit.SelectedIndexChanged
        Try
            ' Switches the form into edit mode; cmbregno is disabled so the patient being edited
            ' cannot be swapped for a registration lookup.
            Button2.Show()
            Button4.Show()
            Button3.Hide()
            cmbregno.Enabled = False
            ' Clears the list so entries belonging to the previously chosen registration number do
            ' not remain.
            cmbentryno.Items.Clear()
            cmd = New OleDbCommand("select distinct entryno from wholeabdomenpregnancy where regno=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbrednoedit.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                cmbentryno.Items.Add(reader.Item(0))
            Loop
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmbentryno_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbentryno.SelectedIndexChanged
        Try
            Dim da As OleDbDataAdapter
            Dim dbcmbl As OleDbCommandBuilder
            Dim ds As DataSet

            ds = New DataSet
            Dim search As String = "select * from wholeabdomenpregnancy where entryno=?"
            da = New OleDbDataAdapter(search, cnt)
            ' Entry numbers are looked up alone, without the registration number, so the first row
            ' with that entryno is the one loaded.
            da.SelectCommand.Parameters.AddWithValue("?", cmbentryno.Text)
            dbcmbl = New OleDbCommandBuilder(da)
            da.Fill(ds, "wholeabdomenpregnancy")
            ' If no row matches, Rows(0) throws and the message box shows the error. A DBNull
            ' column cannot convert to String, so loading stops at that field and the later boxes
            ' keep their old values.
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
            txtliver1.Text = ds.Tables(0).Rows(0).Item(10)
            txtliver2.Text = ds.Tables(0).Rows(0).Item(11)
            txtgb.Text = ds.Tables(0).Rows(0).Item(12)
            txtcbd.Text = ds.Tables(0).Rows(0).Item(13)
            txtportalsys.Text = ds.Tables(0).Rows(0).Item(14)
            txtpancreas1.Text = ds.Tables(0).Rows(0).Item(15)
            txtpancereas2.Text = ds.Tables(0).Rows(0).Item(16)
            txtspleen.Text = ds.Tables(0).Rows(0).Item(17)
            txtkineys1.Text = ds.Tables(0).Rows(0).Item(18)
            txtkineys2.Text = ds.Tables(0).Rows(0).Item(19)
            txtureters.Text = ds.Tables(0).Rows(0).Item(20)
            txtub.Text = ds.Tables(0).Rows(0).Item(21)
            txtuterus1.Text = ds.Tables(0).Rows(0).Item(22)
            txtuterus2.Text = ds.Tables(0).Rows(0).Item(23)

            txtuterus3.Text = ds.Tables(0).Rows(0).Item(24)
            txtuterus4.Text = ds.Tables(0).Rows(0).Item(25)
            txtbloveries.Text = ds.Tables(0).Rows(0).Item(26)
            txtimp1.Text = ds.Tables(0).Rows(0).Item(27)
            txtimp2.Text = ds.Tables(0).Rows(0).Item(28)


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If MsgBox("S U C C E S S -U P D A T E", vbInformation + vbYesNo) = MsgBoxResult.Yes Then
            ' Declared outside Try so the Catch block can roll back a transaction that was
            ' started.
            Dim tx As OleDbTransaction = Nothing
            Try
                ' The update is a delete followed by a reinsert. Both commands are enlisted in one
                ' transaction so a failed insert cannot leave the entry deleted.
                tx = cnt.BeginTransaction()
                cmd = New OleDbCommand("delete from wholeabdomenpregnancy where entryno=?", cnt)
                cmd.Transaction = tx
                cmd.Parameters.AddWithValue("?", cmbentryno.Text)
                cmd.ExecuteNonQuery()
                cmd = New OleDbCommand("insert into wholeabdomenpregnancy values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                cmd.Transaction = tx
                ' The reinserted entry takes its number from txtentryno, which was loaded from the
                ' stored row, so it keeps the same entry number unless the box was edited.
                AddEntryParameters()
                cmd.ExecuteNonQuery()
                tx.Commit()
                ' Cleared after commit so that an error while building the report does not attempt
                ' a rollback on an already committed transaction.
                tx = Nothing
                Call wholeabdomenpregency()
            Catch ex As Exception
                If tx IsNot Nothing Then tx.Rollback()
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If MsgBox("S U C C E S S -D E L E T E", vbInformation + vbYesNo) = MsgBoxResult.Yes Then
            Try
                ' Deletes every row with the selected entry number, with no transaction and no
                ' refresh of the combo boxes.
                cmd = New OleDbCommand("delete from wholeabdomenpregnancy where entryno=?", cnt)
                cmd.Parameters.AddWithValue("?", cmbentryno.Text)
                cmd.ExecuteNonQuery()
            Catch ex As Exception
                MsgBox(ex.Message)

            End Try
        End If
    End Sub
End Class
