Imports System.Data.OleDb
Partial Public Class opticalbill

    ''' <summary>
    ''' Puts the optical bill (patient, prescription and amounts) into reporta and opens printshow.
    ''' </summary>
    Sub winprint()
        Try
            cmd = New OleDbCommand("delete from reporta", cnt)
            cmd.ExecuteNonQuery()
            Dim values() As Object = {accountwork.Labelcompany.Text, accountwork.Labeladdress1.Text, accountwork.Labelmobileno.Text,
                                      txtrecnobillno.Text, txttokentno.Text, DateTimePicker3entry.Text, txtregno.Text, txtpatientname.Text, txtaddress.Text, txtmobileno.Text, DateTimePicker1order.Text, DateTimePicker2delivery.Text,
                                      txtsphright.Text, txtsphleft.Text, txtsphadd.Text, txtcylright.Text, txtcylleft.Text, txtcyladd.Text, txtaxisright.Text, txtaxisleft.Text, txtaxisadd.Text,
                                      txtframe.Text, txtlens.Text, txttotalamt.Text, txtadv.Text, txtbalance.Text, txtcashadv.Text, txtonlineadv.Text, cmbonlinetype.Text}
            cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30) values(" & String.Join(",", Enumerable.Repeat("?", values.Length)) & ")", cnt)
            For Each value As Object In values
                cmd.Parameters.AddWithValue("?", "" & value)
            Next
            cmd.ExecuteNonQuery()
            printshow.Label1printshow.Text = "opticalbill"
            Me.AddOwnedForm(printshow)
            printshow.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
