' Handles clicks in the IPD patient grid of the admin window. A click in the discharge column
' hands off to dischargebillopen. A click in the bill column asks for confirmation, then opens the
' ipdservice form and fills it for the patient whose registration id is in column 0. Loading runs
' as a fixed chain of OleDb queries on the connection cnt, each reusing the class-level cmd and
' reader: registration details, latest registration bill number, a check for an existing service
' bill, then bill rows, test costs, money receipts and dues. The latest bill number is written to
' txtregmaxbillno first because most later queries read it back from that text box.
Imports System.Data.OleDb
Imports excel = Microsoft.Office.Interop.Excel
Imports CrystalDecisions
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared


Partial Public Class adminwindow
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Columns 6 and 5 of the current row are tested by separate Ifs. Column 0 holds the
    ''' registration id, which is converted with CDbl and used as the key of nearly every query
    ''' below.
    ''' </summary>
    Private Sub DataGridView3ipd_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3ipd.CellContentClick

        If DataGridView3ipd.CurrentRow.Cells(6).Selected = True Then
            dischargebillopen()
        End If

        If DataGridView3ipd.CurrentRow.Cells(5).Selected = True Then

            If MsgBox("DO YOU WANT OPEN CREATED IPD BILL " & DataGridView3ipd.CurrentRow.Cells(0).Value, MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                ' Making ipdservice an owned form keeps it in front of this window and ties its
                ' minimizing and closing to this window.
                AddOwnedForm(ipdservice)

                ipdservice.Show()

                Try

                    ' CheckBox7 is cleared before loading, and CheckBox5 is set only after
                    ' loading, at the end of the handler.
                    ipdservice.CheckBox7.Checked = False

                    cmd = New OleDbCommand("select namepatient,age,sex,address1,regid,nameofgroup,paidfee,consltant,manualregno from registration where regid=?", cnt)
                    cmd.Parameters.AddWithValue("?", CDbl(DataGridView3ipd.CurrentRow.Cells(0).Value))
                    ' If any column is DBNull, the assignment to Text raises and control jumps to
                    ' the outer Catch, leaving the form open and only partly filled.
                    reader = cmd.ExecuteReader
                    While reader.Read
                        ipdservice.txtname.Text = reader(0)
                        ipdservice.txtage.Text = reader(1)
                        ipdservice.txtgender.Text = reader(2)
                        ipdservice.txtaddress.Text = reader(3)
                        ipdservice.txtregno.Text = reader(4)
                        ipdservice.txtparentname.Text = reader(5)
                        ipdservice.txtpayment.Text = reader(6)
                        ipdservice.txtdoctorconsult.Text = reader(7)
                        ipdservice.txtmanualregno.Text = reader(8)
                    End While
                    reader.Close()


                    Try

                        ' The highest regbillno marks the patient's latest bill; later queries
                        ' filter on it. With no matching row, max gives DBNull, assigning it
                        ' raises, the Catch below reports it, and the handler stops there.
                        cmd = New OleDbCommand("select max(regbillno) from registration where regid=?", cnt)
                        cmd.Parameters.AddWithValue("?", CDbl(DataGridView3ipd.CurrentRow.Cells(0).Value))
                        reader = cmd.ExecuteReader

                        While reader.Read
                            ipdservice.txtregmaxbillno.Text = reader(0)
                        End While

                        reader.Close()

                    Catch ex As Exception
                        ' The failing query may have left the reader open, so it is closed before
                        ' the message so that the connection can run later commands.
                        If reader IsNot Nothing Then reader.Close()
                        MsgBox(ex.Message)
                        Exit Sub
                    End Try

                    Try

                        cmd = New OleDbCommand("select max(regbillno) from ipdservice where regnoipd=?", cnt)
                        cmd.Parameters.AddWithValue("?", CDbl(DataGridView3ipd.CurrentRow.Cells(0).Value))
                        reader = cmd.ExecuteReader
                        While reader.Read
                            ' With no service bill yet, max returns DBNull and the box shows 0;
                            ' for example, prior service bills 3 and 5 give 5. A failure here only
                            ' shows a message, and loading continues.
                            If IsDBNull(reader(0)) Then
                                ipdservice.TextBox1.Text = 0
                            Else
                                ipdservice.TextBox1.Text = reader(0)
                            End If
                        End While
                        reader.Close()

                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try

                    ' Any row returned means a service bill already exists for the latest
                    ' registration bill number. The form is then blanked and the user is sent to
                    ' edit mode instead of building a new bill.
                    cmd = New OleDbCommand("select regbillno from ipdservice where regbillno=?", cnt)
                    cmd.Parameters.AddWithValue("?", CDbl(ipdservice.txtregmaxbillno.Text))
                    reader = cmd.ExecuteReader


                    While reader.Read
                        If reader(0) = ipdservice.txtregmaxbillno.Text Then
                            MsgBox(" <- Patient IPD SERVICE REGISTERED SO PLEASE CLICK -> 'Check To Edit' ->")

                            ' Blanking sets the patient text boxes to the text "0" via Val(0), not
                            ' to empty.
                            ipdservice.DataGridView1ipd.Rows.Clear()

                            ipdservice.txtamounttotal.Text = Val(0)
                            ipdservice.txtpay.Text = Val(0)
                            ipdservice.txtpayment.Text = Val(0)
                            ipdservice.txtdues.Text = Val(0)
                            ' The running totals are reset only on this path; the path that builds
                            ' a new bill adds onto whatever these class-level fields already hold.
                            regamt = 0
                            roombookamt = 0
                            sampleamt = 0
                            ipdamt = 0
                            recamtser = 0
                            recamtmoney = 0
                            recamttest = 0
                            ipdservice.txtroomname.Text = Val(0)
                            ipdservice.txtbed.Text = Val(0)
                            ipdservice.txtname.Text = Val(0)
                            ipdservice.txtage.Text = Val(0)
                            ipdservice.txtgender.Text = Val(0)
                            ipdservice.txtaddress.Text = Val(0)
                            ipdservice.txtregno.Text = Val(0)
                            ipdservice.txtparentname.Text = Val(0)
                            ipdservice.txtpayment.Text = Val(0)
                            ipdservice.txtdoctorconsult.Text = Val(0)

                            ipdservice.txtmanualregno.Text = " "

                            reader.Close()
                            ' Leaving here also skips the CheckBox5 and cmbrednoedit setup at the
                            ' end of the handler.
                            Exit Sub
                        End If
                    End While
                    reader.Close()


                    ' The txtregno value set here is copied into the regno column of the room and
                    ' receipt rows added below.
                    cmd = New OleDbCommand("select namepatient,age,sex,address1,regid,nameofgroup,paidfee,consltant,manualregno from registration where regid=?", cnt)
                    cmd.Parameters.AddWithValue("?", CDbl(DataGridView3ipd.CurrentRow.Cells(0).Value))
                    reader = cmd.ExecuteReader
                    While reader.Read
                        ipdservice.txtname.Text = reader(0)
                        ipdservice.txtage.Text = reader(1)
                        ipdservice.txtgender.Text = reader(2)
                        ipdservice.txtaddress.Text = reader(3)
                        ipdservice.txtregno.Text = reader(4)
                        ipdservice.txtparentname.Text = reader(5)
                        ipdservice.txtpayment.Text = reader(6)
                        ipdservice.txtdoctorconsult.Text = reader(7)
                        ipdservice.txtmanualregno.Text = reader(8)

                    End While
                    reader.Close()
                    ' The admit date is enabled here and disabled inside the loop, so it stays
                    ' editable only when no room booking row exists for this patient and bill.
                    ipdservice.txtadmitdate.Enabled() = True
                    cmd = New OleDbCommand("select dateadmitt,nameofroom,roomcharge from roombooking where regnumber=? and regbillno=?", cnt)
                    cmd.Parameters.AddWithValue("?", CDbl(DataGridView3ipd.CurrentRow.Cells(0).Value))
                    cmd.Parameters.AddWithValue("?", CDbl(ipdservice.txtregmaxbillno.Text))
                    reader = cmd.ExecuteReader

                    While reader.Read

                        ipdservice.txtadmitdate.Text = reader(0)
                        ipdservice.txtroomname.Text = reader(1)
                        ipdservice.txtbed.Text = reader(2)

                        ipdservice.txtadmitdate.Enabled() = False
                    End While
                    reader.Close()

                    ' Clearing keeps rows from an earlier patient out of the grid. Columns 2, 3
                    ' and 4 act as rate, quantity and amount, because the loop below multiplies
                    ' column 3 by column 2 into column 4.
                    ipdserviceadd.DataGridView1ipdaddnew.Rows.Clear()

                    ' This query filters on regbillno alone, not on the registration id.
                    cmd = New OleDbCommand("select nameofroom,roomcharge,dateadmitt,patientname,nameofroom from roombooking where regbillno=?", cnt)
                    cmd.Parameters.AddWithValue("?", CDbl(ipdservice.txtregmaxbillno.Text))
                    reader = cmd.ExecuteReader

                    While reader.Read


                        ipdserviceadd.DataGridView1ipdaddnew.Rows.Add("ROOM BOOKING-" & reader(0), "Bed-Allow", reader(1), 0, 0, "DELETE", ipdservice.txtipdno.Text, reader(2), reader(3), ipdservice.txtregno.Text, reader(4), 0)

                    End While
                    reader.Close()
                    ' Each pass first stores the day count between admit date and service date in
                    ' column 4. Room rows arrive with quantity 0, so that count is replaced by 1 ×
                    ' rate. For example, a charge of 800 gives quantity 1, amount 800, and adds
                    ' 800 to roombookamt.
                    For I As Integer = 0 To ipdserviceadd.DataGridView1ipdaddnew.Rows.Count - 1
                        ' Both conversions raise if their text is not a date, which sends control
                        ' to the outer Catch. With no room rows, the loop body never runs.
                        Dim dateadmit As DateTime = Convert.ToDateTime(ipdservice.txtadmitdate.Text)
                        Dim dateres As DateTime
                        dateres = Convert.ToDateTime(ipdservice.datetimepickerservicedt.Text)

                        Dim difference As TimeSpan

                        difference = dateres.Subtract(dateadmit)
                        ipdserviceadd.DataGridView1ipdaddnew.Rows(I).Cells(4).Value = Convert.ToInt32(difference.Days)
                        If ipdserviceadd.DataGridView1ipdaddnew.Rows(I).Cells(3).Value = 0 Then
                            ipdserviceadd.DataGridView1ipdaddnew.Rows(I).Cells(3).Value = 1
                            ipdserviceadd.DataGridView1ipdaddnew.Rows(I).Cells(4).Value() = Val(ipdserviceadd.DataGridView1ipdaddnew.Rows(I).Cells(3).Value() * ipdserviceadd.DataGridView1ipdaddnew.Rows(I).Cells(2).Value)
                        Else

                            ipdserviceadd.DataGridView1ipdaddnew.Rows(I).Cells(4).Value() = Val(ipdserviceadd.DataGridView1ipdaddnew.Rows(I).Cells(3).Value() * ipdserviceadd.DataGridView1ipdaddnew.Rows(I).Cells(2).Value)

                        End If
                        roombookamt = Convert.ToDouble(roombookamt) + Val(ipdserviceadd.DataGridView1ipdaddnew.Rows(I).Cells(4).Value())
                    Next

                    cmd = New OleDbCommand("select consltant,paidfee,regdate,namepatient,regid from registration where regid=? and regbillno=?", cnt)
                    cmd.Parameters.AddWithValue("?", CDbl(DataGridView3ipd.CurrentRow.Cells(0).Value))
                    cmd.Parameters.AddWithValue("?", CDbl(ipdservice.txtregmaxbillno.Text))
                    reader = cmd.ExecuteReader
                    While reader.Read

                        ' Each registration row uses the consultant as its detail and the paid fee
                        ' as both rate and amount, with quantity 1; regamt grows by that fee.
                        ipdserviceadd.DataGridView1ipdaddnew.Rows.Add("REGISTRATION", reader(0), reader(1), 1, reader(1), "DELETE", ipdservice.txtipdno.Text, reader(2), reader(3), reader(4), 0, 0)
                        regamt = regamt + reader(1)
                    End While
                    reader.Close()

                    ' Sample rows are added only when chksample is checked on the ipdservice form.
                    If ipdservice.chksample.Checked = True Then

                        cmd = New OleDbCommand("select testname,receivetestamt,entrydate,patientname,regno from sampledetails where regno=? and regbillno=?", cnt)
                        cmd.Parameters.AddWithValue("?", CDbl(DataGridView3ipd.CurrentRow.Cells(0).Value))
                        cmd.Parameters.AddWithValue("?", CDbl(ipdservice.txtregmaxbillno.Text))
                        reader = cmd.ExecuteReader
                        While reader.Read

                            ipdserviceadd.DataGridView1ipdaddnew.Rows.Add("SAMPLE REC:" & reader(0), " ", reader(1), 1, reader(1), "DELETE", ipdservice.txtipdno.Text, reader(2), reader(3), reader(4), 0, 0)
                            sampleamt = sampleamt + reader(1)
                        End While
                        reader.Close()

                    End If

                    ' Service receipt rows come in with zero rate, quantity and amount.
                    ' REGISTRATION is excluded because its row was added above. Here regno is
                    ' bound as text, whereas the registration queries bind it as a number.
                    cmd = New OleDbCommand("select servicename,0,0,0,0,receiptdate,patientname from receipttype where regno=?  and regbillno=? and servicename<>'REGISTRATION'", cnt)
                    cmd.Parameters.AddWithValue("?", CStr(DataGridView3ipd.CurrentRow.Cells(0).Value))
                    cmd.Parameters.AddWithValue("?", CDbl(ipdservice.txtregmaxbillno.Text))
                    reader = cmd.ExecuteReader
                    While reader.Read
                        ipdserviceadd.DataGridView1ipdaddnew.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), "DELETE", ipdservice.txtipdno.Text, reader(5), reader(6), ipdservice.txtregno.Text, 0, 0)

                    End While
                    reader.Close()

                    ' recamtser sums column 4 of ipdservice.DataGridView1ipd, not of the
                    ' ipdserviceadd grid that was just filled.
                    For I As Integer = 0 To ipdservice.DataGridView1ipd.Rows.Count - 1
                        recamtser = recamtser + Val(ipdservice.DataGridView1ipd.Rows(I).Cells(4).Value)
                    Next

                    cmd = New OleDbCommand("select consltant from registration where regid=? and regbillno=?", cnt)
                    cmd.Parameters.AddWithValue("?", CDbl(DataGridView3ipd.CurrentRow.Cells(0).Value))
                    cmd.Parameters.AddWithValue("?", CDbl(ipdservice.txtregmaxbillno.Text))
                    reader = cmd.ExecuteReader
                    While reader.Read
                        ipdservice.txtdoctorconsult.Text = reader(0)
                    End While
                    reader.Close()

                    ' This total is later replaced at the reset to zero further down, so it does
                    ' not reach the dues calculation.
                    ipdservice.txtamounttotal.Text = Val(ipdservice.txtamounttotal.Text) + roombookamt + regamt + ipdamt + sampleamt + recamtser + recamttest + recamtmoney


                    ' Every dischargebill row is scanned. Label26 is shown on the first row
                    ' matching both IPD number and reg number, and is hidden on each mismatch
                    ' before that. An empty table leaves the label unchanged. Both comparisons are
                    ' evaluated because And does not short-circuit.
                    cmd = New OleDbCommand("select ipdno,regnoipd from dischargebill", cnt)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If reader(0) = ipdservice.txtipdno.Text And reader(1) = ipdservice.txtregno.Text Then
                            ipdservice.Label26.Show()
                            Exit While
                        Else
                            ipdservice.Label26.Hide()
                        End If
                    End While
                    reader.Close()



                    ' Same scan pattern: Label27 is shown once any ipdservice row carries this reg
                    ' number.
                    cmd = New OleDbCommand("select regnoipd from ipdservice", cnt)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If reader(0) = ipdservice.txtregno.Text Then
                            ipdservice.Label27.Show()
                            Exit While
                        Else
                            ipdservice.Label27.Hide()
                        End If
                    End While
                    reader.Close()

                    ' Every receipt for the patient is listed with a cost of 0 in column 4, to be
                    ' filled by the lookups below.
                    ipdservice.DataGridView3testwise.Rows.Clear()
                    cmd = New OleDbCommand("select rt.servicename,rt.entryno,rt.receiptdate,rt.amount from receipttype rt where rt.regno=?", cnt)
                    cmd.Parameters.AddWithValue("?", CStr(DataGridView3ipd.CurrentRow.Cells(0).Value))
                    reader = cmd.ExecuteReader
                    While reader.Read
                        ipdservice.DataGridView3testwise.Rows.Add(reader(0), reader(1), reader(2), reader(3), 0)
                    End While
                    reader.Close()
                    ' Each row runs two lookups by name. A diagnostic cost overwrites a test cost
                    ' when the name exists in both tables, and a name found in neither keeps 0.
                    For I As Integer = 0 To ipdservice.DataGridView3testwise.Rows.Count - 1
                        cmd = New OleDbCommand("select nettestcost from testname where testname=?", cnt)
                        cmd.Parameters.AddWithValue("?", CStr(ipdservice.DataGridView3testwise.Rows(I).Cells(0).Value))
                        reader = cmd.ExecuteReader
                        While reader.Read

                            ipdservice.DataGridView3testwise.Rows(I).Cells(4).Value = reader(0)
                        End While
                        reader.Close()

                        cmd = New OleDbCommand("select netdiagnosticcost from diagnosticname where diagnosticname=?", cnt)
                        cmd.Parameters.AddWithValue("?", CStr(ipdservice.DataGridView3testwise.Rows(I).Cells(0).Value))
                        reader = cmd.ExecuteReader
                        While reader.Read

                            ipdservice.DataGridView3testwise.Rows(I).Cells(4).Value = reader(0)
                        End While
                        reader.Close()
                    Next

                    ' The sum over no rows is DBNull, which shows as 0 paid.
                    cmd = New OleDbCommand("select sum(balanceamt) from moneyreceiptamt where regno=? and typeof='Receipt'", cnt)
                    cmd.Parameters.AddWithValue("?", CDbl(DataGridView3ipd.CurrentRow.Cells(0).Value))
                    reader = cmd.ExecuteReader

                    While reader.Read
                        If IsDBNull(reader(0)) Then
                            ipdservice.txtpay.Text = Val(0)

                        Else

                            ipdservice.txtpay.Text = reader(0)

                        End If
                    End While
                    reader.Close()
                    ' The total is rebuilt only from column 4 of DataGridView1ipd; for example,
                    ' rows of 1000 and 500 give 1500.
                    ipdservice.txtamounttotal.Text = Val(0)
                    For I As Integer = 0 To ipdservice.DataGridView1ipd.Rows.Count - 1
                        ipdservice.txtamounttotal.Text = Val(ipdservice.txtamounttotal.Text) + Val(ipdservice.DataGridView1ipd.Rows(I).Cells(4).Value)
                    Next

                    ipdservice.DataGridView4.Rows.Clear()
                    cmd = New OleDbCommand("select recno,recdate,recamt,type,remarks,bankname,ddchcardno from moneyreceiptamt where regno=? and typeof='Receipt'", cnt)
                    cmd.Parameters.AddWithValue("?", CDbl(DataGridView3ipd.CurrentRow.Cells(0).Value))
                    reader = cmd.ExecuteReader

                    While reader.Read
                        ipdservice.DataGridView4.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6))
                    End While
                    reader.Close()

                    ' Both text values are converted implicitly; a total of 1500 with 400 paid
                    ' gives dues of 1100.
                    ipdservice.txtdues.Text = ipdservice.txtamounttotal.Text - Val(ipdservice.txtpay.Text)


                Catch ex As Exception
                    ' This Catch does not exit, so the edit-mode setup below still runs after a
                    ' failed load.
                    If reader IsNot Nothing Then reader.Close()
                    MsgBox(ex.Message)
                End Try

                ' Loading ends by switching ipdservice to edit mode, with the registration id
                ' placed in cmbrednoedit.
                ipdservice.CheckBox5.Checked = True
                ipdservice.cmbrednoedit.Text = DataGridView3ipd.CurrentRow.Cells(0).Value

            End If
        End If

    End Sub


End Class
