' Finds, loads and updates a sample entry (a patient's test booking with billing amounts) in an
' OleDb database, then rebuilds a report table and opens a print view. Typing in TextBox2 fills
' DataGridView1 with entries whose phone matches. Clicking a row's first cell copies that entry
' and its test lines into the edit controls and puts the form in edit mode. Button3_Click writes
' the controls back, upserts each test line, refills reporta with one row per test, shows
' sampleprintview and logs the action in userwork. Every method reuses the same cmd, reader and
' cnt, so each reader must be closed before the next command runs on that connection.
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.SqlClient
Imports System.Net.Mail
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Partial Public Class sampleentryold
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Company details from companyinfo are kept at form level, so a later update whose company
    ''' lookup finds no row reuses the previous values; the If(x, "") calls only cover the case
    ''' where they were never set.
    ''' </summary>
    Dim add1, add2, email, website, regno, mobile1 As String
    ''' <summary>
    ''' Both are refilled for each test line in Button3_Click before that line's reporta row is
    ''' written.
    ''' </summary>
    Dim grouptype As String
    Dim printgruop As String
    ''' <summary>
    ''' Set to 1 or 0 from CheckBox5 and stored through CStr, so the database receives "1" or "0".
    ''' </summary>
    Dim nextdateon As Decimal


    ''' <summary>
    ''' Rebuilds the result grid on every text change. The pattern wraps the typed text in %, so
    ''' typing "55" matches a stored phone "0155512", and an empty box gives "%%", which matches
    ''' every row with a non-null phone1. Reader fields 0 to 17 fill grid columns 0 to 17 in order,
    ''' and the row click handler depends on that order.
    ''' </summary>
    Private Sub TextBox2_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            DataGridView1.Rows.Clear()
            cmd = New OleDbCommand("select * from sampleentry where phone1 like ?", cnt)
            cmd.Parameters.AddWithValue("@phone1", "%" & TextBox2.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12), reader(13), reader(14), reader(15), reader(16), reader(17))
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs only when the clicked row's first cell is selected. It switches to edit mode by showing
    ''' update and delete and hiding Button1, then copies grid cells 0 to 17 into the controls in
    ''' the same column order the search used.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        If DataGridView1.CurrentRow.Cells.Item(0).Selected = True Then
            Try
                btnupdate.Show()
                btndel.Show()
                Button1.Hide()
                txtpaidamt.Text = 0

                ' The test grid is cleared first so lines from an earlier entry are not mixed with
                ' this one.
                Me.DataGridView1username.Rows.Clear()
                txtidno.Text = DataGridView1.CurrentRow.Cells.Item(0).Value
                DATETIMEPIKER1testbooking.Text = DataGridView1.CurrentRow.Cells.Item(1).Value
                cmbpatient.Text = DataGridView1.CurrentRow.Cells.Item(2).Value
                txtage.Text = DataGridView1.CurrentRow.Cells.Item(3).Value
                cmbyear.Text = DataGridView1.CurrentRow.Cells.Item(4).Value
                cmbgender.Text = DataGridView1.CurrentRow.Cells.Item(5).Value
                txtmob.Text = DataGridView1.CurrentRow.Cells.Item(6).Value
                txtnic.Text = DataGridView1.CurrentRow.Cells.Item(7).Value
                txtaddress.Text = DataGridView1.CurrentRow.Cells.Item(8).Value
                cmbdoctor.Text = DataGridView1.CurrentRow.Cells.Item(9).Value
                cmbperson.Text = DataGridView1.CurrentRow.Cells.Item(10).Value
                txtamount.Text = DataGridView1.CurrentRow.Cells.Item(11).Value
                txtdisper.Text = DataGridView1.CurrentRow.Cells.Item(12).Value
                txtdisamt.Text = DataGridView1.CurrentRow.Cells.Item(13).Value
                txtnetamt.Text = DataGridView1.CurrentRow.Cells.Item(14).Value
                txtpaidamt.Text = DataGridView1.CurrentRow.Cells.Item(15).Value
                txtdue.Text = DataGridView1.CurrentRow.Cells.Item(16).Value
                DateTimePicker1.Text = DataGridView1.CurrentRow.Cells.Item(17).Value
                cmd = New OleDbCommand("select * from sampledetails where idno=?", cnt)
                cmd.Parameters.AddWithValue("@idno", txtidno.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    ' Each test line is tagged "EDIT" in column 0 and ends with 0; sampledetails
                    ' fields 0 to 7 fill columns 1 to 8. Button3_Click reads these same column
                    ' positions back when saving.
                    DataGridView1username.Rows.Add("EDIT", reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), 0)
                    ' Set on every row, so the registration number shown is the one from the last
                    ' test line read.
                    cmbregno.Text = reader(7)
                End While
                reader.Close()
                ' Stays 0 when no SAMPLE receipt is linked to this entry; when several are linked,
                ' the last one read wins.
                txtreceiptno.Text = 0
                cmd = New OleDbCommand("select recno from moneyreceiptamt where adjustno=? and adjusttype='SAMPLE'", cnt)
                cmd.Parameters.AddWithValue("@adjustno", txtidno.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    txtreceiptno.Text = reader(0)
                End While
                reader.Close()
                ' Recomputed from the test lines, replacing the paid amount copied from cell 15.
                ' Column 4 is what Button3_Click saves as receivetestamt: lines of 200 and 150
                ' give 0 + 200 = 200, then 200 + 150 = 350.
                txtpaidamt.Text = 0
                For j = 0 To DataGridView1username.Rows.Count - 1

                    txtpaidamt.Text = Val(txtpaidamt.Text) + DataGridView1username.Rows(j).Cells.Item(4).Value
                Next

            Catch ex As Exception
                ' Closes a reader left open by the failed query so later commands on cnt can still
                ' run.
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Saves the edited entry. Each statement commits on its own: if one throws, the statements
    ''' before it stay applied, the rest are skipped, and only the message is shown.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If DataGridView1username.Rows.Count = 0 Then
            MsgBox("<-- Please Add Test Name -->")
            Exit Sub
        End If
        ' Only warns when the booking date differs from today's date on homepage; the update still
        ' goes ahead.
        If DATETIMEPIKER1testbooking.Text <> homepage.DATETIMEPIKER1today.Text Then
            MsgBox("<--- PLEASE CHECK DATE ---->")
        End If
        ' Runs before the confirmation, so it has already run even if the user then answers No.
        testcalu()
        Dim msg As MsgBoxResult

        msg = MsgBox("S U C C E S S - U P D A T E", MsgBoxStyle.Information + MsgBoxStyle.YesNo)
        ' Nothing is written unless the user answers Yes.
        If msg = MsgBoxResult.Yes Then
            Try
                If CheckBox5.Checked = True Then
                    nextdateon = 1
                Else
                    nextdateon = 0
                End If
                ' OleDb binds ? placeholders by position and ignores parameter names. The 27
                ' AddWithValue calls below must stay in the same order as the 26 SET fields
                ' followed by the WHERE key.
                cmd = New OleDbCommand("update sampleentry set idno=?,receivedate=?,paitentname=?,ageday=?,ageyeear=?,geneder=?,phone1=?,nic=?,add1=?,selectdoctor=?,person=?,totalamt=?,disper=?,disamt=?,netamt=?,paidamt=?,dueamt=?,reportdate=?,patientregno=?,username=?,entrytime=?,nextdateon=?,nextdateshow=?,dateofbirth=?,tokenon=?,drconsltant=? where idno=?", cnt)
                cmd.Parameters.AddWithValue("@idno", txtidno.Text)
                cmd.Parameters.AddWithValue("@receivedate", DATETIMEPIKER1testbooking.Text)
                cmd.Parameters.AddWithValue("@paitentname", cmbpatient.Text)
                cmd.Parameters.AddWithValue("@ageday", txtage.Text)
                cmd.Parameters.AddWithValue("@ageyeear", cmbyear.Text)
                cmd.Parameters.AddWithValue("@geneder", cmbgender.Text)
                cmd.Parameters.AddWithValue("@phone1", txtmob.Text)
                cmd.Parameters.AddWithValue("@nic", txtnic.Text)
                cmd.Parameters.AddWithValue("@add1", txtaddress.Text)
                cmd.Parameters.AddWithValue("@selectdoctor", cmbdoctor.Text)
                cmd.Parameters.AddWithValue("@person", cmbperson.Text)
                cmd.Parameters.AddWithValue("@totalamt", txtamount.Text)
                cmd.Parameters.AddWithValue("@disper", txtdisper.Text)
                cmd.Parameters.AddWithValue("@disamt", txtdisamt.Text)
                cmd.Parameters.AddWithValue("@netamt", txtnetamt.Text)
                cmd.Parameters.AddWithValue("@paidamt", txtpaidamt.Text)
                cmd.Parameters.AddWithValue("@dueamt", txtdue.Text)
                cmd.Parameters.AddWithValue("@reportdate", DateTimePicker1.Text)
                cmd.Parameters.AddWithValue("@patientregno", cmbregno.Text)
                cmd.Parameters.AddWithValue("@username", lblusermake.Text)
                cmd.Parameters.AddWithValue("@entrytime", homepage.lbltime.Text)
                cmd.Parameters.AddWithValue("@nextdateon", CStr(nextdateon))
                cmd.Parameters.AddWithValue("@nextdateshow", DateTimePicker2.Text)
                cmd.Parameters.AddWithValue("@dateofbirth", DateTimePicker3dob.Text)
                ' Val turns an empty or non-numeric token into 0.
                cmd.Parameters.AddWithValue("@tokenon", Val(txttokenno.Text))
                cmd.Parameters.AddWithValue("@drconsltant", txtconsl.Text)
                ' Fills the WHERE placeholder. It takes the same value as the first parameter, so
                ' the entry keeps its idno.
                cmd.Parameters.AddWithValue("@whereidno", txtidno.Text)
                cmd.ExecuteNonQuery()
                ' Each test line is upserted by idno and test name (column 2). A line whose name
                ' matches no stored row for this idno is inserted as a new row.
                For i = 0 To DataGridView1username.Rows.Count - 1
                    cmd = New OleDbCommand("select * from sampledetails where idno=? and testname=?", cnt)
                    cmd.Parameters.AddWithValue("@idno", txtidno.Text)
                    cmd.Parameters.AddWithValue("@testname", Convert.ToString(DataGridView1username.Rows(i).Cells.Item(2).Value))
                    reader = cmd.ExecuteReader
                    If reader.Read = True Then
                        ' The existence check's reader is closed before the update or insert runs
                        ' on the same connection.
                        reader.Close()
                        cmd = New OleDbCommand("update sampledetails set testcode=?,testname=?,testcharge=?,receivetestamt=?,idno=?,entrydate=?,patientname=?,regno=?,username=? where idno=? and testname=?", cnt)
                        cmd.Parameters.AddWithValue("@testcode", Convert.ToString(DataGridView1username.Rows(i).Cells.Item(1).Value))
                        cmd.Parameters.AddWithValue("@testname", Convert.ToString(DataGridView1username.Rows(i).Cells.Item(2).Value))
                        cmd.Parameters.AddWithValue("@testcharge", DataGridView1username.Rows(i).Cells.Item(3).Value)
                        cmd.Parameters.AddWithValue("@receivetestamt", DataGridView1username.Rows(i).Cells.Item(4).Value)
                        ' The detail row's idno comes from grid column 5, while the match uses
                        ' txtidno.
                        cmd.Parameters.AddWithValue("@idno", DataGridView1username.Rows(i).Cells.Item(5).Value)
                        cmd.Parameters.AddWithValue("@entrydate", Convert.ToString(DataGridView1username.Rows(i).Cells.Item(6).Value))
                        cmd.Parameters.AddWithValue("@patientname", Convert.ToString(DataGridView1username.Rows(i).Cells.Item(7).Value))
                        cmd.Parameters.AddWithValue("@regno", Convert.ToString(DataGridView1username.Rows(i).Cells.Item(8).Value))
                        cmd.Parameters.AddWithValue("@username", lblusermake.Text)
                        cmd.Parameters.AddWithValue("@whereidno", txtidno.Text)
                        cmd.Parameters.AddWithValue("@wheretestname", Convert.ToString(DataGridView1username.Rows(i).Cells.Item(2).Value))
                        cmd.ExecuteNonQuery()
                    Else
                        reader.Close()
                        ' No column list is given, so the values must follow the table's own
                        ' column order: nine values from the grid and the user label, then the
                        ' fixed literals.
                        cmd = New OleDbCommand("insert into sampledetails values(?,?,?,?,?,?,?,?,?,'Lab Name',0,0,0,0 )", cnt)
                        cmd.Parameters.AddWithValue("@testcode", Convert.ToString(DataGridView1username.Rows(i).Cells.Item(1).Value))
                        cmd.Parameters.AddWithValue("@testname", Convert.ToString(DataGridView1username.Rows(i).Cells.Item(2).Value))
                        cmd.Parameters.AddWithValue("@testcharge", DataGridView1username.Rows(i).Cells.Item(3).Value)
                        cmd.Parameters.AddWithValue("@receivetestamt", DataGridView1username.Rows(i).Cells.Item(4).Value)
                        cmd.Parameters.AddWithValue("@idno", DataGridView1username.Rows(i).Cells.Item(5).Value)
                        cmd.Parameters.AddWithValue("@entrydate", Convert.ToString(DataGridView1username.Rows(i).Cells.Item(6).Value))
                        cmd.Parameters.AddWithValue("@patientname", Convert.ToString(DataGridView1username.Rows(i).Cells.Item(7).Value))
                        cmd.Parameters.AddWithValue("@regno", Convert.ToString(DataGridView1username.Rows(i).Cells.Item(8).Value))
                        cmd.Parameters.AddWithValue("@username", lblusermake.Text)
                        cmd.ExecuteNonQuery()
                    End If

                Next
                sampledetail()
                ' Where several companyinfo rows share the name, the last one read supplies the
                ' address and contact fields.
                cmd = New OleDbCommand("select * from companyinfo where companyname=?", cnt)
                cmd.Parameters.AddWithValue("@companyname", login.ComboBox1.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    add1 = reader(1)
                    add2 = reader(2)
                    email = reader(7)
                    website = reader(8)
                    regno = reader(9)
                    mobile1 = reader(10)
                End While
                reader.Close()
                ' Empties the whole table, so after each update it holds only this entry's rows.
                cmd = New OleDbCommand("delete from reporta", cnt)
                cmd.ExecuteNonQuery()
                For i = 0 To DataGridView1username.Rows.Count - 1
                    ' grouptype and printgruop are reset per row. A test with no entry in
                    ' testname gets empty values.
                    grouptype = ""
                    printgruop = ""
                    ' Group and print-group names come from the testname table, with the last
                    ' matching row winning.
                    cmd = New OleDbCommand("select testgroup,nameofchech from testname where testname=?", cnt)
                    cmd.Parameters.AddWithValue("@testname", Convert.ToString(DataGridView1username.Rows(i).Cells.Item(2).Value))
                    reader = cmd.ExecuteReader
                    While reader.Read
                        grouptype = reader(0)
                        printgruop = reader(1)
                    End While
                    reader.Close()
                    ' The column list skips r15, which therefore gets the table default. There are
                    ' 38 placeholders, matched in order by the 38 parameters that follow, and each
                    ' row repeats the header, billing and company fields alongside one test's
                    ' code, name, charge and received amount.
                    cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34,r35,r36,r37,r38,r39) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                    cmd.Parameters.AddWithValue("@r1", login.ComboBox1.Text)
                    cmd.Parameters.AddWithValue("@r2", If(add1, ""))
                    cmd.Parameters.AddWithValue("@r3", If(add2, ""))
                    cmd.Parameters.AddWithValue("@r4", DATETIMEPIKER1testbooking.Text)
                    cmd.Parameters.AddWithValue("@r5", DateTimePicker1.Text)
                    cmd.Parameters.AddWithValue("@r6", cmbpatient.Text)
                    cmd.Parameters.AddWithValue("@r7", txtage.Text)
                    cmd.Parameters.AddWithValue("@r8", cmbyear.Text)
                    cmd.Parameters.AddWithValue("@r9", cmbgender.Text)
                    cmd.Parameters.AddWithValue("@r10", txtmob.Text)
                    cmd.Parameters.AddWithValue("@r11", txtaddress.Text)
                    cmd.Parameters.AddWithValue("@r12", cmbdoctor.Text)
                    cmd.Parameters.AddWithValue("@r13", cmbperson.Text)
                    cmd.Parameters.AddWithValue("@r14", Convert.ToString(DataGridView1username.Rows(i).Cells.Item(1).Value))
                    cmd.Parameters.AddWithValue("@r16", Convert.ToString(DataGridView1username.Rows(i).Cells.Item(2).Value))
                    cmd.Parameters.AddWithValue("@r17", Convert.ToString(DataGridView1username.Rows(i).Cells.Item(3).Value))
                    cmd.Parameters.AddWithValue("@r18", txtamount.Text)
                    cmd.Parameters.AddWithValue("@r19", txtdisper.Text)
                    cmd.Parameters.AddWithValue("@r20", txtdisamt.Text)
                    cmd.Parameters.AddWithValue("@r21", txtnetamt.Text)
                    cmd.Parameters.AddWithValue("@r22", txtpaidamt.Text)
                    cmd.Parameters.AddWithValue("@r23", txtdue.Text)
                    cmd.Parameters.AddWithValue("@r24", txtconsl.Text)
                    cmd.Parameters.AddWithValue("@r25", If(email, ""))
                    cmd.Parameters.AddWithValue("@r26", If(website, ""))
                    cmd.Parameters.AddWithValue("@r27", If(regno, ""))
                    cmd.Parameters.AddWithValue("@r28", If(mobile1, ""))
                    ' Grid column 4, the same received amount summed into txtpaidamt when the row
                    ' was loaded.
                    cmd.Parameters.AddWithValue("@r29", Convert.ToString(DataGridView1username.Rows(i).Cells.Item(4).Value))
                    cmd.Parameters.AddWithValue("@r30", cmbregno.Text)
                    cmd.Parameters.AddWithValue("@r31", lblusermake.Text)
                    cmd.Parameters.AddWithValue("@r32", If(grouptype, ""))
                    cmd.Parameters.AddWithValue("@r33", If(printgruop, ""))
                    cmd.Parameters.AddWithValue("@r34", txtidno.Text)
                    cmd.Parameters.AddWithValue("@r35", DateTimePicker2.Text)
                    cmd.Parameters.AddWithValue("@r36", txtnic.Text)
                    cmd.Parameters.AddWithValue("@r37", DateTimePicker3dob.Text)
                    cmd.Parameters.AddWithValue("@r38", homepage.lbltime.Text)
                    cmd.Parameters.AddWithValue("@r39", txttokenno.Text)
                    cmd.ExecuteNonQuery()
                Next
                ' Opens sampleprintview as a form owned by this one, after reporta has been fully
                ' refilled.
                AddOwnedForm(sampleprintview)
                sampleprintview.Show()
                ' Logs the action with the fixed type 'SAMPLE' and action 'UPDATE', followed by
                ' eight values bound in order.
                cmd = New OleDbCommand("insert into userwork values('SAMPLE','UPDATE',?,?,?,?,?,?,?,? )", cnt)
                cmd.Parameters.AddWithValue("@combo", ComboBox1.Text)
                cmd.Parameters.AddWithValue("@bookingdate", DATETIMEPIKER1testbooking.Text)
                cmd.Parameters.AddWithValue("@regno", cmbregno.Text)
                cmd.Parameters.AddWithValue("@patient", cmbpatient.Text)
                cmd.Parameters.AddWithValue("@netamt", txtnetamt.Text)
                cmd.Parameters.AddWithValue("@user", homepage.Label2user.Text)
                cmd.Parameters.AddWithValue("@time", homepage.lbltime.Text)
                ' Uses the machine clock formatted as dd/MM/yyyy rather than the date shown on
                ' homepage.
                cmd.Parameters.AddWithValue("@date", Now.Date.ToString("dd/MM/yyyy"))
                cmd.ExecuteNonQuery()
                ' Resets the next-date controls and puts focus back on the booking date.
                DateTimePicker2.Enabled = False
                CheckBox5.Checked = False
                DATETIMEPIKER1testbooking.Select()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

    End Sub

End Class
