' Fills a registration report grid with sample entries, either filtered by payment kind or by an
' entry-date range, and totals the payments into three text boxes. Both handlers first load base
' rows, then walk every grid row and use the idno in cell 0 to run follow-up queries that fill the
' remaining cells by position. The connection cnt, the command cmd and the reader are form fields
' shared by both handlers. Each reader is closed before cmd and reader are replaced, and cnt must
' already be open when a button is clicked. Cell 23 collects lab names, and cell 27 holds the last
' lab name read.
Partial Public Class sampleentryreportupdate
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The text chosen here picks the branch in Button2_Click_1: exactly "CASH" filters on cashpay,
    ''' and any other text is matched against otherpaytype.
    ''' </summary>
    Friend WithEvents cmbotherpaytype As System.Windows.Forms.ComboBox

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If cmbotherpaytype.Text = "CASH" Then
            Try
                ' The totals restart at zero. The Integer 0 is implicitly converted to "0", so the
                ' later Val calls read it as 0.
                txtcashpay.Text = 0
                txtotherpay.Text = 0
                txttotalapy.Text = 0
                DataGridView1registrationrpt.Rows.Clear()
                cmd = New OleDb.OleDbCommand("select * from sampleentry where cashpay>0", cnt)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    ' Cells 0–18 take reader columns 0–18 one to one. Cell 19 takes column 26 and
                    ' cell 20 takes column 27, the cash amount summed below. Cells 21–22 are zero,
                    ' cell 23 starts as an empty string for the lab list, and cells 24–26 take
                    ' columns 30, 31 and 24.
                    DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12), reader(13), reader(14), reader(15), reader(16), reader(17), reader(18), reader(26), reader(27), 0, 0, "", reader(30), reader(31), reader(24))
                    ' This is a running sum: with amounts 150 and 250, txtcashpay goes 0 → 150 →
                    ' 400. txttotalapy mirrors it because other pay stays 0 in this branch.
                    txtcashpay.Text = Val(txtcashpay.Text) + Val(reader(27))
                    txttotalapy.Text = Val(txtcashpay.Text)
                Loop
                reader.Close()
                For i = 0 To DataGridView1registrationrpt.Rows.Count - 1
                    ' The idno from cell 0 is concatenated into the SQL text, so it has to be a
                    ' value that reads as a valid literal there.
                    cmd = New OleDb.OleDbCommand("select labname,username from sampledetails where idno=" & DataGridView1registrationrpt.Rows.Item(i).Cells(0).Value & "", cnt)
                    reader = cmd.ExecuteReader
                    Do While reader.Read
                        ' A null labname resets cell 23 to 0 and sets cell 27 to "-". This
                        ' discards any labs already appended for the same idno.
                        If IsDBNull(reader(0)) Then
                            DataGridView1registrationrpt.Rows.Item(i).Cells(23).Value = 0
                            DataGridView1registrationrpt.Rows.Item(i).Cells(27).Value = "-"
                        Else
                            ' Each lab is appended to the list. Because cell 23 starts empty, labs
                            ' "A" then "B" give ", A, B".
                            DataGridView1registrationrpt.Rows.Item(i).Cells(23).Value = DataGridView1registrationrpt.Rows.Item(i).Cells(23).Value & ", " & reader(0)
                            DataGridView1registrationrpt.Rows.Item(i).Cells(27).Value = reader(0)
                        End If

                    Loop
                    reader.Close()
                Next
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                ' On the exception path the loop may leave a reader open. Closing it here keeps
                ' the next handler run from starting with the shared reader still open.
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            End Try
        Else
            Try
                DataGridView1registrationrpt.Rows.Clear()
                txtcashpay.Text = 0
                txtotherpay.Text = 0
                txttotalapy.Text = 0
                ' The pay type is passed as a positional ? parameter. OleDb binds parameters by
                ' order, so the "@otherpaytype" name is never matched.
                cmd = New OleDb.OleDbCommand("select * from sampleentry where otherpaytype=?", cnt)
                cmd.Parameters.AddWithValue("@otherpaytype", cmbotherpaytype.Text)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    ' Cell 19 takes column 26, cell 20 is 0 where cash would go, and cells 21–22
                    ' take columns 28 and 29. Cell 23 is left unset, so the first appended lab
                    ' becomes ", lab".
                    DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12), reader(13), reader(14), reader(15), reader(16), reader(17), reader(18), reader(26), 0, reader(28), reader(29))
                    ' Column 28 is summed the same way as cash above, and the total box shows only
                    ' this sum.
                    txtotherpay.Text = Val(txtotherpay.Text) + Val(reader(28))
                    txttotalapy.Text = Val(txtotherpay.Text)
                Loop
                reader.Close()
                For i = 0 To DataGridView1registrationrpt.Rows.Count - 1
                    ' Only labname is read here, so cell 27 is not filled in this branch.
                    cmd = New OleDb.OleDbCommand("select labname from sampledetails where idno=" & DataGridView1registrationrpt.Rows.Item(i).Cells(0).Value & "", cnt)
                    reader = cmd.ExecuteReader
                    Do While reader.Read
                        If IsDBNull(reader(0)) Then
                            DataGridView1registrationrpt.Rows.Item(i).Cells(23).Value = 0
                        Else
                            DataGridView1registrationrpt.Rows.Item(i).Cells(23).Value = DataGridView1registrationrpt.Rows.Item(i).Cells(23).Value & ", " & reader(0)

                        End If

                    Loop
                    reader.Close()
                Next
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            End Try

        End If


    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        DataGridView1registrationrpt.Rows.Clear()
        ' The form-level totals are reset to zero and are not recomputed in this handler.
        total = 0
        dis = 0
        pay = 0
        netamt = 0
        txtcashpay.Text = 0
        txtotherpay.Text = 0
        txttotalapy.Text = 0

        ' Dates formatted MM-dd-yyyy inside # delimiters form Access/Jet date literals, and
        ' BETWEEN includes both ends. DISTINCT applies to the whole triple, so one idno with two
        ' different entry dates in range gives two grid rows.
        cmd = New OleDb.OleDbCommand("select distinct idno,entrydate,patientname from sampledetails where entrydate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read
            DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2))
        Loop
        reader.Close()

        For i = 0 To DataGridView1registrationrpt.Rows.Count - 1
            ' Column k of this select lands in cell k+3 for k 0–19, so ageday goes to cell 3 and
            ' otherpaytype to cell 22. drdiscountper and drdiscountamt go to cells 24 and 25,
            ' skipping cell 23, which holds the lab list. If several sampleentry rows share the
            ' idno, the last one read wins.
            cmd = New OleDb.OleDbCommand("select ageday,ageyeear,geneder,phone1,nic,add1,selectdoctor,person,totalamt,disper,disamt,netamt,paidamt,dueamt,reportdate,patientregno,manualregno,cashpay,otherpay,otherpaytype,drdiscountper,drdiscountamt from sampleentry where idno=" & DataGridView1registrationrpt.Rows.Item(i).Cells(0).Value & "", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                DataGridView1registrationrpt.Rows.Item(i).Cells(3).Value = reader(0)

                DataGridView1registrationrpt.Rows.Item(i).Cells(4).Value = reader(1)
                DataGridView1registrationrpt.Rows.Item(i).Cells(5).Value = reader(2)
                DataGridView1registrationrpt.Rows.Item(i).Cells(6).Value = reader(3)
                DataGridView1registrationrpt.Rows.Item(i).Cells(7).Value = reader(4)
                DataGridView1registrationrpt.Rows.Item(i).Cells(8).Value = reader(5)
                DataGridView1registrationrpt.Rows.Item(i).Cells(9).Value = reader(6)
                DataGridView1registrationrpt.Rows.Item(i).Cells(10).Value = reader(7)
                DataGridView1registrationrpt.Rows.Item(i).Cells(11).Value = reader(8)
                DataGridView1registrationrpt.Rows.Item(i).Cells(12).Value = reader(9)
                DataGridView1registrationrpt.Rows.Item(i).Cells(13).Value = reader(10)
                DataGridView1registrationrpt.Rows.Item(i).Cells(14).Value = reader(11)
                DataGridView1registrationrpt.Rows.Item(i).Cells(15).Value = reader(12)
                DataGridView1registrationrpt.Rows.Item(i).Cells(16).Value = reader(13)
                DataGridView1registrationrpt.Rows.Item(i).Cells(17).Value = reader(14)
                DataGridView1registrationrpt.Rows.Item(i).Cells(18).Value = reader(15)
                DataGridView1registrationrpt.Rows.Item(i).Cells(19).Value = reader(16)
                DataGridView1registrationrpt.Rows.Item(i).Cells(20).Value = reader(17)
                DataGridView1registrationrpt.Rows.Item(i).Cells(21).Value = reader(18)
                DataGridView1registrationrpt.Rows.Item(i).Cells(22).Value = reader(19)
                DataGridView1registrationrpt.Rows.Item(i).Cells(24).Value = reader(20)
                DataGridView1registrationrpt.Rows.Item(i).Cells(25).Value = reader(21)
            Loop
            ' The reader must be closed before cmd and reader are reassigned for the lab lookup on
            ' the same connection.
            reader.Close()
            ' This is the same lab aggregation as the CASH branch, so cells 23 and 27 keep the
            ' same layout across both reports.
            cmd = New OleDb.OleDbCommand("select labname,username from sampledetails where idno=" & DataGridView1registrationrpt.Rows.Item(i).Cells(0).Value & "", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader(0)) Then
                    DataGridView1registrationrpt.Rows.Item(i).Cells(23).Value = 0
                    DataGridView1registrationrpt.Rows.Item(i).Cells(27).Value = "-"
                Else
                    DataGridView1registrationrpt.Rows.Item(i).Cells(23).Value = DataGridView1registrationrpt.Rows.Item(i).Cells(23).Value & ", " & reader(0)
                    DataGridView1registrationrpt.Rows.Item(i).Cells(27).Value = reader(0)
                End If
            Loop
            reader.Close()
        Next

        ' Focus moves to the grid once all rows are filled.
        DataGridView1registrationrpt.Select()

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub
End Class
