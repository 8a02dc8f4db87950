' A form for building named sets of medicine advice, where each row holds a medicine, days, time,
' quantity, dose pattern, dose-time text and entry type, stored in the opdadvicemedicineauto
' table. Every query reuses the shared cmd, reader and cnt members, and each reader is closed
' before the next command runs. Enter moves focus down the inputs, F3 opens the master form for a
' list and F5 reloads that list. Choosing a set name in ComboBox1 fills the grid. Button1 saves
' the inputs as a new row, and clicking a row's first cell deletes it and loads it back into the
' inputs.
Imports System.Data.OleDb

Public Class opdadvicemedicineauto

    ''' <summary>
    ''' Enter on an empty medicine box opens a product picker bound to the "stockentry" table of
    ''' suggest.ds instead of moving on. Once a medicine is entered, Enter highlights the days box
    ''' and moves focus to it.
    ''' </summary>
    Private Sub cmbmedicine_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbmedicine.KeyDown
        If e.KeyCode = Keys.Enter Then
            If cmbmedicine.Text = "" Then
                Dim inven As New inventoryproductlistopdadviceset
                Me.AddOwnedForm(inven)
                inven.Show()
                inven.DataGridView1.DataSource = suggest.ds.Tables("stockentry")
                inven.DataGridView1.Columns(0).Width = 500

                suggest.sign = 0
                Exit Sub
            End If
            cmbdays.BackColor = Color.White
            cmbdays.BackColor = Color.GreenYellow
            cmbdays.Select()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub cmbmedicine_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbmedicine.TextChanged

    End Sub

    ''' <summary>
    ''' Converts a morning -- noon -- night flag pattern into Hindi time-of-day words, but only
    ''' while CheckBox4 is ticked. For example, "1 -- 0 -- 1" becomes morning -- night. Any pattern
    ''' not listed, such as "0 -- 0 -- 0", leaves ComboBox2 unchanged.
    ''' </summary>
    Private Sub cnbdose_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cnbdose.SelectedIndexChanged
        If CheckBox4.Checked = True Then
            If cnbdose.Text = "1 -- 1 -- 1" Then
                ComboBox2.Text = "सुबह -- दोपहर -- रात"
            End If
            If cnbdose.Text = "1 -- 0 -- 0" Then
                ComboBox2.Text = "सुबह"
            End If
            If cnbdose.Text = "0 -- 1 -- 0" Then
                ComboBox2.Text = "दोपहर"
            End If
            If cnbdose.Text = "0 -- 0 -- 1" Then
                ComboBox2.Text = "रात"
            End If

            If cnbdose.Text = "1 -- 1 -- 0" Then
                ComboBox2.Text = "सुबह -- दोपहर"
            End If
            If cnbdose.Text = "0 -- 1 -- 1" Then
                ComboBox2.Text = "दोपहर -- रात"
            End If
            If cnbdose.Text = "1 -- 0 -- 1" Then
                ComboBox2.Text = "सुबह -- रात"
            End If
        End If
    End Sub


    ''' <summary>
    ''' Load ticks CheckBox4 so dose text is filled in by default. If a query fails, its message is
    ''' shown and the lists after it stay empty. The days list is not filled here; it only loads
    ''' through F5.
    ''' </summary>
    Private Sub opdadvicemedicineauto_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CheckBox4.Checked = True
        Try
            cmd = New OleDbCommand("select distinct medicinetime from advicemecicinetime", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbtime.Items.Add(reader.Item(0))
            End While
            reader.Close()

            cmd = New OleDbCommand("select distinct qtyname from advicemedicineqty", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                Me.ComboBox3.Items.Add(reader.Item(0))
            End While
            reader.Close()

            cmd = New OleDbCommand("select distinct medicinework from opdadvicemedicineauto", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                Me.ComboBox1.Items.Add(reader.Item(0))
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Enter moves on to the dose box. F3 opens the quantity master, and F5 clears and re-reads the
    ''' quantity list so entries added there appear. Unlike Load, this reload has no error handling.
    ''' </summary>
    Private Sub ComboBox3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox3.KeyDown
        If e.KeyCode = Keys.Enter Then
            cnbdose.Select()
        End If
        If e.KeyCode = Keys.F3 Then
            Me.AddOwnedForm(advicemedicineqtymaster)
            advicemedicineqtymaster.Show()
        End If
        If e.KeyCode = Keys.F5 Then
            Me.ComboBox3.Items.Clear()
            cmd = New OleDbCommand("select distinct qtyname from advicemedicineqty", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                Me.ComboBox3.Items.Add(reader.Item(0))
            End While
            reader.Close()
        End If
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Same key scheme as the quantity box: Enter moves to quantity, F3 opens the time master and
    ''' F5 reloads the time list from the database.
    ''' </summary>
    Private Sub cmbtime_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbtime.KeyDown
        If e.KeyCode = Keys.Enter Then
            ComboBox3.Select()
        End If
        If e.KeyCode = Keys.F3 Then
            Me.AddOwnedForm(advicemedicinetimetable)
            advicemedicinetimetable.Show()
        End If
        If e.KeyCode = Keys.F5 Then
            Me.cmbtime.Items.Clear()
            cmd = New OleDbCommand("select distinct medicinetime from advicemecicinetime", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbtime.Items.Add(reader.Item(0))
            End While
            reader.Close()
        End If
    End Sub

    Private Sub cmbtime_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbtime.SelectedIndexChanged

    End Sub

    Private Sub cmbdays_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbdays.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter is turned into a Tab, so focus follows the form's tab order rather than a
            ' fixed control.
            SendKeys.Send("{tab}")
        End If
        If e.KeyCode = Keys.F3 Then
            Me.AddOwnedForm(diagnosticname)
            diagnosticname.Show()
            ' Presets the group so that names added in that form fall under DAYS, which is the
            ' group F5 reads back.
            diagnosticname.cmbdiagnosticgroup.Text = "DAYS"
        End If
        If e.KeyCode = Keys.F5 Then
            Me.cmbdays.Items.Clear()
            cmd = New OleDbCommand("select * from diagnosticname where diagnosticgroup='DAYS'", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                ' Column index 1 of each diagnosticname row is taken as the display name.
                cmbdays.Items.Add(reader.Item(1))
            End While
            reader.Close()
        End If
    End Sub

    Private Sub cmbdays_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbdays.SelectedIndexChanged

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' OleDb binds "?" parameters by position, so these eight values must stay in the table's
        ' column order: set name, medicine, days, time, quantity, dose, dose text, entry type.
        cmd = New OleDbCommand("insert into opdadvicemedicineauto values(?,?,?,?,?,?,?,?)", cnt)
        cmd.Parameters.AddWithValue("?", Me.ComboBox1.Text)
        cmd.Parameters.AddWithValue("?", cmbmedicine.Text)
        cmd.Parameters.AddWithValue("?", cmbdays.Text)
        cmd.Parameters.AddWithValue("?", cmbtime.Text)
        cmd.Parameters.AddWithValue("?", ComboBox3.Text)
        cmd.Parameters.AddWithValue("?", cnbdose.Text)
        cmd.Parameters.AddWithValue("?", ComboBox2.Text)
        cmd.Parameters.AddWithValue("?", lblentrytype.Text)
        cmd.ExecuteNonQuery()
        ' The grid shows the same values in a different order: an "Edit" cell, then medicine
        ' through dose text, with the set name last.
        DataGridView1diagnocis.Rows.Add("Edit", cmbmedicine.Text, cmbdays.Text, cmbtime.Text, ComboBox3.Text, cnbdose.Text, ComboBox2.Text, ComboBox1.Text)
        cmbmedicine.Text = ""
        cmbmedicine.Select()
        ' The box was just cleared, so this branch always runs and reopens the picker for the next
        ' medicine.
        If cmbmedicine.Text = "" Then
            Dim inven As New inventoryproductlistopdadviceset
            Me.AddOwnedForm(inven)
            inven.Show()
            inven.DataGridView1.DataSource = suggest.ds.Tables("stockentry")
            inven.DataGridView1.Columns(0).Width = 500

            suggest.sign = 0
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Try
            DataGridView1diagnocis.Rows.Clear()

            ' Reads the rows of the chosen set in the grid's column order.
            cmd = New OleDbCommand("select medicinename,daysname,usename,qtyname,dosename,usetime,medicinework,entrytype from opdadvicemedicineauto where medicinework=?", cnt)
            cmd.Parameters.AddWithValue("?", ComboBox1.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1diagnocis.Rows.Add("Edit", reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6))
                ' The label ends up holding the entry type of the last row read. It keeps its old
                ' value when the set has no rows.
                Me.lblentrytype.Text = reader.Item(7)
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub DataGridView1diagnocis_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1diagnocis.CellContentClick
        ' Only a click in the first ("Edit") column acts. An edit is done as a delete, followed by
        ' re-saving through Button1.
        If DataGridView1diagnocis.CurrentRow.Cells(0).Selected Then
            If MsgBox("Do Yu Want To Remove:->", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
                ' The delete matches on set name and medicine name, so duplicate medicines in one
                ' set are all removed from the table, though only this grid row is removed.
                cmd = New OleDbCommand("delete from opdadvicemedicineauto where medicinework=? and medicinename=?", cnt)
                cmd.Parameters.AddWithValue("?", Me.ComboBox1.Text)
                ' Concatenating with "" turns an empty (Nothing) cell into an empty string for the
                ' parameter.
                cmd.Parameters.AddWithValue("?", "" & DataGridView1diagnocis.CurrentRow.Cells(1).Value)
                cmd.ExecuteNonQuery()

                ' Copies the removed row back into the inputs so it can be changed and saved
                ' again.
                cmbmedicine.Text = DataGridView1diagnocis.CurrentRow.Cells(1).Value
                cmbdays.Text = DataGridView1diagnocis.CurrentRow.Cells(2).Value
                cmbtime.Text = DataGridView1diagnocis.CurrentRow.Cells(3).Value
                ComboBox3.Text = DataGridView1diagnocis.CurrentRow.Cells(4).Value
                cnbdose.Text = DataGridView1diagnocis.CurrentRow.Cells(5).Value
                ComboBox2.Text = DataGridView1diagnocis.CurrentRow.Cells(6).Value

                DataGridView1diagnocis.Rows.Remove(DataGridView1diagnocis.CurrentRow)
            End If
        End If
    End Sub

    Private Sub DataGridView1diagnocis_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1diagnocis.KeyDown

    End Sub
End Class
