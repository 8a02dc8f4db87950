' Builds an insurance and Aayushman patient billing report from OLE DB tables, exports it to an
' Excel workbook, and opens related expense and ledger forms. On load, the report-type combo boxes
' are filled with account names from the INSURANCE account group. The search button uses the
' chosen account name or ALL to fill DataGridView1insuranceaayshman with OPD bill rows. The export
' button then reads that grid, so it only has data after a search. All queries share the
' connection module's cnt, cmd and reader, so each reader is closed before the next command runs.
Imports Microsoft.Office.Interop
Imports System.Data.OleDb
Partial Public Class insuranceaayushmanreport
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents cmbipdpatient As System.Windows.Forms.ComboBox
    Friend WithEvents cmbdischargepatient As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button

    Dim regamt, ipdamt, roombookamt, sampleamt, recamttest, recamtmoney, recamtser As Decimal

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Exports the grid to a new Excel workbook through COM interop and saves it on the user's
    ''' Desktop as INSURANCE_AAYUSHMAN_REPORT.xlsx. Grid row 0 must exist because every column test
    ''' reads its back colour; if it is missing, the exception message is shown by the Catch.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim m_Excel As New Excel.Application
        Dim m_Book As Excel.Workbook = m_Excel.Workbooks.Add()
        Dim m_Sheet As Excel.Worksheet = Nothing
        Try
            m_Sheet = m_Book.ActiveSheet
            m_Sheet.Name = "ExportedFromDatGrid"
            Dim colIndex As Integer
            Dim rowIndex As Integer
            Dim mystr As Integer
            Dim mystr2 As Integer
            rowIndex = 1
            colIndex = 1
            mystr = 0
            ' If any cell in row 0 is coloured orange, mystr becomes 1 and only the orange columns
            ' are exported. If none is orange, mystr stays 0 and every column is exported.
            For i As Integer = 0 To DataGridView1insuranceaayshman.Columns.Count - 1
                If DataGridView1insuranceaayshman.Rows(0).Cells(i).Style.BackColor = Color.Orange Then
                    mystr = 1
                End If
            Next
            ' Writes the header row and packs the chosen columns to the left. For example, with
            ' four grid columns where only columns 1 and 3 are orange in row 0, their headers land
            ' in sheet columns 1 and 2. The two If blocks never both run for one column, because
            ' an orange cell forces mystr to 1.
            For i As Integer = 0 To DataGridView1insuranceaayshman.Columns.Count - 1
                If DataGridView1insuranceaayshman.Rows(0).Cells(i).Style.BackColor = Color.Orange Then
                    If rowIndex = 1 Then
                        m_Sheet.Cells(rowIndex, colIndex) = DataGridView1insuranceaayshman.Columns(i).HeaderText
                    End If
                    colIndex += 1
                End If
                If mystr = 0 Then
                    If rowIndex = 1 Then
                        m_Sheet.Cells(rowIndex, colIndex) = DataGridView1insuranceaayshman.Columns(i).HeaderText

                    End If
                    colIndex += 1
                End If
            Next
            colIndex = 1
            rowIndex = rowIndex + 1
            ' Grid row i is written to sheet row i+2, below the header. Row 0 is included here,
            ' since it is only used as the colour marker for choosing columns.
            For i As Integer = 0 To DataGridView1insuranceaayshman.Rows.Count - 1
                For j As Integer = 0 To DataGridView1insuranceaayshman.Columns.Count - 1
                    If DataGridView1insuranceaayshman.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                        ' Cells that are DBNull or compare equal to Nothing are written as the
                        ' text 0.00, so the sheet has no blank cells. Other values are written as
                        ' their ToString text.
                        If Not IsDBNull(DataGridView1insuranceaayshman.Rows(i).Cells(j).Value) AndAlso DataGridView1insuranceaayshman.Rows(i).Cells(j).Value <> Nothing Then
                            m_Sheet.Cells(rowIndex, colIndex) = DataGridView1insuranceaayshman.Rows(i).Cells(j).Value.ToString()
                            colIndex = colIndex + 1
                        Else
                            m_Sheet.Cells(rowIndex, colIndex) = "0.00"
                            colIndex = colIndex + 1

                        End If
                    End If
                    If mystr = 0 Then
                        If Not IsDBNull(DataGridView1insuranceaayshman.Rows(i).Cells(j).Value) AndAlso DataGridView1insuranceaayshman.Rows(i).Cells(j).Value <> Nothing Then
                            m_Sheet.Cells(rowIndex, colIndex) = DataGridView1insuranceaayshman.Rows(i).Cells(j).Value.ToString()
                            colIndex = colIndex + 1
                        Else
                            m_Sheet.Cells(rowIndex, colIndex) = "0.00"
                            colIndex = colIndex + 1

                        End If
                    End If
                Next
                colIndex = 1
                rowIndex = rowIndex + 1
            Next
            m_Book.SaveAs(System.Environment.GetFolderPath(Environment.SpecialFolder.Desktop) + "\" + "INSURANCE_AAYUSHMAN_REPORT.xlsx")
            MessageBox.Show("Export Successfull-> INSURANCE/AAYUSHMAN REPORT")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Runs on success and on failure. It closes the workbook without saving it again and
            ' quits the Excel process, so no hidden Excel instance is left running.
            m_Book.Close(False)
            m_Excel.Quit()
            m_Book = Nothing
            m_Excel = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' Opens the expense entry form as an owned form, so it stays in front of this report and
    ''' closes with it. It hides the update button and locks the entry type to Voucher, so only new
    ''' voucher entries can be made from here.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.AddOwnedForm(expensesentryhospital)
        expensesentryhospital.Show()
        expensesentryhospital.btnupdate.Hide()
        expensesentryhospital.cmbentrytype.Text = "Voucher"
        expensesentryhospital.cmbentrytype.Enabled = False
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Me.AddOwnedForm(expensesreporthospital)
        expensesreporthospital.Show()

    End Sub

    ''' <summary>
    ''' Opens the ledger entry form owned by this report, with its group combo set to INSURANCE to
    ''' match the account group used by the Load query.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Me.AddOwnedForm(ladzerentery)
        ladzerentery.Show()
        ladzerentery.cmbgroup.Text = "INSURANCE"


    End Sub

    ''' <summary>
    ''' Reloads the grid from scratch for the selected account type and date range. The grid is
    ''' cleared first, so repeated searches do not pile up rows.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            DataGridView1insuranceaayshman.Rows.Clear()
            ' ALL means every patient type except GENERAL. Any other choice must match
            ' reg.typeofpatient exactly, and these choices come from the account names loaded in
            ' Load.
            If cmbsearchtype.Text = "ALL" Then
                ' The dates are put in as Access-style #MM-dd-yyyy# literals with the month first,
                ' whatever the culture, and BETWEEN includes both ends. The range filters on
                ' opd.regdate, while the grid shows opd.opddate.
                connection.cmd = New OleDbCommand("select distinct opd.regno,opd.regbillno,opd.opddate,reg.namepatient,reg.address1,reg.typeofpatient,reg.refby,reg.consltant,opd.totalpay from opdbill opd,registration reg where reg.regid=opd.regno and  reg.typeofpatient<>'GENERAL' and opd.regdate between #" + DateTimePicker1start.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker1end.Value.ToString("MM-dd-yyyy") + "#", connection.cnt)
                connection.reader = connection.cmd.ExecuteReader

                While connection.reader.Read
                    ' Each row needs eleven grid columns in this order: eight reader fields, the
                    ' fixed source label OPD BILL, totalpay from reader field 8, and a trailing 0.
                    DataGridView1insuranceaayshman.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7), "OPD BILL", connection.reader(8), 0)

                End While
                connection.reader.Close()
            Else
                connection.cmd = New OleDbCommand("select distinct opd.regno,opd.regbillno,opd.opddate,reg.namepatient,reg.address1,reg.typeofpatient,reg.refby,reg.consltant,opd.totalpay from opdbill opd,registration reg where reg.regid=opd.regno and  reg.typeofpatient=? and opd.regdate between #" + DateTimePicker1start.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker1end.Value.ToString("MM-dd-yyyy") + "#", connection.cnt)
                ' OleDb parameters are bound by position, so this single ? fills the typeofpatient
                ' placeholder. The dates are still joined into the SQL text.
                connection.cmd.Parameters.AddWithValue("?", cmbsearchtype.Text)
                connection.reader = connection.cmd.ExecuteReader

                While connection.reader.Read
                    DataGridView1insuranceaayshman.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7), "OPD BILL", connection.reader(8), 0)

                End While
                connection.reader.Close()
            End If
            MsgBox("< Success Open Report >")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the search, registration-search and IPD patient combos from one query, so all three
    ''' offer the same INSURANCE account names. Items are appended, not replaced.
    ''' </summary>
    Private Sub insuranceaayushmanreport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' DISTINCT removes repeated account names, so each name appears only once in each combo.
        connection.cmd = New OleDbCommand("select distinct accname from accountnameentry where accgroup='INSURANCE'", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        While connection.reader.Read
            cmbsearchtype.Items.Add(connection.reader(0))
            cmbsearchtypereg.Items.Add(connection.reader(0))
            cmbipdpatient.Items.Add(connection.reader(0))

        End While
        connection.reader.Close()

    End Sub


End Class
