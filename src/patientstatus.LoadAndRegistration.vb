' Fills the registration combo with the distinct reg ids registered in the date range chosen on
' homepage. Picking or typing a reg no lists its registration rows by bill number. Pressing Enter
' also selects the latest row, loads the bill sections, totals dues and receipts, and shows the
' patient's document image. Queries share the class-level cmd, reader and cnt, so each reader is
' closed before the next query runs.
Imports System.IO
Partial Public Class patientstatus
    Inherits System.Windows.Forms.Form

    Private Sub patientstatus_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        RichTextBox1.Hide()
        TextBox2.Text = homepage.Labelcompany.Text
        Label27.Hide()
        ' Dates go in as MM-dd-yyyy between # delimiters, and BETWEEN includes both ends of the
        ' range.
        cmd = New OleDb.OleDbCommand("select distinct regid from registration where regdate between #" & homepage.DateTimePicker3to.Value.ToString("MM-dd-yyyy") & "# and #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# order by regid asc", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read = True
            Me.cmbregno.Items.Add(reader.Item(0))
        Loop
        reader.Close()

    End Sub

    Private Sub cmbregno_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbregno.KeyDown

        If e.KeyCode = Keys.Enter Then
            ' A typed reg no lists its stays as a choice from the list does; the latest is the one shown.
            cmbregno_SelectedIndexChanged(sender, e)
            ' Rows arrive in ascending bill-number order, so the last row is the latest stay. The
            ' count check keeps an empty grid from throwing.
            If DataGridView3.Rows.Count > 0 Then DataGridView3.CurrentCell = DataGridView3.Rows(DataGridView3.Rows.Count - 1).Cells(0)
            Button5.Show()
            ipdbilldetails()
            sampleentrydetail()
            medicinebilling()
            opdbilldetails()


            ' Val turns blank or non-numeric boxes into 0. For example, charges of 500 and 200
            ' with 300 paid give dues of 400.
            txtdues.Text = (Val(txtamounttotal.Text) + Val(txtsampleamt.Text) + Val(txtopdamt.Text) + Val(txtmedicineamt.Text)) - (Val(txtipdpay.Text) + Val(txtsamplepayment.Text) + Val(txtopdpayment.Text) + Val(txtmedicinepayment.Text))
            txttotalreceiveamt.Text = Val(ipdamt + Val(txtadvancepayreceipt.Text)) + Val(Val(txtsamplepayment.Text) + Val(txtopdpayment.Text) + Val(txtmedicinepayment.Text))


            ' When no image is named after the reg no, nodoc.jpg is shown instead.
            If System.IO.File.Exists(Application.StartupPath + "\patientdoc\" & cmbregno.Text & ".jpg") = True Then
                PictureBox1.Load(Application.StartupPath + "\patientdoc\" & cmbregno.Text & ".jpg")
            Else
                PictureBox1.Load(Application.StartupPath + "\patientdoc\nodoc.jpg")
            End If
        End If

    End Sub

    Private Sub cmbregno_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbregno.SelectedIndexChanged

        DataGridView3.Rows.Clear()

        cmd = New OleDb.OleDbCommand("select regdate,regid,regbillno from registration where regid=? order by regbillno asc", cnt)
        ' OleDb binds ? placeholders by position, not by name.
        cmd.Parameters.AddWithValue("?", Me.cmbregno.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read
            With DataGridView3.Rows
                .Add(reader.Item(0), reader.Item(1), reader.Item(2))
            End With
        Loop
        reader.Close()

    End Sub


End Class
