''' <summary>
''' Lists the medicines recorded in a patient's OPD entries and lets the user pick one for the sale
''' entry form. On load, the grid is filled from opddetail using the registration number typed on
''' saleentry. Pressing Enter on a row fills saleentry's batch grid with the in-stock batches of
''' that medicine. casesprintbatchdiagnosis then rewrites each batch's first cell as a
''' packs-and-loose split, and the form closes. All queries reuse the shared cmd, reader and cnt, so
''' each reader is closed before the next command runs on cnt.
''' </summary>
Public Class patientopddetailsinsale

    Private Sub DataGridView1diagnocis_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1diagnocis.CellContentClick

    End Sub

    Private Sub DataGridView1diagnocis_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1diagnocis.KeyDown
        ' Enter acts only when a row is selected; cell 0 of that row holds the medicine name
        ' passed to saleentry.
        If e.KeyCode = Keys.Enter AndAlso DataGridView1diagnocis.CurrentRow IsNot Nothing Then
            saleentry.DataGridView1ALLNOBATCH.Rows.Clear()
            saleentry.txtproductname.Text = DataGridView1diagnocis.CurrentRow.Cells(0).Value

            ' Only batches with stock above zero are listed, and the join with productname
            ' supplies the sale tax column.
            cmd = New OleDb.OleDbCommand("select st.totalstock,st.batchno,st.mrprate,st.salerate,st.purrate,st.scheme,st.disper,st.expirydate,p.saletax from stockentry st,productname p where st.productname=p.productname and st.productname=? and totalstock>0", cnt)
            cmd.Parameters.AddWithValue("?", saleentry.txtproductname.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                ' Column 0 gets a placeholder 0 that casesprintbatchdiagnosis overwrites;
                ' totalstock lands last, in column 9, which that method reads.
                saleentry.DataGridView1ALLNOBATCH.Rows.Add(0, reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(0))

            Loop
            reader.Close()
            saleentry.txtitemnotes.Text = DataGridView1diagnocis.CurrentRow.Cells(0).Value


            saleentry.DataGridView1ALLNOBATCH.Show()
            ' The split below walks the rows added above, so it must run after the grid is filled.
            saleentry.DataGridView1ALLNOBATCH.Select()
            'call the procedure
            casesprintbatchdiagnosis()

            Me.Close()
        End If
    End Sub

    Sub casesprintbatchdiagnosis()
        Try
            Dim mystr As String
            mystr = ""
            ' The pack2 lookup is repeated for every row with the same product name, so each row
            ' sees the same pack size.
            For i As Integer = 0 To saleentry.DataGridView1ALLNOBATCH.Rows.Count - 1 Step 1
                cmd = New OleDb.OleDbCommand("select 1,pr.pack2 from productname pr where pr.productname=?", cnt)
                cmd.Parameters.AddWithValue("?", saleentry.txtproductname.Text)
                reader = cmd.ExecuteReader
                Do While reader.Read = True
                    ' With no usable pack size (null or zero) no split is made: a row with an
                    ' empty batch cell shows nothing, any other row shows 0.
                    If IsDBNull(reader(1)) = True Then
                        If saleentry.DataGridView1ALLNOBATCH.Rows(i).Cells(1).Value = "" Then
                            saleentry.DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = ""
                        Else
                            saleentry.DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = 0
                        End If

                    Else
                        If reader(1) = 0 Then
                            If saleentry.DataGridView1ALLNOBATCH.Rows(i).Cells(1).Value = "" Then
                                saleentry.DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = ""
                            Else
                                saleentry.DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = 0
                            End If
                        Else
                            Dim mystr2 As String = ""
                            Dim count As Integer = 0
                            Dim disti As Integer = 0
                            ' Counts the stock one unit at a time, rolling disti over every pack2
                            ' units, so count ends as whole packs and disti as the remainder;
                            ' stock 25 with pack2 10 gives "2 - 5".
                            For v As Double = 0 To Val(saleentry.DataGridView1ALLNOBATCH.Rows(i).Cells(9).Value) - 1 Step 1
                                disti = disti + 1
                                If disti = reader(1) Then
                                    count = count + 1 : disti = 0
                                End If
                            Next

                            mystr2 = count & " - " & disti
                            saleentry.DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = mystr2
                        End If
                    End If

                Loop
                reader.Close()


            Next

        Catch ex As Exception
            ' Closing the reader on failure lets later commands on the shared connection run.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub patientopddetailsinsale_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' Only a registration number above zero loads medicines; it also ticks CheckBox5 on
        ' saleentry.
        If saleentry.txtpatientregno.Text > 0 Then
            saleentry.CheckBox5.Checked = True
            'load details of medicine given by the doctor
            DataGridView1diagnocis.Rows.Clear()



            ' The grid receives medicine, dose, time, days, registration number, OPD number and
            ' entry date in that order; column 0 is what Enter sends on.
            cmd = New OleDb.OleDbCommand("select op.medicinename,op.dose,op.meedicinetime,op.days,op.reegno,op.opdno,op.entrydate from opddetail op where op.reegno=" & Val(saleentry.txtpatientregno.Text) & "", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                DataGridView1diagnocis.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6))

            Loop


            reader.Close()

        End If


    End Sub
End Class
