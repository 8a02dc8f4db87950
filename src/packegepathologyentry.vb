''' <summary>
''' Fills a grid with the service names and charges stored for the treatment named in txttestname
''' when the form loads. Button1 then copies each service that matches a test group into
''' testreportentrysingle's grid, along with that form's sample, date, patient and registration
''' values, and closes. The shared cmd, reader and cnt objects carry the queries throughout.
''' </summary>
Public Class packegepathologyentry


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub packegepathologyentry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            DataGridView1group.Rows.Clear()
            ' The query runs only once, at load, so txttestname must hold the treatment name
            ' before the form is shown.
            cmd = New OleDb.OleDbCommand("select servicename,charge from packageentry where treatmentname=?", cnt)
            cmd.Parameters.AddWithValue("?", txttestname.Text)
            reader = cmd.ExecuteReader

            Do While reader.Read
                DataGridView1group.Rows.Add(reader.Item(0), reader.Item(1))
            Loop
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Button1.Select()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        For n As Integer = 0 To DataGridView1group.Rows.Count - 1
            cmd = New OleDb.OleDbCommand("select id,groupname,rateper from testgroupname where groupname=?", cnt)
            ' Concatenating with "" passes a Nothing cell value to the parameter as an empty
            ' string.
            cmd.Parameters.AddWithValue("?", "" & Me.DataGridView1group.Rows(n).Cells(0).Value)
            reader = cmd.ExecuteReader
            Do While reader.Read
                ' Each matching testgroupname record adds one row, using the group's id and
                ' copying the charge into two columns.
                testreportentrysingle.DataGridView1username.Rows.Add("Del", reader.Item(0), Me.DataGridView1group.Rows(n).Cells(0).Value, Me.DataGridView1group.Rows(n).Cells(1).Value, Me.DataGridView1group.Rows(n).Cells(1).Value, testreportentrysingle.cmbsampleentryno.Text, testreportentrysingle.datetimepicker1collectiondate.Text, testreportentrysingle.txtpatientname.Text, testreportentrysingle.cmbregno.Text)

            Loop
            reader.Close()

        Next

        Me.Close()
    End Sub
End Class
