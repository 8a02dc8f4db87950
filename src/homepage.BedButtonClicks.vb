' Connects the homepage form's bed buttons, menu items and link label to secondary forms, and runs
' lookup and clean-up queries on the shared OleDb connection cnt. Each bed button copies its
' caption into patientbedinfo.txtselectbedno and then shows that form. Buttons bt1 to bt28 also
' copy the caption into TextBox1, whose TextChanged handler looks up the booked patient for that
' room and fills in the admission details, the day count and the money totals. Every handler that
' queries reuses the shared cmd and reader fields, and closes reader after its read loop before
' the next command is built.
Imports System.Data.OleDb
Partial Public Class homepage
    Inherits System.Windows.Forms.Form

    Private Sub Button11_Click_4(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' Hide only makes Panel2 invisible, so its controls and their values remain in place if it
        ' is shown again.
        Panel2.Hide()
    End Sub

    Private Sub bt1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt1.Click
        ' The caption is treated as a room name, because TextBox1_TextChanged matches it against
        ' roombooking.nameofroom. TextChanged fires only when the text actually changes, so
        ' clicking the same bed twice in a row does not run the lookup again.
        patientbedinfo.txtselectbedno.Text = bt1.Text
        TextBox1.Text = bt1.Text
        ' Making patientbedinfo an owned form keeps it above homepage and minimizes and closes it
        ' together with homepage. Show brings up the same instance each time, so its other fields
        ' keep whatever they held last.
        Me.AddOwnedForm(patientbedinfo)
        patientbedinfo.Show()
    End Sub

    Private Sub bt2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt2.Click
        patientbedinfo.txtselectbedno.Text = bt2.Text
        TextBox1.Text = bt2.Text
        Me.AddOwnedForm(patientbedinfo)
        patientbedinfo.Show()
    End Sub

    Private Sub bt3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt3.Click
        patientbedinfo.txtselectbedno.Text = bt3.Text
        TextBox1.Text = bt3.Text
        Me.AddOwnedForm(patientbedinfo)
        patientbedinfo.Show()
    End Sub

    Private Sub bt4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt4.Click
        patientbedinfo.txtselectbedno.Text = bt4.Text
        TextBox1.Text = bt4.Text
        Me.AddOwnedForm(patientbedinfo)
        patientbedinfo.Show()
    End Sub

    Private Sub bt5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt5.Click
        patientbedinfo.txtselectbedno.Text = bt5.Text
        TextBox1.Text = bt5.Text
        Me.AddOwnedForm(patientbedinfo)
        patientbedinfo.Show()
    End Sub

    Private Sub bt6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt6.Click
        patientbedinfo.txtselectbedno.Text = bt6.Text
        TextBox1.Text = bt6.Text
        Me.AddOwnedForm(patientbedinfo)
        patientbedinfo.Show()
    End Sub

    Private Sub bt7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt7.Click
        patientbedinfo.txtselectbedno.Text = bt7.Text
        TextBox1.Text = bt7.Text
        Me.AddOwnedForm(patientbedinfo)
        patientbedinfo.Show()
    End Sub

    Private Sub bt8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt8.Click
        patientbedinfo.txtselectbedno.Text = bt8.Text
        TextBox1.Text = bt8.Text
        Me.AddOwnedForm(patientbedinfo)
        patientbedinfo.Show()
    End Sub

    Private Sub bt9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt9.Click
        patientbedinfo.txtselectbedno.Text = bt9.Text
        TextBox1.Text = bt9.Text
        Me.AddOwnedForm(patientbedinfo)
        patientbedinfo.Show()
    End Sub

    Private Sub bt10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt10.Click
        patientbedinfo.txtselectbedno.Text = bt10.Text
        TextBox1.Text = bt10.Text
        Me.AddOwnedForm(patientbedinfo)
        patientbedinfo.Show()
    End Sub

    Private Sub bt11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt11.Click
        patientbedinfo.txtselectbedno.Text = bt11.Text
        TextBox1.Text = bt11.Text
        Me.AddOwnedForm(patientbedinfo)
        patientbedinfo.Show()
    End Sub

    Private Sub bt12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt12.Click
        patientbedinfo.txtselectbedno.Text = bt12.Text
        TextBox1.Text = bt12.Text
        Me.AddOwnedForm(patientbedinfo)
        patientbedinfo.Show()
    End Sub

    Private Sub bt13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt13.Click
        patientbedinfo.txtselectbedno.Text = bt13.Text
        TextBox1.Text = bt13.Text
        Me.AddOwnedForm(patientbedinfo)
        patientbedinfo.Show()
    End Sub

    Private Sub bt14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt14.Click
        patientbedinfo.txtselectbedno.Text = bt14.Text
        TextBox1.Text = bt14.Text
        Me.AddOwnedForm(patientbedinfo)
        patientbedinfo.Show()
    End Sub

    Private Sub bt15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt15.Click
        patientbedinfo.txtselectbedno.Text = bt15.Text
        TextBox1.Text = bt15.Text
        Me.AddOwnedForm(patientbedinfo)
        patientbedinfo.Show()
    End Sub

    Private Sub bt16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt16.Click
        patientbedinfo.txtselectbedno.Text = bt16.Text
        TextBox1.Text = bt16.Text
        Me.AddOwnedForm(patientbedinfo)
        patientbedinfo.Show()
    End Sub

    Private Sub bt17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt17.Click
        patientbedinfo.txtselectbedno.Text = bt17.Text
        TextBox1.Text = bt17.Text
        Me.AddOwnedForm(patientbedinfo)
        patientbedinfo.Show()
    End Sub

    Private Sub bt18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt18.Click
        patientbedinfo.txtselectbedno.Text = bt18.Text
        TextBox1.Text = bt18.Text
        Me.AddOwnedForm(patientbedinfo)
        patientbedinfo.Show()
    End Sub

    Private Sub bt19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt19.Click
        patientbedinfo.txtselectbedno.Text = bt19.Text
        TextBox1.Text = bt19.Text
        Me.AddOwnedForm(patientbedinfo)
        patientbedinfo.Show()
    End Sub

    Private Sub bt20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt20.Click
        patientbedinfo.txtselectbedno.Text = bt20.Text
        TextBox1.Text = bt20.Text
        Me.AddOwnedForm(patientbedinfo)
        patientbedinfo.Show()
    End Sub

    Private Sub bt21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt21.Click
        patientbedinfo.txtselectbedno.Text = bt21.Text
        TextBox1.Text = bt21.Text
        Me.AddOwnedForm(patientbedinfo)
        patientbedinfo.Show()
    End Sub

    Private Sub bt22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt22.Click
        patientbedinfo.txtselectbedno.Text = bt22.Text
        TextBox1.Text = bt22.Text
        Me.AddOwnedForm(patientbedinfo)
        patientbedinfo.Show()
    End Sub

    Private Sub bt23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt23.Click
        patientbedinfo.txtselectbedno.Text = bt23.Text
        TextBox1.Text = bt23.Text
        Me.AddOwnedForm(patientbedinfo)
        patientbedinfo.Show()
    End Sub

    Private Sub bt24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt24.Click
        patientbedinfo.txtselectbedno.Text = bt24.Text
        TextBox1.Text = bt24.Text
        Me.AddOwnedForm(patientbedinfo)
        patientbedinfo.Show()
    End Sub

    Private Sub bt25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt25.Click
        patientbedinfo.txtselectbedno.Text = bt25.Text
        TextBox1.Text = bt25.Text
        Me.AddOwnedForm(patientbedinfo)
        patientbedinfo.Show()
    End Sub

    Private Sub bt26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt26.Click
        patientbedinfo.txtselectbedno.Text = bt26.Text
        TextBox1.Text = bt26.Text
        Me.AddOwnedForm(patientbedinfo)
        patientbedinfo.Show()
    End Sub

    Private Sub bt27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt27.Click
        patientbedinfo.txtselectbedno.Text = bt27.Text
        TextBox1.Text = bt27.Text
        Me.AddOwnedForm(patientbedinfo)
        patientbedinfo.Show()
    End Sub

    Private Sub bt28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt28.Click
        patientbedinfo.txtselectbedno.Text = bt28.Text
        TextBox1.Text = bt28.Text
        Me.AddOwnedForm(patientbedinfo)
        patientbedinfo.Show()
    End Sub

    Private Sub bt29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt29.Click
        ' From bt29 through bt35 only patientbedinfo receives the caption. TextBox1 is left alone,
        ' so the summary fields on homepage still show the bed that was selected before.
        patientbedinfo.txtselectbedno.Text = bt29.Text
        Me.AddOwnedForm(patientbedinfo)
        patientbedinfo.Show()
    End Sub

    Private Sub bt30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt30.Click
        patientbedinfo.txtselectbedno.Text = bt30.Text
        Me.AddOwnedForm(patientbedinfo)
        patientbedinfo.Show()
    End Sub

    Private Sub bt31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt31.Click
        patientbedinfo.txtselectbedno.Text = bt31.Text
        Me.AddOwnedForm(patientbedinfo)
        patientbedinfo.Show()
    End Sub

    Private Sub bt32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt32.Click
        patientbedinfo.txtselectbedno.Text = bt32.Text
        Me.AddOwnedForm(patientbedinfo)
        patientbedinfo.Show()
    End Sub

    Private Sub bt33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt33.Click
        patientbedinfo.txtselectbedno.Text = bt33.Text
        Me.AddOwnedForm(patientbedinfo)
        patientbedinfo.Show()
    End Sub

    Private Sub bt34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt34.Click
        patientbedinfo.txtselectbedno.Text = bt34.Text
        Me.AddOwnedForm(patientbedinfo)
        patientbedinfo.Show()
    End Sub

    Private Sub bt35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt35.Click
        patientbedinfo.txtselectbedno.Text = bt35.Text
        Me.AddOwnedForm(patientbedinfo)
        patientbedinfo.Show()
    End Sub

    Private Sub DischargeSummaryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DischargeSummaryToolStripMenuItem.Click
        ' Each menu handler below follows the same pattern: register the form as owned by
        ' homepage, then show it without blocking.
        Me.AddOwnedForm(dischargesummary)
        dischargesummary.Show()
    End Sub

    Private Sub DischargeBillToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DischargeBillToolStripMenuItem1.Click
        Me.AddOwnedForm(dischargebill)
        dischargebill.Show()
    End Sub

    Private Sub RegNoWiseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegNoWiseToolStripMenuItem.Click
        Me.AddOwnedForm(patientstatus)
        patientstatus.Show()
    End Sub

    Private Sub DoctorWiseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoctorWiseToolStripMenuItem.Click
        Me.AddOwnedForm(patientstatusdoctorwise)
        patientstatusdoctorwise.Show()
    End Sub

    Private Sub PatientDuesShortToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PatientDuesShortToolStripMenuItem.Click
        Me.AddOwnedForm(patientduesamtpatho)
        patientduesamtpatho.Show()
    End Sub

    Private Sub LinkLabel2_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' Button4 is hidden on the same patientduesamtpatho reference that the PatientDuesShort
        ' menu opens. That menu handler never shows Button4 again, so it stays hidden if the form
        ' is opened from the menu later.
        patientduesamtpatho.Button4.Hide()
        Me.AddOwnedForm(patientduesamtpatho)
        patientduesamtpatho.Show()
    End Sub

    Private Sub DublicateReceiptToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DublicateReceiptToolStripMenuItem.Click
        Try
            ' Drops any sno column left over from an earlier run so the add below can succeed.
            ' When the column does not exist, the exception is swallowed on purpose.
            cmd = New OleDbCommand("alter table receipttype drop  column sno", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            ' The autoincrement column gives every row a distinct number. The delete then keeps
            ' only the lowest-numbered row in each group whose listed columns are all equal. For
            ' example, three identical rows numbered 4, 9 and 12 give min 4, so rows 9 and 12 are
            ' deleted.
            cmd = New OleDbCommand("alter table receipttype add  column sno autoincrement", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("delete from receipttype where sno not in( SELECT * FROM(select min(sno) from receipttype group by servicename,amount,entryno,regno,receiptdate,patientname,receipttype) AS temp_tab)", cnt)
            cmd.ExecuteNonQuery()
            ' Removes the helper column so receipttype ends up with its original set of columns.
            ' Because this sits in the same Try, a failed delete skips this drop and leaves sno in
            ' place.
            cmd = New OleDbCommand("alter table receipttype drop  column sno", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try
            ' The same de-duplication is applied to moneyreceiptamt, grouped by its own columns.
            ' No drop runs before this add, so if an sno column is already there the add throws,
            ' the message box appears and this table is not de-duplicated.
            cmd = New OleDbCommand("alter table moneyreceiptamt add  column sno autoincrement", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("delete from moneyreceiptamt where sno not in( SELECT * FROM(select min(sno) from moneyreceiptamt group by recno,recdate,pateintname,dueamt,recamt,regno) AS temp_tab)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("alter table moneyreceiptamt drop  column sno", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' This update sits outside any Try and changes typeof on every row of moneyreceiptamt. The
        ' success message appears even if one of the blocks above showed an error, because those
        ' errors are caught.
        cmd = New OleDbCommand("update moneyreceiptamt set typeof='Receipt'", cnt)
        cmd.ExecuteNonQuery()
        MsgBox("<----- success ----->")
    End Sub

    Private Sub OPDBILLENTRYToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OPDBILLENTRYToolStripMenuItem.Click
        ' Button3 is hidden on the opdbillentry instance before it is shown. The entry number is
        ' filled in after Show, so the form appears briefly before the boxes change.
        opdbillentry.Button3.Hide()
        Me.AddOwnedForm(opdbillentry)
        opdbillentry.Show()
        ' The aggregate always returns exactly one row. On an empty table max gives NULL, so both
        ' boxes receive 0. Otherwise a maximum of 41 puts 42 into both the entry number and the
        ' OPD number.
        cmd = New OleDbCommand("select max(entryno)+1 from opdbillshort", cnt)
        reader = cmd.ExecuteReader()
        While reader.Read
            If IsDBNull(reader.Item(0)) Then
                opdbillentry.cmbentryno.Text = 0
                opdbillentry.txtopdno.Text = 0
            Else
                opdbillentry.cmbentryno.Text = reader.Item(0)
                opdbillentry.txtopdno.Text = reader.Item(0)
            End If
        End While
        reader.Close()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Try
            ' Resets the summary fields so that a room with no booking shows zeros and blanks
            ' instead of the previous patient's data.
            TextBox2.Text = 0
            TextBox3.Text = ""
            TextBox4.Text = ""
            TextBox5.Text = ""
            TextBox6.Text = 0
            ' The booked flag is joined into the SQL as the literal 1, and only the room name is
            ' passed as a parameter. OleDb binds "?" parameters by position, not by name, so their
            ' order must follow the order of the placeholders.
            cmd = New OleDbCommand("select rb.regnumber,rb.patientname,rb.add,rb.mob,rb.dateadmitt from roombooking rb,roomname rn where rn.roomname=rb.nameofroom and rn.booked=" & 1 & " and rb.nameofroom=?", cnt)
            cmd.Parameters.AddWithValue("?", TextBox1.Text)
            reader = cmd.ExecuteReader()
            ' If several booked rows match the room, each one overwrites the fields and the last
            ' row read is the one that stays.
            While reader.Read
                TextBox2.Text = reader.Item(0)
                TextBox3.Text = reader.Item(1)
                TextBox4.Text = reader.Item(2)
                TextBox5.Text = reader.Item(3)
                DateTimePicker3.Text = reader.Item(4)
            End While
            reader.Close()
            Dim fromd, tilldate As DateTime
            ' When no row matched, DateTimePicker3 keeps its previous date and a day count is
            ' still worked out; the check on TextBox3 below sets it back to 0. Example: admitted 1
            ' March and today 5 March gives 4. TimeSpan.Days leaves out partial days.
            fromd = Convert.ToDateTime(DateTimePicker3.Text)
            tilldate = Convert.ToDateTime(DATETIMEPIKER1today.Text)
            Dim days As System.TimeSpan = tilldate.Subtract(fromd)
            TextBox6.Text = Convert.ToInt32(days.Days)
            If TextBox3.Text = "" Then
                TextBox6.Text = 0
            End If
            TextBox7.Text = 0
            ' Totals the service charges for the registration number, counting only records with
            ' dischargeyesno = 0. When no rows match the sum is NULL, which shows as 0. An empty
            ' registration number matches nothing.
            cmd = New OleDbCommand("select sum(amount) from ipdservice where regnoipd=? and dischargeyesno=" & 0 & "", cnt)
            cmd.Parameters.AddWithValue("?", TextBox2.Text)
            reader = cmd.ExecuteReader()
            While reader.Read
                If IsDBNull((reader.Item(0))) Then
                    TextBox7.Text = 0
                Else
                    TextBox7.Text = reader.Item(0)
                End If
            End While
            reader.Close()
            ' ipdpay is a shared field. It is reset here so that the receipt total from a previous
            ' lookup is not carried into this one.
            ipdpay = 0
            TextBox9.Text = 0
            cmd = New OleDbCommand("select sum(receiveamt) from ipdservice where regnoipd=? and dischargeyesno=" & 0 & "", cnt)
            cmd.Parameters.AddWithValue("?", TextBox2.Text)
            reader = cmd.ExecuteReader()
            While reader.Read
                If IsDBNull((reader.Item(0))) Then
                    ipdpay = 0
                Else
                    ipdpay = reader.Item(0)
                End If
            End While
            reader.Close()
            ' The paid figure in TextBox8 is the balanceamt sum from moneyreceiptamt plus the
            ' receiveamt sum from ipdservice. When there are no receipt rows, ipdpay alone is
            ' shown.
            cmd = New OleDbCommand("select sum(balanceamt) from moneyreceiptamt where regno=?", cnt)
            cmd.Parameters.AddWithValue("?", TextBox2.Text)
            reader = cmd.ExecuteReader()
            While reader.Read
                If IsDBNull((reader.Item(0))) Then
                    TextBox8.Text = ipdpay
                Else
                    TextBox8.Text = reader.Item(0) + ipdpay
                End If
            End While
            reader.Close()
            ' Val reads the leading number in each box, with blank text counting as 0. Example:
            ' charges 5000, receipts 1200 and payments 800 give 5000 - 2000 = 3000 outstanding.
            TextBox9.Text = Val(TextBox7.Text) - Val(TextBox8.Text)
        Catch ex As Exception
            ' Closes a reader left open by an exception partway through a loop, so that later
            ' commands on cnt can open a new one.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Button7_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Shows the admission report form, owned by homepage.
        Me.AddOwnedForm(ipdadmitreport)
        ipdadmitreport.Show()
    End Sub

    Private Sub QRPrintFindToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QRPrintFindToolStripMenuItem.Click
        ' Shows the patient QR code form, owned by homepage.
        Me.AddOwnedForm(qrcodepatient)
        qrcodepatient.Show()
    End Sub

End Class
