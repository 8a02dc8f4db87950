' Builds a group-wise outstanding view: Button15 loads the accounts of the chosen group into
' DataGridView1 with debit and credit columns and a closing total row. The KeyUp handler calls
' accountinfo, which fills the detail labels for the highlighted account. Button12 copies the grid
' into the reporta table and opens printshow. Button1 builds a WhatsApp dues message, and Button16
' writes the grid to an Excel workbook on the desktop. All database work goes through the shared
' connection cnt and the shared cmd and reader fields, so each reader is closed before the next
' command runs.
Imports System.Data.OleDb
Partial Public Class ladgeraccount
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The dropdown for this combo opens as soon as it gets focus (see cmbarea_GotFocus).
    ''' </summary>
    Friend WithEvents cmbarea As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' These labels show one account's master details; accountinfo resets them to "-" or 0 before
    ''' each lookup.
    ''' </summary>
    Friend WithEvents lblbillingon As System.Windows.Forms.Label
    Friend WithEvents lblpanno As System.Windows.Forms.Label
    Friend WithEvents lblemaiid As System.Windows.Forms.Label
    Friend WithEvents lblcityname As System.Windows.Forms.Label
    Friend WithEvents lblpincode As System.Windows.Forms.Label
    Friend WithEvents lblmobno As System.Windows.Forms.Label
    Friend WithEvents lblhqtarea As System.Windows.Forms.Label
    Friend WithEvents lbladd2 As System.Windows.Forms.Label
    Friend WithEvents lbladd1 As System.Windows.Forms.Label
    Friend WithEvents lblstate As System.Windows.Forms.Label
    Friend WithEvents lblgstin As System.Windows.Forms.Label
    Friend WithEvents lbldlno As System.Windows.Forms.Label
    Friend WithEvents lbloppdate As System.Windows.Forms.Label
    Friend WithEvents lbloppcramt As System.Windows.Forms.Label

    ''' <summary>
    ''' Rows are removed by restarting the loop, because RemoveAt shifts the later rows up and the
    ''' For bound was fixed when the loop began.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
