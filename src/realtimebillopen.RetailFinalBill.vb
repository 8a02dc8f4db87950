' Lists one account's wholesale bills in a report grid with a running net total, and loads a
' chosen retail bill back into the saleentry form for editing. The two listing methods read
' different tables for the account typed in txtaccountname, add one grid row per bill with the
' highest entry number first, and add each bill's net amount into txtnetamt.
' saleretailfinalbillopen takes the entry number from column 4 of the grid's current row, copies
' that bill's header and lines into saleentry, colours the lines, and switches the form to its
' update state. All methods share the class-level cmd, reader and cnt, so cnt must be open and
' each reader closed before the next command runs.
Imports System.Data.OleDb
Partial Public Class realtimebillopen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads bills from saleentrywhoest. On an error the message is shown, and the rows added so
    ''' far stay in the grid. The grid gets focus either way.
    ''' </summary>
    Sub salewholsaleestparty()
        Try
            ' The total is reset before summing because the loop adds onto whatever this box
            ' holds.
            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            ' The select order sets the grid columns: 0 date, 1 invoice number, 2 net amount, 3
            ' account, 4 entry number. saleretailfinalbillopen reads column 4 as the entry number.
            cmd = New OleDb.OleDbCommand("select invdate,invno,netamt,accountname,entryno from saleentrywhoest where accountname=? order by entryno desc", cnt)
            cmd.Parameters.AddWithValue("@accountname", txtaccountname.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4))
                ' The sum is re-parsed from the text box and rounded to 2 places at each row; for
                ' example, net amounts 100.25 and 50.5 give 100.25, then 150.75.
                txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + (reader(2)), 2)
            Loop
            reader.Close()
        Catch ex As Exception
            ' The shared reader is closed here so it is not left open when the next command runs
            ' on cnt.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
        DataGridView1registrationrpt.Select()
    End Sub
    ''' <summary>
    ''' Does the same as salewholsaleestparty, but reads saleentrywho and then marks cancelled
    ''' bills.
    ''' </summary>
    Sub salewholsalepartybill()
        Try
            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            cmd = New OleDb.OleDbCommand("select invdate,invno,netamt,accountname,entryno from saleentrywho where accountname=? order by entryno desc", cnt)
            cmd.Parameters.AddWithValue("@accountname", txtaccountname.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4))
                txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + (reader(2)), 2)
            Loop
            reader.Close()
        Catch ex As Exception
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
        ' This loop sits outside the Try, so it also runs after a failed listing, over whatever
        ' rows were loaded. It issues one query per row, keyed by the entry number in column 4.
        Dim i As Integer
        For i = 0 To DataGridView1registrationrpt.Rows.Count - 1
            cmd = New OleDb.OleDbCommand("select entrytype from saleentrywho where entryno=?", cnt)
            cmd.Parameters.AddWithValue("@entryno", DataGridView1registrationrpt.Rows(i).Cells(4).Value)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                ' Only the exact entry type "Cancel" turns the invoice-number cell red. Rows.Clear
                ' at the start drops colours from an earlier listing.
                If (reader(0) = "Cancel") Then
                    DataGridView1registrationrpt.Rows(i).Cells(1).Style.BackColor = Color.Red
                Else

                End If
            Loop
            reader.Close()
        Next
        DataGridView1registrationrpt.Select()
    End Sub
    Private Sub Button7_KeyDown(ByVal sender As System.Object, ByVal e As KeyEventArgs) Handles Button7.KeyDown
        ' Escape on Button7 sends focus back to the account name box.
        If e.KeyCode = Keys.Escape Then
            txtaccountname.Select()
        End If
    End Sub
    Private Sub DataGridView1registrationrpt_CellContentClick(ByVal sender As System.Object, ByVal e As DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellContentClick

    End Sub

    ''' <summary>
    ''' Needs a current row in the grid. One Try wraps everything, so any failure shows a message
    ''' and leaves saleentry partly filled.
    ''' </summary>
    Sub saleretailfinalbillopen()
        Try
            ' Fields are zeroed or blanked first, so a load that fails midway does not leave the
            ' previous bill's values on the form.
            saleentry.DataGridView1itemsale.Rows.Clear()
            saleentry.txtreceiveamt.Text = 0
            saleentry.txtnetamt.Text = 0
            saleentry.txtamt.Text = 0
            saleentry.txtdis.Text = 0
            saleentry.txtadj.Text = 0
            saleentry.txtrounded.Text = 0

            saleentry.txtmrpvalue.Text = 0
            saleentry.txttotalqty.Text = 0
            saleentry.txtfrieghtamt.Text = 0
            saleentry.txtname.Text = ""
            saleentry.txtaddress1.Text = ""
            saleentry.txtaddress2.Text = ""
            saleentry.txtmobno.Text = ""
            saleentry.txtcashdisper.Text = 0
            saleentry.txtcashdisamt.Text = 0
            saleentry.txttax.Text = 0
            saleentry.txttotalkacha.Text = 0
            saleentry.txtdiskacha.Text = 0
            saleentry.txttaxkacha.Text = 0
            saleentry.txtnetamtkacha.Text = 0

            saleentry.DATETIMEPIKERreg.Select()
            Dim ds As New DataSet
            ' The entry number is put into the SQL text through Val, which keeps only a leading
            ' number; "12abc" becomes 12, and a blank cell becomes 0.
            Dim sql = "select * from saleentry where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & ""
            Dim da As New OleDbDataAdapter(sql, cnt)
            Dim scb As New OleDbCommandBuilder(da)
            da.Fill(ds, "saleentry")
            ' Header fields are read by position. Rows(0) throws when no header row exists, which
            ' jumps to the Catch. Both entry and invoice number take column 0 here and are
            ' replaced further down.
            saleentry.txtentryno.Text = ds.Tables(0).Rows(0)(0)
            saleentry.txtinvno.Text = ds.Tables(0).Rows(0)(0)
            saleentry.txtseries.Text = ds.Tables(0).Rows(0)(2)
            saleentry.DATETIMEPIKERreg.Text = ds.Tables(0).Rows(0)(3)
            saleentry.txttime.Text = ds.Tables(0).Rows(0)(4)
            saleentry.txtname.Text = ds.Tables(0).Rows(0)(5)
            saleentry.txtaddress1.Text = ds.Tables(0).Rows(0)(6)
            saleentry.txtaddress2.Text = ds.Tables(0).Rows(0)(7)
            saleentry.txtmobno.Text = ds.Tables(0).Rows(0)(8)
            saleentry.cmbrefby.Text = ds.Tables(0).Rows(0)(9)
            saleentry.txtnotes.Text = ds.Tables(0).Rows(0)(10)
            saleentry.txtamt.Text = ds.Tables(0).Rows(0)(11)
            saleentry.txtdis.Text = ds.Tables(0).Rows(0)(12)
            saleentry.txttax.Text = ds.Tables(0).Rows(0)(13)
            saleentry.txtadj.Text = ds.Tables(0).Rows(0)(14)
            saleentry.txtfrieghtamt.Text = ds.Tables(0).Rows(0)(15)
            saleentry.txtcashdisper.Text = ds.Tables(0).Rows(0)(16)
            saleentry.txtcashdisamt.Text = ds.Tables(0).Rows(0)(17)
            saleentry.txtrounded.Text = ds.Tables(0).Rows(0)(18)
            saleentry.txtnetamt.Text = ds.Tables(0).Rows(0)(19)
            saleentry.txtreceiveamt.Text = ds.Tables(0).Rows(0)(20)
            saleentry.ComboBox1.Text = ds.Tables(0).Rows(0)(21)
            saleentry.txtpatientregno.Text = ds.Tables(0).Rows(0)(31)
            saleentry.lblusername.Text = ds.Tables(0).Rows(0)(32)
            saleentry.txtageandgender.Text = ds.Tables(0).Rows(0)(34)
            saleentry.DataGridView1itemsale.Rows.Clear()
            ' Non-return lines load first, then return lines, so returns appear below sales.
            ' Fields are placed into grid cells in a new order: field 1 (read below as the product
            ' name) goes to cell 0, field 12 to cell 8, two zeros to cells 21–22, field 0 to cell
            ' 23 and field 24 to cell 28.
            cmd = New OleDb.OleDbCommand("select * from saleentrydetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & " and seriesname<>'RETURN'", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                saleentry.DataGridView1itemsale.Rows.Add(reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(12), reader(9), reader(14), reader(26), reader(10), reader(11), reader(13), reader(16), reader(15), reader(17), reader(18), reader(19), reader(20), 0, 0, reader(0), reader(25), reader(27), reader(28), reader(29), reader(24), reader(30), reader(31))
            Loop
            reader.Close()


            cmd = New OleDb.OleDbCommand("select * from saleentrydetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & " and seriesname='RETURN'", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                saleentry.DataGridView1itemsale.Rows.Add(reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(12), reader(9), reader(14), reader(26), reader(10), reader(11), reader(13), reader(16), reader(15), reader(17), reader(18), reader(19), reader(20), 0, 0, reader(0), reader(25), reader(27), reader(28), reader(29), reader(24), reader(30), reader(31))
            Loop
            reader.Close()
            ' If several detail rows match, the loop leaves the last row's regbillno in the box.
            cmd = New OleDb.OleDbCommand("select regbillno from saleentrydetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                saleentry.txtregbillno.Text = reader(0)
            Loop
            reader.Close()




            Dim x As Integer
            For x = 0 To saleentry.DataGridView1itemsale.Rows.Count - 1
                ' Cell 28 holds detail field 24, and lines with "RETURN" there get brown text.
                If saleentry.DataGridView1itemsale.Rows(x).Cells(28).Value = "RETURN" Then
                    saleentry.DataGridView1itemsale.Rows(x).DefaultCellStyle.BackColor = Color.White
                    saleentry.DataGridView1itemsale.Rows(x).DefaultCellStyle.ForeColor = Color.Brown
                Else
                    saleentry.DataGridView1itemsale.Rows(x).DefaultCellStyle.BackColor = Color.White
                    saleentry.DataGridView1itemsale.Rows(x).DefaultCellStyle.ForeColor = Color.Black
                End If

                ' When the product is found, this check replaces the colour set above: red text if
                ' its sale tax differs from cell 8, black otherwise, so a matching return line
                ' loses its brown. An error here is shown for that row only, and the loop moves
                ' on.
                Try
                    cmd = New OleDb.OleDbCommand("select saletax from productname where productname=?", cnt)
                    cmd.Parameters.AddWithValue("@productname", Convert.ToString(saleentry.DataGridView1itemsale.Rows(x).Cells(0).Value))
                    reader = cmd.ExecuteReader
                    Do While reader.Read = True
                        ' For example, a product saletax of 12 against a cell value of "5" gives
                        ' red text.
                        If reader(0) <> Val(saleentry.DataGridView1itemsale.Rows(x).Cells(8).Value) Then
                            saleentry.DataGridView1itemsale.Rows(x).DefaultCellStyle.BackColor = Color.White
                            saleentry.DataGridView1itemsale.Rows(x).DefaultCellStyle.ForeColor = Color.Red
                        Else
                            saleentry.DataGridView1itemsale.Rows(x).DefaultCellStyle.BackColor = Color.White
                            saleentry.DataGridView1itemsale.Rows(x).DefaultCellStyle.ForeColor = Color.Black
                        End If

                    Loop
                    reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

            Next
            ' This overwrites the invoice and entry numbers loaded from the header with the grid's
            ' invoice and entry numbers.
            saleentry.txtinvno.Text = DataGridView1registrationrpt.CurrentRow.Cells(1).Value
            saleentry.txtentryno.Text = DataGridView1registrationrpt.CurrentRow.Cells(4).Value
            ' Hiding Button1, showing Button2 and setting the label to "Update" put saleentry into
            ' its edit state. The series label takes the series loaded from the header.
            saleentry.Button1.Hide()
            saleentry.Button2.Show()
            saleentry.chkroundoff.Checked = True
            saleentry.Label17.Text = "Update"
            saleentry.lblbillseries.Text = saleentry.txtseries.Text
            saleentry.Button2.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
