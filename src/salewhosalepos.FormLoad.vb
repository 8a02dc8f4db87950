' Prepares the wholesale point-of-sale form when it loads. It fills the party and salesman lists
' from accountnameentry, proposes the next entry number, and picks the invoice series and godown
' list. It then reads salessetup, which decides which controls are visible and sets form-level
' flags, and a printsetupcui row whose values are copied into print layout variables. Every query
' runs one after another on the shared cmd and reader over cnt, and each reader is closed before
' the next command is built. The settings and print queries sit in one Try block, so a failure
' there shows its message and loading still goes on to the closing steps.
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.SqlClient
Partial Public Class salewhosalepos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Named opticalbill_Load but bound through Handles MyBase.Load, so it runs once each time this
    ''' form is loaded.
    ''' </summary>
    Private Sub opticalbill_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Optional panels, grids and labels start hidden or disabled here, so the salessetup loop
        ' below has to re-show only the ones its flags turn on.
        Me.cmbformatname.Enabled = False
        Me.CheckBox5.Enabled = False
        Me.DataGridView4mobbilldues.Hide()
        Me.RichTextBox2itemdesc.Hide()
        Me.RichTextBox2shipto.Hide()
        Me.Label112.Hide()
        Me.txtseries.Hide()
        Me.DateTimePicker1.Enabled = False
        Me.txtbarcodeno.Hide()
        Me.GroupBox7item.Hide()
        Me.GroupBox7batchdetails.Hide()
        Me.DataGridView4posgride.Hide()
        Me.GroupBox7itemgride.Hide()
        Me.DataGridView3.Hide()
        Me.Label62.Hide()
        Me.txtfreeqty.Hide()
        Me.Label58.Hide()
        Me.GroupBox6.Hide()
        Me.DataGridView1.Hide()
        Me.Label96.Hide()
        Me.txtcash.Enabled = False
        Me.txtonline.Enabled = False
        Me.GroupBox2.Hide()
        Me.GroupBox4.Hide()
        Me.GroupBox5.Hide()
        Me.DataGridView3.Hide()
        ''''party accountname
        cmd = New OleDbCommand("select accname from accountnameentry where accgroup='PARTY-SUNDRY DEB'order by accname asc", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            txtname.Items.Add(reader(0))
        End While
        reader.Close()
        ''''person
        cmd = New OleDbCommand("select accname from accountnameentry where accgroup='PERSON'order by accname asc", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            Me.cmbsalesman.Items.Add(reader(0))
        End While
        reader.Close()
        '''autometic allsetup
        ''entryno
        cmd = New OleDbCommand("select max(entryno)+1 from saleentrywho", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            If IsDBNull(reader(0)) Then
                Me.txtentryno.Text = 1

            Else
                Me.txtentryno.Text = reader(0)
            End If
        End While
        reader.Close()
        ''series
        cmd = New OleDbCommand("select invname from invno where billtype='WHOLSALE TAXBILL'", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            ' A NULL series name shows a prompt and leaves the handler at once, after closing the
            ' reader. The godown list, salessetup flags, print setup, financial-year check and
            ' initial focus are then all skipped for this load.
            If IsDBNull(reader(0)) Then
                Me.txtseries.Text = "Seires"
                If Me.txtseries.Text = "Seires" Then
                    MsgBox("< Please Add Series Name Sale Entry >")
                    reader.Close()
                    Exit Sub
                End If
            Else
                Me.txtseries.Text = reader(0)
            End If
        End While
        reader.Close()
        ''''godown branchcode
        cmd = New OleDbCommand("select godownname from godownname", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            Me.cmbgodownbranchname.Items.Add(reader(0))
        End While
        reader.Close()
        Try
            ' Column positions in this select list are what the reader(n) indexes below rely on.
            ' Adding, removing or reordering a column shifts every later index, so the list and
            ' the indexes must change together.
            cmd = New OleDbCommand("select pointofsaleserialno,pointofsalemode,pointofsalestock,pointofsalefree,pointofsalecase,pointofsalebatch,negativeqtysale,pointofsaleautobarcode,pointofsaleinclusiverate,qrcodebillpayment,qrcodebilldetail,pointofsalecursor,wholsalepossalecalc,batchname,godownbranchnoyes,salesmanshohide,salegstnoshowhide,printdoswin,realtimebalance,saleentryfrightname,saleentryaddlessname,salewholposretail from salessetup", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                ''itemserial
                If reader(0) = 1 Then
                    Me.chkitemserialno.Checked = True
                    pointofsaleserial = 1
                Else
                    Me.chkitemserialno.Checked = False
                    pointofsaleserial = 0
                End If
                ''mode
                If reader(1) = 1 Then

                    Me.GroupBox3.Show()

                Else
                    Me.GroupBox3.Hide()
                End If
                ''stock realstock
                If reader(2) = 1 Then
                    realstock = 1
                    Me.DataGridView3.Columns(1).HeaderText = "Qty"
                Else
                    realstock = 0
                    Me.DataGridView3.Columns(1).HeaderText = "-"
                End If
                ''freeqty
                If reader(3) = 1 Then
                    freeqty = 1
                    Me.txtfreeqty.Show()
                    Me.Label58.Show()
                Else
                    freeqty = 0
                    Me.txtfreeqty.Hide()
                    Me.Label58.Hide()
                End If
                ''case
                If reader(4) = 1 Then
                    casebox = 1
                    Me.GroupBox6.Show()
                Else
                    casebox = 0
                    Me.GroupBox6.Hide()
                End If
                '''batch
                If reader(5) = 1 Then
                    batchshow = 1
                    Me.CheckBox3.Checked = False
                    Me.DataGridView3.Hide()
                Else
                    batchshow = 0
                    Me.CheckBox3.Checked = True
                    Me.DataGridView3.Hide()
                End If
                ' Negative-quantity, inclusive-rate, cursor, print-mode and balance settings are
                ' copied as raw values into form-level variables without any branching here.
                negativeqtysetup = reader(6)
                If reader(7) = 1 Then
                    chkbarcodebill.Checked = True
                    txtbarcodeno.Show()
                Else
                    chkbarcodebill.Checked = False
                    txtbarcodeno.Hide()
                End If
                '''incusive rate
                incusiverate = reader(8)
                ''amount type
                If reader(9) = 1 Then
                    Me.ckhqrcode.Checked = True
                Else
                    Me.ckhqrcode.Checked = False
                End If

                ''qrcodebilldes
                If reader(10) = 1 Then
                    Me.ckhqrcodebilldetails.Checked = True
                Else
                    Me.ckhqrcodebilldetails.Checked = False
                End If
                ''pos cursor stop
                stopcursor = reader(11)
                '''calaaulation
                Me.lblcalculation.Text = reader(12)
                ''calcaulation
                If lblcalculation.Text = "A" Then
                    Me.DataGridView1sale.Columns(8).HeaderText = "Amount"
                    Me.Label125.Text = "Amount"
                End If
                If lblcalculation.Text = "T" Then
                    Me.DataGridView1sale.Columns(8).HeaderText = "Taxable(Less Dis)"
                    Me.Label125.Text = "Taxable(Less Dis)"
                End If
                If lblcalculation.Text = "N" Then
                    Me.DataGridView1sale.Columns(8).HeaderText = "Net Amt"
                    Me.Label125.Text = "Net Amt"
                End If
                '''itemname
                Me.DataGridView1sale.Columns(1).HeaderText = reader(13)
                Me.DataGridView4batch.Columns(0).HeaderText = reader(13)
                Me.Label118.Text = reader(13)
                '''godownwaisebranch
                If reader(14) = "Y" Then
                    Me.CheckBox5.Checked = True
                    Me.cmbgodownbranchname.Enabled = True
                    Me.CheckBox5.Show()
                    Me.cmbgodownbranchname.Show()
                Else
                    Me.CheckBox5.Checked = False
                    Me.cmbgodownbranchname.Enabled = False
                    Me.CheckBox5.Hide()
                    Me.cmbgodownbranchname.Hide()
                End If
                ''''salesman
                If reader(15) = "0" Then
                    Me.Label32.Hide()
                    Me.cmbsalesman.Hide()
                    salesmanshowhide = 0
                Else
                    Me.Label32.Show()
                    Me.cmbsalesman.Show()
                    salesmanshowhide = 1
                End If
                ''account gst
                If reader(16) = "0" Then
                    Me.Label6.Hide()
                    Me.txtgstno.Hide()

                Else
                    Me.Label6.Show()
                    Me.txtgstno.Show()
                End If
                '''print doswin
                printdoswin = reader(17)
                ''realtimebalanceshow
                realtimebalanceshow = reader(18)
                ' Freight and add/less captions come straight from salessetup, so those labels
                ' show whatever names the setup row holds.
                Me.Label131friehgt.Text = reader(19)
                Me.Label43ledd.Text = reader(20)
                ''default cash sale
                If reader(21) = 1 Then
                    Me.txtname.Text = "CASH SALE"
                End If
                '''printsetup
                ''format
            End While
            reader.Close()
            ' Loads the report names available for POSBILL; cmbformatname was disabled at the
            ' start and stays disabled here.
            cmd = New OleDbCommand("select rptname from invoicebillfortmat where billtype='POSBILL'", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                Me.cmbformatname.Items.Add(reader(0))
            End While
            reader.Close()
            ' Reads the 'DEFULT' print layout. It has fourteen elements of five columns each,
            ' always in the order text, font size, left/right offset, up/down offset and on/off,
            ' which gives indexes 0 to 69. If no row matches, the print variables keep whatever
            ' values they already held.
            cmd = New OleDbCommand("select printheadname,printheadsize,printheadleftright,printheadupdown,printheadonoff,companyname, companyfontsize, companyleftright, companyupdown,companyonoff,companyadd1,companyadd1fontsize,companyadd1leftright,companyadd1updown,companyadd1onoff,companyadd2,companyadd2fontsize,companyadd2leftright,companyadd2updown,companyadd2onoff,companyemail,companyemailfontsize,companyemailleftright,companyemailupdown,companyemailonoff,companywebsite,companywebsitefontsize,companywebsiteleftright,companywebsiteupdown,companywebsiteonoff,companymobno, companymobnofontsize, companymobnoleftright, companymobnoupdown, companymobnoonoff,companydlno, companydlnofontsize, companydlnoleftright, companydlnoupdown, companydlnoonoff,companygstno, companygstnofontsize, companygstnoleftright, companygstnoupdown, companygstnoonoff,companyfoodno, companyfoodnofontsize, companyfoodnoleftright, companyfoodnoupdown, companyfoodnoonoff,companyline1,companyline1fontsize,companyline1leftright,companyline1updown,companyline1onoff,companyline2,companyline2fontsize,companyline2leftright,companyline2updown,companyline2onoff,companyline3,companyline3fontsize,companyline3leftright,companyline3updown,companyline3onoff,itemheadername,itemheaderfontsize,itemheaderleftright,itemheaderupdown,itemheaderonoff  from printsetupcui where formatname='DEFULT'", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                ''*print head
                printheadname = reader(0)
                printheadsize = reader(1)
                printheadleftright = reader(2)
                printheadupdown = reader(3)
                printheadonoff = reader(4)
                '''*company name
                companyname = reader(5)
                companysize = reader(6)
                companyleftright = reader(7)
                companyupdown = reader(8)
                companyonoff = reader(9)
                '''*company add1
                companyadd1 = reader(10)
                companyadd1fontsize = reader(11)
                companyadd1leftright = reader(12)
                companyadd1updown = reader(13)
                companyadd1onoff = reader(14)
                '''*company add2
                companyadd2 = reader(15)
                companyadd2fontsize = reader(16)
                companyadd2leftright = reader(17)
                companyadd2updown = reader(18)
                companyadd2onoff = reader(19)
                '''*company email
                companyemail = reader(20)
                companyemailfontsize = reader(21)
                companyemailleftright = reader(22)
                companyemailupdown = reader(23)
                companyemailonoff = reader(24)
                '''*company website
                companywebsite = reader(25)
                companywebsitefontsize = reader(26)
                companywebsiteleftright = reader(27)
                companywebsiteupdown = reader(28)
                companywebsiteonoff = reader(29)
                '''*company mob no
                companymobno = reader(30)
                companymobnofontsize = reader(31)
                companymobnoleftright = reader(32)
                companymobnoupdown = reader(33)
                companymobnoonoff = reader(34)
                '''*company dl no
                companydlno = reader(35)
                companydlnofontsize = reader(36)
                companydlnoleftright = reader(37)
                companydlnoupdown = reader(38)
                companydlnoonoff = reader(39)
                '''*company gst no
                companygstno = reader(40)
                companygstnofontsize = reader(41)
                companygstnoleftright = reader(42)
                companygstnoupdown = reader(43)
                companygstnoonoff = reader(44)
                '''*company fssai no
                companyfoodno = reader(45)
                companyfoodnofontsize = reader(46)
                companyfoodnoleftright = reader(47)
                companyfoodnoupdown = reader(48)
                companyfoodnoonoff = reader(49)
                '''line1
                companyline1 = reader(50)
                companyline1fontsize = reader(51)
                companyline1leftright = reader(52)
                companyline1updown = reader(53)
                companyline1onoff = reader(54)
                ''''line2
                companyline2 = reader(55)
                companyline2fontsize = reader(56)
                companyline2leftright = reader(57)
                companyline2updown = reader(58)
                companyline2onoff = reader(59)
                ''''line3
                companyline3 = reader(60)
                companyline3fontsize = reader(61)
                companyline3leftright = reader(62)
                companyline3updown = reader(63)
                companyline3onoff = reader(64)
                '''itemname
                itemheadername = reader(65)
                itemheaderfontsize = reader(66)
                itemheaderleftright = reader(67)
                itemheaderupdown = reader(68)
                itemheaderonoff = reader(69)
            End While
            reader.Close()
        Catch ex As Exception
            ' Any exception raised in the settings or print block, such as a NULL that cannot be
            ' compared with 1, is only shown in a message box; the lines after the Try still run.
            MsgBox(ex.Message)
        End Try
        ' Update and delete stay hidden on load, so the form opens ready for a new entry rather
        ' than editing an existing one.
        Me.btnupdate.Hide()
        Me.btndel.Hide()
        '''financial year auto date change
        If accountwork.lblfinancialdayas.Text < 0 Then
            Me.DateTimePicker3entry.Text = accountwork.DateTimePicker1endfinan.Text
            MsgBox("!!! Be Care Full > Please Change Financial Year Date !!!")
        End If
        '''focus logic
        Me.DateTimePicker3entry.Select()
    End Sub
    ''' <summary>
    ''' Enter is turned into a Tab keystroke, so focus moves to the next control in tab order.
    ''' </summary>
    Private Sub txtreceiptno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtreceiptno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Same Enter-to-Tab move as the receipt number field, so the next control in tab order gets
    ''' focus.
    ''' </summary>
    Private Sub txttokentno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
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
    ''' Here Enter jumps straight to txtaddress1 instead of following the tab order; other keys are
    ''' left alone.
    ''' </summary>
    Private Sub txtpatientname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            Me.txtaddress1.Select()
        Else
        End If

    End Sub

    Private Sub txtpatientname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


End Class
