' Lists sale invoices in a chosen date range whose customer account has a gstin other than '0',
' and shows summed amounts for the same range. Button1_Click fills the grid from a join of sale
' entries with account records, then runs a second aggregate query into the class-level Decimal
' totals and writes them to the total boxes. The grid and total panels replace the date criteria
' panel (GroupBox1) only when rows were found. Escape or the link label swaps back to the criteria
' panel.
Imports System.Data.OleDb

Public Class einvoicebill
    ''' <summary>
    ''' Running totals shared between the aggregate query and the total text boxes; every field is
    ''' reset to zero at the start of each Button1_Click so repeated runs do not accumulate.
    ''' </summary>
    Dim totalamtest, totaldisest, totaltaxest, totaladjest, totalfireght, totalroundest, netestpuramt As Decimal
    Dim totalamtpk, totaldispk, totaltaxpk, totaladjpk, totalfireghtpk, totalroundpk, netamtpk As Decimal
    Private Sub einvoicebill_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RichTextBox1.Hide()
        GroupBox4.Hide()
        GroupBox2.Hide()
        GroupBox3.Hide()
        DataGridView1registrationrpt.Hide()
        ' The company name is copied from the homepage form's label when this form loads.
        TextBox1.Text = homepage.Labelcompany.Text
        DateTimePicker1from.Select()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            DataGridView1registrationrpt.Rows.Clear()
            txtcramt.Text = 0
            txttotalamt.Text = 0
            txttotaldis.Text = 0
            txttotaltax.Text = 0
            txttotaladj.Text = 0
            txtfrieght.Text = 0
            txtround.Text = 0
            txtcnamt.Text = 0
            txtcndisamt.Text = 0
            txtcntaxamt.Text = 0
            txtcnadjamt.Text = 0
            txtcnnetamt.Text = 0
            txtcnfrieght.Text = 0
            txtcnround.Text = 0
            totalamtest = 0
            totaldisest = 0
            totaltaxest = 0
            totaladjest = 0
            totalroundest = 0
            totalfireght = 0
            totalamtpk = 0
            totaldispk = 0
            totaltaxpk = 0
            totaladjpk = 0
            totalroundpk = 0
            totalfireghtpk = 0
            netestpuramt = 0
            netamtpk = 0
            ' Date bounds are bound positionally to the two ? markers, so the parameter order must
            ' match the from/to order in the SQL.
            cmd = New OleDbCommand("select sa.invdate,sa.invno,sa.accountname,sa.address1,sa.address2,sa.mobileno,sa.netamt,ac.statename,ac.gstin,sa.entryno from saleentrywho sa,accountnameentry ac where sa.accountname=ac.accname and gstin<>'0' and sa.invdate between ? and ? order by sa.entryno asc", cnt)
            cmd.Parameters.Add("@fromdate", OleDbType.Date).Value = DateTimePicker1from.Value.Date
            cmd.Parameters.Add("@todate", OleDbType.Date).Value = DateTimePicker1to.Value.Date
            reader = cmd.ExecuteReader
            Do While reader.Read
                ' Both address lines are joined into one cell with ", ", and every row gets a
                ' fixed last column of "SALE-R".
                DataGridView1registrationrpt.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3) & ", " & reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(9), "SALE-R")
            Loop
            reader.Close()
            ' This query has no gstin filter or join, so the totals cover all sale entries in the
            ' date range, not just the rows shown in the grid.
            cmd = New OleDbCommand("select sum(totalamt),sum(cashdisamt+totaldis),sum(totaltax),sum(adjamt),sum(frieghtamt),sum(roundedamt),sum(netamt) from saleentrywho where invdate between ? and ?", cnt)
            cmd.Parameters.Add("@fromdate", OleDbType.Date).Value = DateTimePicker1from.Value.Date
            cmd.Parameters.Add("@todate", OleDbType.Date).Value = DateTimePicker1to.Value.Date
            reader = cmd.ExecuteReader
            ' An aggregate query without GROUP BY returns a single row, so this loop body runs
            ' once; over an empty range that row holds only nulls.
            Do While reader.Read
                ' Only the first sum is tested for null; the other columns are assumed to be null
                ' in the same case.
                If IsDBNull(reader.Item(0)) = True Then
                    totalamtpk = 0
                    totaldispk = 0
                    totaltaxpk = 0
                    totaladjpk = 0
                    totalfireghtpk = 0
                    totalroundpk = 0
                    netamtpk = 0
                Else
                    totalamtpk = Math.Round(reader.Item(0), 2)
                    totaldispk = Math.Round(reader.Item(1), 2)
                    totaltaxpk = Math.Round(reader.Item(2), 2)
                    totaladjpk = Math.Round(reader.Item(3), 2)
                    totalfireghtpk = Math.Round(reader.Item(4), 2)
                    totalroundpk = Math.Round(reader.Item(5), 2)
                    ' The net sum is stored unrounded here and rounded together with the other net
                    ' term when txtcramt is set.
                    netamtpk = reader.Item(6)
                End If
            Loop
            reader.Close()
            txttotalamt.Text = Math.Round(totalamtpk, 2) + totalamtest
            txttotaldis.Text = Math.Round(totaldispk, 2) + totaldisest
            txttotaltax.Text = Math.Round(totaltaxpk, 2) + totaltaxest
            txttotaladj.Text = Math.Round(totaladjpk, 2) + totaladjest
            txtfrieght.Text = Math.Round(totalfireghtpk, 2) + totalfireght
            txtround.Text = Math.Round(totalroundpk, 2) + totalroundest
            ' Example: a net sum of 1000.456 plus 0 gives 1000.46 in txtcramt.
            txtcramt.Text = Math.Round(netamtpk + netestpuramt, 2)
            ' txtcnnetamt was set to 0 above, so with that value the net sale total equals
            ' txtcramt, e.g. 1000.46 - 0 = 1000.46.
            txtnetsaletotal.Text = Val(Val(txtcramt.Text)) - Val(txtcnnetamt.Text)
            ' The totals are already written before this check, so even when no row matched, the
            ' boxes hold the zeroed or computed sums.
            If DataGridView1registrationrpt.Rows.Count = 0 Then
                MsgBox("<" & " " & "----" & " " & "Sorry No Any Record" & " " & "----" & ">")
                DateTimePicker1from.Select()
                Exit Sub
            Else
                GroupBox2.Show()
                GroupBox3.Show()
                DataGridView1registrationrpt.Show()
                Label3.Text = DateTimePicker1from.Text & " TO " & DateTimePicker1to.Text
                GroupBox1.Hide()
                DataGridView1registrationrpt.Select()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Repaints every row, highlighting in gray those with a selected cell in any of the first five
    ''' columns and resetting all others to white.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellContentClick
        For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If DataGridView1registrationrpt.Rows(i).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected = True Then
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
    End Sub

    Private Sub DataGridView1_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView1registrationrpt.KeyDown
        ' F3 reveals the panel hidden at load.
        If e.KeyCode = Keys.F3 Then
            GroupBox4.Show()
        End If
        ' Escape does the same swap back to the criteria panel as the link label, hiding the
        ' report panels and focusing the from date.
        If e.KeyCode = Keys.Escape Then
            GroupBox2.Hide()
            GroupBox3.Hide()
            DataGridView1registrationrpt.Hide()
            GroupBox1.Show()
            DateTimePicker1from.Select()
        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        GroupBox2.Hide()
        GroupBox3.Hide()
        DataGridView1registrationrpt.Hide()
        GroupBox1.Show()
        DateTimePicker1from.Select()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Registering the form as owned keeps it tied to this window while shown.
        Me.AddOwnedForm(einvoiceformat)
        einvoiceformat.Show()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' Opens a fixed web page through the shell, which uses the default browser.
        System.Diagnostics.Process.Start("https://hindi.planmoneytax.com/gst-e-invoice-in-hindi/#google_vignette")
    End Sub
End Class
