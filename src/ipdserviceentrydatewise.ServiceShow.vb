' Loads one patient's inpatient billing picture into this form, keyed on the registration number
' typed in cmbregno. ipdserviceshow runs a fixed sequence of OleDb queries over the shared cmd,
' reader and cnt fields, closing each reader before the next command is opened. It finds the
' latest registration bill number first, because most later queries filter on it. It then rebuilds
' the charge rows on ipdserviceadd's grid, the per-service receipt grid and the receipt history,
' and ends with the total, paid and dues figures. CheckBox6 only opens the package setup form.
Imports System.Data.OleDb
Partial Public Class ipdserviceentrydatewise
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Running totals for the charge categories, reset on each ipdserviceshow call and summed into
    ''' txtamounttotal; ipdamt, recamttest and recamtmoney are only reset within this method, so
    ''' they add zero there.
    ''' </summary>
    Dim regamt, ipdamt, roombookamt, sampleamt, recamttest, recamtmoney, recamtser As Decimal
    ''' <summary>
    ''' Every step runs inside one Try, so the first unhandled failure stops the rest of the load
    ''' and is reported in a message box.
    ''' </summary>
    Public Sub ipdserviceshow()
        Try
            CheckBox7.Checked = False
            ' Reads registration fields, including mobile number, date and group, into the header;
            ' txtmobileno, DateTimePicker1 and Label9 are filled only by this query and survive
            ' the reset below.
            cmd = New OleDbCommand("select namepatient,age,sex,address1,regid,nameofgroup,paidfee,consltant,manualregno,mob1,regdate,selectgroup from registration where regid=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbregno.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                txtname.Text = reader.Item(0)
                txtage.Text = reader.Item(1)
                txtgender.Text = reader.Item(2)
                txtaddress.Text = reader.Item(3)
                txtregno.Text = reader.Item(4)
                txtparentname.Text = reader.Item(5)
                txtpayment.Text = reader.Item(6)
                txtdoctorconsult.Text = reader.Item(7)
                txtmanualregno.Text = reader.Item(8)
                txtmobileno.Text = reader.Item(9)
                DateTimePicker1.Text = reader.Item(10)
                Label9.Text = reader.Item(11)
            End While
            reader.Close()
            Try
                ' The highest regbillno for this registration becomes txtregmaxbillno, the key for
                ' the room booking, sample, receipt and registration lookups that follow; with no
                ' bill it becomes 0.
                cmd = New OleDbCommand("select max(regbillno) from registration where regid=?", cnt)
                cmd.Parameters.AddWithValue("?", cmbregno.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader.Item(0)) Then
                        txtregmaxbillno.Text = 0
                    Else
                        txtregmaxbillno.Text = reader.Item(0)
                    End If
                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            Try
                ' TextBox1 gets the highest ipdservice bill number for the patient, or 0 when none
                ' exists.
                cmd = New OleDbCommand("select max(regbillno) from ipdservice where regnoipd=?", cnt)
                cmd.Parameters.AddWithValue("?", cmbregno.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader.Item(0)) Then
                        TextBox1.Text = 0
                    Else
                        TextBox1.Text = reader.Item(0)
                    End If

                End While
                reader.Close()
                ' This must run after txtregmaxbillno is set, since the next serial number is
                ' looked up by that bill number.
                cmd = New OleDbCommand("select max(ascno) from ipdservice where regbillno=?", cnt)
                cmd.Parameters.AddWithValue("?", txtregmaxbillno.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader.Item(0)) Then
                        txtascno.Text = 0
                    Else
                        txtascno.Text = reader.Item(0)
                    End If

                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            ' Clears both grids and zeroes every total and header field so nothing from a
            ' previously shown patient remains, before the registration values are read again.
            DataGridView1ipd.Rows.Clear()
            ipdserviceadd.DataGridView1ipdaddnew.Rows.Clear()
            txtamounttotal.Text = 0
            txtpay.Text = 0
            txtpayment.Text = 0
            txtdues.Text = 0
            regamt = 0
            roombookamt = 0
            sampleamt = 0
            ipdamt = 0
            recamtser = 0
            recamtmoney = 0
            recamttest = 0
            txtroomname.Text = 0
            txtbed.Text = 0
            txtname.Text = 0
            txtage.Text = 0
            txtgender.Text = 0
            txtaddress.Text = 0
            txtregno.Text = 0
            txtparentname.Text = 0
            txtpayment.Text = 0
            txtdoctorconsult.Text = 0
            cmd = New OleDbCommand("select namepatient,age,sex,address1,regid,nameofgroup,paidfee,consltant,manualregno from registration where regid=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbregno.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                txtname.Text = reader.Item(0)
                txtage.Text = reader.Item(1)
                txtgender.Text = reader.Item(2)
                txtaddress.Text = reader.Item(3)
                txtregno.Text = reader.Item(4)
                txtparentname.Text = reader.Item(5)
                txtpayment.Text = reader.Item(6)
                txtdoctorconsult.Text = reader.Item(7)
                txtmanualregno.Text = reader.Item(8)
            End While
            reader.Close()
            txtadmitdate.Enabled = True
            ' The admit date box is left enabled only when no room booking exists for this bill; a
            ' booking fills it and locks it.
            cmd = New OleDbCommand("select dateadmitt,nameofroom,roomcharge,entrytime from roombooking where regnumber=? and regbillno=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbregno.Text)
            cmd.Parameters.AddWithValue("?", txtregmaxbillno.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                txtadmitdate.Text = reader.Item(0)
                txtroomname.Text = reader.Item(1)
                txtbed.Text = reader.Item(2)
                lbladmittime.Text = reader.Item(3)
                txtadmitdate.Enabled = False

            End While
            reader.Close()

            ''''''''''''''''''''''''''''roombooking''''''''''''''''''''''''''''''''''''''''''''''''''''
            ipdserviceadd.DataGridView1ipdaddnew.Rows.Clear()
            ' Each room booking row goes in with quantity 0, amount 0 and a trailing type value of
            ' 2, so the loop below can price it.
            cmd = New OleDbCommand("select nameofroom,roomcharge,dateadmitt,patientname,nameofroom from roombooking where regbillno=?", cnt)
            cmd.Parameters.AddWithValue("?", txtregmaxbillno.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                ipdserviceadd.DataGridView1ipdaddnew.Rows.Add("ROOM BOOKING-" & reader.Item(0), "Bed-Allow", reader.Item(1), 0, 0, "DELETE", txtipdno.Text, reader.Item(2), reader.Item(3), txtregno.Text, reader.Item(4), 0, 2)
            End While
            reader.Close()
            Dim dateadmit, datedischar As Date
            ' The grid was cleared just before, so only room rows are visited here, and the dates
            ' are parsed only when at least one exists; a non-date admit or service date throws
            ' into the outer Catch.
            For i As Integer = 0 To (ipdserviceadd.DataGridView1ipdaddnew.Rows.Count - 1)
                dateadmit = Convert.ToDateTime(txtadmitdate.Text)
                datedischar = Convert.ToDateTime(datetimepickerservicedt.Text)
                Dim resultnew As System.TimeSpan = datedischar.Subtract(dateadmit)
                ' The day count between admit date and service date is written to the amount
                ' column first.
                ipdserviceadd.DataGridView1ipdaddnew.Rows(i).Cells(4).Value = Convert.ToInt32(resultnew.Days)


                ' Room rows carry quantity 0, so they take this branch: quantity becomes 1 and the
                ' amount becomes the room charge, replacing the day count, e.g. charge 500 gives
                ' amount 500 and adds 500 to roombookamt.
                If ipdserviceadd.DataGridView1ipdaddnew.Rows(i).Cells(3).Value = 0 Then
                    ipdserviceadd.DataGridView1ipdaddnew.Rows(i).Cells(3).Value = 1
                    ipdserviceadd.DataGridView1ipdaddnew.Rows(i).Cells(4).Value = Val(ipdserviceadd.DataGridView1ipdaddnew.Rows(i).Cells(3).Value * ipdserviceadd.DataGridView1ipdaddnew.Rows(i).Cells(2).Value)
                Else
                    ipdserviceadd.DataGridView1ipdaddnew.Rows(i).Cells(4).Value = Val(ipdserviceadd.DataGridView1ipdaddnew.Rows(i).Cells(3).Value * ipdserviceadd.DataGridView1ipdaddnew.Rows(i).Cells(2).Value)
                End If
                roombookamt += Val(ipdserviceadd.DataGridView1ipdaddnew.Rows(i).Cells(4).Value)
            Next
            cmd = New OleDbCommand("select consltant,paidfee,regdate,namepatient,regid from registration where regid=? and regbillno=?", cnt)
            cmd.Parameters.AddWithValue("?", txtregno.Text)
            cmd.Parameters.AddWithValue("?", txtregmaxbillno.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                ' The registration fee row uses paidfee as both rate and amount with quantity 1
                ' and trailing value 1.
                ipdserviceadd.DataGridView1ipdaddnew.Rows.Add("REGISTRATION", reader.Item(0), reader.Item(1), 1, reader.Item(1), "DELETE", txtipdno.Text, reader.Item(2), reader.Item(3), reader.Item(4), 0, 0, 1)
                regamt += reader.Item(1)
            End While
            reader.Close()
            ' Sample rows are added only when chksample is ticked; serial numbers start at 3 and
            ' rise by one per row, so two samples get 3 and 4 and txtascno ends at 5.
            If chksample.Checked = True Then
                txtascno.Text = 3
                cmd = New OleDbCommand("select testname,receivetestamt,entrydate,patientname,regno from sampledetails where regno=? and regbillno=?", cnt)
                cmd.Parameters.AddWithValue("?", cmbregno.Text)
                cmd.Parameters.AddWithValue("?", txtregmaxbillno.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    ipdserviceadd.DataGridView1ipdaddnew.Rows.Add("SAMPLE REC:" & reader.Item(0), " ", reader.Item(1), 1, reader.Item(1), "DELETE", txtipdno.Text, reader.Item(2), reader.Item(3), reader.Item(4), 0, 0, txtascno.Text)
                    sampleamt += reader.Item(1)
                    txtascno.Text = Val(txtascno.Text) + 1
                End While
                reader.Close()
            End If
            ' Receipt service rows, excluding REGISTRATION, are added with zero rate, quantity and
            ' amount taken from the query's literal columns, and pass twelve values instead of
            ' thirteen.
            cmd = New OleDbCommand("select servicename,0,0,0,0,receiptdate,patientname from receipttype where regno=?  and regbillno=? and servicename<>'REGISTRATION'", cnt)
            cmd.Parameters.AddWithValue("?", txtregno.Text)
            cmd.Parameters.AddWithValue("?", txtregmaxbillno.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                ipdserviceadd.DataGridView1ipdaddnew.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), "DELETE", txtipdno.Text, reader.Item(5), reader.Item(6), txtregno.Text, 0, 0)
            End While
            reader.Close()
            ' Adds the amount column of whatever rows DataGridView1ipd holds at this point into
            ' recamtser.
            For i As Integer = 0 To (DataGridView1ipd.Rows.Count - 1)
                recamtser += Val(DataGridView1ipd.Rows(i).Cells(4).Value)
            Next


            ' Refills the consultant from the registration row matching the current bill number.
            cmd = New OleDbCommand("select consltant from registration where regid=? and regbillno=?", cnt)
            cmd.Parameters.AddWithValue("?", txtregno.Text)
            cmd.Parameters.AddWithValue("?", txtregmaxbillno.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                txtdoctorconsult.Text = reader.Item(0)
            End While
            reader.Close()


            ' Adds every category total onto the current total; this figure is later replaced at
            ' the recomputation after the receipt lookups.
            txtamounttotal.Text = Val(txtamounttotal.Text) + roombookamt + regamt + ipdamt + sampleamt + recamtser + recamttest + recamtmoney
            ' Label26 is shown at the first dischargebill row that matches both the IPD and
            ' registration numbers, and hidden when no row matches.
            cmd = New OleDbCommand("select ipdno,regnoipd from dischargebill", cnt)
            ' If dischargebill has no rows at all, neither Show nor Hide runs and Label26 keeps
            ' its previous visibility.
            reader = cmd.ExecuteReader
            While reader.Read

                If reader.Item(0) = txtipdno.Text And reader.Item(1) = txtregno.Text Then
                    Label26.Show()
                    Exit While
                Else
                    Label26.Hide()
                End If

            End While
            reader.Close()
            ' As with Label26, Label27 is shown when any ipdservice row matches.
            cmd = New OleDbCommand("select regnoipd from ipdservice", cnt)
            ' Same pattern: Exit While stops at the first matching registration number, and an
            ' empty table leaves Label27 unchanged.
            reader = cmd.ExecuteReader
            While reader.Read

                If reader.Item(0) = txtregno.Text Then
                    Label27.Show()
                    Exit While
                Else
                    Label27.Hide()
                End If

            End While
            reader.Close()

            ''''''''''''''''''''''testwise payment done/received'''''''''''''''''''''''''''''

            DataGridView3testwise.Rows.Clear()

            ' Lists every receipt for the registration regardless of bill number, with the last
            ' column starting at 0 until a cost is found.
            cmd = New OleDbCommand("select rt.servicename,rt.entryno,rt.receiptdate,rt.amount from receipttype rt where rt.regno=?", cnt)
            cmd.Parameters.AddWithValue("?", txtregno.Text)
            reader = cmd.ExecuteReader
            While reader.Read

                DataGridView3testwise.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), 0)
            End While
            reader.Close()

            ' For each receipt, the net cost is looked up by service name in the test table and
            ' then in the diagnostic table. The diagnostic lookup runs second, so it wins when
            ' both names match; when neither matches, the 0 remains.
            For i As Integer = 0 To (DataGridView3testwise.Rows.Count - 1)

                cmd = New OleDbCommand("select nettestcost from testname where testname=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView3testwise.Rows(i).Cells(0).Value))

                reader = cmd.ExecuteReader
                While reader.Read

                    DataGridView3testwise.Rows(i).Cells(4).Value = reader.Item(0)

                End While
                reader.Close()

                cmd = New OleDbCommand("select netdiagnosticcost from diagnosticname where diagnosticname=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView3testwise.Rows(i).Cells(0).Value))

                reader = cmd.ExecuteReader
                While reader.Read

                    DataGridView3testwise.Rows(i).Cells(4).Value = reader.Item(0)

                End While
                reader.Close()
            Next
            ' The sum of balance amounts over Receipt entries becomes the paid figure; SUM over no
            ' rows returns null, which is shown as 0.
            cmd = New OleDbCommand("select sum(balanceamt) from moneyreceiptamt where regno=? and typeof='Receipt'", cnt)
            cmd.Parameters.AddWithValue("?", txtregno.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    txtpay.Text = 0
                Else
                    txtpay.Text = reader.Item(0)
                End If
            End While
            reader.Close()
            ' The total is rebuilt here from DataGridView1ipd's amount column alone, replacing the
            ' category sum computed earlier.
            txtamounttotal.Text = 0
            For i As Integer = 0 To (DataGridView1ipd.Rows.Count - 1)
                txtamounttotal.Text = Val(txtamounttotal.Text) + Val(DataGridView1ipd.Rows(i).Cells(4).Value)
            Next
            '''''''''''''show saved rec detail'
            DataGridView4.Rows.Clear()
            ' Lists the saved Receipt entries for the registration, with all receipt numbers,
            ' dates, amounts, payment types and bank details.
            cmd = New OleDbCommand("select recno,recdate,recamt,type,remarks,bankname,ddchcardno from moneyreceiptamt where regno=? and typeof='Receipt'", cnt)
            cmd.Parameters.AddWithValue("?", txtregno.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView4.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6))
            End While
            reader.Close()
            ' Dues are total minus paid, e.g. 1200 total and 500 paid give 700; the total text is
            ' converted implicitly, so a non-numeric value throws into the Catch.
            txtdues.Text = txtamounttotal.Text - Val(txtpay.Text)
        Catch ex As Exception
            ' Closing an open reader here lets later commands on the same connection run after a
            ' failure partway through.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Any change to CheckBox6, ticking or clearing, shows the package setup form as owned by this
    ''' form, so it stays in front of it.
    ''' </summary>
    Private Sub CheckBox6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6.CheckedChanged
        Me.AddOwnedForm(packagesetupentry)
        packagesetupentry.Show()
    End Sub

End Class
