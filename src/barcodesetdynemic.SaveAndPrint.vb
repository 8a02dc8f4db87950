' Looks up a product's stock details, prints Code 128 barcode labels two across per page, and
' saves the label layout under a format name. The product handlers bind matching productname rows
' to DataGridView1 and copy the first row's stockentry values into the text boxes. Button7 then
' builds the barcode image from the current row and calls PrintDocument1.Print once per pair of
' labels. PrintPage reads every position and on/off flag from the layout text boxes, which Button4
' writes to barcodesetting and barcodesettingupdown. The handlers share the form-level connection
' cnt, cmd, reader, totalqty, count and image.
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports System.Data
Imports System.Drawing.Font
Partial Public Class barcodesetdynemic
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Enter moves focus to the print quantity box so the count can be typed right after choosing a
    ''' product.
    ''' </summary>
    Private Sub cmbproductshow_KeyDown(sender As Object, e As KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            txtprintqty.Select()
        Else

        End If
    End Sub

    ''' <summary>
    ''' This is a prefix search: "%" is appended for LIKE. Size and MRP reset to 0 and the print
    ''' quantity to 1 before the lookup, so a product with no stock row does not keep the previous
    ''' product's size and MRP.
    ''' </summary>
    Private Sub cmbproductshow_SelectedIndexChanged(sender As Object, e As EventArgs)
        Try

            Button1.Show()
            Button7.Show()
            txtsize.Text = "0"
            txtmrp.Text = "0"
            txtprintqty.Text = 1
            txtcurrentqty.Text = 0

            ' The button column is added before binding, so it stays at index 0 and the table's
            ' columns follow from index 1. That is why Cells(1) holds the first productname column
            ' and Cells(0) is the "Print!" button.
            DataGridView1.Columns.Clear()
            Dim dts As New DataSet
            Dim btn As New DataGridViewButtonColumn
            btn.Name = ""
            DataGridView1.Columns.Add(btn)
            btn.DefaultCellStyle.NullValue = "Print!"

            Dim str As String = "SELECT * FROM productname where productname like ?"
            Dim dap As New OleDbDataAdapter(str, cnt)
            dap.SelectCommand.Parameters.AddWithValue("?", cmbproductshow.Text & "%")
            Dim cbld As New OleDbCommandBuilder(dap)
            dap.Fill(dts, "productname")
            DataGridView1.DataSource = dts.Tables(0)

            If DataGridView1.Rows.Count > 0 Then

                ' The first grid row's Cells(1) value is matched to stockentry.serialno. If
                ' several stock rows match, the loop leaves the last row's values in the boxes.
                ' The constant 0 column fills TextBox2.
                cmd = New OleDbCommand("select batchno,mrprate,totalstock,salerate,disper,0 from stockentry where serialno=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(0).Cells(1).Value)
                reader = cmd.ExecuteReader
                While reader.Read
                    txtsize.Text = reader(0)
                    txtmrp.Text = Math.Round(reader(1), 2)
                    txtcurrentqty.Text = reader(2)
                    txtsalerate.Text = Math.Round(reader(3), 2)
                    txtdisper.Text = reader(4)
                    TextBox2.Text = reader(5)
                End While
                reader.Close()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' An empty name or a single space is rejected.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If ComboBox1.Text = "" Or ComboBox1.Text = " " Then
            MsgBox("< Please Select Format Name Or Created >")
            ComboBox1.Select()
            Exit Sub
        Else
            ' Saving replaces the layout: both tables' rows for this format are deleted and then
            ' inserted again. The transaction makes the deletes and inserts commit together, or
            ' roll back so the old rows return on error.
            If MsgBox("DO YOU WANT TO SAVE : " & ComboBox1.Text & " ", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Dim tran As OleDbTransaction = Nothing
                Try
                    tran = cnt.BeginTransaction()

                    cmd = New OleDbCommand("delete * from barcodesetting where formatname=?", cnt, tran)
                    cmd.Parameters.AddWithValue("?", ComboBox1.Text)
                    cmd.ExecuteNonQuery()
                    cmd = New OleDbCommand("delete * from barcodesettingupdown where formatname=?", cnt, tran)
                    cmd.Parameters.AddWithValue("?", ComboBox1.Text)
                    cmd.ExecuteNonQuery()

                    ' OleDb binds "?" parameters by position, so this array must follow the
                    ' table's column order: 17 values, with the format name last.
                    cmd = New OleDbCommand("insert into barcodesetting values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt, tran)
                    For Each value As String In {txtcompanyleft.Text, txtproductleft.Text, txtmrpleft.Text, txtsizeleft.Text, txtbarcodeleft.Text, txtcomoany2nd.Text, txtproduct2nd.Text, txtmrp2nd.Text, txtsize2nd.Text, txtbarcode2nd.Text, txtcomapnyheaderrside.Text, txtproductheaderrside.Text, txtbarcodenoleft1stside.Text, txtbarcodeno2ndside.Text, txtsalerate1stside.Text, txtsalerate2ndside.Text, ComboBox1.Text}
                        cmd.Parameters.AddWithValue("?", value)
                    Next
                    cmd.ExecuteNonQuery()

                    ' The 22 values are bound in order, with the format name 15th. The on/off
                    ' boxes saved here are compared with 1 in PrintPage to decide which elements
                    ' print.
                    cmd = New OleDbCommand("insert into barcodesettingupdown values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt, tran)
                    For Each value As String In {txtcompanyup.Text, txtproductnameup.Text, txtmrpup.Text, txtsizeup.Text, txtbarcodeup.Text, txtbarcodeno.Text, txtsalerateup.Text, txtcompanyonoff.Text, txtproductonoff.Text, txtmrponoff.Text, txtsizeonoff.Text, txtbarcodepnoff.Text, txtbarcodenoonoff.Text, txtsalerateonoff.Text, ComboBox1.Text, txtcompanysize.Text, txtproductsize.Text, txtmrpsize.Text, txtsaleratesize.Text, txtmrpname.Text, txtsaleratename.Text, txtcompanyprintname.Text}
                        cmd.Parameters.AddWithValue("?", value)
                    Next
                    cmd.ExecuteNonQuery()
                    tran.Commit()

                    MsgBox("<----------------- SUCCESS BARCODE SETTING   ------------->")

                Catch ex As Exception
                    If tran IsNot Nothing Then tran.Rollback()
                    MsgBox(ex.Message)
                End Try

            End If
        End If

    End Sub

    ''' <summary>
    ''' Unlike the selection handler, this uses an exact name match, and it refreshes the stock
    ''' values before printing.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click

        If cmbproductshow.Text = "" Then
            MsgBox("<-- Please Select Product Name -->")
            cmbproductshow.Select()
            Exit Sub
        End If

        Try
            Button1.Show()
            Button7.Show()

            txtcurrentqty.Text = 0

            DataGridView1.Columns.Clear()
            Dim dts As New DataSet
            Dim btn As New DataGridViewButtonColumn
            btn.Name = ""
            DataGridView1.Columns.Add(btn)
            btn.DefaultCellStyle.NullValue = "Print!"

            Dim str As String = "SELECT * FROM productname where productname=?"
            Dim dap As New OleDbDataAdapter(str, cnt)
            dap.SelectCommand.Parameters.AddWithValue("?", cmbproductshow.Text)
            Dim cbld As New OleDbCommandBuilder(dap)
            dap.Fill(dts, "productname")
            DataGridView1.DataSource = dts.Tables(0)

            If DataGridView1.Rows.Count > 0 Then

                ' expirydate is read into a Date. A value that cannot convert throws, and the
                ' catch below closes the reader.
                cmd = New OleDbCommand("select batchno,mrprate,totalstock,salerate,disper,0,expirydate from stockentry where serialno=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(0).Cells(1).Value)
                reader = cmd.ExecuteReader
                While reader.Read
                    txtsize.Text = reader(0)
                    txtmrp.Text = Math.Round(reader(1), 2)
                    txtsalerate.Text = Math.Round(reader(3), 2)
                    Dim bestbefore2 As Date = reader(6)
                    txtcurrentqty.Text = reader(2)
                    txtdisper.Text = reader(4)
                    TextBox2.Text = reader(5)
                End While
                reader.Close()
            End If

        Catch ex As Exception
            ' Closing here keeps the shared reader from staying open for the next lookup on cnt.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try


        Try
            ' count starts at 0 for this print run; PrintPage adds 168 per page.
            count = 0
            ' With 3 or fewer characters only the warning runs, and totalqty
            ' keeps the 0 left by the last reset, so nothing prints.
            If DataGridView1.CurrentRow.Cells.Item(16).Value.ToString().Count <= 3 Then
                MsgBox("{ Be Care Full No Print Multi Page Becouse Barcode No  Count Above Digit 4 Please Check }")
            End If
            If DataGridView1.CurrentRow.Cells.Item(16).Value.ToString().Count > 3 Then
                lblsize.Text = Label29.Text & ":" & Math.Round(Val(txtsalerate.Text), 2)
                ' Each page carries two labels side by side, so an odd quantity is rounded up. For
                ' example, 5 becomes 6, and the loop below runs 1 To 3, giving 3 pages; 4 gives 2
                ' pages.
                totalqty = txtprintqty.Text
                If totalqty > 0 Then
                    Dim one As Integer = totalqty Mod 2
                    If one <> 0 Then
                        totalqty = totalqty + 1
                    End If
                End If

                lblbcode.Text = DataGridView1.CurrentRow.Cells.Item(16).Value.ToString()
                ' The barcode is rendered once and held in PictureBox1, and PrintPage draws it on
                ' every page.
                image = GenCode128.Code128Rendering.MakeBarcodeImage(lblbcode.Text, 1, True)
                PictureBox1.Image = image
            End If

            For i As Double = 1 To totalqty / 2
                ' Pages print only while cell 0 of the current row, the "Print!" button cell, is
                ' selected.
                If DataGridView1.CurrentRow.Cells.Item(0).Selected Then
                    PrintDocument1.Print()
                End If
            Next
            ' totalqty is cleared so a later run that skips the rounding block prints nothing.
            totalqty = 0

            ' The printed row is removed from the grid, so each product row is printed once.
            DataGridView1.Rows.Remove(DataGridView1.CurrentRow)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub


    ''' <summary>
    ''' Each page draws every enabled element twice. The first copy uses the left or 1st-side x
    ''' values and the second uses the 2nd-side x values, with the same "up" y values, giving two
    ''' labels in a row. An element is drawn only when its on/off box text equals 1.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        barcodenoimg = txtbarcodeup.Text

        If txtcompanyonoff.Text = 1 Then
            ' LSet pads or cuts the text to the width in the header-side box. With width 5,
            ' "ABCDEFG" prints as "ABCDE" and "AB" as "AB" plus three spaces.
            e.Graphics.DrawString(LSet(txtcompanyprintname.Text, txtcomapnyheaderrside.Text), fntcom, Brushes.Black, CSng(txtcompanyleft.Text), CSng(txtcompanyup.Text))
        End If
        If txtproductonoff.Text = 1 Then
            e.Graphics.DrawString(LSet(cmbproductshow.Text, txtproductheaderrside.Text), lblmrp.Font, Brushes.Black, CSng(txtproductleft.Text), CSng(txtproductnameup.Text))
        End If

        If txtmrponoff.Text = 1 Then
            e.Graphics.DrawString(txtmrpname.Text & txtmrp.Text, fntmrp, Brushes.Black, CSng(txtmrpleft.Text), CSng(txtmrpup.Text))
        End If
        If txtbarcodepnoff.Text = 1 Then

            ' Val turns non-numeric text into 0, so a blank left value puts the barcode at x 0.
            ' The image is drawn at PictureBox1's on-screen width and height.
            e.Graphics.DrawImage(PictureBox1.Image, Convert.ToInt16(Val(txtbarcodeleft.Text)), barcodenoimg, PictureBox1.Width, PictureBox1.Height)
        End If
        If txtbarcodenoonoff.Text = 1 Then
            e.Graphics.DrawString(lblbcode.Text, lblbcode.Font, Brushes.Black, CSng(txtbarcodenoleft1stside.Text), CSng(txtbarcodeno.Text))
        End If
        If txtsalerateonoff.Text = 1 Then
            e.Graphics.DrawString(txtsaleratename.Text & txtsalerate.Text, fntindianrup, Brushes.Black, CSng(txtsalerate1stside.Text), CSng(txtsalerateup.Text))
        End If
        If txtsizeonoff.Text = 1 Then
            e.Graphics.DrawString(Label5.Text & txtsize.Text, fntindianrup, Brushes.Black, CSng(txtsizeleft.Text), CSng(txtsizeup.Text))
        End If

        ' The second label repeats the first one's elements in the same order, changing only the x
        ' coordinates.
        If txtcompanyonoff.Text = 1 Then
            e.Graphics.DrawString(LSet(txtcompanyprintname.Text, txtcomapnyheaderrside.Text), fntcom, Brushes.Black, CSng(txtcomoany2nd.Text), CSng(txtcompanyup.Text))
        End If
        If txtproductonoff.Text = 1 Then
            e.Graphics.DrawString(LSet(cmbproductshow.Text, txtproductheaderrside.Text), lblmrp.Font, Brushes.Black, CSng(txtproduct2nd.Text), CSng(txtproductnameup.Text))
        End If
        If txtmrponoff.Text = 1 Then
            e.Graphics.DrawString(txtmrpname.Text & txtmrp.Text, fntmrp, Brushes.Black, CSng(txtmrp2nd.Text), CSng(txtmrpup.Text))
        End If
        If txtbarcodepnoff.Text = 1 Then

            e.Graphics.DrawImage(PictureBox1.Image, Convert.ToInt16(Val(txtbarcode2nd.Text)), barcodenoimg, PictureBox1.Width, PictureBox1.Height)
        End If
        If txtbarcodenoonoff.Text = 1 Then
            e.Graphics.DrawString(lblbcode.Text, lblbcode.Font, Brushes.Black, CSng(txtbarcodeno2ndside.Text), CSng(txtbarcodeno.Text))
        End If
        If txtsalerateonoff.Text = 1 Then
            e.Graphics.DrawString(txtsaleratename.Text & txtsalerate.Text, fntindianrup, Brushes.Black, CSng(txtsalerate2ndside.Text), CSng(txtsalerateup.Text))
        End If
        If txtsizeonoff.Text = 1 Then
            e.Graphics.DrawString(Label5.Text & txtsize.Text, fntindianrup, Brushes.Black, CSng(txtsize2nd.Text), CSng(txtsizeup.Text))
        End If
        ' count grows by 168 for each page printed since Button7 reset it.
        count += 168
    End Sub

End Class
