' Handles typing in the patient search grid, filtering keystrokes in the payment boxes, and
' recalculating the discount, payment and dues figures. Each key pressed in DataGridView1 is added
' to lblsearch, and ComboBox1's mode picks which registration column is matched against that text
' as a prefix. Discount percent feeds TextBox1, and cash plus other payment feeds txtpay. The dues
' calculation reads those fields together with txtamounttotal and txtlastpayment. Keys on the date
' picker either open the bill form as an owned form or reveal the search grid.
Imports System.Data
Imports System.Data.OleDb

Partial Public Class opdbillentry
    Inherits System.Windows.Forms.Form

    Friend WithEvents txttotaldues As System.Windows.Forms.TextBox
    Friend WithEvents txtdisper As System.Windows.Forms.TextBox
    Friend WithEvents txtotherpay As System.Windows.Forms.TextBox
    Friend WithEvents txtcashpay As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Set from the grid's current column index before each search, so the number is stored as
    ''' text.
    ''' </summary>
    Dim curcell As String

    ''' <summary>
    ''' Builds the search text one key at a time in lblsearch, then re-queries registration and
    ''' rebinds the grid when suggest.sign is 0.
    ''' </summary>
    Private Sub DataGridView1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1.KeyPress
        ' Setting likeproduct to 1 sends REG searches down the prefix-match branch below.
        likeproduct = 1
        RadioButton1.Checked = True
        ' Control keys other than Backspace leave the search text unchanged and run no query.
        ' likeproduct and RadioButton1 have already been set by this point.
        If Char.IsControl(e.KeyChar) AndAlso Asc(e.KeyChar) <> Keys.Back Then Exit Sub
        If Asc(e.KeyChar) = Keys.Back Then
            If lblsearch.Text <> "" Then
                ' The empty check keeps Remove from being called with index -1 on an empty label.
                lblsearch.Text = lblsearch.Text.Remove(lblsearch.Text.Count - 1, 1)
            End If
        Else
            lblsearch.Text = lblsearch.Text & e.KeyChar
        End If
        ' While suggest.sign is anything other than 0, keys still edit lblsearch but no query
        ' runs.
        If suggest.sign = 0 Then
            If DataGridView1.Rows.Count > 0 Then
                curcell = DataGridView1.CurrentCell.ColumnIndex
            End If
            If ComboBox1.Text = "REG" Then

                If likeproduct = 0 Then
                    Dim ds As New DataSet
                    Dim sql As String = "SELECT regid,namepatient,mob1,address1,manualregno from registration where regid=?"
                    Dim da As New OleDb.OleDbDataAdapter(sql, connection.cnt)
                    da.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text)
                    Dim cb As New OleDb.OleDbCommandBuilder(da)

                    da.Fill(ds, "registration")

                    DataGridView1.Columns(0).Width = 100
                    DataGridView1.Columns(1).Width = 400
                    DataGridView1.Columns(2).Width = 150
                    If DataGridView1.Rows.Count > 0 Then
                        DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
                    End If
                Else
                    Dim ds As New DataSet
                    ' Prefix match on regid. Typing "12" passes "12%", which matches 12, 120 and
                    ' 1234.
                    Dim sql As String = "SELECT regid,namepatient,mob1,address1,manualregno from registration where regid like ?"
                    Dim da As New OleDb.OleDbDataAdapter(sql, connection.cnt)
                    da.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text & "%")
                    Dim cb As New OleDb.OleDbCommandBuilder(da)

                    da.Fill(ds, "registration")

                    ' Binding replaces the grid's columns, so widths are set only after the
                    ' DataSource is assigned.
                    DataGridView1.DataSource = ds.Tables(0)
                    DataGridView1.Columns(0).Width = 100
                    DataGridView1.Columns(1).Width = 400
                    DataGridView1.Columns(2).Width = 150

                    ' Places the current cell on the first match. The row check avoids indexing
                    ' Rows(0) when nothing matched.
                    If DataGridView1.Rows.Count > 0 Then
                        DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)

                    End If
                End If
            End If
            ' The mode checks are separate Ifs, but ComboBox1.Text equals at most one value, so
            ' only one query runs per key.
            If ComboBox1.Text = "M.REG" Then
                Dim ds As New DataSet
                ' Prefix match on the manual registration number, built in the same way as the
                ' regid search.
                Dim sql As String = "SELECT regid,namepatient,mob1,address1,manualregno from registration where manualregno like ?"
                Dim da As New OleDb.OleDbDataAdapter(sql, connection.cnt)
                da.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text & "%")
                Dim cb As New OleDb.OleDbCommandBuilder(da)

                da.Fill(ds, "registration")

                DataGridView1.DataSource = ds.Tables(0)
                DataGridView1.Columns(0).Width = 100
                DataGridView1.Columns(1).Width = 400
                DataGridView1.Columns(2).Width = 150
                If DataGridView1.Rows.Count > 0 Then
                    DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)

                End If
            End If
            If ComboBox1.Text = "NAME" Then
                Dim ds As New DataSet
                ' Prefix match on patient name. "RA" is passed as "RA%".
                Dim sql As String = "SELECT regid,namepatient,mob1,address1,manualregno from registration where namepatient like ?"
                Dim da As New OleDb.OleDbDataAdapter(sql, connection.cnt)
                da.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text & "%")
                Dim cb As New OleDb.OleDbCommandBuilder(da)

                da.Fill(ds, "registration")

                DataGridView1.DataSource = ds.Tables(0)
                DataGridView1.Columns(0).Width = 100
                DataGridView1.Columns(1).Width = 400
                DataGridView1.Columns(2).Width = 150
                If DataGridView1.Rows.Count > 0 Then
                    DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)

                End If
            End If
            If ComboBox1.Text = "MOB" Then
                Dim ds As New DataSet
                ' Prefix match on the first mobile number field.
                Dim sql As String = "SELECT regid,namepatient,mob1,address1,manualregno from registration where mob1 like ?"
                Dim da As New OleDb.OleDbDataAdapter(sql, connection.cnt)
                da.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text & "%")
                Dim cb As New OleDb.OleDbCommandBuilder(da)

                da.Fill(ds, "registration")

                DataGridView1.DataSource = ds.Tables(0)
                DataGridView1.Columns(0).Width = 100
                DataGridView1.Columns(1).Width = 400
                DataGridView1.Columns(2).Width = 150
                If DataGridView1.Rows.Count > 0 Then
                    DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)

                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Accepts digits (48 to 57), Backspace (8) and one decimal point (46). A second '.' is
    ''' rejected, so "12.5" can be typed but "12.5." cannot.
    ''' </summary>
    Private Sub txtdisper_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtdisper.KeyPress
        If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then

        ElseIf Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 46 And txtdisper.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtdisper_TextChanged(sender As Object, e As EventArgs) Handles txtdisper.TextChanged
        ' Discount amount = total × percent / 100, rounded to 2 places. Total 1250 at 10 gives
        ' 125. Val turns empty or non-numeric text into 0.
        TextBox1.Text = Math.Round(Val(txtamounttotal.Text) * Val(txtdisper.Text) / 100, 2)
    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        ' The search label accepts input only while RadioButton1 is checked.
        If RadioButton1.Checked = True Then
            lblsearch.Enabled = True
        Else
            lblsearch.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Dues are recalculated only when txtlastpayment changes, not when the discount or payment
    ''' boxes change.
    ''' </summary>
    Private Sub txtlastpayment_TextChanged(sender As Object, e As EventArgs) Handles txtlastpayment.TextChanged
        txttotaldues.Text = 0
        ' Dues = total − discount − (last payment + current pay). For example, 1000 − 100 − (200 +
        ' 300) gives 400. The same value is written to both txtdues and txttotaldues.
        txtdues.Text = Val(txtamounttotal.Text) - Val(TextBox1.Text) - Val(Val((txtlastpayment.Text)) + Val(txtpay.Text))
        txttotaldues.Text = Val(txtamounttotal.Text) - Val(TextBox1.Text) - Val(Val((txtlastpayment.Text)) + Val(txtpay.Text))
    End Sub

    Private Sub DateTimePicker1opddate_KeyDown1(sender As Object, e As KeyEventArgs) Handles DateTimePicker1opddate.KeyDown
        ' F1 and the plain F key run identical steps. Each opens realtimebillhospitalpatho owned
        ' by this form, marks it "OPDBILL" and focuses its TextBox1.
        If e.KeyCode = Keys.F1 Then
            Me.AddOwnedForm(realtimebillhospitalpatho)
            realtimebillhospitalpatho.Show()
            realtimebillhospitalpatho.lblbillopentype.Text = "OPDBILL"
            realtimebillhospitalpatho.TextBox1.Select()
            ' Disabling this form leaves the owned bill form as the one taking input.
            Me.Enabled = False
        ElseIf e.KeyCode = Keys.F Then

            Me.AddOwnedForm(realtimebillhospitalpatho)
            realtimebillhospitalpatho.Show()
            realtimebillhospitalpatho.lblbillopentype.Text = "OPDBILL"
            realtimebillhospitalpatho.TextBox1.Select()
            Me.Enabled = False
        ElseIf e.KeyCode = Keys.Enter Then

            ' Enter starts a patient search. Checking RadioButton1 enables lblsearch through its
            ' CheckedChanged handler, and the grid is made visible.
            lblsearch.Select()
            RadioButton1.Checked = True
            GroupBox5.Show()
            DataGridView1.Show()
        Else

        End If
    End Sub

    Private Sub DateTimePicker1opddate_ValueChanged_1(sender As Object, e As EventArgs) Handles DateTimePicker1opddate.ValueChanged

    End Sub

    ''' <summary>
    ''' Uses the same digit, Backspace and single-decimal filter as txtdisper.
    ''' </summary>
    Private Sub txtcashpay_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtcashpay.KeyPress
        If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then

        ElseIf Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 46 And txtcashpay.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtcashpay_TextChanged(sender As Object, e As EventArgs) Handles txtcashpay.TextChanged
        ' txtpay holds cash plus other payment. Cash 500 and other 250 give 750.
        txtpay.Text = Val(txtcashpay.Text) + Val(txtotherpay.Text)
    End Sub

    ''' <summary>
    ''' Uses the same keystroke filter as the cash box.
    ''' </summary>
    Private Sub txtotherpay_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtotherpay.KeyPress
        If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then

        ElseIf Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 46 And txtotherpay.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtotherpay_TextChanged(sender As Object, e As EventArgs) Handles txtotherpay.TextChanged
        ' Repeats the cash-box sum, so a change to either box keeps txtpay current.
        txtpay.Text = Val(txtcashpay.Text) + Val(txtotherpay.Text)
    End Sub

End Class
