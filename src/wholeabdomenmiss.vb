''' <summary>
''' Records whole-abdomen ultrasound reports in the newultrasoundreport table, taking patient
''' details from the open newultrasound form and the report text from RichTextBox1. On load it
''' proposes the next serial number and lists the existing ones in ComboBox1. Choosing a listed
''' serial loads that row and swaps Button1 (save new) for Button2 (update) and Button3 (delete).
''' Saving and updating both rewrite the reporta table and then show newultrasoundprint. Every query
''' runs on the connection cnt, which must already be open when the form loads.
''' </summary>
Public Class wholeabdomenmiss

    Private Sub wholeabdomenmiss_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label3.Text = newultrasound.cmbtitle.Text

        ' Update and delete stay hidden until a stored serial is chosen, because both act on the
        ' serial shown in ComboBox1.
        Button2.Hide()
        Button3.Hide()

        ' The aggregate returns exactly one row, so the loop body runs once. On an empty table the
        ' max is NULL and numbering starts at 1; if the highest sno is 41, the form proposes 42.
        cmd = New OleDb.OleDbCommand("select max(sno)+1 from newultrasoundreport", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            If IsDBNull(reader(0)) Then
                ComboBox1.Text = 1
            Else
                ComboBox1.Text = reader(0)
            End If
        End While
        reader.Close()

        ' Lists every stored serial, whatever its test, but selecting one only finds rows whose
        ' testname is 'Whole Abdomen'.
        cmd = New OleDb.OleDbCommand("select sno from newultrasoundreport", cnt)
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
        ' Emptying reporta first means it holds only this report's header row after the insert.
        cmd = New OleDb.OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        cmd = New OleDb.OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7) values(?,?,?,?,?,?,?)", cnt)
        cmd.Parameters.AddWithValue("?", newultrasound.DateTimePicker1from.Text)
        cmd.Parameters.AddWithValue("?", newultrasound.cmbtitle.Text)
        cmd.Parameters.AddWithValue("?", newultrasound.txtname.Text)
        cmd.Parameters.AddWithValue("?", newultrasound.cmbgender.Text)
        cmd.Parameters.AddWithValue("?", newultrasound.txtage.Text)
        cmd.Parameters.AddWithValue("?", newultrasound.cmbdoctro.Text)
        cmd.Parameters.AddWithValue("?", Label1.Text)
        cmd.ExecuteNonQuery()

        ' The print form gets its content through its labels; as an owned form it minimizes and
        ' closes along with this form.
        newultrasoundprint.Label1.Text = "newaltrasoundprint"
        newultrasoundprint.Label2.Text = Label1.Text
        newultrasoundprint.Label3.Text = RichTextBox1.Text
        Me.AddOwnedForm(newultrasoundprint)
        newultrasoundprint.Show()

        ''------------------------------------------------------------
        cmd = New OleDb.OleDbCommand("insert into newultrasoundreport values(?,?,?,?,?,?,?,?)", cnt)
        cmd.Parameters.AddWithValue("?", Val(ComboBox1.Text))
        cmd.Parameters.AddWithValue("?", Label1.Text)
        cmd.Parameters.AddWithValue("?", newultrasound.DateTimePicker1from.Text)
        cmd.Parameters.AddWithValue("?", newultrasound.cmbtitle.Text)
        cmd.Parameters.AddWithValue("?", newultrasound.txtname.Text)
        cmd.Parameters.AddWithValue("?", newultrasound.txtage.Text)
        cmd.Parameters.AddWithValue("?", newultrasound.cmbdoctro.Text)
        cmd.Parameters.AddWithValue("?", RichTextBox1.Text)
        cmd.ExecuteNonQuery()

        ' VB converts the text for the addition, so "42" becomes 43, ready as the proposed serial
        ' for the next report.
        ComboBox1.Text = ComboBox1.Text + 1
        MsgBox("Success Ok")

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        cmd = New OleDb.OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        cmd = New OleDb.OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7) values(?,?,?,?,?,?,?)", cnt)
        cmd.Parameters.AddWithValue("?", newultrasound.DateTimePicker1from.Text)
        cmd.Parameters.AddWithValue("?", newultrasound.cmbtitle.Text)
        cmd.Parameters.AddWithValue("?", newultrasound.txtname.Text)
        cmd.Parameters.AddWithValue("?", newultrasound.cmbgender.Text)
        cmd.Parameters.AddWithValue("?", newultrasound.txtage.Text)
        cmd.Parameters.AddWithValue("?", newultrasound.cmbdoctro.Text)
        cmd.Parameters.AddWithValue("?", Label1.Text)
        cmd.ExecuteNonQuery()

        newultrasoundprint.Label1.Text = "newaltrasoundprint"
        newultrasoundprint.Label2.Text = Label1.Text
        newultrasoundprint.Label3.Text = RichTextBox1.Text
        Me.AddOwnedForm(newultrasoundprint)
        newultrasoundprint.Show()

        ''-----------------------------------------------------------------
        cmd = New OleDb.OleDbCommand("delete * from newultrasoundreport where sno=? and testname='Whole Abdomen'", cnt)
        cmd.Parameters.AddWithValue("?", Val(ComboBox1.Text))
        If cmd.ExecuteNonQuery() = 0 Then Exit Sub
        cmd = New OleDb.OleDbCommand("insert into newultrasoundreport values(?,?,?,?,?,?,?,?)", cnt)
        cmd.Parameters.AddWithValue("?", Val(ComboBox1.Text))
        cmd.Parameters.AddWithValue("?", Label1.Text)
        cmd.Parameters.AddWithValue("?", newultrasound.DateTimePicker1from.Text)
        cmd.Parameters.AddWithValue("?", newultrasound.cmbtitle.Text)
        cmd.Parameters.AddWithValue("?", newultrasound.txtname.Text)
        cmd.Parameters.AddWithValue("?", newultrasound.txtage.Text)
        cmd.Parameters.AddWithValue("?", newultrasound.cmbdoctro.Text)
        cmd.Parameters.AddWithValue("?", RichTextBox1.Text)
        cmd.ExecuteNonQuery()
        MsgBox("Update ok")

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The serial stays in ComboBox1's list after its row is removed.
        cmd = New OleDb.OleDbCommand("delete * from newultrasoundreport where sno=? and testname='Whole Abdomen'", cnt)
        cmd.Parameters.AddWithValue("?", Val(ComboBox1.Text))
        cmd.ExecuteNonQuery()
        RichTextBox1.Text = ""
        MsgBox("Dalete ok")
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' If no row matches, Rows(0) throws and the error text is shown instead of a loaded
        ' report.
        Try
            Button2.Show()
            Button3.Show()
            Button1.Hide()
            RichTextBox1.Text = ""
            Dim ds As New DataSet
            Dim str As String = "select * from newultrasoundreport where sno=? and testname='Whole Abdomen'"
            Dim adp As New OleDb.OleDbDataAdapter(str, cnt)
            adp.SelectCommand.Parameters.AddWithValue("?", Val(ComboBox1.Text))
            Dim builder As New OleDb.OleDbCommandBuilder(adp)
            adp.Fill(ds, "newultrasoundreport")

            ' Columns 1 to 7 are read in the same order the inserts write them. Gender is not
            ' stored in this table, so cmbgender keeps its current value.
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

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click

    End Sub
End Class
