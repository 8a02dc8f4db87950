' Fills a staging table with one printable record per sale-grid line and then opens a print
' preview form for the chosen format. The method first empties reporta, then reads the customer's
' account details, and for each grid row looks up the product's unit and HSN code and the matching
' stock batch. It inserts a row that merges header and footer fields from the form, the account
' details and that line's cells. When either QR checkbox is ticked, each record also carries three
' QR images: a UPI payment link, a bill summary and a fixed link. The shared cmd, reader and cnt
' fields are reused step by step, so each reader is closed before the next command runs.
Imports System.Data.OleDb
Imports System.IO
Imports QRCoder
Imports System.Drawing.Imaging
Partial Public Class estimateoutwhosalepos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes no arguments and reads everything from controls on this form and on accountwork. Its
    ''' result is the contents of reporta plus the visible printshow form.
    ''' </summary>
    Public Sub winprint()
        ' Clears rows left from any earlier print so that reporta holds only this bill's lines. It
        ' needs cnt to be open already.
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()

        Dim streetads As String
        Dim emailadd As String
        Dim panadd As String
        Dim adharadd As String
        Dim Pincodenoadd As String
        Dim hqadd As String
        Dim cityadd As String
        Dim printingnameis As String
        Dim React5 As String
        Dim React4 As String


        ' The account is matched by exact name. If several rows match, the loop keeps the last
        ' one. If none match, the local address variables stay Nothing, and txtgstno and
        ' lblstatename keep whatever they already showed.
        cmd = New OleDbCommand("select gstin,statename,pincode,emailno,panno,adharno,regno,hqtname,city,printingname from accountnameentry where accname=?", cnt)
        cmd.Parameters.AddWithValue("?", txtname.Text)
        reader = cmd.ExecuteReader
        ' Each column is converted to a String, so a DBNull value becomes an empty string.
        Try
            While reader.Read
                txtgstno.Text = Convert.ToString(reader(0))
                lblstatename.Text = Convert.ToString(reader(1))
                streetads = Convert.ToString(reader(2))
                emailadd = Convert.ToString(reader(3))
                panadd = Convert.ToString(reader(4))
                adharadd = Convert.ToString(reader(5))
                Pincodenoadd = Convert.ToString(reader(6))
                hqadd = Convert.ToString(reader(7))
                cityadd = Convert.ToString(reader(8))
                printingnameis = Convert.ToString(reader(9))
            End While
        Finally
            reader.Close()
        End Try
        ' Each grid row produces exactly one inserted record, and its sequence number comes from
        ' the loop index.
        For i As Integer = 0 To DataGridView1sale.Rows.Count - 1
            ' The product is looked up by the text of cell 0. React4 and React5 are blanked first,
            ' so a product with no match prints empty unit and HSN values rather than the previous
            ' line's values.
            cmd = New OleDbCommand("select unitname,hsncode from productname where productname=? ", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(0).Value))
            reader = cmd.ExecuteReader
            React4 = ""
            React5 = ""
            While reader.Read
                React4 = reader(0)
                React5 = reader(1)
            End While
            reader.Close()
            ' The stock batch is matched on both the product (cell 0) and the batch number (cell
            ' 1).
            cmd = New OleDbCommand("select expirydate,traderate,batchbarcode,batchmfgname,salerate from stockentry where productname=? and batchno=? ", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(0).Value))
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(1).Value))
            reader = cmd.ExecuteReader
            ' If no batch matches, bdate keeps the default Date value, and the expiry column then
            ' receives that value's MM-yyyy text. saleratemaster is a field that is not reset
            ' here, so an unmatched row carries the previous row's sale rate.
            Dim bdate As Date = Nothing
            Dim traderate As String = Nothing
            Dim str1 As String = Nothing
            Dim str2 As String = Nothing
            While reader.Read
                bdate = reader(0)
                traderate = reader(1)
                str1 = reader(2)
                str2 = reader(3)
                saleratemaster = reader(4)
            End While
            reader.Close()

            ' A plain record is written only when both QR options are off. If either one is
            ' ticked, the other branch builds all three QR images.
            If ckhqrcode.Checked = False And ckhqrcodebilldetails.Checked = False Then
                ' OleDb binds the "?" markers by position, so the order of the AddWithValue calls
                ' below must follow the column list exactly. The column r15 is not in the list, so
                ' the fifteenth value goes to r16.
                cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34,r35,r36,r37,r38,r39,r40,r41,r42,r43,r44,r45,r46,r47,r48,r49,r50,r51,r52,r53,r54,r55,r56,r57,r58,r59,r60,r61,r62,r63,itemactualrate) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                cmd.Parameters.AddWithValue("?", accountwork.Labelcompany.Text)
                cmd.Parameters.AddWithValue("?", accountwork.Labeladdress1.Text)
                ' The same address label fills both r2 and r3.
                cmd.Parameters.AddWithValue("?", accountwork.Labeladdress1.Text)
                cmd.Parameters.AddWithValue("?", txtentryno.Text)
                ' This combines two labels into one text, for example "Bill Amt: 500 , Return Amt:
                ' 0".
                cmd.Parameters.AddWithValue("?", "Bill Amt: " & lblbillamt.Text & " , Return Amt: " & lblreturn.Text)
                ' The If(x, "") form turns an account field that was never read, because no
                ' account matched, into an empty string instead of Nothing.
                cmd.Parameters.AddWithValue("?", If(printingnameis, ""))
                cmd.Parameters.AddWithValue("?", txtaddress1.Text)
                cmd.Parameters.AddWithValue("?", DateTimePicker3entry.Text)
                cmd.Parameters.AddWithValue("?", DateTimePicker3entry.Text)
                cmd.Parameters.AddWithValue("?", txtmobileno.Text)
                cmd.Parameters.AddWithValue("?", DateTimePicker3entry.Text)
                cmd.Parameters.AddWithValue("?", cmbbilltype.Text)
                cmd.Parameters.AddWithValue("?", txtcash.Text)
                cmd.Parameters.AddWithValue("?", cmbonlinetype.Text)
                cmd.Parameters.AddWithValue("?", txtonline.Text)
                cmd.Parameters.AddWithValue("?", If(streetads, ""))
                cmd.Parameters.AddWithValue("?", If(emailadd, ""))
                cmd.Parameters.AddWithValue("?", If(panadd, ""))
                cmd.Parameters.AddWithValue("?", If(adharadd, ""))
                cmd.Parameters.AddWithValue("?", If(Pincodenoadd, ""))
                cmd.Parameters.AddWithValue("?", If(hqadd, ""))
                cmd.Parameters.AddWithValue("?", If(cityadd, ""))
                ' Three fixed "0" values fill r24 to r26.
                cmd.Parameters.AddWithValue("?", "0")
                cmd.Parameters.AddWithValue("?", "0")
                cmd.Parameters.AddWithValue("?", "0")
                cmd.Parameters.AddWithValue("?", txtentryno.Text)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(1).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(2).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(3).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(4).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(5).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(6).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(7).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(18).Value))
                cmd.Parameters.AddWithValue("?", txtamountfooter.Text)
                cmd.Parameters.AddWithValue("?", txtdisfooter.Text)
                cmd.Parameters.AddWithValue("?", txttaxamtfooter.Text)
                cmd.Parameters.AddWithValue("?", txtaddless.Text)
                cmd.Parameters.AddWithValue("?", txtrounded.Text)
                cmd.Parameters.AddWithValue("?", txtnetamt.Text)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(0).Value))
                cmd.Parameters.AddWithValue("?", "0")
                cmd.Parameters.AddWithValue("?", "0")
                cmd.Parameters.AddWithValue("?", txtnotesbill.Text)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(13).Value))
                cmd.Parameters.AddWithValue("?", txtaddress2.Text)
                cmd.Parameters.AddWithValue("?", txtgstno.Text)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(14).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(15).Value))
                cmd.Parameters.AddWithValue("?", If(React4, ""))
                ' The expiry date is reduced to month and year, for example "07-2026".
                cmd.Parameters.AddWithValue("?", bdate.ToString("MM-yyyy"))
                cmd.Parameters.AddWithValue("?", If(traderate, ""))
                cmd.Parameters.AddWithValue("?", If(str1, ""))
                cmd.Parameters.AddWithValue("?", If(str2, ""))
                cmd.Parameters.AddWithValue("?", lblbackdues.Text)
                cmd.Parameters.AddWithValue("?", If(React5, ""))
                cmd.Parameters.AddWithValue("?", txtgstno.Text)
                cmd.Parameters.AddWithValue("?", lblstatename.Text)
                ' This is the 1-based line number. The first grid row gets 1.
                cmd.Parameters.AddWithValue("?", i + 1)
                cmd.Parameters.AddWithValue("?", txtdusesamt.Text)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(8).Value))
                ' This is the sale rate from the stock batch, which can differ from the rate typed
                ' in the grid.
                cmd.Parameters.AddWithValue("?", CStr(saleratemaster))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(19).Value))
                cmd.ExecuteNonQuery()
                ' Clearing the unit here is repeated at the top of the next pass, so the next line
                ' never sees this value.
                React4 = ""
            Else
                Dim strcodeupiname As String
                Dim strcodepayeename As String
                Dim strupiamt As String
                Dim strcodeinr As String
                Dim upilinkimage As String
                Dim urlAddress1 As String
                Dim Url As String

                'qrfromdetails
                strcodeupiname = accountwork.txtupiname.Text
                strcodepayeename = accountwork.txtpayername.Text
                ' Val reads only the leading number and returns a Double, which is then turned
                ' into text. So "1250.50" becomes "1250.5", "1,250" becomes "1", and non-numeric
                ' text becomes "0".
                strupiamt = Val(txtnetamt.Text)
                strcodeinr = "INR"
                ' A UPI payment link with payee address (pa), payee name (pn), amount (am) and
                ' currency (cu). The payee name is URL-escaped; other values are inserted as typed.
                upilinkimage = "upi://pay?pa=" & strcodeupiname & "&pn=" & Uri.EscapeDataString(strcodepayeename) & "&am=" & strupiamt & "&cu=" & strcodeinr & ""

                ' Each QR image is created as a byte array so that it can be stored directly in a
                ' binary report column.
                Dim qrCodeData() As Byte = QRCodeGeneratorModule.GenerateQRCode(upilinkimage)

                ' This is a human-readable summary that combines the bill number, date, net
                ' amount, item count, account name and company name into the second QR code.
                urlAddress1 = "Bill No.=" & txtentryno.Text & "  " & ",Date.=" & DateTimePicker3entry.Text & " " & ",Bill Amt.=" & txtnetamt.Text & " ,No Of item.=" & lblnoofitem.Text & "  " & ",Account Name.=" & txtname.Text & " ,Reguard :=" & accountwork.Labelcompany.Text & ""
                Dim qrCodeData1() As Byte = QRCodeGeneratorModule.GenerateQRCode(urlAddress1)

                ' The third QR code always encodes this fixed link, whatever the bill.
                Url = "https://drive.example/file/d/sample-file/view"
                Dim qrCodeData2() As Byte = QRCodeGeneratorModule.GenerateQRCode(Url)
                reader.Close()
                ' This insert is the same as the plain one, with ro61 to ro63 added for the three
                ' QR images just before itemactualrate. The order of the values must match that.
                cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34,r35,r36,r37,r38,r39,r40,r41,r42,r43,r44,r45,r46,r47,r48,r49,r50,r51,r52,r53,r54,r55,r56,r57,r58,r59,r60,r61,r62,r63,ro61,ro62,ro63,itemactualrate) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                cmd.Parameters.AddWithValue("?", accountwork.Labelcompany.Text)
                cmd.Parameters.AddWithValue("?", accountwork.Labeladdress1.Text)
                cmd.Parameters.AddWithValue("?", accountwork.Labeladdress1.Text)
                cmd.Parameters.AddWithValue("?", txtentryno.Text)
                cmd.Parameters.AddWithValue("?", "Bill Amt: " & lblbillamt.Text & " , Return Amt: " & lblreturn.Text)
                cmd.Parameters.AddWithValue("?", If(printingnameis, ""))
                cmd.Parameters.AddWithValue("?", txtaddress1.Text)
                cmd.Parameters.AddWithValue("?", DateTimePicker3entry.Text)
                cmd.Parameters.AddWithValue("?", DateTimePicker3entry.Text)
                cmd.Parameters.AddWithValue("?", txtmobileno.Text)
                cmd.Parameters.AddWithValue("?", DateTimePicker3entry.Text)
                cmd.Parameters.AddWithValue("?", cmbbilltype.Text)
                cmd.Parameters.AddWithValue("?", txtcash.Text)
                cmd.Parameters.AddWithValue("?", cmbonlinetype.Text)
                cmd.Parameters.AddWithValue("?", txtonline.Text)
                cmd.Parameters.AddWithValue("?", If(streetads, ""))
                cmd.Parameters.AddWithValue("?", If(emailadd, ""))
                cmd.Parameters.AddWithValue("?", If(panadd, ""))
                cmd.Parameters.AddWithValue("?", If(adharadd, ""))
                cmd.Parameters.AddWithValue("?", If(Pincodenoadd, ""))
                cmd.Parameters.AddWithValue("?", If(hqadd, ""))
                cmd.Parameters.AddWithValue("?", If(cityadd, ""))
                cmd.Parameters.AddWithValue("?", "0")
                cmd.Parameters.AddWithValue("?", "0")
                cmd.Parameters.AddWithValue("?", "0")
                cmd.Parameters.AddWithValue("?", txtentryno.Text)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(1).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(2).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(3).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(4).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(5).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(6).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(7).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(18).Value))
                cmd.Parameters.AddWithValue("?", txtamountfooter.Text)
                cmd.Parameters.AddWithValue("?", txtdisfooter.Text)
                cmd.Parameters.AddWithValue("?", txttaxamtfooter.Text)
                cmd.Parameters.AddWithValue("?", txtaddless.Text)
                cmd.Parameters.AddWithValue("?", txtrounded.Text)
                cmd.Parameters.AddWithValue("?", txtnetamt.Text)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(0).Value))
                cmd.Parameters.AddWithValue("?", "0")
                cmd.Parameters.AddWithValue("?", "0")
                cmd.Parameters.AddWithValue("?", txtnotesbill.Text)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(13).Value))
                cmd.Parameters.AddWithValue("?", txtaddress2.Text)
                cmd.Parameters.AddWithValue("?", txtgstno.Text)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(14).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(15).Value))
                cmd.Parameters.AddWithValue("?", If(React4, ""))
                cmd.Parameters.AddWithValue("?", bdate.ToString("MM-yyyy"))
                cmd.Parameters.AddWithValue("?", If(traderate, ""))
                cmd.Parameters.AddWithValue("?", If(str1, ""))
                cmd.Parameters.AddWithValue("?", If(str2, ""))
                cmd.Parameters.AddWithValue("?", lblbackdues.Text)
                cmd.Parameters.AddWithValue("?", If(React5, ""))
                cmd.Parameters.AddWithValue("?", txtgstno.Text)
                cmd.Parameters.AddWithValue("?", lblstatename.Text)
                cmd.Parameters.AddWithValue("?", i + 1)
                cmd.Parameters.AddWithValue("?", txtdusesamt.Text)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(8).Value))
                cmd.Parameters.AddWithValue("?", CStr(saleratemaster))
                ' OleDb ignores parameter names, so "@ro61" to "@ro63" still bind by their
                ' position, after the sale rate and before the grid's cell 19.
                cmd.Parameters.AddWithValue("@ro61", qrCodeData)
                cmd.Parameters.AddWithValue("@ro62", qrCodeData1)
                cmd.Parameters.AddWithValue("@ro63", qrCodeData2)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(19).Value))
                cmd.ExecuteNonQuery()
                ' The unit is cleared in the same way as in the plain branch, which keeps the
                ' per-row reset the same in both paths.
                React4 = ""

            End If
        Next
        ' These two values pass the context and the chosen print format name to printshow before
        ' it is shown.
        printshow.lblcursorstop.Text = "POS"
        printshow.Label1printshow.Text = cmbformatname.Text
        ' Making printshow an owned form keeps it above this form and closes it when this form
        ' closes. Show is non-modal, so winprint returns straight away.
        Me.AddOwnedForm(printshow)
        printshow.Show()
    End Sub
End Class
