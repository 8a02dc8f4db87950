' Part of a point-of-sale update form that finds past sale entries in the saleentrywho table and
' lists them in DataGridView1registrationrpt with a running net total in txtnetamt. Typing in
' txtsearchname fills a suggestion grid from a partial-match query. Pressing Enter there copies
' the chosen value back into the box and moves focus to Button7. Button7 then runs an exact-match
' query on the same column, colours rows, refreshes the payment summaries and marks cancelled
' entries. Button8 and Button9 reload only the entries dated today. The other buttons open related
' forms as owned windows. All queries share the form-level cmd, reader and cnt, so each reader is
' closed before the next query runs.
Imports System.Data.OleDb
Imports System.IO.Ports
Imports System.Drawing.Printing
Partial Public Class salepointofsaleupdate
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents cmbsearchtype As System.Windows.Forms.ComboBox
    Friend WithEvents txtsearchname As System.Windows.Forms.TextBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents DataGridView2accountname As System.Windows.Forms.DataGridView
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox

    ''' <summary>
    ''' Only the three exact texts "MOB", "NAME" and "ADDRESS" run a query. Any other search type
    ''' leaves the grid empty and the total at 0. Rows come newest first by entryno, so the per-row
    ''' Cancel check below visits rows in that same order.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Try
            DataGridView2accountname.Hide()
            ' The total is reset before the grid is cleared so the running sum in the read loop
            ' starts from zero.
            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()

            If cmbsearchtype.Text = "MOB" Then
                ' Column 8 is the literal 0, which keeps the grid's column positions aligned with
                ' the table fields that follow it.
                cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno,mobileno,address1,address2,0,invmode,cashreceiveamt,otherreceiveamt,otherrectype from saleentrywho where mobileno=? order by entryno desc", cnt)
                cmd.Parameters.AddWithValue("?", txtsearchname.Text)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    ' Address1 and address2 are joined into one cell with " , ", so 13 selected
                    ' fields fill 12 grid cells.
                    DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6) & " , " & reader(7), reader(8), reader(9), reader(10), reader(11), reader(12))
                    ' The sum is rebuilt from the textbox each row and rounded to 2 places. For
                    ' example, netamt values of 120.5 and 79.25 give 120.5 and then 199.75.
                    txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader(2), 2)
                Loop
                reader.Close()
            End If
            If cmbsearchtype.Text = "NAME" Then
                cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno,mobileno,address1,address2,0,invmode,cashreceiveamt,otherreceiveamt,otherrectype from saleentrywho where accountname=? order by entryno desc", cnt)
                cmd.Parameters.AddWithValue("?", txtsearchname.Text)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6) & " , " & reader(7), reader(8), reader(9), reader(10), reader(11), reader(12))
                    txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader(2), 2)
                Loop
                reader.Close()
            End If
            If cmbsearchtype.Text = "ADDRESS" Then
                cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno,mobileno,address1,address2,0,invmode,cashreceiveamt,otherreceiveamt,otherrectype from saleentrywho where address1=? order by entryno desc", cnt)
                cmd.Parameters.AddWithValue("?", txtsearchname.Text)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6) & " , " & reader(7), reader(8), reader(9), reader(10), reader(11), reader(12))
                    txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader(2), 2)
                Loop
                reader.Close()
            End If
        Catch ex As Exception
            ' The shared reader is closed here so that the queries later in this handler can open
            ' a new one on cnt.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try

        Dim xcnt1 As Integer
        ' Rows with any of their first five cells selected get grey-on-white text, and every other
        ' row is reset to black-on-white.
        For xcnt1 = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If DataGridView1registrationrpt.Rows(xcnt1).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(xcnt1).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(xcnt1).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(xcnt1).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(xcnt1).Cells(4).Selected = True Then
                DataGridView1registrationrpt.Rows(xcnt1).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(xcnt1).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(xcnt1).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(xcnt1).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
        ' Both summaries are refreshed only after the grid and total are rebuilt, because they run
        ' after the search has finished.
        paymentdetailstotal()
        invmodeamtshow()
        Dim xcnt As Integer
        ' Runs one query per row, using the entry number in column 4. Only cell 1 turns red, and only
        ' when entrytype is exactly "Cancel".
        For xcnt = 0 To DataGridView1registrationrpt.Rows.Count - 1
            ' The entry number in column 4 goes straight into the SQL text, so it has to be
            ' numeric for the statement to parse.
            cmd = New OleDbCommand("select entrytype from saleentrywho where entryno=" & DataGridView1registrationrpt.Rows(xcnt).Cells(4).Value & "", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If reader(0) = "Cancel" Then
                    DataGridView1registrationrpt.Rows(xcnt).Cells(1).Style.BackColor = Color.Red
                Else
                End If
            Loop
            reader.Close()
        Next

        ' Focus moves to the result grid so the user can arrow through the rows at once.
        DataGridView1registrationrpt.Select()
    End Sub


    Private Sub txtsearchname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtsearchname.KeyDown
        ' The Down arrow hands focus from the search box to the suggestion grid, where Enter picks
        ' a value.
        If e.KeyCode = Keys.Down Then
            DataGridView2accountname.Select()
        End If
    End Sub

    ''' <summary>
    ''' Filtering applies only in "MOB" mode, and other search types accept any key.
    ''' </summary>
    Private Sub txtsearchname_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtsearchname.KeyPress
        If cmbsearchtype.Text = "MOB" Then
            ' Codes 48 to 57 are the digits 0 to 9 and pass through. Of all other keys, only
            ' backspace (8) and period (46) are let through.
            If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then

            Else


                If Not (Asc(e.KeyChar) = 8) And Not (Asc(e.KeyChar) = 46) Then
                    e.Handled = True
                End If
            End If
            ' A second period is blocked once the text already holds one. For example, typing "."
            ' into "98.1" is rejected.
            If (Asc(e.KeyChar) = 46) And txtsearchname.Text.Contains(".") Then
                e.Handled = True
            End If
        Else
        End If
    End Sub

    ''' <summary>
    ''' This runs on every change, including text set from code by the suggestion grid's Enter
    ''' handler, and it shows the suggestion grid again each time.
    ''' </summary>
    Private Sub txtsearchname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtsearchname.TextChanged
        DataGridView2accountname.Show()
        Try
            DataGridView2accountname.Rows.Clear()
            If cmbsearchtype.Text = "MOB" Then
                cmd = New OleDbCommand("select distinct accountname,address1,0,mobileno from saleentrywho where mobileno like ?", cnt)
                ' Wrapping the text in % makes this a contains-match. For example, "45" matches
                ' "9845012". Empty text gives "%%", which lists every non-null value.
                cmd.Parameters.AddWithValue("?", "%" & txtsearchname.Text & "%")
                reader = cmd.ExecuteReader
                Do While reader.Read
                    ' Cell 2 gets the literal 0 from the query, and cell 3 holds the mobile number
                    ' that "MOB" mode copies back.
                    DataGridView2accountname.Rows.Add(reader(0), reader(1), reader(2), reader(3))
                Loop
                reader.Close()
            End If
            'FOR NAME
            If cmbsearchtype.Text = "NAME" Then
                cmd = New OleDbCommand("select distinct accountname,address1,0,mobileno from saleentrywho where accountname like ?", cnt)
                cmd.Parameters.AddWithValue("?", "%" & txtsearchname.Text & "%")
                reader = cmd.ExecuteReader
                Do While reader.Read
                    DataGridView2accountname.Rows.Add(reader(0), reader(1), reader(2), reader(3))
                Loop
                reader.Close()
            End If
            If cmbsearchtype.Text = "ADDRESS" Then
                cmd = New OleDbCommand("select distinct accountname,address1,0,mobileno from saleentrywho where address1 like ?", cnt)
                cmd.Parameters.AddWithValue("?", "%" & txtsearchname.Text & "%")

                reader = cmd.ExecuteReader
                Do While reader.Read
                    DataGridView2accountname.Rows.Add(reader(0), reader(1), reader(2), reader(3))
                Loop
                reader.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub DataGridView2accountname_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2accountname.CellContentClick

    End Sub

    Private Sub DataGridView2accountname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView2accountname.KeyDown
        ' The copied column matches the column Button7 filters on: cell 3 for mobile, cell 0 for
        ' name, cell 1 for address1.
        If e.KeyCode = Keys.Enter Then
            If cmbsearchtype.Text = "MOB" Then
                ' Setting Text fires TextChanged, which reruns the suggestion query before focus
                ' moves on.
                txtsearchname.Text = DataGridView2accountname.CurrentRow.Cells(3).Value
            End If
            If cmbsearchtype.Text = "NAME" Then
                txtsearchname.Text = DataGridView2accountname.CurrentRow.Cells(0).Value
            End If
            If cmbsearchtype.Text = "ADDRESS" Then
                txtsearchname.Text = DataGridView2accountname.CurrentRow.Cells(1).Value
            End If
            ' This only moves focus to Button7, so the user still presses it to run the exact
            ' search.
            Button7.Select()
        Else
        End If
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click

        ' Registering the form as owned keeps it above this form. Its lblupdate is set to "NEW"
        ' after Show, so it is already visible when the label changes.
        Me.AddOwnedForm(salewhosalepos)
        salewhosalepos.Show()
        salewhosalepos.lblupdate.Text = "NEW"
        Try

            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            ' Both ends of the range are the same day, written as an Access #MM-dd-yyyy# literal,
            ' so only entries dated that day are listed.
            cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno,mobileno,address1,address2,0 from saleentrywho where invdate between #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# and #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# order by entryno desc", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                ' Only 9 fields are read here, so cells past the literal 0 stay empty, unlike in
                ' the Button7 and Button9 lists.
                DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6) & " , " & reader(7), reader(8))
                ' Unlike the Button7 total, this sum is not rounded.
                txtnetamt.Text = Val(txtnetamt.Text) + reader(2)
            Loop
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Shows the group box and hides the suggestion grid and Button1, then moves focus to
        ' Button8.
        GroupBox1.Show()
        DataGridView2accountname.Hide()
        Button1.Hide()
        Button8.Select()
        Try
            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            ' The second selected field is entryno, so column 1 shows the entry number in this
            ' list, where Button7 shows invno.
            cmd = New OleDbCommand("select invdate,entryno,netamt,accountname,entryno,mobileno,address1,address2,0,invmode,cashreceiveamt,otherreceiveamt,otherrectype from saleentrywho where invdate between #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# and #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# order by entryno desc", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6) & " , " & reader(7), reader(8), reader(9), reader(10), reader(11), reader(12))
                txtnetamt.Text = Val(txtnetamt.Text) + reader(2)
            Loop
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' Only the payment summary is refreshed here. The Cancel marking and invmodeamtshow run
        ' only after a Button7 search.
        paymentdetailstotal()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Opens a fixed web address with the system's default handler for that address.
        System.Diagnostics.Process.Start("https://www.youtube.com/watch?v=WZQgz8Y0g6Y")
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Me.AddOwnedForm(saleorderquick)
        saleorderquick.Show()
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Me.AddOwnedForm(stockreportretail)
        stockreportretail.Show()
        ' The header is renamed after Show, so the change applies to the grid of the form that is
        ' now displayed.
        stockreportretail.DataGridView1itemlist.Columns(6).HeaderText = "Qty-Box"
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Me.AddOwnedForm(daybookreportwindow)
        daybookreportwindow.Show()

    End Sub

    Private Sub DataGridView1_CellContentClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

End Class
