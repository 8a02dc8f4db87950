' Saves an outpatient visit entered on this form and fills the reporta table with one row per
' diagnosis row for printing. The done-button handler first checks the registration number and
' adds a placeholder row to each empty grid. When CheckBox1 is ticked, it copies the chosen image
' files, looks up the doctor's qualification and type, rewrites reporta and shows opdprintview.
' When the user answers Yes to the confirmation box, it writes the visit to opd, each diagnosis
' row to opddetail and each lab row to opdtestdetails, rewrites reporta in a second column layout,
' shows the print view again and resets the form. All database work goes through the shared cnt
' connection and the shared cmd and reader variables, and the class-level doctorqlf and Doctortype
' carry the doctor lookup into both reporta layouts.
Imports System.Data.OleDb
Imports System.Data
Imports System.IO
Partial Public Class opd
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These are class-level, so they keep their values between clicks. If the doctor lookup finds
    ''' no row, or is skipped because CheckBox1 is unticked, the reporta inserts reuse what an
    ''' earlier click left; a value still Nothing becomes "" through the &amp; "" below. When
    ''' pathname is not empty, it names the source file that is copied into the photo and document
    ''' folders. unitnameopd is reset to "" before each diagnosis row's lookup.
    ''' </summary>
    Dim doctorqlf, Doctortype, pathname, unitnameopd As String

    ''' <summary>
    ''' Nothing is written unless txtsearchregno has text. The steps before the Try (file copies,
    ''' doctor lookup, first reporta fill) are not guarded, so an exception there leaves the
    ''' handler. Exceptions inside the Try are only shown as a message. No transaction spans the
    ''' inserts, so rows already written before a failure stay in the database.
    ''' </summary>
    Private Sub btndone_Click(sender As System.Object, e As System.EventArgs) Handles btndone.Click
        If txtsearchregno.Text = "" Then
            MsgBox("PLS FILL REGISTRATION NO")
            Exit Sub
        End If
        ' The placeholder row makes every per-row loop below run at least once, so reporta and
        ' opddetail get a row even when no diagnosis was entered. Its ten values fill cells 0–9:
        ' "Edit" in the product cell, zeros in cells 1–4, then registration no, old registration
        ' no, name, visit date and doctor in cells 5–9.
        If DataGridView1diagnocis.Rows.Count = 0 Then
            DataGridView1diagnocis.Rows.Add(New Object() {"Edit", 0, 0, 0, 0, txtsearchregno.Text, cmboldregno.Text, txtname.Text, DateTimePicker1opddate.Text, cmbdoctorname.Text})
        End If
        ' Cell 0 is the only lab cell saved to opdtestdetails, so an empty lab grid saves one row
        ' holding 0 for this visit.
        If DataGridView1labtest.Rows.Count = 0 Then
            DataGridView1labtest.Rows.Add(New Object() {0, 0, 0, 0, DateTimePicker1opddate.Text})
        End If


        ' CheckBox1 selects the print-before-save path. reporta is emptied first so that it holds
        ' only the rows written below for this visit.
        If CheckBox1.Checked = True Then
            cmd = New OleDbCommand("delete from reporta", cnt)
            Dim filestreamw As FileStream
            Dim binarywriterw As BinaryReader
            Dim imagedata() As Byte
            cmd.ExecuteNonQuery()
            ' The old file is deleted first because File.Copy without an overwrite flag throws
            ' when the target exists, while File.Delete does not throw for a missing file. The
            ' copy runs before the Chkpic read below, so a newly chosen picture is the one stored
            ' in ro61.
            If pathname <> "" Then


                File.Delete((Application.StartupPath & "\patientpic\" & txtregno.Text & ".jpg"))
                File.Copy(pathname, Application.StartupPath & "\patientpic\" & txtregno.Text & ".jpg")
            End If
            Me.picture1photo.Load(Application.StartupPath & "\patientpic\noregpic.jpg")
            ' Copies the same pathname file into a folder named "<txtregno>-<txtname>" under
            ' patientdoc, using txtuploaddocname as the file name. File.Copy does not create
            ' folders, so that folder must already exist or the copy throws.
            If chkpatientdocupload.Checked = True Then
                If pathname <> "" Then
                    File.Delete((Application.StartupPath & "\patientdoc\" & txtregno.Text & "-" & txtname.Text & "\" & txtuploaddocname.Text & ".jpg"))

                    File.Copy(pathname, Application.StartupPath & "\patientdoc\" & txtregno.Text & "-" & txtname.Text & "\" & txtuploaddocname.Text & ".jpg")
                End If
                PictureBox2uploaddoc.Load(Application.StartupPath & "\patientdoc\nodoc.jpg")
            End If
            ' If several rows match, the loop keeps the last one. If none match, the class fields
            ' keep their earlier values. The reader is closed before the next command runs on cnt,
            ' because the connection is busy while a reader is open.
            cmd = New OleDbCommand("select qualification,typeof from doctornameentry where doctorname=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbdoctorname.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                doctorqlf = reader(0)
                Doctortype = reader(1)
            End While
            reader.Close()

            ' When the photo file for txtregno is missing, the insert without ro61 below is used
            ' instead.
            If Chkpic.Checked = True AndAlso File.Exists(AppDomain.CurrentDomain.BaseDirectory + "\patientpic\" & txtregno.Text & ".Jpg") Then

                ' Reads the whole photo into imagedata once, before the loop, so every reporta row
                ' of this visit gets the same image bytes.
                filestreamw = New FileStream(AppDomain.CurrentDomain.BaseDirectory + "\patientpic\" & txtregno.Text & ".Jpg", FileMode.Open)
                binarywriterw = New BinaryReader(filestreamw)
                ReDim imagedata(filestreamw.Length)
                imagedata = binarywriterw.ReadBytes(filestreamw.Length)
                binarywriterw.Close()
                filestreamw.Close()


                ' Each diagnosis row becomes one reporta row. Its product name in cell 0 is looked
                ' up for a unit name; for the "Edit" placeholder that lookup normally finds
                ' nothing, which leaves unitnameopd as "".
                For icount As Integer = 0 To DataGridView1diagnocis.Rows.Count() - 1
                    unitnameopd = ""
                    cmd = New OleDbCommand("select unitname from productname where productname=?", cnt)
                    cmd.Parameters.AddWithValue("?", DataGridView1diagnocis.Rows(icount).Cells(0).Value & "")
                    reader = cmd.ExecuteReader
                    While reader.Read
                        unitnameopd = reader(0)
                    End While
                    reader.Close()

                    ' The statement lists 59 columns and 59 placeholders. OleDb binds parameters
                    ' by position, not by name, so the AddWithValue calls must follow the column
                    ' list exactly. "@ro61" is still bound positionally as the 53rd value. r15 and
                    ' r47 are not written, and ro61 and r60 come before r55–r59 in this list.
                    cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34,r35,r36,r37,r38,r39,r40,r41,r42,r43,r44,r45,r46,r48,r49,r50,r51,r52,r53,r54,ro61,r60,r55,r56,r57,r58,r59) values(" & "?,?,?,?,?,?,?,?,?,?," & "?,?,?,?,?,?,?,?,?,?," & "?,?,?,?,?,?,?,?,?,?," & "?,?,?,?,?,?,?,?,?,?," & "?,?,?,?,?,?,?,?,?,?," & "?,?,?,?,?,?,?,?,?)", cnt)
                    cmd.Parameters.AddWithValue("?", txtname.Text)
                    cmd.Parameters.AddWithValue("?", txtage.Text)
                    cmd.Parameters.AddWithValue("?", cmbgender.Text)
                    cmd.Parameters.AddWithValue("?", datetimetxtdateofbirth.Text)
                    cmd.Parameters.AddWithValue("?", txtnameofrelation.Text)
                    cmd.Parameters.AddWithValue("?", txtpaidfee.Text)
                    cmd.Parameters.AddWithValue("?", cmbdoctorname.Text)
                    cmd.Parameters.AddWithValue("?", cmboldregno.Text)
                    cmd.Parameters.AddWithValue("?", DateTimePicker1opddate.Text)
                    cmd.Parameters.AddWithValue("?", txtroomno.Text)
                    cmd.Parameters.AddWithValue("?", RichTextBox1doctor.Text)
                    cmd.Parameters.AddWithValue("?", RichTextBox2clinic.Text)
                    cmd.Parameters.AddWithValue("?", RichTextBox3examation.Text)
                    cmd.Parameters.AddWithValue("?", RichTextBox1.Text)
                    cmd.Parameters.AddWithValue("?", DataGridView1diagnocis.Rows(icount).Cells(1).Value & "")
                    cmd.Parameters.AddWithValue("?", DataGridView1diagnocis.Rows(icount).Cells(2).Value & "")
                    cmd.Parameters.AddWithValue("?", DataGridView1diagnocis.Rows(icount).Cells(3).Value & "")
                    cmd.Parameters.AddWithValue("?", DataGridView1diagnocis.Rows(icount).Cells(4).Value & "")
                    cmd.Parameters.AddWithValue("?", txtaddress1.Text)
                    cmd.Parameters.AddWithValue("?", txtsearchregno.Text)
                    cmd.Parameters.AddWithValue("?", txtbarcode.Text)
                    cmd.Parameters.AddWithValue("?", txtremarks1.Text)
                    cmd.Parameters.AddWithValue("?", homepage.Labeladd1.Text)
                    cmd.Parameters.AddWithValue("?", txtpatientremarks.Text)
                    cmd.Parameters.AddWithValue("?", homepage.lblemailid.Text)
                    cmd.Parameters.AddWithValue("?", homepage.lblwebsite.Text)
                    cmd.Parameters.AddWithValue("?", homepage.lblregno.Text)
                    cmd.Parameters.AddWithValue("?", homepage.lblmobileno1.Text)
                    cmd.Parameters.AddWithValue("?", homepage.Labelcompany.Text)
                    cmd.Parameters.AddWithValue("?", h1.Text)
                    cmd.Parameters.AddWithValue("?", h2.Text)
                    cmd.Parameters.AddWithValue("?", h3.Text)
                    cmd.Parameters.AddWithValue("?", h4.Text)
                    cmd.Parameters.AddWithValue("?", h5.Text)
                    cmd.Parameters.AddWithValue("?", h6.Text)
                    cmd.Parameters.AddWithValue("?", h7.Text)
                    cmd.Parameters.AddWithValue("?", h8.Text)
                    ' In this layout r39–r43 receive txtheight, txtweight, txtspo2, txtpmrb and
                    ' txtweight again. The layout written after saving puts h9–h12 into r39–r42
                    ' instead, so the meaning of these columns depends on which path filled
                    ' reporta.
                    cmd.Parameters.AddWithValue("?", txtheight.Text)
                    cmd.Parameters.AddWithValue("?", txtweight.Text)
                    cmd.Parameters.AddWithValue("?", txtspo2.Text)
                    cmd.Parameters.AddWithValue("?", txtpmrb.Text)
                    cmd.Parameters.AddWithValue("?", txtweight.Text)
                    cmd.Parameters.AddWithValue("?", txtopdno.Text)
                    cmd.Parameters.AddWithValue("?", txtayshmanopdno.Text)
                    cmd.Parameters.AddWithValue("?", homepage.Label2user.Text)
                    cmd.Parameters.AddWithValue("?", txtmob1.Text)
                    cmd.Parameters.AddWithValue("?", txtyear.Text)
                    cmd.Parameters.AddWithValue("?", RichTextBox2diagnosis.Text)
                    cmd.Parameters.AddWithValue("?", txtpatientremarks.Text)
                    cmd.Parameters.AddWithValue("?", txtmob1.Text)
                    cmd.Parameters.AddWithValue("?", Label21.Text)
                    cmd.Parameters.AddWithValue("?", unitnameopd & "")
                    cmd.Parameters.AddWithValue("@ro61", imagedata)
                    ' r60 holds the 1-based row position; for the third grid row, icount is 2 and
                    ' r60 gets 3.
                    cmd.Parameters.AddWithValue("?", icount + 1)
                    cmd.Parameters.AddWithValue("?", DataGridView1diagnocis.Rows(icount).Cells(10).Value & "")
                    cmd.Parameters.AddWithValue("?", txtrighteyeedit.Text)
                    cmd.Parameters.AddWithValue("?", txtlefteyeedit.Text)
                    cmd.Parameters.AddWithValue("?", doctorqlf & "")
                    cmd.Parameters.AddWithValue("?", Doctortype & "")
                    cmd.ExecuteNonQuery()
                    binarywriterw.Close()
                    filestreamw.Close()
                Next

            Else


                ' This branch runs when Chkpic is unticked or the photo file is missing. It writes
                ' the same values in the same order minus ro61, so here r60 is the 53rd of 58
                ' bound values.
                For i As Integer = 0 To DataGridView1diagnocis.Rows.Count() - 1


                    unitnameopd = ""
                    cmd = New OleDbCommand("select unitname from productname where productname=?", cnt)
                    cmd.Parameters.AddWithValue("?", DataGridView1diagnocis.Rows(i).Cells(0).Value & "")
                    reader = cmd.ExecuteReader
                    While reader.Read
                        unitnameopd = reader(0)
                    End While
                    reader.Close()

                    cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34,r35,r36,r37,r38,r39,r40,r41,r42,r43,r44,r45,r46,r48,r49,r50,r51,r52,r53,r54,r60,r55,r56,r57,r58,r59) values(" & "?,?,?,?,?,?,?,?,?,?," & "?,?,?,?,?,?,?,?,?,?," & "?,?,?,?,?,?,?,?,?,?," & "?,?,?,?,?,?,?,?,?,?," & "?,?,?,?,?,?,?,?,?,?," & "?,?,?,?,?,?,?,?)", cnt)
                    cmd.Parameters.AddWithValue("?", txtname.Text)
                    cmd.Parameters.AddWithValue("?", txtage.Text)
                    cmd.Parameters.AddWithValue("?", cmbgender.Text)
                    cmd.Parameters.AddWithValue("?", datetimetxtdateofbirth.Text)
                    cmd.Parameters.AddWithValue("?", txtnameofrelation.Text)
                    cmd.Parameters.AddWithValue("?", txtpaidfee.Text)
                    cmd.Parameters.AddWithValue("?", cmbdoctorname.Text)
                    cmd.Parameters.AddWithValue("?", cmboldregno.Text)
                    cmd.Parameters.AddWithValue("?", DateTimePicker1opddate.Text)
                    cmd.Parameters.AddWithValue("?", txtroomno.Text)
                    cmd.Parameters.AddWithValue("?", RichTextBox1doctor.Text)
                    cmd.Parameters.AddWithValue("?", RichTextBox2clinic.Text)
                    cmd.Parameters.AddWithValue("?", RichTextBox3examation.Text)
                    cmd.Parameters.AddWithValue("?", RichTextBox1.Text)
                    cmd.Parameters.AddWithValue("?", DataGridView1diagnocis.Rows(i).Cells(1).Value & "")
                    cmd.Parameters.AddWithValue("?", DataGridView1diagnocis.Rows(i).Cells(2).Value & "")
                    cmd.Parameters.AddWithValue("?", DataGridView1diagnocis.Rows(i).Cells(3).Value & "")
                    cmd.Parameters.AddWithValue("?", DataGridView1diagnocis.Rows(i).Cells(4).Value & "")
                    cmd.Parameters.AddWithValue("?", txtaddress1.Text)
                    cmd.Parameters.AddWithValue("?", txtsearchregno.Text)
                    cmd.Parameters.AddWithValue("?", txtbarcode.Text)
                    cmd.Parameters.AddWithValue("?", txtremarks1.Text)
                    cmd.Parameters.AddWithValue("?", homepage.Labeladd1.Text)
                    cmd.Parameters.AddWithValue("?", txtpatientremarks.Text)
                    cmd.Parameters.AddWithValue("?", homepage.lblemailid.Text)
                    cmd.Parameters.AddWithValue("?", homepage.lblwebsite.Text)
                    cmd.Parameters.AddWithValue("?", homepage.lblregno.Text)
                    cmd.Parameters.AddWithValue("?", homepage.lblmobileno1.Text)
                    cmd.Parameters.AddWithValue("?", homepage.Labelcompany.Text)
                    cmd.Parameters.AddWithValue("?", h1.Text)
                    cmd.Parameters.AddWithValue("?", h2.Text)
                    cmd.Parameters.AddWithValue("?", h3.Text)
                    cmd.Parameters.AddWithValue("?", h4.Text)
                    cmd.Parameters.AddWithValue("?", h5.Text)
                    cmd.Parameters.AddWithValue("?", h6.Text)
                    cmd.Parameters.AddWithValue("?", h7.Text)
                    cmd.Parameters.AddWithValue("?", h8.Text)
                    cmd.Parameters.AddWithValue("?", txtheight.Text)
                    cmd.Parameters.AddWithValue("?", txtweight.Text)
                    cmd.Parameters.AddWithValue("?", txtspo2.Text)
                    cmd.Parameters.AddWithValue("?", txtpmrb.Text)
                    cmd.Parameters.AddWithValue("?", txtweight.Text)
                    cmd.Parameters.AddWithValue("?", txtopdno.Text)
                    cmd.Parameters.AddWithValue("?", txtayshmanopdno.Text)
                    cmd.Parameters.AddWithValue("?", homepage.Label2user.Text)
                    cmd.Parameters.AddWithValue("?", txtmob1.Text)
                    cmd.Parameters.AddWithValue("?", txtyear.Text)
                    cmd.Parameters.AddWithValue("?", RichTextBox2diagnosis.Text)
                    cmd.Parameters.AddWithValue("?", txtpatientremarks.Text)
                    cmd.Parameters.AddWithValue("?", txtmob1.Text)
                    cmd.Parameters.AddWithValue("?", Label21.Text)
                    cmd.Parameters.AddWithValue("?", unitnameopd & "")
                    cmd.Parameters.AddWithValue("?", i + 1)
                    cmd.Parameters.AddWithValue("?", DataGridView1diagnocis.Rows(i).Cells(10).Value & "")
                    cmd.Parameters.AddWithValue("?", txtrighteyeedit.Text)
                    cmd.Parameters.AddWithValue("?", txtlefteyeedit.Text)
                    cmd.Parameters.AddWithValue("?", doctorqlf & "")
                    cmd.Parameters.AddWithValue("?", Doctortype & "")
                    cmd.ExecuteNonQuery()

                Next

            End If
            ' AddOwnedForm keeps opdprintview in front of this form and minimizes or closes it
            ' along with this form. It is shown before the confirmation box, so it appears even if
            ' the user then answers No and nothing is saved.
            AddOwnedForm(opdprintview)
            opdprintview.Show()

        End If
        If DataGridView1diagnocis.Rows.Count = 0 Then
            DataGridView1diagnocis.Rows.Add(New Object() {"Edit", 0, 0, 0, 0, txtsearchregno.Text, cmboldregno.Text, txtname.Text, DateTimePicker1opddate.Text, cmbdoctorname.Text})
        End If


        ' Only Yes saves. No leaves the opd tables untouched and keeps the form's values, although
        ' reporta may already have been rewritten above.
        If MsgBox("S U C C E S S - E N T R Y ", vbYesNo + MsgBoxStyle.Information) = vbYes Then

            Try

                ' With no column list, values bind in the table's own column order: cmboldregno
                ' first, the literal '0' second, then 39 parameters, for 41 columns. Both dates
                ' are formatted from Value as day, three-letter month and four-digit year, with
                ' the month name following the current culture. reporta instead takes each
                ' picker's display Text.
                cmd = New OleDbCommand("insert into opd values(?,'0'," & "?,?,?,?,?,?,?,?,?,?," & "?,?,?,?,?,?,?,?,?,?," & "?,?,?,?,?,?,?,?,?,?," & "?,?,?,?,?,?,?,?,?)", cnt)
                cmd.Parameters.AddWithValue("?", cmboldregno.Text)
                cmd.Parameters.AddWithValue("?", txtsearchregno.Text)
                cmd.Parameters.AddWithValue("?", DateTimePicker1opddate.Value.ToString("dd-MMM-yyyy"))
                cmd.Parameters.AddWithValue("?", cmbdoctorname.Text)
                cmd.Parameters.AddWithValue("?", txtpatientqueno.Text)
                cmd.Parameters.AddWithValue("?", txtremarks1.Text)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                cmd.Parameters.AddWithValue("?", txtaddress1.Text)
                cmd.Parameters.AddWithValue("?", txtcity.Text)
                cmd.Parameters.AddWithValue("?", txtstate.Text)
                cmd.Parameters.AddWithValue("?", txtmob1.Text)
                cmd.Parameters.AddWithValue("?", txtnameofrelation.Text)
                cmd.Parameters.AddWithValue("?", datetimetxtdateofbirth.Value.ToString("dd-MMM-yyyy"))
                cmd.Parameters.AddWithValue("?", txtage.Text)
                cmd.Parameters.AddWithValue("?", cmbgender.Text)
                cmd.Parameters.AddWithValue("?", txtheight.Text)
                cmd.Parameters.AddWithValue("?", txtweight.Text)
                cmd.Parameters.AddWithValue("?", txtmail.Text)
                cmd.Parameters.AddWithValue("?", txtpaidfee.Text)
                cmd.Parameters.AddWithValue("?", RichTextBox1doctor.Text)
                cmd.Parameters.AddWithValue("?", RichTextBox2clinic.Text)
                cmd.Parameters.AddWithValue("?", RichTextBox3examation.Text)
                cmd.Parameters.AddWithValue("?", RichTextBox1.Text)
                cmd.Parameters.AddWithValue("?", h1.Text)
                cmd.Parameters.AddWithValue("?", h2.Text)
                cmd.Parameters.AddWithValue("?", h3.Text)
                cmd.Parameters.AddWithValue("?", h4.Text)
                cmd.Parameters.AddWithValue("?", h5.Text)
                cmd.Parameters.AddWithValue("?", h6.Text)
                cmd.Parameters.AddWithValue("?", h7.Text)
                cmd.Parameters.AddWithValue("?", h8.Text)
                cmd.Parameters.AddWithValue("?", h9.Text)
                cmd.Parameters.AddWithValue("?", h10.Text)
                cmd.Parameters.AddWithValue("?", h11.Text)
                cmd.Parameters.AddWithValue("?", h12.Text)
                cmd.Parameters.AddWithValue("?", txtopdno.Text)
                cmd.Parameters.AddWithValue("?", txtayshmanopdno.Text)
                cmd.Parameters.AddWithValue("?", homepage.Label2user.Text)
                cmd.Parameters.AddWithValue("?", RichTextBox2diagnosis.Text)
                cmd.Parameters.AddWithValue("?", txtpatientremarks.Text)
                cmd.ExecuteNonQuery()

                For icount As Integer = 0 To DataGridView1diagnocis.Rows.Count() - 1
                    ' Cells 1–10 of each diagnosis row are stored, but the product name in cell 0
                    ' is not. A cell with no value, such as cell 10 of the placeholder row, is
                    ' stored as "" because & treats Nothing as an empty string.
                    cmd = New OleDbCommand("insert into opddetail values(?,?,?,?,?,?,?,?,?,?)", cnt)
                    cmd.Parameters.AddWithValue("?", DataGridView1diagnocis.Rows(icount).Cells(1).Value & "")
                    cmd.Parameters.AddWithValue("?", DataGridView1diagnocis.Rows(icount).Cells(2).Value & "")
                    cmd.Parameters.AddWithValue("?", DataGridView1diagnocis.Rows(icount).Cells(3).Value & "")
                    cmd.Parameters.AddWithValue("?", DataGridView1diagnocis.Rows(icount).Cells(4).Value & "")
                    cmd.Parameters.AddWithValue("?", DataGridView1diagnocis.Rows(icount).Cells(5).Value & "")
                    cmd.Parameters.AddWithValue("?", DataGridView1diagnocis.Rows(icount).Cells(6).Value & "")
                    cmd.Parameters.AddWithValue("?", DataGridView1diagnocis.Rows(icount).Cells(7).Value & "")
                    cmd.Parameters.AddWithValue("?", DataGridView1diagnocis.Rows(icount).Cells(8).Value & "")
                    cmd.Parameters.AddWithValue("?", DataGridView1diagnocis.Rows(icount).Cells(9).Value & "")
                    cmd.Parameters.AddWithValue("?", DataGridView1diagnocis.Rows(icount).Cells(10).Value & "")
                    cmd.ExecuteNonQuery()

                Next
                ' Lab rows are keyed by txtregno, txtregmaxbillno and cmboldregno, not by
                ' txtsearchregno, and the date is stored as the picker's display Text.
                For icount As Integer = 0 To DataGridView1labtest.Rows.Count() - 1
                    cmd = New OleDbCommand("insert into opdtestdetails values(?,?,?,?,?)", cnt)
                    cmd.Parameters.AddWithValue("?", txtregno.Text)
                    cmd.Parameters.AddWithValue("?", txtregmaxbillno.Text)
                    cmd.Parameters.AddWithValue("?", cmboldregno.Text)
                    cmd.Parameters.AddWithValue("?", DataGridView1labtest.Rows(icount).Cells(0).Value & "")
                    cmd.Parameters.AddWithValue("?", DateTimePicker1opddate.Text)

                    cmd.ExecuteNonQuery()
                Next

                ' reporta is rebuilt here whether or not CheckBox1 was ticked. This replaces any
                ' rows from the print-before-save path, including their ro61 image, r54 unit name
                ' and r60 row number.
                cmd = New OleDbCommand("delete from reporta", cnt)
                cmd.ExecuteNonQuery()

                For i As Integer = 0 To DataGridView1diagnocis.Rows.Count() - 1
                    ' This layout has 55 columns. r25 gets homepage.Labeladd2, r31–r42 get h1–h12,
                    ' r43 gets txtweight, and r54, r55, r60 and ro61 are not written. doctorqlf
                    ' and Doctortype hold fresh values only if the CheckBox1 path ran on this
                    ' click; otherwise they hold earlier values, or "" if never set.
                    cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34,r35,r36,r37,r38,r39,r40,r41,r42,r43,r44,r45,r46,r48,r49,r50,r51,r52,r53,r56,r57,r58,r59) values(" & "?,?,?,?,?,?,?,?,?,?," & "?,?,?,?,?,?,?,?,?,?," & "?,?,?,?,?,?,?,?,?,?," & "?,?,?,?,?,?,?,?,?,?," & "?,?,?,?,?,?,?,?,?,?," & "?,?,?,?,?)", cnt)
                    cmd.Parameters.AddWithValue("?", txtname.Text)
                    cmd.Parameters.AddWithValue("?", txtage.Text)
                    cmd.Parameters.AddWithValue("?", cmbgender.Text)
                    cmd.Parameters.AddWithValue("?", datetimetxtdateofbirth.Text)
                    cmd.Parameters.AddWithValue("?", txtnameofrelation.Text)
                    cmd.Parameters.AddWithValue("?", txtpaidfee.Text)
                    cmd.Parameters.AddWithValue("?", cmbdoctorname.Text)
                    cmd.Parameters.AddWithValue("?", cmboldregno.Text)
                    cmd.Parameters.AddWithValue("?", DateTimePicker1opddate.Text)
                    cmd.Parameters.AddWithValue("?", txtroomno.Text)
                    cmd.Parameters.AddWithValue("?", RichTextBox1doctor.Text)
                    cmd.Parameters.AddWithValue("?", RichTextBox2clinic.Text)
                    cmd.Parameters.AddWithValue("?", RichTextBox3examation.Text)
                    cmd.Parameters.AddWithValue("?", RichTextBox1.Text)
                    cmd.Parameters.AddWithValue("?", DataGridView1diagnocis.Rows(i).Cells(1).Value & "")
                    cmd.Parameters.AddWithValue("?", DataGridView1diagnocis.Rows(i).Cells(2).Value & "")
                    cmd.Parameters.AddWithValue("?", DataGridView1diagnocis.Rows(i).Cells(3).Value & "")
                    cmd.Parameters.AddWithValue("?", DataGridView1diagnocis.Rows(i).Cells(4).Value & "")
                    cmd.Parameters.AddWithValue("?", txtaddress1.Text)
                    cmd.Parameters.AddWithValue("?", txtsearchregno.Text)
                    cmd.Parameters.AddWithValue("?", txtbarcode.Text)
                    cmd.Parameters.AddWithValue("?", txtremarks1.Text)
                    cmd.Parameters.AddWithValue("?", homepage.Labeladd1.Text)
                    cmd.Parameters.AddWithValue("?", homepage.Labeladd2.Text)
                    cmd.Parameters.AddWithValue("?", homepage.lblemailid.Text)
                    cmd.Parameters.AddWithValue("?", homepage.lblwebsite.Text)
                    cmd.Parameters.AddWithValue("?", homepage.lblregno.Text)
                    cmd.Parameters.AddWithValue("?", homepage.lblmobileno1.Text)
                    cmd.Parameters.AddWithValue("?", homepage.Labelcompany.Text)
                    cmd.Parameters.AddWithValue("?", h1.Text)
                    cmd.Parameters.AddWithValue("?", h2.Text)
                    cmd.Parameters.AddWithValue("?", h3.Text)
                    cmd.Parameters.AddWithValue("?", h4.Text)
                    cmd.Parameters.AddWithValue("?", h5.Text)
                    cmd.Parameters.AddWithValue("?", h6.Text)
                    cmd.Parameters.AddWithValue("?", h7.Text)
                    cmd.Parameters.AddWithValue("?", h8.Text)
                    cmd.Parameters.AddWithValue("?", h9.Text)
                    cmd.Parameters.AddWithValue("?", h10.Text)
                    cmd.Parameters.AddWithValue("?", h11.Text)
                    cmd.Parameters.AddWithValue("?", h12.Text)
                    cmd.Parameters.AddWithValue("?", txtweight.Text)
                    cmd.Parameters.AddWithValue("?", txtopdno.Text)
                    cmd.Parameters.AddWithValue("?", txtayshmanopdno.Text)
                    cmd.Parameters.AddWithValue("?", homepage.Label2user.Text)
                    cmd.Parameters.AddWithValue("?", txtmob1.Text)
                    cmd.Parameters.AddWithValue("?", txtyear.Text)
                    cmd.Parameters.AddWithValue("?", RichTextBox2diagnosis.Text)
                    cmd.Parameters.AddWithValue("?", txtpatientremarks.Text)
                    cmd.Parameters.AddWithValue("?", txtmob1.Text)
                    cmd.Parameters.AddWithValue("?", Label21.Text)
                    cmd.Parameters.AddWithValue("?", txtrighteyeedit.Text)
                    cmd.Parameters.AddWithValue("?", txtlefteyeedit.Text)
                    cmd.Parameters.AddWithValue("?", doctorqlf & "")
                    cmd.Parameters.AddWithValue("?", Doctortype & "")
                    cmd.ExecuteNonQuery()

                Next


                ' Shows the print view again after reporta has been refilled in the saved layout.
                AddOwnedForm(opdprintview)
                opdprintview.Show()

                ' Resets inputs to fixed defaults ("no", "0", "0.00" or a single space) rather
                ' than empty text. The cleared grid gets a new placeholder row on the next click
                ' if nothing is added.
                DataGridView1diagnocis.Rows.Clear()
                cmbdoctorname.Text = "no"
                txtpatientqueno.Text = "no"
                txtname.Text = "no"
                txtaddress1.Text = "0"
                txtmob1.Text = "0"
                txtcity.Text = "0"
                txtstate.Text = "0"
                txtage.Text = "0"

                txtheight.Text = "0"
                txtweight.Text = "0"
                txtpaidfee.Text = "0.00"
                RichTextBox1doctor.Text = " "
                RichTextBox2clinic.Text = " "
                RichTextBox3examation.Text = " "
                RichTextBox1.Text = " "


                DataGridView1diagnocis.Rows.Clear()

                RichTextBox1.Text = " "
                RichTextBox1doctor.Text = " "
                RichTextBox2clinic.Text = " "
                RichTextBox1.Text = " "
                RichTextBox3examation.Text = " "

                h1.Text = " "
                h2.Text = " "
                h3.Text = " "
                h4.Text = " "
                h5.Text = " "
                h6.Text = " "
                h7.Text = " "
                h8.Text = " "
                h9.Text = " "
                h10.Text = " "
                h11.Text = " "
                h12.Text = " "

                ' The String + Integer expression converts the text to a number, so "41" becomes
                ' 42 and is shown as "42". Non-numeric text throws, which the Catch reports, but
                ' only after every insert and reset above has already happened.
                cmboldregno.Text = cmboldregno.Text + 1
                ' Puts focus back on the registration number box, which must be filled for the
                ' next entry.
                txtsearchregno.Select()

            Catch ex As Exception
                ' Only the message is shown; the form keeps whatever state it reached before the
                ' exception.
                MsgBox(ex.Message)
            End Try

        End If

    End Sub
End Class
