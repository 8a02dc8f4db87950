Imports System.Data.OleDb
Partial Public Class dischargebill

    ''' <summary>
    ''' Loads the patient chosen in cmbregno for a new discharge bill: admission, registration,
    ''' the IPD service lines of the latest stay, advice medicines and the totals.
    ''' </summary>
    Sub dischargebillnewentry()
        Try
            DataGridView1.Rows.Clear()
            DataGridView1diagnocis.Rows.Clear()
            txtamounttotal.Text = 0
            txtpayment.Text = 0
            txtdiscounttotal.Text = 0
            txttotaltaxamt.Text = 0
            txtpreviesreceive.Text = 0
            Button5.Hide()
            Button2.Hide()

            cmd = New OleDbCommand("select max(regbillno) from registration where regid=?", cnt)
            cmd.Parameters.AddWithValue("?", Val(cmbregno.Text))
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) = False Then txtregmaxbillno.Text = reader(0)
            End While
            reader.Close()

            cmd = New OleDbCommand("select ipdno,dateadmitt,nameofroom,entrytime from roombooking where regnumber=?", cnt)
            cmd.Parameters.AddWithValue("?", Val(cmbregno.Text))
            reader = cmd.ExecuteReader
            While reader.Read
                txtipdno.Text = reader.Item(0)
                txtadmitdate.Text = reader.Item(1)
                txtroomname.Text = reader.Item(2)
                txtadmittime.Text = reader.Item(3)
            End While
            reader.Close()

            cmd = New OleDbCommand("select namepatient,age,sex,address1,regid,nameofgroup,paidfee,consltant,nameofgroup,manualregno,mob1 from registration where regid=?", cnt)
            cmd.Parameters.AddWithValue("?", Val(cmbregno.Text))
            reader = cmd.ExecuteReader
            While reader.Read
                txtname.Text = reader.Item(0)
                txtage.Text = reader.Item(1)
                txtgender.Text = reader.Item(2)
                txtaddress.Text = reader.Item(3)
                txtregno.Text = reader.Item(4)
                txtparentname.Text = reader.Item(5)
                txtdoctorconsult.Text = reader.Item(7)
                txtreletivename.Text = reader.Item(8)
                txtmanualregno.Text = reader.Item(9)
                txtmobno.Text = reader.Item(10)
            End While
            reader.Close()

            ' Cells: date, service, doctor, charge, qty, amount, ipdno, ipd date, name, reg no,
            ' room, group, tax %, received, tax amount, asc no.
            cmd = New OleDbCommand("select servicedate,servicename,doctocrname,chargername,qty,amount,ipdno,ipddate,patientname,regnoipd,roomname,servicegroup,taxper,receiveamt,taxamt,ascno,ayushmanopdno from ipdservice where regnoipd=? and regbillno=? order by servicedate asc", cnt)
            cmd.Parameters.AddWithValue("?", Val(cmbregno.Text))
            cmd.Parameters.AddWithValue("?", Val(txtregmaxbillno.Text))
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12), reader(13), reader(14), reader(15))
                txtamounttotal.Text = Val(txtamounttotal.Text) + Val(Convert.ToString(reader(5)))
                txtpreviesreceive.Text = Val(txtpreviesreceive.Text) + Val(Convert.ToString(reader(13)))
                txttotaltaxamt.Text = Val(txttotaltaxamt.Text) + Val(Convert.ToString(reader(14)))
                txtayushmanopdno.Text = Convert.ToString(reader(16))
            End While
            reader.Close()
            txtpayment.Text = txtpreviesreceive.Text

            cmd = New OleDbCommand("select medicinename,days,meedicinetime,dose,regno,dischargeno,patientname,entrydate,doctorname from dischargemedicine where regno=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbregno.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1diagnocis.Rows.Add(DataGridView1diagnocis.Rows.Count + 1, reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8))
            End While
            reader.Close()

            cmd = New OleDbCommand("select max(dischargebillno)+1 from dischargebill", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) Then txtbillno.Text = 1 Else txtbillno.Text = reader(0)
            End While
            reader.Close()

            txtduesamt.Text = Val(txtamounttotal.Text) - Val(Val(txtpayment.Text) + Val(txtdiscounttotal.Text))
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Loads a saved discharge bill (cmbrednoedit, stay txtregmaxbillno or else the latest) for
    ''' Button4/Button5 to change and print again.
    ''' </summary>
    Sub dischargebillediting()
        Try
            DataGridView1.Rows.Clear()
            DataGridView1diagnocis.Rows.Clear()
            txtamounttotal.Text = 0
            txtpayment.Text = 0
            txtdiscounttotal.Text = 0
            If Val(txtregmaxbillno.Text) = 0 Then
                cmd = New OleDbCommand("select max(regbillno) from dischargebill where regnoipd=?", cnt)
                cmd.Parameters.AddWithValue("?", Val(cmbrednoedit.Text))
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader(0)) = False Then txtregmaxbillno.Text = reader(0)
                End While
                reader.Close()
            End If

            cmd = New OleDbCommand("select ipdno,dateadmitt,nameofroom,entrytime from roombooking where regnumber=?", cnt)
            cmd.Parameters.AddWithValue("?", Val(cmbrednoedit.Text))
            reader = cmd.ExecuteReader
            While reader.Read
                txtipdno.Text = reader.Item(0)
                txtadmitdate.Text = reader.Item(1)
                txtroomname.Text = reader.Item(2)
                txtadmittime.Text = reader.Item(3)
            End While
            reader.Close()

            cmd = New OleDbCommand("select namepatient,age,sex,address1,regid,nameofgroup,paidfee,consltant,nameofgroup,manualregno,mob1 from registration where regid=?", cnt)
            cmd.Parameters.AddWithValue("?", Val(cmbrednoedit.Text))
            reader = cmd.ExecuteReader
            While reader.Read
                txtname.Text = reader.Item(0)
                txtage.Text = reader.Item(1)
                txtgender.Text = reader.Item(2)
                txtaddress.Text = reader.Item(3)
                txtregno.Text = reader.Item(4)
                txtparentname.Text = reader.Item(5)
                txtdoctorconsult.Text = reader.Item(7)
                txtreletivename.Text = reader.Item(8)
                txtmanualregno.Text = reader.Item(9)
                txtmobno.Text = reader.Item(10)
            End While
            reader.Close()

            ' Columns as Button5 inserts them: cells 0-9, date, status, card, cash, adjustment, 1,
            ' user, time, bill no, sponsor, cell 11, stay, int %, int amount, cell 15.
            cmd = New OleDbCommand("select * from dischargebill where regnoipd=? and regbillno=? order by servicedate asc", cnt)
            cmd.Parameters.AddWithValue("?", Val(cmbrednoedit.Text))
            cmd.Parameters.AddWithValue("?", Val(txtregmaxbillno.Text))
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), txtroomname.Text, reader(20), 0, 0, 0, reader(25))
                txtamounttotal.Text = Val(txtamounttotal.Text) + Val(Convert.ToString(reader(5)))
                DateTimePicker1dischargedate.Text = reader(10)
                cmbpatientstatus.Text = reader(11)
                txtcardamt.Text = reader(12)
                txtcashamt.Text = reader(13)
                txtadjamt.Text = reader(14)
                lbldischargetime.Text = reader(17)
                txtbillno.Text = reader(18)
                cmbsponsarname.Text = reader(19)
                cmbintper.Text = reader(22)
                txtintamt.Text = reader(23)
            End While
            reader.Close()
            txtdiscounttotal.Text = txtadjamt.Text
            txtpayment.Text = Val(txtcashamt.Text) + Val(txtcardamt.Text)

            cmd = New OleDbCommand("select medicinename,days,meedicinetime,dose,regno,dischargeno,patientname,entrydate,doctorname from dischargemedicine where regno=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbrednoedit.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1diagnocis.Rows.Add(DataGridView1diagnocis.Rows.Count + 1, reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8))
            End While
            reader.Close()

            txtduesamt.Text = Val(txtamounttotal.Text) - Val(Val(txtpayment.Text) + Val(txtdiscounttotal.Text))
            TextBox3.Text = txtamounttotal.Text
            Button4.Show()
            Button5.Show()
            Button2.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The bill on screen printed through defultprintdischarebill, which reads this form's fields,
    ''' in the format chosen in cmbformatname (as ipdservice's "Defult Print Only" opens defultprintipd).
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        defultprintdischarebill.Label1.Text = cmbformatname.Text
        AddOwnedForm(defultprintdischarebill)
        defultprintdischarebill.Show()
    End Sub

End Class
