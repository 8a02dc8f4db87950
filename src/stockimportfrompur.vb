' Imports purchase or stock rows from an Excel sheet named ExportedFromDatGrid and hands them to a
' purchase-entry grid; it can also write an empty template workbook with that sheet name. The
' steps run in order: Button1 loads the sheet into DataGridView1 through the ACE OLE DB provider.
' Button5 drops rows whose first cell is DBNull, renumbers them from the productname table and
' stops on a name that is already stored; only after that does Button2 appear. Button2 then copies
' each row into purchaseentry or purchaseentryestimate, according to ComboBox1. The fields
' procode, ascmaxno and packproduct carry values from the queries to the row being built.
Imports System.Data.OleDb
Imports System.Math
Imports Excel = Microsoft.Office.Interop.Excel
Public Class stockimportfrompur
    ''' <summary>
    ''' Set by Button1 for one read of the chosen workbook; Button5 and Button2 work on the grid and
    ''' the shared cnt connection, not on these.
    ''' </summary>
    Private con As OleDbConnection
    Private ds As DataSet
    Private da As OleDbDataAdapter
    ''' <summary>
    ''' Next free serialno, read by Button5; row i of the grid is numbered procode + i.
    ''' </summary>
    Private procode As Decimal
    ''' <summary>
    ''' Base ascno for the rows Button2 builds, re-read before each row; row i gets i + ascmaxno.
    ''' </summary>
    Private ascmaxno As Decimal
    ''' <summary>
    ''' pack2 of the row's product. It is never reset, so a row whose name matches nothing keeps the
    ''' previous row's value, or the value from an earlier click.
    ''' </summary>
    Private packproduct As Decimal

    ''' <summary>
    ''' Opens a chosen .xlsx as an OLE DB data source and shows the sheet's rows in DataGridView1,
    ''' replacing whatever the grid held before.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim openfile As New OpenFileDialog
        Try
            ' Only .xlsx files are listed, which matches the Excel 12.0 extended property in the
            ' connection string.
            openfile.Filter = "ps Excel (*.xlsx)|*.xlsx"

            If openfile.ShowDialog = DialogResult.OK Then
                TextBox1.Text = openfile.FileName

                Dim path As String
                path = TextBox1.Text
                ' The ACE provider treats the workbook as a database, and by default reads the
                ' sheet's first row as column names, so the grid's headers come from that row.
                con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & path & ";Extended properties=Excel 12.0;")
                ' The sheet name must be ExportedFromDatGrid exactly, the name Button4 gives its
                ' template; a workbook without that sheet fails in Fill and lands in the Catch.
                da = New OleDbDataAdapter("select * from [ExportedFromDatGrid$]", con)

                da.TableMappings.Add("a1", "a2")
                ds = New DataSet()
                da.Fill(ds)
                ' The grid is bound to the filled table, so the row removals and cell writes in
                ' Button5 go through to ds.Tables(0).
                DataGridView1.DataSource = ds.Tables(0)
                DataGridView1.Refresh()
                con.Close()

            End If
        Catch ex As Exception
            ' Any failure here (no such sheet, a locked file, no provider) only shows the message,
            ' and the grid keeps its previous contents.
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub itemnameinport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Adds one row holding 0 to 15 to DataGridView1saleabw. Button4 reads the back colour of
        ' this first row to decide which columns go into the template, so the row must be there
        ' before any export.
        DataGridView1saleabw.Rows.Add(0, 1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12, 13, 14, 15)

    End Sub

    ''' <summary>
    ''' Gets the loaded rows ready for Button2: removes blank rows, gives new serial numbers, turns
    ''' empty cells into 0 and refuses the batch if any name in the third column is already stored.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
check:
        ' RemoveAt shifts the rows below it and the loop bound was fixed when the loop began, so
        ' after each removal the scan starts again from the top. The loop ends only when a full
        ' pass finds no DBNull first cell.
        For i1 As Integer = 0 To DataGridView1.Rows.Count - 1
            If IsDBNull(DataGridView1.Rows(i1).Cells(0).Value) = True Then
                DataGridView1.Rows.RemoveAt(i1)
                GoTo check

            End If
        Next

