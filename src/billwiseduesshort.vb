' Builds a bill-wise dues report for wholesale and estimate sales within a chosen date range.
' Button1_Click reads invoice headers into DataGridView1. For each row it then runs further
' queries for adjustment sums, notes, quantities, product names and receipt details, works out the
' outstanding amount and adds to running totals in three text boxes. When product details are
' checked it also lists every sold line in a second grid. The load handler hides the result panels
' and fills the account list, and Escape brings the filter panel back. All queries share the
' form's cmd, reader and connection cnt, so each reader is closed before the next command runs.
Imports System
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports System.Data
Imports System.IO.StringWriter
Imports System.Data.OleDb
Imports Microsoft.office.Interop
Imports Microsoft.Office.Core
Imports QRCoder
Imports System.Drawing.Imaging


Partial Public Class billwiseduesshort
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the sum of receiveamt (cell 4) over all rows; reset to "0" at the start of each run.
    ''' </summary>
    Friend WithEvents txtpaidamt As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkcproductdetails As System.Windows.Forms.CheckBox
    Friend WithEvents chksale As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The from and to pickers bound every query through an inclusive BETWEEN on invdate.
    ''' </summary>
    Friend WithEvents DateTimePicker1to As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1from As System.Windows.Forms.DateTimePicker
    Friend WithEvents txttotalbillamt As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents txtname As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Filled only when chkcproductdetails is checked, with one row per sold detail line.
    ''' </summary>
    Friend WithEvents DataGridView1productdetails As System.Windows.Forms.DataGridView
    Friend WithEvents Column41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn


    ''' <summary>
    ''' DataGridView1 cell layout: 0 date, 1 entry number, 2 net dues, 3 net amount, 4 received, 5
    ''' cash received, 6 other received, 7 adjustments, 8 address, 9 mobile, 10 receipt details, 11
    ''' account, 13 entry type. Cells 14, 15 and 16 are filled in the loop with notes, quantity and
    ''' product names.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        GroupBox1.Hide()
        Me.DataGridView1.Rows.Clear()
        Me.DataGridView1.Rows.Clear()
        DataGridView1.Show()

        GroupBox3.Show()
        GroupBox2.Show()
        GroupBox4.Show()


        ' The totals must start at "0" because the loop adds into them by reading the text back
        ' with Val.
        Me.txttotalbillamt.Text = "0"

        Me.txtpaidamt.Text = "0"

        Me.txtnetduesamt.Text = "0"

        Dim i As Integer
        ' Counts wholesale rows so the per-row loop can tell them from the estimate rows appended
        ' after them.
        Dim whocount As Integer = 0

        If chkcproductdetails.Checked = True Then


            DataGridView1productdetails.Show()
            ' Dates are written MM-dd-yyyy between # delimiters as date literals. The join on
            ' entryno keeps only detail lines that have a matching header.
            cmd = New OleDbCommand("select s.invdate,s.entryno,s.saleqty,s.salefree,s.purrate,s.disper1,s.productname,s.accountname from salewhosaledetail s,saleentrywho ss  where s.entryno=ss.entryno and s.invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
            reader = cmd.ExecuteReader

            While reader.Read = True


                ' The third column joins product, quantity and free quantity, e.g. "Item : 10+2".
                ' The last column "W" marks wholesale lines.
                Me.DataGridView1productdetails.Rows.Add(reader(0), reader(1), reader(6) & " : " & reader(2) & "+" & reader(3), reader(4), reader(5), reader(7), "W")

            End While
            reader.Close()

            cmd = New OleDbCommand("select s.invdate,s.entryno,s.saleqty,s.salefree,s.purrate,s.disper1,s.productname,s.accountname from salewholsaleestmatedetail s,saleentrywhoest ss  where s.entryno=ss.entryno and s.invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
            reader = cmd.ExecuteReader

            While reader.Read = True


                ' Same layout as the wholesale lines, tagged "sale-weo" to mark estimate lines.
                Me.DataGridView1productdetails.Rows.Add(reader(0), reader(1), reader(6) & " : " & reader(2) & "+" & reader(3), reader(4), reader(5), reader(7), "sale-weo")

            End While
            reader.Close()
        End If

        If chksale.Checked = True Then

            cmd = New OleDbCommand("select invdate,entryno,0,netamt,receiveamt,cashreceiveamt,otherreceiveamt,accountname,entrytype,address1,address2,mobileno from saleentrywho where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
            reader = cmd.ExecuteReader

            While reader.Read = True


                ' Cells 2 and 7 start at 0 and are computed in the loop below. address1 and
                ' address2 are joined with a comma.
                Me.DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), 0, reader(9) & "," & reader(10), reader(11), "", reader(7), "", reader(8))
                whocount = whocount + 1

            End While
            reader.Close()

        End If
        If chkestimatesale.Checked = True Then
            cmd = New OleDbCommand("select invdate,entryno,0,netamt,receiveamt,cashreceiveamt,otherreceiveamt,accountname,entrytype,address1,address2,mobileno from saleentrywhoest where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
            reader = cmd.ExecuteReader

            While reader.Read = True


                Me.DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), 0, reader(9) & "," & reader(10), reader(11), "", reader(7), "", reader(8))

            End While
            reader.Close()

        End If
        For i = 0 To DataGridView1.Rows.Count - 1

            ' OleDb parameters are positional, so entry type (cell 13) must be added before bill
            ' number (cell 1) to match the order of the two ? marks.
            cmd = New OleDbCommand("select sum(adjamt) from saleadjentry where entrytype=? and billno=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(i).Cells(13).Value))
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(i).Cells(1).Value))
            reader = cmd.ExecuteReader

            While reader.Read = True


                ' SUM returns one row even when nothing matches, with a NULL value, which is
                ' stored as 0 adjustment.
                If IsDBNull(reader(0)) = True Then

                    Me.DataGridView1.Rows(i).Cells(7).Value = 0
                Else
                    Me.DataGridView1.Rows(i).Cells(7).Value = reader(0)


                End If

            End While
            reader.Close()

            ' Each detail line overwrites cell 14, so it ends with the last line's itemnotes, or 0
            ' if that value is NULL.
            cmd = New OleDbCommand("select itemnotes from salewhosaledetail where entryno=" & Val(DataGridView1.Rows(i).Cells(1).Value) & "", cnt)
            reader = cmd.ExecuteReader

            While reader.Read = True


                If IsDBNull(reader(0)) = True Then

                    Me.DataGridView1.Rows(i).Cells(14).Value = 0
                Else
                    Me.DataGridView1.Rows(i).Cells(14).Value = reader(0)


                End If

            End While
            reader.Close()

            ' The header's invnotes is appended after a space, e.g. "0 urgent" when the item notes
            ' were NULL. A NULL invnotes leaves the cell unchanged.
            cmd = New OleDbCommand("select invnotes from saleentrywho where entryno=" & Val(DataGridView1.Rows(i).Cells(1).Value) & "", cnt)
            reader = cmd.ExecuteReader

            While reader.Read = True


                If IsDBNull(reader(0)) = True Then

                    Me.DataGridView1.Rows(i).Cells(14).Value = DataGridView1.Rows(i).Cells(14).Value

                Else
                    Me.DataGridView1.Rows(i).Cells(14).Value = DataGridView1.Rows(i).Cells(14).Value & " " & reader(0)


                End If

            End While
            reader.Close()

            ' This block runs only for wholesale rows and the estimate block only for estimate
            ' rows. Wholesale rows are added first, so the row index tells them apart.
            If chksale.Checked = True AndAlso i < whocount Then

                ' Quantity is the summed saleqty plus the summed salefree, with NULL free counting
                ' as 0, e.g. 10 and 2 give 12. With no detail lines the sum is NULL and 0 is
                ' stored.
                cmd = New OleDbCommand("select sum(saleqty),sum(salefree) from salewhosaledetail where entryno=" & Val(DataGridView1.Rows(i).Cells(1).Value) & "", cnt)
                reader = cmd.ExecuteReader

                While reader.Read = True


                    If IsDBNull(reader(0)) = True Then

                        Me.DataGridView1.Rows(i).Cells(15).Value = 0
                    Else
                        Me.DataGridView1.Rows(i).Cells(15).Value = reader(0) + IIf(IsDBNull(reader(1)), 0, reader(1))


                    End If

                End While
                reader.Close()
                ' Names are appended with a " * " separator to a cell that starts empty, so lines
                ' A and B give " * A * B".
                cmd = New OleDbCommand("select productname from salewhosaledetail where entryno=" & Val(DataGridView1.Rows(i).Cells(1).Value) & "", cnt)
                reader = cmd.ExecuteReader

                While reader.Read = True


                    If IsDBNull(reader(0)) = True Then

                        Me.DataGridView1.Rows(i).Cells(16).Value = 0

                    Else

                        If IsDBNull(reader(0)) = True Then

                            Me.DataGridView1.Rows(i).Cells(16).Value = 0

                        Else
                            Me.DataGridView1.Rows(i).Cells(16).Value = DataGridView1.Rows(i).Cells(16).Value & " * " & reader(0)


                        End If

                    End If

                End While
                reader.Close()

            End If

            ' Estimate rows take their quantity, product names and notes from the estimate tables.
            If chkestimatesale.Checked = True AndAlso i >= whocount Then
                cmd = New OleDbCommand("select sum(saleqty),sum(salefree) from salewholsaleestmatedetail where entryno=" & Val(DataGridView1.Rows(i).Cells(1).Value) & "", cnt)
                reader = cmd.ExecuteReader

                While reader.Read = True


                    If IsDBNull(reader(0)) = True Then

                        Me.DataGridView1.Rows(i).Cells(15).Value = 0
                    Else
                        Me.DataGridView1.Rows(i).Cells(15).Value = reader(0) + IIf(IsDBNull(reader(1)), 0, reader(1))


                    End If

                End While
                reader.Close()

                ' The " ** " separator distinguishes estimate product lists from wholesale ones.
                cmd = New OleDbCommand("select productname from salewholsaleestmatedetail where entryno=" & Val(DataGridView1.Rows(i).Cells(1).Value) & "", cnt)
                reader = cmd.ExecuteReader

                While reader.Read = True


                    If IsDBNull(reader(0)) = True Then

                        Me.DataGridView1.Rows(i).Cells(16).Value = 0

                    Else

                        If IsDBNull(reader(0)) = True Then

                            Me.DataGridView1.Rows(i).Cells(16).Value = 0

                        Else
                            Me.DataGridView1.Rows(i).Cells(16).Value = DataGridView1.Rows(i).Cells(16).Value & " ** " & reader(0)


                        End If

                    End If

                End While
                reader.Close()
                ' For estimate rows this replaces the notes built earlier from the wholesale
                ' tables with the estimate header's invnotes, or 0 when it is NULL.
                cmd = New OleDbCommand("select invnotes from saleentrywhoest where entryno=" & Val(DataGridView1.Rows(i).Cells(1).Value) & "", cnt)
                reader = cmd.ExecuteReader

                While reader.Read = True


                    If IsDBNull(reader(0)) = True Then

                        Me.DataGridView1.Rows(i).Cells(14).Value = 0
                    Else
                        Me.DataGridView1.Rows(i).Cells(14).Value = reader(0)


                    End If

                End While
                reader.Close()
            End If

            ' Appends one text entry per adjustment record, e.g. " Rec No : 5 ,Date : ... ,Adj Amt
            ' : 100", using the same positional parameter order as the sum query.
            cmd = New OleDbCommand("select entryno,entrydate,adjamt from saleadjentry where entrytype=? and billno=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(i).Cells(13).Value))
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(i).Cells(1).Value))
            reader = cmd.ExecuteReader

            While reader.Read = True


                If IsDBNull(reader(0)) = True Then

                    Me.DataGridView1.Rows(i).Cells(10).Value = 0

                Else

                    Me.DataGridView1.Rows(i).Cells(10).Value = DataGridView1.Rows(i).Cells(10).Value & " Rec No : " & reader(0) & " ,Date : " & reader(1) & " ,Adj Amt : " & reader(2)

                End If

            End While
            reader.Close()

            ' Net dues are the net amount minus cash, other receipts and adjustments, e.g. 1000 -
            ' (300 + 200 + 100) = 400. receiveamt in cell 4 is not subtracted here; it only feeds
            ' the paid total.
            Me.DataGridView1.Rows(i).Cells(2).Value = Val(DataGridView1.Rows(i).Cells(3).Value) - Val(Val(DataGridView1.Rows(i).Cells(5).Value) + Val(DataGridView1.Rows(i).Cells(6).Value) + Val(DataGridView1.Rows(i).Cells(7).Value))

            ' The three totals accumulate row by row, so each one is the sum over all rows once
            ' the loop ends.
            Me.txttotalbillamt.Text = Val(txttotalbillamt.Text) + Val(DataGridView1.Rows(i).Cells(3).Value)
            Me.txtpaidamt.Text = Val(txtpaidamt.Text) + Val(DataGridView1.Rows(i).Cells(4).Value)

            Me.txtnetduesamt.Text = Val(txtnetduesamt.Text) + Val(DataGridView1.Rows(i).Cells(2).Value)

        Next

    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' Result panels stay hidden until Button1 runs. Sale and product detail checkboxes start
    ''' checked.
    ''' </summary>
    Private Sub billwiseduesshort_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RichTextBox1.Hide()
        GroupBox4.Hide()
        GroupBox2.Hide()
        GroupBox3.Hide()
        chkcproductdetails.Checked = True
        chksale.Checked = True

        DataGridView1.Hide()
        datagrideview1itemname.Hide()
        DataGridView1productdetails.Hide()


        ' Only accounts in group 'PARTY-SUNDRY DEB' are listed, sorted alphabetically.
        cmd = New OleDbCommand("select accname from accountnameentry where accgroup='PARTY-SUNDRY DEB'order by accname asc", cnt)
        reader = cmd.ExecuteReader


        While reader.Read = True

            Me.txtname.Items.Add(reader(0))

        End While
        reader.Close()
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub DataGridView4mobbilldues_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' Escape shows the filter panel that Button1 hid and focuses the from-date so a new range can
    ''' be entered. The results stay visible.
    ''' </summary>
    Private Sub DataGridView4mobbilldues_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        If e.KeyCode = Keys.Escape Then

            GroupBox1.Show()
            DateTimePicker1from.Select()
        Else

        End If


    End Sub

    ''' <summary>
    ''' Gives the address box the same Escape behaviour as the main grid.
    ''' </summary>
    Private Sub txtaddressdetails_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtaddressdetails.KeyDown
        If e.KeyCode = Keys.Escape Then

            GroupBox1.Show()
            DateTimePicker1from.Select()
        Else

        End If

    End Sub
End Class
