' Updates an existing lab sample and its patient registration from this form's fields and test
' grid, then can rebuild a printable report and log the action. updatesamplesetup checks the
' inputs and asks for confirmation. In one OleDb transaction it then rewrites the registration row
' and the sampleentry row, and writes one sampledetails row per grid test, updating it if present
' and inserting it otherwise, while also reading company details. Only after that transaction
' commits, and only when CheckBox5 is ticked, does it refill reporta, show sampleprintview and
' write a userwork entry. All commands share the form-level cnt, cmd and reader, so each reader is
' closed before the next command runs on the connection.
Partial Public Class labreportingquickerpnew
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Test group of the current grid test, read from the testname table during the report rebuild
    ''' and written into reporta column r32.
    ''' </summary>
    Dim grouptype As String
    ''' <summary>
    ''' Value read from the nameofchech column for the current grid test and written into reporta
    ''' column r33.
    ''' </summary>
    Dim printgruop As String


    ''' <summary>
    ''' Runs the checks first, and each failed check selects the offending control and leaves the
    ''' method. Nothing is written unless every check passes and the user answers Yes.
    ''' </summary>
    Public Sub updatesamplesetup()
        ' The entry number is the key of the sampleentry update and of every sampledetails lookup,
        ' so blank, a single space and "0" are all refused.
        If cmbsampleentryno.Text = "" Or cmbsampleentryno.Text = "0" Or cmbsampleentryno.Text = " " Then
            MsgBox("<-- Please Check Entry No -->")
            cmbsampleentryno.Select()
            Exit Sub
        End If

        If txtpatientname.Text = "" Or txtpatientname.Text = " " Then
            MsgBox("Please Enter Patient Name")
            txtpatientname.Select()
            Exit Sub
        End If

        ' "YEAR" is refused as well as an empty value, so a gender combo still showing that text
        ' counts as unset.
        If cmbgender.Text = "" Or cmbgender.Text = "YEAR" Then
            MsgBox("Please Check Gender")
            cmbgender.Select()
            Exit Sub
        End If

        If txtage.Text = " " Or txtage.Text = "" Then
            MsgBox("<-- Please Enter Patient Age -->")
            txtage.Select()
            Exit Sub
        End If
        ' Only an empty registration number is refused; "0" passes, as the message says.
        If cmbregno.Text = "" Then
            MsgBox("<-- Please Select Reg No Or Reg No=0 -->")
            cmbregno.Select()
            Exit Sub
        End If



        ' With no test rows there would be nothing to write to sampledetails or reporta, so the
        ' update stops here.
        If DataGridView1username.Rows.Count = 0 Then
            MsgBox("<- Please Add Test Name ->")
            Exit Sub
        End If
        ' testcalu runs before the confirmation prompt, so it runs even when the user answers No.
        testcalu()
        ' Set only after a successful commit. It gates the report rebuild below, so answering No
        ' or a rolled-back save skips that rebuild.
        Dim saved As Boolean = False
        Dim tr As OleDb.OleDbTransaction = Nothing
        Dim qq As MsgBoxResult = MsgBox("DO YOU WANT TO UPDATE", MsgBoxStyle.Information + MsgBoxStyle.YesNo)
        If qq = MsgBoxResult.Yes Then


            ' The statements here run in one transaction. If a later statement fails, the earlier
            ' ones are rolled back and the message is shown.
            Try
                tr = cnt.BeginTransaction()

                ' OleDb binds "?" parameters by position, not by name, so the AddWithValue calls
                ' must follow the placeholder order exactly. Here there are 13 placeholders and 13
                ' values, and cmbregno.Text fills both regid and the WHERE key. typeofpatient is
                ' fixed to "0".
                cmd = New OleDb.OleDbCommand("update registration set regdate=?,namepatient=?,age=?,sex=?,mob1=?,address1=?,refby=?,regid=?,username=?,entrytime=?,dateofbirth=?,typeofpatient='" & "0" & "',selectgroup=? where regid=?", cnt)
                ' Every command inside the Try is attached to tr. Without this the command would
                ' not take part in the transaction on cnt.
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


                'updating customer details

                cmd = New OleDb.OleDbCommand("update sampleentry set idno=?,receivedate=?,paitentname=?,ageday=?,ageyeear=?,geneder=?,phone1=?,nic=?,add1=?,selectdoctor=?,person='" & "0" & "',totalamt=?,disper=?,disamt=?,netamt=?,paidamt=?,dueamt=?,reportdate=?,patientregno=?,username=?,entrytime=?,nextdateon='" & "0" & "',nextdateshow=?,dateofbirth=?,tokenon='" & "0" & "',drconsltant=?,cashpay=?,otherpay=?,otherpaytype=?,regbillno=? where idno=?", cnt)
                cmd.Transaction = tr
                cmd.Parameters.AddWithValue("?", cmbsampleentryno.Text)
                cmd.Parameters.AddWithValue("?", datetimepicker1estbooking.Text)
                cmd.Parameters.AddWithValue("?", txtpatientname.Text)
                cmd.Parameters.AddWithValue("?", txtage.Text)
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


                ' Grid column meaning follows the UPDATE below. Cell 1 is testcode, cell 2
                ' testname (the lookup key with idno), 3 testcharge, 4 receivetestamt, 5 idno, 6
                ' entrydate, 7 patientname and 8 regno. Cell 0 is not read.
                For i = 0 To DataGridView1username.Rows.Count - 1

                    cmd = New OleDb.OleDbCommand("select * from sampledetails where idno=? and testname=?", cnt)
                    cmd.Transaction = tr
                    cmd.Parameters.AddWithValue("?", cmbsampleentryno.Text)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1username.Rows(i).Cells(2).Value))
                    reader = cmd.ExecuteReader()
                    ' The reader is closed in both branches before the next command executes, so
                    ' the connection is free for that command.
                    If reader.Read Then
                        reader.Close()
                        ' labname is always overwritten with the literal 'LABNAME'. Rows in
                        ' sampledetails whose test name is not in the grid are not touched by this
                        ' loop.
                        cmd = New OleDb.OleDbCommand("update sampledetails set testcode=?,testname=?,testcharge=?,receivetestamt=?,idno=?,entrydate=?,patientname=?,regno=?,username=?,labname='LABNAME',regbillno=? where idno=? and testname=?", cnt)
                        cmd.Transaction = tr
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1username.Rows(i).Cells(1).Value))
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1username.Rows(i).Cells(2).Value))
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1username.Rows(i).Cells(3).Value))
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1username.Rows(i).Cells(4).Value))
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1username.Rows(i).Cells(5).Value))
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1username.Rows(i).Cells(6).Value))
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1username.Rows(i).Cells(7).Value))
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1username.Rows(i).Cells(8).Value))
                        cmd.Parameters.AddWithValue("?", lanviniapathoerp.lblusernamepatho.Text)
                        cmd.Parameters.AddWithValue("?", txtregmaxbillno.Text)
                        cmd.Parameters.AddWithValue("?", cmbsampleentryno.Text)
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1username.Rows(i).Cells(2).Value))
                        cmd.ExecuteNonQuery()
                    Else
                        reader.Close()
                        ' No column list is given, so the values fill the table's columns in
                        ' declaration order. That is 9 parameters, then 'PATHO', three literal
                        ' zeros and the bill number, 10 parameters in all.
                        cmd = New OleDb.OleDbCommand("insert into sampledetails values(?,?,?,?,?,?,?,?,?,'" & "PATHO" & "'," & "0" & "," & "0" & "," & "0" & ",?)", cnt)
                        cmd.Transaction = tr
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1username.Rows(i).Cells(1).Value))
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1username.Rows(i).Cells(2).Value))
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1username.Rows(i).Cells(3).Value))
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1username.Rows(i).Cells(4).Value))
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1username.Rows(i).Cells(5).Value))
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1username.Rows(i).Cells(6).Value))
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1username.Rows(i).Cells(7).Value))
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1username.Rows(i).Cells(8).Value))
                        cmd.Parameters.AddWithValue("?", lanviniapathoerp.lblusernamepatho.Text)
                        cmd.Parameters.AddWithValue("?", txtregmaxbillno.Text)
                        cmd.ExecuteNonQuery()
                    End If
                Next


                ' Reads the company row for the name chosen at login. If several rows match, the
                ' While loop leaves the last one's values. Columns are read by ordinal, 1, 2, 7,
                ' 8, 9 and 10, so a change in the table's column order changes what goes into the
                ' report.
                cmd = New OleDb.OleDbCommand("select * from companyinfo where companyname=?", cnt)
                cmd.Transaction = tr
                cmd.Parameters.AddWithValue("?", login.ComboBox1.Text)
                reader = cmd.ExecuteReader()
                While reader.Read
                    add1 = reader(1)
                    add2 = reader(2)

                    email = reader(7)
                    website = reader(8)
                    regno = reader(9)
                    mobile1 = reader(10)
                End While
                reader.Close()
                ' Commit is the last step in the Try, so the company read also has to succeed
                ' before any of the updates become permanent.
                tr.Commit()
                saved = True

            Catch ex As Exception
                ' tr is still Nothing if BeginTransaction itself threw, so Rollback is called only
                ' when a transaction was actually started.
                If tr IsNot Nothing Then tr.Rollback()
                MsgBox(ex.Message)
            End Try


        End If

        ' The report rebuild runs only after a confirmed and completed save, so the printout and
        ' log always follow a saved update.
        Try

            ' CheckBox5 selects printing. The statements in this block run outside any
            ' transaction, so a failure partway through leaves the rows written so far.
            If CheckBox5.Checked = True And saved Then

                ' reporta is emptied completely, not only for this sample, before being refilled
                ' with one row per grid test.
                cmd = New OleDb.OleDbCommand("delete from reporta", cnt)
                cmd.ExecuteNonQuery()
                For k = 0 To DataGridView1username.Rows.Count - 1

                    ' The group fields are read from the last matching testname row.
                    cmd = New OleDb.OleDbCommand("select testgroup,nameofchech from testname where testname=?", cnt)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1username.Rows(k).Cells(2).Value))
                    reader = cmd.ExecuteReader()
                    While reader.Read
                        grouptype = reader(0)
                        printgruop = reader(1)
                    End While
                    reader.Close()


                    ' The column list skips r15, and r13 gets a literal "0", so 32 parameters fill
                    ' 33 columns. The first 12 values go to r1 to r12. From then on the values
                    ' shift by one: grid cell 1 goes to r14, cell 2 to r16 and so on, ending with
                    ' the sample entry number in r34.
                    cmd = New OleDb.OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34) values(?,?,?,?,?,?,?,?,?,?,?,?,'" & "0" & "',?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                    cmd.Parameters.AddWithValue("?", login.ComboBox1.Text)
                    ' If() turns a Nothing company field into an empty string, so the parameter
                    ' always carries a value.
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
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1username.Rows(k).Cells(1).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1username.Rows(k).Cells(2).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1username.Rows(k).Cells(3).Value))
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
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1username.Rows(k).Cells(4).Value))
                    cmd.Parameters.AddWithValue("?", cmbregno.Text)
                    cmd.Parameters.AddWithValue("?", lanviniapathoerp.lblusernamepatho.Text)
                    cmd.Parameters.AddWithValue("?", If(grouptype, ""))
                    cmd.Parameters.AddWithValue("?", If(printgruop, ""))
                    cmd.Parameters.AddWithValue("?", cmbsampleentryno.Text)
                    cmd.ExecuteNonQuery()

                Next

                ' The preview is shown only after every reporta row for this sample has been
                ' inserted. AddOwnedForm makes it owned by this form.
                AddOwnedForm(sampleprintview)
                sampleprintview.Show()


                ' Logs the action with fixed type "SAMPLE" and action "UPDATE", followed by 8
                ' positional values.
                cmd = New OleDb.OleDbCommand("insert into userwork values('" & "SAMPLE" & "','" & "UPDATE" & "',?,?,?,?,?,?,?,? )", cnt)
                cmd.Parameters.AddWithValue("?", cmbsampleentryno.Text)
                cmd.Parameters.AddWithValue("?", datetimepicker1estbooking.Text)
                cmd.Parameters.AddWithValue("?", cmbregno.Text)
                cmd.Parameters.AddWithValue("?", txtpatientname.Text)
                cmd.Parameters.AddWithValue("?", txtnetamt.Text)
                cmd.Parameters.AddWithValue("?", homepage.Label2user.Text)
                cmd.Parameters.AddWithValue("?", homepage.lbltime.Text)
                ' The log date is stored as text in day/month/year form.
                cmd.Parameters.AddWithValue("?", Now.Date.ToString("dd/MM/yyyy"))
                cmd.ExecuteNonQuery()


                ' Returns focus to the booking date picker after the log entry is written.
                datetimepicker1estbooking.Select()
            End If

        Catch ex As Exception
            ' Reports any failure of the report rebuild or the logging. The committed update stays
            ' in place.
            MsgBox(ex.Message)
        End Try

    End Sub

End Class