' The same restart-on-removal scan, run a second time over the grid.
check2:
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            If IsDBNull(DataGridView1.Rows(i).Cells(0).Value) = True Then
                DataGridView1.Rows.RemoveAt(i)
                GoTo check2
            End If

        Next

        Try
            ' One aggregate row comes back. On an empty productname table MAX gives DBNull, so the
            ' numbering starts at 1.
            cmd = New OleDbCommand("select max(serialno)+1 from productname", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) = True Then
                    procode = 1
                Else
                    procode = reader(0)
                End If
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            ' On a query error the method stops before any row is renumbered and before Button2 is
            ' shown.
            Exit Sub
        End Try

        ' Overwrites the first cell with the new serial. For example, if the highest serialno is
        ' 41, procode is 42, so row 0 gets 42 and row 1 gets 43.
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            DataGridView1.Rows(i).Cells(0).Value = procode + i
            For Each c As DataGridViewCell In DataGridView1.Rows(i).Cells
                ' Every DBNull cell in the row becomes 0, so later Val and Convert calls never see
                ' DBNull.
                If IsDBNull(c.Value) Then c.Value = 0
            Next
            ' In VB, = Nothing is also true for an empty string and for numeric zero, so blank
            ' text cells end up as 0 as well. Cells(18) to Cells(22) are only checked when the
            ' sheet has those columns.
            If DataGridView1.Rows(i).Cells(0).Value = Nothing Then
                DataGridView1.Rows(i).Cells(0).Value = 0
            End If
            If DataGridView1.Rows(i).Cells(1).Value = Nothing Then
                DataGridView1.Rows(i).Cells(1).Value = 0
            End If
            If DataGridView1.Rows(i).Cells(2).Value = Nothing Then
                DataGridView1.Rows(i).Cells(2).Value = 0
            End If
            If DataGridView1.Rows(i).Cells(3).Value = Nothing Then
                DataGridView1.Rows(i).Cells(3).Value = 0
            End If
            If DataGridView1.Rows(i).Cells(4).Value = Nothing Then
                DataGridView1.Rows(i).Cells(4).Value = 0
            End If

            If DataGridView1.Rows(i).Cells(5).Value = Nothing Then
                DataGridView1.Rows(i).Cells(5).Value = 0
            End If
            If DataGridView1.Rows(i).Cells(6).Value = Nothing Then
                DataGridView1.Rows(i).Cells(6).Value = 0
            End If
            If DataGridView1.Rows(i).Cells(7).Value = Nothing Then
                DataGridView1.Rows(i).Cells(7).Value = 0
            End If

            If DataGridView1.Rows(i).Cells(8).Value = Nothing Then
                DataGridView1.Rows(i).Cells(8).Value = 0
            End If


            If DataGridView1.Rows(i).Cells(9).Value = Nothing Then
                DataGridView1.Rows(i).Cells(9).Value = 0
            End If

            If DataGridView1.Rows(i).Cells(10).Value = Nothing Then
                DataGridView1.Rows(i).Cells(10).Value = 0
            End If
            If DataGridView1.Rows(i).Cells(11).Value = Nothing Then
                DataGridView1.Rows(i).Cells(11).Value = 0
            End If
            If DataGridView1.Rows(i).Cells(12).Value = Nothing Then
                DataGridView1.Rows(i).Cells(12).Value = 0
            End If

            If DataGridView1.Rows(i).Cells(13).Value = Nothing Then
                DataGridView1.Rows(i).Cells(13).Value = 0
            End If

            If DataGridView1.Rows(i).Cells(14).Value = Nothing Then
                DataGridView1.Rows(i).Cells(14).Value = 0
            End If
            If DataGridView1.Rows(i).Cells(15).Value = Nothing Then
                DataGridView1.Rows(i).Cells(15).Value = 0
            End If

            If DataGridView1.Rows(i).Cells(16).Value = Nothing Then
                DataGridView1.Rows(i).Cells(16).Value = 0
            End If

            If DataGridView1.Rows(i).Cells(17).Value = Nothing Then
                DataGridView1.Rows(i).Cells(17).Value = 0
            End If

            ' Cells 0 to 17 above are read without a column-count check, so the sheet needs at
            ' least 18 columns or the loop throws at the first missing index.
            If DataGridView1.Columns.Count > 18 AndAlso DataGridView1.Rows(i).Cells(18).Value = Nothing Then
                DataGridView1.Rows(i).Cells(18).Value = 0
            End If

            If DataGridView1.Columns.Count > 19 AndAlso DataGridView1.Rows(i).Cells(19).Value = Nothing Then
                DataGridView1.Rows(i).Cells(19).Value = 0
            End If
            If DataGridView1.Columns.Count > 20 AndAlso DataGridView1.Rows(i).Cells(20).Value = Nothing Then
                DataGridView1.Rows(i).Cells(20).Value = 0
            End If
            If DataGridView1.Columns.Count > 21 AndAlso DataGridView1.Rows(i).Cells(21).Value = Nothing Then
                DataGridView1.Rows(i).Cells(21).Value = 0
            End If
            If DataGridView1.Columns.Count > 22 AndAlso DataGridView1.Rows(i).Cells(22).Value = Nothing Then
                DataGridView1.Rows(i).Cells(22).Value = 0
            End If

        Next

        Try
            ' Checks each row's third-column text against productname. The first match shows the
            ' stored name and serialno, then leaves the method with Button2 still hidden.
            For q As Integer = 0 To DataGridView1.Rows.Count - 1
                cmd = New OleDbCommand("select productname,serialno from productname where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(q).Cells(2).Value))
                reader = cmd.ExecuteReader
                While reader.Read
                    MsgBox("Dublicate Item Name:( " & reader(0) & "  ) And Idno ( " & reader(1) & ")")
                    ' The reader is closed before Exit Sub, so the shared reader is free for the
                    ' next command on cnt.
                    reader.Close()
                    Exit Sub
                End While
                reader.Close()
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' Button2 becomes available only after every row has passed the duplicate check, and
        ' Button1 is hidden so a new file can't replace the checked rows.
        Button2.Show()
        Button1.Hide()
    End Sub

    ''' <summary>
    ''' Copies the checked rows into a purchase form's grid, with a column layout that depends on
    ''' the import type chosen in ComboBox1, then shows that form.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' A blank choice or the placeholder text stops here. Any other text goes past all four
        ' type checks and still reaches the success message, with no rows added.
        If ComboBox1.Text = "" Or ComboBox1.Text = "Select" Then
            MsgBox("<-- Please Select Import Type -->")
        Else

            ' PUR_OPP fills purchaseentry. Each row has 28 values: cells 1 to 9, then an amount,
            ' cell 11, six zeros, cells 12 and 13, two zeros, cells 14 and 15, the ascno, the
            ' pack, a zero, and cells 16 and 17.
            If ComboBox1.Text = "PUR_OPP" Then
                For i As Integer = 0 To DataGridView1.Rows.Count - 1

                    ' Nothing in this loop adds to purchaseentrydetail, so each pass reads the
                    ' same base. For example, if the highest ascno is 99, the base is 100 and row
                    ' 2 gets 102.
                    cmd = New OleDbCommand("select max(ascno)+1 from purchaseentrydetail", cnt)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If IsDBNull(reader(0)) = True Then
                            ascmaxno = 1
                        Else
                            ascmaxno = reader(0)
                        End If
                    End While
                    reader.Close()

                    ' The pack lookup uses the Cells(1) text as the product name. When several
                    ' rows match, the last one read wins.
                    cmd = New OleDbCommand("select pack2 from productname where productname=? ", cnt)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(i).Cells(1).Value))
                    reader = cmd.ExecuteReader
                    While reader.Read
                        packproduct = reader(0)
                    End While
                    reader.Close()

                    ' Only these five cells are zeroed again here; the rest go to the target grid
                    ' as Button5 left them.
                    If IsDBNull(DataGridView1.Rows(i).Cells(16).Value) = True Then
                        DataGridView1.Rows(i).Cells(16).Value = 0
                    End If

                    If IsDBNull(DataGridView1.Rows(i).Cells(17).Value) = True Then
                        DataGridView1.Rows(i).Cells(17).Value = 0
                    End If

                    If IsDBNull(DataGridView1.Rows(i).Cells(2).Value) = True Then
                        DataGridView1.Rows(i).Cells(2).Value = 0
                    End If

                    If IsDBNull(DataGridView1.Rows(i).Cells(3).Value) = True Then
                        DataGridView1.Rows(i).Cells(3).Value = 0
                    End If

                    If IsDBNull(DataGridView1.Rows(i).Cells(4).Value) = True Then
                        ' Cell 10 of the sheet is not copied. Its place takes Val(cell 4) times
                        ' Val(cell 5); for example 3 and 12.5 give 37.5. Text that Val can't read
                        ' counts as 0.
                        DataGridView1.Rows(i).Cells(4).Value = 0
                    End If
                    ''''''''''latest update 03-02-2017
                    purchaseentry.DataGridView1.Rows.Add(DataGridView1.Rows(i).Cells(1).Value, DataGridView1.Rows(i).Cells(2).Value, DataGridView1.Rows(i).Cells(3).Value, DataGridView1.Rows(i).Cells(4).Value, DataGridView1.Rows(i).Cells(5).Value, DataGridView1.Rows(i).Cells(6).Value, DataGridView1.Rows(i).Cells(7).Value, DataGridView1.Rows(i).Cells(8).Value, DataGridView1.Rows(i).Cells(9).Value, Val(DataGridView1.Rows(i).Cells(4).Value) * Val(DataGridView1.Rows(i).Cells(5).Value), DataGridView1.Rows(i).Cells(11).Value, 0, 0, 0, 0, 0, 0, DataGridView1.Rows(i).Cells(12).Value, DataGridView1.Rows(i).Cells(13).Value, 0, 0, DataGridView1.Rows(i).Cells(14).Value, DataGridView1.Rows(i).Cells(15).Value, i + ascmaxno, packproduct, 0, DataGridView1.Rows(i).Cells(16).Value, DataGridView1.Rows(i).Cells(17).Value)

                Next
                ' As an owned form, purchaseentry stays in front of this form and is minimised and
                ' closed together with it.
                Me.AddOwnedForm(purchaseentry)
                purchaseentry.Show()
            End If

            ' STOCKIN_OPP builds the same 28-value row as PUR_OPP, including the computed amount
            ' and the looked-up pack, but adds it to purchaseentryestimate's grid.
            If ComboBox1.Text = "STOCKIN_OPP" Then
                For i As Integer = 0 To DataGridView1.Rows.Count - 1

                    ' As in PUR_OPP, ascno is re-read for each row and gives the same base each
                    ' time, so the rows are numbered in sequence from it.
                    cmd = New OleDbCommand("select max(ascno)+1 from purchaseentrydetail", cnt)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If IsDBNull(reader(0)) = True Then
                            ascmaxno = 1
                        Else
                            ascmaxno = reader(0)
                        End If
                    End While
                    reader.Close()

                    If IsDBNull(DataGridView1.Rows(i).Cells(16).Value) = True Then
                        DataGridView1.Rows(i).Cells(16).Value = 0
                    End If

                    If IsDBNull(DataGridView1.Rows(i).Cells(17).Value) = True Then
                        DataGridView1.Rows(i).Cells(17).Value = 0
                    End If

                    If IsDBNull(DataGridView1.Rows(i).Cells(2).Value) = True Then
                        DataGridView1.Rows(i).Cells(2).Value = 0
                    End If

                    If IsDBNull(DataGridView1.Rows(i).Cells(3).Value) = True Then
                        DataGridView1.Rows(i).Cells(3).Value = 0
                    End If

                    If IsDBNull(DataGridView1.Rows(i).Cells(4).Value) = True Then
                        DataGridView1.Rows(i).Cells(4).Value = 0
                    End If

                    ' Here the pack lookup runs after the zeroing, which changes nothing, because
                    ' the lookup reads cell 1 and only cells 2, 3, 4, 16 and 17 are zeroed.
                    cmd = New OleDbCommand("select pack2 from productname where productname=? ", cnt)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(i).Cells(1).Value))
                    reader = cmd.ExecuteReader
                    While reader.Read
                        packproduct = reader(0)
                    End While
                    reader.Close()

                    ''''''''''latest update 03-02-2017  
                    purchaseentryestimate.DataGridView1.Rows.Add(DataGridView1.Rows(i).Cells(1).Value, DataGridView1.Rows(i).Cells(2).Value, DataGridView1.Rows(i).Cells(3).Value, DataGridView1.Rows(i).Cells(4).Value, DataGridView1.Rows(i).Cells(5).Value, DataGridView1.Rows(i).Cells(6).Value, DataGridView1.Rows(i).Cells(7).Value, DataGridView1.Rows(i).Cells(8).Value, DataGridView1.Rows(i).Cells(9).Value, Val(DataGridView1.Rows(i).Cells(4).Value) * Val(DataGridView1.Rows(i).Cells(5).Value), DataGridView1.Rows(i).Cells(11).Value, 0, 0, 0, 0, 0, 0, DataGridView1.Rows(i).Cells(12).Value, DataGridView1.Rows(i).Cells(13).Value, 0, 0, DataGridView1.Rows(i).Cells(14).Value, DataGridView1.Rows(i).Cells(15).Value, i + ascmaxno, packproduct, 0, DataGridView1.Rows(i).Cells(16).Value, DataGridView1.Rows(i).Cells(17).Value)


                Next
                Me.AddOwnedForm(purchaseentryestimate)
                purchaseentryestimate.Show()
            End If

            ' The PUR_BILL_IMPORT type fills purchaseentry with the sheet columns unchanged, so
            ' the sheet must have 28 columns (indexes 0 to 27).
            If ComboBox1.Text = "EVLAZO_2_EVLAZO PUR_BILL_IMPORT" Then
                For i As Integer = 0 To DataGridView1.Rows.Count - 1

                    cmd = New OleDbCommand("select max(ascno)+1 from purchaseentrydetail", cnt)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If IsDBNull(reader(0)) = True Then
                            ascmaxno = 1
                        Else
                            ascmaxno = reader(0)
                        End If
                    End While
                    reader.Close()

                    cmd = New OleDbCommand("select pack2 from productname where productname=? ", cnt)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(i).Cells(0).Value))
                    reader = cmd.ExecuteReader
                    While reader.Read
                        packproduct = reader(0)
                    End While
                    reader.Close()

                    If IsDBNull(DataGridView1.Rows(i).Cells(16).Value) = True Then
                        DataGridView1.Rows(i).Cells(16).Value = 0
                    End If

                    If IsDBNull(DataGridView1.Rows(i).Cells(17).Value) = True Then
                        DataGridView1.Rows(i).Cells(17).Value = 0
                    End If

                    If IsDBNull(DataGridView1.Rows(i).Cells(2).Value) = True Then
                        DataGridView1.Rows(i).Cells(2).Value = 0
                    End If

                    If IsDBNull(DataGridView1.Rows(i).Cells(3).Value) = True Then
                        DataGridView1.Rows(i).Cells(3).Value = 0
                    End If

                    If IsDBNull(DataGridView1.Rows(i).Cells(4).Value) = True Then
                        DataGridView1.Rows(i).Cells(4).Value = 0
                    End If

                    ' Column k of the target row gets cell k of the sheet row, with no computed
                    ' amount, ascno or pack inserted.
                    purchaseentry.DataGridView1.Rows.Add(DataGridView1.Rows(i).Cells(0).Value, _
                                                        DataGridView1.Rows(i).Cells(1).Value, _
                                                        DataGridView1.Rows(i).Cells(2).Value, _
                                                        DataGridView1.Rows(i).Cells(3).Value, _
                                                        DataGridView1.Rows(i).Cells(4).Value, _
                                                        DataGridView1.Rows(i).Cells(5).Value, _
                                                        DataGridView1.Rows(i).Cells(6).Value, _
                                                        DataGridView1.Rows(i).Cells(7).Value, _
                                                        DataGridView1.Rows(i).Cells(8).Value, _
                                                        DataGridView1.Rows(i).Cells(9).Value, _
                                                        DataGridView1.Rows(i).Cells(10).Value, _
                                                        DataGridView1.Rows(i).Cells(11).Value, _
                                                        DataGridView1.Rows(i).Cells(12).Value, _
                                                        DataGridView1.Rows(i).Cells(13).Value, _
                                                        DataGridView1.Rows(i).Cells(14).Value, _
                                                        DataGridView1.Rows(i).Cells(15).Value, _
                                                        DataGridView1.Rows(i).Cells(16).Value, _
                                                        DataGridView1.Rows(i).Cells(17).Value, _
                                                        DataGridView1.Rows(i).Cells(18).Value, _
                                                        DataGridView1.Rows(i).Cells(19).Value, _
                                                        DataGridView1.Rows(i).Cells(20).Value, _
                                                        DataGridView1.Rows(i).Cells(21).Value, _
                                                        DataGridView1.Rows(i).Cells(22).Value, _
                                                        DataGridView1.Rows(i).Cells(23).Value, _
                                                        DataGridView1.Rows(i).Cells(24).Value, _
                                                        DataGridView1.Rows(i).Cells(25).Value, _
                                                        DataGridView1.Rows(i).Cells(26).Value, _
                                                        DataGridView1.Rows(i).Cells(27).Value)


                Next
                Me.AddOwnedForm(purchaseentry)
                purchaseentry.Show()
            End If
            ' The STOCKOUT_2_PURBILL_IMPORT type copies cells 0 to 25 in the same positions, so it
            ' needs 26 sheet columns.
            If ComboBox1.Text = "EVLAZO_2_EVLAZO STOCKOUT_2_PURBILL_IMPORT" Then
                For i As Integer = 0 To DataGridView1.Rows.Count - 1

                    cmd = New OleDbCommand("select max(ascno)+1 from purchaseentrydetail", cnt)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If IsDBNull(reader(0)) = True Then
                            ascmaxno = 1
                        Else
                            ascmaxno = reader(0)
                        End If
                    End While
                    reader.Close()

                    cmd = New OleDbCommand("select pack2 from productname where productname=? ", cnt)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(i).Cells(0).Value))
                    reader = cmd.ExecuteReader
                    While reader.Read
                        packproduct = reader(0)
                    End While
                    reader.Close()

                    If IsDBNull(DataGridView1.Rows(i).Cells(16).Value) = True Then
                        DataGridView1.Rows(i).Cells(16).Value = 0
                    End If

                    If IsDBNull(DataGridView1.Rows(i).Cells(17).Value) = True Then
                        DataGridView1.Rows(i).Cells(17).Value = 0
                    End If

                    If IsDBNull(DataGridView1.Rows(i).Cells(2).Value) = True Then
                        DataGridView1.Rows(i).Cells(2).Value = 0
                    End If

                    If IsDBNull(DataGridView1.Rows(i).Cells(3).Value) = True Then
                        DataGridView1.Rows(i).Cells(3).Value = 0
                    End If

                    If IsDBNull(DataGridView1.Rows(i).Cells(4).Value) = True Then
                        DataGridView1.Rows(i).Cells(4).Value = 0
                    End If


                    ' The target's last two columns are set to 0 instead of being read from the
                    ' sheet.
                    purchaseentry.DataGridView1.Rows.Add(DataGridView1.Rows(i).Cells(0).Value, _
                                                         DataGridView1.Rows(i).Cells(1).Value, _
                                                         DataGridView1.Rows(i).Cells(2).Value, _
                                                         DataGridView1.Rows(i).Cells(3).Value, _
                                                         DataGridView1.Rows(i).Cells(4).Value, _
                                                         DataGridView1.Rows(i).Cells(5).Value, _
                                                         DataGridView1.Rows(i).Cells(6).Value, _
                                                         DataGridView1.Rows(i).Cells(7).Value, _
                                                         DataGridView1.Rows(i).Cells(8).Value, _
                                                         DataGridView1.Rows(i).Cells(9).Value, _
                                                         DataGridView1.Rows(i).Cells(10).Value, _
                                                         DataGridView1.Rows(i).Cells(11).Value, _
                                                         DataGridView1.Rows(i).Cells(12).Value, _
                                                         DataGridView1.Rows(i).Cells(13).Value, _
                                                         DataGridView1.Rows(i).Cells(14).Value, _
                                                         DataGridView1.Rows(i).Cells(15).Value, _
                                                         DataGridView1.Rows(i).Cells(16).Value, _
                                                         DataGridView1.Rows(i).Cells(17).Value, _
                                                         DataGridView1.Rows(i).Cells(18).Value, _
                                                         DataGridView1.Rows(i).Cells(19).Value, _
                                                         DataGridView1.Rows(i).Cells(20).Value, _
                                                         DataGridView1.Rows(i).Cells(21).Value, _
                                                         DataGridView1.Rows(i).Cells(22).Value, _
                                                         DataGridView1.Rows(i).Cells(23).Value, _
                                                         DataGridView1.Rows(i).Cells(24).Value, _
                                                         DataGridView1.Rows(i).Cells(25).Value, _
                                                         0, _
                                                         0)

                Next
                Me.AddOwnedForm(purchaseentry)
                purchaseentry.Show()
            End If


            ' The message appears after whichever branch ran, and the rows already added remain in
            ' the target grid.
            MsgBox(" <-------- IMPORT SUCCESS ----------->")
        End If
    End Sub

    ''' <summary>
    ''' Removes repeated product names from productname and keeps, for each name, the row with the
    ''' lowest number in a temporary autoincrement column.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            ' The table has no row key for MIN to use, so a temporary autoincrement column gives
            ' each existing row a distinct number.
            cmd = New OleDbCommand("alter table productname add  column sno autoincrement", cnt)
            cmd.ExecuteNonQuery()


            ' The inner SELECT is wrapped in a derived table (temp_tab) so the delete reads its
            ' list of keep-numbers from a query of its own. For example, rows numbered 1, 4 and 7
            ' with the same name keep 1 and lose 4 and 7.
            cmd = New OleDbCommand("delete from productname where sno not in( SELECT * FROM(select min(sno) from productname group by productname) AS temp_tab)", cnt)
            cmd.ExecuteNonQuery()

            ' If the delete throws, the Catch skips this drop, so sno stays in the table and the
            ' next click's ALTER ADD fails.
            cmd = New OleDbCommand("alter table productname drop  column sno", cnt)
            cmd.ExecuteNonQuery()

            MsgBox("SUCCESS")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Writes DataGridView1saleabw to a new workbook on the desktop as Stock_Import.xlsx, with the
    ''' sheet name that Button1 reads.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Creating a Excel object. 
        Dim excel As New Microsoft.Office.Interop.Excel.ApplicationClass

        Dim workbook As Microsoft.Office.Interop.Excel._Workbook = excel.Workbooks.Add(Type.Missing)
        Dim worksheet As Microsoft.Office.Interop.Excel._Worksheet = Nothing

        Try

            worksheet = workbook.ActiveSheet

            ' This name matches the table name in Button1's query, so a saved template can be
            ' loaded back without renaming the sheet.
            worksheet.Name = "ExportedFromDatGrid"

            Dim cellRowIndex As Integer = 1
            Dim cellColumnIndex As Integer = 1
            Dim hidecolumn As Integer = 0
            ' hidecolumn becomes 1 if any cell in the first row is orange. From then on only
            ' orange columns are written; with no orange cell every column is written.
            For ihc As Integer = 0 To DataGridView1saleabw.Columns.Count - 1
                If DataGridView1saleabw.Rows(0).Cells(ihc).Style.BackColor = Color.Orange Then
                    hidecolumn = 1
                End If
            Next

            ' Each column goes through at most one of the two branches, because any orange cell
            ' has already set hidecolumn to 1. For example, with columns 2 and 5 orange, the sheet
            ' gets two headers, in columns A and B.
            For i As Integer = 0 To DataGridView1saleabw.Columns.Count - 1
                If DataGridView1saleabw.Rows(0).Cells(i).Style.BackColor = Color.Orange Then
                    If cellRowIndex = 1 Then
                        worksheet.Cells(cellRowIndex, cellColumnIndex) = DataGridView1saleabw.Columns(i).HeaderText
                    End If
                    cellColumnIndex += 1
                End If

                If hidecolumn = 0 Then
                    If cellRowIndex = 1 Then
                        worksheet.Cells(cellRowIndex, cellColumnIndex) = DataGridView1saleabw.Columns(i).HeaderText
                    End If
                    cellColumnIndex += 1
                End If

            Next
            cellColumnIndex = 1
            cellRowIndex += 1

            ''''''''''''''''''''''''''''''''''''''CONTENT
            For i As Integer = 0 To DataGridView1saleabw.Rows.Count - 1


                ' The same column choice is applied to every row, by checking the colour of the
                ' first row, so the data lines up under the headers written above.
                For j As Integer = 0 To DataGridView1saleabw.Columns.Count - 1

                    If DataGridView1saleabw.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                        ' In VB a numeric 0 also equals Nothing, so a 0 cell, such as the first
                        ' value of the row added at load, is written as "0.00", the same as an
                        ' empty cell.
                        If DataGridView1saleabw.Rows(i).Cells(j).Value <> Nothing Then
                            worksheet.Cells(cellRowIndex, cellColumnIndex) = DataGridView1saleabw.Rows(i).Cells(j).Value.ToString()
                            cellColumnIndex += 1

                        Else
                            worksheet.Cells(cellRowIndex, cellColumnIndex) = "0.00"
                            cellColumnIndex += 1
                        End If

                    End If

                    If hidecolumn = 0 Then
                        If DataGridView1saleabw.Rows(i).Cells(j).Value <> Nothing Then
                            worksheet.Cells(cellRowIndex, cellColumnIndex) = DataGridView1saleabw.Rows(i).Cells(j).Value.ToString()
                            cellColumnIndex += 1

                        Else
                            worksheet.Cells(cellRowIndex, cellColumnIndex) = "0.00"
                            cellColumnIndex += 1
                        End If

                    End If



                Next
                cellColumnIndex = 1
                cellRowIndex += 1
            Next


            ' The file goes to the current user's desktop under a fixed name.
            workbook.SaveAs(System.Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\Stock_Import.xlsx")
            MessageBox.Show("Export Successfull")

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' The Finally makes Excel quit whether or not the save succeeded, so no Excel process
            ' is left running after an error.
            excel.Quit()
            worksheet = Nothing
            workbook = Nothing
            excel = Nothing
        End Try


    End Sub

    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        ' Escape in the path box closes the form.
        If e.KeyCode = Keys.Escape Then

            Me.Close()

        End If

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        ' The row is removed only if there is a current row and it is not the grid's new-row
        ' placeholder, which the grid doesn't allow to be removed. Removing a bound row also
        ' removes it from ds.Tables(0).
        If e.KeyCode = Keys.Delete AndAlso DataGridView1.CurrentRow IsNot Nothing AndAlso Not DataGridView1.CurrentRow.IsNewRow Then
            DataGridView1.Rows.Remove(DataGridView1.CurrentRow)
        End If
    End Sub
End Class
