' Builds a minimum-stock report for products whose minimum quantity is above zero. It lists each
' product's minimum, its current stock, the shortfall and, optionally, a boxes-and-loose
' breakdown. Typing in lblsearch fills the grid from the productname table, either by name prefix
' or by exact company. Button1 then recomputes stock, shortfall, loose counts and row colours over
' whatever rows are loaded. Key events on the grid fill the detail labels for the current row.
' Button3 exports the grid to an Excel file, and Button2 copies it into the reporta table and
' opens the print form. All queries run through command, reader and connection objects held
' outside this form, so each reader is closed before the next command runs. Grid columns follow
' the search query: 0 name, 1 minqty, 2 stock, 3 shortfall, 4 unit, 5 company, 6 group, 7 pack2, 8
' loose display.
Imports System.Data.OleDb
Imports Microsoft.Office.Interop
Imports System.Drawing.Printing
Public Class stockreportminimamqty
    ''' <summary>
    ''' Flag tested in lblsearch_TextChanged to pick one of its two ITEM branches; that handler sets
    ''' it to 1 before testing it, so the branch that binds the results to the grid is the one that
    ''' runs.
    ''' </summary>
    Dim likeproduct As Decimal
    ''' <summary>
    ''' Column index of the grid's current cell, saved by lblsearch_TextChanged. A search reloads
    ''' the grid only while this is 0 or 1; it keeps its last value when the grid is empty and
    ''' starts at 0.
    ''' </summary>
    Dim curcell As Decimal
    ''' <summary>
    ''' These company details are filled by Button2_Click from companyinfo and copied into every
    ''' reporta row. They persist between clicks, so a click that finds no company row reuses the
    ''' previous values.
    ''' </summary>
    Dim add1 As String
    Dim add2 As String
    Dim email As String
    Dim website As String
    Dim regno As String
    Dim mobile1 As String
    ''' <summary>
    ''' Hides the result panels and the grid so that only the selection panel is visible.
    ''' </summary>
    Private Sub stockreportminimamqty_Load(sender As Object, e As EventArgs)
        GroupBox2.Hide()
        GroupBox3.Hide()
        DataGridView1ALLNOBATCH.Hide()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)
        GroupBox1.Hide()
        GroupBox2.Show()
        GroupBox3.Show()
        DataGridView1ALLNOBATCH.Show()
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Brings back the selection panel and puts focus in its first combo box.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        GroupBox1.Show()
        ComboBox1.Select()

    End Sub

    Private Sub Button9_Click_1(sender As Object, e As EventArgs) Handles Button9.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Opens in selection mode, with the result panels, grid and export, print and close buttons
    ''' hidden until Button1 shows them.
    ''' </summary>
    Private Sub stockreportminimamqty_Load_1(sender As Object, e As EventArgs) Handles MyBase.Load
        GroupBox3.Hide()
        GroupBox4.Hide()
        Button10.Hide()
        Button2.Hide()
        Button3.Hide()
        GroupBox2.Hide()
        ' TextBox1 shows the company name taken from the accountwork form's label.
        TextBox1.Text = accountwork.Labelcompany.Text
        DataGridView1ALLNOBATCH.Hide()
    End Sub

    ''' <summary>
    ''' Switches to result mode and recalculates every loaded row. The grid must already be filled
    ''' by a search, because every loop runs over its current rows and does nothing when it is
    ''' empty.
    ''' </summary>
    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        GroupBox1.Hide()
        GroupBox2.Show()
        GroupBox3.Hide()
        GroupBox4.Show()
        Button10.Show()
        Button2.Show()
        Button3.Show()
        ' ComboBox2 is the mode that lblsearch_TextChanged checks ("ITEM" or "COMPANY"), so later
        ' searches follow the choice made here.
        ComboBox2.Text = ComboBox1.Text
        ' With real-time stock on, the stock and minimum columns are refreshed from the database,
        ' overwriting whatever the search loaded into them.
        If (cmbrealtimestock.Text = "Y") Then

            '******20/11/2017*******
            For rtstocktotal As Integer = 0 To DataGridView1ALLNOBATCH.Rows.Count - 1
                ' Stock is the sum of totalstock over all stockentry rows for the product. A
                ' product with no entries gets a null sum, which is shown as 0.
                connection.cmd = New OleDbCommand("select sum(totalstock) from stockentry where productname=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1ALLNOBATCH.Rows(rtstocktotal).Cells(0).Value))
                connection.reader = connection.cmd.ExecuteReader()
                While connection.reader.Read = True
                    If IsDBNull(connection.reader(0)) Then
                        DataGridView1ALLNOBATCH.Rows(rtstocktotal).Cells(2).Value = 0
                    Else
                        DataGridView1ALLNOBATCH.Rows(rtstocktotal).Cells(2).Value = connection.reader(0)
                    End If

                End While
                ' The reader is closed before the next command runs on the same connection.
                connection.reader.Close()
                ' The minimum is read again so that column 1 matches the current productname row;
                ' a null minimum becomes 0.
                connection.cmd = New OleDbCommand("select minqty from productname where productname=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1ALLNOBATCH.Rows(rtstocktotal).Cells(0).Value))
                connection.reader = connection.cmd.ExecuteReader()
                While connection.reader.Read = True
                    If IsDBNull(connection.reader(0)) Then
                        DataGridView1ALLNOBATCH.Rows(rtstocktotal).Cells(1).Value = 0
                    Else
                        DataGridView1ALLNOBATCH.Rows(rtstocktotal).Cells(1).Value = connection.reader(0)
                    End If

                End While
                connection.reader.Close()
            Next
        End If
        ' Column 8 gets either a "boxes - loose" text from qtyloosestockcal or a plain copy of the
        ' stock in column 2.
        If cmbqtyloose.Text = "Y" Then
            qtyloosestockcal()
        Else
            For qty21 As Integer = 0 To DataGridView1ALLNOBATCH.Rows.Count - 1
                DataGridView1ALLNOBATCH.Rows(qty21).Cells(8).Value = DataGridView1ALLNOBATCH.Rows(qty21).Cells(2).Value
            Next
        End If

        ' Shortfall in column 3 is minimum minus stock when the minimum is larger, and 0
        ' otherwise. For example, minimum 10 and stock 4 give 6, while minimum 5 and stock 8 give
        ' 0.
        For sall As Integer = 0 To DataGridView1ALLNOBATCH.Rows.Count - 1
            If Val(DataGridView1ALLNOBATCH.Rows(sall).Cells(1).Value) > Val(DataGridView1ALLNOBATCH.Rows(sall).Cells(2).Value) Then
                DataGridView1ALLNOBATCH.Rows(sall).Cells(3).Value = Val(DataGridView1ALLNOBATCH.Rows(sall).Cells(1).Value) - Val(DataGridView1ALLNOBATCH.Rows(sall).Cells(2).Value)
            Else
                DataGridView1ALLNOBATCH.Rows(sall).Cells(3).Value = 0
            End If

        Next
        '====================================stock and colourmark mirror================
        If cmbcolourmark.Text = "Y" Then
            ' Colour marking reads minqty again for each row. Stock below the minimum gives red
            ' text and anything else gives black. Rows whose minqty is not above zero keep their
            ' previous colours.
            For prix As Integer = 0 To DataGridView1ALLNOBATCH.Rows.Count - 1
                connection.cmd = New OleDbCommand("select minqty from productname where productname=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1ALLNOBATCH.Rows(prix).Cells(0).Value))
                connection.reader = connection.cmd.ExecuteReader()
                While connection.reader.Read = True
                    If connection.reader(0) > 0 Then

                        If connection.reader(0) > Val(DataGridView1ALLNOBATCH.Rows(prix).Cells(2).Value) Then

                            DataGridView1ALLNOBATCH.Rows(prix).DefaultCellStyle.BackColor = Color.White
                            DataGridView1ALLNOBATCH.Rows(prix).DefaultCellStyle.ForeColor = Color.Red
                        Else

                            DataGridView1ALLNOBATCH.Rows(prix).DefaultCellStyle.BackColor = Color.White
                            DataGridView1ALLNOBATCH.Rows(prix).DefaultCellStyle.ForeColor = Color.Black
                        End If
                    End If
                End While
                connection.reader.Close()

            Next
        Else
            ' Without colour marking, every row is reset to black on white, which clears marks
            ' left by an earlier run.
            For prrix As Integer = 0 To DataGridView1ALLNOBATCH.Rows.Count - 1

                DataGridView1ALLNOBATCH.Rows(prrix).DefaultCellStyle.BackColor = Color.White
                DataGridView1ALLNOBATCH.Rows(prrix).DefaultCellStyle.ForeColor = Color.Black
            Next
        End If



        ' The grid is shown and focused so that keyboard handling (Shift, Escape, F3 and KeyUp
        ' details) works at once.
        DataGridView1ALLNOBATCH.Show()
        DataGridView1ALLNOBATCH.Select()
    End Sub

    ''' <summary>
    ''' Fills column 8 of each row with "boxes - loose" based on the stock in column 2 and the
    ''' product's pack2 size. Any error stops the remaining rows and shows a message.
    ''' </summary>
    Sub qtyloosestockcal()
        Try
            Dim qtyloosestocklclk As String
            qtyloosestocklclk = ""
            ' Each row runs its own query. A name with no productname row produces no reader rows
            ' and leaves column 8 unchanged.
            For stc As Integer = 0 To DataGridView1ALLNOBATCH.Rows.Count - 1
                '*****qty loose(stock=0-0)******

                cmd = New OleDbCommand("select 1,pr.pack2 from productname pr where pr.productname=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1ALLNOBATCH.Rows(stc).Cells(0).Value))
                ' Column 0 of the query is the constant 1, and column 1 is pack2, the number of
                ' units in a box.
                reader = cmd.ExecuteReader
                While reader.Read = True
                    If IsDBNull(reader(0)) = True Then
                        If DataGridView1ALLNOBATCH.Rows(stc).Cells(0).Value = "" Then
                            DataGridView1ALLNOBATCH.Rows(stc).Cells(0).Value = ""
                        Else

                            DataGridView1ALLNOBATCH.Rows(stc).Cells(0).Value = 0
                        End If

                    Else

                        If reader(0) = 0 Then

                            If DataGridView1ALLNOBATCH.Rows(stc).Cells(0).Value = "" Then

                                DataGridView1ALLNOBATCH.Rows(stc).Cells(0).Value = ""
                            Else
                                DataGridView1ALLNOBATCH.Rows(stc).Cells(0).Value = 0
                            End If


                        Else
                            ' Counts up through the stock one unit at a time, and each time the
                            ' count reaches pack2 a box is completed and the count restarts. For
                            ' example, stock 25 with pack2 10 gives "2 - 5", and stock 0 gives "0
                            ' - 0".
                            Dim balloose As String, lbox, ldisp As Integer
                            balloose = ""
                            lbox = 0
                            ldisp = 0
                            ' The loop runs once for each whole unit of stock; with a fractional
                            ' stock such as 24.5, the bound 23.5 gives 24 passes. Run time grows
                            ' with the stock size.
                            For lz As Double = 0 To Val(DataGridView1ALLNOBATCH.Rows(stc).Cells(2).Value) - 1

                                ldisp = ldisp + 1
                                ' A null pack2 never completes a box. A pack2 of 0 can never
                                ' match, because ldisp is at least 1 here. In both cases the
                                ' result is "0 - stock".
                                If Not IsDBNull(reader(1)) AndAlso ldisp = reader(1) Then
                                    lbox = lbox + 1
                                    ldisp = 0
                                End If
                            Next
                            balloose = lbox & " - " & ldisp
                            qtyloosestocklclk = balloose

                            DataGridView1ALLNOBATCH.Rows(stc).Cells(8).Value = qtyloosestocklclk
                        End If


                    End If
                End While
                ' Closed on every row because the same reader field is reused by the next row's
                ' query.
                reader.Close()

            Next
        Catch ex As Exception
            ' Closes a reader left open by the failure, so later commands on the shared connection
            ' can open a new one.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1ALLNOBATCH.CellContentClick

    End Sub

    ''' <summary>
    ''' Keyboard controls for the result grid: Shift shows the detail panel, Escape returns to the
    ''' selection panel, and F3 opens the product entry form.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles DataGridView1ALLNOBATCH.KeyDown
        If e.KeyCode = Keys.ShiftKey Then
            GroupBox3.Show()
            iteminfodetals()

        End If
        ' Escape restores the same layout the form has at load: the selection panel is visible,
        ' the result controls are hidden, and focus goes to Button1.
        If e.KeyCode = Keys.Escape Then
            GroupBox1.Show()
            GroupBox3.Hide()
            GroupBox4.Hide()
            Button10.Hide()
            Button2.Hide()
            Button3.Hide()
            DataGridView1ALLNOBATCH.Hide()
            Button1.Select()

        End If
        If e.KeyCode = Keys.F3 Then
            ' Adding productnameentry as an owned form keeps it above this form and closes it
            ' along with this form.
            Me.AddOwnedForm(productnameentry)
            productnameentry.Show()
        End If


    End Sub
    ''' <summary>
    ''' Fills the detail labels for the grid's current row in three separate try blocks (basic,
    ''' price, loose), so a failure in one section does not stop the others. Nothing happens when
    ''' the grid has no rows.
    ''' </summary>
    Sub iteminfodetals()
        '*****22/11/2017*** 
        If DataGridView1ALLNOBATCH.Rows.Count > 0 Then
            '*****basic info*********
            Try
                ' Labels are reset to "-" first, so a failed lookup shows dashes instead of the
                ' previous product's values.
                lblhsncode.Text = "-"
                lblgstper.Text = "-"
                lblsalt.Text = "-"

                lblbarcode.Text = "-"
                lblperbox.Text = "-"
                lblconvpack.Text = "-"

                Dim dt7 As New DataSet
                ' Only the first matching productname row is used. A missing product raises an
                ' index error, and a null field fails on assignment, leaving the later labels at
                ' "-". Both cases end in a message box.
                Dim st12 = "select hsncode,saletax,compositionname,barcodeno,packqty,pack2 from productname where productname=?"
                Dim da12 As New OleDbDataAdapter(st12, connection.cnt)
                da12.SelectCommand.Parameters.AddWithValue("?", Convert.ToString(DataGridView1ALLNOBATCH.CurrentRow.Cells(0).Value))
                Dim cb12 As New OleDbCommandBuilder(da12)
                da12.Fill(dt7, "productname")

                lblhsncode.Text = dt7.Tables(0).Rows(0).Item(0)
                lblgstper.Text = dt7.Tables(0).Rows(0).Item(1)
                lblsalt.Text = dt7.Tables(0).Rows(0).Item(2)

                lblbarcode.Text = dt7.Tables(0).Rows(0).Item(3)
                lblperbox.Text = dt7.Tables(0).Rows(0).Item(4)
                lblconvpack.Text = dt7.Tables(0).Rows(0).Item(5)
            Catch exp As Exception
                MsgBox(exp.Message)
            End Try

            '******************END BASIC INFO*******************

            '*****price info***
            Try
                lblpurrate.Text = "-"
                lblsalerate.Text = "-"
                lblscheme.Text = "-"
                lblprofitper.Text = "-"

                ' The price labels are filled only when the product has at least one stockentry
                ' row with a batch number. Otherwise they stay "-".
                cmd = New OleDbCommand("select count(batchno) from stockentry where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1ALLNOBATCH.CurrentRow.Cells(0).Value))
                reader = cmd.ExecuteReader
                While reader.Read = True
                    If reader(0) > 0 Then


                        Dim dt8 As New DataSet
                        Dim st13 = "select purrate,salerate,scheme,disper from stockentry where productname=?"
                        Dim da13 As New OleDbDataAdapter(st13, connection.cnt)
                        da13.SelectCommand.Parameters.AddWithValue("?", Convert.ToString(DataGridView1ALLNOBATCH.CurrentRow.Cells(0).Value))
                        Dim cb13 As New OleDbCommandBuilder(da13)
                        da13.Fill(dt8, "stockentry")
                        ' With several stock entries, the rates come from the first row in the
                        ' order the database returns them.
                        lblpurrate.Text = dt8.Tables(0).Rows(0).Item(0)
                        lblsalerate.Text = dt8.Tables(0).Rows(0).Item(1)
                        ' Profit percent is (sale - purchase) * 100 / purchase, rounded to 2
                        ' places. For example, purchase 80 and sale 100 give "25 (Profit
                        ' Amt:.20)". Val returns Double, so a purchase rate of 0 gives a
                        ' non-finite value, not an exception.
                        lblprofitper.Text = Math.Round(Val(Val(lblsalerate.Text) - Val(lblpurrate.Text)) * 100 / Val(lblpurrate.Text), 2) & " (Profit Amt:." & Val(lblsalerate.Text) - Val(lblpurrate.Text) & ")"
                        ' Shows the scheme text followed by the discount percent from the same
                        ' stock entry.
                        lblscheme.Text = dt8.Tables(0).Rows(0).Item(2) & " Dis%:" & dt8.Tables(0).Rows(0).Item(3)

                    End If
                End While
                reader.Close()

            Catch exp As Exception
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
                MsgBox(exp.Message)
            End Try
            '**************end price info***


            '****qty and loose**********

            Try
                ' Repeats the box and loose calculation from qtyloosestockcal for the current row
                ' only, writing into lblqtyloose instead of column 8.
                lblqtyloose.Text = "-"
                Dim qtyloosestock As String
                qtyloosestock = ""
                ' The calculation is skipped when column 5 of the current row holds "0", and
                ' lblqtyloose then stays "-".
                If DataGridView1ALLNOBATCH.CurrentRow.Cells(5).Value <> "0" Then

                    cmd = New OleDbCommand("select 1,pr.pack2 from productname pr where pr.productname=?", cnt)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1ALLNOBATCH.CurrentRow.Cells(0).Value))
                    reader = cmd.ExecuteReader
                    While reader.Read = True
                        If IsDBNull(reader(0)) = True Then
                            If DataGridView1ALLNOBATCH.CurrentRow.Cells(1).Value = "" Then
                                DataGridView1ALLNOBATCH.CurrentRow.Cells(0).Value = ""
                            Else

                                DataGridView1ALLNOBATCH.CurrentRow.Cells(0).Value = 0
                            End If

                        Else

                            If reader(0) = 0 Then

                                If DataGridView1ALLNOBATCH.CurrentRow.Cells(1).Value = "" Then

                                    DataGridView1ALLNOBATCH.CurrentRow.Cells(0).Value = ""
                                Else
                                    DataGridView1ALLNOBATCH.CurrentRow.Cells(0).Value = 0
                                End If
                            Else
                                Dim balloose As String, lbox, ldisp As Integer
                                balloose = ""
                                lbox = 0
                                ldisp = 0
                                ' The stock is again taken from column 2, so the result matches
                                ' column 8 after a qtyloosestockcal run on the same data.
                                For lz As Double = 0 To Val(DataGridView1ALLNOBATCH.CurrentRow.Cells(2).Value) - 1

                                    ldisp = ldisp + 1
                                    If Not IsDBNull(reader(1)) AndAlso ldisp = reader(1) Then
                                        lbox = lbox + 1
                                        ldisp = 0
                                    End If
                                Next
                                balloose = lbox & " - " & ldisp
                                qtyloosestock = balloose
                                lblqtyloose.Text = qtyloosestock
                            End If

                        End If
                    End While
                    reader.Close()

                End If

            Catch exp As Exception
                MsgBox(exp.Message)
            End Try
            '*****end qty and loose****

        End If
        ' Focus goes back to the grid so that arrow keys and KeyUp keep driving the detail panel.
        DataGridView1ALLNOBATCH.Select()
    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        GroupBox1.Hide()
    End Sub
    ''' <summary>
    ''' Every key release refreshes the details, so moving through rows with the arrow keys updates
    ''' the panel. Each refresh runs several queries.
    ''' </summary>
    Private Sub DataGridView1ALLNOBATCH_KeyUp(sender As Object, e As KeyEventArgs) Handles DataGridView1ALLNOBATCH.KeyUp
        iteminfodetals()
    End Sub
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Me.Close()
    End Sub
    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Reloads the grid as the search text changes. This happens only when suggest.sign is 0 and
    ''' the current column is 0 or 1; then real-time stock is applied to the new rows.
    ''' </summary>
    Private Sub lblsearch_TextChanged(sender As Object, e As EventArgs) Handles lblsearch.TextChanged

        '===============11/11/2017=================
        Try
            likeproduct = 1
            If suggest.sign = 0 Then
                If DataGridView1ALLNOBATCH.Rows.Count > 0 Then
                    ' The current column is captured before the grid is rebound, because rebinding
                    ' moves the current cell to the first row.
                    curcell = DataGridView1ALLNOBATCH.CurrentCell.ColumnIndex
                End If
                If curcell = 0 Or curcell = 1 Then
                    If ComboBox2.Text = "ITEM" Then
                        If likeproduct = 0 Then
                            Dim dt42 As New DataSet
                            ' Both ITEM queries match names that start with the typed text (a "%"
                            ' is appended to it) and list only products with minqty above zero.
                            ' The literal 0 fills the shortfall column until Button1 computes it.
                            Dim st42 = "SELECT productname,minqty,qty,0,unitname,companyname,groupname,pack2,Qty_Loose from productname p where p.productname like ? and minqty>0"
                            Dim da42 As New OleDbDataAdapter(st42, connection.cnt)
                            da42.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text & "%")
                            Dim cb42 As New OleDbCommandBuilder(da42)
                            da42.Fill(dt42, "stockminqty")
                            DataGridView1ALLNOBATCH.Columns(0).Width = 400
                            If DataGridView1ALLNOBATCH.Rows.Count > 0 Then
                                DataGridView1ALLNOBATCH.CurrentCell = (DataGridView1ALLNOBATCH.Rows(0).Cells(0))
                            End If

                        Else
                            Dim dt41 As New DataSet
                            Dim st41 = "SELECT productname,minqty,qty,0,unitname,companyname,groupname,pack2,Qty_Loose from productname p where p.productname like ? and minqty>0"
                            Dim da41 As New OleDbDataAdapter(st41, connection.cnt)
                            da41.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text & "%")
                            Dim cb41 As New OleDbCommandBuilder(da41)
                            da41.Fill(dt41, "stockminqty")
                            ' Rebinding replaces every row. The name column is widened and the
                            ' first cell is selected so the list starts at its top.
                            DataGridView1ALLNOBATCH.DataSource = dt41.Tables(0)
                            DataGridView1ALLNOBATCH.Columns(0).Width = 400
                            If DataGridView1ALLNOBATCH.Rows.Count > 0 Then
                                DataGridView1ALLNOBATCH.CurrentCell = (DataGridView1ALLNOBATCH.Rows(0).Cells(0))
                            End If

                        End If
                    End If

                    If ComboBox2.Text = "COMPANY" Then

                        Dim dt40 As New DataSet
                        ' COMPANY mode matches the company name exactly, with no wildcard, so
                        ' partial text returns no rows.
                        Dim st40 = "SELECT productname,minqty,qty,0,unitname,companyname,groupname,pack2,Qty_Loose from productname where companyname=? and minqty>0"
                        Dim da40 As New OleDbDataAdapter(st40, connection.cnt)
                        da40.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text)
                        Dim cb40 As New OleDbCommandBuilder(da40)
                        da40.Fill(dt40, "stockminqty")
                        DataGridView1ALLNOBATCH.DataSource = dt40.Tables(0)
                        DataGridView1ALLNOBATCH.Columns(0).Width = 400
                        If DataGridView1ALLNOBATCH.Rows.Count > 0 Then
                            DataGridView1ALLNOBATCH.CurrentCell = (DataGridView1ALLNOBATCH.Rows(0).Cells(0))
                        End If


                    End If
                End If


                ' Same stock refresh as in Button1_Click, but the minimum column keeps the value
                ' loaded by the search.
                If cmbrealtimestock.Text = "Y" Then

                    '******20/11/2017*******
                    For rtstocktotal As Integer = 0 To DataGridView1ALLNOBATCH.Rows.Count - 1
                        connection.cmd = New OleDbCommand("select sum(totalstock) from stockentry where productname=?", connection.cnt)
                        connection.cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1ALLNOBATCH.Rows(rtstocktotal).Cells(0).Value))
                        connection.reader = connection.cmd.ExecuteReader()
                        While connection.reader.Read = True
                            If IsDBNull(connection.reader(0)) Then
                                DataGridView1ALLNOBATCH.Rows(rtstocktotal).Cells(2).Value = 0
                            Else
                                DataGridView1ALLNOBATCH.Rows(rtstocktotal).Cells(2).Value = connection.reader(0)
                            End If

                        End While
                        connection.reader.Close()

                    Next
                End If
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Exports the grid to a new Excel workbook on the Desktop. Excel is quit in every case,
        ' including failure.
        Dim app As New Excel.Application()

        ' creating new WorkBook within Excel application  
        Dim workbook As Excel._Workbook = app.Workbooks.Add(Type.Missing)

        ' creating new Excelsheet in workbook  
        Dim worksheet As Excel._Worksheet = Nothing

        Try
            ' get the reference of first sheet. By default its name is Sheet1.  
            ' store its reference to worksheet  
            worksheet = workbook.ActiveSheet
            ' changing the name of active sheet  
            worksheet.Name = "ExportedFromDatGrid"
            ' storing header part in Excel  
            Dim i, j, k As Integer
            ' col and row are 1-based Excel positions. Headers go in row 1, and grid row i lands
            ' in Excel row i + 2.
            Dim col As Integer = 1
            Dim row As Integer = 1
            k = 0
            ' If any cell in the first grid row has an orange background, only orange columns are
            ' exported; otherwise every column is. An empty grid fails here on Rows(0) and ends in
            ' the error message.
            For i = 0 To DataGridView1ALLNOBATCH.Columns.Count - 1
                If DataGridView1ALLNOBATCH.Rows(0).Cells(i).Style.BackColor = Color.Orange Then
                    k = 1
                End If

            Next
            ' For example, with 9 columns and none orange, headers fill Excel columns 1 to 9. If
            ' only grid columns 1 and 3 are orange, their headers go to Excel columns 1 and 2.
            For i = 0 To DataGridView1ALLNOBATCH.Columns.Count - 1
                If DataGridView1ALLNOBATCH.Rows(0).Cells(i).Style.BackColor = Color.Orange Then
                    If row = 1 Then
                        worksheet.Cells(row, col) = DataGridView1ALLNOBATCH.Columns(i).HeaderText
                    End If
                    col = col + 1
                End If
                If k = 0 Then
                    If row = 1 Then
                        worksheet.Cells(row, col) = DataGridView1ALLNOBATCH.Columns(i).HeaderText
                    End If
                    col = col + 1
                End If


            Next
            col = 1
            row = row + 1
            ' storing Each row and column value to excel sheet  
            For i = 0 To DataGridView1ALLNOBATCH.Rows.Count - 1
                ' The orange test always uses the first grid row, so the same columns are chosen
                ' for every row.
                For j = 0 To DataGridView1ALLNOBATCH.Columns.Count - 1
                    If DataGridView1ALLNOBATCH.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                        If DataGridView1ALLNOBATCH.Rows(i).Cells(j).Value <> Nothing Then
                            worksheet.Cells(row, col) = DataGridView1ALLNOBATCH.Rows(i).Cells(j).Value.ToString()
                            col = col + 1
                        Else
                            ' Empty cells are written as "0.00" so each exported row keeps the
                            ' same number of cells.
                            worksheet.Cells(row, col) = "0.00"
                            col = col + 1
                        End If
                    End If
                    If k = 0 Then
                        If DataGridView1ALLNOBATCH.Rows(i).Cells(j).Value <> Nothing Then
                            worksheet.Cells(row, col) = DataGridView1ALLNOBATCH.Rows(i).Cells(j).Value.ToString()
                            col = col + 1
                        Else
                            worksheet.Cells(row, col) = "0.00"
                            col = col + 1
                        End If
                    End If

                Next
                col = 1
                row = row + 1
            Next


            ' save the application  
            workbook.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\MINIMAM_QTY_REPORT.xlsx", System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value, Excel.XlSaveAsAccessMode.xlNoChange, System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value)

            ' The file is MINIMAM_QTY_REPORT.xlsx on the current user's Desktop.
            MessageBox.Show("Export Successfull-> MINIMAM QTY REPORT")

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Setting the references to Nothing after Quit drops this method's hold on the Excel
            ' objects.
            app.Quit()
            worksheet = Nothing
            workbook = Nothing
            app = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Copies the grid into the reporta table together with company header details, then opens
    ''' printshow for output.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Every existing row in reporta is deleted, so the table holds only this report's rows.
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        ' The company is chosen by the login form's combo box text, and its fields are read by
        ' column position.
        cmd = New OleDbCommand("select * from companyinfo where companyname=?", cnt)
        cmd.Parameters.AddWithValue("?", login.ComboBox1.Text)
        reader = cmd.ExecuteReader()
        While reader.Read = True
            add1 = Convert.ToString(reader(1))
            add2 = Convert.ToString(reader(2))
            email = Convert.ToString(reader(7))
            website = Convert.ToString(reader(8))
            regno = Convert.ToString(reader(9))
            mobile1 = Convert.ToString(reader(10))


        End While
        reader.Close()
        ' One reporta row is written per grid row. r1 to r6 are the company name and contact
        ' details, and r7 to r11 are grid columns 0, 1, 2, 3 and 5.
        For gst As Integer = 0 To DataGridView1ALLNOBATCH.Rows.Count - 1

            cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11) values(?,?,?,?,?,?,?,?,?,?,? )", connection.cnt)
            cmd.Parameters.AddWithValue("?", homepage.Labelcompany.Text)
            ' If() turns a field that is still Nothing (no company row found on any click) into an
            ' empty string before it is sent.
            cmd.Parameters.AddWithValue("?", If(add1, ""))
            cmd.Parameters.AddWithValue("?", If(add2, ""))
            cmd.Parameters.AddWithValue("?", If(email, ""))
            cmd.Parameters.AddWithValue("?", If(website, ""))
            cmd.Parameters.AddWithValue("?", If(mobile1, ""))
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1ALLNOBATCH.Rows(gst).Cells(0).Value))
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1ALLNOBATCH.Rows(gst).Cells(1).Value))
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1ALLNOBATCH.Rows(gst).Cells(2).Value))
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1ALLNOBATCH.Rows(gst).Cells(3).Value))
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1ALLNOBATCH.Rows(gst).Cells(5).Value))
            cmd.ExecuteNonQuery()
        Next
        '2/3/2018
        '========================================14/3/2018=================
        cmd = New OleDbCommand("select owneremailid from emailsetup", cnt)
        ' The owner address from emailsetup is set as printshow's receiver and locked. With
        ' several rows, the last one read is kept.
        reader = cmd.ExecuteReader
        While reader.Read = True
            printshow.txtmailidreceiver.Text = reader(0)
            printshow.txtmailidreceiver.Enabled = False
            printshow.lblemailsendname.Text = accountwork.Labelcompany.Text & ".Stock Minimam Qty." '27/4/2018
        End While
        reader.Close()
        '=============end===========================
        printshow.Label1printshow.Text = "stockreportminqty"
        ' printshow is tagged with this report's name and then opened as a form owned by this one.
        Me.AddOwnedForm(printshow)
        printshow.Show()
    End Sub
End Class
