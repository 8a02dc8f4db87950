' Handles clicks in the IPD patient grid. One column opens the discharge bill. Another, after a
' Yes/No prompt, opens the ipdservice form and fills it for the patient whose registration id is
' in the clicked row's first cell. Loading runs as a fixed sequence of OleDb queries on the shared
' connection cnt through the shared cmd and reader, and each reader is closed before the next
' command runs. The latest registration bill number is the key that later queries filter by, and
' the running totals regamt, roombookamt, sampleamt and the rest feed the bill total. If that bill
' already has IPD service rows, the form is blanked and loading stops.
Imports System.Data.OleDb
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Drawing.Printing
Imports GenCode128


Partial Public Class insuranceaayushmanreport
    Inherits System.Windows.Forms.Form

    Private Sub DataGridView3ipd_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1ipdpatient.CellContentClick

        ' patientinfoshow runs on every content click in this grid, before either column check,
        ' whichever cell was clicked.
        patientinfoshow()


        ' Column index 6 of the current row opens the discharge bill; column index 5 takes the
        ' bill-opening path below.
        If DataGridView1ipdpatient.CurrentRow.Cells(6).Selected Then
            dischargebillopen()
        End If

        If DataGridView1ipdpatient.CurrentRow.Cells(5).Selected Then
            ' Answering No leaves the form untouched. Answering Yes shows ipdservice as an owned
            ' form before any data is loaded, so its controls are filled while it is already
            ' visible.
            If MsgBox("DO YOU WANT OPEN CREAED IPD BILL " & DataGridView1ipdpatient.CurrentRow.Cells(0).Value, vbYesNo + vbInformation) = vbYes Then


                Me.AddOwnedForm(ipdservice)
                ipdservice.Show()

                ' Any exception inside this outer block is shown in a message box and ends loading
                ' at that point, but the CheckBox5 and cmbrednoedit assignments after End Try
                ' still run.
                Try
                    ipdservice.CheckBox7.Checked = False
                    ' This first registration read fills the patient fields. With no matching
                    ' regid the loop body never runs and the fields keep their earlier text. The
                    ' same query runs again further down once the bill is known to be new.
                    cmd = New OleDbCommand("select namepatient,age,sex,address1,regid,nameofgroup,paidfee,consltant,manualregno from registration where regid=?", cnt)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1ipdpatient.CurrentRow.Cells(0).Value))
                    reader = cmd.ExecuteReader()
                    While reader.Read()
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
                        ' The highest regbillno is taken as this patient's current bill. Every
                        ' later room, registration, sample and service query is filtered by it
                        ' through txtregmaxbillno. Any error here is shown, and loading stops.
                        cmd = New OleDbCommand("select max(regbillno) from registration where regid=?", cnt)
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1ipdpatient.CurrentRow.Cells(0).Value))
                        reader = cmd.ExecuteReader()
                        While reader.Read()
                            ipdservice.txtregmaxbillno.Text = reader(0)


                        End While
                        reader.Close()
                    Catch ex As Exception
                        MsgBox(ex.Message)
                        Exit Sub
                    End Try
                    Try
                        ' The highest ipdservice bill number for this patient goes to TextBox1.
                        ' MAX over no rows gives DBNull, which is shown as 0. Unlike the block
                        ' above, an error here is reported and loading carries on.
                        cmd = New OleDbCommand("select max(regbillno) from ipdservice where regnoipd=?", cnt)
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1ipdpatient.CurrentRow.Cells(0).Value))
                        reader = cmd.ExecuteReader()
                        While reader.Read()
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
                    ' Any ipdservice row that already carries the current registration bill number
                    ' means the bill was created. The form is then blanked, the shared totals are
                    ' zeroed and the method returns, which also skips setting CheckBox5 and
                    ' cmbrednoedit.
                    cmd = New OleDbCommand("select regbillno from ipdservice where regbillno=?", cnt)
                    cmd.Parameters.AddWithValue("?", ipdservice.txtregmaxbillno.Text)
                    reader = cmd.ExecuteReader()
                    While reader.Read()
                        ' The query already filters on this bill number, so any row it returns
                        ' passes this test.
                        If reader(0) = ipdservice.txtregmaxbillno.Text Then
                            MsgBox(" <- Patient IPD SERVICE REGISTERED SO PLEASE CLICK -> 'Check To Edit' ->")

                            ipdservice.DataGridView1ipd.Rows.Clear()
                            ipdservice.txtamounttotal.Text = 0
                            ipdservice.txtpay.Text = 0
                            ipdservice.txtpayment.Text = 0
                            ipdservice.txtdues.Text = 0
                            regamt = 0
                            roombookamt = 0
                            sampleamt = 0
                            ipdamt = 0
                            recamtser = 0
                            recamtmoney = 0
                            recamttest = 0
                            ipdservice.txtroomname.Text = 0
                            ipdservice.txtbed.Text = 0
                            ipdservice.txtname.Text = 0
                            ipdservice.txtage.Text = 0
                            ipdservice.txtgender.Text = 0
                            ipdservice.txtaddress.Text = 0
                            ipdservice.txtregno.Text = 0
                            ipdservice.txtparentname.Text = 0
                            ipdservice.txtpayment.Text = 0
                            ipdservice.txtdoctorconsult.Text = 0
                            ipdservice.txtmanualregno.Text = " "

                            ' The reader must be closed here because Return leaves the loop before
                            ' the Close that follows it.
                            reader.Close()
                            Return

                        End If
                    End While
                    reader.Close()
                    cmd = New OleDbCommand("select namepatient,age,sex,address1,regid,nameofgroup,paidfee,consltant,manualregno from registration where regid=?", cnt)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1ipdpatient.CurrentRow.Cells(0).Value))
                    reader = cmd.ExecuteReader()
                    While reader.Read()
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

                    ' The admit date box is enabled first and locked only when a room booking row
                    ' is found, so a patient with no booking for this bill can still type a date.
                    ipdservice.txtadmitdate.Enabled = True
                    cmd = New OleDbCommand("select dateadmitt,nameofroom,roomcharge from roombooking where regnumber=? and regbillno=?", cnt)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1ipdpatient.CurrentRow.Cells(0).Value))
                    cmd.Parameters.AddWithValue("?", ipdservice.txtregmaxbillno.Text)
                    reader = cmd.ExecuteReader()
                    While reader.Read()
                        ipdservice.txtadmitdate.Text = reader(0)
                        ipdservice.txtroomname.Text = reader(1)
                        ipdservice.txtbed.Text = reader(2)
                        ipdservice.txtadmitdate.Enabled = False
                    End While
                    reader.Close()
                    ' The grid is cleared so that the pricing loop below sees only the room
                    ' booking rows added next.
                    ipdserviceadd.DataGridView1ipdaddnew.Rows.Clear()

                    ' This query filters by bill number alone, not by patient. Each booking
                    ' becomes a row with quantity 0 and amount 0 in columns 3 and 4, which the
                    ' loop then prices.
                    cmd = New OleDbCommand("select nameofroom,roomcharge,dateadmitt,patientname,nameofroom from roombooking where regbillno=?", cnt)
                    cmd.Parameters.AddWithValue("?", ipdservice.txtregmaxbillno.Text)
                    reader = cmd.ExecuteReader()
                    While reader.Read()
                        ipdserviceadd.DataGridView1ipdaddnew.Rows.Add("ROOM BOOKING-" & reader(0), "Bed-Allow", reader(1), 0, 0, "DELETE", ipdservice.txtipdno.Text, reader(2), reader(3), ipdservice.txtregno.Text, reader(4), 0)

                    End While
                    reader.Close()
                    ' Each row's Cells(4) first gets the day count from admit date to service
                    ' date, but both branches then replace it with quantity times charge. Rows
                    ' added above start at quantity 0, so they become 1. For example, a roomcharge
                    ' of 800 gives quantity 1 and amount 800, and roombookamt grows by 800. An
                    ' admit date box that does not hold a date throws here, and the outer Catch
                    ' ends loading.
                    For i = 0 To ipdserviceadd.DataGridView1ipdaddnew.Rows.Count - 1
                        Dim sdate As DateTime = Convert.ToDateTime(ipdservice.txtadmitdate.Text)
                        Dim edate As DateTime = Convert.ToDateTime(ipdservice.datetimepickerservicedt.Text)
                        Dim diff As TimeSpan = edate.Subtract(sdate)
                        ipdserviceadd.DataGridView1ipdaddnew.Rows(i).Cells(4).Value = Convert.ToInt32(diff.Days)
                        If ipdserviceadd.DataGridView1ipdaddnew.Rows(i).Cells(3).Value = 0 Then
                            ipdserviceadd.DataGridView1ipdaddnew.Rows(i).Cells(3).Value = 1
                            ipdserviceadd.DataGridView1ipdaddnew.Rows(i).Cells(4).Value = Val(ipdserviceadd.DataGridView1ipdaddnew.Rows(i).Cells(3).Value * ipdserviceadd.DataGridView1ipdaddnew.Rows(i).Cells(2).Value)
                        Else
                            ipdserviceadd.DataGridView1ipdaddnew.Rows(i).Cells(4).Value = Val(ipdserviceadd.DataGridView1ipdaddnew.Rows(i).Cells(3).Value * ipdserviceadd.DataGridView1ipdaddnew.Rows(i).Cells(2).Value)
                        End If

                        ' roombookamt is only added to on this path, never reset, so it starts
                        ' from whatever value it already held.
                        roombookamt += Val(ipdserviceadd.DataGridView1ipdaddnew.Rows(i).Cells(4).Value)
                    Next
                    'ADD-REGISTRATION
                    cmd = New OleDbCommand("select consltant,paidfee,regdate,namepatient,regid from registration where regid=? and regbillno=?", cnt)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1ipdpatient.CurrentRow.Cells(0).Value))
                    cmd.Parameters.AddWithValue("?", ipdservice.txtregmaxbillno.Text)
                    reader = cmd.ExecuteReader()
                    While reader.Read()

                        ' The registration fee serves as both rate and amount at quantity 1, and
                        ' the same fee is added to regamt.
                        ipdserviceadd.DataGridView1ipdaddnew.Rows.Add("REGISTRATION", reader(0), reader(1), 1, reader(1), "DELETE", ipdservice.txtipdno.Text, reader(2), reader(3), reader(4), 0, 0)
                        regamt += reader(1)


                    End While
                    reader.Close()
                    'add sample_receive

                    If ipdservice.chksample.Checked = True Then
                        ' Sample receipts are listed only when chksample is ticked. Each adds its
                        ' receivetestamt to sampleamt at quantity 1.
                        cmd = New OleDbCommand("select testname,receivetestamt,entrydate,patientname,regno from sampledetails where regno=? and regbillno=?", cnt)
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1ipdpatient.CurrentRow.Cells(0).Value))
                        cmd.Parameters.AddWithValue("?", ipdservice.txtregmaxbillno.Text)
                        reader = cmd.ExecuteReader()
                        While reader.Read()

                            ipdserviceadd.DataGridView1ipdaddnew.Rows.Add("SAMPLE REC:" & reader(0), " ", reader(1), 1, reader(1), "DELETE", ipdservice.txtipdno.Text, reader(2), reader(3), reader(4), 0, 0)
                            sampleamt += reader(1)

                        End While
                        reader.Close()
                    End If
                    'ADD-SERVICE

                    cmd = New OleDbCommand("select servicename,0,0,0,0,receiptdate,patientname from receipttype where regno=? and regbillno=? and servicename<>'REGISTRATION'", cnt)
                    ' Service receipts other than REGISTRATION are listed by name, date and
                    ' patient only. The query returns constant zeros, so rate, quantity and amount
                    ' are all 0 and nothing is added to any total.
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1ipdpatient.CurrentRow.Cells(0).Value))
                    cmd.Parameters.AddWithValue("?", ipdservice.txtregmaxbillno.Text)
                    reader = cmd.ExecuteReader()
                    While reader.Read()
                        ipdserviceadd.DataGridView1ipdaddnew.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), "DELETE", ipdservice.txtipdno.Text, reader(5), reader(6), ipdservice.txtregno.Text, 0, 0)
                    End While
                    reader.Close()
                    'SERVICE_QTY
                    For i = 0 To ipdservice.DataGridView1ipd.Rows.Count - 1
                        ' recamtser sums Cells(4) of the ipdservice form's own grid, not the
                        ' ipdserviceadd grid filled above.
                        recamtser += Val(ipdservice.DataGridView1ipd.Rows(i).Cells(4).Value)
                    Next

                    cmd = New OleDbCommand("select consltant from registration where regid=? and regbillno=?", cnt)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1ipdpatient.CurrentRow.Cells(0).Value))
                    cmd.Parameters.AddWithValue("?", ipdservice.txtregmaxbillno.Text)
                    reader = cmd.ExecuteReader()
                    While reader.Read()
                        ' The consultant is read again for this specific bill. When a row is
                        ' found, it replaces the value from the earlier regid-only query.
                        ipdservice.txtdoctorconsult.Text = reader(0)

                    End While
                    reader.Close()
                    ' This combined total does not last: it is reset to 0 further down and rebuilt
                    ' from the ipdservice grid alone before dues are worked out.
                    ipdservice.txtamounttotal.Text = Val(ipdservice.txtamounttotal.Text) + roombookamt + regamt + ipdamt + sampleamt + recamtser + recamttest + recamtmoney

                    cmd = New OleDbCommand("select ipdno,regnoipd from dischargebill", cnt)
                    reader = cmd.ExecuteReader()
                    While reader.Read()
                        ' Label26 is shown when any discharge bill row matches both the IPD number
                        ' and the registration number, and the loop stops at the first match.
                        ' Otherwise the last row read leaves it hidden. With an empty table the
                        ' label keeps its current state.
                        If reader(0) = ipdservice.txtipdno.Text And reader(1) = ipdservice.txtregno.Text Then
                            ipdservice.Label26.Show()
                            Exit While
                        Else
                            ipdservice.Label26.Hide()
                        End If

                    End While
                    reader.Close()
                    cmd = New OleDbCommand("select regnoipd from ipdservice", cnt)
                    reader = cmd.ExecuteReader()
                    While reader.Read()
                        ' In the same way, Label27 is shown when any ipdservice row belongs to
                        ' this registration number, and hidden when none does.
                        If reader(0) = ipdservice.txtregno.Text Then
                            ipdservice.Label27.Show()
                            Exit While
                        Else
                            ipdservice.Label27.Hide()
                        End If

                    End While
                    reader.Close()

                    ipdservice.DataGridView3testwise.Rows.Clear()
                    ' Lists every receipt for the patient across all bills, not just the current
                    ' one. Column 4 starts at 0 and holds the net cost looked up next.
                    cmd = New OleDbCommand("select rt.servicename,rt.entryno,rt.receiptdate,rt.amount from receipttype rt where rt.regno=?", cnt)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1ipdpatient.CurrentRow.Cells(0).Value))
                    reader = cmd.ExecuteReader()
                    While reader.Read()
                        ipdservice.DataGridView3testwise.Rows.Add(reader(0), reader(1), reader(2), reader(3), 0)


                    End While
                    reader.Close()
                    For k = 0 To ipdservice.DataGridView3testwise.Rows.Count - 1

                        ' The net cost is looked up by service name, first in testname and then in
                        ' diagnosticname. A match in the second table overwrites the first, and
                        ' with no match in either the 0 stays.
                        cmd = New OleDbCommand("select nettestcost from testname where testname=?", cnt)
                        cmd.Parameters.AddWithValue("?", Convert.ToString(ipdservice.DataGridView3testwise.Rows(k).Cells(0).Value))
                        reader = cmd.ExecuteReader()
                        While reader.Read()
                            ipdservice.DataGridView3testwise.Rows(k).Cells(4).Value = reader(0)


                        End While
                        reader.Close()
                        cmd = New OleDbCommand("select netdiagnosticcost from diagnosticname where diagnosticname=?", cnt)
                        cmd.Parameters.AddWithValue("?", Convert.ToString(ipdservice.DataGridView3testwise.Rows(k).Cells(0).Value))
                        reader = cmd.ExecuteReader()
                        While reader.Read()
                            ipdservice.DataGridView3testwise.Rows(k).Cells(4).Value = reader(0)


                        End While
                        reader.Close()

                    Next
                    ' The amount received is the sum of balanceamt over this patient's Receipt
                    ' entries across all bills. With no receipts SUM yields DBNull, which is shown
                    ' as 0.
                    cmd = New OleDbCommand("select sum(balanceamt) from moneyreceiptamt where regno=? and typeof='Receipt'", cnt)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1ipdpatient.CurrentRow.Cells(0).Value))
                    reader = cmd.ExecuteReader()
                    While reader.Read()
                        If IsDBNull(reader(0)) Then
                            ipdservice.txtpay.Text = 0
                        Else
                            ipdservice.txtpay.Text = reader(0)
                        End If


                    End While
                    reader.Close()
                    ipdservice.txtamounttotal.Text = 0
                    ' The bill total is recomputed from Cells(4) of the ipdservice grid. Val turns
                    ' blank or non-numeric cells into 0, so they add nothing.
                    For i = 0 To ipdservice.DataGridView1ipd.Rows.Count - 1

                        ipdservice.txtamounttotal.Text = Val(ipdservice.txtamounttotal.Text) + Val(ipdservice.DataGridView1ipd.Rows(i).Cells(4).Value)
                    Next

                    ipdservice.DataGridView4.Rows.Clear()
                    cmd = New OleDbCommand("select recno,recdate,recamt,type,remarks,bankname,ddchcardno from moneyreceiptamt where regno=? and typeof='Receipt'", cnt)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1ipdpatient.CurrentRow.Cells(0).Value))
                    reader = cmd.ExecuteReader()
                    While reader.Read()

                        ipdservice.DataGridView4.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6))

                    End While
                    reader.Close()
                    ' Dues are the total minus the amount received, for example 5000 - 3000 =
                    ' 2000. A negative result means more was received than billed.
                    ipdservice.txtdues.Text = ipdservice.txtamounttotal.Text - Val(ipdservice.txtpay.Text)

                Catch ex As Exception

                    MsgBox(ex.Message)
                End Try
                ' These two steps run after a successful load and after a caught exception, but
                ' not after the early return for an existing bill or when the prompt is answered
                ' No.
                ipdservice.CheckBox5.Checked = True
                ipdservice.cmbrednoedit.Text = DataGridView1ipdpatient.CurrentRow.Cells(0).Value


            End If

        End If


    End Sub

End Class
