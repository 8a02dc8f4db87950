' Builds a ledger for one party when the form loads. It reads the party's opening balance, then
' gathers that party's sales, receipts, sale payments, purchases, vouchers and purchase payments
' into one grid, with debits in column 3 and credits in column 4. Load then totals both columns,
' works out the closing balance, sorts the rows by date and fills a running balance into column 5.
' The two export buttons read only that finished grid and the total boxes, so they rely on Load
' having run first: one writes the rows into a copy of an Excel template, the other fills the
' reporta table for printing.
Imports System.Data.OleDb
Imports System.Data.Odbc
Public Class ladgeraccountsingleproperties
    ''' <summary>
    ''' Reader for the transaction queries in Load; each query closes it, and Finally closes it
    ''' again if an exception left it open.
    ''' </summary>
    Dim rd As OleDbDataReader
    ''' <summary>
    ''' Button13 writes these into every report row and clears both to empty after each row, so only
    ''' the first row can carry a value.
    ''' </summary>
    Dim chno, bankname As String
    Dim TXTTOT, taxtot, onamt, netrnd, cesstaxamt, maxno, onmultibarcode, ongst, onamtcess, gstamtcess, cessamt, totaltaxcess As Decimal
    Dim inc As Integer = 0
    ''' <summary>
    ''' balanceamtprint holds the unsigned closing balance that Button13 repeats on every report
    ''' row.
    ''' </summary>
    Dim A, balanceamtprint, CREDITAMT, balanceamt, netamount, tottalmiddledis, rounded, cessprint, roqty, mrptot, ratetot, plusplus As Decimal
    Dim bcodeflag, editchk, mobchk As Integer
    Dim companyname, groupname As String
    Dim schemevalue As Decimal
    Dim retailbill, invno, roundoff, PARTYDL As Integer
    Dim request As System.Net.WebRequest
    Dim sval As Integer = 0
    Dim netamtmod As Decimal = 0
    Dim valueno, rt, decimalc, salerate, purrate, disbefore, batchqty, negativebill, stopsalemobno As Decimal
    Dim cases As String = 0
    Dim mfg, pack, autoratecal, hsn As String
    Dim hprint As Integer
    Dim salesman, route, TINVAT, phone1, state, commailid, chnomoney, chdate, banknamemoney, personname, formname, add1, add2, tin, phone11, phone2, city, dl, cst, GST, PARTYDLNO, PANCARD, AADHAR, FLN As String
    Dim cotherinfo1, cinvtype, cotherinfo2, ctinvat, cadd1, cmob1, ccstno, cadd2, cmob2, ccompanywork, ctermcon, cterm1, cterm2, cterm3, cterm4, cforcompany As String

    Private Sub ladgeraccountsingle_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown


    End Sub

    ''' <summary>
    ''' The order of steps matters: collect rows, total them, convert dates, sort, then build the
    ''' running balance, which depends on the sorted order.
    ''' </summary>
    Private Sub ladgeraccountsingle_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtdaterange.Text = homepage.DateTimePicker1.Text & " TO " & homepage.DateTimePicker2.Text
        Dim taxamount, amou, amt, totaxamt As Decimal
        Dim da As OleDbConnection = Nothing
        Dim datee As String
        Dim i As Integer
        Dim dates As Date
        Try
            txtopp.Text = 0
            txtdramt.Text = 0
            txtbal.Text = 0
            DataGridView1.Rows.Clear()
            datee = ""
            da = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\tortanix1.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
            da.Open()
            ' Reads oppdr into column 4 and oppcr into column 5 on the cnt connection, not on da.
            ' If several accounts share the name, the last one read wins; if none match, the
            ' opening balance stays 0.
            cmd = New OleDbCommand("select acc.accname,acc.add1,0,acc.mob1,acc.oppdr,acc.oppcr,acc.accgroup,acc.idno,acc.gstin from accountnameentry acc where acc.accname=?", cnt)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            reader = cmd.ExecuteReader

            While (reader.Read = True)
                txtaddress1.Text = reader(1)
                txtpartymob1.Text = reader(3)
                ' The opening balance's sign depends on this exact text. For these groups it is
                ' credit minus debit, otherwise debit minus credit. For example, oppdr 200 and
                ' oppcr 700 give 500 here and -500 otherwise.
                If TextBox1.Text = "COMPANY-SUNDRY CRE" Or TextBox1.Text = "SUPPLIER-SUNDRY CRE" Then
                    txtopp.Text = reader(5) - reader(4)
                Else
                    txtopp.Text = reader(4) - reader(5)
                End If
            End While
            reader.Close()
            DataGridView1.Rows.Clear()
            ' Sale totals go to the debit cell 3 with credit 0. Appending " " turns the date into
            ' text, which is parsed back into a Date after totalling.
            cmd = New OleDbCommand("select sa.entrydate,sa.entryno,sa.totalamt,0,sa.agentname,sa.sidename from saleproperties sa where sa.partyname=?", da)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            rd = cmd.ExecuteReader
            While (rd.Read = True)
                With DataGridView1.Rows
                    .Add(rd(0) & " ", "Sale", rd(1), rd(2), rd(3), 0, 0, rd(4), rd(5), 0)
                End With
            End While
            rd.Close()
            ' Receipts put 0 in debit and recamt in credit, with remarks in cell 6. The stored
            ' type text becomes the row label, and "RECEIPT_PRO" is renamed further down.
            cmd = New OleDbCommand("select mo.recdate,mo.typeof,mo.recno,0,mo.recamt,mo.remarks from moneyreceiptamt mo where mo.pateintname= ?", da)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            rd = cmd.ExecuteReader
            While (rd.Read = True)
                With DataGridView1.Rows
                    .Add(rd(0) & " ", rd(1), rd(2), rd(3), rd(4), 0, rd(5))
                End With
            End While
            rd.Close()
            ' Only sales with a positive paymentamt appear here, as credits numbered "ADJNO-" plus
            ' the sale entry number.
            cmd = New OleDbCommand("select mo.entrydate,mo.entryno,0,mo.paymentamt from saleproperties mo where mo.partyname= ? and mo.paymentamt>0", da)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            rd = cmd.ExecuteReader
            While (rd.Read = True)
                With DataGridView1.Rows
                    .Add(rd(0) & " ", "MRT-Sale", "ADJNO-" & rd(1), rd(2), rd(3))
                End With
            End While
            rd.Close()
            'PUR
            cmd = New OleDbCommand("select sa.entrydate,sa.entryno,0,sa.totalamt,sa.agentname,sa.sidename from purchaseproperties sa where sa.partyname=?", da)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            rd = cmd.ExecuteReader
            While (rd.Read = True)
                With DataGridView1.Rows
                    .Add(rd(0) & " ", "Pur", rd(1), rd(2), rd(3), 0, 0, rd(4), rd(5), 0)
                End With
            End While
            rd.Close()
            ' Vouchers with a positive expamount go on the debit side, with remarks in cell 6.
            cmd = New OleDbCommand("select mo.entrydate,mo.entryno,mo.expamount,0,mo.remarks from voucherhospital mo where mo.accountname= ? and mo.expamount>0", da)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            rd = cmd.ExecuteReader
            While (rd.Read = True)
                With DataGridView1.Rows
                    .Add(rd(0), "Vouchar", rd(1), rd(2), rd(3), 0, rd(4))
                End With
            End While
            rd.Close()
            ' Payments made against purchases appear as debits numbered "ADJNO-" plus the purchase
            ' entry number.
            cmd = New OleDbCommand("select mo.entrydate,mo.entryno,mo.paymentamt,0 from purchaseproperties mo where mo.partyname= ? and mo.paymentamt>0", da)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            rd = cmd.ExecuteReader
            While (rd.Read = True)
                With DataGridView1.Rows
                    .Add(rd(0) & " ", "Vou-Pur", "ADJNO-" & rd(1), rd(2), rd(3))
                End With
            End While
            rd.Close()
            ' All three branches do the same thing: they add cell 3 to the debit box and cell 4 to
            ' the credit box, and Val reads the running text each time.
            For i = 0 To DataGridView1.Rows.Count - 1
                If (TextBox1.Text = "SUPPLIER-SUNDRY CRE") And (txtdramt.Text > txtcramt.Text) Then
                    txtdramt.Text = Val(txtdramt.Text) + DataGridView1.Rows(i).Cells(3).Value
                    txtcramt.Text = Val(txtcramt.Text) + DataGridView1.Rows(i).Cells(4).Value
                ElseIf (TextBox1.Text = "SUPPLIER-SUNDRY CRE" And txtdramt.Text < txtcramt.Text) Then
                    txtdramt.Text = Val(txtdramt.Text) + DataGridView1.Rows(i).Cells(3).Value
                    txtcramt.Text = Val(txtcramt.Text) + DataGridView1.Rows(i).Cells(4).Value

                Else
                    txtdramt.Text = Val(txtdramt.Text) + DataGridView1.Rows(i).Cells(3).Value
                    txtcramt.Text = Val(txtcramt.Text) + DataGridView1.Rows(i).Cells(4).Value
                End If
               
                ' Only the display label changes; the export buttons later copy this renamed text.
                If DataGridView1.Rows(i).Cells(1).Value = "RECEIPT_PRO" Then
                    DataGridView1.Rows(i).Cells(1).Value = "Receipt"
                End If
            Next
            ' For the supplier group the opening balance is subtracted. For example, opening 500,
            ' Dr 300 and Cr 1000 give 300 - 1500 = -1200. Other groups add it, so opening 200, Dr
            ' 500 and Cr 100 give 600.
            If TextBox1.Text = "SUPPLIER-SUNDRY CRE" Then
                txtbal.Text = Math.Round(Val(txtdramt.Text) - Val(Val(txtcramt.Text) + Val(txtopp.Text)), 2)
            Else
                txtbal.Text = Math.Round((Val(txtopp.Text) + Val(txtdramt.Text)) - Val(txtcramt.Text), 2)
            End If
            reader.Close()
            da.Close()

            ' The string dates are parsed back into Date values so the sort below orders them by
            ' time, not as text. A date string that fails to parse throws and ends Load in the
            ' Catch.
            Me.DataGridView1.Columns(0).DefaultCellStyle.Format = "dd/MM/yyyy"
            For i = 0 To DataGridView1.Rows.Count - 1
                datee = DataGridView1.Rows(i).Cells(0).Value
                dates = Date.Parse(datee)
                DataGridView1.Rows(i).Cells(0).Value = dates
            Next
            ' Sorting happens after the totals, so the totals don't depend on order.
            DataGridView1.Sort(Column1, System.ComponentModel.ListSortDirection.Ascending)

            ' This loop must run after the sort, because the balance builds up in grid order. Each
            ' row shows the opening balance, on the side the closing balance takes it, plus total Dr
            ' - total Cr so far, so the last row matches the closing balance. For example, opening
            ' 0, Dr 500 then Cr 800 shows 500, then -300.
            Dim dr As Decimal
            Dim cr As Decimal
            For i = 0 To DataGridView1.Rows.Count - 1
                dr = dr + DataGridView1.Rows(i).Cells(3).Value
                ' The next assignment to cell 5 replaces this value.
                DataGridView1.Rows(i).Cells(5).Value = Math.Abs(Val(dr))
                cr = cr + DataGridView1.Rows(i).Cells(4).Value
                DataGridView1.Rows(i).Cells(5).Value = If(TextBox1.Text = "SUPPLIER-SUNDRY CRE", -1, 1) * CDec(Val(txtopp.Text)) + dr - cr

            Next
            DataGridView1.Select()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If rd IsNot Nothing AndAlso Not rd.IsClosed Then rd.Close()
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            If da IsNot Nothing Then da.Close()
        End Try
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Me.Close()
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Copies the minist.xlsx template from the EXPORT_FILE folder beside the executable to the
    ''' Desktop. If the copy fails, the sub stops before Excel is started.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Try
            FileSystem.FileCopy(Application.StartupPath & "\EXPORT_FILE\" & "minist.xlsx", Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\" & "minist.xlsx")
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' Excel is made visible and a blank workbook is added before the Desktop copy is opened,
        ' so the user sees both.
        Dim xlsapp As New Microsoft.Office.Interop.Excel.Application
        xlsapp.Visible = True
        xlsapp.Workbooks.Add()
        Dim workbook As Microsoft.Office.Interop.Excel.Workbook = xlsapp.Workbooks.Open(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\minist.xlsx")
        Dim sheet1 As Microsoft.Office.Interop.Excel.Worksheet = workbook.Worksheets(1)
        Dim i, j As Integer
        Dim gst, amt As Decimal
        ' Grid rows start at sheet row 6, and grid cells 0-6 go to sheet columns 1-7. Rows 2-4 are
        ' filled afterwards with the date range, the party, the opening balance and the three
        ' totals.
        j = 6
        For i = 0 To DataGridView1.Rows.Count - 1
            sheet1.Cells(j, 1).value = DataGridView1.Rows(i).Cells(0).Value
            sheet1.Cells(j, 2).value = DataGridView1.Rows(i).Cells(1).Value
            sheet1.Cells(j, 3).value = DataGridView1.Rows(i).Cells(2).Value
            sheet1.Cells(j, 4).value = DataGridView1.Rows(i).Cells(3).Value
            sheet1.Cells(j, 5).value = DataGridView1.Rows(i).Cells(4).Value
            sheet1.Cells(j, 6).value = DataGridView1.Rows(i).Cells(5).Value
            sheet1.Cells(j, 7).value = DataGridView1.Rows(i).Cells(6).Value
            j = j + 1
        Next
        sheet1.Cells(2, 2).value = "Date:-" & txtdaterange.Text
        sheet1.Cells(3, 2).value = "M/s :-" & txtname.Text & "-" & txtaddress1.Text
        sheet1.Cells(4, 3).value = "opp:-" & txtopp.Text
        sheet1.Cells(4, 4).value = txtdramt.Text
        sheet1.Cells(4, 5).value = txtcramt.Text
        sheet1.Cells(4, 6).value = txtbal.Text
        ' With alerts off, Save overwrites the Desktop copy without a prompt; Excel stays open
        ' afterwards.
        xlsapp.DisplayAlerts = False
        workbook.Save()
        xlsapp.SaveWorkspace()
    End Sub

    ''' <summary>
    ''' Refills the reporta table with one row per grid row and then shows the print form.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Try
            ' Clearing every row first means the report holds only this ledger.
            cmd = New OleDbCommand("delete from reporta", cnt)
            cmd.ExecuteNonQuery()
            Dim j As Integer
            balanceamtprint = 0
            For j = 0 To DataGridView1.Rows.Count - 1
                ' The same value is set on each pass. Abs drops the sign, so -1200 prints as 1200
                ' and the Dr/Cr side isn't printed.
                balanceamtprint = Math.Abs(Math.Round(Val(txtbal.Text), 2))
                ' OleDb placeholders bind by position, so the parameters below must stay in this
                ' exact order. r5-r8 are literal constants, r15 is not set, and r59 and r60 both
                ' get the 1-based row number.
                cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r59,r60) values(?,?,?,?,'gst','state','" & 0 & "','" & 0 & "',?,?,?,?,?,?,?,?,?,?,?,?,?,?,?," & j + 1 & "," & j + 1 & ")", cnt)
                cmd.Parameters.AddWithValue("?", homepage.Labelcompany.Text)
                cmd.Parameters.AddWithValue("?", homepage.Labeladd1.Text)
                cmd.Parameters.AddWithValue("?", homepage.Labeladd2.Text)
                cmd.Parameters.AddWithValue("?", homepage.Labelmob1.Text)
                ' Prefixing "" turns empty cells into empty strings instead of Nothing.
                cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(j).Cells(0).Value)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(j).Cells(1).Value)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(j).Cells(2).Value)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(j).Cells(3).Value)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(j).Cells(4).Value)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(j).Cells(5).Value)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                cmd.Parameters.AddWithValue("?", txtaddress1.Text)
                cmd.Parameters.AddWithValue("?", txtpartymob1.Text)
                cmd.Parameters.AddWithValue("?", TextBox3.Text)
                cmd.Parameters.AddWithValue("?", "" & chno)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(j).Cells(6).Value)
                cmd.Parameters.AddWithValue("?", "" & bankname)
                cmd.Parameters.AddWithValue("?", "" & balanceamtprint)
                cmd.ExecuteNonQuery()
                chno = ""
                bankname = ""
            Next
            ' printshow gets the label text "minist" before it is shown.
            printshow.Label1printshow.Text = "minist"
            printshow.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
