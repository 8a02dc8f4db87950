' Fills a grid with a fixed list of lab test-name rows when the form loads, and lets the user
' write that list into the testname table of the Access database or export it to an Excel workbook
' on the desktop. Saving first copies tortanix1.mdb beside the program under a timestamped name.
' Only after that copy succeeds does it empty the table and insert every grid row in grid order.
' The save uses a command variable and connection, cmd and cnt, that are not declared in this
' class, so cnt must already be open when the button is clicked. The export reads the grid
' directly and never touches the database, and the Imports of System.IO.File is what lets Copy be
' called without a class name.
Imports System.IO.File

Public Class testnamefixed

    ''' <summary>
    ''' Each row supplies eleven values in grid column order, the same count the save binds per row.
    ''' The fourth to sixth values are zero on every row and every row ends with "testreport". The
    ''' tenth value is 1 only for Urine Test and Coronary Risk, and the ELISA and WIDAL rows carry
    ''' text where the others hold 0.
    ''' </summary>
    Private Sub testnamefixed_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Rows are added in this order, and both the save and the export walk the grid from top to
        ' bottom, so this is also the order in which rows reach the table and the sheet.
        Me.DataGridView1.Rows.Add(1, "Cultur/Sensitivity Test", 1, 0, 0, 0, "Cultur/Sensitivity Test", 0, "REPORT ON THE BACTERIOLOGY", 0, "testreport")
        Me.DataGridView1.Rows.Add(2, "Cerebrospinal Fluid Test", 2, 0, 0, 0, "Cerebrospinal Fluid Test", 0, "FLUID REPORT", 0, "testreport")
        Me.DataGridView1.Rows.Add(3, "Immunological Test", 3, 0, 0, 0, "Immunological Test", 0, "SEROLOGICAL REPORT", 0, "testreport")
        Me.DataGridView1.Rows.Add(4, "Seman Analysis Report", 4, 0, 0, 0, "Seman Analysis Report", 0, "SEMEN ANALYSIS REPORT", 0, "testreport")
        Me.DataGridView1.Rows.Add(5, "Haematology Test", 5, 0, 0, 0, "Haematology Test", 0, "C.B.C / COMPLETE HAEMOGRAM", 0, "testreport")
        Me.DataGridView1.Rows.Add(6, "Stool Test", 6, 0, 0, 0, "Stool Test", 0, "Routine Examination Of Stool", 0, "testreport")
        Me.DataGridView1.Rows.Add(7, "Urine Test", 7, 0, 0, 0, "Urine Test", 0, "Routine Examination Of Urine", 1, "testreport")
        Me.DataGridView1.Rows.Add(8, "Bio Chemistry", 8, 0, 0, 0, "BIO CHEMISTRY PROFILE", 0, "BIO CHEMISTRY REPORT", 0, "testreport")
        Me.DataGridView1.Rows.Add(9, "Iron Studies", 9, 0, 0, 0, "BIO CHEMISTRY PROFILE", 0, "IRON STUDIES REPORT", 0, "testreport")
        Me.DataGridView1.Rows.Add(10, "Liver Function", 10, 0, 0, 0, "BIO CHEMISTRY PROFILE", 0, "LIVER FUNCTION REPORT", 0, "testreport")
        Me.DataGridView1.Rows.Add(11, "Coronary Risk", 11, 0, 0, 0, "BIO CHEMISTRY PROFILE", 0, "LIPPID PROFILE", 1, "testreport")
        Me.DataGridView1.Rows.Add(12, "Kideny Function", 12, 0, 0, 0, "BIO CHEMISTRY PROFILE", 0, "KINDENY FUNCTION PROFILE", 0, "testreport")
        Me.DataGridView1.Rows.Add(13, "Lipid Profile", 13, 0, 0, 0, "BIO CHEMISTRY PROFILE", 0, "LIPID PROFILE", 0, "testreport")
        Me.DataGridView1.Rows.Add(14, "Arthritis Profil", 14, 0, 0, 0, "BIO CHEMISTRY PROFILE", 0, "ARTHRITIES PROFILE / IMMUNOLOGY", 0, "testreport")
        Me.DataGridView1.Rows.Add(15, "Complete Anaemia", 15, 0, 0, 0, "BIO CHEMISTRY PROFILE", 0, "COMPLETE ANAEMIA PROFILE", 0, "testreport")
        Me.DataGridView1.Rows.Add(16, "Urathral Smear", 16, 0, 0, 0, "MICROSCOPIC EXAMINATION", 0, "URATHRAL SMEAR", 0, "testreport")
        Me.DataGridView1.Rows.Add(17, "Skin Scraping", 17, 0, 0, 0, "MICROSCOPIC EXAMINATION", 0, "SKIN SCRAPING", 0, "testreport")
        Me.DataGridView1.Rows.Add(18, "Skin Slit Smear", 18, 0, 0, 0, "MICROSCOPIC EXAMINATION", 0, "SKIN SLIT SMEAR", 0, "testreport")
        Me.DataGridView1.Rows.Add(19, "Cervical Smear", 19, 0, 0, 0, "MICROSCOPIC EXAMINATION", 0, "CERVICAL SMEAR", 0, "testreport")
        Me.DataGridView1.Rows.Add(20, "Sputam For AFB", 20, 0, 0, 0, "MICROSCOPIC EXAMINATION", 0, "SPUTUM FOR ACID FAST BECILLI (AFB)", 0, "testreport")
        Me.DataGridView1.Rows.Add(21, "Rapid Malaria", 21, 0, 0, 0, "MICROSCOPIC EXAMINATION", 0, "RAPID MALARIA TEST REPORT", 0, "testreport")
        Me.DataGridView1.Rows.Add(22, "Extra Test", 22, 0, 0, 0, "MICROSCOPIC EXAMINATION", 0, "REPORT ON EXAMINATION OF ", 0, "testreport")
        Me.DataGridView1.Rows.Add(23, "Kala-Azar Test", 23, 0, 0, 0, "Kala-Azar Test", 0, "KALA AZAR TEST REPROT", 0, "testreport")
        Me.DataGridView1.Rows.Add(24, "COMPLETE BLOOD COUNT(CBC), WHOLE BLOOD", 24, 0, 0, 0, "BIOLOGICAL REF INTERVAL", 0, "BIOLOGICAL REF INTERVAL", 0, "testreport")
        Me.DataGridView1.Rows.Add(25, "LIVER PROFILE-1,LTF,SERUM", 25, 0, 0, 0, "BIOLOGICAL REF INTERVAL", 0, "BIOLOGICAL REF INTERVAL", 0, "testreport")
        Me.DataGridView1.Rows.Add(26, "CRP(C-REACTIVE PROTEIN)", 26, 0, 0, 0, "IMMUNOLOGY", 0, "IMMUNOLOGY", 0, "testreport")
        Me.DataGridView1.Rows.Add(27, "C-CREATIVE PROTEIN(QUANTITATIVE),SERUM", 27, 0, 0, 0, "SEROLOGY", 0, "IMMUNOLOGY", 0, "testreport")
        Me.DataGridView1.Rows.Add(28, "REPORT ON THE SEROLOGICAL EXAMINATION", 28, 0, 0, 0, "REPORT ON THE SEROLOGICAL EXAMINATION", 0, "REPORT ON THE SEROLOGICAL EXAMINATION", 0, "testreport")
        Me.DataGridView1.Rows.Add(29, "CLINICAL BIOCHEMISTRY", 29, 0, 0, 0, "CLINICAL BIOCHEMISTRY", 0, "BIOLOGICAL REFER INTRVAL", 0, "testreport")
        Me.DataGridView1.Rows.Add(30, "Coronavirus disease (COVID-19)", 30, 0, 0, 0, "Coronavirus disease (COVID-19)", 0, "BIOLOGICAL REFER INTRVAL", 0, "testreport")
        Me.DataGridView1.Rows.Add(31, "TC", 31, 0, 0, 0, "TC", 0, "BIOLOGICAL REFER INTRVAL", 0, "testreport")
        Me.DataGridView1.Rows.Add(32, "DC", 32, 0, 0, 0, "DC", 0, "BIOLOGICAL REFER INTRVAL", 0, "testreport")
        Me.DataGridView1.Rows.Add(33, "Heamoglobin", 33, 0, 0, 0, "Heamoglobin", 0, "BIOLOGICAL REFER INTRVAL", 0, "testreport")
        Me.DataGridView1.Rows.Add(34, "SPL", 34, 0, 0, 0, "CHECKUP", 0, "REPORT ON THE SEROLOGICAL EXAMINATION", 0, "testreport")
        Me.DataGridView1.Rows.Add(35, "ELISA REPORT", 35, 0, 0, 0, "ELISA REPORT", "if Hypothroid slate (Elrveated TSH), patient should undrergo test of Thyroid Peroxidase(TPO)/Thyroglobulin (Tg) ibody (o Confirm / exclude Automimmune thyroiditi", "ELISA REPORT", 0, "testreport")
        Me.DataGridView1.Rows.Add(36, "WIDAL", 36, 0, 0, 0, "CHECKUP", 0, "BIOLOGICAL REFER INTRVAL", "SPL", "testreport")
        Me.DataGridView1.Rows.Add(37, "BIOCHEMISTRY(PTN)", 37, 0, 0, 0, "BIO CHEMISTRY PROFILE", 0, "BIO CHEMISTRY PROFILE", 0, "testreport")
        Me.DataGridView1.Rows.Add(37, "HAMATOLOGY(PTN)", 38, 0, 0, 0, "HAMATOLOGY PROFILE", 0, "HAMATOLOGY PROFILE", 0, "testreport")
    End Sub

    ''' <summary>
    ''' Overwrites the testname table with the grid contents, but only after a backup copy of the
    ''' database file succeeds.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim fireName As String

        Try
            fireName = Application.StartupPath & "\" & Now.Day & "\" & Now.Month & "\" & Now.Year & " " & Now.Hour & ":" & Now.Minute & ":" & Now.Second & ".mdb"
            ' The backup name joins the current day, month, year, hour, minute and second with
            ' hyphens. File.Copy does not overwrite, so two saves in the same second fail here. A
            ' failed copy is shown and the save stops before the delete and inserts below.
            Copy(Application.StartupPath & "\tortanix1.mdb", Application.StartupPath & "\" & Now.Day & "-" & Now.Month & "-" & Now.Year & "-" & Now.Hour & "-" & Now.Minute & "-" & Now.Second & "_defult_test_name.mdb")
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        ' Every existing row is removed before inserting, so the table ends up holding exactly the
        ' grid's rows. An exception from an insert below is not caught here, and the table then
        ' keeps only the rows inserted so far, with the timestamped copy holding the earlier
        ' contents.
        cmd = New OleDb.OleDbCommand("delete * from testname ", cnt)
        cmd.ExecuteNonQuery()

        For i As Integer = 0 To Me.DataGridView1.Rows.Count - 1 Step +1
            ' A new command for each row stops parameters piling up across rows. OleDb binds each
            ' ? placeholder by position, so the names p0 to p10 only label the values, and cell k
            ' fills the k-th table column.
            cmd = New OleDb.OleDbCommand("insert into testname values(?,?,?,?,?,?,?,?,?,?,?)", cnt)
            For k As Integer = 0 To 10
                ' If substitutes an empty string for a cell whose Value is Nothing, so all eleven
                ' placeholders always receive a value.
                cmd.Parameters.AddWithValue("p" & k, If(Me.DataGridView1.Rows(i).Cells(k).Value, ""))
            Next
            cmd.ExecuteNonQuery()
        Next

        MsgBox("<- - SUCCESS FULL NEW TEST NAME DEFULT - ->")

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Closes the form without writing anything to the database or to Excel.
        Me.Close()
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' Starts Excel through COM interop and writes a header row, then one sheet row per grid row.
    ''' It saves the workbook as Test_Name_Fixed.xlsx on the user's desktop. Finally closes the
    ''' workbook and quits Excel whether the export succeeded or failed.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim excel As Microsoft.Office.Interop.Excel._Application = New Microsoft.Office.Interop.Excel.ApplicationClass
        Dim workbook As Microsoft.Office.Interop.Excel._Workbook = excel.Workbooks.Add(Type.Missing)
        Dim worksheet As Microsoft.Office.Interop.Excel._Worksheet = Nothing

        Try
            worksheet = workbook.ActiveSheet
            worksheet.Name = "ExportedFromDatGrid"

            Dim cellRowIndex As Integer = 1
            Dim cellColumnIndex As Integer = 1
            Dim eximcid As Integer = 0

            ' An orange back colour on a first-row cell marks that column for export. eximcid
            ' becomes 1 if any first-row cell is orange, which switches the export from all
            ' columns to only the marked ones. Rows(0) throws on an empty grid, and the Catch
            ' shows that message.
            For rowCount As Integer = 0 To Me.DataGridView1.Columns.Count - 1
                If Me.DataGridView1.Rows(0).Cells(rowCount).Style.BackColor = System.Drawing.Color.Orange Then
                    eximcid = 1
                End If
            Next

            ' Headers go in sheet row 1. With eximcid 1 only the first branch can write, and with
            ' eximcid 0 only the second does. For example, with the third and seventh columns
            ' orange, their headers land in sheet columns 1 and 2. With none orange, all eleven
            ' headers fill columns 1 to 11.
            For j As Integer = 0 To Me.DataGridView1.Columns.Count - 1
                If Me.DataGridView1.Rows(0).Cells(j).Style.BackColor = System.Drawing.Color.Orange Then
                    If cellRowIndex = 1 Then

                        worksheet.Cells(cellRowIndex, cellColumnIndex) = Me.DataGridView1.Columns(j).HeaderText

                    End If
                    cellColumnIndex += 1

                End If
                If eximcid = 0 Then
                    If cellRowIndex = 1 Then

                        worksheet.Cells(cellRowIndex, cellColumnIndex) = Me.DataGridView1.Columns(j).HeaderText

                    End If
                    cellColumnIndex += 1

                End If
            Next
            ' Moves back to the first sheet column and down to row 2, where the data starts.
            cellColumnIndex = 1
            cellRowIndex += 1

            'Loop through each row and read value from each column. 
            Dim eximcid1 As Integer = 0

            ' Uses the same two-branch column selection as the header, so each value sits under
            ' its own header. Grid row r lands in sheet row r + 2.
            For rowCount As Integer = 0 To Me.DataGridView1.Rows.Count - 1
                For j As Integer = 0 To Me.DataGridView1.Columns.Count - 1
                    If Me.DataGridView1.Rows(0).Cells(j).Style.BackColor = System.Drawing.Color.Orange Then
                        ' A cell that compares equal to Nothing under VB's <> writes the text 0.00
                        ' instead of its value. It still advances the sheet column, so the values
                        ' after it do not shift left.
                        If Me.DataGridView1.Rows(rowCount).Cells(j).Value <> Nothing Then
                            worksheet.Cells(cellRowIndex, cellColumnIndex) = Me.DataGridView1.Rows(rowCount).Cells(j).Value.ToString
                            cellColumnIndex += 1
                        Else
                            worksheet.Cells(cellRowIndex, cellColumnIndex) = "0.00"
                            cellColumnIndex += 1
                        End If

                    End If
                    If eximcid = 0 Then
                        If Me.DataGridView1.Rows(rowCount).Cells(j).Value <> Nothing Then
                            worksheet.Cells(cellRowIndex, cellColumnIndex) = Me.DataGridView1.Rows(rowCount).Cells(j).Value.ToString
                            cellColumnIndex += 1
                        Else
                            worksheet.Cells(cellRowIndex, cellColumnIndex) = "0.00"
                            cellColumnIndex += 1
                        End If

                    End If
                Next
                ' Each grid row starts again at sheet column 1.
                cellColumnIndex = 1
                cellRowIndex += 1
            Next

            ' The path and file name are fixed, so every export targets the same desktop file.
            workbook.SaveAs(System.Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\" & "Test_Name_Fixed.xlsx", , , , , , Microsoft.Office.Interop.Excel.XlSaveAsAccessMode.xlNoChange)
            MessageBox.Show("Export Successfull-> TEST REPROT DETAILS")

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Close(False) closes the workbook without saving it again, and Quit ends the Excel
            ' instance started at the top of this method. Clearing the variables then drops this
            ' method's references to the COM objects.
            workbook.Close(False)
            excel.Quit()
            worksheet = Nothing
            workbook = Nothing
            excel = Nothing
        End Try
    End Sub
End Class
