' Handles patient lookup, test selection and bill totals for a lab sample entry form. It works
' against an OLE DB database through a shared connection, command and reader. Entering or picking
' a registration number loads that patient's details from the registration table. Choosing a test
' group either refills the test lists or, when CheckBox3 is ticked, loads every test of the group
' into the test grid and sums the costs. Grid key and mouse events re-run testcalu, which rebuilds
' amount, net, paid and due from the grid. Every query reuses the same command and reader, so each
' reader has to be closed before the next query runs.
Imports System.Data.OleDb
Imports System.Data.Sql
Imports System.Data.SqlClient
Partial Public Class sampleentryold
    Inherits System.Windows.Forms.Form

    Friend WithEvents cmbpatient As System.Windows.Forms.ComboBox
    Friend WithEvents txtidno As System.Windows.Forms.TextBox
    Friend WithEvents DATETIMEPIKER1testbooking As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtage As System.Windows.Forms.TextBox
    Friend WithEvents cmbyear As System.Windows.Forms.ComboBox
    Friend WithEvents cmbgender As System.Windows.Forms.ComboBox
    Friend WithEvents txtmob As System.Windows.Forms.TextBox
    Friend WithEvents txtnic As System.Windows.Forms.TextBox
    Friend WithEvents txtaddress As System.Windows.Forms.TextBox
    Friend WithEvents cmbtestname As System.Windows.Forms.ComboBox
    Friend WithEvents cmbtestcode As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridView1username As System.Windows.Forms.DataGridView
    Friend WithEvents cmbdoctor As System.Windows.Forms.ComboBox
    Friend WithEvents cmbperson As System.Windows.Forms.ComboBox
    Friend WithEvents txtamount As System.Windows.Forms.TextBox
    Friend WithEvents txtdisper As System.Windows.Forms.TextBox
    Friend WithEvents txtdisamt As System.Windows.Forms.TextBox
    Friend WithEvents txtnetamt As System.Windows.Forms.TextBox
    Friend WithEvents txtpaidamt As System.Windows.Forms.TextBox
    Friend WithEvents txtdue As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents cmbregno As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents cmbgroup As System.Windows.Forms.ComboBox
    Friend WithEvents txtconsl As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton

    ''' <summary>
    ''' Asks for confirmation, then deletes the sample by its idno from sampleentry and from
    ''' sampledetails, and logs the deletion in userwork. On success the patient and billing fields
    ''' are reset and focus returns to the booking date. Any database error is shown in a message
    ''' box, and the fields keep their values.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If MsgBox("<-- S U C C E S S - DELETE ' SAMPLE ' WITH ' RECEIPT ' --> ", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try

                ' OLE DB parameters are positional "?" markers, so the name given to AddWithValue
                ' is ignored and only the order of the Add calls matters.
                cmd = New OleDbCommand("delete from sampleentry where idno=?", cnt)
                cmd.Parameters.AddWithValue("?", txtidno.Text)
                cmd.ExecuteNonQuery()
                cmd = New OleDbCommand("delete from sampledetails where idno=?", cnt)
                cmd.Parameters.AddWithValue("?", txtidno.Text)
                cmd.ExecuteNonQuery()
                ' The first two userwork values are fixed as SAMPLE and DELETE, and the eight
                ' markers are filled in the order added below, so that order must follow the
                ' table's column order.
                cmd = New OleDbCommand("insert into userwork values('SAMPLE','DELETE',?,?,?,?,?,?,?,? )", cnt)
                cmd.Parameters.AddWithValue("?", txtidno.Text)
                cmd.Parameters.AddWithValue("?", DATETIMEPIKER1testbooking.Text)
                cmd.Parameters.AddWithValue("?", cmbregno.Text)
                cmd.Parameters.AddWithValue("?", cmbpatient.Text)
                cmd.Parameters.AddWithValue("?", txtnetamt.Text)
                cmd.Parameters.AddWithValue("?", homepage.Label2user.Text)
                cmd.Parameters.AddWithValue("?", homepage.lbltime.Text)
                ' The action date is stored as day/month/year text, whatever format the booking
                ' picker displays.
                cmd.Parameters.AddWithValue("?", Now.Date.ToString("dd/MM/yyyy"))
                cmd.ExecuteNonQuery()


                DateTimePicker2.Enabled = False
                CheckBox5.Checked = False
                cmbpatient.Text = " "
                ' Numeric boxes reset to 0 and text boxes to a single space; later Val calls read
                ' both as zero.
                txtage.Text = 0
                cmbyear.Text = " "
                txtmob.Text = 0
                txtnic.Text = 0
                txtaddress.Text = " "
                cmbdoctor.Text = " "
                cmbperson.Text = " "
                txtamount.Text = 0
                txtdisper.Text = 0
                txtdisamt.Text = 0
                txtnetamt.Text = 0
                txtpaidamt.Text = 0
                txtdue.Text = 0
                DataGridView1username.Rows.Clear()

                DATETIMEPIKER1testbooking.Select()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Else : Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' On Enter, clears the patient fields and refills them from the registration row whose regid
    ''' matches the typed number. Only the first matching row is used, because the handler closes
    ''' the reader and exits inside the loop; that exit also skips moving focus to the age box. When
    ''' nothing matches, the placeholders stay and focus moves to age.
    ''' </summary>
    Private Sub ComboBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbregno.KeyDown
        If e.KeyCode = Keys.Enter Then
            Try
                txtconsl.Text = " "
                txtage.Text = 0
                cmbgender.Text = 0
                txtmob.Text = 0
                txtaddress.Text = 0
                cmbdoctor.Text = 0
                cmbpatient.Text = " "
                ' The column order in this select decides which reader index feeds which control,
                ' so any change to the columns has to be mirrored in the assignments below.
                cmd = New OleDbCommand("select age,sex,mob1,address1,refby,namepatient,consltant from registration where regid=?", cnt)
                cmd.Parameters.AddWithValue("?", cmbregno.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    ' Each column is converted to text on assignment; if a conversion throws, the
                    ' Catch shows the message and the fields set before it keep their new values.
                    txtage.Text = reader.Item(0)
                    cmbgender.Text = reader.Item(1)
                    txtmob.Text = reader.Item(2)
                    txtaddress.Text = reader.Item(3)
                    cmbdoctor.Text = reader.Item(4)
                    cmbpatient.Text = reader.Item(5)
                    txtconsl.Text = reader.Item(6)
                    reader.Close()
                    Exit Sub
                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            txtage.Select()
        Else

        End If
    End Sub

    ''' <summary>
    ''' Does the same registration lookup as the Enter handler, but only while RadioButton3 is
    ''' checked, and it leaves focus where it is.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbregno.SelectedIndexChanged
        If RadioButton3.Checked = True Then
            Try
                txtconsl.Text = " "
                txtage.Text = 0
                cmbgender.Text = 0
                txtmob.Text = 0
                txtaddress.Text = 0
                cmbdoctor.Text = 0
                cmbpatient.Text = " "
                cmd = New OleDbCommand("select age,sex,mob1,address1,refby,namepatient,consltant from registration where regid=?", cnt)
                cmd.Parameters.AddWithValue("?", cmbregno.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    txtage.Text = reader.Item(0)
                    cmbgender.Text = reader.Item(1)
                    txtmob.Text = reader.Item(2)
                    txtaddress.Text = reader.Item(3)
                    cmbdoctor.Text = reader.Item(4)
                    cmbpatient.Text = reader.Item(5)
                    txtconsl.Text = reader.Item(6)
                    reader.Close()
                    Exit Sub
                End While

                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)

            End Try
        End If

    End Sub


    ''' <summary>
    ''' Enter on the date picker moves focus to the patient name; other keys do nothing.
    ''' </summary>
    Private Sub DateTimePicker1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmbpatient.Select()
        Else : Exit Sub
        End If
    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged

    End Sub

    ''' <summary>
    ''' CheckBox2 shows or hides PictureBox1.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            PictureBox1.Show()

        Else : PictureBox1.Hide()


        End If
    End Sub


    ''' <summary>
    ''' On Delete with confirmation, removes the current row's test from sampledetails by test name
    ''' (cell 2) and sample idno, then drops the row from the grid. For any key, totals are
    ''' recomputed and the row highlight is refreshed afterwards.
    ''' </summary>
    Private Sub DataGridView1username_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If (e.KeyCode = Keys.Delete) Then
            If MsgBox("DO YOU WANT TO REMOVE THIS ROW", MsgBoxStyle.YesNo Or MsgBoxStyle.Information) = MsgBoxResult.Yes Then

                cmd = New OleDbCommand("delete from sampledetails where testname=? and idno=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1username.CurrentRow.Cells(2).Value))
                cmd.Parameters.AddWithValue("?", txtidno.Text)
                cmd.ExecuteNonQuery()
                DataGridView1username.Rows.Remove(DataGridView1username.CurrentRow)

            End If
        End If
        testcalu()
        ' A row counts as selected if any of its first six cells is selected. Selected rows turn
        ' hot pink with white text and the others white with black, while the test-name cell stays
        ' wheat on blue either way.
        For i As Integer = 0 To DataGridView1username.Rows.Count - 1
            If DataGridView1username.Rows(i).Cells(0).Selected Or DataGridView1username.Rows(i).Cells(1).Selected Or DataGridView1username.Rows(i).Cells(2).Selected _
           Or DataGridView1username.Rows(i).Cells(3).Selected Or DataGridView1username.Rows(i).Cells(4).Selected Or DataGridView1username.Rows(i).Cells(5).Selected Then

                DataGridView1username.Rows(i).DefaultCellStyle.BackColor = Color.HotPink
                DataGridView1username.Rows(i).DefaultCellStyle.ForeColor = Color.White
                DataGridView1username.Rows(i).Cells(2).Style.BackColor = Color.Wheat
                DataGridView1username.Rows(i).Cells(2).Style.ForeColor = Color.Blue
            Else
                DataGridView1username.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1username.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                DataGridView1username.Rows(i).Cells(2).Style.BackColor = Color.Wheat
                DataGridView1username.Rows(i).Cells(2).Style.ForeColor = Color.Blue
            End If
        Next
    End Sub

    ''' <summary>
    ''' Recomputes totals after each character key pressed in the grid.
    ''' </summary>
    Private Sub DataGridView1username_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        testcalu()
    End Sub

    ''' <summary>
    ''' Runs the same highlight refresh as KeyDown and then recomputes totals, so moving with the
    ''' arrow keys also updates which row is shown as selected.
    ''' </summary>
    Private Sub DataGridView1username_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        For i As Integer = 0 To DataGridView1username.Rows.Count - 1
            If DataGridView1username.Rows(i).Cells(0).Selected Or DataGridView1username.Rows(i).Cells(1).Selected Or DataGridView1username.Rows(i).Cells(2).Selected _
            Or DataGridView1username.Rows(i).Cells(3).Selected Or DataGridView1username.Rows(i).Cells(4).Selected Or DataGridView1username.Rows(i).Cells(5).Selected Then

                DataGridView1username.Rows(i).DefaultCellStyle.BackColor = Color.HotPink
                DataGridView1username.Rows(i).DefaultCellStyle.ForeColor = Color.White
                DataGridView1username.Rows(i).Cells(2).Style.BackColor = Color.Wheat
                DataGridView1username.Rows(i).Cells(2).Style.ForeColor = Color.Blue
            Else
                DataGridView1username.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1username.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                DataGridView1username.Rows(i).Cells(2).Style.BackColor = Color.Wheat
                DataGridView1username.Rows(i).Cells(2).Style.ForeColor = Color.Blue
            End If
        Next
        testcalu()
    End Sub

    ''' <summary>
    ''' Mouse clicks in the grid also refresh the totals.
    ''' </summary>
    Private Sub DataGridView1username_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        testcalu()
    End Sub

    ''' <summary>
    ''' On Enter with an empty group, reloads both test lists with every distinct name and code. The
    ''' two lists are filled in step, so entry n of one matches entry n of the other. When CheckBox3
    ''' is ticked, the grid is then replaced with all tests whose nameofchech equals the group text.
    ''' </summary>
    Private Sub cmbgroup_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbgroup.KeyDown
        If e.KeyCode = Keys.Enter Then

            If cmbgroup.Text = "" Then
                cmbtestname.Items.Clear()
                cmbtestcode.Items.Clear()
                cmd = New OleDbCommand("select distinct testname,codeoftest from testname order by testname asc", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    cmbtestname.Items.Add(reader.Item(0))
                    cmbtestcode.Items.Add(reader.Item(1))
                End While
                reader.Close()

            End If
            If CheckBox3.Checked = True Then
                Try

                    DataGridView1username.Rows.Clear()
                    txtamount.Text = 0
                    txtnetamt.Text = 0
                    txtpaidamt.Text = 0
                    cmd = New OleDbCommand("select codeoftest, testname,nettestcost from testname where nameofchech=?", cnt)
                    cmd.Parameters.AddWithValue("?", cmbgroup.Text)
                    reader = cmd.ExecuteReader()
                    While reader.Read
                        ' Each row holds "Edit", the code, the name, and the cost twice: cell 3 as
                        ' the charge and cell 4 as the amount paid. Then come the sample id,
                        ' booking date, patient, registration number and a trailing 0. Because
                        ' testcalu sums cell 3 into amount and cell 4 into paid, a freshly loaded
                        ' group shows no due.
                        DataGridView1username.Rows.Add("Edit", reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(2), txtidno.Text, DATETIMEPIKER1testbooking.Text, cmbpatient.Text, cmbregno.Text, 0)
                        ' Running sums with no discount applied: costs of 200 and 350 give amount,
                        ' net and paid of 550 each.
                        txtamount.Text = Val(txtamount.Text) + reader.Item(2)
                        txtnetamt.Text = Val(txtnetamt.Text) + reader.Item(2)
                        txtpaidamt.Text = Val(txtpaidamt.Text) + reader.Item(2)
                        cmbtestname.Select()
                    End While

                    reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else
            End If

        Else
        End If
    End Sub

    ''' <summary>
    ''' Selecting a group refills the test-name list with tests whose testgroup matches. With
    ''' CheckBox3 ticked, it then loads the grid the same way as the Enter handler, using
    ''' nameofchech instead. The two queries sit in separate Try blocks, so a failure in the list
    ''' query still lets the grid load run.
    ''' </summary>
    Private Sub cmbgroup_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbgroup.SelectedIndexChanged
        Try
            cmbtestname.Items.Clear()
            cmd = New OleDbCommand("select distinct testname from testname where testgroup=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbgroup.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbtestname.Items.Add(reader.Item(0))
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try
            If CheckBox3.Checked = True Then
                DataGridView1username.Rows.Clear()
                txtamount.Text = 0
                txtnetamt.Text = 0
                txtpaidamt.Text = 0
                cmd = New OleDbCommand("select codeoftest, testname,nettestcost from testname where nameofchech=?", cnt)
                cmd.Parameters.AddWithValue("?", cmbgroup.Text)
                reader = cmd.ExecuteReader()
                While reader.Read
                    DataGridView1username.Rows.Add("Edit", reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(2), txtidno.Text, DATETIMEPIKER1testbooking.Text, cmbpatient.Text, cmbregno.Text, 0)
                    txtamount.Text = Val(txtamount.Text) + reader.Item(2)
                    txtnetamt.Text = Val(txtnetamt.Text) + reader.Item(2)
                    txtpaidamt.Text = Val(txtpaidamt.Text) + reader.Item(2)
                    cmbtestname.Select()
                End While
                reader.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the totals from the grid. Amount is the sum of cell 3, paid is the sum of cell 4,
    ''' net is amount minus the discount already in txtdisamt, and due is net minus paid. Net and
    ''' due are recomputed on each pass, so only the last pass counts. Example: rows 200/200 and
    ''' 300/100 with a discount of 50 give amount 500, net 450, paid 300 and due 150. An empty grid
    ''' leaves all four at 0, even when a discount is entered.
    ''' </summary>
    Public Sub testcalu()
        txtamount.Text = 0
        txtnetamt.Text = 0
        txtdue.Text = 0
        txtpaidamt.Text = 0
        For i As Integer = 0 To DataGridView1username.Rows.Count - 1
            ' Val reads non-numeric cell text as 0, so such a row adds nothing.
            txtamount.Text = Val(txtamount.Text) + Val(DataGridView1username.Rows(i).Cells(3).Value)
            txtnetamt.Text = Val(txtamount.Text) - Val(txtdisamt.Text)
            txtpaidamt.Text = Val(txtpaidamt.Text) + Val(DataGridView1username.Rows(i).Cells(4).Value)
            txtdue.Text = Val(txtnetamt.Text) - Val(txtpaidamt.Text)
        Next

    End Sub
    ''' <summary>
    ''' Reloads DataGridView1 with every sampleentry row, copying the first eighteen fields by
    ''' position. The grid needs at least eighteen columns and the table at least eighteen fields;
    ''' otherwise the Catch reports the error.
    ''' </summary>
    Public Sub sampledetail()
        Try
            DataGridView1.Rows.Clear()
            cmd = New OleDbCommand("select * from sampleentry", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(9), reader.Item(10), reader.Item(11), reader.Item(12), reader.Item(13), reader.Item(14), reader.Item(15), reader.Item(16), reader.Item(17))
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

End Class
