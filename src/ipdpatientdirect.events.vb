Imports System.Data.OleDb
Partial Public Class ipdpatientdirect

    ''' <summary>
    ''' The room lists, the banks and the next IPD number, as the room booking screen loads them.
    ''' </summary>
    Private Sub ipdpatientdirect_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            cmbroomtype.Items.Clear()
            cmd = New OleDbCommand("select distinct roomtype from roomname", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbroomtype.Items.Add(reader(0))
            End While
            reader.Close()
            Cmbroomname.Items.Clear()
            cmd = New OleDbCommand("select * from roomname", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                Cmbroomname.Items.Add(reader(1))
            End While
            reader.Close()
            cmd = New OleDbCommand("select accname from accountnameentry where accgroup='BANK'", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbbank.Items.Add(reader(0))
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ipdnext()
        TextBox2.Select()
    End Sub

    ' The next free IPD number: max(ipdno)+1 of roombooking, 1 on an empty table.
    Private Sub ipdnext()
        Try
            cmd = New OleDbCommand("select max(ipdno)+1 from roombooking", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) Then
                    cmbipdentrynumber.Text = 1
                Else
                    cmbipdentrynumber.Text = reader(0)
                End If
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Enter on the reg no lists the patient's visits (reg date, reg no, bill no) in DataGridView3,
    ''' as the registration screen's search does; a visit picked there is loaded.
    ''' </summary>
    Private Sub TextBox2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox2.KeyDown
        If e.KeyCode = Keys.Enter Then
            Try
                DataGridView3.Rows.Clear()
                cmd = New OleDbCommand("select regdate,regid,regbillno from registration where regid=? order by regbillno asc", cnt)
                cmd.Parameters.AddWithValue("?", Val(TextBox2.Text))
                reader = cmd.ExecuteReader
                While reader.Read
                    DataGridView3.Rows.Add(reader(0), reader(1), reader(2))
                End While
                reader.Close()
                DataGridView3.Select()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Takes the picked visit: its registration into the boxes Button2 saves from (the same
    ''' columns its update writes), and its room booking, if any, with its IPD number; a patient
    ''' not yet booked takes the next IPD number.
    ''' </summary>
    Private Sub DataGridView3_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellClick
        If DataGridView3.CurrentRow Is Nothing Then
            Exit Sub
        End If
        Try
            cmd = New OleDbCommand("select [group],regdate,regid,refby,typeofpatient,namepatient,selectgroup,nameofgroup,address1,city,state,mob1,mob2,age,sex,height,weight,paidfee,diagnosis,consltant,patienttype,patientno,spo2,prbpm,viewfee,titlename,countryname,manualregno,cashreceive,otherreceive,othertype,chddno,regbillno,agemonth,ageday,disamt,disper,address2,occupation,dateofbirth,remarks,barcodeno,maritalstatus,righteye,lefteye from registration where regid=? and regbillno=?", cnt)
            cmd.Parameters.AddWithValue("?", Val(DataGridView3.CurrentRow.Cells(1).Value))
            cmd.Parameters.AddWithValue("?", Val(DataGridView3.CurrentRow.Cells(2).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                cmbnewoldgroup.Text = reader(0) & ""
                DATETIMEPIKERreg.Value = reader(1)
                txtregno.Text = reader(2) & ""
                lblregno.Text = reader(2) & ""
                cmbrefby.Text = reader(3) & ""
                cmbcatogryofpatient.Text = reader(4) & ""
                txtname.Text = reader(5) & ""
                cmbselectrelation.Text = reader(6) & ""
                txtnameofrelation.Text = reader(7) & ""
                txtaddress1.Text = reader(8) & ""
                txtcity.Text = reader(9) & ""
                txtstate.Text = reader(10) & ""
                txtmob1.Text = reader(11) & ""
                txtmob2.Text = reader(12) & ""
                txtyear.Text = reader(13) & ""
                cmbgender.Text = reader(14) & ""
                txtheight.Text = reader(15) & ""
                txtweight.Text = reader(16) & ""
                txtpaidfee.Text = reader(17) & ""
                cmbdiagnosis.Text = reader(18) & ""
                cmbconsltantby.Text = reader(19) & ""
                cmbpatienttype.Text = reader(20) & ""
                txtno.Text = reader(21) & ""
                txtspo2.Text = reader(22) & ""
                txtprbpm.Text = reader(23) & ""
                txtviewfee.Text = reader(24) & ""
                cmbtitle.Text = reader(25) & ""
                cmbcountryname.Text = reader(26) & ""
                txtmanualregno.Text = reader(27) & ""
                txtcashpay.Text = reader(28) & ""
                txtotherpay.Text = reader(29) & ""
                cmbbank.Text = reader(30) & ""
                txtchddno.Text = reader(31) & ""
                txtbillno.Text = reader(32) & ""
                txtrebbillno.Text = reader(32) & ""
                txtmonth.Text = reader(33) & ""
                txtdays.Text = reader(34) & ""
                txtdiscountamt.Text = reader(35) & ""
                txtdisper.Text = reader(36) & ""
                txtaddress2.Text = reader(37) & ""
                cmboccupation.Text = reader(38) & ""
                If Not IsDBNull(reader(39)) Then datetimetxtdateofbirth.Value = reader(39)
                datetimetxtdateofbirth.Checked = Not IsDBNull(reader(39))
                txtremarks.Text = reader(40) & ""
                txtbarcode.Text = reader(41) & ""
                cmbmarotalstatus.Text = reader(42) & ""
                txtrighteye.Text = reader(43) & ""
                txtlefteye.Text = reader(44) & ""
            End While
            reader.Close()
            ipdnext()
            cmbroomtype.Text = ""
            Cmbroomname.Text = ""
            txtroomcharge.Text = 0
            ' The booking is read before the boxes are set: the room type's and the room's
            ' SelectedIndexChanged run their own reads on the shared reader.
            Dim ipdno$ = cmbipdentrynumber.Text, roomtype$ = "", roomname$ = "", roomcharge$ = 0
            cmd = New OleDbCommand("select ipdno,typeofroom,nameofroom,roomcharge from roombooking where regnumber=? and regbillno=?", cnt)
            cmd.Parameters.AddWithValue("?", Val(txtregno.Text))
            cmd.Parameters.AddWithValue("?", Val(txtbillno.Text))
            reader = cmd.ExecuteReader
            While reader.Read
                ipdno = reader(0)
                roomtype = reader(1) & ""
                roomname = reader(2) & ""
                roomcharge = reader(3) & ""
            End While
            reader.Close()
            cmbipdentrynumber.Text = ipdno
            cmbroomtype.Text = roomtype
            Cmbroomname.Text = roomname
            txtroomcharge.Text = roomcharge
            cmbroomtype.Select()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmbroomtype_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbroomtype.SelectedIndexChanged
        Try
            Cmbroomname.Items.Clear()
            cmd = New OleDbCommand("select * from roomname where roomtype=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbroomtype.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                Cmbroomname.Items.Add(reader(1))
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The bed's charge, column 5 of roomname, as the room booking screen takes it.
    ''' </summary>
    Private Sub Cmbroomname_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmbroomname.SelectedIndexChanged
        Try
            txtroomcharge.Text = 0
            cmd = New OleDbCommand("select * from roomname where roomname=?", cnt)
            cmd.Parameters.AddWithValue("?", Cmbroomname.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                txtroomcharge.Text = reader(5)
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
