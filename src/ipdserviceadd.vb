' Stages a patient's registration, optional sample tests and other receipt services in a grid,
' then posts each staged row to the ipdservice table and the parent ipdservice form. Button2 fills
' DataGridView1ipdaddnew from three queries keyed on the parent's registration and bill numbers.
' Button6 inserts every row, copies it into the parent grid, updates its running totals and
' refreshes the bill's highest ascno. Both handlers reuse the shared cmd and reader, closing each
' reader before the next command.
Imports System.Data.OleDb
Public Class ipdserviceadd
    ''' <summary>
    ''' Registration amount of the row being posted; reset to zero for every row, so it never
    ''' accumulates across rows.
    ''' </summary>
    Dim REGCHARGE As Decimal
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Try
            For i As Integer = 0 To DataGridView1ipdaddnew.Rows.Count - 1
                ' OleDb binds '?' placeholders by position, not name, so the value array below
                ' must keep this exact order; the quoted literals and zeros fill the fixed columns
                ' between them.
                cmd = New OleDbCommand("insert into ipdservice values(?, ?, ?, ?, ?, 'delete', ?, ?, ?, ?, ?, ?, ?, 0, ?, ?, ?, 'NO ANY', ?, ?, 0, 0)", cnt)
                ' i + 1 gives each staged row a 1-based sequence number within this posting.
                For Each value As Object In New Object() {Convert.ToString(DataGridView1ipdaddnew.Rows(i).Cells(0).Value), Convert.ToString(DataGridView1ipdaddnew.Rows(i).Cells(1).Value), DataGridView1ipdaddnew.Rows(i).Cells(2).Value, DataGridView1ipdaddnew.Rows(i).Cells(3).Value, DataGridView1ipdaddnew.Rows(i).Cells(4).Value, DataGridView1ipdaddnew.Rows(i).Cells(6).Value, Convert.ToString(DataGridView1ipdaddnew.Rows(i).Cells(7).Value), ipdservice.DateTimePicker1.Text, Convert.ToString(DataGridView1ipdaddnew.Rows(i).Cells(8).Value), Convert.ToString(DataGridView1ipdaddnew.Rows(i).Cells(9).Value), Convert.ToString(DataGridView1ipdaddnew.Rows(i).Cells(10).Value), Convert.ToString(DataGridView1ipdaddnew.Rows(i).Cells(11).Value), homepage.Label2user.Text, homepage.lbltime.Text, ipdservice.txtayshmanopdno.Text, ipdservice.txtregmaxbillno.Text, i + 1}
                    cmd.Parameters.AddWithValue("?", value)
                Next
                cmd.ExecuteNonQuery()
                ' Only a REGISTRATION row carries a paid amount: a registration fee of 200 sets
                ' REGCHARGE to 200 and credits it to txtpay, while any other row leaves it 0 and
                ' so raises only the total and the dues.
                REGCHARGE = 0
                If DataGridView1ipdaddnew.Rows(i).Cells(0).Value = "REGISTRATION" Then
                    REGCHARGE += Val((DataGridView1ipdaddnew.Rows(i).Cells(4).Value))
                End If
                ipdservice.DataGridView1ipd.Rows.Add(DataGridView1ipdaddnew.Rows(i).Cells(0).Value, DataGridView1ipdaddnew.Rows(i).Cells(1).Value, DataGridView1ipdaddnew.Rows(i).Cells(2).Value, DataGridView1ipdaddnew.Rows(i).Cells(3).Value, DataGridView1ipdaddnew.Rows(i).Cells(4).Value, "DELETE", DataGridView1ipdaddnew.Rows(i).Cells(6).Value, DataGridView1ipdaddnew.Rows(i).Cells(7).Value, DataGridView1ipdaddnew.Rows(i).Cells(8).Value, DataGridView1ipdaddnew.Rows(i).Cells(9).Value, REGCHARGE, " ", DataGridView1ipdaddnew.Rows(i).Cells(12).Value, 0, 0)
                ipdservice.txtamounttotal.Text = Val(ipdservice.txtamounttotal.Text) + Val(DataGridView1ipdaddnew.Rows(i).Cells(4).Value)
                ipdservice.txtpay.Text = Val(ipdservice.txtpay.Text) + REGCHARGE
                ' For example, a total of 700 with 200 paid (the registration charge) leaves dues of
                ' 500.
                ipdservice.txtdues.Text = Val(ipdservice.txtamounttotal.Text) - Val(ipdservice.txtpay.Text)
            Next
            ' An empty bill makes max return DBNull, which is shown as 0.
            cmd = New OleDbCommand("select max(ascno) from ipdservice where regbillno=?", cnt)
            cmd.Parameters.AddWithValue("?", ipdservice.txtregmaxbillno.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    ipdservice.txtascno.Text = 0
                Else
                    ipdservice.txtascno.Text = reader.Item(0)
                End If
            End While
            reader.Close()
            ' The form is hidden only when every step succeeds; any exception shows its message
            ' and leaves the form open with its grid intact.
            Me.Hide()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ipdserviceadd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Button1.Hide()
        ipdservice.cmbrednoedit.Items.Add(ipdservice.cmbregno.Text)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The paid fee fills both the rate and amount cells with quantity 1, so on posting it
        ' counts as both charged and paid.
        cmd = New OleDbCommand("select consltant,paidfee,regdate,namepatient,regid from registration where regid=" & Val(ipdservice.cmbregno.Text) & " and regbillno=?", cnt)
        cmd.Parameters.AddWithValue("?", ipdservice.txtregmaxbillno.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            DataGridView1ipdaddnew.Rows.Add("REGISTRATION", reader.Item(0), reader.Item(1), 1, reader.Item(1), "DELETE", ipdservice.txtipdno.Text, reader.Item(2), reader.Item(3), reader.Item(4), 0, 0)
        End While
        reader.Close()
        ' Sample tests are staged only when the parent's sample box is ticked, with a prefix that
        ' marks them apart from services.
        If ipdservice.chksample.Checked = True Then
            cmd = New OleDbCommand("select testname,receivetestamt,entrydate,patientname,regno from sampledetails where regno=" & Val(ipdservice.cmbregno.Text) & " and regbillno=?", cnt)
            cmd.Parameters.AddWithValue("?", ipdservice.txtregmaxbillno.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1ipdaddnew.Rows.Add("SAMPLE REC:" & reader.Item(0), " ", reader.Item(1), 1, reader.Item(1), "DELETE", ipdservice.txtipdno.Text, reader.Item(2), reader.Item(3), reader.Item(4), 0, 0)
            End While
            reader.Close()
        End If
        ' Receipt services are staged with zero rate, quantity and amount, so posting them changes
        ' no totals; REGISTRATION is excluded because the first query already staged it.
        cmd = New OleDbCommand("select servicename,0,0,0,0,receiptdate,patientname from receipttype where regno='" & Val(ipdservice.cmbregno.Text) & "'  and regbillno=? and servicename<>'REGISTRATION'", cnt)
        cmd.Parameters.AddWithValue("?", ipdservice.txtregmaxbillno.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            DataGridView1ipdaddnew.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), "DELETE", ipdservice.txtipdno.Text, reader.Item(5), reader.Item(6), ipdservice.txtregno.Text, 0, 0)
        End While
        reader.Close()
    End Sub
End Class
