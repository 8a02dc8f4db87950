' Handles keys on the group combo box and a button that closes the form. In "UPDATE.PRODUCT" mode,
' that button first writes TextBox1's value into matching rows of stockreportshort's product grid.
Imports System
Imports System.Data
Imports System.Data.SqlClient
Partial Public Class productnameentry
    Inherits System.Windows.Forms.Form

    Private Sub cmbgroup_FontChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbgroup.FontChanged
    End Sub

    Private Sub cmbgroup_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbgroup.GotFocus
        ' Opens the list as soon as the box gets focus, so the choices show without a click.
        cmbgroup.DroppedDown = True
    End Sub

    Private Sub cmbfastprint_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbgroup.KeyDown
        If e.KeyCode = Keys.Enter Then


            cmbgroup.BackColor = Color.AliceBlue
            cmbproductname.BackColor = Color.LightGray

            ' An empty group becomes "GENERAL" before focus moves to the product name.
            If cmbgroup.Text = "" Then
                cmbgroup.Text = "GENERAL"
            End If
            cmbproductname.Select()

        ElseIf e.KeyCode = Keys.Escape Then
            Me.Close()
        ElseIf (e.KeyCode = Keys.F3) Then
            ' Registering productgroup as owned keeps it above this form and ties its minimize and
            ' close to this form.
            Me.AddOwnedForm(productgroup)
            productgroup.Show()

        End If
    End Sub

    Private Sub cmbfastprint_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbgroup.SelectedIndexChanged

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click


        stockreportshort.Enabled = True
        If lblproductutentrytype.Text = "UPDATE.PRODUCT" Then
            ' Every row whose first cell equals txtproductnamedit gets its third cell replaced. If
            ' no row matches, the grid is unchanged.
            For CurrentRowOuter As Int32 = 0 To stockreportshort.DataGridView1productlist.Rows.Count - 1

                If stockreportshort.DataGridView1productlist.Rows(CurrentRowOuter).Cells(0).Value = txtproductnamedit.Text Then
                    stockreportshort.DataGridView1productlist.Rows(CurrentRowOuter).Cells(2).Value = TextBox1.Text
                End If
            Next
            ' Clears the search text and returns focus to the search box.
            stockreportshort.txtprosuctnamesearch.Text = ""
            stockreportshort.txtprosuctnamesearch.Select()
        End If

        Me.Close()
    End Sub


End Class
