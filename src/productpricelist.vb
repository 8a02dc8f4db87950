' Builds a product price list in a grid, filtered to all products, one company or one product
' group, and lets the user export it to Excel, open a product for editing, or delete it. Load
' fills the company and group combo boxes and hides the grid controls. Button3 fills the grid and
' replaces the filter group box with it, and Escape in the grid switches back. Every handler
' shares the cnt connection and the cmd and reader variables, and no handler opens cnt, so it must
' already be open. Each reader is closed before the next command runs.
Imports System.Data.OleDb
Public Class productpricelist

    Private Sub DataGridView1testbooking_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1testbooking.CellContentClick

    End Sub

    Private Sub itempricelist_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The grid, its labels and its buttons stay hidden until Button3 builds a list.
        Label5.Hide()
        DataGridView1testbooking.Hide()
        Label1.Hide()
        TextBox1.Hide()
        Label18.Hide()
        Button5.Hide()
        Button6.Hide()
        Button1.Hide()


        ' reader(1) takes the second column of productgroup by position, so the group combo
        ' depends on that table's column order under select *.
        cmd = New OleDbCommand("select * from productgroup", cnt)
        reader = cmd.ExecuteReader
        While reader.Read = True
            cmbgroupwise.Items.Add(reader(1))
        End While
        reader.Close()

        ' Only accounts in this exact account group are offered as companies, and the company
        ' filter later matches on this name.
        cmd = New OleDbCommand("select accname from accountnameentry where accgroup='COMPANY-SUNDRY CRE'", cnt)
        reader = cmd.ExecuteReader
        While reader.Read = True
            cmbcompanyname.Items.Add(reader(0))
        End While
        reader.Close()

    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Label5.Show()
        DataGridView1testbooking.Show()
        Label1.Show()
        TextBox1.Show()
        Label18.Show()
        Button5.Show()
        Button6.Show()
        Button1.Show()
        ' This option fills the grid only when ComboBox2 reads exactly "ALL". Otherwise the
        ' controls shown above display whatever rows the grid already held, and GroupBox2 stays
        ' visible.
        If RadioButton1.Checked = True Then
            If ComboBox2.Text = "ALL" Then
                Try
                    DataGridView1testbooking.Rows.Clear()
                    ' The four literal zeros pad each row to seven cells to match the grid's
                    ' columns. Cells 3 to 5 are overwritten with rates below, and cell 6 keeps its
                    ' 0.
                    cmd = New OleDbCommand("select productname,companyname,groupname,0,0,0,0 from productname order by groupname asc", cnt)
                    reader = cmd.ExecuteReader()
                    Do While reader.Read() = True
                        DataGridView1testbooking.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6))
                    Loop
                    reader.Close()
                    Dim i As Integer
                    ' One rate query runs per grid row. If a product has several stockentry rows,
                    ' each read overwrites the cells, so the last row returned wins. For rows
                    ' returned with sale rates 10 then 12, the cell shows 12. With no stock rows,
                    ' the zero placeholders remain.
                    For i = 0 To DataGridView1testbooking.Rows.Count - 1 Step +1
                        cmd = New OleDbCommand("select salerate,mrprate,purrate from stockentry where productname=?", cnt)
                        ' Convert.ToString turns an empty cell into an empty string, so the
                        ' parameter is never Nothing.
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1testbooking.Rows(i).Cells(0).Value))
                        reader = cmd.ExecuteReader
                        Do While reader.Read = True
                            DataGridView1testbooking.Rows(i).Cells(3).Value = reader(0)
                            DataGridView1testbooking.Rows(i).Cells(4).Value = reader(1)
                            DataGridView1testbooking.Rows(i).Cells(5).Value = reader(2)
                        Loop
                        reader.Close()
                    Next
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
                ' The filter box is hidden even when the try block failed, so Escape is the way
                ' back.
                GroupBox2.Hide()
            End If
        End If

        If RadioButton2comp.Checked = True Then
            Try
                DataGridView1testbooking.Rows.Clear()
                ' Only products whose companyname equals the combo text exactly are listed.
                cmd = New OleDbCommand("select productname,companyname,groupname,0,0,0,0 from productname where companyname=? order by groupname asc", cnt)
                cmd.Parameters.AddWithValue("?", cmbcompanyname.Text)
                reader = cmd.ExecuteReader()
                Do While reader.Read() = True
                    DataGridView1testbooking.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6))
                Loop
                reader.Close()
                Dim i As Integer
                ' The same per-row rate fill as in the all-products branch, with the same
                ' last-row-wins result.
                For i = 0 To DataGridView1testbooking.Rows.Count - 1 Step +1
                    cmd = New OleDbCommand("select salerate,mrprate,purrate from stockentry where productname=?", cnt)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1testbooking.Rows(i).Cells(0).Value))
                    reader = cmd.ExecuteReader
                    Do While reader.Read = True
                        DataGridView1testbooking.Rows(i).Cells(3).Value = reader(0)
                        DataGridView1testbooking.Rows(i).Cells(4).Value = reader(1)
                        DataGridView1testbooking.Rows(i).Cells(5).Value = reader(2)
                    Loop
                    reader.Close()
                Next

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            GroupBox2.Hide()
        End If

        If RadioButton3.Checked = True Then
            Try
                DataGridView1testbooking.Rows.Clear()
                ' Only products whose groupname equals the group combo text are listed.
                cmd = New OleDbCommand("select productname,companyname,groupname,0,0,0,0 from productname where groupname=? order by groupname asc", cnt)
                cmd.Parameters.AddWithValue("?", cmbgroupwise.Text)
                reader = cmd.ExecuteReader()
                Do While reader.Read() = True
                    DataGridView1testbooking.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6))
                Loop
                reader.Close()
                Dim i As Integer
                ' The same per-row rate fill as in the other two branches.
                For i = 0 To DataGridView1testbooking.Rows.Count - 1 Step +1
                    cmd = New OleDbCommand("select salerate,mrprate,purrate from stockentry where productname=?", cnt)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1testbooking.Rows(i).Cells(0).Value))
                    reader = cmd.ExecuteReader
                    Do While reader.Read = True
                        DataGridView1testbooking.Rows(i).Cells(3).Value = reader(0)
                        DataGridView1testbooking.Rows(i).Cells(4).Value = reader(1)
                        DataGridView1testbooking.Rows(i).Cells(5).Value = reader(2)
                    Loop
                    reader.Close()
                Next

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            GroupBox2.Hide()
        End If


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Starts a new Excel instance through COM interop. The Finally block quits it whether or
        ' not the export succeeds.
        Dim _excel As Microsoft.Office.Interop.Excel._Application = New Microsoft.Office.Interop.Excel.Application()
        Dim _workbook As Microsoft.Office.Interop.Excel._Workbook = _excel.Workbooks.Add(Type.Missing)
        Dim _worksheet As Microsoft.Office.Interop.Excel._Worksheet = Nothing
        Try
            _worksheet = _workbook.ActiveSheet

            _worksheet.Name = "ExportedFromDatGrid"

            Dim i As Integer = 1
            Dim j As Integer
            Dim k As Integer
            Dim l As Integer

            Dim a As Integer = 1
            Dim icount As Integer = 0
            Dim ss As Integer


            ' The first grid row acts as a marker row. If any of its cells has an orange
            ' background, icount becomes 1 and only orange-marked columns are exported. Otherwise
            ' every column is exported. An empty grid makes Rows(0) throw, and the catch shows the
            ' message.
            For ss = 0 To DataGridView1testbooking.Columns.Count - 1
                If DataGridView1testbooking.Rows(0).Cells(ss).Style.BackColor = Color.Orange Then
                    icount = 1
                End If
            Next

            ' Excel rows and columns are 1-based. `a` is the next free worksheet column and i is
            ' the worksheet row. For example, if grid columns 0 and 2 are orange, their headers
            ' land in columns A and B.
            For j = 0 To DataGridView1testbooking.Columns.Count - 1
                If DataGridView1testbooking.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                    If i = 1 Then
                        _worksheet.Cells(i, a) = DataGridView1testbooking.Columns(j).HeaderText
                    End If
                    a = a + 1
                End If

                If icount = 0 Then
                    If i = 1 Then
                        _worksheet.Cells(i, a) = DataGridView1testbooking.Columns(j).HeaderText
                    End If
                    a = a + 1
                End If

            Next

            ' Data starts on worksheet row 2, so grid row k is written to worksheet row k + 2.
            a = 1
            i = i + 1

            For k = 0 To DataGridView1testbooking.Rows.Count - 1
                For l = 0 To DataGridView1testbooking.Columns.Count - 1
                    ' Orange is tested on row 0 rather than row k, so each column's colour in the
                    ' first row decides which columns are exported for every row.
                    If DataGridView1testbooking.Rows(0).Cells(l).Style.BackColor = Color.Orange Then
                        ' Null, DBNull and other empty values are written as the text "0.00". All
                        ' other values are written as strings through ToString.
                        If Not IsDBNull(DataGridView1testbooking.Rows(k).Cells(l).Value) AndAlso DataGridView1testbooking.Rows(k).Cells(l).Value <> Nothing Then
                            _worksheet.Cells(i, a) = DataGridView1testbooking.Rows(k).Cells(l).Value.ToString
                            a = a + 1
                        Else
                            _worksheet.Cells(i, a) = "0.00"
                            a = a + 1
                        End If
                    End If

                    If icount = 0 Then
                        If Not IsDBNull(DataGridView1testbooking.Rows(k).Cells(l).Value) AndAlso DataGridView1testbooking.Rows(k).Cells(l).Value <> Nothing Then
                            _worksheet.Cells(i, a) = DataGridView1testbooking.Rows(k).Cells(l).Value.ToString
                            a = a + 1
                        Else
                            _worksheet.Cells(i, a) = "0.00"
                            a = a + 1
                        End If
                    End If
                Next
                ' `a` is reset so each grid row starts again at worksheet column 1.
                a = 1
                i = i + 1
            Next

            ' The workbook is always saved as Product_List.xlsx on the current user's desktop.
            _workbook.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\Product_List.xlsx")

            MessageBox.Show("Export Successfull")

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Quitting in Finally closes the Excel instance even after an error. The variables are
            ' then cleared.
            _excel.Quit()
            _workbook = Nothing
            _excel = Nothing
        End Try

    End Sub



    Private Sub DataGridView1testbooking_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1testbooking.KeyDown

        ' Escape reverses Button3: it hides the grid controls and shows the filter box again.
        If e.KeyCode = Keys.Escape Then
            Label5.Hide()
            DataGridView1testbooking.Hide()
            Label1.Hide()
            TextBox1.Hide()
            Label18.Hide()
            Button5.Hide()
            Button6.Hide()
            Button1.Hide()
            GroupBox2.Show()
        End If

        If e.KeyCode = Keys.F3 Then
            ' F3 shows the product entry form as a form owned by this one.
            Me.AddOwnedForm(productnameentry)
            productnameentry.Show()

        End If

        If e.KeyCode = Keys.F4 Then
            ' F4 loads the selected product into the product entry form for editing, but only
            ' after the user confirms.
            If MsgBox("DO YOU WANT TO PRODUCT UPDATE -------->", vbInformation + vbYesNo) = vbYes Then

                Try
                    Me.AddOwnedForm(productnameentry)
                    productnameentry.Show()
                    productnameentry.Button1.Show()
                    productnameentry.Button3.Show()
                    productnameentry.Button7.Hide()

                    Dim dr As New DataSet
                    Dim sqlstring As String = "select * from productname where productname=?"
                    Dim ad As OleDbDataAdapter
                    Dim update As OleDbCommandBuilder
                    ad = New OleDbDataAdapter(sqlstring, cnt)
                    ' The product is looked up by the name in the current grid row's first cell.
                    ad.SelectCommand.Parameters.AddWithValue("?", Convert.ToString(DataGridView1testbooking.CurrentRow.Cells(0).Value))
                    update = New OleDbCommandBuilder(ad)
                    ' If no productname row matches, Rows(0) throws and the catch shows the
                    ' message.
                    ad.Fill(dr, "productname")


                    ' Fields are copied by column position 0 to 14, so this mapping follows the
                    ' productname table's column order. Column 2 fills both the product name combo
                    ' and the edit text box. Column 7 fills both the loose-pack and old-pack
                    ' boxes.
                    productnameentry.txtserialno.Text = dr.Tables(0).Rows(0).Item(0)
                    productnameentry.cmbgroup.Text = dr.Tables(0).Rows(0).Item(1)
                    productnameentry.cmbproductname.Text = dr.Tables(0).Rows(0).Item(2)
                    productnameentry.txtproductnamedit.Text = dr.Tables(0).Rows(0).Item(2)
                    productnameentry.txtcompanyname.Text = dr.Tables(0).Rows(0).Item(3)
                    productnameentry.txtmfg.Text = dr.Tables(0).Rows(0).Item(4)
                    productnameentry.cmbunit.Text = dr.Tables(0).Rows(0).Item(5)
                    productnameentry.txtpack1.Text = dr.Tables(0).Rows(0).Item(6)
                    productnameentry.txtpack2loose.Text = dr.Tables(0).Rows(0).Item(7)
                    productnameentry.txtoldpack.Text = dr.Tables(0).Rows(0).Item(7)
                    productnameentry.txthsncode.Text = dr.Tables(0).Rows(0).Item(8)

                    productnameentry.cmbpurtax.Text = dr.Tables(0).Rows(0).Item(9)
                    productnameentry.cmbsaletax.Text = dr.Tables(0).Rows(0).Item(10)
                    productnameentry.cmbmedicine.Text = dr.Tables(0).Rows(0).Item(11)
                    productnameentry.cmbdays.Text = dr.Tables(0).Rows(0).Item(12)
                    productnameentry.cmbtime.Text = dr.Tables(0).Rows(0).Item(13)
                    productnameentry.cnbdose.Text = dr.Tables(0).Rows(0).Item(14)

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
                ' This second try block runs even when the first one failed. In that case it
                ' queries with whatever text txtproductnamedit already held.
                Try
                    productnameentry.CheckBox3.Checked = True
                    productnameentry.GroupBox4.Show()
                    productnameentry.DataGridView1opening.Rows.Clear()
                    ' Every stock batch of the product is loaded into the entry form's opening
                    ' grid, one grid row per stockentry row.
                    cmd = New OleDbCommand("select batchno,oppqty,opploose,mrprate,salerate,traderate,purrate,expirydate from stockentry where productname=?", cnt)
                    cmd.Parameters.AddWithValue("?", productnameentry.txtproductnamedit.Text)
                    reader = cmd.ExecuteReader()
                    Do While reader.Read() = True
                        productnameentry.DataGridView1opening.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7))
                    Loop
                    reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
            ' The entry type label is set whenever F4 is pressed, whether the user answered Yes or
            ' No.
            productnameentry.lblproductutentrytype.Text = "PRODUCT.UPDATE"
        End If

        ' Delete removes a product only when stockentry has no row with its name.
        If e.KeyCode = Keys.Delete Then
            cmd = New OleDbCommand("select productname from stockentry where productname=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1testbooking.CurrentRow.Cells(0).Value))
            reader = cmd.ExecuteReader
            While reader.Read = True
                ' StrComp with CompareMethod.Text compares without regard to case, so a stock row
                ' is found even when the stored name differs only in letter case.
                If StrComp(reader(0), DataGridView1testbooking.CurrentRow.Cells(0).Value, CompareMethod.Text) = 0 Then
                    MsgBox(" <- SORRY NO ITEM DELETE PLEASE 1ST DELETE STOCK. ->")
                    ' The reader is closed before Exit Sub so the shared reader is not left open
                    ' on cnt for the next command.
                    reader.Close()
                    Exit Sub
                End If
            End While
            reader.Close()


            If MsgBox("DO YOU WANT TO ITEM DELETE -------->", vbInformation + vbYesNo) = vbYes Then
                ' Every productname row with this name is deleted. Only the current grid row is
                ' then removed from the grid.
                cmd = New OleDbCommand("delete from productname where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1testbooking.CurrentRow.Cells(0).Value))
                cmd.ExecuteNonQuery()
                DataGridView1testbooking.Rows.Remove(DataGridView1testbooking.CurrentRow)
            End If
        End If



    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Closing the form ends the list. The grid contents are not saved anywhere.
        Me.Close()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click

    End Sub
End Class
