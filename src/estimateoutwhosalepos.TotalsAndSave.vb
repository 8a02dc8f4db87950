' Recalculates a wholesale estimate's grid rows and footer totals, works out the amount still due,
' and saves the estimate. On load, the form fills its name, salesman and godown lists, the next
' entry number and the series from the database. It also reads salessetup flags into fields such
' as casebox, lblcalculation, realstock and negativeqtysetup, which later steps read. Saving runs
' in order: date and name checks, bill-type adjustments to cash and online, middlecalsettle,
' dueamatshow and a confirmation. After that come casesprint when casebox is 1, then
' saleetrywhosetup, and, only if erroshow stays 0, stock update, balance, print, a userwork log
' row and a form reset. The shared connection.cmd and connection.reader are reused by every query,
' so each reader is closed before the next one opens.
Imports System.Data.OleDb
Imports System.Data
Imports System.Math
Imports System.Drawing.Printing
Imports System.Security.Cryptography
Partial Public Class estimateoutwhosalepos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each row is computed from its own cells: 18 = 3×4; 9 = 18×5/100 + 6; 10 = 18 − 9; 11 =
    ''' 10×7/100; 12 = 10 + 11. For example, cells 3=2, 4=50, 5=10, 6=5, 7=5 give 18=100, 9=15,
    ''' 10=85, 11=4.25 and 12=89.25. Val turns blank or non-numeric cells into 0, so empty rows add
    ''' nothing.
    ''' </summary>
    Public Sub middlecalsettle()
        ' Its cell writes raise CellValueChanged; the flag keeps middleedit from summing the
        ' footers again in between.
        middleeditrunning = True
        ' Footers and return totals are zeroed before the loop, so running this again rebuilds the
        ' same totals instead of adding onto old ones.
        txtamountfooter.Text = 0
        txtdisfooter.Text = 0
        txttaxamtfooter.Text = 0
        lblbillamt.Text = 0
        lblreturn.Text = 0
        totalamtreturn = 0
        totaldisreturn = 0
        totaltaxreturn = 0
        netamtreturn = 0
        Dim j As Integer = 0
        For j = 0 To DataGridView1sale.Rows.Count - 1
            ' Any row whose cell 17 is not "RETURN" counts as a sale and adds its gross, discount
            ' and tax to the three footer boxes.
            If DataGridView1sale.Rows(j).Cells(17).Value <> "RETURN" Then
                DataGridView1sale.Rows(j).Cells(18).Value = Val(DataGridView1sale.Rows(j).Cells(3).Value) * Val(DataGridView1sale.Rows(j).Cells(4).Value)
                DataGridView1sale.Rows(j).Cells(9).Value = Val(DataGridView1sale.Rows(j).Cells(18).Value) * Val(DataGridView1sale.Rows(j).Cells(5).Value) / 100 + Val(DataGridView1sale.Rows(j).Cells(6).Value)
                DataGridView1sale.Rows(j).Cells(10).Value = Val(DataGridView1sale.Rows(j).Cells(18).Value) - Val(DataGridView1sale.Rows(j).Cells(9).Value)
                DataGridView1sale.Rows(j).Cells(11).Value = Val(DataGridView1sale.Rows(j).Cells(10).Value) * Val(DataGridView1sale.Rows(j).Cells(7).Value) / 100
                DataGridView1sale.Rows(j).Cells(12).Value = Val(DataGridView1sale.Rows(j).Cells(10).Value) + Val(DataGridView1sale.Rows(j).Cells(11).Value)
                txtamountfooter.Text = Val(txtamountfooter.Text) + Val(DataGridView1sale.Rows(j).Cells(18).Value)
                txtdisfooter.Text = Val(txtdisfooter.Text) + Val(DataGridView1sale.Rows(j).Cells(9).Value)
                txttaxamtfooter.Text = Val(txttaxamtfooter.Text) + Val(DataGridView1sale.Rows(j).Cells(11).Value)

            End If
            ' Return rows use the same per-row formulas, but their totals go into the return
            ' fields instead of the footers, so they are subtracted from the bill later.
            If DataGridView1sale.Rows(j).Cells(17).Value = "RETURN" Then
                DataGridView1sale.Rows(j).Cells(18).Value = Val(DataGridView1sale.Rows(j).Cells(3).Value) * Val(DataGridView1sale.Rows(j).Cells(4).Value)
                DataGridView1sale.Rows(j).Cells(9).Value = Val(DataGridView1sale.Rows(j).Cells(18).Value) * Val(DataGridView1sale.Rows(j).Cells(5).Value) / 100 + Val(DataGridView1sale.Rows(j).Cells(6).Value)
                DataGridView1sale.Rows(j).Cells(10).Value = Val(DataGridView1sale.Rows(j).Cells(18).Value) - Val(DataGridView1sale.Rows(j).Cells(9).Value)
                DataGridView1sale.Rows(j).Cells(11).Value = Val(DataGridView1sale.Rows(j).Cells(10).Value) * Val(DataGridView1sale.Rows(j).Cells(7).Value) / 100
                DataGridView1sale.Rows(j).Cells(12).Value = Val(DataGridView1sale.Rows(j).Cells(10).Value) + Val(DataGridView1sale.Rows(j).Cells(11).Value)

                totalamtreturn = Val(totalamtreturn) + Val(DataGridView1sale.Rows(j).Cells(18).Value)
                totaldisreturn = Val(totaldisreturn) + Val(DataGridView1sale.Rows(j).Cells(9).Value)
                totaltaxreturn = Val(totaltaxreturn) + Val(DataGridView1sale.Rows(j).Cells(11).Value)
            End If

            ' Cell 8 shows one of the computed values, chosen by the salessetup code loaded into
            ' lblcalculation: A gives the gross (cell 18), T the amount after discount (cell 10),
            ' N the amount with tax (cell 12). Any other code leaves cell 8 as it was.
            If lblcalculation.Text = "A" Then
                DataGridView1sale.Rows(j).Cells(8).Value = Val(DataGridView1sale.Rows(j).Cells(18).Value)
            End If
            If lblcalculation.Text = "T" Then
                DataGridView1sale.Rows(j).Cells(8).Value = Val(DataGridView1sale.Rows(j).Cells(10).Value)
            End If
            If lblcalculation.Text = "N" Then
                DataGridView1sale.Rows(j).Cells(8).Value = Val(DataGridView1sale.Rows(j).Cells(12).Value)
            End If

        Next
        ' Both nets are amount + tax − discount, rounded to 3 places, and only the sale side adds
        ' txtaddless. Example: footers 100, tax 4.25, discount 15, add/less 0 give 89.25; a return
        ' net of 20 then makes txtnetamt 69.25.
        netamtreturn = Math.Round(Val(totalamtreturn) + Val(totaltaxreturn) - Val(totaldisreturn), 3)
        netamtfinal = Math.Round(Val(txtamountfooter.Text) + Val(txttaxamtfooter.Text) + Val(txtaddless.Text) - Val(txtdisfooter.Text), 3)
        lblreturn.Text = netamtreturn
        lblbillamt.Text = netamtfinal
        txtnetamt.Text = (netamtfinal - netamtreturn)
        middleeditrunning = False
    End Sub
    ''' <summary>
    ''' The due amount is net − (cash + online), rounded to 2 places; for example 69.25 − (50 + 0) =
    ''' 19.25. It reads txtnetamt as it stands, so callers run middlecalsettle first.
    ''' </summary>
    Public Sub dueamatshow()

        txtdusesamt.Text = Math.Round(Val(txtnetamt.Text) - Val(Val(txtcash.Text) + Val(txtonline.Text)), 2)
    End Sub


    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles btnsave.Click
        Label12.Hide()
        ' The entry date is compared as text with today's short-date string, so any difference,
        ' including a format mismatch, asks for confirmation; answering No returns focus to the
        ' date picker without saving.
        If accountwork.DATETIMEPIKER1today.Value.ToShortDateString = DateTimePicker3entry.Text Then
        Else
            If MsgBox("Do You Want To Change Date", vbYesNo + vbInformation) = vbNo Then
                DateTimePicker3entry.Select()
                Exit Sub
            End If
        End If
        ' Only an empty name or a single space is rejected here; the reset after a save leaves a
        ' single space, so a new name is required.
        If txtname.Text = " " Or txtname.Text = "" Then
            MsgBox("<-- Please Enter Account Name -->")
            txtname.Select()
            Exit Sub
        End If
        ' Credit bills zero cash and online so that the whole net stays due. OTHER unlocks both
        ' boxes for manual split payment. Only the listed spellings match.
        If cmbbilltype.Text = "Credit" Or cmbbilltype.Text = "CREDIT" Then
            txtcash.Text = 0
            txtonline.Text = 0
        End If
        If cmbbilltype.Text = "OTHER" Then
            txtcash.Enabled = True
            txtonline.Enabled = True
        End If
        ' Recalculating before the CASH branch copies a fresh net into txtcash, so a cash bill
        ' ends with a due of 0 in dueamatshow.
        middlecalsettle()
        ckhroundedoff.Checked = True
        If cmbbilltype.Text = "CASH" Or cmbbilltype.Text = "Cash" Then
            txtcash.Text = txtnetamt.Text
        End If
        dueamatshow()

        If MsgBox("DO YOU WANT TO SAVE", vbYesNo + vbInformation) = vbYes Then
            ' casebox comes from the pointofsalecase setup column and is read on load; casesprint
            ' runs before the estimate is written.
            If casebox = 1 Then
                casesprint()
            End If
            saleetrywhosetup()


            ' Stock, balance, printing and the log run only when erroshow is still 0 after
            ' saleetrywhosetup. It is cleared afterwards so the next save starts at 0.
            If erroshow = 0 Then
                salestockupdatewho()

                accountbalace()
                winprint()
                ' OleDb binds "?" markers by position, not by name, so the eight AddWithValue
                ' calls must stay in the same order as the remaining userwork columns; the entry
                ' number fills two of them.
                connection.cmd = New OleDbCommand("insert into userwork values('POS-SALE EST','NEW',?,?,?,?,?,?,?,?)", cnt)
                connection.cmd.Parameters.AddWithValue("?", txtentryno.Text)
                connection.cmd.Parameters.AddWithValue("?", DateTimePicker3entry.Text)
                connection.cmd.Parameters.AddWithValue("?", txtentryno.Text)
                connection.cmd.Parameters.AddWithValue("?", txtname.Text)
                connection.cmd.Parameters.AddWithValue("?", Val(txtnetamt.Text))
                connection.cmd.Parameters.AddWithValue("?", accountwork.lblusername.Text)
                connection.cmd.Parameters.AddWithValue("?", accountwork.lbltime.Text)
                connection.cmd.Parameters.AddWithValue("?", accountwork.DATETIMEPIKER1today.Value.ToShortDateString)
                connection.cmd.ExecuteNonQuery()
                MsgBox("<---- Success ---->")
                ' Walk-in names in these exact spellings are kept for the next estimate; any other
                ' name is cleared to a single space so the name check stops a save until a new one
                ' is entered.
                If txtname.Text = "Cash Sale" Or txtname.Text = "Counter Sale" Or txtname.Text = "counter sale" Or txtname.Text = "CASH SALE" Or txtname.Text = "COUNTER SALE" Then
                Else
                    txtname.Text = " "
                End If

                txtaddress1.Text = " "
                txtmobileno.Text = 0
                txtamountfooter.Text = 0
                txtdisfooter.Text = 0
                txttaxamtfooter.Text = 0
                txtnetamt.Text = 0
                RichTextBox1.Text = "-"
                txtaddress2.Text = " "
                txtgstno.Text = " "
                txtnotesbill.Text = " "
                RichTextBox2shipto.Hide()
                RichTextBox2shipto.Text = "Ship To"
                DataGridView1sale.Rows.Clear()
                DataGridView1.Rows.Clear()
                DataGridView1.Hide()
                ' The next entry number is the current one plus 1 rather than a new max+1 query,
                ' so it assumes no other save happened meanwhile.
                txtentryno.Text = Val(txtentryno.Text) + 1
                DateTimePicker3entry.Select()
            End If
            erroshow = 0
        End If
    End Sub

    ''' <summary>
    ''' Each list query reads column 0 into a combo box and closes the reader before the next query
    ''' reuses the shared command and reader. The settings block runs only after the series check
    ''' passes.
    ''' </summary>
    Private Sub opticalbill_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        DataGridView4mobbilldues.Hide()
        RichTextBox2.Hide()
        RichTextBox2shipto.Hide()
        Label112.Hide()
        txtseries.Hide()
        DateTimePicker1.Enabled = False
        txtbarcodeno.Hide()
        GroupBox7item.Hide()
        GroupBox7batchdetails.Hide()
        DataGridView4posgride.Hide()
        GroupBox7itemgride.Hide()
        DataGridView3.Hide()
        Label62.Hide()

        txtfreeqty.Hide()
        Label58.Hide()
        GroupBox6.Hide()
        DataGridView1.Hide()
        Label96.Hide()
        txtcash.Enabled = False
        txtonline.Enabled = False
        GroupBox2.Hide()
        GroupBox4.Hide()
        GroupBox5.Hide()
        DataGridView3.Hide()
        connection.cmd = New OleDbCommand("select accname from accountnameentry where accgroup='PARTY-SUNDRY DEB' order by accname asc", cnt)
        connection.reader = connection.cmd.ExecuteReader
        While connection.reader.Read

            txtname.Items.Add(connection.reader(0))

        End While
        connection.reader.Close()

        connection.cmd = New OleDbCommand("select accname from accountnameentry where accgroup='PERSON' order by accname asc", cnt)
        connection.reader = connection.cmd.ExecuteReader
        While connection.reader.Read

            cmbsalesman.Items.Add(connection.reader(0))

        End While
        connection.reader.Close()

        ' max(entryno)+1 returns a single row that is NULL when the table is empty, which becomes
        ' entry number 1.
        connection.cmd = New OleDbCommand("select max(entryno)+1 from saleentrywhoest", cnt)
        connection.reader = connection.cmd.ExecuteReader
        While connection.reader.Read
            If IsDBNull(connection.reader(0)) Then
                txtentryno.Text = 1
            Else
                txtentryno.Text = connection.reader(0)
            End If

        End While
        connection.reader.Close()
        ' A NULL series name shows a message and leaves Load early, after closing the reader. This
        ' skips the godown list, all salessetup settings and the date check. If no row matches,
        ' txtseries simply keeps its text.
        connection.cmd = New OleDbCommand("select invname from invno where billtype='WHOLSALE STOCKOUT'", cnt)
        connection.reader = connection.cmd.ExecuteReader
        While connection.reader.Read
            If IsDBNull(connection.reader(0)) Then
                txtseries.Text = "Seires"
                If txtseries.Text = "Seires" Then
                    MsgBox("< Please Add Series Name Sale Entry >")
                    connection.reader.Close()
                    Exit Sub
                End If
            Else
                txtseries.Text = connection.reader(0)
            End If
        End While
        connection.reader.Close()
        connection.cmd = New OleDbCommand("select godownname from godownname", cnt)
        connection.reader = connection.cmd.ExecuteReader
        While connection.reader.Read

            cmbgodownbranchname.Items.Add(connection.reader(0))

        End While
        connection.reader.Close()

        Try
            ' Columns are read by position, 0 to 17, in the order of this select list, so adding
            ' or reordering columns in the select changes which setting each reader index means.
            connection.cmd = New OleDbCommand("select pointofsaleserialno,pointofsalemode,pointofsalestock,pointofsalefree,pointofsalecase,pointofsalebatch,negativeqtysale,pointofsaleautobarcode,pointofsaleinclusiverate,qrcodebillpayment,qrcodebilldetail,pointofsalecursor,wholsalepossalecalc,batchname,salesmanshohide,salegstnoshowhide,godownbranchnoyes,salewholposretail from salessetup", cnt)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                If connection.reader(0) = 1 Then
                    chkitemserialno.Checked = True
                    pointofsaleserial = 1
                Else
                    chkitemserialno.Checked = False
                    pointofsaleserial = 0
                End If
                If connection.reader(1) = 1 Then
                    GroupBox3.Show()
                Else
                    GroupBox3.Hide()
                End If
                If connection.reader(2) = 1 Then
                    realstock = 1
                    DataGridView3.Columns(1).HeaderText = "Qty"
                Else
                    realstock = 0
                    DataGridView3.Columns(1).HeaderText = "-"

                End If
                If connection.reader(3) = 1 Then
                    freeqty = 1
                    txtfreeqty.Show()
                    Label58.Show()
                Else
                    freeqty = 0
                    txtfreeqty.Hide()
                    Label58.Hide()
                End If
                If connection.reader(4) = 1 Then
                    casebox = 1
                    GroupBox6.Show()
                Else
                    casebox = 0
                    GroupBox6.Hide()
                End If
                ' The grid is hidden in both branches; batchshow and CheckBox3 take opposite
                ' values.
                If connection.reader(5) = 1 Then
                    batchshow = 1
                    CheckBox3.Checked = False
                    DataGridView3.Hide()
                Else
                    batchshow = 0
                    CheckBox3.Checked = True
                    DataGridView3.Hide()
                End If
                ' negativeqtysetup, incusiverate and stopcursor take raw column values without a
                ' 0/1 test, so whatever the table holds is passed through.
                negativeqtysetup = connection.reader(6)
                If connection.reader(7) = 1 Then
                    chkbarcodebill.Checked = True
                    txtbarcodeno.Show()
                Else
                    chkbarcodebill.Checked = False
                    txtbarcodeno.Hide()
                End If

                incusiverate = connection.reader(8)
                If connection.reader(9) = 1 Then
                    ckhqrcode.Checked = True
                Else
                    ckhqrcode.Checked = False
                End If
                If connection.reader(10) = 1 Then
                    ckhqrcodebilldetails.Checked = True
                Else
                    ckhqrcodebilldetails.Checked = False
                End If
                stopcursor = connection.reader(11)
                ' The code stored here (A, T or N) both sets this column header and picks which
                ' value middlecalsettle writes into cell 8.
                lblcalculation.Text = connection.reader(12)
                If lblcalculation.Text = "A" Then
                    DataGridView1sale.Columns(8).HeaderText = "Amount"
                End If
                If lblcalculation.Text = "T" Then
                    DataGridView1sale.Columns(8).HeaderText = "Taxable(Less Dis)"
                End If
                If lblcalculation.Text = "N" Then
                    DataGridView1sale.Columns(8).HeaderText = "Net Amt"
                End If
                ' The batch label text from setup renames the batch column in both grids and
                ' Label118 at once.
                DataGridView1sale.Columns(1).HeaderText = connection.reader(13)
                DataGridView4batch.Columns(0).HeaderText = connection.reader(13)
                Label118.Text = connection.reader(13)
                If connection.reader(14) = "0" Then
                    Label32.Hide()
                    cmbsalesman.Hide()
                    salesmanshowhide = 0
                Else
                    Label32.Show()
                    cmbsalesman.Show()
                    salesmanshowhide = 1
                End If
                If connection.reader(15) = "0" Then
                    Label6.Hide()
                    txtgstno.Hide()
                Else
                    Label6.Show()
                    txtgstno.Show()
                End If
                If connection.reader(16) = "Y" Then
                    chkgodownbranch.Checked = True
                    cmbgodownbranchname.Enabled = True
                    chkgodownbranch.Show()
                    cmbgodownbranchname.Show()
                Else
                    chkgodownbranch.Checked = False
                    cmbgodownbranchname.Enabled = False
                    chkgodownbranch.Hide()
                    cmbgodownbranchname.Hide()
                End If
                ' A setup value of 1 preloads "CASH SALE", one of the walk-in names that the
                ' post-save reset keeps.
                If connection.reader(17) = 1 Then
                    txtname.Text = "CASH SALE"
                Else
                    txtname.Text = ""
                End If
            End While
        Catch ex As Exception
            ' On a failure the message is shown, Finally closes the reader, and Load carries on
            ' with the lines after the Try.
            MsgBox(ex.Message)
        Finally
            connection.reader.Close()
        End Try
        btnupdate.Hide()
        btndel.Hide()
        ' lblfinancialdayas text is converted to a number here; a negative value moves the entry
        ' date to the financial-year end and warns the user.
        If accountwork.lblfinancialdayas.Text < 0 Then
            DateTimePicker3entry.Text = accountwork.DateTimePicker1endfinan.Text
            MsgBox("!!! Be Care Full > Please Change Financial Year Date !!!")
        End If
        DateTimePicker3entry.Select()
    End Sub

    ''' <summary>
    ''' Pressing Enter is turned into a Tab keystroke, so focus moves to the next control in tab
    ''' order.
    ''' </summary>
    Private Sub txtreceiptno_KeyDown(sender As Object, e As KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtreceiptno_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub txttokentno_KeyDown(sender As Object, e As KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txttokentno_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub txtregno_KeyDown(sender As Object, e As KeyEventArgs)

    End Sub

    Private Sub txtregno_TextChanged(sender As Object, e As EventArgs)

    End Sub
    ''' <summary>
    ''' Pressing Enter moves focus straight to txtaddress1 instead of following the tab order.
    ''' </summary>
    Private Sub txtpatientname_KeyDown(sender As Object, e As KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            txtaddress1.Select()
        Else
        End If
    End Sub

    Private Sub txtpatientname_TextChanged(sender As Object, e As EventArgs)

    End Sub

End Class
