' Maintains the service lines that make up a package. Picking a package name loads its net cost
' and its stored lines from packageentry into the grid. The entry fields add lines to both the
' grid and the table, and the grid's Delete cell removes one. The grid is the working copy that
' the print and transfer buttons read: one rewrites the reporta table for the printshow form, and
' the other pushes each line into the ipdservice form and its table. All handlers share the cmd,
' reader and cnt members, so each reader must be closed before the next command runs.
Imports System.Data.OleDb
Imports tortanix.connection
Public Class packagesetupentry

    Private Sub packagesetupentry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            
            ' Package names come from three lists, appended in this order: diagnosticname rows in
            ' the PACKAGE group, accounts in the COMPANY-SUNDRY CRE group, then test group names.
            ' A name found in two lists appears twice in the combo.
            cmd = New OleDbCommand("select diagnosticname from diagnosticname where diagnosticgroup='PACKAGE' order by diagnosticname asc", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                cmbpackagename.Items.Add(reader(0))
            Loop
            reader.Close()

            cmd = New OleDbCommand("select accname from accountnameentry where accgroup='COMPANY-SUNDRY CRE'  order by accname asc", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                cmbpackagename.Items.Add(reader(0))
            Loop
            reader.Close()

            ' Test group names are the only list that also fills the service combo.
            cmd = New OleDbCommand("select groupname from testgroupname", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                cmbpackagename.Items.Add(reader(0))
                cmbservicename.Items.Add(reader(0))
            Loop
            reader.Close()
            cmbpackagename.Select()
        Catch ex As Exception

            ' An error in any query stops the loads that follow it.
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub cmbregno_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbpackagename.KeyDown
        ' Enter is turned into Tab so the operator can move through the fields by keyboard; the
        ' other KeyDown handlers repeat this pattern.
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If

        If e.KeyCode = Windows.Forms.Keys.F3 Then


            ' F3 opens the diagnosticname form, owned by this one, with its group preset to
            ' PACKAGE.
            Me.AddOwnedForm(diagnosticname)
            diagnosticname.Show()

            diagnosticname.cmbdiagnosticgroup.Text = "PACKAGE"

        End If
        ' F5 rebuilds only the package combo from the same three lists; the service combo keeps
        ' its items.
        If e.KeyCode = Keys.F5 Then
            cmbpackagename.Items.Clear()
            ' reader(1) assumes the package name is the second column of diagnosticname. This
            ' refresh reloads packages, accounts and test group names, as loaded at startup.
            cmd = New OleDbCommand("select * from diagnosticname where diagnosticgroup='PACKAGE' order by diagnosticname asc", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read = True

                cmbpackagename.Items.Add(reader(1))
            Loop
            reader.Close()
            cmd = New OleDbCommand("select accname from accountnameentry where accgroup='COMPANY-SUNDRY CRE'  order by accname asc", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                cmbpackagename.Items.Add(reader(0))
            Loop
            reader.Close()
            cmd = New OleDbCommand("select groupname from testgroupname", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                cmbpackagename.Items.Add(reader(0))
            Loop
            reader.Close()
        End If
    End Sub

    Private Sub cmbregno_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbpackagename.SelectedIndexChanged
        Try
            ' The cost starts at 0, so a name with no diagnosticname row shows 0. If several rows
            ' match, the last one read wins.
            TextBox1.Text = 0
            cmd = New OleDbCommand("select netdiagnosticcost from diagnosticname where diagnosticname=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbpackagename.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                TextBox1.Text = reader(0)
            Loop
            reader.Close()

            ' The grid is rebuilt from packageentry, with cell 5 holding ascno and the seventh
            ' cell set to the text Delete that the CellContentClick handler reacts to.
            DataGridView1ipd.Rows.Clear()
            cmd = New OleDbCommand("select servicename,charge,qty,totalamount,remarks,ascno from packageentry where treatmentname=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbpackagename.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                Me.DataGridView1ipd.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), "Delete")
            Loop
            reader.Close()
            cmbpackagename.Select()

        Catch ex As Exception
            ' Closing the reader here lets later commands open a new reader on the shared
            ' connection after a failed query.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub cmbservicename_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbservicename.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If


    End Sub

    Private Sub cmbservicename_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbservicename.SelectedIndexChanged

    
    End Sub


    Private Sub txtcharge_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtcharge.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtcharge_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcharge.TextChanged
        ' Amount is charge times quantity through Val, which reads the leading number and gives 0
        ' for text it cannot parse. For example, charge 150 and qty 2 give 300, while an empty qty
        ' gives 0. Both TextChanged handlers recompute it, so either field may be typed first.
        txtamount.Text = Val(txtcharge.Text) * Val(txtqty.Text)
    End Sub

    Private Sub txtqty_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtqty.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtqty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtqty.TextChanged
        txtamount.Text = Val(txtcharge.Text) * Val(txtqty.Text)
    End Sub

    Private Sub txtremarks_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtremarks.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtremarks_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtremarks.TextChanged

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click


        ' The line goes to the grid and to packageentry with ascno fixed at 1; charge, qty and
        ' amount are stored as the text typed.
        DataGridView1ipd.Rows.Add(cmbservicename.Text, txtcharge.Text, txtqty.Text, txtamount.Text, txtremarks.Text, 1, "Delete")
        ' OleDb binds ? placeholders by position, so the AddWithValue calls must follow the
        ' table's column order: package, service, charge, qty, amount, remarks, then the literal
        ' 1.
        cmd = New OleDbCommand("insert into packageentry values(?,?, ?, ?, ?,?," & 1 & ")", cnt)
        cmd.Parameters.AddWithValue("?", cmbpackagename.Text)
        cmd.Parameters.AddWithValue("?", cmbservicename.Text)
        cmd.Parameters.AddWithValue("?", txtcharge.Text)
        cmd.Parameters.AddWithValue("?", txtqty.Text)
        cmd.Parameters.AddWithValue("?", txtamount.Text)
        cmd.Parameters.AddWithValue("?", txtremarks.Text)
        cmd.ExecuteNonQuery()
        ' Service and remarks are reset to a single space, while charge and qty keep their values
        ' for the next line.
        cmbservicename.Text = " "
        txtremarks.Text = " "
        cmbservicename.Select()
    End Sub

    Private Sub DataGridView1ipd_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1ipd.CellContentClick
        ' Only a click that leaves the Delete cell (index 6) selected starts the removal.
        If DataGridView1ipd.CurrentRow.Cells(6).Selected = True Then

            If MsgBox("DO YOU WANT TO REMOVE : " & DataGridView1ipd.CurrentRow.Cells(0).Value & " ", vbInformation + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                ' This matches on service and package name only, so every stored row for that
                ' service in the package is deleted; the other grid rows for that service are then
                ' stored again, so only the current grid row is removed.
                cmd = New OleDbCommand("delete from packageentry where servicename=? and treatmentname=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1ipd.CurrentRow.Cells(0).Value & "")
                cmd.Parameters.AddWithValue("?", cmbpackagename.Text)
                cmd.ExecuteNonQuery()
                ' Take grid rows X, Y, X with the third one clicked: both stored X rows are
                ' deleted, then the first X row is inserted again with its own charge, qty, total,
                ' remarks and ascno, and Y is not touched.
                For k = 0 To DataGridView1ipd.Rows.Count - 1
                    If Not DataGridView1ipd.Rows(k).IsNewRow AndAlso k <> DataGridView1ipd.CurrentRow.Index AndAlso StrComp(DataGridView1ipd.Rows(k).Cells(0).Value & "", DataGridView1ipd.CurrentRow.Cells(0).Value & "", CompareMethod.Text) = 0 Then
                        cmd = New OleDbCommand("insert into packageentry values(?,?, ?, ?, ?,?,?)", cnt)
                        cmd.Parameters.AddWithValue("?", cmbpackagename.Text)
                        For c = 0 To 5
                            cmd.Parameters.AddWithValue("?", DataGridView1ipd.Rows(k).Cells(c).Value)
                        Next
                        cmd.ExecuteNonQuery()
                    End If
                Next
                ' The removed line's values are copied into the entry fields before the row goes,
                ' so it can be edited and added again with Button5.
                cmbservicename.Text = DataGridView1ipd.CurrentRow.Cells(0).Value
                txtcharge.Text = DataGridView1ipd.CurrentRow.Cells(1).Value
                txtqty.Text = DataGridView1ipd.CurrentRow.Cells(2).Value
                txtamount.Text = DataGridView1ipd.CurrentRow.Cells(3).Value
                DataGridView1ipd.Rows.Remove(DataGridView1ipd.CurrentRow)
                cmbservicename.Select()
            End If
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If MsgBox("DO YOU WANT TO DELETE : " & cmbpackagename.Text & " ", vbInformation + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            ' Removes every stored line of the package; the diagnosticname row for the name is
            ' left as it is.
            cmd = New OleDbCommand("delete from packageentry where treatmentname=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbpackagename.Text)
            cmd.ExecuteNonQuery()


            DataGridView1ipd.Rows.Clear()
        End If
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' reporta is emptied first, so it holds only this package's print rows. In each row, r1 to
        ' r7 carry the company header from homepage, r8 the package name, r9 to r12 the service,
        ' charge, qty and total, and r13 the net package cost.
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        For j = 0 To DataGridView1ipd.Rows.Count - 1
            cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13) values(?,?,?,?,?,?,?,?,?,?,?,?,? )", cnt)
            cmd.Parameters.AddWithValue("?", homepage.Labelcompany.Text)
            cmd.Parameters.AddWithValue("?", homepage.Labeladd1.Text)
            cmd.Parameters.AddWithValue("?", homepage.Labeladd2.Text)
            cmd.Parameters.AddWithValue("?", homepage.lblemailid.Text)
            cmd.Parameters.AddWithValue("?", homepage.lblwebsite.Text)
            cmd.Parameters.AddWithValue("?", homepage.lblregno.Text)
            cmd.Parameters.AddWithValue("?", homepage.lblmobileno1.Text)
            cmd.Parameters.AddWithValue("?", cmbpackagename.Text)
            cmd.Parameters.AddWithValue("?", DataGridView1ipd.Rows(j).Cells(0).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1ipd.Rows(j).Cells(1).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1ipd.Rows(j).Cells(2).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1ipd.Rows(j).Cells(3).Value & "")
            cmd.Parameters.AddWithValue("?", TextBox1.Text)
            cmd.ExecuteNonQuery()
        Next
        ' The label text tells printshow which report to show.
        printshow.Label1printshow.Text = "package"
        Me.AddOwnedForm(printshow)
        printshow.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
      
        ' Each package line is added to the ipdservice form's grid with a blank second cell and
        ' Delete in the sixth. After those come that form's txtipdno, service date, txtname and
        ' txtregno values, and a final 0.
        For i = 0 To DataGridView1ipd.Rows.Count - 1
           
            ipdservice.DataGridView1ipd.Rows.Add(DataGridView1ipd.Rows(i).Cells(0).Value, " ", DataGridView1ipd.Rows(i).Cells(1).Value, DataGridView1ipd.Rows(i).Cells(2).Value, DataGridView1ipd.Rows(i).Cells(3).Value, "Delete", ipdservice.txtipdno.Text, ipdservice.datetimepickerservicedt.Text, ipdservice.txtname.Text, ipdservice.txtregno.Text, 0)
        Next
        For j = 0 To DataGridView1ipd.Rows.Count - 1
            ' The literals fill the columns that take no parameter. The 14 AddWithValue calls
            ' below must follow the placeholders in left-to-right order, starting with service,
            ' charge, qty and total from this grid; reordering either side puts values in the
            ' wrong columns.
            cmd = New OleDbCommand("insert into ipdservice values(?, '" & 0 & "', ?, ?, ?, " & "'delete',?, ?,?,?,?,?," & 0 & ",?,?,?,'" & 0 & "','" & "NO GROUP" & "',?," & 1 & "," & 0 & "," & 0 & ")", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView1ipd.Rows(j).Cells(0).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1ipd.Rows(j).Cells(1).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1ipd.Rows(j).Cells(2).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1ipd.Rows(j).Cells(3).Value & "")
            cmd.Parameters.AddWithValue("?", ipdservice.txtipdno.Text)
            cmd.Parameters.AddWithValue("?", ipdservice.datetimepickerservicedt.Text)
            cmd.Parameters.AddWithValue("?", ipdservice.DateTimePicker1.Text)
            cmd.Parameters.AddWithValue("?", ipdservice.txtname.Text)
            cmd.Parameters.AddWithValue("?", ipdservice.txtregno.Text)
            cmd.Parameters.AddWithValue("?", ipdservice.txtroomname.Text)
            cmd.Parameters.AddWithValue("?", ipdservice.txtrecamt.Text)
            cmd.Parameters.AddWithValue("?", homepage.Label2user.Text)
            cmd.Parameters.AddWithValue("?", homepage.lbltime.Text)
            cmd.Parameters.AddWithValue("?", ipdservice.txtregmaxbillno.Text)
            cmd.ExecuteNonQuery()

        Next

        ' The form closes once every line has been added to both the ipdservice grid and its
        ' table.
        Me.Close()
    End Sub

    Private Sub txtamount_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtamount.KeyDown

    End Sub

    Private Sub txtamount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtamount.TextChanged

    End Sub
End Class
