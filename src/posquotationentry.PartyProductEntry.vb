' Runs keyboard-driven entry of a sales quotation on this form: choosing an invoice number, a
' customer and products, working out line amounts, and reloading a saved quotation into the grid.
' Every query goes through the shared connection object, reusing its single cmd and reader fields,
' so each reader must be closed before the next command runs. Enter on the invoice box checks
' whether the number exists and, if not, clears the footer and suggests the next free number;
' choosing an invoice from its list calls saleinfo, which fills the header fields from
' saleposdetailsqtn and the grid rows from saleposqnt. Enter in the product box reads the rate
' from stockentry, or calls showbatch when the stockpos setting is 1.
Partial Public Class posquotationentry
    Inherits System.Windows.Forms.Form

    Private Sub txtqty_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtqty.KeyDown
        ' KeyDown fires before the typed character reaches the box, so this uses the previous
        ' text; TextChanged below recomputes once the text changes. Val turns non-numeric text
        ' into 0, so rate "12.5" and qty "4" give 50.
        txtamount.Text = Val(txtrate.Text) * Val(txtqty.Text)
        ' The KeyPress handler swallows the letter, so pressing C opens poskggrm with the current
        ' rate copied in and leaves the quantity text unchanged.
        If e.KeyCode = Keys.C Then
            poskggrm.txtrate.Text = txtrate.Text
            poskggrm.txtamount.Select()
            Me.AddOwnedForm(poskggrm)
            poskggrm.Show()
        End If
        ' With CheckBox3 ticked, Enter moves on to the discount percent box; otherwise it goes
        ' straight to middilecal.
        If e.KeyCode = Keys.Enter Then
            If CheckBox3.Checked = True Then
                txtdisper.Select()
            Else
                middilecal()
            End If

        End If
    End Sub

    Private Sub txtqty_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtqty.KeyPress
        ' Digits (codes 48 to 57) pass. Backspace (8) and the decimal point (46) also pass. Every
        ' other character is suppressed.
        If (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then
        ElseIf (Not (Asc(e.KeyChar) = 8) And Not (Asc(e.KeyChar) = 46)) Then
            e.Handled = True
        End If
        ' A second decimal point is rejected when the current text already holds one, so "2.5"
        ' cannot become "2.5.".
        If (Asc(e.KeyChar) = 46 And txtqty.Text.Contains(".")) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Keeps the amount in step with every change, including values set from code, such as the
    ''' quantity of 1 set after a product lookup.
    ''' </summary>
    Private Sub txtqty_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtqty.TextChanged
        txtamount.Text = Val(txtrate.Text) * Val(txtqty.Text)
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtrecamt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtrecamt.KeyDown
        ' F4 opens the Counting form as an owned window. Enter moves focus to Button3, and any
        ' other key does nothing here.
        If e.KeyCode = Keys.F4 Then
            Me.AddOwnedForm(Counting)
            Counting.Show()
        ElseIf e.KeyCode = Keys.Enter Then
            Button3.Select()
        Else

        End If
    End Sub

    Private Sub txtrecamt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtrecamt.TextChanged
        ' Return amount is net minus received, rounded to 2 places: net 105.456 with 100 received
        ' shows 5.46.
        lblreturnamt.Text = Math.Round(Val(txtnetamt.Text) - Val(txtrecamt.Text), 2)
        ' An empty or zero received amount shows 0 rather than the whole net amount.
        If Val(txtrecamt.Text) = 0 Then
            lblreturnamt.Text = 0
        End If
    End Sub

    Private Sub DateTimePicker1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1.KeyDown
        ' Enter on the date selects RadioButton5 and unlocks the party box so entry can go on
        ' there.
        If e.KeyCode = Keys.Enter Then
            RadioButton5.Checked = True
            cmbpartyname.Enabled = True

            cmbpartyname.Select()
        End If
    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged

    End Sub

    ''' <summary>
    ''' Bound to txtinvno despite its name. sval is a form-level counter that goes up by one only
    ''' when no header row has this invoice number, and it is set back to 0 after the check so the
    ''' next lookup starts from zero.
    ''' </summary>
    Private Sub ComboBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtinvno.KeyDown
        If e.KeyCode = Keys.Enter Then
            Try
                connection.cmd = New OleDb.OleDbCommand("select * from saleposdetailsqtn where invno=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", txtinvno.Text)
                connection.reader = connection.cmd.ExecuteReader
                connection.reader.Read()
                If Not connection.reader.HasRows() Then
                    sval = sval + 1
                End If
                connection.reader.Close()

                ' No matching quotation: the grid and footer totals are cleared and the new-entry
                ' buttons are shown (Button3, Button6), the reverse of the set that saleinfo
                ' shows.
                If sval = 1 Then
                    DataGridView1saleentry.Rows.Clear()
                    txtproductdis.Text = 0
                    txtnetamt.Text = 0
                    txttaxamtfooter.Text = 0
                    txtbillamt.Text = 0
                    txtcashdisamt.Text = 0
                    txtfrieght.Text = 0
                    txtonamt.Text = 0
                    txtdisper.Text = 0
                    txtroundedoffsale.Text = 0
                    Button2.Hide()
                    Button4.Hide()
                    Button3.Show()
                    Button6.Show()
                    CheckBox1rounded.Checked = False
                    Try
                        ' The next free number is max(invno)+1, so a highest invoice of 41
                        ' suggests 42. On an empty table max returns NULL, and the number starts
                        ' at 1.
                        connection.cmd = New OleDb.OleDbCommand("select max(invno)+1 from saleposdetailsqtn", connection.cnt)
                        connection.reader = connection.cmd.ExecuteReader
                        While connection.reader.Read
                            If IsDBNull(connection.reader.Item(0)) Then
                                txtinvno.Text = 1
                            Else
                                txtinvno.Text = connection.reader.Item(0)
                            End If
                        End While
                        connection.reader.Close()
                        ' The message tells the user the suggested number, and focus then goes
                        ' back to the date so a new quotation can begin.
                        MsgBox(" NO MATCH BILL NO >>----->> YOUR MAX INVOICE NO :-" & txtinvno.Text & "'", MsgBoxStyle.Information)
                        DateTimePicker1.Focus()
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try

                End If
                sval = 0
            Catch ex2 As Exception
                MsgBox(ex2.Message)
            End Try
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtinvno.SelectedIndexChanged
        ' Picking an existing invoice from the list loads it in full.
        saleinfo()
    End Sub
    ''' <summary>
    ''' The order matters: the buttons are set to view mode, the footer fields are zeroed, the
    ''' header row fills the text fields, and then the detail rows rebuild the grid and the totals.
    ''' Because of this, values from an earlier invoice never mix with the loaded one.
    ''' </summary>
    Sub saleinfo()
        Button12edit.Enabled = False
        Button12edit.Hide()
        CheckBox1rounded.Checked = False

        Button2.Show()
        Button3.Hide()
        Button6.Hide()
        Button16.Hide()
        Button4.Show()
        Try
            txtmaxno.Text = 0
            txtbalanceamt.Text = 0
            ' Stores the current highest maxno, or 1 when the table is empty; unlike the invoice
            ' lookup, no 1 is added here.
            connection.cmd = New OleDb.OleDbCommand("select max(maxno) from saleposqnt", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                If IsDBNull(connection.reader.Item(0)) Then
                    txtmaxno.Text = 1
                Else
                    txtmaxno.Text = connection.reader.Item(0)
                End If
            End While
            connection.reader.Close()

            txtproductdis.Text = 0
            txtnetamt.Text = 0
            txttaxamtfooter.Text = 0
            txtbillamt.Text = 0
            txtcashdisamt.Text = 0
            txtfrieght.Text = 0
            txtonamt.Text = 0
            txtdisper.Text = 0
            txtroundedoffsale.Text = 0

            cmbpartyname.Text = " "
            cmbpaydetail.Text = " "


            txtreceiveamt.Text = 0
            txtbalanceamt.Text = 0

            Dim ds3 As New DataSet
            Dim sq2 As String = "select * from saleposdetailsqtn where invno=?"
            Dim da9 As New OleDb.OleDbDataAdapter(sq2, connection.cnt)
            da9.SelectCommand.Parameters.AddWithValue("?", txtinvno.Text)
            Dim cb9 As New OleDb.OleDbCommandBuilder(da9)
            ' The header is read by column position: items 0 to 2 are date, invoice and party, 4
            ' to 21 are the remaining fields, and item 3 is never used. If no header row exists,
            ' Rows(0) throws, and the Catch below shows the message with the fields left zeroed.
            da9.Fill(ds3, "saleposdetailsqtn")
            DateTimePicker1.Text = ds3.Tables(0).Rows(0).Item(0)
            txtinvno.Text = ds3.Tables(0).Rows(0).Item(1)
            cmbpartyname.Text = ds3.Tables(0).Rows(0).Item(2)
            txtnetamt.Text = ds3.Tables(0).Rows(0).Item(4)
            cmbpaydetail.Text = ds3.Tables(0).Rows(0).Item(5)
            txtpartydetals.Text = ds3.Tables(0).Rows(0).Item(6)
            txtreceiveamt.Text = ds3.Tables(0).Rows(0).Item(7)


            cmbperson.Text = ds3.Tables(0).Rows(0).Item(8)
            cmbtransport.Text = ds3.Tables(0).Rows(0).Item(9)
            cmbvehıcla.Text = ds3.Tables(0).Rows(0).Item(10)
            txtremarks.Text = ds3.Tables(0).Rows(0).Item(11)
            txtonamt.Text = ds3.Tables(0).Rows(0).Item(12)
            txtper.Text = ds3.Tables(0).Rows(0).Item(13)
            txtcashdisamt.Text = ds3.Tables(0).Rows(0).Item(14)
            txtfrieght.Text = ds3.Tables(0).Rows(0).Item(15)
            txtaddress1.Text = ds3.Tables(0).Rows(0).Item(16)
            txtmob1.Text = ds3.Tables(0).Rows(0).Item(17)
            txtroundedoffsale.Text = ds3.Tables(0).Rows(0).Item(18)

            txtchallanno.Text = ds3.Tables(0).Rows(0).Item(19)
            txtroadpermitno.Text = ds3.Tables(0).Rows(0).Item(20)
            txtbillfrieght.Text = ds3.Tables(0).Rows(0).Item(21)
            DataGridView1saleentry.Rows.Clear()
            txtbillamt.Text = 0
            ' The select lists its columns in the same order as the grid's columns, because
            ' Rows.Add below fills cells by position, 19 values per row.
            connection.cmd = New OleDb.OleDbCommand("select productname,salerate,qty,amountsale,disper,disamt,taxper,details,saledate,invno,procode,totaldisamt,netamt,bcode,taxamt,hsncode,ascno,maxno,mrprate from saleposqnt where invno=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", txtinvno.Text)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read

                DataGridView1saleentry.Rows.Add(connection.reader.Item(0), connection.reader.Item(1), connection.reader.Item(2), connection.reader.Item(3), connection.reader.Item(4), connection.reader.Item(5), connection.reader.Item(6), connection.reader.Item(7), connection.reader.Item(8), connection.reader.Item(9), connection.reader.Item(10), connection.reader.Item(11), connection.reader.Item(12), connection.reader.Item(13), connection.reader.Item(14), connection.reader.Item(15), connection.reader.Item(16), connection.reader.Item(17), connection.reader.Item(18))
                ' Running totals per row: amountsale (item 3) builds the bill amount, totaldisamt
                ' (item 11) the product discount, and taxamt (item 14) the tax footer. Rows of 100
                ' and 250 give a bill of 350.
                txtbillamt.Text = Val(txtbillamt.Text) + Val(connection.reader.Item(3))
                txtproductdis.Text = Val(txtproductdis.Text) + Val(connection.reader.Item(11))
                txttaxamtfooter.Text = (Val(txttaxamtfooter.Text) + (connection.reader.Item(14)))
                ' Reset on every row, so after the loop it holds the final grid row count.
                Txtnoofitemsale.Text = DataGridView1saleentry.Rows.Count
            End While

            connection.reader.Close()
            ' Party name is read again from the header after the grid has loaded, so the box ends
            ' with the stored party.
            connection.cmd = New OleDb.OleDbCommand("select partyname from saleposdetailsqtn where invno=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", txtinvno.Text)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                cmbpartyname.Text = connection.reader.Item(0)
            End While
            connection.reader.Close()
        Catch ex As Exception
            ' Closes a reader left open by the failed step, so the shared reader does not block
            ' the next query on this connection.
            If connection.reader IsNot Nothing AndAlso Not connection.reader.IsClosed Then
                connection.reader.Close()
            End If
            MsgBox(ex.Message)
        End Try

        ' Runs even when loading failed, using whatever net and received values the fields hold at
        ' that point.
        txtbalanceamt.Text = Val(txtnetamt.Text) - Val(txtreceiveamt.Text)
        Button12edit.Enabled = False
        Button12edit.Hide()
    End Sub

    Private Sub cmbpartyname_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbpartyname.Click
        RadioButton3.Checked = False
    End Sub

    ''' <summary>
    ''' Enter fills the party's details from accountnameentry: add1 goes to txtpartydetals, add2 to
    ''' txtaddress1 and mob1 to txtmob1. When the name has no match, those boxes keep their earlier
    ''' text.
    ''' </summary>
    Private Sub cmbpartyname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbpartyname.KeyDown
        If e.KeyCode = Keys.Enter Then
            Try
                connection.cmd = New OleDb.OleDbCommand("select add1,add2,mob1 from accountnameentry where accname=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", cmbpartyname.Text)
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read
                    txtpartydetals.Text = connection.reader.Item(0)
                    txtaddress1.Text = connection.reader.Item(1)
                    txtmob1.Text = connection.reader.Item(2)

                End While
                connection.reader.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            ' CheckBox1 decides whether the user first edits party details in GroupBox3 or jumps
            ' straight to product entry.
            If CheckBox1.Checked = True Then
                GroupBox3.Show()
                txtpartydetals.Select()
            Else
                GroupBox3.Hide()
                cmbproductname.Select()
            End If
        End If
        If e.KeyCode = Keys.F3 Then
            ' F3 opens the ledger account form preset to the CUSTOMER group, so a new customer can
            ' be added.
            ladgeraccount.cmbgroupname.Text = "CUSTOMER"
            Me.AddOwnedForm(ladgeraccount)
            ladgeraccount.Show()

        End If
        If e.KeyCode = Keys.F5 Then
            ' F5 reloads the list with every CUSTOMER account. The box text ends on the last name
            ' read.
            cmbpartyname.Items.Clear()
            connection.cmd = New OleDb.OleDbCommand("select accname from accountnameentry where accgroup='CUSTOMER'", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                cmbpartyname.Items.Add(connection.reader.Item(0))
                cmbpartyname.Text = connection.reader.Item(0)
            End While
            connection.reader.Close()
        End If
    End Sub

    Private Sub cmbpartyname_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbpartyname.KeyPress

    End Sub



    Private Sub cmbpartyname_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbpartyname.SelectedIndexChanged
    End Sub

    Private Sub cmbproductname_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbproductname.Click

    End Sub

    Private Sub cmbproductname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbproductname.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' An empty product name offers to create a new product. Return skips every lookup
            ' below, whatever the answer.
            If cmbproductname.Text = "" Then
                If MsgBox("<<----------SAVE NEW PRODUCT -------->>", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
                    Me.AddOwnedForm(newprodutpos)
                    newprodutpos.Show()
                    DataGridView1batchdetails.Hide()

                End If
                Return
            ElseIf stockpos = 1 Then
                showbatch()
                Return
            End If
        End If
        If e.KeyCode = Keys.Enter Then
            ' The unit name is reset first; GroupBox2 appears only when the product exists in
            ' productname.
            TextBox3.Text = " "
            txtrate.Text = 0
            connection.cmd = New OleDb.OleDbCommand("select unitname from productname where productname=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", cmbproductname.Text)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                TextBox3.Text = connection.reader.Item(0)
                GroupBox2.Show()

            End While
            connection.reader.Close()

        End If
        If e.KeyCode = Keys.F3 Then
            Me.AddOwnedForm(newprodutpos)
            newprodutpos.Show()
        End If

        ' Runs on every key press, not only Enter, so stockpos follows the current salessetup
        ' value.
        Try
            connection.cmd = New OleDb.OleDbCommand("select posstockmaintain from salessetup", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                stockpos = connection.reader.Item(0)
            End While
            connection.reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        If e.KeyCode = Keys.Enter Then
            ' Only the first stockentry row is used. The literal 0 column fills txtbcode, the
            ' quantity defaults to 1, and the reader is closed before Return. When no row matches,
            ' focus goes to txtrate for a rate typed by hand.
            connection.cmd = New OleDb.OleDbCommand("select salerate,mrprate,0,totalstock from stockentry where productname=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", cmbproductname.Text)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                ' A NULL sale rate zeroes all the price and stock fields instead of copying values
                ' from that row.
                If IsDBNull(connection.reader.Item(0)) Then
                    txtrate.Text = 0
                    txtmrprate.Text = 0
                    txtbcode.Text = 0
                    txtbcodestock.Text = 0
                    TextBox1.Text = 0
                Else

                    txtrate.Text = connection.reader.Item(0)
                    txtmrprate.Text = connection.reader.Item(1)
                    txtbcode.Text = connection.reader.Item(2)
                    txtbcodestock.Text = connection.reader.Item(3)

                End If
                txtqty.Text = 1
                TextBox1.Select()
                connection.reader.Close()
                Return
            End While

            connection.reader.Close()
            txtrate.Select()
        Else

        End If


    End Sub

    Private Sub cmbproductname_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbproductname.KeyPress

    End Sub

    Private Sub cmbproductname_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbproductname.KeyUp

    End Sub

    Private Sub cmbproductname_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbproductname.SelectedIndexChanged

        ' Loads serial number, HSN code and tax percent for the chosen product. Rows(0) throws
        ' when the name is not in productname, and nothing in this handler catches it.
        Dim ds2 As New DataSet
        Dim sq2 As String = "select serialno,hsncode,saletax from productname where productname=?"
        Dim da2 As New OleDb.OleDbDataAdapter(sq2, connection.cnt)
        da2.SelectCommand.Parameters.AddWithValue("?", cmbproductname.Text)
        Dim cb2 As New OleDb.OleDbCommandBuilder(da2)
        da2.Fill(ds2, "productname")
        txtpno.Text = ds2.Tables(0).Rows(0).Item(0)
        txthsn.Text = ds2.Tables(0).Rows(0).Item(1)
        cmbtaxper.Text = ds2.Tables(0).Rows(0).Item(2)


    End Sub

    Private Sub txtamount_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtamount.KeyDown
        ' Enter acts as Tab and moves to the next control in tab order.
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtamount_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtamount.TextChanged

    End Sub

    Private Sub Button1SV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Adds a seven-value row. Rate and quantity are multiplied from their text, so rate 12 and
        ' quantity 3 add 36 to the row and to the bill amount.
        DataGridView1saleentry.Rows.Add(cmbproductname.Text, txtrate.Text, txtqty.Text, Val(txtrate.Text * txtqty.Text), DateTimePicker1.Text, txtinvno.Text, txtpno.Text)
        txtbillamt.Text = Val(txtbillamt.Text) + Val(txtrate.Text * txtqty.Text)
        ' Fields are cleared and focus returns to the product box, ready for the next item.
        cmbproductname.Text = ""

        txtrate.Text = 0
        txtqty.Text = 0
        txtamount.Text = 0
        cmbproductname.Select()
    End Sub

    Private Sub Button1SV_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            ' Enter acts as Tab on this button.
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub DataGridView1saleentry_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1saleentry.CellClick
        ' Clicking any grid cell shows and enables the edit button, which saleinfo hides again
        ' whenever an invoice is loaded.
        Button12edit.Enabled = True
        Button12edit.Show()
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1saleentry.CellContentClick
        ' Same as a cell click: content clicks such as on links or buttons also show the edit
        ' button.
        Button12edit.Enabled = True
        Button12edit.Show()
    End Sub
End Class
