' Fills the one-row `reporta` table with patient, clinic and doctor details for a printout, and
' computes an age in years, months and days from two date pickers. Each insert routine first looks
' up the consultant's qualification and type into `doctorqlf` and `doctortype`, then deletes every
' `reporta` row and inserts one new row. The values come from this form's controls and from
' `homepage` labels. The shared `connection.cmd`, `connection.reader` and `connection.cnt` objects
' are reused by every query here, so each reader is closed before the next command runs. `cam` and
' `pathname` choose where the patient photo comes from, and `Timer1` keeps `lblregtime` current so
' it can be stored as the registration time.
Imports tortanix.connection
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports System.IO
Imports CrystalDecisions.Shared
Imports System.Drawing.Imaging
Imports Microsoft.Office.Interop
Imports KeepAutomation.Barcode.Crystal
Imports System.Drawing
Partial Public Class registrationoldnouse
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only checking the box does any work; unchecking leaves every box as it is. The results go to
    ''' `txtdayedit`, `txtmonthedit` and `txtyearedit`. `txtdays`, `txtmonth` and `txtyear` are set
    ''' to 0 here and are not filled again by this handler, yet those three are what the `reporta`
    ''' inserts send.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        If CheckBox4.Checked = True Then
            txtddold.Text = 0
            txtddtoday.Text = 0
            txtdays.Text = 0
            ' `ToString("dd")` gives two-digit text such as "05", and `Val` later turns it into
            ' the number 5 for the subtraction.
            txtddold.Text = dateofbirthedit.Value.ToString("dd")
            txtddtoday.Text = DATETIMEPIKERreg.Value.ToString("dd")
            ' Day, month and year are each subtracted on their own, then a negative day borrows
            ' from the month and a negative month from the year. Example: birth 2010-03-05
            ' and registration 2024-08-20 give year 14, month 5, day 15.
            txtdayedit.Text = Val(txtddtoday.Text) - Val(txtddold.Text)
            txtmonthold.Text = 0
            txtmonthtoday.Text = 0
            txtmonth.Text = 0
            txtmonthold.Text = dateofbirthedit.Value.ToString("MM")
            txtmonthtoday.Text = DATETIMEPIKERreg.Value.ToString("MM")
            txtmonthedit.Text = Val(txtmonthtoday.Text) - Val(txtmonthold.Text)
            txtyearold.Text = 0
            txtyeartoday.Text = 0
            txtyear.Text = 0
            txtyearold.Text = dateofbirthedit.Value.ToString("yyyy")
            txtyeartoday.Text = DATETIMEPIKERreg.Value.ToString("yyyy")
            txtyearedit.Text = Val(txtyeartoday.Text) - Val(txtyearold.Text)
            ' Borrow example: birth 2010-03-25 and registration 2024-08-20 first give day -5,
            ' which becomes -5 + 31 (July) = 26. The month drops from 5 to 4, and the year stays
            ' 14.
            If Val(txtdayedit.Text) < 0 Then
                ' The borrowed length is that of the month before the registration month, with
                ' year and month both taken from `AddMonths(-1)`. A registration on 2024-01-10
                ' therefore borrows from December 2023, giving `DaysInMonth(2023, 12)` = 31.
                txtdayedit.Text = Val(txtdayedit.Text) + Date.DaysInMonth(DATETIMEPIKERreg.Value.AddMonths(-1).Year, DATETIMEPIKERreg.Value.AddMonths(-1).Month)
                txtmonthedit.Text = Val(txtmonthedit.Text) - 1
            End If
            ' Runs after the day borrow, so a month made negative by that borrow is also caught.
            ' Example: birth 2010-11-05 and registration 2024-08-20 give month -3, which becomes
            ' 9, and year 14 becomes 13.
            If Val(txtmonthedit.Text) < 0 Then
                txtmonthedit.Text = Val(txtmonthedit.Text) + 12
                txtyearedit.Text = Val(txtyearedit.Text) - 1
            End If
        End If
    End Sub
    Sub qrcodewithprit()
        doctorqlf = ""
        doctortype = ""
        ' If several doctors share the name, the loop keeps the last row read. If none match, both
        ' fields keep the empty strings set just above. This lookup must come before the insert,
        ' which sends these fields as `@p27` and `@p28`.
        connection.cmd = New OleDbCommand("select qualification,typeof from doctornameentry where doctorname=?", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@doctorname", cmbconsltantby.Text)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read
            doctorqlf = connection.reader(0)
            doctortype = connection.reader(1)
        Loop
        connection.reader.Close()
        ' `txtregnodublicate` gets the numeric value of the registration number and
        ' `txtregnoextra` gets the raw text. For example, "0042" becomes 42 in the first and stays
        ' "0042" in the second; text that does not start with digits, such as "A12", gives 0.
        txtregnodublicate.Text = Val(txtregno.Text)
        txtregnoextra.Text = txtregno.Text
        ' From here to the end of this routine, a failing statement stops it and the error
        ' reaches the caller.
        On Error GoTo 0
        Dim app As New KeepAutomation.Barcode.Crystal.BarCode
        app.Symbology = KeepAutomation.Barcode.Symbology.QRCode
        app.CodeToEncode = txtotherpay.Text
        ' The barcode is sized in pixels to the picture box that will show it.
        app.X = PictureBox4qrpayment.Width ' Unit Of Measurement = Pixels
        app.Y = PictureBox4qrpayment.Height
        app.BottomMargin = 10
        app.TopMargin = 10
        app.LeftMargin = 10
        app.RightMargin = 20
        app.DisplayText = True
        app.Orientation = KeepAutomation.Barcode.Orientation.Bottom
        app.BarcodeUnit = KeepAutomation.Barcode.BarcodeUnit.Pixcel
        app.ImageFormat = System.Drawing.Imaging.ImageFormat.Png
        app.TextFont = New Font("Arial", 10, FontStyle.Bold)
        ' This second assignment replaces the PNG setting, so the file is written as JPEG,
        ' matching its `.Jpeg` extension.
        app.ImageFormat = ImageFormat.Jpeg
        app.generateBarcodeToImageFile(Application.StartupPath & "\productpic\qrcode\" & txtotherpay.Text & ".Jpeg")
        ' Windows file names ignore case, so the `.jpeg` path here names the same file written as
        ' `.Jpeg` above.
        If File.Exists(Application.StartupPath & "\productpic\qrcode\" & txtotherpay.Text & ".jpeg") Then
            Me.PictureBox4qrpayment.Load(Application.StartupPath & "\productpic\qrcode\" & txtotherpay.Text & ".jpeg")
        Else
            Me.PictureBox4qrpayment.Load(Application.StartupPath & "\productpic\qrcode\" & txtotherpay.Text & ".jpeg")
        End If
        connection.reader.Close()
        ' Every row is removed so that, after the insert, `reporta` holds only this registration.
        connection.cmd = New OleDbCommand("delete from reporta", connection.cnt)
        connection.cmd.ExecuteNonQuery()
        ' Reads the QR JPEG back into a byte array so it can be stored as the binary value bound
        ' to column `ro61`.
        Dim filestream As FileStream = New FileStream(AppDomain.CurrentDomain.BaseDirectory & "\productpic\qrcode\" & Me.txtotherpay.Text & ".Jpeg", FileMode.Open)
        Dim binaryreader As New BinaryReader(filestream)
        Dim byteimage() As Byte = New Byte(filestream.Length) {}
        byteimage = binaryreader.ReadBytes(Convert.ToInt32(filestream.Length))

        ' OLE DB binds `?` placeholders by position, so the `@p` names are ignored and only the
        ' order in which parameters are added matters. Column r15 is skipped, so from `@p15` on
        ' each value lands one column higher: `@p15` (consultant) goes to r16 and `@p41` to r42.
        ' `@p42` to `@p45` fill r47 to r50, the 46th value fills `ro61`, and the last four fill
        ' r51 to r54.
        connection.cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34,r35,r36,r37,r38,r39,r40,r41,r42,r47,r48,r49,r50,ro61,r51,r52,r53,r54) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@p1", txtname.Text)
        connection.cmd.Parameters.AddWithValue("@p2", txtyear.Text)
        connection.cmd.Parameters.AddWithValue("@p3", cmbgender.Text)
        connection.cmd.Parameters.AddWithValue("@p4", datetimetxtdateofbirth.Text)
        connection.cmd.Parameters.AddWithValue("@p5", txtnameofrelation.Text)
        connection.cmd.Parameters.AddWithValue("@p6", txtregno.Text)
        connection.cmd.Parameters.AddWithValue("@p7", DATETIMEPIKERreg.Text)
        connection.cmd.Parameters.AddWithValue("@p8", cmbrefby.Text)
        connection.cmd.Parameters.AddWithValue("@p9", txtrefroomno.Text)
        connection.cmd.Parameters.AddWithValue("@p10", txtpaidfee.Text)
        connection.cmd.Parameters.AddWithValue("@p11", txtremarks.Text)
        connection.cmd.Parameters.AddWithValue("@p12", homepage.Labelcompany.Text)
        connection.cmd.Parameters.AddWithValue("@p13", homepage.Labeladd1.Text)
        connection.cmd.Parameters.AddWithValue("@p14", homepage.Labeladd2.Text)
        connection.cmd.Parameters.AddWithValue("@p15", cmbconsltantby.Text)
        connection.cmd.Parameters.AddWithValue("@p16", txtviewfee.Text)
        connection.cmd.Parameters.AddWithValue("@p17", txtaddress1.Text)
        connection.cmd.Parameters.AddWithValue("@p18", txtmob1.Text)
        connection.cmd.Parameters.AddWithValue("@p19", cmbpatienttype.Text)
        connection.cmd.Parameters.AddWithValue("@p20", cmboccupation.Text)
        connection.cmd.Parameters.AddWithValue("@p21", txtbarcode.Text)
        connection.cmd.Parameters.AddWithValue("@p22", txtno.Text)
        connection.cmd.Parameters.AddWithValue("@p23", homepage.lblemailid.Text)
        connection.cmd.Parameters.AddWithValue("@p24", homepage.lblwebsite.Text)
        connection.cmd.Parameters.AddWithValue("@p25", homepage.lblregno.Text)
        connection.cmd.Parameters.AddWithValue("@p26", homepage.lblmobileno1.Text)
        connection.cmd.Parameters.AddWithValue("@p27", doctorqlf)
        connection.cmd.Parameters.AddWithValue("@p28", doctortype)
        connection.cmd.Parameters.AddWithValue("@p29", txtweight.Text)
        connection.cmd.Parameters.AddWithValue("@p30", cmbselectrelation.Text)
        connection.cmd.Parameters.AddWithValue("@p31", cmbcatogryofpatient.Text)
        connection.cmd.Parameters.AddWithValue("@p32", txtaddress2.Text)
        connection.cmd.Parameters.AddWithValue("@p33", cmbmarotalstatus.Text)
        connection.cmd.Parameters.AddWithValue("@p34", homepage.Label2user.Text)
        ' Combines the registration year and number, for example 2024 and "17" give "2024/17".
        connection.cmd.Parameters.AddWithValue("@p35", DATETIMEPIKERreg.Value.ToString("yyyy") & "/" & txtregno.Text)
        connection.cmd.Parameters.AddWithValue("@p36", txtspo2.Text)
        connection.cmd.Parameters.AddWithValue("@p37", txtprbpm.Text)
        connection.cmd.Parameters.AddWithValue("@p38", cmbtitle.Text)
        connection.cmd.Parameters.AddWithValue("@p39", lblregtime.Text)
        connection.cmd.Parameters.AddWithValue("@p40", cmbcountryname.Text)
        connection.cmd.Parameters.AddWithValue("@p41", txtmanualregno.Text)
        connection.cmd.Parameters.AddWithValue("@p42", cmbnewoldgroup.Text)
        connection.cmd.Parameters.AddWithValue("@p43", txtmob2.Text)
        connection.cmd.Parameters.AddWithValue("@p44", txtbillno.Text)
        connection.cmd.Parameters.AddWithValue("@p45", DateTimePicker1validupto.Text)
        ' This is the 46th parameter added, which matches the 46th column, `ro61`, so the image
        ' bytes land there.
        connection.cmd.Parameters.AddWithValue("@ro61", byteimage)
        connection.cmd.Parameters.AddWithValue("@p47", txtmonth.Text)
        connection.cmd.Parameters.AddWithValue("@p48", txtdays.Text)
        connection.cmd.Parameters.AddWithValue("@p49", txtrighteye.Text)
        connection.cmd.Parameters.AddWithValue("@p50", txtlefteye.Text)
        connection.cmd.ExecuteNonQuery()
        binaryreader.Close()
        filestream.Close()

    End Sub
    ''' <summary>
    ''' Fills `reporta` with the patient's details, either as text only or, when `chkdefultpicture`
    ''' is checked, together with a photo stored as bytes. The photo comes from the camera capture
    ''' or a chosen file.
    ''' </summary>
    Sub printonlywithpic()
        ' The table is emptied before anything else, so no earlier row remains even if a later
        ' step fails.
        connection.cmd = New OleDbCommand("delete from reporta", connection.cnt)
        connection.cmd.ExecuteNonQuery()
        ' Only the doctor lookup is guarded. On an error the message is shown and the routine goes
        ' on, with `doctorqlf` and `doctortype` left empty or holding whatever was read before the
        ' failure.
        Try
            doctorqlf = ""
            doctortype = ""
            connection.cmd = New OleDbCommand("select qualification,typeof from doctornameentry where doctorname=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("@doctorname", cmbconsltantby.Text)
            connection.reader = connection.cmd.ExecuteReader
            Do While connection.reader.Read
                doctorqlf = connection.reader(0)
                doctortype = connection.reader(1)
            Loop
            connection.reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        txtregnodublicate.Text = Val(txtregno.Text)
        txtregnoextra.Text = txtregno.Text
        ' Unchecked inserts a 57-column text row that includes the payment, bank, discount and fee
        ' fields. Checked stores the photo and inserts a shorter 48-column row instead.
        If chkdefultpicture.Checked = False Then
            ' Columns are r1 to r14 and r16 to r58, bound by position, so each `@pN` with N of 15
            ' or more goes to column r(N+1). For example, `@p42` (cash paid) goes to r43 and
            ' `@p57` (doctor fee) to r58.
            connection.cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34,r35,r36,r37,r38,r39,r40,r41,r42,r43,r44,r45,r46,r47,r48,r49,r50,r51,r52,r53,r54,r55,r56,r57,r58) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", connection.cnt)
            connection.cmd.Parameters.AddWithValue("@p1", txtname.Text)
            connection.cmd.Parameters.AddWithValue("@p2", txtyear.Text)
            connection.cmd.Parameters.AddWithValue("@p3", cmbgender.Text)
            connection.cmd.Parameters.AddWithValue("@p4", datetimetxtdateofbirth.Text)
            connection.cmd.Parameters.AddWithValue("@p5", txtnameofrelation.Text)
            connection.cmd.Parameters.AddWithValue("@p6", txtregno.Text)
            connection.cmd.Parameters.AddWithValue("@p7", DATETIMEPIKERreg.Text)
            connection.cmd.Parameters.AddWithValue("@p8", cmbrefby.Text)
            connection.cmd.Parameters.AddWithValue("@p9", txtrefroomno.Text)
            connection.cmd.Parameters.AddWithValue("@p10", txtpaidfee.Text)
            connection.cmd.Parameters.AddWithValue("@p11", txtremarks.Text)
            connection.cmd.Parameters.AddWithValue("@p12", homepage.Labelcompany.Text)
            connection.cmd.Parameters.AddWithValue("@p13", homepage.Labeladd1.Text)
            connection.cmd.Parameters.AddWithValue("@p14", homepage.Labeladd2.Text)
            connection.cmd.Parameters.AddWithValue("@p15", cmbconsltantby.Text)
            connection.cmd.Parameters.AddWithValue("@p16", txtviewfee.Text)
            connection.cmd.Parameters.AddWithValue("@p17", txtaddress1.Text)
            connection.cmd.Parameters.AddWithValue("@p18", txtmob1.Text)
            connection.cmd.Parameters.AddWithValue("@p19", cmbpatienttype.Text)
            connection.cmd.Parameters.AddWithValue("@p20", cmboccupation.Text)
            connection.cmd.Parameters.AddWithValue("@p21", txtbarcode.Text)
            connection.cmd.Parameters.AddWithValue("@p22", txtno.Text)
            connection.cmd.Parameters.AddWithValue("@p23", homepage.lblemailid.Text)
            connection.cmd.Parameters.AddWithValue("@p24", homepage.lblwebsite.Text)
            connection.cmd.Parameters.AddWithValue("@p25", homepage.lblregno.Text)
            connection.cmd.Parameters.AddWithValue("@p26", homepage.lblmobileno1.Text)
            connection.cmd.Parameters.AddWithValue("@p27", doctorqlf)
            connection.cmd.Parameters.AddWithValue("@p28", doctortype)
            connection.cmd.Parameters.AddWithValue("@p29", txtweight.Text)
            connection.cmd.Parameters.AddWithValue("@p30", cmbselectrelation.Text)
            connection.cmd.Parameters.AddWithValue("@p31", cmbcatogryofpatient.Text)
            connection.cmd.Parameters.AddWithValue("@p32", txtaddress2.Text)
            connection.cmd.Parameters.AddWithValue("@p33", cmbmarotalstatus.Text)
            connection.cmd.Parameters.AddWithValue("@p34", homepage.Label2user.Text)
            ' Unlike the photo row, this reference also includes the bill number, for example year
            ' 2024, bill "B7" and registration "17" give "2024/B7/17".
            connection.cmd.Parameters.AddWithValue("@p35", DATETIMEPIKERreg.Value.ToString("yyyy") & "/" & txtbillno.Text & "/" & txtregno.Text)
            connection.cmd.Parameters.AddWithValue("@p36", txtspo2.Text)
            connection.cmd.Parameters.AddWithValue("@p37", txtprbpm.Text)
            connection.cmd.Parameters.AddWithValue("@p38", cmbtitle.Text)
            connection.cmd.Parameters.AddWithValue("@p39", lblregtime.Text)
            connection.cmd.Parameters.AddWithValue("@p40", cmbcountryname.Text)
            connection.cmd.Parameters.AddWithValue("@p41", txtmanualregno.Text)
            connection.cmd.Parameters.AddWithValue("@p42", txtcashpay.Text)
            connection.cmd.Parameters.AddWithValue("@p43", txtotherpay.Text)
            connection.cmd.Parameters.AddWithValue("@p44", cmbbank.Text)
            connection.cmd.Parameters.AddWithValue("@p45", txtchddno.Text)
            connection.cmd.Parameters.AddWithValue("@p46", cmbnewoldgroup.Text)
            connection.cmd.Parameters.AddWithValue("@p47", txtmob2.Text)
            connection.cmd.Parameters.AddWithValue("@p48", txtbillno.Text)
            connection.cmd.Parameters.AddWithValue("@p49", DateTimePicker1validupto.Text)
            connection.cmd.Parameters.AddWithValue("@p50", txtmonth.Text)
            connection.cmd.Parameters.AddWithValue("@p51", txtdays.Text)
            connection.cmd.Parameters.AddWithValue("@p52", txtrighteye.Text)
            connection.cmd.Parameters.AddWithValue("@p53", txtlefteye.Text)
            connection.cmd.Parameters.AddWithValue("@p54", txtdiscountamt.Text)
            connection.cmd.Parameters.AddWithValue("@p55", txtdisper.Text)
            connection.cmd.Parameters.AddWithValue("@p56", txtregfee.Text)
            connection.cmd.Parameters.AddWithValue("@p57", txtdrfee.Text)
            connection.cmd.ExecuteNonQuery()
        Else
            ' `cam` equal to 1 selects the image currently held in `picture1photo` and passes it
            ' to `Helper.SaveImageCapture`.
            If cam = 1 Then
                Helper.SaveImageCapture(picture1photo.Image)
            Else
                ' With no selected path, nothing is copied and any existing photo file for this
                ' registration number is kept.
                If pathname <> "" Then
                    ' The old file is deleted first because `File.Copy` without the overwrite flag
                    ' throws when the target already exists. `File.Delete` does nothing when the
                    ' file is missing.
                    File.Delete(Application.StartupPath + "\patientpic\" + txtregno.Text + ".jpg")
                    File.Copy(pathname, Application.StartupPath + "\patientpic\" + txtregno.Text + ".jpg")
                End If
                ' Only this file branch resets the picture box to the default image; the camera
                ' branch leaves it showing the capture.
                picture1photo.Load(Application.StartupPath + "\patientpic\noregpic.jpg")
            End If
            ' Reset here so a later print does not take the camera path again unless `cam` is set
            ' to 1 once more.
            cam = 0
            ' The table was already emptied at the start; it is emptied again right before this
            ' branch's insert.
            connection.cmd = New OleDbCommand("delete from reporta", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            ' Opening with `FileMode.Open` throws if no photo file exists for this registration
            ' number, and nothing here catches it, so the error reaches the caller and no row is
            ' inserted.
            Dim filestream As FileStream = New FileStream(AppDomain.CurrentDomain.BaseDirectory & "\patientpic\" & Me.txtregno.Text & ".Jpg", FileMode.Open)
            Dim binaryreader As New BinaryReader(filestream)
            Dim byteimage() As Byte = New Byte(filestream.Length) {}
            byteimage = binaryreader.ReadBytes(Convert.ToInt32(filestream.Length))
            binaryreader.Close()
            filestream.Close()
            ' Has 48 columns: r1 to r14, r16 to r42, r47 to r50, `ro61`, r51 and r52. Payment,
            ' discount and eye fields are not sent in this row.
            connection.cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34,r35,r36,r37,r38,r39,r40,r41,r42,r47,r48,r49,r50,ro61,r51,r52) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", connection.cnt)
            connection.cmd.Parameters.AddWithValue("@p1", txtname.Text)
            connection.cmd.Parameters.AddWithValue("@p2", txtyear.Text)
            connection.cmd.Parameters.AddWithValue("@p3", cmbgender.Text)
            connection.cmd.Parameters.AddWithValue("@p4", datetimetxtdateofbirth.Text)
            connection.cmd.Parameters.AddWithValue("@p5", txtnameofrelation.Text)
            connection.cmd.Parameters.AddWithValue("@p6", txtregno.Text)
            connection.cmd.Parameters.AddWithValue("@p7", DATETIMEPIKERreg.Text)
            connection.cmd.Parameters.AddWithValue("@p8", cmbrefby.Text)
            connection.cmd.Parameters.AddWithValue("@p9", txtrefroomno.Text)
            connection.cmd.Parameters.AddWithValue("@p10", txtpaidfee.Text)
            connection.cmd.Parameters.AddWithValue("@p11", txtremarks.Text)
            connection.cmd.Parameters.AddWithValue("@p12", homepage.Labelcompany.Text)
            connection.cmd.Parameters.AddWithValue("@p13", homepage.Labeladd1.Text)
            connection.cmd.Parameters.AddWithValue("@p14", homepage.Labeladd2.Text)
            connection.cmd.Parameters.AddWithValue("@p15", cmbconsltantby.Text)
            connection.cmd.Parameters.AddWithValue("@p16", txtviewfee.Text)
            connection.cmd.Parameters.AddWithValue("@p17", txtaddress1.Text)
            connection.cmd.Parameters.AddWithValue("@p18", txtmob1.Text)
            connection.cmd.Parameters.AddWithValue("@p19", cmbpatienttype.Text)
            connection.cmd.Parameters.AddWithValue("@p20", cmboccupation.Text)
            connection.cmd.Parameters.AddWithValue("@p21", txtbarcode.Text)
            connection.cmd.Parameters.AddWithValue("@p22", txtno.Text)
            connection.cmd.Parameters.AddWithValue("@p23", homepage.lblemailid.Text)
            connection.cmd.Parameters.AddWithValue("@p24", homepage.lblwebsite.Text)
            connection.cmd.Parameters.AddWithValue("@p25", homepage.lblregno.Text)
            connection.cmd.Parameters.AddWithValue("@p26", homepage.lblmobileno1.Text)
            connection.cmd.Parameters.AddWithValue("@p27", doctorqlf)
            connection.cmd.Parameters.AddWithValue("@p28", doctortype)
            connection.cmd.Parameters.AddWithValue("@p29", txtweight.Text)
            connection.cmd.Parameters.AddWithValue("@p30", cmbselectrelation.Text)
            connection.cmd.Parameters.AddWithValue("@p31", cmbcatogryofpatient.Text)
            connection.cmd.Parameters.AddWithValue("@p32", txtaddress2.Text)
            connection.cmd.Parameters.AddWithValue("@p33", cmbmarotalstatus.Text)
            connection.cmd.Parameters.AddWithValue("@p34", homepage.Label2user.Text)
            connection.cmd.Parameters.AddWithValue("@p35", DATETIMEPIKERreg.Value.ToString("yyyy") & "/" & txtregno.Text)
            connection.cmd.Parameters.AddWithValue("@p36", txtspo2.Text)
            connection.cmd.Parameters.AddWithValue("@p37", txtprbpm.Text)
            connection.cmd.Parameters.AddWithValue("@p38", cmbtitle.Text)
            connection.cmd.Parameters.AddWithValue("@p39", lblregtime.Text)
            connection.cmd.Parameters.AddWithValue("@p40", cmbcountryname.Text)
            connection.cmd.Parameters.AddWithValue("@p41", txtmanualregno.Text)
            connection.cmd.Parameters.AddWithValue("@p42", cmbnewoldgroup.Text)
            connection.cmd.Parameters.AddWithValue("@p43", txtmob2.Text)
            connection.cmd.Parameters.AddWithValue("@p44", txtbillno.Text)
            connection.cmd.Parameters.AddWithValue("@p45", DateTimePicker1validupto.Text)
            ' This is the 46th parameter added, so the photo bytes are bound to `ro61`, the 46th
            ' column.
            connection.cmd.Parameters.AddWithValue("@ro61", byteimage)
            connection.cmd.Parameters.AddWithValue("@p47", txtmonth.Text)
            connection.cmd.Parameters.AddWithValue("@p48", txtdays.Text)
            connection.cmd.ExecuteNonQuery()
        End If
    End Sub
    ''' <summary>
    ''' The QR picture box is visible only while this box is checked.
    ''' </summary>
    Private Sub CheckBox7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox7.CheckedChanged
        If CheckBox7.Checked = True Then
            PictureBox4qrpayment.Show()
        Else
            PictureBox4qrpayment.Hide()
        End If
    End Sub
    Private Sub DataGridView3_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView3.KeyDown

    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' `TimeOfDay` returns a `Date` with only a time part, and turning it into text gives just
        ' the time. The printing routines store that label as `@p39`, in column r40.
        lblregtime.Text = TimeOfDay
    End Sub

    ''' <summary>
    ''' Drops column `sno` from table `registration`; if the column or table is missing, the error
    ''' message is shown.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Try
            connection.cmd = New OleDbCommand("alter table registration drop column sno", connection.cnt)
            connection.cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        MsgBox("<- Success ->")
    End Sub

    Private Sub chkautopatientnooff_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkautopatientnooff.CheckedChanged

    End Sub

    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk

    End Sub

    Private Sub SaveFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk

    End Sub

End Class
