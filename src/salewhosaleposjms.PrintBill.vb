' Builds the print data for the current sale and opens the print preview form. winprint empties
' reporta, reads the party's details from accountnameentry, and then writes one reporta row per
' sale grid line. Each row joins the party values with the product's unit and HSN code from
' productname, batch details from stockentry, and header and footer values from the form's
' controls. When either QR checkbox is checked, each row also carries three generated QR images. A
' print format is then chosen by comparing state names, and printshow is shown; AddTextParameters
' supplies the positional parameters for both inserts.
Imports System
Imports System.Data.OleDb
Imports System.Math
Imports System.Drawing.Printing
Imports System.Drawing
Imports QRCoder
Imports System.IO

Partial Public Class salewhosaleposjms
    Inherits System.Windows.Forms.Form

    Sub winprint()
        Dim vbatchbarcode, vbatchmfgdate, vbatchmfgname, vunitname, vhsncode As String
        Dim vpincode, vemailno, vpanno, vadharno, vregno, vhqtname, vcity, vprtname As String

        Dim vdate As Date


        ' Clearing reporta first means the preview shows only this bill's lines and none left over
        ' from a previous print.
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("select gstin,statename,pincode,emailno,panno,adharno,regno,hqtname,city,printingname from accountnameentry where accname=?", cnt)
        cmd.Parameters.AddWithValue("@accname", txtname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            ' The party's stored GSTIN is used only when the GST box is empty, "0" or a single
            ' space, so a number typed on the form is kept.
            If txtgstno.Text = "" Or txtgstno.Text = "0" Or txtgstno.Text = " " Then txtgstno.Text = Convert.ToString(reader(0))
            lblstatename.Text = Convert.ToString(reader(1)) : vpincode = Convert.ToString(reader(2))
            vemailno = Convert.ToString(reader(3)) : vpanno = Convert.ToString(reader(4))
            vadharno = Convert.ToString(reader(5)) : vregno = Convert.ToString(reader(6)) : vhqtname = Convert.ToString(reader(7)) : vcity = Convert.ToString(reader(8)) : vprtname = Convert.ToString(reader(9))
        End While
        reader.Close()

        For j = 0 To DataGridView1sale.Rows.Count - 1
            ' Every per-row value is reset so that a product or batch with no matching record does
            ' not inherit the previous line's data. An unmatched batch leaves vdate as
            ' Date.MinValue, which later prints as "01-0001".
            vunitname = "" : vhsncode = "" : vdate = Nothing : vbatchmfgdate = "" : vbatchbarcode = "" : vbatchmfgname = "" : saleratemaster = Nothing
            cmd = New OleDbCommand("select unitname,hsncode from productname where productname=? ", cnt)
            cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1sale.Rows(j).Cells(0).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                vunitname = reader(0) : vhsncode = reader(1)

            End While
            reader.Close()

            ' The batch is matched on product and batch number together, taken from grid cells 0
            ' and 1. If several rows match, the last one read wins.
            cmd = New OleDbCommand("select expirydate,traderate,batchbarcode,batchmfgname,salerate from stockentry where productname=? and batchno=? ", cnt)
            cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1sale.Rows(j).Cells(0).Value))
            cmd.Parameters.AddWithValue("@batchno", Convert.ToString(DataGridView1sale.Rows(j).Cells(1).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                vdate = If(IsDBNull(reader(0)), Nothing, CDate(reader(0))) : vbatchmfgdate = Convert.ToString(reader(1)) : vbatchbarcode = Convert.ToString(reader(2))
                vbatchmfgname = Convert.ToString(reader(3)) : saleratemaster = reader(4)

            End While
            reader.Close()

            'text qr code
            If ckhqrcode.Checked = False And ckhqrcodebilldetails.Checked = False Then
                'add reporta
                cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34,r35,r36,r37,r38,r39,r40,r41,r42,r43,r44,r45,r46,r47,r48,r49,r50,r51,r52,r53,r54,r55,r56,r57,r58,r59,r60,r61,r62,r63,itemactualrate,partycnamt,partybilltime) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                ' OleDb binds parameters by position, so this argument order must follow the
                ' column list exactly. Because r15 is missing from the list, each column from r16
                ' on takes the parameter one position earlier; for example, the 58th value
                ' (lblstatename) goes into r59.
                AddTextParameters(cmd, accountwork.Labelcompany.Text, accountwork.Labeladdress1.Text, accountwork.Labeladdress1.Text, txtentryno.Text, "Bill Amt: " & lblbillamt.Text & " , Return Amt: " & lblreturn.Text, vprtname, txtaddress1.Text, DateTimePicker3entry.Text, DateTimePicker3entry.Text, txtmobileno.Text, DateTimePicker3entry.Text, cmbbilltype.Text, txtcash.Text, cmbonlinetype.Text, txtonline.Text, vpincode, vemailno, vpanno, vadharno, vregno, vhqtname, vcity, 0, 0, 0, txtentryno.Text,
                    DataGridView1sale.Rows(j).Cells(1).Value, DataGridView1sale.Rows(j).Cells(2).Value, DataGridView1sale.Rows(j).Cells(3).Value, DataGridView1sale.Rows(j).Cells(4).Value, DataGridView1sale.Rows(j).Cells(5).Value, DataGridView1sale.Rows(j).Cells(6).Value, DataGridView1sale.Rows(j).Cells(7).Value, DataGridView1sale.Rows(j).Cells(8).Value,
                    txtamountfooter.Text, txtdisfooter.Text, txttaxamtfooter.Text, txtaddless.Text, txtrounded.Text, txtnetamt.Text, DataGridView1sale.Rows(j).Cells(0).Value, 0, 0, 0, DataGridView1sale.Rows(j).Cells(13).Value, txtaddress2.Text, txtgstno.Text, DataGridView1sale.Rows(j).Cells(14).Value, DataGridView1sale.Rows(j).Cells(15).Value,
                    vunitname, vdate.ToString("MM-yyyy"), vbatchmfgdate, vbatchbarcode, vbatchmfgname, lblbackdues.Text, vhsncode, txtgstno.Text, lblstatename.Text)
                ' The 59th parameter is the line serial j+1 and lands in r60, so the first grid
                ' row is stored as 1.
                cmd.Parameters.AddWithValue("?", j + 1)
                ' These six values fill r61, r62, r63, itemactualrate, partycnamt and
                ' partybilltime in that order. saleratemaster is converted to text, so a batch
                ' with no sale rate stores an empty string.
                AddTextParameters(cmd, txtdusesamt.Text, DataGridView1sale.Rows(j).Cells(8).Value, saleratemaster, DataGridView1sale.Rows(j).Cells(20).Value, lblreturn.Text, accountwork.lbltime.Text)
                cmd.ExecuteNonQuery()
                vunitname = ""
            Else
                '1. text QR Code
                Dim upiid As String = accountwork.txtupiname.Text
                Dim VnamePayee As String = accountwork.txtpayername.Text

                ' Val reads the leading number of the net amount, so "250.50" becomes 250.5 and is
                ' written into the payment link as "250.5".
                Dim VAmount As String = Val(txtnetamt.Text)
                Dim Vcurrency As String = "INR"
                Dim vallinput As String
                ' Only the payee name is URI-escaped, so a space in it becomes %20. The UPI id and
                ' the amount are inserted as they stand.
                vallinput = "upi://pay?pa=" & upiid & "&pn=" & Uri.EscapeDataString(VnamePayee) & "&am=" & VAmount & "&cu=" & Vcurrency

                ' This summary text holds the bill number, date, net amount, item count, party and
                ' company, and becomes the second QR image.
                Dim sInput As String = "Bill No.=" & txtentryno.Text & "  ,Date.=" & DateTimePicker3entry.Text & " ,Bill Amt.=" & txtnetamt.Text & " ,No Of item.=" & lblnoofitem.Text & "  ,Account Name.=" & txtname.Text & " ,Reguard :=" & accountwork.Labelcompany.Text
                Dim SInput2 As String = "https://drive.example/file/d/billdetails/view"
                '3.image QR Code all item
                Dim qrcode0 As Byte() = GenerateQRCode(vallinput)
                Dim qrcode As Byte() = GenerateQRCode(sInput)
                Dim qrcode3 As Byte() = GenerateQRCode(SInput2)
                reader.Close()

                ' This column list has no r61, so the QR variant does not store txtdusesamt. It
                ' adds ro61 to ro63 for the images, which makes 67 placeholders against 65 in the
                ' plain insert.
                cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34,r35,r36,r37,r38,r39,r40,r41,r42,r43,r44,r45,r46,r47,r48,r49,r50,r51,r52,r53,r54,r55,r56,r57,r58,r59,r60,r62,r63,ro61,ro62,ro63,itemactualrate,partycnamt,partybilltime) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                AddTextParameters(cmd, accountwork.Labelcompany.Text, accountwork.Labeladdress1.Text, accountwork.Labeladdress1.Text, txtentryno.Text, "Bill Amt: " & lblbillamt.Text & " , Return Amt: " & lblreturn.Text, vprtname, txtaddress1.Text, DateTimePicker3entry.Text, DateTimePicker3entry.Text, txtmobileno.Text, DateTimePicker3entry.Text, cmbbilltype.Text, txtcash.Text, cmbonlinetype.Text, txtonline.Text, vpincode, vemailno, vpanno, vadharno, vregno, vhqtname, vcity, 0, 0, 0, txtentryno.Text,
                    DataGridView1sale.Rows(j).Cells(1).Value, DataGridView1sale.Rows(j).Cells(2).Value, DataGridView1sale.Rows(j).Cells(3).Value, DataGridView1sale.Rows(j).Cells(4).Value, DataGridView1sale.Rows(j).Cells(5).Value, DataGridView1sale.Rows(j).Cells(6).Value, DataGridView1sale.Rows(j).Cells(7).Value, DataGridView1sale.Rows(j).Cells(8).Value,
                    txtamountfooter.Text, txtdisfooter.Text, txttaxamtfooter.Text, txtaddless.Text, txtrounded.Text, txtnetamt.Text, DataGridView1sale.Rows(j).Cells(0).Value, 0, 0, 0, DataGridView1sale.Rows(j).Cells(13).Value, txtaddress2.Text, txtgstno.Text, DataGridView1sale.Rows(j).Cells(14).Value, DataGridView1sale.Rows(j).Cells(15).Value,
                    vunitname, vdate.ToString("MM-yyyy"), vbatchmfgdate, vbatchbarcode, vbatchmfgname, lblbackdues.Text, vhsncode, txtgstno.Text, lblstatename.Text)
                cmd.Parameters.AddWithValue("?", j + 1)
                ' Here r62 and r63 come right after the serial in r60, so the grid rate and master
                ' sale rate shift one position earlier than in the plain insert.
                AddTextParameters(cmd, DataGridView1sale.Rows(j).Cells(8).Value, saleratemaster)
                ' The images are bound as byte arrays rather than through AddTextParameters, which
                ' would turn them into text.
                cmd.Parameters.AddWithValue("@ro61", qrcode0)
                cmd.Parameters.AddWithValue("@ro62", qrcode)
                cmd.Parameters.AddWithValue("@ro63", qrcode3)
                AddTextParameters(cmd, DataGridView1sale.Rows(j).Cells(20).Value, lblreturn.Text, accountwork.lbltime.Text)
                cmd.ExecuteNonQuery()
                vunitname = ""
            End If

        Next

        ' The state name is read again after the loop so that the format choice below uses the
        ' party's stored state.
        cmd = New OleDbCommand("select statename from accountnameentry where accname=?", cnt)
        cmd.Parameters.AddWithValue("@accname", txtname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            lblstatename.Text = reader(0)
        End While
        reader.Close()
        printshow.lblcursorstop.Text = "POS"
        ' When CheckBox6 is checked, the format already in cmbformatname is kept. Otherwise, a
        ' party in the company's own state gets "posbill" and any other gets "posbilligst".
        If CheckBox6.Checked = False Then
            If lblstatename.Text = accountwork.Labelstate.Text Then
                cmbformatname.Text = "posbill"
            Else
                cmbformatname.Text = "posbilligst"
            End If
        End If

        printshow.Label1printshow.Text = cmbformatname.Text


        ' Making printshow an owned form ties it to this form, so it is minimized and closed along
        ' with it.
        Me.AddOwnedForm(printshow)
        printshow.Show()
    End Sub

    ''' <summary>
    ''' Every value is bound with the name "?", since OleDb ignores parameter names and uses only
    ''' their order. Each value is converted to a string first, so the 0 placeholders store "0" and
    ''' a Nothing value stores an empty string.
    ''' </summary>
    Private Shared Sub AddTextParameters(ByVal command As OleDbCommand, ByVal ParamArray values() As Object)
        For Each value As Object In values
            command.Parameters.AddWithValue("?", Convert.ToString(value))
        Next
    End Sub

End Class
