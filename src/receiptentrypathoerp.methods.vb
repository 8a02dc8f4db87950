Imports System.Data.OleDb
Partial Public Class receiptentrypathoerp

    ''' <summary>
    ''' Fills the patient panel (GroupBox3) from the registration in txtregno, with its latest bill
    ''' number.
    ''' </summary>
    Sub paitentinfo()
        Try
            cmd = New OleDbCommand("select namepatient,refby,age,sex,dateofbirth,address1,regid,consltant,patienttype,barcodeno,manualregno,nameofgroup from registration where regid=?", cnt)
            cmd.Parameters.AddWithValue("?", Val(txtregno.Text))
            reader = cmd.ExecuteReader
            While reader.Read
                txtpatient.Text = reader(0)
                txtrefby.Text = reader(1)
                txtage.Text = reader(2)
                txtgender.Text = reader(3)
                txtdob.Text = reader(4)
                txtadd1.Text = reader(5)
                txtregnook.Text = reader(6)
                txtconslant.Text = reader(7)
                txttype.Text = reader(8)
                txtbarcode.Text = reader(9)
                txtregnognomanual.Text = reader(10)
                txtrelativename.Text = reader(11)
            End While
            reader.Close()
            cmd = New OleDbCommand("select max(regbillno) from registration where regid=?", cnt)
            cmd.Parameters.AddWithValue("?", Val(txtregno.Text))
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) = False Then txtregmaxbillno.Text = reader(0)
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
