' Searches credit note entries by mobile number, account name or address and lists them in
' DataGridView1registrationrpt with a running net total. Moving through that grid loads the
' selected entry's item lines, Button6 opens salewhosalepos in delete-only mode filled from the
' selected entry, and Button4 exports the grid to an Excel workbook on the desktop. All handlers
' share the same cnt connection and the same cmd and reader fields, so each reader is closed
' before the next query on that connection runs. The grid's column order set by Button7 (entry
' number at index 4, invoice number at index 1) is what the detail, open and export handlers read
' back.
Imports System.Data.OleDb
Imports Microsoft.Office.Interop
Partial Public Class pointofcreditnoteupdate
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Its text ("MOB", "NAME" or "ADDRESS") picks the column Button7 filters on, and "MOB" also
    ''' turns on digit-only typing in txtsearchname.
    ''' </summary>
    Friend WithEvents cmbsearchtype As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' The value typed here is passed unchanged as the query parameter, so matching is on the whole
    ''' field value.
    ''' </summary>
    Friend WithEvents txtsearchname As System.Windows.Forms.TextBox

    Private Sub Button1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button1.KeyDown

    End Sub

    ''' <summary>
    ''' Enter moves on to the end date; Escape jumps back to TextBox1.
    ''' </summary>
    Private Sub DateTimePicker1start_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1start.KeyDown
        If e.KeyCode = Keys.Enter Then
            DateTimePicker1end.Select()
        End If
        If e.KeyCode = Keys.Escape Then
            TextBox1.Select()
        End If
    End Sub

    Private Sub DateTimePicker1start_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1start.ValueChanged


    End Sub

    ''' <summary>
    ''' Enter moves focus to Button2; Escape sends it to the report grid.
    ''' </summary>
    Private Sub DateTimePicker1end_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1end.KeyDown
        If e.KeyCode = Keys.Enter Then
            Button2.Select()
        End If
        If e.KeyCode = Keys.Escape Then
            DataGridView1registrationrpt.Select()
        End If

    End Sub

    Private Sub DateTimePicker1end_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1end.ValueChanged

    End Sub

    ''' <summary>
    ''' Writes the grid to a new workbook, one sheet row per grid row after a header row. When any
    ''' cell in grid row 0 has an orange back colour, only the orange-marked columns are exported;
    ''' otherwise every column is. For example, with five columns where columns 1 and 3 are orange
    ''' in row 0, sheet columns A and B get the headers and values of grid columns 1 and 3. If the
    ''' grid has no rows, Rows(0) raises and the Catch shows the message.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        'define a new Excel application
        Dim excelApp As Excel._Application = New Excel.Application
        ' Type.Missing takes Excel's default new workbook; its active sheet becomes the export
        ' sheet.
        Dim workbook As Excel._Workbook = excelApp.Workbooks.Add([Type].Missing)
        Dim worksheet As Excel._Worksheet = Nothing

        Try
            'define the new worksheet
            worksheet = workbook.ActiveSheet
            'naming of worksheeet
            worksheet.Name = "ExportedFromDatGrid"
            'Initialize counters
            Dim MyRow As Int32 = 1
            Dim MyColumn As Int32 = 1
            ' Ends as 1 if any column is orange-marked in row 0, and 0 if none is. This makes the
            ' two branches below mutually exclusive, so no column is written twice.
            Dim counter As Int32 = 0

            'add header
            'datagrid header row has backcolor Orange
            'cell for backcolor
            'if datagrid row has back color orange then
            For v As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1

                ' Only the style of the first grid row decides which columns count as marked.
                If DataGridView1registrationrpt.Rows(0).Cells(v).Style.BackColor = Color.Orange Then

                    counter = 1
                End If

            Next
            For h As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1

                If DataGridView1registrationrpt.Rows(0).Cells(h).Style.BackColor = Color.Orange Then
                    ' MyRow is still 1 throughout this loop, so every selected header lands in
                    ' sheet row 1.
                    If MyRow = 1 Then
                        worksheet.Cells(MyRow, MyColumn) = DataGridView1registrationrpt.Columns.Item(h).HeaderText
                    End If
                    'increament for columns
                    MyColumn += 1


                End If


                If counter = 0 Then
                    If MyRow = 1 Then
                        worksheet.Cells(MyRow, MyColumn) = DataGridView1registrationrpt.Columns.Item(h).HeaderText
                    End If
                    'increament
                    MyColumn += 1

                End If
            Next

            'add rows
            MyColumn = 1
            ' Data starts at sheet row 2, directly under the headers.
            MyRow += 1
            For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1

                For j As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1

                    'check if cell in 1st row has backcolor orange
                    If DataGridView1registrationrpt.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                        ' An empty cell is written as the text "0.00". MyColumn advances either
                        ' way, so later values stay under the right header.
                        If DataGridView1registrationrpt.Rows(i).Cells(j).Value <> Nothing Then

                            worksheet.Cells(MyRow, MyColumn) = DataGridView1registrationrpt.Rows(i).Cells(j).Value.ToString()
                            MyColumn += 1

                        Else
                            worksheet.Cells(MyRow, MyColumn) = ("0.00")
                            MyColumn += 1

                        End If

                    End If

                    If counter = 0 Then
                        If DataGridView1registrationrpt.Rows(i).Cells(j).Value <> Nothing Then

                            worksheet.Cells(MyRow, MyColumn) = DataGridView1registrationrpt.Rows(i).Cells(j).Value.ToString()
                            MyColumn += 1

                        Else
                            worksheet.Cells(MyRow, MyColumn) = ("0.00")
                            MyColumn += 1

                        End If
                    End If


                Next


                ' Each grid row restarts at sheet column 1 on the next sheet row.
                MyColumn = 1
                MyRow += 1
            Next

            'Save to desktop
            workbook.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\" & "POS_REPORT" & ".xlsx")

            ' Reached only if SaveAs succeeded; the fixed name POS_REPORT.xlsx is used for every
            ' export.
            MessageBox.Show("Export Successfull-> " & "POS REPORT")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Runs after success or failure so the Excel process started above is told to quit.
            excelApp.Quit()
            workbook = Nothing
            excelApp = Nothing
        End Try
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Repaints rows, grey with white text where any of the first five cells is selected and white
    ''' with black text otherwise, then reloads DataGridView1itemdetails for the current row. The
    ''' sale quantity and free quantity are joined into one cell, for example 5 and 1 become "5+1".
    ''' </summary>
    Private Sub DataGridView1registrationrpt_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyUp
        For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1

            If DataGridView1registrationrpt.Rows(i).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected = True Then

                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray

                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White
            Else

                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White

                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next


        DataGridView1itemdetails.Show()
        ' The details grid is cleared before the null check, so with no current row it is left
        ' empty.
        DataGridView1itemdetails.Rows.Clear()
        If DataGridView1registrationrpt.CurrentRow Is Nothing Then Exit Sub

        cmd = New OleDbCommand("select productname,batchno,mrprate,purrate,saleqty,salefree,disper1 from salewhosaledetail  where entryno=?", cnt)
        ' Cell 4 holds entryno, as placed there by Button7.
        cmd.Parameters.AddWithValue("?", DataGridView1registrationrpt.CurrentRow.Cells(4).Value)

        reader = cmd.ExecuteReader
        Do While reader.Read
            DataGridView1itemdetails.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4) & "+" & reader(5), reader(6))
        Loop
        reader.Close()

    End Sub

    ''' <summary>
    ''' Shows salewhosalepos as a form owned by this one, with save and update hidden and delete
    ''' shown, and its sale grid locked. It then fills the form's lines from salewhosaledetail and
    ''' its header fields from saleentrywho for the selected entry.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Me.AddOwnedForm(salewhosalepos)
        salewhosalepos.Show()
        salewhosalepos.btnsave.Hide()
        salewhosalepos.btnupdate.Hide()
        salewhosalepos.btndel.Show()
        salewhosalepos.DataGridView1sale.Enabled = False

        Try

            salewhosalepos.DataGridView1sale.Rows.Clear()

            ' Val turns the cell into a number before it is joined into the SQL. A value with no
            ' leading digits becomes 0.
            cmd = New OleDbCommand("select productname,batchno,mrprate,purrate,saleqty,disper1,disamt1,gstper,amount,totaldis,onamt,gstamt,netamt,itemnotes,salefree from salewhosaledetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                salewhosalepos.DataGridView1sale.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12), reader(13), reader(14))

            End While
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try

            Dim ds As New DataSet
            ' The header fields below are read by column position, so they depend on the column
            ' order of saleentrywho.
            Dim query As String = "select * from saleentrywho where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & ""
            Dim adp As New OleDbDataAdapter(query, cnt)
            Dim builder As New OleDbCommandBuilder(adp)
            ' If no header row matches, Rows(0) raises, and the Catch hides btndel so the form
            ' cannot delete an entry whose header did not load.
            adp.Fill(ds, "saleentrywho")
            salewhosalepos.txtentryno.Text = ds.Tables(0).Rows(0).Item(0)
            ' The invoice number comes from grid cell 1 (invno), not from the loaded header row.
            salewhosalepos.txtinvno.Text = DataGridView1registrationrpt.CurrentRow.Cells(1).Value
            salewhosalepos.txtseries.Text = ds.Tables(0).Rows(0).Item(2)
            salewhosalepos.DateTimePicker3entry.Text = ds.Tables(0).Rows(0).Item(3)
            salewhosalepos.txttime.Text = ds.Tables(0).Rows(0).Item(4)
            salewhosalepos.txtname.Text = ds.Tables(0).Rows(0).Item(5)
            salewhosalepos.txtaddress1.Text = ds.Tables(0).Rows(0).Item(6)
            salewhosalepos.txtaddress2.Text = ds.Tables(0).Rows(0).Item(7)
            salewhosalepos.txtmobileno.Text = ds.Tables(0).Rows(0).Item(8)
            salewhosalepos.txtamountfooter.Text = ds.Tables(0).Rows(0).Item(11)
            salewhosalepos.txtdisfooter.Text = ds.Tables(0).Rows(0).Item(12)
            salewhosalepos.txttaxamtfooter.Text = ds.Tables(0).Rows(0).Item(13)
            salewhosalepos.txtaddless.Text = ds.Tables(0).Rows(0).Item(14)
            salewhosalepos.txtrounded.Text = ds.Tables(0).Rows(0).Item(18)
            salewhosalepos.txtnetamt.Text = ds.Tables(0).Rows(0).Item(19)
            reader.Close()
        Catch ex As Exception
            salewhosalepos.btndel.Hide()
            MsgBox(ex.Message)
        End Try

        ' Only these listed spellings of a cash or counter party switch the labels to the Party
        ' Name and Address layout; any other name shows only the Address label.
        If salewhosalepos.txtname.Text = "Cash Sale" Or salewhosalepos.txtname.Text = "Counter Sale" Or salewhosalepos.txtname.Text = "counter sale" Or salewhosalepos.txtname.Text = "CASH SALE" Or salewhosalepos.txtname.Text = "COUNTER SALE" Then
            salewhosalepos.Label11.Text = "Party Name"
            salewhosalepos.Label62.Show()
            salewhosalepos.Label62.Text = "Address"
        Else
            salewhosalepos.Label62.Hide()
            salewhosalepos.Label11.Text = "Address"

        End If


    End Sub


    ''' <summary>
    ''' Clears the grid and the total, then runs the query matching cmbsearchtype, newest entry
    ''' first. Each row adds its netamt to txtnetamt, rounded to two places, for example 120.50 then
    ''' 79.25 gives 199.75. If the search type is none of the three, the grid stays empty and the
    ''' total stays 0.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

        Try
            DataGridView2accountname.Hide()
            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()

            If cmbsearchtype.Text = "MOB" Then
                'invoice date ,,invoice no,..net amt,,account name
                cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno,mobileno,address1,address2,0,invmode,0,0,0 from creditnoteentry where mobileno=? order by entryno desc", cnt)
                cmd.Parameters.AddWithValue("?", txtsearchname.Text)

                reader = cmd.ExecuteReader
                Do While reader.Read
                    ' Grid index 0 is invdate, 1 invno, 2 netamt, 3 accountname, 4 entryno, 5
                    ' mobileno and 6 the merged address. The other handlers read cells 1 and 4 by
                    ' these positions.
                    DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6) & " , " & reader(7), reader(8), reader(9), reader(10), reader(11), reader(12))
                    txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader(2), 2)
                Loop
                reader.Close()
            End If

            If cmbsearchtype.Text = "NAME" Then
                'invoice date ,,invoice no,..net amt,,account name
                cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno,mobileno,address1,address2,0 from creditnoteentry where accountname=? order by entryno desc", cnt)
                cmd.Parameters.AddWithValue("?", txtsearchname.Text)

                reader = cmd.ExecuteReader
                Do While reader.Read
                    ' Only eight cells are filled here, so the later grid columns stay empty for
                    ' NAME and ADDRESS searches.
                    DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6) & " , " & reader(7), reader(8))
                    txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader(2), 2)
                Loop
                reader.Close()
            End If

            If cmbsearchtype.Text = "ADDRESS" Then
                'invoice date ,,invoice no,..net amt,,account name
                cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno,mobileno,address1,address2,0 from creditnoteentry where address1=? order by entryno desc", cnt)
                cmd.Parameters.AddWithValue("?", txtsearchname.Text)

                reader = cmd.ExecuteReader
                Do While reader.Read
                    DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6) & " , " & reader(7), reader(8))
                    txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader(2), 2)
                Loop
                reader.Close()
            End If


        Catch ex As Exception
            ' A reader left open by an exception would block later commands on the shared
            ' connection, so it is closed before the message is shown.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)

        End Try


        ' Applies the same selection colouring as the KeyUp handler to the freshly loaded rows.
        For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1

            If DataGridView1registrationrpt.Rows(i).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected = True Then

                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray

                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White
            Else

                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White

                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
        ' Both are called only after the grid and txtnetamt hold the new results.
        paymentdetailstotal()
        invmodeamtshow()
        ' Focusing the grid lets arrow keys raise KeyUp straight away, which loads item details.
        DataGridView1registrationrpt.Select()
    End Sub

    Private Sub txtsearchname_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtsearchname.KeyDown
        If e.KeyCode = Keys.Down Then
            ' Down arrow hands focus to the account name grid.
            DataGridView2accountname.Select()
        End If
    End Sub

    ''' <summary>
    ''' In "MOB" mode, only digits (codes 48 to 57), backspace (8) and a single period (46) are let
    ''' through; setting Handled drops any other key. For example, typing "98a" keeps "98", and a
    ''' second "." is refused because the text already contains one. Other search types accept any
    ''' key.
    ''' </summary>
    Private Sub txtsearchname_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtsearchname.KeyPress
        If cmbsearchtype.Text = "MOB" Then

            If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then
                'numbers between 0 t0 9
            ElseIf Not Asc(e.KeyChar) = 8 And Not Asc(e.KeyChar) = 46 Then
                e.Handled = True
            End If

            If Asc(e.KeyChar) = 46 And txtsearchname.Text.Contains(".") Then
                e.Handled = True
            End If
        Else

        End If
    End Sub


End Class
