Imports System.Data.OleDb
Partial Public Class dailycollection

    ''' <summary>
    ''' All Type Collection: every income head of the dates (receipts, registration, IPD, discharge,
    ''' OPD bill, lab/sample) less the vouchers, as the User Report (Button6) shows them for one
    ''' user, with the cash/online split of onlinepaymentwithdues and the test-wise sample report.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            Dim opdrst, regrst, ipdrst, dischargerst, opdbillrst, samplerst, voucherrst As Decimal
            Dim dates As String = " between ? and ?"
            cmbusername.Text = ""
            datagrideview1.Rows.Clear()
            DataGridView1samplegroupreport.Rows.Clear()
            cmd = New OleDbCommand("select * from moneyreceiptamt where recdate" & dates, cnt)
            datesparameters()
            reader = cmd.ExecuteReader
            While reader.Read = True
                datagrideview1.Rows.Add(reader.Item(1) & " ", reader.Item(0), reader.Item(9), reader.Item(3), reader.Item(7), 0, reader.Item(8), reader.Item(12), reader.Item(11), 0, reader.Item(10), 0, reader.Item(15), reader.Item(16))
                opdrst = opdrst + Val(reader.Item(7))
            End While
            reader.Close()
            cmd = New OleDbCommand("select regdate,regid,namepatient,paidfee,regid,consltant,username,entrytime,patientno,refby from registration where paidfee>0 and regdate" & dates, cnt)
            datesparameters()
            reader = cmd.ExecuteReader
            While reader.Read = True
                datagrideview1.Rows.Add(reader.Item(0), reader.Item(1), "REG_RECEIPT", reader.Item(2), reader.Item(3), 0, "", 0, 0, 0, reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(9))
                regrst = regrst + Val(reader.Item(3))
            End While
            reader.Close()
            cmd = New OleDbCommand("select servicedate,ipdno,patientname,receiveamt,doctocrname,username,entrytime from ipdservice where receiveamt>0 and servicedate" & dates, cnt)
            datesparameters()
            reader = cmd.ExecuteReader
            While reader.Read = True
                datagrideview1.Rows.Add(reader.Item(0) & " ", reader.Item(1), "IPD_RECEIPT", reader.Item(2), reader.Item(3), 0, 0, 0, 0, 0, reader.Item(1), reader.Item(4), reader.Item(5), reader.Item(6))
                ipdrst = ipdrst + Val(reader.Item(3))
            End While
            reader.Close()
            txtdischargecash.Text = 0
            txtdischargeonline.Text = 0
            cmd = New OleDbCommand("select distinct dischargedate,regnoipd,patientname,cardamt+cashamt,0,0,0,cashamt,cardamt from dischargebill where sponsarname<>'AYUSHMAN' and sponsarname<>'INSURANCE' and dischargedate" & dates, cnt)
            datesparameters()
            reader = cmd.ExecuteReader
            While reader.Read = True
                datagrideview1.Rows.Add(reader.Item(0) & " ", "Reg No.-" & reader.Item(1), "DISCHARGE_RECEIPT", reader.Item(2), reader.Item(3), 0, 0, 0, 0, 0, reader.Item(1), reader.Item(4), reader.Item(5), reader.Item(6))
                dischargerst = dischargerst + Val(reader.Item(3))
                txtdischargecash.Text = Val(txtdischargecash.Text) + Val(reader.Item(7))
                txtdischargeonline.Text = Val(txtdischargeonline.Text) + Val(reader.Item(8))
            End While
            reader.Close()
            txtopdbillcash.Text = 0
            txtopdbillonline.Text = 0
            cmd = New OleDbCommand("select opddate,entryno,patientname,totalpay,patientremarks,regno,username,entrytime,cashrec,onlinerec from opdbillshort where totalpay>0 and opddate" & dates, cnt)
            datesparameters()
            reader = cmd.ExecuteReader
            While reader.Read = True
                datagrideview1.Rows.Add(reader.Item(0) & " ", "E.No." & reader.Item(1), "OPD_RECEIPT", reader.Item(2), reader.Item(3), 0, reader.Item(4), 0, 0, 0, reader.Item(5), 0, reader.Item(6), reader.Item(7))
                opdbillrst = opdbillrst + Val(reader.Item(3))
                txtopdbillcash.Text = Val(txtopdbillcash.Text) + Val(reader.Item(8))
                txtopdbillonline.Text = Val(txtopdbillonline.Text) + Val(reader.Item(9))
            End While
            reader.Close()
            cmd = New OleDbCommand("select receivedate,idno,paitentname,paidamt,patientregno,selectdoctor,username,entrytime,tokenon,selectdoctor from sampleentry where paidamt>0 and receivedate" & dates, cnt)
            datesparameters()
            reader = cmd.ExecuteReader
            While reader.Read = True
                datagrideview1.Rows.Add(reader.Item(0) & " ", reader.Item(1), "SAMPLE_RECEIPT", reader.Item(2), reader.Item(3), 0, 0, 0, 0, 0, reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(9))
                samplerst = samplerst + Val(reader.Item(3))
            End While
            reader.Close()
            cmd = New OleDbCommand("select entrydate,entryno,accountname,expamount,remarks,chddno,username from voucherhospital where entrydate" & dates, cnt)
            datesparameters()
            reader = cmd.ExecuteReader
            While reader.Read = True
                datagrideview1.Rows.Add(reader.Item(0) & " ", reader.Item(1), "Voucher-", reader.Item(2), 0, reader.Item(3), reader.Item(4), reader.Item(5), 0, 0, 0, 0, reader.Item(6))
                voucherrst += reader.Item(3)
            End While
            reader.Close()
            datagrideview1.Rows.Add(".", ".", ".", "Total Amount :", opdrst + regrst + ipdrst + dischargerst + opdbillrst + samplerst, voucherrst)

            onlinepaymentwithdues()
            txtsamplecash.Text = samplecashrec
            txtopdamt.Text = regrst
            txtreceiptamt.Text = opdrst
            txtsampleamttotal.Text = Val(txtsamplecash.Text) + Val(txtonlinerecsample.Text)
            txtdischargeamt.Text = dischargerst
            txtopdbillamt.Text = opdbillrst
            txtipdamt.Text = ipdrst
            txtvoucheramt.Text = voucherrst
            txttotalamt.Text = Val(Convert.ToDouble(regrst + opdrst) + Val(txtsampleamttotal.Text) + Convert.ToDouble(dischargerst) + Convert.ToDouble(opdbillrst) + Convert.ToDouble(ipdrst)) - Convert.ToDouble(voucherrst)
            txtcashtotal.Text = Val(txtregcash.Text) + Val(txtadvreccash.Text) + Val(txtsamplecash.Text) + Val(txtdischargecash.Text) + Val(txtopdbillcash.Text) - Val(txtvoucash.Text)
            txtonlinetotal.Text = Val(txtopdregonline.Text) + Val(txtadvreconline.Text) + Val(txtonlinerecsample.Text) + Val(txtdischargeonline.Text) + Val(txtopdbillonline.Text) - Val(txtvouonline.Text)
            sampletestgroupreport()
            GroupBox1.Hide()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ' The from and to dates of the screen, as the two parameters of a " between ? and ?" range.
    Private Sub datesparameters()
        cmd.Parameters.AddWithValue("?", datetimepicker1start.Value.Date)
        cmd.Parameters.AddWithValue("?", DateTimePicker1end.Value.Date)
    End Sub
End Class
