' Runs a Whole Abdomen report screen over an OleDb table of numbered ultrasound reports, using
' patient details read from and written back to the newultrasound form. Loading proposes the next
' free serial number and lists existing Whole Abdomen serials. Picking a listed serial loads that
' row and switches the screen from save mode to update/delete mode. Save and update both rewrite
' the single-row reporta table and open newultrasoundprint before writing the report row. Every
' query goes through cnt, which must already be open.
Imports System.Data.OleDb
Public Class wholeabdomenmr

    Private Sub wholeabdomenmr_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The title chosen on the patient form is echoed here for display.
        Label3.Text = newultrasound.cmbtitle.Text

        ' Start in new-entry mode: only save is offered until an existing serial is picked.
        Button2.Hide()
        Button3.Hide()

        ' Proposes max(sno)+1 across all test types, so serials never collide between tests; for
        ' example, a highest sno of 41 gives 42.
        cmd = New OleDbCommand("select max(sno)+1 from newultrasoundreport", cnt)

        reader = cmd.ExecuteReader
        While reader.Read
            ' An empty table makes max() return NULL, so numbering starts at 1.
            If IsDBNull(reader(0)) Then
                ComboBox1.Text = 1
            Else
                ComboBox1.Text = reader(0)
            End If
        End While
        reader.Close()

        ' Only Whole Abdomen entry numbers are listed here.
        cmd = New OleDbCommand("select sno from newultrasoundreport where testname='Whole Abdomen'", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            ComboBox1.Items.Add(reader(0))
        End While
        reader.Close()

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' reporta is emptied first so it holds exactly one header row, the one the print form
        ' reads.
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()

        ' OleDb binds ? placeholders by position, not by the @ names, so the order of the
        ' AddWithValue calls must match the column list.
        cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7) values(?,?,?,?,?,?,?)", cnt)
        cmd.Parameters.AddWithValue("@r1", newultrasound.DateTimePicker1from.Text)
        cmd.Parameters.AddWithValue("@r2", newultrasound.cmbtitle.Text)
        cmd.Parameters.AddWithValue("@r3", newultrasound.txtname.Text)
        cmd.Parameters.AddWithValue("@r4", newultrasound.cmbgender.Text)
        cmd.Parameters.AddWithValue("@r5", newultrasound.txtage.Text)
        cmd.Parameters.AddWithValue("@r6", newultrasound.cmbdoctro.Text)
        cmd.Parameters.AddWithValue("@r7", Label1.Text)
        cmd.ExecuteNonQuery()
        newultrasoundprint.Label1.Text = "newaltrasoundprint"
        newultrasoundprint.Label2.Text = Label1.Text
        newultrasoundprint.Label3.Text = RichTextBox1.Text
        ' The print form is owned by this form, so it stays above it and closes with it.
        Me.AddOwnedForm(newultrasoundprint)
        newultrasoundprint.Show()
        ' No column list is given, so the values must follow the table's column order: sno, test
        ' name, date, title, name, age, doctor, report.
        cmd = New OleDbCommand("insert into newultrasoundreport values(?,?,?,?,?,?,?,? )", cnt)
        cmd.Parameters.AddWithValue("@sno", ComboBox1.Text)
        cmd.Parameters.AddWithValue("@testname", Label1.Text)
        cmd.Parameters.AddWithValue("@date", newultrasound.DateTimePicker1from.Text)
        cmd.Parameters.AddWithValue("@title", newultrasound.cmbtitle.Text)
        cmd.Parameters.AddWithValue("@name", newultrasound.txtname.Text)
        cmd.Parameters.AddWithValue("@age", newultrasound.txtage.Text)
        cmd.Parameters.AddWithValue("@doctor", newultrasound.cmbdoctro.Text)
        cmd.Parameters.AddWithValue("@report", RichTextBox1.Text)
        cmd.ExecuteNonQuery()
        ' VB converts the text to a number before adding, so "42" becomes "43", ready for the next
        ' new report.
        ComboBox1.Text = ComboBox1.Text + 1
        MsgBox("SUCCESS ok")
    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()

        cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7) values(?,?,?,?,?,?,?)", cnt)
        cmd.Parameters.AddWithValue("@r1", newultrasound.DateTimePicker1from.Text)
        cmd.Parameters.AddWithValue("@r2", newultrasound.cmbtitle.Text)
        cmd.Parameters.AddWithValue("@r3", newultrasound.txtname.Text)
        cmd.Parameters.AddWithValue("@r4", newultrasound.cmbgender.Text)
        cmd.Parameters.AddWithValue("@r5", newultrasound.txtage.Text)
        cmd.Parameters.AddWithValue("@r6", newultrasound.cmbdoctro.Text)
        cmd.Parameters.AddWithValue("@r7", Label1.Text)
        cmd.ExecuteNonQuery()

        newultrasoundprint.Label1.Text = "newaltrasoundprint"
        newultrasoundprint.Label2.Text = Label1.Text
        newultrasoundprint.Label3.Text = RichTextBox1.Text
        Me.AddOwnedForm(newultrasoundprint)
        newultrasoundprint.Show()
        ' Update is done as delete-then-insert under the same serial, so the row keeps its number
        ' but is fully replaced.
        cmd = New OleDbCommand("delete * from newultrasoundreport where sno=?", cnt)
        cmd.Parameters.AddWithValue("@sno", ComboBox1.Text)
        cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("insert into newultrasoundreport values(?,?,?,?,?,?,?,? )", cnt)
        cmd.Parameters.AddWithValue("@sno", ComboBox1.Text)
        cmd.Parameters.AddWithValue("@testname", Label1.Text)
        cmd.Parameters.AddWithValue("@date", newultrasound.DateTimePicker1from.Text)
        cmd.Parameters.AddWithValue("@title", newultrasound.cmbtitle.Text)
        cmd.Parameters.AddWithValue("@name", newultrasound.txtname.Text)
        cmd.Parameters.AddWithValue("@age", newultrasound.txtage.Text)
        cmd.Parameters.AddWithValue("@doctor", newultrasound.cmbdoctro.Text)
        cmd.Parameters.AddWithValue("@report", RichTextBox1.Text)
        cmd.ExecuteNonQuery()
        MsgBox("Update ok")
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Removes every row with this serial, whatever its test name.
        cmd = New OleDbCommand("delete * from newultrasoundreport where sno=?", cnt)
        cmd.Parameters.AddWithValue("@sno", ComboBox1.Text)
        cmd.ExecuteNonQuery()
        MsgBox("delete ok")
    End Sub

 
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Try
            ' Picking an existing serial switches to edit mode: update and delete appear and save
            ' is hidden, so the same serial is not inserted twice.
            Button2.Show()
            Button3.Show()
            Button1.Hide()
            RichTextBox1.Text = ""

            Dim ds As DataSet = New DataSet
            Dim sql As String = "select * from newultrasoundreport where sno=? and testname='Whole Abdomen'"
            Dim da As OleDbDataAdapter = New OleDbDataAdapter(sql, cnt)
            da.SelectCommand.Parameters.AddWithValue("@sno", ComboBox1.Text)
            Dim cb As OleDbCommandBuilder = New OleDbCommandBuilder(da)
            da.Fill(ds, "newultrasoundreport")
            ' Columns are read by position in the same order the insert writes them. A serial with
            ' no Whole Abdomen row leaves the table empty, so Rows(0) throws and the message box
            ' shows the error.
            Label1.Text = ds.Tables(0).Rows(0).Item(1)
            newultrasound.DateTimePicker1from.Text = ds.Tables(0).Rows(0).Item(2)
            newultrasound.cmbtitle.Text = ds.Tables(0).Rows(0).Item(3)
            newultrasound.txtname.Text = ds.Tables(0).Rows(0).Item(4)
            newultrasound.txtage.Text = ds.Tables(0).Rows(0).Item(5)
            newultrasound.cmbdoctro.Text = ds.Tables(0).Rows(0).Item(6)
            RichTextBox1.Text = ds.Tables(0).Rows(0).Item(7)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
End Class
