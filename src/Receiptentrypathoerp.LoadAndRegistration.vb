' Sets up a receipt entry screen and moves the user through it by keyboard. On load it hides the
' edit, delete and extra-payment controls. It fills the account, registration and service lists
' from the database, proposes the next receipt number and applies the signed-in user's locks.
' Every query reuses the same cmd and reader over cnt, so each reader is closed before the next
' ExecuteReader. Enter on the date picker or patient name opens an owned patient list bound to ds
' when no registration number is chosen, and otherwise moves focus forward. The payment combo
' switches between the cash path and the GroupBox6 path.
Partial Public Class receiptentrypathoerp
    Inherits System.Windows.Forms.Form

    Private Sub expensesentryhospital_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        btndelete.Hide()
        GroupBox3.Hide()
        GroupBox6.Hide()
        PictureBox1.Hide()
        GroupBox2.Hide()
        btnupdate.Hide()
        txtaddress1.Enabled = False
        txtmob1.Enabled = False
        txtpateintname.Enabled = False

        ' Only accounts whose group is BANK are listed here. The payment handlers below compare
        ' against the text CASH.
        cmd = New OleDb.OleDbCommand("select accname from accountnameentry where accgroup='BANK'", cnt)

        reader = cmd.ExecuteReader()
        While reader.Read
            cmbcashcredit.Items.Add(reader.Item(0))

        End While
        reader.Close()
        ''max receipt no

        cmd = New OleDb.OleDbCommand("select max(recno)+1 from moneyreceiptamt", cnt)

        reader = cmd.ExecuteReader()
        While reader.Read
            If IsDBNull(reader.Item(0)) Then
                txtentryno.Text = 1
            Else
                txtentryno.Text = reader.Item(0)

            End If
        End While
        reader.Close()

        ' Both bounds are the same homepage date, so only that single day's registrations are
        ' listed. The dates are written month-day-year inside # delimiters as date literals.
        cmd = New OleDb.OleDbCommand("select distinct regid from registration where regdate between #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# and #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# order by regid asc", cnt)

        reader = cmd.ExecuteReader()
        While reader.Read
            txtregno.Items.Add(reader.Item(0))
        End While
        reader.Close()

        ' Names from five tables are appended to one combo in query order. servicename contributes
        ' its first column, and the other four contribute their second.
        cmd = New OleDb.OleDbCommand("select * from testname", cnt)

        reader = cmd.ExecuteReader()
        While reader.Read
            cmbservicename.Items.Add(reader.Item(1))
        End While
        reader.Close()

        cmd = New OleDb.OleDbCommand("select * from servicename", cnt)

        reader = cmd.ExecuteReader()
        While reader.Read
            cmbservicename.Items.Add(reader.Item(0))
        End While
        reader.Close()

        cmd = New OleDb.OleDbCommand("select * from diagnosticname", cnt)

        reader = cmd.ExecuteReader()
        While reader.Read
            cmbservicename.Items.Add(reader.Item(1))
        End While
        reader.Close()
        cmd = New OleDb.OleDbCommand("select * from roomname", cnt)

        reader = cmd.ExecuteReader()
        While reader.Read
            cmbservicename.Items.Add(reader.Item(1))
        End While
        reader.Close()
        cmd = New OleDb.OleDbCommand("select * from doctorconsltantnameentry", cnt)

        reader = cmd.ExecuteReader()
        While reader.Read
            cmbservicename.Items.Add(reader.Item(1))
        End While
        reader.Close()

        'user locks
        cmd = New OleDb.OleDbCommand("select moneyn,moneyu,moneyd,regreceivefeeamt,lockdatesamplevourec from userlock where username=?", cnt)
        cmd.Parameters.AddWithValue("@username", homepage.Label2user.Text)
        reader = cmd.ExecuteReader()
        ' A stored 1 disables the matching control and any other value enables it. If the user has
        ' no row, the loop never runs and each control keeps its current Enabled state.
        While reader.Read
            If reader.Item(0) = 1 Then
                btnok.Enabled = False
            Else
                btnok.Enabled = True
            End If
            If reader.Item(1) = 1 Then
                btnupdate.Enabled = False

            Else
                btnupdate.Enabled = True

            End If
            If reader.Item(2) = 1 Then
                Button1.Enabled = False
            Else
                Button1.Enabled = True
            End If
            If reader.Item(3) = 1 Then
                txtamount.Enabled = False

            Else
                txtamount.Enabled = True

            End If
            If reader.Item(4) = 1 Then
                DateTimePicker1from.Enabled = False

            Else
                DateTimePicker1from.Enabled = True

            End If

        End While
        reader.Close()


        ' Focus starts on the date picker, the first step of the keyboard flow.
        DateTimePicker1from.Select()


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ipdservice.ipdserviceedit()
        Close()
    End Sub
    ''' <summary>
    ''' Escape closes the form. Enter with no registration number opens the patient list. The list
    ''' is added as an owned form, and its grid gets the patientreglistpatho table with two columns
    ''' sized. sign is reset to 0.
    ''' </summary>
    Private Sub DateTimePicker1from_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        If e.KeyCode = Keys.Escape Then
            Close()
        End If

        If e.KeyCode = Keys.Enter Then

            If txtregno.Text = "" Then
                Dim frm As New pathoerppateintlist
                AddOwnedForm(frm)
                frm.Show()

                frm.DataGridView1.DataSource = ds.Tables("patientreglistpatho")

                frm.DataGridView1.Columns(0).Width = 100
                frm.DataGridView1.Columns(1).Width = 500

                sign = 0
            Else
                txtpateintname.BackColor = Color.AliceBlue
                txtpateintname.BackColor = Color.LightGray
                txtpateintname.Select()
            End If
        End If
    End Sub

    Private Sub DateTimePicker1from_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    ''' <summary>
    ''' Escape here only returns focus to the date picker; it does not close. Enter behaves like the
    ''' date picker's handler but sizes four grid columns and, with a registration number present,
    ''' moves on to the payment combo.
    ''' </summary>
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpateintname.KeyDown
        If e.KeyCode = Keys.Escape Then
            DateTimePicker1from.Select()

        End If

        If e.KeyCode = Keys.Enter Then

            If txtregno.Text = "" Then
                Dim frm As New pathoerppateintlist
                AddOwnedForm(frm)
                frm.Show()

                frm.DataGridView1.DataSource = ds.Tables("patientreglistpatho")

                frm.DataGridView1.Columns(0).Width = 100
                frm.DataGridView1.Columns(1).Width = 500
                frm.DataGridView1.Columns(2).Width = 200
                frm.DataGridView1.Columns(3).Width = 200
                sign = 0
            Else
                txtpateintname.BackColor = Color.AliceBlue
                cmbcashcredit.BackColor = Color.LightGray
                cmbcashcredit.Select()
            End If

        End If
        ' Backspace opens the patient list whether or not a registration number is set.
        If e.KeyCode = Keys.Back Then

            Dim frm As New pathoerppateintlist
            AddOwnedForm(frm)
            frm.Show()

            frm.DataGridView1.DataSource = ds.Tables("patientreglistpatho")

            frm.DataGridView1.Columns(0).Width = 100
            frm.DataGridView1.Columns(1).Width = 500
            frm.DataGridView1.Columns(2).Width = 200
            frm.DataGridView1.Columns(3).Width = 200
            sign = 0
        End If

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtpateintname.TextChanged

    End Sub

    ''' <summary>
    ''' Opening the list on focus lets the user pick a payment account straight away with the arrow
    ''' keys and Enter.
    ''' </summary>
    Private Sub cmbregno_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbcashcredit.GotFocus
        cmbcashcredit.DroppedDown = True
    End Sub

    Private Sub cmbregno_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbcashcredit.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' The comparison is exact, so only the text CASH takes the amount path. Any other
            ' entry, including an empty one, shows GroupBox6.
            If cmbcashcredit.Text = "CASH" Then
                GroupBox6.Hide()
                cmbcashcredit.BackColor = Color.AliceBlue
                txtamount.BackColor = Color.Yellow
                txtamount.Select()
            Else
                GroupBox6.Show()
                txtcashpay.Select()
            End If

        Else

        End If
    End Sub

    ''' <summary>
    ''' Changing the selection also zeroes the field for the path not taken. CASH sets txtotherpay
    ''' to 0 and any other account sets txtcashpay to 0, so a leftover value from the other path is
    ''' cleared. Assigning the number 0 to Text stores "0".
    ''' </summary>
    Private Sub cmbregno_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbcashcredit.SelectedIndexChanged
        If cmbcashcredit.Text = "CASH" Then
            GroupBox6.Hide()
            txtotherpay.Text = 0
            txtamount.Select()
        Else
            GroupBox6.Show()
            txtcashpay.Text = 0
            txtcashpay.Select()
        End If
    End Sub

    Private Sub TextBox3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtchddno.KeyDown
        ' Enter clears the highlight here and marks txtremarks yellow as the next field to fill.
        If e.KeyCode = Keys.Enter Then
            txtchddno.BackColor = Color.White
            txtremarks.BackColor = Color.Yellow
            txtremarks.Select()
        End If
    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtchddno.TextChanged

    End Sub


End Class
