Imports System.Data.OleDb
''' <summary>
''' The lab a test of the sample bill goes to: the sample entry's test list opens it with the test in Label3tst when its
''' "Active Lab Name" is ticked. The labs are the accounts of group BRANCH.
''' </summary>
Public Class labname

    Private Sub labname_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cmd = New OleDbCommand("select accname from accountnameentry where accgroup='BRANCH'", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            cmblabname.Items.Add(reader(0))
        End While
        reader.Close()
        cmblabname.Select()
    End Sub

    ' Enter adds the test to the sample bill as the test list adds it (inventortestnamesample), with the lab in the bill
    ' row's lab cell (10), which the sample save writes to sampledetails.labname.
    Private Sub cmblabname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmblabname.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmd = New OleDbCommand("select codeoftest, testname,nettestcost from testname where testname=?", cnt)
            cmd.Parameters.AddWithValue("?", Label3tst.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                sampleentry.DataGridView1username.Rows.Add("DEL", reader(0), reader(1), reader(2), reader(2), sampleentry.txtidno.Text, sampleentry.DATETIMEPIKER1testbooking.Text, sampleentry.cmbpatient.Text, sampleentry.cmbregno.Text, 0, cmblabname.Text, 0, 0, 0)
                sampleentry.txttotalamt.Text = Val(sampleentry.txttotalamt.Text) + reader(2)
                sampleentry.txtnetamt.Text = Val(sampleentry.txtnetamt.Text) + reader(2)
                If (sampleentry.Label62.Text = "N") Then sampleentry.txtpaidamt.Text = Val(sampleentry.txtpaidamt.Text) + reader(2)
                sampleentry.txtcashpay.Text = Val(sampleentry.txtcashpay.Text) + reader(2)
                sampleentry.txttotalcashrec.Text = Val(sampleentry.txttotalcashrec.Text) + reader(2)
                sampleentry.DateTimePicker2.Value = sampleentry.DATETIMEPIKER1testbooking.Value.AddDays(Val(sampleentry.DataGridView1username.CurrentRow.Cells(1).Value))
            End While
            reader.Close()
            sampleentry.cmbtestname.Select()
            Me.Close()
        End If
    End Sub
End Class
