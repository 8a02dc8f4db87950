' Saves and removes one employee record, keyed by the id in cmbregid, across the employname table
' and its child tables for salary heads, deductions, education and bank accounts. Edit first
' deletes the salary, deduction and education rows and rewrites the employname row. It then
' rebuilds those child tables from the form's grids, while account rows are updated or inserted
' one by one. Delete removes the child rows before the employname row and then blanks the form.
' Every handler builds a new command in the form-level cmd on the connection cnt, so cnt must be
' open before any of them runs.
Imports System.Data.OleDb
Partial Public Class employename
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the form back in five stages, each in its own Try: clear and update the main row,
    ''' education, accounts, deductions, and salary heads.
    ''' </summary>
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        ' The update is blocked whenever the full name is empty, whether or not a company is
        ' chosen.
        If txtfullname.Text = "" Then
            MsgBox("<------------- PLS FILL NAME ------------------- >")
            Exit Sub
        End If
        ' The Yes/No answer gates every database write below; answering No returns without
        ' touching any table.
        If MsgBox("S U C C E S S - U P D A T E", vbInformation + vbYesNo) = vbYes Then
            ' Each Try block here and below catches on its own, so an exception shows its message
            ' and the next block still runs.
            Try
                ' Salary, deduction and education rows for this id are cleared first so the grid
                ' loops below can insert the current set in full. Account rows are not cleared
                ' here; they are updated or inserted row by row instead.
                cmd = New OleDbCommand("delete from employsalarymaster where regid= ? ", cnt)
                cmd.Parameters.AddWithValue("@regid", cmbregid.Text)
                Dim a As Int32 = cmd.ExecuteNonQuery()

                cmd = New OleDbCommand("delete from employdeductionmaster where regid= ? ", cnt)
                cmd.Parameters.AddWithValue("@regid", cmbregid.Text)
                Dim k As Int32 = cmd.ExecuteNonQuery()

                cmd = New OleDbCommand("delete from employeducation where regid= ? ", cnt)
                cmd.Parameters.AddWithValue("@regid", cmbregid.Text)
                Dim g As Int32 = cmd.ExecuteNonQuery()


                ' OleDb binds each ? by position and ignores parameter names, so the 34
                ' AddWithValue calls must stay in this exact column order. The 34th, named @regid,
                ' fills the where clause.
                cmd = New OleDbCommand("update employname set empolynameid=?,applieddate=?,primerpost=?,secondypost=?,fullname=?,fathername=?,placeofbirth=?,passport=?,placeofissue=?,dateofbirth=?,address1=?,cityname=?,pincode=?,mob1=?,mob2=?,email=?,dateofjo=?,dateofexp=?,SEX=?,ofday=?,fullhelf=?,overtime=?,exphis=?,companyid=?,depid=?,desid=?,categoryid=?,userid=?,swipecard=?,basicsalary=?,shifttype=?,leaveallwono=?,remarkstiming=? where empolynameid=?", cnt)
                cmd.Parameters.AddWithValue("@empolynameid", cmbregid.Text)
                ' The applied date is sent as fixed dd-MMM-yyyy text, while the other dates below
                ' use each picker's displayed Text, so their format follows the picker's own
                ' settings.
                cmd.Parameters.AddWithValue("@applieddate", DateTimePicker1appliedon.Value.ToString("dd-MMM-yyyy"))
                cmd.Parameters.AddWithValue("@primerpost", cmbprimarypost.Text)
                cmd.Parameters.AddWithValue("@secondypost", cmbsecondrypost.Text)
                cmd.Parameters.AddWithValue("@fullname", txtfullname.Text)
                cmd.Parameters.AddWithValue("@fathername", txtfathername.Text)
                cmd.Parameters.AddWithValue("@placeofbirth", txtplaceofbirth.Text)
                cmd.Parameters.AddWithValue("@passport", txtpassport.Text)
                cmd.Parameters.AddWithValue("@placeofissue", txtplaceofissue.Text)
                cmd.Parameters.AddWithValue("@dateofbirth", DateTimePicker7dateofbirth.Text)
                cmd.Parameters.AddWithValue("@address1", txtaddress1.Text)
                cmd.Parameters.AddWithValue("@cityname", txtcity.Text)
                cmd.Parameters.AddWithValue("@pincode", txtpcode.Text)
                cmd.Parameters.AddWithValue("@mob1", txtmob1.Text)
                cmd.Parameters.AddWithValue("@mob2", txtmob2.Text)
                cmd.Parameters.AddWithValue("@email", txtemail.Text)
                cmd.Parameters.AddWithValue("@dateofjo", DateTimePicker5j.Text)
                cmd.Parameters.AddWithValue("@dateofexp", DateTimePicker6exp.Text)
                cmd.Parameters.AddWithValue("@SEX", cmbsex.Text)
                cmd.Parameters.AddWithValue("@ofday", cmbofday.Text)
                cmd.Parameters.AddWithValue("@fullhelf", cmbfullh.Text)
                cmd.Parameters.AddWithValue("@overtime", cmbovertimeyn.Text)
                cmd.Parameters.AddWithValue("@exphis", txtexperiencehis.Text)
                cmd.Parameters.AddWithValue("@companyid", cmbcompanyid.Text)
                cmd.Parameters.AddWithValue("@depid", cmbdepartmentid.Text)
                cmd.Parameters.AddWithValue("@desid", cmbdesignationid.Text)
                ' The branch combo's text is what fills the categoryid column.
                cmd.Parameters.AddWithValue("@categoryid", cmbbranchname.Text)
                cmd.Parameters.AddWithValue("@userid", txtuserid.Text)
                cmd.Parameters.AddWithValue("@swipecard", txtswipecard.Text)
                cmd.Parameters.AddWithValue("@basicsalary", txtbesicsalary.Text)
                cmd.Parameters.AddWithValue("@shifttype", cmbshifttype.Text)
                cmd.Parameters.AddWithValue("@leaveallwono", txtleaveallowno.Text)
                cmd.Parameters.AddWithValue("@remarkstiming", txtremarkstiming.Text)
                cmd.Parameters.AddWithValue("@regid", cmbregid.Text)
                Dim x As Int32 = cmd.ExecuteNonQuery()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            ' Rebuilds education rows from the grid. Cells 1 to 4 hold the details, and the id
            ' comes from cell 5 of each row rather than from cmbregid. Convert.ToString turns an
            ' empty cell into an empty string instead of failing.
            Try
                Dim i As Integer
                For i = 0 To DataGridView2edu.Rows.Count - 1
                    cmd = New OleDbCommand("insert into employeducation values(?,?,?,?,?)", cnt)
                    cmd.Parameters.AddWithValue("@university", Convert.ToString(DataGridView2edu.Rows(i).Cells(1).Value))
                    cmd.Parameters.AddWithValue("@degree", Convert.ToString(DataGridView2edu.Rows(i).Cells(2).Value))
                    cmd.Parameters.AddWithValue("@division", Convert.ToString(DataGridView2edu.Rows(i).Cells(3).Value))
                    cmd.Parameters.AddWithValue("@year", Convert.ToString(DataGridView2edu.Rows(i).Cells(4).Value))
                    cmd.Parameters.AddWithValue("@regid", Convert.ToString(DataGridView2edu.Rows(i).Cells(5).Value))
                    Dim a As Int32 = cmd.ExecuteNonQuery()
                Next
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            Try
                Dim J As Integer
                For J = 0 To DataGridView1acdetail.Rows.Count - 1
                    ' For each account row, a lookup by id and account name decides between
                    ' updating the existing row and inserting a new one.
                    cmd = New OleDbCommand("select * from employacdetails where regid=? and employaccname=?", cnt)
                    cmd.Parameters.AddWithValue("@regid", cmbregid.Text)
                    cmd.Parameters.AddWithValue("@employaccname", Convert.ToString(DataGridView1acdetail.Rows(J).Cells(1).Value))
                    reader = cmd.ExecuteReader
                    ' The reader is closed in each branch before the update or insert runs, so
                    ' that command does not execute on the shared connection while the reader is
                    ' still open.
                    If reader.HasRows Then
                        reader.Close()
                        ' The match was on account name, so setting employaccname to the same
                        ' value leaves it unchanged; in effect only the account number and the
                        ' other field change. The fifth parameter fills the name in the where
                        ' clause.
                        cmd = New OleDbCommand("update employacdetails set employaccname=?,employacno=?,employother=? where regid=? and employaccname=?", cnt)
                        cmd.Parameters.AddWithValue("@employaccname", Convert.ToString(DataGridView1acdetail.Rows(J).Cells(1).Value))
                        cmd.Parameters.AddWithValue("@employacno", Convert.ToString(DataGridView1acdetail.Rows(J).Cells(2).Value))
                        cmd.Parameters.AddWithValue("@employother", Convert.ToString(DataGridView1acdetail.Rows(J).Cells(3).Value))
                        cmd.Parameters.AddWithValue("@regid", cmbregid.Text)
                        cmd.Parameters.AddWithValue("@oldaccname", Convert.ToString(DataGridView1acdetail.Rows(J).Cells(1).Value))
                        Dim d As Int32 = cmd.ExecuteNonQuery()
                    Else
                        reader.Close()
                        ' The insert supplies four values in table column order, with the id taken
                        ' from cell 4 of the row.
                        cmd = New OleDbCommand("insert into employacdetails values(?,?,?,?)", cnt)
                        cmd.Parameters.AddWithValue("@employaccname", Convert.ToString(DataGridView1acdetail.Rows(J).Cells(1).Value))
                        cmd.Parameters.AddWithValue("@employacno", Convert.ToString(DataGridView1acdetail.Rows(J).Cells(2).Value))
                        cmd.Parameters.AddWithValue("@employother", Convert.ToString(DataGridView1acdetail.Rows(J).Cells(3).Value))
                        cmd.Parameters.AddWithValue("@regid", Convert.ToString(DataGridView1acdetail.Rows(J).Cells(4).Value))
                        Dim d As Int32 = cmd.ExecuteNonQuery()
                    End If
                    ' By this point either branch has already closed the reader, so this call has
                    ' no further effect.
                    reader.Close()
                Next
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            ' Deductions, and salary heads below, are re-inserted from cells 0 and 1 of their
            ' grids, each tagged with the id in cmbregid.
            Try
                Dim I As Integer
                For I = 0 To DataGridView1deducation.Rows.Count - 1
                    cmd = New OleDbCommand("insert into employdeductionmaster values(?,?,?)", cnt)
                    cmd.Parameters.AddWithValue("@head", Convert.ToString(DataGridView1deducation.Rows(I).Cells(0).Value))
                    cmd.Parameters.AddWithValue("@amount", Convert.ToString(DataGridView1deducation.Rows(I).Cells(1).Value))
                    cmd.Parameters.AddWithValue("@regid", cmbregid.Text)
                    Dim a As Int32 = cmd.ExecuteNonQuery()
                Next
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            Try
                Dim I As Integer
                For I = 0 To DataGridView2salaryhead.Rows.Count - 1
                    cmd = New OleDbCommand("insert into employsalarymaster values(?,?,?)", cnt)
                    cmd.Parameters.AddWithValue("@head", Convert.ToString(DataGridView2salaryhead.Rows(I).Cells(0).Value))
                    cmd.Parameters.AddWithValue("@amount", Convert.ToString(DataGridView2salaryhead.Rows(I).Cells(1).Value))
                    cmd.Parameters.AddWithValue("@regid", cmbregid.Text)
                    Dim a As Int32 = cmd.ExecuteNonQuery()
                Next
                ' Focus returns to the applied-date picker only when the salary loop finishes
                ' without an exception.
                DateTimePicker1appliedon.Select()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' Unlike Edit, no Try guards these commands. A failing command stops the handler, so the
        ' later deletes and the form reset do not run.
        If MsgBox("S U C C E S S - D E L E T E", vbInformation + vbYesNo) = vbYes Then
            ' Child tables are emptied for this id before the employname row itself is removed.
            cmd = New OleDbCommand("delete from employsalarymaster where regid= ? ", cnt)
            cmd.Parameters.AddWithValue("@regid", cmbregid.Text)
            Dim a As Int32 = cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("delete from employdeductionmaster where regid= ? ", cnt)
            cmd.Parameters.AddWithValue("@regid", cmbregid.Text)
            Dim k As Int32 = cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("delete from employacdetails where regid= ? ", cnt)
            cmd.Parameters.AddWithValue("@regid", cmbregid.Text)
            Dim l As Int32 = cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("delete from employeducation where regid= ? ", cnt)
            cmd.Parameters.AddWithValue("@regid", cmbregid.Text)
            Dim g As Int32 = cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("delete from employname where empolynameid= ? ", cnt)
            cmd.Parameters.AddWithValue("@regid", cmbregid.Text)
            Dim r As Int32 = cmd.ExecuteNonQuery()

            cmbprimarypost.Text = ""
            cmbsecondrypost.Text = ""
            txtfullname.Text = ""
            txtfathername.Text = ""
            txtplaceofbirth.Text = ""
            txtpassport.Text = ""
            txtplaceofissue.Text = ""
            txtaddress1.Text = ""
            txtcity.Text = ""
            txtpcode.Text = ""
            txtmob1.Text = ""
            txtmob2.Text = ""
            txtemail.Text = ""
            cmbsex.Text = ""
            cmbofday.Text = ""
            cmbfullh.Text = ""
            cmbovertimeyn.Text = ""
            txtexperiencehis.Text = ""
            ' Assigning 0 to Text stores the string "0" through implicit conversion.
            cmbcompanyid.Text = 0
            cmbdepartmentid.Text = 0
            cmbdesignationid.Text = 0
            cmbbranchname.Text = 0
            ' The user id and swipe card boxes are reset to the text "0000", not to empty.
            txtuserid.Text = "0000"
            txtswipecard.Text = "0000"
            ' The id text is converted to a number, reduced by one and written back, so an id of
            ' 12 becomes 11. Text that is not numeric makes this conversion throw.
            cmbregid.Text = cmbregid.Text - 1
            ' Clearing the grids empties only the form; the matching database rows were already
            ' deleted above.
            DataGridView2edu.Rows.Clear()
            DataGridView1acdetail.Rows.Clear()
            DataGridView2salaryhead.Rows.Clear()
            DataGridView1deducation.Rows.Clear()

        End If
    End Sub
    ''' <summary>
    ''' Empty, so content clicks in the education grid do nothing; a row is moved back into the
    ''' entry boxes on double-click instead.
    ''' </summary>
    Private Sub DataGridView2edu_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2edu.CellContentClick

    End Sub

    Private Sub DataGridView2edu_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2edu.CellDoubleClick
        ' Runs only when the first cell of the current row is selected. It copies cells 1 to 4
        ' back into the entry boxes and drops the row from the grid. The database row stays until
        ' Edit deletes and rebuilds the education rows.
        If DataGridView2edu.CurrentRow.Cells(0).Selected = True Then
            Me.txtuniversity.Text = DataGridView2edu.CurrentRow.Cells(1).Value
            Me.txtdgree.Text = DataGridView2edu.CurrentRow.Cells(2).Value
            Me.txtdivision.Text = DataGridView2edu.CurrentRow.Cells(3).Value
            Me.txtyear.Text = DataGridView2edu.CurrentRow.Cells(4).Value
            DataGridView2edu.Rows.Remove(DataGridView2edu.CurrentRow)
        End If
    End Sub

    Private Sub DataGridView1acdetail_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1acdetail.CellContentClick

    End Sub
    Private Sub DataGridView1acdetail_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1acdetail.CellDoubleClick
        ' Unlike the education grid, this deletes the account from the database at once, matching
        ' the id in cmbregid and the account name in cell 1. It then moves the values into the
        ' boxes and removes the grid row.
        If DataGridView1acdetail.CurrentRow.Cells(0).Selected = True Then
            cmd = New OleDbCommand("delete from employacdetails where regid= ? and employaccname=?", cnt)
            cmd.Parameters.AddWithValue("@regid", cmbregid.Text)
            cmd.Parameters.AddWithValue("@employaccname", Convert.ToString(DataGridView1acdetail.CurrentRow.Cells(1).Value))
            Dim r As Int32 = cmd.ExecuteNonQuery()
            Me.txtacname.Text = DataGridView1acdetail.CurrentRow.Cells(1).Value
            Me.txtacno.Text = DataGridView1acdetail.CurrentRow.Cells(2).Value
            Me.txtother.Text = DataGridView1acdetail.CurrentRow.Cells(3).Value
            DataGridView1acdetail.Rows.Remove(DataGridView1acdetail.CurrentRow)
        End If
    End Sub


    ''' <summary>
    ''' This handler and the ones after it have empty bodies, so these key, value-change and click
    ''' events change nothing.
    ''' </summary>
    Private Sub DateTimePicker1appliedon_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1appliedon.KeyDown

    End Sub

    Private Sub DateTimePicker1appliedon_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1appliedon.ValueChanged

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

    End Sub

    Private Sub txtacno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtacno.KeyDown

    End Sub

    Private Sub txtacno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtacno.TextChanged

    End Sub

    Private Sub cmbsecondrypost_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbsecondrypost.KeyDown

    End Sub

    Private Sub cmbsecondrypost_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbsecondrypost.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Empty, so typing a salary triggers nothing; its text is read only when Edit sends it as the
    ''' basicsalary parameter.
    ''' </summary>
    Private Sub txtbesicsalary_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbesicsalary.TextChanged
    End Sub
End Class
