' Product entry form logic that prepares the form when it loads and drives keyboard entry through
' its combo boxes. On load it proposes the next serial and barcode numbers, fills the group list,
' and shapes the layout and opening-stock grid headers from the sales setup row. It also locks the
' opening grid when the current user's lock flag is set. The load steps, and any reads elsewhere,
' share one connection, command and reader, so each reader is closed before the next query opens.
' The Enter handlers check the tax combos and then pass focus forward.
Partial Public Class productnameentry
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Enter (KeyCode 13) accepts the purchase tax only if it is neither empty nor a single space.
    ''' Otherwise the alert form is shown as owned by this form and focus stays here. On success the
    ''' colours mark this field done and the sale tax field as next, and Tab moves focus on.
    ''' </summary>
    Private Sub ComboBox4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbpurtax.KeyDown
        If e.KeyCode = 13 Then
            If cmbpurtax.Text = "" Or cmbpurtax.Text = " " Then

                AddOwnedForm(massagealert)
                massagealert.Show()
                massagealert.lblalertname.Text = "Please Select Purchase Tax"
                cmbpurtax.Select()
                Exit Sub
            End If
            cmbpurtax.BackColor = Color.AliceBlue
            cmbsaletax.BackColor = Color.LightGray

            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbpurtax.SelectedIndexChanged

    End Sub

    Private Sub medicinename_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        chkmfgcal.Hide()
        GroupBox5.Hide()


        chkpack1.Checked = True

        GroupBox4.Hide()
        DataGridView3composition.Hide()
        DataGridView2.Hide()
        DataGridView1showitem.Hide()
        Button1.Hide()
        Button3.Hide()


        Try

            ' The shared reader is closed before a new command reuses it. Any exception here or
            ' below skips the rest of the load and appears only as a message box.
            connection.reader.Close()


            ' The reader returns one row, either the next serial number or NULL when the table is
            ' empty. For example, a max of 7 gives 8, so the serial is "8" and both barcodes are
            ' "80008". An empty table gives 1 for all three.
            connection.cmd = New OleDb.OleDbCommand("select max(serialno)+1 from productname", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read


                If IsDBNull(connection.reader(0)) Then
                    txtserialno.Text = 1
                    txtbarcodeno.Text = 1
                    txtbatchbarcode.Text = 1

                Else
                    txtserialno.Text = connection.reader(0)
                    txtbarcodeno.Text = connection.reader(0) & "000" & connection.reader(0)
                    txtbatchbarcode.Text = connection.reader(0) & "000" & connection.reader(0)

                End If

            End While
            connection.reader.Close()

            connection.cmd = New OleDb.OleDbCommand("select * from productgroup", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                ' Column 1 of each group row becomes a list item, in the order the rows are read.
                cmbgroup.Items.Add(connection.reader(1))



            End While
            connection.reader.Close()

            connection.cmd = New OleDb.OleDbCommand("select showsaletype,batchname,expiryname,autopackqtyone from salessetup", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                lblshowtype.Text = connection.reader(0)

                ' Sale types W, O and F use the box quantity field. Every other type uses the
                ' pack-to-loose field and the retail conversion label.
                If connection.reader(0) = "W" Or connection.reader(0) = "O" Or connection.reader(0) = "F" Then
                    txtpack2loose.Hide()
                    txtpack2loose.Enabled = False
                    txtboxqty.Show()

                    txtboxqty.Enabled = True
                    lblconvtpackretail.Hide()
                    lblconvtpackretail.Text = "Conv Pack(Retail)."
                    GroupBox2.Hide()
                Else
                    txtpack2loose.Show()
                    txtpack2loose.Enabled = True
                    txtboxqty.Hide()

                    txtboxqty.Enabled = False
                    lblconvtpackretail.Show()
                    lblconvtpackretail.Text = "Conv Pack(Retail)."
                    lblboxqty.Hide()
                    GroupBox2.Show()

                End If
                ' The autopackqtyone setting replaces the checked default set earlier: "0"
                ' unchecks the box and any other value checks it.
                If connection.reader(3) = "0" Then
                    chkpack1.Checked = False

                Else
                    chkpack1.Checked = True

                End If
                ' The flag is only ever set to 1 here, so a type other than R leaves it at
                ' whatever it held before.
                If connection.reader(0) = "R" Then
                    softwaretyperetail = 1

                End If

                If connection.reader(0) = "O" Then
                    DateTimePicker1exp.Text = "11/1111"
                End If
                Label39.Text = connection.reader(1)
                Label47.Text = connection.reader(2)
                ' Opening grid columns 0 and 7 take their captions from the configured batch and
                ' expiry names.
                DataGridView1opening.Columns(0).HeaderText = connection.reader(1)
                DataGridView1opening.Columns(7).HeaderText = connection.reader(2)

            End While
            connection.reader.Close()

            ' This runs after the setup loop, so GroupBox2 ends up hidden whichever branch ran.
            GroupBox2.Hide()
            ' The OleDb "?" placeholder is filled by position with the logged-in username taken
            ' from the accountwork form.
            connection.cmd = New OleDb.OleDbCommand("select openinglock from userlock where username=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", accountwork.lblusername.Text)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                ' A value of "1" disables the opening grid and shows the lock label. If no
                ' userlock row matches, both keep their designer state.
                If connection.reader(0) = "1" Then
                    lblopeninglock.Show()
                    DataGridView1opening.Enabled = False
                Else
                    lblopeninglock.Hide()
                    DataGridView1opening.Enabled = True
                End If
            End While

            connection.reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Opening the list on focus means that tabbing in from purchase tax shows the sale tax choices
    ''' straight away.
    ''' </summary>
    Private Sub cmbsaletax_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbsaletax.GotFocus
        cmbsaletax.DroppedDown = True
    End Sub

    ''' <summary>
    ''' This uses the same blank and single-space check as purchase tax. On success it moves focus
    ''' directly to the barcode field instead of sending Tab.
    ''' </summary>
    Private Sub ComboBox5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbsaletax.KeyDown
        If e.KeyCode = 13 Then
            If cmbsaletax.Text = "" Or cmbsaletax.Text = " " Then


                AddOwnedForm(massagealert)
                massagealert.Show()
                massagealert.lblalertname.Text = "Please Select Sale Tax"
                cmbsaletax.Select()
                Exit Sub
            End If

            cmbsaletax.BackColor = Color.AliceBlue

            txtbarcodeno.BackColor = Color.LightGray

            txtbarcodeno.Select()
        End If
    End Sub

    Private Sub ComboBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbsaletax.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' This method has no Handles clause, so this declaration does not attach it to any control
    ''' event.
    ''' </summary>
    Private Sub cmbmedicine_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = 13 Then

            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub cmbmedicine_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cmbdays_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbdays.GotFocus

    End Sub

    ''' <summary>
    ''' Enter acts as Tab here, and the cmbtime and cnbdose KeyDown handlers do the same.
    ''' </summary>
    Private Sub cmbdays_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbdays.KeyDown
        If e.KeyCode = 13 Then

            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub cmbdays_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbdays.SelectedIndexChanged

    End Sub

    Private Sub cmbtime_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbtime.GotFocus

    End Sub

    Private Sub cmbtime_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbtime.KeyDown
        If e.KeyCode = 13 Then

            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub cmbtime_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbtime.SelectedIndexChanged

    End Sub

    Private Sub cnbdose_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cnbdose.GotFocus

    End Sub

    Private Sub cnbdose_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cnbdose.KeyDown
        If e.KeyCode = 13 Then

            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub cnbdose_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cnbdose.SelectedIndexChanged

    End Sub

    Private Sub TextBox1_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
