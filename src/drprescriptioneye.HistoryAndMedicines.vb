' Runs the history and medicine-entry part of the eye prescription form. A registration number in
' txtregno loads the patient's past visits, medicines and registration details. One lookup grid,
' DataGridView5, acts as a type-ahead search over registrations, products or tests, depending on
' which radio button is checked; keys typed while the grid has focus are copied into the matching
' text box, and Enter copies the chosen value back. Medicine entry follows an Enter-driven focus
' chain from medicine to days, time, dose and Button3, which records the line in a grid and in
' dischargemedicine. The handlers share the form's cmd, reader and cnt fields and the likeproduct
' flag, so each reader is closed before the next query reuses them.
Imports System.Data.OleDb
Partial Public Class drprescriptioneye
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reloads the whole history view on every KeyDown in txtregno, not only on Enter. Each grid is
    ''' cleared first so rows from the previously typed number do not mix with the new ones.
    ''' </summary>
    Private Sub txtregno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtregno.KeyDown
        Try
            ' All eight history grids are filled with Rows.Add below, so they must be emptied here
            ' or each keystroke would append another copy of the history.
            DataGridView1.Rows.Clear()
            DataGridView2.Rows.Clear()
            DataGridView3.Rows.Clear()
            DataGridView4.Rows.Clear()
            DataGridView6.Rows.Clear()
            DataGridView7.Rows.Clear()
            DataGridView8.Rows.Clear()
            DataGridView9.Rows.Clear()
            GroupBox7.Show()
            ' Val keeps only the leading numeric part of the text, so "12ab" queries idnumber 12
            ' and an empty box queries idnumber 0. The same Val value is used as the key for every
            ' query in this handler.
            cmd = New OleDbCommand("select opdidno,testdate,doctorremarks from opd where idnumber=" & Val(txtregno.Text) & "", cnt)
            ' Each of the seven opd queries fills one grid with visit number, test date and a
            ' single remark column. Only the third column differs between them.
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                DataGridView1.Rows.Add(reader(0), reader(1), reader(2))
            Loop
            ' The shared reader field is closed after each loop so the next ExecuteReader on cnt
            ' starts from a closed reader.
            reader.Close()

            cmd = New OleDbCommand("select opdidno,testdate,clinicremarks from opd where idnumber=" & Val(txtregno.Text) & "", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                DataGridView6.Rows.Add(reader(0), reader(1), reader(2))
            Loop
            reader.Close()

            cmd = New OleDbCommand("select opdidno,testdate,xrayeguccg from opd where idnumber=" & Val(txtregno.Text) & "", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                DataGridView7.Rows.Add(reader(0), reader(1), reader(2))
            Loop
            reader.Close()

            cmd = New OleDbCommand("select opdidno,testdate,h10 from opd where idnumber=" & Val(txtregno.Text) & "", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                DataGridView2.Rows.Add(reader(0), reader(1), reader(2))
            Loop
            reader.Close()

            cmd = New OleDbCommand("select opdidno,testdate,h11 from opd where idnumber=" & Val(txtregno.Text) & "", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                DataGridView8.Rows.Add(reader(0), reader(1), reader(2))
            Loop
            reader.Close()

            cmd = New OleDbCommand("select opdidno,testdate,h12 from opd where idnumber=" & Val(txtregno.Text) & "", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                DataGridView9.Rows.Add(reader(0), reader(1), reader(2))
            Loop
            reader.Close()

            cmd = New OleDbCommand("select opdidno,testdate,labteest from opd where idnumber=" & Val(txtregno.Text) & "", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                DataGridView3.Rows.Add(reader(0), reader(1), reader(2))
            Loop
            reader.Close()

            ' Prescribed medicines come from opddetail, keyed on reegno rather than idnumber, and
            ' give five columns in the order DataGridView4 expects: visit number, medicine, days,
            ' time and dose.
            cmd = New OleDbCommand("select opdno,medicinename,days,meedicinetime,dose from opddetail where reegno=" & Val(txtregno.Text) & "", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                DataGridView4.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4))
            Loop
            reader.Close()

            ' Patient fields are blanked before the registration query. If no registration row
            ' matches, they stay empty instead of showing the previous patient.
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

            ' The thirteen selected columns map by position to the thirteen controls filled below,
            ' so adding or reordering a column means changing both lists together.
            cmd = New OleDbCommand("select titlename,namepatient,refby,nameofgroup,address1,city,mob1,age,sex,height,weight,spo2,prbpm from registration where regid=" & Val(txtregno.Text) & "", cnt)
            reader = cmd.ExecuteReader
            ' If several registration rows match, each pass overwrites the controls, so the last
            ' row read is the one shown.
            Do While reader.Read = True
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
            ' A failure partway through the query sequence can leave the shared reader open.
            ' Closing it here lets later handlers run ExecuteReader on cnt again.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the lookup panel in registration mode and searches registrations while the number is
    ''' being typed.
    ''' </summary>
    Private Sub txtregno_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtregno.KeyPress
        GroupBox2.Show()
        DataGridView5.Show()
        RadioButton1reg.Checked = True
        If RadioButton1reg.Checked = True Then
            likeproduct = 1
            If likeproduct = 0 Then
                Dim ds1 As New DataSet
                Dim str As String = "SELECT regid,namepatient,address1,manualregno from registration where regid=" & Val(txtregno.Text) & ""
                Dim da1 As New OleDbDataAdapter(str, cnt)
                Dim cb1 As New OleDbCommandBuilder(da1)
                da1.Fill(ds1, "registration")
                DataGridView5.DataSource = ds1.Tables(0)
                DataGridView5.Columns(0).Width = 100
                DataGridView5.Columns(1).Width = 400
                DataGridView5.Columns(2).Width = 150
            Else
                Dim ds1 As New DataSet
                ' The pattern puts the Val result between wildcards, so text "12" becomes '%12%'
                ' and an empty box becomes '%0%'.
                Dim str As String = "SELECT regid,namepatient,address1,manualregno from registration where regid like '%" & Val(txtregno.Text) & "%'"
                Dim da1 As New OleDbDataAdapter(str, cnt)
                Dim cb1 As New OleDbCommandBuilder(da1)
                da1.Fill(ds1, "registration")
                DataGridView5.DataSource = ds1.Tables(0)
                DataGridView5.Columns(0).Width = 100
                DataGridView5.Columns(1).Width = 400
                DataGridView5.Columns(2).Width = 150
                ' The first match becomes the current cell, so a later Enter in the grid has a row
                ' to take a value from.
                If DataGridView5.Rows.Count > 0 Then
                    DataGridView5.CurrentCell = DataGridView5.Rows(0).Cells(0)
                End If

            End If
        End If
    End Sub

    Private Sub txtregno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtregno.TextChanged

    End Sub

    ''' <summary>
    ''' Clicking the medicine box switches the shared lookup grid to product mode; the radio button
    ''' decides how later grid keystrokes are interpreted.
    ''' </summary>
    Private Sub cmbmedicine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbmedicine.Click

        DataGridView5.Show()
        GroupBox2.Show()
        RadioButton3med.Checked = True

    End Sub

    ''' <summary>
    ''' Up and Down move focus into the lookup grid so the arrow keys browse the results; Enter
    ''' accepts a medicine and moves on to days.
    ''' </summary>
    Private Sub cmbmedicine_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbmedicine.KeyDown
        If RadioButton3med.Checked = True Then
            If e.KeyCode = Keys.Up Then
                DataGridView5.Select()

            End If
            If e.KeyCode = Keys.Down Then
                DataGridView5.Select()


            End If
        End If

        If e.KeyCode = Keys.Enter Then
            If cmbmedicine.Text = "" Then
                MsgBox("<-- Please Select Medicine -->")
                cmbmedicine.Select()
                Exit Sub
            End If
            ' With no search results, the typed text is kept as the medicine name; otherwise the
            ' first cell of the grid's current row replaces it.
            If DataGridView5.Rows.Count = 0 Then
                cmbdays.Select()
            Else
                cmbmedicine.Text = DataGridView5.CurrentRow.Cells(0).Value
                cmbdays.Select()

            End If

        End If
    End Sub

    ''' <summary>
    ''' Reruns the product search as each key is typed into the medicine box, in the same way
    ''' DataGridView5_KeyPress does when the grid has focus.
    ''' </summary>
    Private Sub cmbmedicine_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbmedicine.KeyPress
        GroupBox2.Show()
        DataGridView5.Show()
        RadioButton3med.Checked = True
        If RadioButton3med.Checked = True Then
            likeproduct = 1
            If likeproduct = 0 Then
                Dim ds1 As New DataSet
                ' The query returns the product name, a constant 0 column, unit, company, a
                ' packing string and the serial number. With Access's & operator, pack1 10 and
                ' pack2 15 give packing "10*15".
                Dim str As String = "SELECT productname,0,unitname,companyname,pack1 & '*' &  pack2 as packing,serialno from productname where productname=?"
                Dim da1 As New OleDbDataAdapter(str, cnt)
                da1.SelectCommand.Parameters.AddWithValue("@productname", cmbmedicine.Text)
                Dim cb1 As New OleDbCommandBuilder(da1)
                da1.Fill(ds1, "stockentry")
                DataGridView5.DataSource = ds1.Tables(0)
                DataGridView5.Columns(0).Width = 100
                DataGridView5.Columns(1).Width = 400
                DataGridView5.Columns(2).Width = 150
            Else
                Dim ds1 As New DataSet
                ' A trailing wildcard makes this a prefix search: "Para" becomes "Para%".
                Dim str As String = "SELECT productname,0,unitname,companyname,pack1 & '*' &  pack2 as packing,serialno from productname where productname like ?"
                Dim da1 As New OleDbDataAdapter(str, cnt)
                da1.SelectCommand.Parameters.AddWithValue("@productname", cmbmedicine.Text & "%")
                Dim cb1 As New OleDbCommandBuilder(da1)
                da1.Fill(ds1, "stockentry")
                DataGridView5.DataSource = ds1.Tables(0)
                DataGridView5.Columns(0).Width = 100
                DataGridView5.Columns(1).Width = 400
                DataGridView5.Columns(2).Width = 150
                If DataGridView5.Rows.Count > 0 Then
                    DataGridView5.CurrentCell = DataGridView5.Rows(0).Cells(0)
                End If
            End If
        End If
    End Sub

    Private Sub cmbmedicine_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbmedicine.TextChanged

    End Sub

    ''' <summary>
    ''' Adds one medicine line to the on-screen grid and inserts the same values into
    ''' dischargemedicine. A registration number is required first.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If txtregno.Text = "" Then
            MsgBox("PLS FILL REGISTRATION NO")
            Exit Sub
        End If

        ' The last cell holds the text "Delete", which labels the row's delete cell in
        ' DataGridView1diagnocis.
        DataGridView1diagnocis.Rows.Add(cmbmedicine.Text, cmbdays.Text, cmbtime.Text, cnbdose.Text, "Delete")
        ' The nine ? placeholders are bound by position, not by the parameter names, so the
        ' AddWithValue calls below must stay in dischargemedicine's column order.
        cmd = New OleDbCommand("insert into dischargemedicine values(?,?,?,?,?,?,?,?,? )", cnt)
        cmd.Parameters.AddWithValue("@medicine", cmbmedicine.Text)
        cmd.Parameters.AddWithValue("@days", cmbdays.Text)
        cmd.Parameters.AddWithValue("@time", cmbtime.Text)
        cmd.Parameters.AddWithValue("@dose", cnbdose.Text)
        cmd.Parameters.AddWithValue("@regno", txtregno.Text)
        cmd.Parameters.AddWithValue("@entryno", txtentryno.Text)
        cmd.Parameters.AddWithValue("@name", txtname.Text)
        ' The date goes in as the picker's display text, so the stored value follows the picker's
        ' current format.
        cmd.Parameters.AddWithValue("@date", DateTimePicker1.Text)
        cmd.Parameters.AddWithValue("@refby", cmbrefby.Text)
        cmd.ExecuteNonQuery()
        ' The medicine box is cleared and refocused so the next line can be typed right away.
        cmbmedicine.Text = ""
        cmbmedicine.Select()
        If cmbmedicine.Text = "" Then
            Exit Sub
        End If
        cmbdays.BackColor = Color.White
        cmbdays.BackColor = Color.GreenYellow
        cmbdays.Select()
    End Sub


    ''' <summary>
    ''' Enter in days moves to time, continuing the keyboard chain medicine, days, time, dose,
    ''' Button3.
    ''' </summary>
    Private Sub cmbdays_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbdays.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmbtime.Select()
        Else

        End If

    End Sub


    Private Sub cmbdays_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbdays.SelectedIndexChanged

    End Sub


    ''' <summary>
    ''' Enter moves on to dose; F3 opens advicemedicinetimetable as a form owned by this one.
    ''' </summary>
    Private Sub cmbtime_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbtime.KeyDown
        If e.KeyCode = Keys.Enter Then
            cnbdose.Select()
        ElseIf e.KeyCode = Keys.F3 Then
            Me.AddOwnedForm(advicemedicinetimetable)
            advicemedicinetimetable.Show()
        End If
    End Sub

    Private Sub cmbtime_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbtime.SelectedIndexChanged

    End Sub

    Private Sub DataGridView5_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView5.CellContentClick

    End Sub

    ''' <summary>
    ''' Enter in the lookup grid copies the selection into whichever field the current mode feeds.
    ''' </summary>
    Private Sub DataGridView5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView5.KeyDown
        If e.KeyCode = Keys.Enter Then
            If RadioButton3med.Checked = True Then
                ' In medicine mode the current row's first cell is the product name, and focus
                ' moves on to days whether or not a row was selected.
                If DataGridView5.CurrentRow IsNot Nothing Then
                    cmbmedicine.Text = DataGridView5.CurrentRow.Cells(0).Value
                End If
                cmbdays.Select()
                Exit Sub
            End If
        End If
        ' In test mode, names build up in RichTextBox1 as a comma-separated list: "CBC" plus a
        ' selected "LFT" gives "CBC,LFT".
        If RadioButton2test.Checked = True Then
            If e.KeyCode = Keys.Enter Then
                ' With no matching rows, the name typed in txttestname is added as entered.
                If DataGridView5.Rows.Count = 0 Then
                    If RichTextBox1.Text = "" Then
                        RichTextBox1.Text = txttestname.Text
                    Else
                        RichTextBox1.Text = RichTextBox1.Text + "," + txttestname.Text

                    End If
                Else
                    If RichTextBox1.Text = "" Then
                        RichTextBox1.Text = DataGridView5.CurrentRow.Cells(0).Value
                    Else
                        RichTextBox1.Text = RichTextBox1.Text + "," & DataGridView5.CurrentRow.Cells(0).Value
                    End If

                End If

                ' The test box is cleared for the next name, and the caret is placed at the end of
                ' RichTextBox1 with no selection.
                txttestname.Text = ""
                txttestname.Select()
                RichTextBox1.Select((RichTextBox1.Text.Length), 0)

            End If
        End If
    End Sub

    ''' <summary>
    ''' While the grid has focus, typed characters arrive here instead of in a text box. Each mode
    ''' rebuilds its search text from the key and reruns the search, so typing can continue without
    ''' leaving the grid.
    ''' </summary>
    Private Sub DataGridView5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView5.KeyPress
        If RadioButton1reg.Checked = True Then
            likeproduct = 1
            ' Control characters other than Backspace leave the search text unchanged.
            If Char.IsControl(e.KeyChar) AndAlso Asc(e.KeyChar) <> 8 Then
            Else
                ' Asc 8 is Backspace: the last character is removed, so "123" becomes "12". An
                ' empty box is left as it is.
                If Asc(e.KeyChar) = 8 Then
                    If txtregno.Text <> "" Then
                        txtregno.Text = txtregno.Text.Remove(txtregno.Text.Count - 1, 1)

                    End If
                Else

                    ' Any other printable key is appended to the registration search text.
                    txtregno.Text = txtregno.Text + e.KeyChar
                End If
                If likeproduct = 0 Then
                    Dim ds1 As New DataSet
                    Dim str As String = "SELECT regid,namepatient,address1,manualregno from registration where regid=" & Val(txtregno.Text) & ""
                    Dim da1 As New OleDbDataAdapter(str, cnt)
                    Dim cb1 As New OleDbCommandBuilder(da1)
                    da1.Fill(ds1, "registration")
                    DataGridView5.Columns(0).Width = 100
                    DataGridView5.Columns(1).Width = 400
                    DataGridView5.Columns(2).Width = 150
                    If DataGridView5.Rows.Count > 0 Then
                        DataGridView5.CurrentCell = DataGridView5.Rows(0).Cells(0)
                    End If

                Else
                    Dim ds1 As New DataSet
                    ' The registration number is matched as a prefix: text "12" becomes the
                    ' pattern "12%".
                    Dim str As String = "SELECT regid,namepatient,address1,manualregno from registration where regid like ?"
                    Dim da1 As New OleDbDataAdapter(str, cnt)
                    da1.SelectCommand.Parameters.AddWithValue("@regid", txtregno.Text & "%")
                    Dim cb1 As New OleDbCommandBuilder(da1)
                    da1.Fill(ds1, "registration")
                    ' Rebinding DataSource replaces the grid's columns with the new result, which
                    ' is why the widths are set again after each search.
                    DataGridView5.DataSource = ds1.Tables(0)
                    DataGridView5.Columns(0).Width = 100
                    DataGridView5.Columns(1).Width = 400
                    DataGridView5.Columns(2).Width = 150
                    If DataGridView5.Rows.Count > 0 Then
                        DataGridView5.CurrentCell = DataGridView5.Rows(0).Cells(0)
                    End If
                End If
            End If
        End If

        ' Medicine mode follows the same Backspace and append steps, applied to cmbmedicine.
        If RadioButton3med.Checked = True Then
            likeproduct = 1
            If Char.IsControl(e.KeyChar) AndAlso Asc(e.KeyChar) <> 8 Then
            Else
                If Asc(e.KeyChar) = 8 Then
                    If cmbmedicine.Text <> "" Then
                        cmbmedicine.Text = cmbmedicine.Text.Remove(cmbmedicine.Text.Count - 1, 1)

                    End If
                Else

                    cmbmedicine.Text = cmbmedicine.Text + e.KeyChar
                End If
                If likeproduct = 0 Then
                    Dim ds1 As New DataSet
                    Dim str As String = "SELECT productname,0,unitname,companyname,pack1 & '*' &  pack2 as packing,serialno from productname where productname=?"
                    Dim da1 As New OleDbDataAdapter(str, cnt)
                    da1.SelectCommand.Parameters.AddWithValue("@productname", cmbmedicine.Text)
                    Dim cb1 As New OleDbCommandBuilder(da1)
                    da1.Fill(ds1, "stockentry")
                    DataGridView5.DataSource = ds1.Tables(0)
                    ' In product mode the first column is 151 wide, against 100 in
                    ' cmbmedicine_KeyPress, so the two search paths size the name column
                    ' differently.
                    DataGridView5.Columns(0).Width = 151
                    DataGridView5.Columns(1).Width = 400
                    DataGridView5.Columns(2).Width = 150
                Else
                    ' Prefix search on the product name, using the text just rebuilt from the
                    ' keystroke.
                    Dim ds1 As New DataSet
                    Dim str As String = "SELECT productname,0,unitname,companyname,pack1 & '*' &  pack2 as packing,serialno from productname where productname like ?"
                    Dim da1 As New OleDbDataAdapter(str, cnt)
                    da1.SelectCommand.Parameters.AddWithValue("@productname", cmbmedicine.Text & "%")
                    Dim cb1 As New OleDbCommandBuilder(da1)
                    da1.Fill(ds1, "stockentry")
                    DataGridView5.DataSource = ds1.Tables(0)
                    DataGridView5.Columns(0).Width = 151
                    DataGridView5.Columns(1).Width = 400
                    DataGridView5.Columns(2).Width = 150
                    If DataGridView5.Rows.Count > 0 Then
                        DataGridView5.CurrentCell = DataGridView5.Rows(0).Cells(0)
                    End If
                End If
            End If
        End If

        ' Test mode edits txttestname and searches test names. That text is what
        ' DataGridView5_KeyDown adds when the grid has no rows.
        If RadioButton2test.Checked = True Then
            likeproduct = 1
            If Char.IsControl(e.KeyChar) AndAlso Asc(e.KeyChar) <> 8 Then
            Else
                If Asc(e.KeyChar) = 8 Then
                    If txttestname.Text <> "" Then
                        txttestname.Text = txttestname.Text.Remove(txttestname.Text.Count - 1, 1)

                    End If
                Else

                    txttestname.Text = txttestname.Text + e.KeyChar
                End If
                If likeproduct = 0 Then
                    Dim ds1 As New DataSet
                    ' The backquotes around testname keep the column name apart from the table of
                    ' the same name in Access SQL.
                    Dim str As String = "SELECT `testname`,testgroup,testid FROM testname where `testname` like ?"
                    Dim da1 As New OleDbDataAdapter(str, cnt)
                    da1.SelectCommand.Parameters.AddWithValue("@testname", txttestname.Text & "%")
                    Dim cb1 As New OleDbCommandBuilder(da1)
                    da1.Fill(ds1, "testnameentry")
                    DataGridView5.DataSource = ds1.Tables(0)
                    DataGridView5.Columns(0).Width = 400
                    DataGridView5.Columns(1).Width = 400
                    DataGridView5.Columns(2).Width = 150
                Else
                    Dim ds1 As New DataSet
                    Dim str As String = "SELECT `testname`,testgroup,testid FROM testname where `testname` like ?"
                    Dim da1 As New OleDbDataAdapter(str, cnt)
                    da1.SelectCommand.Parameters.AddWithValue("@testname", txttestname.Text & "%")
                    Dim cb1 As New OleDbCommandBuilder(da1)
                    da1.Fill(ds1, "testnameentry")
                    DataGridView5.DataSource = ds1.Tables(0)
                    DataGridView5.Columns(0).Width = 400
                    DataGridView5.Columns(1).Width = 400
                    DataGridView5.Columns(2).Width = 150

                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Enter on dose moves focus to Button3, so a further Enter activates the button and saves the
    ''' medicine line.
    ''' </summary>
    Private Sub cnbdose_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cnbdose.KeyDown
        If e.KeyCode = Keys.Enter Then
            Button3.Select()
        Else

        End If
    End Sub


    Private Sub cnbdose_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cnbdose.SelectedIndexChanged

    End Sub



    ''' <summary>
    ''' Closes the form.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Enter in any of the listed registration fields sends a Tab, so focus moves to the next
    ''' control in tab order.
    ''' </summary>
    Private Sub DATETIMEPIKERreg_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DATETIMEPIKERreg.KeyDown, cmbcatogryofpatient.KeyDown, cmbgender.KeyDown, cmbrefby.KeyDown, cmbtitle.KeyDown, _
            txtaddress1.KeyDown, txtage.KeyDown, txtcity.KeyDown, txtco.KeyDown, txtgh.KeyDown, txtheight.KeyDown, _
            txtho.KeyDown, txtmob1.KeyDown, txtmob2.KeyDown, txtname.KeyDown, txtnameofrelation.KeyDown, txtpg.KeyDown, _
            txtprbpm.KeyDown, txtspo2.KeyDown, txtvaleright.KeyDown, txtvareleft.KeyDown, txtweight.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub
End Class
