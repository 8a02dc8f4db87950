' Backs up, closes out and copies the application's Access database, plus a few verification
' screens, all driven by buttons on one form. The backup buttons copy the database file in the
' startup folder into its BACKUP subfolder under a name built from the current time, with one of
' two fixed suffixes. The two closing buttons first ask Yes/No, then run a fixed list of DELETE
' and UPDATE statements, one after another. Each statement reuses the shared connection.cmd and
' runs against connection.cnt. A backup copies the database file as it stands, so a copy taken
' before a closing run keeps the rows that the run removes. A further button builds a new folder
' beside the program and fills it with the database, the executable, its libraries, its report
' files and setup images.
Imports System.Data.OleDb

Public Class softwareclosingsetup
    Private Sub softwareclosingsetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Copies the database file into a name that is unique to the second and shows either the error
    ''' text or a success box.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click


        'BACKKUP_SOFTWARE _SALE 

        Try
            Dim fname As String
            fname = Application.StartupPath & "\BACKUP\" & DateAndTime.Now.Day & "\" & DateAndTime.Now.Month & "\" & DateAndTime.Now.Year & " " & DateAndTime.Now.Hour & ":" & DateAndTime.Now.Minute & ":" & DateAndTime.Now.Second & ".mdb"
            Dim sourcename As String
            ' The live database file sits directly in the startup folder, so this is what every
            ' backup button copies.
            sourcename = Application.StartupPath & "\tortanix1.mdb"
            ' The name is day-month-year-hour-minute-second with no zero padding, so nine minutes
            ' past the hour shows as "-9-", not "-09-". File.Copy is called without the overwrite
            ' flag, so two clicks in the same second raise an "already exists" error. The BACKUP
            ' folder must already exist, because Copy does not create it.
            System.IO.File.Copy(sourcename, Application.StartupPath & "\BACKUP\" & DateAndTime.Now.Day & "-" & DateAndTime.Now.Month & "-" & DateAndTime.Now.Year & "-" & DateAndTime.Now.Hour & "-" & DateAndTime.Now.Minute & "-" & DateAndTime.Now.Second & "(Hospital Closing Backup).mdb")


        Catch ex As Exception
            ' Any copy failure, such as a missing source, a missing BACKUP folder or a duplicate
            ' name, is shown here, and Exit Sub stops the success box from following.
            MsgBox(ex.Message)
            Exit Sub
        End Try

        MsgBox("<-- Success -->")

    End Sub

    ''' <summary>
    ''' Clears the hospital and pathology tables after confirmation. Only registration, ipdservice,
    ''' sampledetails and sampleentry are limited to the picked date range; every other table listed
    ''' loses all its rows.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click


        ' Answering No skips the whole block, so nothing is deleted.
        If MsgBox("DO YOU WANT TO CLOSE DATA HOSPITAL AND PATHOLOGY", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then


            ' Dates are formatted month-first inside # delimiters, which is how Access reads date
            ' literals whatever the Windows locale. BETWEEN includes both the start and the end
            ' dates.
            connection.cmd = New OleDbCommand("delete * from  registration where regdate between #" & DateTimePicker2hospitalstatrt.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1hospitalend.Value.ToString("MM-dd-yyyy") & "# ", connection.cnt)

            ' Nothing wraps these statements in a transaction or Try block. If one fails, the
            ' tables already cleared stay cleared and the exception leaves the handler before the
            ' success message.
            connection.cmd.ExecuteNonQuery()

            ' These statements have no WHERE clause, so the picked dates do not affect them.
            connection.cmd = New OleDbCommand("delete from  damalamasetup", connection.cnt)

            connection.cmd.ExecuteNonQuery()


            connection.cmd = New OleDbCommand("delete from  appointmententry", connection.cnt)

            connection.cmd.ExecuteNonQuery()


            connection.cmd = New OleDbCommand("delete from  birthcer", connection.cnt)

            connection.cmd.ExecuteNonQuery()


            connection.cmd = New OleDbCommand("delete from  daybook", connection.cnt)

            connection.cmd.ExecuteNonQuery()


            connection.cmd = New OleDbCommand("delete from  deathcer", connection.cnt)

            connection.cmd.ExecuteNonQuery()

            connection.cmd = New OleDbCommand("delete from  dischargebill ", connection.cnt)

            connection.cmd.ExecuteNonQuery()

            connection.cmd = New OleDbCommand("delete *  from opdbillshort", connection.cnt)

            connection.cmd.ExecuteNonQuery()

            connection.cmd = New OleDbCommand("delete *  from opddetail ", connection.cnt)

            connection.cmd.ExecuteNonQuery()

            connection.cmd = New OleDbCommand("delete *  from voucherhospital", connection.cnt)

            connection.cmd.ExecuteNonQuery()

            connection.cmd = New OleDbCommand("delete *  from voucherhospital", connection.cnt)

            connection.cmd.ExecuteNonQuery()

            ' Inpatient service rows are limited by servicedate, using the same two pickers and
            ' format as the registration delete.
            connection.cmd = New OleDbCommand("delete from  ipdservice where servicedate between #" & DateTimePicker2hospitalstatrt.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1hospitalend.Value.ToString("MM-dd-yyyy") & "# ", connection.cnt)

            connection.cmd.ExecuteNonQuery()

            connection.cmd = New OleDbCommand("delete from  leavemaster", connection.cnt)

            connection.cmd.ExecuteNonQuery()

            connection.cmd = New OleDbCommand("delete from  loanmaster", connection.cnt)

            connection.cmd.ExecuteNonQuery()

            connection.cmd = New OleDbCommand("delete from  loanmasterdetail", connection.cnt)

            connection.cmd.ExecuteNonQuery()

            connection.cmd = New OleDbCommand("delete from  localexa", connection.cnt)

            connection.cmd.ExecuteNonQuery()

            connection.cmd = New OleDbCommand("delete from  moneyreceiptamt", connection.cnt)

            connection.cmd.ExecuteNonQuery()

            connection.cmd = New OleDbCommand("delete from  newtestdonedetail", connection.cnt)

            connection.cmd.ExecuteNonQuery()

            connection.cmd = New OleDbCommand("delete from  newtestdonereport", connection.cnt)

            connection.cmd.ExecuteNonQuery()

            connection.cmd = New OleDbCommand("delete from  newtestdonereportdetailprint", connection.cnt)

            connection.cmd.ExecuteNonQuery()

            connection.cmd = New OleDbCommand("delete from  newtestdonereportprint", connection.cnt)

            connection.cmd.ExecuteNonQuery()

            connection.cmd = New OleDbCommand("delete from  opd", connection.cnt)

            connection.cmd.ExecuteNonQuery()

            connection.cmd = New OleDbCommand("delete from  opddetail", connection.cnt)

            connection.cmd.ExecuteNonQuery()

            connection.cmd = New OleDbCommand("delete from  otherinfo", connection.cnt)

            connection.cmd.ExecuteNonQuery()


            connection.cmd = New OleDbCommand("delete from  receipttype", connection.cnt)

            connection.cmd.ExecuteNonQuery()

            connection.cmd = New OleDbCommand("delete from  registration where regdate between #" & DateTimePicker2hospitalstatrt.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1hospitalend.Value.ToString("MM-dd-yyyy") & "# ", connection.cnt)

            connection.cmd.ExecuteNonQuery()


            connection.cmd = New OleDbCommand("delete from  reporta", connection.cnt)

            connection.cmd.ExecuteNonQuery()


            connection.cmd = New OleDbCommand("delete from  rescetionentry", connection.cnt)

            connection.cmd.ExecuteNonQuery()

            connection.cmd = New OleDbCommand("delete from  roombooking", connection.cnt)

            connection.cmd.ExecuteNonQuery()

            connection.cmd = New OleDbCommand("delete from  salarymaster", connection.cnt)

            connection.cmd.ExecuteNonQuery()


            ' Sample detail rows are filtered on entrydate, while the sample entry rows just below
            ' are filtered on receivedate.
            connection.cmd = New OleDbCommand("delete from  sampledetails where entrydate between #" & DateTimePicker2hospitalstatrt.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1hospitalend.Value.ToString("MM-dd-yyyy") & "# ", connection.cnt)

            connection.cmd.ExecuteNonQuery()

            connection.cmd = New OleDbCommand("delete from  sampleentry where receivedate between #" & DateTimePicker2hospitalstatrt.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1hospitalend.Value.ToString("MM-dd-yyyy") & "# ", connection.cnt)

            connection.cmd.ExecuteNonQuery()

            connection.cmd = New OleDbCommand("delete from  testbookdetails", connection.cnt)

            connection.cmd.ExecuteNonQuery()

            connection.cmd = New OleDbCommand("delete from  testbooking", connection.cnt)

            connection.cmd.ExecuteNonQuery()

            connection.cmd = New OleDbCommand("delete from  testdeonedetail", connection.cnt)

            connection.cmd.ExecuteNonQuery()

            connection.cmd = New OleDbCommand("delete from  testdonereport", connection.cnt)

            connection.cmd.ExecuteNonQuery()

            connection.cmd = New OleDbCommand("delete from  testdonereportshort", connection.cnt)

            connection.cmd.ExecuteNonQuery()


            connection.cmd = New OleDbCommand("delete from  testdonereportshortdetail", connection.cnt)

            connection.cmd.ExecuteNonQuery()

            ' Visitor and gate passes are cleared in full, with no date filter.
            connection.cmd = New OleDbCommand("delete *  from visitorpass", connection.cnt)

            connection.cmd.ExecuteNonQuery()

            connection.cmd = New OleDbCommand("delete *  from gatepass", connection.cnt)

            connection.cmd.ExecuteNonQuery()

            ' Reached only when every statement above has run without an exception.
            MsgBox("<------ SUCCESS CLOSING---------->")


        End If

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

    End Sub

    ''' <summary>
    ''' Same copy as the hospital backup, but the file name ends in "(Full Closing Backup)", so the
    ''' two kinds of backup can be told apart in the BACKUP folder.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        'BACKKUP_SOFTWARE _SALE 

        Try
            Dim fname As String
            fname = Application.StartupPath & "\BACKUP\" & DateAndTime.Now.Day & "\" & DateAndTime.Now.Month & "\" & DateAndTime.Now.Year & " " & DateAndTime.Now.Hour & ":" & DateAndTime.Now.Minute & ":" & DateAndTime.Now.Second & ".mdb"
            Dim sourcename As String
            sourcename = Application.StartupPath & "\tortanix1.mdb"
            ' Like the hospital backup, the name has second resolution and File.Copy does not
            ' overwrite, so a second click within the same second fails and lands in the Catch.
            System.IO.File.Copy(sourcename, Application.StartupPath & "\BACKUP\" & DateAndTime.Now.Day & "-" & DateAndTime.Now.Month & "-" & DateAndTime.Now.Year & "-" & DateAndTime.Now.Hour & "-" & DateAndTime.Now.Minute & "-" & DateAndTime.Now.Second & "(Full Closing Backup).mdb")


        Catch ex As Exception
            ' Shows the failure and leaves before the success message.
            MsgBox(ex.Message)
            Exit Sub

        End Try

        MsgBox("<-- Success -->")


    End Sub

    ''' <summary>
    ''' Builds a new copy of the installation in a subfolder, either named by txtfoldername or made
    ''' from the two date pickers. It then copies the database, the executable, its libraries, its
    ''' report files and two setup images into it, and creates empty BACKUP, BACKUP_DRIVE and setup
    ''' subfolders.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' Folder checks and creation use this path, while the file copies below use
        ' Application.StartupPath. Both point at the program's folder in a normal run.
        Dim startpath As String = My.Application.Info.DirectoryPath
        Dim strHostName As String
        Dim strIPAddress As String
        ' Get the Host Name

        strHostName = System.Net.Dns.GetHostName()
        strIPAddress = System.Net.Dns.GetHostByName(strHostName).AddressList(0).ToString()



        ' With no name typed, the folder name is made from the fixed prefix and the two pickers'
        ' Text values.
        If txtfoldername.Text = "" Then
            ' The name comes from the pickers' Text, which follows the Windows short-date pattern.
            ' With dd-MM-yyyy, 1 Apr 2023 to 31 Mar 2024 gives "evlazo01-04-2023To31-03-2024".
            If Not System.IO.Directory.Exists(startpath & "\evlazo" & DateTimePicker3start.Text & "To" & DateTimePicker2end.Text & "") Then

                ' CreateDirectory makes any missing parent folders as well.
                System.IO.Directory.CreateDirectory(startpath & "\evlazo" & DateTimePicker3start.Text & "To" & DateTimePicker2end.Text & "")
                ' The name is stored back into the text box because every later copy builds its
                ' target path from txtfoldername.Text. It uses lowercase "to" where the created
                ' folder has "To", and Windows paths ignore case, so both refer to the same
                ' folder.
                txtfoldername.Text = "evlazo" & "" & DateTimePicker3start.Text & "to" & DateTimePicker2end.Text & ""

            Else
                ' An existing folder stops the handler here, before any file is copied into it.
                MsgBox("already exits")
                Exit Sub


            End If
        Else

            ' A typed name is taken relative to the program folder.
            If Not System.IO.Directory.Exists(startpath & "\" & txtfoldername.Text & "" & "") Then

                System.IO.Directory.CreateDirectory(startpath & "\" & txtfoldername.Text & "" & "")

            Else
                ' As above, an existing folder ends the handler without copying.
                MsgBox("already exits")
                Exit Sub


            End If
        End If

        ' The database file is copied under its own name, so the new folder can run against its
        ' own copy of the data.
        System.IO.File.Copy(Application.StartupPath & "\tortanix1.mdb", Application.StartupPath & "\" & txtfoldername.Text & "\tortanix1.mdb")

        ' The executable and the barcode and Office interop libraries are copied next to it so the
        ' program can start from the new folder.
        System.IO.File.Copy(Application.StartupPath & "\Evlazo.exe", Application.StartupPath & "\" & txtfoldername.Text & "\Evlazo.exe")

        System.IO.File.Copy(Application.StartupPath & "\GenCode128.dll", Application.StartupPath & "\" & txtfoldername.Text & "\GenCode128.dll")

        System.IO.File.Copy(Application.StartupPath & "\Microsoft.Office.Interop.Excel.dll", Application.StartupPath & "\" & txtfoldername.Text & "\Microsoft.Office.Interop.Excel.dll")

        System.IO.File.Copy(Application.StartupPath & "\Microsoft.Vbe.Interop.dll", Application.StartupPath & "\" & txtfoldername.Text & "\Microsoft.Vbe.Interop.dll")


        ' Each report file must exist in the startup folder. A missing one makes File.Copy throw,
        ' and with no Try here the files copied so far stay while the rest are skipped.
        System.IO.File.Copy(Application.StartupPath & "\birthcer.rpt", Application.StartupPath & "\" & txtfoldername.Text & "\birthcer.rpt")

        System.IO.File.Copy(Application.StartupPath & "\deathcer.rpt", Application.StartupPath & "\" & txtfoldername.Text & "\deathcer.rpt")



        System.IO.File.Copy(Application.StartupPath & "\dischargebill.rpt", Application.StartupPath & "\" & txtfoldername.Text & "\dischargebill.rpt")


        System.IO.File.Copy(Application.StartupPath & "\dischargereport.rpt", Application.StartupPath & "\" & txtfoldername.Text & "\dischargereport.rpt")


        System.IO.File.Copy(Application.StartupPath & "\incomeexp.rpt", Application.StartupPath & "\" & txtfoldername.Text & "\incomeexp.rpt")


        System.IO.File.Copy(Application.StartupPath & "\opd.rpt", Application.StartupPath & "\" & txtfoldername.Text & "\opd.rpt")

        System.IO.File.Copy(Application.StartupPath & "\receipt.rpt", Application.StartupPath & "\" & txtfoldername.Text & "\receipt.rpt")


        System.IO.File.Copy(Application.StartupPath & "\registration.rpt", Application.StartupPath & "\" & txtfoldername.Text & "\registration.rpt")


        System.IO.File.Copy(Application.StartupPath & "\registrationreport.rpt", Application.StartupPath & "\" & txtfoldername.Text & "\registrationreport.rpt")


        System.IO.File.Copy(Application.StartupPath & "\sample.rpt", Application.StartupPath & "\" & txtfoldername.Text & "\sample.rpt")

        System.IO.File.Copy(Application.StartupPath & "\taxinv.rpt", Application.StartupPath & "\" & txtfoldername.Text & "\taxinv.rpt")

        System.IO.File.Copy(Application.StartupPath & "\gstinv.rpt", Application.StartupPath & "\" & txtfoldername.Text & "\gstinv.rpt")

        System.IO.File.Copy(Application.StartupPath & "\retinv.rpt", Application.StartupPath & "\" & txtfoldername.Text & "\retinv.rpt")

        System.IO.File.Copy(Application.StartupPath & "\igstinv.rpt", Application.StartupPath & "\" & txtfoldername.Text & "\igstinv.rpt")

        System.IO.File.Copy(Application.StartupPath & "\testreport.rpt", Application.StartupPath & "\" & txtfoldername.Text & "\testreport.rpt")

        System.IO.File.Copy(Application.StartupPath & "\testreportmulti.rpt", Application.StartupPath & "\" & txtfoldername.Text & "\testreportmulti.rpt")



        ' The folder was just created, so this subfolder normally does not exist yet. If it does,
        ' the message is shown but the handler carries on.
        If Not System.IO.Directory.Exists(startpath & "\" & txtfoldername.Text & "\" & "BACKUP") Then

            ' Create the directory it does not exist.
            System.IO.Directory.CreateDirectory(startpath & "\" & txtfoldername.Text & "\" & "BACKUP")

        Else
            MsgBox("already exits")

        End If

        'IMPORTANT_DATABACKUP_CREATED
        If Not System.IO.Directory.Exists(startpath & "\" & txtfoldername.Text & "\" & "BACKUP_DRIVE") Then

            ' Create the directory it does not exist.
            System.IO.Directory.CreateDirectory(startpath & "\" & txtfoldername.Text & "\" & "BACKUP_DRIVE")

        Else
            ' Unlike the folder checks near the top, this branch only shows a message and does not
            ' stop the copy.
            MsgBox("already exits")

        End If

        ' The two images are copied into setup, so this folder must exist before the copies that
        ' follow.
        If Not System.IO.Directory.Exists(startpath & "\" & txtfoldername.Text & "\" & "setup") Then

            ' Create the directory it does not exist.
            System.IO.Directory.CreateDirectory(startpath & "\" & txtfoldername.Text & "\" & "setup")

        Else

        End If

        ' Image names are copied exactly as written, including any spaces, so the source files
        ' must match them.
        System.IO.File.Copy(Application.StartupPath & "\setup\homepic1.jpg", Application.StartupPath & "\" & txtfoldername.Text & "\setup\homepic1.jpg")

        System.IO.File.Copy(Application.StartupPath & "\setup\LANVINIA .jpg", Application.StartupPath & "\" & txtfoldername.Text & "\setup\LANVINIA .jpg")

        ' Reached only if every copy above succeeded.
        MsgBox("<----- SUCCESS YOUR FULL IMPORTANT BACKUP ------>")

    End Sub


    ''' <summary>
    ''' Writes the same "(Hospital Closing Backup)" suffix as the other hospital backup button, with
    ''' the same second-level naming and no-overwrite rule.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click


        'BACKKUP_SOFTWARE _SALE 

        Try
            Dim fname As String
            fname = Application.StartupPath & "\BACKUP\" & DateAndTime.Now.Day & "\" & DateAndTime.Now.Month & "\" & DateAndTime.Now.Year & " " & DateAndTime.Now.Hour & ":" & DateAndTime.Now.Minute & ":" & DateAndTime.Now.Second & ".mdb"
            Dim sourcename As String
            sourcename = Application.StartupPath & "\tortanix1.mdb"
            System.IO.File.Copy(sourcename, Application.StartupPath & "\BACKUP\" & DateAndTime.Now.Day & "-" & DateAndTime.Now.Month & "-" & DateAndTime.Now.Year & "-" & DateAndTime.Now.Hour & "-" & DateAndTime.Now.Minute & "-" & DateAndTime.Now.Second & "(Hospital Closing Backup).mdb")


        Catch ex As Exception
            ' Shows the copy error and returns before the success box.
            MsgBox(ex.Message)
            Exit Sub
        End Try

        MsgBox("<-- Success -->")
    End Sub

    ''' <summary>
    ''' Closes the billing data after confirmation. It deletes every purchase, sale, credit note and
    ''' debit note table in full, resets the invoice counter, carries stock forward and zeroes
    ''' product quantities. The three combo boxes decide whether zero-stock rows and opening party
    ''' balances are also cleared.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click


        ' Answering No leaves all billing tables untouched.
        If MsgBox("DO YOU WANT TO CLOSE DATA ACCOUNT SOFTWARE(BILLING)", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then


            ' None of these billing deletes has a WHERE clause, so each removes the whole table.
            connection.cmd = New OleDbCommand("delete from  purchaseentry", connection.cnt)

            connection.cmd.ExecuteNonQuery()

            connection.cmd = New OleDbCommand("delete from  purchaseentrydetail", connection.cnt)

            connection.cmd.ExecuteNonQuery()

            connection.cmd = New OleDbCommand("delete from  purchaseentrydetailest", connection.cnt)

            connection.cmd.ExecuteNonQuery()


            connection.cmd = New OleDbCommand("delete from  purchaseentrydetailorder", connection.cnt)

            connection.cmd.ExecuteNonQuery()


            connection.cmd = New OleDbCommand("delete from  purchaseentryorder", connection.cnt)

            connection.cmd.ExecuteNonQuery()

            connection.cmd = New OleDbCommand("delete from  purchaseentryestimate", connection.cnt)

            connection.cmd.ExecuteNonQuery()


            connection.cmd = New OleDbCommand("delete from  purchasegreenveg", connection.cnt)

            connection.cmd.ExecuteNonQuery()


            connection.cmd = New OleDbCommand("delete from  purchaseproperties", connection.cnt)

            connection.cmd.ExecuteNonQuery()


            connection.cmd = New OleDbCommand("delete from  purchasepropertiesnew", connection.cnt)

            connection.cmd.ExecuteNonQuery()


            connection.cmd = New OleDbCommand("delete from  purchasepropertiesold", connection.cnt)

            connection.cmd.ExecuteNonQuery()

            connection.cmd = New OleDbCommand("delete from  purgreenveg", connection.cnt)

            connection.cmd.ExecuteNonQuery()


            connection.cmd = New OleDbCommand("delete from  saleadjentry", connection.cnt)

            connection.cmd.ExecuteNonQuery()


            connection.cmd = New OleDbCommand("delete from  saleentry", connection.cnt)

            connection.cmd.ExecuteNonQuery()


            connection.cmd = New OleDbCommand("delete from  saleentrydetail", connection.cnt)

            connection.cmd.ExecuteNonQuery()


            connection.cmd = New OleDbCommand("delete from  saleentrydetailest", connection.cnt)

            connection.cmd.ExecuteNonQuery()


            connection.cmd = New OleDbCommand("delete from  saleentryest", connection.cnt)

            connection.cmd.ExecuteNonQuery()


            connection.cmd = New OleDbCommand("delete from  saleentryflex", connection.cnt)

            connection.cmd.ExecuteNonQuery()


            connection.cmd = New OleDbCommand("delete from  saleentryflexdetail", connection.cnt)

            connection.cmd.ExecuteNonQuery()

            connection.cmd = New OleDbCommand("delete from  saleentrywho", connection.cnt)

            connection.cmd.ExecuteNonQuery()


            connection.cmd = New OleDbCommand("delete from  saleentrywhoest", connection.cnt)

            connection.cmd.ExecuteNonQuery()


            connection.cmd = New OleDbCommand("delete from  salegreenveg", connection.cnt)

            connection.cmd.ExecuteNonQuery()

            connection.cmd = New OleDbCommand("delete from  salegreenvegdetails", connection.cnt)

            connection.cmd.ExecuteNonQuery()


            connection.cmd = New OleDbCommand("delete from  salegreenvegdetailsreturn", connection.cnt)

            connection.cmd.ExecuteNonQuery()


            connection.cmd = New OleDbCommand("delete from  salegreenvegreturn", connection.cnt)

            connection.cmd.ExecuteNonQuery()

            connection.cmd = New OleDbCommand("delete from  saleorderquick", connection.cnt)

            connection.cmd.ExecuteNonQuery()

            connection.cmd = New OleDbCommand("delete from  salepos", connection.cnt)

            connection.cmd.ExecuteNonQuery()


            connection.cmd = New OleDbCommand("delete from  saleposdetails", connection.cnt)

            connection.cmd.ExecuteNonQuery()


            connection.cmd = New OleDbCommand("delete from  saleposdetailsqtn", connection.cnt)

            connection.cmd.ExecuteNonQuery()


            connection.cmd = New OleDbCommand("delete from  saleposqnt", connection.cnt)

            connection.cmd.ExecuteNonQuery()


            connection.cmd = New OleDbCommand("delete from  saleproperties", connection.cnt)

            connection.cmd.ExecuteNonQuery()


            connection.cmd = New OleDbCommand("delete from  salepropertiesnew", connection.cnt)

            connection.cmd.ExecuteNonQuery()

            connection.cmd = New OleDbCommand("delete from  salepropertiesold", connection.cnt)

            connection.cmd.ExecuteNonQuery()


            connection.cmd = New OleDbCommand("delete from  salewholsaleestmatedetail", connection.cnt)

            connection.cmd.ExecuteNonQuery()


            connection.cmd = New OleDbCommand("delete from  salewhosaledetail", connection.cnt)

            connection.cmd.ExecuteNonQuery()


            connection.cmd = New OleDbCommand("delete from  creditnotedetail", connection.cnt)

            connection.cmd.ExecuteNonQuery()


            connection.cmd = New OleDbCommand("delete from  creditnotedetailest", connection.cnt)

            connection.cmd.ExecuteNonQuery()


            connection.cmd = New OleDbCommand("delete from  creditnoteentry", connection.cnt)

            connection.cmd.ExecuteNonQuery()

            connection.cmd = New OleDbCommand("delete from  creditnoteentryest", connection.cnt)

            connection.cmd.ExecuteNonQuery()

            connection.cmd = New OleDbCommand("delete from  debitnoteentry", connection.cnt)

            connection.cmd.ExecuteNonQuery()

            connection.cmd = New OleDbCommand("delete from  debitnoteentrydetail", connection.cnt)

            connection.cmd.ExecuteNonQuery()

            ' The concatenation produces "update invno set invno=0", so invoice numbering starts
            ' again from the stored zero.
            connection.cmd = New OleDbCommand("update invno set invno=" & 0 & "", connection.cnt)

            connection.cmd.ExecuteNonQuery()

            ' Copies each row's totalstock into opploose, so the closing stock becomes the opening
            ' figure. This runs before the zero-stock delete below, so rows kept there already
            ' hold their carried opening stock.
            connection.cmd = New OleDbCommand("update stockentry set opploose=totalstock", connection.cnt)
            connection.cmd.ExecuteNonQuery()

            ' Qty_Loose is written as the text literal '0', while Qty and totallooseqty get the
            ' number 0. Every product row is updated because there is no WHERE clause.
            connection.cmd = New OleDbCommand("update productname set Qty_Loose='" & 0 & "',Qty=" & 0 & ",totallooseqty=" & 0 & "", connection.cnt)
            connection.cmd.ExecuteNonQuery()

            ' The test is an exact, case-sensitive match on "Y", so "y", a blank or any other text
            ' skips the delete.
            If cmbbatch.Text = "Y" Then
                ' Removes stock rows whose total is 0, which after the update above are the rows
                ' whose opening stock would also be 0.
                connection.cmd = New OleDbCommand("delete from  stockentry where totalstock=" & 0 & "", connection.cnt)
                connection.cmd.ExecuteNonQuery()

            End If

            ' When chosen, sets every account's opening debit balance to 0.
            If cmbpartybal.Text = "Y" Then
                connection.cmd = New OleDbCommand("update accountnameentry set oppdr=" & 0 & "", connection.cnt)
                connection.cmd.ExecuteNonQuery()

            End If

            ' When chosen, sets every account's opening credit balance to 0, separately from the
            ' debit choice above.
            If cmbsupplierbal.Text = "Y" Then
                connection.cmd = New OleDbCommand("update accountnameentry set oppcr=" & 0 & "", connection.cnt)
                connection.cmd.ExecuteNonQuery()

            End If

            ' Shown only when no statement threw. A failure leaves the earlier deletes and updates
            ' in place.
            MsgBox("<------ SUCCESS CLOSING---------->")


        End If

    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click

    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click

    End Sub

    ''' <summary>
    ''' Opens the stock verification form with the product list from the suggest dataset.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim veryfication As New veryficitionaccountandstock
        ' As an owned form it stays above this form and is minimized and closed along with it.
        AddOwnedForm(veryfication)
        veryfication.Show()
        ' Binds the grid to the productlistshow table of suggest.ds. That table must already be
        ' filled for the grid to show rows.
        veryfication.DataGridView1casestock.DataSource = (suggest.ds.Tables("productlistshow"))
        ' The width is set after binding because the grid's columns are created from the bound
        ' table.
        veryfication.DataGridView1casestock.Columns(0).Width = 400

        ' Sets the verification form's label text to "OPEN" after it is shown.
        veryfication.Label5.Text = "OPEN"

    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click


        ' Uses the project's default form instance, so repeated clicks reuse one form rather than
        ' making new ones.
        AddOwnedForm(verifybalancepartycom)
        verifybalancepartycom.Show()

    End Sub

    Private Sub Button9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click

        ' Shows the default instance as an owned form, in the same way as the balance verification
        ' button.
        AddOwnedForm(breakageexpiry)
        breakageexpiry.Show()
        ' The serial combo is disabled only after Show, so this handler's setting is the one in
        ' effect once the form is on screen.
        breakageexpiry.cmbserial.Enabled = False
    End Sub

    Private Sub TabPage3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage3.Click

    End Sub
End Class
