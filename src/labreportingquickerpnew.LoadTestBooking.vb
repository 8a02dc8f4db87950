' Reloads the test-booking screen for one sample entry by querying the sampleentry, sampledetails,
' testnameerp and testgroupname tables through the shared connection object and filling the
' booking, confirmed-test, result and selected-test grids. All queries reuse connection.cmd and
' connection.reader in turn, so each reader is closed before the next command is built. Result
' rows are then coloured and numbered, and selected tests are enriched with their group details.
Imports System.Data.OleDb
Imports Microsoft.Office.Interop.Excel
Partial Public Class labreportingquickerpnew
    Inherits System.Windows.Forms.Form

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        chkautocalculation.Checked = True
        Button1.Hide()
        Button5.Show()
        DataGridView1testbooking.Show()

        DataGridView1testbooking.Rows.Clear()

        ' Both patient name and idno must match, and the positional ? parameters are bound in that
        ' order.
        connection.cmd = New OleDbCommand("select s.idno,s.receivedate,s.reportdate,s.paitentname,s.ageday,s.ageyeear,s.geneder,s.phone1,s.nic,s.add1,s.selectdoctor,s.person,s.totalamt,s.disper,s.disamt+s.drdiscountamt,s.netamt,s.paidamt,s.dueamt,s.manualregno,s.patientregno,s.cashpay,s.otherpay,s.otherpaytype,s.drdiscountper,s.drdiscountamt from sampleentry s where s.paitentname=? and s.idno=?", connection.cnt)
        connection.cmd.Parameters.AddWithValue("?", txtpatientname.Text)
        connection.cmd.Parameters.AddWithValue("?", cmbsampleentryno.Text)
        connection.reader = connection.cmd.ExecuteReader

        Do While connection.reader.Read = True

            ' The grid takes idno, then patientregno, then columns 1 to 11; prefixing the dates
            ' with "" turns a DBNull into an empty string.
            DataGridView1testbooking.Rows.Add(connection.reader(0), connection.reader(19), "" & connection.reader(1), "" & connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7), connection.reader(8), connection.reader(9), connection.reader(10), connection.reader(11))
        Loop
        connection.reader.Close()
        DataGridView1result.Rows.Clear()

        DataGridView1confirmtest.Rows.Clear()
        DataGridView2selectedtest.Rows.Clear()
        DataGridView2selectedtest.Hide()
        ' The booking grid is filled and then hidden, yet its CurrentRow is read further down, so
        ' with no matching row that lookup fails and its message box is shown.
        DataGridView1testbooking.Hide()


        Try
            DataGridView1confirmtest.Rows.Clear()
            ' Both ends of the range come from the same picker value, so only tests entered on
            ' that one day match. The date is written into the SQL as an Access #MM-dd-yyyy#
            ' literal, while regno is bound as a parameter.
            connection.cmd = New OleDbCommand("select testname,entrydate,testcode from sampledetails where regno=? and entrydate between #" & datetimepicker1estbooking.Value.ToString("MM-dd-yyyy") & "# and #" & datetimepicker1estbooking.Value.ToString("MM-dd-yyyy") & "#", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", cmbregno.Text)
            connection.reader = connection.cmd.ExecuteReader
            Do While connection.reader.Read = True
                DataGridView1confirmtest.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), "Del")
            Loop
            connection.reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try
            DataGridView1result.Rows.Clear()
            ' newaddtest refills the result grid, and the loop below styles and numbers whatever
            ' rows it produced.
            newaddtest()
            Dim i1 As Integer
            For i1 = 0 To DataGridView1result.Rows.Count - 1
                ' VB's And binds tighter than Or, so the test reads cell1 = "+" Or (cell1 = "0"
                ' And cell2 = "-"). A row with "+" and "5" turns green and locked, while "0" with
                ' "5" stays white and editable.
                If DataGridView1result.Rows(i1).Cells(1).Value = "+" Or DataGridView1result.Rows(i1).Cells(1).Value = "0" And DataGridView1result.Rows(i1).Cells(2).Value = "-" Then
                    DataGridView1result.Rows(i1).DefaultCellStyle.BackColor = Color.Green
                    DataGridView1result.Rows(i1).DefaultCellStyle.ForeColor = Color.White
                    DataGridView1result.Rows(i1).Cells(2).ReadOnly = True
                Else
                    DataGridView1result.Rows(i1).DefaultCellStyle.BackColor = Color.White
                    DataGridView1result.Rows(i1).DefaultCellStyle.ForeColor = Color.Black
                    DataGridView1result.Rows(i1).Cells(2).ReadOnly = False
                End If
                ' Column 9 gets a 1-based serial, so the third row shows 3.
                DataGridView1result.Rows(i1).Cells(9).Value = i1 + 1
            Next

            Dim i As Integer
            For i = 0 To DataGridView1result.Rows.Count - 1

                ' This runs one lookup per result row, keyed on the group name in column 17. If
                ' several records match, the last one wins, and with no match column 18 keeps its
                ' old value.
                connection.cmd = New OleDbCommand("select printfomatename from testgroupname where groupname=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1result.Rows(i).Cells(17).Value)
                connection.reader = connection.cmd.ExecuteReader
                Do While connection.reader.Read = True
                    DataGridView1result.Rows(i).Cells(18).Value = connection.reader(0)
                Loop
                connection.reader.Close()

            Next


            Try
                DataGridView2selectedtest.Rows.Clear()
                connection.cmd = New OleDbCommand("select regno,idno,testcode,testname from sampledetails where idno=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", DataGridView1testbooking.CurrentRow.Cells(0).Value)
                connection.reader = connection.cmd.ExecuteReader

                Do While connection.reader.Read = True
                    DataGridView2selectedtest.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3))
                Loop
                connection.reader.Close()

                For ij1 As Integer = 0 To DataGridView2selectedtest.Rows.Count - 1
                    ' Each selected test's name in column 3 is matched as a group name. On a
                    ' match, column 2 is overwritten with the group id, columns 4 and 5 get the
                    ' title and group name, and column 6 is set to 1, while unmatched rows stay as
                    ' loaded.
                    connection.cmd = New OleDbCommand("select tg.id,t.testgroupname,tg.titlename,tg.groupname from testnameerp t,testgroupname tg where tg.groupname=t.testgroupname and tg.groupname=?", connection.cnt)
                    connection.cmd.Parameters.AddWithValue("?", "" & DataGridView2selectedtest.Rows(ij1).Cells(3).Value)
                    connection.reader = connection.cmd.ExecuteReader
                    Do While connection.reader.Read = True
                        DataGridView2selectedtest.Rows(ij1).Cells(2).Value = connection.reader(0)
                        DataGridView2selectedtest.Rows(ij1).Cells(4).Value = connection.reader(2)
                        DataGridView2selectedtest.Rows(ij1).Cells(5).Value = connection.reader(3)
                        DataGridView2selectedtest.Rows(ij1).Cells(6).Value = 1
                    Loop
                    connection.reader.Close()
                Next
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try


            ' Selecting the grid gives keyboard focus to the result grid once loading ends.
            DataGridView1result.Select()
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try


    End Sub

End Class
