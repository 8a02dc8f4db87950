''' <summary>
''' Collects 24 typed values shown beside 24 captions and keeps four of them derived from others as
''' the user types. On Button5 it writes each value into the third column of the grid on
''' testreportfindingsingle, in every row whose first column matches the paired caption. Pressing
''' Enter in any box becomes a Tab, so focus moves through the boxes in tab order. txtname9 is kept
''' at 100 minus the sum of txtname5 to txtname8. txtname13, txtname14 and txtname15 are ratios of
''' txtname1, txtname2 and txtname12, each recomputed by the handlers of the boxes it depends on.
''' </summary>
Public Class cbctestfinding

    ''' <summary>
    ''' Key code 13 is Enter, and sending {tab} moves focus to the next control in tab order, so
    ''' Enter advances from box to box; each KeyDown handler in this form uses this same pattern.
    ''' </summary>
    Private Sub txtname20_KeyDown(sender As Object, e As KeyEventArgs) Handles txtname20.KeyDown
        If e.KeyCode = 13 Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub TextBox17_TextChanged(sender As Object, e As EventArgs) Handles txtname20.TextChanged

    End Sub

    ''' <summary>
    ''' Matching is by caption text, not by position. Each grid row whose first cell equals a
    ''' label's text gets the paired box's text in its third cell (index 2). A row matching no label
    ''' keeps its old value, and several rows with the same first-cell text all receive the same
    ''' value.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' With no rows in the grid nothing is written, but the form still closes.
        For i As Integer = 0 To testreportfindingsingle.DataGridView1result.Rows.Count - 1
            ' The 24 checks are separate Ifs that all run for every row, so if two labels carry
            ' the same text the later pair wins. For example, if lbl3 and lbl7 read alike, the
            ' matching cell ends up holding txtname7's text.
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lbl1.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = txtname1.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lbl2.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = txtname2.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lbl3.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = txtname3.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lbl4.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = txtname4.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lbl5.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = txtname5.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lbl6.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = txtname6.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lbl7.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = txtname7.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lbl8.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = txtname8.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lbl9.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = txtname9.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lbl10.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = txtname10.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lbl11.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = txtname11.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lbl12.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = txtname12.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lbl13.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = txtname13.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lbl14.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = txtname14.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lbl15.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = txtname15.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lbl16.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = txtname16.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lbl17.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = txtname17.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lbl18.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = txtname18.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lbl19.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = txtname19.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lbl20.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = txtname20.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lbl21.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = txtname21.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lbl22.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = txtname22.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lbl23.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = txtname23.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lbl24.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = txtname24.Text
            End If
        Next
        ' This runs only after the loop finishes, so the grid already holds every written value
        ' when this form closes.
        Close()
    End Sub

    Private Sub txtname5_KeyDown(sender As Object, e As KeyEventArgs) Handles txtname5.KeyDown
        If e.KeyCode = 13 Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    ''' <summary>
    ''' Val reads the leading number of a box and gives 0 for an empty or non-numeric one, so a
    ''' partly filled set still yields a result. For example, 20, 30, 10 and 15 sum to 75, and
    ''' txtname9 becomes 25; a sum over 100 makes it negative. Writing txtname9 fires its
    ''' TextChanged handler, which does nothing, so no further recalculation follows.
    ''' </summary>
    Private Sub txtname5_TextChanged(sender As Object, e As EventArgs) Handles txtname5.TextChanged
        txtname9.Text = 100 - Val(Val(txtname5.Text) + Val(txtname6.Text) + Val(txtname7.Text) + Val(txtname8.Text))
    End Sub

    Private Sub txtname6_KeyDown(sender As Object, e As KeyEventArgs) Handles txtname6.KeyDown
        If e.KeyCode = 13 Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    ''' <summary>
    ''' This is the same formula as in txtname5's handler. All four copies must change together, or
    ''' txtname9 would depend on which box was edited last.
    ''' </summary>
    Private Sub txtname6_TextChanged(sender As Object, e As EventArgs) Handles txtname6.TextChanged
        txtname9.Text = 100 - Val(Val(txtname5.Text) + Val(txtname6.Text) + Val(txtname7.Text) + Val(txtname8.Text))
    End Sub

    Private Sub txtname7_KeyDown(sender As Object, e As KeyEventArgs) Handles txtname7.KeyDown
        If e.KeyCode = 13 Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtname7_TextChanged(sender As Object, e As EventArgs) Handles txtname7.TextChanged
        txtname9.Text = 100 - Val(Val(txtname5.Text) + Val(txtname6.Text) + Val(txtname7.Text) + Val(txtname8.Text))
    End Sub

    Private Sub txtname8_KeyDown(sender As Object, e As KeyEventArgs) Handles txtname8.KeyDown
        If e.KeyCode = 13 Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    ''' <summary>
    ''' This is the last of the four identical recomputations, so a change to any one of txtname5 to
    ''' txtname8 refreshes txtname9.
    ''' </summary>
    Private Sub txtname8_TextChanged(sender As Object, e As EventArgs) Handles txtname8.TextChanged
        txtname9.Text = 100 - Val(Val(txtname5.Text) + Val(txtname6.Text) + Val(txtname7.Text) + Val(txtname8.Text))
    End Sub

    Private Sub txtname2_KeyDown(sender As Object, e As KeyEventArgs) Handles txtname2.KeyDown
        If e.KeyCode = 13 Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    ''' <summary>
    ''' txtname2 is the divisor of both txtname13 (txtname12 / txtname2 × 10) and txtname14
    ''' (txtname1 / txtname2 × 10), so it refreshes both. For example, txtname12 = 4.5, txtname1 =
    ''' 90 and txtname2 = 13.5 give 3.33 and 66.67 after rounding to two places.
    ''' </summary>
    Private Sub txtname2_TextChanged(sender As Object, e As EventArgs) Handles txtname2.TextChanged
        ' With txtname2 empty or zero, Val gives 0, and the Double division yields Infinity, or
        ' NaN for 0/0. Math.Round passes that through, and the box shows it as text.
        txtname13.Text = Math.Round(Val(Val(txtname12.Text) / Val(txtname2.Text)) * 10, 2)
        txtname14.Text = Math.Round(Val(Val(txtname1.Text) / Val(txtname2.Text)) * 10, 2)
    End Sub

    Private Sub txtname12_KeyDown(sender As Object, e As KeyEventArgs) Handles txtname12.KeyDown
        If e.KeyCode = 13 Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    ''' <summary>
    ''' txtname12 is the numerator of txtname13 and the divisor of txtname15. For example, with
    ''' txtname1 = 90 and txtname12 = 4.5, txtname15 becomes 90 / 4.5 × 100 = 2000.
    ''' </summary>
    Private Sub txtname12_TextChanged(sender As Object, e As EventArgs) Handles txtname12.TextChanged
        txtname13.Text = Math.Round(Val(Val(txtname12.Text) / Val(txtname2.Text)) * 10, 2)
        ' Math.Round to two decimals uses the .NET default of rounding exact midpoints to the even
        ' digit.
        txtname15.Text = Math.Round(Val(Val(txtname1.Text) / Val(txtname12.Text)) * 100, 2)
    End Sub

    Private Sub txtname1_KeyDown(sender As Object, e As KeyEventArgs) Handles txtname1.KeyDown
        If e.KeyCode = 13 Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    ''' <summary>
    ''' txtname1 is the numerator of txtname14 and txtname15, so it refreshes those two. Across the
    ''' handlers for txtname1, txtname2 and txtname12, each input updates exactly the outputs it
    ''' feeds, and an output is only as current as the last edit to one of its own inputs.
    ''' </summary>
    Private Sub txtname1_TextChanged(sender As Object, e As EventArgs) Handles txtname1.TextChanged
        txtname14.Text = Math.Round(Val(Val(txtname1.Text) / Val(txtname2.Text)) * 10, 2)
        txtname15.Text = Math.Round(Val(Val(txtname1.Text) / Val(txtname12.Text)) * 100, 2)
    End Sub

    Private Sub txtname3_KeyDown(sender As Object, e As KeyEventArgs) Handles txtname3.KeyDown
        If e.KeyCode = 13 Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtname3_TextChanged(sender As Object, e As EventArgs) Handles txtname3.TextChanged

    End Sub

    Private Sub txtname4_KeyDown(sender As Object, e As KeyEventArgs) Handles txtname4.KeyDown
        If e.KeyCode = 13 Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtname4_TextChanged(sender As Object, e As EventArgs) Handles txtname4.TextChanged

    End Sub

    ''' <summary>
    ''' txtname9 is a derived box, so any value typed here lasts only until one of txtname5 to
    ''' txtname8 next changes.
    ''' </summary>
    Private Sub txtname9_KeyDown(sender As Object, e As KeyEventArgs) Handles txtname9.KeyDown
        If e.KeyCode = 13 Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtname9_TextChanged(sender As Object, e As EventArgs) Handles txtname9.TextChanged

    End Sub

    Private Sub txtname10_KeyDown(sender As Object, e As KeyEventArgs) Handles txtname10.KeyDown
        If e.KeyCode = 13 Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtname10_TextChanged(sender As Object, e As EventArgs) Handles txtname10.TextChanged

    End Sub

    Private Sub txtname11_KeyDown(sender As Object, e As KeyEventArgs) Handles txtname11.KeyDown
        If e.KeyCode = 13 Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtname11_TextChanged(sender As Object, e As EventArgs) Handles txtname11.TextChanged

    End Sub

    ''' <summary>
    ''' txtname13 is derived, so text entered here is replaced whenever txtname12 or txtname2
    ''' changes.
    ''' </summary>
    Private Sub txtname13_KeyDown(sender As Object, e As KeyEventArgs) Handles txtname13.KeyDown
        If e.KeyCode = 13 Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtname13_TextChanged(sender As Object, e As EventArgs) Handles txtname13.TextChanged

    End Sub

    ''' <summary>
    ''' txtname14 is derived, so text entered here is replaced whenever txtname1 or txtname2
    ''' changes.
    ''' </summary>
    Private Sub txtname14_KeyDown(sender As Object, e As KeyEventArgs) Handles txtname14.KeyDown
        If e.KeyCode = 13 Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtname14_TextChanged(sender As Object, e As EventArgs) Handles txtname14.TextChanged

    End Sub

    ''' <summary>
    ''' txtname15 is derived, so text entered here is replaced whenever txtname1 or txtname12
    ''' changes.
    ''' </summary>
    Private Sub txtname15_KeyDown(sender As Object, e As KeyEventArgs) Handles txtname15.KeyDown
        If e.KeyCode = 13 Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtname15_TextChanged(sender As Object, e As EventArgs) Handles txtname15.TextChanged

    End Sub

    Private Sub txtname16_KeyDown(sender As Object, e As KeyEventArgs) Handles txtname16.KeyDown
        If e.KeyCode = 13 Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtname16_TextChanged(sender As Object, e As EventArgs) Handles txtname16.TextChanged

    End Sub

    Private Sub txtname17_KeyDown(sender As Object, e As KeyEventArgs) Handles txtname17.KeyDown
        If e.KeyCode = 13 Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtname17_TextChanged(sender As Object, e As EventArgs) Handles txtname17.TextChanged

    End Sub

    Private Sub txtname18_KeyDown(sender As Object, e As KeyEventArgs) Handles txtname18.KeyDown
        If e.KeyCode = 13 Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtname18_TextChanged(sender As Object, e As EventArgs) Handles txtname18.TextChanged

    End Sub

    Private Sub txtname19_KeyDown(sender As Object, e As KeyEventArgs) Handles txtname19.KeyDown
        If e.KeyCode = 13 Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtname19_TextChanged(sender As Object, e As EventArgs) Handles txtname19.TextChanged

    End Sub

    Private Sub txtname21_KeyDown(sender As Object, e As KeyEventArgs) Handles txtname21.KeyDown
        If e.KeyCode = 13 Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtname21_TextChanged(sender As Object, e As EventArgs) Handles txtname21.TextChanged

    End Sub

    Private Sub txtname22_KeyDown(sender As Object, e As KeyEventArgs) Handles txtname22.KeyDown
        If e.KeyCode = 13 Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtname22_TextChanged(sender As Object, e As EventArgs) Handles txtname22.TextChanged

    End Sub

    Private Sub txtname23_KeyDown(sender As Object, e As KeyEventArgs) Handles txtname23.KeyDown
        If e.KeyCode = 13 Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtname23_TextChanged(sender As Object, e As EventArgs) Handles txtname23.TextChanged

    End Sub

    ''' <summary>
    ''' txtname24 is the last pair Button5 checks, and Enter here moves focus to whatever control
    ''' follows it in tab order.
    ''' </summary>
    Private Sub txtname24_KeyDown(sender As Object, e As KeyEventArgs) Handles txtname24.KeyDown
        If e.KeyCode = 13 Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtname24_TextChanged(sender As Object, e As EventArgs) Handles txtname24.TextChanged

    End Sub

    Private Sub Label19_Click(sender As Object, e As EventArgs) Handles lbl10.Click

    End Sub
End Class
