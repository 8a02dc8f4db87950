' Validates the sample-entry form and asks for a Yes/No confirmation. It then rewrites one
' sample's registration, sampleentry and sampledetails rows inside a single OleDb transaction on
' the shared cnt connection. Per-test rows come from DataGridView1username: a row is updated when
' one with the same idno and test name exists, and inserted otherwise. Company details read inside
' the same transaction are kept in the add1, add2, email, website, regno and mobile1 fields for
' printing. Only after a commit, and only when CheckBox5 is ticked, reporta is refilled,
' sampleprintview is shown and a userwork row is logged, all outside the transaction.
Imports System.Data.OleDb
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Partial Public Class labreportingquick
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Its text is stored in registration.selectgroup during the update.
    ''' </summary>
    Friend WithEvents cmbcollectioncenter As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' When ticked, a successful update also fills reporta, opens the print view and writes the
    ''' userwork log row.
    ''' </summary>
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Holds the testgroup value looked up for the current grid row while building reporta rows;
    ''' passed as "" when still Nothing.
    ''' </summary>
    Dim grouptype As String
    ''' <summary>
    ''' Holds the nameofchech value for the current grid row; like grouptype, it is overwritten on
    ''' each lookup.
    ''' </summary>
    Dim printgruop As String
    ''' <summary>
    ''' Checks run in order and stop at the first failure, which shows a message and focuses that
    ''' control. For example, an entry number of "0" stops here, while "00" passes. Nothing is
    ''' written unless every check passes and the user answers Yes.
    ''' </summary>
    Sub updatesamplesetup()
        ' Only the exact values "", "0" and a single space are rejected, so text of two spaces
        ' still passes.
        If cmbsampleentryno.Text = "" Or cmbsampleentryno.Text = "0" Or cmbsampleentryno.Text = " " Then
            MsgBox("<-- Please Check Entry No -->", MsgBoxStyle.OkOnly)
            cmbsampleentryno.Select()
        ElseIf txtpatientname.Text = "" Or txtpatientname.Text = " " Then
            MsgBox("Please Enter Patient Name", MsgBoxStyle.OkOnly)
            txtpatientname.Select()
        ElseIf cmbgender.Text = "" Or cmbgender.Text = "YEAR" Then
            MsgBox("Please Check Gender", MsgBoxStyle.OkOnly)
            cmbgender.Select()

        ElseIf txtage.Text = " " Or txtage.Text = "" Then
            MsgBox("<-- Please Enter Patient Age -->", MsgBoxStyle.OkOnly)
            txtage.Select()
        ElseIf cmbregno.Text = "" Then
            MsgBox("<-- Please Select Reg No Or Reg No=0 -->", MsgBoxStyle.OkOnly)
            cmbregno.Select()

        ElseIf DataGridView1username.Rows.Count = 0 Then
            MsgBox("<- Please Add Test Name ->", MsgBoxStyle.OkOnly)
        Else


            ' Runs before the confirmation prompt, so it runs even when the user then declines the
            ' update.
            Call testcalu()

            ' Set to True only after Commit succeeds; the print and log block below checks it.
            Dim saved As Boolean = False
            ' Starts as Nothing so the Catch can tell whether a transaction was begun before
            ' rolling back.
            Dim tr As OleDbTransaction = Nothing
            If MsgBox("DO YOU WANT TO UPDATE", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Try
                    tr = cnt.BeginTransaction()

                    ' OleDb binds "?" markers by position, so the 13 AddWithValue calls must keep
                    ' this order: 12 SET values, then the regid key. regid is set to cmbregno.Text
                    ' and also matched on it, so the key itself never changes.
                    cmd = New OleDbCommand("update registration set regdate=?,namepatient=?,age=?,sex=?,mob1=?,address1=?,refby=?,regid=?,username=?,entrytime=?,dateofbirth=?,typeofpatient='" & 0 & "',selectgroup=? where regid=?", cnt)
                    ' With a transaction pending on cnt, each command on that connection must
                    ' carry it, which is why every command up to the commit sets Transaction.
                    cmd.Transaction = tr
                    cmd.Parameters.AddWithValue("?", datetimepicker1estbooking.Text)
                    cmd.Parameters.AddWithValue("?", txtpatientname.Text)
                    cmd.Parameters.AddWithValue("?", txtage.Text)
                    cmd.Parameters.AddWithValue("?", cmbgender.Text)
                    cmd.Parameters.AddWithValue("?", txtmobileno.Text)
                    cmd.Parameters.AddWithValue("?", txtaddress1.Text)
                    cmd.Parameters.AddWithValue("?", cmbrefby.Text)
                    cmd.Parameters.AddWithValue("?", cmbregno.Text)
                    cmd.Parameters.AddWithValue("?", lanviniapathoerp.lblusernamepatho.Text)
                    cmd.Parameters.AddWithValue("?", homepage.lbltime.Text)
                    cmd.Parameters.AddWithValue("?", datetimepicker1estbooking.Text)
                    cmd.Parameters.AddWithValue("?", cmbcollectioncenter.Text)
                    cmd.Parameters.AddWithValue("?", cmbregno.Text)
                    cmd.ExecuteNonQuery()

                    ' There are 27 SET markers plus the idno key, giving 28 positional parameters.
                    ' person, nextdateon and tokenon are written as the literal '0' and take no
                    ' parameter.
                    cmd = New OleDbCommand("update sampleentry set idno=?,receivedate=?,paitentname=?,ageday=?,ageyeear=?,geneder=?,phone1=?,nic=?,add1=?,selectdoctor=?,person='" & 0 & "',totalamt=?,disper=?,disamt=?,netamt=?,paidamt=?,dueamt=?,reportdate=?,patientregno=?,username=?," &
                                "entrytime=?,nextdateon='" & 0 & "',nextdateshow=?,dateofbirth=?,tokenon='" & 0 & "',drconsltant=?," &
                                "cashpay=?,otherpay=?,otherpaytype=?,regbillno=? where idno=?", cnt)
                    cmd.Transaction = tr
                    cmd.Parameters.AddWithValue("?", cmbsampleentryno.Text)
                    cmd.Parameters.AddWithValue("?", datetimepicker1estbooking.Text)
                    cmd.Parameters.AddWithValue("?", txtpatientname.Text)
                    cmd.Parameters.AddWithValue("?", txtage.Text)
                    ' ageyeear gets the year combo while ageday gets txtage, and nic gets
                    ' cmbtitle; the positions, not the names, decide the mapping.
                    cmd.Parameters.AddWithValue("?", cmbyear.Text)
                    cmd.Parameters.AddWithValue("?", cmbgender.Text)
                    cmd.Parameters.AddWithValue("?", txtmobileno.Text)
                    cmd.Parameters.AddWithValue("?", cmbtitle.Text)
                    cmd.Parameters.AddWithValue("?", txtaddress1.Text)
                    cmd.Parameters.AddWithValue("?", cmbrefby.Text)
                    cmd.Parameters.AddWithValue("?", txtamount.Text)
                    cmd.Parameters.AddWithValue("?", txtdisper.Text)
                    cmd.Parameters.AddWithValue("?", txtdisamt.Text)
                    cmd.Parameters.AddWithValue("?", txtnetamt.Text)
                    cmd.Parameters.AddWithValue("?", txtpaidamt.Text)
                    cmd.Parameters.AddWithValue("?", txtdue.Text)
                    cmd.Parameters.AddWithValue("?", DateTimePicker1.Text)
                    cmd.Parameters.AddWithValue("?", cmbregno.Text)
                    cmd.Parameters.AddWithValue("?", lanviniapathoerp.lblusernamepatho.Text)
                    cmd.Parameters.AddWithValue("?", homepage.lbltime.Text)
                    cmd.Parameters.AddWithValue("?", datetimepicker1estbooking.Text)
                    cmd.Parameters.AddWithValue("?", datetimepicker1estbooking.Text)
                    cmd.Parameters.AddWithValue("?", cmbrefby.Text)
                    cmd.Parameters.AddWithValue("?", txtcashpay.Text)
                    cmd.Parameters.AddWithValue("?", txtotherpay.Text)
                    cmd.Parameters.AddWithValue("?", cmbotherpaytype.Text)
                    cmd.Parameters.AddWithValue("?", txtregmaxbillno.Text)
                    cmd.Parameters.AddWithValue("?", cmbsampleentryno.Text)
                    cmd.ExecuteNonQuery()


                    ' Grid columns 1 to 8 map to testcode, testname, testcharge, receivetestamt,
                    ' idno, entrydate, patientname and regno. Column 2, the test name, together
                    ' with the entry number, is the match key.
                    For n = 0 To DataGridView1username.Rows.Count - 1


                        cmd = New OleDbCommand("select * from sampledetails where idno=? and testname=?", cnt)
                        cmd.Transaction = tr
                        cmd.Parameters.AddWithValue("?", cmbsampleentryno.Text)
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1username.Rows(n).Cells(2).Value))
                        ' The reader is closed in both branches before the next command runs on
                        ' the same connection.
                        reader = cmd.ExecuteReader

                        ' For example, with entry 15 and tests A and B, where only A already has a
                        ' sampledetails row, A is updated and B is inserted. Rows missing from the
                        ' grid are left as they are.
                        If reader.Read Then
                            reader.Close()


                            ' labname is always set to the literal 'LABNAME'. The WHERE uses the
                            ' old test name from column 2, which is the same value the SET writes.
                            cmd = New OleDbCommand("update sampledetails set testcode=?,testname=?,testcharge=?,receivetestamt=?,idno=?,entrydate=?,patientname=?,regno=?,username=?,labname='LABNAME',regbillno=? where idno=? and testname=?", cnt)
                            cmd.Transaction = tr
                            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1username.Rows(n).Cells(1).Value))
                            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1username.Rows(n).Cells(2).Value))
                            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1username.Rows(n).Cells(3).Value))
                            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1username.Rows(n).Cells(4).Value))
                            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1username.Rows(n).Cells(5).Value))
                            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1username.Rows(n).Cells(6).Value))
                            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1username.Rows(n).Cells(7).Value))
                            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1username.Rows(n).Cells(8).Value))
                            cmd.Parameters.AddWithValue("?", lanviniapathoerp.lblusernamepatho.Text)
                            cmd.Parameters.AddWithValue("?", txtregmaxbillno.Text)
                            cmd.Parameters.AddWithValue("?", cmbsampleentryno.Text)
                            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1username.Rows(n).Cells(2).Value))
                            cmd.ExecuteNonQuery()
                        Else
                            reader.Close()
                            ' Has no column list, so the values must follow sampledetails' column
                            ' order: nine parameters, the literals 'PATHO', 0, 0, 0, then
                            ' regbillno.
                            cmd = New OleDbCommand("insert into sampledetails values(?,?,?,?,?,?,?,?,?,'PATHO'," & 0 & "," & 0 & "," & 0 & ",?)", cnt)
                            cmd.Transaction = tr
                            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1username.Rows(n).Cells(1).Value))
                            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1username.Rows(n).Cells(2).Value))
                            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1username.Rows(n).Cells(3).Value))
                            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1username.Rows(n).Cells(4).Value))
                            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1username.Rows(n).Cells(5).Value))
                            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1username.Rows(n).Cells(6).Value))
                            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1username.Rows(n).Cells(7).Value))
                            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1username.Rows(n).Cells(8).Value))
                            cmd.Parameters.AddWithValue("?", lanviniapathoerp.lblusernamepatho.Text)
                            cmd.Parameters.AddWithValue("?", txtregmaxbillno.Text)
                            cmd.ExecuteNonQuery()


                        End If


                    Next

                    ' Matched on the company chosen in login.ComboBox1. Columns are read by
                    ' ordinal, so if several rows match, the last one wins. If none match, the
                    ' fields keep their earlier values.
                    cmd = New OleDbCommand("select * from companyinfo where companyname=?", cnt)
                    cmd.Transaction = tr
                    cmd.Parameters.AddWithValue("?", login.ComboBox1.Text)
                    reader = cmd.ExecuteReader

                    Do While reader.Read
                        add1 = reader(1)
                        add2 = reader(2)
                        email = reader(7)
                        website = reader(8)
                        regno = reader(9)
                        mobile1 = reader(10)

                    Loop
                    reader.Close()
                    ' Commits all three table updates together. Any exception before this point
                    ' rolls every one of them back.
                    tr.Commit()
                    saved = True

                Catch ex As Exception
                    ' Rollback runs only if BeginTransaction succeeded. The message is then shown
                    ' and saved stays False.
                    If tr IsNot Nothing Then tr.Rollback()
                    MsgBox(ex.Message)
                End Try
            End If
            ' This block runs only after a confirmed and completed save, so the printout and log
            ' always follow a saved update.
            Try

                If (CheckBox5.Checked = True) And saved Then

                    ' Empties reporta completely, so the rows inserted below are the only ones it
                    ' holds. This and the later writes are outside the committed transaction.
                    cmd = New OleDbCommand("delete from reporta", cnt)
                    cmd.ExecuteNonQuery()
                    For i = 0 To DataGridView1username.Rows.Count - 1

                        cmd = New OleDbCommand("select testgroup,nameofchech from testname where testname=?", cnt)
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1username.Rows(i).Cells(2).Value))
                        reader = cmd.ExecuteReader
                        Do While reader.Read
                            grouptype = reader(0)
                            printgruop = reader(1)
                        Loop
                        reader.Close()

                        ' r15 is left out of the column list and r13 gets the literal '0', so 33
                        ' columns take 32 positional parameters. If(x, "") passes "" for any
                        ' company or group field that is still Nothing.
                        cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34) values(?,?,?,?,?,?,?,?,?,?,?,?,'" & 0 & "',?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                        cmd.Parameters.AddWithValue("?", login.ComboBox1.Text)
                        cmd.Parameters.AddWithValue("?", If(add1, ""))
                        cmd.Parameters.AddWithValue("?", If(add2, ""))
                        cmd.Parameters.AddWithValue("?", datetimepicker1estbooking.Text)
                        cmd.Parameters.AddWithValue("?", DateTimePicker1.Text)
                        cmd.Parameters.AddWithValue("?", txtpatientname.Text)
                        cmd.Parameters.AddWithValue("?", txtage.Text)
                        cmd.Parameters.AddWithValue("?", cmbyear.Text)
                        cmd.Parameters.AddWithValue("?", cmbgender.Text)
                        cmd.Parameters.AddWithValue("?", txtmobileno.Text)
                        cmd.Parameters.AddWithValue("?", txtaddress1.Text)
                        cmd.Parameters.AddWithValue("?", cmbrefby.Text)
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1username.Rows(i).Cells(1).Value))
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1username.Rows(i).Cells(2).Value))
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1username.Rows(i).Cells(3).Value))
                        cmd.Parameters.AddWithValue("?", txtamount.Text)
                        cmd.Parameters.AddWithValue("?", txtdisper.Text)
                        cmd.Parameters.AddWithValue("?", txtdisamt.Text)
                        cmd.Parameters.AddWithValue("?", txtnetamt.Text)
                        cmd.Parameters.AddWithValue("?", txtpaidamt.Text)
                        cmd.Parameters.AddWithValue("?", txtdue.Text)
                        cmd.Parameters.AddWithValue("?", cmbrefby.Text)
                        cmd.Parameters.AddWithValue("?", If(email, ""))
                        cmd.Parameters.AddWithValue("?", If(website, ""))
                        cmd.Parameters.AddWithValue("?", If(regno, ""))
                        cmd.Parameters.AddWithValue("?", If(mobile1, ""))
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1username.Rows(i).Cells(4).Value))
                        cmd.Parameters.AddWithValue("?", cmbregno.Text)
                        cmd.Parameters.AddWithValue("?", lanviniapathoerp.lblusernamepatho.Text)
                        cmd.Parameters.AddWithValue("?", If(grouptype, ""))
                        cmd.Parameters.AddWithValue("?", If(printgruop, ""))
                        cmd.Parameters.AddWithValue("?", cmbsampleentryno.Text)
                        cmd.ExecuteNonQuery()


                    Next


                    ' Making sampleprintview an owned form keeps it above this form and ties its
                    ' minimising and closing to this form.
                    AddOwnedForm(sampleprintview)
                    sampleprintview.Show()


                    ' The two literals come first, followed by eight parameters in the table's own
                    ' column order. This log row is written only when CheckBox5 is ticked.
                    cmd = New OleDbCommand("insert into userwork values('SAMPLE','UPDATE',?,?,?,?,?,?,?,? )", cnt)
                    cmd.Parameters.AddWithValue("?", cmbsampleentryno.Text)
                    cmd.Parameters.AddWithValue("?", datetimepicker1estbooking.Text)
                    cmd.Parameters.AddWithValue("?", cmbregno.Text)
                    cmd.Parameters.AddWithValue("?", txtpatientname.Text)
                    cmd.Parameters.AddWithValue("?", txtnetamt.Text)
                    cmd.Parameters.AddWithValue("?", homepage.Label2user.Text)
                    cmd.Parameters.AddWithValue("?", homepage.lbltime.Text)
                    ' The "/" in the format string is replaced by the current culture's date
                    ' separator.
                    cmd.Parameters.AddWithValue("?", Now.Date.ToString("dd/MM/yyyy"))
                    cmd.ExecuteNonQuery()

                    datetimepicker1estbooking.Select()

                End If
            Catch ex As Exception
                ' A failure here does not undo the update already committed above; it only shows
                ' the message.
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
End Class
