' Runs a stock grid form's export and keyboard shortcuts. Button4_Click copies
' DataGridView1itemsale into a new Excel workbook, which is saved to the desktop. The grid's click
' and key handlers call iteminfodetals or open the producthistory and productnameentry forms.
' Pressing F4 fills productnameentry from the productname and stockentry tables for the item in
' the current row's first cell. Those queries go through the shared cnt connection and the cmd and
' reader members.
Imports System.Data.OleDb
Partial Public Class stockvaluebatchwise
    Inherits System.Windows.Forms.Form

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


        ' The Excel instance is created before the Try, so Finally can always call Quit on it,
        ' even when the export fails.
        Dim xlExp As New Microsoft.Office.Interop.Excel.Application
        Dim xlWb As Microsoft.Office.Interop.Excel.Workbook = xlExp.Workbooks.Add(Type.Missing)
        Dim oSheet As Microsoft.Office.Interop.Excel.Worksheet = Nothing

        Try
            oSheet = xlWb.ActiveSheet()
            oSheet.Name = "ExportedFromDatGrid"
            Dim row As Integer = 1
            Dim col As Integer = 1

            ' hk becomes 1 when any cell in the first data row has an orange background. In that
            ' case only orange columns are exported; otherwise every column is. For example, with
            ' five columns where columns 1 and 3 are orange, the sheet gets two columns, A and B,
            ' holding columns 1 and 3.
            Dim hk As Integer = 0
            For c As Integer = 0 To DataGridView1itemsale.Columns.Count - 1
                ' The first row decides the selection for the whole export. With an empty grid,
                ' Rows(0) throws, and the Catch shows the message.
                If DataGridView1itemsale.Rows(0).Cells(c).Style.BackColor = Color.Orange Then hk = 1
            Next


            For co As Integer = 0 To DataGridView1itemsale.Columns.Count - 1
                ' The orange branch and the hk = 0 branch never both run for one column, because
                ' any orange cell sets hk to 1. So col advances at most once per grid column.
                If DataGridView1itemsale.Rows(0).Cells(co).Style.BackColor = Color.Orange Then
                    If row = 1 Then oSheet.Cells(row, col) = DataGridView1itemsale.Columns(co).HeaderText
                    col += 1
                End If

                If hk = 0 Then
                    If row = 1 Then oSheet.Cells(row, col) = DataGridView1itemsale.Columns(co).HeaderText
                    col += 1
                End If
            Next
            ' Data starts on sheet row 2, under the headers, with the same column selection as the
            ' header pass.
            col = 1
            row += 1

            For rows As Integer = 0 To DataGridView1itemsale.Rows.Count - 1
                For cols As Integer = 0 To DataGridView1itemsale.Columns.Count - 1
                    If DataGridView1itemsale.Rows(0).Cells(cols).Style.BackColor = Color.Orange Then
                        ' Empty cells are written as the text "0.00", so every exported row fills
                        ' the same number of sheet columns.
                        If DataGridView1itemsale.Rows(rows).Cells(cols).Value <> Nothing Then
                            oSheet.Cells(row, col) = DataGridView1itemsale.Rows(rows).Cells(cols).Value.ToString
                            col += 1
                        Else
                            oSheet.Cells(row, col) = "0.00"
                            col += 1
                        End If

                    End If

                    If hk = 0 Then
                        If DataGridView1itemsale.Rows(rows).Cells(cols).Value <> Nothing Then
                            oSheet.Cells(row, col) = DataGridView1itemsale.Rows(rows).Cells(cols).Value.ToString
                            col += 1
                        Else
                            oSheet.Cells(row, col) = "0.00"
                            col += 1
                        End If
                    End If
                Next
                ' col resets for each grid row, so every row starts again in sheet column A.
                col = 1
                row += 1
            Next

            ' With alerts off, SaveAs overwrites an existing Stock_Report.xlsx on the desktop
            ' without asking.
            xlExp.DisplayAlerts = False
            xlWb.SaveAs((Environment.GetFolderPath(Environment.SpecialFolder.Desktop) + "\Stock_Report.xlsx"), System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value, Microsoft.Office.Interop.Excel.XlSaveAsAccessMode.xlNoChange, System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value)

            MessageBox.Show("Export Successful")

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Quitting in Finally closes the Excel process whether or not the save succeeded. The
            ' three references are then cleared.
            xlExp.Quit()
            oSheet = Nothing
            xlWb = Nothing
            xlExp = Nothing
        End Try
    End Sub


    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub DataGridView1itemsale_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1itemsale.CellClick


        ' iteminfodetals runs only when the grid has rows, so clicking an empty grid does nothing.
        If DataGridView1itemsale.Rows.Count > 0 Then
            iteminfodetals()
        End If

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1itemsale.CellContentClick

    End Sub

    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1itemsale.KeyDown
        If e.KeyCode = Keys.ShiftKey Then

            GroupBox2.Show()
            iteminfodetals()

        ElseIf e.KeyCode = Keys.Escape Then

            Me.Close()

        ElseIf e.KeyCode = Keys.F2 Then

            ' F2 opens the history form with the current row's first cell as the product name and
            ' accountwork's start date. A null CurrentRow here would throw, and no handler catches
            ' it.
            Me.AddOwnedForm(producthistory)
            producthistory.Show()
            producthistory.txtname.Text = DataGridView1itemsale.CurrentRow.Cells(0).Value
            producthistory.DATETIMEPIKERreg.Text = accountwork.DateTimePicker1start.Text
        ElseIf e.KeyCode = Keys.F3 Then
            ' F3 opens the product entry form without loading any data. F4, below, opens the same
            ' form and then fills it for editing.
            Me.AddOwnedForm(productnameentry)
            productnameentry.Show()
        ElseIf e.KeyCode = Keys.F4 Then

            Me.AddOwnedForm(productnameentry)
            productnameentry.Show()

            Try

                ' These control changes put productnameentry into edit mode, with the
                ' pack-to-loose field enabled.
                productnameentry.Button1.Show()
                productnameentry.Button3.Show()
                productnameentry.Button7.Hide()
                productnameentry.lblconvtpackretail.Show()
                productnameentry.txtpack2loose.Show()
                productnameentry.txtpack2loose.Enabled = True


                Dim ds As New DataSet
                Dim s As String
                s = "select * from productname where productname=?"
                Dim da As New OleDbDataAdapter(s, cnt)
                ' The product is looked up by the name in the current row's first cell, and the
                ' query's ? placeholder is filled positionally.
                da.SelectCommand.Parameters.AddWithValue("?", Convert.ToString(DataGridView1itemsale.CurrentRow.Cells(0).Value))
                Dim obj As New OleDb.OleDbCommandBuilder(da)
                da.Fill(ds, "productname")
                ' Fields are read by column position 0 to 18 of the productname row, so they
                ' depend on the table's column order. If no row matches, Rows(0) throws, and Exit
                ' Sub skips the batch load and the UPDATE label.
                productnameentry.txtserialno.Text = ds.Tables(0).Rows(0).Item(0)
                productnameentry.cmbgroup.Text = ds.Tables(0).Rows(0).Item(1)
                productnameentry.cmbproductname.Text = ds.Tables(0).Rows(0).Item(2)
                productnameentry.txtproductnamedit.Text = ds.Tables(0).Rows(0).Item(2)
                productnameentry.txtcompanyname.Text = ds.Tables(0).Rows(0).Item(3)
                productnameentry.txtmfg.Text = ds.Tables(0).Rows(0).Item(4)
                productnameentry.cmbunit.Text = ds.Tables(0).Rows(0).Item(5)
                productnameentry.txtpack1.Text = ds.Tables(0).Rows(0).Item(6)
                productnameentry.txtpack2loose.Text = ds.Tables(0).Rows(0).Item(7)
                ' The pack value is stored a second time in txtoldpack, which keeps the loaded
                ' value beside the editable one.
                productnameentry.txtoldpack.Text = ds.Tables(0).Rows(0).Item(7)
                productnameentry.txthsncode.Text = ds.Tables(0).Rows(0).Item(8)
                productnameentry.cmbpurtax.Text = ds.Tables(0).Rows(0).Item(9)
                productnameentry.cmbsaletax.Text = ds.Tables(0).Rows(0).Item(10)
                productnameentry.cmbmedicine.Text = ds.Tables(0).Rows(0).Item(11)
                productnameentry.cmbdays.Text = ds.Tables(0).Rows(0).Item(12)
                productnameentry.cmbtime.Text = ds.Tables(0).Rows(0).Item(13)
                productnameentry.cnbdose.Text = ds.Tables(0).Rows(0).Item(14)
                productnameentry.txtbarcodeno.Text = ds.Tables(0).Rows(0).Item(15)
                productnameentry.txtboxqty.Text = ds.Tables(0).Rows(0).Item(16)
                productnameentry.txtcomposition.Text = ds.Tables(0).Rows(0).Item(17)
                productnameentry.txtminqty.Text = ds.Tables(0).Rows(0).Item(18)

            Catch ex As Exception

                MsgBox(ex.Message)
                Exit Sub
            End Try


            Try

                productnameentry.CheckBox3.Checked = True
                productnameentry.CheckBox3.Enabled = True
                productnameentry.GroupBox4.Show()
                ' The opening grid is cleared first, so repeated F4 presses don't pile up batches.
                ' Its rows come from the name just loaded into txtproductnamedit.
                productnameentry.DataGridView1opening.Rows.Clear()
                cmd = New OleDbCommand("select batchno,oppqty,opploose,mrprate,salerate,traderate,purrate,expirydate from stockentry where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", productnameentry.txtproductnamedit.Text)

                ' ExecuteReader needs cnt to be open. Each stockentry row becomes one grid row, in
                ' the selected column order.
                reader = cmd.ExecuteReader()
                While reader.Read()
                    productnameentry.DataGridView1opening.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7))
                End While
                reader.Close()
            Catch ex As Exception

                MsgBox(ex.Message)
            End Try

            ' This query only checks whether any stockentry row exists for the item. It is not
            ' inside a Try, so an error here is not caught.
            cmd = New OleDbCommand("select productname from stockentry where productname=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1itemsale.CurrentRow.Cells(0).Value))

            reader = cmd.ExecuteReader()
            While reader.Read()

                ' If at least one stock entry exists, box quantity editing is disabled. The loop
                ' does the same thing for every matching row.
                productnameentry.txtboxqty.Enabled = False


            End While
            reader.Close()
            ' The label marks the entry form as updating an existing product rather than adding a
            ' new one.
            productnameentry.lblproductutentrytype.Text = "UPDATE.PRODUCT"
        End If
    End Sub

End Class
