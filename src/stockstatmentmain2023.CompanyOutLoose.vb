' Fills the outgoing-quantity, outgoing-value and loose-stock columns of DataGridView1 on the
' stock statement form. For each grid row, the first two methods query the debit note, sale,
' estimate sale, wholesale and breakage tables between datefromgstr1 and datetogstr1, then write
' the combined total to column 8 (quantity) or column 9 (value). All queries reuse the form's
' shared cnt connection and its cmd and reader fields, so each reader is closed before the next
' command runs. qtyloosestockcalcompany turns the column 5 quantity into a "packs - loose" string
' in column 7, using the product's pack2 size.
Imports Microsoft.Office.Interop
Partial Public Class stockstatmentmain2023
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs five single-row SUM queries per grid row, keyed by the product name in column 1, and
    ''' writes their sum to column 8. Each query always returns exactly one row, so each accumulator
    ''' is overwritten on every row, not carried over from the row before.
    ''' </summary>
    Public Sub currentoutqtycompany()
        outqtydn = 0
        outqtysale = 0
        outqtyestout = 0
        outqtybrk = 0
        Dim jjj As Integer

        For jjj = 0 To DataGridView1.Rows.Count - 1

            ' Dates are inlined as #MM-dd-yyyy# literals, so the month always comes first whatever
            ' the machine's locale. BETWEEN includes both end dates. The product name is bound as
            ' the positional ? parameter.
            cmd = New OleDb.OleDbCommand("select  sum(pr.totalloose) from debitnoteentrydetail pr where pr.invdate between #" + datefromgstr1.Value.ToString("MM-dd-yyyy") + "# and #" + datetogstr1.Value.ToString("MM-dd-yyyy") + "# and pr.productname=?", cnt)
            ' Concatenating with "" passes a String even when the cell is empty, so an empty cell
            ' matches products named "".
            cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(jjj).Cells(1).Value)
            reader = cmd.ExecuteReader
            ' SUM over zero matching rows yields NULL rather than no row, so the DBNull branch
            ' maps "no movement" to 0.
            Do While reader.Read
                If IsDBNull(reader(0)) = True Then
                    outqtydn = 0
                Else
                    outqtydn = reader(0)
                End If
            Loop
            reader.Close()


            ' Rows whose seriesname is 'RETURN' are left out. Rows with a NULL seriesname also
            ' fail the <> test and are left out.
            cmd = New OleDb.OleDbCommand("select  sum(pr.totalloose) from saleentrydetail pr where pr.invdate between #" + datefromgstr1.Value.ToString("MM-dd-yyyy") + "# and #" + datetogstr1.Value.ToString("MM-dd-yyyy") + "# and pr.productname=? and seriesname<>'RETURN'", cnt)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(jjj).Cells(1).Value)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader(0)) = True Then
                    outqtysale = 0
                Else
                    outqtysale = reader(0)
                End If
            Loop
            reader.Close()

            cmd = New OleDb.OleDbCommand("select  sum(pr.totalloose) from saleentrydetailest pr where pr.invdate between #" + datefromgstr1.Value.ToString("MM-dd-yyyy") + "# and #" + datetogstr1.Value.ToString("MM-dd-yyyy") + "# and pr.productname=? and seriesname<>'RETURN'", cnt)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(jjj).Cells(1).Value)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader(0)) = True Then
                    outqtyestout = 0
                Else
                    outqtyestout = reader(0)
                End If
            Loop
            reader.Close()

            cmd = New OleDb.OleDbCommand("select  sum(pr.totalloose) from salewhosaledetail pr where pr.invdate between #" + datefromgstr1.Value.ToString("MM-dd-yyyy") + "# and #" + datetogstr1.Value.ToString("MM-dd-yyyy") + "# and pr.productname=? and seriesname<>'RETURN'", cnt)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(jjj).Cells(1).Value)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader(0)) = True Then
                    outqtywhosale = 0
                Else
                    outqtywhosale = reader(0)
                End If
            Loop
            reader.Close()

            ' The breakage table uses its own column names, datebr and productnamebr, for the date
            ' filter and the product match.
            cmd = New OleDb.OleDbCommand("select  sum(pr.totalloose) from breakageexpiryentry pr where pr.datebr between #" + datefromgstr1.Value.ToString("MM-dd-yyyy") + "# and #" + datetogstr1.Value.ToString("MM-dd-yyyy") + "# and pr.productnamebr=?", cnt)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(jjj).Cells(1).Value)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader(0)) = True Then
                    outqtybrk = 0
                Else
                    outqtybrk = reader(0)
                End If
            Loop
            reader.Close()
            ' Example: sale 10, estimate 2, debit note 3, breakage 1 and wholesale 4 give 20 in
            ' column 8.
            DataGridView1.Rows(jjj).Cells(8).Value = outqtysale + outqtyestout + outqtydn + outqtybrk + outqtywhosale
        Next


    End Sub
    ''' <summary>
    ''' Mirrors currentoutqtycompany but sums amounts instead of loose quantities. It uses onamt for
    ''' debit notes and the sale tables and valueon for breakage, and writes the total to column 9.
    ''' </summary>
    Public Sub currentoutvaluecompany()
        outamtdn = 0
        outamtbrk = 0
        outamtestout = 0
        outamtsale = 0
        outamtwholsale = 0
        Dim jjj As Integer

        For jjj = 0 To DataGridView1.Rows.Count - 1

            ' In the value pass, as in the quantity pass, debit notes are taken in every returnmode.
            cmd = New OleDb.OleDbCommand("select  sum(pr.onamt) from debitnoteentrydetail pr where pr.invdate between #" + datefromgstr1.Value.ToString("MM-dd-yyyy") + "# and #" + datetogstr1.Value.ToString("MM-dd-yyyy") + "# and pr.productname=?", cnt)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(jjj).Cells(1).Value)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader(0)) = True Then
                    outamtdn = 0
                Else
                    outamtdn = reader(0)
                End If
            Loop
            reader.Close()


            ' Wholesale amounts use the same RETURN-series exclusion as the other sale tables.
            cmd = New OleDb.OleDbCommand("select  sum(sa.onamt) from salewhosaledetail sa where sa.invdate between #" + datefromgstr1.Value.ToString("MM-dd-yyyy") + "# and #" + datetogstr1.Value.ToString("MM-dd-yyyy") + "# and sa.productname=? and seriesname<>'RETURN'", cnt)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(jjj).Cells(1).Value)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader(0)) = True Then
                    outamtwholsale = 0
                Else
                    outamtwholsale = reader(0)
                End If
            Loop
            reader.Close()

            cmd = New OleDb.OleDbCommand("select  sum(sa.onamt) from saleentrydetail sa where sa.invdate between #" + datefromgstr1.Value.ToString("MM-dd-yyyy") + "# and #" + datetogstr1.Value.ToString("MM-dd-yyyy") + "# and sa.productname=? and seriesname<>'RETURN'", cnt)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(jjj).Cells(1).Value)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader(0)) = True Then
                    outamtsale = 0
                Else
                    outamtsale = reader(0)
                End If
            Loop
            reader.Close()

            cmd = New OleDb.OleDbCommand("select  sum(pr.onamt) from saleentrydetailest pr where pr.invdate between #" + datefromgstr1.Value.ToString("MM-dd-yyyy") + "# and #" + datetogstr1.Value.ToString("MM-dd-yyyy") + "# and pr.productname=? and seriesname<>'RETURN'", cnt)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(jjj).Cells(1).Value)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader(0)) = True Then
                    outamtestout = 0
                Else
                    outamtestout = reader(0)
                End If
            Loop
            reader.Close()

            ' Breakage value comes from valueon, not onamt, and is matched on productnamebr and
            ' datebr.
            cmd = New OleDb.OleDbCommand("select  sum(pr.valueon) from breakageexpiryentry pr where pr.datebr between #" + datefromgstr1.Value.ToString("MM-dd-yyyy") + "# and #" + datetogstr1.Value.ToString("MM-dd-yyyy") + "# and pr.productnamebr=?", cnt)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(jjj).Cells(1).Value)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader(0)) = True Then
                    outamtbrk = 0
                Else
                    outamtbrk = reader(0)
                End If
            Loop
            reader.Close()
            ' Example: debit note 50, wholesale 200, sale 500, estimate 30 and breakage 20 give
            ' 800 in column 9.
            DataGridView1.Rows(jjj).Cells(9).Value = outamtdn + outamtwholsale + outamtsale + outamtestout + outamtbrk
        Next


    End Sub


    ''' <summary>
    ''' Looks up each product by the name in column 0, not column 1 as the other two methods use,
    ''' and reads its pack2 size. If no productname row matches, the read loop never runs and column
    ''' 7 keeps its previous value.
    ''' </summary>
    Public Sub qtyloosestockcalcompany()
        Try

            Dim mscstockstr As String
            mscstockstr = ""

            Dim iii, kkk, jjj As Integer
            Dim mloop As Double
            For iii = 0 To DataGridView1.Rows.Count - 1

                ' Rows whose column 5 equals "0" are skipped, so their column 7 is not rewritten.
                If DataGridView1.Rows(iii).Cells(5).Value <> "0" Then
                    ' The first selected column is the constant 1, so any returned row has a
                    ' non-null, non-zero reader(0). The pack size is read from reader(1).
                    cmd = New OleDb.OleDbCommand("select 1,pr.pack2 from productname pr where pr.productname=?", cnt)
                    cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(iii).Cells(0).Value)
                    reader = cmd.ExecuteReader
                    Do While reader.Read
                        If IsDBNull(reader(0)) = True Then
                            If DataGridView1.Rows(iii).Cells(1).Value = "" Then
                                DataGridView1.Rows(iii).Cells(0).Value = ""
                            Else
                                DataGridView1.Rows(iii).Cells(0).Value = 0
                            End If

                        Else
                            If reader(0) = 0 Then
                                If DataGridView1.Rows(iii).Cells(1).Value = "" Then
                                    DataGridView1.Rows(iii).Cells(0).Value = ""
                                Else
                                    DataGridView1.Rows(iii).Cells(0).Value = 0
                                End If
                            Else
                                mscstockstr = ""
                                kkk = 0
                                jjj = 0

                                ' Counts the units one at a time. Each time kkk reaches pack2 it
                                ' adds a full pack to jjj and restarts kkk. Example: quantity 25
                                ' with pack2 10 gives jjj 2 and kkk 5, so "2 - 5". Val turns
                                ' non-numeric text into 0, so the loop body never runs and the
                                ' result is "0 - 0".
                                For mloop = 0 To Val(DataGridView1.Rows(iii).Cells(5).Value) - 1
                                    kkk = kkk + 1
                                    ' AndAlso skips the comparison when pack2 is DBNull, so no
                                    ' pack is ever completed. All units stay loose, for example "0
                                    ' - 25".
                                    If Not IsDBNull(reader(1)) AndAlso kkk = reader(1) Then
                                        jjj = jjj + 1
                                        kkk = 0
                                    End If
                                Next
                                mscstockstr = CStr(jjj) + " - " + CStr(kkk)
                                DataGridView1.Rows(iii).Cells(7).Value = mscstockstr

                            End If
                        End If

                    Loop
                    reader.Close()
                End If


            Next


        Catch ex As Exception


            ' Closes the shared reader on failure so later commands on cnt can open a new one. The
            ' message box shows the error, and the remaining rows are not processed.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)


        End Try
    End Sub
End Class
