' Saves a vegetable sale bill when Button5 is clicked. It checks the party invoice number, account
' name and grid, then totals the grid amounts and the charges into the amount and net fields.
' After confirmation it writes one detail row per grid line and one header row inside a single
' transaction, reduces stock per product and batch, and offers to print. Finally the form is reset
' for the next bill. The shared cmd, reader and cnt objects are reused throughout, so each reader
' is closed before the next command runs on the connection.
Imports System.Data.OleDb
Partial Public Class salevegetable
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks run in a fixed order: party invoice number, account name, grid rows. The first
    ''' failure focuses its field and stops; nothing is saved.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' A date other than today only raises a warning; the save still goes ahead.
        If DATETIMEPIKERreg.Text <> Today.ToShortDateString Then
            MsgBox("<-- Please Check BIll Date -->")
        End If

        If Me.txtinvnoparty.Text = "" Then
            MsgBox("<--- Please Enter Inv No --->")
            txtinvnoparty.Select()

        Else
            chkroundedoff.Checked = False
            If txtname.Text = "" Then
                MsgBox("<--- Please Fill Account Name --- >")
                txtname.Select()
            Else
                If DataGridView1.Rows.Count = 0 Then
                    MsgBox("<--- Please Fill Product Name --- >")
                    txtproductname.Select()
                Else
                    Dim I As Integer
                    ' Both totals are zeroed before summing, so clicking again recomputes them
                    ' instead of adding on top of the old figures.
                    txtamt.Text = 0
                    txtnetamt.Text = 0
                    For I = 0 To DataGridView1.Rows.Count - 1

                        ' A literal "NaN" in cell 14 or 15 is replaced with "0", so the detail
                        ' insert stores a number for that cell.
                        If Me.DataGridView1.Rows(I).Cells(14).Value = "NaN" Then
                            Me.DataGridView1.Rows(I).Cells(14).Value = "0"

                        End If

                        If Me.DataGridView1.Rows(I).Cells(15).Value = "NaN" Then
                            Me.DataGridView1.Rows(I).Cells(15).Value = "0"

                        End If
                        ' Cell 10 is summed as the line amount. Rows of 120 and 80 give 200; Val
                        ' turns blank or non-numeric text into 0.
                        txtamt.Text = Val(txtamt.Text) + Val(DataGridView1.Rows(I).Cells(10).Value)


                    Next
                    ' Only transport, gaddi, labour and other charges go into the total; fare and
                    ' carrying are added to net separately.
                    txttotalcharge.Text = Val(txttransportcharge.Text) + Val(txtgaddicharge.Text) + Val(txtlabourcharge.Text) + Val(txtothercharge.Text)
                    ' Net starts at 0, so with goods 200, total charges 100, fare 40 and carrying
                    ' 10 it becomes 350.
                    txtnetamt.Text = Val(txtnetamt.Text) + Val(txtamt.Text) + Val(txttotalcharge.Text) + Val(txtfareamt.Text) + Val(txtcarringcharge.Text)
                    ' Set back to checked only after the net amount is known.
                    chkroundedoff.Checked = True
                    Try
                        ' Any error from these column drops is ignored, for example when the
                        ' column is already gone, so they are attempted on every save.
                        cmd = New OleDbCommand("alter table salegreenvegdetails drop column sno", cnt)
                        cmd.ExecuteNonQuery()
                    Catch ex As Exception

                    End Try
                    Try
                        cmd = New OleDbCommand("alter table salegreenveg drop column sno", cnt)

                        cmd.ExecuteNonQuery()
                    Catch ex As Exception

                    End Try
                    ' Answering No skips all database work, but the print offer and form reset
                    ' below still run.
                    If MsgBox("DO YOU WANT TO SAVE", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then

                        ' The next entry number is the highest stored entryno plus one.
                        cmd = New OleDbCommand("select max(entryno)+1 from salegreenveg", cnt)
                        reader = cmd.ExecuteReader
                        While reader.Read

                            ' max(entryno)+1 is NULL only when the table is empty.
                            If IsDBNull(reader.Item(0)) Then
                                txtinvnoauoto.Text = 1

                            Else
                                ' If the highest stored entryno is 41, the bill gets 42.
                                txtinvnoauoto.Text = (reader.Item(0))

                            End If

                        End While
                        reader.Close()

                        ' One transaction covers both the detail and header inserts, so a failure
                        ' in either rolls back both.
                        Dim tr As OleDbTransaction = cnt.BeginTransaction()
                        Try
                            Dim a As Integer
                            For a = 0 To DataGridView1.Rows.Count - 1
                                ' OleDb binds "?" by position, so the AddWithValue order must
                                ' match the table's column order. The 21 slots are cells 0–15,
                                ' entry number, date, account, user, then cell 16; the last three
                                ' columns are fixed texts.
                                cmd = New OleDbCommand("insert into salegreenvegdetails values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,'G.Exp','Labour','Discount A/c' )", cnt)
                                cmd.Transaction = tr
                                Dim c As Integer
                                For c = 0 To 15
                                    ' An empty cell (Nothing) is sent as an empty string instead.
                                    cmd.Parameters.AddWithValue("?", If(DataGridView1.Rows(a).Cells(c).Value, ""))
                                Next
                                cmd.Parameters.AddWithValue("?", txtinvnoauoto.Text)
                                cmd.Parameters.AddWithValue("?", DATETIMEPIKERreg.Text)
                                cmd.Parameters.AddWithValue("?", txtname.Text)
                                cmd.Parameters.AddWithValue("?", accountwork.lblusername.Text)
                                cmd.Parameters.AddWithValue("?", If(DataGridView1.Rows(a).Cells(16).Value, ""))

                                cmd.ExecuteNonQuery()
                            Next

                        Catch ex As Exception

                            ' A failure on any row undoes the rows already inserted. Exit Sub
                            ' leaves the form as it was, so the user can correct it and retry.
                            tr.Rollback()
                            MsgBox("<-- Please Check sale details Entery -->")
                            Exit Sub
                        End Try


                        Try
                            ' There are 25 positional parameters. 'SALE-VEG' is fixed between the
                            ' 23rd (carrying type) and the 24th (notes); the rounded amount is
                            ' last.
                            cmd = New OleDbCommand("insert into salegreenveg values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,'SALE-VEG',?,?)", cnt)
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
                            cmd.Parameters.AddWithValue("?", txtrounded.Text)

                            cmd.ExecuteNonQuery()


                        Catch ex As Exception
                            ' This rollback also removes the detail rows inserted above under the
                            ' same transaction.
                            tr.Rollback()
                            MsgBox("<-- Please Check sale Entery -->")
                            Exit Sub
                        End Try
                        ' Stock updates run after the commit, outside the transaction.
                        tr.Commit()
                        Dim j As Integer
                        ' Each grid row is matched to stock by product name (cell 0) and batch
                        ' number (cell 1).
                        For j = 0 To DataGridView1.Rows.Count - 1

                            cmd = New OleDbCommand("select * from stockentry where productname=? and batchno=?", cnt)
                            cmd.Parameters.AddWithValue("?", If(DataGridView1.Rows(j).Cells(0).Value, ""))
                            cmd.Parameters.AddWithValue("?", If(DataGridView1.Rows(j).Cells(1).Value, ""))

                            reader = cmd.ExecuteReader
                            ' If there is no matching stock row, nothing is updated for that line.
                            If reader.HasRows Then
                                reader.Close()

                                cmd = New OleDbCommand("update stockentry set totalstock=totalstock - ? where productname=? and batchno=?", cnt)
                                ' The cell 4 quantity is subtracted from totalstock; selling 5
                                ' from a stock of 100 leaves 95.
                                cmd.Parameters.AddWithValue("?", Val(DataGridView1.Rows(j).Cells(4).Value))
                                cmd.Parameters.AddWithValue("?", If(DataGridView1.Rows(j).Cells(0).Value, ""))
                                cmd.Parameters.AddWithValue("?", If(DataGridView1.Rows(j).Cells(1).Value, ""))
                                cmd.ExecuteNonQuery()

                            End If
                            reader.Close()

                        Next
                        '@ save in datebase
                    End If

                    ' The print prompt appears only when CheckBox3 is ticked.
                    If CheckBox3.Checked = True Then
                        If MsgBox("DO YOU WANT TO PRINT", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
                            billprintshow()

                        End If

                    End If


                    DataGridView2accountname.Hide()
                    DataGridView3productname.Hide()
                    DataGridView2.Hide()

                    ' Both numbers advance for the next bill. Party number "12" becomes 13; Val
                    ' reads non-numeric text as 0, giving 1.
                    txtinvnoparty.Text = Val(txtinvnoparty.Text) + 1
                    txtinvnoauoto.Text = Val(txtinvnoauoto.Text) + 1
                    ' "CASH-IN-HAND" is kept so consecutive cash bills need no name re-entry; any
                    ' other account is cleared.
                    If txtname.Text = "CASH-IN-HAND" Then
                    Else
                        txtname.Text = ""
                    End If

                    txtaddress1.Text = ""
                    txtvanno.Text = ""
                    txttransportname.Text = ""
                    txtmobno.Text = ""
                    ComboBox1.Text = "Credit"
                    cmbrefby.Text = "Select:"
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
                    txtrounded.Text = 0
                    txtnetamt.Text = 0
                    txtamt.Text = 0
                    txtname.Select()
                    chkroundedoff.Checked = False
                    ' The grid is emptied last, after the totals and fields it fed are reset.
                    DataGridView1.Rows.Clear()

                End If
            End If

        End If
    End Sub

End Class
