' Handles the rate box of the quotation entry form. Keystrokes are filtered to digits, backspace
' and one decimal point, and each text change recomputes the amount as rate times quantity. Enter
' passes focus to the quantity box, while Space looks up the tax named in the tax combo box and
' rewrites the rate with its included tax removed, which in turn triggers the amount
' recalculation. The lookup uses the form's shared cnt, cmd, reader and taxtot fields.
Partial Public Class posquotationentry
    Inherits System.Windows.Forms.Form

    Private Sub txtrate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtrate.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtqty.BackColor = Color.GreenYellow
            txtrate.BackColor = Color.Yellow
            txtqty.Select()
        End If
        If e.KeyCode = Keys.Space Then
            Try
                Dim t1 As Decimal
                Dim t2 As Decimal
                Dim t3 As Decimal

                Dim rt As Decimal
                taxtot = 0
                ' The row is found by the combo box text, while the percentage used below is read
                ' from that same text with Val, which takes only its leading number.
                cmd = New OleDb.OleDbCommand("select * from tax where taxname=?", cnt)
                cmd.Parameters.AddWithValue("?", cmbtaxper.Text)
                reader = cmd.ExecuteReader()
                reader.Read()
                If reader.HasRows Then

                    ' Columns 8, 9 and 10 select the branch, and every matching branch ends with
                    ' the same result, rate minus rate×p/(100+p). For example, a rate of 118 at 18
                    ' gives 118 − 18 = 100. If no combination matches, the rate is left unchanged.
                    If reader.Item(9) = "Sale Rate" Then
                        If reader.Item(10) = "1" And reader.Item(8) = "After" Then

                            rt = Val(txtrate.Text)
                            taxtot = (Val(rt) * Val(cmbtaxper.Text)) / Val((Val(100) + Val(cmbtaxper.Text)))
                            t3 = Val(txtrate.Text) - Val(taxtot)
                            ' Rounded to three decimals; assigning the text fires
                            ' txtrate_TextChanged, so the amount follows the new rate.
                            txtrate.Text = System.Math.Round(Val(t3), 3)
                        Else
                            If reader.Item(10) = "0" And reader.Item(8) = "After" Then

                                rt = Val(txtrate.Text)
                                taxtot = (Val(rt) * Val(cmbtaxper.Text)) / Val((Val(100) + Val(cmbtaxper.Text)))
                                t3 = Val(txtrate.Text) - Val(taxtot)
                                txtrate.Text = System.Math.Round(Val(t3), 3)

                            End If
                            If reader.Item(9) = "Sale Rate" Then
                                If reader.Item(10) = "1" And reader.Item(8) = "Before" Then
                                    rt = Val(txtrate.Text)
                                    taxtot = (rt) * (Val(cmbtaxper.Text)) / (100)
                                    t2 = Val(rt) + Val(taxtot)
                                    t1 = (Val(txtrate.Text) * Val(cmbtaxper.Text)) / Val((Val(100) + Val(cmbtaxper.Text)))
                                    t3 = Val(txtrate.Text) - (t1)
                                    txtrate.Text = System.Math.Round(Val(t3), 3)
                                ElseIf reader.Item(10) = "0" And reader.Item(8) = "Before" Then
                                    rt = Val(txtrate.Text)
                                    taxtot = (Val(rt) * Val(cmbtaxper.Text)) / Val((Val(100) + Val(cmbtaxper.Text)))
                                    t2 = (Val(taxtot))
                                    t3 = Val(txtrate.Text) - (t2)
                                    txtrate.Text = System.Math.Round(Val(t3), 3)
                                End If
                            End If
                        End If
                    End If

                End If
                reader.Close()
            Catch ex As Exception
                ' Closes the shared reader on failure so it is not left open for the next lookup
                ' on the same connection.
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
                MsgBox(ex.Message)
            End Try
            ' Runs whether or not the lookup succeeded, moving focus on to the next control.
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtrate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtrate.KeyPress
        ' Digits (48–57) pass, and anything else except backspace (8) and period (46) is
        ' discarded, which also keeps the Space used for the tax strip out of the text.
        If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then
        ElseIf Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
            e.Handled = True
        End If

        ' Only the existing text is checked, so a period typed over a selected period is still
        ' refused.
        If Asc(e.KeyChar) = 46 And txtrate.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtrate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtrate.TextChanged
        ' Val turns an empty entry into 0, so the amount shows 0 until both boxes hold numbers.
        txtamount.Text = Val(txtrate.Text) * Val(txtqty.Text)


    End Sub
End Class
