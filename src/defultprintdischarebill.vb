' Builds a printable discharge bill by reading the company header from the homepage form and the
' patient, payment and service-line values from the dischargebill form, then passing each one to
' Crystal Reports as a report parameter. The load handler does all the work: it loads the .rpt
' file, gathers the values into strings, sets the parameters and binds the viewer. The report
' document is kept in a field so that the close handler can release it once the viewer no longer
' needs it.
Imports CrystalDecisions.CrystalReports.Engine
Public Class defultprintdischarebill
    ''' <summary>
    ''' Created along with the form and released in FormClosed; the viewer reads from it for as long
    ''' as the form is open.
    ''' </summary>
    Dim rpt As New ReportDocument
    Dim sharepath As String
    Dim pathname As String
    ''' <summary>
    ''' Any exception, such as a missing .rpt file or a parameter name the report does not define,
    ''' is caught and shown in a message box, and the viewer is then left without a report source.
    ''' </summary>
    Private Sub defultprintnew_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GroupBox1.Hide()
        Try
            ' The report file name comes from Label1's text, so that label must hold a name before
            ' the form loads; for example, "bill" loads bill.rpt from the application's startup
            ' folder.
            rpt.Load(Application.StartupPath & "\" & Label1.Text & ".rpt")
            Dim companyName, companyAdd1, companyAdd2, companyMob1, patientName, patientAge, refBy, gender, charge, amount, serviceDate, testName, admitDate, address1, ipdNo, uhidNo, roomNo, parentName, qty, paidAmt, lessDis, totalAmt, duesAmt, billNo, dischargeDate As String
            companyName = ""
            companyAdd1 = ""
            companyAdd2 = ""
            companyMob1 = ""
            patientName = ""
            patientAge = ""
            refBy = ""
            gender = ""
            serviceDate = ""
            testName = ""
            admitDate = ""
            address1 = ""
            ipdNo = ""
            uhidNo = ""
            roomNo = ""
            parentName = ""
            charge = ""
            qty = ""
            amount = ""
            paidAmt = ""
            totalAmt = ""
            duesAmt = ""
            billNo = ""
            dischargeDate = ""
            lessDis = ""

            ' Clearing the payment box here means the paid figure built below counts only the card
            ' and cash boxes.
            dischargebill.txtpayment.Text = 0

            companyName = companyName & homepage.Label7.Text & vbNewLine
            companyAdd1 = companyAdd1 & homepage.Labeladd1.Text & vbNewLine
            companyAdd2 = companyAdd2 & homepage.Labeladd2.Text & vbNewLine
            companyMob1 = companyMob1 & homepage.lblmobileno1.Text & vbNewLine
            patientName = patientName & dischargebill.txtname.Text & vbNewLine
            patientAge = patientAge & dischargebill.txtage.Text & vbNewLine
            refBy = refBy & dischargebill.txtdoctorconsult.Text & vbNewLine
            gender = gender & dischargebill.txtgender.Text & vbNewLine
            admitDate = admitDate & dischargebill.txtadmitdate.Text & vbNewLine
            address1 = address1 & dischargebill.txtaddress.Text & vbNewLine
            ipdNo = ipdNo & dischargebill.txtipdno.Text & vbNewLine
            uhidNo = uhidNo & dischargebill.txtregno.Text & vbNewLine
            roomNo = roomNo & dischargebill.txtroomname.Text & vbNewLine
            parentName = parentName & dischargebill.txtparentname.Text & vbNewLine
            totalAmt = totalAmt & dischargebill.txtamounttotal.Text & vbNewLine
            ' Val reads each box as a number and turns blank text into 0, so card 200 and cash 300
            ' give "500" followed by a newline.
            paidAmt = paidAmt & (Val(dischargebill.txtpayment.Text) + Val(dischargebill.txtcardamt.Text) + Val(dischargebill.txtcashamt.Text)) & vbNewLine
            duesAmt = duesAmt & dischargebill.txtdues.Text & vbNewLine
            billNo = billNo & dischargebill.txtbillno.Text & vbNewLine
            dischargeDate = dischargeDate & dischargebill.DateTimePicker1dischargedate.Text & vbNewLine


            lessDis = lessDis & dischargebill.txtdiscounttotal.Text & vbNewLine
            ' Each grid column becomes one newline-separated string, so row N of every column
            ' lands on line N of its report field and the columns stay lined up; cell 2 is not
            ' printed.
            For rowIndex As Integer = 0 To dischargebill.DataGridView1.Rows.Count - 1
                testName = testName & dischargebill.DataGridView1.Rows(rowIndex).Cells(1).Value & vbNewLine 'testname
                serviceDate = serviceDate & dischargebill.DataGridView1.Rows(rowIndex).Cells(0).Value & vbNewLine 'date
                charge = charge & dischargebill.DataGridView1.Rows(rowIndex).Cells(3).Value & vbNewLine
                qty = qty & dischargebill.DataGridView1.Rows(rowIndex).Cells(4).Value & vbNewLine
                amount = amount & dischargebill.DataGridView1.Rows(rowIndex).Cells(5).Value & vbNewLine
            Next

            ' Each name must match a parameter defined in the loaded report, or SetParameterValue
            ' throws and the catch block shows the message.
            rpt.SetParameterValue("companyname", companyName)
            rpt.SetParameterValue("companyadd1", companyAdd1)
            rpt.SetParameterValue("companyadd2", companyAdd2)
            rpt.SetParameterValue("companymob1", companyMob1)
            rpt.SetParameterValue("patientname", patientName)
            rpt.SetParameterValue("patientage", patientAge)
            rpt.SetParameterValue("refby", refBy)
            rpt.SetParameterValue("gender", gender)
            rpt.SetParameterValue("servicedate", serviceDate)
            rpt.SetParameterValue("testname", testName)
            rpt.SetParameterValue("admitdate", admitDate)
            rpt.SetParameterValue("address1", address1)
            rpt.SetParameterValue("ipdno", ipdNo)
            rpt.SetParameterValue("uhidno", uhidNo)
            rpt.SetParameterValue("roomno", roomNo)
            rpt.SetParameterValue("parentname", parentName)
            rpt.SetParameterValue("charge", charge)
            rpt.SetParameterValue("qty", qty)
            rpt.SetParameterValue("amount", amount)
            rpt.SetParameterValue("totalamt", totalAmt)
            rpt.SetParameterValue("paidamt", paidAmt)
            rpt.SetParameterValue("duesamt", duesAmt)
            rpt.SetParameterValue("billno", billNo)
            rpt.SetParameterValue("dischargedate", dischargeDate)
            rpt.SetParameterValue("lessdis", lessDis)
            ' Writes the combined payment, card and cash total back into the discharge form's
            ' payment box after the parameters have been set; since the box was cleared above,
            ' this is the card and cash sum.
            dischargebill.txtpayment.Text = Val(dischargebill.txtpayment.Text) + Val(dischargebill.txtcardamt.Text) + Val(dischargebill.txtcashamt.Text)
            CrystalReportViewer1.ReportSource = rpt
            CrystalReportViewer1.Refresh()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Validates the form, commits pending edits in the binding source, then has the
    ''' TableAdapterManager write all dataset changes back to the database.
    ''' </summary>
    Private Sub ReportaBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.ReportaBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Tortanix1DataSet2)

    End Sub

    Private Sub defultprintdischarebill_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' Close followed by Dispose frees the resources the report engine holds for this document
        ' when the form goes away.
        rpt.Close()
        rpt.Dispose()
    End Sub
End Class
