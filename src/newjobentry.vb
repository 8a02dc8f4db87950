' Builds the one-row reporta table that the print preview reads for a service job entry, then
' opens that preview. winprint first empties reporta and reads extra company fields from
' companyinfo for the company shown on accountwork. It then inserts one row that merges those
' fields with this form's inputs. When a QR option is checked, it adds three QR images to that
' row. The shared connection cnt and the shared cmd and reader variables carry every step.
Imports System.Data.OleDb
Partial Public Class newjobentry
    Inherits System.Windows.Forms.Form

    Sub winprint()

        Dim vaddress2 As String
        Dim vcityname As String
        Dim vemailid As String
        Dim vpincode As String
        Dim vregno As String
        Dim vwebsite As String

        ' This must run before the insert, because the QR update below has no where clause and
        ' would otherwise overwrite every leftover row.
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("select address2,emailid,website,regno,cityname from companyinfo where companyname=?", cnt)
        cmd.Parameters.AddWithValue("?", accountwork.Labelcompany.Text)
        reader = cmd.ExecuteReader
        ' If several companies match, the last row wins. If none match, the variables stay
        ' Nothing.
        While reader.Read
            vaddress2 = reader(0).ToString()
            vemailid = reader(1).ToString()
            vwebsite = reader(2).ToString()
            vregno = reader(3).ToString()
            vcityname = reader(4).ToString()
        End While
        reader.Close()

        ' OleDb binds placeholders by position, so the 36 values below must follow the 36 question
        ' marks in order. The quoted columns store their own names as text.
        cmd = New OleDbCommand("insert into reporta(companyname,companyadd1,companyadd2,companygstin,companyemailid,companyphone1,companyphone2,companystate,companyregno,companywesite,companypincode,companycityname,partyname,partyadd1,partyadd2,partyadd3,partymob1,partymob2,partymob3,partypincode,partyrelation,partyrelationname,partygender,partyageyear,partyagemonth,partyagedays,partyagestate,partybilldate,partybillno,partyotherdate,itemservicename,itemcompany,itemserialno,r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,partybillamt,partycashrec,r11,r12) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,'partyadd2','partyadd3',?,'partymob2','partymob3','partypincode','partyrelation','partyrelationname','partygender','partyageyear','partyagemonth','partyagedays',?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
        ' This array fills the placeholders in order. For example, txtstate lands in
        ' partyagestate, txtbalanceamt in r10 and txtserviceamt in partybillamt.
        Dim values() As String = {accountwork.Labelcompany.Text, accountwork.Labeladdress1.Text, vaddress2, accountwork.Labelgstno.Text, vemailid, accountwork.Labelmobileno.Text, accountwork.Labelmobileno.Text, accountwork.Labelstate.Text, vregno, vwebsite, vpincode, vcityname, txtaccountname.Text, txtaddress1.Text, txtmobileno.Text, txtstate.Text, DateTimePicker1rec.Text, txtentryno.Text, DateTimePicker2exp.Text, txtmodel.Text, cmbbrand.Text, txtserialimeino.Text, cmbbatteryrec.Text, cmbchargerrec.Text, cmbram.Text, cmbhddsdd.Text, txtbatteryserial.Text, txtchargerserial.Text, txtramserial.Text, txthddssdserial.Text, RichTextBox1.Text, txtbalanceamt.Text, txtserviceamt.Text, txtrecamt.Text, RichTextBox2.Text, RichTextBox3.Text}
        For Each value As String In values
            ' Nothing, such as an unmatched company field, is stored as an empty string.
            cmd.Parameters.AddWithValue("?", If(value, ""))
        Next
        cmd.ExecuteNonQuery()
        ' With either QR option checked, the report row also carries the QR images.
        If ckhqrcode.Checked = True Or ckhqrcodebilldetails.Checked = True Then
            Dim loadssg As String = accountwork.txtupiname.Text
            Dim loadbnh As String = accountwork.txtpayername.Text
            ' Val reads the leading number, so "250.50" gives "250.5" and text that is not a
            ' number gives "0".
            Dim amount As String = Val(txtserviceamt.Text)
            Dim ssgtr As String = "INR"
            'Generate UPI payment link
            Dim data As String = "upi://pay?pa=" & loadssg & "&pn=" & Uri.EscapeDataString(loadbnh) & "&am=" & amount & "&cu=" & ssgtr
            ' Only the payee name is escaped. The UPI id is placed as typed.
            Dim qrImageBytes1() As Byte = QRCodeGeneratorModule.GenerateQRCode(data)

            'textbox data
            Dim data2 As String = "Bill No.=" & txtentryno.Text & "  ,Date.=" & DateTimePicker1rec.Text & " ,Bill Amt.=" & txtserviceamt.Text & " ,No Of item.=" & 1 & "  ,Account Name.=" & txtaccountname.Text & " ,Reguard :=" & accountwork.Labelcompany.Text
            ' The item count is fixed at 1 whatever the entry holds.
            Dim qrImageBytes2() As Byte = QRCodeGeneratorModule.GenerateQRCode(data2)

            'textbox document link
            Dim data3 As String = "https://files.example/document/view"
            ' This link is a constant, so this image is the same on every print.
            Dim qrImageBytes3() As Byte = QRCodeGeneratorModule.GenerateQRCode(data3)


            reader.Close()
            ' reporta holds only this job's row, so the three QR images go into its ro61 to ro63.
            cmd = New OleDbCommand("update reporta set ro61=?,ro62=?,ro63=?", cnt)
            ' OleDb ignores these parameter names and uses only their order.
            cmd.Parameters.AddWithValue("@ro61", qrImageBytes1)
            cmd.Parameters.AddWithValue("@ro62", qrImageBytes2)
            cmd.Parameters.AddWithValue("@ro63", qrImageBytes3)
            cmd.ExecuteNonQuery()
        End If

        ' The preview receives the chosen format name before it is shown.
        printshow.Label1printshow.Text = cmbformatname.Text
        Me.AddOwnedForm(printshow)
        printshow.Show()
    End Sub

End Class
