' Calculates the amounts received and still due on a discharge bill, and moves keyboard focus
' through the payment fields when Enter is pressed. receiveamtcal() rebuilds the received total
' and the dues from the text boxes, and it runs whenever the card or adjustment amount changes.
' Enter moves focus from card to interest percentage, then interest amount, then adjustment, then
' Button7. CheckBox2 switches between editing an existing registration (cmbrednoedit) and choosing
' a new one (cmbregno). Both branches reset cmbrednoedit to "0", the value Button4 treats as
' "nothing selected".
Imports System.Data
Imports System
Imports System.Data.SqlClient.SqlConnection
Imports System.Windows.Forms
Imports tortanix.clsConnection
Partial Public Class dischargebill
    Inherits System.Windows.Forms.Form

    Friend WithEvents cmbregno As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents cmbpatientstatus As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents txtintamt As System.Windows.Forms.TextBox
    Friend WithEvents txtadjamt As System.Windows.Forms.TextBox
    Friend WithEvents cmbintper As System.Windows.Forms.ComboBox
    Friend WithEvents txtdues As System.Windows.Forms.TextBox
    Friend WithEvents txttotalrec As System.Windows.Forms.TextBox
    Friend WithEvents txtcardamt As System.Windows.Forms.TextBox
    Friend WithEvents txtcashamt As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents cmbrednoedit As System.Windows.Forms.ComboBox
    Friend WithEvents txtpreviesreceive As System.Windows.Forms.TextBox

    Public Sub receiveamtcal()
        Dim cal As Decimal
        ' Val returns 0 for empty or non-numeric text and reads only the leading number, so blank
        ' fields count as zero. For example, cash 500, card 200 and adjustment 50 give 750.
        cal = (Val(txtcashamt.Text) + Val(txtcardamt.Text)) + Val(txtadjamt.Text)
        ' The interest amount is added here, but editing it does not rerun this method, so the
        ' total only catches up on the next card or adjustment edit. For example, previous 1000
        ' plus 750 plus interest 0 gives 1750.
        txttotalrec.Text = Val(txtpreviesreceive.Text) + Val(cal) + Val(txtintamt.Text)
        ' Dues are read back from the total just written, so this line must stay after the one
        ' above. For example, a bill of 2000 gives 250, and it goes negative when more than the
        ' bill is received.
        txtdues.Text = Val(TextBox3.Text) - Val(txttotalrec.Text)
    End Sub

    Private Sub txtcardamt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtcardamt.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmbintper.Select()
        Else
        End If
    End Sub

    Private Sub txtcardamt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcardamt.TextChanged
        receiveamtcal()
    End Sub

    Private Sub cmbintper_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbintper.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtintamt.Select()
        End If
    End Sub
    Private Sub cmbintper_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbintper.SelectedIndexChanged
    End Sub

    Private Sub txtintamt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtintamt.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtadjamt.Select()
        Else

        End If
    End Sub
    Private Sub txtintamt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtintamt.TextChanged

    End Sub
    Private Sub txtadjamt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtadjamt.KeyDown
        If e.KeyCode = Keys.Enter Then
            Button7.Select()
        Else

        End If
    End Sub
    Private Sub txtadjamt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtadjamt.TextChanged
        receiveamtcal()
    End Sub
    Private Sub txttotalrec_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txttotalrec.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Simulates Tab so focus moves to the next control in tab order.
            SendKeys.Send("{tab}")
        End If
    End Sub
    Private Sub txttotalrec_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttotalrec.TextChanged

    End Sub

    Private Sub txtdues_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdues.KeyDown
        If e.KeyCode = Keys.Enter Then
            Button7.Select()
        Else

        End If
    End Sub
    Private Sub txtdues_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdues.TextChanged

    End Sub
    Private Sub cmbrednoedit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrednoedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Pressing Enter here and changing the selection both load the bill for the chosen
            ' registration.
            dischargebillediting()
        End If
    End Sub
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrednoedit.SelectedIndexChanged
        dischargebillediting()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' "0" is the reset value CheckBox2 writes, so it means no registration number has been
        ' chosen yet.
        If cmbrednoedit.Text = "0" Then
            Me.AddOwnedForm(massagealert)
            massagealert.Show()
            massagealert.lblalertname.Text = "Please Select Reg No"
            cmbrednoedit.Select()
        Else
            ' A registration is chosen, so the discharge group is shown and focus moves to its
            ' date picker.
            GroupBox4.Show()
            DateTimePicker1dischargedate.Select()
        End If
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        ' When checked, the form is in edit mode: only the existing-registration combo is usable
        ' and the grid is emptied.
        If CheckBox2.Checked = True Then
            DataGridView3regietails.Show()
            cmbrednoedit.Enabled = True
            cmbregno.Enabled = False
            DataGridView1.Rows.Clear()
            cmbpatientstatus.Text = ""
            cmbrednoedit.Text = 0
        Else
            DataGridView3regietails.Hide()
            cmbrednoedit.Enabled = False
            cmbregno.Enabled = True
            DataGridView1.Rows.Clear()
            cmbpatientstatus.Text = ""
            cmbrednoedit.Text = 0
        End If
    End Sub

End Class
