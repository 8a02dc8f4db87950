' Handles line entry for a sale bill: picking a product batch from a grid, pre-filling rate, MRP,
' GST and discount boxes from the database, rescaling a row's rate for a scheme, and removing a
' bill line while returning its quantity to stock. All database work shares connection.cmd,
' connection.reader and connection.cnt, so each reader has to be closed before the next command
' runs on that connection. Enter on the batch grid runs a product lookup and four discount queries
' in order, then copies batch values and moves focus to the sale rate. KeyUp on the same grid
' highlights the current row and lists purchase records for that batch. The class fields
' negativeon and salerateinclusive steer the stock check and the rate calculation, and groupname
' and companyname carry the product lookup into the later discount queries.
Imports System.Data
Imports System.Data.OleDb
Imports System.Data.Sql

Partial Public Class saleentrywhopos
    Inherits System.Windows.Forms.Form

    Friend WithEvents DATETIMEPIKERreg As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1itemsale As System.Windows.Forms.DataGridView
    Friend WithEvents txtproductname As System.Windows.Forms.TextBox
    Friend WithEvents txtbatchno As System.Windows.Forms.TextBox
    Friend WithEvents txtmrp As System.Windows.Forms.TextBox
    Friend WithEvents txtsalerate As System.Windows.Forms.TextBox
    Friend WithEvents txtdisper As System.Windows.Forms.TextBox
    Friend WithEvents txtdisamt As System.Windows.Forms.TextBox
    Friend WithEvents txtgstper As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtbatchstock As System.Windows.Forms.TextBox
    Friend WithEvents txtinvno As System.Windows.Forms.TextBox
    Friend WithEvents txtentryno As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1ALLNOBATCH As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView1previes As System.Windows.Forms.DataGridView

    ''' <summary>
    ''' When 0, Enter on the batch grid refuses any batch whose stock (column 9) is not above zero.
    ''' Any other value lets the batch through.
    ''' </summary>
    Dim negativeon As Decimal
    ''' <summary>
    ''' When 1, the sale rate is worked out by taking GST out of the batch's column 3 rate. Any
    ''' other value picks the rate column from the item grid's column 3 header.
    ''' </summary>
    Dim salerateinclusive As Decimal
    ''' <summary>
    ''' groupname and companyname are set only inside the product lookup loop. If that lookup finds
    ''' no row, they keep the previous product's values.
    ''' </summary>
    Dim groupname As String
    Dim companyname As String
    ''' <summary>
    ''' After a Yes answer, adds the current row's column 11 quantity back to totalstock for the
    ''' same product and batch. It then deletes the detail record that matches this entry number,
    ''' the product and the column 23 value. The quantity goes into the SQL through Val, so a blank
    ''' cell adds 0.
    ''' </summary>
    Private Sub Button17_Click(sender As Object, e As EventArgs)
        Dim result As Integer = MsgBox("DO YOU WANT TO BIILL DELETE : " & Me.txtentryno.Text & " ", MsgBoxStyle.YesNo + MsgBoxStyle.Information)
        If result = MsgBoxResult.Yes Then
            ' Closes the shared reader, because an OleDb connection cannot run a new command while
            ' a data reader is still open on it.
            connection.reader.Close()
            connection.cmd = New OleDbCommand("update stockentry set totalstock=totalstock +" & Val(Me.DataGridView1itemsale.CurrentRow.Cells(11).Value) & " where productname=? and batchno=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("@productname", DataGridView1itemsale.CurrentRow.Cells(0).Value)
            connection.cmd.Parameters.AddWithValue("@batchno", DataGridView1itemsale.CurrentRow.Cells(1).Value)
            Dim depositvalue As Integer = connection.cmd.ExecuteNonQuery
            connection.reader.Close()
            connection.cmd = New OleDbCommand("delete from salewhosaledetail where entryno=? and productname=? and ascno=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("@entryno", Me.txtentryno.Text)
            connection.cmd.Parameters.AddWithValue("@productname", DataGridView1itemsale.CurrentRow.Cells(0).Value)
            connection.cmd.Parameters.AddWithValue("@ascno", DataGridView1itemsale.CurrentRow.Cells(23).Value)
            Dim MEMBERNO3 As Integer = connection.cmd.ExecuteNonQuery
            ' The grid row is removed only after both commands have run without throwing, so a
            ' database error leaves the row on screen.
            Me.DataGridView1itemsale.Rows.Remove(Me.DataGridView1itemsale.CurrentRow)

        End If
    End Sub
    ''' <summary>
    ''' Escape goes back to the date picker. Enter first insists on an invoice number. If the party
    ''' name is empty, it opens the account list. Otherwise it moves focus to the name box.
    ''' </summary>
    Private Sub txtseries_KeyDown(sender As Object, e As KeyEventArgs) Handles txtseries.KeyDown
        If e.KeyCode = Keys.Escape Then
            DATETIMEPIKERreg.Select()
        End If
        If e.KeyCode = Keys.Enter Then
            If Me.txtinvno.Text = "" Then
                MsgBox("<--- Please Enter Inv No --->")
                txtinvno.Select()
            ElseIf Me.txtname.Text = "" Then
                ' The list is added as an owned form, so it stays above this form and closes with
                ' it. It gets the "SALEWHO" label and the accountnameentry table from ds, and sign
                ' is reset to 0.
                Dim sd As New inventoryaccountlist
                AddOwnedForm(sd)
                sd.Show()
                sd.Label2.Text = "SALEWHO"
                sd.DataGridView1.DataSource = ds.Tables("accountnameentry")
                sd.DataGridView1.Columns(0).Width = 500
                sign = 0
            Else
                txtname.Select()
            End If

        End If

    End Sub
    Private Sub txtseries_TextChanged(sender As Object, e As EventArgs) Handles txtseries.TextChanged

    End Sub
    Private Sub Button4_KeyDown(sender As Object, e As KeyEventArgs)

    End Sub
    Private Sub txtactualrate_KeyDown(sender As Object, e As KeyEventArgs)

    End Sub
    Private Sub txtactualrate_TextChanged(sender As Object, e As EventArgs)

    End Sub
    ''' <summary>
    ''' Rescales the current item row's rate (column 3) for a scheme in column 21. "10+2" is read as
    ''' 10 paid plus 2 free. Example: rate 120, scheme "10+2" gives schm 12 and actualgrireason 10,
    ''' then GRIAMOUNT 1200 and a new rate of 1200/12 = 100.
    ''' </summary>
    Sub purchasesschemedatagride()
        Try
            Dim decimalvalue As Integer
            Dim actualgrireason As Integer
            ' Loops over every salessetup row, so the last row's decimalvalue is used. With no
            ' rows it stays 0 and the rate is rounded to a whole number.
            connection.cmd = New OleDbCommand("select decimalvalue from salessetup", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                decimalvalue = connection.reader.Item(0)
            End While
            connection.reader.Close()
            Dim schm As Integer
            schm = 0
            SendKeys.Send("{tab}")
            ' A plain scheme such as "5" sets both counts to 5, so the rate comes back unchanged.
            ' A scheme of "0", blank, or "10+" with nothing after the plus leaves a 0/0 division.
            ' CDec rejects that result, and the Catch shows the message.
            If Me.DataGridView1itemsale.CurrentRow.Cells(21).Value.Contains("+") Then
                Dim sch() As String = Me.DataGridView1itemsale.CurrentRow.Cells(21).Value.Split("+")
                If sch(1) <> "" Then
                    schm = Val(sch(0)) + Val(sch(1))
                    actualgrireason = Val(sch(0))
                End If
            Else
                schm = Val(Me.DataGridView1itemsale.CurrentRow.Cells(21).Value)
                actualgrireason = schm
            End If
            Dim GRIAMOUNT As Decimal = CDec(Val(Me.DataGridView1itemsale.CurrentRow.Cells(3).Value) * Val(actualgrireason))
            Dim rate As Decimal = CDec(Val(GRIAMOUNT) / Val(schm))
            Me.DataGridView1itemsale.CurrentRow.Cells(3).Value = Math.Round(Val(rate), decimalvalue)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    Private Sub txtscheme_TextChanged(sender As Object, e As EventArgs)

    End Sub
    Private Sub DataGridView1ALLNOBATCH_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1ALLNOBATCH.CellContentClick

    End Sub
    ''' <summary>
    ''' F4 opens the batch update form and copies every batch row into its grid, putting 0 in the
    ''' first cell and copying columns 1 to 9. Escape hides the grid and returns to the product box.
    ''' Enter fills the discount, batch and rate boxes.
    ''' </summary>
    Private Sub DataGridView1ALLNOBATCH_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView1ALLNOBATCH.KeyDown
        If e.KeyCode = Keys.F4 Then
            AddOwnedForm(itembatchupdateinsale)
            itembatchupdateinsale.Show()
            itembatchupdateinsale.Button1.Show()
            itembatchupdateinsale.Button3.Hide()
            For i = 0 To DataGridView1ALLNOBATCH.Rows.Count - 1
                itembatchupdateinsale.DataGridView1ALLNOBATCH.Rows.Add(0, Me.DataGridView1ALLNOBATCH.Rows(i).Cells(1).Value, Me.DataGridView1ALLNOBATCH.Rows(i).Cells(2).Value, Me.DataGridView1ALLNOBATCH.Rows(i).Cells(3).Value, Me.DataGridView1ALLNOBATCH.Rows(i).Cells(4).Value, Me.DataGridView1ALLNOBATCH.Rows(i).Cells(5).Value, Me.DataGridView1ALLNOBATCH.Rows(i).Cells(6).Value, Me.DataGridView1ALLNOBATCH.Rows(i).Cells(7).Value, Me.DataGridView1ALLNOBATCH.Rows(i).Cells(8).Value, Me.DataGridView1ALLNOBATCH.Rows(i).Cells(9).Value)
            Next
            itembatchupdateinsale.lblitemname.Text = Me.txtproductname.Text
        End If
        If e.KeyCode = Keys.Escape Then
            txtproductname.Select()
            Me.DataGridView1ALLNOBATCH.Hide()
        ElseIf e.KeyCode = Keys.Enter Then

            Try
                connection.cmd = New OleDbCommand("select groupname,companyname from productname where productname=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("@productname", Me.txtproductname.Text)
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read
                    Me.groupname = connection.reader.Item(0)
                    Me.companyname = connection.reader.Item(1)
                End While
                connection.reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            ' Both discount boxes start at 0, so the additions below build a fresh total for this
            ' product.
            Me.txtdisper.Text = 0
            Me.txtdisamt.Text = 0
            Try
                ' These are product-level plans (productcode <> 0). Columns 4 and 5 give the valid
                ' date range, and columns 6 and 7 give the percent and amount. An in-range row
                ' overwrites the boxes, so the last matching row wins.
                connection.cmd = New OleDbCommand("select * from productdiscountplan where productname=? and productcode <> 0", connection.cnt)
                connection.cmd.Parameters.AddWithValue("@productname", Me.txtproductname.Text)
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read
                    Dim fromdate As Date = connection.reader.Item(4)
                    Dim todate As Date = connection.reader.Item(5)
                    ' The date check includes both ends, so a plan whose range starts or ends on
                    ' the bill date still applies.
                    If DATETIMEPIKERreg.Value.Date >= fromdate And DATETIMEPIKERreg.Value.Date <= todate Then
                        Me.txtdisper.Text = connection.reader.Item(6)
                        Me.txtdisamt.Text = connection.reader.Item(7)
                    End If
                End While
                connection.reader.Close()
            Catch ex As Exception
                ' Closes a reader left open by a failed read, so the later queries can still run
                ' on the shared connection.
                If connection.reader IsNot Nothing AndAlso Not connection.reader.IsClosed Then connection.reader.Close()
                MsgBox(ex.Message)
            End Try
            Try

                ' Party-level plans (partycode <> 0) are matched on product name only. Each
                ' in-range row is added on top of the product discount. Example: product 5% plus
                ' party 2% gives 7%.
                connection.cmd = New OleDbCommand("select * from productdiscountplan where productname=? and partycode <> 0", connection.cnt)
                connection.cmd.Parameters.AddWithValue("@productname", Me.txtproductname.Text)
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read
                    Dim fromdate As Date = connection.reader.Item(4)
                    Dim todate As Date = connection.reader.Item(5)
                    If DATETIMEPIKERreg.Value.Date >= fromdate And DATETIMEPIKERreg.Value.Date <= todate Then

                        Me.txtdisper.Text = Val(txtdisper.Text) + connection.reader.Item(6)
                        Me.txtdisamt.Text = Val(txtdisamt.Text) + connection.reader.Item(7)


                    End If
                End While
                connection.reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            Try

                ' Group plans use the groupname from the lookup above. Rows with an empty group
                ' are excluded, and each in-range row adds to the running totals.
                connection.cmd = New OleDbCommand("select * from productdiscountplan where groupname=? and groupname <> ''", connection.cnt)
                connection.cmd.Parameters.AddWithValue("@groupname", groupname)
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read
                    Dim fromdate As Date = connection.reader.Item(4)
                    Dim todate As Date = connection.reader.Item(5)
                    If DATETIMEPIKERreg.Value.Date >= fromdate And DATETIMEPIKERreg.Value.Date <= todate Then
                        Me.txtdisper.Text = Val(txtdisper.Text) + connection.reader.Item(6)
                        Me.txtdisamt.Text = Val(txtdisamt.Text) + connection.reader.Item(7)

                    End If
                End While
                connection.reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            Try

                ' Company plans match the column named comapny against the company from the
                ' lookup, and add to the totals in the same way.
                connection.cmd = New OleDbCommand("select * from productdiscountplan where comapny=? and comapny <> ''", connection.cnt)
                connection.cmd.Parameters.AddWithValue("@comapny", companyname)
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read
                    Dim fromdate As Date = connection.reader.Item(4)
                    Dim todate As Date = connection.reader.Item(5)
                    If DATETIMEPIKERreg.Value.Date >= fromdate And DATETIMEPIKERreg.Value.Date <= todate Then
                        Me.txtdisper.Text = Val(txtdisper.Text) + connection.reader.Item(6)
                        Me.txtdisamt.Text = Val(txtdisamt.Text) + connection.reader.Item(7)
                    End If
                End While
                connection.reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            ' The stock check runs after the discount boxes are filled. A refused batch therefore
            ' still leaves those discounts on screen, but no batch values are copied.
            If negativeon = 0 Then
                If Val(Me.DataGridView1ALLNOBATCH.CurrentRow.Cells(9).Value) > 0 Then
                Else

                    MsgBox("<-- Sorry Negative Stock -->")
                    Exit Sub
                End If
            End If
            ' Copies batch number, MRP, GST percent and stock from the selected batch row (columns
            ' 1, 2, 8 and 9).
            Me.txtbatchno.Text = Me.DataGridView1ALLNOBATCH.CurrentRow.Cells(1).Value
            Me.txtmrp.Text = Me.DataGridView1ALLNOBATCH.CurrentRow.Cells(2).Value
            Me.txtgstper.Text = Me.DataGridView1ALLNOBATCH.CurrentRow.Cells(8).Value
            Me.txtbatchstock.Text = Me.DataGridView1ALLNOBATCH.CurrentRow.Cells(9).Value

            If salerateinclusive = 1 Then
                ' Takes the GST share out of a GST-inclusive rate: rate − rate×gst/(100+gst),
                ' rounded to 2 places. Example: rate 118 with GST 18 gives 118 − 18 = 100.
                Me.txtsalerate.Text = Math.Round(Val(Me.DataGridView1ALLNOBATCH.CurrentRow.Cells(3).Value) - Val(Val(Me.DataGridView1ALLNOBATCH.CurrentRow.Cells(3).Value) * Val(Me.DataGridView1ALLNOBATCH.CurrentRow.Cells(8).Value) / Val(100 + Val(Me.DataGridView1ALLNOBATCH.CurrentRow.Cells(8).Value))), 2)

            Else

                ' The header text picks the source column: SALE uses column 3, MRP column 2, TRADE
                ' column 10 and PUR column 4. Any other header leaves the sale rate box as it was.
                If Me.DataGridView1itemsale.Columns(3).HeaderText = "SALE" Then
                    Me.txtsalerate.Text = Me.DataGridView1ALLNOBATCH.CurrentRow.Cells(3).Value
                End If
                If Me.DataGridView1itemsale.Columns(3).HeaderText = "MRP" Then

                    Me.txtsalerate.Text = Me.DataGridView1ALLNOBATCH.CurrentRow.Cells(2).Value
                End If
                If Me.DataGridView1itemsale.Columns(3).HeaderText = "TRADE" Then

                    Me.txtsalerate.Text = Me.DataGridView1ALLNOBATCH.CurrentRow.Cells(10).Value
                End If
                If Me.DataGridView1itemsale.Columns(3).HeaderText = "PUR" Then

                    Me.txtsalerate.Text = Me.DataGridView1ALLNOBATCH.CurrentRow.Cells(4).Value
                End If
            End If
            ' The batch box is disabled so the chosen batch cannot be edited by hand, then focus
            ' moves on to the rate.
            Me.txtbatchno.Enabled = False
            Me.DataGridView1ALLNOBATCH.Hide()
            txtsalerate.Select()


        Else

        End If
    End Sub
    Private Sub DataGridView1ALLNOBATCH_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DataGridView1ALLNOBATCH.KeyPress

    End Sub
    ''' <summary>
    ''' Runs on every key release, so moving with the arrow keys re-colours the rows and refreshes
    ''' the purchase preview. A row turns grey if any of its first six cells is selected.
    ''' </summary>
    Private Sub DataGridView1ALLNOBATCH_KeyUp(sender As Object, e As KeyEventArgs) Handles DataGridView1ALLNOBATCH.KeyUp
        For i = 0 To DataGridView1ALLNOBATCH.Rows.Count - 1
            If DataGridView1ALLNOBATCH.Rows(i).Cells(0).Selected Or DataGridView1ALLNOBATCH.Rows(i).Cells(1).Selected Or DataGridView1ALLNOBATCH.Rows(i).Cells(2).Selected Or DataGridView1ALLNOBATCH.Rows(i).Cells(3).Selected Or DataGridView1ALLNOBATCH.Rows(i).Cells(4).Selected Or DataGridView1ALLNOBATCH.Rows(i).Cells(5).Selected Then
                DataGridView1ALLNOBATCH.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1ALLNOBATCH.Rows(i).DefaultCellStyle.ForeColor = Color.White
            Else

                DataGridView1ALLNOBATCH.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1ALLNOBATCH.Rows(i).DefaultCellStyle.ForeColor = Color.Black

            End If
        Next
        Me.DataGridView1previes.Rows.Clear()
        Me.DataGridView1previes.Show()
        ' The row-count check keeps the queries from reading CurrentRow on an empty grid. Purchase
        ' rows from purchaseentrydetail are listed first, then those from purchaseentrydetailest,
        ' both filtered on product name and batch number.
        If DataGridView1ALLNOBATCH.Rows.Count > 0 Then
            connection.cmd = New OleDbCommand("select accountname,seriesname,invdate from purchaseentrydetail where productname=? and batchno=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("@productname", txtproductname.Text)
            connection.cmd.Parameters.AddWithValue("@batchno", DataGridView1ALLNOBATCH.CurrentRow.Cells(1).Value)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                Me.DataGridView1previes.Rows.Add(connection.reader.Item(0), connection.reader.Item(1), connection.reader.Item(2))
            End While
            connection.reader.Close()
            connection.cmd = New OleDbCommand("select accountname,seriesname,invdate,batchsymbol from purchaseentrydetailest where productname=? and batchno=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("@productname", txtproductname.Text)
            connection.cmd.Parameters.AddWithValue("@batchno", DataGridView1ALLNOBATCH.CurrentRow.Cells(1).Value)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                ' Only account name, series and invoice date go into the preview, so both tables
                ' fill the same three preview columns.
                Me.DataGridView1previes.Rows.Add(connection.reader.Item(0), connection.reader.Item(1), connection.reader.Item(2))
            End While
            connection.reader.Close()
        End If
    End Sub

End Class
