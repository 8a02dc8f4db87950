' Saves a new sample booking from the form. It first checks the patient, the registration number,
' at least one test row, the referring doctor and, when required, the mobile number, then sets
' blank amount boxes to zero. It reads the next record id and today's next token, and inserts one
' sampleentry row plus one sampledetails row per grid row inside a single OleDb transaction. After
' the commit it loads company details, can rebuild the reporta table for the print view, logs the
' action in userwork and resets the form for the next entry.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports Microsoft.Office.Interop
Partial Public Class sampleentry
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each failed check shows the owned alert form with a message, focuses the control at fault
    ''' and leaves before any database work. The method shares the class-level cnt, cmd and reader,
    ''' and ExecuteReader and BeginTransaction need cnt to be open already.
    ''' </summary>
    Public Sub savesamplenew()
        If chkautoregno.Checked = False Then
            ' In manual mode, a typed registration number above zero must come with a patient box
            ' whose text equals Label53. Val turns non-numeric text into 0, so text such as "abc"
            ' skips this check.
            If Not (cmbpatient.Text = Label53.Text) And Val(cmbregno.Text) > 0 Then
                Me.AddOwnedForm(massagealert)
                massagealert.Show()
                massagealert.lblalertname.Text = "Please Select Reg No / Patient Name"
                cmbregno.Select()
                Exit Sub
            End If
        End If
        If chkautoregno.Checked = False Then
            ' Only an empty or single-space registration number is rejected here; other whitespace
            ' passes.
            If cmbregno.Text = "" Or cmbregno.Text = " " Then
                Me.AddOwnedForm(massagealert)
                massagealert.Show()
                massagealert.lblalertname.Text = "PLEASE SELECT REG NO / PATIENT NAME"
                cmbregno.Select()
                Exit Sub
            End If
        End If
        ' The test-grid and doctor checks are chained with ElseIf, so only the first failure is
        ' reported, and the save itself runs only in the Else branch.
        If DataGridView1username.Rows.Count = 0 Then
            Me.AddOwnedForm(massagealert)
            massagealert.Show()
            massagealert.lblalertname.Text = "Please Add Test Name"
            cmbtestname.Select()
        ElseIf cmbdoctor.Text = "" Then
            Me.AddOwnedForm(massagealert)
            massagealert.Show()
            massagealert.lblalertname.Text = "Please Select Ref By Doctor Name"
            cmbdoctor.Select()
        Else
            ' patientmobvvi is a flag set outside this method; when it is "Y", a mobile of "", " "
            ' or "0" blocks the save.
            If patientmobvvi = "Y" Then
                If txtmob.Text = " " Or txtmob.Text = "0" Or txtmob.Text = "" Then
                    Me.AddOwnedForm(massagealert)
                    massagealert.Show()
                    massagealert.lblalertname.Text = "Please Enter Patient Mob NO"
                    txtmob.Select()
                    Exit Sub
                End If
            End If

            ' Blank amount boxes are set to 0 so that no empty text reaches the calculation or the
            ' inserts; assigning the Integer to Text stores "0".
            If txtdiscountdramt.Text = "" Or txtdiscountdramt.Text = " " Then
                txtdiscountdramt.Text = 0
            End If
            If txtdisper.Text = "" Or txtdisper.Text = " " Then
                txtdisper.Text = 0
            End If
            If txtdisamt.Text = "" Or txtdisamt.Text = " " Then
                txtdisamt.Text = 0
            End If
            If txtdiscountdrper.Text = "" Or txtdiscountdrper.Text = " " Then
                txtdiscountdrper.Text = 0
            End If
            If txtcashpay.Text = " " Or txtcashpay.Text = "" Then
                txtcashpay.Text = 0
            End If
            If txttotalcashrec.Text = " " Or txttotalcashrec.Text = "" Then
                txttotalcashrec.Text = 0
            End If
            If txtotherpay.Text = " " Or txtotherpay.Text = "" Then
                txtotherpay.Text = 0
            End If

            ' testcalu runs after the blanks are zeroed and before any value is read for saving.
            testcalu()
            Try
                ' The new id is one past the largest idno. On an empty table MAX gives NULL, so
                ' the first id is 1; with a largest idno of 41, txtidno becomes 42.
                cmd = New OleDbCommand("select max(idno)+1 from sampleentry", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader(0)) Then

                        txtidno.Text = 1
                    Else
                        txtidno.Text = reader(0)
                    End If
                End While
                reader.Close()
                ' Tokens are numbered per day: both ends of the range are the home page's today
                ' date, so only that day's rows count, and the first booking of a day gets token
                ' 1. The date is written MM-dd-yyyy inside # delimiters.
                cmd = New OleDbCommand("select max(tokenon)+1 from sampleentry where receivedate between #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# and #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "#", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader(0)) Then

                        txttokenno.Text = 1
                    Else
                        txttokenno.Text = reader(0)
                    End If
                End While
                reader.Close()
                ' nextdateon holds the CheckBox5 state as 1 or 0 and is saved as text in the 22nd
                ' sampleentry value.
                If CheckBox5.Checked = True Then
                    nextdateon = 1
                Else
                    nextdateon = 0
                End If
                ' Only the sampleentry and sampledetails inserts join this transaction. The id and
                ' token reads before it, and the company, reporta and userwork statements after
                ' it, run outside it.
                Dim trans As OleDbTransaction = cnt.BeginTransaction()
                Try
                    ' OleDb binds ? placeholders by position, not by name, so the 33 AddWithValue
                    ' calls must stay in the sampleentry column order; each value is passed as the
                    ' control's text.
                    cmd = New OleDbCommand("insert into sampleentry values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                    cmd.Transaction = trans
                    With cmd.Parameters
                        .AddWithValue("?", txtidno.Text)
                        .AddWithValue("?", DATETIMEPIKER1testbooking.Text)
                        .AddWithValue("?", cmbpatient.Text)
                        .AddWithValue("?", txtage.Text)
                        .AddWithValue("?", cmbyear.Text)
                        .AddWithValue("?", cmbgender.Text)
                        .AddWithValue("?", txtmob.Text)
                        .AddWithValue("?", txtnic.Text)
                        .AddWithValue("?", txtaddress.Text)
                        .AddWithValue("?", cmbdoctor.Text)
                        .AddWithValue("?", cmbperson.Text)
                        .AddWithValue("?", txttotalamt.Text)
                        .AddWithValue("?", txtdisper.Text)
                        .AddWithValue("?", txtdisamt.Text)
                        .AddWithValue("?", txtnetamt.Text)
                        .AddWithValue("?", txtpaidamt.Text)
                        .AddWithValue("?", txtdue.Text)
                        .AddWithValue("?", DateTimePicker1.Text)
                        .AddWithValue("?", cmbregno.Text)
                        .AddWithValue("?", homepage.Label2user.Text)
                        .AddWithValue("?", homepage.lbltime.Text)
                        .AddWithValue("?", CStr(nextdateon))
                        .AddWithValue("?", DateTimePicker2.Text)
                        .AddWithValue("?", DateTimePicker3dob.Text)
                        .AddWithValue("?", CStr(Val(txttokenno.Text)))
                        .AddWithValue("?", txtconsl.Text)
                        .AddWithValue("?", txtmanualregno.Text)
                        .AddWithValue("?", txtcashpay.Text)
                        .AddWithValue("?", txtotherpay.Text)
                        .AddWithValue("?", cmbotherpaytype.Text)
                        .AddWithValue("?", txtdiscountdrper.Text)
                        .AddWithValue("?", txtdiscountdramt.Text)
                        .AddWithValue("?", txtregmaxbillno.Text)
                    End With
                    cmd.ExecuteNonQuery()
                Catch ex As Exception
                    ' Rolling back and leaving here means a failed header insert saves nothing,
                    ' and the form keeps its entries for another try.
                    trans.Rollback()
                    MsgBox("<-- Please check Sample Short -->")
                    Exit Sub
                End Try
                Try
                    ' Writes one sampledetails row per grid row, each tied to the header by
                    ' txtidno and the booking date. Grid cells 1-4, 7, 8 and 10-13 are copied;
                    ' cells 0, 5, 6 and 9 are not used here.
                    For i As Integer = 0 To DataGridView1username.Rows.Count - 1
                        cmd = New OleDbCommand("insert into sampledetails values(?,?,?,?,?,?,?,?,?,?,?,?,?,? )", cnt)
                        cmd.Transaction = trans
                        With cmd.Parameters
                            .AddWithValue("?", Convert.ToString(DataGridView1username.Rows(i).Cells(1).Value))
                            .AddWithValue("?", Convert.ToString(DataGridView1username.Rows(i).Cells(2).Value))
                            .AddWithValue("?", Convert.ToString(DataGridView1username.Rows(i).Cells(3).Value))
                            .AddWithValue("?", Convert.ToString(DataGridView1username.Rows(i).Cells(4).Value))
                            .AddWithValue("?", txtidno.Text)
                            .AddWithValue("?", DATETIMEPIKER1testbooking.Text)
                            .AddWithValue("?", Convert.ToString(DataGridView1username.Rows(i).Cells(7).Value))
                            .AddWithValue("?", Convert.ToString(DataGridView1username.Rows(i).Cells(8).Value))
                            .AddWithValue("?", lblusermake.Text)
                            .AddWithValue("?", Convert.ToString(DataGridView1username.Rows(i).Cells(10).Value))
                            .AddWithValue("?", Convert.ToString(DataGridView1username.Rows(i).Cells(11).Value))
                            .AddWithValue("?", Convert.ToString(DataGridView1username.Rows(i).Cells(12).Value))
                            .AddWithValue("?", Convert.ToString(DataGridView1username.Rows(i).Cells(13).Value))
                            .AddWithValue("?", txtregmaxbillno.Text)
                        End With
                        cmd.ExecuteNonQuery()
                    Next
                Catch ex As Exception
                    ' A failure on any detail row also undoes the header and any detail rows
                    ' already inserted, because all of them share trans.
                    trans.Rollback()
                    MsgBox("<-- Please check Sample Details -->")
                    Exit Sub
                End Try
                ' After the commit the sample stays saved even if a later step fails. In that case
                ' the outer Catch only shows the message, and the form is not cleared.
                trans.Commit()
                ' Loads add1, add2, email, website, regno and mobile1 from columns 1, 2, 7, 8, 9
                ' and 10 of the company chosen at login. If several rows match, the last one read
                ' wins; if none match, these class-level values keep whatever they held before.
                cmd = New OleDbCommand("select * from companyinfo where companyname=?", cnt)
                cmd.Parameters.AddWithValue("?", login.ComboBox1.Text)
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
                ' Printing is optional; answering No skips straight to the userwork log.
                If MsgBox("<-- DO YOU WANT TO PRINT --> ", vbInformation + vbYesNo) = vbYes Then
                    ' reporta is emptied first so that it holds only this sample's rows when the
                    ' print view opens; with no WHERE clause, every row is removed.
                    cmd = New OleDbCommand("delete from reporta", cnt)
                    cmd.ExecuteNonQuery()

                    For i As Integer = 0 To DataGridView1username.Rows.Count - 1
                        ' If a test name has no match, grouptype and printgruop stay empty.
                        grouptype = Nothing
                        printgruop = Nothing
                        ' Each test's group and print group are looked up by the test name in grid
                        ' cell 2; if several testname rows match, the last one read is used.
                        cmd = New OleDbCommand("select testgroup,nameofchech from testname where testname=?", cnt)
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1username.Rows(i).Cells(2).Value))

                        reader = cmd.ExecuteReader
                        While reader.Read
                            grouptype = reader(0)
                            printgruop = reader(1)
                        End While
                        reader.Close()

                        ' Writes one reporta row per test, repeating the company, patient and bill
                        ' fields next to that test's cells. r15 is left out of the column list, so
                        ' the 48 values map in order to r1-r14 and r16-r49.
                        cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34,r35,r36,r37,r38,r39,r40,r41,r42,r43,r44,r45,r46,r47,r48,r49) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                        With cmd.Parameters
                            .AddWithValue("?", homepage.Labelcompany.Text)
                            .AddWithValue("?", Convert.ToString(add1))
                            .AddWithValue("?", Convert.ToString(add2))
                            .AddWithValue("?", DATETIMEPIKER1testbooking.Text)
                            .AddWithValue("?", DateTimePicker1.Text)
                            .AddWithValue("?", cmbpatient.Text)
                            .AddWithValue("?", txtage.Text)
                            .AddWithValue("?", cmbyear.Text)
                            .AddWithValue("?", cmbgender.Text)
                            .AddWithValue("?", txtmob.Text)
                            .AddWithValue("?", txtaddress.Text)
                            .AddWithValue("?", cmbdoctor.Text)
                            .AddWithValue("?", cmbperson.Text)
                            .AddWithValue("?", Convert.ToString(DataGridView1username.Rows(i).Cells(1).Value))
                            .AddWithValue("?", Convert.ToString(DataGridView1username.Rows(i).Cells(2).Value))
                            .AddWithValue("?", Convert.ToString(DataGridView1username.Rows(i).Cells(3).Value))
                            .AddWithValue("?", txttotalamt.Text)
                            .AddWithValue("?", txtdisper.Text)
                            .AddWithValue("?", txtdisamt.Text)
                            .AddWithValue("?", txtnetamt.Text)
                            .AddWithValue("?", txtpaidamt.Text)
                            .AddWithValue("?", txtdue.Text)
                            .AddWithValue("?", txtconsl.Text)
                            .AddWithValue("?", Convert.ToString(email))
                            .AddWithValue("?", Convert.ToString(website))
                            .AddWithValue("?", Convert.ToString(regno))
                            .AddWithValue("?", Convert.ToString(mobile1))
                            .AddWithValue("?", Convert.ToString(DataGridView1username.Rows(i).Cells(4).Value))
                            .AddWithValue("?", cmbregno.Text)
                            .AddWithValue("?", homepage.Label2user.Text)
                            .AddWithValue("?", Convert.ToString(grouptype))
                            .AddWithValue("?", Convert.ToString(printgruop))
                            .AddWithValue("?", CStr(Val(txtidno.Text)))
                            .AddWithValue("?", DateTimePicker2.Text)
                            .AddWithValue("?", txtnic.Text)
                            .AddWithValue("?", DateTimePicker3dob.Text)
                            .AddWithValue("?", homepage.lbltime.Text)
                            .AddWithValue("?", CStr(Val(txttokenno.Text)))
                            .AddWithValue("?", txtmanualregno.Text)
                            .AddWithValue("?", Convert.ToString(DataGridView1username.Rows(i).Cells(10).Value))
                            .AddWithValue("?", txtdiscountdrper.Text)
                            .AddWithValue("?", txtdiscountdramt.Text)
                            .AddWithValue("?", Convert.ToString(DataGridView1username.Rows(i).Cells(15).Value))
                            ' Joins the booking year, txtregmaxbillno and the registration number
                            ' with slashes; for example, bill 17 and registration 305 give the
                            ' booking year followed by "/17/305".
                            .AddWithValue("?", DATETIMEPIKER1testbooking.Value.ToString("yyyy") & "/" & txtregmaxbillno.Text & "/" & cmbregno.Text)
                            .AddWithValue("?", txtrelativename.Text)
                            .AddWithValue("?", txtyearmonthday.Text)
                            .AddWithValue("?", txtotherpay.Text)
                            .AddWithValue("?", cmbotherpaytype.Text)
                        End With
                        cmd.ExecuteNonQuery()
                    Next

                    ' The print view opens only after all reporta rows are inserted, so it finds
                    ' the complete set.
                    Me.AddOwnedForm(sampleprintview)
                    sampleprintview.Show()

                End If
                ' The userwork row is written whether or not the user printed. Its first two
                ' columns are the fixed values SAMPLE and NEW, and the last holds today's date as
                ' dd/MM/yyyy text.
                cmd = New OleDbCommand("insert into userwork values('SAMPLE','NEW',?,?,?,?,?,?,?,? )", cnt)
                With cmd.Parameters
                    .AddWithValue("?", txtidno.Text)
                    .AddWithValue("?", DATETIMEPIKER1testbooking.Text)
                    .AddWithValue("?", cmbregno.Text)
                    .AddWithValue("?", cmbpatient.Text)
                    .AddWithValue("?", txtnetamt.Text)
                    .AddWithValue("?", homepage.Label2user.Text)
                    .AddWithValue("?", homepage.lbltime.Text)
                    .AddWithValue("?", Now.Date.ToString("dd/MM/yyyy"))
                End With
                cmd.ExecuteNonQuery()

                ' Fields are reset to spaces and zeros rather than empty text; the blank checks
                ' above treat " " as empty.
                DateTimePicker2.Enabled = False
                CheckBox5.Checked = False
                cmbpatient.Text = " "
                txttotalamt.Text = 0

                txtage.Text = 0
                cmbyear.Text = " "
                txtyearmonthday.Text = "0 Y ,0 M, 0 D"
                txtmob.Text = 0
                txtnic.Text = 0
                txtaddress.Text = " "
                txttotalamt.Text = 0
                txtdisper.Text = 0
                txtdisamt.Text = 0
                txtnetamt.Text = 0
                txtpaidamt.Text = 0
                txtdue.Text = 0
                txtcashpay.Text = 0
                txtotherpay.Text = 0
                txtdiscountdramt.Text = 0
                txtdiscountdrper.Text = 0
                cmbotherpaytype.Text = "Bank"
                DataGridView1username.Rows.Clear()
                DATETIMEPIKER1testbooking.Select()
                ' The next id and token shown on the form are the saved values plus 1, so a saved
                ' id 42 and token 5 leave 43 and 6. The next save reads both from the table again.
                txtidno.Text = Val(txtidno.Text) + 1
                txttokenno.Text = Val(txttokenno.Text) + 1
                ' In auto mode the next registration number is the largest patientregno plus one,
                ' or 1 on an empty table, and it is copied to both cmbregno and cmbregnoday. The
                ' manual-mode checks at the top are skipped for it.
                If chkautoregno.Checked = True Then
                    cmd = New OleDbCommand("select max(patientregno)+1 from sampleentry", cnt)
                    reader = cmd.ExecuteReader
                    While reader.Read

                        If IsDBNull(reader(0)) Then
                            cmbregno.Text = 1
                            cmbregnoday.Text = 1
                        Else
                            cmbregno.Text = reader(0)
                            cmbregnoday.Text = reader(0)
                        End If
                    End While
                    reader.Close()
                End If
            Catch ex As Exception
                ' Errors from the id or token reads, the company lookup, the print steps or the
                ' log insert end up here and show their message. A failure before the transaction
                ' begins saves nothing.
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

End Class
