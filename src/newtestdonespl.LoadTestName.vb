' Fills the form's lookup combo boxes from OleDb queries when it loads, and seeds the grid with a
' dilution table. Pressing Enter in the test-name box replaces the grid rows with the parameter
' rows for the test id in TextBox1. Both paths reuse the shared cmd, reader and cnt fields, so
' each reader is closed before the next query runs.
Imports System.Data.OleDb
Partial Public Class newtestdonespl
    Inherits System.Windows.Forms.Form

    Private Sub newtestdonespl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GroupBox5.Hide()
        ' The registration number is only editable when the type is not "NEW REG".
        If cmbregtype.Text = "NEW REG" Then
            cmbregno.Enabled = False
        Else
            cmbregno.Enabled = True
            cmbregno.Select()
        End If

        Button3.Hide()
        GroupBox7.Hide()
        RichTextBox1.Hide()
        Try
            cmd = New OleDbCommand("select * from testname where hindiname='SPL'", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbtestname.Items.Add(reader(1))
            End While
            reader.Close()
            ' The next report number is the highest stored number plus one, so a maximum of 41
            ' gives 42; an empty table makes max return null, and numbering then starts at 1.
            cmd = New OleDbCommand("select max(reportregno)+1 from newtestdonereport", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) Then
                    cmbtestregnumber.Text = 1
                    cmbtestregnumber.Text = 1
                Else
                    cmbtestregnumber.Text = reader(0)
                    cmbtestregnumber.Text = reader(0)
                End If
            End While
            reader.Close()
            cmd = New OleDbCommand("select distinct reportregno from newtestdonereport order by reportregno desc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbtestregnumber.Items.Add(reader(0))
            End While
            reader.Close()

            ' The same date is used for both bounds, in Access # delimiters, so only patients
            ' registered on the homepage date are listed. Names and ids are added together, so
            ' they share list positions.
            cmd = New OleDbCommand("select distinct namepatient,regid from registration where regdate between #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# and #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# order by regid asc", cnt)

            reader = cmd.ExecuteReader
            While reader.Read
                txtname.Items.Add(reader(0))
                cmbregno.Items.Add(reader(1))
            End While
            reader.Close()


            cmd = New OleDbCommand("select * from doctornameentry", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbrefby.Items.Add(reader(1))
            End While
            reader.Close()
        Catch ex As Exception
            ' If a query fails, its message is shown and the default grid rows below are still
            ' added.
            MsgBox(ex.Message)
        End Try
        DataGridView1.Rows.Add("Dilution", "1:20", "1:40", "1:80", "1:160", "1:320", "1:640")
        DataGridView1.Rows.Add("S.Typhi O", "-", "-", "-", "-", "-", "-")

        DataGridView1.Rows.Add("S.Typhi H", "-", "-", "-", "-", "-", "-")
        DataGridView1.Rows.Add("S.Para Typhi A H", "-", "-", "-", "-", "-", "-")

        DataGridView1.Rows.Add("S.Para Typhi BH", "-", "-", "-", "-", "-", "-")


    End Sub

    Private Sub cmbtestname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbtestname.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Clearing first stops a repeated Enter from adding the rows again.
            DataGridView1.Rows.Clear()
            cmd = New OleDbCommand("select * from testnameparameter where testid=? order by ascno asc", cnt)
            ' OleDb binds parameters by position, so the "?" name itself is not used.
            cmd.Parameters.AddWithValue("?", TextBox1.Text)
            reader = cmd.ExecuteReader

            While reader.Read
                ' Columns 2 to 13 fill the visible cells and columns 0 and 1 are added last. The
                ' labels are overwritten on each row, so they show the last row's values.
                DataGridView1.Rows.Add(reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12), reader(13), reader(0), reader(1))
                Label14.Text = reader(14)
                Label15L.Text = reader(15)
                txttestsplreport.Show()
                cmbtestname.Select()
            End While
            reader.Close()

        End If
    End Sub

    Private Sub cmbtestname_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbtestname.SelectedIndexChanged

    End Sub


End Class
