' Lists the batches of the product typed in saleentry that still have stock, and copies the chosen
' batch back into saleentry. Load disables saleentry, fills the grid from a join of stockentry and
' productname, then calls casesprintbatch to replace column 0 with a "cases - loose" split of each
' batch's stock. Enter copies the current row into saleentry, while Escape copies nothing; both
' re-enable saleentry and close this form. The cmd, reader and cnt objects are declared outside
' this class and reused by every query here, so each reader is closed before the next command
' runs. A handler can also export the grid to an Excel workbook.
Imports System.Data.OleDb

Public Class salebatchshow
    Dim likeproduct As Decimal
    Dim stockamt As Decimal
    Dim partyname, add1, add2, tin, phone11, phone2, city, dl, cst, GST, PARTYDLNO, PANCARD, AADHAR, FLN As String

    ''' <summary>
    ''' Repaints every row on each click. A row turns gray with white text if any of its cells in
    ''' columns 0 to 5 is selected, and every other row goes back to white with black text.
    ''' Selecting only a cell in columns 6 to 9 does not highlight its row.
    ''' </summary>
    Private Sub DataGridView1ALLNOBATCH_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1ALLNOBATCH.CellClick
        Dim intCount As Integer
        For intCount = 0 To (DataGridView1ALLNOBATCH.Rows.Count - 1)
            If DataGridView1ALLNOBATCH.Rows(intCount).Cells(0).Selected Or
                DataGridView1ALLNOBATCH.Rows(intCount).Cells(1).Selected Or
                DataGridView1ALLNOBATCH.Rows(intCount).Cells(2).Selected Or
                DataGridView1ALLNOBATCH.Rows(intCount).Cells(3).Selected Or
                DataGridView1ALLNOBATCH.Rows(intCount).Cells(4).Selected Or
                DataGridView1ALLNOBATCH.Rows(intCount).Cells(5).Selected Then
                DataGridView1ALLNOBATCH.Rows(intCount).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1ALLNOBATCH.Rows(intCount).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1ALLNOBATCH.Rows(intCount).DefaultCellStyle.BackColor = Color.White
                DataGridView1ALLNOBATCH.Rows(intCount).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1ALLNOBATCH.CellContentClick

    End Sub

    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1ALLNOBATCH.KeyDown
        ' Escape goes back to saleentry with focus on the product name and copies nothing from the
        ' grid.
        If e.KeyCode = Keys.Escape Then
            saleentry.Enabled = True
            saleentry.txtproductname.Select()
            Me.Close()
        End If

        ' Maps grid columns to saleentry: 1 is the batch number, 2 the MRP, 3 the sale rate, 7 the
        ' expiry date, 8 the saletax percent from productname and 9 the total stock. Columns 4 to
        ' 6 (purrate, scheme, disper) are not copied. A current row must exist for these reads.
        If e.KeyCode = Keys.Enter Then
            saleentry.txtbatchno.Text = DataGridView1ALLNOBATCH.CurrentRow.Cells(1).Value
            saleentry.txtmrp.Text = DataGridView1ALLNOBATCH.CurrentRow.Cells(2).Value
            saleentry.txtsale.Text = DataGridView1ALLNOBATCH.CurrentRow.Cells(3).Value
            saleentry.DateTimePicker1.Text = DataGridView1ALLNOBATCH.CurrentRow.Cells(7).Value
            saleentry.txtgstper.Text = DataGridView1ALLNOBATCH.CurrentRow.Cells(8).Value
            saleentry.txtbatchstock.Text = DataGridView1ALLNOBATCH.CurrentRow.Cells(9).Value
            ' Load disabled saleentry, so it must be enabled again here before the cursor moves to
            ' the sale rate for entry.
            saleentry.Enabled = True
            saleentry.txtsale.Select()

            Me.Close()

        End If

    End Sub

    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub DataGridView2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Escape moves keyboard focus from the second grid back to the batch grid.
        If e.KeyCode = Keys.Escape Then
            DataGridView1ALLNOBATCH.Select()
        Else

        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub stockreportshort_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus

    End Sub

    Private Sub stockreportshort_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' saleentry stays disabled while this form is open, so the user has to pick a batch here
        ' or cancel with Escape.
        saleentry.Enabled = False

        DataGridView1ALLNOBATCH.Rows.Clear()


        ' OleDb binds "?" parameters by position, so the one AddWithValue below fills the product
        ' name. Only batches with totalstock above zero are listed.
        cmd = New OleDbCommand("select st.totalstock,st.batchno,st.mrprate,st.salerate,st.purrate,st.scheme,st.disper,st.expirydate,p.saletax from stockentry st,productname p where st.productname=p.productname and st.productname=? and totalstock>0", cnt)
        cmd.Parameters.AddWithValue("?", saleentry.txtproductname.Text)
        reader = cmd.ExecuteReader()


        While reader.Read()
            ' New Object(9) makes ten slots, 0 to 9. The grid order differs from the query:
            ' totalstock (reader item 0) goes to column 9, and column 0 starts as 0 until
            ' casesprintbatch overwrites it.
            Dim row As Object() = New Object(9) {}
            row(0) = 0
            row(1) = reader.Item(1)
            row(2) = reader.Item(2)
            row(3) = reader.Item(3)
            row(4) = reader.Item(4)
            row(5) = reader.Item(5)
            row(6) = reader.Item(6)
            row(7) = reader.Item(7)
            row(8) = reader.Item(8)
            row(9) = reader.Item(0)

            DataGridView1ALLNOBATCH.Rows.Add(row)

        End While

        ' The shared reader has to be closed here because casesprintbatch opens new readers on the
        ' same connection.
        reader.Close()
        casesprintbatch()

    End Sub

    ''' <summary>
    ''' Runs the same pack2 query once for each grid row. The product name does not change between
    ''' rows, so every pass reads the same pack2 value and splits that row's column 9 stock by it.
    ''' If pack2 is null or 0, column 0 is set to 0, or to an empty string when the row's batch
    ''' number is empty.
    ''' </summary>
    Sub casesprintbatch()

        Try

            Dim loose, endbatch As String
            Dim case1 As String = ""
            For i = 0 To DataGridView1ALLNOBATCH.Rows.Count - 1


                ' The constant 1 in the select list fills position 0, so pack2 is read as
                ' reader.Item(1).
                cmd = New OleDbCommand("select 1,pr.pack2 from productname pr where pr.productname=?", cnt)
                cmd.Parameters.AddWithValue("?", saleentry.txtproductname.Text)
                reader = cmd.ExecuteReader()
                While reader.Read
                    If IsDBNull(reader.Item(1)) Then
                        If DataGridView1ALLNOBATCH.Rows(i).Cells(1).Value = "" Then

                            DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = ""

                        Else
                            DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = 0
                        End If

                    ElseIf reader.Item(1) = 0 Then
                        If DataGridView1ALLNOBATCH.Rows(i).Cells(1).Value = "" Then

                            DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = ""

                        Else
                            DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = 0
                        End If
                    Else


                        Dim case2 As String = ""
                        Dim case3, loose1 As Integer
                        case3 = 0
                        loose1 = 0

                        ' Counts units one by one and rolls over to a new case each time pack2 is
                        ' reached. For example, stock 25 with pack2 10 gives "2 - 5". A fractional
                        ' stock such as 2.5 runs only two passes. A pack2 of 0 is handled above
                        ' and does not reach this loop.
                        For cb As Double = 0 To Val(DataGridView1ALLNOBATCH.Rows(i).Cells(9).Value) - 1
                            loose1 = loose1 + 1
                            If Not IsDBNull(reader.Item(1)) AndAlso loose1 = reader.Item(1) Then
                                case3 = case3 + 1
                                loose1 = 0
                            Else

                            End If
                        Next

                        ' The result is written as cases, then " - ", then loose units. For
                        ' example, stock 10 with pack2 10 ends with case3 1 and loose1 0, giving
                        ' "1 - 0".
                        case2 = case3 & " - " & loose1
                        DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = case2
                    End If
                End While
                reader.Close()

            Next

        Catch ex As Exception
            ' If an exception occurs, the open reader is closed so later commands on the shared
            ' connection can still run. Rows already handled keep their split, and the rest keep
            ' the 0 that Load placed in column 0.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try


    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DataGridView1ALLNOBATCH_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1ALLNOBATCH.KeyPress

    End Sub

    ''' <summary>
    ''' Applies the same highlight rule as CellClick after each key is released, so moving with the
    ''' arrow keys repaints the rows too.
    ''' </summary>
    Private Sub DataGridView1ALLNOBATCH_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1ALLNOBATCH.KeyUp
        Dim intCount As Integer
        For intCount = 0 To (DataGridView1ALLNOBATCH.Rows.Count - 1)
            If DataGridView1ALLNOBATCH.Rows(intCount).Cells(0).Selected Or
               DataGridView1ALLNOBATCH.Rows(intCount).Cells(1).Selected Or
               DataGridView1ALLNOBATCH.Rows(intCount).Cells(2).Selected Or
               DataGridView1ALLNOBATCH.Rows(intCount).Cells(3).Selected Or
               DataGridView1ALLNOBATCH.Rows(intCount).Cells(4).Selected Or
               DataGridView1ALLNOBATCH.Rows(intCount).Cells(5).Selected Then
                DataGridView1ALLNOBATCH.Rows(intCount).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1ALLNOBATCH.Rows(intCount).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1ALLNOBATCH.Rows(intCount).DefaultCellStyle.BackColor = Color.White
                DataGridView1ALLNOBATCH.Rows(intCount).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim appXL As Microsoft.Office.Interop.Excel._Application
        Dim wbXl As Microsoft.Office.Interop.Excel._Workbook
        Dim shXL As Microsoft.Office.Interop.Excel._Worksheet
        Dim i, activerow, activecol, colorfalse As Integer

        ' Starts a new Excel instance through COM interop and adds one blank workbook, whose
        ' active sheet receives the export.
        appXL = New Microsoft.Office.Interop.Excel.ApplicationClass
        wbXl = appXL.Workbooks.Add
        shXL = Nothing

        Try
            shXL = wbXl.ActiveSheet
            shXL.Name = "ExportedFromDatGrid"

            '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
            activerow = 1
            activecol = 1
            colorfalse = 0

            ' Row 0's cell colors decide which columns are exported. If any column's first cell is
            ' orange, colorfalse becomes 1 and only the orange columns are written. Otherwise
            ' every column is written. This needs at least one grid row.
            For c As Integer = 0 To DataGridView1ALLNOBATCH.Columns.Count - 1
                If DataGridView1ALLNOBATCH.Rows(0).Cells(c).Style.BackColor = Color.Orange Then
                    colorfalse = 1
                End If
            Next

            ' Excel cells are 1-based. Headers go in row 1, and activecol moves right only for the
            ' columns that are written, so exported columns stay next to each other.
            For C = 0 To DataGridView1ALLNOBATCH.Columns.Count - 1
                If DataGridView1ALLNOBATCH.Rows(0).Cells(C).Style.BackColor = Color.Orange Then
                    If activerow = 1 Then
                        shXL.Cells(activerow, activecol) = DataGridView1ALLNOBATCH.Columns(C).HeaderText
                    End If
                    activecol = activecol + 1
                End If

                If colorfalse = 0 Then
                    If activerow = 1 Then
                        shXL.Cells(activerow, activecol) = DataGridView1ALLNOBATCH.Columns(C).HeaderText
                    End If
                    activecol = activecol + 1
                End If

            Next

            '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++ 
            activecol = 1
            activerow = activerow + 1

            ' Data starts in Excel row 2, one row per grid row. A cell whose value is Nothing is
            ' written as "0.00" so the sheet has no gaps. After each grid row, the column resets
            ' to 1.
            For i = 0 To DataGridView1ALLNOBATCH.Rows.Count - 1

                For j = 0 To DataGridView1ALLNOBATCH.Columns.Count - 1

                    If DataGridView1ALLNOBATCH.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                        If DataGridView1ALLNOBATCH.Rows(i).Cells(j).Value <> Nothing Then

                            shXL.Cells(activerow, activecol) = DataGridView1ALLNOBATCH.Rows(i).Cells(j).Value.ToString
                            activecol = activecol + 1

                        Else

                            shXL.Cells(activerow, activecol) = "0.00"
                            activecol = activecol + 1

                        End If
                    End If

                    If colorfalse = 0 Then
                        If DataGridView1ALLNOBATCH.Rows(i).Cells(j).Value <> Nothing Then

                            shXL.Cells(activerow, activecol) = DataGridView1ALLNOBATCH.Rows(i).Cells(j).Value.ToString
                            activecol = activecol + 1

                        Else

                            shXL.Cells(activerow, activecol) = "0.00"
                            activecol = activecol + 1

                        End If
                    End If

                Next

                activecol = 1
                activerow = activerow + 1

            Next

            'now save the workbook and exit Excel  
            wbXl.SaveAs(System.Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\Stock_Report" & ".xlsx")

            ' The message is reached only if SaveAs did not throw. The file is Stock_Report.xlsx
            ' on the current user's desktop.
            MessageBox.Show("Export Successful")

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Quit runs on success and on failure alike, so the Excel instance started above does
            ' not stay open. The references are then cleared.
            appXL.Quit()
            wbXl = Nothing
            appXL = Nothing
        End Try

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' As an owned form, softwaresetup is minimized and closed together with this form and
        ' stays in front of it.
        AddOwnedForm(softwaresetup)
        softwaresetup.Show()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' productnameentry is likewise owned by this form, so it is minimized and closed with it.
        AddOwnedForm(productnameentry)
        productnameentry.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

End Class
