' Lets the user pick a reporting period for GSTR-1 reports, open report forms, and look up an
' account's email address. A Y/y flag in cmbmonthname1 turns on month mode, where picking a month
' in cmbmonthname2 fills both date pickers with that month's first and last day in the current
' year. Pressing Enter moves focus from the flag to the month list or the from-date, then to the
' to-date, then to Button1. Picking an account in ComboBox1 runs a parameterised OleDb query
' through the cmd, reader and cnt members and shows the result in lblemailid.
Partial Public Class gstr1hospital
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblsofwaretype As System.Windows.Forms.Label
    Friend WithEvents lblemailid As System.Windows.Forms.Label

    ''' <summary>
    ''' Runs only when the flag is Y or y. The date strings are built day-first, and the year always
    ''' comes from the clock, not from any choice the user makes. Month text that matches no branch
    ''' leaves both pickers as they were.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbmonthname2.SelectedIndexChanged
        If cmbmonthname1.Text = "Y" Or cmbmonthname1.Text = "y" Then
            If cmbmonthname2.Text = "JAN" Then
                DateTimePicker1from.Text = "01/01/" & Now.ToString("yyyy")
                DateTimePicker1to.Text = "31/01/" & Now.ToString("yyyy")
            ElseIf cmbmonthname2.Text = "FEB" Then
                DateTimePicker1from.Text = "01/02/" & Now.ToString("yyyy")
                ' February's last day comes from DaysInMonth so leap years work: in 2024 the
                ' to-date becomes "29/02/2024", and in 2023 it becomes "28/02/2023".
                DateTimePicker1to.Text = DateTime.DaysInMonth(Now.Year, 2) & "/02/" & Now.ToString("yyyy")
            ElseIf cmbmonthname2.Text = "MAR" Then
                DateTimePicker1from.Text = "01/03/" & Now.ToString("yyyy")
                DateTimePicker1to.Text = "31/03/" & Now.ToString("yyyy")
            ElseIf cmbmonthname2.Text = "APR" Then
                DateTimePicker1from.Text = "01/04/" & Now.ToString("yyyy")
                DateTimePicker1to.Text = "30/04/" & Now.ToString("yyyy")
            ElseIf cmbmonthname2.Text = "MAY" Then
                DateTimePicker1from.Text = "01/05/" & Now.ToString("yyyy")
                DateTimePicker1to.Text = "31/05/" & Now.ToString("yyyy")
            ElseIf cmbmonthname2.Text = "JUN" Then
                DateTimePicker1from.Text = "01/06/" & Now.ToString("yyyy")
                DateTimePicker1to.Text = "30/06/" & Now.ToString("yyyy")
            ElseIf cmbmonthname2.Text = "JUL" Then
                DateTimePicker1from.Text = "01/07/" & Now.ToString("yyyy")
                DateTimePicker1to.Text = "31/07/" & Now.ToString("yyyy")
            ElseIf cmbmonthname2.Text = "AUG" Then
                DateTimePicker1from.Text = "01/08/" & Now.ToString("yyyy")
                DateTimePicker1to.Text = "31/08/" & Now.ToString("yyyy")
            ElseIf cmbmonthname2.Text = "SEP" Then
                DateTimePicker1from.Text = "01/09/" & Now.ToString("yyyy")
                DateTimePicker1to.Text = "30/09/" & Now.ToString("yyyy")
            ElseIf cmbmonthname2.Text = "OCT" Then
                DateTimePicker1from.Text = "01/10/" & Now.ToString("yyyy")
                DateTimePicker1to.Text = "31/10/" & Now.ToString("yyyy")
            ElseIf cmbmonthname2.Text = "NOV" Then
                DateTimePicker1from.Text = "01/11/" & Now.ToString("yyyy")
                DateTimePicker1to.Text = "30/11/" & Now.ToString("yyyy")
            ElseIf cmbmonthname2.Text = "DEC" Then
                DateTimePicker1from.Text = "01/12/" & Now.ToString("yyyy")
                DateTimePicker1to.Text = "31/12/" & Now.ToString("yyyy")
            End If
        End If
    End Sub

    ''' <summary>
    ''' On Enter, a Y or y flag sends focus to the month list. Any other flag value skips month mode
    ''' and goes straight to the from-date. Keys other than Enter are ignored.
    ''' </summary>
    Private Sub cmbrefby_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbmonthname1.KeyDown
        If e.KeyCode = Keys.Enter Then
            If cmbmonthname1.Text = "Y" Or cmbmonthname1.Text = "y" Then
                cmbmonthname2.Select()

            Else
                DateTimePicker1from.Select()
            End If
        Else

        End If
    End Sub

    Private Sub cmbrefby_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbmonthname1.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Enter on the from-date moves focus to the to-date, continuing the keyboard chain.
    ''' </summary>
    Private Sub datefromgstr1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1from.KeyDown
        If e.KeyCode = Keys.Enter Then
            DateTimePicker1to.Select()
        Else

        End If
    End Sub

    Private Sub datefromgstr1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1from.ValueChanged

    End Sub

    ''' <summary>
    ''' Enter on the to-date ends the chain on Button1.
    ''' </summary>
    Private Sub datetogstr1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1to.KeyDown
        If e.KeyCode = Keys.Enter Then
            Button1.Select()
        Else

        End If
    End Sub

    Private Sub datetogstr1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1to.ValueChanged

    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' AddOwnedForm makes the report form owned by this form, so it is minimised and closed
        ' together with this form and stays in front of it.
        Me.AddOwnedForm(gstr1gstigstall)
        gstr1gstigstall.Show()
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Me.AddOwnedForm(gstr1summaryretail)
        gstr1summaryretail.Show()
        lblsofwaretype.Text = lblsofwaretype.Text
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Closes only this form. Any report forms opened above close with it because they are
        ' owned.
        Me.Close()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ''''''''''''''''''EMAIL ID'''''''''''''''''''''
        lblemailid.Text = ""

        cmd = New OleDb.OleDbCommand("select emailno from accountnameentry where accname=?", cnt)
        ' OleDb matches "?" placeholders by position, not by name, so this single parameter fills
        ' the one placeholder in the query.
        cmd.Parameters.AddWithValue("?", ComboBox1.Text)
        reader = cmd.ExecuteReader
        Try
            ' If several rows match, each one overwrites the label, so the last row read is the
            ' one shown.
            While reader.Read()
                lblemailid.Text = reader(0).ToString()
            End While
        Finally
            ' Closing the reader in Finally frees the shared connection for the next command, even
            ' when reading throws.
            reader.Close()
        End Try
        ''''''''''''''''''EMAIL ID'''''''''''''''''''''
    End Sub
End Class
