' Builds an in-patient billing report of registrations that are not yet discharged (dischargeyesno
' = 0) and shows it in DataGridView1registrationrpt. It first puts one row per distinct
' registration number into the grid. It then runs a chain of queries for each row, against
' roombooking, ipdservice, registration and moneyreceiptamt, and writes the answers into fixed
' column indexes. All queries share the cmd and reader on connection cnt, so each reader is closed
' before the next query runs. Button1 covers every open registration, while pressing Enter in
' ComboBox1 limits the report to the number typed there; both add each row's balance into
' txtamounttotal.
Partial Public Class ipdadmitreport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the report for every undischarged registration. Column layout: 0 admit date, 1 days, 2
    ''' name, 3 registration number, 4 room charge, 5 consultant, 6 room, 7 mobile, 8 address, 9
    ''' bill, 10 received, 11 balance, 12 IPD number.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click


        Try
            ' The grid is cleared and the total reset because the loop below appends rows and adds
            ' to txtamounttotal, so running the report again would otherwise double both.
            Me.DataGridView1registrationrpt.Rows.Clear()
            txtamounttotal.Text = 0


            ' DISTINCT is used because ipdservice holds many service lines per registration, and
            ' the report needs exactly one grid row for each.
            cmd = New OleDb.OleDbCommand("select distinct i.regnoipd  from ipdservice i where i.dischargeyesno=" & 0 & "", cnt)
            reader = cmd.ExecuteReader
            While reader.Read = True
                ' Zeros act as placeholders that later queries overwrite. Column 3 holds the
                ' registration number, which every following query uses as its key.
                Me.DataGridView1registrationrpt.Rows.Add(0, 0, 0, reader(0), 0, 0, 0, 0, 0, 0, 0, 0)


            End While
            reader.Close()

            For i = 0 To DataGridView1registrationrpt.Rows.Count - 1

                ' Only bookings whose patientname sorts after '0' are read. If several bookings
                ' match, each one overwrites the cells, so the last row returned wins.
                cmd = New OleDb.OleDbCommand("select  r.nameofroom,r.mob,r.add,r.dateadmitt,r.roomcharge,r.ipdno from roombooking r where r.regnumber=" & DataGridView1registrationrpt.Rows(i).Cells(3).Value & " and r.patientname>'0'", cnt)
                reader = cmd.ExecuteReader()
                While reader.Read = True
                    Me.DataGridView1registrationrpt.Rows(i).Cells(6).Value = reader(0)
                    Me.DataGridView1registrationrpt.Rows(i).Cells(7).Value = reader(1)
                    Me.DataGridView1registrationrpt.Rows(i).Cells(8).Value = reader(2)

                    Me.DataGridView1registrationrpt.Rows(i).Cells(0).Value = reader(3)
                    Me.DataGridView1registrationrpt.Rows(i).Cells(4).Value = reader(4)
                    DataGridView1registrationrpt.Rows(i).Cells(12).Value = reader(5)

                    ' Days admitted is the whole-day gap between the admission date and the date
                    ' shown on homepage. For example, admission on the 1st and today on the 4th
                    ' gives 3. A date that cannot be parsed throws and is reported by the Catch.
                    Dim dateadmit As Date = Convert.ToDateTime(DataGridView1registrationrpt.Rows(i).Cells(0).Value)
                    Dim todaydat As Date = Convert.ToDateTime(homepage.DATETIMEPIKER1today.Text)
                    Dim a As TimeSpan = todaydat.Subtract(dateadmit)
                    Me.DataGridView1registrationrpt.Rows(i).Cells(1).Value = Convert.ToInt32(a.Days)

                End While
                reader.Close()

                ' A DBNull name is shown as 0. When several service lines exist, the name from the
                ' last line read is kept.
                cmd = New OleDb.OleDbCommand("select  r.patientname from ipdservice r where r.regnoipd=" & DataGridView1registrationrpt.Rows(i).Cells(3).Value & "", cnt)
                reader = cmd.ExecuteReader()
                While reader.Read = True
                    If IsDBNull(reader(0)) Then
                        Me.DataGridView1registrationrpt.Rows(i).Cells(2).Value = 0
                    Else
                        Me.DataGridView1registrationrpt.Rows(i).Cells(2).Value = reader(0)
                    End If

                End While
                reader.Close()

                ' A DBNull consultant is shown as "-". The registration table is keyed by regid,
                ' which is matched against the same registration number.
                cmd = New OleDb.OleDbCommand("select  r.consltant from registration r where r.regid=" & DataGridView1registrationrpt.Rows(i).Cells(3).Value & "", cnt)
                reader = cmd.ExecuteReader()
                While reader.Read = True
                    If IsDBNull(reader(0)) Then
                        Me.DataGridView1registrationrpt.Rows(i).Cells(5).Value = "-"
                    Else
                        Me.DataGridView1registrationrpt.Rows(i).Cells(5).Value = reader(0)
                    End If


                End While
                reader.Close()


                ' Bill = sum of service amounts excluding 'Bed-Allow' lines, plus days × room
                ' charge. For example, services of 1500 and 3 days at 800 give 1500 + 2400 = 3900.
                ' SUM over no rows returns DBNull, which is treated as 0.
                cmd = New OleDb.OleDbCommand("select  sum(r.amount) from ipdservice r where r.regnoipd=" & DataGridView1registrationrpt.Rows(i).Cells(3).Value & " and doctocrname<>'Bed-Allow'", cnt)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    If IsDBNull(reader(0)) Then
                        Me.DataGridView1registrationrpt.Rows(i).Cells(9).Value = 0.0 + Val(Val(DataGridView1registrationrpt.Rows(i).Cells(1).Value) * Val(DataGridView1registrationrpt.Rows(i).Cells(4).Value))
                    Else
                        Me.DataGridView1registrationrpt.Rows(i).Cells(9).Value = reader(0) + Val(Val(DataGridView1registrationrpt.Rows(i).Cells(1).Value) * Val(DataGridView1registrationrpt.Rows(i).Cells(4).Value))
                    End If


                End While
                reader.Close()
                ' Total receipts for the registration; a DBNull sum (no receipts) becomes 0.
                cmd = New OleDb.OleDbCommand("select  sum(r.recamt) from moneyreceiptamt r where r.regno=" & DataGridView1registrationrpt.Rows(i).Cells(3).Value & "", cnt)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    If IsDBNull(reader(0)) Then
                        Me.DataGridView1registrationrpt.Rows(i).Cells(10).Value = 0
                    Else
                        Me.DataGridView1registrationrpt.Rows(i).Cells(10).Value = reader(0)
                    End If


                End While
                reader.Close()

                ' Balance = bill − received, e.g. 3900 − 1000 = 2900. Val turns empty or
                ' non-numeric cells into 0 instead of throwing.
                DataGridView1registrationrpt.Rows(i).Cells(11).Value = Val(DataGridView1registrationrpt.Rows(i).Cells(9).Value) - Val(DataGridView1registrationrpt.Rows(i).Cells(10).Value)
                ' Running grand total of the balances of all rows shown.
                txtamounttotal.Text = Val(txtamounttotal.Text) + Val(DataGridView1registrationrpt.Rows(i).Cells(11).Value)

            Next
        Catch ex As Exception
            ' Closes a reader left open by the failed step, so the shared reader does not hold the
            ' connection busy for the next report.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Runs the same report for the single registration number typed in ComboBox1, and only when
    ''' Enter is pressed.
    ''' </summary>
    Private Sub ComboBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox1.KeyDown
        If e.KeyCode = Keys.Enter Then

            Try
                Me.DataGridView1registrationrpt.Rows.Clear()
                txtamounttotal.Text = 0


                ' The registration number is passed as a positional OleDb parameter. The "?" name
                ' is ignored, and only the order of added parameters matters.
                cmd = New OleDb.OleDbCommand("select distinct i.regnoipd  from ipdservice i where i.regnoipd=? and i.dischargeyesno=" & 0 & "", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox1.Text)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    ' Only four values are added, so columns beyond 3 start empty until the
                    ' queries below fill them.
                    Me.DataGridView1registrationrpt.Rows.Add(0, 0, 0, reader(0))
                End While
                reader.Close()

                For i = 0 To DataGridView1registrationrpt.Rows.Count - 1

                    ' Unlike the button handler, this query neither filters on patientname nor
                    ' reads the IPD number, so column 12 stays empty here.
                    cmd = New OleDb.OleDbCommand("select  r.nameofroom,r.mob,r.add,r.dateadmitt,r.roomcharge from roombooking r where r.regnumber=" & DataGridView1registrationrpt.Rows(i).Cells(3).Value & "", cnt)
                    reader = cmd.ExecuteReader()
                    While reader.Read = True
                        Me.DataGridView1registrationrpt.Rows(i).Cells(6).Value = reader(0)
                        Me.DataGridView1registrationrpt.Rows(i).Cells(7).Value = reader(1)
                        Me.DataGridView1registrationrpt.Rows(i).Cells(8).Value = reader(2)

                        Me.DataGridView1registrationrpt.Rows(i).Cells(0).Value = reader(3)
                        Me.DataGridView1registrationrpt.Rows(i).Cells(4).Value = reader(4)

                        Dim dateadmit As Date = Convert.ToDateTime(DataGridView1registrationrpt.Rows(i).Cells(0).Value)
                        Dim todaydat As Date = Convert.ToDateTime(homepage.DATETIMEPIKER1today.Text)
                        Dim a As TimeSpan = todaydat.Subtract(dateadmit)
                        Me.DataGridView1registrationrpt.Rows(i).Cells(1).Value = Convert.ToInt32(a.Days)

                    End While
                    reader.Close()

                    cmd = New OleDb.OleDbCommand("select  r.patientname from ipdservice r where r.regnoipd=" & DataGridView1registrationrpt.Rows(i).Cells(3).Value & "", cnt)
                    reader = cmd.ExecuteReader()
                    While reader.Read = True
                        If IsDBNull(reader(0)) Then
                            Me.DataGridView1registrationrpt.Rows(i).Cells(2).Value = 0
                        Else
                            Me.DataGridView1registrationrpt.Rows(i).Cells(2).Value = reader(0)
                        End If

                    End While
                    reader.Close()


                    ' Bill uses the same rule as the full report: non-'Bed-Allow' service total
                    ' plus days × room charge.
                    cmd = New OleDb.OleDbCommand("select  sum(r.amount) from ipdservice r where r.regnoipd=" & DataGridView1registrationrpt.Rows(i).Cells(3).Value & " and doctocrname<>'Bed-Allow'", cnt)
                    reader = cmd.ExecuteReader
                    While reader.Read = True
                        If IsDBNull(reader(0)) Then
                            Me.DataGridView1registrationrpt.Rows(i).Cells(9).Value = 0.0 + Val(Val(DataGridView1registrationrpt.Rows(i).Cells(1).Value) * Val(DataGridView1registrationrpt.Rows(i).Cells(4).Value))
                        Else
                            Me.DataGridView1registrationrpt.Rows(i).Cells(9).Value = reader(0) + Val(Val(DataGridView1registrationrpt.Rows(i).Cells(1).Value) * Val(DataGridView1registrationrpt.Rows(i).Cells(4).Value))
                        End If


                    End While
                    reader.Close()
                    cmd = New OleDb.OleDbCommand("select  sum(r.recamt) from moneyreceiptamt r where r.regno=" & DataGridView1registrationrpt.Rows(i).Cells(3).Value & "", cnt)
                    reader = cmd.ExecuteReader
                    While reader.Read = True
                        If IsDBNull(reader(0)) Then
                            Me.DataGridView1registrationrpt.Rows(i).Cells(10).Value = 0
                        Else
                            Me.DataGridView1registrationrpt.Rows(i).Cells(10).Value = reader(0)
                        End If

                    End While
                    reader.Close()

                    ' Balance and grand total follow the same arithmetic as in the full report;
                    ' the consultant column is not queried in this handler.
                    DataGridView1registrationrpt.Rows(i).Cells(11).Value = Val(DataGridView1registrationrpt.Rows(i).Cells(9).Value) - Val(DataGridView1registrationrpt.Rows(i).Cells(10).Value)
                    txtamounttotal.Text = Val(txtamounttotal.Text) + Val(DataGridView1registrationrpt.Rows(i).Cells(11).Value)

                Next
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
End Class
