' Handles keyboard entry and field behaviour on the registration form, and deletes a registration
' or loads one back into the form. Pressing Enter in some fields fills in a derived value, such as
' gender from the title, birth date from the age, or a full city name from a short code, and then
' moves focus on. Clicking a row in DataGridView3 fills the fields from the matching registration
' row and then looks up the fee for the patient type. Changes to the fee or payment boxes keep the
' paid and dues totals in step. Delete first checks ipdservice through the shared connection
' command and reader, then removes the row, writes a userwork entry and deletes the patient
' picture.
Imports System
Imports System.IO
Imports System.Data.OleDb
Imports System.Data
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Partial Public Class registrationnewerp
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' On Enter, the titles Ms, Miss, Shrimati or Kumari set gender to Female. Any other text,
    ''' including an empty box or a different case, sets Male. Focus then goes to the name box.
    ''' </summary>
    Private Sub cmbtitle_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbtitle.KeyDown
        If e.KeyCode = Keys.Enter Then
            If cmbtitle.Text = "Ms" Or cmbtitle.Text = "Miss" Or cmbtitle.Text = "Shrimati" Or cmbtitle.Text = "Kumari" Then
                cmbgender.Text = "Female"
            Else
                cmbgender.Text = "Male"
            End If
            txtname.Select()
        End If
    End Sub
    Private Sub cmbtitle_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbtitle.SelectedIndexChanged

    End Sub
    ''' <summary>
    ''' Counts back from the current moment to give an approximate birth date. The unit must be
    ''' exactly "YEARS"/"Y", "DAY"/"D" or "MONTH"/"M", or the date is left as it was. For example, 5
    ''' with "Y" gives today minus five years. Val turns an empty box into 0, which sets the date to
    ''' now.
    ''' </summary>
    Private Sub txtage_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtyear.KeyDown

        If e.KeyCode = Keys.Enter Then

            If txtyearmode.Text = "YEARS" Or txtyearmode.Text = "Y" Then
                ' AddYears and AddMonths take whole numbers, so a fractional age is rounded here.
                ' AddDays keeps the fraction.
                datetimetxtdateofbirth.Text = Now.AddYears(-Val(txtyear.Text))
            End If

            If txtyearmode.Text = "DAY" Or txtyearmode.Text = "D" Then
                datetimetxtdateofbirth.Text = Now.AddDays(-Val(txtyear.Text))
            End If

            If txtyearmode.Text = "MONTH" Or txtyearmode.Text = "M" Then
                datetimetxtdateofbirth.Text = Now.AddMonths(-Val(txtyear.Text))

            End If

            txtyearmode.Select()
        End If
    End Sub
    ''' <summary>
    ''' Lets through digits (codes 48–57), backspace (8) and a period (46). Any other key is dropped
    ''' by setting Handled.
    ''' </summary>
    Private Sub txtage_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtyear.KeyPress
        If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then
        ElseIf Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
            e.Handled = True
        End If
        ' A second period is refused, so "12.5" can be typed but "12.5." cannot.
        If Asc(e.KeyChar) = 46 And txtyear.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub
    Private Sub txtage_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtyear.TextChanged


    End Sub

    ''' <summary>
    ''' Same digit, backspace and single-period filter as the age box, applied to weight.
    ''' </summary>
    Private Sub txtweight_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtweight.KeyPress
        If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then
        ElseIf Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 46 And txtweight.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub
    Private Sub txtweight_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtweight.TextChanged

    End Sub
    ''' <summary>
    ''' Same digit, backspace and single-period filter, applied to height.
    ''' </summary>
    Private Sub txtheight_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtheight.KeyPress
        If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then
        ElseIf Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 46 And txtheight.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub
    Private Sub txtheight_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtheight.TextChanged

    End Sub

    ''' <summary>
    ''' On Enter, expands the codes PTN, PHU and DNA to full city names. The match is exact and
    ''' case-sensitive, and other text is kept as typed. Focus skips the state box when it is
    ''' disabled.
    ''' </summary>
    Private Sub txtcity_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtcity.KeyDown
        If e.KeyCode = Keys.Enter Then


            If txtcity.Text = "PTN" Then
                txtcity.Text = "PATNA"
            End If
            If txtcity.Text = "PHU" Then
                txtcity.Text = "PHULWARI SHARIF"
            End If
            If txtcity.Text = "DNA" Then
                txtcity.Text = "DANAPUR"
            End If
            If txtstate.Enabled = False Then
                txtmob1.Select()
            Else
                txtstate.Select()
            End If

        End If
    End Sub
    Private Sub txtcity_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcity.SelectedIndexChanged

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try

            ' Refuses to delete when an ipdservice row with this registration and bill number has
            ' a regnoipd equal to cell 1 of the selected report-grid row. The reader is closed
            ' before the early return so the shared reader can be reused.
            connection.cmd = New OleDbCommand("select regnoipd from ipdservice where regnoipd=? and regbillno=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("@regnoipd", txtregno.Text)
            connection.cmd.Parameters.AddWithValue("@regbillno", Val(txtbillno.Text))
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                If connection.reader.Item(0) = DataGridView1registrationrpt.CurrentRow.Cells(1).Value Then
                    Me.AddOwnedForm(massagealert)
                    massagealert.Show()
                    massagealert.lblalertname.Text = "Sorry No Delete Becouse Patient Shift In ' IPD/DISCHARGE '"

                    connection.reader.Close()
                    Return
                End If
            End While
            connection.reader.Close()
        Catch ex As Exception
            ' The reader is closed only if it is still open, because Close on an already closed or
            ' never-opened reader is not needed here.
            If connection.reader IsNot Nothing AndAlso Not connection.reader.IsClosed Then
                connection.reader.Close()
            End If
            MsgBox(ex.Message)
            Return
        End Try
        ' If the IPD check throws, the error is shown and this prompt does not come up.
        If MsgBox("S U C C E S S - D E L E T E", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                ' The delete uses the registration and bill numbers from the text boxes. The log
                ' entry and the picture name below come from the report grid's current row
                ' instead.
                connection.cmd = New OleDbCommand("delete from  registration where regid=? and regbillno=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("@regid", txtregno.Text)
                connection.cmd.Parameters.AddWithValue("@regbillno", Val(txtbillno.Text))
                connection.cmd.ExecuteNonQuery()

                ' OleDb binds "?" markers by position and ignores the @p names. The seven
                ' parameters must therefore be added in column order: four values, the literal 0,
                ' then three more.
                connection.cmd = New OleDbCommand("insert into userwork values('REG','DELETE',?,?,?,?," & 0 & ",?,?,? )", connection.cnt)
                connection.cmd.Parameters.AddWithValue("@p1", DataGridView1registrationrpt.CurrentRow.Cells(1).Value)
                connection.cmd.Parameters.AddWithValue("@p2", homepage.DATETIMEPIKER1today.Text)
                connection.cmd.Parameters.AddWithValue("@p3", DataGridView1registrationrpt.CurrentRow.Cells(1).Value)
                connection.cmd.Parameters.AddWithValue("@p4", DataGridView1registrationrpt.CurrentRow.Cells(2).Value)
                connection.cmd.Parameters.AddWithValue("@p5", homepage.Label2user.Text)
                connection.cmd.Parameters.AddWithValue("@p6", homepage.lbltime.Text)
                connection.cmd.Parameters.AddWithValue("@p7", homepage.DATETIMEPIKER1today.Text)
                connection.cmd.ExecuteNonQuery()

                ' The picture path matches the one loaded when a record is shown. File.Delete does
                ' not throw when the file is absent.
                File.Delete(Application.StartupPath & "\" & "patientpic" & "\" & DataGridView1registrationrpt.CurrentRow.Cells(1).Value & ".jpg") 'DELETE PICTURE OF PATENTE
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
    Private Sub DataGridView3_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellContentClick
        Try
            ' Shows the delete button (Button4) and Button3 and hides Button1 once an existing
            ' record is picked.
            Button4.Show()
            Button3.Show()

            Button1.Hide()
            txttimeedit.Text = ""
            RadioButton5.Checked = True
            Dim cmdf3 As String
            Dim dss3 As DataSet
            Dim adf3 As OleDbDataAdapter
            Dim cmddf3 As OleDbCommandBuilder
            dss3 = New DataSet
            ' Val turns the grid cells into numbers, so a non-numeric cell becomes 0. If no row
            ' matches, Rows(0) below throws, the message box shows the error, and the fee lookup
            ' further down still runs.
            cmdf3 = "select * from registration where regid=" & Val(DataGridView3.CurrentRow.Cells(1).Value) & " and regbillno=" & Val(DataGridView3.CurrentRow.Cells(2).Value) & ""
            adf3 = New OleDbDataAdapter(cmdf3, connection.cnt)
            cmddf3 = New OleDbCommandBuilder(adf3)
            adf3.Fill(dss3, "registration")

            ' Columns are read by position, so this mapping follows the table's column order.
            ' Columns 15, 33–35 and 42–44 are skipped. A null in any column throws on assignment
            ' and stops the fill at that field.
            cmbondnewgroup.Text = dss3.Tables(0).Rows(0).Item(0)
            DATETIMEPIKERreg.Text = dss3.Tables(0).Rows(0).Item(1)
            txtregno.Text = dss3.Tables(0).Rows(0).Item(2)
            cmbbarcodeserach.Text = dss3.Tables(0).Rows(0).Item(2)
            cmbrefby.Text = dss3.Tables(0).Rows(0).Item(3)
            cmbcatogryofpatient.Text = dss3.Tables(0).Rows(0).Item(4)
            txtname.Text = dss3.Tables(0).Rows(0).Item(5)
            cmbselectrelation.Text = dss3.Tables(0).Rows(0).Item(6)
            txtnameofrelation.Text = dss3.Tables(0).Rows(0).Item(7)
            txtaddress1.Text = dss3.Tables(0).Rows(0).Item(8)
            txtaddress2.Text = dss3.Tables(0).Rows(0).Item(9)
            txtcity.Text = dss3.Tables(0).Rows(0).Item(10)
            txtstate.Text = dss3.Tables(0).Rows(0).Item(11)
            txtmob1.Text = dss3.Tables(0).Rows(0).Item(12)
            txtyearmode.Text = dss3.Tables(0).Rows(0).Item(13)
            cmboccupation.Text = dss3.Tables(0).Rows(0).Item(14)
            txtyear.Text = dss3.Tables(0).Rows(0).Item(16)
            cmbgender.Text = dss3.Tables(0).Rows(0).Item(17)
            txtheight.Text = dss3.Tables(0).Rows(0).Item(18)
            txtweight.Text = dss3.Tables(0).Rows(0).Item(19)

            txtremarks.Text = dss3.Tables(0).Rows(0).Item(20)

            txtpaidfee.Text = dss3.Tables(0).Rows(0).Item(21)
            txtrefroomno.Text = dss3.Tables(0).Rows(0).Item(22)
            cmbdiagnosis.Text = dss3.Tables(0).Rows(0).Item(23)
            cmbconsltantby.Text = dss3.Tables(0).Rows(0).Item(24)
            cmbpatienttype.Text = dss3.Tables(0).Rows(0).Item(25)
            txtbarcode.Text = dss3.Tables(0).Rows(0).Item(26)

            txtno.Text = dss3.Tables(0).Rows(0).Item(27)
            cmbmarotalstatus.Text = dss3.Tables(0).Rows(0).Item(28)
            lblusermake.Text = dss3.Tables(0).Rows(0).Item(29)
            txttimeedit.Text = dss3.Tables(0).Rows(0).Item(30)
            txtspo2.Text = dss3.Tables(0).Rows(0).Item(31)
            txtprbpm.Text = dss3.Tables(0).Rows(0).Item(32)
            txtmanualregno.Text = dss3.Tables(0).Rows(0).Item(36)
            txtcashpay.Text = dss3.Tables(0).Rows(0).Item(37)
            txtotherpay.Text = dss3.Tables(0).Rows(0).Item(38)
            cmbbank.Text = dss3.Tables(0).Rows(0).Item(39)
            txtchddno.Text = dss3.Tables(0).Rows(0).Item(40)
            txtbillno.Text = dss3.Tables(0).Rows(0).Item(41)
            txtrighteye.Text = dss3.Tables(0).Rows(0).Item(45) 'Right  Eye 
            txtlefteye.Text = dss3.Tables(0).Rows(0).Item(46)  'Left  Eye
            txtdiscountamt.Text = dss3.Tables(0).Rows(0).Item(47)
            txtdisper.Text = dss3.Tables(0).Rows(0).Item(48)
            ' Column 30 feeds both the edit-time text box and the time picker.
            DateTimePicker4edittime.Text = dss3.Tables(0).Rows(0).Item(30)

            ' The photo is named after the registration number put into cmbbarcodeserach above.
            ' When it is missing, noregpic.jpg is shown; if that file is also missing, Load throws
            ' and the error is shown.
            If System.IO.File.Exists(Application.StartupPath & "\" & "patientpic" & "\" & cmbbarcodeserach.Text & ".jpg") Then
                picture1photo.Load(Application.StartupPath & "\" & "patientpic" & "\" & cmbbarcodeserach.Text & ".jpg")
            Else
                picture1photo.Load(Application.StartupPath & "\" & "patientpic" & "\" & "noregpic.jpg")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try

            ' Resetting to 0 means an unmatched patient type leaves a fee of 0. The change also
            ' fires txtcashpay_TextChanged, which recomputes paid and dues. If several fee rows
            ' match, the last one wins.
            txtviewfee.Text = 0

            connection.cmd = New OleDbCommand("select feeamt from feesetup where nameoffee=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("@nameoffee", cmbpatienttype.Text)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                txtviewfee.Text = Math.Round(connection.reader(0), 0)
            End While
            connection.reader.Close()
        Catch ex As Exception
            If connection.reader IsNot Nothing AndAlso Not connection.reader.IsClosed Then
                connection.reader.Close()
            End If
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Any key hides the report grid. Only Enter on an empty name raises the alert and keeps focus
    ''' here.
    ''' </summary>
    Private Sub txtname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtname.KeyDown
        DataGridView1registrationrpt.Hide()
        If e.KeyCode = Keys.Enter AndAlso txtname.Text = "" Then
            Me.AddOwnedForm(massagealert)
            massagealert.Show()
            massagealert.lblalertname.Text = "Please Enter Patient Name"
            txtname.Select()

        Else

        End If
    End Sub
    ''' <summary>
    ''' For an OLD patient this only sets the warning label; the keystroke itself is still accepted.
    ''' </summary>
    Private Sub txtname_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtname.KeyPress
        If cmbondnewgroup.Text = "OLD" Then
            Label141.Text = "< Sorry No Change Patient Name Becouse Patient Old >"
        Else

        End If
    End Sub
    ''' <summary>
    ''' Sets the same warning on every text change, including changes made when a record is loaded
    ''' into the box.
    ''' </summary>
    Private Sub txtname_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtname.TextChanged
        If cmbondnewgroup.Text = "OLD" Then
            Label141.Text = "< Sorry No Change Patient Name Becouse Patient Old >"
        Else

        End If
    End Sub
    Private Sub cmbregprevies_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbregprevies.KeyDown

    End Sub
    Private Sub cmbregprevies_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbregprevies.SelectedIndexChanged

    End Sub
    ''' <summary>
    ''' Shared by cmbondnewgroup and txtprbpm: Enter is turned into a simulated Tab so focus moves
    ''' to the next control.
    ''' </summary>
    Private Sub cmbondnewgroup_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbondnewgroup.KeyDown, txtprbpm.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    ''' <summary>
    ''' Paid is cash plus other pay, and dues is fee minus paid minus discount. For example, fee
    ''' 500, cash 300, other 100 and discount 50 give paid 400 and dues 50. This runs only when
    ''' cash, other pay or fee text changes; the discount is read at that moment.
    ''' </summary>
    Private Sub txtcashpay_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcashpay.TextChanged, txtotherpay.TextChanged, txtviewfee.TextChanged
        txtpaidfee.Text = Val(txtcashpay.Text) + Val(txtotherpay.Text)
        txtduesamt.Text = Val(txtviewfee.Text) - Val(Val(txtpaidfee.Text) + Val(txtdiscountamt.Text))
    End Sub

    Private Sub cmbpatienttype_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbpatienttype.SelectedIndexChanged
        Try
            ' Uses the form-level cmd, cnt and reader rather than the connection members used
            ' above. On an exception the reader is not closed here.
            cmd = New OleDbCommand("select feeamt from feesetup where nameoffee=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbpatienttype.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                ' Setting txtviewfee runs txtcashpay_TextChanged before the next line. That
                ' recomputes paid and dues from cash and other pay, and then paid is set to the
                ' fee.
                txtviewfee.Text = Math.Round(reader(0), 0)
                txtpaidfee.Text = Math.Round(reader(0), 0)
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
