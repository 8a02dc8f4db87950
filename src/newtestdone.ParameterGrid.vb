' Loads a test group's records into the newtestdone form's controls, and manages the result grid
' MaskedTextimetime. Pressing Enter in cmbtestname triggers the load. It fills the parameter
' combo, the text boxes, the result grid and a secondary parameter grid, DataGridView1, from
' testnameerp, testgroupname and testnameparameter. Every query reuses the form-level cmd, reader
' and cnt, so the code closes each reader before the next ExecuteReader. Default urine values,
' locked cells and initial focus are applied only after the grid rows exist. The grid's own
' handlers recolour the selected row, commit edits at once, delete rows on request and open a
' search form on F3.
Imports Crystal = CrystalDecisions.Windows.Forms
Imports report = CrystalDecisions.CrystalReports.Engine.ReportDocument
Partial Public Class newtestdone
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' F5 shifts each row's column 1 value into column 2 and zeroes column 1. Enter reloads
    ''' everything for the group typed into cmbtestname. The two If blocks test the same key code
    ''' independently.
    ''' </summary>
    Private Sub cmbtestname_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbtestname.KeyDown
        If e.KeyCode = Keys.F5 Then
            Dim j As Integer = 0
            ' For example, a row holding 10 in column 1 and 5 in column 2 ends with 10 in column 2
            ' and 0 in column 1. On an empty grid Count - 1 is -1, so the loop does not run.
            For j = 0 To MaskedTextimetime.Rows.Count - 1
                MaskedTextimetime.Rows(j).Cells(2).Value = MaskedTextimetime.Rows(j).Cells(1).Value
                MaskedTextimetime.Rows(j).Cells(1).Value = 0
            Next
        End If
        If e.KeyCode = Keys.Enter Then
            cmbtestname.BackColor = Color.White
            ' With empty text the query matches rows whose testgroupname is the empty string. The
            ' parameter combo is cleared and refilled only from those rows, and no grid or text
            ' box is touched on this path.
            If cmbtestname.Text = "" Then
                cmbparametername.Items.Clear()
                cmd = New OleDb.OleDbCommand("select distinct testname from testnameerp where testgroupname=?", cnt)
                ' OleDb binds parameters by position, so this value fills the single ? in the
                ' command text.
                cmd.Parameters.AddWithValue("?", cmbtestname.Text)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    cmbparametername.Items.Add(reader.Item(0))
                End While
                reader.Close()
            Else
                ' Reading every matching row leaves the id of the last row returned in TextBox1.
                ' With no match, TextBox1 keeps its previous value.
                cmd = New OleDb.OleDbCommand("select id from testnameerp where testgroupname=?", cnt)
                cmd.Parameters.AddWithValue("?", cmbtestname.Text)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    TextBox1.Text = reader.Item(0)
                End While
                reader.Close()
                cmbparametername.Items.Clear()
                ' The id is inserted as a number. Val turns "12" into 12 and any non-numeric text
                ' into 0, so the query then looks up id 0.
                cmd = New OleDb.OleDbCommand("select distinct testname from testnameerp where id=" & Val(TextBox1.Text) & "", cnt)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    cmbparametername.Items.Add(reader.Item(0))
                End While
                reader.Close()
                Try
                    ' The detail grid and its label stay hidden unless the parameter query further
                    ' down adds rows.
                    Label11.Hide()
                    DataGridView1.Hide()
                    cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=?", cnt)
                    cmd.Parameters.AddWithValue("?", cmbtestname.Text)
                    reader = cmd.ExecuteReader
                    ' Each pass overwrites the boxes, so the last row's values win. TextBox1 again
                    ' ends with that row's id, which later keys the testnameparameter query.
                    While reader.Read = True
                        TextBox1.Text = reader.Item(0)
                        TextBox2.Text = reader.Item(8)
                        ComboBox4.Text = reader.Item(10)
                        RichTextBox2.Text = reader.Item(7)
                        ' A stored "0" is shown as a single space instead.
                        If RichTextBox2.Text = "0" Then
                            RichTextBox2.Text = " "
                        End If
                    End While
                    reader.Close()
                Catch ex As Exception
                    ' The reader may still be open if a field read failed mid-loop. Closing it
                    ' lets the next ExecuteReader on the shared command and connection run.
                    If reader IsNot Nothing AndAlso Not reader.IsClosed Then
                        reader.Close()
                    End If
                    MsgBox(ex.Message)
                End Try
                Try
                    ' A title from testgroupname replaces the column 8 value put in TextBox2
                    ' above, but only when a matching row exists.
                    cmd = New OleDb.OleDbCommand("select titlename from testgroupname where groupname=?", cnt)
                    cmd.Parameters.AddWithValue("?", cmbtestname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read = True
                        TextBox2.Text = reader.Item(0)
                    End While
                    reader.Close()
                    ' Cleared before the category branches so that only rows for the current group
                    ' remain.
                    MaskedTextimetime.Rows.Clear()
                    ' ComboBox1 decides which testnameerp column fills grid column 1: item 6 for
                    ' Male and Female, item 9 for Child Male, and item 15 for Child Female. Only
                    ' the two spellings tested in each branch match. Any other text, such as
                    ' "male", adds no rows and falls through to the placeholder row below.
                    If ComboBox1.Text = "Male" Or ComboBox1.Text = "MALE" Then
                        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=?  order by ascno asc", cnt)
                        cmd.Parameters.AddWithValue("?", cmbtestname.Text)
                        reader = cmd.ExecuteReader
                        While reader.Read = True
                            ' Columns 0, 4 and 10 take item 3 and column 2 takes item 5. Columns 3
                            ' and 5 take the registration combos, and columns 6 to 9 take items 7,
                            ' 8, 4 and 1. Column 11 is "@", columns 12 to 14 are blanks, column 16
                            ' is "testprint", and columns 15 and 17 take items 19 and 20. The
                            ' other three branches keep this layout and change only column 1.
                            MaskedTextimetime.Rows.Add(reader.Item(3), reader.Item(6), reader.Item(5), cmbtestregnumber.Text, reader.Item(3), cmbregno.Text, reader.Item(7), reader.Item(8), reader.Item(4), reader.Item(1), reader.Item(3), "@", " ", " ", " ", reader.Item(19), "testprint", reader.Item(20))
                        End While
                        reader.Close()
                    End If
                    If ComboBox1.Text = "Female" Or ComboBox1.Text = "FEMALE" Then
                        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=?  order by ascno asc", cnt)
                        cmd.Parameters.AddWithValue("?", cmbtestname.Text)
                        reader = cmd.ExecuteReader
                        While reader.Read = True
                            MaskedTextimetime.Rows.Add(reader.Item(3), reader.Item(6), reader.Item(5), cmbtestregnumber.Text, reader.Item(3), cmbregno.Text, reader.Item(7), reader.Item(8), reader.Item(4), reader.Item(1), reader.Item(3), "@", " ", " ", " ", reader.Item(19), "testprint", reader.Item(20))
                        End While
                        reader.Close()
                    End If
                    If ComboBox1.Text = "Child Male" Or ComboBox1.Text = "CHILD MALE" Then
                        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=?  order by ascno asc", cnt)
                        cmd.Parameters.AddWithValue("?", cmbtestname.Text)
                        reader = cmd.ExecuteReader
                        While reader.Read = True
                            MaskedTextimetime.Rows.Add(reader.Item(3), reader.Item(9), reader.Item(5), cmbtestregnumber.Text, reader.Item(3), cmbregno.Text, reader.Item(7), reader.Item(8), reader.Item(4), reader.Item(1), reader.Item(3), "@", " ", " ", " ", reader.Item(19), "testprint", reader.Item(20))
                        End While
                        reader.Close()
                    End If
                    If ComboBox1.Text = "Child Female" Or ComboBox1.Text = "CHILD FEMALE" Then
                        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=?  order by ascno asc", cnt)
                        cmd.Parameters.AddWithValue("?", cmbtestname.Text)
                        reader = cmd.ExecuteReader
                        While reader.Read = True
                            MaskedTextimetime.Rows.Add(reader.Item(3), reader.Item(15), reader.Item(5), cmbtestregnumber.Text, reader.Item(3), cmbregno.Text, reader.Item(7), reader.Item(8), reader.Item(4), reader.Item(1), reader.Item(3), "@", " ", " ", " ", reader.Item(19), "testprint", reader.Item(20))
                        End While
                        reader.Close()
                    End If
                    DataGridView1.Rows.Clear()
                    ' Keyed by TextBox1, which holds the id of the last testnameerp row read
                    ' above. A group with several rows therefore shows only the parameters of that
                    ' last id.
                    cmd = New OleDb.OleDbCommand("select * from testnameparameter where testid=? order by ascno asc", cnt)
                    cmd.Parameters.AddWithValue("?", TextBox1.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read = True
                        ' Grid columns 0 to 11 take items 2 to 13, and columns 12 and 13 take
                        ' items 0 and 1. Label14 and Label15L end with the last row's items 14 and
                        ' 15.
                        DataGridView1.Rows.Add(reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(9), reader.Item(10), reader.Item(11), reader.Item(12), reader.Item(13), reader.Item(0), reader.Item(1))
                        Label14.Text = reader.Item(14)
                        Label15L.Text = reader.Item(15)
                        txttestsplreport.Show()
                        cmbtestname.Select()
                    End While
                    reader.Close()
                    ' With rows, the grid, its labels and txttestsplreport are shown and the grid
                    ' is enabled. Otherwise all of them are hidden and the grid is disabled.
                    If DataGridView1.Rows.Count > 0 Then
                        DataGridView1.Show()
                        Label11.Show()
                        DataGridView1.Show()
                        DataGridView1.Enabled = True
                        Label14.Show()
                        Label15L.Show()
                        txttestsplreport.Show()
                    Else
                        DataGridView1.Rows.Clear()
                        Label11.Hide()
                        DataGridView1.Hide()
                        DataGridView1.Enabled = False
                        Label14.Hide()
                        Label15L.Hide()
                        txttestsplreport.Hide()
                    End If
                    ' Must run after the rows exist, since it writes defaults into column 2 by
                    ' matching names in column 0.
                    testparaautosetup()
                    ' Adds a placeholder row when no category matched or the group had no rows. It
                    ' holds the test name, zeros, both registration numbers and the id in column
                    ' 4, and fills only the first 12 columns.
                    If MaskedTextimetime.Rows.Count = 0 Then
                        MaskedTextimetime.Rows.Add(cmbtestname.Text, 0, 0, cmbtestregnumber.Text, TextBox1.Text, cmbregno.Text, 0, 0, 0, 0, 0, 0)
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
                Dim k As Integer = 0
                For k = 0 To MaskedTextimetime.Rows.Count - 1
                    ' A column 1 value of "0000" is copied into column 2, and both cells are
                    ' locked and marked brown. A "-" in column 2 only locks that cell. Because
                    ' this runs after testparaautosetup, a "0000" row ends with "0000" in column 2
                    ' even if a default was written there.
                    If Convert.ToString(MaskedTextimetime.Rows(k).Cells(1).Value) = "0000" Then
                        MaskedTextimetime.Rows(k).Cells(2).Value = "0000"
                        MaskedTextimetime.Rows(k).Cells(2).ReadOnly = True
                        MaskedTextimetime.Rows(k).Cells(1).ReadOnly = True
                        MaskedTextimetime.Rows(k).Cells(2).Style.BackColor = Color.Brown
                    End If
                    If Convert.ToString(MaskedTextimetime.Rows(k).Cells(2).Value) = "-" Then
                        MaskedTextimetime.Rows(k).Cells(2).ReadOnly = True
                    End If
                Next
                ' Focus moves to row 0, column 2, so result entry can start at once when any row
                ' exists.
                MaskedTextimetime.Select()
                If MaskedTextimetime.Rows.Count > 0 Then
                    MaskedTextimetime.Rows(0).Cells(2).Selected = True
                End If
                ' Falls back to the report name "testreportmulti" when the loaded column 10 held
                ' "0" or nothing.
                If ComboBox4.Text = "0" Or ComboBox4.Text = "" Then
                    ComboBox4.Text = "testreportmulti"
                End If
            End If
        End If
    End Sub
    Private Sub cmbtestname_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbtestname.SelectedIndexChanged
    End Sub
    ''' <summary>
    ''' Writes typical result text into column 2 for the named rows, only while cmbtestname reads
    ''' exactly "Urine Test". Other groups and unnamed rows are left as loaded. For example, a row
    ''' named "Sugar" gets "Nil" and one named "Epithelial Cells" gets "A Few". Each test uses And,
    ''' so both comparisons are evaluated every time.
    ''' </summary>
    Sub testparaautosetup()
        Dim i As Integer = 0
        For i = 0 To MaskedTextimetime.Rows.Count - 1
            If MaskedTextimetime.Rows(i).Cells(0).Value = "Colour" And cmbtestname.Text = "Urine Test" Then
                MaskedTextimetime.Rows(i).Cells(2).Value = "Pale Yellow"
            End If
            If MaskedTextimetime.Rows(i).Cells(0).Value = "Odour" And cmbtestname.Text = "Urine Test" Then
                MaskedTextimetime.Rows(i).Cells(2).Value = "Aromatic"
            End If
            If MaskedTextimetime.Rows(i).Cells(0).Value = "Sediments" And cmbtestname.Text = "Urine Test" Then
                MaskedTextimetime.Rows(i).Cells(2).Value = "Nil"
            End If
            If MaskedTextimetime.Rows(i).Cells(0).Value = "Reaction" And cmbtestname.Text = "Urine Test" Then
                MaskedTextimetime.Rows(i).Cells(2).Value = "Acidic"
            End If
            If MaskedTextimetime.Rows(i).Cells(0).Value = "Sugar" And cmbtestname.Text = "Urine Test" Then
                MaskedTextimetime.Rows(i).Cells(2).Value = "Nil"
            End If
            If MaskedTextimetime.Rows(i).Cells(0).Value = "Albumin" And cmbtestname.Text = "Urine Test" Then
                MaskedTextimetime.Rows(i).Cells(2).Value = "Nil"
            End If
            If MaskedTextimetime.Rows(i).Cells(0).Value = "Phosphate" And cmbtestname.Text = "Urine Test" Then
                MaskedTextimetime.Rows(i).Cells(2).Value = "Nil"
            End If
            If MaskedTextimetime.Rows(i).Cells(0).Value = "Epithelial Cells" And cmbtestname.Text = "Urine Test" Then
                MaskedTextimetime.Rows(i).Cells(2).Value = "A Few"
            End If
        Next
    End Sub
    Sub testparametersetup()
    End Sub
    ''' <summary>
    ''' Recolours every row on each click. Rows with a selected cell in columns 0 to 5 turn hot pink
    ''' with white text, and all others turn white with black text. Column 2 is always set to wheat
    ''' with blue text, which also replaces the brown mark given to "0000" rows at load time.
    ''' </summary>
    Private Sub MaskedTextimetime_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles MaskedTextimetime.CellClick
        Dim j As Integer = 0
        For j = 0 To MaskedTextimetime.Rows.Count - 1
            If MaskedTextimetime.Rows(j).Cells(0).Selected = True Or MaskedTextimetime.Rows(j).Cells(1).Selected = True Or MaskedTextimetime.Rows(j).Cells(2).Selected = True Or MaskedTextimetime.Rows(j).Cells(3).Selected = True Or MaskedTextimetime.Rows(j).Cells(4).Selected = True Or MaskedTextimetime.Rows(j).Cells(5).Selected = True Then
                MaskedTextimetime.Rows(j).DefaultCellStyle.BackColor = Color.HotPink
                MaskedTextimetime.Rows(j).DefaultCellStyle.ForeColor = Color.White
                MaskedTextimetime.Rows(j).Cells(2).Style.BackColor = Color.Wheat
                MaskedTextimetime.Rows(j).Cells(2).Style.ForeColor = Color.Blue
            Else
                MaskedTextimetime.Rows(j).DefaultCellStyle.BackColor = Color.White
                MaskedTextimetime.Rows(j).DefaultCellStyle.ForeColor = Color.Black
                MaskedTextimetime.Rows(j).Cells(2).Style.BackColor = Color.Wheat
                MaskedTextimetime.Rows(j).Cells(2).Style.ForeColor = Color.Blue
            End If
        Next
    End Sub
    Private Sub MaskedTextimetime_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles MaskedTextimetime.CellContentClick
    End Sub
    Private Sub MaskedTextimetime_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles MaskedTextimetime.CellValidated
    End Sub
    Private Sub MaskedTextimetime_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles MaskedTextimetime.CellValidating
    End Sub
    Private Sub MaskedTextimetime_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles MaskedTextimetime.CellValueChanged
    End Sub
    Private Sub MaskedTextimetime_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextimetime.Click
    End Sub
    Private Sub MaskedTextimetime_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextimetime.CurrentCellDirtyStateChanged
        ' Commits as soon as the current cell turns dirty, so the new value reaches the cell
        ' without waiting for the user to leave it.
        If MaskedTextimetime.IsCurrentCellDirty Then
            MaskedTextimetime.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End If
    End Sub
    Private Sub MaskedTextimetime_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextimetime.DoubleClick
    End Sub
    Private Sub MaskedTextimetime_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MaskedTextimetime.KeyDown
        ' Asks for confirmation first. The Count > 0 check only guards an empty grid, and the
        ' removed row is the one holding the current cell.
        If e.KeyCode = Keys.Delete Then
            If MsgBox("DO YOU WANT TO REMOVE THIS ROW", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                If MaskedTextimetime.Rows.Count > 0 Then
                    MaskedTextimetime.Rows.Remove(MaskedTextimetime.CurrentRow)
                End If
            End If
        End If
        ' Applies the same highlight rule as the CellClick handler, so the colours follow the
        ' selection when Enter is pressed.
        If e.KeyCode = Keys.Enter Then
            Dim j As Integer = 0
            For j = 0 To MaskedTextimetime.Rows.Count - 1
                If MaskedTextimetime.Rows(j).Cells(0).Selected = True Or MaskedTextimetime.Rows(j).Cells(1).Selected = True Or MaskedTextimetime.Rows(j).Cells(2).Selected = True Or MaskedTextimetime.Rows(j).Cells(3).Selected = True Or MaskedTextimetime.Rows(j).Cells(4).Selected = True Or MaskedTextimetime.Rows(j).Cells(5).Selected = True Then
                    MaskedTextimetime.Rows(j).DefaultCellStyle.BackColor = Color.HotPink
                    MaskedTextimetime.Rows(j).DefaultCellStyle.ForeColor = Color.White
                    MaskedTextimetime.Rows(j).Cells(2).Style.BackColor = Color.Wheat
                    MaskedTextimetime.Rows(j).Cells(2).Style.ForeColor = Color.Blue
                Else
                    MaskedTextimetime.Rows(j).DefaultCellStyle.BackColor = Color.White
                    MaskedTextimetime.Rows(j).DefaultCellStyle.ForeColor = Color.Black
                    MaskedTextimetime.Rows(j).Cells(2).Style.BackColor = Color.Wheat
                    MaskedTextimetime.Rows(j).Cells(2).Style.ForeColor = Color.Blue
                End If
            Next
        End If
        If e.KeyCode = Keys.F3 Then
            ' Registering searchparameterspl as an owned form keeps it displayed above this form
            ' and minimizes and closes it together with this form.
            AddOwnedForm(searchparameterspl)
            searchparameterspl.Show()
        End If
    End Sub
    Private Sub MaskedTextimetime_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MaskedTextimetime.KeyPress
    End Sub
End Class
