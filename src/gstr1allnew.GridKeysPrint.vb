' Drives a report grid form. Key presses on the grid toggle a highlight, show account details,
' preview a sale entry's detail lines (F3) or open the sale entry form loaded for editing (F4).
' Button3 copies the grid into the reporta table for printing and opens the print form with the
' account's email address. ComboBox2 sets the date range to a whole month of the current year. The
' cmd and reader fields and the cnt connection are shared by every handler, so cnt must already be
' open and each reader must be closed before the next command runs.
Imports System.Data.OleDb
Partial Public Class gstr1allnew
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Its text is stored as column r5 of every row Button3 writes to reporta.
    ''' </summary>
    Friend WithEvents lblprintnamegst As System.Windows.Forms.Label

    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles DataGridView1.KeyDown
        If e.KeyCode = Keys.Enter Then
            If DataGridView1.Rows.Count > 0 Then
                ' Row 0 acts as a marker row: each Enter flips the current column's cell in row 0
                ' between orange and white, whichever row the cursor is in.
                If DataGridView1.Rows(0).Cells(DataGridView1.CurrentCell.ColumnIndex).Style.BackColor = Color.Orange Then
                    DataGridView1.Rows(0).Cells(DataGridView1.CurrentCell.ColumnIndex).Style.BackColor = Color.White
                Else
                    DataGridView1.Rows(0).Cells(DataGridView1.CurrentCell.ColumnIndex).Style.BackColor = Color.Orange
                End If
            End If
            ' Sending Tab moves focus to the next cell, and Handled stops the grid's own Enter
            ' handling from moving down a row.
            System.Windows.Forms.SendKeys.Send("{tab}")
            e.Handled = True
        End If
        If e.KeyCode = Keys.ShiftKey Then
            GroupBox4.Show()
            accountinfo()
        End If
        If e.KeyCode = Keys.F3 Then
            Try
                DataGridView1saleentry.Rows.Clear()
                DataGridView1saleentry.Show()
                ' The literal 0 columns fill grid slots that have no stored value, so the twenty
                ' selected columns line up one-to-one with the grid's columns.
                cmd = New OleDbCommand( _
                "select productname,batchno,mrprate,salerate,saleqty,salefree,disper1,disamt1," & _
                "gstper,amount,expirydate,itemnotes,0,netrate,netamt,0,0,totaldis,gstamt,entryno from saleentrydetail where entryno=? ", cnt)
                ' OleDb binds "?" placeholders by position, so the parameter name does not matter.
                ' The entry number comes from column 12 of the current row.
                cmd.Parameters.AddWithValue("@entryno", DataGridView1.CurrentRow.Cells(12).Value)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    ' Expiry is shown as a two-digit month and four-digit year. A null expirydate
                    ' fails this conversion and ends up in the Catch.
                    Dim a1 As Date = reader(10)
                    DataGridView1saleentry.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5),
                                         reader(6), reader(7), reader(8), reader(9), a1.ToString("MM/yyyy"), reader(11), reader(12), reader(13),
                                         reader(14), reader(15), reader(16), reader(17), reader(18), reader(19))

                End While
                reader.Close()

            Catch ex As Exception
                ' Closing the shared reader here keeps a failed read from blocking the next
                ' command on cnt.
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
                MsgBox(ex.Message)
            End Try
        End If
        If e.KeyCode = Keys.F4 Then
            ' Making saleentry an owned form keeps it above this form and ties it to this form's
            ' lifetime.
            AddOwnedForm(saleentry)
            saleentry.Show()
            Try
                Dim ds As New DataSet
                Dim str As String
                Dim adp As OleDbDataAdapter
                Dim bldr As OleDbCommandBuilder
                ' Val turns a non-numeric cell into 0. If no entry matches, Rows(0) below throws,
                ' and the Catch shows the message instead of filling the form.
                str = "select * from saleentry" & " where entryno=" & Val(DataGridView1.CurrentRow.Cells(3).Value) & ""

                adp = New OleDbDataAdapter(str, cnt)
                bldr = New OleDbCommandBuilder(adp)
                adp.Fill(ds, "saleentry")
                ' Header fields are copied by column position, so this mapping depends on the
                ' column order of the saleentry table.
                saleentry.txtentryno.Text = ds.Tables(0).Rows(0).Item(0)
                saleentry.txtinvno.Text = ds.Tables(0).Rows(0).Item(1)
                saleentry.txtseries.Text = ds.Tables(0).Rows(0).Item(2)
                saleentry.DATETIMEPIKERreg.Text = ds.Tables(0).Rows(0).Item(3)
                saleentry.txttime.Text = ds.Tables(0).Rows(0).Item(4)
                saleentry.txtname.Text = ds.Tables(0).Rows(0).Item(5)
                saleentry.txtaddress1.Text = ds.Tables(0).Rows(0).Item(6)
                saleentry.txtaddress2.Text = ds.Tables(0).Rows(0).Item(7)
                saleentry.txtmobno.Text = ds.Tables(0).Rows(0).Item(8)
                saleentry.cmbrefby.Text = ds.Tables(0).Rows(0).Item(9)
                saleentry.txtnotes.Text = ds.Tables(0).Rows(0).Item(10)
                saleentry.txtamt.Text = ds.Tables(0).Rows(0).Item(11)
                saleentry.txtdis.Text = ds.Tables(0).Rows(0).Item(12)
                saleentry.txttax.Text = ds.Tables(0).Rows(0).Item(13)

                saleentry.txtadj.Text = ds.Tables(0).Rows(0).Item(14)
                saleentry.txtfrieghtamt.Text = ds.Tables(0).Rows(0).Item(15)
                saleentry.txtcashdisper.Text = ds.Tables(0).Rows(0).Item(16)
                saleentry.txtcashdisamt.Text = ds.Tables(0).Rows(0).Item(17)
                saleentry.txtrounded.Text = ds.Tables(0).Rows(0).Item(18)
                saleentry.txtnetamt.Text = ds.Tables(0).Rows(0).Item(19)
                saleentry.txtreceiveamt.Text = ds.Tables(0).Rows(0).Item(20)
                saleentry.ComboBox1.Text = ds.Tables(0).Rows(0).Item(21)
                ' Cleared first so lines from a previously loaded entry are not mixed with this
                ' one.
                saleentry.DataGridView1itemsale.Rows.Clear()

                cmd = New OleDbCommand("select * from saleentrydetail where entryno=" & Val(DataGridView1.CurrentRow.Cells(3).Value) & "", cnt)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    ' Detail columns are reordered by position into the layout of the sale entry
                    ' item grid. The two zeros fill grid cells that are not stored in
                    ' saleentrydetail.
                    saleentry.DataGridView1itemsale.Rows.Add(reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(12), reader(9), reader(14), reader(26), reader(10), reader(11), reader(13), reader(16), reader(15), reader(17), reader(18), reader(19), reader(20), 0, 0, reader(0), reader(25), reader(27), reader(28), reader(29), reader(24))

                End While
                reader.Close()
                ' Swapping the buttons and setting the label to "Update" opens the form in its
                ' edit state rather than its new-entry state.
                saleentry.Button1.Hide()
                saleentry.Button2.Show()
                saleentry.Label17.Text = "Update"

            Catch ex As Exception
                MsgBox(ex.Message)

            End Try
        End If

    End Sub
    Private Sub Button3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button3.Click
        Dim i As Integer
' Removing a row shifts later rows up while the For bound stays fixed, so the loop restarts from 0
' after each removal. It ends once no row has "TOTAL :" in column 4.
NEXTROW:
        For i = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(i).Cells(4).Value = "TOTAL :" Then
                DataGridView1.Rows.RemoveAt(i)
                GoTo NEXTROW
            End If
        Next

        ' Emptying reporta first means it holds only the rows of this print run.
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        Dim j As Integer
        Dim col As Integer
        For j = 0 To DataGridView1.Rows.Count - 1
            ' r3 is always 'gst', and r60 gets the 1-based row number as a literal, so the third
            ' grid row gets r60 = 3. The 22 parameters added below must follow the placeholder
            ' order exactly. Grid columns 2 to 8 go to r8 to r14 and columns 9 to 17 go to r16 to
            ' r24, so r15 is never written.
            cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r6,r5,r60) values(?,?,'gst',?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?," & j + 1 & ")", cnt)
            cmd.Parameters.AddWithValue("@r1", homepage.Labelcompany.Text)
            cmd.Parameters.AddWithValue("@r2", homepage.Labeladd1.Text)
            ' Stores the report period as the from and to texts joined by "   TO   ".
            cmd.Parameters.AddWithValue("@r4", datefromgstr1.Text & "   TO   " & datetogstr1.Text)
            ' Appending "" turns an empty (Nothing) cell into an empty string rather than a null
            ' parameter.
            cmd.Parameters.AddWithValue("@r7", DataGridView1.Rows(j).Cells(0).Value & "")
            For col = 2 To 17
                cmd.Parameters.AddWithValue("@c" & col, DataGridView1.Rows(j).Cells(col).Value & "")
            Next
            cmd.Parameters.AddWithValue("@r6", DataGridView1.Rows(j).Cells(1).Value & "")
            cmd.Parameters.AddWithValue("@r5", lblprintnamegst.Text)
            cmd.ExecuteNonQuery()
        Next
        ' Cleared first so an account with no match leaves no stale address. If several rows
        ' match, the last one read wins.
        gstr1.lblemailid.Text = ""
        cmd = New OleDbCommand("select emailno from accountnameentry where accname=?", cnt)
        cmd.Parameters.AddWithValue("@accname", gstr1.ComboBox1.Text)
        reader = cmd.ExecuteReader
        While reader.Read = True
            gstr1.lblemailid.Text = (reader(0))
        End While
        reader.Close()
        printshow.txtmailidreceiver.Text = gstr1.lblemailid.Text
        AddOwnedForm(printshow)
        printshow.Show()
    End Sub
    ''' <summary>
    ''' Month abbreviations map to the first and last day of that month in the current year, as
    ''' dd/MM/yyyy text. Any other text leaves both dates unchanged.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        If ComboBox2.Text = "JAN" Then
            datefromgstr1.Text = "01/01/" & Now.ToString("yyyy")
            datetogstr1.Text = "31/01/" & Now.ToString("yyyy")
        ElseIf ComboBox2.Text = "FEB" Then
            datefromgstr1.Text = "01/02/" & Now.ToString("yyyy")
            ' February's last day comes from DaysInMonth, so it is 29 in a leap year and 28
            ' otherwise.
            datetogstr1.Text = Date.DaysInMonth(Now.Year, 2) & "/02/" & Now.ToString("yyyy")
        ElseIf ComboBox2.Text = "MAR" Then
            datefromgstr1.Text = "01/03/" & Now.ToString("yyyy")
            datetogstr1.Text = "31/03/" & Now.ToString("yyyy")
        ElseIf ComboBox2.Text = "APR" Then
            datefromgstr1.Text = "01/04/" & Now.ToString("yyyy")
            datetogstr1.Text = "30/04/" & Now.ToString("yyyy")
        ElseIf ComboBox2.Text = "MAY" Then
            datefromgstr1.Text = "01/05/" & Now.ToString("yyyy")
            datetogstr1.Text = "31/05/" & Now.ToString("yyyy")
        ElseIf ComboBox2.Text = "JUN" Then
            datefromgstr1.Text = "01/06/" & Now.ToString("yyyy")
            datetogstr1.Text = "30/06/" & Now.ToString("yyyy")
        ElseIf ComboBox2.Text = "JUL" Then
            datefromgstr1.Text = "01/07/" & Now.ToString("yyyy")
            datetogstr1.Text = "31/07/" & Now.ToString("yyyy")
        ElseIf ComboBox2.Text = "AUG" Then
            datefromgstr1.Text = "01/08/" & Now.ToString("yyyy")
            datetogstr1.Text = "31/08/" & Now.ToString("yyyy")

        ElseIf ComboBox2.Text = "SEP" Then
            datefromgstr1.Text = "01/09/" & Now.ToString("yyyy")
            datetogstr1.Text = "30/09/" & Now.ToString("yyyy")
        ElseIf ComboBox2.Text = "OCT" Then
            datefromgstr1.Text = "01/10/" & Now.ToString("yyyy")
            datetogstr1.Text = "31/10/" & Now.ToString("yyyy")
        ElseIf ComboBox2.Text = "NOV" Then
            datefromgstr1.Text = "01/11/" & Now.ToString("yyyy")
            datetogstr1.Text = "30/11/" & Now.ToString("yyyy")
        ElseIf ComboBox2.Text = "DEC" Then
            datefromgstr1.Text = "01/12/" & Now.ToString("yyyy")
            datetogstr1.Text = "31/12/" & Now.ToString("yyyy")
        End If


    End Sub
End Class
