' Drives the patient lookup and the prescription pick list of this form. Keys typed in the
' registration number box load that patient's past OPD remarks, lab tests, prescribed medicines
' and registration details into the grids and fields. They also fill a shared pop-up grid,
' DataGridView5, with matching registrations. The same grid serves three modes, picked by
' RadioButton1reg, RadioButton3med and RadioButton2test: registration, medicine and test search.
' Typing while the grid has focus keeps editing the current mode's field and re-runs a prefix
' search, and Enter copies the chosen row back and moves focus on. All queries use the class's
' shared connection cnt, and the direct reads share the cmd and reader fields, so each reader is
' closed before the next command runs.
Imports System.Data.OleDb
Partial Public Class drprecribeentrydetail
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every key down in txtregno, before the key's character reaches the text, so the
    ''' lookup uses the number as it stood before this keystroke. The four history grids are cleared
    ''' first so that rows from the previously shown patient never mix with the new one.
    ''' </summary>
    Private Sub txtregno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtregno.KeyDown
        Try

            DataGridView1.Rows.Clear()
            DataGridView2.Rows.Clear()
            DataGridView3.Rows.Clear()
            DataGridView4.Rows.Clear()
            ' Val reads only the leading number, so "12A" queries opdidno 12. Doctor remarks,
            ' clinic remarks and lab tests come from three separate reads of the same opd rows,
            ' one grid each.
            cmd = New OleDbCommand("select testdate,doctorremarks from opd where opdidno=" & Val(txtregno.Text) & "", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                DataGridView1.Rows.Add(reader(0), reader(1))

            Loop
            ' The reader is closed before cmd and reader are reassigned, so no reader is left open
            ' on the shared connection when the next command runs.
            reader.Close()

            cmd = New OleDbCommand("select testdate,clinicremarks from opd where opdidno=" & Val(txtregno.Text) & "", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                DataGridView2.Rows.Add(reader(0), reader(1))

            Loop
            reader.Close()

            cmd = New OleDbCommand("select testdate,labteest from opd where opdidno=" & Val(txtregno.Text) & "", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                DataGridView3.Rows.Add(reader(0), reader(1))

            Loop
            reader.Close()

            ' Prescribed medicines are read from opddetail by reegno, matched against the same
            ' number used as opdidno above.
            cmd = New OleDbCommand("select medicinename,days,meedicinetime,dose from opddetail where reegno=" & Val(txtregno.Text) & "", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                DataGridView4.Rows.Add(reader(0), reader(1), reader(2), reader(3))

            Loop
            reader.Close()


            ' Patient fields are blanked before the registration read, so an unknown number leaves
            ' them empty rather than still showing the previous patient.
            cmbtitle.Text = ""
            txtname.Text = ""
            cmbrefby.Text = ""


            txtnameofrelation.Text = ""
            txtaddress1.Text = ""
            txtcity.Text = ""
            txtmob1.Text = ""
            txtage.Text = ""
            cmbgender.Text = ""
            txtheight.Text = ""
            txtweight.Text = ""
            txtspo2.Text = ""
            txtprbpm.Text = ""

            ' Unlike the opd reads, this query passes the raw text as a parameter, without Val. If
            ' several rows match, the loop leaves the last row's values in the fields.
            cmd = New OleDbCommand("select titlename,namepatient,refby,nameofgroup,address1,city,mob1,age,sex,height,weight,spo2,prbpm from registration where regid=?", cnt)
            cmd.Parameters.AddWithValue("?", txtregno.Text)
            reader = cmd.ExecuteReader

            ' A Null column is shown as empty text.
            Do While reader.Read
                cmbtitle.Text = reader(0).ToString()
                txtname.Text = reader(1).ToString()
                cmbrefby.Text = reader(2).ToString()

                txtnameofrelation.Text = reader(3).ToString()
                txtaddress1.Text = reader(4).ToString()
                txtcity.Text = reader(5).ToString()
                txtmob1.Text = reader(6).ToString()
                txtage.Text = reader(7).ToString()
                cmbgender.Text = reader(8).ToString()
                txtheight.Text = reader(9).ToString()
                txtweight.Text = reader(10).ToString()
                txtspo2.Text = reader(11).ToString()
                txtprbpm.Text = reader(12).ToString()

            Loop
            reader.Close()

        Catch ex As Exception

            ' A failure partway through can leave the shared reader open, so it is closed here
            ' before the error text is shown. The next lookup then starts with no reader left
            ' open.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Opens the pop-up list in registration mode and fills DataGridView5 with registrations whose
    ''' regid begins with the typed number. KeyPress comes before the character is inserted, so the
    ''' key just pressed is not yet part of the search.
    ''' </summary>
    Private Sub txtregno_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtregno.KeyPress

        GroupBox2.Show()
        DataGridView5.Show()
        ' Checking RadioButton1reg selects registration mode, which DataGridView5_KeyPress and
        ' DataGridView5_KeyDown consult later.
        RadioButton1reg.Checked = True

        If RadioButton1reg.Checked = True Then
            likeproduct = 1

            If likeproduct = 0 Then

                Dim MyAdapter As OleDbDataAdapter
                Dim comtest1 As OleDbCommandBuilder

                Dim MainDataSet As DataSet

                Dim MySelectQuery As String
                MainDataSet = New DataSet
                MySelectQuery = "SELECT regid,namepatient,address1,manualregno from registration where regid=" & Val(txtregno.Text) & ""
                MyAdapter = New OleDbDataAdapter(MySelectQuery, cnt)
                comtest1 = New OleDbCommandBuilder(MyAdapter)
                MyAdapter.Fill(MainDataSet, "registration")
                Me.DataGridView5.DataSource = MainDataSet.Tables(0)
                DataGridView5.Columns(0).Width = 100
                DataGridView5.Columns(1).Width = 400
                DataGridView5.Columns(2).Width = 150

            Else
                Dim MyAdapter2 As OleDbDataAdapter
                Dim comtest2 As OleDbCommandBuilder
                Dim MainDataSet2 As DataSet
                Dim MySelectQuery2 As String
                MainDataSet2 = New DataSet
                ' Val turns the text into a number before it is used as the prefix, so "12" gives
                ' like '12%' and matches regid 12, 120 and 1255.
                MySelectQuery2 = "SELECT regid,namepatient,address1,manualregno from registration where regid like '" & Val(txtregno.Text) & "%'"
                MyAdapter2 = New OleDbDataAdapter(MySelectQuery2, cnt)
                comtest2 = New OleDbCommandBuilder(MyAdapter2)
                MyAdapter2.Fill(MainDataSet2, "registration")
                Me.DataGridView5.DataSource = MainDataSet2.Tables(0)
                DataGridView5.Columns(0).Width = 100
                DataGridView5.Columns(1).Width = 400
                DataGridView5.Columns(2).Width = 150
                ' The first row is made current so that Enter in DataGridView5 has a row to take.
                ' An empty result leaves no current row.
                If DataGridView5.Rows.Count > 0 Then
                    DataGridView5.CurrentCell = DataGridView5.Rows(0).Cells(0)

                End If

            End If
        End If
    End Sub

    Private Sub txtregno_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtregno.ParentChanged

    End Sub

    Private Sub txtregno_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtregno.TextChanged

    End Sub

    Private Sub DataGridView5_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView5.CellContentClick

    End Sub

    ''' <summary>
    ''' Enter in the pop-up list confirms a choice for the current mode. In registration mode Enter
    ''' does nothing here.
    ''' </summary>
    Private Sub DataGridView5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView5.KeyDown
        If e.KeyCode = Keys.Enter Then

            If RadioButton3med.Checked = True Then
                If DataGridView5.CurrentRow IsNot Nothing Then
                    ' Column 0 holds productname in medicine mode. Focus moves on to cmbdays even
                    ' when there is no current row, and the typed text is then kept.
                    cmbmedicine.Text = DataGridView5.CurrentRow.Cells(0).Value
                End If

                cmbdays.Select()
                Exit Sub
            End If

            If RadioButton2test.Checked = True Then

                If e.KeyCode = Keys.Enter Then


                    ' With no matches, the text typed in txttestname is taken as the test name;
                    ' otherwise the current row's testname column is used. Names are joined with
                    ' commas, so "CBC" followed by "ESR" gives "CBC,ESR".
                    If DataGridView5.Rows.Count = 0 Then
                        If RichTextBox1test.Text = "" Then
                            RichTextBox1test.Text = txttestname.Text
                        Else
                            RichTextBox1test.Text = RichTextBox1test.Text & "," & txttestname.Text
                        End If
                    Else
                        If RichTextBox1test.Text = "" Then
                            RichTextBox1test.Text = DataGridView5.CurrentRow.Cells(0).Value

                        Else
                            RichTextBox1test.Text = RichTextBox1test.Text & "," & DataGridView5.CurrentRow.Cells(0).Value

                        End If

                    End If

                    ' The entry box is cleared and refocused for the next test, and the caret is
                    ' placed at the end of RichTextBox1test.
                    txttestname.Text = ""
                    txttestname.Select()
                    RichTextBox1test.Select(RichTextBox1test.Text.Length, 0)
                    Exit Sub

                End If
            End If


        End If
    End Sub

    ''' <summary>
    ''' Keys typed while DataGridView5 has focus keep editing the search text of the current mode's
    ''' field: txtregno, cmbmedicine or txttestname. This lets the user refine the search without
    ''' leaving the list, and each change re-runs the prefix query.
    ''' </summary>
    Private Sub DataGridView5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView5.KeyPress
        If RadioButton1reg.Checked = True Then
            likeproduct = 1

            ' Control characters other than Backspace leave both the text and the list unchanged.
            If Char.IsControl(e.KeyChar) AndAlso Asc(e.KeyChar) <> 8 Then
            Else
                ' Asc 8 is Backspace, which removes the last character and does nothing on empty
                ' text. Any other printable key is appended.
                If Asc(e.KeyChar) = 8 Then

                    If Not txtregno.Text = "" Then
                        txtregno.Text = txtregno.Text.Remove(txtregno.Text.Count - 1, 1)
                    End If
                Else

                    txtregno.Text = txtregno.Text & e.KeyChar
                End If

                If likeproduct = 0 Then
                    Dim MyAdapter As OleDbDataAdapter
                    Dim comtest1 As OleDbCommandBuilder

                    Dim MainDataSet As DataSet

                    Dim MySelectQuery As String
                    MainDataSet = New DataSet
                    MySelectQuery = "SELECT regid,namepatient,address1,manualregno from registration where regid=?"
                    MyAdapter = New OleDbDataAdapter(MySelectQuery, cnt)
                    MyAdapter.SelectCommand.Parameters.AddWithValue("?", txtregno.Text)
                    comtest1 = New OleDbCommandBuilder(MyAdapter)
                    MyAdapter.Fill(MainDataSet, "registration")
                    DataGridView5.Columns(0).Width = 400
                    DataGridView5.Columns(1).Width = 400
                    DataGridView5.Columns(2).Width = 150

                    If DataGridView5.Rows.Count > 0 Then
                        DataGridView5.CurrentCell = DataGridView5.Rows(0).Cells(0)

                    End If
                Else
                    Dim MyAdapter2 As OleDbDataAdapter
                    Dim comtest2 As OleDbCommandBuilder
                    Dim MainDataSet2 As DataSet
                    Dim MySelectQuery2 As String
                    MainDataSet2 = New DataSet
                    ' Here the text goes in as a parameter with % appended and without Val. Typing
                    ' "3" after "12" therefore searches regid like "123%".
                    MySelectQuery2 = "SELECT regid,namepatient,address1,manualregno from registration where regid like ?"
                    MyAdapter2 = New OleDbDataAdapter(MySelectQuery2, cnt)
                    MyAdapter2.SelectCommand.Parameters.AddWithValue("?", txtregno.Text & "%")
                    comtest2 = New OleDbCommandBuilder(MyAdapter2)
                    MyAdapter2.Fill(MainDataSet2, "registration")
                    Me.DataGridView5.DataSource = MainDataSet2.Tables(0)
                    DataGridView5.Columns(0).Width = 400
                    DataGridView5.Columns(1).Width = 400
                    DataGridView5.Columns(2).Width = 150


                    If DataGridView5.Rows.Count > 0 Then
                        DataGridView5.CurrentCell = DataGridView5.Rows(0).Cells(0)

                    End If

                End If
            End If
        End If

        ' Medicine mode searches productname by prefix. The query returns productname, a constant
        ' 0 column, unitname, companyname, a packing column joined with & from pack1, '*' and
        ' pack2 (10 and 15 give "10*15"), and serialno.
        If RadioButton3med.Checked = True Then
            likeproduct = 1

            If Char.IsControl(e.KeyChar) AndAlso Asc(e.KeyChar) <> 8 Then
            Else
                If Asc(e.KeyChar) = 8 Then

                    If Not cmbmedicine.Text = "" Then
                        cmbmedicine.Text = cmbmedicine.Text.Remove(cmbmedicine.Text.Count - 1, 1)
                    End If
                Else

                    cmbmedicine.Text = cmbmedicine.Text & e.KeyChar
                End If

                If likeproduct = 0 Then
                    Dim MyAdapter As OleDbDataAdapter
                    Dim comtest1 As OleDbCommandBuilder

                    Dim MainDataSet As DataSet

                    Dim MySelectQuery As String
                    MainDataSet = New DataSet
                    MySelectQuery = "SELECT productname,0,unitname,companyname,pack1 & '*' &  pack2 as packing,serialno from productname where productname=?"
                    MyAdapter = New OleDbDataAdapter(MySelectQuery, cnt)
                    MyAdapter.SelectCommand.Parameters.AddWithValue("?", cmbmedicine.Text)
                    comtest1 = New OleDbCommandBuilder(MyAdapter)
                    MyAdapter.Fill(MainDataSet, "stockentry")
                    Me.DataGridView5.DataSource = MainDataSet.Tables(0)
                    DataGridView5.Columns(0).Width = 151
                    DataGridView5.Columns(1).Width = 400
                    DataGridView5.Columns(2).Width = 150
                Else
                    Dim MyAdapter2 As OleDbDataAdapter
                    Dim comtest2 As OleDbCommandBuilder
                    Dim MainDataSet2 As DataSet
                    Dim MySelectQuery2 As String
                    MainDataSet2 = New DataSet
                    MySelectQuery2 = "SELECT productname,0,unitname,companyname,pack1 & '*' &  pack2 as packing,serialno from productname where productname like ?"
                    MyAdapter2 = New OleDbDataAdapter(MySelectQuery2, cnt)
                    MyAdapter2.SelectCommand.Parameters.AddWithValue("?", cmbmedicine.Text & "%")
                    comtest2 = New OleDbCommandBuilder(MyAdapter2)
                    MyAdapter2.Fill(MainDataSet2, "stockentry")
                    Me.DataGridView5.DataSource = MainDataSet2.Tables(0)
                    DataGridView5.Columns(0).Width = 151
                    DataGridView5.Columns(1).Width = 400
                    DataGridView5.Columns(2).Width = 150

                    If DataGridView5.Rows.Count > 0 Then
                        DataGridView5.CurrentCell = DataGridView5.Rows(0).Cells(0)

                    End If

                End If
            End If
        End If


        ' Test mode matches testname by prefix from txttestname and lists testname, testgroup and
        ' testid. The same query is built on either branch.
        If RadioButton2test.Checked = True Then

            likeproduct = 1

            If Char.IsControl(e.KeyChar) AndAlso Asc(e.KeyChar) <> 8 Then
            Else
                If Asc(e.KeyChar) = 8 Then

                    If Not txttestname.Text = "" Then
                        txttestname.Text = txttestname.Text.Remove(txttestname.Text.Count - 1, 1)
                    End If
                Else

                    txttestname.Text = txttestname.Text & e.KeyChar
                End If

                If likeproduct = 0 Then


                    Dim MyAdapter7 As OleDbDataAdapter
                    Dim com7 As OleDbCommandBuilder

                    Dim MainDataSet7 As DataSet

                    Dim MySelectQuery7 As String
                    MainDataSet7 = New DataSet
                    MySelectQuery7 = "SELECT `testname`,testgroup,testid FROM testname where `testname` like ?"
                    MyAdapter7 = New OleDbDataAdapter(MySelectQuery7, cnt)
                    MyAdapter7.SelectCommand.Parameters.AddWithValue("?", txttestname.Text & "%")
                    com7 = New OleDbCommandBuilder(MyAdapter7)
                    MyAdapter7.Fill(MainDataSet7, "testnameentry")
                    Me.DataGridView5.DataSource = MainDataSet7.Tables(0)
                    DataGridView5.Columns(0).Width = 100
                    DataGridView5.Columns(1).Width = 400
                    DataGridView5.Columns(2).Width = 150

                Else

                    Dim MyAdapter9 As OleDbDataAdapter
                    Dim com9 As OleDbCommandBuilder
                    Dim MainDataSet9 As DataSet
                    Dim MySelectQuery9 As String
                    MainDataSet9 = New DataSet
                    MySelectQuery9 = "SELECT `testname`,testgroup,testid FROM testname where `testname` like ?"
                    MyAdapter9 = New OleDbDataAdapter(MySelectQuery9, cnt)
                    MyAdapter9.SelectCommand.Parameters.AddWithValue("?", txttestname.Text & "%")
                    com9 = New OleDbCommandBuilder(MyAdapter9)
                    MyAdapter9.Fill(MainDataSet9, "testnameentry")
                    Me.DataGridView5.DataSource = MainDataSet9.Tables(0)
                    DataGridView5.Columns(0).Width = 100
                    DataGridView5.Columns(1).Width = 400
                    DataGridView5.Columns(2).Width = 150
                End If
            End If
        End If


    End Sub

    ''' <summary>
    ''' Clicking the medicine box opens the pop-up list and switches it to medicine mode. No search
    ''' runs until a key is pressed.
    ''' </summary>
    Private Sub cmbmedicine_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbmedicine.Click

        DataGridView5.Show()
        GroupBox2.Show()
        RadioButton3med.Checked = True
    End Sub

    ''' <summary>
    ''' Up or Down in medicine mode moves focus into DataGridView5, so the arrow keys can then move
    ''' through the matches.
    ''' </summary>
    Private Sub cmbmedicine_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbmedicine.KeyDown
        If RadioButton3med.Checked = True Then
            If e.KeyCode = Keys.Up Then
                DataGridView5.Select()
            End If

            If e.KeyCode = Keys.Down Then
                DataGridView5.Select()
            End If
        End If


        ' F3 shows productnameentry as a form owned by this one, so it stays in front of this
        ' form.
        If e.KeyCode = Keys.F3 Then
            Me.AddOwnedForm(productnameentry)
            productnameentry.Show()
        End If
        ' Enter confirms the medicine. Empty text is refused and focus stays in the box; with no
        ' matches the typed name is kept; otherwise the current row's productname replaces it. In
        ' each accepted case focus moves on to cmbdays.
        If e.KeyCode = Keys.Enter Then
            If cmbmedicine.Text = "" Then
                MsgBox("<-- Please Select Medicine -->")
                cmbmedicine.Select()
                Exit Sub
            End If
            If DataGridView5.Rows.Count = 0 Then
                cmbdays.Select()
                Exit Sub
            End If
            cmbmedicine.Text = DataGridView5.CurrentRow.Cells(0).Value
            cmbdays.Select()

        End If
    End Sub

    ''' <summary>
    ''' Each key in the medicine box opens the list in medicine mode and re-runs the productname
    ''' prefix search. KeyPress comes before the character is added, so typing "C" after "PARA"
    ''' searches "PARA%".
    ''' </summary>
    Private Sub cmbmedicine_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbmedicine.KeyPress
        GroupBox2.Show()
        DataGridView5.Show()
        RadioButton3med.Checked = True
        If RadioButton3med.Checked = True Then
            likeproduct = 1

            If likeproduct = 0 Then
                Dim MyAdapter As OleDbDataAdapter
                Dim comtest1 As OleDbCommandBuilder

                Dim MainDataSet As DataSet

                Dim MySelectQuery As String
                MainDataSet = New DataSet
                MySelectQuery = "SELECT productname,0,unitname,companyname,pack1 & '*' &  pack2 as packing,serialno from productname where productname=?"
                MyAdapter = New OleDbDataAdapter(MySelectQuery, cnt)
                MyAdapter.SelectCommand.Parameters.AddWithValue("?", cmbmedicine.Text)
                comtest1 = New OleDbCommandBuilder(MyAdapter)
                MyAdapter.Fill(MainDataSet, "stockentry")
                Me.DataGridView5.DataSource = MainDataSet.Tables(0)
                DataGridView5.Columns(0).Width = 100
                DataGridView5.Columns(1).Width = 400
                DataGridView5.Columns(2).Width = 150
            Else
                Dim MyAdapter2 As OleDbDataAdapter
                Dim comtest2 As OleDbCommandBuilder
                Dim MainDataSet2 As DataSet
                Dim MySelectQuery2 As String
                MainDataSet2 = New DataSet
                MySelectQuery2 = "SELECT productname,0,unitname,companyname,pack1 & '*' &  pack2 as packing,serialno from productname where productname like ?"
                MyAdapter2 = New OleDbDataAdapter(MySelectQuery2, cnt)
                MyAdapter2.SelectCommand.Parameters.AddWithValue("?", cmbmedicine.Text & "%")
                comtest2 = New OleDbCommandBuilder(MyAdapter2)
                MyAdapter2.Fill(MainDataSet2, "stockentry")
                Me.DataGridView5.DataSource = MainDataSet2.Tables(0)
                DataGridView5.Columns(0).Width = 200
                DataGridView5.Columns(1).Width = 400
                DataGridView5.Columns(2).Width = 150

                If DataGridView5.Rows.Count > 0 Then
                    DataGridView5.CurrentCell = DataGridView5.Rows(0).Cells(0)

                End If

            End If
        End If
    End Sub

    Private Sub cmbmedicine_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbmedicine.TextChanged

    End Sub
End Class
