' Saves a patient's discharge bill from this form to an OleDb database and then builds the print
' data for it. The Button5 handler normalises the four amount boxes, then, inside one Try block,
' replaces the bill's dischargebill rows, upserts the discharge medicines, frees the room and
' flags the admission as discharged. After that it rebuilds the reporta table from the grids and
' the form fields, shows dischargebillview and writes a userwork log row. All of this runs through
' the class-level cmd, reader and cnt, so cnt must already be open. Values from the homepage form
' are read as they stand.
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Drawing.Printing
Imports CrystalDecisions.Shared
Partial Public Class dischargebill
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' The handler runs in a fixed order: save, then report rows, then view, then log. The report
    ''' and log steps come after the Try block, so an exception in them is not caught here and
    ''' leaves the handler.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Only an empty box or a single space counts as blank; two spaces stay as they are. Blank
        ' amounts become "0" in the text boxes themselves, so the saved bill, the report's Val
        ' arithmetic and the screen all see 0 instead of empty text.
        If txtcashamt.Text = "" Or txtcashamt.Text = " " Then
            txtcashamt.Text = "0"
        End If
        If txtcardamt.Text = "" Or txtcardamt.Text = " " Then
            txtcardamt.Text = "0"
        End If
        If txtadjamt.Text = "" Or txtadjamt.Text = " " Then
            txtadjamt.Text = "0"
        End If
        If txtintamt.Text = "" Or txtintamt.Text = " " Then
            txtintamt.Text = "0"
        End If
        Try
            ' Deleting first and then re-inserting replaces the bill's lines, so saving the same
            ' bill twice does not duplicate them. The match uses cmbrednoedit and txtregmaxbillno,
            ' and txtregmaxbillno is written back into every new row below.
            cmd = New OleDbCommand("delete from dischargebill where regnoipd=? and regbillno=?", cnt)
            cmd.Parameters.AddWithValue("@regnoipd", cmbrednoedit.Text)
            cmd.Parameters.AddWithValue("@regbillno", txtregmaxbillno.Text)
            cmd.ExecuteNonQuery()
            For i As Integer = 0 To DataGridView1.Rows.Count - 1
                ' OleDb binds "?" by position and ignores the "@" names, so the AddWithValue calls
                ' must follow the table's column order. That order is 15 values, the literal 1 as
                ' column 16, then 10 more values, giving 25 parameters. Convert.ToString turns an
                ' empty cell (Nothing or DBNull) into "", so every value goes in as text.
                cmd = New OleDbCommand("insert into dischargebill values(?, ?, ?, ?, ?, ?, ?,?,?,?,?,?,?,?,?," & 1 & ",?,?,?,?,?,?,?,?,?,?)", cnt)
                cmd.Parameters.AddWithValue("@c0", Convert.ToString(DataGridView1.Rows(i).Cells(0).Value))
                cmd.Parameters.AddWithValue("@c1", Convert.ToString(DataGridView1.Rows(i).Cells(1).Value))
                cmd.Parameters.AddWithValue("@c2", Convert.ToString(DataGridView1.Rows(i).Cells(2).Value))
                cmd.Parameters.AddWithValue("@c3", Convert.ToString(DataGridView1.Rows(i).Cells(3).Value))
                cmd.Parameters.AddWithValue("@c4", Convert.ToString(DataGridView1.Rows(i).Cells(4).Value))
                cmd.Parameters.AddWithValue("@c5", Convert.ToString(DataGridView1.Rows(i).Cells(5).Value))
                cmd.Parameters.AddWithValue("@c6", Convert.ToString(DataGridView1.Rows(i).Cells(6).Value))
                cmd.Parameters.AddWithValue("@c7", Convert.ToString(DataGridView1.Rows(i).Cells(7).Value))
                cmd.Parameters.AddWithValue("@c8", Convert.ToString(DataGridView1.Rows(i).Cells(8).Value))
                cmd.Parameters.AddWithValue("@c9", Convert.ToString(DataGridView1.Rows(i).Cells(9).Value))
                cmd.Parameters.AddWithValue("@dischargedate", DateTimePicker1dischargedate.Text)
                cmd.Parameters.AddWithValue("@patientstatus", cmbpatientstatus.Text)
                cmd.Parameters.AddWithValue("@cardamt", txtcardamt.Text)
                cmd.Parameters.AddWithValue("@cashamt", txtcashamt.Text)
                cmd.Parameters.AddWithValue("@adjamt", txtadjamt.Text)
                cmd.Parameters.AddWithValue("@roomname", txtroomname.Text)
                cmd.Parameters.AddWithValue("@user", homepage.Label2user.Text)
                cmd.Parameters.AddWithValue("@dischargetime", lbldischargetime.Text)
                cmd.Parameters.AddWithValue("@billno", txtbillno.Text)
                cmd.Parameters.AddWithValue("@sponsarname", cmbsponsarname.Text)
                ' Grid columns 10, 12, 13 and 14 are not written to this table; after the header
                ' fields, only cells 11 and 15 follow.
                cmd.Parameters.AddWithValue("@c11", Convert.ToString(DataGridView1.Rows(i).Cells(11).Value))
                cmd.Parameters.AddWithValue("@regmaxbillno", txtregmaxbillno.Text)
                cmd.Parameters.AddWithValue("@intper", cmbintper.Text)
                cmd.Parameters.AddWithValue("@intamt", txtintamt.Text)
                cmd.Parameters.AddWithValue("@c15", Convert.ToString(DataGridView1.Rows(i).Cells(15).Value))
                cmd.ExecuteNonQuery()
            Next

            ' Each diagnosis row is an upsert keyed on registration number (cell 5) and medicine
            ' name (cell 1). For example, a row whose pair is already stored is updated in place,
            ' and a row with a new medicine name is inserted.
            For i As Integer = 0 To DataGridView1diagnocis.Rows.Count - 1
                cmd = New OleDbCommand("select * from dischargemedicine where regno=? and medicinename=?", cnt)
                cmd.Parameters.AddWithValue("@regno", Convert.ToString(DataGridView1diagnocis.Rows(i).Cells(5).Value))
                cmd.Parameters.AddWithValue("@medicinename", Convert.ToString(DataGridView1diagnocis.Rows(i).Cells(1).Value))
                ' The shared reader is only checked for rows. It is closed in both branches before
                ' the next command is sent over the same connection.
                reader = cmd.ExecuteReader


                If reader.HasRows = True Then
                    reader.Close()
                    ' The WHERE clause matches on the grid's cell 5, but regno is set from
                    ' txtregno. The names @oldregno and @oldmedicinename are only labels, because
                    ' the last two positional values fill the WHERE placeholders.
                    cmd = New OleDbCommand("update dischargemedicine set medicinename=?,days=?, meedicinetime=?,dose=?,regno=?,dischargeno=?,patientname=?,entrydate=?,doctorname=? where regno=? and medicinename=?", cnt)
                    cmd.Parameters.AddWithValue("@medicinename", Convert.ToString(DataGridView1diagnocis.Rows(i).Cells(1).Value))
                    cmd.Parameters.AddWithValue("@days", Convert.ToString(DataGridView1diagnocis.Rows(i).Cells(2).Value))
                    cmd.Parameters.AddWithValue("@meedicinetime", Convert.ToString(DataGridView1diagnocis.Rows(i).Cells(3).Value))
                    cmd.Parameters.AddWithValue("@dose", Convert.ToString(DataGridView1diagnocis.Rows(i).Cells(4).Value))
                    cmd.Parameters.AddWithValue("@regno", txtregno.Text)
                    cmd.Parameters.AddWithValue("@dischargeno", txtipdno.Text)
                    cmd.Parameters.AddWithValue("@patientname", Convert.ToString(DataGridView1diagnocis.Rows(i).Cells(7).Value))
                    cmd.Parameters.AddWithValue("@entrydate", Convert.ToString(DataGridView1diagnocis.Rows(i).Cells(8).Value))
                    cmd.Parameters.AddWithValue("@doctorname", Convert.ToString(DataGridView1diagnocis.Rows(i).Cells(9).Value))
                    cmd.Parameters.AddWithValue("@oldregno", Convert.ToString(DataGridView1diagnocis.Rows(i).Cells(5).Value))
                    cmd.Parameters.AddWithValue("@oldmedicinename", Convert.ToString(DataGridView1diagnocis.Rows(i).Cells(1).Value))
                    cmd.ExecuteNonQuery()
                Else

                    reader.Close()
                    ' The nine values must follow the column order of dischargemedicine. Unlike
                    ' the update, regno comes from the grid's cell 5 here, and dischargeno comes
                    ' from txtipdno instead of from the grid.
                    cmd = New OleDbCommand("insert into dischargemedicine values(?,?, ?,?,?,?,?, ?,?)", cnt)
                    cmd.Parameters.AddWithValue("@medicinename", Convert.ToString(DataGridView1diagnocis.Rows(i).Cells(1).Value))
                    cmd.Parameters.AddWithValue("@days", Convert.ToString(DataGridView1diagnocis.Rows(i).Cells(2).Value))
                    cmd.Parameters.AddWithValue("@meedicinetime", Convert.ToString(DataGridView1diagnocis.Rows(i).Cells(3).Value))
                    cmd.Parameters.AddWithValue("@dose", Convert.ToString(DataGridView1diagnocis.Rows(i).Cells(4).Value))
                    cmd.Parameters.AddWithValue("@regno", Convert.ToString(DataGridView1diagnocis.Rows(i).Cells(5).Value))
                    cmd.Parameters.AddWithValue("@dischargeno", txtipdno.Text)
                    cmd.Parameters.AddWithValue("@patientname", Convert.ToString(DataGridView1diagnocis.Rows(i).Cells(7).Value))
                    cmd.Parameters.AddWithValue("@entrydate", Convert.ToString(DataGridView1diagnocis.Rows(i).Cells(8).Value))
                    cmd.Parameters.AddWithValue("@doctorname", Convert.ToString(DataGridView1diagnocis.Rows(i).Cells(9).Value))
                    cmd.ExecuteNonQuery()
                End If
                reader.Close()
            Next

            ' Booked is written as the literal 0, built into the SQL text. This frees every
            ' roomname row whose name matches the bill's room.
            cmd = New OleDbCommand("update roomname set booked=" & 0 & " where roomname=?", cnt)
            cmd.Parameters.AddWithValue("@roomname", txtroomname.Text)
            cmd.ExecuteNonQuery()
            ' Marks all ipdservice rows of this registration as discharged with the literal 1.
            cmd = New OleDbCommand("update ipdservice set dischargeyesno=" & 1 & " where regnoipd=?", cnt)
            cmd.Parameters.AddWithValue("@regnoipd", txtregno.Text)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            ' After the message the update stops, so no report, print view or log row is made
            ' for a save that failed.
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' Clearing reporta wholesale means it holds only the rows written by this click. The later
        ' UPDATEs have no WHERE clause and depend on that.
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        For i As Integer = 0 To DataGridView1.Rows.Count - 1

            ' One report row is written per bill-grid line, and the form and hospital header
            ' fields are repeated on each. r15 is not listed. r25–r31 and r36–r37 start as 0;
            ' r25–r31 are overwritten just below. The parameters again bind by position, so r60
            ' must stay between r46 and r47 in both the column list and the AddWithValue calls.
            cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34,r35,r36,r37,r38,r39,r40,r41,r42,r43,r44,r45,r46,r60,r47,r48,r49,r50,r51,r52,r53,r54,r55,r56,r57,r58) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,0,0,0,0,0,0,0,?,?,?,?,0,0,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
            cmd.Parameters.AddWithValue("@r1", homepage.Labelcompany.Text)
            cmd.Parameters.AddWithValue("@r2", homepage.Labeladd1.Text)
            cmd.Parameters.AddWithValue("@r3", homepage.Labeladd2.Text)
            cmd.Parameters.AddWithValue("@r4", txtname.Text)
            cmd.Parameters.AddWithValue("@r5", txtage.Text)
            cmd.Parameters.AddWithValue("@r6", txtgender.Text)
            cmd.Parameters.AddWithValue("@r7", txtadmitdate.Text)
            cmd.Parameters.AddWithValue("@r8", txtaddress.Text)
            cmd.Parameters.AddWithValue("@r9", txtregno.Text)
            cmd.Parameters.AddWithValue("@r10", txtipdno.Text)
            cmd.Parameters.AddWithValue("@r11", txtdoctorconsult.Text)
            cmd.Parameters.AddWithValue("@r12", txtmobno.Text)
            cmd.Parameters.AddWithValue("@r13", txtroomname.Text)
            cmd.Parameters.AddWithValue("@r14", txtparentname.Text)
            cmd.Parameters.AddWithValue("@r16", txtpayment.Text)
            cmd.Parameters.AddWithValue("@r17", txtreletivename.Text)
            cmd.Parameters.AddWithValue("@r18", Convert.ToString(DataGridView1.Rows(i).Cells(0).Value))
            cmd.Parameters.AddWithValue("@r19", Convert.ToString(DataGridView1.Rows(i).Cells(1).Value))
            cmd.Parameters.AddWithValue("@r20", Convert.ToString(DataGridView1.Rows(i).Cells(2).Value))
            cmd.Parameters.AddWithValue("@r21", Convert.ToString(DataGridView1.Rows(i).Cells(3).Value))
            cmd.Parameters.AddWithValue("@r22", Convert.ToString(DataGridView1.Rows(i).Cells(4).Value))
            cmd.Parameters.AddWithValue("@r23", Convert.ToString(DataGridView1.Rows(i).Cells(5).Value))
            cmd.Parameters.AddWithValue("@r24", cmbpatientstatus.Text)
            ' Val reads the leading number of each box. For example, a total received of "5000"
            ' and an adjustment of "200" store "4800". Non-numeric text counts as 0.
            cmd.Parameters.AddWithValue("@r32", CStr(Val(txttotalrec.Text) - Val(txtadjamt.Text)))
            cmd.Parameters.AddWithValue("@r33", txtdues.Text)
            cmd.Parameters.AddWithValue("@r34", cmbintper.Text)
            cmd.Parameters.AddWithValue("@r35", txtintamt.Text)
            cmd.Parameters.AddWithValue("@r38", txtpreviesreceive.Text)
            cmd.Parameters.AddWithValue("@r39", txtcashamt.Text)
            cmd.Parameters.AddWithValue("@r40", txtcardamt.Text)
            cmd.Parameters.AddWithValue("@r41", txtadjamt.Text)
            cmd.Parameters.AddWithValue("@r42", homepage.lblemailid.Text)
            cmd.Parameters.AddWithValue("@r43", homepage.lblwebsite.Text)
            cmd.Parameters.AddWithValue("@r44", homepage.lblregno.Text)
            cmd.Parameters.AddWithValue("@r45", homepage.lblmobileno1.Text)
            cmd.Parameters.AddWithValue("@r46", DateTimePicker1dischargedate.Text)
            cmd.Parameters.AddWithValue("@r60", Convert.ToString(DataGridView1.Rows(i).Cells(15).Value))
            cmd.Parameters.AddWithValue("@r47", txtbillno.Text)
            cmd.Parameters.AddWithValue("@r48", txtadmittime.Text)
            cmd.Parameters.AddWithValue("@r49", lbldischargetime.Text)
            cmd.Parameters.AddWithValue("@r50", txtayushmanopdno.Text)
            cmd.Parameters.AddWithValue("@r51", cmbsponsarname.Text)
            cmd.Parameters.AddWithValue("@r52", txtmanualregno.Text)
            ' Builds a composite number from the discharge year, the reg max bill number and the
            ' registration number, separated by "/". For example, bill number 15 and registration
            ' 302 give the four-digit year followed by "/15/302".
            cmd.Parameters.AddWithValue("@r53", DateTimePicker1dischargedate.Value.ToString("yyyy") & "/" & txtregmaxbillno.Text & "/" & txtregno.Text)
            cmd.Parameters.AddWithValue("@r54", homepage.Label2user.Text)
            cmd.Parameters.AddWithValue("@r55", Label11.Text)
            cmd.Parameters.AddWithValue("@r56", txttotaltaxamt.Text)
            cmd.Parameters.AddWithValue("@r57", Convert.ToString(DataGridView1.Rows(i).Cells(11).Value))
            cmd.Parameters.AddWithValue("@r58", Convert.ToString(DataGridView1.Rows(i).Cells(14).Value))
            cmd.ExecuteNonQuery()

        Next
        Dim unitcolumn As String = ""
        Dim packagecolumn As String = ""
        Dim medicinename As String = ""
        Dim salt As String = ""
        Dim company As String = ""
        Dim mrp As String = ""
        Dim amount As String = ""
        ' Each DataGridView2 column is flattened into one multi-line string, one line per row, and
        ' every line ends in vbNewLine. For example, units "Tab" and "Syp" give "Tab", newline,
        ' "Syp", newline. An empty cell adds just an empty line, so the seven strings stay aligned
        ' line by line.
        For i As Integer = 0 To DataGridView2.Rows.Count - 1
            unitcolumn = unitcolumn & DataGridView2.Rows(i).Cells(0).Value & vbNewLine
            packagecolumn = packagecolumn & DataGridView2.Rows(i).Cells(1).Value & vbNewLine
            medicinename = medicinename & DataGridView2.Rows(i).Cells(2).Value & vbNewLine
            salt = salt & DataGridView2.Rows(i).Cells(3).Value & vbNewLine
            company = company & DataGridView2.Rows(i).Cells(4).Value & vbNewLine
            mrp = mrp & DataGridView2.Rows(i).Cells(5).Value & vbNewLine
            amount = amount & DataGridView2.Rows(i).Cells(6).Value & vbNewLine
        Next
        ' With no WHERE clause, each UPDATE copies the same medicine text into every reporta row
        ' from this click. This replaces the 0 placeholders set by the insert.
        cmd = New OleDbCommand("update reporta set r25=?", cnt)
        cmd.Parameters.AddWithValue("@r25", unitcolumn)
        cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("UPDATE reporta SET r26=?", cnt)
        cmd.Parameters.AddWithValue("@r26", packagecolumn)
        cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("UPDATE reporta SET r27=?", cnt)
        cmd.Parameters.AddWithValue("@r27", medicinename)
        cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("UPDATE reporta SET r28=?", cnt)
        cmd.Parameters.AddWithValue("@r28", salt)
        cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("UPDATE reporta SET r29=?", cnt)
        cmd.Parameters.AddWithValue("@r29", company)

        cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("UPDATE reporta SET r30=?", cnt)
        cmd.Parameters.AddWithValue("@r30", mrp)
        cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("UPDATE reporta SET r31=?", cnt)
        cmd.Parameters.AddWithValue("@r31", amount)
        cmd.ExecuteNonQuery()
        Dim medicinenamedia As String = ""
        Dim daysdia As String = ""
        Dim timedia As String = ""
        Dim dosedia As String = ""
        For i As Integer = 0 To DataGridView1diagnocis.Rows.Count - 1
            medicinenamedia = medicinenamedia & DataGridView1diagnocis.Rows(i).Cells(1).Value & vbNewLine
            daysdia = daysdia & DataGridView1diagnocis.Rows(i).Cells(2).Value & vbNewLine
            timedia = timedia & DataGridView1diagnocis.Rows(i).Cells(3).Value & vbNewLine
            dosedia = dosedia & DataGridView1diagnocis.Rows(i).Cells(4).Value & vbNewLine

        Next

        ' The chosen format name is copied to the label before the view form is shown.
        Label13dis.Text = cmbformatname.Text
        ' Making the view an owned form keeps it in front of this form and closes it together with
        ' its owner.
        Me.AddOwnedForm(dischargebillview)
        dischargebillview.Show()



        ' The first two values are the literals 'DISCHARGE' and 'UPDATE+PRINT'. The eight
        ' positional values follow, with cmbregno passed twice. The work date is text in
        ' day/month/year order taken from the current clock, while the time comes from the
        ' homepage label.
        cmd = New OleDbCommand("insert into userwork values('DISCHARGE','UPDATE+PRINT',?,?,?,?,?,?,?,? )", cnt)
        cmd.Parameters.AddWithValue("@regno", cmbregno.Text)
        cmd.Parameters.AddWithValue("@dischargedate", DateTimePicker1dischargedate.Text)
        cmd.Parameters.AddWithValue("@regno2", cmbregno.Text)
        cmd.Parameters.AddWithValue("@name", txtname.Text)
        cmd.Parameters.AddWithValue("@amounttotal", txtamounttotal.Text)
        cmd.Parameters.AddWithValue("@user", homepage.Label2user.Text)
        cmd.Parameters.AddWithValue("@time", homepage.lbltime.Text)
        cmd.Parameters.AddWithValue("@workdate", Now.Date.ToString("dd/MM/yyyy"))
        cmd.ExecuteNonQuery()
    End Sub

End Class
