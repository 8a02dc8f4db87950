' Handles the keyboard flow, lookup lists, record loading, deletion and detail-row building of a
' property purchase entry form. Enter moves focus along a fixed chain of fields, F3 opens a
' related entry form as an owned window, and F5 reloads a combo box's items through the shared
' cmd, reader and cnt fields. Choosing an entry number fills the header fields from
' purchaseproperties and the two grids from purchasepropertiesnew and purchasepropertiesold, all
' matched on the same entryno. Delete removes that entryno from all three tables. Button5 and
' Button6 append grid rows numbered by the counters ascnonew and ascnoold, which persist across
' clicks.
Imports System.Data.OleDb
Partial Public Class purchaseentryproperties
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Enter jumps straight to Button7, F3 opens the account entry form, and F5 rebuilds the
    ''' supplier list. Keys.Enter and Keys.Return are the same key code, so handlers testing either
    ''' react to the same key.
    ''' </summary>
    Private Sub cmbparty_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbparty.KeyDown
        If e.KeyCode = Keys.Enter Then
            Button7.Select()
        ElseIf e.KeyCode = Keys.F3 Then
            ' AddOwnedForm keeps the account form above this one and lets it minimise and close
            ' with its owner.
            AddOwnedForm(ladzerentery)
            ladzerentery.Show()
            ' The group preset here is the same group string the F5 query below filters on, so an
            ' account entered under it belongs to the supplier list this combo reloads.
            ladzerentery.cmbgroup.Text = "SUPPLIER-SUNDRY CRE"
            ladzerentery.Label18.Text = "Type"
            ladzerentery.txtname.Select()
        ElseIf e.KeyCode = Keys.F5 Then
            ' Items are cleared first so that repeated F5 presses replace the list rather than
            ' appending duplicate names.
            cmbparty.Items.Clear()
            ' Needs cnt to be open, because ExecuteReader throws on a closed connection. This
            ' branch has no Try, so a query error leaves this handler uncaught.
            cmd = New OleDbCommand("select accname from accountnameentry where accgroup='SUPPLIER-SUNDRY CRE'", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbparty.Items.Add(reader.Item(0))
            End While
            ' The reader shared by the whole form is closed here so that the next query can reuse
            ' cmd and reader.
            reader.Close()
        End If
    End Sub
    Private Sub cmbparty_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbparty.SelectedIndexChanged

    End Sub

    Private Sub txtrem_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtflotnoold1.KeyDown
        If e.KeyCode = Keys.Return Then

            ' Sending a Tab keystroke moves focus to the next control in tab order, so the order
            ' set in the designer decides where Enter lands.
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtrem_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtflotnoold1.TextChanged

    End Sub

    Private Sub TextBox2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtplotnonew1.KeyDown
        If e.KeyCode = Keys.Return Then

            SendKeys.Send("{tab}")
        End If
    End Sub
    Private Sub TextBox2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtplotnonew1.TextChanged

    End Sub

    Private Sub TextBox4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtkhatanoold.KeyDown
        If e.KeyCode = Keys.Return Then

            SendKeys.Send("{tab}")
        End If
    End Sub
    Private Sub TextBox4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtkhatanoold.TextChanged

    End Sub


    Private Sub TextBox3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtkhatanonew1.KeyDown
        If e.KeyCode = Keys.Return Then

            SendKeys.Send("{tab}")
        End If
    End Sub
    Private Sub TextBox3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtkhatanonew1.TextChanged

    End Sub

    Private Sub TextBox5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtrakbanonew1.KeyDown
        If e.KeyCode = Keys.Return Then

            SendKeys.Send("{tab}")
        End If
    End Sub
    Private Sub TextBox5_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtrakbanonew1.TextChanged

    End Sub

    Private Sub TextBox6_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtkittano.KeyDown
        If e.KeyCode = Keys.Return Then

            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub TextBox6_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtkittano.TextChanged

    End Sub
    Private Sub TextBox7_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdemandno.KeyDown
        If e.KeyCode = Keys.Return Then
            ' Enter skips ahead to the rate-type combo instead of following the tab order.
            cmbtypeper.Select()



        ElseIf e.KeyCode = Keys.F5 Then


        Else

        End If
    End Sub

    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdemandno.TextChanged

    End Sub

    Private Sub TextBox9_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Return Then
            cmbtypeper.Select()



        ElseIf e.KeyCode = Keys.F5 Then


        Else

        End If
    End Sub
    Private Sub TextBox9_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cmbrateper_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbtypeper.GotFocus
        ' Opening the drop-down on focus lets the user pick a rate type by arrow keys as soon as
        ' the field is reached.
        cmbtypeper.DroppedDown = True
    End Sub

    Private Sub cmbrateper_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbtypeper.KeyDown
        If e.KeyCode = Keys.Return Then
            ' Enter goes from the rate type straight to the quantity box.
            txtqty.Select()
        ElseIf e.KeyCode = Keys.F5 Then
        Else

        End If
    End Sub

    Private Sub cmbrateper_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbtypeper.SelectedIndexChanged

    End Sub


    Private Sub cmbagentname_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbagentname.GotFocus
        ' Shows the agent list as soon as the combo is entered.
        cmbagentname.DroppedDown = True
    End Sub

    Private Sub cmbagentname_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbagentname.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        ElseIf e.KeyCode = Keys.F3 Then
            ' F3 opens the agent entry form as an owned window so a missing agent can be added,
            ' and F5 then reloads the list.
            AddOwnedForm(agentnameentry)
            agentnameentry.Show()
        ElseIf e.KeyCode = Keys.F5 Then
            ' The load is wrapped so a failed query shows its message instead of ending the
            ' handler with an exception.
            Try
                cmbagentname.Items.Clear()
                cmd = New OleDbCommand("select agentname from agentnameentry", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    cmbagentname.Items.Add(reader.Item(0))
                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try


        End If
    End Sub

    Private Sub cmbagentname_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbagentname.SelectedIndexChanged

    End Sub

    Private Sub cmbproductname_GotFocus(sender As Object, e As EventArgs) Handles cmbsidename.GotFocus

    End Sub
    ''' <summary>
    ''' Enter goes on to the payment amount, F3 opens sitenameproperties, and F5 refills this combo
    ''' from the productname table.
    ''' </summary>
    Private Sub cmbproductname_KeyDown(sender As Object, e As KeyEventArgs) Handles cmbsidename.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtpaymentamt.Select()

        ElseIf e.KeyCode = Keys.F3 Then
            AddOwnedForm(sitenameproperties)
            sitenameproperties.Show()
        ElseIf e.KeyCode = Keys.F5 Then
            cmbsidename.Items.Clear()
            ' Names come back sorted A to Z, so the combo list is alphabetical without setting
            ' Sorted on the control.
            cmd = New OleDbCommand("select productname from productname  order by productname asc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbsidename.Items.Add(reader.Item(0))
            End While
            reader.Close()
        Else

        End If

    End Sub
    Private Sub cmbproductname_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbsidename.SelectedIndexChanged

    End Sub


    Private Sub TextBox14_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpaymentamt.KeyDown

        If e.KeyCode = Keys.Return Then
            SendKeys.Send("{tab}")

        Else
        End If
    End Sub
    Private Sub TextBox14_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtpaymentamt.TextChanged

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Closing the form drops any values typed but not saved.
        Me.Close()
    End Sub

    Private Sub cmbothertype_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbothertype.KeyDown
        If e.KeyCode = Keys.Return Then
            ' Enter goes from the other payment type to the cheque or draft number, and Enter
            ' there moves to Button4, ending the chain.
            txtchddno.Select()
        End If

    End Sub

    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbothertype.SelectedIndexChanged

    End Sub

    Private Sub TextBox8_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox8.KeyDown

    End Sub


    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox8.TextChanged

    End Sub

    Private Sub txtchddno_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtchddno.KeyDown
        If e.KeyCode = Keys.Return Then
            Button4.Select()

        End If

    End Sub

    Private Sub txtchddno_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtchddno.TextChanged

    End Sub


    ''' <summary>
    ''' Enter in the entry-number box reloads the header fields for that number without touching the
    ''' grids or the extra fields that the selection handler below also fills.
    ''' </summary>
    Private Sub cmbentryno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbentryno.KeyDown
        If e.KeyCode = Keys.Return Then
            Try
                ' Button1 and Button3 stay hidden until the record has loaded, so after a failed
                ' load only Button4 is visible.
                Button1.Hide()
                Button3.Hide()
                Button4.Show()

                ' Numeric boxes are reset to 0, which converts to the text "0", and text combos to
                ' empty. Other type goes back to CASH, so a partly failed load never leaves values
                ' from the previous record.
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

                DATETIMEPIKERreg.Select()
                Dim da As OleDbDataAdapter
                Dim builder As OleDbCommandBuilder
                Dim ds As New DataSet

                Dim seletquery As String

                ' Val reads only the leading number of the typed text. For example "12abc" gives
                ' 12 and an empty box gives 0, so the query always has a numeric entryno.
                seletquery = "select entrydate,partyname,flotnoold,flotnonew,khatanoold,khatanonew,rakbano,kittano,demandno,ratepertype,qtyper,rateper,extraexp,totalamt,agentname,sidename,paymentamt,paymenttype,otherpaymenttype,chddserialno from purchaseproperties where entryno=" & Val(cmbentryno.Text) & ""

                da = New OleDbDataAdapter(seletquery, cnt)
                builder = New OleDbCommandBuilder(da)
                ' Fill puts the matching rows into table 0 of ds. If no row has that entryno,
                ' Rows(0) throws, the catch shows the message and the fields keep their reset
                ' values.
                da.Fill(ds, "purchaseproperties")
                ' Column positions follow the select list exactly: 0 is entrydate, through to 19,
                ' which is chddserialno. Adding or reordering a column in the query means
                ' renumbering every index below.
                DATETIMEPIKERreg.Text = ds.Tables(0).Rows(0)(0)
                ' A null column cannot be turned into Text, so it stops the copy at that field and
                ' leaves the rest at their reset values.
                cmbparty.Text = ds.Tables(0).Rows(0)(1)

                txtflotnoold1.Text = ds.Tables(0).Rows(0)(2)
                txtplotnonew1.Text = ds.Tables(0).Rows(0)(3)
                txtkhatanoold.Text = ds.Tables(0).Rows(0)(4)
                txtkhatanonew1.Text = ds.Tables(0).Rows(0)(5)
                txtrakbanonew1.Text = ds.Tables(0).Rows(0)(6)
                txtkittano.Text = ds.Tables(0).Rows(0)(7)
                txtdemandno.Text = ds.Tables(0).Rows(0)(8)
                cmbtypeper.Text = ds.Tables(0).Rows(0)(9)
                txtqty.Text = ds.Tables(0).Rows(0)(10)
                txtrate.Text = ds.Tables(0).Rows(0)(11)
                txtextraamt.Text = ds.Tables(0).Rows(0)(12)
                txtvalue.Text = ds.Tables(0).Rows(0)(13)
                cmbagentname.Text = ds.Tables(0).Rows(0)(14)
                cmbsidename.Text = ds.Tables(0).Rows(0)(15)
                txtpaymentamt.Text = ds.Tables(0).Rows(0)(16)
                cmbpaymenttype.Text = ds.Tables(0).Rows(0)(17)
                cmbothertype.Text = ds.Tables(0).Rows(0)(18)
                txtchddno.Text = ds.Tables(0).Rows(0)(19)
                ' Reached only when every field copied, so these buttons appear only for a fully
                ' loaded record.
                Button1.Show()
                Button3.Show()
                Button4.Hide()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try


        End If
    End Sub

    ''' <summary>
    ''' Selecting an entry number from the list does a fuller load than Enter: the entryno field,
    ''' the extra agent, area and owner fields, and both detail grids.
    ''' </summary>
    Private Sub cmbentryno_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbentryno.SelectedIndexChanged
        Try
            Button1.Hide()
            Button3.Hide()
            Button4.Show()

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
            txtrakbanoold1.Text = 0
            txtowner.Text = 0
            txtrelation.Text = 0
            RichTextBox2.Text = " "
            ' Both grids are emptied before loading so rows from the last viewed entry never mix
            ' with this one's.
            DataGridView1new.Rows.Clear()
            DataGridView2old.Rows.Clear()

            Dim da As OleDbDataAdapter
            Dim builder As OleDbCommandBuilder
            Dim ds As DataSet = New DataSet

            Dim seletquery As String

            ' Here index 0 is entryno, so every column sits one place later than in the Enter
            ' handler's query. For example partyname is 2 here but 1 there.
            seletquery = "select entryno,entrydate,partyname,flotnoold,flotnonew,khatanoold,khatanonew,rakbano,kittano,demandno,ratepertype,qtyper,rateper,extraexp,totalamt,agentname,sidename,paymentamt,paymenttype,otherpaymenttype,chddserialno,agentrateper,mauzano,rakbaold,ownerdetail,relationdetail from purchaseproperties where entryno=" & Val(cmbentryno.Text) & ""

            da = New OleDbDataAdapter(seletquery, cnt)
            builder = New OleDbCommandBuilder(da)
            da.Fill(ds, "purchaseproperties")
            ' Stores the loaded entry number in the form-wide entryno field for use beyond this
            ' handler.
            entryno = ds.Tables(0).Rows(0)(0)
            DATETIMEPIKERreg.Text = ds.Tables(0).Rows(0)(1)
            cmbparty.Text = ds.Tables(0).Rows(0)(2)
            ' The party name is copied into RichTextBox2 as well as the combo.
            RichTextBox2.Text = ds.Tables(0).Rows(0)(2)
            txtflotnoold1.Text = ds.Tables(0).Rows(0)(3)
            txtplotnonew1.Text = ds.Tables(0).Rows(0)(4)
            txtkhatanoold.Text = ds.Tables(0).Rows(0)(5)
            txtkhatanonew1.Text = ds.Tables(0).Rows(0)(6)
            txtrakbanonew1.Text = ds.Tables(0).Rows(0)(7)
            txtkittano.Text = ds.Tables(0).Rows(0)(8)
            txtdemandno.Text = ds.Tables(0).Rows(0)(9)

            cmbtypeper.Text = ds.Tables(0).Rows(0)(10)
            txtqty.Text = ds.Tables(0).Rows(0)(11)
            txtrate.Text = ds.Tables(0).Rows(0)(12)
            txtextraamt.Text = ds.Tables(0).Rows(0)(13)
            txtvalue.Text = ds.Tables(0).Rows(0)(14)

            cmbagentname.Text = ds.Tables(0).Rows(0)(15)
            cmbsidename.Text = ds.Tables(0).Rows(0)(16)
            txtpaymentamt.Text = ds.Tables(0).Rows(0)(17)
            cmbpaymenttype.Text = ds.Tables(0).Rows(0)(18)
            cmbothertype.Text = ds.Tables(0).Rows(0)(19)
            txtchddno.Text = ds.Tables(0).Rows(0)(20)
            txtagentrateper.Text = ds.Tables(0).Rows(0)(21)
            txtmauza1.Text = ds.Tables(0).Rows(0)(22)
            txtrakbanoold1.Text = ds.Tables(0).Rows(0)(23)
            txtowner.Text = ds.Tables(0).Rows(0)(24)
            txtrelation.Text = ds.Tables(0).Rows(0)(25)


            ' Each purchasepropertiesnew row becomes a grid row of mauza, khata, plot, area and
            ' ascno, followed by the literal text "Del".
            cmd = New OleDbCommand("select mauzanew,khatanonew,plotnonew,rakbanonew,ascno from purchasepropertiesnew where entryno=" & Val(cmbentryno.Text) & "", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1new.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), "Del")
            End While

            ' The first reader must be closed before the shared cmd and reader are reused for the
            ' second query.
            reader.Close()

            ' Rows from purchasepropertiesold fill the second grid with khata, plot, area, ascno
            ' and "Del". This needs one column fewer than the new-details grid.
            cmd = New OleDbCommand("select khatanoold,plotnoold,rakbanoold,ascno from purchasepropertiesold where entryno=" & Val(cmbentryno.Text) & "", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView2old.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), "Del")
            End While

            reader.Close()

            Button1.Show()
            Button3.Show()
            Button4.Hide()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The delete runs only if the user answers Yes.
        If MsgBox("S U C C E S S - D E L E T  E", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then


            Try

                ' The header row goes first, then the new and old detail rows, all matched on the
                ' same Val of the entry number. If one delete throws, the later ones are skipped
                ' and the catch shows the message.
                cmd = New OleDbCommand("delete from purchaseproperties where entryno=" & Val(cmbentryno.Text) & "", cnt)
                cmd.ExecuteNonQuery()


                cmd = New OleDbCommand("delete from purchasepropertiesnew where entryno=" & Val(cmbentryno.Text) & "", cnt)
                cmd.ExecuteNonQuery()
                cmd = New OleDbCommand("delete from purchasepropertiesold where entryno=" & Val(cmbentryno.Text) & "", cnt)
                cmd.ExecuteNonQuery()
                ' Header fields go back to the same defaults the load handlers use, with other
                ' type set to CASH, and focus returns to the date picker for the next entry.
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

                DATETIMEPIKERreg.Select()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub txtmauza_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtmauza1.KeyDown
        If e.KeyCode = Keys.Return Then
            ' Enter in the mauza box moves to the new khata number, starting the new-details row
            ' sequence.
            txtkhatanonew1.Select()

        ElseIf e.KeyCode = Keys.F5 Then


        Else

        End If
    End Sub

    Private Sub txtmauza_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmauza1.TextChanged

    End Sub



    Private Sub txtrakbanoold_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtrakbanoold1.KeyDown
        If e.KeyCode = Keys.Return Then
            ' Enter in the old area box jumps ahead to the kitta number.
            txtkittano.Select()

        ElseIf e.KeyCode = Keys.F5 Then


        Else

        End If
    End Sub

    Private Sub txtrakbanoold_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtrakbanoold1.TextChanged

    End Sub


    Private Sub txtagentrateper_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtagentrateper.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter in the agent rate box moves to the side name combo.
            cmbsidename.Select()
        ElseIf e.KeyCode = Keys.F5 Then


        Else

        End If

    End Sub

    Private Sub txtagentrateper_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtagentrateper.TextChanged

    End Sub


    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' The checkbox alone decides whether RichTextBox1 is visible.
        If CheckBox1.Checked Then
            RichTextBox1.Show()
        Else
            RichTextBox1.Hide()
        End If
    End Sub

    Private Sub txtowner_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtowner.TextChanged

    End Sub

    Private Sub Label53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label53.Click

    End Sub

    Private Sub Label54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label54.Click

    End Sub

    Private Sub Label51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label51.Click

    End Sub

    Private Sub Label52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label52.Click

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        ' The counter is raised before the row is added, so it holds the last number used. If it
        ' is 3, the new row is numbered 4, and the value carries over to the next click.
        ascnonew = ascnonew + 1
        DataGridView1new.Rows.Add(txtmauza1.Text, txtkhatanonew1.Text, txtplotnonew1.Text, txtrakbanonew1.Text, ascnonew, "Del")
        ascnonew = ascnonew
        ' Only the area box is reset, so mauza, khata and plot stay filled for the next row of the
        ' same holding.
        txtrakbanonew1.Text = 0
        ' Yes returns to mauza for another new-details row, and No moves on to the old-details
        ' fields starting at the old khata number.
        If MsgBox("DO YOU WANT TO NEXT", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
            txtmauza1.Select()
        Else
            txtkhatanoold.Select()


        End If

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Uses its own counter, so old-details row numbers run separately from the new-details
        ' ones. It adds khata, plot, area and the counter, followed by the literal text "Dell".
        ascnoold = ascnoold + 1
        DataGridView2old.Rows.Add(txtkhatanoold.Text, txtflotnoold1.Text, txtrakbanoold1.Text, ascnoold, "Dell")
        ascnoold = ascnoold
        txtrakbanoold1.Text = 0
        ' Yes goes back to the old area box, keeping khata and plot for another row of the same
        ' holding, and No moves on to the kitta number.
        If MsgBox("DO YOU WANT TO NEXT", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
            txtrakbanoold1.Select()
        Else
            txtkittano.Select()
        End If
    End Sub


End Class
