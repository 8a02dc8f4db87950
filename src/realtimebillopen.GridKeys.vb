' Handles keys on the bill list grid and passes the chosen bill, found by its entry number in
' column 4, to other forms. Escape recolours rows, Enter calls openallbilldatagride and closes
' this form, Delete loads the bill into the saleentrywho form for deletion, and F4 fills
' billcancelsetup. The shared cmd, reader and cnt members are reused across queries, so each
' reader is closed before the next command runs on cnt, which must already be open for
' ExecuteReader.
Imports System.Data.OleDb
Partial Public Class realtimebillopen
    Inherits System.Windows.Forms.Form

    Private Sub DataGridView1registrationrpt_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyDown
        Dim i As Integer
        Dim cb As OleDbCommandBuilder
        Dim da As OleDbDataAdapter
        Dim ds As DataSet
        Dim str As String
        ' Rows with a selected cell in the first five columns get a white background, and all
        ' others get black text. Earlier colours are not reset, so a row keeps whatever the other
        ' branch set before.
        If e.KeyCode = Keys.Escape Then
            For i = 0 To DataGridView1registrationrpt.Rows.Count - 1
                If DataGridView1registrationrpt.Rows(i).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected = True Then
                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                Else
                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                End If
            Next
            DateTimePicker1start.Select()
        End If


        ' Because the form closes right after the call, any grid work for Enter has to happen
        ' inside openallbilldatagride.
        If e.KeyCode = Keys.Enter Then
            Call openallbilldatagride()
            Me.Close()
        End If

        If e.KeyCode = Keys.Delete Then
            ' A bill whose entry row has entrytype "Cancel" is refused before the confirmation
            ' prompt. The reader is closed on both exits so cnt is free for the next command.
            cmd = New OleDbCommand("select entrytype from saleentrywho where entryno=?", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView1registrationrpt.CurrentRow.Cells(4).Value)
            reader = cmd.ExecuteReader
            While reader.Read
                If reader(0) = "Cancel" Then
                    MsgBox("Sorry Bill Cancel So No Any Action ")
                    reader.Close()
                    Exit Sub
                End If
            End While
            reader.Close()
            If MsgBox("DO YOU WANT TO BIILL DELETE : " & DataGridView1registrationrpt.CurrentRow.Cells(4).Value & " ", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Try

                    ' The form is shown before its fields are filled, and owning it ties its
                    ' lifetime and minimising to this form.
                    Me.AddOwnedForm(saleentrywho)
                    saleentrywho.Show()
                    ds = New DataSet
                    ' Val turns the grid value into a number, so a non-numeric entry number
                    ' becomes 0. If no row comes back, Rows(0) throws, and the Catch shows the
                    ' message with saleentrywho already open.
                    str = "select * from saleentrywho where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & ""
                    da = New OleDbDataAdapter(str, cnt)
                    cb = New OleDbCommandBuilder(da)
                    da.Fill(ds, "saleentrywho")

                    ' Columns are copied by position, so the select * column order of saleentrywho
                    ' must match these indexes. Columns 1, 27, 28 and 30 are not copied, and the
                    ' invoice number comes from grid column 1 instead.
                    saleentrywho.txtentryno.Text = ds.Tables(0).Rows(0).Item(0)
                    saleentrywho.txtinvno.Text = DataGridView1registrationrpt.CurrentRow.Cells(1).Value
                    saleentrywho.txtseries.Text = ds.Tables(0).Rows(0).Item(2)
                    saleentrywho.DATETIMEPIKERreg.Text = ds.Tables(0).Rows(0).Item(3)
                    saleentrywho.txttime.Text = ds.Tables(0).Rows(0).Item(4)
                    saleentrywho.txtname.Text = ds.Tables(0).Rows(0).Item(5)
                    saleentrywho.txtaddress1.Text = ds.Tables(0).Rows(0).Item(6)
                    saleentrywho.txtaddress2.Text = ds.Tables(0).Rows(0).Item(7)
                    saleentrywho.txtmobno.Text = ds.Tables(0).Rows(0).Item(8)
                    saleentrywho.cmbrefby.Text = ds.Tables(0).Rows(0).Item(9)
                    saleentrywho.txtnotes.Text = ds.Tables(0).Rows(0).Item(10)
                    saleentrywho.txtamt.Text = ds.Tables(0).Rows(0).Item(11)
                    saleentrywho.txtdis.Text = ds.Tables(0).Rows(0).Item(12)
                    saleentrywho.txttax.Text = ds.Tables(0).Rows(0).Item(13)
                    saleentrywho.txtadj.Text = ds.Tables(0).Rows(0).Item(14)
                    saleentrywho.txtfrieghtamt.Text = ds.Tables(0).Rows(0).Item(15)
                    saleentrywho.txtcashdisper.Text = ds.Tables(0).Rows(0).Item(16)
                    saleentrywho.txtcashdisamt.Text = ds.Tables(0).Rows(0).Item(17)
                    saleentrywho.txtrounded.Text = ds.Tables(0).Rows(0).Item(18)
                    saleentrywho.txtnetamt.Text = ds.Tables(0).Rows(0).Item(19)
                    saleentrywho.txtreceiveamt.Text = ds.Tables(0).Rows(0).Item(20)
                    saleentrywho.cmbinvmode.Text = ds.Tables(0).Rows(0).Item(21)
                    saleentrywho.txttranportname.Text = ds.Tables(0).Rows(0).Item(22)
                    saleentrywho.txtvehicalno.Text = ds.Tables(0).Rows(0).Item(23)
                    saleentrywho.txtewaybillno.Text = ds.Tables(0).Rows(0).Item(24)
                    ' This overwrites the value set from column 9, so cmbrefby ends up showing
                    ' column 25.
                    saleentrywho.cmbrefby.Text = ds.Tables(0).Rows(0).Item(25)
                    saleentrywho.txtorderno.Text = ds.Tables(0).Rows(0).Item(26)
                    saleentrywho.txtchallanno.Text = ds.Tables(0).Rows(0).Item(29)
                    saleentrywho.txtroadpermitno.Text = ds.Tables(0).Rows(0).Item(31)
                    saleentrywho.txtdispatchdocno.Text = ds.Tables(0).Rows(0).Item(32)
                    saleentrywho.txtdispatchthrough.Text = ds.Tables(0).Rows(0).Item(33)
                    saleentrywho.txtdestination.Text = ds.Tables(0).Rows(0).Item(34)
                    saleentrywho.txttermofdelivery.Text = ds.Tables(0).Rows(0).Item(35)

                    ' Clearing first keeps lines from an earlier load out of the grid. Each reader
                    ' row becomes one grid row, with fields reordered by position to fit the
                    ' detail grid; for example, field 12 goes into the ninth cell.
                    saleentrywho.DataGridView1.Rows.Clear()
                    cmd = New OleDbCommand("select * from salewhosaledetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", cnt)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        saleentrywho.DataGridView1.Rows.Add(reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(12), reader(9), reader(14), reader(26), reader(10), reader(11), reader(13), reader(16), reader(15), reader(17), reader(18), reader(19), reader(20), reader(29), reader(30), reader(0), reader(25), reader(27), reader(28), reader(31), reader(24))
                    End While
                    reader.Close()
                    ' Hiding Button1 and Button2 and showing btndel puts the form in delete mode,
                    ' while Label17 reads Update.
                    saleentrywho.Button1.Hide()
                    saleentrywho.Label17.Text = "Update"
                    saleentrywho.Button1.Hide()
                    saleentrywho.Button2.Hide()
                    saleentrywho.btndel.Show()

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
        End If

        ' F4 passes the current row's bill number, account name and amount from grid columns 4, 3
        ' and 2 to billcancelsetup, tagged as a SALE entry from the SALE-W bill list.
        If e.KeyCode = Keys.F4 Then
            Me.AddOwnedForm(billcancelsetup)
            billcancelsetup.Show()
            billcancelsetup.lblentrytype.Text = "SALE"
            billcancelsetup.lblbillno.Text = DataGridView1registrationrpt.CurrentRow.Cells(4).Value
            billcancelsetup.lblaccountname.Text = DataGridView1registrationrpt.CurrentRow.Cells(3).Value
            billcancelsetup.lblbillamt.Text = DataGridView1registrationrpt.CurrentRow.Cells(2).Value
            billcancelsetup.lblopenbilltype.Text = "SALE-W"
        End If
    End Sub

End Class
