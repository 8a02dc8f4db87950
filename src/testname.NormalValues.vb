' Handles the keyboard, grid and button events for building a test's parameter rows in two grids:
' DataGridView1testnormalvalue for a new test and DataGridView1normalvalueedit for an existing
' one. Enter moves focus along fixed chains of fields, F3 in a heading combo stores a new heading,
' and Delete removes a grid row. In the edit grid, Delete also removes the matching testnamedetail
' record and recomputes the next ascno into TextBox3, which Button8 then uses and advances when it
' appends rows. Button9 and Button10 strip blank or zero rows from their grids. All database work
' shares the cmd, reader and cnt fields, and each reader is closed before the next command runs.
Imports System.Data.OleDb
Imports CrystalDecisions
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Drawing.Printing
Partial Public Class testname
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every key press in the edit grid, not only Delete, so it also serves to refresh the
    ''' current row's column 7 and the selection colouring.
    ''' </summary>
    Private Sub DataGridView1normalvalueedit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1normalvalueedit.KeyDown
        ' Column 7 defaults to a copy of column 0 (the parameter text) whenever it is empty. A
        ' Nothing cell compares equal to "" here, so new rows are filled too.
        If DataGridView1normalvalueedit.CurrentRow.Cells(7).Value = "" Then
            DataGridView1normalvalueedit.CurrentRow.Cells(7).Value = DataGridView1normalvalueedit.CurrentRow.Cells(0).Value
        End If
        ' Key code 46 is the Delete key.
        If e.KeyCode = 46 Then
            If MsgBox("DO YOU WANT TO REMOVE THIS ROW", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                If DataGridView1normalvalueedit.Rows.Count > 0 Then
                    '============================================================delete
                    cmd = New OleDb.OleDbCommand("delete from testnamedetail where testid=? and ascno=?", cnt)
                    cmd.Parameters.AddWithValue("@testid", DataGridView1normalvalueedit.CurrentRow.Cells(2).Value)
                    cmd.Parameters.AddWithValue("@ascno", DataGridView1normalvalueedit.CurrentRow.Cells(6).Value)
                    cmd.ExecuteNonQuery()
                    '=================================================================retrive new ascno
                    cmd = New OleDb.OleDbCommand("select max(ascno) from testnamedetail where testid=?", cnt)
                    cmd.Parameters.AddWithValue("@testid", txttestidedit.Text)
                    reader = cmd.ExecuteReader()
                    While reader.Read
                        ' MAX over no rows returns DBNull, so when the last detail row of a test
                        ' is gone TextBox3 keeps whatever it held before.
                        If Not IsDBNull(reader(0)) Then TextBox3.Text = reader(0) + 1
                    End While
                    reader.Close()
                    ' The grid row is removed only after the database steps, because CurrentRow
                    ' supplies the testid and ascno they need.
                    DataGridView1normalvalueedit.Rows.Remove(DataGridView1normalvalueedit.CurrentRow)
                End If
            End If
        End If
        ' Recolours every row: a row with any of cells 0 to 10 selected turns hot pink with white
        ' text, and every other row is white with black text. Cell 2 keeps its wheat and blue
        ' style in both cases. The check assumes the grid has at least 11 columns.
        For i = 0 To DataGridView1normalvalueedit.Rows.Count - 1
            If DataGridView1normalvalueedit.Rows(i).Cells(0).Selected = True Or DataGridView1normalvalueedit.Rows(i).Cells(1).Selected = True Or DataGridView1normalvalueedit.Rows(i).Cells(2).Selected = True Or DataGridView1normalvalueedit.Rows(i).Cells(3).Selected = True Or DataGridView1normalvalueedit.Rows(i).Cells(4).Selected = True Or DataGridView1normalvalueedit.Rows(i).Cells(5).Selected = True Or DataGridView1normalvalueedit.Rows(i).Cells(6).Selected = True Or DataGridView1normalvalueedit.Rows(i).Cells(7).Selected = True Or DataGridView1normalvalueedit.Rows(i).Cells(8).Selected = True Or DataGridView1normalvalueedit.Rows(i).Cells(9).Selected = True Or DataGridView1normalvalueedit.Rows(i).Cells(10).Selected = True Then
                DataGridView1normalvalueedit.Rows(i).DefaultCellStyle.BackColor = Color.HotPink
                DataGridView1normalvalueedit.Rows(i).DefaultCellStyle.ForeColor = Color.White
                DataGridView1normalvalueedit.Rows(i).Cells(2).Style.BackColor = Color.Wheat
                DataGridView1normalvalueedit.Rows(i).Cells(2).Style.ForeColor = Color.Blue
            Else
                DataGridView1normalvalueedit.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1normalvalueedit.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                DataGridView1normalvalueedit.Rows(i).Cells(2).Style.BackColor = Color.Wheat
                DataGridView1normalvalueedit.Rows(i).Cells(2).Style.ForeColor = Color.Blue

            End If
        Next
    End Sub

    Private Sub DataGridView1testnormalvalue_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1testnormalvalue.CellContentClick


    End Sub

    ''' <summary>
    ''' Only column 6 is checked, and only when the user has changed the cell, so untouched or
    ''' preloaded values pass. Setting Cancel keeps the focus in the cell until it holds a numeric
    ''' value.
    ''' </summary>
    Private Sub DataGridView1testnormalvalue_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles DataGridView1testnormalvalue.CellValidating
        If e.ColumnIndex = 6 Then
            If DataGridView1testnormalvalue.IsCurrentCellDirty = True Then
                If Not IsNumeric(e.FormattedValue) Then
                    e.Cancel = True
                    MsgBox("SORRY ALLOW NUMBER ONLY")
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Works like the edit grid's KeyDown, but Delete here only drops the row from the grid and
    ''' runs no database command.
    ''' </summary>
    Private Sub DataGridView1testnormalvalue_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1testnormalvalue.KeyDown
        If DataGridView1testnormalvalue.CurrentRow.Cells(7).Value = "" Then
            DataGridView1testnormalvalue.CurrentRow.Cells(7).Value = DataGridView1testnormalvalue.CurrentRow.Cells(0).Value
        End If
        If e.KeyCode = 46 Then
            If MsgBox("DO YOU WANT TO REMOVE THIS ROW", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                If DataGridView1testnormalvalue.Rows.Count > 0 Then
                    DataGridView1testnormalvalue.Rows.Remove(DataGridView1testnormalvalue.CurrentRow)
                End If
            End If
        End If
    End Sub
    Private Sub cmbnameof_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbtestheading.KeyDown
        ' Enter (13) moves to TextBox4. F3 (114) saves the typed heading into testheadingbame with
        ' a literal 0 as the first column value.
        If e.KeyCode = 13 Then TextBox4.Select()
        If e.KeyCode = 114 Then
            cmd = New OleDb.OleDbCommand("insert into testheadingbame values(" & 0 & ",?)", cnt)
            cmd.Parameters.AddWithValue("@heading", cmbtestheading.Text)
            cmd.ExecuteNonQuery()
            ' Nothing checks for an existing heading, so pressing F3 twice on the same text
            ' inserts it twice and lists it twice.
            cmbtestheading.Items.Add(cmbtestheading.Text)
            MsgBox("<- Success Test Heading Name ->")
        End If
    End Sub

    Private Sub cmbnameof_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbtestheading.SelectedIndexChanged

    End Sub

    Private Sub txtremarks_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Enter is turned into a Tab keystroke so focus moves to the next control in tab order.
        If e.KeyCode = 13 Then SendKeys.Send("{tab}")
    End Sub

    Private Sub txtremarks_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cmbnameofedit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbtestheadingedit.KeyDown
        If e.KeyCode = 13 Then SendKeys.Send("{tab}")
        ' Same F3 handling as the new-test heading combo, applied to the edit tab's combo.
        If e.KeyCode = 114 Then
            cmd = New OleDb.OleDbCommand("insert into testheadingbame values(" & 0 & ",?)", cnt)
            cmd.Parameters.AddWithValue("@heading", cmbtestheadingedit.Text)
            cmd.ExecuteNonQuery()
            cmbtestheadingedit.Items.Add(cmbtestheadingedit.Text)
            MsgBox("<- Success Test Heading Name ->")
        End If
    End Sub


    Private Sub cmbnameofedit_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbtestheadingedit.SelectedIndexChanged

    End Sub

    Private Sub txtremarksedit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = 13 Then SendKeys.Send("{tab}")
    End Sub

    Private Sub txtremarksedit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtidnodelete_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtidnodelete.KeyDown
        If e.KeyCode = 13 Then SendKeys.Send("{tab}")
    End Sub

    Private Sub txtidnodelete_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtidnodelete.TextChanged

    End Sub

    Private Sub Button6_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button6.KeyDown
        If e.KeyCode = 13 Then SendKeys.Send("{tab}")
    End Sub

    Private Sub Button7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DataGridView1testnormalvalue.Rows.Add(cmbtestheading.Text)
    End Sub

    Private Sub Button7_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Starts a new-test grid row with the test name in column 0 and the heading in column 1.
        DataGridView1testnormalvalue.Rows.Add(txttestname.Text, cmbtestheading.Text)
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles productpic.Click
        ' Cancelling the dialog leaves the picture and pathname unchanged.
        OpenFileDialog1.Filter = "Image Files(*.jpg)|*.jpg|(*.jpeg)|*.jpeg|(*.png)|*.png|All Files (*.*)|*.*"
        OpenFileDialog1.FilterIndex = 0
        If OpenFileDialog1.ShowDialog = System.Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If
        productpic.Load(OpenFileDialog1.FileName)
        productpic.SizeMode = PictureBoxSizeMode.StretchImage
        ' pathname is shared with PictureBox1_Click_1, so it holds the file of whichever picture
        ' was chosen most recently.
        pathname = OpenFileDialog1.FileName
    End Sub

    Private Sub PictureBox1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        OpenFileDialog1.Filter = "Image Files(*.jpg)|*.jpg|(*.jpeg)|*.jpeg|(*.png)|*.png|All Files (*.*)|*.*"
        OpenFileDialog1.FilterIndex = 0
        If OpenFileDialog1.ShowDialog = System.Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If
        PictureBox1.Load(OpenFileDialog1.FileName)
        PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
        pathname = OpenFileDialog1.FileName
    End Sub

    Private Sub Button8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click

        ' Column layout of an edit row: 0 parameter, 1 normal range, 2 test id, 3 lower range, 4
        ' upper range, 5 unit, 6 ascno from TextBox3, 7 a second copy of the parameter, 8 and 9
        ' zero, 10 test name. Val returns 0 for non-numeric text.
        DataGridView1normalvalueedit.Rows.Add(cmbparameter.Text, cmbnormalrange.Text, txttestidedit.Text, cmblowerrange.Text, cmbupperrange.Text, cmbunitname.Text, Val(TextBox3.Text), cmbparameter.Text, 0, 0, txttestnameedit.Text)
        ' The unit combo is not cleared, so the same unit carries over to the next row.
        cmbparameter.Text = ""
        cmbnormalrange.Text = ""
        cmblowerrange.Text = ""
        cmbupperrange.Text = ""

        ' Advances the ascno for the next row. If TextBox3 holds "4", this row gets 4 and the box
        ' becomes 5.
        TextBox3.Text = Val(TextBox3.Text) + 1
        ' Returning focus to cmbparameter closes the Enter-key loop parameter → normal range →
        ' lower → upper → unit → Button8.
        cmbparameter.Select()
    End Sub

    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click

    End Sub

    Private Sub TabPage2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2.Click

    End Sub

    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = 13 Then txttestcode.Select()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub TextBox2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox2.KeyDown
        If e.KeyCode = 13 Then txtcodeedit.Select()
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

    End Sub

    Private Sub cmbtesttax_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbtesttax.TextChanged

    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click

        Try
Command1:
            ' The For bound is fixed when the loop starts, so after any removal the scan restarts
            ' from the top through Command1 rather than continuing on shifted indices. For
            ' example, with DBNull in rows 0 and 2, the first pass removes row 0, the restart
            ' removes the old row 2 (now row 1), and the third pass finds nothing.
            For i As Integer = 0 To DataGridView1testnormalvalue.Rows.Count - 1
                If IsDBNull(DataGridView1testnormalvalue.Rows(i).Cells(0).Value) = True Then
                    DataGridView1testnormalvalue.Rows.RemoveAt(i)
                    GoTo Command1
                End If
            Next
            ' Walks backwards so that RemoveAt only shifts rows that have already been visited.
            For i As Integer = DataGridView1testnormalvalue.Rows.Count - 1 To 0 Step -1
                ' Blank or Nothing parameter text removes the row. Continue For skips the later
                ' checks, which would otherwise read a row that is gone.
                If DataGridView1testnormalvalue.Rows(i).Cells(0).Value = "" Then
                    DataGridView1testnormalvalue.Rows.RemoveAt(i)
                    Continue For
                End If
                If IsDBNull(DataGridView1testnormalvalue.Rows(i).Cells(6).Value) = True Then DataGridView1testnormalvalue.Rows(i).Cells(6).Value = 0
                ' A row whose column 7 equals 0 is dropped. A text value here is converted to a
                ' number for the comparison, and a conversion failure lands in the Catch, leaving
                ' the rows removed so far removed.
                If DataGridView1testnormalvalue.Rows(i).Cells(7).Value = 0 Then DataGridView1testnormalvalue.Rows.RemoveAt(i)
            Next
            ' The message appears only when every row was checked without an exception.
            MsgBox("<---- NO ERROR IN DATA ---->")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click

        Try
Command1:
            For i As Integer = 0 To DataGridView1normalvalueedit.Rows.Count - 1
                If IsDBNull(DataGridView1normalvalueedit.Rows(i).Cells(0).Value) = True Then
                    DataGridView1normalvalueedit.Rows.RemoveAt(i)
                    GoTo Command1
                End If
            Next
            ' Same backward clean-up as Button9, but for the edit grid.
            For i As Integer = DataGridView1normalvalueedit.Rows.Count - 1 To 0 Step -1
                If DataGridView1normalvalueedit.Rows(i).Cells(0).Value = "" Then
                    DataGridView1normalvalueedit.Rows.RemoveAt(i)
                    Continue For
                End If
                If IsDBNull(DataGridView1normalvalueedit.Rows(i).Cells(6).Value) = True Then DataGridView1normalvalueedit.Rows(i).Cells(6).Value = 0
                ' Here the zero test is on column 1 (normal range) instead of column 7.
                If DataGridView1normalvalueedit.Rows(i).Cells(1).Value = 0 Then DataGridView1normalvalueedit.Rows.RemoveAt(i)
            Next
            MsgBox("<---- NO ERROR IN DATA ---->")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Checking wraps the current row's column 0 text in &lt;b&gt; and &lt;/b&gt; tags and stores
    ''' it in column 7. Column 0 itself is never changed.
    ''' </summary>
    Private Sub chkbold_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkbold.CheckedChanged
        If DataGridView1normalvalueedit.Rows.Count > 0 Then
            If chkbold.Checked = True Then
                DataGridView1normalvalueedit.CurrentRow.Cells(7).Value = "<b>" & DataGridView1normalvalueedit.CurrentRow.Cells(0).Value & "</b>"

            Else
                ' Both lines rebuild column 7 from column 0, so the second assignment replaces the
                ' result of the first.
                DataGridView1normalvalueedit.CurrentRow.Cells(7).Value = DataGridView1normalvalueedit.CurrentRow.Cells(0).Value.Replace("<b>", "")
                DataGridView1normalvalueedit.CurrentRow.Cells(7).Value = DataGridView1normalvalueedit.CurrentRow.Cells(0).Value.Replace("</b>", "")
            End If
        End If


    End Sub

    Private Sub DataGridView1normalvalueedit_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1normalvalueedit.KeyPress

        ' Same column 7 default as in KeyDown. It runs again here for characters typed into the
        ' grid.
        If DataGridView1normalvalueedit.CurrentRow.Cells(7).Value = "" Then
            DataGridView1normalvalueedit.CurrentRow.Cells(7).Value = DataGridView1normalvalueedit.CurrentRow.Cells(0).Value

        End If
    End Sub

    Private Sub DataGridView1normalvalueedit_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1normalvalueedit.KeyUp
        ' Repeats the default and the row colouring after the key is released, so the colours
        ' follow selection moved with the arrow keys.
        If DataGridView1normalvalueedit.CurrentRow.Cells(7).Value = "" Then
            DataGridView1normalvalueedit.CurrentRow.Cells(7).Value = DataGridView1normalvalueedit.CurrentRow.Cells(0).Value

        End If
        For i = 0 To DataGridView1normalvalueedit.Rows.Count - 1
            If DataGridView1normalvalueedit.Rows(i).Cells(0).Selected = True Or DataGridView1normalvalueedit.Rows(i).Cells(1).Selected = True Or DataGridView1normalvalueedit.Rows(i).Cells(2).Selected = True Or DataGridView1normalvalueedit.Rows(i).Cells(3).Selected = True Or DataGridView1normalvalueedit.Rows(i).Cells(4).Selected = True Or DataGridView1normalvalueedit.Rows(i).Cells(5).Selected = True Or DataGridView1normalvalueedit.Rows(i).Cells(6).Selected = True Or DataGridView1normalvalueedit.Rows(i).Cells(7).Selected = True Or DataGridView1normalvalueedit.Rows(i).Cells(8).Selected = True Or DataGridView1normalvalueedit.Rows(i).Cells(9).Selected = True Or DataGridView1normalvalueedit.Rows(i).Cells(10).Selected = True Then
                DataGridView1normalvalueedit.Rows(i).DefaultCellStyle.BackColor = Color.HotPink
                DataGridView1normalvalueedit.Rows(i).DefaultCellStyle.ForeColor = Color.White
                DataGridView1normalvalueedit.Rows(i).Cells(2).Style.BackColor = Color.Wheat
                DataGridView1normalvalueedit.Rows(i).Cells(2).Style.ForeColor = Color.Blue
            Else
                DataGridView1normalvalueedit.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1normalvalueedit.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                DataGridView1normalvalueedit.Rows(i).Cells(2).Style.BackColor = Color.Wheat
                DataGridView1normalvalueedit.Rows(i).Cells(2).Style.ForeColor = Color.Blue

            End If
        Next
    End Sub

    Private Sub DataGridView1testnormalvalue_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1testnormalvalue.KeyPress
        If DataGridView1testnormalvalue.CurrentRow.Cells(7).Value = "" Then
            DataGridView1testnormalvalue.CurrentRow.Cells(7).Value = DataGridView1testnormalvalue.CurrentRow.Cells(0).Value

        End If
    End Sub

    Private Sub DataGridView1testnormalvalue_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1testnormalvalue.KeyUp

    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If DataGridView1testnormalvalue.Rows.Count > 0 Then
            If CheckBox1.Checked = True Then
                ' Same bold-tag wrapping as chkbold, applied to the new-test grid's current row.
                DataGridView1testnormalvalue.CurrentRow.Cells(7).Value = "<b>" & DataGridView1testnormalvalue.CurrentRow.Cells(0).Value & "</b>"

            Else


                DataGridView1testnormalvalue.CurrentRow.Cells(7).Value = DataGridView1testnormalvalue.CurrentRow.Cells(0).Value.Replace("<b>", "")
                DataGridView1testnormalvalue.CurrentRow.Cells(7).Value = DataGridView1testnormalvalue.CurrentRow.Cells(0).Value.Replace("</b>", "")
            End If
        End If


    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click

    End Sub

    Private Sub cmbparameter_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbparameter.KeyDown
        ' Enter steps focus to the next range field. Other keys are left to the combo.
        If e.KeyCode = 13 Then
            cmbnormalrange.Select()
        Else

        End If
    End Sub

    Private Sub cmbparameter_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbparameter.SelectedIndexChanged

    End Sub

    Private Sub cmbnormalrange_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbnormalrange.KeyDown
        If e.KeyCode = 13 Then
            cmblowerrange.Select()
        Else

        End If
    End Sub

    Private Sub cmbnormalrange_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbnormalrange.SelectedIndexChanged

    End Sub

    Private Sub cmblowerrange_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmblowerrange.KeyDown
        If e.KeyCode = 13 Then
            cmbupperrange.Select()
        Else

        End If
    End Sub

    Private Sub cmblowerrange_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmblowerrange.SelectedIndexChanged

    End Sub

    Private Sub cmbupperrange_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbupperrange.KeyDown
        If e.KeyCode = 13 Then
            cmbunitname.Select()
        Else

        End If
    End Sub

    Private Sub cmbupperrange_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbupperrange.SelectedIndexChanged

    End Sub

    Private Sub cmbunitname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbunitname.KeyDown
        If e.KeyCode = 13 Then
            Button8.Select()
        Else

        End If
    End Sub

    Private Sub cmbunitname_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbunitname.SelectedIndexChanged

    End Sub

    Private Sub Button11_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' Passes the edit tab's test id to pathoparameterdetails before showing it. AddOwnedForm
        ' keeps that form above this one and closes it along with this form, and Show does not
        ' wait for it.
        pathoparameterdetails.lbltestidno.Text = txttestidedit.Text
        AddOwnedForm(pathoparameterdetails)
        pathoparameterdetails.Show()
    End Sub

    Private Sub Button12_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        pathoparameterdetails.lbltestidno.Text = txttestidedit.Text
        AddOwnedForm(pathoparameterdetails)
        pathoparameterdetails.Show()
        ' Button12 differs from Button11 only in putting the focus in TextBox12 once the form is
        ' shown.
        pathoparameterdetails.TextBox12.Select()
    End Sub

    Private Sub txtremarks_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtremarks.KeyDown

    End Sub

    Private Sub txtremarks_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtremarks.TextChanged

    End Sub

    Private Sub TextBox4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox4.KeyDown
        ' TextBox4 → TextBox5 → TextBox6 → TextBox7 → ComboBox3 form a second Enter-key chain.
        If e.KeyCode = 13 Then
            TextBox5.Select()
        Else

        End If
    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged

    End Sub

    Private Sub TextBox5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox5.KeyDown
        If e.KeyCode = 13 Then
            TextBox6.Select()
        Else

        End If
    End Sub

    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged

    End Sub

    Private Sub TextBox6_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox6.KeyDown
        If e.KeyCode = 13 Then
            TextBox7.Select()
        Else

        End If
    End Sub

    Private Sub TextBox6_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox6.MouseClick

    End Sub

    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox6.TextChanged

    End Sub

    Private Sub TextBox7_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox7.KeyDown
        If e.KeyCode = 13 Then
            ComboBox3.Select()
        Else

        End If
    End Sub

    Private Sub TextBox7_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.TextChanged

    End Sub

    Private Sub TextBox8_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox8.KeyDown
        If e.KeyCode = 13 Then
            ' SendKeys queues the Tab, which is processed after this handler returns, so focus
            ' lands on the control after TextBox4 in tab order rather than on TextBox4 itself.
            TextBox4.Select()
            SendKeys.Send("{tab}")
        Else

        End If
    End Sub

    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox8.TextChanged

    End Sub

    Private Sub chkzeroparameterprint_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' The loop keeps the last matching testid. When no test has this name, TextBox9 keeps its
        ' previous value and the detail query below runs for that earlier id.
        cmd = New OleDb.OleDbCommand("select testid from testname where testname=?", cnt)
        cmd.Parameters.AddWithValue("@testname", ComboBox1.Text)
        reader = cmd.ExecuteReader()
        While reader.Read
            TextBox9.Text = reader(0)
        End While
        reader.Close()
        ' Clears ComboBox2, then refills it with the first column of each testnamedetail row for
        ' the id in TextBox9.
        ComboBox2.Items.Clear()
        cmd = New OleDb.OleDbCommand("select * from testnamedetail where testid=?", cnt)
        cmd.Parameters.AddWithValue("@testid", TextBox9.Text)
        reader = cmd.ExecuteReader()
        While reader.Read
            ComboBox2.Items.Add(reader(0))
        End While
        reader.Close()


    End Sub

End Class
