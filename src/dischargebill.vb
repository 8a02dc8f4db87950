' Handles the discharge-bill form. On load it hides or disables several controls and fills four
' combo boxes with distinct values, read one query after another through the shared cmd, reader
' and cnt objects. Pressing Enter in cmbregno, or changing its selection, hands control to
' dischargebillnewentry. Button2 deletes the saved discharge bill identified by cmbrednoedit and
' txtregmaxbillno, resets the discharge flag in ipdservice, and writes an audit row to userwork
' using the user name and time shown on homepage. In the discharge date, medicine and sponsor
' fields, Enter is turned into Tab so data entry can move through the form by keyboard.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports CrystalDecisions
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine


Partial Public Class dischargebill
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Filled on load with the distinct account names whose group is INSURANCE; pressing Enter in
    ''' it moves focus to the next control.
    ''' </summary>
    Friend WithEvents cmbsponsarname As System.Windows.Forms.ComboBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents cmbmedicine As System.Windows.Forms.TextBox
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents lbldischargetime As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1dischargedate As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' Supplies the bill number that, together with the registration number in cmbrednoedit,
    ''' selects the rows that Button2 deletes or resets.
    ''' </summary>
    Friend WithEvents txtregmaxbillno As System.Windows.Forms.TextBox
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents txtmanualregno As System.Windows.Forms.TextBox
    Friend WithEvents txttotaltaxamt As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    ''' <summary>
    ''' Hidden as soon as the form loads.
    ''' </summary>
    Friend WithEvents DataGridView3regietails As System.Windows.Forms.DataGridView
    Friend WithEvents Column29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents cmbformatname As System.Windows.Forms.ComboBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    ''' <summary>
    ''' Disabled on load, so the user cannot change this second discharge date directly.
    ''' </summary>
    Friend WithEvents DateTimePicker1duschargedate2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents txtdischargebillno2 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Enter here and a change of selection both run dischargebillnewentry, so typing a number and
    ''' pressing Enter takes the same path as picking one from the list.
    ''' </summary>
    Private Sub cmbregno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbregno.KeyDown
        If e.KeyCode = Keys.Enter Then
            dischargebillnewentry()
        End If
    End Sub

    '*****************BASE STARTED***********************
    Private Sub cmbregno_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbregno.SelectedIndexChanged
        dischargebillnewentry()
    End Sub

    '*****************BASE ENDS***************************
    Private Sub dischargebill_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Starts the form with several controls hidden or disabled; cmbrednoedit is still filled
        ' below even though it is disabled here.
        DateTimePicker1duschargedate2.Enabled = False
        DataGridView3regietails.Hide()
        txtadmitdate.Enabled = False
        Button12.Hide()
        Button5.Hide()
        cmbrednoedit.Enabled = False

        PictureBox1.Hide()
        GroupBox4.Hide()

        Button2.Hide()
        Button4.Hide()


        ' The four queries reuse cmd and reader in turn, and each reader is closed before the next
        ' ExecuteReader because an ADO.NET connection generally allows one open reader at a time.
        ' An exception in any query shows its message and skips the remaining queries, so the
        ' later combo boxes stay empty.
        Try
            cmd = New OleDbCommand("select distinct regnoipd from dischargebill", cnt)
            reader = cmd.ExecuteReader
            While reader.Read

                ' Lists only registration numbers that already have a discharge bill, which is the
                ' set the delete path in Button2 works from.
                cmbrednoedit.Items.Add(reader.Item(0))
            End While
            reader.Close()

            ' Sorted ascending, unlike the other three lists, which keep whatever order the
            ' database returns.
            cmd = New OleDbCommand("select distinct regnoipd from ipdservice order by regnoipd asc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read

                cmbregno.Items.Add(reader.Item(0))
            End While
            reader.Close()

            cmd = New OleDbCommand("select distinct medicinetime from advicemecicinetime", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbtime.Items.Add(reader.Item(0))
            End While
            reader.Close()

            cmd = New OleDbCommand("select distinct accname from accountnameentry where accgroup='INSURANCE'", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbsponsarname.Items.Add(reader.Item(0))
            End While
            reader.Close()


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' The text "0" counts as no selection. Any other text, including an empty box, goes on to
        ' the confirmation prompt.
        If cmbrednoedit.Text = "0" Then
            AddOwnedForm(massagealert)
            massagealert.Show()
            massagealert.lblalertname.Text = "Please Select Reg No"
            cmbrednoedit.Select()


        ElseIf MsgBox("DO YOU WANT TO BIILL DELETE : " + cmbrednoedit.Text + " ", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then


            Try

                ' OleDb binds ? placeholders by position, not by name, so parameters must be added
                ' in the order the placeholders appear; the @ names are only labels.
                cmd = New OleDbCommand("delete from dischargebill where regnoipd=? and regbillno=?", cnt)
                cmd.Parameters.AddWithValue("@regnoipd", cmbrednoedit.Text)
                cmd.Parameters.AddWithValue("@regbillno", txtregmaxbillno.Text)
                cmd.ExecuteNonQuery()

                ' Concatenating 0 puts the literal text dischargeyesno=0 into the SQL; only the
                ' two keys are passed as parameters.
                cmd = New OleDbCommand("update dischargebill set dischargeyesno=" & 0 & " where regnoipd=? and regbillno=?", cnt)
                cmd.Parameters.AddWithValue("@regnoipd", cmbrednoedit.Text)
                cmd.Parameters.AddWithValue("@regbillno", txtregmaxbillno.Text)
                cmd.ExecuteNonQuery()

                ' Sets the discharge flag to 0 on the patient's ipdservice rows that carry the
                ' same registration and bill numbers.
                cmd = New OleDbCommand("update ipdservice set dischargeyesno=" & 0 & " where regnoipd=? and regbillno=?", cnt)
                cmd.Parameters.AddWithValue("@regnoipd", cmbrednoedit.Text)
                cmd.Parameters.AddWithValue("@regbillno", txtregmaxbillno.Text)
                cmd.ExecuteNonQuery()

                ' The first two columns are fixed as DISCHARGE and DELETE. The eight placeholders
                ' then take, in order, the registration number, discharge date, registration
                ' number again, name, amount, user name, work time and today's date. Because no
                ' column list is given, this order must match the column order of userwork.
                cmd = New OleDbCommand("insert into userwork values('DISCHARGE','DELETE',?,?,?,?,?,?,?,? )", cnt)
                cmd.Parameters.AddWithValue("@regno", cmbrednoedit.Text)
                cmd.Parameters.AddWithValue("@workdate", DateTimePicker1dischargedate.Text)
                cmd.Parameters.AddWithValue("@regno2", cmbrednoedit.Text)
                cmd.Parameters.AddWithValue("@name", txtname.Text)
                cmd.Parameters.AddWithValue("@amount", txtamounttotal.Text)
                cmd.Parameters.AddWithValue("@username", homepage.Label2user.Text)
                cmd.Parameters.AddWithValue("@worktime", homepage.lbltime.Text)
                ' In a custom format string the slash is replaced by the current culture's date
                ' separator, so the stored text depends on the machine's settings.
                cmd.Parameters.AddWithValue("@entrydate", Now.Date.ToString("dd/MM/yyyy"))
                cmd.ExecuteNonQuery()
                ' Runs only if all four commands succeed. A failure stops at the failing command,
                ' and the commands already executed stay applied.
                DataGridView1.Rows.Clear()

            Catch ex As Exception
                MsgBox(ex.Message)

            End Try

        End If
    End Sub

    ''' <summary>
    ''' One handler serves three controls: Enter is sent on as a Tab keystroke, so focus moves to
    ''' the next control in tab order.
    ''' </summary>
    Private Sub DateTimePicker1dischargedate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1dischargedate.KeyDown, cmbmedicine.KeyDown, cmbsponsarname.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub
End Class
