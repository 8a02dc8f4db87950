' A lookup form finds sale entries by entry number, lists them in a grid, totals their net amounts
' and flags rows whose net amount differs from the stored previous net amount. saleretailbillopen
' runs the query and then styles the rows. The keyboard handlers move focus through the inputs in
' order: entry number, dates, show type, account name. Escape on most of them, and the Close
' button, goes through formclosesetup before closing. formclosesetup uses the code held in
' lblbillopentype to choose which entry form to enable again.
Partial Public Class realtimebillopen
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents cmbshowtype As System.Windows.Forms.ComboBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents txtaccountname As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents DateTimePicker1end As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1start As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblbillopentype As System.Windows.Forms.Label
    Friend WithEvents DataGridView1registrationrpt As System.Windows.Forms.DataGridView
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtnetamt As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Runs formclosesetup before Close so the entry form named by lblbillopentype is enabled again
    ''' before this form goes away.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        formclosesetup()
        Me.Close()
    End Sub

    Private Sub realtimebillopen_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs)
        saleentry.Enabled = True
    End Sub

    Private Sub realtimebillopen_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Escape Then
            formclosesetup()
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Compares lblbillopentype.Text exactly and case-sensitively against each code and enables the
    ''' matching form. The codes are distinct, so at most one form is enabled; "SALEWHOEST" does not
    ''' match the "SALEWHO" test. Empty or unknown text enables nothing.
    ''' </summary>
    Sub formclosesetup()
        If lblbillopentype.Text = "SALERET" Then
            saleentry.Enabled = True
        End If
        If lblbillopentype.Text = "CNRET" Then
            creditnoteentry.Enabled = True
        End If
        If lblbillopentype.Text = "CNWHO" Then
            creditnoteentrywho.Enabled = True
        End If

        If lblbillopentype.Text = "CNWHOEST" Then
            creditnoteentrywhoest.Enabled = True
        End If
        If lblbillopentype.Text = "SALERETEST" Then
            saleentryretailest.Enabled = True
        End If
        If lblbillopentype.Text = "SALEWHO" Then
            saleentrywho.Enabled = True
        End If
        If lblbillopentype.Text = "SALEWHOEST" Then
            saleentrywhoest.Enabled = True
        End If
        If lblbillopentype.Text = "PUR" Then
            purchaseentry.Enabled = True
        End If
        If lblbillopentype.Text = "PUREST" Then
            purchaseentryestimate.Enabled = True
        End If
        If lblbillopentype.Text = "DN" Then
            debitnoteentry.Enabled = True
        End If

    End Sub
    Private Sub realtimebillopen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub GroupBox2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
   
        If e.KeyCode = Keys.Escape Then
            formclosesetup()
            Me.Close()
        End If
    End Sub
    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    ''' <summary>
    ''' Escape inside the group box closes the form the same way as the Close button.
    ''' </summary>
    Private Sub GroupBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GroupBox1.KeyDown
        If e.KeyCode = Keys.Escape Then
            formclosesetup()
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Enter on the entry number moves on: text that is empty or a single space sends focus to the
    ''' start date, and any other text, including two spaces, goes to Button1.
    ''' </summary>
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            If TextBox1.Text = "" Or TextBox1.Text = " " Then
                DateTimePicker1start.Select()
            Else
                Button1.Select()



            End If
        ElseIf e.KeyCode = Keys.Escape Then
            formclosesetup()
            Me.Close()

        End If
    End Sub
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub
    ''' <summary>
    ''' Enter is turned into a Tab so focus follows the tab order. Escape here closes the form,
    ''' while on the later inputs it steps back one field.
    ''' </summary>
    Private Sub DateTimePicker1start_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1start.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
        If e.KeyCode = Keys.Escape Then
            formclosesetup()
            Me.Close()

        End If
    End Sub
    Private Sub DateTimePicker1start_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1start.ValueChanged

    End Sub
    Private Sub DateTimePicker1end_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1end.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
        ' Escape on the end date returns to the start date rather than closing the form.
        If e.KeyCode = Keys.Escape Then
            DateTimePicker1start.Select()


        End If

    End Sub
    Private Sub DateTimePicker1end_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1end.ValueChanged

    End Sub
    Private Sub cmbshowtype_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbshowtype.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
        ' Escape on the show type steps back to the end date.
        If e.KeyCode = Keys.Escape Then
            DateTimePicker1end.Select()


        End If
    End Sub
    Private Sub cmbshowtype_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbshowtype.SelectedIndexChanged

    End Sub
    ''' <summary>
    ''' Enter first resets the field's highlight colour. An empty name opens the account picker, and
    ''' a filled one moves focus on to Button7.
    ''' </summary>
    Private Sub txtaccountname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtaccountname.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtaccountname.BackColor = Color.White

            If txtaccountname.Text = "" Then


                Dim frm As New inventoryaccountlist
                ' Making the picker an owned form keeps it above this form and closes it together
                ' with this form.
                Me.AddOwnedForm(frm)
                frm.Show()
                frm.Label2.Text = "REALTIME"
                frm.lblopentype.Text = "ALL ACCOUNT"
                ' The picker's grid is bound to the shared accountnameentry table, its first
                ' column is widened, and suggest.sign is reset to 0 each time the picker opens.
                frm.DataGridView1.DataSource = suggest.ds.Tables("accountnameentry")
                frm.DataGridView1.Columns(0).Width = 500
                suggest.sign = 0

            Else
                Button7.Select()
            End If


        End If
        ' Backspace opens the same picker whatever the field holds, with the same setup as the
        ' empty-name Enter path.
        If e.KeyCode = Keys.Back Then
            Dim frm As New inventoryaccountlist
            Me.AddOwnedForm(frm)
            frm.Show()
            frm.Label2.Text = "REALTIME"
            frm.lblopentype.Text = "ALL ACCOUNT"
            frm.DataGridView1.DataSource = suggest.ds.Tables("accountnameentry")
            frm.DataGridView1.Columns(0).Width = 500
            suggest.sign = 0


        End If
       
        If e.KeyCode = Keys.Escape Then
            formclosesetup()
            Me.Close()
        End If
    End Sub
    Private Sub txtaccountname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtaccountname.TextChanged

    End Sub
    ''' <summary>
    ''' Reads every saleentry row whose entryno equals the entry number text. Each row goes into the
    ''' grid in query column order (date, number, net amount, account, entry number, previous net
    ''' amount), and its net amount is added to txtnetamt.
    ''' </summary>
    Sub saleretailbillopen()
        Try
            ' The total and the grid are cleared first so a repeated lookup does not add to the
            ' previous result.
            txtnetamt.Text = 0

            DataGridView1registrationrpt.Rows.Clear()
            ' OleDb parameters are positional: the one value added below fills the single ? no
            ' matter what name it is given.
            connection.cmd = New OleDb.OleDbCommand("select invdate,invno,netamt,accountname,entryno,previesnetamt" & _
            " from saleentry where entryno=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("@entryno", TextBox1.Text)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read

                DataGridView1registrationrpt.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5))

                ' Running total: the current text is read back with Val, the row's net amount is
                ' added, and the sum is rounded to 2 places. For example, 10.25 then 4.5 gives
                ' 14.75. An exception on any row ends the loop, leaving the rows already added and
                ' a total of only those rows.
                txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + connection.reader(2), 2)

            End While
            connection.reader.Close()
        Catch ex As Exception
            ' Closes the shared reader only if it is still open, so later commands on the same
            ' connection can open a new one.
            If connection.reader IsNot Nothing AndAlso Not connection.reader.IsClosed Then connection.reader.Close()
            MsgBox(ex.Message)
        End Try
        ' Styling runs even after a failed query, over whatever rows were added. A row with a
        ' selected cell in any of the first five columns is shown gray on white, and every other
        ' row black on white.
        For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If (DataGridView1registrationrpt.Rows(i).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected = True) Then
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White
            Else

                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
            End If
            ' Net amount and previous net amount are compared numerically through Val, so "150"
            ' and "150.00" count as equal and are not flagged. Differing values turn both cells
            ' red.
            If (Val(DataGridView1registrationrpt.Rows(i).Cells(2).Value) <> Val(DataGridView1registrationrpt.Rows(i).Cells(5).Value)) Then
                DataGridView1registrationrpt.Rows(i).Cells(5).Style.BackColor = Color.Red
                DataGridView1registrationrpt.Rows(i).Cells(2).Style.BackColor = Color.Red
            End If
            If (Val(DataGridView1registrationrpt.Rows(i).Cells(2).Value) <> Val(DataGridView1registrationrpt.Rows(i).Cells(5).Value)) Then
                DataGridView1registrationrpt.Rows(i).Cells(5).Style.BackColor = Color.Red
                DataGridView1registrationrpt.Rows(i).Cells(2).Style.BackColor = Color.Red

            End If
        Next
        ' Focus moves to the grid so the results can be browsed with the keyboard straight away.
        DataGridView1registrationrpt.Select()
    End Sub
End Class
