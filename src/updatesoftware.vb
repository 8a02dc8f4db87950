' Performs a one-time upgrade of the installed application when Button1 is clicked. It runs a long
' fixed sequence of setup routines, makes sure the working folders under the program directory
' exist, and seeds placeholder images. It then patches stored data by executing SQL through the
' shared cmd command on the cnt connection. employeenamesetup shows one such routine: it tries a
' schema change, fills a default only if that change succeeded, and swallows the error when the
' object already exists. Every step runs synchronously on the UI thread, and the click ends by
' closing both the login form and this form.
Imports System.Data.OleDb
Imports System.IO
Imports System.Net
Partial Public Class updatesoftware
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Control references for the form; declaring them WithEvents lets Handles clauses bind their
    ''' events. Of these, the click handler below writes only to TextBox1, which receives the
    ''' program folder path.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents lblpcnamewithdate As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button

    ''' <summary>
    ''' The order matters: schema routines run first, then folders and files, then data updates.
    ''' This handler has no outer Try, so the closing steps only happen if nothing before them threw
    ''' an uncaught exception. The OleDb commands need cnt to be open already, because
    ''' ExecuteNonQuery fails on a closed connection.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' Each call is made in turn with no error check between them. reportprintsetup appears
        ' twice in this list, so it has to tolerate being run a second time in the same click.
        Call itemmoreinfosetup()
        Call feesetupmaster()
        Call emailsetup()
        Call finencialyearsetup()
        Call reportprintsetup()
        Call recentfilereport()
        Call helpoptionsearch()
        Call reportrefrenceno()
        Call attandancestaff()
        Call accountnameentrysetup()
        Call accountotherinfo()
        Call vaccinecertificatesetup()
        Call advicemedicineqtysetup()
        Call opdadvicemedicineautosetup()
        Call damalamasetup()
        Call companysetup()
        Call receipt_type()
        Call registration()
        Call registrationprevies()
        Call regsetup()
        Call receipt()
        Call vouchersetuphospital()
        Call GENERALSETPU()
        Call birthcer()
        Call deathcer()
        Call loginsetting()
        Call userlocksetting()
        Call regnobook()
        Call homepagesetup()

        Call roomname()
        Call roombookingsetup()
        Call bedtransfersetup()
        Call opdentrysetup()
        Call opddetails()
        Call opdbillentry()
        Call opdbillshortsetup()
        Call opdtextseupform()
        Call opdtestnamedetails()

        Call dischargebilsetup()
        Call dischargemedicine()
        Call dischargesummarytextsetup()
        Call dischargesummarysetup()
        Call dischargesummaryeye()
        Call dischargesummarydetaileye()

        Call ipdservicesetup()
        Call ipdbillquatation()
        Call ipdservicefeaturesetting()
        Call advicemedicinetimesetup()
        Call groupnamehospitalsetup()
        Call lastpateintinfobydr()
        Call sampleentrysetup()
        Call sampleentrydetailsetup()
        Call samplesettingsetup()
        Call settingoption()
        Call progressreportentry()
        Call treatmententrysetup()
        Call bloodrequerestformsetup()
        Call ultrasoundprintsetup()
        Call incoicebillformat()

        Call testnamepathoparameter()

        Call visitorpasssetup()
        Call gatepasssetup()
        Call userworksetup()
        Call riskbondsetup()
        Call odslipsetup()

        Call drprescribeeye()
        Call newtestdoneshortsetup()
        Call Newtestdonedetail()
        Call newtestdonereportdetailprintsetup()
        Call newtestdonespecialreportsetup()
        Call testnamedetail()
        Call testnameentry()
        Call testnamezeroparaprint()
        Call testerpformulasetting()
        Call testnameerpremarkssetup()
        Call testnamedesignsetup()
        Call testremarkssetup()
        Call testmethodsetup()

        Call packagesetup()
        Call doctornamesetup()
        Call doctorconsltantnamesetup()
        Call commissionsetup()
        Call testheadingnmesetup()

        Call newultrasound0821()

        Call reportprintsetup()
        Call testgroupnamesetup()
        Call testnameentrynewerp()
        Call testnameerpimport()

        Call productlistforstock()
        Call dailycashopeningsetup()
        Call enqueryentrysetup()
        Call printsetupcui()
        Call productdiscountplansetup()
        Call headqtrsetup()
        Call accountworkprintsetup()

        Call productname()
        Call hsnsaccodelist()
        Call productgroupsetup()
        Call openingstocksetup()

        Call saleentrysetup()
        Call saleentrydetailsetup()
        Call saleorderquicksetup()
        Call saleorderwithkarat()

        Call saleentryestimatesetup()
        Call saleentrydetailssetupest()

        Call saleentrywhosalesetup()
        Call salewhosaledetailsetup()

        Call quatationentryupdate()
        Call quatationdetailssetup()
        Call salewhosaleestmatesetup()
        Call saleentrywholestimatedetails()

        Call opticalsaleentrysetup()
        Call opticalmastername()
        Call operationdatesetupeye()

        Call creditnoteentrysetup()
        Call creditnotedetailsetup()
        Call creditnoteentrysetupest()
        Call creditnotedetailsetupest()

        Call purentrysetup()
        Call purchasedetailsetup()
        Call purchaseestimatesetup()
        Call purchasedetailestsetup()

        Call purchaseentryordersetup()
        Call purchasedetailordersetup()

        Call debitnoteentrysetup()
        Call debitnoteentrydetailsetup()

        Call breakageexpsetup()

        Call paymentsetup()



        Call saleadjustment()
        Call saleextrafieldsetup()
        Call journalentrysetupACCOUNT()

        Call salessetup()

        Call accounthomepagesetup()

        Call billformatnamesetup()
        Call salepos()
        Call saleposdetails()
        Call saleposqnt()
        Call saleposdetailsqtn()
        Call barcodesetting()

        Call saleentryflexwork()
        Call saleentryflexdetails()

        Call godownnamesetup()

        Call smsoffsetting()

        Call smssetting()
        Call blocksmssetup()
        Call apisetup()
        Call dayssetting()
        Call gsttaxsetup()

        Call employeenamesetup()
        Call openingcashsetup()
        Call agentnamesetup()

        Call propertiespursetup()
        Call purchasenewprosetup()
        Call purchaseoldprosetup()
        Call propertiessalesetup()

        Call salepropertiesnewsetup()
        Call salepropertiesoldsetup()

        Call journalentrysetup()
        Call newjobentrysetup()

        Call purchasegreenveg()
        Call purchasevegsetup()
        Call salevegitablesetup()
        Call salegreenvegdetails()
        Call salegreenvegsalereturn()
        Call salegreenvegdetailsreturn()
        Call quabillsetup()
        Call quabillvegtabledetails()
        Call bijakentrydetail()
        Call bijakentryshort()
        Call unitnameveg()
        Call mfgcomponentsdataset()

        ' Folders are created under My.Application.Info.DirectoryPath, while the image copies
        ' below build their paths from Application.StartupPath. The copies into patientpic rely on
        ' the two resolving to the same folder.
        Dim StartUpPath As String = My.Application.Info.DirectoryPath
        Dim myname As String = Dns.GetHostName()
        Dim theIPAddress As String = Dns.GetHostByName(myname).AddressList(0).ToString()

        TextBox1.Text = StartUpPath

        ' Directory.CreateDirectory already does nothing for an existing folder, so the Exists
        ' checks and empty Else branches only skip a redundant call. Folders such as patientpic
        ' must exist before the copy into them below.
        If Not System.IO.Directory.Exists(StartUpPath & "\patientpic") Then
            System.IO.Directory.CreateDirectory(StartUpPath & "\patientpic")
        Else
        End If
        If Not System.IO.Directory.Exists(StartUpPath & "\patientdoc") Then
            System.IO.Directory.CreateDirectory(StartUpPath & "\patientdoc")
        Else
        End If

        If Not System.IO.Directory.Exists(StartUpPath & "\EXPORT_FILE") Then
            System.IO.Directory.CreateDirectory(StartUpPath & "\EXPORT_FILE")
        Else
        End If
        If Not System.IO.Directory.Exists(StartUpPath & "\BILLPRINT") Then
            System.IO.Directory.CreateDirectory(StartUpPath & "\BILLPRINT")
        Else
        End If
        If Not System.IO.Directory.Exists(StartUpPath & "\BACKUP") Then
            System.IO.Directory.CreateDirectory(StartUpPath & "\BACKUP")

        Else

        End If

        ' File.Copy with two arguments never overwrites. When the target already exists, or the
        ' source is missing, it throws, the message is shown and the handler moves on. On a rerun
        ' each of these copies therefore shows a message but keeps the existing image.
        Try
            System.IO.File.Copy(System.Windows.Forms.Application.StartupPath & "\productpic\noproduct.jpg", System.Windows.Forms.Application.StartupPath & "\patientpic\noregpic.jpg")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            System.IO.File.Copy(System.Windows.Forms.Application.StartupPath & "\productpic\noproduct.jpg", System.Windows.Forms.Application.StartupPath & "\productpic\homepic1.jpg")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


        Try
            System.IO.File.Copy(System.Windows.Forms.Application.StartupPath & "\productpic\noproduct.jpg", System.Windows.Forms.Application.StartupPath & "\productpic\companylogo.jpg")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            ' homepicadd1.jpg is taken from homepic1.jpg, so it relies on the copy two steps above
            ' having created homepic1.jpg, or on that file being present already.
            System.IO.File.Copy(System.Windows.Forms.Application.StartupPath & "\productpic\homepic1.jpg", System.Windows.Forms.Application.StartupPath & "\productpic\homepicadd1.jpg")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            ' This copy and the next also target homepic1.jpg and cannot overwrite it, so they
            ' only take effect if it is still missing. For example, if noproduct.jpg was absent,
            ' nodoc.jpg fills homepic1.jpg, and nopic.jpg is used only if nodoc.jpg is absent too.
            System.IO.File.Copy(System.Windows.Forms.Application.StartupPath & "\patientdoc\nodoc.jpg", System.Windows.Forms.Application.StartupPath & "\productpic\homepic1.jpg")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            System.IO.File.Copy(System.Windows.Forms.Application.StartupPath & "\patientpic\nopic.jpg", System.Windows.Forms.Application.StartupPath & "\productpic\homepic1.jpg")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


        ' The concatenation yields api3='0', a quoted text comparison. Together with the next
        ' statement this removes api rows whose api3 is '0' or an empty string. Rows where api3 is
        ' Null match neither condition and stay.
        cmd = New OleDbCommand("delete from api where api3='" & 0 & "'", cnt)
        cmd.ExecuteNonQuery()

        cmd = New OleDbCommand("delete from api where api3=''", cnt)
        cmd.ExecuteNonQuery()


        ' There is no WHERE clause, so runsetupauto is reset to '0' on every settingoption row.
        cmd = New OleDbCommand("update settingoption set runsetupauto='0'", cnt)
        cmd.ExecuteNonQuery()

        ' Rows whose invoice amount is 0 take their net amount; for example, invoiceamt 0 with
        ' netamt 1180 becomes 1180. Rows with a Null invoiceamt do not satisfy =0 and are left as
        ' they are. The same rule is applied to the estimate table next.
        cmd = New OleDbCommand("update purchaseentry set invoiceamt=netamt where invoiceamt=" & 0 & "", cnt)
        cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("update purchaseentryestimate set invoiceamt=netamt where invoiceamt=" & 0 & "", cnt)
        cmd.ExecuteNonQuery()

        ' Renames GST account labels to the bare rate, so accname 'GST18%' becomes 18. The =
        ' compares literally, so '%' is part of the stored text here, not a wildcard, and both
        ' 'GST12%' and 'GST12' map to 12. The number is written unquoted, which leaves its
        ' conversion to text to the database.
        cmd = New OleDbCommand("update accountnameentry set accname=" & 0 & " where accname='GST0%'", cnt)
        cmd.ExecuteNonQuery()

        cmd = New OleDbCommand("update accountnameentry set accname=" & 5 & " where accname='GST5%'", cnt)
        cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("update accountnameentry set accname=" & 12 & " where accname='GST12%'", cnt)
        cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("update accountnameentry set accname=" & 12 & " where accname='GST12'", cnt)
        cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("update accountnameentry set accname=" & 18 & " where accname='GST18%'", cnt)
        cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("update accountnameentry set accname=" & 28 & " where accname='GST28%'", cnt)
        cmd.ExecuteNonQuery()

        ' Reached only when none of the preceding steps threw outside a Try. The login form is
        ' closed before this one.
        MsgBox("<---- SUCCESS UPDATE NEW VERSION ----> ", MsgBoxStyle.OkOnly)

        login.Close()

        Me.Close()
    End Sub
    ''' <summary>
    ''' Adds the remarkstiming text column to employname whether or not the table exists. Each Try
    ''' runs its default-value update only if the schema statement before it succeeded, and swallows
    ''' any error. Running the routine again therefore changes nothing.
    ''' </summary>
    Sub employeenamesetup()
        Try
            ' Fails when employname already exists. The update then does not run, so existing rows
            ' are not given the default.
            cmd = New OleDbCommand("create table employname (remarkstiming text(255));", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update employname set remarkstiming='No Any'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try


        Try
            ' Covers an existing employname that lacks the column. If the column is already there,
            ' including right after the create above succeeded, the alter throws and the update is
            ' skipped, keeping the current values.
            cmd = New OleDbCommand("alter table employname add column remarkstiming text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update employname set remarkstiming='No Any'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
    End Sub
End Class
