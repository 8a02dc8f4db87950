Imports System.Data.SqlClient
Imports System.Math
Partial Public Class inventoryproductlistpur
    Inherits System.Windows.Forms.Form

    Private Sub txtcessamt_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtcessamt.KeyPress

        ' Codes 48–57 are the digits 0–9; apart from digits, only backspace (8) and period (46)
        ' get through.
        If (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then

        Else
            If Not (Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 46) Then
                e.Handled = True
            End If
        End If

        ' A period that passed the check above is rejected here when Text already has one.
        If Asc(e.KeyChar) = 46 And txtcessamt.Text.Contains(".") Then
            e.Handled = True
        End If

    End Sub


    Private Sub txtcessamt_TextChanged(sender As Object, e As EventArgs) Handles txtcessamt.TextChanged

    End Sub
End Class
