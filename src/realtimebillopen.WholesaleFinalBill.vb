' Looks up wholesale estimate bills by invoice number and opens a chosen bill in the saleentrywho
' form for editing. salewholsaleestbill fills DataGridView1registrationrpt from saleentrywhoest
' using the number in TextBox1 and totals the net amounts. salewholsalefinalbill takes the entry
' number from column 4 of the grid's current row, so a row must be current before it is called. It
' stops on a bill whose entrytype is "Cancel", copies the header and detail rows into
' saleentrywho, puts that form in update mode and flags detail lines whose tax differs from the
' product master. All queries share the form-level cmd, reader and cnt objects.
Partial Public Class realtimebillopen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the received amount from column 20 of the bill header. It is written back into
    ''' txtreceiveamt after the detail rows load and again after the tax check, and it feeds the
    ''' dues label.
    ''' </summary>
    Dim recamt As Decimal

    Sub salewholsaleestbill()


        Try
            ' Clears the total and grid first, so the sum covers only this invoice. Val turns
            ' non-numeric input in TextBox1 into 0.
            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()

            cmd = New OleDb.OleDbCommand("select invdate,invno,netamt,accountname,entryno from saleentrywhoest where invno=" & Val(TextBox1.Text) & "", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4))

                ' Running total of netamt, rounded to two places on each step; e.g. 120.4 then
                ' 75.333 gives 195.73.
                txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader(2), 2)
            End While
            reader.Close()

            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            cmd = New OleDb.OleDbCommand("select invdate,invno,netamt,accountname,entryno from saleentrywhoest where invno=" & Val(TextBox1.Text) & "", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4))

                txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader(2), 2)
            End While
            reader.Close()

        Catch ex As Exception
            ' On an error the grid keeps any rows already added, and the colouring loop below
            ' still runs.
            MsgBox(ex.Message)
        End Try

        ' A row is shown gray on white when any of its five cells is selected; every other row is
        ' reset to black on white.
        For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If DataGridView1registrationrpt.Rows(i).Cells(0).Selected Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected Then
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
            End If

        Next
        ' Moves focus to the grid so the user can pick a row for salewholsalefinalbill.
        DataGridView1registrationrpt.Select()
    End Sub

    Sub salewholsalefinalbill()

        ' If no saleentrywho row has this entry number, the loop does not run and loading goes
        ' ahead.
        cmd = New OleDb.OleDbCommand("select entrytype from saleentrywho where entryno=?", cnt)
        cmd.Parameters.AddWithValue("?", DataGridView1registrationrpt.CurrentRow.Cells(4).Value)
        reader = cmd.ExecuteReader
        While reader.Read
            ' The reader is closed before Exit Sub because the same shared reader is reused by
            ' later queries.
            If reader(0) = "Cancel" Then
                MsgBox("Sorry Bill Cancel So No Any Action ")
                reader.Close()
                Exit Sub
            End If

        End While
        reader.Close()


        Try
            Dim DS As New DataSet
            Dim sqlquery As String
            Dim da As OleDb.OleDbDataAdapter
            Dim cb As OleDb.OleDbCommandBuilder

            ' The entry number comes from the grid's fifth column, which was filled from
            ' saleentrywhoest.entryno.
            sqlquery = "select * from saleentrywho where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & ""
            da = New OleDb.OleDbDataAdapter(sqlquery, cnt)
            cb = New OleDb.OleDbCommandBuilder(da)
            da.Fill(DS, "saleentrywho")

            ' Fields are read by position, so each control depends on the column order of the
            ' saleentrywho table. If no row matches, Rows(0) throws and the Catch shows the
            ' message.
            saleentrywho.txtentryno.Text = DS.Tables(0).Rows(0)(0)
            ' The invoice number is taken from the grid row, not from the header record.
            saleentrywho.txtinvno.Text = DataGridView1registrationrpt.CurrentRow.Cells(1).Value
            saleentrywho.txtseries.Text = DS.Tables(0).Rows(0)(2)
            saleentrywho.DATETIMEPIKERreg.Text = DS.Tables(0).Rows(0)(3)
            saleentrywho.txttime.Text = DS.Tables(0).Rows(0)(4)
            saleentrywho.txtname.Text = DS.Tables(0).Rows(0)(5)
            saleentrywho.txtaddress1.Text = DS.Tables(0).Rows(0)(6)
            saleentrywho.txtaddress2.Text = DS.Tables(0).Rows(0)(7)
            saleentrywho.txtmobno.Text = DS.Tables(0).Rows(0)(8)
            saleentrywho.cmbrefby.Text = DS.Tables(0).Rows(0)(9)
            saleentrywho.txtnotes.Text = DS.Tables(0).Rows(0)(10)
            saleentrywho.txtamt.Text = DS.Tables(0).Rows(0)(11)
            saleentrywho.txtdis.Text = DS.Tables(0).Rows(0)(12)
            saleentrywho.txttax.Text = DS.Tables(0).Rows(0)(13)
            saleentrywho.txtadj.Text = DS.Tables(0).Rows(0)(14)
            saleentrywho.txtfrieghtamt.Text = DS.Tables(0).Rows(0)(15)
            saleentrywho.txtcashdisper.Text = DS.Tables(0).Rows(0)(16)
            saleentrywho.txtcashdisamt.Text = DS.Tables(0).Rows(0)(17)
            saleentrywho.txtrounded.Text = DS.Tables(0).Rows(0)(18)
            saleentrywho.txtnetamt.Text = DS.Tables(0).Rows(0)(19)
            saleentrywho.txtreceiveamt.Text = DS.Tables(0).Rows(0)(20)
            recamt = DS.Tables(0).Rows(0)(20)
            saleentrywho.cmbinvmode.Text = DS.Tables(0).Rows(0)(21)
            saleentrywho.txttranportname.Text = DS.Tables(0).Rows(0)(22)
            saleentrywho.txtvehicalno.Text = DS.Tables(0).Rows(0)(23)
            saleentrywho.txtewaybillno.Text = DS.Tables(0).Rows(0)(24)
            saleentrywho.cmbrefby.Text = DS.Tables(0).Rows(0)(25)
            saleentrywho.txtorderno.Text = DS.Tables(0).Rows(0)(26)

            saleentrywho.txtchallanno.Text = DS.Tables(0).Rows(0)(29)
            saleentrywho.txtroadpermitno.Text = DS.Tables(0).Rows(0)(31)
            saleentrywho.txtdispatchdocno.Text = DS.Tables(0).Rows(0)(32)
            saleentrywho.txtdispatchthrough.Text = DS.Tables(0).Rows(0)(33)
            saleentrywho.txtdestination.Text = DS.Tables(0).Rows(0)(34)
            saleentrywho.txttermofdelivery.Text = DS.Tables(0).Rows(0)(35)

            saleentrywho.RichTextBox2shipto.Text = DS.Tables(0).Rows(0)(39)
            saleentrywho.txtgstno.Text = DS.Tables(0).Rows(0)(40)
            saleentrywho.DataGridView1.Rows.Clear()
            ' Detail columns are placed into the grid in a reordered sequence; for example, column
            ' 12 goes to grid cell 8, which the tax check below reads.
            cmd = New OleDb.OleDbCommand("select * from salewhosaledetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                saleentrywho.DataGridView1.Rows.Add(reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(12), reader(9), reader(14), reader(26), reader(10), reader(11), reader(13), reader(16), reader(15), reader(17), reader(18), reader(19), reader(20), reader(29), reader(30), reader(0), reader(25), reader(27), reader(28), reader(31), reader(24), reader(32), reader(33), reader(34))
            End While
            reader.Close()
            saleentrywho.txtreceiveamt.Text = recamt
            ' Switches saleentrywho to update mode: Button1 is hidden, Button2 is shown and the
            ' caption reads "Update".
            saleentrywho.Button1.Hide()
            saleentrywho.Label17.Text = "Update"
            saleentrywho.Button2.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' Checks each detail line against productname.saletax. A mismatch turns the text red and a
        ' match sets it to black. A product with no match leaves the row colour as it was.
        For i = 0 To saleentrywho.DataGridView1.Rows.Count - 1
            Try
                cmd = New OleDb.OleDbCommand("select saletax from productname where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", CStr(saleentrywho.DataGridView1.Rows(i).Cells(0).Value & ""))
                reader = cmd.ExecuteReader
                While reader.Read
                    If reader(0) <> Val(saleentrywho.DataGridView1.Rows(i).Cells(8).Value) Then
                        saleentrywho.DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.White
                        saleentrywho.DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.Red

                    Else
                        saleentrywho.DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.White
                        saleentrywho.DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                    End If
                End While
                reader.Close()
            Catch ex As Exception
                ' Closes the shared reader after a failure so the query for the next row can still
                ' open it.
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
                MsgBox(ex.Message)
            End Try
        Next

        saleentrywho.txtreceiveamt.Text = recamt
        saleentrywho.Label68.Show()
        ' Dues are the net amount minus the received amount; e.g. net 1500 and received 1000 show
        ' "Dues Amt : 500".
        saleentrywho.Label68.Text = "Dues Amt : " & Val(saleentrywho.txtnetamt.Text) - Val(saleentrywho.txtreceiveamt.Text)

    End Sub
End Class
