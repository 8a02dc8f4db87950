' Handles the payment-mode, test-selection and patient-lookup events of the sample entry form.
' Patient details come from the registration table by registration number, or from picker forms.
' Tests chosen by name or by parameter are looked up over the shared connection cnt and appended
' as rows to DataGridView1username, and their cost is added to the total, net and paid amounts.
' Radio buttons and check boxes enable the discount and payment fields and decide whether
' ComboBox2 lists parameters for the current test only. The handlers share the cmd and reader
' fields and close each reader before building the next command.
Imports System.Data.OleDb

Partial Public Class sampleentry
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Turns on the cash payment group. The four discount boxes are first reset from blank or a
    ''' single space to "0", so later Val-based arithmetic reads a number from them.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged

        If txtdiscountdramt.Text = "" Or txtdiscountdramt.Text = " " Then
            txtdiscountdramt.Text = 0
        End If
        If txtdisper.Text = "" Or txtdisper.Text = " " Then
            txtdisper.Text = 0
        End If

        If txtdisamt.Text = "" Or txtdisamt.Text = " " Then
            txtdisamt.Text = 0
        End If

        If txtdiscountdrper.Text = "" Or txtdiscountdrper.Text = " " Then
            txtdiscountdrper.Text = 0
        End If

        ' The cash box is editable only when billwisecalc is exactly "Y". The rest of GroupBox1 is
        ' still enabled, and focus moves to the cash box either way.
        If RadioButton1.Checked = True Then
            If billwisecalc = "Y" Then
                txtcashpay.Enabled = True
            Else
                txtcashpay.Enabled = False
            End If

            GroupBox1.Enabled = True
            txtcashpay.Select()
        Else
            GroupBox1.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Turns on the discount inputs. It repeats the blank-to-"0" normalisation from RadioButton1 so
    ''' that the percent and amount boxes never hold empty text when they become editable.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged

        If txtdiscountdramt.Text = "" Or txtdiscountdramt.Text = " " Then
            txtdiscountdramt.Text = 0
        End If
        If txtdisper.Text = "" Or txtdisper.Text = " " Then
            txtdisper.Text = 0
        End If

        If txtdisamt.Text = "" Or txtdisamt.Text = " " Then
            txtdisamt.Text = 0
        End If

        If txtdiscountdrper.Text = "" Or txtdiscountdrper.Text = " " Then
            txtdiscountdrper.Text = 0
        End If

        If RadioButton2.Checked = True Then
            txtdisper.Enabled = True
            txtdisamt.Enabled = True
            txtdisper.Select()
        Else
            txtdisper.Enabled = False
            txtdisamt.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Enter adds the typed parameter as a billed row. F3 opens the test name form without
    ''' blocking.
    ''' </summary>
    Private Sub ComboBox2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox2.KeyDown
        If e.KeyCode = Keys.Enter Then

            Try

                ' The first lookup searches testnamedetail by parameter name and uses remarks2 as
                ' the cost.
                cmd = New OleDbCommand("select tp.testid, tp.parameter,tp.remarks2 from testnamedetail tp, testname tn where tp.testid=tn.testid and parameter=?", cnt)
                cmd.Parameters.AddWithValue("?", Me.ComboBox2.Text)
                reader = cmd.ExecuteReader

                While reader.Read()
                    ' The rows have 15 cells: an action label, the test id, the name, the cost
                    ' twice, the patient id, the booking date, the patient, the reg no, the zero
                    ' and "No Any" placeholders, and the bill number.
                    Me.DataGridView1username.Rows.Add("DEL", reader(0), reader(1), reader(2), reader(2), Me.txtidno.Text, Me.DATETIMEPIKER1testbooking.Text, Me.cmbpatient.Text, Me.cmbregno.Text, 0, "No Any", 0, 0, 0, Me.txtregmaxbillno.Text)
                    ' Each running total is Val(current text) plus the cost column, so the column
                    ' must convert to a number. If it does not, the exception reaches the Catch
                    ' and is shown in a message box. For example, a total of "100" and a cost of
                    ' 250 gives "350".
                    Me.txttotalamt.Text = Val(Me.txttotalamt.Text) + reader(2)
                    Me.txtnetamt.Text = Val(Me.txtnetamt.Text) + reader(2)
                    Me.txtpaidamt.Text = Val(Me.txtpaidamt.Text) + reader(2)
                    Me.ComboBox2.Select()
                    ' Only the first matching detail row is used. The reader is closed here
                    ' because Exit Sub skips the Close after the loop.
                    reader.Close()
                    Exit Sub
                End While


                reader.Close()


                ' This second lookup is reached only when testnamedetail had no match. Unlike the
                ' first, it adds an "Edit" row and updates the totals for every matching
                ' testnameparameter row, using nettestcost as the cost.
                cmd = New OleDbCommand("select tp.testid, tp.parametername1,tn.nettestcost from testnameparameter tp,testname tn where tp.testid=tn.testid and tp.parametername1=?", cnt)
                cmd.Parameters.AddWithValue("?", Me.ComboBox2.Text)
                reader = cmd.ExecuteReader

                While reader.Read()
                    Me.DataGridView1username.Rows.Add("Edit", reader(0), reader(1), reader(2), reader(2), Me.txtidno.Text, Me.DATETIMEPIKER1testbooking.Text, Me.cmbpatient.Text, Me.cmbregno.Text, 0, "No Any", 0, 0, 0, Me.txtregmaxbillno.Text)
                    Me.txttotalamt.Text = Val(Me.txttotalamt.Text) + reader(2)
                    Me.txtnetamt.Text = Val(Me.txtnetamt.Text) + reader(2)
                    Me.txtpaidamt.Text = Val(Me.txtpaidamt.Text) + reader(2)
                    Me.ComboBox2.Select()
                End While
                reader.Close()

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
    ''' Checking limits ComboBox2 to the parameters of the test named in cmbtestname. Unchecking
    ''' lists every distinct parameter from testnamedetail.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged

        If CheckBox4.Checked = True Then
            Me.ComboBox2.Items.Clear()
            Try
                Me.ComboBox2.Items.Clear()
                ' testidshow is reset to 0 and then overwritten by each matching row, so it ends
                ' as the last matching testid. With no match the second query runs with testid=0.
                testidshow = 0

                cmd = New OleDbCommand("select testid from testname where testname=?", cnt)
                cmd.Parameters.AddWithValue("?", cmbtestname.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    testidshow = reader(0)


                End While
                reader.Close()

                cmd = New OleDbCommand("select distinct parameter from testnamedetail where testid=" & testidshow & "", cnt)
                reader = cmd.ExecuteReader

                While reader.Read()
                    Me.ComboBox2.Items.Add(reader(0))


                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        Else
            Me.ComboBox2.Items.Clear()

            cmd = New OleDbCommand("select distinct parameter from testnamedetail", cnt)
            reader = cmd.ExecuteReader

            While reader.Read()
                Me.ComboBox2.Items.Add(reader(0))

            End While
            reader.Close()

        End If

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    ''' <summary>
    ''' The due-date picker is editable only while the box is checked. Its value is otherwise set by
    ''' the ComboBox3 lookup.
    ''' </summary>
    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        If CheckBox5.Checked = True Then

            DateTimePicker2.Enabled = True
            DateTimePicker2.Select()
        Else

            DateTimePicker2.Enabled = False
        End If

    End Sub

    Private Sub CheckBox6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' CheckBox3 and CheckBox4 are kept opposite. Setting CheckBox4 here raises its CheckedChanged
    ''' handler, which reloads ComboBox2: unfiltered when the group box is checked, and filtered by
    ''' test when it is unchecked.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged

        If CheckBox3.Checked = True Then
            CheckBox4.Checked = False
            cmbgroup.Enabled = True
            cmbgroup.Select()

        Else
            cmbgroup.Text = ""
            cmbgroup.Enabled = False
            CheckBox4.Checked = True
        End If

    End Sub


    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Drops the sno column from the sampleentry table on the shared connection and confirms
        ' with a message. It runs on every click.
        cmd = New OleDbCommand("alter table sampleentry drop  column sno", cnt)
        cmd.ExecuteNonQuery()
        MsgBox("< ---- Success ---- >")
    End Sub

    ''' <summary>
    ''' Enter looks up the typed test name in testname and adds a "DEL" row using codeoftest,
    ''' testname and nettestcost, with the same total updates as ComboBox2.
    ''' </summary>
    Private Sub ComboBox3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox3.KeyDown
        If e.KeyCode = Keys.Enter Then
            Try

                cmd = New OleDbCommand("select codeoftest, testname,nettestcost from testname where testname=?", cnt)
                cmd.Parameters.AddWithValue("?", Me.ComboBox3.Text)
                reader = cmd.ExecuteReader

                While reader.Read()
                    Me.DataGridView1username.Rows.Add("DEL", reader(0), reader(1), reader(2), reader(2), Me.txtidno.Text, Me.DATETIMEPIKER1testbooking.Text, Me.cmbpatient.Text, Me.cmbregno.Text, 0, "No Any", 0, 0, 0, Me.txtregmaxbillno.Text)
                    Me.txttotalamt.Text = Val(Me.txttotalamt.Text) + reader(2)
                    Me.txtnetamt.Text = Val(Me.txtnetamt.Text) + reader(2)
                    Me.txtpaidamt.Text = Val(Me.txtpaidamt.Text) + reader(2)
                    Me.ComboBox3.Select()
                    ' The due date is the booking date plus Val of cell 1 of whichever grid row is
                    ' current. In rows built here that cell holds codeoftest. For example, a value
                    ' of "3" moves the date three days past the booking date, and a non-numeric
                    ' value adds 0 days.
                    DateTimePicker2.Value = (DATETIMEPIKER1testbooking.Value).AddDays(Val(DataGridView1username.CurrentRow.Cells(1).Value))
                    ' Only the first matching test is added. The reader is closed before Exit Sub
                    ' because the Close after the loop is skipped.
                    reader.Close()
                    Exit Sub
                End While


                reader.Close()


            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged

    End Sub

    Private Sub GroupBox4_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox4.Enter

    End Sub

    ''' <summary>
    ''' Key handling for cmbtestname. Escape offers to save through savesamplenew and then clears
    ''' the box for the next test. Enter, Back and F3 open pickers or move focus.
    ''' </summary>
    Private Sub TextBox3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbtestname.KeyDown

        If e.KeyCode = Keys.Escape Then
            If MsgBox("<-- DO YOU WANT TO SAVE --> ", MsgBoxStyle.YesNo Or MsgBoxStyle.Information) = MsgBoxResult.Yes Then

                'SAVE

                Call savesamplenew()

                Me.cmbtestname.Text = ""
                Me.cmbtestname.Select()

            End If

        End If


        If e.KeyCode = Keys.Enter Then
            ' With no test rows yet, every payment and discount field starts at 0 and the
            ' other-payment type defaults to "Bank". The field list is the same as in the
            ' cmbpatient Enter reset.
            If Me.DataGridView1username.Rows.Count = 0 Then

                txttotalamt.Text = 0
                txtdisper.Text = 0
                txtdisamt.Text = 0
                txtnetamt.Text = 0
                txtpaidamt.Text = 0
                txtdue.Text = 0
                txtcashpay.Text = 0
                txtotherpay.Text = 0
                txtdiscountdramt.Text = 0
                txtdiscountdrper.Text = 0
                cmbotherpaytype.Text = "Bank"



            End If

            DataGridView1.Hide()

            ' An empty test name opens the test picker. A filled one highlights the name box,
            ' greys the grid and moves focus to the grid.
            If Me.cmbtestname.Text = "" Then
                Me.AddOwnedForm(inventortestnamesample)
                inventortestnamesample.Show()
            Else


                Me.cmbtestname.BackColor = Color.AliceBlue

                Me.DataGridView1username.BackColor = Color.LightGray
                Me.DataGridView1username.Select()

            End If
        End If
        If e.KeyCode = Keys.Back Then

            Me.AddOwnedForm(inventortestnamesample)
            inventortestnamesample.Show()


        End If
        ' F3 here opens the test name form with ShowDialog, so this form waits until it closes.
        ' The ComboBox2 F3 uses Show instead.
        If e.KeyCode = Keys.F3 Then
            Me.AddOwnedForm(testname)
            testname.ShowDialog()


        End If
    End Sub

    Private Sub cmbtestname_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbtestname.KeyPress

    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbtestname.TextChanged

    End Sub

    ''' <summary>
    ''' Works like the CheckBox4 handler, but it fills ComboBox2 from both testnamedetail.parameter
    ''' and testnameparameter.parametername1. DISTINCT applies within each query only, so a name
    ''' present in both tables is listed twice.
    ''' </summary>
    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged

        If CheckBox4.Checked = True Then
            Me.ComboBox2.Items.Clear()
            Try
                Me.ComboBox2.Items.Clear()
                ' testidshow ends as the last matching testid, or 0 when cmbtestname matches no
                ' test. Both filtered queries then use that id.
                testidshow = 0

                cmd = New OleDbCommand("select testid from testname where testname=?", cnt)
                cmd.Parameters.AddWithValue("?", cmbtestname.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    testidshow = reader(0)


                End While
                reader.Close()

                cmd = New OleDbCommand("select distinct parameter from testnamedetail where testid=" & testidshow & "", cnt)
                reader = cmd.ExecuteReader

                While reader.Read()
                    Me.ComboBox2.Items.Add(reader(0))


                End While
                reader.Close()

                cmd = New OleDbCommand("select distinct parametername1 from testnameparameter where testid=" & testidshow & "", cnt)
                reader = cmd.ExecuteReader

                While reader.Read()
                    Me.ComboBox2.Items.Add(reader(0))


                End While

                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        Else
            Me.ComboBox2.Items.Clear()

            cmd = New OleDbCommand("select distinct parameter from testnamedetail", cnt)
            reader = cmd.ExecuteReader

            While reader.Read()
                Me.ComboBox2.Items.Add(reader(0))

            End While
            reader.Close()

            cmd = New OleDbCommand("select distinct parametername1 from testnameparameter", cnt)
            reader = cmd.ExecuteReader

            While reader.Read()
                Me.ComboBox2.Items.Add(reader(0))


            End While

            reader.Close()

        End If
    End Sub

    ''' <summary>
    ''' Enter on an empty registration number opens a new registration list bound to the
    ''' "registration" table of suggest.ds and sets sign to 0. A filled number only moves on to the
    ''' patient name.
    ''' </summary>
    Private Sub cmbregno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbregno.KeyDown
        If (e.KeyCode = Keys.Enter) Then


            If (Me.cmbregno.Text = "") Then
                Dim lst As New inventorypatientregnolist
                Me.AddOwnedForm(lst)
                lst.Show()
                lst.DataGridView1.DataSource = suggest.ds.Tables("registration")
                lst.DataGridView1.Columns(0).Width = 100
                lst.DataGridView1.Columns(1).Width = 400

                sign = 0
            Else
                Me.cmbpatient.Select()
            End If
        End If

        ' Back picks the lookup mode from cmbpatientfindtype. "REG" opens the registration list,
        ' and "MNL" opens the manual patient form with focus on its name box. Any other text does
        ' nothing.
        If (e.KeyCode = Keys.Back) Then
            If cmbpatientfindtype.Text = "REG" Then
                Dim lst As New inventorypatientregnolist
                Me.AddOwnedForm(lst)
                lst.Show()
                lst.DataGridView1.DataSource = suggest.ds.Tables("registration")
                lst.DataGridView1.Columns(0).Width = 100
                lst.DataGridView1.Columns(1).Width = 400

                sign = 0
            End If

            If cmbpatientfindtype.Text = "MNL" Then
                Me.AddOwnedForm(samplepatientmanual)
                'manual code

                samplepatientmanual.Show()
                samplepatientmanual.txtpatientname.Select()
            End If

        End If


        ' F3 re-enables the patient detail fields that cmbregnoday locks after loading a
        ' registration, so those details can be edited.
        If (e.KeyCode = Keys.F3) Then

            Me.cmbpatient.Enabled = True
            Me.txtage.Enabled = True
            Me.txtmob.Enabled = True
            Me.cmbgender.Enabled = True
            Me.txtconsl.Enabled = True
            Me.cmbdoctor.Enabled = True
            Me.txtaddress.Enabled = True
            Me.txtmanualregno.Enabled = True
        End If


    End Sub

    Private Sub cmbregno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbregno.TextChanged

    End Sub

    Private Sub cmbpatient_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbpatient.KeyDown



        If (e.KeyCode = Keys.Enter) Then


            ' Only a single space triggers the alert. An empty name falls through to the branch
            ' below, which opens the patient list.
            If Me.cmbpatient.Text = " " Then

                Me.AddOwnedForm(massagealert)
                massagealert.Show()
                massagealert.lblalertname.Text = "Please Enter Patient Name"
                Me.cmbpatient.Select()
            Else


                ' Payment fields are reset only while no test rows exist, so totals already built
                ' up by added tests are kept.
                If Me.DataGridView1username.Rows.Count = 0 Then

                    txttotalamt.Text = 0
                    txtdisper.Text = 0
                    txtdisamt.Text = 0
                    txtnetamt.Text = 0
                    txtpaidamt.Text = 0
                    txtdue.Text = 0
                    txtcashpay.Text = 0
                    txtotherpay.Text = 0
                    txtdiscountdramt.Text = 0
                    txtdiscountdrper.Text = 0
                    cmbotherpaytype.Text = "Bank"

                End If


                If (Me.cmbpatient.Text = "") Then
                    Dim lst As New inventorypatientsample
                    Me.AddOwnedForm(lst)
                    lst.Show()
                    lst.DataGridView1.DataSource = suggest.ds.Tables("registration")
                    lst.DataGridView1.Columns(0).Width = 100
                    lst.DataGridView1.Columns(1).Width = 400

                    sign = 0
                Else

                    ' With a patient name present, the colours are set for test entry and focus
                    ' goes to age.
                    Me.cmbtestname.BackColor = Color.AliceBlue
                    Me.DataGridView1username.BackColor = Color.LightGray
                    Me.txtage.Select()

                End If
            End If


        End If


    End Sub

    Private Sub cmbpatient_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbpatient.KeyPress

    End Sub

    Private Sub cmbpatient_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbpatient.TextChanged

    End Sub

    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub Label47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label47.Click

    End Sub

    ''' <summary>
    ''' Enter loads the patient with registration id Val(text), for example "12A" becomes 12. Each
    ''' returned row overwrites the fields, so the last row wins, and with no row the fields keep
    ''' their old values.
    ''' </summary>
    Private Sub cmbregnoday_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbregnoday.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            cmd = New OleDbCommand("select age,mob1,sex,consltant,refby,namepatient,address1,manualregno,agemonth,ageday from registration where regid=?", cnt)
            cmd.Parameters.AddWithValue("?", Val(Me.cmbregnoday.Text))
            reader = cmd.ExecuteReader


            While reader.Read()
                Me.txtage.Text = reader(0).ToString()
                Me.txtmob.Text = reader(1).ToString()
                Me.cmbgender.Text = reader(2).ToString()
                Me.txtconsl.Text = reader(3).ToString()
                Me.cmbdoctor.Text = reader(4).ToString()
                Me.cmbregno.Text = Me.cmbregnoday.Text
                Me.cmbpatient.Text = reader(5).ToString()
                Me.Label53.Text = reader(5).ToString()

                Me.txtaddress.Text = reader(6).ToString()
                Me.txtmanualregno.Text = reader(7).ToString()
                ' Builds the age display from age, agemonth and ageday. For example, 34, 2 and 5
                ' give "34 Y ,2 M ,5 D".
                Me.txtyearmonthday.Text = reader(0) & " Y ," & reader(8) & " M ," & reader(9) & " D"
            End While
            reader.Close()

            ' The fields are locked for any id above 0, whether or not a record was found. An id
            ' of 0 or non-numeric text unlocks them for manual entry and focuses the patient name.
            If Val(Me.cmbregnoday.Text) > 0 Then

                Me.cmbpatient.Enabled = False
                Me.txtage.Enabled = False
                Me.txtmob.Enabled = False
                Me.cmbgender.Enabled = False
                Me.txtconsl.Enabled = False
                Me.cmbdoctor.Enabled = False
                Me.txtaddress.Enabled = False
                Me.txtmanualregno.Enabled = False

            Else

                Me.cmbpatient.Enabled = True
                Me.txtage.Enabled = True
                Me.txtmob.Enabled = True
                Me.cmbgender.Enabled = True
                Me.txtconsl.Enabled = True
                Me.cmbdoctor.Enabled = True
                Me.txtaddress.Enabled = True
                Me.txtmanualregno.Enabled = True
                Me.cmbpatient.Select()

            End If

        End If

    End Sub

    Private Sub cmbregnoday_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbregnoday.KeyPress

    End Sub
End Class
