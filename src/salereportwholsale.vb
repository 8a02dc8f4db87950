' Opens a voucher listed in the report grid in its entry form so it can be edited. On Enter,
' column 9 of the current row picks the voucher type, and the entry number comes from column 8
' (column 1 for "SALE-F"). The handler loads the header row through a DataAdapter and the item
' lines through the shared connection.reader, fills the matching form, then switches that form to
' update mode. Escape returns from the grid to the date panel and F3 shows another panel. The
' recamt field carries a wholesale sale's stored received amount from the load step to the final
' step that shows the dues.
Imports System.Data.OleDb
Imports System.Data.Sql
Imports System.Data.SqlClient

Partial Public Class salereportwholsale
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Received amount (column 20) of the last "SALE-W" header loaded; it is reset to 0 before each
    ''' load and read back at the end of the Enter branch.
    ''' </summary>
    Dim recamt As Decimal

    ''' <summary>
    ''' The three key checks are separate Ifs, not ElseIf, so each keystroke is tested against all
    ''' of them; only one can match because the key codes differ.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyDown
        If (e.KeyCode = Keys.F3) Then
            GroupBox4.Show()
        End If
        ' 27 is the Escape key code: it hides the result grid and its panels and puts focus back
        ' on the start date so a new date range can be chosen.
        If e.KeyCode = 27 Then
            GroupBox2.Hide()
            GroupBox3.Hide()
            DataGridView1registrationrpt.Hide()
            GroupBox1.Show()
            datagrideview1itemname.Hide()
            DateTimePicker1from.Select()
        End If
        ' 13 is the Enter key code; CurrentRow is Nothing when the grid has no selected row, and
        ' the check stops the Cells lookups below from failing.
        If e.KeyCode = 13 AndAlso DataGridView1registrationrpt.CurrentRow IsNot Nothing Then

            ' The four type checks are independent Ifs; column 9 holds one value per row, so at
            ' most one block loads, and an unknown type loads nothing.
            If DataGridView1registrationrpt.CurrentRow.Cells(9).Value = "SALE-W" Then
                ' For wholesale sales the form is owned and shown before loading, so if loading
                ' throws, the form stays open with whatever fields were already filled.
                Me.AddOwnedForm(saleentrywho)
                saleentrywho.Show()
                ' Cleared before the Try so that a failed load leaves 0, not the previous row's
                ' amount, for the dues step at the end of the handler.
                recamt = 0

                Try

                    Dim dset As New DataSet()
                    ' Val keeps only the leading number of the cell text, so an empty or
                    ' non-numeric cell gives entryno=0; if no header matches, Rows(0) throws and
                    ' the Catch shows the message.
                    Dim sqlquary As String = "select * from saleentrywho where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(8).Value) & ""
                    Dim dadapter As New OleDbDataAdapter(sqlquary, cnt)
                    Dim cmbadapter As OleDbCommandBuilder
                    cmbadapter = New OleDbCommandBuilder(dadapter)
                    ' Fill opens the connection if it is closed and closes it again afterwards, so
                    ' this step does not depend on cnt being open.
                    dadapter.Fill(dset, "saleentrywho")
                    saleentrywho.txtreceiveamt.Text = dset.Tables(0).Rows(0).Item(20)

                    ' Header columns are read by position, so the form fields depend on the
                    ' table's column order; a DBNull in a copied column raises a conversion error,
                    ' and the fields after it keep their earlier values.
                    saleentrywho.txtentryno.Text = dset.Tables(0).Rows(0).Item(0)
                    saleentrywho.txtinvno.Text = dset.Tables(0).Rows(0).Item(0)
                    saleentrywho.txtseries.Text = dset.Tables(0).Rows(0).Item(2)
                    saleentrywho.DATETIMEPIKERreg.Text = dset.Tables(0).Rows(0).Item(3)
                    saleentrywho.txttime.Text = dset.Tables(0).Rows(0).Item(4)
                    saleentrywho.txtname.Text = dset.Tables(0).Rows(0).Item(5)
                    saleentrywho.txtaddress1.Text = dset.Tables(0).Rows(0).Item(6)
                    saleentrywho.txtaddress2.Text = dset.Tables(0).Rows(0).Item(7)
                    saleentrywho.txtmobno.Text = dset.Tables(0).Rows(0).Item(8)
                    saleentrywho.cmbrefby.Text = dset.Tables(0).Rows(0).Item(9)
                    saleentrywho.txtnotes.Text = dset.Tables(0).Rows(0).Item(10)
                    saleentrywho.txtamt.Text = dset.Tables(0).Rows(0).Item(11)
                    saleentrywho.txtdis.Text = dset.Tables(0).Rows(0).Item(12)
                    saleentrywho.txttax.Text = dset.Tables(0).Rows(0).Item(13)
                    saleentrywho.txtadj.Text = dset.Tables(0).Rows(0).Item(14)
                    saleentrywho.txtfrieghtamt.Text = dset.Tables(0).Rows(0).Item(15)
                    saleentrywho.txtcashdisper.Text = dset.Tables(0).Rows(0).Item(16)
                    saleentrywho.txtcashdisamt.Text = dset.Tables(0).Rows(0).Item(17)
                    saleentrywho.txtrounded.Text = dset.Tables(0).Rows(0).Item(18)
                    saleentrywho.txtnetamt.Text = dset.Tables(0).Rows(0).Item(19)
                    saleentrywho.txtreceiveamt.Text = dset.Tables(0).Rows(0).Item(20)
                    ' Saved separately from the text box so that the last block of the handler can
                    ' write the stored amount back and work out the dues from it.
                    recamt = dset.Tables(0).Rows(0).Item(20)
                    saleentrywho.cmbinvmode.Text = dset.Tables(0).Rows(0).Item(21)

                    '***************************************************************
                    saleentrywho.DataGridView1.Rows.Clear()

                    ' ExecuteReader, unlike Fill, needs connection.cnt to be open already; the
                    ' reader is kept in the shared connection module, so it must be closed before
                    ' another reader can run on that connection.
                    connection.cmd = New OleDbCommand("select * from salewhosaledetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(8).Value) & "", connection.cnt)
                    connection.reader = connection.cmd.ExecuteReader
                    While connection.reader.Read()
                        ' Each detail row is added by position, so the values must match the
                        ' grid's column order. Reader columns are not taken in table order (12
                        ' comes before 9, and 26 follows 14), and two literal zeros fill the 22nd
                        ' and 23rd grid cells.
                        saleentrywho.DataGridView1.Rows.Add(connection.reader.Item(1), connection.reader.Item(2), connection.reader.Item(3), connection.reader.Item(4), connection.reader.Item(5), connection.reader.Item(6), connection.reader.Item(7), connection.reader.Item(8), connection.reader.Item(12), connection.reader.Item(9), connection.reader.Item(14), connection.reader.Item(26), connection.reader.Item(10), connection.reader.Item(11), connection.reader.Item(13), connection.reader.Item(16), connection.reader.Item(15), connection.reader.Item(17), connection.reader.Item(18), connection.reader.Item(19), connection.reader.Item(20), 0, 0, connection.reader.Item(0), connection.reader.Item(25), connection.reader.Item(27), connection.reader.Item(28), connection.reader.Item(29), connection.reader.Item(24))


                    End While
                    ' Closing here frees the shared connection for the next command; on an
                    ' exception the Catch below does the same.
                    connection.reader.Close()
                    ' Hiding Button1 and showing Button2, with the "Update" caption, puts the
                    ' entry form into edit mode for the loaded entry rather than new-entry mode.
                    saleentrywho.Button1.Hide()
                    saleentrywho.Button2.Show()
                    saleentrywho.Label17.Text = "Update"
                Catch ex As Exception
                    ' The reader may still be open if the error came while rows were being read;
                    ' it is closed here so that later loads on the shared connection do not fail.
                    If connection.reader IsNot Nothing AndAlso Not connection.reader.IsClosed Then
                        connection.reader.Close()
                    End If
                    MsgBox(ex.Message)
                End Try
            End If
            ''*************************************for flexentry.......

            If DataGridView1registrationrpt.CurrentRow.Cells(9).Value = "SALE-F" Then

                Try
                    Dim dset As New DataSet()
                    ' Flex sales take their entry number from column 1 of the report row, not
                    ' column 8 as the other types do.
                    Dim sqlquary As String = "select * from saleentryflex where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(1).Value) & ""
                    Dim dadapter As New OleDbDataAdapter(sqlquary, cnt)
                    Dim cmbadapter As OleDbCommandBuilder
                    cmbadapter = New OleDbCommandBuilder(dadapter)
                    dadapter.Fill(dset, "saleentryflex")
                    saleflexentry.txtentryno.Text = dset.Tables(0).Rows(0).Item(0)
                    ' The invoice number comes straight from the grid cell, not from the header
                    ' row, unlike the other voucher types.
                    saleflexentry.txtinvno.Text = DataGridView1registrationrpt.CurrentRow.Cells(1).Value
                    saleflexentry.txtseries.Text = dset.Tables(0).Rows(0).Item(2)
                    saleflexentry.DATETIMEPIKERreg.Text = dset.Tables(0).Rows(0).Item(3)
                    saleflexentry.txttime.Text = dset.Tables(0).Rows(0).Item(4)
                    saleflexentry.txtname.Text = dset.Tables(0).Rows(0).Item(5)
                    saleflexentry.txtaddress1.Text = dset.Tables(0).Rows(0).Item(6)
                    saleflexentry.txtaddress2.Text = dset.Tables(0).Rows(0).Item(7)
                    saleflexentry.txtmobno.Text = dset.Tables(0).Rows(0).Item(8)
                    ' cmbframinggstper is assigned again further down from column 25, so the value
                    ' from column 9 set here does not remain.
                    saleflexentry.cmbframinggstper.Text = dset.Tables(0).Rows(0).Item(9)
                    saleflexentry.txtnotes.Text = dset.Tables(0).Rows(0).Item(10)
                    saleflexentry.txtamt.Text = dset.Tables(0).Rows(0).Item(11)
                    saleflexentry.txtdis.Text = dset.Tables(0).Rows(0).Item(12)
                    saleflexentry.txttax.Text = dset.Tables(0).Rows(0).Item(13)
                    saleflexentry.txtadj.Text = dset.Tables(0).Rows(0).Item(14)
                    saleflexentry.txtfrieghtamt.Text = dset.Tables(0).Rows(0).Item(15)
                    saleflexentry.txtcashdisper.Text = dset.Tables(0).Rows(0).Item(16)
                    saleflexentry.txtcashdisamt.Text = dset.Tables(0).Rows(0).Item(17)
                    saleflexentry.txtrounded.Text = dset.Tables(0).Rows(0).Item(18)
                    saleflexentry.txtnetamt.Text = dset.Tables(0).Rows(0).Item(19)
                    saleflexentry.txtreceiveamt.Text = dset.Tables(0).Rows(0).Item(20)
                    saleflexentry.cmbinvmode.Text = dset.Tables(0).Rows(0).Item(21)
                    saleflexentry.txttranportname.Text = dset.Tables(0).Rows(0).Item(22)
                    saleflexentry.txtvehicalno.Text = dset.Tables(0).Rows(0).Item(23)
                    saleflexentry.txtewaybillno.Text = dset.Tables(0).Rows(0).Item(24)
                    saleflexentry.cmbframinggstper.Text = dset.Tables(0).Rows(0).Item(25)
                    saleflexentry.txtorderno.Text = dset.Tables(0).Rows(0).Item(26)
                    saleflexentry.txtchallanno.Text = dset.Tables(0).Rows(0).Item(29)
                    saleflexentry.txtroadpermitno.Text = dset.Tables(0).Rows(0).Item(31)
                    saleflexentry.txtdispatchdocno.Text = dset.Tables(0).Rows(0).Item(32)
                    saleflexentry.txtdispatchthrough.Text = dset.Tables(0).Rows(0).Item(33)
                    saleflexentry.txtdestination.Text = dset.Tables(0).Rows(0).Item(34)
                    saleflexentry.txttermofdelivery.Text = dset.Tables(0).Rows(0).Item(35)

                    '*************saleflexdetail **************************************
                    saleflexentry.DataGridView1itemsale.Rows.Clear()

                    connection.cmd = New OleDbCommand("select * from saleentryflexdetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(1).Value) & "", connection.cnt)
                    connection.reader = connection.cmd.ExecuteReader
                    While connection.reader.Read()
                        ' Same positional layout as the wholesale grid, except the 22nd and 23rd
                        ' cells take reader columns 29 and 30 instead of zeros, and the 28th takes
                        ' column 31.
                        saleflexentry.DataGridView1itemsale.Rows.Add(connection.reader.Item(1), connection.reader.Item(2), connection.reader.Item(3), connection.reader.Item(4), connection.reader.Item(5), connection.reader.Item(6), connection.reader.Item(7), connection.reader.Item(8), connection.reader.Item(12), connection.reader.Item(9), connection.reader.Item(14), connection.reader.Item(26), connection.reader.Item(10), connection.reader.Item(11), connection.reader.Item(13), connection.reader.Item(16), connection.reader.Item(15), connection.reader.Item(17), connection.reader.Item(18), connection.reader.Item(19), connection.reader.Item(20), connection.reader.Item(29), connection.reader.Item(30), connection.reader.Item(0), connection.reader.Item(25), connection.reader.Item(27), connection.reader.Item(28), connection.reader.Item(31), connection.reader.Item(24))


                    End While
                    connection.reader.Close()
                    ' Here the form is owned and shown only after every field and row has loaded,
                    ' so a failed load leaves the form hidden.
                    Me.AddOwnedForm(saleflexentry)
                    saleflexentry.Show()
                    saleflexentry.Button1.Hide()
                    saleflexentry.Label17.Text = "Update"
                    saleflexentry.Button2.Show()


                Catch ex As Exception
                    ' Closes a reader left open by an exception so that the shared connection can
                    ' run the next query.
                    If connection.reader IsNot Nothing AndAlso Not connection.reader.IsClosed Then connection.reader.Close()
                    MsgBox(ex.Message)
                End Try
            End If
            '*******************************************************************************
            '*********************************************  estimate wholesale
            If DataGridView1registrationrpt.CurrentRow.Cells(9).Value = "EST-SALE-W" Then
                ' Estimates follow the wholesale pattern: the form is shown first, and the entry
                ' number comes from column 8.
                Me.AddOwnedForm(saleentrywhoest)
                saleentrywhoest.Show()
                Try

                    Dim dset As New DataSet()
                    ' As with wholesale, a blank cell gives entryno=0, and a missing header makes
                    ' Rows(0) throw into the Catch.
                    Dim sqlquary As String = "select * from saleentrywhoest where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(8).Value) & ""
                    Dim dadapter As New OleDbDataAdapter(sqlquary, cnt)
                    Dim cmbadapter As OleDbCommandBuilder
                    cmbadapter = New OleDbCommandBuilder(dadapter)
                    dadapter.Fill(dset, "saleentrywhoest")

                    saleentrywhoest.txtentryno.Text = dset.Tables(0).Rows(0).Item(0)
                    saleentrywhoest.txtinvno.Text = dset.Tables(0).Rows(0).Item(0)
                    saleentrywhoest.txtseries.Text = dset.Tables(0).Rows(0).Item(2)
                    saleentrywhoest.DATETIMEPIKERreg.Text = dset.Tables(0).Rows(0).Item(3)
                    saleentrywhoest.txttime.Text = dset.Tables(0).Rows(0).Item(4)
                    saleentrywhoest.txtname.Text = dset.Tables(0).Rows(0).Item(5)
                    saleentrywhoest.txtaddress1.Text = dset.Tables(0).Rows(0).Item(6)
                    saleentrywhoest.txtaddress2.Text = dset.Tables(0).Rows(0).Item(7)
                    saleentrywhoest.txtmobno.Text = dset.Tables(0).Rows(0).Item(8)
                    saleentrywhoest.cmbrefby.Text = dset.Tables(0).Rows(0).Item(9)
                    saleentrywhoest.txtnotes.Text = dset.Tables(0).Rows(0).Item(10)
                    saleentrywhoest.txtamt.Text = dset.Tables(0).Rows(0).Item(11)
                    saleentrywhoest.txtdis.Text = dset.Tables(0).Rows(0).Item(12)
                    saleentrywhoest.txttax.Text = dset.Tables(0).Rows(0).Item(13)
                    saleentrywhoest.txtadj.Text = dset.Tables(0).Rows(0).Item(14)
                    saleentrywhoest.txtfrieghtamt.Text = dset.Tables(0).Rows(0).Item(15)
                    saleentrywhoest.txtcashdisper.Text = dset.Tables(0).Rows(0).Item(16)
                    saleentrywhoest.txtcashdisamt.Text = dset.Tables(0).Rows(0).Item(17)
                    saleentrywhoest.txtrounded.Text = dset.Tables(0).Rows(0).Item(18)
                    saleentrywhoest.txtnetamt.Text = dset.Tables(0).Rows(0).Item(19)
                    saleentrywhoest.txtreceiveamt.Text = dset.Tables(0).Rows(0).Item(20)

                    saleentrywhoest.cmbinvmode.Text = dset.Tables(0).Rows(0).Item(21)


                    '***************************************************************
                    saleentrywhoest.DataGridView1.Rows.Clear()

                    ' Item lines for estimates come from a separate detail table keyed by the same
                    ' entry number as the header.
                    connection.cmd = New OleDbCommand("select * from salewholsaleestmatedetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(8).Value) & "", connection.cnt)
                    connection.reader = connection.cmd.ExecuteReader
                    While connection.reader.Read()
                        ' Identical column mapping to the wholesale detail grid, including the two
                        ' zero cells.
                        saleentrywhoest.DataGridView1.Rows.Add(connection.reader.Item(1), connection.reader.Item(2), connection.reader.Item(3), connection.reader.Item(4), connection.reader.Item(5), connection.reader.Item(6), connection.reader.Item(7), connection.reader.Item(8), connection.reader.Item(12), connection.reader.Item(9), connection.reader.Item(14), connection.reader.Item(26), connection.reader.Item(10), connection.reader.Item(11), connection.reader.Item(13), connection.reader.Item(16), connection.reader.Item(15), connection.reader.Item(17), connection.reader.Item(18), connection.reader.Item(19), connection.reader.Item(20), 0, 0, connection.reader.Item(0), connection.reader.Item(25), connection.reader.Item(27), connection.reader.Item(28), connection.reader.Item(29), connection.reader.Item(24))


                    End While
                    connection.reader.Close()
                    saleentrywhoest.Button1.Hide()
                    ' The update button on this form is btnupdate rather than Button2; its
                    ' visibility together with the "Update" caption marks edit mode.
                    saleentrywhoest.btnupdate.Show()
                    saleentrywhoest.Label17.Text = "Update"
                Catch ex As Exception
                    If connection.reader IsNot Nothing AndAlso Not connection.reader.IsClosed Then connection.reader.Close()
                    MsgBox(ex.Message)
                End Try
            End If

            '************************************************************************
            ''*********************************************** for credit note 
            '***************************************************************************

            If DataGridView1registrationrpt.CurrentRow.Cells(9).Value = "CN" Then

                ' Credit notes are shown before loading, so on a load error the form stays open
                ' partly filled.
                Me.AddOwnedForm(creditnoteentry)
                creditnoteentry.Show()

                Try
                    Dim dset As New DataSet()
                    Dim sqlquary As String = "select * from creditnoteentry where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(8).Value) & ""
                    Dim dadapter As New OleDbDataAdapter(sqlquary, cnt)
                    Dim cmbadapter As OleDbCommandBuilder
                    cmbadapter = New OleDbCommandBuilder(dadapter)

                    dadapter.Fill(dset, "creditnoteentry")

                    creditnoteentry.txtentryno.Text = dset.Tables(0).Rows(0).Item(0)
                    ' Entry number column 0 fills both the entry and automatic invoice number
                    ' boxes, while column 2 fills the manual series box.
                    creditnoteentry.txtinvnoauoto.Text = dset.Tables(0).Rows(0).Item(0)
                    creditnoteentry.txtseriesinvnomanual.Text = dset.Tables(0).Rows(0).Item(2)
                    creditnoteentry.DATETIMEPIKERreg.Text = dset.Tables(0).Rows(0).Item(3)
                    creditnoteentry.txttime.Text = dset.Tables(0).Rows(0).Item(4)
                    creditnoteentry.txtname.Text = dset.Tables(0).Rows(0).Item(5)
                    creditnoteentry.txtaddress1.Text = dset.Tables(0).Rows(0).Item(6)
                    creditnoteentry.txtaddress2.Text = dset.Tables(0).Rows(0).Item(7)
                    creditnoteentry.txtmobno.Text = dset.Tables(0).Rows(0).Item(8)
                    creditnoteentry.cmbrefby.Text = dset.Tables(0).Rows(0).Item(9)
                    creditnoteentry.txtnotes.Text = dset.Tables(0).Rows(0).Item(10)
                    creditnoteentry.txtamt.Text = dset.Tables(0).Rows(0).Item(11)
                    creditnoteentry.txtdis.Text = dset.Tables(0).Rows(0).Item(12)
                    creditnoteentry.txttax.Text = dset.Tables(0).Rows(0).Item(13)
                    creditnoteentry.txtadj.Text = dset.Tables(0).Rows(0).Item(14)
                    creditnoteentry.txtfrieghtamt.Text = dset.Tables(0).Rows(0).Item(15)
                    creditnoteentry.txtcashdisper.Text = dset.Tables(0).Rows(0).Item(16)
                    creditnoteentry.txtcashdisamt.Text = dset.Tables(0).Rows(0).Item(17)
                    creditnoteentry.txtrounded.Text = dset.Tables(0).Rows(0).Item(18)
                    creditnoteentry.txtnetamt.Text = dset.Tables(0).Rows(0).Item(19)
                    creditnoteentry.txtreceiveamt.Text = dset.Tables(0).Rows(0).Item(20)
                    creditnoteentry.ComboBox1.Text = dset.Tables(0).Rows(0).Item(21)

                    '***************************************************************
                    creditnoteentry.DataGridView1itemsale.Rows.Clear()

                    connection.cmd = New OleDbCommand("select * from creditnotedetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(8).Value) & "", connection.cnt)
                    connection.reader = connection.cmd.ExecuteReader
                    While connection.reader.Read()
                        ' Same positional layout as the wholesale detail grid, except the last
                        ' cell takes reader column 31 instead of column 24.
                        creditnoteentry.DataGridView1itemsale.Rows.Add(connection.reader.Item(1), connection.reader.Item(2), connection.reader.Item(3), connection.reader.Item(4), connection.reader.Item(5), connection.reader.Item(6), connection.reader.Item(7), connection.reader.Item(8), connection.reader.Item(12), connection.reader.Item(9), connection.reader.Item(14), connection.reader.Item(26), connection.reader.Item(10), connection.reader.Item(11), connection.reader.Item(13), connection.reader.Item(16), connection.reader.Item(15), connection.reader.Item(17), connection.reader.Item(18), connection.reader.Item(19), connection.reader.Item(20), 0, 0, connection.reader.Item(0), connection.reader.Item(25), connection.reader.Item(27), connection.reader.Item(28), connection.reader.Item(29), connection.reader.Item(31))


                    End While
                    connection.reader.Close()
                    ' Button1save and Button2update are this form's save and update buttons;
                    ' swapping them sets edit mode.
                    creditnoteentry.Button1save.Hide()
                    creditnoteentry.Button2update.Show()
                    creditnoteentry.Label17.Text = "Update"

                Catch ex As Exception
                    ' Closes the shared reader after a failed load, as the other branches do.
                    If connection.reader IsNot Nothing AndAlso Not connection.reader.IsClosed Then connection.reader.Close()
                    MsgBox(ex.Message)
                End Try
            End If

            ' Runs after the load whether or not it succeeded, because the Try above it catches
            ' every error.
            If DataGridView1registrationrpt.CurrentRow.Cells(9).Value = "SALE-W" Then
                ' Writes the saved received amount back into the box, so the box holds the loaded
                ' value, or 0 if loading failed before column 20 was read.
                saleentrywho.txtreceiveamt.Text = recamt
                saleentrywho.Label68.Show()
                ' Dues are net minus received, both read through Val: net 1500 and received 1000
                ' give "Dues Amt : 500", and a blank net box counts as 0.
                saleentrywho.Label68.Text = "Dues Amt : " & Val(saleentrywho.txtnetamt.Text) - Val(saleentrywho.txtreceiveamt.Text)

            End If

        End If


    End Sub


End Class
