' Prepares the credit-note sale form when it opens: it hides or disables controls, fills the
' customer, salesman, godown and print-format lists, proposes the next entry number and reads the
' invoice series. It then applies the single sales setup row, which re-shows some hidden controls
' and sets form-wide flags such as pointofsaleserial, realstock, freeqty, batchshow and
' printdoswin. Finally it loads the default print layout into layout fields. Every query reuses
' connection.cmd and connection.reader on connection.cnt, so each reader is closed before the next
' ExecuteReader. The remaining handlers only move focus on Enter.
Imports System.Data.OleDb
Partial Public Class salewhosaleposcreditnote
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once on the form's Load event, and the order of its steps matters. Controls are first
    ''' put into a default hidden or disabled state, and the setup block further down then shows
    ''' some of them again. For example, txtfreeqty is hidden here and shown at the setup step when
    ''' pointofsalefree is 1. Moving the hiding after the setup read would undo the configuration.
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
        ' Fills the customer list with accounts whose accgroup is 'PARTY-SUNDRY DEB', sorted by
        ' name. Items are appended, so the list order matches the query order.
        connection.cmd = New OleDbCommand("select accname from accountnameentry where accgroup='PARTY-SUNDRY DEB'order by accname asc", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader()
        While connection.reader.Read
            txtname.Items.Add(connection.reader.Item(0))
        End While
        connection.reader.Close()
        ' Fills cmbsalesman with the accounts in the 'PERSON' group. The setup step may later hide
        ' that combo.
        connection.cmd = New OleDbCommand("select accname from accountnameentry where accgroup='PERSON'order by accname asc", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader()
        While connection.reader.Read
            cmbsalesman.Items.Add(connection.reader.Item(0))
        End While
        connection.reader.Close()

        ' Proposes the next entry number as one past the highest stored entryno in saleentrywho.
        ' The aggregate returns one row, so the loop body runs once. For example, a maximum of 41
        ' yields 42.
        connection.cmd = New OleDbCommand("select max(entryno)+1 from saleentrywho", connection.cnt)

        connection.reader = connection.cmd.ExecuteReader()
        While connection.reader.Read
            ' On an empty table MAX gives NULL and NULL+1 stays NULL, so the DBNull branch starts
            ' numbering at 1.
            If IsDBNull(connection.reader.Item(0)) Then
                txtentryno.Text = 1

            Else
                txtentryno.Text = connection.reader.Item(0)

            End If
        End While
        connection.reader.Close()

        ''''''''''''series 
        connection.cmd = New OleDbCommand("select invname from inv_type", connection.cnt)
        ' Reads every invname in inv_type, and each row overwrites txtseries and billformatname,
        ' so the last row read wins. A NULL name falls back to the literal "Seires" as written.
        connection.reader = connection.cmd.ExecuteReader()
        While connection.reader.Read
            If IsDBNull(connection.reader.Item(0)) Then
                txtseries.Text = "Seires"
                billformatname = "Seires"
            Else
                txtseries.Text = connection.reader.Item(0)
                billformatname = connection.reader.Item(0)

            End If
        End While
        connection.reader.Close()

        ' Lists the godown names for cmbgodownbranchname. Whether that combo is visible and
        ' enabled is decided by godownbranchnoyes in the setup row.
        connection.cmd = New OleDbCommand("select godownname from godownname", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader()
        While connection.reader.Read
            cmbgodownbranchname.Items.Add(connection.reader.Item(0))

        End While
        connection.reader.Close()
        ' Only the setup and print-layout queries are guarded. On an error the message is shown
        ' and loading continues with the last steps, so the form still opens, keeping whatever
        ' flags were set before the failure.
        Try '''''''''''''''''''''''setup''''''''''
            ' Columns are read by ordinal, so the position of each name in this select list must
            ' match the Item index used below. If salessetup has several rows, each one is applied
            ' in turn and the last one decides.
            connection.cmd = New OleDbCommand("select pointofsaleserialno,pointofsalemode,pointofsalestock,pointofsalefree,pointofsalecase,pointofsalebatch,negativeqtysale,pointofsaleautobarcode,pointofsaleinclusiverate,qrcodebillpayment,qrcodebilldetail,pointofsalecursor,wholsalepossalecalc,batchname,godownbranchnoyes,salesmanshohide,salegstnoshowhide,printdoswin from salessetup", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader()
            While connection.reader.Read

                ' A stored 1 turns item serial numbering on. Any other value turns it off and
                ' keeps pointofsaleserial at 0.
                If connection.reader.Item(0) = 1 Then
                    chkitemserialno.Checked = True
                    pointofsaleserial = 1

                Else
                    chkitemserialno.Checked = False
                    pointofsaleserial = 0

                End If
                If connection.reader.Item(1) = 1 Then
                    GroupBox3.Show()
                Else
                    GroupBox3.Hide()
                End If
                ' pointofsalestock of 1 sets realstock and labels column 1 of DataGridView3 "Qty".
                ' Otherwise the header becomes "-".
                If connection.reader.Item(2) = 1 Then
                    realstock = 1
                    DataGridView3.Columns(1).HeaderText = "Qty"
                Else
                    realstock = 0
                    DataGridView3.Columns(1).HeaderText = "-"
                End If


                ' The free-quantity box and its label appear only when pointofsalefree is 1,
                ' matching the freeqty flag.
                If connection.reader.Item(3) = 1 Then
                    freeqty = 1
                    txtfreeqty.Show()
                    Label58.Show()
                Else
                    freeqty = 0
                    txtfreeqty.Hide()
                    Label58.Hide()
                End If
                If connection.reader.Item(4) = 1 Then
                    casebox = 1
                    GroupBox6.Show()
                Else
                    casebox = 0
                    GroupBox6.Hide()
                End If
                ' Both branches keep DataGridView3 hidden; only batchshow and CheckBox3 differ,
                ' and CheckBox3 is checked exactly when batchshow is 0.
                If connection.reader.Item(5) = 1 Then
                    batchshow = 1
                    CheckBox3.Checked = False
                    DataGridView3.Hide()
                Else
                    batchshow = 0
                    CheckBox3.Checked = True
                    DataGridView3.Hide()
                End If


                ' The negative-quantity, inclusive-rate and cursor settings are stored as read,
                ' without checking them against 1.
                negativeqtysetup = connection.reader.Item(6)

                If connection.reader.Item(7) = 1 Then
                    chkbarcodebill.Checked = True
                    txtbarcodeno.Show()
                Else
                    chkbarcodebill.Checked = False
                    txtbarcodeno.Hide()
                End If
                incusiverate = connection.reader.Item(8)

                If connection.reader.Item(9) = 1 Then
                    ckhqrcode.Checked = True
                Else
                    ckhqrcode.Checked = False

                End If
                If connection.reader.Item(10) = 1 Then
                    ckhqrcodebilldetails.Checked = True
                Else
                    ckhqrcodebilldetails.Checked = False

                End If
                stopcursor = connection.reader.Item(11)


                ' lblcalculation keeps the raw calculation code. Only "A", "T" or "N" relabel
                ' column 8 of the sale grid and Label124. Any other code leaves their existing
                ' captions unchanged.
                lblcalculation.Text = connection.reader.Item(12)
                If lblcalculation.Text = "A" Then
                    DataGridView1sale.Columns.Item(8).HeaderText = "Amount"
                    Label124.Text = "Amount"
                End If
                If lblcalculation.Text = "T" Then
                    DataGridView1sale.Columns.Item(8).HeaderText = "Taxable(Less Dis)"
                    Label124.Text = "Taxable(Less Dis)"

                End If

                If lblcalculation.Text = "N" Then
                    DataGridView1sale.Columns.Item(8).HeaderText = "Net Amt"
                    Label124.Text = "Net Amt"
                End If
                ' The batchname value becomes the caption of the batch column in both grids and of
                ' Label118, so one setup value renames all three places.
                DataGridView1sale.Columns.Item(1).HeaderText = connection.reader.Item(13)
                DataGridView4batch.Columns.Item(0).HeaderText = connection.reader.Item(13)
                Label118.Text = connection.reader.Item(13)
                ' This column is compared with the string "Y", and the next two with "0". Any
                ' value other than "Y" hides the godown choice. Any value other than "0", for
                ' example "1" or an empty string, shows the salesman and GST number fields.
                If connection.reader.Item(14) = "Y" Then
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
                ' salesmanshowhide records the same choice as a number for use beyond this block.
                If connection.reader.Item(15) = "0" Then
                    Label32.Hide()
                    cmbsalesman.Hide()
                    salesmanshowhide = 0
                Else
                    Label32.Show()
                    cmbsalesman.Show()
                    salesmanshowhide = 1
                End If


                If connection.reader.Item(16) = "0" Then
                    Label6.Hide()
                    txtgstno.Hide()
                Else
                    Label6.Show()
                    txtgstno.Show()
                End If
                ' printdoswin is stored as read.
                printdoswin = connection.reader.Item(17)
            End While
            connection.reader.Close()

            ''' invoice winform
            connection.cmd = New OleDbCommand("select rptname from invoicebillfortmat where billtype='POSBILL'", connection.cnt)
            ' Adds each report name registered for billtype 'POSBILL' to cmbformatname, which
            ' stays disabled from the start of this method.
            connection.reader = connection.cmd.ExecuteReader()
            While connection.reader.Read
                cmbformatname.Items.Add(connection.reader.Item(0))
            End While
            connection.reader.Close()


            ' Loads the print layout of the format named 'DEFULT'. Each printed element uses five
            ' consecutive columns: the text, then font size, left-right, up-down and on-off. The
            ' Item indices therefore step in fives; for example, the email group begins at index
            ' 20 and runs to 24, and the item header group runs from 65 to 69.
            connection.cmd = New OleDbCommand("select printheadname,printheadsize,printheadleftright,printheadupdown,printheadonoff,companyname, companyfontsize, companyleftright, companyupdown,companyonoff,companyadd1,companyadd1fontsize,companyadd1leftright,companyadd1updown,companyadd1onoff,companyadd2,companyadd2fontsize,companyadd2leftright,companyadd2updown,companyadd2onoff,companyemail,companyemailfontsize,companyemailleftright,companyemailupdown,companyemailonoff,companywebsite,companywebsitefontsize,companywebsiteleftright,companywebsiteupdown,companywebsiteonoff,companymobno, companymobnofontsize, companymobnoleftright, companymobnoupdown, companymobnoonoff,companydlno, companydlnofontsize, companydlnoleftright, companydlnoupdown, companydlnoonoff,companygstno, companygstnofontsize, companygstnoleftright, companygstnoupdown, companygstnoonoff,companyfoodno, companyfoodnofontsize, companyfoodnoleftright, companyfoodnoupdown, companyfoodnoonoff,companyline1,companyline1fontsize,companyline1leftright,companyline1updown,companyline1onoff,companyline2,companyline2fontsize,companyline2leftright,companyline2updown,companyline2onoff,companyline3,companyline3fontsize,companyline3leftright,companyline3updown,companyline3onoff,itemheadername,itemheaderfontsize,itemheaderleftright,itemheaderupdown,itemheaderonoff  from printsetupcui where formatname='DEFULT'", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader()
            While connection.reader.Read
                ' Assignments follow the select order exactly. Inserting a column into the query
                ' shifts every later index.
                printheadname = connection.reader.Item(0)
                printheadsize = connection.reader.Item(1)
                printheadleftright = connection.reader.Item(2)
                printheadupdown = connection.reader.Item(3)
                printheadonoff = connection.reader.Item(4)
                companyname = connection.reader.Item(5)
                companysize = connection.reader.Item(6)
                companyleftright = connection.reader.Item(7)
                companyupdown = connection.reader.Item(8)
                companyonoff = connection.reader.Item(9)
                companyadd1 = connection.reader.Item(10)
                companyadd1fontsize = connection.reader.Item(11)
                companyadd1leftright = connection.reader.Item(12)
                companyadd1updown = connection.reader.Item(13)
                companyadd1onoff = connection.reader.Item(14)
                companyadd2 = connection.reader.Item(15)
                companyadd2fontsize = connection.reader.Item(16)
                companyadd2leftright = connection.reader.Item(17)
                companyadd2updown = connection.reader.Item(18)
                companyadd2onoff = connection.reader.Item(19)
                companyemail = connection.reader.Item(20)
                companyemailfontsize = connection.reader.Item(21)
                companyemailleftright = connection.reader.Item(22)
                companyemailupdown = connection.reader.Item(23)
                companyemailonoff = connection.reader.Item(24)
                companywebsite = connection.reader.Item(25)
                companywebsitefontsize = connection.reader.Item(26)
                companywebsiteleftright = connection.reader.Item(27)
                companywebsiteupdown = connection.reader.Item(28)
                companywebsiteonoff = connection.reader.Item(29)
                companymobno = connection.reader.Item(30)
                companymobnofontsize = connection.reader.Item(31)
                companymobnoleftright = connection.reader.Item(32)
                companymobnoupdown = connection.reader.Item(33)
                companymobnoonoff = connection.reader.Item(34)
                companydlno = connection.reader.Item(35)
                companydlnofontsize = connection.reader.Item(36)
                companydlnoleftright = connection.reader.Item(37)
                companydlnoupdown = connection.reader.Item(38)
                companydlnoonoff = connection.reader.Item(39)
                companygstno = connection.reader.Item(40)
                companygstnofontsize = connection.reader.Item(41)
                companygstnoleftright = connection.reader.Item(42)
                companygstnoupdown = connection.reader.Item(43)
                companygstnoonoff = connection.reader.Item(44)
                companyfoodno = connection.reader.Item(45)
                companyfoodnofontsize = connection.reader.Item(46)
                companyfoodnoleftright = connection.reader.Item(47)
                companyfoodnoupdown = connection.reader.Item(48)
                companyfoodnoonoff = connection.reader.Item(49)
                companyline1 = connection.reader.Item(50)
                companyline1fontsize = connection.reader.Item(51)
                companyline1leftright = connection.reader.Item(52)
                companyline1updown = connection.reader.Item(53)
                companyline1onoff = connection.reader.Item(54)
                companyline2 = connection.reader.Item(55)
                companyline2fontsize = connection.reader.Item(56)
                companyline2leftright = connection.reader.Item(57)
                companyline2updown = connection.reader.Item(58)
                companyline2onoff = connection.reader.Item(59)
                companyline3 = connection.reader.Item(60)
                companyline3fontsize = connection.reader.Item(61)
                companyline3leftright = connection.reader.Item(62)
                companyline3updown = connection.reader.Item(63)
                companyline3onoff = connection.reader.Item(64)
                itemheadername = connection.reader.Item(65)
                itemheaderfontsize = connection.reader.Item(66)
                itemheaderleftright = connection.reader.Item(67)
                itemheaderupdown = connection.reader.Item(68)
                itemheaderonoff = connection.reader.Item(69)
            End While
            connection.reader.Close()

        Catch ex As Exception
            ' An error thrown while reading can leave the shared reader open. Closing it here lets
            ' later commands on the same connection run, and the Nothing check covers a failure
            ' before any reader was created.
            If connection.reader IsNot Nothing AndAlso Not connection.reader.IsClosed Then
                connection.reader.Close()
            End If
            MsgBox(ex.Message)
        End Try
        ' These buttons are hidden on every load, whatever the setup said, and focus starts on the
        ' entry date picker.
        Button2.Hide()
        btndel.Hide()
        DateTimePicker3entry.Select()
    End Sub
    ''' <summary>
    ''' Pressing Enter sends a Tab keystroke, so focus moves to the next control in tab order as if
    ''' Tab had been pressed.
    ''' </summary>
    Private Sub txtreceiptno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            System.Windows.Forms.SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtreceiptno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Same Enter-to-Tab behaviour as the receipt number box.
    ''' </summary>
    Private Sub txttokentno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            System.Windows.Forms.SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txttokentno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtregno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtregno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Enter jumps straight to the first address line instead of following the tab order. Other
    ''' keys are left alone.
    ''' </summary>
    Private Sub txtpatientname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            txtaddress1.Select()
        Else

        End If
    End Sub

    Private Sub txtpatientname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub
End Class
