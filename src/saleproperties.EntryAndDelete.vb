' Handles keyboard navigation, lookup-list refreshes, record loading, deletion and detail-row
' entry for a property sale form. Enter moves focus along a fixed path, either to a named control
' or by sending Tab. F3 opens an owned entry form, and F5 refills a combo box from the database.
' Choosing an entry number clears every field, reads the main row, and fills the two grids from
' salepropertiesnew and salepropertiesold; Button3 deletes from those same three tables. All
' queries share the cnt connection and the cmd and reader variables, so every reader is closed
' before the next command reuses them.
Imports System.Data.OleDb
Partial Public Class saleproperties
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Enter skips straight to Button7. F3 opens the party entry form preset to the sundry-debtor
    ''' group. F5 reloads the party names.
    ''' </summary>
    Private Sub cmbparty_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbparty.KeyDown
        If e.KeyCode = Keys.Enter Then
            Button7.Select()
        ElseIf (e.KeyCode = Keys.F3) Then
            ' AddOwnedForm ties ladzerentery to this form, so it stays above this form and closes
            ' when this form closes.
            AddOwnedForm(ladzerentery)
            ladzerentery.Show()
            ' These fields are set after Show because Show raises the other form's Load the first
            ' time it is shown, and these values must win over anything that handler sets.
            ladzerentery.cmbgroup.Text = "PARTY-SUNDRY DEB"
            ladzerentery.Label18.Text = "Type"
            ladzerentery.txtname.Select()
        ElseIf (e.KeyCode = Keys.F5) Then
            ' The list is cleared first so that pressing F5 repeatedly does not add every name
            ' again.
            cmbparty.Items.Clear()
            ' Only accounts whose accgroup exactly equals PARTY-SUNDRY DEB are listed, so the same
            ' group text is used when F3 creates a party.
            cmd = New OleDbCommand("select accname from accountnameentry where accgroup='PARTY-SUNDRY DEB'", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                cmbparty.Items.Add(reader(0))
            Loop
            ' Closing the reader frees the shared reader variable and connection for the next
            ' query run from this form.
            reader.Close()
        End If
    End Sub

    Private Sub cmbparty_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbparty.SelectedIndexChanged


    End Sub

    ''' <summary>
    ''' Although the name mentions txtrem, this handles txtflotnoold1. Enter becomes a Tab
    ''' keystroke, so focus follows the form's TabIndex order, and changing that order changes where
    ''' Enter leads.
    ''' </summary>
    Private Sub txtrem_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtflotnoold1.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtrem_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtflotnoold1.TextChanged

    End Sub

    ''' <summary>
    ''' Enter becomes Tab for txtplotnonew1 as well, so the next field depends on tab order.
    ''' </summary>
    Private Sub TextBox2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtplotnonew1.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtplotnonew1.TextChanged

    End Sub

    ''' <summary>
    ''' Enter becomes Tab for txtkhatanoold.
    ''' </summary>
    Private Sub TextBox4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtkhatanoold.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtkhatanoold.TextChanged

    End Sub

    ''' <summary>
    ''' Enter becomes Tab for txtkhatanonew1.
    ''' </summary>
    Private Sub TextBox3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtkhatanonew1.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtkhatanonew1.TextChanged

    End Sub

    ''' <summary>
    ''' Enter becomes Tab for txtrakbanonew1.
    ''' </summary>
    Private Sub TextBox5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtrakbanonew1.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")

        End If
    End Sub

    Private Sub TextBox5_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtrakbanonew1.TextChanged

    End Sub

    ''' <summary>
    ''' Enter becomes Tab for txtkittano.
    ''' </summary>
    Private Sub TextBox6_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtkittano.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub TextBox6_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtkittano.TextChanged

    End Sub

    ''' <summary>
    ''' Enter on txtdemandno goes directly to the type combo, where the GotFocus handler opens its
    ''' list.
    ''' </summary>
    Private Sub TextBox7_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdemandno.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmbtypeper.Select()
        Else

        End If
    End Sub

    Private Sub TextBox7_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtdemandno.TextChanged

    End Sub

    ''' <summary>
    ''' This has no Handles clause, so it runs only if a control is attached to it with AddHandler.
    ''' </summary>
    Private Sub TextBox9_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            cmbtypeper.Select()
        Else

        End If
    End Sub

    Private Sub TextBox9_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Opening the list on focus lets the user pick a type by keyboard immediately after arriving
    ''' from txtdemandno.
    ''' </summary>
    Private Sub cmbrateper_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbtypeper.GotFocus
        cmbtypeper.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Enter on the type combo moves to the quantity field.
    ''' </summary>
    Private Sub cmbrateper_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbtypeper.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtqty.Select()
        Else

        End If
    End Sub

    Private Sub cmbrateper_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbtypeper.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' The agent list drops down as soon as the combo gets focus.
    ''' </summary>
    Private Sub cmbagentname_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbagentname.GotFocus
        cmbagentname.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Enter becomes Tab. F3 opens agentnameentry as an owned form. F5 reloads every agent name,
    ''' with any database error shown in a message box rather than raised.
    ''' </summary>
    Private Sub cmbagentname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbagentname.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        ElseIf (e.KeyCode = Keys.F3) Then
            AddOwnedForm(agentnameentry)
            agentnameentry.Show()
        ElseIf (e.KeyCode = Keys.F5) Then
            Try
                cmbagentname.Items.Clear()
                cmd = New OleDbCommand("select agentname from agentnameentry", cnt)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    cmbagentname.Items.Add(reader(0))
                Loop
                reader.Close()
            Catch ex As Exception

                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub cmbagentname_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbagentname.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Despite its name, this handles cmbsidename, and it does nothing.
    ''' </summary>
    Private Sub cmbproductname_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbsidename.GotFocus

    End Sub

    ''' <summary>
    ''' Enter on cmbsidename goes to the payment amount. F3 opens sitenameproperties. F5 refills the
    ''' list from the productname table.
    ''' </summary>
    Private Sub cmbproductname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbsidename.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtpaymentamt.Select()
        ElseIf (e.KeyCode = Keys.F3) Then
            AddOwnedForm(sitenameproperties)
            sitenameproperties.Show()
        ElseIf (e.KeyCode = Keys.F5) Then
            cmbsidename.Items.Clear()
            ' Names come back sorted A to Z, so the dropdown is alphabetical.
            cmd = New OleDbCommand("select productname from productname  order by productname asc", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                cmbsidename.Items.Add(reader(0))
            Loop
            reader.Close()
        End If
    End Sub

    Private Sub cmbproductname_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbsidename.SelectedIndexChanged

    End Sub

    Private Sub TextBox14_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpaymentamt.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter becomes Tab for the payment amount.
            SendKeys.Send("{tab}")

        End If
    End Sub

    Private Sub TextBox14_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtpaymentamt.TextChanged

    End Sub

    ''' <summary>
    ''' Closing this form also closes any forms opened with F3, because they were added as owned
    ''' forms.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub cmbothertype_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbothertype.KeyDown
        ' Enter on the payment-type combo jumps to the cheque or draft number.
        If e.KeyCode = Keys.Enter Then
            txtchddno.Select()
        End If
    End Sub

    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbothertype.SelectedIndexChanged

    End Sub

    Private Sub TextBox8_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox8.KeyDown

    End Sub

    Private Sub TextBox8_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox8.TextChanged

    End Sub

    Private Sub txtchddno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtchddno.KeyDown
        ' Enter on the cheque or draft number jumps to Button4.
        If e.KeyCode = Keys.Enter Then
            Button4.Select()
        End If
    End Sub

    Private Sub txtchddno_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtchddno.TextChanged
    End Sub

    ''' <summary>
    ''' On Enter, resets the form and loads the typed entry number from purchaseproperties, not
    ''' saleproperties. Button1 and Button3 are shown again only if every assignment succeeds.
    ''' </summary>
    Private Sub cmbentryno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbentryno.KeyDown
        If e.KeyCode = Keys.Enter Then
            Try
                ' The buttons are put in new-entry state first, so any failure below leaves
                ' Button4 visible and Button1 and Button3 hidden.
                Button1.Hide()
                Button3.Hide()
                Button4.Show()

                cmbparty.Text = ""
                ' Numeric fields are reset by assigning 0, which VB converts to the text "0".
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
                ' Payment type resets to CASH rather than to blank.
                cmbothertype.Text = "CASH"
                txtchddno.Text = 0
                DATETIMEPIKERreg.Select()
                Dim ds As New DataSet
                ' Val reads the leading number of the combo text, so "12abc" gives 12 and "" or
                ' "abc" gives 0. That number is joined into the SQL text.
                Dim qry As String = "select entrydate,partyname,flotnoold,flotnonew,khatanoold,khatanonew,rakbano,kittano,demandno,ratepertype,qtyper,rateper,extraexp,totalamt,agentname,sidename,paymentamt,paymenttype,otherpaymenttype,chddserialno from purchaseproperties where entryno=" & Val(cmbentryno.Text) & ""
                Dim da As New OleDbDataAdapter(qry, cnt)
                Dim cb As New OleDbCommandBuilder(da)
                ' If no row matches, Rows(0) throws, the catch shows the message, and the form
                ' stays cleared.
                da.Fill(ds, "purchaseproperties")
                ' Item indexes follow the select list, starting with entrydate at 0. A null column
                ' cannot be converted to Text and throws, stopping the load partway with earlier
                ' fields already filled.
                DATETIMEPIKERreg.Text = ds.Tables(0).Rows(0).Item(0)
                cmbparty.Text = ds.Tables(0).Rows(0).Item(1)
                txtflotnoold1.Text = ds.Tables(0).Rows(0).Item(2)
                txtplotnonew1.Text = ds.Tables(0).Rows(0).Item(3)
                txtkhatanoold.Text = ds.Tables(0).Rows(0).Item(4)
                txtkhatanonew1.Text = ds.Tables(0).Rows(0).Item(5)
                txtrakbanonew1.Text = ds.Tables(0).Rows(0).Item(6)
                txtkittano.Text = ds.Tables(0).Rows(0).Item(7)
                txtdemandno.Text = ds.Tables(0).Rows(0).Item(8)
                cmbtypeper.Text = ds.Tables(0).Rows(0).Item(9)
                txtqty.Text = ds.Tables(0).Rows(0).Item(10)
                txtrate.Text = ds.Tables(0).Rows(0).Item(11)
                txtextraamt.Text = ds.Tables(0).Rows(0).Item(12)

                txtvalue.Text = ds.Tables(0).Rows(0).Item(13)
                cmbagentname.Text = ds.Tables(0).Rows(0).Item(14)
                cmbsidename.Text = ds.Tables(0).Rows(0).Item(15)
                txtpaymentamt.Text = ds.Tables(0).Rows(0).Item(16)
                cmbpaymenttype.Text = ds.Tables(0).Rows(0).Item(17)
                cmbothertype.Text = ds.Tables(0).Rows(0).Item(18)
                txtchddno.Text = ds.Tables(0).Rows(0).Item(19)
                Button1.Show()

                Button3.Show()
                Button4.Hide()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Loads a saved sale when an entry number is picked. It clears the fields and both grids,
    ''' reads the main saleproperties row, then adds the new and old holding rows for the same entry
    ''' number.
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
            ' These fields exist only in the sale table, so the Enter-key loader never resets
            ' them.
            txtagentrateper.Text = 0
            txtrakbanoold1.Text = 0
            txtowner.Text = 0
            txtrelation.Text = 0

            RichTextBox2.Text = " "
            ' Both grids are emptied before loading, so switching entries does not mix rows from
            ' two records.
            DataGridView1new.Rows.Clear()
            DataGridView2old.Rows.Clear()
            Dim ds As New DataSet
            ' Item(0) here is entryno, so every later index is one higher than in the Enter-key
            ' loader. For example, partyname is Item(2) here but Item(1) there.
            Dim qry As String = "select entryno,entrydate,partyname,flotnoold,flotnonew,khatanoold,khatanonew,rakbano,kittano,demandno,ratepertype,qtyper,rateper,extraexp,totalamt,agentname,sidename,paymentamt,paymenttype,otherpaymenttype,chddserialno,agentrateper,mauzano,rakbaold,ownerdetail,relationdetail from saleproperties where entryno=" & Val(cmbentryno.Text) & ""
            Dim da As New OleDbDataAdapter(qry, cnt)
            Dim cb As New OleDbCommandBuilder(da)
            da.Fill(ds, "saleproperties")
            ' The loaded number is kept in the entryno member for use elsewhere in the class.
            entryno = ds.Tables(0).Rows(0).Item(0)
            DATETIMEPIKERreg.Text = ds.Tables(0).Rows(0).Item(1)
            cmbparty.Text = ds.Tables(0).Rows(0).Item(2)
            ' The party name is also copied into RichTextBox2, replacing the single space set
            ' above.
            RichTextBox2.Text = ds.Tables(0).Rows(0).Item(2)
            txtflotnoold1.Text = ds.Tables(0).Rows(0).Item(3)
            txtplotnonew1.Text = ds.Tables(0).Rows(0).Item(4)
            txtkhatanoold.Text = ds.Tables(0).Rows(0).Item(5)
            txtkhatanonew1.Text = ds.Tables(0).Rows(0).Item(6)
            txtrakbanonew1.Text = ds.Tables(0).Rows(0).Item(7)
            txtkittano.Text = ds.Tables(0).Rows(0).Item(8)
            txtdemandno.Text = ds.Tables(0).Rows(0).Item(9)
            cmbtypeper.Text = ds.Tables(0).Rows(0).Item(10)
            txtqty.Text = ds.Tables(0).Rows(0).Item(11)
            txtrate.Text = ds.Tables(0).Rows(0).Item(12)
            txtextraamt.Text = ds.Tables(0).Rows(0).Item(13)

            txtvalue.Text = ds.Tables(0).Rows(0).Item(14)
            cmbagentname.Text = ds.Tables(0).Rows(0).Item(15)
            cmbsidename.Text = ds.Tables(0).Rows(0).Item(16)
            txtpaymentamt.Text = ds.Tables(0).Rows(0).Item(17)
            cmbpaymenttype.Text = ds.Tables(0).Rows(0).Item(18)
            cmbothertype.Text = ds.Tables(0).Rows(0).Item(19)
            txtchddno.Text = ds.Tables(0).Rows(0).Item(20)
            txtagentrateper.Text = ds.Tables(0).Rows(0).Item(21)
            txtmauza1.Text = ds.Tables(0).Rows(0).Item(22)
            txtrakbanoold1.Text = ds.Tables(0).Rows(0).Item(23)
            txtowner.Text = ds.Tables(0).Rows(0).Item(24)
            txtrelation.Text = ds.Tables(0).Rows(0).Item(25)
            ' OleDb matches ? parameters by position, not by name, so the order of AddWithValue
            ' calls must match the order of the placeholders.
            cmd = New OleDbCommand("select mauzanew,khatanonew,plotnonew,rakbanonew,ascno from salepropertiesnew where entryno=?", cnt)
            cmd.Parameters.AddWithValue("?", Val(cmbentryno.Text))
            reader = cmd.ExecuteReader
            Do While reader.Read
                ' Grid columns are mauza, khata, plot, rakba, ascno and a delete marker. This is
                ' the same order Button5 uses to add rows.
                DataGridView1new.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), "Del")
            Loop
            reader.Close()
            cmd = New OleDbCommand("select khatanoold,plotnoold,rakbanoold,ascno from salepropertiesold where entryno=?", cnt)
            cmd.Parameters.AddWithValue("?", Val(cmbentryno.Text))
            reader = cmd.ExecuteReader
            Do While reader.Read
                ' The old-holdings grid takes khata, plot, rakba, ascno and the marker, which
                ' matches Button6's row order.
                DataGridView2old.Rows.Add(reader(0), reader(1), reader(2), reader(3), "Del")
            Loop
            reader.Close()

            Button1.Show()

            Button3.Show()
            Button4.Hide()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the current entry only if the user answers Yes. The prompt text reads like a success
    ''' notice, but it is a Yes/No question asked before anything is deleted.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim iMsgBoxResult As Short
        iMsgBoxResult = MsgBox("S U C C E S S - D E L E T  E", MsgBoxStyle.YesNo + MsgBoxStyle.Information)
        If iMsgBoxResult = MsgBoxResult.Yes Then
            Try
                ' The three deletes run as separate commands with no transaction. If one throws,
                ' the earlier ones have already taken effect and the rest are skipped.
                cmd = New OleDbCommand("delete from saleproperties where entryno=?", cnt)
                cmd.Parameters.AddWithValue("?", Val(cmbentryno.Text))
                cmd.ExecuteNonQuery()
                cmd = New OleDbCommand("delete from salepropertiesnew where entryno=?", cnt)
                cmd.Parameters.AddWithValue("?", Val(cmbentryno.Text))
                cmd.ExecuteNonQuery()
                cmd = New OleDbCommand("delete from salepropertiesold where entryno=?", cnt)
                cmd.Parameters.AddWithValue("?", Val(cmbentryno.Text))
                cmd.ExecuteNonQuery()
                ' After deleting, the header fields are reset to the same blanks and zeros used
                ' when an entry is loaded.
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

    ''' <summary>
    ''' Enter on mauza moves to the new khata number, starting a new-holding row.
    ''' </summary>
    Private Sub txtmauza_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtmauza1.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtkhatanonew1.Select()
        Else
        End If
    End Sub

    Private Sub txtmauza_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtmauza1.TextChanged

    End Sub

    ''' <summary>
    ''' Enter on the old rakba moves on to the kitta number.
    ''' </summary>
    Private Sub txtrakbanoold_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtrakbanoold1.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtkittano.Select()
        Else
        End If
    End Sub

    Private Sub txtrakbanoold_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtrakbanoold1.TextChanged

    End Sub

    ''' <summary>
    ''' Enter on the agent rate moves to cmbsidename.
    ''' </summary>
    Private Sub txtagentrateper_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtagentrateper.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmbsidename.Select()
        Else

        End If
    End Sub

    Private Sub txtagentrateper_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtagentrateper.TextChanged

    End Sub

    ''' <summary>
    ''' The checkbox shows or hides RichTextBox1, and nothing else depends on it here.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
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

    ''' <summary>
    ''' Adds one new-holding row to the grid. The counter is incremented first, so starting from 0
    ''' the first row gets ascno 1 and the second gets 2.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ascnonew = ascnonew + 1
        DataGridView1new.Rows.Add(txtmauza1.Text, txtkhatanonew1.Text, txtplotnonew1.Text, txtrakbanonew1.Text, ascnonew, "Del")
        ascnonew = ascnonew
        ' Only the area is reset, so mauza, khata and plot stay filled for the next plot of the
        ' same holding.
        txtrakbanonew1.Text = 0
        ' Yes loops back to mauza for another new row. No moves on to the old-holding fields.
        If MsgBox("DO YOU WANT TO NEXT", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
            txtmauza1.Select()
        Else
            txtkhatanoold.Select()
        End If
    End Sub

    ''' <summary>
    ''' Adds one old-holding row, numbered from ascnoold in the same pre-increment way as Button5.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ascnoold = ascnoold + 1
        DataGridView2old.Rows.Add(txtkhatanoold.Text, txtflotnoold1.Text, txtrakbanoold1.Text, ascnoold, "Dell")
        ascnoold = ascnoold
        txtrakbanoold1.Text = 0
        ' Yes returns to the old rakba field, keeping khata and plot. No moves on to the kitta
        ' number.
        If MsgBox("DO YOU WANT TO NEXT", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
            txtrakbanoold1.Select()
        Else
            txtkittano.Select()
        End If
    End Sub
End Class
