' Loads one saved record, picked by the entry number in cell index 4 of the current row of
' DataGridView1registrationrpt, into another form so it can be edited. dnbillfinalbill fills the
' debitnoteentry form, and saleretailestimatefinalbill fills the saleentryretailest form. Each
' method first reads the header row through a DataAdapter into a DataSet and copies its columns by
' ordinal position into controls. It then uses the shared cmd and reader fields on the connection
' cnt to stream the detail lines into a grid, and finally marks the form with "Update".
' ExecuteReader needs cnt to be open already; Fill opens and closes a closed connection by itself.
Partial Public Class realtimebillopen
    Inherits System.Windows.Forms.Form

    Sub dnbillfinalbill()
        Try
            Dim dts As New DataSet
            Dim sql As String
            ' Val keeps only the leading number of the cell text, so "12abc" queries entryno=12,
            ' and text that is not numeric queries entryno=0.
            sql = "select * from debitnoteentry where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & ""
            Dim DTA As OleDb.OleDbDataAdapter
            DTA = New OleDb.OleDbDataAdapter(sql, cnt)
            Dim cb As OleDb.OleDbCommandBuilder
            cb = New OleDb.OleDbCommandBuilder(DTA)
            DTA.Fill(dts, "debitnoteentry")


            ' Rows(0) throws when no header row matches, and the Catch shows that message. Because
            ' controls are copied by ordinal, reordering the table's columns shifts every field. A
            ' DBNull column fails the implicit conversion to String and stops the copy at that
            ' control, leaving the rest as they were.
            debitnoteentry.txtentryno.Text = dts.Tables(0).Rows(0).Item(0)
            debitnoteentry.txtinvnoauoto.Text = dts.Tables(0).Rows(0).Item(0)
            debitnoteentry.txtseriesinvnomanual.Text = dts.Tables(0).Rows(0).Item(2)
            debitnoteentry.DATETIMEPIKERreg.Text = dts.Tables(0).Rows(0).Item(3)
            debitnoteentry.txttime.Text = dts.Tables(0).Rows(0).Item(4)
            debitnoteentry.txtname.Text = dts.Tables(0).Rows(0).Item(5)
            debitnoteentry.txtaddress1.Text = dts.Tables(0).Rows(0).Item(6)
            debitnoteentry.txtaddress2.Text = dts.Tables(0).Rows(0).Item(7)
            debitnoteentry.txtmobno.Text = dts.Tables(0).Rows(0).Item(8)
            debitnoteentry.cmbrefby.Text = dts.Tables(0).Rows(0).Item(9)
            debitnoteentry.txtnotes.Text = dts.Tables(0).Rows(0).Item(10)
            debitnoteentry.txtamt.Text = dts.Tables(0).Rows(0).Item(11)
            debitnoteentry.txtdis.Text = dts.Tables(0).Rows(0).Item(12)
            debitnoteentry.txttax.Text = dts.Tables(0).Rows(0).Item(13)
            debitnoteentry.txtadj.Text = dts.Tables(0).Rows(0).Item(14)
            debitnoteentry.txtfrieghtamt.Text = dts.Tables(0).Rows(0).Item(15)
            debitnoteentry.txtcashdisper.Text = dts.Tables(0).Rows(0).Item(16)
            debitnoteentry.txtcashdisamt.Text = dts.Tables(0).Rows(0).Item(17)
            debitnoteentry.txtrounded.Text = dts.Tables(0).Rows(0).Item(18)
            debitnoteentry.txtnetamt.Text = dts.Tables(0).Rows(0).Item(19)
            debitnoteentry.txtreceiveamt.Text = dts.Tables(0).Rows(0).Item(20)

            debitnoteentry.ComboBox1.Text = dts.Tables(0).Rows(0).Item(21)
            ' Clearing first keeps lines from a previously opened record out of the grid.
            debitnoteentry.DataGridView1debitnoteitemdetail.Rows.Clear()
            cmd = New OleDb.OleDbCommand("select * from debitnoteentrydetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", cnt)
            reader = cmd.ExecuteReader

            Do While reader.Read = True
                With debitnoteentry.DataGridView1debitnoteitemdetail.Rows
                   ' Reader columns go to grid columns out of table order. For example, grid
                   ' column 8 gets reader column 12 and grid column 9 gets reader column 9. Each
                   ' call passes 28 values, which must match the grid's column layout.
                   .Add(reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(12), reader.Item(9), reader.Item(14), reader.Item(26), reader.Item(10), reader.Item(11), reader.Item(13), reader.Item(16), reader.Item(15), reader.Item(17), reader.Item(18), reader.Item(19), reader.Item(20), reader.Item(29), reader.Item(30), reader.Item(0), reader.Item(25), reader.Item(27), reader.Item(28), reader.Item(31))
                End With
            Loop
            ' The reader must be closed before cmd and reader are reused elsewhere on the same
            ' connection.
            reader.Close()


            debitnoteentry.Button1.Hide()
            debitnoteentry.Button2.Show()

            ' These lines overwrite the values set from column 0 with the raw cell text, not the
            ' Val result.
            debitnoteentry.txtentryno.Text = DataGridView1registrationrpt.CurrentRow.Cells(4).Value
            debitnoteentry.txtinvnoauoto.Text = DataGridView1registrationrpt.CurrentRow.Cells(4).Value
            debitnoteentry.Label17.Text = "Update"
        Catch ex As Exception
            ' Controls filled before the failure keep their new values, and the button and label
            ' changes below are skipped.
            MsgBox(ex.Message)
        End Try
    End Sub

    Sub saleretailestimatefinalbill()
        Try
            Dim dts As New DataSet
            Dim sql As String
            sql = "select * from saleentryest where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & ""
            Dim DTA As OleDb.OleDbDataAdapter
            DTA = New OleDb.OleDbDataAdapter(sql, cnt)
            Dim cb As OleDb.OleDbCommandBuilder
            cb = New OleDb.OleDbCommandBuilder(DTA)
            DTA.Fill(dts, "saleentryest")


            ' The header copy follows the same ordinal pattern as the debit note, plus columns 31
            ' and 33. A missing row or a DBNull column stops it the same way.
            saleentryretailest.txtentryno.Text = dts.Tables(0).Rows(0).Item(0)
            saleentryretailest.txtinvno.Text = dts.Tables(0).Rows(0).Item(0)
            saleentryretailest.txtseries.Text = dts.Tables(0).Rows(0).Item(2)
            saleentryretailest.DATETIMEPIKERreg.Text = dts.Tables(0).Rows(0).Item(3)
            saleentryretailest.txttime.Text = dts.Tables(0).Rows(0).Item(4)
            saleentryretailest.txtname.Text = dts.Tables(0).Rows(0).Item(5)
            saleentryretailest.txtaddress1.Text = dts.Tables(0).Rows(0).Item(6)
            saleentryretailest.txtaddress2.Text = dts.Tables(0).Rows(0).Item(7)
            saleentryretailest.txtmobno.Text = dts.Tables(0).Rows(0).Item(8)
            saleentryretailest.cmbrefby.Text = dts.Tables(0).Rows(0).Item(9)
            saleentryretailest.txtnotes.Text = dts.Tables(0).Rows(0).Item(10)
            saleentryretailest.txtamt.Text = dts.Tables(0).Rows(0).Item(11)
            saleentryretailest.txtdis.Text = dts.Tables(0).Rows(0).Item(12)
            saleentryretailest.txttax.Text = dts.Tables(0).Rows(0).Item(13)
            saleentryretailest.txtadj.Text = dts.Tables(0).Rows(0).Item(14)
            saleentryretailest.txtfrieghtamt.Text = dts.Tables(0).Rows(0).Item(15)
            saleentryretailest.txtcashdisper.Text = dts.Tables(0).Rows(0).Item(16)
            saleentryretailest.txtcashdisamt.Text = dts.Tables(0).Rows(0).Item(17)
            saleentryretailest.txtrounded.Text = dts.Tables(0).Rows(0).Item(18)
            saleentryretailest.txtnetamt.Text = dts.Tables(0).Rows(0).Item(19)
            saleentryretailest.txtreceiveamt.Text = dts.Tables(0).Rows(0).Item(20)

            saleentryretailest.cmbinvmode.Text = dts.Tables(0).Rows(0).Item(21)

            saleentryretailest.txtpatientregno.Text = dts.Tables(0).Rows(0).Item(31)

            saleentryretailest.lblusername.Text = dts.Tables(0).Rows(0).Item(33)

            ' Non-return lines are loaded first and return lines second, so returns always sit at
            ' the bottom of the grid.
            saleentryretailest.DataGridView1.Rows.Clear()
            ' A NULL seriesname matches neither <>'RETURN' nor ='RETURN', so such lines are loaded
            ' by neither query.
            cmd = New OleDb.OleDbCommand("select * from saleentrydetailest where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & " and seriesname<>'RETURN'", cnt)
            reader = cmd.ExecuteReader

            Do While reader.Read = True
                With saleentryretailest.DataGridView1.Rows
                    ' Grid columns 21 and 22 are filled with 0 instead of reader data. Reader
                    ' column 24 lands in grid column 28, which the colouring loop below tests.
                    ' Each call passes 29 values.
                    .Add(reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(12), reader.Item(9), reader.Item(14), reader.Item(26), reader.Item(10), reader.Item(11), reader.Item(13), reader.Item(16), reader.Item(15), reader.Item(17), reader.Item(18), reader.Item(19), reader.Item(20), 0, 0, reader.Item(0), reader.Item(25), reader.Item(27), reader.Item(28), reader.Item(29), reader.Item(24))
                End With
            Loop
            reader.Close()


            cmd = New OleDb.OleDbCommand("select * from saleentrydetailest where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & " and seriesname='RETURN'", cnt)
            reader = cmd.ExecuteReader

            Do While reader.Read = True
                With saleentryretailest.DataGridView1.Rows
                    .Add(reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(12), reader.Item(9), reader.Item(14), reader.Item(26), reader.Item(10), reader.Item(11), reader.Item(13), reader.Item(16), reader.Item(15), reader.Item(17), reader.Item(18), reader.Item(19), reader.Item(20), 0, 0, reader.Item(0), reader.Item(25), reader.Item(27), reader.Item(28), reader.Item(29), reader.Item(24))
                End With
            Loop
            reader.Close()

            ' Every detail row of the entry is read, and each one overwrites the text box, so the
            ' last row returned wins. If there are no rows, txtregbillno keeps whatever it held
            ' before.
            cmd = New OleDb.OleDbCommand("select regbillno from saleentrydetailest where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", cnt)
            reader = cmd.ExecuteReader

            Do While reader.Read = True
                saleentryretailest.txtregbillno.Text = reader.Item(0)
            Loop
            reader.Close()

            ' The loop colours rows by grid column 28. Rows equal to "RETURN" get brown text and
            ' all others get black, both on white.
            For i As Integer = 0 To saleentryretailest.DataGridView1.Rows.Count - 1
                If saleentryretailest.DataGridView1.Rows(i).Cells(28).Value = "RETURN" Then
                    saleentryretailest.DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.White
                    saleentryretailest.DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.Brown
                Else
                    saleentryretailest.DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.White
                    saleentryretailest.DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                End If
            Next

            ' These lines overwrite the numbers set from column 0 with the raw cell text.
            saleentryretailest.txtinvno.Text = DataGridView1registrationrpt.CurrentRow.Cells(4).Value
            saleentryretailest.txtentryno.Text = DataGridView1registrationrpt.CurrentRow.Cells(4).Value

            saleentryretailest.Button1.Hide()
            saleentryretailest.Button2.Show()
            ' Setting Checked raises CheckedChanged on that form only if the value actually
            ' changes.
            saleentryretailest.CheckBox1.Checked = True
            saleentryretailest.Label17.Text = "Update"
            saleentryretailest.Button2.Show()

        Catch ex As Exception
            ' Any failure, including a missing header row, ends the load here. Whatever was
            ' already copied stays on the form.
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
