' Builds a date-range sale report for the parties ticked in a party grid, listing their matching
' invoices and showing summed amounts. The load handler hides the result panels and sets defaults.
' The Button1 click resets every total and runs two parameterised queries against saleentrywho:
' one for the invoice rows and one for the column sums. It then writes the totals and reveals the
' result grid. The pk decimal fields carry the sums from the query step to the display step, and
' the est fields are added to them when the totals are written.
Imports System.Data.OleDb
Partial Public Class areawisesalereport
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents txtcramt As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txttotalamt As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1registrationrpt As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txttotaladj As System.Windows.Forms.TextBox
    Friend WithEvents txttotaltax As System.Windows.Forms.TextBox
    Friend WithEvents txttotaldis As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents DateTimePicker1to As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1from As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtcnadjamt As System.Windows.Forms.TextBox
    Friend WithEvents txtcntaxamt As System.Windows.Forms.TextBox
    Friend WithEvents txtcndisamt As System.Windows.Forms.TextBox
    Friend WithEvents txtcnamt As System.Windows.Forms.TextBox
    Friend WithEvents txtcnnetamt As System.Windows.Forms.TextBox
    Friend WithEvents txtcnfrieght As System.Windows.Forms.TextBox
    Friend WithEvents txtfrieght As System.Windows.Forms.TextBox
    Friend WithEvents txtnetsaletotal As System.Windows.Forms.TextBox
    Friend WithEvents txtcnround As System.Windows.Forms.TextBox
    Friend WithEvents txtround As System.Windows.Forms.TextBox
    Friend WithEvents chksale As System.Windows.Forms.CheckBox
    Friend WithEvents chkestimatesale As System.Windows.Forms.CheckBox
    Friend WithEvents DataGridView2partylist As System.Windows.Forms.DataGridView
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents cmbhqtname As System.Windows.Forms.ComboBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Column18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Running totals that are added to their pk counterparts in Button1; they are only ever reset
    ''' to zero here, so each report starts from a clean sum.
    ''' </summary>
    Dim totalamtest, totaldisest, totaltaxest, totaladjest, totalfireght, totalroundest, netestpuramt As Decimal
    ''' <summary>
    ''' Filled from the sum query in Button1 and read straight afterwards to fill the total text
    ''' boxes.
    ''' </summary>
    Dim totalamtpk, totaldispk, totaltaxpk, totaladjpk, totalfireghtpk, totalroundpk, netamtpk As Decimal

    ''' <summary>
    ''' Both checkboxes start ticked, so the sale query runs by default as soon as parties are
    ''' ticked and Button1 is pressed.
    ''' </summary>
    Private Sub salereport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RichTextBox1.Hide()
        GroupBox4.Hide()
        GroupBox2.Hide()
        GroupBox3.Hide()
        chksale.Checked = True
        chkestimatesale.Checked = True

        DataGridView1registrationrpt.Hide()

        ' Copies the company name shown on the homepage form into this report's header box.
        TextBox1.Text = homepage.Labelcompany.Text
        DateTimePicker1from.Select()
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each press rebuilds the whole report from scratch, so results from an earlier date range or
    ''' party selection never carry over.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try

            DataGridView1registrationrpt.Rows.Clear()


            ' Integer 0 is converted to the text "0", so every total box reads zero before any
            ' query runs.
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


            ' Assigning Nothing to a Decimal gives 0, which is what makes these safe to add
            ' together later.
            totalamtest = Nothing
            totaldisest = Nothing
            totaltaxest = Nothing
            totaladjest = Nothing
            totalroundest = Nothing
            totalfireght = Nothing

            totalamtpk = Nothing
            totaldispk = Nothing
            totaltaxpk = Nothing
            totaladjpk = Nothing
            totalroundpk = Nothing
            totalfireghtpk = Nothing

            netestpuramt = Nothing
            netamtpk = Nothing


            ' Builds one "?" placeholder per ticked party. For example, three ticked rows give
            ' "?,?,?", and accountnames holds the three names in grid order.
            Dim accountname As String = ""
            Dim accountnames As New List(Of String)
            For j As Integer = 0 To DataGridView2partylist.Rows.Count - 1
                ' The checkbox cell may hold either Boolean True or the number 1, so both count as
                ' ticked.
                If DataGridView2partylist.Rows(j).Cells(0).Value = True Or DataGridView2partylist.Rows(j).Cells(0).Value = 1 Then
                    If accountname = "" Then
                        accountname = "?"
                    Else
                        accountname = accountname & ",?"
                    End If
                    ' Appending "" turns an empty (Nothing) name cell into an empty string instead
                    ' of failing.
                    accountnames.Add(DataGridView2partylist.Rows(j).Cells(1).Value & "")
                End If
            Next

            ' With no party ticked, accountname stays "" and both queries are skipped. The totals
            ' then show zero and the no-record message follows.
            If chksale.Checked = True And accountname <> "" Then
                ' OleDb binds "?" by position, so the party names must be added before the two
                ' dates to match their order in the SQL text. The address field is selected twice,
                ' and literal zeros fill grid columns that have no source value.
                cmd = New OleDbCommand("select invdate,invno,accountname,address1,address1,0,netamt,0,0,entryno from saleentrywho where accountname in(" & accountname & ") and invdate between ? and ? order by entryno asc", cnt)
                For Each name As String In accountnames
                    cmd.Parameters.AddWithValue("?", name)
                Next
                ' Using .Date drops the picker's time of day so that BETWEEN compares whole days.
                cmd.Parameters.AddWithValue("?", DateTimePicker1from.Value.Date)
                cmd.Parameters.AddWithValue("?", DateTimePicker1to.Value.Date)
                reader = cmd.ExecuteReader
                Do While reader.Read()
                    ' Columns 3 and 4 are joined with ", " into one address cell, and the fixed
                    ' text "SALE-W" marks where each row came from.
                    DataGridView1registrationrpt.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3) & ", " & reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(9), "SALE-W")
                Loop
                reader.Close()
                ' A new command starts with no parameters, so the same names and dates are added
                ' again in the same order.
                cmd = New OleDbCommand("select sum(totalamt),sum(cashdisamt+totaldis),sum(totaltax),sum(adjamt),sum(frieghtamt),sum(roundedamt),sum(netamt) from saleentrywho where accountname in(" & accountname & ") and invdate between ? and ?", cnt)
                For Each name As String In accountnames
                    cmd.Parameters.AddWithValue("?", name)
                Next
                cmd.Parameters.AddWithValue("?", DateTimePicker1from.Value.Date)
                cmd.Parameters.AddWithValue("?", DateTimePicker1to.Value.Date)
                reader = cmd.ExecuteReader
                Do While reader.Read()
                    ' SUM over zero matching rows returns one row of NULLs. A NULL in the first
                    ' column therefore resets all the pk totals to zero.
                    If IsDBNull(reader.Item(0)) Then
                        totalamtpk = Nothing
                        totaldispk = Nothing
                        totaltaxpk = Nothing
                        totaladjpk = Nothing
                        totalfireghtpk = Nothing
                        totalroundpk = Nothing
                        netamtpk = Nothing

                    Else
                        totalamtpk = Math.Round(reader.Item(0), 2)
                        ' Each remaining sum falls back to 0 on its own if it is NULL, and is
                        ' rounded to two places, so 12.345 becomes 12.34 under Math.Round's
                        ' default banker's rounding.
                        totaldispk = Math.Round(If(IsDBNull(reader.Item(1)), 0, reader.Item(1)), 2)
                        totaltaxpk = Math.Round(If(IsDBNull(reader.Item(2)), 0, reader.Item(2)), 2)
                        totaladjpk = Math.Round(If(IsDBNull(reader.Item(3)), 0, reader.Item(3)), 2)
                        totalfireghtpk = Math.Round(If(IsDBNull(reader.Item(4)), 0, reader.Item(4)), 2)
                        totalroundpk = Math.Round(If(IsDBNull(reader.Item(5)), 0, reader.Item(5)), 2)
                        ' The net amount is kept unrounded here and is rounded only once, after
                        ' the est value is added to it.
                        netamtpk = reader.Item(6)

                    End If

                Loop
                reader.Close()
            End If


            ' The Decimal sum is converted to text on assignment. For example, a totalamtpk of
            ' 1234.567 plus 0 shows as "1234.57".
            txttotalamt.Text = Math.Round(totalamtpk, 2) + totalamtest
            txttotaldis.Text = Math.Round(totaldispk, 2) + totaldisest
            txttotaltax.Text = Math.Round(totaltaxpk, 2) + totaltaxest
            txttotaladj.Text = Math.Round(totaladjpk, 2) + totaladjest
            txtfrieght.Text = Math.Round(totalfireghtpk, 2) + totalfireght
            txtround.Text = Math.Round(totalroundpk, 2) + totalroundest
            txtcramt.Text = Math.Round(netamtpk + netestpuramt, 2)
            ' Val reads the leading number in each box. Because txtcnnetamt was reset to "0"
            ' above, the net total equals txtcramt; for example, "1500.25" minus 0 gives 1500.25.
            txtnetsaletotal.Text = Val(Val(txtcramt.Text)) - Val(txtcnnetamt.Text)

            ' The totals are written before this check, so the boxes already show zeros when the
            ' no-record message appears.
            If DataGridView1registrationrpt.Rows.Count = 0 Then
                MsgBox("< ---- Sorry No Any Record ---->")
                DateTimePicker1from.Select()
                Exit Sub
            End If

            ' The results are shown and GroupBox1 is hidden only when at least one invoice row
            ' came back.
            GroupBox2.Show()
            GroupBox3.Show()
            DataGridView1registrationrpt.Show()
            Label3.Text = DateTimePicker1from.Text & " TO " & DateTimePicker1to.Text
            GroupBox1.Hide()


            DataGridView1registrationrpt.Select()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Highlights every row that has a selected cell in any of the first five columns, in gray with
    ''' white text, and returns all other rows to white with black text. A selection in a later
    ''' column does not count, so that row is reset to white.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellContentClick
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

End Class
