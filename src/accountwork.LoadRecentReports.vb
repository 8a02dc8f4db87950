' Builds the home screen of the account form: the load handler hides panels, shows the
' recent-report links, fills the lists through helper routines and then reads company,
' financial-year and sales-setup rows. All queries run on the shared connection cnt through the
' shared cmd and reader fields, so each reader is closed before the next command runs on that
' connection. The salessetup type value picks the path: "P" opens the property-deal form, and any
' other value relabels the entry buttons, loads the advert picture and offers to open stock
' maintenance.
Imports System.Data.OleDb
Partial Public Class accountwork
    Inherits System.Windows.Forms.Form

    Private Sub accountwork_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub
    Private Sub accountwork_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

    End Sub
    Private Sub accountwork_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        GroupBox6.Hide()

        ' Every recent-report link is hidden first, so a link reappears only if the
        ' recentfilereport table currently has a row for it.
        recentfileopenreport()

        Button8.Hide()
        GroupBox5.Hide()
        ' The user and company labels copy values from the login form's controls, so those
        ' controls must still hold what was entered at login.
        lblusername.Text = login.txtuserid.Text
        DATETIMEPIKER1today.Enabled = False
        DateTimePicker1start.Enabled = False
        DateTimePicker2end.Enabled = False
        DateTimePicker4startfinan.Enabled = False
        DateTimePicker1endfinan.Enabled = False

        stockretail()
        stockwhosale()
        productmonitorbatch()
        stockreportcurrent()

        stockbatchwiseretail()
        accountnameentryparty()
        accountnameentrysupplier()
        accountnameentry()
        patientreglist()
        stockstatmentreport()
        productlistforverify()
        stockminimamqty()
        salereporthomepage()
        retailpartyfind()

        DataGridView1daybook.Hide()
        Labelcompany.Text = login.ComboBox1.Text
        ' OleDb binds ? parameters by position, not by name, so the "@companyname" label is only
        ' cosmetic. If several rows match, the last row read overwrites the labels.
        cmd = New OleDbCommand("select address1,address2,mobileno,emailid,todate,fromdate,statename,upiidno,payername,companygstno,companydlno,website,cityname,personname from companyinfo where companyname=?", cnt)
        cmd.Parameters.AddWithValue("@companyname", Labelcompany.Text)
        reader = cmd.ExecuteReader
        While (reader.Read())

            Labeladdress1.Text = reader(0) & ", " & reader(1)

            Labelmobileno.Text = reader(2)
            lblcompanyemail.Text = reader(3)

            ' Reader indexes follow the select list, so index 4 is todate and index 5 is fromdate.
            ' Appending "" turns a null date column into empty text before it is assigned.
            DateTimePicker2.Text = reader(5) & ""
            DateTimePicker1start.Text = reader(4) & ""
            DateTimePicker2end.Text = reader(5) & ""
            Labelstate.Text = reader(6)
            txtupiname.Text = reader(7)
            txtpayername.Text = reader(8)
            Labelgstno.Text = reader(9)
            Labeldlno.Text = reader(10)
            lblcompanywebsite.Text = reader(11)
            lblcityname.Text = reader(12)
            lblserviceprovicerdetails.Text = reader(13)
        End While
        reader.Close()
        ' There is no where clause, so the last row's start and end dates are the ones kept. With
        ' no rows, the pickers keep their designer values.
        cmd = New OleDbCommand("select startdate,enddate from financialyeardate", cnt)
        reader = cmd.ExecuteReader
        While (reader.Read())
            DateTimePicker4startfinan.Text = reader(0)
            DateTimePicker1endfinan.Text = reader(1)


        End While
        reader.Close()
        Dim date1, date2 As System.DateTime
        Dim diff As System.TimeSpan

        ' diff.Days counts whole days only. If the year ends 90 days and some hours after today,
        ' the label shows 90; a year end that is already past gives a negative count.
        date1 = Convert.ToDateTime(DATETIMEPIKER1today.Text)
        date2 = Convert.ToDateTime(DateTimePicker1endfinan.Text)
        diff = date2.Subtract(date1)

        Dim doff As Integer
        doff = Convert.ToInt32(diff.Days)
        lblfinancialdayas.Text = doff
        showhideoptionhome()

        Try
            cmd = New OleDbCommand("select showsaletype,scrollexpiry,pointofsalehome,pointofstockouthome,printdirectsale from salessetup", cnt)

            reader = cmd.ExecuteReader
            While (reader.Read())

                ' softwaretype is set here and tested after the Try block. If this query fails, it
                ' keeps whatever value it held before.
                softwaretype = reader(0)
                lblsofwaretype.Text = (reader(0))
                scrollexp = (reader(1))
                ' A flag of 1 swaps the purchase button for the point-of-sale buttons. Any other
                ' value keeps the purchase button visible.
                If reader(2) = 1 Then
                    Button8.Show()
                    Button9pop.Show()
                    btnpur.Hide()

                Else
                    Button8.Hide()
                    Button9pop.Hide()
                    btnpur.Show()
                End If
                If reader(3) = 1 Then
                    Button9.Show()

                Else
                    Button9.Hide()
                End If
                If reader(4) = 1 Then
                    chkprintdirect.Checked = True

                Else
                    chkprintdirect.Checked = False
                End If

            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' The "P" path opens the property-deal form as an owned form and skips the button
        ' captions, picture and stock prompt.
        If softwaretype = "P" Then
            AddOwnedForm(propertiesdeal)
            propertiesdeal.Show()

        Else

            Try
                ' A stored caption of "0" means no custom text, so each button falls back to a
                ' default label marked with an asterisk.
                cmd = New OleDbCommand("select salewhosaletxt,saleretailtxt,purchasetxt,receipttxt,vouchertxt,ledgertxt from salessetup", cnt)
                reader = cmd.ExecuteReader
                While (reader.Read())

                    btnwhosale.Text = (reader(0))
                    If btnwhosale.Text = "0" Then
                        btnwhosale.Text = "Sale Entry*"
                    End If
                    btnretail.Text = (reader(1))

                    If btnretail.Text = "0" Then
                        btnretail.Text = "Sale Retail*"
                    End If

                    btnpur.Text = (reader(2))

                    If btnpur.Text = "0" Then
                        btnpur.Text = "Purchase Entry*"
                    End If
                    btneceipt.Text = (reader(3))
                    If btneceipt.Text = "0" Then
                        btneceipt.Text = "Receipt Entry*"
                    End If
                    btnvoucher.Text = (reader(4))

                    If btnvoucher.Text = "0" Then
                        btnvoucher.Text = "Voucher Entry*"
                    End If

                    btnledger.Text = (reader(5))
                    If btnledger.Text = "0" Then
                        btnledger.Text = "Ledger* ...."
                    End If


                End While
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            menushowhide()
            ' The picture is named after homepicadd1's text. If that file is not in the productpic
            ' folder, a file literally named homepicadd1.jpg is loaded instead.
            If (System.IO.File.Exists(Application.StartupPath & "\productpic\" & homepicadd1.Text & ".jpg")) Then

                PictureBox7foradd.Load(Application.StartupPath & "\productpic\" & homepicadd1.Text & ".jpg")
            Else
                PictureBox7foradd.Load(Application.StartupPath & "\productpic\" & "homepicadd1" & ".jpg")
            End If
            setupread()
            newtestdoneprintform.Close()
            ' Answering Yes shows veryficitionaccountandstockcurrent as an owned form and writes
            ' "OPEN" into a label on veryficitionaccountandstock.
            If MsgBox("DO YOU WANT TO STOCK MAINTAIN OPEN  ", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then



                AddOwnedForm(veryficitionaccountandstockcurrent)
                veryficitionaccountandstockcurrent.Show()
                veryficitionaccountandstock.Label5.Text = "OPEN"
            End If

            ' Only the value "R" shows the retail sale button. Every other type shows the
            ' wholesale button instead.
            If lblsofwaretype.Text = "R" Then
                btnretail.Show()
                btnwhosale.Hide()
            Else
                btnwhosale.Show()
                btnretail.Hide()
            End If

        End If

    End Sub
    ''' <summary>
    ''' Shows one link label for each recognised key in the first column of recentfilereport. Keys
    ''' it does not recognise are ignored, and a repeated key just shows the same link again.
    ''' </summary>
    Sub recentfileopenreport()
        linksalewho.Hide()
        LinkLabel1.Hide()
        LinkLabel2.Hide()
        LinkLabel3.Hide()
        LinkLabel4.Hide()
        LinkLabel5.Hide()
        LinkLabel6.Hide()
        LinkLabel7.Hide()
        LinkLabel8.Hide()
        LinkLabel9.Hide()
        LinkLabel10.Hide()
        LinkLabel11.Hide()
        LinkLabel12.Hide()
        LinkLabel13.Hide()
        LinkLabel14.Hide()


        Try
            cmd = New OleDbCommand("select * from recentfilereport", cnt)
            reader = cmd.ExecuteReader
            While (reader.Read())
                ' Each key maps to exactly one link, for example "gstr1" to LinkLabel12. The
                ' checks are independent, so every matching row adds its own link.
                If (reader(0) = "pointofsale") Then
                    LinkLabel6.Show()
                End If
                If (reader(0) = "pointofest") Then
                    LinkLabel14.Show()
                End If
                If (reader(0) = "pointofpur") Then
                    LinkLabel7.Show()
                End If

                If (reader(0) = "salewho") Then
                    linksalewho.Show()
                End If
                If (reader(0) = "salewhoupdate") Then
                    LinkLabel1.Show()
                End If
                If (reader(0) = "purentry") Then
                    LinkLabel2.Show()
                End If
                If (reader(0) = "purupdate") Then
                    LinkLabel3.Show()
                End If
                If (reader(0) = "receipt") Then
                    LinkLabel4.Show()
                End If
                If (reader(0) = "receiptupdate") Then
                    LinkLabel10.Show()
                End If
                If (reader(0) = "voucherupdate") Then
                    LinkLabel11.Show()
                End If
                If (reader(0) = "journal") Then
                    LinkLabel8.Show()
                End If
                If (reader(0) = "gstr1") Then
                    LinkLabel12.Show()
                End If
                If (reader(0) = "gstr2") Then
                    LinkLabel13.Show()
                End If

            End While
            reader.Close()
        Catch ex As Exception
            ' On a query error the message is shown and the links not yet reached stay hidden.
            MsgBox(ex.Message)
        End Try
    End Sub


End Class
