' Previews, prints and exports a Crystal Reports bill or test report, and also turns a wholesale
' estimate into report rows, sends a chat link and emails the PDF. The caller sets Label1printshow
' to a report name before showing the form; Load then reads the fastprint setting and either
' prints through fastprintset or goes through printing, which loads the shared rpt document and
' decides from other forms' state whether to print and close at once. The PDF exports, the chat
' link and the mail all pick their base folder from the logged-in user's type and write into its
' EXPORT_FILE subfolder. Much of the state lives on other forms (saleentrywho, printoption forms,
' login) that are read and reset directly.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Net
Imports System.Net.Mail

Public Class printshow
    ''' <summary>
    ''' Report document shared by printing and every PDF export, so an export only has content after
    ''' printing has loaded it; fastprintset uses its own local document instead.
    ''' </summary>
    Dim rpt As New CrystalDecisions.CrystalReports.Engine.ReportDocument
    Dim sharepath As String
    Dim pathname As String
    ''' <summary>
    ''' Sender address and password read from emailsetup in LinkLabel2 just before the mail is
    ''' built.
    ''' </summary>
    Dim owneremailid As String
    Dim oweremailpassword As String
    Private Sub printshow_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

    End Sub
    ''' <summary>
    ''' Sets up the buttons, runs the print path chosen by the fastprint setting, then records the
    ''' application folder as the default report path.
    ''' </summary>
    Private Sub printshow_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim pth As String
        Dim strhost As String
        Dim strip As String


        ' Button10 makes an estimate report, so it is offered only in estimate mode and only for a
        ' positive estimate net amount.
        If saleentrywho.chkestimatebillon.Checked Then
            ' The text is converted to a number for the comparison, so "0" or a negative amount
            ' hides the button, and text that cannot be converted raises an error that is not
            ' caught here.
            If saleentrywho.txtnetamtest.Text > 0 Then
                Button10.Show()
            Else
                Button10.Hide()
            End If

        Else
            Button10.Hide()
        End If

        ' The date picker, the report-row grid group and the picture start hidden; CheckBox1 and
        ' Button3 bring the last two back.
        DATETIMEPIKERreg.Hide()
        GroupBox1.Hide()
        PictureBox1.Hide()


        ' Closes the multi-report viewer form before this form's own report is set up.
        testreportmultireportview.Close()



        Try
            ' Reads the fastprint flag from settingoption; the comparison with "Y" is
            ' case-sensitive, so "y" goes the printing route.
            cmd = New OleDb.OleDbCommand("select fastprint from settingoption", cnt)
            reader = cmd.ExecuteReader
            ' Every settingoption row is acted on. A Y row prints, closes the form and ends Load.
            ' Any other value runs printing once for that row. The closes on both routes are queued
            ' until the caller's Show has returned: this form is Maximized, and closed inside its
            ' own Load it would make that Show throw. Each is a Dispose: Mono drops a Close that comes
            ' while a message box is open, as the caller's "Success" box after the print.
            While reader.Read
                Dim fastprintyes As String = reader.Item(0)
                If fastprintyes = "Y" Then
                    fastprintset()
                    ' fastprintset has already printed and queued the close, so the path setting
                    ' below is skipped on this route.
                    Exit Sub
                Else
                    printing()
                End If
            End While
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' Default folder for opening the .rpt design file with F3 or Button9; the export methods
        ' overwrite txtpathname with the user-type folder once they run.
        pth = My.Application.Info.DirectoryPath

        strhost = Dns.GetHostName()
        strip = Dns.GetHostByName(strhost).AddressList(0).ToString()


        txtpathname.Text = pth

    End Sub
    ''' <summary>
    ''' Fast route: fills reporta, loads the named report into a new local document, prints it
    ''' straight away and queues the close, without any of the checks printing makes.
    ''' </summary>
    Sub fastprintset()
        Try
            Dim reportdata As New CrystalDecisions.CrystalReports.Engine.ReportDocument

            Dim strSQL As String
            strSQL = "select * from reporta"

            Dim da As New OleDb.OleDbDataAdapter(strSQL, cnt)
            Dim cb As New OleDb.OleDbCommandBuilder(da)
            ' Fill adds the reporta rows to the typed dataset table that the report uses as its
            ' data source.
            da.Fill(Tortanix1DataSet.reporta)

            ' The report file is looked up beside the executable, for example Label1printshow
            ' "posbill" gives <startup folder>\posbill.rpt; a missing file throws and ends in the
            ' message box.
            reportdata.Load(Application.StartupPath + "\" + Label1printshow.Text + ".rpt")


            reportdata.SetDatabaseLogon("admin", "<database-password>")
            reportdata.SetDataSource(Tortanix1DataSet)
            CrystalReportViewer1.ReportSource = reportdata
            CrystalReportViewer1.Refresh()
            CrystalReportViewer1.PrintReport()
            ' After a POS bill, focus goes back to the POS entry date so the next bill can be
            ' typed at once.
            If Label1printshow.Text = "posbill" Then
                salewhosalepos.DateTimePicker3entry.Select()
            End If
            Me.BeginInvoke(New MethodInvoker(AddressOf Me.Dispose))
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Normal route: loads the named report into rpt, optionally sets the r45 remarks parameter,
    ''' then prints and closes if one of the calling forms asked for it; otherwise the report stays
    ''' in the viewer.
    ''' </summary>
    Sub printing()
        Dim jj As Integer
        Dim kk As String
        Dim ll As String

        Try


            Dim strSQL As String
            strSQL = "select * from reporta"

            Dim da As New OleDb.OleDbDataAdapter(strSQL, cnt)
            Dim cb As New OleDb.OleDbCommandBuilder(da)
            da.Fill(Tortanix1DataSet.reporta)

            ' Same file naming as fastprintset, but into the shared rpt so the later PDF, chat and
            ' mail exports work on this report.
            rpt.Load(Application.StartupPath + "\" + Label1printshow.Text + ".rpt")


            rpt.SetDatabaseLogon("admin", "<database-password>")
            rpt.SetDataSource(Tortanix1DataSet)


            ' Remarks are only handled when the single test report form has remarks printing on;
            ' with it off, r45 is never set here.
            If testreportfindingsingle.chkremarksprint.Checked Then
                If testreportfindingsingle.chkremarksprintauto.Checked Then
                    ' The report is loaded and bound again before the remarks loop, so the
                    ' parameter values are given to a freshly loaded document.
                    rpt.Load(Application.StartupPath + "\" + Label1printshow.Text + ".rpt")
                    rpt.SetDataSource(Tortanix1DataSet)

                    ' For each row of the test grid, the remarks for that row's test group (cell
                    ' 3) are collected into one multi-line text.
                    For jj = 0 To testreportfindingsingle.DataGridView2.Rows.Count - 1 Step 1
                        kk = "-"
                        ' The parameter name is fixed in the SQL text; only the test group goes in
                        ' as an OleDb positional parameter.
                        cmd = New OleDb.OleDbCommand("select testremarks from testremarks where testparametername='" & "Rho typing:" & "' and testgroup=?", cnt)
                        cmd.Parameters.AddWithValue("@testgroup", "" & testreportfindingsingle.DataGridView2.Rows(jj).Cells(3).Value)
                        reader = cmd.ExecuteReader
                        While reader.Read
                            ' Worked example: kk starts as "-"; a null remark adds "-" and a
                            ' newline, giving "--" plus newline, while a remark "Positive" gives
                            ' "-Positive" plus newline.
                            If IsDBNull(reader.Item(0)) Then
                                kk = kk + "-" + vbNewLine
                            Else
                                kk = kk & reader.Item(0) & vbNewLine
                            End If

                        End While
                        reader.Close()
                        ' r45 is set on every pass, so after the loop it holds the text of the
                        ' last grid row; with no rows it is not set on this route.
                        rpt.SetParameterValue("r45", kk)
                    Next jj
                Else
                    ' Manual remarks mode: r45 gets the fixed placeholder "--" followed by a
                    ' newline.
                    ll = "-"
                    ll = ll + "-" & vbNewLine
                    rpt.SetParameterValue("r45", ll)
                End If
            End If

            CrystalReportViewer1.ReportSource = rpt
            ' When the new-test form asks for direct printing, the report is printed, focus
            ' returns to the name box and the close is queued.
            If newtestdone.CheckBox1.Checked = True Then
                CrystalReportViewer1.PrintReport()
                newtestdone.txtname.Select()
                Me.BeginInvoke(New MethodInvoker(AddressOf Me.Dispose))
            End If

            ' An option form whose text box is "Enter", "ENTER" or empty means print now; the
            ' three option-form checks are separate Ifs, so more than one of them can print the
            ' report.
            If printoptionsale.TextBox1.Text = "Enter" Or printoptionsale.TextBox1.Text = "ENTER" Or printoptionsale.TextBox1.Text = "" Then
                CrystalReportViewer1.PrintReport()
                ' In estimate mode the sale option form is left open and this form stays, so
                ' Button10 can still be used.
                If saleentrywho.chkestimatebillon.Checked Then
                Else
                    printoptionsale.Close()
                    saleentrywho.DATETIMEPIKERreg.Select()
                    Me.BeginInvoke(New MethodInvoker(AddressOf Me.Dispose))
                End If
            End If


            ' POS option: prints, closes the POS option form, returns focus to the product name
            ' and queues the close.
            If printoptionpos.TextBox1.Text = "Enter" Or printoptionpos.TextBox1.Text = "ENTER" Or printoptionpos.TextBox1.Text = "" Then
                CrystalReportViewer1.PrintReport()
                printoptionpos.Close()
                saleentrywhopos.txtproductname.Select()
                Me.BeginInvoke(New MethodInvoker(AddressOf Me.Dispose))
            End If

            'printoptionsaleretail

            If printoptionsaleretail.TextBox1.Text = "Enter" Or printoptionsaleretail.TextBox1.Text = "ENTER" Or printoptionsaleretail.TextBox1.Text = "" Then
                CrystalReportViewer1.PrintReport()
                printoptionsaleretail.Close()
                saleentry.txtproductname.Select()
                ' Where this form was opened from the sale return screen, focus goes to that
                ' screen's date instead of the product name.
                If lblcursorstop.Text = "SALERET" Then
                    saleentry.DATETIMEPIKERreg.Focus()
                End If

                Me.BeginInvoke(New MethodInvoker(AddressOf Me.Dispose))

            End If


            ' Runs even when a close was queued, because the Dispose only happens after this
            ' handler has finished.
            CrystalReportViewer1.Refresh()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    Sub fastprinting()
    End Sub
    ''' <summary>
    ''' The checkbox only toggles the picture's visibility.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            PictureBox1.Show()
        Else
            PictureBox1.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Manual print of whatever report the viewer currently holds.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        CrystalReportViewer1.PrintReport()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        pdfconvertsetup()

    End Sub
    ''' <summary>
    ''' Exports rpt to a PDF named after the entry number and report, in the EXPORT_FILE folder
    ''' under the base path chosen for the user's type.
    ''' </summary>
    Sub pdfconvertsetup()


        Try
            ' The login type picks the form whose label holds the base path; a type other than the
            ' three listed leaves lblpath with its earlier text.
            cmd = New OleDb.OleDbCommand("select type from login where username=?", cnt)
            cmd.Parameters.AddWithValue("@username", login.txtuserid.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                If reader.Item(0) = "PATHO_ERP" Then
                    lblpath.Text = softwizpathoerp.Label7.Text
                    txtpathname.Text = softwizpathoerp.Label7.Text
                End If
                If reader.Item(0) = "HOSPITAL" Then
                    lblpath.Text = homepage.Label6path.Text
                    txtpathname.Text = homepage.Label6path.Text
                End If
                If reader.Item(0) = "ACCOUNTS" Then
                    lblpath.Text = accountwork.Label6path.Text
                    txtpathname.Text = accountwork.Label6path.Text
                End If

            End While
            reader.Close()

            Dim rptDiskOpt As New CrystalDecisions.Shared.DiskFileDestinationOptions
            Dim rptFormatOpt As New PdfRtfWordFormatOptions
            Dim rptExportOpt As ExportOptions

            ' For example, base C:\tortanix, entry 15 and report posbill give
            ' C:\tortanix\EXPORT_FILE\15-posbill.pdf. The folder is not created here.
            rptDiskOpt.DiskFileName = lblpath.Text + "\EXPORT_FILE\" + lblentryno.Text + "-" + Label1printshow.Text + ".pdf"
            ' ExportOptions is the report's own options object, so the With block sets the export
            ' settings on rpt itself before Export.
            rptExportOpt = rpt.ExportOptions
            With rptExportOpt
                .ExportDestinationType = ExportDestinationType.DiskFile
                .ExportFormatType = ExportFormatType.PortableDocFormat
                .DestinationOptions = rptDiskOpt
                .FormatOptions = rptFormatOpt
            End With
            ' Throws when rpt has no report loaded or the folder is missing; the catch shows the
            ' full exception text.
            rpt.Export()

            MsgBox("< - - Success PDF [Please Check Your Path ] - - >")

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' Cancel/close: closes all three option forms, puts focus back on the screen that opened the
    ''' print, and clears the wholesale entry for a new bill unless it was an update.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim selected As String
        printoptionsale.Close()
        printoptionsaleretail.Close()
        printoptionpos.Close()


        ' lblcursorstop is set by the caller to say which screen should get focus back.
        If lblcursorstop.Text = "POS" Then
            salewhosalepos.DateTimePicker3entry.Focus()
        End If

        If lblcursorstop.Text = "SALEWHO" Then
            saleentrywho.DATETIMEPIKERreg.Focus()
        End If

        If Label1printshow.Text = "wholsalegst" Or Label1printshow.Text = "wholsaleigst" Then
            saleentrywho.DATETIMEPIKERreg.Focus()
        End If

        If lblcursorstop.Text = "SALERET" Then
            saleentry.DATETIMEPIKERreg.Focus()
        End If

        selected = saleentrywho.Label17.Text

        ' An update keeps the wholesale entry as it is; only a new bill is cleared.
        If selected = "Update" Then
            Me.Close()
        Else
            saleentrywho.DataGridView1.Rows.Clear()
            saleentrywho.txtreceiveamt.Text = 0
            saleentrywho.txtnetamt.Text = 0
            saleentrywho.txtamt.Text = 0
            saleentrywho.txtdis.Text = 0
            saleentrywho.txtadj.Text = 0
            saleentrywho.txtrounded.Text = 0
            saleentrywho.txtmrpvalue.Text = 0
            saleentrywho.txttotalqty.Text = 0
            saleentrywho.txtfrieghtamt.Text = 0
            saleentrywho.txtcashdisper.Text = 0
            saleentrywho.txtcashdisamt.Text = 0
            saleentrywho.RichTextBox2shipto.Text = "Ship To ...."

            saleentrywho.txttax.Text = 0
            saleentrywho.Label68.Hide()
            saleentrywho.CheckBox1.Checked = False
            saleentrywho.txtname.Text = ""
            saleentrywho.txtaddress1.Text = ""
            saleentrywho.txtaddress2.Text = ""
            saleentrywho.txtmobno.Text = ""
            saleentrywho.txtpartybalance.Text = "Balace: 0"
            saleentrywho.DATETIMEPIKERreg.Select()
            ' Val reads the leading number of the invoice text, so "15" becomes 16 and empty text
            ' becomes 1.
            saleentrywho.txtinvno.Text = Val(saleentrywho.txtinvno.Text) + 1
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Opens a prefilled chat link to the patient or customer and exports the report as a PDF for
    ''' sending it.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        ' The first reader only picks the message text by login type; each field is put into the
        ' link between single quotes, and the number gets country code 91 in front, so mobile
        ' 9000000000 gives phone=919000000000.
        cmd = New OleDb.OleDbCommand("select type from login where username=?", cnt)
        cmd.Parameters.AddWithValue("@username", login.txtuserid.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            If reader.Item(0) = "PATHO_ERP" Then
                'Link Lab
                Process.Start("https://web.whatsapp.com/send?phone=91" & txtmobno.Text & "&text=Dear%20sir%2Fma%27am%2C%20Your%20lab%20test%20results%20is%20now%20ready.%0A%0AYou%20can%20access%20your%20report%20through%20this%20link%3A%0Ahttps%3A%2F%2Fdownload.evlazo.in%2Fr%3Fuuid%3Dac5d3378-0eb5-4163-9bc8-b42e208bc2a9%0A%0APatient%20details%0A*%20Name%3A%20Mr.%20'" & txtpatientname.Text & "'%0A*%20Age%2FSex%3A'" & txtpatientage.Text & "'%2F%20'" & txtpatientgender.Text & "'%0A*%20Reg%20No%3A%20'" & txtinvoiceno.Text & "'%0A%0A%60Kindly%20save%20this%20number%20to%20access%20the%20link%20if%20not%20visible%60%0A%0AIf%20you%20have%20any%20questions%20regarding%20your%20results%2C%20kindly%20call%20us.%0A%0AThanks%2C%0A'" & txtcompanyname.Text & "'")

            End If
            If reader.Item(0) = "HOSPITAL" Then
                Process.Start("https://api.whatsapp.com/send?phone=91" & txtmobno.Text & "&text=Greetings%20'" & txtreportname.Text & "'%2C%0A%0AThank%20you%20for%20purchasing%20with%20us%0A%0AInvoice%20Number%3A%20'" & txtinvoiceno.Text & "'%0AInvoice%20Date%20%3A%20'" & txtinvdate.Text & "'%0AInvoice%20Amount%3A%20*Rs.'" & txtinvamt.Text & "'%0APaid%20Amount%3A%20*Rs.%20'" & txtpaidamt.Text & "'%0A%0AInvoice %20Dues Amt%3A%20*Rs.%20'" & txtduesamt.Text & "'%0A%0AHere%27s%20your%20Invoice%3A%20evlazo.in%2Fc%2F'" & txtinvdate.Text & "'%2F'" & txtinvoiceno.Text & "'%0A%0A*'" & txtcompanyname.Text & "'*%0A'" & txtcompanycitywithmob.Text & "'%0A%0AYou%20can%20also%20Shop%20with%20us%20Online%3A%20https%3A%2F%2Fevlazo.in%2F0001%0A%0APS%3A%20Reply%20back%20to%20this%20message%20to%20make%20the%20links%20active%0A%0APowered%20by%20*Evlazo*")
            End If
            If reader.Item(0) = "ACCOUNTS" Then
                Process.Start("https://web.whatsapp.com/send?phone=91" & txtmobno.Text & "&text=Greetings%20'" & txtreportname.Text & "'%2C%0A%0AThank%20you%20for%20purchasing%20with%20us%0A%0AInvoice%20Number%3A%20'" & txtinvoiceno.Text & "'%0AInvoice%20Date%20%3A%20'" & txtinvdate.Text & "'%0AInvoice%20Amount%3A%20*Rs.'" & txtinvamt.Text & "'%0APaid%20Amount%3A%20*Rs.%20'" & txtpaidamt.Text & "'%0A%0AInvoice %20Dues Amt%3A%20*Rs.%20'" & txtduesamt.Text & "'%0A%0AHere%27s%20your%20Invoice%3A%20evlazo.in%2Fc%2F'" & txtinvdate.Text & "'%2F'" & txtinvoiceno.Text & "'%0A%0A*'" & txtcompanyname.Text & "'*%0A'" & txtcompanycitywithmob.Text & "'%0A%0AYou%20can%20also%20Shop%20with%20us%20Online%3A%20https%3A%2F%2Fevlazo.in%2F0001%0A%0APS%3A%20Reply%20back%20to%20this%20message%20to%20make%20the%20links%20active%0A%0APowered%20by%20*Evlazo*")
            End If
        End While
        reader.Close()


        Try
            ' The second read chooses the export folder; for the accounts type it also starts the
            ' helper program kept in EXPORT_FILE.
            cmd = New OleDb.OleDbCommand("select type from login where username=?", cnt)
            cmd.Parameters.AddWithValue("@username", login.txtuserid.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                If reader.Item(0) = "PATHO_ERP" Then
                    lblpath.Text = softwizpathoerp.Label7.Text
                    txtpathname.Text = softwizpathoerp.Label7.Text
                End If
                If reader.Item(0) = "HOSPITAL" Then
                    lblpath.Text = homepage.Label6path.Text
                    txtpathname.Text = homepage.Label6path.Text
                End If
                If reader.Item(0) = "ACCOUNTS" Then
                    lblpath.Text = accountwork.Label6path.Text
                    txtpathname.Text = accountwork.Label6path.Text
                    Process.Start(accountwork.Label6path.Text + "\EXPORT_FILE\EasyWhatsApp.exe")
                End If
            End While
            reader.Close()


            Dim rptDiskOpt As New CrystalDecisions.Shared.DiskFileDestinationOptions
            Dim rptFormatOpt As New PdfRtfWordFormatOptions
            Dim rptExportOpt As ExportOptions

            ' The PDF is named after the mobile number and report, for example
            ' 9000000000-posbill.pdf in EXPORT_FILE.
            rptDiskOpt.DiskFileName = lblpath.Text + "\EXPORT_FILE\" + txtmobno.Text + "-" + Label1printshow.Text + ".pdf"
            rptExportOpt = rpt.ExportOptions
            With rptExportOpt
                .ExportDestinationType = ExportDestinationType.DiskFile
                .ExportFormatType = ExportFormatType.PortableDocFormat
                .DestinationOptions = rptDiskOpt
                .FormatOptions = rptFormatOpt
            End With
            rpt.Export()
            ' Starts the countdown in Timer1_Tick, which sends one Tab keystroke after ten ticks.
            Timer1.Start()

        Catch ex As Exception
            ' If the export fails, no Tab is sent and the message is shown.
            Timer1.Stop()
            MsgBox(ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Ends pending edits on the reporta binding source and writes all dataset changes back through
    ''' the table adapter manager.
    ''' </summary>
    Private Sub ReportaBindingNavigatorSaveItem_Click_1(sender As Object, e As EventArgs)
        Me.Validate()
        Me.ReportaBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Tortanix1DataSet)

    End Sub

    Private Sub CrystalReportViewer1_KeyDown(sender As Object, e As KeyEventArgs) Handles CrystalReportViewer1.KeyDown
    End Sub

    Private Sub CrystalReportViewer1_Load(sender As Object, e As EventArgs) Handles CrystalReportViewer1.Load

    End Sub

    ''' <summary>
    ''' Escape returns focus to the sale return date and closes; F3 opens the report's .rpt design
    ''' file with its associated program and closes the option forms.
    ''' </summary>
    Private Sub Button1_KeyDown(sender As Object, e As KeyEventArgs) Handles Button1.KeyDown
        If e.KeyCode = Keys.Escape Then
            saleentry.DATETIMEPIKERreg.Select()
            Me.Close()
        End If
        If e.KeyCode = Keys.F3 Then
            ' Uses txtpathname, which is the application folder until an export has replaced it
            ' with the user-type folder.
            System.Diagnostics.Process.Start(txtpathname.Text + "\" + Label1printshow.Text + ".rpt")
            printoptionpos.Close()
            printoptionsale.Close()
            printoptionsaleretail.Close()

            Me.Close()
        End If
    End Sub

    Private Sub txtmobno_TextChanged(sender As Object, e As EventArgs) Handles txtmobno.TextChanged

    End Sub

    ''' <summary>
    ''' Counts ticks in the shared sec field; on the tenth it sends Tab to the active window, stops
    ''' the timer and resets the count so the next start counts from zero again.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        sec = sec + 1

        If sec = 10 Then
            SendKeys.Send("{tab}")
            Timer1.Stop()
            sec = 0

        End If
    End Sub

    Public Sub massagesend()

    End Sub
    ''' <summary>
    ''' Tick counter shared by Timer1_Tick and the restarts in LinkLabel1 and pdffilecovertpath.
    ''' </summary>
    Dim sec As Integer = 0
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        GroupBox1.Hide()

    End Sub

    ''' <summary>
    ''' Loads every reporta row into the print-name grid; the 61-element array needs at least 61
    ''' columns in reporta, otherwise Item raises an error that ends in the message box.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Try
            ' Cleared first so repeated clicks do not add the same rows twice.
            DataGridView2viewprintname.Rows.Clear()

            cmd = New OleDb.OleDbCommand("select * from reporta", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                Dim newrow(60) As Object
                newrow(0) = reader.Item(0)
                newrow(1) = reader.Item(1)
                newrow(2) = reader.Item(2)
                newrow(3) = reader.Item(3)
                newrow(4) = reader.Item(4)
                newrow(5) = reader.Item(5)
                newrow(6) = reader.Item(6)
                newrow(7) = reader.Item(7)
                newrow(8) = reader.Item(8)
                newrow(9) = reader.Item(9)
                newrow(10) = reader.Item(10)
                newrow(11) = reader.Item(11)
                newrow(12) = reader.Item(12)
                newrow(13) = reader.Item(13)
                newrow(14) = reader.Item(14)
                newrow(15) = reader.Item(15)
                newrow(16) = reader.Item(16)
                newrow(17) = reader.Item(17)
                newrow(18) = reader.Item(18)
                newrow(19) = reader.Item(19)
                newrow(20) = reader.Item(20)
                newrow(21) = reader.Item(21)
                newrow(22) = reader.Item(22)
                newrow(23) = reader.Item(23)
                newrow(24) = reader.Item(24)
                newrow(25) = reader.Item(25)
                newrow(26) = reader.Item(26)
                newrow(27) = reader.Item(27)
                newrow(28) = reader.Item(28)
                newrow(29) = reader.Item(29)
                newrow(30) = reader.Item(30)
                newrow(31) = reader.Item(31)
                newrow(32) = reader.Item(32)
                newrow(33) = reader.Item(33)
                newrow(34) = reader.Item(34)
                newrow(35) = reader.Item(35)
                newrow(36) = reader.Item(36)
                newrow(37) = reader.Item(37)
                newrow(38) = reader.Item(38)
                newrow(39) = reader.Item(39)
                newrow(40) = reader.Item(40)
                newrow(41) = reader.Item(41)
                newrow(42) = reader.Item(42)
                newrow(43) = reader.Item(43)
                newrow(44) = reader.Item(44)
                newrow(45) = reader.Item(45)
                newrow(46) = reader.Item(46)
                newrow(47) = reader.Item(47)
                newrow(48) = reader.Item(48)
                newrow(49) = reader.Item(49)
                newrow(50) = reader.Item(50)
                newrow(51) = reader.Item(51)
                newrow(52) = reader.Item(52)
                newrow(53) = reader.Item(53)
                newrow(54) = reader.Item(54)
                newrow(55) = reader.Item(55)
                newrow(56) = reader.Item(56)
                newrow(57) = reader.Item(57)
                newrow(58) = reader.Item(58)
                newrow(59) = reader.Item(59)
                newrow(60) = reader.Item(60)

                DataGridView2viewprintname.Rows.Add(newrow)
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Same grid load as Button6, then shows the group box holding the grid; Button5 hides it
    ''' again.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Try
            DataGridView2viewprintname.Rows.Clear()

            cmd = New OleDb.OleDbCommand("select * from reporta", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                Dim newrow(60) As Object
                newrow(0) = reader.Item(0)
                newrow(1) = reader.Item(1)
                newrow(2) = reader.Item(2)
                newrow(3) = reader.Item(3)
                newrow(4) = reader.Item(4)
                newrow(5) = reader.Item(5)
                newrow(6) = reader.Item(6)
                newrow(7) = reader.Item(7)
                newrow(8) = reader.Item(8)
                newrow(9) = reader.Item(9)
                newrow(10) = reader.Item(10)
                newrow(11) = reader.Item(11)
                newrow(12) = reader.Item(12)
                newrow(13) = reader.Item(13)
                newrow(14) = reader.Item(14)
                newrow(15) = reader.Item(15)
                newrow(16) = reader.Item(16)
                newrow(17) = reader.Item(17)
                newrow(18) = reader.Item(18)
                newrow(19) = reader.Item(19)
                newrow(20) = reader.Item(20)
                newrow(21) = reader.Item(21)
                newrow(22) = reader.Item(22)
                newrow(23) = reader.Item(23)
                newrow(24) = reader.Item(24)
                newrow(25) = reader.Item(25)
                newrow(26) = reader.Item(26)
                newrow(27) = reader.Item(27)
                newrow(28) = reader.Item(28)
                newrow(29) = reader.Item(29)
                newrow(30) = reader.Item(30)
                newrow(31) = reader.Item(31)
                newrow(32) = reader.Item(32)
                newrow(33) = reader.Item(33)
                newrow(34) = reader.Item(34)
                newrow(35) = reader.Item(35)
                newrow(36) = reader.Item(36)
                newrow(37) = reader.Item(37)
                newrow(38) = reader.Item(38)
                newrow(39) = reader.Item(39)
                newrow(40) = reader.Item(40)
                newrow(41) = reader.Item(41)
                newrow(42) = reader.Item(42)
                newrow(43) = reader.Item(43)
                newrow(44) = reader.Item(44)
                newrow(45) = reader.Item(45)
                newrow(46) = reader.Item(46)
                newrow(47) = reader.Item(47)
                newrow(48) = reader.Item(48)
                newrow(49) = reader.Item(49)
                newrow(50) = reader.Item(50)
                newrow(51) = reader.Item(51)
                newrow(52) = reader.Item(52)
                newrow(53) = reader.Item(53)
                newrow(54) = reader.Item(54)
                newrow(55) = reader.Item(55)
                newrow(56) = reader.Item(56)
                newrow(57) = reader.Item(57)
                newrow(58) = reader.Item(58)
                newrow(59) = reader.Item(59)
                newrow(60) = reader.Item(60)

                DataGridView2viewprintname.Rows.Add(newrow)
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        GroupBox1.Show()
    End Sub

    ''' <summary>
    ''' Sends the viewer's report to PrintReport twice, once for each value of a from 1 to 2.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Dim a As Double

        For a = 1 To 2


            CrystalReportViewer1.PrintReport()


        Next

    End Sub


    ''' <summary>
    ''' Same as Button7 but three PrintReport calls.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Dim a As Double

        For a = 1 To 3


            CrystalReportViewer1.PrintReport()


        Next

    End Sub

    ''' <summary>
    ''' Opens the report's design file, closes the option forms and logs a DESIGN entry in userwork
    ''' for the current user.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click

        System.Diagnostics.Process.Start(txtpathname.Text + "\" + Label1printshow.Text + ".rpt")

        printoptionpos.Close()
        printoptionsale.Close()
        printoptionsaleretail.Close()


        ' OleDb binds ? placeholders by position, so the ten AddWithValue calls must stay in the
        ' column order of userwork; their names are ignored.
        cmd = New OleDb.OleDbCommand("insert into userwork values(?,?,?,?,?,?,?,?,?,?)", cnt)
        cmd.Parameters.AddWithValue("@p1", "DESIGN")
        cmd.Parameters.AddWithValue("@p2", Label1printshow.Text)
        cmd.Parameters.AddWithValue("@p3", CStr(0))
        ' Date stored as text in day/month/four-digit-year form; the time comes from CStr of
        ' TimeOfDay.
        cmd.Parameters.AddWithValue("@p4", Now.ToString("dd/MM/yyyy"))
        cmd.Parameters.AddWithValue("@p5", CStr(0))
        cmd.Parameters.AddWithValue("@p6", CStr(0))
        cmd.Parameters.AddWithValue("@p7", CStr(0))
        cmd.Parameters.AddWithValue("@p8", login.txtuserid.Text)
        cmd.Parameters.AddWithValue("@p9", CStr(TimeOfDay))
        cmd.Parameters.AddWithValue("@p10", Now.ToString("dd/MM/yyyy"))
        cmd.ExecuteNonQuery()

        Me.Close()

    End Sub

    Private Sub Button1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Button1.KeyPress

    End Sub

    ''' <summary>
    ''' The picker hides itself as soon as a date is chosen.
    ''' </summary>
    Private Sub DATETIMEPIKERreg_ValueChanged(sender As Object, e As EventArgs) Handles DATETIMEPIKERreg.ValueChanged
        DATETIMEPIKERreg.Hide()
    End Sub

    ''' <summary>
    ''' Builds an estimate: clears reporta, writes one row per starred line of the wholesale grid
    ''' with party, item and company details, shows it in printshowcustom, then clears the wholesale
    ''' entry for the next bill.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Dim drugno As String
        Dim gstno As String
        Dim drugcode As String
        Dim strphone As String
        Dim printingname As String
        Dim hsncode As String
        Dim strec2 As String
        Dim stofd3 As String
        Dim str4 As String
        Dim str5 As String

        printoptionsale.cmbinvformat.Text = "wholsaleestimate"


        ' Deletes every reporta row so the estimate report shows only the rows inserted below.
        cmd = New OleDb.OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()


        ' Party details by account name; if several rows match the last one wins, and if none
        ' match these variables stay Nothing and go into the insert as empty text.
        cmd = New OleDb.OleDbCommand("select printingname,gstin,dlno,statename,regno from accountnameentry where accname=?", cnt)
        cmd.Parameters.AddWithValue("@accname", saleentrywho.txtname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            printingname = reader.Item(0)
            gstno = reader.Item(1)
            drugno = reader.Item(2)
            drugcode = reader.Item(3)
            strphone = reader.Item(4)

        End While
        reader.Close()


        ' These lookup results are declared outside the loop, so a product with no match keeps the
        ' values of the previous row.
        For i = 0 To saleentrywho.DataGridView1.Rows.Count - 1 Step +1

            cmd = New OleDb.OleDbCommand("select hsncode,unitname,companyname,pack1,barcodeno from productname where productname=?", cnt)
            cmd.Parameters.AddWithValue("@productname", "" & saleentrywho.DataGridView1.Rows(i).Cells(0).Value)
            reader = cmd.ExecuteReader
            While reader.Read
                hsncode = reader.Item(0)
                strec2 = reader.Item(1)
                stofd3 = reader.Item(2)
                str4 = reader.Item(3)
                str5 = reader.Item(4)

            End While
            reader.Close()

            ' Trade rate for the product and batch; actrate stays "0" when no stock row matches.
            cmd = New OleDb.OleDbCommand("select traderate from stockentry where productname=? and batchno=?", cnt)
            cmd.Parameters.AddWithValue("@productname", "" & saleentrywho.DataGridView1.Rows(i).Cells(0).Value)
            cmd.Parameters.AddWithValue("@batchno", "" & saleentrywho.DataGridView1.Rows(i).Cells(1).Value)

            ' traderate
            Dim actrate As String = 0
            reader = cmd.ExecuteReader
            While reader.Read
                actrate = reader.Item(0)

            End While
            reader.Close()


            ' Without an initializer, a local inside a loop keeps its value between passes in VB,
            ' so a row that no setup code matches reuses the previous row's scheme text.
            Dim Schemename As String

            ' Scheme text by setup code: "S" uses cell 21, "SA" gives "Scheme : 5, Act Rate : 90"
            ' for cell 21 = 5 and cell 22 = 90 unless cell 21 is "0", and "B" uses the product's
            ' barcode.
            cmd = New OleDb.OleDbCommand("select salemidschcode from salessetup", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If reader.Item(0) = "S" Then
                    Schemename = saleentrywho.DataGridView1.Rows(i).Cells(21).Value
                End If

                If reader.Item(0) = "SA" Then
                    If saleentrywho.DataGridView1.Rows(i).Cells(21).Value <> "0" Then
                        Schemename = "Scheme : " & saleentrywho.DataGridView1.Rows(i).Cells(21).Value & ", Act Rate : " & saleentrywho.DataGridView1.Rows(i).Cells(22).Value
                    End If
                End If

                If reader.Item(0) = "B" Then
                    Schemename = str5
                End If
            End While
            reader.Close()

            '------------------------ Date Coversion------------------------

            If saleentrywho.DataGridView1.Rows(i).Cells(32).Value = "*" Then


                ' The expiry in cell 10 is converted to a Date and printed as two-digit month,
                ' slash and four-digit year.
                Dim dttodayscheduled As Date
                dttodayscheduled = saleentrywho.DataGridView1.Rows(i).Cells(10).Value

                ' Values in the same order as the 68 columns of the insert below; the balance
                ' entry is net minus received, so 1180 and 1000 give "180".
                Dim values() As Object = {homepage.Labelcompany.Text,
                                          drugno,
                                          actrate,
                                          saleentrywho.txtfrieghtamt.Text,
                                          gstno,
                                          saleentrywho.txtname.Text,
                                          saleentrywho.txtaddress1.Text,
                                          saleentrywho.txtaddress2.Text,
                                          saleentrywho.txtmobno.Text,
                                          strec2,
                                          saleentrywho.DATETIMEPIKERreg.Text,
                                          saleentrywho.lblinvnoest.Text,
                                          printingname,
                                          saleentrywho.txtnotes.Text,
                                          CStr(i + 1),
                                          saleentrywho.DataGridView1.Rows(i).Cells(0).Value,
                                          hsncode,
                                          saleentrywho.DataGridView1.Rows(i).Cells(1).Value,
                                          dttodayscheduled.ToString("MM/yyyy"),
                                          saleentrywho.DataGridView1.Rows(i).Cells(2).Value,
                                          saleentrywho.DataGridView1.Rows(i).Cells(3).Value,
                                          saleentrywho.DataGridView1.Rows(i).Cells(26).Value,
                                          saleentrywho.DataGridView1.Rows(i).Cells(6).Value,
                                          saleentrywho.DataGridView1.Rows(i).Cells(9).Value,
                                          saleentrywho.DataGridView1.Rows(i).Cells(8).Value,
                                          saleentrywho.DataGridView1.Rows(i).Cells(7).Value,
                                          saleentrywho.DataGridView1.Rows(i).Cells(4).Value,
                                          saleentrywho.DataGridView1.Rows(i).Cells(5).Value,
                                          saleentrywho.DataGridView1.Rows(i).Cells(12).Value,
                                          saleentrywho.DataGridView1.Rows(i).Cells(13).Value,
                                          saleentrywho.DataGridView1.Rows(i).Cells(14).Value,
                                          saleentrywho.DataGridView1.Rows(i).Cells(15).Value,
                                          saleentrywho.DataGridView1.Rows(i).Cells(16).Value,
                                          saleentrywho.txttotalamtest.Text,
                                          saleentrywho.txttotaldisest.Text,
                                          saleentrywho.txttotaltaxest.Text,
                                          saleentrywho.txtadj.Text,
                                          saleentrywho.txtrounded.Text,
                                          saleentrywho.txtnetamt.Text,
                                          saleentrywho.txtcashdisper.Text,
                                          saleentrywho.txtcashdisamt.Text,
                                          saleentrywho.txtreceiveamt.Text,
                                          CStr(Val(saleentrywho.txtnetamt.Text) - Val(saleentrywho.txtreceiveamt.Text)),
                                          saleentrywho.DataGridView1.Rows(i).Cells(26).Value,
                                          saleentrywho.txttranportname.Text,
                                          saleentrywho.txtvehicalno.Text,
                                          saleentrywho.txtewaybillno.Text,
                                          saleentrywho.txtorderno.Text,
                                          saleentrywho.txtchallanno.Text,
                                          saleentrywho.txtroadpermitno.Text,
                                          saleentrywho.txtdispatchdocno.Text,
                                          saleentrywho.txtdispatchthrough.Text,
                                          saleentrywho.txtdestination.Text,
                                          saleentrywho.txttermofdelivery.Text,
                                          saleentrywho.DataGridView1.Rows(i).Cells(27).Value,
                                          saleentrywho.CompanyName,
                                          str4,
                                          Schemename,
                                          saleentrywho.DataGridView1.Rows(i).Cells(22).Value,
                                          accountwork.Labeladdress1.Text,
                                          accountwork.Labeladdress1.Text,
                                          accountwork.Labelgstno.Text,
                                          accountwork.Labeldlno.Text,
                                          accountwork.Labelmobileno.Text,
                                          accountwork.lblcompanyemail.Text,
                                          accountwork.lblcompanywebsite.Text,
                                          drugcode,
                                          saleentrywho.txtreceiveamt.Text}

                ' The placeholder count is built from values.Length, so adding a column means
                ' adding a value at the same position or the two lists no longer line up.
                cmd = New OleDb.OleDbCommand("insert into reporta(companyname,r2,itemtraderate,partyfrieghtamt,partyregno,partyname,partyadd1,partyadd2,partymob1,itemunit,partybilldate,partybillno,r13,r14,r16,itemservicename,iitemhsncode,itembatchno,itemexpdate,itemmrprate,itemsalerate,r23,itemdisper1,itemtotalamt,itemgstper,r27,itemqty,itemfree,r30,r31,r32,r33,r34,partybillamt,partydisamt,partytaxamt,partyaddlessamt,partyroundedoff,r40,r41,r42,r43,r44,r45,r46,r47,r48,r49,r50,r51,r52,r53,r54,r55,r56,r57,r58,r59,itemactualrate,companyadd1,companyadd2,companygstin,companydlno,companyphone1,companyemailid,companywesite,partystatecode,partycashrec) values(" _
                                             & String.Join(",", Enumerable.Repeat("?", values.Length)) & ")", cnt)
                For Each value As Object In values
                    ' Prefixing "" turns each value, including Nothing, into text before it is
                    ' bound.
                    cmd.Parameters.AddWithValue("?", "" & value)
                Next
                cmd.ExecuteNonQuery()
            Else
            End If

        Next

        ' The estimate report is shown in the other print form, owned by this one so it stays on
        ' top of it.
        printshowcustom.Label1printshow.Text = "wholsaleestimate"
        Me.AddOwnedForm(printshowcustom)
        printshowcustom.Show()


        ' Same reset of the wholesale entry as Button2 for a new bill, with the invoice number
        ' raised by one.
        saleentrywho.DataGridView1.Rows.Clear()
        saleentrywho.txtreceiveamt.Text = 0
        saleentrywho.txtnetamt.Text = 0
        saleentrywho.txtamt.Text = 0
        saleentrywho.txtdis.Text = 0
        saleentrywho.txtadj.Text = 0
        saleentrywho.txtrounded.Text = 0
        saleentrywho.txtmrpvalue.Text = 0
        saleentrywho.txttotalqty.Text = 0
        saleentrywho.txtfrieghtamt.Text = 0
        saleentrywho.txtcashdisper.Text = 0
        saleentrywho.txtcashdisamt.Text = 0
        saleentrywho.RichTextBox2shipto.Text = "Ship To ...."

        saleentrywho.txttax.Text = 0
        saleentrywho.Label68.Hide()
        saleentrywho.CheckBox1.Checked = False
        saleentrywho.txtname.Text = ""
        saleentrywho.txtaddress1.Text = ""
        saleentrywho.txtaddress2.Text = ""
        saleentrywho.txtmobno.Text = ""
        saleentrywho.txtpartybalance.Text = "Balace: 0"
        saleentrywho.DATETIMEPIKERreg.Select()
        saleentrywho.txtinvno.Text = Val(saleentrywho.txtinvno.Text) + 1

    End Sub

    ''' <summary>
    ''' Emails the report as a PDF attachment, using the stored owner address as receiver when none
    ''' is typed.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' A single space counts as empty too; the last emailsetup row supplies the address.
        If txtmailidreceiver.Text = " " Or txtmailidreceiver.Text = "" Then
            cmd = New OleDb.OleDbCommand("select owneremailid from emailsetup", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                txtmailidreceiver.Text = reader.Item(0)
            End While
            reader.Close()
        End If

        If MsgBox("DO YOU WANT TO SEND MAIL : [ " & txtmailidreceiver.Text & " ]", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            ' Exports the PDF under lblemailsendname first, because the attachment below reads
            ' that same file.
            pdffilecovertpath()

            Try
                cmd = New OleDb.OleDbCommand("select owneremailid,emailidpassword from emailsetup", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    owneremailid = reader.Item(0)
                    oweremailpassword = reader.Item(1)
                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            '-----------------  Mail Code------------------

            Dim mail As MailMessage = New MailMessage()
            Try
                mail.From = New MailAddress(owneremailid)  ' my email 
                mail.To.Add(txtmailidreceiver.Text)
                mail.Subject = "Email with Attachment File"
                mail.Body = "This is a email with an attachment sent " & txtmailidreceiver.Text
                ' The attachment path uses txtpathname, which pdffilecovertpath has just set to
                ' the same folder it exported into when the user type matched.
                Dim mailAttachment As Attachment = New Attachment(txtpathname.Text + "\EXPORT_FILE\" + lblemailsendname.Text + ".pdf")
                mail.Attachments.Add(mailAttachment)

                ' SMTP on port 587 with SSL, authenticated with the sender address and password
                ' read from emailsetup.
                Dim smtp As SmtpClient = New SmtpClient("smtp.gmail.com")
                smtp.Port = 587  ' make sure to set port to 587
                smtp.EnableSsl = True ' Some hosts requires to enable as True
                smtp.Credentials = New System.Net.NetworkCredential(owneremailid, oweremailpassword)
                smtp.Send(mail)
                Console.WriteLine("Email with attachment sent successfully!")
            Catch ex As Exception
                Console.WriteLine("Error sending email: " & ex.Message)
            Finally
                If mail IsNot Nothing Then
                    ' Disposing the attachments releases the open PDF file before the message
                    ' itself is disposed.
                    For Each item As Attachment In mail.Attachments
                        item.Dispose()
                    Next
                    mail.Dispose()
                End If

                MsgBox("< Mail Success >")
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Exports rpt as lblemailsendname.pdf into EXPORT_FILE under the user-type folder and starts
    ''' the Tab countdown; on failure the timer is stopped and the error is not shown.
    ''' </summary>
    Sub pdffilecovertpath()
        Try

            cmd = New OleDb.OleDbCommand("select type from login where username=?", cnt)
            cmd.Parameters.AddWithValue("@username", login.txtuserid.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                If reader.Item(0) = "PATHO_ERP" Then
                    lblpath.Text = softwizpathoerp.Label7.Text
                    txtpathname.Text = softwizpathoerp.Label7.Text
                End If
                If reader.Item(0) = "HOSPITAL" Then
                    lblpath.Text = homepage.Label6path.Text
                    txtpathname.Text = homepage.Label6path.Text
                End If
                If reader.Item(0) = "ACCOUNTS" Then
                    lblpath.Text = accountwork.Label6path.Text
                    txtpathname.Text = accountwork.Label6path.Text
                End If

            End While
            reader.Close()

            Dim rptDiskOpt As New CrystalDecisions.Shared.DiskFileDestinationOptions
            Dim rptFormatOpt As New PdfRtfWordFormatOptions
            Dim rptExportOpt As ExportOptions

            ' For example base folder C:\data and name bill15 give C:\data\EXPORT_FILE\bill15.pdf.
            rptDiskOpt.DiskFileName = lblpath.Text + "\EXPORT_FILE\" + lblemailsendname.Text + ".pdf"
            rptExportOpt = rpt.ExportOptions
            With rptExportOpt
                .ExportDestinationType = ExportDestinationType.DiskFile
                .ExportFormatType = ExportFormatType.PortableDocFormat
                .DestinationOptions = rptDiskOpt
                .FormatOptions = rptFormatOpt
            End With
            rpt.Export()
            Timer1.Start()

        Catch ex As Exception
            Timer1.Stop()
        End Try
    End Sub
End Class
