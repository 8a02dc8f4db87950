' Saves a property sale entry to an OleDb database, updates it, and prepares it for printing.
' Button4 inserts a header row into saleproperties, then one child row per grid row into
' salepropertiesnew and salepropertiesold, all keyed by cmbentryno. Button1 updates the header,
' then updates or inserts each child row. Both handlers run every command through the same cmd,
' reader and cnt objects, so a reader must be closed before the next command runs on cnt. After
' writing, both call printsetup, which stages one row in reporta and opens the print form. The
' TextChanged handlers keep txtvalue equal to qty times rate plus extra amount.
Imports System.Data.OleDb

Partial Public Class saleproperties
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Save handler. The checks run in a fixed order: new grid, old grid, rate type, agent,
    ''' product, party. The first check that fails shows a message, moves focus to the field, and
    ''' writes nothing.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If DataGridView1new.Rows.Count = 0 Then

            MsgBox("<-- Please Fill New Properties Detils -->")
            txtmauza1.Select()
        Else

            ' Reached only when the new-properties grid has at least one row; the old-properties
            ' grid must also have one.
            If DataGridView2old.Rows.Count = 0 Then

                MsgBox("<-- Please Fill old Properties Detils -->")
                txtkhatanoold.Select()

            Else

                If cmbtypeper.Text = "" Then

                    MsgBox("Please Select Rate Per")
                    cmbtypeper.Select()

                Else

                    If cmbagentname.Text = "" Then

                        MsgBox("Please Select Agent Name")
                        cmbagentname.Select()


                    Else

                        If cmbsidename.Text = "" Then

                            MsgBox("Please Select Product Name")
                            cmbsidename.Select()


                        Else

                            ' A single space counts as empty as well as "". The form resets
                            ' RichTextBox2 to " " after a save, so that reset value must fail this
                            ' check. Focus goes to cmbparty, not to the text box itself.
                            If RichTextBox2.Text = " " Or RichTextBox2.Text = "" Then

                                MsgBox("Please Select Party(Saler) Name")
                                cmbparty.Select()


                            Else

                                ' For CASH payments the other-payment type is forced to CASH
                                ' before it is stored in column 20 of the insert.
                                If cmbpaymenttype.Text = "CASH" Then

                                    cmbothertype.Text = "CASH"

                                End If

                                ' Only a Yes answer writes anything; No leaves the form unchanged.
                                If MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = vbYes Then

                                    Try
                                        ' Closes the reader from an earlier lookup so cnt is free
                                        ' for the insert. If reader is Nothing, the exception is
                                        ' caught below and nothing is inserted.
                                        reader.Close()
                                        ' The 26 unnamed placeholders are bound by position, and
                                        ' there is no column list. So the AddWithValue calls below
                                        ' must stay in the table's own column order. Adding or
                                        ' moving a column in saleproperties means changing both
                                        ' this SQL and the parameter order.
                                        cmd = New OleDb.OleDbCommand("insert into saleproperties values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?  )", cnt)
                                        cmd.Parameters.AddWithValue("?", cmbentryno.Text)
                                        cmd.Parameters.AddWithValue("?", DATETIMEPIKERreg.Text)
                                        cmd.Parameters.AddWithValue("?", RichTextBox2.Text)
                                        cmd.Parameters.AddWithValue("?", txtflotnoold1.Text)
                                        cmd.Parameters.AddWithValue("?", txtplotnonew1.Text)
                                        cmd.Parameters.AddWithValue("?", txtkhatanoold.Text)
                                        cmd.Parameters.AddWithValue("?", txtkhatanonew1.Text)
                                        cmd.Parameters.AddWithValue("?", txtrakbanonew1.Text)
                                        cmd.Parameters.AddWithValue("?", txtkittano.Text)
                                        cmd.Parameters.AddWithValue("?", txtdemandno.Text)
                                        cmd.Parameters.AddWithValue("?", cmbtypeper.Text)
                                        cmd.Parameters.AddWithValue("?", txtqty.Text)
                                        cmd.Parameters.AddWithValue("?", txtrate.Text)
                                        cmd.Parameters.AddWithValue("?", txtextraamt.Text)
                                        cmd.Parameters.AddWithValue("?", txtvalue.Text)
                                        cmd.Parameters.AddWithValue("?", cmbagentname.Text)
                                        cmd.Parameters.AddWithValue("?", cmbsidename.Text)
                                        cmd.Parameters.AddWithValue("?", txtpaymentamt.Text)
                                        cmd.Parameters.AddWithValue("?", cmbpaymenttype.Text)
                                        cmd.Parameters.AddWithValue("?", cmbothertype.Text)
                                        cmd.Parameters.AddWithValue("?", txtchddno.Text)
                                        cmd.Parameters.AddWithValue("?", txtagentrateper.Text)
                                        cmd.Parameters.AddWithValue("?", txtmauza1.Text)
                                        cmd.Parameters.AddWithValue("?", txtrakbanoold1.Text)
                                        cmd.Parameters.AddWithValue("?", txtowner.Text)
                                        cmd.Parameters.AddWithValue("?", txtrelation.Text)
                                        ' Each ExecuteNonQuery takes effect on its own. If a child
                                        ' insert below throws, the header row and any child rows
                                        ' already written stay in the table, and the Catch only
                                        ' shows the message.
                                        cmd.ExecuteNonQuery()

                                        For i = 0 To DataGridView1new.Rows.Count - 1  ' for incriment for new 
                                            cmd = New OleDb.OleDbCommand("insert into salepropertiesnew values(?,?,?,?,?,?)", cnt)
                                            cmd.Parameters.AddWithValue("?", cmbentryno.Text)
                                            cmd.Parameters.AddWithValue("?", DataGridView1new.Rows(i).Cells(4).Value & "")
                                            cmd.Parameters.AddWithValue("?", DataGridView1new.Rows(i).Cells(0).Value & "")
                                            cmd.Parameters.AddWithValue("?", DataGridView1new.Rows(i).Cells(1).Value & "")
                                            cmd.Parameters.AddWithValue("?", DataGridView1new.Rows(i).Cells(2).Value & "")
                                            cmd.Parameters.AddWithValue("?", DataGridView1new.Rows(i).Cells(3).Value & "")
                                            cmd.ExecuteNonQuery()
                                        Next

                                        For i = 0 To DataGridView2old.Rows.Count - 1  ' for incriment for old  
                                            cmd = New OleDb.OleDbCommand("insert into salepropertiesold values(?,?,?,?,?)", cnt)
                                            cmd.Parameters.AddWithValue("?", cmbentryno.Text)
                                            cmd.Parameters.AddWithValue("?", DataGridView2old.Rows(i).Cells(3).Value & "")
                                            cmd.Parameters.AddWithValue("?", DataGridView2old.Rows(i).Cells(0).Value & "")
                                            cmd.Parameters.AddWithValue("?", DataGridView2old.Rows(i).Cells(1).Value & "")
                                            cmd.Parameters.AddWithValue("?", DataGridView2old.Rows(i).Cells(2).Value & "")
                                            cmd.ExecuteNonQuery()
                                        Next

                                        ' Runs before the fields are cleared, so the report row
                                        ' and print form get the values just saved.
                                        Call printsetup()

                                        ' Gets the next entry number as the highest stored entryno
                                        ' plus one; for example, a maximum of 41 gives 42. The
                                        ' query returns a single row, so the loop body runs once.
                                        cmd = New OleDb.OleDbCommand("select max(entryno)+1 from saleproperties", cnt)
                                        reader = cmd.ExecuteReader
                                        While reader.Read
                                            ' MAX over an empty table returns NULL, so the first
                                            ' entry ever saved leads to number 1.
                                            If IsDBNull(reader(0)) Then

                                                cmbentryno.Text = 1
                                            Else

                                                cmbentryno.Text = reader(0)


                                            End If
                                        End While
                                        ' Must be closed here, or the next command on cnt (in this
                                        ' handler or another) would fail while the reader is still
                                        ' open.
                                        reader.Close()

                                        ' Resets the form for the next entry. Integer 0 assigned
                                        ' to Text shows as "0". Combo boxes are emptied, other
                                        ' type goes back to CASH, and RichTextBox2 gets the single
                                        ' space that the party check treats as empty. The two
                                        ' grids, txtowner and txtrelation are not touched here.
                                        cmbparty.Text = ""
                                        txtflotnoold1.Text = 0
                                        txtplotnonew1.Text = 0
                                        txtkhatanoold.Text = 0
                                        txtkhatanonew1.Text = 0
                                        txtrakbanonew1.Text = 0
                                        txtkittano.Text = 0
                                        txtdemandno.Text = 0

                                        cmbtypeper.Text = ""
                                        txtqty.Text = 0
                                        txtrate.Text = 0
                                        txtextraamt.Text = 0
                                        txtvalue.Text = 0
                                        cmbagentname.Text = ""
                                        cmbsidename.Text = ""
                                        txtpaymentamt.Text = 0
                                        cmbpaymenttype.Text = ""
                                        cmbothertype.Text = "CASH"
                                        txtchddno.Text = 0
                                        txtagentrateper.Text = 0
                                        txtmauza1.Text = 0
                                        txtrakbanoold1.Text = 0
                                        RichTextBox2.Text = " "
                                        ' Focus returns to the date picker, the first field of a
                                        ' new entry.
                                        DATETIMEPIKERreg.Select()


                                    Catch ex As Exception

                                        ' Any database or conversion error ends up here and is
                                        ' only shown in a message; rows written before the error
                                        ' remain.
                                        MsgBox(ex.Message)


                                    End Try
                                End If
                            End If
                        End If
                    End If

                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Update handler for the entry in cmbentryno. It runs the same field checks as the save
    ''' handler but does not require either grid to have rows. It also does not reset the form
    ''' afterwards, so the same entry stays loaded.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If cmbtypeper.Text = "" Then

            MsgBox("Please Select Rate Per")
            cmbtypeper.Select()

        Else

            If cmbagentname.Text = "" Then

                MsgBox("Please Select Agent Name")
                cmbagentname.Select()


            Else

                If cmbsidename.Text = "" Then

                    MsgBox("Please Select Product Name")
                    cmbsidename.Select()


                Else

                    If RichTextBox2.Text = "" Or RichTextBox2.Text = " " Then

                        MsgBox("Please Select Party(Saler) Name")
                        cmbparty.Select()


                    Else

                        ' Only a Yes answer runs the update, the child-row writes and printing.
                        If MsgBox("S U C C E S S - U P D A T E & GO TO PRINTING....", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = vbYes Then

                            Try
                                ' Frees cnt from any open reader before the update. A Nothing
                                ' reader raises an exception that the Catch reports.
                                reader.Close()
                                ' 26 SET placeholders plus the WHERE key, bound by position in the
                                ' order of the AddWithValue calls below. entryno is set to the
                                ' same cmbentryno value it is matched on, so the key does not
                                ' change. If no row has that entryno, nothing is updated and no
                                ' error is raised.
                                cmd = New OleDb.OleDbCommand("update saleproperties set entryno=?,entrydate=?,partyname=?,flotnoold=?,flotnonew=?,khatanoold=?,khatanonew=?,rakbano=?,kittano=?,demandno=?,ratepertype=?,qtyper=?,rateper=?,extraexp=?,totalamt=?,agentname=?,sidename=?,paymentamt=?,paymenttype=?,otherpaymenttype=?,chddserialno=?,agentrateper=?,mauzano=?,rakbaold=?,ownerdetail=?,relationdetail=? where entryno=?", cnt)
                                cmd.Parameters.AddWithValue("?", cmbentryno.Text)
                                cmd.Parameters.AddWithValue("?", DATETIMEPIKERreg.Text)
                                cmd.Parameters.AddWithValue("?", RichTextBox2.Text)
                                cmd.Parameters.AddWithValue("?", txtflotnoold1.Text)
                                cmd.Parameters.AddWithValue("?", txtplotnonew1.Text)
                                cmd.Parameters.AddWithValue("?", txtkhatanoold.Text)
                                cmd.Parameters.AddWithValue("?", txtkhatanonew1.Text)
                                cmd.Parameters.AddWithValue("?", txtrakbanonew1.Text)
                                cmd.Parameters.AddWithValue("?", txtkittano.Text)
                                cmd.Parameters.AddWithValue("?", txtdemandno.Text)
                                cmd.Parameters.AddWithValue("?", cmbtypeper.Text)
                                cmd.Parameters.AddWithValue("?", txtqty.Text)
                                cmd.Parameters.AddWithValue("?", txtrate.Text)
                                cmd.Parameters.AddWithValue("?", txtextraamt.Text)
                                cmd.Parameters.AddWithValue("?", txtvalue.Text)
                                cmd.Parameters.AddWithValue("?", cmbagentname.Text)
                                cmd.Parameters.AddWithValue("?", cmbsidename.Text)
                                cmd.Parameters.AddWithValue("?", txtpaymentamt.Text)
                                cmd.Parameters.AddWithValue("?", cmbpaymenttype.Text)
                                cmd.Parameters.AddWithValue("?", cmbothertype.Text)
                                cmd.Parameters.AddWithValue("?", txtchddno.Text)
                                cmd.Parameters.AddWithValue("?", txtagentrateper.Text)
                                cmd.Parameters.AddWithValue("?", txtmauza1.Text)
                                cmd.Parameters.AddWithValue("?", txtrakbanoold1.Text)
                                cmd.Parameters.AddWithValue("?", txtowner.Text)
                                cmd.Parameters.AddWithValue("?", txtrelation.Text)
                                ' Supplies the WHERE entryno value; it must stay the last
                                ' parameter added.
                                cmd.Parameters.AddWithValue("?", cmbentryno.Text)
                                cmd.ExecuteNonQuery()
                                reader.Close()

                                ' For each new-grid row, looks for an existing child row with the
                                ' same entryno and ascno. If one exists it is updated, otherwise a
                                ' row is inserted. For example, entry 12 with grid ascno values 1,
                                ' 2 and 3, where only 1 and 2 are stored, updates two rows and
                                ' inserts one. Stored child rows with no matching grid row are
                                ' left as they are.
                                For i = 0 To DataGridView1new.Rows.Count - 1
                                    cmd = New OleDb.OleDbCommand("select * from salepropertiesnew where entryno=? and ascno=?", cnt)
                                    cmd.Parameters.AddWithValue("?", cmbentryno.Text)
                                    cmd.Parameters.AddWithValue("?", DataGridView1new.Rows(i).Cells(4).Value & "")
                                    reader = cmd.ExecuteReader
                                    ' HasRows only tells whether a match exists. The reader is
                                    ' closed in both branches before the next ExecuteNonQuery,
                                    ' because cnt cannot run another command while it is open.
                                    If reader.HasRows Then
                                        reader.Close()
                                        ' Eight placeholders: six SET values, then entryno and
                                        ' ascno again for the WHERE clause, in that order.
                                        cmd = New OleDb.OleDbCommand("update salepropertiesnew set entryno=?,ascno=?,mauzanew=?,khatanonew=?,plotnonew=?,rakbanonew=? where entryno=? and ascno=?", cnt)
                                        cmd.Parameters.AddWithValue("?", cmbentryno.Text)
                                        cmd.Parameters.AddWithValue("?", DataGridView1new.Rows(i).Cells(4).Value & "")
                                        cmd.Parameters.AddWithValue("?", DataGridView1new.Rows(i).Cells(0).Value & "")
                                        cmd.Parameters.AddWithValue("?", DataGridView1new.Rows(i).Cells(1).Value & "")
                                        cmd.Parameters.AddWithValue("?", DataGridView1new.Rows(i).Cells(2).Value & "")
                                        cmd.Parameters.AddWithValue("?", DataGridView1new.Rows(i).Cells(3).Value & "")
                                        cmd.Parameters.AddWithValue("?", cmbentryno.Text)
                                        cmd.Parameters.AddWithValue("?", DataGridView1new.Rows(i).Cells(4).Value & "")
                                        cmd.ExecuteNonQuery()
                                    Else
                                        reader.Close()
                                        cmd = New OleDb.OleDbCommand("insert into salepropertiesnew values(?,?,?,?,?,?)", cnt)
                                        cmd.Parameters.AddWithValue("?", cmbentryno.Text)
                                        cmd.Parameters.AddWithValue("?", DataGridView1new.Rows(i).Cells(4).Value & "")
                                        cmd.Parameters.AddWithValue("?", DataGridView1new.Rows(i).Cells(0).Value & "")
                                        cmd.Parameters.AddWithValue("?", DataGridView1new.Rows(i).Cells(1).Value & "")
                                        cmd.Parameters.AddWithValue("?", DataGridView1new.Rows(i).Cells(2).Value & "")
                                        cmd.Parameters.AddWithValue("?", DataGridView1new.Rows(i).Cells(3).Value & "")
                                        cmd.ExecuteNonQuery()

                                    End If
                                    ' Closing a reader that is already closed does nothing, so
                                    ' this line only ensures no reader stays open into the next
                                    ' pass of the loop.
                                    reader.Close()
                                Next

                                ' Same update-or-insert pass for the old-properties grid, keyed on
                                ' entryno and the ascno in cell 3.
                                For i = 0 To DataGridView2old.Rows.Count - 1
                                    cmd = New OleDb.OleDbCommand("select * from salepropertiesold where entryno=? and ascno=?", cnt)
                                    cmd.Parameters.AddWithValue("?", cmbentryno.Text)
                                    cmd.Parameters.AddWithValue("?", DataGridView2old.Rows(i).Cells(3).Value & "")
                                    reader = cmd.ExecuteReader
                                    If reader.HasRows Then
                                        reader.Close()
                                        ' Seven placeholders: five SET values followed by the
                                        ' entryno and ascno for the WHERE clause.
                                        cmd = New OleDb.OleDbCommand("update salepropertiesold set entryno=?,ascno=?,khatanoold=?,plotnoold=?,rakbanoold=? where entryno=? and ascno=?", cnt)
                                        cmd.Parameters.AddWithValue("?", cmbentryno.Text)
                                        cmd.Parameters.AddWithValue("?", DataGridView2old.Rows(i).Cells(3).Value & "")
                                        cmd.Parameters.AddWithValue("?", DataGridView2old.Rows(i).Cells(0).Value & "")
                                        cmd.Parameters.AddWithValue("?", DataGridView2old.Rows(i).Cells(1).Value & "")
                                        cmd.Parameters.AddWithValue("?", DataGridView2old.Rows(i).Cells(2).Value & "")
                                        cmd.Parameters.AddWithValue("?", cmbentryno.Text)
                                        cmd.Parameters.AddWithValue("?", DataGridView2old.Rows(i).Cells(3).Value & "")
                                        cmd.ExecuteNonQuery()
                                    Else
                                        reader.Close()
                                        cmd = New OleDb.OleDbCommand("insert into salepropertiesold values(?,?,?,?,?)", cnt)
                                        cmd.Parameters.AddWithValue("?", cmbentryno.Text)
                                        cmd.Parameters.AddWithValue("?", DataGridView2old.Rows(i).Cells(3).Value & "")
                                        cmd.Parameters.AddWithValue("?", DataGridView2old.Rows(i).Cells(0).Value & "")
                                        cmd.Parameters.AddWithValue("?", DataGridView2old.Rows(i).Cells(1).Value & "")
                                        cmd.Parameters.AddWithValue("?", DataGridView2old.Rows(i).Cells(2).Value & "")
                                        cmd.ExecuteNonQuery()
                                    End If
                                    reader.Close()
                                Next

                                ' Prints the values still on the form. Unlike the save handler, no
                                ' new entry number is fetched and no field is cleared.
                                Call printsetup()

                            Catch ex As Exception

                                MsgBox(ex.Message)


                            End Try
                        End If


                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Stages the current entry for printing. All rows in reporta are deleted first, so the table
    ''' holds just the one row inserted next. The first three values come from propertiesdeal's
    ''' Label1 to Label3, TextBox8 is included, and the rest are this form's fields. The column list
    ''' skips r15, and the 30 placeholders are matched by position to the 30 AddWithValue calls
    ''' below.
    ''' </summary>
    Public Sub printsetup()
        cmd = New OleDb.OleDbCommand("delete from reporta", cnt)  'for printsetup
        cmd.ExecuteNonQuery()
        cmd = New OleDb.OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
        cmd.Parameters.AddWithValue("?", propertiesdeal.Label1.Text)
        cmd.Parameters.AddWithValue("?", propertiesdeal.Label2.Text)
        cmd.Parameters.AddWithValue("?", propertiesdeal.Label3.Text)
        cmd.Parameters.AddWithValue("?", DATETIMEPIKERreg.Text)
        cmd.Parameters.AddWithValue("?", cmbentryno.Text)
        cmd.Parameters.AddWithValue("?", RichTextBox2.Text)
        cmd.Parameters.AddWithValue("?", TextBox8.Text)
        cmd.Parameters.AddWithValue("?", txtmauza1.Text)
        cmd.Parameters.AddWithValue("?", txtkhatanonew1.Text)
        cmd.Parameters.AddWithValue("?", txtplotnonew1.Text)
        cmd.Parameters.AddWithValue("?", txtrakbanonew1.Text)
        cmd.Parameters.AddWithValue("?", txtkhatanoold.Text)
        cmd.Parameters.AddWithValue("?", txtflotnoold1.Text)
        cmd.Parameters.AddWithValue("?", txtrakbanoold1.Text)
        cmd.Parameters.AddWithValue("?", txtkittano.Text)
        cmd.Parameters.AddWithValue("?", txtdemandno.Text)
        cmd.Parameters.AddWithValue("?", txtowner.Text)
        cmd.Parameters.AddWithValue("?", txtrelation.Text)
        cmd.Parameters.AddWithValue("?", cmbtypeper.Text)
        cmd.Parameters.AddWithValue("?", txtqty.Text)
        cmd.Parameters.AddWithValue("?", txtrate.Text)
        cmd.Parameters.AddWithValue("?", txtextraamt.Text)
        cmd.Parameters.AddWithValue("?", txtvalue.Text)
        cmd.Parameters.AddWithValue("?", cmbagentname.Text)
        cmd.Parameters.AddWithValue("?", txtagentrateper.Text)
        cmd.Parameters.AddWithValue("?", cmbsidename.Text)
        cmd.Parameters.AddWithValue("?", txtpaymentamt.Text)
        cmd.Parameters.AddWithValue("?", cmbpaymenttype.Text)
        cmd.Parameters.AddWithValue("?", cmbothertype.Text)
        cmd.Parameters.AddWithValue("?", txtchddno.Text)
        cmd.ExecuteNonQuery()

        ' The label text tells printshow which report to show. AddOwnedForm makes printshow an
        ' owned form, so it stays in front of this form and is minimized and closed with it.
        printshow.Label1printshow.Text = "propertiespurbill"
        Me.AddOwnedForm(printshow)
        printshow.Show()
    End Sub

    ''' <summary>
    ''' Enter is turned into a Tab keystroke, so focus moves to the next control in tab order.
    ''' </summary>
    Private Sub txtqty_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtqty.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    ''' <summary>
    ''' txtvalue is qty times rate plus extra. Val reads the leading numeric part of the text and
    ''' gives 0 when there is none. For example, qty "2.5", rate "1000" and extra "150" give 2650,
    ''' and a blank rate gives just the extra amount. The same formula appears in all three
    ''' TextChanged handlers, so any of the three fields updates the total.
    ''' </summary>
    Private Sub txtqty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtqty.TextChanged
        txtvalue.Text = Val(txtqty.Text) * Val(txtrate.Text) + Val(txtextraamt.Text)
    End Sub

    Private Sub txtrate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtrate.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    ''' <summary>
    ''' Same total as in the quantity handler; it runs when the rate changes.
    ''' </summary>
    Private Sub txtrate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtrate.TextChanged
        txtvalue.Text = Val(txtqty.Text) * Val(txtrate.Text) + Val(txtextraamt.Text)
    End Sub

    ''' <summary>
    ''' Enter jumps straight to the agent combo box instead of following tab order. Any other key
    ''' falls through to Exit Sub with no effect.
    ''' </summary>
    Private Sub txtextraamt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtextraamt.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmbagentname.Select()
        Else
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Same total, recomputed when the extra amount changes.
    ''' </summary>
    Private Sub txtextraamt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtextraamt.TextChanged
        txtvalue.Text = Val(txtqty.Text) * Val(txtrate.Text) + Val(txtextraamt.Text)
    End Sub

    ''' <summary>
    ''' Enter moves on from the date picker like a Tab key; other keys are left to the control.
    ''' </summary>
    Private Sub DATETIMEPIKERreg_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DATETIMEPIKERreg.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        Else
        End If
    End Sub

    ''' <summary>
    ''' Empty handler: changing the date only matters when it is read as text during save, update
    ''' and printsetup.
    ''' </summary>
    Private Sub DATETIMEPIKERreg_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DATETIMEPIKERreg.ValueChanged
    End Sub
End Class
