' Saves, updates and prints a bijak entry: a header row in bijakentryshort plus product rows from
' DataGridView1 in bijakentrydetail, along with a few small form buttons. All database work goes
' through the shared connection object's cnt, cmd and reader, so each reader is closed before the
' next command runs on that connection. Save takes the next entry number from the table, inserts
' the header and then one detail row per grid row. Update rewrites the header by entry number and
' replaces its detail rows. Both may then call billprintshow, which rebuilds the reporta table
' from the form and opens the printshow form.
Imports System.Windows.Forms.MessageBox
Imports System.Windows.Forms
Imports System.Net.Mail
Partial Public Class bijakentry
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Any change to the miscellaneous amount reruns calculationfooter, so it is recomputed on each
    ''' keystroke.
    ''' </summary>
    Private Sub txtmiscellaneousamt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmiscellaneousamt.TextChanged
        calculationfooter()
    End Sub

    ''' <summary>
    ''' CheckBox1 gates editing of the expense amounts, the advance and the product grid. Checking
    ''' it enables all eight controls and moves focus to the first expense box; unchecking disables
    ''' the same eight.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            txtsulationamt.Enabled = True
            txtlabouramt.Enabled = True
            txtarhatamt.Enabled = True
            txttruckbusamt.Enabled = True
            txtfairamt.Enabled = True
            txtmiscellaneousamt.Enabled = True
            DataGridView1.Enabled = True
            txtadvance.Enabled = True
            txtsulationamt.Select()
        Else
            txtadvance.Enabled = False
            DataGridView1.Enabled = False
            txtsulationamt.Enabled = False
            txtlabouramt.Enabled = False
            txtarhatamt.Enabled = False
            txttruckbusamt.Enabled = False
            txtfairamt.Enabled = False
            txtmiscellaneousamt.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Closes this form without saving anything.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' Opens the Windows calculator from its fixed system path; Shell returns without waiting for
    ''' the calculator to close.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Shell("c:\windows\system32\calc.exe", AppWinStyle.MinimizedFocus)

    End Sub

    ''' <summary>
    ''' Validation stops at the first failing check, in this order: empty grid, empty account name,
    ''' then a van number that is empty or a single space. The save prompt appears only when all
    ''' three pass.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("<--- Please Fill Product Name --- >")
            txtproductname.Select()
        ElseIf txtname.Text = "" Then
            MsgBox("<-- Please Select Account Name -->")
        ElseIf cmbvanno.Text = "" Or cmbvanno.Text = " " Then
            MsgBox("<-- Please Select Van/Truck No -->")
        Else
            If (MsgBox("DO YOU WANT TO SAVE", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes) Then
                Try
                    Dim m, tamt, i As Integer
                    ' MAX(entryno)+1 gives the next number. On an empty table MAX is NULL, so
                    ' numbering starts at 1; for example, a highest stored number of 41 gives 42.
                    ' The value is written into txtentryno and read back for every insert below.
                    connection.cmd = New OleDb.OleDbCommand("select max(entryno)+1 from bijakentryshort", connection.cnt)
                    connection.reader = connection.cmd.ExecuteReader()
                    While (connection.reader.Read())
                        If (IsDBNull(connection.reader(0))) Then
                            txtentryno.Text = 1
                        Else
                            txtentryno.Text = connection.reader(0)
                        End If
                    End While
                    connection.reader.Close()

                    ' The insert names no columns, so the fifteen parameters and the fixed 'BIJAK'
                    ' text must follow the table's column order; OleDb binds the ? markers by
                    ' position, not by name.
                    connection.cmd = New OleDb.OleDbCommand("insert into bijakentryshort values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,'BIJAK' )", connection.cnt)
                    ' Val takes the leading number of the text and yields 0 when there is none.
                    ' For example, "12.5kg" gives 12.5 and "" gives 0, so empty amount boxes are
                    ' saved as zero.
                    connection.cmd.Parameters.AddWithValue("?", Val(txtentryno.Text))
                    connection.cmd.Parameters.AddWithValue("?", datetimepickerentrydate.Text)
                    connection.cmd.Parameters.AddWithValue("?", txtname.Text)
                    connection.cmd.Parameters.AddWithValue("?", cmbvanno.Text)
                    connection.cmd.Parameters.AddWithValue("?", Val(txtsulationamt.Text))
                    connection.cmd.Parameters.AddWithValue("?", Val(txtlabouramt.Text))
                    connection.cmd.Parameters.AddWithValue("?", Val(txtarhatamt.Text))
                    connection.cmd.Parameters.AddWithValue("?", Val(txttruckbusamt.Text))
                    connection.cmd.Parameters.AddWithValue("?", Val(txtfairamt.Text))
                    connection.cmd.Parameters.AddWithValue("?", Val(txtmiscellaneousamt.Text))
                    connection.cmd.Parameters.AddWithValue("?", Val(txtkachibikri.Text))
                    connection.cmd.Parameters.AddWithValue("?", Val(txtnettexp.Text))
                    connection.cmd.Parameters.AddWithValue("?", Val(txtnetsale.Text))
                    connection.cmd.Parameters.AddWithValue("?", Val(txtadvance.Text))
                    connection.cmd.Parameters.AddWithValue("?", Val(txtbankpwawana.Text))
                    connection.cmd.ExecuteNonQuery()
                    ' Inserts one detail row per grid row: the seven grid cells, followed by the
                    ' header's entry number, date, account and van, which tie each row to this
                    ' entry.
                    For i = 0 To DataGridView1.Rows.Count - 1
                        connection.cmd = New OleDb.OleDbCommand("insert into bijakentrydetail values(?,?,?,?,?,?,?,?,?,?,? )", connection.cnt)
                        ' Concatenating with "" turns an empty cell into an empty string rather
                        ' than passing Nothing as the parameter.
                        connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(0).Value)
                        connection.cmd.Parameters.AddWithValue("?", Val(DataGridView1.Rows(i).Cells(1).Value))
                        connection.cmd.Parameters.AddWithValue("?", Val(DataGridView1.Rows(i).Cells(2).Value))
                        connection.cmd.Parameters.AddWithValue("?", Val(DataGridView1.Rows(i).Cells(3).Value))
                        connection.cmd.Parameters.AddWithValue("?", Val(DataGridView1.Rows(i).Cells(4).Value))
                        connection.cmd.Parameters.AddWithValue("?", Val(DataGridView1.Rows(i).Cells(5).Value))
                        connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(6).Value)
                        connection.cmd.Parameters.AddWithValue("?", Val(txtentryno.Text))
                        connection.cmd.Parameters.AddWithValue("?", datetimepickerentrydate.Text)
                        connection.cmd.Parameters.AddWithValue("?", txtname.Text)
                        connection.cmd.Parameters.AddWithValue("?", cmbvanno.Text)
                        connection.cmd.ExecuteNonQuery()
                    Next i
                Catch ex As Exception
                    ' A failure shows only its message. Rows inserted before the failing statement
                    ' remain in the tables.
                    MsgBox(ex.Message)
                End Try
            End If
            ' Runs whether the save was confirmed, declined or failed; the print offer appears
            ' only when CheckBox3 is ticked.
            If CheckBox3.Checked = True Then
                If (MsgBox("DO YOU WANT TO PRINT", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes) Then
                    Call billprintshow()
                End If

            End If
            ' The form is reset for the next entry in every case. The displayed entry number is
            ' advanced by one, but the next save recomputes it from the table anyway. Printing
            ' above happens before this reset, while the grid still holds the rows.
            txtname.Text = ""
            cmbvanno.Text = ""
            txtaddress.Text = ""
            DataGridView1.Rows.Clear()
            txtsulationamt.Text = 0
            txtlabouramt.Text = 0
            txtarhatamt.Text = 0
            txttruckbusamt.Text = 0
            txtfairamt.Text = 0
            txtmiscellaneousamt.Text = 0
            txtkachibikri.Text = 0
            txtnettexp.Text = 0
            txtnetsale.Text = 0
            txtadvance.Text = 0
            txtbankpwawana.Text = 0
            txtentryno.Text = Val(txtentryno.Text) + 1
            DateTimePicker1.Select()
        End If
    End Sub
    ''' <summary>
    ''' Builds the print data. reporta is emptied and then receives one row per grid row, repeating
    ''' the account, van, expense and total fields beside that row's product cells. printshow then
    ''' shows the data with the format chosen in cmbbijakformatprint. An empty grid leaves reporta
    ''' empty.
    ''' </summary>
    Sub billprintshow()
        Dim i As Integer
        Dim hsn As String
        Dim unitname As String
        Dim COMPANY As String
        Dim PACK As String
        Dim bcode As String
        Dim mfgname As String
        ' Clearing first means reporta holds only the entry being printed.
        connection.cmd = New OleDb.OleDbCommand("delete from reporta", connection.cnt)
        connection.cmd.ExecuteNonQuery()
        For i = 0 To DataGridView1.Rows.Count - 1
            ' When several product rows share the name, the locals keep the values of the last row
            ' read; an unknown name leaves them as they were after the previous grid row.
            connection.cmd = New OleDb.OleDbCommand("select hsncode,unitname,companyname,pack1,barcodeno,mfgname from productname where productname=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(0).Value)
            connection.reader = connection.cmd.ExecuteReader()
            While (connection.reader.Read())
                hsn = "" & connection.reader(0)
                unitname = "" & connection.reader(1)
                COMPANY = "" & connection.reader(2)
                PACK = "" & connection.reader(3)
                bcode = "" & connection.reader(4)
                mfgname = "" & connection.reader(5)
            End While
            connection.reader.Close()

            ' Holds twenty-six values matched by position to the column list below. Labeladdress1
            ' is used twice, so r2 and r3 get the same text. The two date pickers are joined as
            ' "from TO to".
            Dim reportvalues() As Object = {login.ComboBox1.Text, greenvegetablework.Labeladdress1.Text, greenvegetablework.Labeladdress1.Text, txtname.Text, txtaddress.Text, DateTimePicker1.Text & " TO " & DateTimePicker2.Text, cmbvanno.Text, DataGridView1.Rows(i).Cells(0).Value, DataGridView1.Rows(i).Cells(1).Value, DataGridView1.Rows(i).Cells(2).Value, DataGridView1.Rows(i).Cells(3).Value, DataGridView1.Rows(i).Cells(4).Value, DataGridView1.Rows(i).Cells(5).Value, txtsulationamt.Text, txtlabouramt.Text, txtarhatamt.Text, txttruckbusamt.Text, txtfairamt.Text, txtmiscellaneousamt.Text, txttotalexp.Text, txtnettexp.Text, txtnetsale.Text, txtkachibikri.Text, txtadvance.Text, txtbankpwawana.Text, txttotalbkg.Text}
            ' The column list skips r15, so the fifteenth value (labour amount) lands in r16.
            ' Every later value also sits one column number above its position, ending with
            ' txttotalbkg in r27.
            connection.cmd = New OleDb.OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", connection.cnt)
            For Each reportvalue As Object In reportvalues
                ' Each value is sent as text, and empty cells become "".
                connection.cmd.Parameters.AddWithValue("?", "" & reportvalue)
            Next

            connection.cmd.ExecuteNonQuery()
        Next i
        printshow.Label1printshow.Text = cmbbijakformatprint.Text
        ' Owning printshow keeps it above this form and makes it close and minimize along with
        ' this form.
        Me.AddOwnedForm(printshow)
        printshow.Show()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Nothing is written unless the user answers Yes, while the print offer below runs either
        ' way.
        If (MsgBox("S U C C E S S - U P D A T E ", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes) Then
            Try
                Dim m, tamt As Integer
                ' entryno is both set and used as the key, with the same value, so the header
                ' keeps its number. If no header has that number, nothing is changed.
                connection.cmd = New OleDb.OleDbCommand("update bijakentryshort set entryno=?,entrydate=?,accountname=?,vanno=?,stationexp=?,labourexp=?,arhatexp=?,truckbusexp=?,otherexp=?,miscellanceousexp=?,kachibikriexp=?,nettexp=?,nettsale=?,advanceamt=?,duesamt=? where entryno=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", Val(txtentryno.Text))
                connection.cmd.Parameters.AddWithValue("?", datetimepickerentrydate.Text)
                connection.cmd.Parameters.AddWithValue("?", txtname.Text)
                connection.cmd.Parameters.AddWithValue("?", cmbvanno.Text)
                connection.cmd.Parameters.AddWithValue("?", Val(txtsulationamt.Text))
                connection.cmd.Parameters.AddWithValue("?", Val(txtlabouramt.Text))
                connection.cmd.Parameters.AddWithValue("?", Val(txtarhatamt.Text))
                connection.cmd.Parameters.AddWithValue("?", Val(txttruckbusamt.Text))
                connection.cmd.Parameters.AddWithValue("?", Val(txtfairamt.Text))
                connection.cmd.Parameters.AddWithValue("?", Val(txtmiscellaneousamt.Text))
                connection.cmd.Parameters.AddWithValue("?", Val(txtkachibikri.Text))
                connection.cmd.Parameters.AddWithValue("?", Val(txtnettexp.Text))
                connection.cmd.Parameters.AddWithValue("?", Val(txtnetsale.Text))
                connection.cmd.Parameters.AddWithValue("?", Val(txtadvance.Text))
                connection.cmd.Parameters.AddWithValue("?", Val(txtbankpwawana.Text))
                connection.cmd.Parameters.AddWithValue("?", Val(txtentryno.Text))
                connection.cmd.ExecuteNonQuery()
                ' Every detail row of the entry is deleted first, so rows removed from the grid do
                ' not survive the update.
                connection.cmd = New OleDb.OleDbCommand("delete from bijakentrydetail where entryno=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", Val(txtentryno.Text))
                connection.cmd.ExecuteNonQuery()
                For m = 0 To DataGridView1.Rows.Count - 1

                    ' After that delete, a match exists only when an earlier grid row in this loop
                    ' had the same product name and sale rate. That stored row is then updated
                    ' with this row's values; otherwise a new row is inserted.
                    connection.cmd = New OleDb.OleDbCommand("select * from bijakentrydetail where entryno=? and productname=? and salerate=?", connection.cnt)
                    connection.cmd.Parameters.AddWithValue("?", Val(txtentryno.Text))
                    connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(m).Cells(0).Value)
                    connection.cmd.Parameters.AddWithValue("?", Val(DataGridView1.Rows(m).Cells(4).Value))
                    connection.reader = connection.cmd.ExecuteReader()
                    If (connection.reader.HasRows) Then
                        ' The reader is closed before the next command runs on the shared
                        ' connection.
                        connection.reader.Close()
                        connection.cmd = New OleDb.OleDbCommand("update bijakentrydetail set productname=?,shortqty=?,mainqty=?,weight=?,salerate=?,totalamt=?,batchno=?,entryno=?,entrydate=?,accountname=?,vanno=? where entryno=? and productname=? and salerate=?", connection.cnt)
                        connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(m).Cells(0).Value)
                        connection.cmd.Parameters.AddWithValue("?", Val(DataGridView1.Rows(m).Cells(1).Value))
                        connection.cmd.Parameters.AddWithValue("?", Val(DataGridView1.Rows(m).Cells(2).Value))
                        connection.cmd.Parameters.AddWithValue("?", Val(DataGridView1.Rows(m).Cells(3).Value))
                        connection.cmd.Parameters.AddWithValue("?", Val(DataGridView1.Rows(m).Cells(4).Value))
                        connection.cmd.Parameters.AddWithValue("?", Val(DataGridView1.Rows(m).Cells(5).Value))
                        connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(m).Cells(6).Value)
                        connection.cmd.Parameters.AddWithValue("?", Val(txtentryno.Text))
                        connection.cmd.Parameters.AddWithValue("?", datetimepickerentrydate.Text)
                        connection.cmd.Parameters.AddWithValue("?", txtname.Text)
                        connection.cmd.Parameters.AddWithValue("?", cmbvanno.Text)
                        connection.cmd.Parameters.AddWithValue("?", Val(txtentryno.Text))
                        connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(m).Cells(0).Value)
                        connection.cmd.Parameters.AddWithValue("?", Val(DataGridView1.Rows(m).Cells(4).Value))
                        connection.cmd.ExecuteNonQuery()
                    Else
                        connection.reader.Close()
                        connection.cmd = New OleDb.OleDbCommand("insert into bijakentrydetail values(?,?,?,?,?,?,?,?,?,?,? )", connection.cnt)
                        connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(m).Cells(0).Value)
                        connection.cmd.Parameters.AddWithValue("?", Val(DataGridView1.Rows(m).Cells(1).Value))
                        connection.cmd.Parameters.AddWithValue("?", Val(DataGridView1.Rows(m).Cells(2).Value))
                        connection.cmd.Parameters.AddWithValue("?", Val(DataGridView1.Rows(m).Cells(3).Value))
                        connection.cmd.Parameters.AddWithValue("?", Val(DataGridView1.Rows(m).Cells(4).Value))
                        connection.cmd.Parameters.AddWithValue("?", Val(DataGridView1.Rows(m).Cells(5).Value))
                        connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(m).Cells(6).Value)
                        connection.cmd.Parameters.AddWithValue("?", Val(txtentryno.Text))
                        connection.cmd.Parameters.AddWithValue("?", datetimepickerentrydate.Text)
                        connection.cmd.Parameters.AddWithValue("?", txtname.Text)
                        connection.cmd.Parameters.AddWithValue("?", cmbvanno.Text)
                        connection.cmd.ExecuteNonQuery()
                    End If
                    connection.reader.Close()
                Next m
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
        ' As with save, the print offer depends only on CheckBox3 and not on whether the update
        ' ran or succeeded.
        If CheckBox3.Checked = True Then
            If (MsgBox("DO YOU WANT TO PRINT", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes) Then
                Call billprintshow()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Changes to the advance rerun calculationfooter, as the miscellaneous amount does.
    ''' </summary>
    Private Sub txtadvance_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtadvance.TextChanged
        calculationfooter()
    End Sub

    ''' <summary>
    ''' CheckBox2 shows or hides DataGridView2 and DataGridView3 together.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            DataGridView2.Show()
            DataGridView3.Show()
        Else
            DataGridView2.Hide()
            DataGridView3.Hide()
        End If
    End Sub

End Class
