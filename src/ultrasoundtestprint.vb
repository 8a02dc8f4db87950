''' <summary>
''' Builds and prints ultrasound and X-ray report entries. On load, the form fills its pickers from
''' the registration, doctor and test tables and proposes the next entry number. Choosing a patient
''' fills the patient fields, and choosing a test loads that test's parameter template into the
''' grid. Saving writes the grid rows to ultrasoundreport under the ComboBox3 entry number, then
''' ultrasoundprinting copies them, with letterhead text from homepage, into reporta and opens
''' printshow. In edit mode a saved entry is reopened by number and can be replaced or deleted.
''' Every query shares connection.cmd and connection.reader, so each reader is closed before the
''' next command runs.
''' </summary>
Public Class ultrasoundtestprint
    Private Sub ultrasoundtestprint_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Button3 rewrites an existing entry, so it stays hidden until ComboBox3 reopens one,
        ' which also hides Button1.
        Button3.Hide()

        ' The entry number can be chosen only in edit mode, which CheckBox1 switches on.
        ComboBox3.Enabled = False
        Try
            ' Column 2 of each registration row fills cmbregno, and cmbregno_SelectedIndexChanged
            ' later matches that text against regid through Val.
            connection.cmd = New OleDb.OleDbCommand("select * from registration order by regid asc", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                cmbregno.Items.Add(connection.reader(2))
            End While
            connection.reader.Close()
            connection.cmd = New OleDb.OleDbCommand("select doctorname from doctornameentry order by doctorname asc", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                cmbrefby.Items.Add(connection.reader(0))
            End While
            connection.reader.Close()
            ' Ultrasound and X-ray tests share one list, with all ultrasound names first and each
            ' group sorted by name.
            connection.cmd = New OleDb.OleDbCommand("select testname from testname where testgroup='ULTRASOUND' order by testname asc", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                ComboBox2.Items.Add(connection.reader(0))
            End While
            connection.reader.Close()
            connection.cmd = New OleDb.OleDbCommand("select testname from testname where testgroup='XRAY' order by testname asc", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                ComboBox2.Items.Add(connection.reader(0))
            End While
            connection.reader.Close()


            ' The next entry number is one past the highest saved, so a highest of 41 proposes 42;
            ' on an empty table MAX gives NULL and the IsDBNull branch proposes 1.
            connection.cmd = New OleDb.OleDbCommand("select max(entryno)+1 from ultrasoundreport", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader

            While connection.reader.Read
                If IsDBNull(connection.reader(0)) Then
                    ComboBox3.Text = 1
                Else
                    ComboBox3.Text = connection.reader(0)

                End If
            End While
            connection.reader.Close()

            ' These are the saved entries that can be reopened; the proposed new number joins the
            ' list only after Button1 saves it.
            connection.cmd = New OleDb.OleDbCommand("select distinct entryno from ultrasoundreport order by entryno asc", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader

            While connection.reader.Read
                ComboBox3.Items.Add(connection.reader(0))
            End While
            connection.reader.Close()
        Catch ex As Exception

            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmbregno_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbregno.SelectedIndexChanged
        Try
            ' The fields reset to 0 so that a regid with no matching row shows zeros instead of
            ' the previous patient's details.
            txtpayment.Text = 0
            txtname.Text = 0
            txtage.Text = 0
            txtgender.Text = 0
            txtaddress.Text = 0
            txtregno.Text = 0
            txtpayment.Text = 0
            connection.cmd = New OleDb.OleDbCommand("select namepatient,age,sex,address1,regid,paidfee from registration where regid=?", connection.cnt)
            ' Val reads leading digits only, so "12A" looks up regid 12 and "abc" looks up 0.
            connection.cmd.Parameters.AddWithValue("?", Val(cmbregno.Text))
            connection.reader = connection.cmd.ExecuteReader()
            While connection.reader.Read
                txtname.Text = connection.reader(0).ToString()
                txtage.Text = connection.reader(1).ToString()
                txtgender.Text = connection.reader(2).ToString()
                txtaddress.Text = connection.reader(3).ToString()
                txtregno.Text = connection.reader(4).ToString()
                txtpayment.Text = connection.reader(5).ToString()
            End While
            connection.reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ComboBox2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox2.KeyDown
        ' Enter runs the same template load as picking from the list, so a typed test name also
        ' works.
        If e.KeyCode = Keys.Enter Then
            Try
                DataGridView1.Rows.Clear()
                ' TextBox1 carries the test id; reset to 0, it loads no template rows for an
                ' unknown name unless a test with id 0 exists, and if several rows match, the last
                ' one read wins.
                TextBox1.Text = 0

                connection.cmd = New OleDb.OleDbCommand("select * from testname where testname=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read
                    TextBox1.Text = connection.reader(0)
                End While
                connection.reader.Close()
                DataGridView1.Rows.Clear()
                connection.cmd = New OleDb.OleDbCommand("select parameter,normalvalue,ascno,testid from testnamedetail where testid=? order by ascno asc", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", Val(TextBox1.Text))
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read
                    ' Cells are parameter, normal value, ascno and testid, then copies of reg no,
                    ' entry no, service date and referring doctor; Button1 and Button3 save only
                    ' cells 0 to 2 and take the rest from the form fields.
                    DataGridView1.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), txtregno.Text, txtentryno.Text, datetimepickerservicedt.Text, cmbrefby.Text)

                End While
                connection.reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)

            End Try

        End If


    End Sub

    ''' <summary>
    ''' Same lookup as the Enter handler; ComboBox3_SelectedIndexChanged detaches this handler while
    ''' it sets the text, so a reopened report is not replaced by the blank template.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        Try
            DataGridView1.Rows.Clear()
            TextBox1.Text = 0

            connection.cmd = New OleDb.OleDbCommand("select * from testname where testname=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", ComboBox2.Text)
            connection.reader = connection.cmd.ExecuteReader

            While connection.reader.Read

                TextBox1.Text = connection.reader(0)

            End While
            connection.reader.Close()
            DataGridView1.Rows.Clear()
            connection.cmd = New OleDb.OleDbCommand("select parameter,normalvalue,ascno,testid from testnamedetail where testid=? order by ascno asc", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", Val(TextBox1.Text))
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                DataGridView1.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), txtregno.Text, txtentryno.Text, datetimepickerservicedt.Text, cmbrefby.Text)

            End While
            connection.reader.Close()

        Catch ex As Exception

            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Dim ss As Integer
            ' One insert runs per grid row, with eight positional values in ultrasoundreport
            ' column order; cell 1 goes into the column later read back as remarksname, so text
            ' edited in the grid becomes the saved result, and & "" turns an empty cell into an
            ' empty string.
            For ss = 0 To DataGridView1.Rows.Count - 1
                connection.cmd = New OleDb.OleDbCommand("insert into ultrasoundreport values(?,?,?,?,?,?,?,?)", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", DataGridView1.Rows(ss).Cells(0).Value & "")
                connection.cmd.Parameters.AddWithValue("?", DataGridView1.Rows(ss).Cells(1).Value & "")
                connection.cmd.Parameters.AddWithValue("?", DataGridView1.Rows(ss).Cells(2).Value & "")
                connection.cmd.Parameters.AddWithValue("?", TextBox1.Text)
                connection.cmd.Parameters.AddWithValue("?", txtregno.Text)
                ' Every row of one save shares this entry number, which is how ComboBox3, Button3
                ' and Button7 address the report later.
                connection.cmd.Parameters.AddWithValue("?", ComboBox3.Text)
                connection.cmd.Parameters.AddWithValue("?", datetimepickerservicedt.Text)
                connection.cmd.Parameters.AddWithValue("?", cmbrefby.Text)
                connection.cmd.ExecuteNonQuery()

            Next
            connection.reader.Close()


            MsgBox("[ SUCCESS AND GO TO PRINTING .......   ]")
            ' Printing runs before the grid is cleared because it reads the grid rows.
            Call ultrasoundprinting()
            ' The saved number becomes reopenable and the proposal advances by one, so 42 becomes
            ' 43.
            ComboBox3.Items.Add(ComboBox3.Text)
            ComboBox3.Text = Val(ComboBox3.Text) + 1
            DataGridView1.Rows.Clear()
        Catch ex As Exception

            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' reporta is emptied and then filled with one row per grid row, so it holds only the latest
    ''' report: r1 to r7 carry the letterhead, r8 to r11 the patient and doctor, r12 the test name,
    ''' and r13 to r14 the parameter and its value.
    ''' </summary>
    Sub ultrasoundprinting()
        connection.cmd = New OleDb.OleDbCommand("delete from reporta", connection.cnt)
        connection.cmd.ExecuteNonQuery()
        Dim ss As Integer
        For ss = 0 To DataGridView1.Rows.Count - 1
            connection.cmd = New OleDb.OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14) values(?,?,?,?,?,?,?,?,?,?,?,?,?,? )", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", homepage.Labelcompany.Text)
            connection.cmd.Parameters.AddWithValue("?", homepage.Labeladd1.Text)
            connection.cmd.Parameters.AddWithValue("?", homepage.Labeladd2.Text)
            connection.cmd.Parameters.AddWithValue("?", homepage.lblemailid.Text)
            connection.cmd.Parameters.AddWithValue("?", homepage.lblwebsite.Text)
            connection.cmd.Parameters.AddWithValue("?", homepage.lblregno.Text)
            connection.cmd.Parameters.AddWithValue("?", homepage.lblmobileno1.Text)
            connection.cmd.Parameters.AddWithValue("?", txtname.Text)
            connection.cmd.Parameters.AddWithValue("?", txtage.Text)
            connection.cmd.Parameters.AddWithValue("?", cmbrefby.Text)
            connection.cmd.Parameters.AddWithValue("?", txtgender.Text)
            connection.cmd.Parameters.AddWithValue("?", ComboBox2.Text)
            connection.cmd.Parameters.AddWithValue("?", DataGridView1.Rows(ss).Cells(0).Value & "")
            connection.cmd.Parameters.AddWithValue("?", DataGridView1.Rows(ss).Cells(1).Value & "")
            connection.cmd.ExecuteNonQuery()

        Next

        ' The label text is handed to printshow to choose the report; as an owned form, the
        ' preview stays above this form and closes with it.
        printshow.Label1printshow.Text = "ultrasoundprintall"
        Me.AddOwnedForm(printshow)
        printshow.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            ' Replacing deletes every row of the entry and reinserts the grid, so removed rows
            ' disappear and the saved order follows the grid; these are separate commands, so if
            ' an insert fails, only the rows already inserted remain.
            connection.cmd = New OleDb.OleDbCommand("delete from ultrasoundreport where entryno=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", ComboBox3.Text)
            connection.cmd.ExecuteNonQuery()
            Dim ss As Integer
            For ss = 0 To DataGridView1.Rows.Count - 1
                connection.cmd = New OleDb.OleDbCommand("insert into ultrasoundreport values(?,?,?,?,?,?,?,?)", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", DataGridView1.Rows(ss).Cells(0).Value & "")
                connection.cmd.Parameters.AddWithValue("?", DataGridView1.Rows(ss).Cells(1).Value & "")
                connection.cmd.Parameters.AddWithValue("?", DataGridView1.Rows(ss).Cells(2).Value & "")
                connection.cmd.Parameters.AddWithValue("?", TextBox1.Text)
                connection.cmd.Parameters.AddWithValue("?", txtregno.Text)
                connection.cmd.Parameters.AddWithValue("?", ComboBox3.Text)
                connection.cmd.Parameters.AddWithValue("?", datetimepickerservicedt.Text)
                connection.cmd.Parameters.AddWithValue("?", cmbrefby.Text)
                connection.cmd.ExecuteNonQuery()

            Next
            connection.reader.Close()


            MsgBox("[ SUCCESS AND GO TO PRINTING .......   ]")
            Call ultrasoundprinting()
        Catch ex As Exception

            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmbrednoedit_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Reopening loads the saved rows by entry number, and the reg no and test id come from the
    ''' last row read.
    ''' </summary>
    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        Try
            Button3.Show()
            Button1.Hide()
            DataGridView1.Rows.Clear()
            cmbregno.Enabled = False
            connection.cmd = New OleDb.OleDbCommand("select parametername, remarksname,ascno,testid,regno,entryno,entrydate,refby from ultrasoundreport where entryno=? order by ascno asc", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", ComboBox3.Text)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                DataGridView1.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7))
                ' If this text matches a list item, the selection changes and
                ' cmbregno_SelectedIndexChanged refills the patient fields.
                cmbregno.Text = connection.reader(4)
                TextBox1.Text = connection.reader(3)
            End While
            connection.reader.Close()
            connection.cmd = New OleDb.OleDbCommand("select testname from testname where testid=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", Val(TextBox1.Text))
            connection.reader = connection.cmd.ExecuteReader
            ' Only the first matching name is used; when none matches, tname stays Nothing and
            ' ComboBox2 is left unchanged.
            Dim tname As String = Nothing
            While connection.reader.Read
                tname = connection.reader(0)
                Exit While
            End While
            connection.reader.Close()
            If tname IsNot Nothing Then
                ' The reopened rows are kept, so the test-list handler must not reload the template.
                RemoveHandler ComboBox2.SelectedIndexChanged, AddressOf ComboBox2_SelectedIndexChanged
                Try
                    ComboBox2.Text = tname
                Finally
                    AddHandler ComboBox2.SelectedIndexChanged, AddressOf ComboBox2_SelectedIndexChanged
                End Try
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtregno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtregno.TextChanged

    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' In edit mode the entry picker is on and the patient picker is off, so existing entries
        ' are reached by number and new ones by patient.
        If CheckBox1.Checked = True Then
            ComboBox3.Enabled = True
            cmbregno.Enabled = False
            ComboBox3.Select()
        Else
            ComboBox3.Enabled = False
            cmbregno.Enabled = True
        End If
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

        ' Yes deletes every row saved under the ComboBox3 number; the number stays in the list and
        ' the form fields keep their values.
        Dim answer As MsgBoxResult = MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.YesNo + MsgBoxStyle.Information)
        If answer = MsgBoxResult.Yes Then
            Try
                connection.cmd = New OleDb.OleDbCommand("delete from ultrasoundreport where entryno=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", ComboBox3.Text)
                connection.cmd.ExecuteNonQuery()
                DataGridView1.Rows.Clear()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
End Class
