' Shows one account's bill-wise dues for a date range and sends the result to printing or to
' Excel. Picking an account in txtname fills DataGridView1 with invoices from the two sale header
' tables, looks up each bill's adjustments and computes its balance. When the product-detail box
' is ticked, it also fills a second grid with line items from the matching detail tables. The
' print button copies the main grid and the total boxes into reporta and opens printshow. The
' export button writes the product-detail grid to a workbook on the desktop.
Imports System.Data.OleDb
Imports Excel = Microsoft.Office.Interop.Excel


Partial Public Class billwiseduesshort
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label6 As System.Windows.Forms.Label

    ''' <summary>
    ''' Every query here reuses the shared cmd and reader. Each reader is closed before the next
    ''' command runs, because the connection is used for the following query.
    ''' </summary>
    Private Sub txtname_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtname.SelectedIndexChanged

        If chkcproductdetails.Checked = True Then
            ' Each detail row shows the product as "name : qty+free", for example "SOAP : 10+2".
            ' The last cell tags the source table: "W" for the bill tables and "SALE-WEO" for the
            ' estimate tables.
            DataGridView1productdetails.Rows.Clear()
            DataGridView1productdetails.Show()
            '----------------------show product detail
            cmd = New OleDbCommand("select s.invdate,s.entryno,s.saleqty,s.salefree,s.purrate,s.disper1,s.productname,s.accountname from salewhosaledetail s,saleentrywho ss  where s.entryno=ss.entryno and s.accountname=? and s.invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
            ' The date bounds are put into the SQL as #MM-dd-yyyy# date literals. Only the account
            ' name is bound as a positional parameter.
            cmd.Parameters.AddWithValue("?", txtname.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read
                With DataGridView1productdetails
                    .Rows.Add(reader(0), reader(1), reader(6) & " : " & reader(2) & "+" & reader(3), reader(4), reader(5), reader(7), "W")
                End With
            Loop
            reader.Close()
            ' The estimate tables are read with the same column order, so the same Rows.Add layout
            ' applies.
            cmd = New OleDbCommand("select s.invdate,s.entryno,s.saleqty,s.salefree,s.purrate,s.disper1,s.productname,s.accountname from salewholsaleestmatedetail s,saleentrywhoest ss  where s.entryno=ss.entryno and s.accountname=? and s.invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read
                With DataGridView1productdetails
                    .Rows.Add(reader(0), reader(1), reader(6) & " : " & reader(2) & "+" & reader(3), reader(4), reader(5), reader(7), "SALE-WEO")
                End With
            Loop
            reader.Close()
            '-------------------------------------------------
        Else
            DataGridView1productdetails.Hide()
        End If

        ' Main grid layout: cell 2 is the balance, computed below. Cell 7 is the adjustment total,
        ' 0 until looked up. Cell 8 is "address1,address2", cell 9 the mobile number, cell 11 the
        ' account and cell 13 the entry type. Cells 10 and 12 are left blank.
        DataGridView1.Rows.Clear()
        cmd = New OleDbCommand("select invdate,invno,0,netamt,receiveamt,cashreceiveamt,otherreceiveamt,accountname,entrytype,address1,address2,mobileno from saleentrywho where accountname=? and invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
        cmd.Parameters.AddWithValue("?", txtname.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read
            With DataGridView1
                .Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), 0, reader(9) & "," & reader(10), reader(11), "", reader(7), "", reader(8))
            End With
        Loop
        reader.Close()
        cmd = New OleDbCommand("select invdate,invno,0,netamt,receiveamt,cashreceiveamt,otherreceiveamt,accountname,entrytype,address1,address2,mobileno from saleentrywhoest where accountname=?  and invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
        cmd.Parameters.AddWithValue("?", txtname.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read
            With DataGridView1
                .Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), 0, reader(9) & "," & reader(10), reader(11), "", reader(7), "", reader(8))
            End With
        Loop
        reader.Close()
        Dim i As Integer
        ' This second pass runs after both header tables are loaded, so bills from both sources
        ' get an adjustment lookup.
        For i = 0 To DataGridView1.Rows.Count - 1
            ' Adjustments are matched on both entry type and bill number. Prefixing "" turns an
            ' empty cell into an empty string instead of Nothing.
            cmd = New OleDbCommand("select sum(adjamt) from saleadjentry where entrytype=? and billno=?", cnt)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(13).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(1).Value)
            reader = cmd.ExecuteReader
            Do While reader.Read
                ' SUM gives null when no adjustment rows match, so 0 is stored instead.
                If IsDBNull(reader(0)) = True Then
                    DataGridView1.Rows(i).Cells(7).Value = 0
                Else
                    DataGridView1.Rows(i).Cells(7).Value = reader(0)
                End If
            Loop
            reader.Close()
            ' Balance = net amount minus (cash received + other received + adjustments). For
            ' example, 1000 - (300 + 100 + 50) gives 550. Cell 4 (receiveamt) is not part of the
            ' sum. Val treats blank cells as 0.
            DataGridView1.Rows(i).Cells(2).Value = Val(DataGridView1.Rows(i).Cells(3).Value) - Val(Val(DataGridView1.Rows(i).Cells(5).Value) + Val(DataGridView1.Rows(i).Cells(6).Value) + Val(DataGridView1.Rows(i).Cells(7).Value))
        Next
    End Sub


    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            ' reporta is emptied first, so afterwards it holds only this report's rows.
            cmd = New OleDbCommand("delete from reporta", cnt)
            cmd.ExecuteNonQuery()
            Dim i As Integer = 0
            For i = 0 To DataGridView1.Rows.Count - 1
                ' Each row repeats the company name and address, the date range and the three
                ' total boxes. The array order must match the column list in the insert, because
                ' the ? parameters are positional.
                Dim values() As Object = {accountwork.Labelcompany.Text, accountwork.Labeladdress1.Text, DateTimePicker1from.Text, DateTimePicker1to.Text, DataGridView1.Rows(i).Cells(0).Value, DataGridView1.Rows(i).Cells(1).Value, DataGridView1.Rows(i).Cells(3).Value, DataGridView1.Rows(i).Cells(4).Value, DataGridView1.Rows(i).Cells(2).Value, DataGridView1.Rows(i).Cells(12).Value, DataGridView1.Rows(i).Cells(14).Value, DataGridView1.Rows(i).Cells(11).Value, DataGridView1.Rows(i).Cells(8).Value, DataGridView1.Rows(i).Cells(9).Value, DataGridView1.Rows(i).Cells(10).Value, txtnetduesamt.Text, txttotalbillamt.Text, txtpaidamt.Text, DataGridView1.Rows(i).Cells(15).Value, DataGridView1.Rows(i).Cells(16).Value, DataGridView1.Rows(i).Cells(7).Value}
                cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r13,r14,r16,r9,r10,r11,r12,r17,r18,r19,r20,r21,r22) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                For Each v As Object In values
                    ' Every value is stored as text. An unset cell becomes an empty string.
                    cmd.Parameters.AddWithValue("?", "" & v)
                Next
                cmd.ExecuteNonQuery()
            Next

            ' printshow receives the report key in its label before it is shown.
            printshow.Label1printshow.Text = "groupoutstandingbillwise"
            Me.AddOwnedForm(printshow)
            printshow.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.AddOwnedForm(salewhosalepos)
        salewhosalepos.Show()
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' The entry type and title are set before Show, so the shared receipt form opens in
        ' receipt mode. Button6 does the same for vouchers.
        paymentreceipt.cmbentrytype.Text = "RECEIPT"
        paymentreceipt.Label6.Text = "Payment Receipt"
        Me.AddOwnedForm(paymentreceipt)
        paymentreceipt.Show()
    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        paymentreceipt.cmbentrytype.Text = "VOUCHER"
        paymentreceipt.Label6.Text = "Payment Voucher"
        Me.AddOwnedForm(paymentreceipt)
        paymentreceipt.Show()
    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Dim oExcel As Excel._Application = New Excel.ApplicationClass
        Dim oBook As Excel._Workbook = oExcel.Workbooks.Add
        Dim oSheet As Excel._Worksheet = Nothing
        Try
            oSheet = oBook.ActiveSheet
            oSheet.Name = "ExportedFromDatGrid"
            Dim Row As Integer = 1
            Dim Col As Integer = 1
            Dim hd As Integer = 0
            ' hd becomes 1 when any first-row cell is orange. Then only orange columns are
            ' exported; otherwise every column is.
            For c As Integer = 0 To DataGridView1productdetails.Columns.Count - 1
                ' The first row's colours decide which columns are exported for all rows. With an
                ' empty grid, Rows(0) throws, and the Catch shows the message.
                If DataGridView1productdetails.Rows(0).Cells(c).Style.BackColor = Color.Orange Then
                    hd = 1
                End If
            Next
            For c As Integer = 0 To DataGridView1productdetails.Columns.Count - 1
                If DataGridView1productdetails.Rows(0).Cells(c).Style.BackColor = Color.Orange Then
                    ' Row is still 1 throughout this loop, so each selected header goes into sheet
                    ' row 1.
                    If Row = 1 Then
                        oSheet.Cells(Row, Col) = DataGridView1productdetails.Columns(c).HeaderText
                    End If
                    Col = Col + 1
                End If
                If hd = 0 Then
                    If Row = 1 Then
                        oSheet.Cells(Row, Col) = DataGridView1productdetails.Columns(c).HeaderText
                    End If
                    Col = Col + 1
                End If
            Next
            Col = 1
            ' Data starts at sheet row 2, below the headers. Excel cells are 1-based.
            Row = Row + 1
            For r As Integer = 0 To DataGridView1productdetails.Rows.Count - 1
                For c As Integer = 0 To DataGridView1productdetails.Columns.Count - 1
                    If DataGridView1productdetails.Rows(0).Cells(c).Style.BackColor = Color.Orange Then
                        ' Cells that compare equal to Nothing are written as "0.00", so no
                        ' exported cell is left blank.
                        If DataGridView1productdetails.Rows(r).Cells(c).Value <> Nothing Then
                            oSheet.Cells(Row, Col) = DataGridView1productdetails.Rows(r).Cells(c).Value.ToString()
                            Col = Col + 1
                        Else
                            oSheet.Cells(Row, Col) = "0.00"
                            Col = Col + 1
                        End If

                    End If
                    If hd = 0 Then
                        If DataGridView1productdetails.Rows(r).Cells(c).Value <> Nothing Then
                            oSheet.Cells(Row, Col) = DataGridView1productdetails.Rows(r).Cells(c).Value.ToString()
                            Col = Col + 1
                        Else
                            oSheet.Cells(Row, Col) = "0.00"
                            Col = Col + 1
                        End If
                    End If
                Next
                ' Col goes back to 1 for each grid row, so every record starts in column A.
                Col = 1
                Row = Row + 1
            Next
            'EXPORT Excel ON DESKTOP automatically
            Dim strSavePath As String = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
            ' The same file name on the desktop is used on every export.
            oBook.SaveAs(strSavePath & "\BILL WISE OUTSTANDING REPORT.xlsx")
            MessageBox.Show("Export Successfull-> BILL WISE OUTSTANDING REPORT")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Quit runs in Finally, so the Excel instance is closed whether the save succeeds or
            ' fails.
            oExcel.Quit()
            oBook = Nothing
            oExcel = Nothing
        End Try
    End Sub

    Private Sub txtnetsaletotal_TextChanged(sender As Object, e As EventArgs) Handles txtnetduesamt.TextChanged

    End Sub

    Private Sub GroupBox1_Enter(sender As Object, e As EventArgs) Handles GroupBox1.Enter

    End Sub
End Class
