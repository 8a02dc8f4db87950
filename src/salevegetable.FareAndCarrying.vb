' Handlers on the sale form that let the user pick fare and carrying accounts, finish the
' less-amount entry and view stock. Checking either fare or carrying enables its combo and refills
' it with account names from accountnameentry, using the shared cmd, reader and cnt fields. Enter
' in the less-amount box either opens the freight group, prefilled with the total and weight, or
' moves focus to Button1. Every edit of that box reruns calculationmid.
Imports System.Data
Imports System.Data.OleDb
Partial Public Class salevegetable
    Inherits System.Windows.Forms.Form

    Private Sub chkfare_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkfare.CheckedChanged
        If chkfare.Checked = True Then
            cmbfare.Enabled = True
            Try
                ' Clearing first keeps repeated checking from duplicating account names.
                cmbfare.Items.Clear()
                cmd = New OleDbCommand("select accname from accountnameentry")
                cmd.Connection = cnt
                reader = cmd.ExecuteReader()

                While reader.Read
                    cmbfare.Items.Add(reader.Item(0))
                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            ' Focus moves to the combo even when loading failed, because this runs after the Try
            ' block.
            cmbfare.Select()
        Else
            ' Unchecking only disables the combo; its items and selection remain.
            cmbfare.Enabled = False

        End If
    End Sub

    Private Sub chkcarring_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkcarring.CheckedChanged
        If chkcarring.Checked = True Then
            cmbcarring.Enabled = True
            Try
                cmbcarring.Items.Clear()
                ' Same query as the fare combo, so both lists offer identical accounts.
                cmd = New OleDbCommand("select accname from accountnameentry")
                cmd.Connection = cnt
                reader = cmd.ExecuteReader()

                While reader.Read
                    cmbcarring.Items.Add(reader.Item(0))
                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            cmbcarring.Select()
        Else
            cmbcarring.Enabled = False
        End If
    End Sub

    Private Sub txtlessamt_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtlessamt.KeyDown
        If e.KeyCode = Keys.Enter Then
            If CheckBox4.Checked = True Then
                GroupBox4.Show()
                txtnetamtformula.Text = txtamounttotalmid.Text
                txtweightfrieght.Text = txtweight.Text
                txtnetamtformula.Select()

            Else
                Button1.Select()
            End If

        End If
    End Sub

    Private Sub txtlessamt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtlessamt.TextChanged
        ' Runs on every keystroke, not only when Enter is pressed.
        calculationmid()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim b As New veryficitionaccountandstock
        ' Owning the new form ties its lifetime to this form.
        Me.AddOwnedForm(b)
        b.Show()
        b.DataGridView1casestock.DataSource = suggest.ds.Tables("productlistshow")
        ' Assumes the productlistshow table has at least one column.
        b.DataGridView1casestock.Columns(0).Width = 400
    End Sub
End Class
