' Loads a saved wholesale bill or wholesale estimate into its entry form for editing. The record
' is chosen by the entry number in column 4 of the current row of DataGridView1registrationrpt.
' Each routine fills a DataSet with the header row and copies its columns, by position, into the
' form's controls. It then reads the detail rows into the form's grid and switches the form to
' update mode. Both routines share the class-level cmd, reader and cnt, so each reader is closed
' before the next command runs on that connection.
Imports System.Data.OleDb
Partial Public Class realtimebillopen
    Inherits System.Windows.Forms.Form

    Sub wholsalebillopen()


        ' Reads the entry type of the selected bill before anything is loaded. If any matching row
        ' says "Cancel", the routine stops and the form is left untouched.
        cmd = New OleDbCommand("select entrytype from saleentrywho where entryno=" & DataGridView1registrationrpt.CurrentRow.Cells(4).Value & "", cnt)
        reader = cmd.ExecuteReader

        While reader.Read()

            If reader.Item(0) = "Cancel" Then
                MsgBox("Sorry Bill Cancel So No Any Action ")
                ' The reader is closed before leaving, because an open reader would block later
                ' commands on the same connection.
                reader.Close()
                Exit Sub

            End If

        End While

        ' Frees the connection so that the adapter can fill the DataSet next.
        reader.Close()

        Try

            Dim da As OleDbDataAdapter
            Dim cb As OleDbCommandBuilder
            Dim ds As New DataSet
            Dim mystr As String


            ' Val turns the grid cell into a number, so a blank or non-numeric cell queries entry
            ' number 0.
            mystr = "select * from saleentrywho where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & ""

            da = New OleDbDataAdapter(mystr, cnt)
            cb = New OleDbCommandBuilder(da)
            da.Fill(ds, "saleentrywho")
            ' Rows(0) assumes the entry number matches a row. If none matches, the exception is
            ' shown by the Catch below, and the tax check and dues label are skipped.
            saleentrywho.txtentryno.Text = ds.Tables(0).Rows(0).Item(0)
            ' The invoice number is taken from grid column 1, not from the table row.
            saleentrywho.txtinvno.Text = DataGridView1registrationrpt.CurrentRow.Cells(1).Value
            saleentrywho.txtseries.Text = ds.Tables(0).Rows(0).Item(2)
            saleentrywho.DATETIMEPIKERreg.Text = ds.Tables(0).Rows(0).Item(3)
            saleentrywho.txttime.Text = ds.Tables(0).Rows(0).Item(4)
            saleentrywho.txtname.Text = ds.Tables(0).Rows(0).Item(5)
            saleentrywho.txtaddress1.Text = ds.Tables(0).Rows(0).Item(6)
            saleentrywho.txtaddress2.Text = ds.Tables(0).Rows(0).Item(7)
            saleentrywho.txtmobno.Text = ds.Tables(0).Rows(0).Item(8)
            saleentrywho.cmbrefby.Text = ds.Tables(0).Rows(0).Item(9)
            saleentrywho.txtnotes.Text = ds.Tables(0).Rows(0).Item(10)

            saleentrywho.txtamt.Text = ds.Tables(0).Rows(0).Item(11)
            saleentrywho.txtdis.Text = ds.Tables(0).Rows(0).Item(12)
            saleentrywho.txttax.Text = ds.Tables(0).Rows(0).Item(13)
            saleentrywho.txtadj.Text = ds.Tables(0).Rows(0).Item(14)
            saleentrywho.txtfrieghtamt.Text = ds.Tables(0).Rows(0).Item(15)

            saleentrywho.txtcashdisper.Text = ds.Tables(0).Rows(0).Item(16)
            saleentrywho.txtcashdisamt.Text = ds.Tables(0).Rows(0).Item(17)
            saleentrywho.txtrounded.Text = ds.Tables(0).Rows(0).Item(18)
            saleentrywho.txtnetamt.Text = ds.Tables(0).Rows(0).Item(19)
            saleentrywho.txtreceiveamt.Text = ds.Tables(0).Rows(0).Item(20)
            ' The received amount is kept in recamt. It is written back to txtreceiveamt after the
            ' detail grid is loaded and again after the tax check, so the stored figure is what
            ' the form shows at the end.
            recamt = ds.Tables(0).Rows(0).Item(20)

            saleentrywho.cmbinvmode.Text = ds.Tables(0).Rows(0).Item(21)
            saleentrywho.txttranportname.Text = ds.Tables(0).Rows(0).Item(22)
            saleentrywho.txtvehicalno.Text = ds.Tables(0).Rows(0).Item(23)
            saleentrywho.txtewaybillno.Text = ds.Tables(0).Rows(0).Item(24)
            ' cmbrefby was already set from column 9, so it ends up holding column 25.
            saleentrywho.cmbrefby.Text = ds.Tables(0).Rows(0).Item(25)
            saleentrywho.txtorderno.Text = ds.Tables(0).Rows(0).Item(26)
            saleentrywho.txtchallanno.Text = ds.Tables(0).Rows(0).Item(29)

            saleentrywho.txtroadpermitno.Text = ds.Tables(0).Rows(0).Item(31)

            saleentrywho.txtdispatchdocno.Text = ds.Tables(0).Rows(0).Item(32)
            saleentrywho.txtdispatchthrough.Text = ds.Tables(0).Rows(0).Item(33)
            saleentrywho.txtdestination.Text = ds.Tables(0).Rows(0).Item(34)
            saleentrywho.txttermofdelivery.Text = ds.Tables(0).Rows(0).Item(35)

            saleentrywho.RichTextBox2shipto.Text = ds.Tables(0).Rows(0).Item(39)

            saleentrywho.txtgstno.Text = ds.Tables(0).Rows(0).Item(40)

            ' Clearing first keeps rows of a previously opened bill from mixing with this one.
            saleentrywho.DataGridView1.Rows.Clear()
            cmd = New OleDbCommand("select * from salewhosaledetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", cnt)
            reader = cmd.ExecuteReader
            While reader.Read()

                ' The grid's column order differs from the table's, so values are passed by
                ' position. For example, grid column 0 gets table column 1, which the tax check
                ' uses as the product name. Grid column 8 gets table column 12, which is the value
                ' compared with the product's tax.
                saleentrywho.DataGridView1.Rows.Add(reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(12), reader.Item(9),
                                           reader.Item(14), reader.Item(26), reader.Item(10), reader.Item(11), reader.Item(13), reader.Item(16), reader.Item(15), reader.Item(17),
                                           reader.Item(18), reader.Item(19), reader.Item(20), reader.Item(29), reader.Item(30), reader.Item(0), reader.Item(25), reader.Item(27),
                                           reader.Item(28), reader.Item(31), reader.Item(24), reader.Item(32), reader.Item(33), reader.Item(34))

            End While
            reader.Close()
            saleentrywho.txtreceiveamt.Text = recamt
            ' Hiding Button1 and showing Button2, with the label set to "Update", puts the form
            ' into edit mode for an existing bill.
            saleentrywho.Button1.Hide()
            saleentrywho.Label17.Text = "Update"
            saleentrywho.Button2.Show()

        Catch ex As Exception
            MsgBox(ex.Message)
            ' Leaving here skips the tax colouring and the dues label when loading failed.
            Exit Sub
        End Try
        ' Each grid row is checked against the current tax rate of its product, looked up by the
        ' name in cell 0 through a parameterised query.
        For rr = 0 To saleentrywho.DataGridView1.Rows.Count - 1

            Try

                connection.cmd = New OleDbCommand("select saletax from productname where productname=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", Convert.ToString(saleentrywho.DataGridView1.Rows(rr).Cells(0).Value))
                connection.reader = connection.cmd.ExecuteReader

                While connection.reader.Read()

                    ' A mismatch turns the row red and a match turns it black. For example, a
                    ' product taxed 18 with 12 in cell 8 shows red. If no product matches the
                    ' name, nothing is read and the row keeps its colour.
                    If connection.reader.Item(0) <> Val(saleentrywho.DataGridView1.Rows(rr).Cells(8).Value) Then
                        saleentrywho.DataGridView1.Rows.Item(rr).DefaultCellStyle.BackColor = Color.White
                        saleentrywho.DataGridView1.Rows.Item(rr).DefaultCellStyle.ForeColor = Color.Red
                    Else


                        saleentrywho.DataGridView1.Rows.Item(rr).DefaultCellStyle.BackColor = Color.White
                        saleentrywho.DataGridView1.Rows.Item(rr).DefaultCellStyle.ForeColor = Color.Black


                    End If


                End While

                connection.reader.Close()
            Catch ex As Exception
                ' The reader is closed here so the next row's lookup can open one. An error on one
                ' row is shown, and the loop goes on to the next row.
                If connection.reader IsNot Nothing AndAlso Not connection.reader.IsClosed Then connection.reader.Close()
                MsgBox(ex.Message)
            End Try
        Next
        saleentrywho.txtreceiveamt.Text = recamt
        saleentrywho.Label68.Show()
        ' Dues are the net amount minus the received amount, both parsed with Val. A net of 1000
        ' with 600 received shows "Dues Amt : 400", and blank boxes count as 0.
        saleentrywho.Label68.Text = "Dues Amt : " & Val(saleentrywho.txtnetamt.Text) - Val(saleentrywho.txtreceiveamt.Text)
    End Sub
    'Whosale Estimate 
    Sub salewholsaleestimatefinallbill()
        ' The estimate counterpart of the bill loader reads saleentrywhoest with the same column
        ' positions. It has no cancel check and loads no ship-to or GST fields. It also skips the
        ' received-amount restore, the tax colouring and the dues label.
        Try

            Dim da As OleDbDataAdapter
            Dim cb As OleDbCommandBuilder
            Dim ds As New DataSet
            Dim mystr As String


            mystr = "select * from saleentrywhoest where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & ""

            da = New OleDbDataAdapter(mystr, cnt)
            cb = New OleDbCommandBuilder(da)
            da.Fill(ds, "saleentrywhoest")
            ' If no estimate matches the entry number, Rows(0) throws and the Catch shows the
            ' message, leaving the form partly filled.
            saleentrywhoest.txtentryno.Text = ds.Tables(0).Rows(0).Item(0)
            saleentrywhoest.txtinvno.Text = DataGridView1registrationrpt.CurrentRow.Cells(1).Value
            saleentrywhoest.txtseries.Text = ds.Tables(0).Rows(0).Item(2)
            saleentrywhoest.DATETIMEPIKERreg.Text = ds.Tables(0).Rows(0).Item(3)
            saleentrywhoest.txttime.Text = ds.Tables(0).Rows(0).Item(4)
            saleentrywhoest.txtname.Text = ds.Tables(0).Rows(0).Item(5)
            saleentrywhoest.txtaddress1.Text = ds.Tables(0).Rows(0).Item(6)
            saleentrywhoest.txtaddress2.Text = ds.Tables(0).Rows(0).Item(7)
            saleentrywhoest.txtmobno.Text = ds.Tables(0).Rows(0).Item(8)
            saleentrywhoest.cmbrefby.Text = ds.Tables(0).Rows(0).Item(9)
            saleentrywhoest.txtnotes.Text = ds.Tables(0).Rows(0).Item(10)

            saleentrywhoest.txtamt.Text = ds.Tables(0).Rows(0).Item(11)
            saleentrywhoest.txtdis.Text = ds.Tables(0).Rows(0).Item(12)
            saleentrywhoest.txttax.Text = ds.Tables(0).Rows(0).Item(13)
            saleentrywhoest.txtadj.Text = ds.Tables(0).Rows(0).Item(14)
            saleentrywhoest.txtfrieghtamt.Text = ds.Tables(0).Rows(0).Item(15)

            saleentrywhoest.txtcashdisper.Text = ds.Tables(0).Rows(0).Item(16)
            saleentrywhoest.txtcashdisamt.Text = ds.Tables(0).Rows(0).Item(17)
            saleentrywhoest.txtrounded.Text = ds.Tables(0).Rows(0).Item(18)
            saleentrywhoest.txtnetamt.Text = ds.Tables(0).Rows(0).Item(19)
            saleentrywhoest.txtreceiveamt.Text = ds.Tables(0).Rows(0).Item(20)


            saleentrywhoest.cmbinvmode.Text = ds.Tables(0).Rows(0).Item(21)
            saleentrywhoest.txttranportname.Text = ds.Tables(0).Rows(0).Item(22)
            saleentrywhoest.txtvehicalno.Text = ds.Tables(0).Rows(0).Item(23)
            saleentrywhoest.txtewaybillno.Text = ds.Tables(0).Rows(0).Item(24)
            ' As in the bill path, column 25 overwrites the cmbrefby value set from column 9.
            saleentrywhoest.cmbrefby.Text = ds.Tables(0).Rows(0).Item(25)
            saleentrywhoest.txtorderno.Text = ds.Tables(0).Rows(0).Item(26)
            saleentrywhoest.txtchallanno.Text = ds.Tables(0).Rows(0).Item(29)

            saleentrywhoest.txtroadpermitno.Text = ds.Tables(0).Rows(0).Item(31)

            saleentrywhoest.txtdispatchdocno.Text = ds.Tables(0).Rows(0).Item(32)
            saleentrywhoest.txtdispatchthrough.Text = ds.Tables(0).Rows(0).Item(33)
            saleentrywhoest.txtdestination.Text = ds.Tables(0).Rows(0).Item(34)
            saleentrywhoest.txttermofdelivery.Text = ds.Tables(0).Rows(0).Item(35)

            saleentrywhoest.DataGridView1.Rows.Clear()
            ' The detail rows come from salewholsaleestmatedetail and are added with 29 values.
            ' The bill's grid gets 32, so the estimate grid's last columns stay empty.
            cmd = New OleDbCommand("select * from salewholsaleestmatedetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", cnt)
            reader = cmd.ExecuteReader
            While reader.Read()

                saleentrywhoest.DataGridView1.Rows.Add(reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(12), reader.Item(9),
                                           reader.Item(14), reader.Item(26), reader.Item(10), reader.Item(11), reader.Item(13), reader.Item(16), reader.Item(15), reader.Item(17),
                                           reader.Item(18), reader.Item(19), reader.Item(20), reader.Item(29), reader.Item(30), reader.Item(0), reader.Item(25), reader.Item(27), reader.Item(28),
                                           reader.Item(31), reader.Item(24))

            End While
            reader.Close()

            saleentrywhoest.Button1.Hide()
            saleentrywhoest.Label17.Text = "Update"
            ' The estimate form uses btnupdate as its update button, where the bill form uses
            ' Button2.
            saleentrywhoest.btnupdate.Show()

        Catch ex As Exception
            ' Nothing runs after the Try block, so showing the message ends the routine.
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
