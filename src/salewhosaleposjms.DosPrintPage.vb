' Builds a sales bill two ways from the open sale, using the form's shared layout fields: each
' header part has an on/off flag, a text, and left-right and up-down values. dosprint turns these
' fields, the customer fields, the grid rows and the footer totals into one plain-text string with
' printer control codes, writes it to new.txt in the startup folder, then shows a print dialog.
' PrintDocument1_PrintPage draws the same header parts with the Graphics object at their stored
' coordinates, then the item rows. Both methods use the connection cnt, the shared cmd and reader
' fields, and the grid DataGridView1sale.
Imports System.Data.OleDb
Imports System.Drawing.Printing

Partial Public Class salewhosaleposjms
    Inherits System.Windows.Forms.Form

    Public Sub dosprint()
        Dim line1 As String
        Dim line2 As String
        Dim line3 As String
        Dim fcomp As String
        Dim finvterms As String
        Dim fsgstab As String
        Dim fsstab As String
        Dim faddless As String
        Dim fgm As String
        Try
            Dim newspace As String
            Dim newspace1 As String
            newspace = ""
            newspace1 = ""
            Dim sw As String
            sw = ""
            ' OleDb binds ? placeholders by position, not by name, so the "@accname" label has no
            ' effect on matching.
            cmd = New OleDbCommand("select * from accountnameentry where accname=?", cnt)
            cmd.Parameters.AddWithValue("@accname", txtname.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read
            Loop
            reader.Close()
            Dim hname As String
            Dim CompGSTNO As String
            Dim FOODNO As String
            Dim Email As String
            Dim WEBSITE As String
            Dim dlno As String
            Dim mobno As String
            cmd = New OleDbCommand("select * from companyinfo", cnt)
            reader = cmd.ExecuteReader
            ' Each row overwrites dlno and CompGSTNO, so after the loop they hold the last
            ' companyinfo row's columns 1 and 6; with no rows they stay unassigned.
            Do While reader.Read
                dlno = reader(1)
                CompGSTNO = reader(6)
            Loop
            reader.Close()

            ' Byte 0x1B is the ESC character that starts every printer command built below.
            sw = System.Text.Encoding.ASCII.GetString(New Byte() {&H1B})

            ' ESC E turns emphasized printing on and ESC F turns it off, so text placed between
            ' line1 and line2 prints bold.
            line1 = sw + "E"
            line2 = sw + "F"

            line3 = sw + "j9"
            ' The five reverse line-feed commands move the paper back before the header, so the
            ' header starts higher on the page.
            newspace = newspace & (line3) & (line3) & (line3) & (line3) & (line3)
            If (printheadonoff) = 1 Then
                newspace = newspace & (line1) & (printheadname) & (printheadleftright) & (printheadupdown) & (line2) & (vbNewLine)
            End If
            If (companyonoff) = 1 Then
                ' ESC W1 and ESC W0 switch double-width printing on and off around the company
                ' name only.
                newspace = (newspace) & (sw) & ("W1") & (line1) & (companyname) & (companyleftright) & (companyupdown) & (line2) & (sw) & ("W0" + vbNewLine)
            End If
            If (companyadd1onoff) = 1 Then
                ' Each enabled address or contact part is appended with its position values as
                ' text between tab characters; a disabled part leaves no line at all.
                newspace = newspace & (vbTab) & (companyadd1) & (companyadd1leftright) & (companyadd1updown) & (vbTab + vbNewLine)
            End If
            If (companyadd2onoff) = 1 Then
                newspace = newspace & (vbTab) & (companyadd2) & (companyadd2leftright) & (companyadd2updown) & (vbTab + vbNewLine)
            End If
            If (companyemailonoff) = 1 Then
                newspace = newspace & (vbTab) & (companyemail) & (companyemailleftright) & (companyemailupdown) & (vbTab + vbNewLine)
            End If

            If (companywebsiteonoff) = 1 Then
                newspace = newspace & (vbTab) & (companywebsite) & (companywebsiteleftright) & (companywebsiteupdown) & (vbTab + vbNewLine)
            End If
            If (companymobnoonoff) = 1 Then
                newspace = newspace & (vbTab) & (companymobno) & (companymobnoleftright) & (companymobnoupdown) & (vbTab + vbNewLine)
            End If
            If (companydlnoonoff) = 1 Then
                newspace = newspace & (vbTab) & (companydlno) & (companydlnoleftright) & (companydlnoupdown) & (vbTab + vbNewLine)
            End If

            newspace = newspace & (fcomp) & (vbNewLine)

            newspace = newspace & ("-------------------" & (vbNewLine))

            ' LSet pads or cuts to an exact width, so the customer name always takes 20
            ' characters: "RAVI" becomes "RAVI" plus 16 spaces, and a 25-character name loses its
            ' last 5.
            newspace = newspace & (line1) & ("") & LSet((txtname.Text), 20) & (line2) & ("," & line1 & ", DATE: " & DateTimePicker1.Text & line1) & LSet((""), 1) & (vbNewLine)
            newspace = newspace & ("") & LSet((txtaddress1.Text), 20) & ("INVNO:" & (txtinvno.Text) & line2 & (vbNewLine))
            newspace = newspace & ("") & LSet((txtaddress2.Text), 20) & (vbNewLine)
            newspace = newspace & ("MOB :") & LSet((txtmobileno.Text), 15) & (vbNewLine)

            newspace = newspace & ("-------------------" & (vbNewLine))

            ' The header's first 22 characters are "SNO:PARTICULARS" plus spaces, so its ":" lines
            ' up with the ":" that follows the 3-wide serial and 18-wide name in each row.
            newspace = newspace & ("SNO:PARTICULARS       ") & LSet((":"), 1) & ("MRP ") & LSet((""), 1) & ("RATE") & LSet((""), 1) & ("QTY") & LSet((""), 1) & (" DIS%") & LSet((""), 2) & ("NET AMT") & LSet((""), 2) & ("" + vbNewLine)

            newspace = newspace & ("-------------------------" & (vbNewLine))
            ' Cells 0, 2, 3, 4, 5 and 12 fill the PARTICULARS, MRP, RATE, QTY, DIS% and NET AMT
            ' columns in that order.
            For j As Integer = 0 To DataGridView1sale.Rows.Count - 1

                Dim items1 As Integer = 0
                Dim sno As Decimal = 4
                Dim s1 As Double
                ' Val reads leading digits and gives 0 for empty or non-numeric text, so a blank
                ' cell becomes 0.00 after F2 formatting, and 12.5 becomes "12.50".
                s1 = Val(DataGridView1sale.Rows(j).Cells(17).Value)

                Dim vv As String
                vv = s1.ToString("F2")

                ' The fixed widths add up to 50 characters per row. Convert.ToInt16 rounds the
                ' discount to even, so 12.5 prints as 12 and 13.5 as 14. A value above 32767
                ' throws, which ends the whole print at the Catch.
                newspace = newspace & (LSet((j + 1), 3)) & (LSet((":"), 1)) & (LSet((DataGridView1sale.Rows(j).Cells(0).Value), 18)) & (LSet((":"), 1)) & (LSet((DataGridView1sale.Rows(j).Cells(2).Value), 5)) & (LSet((""), 1)) & (LSet((DataGridView1sale.Rows(j).Cells(3).Value), 5)) & (LSet((""), 1)) & (LSet((DataGridView1sale.Rows(j).Cells(4).Value), 4)) & (LSet((""), 1)) & (LSet((Convert.ToInt16(Val(DataGridView1sale.Rows(j).Cells(5).Value))), 2)) & (LSet((""), 1)) & (LSet((DataGridView1sale.Rows(j).Cells(12).Value), 7)) & (vbNewLine)
            Next
            newspace = newspace & ("----------------------- " & (vbNewLine))

            ' Math.Round with 2 places turns a footer of "123.456" into 123.46.
            newspace = newspace & ("REMARKS :") & LSet(("remarks"), 10) & vbTab & ("        SALE AMOUNT:") & Math.Round(Val(txtamountfooter.Text), 2) & line2 & (vbNewLine)

            ' The item count is the grid's full row count, the same range the loop above walked.
            newspace = newspace & ("NO OF ITEM-") & LSet((DataGridView1sale.Rows.Count), 10) & (vbTab) & ("DISCOUNT:") & (txtdisfooter.Text) & (vbNewLine)

            ' The tax total is split evenly between CGST and SGST, so 18.50 prints as 9.25 on each
            ' line. Chr(15) and Chr(18) switch condensed print on and off around the 10-wide left
            ' label.
            newspace = newspace & (Chr(15)) & LSet((fsgstab), 10) & (Chr(18)) & (vbTab) & ("CGST       :" & vbTab) & (Val(txttaxamtfooter.Text) / 2) & (vbNewLine)
            newspace = newspace & (Chr(15)) & LSet((fsstab), 10) & (Chr(18)) & (vbTab) & ("SGST       :" & vbTab) & (Val(txttaxamtfooter.Text) / 2) & (vbNewLine)
            newspace = newspace & (Chr(15)) & LSet((faddless), 10) & (Chr(18)) & (vbTab) & ("ADJ(+/-):" & vbTab) & (txtaddless.Text) & (vbNewLine)
            newspace = newspace & (Chr(15)) & LSet(("----"), 10) & (Chr(18)) & (vbTab) & ("ROUNDED OFF    :" & vbTab) & (txtrounded.Text) & (vbNewLine)
            newspace = newspace & ("----------------------- " & (vbNewLine))
            newspace = newspace & ("----------------------- " & (vbNewLine))

            newspace = newspace & ("!! Thank For Visit Again !! " & (vbNewLine))
            newspace = newspace & ("-------------------------------------------------------------------------------" & (vbNewLine))
            newspace = newspace & (Chr(15)) & (finvterms) & (Chr(18) & (vbNewLine))

            newspace = newspace & (Chr(15)) & (fgm) & (Chr(18) & (vbNewLine))

            ' The eight empty lines feed the paper forward after the footer text.
            newspace = newspace & ("" & (vbNewLine))
            newspace = newspace & ("" & (vbNewLine))
            newspace = newspace & ("" & (vbNewLine))
            newspace = newspace & ("" & (vbNewLine))
            newspace = newspace & ("" & (vbNewLine))
            newspace = newspace & ("" & (vbNewLine))
            newspace = newspace & ("" & (vbNewLine))
            newspace = newspace & ("" & (vbNewLine))
            ' WriteAllText replaces any earlier new.txt, so only the latest bill is kept. The
            ' control codes are ASCII, so each one is stored as a single byte.
            System.IO.File.WriteAllText(Application.StartupPath & "\new.txt", newspace)

            Dim pdlg As New PrintDialog()
            ' A fresh PrinterSettings starts out on the system default printer.
            pdlg.PrinterSettings = New System.Drawing.Printing.PrinterSettings()
            If pdlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
            End If
        Catch ex As Exception
            ' Any failure in the steps above, whether a database read, a conversion or the file
            ' write, ends up here as a message box, and no partial file write is retried.
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        If (printheadonoff) = 1 Then

            ' Each header part is drawn only when its flag is 1, with its own font, at its stored
            ' x and y in page units.
            e.Graphics.DrawString(printheadname, fntheadettext, Brushes.Black, printheadleftright, printheadupdown)

        End If
        If (companyonoff) = 1 Then
            e.Graphics.DrawString(companyname, fntcom, Brushes.Black, companyleftright, companyupdown)
        End If
        If (companyadd1onoff) = 1 Then
            e.Graphics.DrawString(companyadd1, fntcompadd1, Brushes.Black, companyadd1leftright, companyadd1updown)
        End If
        If (companyadd2onoff) = 1 Then
            e.Graphics.DrawString(companyadd2, fntcompadd2, Brushes.Black, companyadd2leftright, companyadd2updown)
        End If
        If (companyemailonoff) = 1 Then
            e.Graphics.DrawString(companyemail, fntcompemail, Brushes.Black, companyemailleftright, companyemailupdown)
        End If
        If (companywebsiteonoff) = 1 Then
            e.Graphics.DrawString(companywebsite, fntcompwebsite, Brushes.Black, companywebsiteleftright, companywebsiteupdown)
        End If
        If (companymobnoonoff) = 1 Then
            e.Graphics.DrawString(companymobno, fntcompmobno, Brushes.Black, companymobnoleftright, companymobnoupdown)
        End If
        If (companydlnoonoff) = 1 Then
            e.Graphics.DrawString(companydlno, fntcompdlno, Brushes.Black, companydlnoleftright, companydlnoupdown)
        End If
        If (companygstnoonoff) = 1 Then
            e.Graphics.DrawString(companygstno, fntcompgstno, Brushes.Black, companygstnoleftright, companygstnoupdown)

        End If
        If (companyfoodnoonoff) = 1 Then
            e.Graphics.DrawString(companyfoodno, fntcompfoodno, Brushes.Black, companyfoodnoleftright, companyfoodnoupdown)

        End If
        If (companyline1onoff) = 1 Then
            ' The three extra lines and the item header all use the food-number font rather than
            ' fonts of their own.
            e.Graphics.DrawString(companyline1, fntcompfoodno, Brushes.Black, companyline1leftright, companyline1updown)
        End If
        If (companyline2onoff) = 1 Then
            e.Graphics.DrawString(companyline2, fntcompfoodno, Brushes.Black, companyline2leftright, companyline2updown)

        End If
        If (companyline3onoff) = 1 Then
            e.Graphics.DrawString(companyline3, fntcompfoodno, Brushes.Black, companyline3leftright, companyline3updown)

        End If
        If (itemheaderonoff) = 1 Then
            e.Graphics.DrawString(itemheadername, fntcompfoodno, Brushes.Black, itemheaderleftright, itemheaderupdown)

        End If


        Dim line2 As String = ""
        ' These flags are forced to 1 before the loop, so every row always draws serial, name and
        ' batch, and the shared fields stay 1 afterward.
        itemnameonoff = 1
        itemsnoonoof = 1
        itembatchnoonoof = 1
        For j As Integer = 0 To DataGridView1sale.Rows.Count - 1
            ' Rows start at y = 400 and step by one line of the item font: with a 15-unit line
            ' height, row j = 2 sits at 430.
            Dim rowy As Single = 400 + j * fntitemname.GetHeight(e.Graphics)
            If (itemsnoonoof) = 1 Then
                ' The serial, name and batch are drawn at fixed x positions 70, 100 and 200, so a
                ' long name can run into the batch column.
                e.Graphics.DrawString(j + 1, fntitemsno, Brushes.Black, 70, rowy)
            End If
            If (itemnameonoff) = 1 Then
                e.Graphics.DrawString(DataGridView1sale.Rows(j).Cells(0).Value, fntitemname, Brushes.Black, 100, rowy)
            End If
            If (itembatchnoonoof) = 1 Then
                e.Graphics.DrawString(DataGridView1sale.Rows(j).Cells(1).Value, fntitemname, Brushes.Black, 200, rowy)

            End If
        Next
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim fac As New veryficitionaccountandstock
        ' An owned form stays above this form and closes and minimizes with it.
        Me.AddOwnedForm(fac)
        fac.Show()

        ' Binding happens after Show and before the width is set, because Columns(0) exists only
        ' once the productlistshow table has supplied the columns.
        fac.DataGridView1casestock.DataSource = ds.Tables("productlistshow")
        fac.DataGridView1casestock.Columns(0).Width = 400
        fac.Label5.Text = "OPEN"
    End Sub
End Class
