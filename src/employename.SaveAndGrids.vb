' Enters and reloads employee records in an OleDb database. The save handler writes one employname
' row from the form's fields, then the education, account, deduction and salary grids into their
' own tables. Selecting an id in cmbregid reads all five tables back into the same controls.
' Button3_Click and Button1_Click stage education and account rows in their grids with a leading
' "Edit" cell and the id current at that moment, so saving reads those grids from cell 1. All
' handlers share the cmd and reader fields and the connection cnt, which must already be open
' because nothing here opens it.
Imports System.Data.OleDb
Partial Public Class employename
    Inherits System.Windows.Forms.Form

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Saving is blocked whenever the full name is empty, whether or not a company is
        ' chosen.
        If (txtfullname.Text = "") Then
            MsgBox("<------------- PLS FILL NAME ------------------- >")
        Else
            ' The confirmation box is shown before anything is written; only Yes continues, and No
            ' leaves every field and grid as it is.
            If MsgBox("S U C C E S S - E N T R Y", vbYesNo + vbInformation) = vbYes Then

                Try

                    ' OleDb binds parameters by position, not by the "?" name, so the 33
                    ' AddWithValue calls below must follow the table's column order. The load
                    ' handler reads the same columns back as reader(1) to reader(32), with the id
                    ' at 0, so both lists must change together.
                    cmd = New OleDbCommand("insert into employname values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                    cmd.Parameters.AddWithValue("?", cmbregid.Text)
                    ' The applied-on date is stored as fixed dd-MMM-yyyy text. The other pickers
                    ' below pass their displayed Text, so their stored format follows each
                    ' picker's own setting.
                    cmd.Parameters.AddWithValue("?", DateTimePicker1appliedon.Value.ToString("dd-MMM-yyyy"))
                    cmd.Parameters.AddWithValue("?", cmbprimarypost.Text)
                    cmd.Parameters.AddWithValue("?", cmbsecondrypost.Text)
                    cmd.Parameters.AddWithValue("?", txtfullname.Text)
                    cmd.Parameters.AddWithValue("?", txtfathername.Text)
                    cmd.Parameters.AddWithValue("?", txtplaceofbirth.Text)
                    cmd.Parameters.AddWithValue("?", txtpassport.Text)
                    cmd.Parameters.AddWithValue("?", txtplaceofissue.Text)
                    cmd.Parameters.AddWithValue("?", DateTimePicker7dateofbirth.Text)
                    cmd.Parameters.AddWithValue("?", txtaddress1.Text)
                    cmd.Parameters.AddWithValue("?", txtcity.Text)
                    cmd.Parameters.AddWithValue("?", txtpcode.Text)
                    cmd.Parameters.AddWithValue("?", txtmob1.Text)
                    cmd.Parameters.AddWithValue("?", txtmob2.Text)
                    cmd.Parameters.AddWithValue("?", txtemail.Text)
                    cmd.Parameters.AddWithValue("?", DateTimePicker5j.Text)
                    cmd.Parameters.AddWithValue("?", DateTimePicker6exp.Text)
                    cmd.Parameters.AddWithValue("?", cmbsex.Text)
                    cmd.Parameters.AddWithValue("?", cmbofday.Text)
                    cmd.Parameters.AddWithValue("?", cmbfullh.Text)
                    cmd.Parameters.AddWithValue("?", cmbovertimeyn.Text)
                    cmd.Parameters.AddWithValue("?", txtexperiencehis.Text)
                    cmd.Parameters.AddWithValue("?", cmbcompanyid.Text)
                    cmd.Parameters.AddWithValue("?", cmbdepartmentid.Text)
                    cmd.Parameters.AddWithValue("?", cmbdesignationid.Text)
                    cmd.Parameters.AddWithValue("?", cmbbranchname.Text)
                    cmd.Parameters.AddWithValue("?", txtuserid.Text)
                    cmd.Parameters.AddWithValue("?", txtswipecard.Text)
                    cmd.Parameters.AddWithValue("?", txtbesicsalary.Text)
                    cmd.Parameters.AddWithValue("?", cmbshifttype.Text)
                    cmd.Parameters.AddWithValue("?", txtleaveallowno.Text)
                    cmd.Parameters.AddWithValue("?", txtremarkstiming.Text)
                    cmd.ExecuteNonQuery()
                    ' This reset runs only when the insert succeeded. A failed employee insert ends
                    ' the save before the education, account, deduction and salary inserts.
                    cmbprimarypost.Text = "NO ANY"
                    cmbsecondrypost.Text = "NO ANY"
                    txtfullname.Text = "NO ANY"
                    txtfathername.Text = "NO ANY"
                    txtplaceofbirth.Text = "NO ANY"
                    txtpassport.Text = "NO ANY"
                    txtplaceofissue.Text = "NO ANY"
                    txtaddress1.Text = "NO ANY"
                    txtcity.Text = "NO ANY"
                    txtpcode.Text = "NO ANY"
                    txtmob1.Text = "NO ANY"
                    txtmob2.Text = "NO ANY"
                    txtemail.Text = "NO ANY"
                    cmbsex.Text = "NO ANY"
                    cmbofday.Text = "NO ANY"
                    cmbfullh.Text = "NO ANY"
                    cmbovertimeyn.Text = "NO ANY"
                    txtexperiencehis.Text = "NO ANY"
                    txtremarkstiming.Text = "NO ANY"
                    ' Option Strict is off here, so the integer 0 is converted to the text "0".
                    ' cmbregid, the dates, basic salary, shift type and leave count are not reset,
                    ' so the id is still there for the grid inserts below.
                    cmbcompanyid.Text = 0
                    cmbdepartmentid.Text = 0
                    cmbdesignationid.Text = 0
                    cmbbranchname.Text = 0
                    txtuserid.Text = "0000"
                    txtswipecard.Text = "0000"

                Catch ex As Exception
                    MsgBox(ex.Message)
                    ' Exit Sub ends the whole save, so none of the grids are written and their
                    ' rows stay for the next attempt.
                    Exit Sub
                End Try


                '-----------EDUCATION----------------

                Dim eduWritten As Integer = 0
                Try
                    Dim sub1 As Integer
                    For sub1 = 0 To DataGridView2edu.Rows.Count - 1
                        cmd = New OleDbCommand("insert into employeducation values(?,?,?,?,?)", cnt)
                        ' Cell 0 holds the "Edit" label, so data starts at cell 1. Concatenating
                        ' with "" turns an empty cell into an empty string. Cell 5 holds the id
                        ' captured when the row was added and is passed as it is.
                        cmd.Parameters.AddWithValue("?", "" & DataGridView2edu.Rows(sub1).Cells(1).Value)
                        cmd.Parameters.AddWithValue("?", "" & DataGridView2edu.Rows(sub1).Cells(2).Value)
                        cmd.Parameters.AddWithValue("?", "" & DataGridView2edu.Rows(sub1).Cells(3).Value)
                        cmd.Parameters.AddWithValue("?", "" & DataGridView2edu.Rows(sub1).Cells(4).Value)
                        cmd.Parameters.AddWithValue("?", DataGridView2edu.Rows(sub1).Cells(5).Value)
                        cmd.ExecuteNonQuery()
                        ' eduWritten counts the rows already written. For example, a failure on
                        ' the third row (sub1 = 2) leaves it at 2, and the catch then removes the
                        ' top two rows.
                        eduWritten = sub1 + 1
                    Next
                    ' The grid is cleared only if every row was written. After a failure the rows
                    ' already written are removed, so saving again inserts only the rest.
                    DataGridView2edu.Rows.Clear()
                Catch ex As Exception
                    For i As Integer = 1 To eduWritten
                        DataGridView2edu.Rows.RemoveAt(0)
                    Next
                    MsgBox(ex.Message)
                End Try

                '-------------------------------A/C-------------------------------------

                Try
                    Dim sub1 As Integer
                    For sub1 = 0 To DataGridView1acdetail.Rows.Count - 1
                        cmd = New OleDbCommand("insert into employacdetails values(?,?,?,?)", cnt)
                        ' This uses the same layout as the education grid: cell 0 is the "Edit"
                        ' label and cell 4 is the id stored with the row. The grid is cleared only
                        ' after every row is written; after a failure all rows stay in it.
                        cmd.Parameters.AddWithValue("?", "" & DataGridView1acdetail.Rows(sub1).Cells(1).Value)
                        cmd.Parameters.AddWithValue("?", "" & DataGridView1acdetail.Rows(sub1).Cells(2).Value)
                        cmd.Parameters.AddWithValue("?", "" & DataGridView1acdetail.Rows(sub1).Cells(3).Value)
                        cmd.Parameters.AddWithValue("?", DataGridView1acdetail.Rows(sub1).Cells(4).Value)
                        cmd.ExecuteNonQuery()
                    Next
                    DataGridView1acdetail.Rows.Clear()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

                Try
                    Dim sub1 As Integer
                    For sub1 = 0 To DataGridView1deducation.Rows.Count - 1
                        cmd = New OleDbCommand("insert into employdeductionmaster values(?,?,?)", cnt)
                        cmd.Parameters.AddWithValue("?", "" & DataGridView1deducation.Rows(sub1).Cells(0).Value)
                        cmd.Parameters.AddWithValue("?", DataGridView1deducation.Rows(sub1).Cells(1).Value)
                        ' Deduction and salary rows take the id from cmbregid at save time, not
                        ' from the row. The reset above leaves cmbregid untouched so that these
                        ' rows get the employee's id.
                        cmd.Parameters.AddWithValue("?", cmbregid.Text)
                        cmd.ExecuteNonQuery()
                    Next
                    DataGridView1deducation.Rows.Clear()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

                Try
                    Dim sub1 As Integer
                    For sub1 = 0 To DataGridView2salaryhead.Rows.Count - 1
                        cmd = New OleDbCommand("insert into employsalarymaster values(?,?,?)", cnt)
                        cmd.Parameters.AddWithValue("?", "" & DataGridView2salaryhead.Rows(sub1).Cells(0).Value)
                        cmd.Parameters.AddWithValue("?", DataGridView2salaryhead.Rows(sub1).Cells(1).Value)
                        cmd.Parameters.AddWithValue("?", cmbregid.Text)
                        cmd.ExecuteNonQuery()
                    Next
                    DataGridView2salaryhead.Rows.Clear()
                    ' With Option Strict off, + between a numeric string and a Double adds
                    ' numerically, so an id of "41" becomes 42, while non-numeric text throws and
                    ' is reported by the catch. This runs only when every salary row was written;
                    ' failures in the earlier grid blocks do not stop it.
                    cmbregid.Text = cmbregid.Text + Val(1)
                    DateTimePicker1appliedon.Select()

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

            End If
        End If
    End Sub

    ''' <summary>
    ''' Picking an id switches the form to edit mode and reloads that employee in five steps. Each
    ''' step has its own Try, so a failure in one still lets the later tables load.
    ''' </summary>
    Private Sub cmbregid_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbregid.SelectedIndexChanged
        btnSave.Hide()
        btnEdit.Show()
        btnDelete.Show()
        DataGridView1deducation.Rows.Clear()
        DataGridView2salaryhead.Rows.Clear()

        Try
            cmd = New OleDbCommand("select * from employname  where empolynameid=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbregid.Text)
            reader = cmd.ExecuteReader

            While reader.Read

                ' The ordinals follow the insert order in btnSave_Click. If a column can't be
                ' converted to text, such as a database null, the exception stops the copy at that
                ' field and leaves the earlier fields filled.
                DateTimePicker1appliedon.Text = reader(1)
                cmbprimarypost.Text = reader(2)
                cmbsecondrypost.Text = reader(3)
                txtfullname.Text = reader(4)
                txtfathername.Text = reader(5)
                txtplaceofbirth.Text = reader(6)
                txtpassport.Text = reader(7)
                txtplaceofissue.Text = reader(8)
                DateTimePicker7dateofbirth.Text = reader(9)
                txtaddress1.Text = reader(10)
                txtcity.Text = reader(11)
                txtpcode.Text = reader(12)
                txtmob1.Text = reader(13)
                txtmob2.Text = reader(14)
                txtemail.Text = reader(15)
                DateTimePicker5j.Text = reader(16)
                DateTimePicker6exp.Text = reader(17)
                cmbsex.Text = reader(18)
                cmbofday.Text = reader(19)
                cmbfullh.Text = reader(20)
                cmbovertimeyn.Text = reader(21)
                txtexperiencehis.Text = reader(22)
                cmbcompanyid.Text = reader(23)
                cmbdepartmentid.Text = reader(24)
                cmbdesignationid.Text = reader(25)
                cmbbranchname.Text = reader(26)
                txtuserid.Text = reader(27)
                txtswipecard.Text = reader(28)
                txtbesicsalary.Text = reader(29)
                cmbshifttype.Text = reader(30)
                txtleaveallowno.Text = reader(31)
                txtremarkstiming.Text = reader(32)

            End While


            reader.Close()

        Catch ex As Exception
            ' The reader is closed here so the next block can reuse the shared reader field on the
            ' same connection, because an OleDb connection allows one open reader at a time.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try

        Try

            ' Each load clears its grid first, so rows from the previously selected id never mix
            ' with the new ones. Deduction rows keep all three columns, the stored id included.
            DataGridView1deducation.Rows.Clear()
            cmd = New OleDbCommand("select * from employdeductionmaster where regid=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbregid.Text)
            reader = cmd.ExecuteReader

            While reader.Read

                DataGridView1deducation.Rows.Add(reader(0), reader(1), reader(2))

            End While


            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            DataGridView2salaryhead.Rows.Clear()
            cmd = New OleDbCommand("select * from employsalarymaster where regid=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbregid.Text)
            reader = cmd.ExecuteReader

            While reader.Read

                DataGridView2salaryhead.Rows.Add(reader(0), reader(1), reader(2))

            End While


            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            DataGridView1acdetail.Rows.Clear()
            cmd = New OleDbCommand("select * from employacdetails where regid=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbregid.Text)
            reader = cmd.ExecuteReader

            While reader.Read

                ' The leading "Edit" cell matches rows added by Button1_Click, so btnSave_Click
                ' reads loaded rows and newly added rows from the same cells.
                DataGridView1acdetail.Rows.Add("Edit", reader(0), reader(1), reader(2), reader(3))

            End While


            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            DataGridView2edu.Rows.Clear()
            cmd = New OleDbCommand("select * from employeducation where regid=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbregid.Text)
            reader = cmd.ExecuteReader

            While reader.Read

                ' These loaded rows get the same "Edit"-first layout as rows added by
                ' Button3_Click, and the stored id lands in cell 5, where the save handler reads
                ' it.
                DataGridView2edu.Rows.Add("Edit", reader(0), reader(1), reader(2), reader(3), reader(4))

            End While


            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Each new row stores the current cmbregid text in its last cell, so a row added before
        ' the id changes is saved under the earlier id. The degree box is not cleared, so its text
        ' stays for the next row.
        DataGridView2edu.Rows.Add("Edit", txtuniversity.Text, txtdgree.Text, txtdivision.Text, txtyear.Text, cmbregid.Text)
        txtuniversity.Text = ""
        txtdivision.Text = ""
        txtyear.Text = ""
        txtuniversity.Select()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Account rows follow the same layout: "Edit", then name, number and other, then the id at
        ' the time the row was added.
        DataGridView1acdetail.Rows.Add("Edit", txtacname.Text, txtacno.Text, txtother.Text, cmbregid.Text)
        txtacname.Text = ""
        txtacno.Text = ""
        txtother.Text = ""
        txtacname.Select()
    End Sub

End Class
