''' <summary>
''' Cancels or restores a sale, purchase, receipt or voucher entry, chosen by the text of
''' lblentrytype and keyed by lblbillno, neither of which is set in this class. Button4 zeroes the
''' entry's amounts and marks it cancelled, then closes the form. Button5 reverses the mark: for
''' sales and purchases it writes back the type held in lblopenbilltype, and for receipts and
''' vouchers it resets the type and loads the row into paymentreceipt. Every statement runs on the
''' shared cmd and cnt, and nothing here opens cnt, so ExecuteNonQuery needs it already open.
''' </summary>
Public Class billcancelsetup

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Cancels the entry after a Yes answer. Each branch tests its own fixed text, so at most one
    ''' branch runs.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If lblentrytype.Text = "SALE" Then
            If MsgBox("DO YOU WANT TO BILL CENCEL", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Try
                    ' Header row first, then detail rows. Both run without a transaction, so if
                    ' the detail update throws, the header already reads Cancel and the catch only
                    ' shows the message.
                    cmd = New OleDb.OleDbCommand("update saleentrywho set netamt='0',totaltax='0',totaldis='0',totalamt='0',entrytype='Cancel' where entryno=" & lblbillno.Text & "", cnt)
                    cmd.ExecuteNonQuery()

                    cmd = New OleDb.OleDbCommand("update salewhosaledetail set amount='0',totaldis='0',gstamt='0',netamt='0',onamt='0',cessamt='0' where entryno=" & lblbillno.Text & "", cnt)
                    cmd.ExecuteNonQuery()

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
        End If


        ' Purchases follow the sale steps exactly, on purchaseentry and purchaseentrydetail.
        If lblentrytype.Text = "PUR" Then
            If MsgBox("DO YOU WANT TO BILL CENCEL", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Try
                    cmd = New OleDb.OleDbCommand("update purchaseentry set netamt='0',totaltax='0',totaldis='0',totalamt='0',entrytype='Cancel' where entryno=" & lblbillno.Text & "", cnt)
                    cmd.ExecuteNonQuery()

                    cmd = New OleDb.OleDbCommand("update purchaseentrydetail set amount='0',totaldis='0',gstamt='0',netamt='0',onamt='0',cessamt='0' where entryno=" & lblbillno.Text & "", cnt)
                    cmd.ExecuteNonQuery()

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
        End If

        If lblentrytype.Text = "RECEIPT" Then
            If MsgBox("DO YOU WANT TO RECEIPT CENCEL", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Try
                    ' OleDb binds ? by position, so the name "@amt" is ignored. With remarks
                    ' "cash" and lblbillamt "500", remarks becomes "cash,Cancel Amt : 500", which
                    ' keeps the cancelled amount after incomeamt goes to zero.
                    cmd = New OleDb.OleDbCommand("update incomeexp set entrytype='Cancel(Rec)',remarks=remarks+',Cancel Amt : '+?,incomeamt='0' where billno=" & lblbillno.Text & "", cnt)
                    cmd.Parameters.AddWithValue("@amt", lblbillamt.Text)
                    cmd.ExecuteNonQuery()

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
        End If


        ' Same as the receipt branch, but it marks Cancel(Vou) and zeroes expamt instead of
        ' incomeamt.
        If lblentrytype.Text = "VOUCHER" Then
            If MsgBox("DO YOU WANT TO RECEIPT CENCEL", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Try
                    cmd = New OleDb.OleDbCommand("update incomeexp set entrytype='Cancel(Vou)',remarks=remarks+',Cancel Amt : '+?,expamt='0' where billno=" & lblbillno.Text & "", cnt)
                    cmd.Parameters.AddWithValue("@amt", lblbillamt.Text)
                    cmd.ExecuteNonQuery()

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
        End If

        ' Runs whether the user answered Yes or No and whether an update failed.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Undoes a cancel. Unlike Button4, it leaves the form open afterward.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If lblentrytype.Text = "SALE" Then
            If MsgBox("DO YOU WANT TO BILL CENCEL TO NON CANCEL", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Try
                    ' Only entrytype is restored, from lblopenbilltype. The amounts zeroed by
                    ' Button4 stay at zero.
                    cmd = New OleDb.OleDbCommand("update saleentrywho set entrytype=? where entryno=" & lblbillno.Text & "", cnt)
                    cmd.Parameters.AddWithValue("@entrytype", lblopenbilltype.Text)
                    cmd.ExecuteNonQuery()

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
        End If

        If lblentrytype.Text = "PUR" Then
            If MsgBox("DO YOU WANT TO BILL CENCEL TO NON CANCEL", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Try
                    cmd = New OleDb.OleDbCommand("update purchaseentry set entrytype=? where entryno=" & lblbillno.Text & "", cnt)
                    cmd.Parameters.AddWithValue("@entrytype", lblopenbilltype.Text)
                    cmd.ExecuteNonQuery()

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
        End If


        ' Matches the type text that Button4 writes, so here lblentrytype holds the stored
        ' cancelled type, not "RECEIPT".
        If lblentrytype.Text = "Cancel(Rec)" Then
            If MsgBox("DO YOU WANT TO RECEIPT CENCEL", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Try
                    ' incomeamt is written as '0' again, so the restored receipt still has no
                    ' amount until it is edited in paymentreceipt.
                    cmd = New OleDb.OleDbCommand("update incomeexp set entrytype='RECEIPT',incomeamt='0' where billno=" & lblbillno.Text & "", cnt)
                    cmd.ExecuteNonQuery()
                    ' Inner Try. If loading the form fails, the message shows but the update above
                    ' stays applied.
                    Try
                        ' Makes paymentreceipt owned by this form before it is shown.
                        AddOwnedForm(paymentreceipt)
                        paymentreceipt.Show()

                        ' Clears the amount boxes and remarks first, so values from an earlier use
                        ' of the form don't remain beside the loaded row.
                        paymentreceipt.txtcramt1.Text = 0
                        paymentreceipt.txtcramt2.Text = 0
                        paymentreceipt.txtdramt1.Text = 0
                        paymentreceipt.txtdramt2.Text = 0
                        paymentreceipt.txtcramt3.Text = 0
                        paymentreceipt.txtdramt3.Text = 0
                        paymentreceipt.TextBox3.Text = 0
                        paymentreceipt.TextBox4.Text = 0
                        paymentreceipt.TextBox1.Text = " "
                        paymentreceipt.txtremarks.Text = ""

                        ' Changes which buttons are visible on paymentreceipt. Label17 is set to
                        ' "UPDATE" below.
                        paymentreceipt.Button1.Hide()
                        paymentreceipt.Button2.Show()
                        paymentreceipt.Button3.Show()
                        paymentreceipt.GroupBox6.Show()

                        Dim ds As New DataSet
                        ' Val keeps only the leading number, so "12A" becomes 12 and "" becomes 0.
                        ' The update above used the raw text instead.
                        Dim sql As String = "select * from incomeexp where billno=" & Val(lblbillno.Text) & ""
                        Dim da As New OleDb.OleDbDataAdapter(sql, cnt)
                        Dim builder As New OleDb.OleDbCommandBuilder(da)
                        da.Fill(ds, "incomeexp")
                        ' Columns are read by position (0, 1, 3, 9, 10, 11), so this depends on
                        ' the column order of incomeexp. If no row matches, Rows(0) throws, the
                        ' inner catch shows the message, and the form stays open with zeroed
                        ' fields.
                        paymentreceipt.cmbentryno.Text = ds.Tables(0).Rows(0).Item(0)
                        paymentreceipt.DateTimePicker1depa.Text = ds.Tables(0).Rows(0).Item(1)
                        paymentreceipt.txtremarks.Text = ds.Tables(0).Rows(0).Item(3)

                        paymentreceipt.DateTimePicker1.Text = ds.Tables(0).Rows(0).Item(9)
                        paymentreceipt.cmbpersonname.Text = ds.Tables(0).Rows(0).Item(10)

                        paymentreceipt.Label17.Text = "UPDATE"
                        paymentreceipt.txtregbillno.Text = ds.Tables(0).Rows(0).Item(11)

                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
        End If


        ' Voucher mirror of the receipt restore: it resets entrytype to VOUCHER and expamt to '0'.
        If lblentrytype.Text = "Cancel(Vou)" Then
            If MsgBox("DO YOU WANT TO RECEIPT CENCEL", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Try
                    cmd = New OleDb.OleDbCommand("update incomeexp set entrytype='VOUCHER',expamt='0' where billno=" & lblbillno.Text & "", cnt)
                    cmd.ExecuteNonQuery()
                    Try
                        AddOwnedForm(paymentreceipt)
                        paymentreceipt.Show()

                        ' Same reset as the receipt branch, so both restores open paymentreceipt
                        ' in the same state.
                        paymentreceipt.txtcramt1.Text = 0
                        paymentreceipt.txtcramt2.Text = 0
                        paymentreceipt.txtdramt1.Text = 0
                        paymentreceipt.txtdramt2.Text = 0
                        paymentreceipt.txtcramt3.Text = 0
                        paymentreceipt.txtdramt3.Text = 0
                        paymentreceipt.TextBox3.Text = 0
                        paymentreceipt.TextBox4.Text = 0
                        paymentreceipt.TextBox1.Text = " "
                        paymentreceipt.txtremarks.Text = ""

                        paymentreceipt.Button1.Hide()
                        paymentreceipt.Button2.Show()
                        paymentreceipt.Button3.Show()
                        paymentreceipt.GroupBox6.Show()

                        Dim ds As New DataSet
                        ' Same Val conversion as the receipt branch. A bill number with trailing
                        ' text is matched by its leading digits only.
                        Dim sql As String = "select * from incomeexp where billno=" & Val(lblbillno.Text) & ""
                        Dim da As New OleDb.OleDbDataAdapter(sql, cnt)
                        Dim builder As New OleDb.OleDbCommandBuilder(da)
                        da.Fill(ds, "incomeexp")
                        ' Same positional column reads. A missing row throws here and is shown by
                        ' the inner catch.
                        paymentreceipt.cmbentryno.Text = ds.Tables(0).Rows(0).Item(0)
                        paymentreceipt.DateTimePicker1depa.Text = ds.Tables(0).Rows(0).Item(1)
                        paymentreceipt.txtremarks.Text = ds.Tables(0).Rows(0).Item(3)

                        paymentreceipt.DateTimePicker1.Text = ds.Tables(0).Rows(0).Item(9)
                        paymentreceipt.cmbpersonname.Text = ds.Tables(0).Rows(0).Item(10)

                        paymentreceipt.Label17.Text = "UPDATE"
                        paymentreceipt.txtregbillno.Text = ds.Tables(0).Rows(0).Item(11)

                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
        End If

    End Sub
End Class
