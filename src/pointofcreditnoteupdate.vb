' Lists credit note entries from the creditnoteentry table in a grid and keeps a net amount total
' in txtnetamt. On load it shows the entries dated on the home page's current date. Button2
' reloads entries between the two date pickers, and Button1 loads the entries whose entryno
' matches TextBox1. Every query goes through the shared connection.cmd and connection.reader, and
' the reader is closed before the next command uses the connection. After a search, rows with a
' selected cell in the first five columns are shaded gray with white text.
Imports System.Data.OleDb

Partial Public Class pointofcreditnoteupdate
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The end and start pickers bound the date range used by Button2's query.
    ''' </summary>
    Friend WithEvents DateTimePicker1end As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1start As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' Holds the entry number that Button1 looks up; pressing Enter here reveals Button1.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1registrationrpt As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Running sum of the netamt values of the rows currently in the grid, rebuilt from zero on
    ''' every load.
    ''' </summary>
    Friend WithEvents txtnetamt As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView2accountname As System.Windows.Forms.DataGridView
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridView1itemdetails As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView2invmode As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column17 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Escape resets rows that have a selected cell in columns 0 to 4 to white background and black
    ''' text. Other rows only get black text, so their background is left as it was. Focus then
    ''' returns to the start date picker.
    ''' </summary>
    Private Sub salepointofsaleupdate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1 Step 1
                If DataGridView1registrationrpt.Rows(i).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected = True Then

                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                Else
                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                End If
            Next

            DateTimePicker1start.Select()
        End If

    End Sub

    ''' <summary>
    ''' Button1 is hidden until TextBox1 receives Enter with some text. Focus goes to Button8 before
    ''' the initial load runs.
    ''' </summary>
    Private Sub purupdale_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DataGridView2invmode.Hide()
        DataGridView1itemdetails.Hide()
        GroupBox1.Hide()
        DataGridView2accountname.Hide()
        Button1.Hide()
        Button8.Select()  ' button on focus
        Try

            txtnetamt.Text = 0

            DataGridView1registrationrpt.Rows.Clear()
            ' Both bounds are the home page date, so the range covers that single day. Dates are
            ' written as MM-dd-yyyy inside # delimiters, the date-literal form used by Access SQL.
            ' entryno is selected twice, and the literal zeros fill grid columns that have no
            ' stored value.
            connection.cmd = New OleDbCommand("select invdate,entryno,netamt,accountname,entryno,mobileno,address1,address2,0,invmode,0,0,0 from creditnoteentry where invdate between #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# and #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# order by entryno desc", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader

            Do While connection.reader.Read
                With DataGridView1registrationrpt.Rows

                    ' The 13 reader columns become 12 cells because address1 and address2 are
                    ' joined into one cell with " , ". For example, "Main St" and "North" become
                    ' "Main St , North", and reader(8) to reader(12) fill cells 7 to 11.
                    .Add(New Object() {connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6) & " , " & connection.reader(7), connection.reader(8), connection.reader(9), connection.reader(10), connection.reader(11), connection.reader(12)})
                    ' Val reads the current total and the row's netamt is added to it. Unlike the
                    ' search buttons, no rounding is applied here: 10.5 followed by 4.25 gives
                    ' 14.75.
                    txtnetamt.Text = Val(txtnetamt.Text) + connection.reader(2)

                End With
            Loop
            connection.reader.Close()
        Catch ex As Exception
            ' An exception may leave the reader open. Closing it lets later commands on the shared
            ' connection execute.
            If connection.reader IsNot Nothing AndAlso Not connection.reader.IsClosed Then connection.reader.Close()
            MsgBox(ex.Message)
        End Try

        ' Both helpers are called after the grid and total are filled; their bodies in this class
        ' are empty.
        paymentdetailstotal()
        invmodeamtshow()

        'isnert recent events
        connection.cmd = New OleDbCommand("delete from recentfilereport where filename='pointofsale'", connection.cnt)
        ' Deleting before inserting keeps a single 'pointofsale' row in recentfilereport. These
        ' statements sit outside the Try, so their errors are not caught here.
        connection.cmd.ExecuteNonQuery()
        'isnert recent events
        connection.cmd = New OleDbCommand("insert into recentfilereport values('pointofsale' )", connection.cnt)
        connection.cmd.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Escape closes the form. Enter with empty text sends focus back to the start date. Enter with
    ''' text shows and focuses Button1, so the next Enter runs the entry number lookup.
    ''' </summary>
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Escape Then

            Me.Close()
        End If
        If e.KeyCode = Keys.Enter Then

            If TextBox1.Text = "" Then
                DateTimePicker1start.Select()

            Else
                Button1.Show()
                Button1.Select()
            End If
        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    ''' <summary>
    ''' Reloads the grid with entries whose invdate lies between the start and end pickers, newest
    ''' entryno first.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Try

            txtnetamt.Text = 0

            DataGridView1registrationrpt.Rows.Clear()
            connection.cmd = New OleDbCommand("select invdate,entryno,netamt,accountname,entryno,mobileno,address1,address2,0,invmode,0,0,0 from creditnoteentry where invdate between #" & DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "# order by entryno desc", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader

            Do While connection.reader.Read
                With DataGridView1registrationrpt.Rows

                    .Add(New Object() {connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6) & " , " & connection.reader(7), connection.reader(8), connection.reader(9), connection.reader(10), connection.reader(11), connection.reader(12)})
                    ' The total is rounded to 2 decimals after each addition, which keeps floating
                    ' error out of the display: 0.1 plus 0.2 shows 0.3.
                    txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + connection.reader(2), 2)

                End With
            Loop
            connection.reader.Close()
        Catch ex As Exception
            If connection.reader IsNot Nothing AndAlso Not connection.reader.IsClosed Then connection.reader.Close()
            MsgBox(ex.Message)
        End Try

        ' Rows.Clear and Add leave the previous colouring meaningless, so every row is restyled
        ' from its current selection.
        For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1 Step 1
            If DataGridView1registrationrpt.Rows(i).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected = True Then

                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White

            Else

                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
            End If

        Next

        paymentdetailstotal()
        invmodeamtshow()
        ' Focus moves to the grid so the results can be browsed with the keyboard.
        DataGridView1registrationrpt.Select()
    End Sub
    Public Sub paymentdetailstotal()

    End Sub
    Public Sub invmodeamtshow()

    End Sub

    Private Sub Button2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button2.KeyDown

    End Sub

    ''' <summary>
    ''' Fills the grid with the credit note rows whose entryno equals TextBox1's text, replacing any
    ''' earlier results.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Try

            txtnetamt.Text = 0

            DataGridView1registrationrpt.Rows.Clear()
            ' This query puts invno in the second grid column, where the date queries put entryno.
            ' OleDb parameters are positional, so the single ? is bound by the one value added
            ' below.
            connection.cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno,mobileno,address1,address2,0,invmode,0,0,0 from creditnoteentry where entryno=?", connection.cnt)
            ' TextBox1.Text is passed as a string, so the provider compares it against entryno.
            ' Empty text is not blocked here, but Button1 only appears after non-empty Enter.
            connection.cmd.Parameters.AddWithValue("?", TextBox1.Text)
            connection.reader = connection.cmd.ExecuteReader

            Do While connection.reader.Read
                With DataGridView1registrationrpt.Rows

                    .Add(New Object() {connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6) & " , " & connection.reader(7), connection.reader(8), connection.reader(9), connection.reader(10), connection.reader(11), connection.reader(12)})
                    ' Same 2-decimal running total as the date search. This handler does not call
                    ' paymentdetailstotal or invmodeamtshow afterwards.
                    txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + connection.reader(2), 2)

                End With
            Loop
            connection.reader.Close()
        Catch ex As Exception
            If connection.reader IsNot Nothing AndAlso Not connection.reader.IsClosed Then connection.reader.Close()
            MsgBox(ex.Message)
        End Try

        ' Highlights rows with a selected cell in the first five columns as gray and white; all
        ' other rows become white and black.
        For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1 Step 1
            If DataGridView1registrationrpt.Rows(i).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected = True Then

                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray

                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White

            Else

                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
            End If

        Next


        DataGridView1registrationrpt.Select()
    End Sub

    ''' <summary>
    ''' Recolours after each click. Only a selection in columns 0 to 4 counts, so clicking a cell in
    ''' a later column leaves its row white.
    ''' </summary>
    Private Sub DataGridView1registrationrpt_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellClick
        For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1 Step 1
            If DataGridView1registrationrpt.Rows(i).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected = True Then
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White
            Else

                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black

            End If
        Next

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellContentClick

    End Sub
End Class
