''' <summary>
''' Collects eight values for a test finding and copies them into the result grid on the
''' testreportfindingsingle form. Pressing Enter in any box moves focus onward as if Tab were
''' pressed. Whenever txtname4 to txtname7 change, txtname8 is recomputed as 100 minus their rounded
''' sum. Button5 writes each box into column 2 of every grid row whose column 0 equals the box's
''' paired label text, then closes this form and selects that grid.
''' </summary>
Public Class hbtcdcfinding

    Private Sub Label24_Click(sender As Object, e As EventArgs) Handles Label24.Click

    End Sub


    ''' <summary>
    ''' Sending "{tab}" moves focus to the next control in tab order, so the order of the boxes
    ''' depends on their TabIndex settings; each KeyDown handler below repeats this pattern.
    ''' </summary>
    Private Sub txtname1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtname1.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtname1_TextChanged(sender As Object, e As EventArgs) Handles txtname1.TextChanged

    End Sub

    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtname2.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles txtname2.TextChanged

    End Sub

    Private Sub TextBox2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtname3.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles txtname3.TextChanged

    End Sub

    Private Sub TextBox3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtname4.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub TextBox3_TextChanged(sender As Object, e As EventArgs) Handles txtname4.TextChanged
        ' Val reads only the leading number and gives 0 for blank or non-numeric text, so empty
        ' boxes count as zero. For example, 40, 30.6, 20 and 5 sum to 95.6, which rounds to 96 and
        ' leaves 4. Math.Round rounds halves to even by default, so 94.5 gives 94. A sum over 100
        ' gives a negative remainder.
        txtname8.Text = 100 - (Math.Round(Val(txtname4.Text) + Val(txtname5.Text) + Val(txtname6.Text) + Val(txtname7.Text)))

    End Sub

    Private Sub TextBox7_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtname5.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub TextBox7_TextChanged(sender As Object, e As EventArgs) Handles txtname5.TextChanged
        ' The same formula appears in all four handlers so the remainder stays current whichever
        ' box is edited; changing it means changing all four copies.
        txtname8.Text = 100 - (Math.Round(Val(txtname4.Text) + Val(txtname5.Text) + Val(txtname6.Text) + Val(txtname7.Text)))

    End Sub

    Private Sub TextBox6_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtname6.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub TextBox6_TextChanged(sender As Object, e As EventArgs) Handles txtname6.TextChanged
        txtname8.Text = 100 - (Math.Round(Val(txtname4.Text) + Val(txtname5.Text) + Val(txtname6.Text) + Val(txtname7.Text)))

    End Sub

    Private Sub TextBox5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtname7.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub TextBox5_TextChanged(sender As Object, e As EventArgs) Handles txtname7.TextChanged
        txtname8.Text = 100 - (Math.Round(Val(txtname4.Text) + Val(txtname5.Text) + Val(txtname6.Text) + Val(txtname7.Text)))

    End Sub

    Private Sub TextBox4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtname8.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    ''' <summary>
    ''' txtname8 stays editable, and anything typed there is overwritten as soon as one of txtname4
    ''' to txtname7 changes.
    ''' </summary>
    Private Sub TextBox4_TextChanged(sender As Object, e As EventArgs) Handles txtname8.TextChanged
    End Sub

    ''' <summary>
    ''' Every row is checked against all eight labels, so rows with no match are left alone, and
    ''' several rows with the same key all receive the value. A row matching more than one label
    ''' keeps the value from the last matching check.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        For i As Integer = 0 To testreportfindingsingle.DataGridView1result.Rows.Count - 1
            If testreportfindingsingle.DataGridView1result.Rows.Item(i).Cells(0).Value = Label2.Text Then
                testreportfindingsingle.DataGridView1result.Rows.Item(i).Cells(2).Value = txtname1.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows.Item(i).Cells(0).Value = Label6.Text Then
                testreportfindingsingle.DataGridView1result.Rows.Item(i).Cells(2).Value = txtname2.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows.Item(i).Cells(0).Value = Label9.Text Then
                testreportfindingsingle.DataGridView1result.Rows.Item(i).Cells(2).Value = txtname3.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows.Item(i).Cells(0).Value = Label12.Text Then
                testreportfindingsingle.DataGridView1result.Rows.Item(i).Cells(2).Value = txtname4.Text
            End If

            ' The pairing is not in label-number order: Label24 goes with txtname5, Label21 with
            ' txtname6, Label18 with txtname7 and Label15 with txtname8.
            If testreportfindingsingle.DataGridView1result.Rows.Item(i).Cells(0).Value = Label24.Text Then
                testreportfindingsingle.DataGridView1result.Rows.Item(i).Cells(2).Value = txtname5.Text
            End If


            If testreportfindingsingle.DataGridView1result.Rows.Item(i).Cells(0).Value = Label21.Text Then
                testreportfindingsingle.DataGridView1result.Rows.Item(i).Cells(2).Value = txtname6.Text
            End If


            If testreportfindingsingle.DataGridView1result.Rows.Item(i).Cells(0).Value = Label18.Text Then
                testreportfindingsingle.DataGridView1result.Rows.Item(i).Cells(2).Value = txtname7.Text
            End If


            If testreportfindingsingle.DataGridView1result.Rows.Item(i).Cells(0).Value = Label15.Text Then
                testreportfindingsingle.DataGridView1result.Rows.Item(i).Cells(2).Value = txtname8.Text
            End If




        Next

        ' The grid is reached through the other form's default instance, so it can still be
        ' selected after this form closes, which puts focus back on the updated results.
        Me.Close()


        testreportfindingsingle.DataGridView1result.Select()
    End Sub
End Class
