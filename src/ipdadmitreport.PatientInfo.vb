' Fills the admission report's patient panel for the registration selected in
' DataGridView1registrationrpt. Every label is first reset to "-", then loaded from the
' registration row whose regid matches the fourth cell of the selected grid row. It then adds the
' dues column of all grid rows into lblduesfee and colours each row by whether it has dues. Last,
' it reads roombooking for the same registration number through the form's cmd, reader and cnt
' fields to set the admission date, bed and admitting user. Each database step has its own Try, so
' a failure in one still lets the later steps run.
Imports System.Data
Imports System.Data.OleDb
Imports System.Drawing.Printing

Partial Public Class ipdadmitreport
    Inherits System.Windows.Forms.Form

    Public Sub patientinfoshow()
        ' Resetting first means any label the query below does not reach shows "-" instead of the
        ' previous patient's value.
        lblpatient.Text = "-"
        lbladdress.Text = "-"
        lblmobile.Text = "-"
        lblrelativename.Text = "-"
        lblgender.Text = "-"
        lbldob.Text = "-"
        lblregno.Text = "-"
        lbladmittdate.Text = "-"
        lblbedallno.Text = "-"
        lbladmituser.Text = "-"
        lbllefteye.Text = "-"
        lblre.Text = "-"
        lblprbpm.Text = "-"
        spo2.Text = "-"
        lblpatientcatogary.Text = "-"
        lblheight.Text = "-"
        lblweight.Text = "-"
        meritalstatus.Text = "-"
        lblcity.Text = "-"
        lblstate.Text = "-"
        lblconltantby.Text = "-"
        Try
            Dim ds As New DataSet
            Dim str As String
            ' Labels are filled by column position, and the two literal 0 columns fill slots 7 and
            ' 8, so the admit date and bed show 0 until the roombooking query replaces them.
            str = "select namepatient,address1,mob1,nameofgroup,sex,dateofbirth,regid,0,0,righteye,lefteye,spo2,prbpm,height,weight,maritalstatus,city,state,consltant,typeofpatient from registration where regid=?"
            Dim da As New OleDbDataAdapter(str, cnt)
            ' With no selected row, CurrentRow is Nothing, so this line throws and the Catch shows
            ' the message.
            da.SelectCommand.Parameters.AddWithValue("?", DataGridView1registrationrpt.CurrentRow.Cells(3).Value)
            Dim cb As New OleDbCommandBuilder(da)
            da.Fill(ds, "registration")

            ' If no registration row matches, Rows(0) throws here and every label stays "-". A
            ' DBNull field also throws, so filling stops at that label.
            lblpatient.Text = ds.Tables(0).Rows(0).Item(0)
            lbladdress.Text = ds.Tables(0).Rows(0).Item(1)
            lblmobile.Text = ds.Tables(0).Rows(0).Item(2)
            lblrelativename.Text = ds.Tables(0).Rows(0).Item(3)
            lblgender.Text = ds.Tables(0).Rows(0).Item(4)
            lbldob.Text = ds.Tables(0).Rows(0).Item(5)
            lblregno.Text = ds.Tables(0).Rows(0).Item(6)
            lbladmittdate.Text = ds.Tables(0).Rows(0).Item(7)

            lblbedallno.Text = ds.Tables(0).Rows(0).Item(8)
            lblre.Text = ds.Tables(0).Rows(0).Item(9)
            lbllefteye.Text = ds.Tables(0).Rows(0).Item(10)
            spo2.Text = ds.Tables(0).Rows(0).Item(11)
            lblprbpm.Text = ds.Tables(0).Rows(0).Item(12)
            lblheight.Text = ds.Tables(0).Rows(0).Item(13)
            lblweight.Text = ds.Tables(0).Rows(0).Item(14)
            meritalstatus.Text = ds.Tables(0).Rows(0).Item(15)
            lblcity.Text = ds.Tables(0).Rows(0).Item(16)
            lblstate.Text = ds.Tables(0).Rows(0).Item(17)
            lblconltantby.Text = ds.Tables(0).Rows(0).Item(18)
            lblpatientcatogary.Text = ds.Tables(0).Rows(0).Item(19)


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Dim totalfees As Integer = 0
        lblduesfee.Text = totalfees

        For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1

            ' Val turns blank or non-numeric cells into 0, so only rows with positive dues turn
            ' red.
            If Val(DataGridView1registrationrpt.Rows(i).Cells(11).Value) > 0 Then
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Red
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
            Else
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
            End If

            ' The running total is kept in the label text itself; for example, dues of 200, 0 and
            ' 150 give 200, then 200, then 350.
            lblduesfee.Text = Val(lblduesfee.Text) + Val(DataGridView1registrationrpt.Rows(i).Cells(11).Value)
        Next

        Try
            ' ExecuteReader needs cnt to be open already, unlike Fill, which opens and closes the
            ' connection itself.
            cmd = New OleDbCommand("select dateadmitt,nameofroom,typeofroom,username,entrytime from roombooking where regnumber=?", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView1registrationrpt.CurrentRow.Cells(3).Value)
            reader = cmd.ExecuteReader()
            ' Each matching booking overwrites the labels, so the last row read is the one shown.
            ' With no booking, the earlier values remain.
            While reader.Read
                lbladmittdate.Text = reader(0) & "(" & reader(4) & ")"
                lblbedallno.Text = reader(2) & " / " & reader(1)
                lbladmituser.Text = reader(3)

            End While
            reader.Close()
        Catch ex As Exception
            ' Closing the shared reader on error lets a later command on the same connection open
            ' a new reader.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try


    End Sub

End Class
