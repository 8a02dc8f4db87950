' Saves a green vegetable sale return entered on the form. A button click validates the header
' fields and the grid, then totals the grid amounts and charges into the form's amount boxes.
' After a Yes confirmation it writes one detail row per grid line and then a header row, both
' inside one transaction on the shared connection cnt. The shared cmd and reader objects are
' reused step by step, so each reader is closed before the next command runs. After the commit,
' stock totals are raised per line, a bill print may be offered, and the form is reset for the
' next entry with both invoice numbers advanced by one.
Imports System.data.oledb
Partial Public Class salegrennvegreturn
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validation runs in order: invoice number, then account name, then at least one grid row. The
    ''' first failure shows a message, moves focus and ends the click with nothing written.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' The date check only shows a message, and the click goes on to the other checks either
        ' way.
        If Not DATETIMEPIKERreg.Text = Today.ToShortDateString Then
            MsgBox("<-- Please Check BIll Date -->")
        End If
        If txtinvnoparty.Text = "" Then
            MsgBox("<--- Please Enter Inv No --->")
            txtinvnoparty.Select()
        Else
            ' CheckBox1 is cleared here and set True only once the name and grid checks also pass.
            CheckBox1.Checked = False

            If txtname.Text = "" Then
                MsgBox("<--- Please Fill Account Name --- >")
                txtname.Select()
            ElseIf DataGridView1.Rows.Count = 0 Then
                MsgBox("<--- Please Fill Product Name --- >")
                txtproductname.Select()
            Else
                CheckBox1.Checked = True
                ' Both totals start from 0 and are rebuilt from the whole grid, so pressing the
                ' button again does not add the lines twice.
                txtamt.Text = 0
                txtnetamt.Text = 0
                For I As Integer = 0 To DataGridView1.Rows.Count - 1
                    ' Cells 14 and 15 holding the text NaN are rewritten as 0 in the grid itself,
                    ' so both the totals and the values later sent to the detail insert read 0.
                    If DataGridView1.Rows(I).Cells(14).Value = "NaN" Then
                        DataGridView1.Rows(I).Cells(14).Value = "0"
                    End If
                    If DataGridView1.Rows(I).Cells(15).Value = "NaN" Then
                        DataGridView1.Rows(I).Cells(15).Value = "0"
                    End If

                    ' The gross amount is the sum of cell 10 and the net amount is the sum of cell
                    ' 15. Each goes through Val, so blank or non-numeric cells count as 0.
                    txtamt.Text = Val(txtamt.Text) + Val(DataGridView1.Rows(I).Cells(10).Value())
                    txtnetamt.Text = Val(txtnetamt.Text) + Val(DataGridView1.Rows(I).Cells(15).Value())
                Next
                txttotalcharge.Text = Val(txttransportcharge.Text) + Val(txtgaddicharge.Text) + Val(txtlabourcharge.Text) + Val(txtothercharge.Text)
                ' Fare and carrying charges are added to the net amount but kept out of the total
                ' charge. Example: line nets of 100 and 50 with transport 10 and gaddi 5 give a
                ' total charge of 15; with fare 20 and carrying 5 the net amount is 150 + 15 + 20
                ' + 5 = 190.
                txtnetamt.Text = Val(txtnetamt.Text) + Val(txttotalcharge.Text) + Val(txtfareamt.Text) + Val(txtcarringcharge.Text)
                Try
                    ' Any error from this statement is caught and ignored, so the save goes on
                    ' whether or not the column is still present.
                    cmd = New OleDbCommand("alter table salegreenvegdetailsreturn drop column sno", cnt)
                    cmd.ExecuteNonQuery()
                Catch ex As Exception
                End Try
                Dim result As Integer = MsgBox("DO YOU WANT TO SAVE", MsgBoxStyle.Information + MsgBoxStyle.YesNo)
                If result = MsgBoxResult.Yes Then
                    ' The next entry number is one above the highest saved one, so entries up to
                    ' 41 give 42. An empty table yields NULL, which becomes 1. The number is read
                    ' before the transaction begins.
                    cmd = New OleDbCommand("select max(entryno)+1 from salegreenvegreturn", cnt)
                    reader = cmd.ExecuteReader()
                    While reader.Read()
                        If IsDBNull(reader.Item(0)) Then
                            txtinvnoauoto.Text = 1
                        Else
                            txtinvnoauoto.Text = reader.Item(0)
                        End If
                    End While
                    reader.Close()
                    ' The detail rows and the header are written in one transaction, so a failed
                    ' insert leaves none of this return behind.
                    Dim tr As OleDbTransaction = cnt.BeginTransaction()
                    Try
                        For I As Integer = 0 To DataGridView1.Rows.Count - 1
                            ' OleDb binds ? markers by position, so the 21 parameters below must
                            ' stay in the table's column order. The last three columns are fixed
                            ' text.
                            cmd = New OleDbCommand("insert into salegreenvegdetailsreturn values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,'G.Exp','Labour','Discount A/c' )", cnt)
                            cmd.Transaction = tr
                            ' Cells 0 to 3 and 16 are joined with an empty string, so an empty
                            ' cell is sent as text rather than as Nothing. Cells 4 to 15 are
                            ' passed unchanged.
                            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(I).Cells(0).Value & "")
                            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(I).Cells(1).Value & "")
                            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(I).Cells(2).Value & "")
                            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(I).Cells(3).Value & "")
                            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(I).Cells(4).Value)
                            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(I).Cells(5).Value)
                            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(I).Cells(6).Value)
                            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(I).Cells(7).Value)
                            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(I).Cells(8).Value)
                            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(I).Cells(9).Value)
                            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(I).Cells(10).Value)
                            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(I).Cells(11).Value)
                            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(I).Cells(12).Value)
                            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(I).Cells(13).Value)
                            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(I).Cells(14).Value)
                            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(I).Cells(15).Value)
                            ' Every detail row carries the same entry number, date, account name
                            ' and user name as the header written next.
                            cmd.Parameters.AddWithValue("?", txtinvnoauoto.Text)
                            cmd.Parameters.AddWithValue("?", DATETIMEPIKERreg.Text)
                            cmd.Parameters.AddWithValue("?", txtname.Text)
                            cmd.Parameters.AddWithValue("?", accountwork.lblusername.Text)
                            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(I).Cells(16).Value & "")
                            cmd.ExecuteNonQuery()
                        Next
                    Catch ex As Exception
                        ' A failed detail row rolls back any rows already inserted and leaves the
                        ' form untouched for correction.
                        tr.Rollback()
                        MsgBox("<-- Please Check sale details Entery -->")
                        Exit Sub
                    End Try
                    Try
                        ' The header takes 24 parameters, with the fixed type text SALE-VEG placed
                        ' just before the notes value.
                        cmd = New OleDbCommand("insert into salegreenvegreturn values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,'SALE-VEG',?)", cnt)
                        cmd.Transaction = tr
                        cmd.Parameters.AddWithValue("?", txtinvnoauoto.Text)
                        cmd.Parameters.AddWithValue("?", DATETIMEPIKERreg.Text)
                        cmd.Parameters.AddWithValue("?", txtname.Text)
                        cmd.Parameters.AddWithValue("?", txtmobno.Text)
                        cmd.Parameters.AddWithValue("?", txtaddress1.Text)
                        cmd.Parameters.AddWithValue("?", txtinvnoparty.Text)
                        cmd.Parameters.AddWithValue("?", txtvanno.Text)
                        cmd.Parameters.AddWithValue("?", txttransportname.Text)
                        cmd.Parameters.AddWithValue("?", ComboBox1.Text)
                        cmd.Parameters.AddWithValue("?", cmbrefby.Text)
                        cmd.Parameters.AddWithValue("?", txtamt.Text)
                        cmd.Parameters.AddWithValue("?", txtdis.Text)
                        cmd.Parameters.AddWithValue("?", txttax.Text)
                        cmd.Parameters.AddWithValue("?", txtnetamt.Text)
                        cmd.Parameters.AddWithValue("?", accountwork.lblusername.Text)
                        cmd.Parameters.AddWithValue("?", txttransportcharge.Text)
                        cmd.Parameters.AddWithValue("?", txtcarringcharge.Text)
                        cmd.Parameters.AddWithValue("?", txtgaddicharge.Text)
                        cmd.Parameters.AddWithValue("?", txtlabourcharge.Text)
                        cmd.Parameters.AddWithValue("?", txtothercharge.Text)
                        cmd.Parameters.AddWithValue("?", txtfareamt.Text)
                        cmd.Parameters.AddWithValue("?", cmbfare.Text)
                        cmd.Parameters.AddWithValue("?", cmbcarring.Text)
                        cmd.Parameters.AddWithValue("?", txtnotes.Text)
                        cmd.ExecuteNonQuery()
                        ' The commit happens only here, after the header succeeds, so the details
                        ' and the header are saved together or not at all.
                        tr.Commit()
                    Catch ex As Exception
                        tr.Rollback()
                        MsgBox("<-- Please Check sale Entery -->")
                        Exit Sub
                    End Try
                    ' Stock updates run after the commit and outside the transaction, so a failure
                    ' here does not undo the saved return.
                    For I As Integer = 0 To DataGridView1.Rows.Count - 1
                        ' Stock is raised only for product and batch pairs already present in
                        ' stockentry. Rows without a match are passed over without a message.
                        cmd = New OleDbCommand("select * from stockentry where productname=? and batchno=?", cnt)
                        cmd.Parameters.AddWithValue("?", DataGridView1.Rows(I).Cells(0).Value & "")
                        cmd.Parameters.AddWithValue("?", DataGridView1.Rows(I).Cells(1).Value & "")
                        reader = cmd.ExecuteReader()
                        If reader.HasRows Then
                            reader.Close()
                            ' The quantity comes from cell 4 through Val, so a blank or
                            ' non-numeric cell adds 0.
                            cmd = New OleDbCommand("update stockentry set totalstock=totalstock +" & Val(DataGridView1.Rows(I).Cells(4).Value) & " where productname=? and batchno=?", cnt)
                            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(I).Cells(0).Value & "")
                            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(I).Cells(1).Value & "")
                            cmd.ExecuteNonQuery()
                        End If
                        reader.Close()
                    Next
                End If
                ' The print prompt is reached whether or not the save was confirmed.
                If CheckBox3.Checked = True Then
                    If MsgBox("DO YOU WANT TO PRINT", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        billprintshow()
                    End If
                End If
                ' A declined save leaves the entry and its numbers on the form.
                If result <> MsgBoxResult.Yes Then Exit Sub
                DataGridView2accountname.Hide()
                DataGridView3productname.Hide()

                ' Both numbers are advanced for the next entry. For example, a party invoice of
                ' 105 becomes 106, and text that Val cannot read as a number counts as 0 and
                ' becomes 1.
                txtinvnoparty.Text = Val(txtinvnoparty.Text) + 1
                txtinvnoauoto.Text = Val(txtinvnoauoto.Text) + 1
                txtname.Text = ""
                txtaddress1.Text = ""
                txtvanno.Text = ""
                txttransportname.Text = ""
                txtmobno.Text = ""
                Me.ComboBox1.Text = "Credit"
                Me.cmbrefby.Text = "Select:"
                txttransportcharge.Text = 0
                txtgaddicharge.Text = 0
                txtlabourcharge.Text = 0
                txtothercharge.Text = 0
                txttotalcharge.Text = 0
                txtcarringcharge.Text = 0
                txtnetamt.Text = 0
                txtamt.Text = 0
                txtfareamt.Text = 0
                txtnotes.Text = "0"
                txtname.Select()
                ' Clearing the grid comes last and empties the product lines. The next click needs
                ' at least one row there before it will save.
                DataGridView1.Rows.Clear()
            End If
        End If
    End Sub
End Class
