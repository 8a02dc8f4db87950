' Makes the Enter key act like Tab on the patient entry form's combo boxes, text boxes and
' registration date picker, so typists move to the next control without reaching for Tab.
Partial Public Class ipdpatientdirect
    Inherits System.Windows.Forms.Form

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

    End Sub
    ''' <summary>
    ''' One handler serves every control in its Handles list, so a new input field gets
    ''' Enter-to-advance only once it is added here.
    ''' </summary>
    Private Sub Cmbroomname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Cmbroomname.KeyDown, DATETIMEPIKERreg.KeyDown, cmbbank.KeyDown, cmbcatogryofpatient.KeyDown, _
            cmbconsltantby.KeyDown, cmbcountryname.KeyDown, cmbdiagnosis.KeyDown, cmbgender.KeyDown, _
            cmbnewoldgroup.KeyDown, cmbpatienttype.KeyDown, cmbrefby.KeyDown, cmbroomtype.KeyDown, _
            cmbselectrelation.KeyDown, cmbtitle.KeyDown, txtaddress1.KeyDown, txtcashpay.KeyDown, txtchddno.KeyDown, _
            txtcity.KeyDown, txtheight.KeyDown, txtmob1.KeyDown, txtname.KeyDown, txtnameofrelation.KeyDown, _
            txtotherpay.KeyDown, txtprbpm.KeyDown, txtroomcharge.KeyDown, txtspo2.KeyDown, txtstate.KeyDown, _
            txtweight.KeyDown, txtyear.KeyDown
        ' Every other key passes through untouched.
        If e.KeyCode = Keys.Enter Then
            ' The simulated Tab moves focus by the controls' TabIndex order.
            SendKeys.Send("{tab}")
        End If
    End Sub
End Class
