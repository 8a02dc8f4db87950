''' <summary>
''' Shows printer setup steps in RichTextBox1 when a printer is picked from txtname.
''' </summary>
Public Class watermarksetup

    Private Sub txtname_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles txtname.SelectedIndexChanged
        ' Other selections leave any earlier text in place.
        If txtname.Text = "HP LaserJet M1005" Then
            RichTextBox1.Text = "GO TO PRINTER PROPERTIES -> Preferences -> Effects -> Edit(All Setting Work In This Box) -> Apply -> Ok -> And -> [ OPEN SOFTWAFE AND PRINT ] "
        End If
       
    End Sub
End Class
