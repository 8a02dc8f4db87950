' Runs the actions of the sale report form, working on its invoice grid and a set of total text
' boxes. TextBox2_TextChanged fills the grid, the totals and the period label Label3 from the
' saleentry table. Button4 exports the grid to an Excel workbook, and Button2 copies each grid row
' with the totals into the reporta table before opening printshow; both read what that load
' produced. Database work goes through the shared cmd and reader fields on the connection cnt. The
' methods reuse those fields, so each reader is closed before the next command runs.
Imports System.Data.OleDb
Partial Public Class salereport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The grid-listing sum goes into txtcramt and the SUM query totals into txttotal*. The cn*,
    ''' freight, round and net sale boxes are never assigned here; Button2 only reads them into
    ''' reporta.
    ''' </summary>
    Friend WithEvents txtcramt As System.Windows.Forms.TextBox
    Friend WithEvents txttotalamt As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txttotaladj As System.Windows.Forms.TextBox
    Friend WithEvents txttotaltax As System.Windows.Forms.TextBox
    Friend WithEvents txttotaldis As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker1to As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtcnadjamt As System.Windows.Forms.TextBox
    Friend WithEvents txtcntaxamt As System.Windows.Forms.TextBox
    Friend WithEvents txtcndisamt As System.Windows.Forms.TextBox
    Friend WithEvents txtcnamt As System.Windows.Forms.TextBox
    Friend WithEvents txtcnnetamt As System.Windows.Forms.TextBox
    Friend WithEvents txtcnfrieght As System.Windows.Forms.TextBox
    Friend WithEvents txtfrieght As System.Windows.Forms.TextBox
    Friend WithEvents txtnetsaletotal As System.Windows.Forms.TextBox
    Friend WithEvents txtcnround As System.Windows.Forms.TextBox
    Friend WithEvents txtround As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Hides the result panels and shows the date filter group again, putting focus on the start
    ''' date so a new range can be entered.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        GroupBox2.Hide()
        GroupBox3.Hide()
        DataGridView1registrationrpt.Hide()
        datagrideview1itemname.Hide()
        GroupBox1.Show()
        DateTimePicker1from.Select()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' One paymentreceipt instance serves both buttons. Button5 and Button6 differ only in the
        ' entry-type text and caption they set before showing it.
        paymentreceipt.cmbentrytype.Text = "RECEIPT"
        paymentreceipt.Label6.Text = "Payment Receipt"
        ' Making the form owned keeps it above this report and closes or minimizes it together
        ' with the report.
        Me.AddOwnedForm(paymentreceipt)
        paymentreceipt.Show()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        paymentreceipt.cmbentrytype.Text = "VOUCHER"
        paymentreceipt.Label6.Text = "Payment Voucher"
        Me.AddOwnedForm(paymentreceipt)
        paymentreceipt.Show()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Me.AddOwnedForm(saleentry)
        saleentry.Show()
    End Sub


    ''' <summary>
    ''' Exports only the columns marked orange in the grid's first row, or every column when no
    ''' first-row cell is orange. Row 1 holds the headers and each grid row follows from row 2 down.
    ''' The workbook is saved to the Desktop, with Label3's period in the file name.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        'Connect to Excel application 
        Dim xlApp As Microsoft.Office.Interop.Excel._Application = New Microsoft.Office.Interop.Excel.Application
        ' With alerts off, SaveAs replaces an existing file of the same name without asking.
        xlApp.DisplayAlerts = False
        'Create Nes WorkBook 
        Dim xlWb As Microsoft.Office.Interop.Excel._Workbook = xlApp.Workbooks.Add()
        Dim xlWs As Microsoft.Office.Interop.Excel._Worksheet = Nothing

        Try
            xlWs = xlWb.ActiveSheet
            'Give WorkSheet Name 
            xlWs.Name = "ExportedFromDatGrid"

            Dim columnIndex As Integer = 1
            Dim rowIndex As Integer = 1
            Dim varcheck As Integer = 0

            ' varcheck becomes 1 if any first-row cell is orange, which switches the export from
            ' all columns to the orange ones only.
            For j As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1
                If Me.DataGridView1registrationrpt.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                    varcheck = 1
                End If
            Next

            For j As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1
                If Me.DataGridView1registrationrpt.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                    ' rowIndex is still 1 throughout this loop, so a header is written for every
                    ' chosen column. For example, orange on grid columns 1 and 6 puts their
                    ' headers in Excel columns 1 and 2.
                    If rowIndex = 1 Then
                        xlWs.Cells(rowIndex, columnIndex) = Me.DataGridView1registrationrpt.Columns(j).HeaderText
                    End If
                    columnIndex += 1
                End If
                If varcheck = 0 Then
                    If rowIndex = 1 Then
                        xlWs.Cells(rowIndex, columnIndex) = Me.DataGridView1registrationrpt.Columns(j).HeaderText
                    End If
                    columnIndex += 1
                End If

            Next
            columnIndex = 1
            rowIndex += 1

            ' Only Rows(0) is tested for orange, so every exported row uses the same columns as
            ' the header row. The row index i affects only the values read.
            For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
                For j As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1
                    If Me.DataGridView1registrationrpt.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                        ' A cell that compares equal to Nothing, such as an unset cell, is written
                        ' as the text 0.00 so each column stays filled.
                        If Me.DataGridView1registrationrpt.Rows(i).Cells(j).Value <> Nothing Then
                            xlWs.Cells(rowIndex, columnIndex) = Me.DataGridView1registrationrpt.Rows(i).Cells(j).Value.ToString()
                            columnIndex += 1


                        Else
                            xlWs.Cells(rowIndex, columnIndex) = "0.00"
                            columnIndex += 1
                        End If
                    End If
                    If varcheck = 0 Then
                        If Me.DataGridView1registrationrpt.Rows(i).Cells(j).Value <> Nothing Then
                            xlWs.Cells(rowIndex, columnIndex) = Me.DataGridView1registrationrpt.Rows(i).Cells(j).Value.ToString()
                            columnIndex += 1


                        Else
                            xlWs.Cells(rowIndex, columnIndex) = "0.00"
                            columnIndex += 1
                        End If
                    End If
                Next
                columnIndex = 1
                rowIndex += 1
            Next
            ' Label3 is set by TextBox2_TextChanged, so exporting before any load uses whatever
            ' text Label3 already holds.
            xlWb.SaveAs((Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\SALE_REPORT" & "-" & Me.Label3.Text & ".xlsx"))
            MessageBox.Show("Export Successfull" & "-> SALE REPORT")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Runs whether or not the export worked. The workbook is closed without saving again,
            ' since SaveAs already wrote it, and Excel is quit so no hidden instance is left
            ' running.
            xlWb.Close(False)
            xlApp.Quit()
            xlWb = Nothing
            xlApp = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' When error highlighting is off, any row with a selected cell among its first five columns is
    ''' shown gray with white text, and all others white with black. purchaseiteminfo and billinfo
    ''' run on every key release either way.
    ''' </summary>
    Private Sub DataGridView1registrationrpt_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyUp
        If Me.chkerrorhighlight.Checked = False Then

            For kk As Integer = 0 To Me.DataGridView1registrationrpt.Rows.Count - 1

                If DataGridView1registrationrpt.Rows(kk).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(kk).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(kk).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(kk).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(kk).Cells(4).Selected = True Then
                    DataGridView1registrationrpt.Rows(kk).DefaultCellStyle.BackColor = Color.Gray
                    DataGridView1registrationrpt.Rows(kk).DefaultCellStyle.ForeColor = Color.White
                Else
                    DataGridView1registrationrpt.Rows(kk).DefaultCellStyle.BackColor = Color.White
                    DataGridView1registrationrpt.Rows(kk).DefaultCellStyle.ForeColor = Color.Black

                End If
            Next kk

        End If

        purchaseiteminfo()
        billinfo()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Empties reporta, then writes one row per grid row. r1 to r3 hold the company header, r4
        ' to r11 grid cells 0 to 7, r12 the period, r13 to r27 the fifteen total boxes, r28 to r36
        ' grid cells 12 to 20, and r60 the 1-based row number.
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        For kj As Integer = 0 To Me.DataGridView1registrationrpt.Rows.Count - 1
            cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r15,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34,r35,r36,r60) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
            Dim reportvalues() As Object = {homepage.Labelcompany.Text, homepage.Labeladd1.Text, homepage.Labeladd2.Text, Me.DataGridView1registrationrpt.Rows(kj).Cells(0).Value, Me.DataGridView1registrationrpt.Rows(kj).Cells(1).Value, Me.DataGridView1registrationrpt.Rows(kj).Cells(2).Value, Me.DataGridView1registrationrpt.Rows(kj).Cells(3).Value, Me.DataGridView1registrationrpt.Rows(kj).Cells(4).Value, Me.DataGridView1registrationrpt.Rows(kj).Cells(5).Value, Me.DataGridView1registrationrpt.Rows(kj).Cells(6).Value, Me.DataGridView1registrationrpt.Rows(kj).Cells(7).Value, Me.Label3.Text, Me.txttotalamt.Text, Me.txttotaldis.Text, Me.txttotaltax.Text, Me.txttotaladj.Text, Me.txtfrieght.Text, Me.txtround.Text, Me.txtcramt.Text, Me.txtcnamt.Text, Me.txtcndisamt.Text, Me.txtcntaxamt.Text, Me.txtcnadjamt.Text, Me.txtcnfrieght.Text, Me.txtcnround.Text, Me.txtcnnetamt.Text, Me.txtnetsaletotal.Text, Me.DataGridView1registrationrpt.Rows(kj).Cells(12).Value, Me.DataGridView1registrationrpt.Rows(kj).Cells(13).Value, Me.DataGridView1registrationrpt.Rows(kj).Cells(14).Value, Me.DataGridView1registrationrpt.Rows(kj).Cells(15).Value, Me.DataGridView1registrationrpt.Rows(kj).Cells(16).Value, Me.DataGridView1registrationrpt.Rows(kj).Cells(17).Value, Me.DataGridView1registrationrpt.Rows(kj).Cells(18).Value, Me.DataGridView1registrationrpt.Rows(kj).Cells(19).Value, Me.DataGridView1registrationrpt.Rows(kj).Cells(20).Value}
            For Each reportvalue As Object In reportvalues
                ' OLE DB parameters are positional, so values must be added in the column-list
                ' order. Concatenating with an empty string turns each value into text, with
                ' Nothing becoming an empty string.
                cmd.Parameters.AddWithValue("?", "" & reportvalue)
            Next
            ' The row number kj + 1 fills r60 and keeps the grid's order recorded in reporta.
            cmd.Parameters.AddWithValue("?", kj + 1)
            cmd.ExecuteNonQuery()
        Next kj
        ' If emailsetup has several rows the last one read wins. With none, the receiver box keeps
        ' its text and stays enabled.
        cmd = New OleDbCommand("select owneremailid from emailsetup", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read
            printshow.txtmailidreceiver.Text = reader(0)
            printshow.txtmailidreceiver.Enabled = False
        Loop
        reader.Close()
        ' The mail name takes the company from accountwork, while reporta's r1 takes it from
        ' homepage.
        printshow.lblemailsendname.Text = "SaleReport_" & accountwork.Labelcompany.Text
        printshow.Label1printshow.Text = "salereportbillwise"
        Me.AddOwnedForm(printshow)
        printshow.Show()
    End Sub

    ''' <summary>
    ''' Reloads the grid and totals for the chosen date range and for invoice numbers containing
    ''' TextBox2's text. The dates are embedded as #MM-dd-yyyy# literals, which Access reads month
    ''' first. The search text goes in as a parameter wrapped in % wildcards.
    ''' </summary>
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        Try
            Me.txtcramt.Text = Val(0)

            Me.DataGridView1registrationrpt.Rows.Clear()
            cmd = New OleDbCommand("select invdate,invno,accountname,address1,address2,mobileno,netamt,invnotes,drname,entryno from saleentry where invdate between #" & Me.DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & Me.DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# and invno like ? order by entryno asc", cnt)
            cmd.Parameters.AddWithValue("?", "%" & Me.TextBox2.Text & "%")
            reader = cmd.ExecuteReader
            Do While reader.Read
                ' The grid gets nine values, with the two address fields joined as one text.
                Me.DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3) & ", " & reader(4), reader(5), reader(6), reader(7), reader(8), reader(9))
                ' Each netamt is added to the running sum and rounded to two places at every step,
                ' so 100.456 then 50.2 gives 100.46 then 150.66. A null netamt becomes an empty
                ' string and adds 0.
                Me.txtcramt.Text = Math.Round(Val((Me.txtcramt.Text)) + Val("" & reader(6)), 2)
            Loop
            reader.Close()

            Me.txttotalamt.Text = Val(0)
            Me.txttotaldis.Text = Val(0)
            Me.txttotaltax.Text = Val(0)
            Me.txttotaladj.Text = Val(0)
            ' Uses the same filter as the listing, so these sums match the grid's invoices. This
            ' aggregate returns one row, and when nothing matches its SUMs are NULL.
            cmd = New OleDbCommand("select sum(totalamt),sum(totaldis),sum(totaltax),sum(adjamt) from saleentry where invdate between #" & Me.DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & Me.DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# and invno like ?", cnt)
            cmd.Parameters.AddWithValue("?", "%" & Me.TextBox2.Text & "%")
            reader = cmd.ExecuteReader
            Do While reader.Read
                ' A NULL total amount is taken to mean no rows matched, so all four boxes are
                ' zeroed. Otherwise each remaining sum is still checked for NULL on its own.
                If IsDBNull(reader(0)) = True Then
                    Me.txttotalamt.Text = Val(0)
                    Me.txttotaldis.Text = Val(0)
                    Me.txttotaltax.Text = Val(0)
                    Me.txttotaladj.Text = Val(0)
                Else
                    Me.txttotalamt.Text = Math.Round(reader(0), 2)
                    Me.txttotaldis.Text = If(IsDBNull(reader(1)), 0, Math.Round(reader(1), 2))
                    Me.txttotaltax.Text = If(IsDBNull(reader(2)), 0, Math.Round(reader(2), 2))
                    Me.txttotaladj.Text = If(IsDBNull(reader(3)), 0, Math.Round(reader(3), 2))

                End If
            Loop
            reader.Close()
            ' The period text set here is what Button4 puts in the file name and Button2 stores in
            ' r12.
            Me.Label3.Text = Me.DateTimePicker1from.Text & " TO " & Me.DateTimePicker1to.Text
        Catch ex As Exception
            ' Closes the shared reader if an error struck mid-read, so later commands on cnt do
            ' not find it still open.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
