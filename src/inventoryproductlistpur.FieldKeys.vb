' Keyboard handlers for a product entry form, with a stock lookup and a name search against the
' database. Pressing Enter in a field checks it or fills a default, tints that field AliceBlue,
' tints the next field LightGray and moves focus to it, so the fields are filled in a fixed order.
' The two cess fields accept only digits, backspace and one decimal point. The grid handlers share
' the form's cmd, reader and cnt fields, and each one closes its reader before it returns.
Imports System.Data.SqlClient
Imports System.Math
Partial Public Class inventoryproductlistpur
    Inherits System.Windows.Forms.Form

    Private Sub txtcessamt_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtcessamt.KeyPress

        ' ASCII 48 to 57 are the digits 0 to 9, so typing "5" (53) is let through.
        If (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then

        Else
            ' Any other key is blocked unless it is backspace (8) or a period (46). For example,
            ' "a" (97) is dropped.
            If Not (Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 46) Then
                e.Handled = True
            End If
        End If

        ' Only one decimal point is allowed. With the text "2.5", another "." is rejected, so the
        ' value stays a simple decimal.
        If Asc(e.KeyChar) = 46 And txtcessamt.Text.Contains(".") Then
            e.Handled = True
        End If

    End Sub


    Private Sub txtcessamt_TextChanged(sender As Object, e As EventArgs) Handles txtcessamt.TextChanged

    End Sub
    Private Sub DataGridView1_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView1.SelectionChanged
        If DataGridView1.Rows.Count > 0 Then
            ' A null product cell becomes 0, so the stock query below still gets a value it can
            ' convert to a string.
            If IsDBNull(DataGridView1.CurrentRow.Cells(0).Value) Then
                DataGridView1.CurrentRow.Cells(0).Value = 0
            End If
        End If
        If DataGridView1.Rows.Count > 0 Then
            ' This sums every stockentry row for the selected product. For example, entries of 10
            ' and 5 give 15, which appears in lblqtydata.
            cmd = New OleDb.OleDbCommand("select sum(totalstock) from stockentry  where productname=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.CurrentRow.Cells(0).Value))
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                ' When no rows match, SUM returns null, so the label shows 0 and the grid's second
                ' cell is left as it was.
                If IsDBNull(reader.Item(0)) Then
                    lblqtydata.Text = 0
                Else
                    lblqtydata.Text = Val(reader.Item(0))
                    DataGridView1.CurrentRow.Cells(1).Value = lblqtydata.Text
                End If
            Loop
            ' The reader is closed so the next command on cnt can open its own reader.
            reader.Close()
        End If
    End Sub

    Private Sub cmbgroup_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbgroup.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmbgroup.BackColor = Color.AliceBlue
            cmbproductname.BackColor = Color.LightGray
            ' An empty group defaults to "GENERAL" before focus moves on to the product name.
            If cmbgroup.Text = "" Then
                cmbgroup.Text = "GENERAL"
            End If
            cmbproductname.Select()
        ElseIf e.KeyCode = Keys.Escape Then
            Me.Close()
        ElseIf (e.KeyCode = Keys.F3) Then
            ' F3 opens productgroup as a form owned by this one, so it stays tied to this window.
            Me.AddOwnedForm(productgroup)
            productgroup.Show()
        End If
    End Sub

    Private Sub cmbproductname_KeyDown(sender As Object, e As KeyEventArgs) Handles cmbproductname.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' An empty name keeps focus here and shows a message instead of moving on.
            If cmbproductname.Text = "" Then
                MsgBox("<-- Please Enter Product Name -->")
                cmbproductname.Select()
            Else
                cmbproductname.BackColor = Color.AliceBlue
                txtcompanyname.BackColor = Color.LightGray
                txtcompanyname.Select()
            End If
        ElseIf e.KeyCode = Keys.Escape Then
            cmbproductname.Select()
        End If
    End Sub

    Private Sub cmbproductname_TextChanged(sender As Object, e As EventArgs) Handles cmbproductname.TextChanged
        ' The live search runs only while CheckBox1 is ticked, and it runs again on every change
        ' to the text.
        If CheckBox1.Checked = True Then
            Try
                ' The grid is cleared first, so each keystroke shows only the current matches.
                DataGridView1.Rows.Clear()
                cmd = New OleDb.OleDbCommand("select productname,serialno from productname where productname like ?", cnt)
                ' The typed text is wrapped in % signs for a substring match, so "sug" finds
                ' "BROWN SUGAR".
                cmd.Parameters.AddWithValue("?", "%" & cmbproductname.Text & "%")
                reader = cmd.ExecuteReader
                Do While reader.Read = True
                    DataGridView1.Rows.Add(reader.Item(0), reader.Item(1))
                Loop
                reader.Close()
            Catch ex As Exception
                ' A query error is shown in a message box and the search stops, leaving the grid
                ' with whatever rows were added.
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub cmbpurtax_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbpurtax.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' An entry of a single space counts as empty, the same as a blank one.
            If cmbpurtax.Text = "" Or cmbpurtax.Text = " " Then
                MsgBox("<-- Please Select Purchase Tax -->")
                cmbpurtax.Select()
            Else
                cmbpurtax.BackColor = Color.AliceBlue
                cmbsaletax.BackColor = Color.LightGray
                ' Tab moves focus to the next control in the form's tab order.
                SendKeys.Send("{tab}")
            End If
        End If
    End Sub

    Private Sub cmbsaletax_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbsaletax.KeyDown
        If e.KeyCode = Keys.Enter Then
            If cmbsaletax.Text = "" Or cmbsaletax.Text = " " Then
                MsgBox("<-- Please Select Purchase Tax -->")
                cmbsaletax.Select()
            Else
                cmbsaletax.BackColor = Color.AliceBlue
                txtbarcodeno.BackColor = Color.LightGray
                txtbarcodeno.Select()
            End If
        End If
    End Sub

    Private Sub txtbarcodeno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtbarcodeno.KeyDown
        If e.KeyCode = Keys.Enter Then
            If txtbarcodeno.Text = "" Or txtbarcodeno.Text = " " Then
                MsgBox("<-- Please Enter Barcode No -->")
                txtbarcodeno.Select()
            Else
                ' When CheckBox3 is ticked, focus stays on the barcode field and only its colour
                ' changes. Otherwise focus jumps to Button2.
                If CheckBox3.Checked = True Then
                    txtbarcodeno.BackColor = Color.AliceBlue
                Else
                    Button2.Select()
                End If
            End If
        End If
    End Sub

    Private Sub txtcessper_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtcessper.KeyPress
        If (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then
        Else
            ' This is the same digit, backspace and period filter used for the cess amount.
            If (Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46) Then
                e.Handled = True
            End If
        End If
        If Asc(e.KeyChar) = 46 And txtcessper.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub

    Private Sub txthsncode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txthsncode.KeyDown
        If e.KeyCode = Keys.Enter Then
            txthsncode.BackColor = Color.AliceBlue
            cmbpurtax.BackColor = Color.LightGray
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtminqty_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtminqty.KeyDown
        If e.KeyCode = Keys.Enter Then
            txthsncode.Select()
        End If
    End Sub

    Private Sub txtpack2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpack2.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' A blank or literal "0" entry is replaced with 1 before moving on.
            If txtpack2.Text = "0" Or txtpack2.Text = "" Then
                txtpack2.Text = 1
            End If
            txtpack2.BackColor = Color.AliceBlue
            txtminqty.BackColor = Color.LightGray
            txtminqty.Select()
        End If
    End Sub

    Private Sub txtpackqty_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpackqty.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' As with txtpack2, a blank or "0" pack quantity becomes 1.
            If txtpackqty.Text = "0" Or txtpackqty.Text = "" Then
                txtpackqty.Text = 1
            End If
            txtpackqty.BackColor = Color.AliceBlue
            txthsncode.BackColor = Color.LightGray
            txthsncode.Select()
        End If
    End Sub

End Class
