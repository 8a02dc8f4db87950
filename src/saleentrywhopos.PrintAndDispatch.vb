' Part of the sale-entry form that copies the current bill into the reporta table for printing,
' works out a "cases - pieces" breakdown for each item row, and moves keyboard focus through the
' dispatch-detail fields. salebillprintold clears reporta, then for every row of
' DataGridView1itemsale looks up product details and inserts one flat row holding the shop header,
' the customer, that item, the bill totals and the dispatch fields, before opening the print
' option form. casesprint writes its breakdown into grid column 26, which salebillprintold copies
' into the report, so that text reaches the report only if casesprint runs first. Both methods
' reuse the shared cmd and reader variables, so each reader is closed before the next query on the
' connection. In the dispatch fields, Enter sends a Tab to move forward and Escape selects the
' previous field; leaving the group from its first or last field hides GroupBox8.
Partial Public Class saleentrywhopos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets the Handles clauses below attach their KeyDown, TextChanged and
    ''' CheckedChanged handlers to these controls.
    ''' </summary>
    Friend WithEvents txtmobno As System.Windows.Forms.TextBox
    Friend WithEvents txtaddress1 As System.Windows.Forms.TextBox
    Friend WithEvents txtnotes As System.Windows.Forms.TextBox
    Friend WithEvents cmbrefby As System.Windows.Forms.ComboBox
    Friend WithEvents txtdis As System.Windows.Forms.TextBox
    Friend WithEvents txtamt As System.Windows.Forms.TextBox
    Friend WithEvents txtadj As System.Windows.Forms.TextBox
    Friend WithEvents txttax As System.Windows.Forms.TextBox
    Friend WithEvents txtrounded As System.Windows.Forms.TextBox
    Friend WithEvents txtnetamt As System.Windows.Forms.TextBox
    Friend WithEvents txtfrieghtamt As System.Windows.Forms.TextBox
    Friend WithEvents txtaddress2 As System.Windows.Forms.TextBox
    Friend WithEvents txtcashdisper As System.Windows.Forms.TextBox
    Friend WithEvents txtcashdisamt As System.Windows.Forms.TextBox
    Friend WithEvents cmbinvmode As System.Windows.Forms.ComboBox
    Friend WithEvents txtreceiveamt As System.Windows.Forms.TextBox
    Friend WithEvents cmbinvformat As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents txttranportname As System.Windows.Forms.TextBox
    Friend WithEvents txtvehicalno As System.Windows.Forms.TextBox
    Friend WithEvents txtewaybillno As System.Windows.Forms.TextBox
    Friend WithEvents txtchallanno As System.Windows.Forms.TextBox
    Friend WithEvents txtroadpermitno As System.Windows.Forms.TextBox
    Friend WithEvents txtorderno As System.Windows.Forms.TextBox
    Friend WithEvents txtdispatchdocno As System.Windows.Forms.TextBox
    Friend WithEvents txtdispatchthrough As System.Windows.Forms.TextBox
    Friend WithEvents txtdestination As System.Windows.Forms.TextBox
    Friend WithEvents txttermofdelivery As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents txtitemnotes2 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Builds the print data as one reporta row per grid row, so a bill with 3 items yields 3 rows,
    ''' each repeating the same header, totals and dispatch values.
    ''' </summary>
    Sub salebillprintold()
        ' Every existing reporta row is removed first, so the table holds only this bill and a
        ' second call does not pile up duplicate rows.
        cmd = New OleDb.OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        For i As Integer = 0 To DataGridView1itemsale.Rows.Count - 1
            ' Product details are matched by the name in grid column 0; when no product matches,
            ' the empty defaults below leave those report columns blank.
            cmd = New OleDb.OleDbCommand("select hsncode,unitname,companyname,pack1,barcodeno from productname where productname=?", cnt)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1itemsale.Rows(i).Cells(0).Value)
            reader = cmd.ExecuteReader
            Dim hsn As String = ""
            Dim expiry As Date
            Dim pack1 As String = ""
            Dim unitname As String = ""
            Dim companyname As String = ""
            Dim barcodeno As String = ""
            ' If several products share the name, the values from the last row read are the ones
            ' kept.
            While reader.Read
                hsn = "" & reader(0)
                unitname = "" & reader(1)
                companyname = "" & reader(2)
                pack1 = "" & reader(3)
                barcodeno = "" & reader(4)
            End While
            reader.Close()
            ' An empty (Nothing) cell converts to the default Date and prints as 01/0001; a cell
            ' holding text that is not a date makes this assignment throw.
            expiry = DataGridView1itemsale.Rows(i).Cells(10).Value
            ' OleDb placeholders are matched by position, not by name, so the values array below
            ' must keep exactly the order of this column list: 58 columns, r1 to r14 and then r16
            ' to r59.
            cmd = New OleDb.OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34,r35,r36,r37,r38,r39,r40,r41,r42,r43,r44,r45,r46,r47,r48,r49,r50,r51,r52,r53,r54,r55,r56,r57,r58,r59) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", tortanix.connection.cnt)
            ' The literal "patient reg no" always fills r10, i + 1 gives a 1-based serial number
            ' in r16, and grid column 26 (the casesprint text) lands in both r23 and r45. The
            ' balance in r44 is Val(net) minus Val(received): net "1180" and received "1000" give
            ' 180, and non-numeric text counts as 0.
            Dim values As Object() = {tortanix.homepage.Labelcompany.Text, tortanix.homepage.Labeladd1.Text & ", " & tortanix.homepage.Labeladd2.Text, DataGridView1itemsale.Rows(i).Cells(29).Value, txtfrieghtamt.Text, tortanix.accountwork.Labelgstno.Text, txtname.Text, txtaddress1.Text, txtaddress2.Text, txtmobno.Text, "patient reg no", DATETIMEPIKERreg.Text, txtinvno.Text, cmbrefby.Text, txtnotes.Text, i + 1, DataGridView1itemsale.Rows(i).Cells(0).Value, hsn, DataGridView1itemsale.Rows(i).Cells(1).Value, expiry.ToString("MM/yyyy"), DataGridView1itemsale.Rows(i).Cells(2).Value, DataGridView1itemsale.Rows(i).Cells(3).Value, DataGridView1itemsale.Rows(i).Cells(26).Value, DataGridView1itemsale.Rows(i).Cells(6).Value, DataGridView1itemsale.Rows(i).Cells(9).Value, DataGridView1itemsale.Rows(i).Cells(8).Value, DataGridView1itemsale.Rows(i).Cells(7).Value, DataGridView1itemsale.Rows(i).Cells(4).Value, DataGridView1itemsale.Rows(i).Cells(5).Value, DataGridView1itemsale.Rows(i).Cells(12).Value, DataGridView1itemsale.Rows(i).Cells(13).Value, DataGridView1itemsale.Rows(i).Cells(14).Value, DataGridView1itemsale.Rows(i).Cells(15).Value, DataGridView1itemsale.Rows(i).Cells(16).Value, txtamt.Text, txtdis.Text, txttax.Text, txtadj.Text, txtrounded.Text, txtnetamt.Text, txtcashdisper.Text, txtcashdisamt.Text, txtreceiveamt.Text, Val(txtnetamt.Text) - Val(txtreceiveamt.Text), DataGridView1itemsale.Rows(i).Cells(26).Value, txttranportname.Text, txtvehicalno.Text, txtewaybillno.Text, txtorderno.Text, txtchallanno.Text, txtroadpermitno.Text, txtdispatchdocno.Text, txtdispatchthrough.Text, txtdestination.Text, txttermofdelivery.Text, DataGridView1itemsale.Rows(i).Cells(27).Value, companyname, pack1, barcodeno}
            For Each value As Object In values
                ' Concatenating with "" turns Nothing into an empty string and sends every value
                ' as text, whatever the type of the cell.
                cmd.Parameters.AddWithValue("?", "" & value)
            Next
            cmd.ExecuteNonQuery()
        Next
        ' Produces a caption such as "Bill NO-15_<name>_<mobile>" from the entry number, customer
        ' name and mobile fields.
        printshow.lblentryno.Text = "Bill NO-" & txtentryno.Text & "_" & txtname.Text & "_" & txtmobno.Text
        printshow.Label1printshow.Text = cmbinvformat.Text
        ' The print form is shown only after every item row is in reporta; as an owned form it
        ' stays above this form and is minimized and closed along with it.
        Me.AddOwnedForm(printoptionpos)
        printoptionpos.Show()
    End Sub

    ''' <summary>
    ''' For each grid row, splits the quantity in column 11 into full packs of the product's packqty
    ''' plus loose pieces, and writes the result into column 26.
    ''' </summary>
    Sub casesprint()
        Try
            Dim casepcs As String = ""
            For i As Integer = 0 To DataGridView1itemsale.Rows.Count - 1
                ' The constant 1 in the select is never read; only packqty at index 1 is used.
                cmd = New OleDb.OleDbCommand("select 1,pr.packqty from productname pr where pr.productname=?", cnt)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1itemsale.Rows(i).Cells(0).Value)
                reader = cmd.ExecuteReader
                While reader.Read
                    ' With no usable pack size the cell becomes "" when the row's column 1 is
                    ' blank and 0 otherwise, so unpacked products still show a value when that
                    ' column is filled.
                    If IsDBNull(reader(1)) Then
                        If DataGridView1itemsale.Rows(i).Cells(1).Value = "" Then
                            DataGridView1itemsale.Rows(i).Cells(26).Value = ""
                        Else
                            DataGridView1itemsale.Rows(i).Cells(26).Value = 0
                        End If
                    ElseIf reader(1) = 0 Then
                        If DataGridView1itemsale.Rows(i).Cells(1).Value = "" Then
                            DataGridView1itemsale.Rows(i).Cells(26).Value = ""
                        Else
                            DataGridView1itemsale.Rows(i).Cells(26).Value = 0
                        End If
                    Else
                        Dim prd As String = ""
                        Dim cases As Integer = 0
                        Dim contpcs As Integer = 0
                        ' Counts pieces one by one and starts a new case each time the count
                        ' reaches packqty: packqty 12 and quantity 30 give 2 cases with 6 left,
                        ' quantity 24 gives 2 and 0, and a zero or negative quantity skips the
                        ' loop and gives 0 and 0. A fractional quantity such as 2.5 runs the loop
                        ' twice, because the bound is 1.5.
                        For j As Double = 0 To Val(Val(DataGridView1itemsale.Rows(i).Cells(11).Value)) - 1
                            contpcs = contpcs + 1
                            ' A packqty of 0 is handled above, so it never reaches this loop.
                            If contpcs = reader(1) Then
                                cases = cases + 1
                                contpcs = 0
                            End If
                        Next
                        ' Stored as text such as "2 - 6"; when no product matches, the reader
                        ' returns no rows and column 26 keeps its previous value.
                        prd = cases & " - " & contpcs
                        DataGridView1itemsale.Rows(i).Cells(26).Value = prd
                    End If
                End While
                ' The reader has to be closed before the next row's ExecuteReader uses the same
                ' connection.
                reader.Close()
            Next
        Catch ex As Exception
            ' Any error stops the loop, so the remaining rows keep their old column 26 values; the
            ' reader is closed here so that later queries can still run.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Escape goes back to DateTimePicker1 and Enter moves on to txtitemnotes2; other keys pass
    ''' through unchanged.
    ''' </summary>
    Private Sub TextBox2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Escape Then
            DateTimePicker1.Select()
        ElseIf e.KeyCode = Keys.Enter Then
            txtitemnotes2.Select()
        Else

        End If
    End Sub
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' This is the last dispatch field: Escape steps back to destination, and Enter closes the
    ''' dispatch group and returns to the main entry fields.
    ''' </summary>
    Private Sub txttermofdelivery_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txttermofdelivery.KeyDown
        If e.KeyCode = Keys.Escape Then
            txtdestination.Select()
        ElseIf e.KeyCode = Keys.Enter Then

            ' When the invoice-mode combo is disabled it cannot take focus, so focus goes to the
            ' notes field instead.
            If cmbinvmode.Enabled = True Then
                GroupBox8.Hide()
                cmbinvmode.Select()
            Else
                GroupBox8.Hide()
                txtnotes.Select()
            End If

        Else

        End If
    End Sub

    Private Sub txttermofdelivery_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttermofdelivery.TextChanged

    End Sub

    ''' <summary>
    ''' This is the first dispatch field, so Escape leaves the group entirely, hiding GroupBox8 and
    ''' returning to the invoice-mode combo.
    ''' </summary>
    Private Sub txttranportname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txttranportname.KeyDown
        If e.KeyCode = Keys.Escape Then
            GroupBox8.Hide()
            cmbinvmode.Select()
        ElseIf e.KeyCode = Keys.Enter Then
            ' Sending Tab moves focus to the next control in TabIndex order, so the order in which
            ' Enter advances depends on the controls' TabIndex settings rather than on this code.
            System.Windows.Forms.SendKeys.Send("{tab}")

        Else

        End If
    End Sub

    Private Sub txttranportname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttranportname.TextChanged

    End Sub

    ''' <summary>
    ''' Enter advances by Tab; with no Escape branch, Escape does nothing here.
    ''' </summary>
    Private Sub DateTimePicker2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        If e.KeyCode = Keys.Enter Then
            System.Windows.Forms.SendKeys.Send("{tab}")


        Else

        End If
    End Sub

    Private Sub DateTimePicker2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Escape steps back to the transport name, one field earlier in the dispatch chain.
    ''' </summary>
    Private Sub txtvehicalno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtvehicalno.KeyDown
        If e.KeyCode = Keys.Escape Then
            txttranportname.Select()
        ElseIf e.KeyCode = Keys.Enter Then
            System.Windows.Forms.SendKeys.Send("{tab}")

        Else

        End If
    End Sub

    Private Sub txtvehicalno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtvehicalno.TextChanged

    End Sub

    ''' <summary>
    ''' Escape returns to the vehicle number and Enter advances by Tab.
    ''' </summary>
    Private Sub tx_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Escape Then

            txtvehicalno.Select()
        ElseIf e.KeyCode = Keys.Enter Then
            System.Windows.Forms.SendKeys.Send("{tab}")

        Else

        End If
    End Sub

    Private Sub tx_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DateTimePicker3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            System.Windows.Forms.SendKeys.Send("{tab}")


        Else

        End If
    End Sub

    Private Sub DateTimePicker3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Escape steps back to the e-way bill number.
    ''' </summary>
    Private Sub txtchallanno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtchallanno.KeyDown
        If e.KeyCode = Keys.Escape Then
            txtewaybillno.Select()
        ElseIf e.KeyCode = Keys.Enter Then
            System.Windows.Forms.SendKeys.Send("{tab}")

        Else

        End If
    End Sub

    Private Sub txtchallanno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtchallanno.TextChanged

    End Sub

    Private Sub txtproductname_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtproductname.Validated

    End Sub

    ''' <summary>
    ''' The checkbox only controls whether RichTextBox1 is visible; the box's text is left as it is
    ''' when hidden.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked = True Then
            Me.RichTextBox1.Show()


        Else
            Me.RichTextBox1.Hide()

        End If
    End Sub

    ''' <summary>
    ''' Escape steps back to the challan number.
    ''' </summary>
    Private Sub txtroadpermitno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtroadpermitno.KeyDown
        If e.KeyCode = Keys.Escape Then
            txtchallanno.Select()
        ElseIf e.KeyCode = Keys.Enter Then
            System.Windows.Forms.SendKeys.Send("{tab}")

        Else

        End If
    End Sub

    Private Sub txtroadpermitno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtroadpermitno.TextChanged

    End Sub

    ''' <summary>
    ''' Escape steps back to the road permit number.
    ''' </summary>
    Private Sub txtorderno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtorderno.KeyDown
        If e.KeyCode = Keys.Escape Then
            txtroadpermitno.Select()
        ElseIf e.KeyCode = Keys.Enter Then
            System.Windows.Forms.SendKeys.Send("{tab}")

        Else

        End If
    End Sub

    Private Sub txtorderno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtorderno.TextChanged

    End Sub

    Private Sub DateTimePicker4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            System.Windows.Forms.SendKeys.Send("{tab}")
        Else

        End If
    End Sub

    Private Sub DateTimePicker4_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Escape steps back to the order number.
    ''' </summary>
    Private Sub txtdispatchdocno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdispatchdocno.KeyDown
        If e.KeyCode = Keys.Escape Then
            txtorderno.Select()
        ElseIf e.KeyCode = Keys.Enter Then
            System.Windows.Forms.SendKeys.Send("{tab}")
        Else

        End If
    End Sub

    Private Sub txtdispatchdocno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdispatchdocno.TextChanged

    End Sub

    Private Sub DateTimePicker5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            System.Windows.Forms.SendKeys.Send("{tab}")
        Else

        End If
    End Sub
    Private Sub DateTimePicker5_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Escape steps back to the dispatch document number.
    ''' </summary>
    Private Sub txtdispatchthrough_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdispatchthrough.KeyDown
        If e.KeyCode = Keys.Escape Then
            txtdispatchdocno.Select()
        ElseIf e.KeyCode = Keys.Enter Then
            System.Windows.Forms.SendKeys.Send("{tab}")
        Else

        End If
    End Sub
    Private Sub txtdispatchthrough_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdispatchthrough.TextChanged

    End Sub

    ''' <summary>
    ''' Escape steps back to dispatch-through, completing the backward chain from term of delivery
    ''' down to transport name.
    ''' </summary>
    Private Sub txtdestination_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdestination.KeyDown
        If e.KeyCode = Keys.Escape Then
            txtdispatchthrough.Select()
        ElseIf e.KeyCode = Keys.Enter Then
            System.Windows.Forms.SendKeys.Send("{tab}")
        Else

        End If
    End Sub

    Private Sub txtdestination_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdestination.TextChanged

    End Sub
End Class
