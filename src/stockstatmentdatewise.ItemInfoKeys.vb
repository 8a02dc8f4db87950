' Shows details for the product in the current row of the item grid and opens related product
' forms from that grid. Each key release on the grid calls iteminfodetals, which runs three
' separate Try blocks against the connection cnt. Those blocks fill the label panel from
' productname and stockentry and reuse the form-level cmd and reader one after another. F2, F3 and
' F4 on the grid open owned forms, and F4 loads the product record and its stock batches into
' productnameentry for editing. Two checkbox handlers turn the date-range pickers and the group
' combo on and off.
Imports System
Imports System.Data.OleDb
Imports System.Data.OleDb.OleDbDataAdapter
Imports System.Data.OleDb.OleDbException
Imports System.Data.OleDb.OleDbParameterCollection
Imports System.Data.OleDb.OleDbConnection
Imports System.Data.OleDb.OleDbCommand
Imports System.Data.OleDb.OleDbCommandBuilder
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports Microsoft.Office.Interop

Partial Public Class stockstatmentdatewise
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each block resets its own labels to "-" before querying. If the product has no matching row,
    ''' Rows(0) throws, the Catch shows the message, and the labels still read "-" instead of the
    ''' previous product's values.
    ''' </summary>
    Public Sub iteminfodetals()
        ' With an empty grid, only the final Select call runs.
        If DataGridView1itemsale.Rows.Count > 0 Then
            Try
                lblhsncode.Text = "-"
                lblgstper.Text = "-"
                lblsalt.Text = "-"
                lblbarcode.Text = "-"
                lblperbox.Text = "-"
                lblconvpack.Text = "-"

                Dim datraset As DataSet
                datraset = New DataSet
                Dim sqlselect As String
                ' OleDb binds "?" markers by position, so the "@productname" name passed below is
                ' not used for matching. Only the order of added parameters counts.
                sqlselect = "select hsncode,saletax,compositionname,barcodeno,packqty,pack2 from productname where productname=?"
                Dim adp As OleDbDataAdapter = New OleDbDataAdapter(sqlselect, cnt)
                adp.SelectCommand.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1itemsale.CurrentRow.Cells(0).Value))
                Dim builder As OleDbCommandBuilder = New OleDbCommandBuilder(adp)
                adp.Fill(datraset, "productname")
                ' Columns are read by their position in the select list: 0 hsncode, 1 saletax, 2
                ' compositionname, 3 barcodeno, 4 packqty, 5 pack2.
                lblhsncode.Text = datraset.Tables(0).Rows(0)(0)
                lblgstper.Text = datraset.Tables(0).Rows(0)(1)
                lblsalt.Text = datraset.Tables(0).Rows(0)(2)
                lblbarcode.Text = datraset.Tables(0).Rows(0)(3)
                lblperbox.Text = datraset.Tables(0).Rows(0)(4)
                lblconvpack.Text = datraset.Tables(0).Rows(0)(5)

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try


            Try
                lblpurrate.Text = "-"
                lblsalerate.Text = "-"
                lblscheme.Text = "-"
                lblprofitper.Text = "-"
                ' The count query returns one row, so the loop body runs once. The price query
                ' below runs only when the product has at least one stockentry row; otherwise
                ' these labels stay "-".
                cmd = New OleDbCommand("select count(batchno) from stockentry where productname=?", cnt)
                cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1itemsale.CurrentRow.Cells(0).Value))
                reader = cmd.ExecuteReader
                While reader.Read()
                    If reader(0) > 0 Then
                        Dim datraset As DataSet
                        datraset = New DataSet
                        Dim sqlselect As String
                        sqlselect = "select purrate,salerate,scheme,disper from stockentry where productname=?"
                        Dim adp As OleDbDataAdapter = New OleDbDataAdapter(sqlselect, cnt)
                        adp.SelectCommand.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1itemsale.CurrentRow.Cells(0).Value))
                        Dim builder As OleDbCommandBuilder = New OleDbCommandBuilder(adp)
                        adp.Fill(datraset, "stockentry")
                        ' When a product has several batches, only the first returned row is
                        ' shown.
                        lblpurrate.Text = datraset.Tables(0).Rows(0)(0)
                        lblsalerate.Text = datraset.Tables(0).Rows(0)(1)
                        ' The profit percent is (sale - purchase) * 100 / purchase, rounded to 2
                        ' places. For purchase 80 and sale 100 it gives "25 (Profit Amt:.20)".
                        ' Because & binds looser than -, the difference is computed before it is
                        ' joined to the text.
                        lblprofitper.Text = Math.Round(Val(Val(lblsalerate.Text) - Val(lblpurrate.Text)) * 100 / Val(lblpurrate.Text), 2) & " (Profit Amt:." & Val(lblsalerate.Text) - Val(lblpurrate.Text) & ")"
                        ' The scheme text is followed by the disper column, for example "2+1
                        ' Dis%:5".
                        lblscheme.Text = datraset.Tables(0).Rows(0)(2) & " Dis%:" & datraset.Tables(0).Rows(0)(3)
                    End If
                End While
                reader.Close()
            Catch ex As Exception
                ' Closes the shared reader if the exception left it open, so the next block starts
                ' with it closed.
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
                MsgBox(ex.Message)
            End Try

            Try
                lblqtyloose.Text = "-"
                Dim str, str1 As String
                str = ""

                Dim i As Double

                ' The pack and loose breakdown is computed only when column 5 of the current row
                ' is not "0"; otherwise lblqtyloose stays "-".
                If DataGridView1itemsale.CurrentRow.Cells(5).Value <> "0" Then

                    ' Column 0 is the constant 1 for each matching product row, and column 1 is
                    ' pack2, the units per pack.
                    cmd = New OleDbCommand("select 1,pr.pack2 from productname pr where pr.productname=?", cnt)
                    cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1itemsale.CurrentRow.Cells(0).Value))
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If IsDBNull(reader(0)) Then
                            If DataGridView1itemsale.CurrentRow.Cells(1).Value = "" Then
                                DataGridView1itemsale.CurrentRow.Cells(0).Value = ""
                            Else
                                DataGridView1itemsale.CurrentRow.Cells(0).Value = 0

                            End If
                        ElseIf reader(0) = 0 Then
                            If DataGridView1itemsale.CurrentRow.Cells(1).Value = "" Then
                                DataGridView1itemsale.CurrentRow.Cells(0).Value = ""
                            Else
                                DataGridView1itemsale.CurrentRow.Cells(0).Value = 0

                            End If
                        Else
                            str1 = ""
                            Dim val1, val2 As Integer
                            val1 = 0
                            val2 = 0
                            ' Counts one unit at a time and rolls the loose count over into a
                            ' whole pack whenever it reaches pack2. For quantity 25 and pack2 10
                            ' this gives val1 = 2 and val2 = 5. If pack2 is null or 0, val2 never
                            ' matches, so everything stays loose (0 - 25).
                            For i = 0 To Val(DataGridView1itemsale.CurrentRow.Cells(5).Value) - 1 Step 1
                                val2 = val2 + 1
                                If Not IsDBNull(reader(1)) AndAlso val2 = reader(1) Then
                                    val1 = val1 + 1
                                    val2 = 0
                                End If
                            Next
                            ' Shown as "packs - loose", for example "2 - 5".
                            str1 = val1 & " - " & val2
                            lblqtyloose.Text = str1
                        End If

                    End While
                    reader.Close()
                End If

            Catch ex As Exception
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
                MsgBox(ex.Message)
            End Try

        End If
        ' Returns focus to the grid so the next key press still reaches its KeyDown and KeyUp
        ' handlers.
        DataGridView1itemsale.Select()
    End Sub

    ''' <summary>
    ''' AddOwnedForm keeps each opened form owned by this one, so it stays in front of it and is
    ''' minimized and closed with it. F2 opens producthistory for the current product, with its date
    ''' taken from accountwork's start picker.
    ''' </summary>
    Private Sub DataGridView1registrationrpt_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1itemsale.KeyDown
        If e.KeyCode = Keys.F2 Then
            Me.AddOwnedForm(producthistory)
            producthistory.Show()
            producthistory.txtname.Text = DataGridView1itemsale.CurrentRow.Cells(0).Value
            producthistory.DATETIMEPIKERreg.Text = accountwork.DateTimePicker1start.Text
        End If
        ' F3 opens productnameentry without loading any product.
        If e.KeyCode = Keys.F3 Then
            Me.AddOwnedForm(productnameentry)
            productnameentry.Show()

        End If
        ' F4 opens productnameentry for editing the current product. Buttons are shown or hidden,
        ' and the loose-pack field is enabled before the record is loaded.
        If e.KeyCode = Keys.F4 Then
            Me.AddOwnedForm(productnameentry)
            productnameentry.Show()
            Try
                productnameentry.Button1.Show()
                productnameentry.Button3.Show()
                productnameentry.Button7.Hide()
                productnameentry.lblconvtpackretail.Show()
                productnameentry.txtpack2loose.Show()
                productnameentry.txtpack2loose.Enabled = True
                Dim datraset As DataSet
                datraset = New DataSet
                Dim sqlselect As String
                ' select * is mapped by column ordinal, so indexes 0 to 18 below depend on the
                ' table's column order. Adding or reordering columns shifts every field.
                sqlselect = "select * from productname where productname=?"
                Dim adp As OleDbDataAdapter = New OleDbDataAdapter(sqlselect, cnt)
                adp.SelectCommand.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1itemsale.CurrentRow.Cells(0).Value))
                Dim builder As OleDbCommandBuilder = New OleDbCommandBuilder(adp)
                adp.Fill(datraset, "productname")
                productnameentry.txtserialno.Text = datraset.Tables(0).Rows(0)(0)
                productnameentry.cmbgroup.Text = datraset.Tables(0).Rows(0)(1)
                productnameentry.cmbproductname.Text = datraset.Tables(0).Rows(0)(2)
                productnameentry.txtproductnamedit.Text = datraset.Tables(0).Rows(0)(2)
                productnameentry.txtcompanyname.Text = datraset.Tables(0).Rows(0)(3)
                productnameentry.txtmfg.Text = datraset.Tables(0).Rows(0)(4)
                productnameentry.cmbunit.Text = datraset.Tables(0).Rows(0)(5)
                productnameentry.txtpack1.Text = datraset.Tables(0).Rows(0)(6)
                productnameentry.txtpack2loose.Text = datraset.Tables(0).Rows(0)(7)
                ' pack2 is copied into txtoldpack as well, keeping the value as it was before any
                ' edit.
                productnameentry.txtoldpack.Text = datraset.Tables(0).Rows(0)(7)
                productnameentry.txthsncode.Text = datraset.Tables(0).Rows(0)(8)
                productnameentry.cmbpurtax.Text = datraset.Tables(0).Rows(0)(9)
                productnameentry.cmbsaletax.Text = datraset.Tables(0).Rows(0)(10)
                productnameentry.cmbmedicine.Text = datraset.Tables(0).Rows(0)(11)
                productnameentry.cmbdays.Text = datraset.Tables(0).Rows(0)(12)
                productnameentry.cmbtime.Text = datraset.Tables(0).Rows(0)(13)
                productnameentry.cnbdose.Text = datraset.Tables(0).Rows(0)(14)
                productnameentry.txtbarcodeno.Text = datraset.Tables(0).Rows(0)(15)
                productnameentry.txtboxqty.Text = datraset.Tables(0).Rows(0)(16)
                productnameentry.txtcomposition.Text = datraset.Tables(0).Rows(0)(17)
                productnameentry.txtminqty.Text = datraset.Tables(0).Rows(0)(18)

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            Try

                productnameentry.CheckBox3.Checked = True
                productnameentry.CheckBox3.Enabled = True
                productnameentry.GroupBox4.Show()
                ' The opening grid is cleared first so that pressing F4 again does not append
                ' duplicate batch rows.
                productnameentry.DataGridView1opening.Rows.Clear()
                cmd = New OleDbCommand("select batchno,oppqty,opploose,mrprate,salerate,traderate,purrate,expirydate from stockentry where productname=?", cnt)
                ' The filter comes from txtproductnamedit, which the previous block set. If that
                ' block failed, the field keeps whatever it held before.
                cmd.Parameters.AddWithValue("@productname", productnameentry.txtproductnamedit.Text)
                reader = cmd.ExecuteReader
                While reader.Read()
                    productnameentry.DataGridView1opening.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7))

                End While
                reader.Close()


            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            ' This query is outside any Try, so a failure here propagates out of the KeyDown
            ' handler. If any stockentry row exists for the product, box quantity editing is
            ' disabled.
            cmd = New OleDbCommand("select productname from stockentry where productname=?", cnt)
            cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1itemsale.CurrentRow.Cells(0).Value))
            reader = cmd.ExecuteReader()
            While reader.Read
                productnameentry.txtboxqty.Enabled = False
            End While
            reader.Close()
            ' The label marks the entry form as being in update mode for this product.
            productnameentry.lblproductutentrytype.Text = "UPDATE.PRODUCT"
        End If
    End Sub

    ''' <summary>
    ''' Runs on every key release in the grid, including arrow-key moves, so the panel follows the
    ''' current row.
    ''' </summary>
    Private Sub DataGridView1registrationrpt_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1itemsale.KeyUp
        iteminfodetals()
    End Sub

    ''' <summary>
    ''' The from/to pickers are editable only while the date-range box is checked, and focus moves
    ''' to the from picker when it is turned on.
    ''' </summary>
    Private Sub chkdaterange_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkdaterange.CheckedChanged
        If chkdaterange.Checked = True Then
            DateTimePicker1from.Enabled = True
            DateTimePicker1to.Enabled = True
            DateTimePicker1from.Select()
        Else
            DateTimePicker1from.Enabled = False
            DateTimePicker1to.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The group combo is editable only while its checkbox is checked, and it takes focus when
    ''' enabled.
    ''' </summary>
    Private Sub chkgroupname_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkgroupname.CheckedChanged
        If chkgroupname.Checked = True Then
            cmbgroupname.Enabled = True
            cmbgroupname.Select()
        Else
            cmbgroupname.Enabled = False
        End If
    End Sub

End Class
