' Loads a saved purchase bill, picked from the registration report grid, into the purchase entry
' form so it can be edited, and routes other bill types to their own loaders. The grid's current
' row supplies the entry number in cell index 4. That number drives a cancel check, a header
' query, a detail query and per-row tax lookups. All of these share the cmd, reader and cnt
' variables declared outside these methods. The dispatcher reads lblbillopentype to choose a
' loader, then enables the matching entry form.
Imports System.Data.OleDb
Partial Public Class realtimebillopen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the header into the form's controls and switches the form to update mode. It then
    ''' fills the item grid in the layout chosen by the form's lblcalculation. Last, it colours each
    ''' item row by comparing its tax value with the product's current purchase tax.
    ''' </summary>
    Sub purfinalshowbill()


        ' A bill whose entrytype is "Cancel" is rejected before any form control is changed. The
        ' reader is closed on both paths so the shared reader variable can be reused by the next
        ' query.
        cmd = New OleDbCommand("select entrytype from purchaseentry where entryno=?")
        cmd.Connection = cnt
        cmd.Parameters.AddWithValue("@entryno", Me.DataGridView1registrationrpt.CurrentRow.Cells(4).Value)
        reader = cmd.ExecuteReader

        While reader.Read
            If reader(0) = "Cancel" Then
                MsgBox("Sorry Bill Cancel So No Any Action ")
                reader.Close()
                Exit Sub
            End If
        End While
        reader.Close()


        Try

            Dim dset As DataSet = New DataSet

            ' Val turns the cell text into a number, so "12A" becomes 12 and non-numeric text
            ' becomes 0. If no row matches, Rows(0) throws and the outer Catch only shows the
            ' message.
            Dim stkreg As String = "select * from purchaseentry where entryno=" & Val(Me.DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & ""

            Dim dadp As OleDbDataAdapter = New OleDbDataAdapter(stkreg, cnt)
            Dim builderp As OleDbCommandBuilder = New OleDbCommandBuilder(dadp)
            dadp.Fill(dset, "purchaseentry")
            ' Columns are read by position, so this mapping depends on the table's column order.
            ' Item(0) fills both the entry number and the auto invoice box. A null value fails the
            ' string conversion, and every control after it keeps its earlier text.
            purchaseentry.txtentryno.Text = dset.Tables(0).Rows(0).Item(0)
            purchaseentry.txtinvnoauoto.Text = dset.Tables(0).Rows(0).Item(0)
            purchaseentry.txtinvnoparty.Text = dset.Tables(0).Rows(0).Item(2)
            purchaseentry.DATETIMEPIKERreg.Text = dset.Tables(0).Rows(0).Item(3)
            purchaseentry.txttime.Text = dset.Tables(0).Rows(0).Item(4)
            purchaseentry.txtname.Text = dset.Tables(0).Rows(0).Item(5)
            purchaseentry.txtaddress1.Text = dset.Tables(0).Rows(0).Item(6)
            purchaseentry.txtaddress2.Text = dset.Tables(0).Rows(0).Item(7)
            purchaseentry.txtmobno.Text = dset.Tables(0).Rows(0).Item(8)
            purchaseentry.cmbrefby.Text = dset.Tables(0).Rows(0).Item(9)
            purchaseentry.txtnotes.Text = dset.Tables(0).Rows(0).Item(10)
            purchaseentry.txtamt.Text = dset.Tables(0).Rows(0).Item(11)
            purchaseentry.txtdis.Text = dset.Tables(0).Rows(0).Item(12)
            purchaseentry.txttax.Text = dset.Tables(0).Rows(0).Item(13)
            purchaseentry.txtadj.Text = dset.Tables(0).Rows(0).Item(14)
            purchaseentry.txtfrieghtamt.Text = dset.Tables(0).Rows(0).Item(15)
            purchaseentry.txtcashdisper.Text = dset.Tables(0).Rows(0).Item(16)
            purchaseentry.txtcashdisamt.Text = dset.Tables(0).Rows(0).Item(17)
            purchaseentry.txtrounded.Text = dset.Tables(0).Rows(0).Item(18)
            purchaseentry.txtnetamt.Text = dset.Tables(0).Rows(0).Item(19)
            purchaseentry.txtreceiveamt.Text = dset.Tables(0).Rows(0).Item(20)
            purchaseentry.cmbinvmode.Text = dset.Tables(0).Rows(0).Item(21)
            purchaseentry.txtmanualgattaxentry.Text = dset.Tables(0).Rows(0).Item(31)
            purchaseentry.DateTimePicker2entrydate.Text = dset.Tables(0).Rows(0).Item(32)
            purchaseentry.txtinvoiceamtmanual.Text = dset.Tables(0).Rows(0).Item(33)
            purchaseentry.txtamountcalculate.Text = dset.Tables(0).Rows(0).Item(34)
            purchaseentry.txttcsper.Text = dset.Tables(0).Rows(0).Item(35)
            purchaseentry.txttcsamt.Text = dset.Tables(0).Rows(0).Item(36)

            ' Button1 is hidden, Button2 is shown and the label reads "Update", so saving goes
            ' through the update path rather than creating a new bill.
            purchaseentry.Button1.Hide()
            purchaseentry.Label17.Text = "Update"
            purchaseentry.Button2.Show()

            ' The three branches differ only in the tenth grid cell and the last cell. "A" uses
            ' reader(9), "T" uses reader(11) and "N" uses reader(15) for the tenth cell. "N"
            ' computes the last cell as reader(4) * reader(5), for example 3 * 50 = 150. Any other
            ' label leaves the grid's old rows in place.
            If purchaseentry.lblcalculation.Text = "A" Then
                purchaseentry.DataGridView1.Rows.Clear()
                cmd = New OleDbCommand("select * from purchaseentrydetail where entryno=" & Val(Me.DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    ' Cell 0 receives the product name, reader(1), and cell 8 receives reader(12).
                    ' The tax check below reads both of these cells.
                    purchaseentry.DataGridView1.Rows.Add(reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(12), reader(9), reader(14), reader(26), reader(10), reader(11), reader(13), reader(16), reader(15), reader(17), reader(18), reader(19), reader(20), reader(29), reader(30), reader(0), reader(25), reader(27), reader(28), reader(31), reader(32), reader(9))
                End While
                reader.Close()
            End If
            If purchaseentry.lblcalculation.Text = "T" Then
                purchaseentry.DataGridView1.Rows.Clear()
                cmd = New OleDbCommand("select * from purchaseentrydetail where entryno=" & Val(Me.DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    purchaseentry.DataGridView1.Rows.Add(reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(12), reader(11), reader(14), reader(26), reader(10), reader(11), reader(13), reader(16), reader(15), reader(17), reader(18), reader(19), reader(20), reader(29), reader(30), reader(0), reader(25), reader(27), reader(28), reader(31), reader(32), reader(9))
                End While
                reader.Close()
            End If
            If purchaseentry.lblcalculation.Text = "N" Then
                purchaseentry.DataGridView1.Rows.Clear()
                cmd = New OleDbCommand("select * from purchaseentrydetail where entryno=" & Val(Me.DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    purchaseentry.DataGridView1.Rows.Add(reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(12), reader(15), reader(14), reader(26), reader(10), reader(11), reader(13), reader(16), reader(15), reader(17), reader(18), reader(19), reader(20), reader(29), reader(30), reader(0), reader(25), reader(27), reader(28), reader(31), reader(32), reader(4) * reader(5))
                End While
                reader.Close()
            End If

            ' Looks up each row's product by cell 0. Red text means the stored purtax differs from
            ' Val of cell 8, for example 18 against "12"; black means they match. A product with
            ' no match leaves the row's colours unchanged.
            For i As Integer = 0 To purchaseentry.DataGridView1.Rows.Count - 1

                ' The per-row Try lets one failed lookup report its error while the loop goes on
                ' to the next row.
                Try

                    cmd = New OleDbCommand("select purtax from productname where productname=?", cnt)
                    cmd.Parameters.AddWithValue("@productname", Convert.ToString(purchaseentry.DataGridView1.Rows(i).Cells(0).Value))
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If reader(0) <> Val(purchaseentry.DataGridView1.Rows(i).Cells(8).Value) Then
                            purchaseentry.DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.White
                            purchaseentry.DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.Red
                        Else
                            purchaseentry.DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.White
                            purchaseentry.DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.Black

                        End If

                    End While
                    reader.Close()

                Catch ex As Exception
                    ' Closing the reader here lets the next row's ExecuteReader reuse the shared
                    ' variable.
                    If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
                    MsgBox(ex.Message)
                End Try

            Next


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub
    ''' <summary>
    ''' Each If tests a different label value, so at most one loader runs. Each branch first fills
    ''' its form and then enables it. An unrecognised value does nothing.
    ''' </summary>
    Sub openallbilldatagride()
        If Me.lblbillopentype.Text = "SALEWHO" Then
            Call salewholsalefinalbill()
            saleentrywho.Enabled = True
        End If
        If Me.lblbillopentype.Text = "SALEWHOEST" Then
            Call salewholsaleestimatefinallbill()
            saleentrywhoest.Enabled = True
        End If


        If Me.lblbillopentype.Text = "SALERET" Then
            Call saleretailfinalbillopen()
            saleentry.Enabled = True
        End If


        If Me.lblbillopentype.Text = "SALERETEST" Then
            Call saleretailestimatefinalbill()
            saleentryretailest.Enabled = True

        End If
        If Me.lblbillopentype.Text = "CNRET" Then
            cnretilfinalbill()
            creditnoteentry.Enabled = True
        End If
        If Me.lblbillopentype.Text = "CNWHO" Then
            cnretilfinalbill()
            creditnoteentrywho.Enabled = True
        End If
        If Me.lblbillopentype.Text = "CNWHOEST" Then
            creditnoteentrywhoest.Enabled = True
        End If


        ' Purchase bills go through purfinalshowbill above, which may exit early for a cancelled
        ' bill. The purchase form is still enabled afterwards.
        If Me.lblbillopentype.Text = "PUR" Then
            Call purfinalshowbill()
            purchaseentry.Enabled = True
        End If
        If Me.lblbillopentype.Text = "PUREST" Then
            Call purestimatefinalbill()
            purchaseentryestimate.Enabled = True
        End If


        If Me.lblbillopentype.Text = "DN" Then
            Call dnbillfinalbill()
            debitnoteentry.Enabled = True
        End If

    End Sub

End Class
