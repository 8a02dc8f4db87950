' Loads an existing sample entry by its id number into the form, lists its test lines in a grid,
' and adds more tests or parameters with running amount, net and paid totals. The id combo's Enter
' and selection handlers both read the sampleentry row by column position into the fields. They
' then fill the grid from sampledetails and look up the matching money receipt number. The test
' and parameter combos add grid rows priced from the test tables and raise the totals. Every query
' shares the connection module's one command and reader, so each reader must be closed before the
' next command runs.
Imports System.Data.OleDb
Partial Public Class sampleentryold
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label4time As System.Windows.Forms.Label
    Friend WithEvents btndel As System.Windows.Forms.Button
    Friend WithEvents btnupdate As System.Windows.Forms.Button
    ''' <summary>
    ''' Button1 is hidden and btnupdate and btndel are shown whenever an existing entry is loaded,
    ''' switching the form from adding to editing.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtreceiptno As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents lblusermake As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker3dob As System.Windows.Forms.DateTimePicker
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents txttokenno As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Holds the test id looked up by name in CheckBox4's handler; it is reset to 0 first, so an
    ''' unknown test name lists parameters for id 0.
    ''' </summary>
    Dim testidshow As Decimal

    ''' <summary>
    ''' On Enter, loads the typed id. Val turns the combo text into a number, so "12abc" looks up id
    ''' 12 and text with no leading digits looks up 0. If no row matches, Rows(0) throws, the
    ''' message box shows the error, and fields not yet reached keep their earlier values.
    ''' </summary>
    Private Sub ComboBox1_KeyDown1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            Try
                Button1.Hide()
                btnupdate.Show()
                btndel.Show()

                ' Paid amount and grid are cleared before the query, so a failed lookup does not
                ' leave the previous entry's payment or lines showing.
                txtpaidamt.Text = 0
                DataGridView1username.Rows.Clear()
                Dim ds As New DataSet
                Dim s As String = "select * from sampleentry where idno=?"
                Dim oledbda As OleDbDataAdapter
                oledbda = New OleDbDataAdapter(s, connection.cnt)
                oledbda.SelectCommand.Parameters.AddWithValue("?", Val(ComboBox1.Text))
                Dim oledbcmb As New OleDbCommandBuilder(oledbda)
                oledbda.Fill(ds, "sampleentry")

                ' Columns are read by position, so this mapping follows the column order of
                ' sampleentry; column 18 is skipped, and a DBNull in any read column makes its
                ' assignment throw into the catch.
                txtidno.Text = ds.Tables(0).Rows(0).Item(0)
                DATETIMEPIKER1testbooking.Text = ds.Tables(0).Rows(0).Item(1)
                cmbpatient.Text = ds.Tables(0).Rows(0).Item(2)
                txtage.Text = ds.Tables(0).Rows(0).Item(3)
                cmbyear.Text = ds.Tables(0).Rows(0).Item(4)
                cmbgender.Text = ds.Tables(0).Rows(0).Item(5)
                txtmob.Text = ds.Tables(0).Rows(0).Item(6)
                txtnic.Text = ds.Tables(0).Rows(0).Item(7)
                txtaddress.Text = ds.Tables(0).Rows(0).Item(8)
                cmbdoctor.Text = ds.Tables(0).Rows(0).Item(9)
                cmbperson.Text = ds.Tables(0).Rows(0).Item(10)
                txtamount.Text = ds.Tables(0).Rows(0).Item(11)
                txtdisper.Text = ds.Tables(0).Rows(0).Item(12)
                txtdisamt.Text = ds.Tables(0).Rows(0).Item(13)
                txtnetamt.Text = ds.Tables(0).Rows(0).Item(14)
                txtpaidamt.Text = ds.Tables(0).Rows(0).Item(15)
                txtdue.Text = ds.Tables(0).Rows(0).Item(16)
                DateTimePicker1.Text = ds.Tables(0).Rows(0).Item(17)

                ' Each sampledetails row becomes an EDIT grid row with its first eight columns and
                ' 0 in the last cell; cmbregno ends with column 7 of the last row read, or keeps
                ' its value when there are none.
                connection.cmd = New OleDbCommand("select * from sampledetails where idno=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", Val(txtidno.Text))
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read = True
                    DataGridView1username.Rows.Add("EDIT", connection.reader(0), connection.reader(1), connection.reader(2), _
                                                  connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), _
                                                  connection.reader(7), 0)
                    cmbregno.Text = connection.reader(7)
                End While
                connection.reader.Close()


                ' Receipt number defaults to 0; when several receipts match this id with type
                ' SAMPLE, the loop leaves the last one read.
                txtreceiptno.Text = 0
                connection.cmd = New OleDbCommand("select recno from moneyreceiptamt where adjustno=? and adjusttype='SAMPLE'", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", txtidno.Text)
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read = True
                    txtreceiptno.Text = connection.reader(0)
                End While
                connection.reader.Close()
                ' These later columns are read only after both readers are closed, so an error
                ' here still leaves the grid and receipt number already filled.
                lblusermake.Text = ds.Tables(0).Rows(0).Item(19)
                Label4time.Text = ds.Tables(0).Rows(0).Item(20)
                ' Column 21 equal to 1 ticks CheckBox5, whose own handler then enables the
                ' due-date picker.
                CheckBox5.Checked = (ds.Tables(0).Rows(0).Item(21) = 1)
                DateTimePicker2.Text = ds.Tables(0).Rows(0).Item(22)
                DateTimePicker3dob.Text = ds.Tables(0).Rows(0).Item(23)
                txttokenno.Text = ds.Tables(0).Rows(0).Item(24)
                txtconsl.Text = ds.Tables(0).Rows(0).Item(25)

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Picking an id from the list resets toggles and defaults, then loads the same fields as the
    ''' Enter handler, taking the id text straight from the combo and marking grid rows DEL instead
    ''' of EDIT.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Try
            ' Unticking these fires their CheckedChanged handlers, which lock the registration
            ' number and discount inputs and the due-date picker.
            RadioButton3.Checked = False
            cmbregno.Enabled = False
            Button1.Hide()
            btnupdate.Show()
            btndel.Show()

            RadioButton1.Checked = False
            RadioButton2.Checked = False
            txtdisper.Enabled = False
            txtpaidamt.Enabled = False
            CheckBox5.Checked = False

            ' Defaults are set before the load so they remain when the row lookup throws.
            txtpaidamt.Text = 0
            txttokenno.Text = 0
            txtconsl.Text = " "


            Dim ds As New DataSet
            Dim s As String = "select * from sampleentry where idno=?"
            Dim oledbda As OleDbDataAdapter
            oledbda = New OleDbDataAdapter(s, connection.cnt)
            oledbda.SelectCommand.Parameters.AddWithValue("?", Val(ComboBox1.Text))
            Dim oledbcmb As New OleDbCommandBuilder(oledbda)
            oledbda.Fill(ds, "sampleentry")

            txtidno.Text = ComboBox1.Text
            DATETIMEPIKER1testbooking.Text = ds.Tables(0).Rows(0).Item(1)
            cmbpatient.Text = ds.Tables(0).Rows(0).Item(2)
            txtage.Text = ds.Tables(0).Rows(0).Item(3)
            cmbyear.Text = ds.Tables(0).Rows(0).Item(4)
            cmbgender.Text = ds.Tables(0).Rows(0).Item(5)
            txtmob.Text = ds.Tables(0).Rows(0).Item(6)
            txtnic.Text = ds.Tables(0).Rows(0).Item(7)
            txtaddress.Text = ds.Tables(0).Rows(0).Item(8)
            cmbdoctor.Text = ds.Tables(0).Rows(0).Item(9)
            cmbperson.Text = ds.Tables(0).Rows(0).Item(10)
            txtamount.Text = ds.Tables(0).Rows(0).Item(11)
            txtdisper.Text = ds.Tables(0).Rows(0).Item(12)
            txtdisamt.Text = ds.Tables(0).Rows(0).Item(13)
            txtnetamt.Text = ds.Tables(0).Rows(0).Item(14)
            txtpaidamt.Text = ds.Tables(0).Rows(0).Item(15)
            txtdue.Text = ds.Tables(0).Rows(0).Item(16)
            DateTimePicker1.Text = ds.Tables(0).Rows(0).Item(17)
            lblusermake.Text = ds.Tables(0).Rows(0).Item(19)
            Label4time.Text = ds.Tables(0).Rows(0).Item(20)
            If ds.Tables(0).Rows(0).Item(21) = 1 Then
                CheckBox5.Checked = True
            Else
                CheckBox5.Checked = False
            End If


            DateTimePicker2.Text = ds.Tables(0).Rows(0).Item(22)
            DateTimePicker3dob.Text = ds.Tables(0).Rows(0).Item(23)
            txttokenno.Text = ds.Tables(0).Rows(0).Item(24)
            txtconsl.Text = ds.Tables(0).Rows(0).Item(25)


            txtreceiptno.Text = 0
            connection.cmd = New OleDbCommand("select recno from moneyreceiptamt where adjustno=? and adjusttype='SAMPLE'", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", txtidno.Text)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read = True
                txtreceiptno.Text = connection.reader(0)
            End While
            connection.reader.Close()


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' The grid and registration number are loaded after the Try block, so they still run when
        ' the entry lookup failed, and a database error here is not caught.
        DataGridView1username.Rows.Clear()
        txtidno.Text = ComboBox1.Text
        connection.cmd = New OleDbCommand("select * from sampledetails where idno=?", connection.cnt)
        connection.cmd.Parameters.AddWithValue("?", Val(txtidno.Text))

        connection.reader = connection.cmd.ExecuteReader
        While connection.reader.Read = True
            DataGridView1username.Rows.Add("DEL", connection.reader(0), connection.reader(1), connection.reader(2), _
                                           connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), _
                                           connection.reader(7), 0)
        End While
        connection.reader.Close()
        ' Uses SelectedItem rather than the text; with nothing selected CStr gives an empty
        ' string, which Val turns into 0.
        connection.cmd = New OleDbCommand("select patientregno from sampleentry where idno=?", connection.cnt)
        connection.cmd.Parameters.AddWithValue("?", Val(CStr(ComboBox1.SelectedItem)))
        connection.reader = connection.cmd.ExecuteReader
        While connection.reader.Read = True
            cmbregno.Text = connection.reader(0)
        End While
        connection.reader.Close()
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged

    End Sub

    ''' <summary>
    ''' The discount percent box is editable only while RadioButton2 is ticked, and ticking moves
    ''' focus to it.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked = True Then
            txtdisper.Enabled = True
            txtdisper.Select()
        Else
            txtdisper.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Enter adds the parameter typed in ComboBox2 as a priced line; F3 opens the testname form as
    ''' a form owned by this one.
    ''' </summary>
    Private Sub ComboBox2_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox2.KeyDown
        If e.KeyCode = Keys.Enter Then

            Try


                ' The testnamedetail table is tried first: only its first matching row is used,
                ' priced by remarks2, and the handler exits so the second lookup does not run.
                connection.cmd = New OleDbCommand("select tp.testid, tp.parameter,tp.remarks2 from testnamedetail tp, testname tn where tp.testid=tn.testid and parameter=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", Me.ComboBox2.Text)
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read = True
                    ' The price fills cells 3 and 4, followed by the form's id, booking date,
                    ' patient and registration number, with 0 in the last cell.
                    Me.DataGridView1username.Rows.Add("DEL", connection.reader(0), connection.reader(1), connection.reader(2), _
                                                   connection.reader(2), Me.txtidno.Text, Me.DATETIMEPIKER1testbooking.Text, Me.cmbpatient.Text, Me.cmbregno.Text, 0)
                    ' Each total adds the price; Val treats empty or non-numeric text as 0, so an
                    ' amount of 100 with a price of 50 becomes 150. The addition is late-bound, so
                    ' a DBNull price throws into the catch.
                    Me.txtamount.Text = Val(Me.txtamount.Text) + connection.reader(2)
                    Me.txtnetamt.Text = Val(Me.txtnetamt.Text) + connection.reader(2)
                    Me.txtpaidamt.Text = Val(Me.txtpaidamt.Text) + connection.reader(2)
                    Me.ComboBox2.Select()
                    ' The reader is closed before Exit Sub so the shared reader is free; an open
                    ' reader on the connection would make the next command fail.
                    connection.reader.Close()
                    Exit Sub
                End While
                connection.reader.Close()

                ' Used when the detail table had no match: every matching testnameparameter row is
                ' added as an Edit line priced at the test's net cost, and each one raises the
                ' totals.
                connection.cmd = New OleDbCommand("select tp.testid, tp.parametername1,tn.nettestcost from testnameparameter tp,testname tn where tp.testid=tn.testid and tp.parametername1=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", Me.ComboBox2.Text)
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read = True
                    Me.DataGridView1username.Rows.Add("Edit", connection.reader(0), connection.reader(1), connection.reader(2), _
                                                  connection.reader(2), Me.txtidno.Text, Me.DATETIMEPIKER1testbooking.Text, Me.cmbpatient.Text, Me.cmbregno.Text, 0)
                    Me.txtamount.Text = Val(Me.txtamount.Text) + connection.reader(2)
                    Me.txtnetamt.Text = Val(Me.txtnetamt.Text) + connection.reader(2)
                    Me.txtpaidamt.Text = Val(Me.txtpaidamt.Text) + connection.reader(2)
                    Me.ComboBox2.Select()

                End While
                connection.reader.Close()


            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If

        If e.KeyCode = Keys.F3 Then
            Me.AddOwnedForm(testname)
            testname.Show()
        End If

    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Ticked, ComboBox2 lists only the parameters of the test named in cmbtestname; unticked, it
    ''' lists every distinct parameter, with no Try around that query.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        If CheckBox4.Checked = True Then

            ComboBox2.Items.Clear()


            Try
                Me.ComboBox2.Items.Clear()
                Me.testidshow = 0

                ' If several tests share the name, the last id read is kept; if none match,
                ' testidshow stays 0.
                connection.cmd = New OleDbCommand("select testid from testname where testname=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", cmbtestname.Text)
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read = True
                    Me.testidshow = connection.reader(0)
                End While
                connection.reader.Close()

                connection.cmd = New OleDbCommand("select distinct parameter from testnamedetail where testid=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", Me.testidshow)
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read = True
                    Me.ComboBox2.Items.Add(connection.reader(0))
                End While
                connection.reader.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try


        Else
            Me.ComboBox2.Items.Clear()
            connection.cmd = New OleDbCommand("select distinct parameter from testnamedetail", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read = True
                Me.ComboBox2.Items.Add(connection.reader(0))
            End While
            connection.reader.Close()
        End If
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    ''' <summary>
    ''' DateTimePicker2 is editable only while CheckBox5 is ticked; the loaders set CheckBox5 from
    ''' the stored flag, so this handler also runs during a load.
    ''' </summary>
    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        If CheckBox5.Checked = True Then
            DateTimePicker2.Enabled = True
            DateTimePicker2.Select()
        Else
            DateTimePicker2.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Ticking proposes the highest regid plus one as the next registration number; an empty
    ''' registration table makes max return NULL, which becomes 1. Unticking resets the number to 0
    ''' and locks the box.
    ''' </summary>
    Private Sub CheckBox6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6.CheckedChanged
        If CheckBox6.Checked = True Then
            connection.cmd = New OleDbCommand("select max(regid)+1 from registration", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read = True

                If IsDBNull(connection.reader(0)) = True Then
                    cmbregno.Text = 1
                Else
                    cmbregno.Text = connection.reader(0)
                End If

            End While
            connection.reader.Close()
            cmbregno.Enabled = True
        Else

            cmbregno.Text = 0
            cmbregno.Enabled = False
        End If

    End Sub


    ''' <summary>
    ''' cmbregno takes typing only while RadioButton3 is ticked; the selection loader unticks it,
    ''' which locks the box.
    ''' </summary>
    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        If RadioButton3.Checked = True Then

            cmbregno.Enabled = True
            cmbregno.Select()

        Else
            cmbregno.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' CheckBox3 and CheckBox4 are kept opposite: ticking 3 unticks 4 and enables the group box,
    ''' and unticking 3 ticks 4. Each change to CheckBox4 refills the parameter list through its
    ''' handler.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked = True Then
            CheckBox4.Checked = False
            cmbgroup.Enabled = True
            cmbgroup.Select()

        Else
            cmbgroup.Enabled = False
            CheckBox4.Checked = True

        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Runs a schema change that removes the sno column from sampleentry, then reports success;
    ''' once the column is gone ExecuteNonQuery throws, and there is no Try here.
    ''' </summary>
    Private Sub Button5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        connection.cmd = New OleDbCommand("alter table sampleentry drop  column sno", connection.cnt)
        connection.cmd.ExecuteNonQuery()
        MsgBox("< ---- Success ---- >")
    End Sub

    ''' <summary>
    ''' Enter adds the whole test typed in ComboBox3 as one DEL line using its code, name and net
    ''' cost, then sets the due date from the code.
    ''' </summary>
    Private Sub ComboBox3_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox3.KeyDown


        If e.KeyCode = Keys.Enter Then

            Try


                ' Only the first matching test row is used, and the reader is closed before Exit
                ' Sub so the shared reader is free for the next query.
                connection.cmd = New OleDbCommand("select codeoftest, testname,nettestcost from testname where testname=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", Me.ComboBox3.Text)
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read = True
                    Me.DataGridView1username.Rows.Add("DEL", connection.reader(0), connection.reader(1), connection.reader(2), _
                                                   connection.reader(2), Me.txtidno.Text, Me.DATETIMEPIKER1testbooking.Text, Me.cmbpatient.Text, Me.cmbregno.Text, 0)
                    Me.txtamount.Text = Val(Me.txtamount.Text) + connection.reader(2)
                    Me.txtnetamt.Text = Val(Me.txtnetamt.Text) + connection.reader(2)
                    Me.txtpaidamt.Text = Val(Me.txtpaidamt.Text) + connection.reader(2)
                    Me.ComboBox3.Select()
                    ' Due date is the booking date plus the leading number in the added test's
                    ' code. A value of "3" gives booking day + 3; text with no leading
                    ' digits gives the booking date itself.
                    Me.DateTimePicker2.Value = Me.DATETIMEPIKER1testbooking.Value.AddDays(Val(connection.reader(0)))
                    connection.reader.Close()
                    Exit Sub
                End While
                connection.reader.Close()


            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If


    End Sub

    Private Sub ComboBox3_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged

    End Sub
End Class
