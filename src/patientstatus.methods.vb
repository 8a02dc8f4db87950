Imports System.Data.OleDb
Partial Public Class patientstatus

    ''' <summary>
    ''' Sample (lab) bills of the selected stay: amount and paid.
    ''' </summary>
    Sub sampleentrydetail()
        txtsampleamt.Text = 0
        txtsamplepayment.Text = 0
        Try
            cmd = New OleDbCommand("select sum(netamt),sum(paidamt) from sampleentry where patientregno=?", cnt)
            cmd.Parameters.AddWithValue("?", Val(DataGridView3.CurrentRow.Cells(1).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) = False Then txtsampleamt.Text = reader(0)
                If IsDBNull(reader(1)) = False Then txtsamplepayment.Text = reader(1)
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Medicine sale bills of the selected stay: amount and received.
    ''' </summary>
    Sub medicinebilling()
        txtmedicineamt.Text = 0
        txtmedicinepayment.Text = 0
        Try
            cmd = New OleDbCommand("select sum(netamt),sum(receiveamt) from saleentry where regbillno=?", cnt)
            cmd.Parameters.AddWithValue("?", Val(DataGridView3.CurrentRow.Cells(2).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) = False Then txtmedicineamt.Text = reader(0)
                If IsDBNull(reader(1)) = False Then txtmedicinepayment.Text = reader(1)
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' OPD bills of the selected stay: amount and paid.
    ''' </summary>
    Sub opdbilldetails()
        txtopdamt.Text = 0
        txtopdpayment.Text = 0
        Try
            cmd = New OleDbCommand("select sum(totalnetamt),sum(totalpay) from opdbillshort where regbillno=?", cnt)
            cmd.Parameters.AddWithValue("?", Val(DataGridView3.CurrentRow.Cells(2).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) = False Then txtopdamt.Text = reader(0)
                If IsDBNull(reader(1)) = False Then txtopdpayment.Text = reader(1)
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Lists the patient's advice (discharge) medicines in RichTextBox1, shown by CheckBox1.
    ''' </summary>
    Sub advicemedicineshow()
        RichTextBox1.Text = ""
        Try
            cmd = New OleDbCommand("select medicinename,days,meedicinetime,dose from dischargemedicine where regno=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbregno.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                RichTextBox1.Text = RichTextBox1.Text & reader(0) & "  " & reader(1) & "  " & reader(2) & "  " & reader(3) & vbNewLine
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
