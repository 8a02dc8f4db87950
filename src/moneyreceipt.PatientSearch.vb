' Looks up a patient's registration from the number typed into TextBox1, fills the form's patient
' fields, and rebuilds a grid of that patient's receipts with charge, paid and due amounts. The
' Enter key in TextBox1 or in DataGridView2 runs the same sequence. First it resolves a regid,
' then it loads the registration row. Last it reads the receipttype rows and prices each row from
' the fee, service, test and diagnostic tables. Every query goes through the shared
' connection.cmd, connection.reader and connection.cnt, so each reader is closed before the next
' command runs. txtregnook carries the resolved regid between steps, and TextBox4, TextBox5 and
' txtdueamt hold the charge, paid and due totals.
Imports System.Data.OleDb
Partial Public Class moneyreceipt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Filled from the patienttype column of the loaded registration row; txtconslant and
    ''' txtbarcode below take the consltant and barcodeno columns the same way.
    ''' </summary>
    Friend WithEvents txttype As System.Windows.Forms.TextBox
    Friend WithEvents txtconslant As System.Windows.Forms.TextBox
    Friend WithEvents txtbarcode As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton

    ''' <summary>
    ''' Enter runs the lookup in three independent Try blocks: registration details, highest bill
    ''' number, then receipts and dues. A failure in one block is shown in a message box and the
    ''' next block still runs.
    ''' </summary>
    Private Sub TextBox1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        ' F3 shows the registration form owned by this one, so it stays above this form and closes
        ' with it.
        If e.KeyCode = Keys.F3 Then
            Me.AddOwnedForm(registration)
            registration.Show()
        End If
        If e.KeyCode = Keys.Enter Then
            ' With an empty box and RadioButton2 checked, the patient list opens and the lookup
            ' below still runs with an empty number. With RadioButton2 unchecked, focus moves to
            ' cmbname and nothing else happens.
            If TextBox1.Text = "" Then
                If RadioButton2.Checked = True Then
                    Dim su As New receiptentryhospitallist
                    Me.AddOwnedForm(su)
                    su.Show()
                    ' The list shows the patientregistration table already held in suggest.ds, so
                    ' no query runs here.
                    su.DataGridView1.DataSource = suggest.ds.Tables("patientregistration")
                    If su.DataGridView1.Rows.Count > 0 Then
                        su.DataGridView1.Columns(0).Width = 100
                        su.DataGridView1.Columns(1).Width = 400
                    End If
                    suggest.sign = 0
                Else
                    cmbname.Select()
                    Exit Sub
                End If
            Else
                DateTimePicker1recdate.Select()
            End If
            ' The totals restart at 0 because the receipt loop below adds onto TextBox4 and
            ' TextBox5. Without this reset they would carry over from the previous patient.
            gridfill()
            txtdueamt.Text = 0
            TextBox5.Text = 0
            TextBox4.Text = 0
            GroupBox2.Show()
            CheckBox3.Checked = True
            Try
                ' In REGNO mode TextBox1 is matched against regid. The third column of the last
                ' matching row becomes txtregnook, and every later query uses txtregnook rather
                ' than TextBox1. If nothing matches, txtregnook stays 0.
                If cmbsearchtype.Text = "REGNO" Then
                    txtregnook.Text = 0
                    connection.cmd = New OleDbCommand("select * from registration where regid=" & Val(TextBox1.Text) & "", connection.cnt)
                    connection.reader = connection.cmd.ExecuteReader()
                    While connection.reader.Read()
                        txtregnook.Text = connection.reader(2)
                    End While
                    connection.reader.Close()
                    txtpatient.Text = ""
                    txtrefby.Text = ""
                    txtage.Text = ""
                    txtgender.Text = ""
                    txtdob.Text = ""
                    txtadd1.Text = ""
                    txtmob1.Text = ""
                    cmbname.Text = ""
                    ' Rows(0) expects a matching row. With none, it throws, the Catch shows the
                    ' message, and the bill and receipt blocks still run with txtregnook as set
                    ' above.
                    Dim su As New DataSet
                    Dim so As String = "select namepatient,refby,age,sex,dateofbirth,address1,mob1,regid,consltant,patienttype,barcodeno,manualregno from registration where regid=" & Val(txtregnook.Text) & ""
                    Dim sa3 As New OleDb.OleDbDataAdapter(so, connection.cnt)
                    Dim sar3 As New OleDb.OleDbCommandBuilder(sa3)
                    sa3.Fill(su, "registration")
                    cmbname.Text = su.Tables(0).Rows(0).Item(0)
                    txtpatient.Text = su.Tables(0).Rows(0).Item(0)
                    txtrefby.Text = su.Tables(0).Rows(0).Item(1)
                    txtage.Text = su.Tables(0).Rows(0).Item(2)
                    txtgender.Text = su.Tables(0).Rows(0).Item(3)
                    txtdob.Text = su.Tables(0).Rows(0).Item(4)
                    txtadd1.Text = su.Tables(0).Rows(0).Item(5)
                    txtmob1.Text = su.Tables(0).Rows(0).Item(6)
                    txtregno.Text = su.Tables(0).Rows(0).Item(7)
                    cmbregno.Text = su.Tables(0).Rows(0).Item(7)
                    txtconslant.Text = su.Tables(0).Rows(0).Item(8)
                    txttype.Text = su.Tables(0).Rows(0).Item(9)
                    txtbarcode.Text = su.Tables(0).Rows(0).Item(10)
                    txtregnognomanual.Text = su.Tables(0).Rows(0).Item(11)
                    connection.reader.Close()
                    ' A blank or zero regid ends the handler here, before the bill number and
                    ' receipt queries run.
                    If txtregno.Text = "0" Or txtregno.Text = "" Then
                        MsgBox("<-- Please Re-Enter Reg No -->")
                        TextBox1.Select()
                        Exit Sub
                    End If
                End If
                ' This branch also starts txtregnook at 0. With no matching manual number, the
                ' detail, bill and receipt queries run against regid 0 instead of an earlier
                ' patient.
                If cmbsearchtype.Text = "M.REG" Then
                    txtregnook.Text = 0
                    ' The manual number is passed as a text parameter and compared with
                    ' manualregno as typed, unlike the Val-converted regid search above.
                    connection.cmd = New OleDbCommand("select * from registration where manualregno=?", connection.cnt)
                    connection.cmd.Parameters.AddWithValue("?", TextBox1.Text)
                    connection.reader = connection.cmd.ExecuteReader()
                    While connection.reader.Read()
                        txtregnook.Text = connection.reader(2)
                        txtregno.Text = connection.reader(2)
                    End While
                    connection.reader.Close()
                    txtpatient.Text = ""
                    txtrefby.Text = ""
                    txtage.Text = ""
                    txtgender.Text = ""
                    txtdob.Text = ""
                    txtadd1.Text = ""
                    txtmob1.Text = ""
                    cmbname.Text = ""
                    Dim su As New DataSet
                    Dim so As String = "select namepatient,refby,age,sex,dateofbirth,address1,mob1,regid,consltant,patienttype,barcodeno,manualregno from registration where regid=" & Val(txtregnook.Text) & ""
                    Dim sa3 As New OleDb.OleDbDataAdapter(so, connection.cnt)
                    Dim sar3 As New OleDb.OleDbCommandBuilder(sa3)
                    sa3.Fill(su, "registration")
                    cmbname.Text = su.Tables(0).Rows(0).Item(0)
                    txtpatient.Text = su.Tables(0).Rows(0).Item(0)
                    txtrefby.Text = su.Tables(0).Rows(0).Item(1)
                    txtage.Text = su.Tables(0).Rows(0).Item(2)
                    txtgender.Text = su.Tables(0).Rows(0).Item(3)
                    txtdob.Text = su.Tables(0).Rows(0).Item(4)
                    txtadd1.Text = su.Tables(0).Rows(0).Item(5)
                    txtmob1.Text = su.Tables(0).Rows(0).Item(6)
                    txtregno.Text = su.Tables(0).Rows(0).Item(7)
                    cmbregno.Text = su.Tables(0).Rows(0).Item(7)
                    txtconslant.Text = su.Tables(0).Rows(0).Item(8)
                    txttype.Text = su.Tables(0).Rows(0).Item(9)
                    txtbarcode.Text = su.Tables(0).Rows(0).Item(10)
                    txtregnognomanual.Text = su.Tables(0).Rows(0).Item(11)
                    connection.reader.Close()
                    ' A blank manual number after loading ends the handler before the bill and
                    ' receipt queries.
                    If txtregnognomanual.Text = "" Then
                        MsgBox("<-- Please Re-Enter Manual Reg No -->")
                        TextBox1.Select()
                        Exit Sub
                    End If
                End If
            Catch ex As Exception
                ' The shared reader is closed only if still open, so the next block's
                ' ExecuteReader on the same connection does not meet an open reader.
                If connection.reader IsNot Nothing AndAlso Not connection.reader.IsClosed Then connection.reader.Close()
                MsgBox(ex.Message)
            End Try
            Try
                Dim su As New DataSet
                ' max() returns one row even when no registration rows match, so Rows(0) exists
                ' here.
                Dim so As String = "select max(regbillno) from registration where regid=" & Val(txtregnook.Text) & ""
                Dim sa3 As New OleDb.OleDbDataAdapter(so, connection.cnt)
                Dim sar3 As New OleDb.OleDbCommandBuilder(sa3)
                sa3.Fill(su, "registration")
                txtregmaxbillno.Text = su.Tables(0).Rows(0).Item(0)
                connection.reader.Close()
                ' Focus lands on cmbtype only when this block succeeds, replacing the
                ' DateTimePicker1recdate focus set earlier.
                cmbtype.Select()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            Try
                DataGridView3testwise.Rows.Clear()
                ' The two literal 0 columns reserve grid cells 2 and 3 for the charge and due
                ' values that the loop below fills in.
                connection.cmd = New OleDbCommand("select servicename,amount,0,0,receiptdate,regno,entryno,patientname from receipttype where regno=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", txtregnook.Text)
                connection.reader = connection.cmd.ExecuteReader()
                While connection.reader.Read()
                    DataGridView3testwise.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7))
                    ' TextBox5 accumulates the amount column, the total paid across all receipts.
                    TextBox5.Text = Val(TextBox5.Text) + connection.reader(1)
                End While
                connection.reader.Close()
                ' Each row's charge (cell 2) is looked up in four tables in turn, and each match
                ' overwrites the previous one. Precedence is therefore diagnostic charge, then
                ' test cost, then service charge, then the patient-type fee. A row that matches
                ' none keeps 0.
                For i = 0 To DataGridView3testwise.Rows.Count - 1
                    ' The fee comes from the feesetup entry named after the patienttype of the
                    ' registration whose regid is in cell 5.
                    connection.cmd = New OleDbCommand("select f.feeamt from feesetup f,registration r where f.nameoffee=r.patienttype and r.regid=" & Val(DataGridView3testwise.Rows(i).Cells(5).Value) & "", connection.cnt)
                    connection.reader = connection.cmd.ExecuteReader()
                    While connection.reader.Read()
                        DataGridView3testwise.Rows(i).Cells(2).Value = connection.reader(0)
                    End While
                    connection.reader.Close()
                    connection.cmd = New OleDbCommand("select charge from servicename where servicename=?", connection.cnt)
                    ' Prefixing an empty string turns a null cell value into text, so the
                    ' parameter is never Nothing.
                    connection.cmd.Parameters.AddWithValue("?", "" & DataGridView3testwise.Rows(i).Cells(0).Value)
                    connection.reader = connection.cmd.ExecuteReader()
                    While connection.reader.Read()
                        DataGridView3testwise.Rows(i).Cells(2).Value = connection.reader(0)
                    End While
                    connection.reader.Close()
                    connection.cmd = New OleDbCommand("select nettestcost from testname where testname=?", connection.cnt)
                    connection.cmd.Parameters.AddWithValue("?", "" & DataGridView3testwise.Rows(i).Cells(0).Value)
                    connection.reader = connection.cmd.ExecuteReader()
                    While connection.reader.Read()
                        DataGridView3testwise.Rows(i).Cells(2).Value = connection.reader(0)
                    End While
                    connection.reader.Close()
                    connection.cmd = New OleDbCommand("select diagnosticcharge from diagnosticname where diagnosticname=?", connection.cnt)
                    connection.cmd.Parameters.AddWithValue("?", "" & DataGridView3testwise.Rows(i).Cells(0).Value)
                    connection.reader = connection.cmd.ExecuteReader()
                    While connection.reader.Read()
                        DataGridView3testwise.Rows(i).Cells(2).Value = connection.reader(0)
                    End While
                    connection.reader.Close()
                    ' Cell 3 is the row's due amount, charge minus amount paid. For example, a
                    ' test costing 500 with 300 received gives 500 - 300 = 200.
                    DataGridView3testwise.Rows(i).Cells(3).Value = Val(DataGridView3testwise.Rows(i).Cells(2).Value) - Val(DataGridView3testwise.Rows(i).Cells(1).Value)
                    TextBox4.Text = Val(TextBox4.Text) + Val(DataGridView3testwise.Rows(i).Cells(2).Value)
                Next
                ' Both strings are converted to numbers for the subtraction. With charges 500 and
                ' 200 (TextBox4 = 700) and payments 300 and 200 (TextBox5 = 500), the due amount
                ' is 200.
                txtdueamt.Text = TextBox4.Text - TextBox5.Text
            Catch ex As Exception
                If connection.reader IsNot Nothing AndAlso Not connection.reader.IsClosed Then connection.reader.Close()
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress

    End Sub

    Private Sub TextBox1_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyUp

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    ''' <summary>
    ''' cmbregno is visible and focused only while RadioButton5 is checked, and hidden otherwise.
    ''' </summary>
    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        If RadioButton5.Checked = True Then
            cmbregno.Show()
            cmbregno.Select()
        Else
            cmbregno.Hide()
        End If
    End Sub

    Private Sub DataGridView2_CellContentClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick

    End Sub

    ''' <summary>
    ''' Enter here reruns the registration and receipt lookup, treating TextBox1 as a regid
    ''' regardless of cmbsearchtype. It reads nothing from DataGridView2's current row. It skips the
    ''' bill-number query and ends with focus on DateTimePicker1recdate.
    ''' </summary>
    Private Sub DataGridView2_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView2.KeyDown
        If e.KeyCode = Keys.Enter Then
            gridfill()
            txtdueamt.Text = 0
            TextBox5.Text = 0
            TextBox4.Text = 0
            Try
                ' As in the REGNO path, the third column of the last registration row matching
                ' TextBox1 becomes txtregnook, or 0 if none match.
                txtregnook.Text = 0
                connection.cmd = New OleDbCommand("select * from registration where regid=" & Val(TextBox1.Text) & "", connection.cnt)
                connection.reader = connection.cmd.ExecuteReader()
                While connection.reader.Read()
                    txtregnook.Text = connection.reader(2)
                End While
                connection.reader.Close()
                txtpatient.Text = ""
                txtrefby.Text = ""
                txtage.Text = ""
                txtgender.Text = ""
                txtdob.Text = ""
                txtadd1.Text = ""
                txtmob1.Text = ""
                cmbname.Text = ""
                ' A reader loop replaces the DataSet fill, so with no match the fields stay blank
                ' instead of raising an error. manualregno is not selected, so txtregnognomanual
                ' and cmbregno keep their previous values.
                connection.cmd = New OleDbCommand("select namepatient,refby,age,sex,dateofbirth,address1,mob1,regid,consltant,patienttype,barcodeno from registration where regid=" & Val(txtregnook.Text) & "", connection.cnt)
                connection.reader = connection.cmd.ExecuteReader()
                While connection.reader.Read()
                    cmbname.Text = connection.reader(0)
                    txtpatient.Text = connection.reader(0)
                    txtrefby.Text = connection.reader(1)
                    txtage.Text = connection.reader(2)
                    txtgender.Text = connection.reader(3)
                    txtdob.Text = connection.reader(4)
                    txtadd1.Text = connection.reader(5)
                    txtmob1.Text = connection.reader(6)
                    txtregno.Text = connection.reader(7)
                    txtconslant.Text = connection.reader(8)
                    txttype.Text = connection.reader(9)
                    txtbarcode.Text = connection.reader(10)
                End While
                connection.reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            Try
                DataGridView3testwise.Rows.Clear()
                connection.cmd = New OleDbCommand("select servicename,amount,0,0,receiptdate,regno,entryno,patientname from receipttype where regno=?", connection.cnt)
                ' Receipts are filtered by TextBox1's text, not by the resolved txtregnook that
                ' the TextBox1 handler uses.
                connection.cmd.Parameters.AddWithValue("?", TextBox1.Text)
                connection.reader = connection.cmd.ExecuteReader()
                While connection.reader.Read()
                    DataGridView3testwise.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7))
                    TextBox5.Text = Val(TextBox5.Text) + connection.reader(1)
                End While
                connection.reader.Close()
                ' Pricing, per-row dues and totals follow the same four-table overwrite order as
                ' the TextBox1 handler.
                For i = 0 To DataGridView3testwise.Rows.Count - 1
                    connection.cmd = New OleDbCommand("select f.feeamt from feesetup f,registration r where f.nameoffee=r.patienttype and r.regid=" & Val(DataGridView3testwise.Rows(i).Cells(5).Value) & "", connection.cnt)
                    connection.reader = connection.cmd.ExecuteReader()
                    While connection.reader.Read()
                        DataGridView3testwise.Rows(i).Cells(2).Value = connection.reader(0)
                    End While
                    connection.reader.Close()
                    connection.cmd = New OleDbCommand("select charge from servicename where servicename=?", connection.cnt)
                    connection.cmd.Parameters.AddWithValue("?", "" & DataGridView3testwise.Rows(i).Cells(0).Value)
                    connection.reader = connection.cmd.ExecuteReader()
                    While connection.reader.Read()
                        DataGridView3testwise.Rows(i).Cells(2).Value = connection.reader(0)
                    End While
                    connection.reader.Close()
                    connection.cmd = New OleDbCommand("select nettestcost from testname where testname=?", connection.cnt)
                    connection.cmd.Parameters.AddWithValue("?", "" & DataGridView3testwise.Rows(i).Cells(0).Value)
                    connection.reader = connection.cmd.ExecuteReader()
                    While connection.reader.Read()
                        DataGridView3testwise.Rows(i).Cells(2).Value = connection.reader(0)
                    End While
                    connection.reader.Close()
                    connection.cmd = New OleDbCommand("select diagnosticcharge from diagnosticname where diagnosticname=?", connection.cnt)
                    connection.cmd.Parameters.AddWithValue("?", "" & DataGridView3testwise.Rows(i).Cells(0).Value)
                    connection.reader = connection.cmd.ExecuteReader()
                    While connection.reader.Read()
                        DataGridView3testwise.Rows(i).Cells(2).Value = connection.reader(0)
                    End While
                    connection.reader.Close()
                    DataGridView3testwise.Rows(i).Cells(3).Value = Val(DataGridView3testwise.Rows(i).Cells(2).Value) - Val(DataGridView3testwise.Rows(i).Cells(1).Value)
                    TextBox4.Text = Val(TextBox4.Text) + Val(DataGridView3testwise.Rows(i).Cells(2).Value)
                Next
                txtdueamt.Text = TextBox4.Text - TextBox5.Text
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            DateTimePicker1recdate.Select()

        End If
    End Sub

    Private Sub DataGridView2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView2.KeyPress

    End Sub

End Class
