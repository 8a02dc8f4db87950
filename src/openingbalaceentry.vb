' Maintains the opening balances of the accounts stored in the accountnameentry table, working
' entirely from keystrokes on a grid. Load fills the grid and the group list. Typing in the grid
' narrows it by account name, Enter copies the current row into the edit fields, and the save
' button writes those fields back by idno and then reloads the grid. Shift shows a details panel
' for the selected account, and F3 or F4 opens the ledger entry form, filled from that account for
' F4. Every query reuses the shared cmd, reader and cnt, so each reader is closed before the next
' command runs.
Imports Microsoft.Office.Interop.Excel
Imports System.Data.OleDb
Imports tortanix.connection

Public Class openingbalaceentry

    ''' <summary>
    ''' Fills the group combo with the distinct groups before filling the grid, closing the first
    ''' reader before the second query because both share one connection and one reader variable.
    ''' </summary>
    Private Sub openingbalaceentry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cmd = New OleDbCommand("select distinct accgroup from accountnameentry", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read
            cmbgroupname.Items.Add(reader.Item(0))
        Loop
        reader.Close()
        ' The column order here fixes the grid layout: cell 0 is idno, 1 accname, 2 accgroup, 3
        ' mob1, 4 oppdr, 5 oppcr and 6 perdaypey. The Enter handler, the search requery, the
        ' export and the save reload all index cells by this order.
        cmd = New OleDbCommand("select idno,accname,accgroup,mob1,oppdr,oppcr,perdaypey from accountnameentry order by accname asc", cnt)
        reader = cmd.ExecuteReader
        Do While (reader.Read)
            Me.DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6))


        Loop
        reader.Close()
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub
    ''' <summary>
    ''' Dispatches grid keys: Shift shows details, Escape closes, Enter loads the row for editing,
    ''' and F3 or F4 open the ledger form.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        If e.KeyCode = Keys.ShiftKey Then
            GroupBox5.Show()
            accountinfo()
        End If
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
        ' TextBox1 receives idno, which the save handler later uses as the WHERE key. Focus then
        ' moves to the group combo to start the Enter chain through the edit fields.
        If e.KeyCode = Keys.Enter Then
            Me.TextBox1.Text = Me.DataGridView1.CurrentRow.Cells(0).Value
            Me.txtname.Text = Me.DataGridView1.CurrentRow.Cells(1).Value
            Me.cmbgroupname.Text = Me.DataGridView1.CurrentRow.Cells(2).Value
            Me.txtmobno.Text = Me.DataGridView1.CurrentRow.Cells(3).Value
            Me.txtdramt.Text = Me.DataGridView1.CurrentRow.Cells(4).Value
            Me.txtcramt.Text = Me.DataGridView1.CurrentRow.Cells(5).Value
            Me.TextBox2.Text = Me.DataGridView1.CurrentRow.Cells(6).Value
            Me.cmbgroupname.Select()

        End If

        ' F3 shows the ledger form with Button2 and Button3 hidden and fills nothing. F4 shows
        ' those two buttons, hides Button1 and fills the form from the selected account.
        If e.KeyCode = Keys.F3 Then
            Me.AddOwnedForm(My.Forms.ladzerentery)
            My.Forms.ladzerentery.Show()
            My.Forms.ladzerentery.Button2.Hide()
            My.Forms.ladzerentery.Button3.Hide()
        End If
        If e.KeyCode = Keys.F4 Then
            Me.AddOwnedForm(My.Forms.ladzerentery)
            My.Forms.ladzerentery.Show()
            My.Forms.ladzerentery.Button2.Show()
            My.Forms.ladzerentery.Button3.Show()
            My.Forms.ladzerentery.Button1.Hide()
            Try
                Dim dataset11 As New DataSet
                Dim sql11 As String
                Dim adapter As OleDbDataAdapter
                Dim builder As OleDbCommandBuilder
                ' The lookup matches on the account name in grid cell 1, not on idno, so only the
                ' first row with that name is used. If no row matches, Rows(0) throws and the
                ' catch shows the message.
                sql11 = "select * from accountnameentry where accname=?"
                adapter = New OleDbDataAdapter(sql11, cnt)
                adapter.SelectCommand.Parameters.AddWithValue("?", Me.DataGridView1.CurrentRow.Cells(1).Value)
                builder = New OleDbCommandBuilder(adapter)
                adapter.Fill(dataset11, "accountnameentry")

                ' Items are read by position from select *, so they follow the table's physical
                ' column order. Items 19 and 20 are not copied to the form.
                My.Forms.ladzerentery.txtaccountnameedit.Text = dataset11.Tables(0).Rows(0).Item(2)
                My.Forms.ladzerentery.TextBox5.Text = dataset11.Tables(0).Rows(0).Item(0)
                My.Forms.ladzerentery.cmbgroup.Text = dataset11.Tables(0).Rows(0).Item(1)
                My.Forms.ladzerentery.txtname.Text = dataset11.Tables(0).Rows(0).Item(2)
                My.Forms.ladzerentery.txtaddress1.Text = dataset11.Tables(0).Rows(0).Item(3)
                My.Forms.ladzerentery.txtaddress2.Text = dataset11.Tables(0).Rows(0).Item(4)
                My.Forms.ladzerentery.cmbcity.Text = dataset11.Tables(0).Rows(0).Item(5)
                My.Forms.ladzerentery.txtpicode.Text = dataset11.Tables(0).Rows(0).Item(6)
                My.Forms.ladzerentery.txtmob1.Text = dataset11.Tables(0).Rows(0).Item(7)
                My.Forms.ladzerentery.txtmoB2.Text = dataset11.Tables(0).Rows(0).Item(8)
                My.Forms.ladzerentery.txtemail.Text = dataset11.Tables(0).Rows(0).Item(9)
                My.Forms.ladzerentery.txtpanno.Text = dataset11.Tables(0).Rows(0).Item(10)
                My.Forms.ladzerentery.txtaadharno.Text = dataset11.Tables(0).Rows(0).Item(11)
                My.Forms.ladzerentery.txtregno.Text = dataset11.Tables(0).Rows(0).Item(12)
                My.Forms.ladzerentery.txtdropp.Text = dataset11.Tables(0).Rows(0).Item(13)
                My.Forms.ladzerentery.txtcropp.Text = dataset11.Tables(0).Rows(0).Item(14)
                My.Forms.ladzerentery.txtcreditlimit.Text = dataset11.Tables(0).Rows(0).Item(15)
                My.Forms.ladzerentery.cmbstate.Text = dataset11.Tables(0).Rows(0).Item(16)
                My.Forms.ladzerentery.cmbperson.Text = dataset11.Tables(0).Rows(0).Item(17)
                My.Forms.ladzerentery.txtdlno.Text = dataset11.Tables(0).Rows(0).Item(18)

                My.Forms.ladzerentery.cmbhqtname.Text = dataset11.Tables(0).Rows(0).Item(21)
                My.Forms.ladzerentery.cmbbillingon.Text = dataset11.Tables(0).Rows(0).Item(22)
                My.Forms.ladzerentery.DateTimePicker1oppdate.Text = dataset11.Tables(0).Rows(0).Item(23)


            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Fills the details panel for the grid's current account, again looked up by name. The labels
    ''' are first reset to "-" so values from the previously viewed account do not stay visible if
    ''' the lookup fails part way.
    ''' </summary>
    Sub accountinfo()
        ' AndAlso skips the CurrentRow check when the grid has no rows.
        If Me.DataGridView1.Rows.Count > 0 AndAlso Me.DataGridView1.CurrentRow.Cells(1).Value <> "" Then
            Try


                lbldlno.Text = "-"
                lblgstin.Text = "-"
                lblstate.Text = "-"
                lbladd1.Text = "-"
                lbladd2.Text = "-"
                lblhqtarea.Text = "-"
                lblmobno.Text = "-"
                lblcityname.Text = "-"
                lblpincode.Text = "-"
                lblemaiid.Text = "-"
                lblpanno.Text = "-"
                lblbillingon.Text = "-"
                lbloppdate.Text = 0
                lbloppcramt.Text = 0
                Dim dataset11 As New DataSet
                Dim sql11 As String
                Dim adapter As OleDbDataAdapter
                Dim builder As OleDbCommandBuilder
                ' The label assignments below read items 0 to 14 in exactly this column order.
                sql11 = "select dlno,gstin,statename,add1,add2,hqtname,mob1,city,pincode,emailno,panno,billingon,oppamtdate,oppdr,oppcr from accountnameentry where accname=?"
                adapter = New OleDbDataAdapter(sql11, cnt)
                adapter.SelectCommand.Parameters.AddWithValue("?", Me.DataGridView1.CurrentRow.Cells(1).Value)
                builder = New OleDbCommandBuilder(adapter)
                adapter.Fill(dataset11, "accountnameentry")

                lbldlno.Text = dataset11.Tables(0).Rows(0).Item(0)
                lblgstin.Text = dataset11.Tables(0).Rows(0).Item(1)
                lblstate.Text = dataset11.Tables(0).Rows(0).Item(2)
                lbladd1.Text = dataset11.Tables(0).Rows(0).Item(3)
                lbladd2.Text = dataset11.Tables(0).Rows(0).Item(4)
                lblhqtarea.Text = dataset11.Tables(0).Rows(0).Item(5)
                lblmobno.Text = dataset11.Tables(0).Rows(0).Item(6)
                lblcityname.Text = dataset11.Tables(0).Rows(0).Item(7)
                lblpincode.Text = dataset11.Tables(0).Rows(0).Item(8)
                lblemaiid.Text = dataset11.Tables(0).Rows(0).Item(9)
                lblpanno.Text = dataset11.Tables(0).Rows(0).Item(10)
                lblbillingon.Text = dataset11.Tables(0).Rows(0).Item(11)
                lbloppdate.Text = dataset11.Tables(0).Rows(0).Item(12)
                lbloppdramt.Text = dataset11.Tables(0).Rows(0).Item(13)
                lbloppcramt.Text = dataset11.Tables(0).Rows(0).Item(14)


            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

        ' Focus returns to the grid so later keystrokes keep reaching its KeyDown and KeyPress
        ' handlers.
        Me.DataGridView1.Select()
    End Sub

    ''' <summary>
    ''' Runs an incremental search. lblsearch collects the typed characters, and each accepted key
    ''' clears the grid and requeries with a LIKE pattern. For example, typing r then a gives "ra"
    ''' and the pattern "%ra%", and Backspace brings it back to "r". Enter leaves the text unchanged
    ''' but still requeries.
    ''' </summary>
    Private Sub DataGridView1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1.KeyPress

        ' Control characters other than Backspace and Enter leave the search text alone and skip
        ' the requery.
        If Char.IsControl(e.KeyChar) AndAlso Asc(e.KeyChar) <> 8 AndAlso Asc(e.KeyChar) <> 13 Then
            Exit Sub
        ElseIf Asc(e.KeyChar) = 8 Then
            ' Skipping an empty label avoids calling Remove with a start index of -1.
            If lblsearch.Text <> "" Then lblsearch.Text = lblsearch.Text.Remove(lblsearch.Text.Count - 1, 1)
        ElseIf Asc(e.KeyChar) = 13 Then
        Else
            lblsearch.Text = lblsearch.Text + e.KeyChar
        End If
        Me.DataGridView1.Rows.Clear()
        cmd = New OleDbCommand("select idno,accname,accgroup,mob1,oppdr,oppcr,perdaypey from accountnameentry where accname like ? order by accname asc", cnt)
        ' Wrapping the text in % matches it anywhere in the name. An empty search text gives "%%",
        ' which lists every non-null name.
        cmd.Parameters.AddWithValue("?", "%" & lblsearch.Text & "%")
        reader = cmd.ExecuteReader
        Do While (reader.Read)
            Me.DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6))


        Loop
        reader.Close()

    End Sub

    ''' <summary>
    ''' Exports the grid to Excel. The template is first copied from the EXPORT_FILE folder under
    ''' the program's directory to the desktop. If the copy fails, the message is shown and Excel is
    ''' never started.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Try
            FileCopy(System.Windows.Forms.Application.StartupPath & "\EXPORT_FILE\ladgerall.xlsx", Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\ladgerall.xlsx")
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        Dim app As New Microsoft.Office.Interop.Excel.Application
        app.Visible = True
        app.Workbooks.Add()

        Dim wb As Workbook

        ' The desktop copy is the workbook that gets filled, so the template itself is never
        ' altered.
        wb = app.Workbooks.Open(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\ladgerall.xlsx")

        Dim ws As Worksheet = CType(wb.Worksheets(1), Worksheet)
        Dim dr96 As Decimal
        Dim dr92 As Decimal
        dr96 = 0
        dr92 = 0

        ' Data starts at sheet row 6, below the header rows the template provides. The first grid
        ' row goes to row 6 and the third to row 8. Columns 1 to 5 take grid cells 1 to 5, from
        ' name through oppcr, so idno and perdaypey are not exported.
        Dim srow As Integer = 6
        For item = 0 To Me.DataGridView1.Rows.Count - 1
            ws.Cells(srow, 1).value = Me.DataGridView1.Rows(item).Cells(1).Value
            ws.Cells(srow, 2).value = Me.DataGridView1.Rows(item).Cells(2).Value
            ws.Cells(srow, 3).value = Me.DataGridView1.Rows(item).Cells(3).Value
            ws.Cells(srow, 4).value = Me.DataGridView1.Rows(item).Cells(4).Value
            ws.Cells(srow, 5).value = Me.DataGridView1.Rows(item).Cells(5).Value

            srow = srow + 1
        Next

        ' Cell B2 receives the company name from the home page, and B3 receives the period text.
        ws.Cells(2, 2).value = My.Forms.homepage.Labelcompany.Text
        ws.Cells(3, 2).value = My.Forms.homepage.DateTimePicker3to.Text & " To " & My.Forms.homepage.DateTimePicker3to.Text

        ' Turning off alerts suppresses Excel's prompts during the save. Excel stays visible with
        ' the workbook open.
        app.DisplayAlerts = False
        app.SaveWorkspace()
        MsgBox("Success To Excel Export")
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Enter moves focus through a fixed chain of fields: txtname, cmbgroupname, txtmobno,
    ''' txtdramt, txtcramt, TextBox2 and then the save button.
    ''' </summary>
    Private Sub cmbgroupname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbgroupname.KeyDown
        If e.KeyCode = Keys.Enter Then
            Me.txtmobno.Select()
        Else

        End If
    End Sub

    Private Sub cmbgroupname_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbgroupname.SelectedIndexChanged

    End Sub

    Private Sub txtmobno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtmobno.KeyDown
        If e.KeyCode = Keys.Enter Then
            Me.txtdramt.Select()
        Else

        End If
    End Sub

    Private Sub txtmobno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmobno.TextChanged

    End Sub

    Private Sub txtdramt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdramt.KeyDown
        If e.KeyCode = Keys.Enter Then
            Me.txtcramt.Select()
        Else

        End If
    End Sub

    Private Sub txtdramt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdramt.TextChanged

    End Sub

    Private Sub txtcramt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtcramt.KeyDown
        If e.KeyCode = Keys.Enter Then
            Me.TextBox2.Select()
        Else

        End If
    End Sub

    Private Sub txtcramt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcramt.TextChanged

    End Sub

    ''' <summary>
    ''' Saves the edit fields to the row whose idno is in TextBox1. CDec throws on empty or
    ''' non-numeric text, and nothing here catches it. The debit, credit, TextBox2 and TextBox1
    ''' fields must therefore hold numbers, as they do after Enter has loaded a row.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        ' OleDb parameters are positional, so the AddWithValue calls below must follow the order
        ' of the placeholders, with idno last.
        cmd = New OleDbCommand("update accountnameentry set accgroup=?,mob1=?,oppdr=?,oppcr=?,perdaypey=? where idno=?", cnt)
        cmd.Parameters.AddWithValue("?", Me.cmbgroupname.Text)
        cmd.Parameters.AddWithValue("?", Me.txtmobno.Text)
        cmd.Parameters.AddWithValue("?", CDec(Me.txtdramt.Text))
        cmd.Parameters.AddWithValue("?", CDec(Me.txtcramt.Text))
        cmd.Parameters.AddWithValue("?", CDec(Me.TextBox2.Text))
        cmd.Parameters.AddWithValue("?", CDec(Me.TextBox1.Text))
        cmd.ExecuteNonQuery()
        MsgBox("<-- Opening Balance Success -->")
        ' Reloads the unfiltered list and clears lblsearch, so the next typed search starts from
        ' empty text that matches the grid on screen.
        Me.DataGridView1.Rows.Clear()
        cmd = New OleDbCommand("select idno,accname,accgroup,mob1,oppdr,oppcr,perdaypey from accountnameentry order by accname asc", cnt)
        reader = cmd.ExecuteReader
        Do While (reader.Read)
            Me.DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6))


        Loop
        reader.Close()
        lblsearch.Text = ""
        Me.DataGridView1.Select()
    End Sub

    Private Sub txtname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtname.KeyDown
        If e.KeyCode = Keys.Enter Then
            Me.cmbgroupname.Select()
        Else

        End If
    End Sub

    Private Sub txtname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtname.TextChanged

    End Sub

    ''' <summary>
    ''' The last step of the chain focuses the save button, so the next Enter clicks it and saves.
    ''' </summary>
    Private Sub TextBox2_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox2.KeyDown
        If e.KeyCode = Keys.Enter Then
            Me.Button15.Select()
        Else

        End If
    End Sub

    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged

    End Sub
End Class
