Imports System.Data.OleDb
Partial Public Class newjobentry

    ' A new job card: the next entry number and the lists of what earlier jobs were given.
    Private Sub newjobentry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            nextentry()
            lists()
            cmbformatname.SelectedIndex = 0
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Sub nextentry()
        cmd = New OleDbCommand("select max(entryno)+1 from jobentrynew", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            If IsDBNull(reader.Item(0)) = True Then
                txtentryno.Text = 1
            Else
                txtentryno.Text = reader.Item(0)
            End If
        End While
        reader.Close()
    End Sub

    ' Each list holds the distinct values that jobentrynew's column already has.
    Sub lists()
        For Each list In {New Object() {cmbbrand, "brandname"}, New Object() {txtcity, "cityname"}, New Object() {cmbvendername, "vendername"}, New Object() {cmbtechniciananme, "technicianname"}, New Object() {cmbserviceprovider, "serviceprovider"}, New Object() {cmbhddsdd, "hddsddtype"}}
            Dim box As ComboBox = list(0)
            box.Items.Clear()
            cmd = New OleDbCommand("select distinct " & list(1) & " from jobentrynew where " & list(1) & " is not null", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                box.Items.Add(reader(0))
            End While
            reader.Close()
        Next
    End Sub

    ' The job's values in the order of the columns that Save and Update name.
    Sub jobvalues()
        Dim values() As Object = {DateTimePicker1rec.Value.Date, txtaccountname.Text, txtmobileno.Text, txtaddress1.Text, txtcity.Text, txtstate.Text, RichTextBox1.Text, txtmodel.Text, cmbbrand.Text, txtcolor.Text, txtserialimeino.Text, txtmodelyear.Text, cmbwarranty.Text, cmbbatteryrec.Text, cmbchargerrec.Text, cmbtechniciananme.Text, cmbvendername.Text, cmbserviceprovider.Text, DateTimePicker2exp.Value.Date, Val(txtrecamt.Text), Val(txtserviceamt.Text), txtbatteryserial.Text, txtchargerserial.Text, txtramserial.Text, txthddssdserial.Text, RichTextBox2.Text, RichTextBox3.Text, cmbhddsdd.Text, txtentryno.Text}
        For Each value In values
            cmd.Parameters.AddWithValue("?", value)
        Next
    End Sub

    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        Try
            cmd = New OleDbCommand("insert into jobentrynew (entrydate,accountname,mobileno,address1,cityname,statename,problemremarks,modelname,brandname,colourname,serialnoimeino,modelyear,warrantytype,batterytype,chargertype,technicianname,vendername,serviceprovider,deliverydate,recamt,serviceamt,batteryno,chargerno,ramno,hddssdno,devicecondition,jobworkingremarks,hddsddtype,entryno,jobstatus) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,'NEW')", cnt)
            jobvalues()
            cmd.ExecuteNonQuery()
            If MsgBox("SAVE SUCCESS [ DO YOU WANT TO PRINT ]... ", MsgBoxStyle.Information + vbYesNo) = vbYes Then
                winprint()
            End If
            For Each box In {txtaccountname, txtmobileno, txtaddress1, txtmodel, txtcolor, txtserialimeino, txtmodelyear, txtbatteryserial, txtchargerserial, txtramserial, txthddssdserial, txtserviceamt, txtrecamt}
                box.Clear()
            Next
            RichTextBox1.Clear()
            RichTextBox2.Clear()
            RichTextBox3.Clear()
            nextentry()
            lists()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ' Update: the job of the entry number in txtentryno takes the values on the screen.
    Private Sub btnupdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnupdate.Click
        Try
            cmd = New OleDbCommand("update jobentrynew set entrydate=?,accountname=?,mobileno=?,address1=?,cityname=?,statename=?,problemremarks=?,modelname=?,brandname=?,colourname=?,serialnoimeino=?,modelyear=?,warrantytype=?,batterytype=?,chargertype=?,technicianname=?,vendername=?,serviceprovider=?,deliverydate=?,recamt=?,serviceamt=?,batteryno=?,chargerno=?,ramno=?,hddssdno=?,devicecondition=?,jobworkingremarks=?,hddsddtype=? where entryno=?", cnt)
            jobvalues()
            cmd.ExecuteNonQuery()
            If MsgBox("UPDATE SUCCESS [ DO YOU WANT TO PRINT ]... ", MsgBoxStyle.Information + vbYesNo) = vbYes Then
                winprint()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnback_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnback.Click
        Me.Close()
    End Sub

    ' The balance is the service amount less what was received.
    Private Sub txtamt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtserviceamt.TextChanged, txtrecamt.TextChanged
        txtbalanceamt.Text = Val(txtserviceamt.Text) - Val(txtrecamt.Text)
    End Sub
End Class
