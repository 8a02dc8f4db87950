' Handles keys in the sale bill's rate box: only digits and one decimal point can be typed, Enter
' passes focus to the quantity box, and Space replaces the typed rate with its tax-exclusive
' value. For Space, the tax row whose name matches the tax combo's text is read through the shared
' connection, and the combo's numeric value is used as the percentage. Every change to the rate,
' including the one Space writes, recomputes the amount as rate times quantity.
Imports System.Data.OleDb ''''''''''''''' import for database
Imports System.Security.Cryptography
Imports System.Drawing
Imports System.Drawing.Printing
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Net.Mail
Imports System.Drawing.Imaging

Partial Public Class salebillprint
    Inherits System.Windows.Forms.Form

    Private Sub txtrate_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtrate.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtqty.BackColor = Color.GreenYellow
            txtrate.BackColor = Color.Yellow
            txtqty.Select()
        End If
        ' Space is swallowed by txtrate_KeyPress, so it only triggers this conversion and is never
        ' typed into the box.
        If e.KeyCode = Keys.Space Then
            Try

                Dim sp As Decimal
                Dim mrprate As Decimal
                Dim realrate As Decimal
                Dim sgstpersent As Decimal
                ' taxtot is a form-level field; it is zeroed so that a missing tax row leaves no
                ' earlier value behind.
                taxtot = 0
                cmd = New OleDbCommand("select * from tax where taxname=?", cnt)
                cmd.Parameters.AddWithValue("?", cmbtaxper.Text)
                reader = cmd.ExecuteReader
                ' Only the first matching row is used; if none matches, the rate stays as typed.
                reader.Read()
                If reader.HasRows = True Then

                    ' Each accepted combination of columns 10 and 8 below ends in the same
                    ' extraction, rate minus rate × p / (100 + p): for 118 at 18 percent, taxtot
                    ' is 18 and the box becomes 100.
                    If reader(9) = "Sale Rate" Then
                        If reader(10) = "1" And reader(8) = "After" Then
                            sp = Val(txtrate.Text)

                            taxtot = Val(sp) * Val(cmbtaxper.Text) / (Val(100) + Val(cmbtaxper.Text))
                            realrate = Val(txtrate.Text) - Val(taxtot)

                            ' The assignment fires txtrate_TextChanged, so the amount is
                            ' recalculated from the rounded rate.
                            txtrate.Text = Math.Round(Val(realrate), 3)
                        Else
                            If reader(10) = "0" And reader(8) = "After" Then

                                sp = Val(txtrate.Text)
                                taxtot = Val(sp) * Val(cmbtaxper.Text) / (Val(100) + Val(cmbtaxper.Text))
                                realrate = Val(txtrate.Text) - Val(taxtot)
                                txtrate.Text = Math.Round(Val(realrate), 3)
                            End If

                            If reader(9) = "Sale Rate" Then
                                If reader(10) = "1" And reader(8) = "Before" Then

                                    sp = Val(txtrate.Text)

                                    taxtot = Val(sp) * Val(cmbtaxper.Text) / 100
                                    mrprate = Val(sp) + Val(taxtot)

                                    sgstpersent = Val(txtrate.Text) * Val(cmbtaxper.Text) / (Val(100) + Val(cmbtaxper.Text))
                                    realrate = Val(txtrate.Text) - Val(sgstpersent)
                                    txtrate.Text = Math.Round(Val(realrate), 3)

                                ElseIf reader(10) = "0" And reader(8) = "Before" Then

                                    sp = Val(txtrate.Text)
                                    taxtot = Val(sp) * Val(cmbtaxper.Text) / (Val(100) + Val(cmbtaxper.Text))
                                    mrprate = Val(taxtot)

                                    realrate = Val(txtrate.Text) - Val(mrprate)
                                    txtrate.Text = Math.Round(Val(realrate), 3)

                                End If

                            End If
                        End If
                    End If
                End If
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                ' The reader is closed again here so that an exception after ExecuteReader does
                ' not leave it open on the shared connection.
                If reader IsNot Nothing Then reader.Close()
            End Try
            ' Tab is sent even after an error, which moves focus off the rate box.
            System.Windows.Forms.SendKeys.Send("{tab}")
        End If
    End Sub


    Private Sub txtrate_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtrate.KeyPress
        ' Codes 48 to 57 are digits; backspace (8) and period (46) also pass, and any other key is
        ' discarded.
        If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then


        Else
            If Not (Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 46) Then
                e.Handled = True
            End If
        End If
        ' A second period is rejected, so at most one decimal point can be typed.
        If (Asc(e.KeyChar) = 46) And txtrate.Text.Contains(".") Then
            e.Handled = True
        End If


    End Sub


    Private Sub txtrate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtrate.TextChanged
        ' Val reads only the leading number and returns 0 for empty text, so a blank quantity
        ' gives an amount of 0.
        txtamount.Text = (Val(txtrate.Text) * Val(txtqty.Text))

    End Sub

End Class
