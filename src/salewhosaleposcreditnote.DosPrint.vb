' Builds a plain-text credit-note receipt for a character printer and also draws the same header
' fields as graphics for a PrintDocument page. dosprint reads the account and company tables, then
' appends text in order: printer control prefixes, header lines gated by class-level on/off flags,
' the customer block, one fixed-width row per sale-grid row, and the footer totals. It writes the
' text to new.txt in the startup folder and then shows a print dialog. The PrintPage handler reads
' the same flags, coordinates and font fields as dosprint, and draws each enabled header field and
' three item columns per grid row.
Imports System.Drawing.Printing

Partial Public Class salewhosaleposcreditnote
    Inherits System.Windows.Forms.Form

#Region "ITEM FORMAT"


#End Region

    Public Sub dosprint()
        Try
            Dim fontsale As String
            Dim fontcredit As String
            Dim fontdebit As String
            Dim fontpurchase As String
            Dim fontside As String
            Dim fontside1 As String
            Dim fontside2 As String
            Dim fontside3 As String
            Dim fontside4 As String
            Dim fontside5 As String
            Dim fontside6 As String
            Dim fontside7 As String
            Dim fontside8 As String
            Dim compgstno As String
            Dim fontcomptime As String
            Dim compname As String
            Dim fontnormal As String
            Dim fontcompadd1 As String
            Dim fontcompadd2 As String
            Dim fontcompphno As String
            Dim comppanno As String
            Dim fontcompdlnsn As String
            Dim fonttaxno As String
            Dim fontprintnormal As String
            Dim fontprintnull As String
            Dim fnpage As String
            Dim str As String = ""

            Dim in1 As String = ""
            Dim in2 As String = ""
            Dim in4 As String
            ' OleDb binds "?" placeholders by position, so the parameter name "@accname" is only a
            ' label and the single added value fills the one placeholder.
            connection.cmd = New OleDb.OleDbCommand("select * from accountnameentry where accname=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("@accname", Me.txtname.Text)
            connection.reader = connection.cmd.ExecuteReader

            While connection.reader.Read


            End While
            connection.reader.Close()
            ' Columns are read by ordinal, 1 and 6. With several company rows the last row read
            ' wins, and with none both variables keep their initial Nothing.
            connection.cmd = New OleDb.OleDbCommand("select * from companyinfo", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader

            While connection.reader.Read
                compname = connection.reader(1)
                comppanno = connection.reader(6)

            End While
            connection.reader.Close()
            Dim asci As System.Text.Encoding = System.Text.Encoding.ASCII
            ' Character code 27 is the ASCII escape character, and each control sequence below is
            ' this prefix followed by letters or digits.
            fnpage = asci.GetString(New Byte() {27})

            fontsale = fnpage + "E"
            fontprintnormal = fnpage + "F"
            fontprintnull = fnpage + "j9"
            ' Five copies of the "j9" sequence lead the output, ahead of any printable text.
            str = str & fontprintnull & fontprintnull & fontprintnull & fontprintnull & fontprintnull

            ' Each header block is added only when its flag is exactly 1, and any other value
            ' skips it. The values of the position variables are appended as text right after the
            ' field, not used as coordinates.
            If printheadonoff = 1 Then


                str = str & fontsale & printheadname & printheadleftright & printheadupdown & fontprintnormal & ControlChars.CrLf
            End If
            If companyonoff = 1 Then

                ' The company line is placed between the "W1" and "W0" sequences, so its settings
                ' end before the address lines.
                str = str & fnpage & "W1" & fontsale & fontside1 & companyleftright & companyupdown & fontprintnormal & fnpage & "W0" & ControlChars.CrLf
            End If
            If companyadd1onoff = 1 Then

                ' Address, email, website, mobile and licence lines each get a tab before and
                ' after the value, then a line break.
                str = str & ControlChars.Tab & companyadd1 & companyadd1leftright & companyadd1updown & ControlChars.Tab & ControlChars.CrLf
            End If
            If companyadd2onoff = 1 Then

                str = str & ControlChars.Tab & companyadd2 & companyadd2leftright & companyadd2updown & ControlChars.Tab & ControlChars.CrLf
            End If
            If companyemailonoff = 1 Then

                str = str & ControlChars.Tab & companyemail & companyemailleftright & companyemailupdown & ControlChars.Tab & ControlChars.CrLf
            End If
            If companywebsiteonoff = 1 Then

                str = str & ControlChars.Tab & companywebsite & companywebsiteleftright & companywebsiteupdown & ControlChars.Tab & ControlChars.CrLf
            End If
            If companymobnoonoff = 1 Then

                str = str & ControlChars.Tab & companymobno & companymobnoleftright & companymobnoupdown & ControlChars.Tab & ControlChars.CrLf
            End If
            If companydlnoonoff = 1 Then

                str = str & ControlChars.Tab & companydlno & companydlnoleftright & companydlnoupdown & ControlChars.Tab & ControlChars.CrLf
            End If

            str = str & in4 & ControlChars.CrLf
            str = str & "-------------------" & ControlChars.CrLf

            ' LSet pads or cuts to an exact width. A name "ABC" becomes "ABC" plus 17 spaces, and
            ' a 25-character name is cut to its first 20, so the date starts at the same column
            ' each time.
            str = str & fontsale & "" & LSet(Me.txtname.Text, 20) & fontprintnormal & "," & fontsale & ", DATE: " & Me.DateTimePicker1.Text & fontsale & LSet("", 1) & ControlChars.CrLf

            str = str & "" & LSet(Me.txtaddress1.Text, 20) & "INVNO:" & Me.txtinvno.Text & fontprintnormal & ControlChars.CrLf
            str = str & "" & LSet(Me.txtaddress2.Text, 20) & ControlChars.CrLf
            str = str & "MOB :" & LSet(Me.txtmobileno.Text, 15) & ControlChars.CrLf

            str = str & "-------------------" & ControlChars.CrLf

            ' The column titles are spaced to line up roughly with the field widths used in the
            ' row loop below.
            str = str & "SNO:PARTICULARS       " & LSet(":", 1) & "MRP " & LSet("", 1) & "RATE" & LSet("", 1) & "QTY" & LSet("", 1) & " DIS%" & LSet("", 2) & "NET AMT" & LSet("", 2) & ControlChars.CrLf
            str = str & "-------------------------" & ControlChars.CrLf
            Dim z As Integer
            Dim rno As Integer
            Dim i As Decimal
            Dim rate As Double
            Dim bindrate As String
            ' Each grid row gives one text line of 50 characters before CrLf, made of field widths
            ' 3+1+18+1+5+1+5+1+4+1+2+1+7. The columns are item name in cell 0, cells 2, 3 and 4,
            ' the discount from cell 5 and the net amount from cell 12.
            For rno = 0 To Me.DataGridView1sale.Rows.Count() - 1
                z = 0
                i = 4
                ' Val gives 0 for an empty or non-numeric cell, so a row with no value in cell 17
                ' gives "0.00".
                rate = Val(Me.DataGridView1sale.Rows(rno).Cells(17).Value)
                bindrate = rate.ToString("F2")
                ' Convert.ToInt16 on a Double rounds to the nearest whole number, with halves
                ' going to the even neighbour: 12.34 gives 12 and 7.5 gives 8. The 2-wide LSet
                ' then keeps only the first two characters, so 100 prints as "10".
                str = str & LSet((rno + 1), 3) & LSet(":", 1) & LSet(Me.DataGridView1sale.Rows(rno).Cells(0).Value, 18) & LSet(":", 1) & LSet(Me.DataGridView1sale.Rows(rno).Cells(2).Value, 5) & LSet("", 1) & LSet(Me.DataGridView1sale.Rows(rno).Cells(3).Value, 5) & LSet("", 1) & LSet(Me.DataGridView1sale.Rows(rno).Cells(4).Value, 4) & LSet("", 1) & LSet(CStr(Convert.ToInt16(Val(Me.DataGridView1sale.Rows(rno).Cells(5).Value))), 2) & LSet("", 1) & LSet(Me.DataGridView1sale.Rows(rno).Cells(12).Value, 7) & ControlChars.CrLf

            Next

            str = str & "----------------------- " & ControlChars.CrLf
            ' Math.Round(…, 2) keeps two decimals, so "123.456" prints as 123.46. The word
            ' "remarks" is a literal here, not a field value.
            str = str & "REMARKS :" & LSet("remarks", 10) & ControlChars.Tab & "        SALE AMOUNT:" & Math.Round(Val(Me.txtamountfooter.Text), 2) & fontprintnormal & ControlChars.CrLf
            str = str & "NO OF ITEM-" & LSet(0, 10) & ControlChars.Tab & "DISCOUNT:" & Me.txtdisfooter.Text & ControlChars.CrLf
            ' CGST and SGST are each half the tax footer: "37.50" gives 18.75 on both lines.
            ' Chr(15) and Chr(18) go around the 10-wide left field on each of these four footer
            ' lines.
            str = str & Chr(15) & LSet(fontdebit, 10) & Chr(18) & ControlChars.Tab & "CGST       :" & ControlChars.Tab & Val(Me.txttaxamtfooter.Text) / 2 & ControlChars.CrLf
            str = str & Chr(15) & LSet(fontpurchase, 10) & Chr(18) & ControlChars.Tab & "SGST       :" & ControlChars.Tab & Val(Me.txttaxamtfooter.Text) / 2 & ControlChars.CrLf
            ' The adjustment and rounded-off values are copied as typed, without Val or
            ' formatting.
            str = str & Chr(15) & LSet(fontside2, 10) & Chr(18) & ControlChars.Tab & "ADJ(+/-):" & ControlChars.Tab & Me.txtaddless.Text & ControlChars.CrLf
            str = str & Chr(15) & LSet("----", 10) & Chr(18) & ControlChars.Tab & "ROUNDED OFF    :" & ControlChars.Tab & Me.txtrounded.Text & ControlChars.CrLf
            str = str & "----------------------- " & ControlChars.CrLf
            str = str & "----------------------- " & ControlChars.CrLf
            str = str & "!! Thank For Visit Again !! " & ControlChars.CrLf
            str = str & "-------------------------------------------------------------------------------" & ControlChars.CrLf
            str = str & Chr(15) & fonttaxno & Chr(18) & ControlChars.CrLf
            str = str & Chr(15) & fontcompdlnsn & Chr(18) & ControlChars.CrLf

            ' Eight CrLf pairs add blank lines after the last footer line.
            str = str & ControlChars.CrLf
            str = str & ControlChars.CrLf
            str = str & ControlChars.CrLf
            str = str & ControlChars.CrLf
            str = str & ControlChars.CrLf
            str = str & ControlChars.CrLf
            str = str & ControlChars.CrLf
            str = str & ControlChars.CrLf

            ' WriteAllText replaces new.txt on every call, so the file holds only the most recent
            ' receipt.
            System.IO.File.WriteAllText(Application.StartupPath & "\new.txt", str)
            Dim pd As PrintDialog = New PrintDialog()
            pd.PrinterSettings = New System.Drawing.Printing.PrinterSettings()
            If pd.ShowDialog() = DialogResult.OK Then
            End If
        Catch ex As Exception
            ' Any exception from the queries, the grid reads or the file write stops the build and
            ' shows only its message. No file is written if the failure comes before the write.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Draws the header fields at their configured coordinates with their own font fields, each
    ''' only when its flag is exactly 1, then draws item columns for every sale-grid row.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        If printheadonoff = 1 Then
            e.Graphics.DrawString(printheadname, fntheadettext, Brushes.Black, printheadleftright, printheadupdown)
        End If
        If companyonoff = 1 Then
            e.Graphics.DrawString(companyname, fntcom, Brushes.Black, companyleftright, companyupdown)
        End If
        If companyadd1onoff = 1 Then
            e.Graphics.DrawString(companyadd1, fntcompadd1, Brushes.Black, companyadd1leftright, companyadd1updown)
        End If
        If companyadd2onoff = 1 Then
            e.Graphics.DrawString(companyadd2, fntcompadd2, Brushes.Black, companyadd2leftright, companyadd2updown)
        End If
        If companyemailonoff = 1 Then
            e.Graphics.DrawString(companyemail, fntcompemail, Brushes.Black, companyemailleftright, companyemailupdown)
        End If
        If companywebsiteonoff = 1 Then
            e.Graphics.DrawString(companywebsite, fntcompwebsite, Brushes.Black, companywebsiteleftright, companywebsiteupdown)
        End If
        If companymobnoonoff = 1 Then
            e.Graphics.DrawString(companymobno, fntcompmobno, Brushes.Black, companymobnoleftright, companymobnoupdown)
        End If
        If companydlnoonoff = 1 Then
            e.Graphics.DrawString(companydlno, fntcompdlno, Brushes.Black, companydlnoleftright, companydlnoupdown)
        End If
        If companygstnoonoff = 1 Then
            e.Graphics.DrawString(companygstno, fntcompgstno, Brushes.Black, companygstnoleftright, companygstnoupdown)
        End If
        If companyfoodnoonoff = 1 Then
            e.Graphics.DrawString(companyfoodno, fntcompfoodno, Brushes.Black, companyfoodnoleftright, companyfoodnoupdown)
        End If
        ' The three free-text lines and the item header reuse the food-number font rather than
        ' fonts of their own.
        If companyline1onoff = 1 Then
            e.Graphics.DrawString(companyline1, fntcompfoodno, Brushes.Black, companyline1leftright, companyline1updown)
        End If
        If companyline2onoff = 1 Then
            e.Graphics.DrawString(companyline2, fntcompfoodno, Brushes.Black, companyline2leftright, companyline2updown)
        End If
        If companyline3onoff = 1 Then
            e.Graphics.DrawString(companyline3, fntcompfoodno, Brushes.Black, companyline3leftright, companyline3updown)
        End If

        If itemheaderonoff = 1 Then
            e.Graphics.DrawString(itemheadername, fntcompfoodno, Brushes.Black, itemheaderleftright, itemheaderupdown)
        End If

        Dim rno As Integer
        Dim nospace As String = ""
        ' These three flags are set to 1 on every page event, so the serial, name and batch
        ' columns are always drawn whatever earlier value they held.
        itemnameonoff = 1
        itemsnoonoof = 1
        itembatchnoonoof = 1
        ' The x positions 70, 100 and 200 and the y of 400 are constants, so the value of rno does
        ' not change where a row is drawn.
        For rno = 0 To Me.DataGridView1sale.Rows.Count() - 1

            If itemsnoonoof = 1 Then
                ' The Integer rno + 1 is passed where DrawString takes a String, so it relies on
                ' implicit conversion, which Option Strict Off allows.
                e.Graphics.DrawString(rno + 1, fntitemsno, Brushes.Black, 70, 400)
            End If
            If itemnameonoff = 1 Then
                e.Graphics.DrawString(Me.DataGridView1sale.Rows(rno).Cells(0).Value, fntitemname, Brushes.Black, 100, 400)
            End If
            If itembatchnoonoof = 1 Then
                ' The batch column reads cell 1 and uses the item-name font. The text receipt in
                ' dosprint does not include cell 1.
                e.Graphics.DrawString(Me.DataGridView1sale.Rows(rno).Cells(1).Value, fntitemname, Brushes.Black, 200, 400)
            End If
        Next
    End Sub
End Class
