' Builds a bill-wise sales report per account and can export it to Excel. On load, the form fills
' a checklist with distinct values from the account table. Button1 turns the checked items into a
' parameterised IN filter. For each matching account it adds that account's invoices within the
' chosen date range to the grid, with subtotal and grand-total rows. Pressing Enter in the grid
' toggles an orange mark in the first row, which picks the columns Button4 writes to a workbook on
' the Desktop.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports Microsoft.Office.Interop
Public Class hqtbillwisecollection

    ''' <summary>
    ''' Fills the grid from two nested readers. The outer reader uses the class-level cmd and reader
    ''' over the cnt connection and lists accounts. For each account, a second command on its own
    ''' connection cnt4 reads the invoices, so both readers can be open at once.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        GroupBox1.Show()
        GroupBox2.Show()
        DataGridView1hqtbillwiseparty.Show()

        Dim cnt4 As OleDbConnection = Nothing
        Try
            Dim hqtname As String = ""
            Dim hqtvalues As New List(Of Object)
            Dim i As Integer
            ' Builds one "?" placeholder per checked item and keeps the item values in order, so
            ' they bind to the placeholders by position. For example, three checked items give
            ' "?,?,?" and three values. With nothing checked, the IN list stays empty.
            For i = 0 To chkstep2hqt.Items.Count - 1
                Dim j As CheckState
                j = chkstep2hqt.GetItemChecked(i)

                ' GetItemChecked returns a Boolean, so this test accepts either form once it is
                ' stored in j.
                If j = CheckState.Checked Or j = True Then
                    If hqtname = "" Then
                        hqtname = "?"
                    Else
                        hqtname = hqtname & "," & "?"
                    End If
                    hqtvalues.Add(chkstep2hqt.Items.Item(i))
                End If
            Next

            ' Clears earlier output so each click rebuilds the report from scratch; the running
            ' totals below also start again at zero.
            DataGridView1hqtbillwiseparty.Rows.Clear()
            Dim tmp As String = ""
            Dim c As Integer = 0
            Dim totalamt As Decimal = 0
            Dim totaldiscount As Decimal = 0
            Dim totaltaxamt As Decimal = 0
            Dim totalroundedoff As Decimal = 0
            Dim totalnetamt As Decimal = 0
            Dim gtot As Decimal = 0
            Dim gtotaldiscount As Decimal = 0
            Dim gtotaltaxamt As Decimal = 0
            Dim gtotalroundedoff As Decimal = 0
            Dim gtotalnetamt As Decimal = 0
            cnt4 = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\tortanix1.mdb;Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER")
            cnt4.Open()
            ' Jet OLE DB binds parameters by position, not by name, so every parameter is added
            ' under "?" in the same order as the placeholders.
            cmd = New OleDbCommand("select acc.hqtname,acc.accname from accountnameentry acc where acc.hqtname in(" & hqtname & ")", cnt)
            For Each hqtvalue As Object In hqtvalues
                cmd.Parameters.AddWithValue("?", hqtvalue)
            Next
            reader = cmd.ExecuteReader
            While reader.Read = True
                ' tmp keeps its initial empty value, so every account row with a non-empty first
                ' column starts a new block here.
                If tmp <> reader.Item(0) Then
                    c = c + 1
                    ' A block's Total row is written only when the next block starts, so the first
                    ' block (c = 1) has no earlier total to flush.
                    If c > 1 Then
                        Me.DataGridView1hqtbillwiseparty.Rows.Add("", "Total:", "", "", Math.Round(totalamt, 2), Val(totaldiscount), Val(totaltaxamt), Val(totalroundedoff), Val(totalnetamt))
                    End If

                    ' Adds the block just finished to the grand totals before the block totals are
                    ' reset. On the first pass the block totals are still zero, so nothing
                    ' changes.
                    gtot = gtot + Val(totalamt)
                    gtotaldiscount = gtotaldiscount + Val(totaldiscount)
                    gtotaltaxamt = gtotaltaxamt + Val(totaltaxamt)
                    gtotalroundedoff = gtotalroundedoff + Val(totalroundedoff)
                    gtotalnetamt = gtotalnetamt + Val(totalnetamt)

                    totalamt = 0
                    totaldiscount = 0
                    totaltaxamt = 0
                    totalroundedoff = 0
                    totalnetamt = 0

                    ' Adds the block header row (first and second columns of the account) and
                    ' colours it yellow. Count - 2 points at the just-added row when the grid
                    ' keeps a trailing new-row placeholder.
                    Me.DataGridView1hqtbillwiseparty.Rows.Add(reader.Item(0), reader.Item(1))
                    Me.DataGridView1hqtbillwiseparty.Rows.Item(Me.DataGridView1hqtbillwiseparty.Rows.Count - 2).DefaultCellStyle.BackColor = Color.Yellow
                    ' Dates go into the SQL as #MM-dd-yyyy# literals, month first, as Jet reads
                    ' them; the account name is bound as a parameter. The last column returns net
                    ' amount plus rounded amount.
                    cmd = New OleDbCommand("select sa.invno,sa.invdate,sa.totalamt,sa.totaldis,sa.totaltax,sa.roundedamt,sa.netamt+sa.roundedamt from saleentrywho sa where sa.invdate between #" & datefromsale.Value.ToString("MM-dd-yyyy") & "# and #" & datetosale.Value.ToString("MM-dd-yyyy") & "# and sa.accountname= ?", cnt4)
                    cmd.Parameters.AddWithValue("?", reader.Item(1))
                    Dim reader1 As OleDbDataReader

                    reader1 = cmd.ExecuteReader

                    While reader1.Read = True
                        ' Each invoice row leaves the first two columns blank and adds its five
                        ' amounts to the block totals through Val.
                        Me.DataGridView1hqtbillwiseparty.Rows.Add("", "", reader1.Item(0), reader1.Item(1), reader1.Item(2), reader1.Item(3), reader1.Item(4), reader1.Item(5), reader1.Item(6))
                        totalamt = totalamt + Val(reader1.Item(2))
                        totaldiscount = totaldiscount + Val(reader1.Item(3))
                        totaltaxamt = totaltaxamt + Val(reader1.Item(4))
                        totalroundedoff = totalroundedoff + Val(reader1.Item(5))
                        totalnetamt = totalnetamt + Val(reader1.Item(6))
                    End While
                    reader1.Close()
                    ' Copies the chosen date range into the two text boxes shown with the report.
                    For i = 0 To DataGridView1hqtbillwiseparty.Rows.Count - 1
                        txtfrom.Text = datefromsale.Text
                        txttosale.Text = datetosale.Text
                    Next
                End If
            End While
            reader.Close()
            groupinfosalehqtbillpaty.Hide()
            DataGridView1hqtbillwiseparty.Focus()
            cnt4.Close()
            ' Flushes the last block's total, which the loop never writes. The grand total then
            ' adds that last block to the sums gathered from the blocks before it.
            Me.DataGridView1hqtbillwiseparty.Rows.Add("", "Total:", "", "", Math.Round(totalamt, 2), Val(totaldiscount), Val(totaltaxamt), Val(totalroundedoff), Val(totalnetamt))
            Me.DataGridView1hqtbillwiseparty.Rows.Add("", "Grand Total:", "", "", Val(gtot) + Val(totalamt), Val(gtotaldiscount) + Val(totaldiscount), Val(gtotaltaxamt) + Val(totaltaxamt), Val(gtotalroundedoff) + Val(totalroundedoff), Val(gtotalnetamt) + Val(totalnetamt))


        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Runs after success or failure. It closes the outer reader and the invoice
            ' connection, so an exception midway still releases them.
            If reader IsNot Nothing Then reader.Close()
            If cnt4 IsNot Nothing Then cnt4.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Hides the report panels until Button1 runs and loads the checklist from the shared cnt
    ''' connection, which must already be open for ExecuteReader to work here.
    ''' </summary>
    Private Sub hqtbillwisesale_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GroupBox1.Hide()
        GroupBox2.Hide()
        DataGridView1hqtbillwiseparty.Hide()
        TextBox1.Text = accountwork.Labelcompany.Text

        datefromsale.Select()


        Try
            cmd = New OleDbCommand("select distinct hqtname from accountnameentry", cnt)
            reader = cmd.ExecuteReader
            While reader.Read = True
                chkstep2hqt.Items.Add(reader.Item(0))
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Select-all toggle: sets every checklist item to the state of CheckBox1.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Dim i As Integer
        If CheckBox1.Checked Then
            For i = 0 To chkstep2hqt.Items.Count - 1
                chkstep2hqt.SetItemChecked(i, True)
            Next
        Else
            For i = 0 To chkstep2hqt.Items.Count - 1
                chkstep2hqt.SetItemChecked(i, False)
            Next
        End If
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Hides the date-selection panel, which Escape in the grid shows again.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        groupinfosalehqtbillpaty.Hide()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Exports the grid to a new workbook. Orange cells in the first grid row mark the columns to
    ''' export; if no column is marked, every column is exported.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim m_objExcel As Excel._Application = New Excel.Application
        Dim m_objBooks As Excel._Workbook = m_objExcel.Workbooks.Add

        Dim currentSheet As Excel._Worksheet = Nothing

        Try
            currentSheet = m_objBooks.ActiveSheet
            currentSheet.Name = "ExportedFromDatGrid"

            Dim columnIndex As Integer = 1
            Dim rowInexe As Integer = 1

            Dim coll As Integer
            coll = 0
            ' coll becomes 1 if any first-row cell is orange. This switches between "marked
            ' columns only" mode and "all columns" mode for both the header and the data loops.
            For j As Integer = 0 To Me.DataGridView1hqtbillwiseparty.Columns.Count - 1
                If DataGridView1hqtbillwiseparty.Rows.Item(0).Cells(j).Style.BackColor = Color.Orange Then
                    coll = 1
                End If
            Next

            ' Writes header texts on sheet row 1, left to right. For example, with columns 2 and 4
            ' marked, their headers land in sheet columns 1 and 2.
            For l As Integer = 0 To DataGridView1hqtbillwiseparty.Columns.Count - 1
                If DataGridView1hqtbillwiseparty.Rows.Item(0).Cells(l).Style.BackColor = Color.Orange Then
                    If rowInexe = 1 Then
                        currentSheet.Cells(rowInexe, columnIndex) = Me.DataGridView1hqtbillwiseparty.Columns.Item(l).HeaderText

                    End If
                    columnIndex += 1
                End If

                If coll = 0 Then
                    If rowInexe = 1 Then
                        currentSheet.Cells(rowInexe, columnIndex) = Me.DataGridView1hqtbillwiseparty.Columns.Item(l).HeaderText

                    End If
                    columnIndex += 1
                End If
            Next

            columnIndex = 1
            rowInexe += 1

            For i As Integer = 0 To Me.DataGridView1hqtbillwiseparty.Rows.Count - 1
                For colCounter As Integer = 0 To Me.DataGridView1hqtbillwiseparty.Columns.Count - 1
                    ' In marked mode, grid column 3 gets a leading apostrophe so Excel stores its
                    ' value as text. Empty cells, including those holding "" (which VB treats as
                    ' equal to Nothing), are written as "0.00".
                    If DataGridView1hqtbillwiseparty.Rows.Item(0).Cells(colCounter).Style.BackColor = Color.Orange Then
                        If DataGridView1hqtbillwiseparty.Rows(i).Cells(colCounter).Value <> Nothing Then

                            If colCounter = 3 Then
                                currentSheet.Cells(rowInexe, columnIndex) = "'" & Me.DataGridView1hqtbillwiseparty.Rows(i).Cells(colCounter).Value.ToString
                            Else
                                currentSheet.Cells(rowInexe, columnIndex) = Me.DataGridView1hqtbillwiseparty.Rows(i).Cells(colCounter).Value.ToString
                            End If

                            columnIndex += 1
                        Else
                            currentSheet.Cells(rowInexe, columnIndex) = "0.00"
                            columnIndex += 1
                        End If
                    End If

                    ' In all-columns mode, grid columns 1, 4 and 6 get the text-forcing apostrophe
                    ' instead.
                    If coll = 0 Then
                        If Me.DataGridView1hqtbillwiseparty.Rows(i).Cells(colCounter).Value <> Nothing Then
                            If colCounter = 1 Or colCounter = 4 Or colCounter = 6 Then
                                currentSheet.Cells(rowInexe, columnIndex) = "'" & Me.DataGridView1hqtbillwiseparty.Rows(i).Cells(colCounter).Value.ToString
                            Else
                                currentSheet.Cells(rowInexe, columnIndex) = Me.DataGridView1hqtbillwiseparty.Rows(i).Cells(colCounter).Value.ToString
                            End If

                            columnIndex += 1
                        Else
                            currentSheet.Cells(rowInexe, columnIndex) = "0.00"
                            columnIndex += 1
                        End If
                    End If

                Next
                columnIndex = 1
                rowInexe += 1
            Next


            ' Saves under a fixed file name on the current user's Desktop.
            m_objBooks.SaveAs((Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\hqt waie sale report.xlsx"))


            MessageBox.Show("Export Successful")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Closes the workbook without saving again and quits Excel, on success or error, so no
            ' Excel process is left running from this export.
            m_objBooks.Close(False)
            m_objExcel.Quit()
            m_objBooks = Nothing
            m_objExcel = Nothing
        End Try


    End Sub

    Private Sub DataGridView1hqtbillwiseparty_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1hqtbillwiseparty.CellContentClick

    End Sub

    ''' <summary>
    ''' Enter toggles the first-row cell of the current column between orange and white, which marks
    ''' or unmarks that column for export. It then sends Tab to move on, and setting Handled stops
    ''' the grid's default Enter move.
    ''' </summary>
    Private Sub DataGridView1hqtbillwiseparty_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1hqtbillwiseparty.KeyDown
        If e.KeyCode = Keys.Enter Then
            If DataGridView1hqtbillwiseparty.Rows.Count > 0 Then
                If DataGridView1hqtbillwiseparty.Rows.Item(0).Cells(DataGridView1hqtbillwiseparty.CurrentCell.ColumnIndex).Style.BackColor = Color.Orange Then
                    DataGridView1hqtbillwiseparty.Rows.Item(0).Cells(DataGridView1hqtbillwiseparty.CurrentCell.ColumnIndex).Style.BackColor = Color.White
                Else
                    DataGridView1hqtbillwiseparty.Rows.Item(0).Cells(DataGridView1hqtbillwiseparty.CurrentCell.ColumnIndex).Style.BackColor = Color.Orange
                End If
            End If
            SendKeys.Send("{tab}")
            e.Handled = True
        End If
        ' Escape brings back the date-selection panel and puts focus on the start date.
        If e.KeyCode = Keys.Escape Then
            groupinfosalehqtbillpaty.Show()
            datefromsale.Select()

        Else

        End If

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
    End Sub

End Class
