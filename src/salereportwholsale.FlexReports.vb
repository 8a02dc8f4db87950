' Builds the flex-sale and wholesale parts of a sales report on DataGridView1registrationrpt,
' reading through the form's shared cnt connection with the shared cmd and reader fields.
' salereportflex and invmodesaleflex add one row per saleentryflex entry in the picked date range,
' the second filtered by invoice mode. They then load that range's totals into the flex fields,
' re-query each grid row's entry and colour the row red when the recomputed amount differs from
' column 5. The cmbrefby Enter handler clears the grid and refills it with saleentrywho entries
' for one referrer, putting its totals into text boxes. Every query reuses the one reader, so each
' method closes it before running its next command.
Partial Public Class salereportwholsale
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Range totals from the flex sum query, rounded to two places; all are zero when no entry
    ''' falls in the range, and each call of either flex method overwrites them.
    ''' </summary>
    Private totalamtflex As Decimal
    Private totaldisflex As Decimal
    Private totaltaxflex As Decimal
    Private totaladjflex As Decimal
    Private totalfireghtflex As Decimal
    Private totalroundflex As Decimal
    Private netamtflex As Decimal
    ''' <summary>
    ''' Per-row values from the verification loop, overwritten for every grid row checked.
    ''' </summary>
    Private amt1flex As Decimal
    Private amt2flex As Decimal

    Friend WithEvents chkinclusivevalue As System.Windows.Forms.CheckBox
    Friend WithEvents cmbrefby As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents cmbinvmode As System.Windows.Forms.ComboBox

    Public Sub salereportflex()
        ' Dates are formatted MM-dd-yyyy inside # marks as date literals, and between includes
        ' both end days. Grid column 5 gets netamt+roundedamt, the value the verification loop
        ' later checks.
        cmd = New OleDb.OleDbCommand("select invdate,invno,accountname,address1,address2,mobileno,netamt+roundedamt,invnotes,drname,entryno,previesnetamt,invmode,invtime,personname from saleentryflex where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# order by entryno asc", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read
            ' Column 3 joins both address lines with ", " (e.g. "Main St" and "Ward 4" give "Main
            ' St, Ward 4"). Column 4 is the mobile number with the invoice mode in brackets,
            ' column 6 is previesnetamt then the notes, column 8 is entryno (the later lookup
            ' key), and column 9 is the tag "SALE-F".
            DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3) & ", " & reader(4), reader(5) & " [ " & reader(11) & " ]", reader(6), reader(10) & "," & reader(7), reader(8), reader(9), "SALE-F", reader(12), reader(13))
        Loop
        ' Must close before the next ExecuteReader, since cmd and reader are reused and the
        ' connection serves one open reader at a time.
        reader.Close()
        ' An aggregate with no grouping returns a single row; when nothing matches, every sum
        ' comes back as DBNull.
        cmd = New OleDb.OleDbCommand("select sum(totalamt),sum(cashdisamt+totaldis),sum(totaltax),sum(adjamt),sum(frieghtamt),sum(roundedamt),sum(netamt) from saleentryflex where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read
            ' Only the first sum is tested, so the other columns are rounded directly and must be
            ' non-null whenever totalamt's sum is.
            If IsDBNull(reader(0)) = True Then
                totalamtflex = 0
                totaldisflex = 0
                totaltaxflex = 0
                totaladjflex = 0
                totalfireghtflex = 0
                totalroundflex = 0
                netamtflex = 0
            Else
                totalamtflex = Math.Round(reader(0), 2)
                totaldisflex = Math.Round(reader(1), 2)
                totaltaxflex = Math.Round(reader(2), 2)
                totaladjflex = Math.Round(reader(3), 2)
                totalfireghtflex = Math.Round(reader(4), 2)
                totalroundflex = Math.Round(reader(5), 2)

                ' Unlike the other totals, the net sum is stored without rounding.
                netamtflex = reader(6)
            End If
        Loop
        reader.Close()
        ' Walks every row now in the grid, including rows that were there before this call, not
        ' just the ones just added.
        For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1

            ' The inclusive mode recomputes totalamt - totaldis - cashdisamt, and the other mode
            ' also adds totaltax. For example, totalamt 1000, totaldis 50, cashdisamt 20 and
            ' totaltax 90 give 930 inclusive and 1020 exclusive.
            If chkinclusivevalue.Checked = True Then
                ' The entry number comes from column 8 through Val, so a non-numeric cell becomes
                ' 0. The query also requires entrytype 'SALE-F'.
                cmd = New OleDb.OleDbCommand("select sum(sd.totalamt-sd.totaldis-sd.cashdisamt),sum(sd.netamt) from saleentryflex sd where sd.entrytype='SALE-F' and sd.entryno=" & Val(DataGridView1registrationrpt.Rows(i).Cells(8).Value) & "", cnt)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    ' When no entry matches, the sum is null and the row keeps whatever colour it
                    ' already had.
                    If IsDBNull(reader(0)) = True Then
                        amt1flex = 0
                        amt2flex = 0
                    Else
                        amt1flex = reader(0)

                        amt1flex = DataGridView1registrationrpt.Rows(i).Cells(5).Value

                        ' This is an exact numeric match. A recomputed 930 against a column-5
                        ' value of 930 leaves the row white, while 930.4 turns it red.
                        If Val(reader(0)) = Val(DataGridView1registrationrpt.Rows(i).Cells(5).Value) Then
                            DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                        Else
                            DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Red
                        End If
                    End If
                Loop
                reader.Close()
            Else
                cmd = New OleDb.OleDbCommand("select sum(sd.totalamt-sd.totaldis+sd.totaltax-sd.cashdisamt),sum(sd.netamt) from saleentryflex sd where sd.entrytype='SALE-F' and sd.entryno=" & Val(DataGridView1registrationrpt.Rows(i).Cells(8).Value) & "", cnt)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    If IsDBNull(reader(0)) = True Then
                        amt1flex = 0
                        amt2flex = 0
                    Else
                        amt1flex = reader(0)
                        amt2flex = DataGridView1registrationrpt.Rows(i).Cells(5).Value

                        If Val(reader(0)) = Val(DataGridView1registrationrpt.Rows(i).Cells(5).Value) Then
                            DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                        Else
                            DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Red
                        End If
                    End If
                Loop
                reader.Close()
            End If
        Next
    End Sub
    ''' <summary>
    ''' Same flow as salereportflex, but the row query and the totals query both keep only entries
    ''' whose invmode equals cmbinvmode.Text. OleDb binds ? marks by position, and each query here
    ''' has just one.
    ''' </summary>
    Public Sub invmodesaleflex()
        cmd = New OleDb.OleDbCommand("select invdate,invno,accountname,address1,address2,mobileno,netamt+roundedamt,invnotes,drname,entryno,previesnetamt,invmode,invtime,personname from saleentryflex where invmode=? and invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# order by entryno asc", cnt)
        cmd.Parameters.AddWithValue("@invmode", cmbinvmode.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read
            DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3) & ", " & reader(4), reader(5) & " [ " & reader(11) & " ]", reader(6), reader(10) & "," & reader(7), reader(8), reader(9), "SALE-F", reader(12), reader(13))
        Loop
        reader.Close()
        ' The totals use the same mode filter, so they cover exactly the entries just listed.
        cmd = New OleDb.OleDbCommand("select sum(totalamt),sum(cashdisamt+totaldis),sum(totaltax),sum(adjamt),sum(frieghtamt),sum(roundedamt),sum(netamt) from saleentryflex where invmode=? and invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
        cmd.Parameters.AddWithValue("@invmode", cmbinvmode.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read
            If IsDBNull(reader(0)) = True Then
                totalamtflex = 0
                totaldisflex = 0
                totaltaxflex = 0
                totaladjflex = 0
                totalfireghtflex = 0
                totalroundflex = 0
                netamtflex = 0
            Else
                totalamtflex = Math.Round(reader(0), 2)
                totaldisflex = Math.Round(reader(1), 2)
                totaltaxflex = Math.Round(reader(2), 2)
                totaladjflex = Math.Round(reader(3), 2)
                totalfireghtflex = Math.Round(reader(4), 2)
                totalroundflex = Math.Round(reader(5), 2)
                netamtflex = reader(6)
            End If
        Loop
        reader.Close()
        ' The check itself ignores the mode filter and looks up every grid row by entry number
        ' alone.
        For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If chkinclusivevalue.Checked = True Then
                cmd = New OleDb.OleDbCommand("select sum(sd.totalamt-sd.totaldis-sd.cashdisamt),sum(sd.netamt) from saleentryflex sd where sd.entrytype='SALE-F' and sd.entryno=" & Val(DataGridView1registrationrpt.Rows(i).Cells(8).Value) & "", cnt)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    If IsDBNull(reader(0)) = True Then
                        amt1flex = 0
                        amt2flex = 0
                    Else
                        amt1flex = reader(0)
                        amt1flex = DataGridView1registrationrpt.Rows(i).Cells(5).Value
                        If Val(reader(0)) = Val(DataGridView1registrationrpt.Rows(i).Cells(5).Value) Then
                            DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                        Else
                            DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Red
                        End If
                    End If
                Loop
                reader.Close()
            Else
                cmd = New OleDb.OleDbCommand("select sum(sd.totalamt-sd.totaldis+sd.totaltax-sd.cashdisamt),sum(sd.netamt) from saleentryflex sd where sd.entrytype='SALE-F' and sd.entryno=" & Val(DataGridView1registrationrpt.Rows(i).Cells(8).Value) & "", cnt)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    If IsDBNull(reader(0)) = True Then
                        amt1flex = 0
                        amt2flex = 0
                    Else
                        amt1flex = reader(0)
                        amt2flex = DataGridView1registrationrpt.Rows(i).Cells(5).Value
                        If Val(reader(0)) = Val(DataGridView1registrationrpt.Rows(i).Cells(5).Value) Then
                            DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                        Else
                            DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Red
                        End If
                    End If
                Loop
                reader.Close()
            End If
        Next
    End Sub


    ''' <summary>
    ''' Runs only on Enter. It rebuilds the grid from scratch, unlike the flex methods, which only
    ''' add rows.
    ''' </summary>
    Private Sub cmbrefby_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrefby.KeyDown
        If e.KeyCode = Keys.Enter Then
            Try

                txtcramt.Text = 0
                DataGridView1registrationrpt.Rows.Clear()
                ' Referrer is bound from cmbrefby.Text. Column 5 here holds plain netamt without
                ' roundedamt, and rows are tagged "SALE-W" with no time or person columns.
                cmd = New OleDb.OleDbCommand("select invdate,invno,accountname,address1,address2,mobileno,netamt,invnotes,drname,entryno from saleentrywho where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# and drname=? order by entryno asc", cnt)
                cmd.Parameters.AddWithValue("@drname", cmbrefby.Text)
                reader = cmd.ExecuteReader

                Do While reader.Read

                    DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3) & ", " & reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), "SALE-W")
                    ' Keeps a running net total in the text box, rounded each pass: 100.5 then
                    ' 49.25 gives 149.75.
                    txtcramt.Text = Math.Round(Val(txtcramt.Text) + Val(reader(6)), 2)
                Loop
                reader.Close()

                ' Reset before querying so the boxes read zero if the sum query finds nothing.
                txttotalamt.Text = 0
                txttotaldis.Text = 0
                txttotaltax.Text = 0
                txttotaladj.Text = 0
                cmd = New OleDb.OleDbCommand("select sum(totalamt),sum(totaldis),sum(totaltax),sum(adjamt) from saleentrywho where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# and drname=?", cnt)
                cmd.Parameters.AddWithValue("@drname", cmbrefby.Text)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    If IsDBNull(reader(0)) = True Then
                        txttotalamt.Text = 0
                        txttotaldis.Text = 0
                        txttotaltax.Text = 0
                        txttotaladj.Text = 0
                    Else
                        txttotalamt.Text = Math.Round(reader(0), 2)
                        ' Each later sum is checked for null on its own, so a column that is empty
                        ' across the range shows 0.
                        txttotaldis.Text = If(IsDBNull(reader(1)), 0, Math.Round(reader(1), 2))
                        txttotaltax.Text = If(IsDBNull(reader(2)), 0, Math.Round(reader(2), 2))
                        txttotaladj.Text = If(IsDBNull(reader(3)), 0, Math.Round(reader(3), 2))
                    End If
                Loop
                reader.Close()
                ' Uses the pickers' display text, so the label follows their format rather than
                ' the query's MM-dd-yyyy.
                Label3.Text = DateTimePicker1from.Text & " TO " & DateTimePicker1to.Text
            Catch ex As Exception
                ' Closes a reader left open by the failing step so later commands can run; rows
                ' added before the error stay in the grid.
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub cmbrefby_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrefby.SelectedIndexChanged
    End Sub

    ''' <summary>
    ''' Enables cmbinvmode only while CheckBox2 is checked.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If CheckBox2.Checked = True Then
            cmbinvmode.Enabled = True
        Else
            cmbinvmode.Enabled = False
        End If
    End Sub
End Class
