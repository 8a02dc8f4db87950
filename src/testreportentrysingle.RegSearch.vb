' Looks up registrations for the test report entry form and copies the chosen patient into the
' form's fields. Each key typed in cmbregno, or in DataGridView1 once it has focus, runs a prefix
' LIKE query on the registration table, in the mode chosen by ComboBox1 (REG, M.REG or NAME). The
' results are bound to DataGridView1 with the first row made current. Return copies that row's
' seven columns into the patient fields, and from the grid it also loads that registration's tests
' into DataGridView1username. The likeproduct and curcell fields carry state between handlers, and
' all queries share the connection cnt.
Imports System.Data.OleDb
Imports System.Math
Partial Public Class testreportentrysingle
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Chooses exact match (0) or prefix LIKE (nonzero) for REG mode. It starts at 0 and
    ''' cmbregno_KeyPress sets it to 1 before each search.
    ''' </summary>
    Dim likeproduct As Decimal
    Dim regno As String
    ''' <summary>
    ''' Column index of DataGridView1group's current cell, stored by the grid's KeyPress only when
    ''' suggest.sign is 0 and that grid has rows.
    ''' </summary>
    Dim curcell As Integer

    Friend WithEvents txtpaidamt As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents txtotherpay As System.Windows.Forms.TextBox
    Friend WithEvents txtcashpay As System.Windows.Forms.TextBox
    Friend WithEvents txtregmaxbillno As System.Windows.Forms.TextBox

    ''' <summary>
    ''' While RadioButton5 is checked, the paid amount becomes cash plus other pay. Val reads each
    ''' box's leading number, so "150" and "50.5" give 200.5, and a blank box counts as 0.
    ''' </summary>
    Private Sub txtpaidamt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtpaidamt.TextChanged
        If RadioButton5.Checked Then
            txtpaidamt.Text = Val(txtcashpay.Text) + Val(txtotherpay.Text)
        End If
    End Sub

    Private Sub cmbregno_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbregno.KeyDown
        If e.KeyCode = Keys.Escape Then
            ' SuppressKeyPress also stops KeyPress for this key, so Escape and Return do not reach
            ' cmbregno_KeyPress, which would show the grid again and rerun the search.
            e.SuppressKeyPress = True
            DataGridView1.Hide()
            cmbregno.Select()
        ElseIf e.KeyCode = Keys.Return Then
            e.SuppressKeyPress = True
            ' Cells(0) to Cells(6) follow the SELECT order regid, namepatient, address1,
            ' regbillno, mob1, age, refby. Nothing is copied when DataGridView1 has no current row.
            If DataGridView1.CurrentRow IsNot Nothing Then
                txtpatientname.Text = Convert.ToString(DataGridView1.CurrentRow.Cells(1).Value)
                txtaddress1.Text = Convert.ToString(DataGridView1.CurrentRow.Cells(2).Value)
                txtregmaxbillno.Text = Convert.ToString(DataGridView1.CurrentRow.Cells(3).Value)
                ' Setting Text in code does not raise KeyPress, so the chosen regid does not start
                ' a new search.
                cmbregno.Text = Convert.ToString(DataGridView1.CurrentRow.Cells(0).Value)
                txtmobileno.Text = Convert.ToString(DataGridView1.CurrentRow.Cells(4).Value)
                txtage.Text = Convert.ToString(DataGridView1.CurrentRow.Cells(5).Value)
                cmbrefby.Text = Convert.ToString(DataGridView1.CurrentRow.Cells(6).Value)
            End If
            DataGridView1.Hide()
            txtmobileno.Select()

        ElseIf e.KeyCode = Keys.Down Then
            ' Down only moves focus, and the grid's own arrow handling then moves the current row.
            DataGridView1.Select()
        End If
    End Sub



    ''' <summary>
    ''' KeyPress is raised before the typed character reaches the box, so every filter below uses
    ''' the text as it will stand after this key.
    ''' </summary>
    Private Sub cmbregno_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbregno.KeyPress
        ' Example: the box holds "12" with the caret at the end and "3" is pressed. searchtext is
        ' then "123", so REG matches regid values starting with 123.
        Dim searchtext As String = PendingSearchText(e.KeyChar)
        ' Any key that reaches KeyPress in the search box shows the results grid and the mode selector.
        DataGridView1.Show()
        Label21.Show()
        ComboBox1.Show()
        ' Because this is set before the mode test, REG searches from this box take the LIKE
        ' branch.
        likeproduct = 1

        ' Modes are compared as exact text. Any other ComboBox1 text leaves the grid's previous
        ' results showing.
        If ComboBox1.Text = "REG" Then
            If likeproduct = 0 Then
                Dim ds3 As DataSet = New DataSet
                Dim al3 As String = "SELECT regid,namepatient,address1,regbillno,mob1,age,refby from registration where regid=" & Val(searchtext) & ""
                Dim da2 As OleDbDataAdapter = New OleDbDataAdapter(al3, cnt)
                Dim cb2 As OleDbCommandBuilder = New OleDbCommandBuilder(da2)
                da2.Fill(ds3, "registration")
                DataGridView1.Columns(0).Width = 100
                DataGridView1.Columns(1).Width = 400
                DataGridView1.Columns(2).Width = 150
                If DataGridView1.Rows.Count > 0 Then
                    DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
                End If
            Else

                Dim ds3 As DataSet = New DataSet
                ' OleDb binds ? by position. The appended % makes this a prefix match, so an empty
                ' searchtext ("%" alone) returns every registration.
                Dim al3 As String = "SELECT regid,namepatient,address1,regbillno,mob1,age,refby from registration where regid like ?"
                Dim da2 As OleDbDataAdapter = New OleDbDataAdapter(al3, cnt)
                da2.SelectCommand.Parameters.AddWithValue("@regid", searchtext & "%")
                Dim cb2 As OleDbCommandBuilder = New OleDbCommandBuilder(da2)
                da2.Fill(ds3, "registration")
                ' Binding replaces the previous result table, and the widths below then apply to
                ' regid, namepatient and address1.
                DataGridView1.DataSource = ds3.Tables(0)
                DataGridView1.Columns(0).Width = 100
                DataGridView1.Columns(1).Width = 400
                DataGridView1.Columns(2).Width = 150
                ' Making row 0 current lets Return take the first match at once. With no rows
                ' there is no current row, and Return in the box copies nothing.
                If DataGridView1.Rows.Count > 0 Then
                    DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
                End If
            End If
        End If
        If ComboBox1.Text = "M.REG" Then
            Dim ds3 As DataSet = New DataSet
            ' M.REG matches manualregno by prefix, but column 0 is still regid, so Return puts
            ' regid, not the manual number, into cmbregno.
            Dim al3 As String = "SELECT regid,namepatient,address1,regbillno,mob1,age,refby from registration where manualregno like ?"
            Dim da2 As OleDbDataAdapter = New OleDbDataAdapter(al3, cnt)
            da2.SelectCommand.Parameters.AddWithValue("@manualregno", searchtext & "%")
            Dim cb2 As OleDbCommandBuilder = New OleDbCommandBuilder(da2)
            da2.Fill(ds3, "registration")
            DataGridView1.DataSource = ds3.Tables(0)
            DataGridView1.Columns(0).Width = 100
            DataGridView1.Columns(1).Width = 400
            DataGridView1.Columns(2).Width = 150
            If DataGridView1.Rows.Count > 0 Then
                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
            End If
        End If

        If ComboBox1.Text = "NAME" Then
            Dim ds3 As DataSet = New DataSet
            Dim al3 As String = "SELECT regid,namepatient,address1,regbillno,mob1,age,refby from registration where namepatient like ?"
            Dim da2 As OleDbDataAdapter = New OleDbDataAdapter(al3, cnt)
            da2.SelectCommand.Parameters.AddWithValue("@namepatient", searchtext & "%")
            Dim cb2 As OleDbCommandBuilder = New OleDbCommandBuilder(da2)
            da2.Fill(ds3, "registration")
            DataGridView1.DataSource = ds3.Tables(0)
            DataGridView1.Columns(0).Width = 100
            DataGridView1.Columns(1).Width = 400
            DataGridView1.Columns(2).Width = 150
            If DataGridView1.Rows.Count > 0 Then
                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
            End If
        End If

    End Sub



    ''' <summary>
    ''' Returns the text cmbregno will hold once the pressed key has been applied.
    ''' </summary>
    Private Function PendingSearchText(ByVal key As Char) As String
        ' Clamping keeps start and length inside the current text. Backspace with no selection
        ' removes the character before the caret: "123" with the caret at 3 gives start 2, length
        ' 1, so "12". With the caret at 0 nothing is removed. Other keys replace any selection:
        ' "123" with "23" selected, then "9", gives "19".
        Dim text As String = cmbregno.Text
        Dim start As Integer = Math.Max(0, Math.Min(cmbregno.SelectionStart, text.Length))
        Dim length As Integer = Math.Max(0, Math.Min(cmbregno.SelectionLength, text.Length - start))
        If key = ChrW(8) Then
            If length = 0 AndAlso start > 0 Then
                start -= 1
                length = 1
            End If
            Return text.Remove(start, length)
        End If
        ' Other control characters leave the text unchanged, but the caller still runs the query
        ' with it.
        If Char.IsControl(key) Then
            Return text
        End If
        Return text.Remove(start, length).Insert(start, key.ToString())
    End Function

    Private Sub cmbregno_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbregno.KeyUp

    End Sub



    Private Sub cmbregno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbregno.TextChanged

    End Sub

    Private Sub DataGridView3patientname_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' Return here copies the same seven columns as Return in the box, then also loads tests and
    ''' locks the patient fields.
    ''' </summary>
    Private Sub DataGridView1_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        If e.KeyCode = Keys.Escape Then
            DataGridView1.Hide()
            cmbregno.Select()
        ElseIf e.KeyCode = Keys.Return Then
            ' With an empty result there is no current row, and the handler leaves every field
            ' untouched.
            If DataGridView1.CurrentRow Is Nothing Then Exit Sub
            txtpatientname.Text = Convert.ToString(DataGridView1.CurrentRow.Cells(1).Value)
            txtaddress1.Text = Convert.ToString(DataGridView1.CurrentRow.Cells(2).Value)
            txtregmaxbillno.Text = Convert.ToString(DataGridView1.CurrentRow.Cells(3).Value)
            cmbregno.Text = Convert.ToString(DataGridView1.CurrentRow.Cells(0).Value)
            txtmobileno.Text = Convert.ToString(DataGridView1.CurrentRow.Cells(4).Value)
            txtage.Text = Convert.ToString(DataGridView1.CurrentRow.Cells(5).Value)
            cmbrefby.Text = Convert.ToString(DataGridView1.CurrentRow.Cells(6).Value)
            DataGridView1username.Show()
            ' Clearing first stops tests of a previously chosen registration from staying in the
            ' list.
            DataGridView1username.Rows.Clear()
            cmd = New OleDbCommand("select  testname,testcharge from sampledetails where regno=?", cnt)
            cmd.Parameters.AddWithValue("@regno", DataGridView1.CurrentRow.Cells(0).Value)
            ' ExecuteReader needs cnt already open. The shared reader is closed before anything
            ' else uses the connection.
            reader = cmd.ExecuteReader()
            While reader.Read()
                ' Each test becomes one row: "Del", 0, the test name, testcharge twice, then the
                ' sample entry number, collection date, patient name and registration number.
                DataGridView1username.Rows.Add("Del", 0, reader(0), reader(1), reader(1), cmbsampleentryno.Text, datetimepicker1collectiondate.Text, txtpatientname.Text, cmbregno.Text)
            End While
            reader.Close()
            DataGridView1.Hide()
            txtmobileno.Select()
            ' Details taken from a chosen registration are disabled so they stay as loaded.
            ' cmbrefby stays editable.
            txtpatientname.Enabled = False
            txtaddress1.Enabled = False
            txtmobileno.Enabled = False
            txtage.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Unlike the box, there is no caret here. Characters are always added to or removed from the
    ''' end of cmbregno.Text.
    ''' </summary>
    Private Sub DataGridView3patientname_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1.KeyPress
        ' Other control characters are dropped. Code 8 (Backspace) removes the last character, and
        ' anything else is appended, so typing while the grid has focus still edits the search
        ' text.
        If Char.IsControl(e.KeyChar) AndAlso Asc(e.KeyChar) <> 8 Then
        Else
            If Asc(e.KeyChar) = 8 Then
                If cmbregno.Text <> "" Then
                    ' Count is the character count, so "abc" becomes "ab". An empty box is left
                    ' alone.
                    cmbregno.Text = cmbregno.Text.Remove(cmbregno.Text.Count - 1, 1)
                End If
            Else
                cmbregno.Text = cmbregno.Text & e.KeyChar
            End If
            ' REG and M.REG searches run only when suggest.sign is 0. The NAME search below sits
            ' outside this check and runs for every accepted key.
            If suggest.sign = 0 Then
                If DataGridView1group.Rows.Count > 0 Then
                    curcell = DataGridView1group.CurrentCell.ColumnIndex
                End If
                If ComboBox1.Text = "REG" Then
                    ' likeproduct is not set here, so it holds the value cmbregno_KeyPress last
                    ' left, or 0 if that handler has not yet run.
                    If likeproduct = 0 Then
                        Dim ds3 As DataSet = New DataSet
                        ' These queries put manualregno in column 3, where cmbregno_KeyPress's
                        ' queries put regbillno. Return copies column 3 into txtregmaxbillno
                        ' either way.
                        Dim al3 As String = "SELECT regid,namepatient,address1,manualregno,mob1,age,refby from registration where regid=?"
                        Dim da2 As OleDbDataAdapter = New OleDbDataAdapter(al3, cnt)
                        da2.SelectCommand.Parameters.AddWithValue("@regid", cmbregno.Text)
                        Dim cb2 As OleDbCommandBuilder = New OleDbCommandBuilder(da2)
                        da2.Fill(ds3, "registration")
                        DataGridView1.Columns(0).Width = 100
                        DataGridView1.Columns(1).Width = 400
                        DataGridView1.Columns(2).Width = 150
                        If DataGridView1.Rows.Count > 0 Then
                            DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
                        End If
                    Else
                        Dim ds3 As DataSet = New DataSet
                        Dim al3 As String = "SELECT regid,namepatient,address1,manualregno,mob1,age,refby from registration where regid like ?"
                        Dim da2 As OleDbDataAdapter = New OleDbDataAdapter(al3, cnt)
                        ' This uses the whole box text: typing "3" on the grid while the box holds
                        ' "12" searches "123%".
                        da2.SelectCommand.Parameters.AddWithValue("@regid", cmbregno.Text & "%")
                        Dim cb2 As OleDbCommandBuilder = New OleDbCommandBuilder(da2)
                        da2.Fill(ds3, "registration")
                        DataGridView1.DataSource = ds3.Tables(0)
                        DataGridView1.Columns(0).Width = 100
                        DataGridView1.Columns(1).Width = 400
                        DataGridView1.Columns(2).Width = 150
                        If DataGridView1.Rows.Count > 0 Then
                            DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
                        End If
                    End If
                End If
                If ComboBox1.Text = "M.REG" Then
                    Dim ds3 As DataSet = New DataSet
                    Dim al3 As String = "SELECT regid,namepatient,address1,manualregno,mob1,age,refby from registration where manualregno like ?"
                    Dim da2 As OleDbDataAdapter = New OleDbDataAdapter(al3, cnt)
                    da2.SelectCommand.Parameters.AddWithValue("@manualregno", cmbregno.Text & "%")
                    Dim cb2 As OleDbCommandBuilder = New OleDbCommandBuilder(da2)
                    da2.Fill(ds3, "registration")
                    DataGridView1.DataSource = ds3.Tables(0)
                    DataGridView1.Columns(0).Width = 100
                    DataGridView1.Columns(1).Width = 400
                    DataGridView1.Columns(2).Width = 150
                    If DataGridView1.Rows.Count > 0 Then
                        DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
                    End If
                End If
            End If
        End If
        If ComboBox1.Text = "NAME" Then
            Dim ds3 As DataSet = New DataSet
            ' This selects the seven columns that Return reads.
            Dim al3 As String = "SELECT regid,namepatient,address1,manualregno,mob1,age,refby from registration where namepatient like ?"
            Dim da2 As OleDbDataAdapter = New OleDbDataAdapter(al3, cnt)
            da2.SelectCommand.Parameters.AddWithValue("@namepatient", cmbregno.Text & "%")
            Dim cb2 As OleDbCommandBuilder = New OleDbCommandBuilder(da2)
            da2.Fill(ds3, "registration")
            DataGridView1.DataSource = ds3.Tables(0)
            DataGridView1.Columns(0).Width = 100
            DataGridView1.Columns(1).Width = 400
            DataGridView1.Columns(2).Width = 150
            If DataGridView1.Rows.Count > 0 Then
                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Return appends one row built from the current row's Cells(1) and Cells(2), with 0 in the
    ''' second, fourth and fifth places. It is followed by the same sample, date, patient and
    ''' registration values that loaded tests carry.
    ''' </summary>
    Private Sub DataGridView2parameter_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView2parameter.KeyDown
        If e.KeyCode = Keys.Return Then
            DataGridView1username.Show()
            DataGridView1username.Rows.Add(DataGridView2parameter.CurrentRow.Cells(1).Value, 0, DataGridView2parameter.CurrentRow.Cells(2).Value, 0, 0, cmbsampleentryno.Text, datetimepicker1collectiondate.Text, txtpatientname.Text, cmbregno.Text)
        End If
    End Sub


End Class
