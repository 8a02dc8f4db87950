' Shows sample entries received in a date range in a grid, adds each entry's lab names and user
' from sampledetails, and totals cash and other payments for a searched range. The grid is the
' hub. The load handler fills it for the homepage's current date, and the search button refills it
' for the picker range. From it, the export button writes an Excel workbook and the print button
' copies rows into reporta before opening printshow. Every query shares cmd, reader and the
' connection cnt, so each reader is closed before the next command runs.
Imports System.Data.OleDb
Imports Microsoft.Office.Interop
Partial Public Class sampleentryreportupdate
    Inherits System.Windows.Forms.Form

    Friend WithEvents DateTimePicker1to As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1from As System.Windows.Forms.DateTimePicker
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents txtentryno As System.Windows.Forms.TextBox
    Friend WithEvents txtaccountnameexid As System.Windows.Forms.TextBox
    ''' <summary>
    ''' After filling, cells 0-18 hold sampleentry fields 0-18, cells 19-22 hold fields 26-29, cell
    ''' 23 holds the lab list, cells 24-25 hold fields 30-31, cell 26 holds field 24, and cell 27
    ''' holds the user name.
    ''' </summary>
    Friend WithEvents DataGridView1registrationrpt As System.Windows.Forms.DataGridView
    Friend WithEvents txttotalapy As System.Windows.Forms.TextBox
    Friend WithEvents txtotherpay As System.Windows.Forms.TextBox
    Friend WithEvents txtcashpay As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column31 As System.Windows.Forms.DataGridViewTextBoxColumn

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click


        ' Starts a new Excel instance through COM interop and adds one blank workbook whose active
        ' sheet receives the grid.
        Dim excelapp As Excel._Application = New Excel.ApplicationClass
        Dim excelbook As Excel._Workbook = excelApp.Workbooks.Add(Type.Missing)
        Dim excelsheet As Excel._Worksheet = Nothing
        Try
            excelsheet = excelbook.ActiveSheet
            excelsheet.Name = "ExportedFromDatGrid"


            Dim Col, ROW As Integer
            Dim ColE, RowE As Integer
            Dim colex, rowex As Integer

            ROW = 1
            Col = 1
            colex = 0
            ' colex becomes 1 when any column's first-row cell is orange, and that switches the
            ' export from all columns to only the orange ones. Reading Rows(0) throws on an empty
            ' grid, and the Catch below shows that as a message.
            For colE = 0 To DataGridView1registrationrpt.Columns.Count - 1
                If DataGridView1registrationrpt.Rows(0).Cells(colE).Style.BackColor = Color.Orange Then



                    colex = 1
                End If
            Next


            ' Headers go into sheet row 1, and Col advances once per exported column so headers
            ' and data stay aligned; with orange on grid columns 2 and 5, they land in Excel
            ' columns A and B.
            For colE = 0 To DataGridView1registrationrpt.Columns.Count - 1
                If DataGridView1registrationrpt.Rows(0).Cells(colE).Style.BackColor = Color.Orange Then
                    If ROW = 1 Then

                        excelsheet.Cells(ROW, Col) = DataGridView1registrationrpt.Columns(colE).HeaderText

                    End If
                    Col = Col + 1

                End If
                If colex = 0 Then


                    If ROW = 1 Then

                        excelsheet.Cells(ROW, Col) = DataGridView1registrationrpt.Columns(colE).HeaderText

                    End If
                    Col = Col + 1

                End If
            Next


            Col = 1
            ' Data rows start on sheet row 2, with Col reset to the first column.
            ROW = ROW + 1

            For rowE = 0 To DataGridView1registrationrpt.Rows.Count - 1

                For ColE = 0 To DataGridView1registrationrpt.Columns.Count - 1
                    ' The colour is read from the first grid row, not the current one, so every
                    ' row exports the same set of columns.
                    If DataGridView1registrationrpt.Rows(0).Cells(colE).Style.BackColor = Color.Orange Then
                        ' DBNull and Nothing write 0.00. Under VB's loose comparison with Nothing,
                        ' empty strings and numeric zero also compare equal, so they are written
                        ' as 0.00 too.
                        If (Not IsDBNull(DataGridView1registrationrpt.Rows(rowE).Cells(colE).Value) AndAlso DataGridView1registrationrpt.Rows(rowE).Cells(colE).Value <> Nothing) Then
                            excelsheet.Cells(ROW, Col) = DataGridView1registrationrpt.Rows(rowE).Cells(colE).Value.ToString
                            Col = Col + 1

                        Else

                            excelsheet.Cells(ROW, Col) = "0.00"
                            Col = Col + 1
                        End If
                    End If
                    If colex = 0 Then
                        If (Not IsDBNull(DataGridView1registrationrpt.Rows(rowE).Cells(colE).Value) AndAlso DataGridView1registrationrpt.Rows(rowE).Cells(colE).Value <> Nothing) Then
                            excelsheet.Cells(ROW, Col) = DataGridView1registrationrpt.Rows(rowE).Cells(colE).Value.ToString
                            Col = Col + 1

                        Else

                            excelsheet.Cells(ROW, Col) = "0.00"
                            Col = Col + 1
                        End If
                    End If
                Next
                Col = 1
                ROW = ROW + 1

            Next

            ' The workbook is saved under a fixed name on the current user's desktop.
            excelbook.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\EXPENSES REPROT HOSPITAL.xlsx")
            MessageBox.Show("Export Successfull-> EXPENSES REPROT HOSPITAL")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Runs on success and on failure, so the Excel instance started above is closed either
            ' way.
            excelapp.Quit()
            excelbook = Nothing
            excelapp = Nothing
        End Try


    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        ' reporta is emptied first so that it holds only the rows of the current grid.
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()

        For p = 0 To DataGridView1registrationrpt.Rows.Count - 1


            ' OLE DB binds each ? by position. The seven homepage values fill r1-r7, and grid
            ' cells 0-11 fill r8-r14 and r16-r20, giving 19 values for 19 listed columns; r15 is
            ' not set.
            cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,? )", cnt)
            cmd.Parameters.AddWithValue("?", homepage.Labelcompany.Text)
            cmd.Parameters.AddWithValue("?", homepage.Labeladd1.Text)
            cmd.Parameters.AddWithValue("?", homepage.Labeladd2.Text)
            cmd.Parameters.AddWithValue("?", homepage.lblemailid.Text)
            cmd.Parameters.AddWithValue("?", homepage.lblwebsite.Text)
            cmd.Parameters.AddWithValue("?", homepage.lblregno.Text)
            cmd.Parameters.AddWithValue("?", homepage.lblmobileno1.Text)
            For cellIndex As Integer = 0 To 11
                ' Concatenating with "" turns a Nothing cell into an empty string before it is
                ' bound.
                cmd.Parameters.AddWithValue("?", CStr("" & DataGridView1registrationrpt.Rows(p).Cells(cellIndex).Value))
            Next

            cmd.ExecuteNonQuery()

        Next
        ' The label text tells printshow which report to show; adding it as an owned form keeps it
        ' tied to this form.
        printshow.Label1printshow.Text = "samplereport"
        AddOwnedForm(printshow)
        printshow.Show()
    End Sub

    Private Sub opdbillreport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RichTextBox1.Hide()


        txtaccountnameexid.Select()
        txtaccountnameexid.BackColor = Color.LightGray

        ' Clearing the grid first stops a reload from appending to old rows.
        DataGridView1registrationrpt.Rows.Clear()

        DataGridView1registrationrpt.Rows.Clear()
        total = 0
        dis = 0
        pay = 0
        netamt = 0

        ' Both ends of BETWEEN are the homepage date, so only that one day loads. The # delimiters
        ' make Access date literals, and the MM-dd-yyyy format puts the month first as they
        ' expect.
        cmd = New OleDbCommand("select * from sampleentry where receivedate between #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# and #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# order by idno asc", cnt)

        reader = cmd.ExecuteReader
        Do While reader.Read
            DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12), reader(13), reader(14), reader(15), reader(16), reader(17), reader(18), reader(26), reader(27), reader(28), reader(29), "", reader(30), reader(31), reader(24))

        Loop
        reader.Close()
        ' Each grid row looks up its sampledetails by idno in cell 0, one query per row.
        For g = 0 To DataGridView1registrationrpt.Rows.Count - 1

            cmd = New OleDbCommand("select labname,username from sampledetails where idno=?", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView1registrationrpt.Rows(g).Cells(0).Value)

            reader = cmd.ExecuteReader
            ' One entry can have several detail rows. Each non-null labname is appended after ",
            ' ", so labs A and B give ", A, B", and cell 27 keeps the last row's username. A null
            ' labname sets cell 23 to 0 and cell 27 to "-", and any later lab names are appended
            ' after that 0.
            Do While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    DataGridView1registrationrpt.Rows(g).Cells(23).Value = 0 ''''groupname
                    DataGridView1registrationrpt.Rows(g).Cells(27).Value = "-" '''user
                Else
                    DataGridView1registrationrpt.Rows(g).Cells(23).Value = DataGridView1registrationrpt.Rows(g).Cells(23).Value & ", " & reader(0) ''''groupname
                    DataGridView1registrationrpt.Rows(g).Cells(27).Value = reader(1)
                End If
            Loop
            reader.Close()

        Next


        ' Branch account names fill ComboBox1. It is filled only here, so items are added once per
        ' load.
        cmd = New OleDbCommand("select distinct accname from accountnameentry where accgroup='BRANCH'", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read
            ComboBox1.Items.Add(reader(0))


        Loop
        reader.Close()
        ' The pickers start on the homepage date, so a first search without changes returns the
        ' same day as the load.
        DateTimePicker1from.Text = homepage.DATETIMEPIKER1today.Text
        DateTimePicker1to.Text = homepage.DATETIMEPIKER1today.Text
    End Sub

    ''' <summary>
    ''' The notes box is hidden on load and appears only while the box is ticked.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked Then
            RichTextBox1.Show()

        Else
            RichTextBox1.Hide()
        End If

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        DataGridView1registrationrpt.Rows.Clear()
        total = 0
        dis = 0
        pay = 0
        netamt = 0
        ' The text boxes hold the running totals, so they are set to 0 before the new range is
        ' summed.
        txtcashpay.Text = 0
        txtotherpay.Text = 0
        txttotalapy.Text = 0


        ' Same query as on load, but bounded by the two pickers; a from date later than the to
        ' date returns no rows.
        cmd = New OleDbCommand("select * from sampleentry where receivedate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# order by idno asc", cnt)

        reader = cmd.ExecuteReader
        Do While reader.Read
            DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12), reader(13), reader(14), reader(15), reader(16), reader(17), reader(18), reader(26), reader(27), reader(28), reader(29), "", reader(30), reader(31), reader(24))

            ' Field 27 (grid cell 20) adds to cash and field 28 (cell 21) adds to other, and the
            ' total is recomputed from both. Val gives 0 for text without a leading number. For
            ' example, rows with cash 100 and 50 and other 20 end at 150, 20 and 170.
            txtcashpay.Text = Val(txtcashpay.Text) + Val(reader(27))
            txtotherpay.Text = Val(txtotherpay.Text) + Val(reader(28))
            txttotalapy.Text = Val(txtcashpay.Text) + Val(txtotherpay.Text)

        Loop
        reader.Close()

        ' Same lab-name and user merge as in the load handler, run over the newly searched rows.
        For g = 0 To DataGridView1registrationrpt.Rows.Count - 1

            cmd = New OleDbCommand("select labname,username from sampledetails where idno=?", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView1registrationrpt.Rows(g).Cells(0).Value)

            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    DataGridView1registrationrpt.Rows(g).Cells(23).Value = 0 ''''groupname
                    DataGridView1registrationrpt.Rows(g).Cells(27).Value = "-" '''user
                Else
                    DataGridView1registrationrpt.Rows(g).Cells(23).Value = DataGridView1registrationrpt.Rows(g).Cells(23).Value & ", " & reader(0) ''''groupname
                    DataGridView1registrationrpt.Rows(g).Cells(27).Value = reader(1)
                End If
            Loop
            reader.Close()

        Next
        ' Focus moves to the grid so the results can be browsed with the keyboard straight away.
        DataGridView1registrationrpt.Select()
    End Sub

    ''' <summary>
    ''' LightGray marks the active input and WhiteSmoke the inactive one.
    ''' </summary>
    Private Sub txtaccountnameexid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtaccountnameexid.Click
        txtentryno.BackColor = Color.WhiteSmoke
        txtaccountnameexid.BackColor = Color.LightGray
    End Sub

    Private Sub txtaccountnameexid_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtaccountnameexid.KeyDown
        ' Escape closes the whole form from this box.
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
        If e.KeyCode = Keys.Enter Then
            ' An empty or single-space entry sends focus on to the entry number box and swaps the
            ' highlight colours. Any other text sends focus to the grid.
            If txtaccountnameexid.Text = "" Or txtaccountnameexid.Text = " " Then
                txtaccountnameexid.BackColor = Color.AliceBlue
                txtentryno.BackColor = Color.LightGray

                txtentryno.Select()
            Else

                DataGridView1registrationrpt.Select()

            End If

        End If

    End Sub

    Dim total As Decimal
    Dim dis As Decimal
    Dim pay As Decimal
    Dim netamt As Decimal

    Private Sub txtaccountnameexid_RightToLeftChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtaccountnameexid.RightToLeftChanged

    End Sub


End Class