Lable1:
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            ' The spacer row added by Button15 does not match here, so it stays in the grid and is
            ' inserted below with empty text values.
            If DataGridView1.Rows(i).Cells(1).Value = "Total :" Then
                DataGridView1.Rows.RemoveAt(i)
                GoTo Lable1
            End If
        Next
        Try
            ' reporta is emptied first so that the printed report only holds this run's rows.
            cmd = New OleDbCommand("delete from reporta", cnt)
            cmd.ExecuteNonQuery()
            For j As Integer = 0 To DataGridView1.Rows.Count - 1
                ' Each account's add1 is looked up by name and written into column 6, which is
                ' then saved as r17.
                cmd = New OleDbCommand("select add1 from accountnameentry where accname=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(j).Cells(1).Value & "")
                reader = cmd.ExecuteReader
                While reader.Read
                    DataGridView1.Rows(j).Cells(6).Value = reader.Item(0)
                End While
                ' The reader is closed before the insert, since the same connection is reused for
                ' the next command.
                reader.Close()
                cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r17) values(?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                ' r1 to r4 repeat the company header on every row, r5 to r9 take grid columns 1 to
                ' 5, and r10 to r12 take the totals shown in the three text boxes.
                cmd.Parameters.AddWithValue("?", accountwork.Labelcompany.Text)
                cmd.Parameters.AddWithValue("?", accountwork.Labeladdress1.Text)
                cmd.Parameters.AddWithValue("?", accountwork.Labeladdress1.Text)
                cmd.Parameters.AddWithValue("?", accountwork.Labelmobileno.Text)
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(j).Cells(1).Value & "")
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(j).Cells(2).Value & "")
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(j).Cells(3).Value & "")
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(j).Cells(4).Value & "")
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(j).Cells(5).Value & "")
                cmd.Parameters.AddWithValue("?", txtdr.Text)
                cmd.Parameters.AddWithValue("?", txtcr.Text)
                cmd.Parameters.AddWithValue("?", txtbal.Text)
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(j).Cells(6).Value & "")
                cmd.ExecuteNonQuery()
            Next
            ' printshow reads this label text to decide which report to show.
            printshow.Label1printshow.Text = "groupoutstanding"
            printshow.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub DataGridView1_KeyUp(sender As Object, e As KeyEventArgs) Handles DataGridView1.KeyUp
        ' KeyUp fires after arrow-key movement has already changed CurrentRow, so the details
        ' follow the highlighted row.
        accountinfo()
    End Sub
    Private Sub cmbarea_GotFocus(sender As Object, e As EventArgs) Handles cmbarea.GotFocus
        cmbarea.DroppedDown = True
    End Sub
    Private Sub cmbarea_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbarea.SelectedIndexChanged
    End Sub
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        Try
            ' The grid, the total boxes and the running totals are cleared so that a reload does
            ' not add to earlier figures.
            DataGridView1.Rows.Clear()
            txtdr.Text = 0 : txtcr.Text = 0 : txtbal.Text = 0
            cramttotal = 0 : dramttotal = 0 : balance = 0 : totop = 0 : totdr = 0 : totc = 0 : totb = 0 : partymob = 0
            ' The EMPLOY group reads from employname, filtered by a contains-match on lblsearch,
            ' and fills only four columns, so the debit and credit cells stay empty and add 0 to
            ' the totals.
            If cmbgroupname.Text = "EMPLOY" Then
                cmd = New OleDbCommand("select empolynameid,fullname,primerpost,mob1 from employname where fullname like ? order by fullname asc", cnt)
                cmd.Parameters.AddWithValue("?", "%" & lblsearch.Text & "%")
                reader = cmd.ExecuteReader
                While reader.Read
                    DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3))
                End While
                reader.Close()
            Else
                ' Because accgroup must equal both the literal and the parameter, this query
                ' returns rows only when the supplier group is selected. Its balance goes into
                ' column 5 (credit) and column 4 is 0.
                cmd = New OleDbCommand("select idno,accname,accgroup,mob1,0,balanceamt from accountnameentry where  accgroup='SUPPLIER-SUNDRY CRE' and accgroup=? order by accname asc", cnt)
                cmd.Parameters.AddWithValue("?", cmbgroupname.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5))
                End While
                reader.Close()
                ' This is the complement for every other group: the balance goes into column 4
                ' (debit) and column 5 is 0. For any selected group, only one of the two queries
                ' returns rows.
                cmd = New OleDbCommand("select idno,accname,accgroup,mob1,balanceamt,0 from accountnameentry where  accgroup<>'SUPPLIER-SUNDRY CRE' and accgroup=? order by accname asc", cnt)
                cmd.Parameters.AddWithValue("?", cmbgroupname.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5))
                End While
                reader.Close()
            End If
            For i As Integer = 0 To DataGridView1.Rows.Count - 1
                ' Each loaded account's id is written into saleentrydetail rows with a matching
                ' account name, so loading a group also changes the database.
                cmd = New OleDbCommand("update saleentrydetail set accountcode=? where accountname=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(0).Value)
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(1).Value & "")
                cmd.ExecuteNonQuery()
            Next
            For i As Integer = 0 To DataGridView1.Rows.Count - 1
                ' Val turns an empty or non-numeric cell into 0. For example, debit cells 100 and
                ' 250 give totdr = 350.
                totdr += Val(DataGridView1.Rows(i).Cells(4).Value)
                totc += Val(DataGridView1.Rows(i).Cells(5).Value)
            Next
            ' A blank spacer row comes first, then the total row with id 0 and "-" in the group
            ' and mobile columns.
            DataGridView1.Rows.Add("")
            DataGridView1.Rows.Add(0, "Total :", "-", "-", Val(totdr), Val(totc))
            txtdr.Text = Val(totdr) : txtcr.Text = Val(totc) : txtbal.Text = Val(totb)
            ' The checkbox is set just before it is tested, so after a load the id column is
            ' hidden.
            CheckBox1.Checked = True
            If CheckBox1.Checked Then
                DataGridView1.Columns(0).Visible = False
            Else
                DataGridView1.Columns(0).Visible = True
            End If
            ' The count covers every row in accountnameentry, not only the loaded group.
            cmd = New OleDbCommand("select count(accname) from accountnameentry", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                Label8.Text = "No Of Account :- " & reader.Item(0)
            End While
            reader.Close()
            DataGridView1.Select()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Sub accountinfo()
        ' The method does nothing unless a row is current and its name cell is not empty.
        If DataGridView1.Rows.Count > 0 AndAlso DataGridView1.CurrentRow.Cells(1).Value <> "" Then
            Try
                ' All labels are reset first, so a failed lookup leaves "-" and 0 rather than the
                ' previous account's details.
                lbldlno.Text = "-"
                lblgstin.Text = "-"
                lblstate.Text = "-"
                lbladd1.Text = "-"
                lbladd2.Text = "-"
                lblhqtarea.Text = "-"
                lblmobno.Text = "-"
                lblcityname.Text = "-"
                lblpincode.Text = "-"
                lblemaiid.Text = "-"
                lblpanno.Text = "-"
                lblbillingon.Text = "-"
                lbloppdate.Text = 0
                lbloppcramt.Text = 0
                ' Returning here leaves the reset values showing for the total row or a
                ' placeholder row.
                If DataGridView1.CurrentRow.Cells(1).Value = "Total :" Or DataGridView1.CurrentRow.Cells(1).Value = "-" Then
                    Exit Sub
                Else
                    Dim dt As New DataSet
                    Dim adp As OleDbDataAdapter
                    Dim sql As String
                    Dim bldr As OleDbCommandBuilder
                    sql = "select dlno,gstin,statename,add1,add2,hqtname,mob1,city,pincode,emailno,panno,billingon,oppamtdate,oppdr,oppcr from accountnameentry where accname=?"
                    adp = New OleDbDataAdapter(sql, cnt)
                    ' The account is matched by name only; the id in column 0 is not used.
                    adp.SelectCommand.Parameters.AddWithValue("?", DataGridView1.CurrentRow.Cells(1).Value & "")
                    bldr = New OleDbCommandBuilder(adp)
                    adp.Fill(dt, "accountnameentry")
                    ' Only the first matching row is used. If no account matches, Rows(0) throws,
                    ' the catch shows the message, and the labels keep their reset values.
                    lbldlno.Text = dt.Tables(0).Rows(0).Item(0)
                    lblgstin.Text = dt.Tables(0).Rows(0).Item(1)
                    lblstate.Text = dt.Tables(0).Rows(0).Item(2)
                    lbladd1.Text = dt.Tables(0).Rows(0).Item(3)
                    lbladd2.Text = dt.Tables(0).Rows(0).Item(4)
                    lblhqtarea.Text = dt.Tables(0).Rows(0).Item(5)
                    lblmobno.Text = dt.Tables(0).Rows(0).Item(6)
                    lblcityname.Text = dt.Tables(0).Rows(0).Item(7)
                    lblpincode.Text = dt.Tables(0).Rows(0).Item(8)
                    lblemaiid.Text = dt.Tables(0).Rows(0).Item(9)
                    lblpanno.Text = dt.Tables(0).Rows(0).Item(10)
                    lblbillingon.Text = dt.Tables(0).Rows(0).Item(11)
                    lbloppdate.Text = dt.Tables(0).Rows(0).Item(12)
                    lbloppdate.Text = dt.Tables(0).Rows(0).Item(13)
                    lbloppcramt.Text = dt.Tables(0).Rows(0).Item(14)
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
        ' Focus goes back to the grid, so key navigation keeps firing KeyUp.
        DataGridView1.Select()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The phone number is the trimmed column 3 value after a fixed prefix. The dues amount is
        ' column 4 minus column 5 (for example 500 and 200 give 300), and both parts are escaped
        ' with Uri.EscapeDataString before the URL is opened.
        Process.Start("https://api.whatsapp.com/send?phone=91" & Uri.EscapeDataString((DataGridView1.CurrentRow.Cells(3).Value & "").Trim()) & "&text=Hi%20%20%20" & Uri.EscapeDataString("Dear Sir : " & DataGridView1.CurrentRow.Cells(1).Value & " ,Your Dues Amt : " & Val(DataGridView1.CurrentRow.Cells(4).Value) - Val(DataGridView1.CurrentRow.Cells(5).Value) & " ,Please Clear Dues Amt And Smooth Working Start , Reguard : " & accountwork.Labelcompany.Text) & "%20%F0%9F%91%8B")
    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs)
        ' An Excel instance is started through Office interop; the Finally block quits it whether
        ' or not the export succeeds.
        Dim oApp As Microsoft.Office.Interop.Excel._Application = New Microsoft.Office.Interop.Excel.ApplicationClass
        Dim oBook As Microsoft.Office.Interop.Excel._Workbook = oApp.Workbooks.Add
        Dim oSheet As Microsoft.Office.Interop.Excel._Worksheet = Nothing
        Try
            oSheet = oBook.ActiveSheet
            oSheet.Name = "ExportedFromDatGrid"
            Dim rowIndex As Integer = 1
            Dim colIndex As Integer = 1
            Dim vis As Integer = 0
            ' A cell in the first grid row whose back color is orange marks its column for export.
            ' If no such cell exists, vis stays 0 and every column is exported.
            For i As Integer = 0 To DataGridView1.Columns.Count - 1
                If DataGridView1.Rows(0).Cells(i).Style.BackColor = Color.Orange Then
                    vis = 1
                End If
            Next
            For i As Integer = 0 To DataGridView1.Columns.Count - 1
                ' Columns are placed left to right in grid order: orange columns when vis is 1,
                ' all columns when vis is 0. Headers go in sheet row 1.
                If DataGridView1.Rows(0).Cells(i).Style.BackColor = Color.Orange Then
                    If rowIndex = 1 Then
                        oSheet.Cells(rowIndex, colIndex) = DataGridView1.Columns(i).HeaderText
                    End If
                    colIndex = colIndex + 1
                End If
                If vis = 0 Then
                    If rowIndex = 1 Then
                        oSheet.Cells(rowIndex, colIndex) = DataGridView1.Columns(i).HeaderText
                    End If
                    colIndex = colIndex + 1
                End If
            Next
            colIndex = 1
            rowIndex = rowIndex + 1
            For r As Integer = 0 To DataGridView1.Rows.Count - 1
                For c As Integer = 0 To DataGridView1.Columns.Count - 1
                    ' Cell values start on sheet row 2. Orange marking is always read from grid
                    ' row 0, so every row exports the same set of columns.
                    If DataGridView1.Rows(0).Cells(c).Style.BackColor = Color.Orange Then
                        If DataGridView1.Rows(r).Cells(c).Value <> Nothing Then
                            oSheet.Cells(rowIndex, colIndex) = DataGridView1.Rows(r).Cells(c).Value.ToString
                            colIndex = colIndex + 1
                        Else
                            ' An empty cell is written as "0.00" so that each exported row keeps
                            ' the same number of columns.
                            oSheet.Cells(rowIndex, colIndex) = "0.00"
                            colIndex = colIndex + 1
                        End If
                    End If
                    If vis = 0 Then
                        If DataGridView1.Rows(r).Cells(c).Value <> Nothing Then
                            oSheet.Cells(rowIndex, colIndex) = DataGridView1.Rows(r).Cells(c).Value.ToString
                            colIndex = colIndex + 1
                        Else
                            oSheet.Cells(rowIndex, colIndex) = "0.00"
                            colIndex = colIndex + 1
                        End If
                    End If
                Next
                colIndex = 1
                rowIndex = rowIndex + 1
            Next
            ' The workbook is saved under a fixed name in the user's desktop folder.
            oBook.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\Ladger_REPORT.xlsx", AccessMode:=Microsoft.Office.Interop.Excel.XlSaveAsAccessMode.xlNoChange)
            MessageBox.Show("Export Successfull-> Ladger REPORT")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            oApp.Quit()
            oBook = Nothing
            oApp = Nothing
        End Try
    End Sub
End Class
