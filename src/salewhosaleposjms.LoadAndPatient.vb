' Prepares the wholesale POS sale form when it opens, and moves focus when Enter is pressed in
' some text boxes. The load handler first hides or disables many controls. It then runs a series
' of queries through the shared cmd, reader and cnt objects. These fill the customer, salesman,
' godown and bill-format lists, propose the next entry number, read the sale series, and apply the
' sales setup flags to form fields and control visibility. Last, it reads the default print layout
' into form-level fields. Each reader is closed before the next command runs on cnt, because the
' connection serves one open reader at a time.
Imports System.Data
Imports System.Data.OleDb
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.Button
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports GenCode128
Imports KeepAutomation.Barcode.Crystal
Imports QRCoder
Partial Public Class salewhosaleposjms
    Inherits System.Windows.Forms.Form






    ''' <summary>
    ''' The initial hides must come before the setup query, because that query shows some of the
    ''' same controls again (txtfreeqty, GroupBox6, txtbarcodeno, CheckBox5 and others) depending on
    ''' the stored flags.
    ''' </summary>
    Private Sub opticalbill_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        cmbformatname.Enabled = False
        CheckBox5.Enabled = False
        DataGridView4mobbilldues.Hide()

        RichTextBox2itemdesc.Hide()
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




        ' Fills the customer list with account names in the group 'PARTY-SUNDRY DEB', sorted
        ' alphabetically, so the combo lists names in ascending order.
        cmd = New OleDbCommand("select accname from accountnameentry where accgroup='PARTY-SUNDRY DEB'order by accname asc", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read = True
            txtname.Items.Add(reader(0))
        Loop
        reader.Close()

        ' Salesman names come from the same account table, limited to the group 'PERSON'.
        cmd = New OleDbCommand("select accname from accountnameentry where accgroup='PERSON'order by accname asc", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read = True
            cmbsalesman.Items.Add(reader(0))
        Loop
        reader.Close()


        ' MAX over an empty table still returns one row holding NULL, so the first entry becomes
        ' 1. Otherwise a highest entryno of 41 yields 42. The number is only proposed here and is
        ' not reserved in the table.
        cmd = New OleDbCommand("select max(entryno)+1 from saleentrywho", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read = True
            If IsDBNull(reader(0)) Then
                txtentryno.Text = 1
            Else
                txtentryno.Text = reader(0)

            End If
        Loop
        reader.Close()

        ' Reads the series for bill type 'WHOLSALE TAXBILL'. If several rows match, the last one
        ' read wins. If no row matches, txtseries keeps its designer text. A NULL name shows a
        ' message and exits the load handler, so the godown list, the setup flags and the print
        ' layout are not loaded.
        cmd = New OleDbCommand("select invname from invno where billtype='WHOLSALE TAXBILL'", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read = True
            If IsDBNull(reader(0)) Then
                txtseries.Text = "Seires"
                If txtseries.Text = "Seires" Then
                    MsgBox("< Please Add Series Name Sale Entry >")
                    Exit Sub
                End If
            Else
                txtseries.Text = reader(0)
            End If
        Loop
        reader.Close()

        cmd = New OleDbCommand("select godownname from godownname", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read = True
            cmbgodownbranchname.Items.Add(reader(0))
        Loop
        reader.Close()

        ' A failure anywhere in the setup, format or print-layout reads is caught here. The
        ' message is shown and loading continues with the button hiding and the date check.
        Try
            ' The reader indexes used below follow this SELECT list, 0 through 18. Adding or
            ' reordering a column shifts every later index. If salessetup holds more than one row,
            ' the values from the last row are the ones left applied.
            cmd = New OleDbCommand("select pointofsaleserialno,pointofsalemode,pointofsalestock,pointofsalefree,pointofsalecase,pointofsalebatch,negativeqtysale,pointofsaleautobarcode,pointofsaleinclusiverate,qrcodebillpayment,qrcodebilldetail,pointofsalecursor,wholsalepossalecalc,batchname,godownbranchnoyes,salesmanshohide,salegstnoshowhide,printdoswin,realtimebalance from salessetup", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read = True


                ' Flags 0 to 12 are compared numerically against 1, so any value other than 1
                ' takes the off branch.
                If reader(0) = 1 Then
                    chkitemserialno.Checked = True
                    pointofsaleserial = 1
                Else
                    chkitemserialno.Checked = False
                    pointofsaleserial = 0
                End If


                If reader(1) = 1 Then
                    GroupBox3.Show()
                Else

                    GroupBox3.Hide()
                End If

                ' The realstock field and the header of the stock column in DataGridView3 both
                ' follow this flag: "Qty" when it is on, "-" when it is off.
                If reader(2) = 1 Then
                    realstock = 1
                    DataGridView3.Columns(1).HeaderText = "Qty"
                Else
                    realstock = 0
                    DataGridView3.Columns(1).HeaderText = "-"

                End If


                If reader(3) = 1 Then
                    freeqty = 1
                    txtfreeqty.Show()
                    Label58.Show()
                Else
                    freeqty = 0
                    txtfreeqty.Hide()
                    Label58.Hide()

                End If
                If reader(4) = 1 Then
                    casebox = 1
                    GroupBox6.Show()
                Else
                    casebox = 0
                    GroupBox6.Hide()

                End If

                ' CheckBox3 is set to the inverse of the batch flag, so batchshow = 1 unchecks it.
                ' The batch grid stays hidden in both cases.
                If reader(5) = 1 Then
                    batchshow = 1
                    CheckBox3.Checked = False
                    DataGridView3.Hide()
                Else
                    batchshow = 0
                    CheckBox3.Checked = True
                    DataGridView3.Hide()

                End If


                ' The negative-quantity and inclusive-rate settings are stored as read, without
                ' conversion, for use by the sale calculations.
                negativeqtysetup = reader(6)
                If reader(7) = 1 Then
                    chkbarcodebill.Checked = True
                    txtbarcodeno.Show()
                Else
                    chkbarcodebill.Checked = False
                    txtbarcodeno.Hide()
                End If


                incusiverate = reader(8)

                If reader(9) = 1 Then
                    ckhqrcode.Checked = True
                Else
                    ckhqrcode.Checked = False


                End If
                If reader(10) = 1 Then
                    ckhqrcodebilldetails.Checked = True
                Else
                    ckhqrcodebilldetails.Checked = False

                End If

                ' The calculation mode goes into lblcalculation. Only "A", "T" and "N" relabel
                ' column 8 and Label125. Any other value leaves the designer header unchanged.
                stopcursor = reader(11)
                lblcalculation.Text = reader(12)

                If lblcalculation.Text = "A" Then
                    DataGridView1sale.Columns(8).HeaderText = "Amount"
                    Label125.Text = "Amount"
                End If
                If lblcalculation.Text = "T" Then
                    DataGridView1sale.Columns(8).HeaderText = "Taxable(Less Dis)"
                    Label125.Text = "Taxable(Less Dis)"
                End If
                If lblcalculation.Text = "N" Then
                    DataGridView1sale.Columns(8).HeaderText = "Net Amt"
                    Label125.Text = "Net Amt"
                End If
                ' The configured batch name becomes the caption of the sale grid column, the batch
                ' grid column and Label118.
                DataGridView1sale.Columns(1).HeaderText = reader(13)
                DataGridView4batch.Columns(0).HeaderText = reader(13)
                Label118.Text = reader(13)
                ' Unlike the earlier numeric flags, the godown, salesman and GST settings are
                ' compared as text. Only the exact string "Y" enables the godown controls, and
                ' only "0" hides the salesman or GST fields.
                If reader(14) = "Y" Then

                    CheckBox5.Checked = True
                    cmbgodownbranchname.Enabled = True
                    CheckBox5.Show()
                    cmbgodownbranchname.Show()

                Else
                    CheckBox5.Checked = False
                    cmbgodownbranchname.Enabled = False
                    CheckBox5.Hide()
                    cmbgodownbranchname.Hide()
                End If


                If reader(15) = "0" Then
                    Label32.Hide()
                    cmbsalesman.Hide()
                    salesmanshowhide = 0
                Else
                    Label32.Show()
                    cmbsalesman.Show()
                    salesmanshowhide = 1
                End If

                If reader(16) = "0" Then
                    Label6.Hide()
                    txtgstno.Hide()
                Else
                    Label6.Show()
                    txtgstno.Show()
                End If

                printdoswin = reader(17)
                realtimebalanceshow = reader(18)

            Loop
            reader.Close()

            ' Loads report names for bill type 'POSBILL' into cmbformatname, which was disabled at
            ' the start of the handler.
            cmd = New OleDbCommand("select rptname from invoicebillfortmat where billtype='POSBILL'", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                cmbformatname.Items.Add(reader(0))
            Loop
            reader.Close()

            ' Reads the layout of the format 'DEFULT'. The 70 columns come in 14 groups of five:
            ' text, font size, left-right offset, up-down offset and on/off. Group k occupies
            ' indexes 5k to 5k+4; for example, the company address 1 group is indexes 10 to 14.
            cmd = New OleDbCommand("select printheadname,printheadsize,printheadleftright,printheadupdown,printheadonoff,companyname, companyfontsize, companyleftright, companyupdown,companyonoff,companyadd1,companyadd1fontsize,companyadd1leftright,companyadd1updown,companyadd1onoff,companyadd2,companyadd2fontsize,companyadd2leftright,companyadd2updown,companyadd2onoff,companyemail,companyemailfontsize,companyemailleftright,companyemailupdown,companyemailonoff,companywebsite,companywebsitefontsize,companywebsiteleftright,companywebsiteupdown,companywebsiteonoff,companymobno, companymobnofontsize, companymobnoleftright, companymobnoupdown, companymobnoonoff,companydlno, companydlnofontsize, companydlnoleftright, companydlnoupdown, companydlnoonoff,companygstno, companygstnofontsize, companygstnoleftright, companygstnoupdown, companygstnoonoff,companyfoodno, companyfoodnofontsize, companyfoodnoleftright, companyfoodnoupdown, companyfoodnoonoff,companyline1,companyline1fontsize,companyline1leftright,companyline1updown,companyline1onoff,companyline2,companyline2fontsize,companyline2leftright,companyline2updown,companyline2onoff,companyline3,companyline3fontsize,companyline3leftright,companyline3updown,companyline3onoff,itemheadername,itemheaderfontsize,itemheaderleftright,itemheaderupdown,itemheaderonoff  from printsetupcui where formatname='DEFULT'", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                '	PRINTHEAD SIZE SETUP
                printheadname = reader(0)
                printheadsize = reader(1)
                printheadleftright = reader(2)
                printheadupdown = reader(3)
                printheadonoff = reader(4)

                companyname = reader(5)
                companysize = reader(6)
                companyleftright = reader(7)
                companyupdown = reader(8)
                companyonoff = reader(9)

                companyadd1 = reader(10)
                companyadd1fontsize = reader(11)
                companyadd1leftright = reader(12)
                companyadd1updown = reader(13)
                companyadd1onoff = reader(14)

                companyadd2 = reader(15)
                companyadd2fontsize = reader(16)
                companyadd2leftright = reader(17)
                companyadd2updown = reader(18)
                companyadd2onoff = reader(19)

                companyemail = reader(20)
                companyemailfontsize = reader(21)
                companyemailleftright = reader(22)
                companyemailupdown = reader(23)
                companyemailonoff = reader(24)

                companywebsite = reader(25)
                companywebsitefontsize = reader(26)
                companywebsiteleftright = reader(27)
                companywebsiteupdown = reader(28)
                companywebsiteonoff = reader(29)

                companymobno = reader(30)
                companymobnofontsize = reader(31)
                companymobnoleftright = reader(32)
                companymobnoupdown = reader(33)
                companymobnoonoff = reader(34)

                companydlno = reader(35)
                companydlnofontsize = reader(36)
                companydlnoleftright = reader(37)
                companydlnoupdown = reader(38)
                companydlnoonoff = reader(39)

                companygstno = reader(40)
                companygstnofontsize = reader(41)
                companygstnoleftright = reader(42)
                companygstnoupdown = reader(43)
                companygstnoonoff = reader(44)

                companyfoodno = reader(45)
                companyfoodnofontsize = reader(46)
                companyfoodnoleftright = reader(47)
                companyfoodnoupdown = reader(48)
                companyfoodnoonoff = reader(49)

                companyline1 = reader(50)
                companyline1fontsize = reader(51)
                companyline1leftright = reader(52)
                companyline1updown = reader(53)
                companyline1onoff = reader(54)

                companyline2 = reader(55)
                companyline2fontsize = reader(56)
                companyline2leftright = reader(57)
                companyline2updown = reader(58)
                companyline2onoff = reader(59)

                companyline3 = reader(60)
                companyline3fontsize = reader(61)
                companyline3leftright = reader(62)
                companyline3updown = reader(63)
                companyline3onoff = reader(64)

                itemheadername = reader(65)
                itemheaderfontsize = reader(66)
                itemheaderleftright = reader(67)
                itemheaderupdown = reader(68)
                itemheaderonoff = reader(69)


            Loop
            reader.Close()

        Catch ex As Exception
            ' Closes a reader left open by the failed step, so that later commands on cnt do not
            ' fail with an open reader.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
        Button2.Hide()
        btndel.Hide()
        ' The label text on the accountwork form is converted to a number for the comparison. A
        ' value such as "-3" copies that form's financial-year end date into the entry date and
        ' shows a warning.
        If accountwork.lblfinancialdayas.Text < 0 Then
            DateTimePicker3entry.Text = accountwork.DateTimePicker1endfinan.Text
            MsgBox("!!! Be Care Full > Please Change Financial Year Date !!!")
        End If
        ' Focus starts on the entry date, which is the first field of the entry sequence.
        DateTimePicker3entry.Select()

    End Sub

    ''' <summary>
    ''' Key code 13 is Enter. Sending Tab makes Enter advance through the form's tab order like Tab
    ''' does.
    ''' </summary>
    Private Sub txtreceiptno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        If e.KeyCode = 13 Then
            SendKeys.Send("{tab}")
        End If

    End Sub

    Private Sub txtreceiptno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)



    End Sub

    Private Sub txttokentno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        If e.KeyCode = 13 Then
            SendKeys.Send("{tab}")
        End If

    End Sub

    Private Sub txttokentno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)



    End Sub

    Private Sub txtregno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)


    End Sub

    Private Sub txtregno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    ''' <summary>
    ''' Enter here jumps straight to txtaddress1 instead of following the tab order, and other keys
    ''' are left to the text box.
    ''' </summary>
    Private Sub txtpatientname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = 13 Then
            txtaddress1.Select()
        Else

        End If

    End Sub



    Private Sub txtpatientname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)




    End Sub



End Class
