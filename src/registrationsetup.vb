' Makes a column of combo boxes on the registration form usable from the keyboard alone. Each
' combo box opens its drop-down list as soon as it gains focus. Pressing Enter in any of them
' sends a Tab keystroke, so focus moves to the next control in tab order. When that control is
' also one of these combo boxes, its GotFocus handler opens its list in turn, so a user can step
' through the whole form with Enter. The SelectedIndexChanged and GiveFeedback handlers have empty
' bodies and add nothing to the controls' default behaviour.
Imports System.Data.OleDb
Imports System.Data.Sql
Imports System.Data.sqlclient
Partial Public Class registrationsetup
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' GotFocus fires however focus arrives, whether by Tab, by the SendKeys hand-off below or by a
    ''' mouse click, so the list opens in every one of those cases.
    ''' </summary>
    Private Sub cmbrecfee_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrecfee.GotFocus
        cmbrecfee.DroppedDown = True
    End Sub


    ''' <summary>
    ''' The Handles clause, not the method name, decides which control this serves: despite its
    ''' name, this handler answers cmbrecfee's KeyDown.
    ''' </summary>
    Private Sub Cmbbgroup_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrecfee.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' SendKeys.Send queues a Tab keystroke to the active window instead of setting focus
            ' directly, so the next control is picked by TabIndex order. e.Handled stays False, so
            ' the combo box still receives the Enter key itself.
            SendKeys.Send("{tab}")
        End If
    End Sub

    ''' <summary>
    ''' Choosing an item triggers nothing here; any reaction to the chosen value belongs in this
    ''' body.
    ''' </summary>
    Private Sub Cmbbgroup_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrecfee.SelectedIndexChanged
    End Sub

    ''' <summary>
    ''' GiveFeedback is raised only during a drag-and-drop started from cmbrefroom; with an empty
    ''' body, the default drag cursors are used.
    ''' </summary>
    Private Sub cmbrefroom_GiveFeedback(ByVal sender As Object, ByVal e As System.Windows.Forms.GiveFeedbackEventArgs) Handles cmbrefroom.GiveFeedback
    End Sub

    Private Sub cmbrefroom_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrefroom.GotFocus
        cmbrefroom.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Worked example: the user presses Enter in cmbrefroom, this handler sends Tab, and focus goes
    ''' to the control with the next TabIndex. If that control is cmbtypeoppatient, its GotFocus
    ''' handler opens its list, ready for the next choice.
    ''' </summary>
    Private Sub ComboBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrefroom.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrefroom.SelectedIndexChanged
    End Sub

    Private Sub cmbtypeoppatient_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbtypeoppatient.GotFocus
        cmbtypeoppatient.DroppedDown = True
    End Sub

    ''' <summary>
    ''' This handler belongs to cmbtypeoppatient through its Handles clause, whatever the numbered
    ''' method name suggests.
    ''' </summary>
    Private Sub ComboBox2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbtypeoppatient.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbtypeoppatient.SelectedIndexChanged
    End Sub

    Private Sub cmbselectrel_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbselectrel.GotFocus
        cmbselectrel.DroppedDown = True
    End Sub

    Private Sub ComboBox3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbselectrel.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbselectrel.SelectedIndexChanged
    End Sub

    ''' <summary>
    ''' The list opens on focus, just as it does for the other combo boxes in this class.
    ''' </summary>
    Private Sub cmbnameofrel_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbnameofrel.GotFocus
        cmbnameofrel.DroppedDown = True
    End Sub

    Private Sub ComboBox4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbnameofrel.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbnameofrel.SelectedIndexChanged
    End Sub

    ''' <summary>
    ''' As with every KeyDown handler here, only Enter is intercepted; arrow keys and typed
    ''' characters still go to the combo box as usual.
    ''' </summary>
    Private Sub cmbadd_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbadd.GotFocus
        cmbadd.DroppedDown = True
    End Sub

    Private Sub ComboBox5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbadd.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub ComboBox5_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbadd.SelectedIndexChanged
    End Sub

    Private Sub cmbcity_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbcity.GotFocus
        cmbcity.DroppedDown = True
    End Sub

    Private Sub ComboBox6_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbcity.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub ComboBox6_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbcity.SelectedIndexChanged
    End Sub

    ''' <summary>
    ''' The list opens on focus, just as it does for the other combo boxes.
    ''' </summary>
    Private Sub cmbstate_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbstate.GotFocus
        cmbstate.DroppedDown = True
    End Sub

    Private Sub ComboBox7_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbstate.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub ComboBox7_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbstate.SelectedIndexChanged
    End Sub

    Private Sub cmbmob1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbmob1.GotFocus
        cmbmob1.DroppedDown = True
    End Sub

    Private Sub ComboBox8_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbmob1.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub ComboBox8_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbmob1.SelectedIndexChanged
    End Sub

    Private Sub cmbmob2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbmob2.GotFocus
        cmbmob2.DroppedDown = True
    End Sub

    Private Sub ComboBox9_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbmob2.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub ComboBox9_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbmob2.SelectedIndexChanged
    End Sub

    Private Sub cmboccupation_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmboccupation.GotFocus
        cmboccupation.DroppedDown = True
    End Sub

    Private Sub ComboBox10_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmboccupation.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub ComboBox10_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmboccupation.SelectedIndexChanged
    End Sub

    ''' <summary>
    ''' The date of birth is picked from a combo box list like the other fields, so it follows the
    ''' same open-on-focus and Enter-to-Tab steps.
    ''' </summary>
    Private Sub cmbdateofbirth_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbdateofbirth.GotFocus
        cmbdateofbirth.DroppedDown = True
    End Sub

    Private Sub ComboBox11_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbdateofbirth.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub ComboBox11_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbdateofbirth.SelectedIndexChanged
    End Sub

    ''' <summary>
    ''' The list opens on focus in the same way.
    ''' </summary>
    Private Sub cmbgender_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbgender.GotFocus
        cmbgender.DroppedDown = True
    End Sub

    Private Sub ComboBox12_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbgender.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub ComboBox12_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbgender.SelectedIndexChanged
    End Sub

    Private Sub cmbheig_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbheig.GotFocus
        cmbheig.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Enter is turned into Tab here too. The control that actually receives focus depends only on
    ''' TabIndex and TabStop settings, not on where this handler sits in the file.
    ''' </summary>
    Private Sub ComboBox13_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbheig.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub ComboBox13_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbheig.SelectedIndexChanged
    End Sub

    Private Sub cmbweight_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbweight.GotFocus
        cmbweight.DroppedDown = True
    End Sub

    ''' <summary>
    ''' cmbweight's Enter press also sends Tab. If it has the highest TabIndex on the form, focus
    ''' wraps around to the first tab stop, which opens that control's list if it is one of these
    ''' combo boxes.
    ''' </summary>
    Private Sub ComboBox14_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbweight.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    ''' <summary>
    ''' Choosing a weight triggers no code beyond the control's default selection handling.
    ''' </summary>
    Private Sub ComboBox14_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbweight.SelectedIndexChanged
    End Sub
End Class
