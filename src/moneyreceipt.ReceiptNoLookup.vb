' Lets the user start a new money receipt or load an existing one by number. Button2 fills the
' receipt number with the next free value and blanks the entry fields. Pressing Enter in txtrecno,
' or changing its selection while RadioButton1 is checked, loads a receipt: first its header row
' from moneyreceiptamt, then its lines from receipttype into DataGridView1, then a fee for each
' line from up to four lookup tables, then registration details. All steps share the form's cmd,
' reader and cnt, and each reader is closed before the next command runs on cnt. Button visibility
' separates new-entry mode (btnok) from edit mode (btnupdate, Button1), and "RE-PRINT" in
' txtprinttype leaves only Button10 visible.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Partial Public Class moneyreceipt
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtrecamt As System.Windows.Forms.TextBox
    Friend WithEvents cmbtype As System.Windows.Forms.ComboBox
    Friend WithEvents txtbalancerec As System.Windows.Forms.TextBox
    Friend WithEvents txtremarks As System.Windows.Forms.TextBox
    Friend WithEvents txtdisamt As System.Windows.Forms.TextBox
    Friend WithEvents txtregnook As System.Windows.Forms.TextBox
    Friend WithEvents Label3vou As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents txtchddno As System.Windows.Forms.TextBox
    Friend WithEvents txtadd1 As System.Windows.Forms.TextBox
    Friend WithEvents txtdob As System.Windows.Forms.TextBox
    Friend WithEvents txtgender As System.Windows.Forms.TextBox
    Friend WithEvents txtage As System.Windows.Forms.TextBox
    Friend WithEvents txtrefby As System.Windows.Forms.TextBox
    Friend WithEvents txtpatient As System.Windows.Forms.TextBox
    Friend WithEvents txtmob1 As System.Windows.Forms.TextBox
    Friend WithEvents txtregno As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Holds the running sum of column 1 of the loaded receipttype rows. A value above 0 is what
    ''' allows the fields to be locked after a load.
    ''' </summary>
    Friend WithEvents txttotalamttest As System.Windows.Forms.TextBox
    Friend WithEvents txtadjustno As System.Windows.Forms.TextBox
    Friend WithEvents lblusermake As System.Windows.Forms.Label
    ''' <summary>
    ''' Set from moneyreceiptamt column 19. The Enter path then overwrites it with registration
    ''' regbillno when a registration row matches.
    ''' </summary>
    Friend WithEvents txtregmaxbillno As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents txtregnognomanual As System.Windows.Forms.TextBox

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The next receipt number is max(recno)+1. For example, a highest recno of 41 gives 42. On
        ' an empty table the aggregate is DBNull, so numbering starts at 1.
        cmd = New OleDbCommand("select max(recno)+1 from moneyreceiptamt", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            If IsDBNull(reader(0)) Then
                txtrecno.Text = 1
            Else
                txtrecno.Text = reader(0)
            End If
        End While
        reader.Close()
        ' Switches to new-entry mode: btnok saves, while the edit buttons are hidden.
        Button1.Hide()
        btnupdate.Hide()
        btnok.Show()
        ' Resets every value a previously loaded receipt may have left behind. Integer 0 assigned
        ' to Text shows as "0", while the money fields get "0.00".
        cmbtype.Text = "CASH"
        cmbname.Text = ""
        txtdueamt.Text = "0.00"
        txtdisamt.Text = "0.00"
        txtbalancerec.Text = "0.00"
        txtremarks.Text = ""
        txttotalamttest.Text = 0
        txtrecamt.Text = 0
        txtregnook.Text = 0
        ' Removes line items from an earlier lookup, so the new receipt starts with an empty grid.
        DataGridView1.Rows.Clear()
        txtpatient.Text = ""
        txtrefby.Text = ""
        txtage.Text = ""
        txtgender.Text = ""
        txtdob.Text = ""
        txtadd1.Text = ""
        txtmob1.Text = ""
        cmbregno.Text = 0
    End Sub

    Private Sub DataGridView1recno_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1recno.CellContentClick

    End Sub

    Private Sub DataGridView1recno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1recno.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Turns Enter into a Tab keystroke, so Enter moves on the same way Tab does.
            SendKeys.Send("{tab}")
        End If
    End Sub


    ''' <summary>
    ''' Runs only on Enter. Val turns non-numeric text in txtrecno into 0, which normally matches no
    ''' receipt.
    ''' </summary>
    Private Sub txtrecno_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtrecno.KeyDown
        If e.KeyCode = Keys.Enter Then

            ' Any failure shows its message and skips the remaining steps. A receipt number with
            ' no row makes Rows(0) throw, and a DBNull in a column copied to Text also throws. The
            ' Tab at the end is still sent.
            Try
                ' txttotalamttest must start at 0 because the receipttype loop adds to it. The
                ' bank and cheque fields get the defaults "select" and "-".
                txttotalamttest.Text = 0
                txtadjustno.Text = 0
                txtadjusttype.Text = 0
                txtcashpay.Text = 0
                txtotherpay.Text = 0
                cmbbank.Text = "select"
                txtchddno.Text = "-"
                ' Switches to edit mode for an existing receipt.
                btnok.Hide()
                GroupBox2.Show()
                btnupdate.Show()
                Button1.Show()
                Button7.Hide()
                DataGridView3testwise.Rows.Clear()
                DataGridView1.Rows.Clear()
                Dim SS As New DataSet
                Dim mm As String = "select * from moneyreceiptamt where recno=?"
                Dim DA As New OleDbDataAdapter(mm, cnt)
                ' OleDb binds ? placeholders by position, so the "?" name passed here has no
                ' effect.
                DA.SelectCommand.Parameters.AddWithValue("?", Val(txtrecno.Text))
                Dim CB As New OleDbCommandBuilder(DA)
                DA.Fill(SS, "moneyreceiptamt")
                ' Columns are read by ordinal position: 1 is the date, 2 the type, 3 the name, 4
                ' due, 5 received, 6 discount and 7 balance. Index 16 is not read. Changing the
                ' column order of moneyreceiptamt shifts every field.
                DateTimePicker1recdate.Text = SS.Tables(0).Rows(0)(1)
                cmbtype.Text = SS.Tables(0).Rows(0)(2)
                cmbname.Text = SS.Tables(0).Rows(0)(3)
                txtdueamt.Text = SS.Tables(0).Rows(0)(4)
                txtrecamt.Text = SS.Tables(0).Rows(0)(5)
                txtdisamt.Text = SS.Tables(0).Rows(0)(6)
                txtbalancerec.Text = SS.Tables(0).Rows(0)(7)
                txtremarks.Text = SS.Tables(0).Rows(0)(8)
                Label3vou.Text = SS.Tables(0).Rows(0)(9)
                txtregnook.Text = SS.Tables(0).Rows(0)(10)
                ' Column 10 is the registration number, shown in both txtregnook and cmbregno.
                cmbregno.Text = SS.Tables(0).Rows(0)(10)
                cmbbank.Text = SS.Tables(0).Rows(0)(11)
                txtchddno.Text = SS.Tables(0).Rows(0)(12)
                txtadjustno.Text = SS.Tables(0).Rows(0)(13)
                txtadjusttype.Text = SS.Tables(0).Rows(0)(14)
                lblusermake.Text = SS.Tables(0).Rows(0)(15)
                txtcashpay.Text = SS.Tables(0).Rows(0)(17)
                txtotherpay.Text = SS.Tables(0).Rows(0)(18)
                txtregmaxbillno.Text = SS.Tables(0).Rows(0)(19)
                ' Receipt lines are receipttype rows whose entryno equals the receipt number.
                ' Fields 0 to 3 fill grid columns 0 to 3, and field 1 is summed. For example,
                ' lines of 300 and 150 give a total of 450. A DBNull first field adds a zero row
                ' and resets the total to 0.
                cmd = New OleDbCommand("select * from receipttype where entryno=?", cnt)
                cmd.Parameters.AddWithValue("?", Val(txtrecno.Text))
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader(0)) Then
                        DataGridView1.Rows.Add(0, 0, 0, 0)
                        txttotalamttest.Text = 0
                    Else
                        DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3))
                        txttotalamttest.Text = Val(txttotalamttest.Text) + reader(1)
                    End If
                End While
                reader.Close()
                ' Fills grid column 4 with a charge for each line. The four lookups run in order
                ' and each match overwrites the one before, so diagnosticname takes priority over
                ' testname, then servicename, then the feesetup fee. If none matches, the cell
                ' keeps its previous value.
                For iss As Integer = 0 To DataGridView1.Rows.Count - 1 Step +1
                    cmd = New OleDbCommand("select f.feeamt from feesetup f,registration r where f.nameoffee=r.patienttype and r.regid=?", cnt)
                    ' Column 3 holds a registration id. The fee comes from feesetup through that
                    ' registration's patienttype.
                    cmd.Parameters.AddWithValue("?", DataGridView1.Rows(iss).Cells(3).Value)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        DataGridView1.Rows(iss).Cells(4).Value = reader(0)
                    End While
                    reader.Close()


                    cmd = New OleDbCommand("select charge from servicename where servicename=?", cnt)
                    ' Appending "" turns an empty cell into an empty string, so the parameter
                    ' value is never Nothing.
                    cmd.Parameters.AddWithValue("?", DataGridView1.Rows(iss).Cells(0).Value & "")
                    reader = cmd.ExecuteReader
                    While reader.Read
                        DataGridView1.Rows(iss).Cells(4).Value = reader(0)
                    End While
                    reader.Close()


                    cmd = New OleDbCommand("select nettestcost from testname where testname=?", cnt)
                    cmd.Parameters.AddWithValue("?", DataGridView1.Rows(iss).Cells(0).Value & "")
                    reader = cmd.ExecuteReader
                    While reader.Read
                        DataGridView1.Rows(iss).Cells(4).Value = reader(0)
                    End While
                    reader.Close()


                    cmd = New OleDbCommand("select diagnosticcharge from diagnosticname where diagnosticname=?", cnt)
                    cmd.Parameters.AddWithValue("?", DataGridView1.Rows(iss).Cells(0).Value & "")
                    reader = cmd.ExecuteReader
                    While reader.Read
                        DataGridView1.Rows(iss).Cells(4).Value = reader(0)
                    End While
                    reader.Close()

                Next

                ' txtregno is concatenated into the SQL after Val, so only numeric text reaches
                ' the query. Only manualregno (index 11) and regbillno (index 12) are read from
                ' the result.
                cmd = New OleDbCommand("select namepatient,refby,age,sex,dateofbirth,address1,mob1,regid,consltant,patienttype,barcodeno,manualregno,regbillno from registration where regid=" & Val(txtregno.Text) & "", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    txtregnognomanual.Text = reader(11) & ""
                    txtregmaxbillno.Text = reader(12)
                End While
                reader.Close()
                ' The text is compared to 0 by late-bound numeric conversion. If btnupdate was
                ' disabled elsewhere, the receipt fields are locked read-only and Button10 is
                ' offered. Otherwise Button10 is hidden.
                If txttotalamttest.Text > 0 Then
                    If btnupdate.Enabled = False Then
                        Button10.Show()
                        cmbtype.Enabled = False
                        cmbname.Enabled = False
                        txtpatient.Enabled = False
                        txtdueamt.Enabled = False
                        txtdisamt.Enabled = False
                        txtbalancerec.Enabled = False
                        txtremarks.Enabled = False
                        txttotalamttest.Enabled = False
                        txtrecamt.Enabled = False
                        txtregnook.Enabled = False
                    Else
                        Button10.Hide()
                    End If
                End If
                ' Runs after the lock block, so reprint mode always ends with only Button10
                ' visible, whatever that block did.
                If txtprinttype.Text = "RE-PRINT" Then
                    Button10.Show()
                    btnok.Hide()
                    Button1.Hide()
                    Button7.Hide()
                    btnupdate.Hide()
                Else
                    Button10.Hide()
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            ' Sent whether or not loading succeeded, so focus leaves txtrecno either way.
            SendKeys.Send("{tab}")
        End If
    End Sub

    ''' <summary>
    ''' Performs the same load as the Enter handler, but only while RadioButton1 is checked. It
    ''' differs in three ways: it does not reset the cash, other-pay, bank or cheque fields first,
    ''' it does not read regbillno, and it never changes Button10 after loading.
    ''' </summary>
    Private Sub txtrecno_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtrecno.SelectedIndexChanged
        If RadioButton1.Checked = True Then
            Try
                ' This Show is immediately overridden by the RE-PRINT check below. Button10 ends
                ' up visible only in reprint mode.
                Button10.Show()
                txttotalamttest.Text = 0
                txtadjustno.Text = 0
                txtadjusttype.Text = 0
                btnok.Hide()
                GroupBox2.Show()
                btnupdate.Show()
                Button1.Show()
                Button7.Hide()
                DataGridView3testwise.Rows.Clear()
                DataGridView1.Rows.Clear()
                ' Button state is set before loading here, so it stays in place even if the lookup
                ' below throws.
                If txtprinttype.Text = "RE-PRINT" Then
                    Button10.Show()
                    btnok.Hide()
                    Button1.Hide()
                    Button7.Hide()
                    btnupdate.Hide()
                Else
                    Button10.Hide()
                End If
                Dim SS As New DataSet
                Dim mm As String = "select * from moneyreceiptamt where recno=?"
                Dim DA As New OleDbDataAdapter(mm, cnt)
                DA.SelectCommand.Parameters.AddWithValue("?", Val(txtrecno.Text))
                Dim CB As New OleDbCommandBuilder(DA)
                ' Same ordinal column mapping as the Enter path. A missing receipt makes Rows(0)
                ' throw into the Catch.
                DA.Fill(SS, "moneyreceiptamt")
                DateTimePicker1recdate.Text = SS.Tables(0).Rows(0)(1)
                cmbtype.Text = SS.Tables(0).Rows(0)(2)
                cmbname.Text = SS.Tables(0).Rows(0)(3)
                txtdueamt.Text = SS.Tables(0).Rows(0)(4)
                txtrecamt.Text = SS.Tables(0).Rows(0)(5)
                txtdisamt.Text = SS.Tables(0).Rows(0)(6)
                txtbalancerec.Text = SS.Tables(0).Rows(0)(7)
                txtremarks.Text = SS.Tables(0).Rows(0)(8)
                Label3vou.Text = SS.Tables(0).Rows(0)(9)
                txtregnook.Text = SS.Tables(0).Rows(0)(10)
                cmbregno.Text = SS.Tables(0).Rows(0)(10)
                cmbbank.Text = SS.Tables(0).Rows(0)(11)
                txtchddno.Text = SS.Tables(0).Rows(0)(12)
                txtadjustno.Text = SS.Tables(0).Rows(0)(13)
                txtadjusttype.Text = SS.Tables(0).Rows(0)(14)
                lblusermake.Text = SS.Tables(0).Rows(0)(15)
                txtcashpay.Text = SS.Tables(0).Rows(0)(17)
                txtotherpay.Text = SS.Tables(0).Rows(0)(18)
                txtregmaxbillno.Text = SS.Tables(0).Rows(0)(19)
                cmd = New OleDbCommand("select * from receipttype where entryno=?", cnt)
                cmd.Parameters.AddWithValue("?", Val(txtrecno.Text))
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader(0)) Then
                        DataGridView1.Rows.Add(0, 0, 0, 0)
                        txttotalamttest.Text = 0
                    Else
                        DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3))
                        ' Each line's field 1 is added to the total, which decides the lock below.
                        txttotalamttest.Text = Val(txttotalamttest.Text) + reader(1)
                    End If
                End While
                reader.Close()
                ' Uses the same four-table fee lookup as the Enter path, in the same overwrite
                ' order.
                For iss As Integer = 0 To DataGridView1.Rows.Count - 1 Step +1
                    cmd = New OleDbCommand("select f.feeamt from feesetup f,registration r where f.nameoffee=r.patienttype and r.regid=?", cnt)
                    cmd.Parameters.AddWithValue("?", DataGridView1.Rows(iss).Cells(3).Value)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        DataGridView1.Rows(iss).Cells(4).Value = reader(0)
                    End While
                    reader.Close()


                    cmd = New OleDbCommand("select charge from servicename where servicename=?", cnt)
                    cmd.Parameters.AddWithValue("?", DataGridView1.Rows(iss).Cells(0).Value & "")
                    reader = cmd.ExecuteReader
                    While reader.Read
                        DataGridView1.Rows(iss).Cells(4).Value = reader(0)
                    End While
                    reader.Close()


                    cmd = New OleDbCommand("select nettestcost from testname where testname=?", cnt)
                    cmd.Parameters.AddWithValue("?", DataGridView1.Rows(iss).Cells(0).Value & "")
                    reader = cmd.ExecuteReader
                    While reader.Read
                        DataGridView1.Rows(iss).Cells(4).Value = reader(0)
                    End While
                    reader.Close()


                    cmd = New OleDbCommand("select diagnosticcharge from diagnosticname where diagnosticname=?", cnt)
                    cmd.Parameters.AddWithValue("?", DataGridView1.Rows(iss).Cells(0).Value & "")
                    reader = cmd.ExecuteReader
                    While reader.Read
                        DataGridView1.Rows(iss).Cells(4).Value = reader(0)
                    End While
                    reader.Close()

                Next

                ' regbillno is not selected here, so txtregmaxbillno keeps the value from
                ' moneyreceiptamt column 19.
                cmd = New OleDbCommand("select namepatient,refby,age,sex,dateofbirth,address1,mob1,regid,consltant,patienttype,barcodeno,manualregno from registration where regid=" & Val(txtregno.Text) & "", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    txtregnognomanual.Text = reader(11) & ""
                End While
                reader.Close()
                ' Locks the receipt fields when lines exist and btnupdate is disabled. Unlike the
                ' Enter path, Button10 is left as the RE-PRINT check set it.
                If txttotalamttest.Text > 0 Then
                    If btnupdate.Enabled = False Then
                        cmbtype.Enabled = False
                        cmbname.Enabled = False
                        txtpatient.Enabled = False
                        txtdueamt.Enabled = False
                        txtdisamt.Enabled = False
                        txtbalancerec.Enabled = False
                        txtremarks.Enabled = False
                        txttotalamttest.Enabled = False
                        txtrecamt.Enabled = False
                        txtregnook.Enabled = False
                    End If
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

End Class
