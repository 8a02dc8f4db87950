''' <summary>
''' Loads a Crystal Reports layout named by Label1's text, fills its parameters from controls on
''' other open forms, and shows the result in the viewer. The text of paymentreceipt.txtactiveacs
''' picks the source. With 0, the IPD service form, the date-wise IPD form and the sale entry form
''' each contribute only when their marker label holds a set text. With 1, 2 or 3, the payment
''' receipt form's accounts and amounts are used. Each parameter is text with a newline appended per
''' value, so several sources or grid rows stack as lines. The report document is shared with the
''' close handler, which detaches and releases it.
''' </summary>
Public Class defultprintipd
    ''' <summary>
    ''' Created with the form, loaded during Load and closed and disposed in FormClosed, so it
    ''' serves one showing of the form.
    ''' </summary>
    Dim rpt As New CrystalDecisions.CrystalReports.Engine.ReportDocument
    Dim sharepath As String
    Dim pathname As String


    ''' <summary>
    ''' Label1.Text must already hold the report file name without its extension before the form
    ''' loads. Any failure is caught at the end and shown in a message box, leaving the viewer
    ''' empty; failures include a missing file, a parameter name the report lacks, or non-numeric
    ''' text in txtactiveacs.
    ''' </summary>
    Private Sub defultprintnew_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RichTextBox1.Hide()
        GroupBox1.Hide()
        Try

            ' The path is the executable's folder plus Label1's text plus ".rpt", so the file must
            ' sit beside the program.
            rpt.Load(Application.StartupPath & "\" & Label1.Text & ".rpt")
            Dim companyname As String

            Dim companyadd1, companyadd2, companymob1, patientname, patientage, gender, refby As String
            Dim servicedate, testname, admitdate, address1, address2 As String
            Dim invno, uhidno, ipdno, roomno, parentname As String

            Dim charge, qty, amount As String
            Dim totalamt As String, paidamt As String, duesamt As String, remarks As String
            Dim totalamt2, totalamt3, totalamt4 As String
            Dim dramt1 As String, dramt2 As String, dramt3 As String
            Dim cramt1 As String, cramt2 As String, cramt3 As String
            Dim paymenttype, paymenttype2, paymenttype3 As String


            ' Every value starts empty, so the appends below begin clean and every parameter still
            ' receives a string, empty when no branch fills it.
            companyname = ""
            companyadd1 = ""
            companyadd2 = ""
            companymob1 = ""
            patientname = ""
            patientage = ""
            refby = ""
            gender = ""
            servicedate = ""
            testname = ""
            admitdate = ""
            address1 = ""
            address2 = ""
            ipdno = ""
            invno = ""
            uhidno = ""
            roomno = ""
            parentname = ""
            charge = ""
            qty = ""
            amount = ""
            paidamt = ""
            totalamt = ""
            duesamt = ""
            paymenttype = ""
            paymenttype2 = ""
            paymenttype3 = ""
            remarks = ""
            dramt1 = ""
            dramt2 = ""
            dramt3 = ""
            cramt1 = ""
            cramt2 = ""
            cramt3 = ""
            totalamt2 = ""
            totalamt3 = ""
            totalamt4 = ""

            '---
            companyname = companyname & homepage.Label7.Text & vbNewLine
            ' Company details come from the homepage labels for every kind of receipt. Each value
            ' ends with a newline like all the other values.
            companyadd1 = companyadd1 & homepage.Labeladd1.Text & vbNewLine
            companyadd2 = companyadd2 & homepage.Labeladd2.Text & vbNewLine
            companymob1 = companymob1 & homepage.lblmobileno1.Text & vbNewLine
            '--ipd
            If paymentreceipt.txtactiveacs.Text = 0 Then
                ' The outer test compares text with the number 0, so the text is converted to a
                ' number first; empty or non-numeric text throws and ends in the Catch.
                If ipdservice.Label41.Text = "IPD" Then
                    patientname = patientname & ipdservice.txtname.Text & vbNewLine
                    patientage = patientage & ipdservice.txtage.Text & vbNewLine
                    refby = refby & ipdservice.cmbdoctorcons.Text & vbNewLine
                    gender = gender & ipdservice.txtgender.Text & vbNewLine
                    admitdate = admitdate & ipdservice.txtadmitdate.Text & vbNewLine
                    address1 = address1 & ipdservice.txtaddress.Text & vbNewLine
                    ipdno = ipdno & ipdservice.txtipdno.Text & vbNewLine
                    uhidno = uhidno & ipdservice.txtregno.Text & vbNewLine
                    roomno = roomno & ipdservice.txtroomname.Text & vbNewLine
                    parentname = parentname & ipdservice.txtparentname.Text & vbNewLine

                    totalamt = totalamt & ipdservice.txtamounttotal.Text & vbNewLine
                    paidamt = paidamt & ipdservice.txtpay.Text & vbNewLine
                    duesamt = duesamt & ipdservice.txtdues.Text & vbNewLine

                    ' Row i of the grid becomes line i of each of the five parameters, so the
                    ' report can line them up. Cells 0, 7, 2, 3 and 4 feed testname, servicedate,
                    ' charge, qty and amount. Two rows "X" and "Y" give testname "X" newline "Y"
                    ' newline. A cell with no value adds an empty line, which keeps the columns
                    ' aligned.
                    For i As Integer = 0 To ipdservice.DataGridView1ipd.Rows.Count - 1
                        testname = testname & ipdservice.DataGridView1ipd.Rows(i).Cells(0).Value & vbNewLine
                        servicedate = servicedate & ipdservice.DataGridView1ipd.Rows(i).Cells(7).Value & vbNewLine
                        charge = charge & ipdservice.DataGridView1ipd.Rows(i).Cells(2).Value & vbNewLine
                        qty = qty & ipdservice.DataGridView1ipd.Rows(i).Cells(3).Value & vbNewLine
                        amount = amount & ipdservice.DataGridView1ipd.Rows(i).Cells(4).Value & vbNewLine

                    Next
                End If
            End If
            ' This check is separate from the one above, not an Else. If both IPD forms carry
            ' their marker text, each field gets two lines, the IPD service values first.
            If paymentreceipt.txtactiveacs.Text = 0 Then
                If patientidpdatewise.Label9.Text = "IPD Report Date Wise ......." Then
                    patientname = patientname & patientidpdatewise.txtname.Text & vbNewLine
                    patientage = patientage & patientidpdatewise.txtage.Text & vbNewLine
                    gender = gender & patientidpdatewise.txtgender.Text & vbNewLine
                    admitdate = admitdate & patientidpdatewise.txtadmitdate.Text & vbNewLine
                    address1 = address1 & patientidpdatewise.txtaddress.Text & vbNewLine
                    ' The same combo box text fills both ipdno and uhidno for this source.
                    ipdno = ipdno & patientidpdatewise.cmbrednoedit.Text & vbNewLine
                    uhidno = uhidno & patientidpdatewise.cmbrednoedit.Text & vbNewLine
                    roomno = roomno & patientidpdatewise.txtroomname.Text & vbNewLine

                    totalamt = totalamt & patientidpdatewise.txtamounttotal.Text & vbNewLine
                    paidamt = paidamt & patientidpdatewise.txtpay.Text & vbNewLine
                    duesamt = duesamt & patientidpdatewise.txtdues.Text & vbNewLine
                    For i As Integer = 0 To patientidpdatewise.DataGridView1ipd.Rows.Count - 1
                        testname = testname & patientidpdatewise.DataGridView1ipd.Rows(i).Cells(0).Value & vbNewLine
                        servicedate = servicedate & patientidpdatewise.DataGridView1ipd.Rows(i).Cells(7).Value & vbNewLine
                        charge = charge & patientidpdatewise.DataGridView1ipd.Rows(i).Cells(2).Value & vbNewLine
                        qty = qty & patientidpdatewise.DataGridView1ipd.Rows(i).Cells(3).Value & vbNewLine
                        amount = amount & patientidpdatewise.DataGridView1ipd.Rows(i).Cells(4).Value & vbNewLine
                    Next
                End If
            End If
            ' The same numeric conversion applies here. Values 1 to 3 take the receipt path, and
            ' any other number fills nothing from a patient source, leaving only the company
            ' lines.
            If paymentreceipt.txtactiveacs.Text = 1 Or paymentreceipt.txtactiveacs.Text = 2 Or paymentreceipt.txtactiveacs.Text = 3 Then
                patientname = patientname & paymentreceipt.cmbaccount1.Text & vbNewLine
                ' address1 gets the fixed text shown here, not a value from the form.
                address1 = address1 & "AADRESS1" & vbNewLine
                ipdno = ipdno & paymentreceipt.cmbentryno.Text & vbNewLine
                invno = invno & paymentreceipt.cmbentryno.Text & vbNewLine
                ' The picker's displayed text is used, so the date format follows the picker's own
                ' format setting.
                servicedate = servicedate & paymentreceipt.DateTimePicker1depa.Text & vbNewLine
                parentname = parentname & paymentreceipt.cmbpersonname.Text & vbNewLine

                totalamt = totalamt & paymentreceipt.TextBox3.Text & vbNewLine
                dramt1 = dramt1 & paymentreceipt.txtdramt1.Text & vbNewLine
                dramt2 = dramt2 & paymentreceipt.txtdramt2.Text & vbNewLine
                dramt3 = dramt3 & paymentreceipt.txtdramt3.Text & vbNewLine

                cramt1 = cramt1 & paymentreceipt.txtcramt1.Text & vbNewLine
                cramt2 = cramt2 & paymentreceipt.txtcramt2.Text & vbNewLine
                cramt3 = cramt3 & paymentreceipt.txtcramt3.Text & vbNewLine

                ' The three payment types pair by position with dramt1 to dramt3 and cramt1 to
                ' cramt3. The first comes from a label and the other two come from the account
                ' combos.
                paymenttype = paymenttype & paymentreceipt.Label6.Text & vbNewLine
                paymenttype2 = paymenttype2 & paymentreceipt.cmbaccount2.Text & vbNewLine
                paymenttype3 = paymenttype3 & paymentreceipt.cmbaccount3.Text & vbNewLine
            End If
            If paymentreceipt.txtactiveacs.Text = 0 Then
                ' The sale entry form contributes when Label17 reads "New" or "Update". Its lines
                ' come after any IPD lines gathered above for the same fields.
                If saleentry.Label17.Text = "New" Or saleentry.Label17.Text = "Update" Then
                    patientname = patientname & saleentry.txtname.Text & vbNewLine

                    address1 = address1 & saleentry.txtaddress1.Text & vbNewLine
                    address2 = address2 & saleentry.txtaddress2.Text & vbNewLine

                    invno = invno & saleentry.txtentryno.Text & vbNewLine
                    servicedate = servicedate & saleentry.DATETIMEPIKERreg.Text & vbNewLine
                    refby = refby & saleentry.cmbrefby.Text & vbNewLine

                    remarks = remarks & saleentry.txtnotes.Text & vbNewLine

                End If
            End If


            ' Each name must match a parameter defined in the loaded .rpt. An unknown name throws
            ' and the Catch reports it. Parameters the layout does not print are still set.
            rpt.SetParameterValue("companyname", companyname)
            rpt.SetParameterValue("companyadd1", companyadd1)
            rpt.SetParameterValue("companyadd2", companyadd2)
            rpt.SetParameterValue("companymob1", companymob1)

            rpt.SetParameterValue("patientname", patientname)
            rpt.SetParameterValue("patientage", patientage)

            rpt.SetParameterValue("refby", refby)
            rpt.SetParameterValue("gender", gender)
            rpt.SetParameterValue("servicedate", servicedate)
            rpt.SetParameterValue("testname", testname)

            rpt.SetParameterValue("admitdate", admitdate)
            rpt.SetParameterValue("address1", address1)
            rpt.SetParameterValue("address2", address2)

            rpt.SetParameterValue("invno", invno)
            rpt.SetParameterValue("ipdno", ipdno)
            rpt.SetParameterValue("uhidno", uhidno)
            rpt.SetParameterValue("roomno", roomno)
            rpt.SetParameterValue("parentname", parentname)

            rpt.SetParameterValue("charge", charge)
            rpt.SetParameterValue("qty", qty)
            rpt.SetParameterValue("amount", amount)


            rpt.SetParameterValue("totalamt", totalamt)
            rpt.SetParameterValue("paidamt", paidamt)
            rpt.SetParameterValue("duesamt", duesamt)
            rpt.SetParameterValue("dramt1", dramt1)
            rpt.SetParameterValue("dramt2", dramt2)
            rpt.SetParameterValue("dramt3", dramt3)
            rpt.SetParameterValue("cramt1", cramt1)
            rpt.SetParameterValue("cramt2", cramt2)
            rpt.SetParameterValue("cramt3", cramt3)
            rpt.SetParameterValue("paymenttype", paymenttype)
            rpt.SetParameterValue("paymenttype2", paymenttype2)
            rpt.SetParameterValue("paymenttype3", paymenttype3)
            rpt.SetParameterValue("remarks", remarks)


            ' Parameters are set before the source is assigned, so the Refresh renders with the
            ' collected values.
            CrystalReportViewer1.ReportSource = rpt
            CrystalReportViewer1.Refresh()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' The order matters. Validate ends editing in the focused control and EndEdit commits the
    ''' current row to the dataset, so UpdateAll writes it to the database instead of leaving it
    ''' pending.
    ''' </summary>
    Private Sub ReportaBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.ReportaBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Tortanix1DataSet2)

    End Sub

    ''' <summary>
    ''' The rich text box is hidden during Load and shown only while the check box is ticked.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            RichTextBox1.Show()
        Else
            RichTextBox1.Hide()
        End If

    End Sub

    ''' <summary>
    ''' The viewer is detached before the document is closed and disposed, so it no longer refers to
    ''' a released report.
    ''' </summary>
    Private Sub defultprintipd_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        CrystalReportViewer1.ReportSource = Nothing
        rpt.Close()
        rpt.Dispose()
    End Sub
End Class
