' Main dashboard form: its menu items and buttons open other forms as owned windows, and its Load
' handler fills the screen from the database before deciding whether the program may keep running.
' Load reads company details, fills ComboBox1 with names from three tables, lists and colours the
' test groups, then computes a day count from two date pickers and closes the form when that count
' is zero or less. Picking or typing a name in ComboBox1 adds a line to moneyreceipt and looks up
' its price. Every query goes through the shared cmd, reader and cnt fields, so each reader is
' closed before the next command is built.
Imports Excel = Microsoft.Office.Interop.Excel

Imports System.Data
Imports System
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Net


Partial Public Class pathodashboard
    Inherits System.Windows.Forms.Form

    Private Sub TestListToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestListToolStripMenuItem1.Click
        ' Owning the child keeps it above the dashboard and lets it minimise and close along with
        ' it. The same pattern repeats in every handler below that opens a form.
        Me.AddOwnedForm(testgrouplistpatho)
        testgrouplistpatho.Show()
    End Sub

    Private Sub DoctorTypeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoctorTypeToolStripMenuItem.Click
        Me.AddOwnedForm(Doctortype)
        Doctortype.Show()

    End Sub

    Private Sub DoctorNameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoctorNameToolStripMenuItem.Click
        Me.AddOwnedForm(Doctorname)
        Doctorname.Show()
    End Sub

    Private Sub AccountToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AccountToolStripMenuItem.Click
        Me.AddOwnedForm(ladzerentery)
        ladzerentery.Show()
    End Sub

    Private Sub TestNameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestNameToolStripMenuItem.Click
        Me.AddOwnedForm(testname)
        testname.Show()
    End Sub


    Private Sub DiagosisNameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiagosisNameToolStripMenuItem.Click
        Me.AddOwnedForm(diagnosticname)
        diagnosticname.Show()
    End Sub

    Private Sub CloseProgramToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseProgramToolStripMenuItem.Click
        Me.Close()

    End Sub

    Private Sub DoctorNameToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoctorNameToolStripMenuItem2.Click

    End Sub

    Private Sub RegistrationToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegistrationToolStripMenuItem3.Click
        Me.AddOwnedForm(registrationreport)
        registrationreport.Show()
    End Sub


    Private Sub ReceiveSampleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReceiveSampleToolStripMenuItem.Click
        Me.AddOwnedForm(Testbookingreport)
        Testbookingreport.Show()
    End Sub

    Private Sub TestReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestReportToolStripMenuItem.Click
        Me.AddOwnedForm(testdonereportprint)
        testdonereportprint.Show()
    End Sub

    Private Sub TestReportNameWiseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestReportNameWiseToolStripMenuItem.Click
        Me.AddOwnedForm(testreportdoneproduct)
        testreportdoneproduct.Show()
    End Sub

    Private Sub CommissionReportToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommissionReportToolStripMenuItem1.Click
        Me.AddOwnedForm(Commissionreport)
        Commissionreport.Show()
    End Sub

    Private Sub DayBookToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DayBookToolStripMenuItem.Click

    End Sub

    Private Sub SampleReceiveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SampleReceiveToolStripMenuItem.Click
        Me.AddOwnedForm(sampleentry)
        sampleentry.Show()
    End Sub

    Private Sub TestReportEntryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestReportEntryToolStripMenuItem.Click
        Me.AddOwnedForm(newtestdone)
        newtestdone.Show()
    End Sub

    Private Sub SettingOptionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.AddOwnedForm(settingoption)
        settingoption.Show()
    End Sub

    Private Sub SettingToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingToolStripMenuItem1.Click
        Me.AddOwnedForm(softwaresetup)
        softwaresetup.Show()
    End Sub

    Private Sub BarcodeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BarcodeToolStripMenuItem.Click
        Me.AddOwnedForm(baccode)
        baccode.Show()
    End Sub

    Private Sub pathodashboard_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

    End Sub

    Private Sub pathodashboard_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    Private Sub pathodashboard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' The user id is copied from the login form's text box, so that form must still hold the
        ' value when the dashboard loads.
        Me.TextBox1.Text = login.txtuserid.Text
        Me.DataGridView2testname.Hide()
        Me.GroupBox4.Hide()
        Dim strHostName As String
        Dim strIPAddress As String


        Try

            ' If several companyinfo rows exist, each one overwrites the labels and the last row
            ' wins. Columns 0 to 6 are read by position, so the table's column order matters.
            ' Columns 3 and 4 feed the two date pickers used for the day count further down.
            ' Columns 5 and 6 are replaced by the local host name and address after this Try.
            cmd = New OleDbCommand("select * from companyinfo", cnt)
            reader = cmd.ExecuteReader()
            While reader.Read()

                Labelcompany.Text = reader.Item(0)
                ' Label11 receives the same company name as Labelcompany so that Timer1 can
                ' alternate between the two.
                Me.Label11.Text = reader.Item(0)
                Labeladd1.Text = reader.Item(1)
                Labeladd2.Text = reader.Item(2)
                DateTimePicker1.Text = reader.Item(3)
                DateTimePicker2.Text = reader.Item(4)
                Label8.Text = reader.Item(5)
                Label4ip.Text = reader.Item(6)
            End While
            reader.Close()

            ' ComboBox1 collects names in this order: diagnosticname column 1, then servicename
            ' column 0, then testname column 1. Duplicates are not removed, and only names that
            ' exist in testname later find a price.
            cmd = New OleDbCommand("select * from diagnosticname", cnt)
            reader = cmd.ExecuteReader()
            While reader.Read()
                Me.ComboBox1.Items.Add(reader.Item(1))

            End While
            reader.Close()


            cmd = New OleDbCommand("select * from servicename", cnt)
            reader = cmd.ExecuteReader()
            While reader.Read()
                Me.ComboBox1.Items.Add(reader.Item(0))

            End While
            reader.Close()

            cmd = New OleDbCommand("select * from testname", cnt)
            reader = cmd.ExecuteReader()
            While reader.Read()
                ComboBox1.Items.Add(reader.Item(1))
            End While
            reader.Close()

            ' The grid is cleared before filling so that the indexes used in the colouring loop
            ' match the groups just read.
            DataGridView1testgroup.Rows.Clear()
            cmd = New OleDbCommand("select distinct testgroup from testname", cnt)
            reader = cmd.ExecuteReader()
            While reader.Read()
                DataGridView1testgroup.Rows.Add(reader.Item(0))
            End While
            reader.Close()

            ' Each group's tests are read in ascending name order, and every row overwrites the
            ' colour, so the last test decides it. The row turns GreenYellow when that test's name
            ' differs from the group name, and White when they are equal. For example, a group
            ' "Lipid" holding "HDL" and "Lipid" ends White, while a group "CBC" holding "CBC" and
            ' "Hb" ends GreenYellow. A group whose query returns no rows keeps its default colour.
            For i = 0 To DataGridView1testgroup.Rows.Count - 1
                cmd = New OleDbCommand("select testgroup,testname from testname where testgroup=? order by testname asc", cnt)
                ' Convert.ToString turns an empty cell into an empty string rather than Nothing,
                ' so the parameter always gets a string value.
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1testgroup.Rows(i).Cells(0).Value))
                reader = cmd.ExecuteReader()
                While reader.Read()
                    If reader.Item(0) <> reader.Item(1) Then
                        DataGridView1testgroup.Rows(i).DefaultCellStyle.BackColor = Color.GreenYellow
                    Else
                        DataGridView1testgroup.Rows(i).DefaultCellStyle.BackColor = Color.White
                    End If
                End While
                reader.Close()
            Next
            ' Focus moves to cmbtestname only when every query above succeeded. An exception jumps
            ' straight to the Catch and skips this step.
            cmbtestname.Select()

        Catch ex As Exception
            ' Closing a reader left open by the failed query lets the commands that follow run on
            ' the same connection.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
        Dim filepath As String = My.Application.Info.DirectoryPath
        strHostName = System.Net.Dns.GetHostName()
        ' The first address the resolver returns for the host name is shown. Together with the
        ' host name, it replaces what companyinfo supplied for Label8 and Label4ip.
        strIPAddress = System.Net.Dns.GetHostByName(strHostName).AddressList(0).ToString()
        Label8.Text = strHostName
        Label4ip.Text = strIPAddress
        lblpath.Text = filepath

        Try


            ' The day count is DateTimePicker2 minus DATETIMEPIKER1today in whole days. For
            ' example, if DateTimePicker2 is 45 days later, Labeldays shows 45; if it is earlier,
            ' the value is negative. If either text cannot be parsed, the message is shown and
            ' Labeldays keeps its earlier text.
            Dim final As DateTime = Convert.ToDateTime(DATETIMEPIKER1today.Text)

            Dim curr As DateTime = Convert.ToDateTime(DateTimePicker2.Text)

            Dim totaldays As TimeSpan = curr.Subtract(final)
            Labeldays.Text = Convert.ToInt32(totaldays.Days)
            If Convert.ToInt32(totaldays.Days) >= 330 Then
            End If

        Catch ex As Exception

            MsgBox(ex.Message)

        End Try


        ' Each settingoption row sets GroupBox5's visibility in turn, so the last row decides it,
        ' and a value of 1 shows the box. With no rows, the box keeps its designer setting. Unlike
        ' the queries above, this one runs outside a Try, so an error here propagates out of Load.
        cmd = New OleDbCommand("select versionon from settingoption", cnt)
        reader = cmd.ExecuteReader()
        While reader.Read
            If reader.Item(0) = 1 Then
                GroupBox5.Show()
            Else
                GroupBox5.Hide()
            End If
        End While
        reader.Close()

        ' The label text is converted to a number for this test. A count of zero or less shows the
        ' message, disables the menu and closes the dashboard.
        If Labeldays.Text <= 0 Then
            MsgBox("------------------Your Valid Date '0' Please Contact Service Provider  ---------------")
            MenuStrip1.Enabled = False
            Me.Close()
        End If


    End Sub



    Private Sub PatientRegistrationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.AddOwnedForm(registration)
        registration.Show()
    End Sub

    Private Sub DailyCollectionExpensesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DailyCollectionExpensesToolStripMenuItem.Click
        Me.AddOwnedForm(dailycollection)
        dailycollection.Show()
    End Sub

    Private Sub RegistrationReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegistrationReportToolStripMenuItem.Click
        Me.AddOwnedForm(registrationreport)
        registrationreport.Show()
    End Sub

    ' Set when a list selection has already added the current item to the receipt.
    Private addedBySelection As Boolean

    ''' <summary>
    ''' Enter adds the typed text as a receipt line, with the other three cells set to 0, before any
    ''' price is found, unless a list selection has just added it. If no test matches, txtrecamt
    ''' keeps whatever amount it already held.
    ''' </summary>
    Private Sub ComboBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox1.KeyDown
        ' A pick from the list has already added the line through SelectedIndexChanged and set the
        ' flag. The Enter that follows is therefore consumed once, so the item is not added twice.
        ' Any other key clears the flag on the next line.
        If e.KeyCode = Keys.Enter AndAlso addedBySelection Then
            addedBySelection = False
            Return
        End If
        addedBySelection = False
        If e.KeyCode = Keys.Enter Then
            Dim rowIndex As Integer = moneyreceipt.DataGridView1.Rows.Add(ComboBox1.Text, 0, 0, 0)
            Try
                ' Only the testname table is searched. When several rows share the name, the last
                ' one read sets both the received amount and the balance.
                cmd = New OleDbCommand("select nettestcost from testname where testname=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox1.Text)
                reader = cmd.ExecuteReader()
                While reader.Read()
                    moneyreceipt.txtrecamt.Text = reader.Item(0)
                    moneyreceipt.txtbalancerec.Text = reader.Item(0)
                End While
                reader.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            ' The receipt form opens with GroupBox2 shown and is labelled as a receipt. Focus then
            ' moves to the receipt date so entry continues there.
            moneyreceipt.GroupBox2.Show()
            Me.AddOwnedForm(moneyreceipt)
            moneyreceipt.Show()
            ' The amount goes into cell 1 of the newly added receipt line. This runs after Show,
            ' once the new line has been added.
            moneyreceipt.DataGridView1.Rows(rowIndex).Cells(1).Value = moneyreceipt.txtrecamt.Text

            moneyreceipt.Label3vou.Text = "Receipt"
            moneyreceipt.DateTimePicker1recdate.Select()
        Else

        End If
    End Sub

    ''' <summary>
    ''' Every index change, whether by mouse or keyboard, adds another receipt line. It also sets
    ''' the flag that the next Enter in ComboBox1_KeyDown consumes.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

        addedBySelection = True
        Dim rowIndex As Integer = moneyreceipt.DataGridView1.Rows.Add(ComboBox1.Text, 0, 0, 0)

        Try

            cmd = New OleDbCommand("select nettestcost from testname where testname=?", cnt)
            cmd.Parameters.AddWithValue("?", ComboBox1.Text)
            reader = cmd.ExecuteReader()
            While reader.Read()
                moneyreceipt.txtrecamt.Text = reader.Item(0)
                moneyreceipt.txtbalancerec.Text = reader.Item(0)
            End While
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        moneyreceipt.GroupBox2.Show()
        Me.AddOwnedForm(moneyreceipt)
        moneyreceipt.Show()
        ' The value written is whatever txtrecamt holds after the lookup. A name with no matching
        ' test therefore copies the amount left from an earlier lookup into this line.
        moneyreceipt.DataGridView1.Rows(rowIndex).Cells(1).Value = moneyreceipt.txtrecamt.Text

        moneyreceipt.Label3vou.Text = "Receipt"
        moneyreceipt.DateTimePicker1recdate.Select()
    End Sub

    ''' <summary>
    ''' Receipt mode enables the registration box. Select is called again after Show because the
    ''' form has only then become visible.
    ''' </summary>
    Private Sub ReceiptsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReceiptsToolStripMenuItem.Click
        moneyreceipt.GroupBox2.Show()
        moneyreceipt.cmbregno.Enabled = True
        moneyreceipt.cmbregno.Select()
        Me.AddOwnedForm(moneyreceipt)

        moneyreceipt.Show()
        moneyreceipt.Label3vou.Text = "Receipt"
        moneyreceipt.cmbregno.Select()
    End Sub

    Private Sub VoucherExpensesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VoucherExpensesToolStripMenuItem.Click
        ' Voucher mode: the name box is enabled rather than the registration number. Receipt mode
        ' above enables cmbregno again.
        moneyreceipt.cmbregno.Enabled = False
        moneyreceipt.cmbname.Enabled = True
        moneyreceipt.DateTimePicker1recdate.Select()
        Me.AddOwnedForm(moneyreceipt)

        moneyreceipt.Show()
        moneyreceipt.Label3vou.Text = "Voucher"
        moneyreceipt.DateTimePicker1recdate.Select()
    End Sub

    Private Sub PatientWiseTestReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PatientWiseTestReportToolStripMenuItem.Click
        Me.AddOwnedForm(patientwisetest)
        patientwisetest.Show()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.AddOwnedForm(testname)
        testname.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.AddOwnedForm(sampleentry)
        sampleentry.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.AddOwnedForm(newtestdone)
        newtestdone.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.AddOwnedForm(patientwisetest)
        patientwisetest.Show()
    End Sub

    Private Sub EnglishToHindiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnglishToHindiToolStripMenuItem.Click
        Dim p As String
        p = "https://www.google.com/search?q=english+to+hindi+dictionary&oq=english+to+hindi&aqs=chrome.1.69i57j0l4j69i60.10679j0j7&sourceid=chrome&ie=UTF-8"
        ' Process.Start hands the web address to the system's default handler. The call does not
        ' wait for that handler.
        System.Diagnostics.Process.Start(p)

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        sampleentry.cmbregno.Enabled = True
        Me.AddOwnedForm(sampleentryold)
        sampleentryold.Show()
        sampleentryold.btnupdate.Hide()
        sampleentryold.btndel.Hide()
        ' The next id is the largest existing idno plus one, so rows up to 57 give 58. On an empty
        ' table, MAX returns NULL and the id starts at 1. Update and delete are hidden first, so
        ' the form opens ready for a new entry.
        cmd = New OleDbCommand("select max(idno)+1 from sampleentry", cnt)
        reader = cmd.ExecuteReader()
        While reader.Read


            If IsDBNull(reader.Item(0)) Then
                sampleentryold.txtidno.Text = 1

            Else
                sampleentryold.txtidno.Text = reader.Item(0)

            End If
        End While
        reader.Close()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' Each tick shows one of Labelcompany and Label11 and hides the other. Both hold the
        ' company name from Load, so the two take turns on alternate ticks.
        If h = 0 Then
            Me.Labelcompany.Visible = True
            Me.Label11.Visible = False
            Me.Labelcompany.Visible = True

            h = 1

        Else
            Me.Labelcompany.Visible = False
            Me.Label11.Visible = True
            Me.Labelcompany.Visible = False
            h = 0

        End If

    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.AddOwnedForm(testdonereportprint)
        testdonereportprint.Show()
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub TestNameFixedListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestNameFixedListToolStripMenuItem.Click
        Me.AddOwnedForm(testnamefixed)
        testnamefixed.Show()
    End Sub


    Private Sub DataGridView1testgroup_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1testgroup.CellContentClick

        Try

            ' GroupBox4 was hidden in Load. Hiding and then showing it here makes it visible from
            ' the first group click onward.
            Me.GroupBox4.Hide()
            Me.GroupBox4.Show()

            Me.Button5.BackColor = Color.GreenYellow
            Me.DataGridView2testname.Show()

            ' The test grid is cleared before each fill, so it lists only the selected group's
            ' tests, as name and id, in name order. If the query fails, the message is shown and
            ' the grid stays empty.
            Me.DataGridView2testname.Rows.Clear()

            cmd = New OleDbCommand("select testname,testid from testname where testgroup =? order by testname asc", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1testgroup.CurrentRow.Cells(0).Value))


            reader = cmd.ExecuteReader()
            While reader.Read()
                Me.DataGridView2testname.Rows.Add(reader.Item(0), reader.Item(1))

            End While


            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
