' Builds a stock statement and a sample lookup on one form, reading an OLE DB database and writing
' the results into the DataGridView1registrationrpt grid. Button7 lists every product. For each
' product it sums opening stock, purchases, credit notes, sales and debit notes within the date
' pickers' range, derives in, out and closing quantities and values, and adds the values into four
' total text boxes. The TextChanged handlers of the search boxes refill the same grid with sample
' detail rows instead, and add each row's test group and patient data. Button3 copies the grid
' into an Excel workbook on the desktop. Every query goes through the shared cmd, reader and cnt,
' so each reader is closed before the next command is executed on the connection.
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports Excel = Microsoft.Office.Interop.Excel                     'first adding reference of microsoft excel 14.0
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.Math
Imports System.Data.OleDb

''' <summary>
''' The search handlers and Button7 all clear DataGridView1registrationrpt before filling it, so the
''' grid shows only the result of the last one run. Button3 exports whatever is currently in the
''' grid.
''' </summary>
Public Class stockstatment
    Dim totalrec As Decimal
    ''' <summary>
    ''' Starts the report period at the dates held by accountwork's pickers, so the date-filtered
    ''' queries use that range until the user changes it.
    ''' </summary>
    Private Sub samplereportpatientwise_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DateTimePicker1from.Text = accountwork.DateTimePicker1start.Text
        DateTimePicker1to.Text = accountwork.DateTimePicker2end.Text
        ' RichTextBox1 is hidden on load, and no code in this form shows it again.
        RichTextBox1.Hide()
    End Sub

    Private Sub DataGridView1registrationrpt_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellClick

    End Sub

    Private Sub DataGridView1registrationrpt_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellContentClick


    End Sub

    Private Sub DataGridView1registrationrpt_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView1registrationrpt.CellFormatting

    End Sub

    Private Sub DataGridView1registrationrpt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyDown
        ' Escape in the grid sends focus back to the registration box, and a second Escape there
        ' closes the form through txtregistratonno_KeyDown.
        If e.KeyCode = Keys.Escape Then
            txtregistratonno.Select()
        Else

        End If
    End Sub

    Private Sub DataGridView1registrationrpt_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyUp


    End Sub

    Private Sub txtregistratonno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtregistratonno.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()

        End If
    End Sub

    ''' <summary>
    ''' Reloads the grid for the registration number typed so far, and runs again on every
    ''' keystroke. Val turns the text into a number, so empty or non-numeric text searches regno 0,
    ''' and characters after the leading digits are ignored, e.g. "12ab" searches regno 12.
    ''' </summary>
    Private Sub txtregistratonno_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtregistratonno.TextChanged
        Dim i As Integer
        DataGridView1registrationrpt.Rows.Clear()
        cmd = New OleDbCommand("select distinct testname,testcharge,receivetestamt,patientname,entrydate,idno,regno from sampledetails where regno=" & Val(txtregistratonno.Text) & "", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read = True
            ' Cell 1 starts as 0 and is replaced by the test group below. Cell 4 is the unpaid
            ' part, charge minus received, e.g. 500 - 300 = 200. Cells 7 and 8 keep idno and regno
            ' for the lookups that follow.
            Me.DataGridView1registrationrpt.Rows.Add(reader(0), 0, reader(1), reader(2), reader(1) - reader(2), reader(3), reader(4), reader(5), reader(6))

        Loop
        reader.Close()
        ' Second pass over the loaded rows: one testname lookup and one sampleentry lookup per
        ' grid row.
        For i = 0 To DataGridView1registrationrpt.Rows.Count - 1
            cmd = New OleDbCommand("select testgroup from testname where testname=?", cnt)
            cmd.Parameters.AddWithValue("@testname", DataGridView1registrationrpt.Rows(i).Cells(0).Value & "")
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                ' A null group shows as "-". A test with no row in testname keeps the 0 placed by
                ' Rows.Add.
                If IsDBNull(reader(0)) = True Then
                    DataGridView1registrationrpt.Rows(i).Cells(1).Value = "-"
                Else
                    DataGridView1registrationrpt.Rows(i).Cells(1).Value = reader(0)
                End If

            Loop
            reader.Close()
            ' Matches on the regno kept in cell 8. If several sampleentry rows match, the last one
            ' read overwrites the earlier ones.
            cmd = New OleDbCommand("select add1,phone1,ageday,geneder,username from sampleentry where patientregno=" & Val(DataGridView1registrationrpt.Rows(i).Cells(8).Value) & "", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                ' Only add1 is checked for null. A null address zeroes all five patient cells,
                ' while a non-null address copies the other four fields as they come, nulls
                ' included.
                If IsDBNull(reader(0)) = True Then
                    DataGridView1registrationrpt.Rows(i).Cells(9).Value = 0
                    DataGridView1registrationrpt.Rows(i).Cells(10).Value = 0
                    DataGridView1registrationrpt.Rows(i).Cells(11).Value = 0
                    DataGridView1registrationrpt.Rows(i).Cells(12).Value = 0
                    DataGridView1registrationrpt.Rows(i).Cells(13).Value = 0
                Else
                    DataGridView1registrationrpt.Rows(i).Cells(9).Value = reader(0)
                    DataGridView1registrationrpt.Rows(i).Cells(10).Value = reader(1)
                    DataGridView1registrationrpt.Rows(i).Cells(11).Value = reader(2)
                    DataGridView1registrationrpt.Rows(i).Cells(12).Value = reader(3)
                    DataGridView1registrationrpt.Rows(i).Cells(13).Value = reader(4)

                End If

            Loop
            reader.Close()
        Next
    End Sub

    ''' <summary>
    ''' Builds the stock statement. Grid cells used: 0 name, 3 pack text, 8, 13 and 16 pack splits
    ''' of the opening, out and closing quantities, 9 opening value, 10 in qty, 11 in free, 12
    ''' purchase amount, 15 sale amount, 17 closing value, 18-25 sale, debit-note, purchase and
    ''' credit-note qty/free pairs, 26 closing quantity, 27 opening quantity, 28 total out quantity.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim i As Integer
        Dim j As Double
        Dim k As Integer
        Dim cha As String
        Dim l As Integer
        Dim m As Integer
        Dim n As Integer
        Dim b As Double
        Dim y As Integer
        Dim z As Integer
        Dim p As Integer
        Dim o As Integer
        Dim d As Double
        Dim str1 As String
        Dim str2 As String
        Dim str3 As String
        DataGridView1registrationrpt.Rows.Clear()
        ' The totals restart at 0 because each product pass below adds its value onto the current
        ' text through Val.
        txtoppvalue.Text = 0
        txtinvalue.Text = 0
        txtoutvalue.Text = 0
        txtclosingvalue.Text = 0

        cmd = New OleDbCommand("select productname,serialno,companyname,pack1,pack2,groupname,hsncode,purtax,0 from productname  order by productname asc ", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read = True
            ' Cell 3 joins the two pack sizes, e.g. pack1 1 and pack2 10 give "1X10". The constant
            ' 0 selected by the query fills cell 7.
            Me.DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3) & "X" & reader(4), reader(5), reader(6), reader(7), reader(8))
        Loop
        reader.Close()
        Dim no1 As Integer


        ' Per-product pass. Every query below filters on the product name in cell 0, passed as the
        ' single ? parameter.
        For no1 = 0 To DataGridView1registrationrpt.Rows.Count - 1

            ' The opening quantity goes to cell 27. A product with no stockentry rows gets a null
            ' sum, which is stored as 0.
            cmd = New OleDbCommand("select sum(oppqty) from stockentry where productname=?", cnt)
            cmd.Parameters.AddWithValue("@productname", DataGridView1registrationrpt.Rows(no1).Cells(0).Value & "")
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                If IsDBNull(reader(0)) = True Then
                    DataGridView1registrationrpt.Rows(no1).Cells(27).Value = 0
                Else
                    DataGridView1registrationrpt.Rows(no1).Cells(27).Value = reader(0)
                End If

            Loop
            reader.Close()

            cmd = New OleDbCommand("select sum(stockvalue) from stockentry where productname=?", cnt)
            cmd.Parameters.AddWithValue("@productname", DataGridView1registrationrpt.Rows(no1).Cells(0).Value & "")
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                If IsDBNull(reader(0)) = True Then
                    DataGridView1registrationrpt.Rows(no1).Cells(9).Value = 0
                Else
                    DataGridView1registrationrpt.Rows(no1).Cells(9).Value = reader(0)
                    ' Only a non-null sum is added, so products without stock entries leave
                    ' txtoppvalue unchanged.
                    txtoppvalue.Text = Val(txtoppvalue.Text) + DataGridView1registrationrpt.Rows(no1).Cells(9).Value
                End If

            Loop
            reader.Close()

            ' Recomputes cell 8 for every grid row on each product pass, so a row's final cell 8
            ' comes from a pass made after its own cell 27 was filled. An error shows a message,
            ' and the product pass goes on to the purchase queries.
            Try
                str1 = ""

                For i = 0 To DataGridView1registrationrpt.Rows.Count - 1
                    ' The query selects the constant 1, so for a found product reader(0) is
                    ' neither null nor 0 and the pack split branch runs. reader(1) is the pack
                    ' size.
                    cmd = New OleDbCommand("select 1,pr.pack2 from productname pr where pr.productname=?", cnt)
                    cmd.Parameters.AddWithValue("@productname", DataGridView1registrationrpt.Rows(i).Cells(0).Value & "")
                    reader = cmd.ExecuteReader
                    Do While reader.Read = True
                        If IsDBNull(reader(0)) = True Then
                            If DataGridView1registrationrpt.Rows(i).Cells(1).Value = "" Then
                                DataGridView1registrationrpt.Rows(i).Cells(0).Value = ""
                            Else
                                saleentry.DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = 0
                            End If
                        Else

                            If reader(0) = 0 Then
                                If DataGridView1registrationrpt.Rows(i).Cells(1).Value = "" Then
                                    DataGridView1registrationrpt.Rows(i).Cells(0).Value = ""
                                Else
                                    DataGridView1registrationrpt.Rows(i).Cells(0).Value = 0

                                End If

                            Else
                                cha = ""
                                y = 0
                                z = 0


                                ' Splits the opening quantity into full packs (y) and loose units
                                ' (z): z counts up and resets to 0 each time it reaches pack2.
                                ' E.g. quantity 25 with pack2 10 gives "2 - 5". A null pack2 never
                                ' resets z, giving "0 - 25". A zero or negative quantity skips the
                                ' loop and gives "0 - 0".
                                For j = 0 To Val(DataGridView1registrationrpt.Rows(i).Cells(27).Value) - 1 Step 1

                                    z = z + 1
                                    If Not IsDBNull(reader(1)) AndAlso z = reader(1) Then
                                        y = y + 1
                                        z = 0

                                    End If

                                Next j

                                ' cha is the "packs - units" text shown in cell 8.
                                cha = y & " - " & z
                                DataGridView1registrationrpt.Rows(i).Cells(8).Value = cha


                            End If
                        End If
                    Loop
                    reader.Close()

                Next i

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            ' Purchase quantity and free quantity within the date range go to cells 22 and 23.
            ' Dates are written into the SQL as #MM-dd-yyyy# literals. Only the first sum is
            ' checked for null, and when it is null both cells become 0.
            cmd = New OleDbCommand("select sum(saleqty),sum(salefree) from purchaseentrydetail where productname=? and invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
            cmd.Parameters.AddWithValue("@productname", DataGridView1registrationrpt.Rows(no1).Cells(0).Value & "")
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                If IsDBNull(reader(0)) = True Then
                    DataGridView1registrationrpt.Rows(no1).Cells(22).Value = 0
                    DataGridView1registrationrpt.Rows(no1).Cells(23).Value = 0

                Else
                    DataGridView1registrationrpt.Rows(no1).Cells(22).Value = reader(0)
                    DataGridView1registrationrpt.Rows(no1).Cells(23).Value = reader(1)

                End If

            Loop
            reader.Close()

            ' Same pattern for credit notes, into cells 24 and 25. Both cells feed the in columns
            ' computed below.
            cmd = New OleDbCommand("select sum(saleqty),sum(salefree) from creditnotedetail where productname=? and invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
            cmd.Parameters.AddWithValue("@productname", DataGridView1registrationrpt.Rows(no1).Cells(0).Value & "")
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                If IsDBNull(reader(0)) = True Then
                    DataGridView1registrationrpt.Rows(no1).Cells(24).Value = 0
                    DataGridView1registrationrpt.Rows(no1).Cells(25).Value = 0

                Else
                    DataGridView1registrationrpt.Rows(no1).Cells(24).Value = reader(0)
                    DataGridView1registrationrpt.Rows(no1).Cells(25).Value = reader(1)

                End If

            Loop
            reader.Close()
            ' Purchase amount for the range. A non-null sum is stored in cell 12 and added to the
            ' in-value total.
            cmd = New OleDbCommand("select sum(amount) from purchaseentrydetail where productname=?" & "and invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
            cmd.Parameters.AddWithValue("@productname", DataGridView1registrationrpt.Rows(no1).Cells(0).Value & "")
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                If IsDBNull(reader(0)) = True Then
                    DataGridView1registrationrpt.Rows(no1).Cells(12).Value = 0

                Else
                    DataGridView1registrationrpt.Rows(no1).Cells(12).Value = reader(0)
                    txtinvalue.Text = Val(txtinvalue.Text) + DataGridView1registrationrpt.Rows(no1).Cells(12).Value

                End If

            Loop
            reader.Close()

            ' Sales quantity and free quantity for the range, into cells 18 and 19.
            cmd = New OleDbCommand("select sum(saleqty),sum(salefree) from saleentrydetail where productname=? and invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
            cmd.Parameters.AddWithValue("@productname", DataGridView1registrationrpt.Rows(no1).Cells(0).Value & "")
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                If IsDBNull(reader(0)) = True Then
                    DataGridView1registrationrpt.Rows(no1).Cells(18).Value = 0
                    DataGridView1registrationrpt.Rows(no1).Cells(19).Value = 0

                Else
                    DataGridView1registrationrpt.Rows(no1).Cells(18).Value = reader(0)
                    DataGridView1registrationrpt.Rows(no1).Cells(19).Value = reader(1)

                End If

            Loop
            reader.Close()

            ' Debit notes, into cells 20 and 21. Together with the sales they make up the out
            ' quantity in cell 28.
            cmd = New OleDbCommand("select sum(saleqty),sum(salefree) from debitnoteentrydetail where productname=? and invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
            cmd.Parameters.AddWithValue("@productname", DataGridView1registrationrpt.Rows(no1).Cells(0).Value & "")
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                If IsDBNull(reader(0)) = True Then
                    DataGridView1registrationrpt.Rows(no1).Cells(20).Value = 0
                    DataGridView1registrationrpt.Rows(no1).Cells(21).Value = 0

                Else
                    DataGridView1registrationrpt.Rows(no1).Cells(20).Value = reader(0)
                    DataGridView1registrationrpt.Rows(no1).Cells(21).Value = reader(1)

                End If

            Loop
            reader.Close()

            ' Sale amount for the range goes to cell 15 and into txtoutvalue. Here the cell is
            ' read through Val before it is added.
            cmd = New OleDbCommand("select sum(amount) from saleentrydetail where productname=?" & "and invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
            cmd.Parameters.AddWithValue("@productname", DataGridView1registrationrpt.Rows(no1).Cells(0).Value & "")
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                If IsDBNull(reader(0)) = True Then
                    DataGridView1registrationrpt.Rows(no1).Cells(15).Value = 0

                Else
                    DataGridView1registrationrpt.Rows(no1).Cells(15).Value = reader(0)
                    txtoutvalue.Text = Val(txtoutvalue.Text) + Val(DataGridView1registrationrpt.Rows(no1).Cells(15).Value)

                End If

            Loop
            reader.Close()
            ' In Qty is opening plus the P and C quantities: 5 + 20 + 3 = 28.
            DataGridView1registrationrpt.Rows(no1).Cells(10).Value = Val(Val(DataGridView1registrationrpt.Rows(no1).Cells(27).Value) + Val(DataGridView1registrationrpt.Rows(no1).Cells(22).Value) + Val(DataGridView1registrationrpt.Rows(no1).Cells(24).Value))

            ' In Free is the P and C free quantities added together.
            DataGridView1registrationrpt.Rows(no1).Cells(11).Value = Val(Val(DataGridView1registrationrpt.Rows(no1).Cells(23).Value) + Val(DataGridView1registrationrpt.Rows(no1).Cells(25).Value))
            ' total.S is S qty + D qty + S free + D free, e.g. 20 + 3 + 2 + 1 = 26. The Out Qty
            ' text in cell 13 is split from this value.
            DataGridView1registrationrpt.Rows(no1).Cells(28).Value = Val(Val(DataGridView1registrationrpt.Rows(no1).Cells(18).Value) + Val(DataGridView1registrationrpt.Rows(no1).Cells(20).Value)) + Val(Val(DataGridView1registrationrpt.Rows(no1).Cells(19).Value) + Val(DataGridView1registrationrpt.Rows(no1).Cells(21).Value))
            ' The same full-grid pass used for cell 8, now splitting the total out quantity in
            ' cell 28 into packs and units for cell 13, e.g. 26 units with pack2 10 give "2 - 6".
            Try
                str2 = ""

                For k = 0 To DataGridView1registrationrpt.Rows.Count - 1
                    cmd = New OleDbCommand("select 1,pr.pack2 from productname pr where pr.productname=?", cnt)
                    cmd.Parameters.AddWithValue("@productname", DataGridView1registrationrpt.Rows(k).Cells(0).Value & "")
                    reader = cmd.ExecuteReader
                    Do While reader.Read = True
                        If IsDBNull(reader(0)) = True Then
                            If DataGridView1registrationrpt.Rows(k).Cells(1).Value = "" Then
                                DataGridView1registrationrpt.Rows(k).Cells(0).Value = ""
                            Else
                                saleentry.DataGridView1ALLNOBATCH.Rows(k).Cells(0).Value = 0
                            End If
                        Else

                            If reader(0) = 0 Then
                                If DataGridView1registrationrpt.Rows(k).Cells(1).Value = "" Then
                                    DataGridView1registrationrpt.Rows(k).Cells(0).Value = ""
                                Else
                                    DataGridView1registrationrpt.Rows(k).Cells(0).Value = 0

                                End If

                            Else
                                str2 = ""
                                l = 0
                                m = 0

                                For b = 0 To Val(DataGridView1registrationrpt.Rows(k).Cells(28).Value) - 1 Step 1

                                    m = m + 1
                                    If Not IsDBNull(reader(1)) AndAlso m = reader(1) Then
                                        l = l + 1
                                        m = 0
                                    End If
                                Next b
                                str2 = l & " - " & m
                                DataGridView1registrationrpt.Rows(k).Cells(13).Value = str2
                            End If
                        End If
                    Loop
                    reader.Close()
                Next k
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try


            ' Closing value = opening value + purchase amount - sale amount, e.g. 100 + 50 - 30 =
            ' 120.
            DataGridView1registrationrpt.Rows(no1).Cells(17).Value = Val(Val(DataGridView1registrationrpt.Rows(no1).Cells(9).Value) + Val(DataGridView1registrationrpt.Rows(no1).Cells(12).Value)) - Val(Val(DataGridView1registrationrpt.Rows(no1).Cells(15).Value))


            ' Closing quantity = cell 8 + in qty + in free - (cell 13 + cell 14). Cells 8 and 13
            ' hold "packs - units" text, and Val reads only the leading number, so "2 - 5" counts
            ' as 2. E.g. cell 8 "2 - 5", in 28, free 3, cell 13 "2 - 6", cell 14 0: 2 + 28 + 3 - 2
            ' - 0 = 31.
            DataGridView1registrationrpt.Rows(no1).Cells(26).Value = Val(Val(DataGridView1registrationrpt.Rows(no1).Cells(8).Value) + Val(DataGridView1registrationrpt.Rows(no1).Cells(10).Value) + Val(DataGridView1registrationrpt.Rows(no1).Cells(11).Value)) - Val(Val(DataGridView1registrationrpt.Rows(no1).Cells(13).Value) + Val(DataGridView1registrationrpt.Rows(no1).Cells(14).Value))

            ' Third full-grid pass, splitting the closing quantity in cell 26 into the packs/units
            ' text of cell 16, e.g. 31 with pack2 10 gives "3 - 1".
            Try
                str3 = ""

                For n = 0 To DataGridView1registrationrpt.Rows.Count - 1
                    cmd = New OleDbCommand("select 1,pr.pack2 from productname pr where pr.productname=?", cnt)
                    cmd.Parameters.AddWithValue("@productname", DataGridView1registrationrpt.Rows(n).Cells(0).Value & "")
                    reader = cmd.ExecuteReader
                    Do While reader.Read = True
                        If IsDBNull(reader(0)) = True Then
                            If DataGridView1registrationrpt.Rows(n).Cells(1).Value = "" Then
                                DataGridView1registrationrpt.Rows(n).Cells(0).Value = ""
                            Else
                                saleentry.DataGridView1ALLNOBATCH.Rows(n).Cells(0).Value = 0
                            End If
                        Else

                            If reader(0) = 0 Then
                                If DataGridView1registrationrpt.Rows(n).Cells(1).Value = "" Then
                                    DataGridView1registrationrpt.Rows(n).Cells(0).Value = ""
                                Else
                                    DataGridView1registrationrpt.Rows(n).Cells(0).Value = 0

                                End If

                            Else
                                str3 = ""
                                p = 0
                                o = 0

                                For d = 0 To Val(DataGridView1registrationrpt.Rows(n).Cells(26).Value) - 1 Step 1

                                    o = o + 1
                                    If Not IsDBNull(reader(1)) AndAlso o = reader(1) Then
                                        p = p + 1
                                        o = 0
                                    End If
                                Next d
                                str3 = p & " - " & o
                                DataGridView1registrationrpt.Rows(n).Cells(16).Value = str3
                            End If
                        End If
                    Loop
                    reader.Close()
                Next n
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try


            ' The closing total grows by each product's cell 17. A negative closing value, where
            ' sales exceed opening value plus purchases, lowers the total.
            txtclosingvalue.Text = Val(txtclosingvalue.Text) + Val(DataGridView1registrationrpt.Rows(no1).Cells(17).Value)

        Next no1
    End Sub

    ''' <summary>
    ''' Same load as txtregistratonno_TextChanged, but keyed on the sample idno instead of regno.
    ''' Empty or non-numeric text searches idno 0.
    ''' </summary>
    Private Sub txtenrywise_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtenrywise.TextChanged
        Dim i As Integer
        DataGridView1registrationrpt.Rows.Clear()
        cmd = New OleDbCommand("select distinct testname,testcharge,receivetestamt,patientname,entrydate,idno,regno from sampledetails where idno=" & Val(txtenrywise.Text) & "", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read = True
            Me.DataGridView1registrationrpt.Rows.Add(reader(0), 0, reader(1), reader(2), reader(1) - reader(2), reader(3), reader(4), reader(5), reader(6))

        Loop
        reader.Close()
        For i = 0 To DataGridView1registrationrpt.Rows.Count - 1
            cmd = New OleDbCommand("select testgroup from testname where testname=?", cnt)
            cmd.Parameters.AddWithValue("@testname", DataGridView1registrationrpt.Rows(i).Cells(0).Value & "")
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                If IsDBNull(reader(0)) = True Then
                    DataGridView1registrationrpt.Rows(i).Cells(1).Value = "-"
                Else
                    DataGridView1registrationrpt.Rows(i).Cells(1).Value = reader(0)
                End If

            Loop
            reader.Close()
            cmd = New OleDbCommand("select add1,phone1,ageday,geneder,username from sampleentry where patientregno=" & Val(DataGridView1registrationrpt.Rows(i).Cells(8).Value) & "", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                If IsDBNull(reader(0)) = True Then
                    DataGridView1registrationrpt.Rows(i).Cells(9).Value = 0
                    DataGridView1registrationrpt.Rows(i).Cells(10).Value = 0
                    DataGridView1registrationrpt.Rows(i).Cells(11).Value = 0
                    DataGridView1registrationrpt.Rows(i).Cells(12).Value = 0
                    DataGridView1registrationrpt.Rows(i).Cells(13).Value = 0
                Else
                    DataGridView1registrationrpt.Rows(i).Cells(9).Value = reader(0)
                    DataGridView1registrationrpt.Rows(i).Cells(10).Value = reader(1)
                    DataGridView1registrationrpt.Rows(i).Cells(11).Value = reader(2)
                    DataGridView1registrationrpt.Rows(i).Cells(12).Value = reader(3)
                    DataGridView1registrationrpt.Rows(i).Cells(13).Value = reader(4)

                End If

            Loop
            reader.Close()
        Next

    End Sub

    Private Sub txtpatientname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpatientname.KeyDown

    End Sub

    ''' <summary>
    ''' Name search within the date range. The text is wrapped in % for LIKE, so empty text matches
    ''' every name, and "an" matches any name that contains it.
    ''' </summary>
    Private Sub txtpatientname_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtpatientname.TextChanged
        Dim i As Integer
        DataGridView1registrationrpt.Rows.Clear()
        cmd = New OleDbCommand("select distinct testname,testcharge,receivetestamt,patientname,entrydate,idno,regno from sampledetails where patientname like ? and entrydate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
        cmd.Parameters.AddWithValue("@patientname", "%" & txtpatientname.Text & "%")
        reader = cmd.ExecuteReader
        Do While reader.Read = True
            Me.DataGridView1registrationrpt.Rows.Add(reader(0), 0, reader(1), reader(2), reader(1) - reader(2), reader(3), reader(4), reader(5), reader(6))

        Loop
        reader.Close()
        ' Same enrichment as the other searches: the test group goes into cell 1, and the patient
        ' fields found by the regno in cell 8 go into cells 9-13.
        For i = 0 To DataGridView1registrationrpt.Rows.Count - 1
            cmd = New OleDbCommand("select testgroup from testname where testname=?", cnt)
            cmd.Parameters.AddWithValue("@testname", DataGridView1registrationrpt.Rows(i).Cells(0).Value & "")
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                If IsDBNull(reader(0)) = True Then
                    DataGridView1registrationrpt.Rows(i).Cells(1).Value = "-"
                Else
                    DataGridView1registrationrpt.Rows(i).Cells(1).Value = reader(0)
                End If

            Loop
            reader.Close()
            cmd = New OleDbCommand("select add1,phone1,ageday,geneder,username from sampleentry where patientregno=" & Val(DataGridView1registrationrpt.Rows(i).Cells(8).Value) & "", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                If IsDBNull(reader(0)) = True Then
                    DataGridView1registrationrpt.Rows(i).Cells(9).Value = 0
                    DataGridView1registrationrpt.Rows(i).Cells(10).Value = 0
                    DataGridView1registrationrpt.Rows(i).Cells(11).Value = 0
                    DataGridView1registrationrpt.Rows(i).Cells(12).Value = 0
                    DataGridView1registrationrpt.Rows(i).Cells(13).Value = 0
                Else
                    DataGridView1registrationrpt.Rows(i).Cells(9).Value = reader(0)
                    DataGridView1registrationrpt.Rows(i).Cells(10).Value = reader(1)
                    DataGridView1registrationrpt.Rows(i).Cells(11).Value = reader(2)
                    DataGridView1registrationrpt.Rows(i).Cells(12).Value = reader(3)
                    DataGridView1registrationrpt.Rows(i).Cells(13).Value = reader(4)

                End If

            Loop
            reader.Close()
        Next
    End Sub

    ''' <summary>
    ''' Phone search: joins sampleentry to sampledetails on idno and keeps the rows whose phone1
    ''' contains the typed text within the date range. The rest of the load matches the other search
    ''' handlers.
    ''' </summary>
    Private Sub txtmobno_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtmobno.TextChanged
        Dim i As Integer
        DataGridView1registrationrpt.Rows.Clear()
        cmd = New OleDbCommand("select distinct sd.testname,sd.testcharge,sd.receivetestamt,sd.patientname,sd.entrydate,sd.idno,sd.regno from sampledetails sd,sampleentry s where s.idno=sd.idno and s.phone1 like ? and entrydate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
        cmd.Parameters.AddWithValue("@phone1", "%" & txtmobno.Text & "%")
        reader = cmd.ExecuteReader
        Do While reader.Read = True
            Me.DataGridView1registrationrpt.Rows.Add(reader(0), 0, reader(1), reader(2), reader(1) - reader(2), reader(3), reader(4), reader(5), reader(6))

        Loop
        reader.Close()
        For i = 0 To DataGridView1registrationrpt.Rows.Count - 1
            cmd = New OleDbCommand("select testgroup from testname where testname=?", cnt)
            cmd.Parameters.AddWithValue("@testname", DataGridView1registrationrpt.Rows(i).Cells(0).Value & "")
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                If IsDBNull(reader(0)) = True Then
                    DataGridView1registrationrpt.Rows(i).Cells(1).Value = "-"
                Else
                    DataGridView1registrationrpt.Rows(i).Cells(1).Value = reader(0)
                End If

            Loop
            reader.Close()
            cmd = New OleDbCommand("select add1,phone1,ageday,geneder,username from sampleentry where patientregno=" & Val(DataGridView1registrationrpt.Rows(i).Cells(8).Value) & "", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                If IsDBNull(reader(0)) = True Then
                    DataGridView1registrationrpt.Rows(i).Cells(9).Value = 0
                    DataGridView1registrationrpt.Rows(i).Cells(10).Value = 0
                    DataGridView1registrationrpt.Rows(i).Cells(11).Value = 0
                    DataGridView1registrationrpt.Rows(i).Cells(12).Value = 0
                    DataGridView1registrationrpt.Rows(i).Cells(13).Value = 0
                Else
                    DataGridView1registrationrpt.Rows(i).Cells(9).Value = reader(0)
                    DataGridView1registrationrpt.Rows(i).Cells(10).Value = reader(1)
                    DataGridView1registrationrpt.Rows(i).Cells(11).Value = reader(2)
                    DataGridView1registrationrpt.Rows(i).Cells(12).Value = reader(3)
                    DataGridView1registrationrpt.Rows(i).Cells(13).Value = reader(4)

                End If

            Loop
            reader.Close()
        Next
    End Sub

    Private Sub txttestname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtgroupname_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Exports the grid to a new Excel workbook saved as STOCK STATMENT.xlsx on the desktop. In the
    ''' ws.Cells calls, colCount is the sheet row and rowCount is the sheet column. Header text goes
    ''' in sheet row 1, and grid row i goes in sheet row i + 2.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim xcel As New Excel.Application          'first adding reference of microsoft excel 14.0
        Dim wb As Excel._Workbook = xcel.Workbooks.Add
        Dim ws As Excel._Worksheet = Nothing
        Dim i As Integer
        Dim j As Integer
        Dim rowCount As Integer
        Dim colCount As Integer
        Dim hideFlg As Integer
        Try
            ws = wb.ActiveSheet
            ws.Name = "ExportedFromDatGrid"
            colCount = 1
            rowCount = 1
            hideFlg = 0
            'Header
            For i = 0 To DataGridView1registrationrpt.Columns.Count - 1
                ' hideFlg becomes 1 if any cell in the grid's first row is orange; then only the
                ' orange columns are exported, and otherwise every column is. If the grid has no
                ' row 0, this access throws and the Catch shows the message without saving.
                If DataGridView1registrationrpt.Rows(0).Cells(i).Style.BackColor = Color.Orange Then
                    hideFlg = 1
                End If
            Next i
            ' Header pass: each exported column moves one sheet column to the right. The two If
            ' blocks never both fire for one column, because hideFlg is 1 whenever an orange
            ' column exists.
            For k = 0 To DataGridView1registrationrpt.Columns.Count - 1
                If DataGridView1registrationrpt.Rows(0).Cells(k).Style.BackColor = Color.Orange Then
                    If colCount = 1 Then
                        ws.Cells(colCount, rowCount) = DataGridView1registrationrpt.Columns.Item(k).HeaderText
                    End If
                    rowCount = rowCount + 1
                End If
                If hideFlg = 0 Then
                    If colCount = 1 Then
                        ws.Cells(colCount, rowCount) = DataGridView1registrationrpt.Columns.Item(k).HeaderText
                    End If
                    rowCount = rowCount + 1
                End If
            Next k
            'DataGridView1registrationrpt
            rowCount = 1
            ' Data starts in sheet row 2, below the header.
            colCount = colCount + 1
            For i = 0 To DataGridView1registrationrpt.Rows.Count - 1
                For j = 0 To DataGridView1registrationrpt.Columns.Count - 1
                    If DataGridView1registrationrpt.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                        ' An empty grid cell is written as "0.00", so every later value stays in
                        ' its own column.
                        If DataGridView1registrationrpt.Rows(i).Cells(j).Value <> Nothing Then
                            ws.Cells(colCount, rowCount) = DataGridView1registrationrpt.Rows(i).Cells(j).Value.ToString
                            rowCount = rowCount + 1
                        Else
                            ws.Cells(colCount, rowCount) = "0.00"
                            rowCount = rowCount + 1
                        End If
                    End If
                    If hideFlg = 0 Then
                        If DataGridView1registrationrpt.Rows(i).Cells(j).Value <> Nothing Then
                            ws.Cells(colCount, rowCount) = DataGridView1registrationrpt.Rows(i).Cells(j).Value.ToString
                            rowCount = rowCount + 1
                        Else
                            ws.Cells(colCount, rowCount) = "0.00"
                            rowCount = rowCount + 1
                        End If
                    End If
                Next j
                ' Returns to sheet column 1 and moves down one sheet row for the next grid row.
                rowCount = 1
                colCount = colCount + 1

            Next i
            ' SaveAs is reached only if every write succeeded. Any exception skips it and shows
            ' the message instead.
            wb.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\STOCK STATMENT.xlsx")
            MessageBox.Show("Export Successfull-> STOCK STATMENT")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Quit runs in Finally, so Excel is closed whether or not the export worked.
            xcel.Quit()
            wb = Nothing
            xcel = Nothing
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
       
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        
    End Sub

    Private Sub cmbusername_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        
    End Sub
End Class
