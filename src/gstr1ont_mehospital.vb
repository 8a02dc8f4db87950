' Exports the rows of six grids into a copy of the GSTR1.xlsx template on the desktop, giving each
' grid its own worksheet. The click handler first copies the template from the startup folder.
' Then, for each grid, it starts a new Excel instance, opens the desktop copy, writes the rows
' from row 5 down, saves without prompts and quits before the next grid. The desktop file is the
' only state the stages share: each stage reopens the file the previous one saved, so earlier
' sheets keep their data. Sheets are chosen by position (2, 4, 6, 19, 20, 18), so the template's
' sheet order must match. picwatch1 is visible while the export runs.
Partial Public Class gstr1ontımehospital
    Inherits System.Windows.Forms.Form

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        picwatch1.Show()
        Try
            ' If this copy fails, for example because the template is missing, the message is
            ' shown, picwatch1 is hidden and the handler exits before Excel is started.
            FileSystem.FileCopy(Application.StartupPath & "\GSTR1.xlsx", Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\GSTR1.xlsx")
        Catch ex As Exception
            MsgBox(ex.Message)
            picwatch1.Hide()
            Exit Sub
        End Try
        ' Created outside the Try so that the Catch below can still reach the running instance and
        ' quit it.
        Dim excelApp As New Microsoft.Office.Interop.Excel.Application
        Try
        excelApp.Visible = True
        excelApp.Workbooks.Add()
        Dim excelBook As Microsoft.Office.Interop.Excel.Workbook

        excelBook = excelApp.Workbooks.Open(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\GSTR1.xlsx")
        ' Worksheets is indexed from 1, so 2 is the second sheet in the template's tab order.
        Dim excelSheet As Microsoft.Office.Interop.Excel.Worksheet = excelBook.Worksheets(2)

        '---------------------------------------diviry-invoices-----------------------------------------

        Dim XL1 As Decimal = 0
        Dim XL2 As Decimal = 0
        ' Writing starts at row 5, so rows 1 to 4 of each sheet stay as they are in the template.
        Dim excelrow1 = 5
        For i = 0 To DataGridView1b2b.Rows.Count - 1
            ' Grid column n goes to sheet column n+1, so row i=0, cell 0 lands in A5 and cell 12
            ' lands in M5.
            excelSheet.Cells(excelrow1, 1).value = DataGridView1b2b.Rows(i).Cells(0).Value
            excelSheet.Cells(excelrow1, 2).value = DataGridView1b2b.Rows(i).Cells(1).Value
            excelSheet.Cells(excelrow1, 3).value = DataGridView1b2b.Rows(i).Cells(2).Value
            excelSheet.Cells(excelrow1, 4).value = DataGridView1b2b.Rows(i).Cells(3).Value
            excelSheet.Cells(excelrow1, 5).value = DataGridView1b2b.Rows(i).Cells(4).Value


            excelSheet.Cells(excelrow1, 6).value = DataGridView1b2b.Rows(i).Cells(5).Value
            excelSheet.Cells(excelrow1, 7).value = DataGridView1b2b.Rows(i).Cells(6).Value
            excelSheet.Cells(excelrow1, 8).value = DataGridView1b2b.Rows(i).Cells(7).Value
            excelSheet.Cells(excelrow1, 9).value = DataGridView1b2b.Rows(i).Cells(8).Value
            excelSheet.Cells(excelrow1, 10).value = DataGridView1b2b.Rows(i).Cells(9).Value
            excelSheet.Cells(excelrow1, 11).value = DataGridView1b2b.Rows(i).Cells(10).Value
            excelSheet.Cells(excelrow1, 12).value = DataGridView1b2b.Rows(i).Cells(11).Value
            excelSheet.Cells(excelrow1, 13).value = DataGridView1b2b.Rows(i).Cells(12).Value
            ' The addition converts the cell value to Decimal at run time, so non-numeric text in
            ' cells 4 or 11 throws and sends control to the Catch.
            XL1 = XL1 + DataGridView1b2b.Rows(i).Cells(4).Value
            XL2 = XL2 + DataGridView1b2b.Rows(i).Cells(11).Value

            excelrow1 = excelrow1 + 1
        Next
        ' With alerts off, Save and Quit run without Excel asking the user anything.
        excelApp.DisplayAlerts = False
        excelBook.Save()
        excelApp.Application.Quit()
        ' Each later stage follows the same cycle with a new instance: open the saved desktop
        ' file, fill one sheet, save, quit.
        excelApp = New Microsoft.Office.Interop.Excel.Application
        excelApp.Visible = True
        excelApp.Workbooks.Add()
        excelBook = excelApp.Workbooks.Open(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\GSTR1.xlsx")
        excelSheet = excelBook.Worksheets(4)
        Dim XL5 As Decimal = 0
        Dim XL4 As Decimal = 0

        Dim excelrow2 = 5
        For i = 0 To DataGridView2b2cl.Rows.Count - 1
            excelSheet.Cells(excelrow2, 1).value = DataGridView2b2cl.Rows(i).Cells(0).Value
            excelSheet.Cells(excelrow2, 2).value = DataGridView2b2cl.Rows(i).Cells(1).Value
            excelSheet.Cells(excelrow2, 3).value = DataGridView2b2cl.Rows(i).Cells(2).Value
            excelSheet.Cells(excelrow2, 4).value = DataGridView2b2cl.Rows(i).Cells(3).Value
            excelSheet.Cells(excelrow2, 5).value = DataGridView2b2cl.Rows(i).Cells(4).Value
            excelSheet.Cells(excelrow2, 6).value = DataGridView2b2cl.Rows(i).Cells(5).Value
            excelSheet.Cells(excelrow2, 7).value = DataGridView2b2cl.Rows(i).Cells(6).Value
            excelSheet.Cells(excelrow2, 8).value = DataGridView2b2cl.Rows(i).Cells(7).Value
            ' The running totals on this sheet come from grid cells 2 and 5, not from the cells
            ' summed on the previous sheet.
            XL5 = XL5 + DataGridView2b2cl.Rows(i).Cells(2).Value
            XL4 = XL4 + DataGridView2b2cl.Rows(i).Cells(5).Value
            excelrow2 = excelrow2 + 1
        Next
        excelApp.DisplayAlerts = False
        excelBook.Save()
        excelApp.Application.Quit()

        excelApp = New Microsoft.Office.Interop.Excel.Application
        excelApp.Visible = True
        excelApp.Workbooks.Add()
        excelBook = excelApp.Workbooks.Open(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\GSTR1.xlsx")
        excelSheet = excelBook.Worksheets(6)
        Dim XL6 As Decimal = 0
        ' It has no initializer, but a Decimal local starts at 0, so the sum below begins from
        ' zero like the others.
        Dim XL3 As Decimal
        Dim excelrow3 = 5
        For i = 0 To DataGridView3b2cs.Rows.Count - 1
            excelSheet.Cells(excelrow3, 1).value = DataGridView3b2cs.Rows(i).Cells(0).Value
            excelSheet.Cells(excelrow3, 2).value = DataGridView3b2cs.Rows(i).Cells(1).Value
            excelSheet.Cells(excelrow3, 3).value = DataGridView3b2cs.Rows(i).Cells(2).Value
            excelSheet.Cells(excelrow3, 4).value = DataGridView3b2cs.Rows(i).Cells(3).Value
            excelSheet.Cells(excelrow3, 5).value = DataGridView3b2cs.Rows(i).Cells(4).Value
            excelSheet.Cells(excelrow3, 6).value = DataGridView3b2cs.Rows(i).Cells(5).Value
            excelSheet.Cells(excelrow3, 7).value = DataGridView3b2cs.Rows(i).Cells(6).Value

            XL6 = XL6 + DataGridView3b2cs.Rows(i).Cells(4).Value
            XL3 = XL3 + DataGridView3b2cs.Rows(i).Cells(5).Value

            excelrow3 = excelrow3 + 1
        Next
        excelApp.DisplayAlerts = False
        excelBook.Save()
        excelApp.Application.Quit()
        excelApp = New Microsoft.Office.Interop.Excel.Application
        excelApp.Visible = True
        excelApp.Workbooks.Add()
        excelBook = excelApp.Workbooks.Open(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\GSTR1.xlsx")
        ' The column mapping for this sheet is not one-to-one with the grid.
        excelSheet = excelBook.Worksheets(19)
        Dim XL7 As Decimal = 0
        Dim XL8 As Decimal = 0
        Dim XL9 As Decimal = 0
        Dim XL10 As Decimal = 0
        Dim XL11 As Decimal = 0
        Dim XL12 As Decimal = 0
        Dim excelrow4 = 5
        For i = 0 To DataGridView1hsn.Rows.Count - 1
            excelSheet.Cells(excelrow4, 1).value = DataGridView1hsn.Rows(i).Cells(0).Value
            excelSheet.Cells(excelrow4, 2).value = DataGridView1hsn.Rows(i).Cells(1).Value
            excelSheet.Cells(excelrow4, 3).value = DataGridView1hsn.Rows(i).Cells(2).Value
            excelSheet.Cells(excelrow4, 4).value = DataGridView1hsn.Rows(i).Cells(3).Value
            excelSheet.Cells(excelrow4, 5).value = DataGridView1hsn.Rows(i).Cells(4).Value
            ' Sheet column 6 takes grid cell 10, and columns 7 to 10 take cells 5, 7, 8 and 9.
            ' Grid cell 6 is never written to the sheet, although it is added into XL9.
            excelSheet.Cells(excelrow4, 6).value = DataGridView1hsn.Rows(i).Cells(10).Value
            excelSheet.Cells(excelrow4, 7).value = DataGridView1hsn.Rows(i).Cells(5).Value
            excelSheet.Cells(excelrow4, 8).value = DataGridView1hsn.Rows(i).Cells(7).Value
            excelSheet.Cells(excelrow4, 9).value = DataGridView1hsn.Rows(i).Cells(8).Value
            excelSheet.Cells(excelrow4, 10).value = DataGridView1hsn.Rows(i).Cells(9).Value
            XL7 = XL7 + DataGridView1hsn.Rows(i).Cells(3).Value
            XL8 = XL8 + DataGridView1hsn.Rows(i).Cells(4).Value
            XL9 = XL9 + DataGridView1hsn.Rows(i).Cells(6).Value
            XL10 = XL10 + DataGridView1hsn.Rows(i).Cells(7).Value
            XL11 = XL11 + DataGridView1hsn.Rows(i).Cells(8).Value

            ' Val parses leading numeric text and gives 0 for blank or non-numeric input, so only
            ' this sum cannot throw on bad text. A value of "12.5abc" adds 12.5.
            XL12 = XL12 + Val(DataGridView1hsn.Rows(i).Cells(9).Value)
            excelrow4 = excelrow4 + 1
        Next
        excelApp.DisplayAlerts = False
        excelBook.Save()
        excelApp.Application.Quit()
        excelApp = New Microsoft.Office.Interop.Excel.Application
        excelApp.Visible = True
        excelApp.Workbooks.Add()
        excelBook = excelApp.Workbooks.Open(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\GSTR1.xlsx")
        ' Five grid columns map straight to sheet columns 1 to 5, and no totals are kept for this
        ' sheet.
        excelSheet = excelBook.Worksheets(20)
        Dim XLY1 As Decimal = 0
        Dim XLY2 As Decimal = 0
        Dim XLY3 As Decimal = 0
        Dim XLY4 As Decimal = 0
        Dim excelrow5 = 5

        For i = 0 To DataGridView1docs.Rows.Count - 1
            excelSheet.Cells(excelrow5, 1).value = DataGridView1docs.Rows(i).Cells(0).Value
            excelSheet.Cells(excelrow5, 2).value = DataGridView1docs.Rows(i).Cells(1).Value
            excelSheet.Cells(excelrow5, 3).value = DataGridView1docs.Rows(i).Cells(2).Value
            excelSheet.Cells(excelrow5, 4).value = DataGridView1docs.Rows(i).Cells(3).Value
            excelSheet.Cells(excelrow5, 5).value = DataGridView1docs.Rows(i).Cells(4).Value

            excelrow5 = excelrow5 + 1
        Next
        excelApp.DisplayAlerts = False
        excelBook.Save()
        excelApp.Application.Quit()
        excelApp = New Microsoft.Office.Interop.Excel.Application
        excelApp.Visible = True
        excelApp.Workbooks.Add()
        excelBook = excelApp.Workbooks.Open(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\GSTR1.xlsx")
        ' Sheet 18 is filled last, even though it comes before sheets 19 and 20 in tab order.
        excelSheet = excelBook.Worksheets(18)
        Dim XLexemp1 As Decimal = 0
        Dim XLexemp2 As Decimal = 0
        Dim XLexemp3 As Decimal = 0
        Dim XLexemp4 As Decimal = 0


        Dim excelrow6 = 5
        For i = 0 To DataGridView1exemp.Rows.Count - 1
            ' Sheet column 1 is left untouched, and grid cells 1 to 3 go to columns 2 to 4, so
            ' cell 1 of row i=0 goes to B5.
            excelSheet.Cells(excelrow6, 2).value = DataGridView1exemp.Rows(i).Cells(1).Value
            excelSheet.Cells(excelrow6, 3).value = DataGridView1exemp.Rows(i).Cells(2).Value
            excelSheet.Cells(excelrow6, 4).value = DataGridView1exemp.Rows(i).Cells(3).Value


            XLexemp3 = XLexemp3 + DataGridView1exemp.Rows(i).Cells(1).Value

            excelrow6 = excelrow6 + 1
        Next
        excelApp.DisplayAlerts = False
        excelBook.Save()
        excelApp.Application.Quit()
        Catch
            excelApp.DisplayAlerts = False
            excelApp.Quit()
            Throw
        End Try

        ' Reached only after all six sheets have been saved.
        picwatch1.Hide()

    End Sub
End Class
