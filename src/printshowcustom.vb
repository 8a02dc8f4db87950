' Builds and shows a report for the form whose file name is in Label1printshow, with data from the
' reporta table, and can print it or export it as a PDF. The Load handler fills the dataset, loads
' the report file into the shared rpt document and may fill the r45 parameter with test remarks.
' The print, both export buttons and the message link all reuse that same rpt, so they depend on
' Load having set it up, and the FormClosed handler releases it last. The remaining handlers fill
' a grid from reporta, move focus back to other forms, and time a Tab keystroke after a message
' export.
Imports System.IO
Imports System.Data.OleDb
Imports Microsoft.Office.Interop
Imports CrystalDecisions.Shared
Imports System.Windows.Forms
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Drawing.Printing

Public Class printshowcustom
    ''' <summary>
    ''' Report document shared by every handler on this form. It is loaded in the Load handler, then
    ''' printed or exported by the buttons, and closed and disposed when the form closes.
    ''' </summary>
    Dim rpt As New ReportDocument
    Dim sharepath As String
    Dim pathname As String
    ''' <summary>
    ''' Tick counter for Timer1. It is reset to 0 after the tenth tick so the next export starts
    ''' counting from zero.
    ''' </summary>
    Dim sec As Integer = 0

    Private Sub printshow_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        GroupBox1.Hide()

        PictureBox1.Hide()
        testreportmultireportview.Close()

        Try

            ' Every row of reporta is filled into the typed dataset, which becomes the report's
            ' data source.
            Dim querya As String = "select * from reporta"
            Dim oledba As OleDbDataAdapter = New OleDbDataAdapter(querya, connection.cnt)
            Dim cmdbbsela As OleDbCommandBuilder = New OleDbCommandBuilder(oledba)
            oledba.Fill(Tortanix1DataSet.reporta)

            ' The report file comes from the application's startup folder and is named by the
            ' label text. For example, a label text of CBC loads CBC.rpt, and if that file is
            ' missing the catch shows the error.
            rpt.Load(Application.StartupPath & "\" & Label1printshow.Text & ".rpt")
            rpt.SetDatabaseLogon("admin", "YOUR_DB_PASSWORD")
            rpt.SetDataSource(Tortanix1DataSet)

            ' Remarks are only set when printing remarks is ticked on testreportfindingsingle.
            ' When that box is clear, r45 is left unset by this handler.
            If testreportfindingsingle.chkremarksprint.Checked = True Then
                If testreportfindingsingle.chkremarksprintauto.Checked = True Then

                    rpt.Load(Application.StartupPath & "\" & Label1printshow.Text & ".rpt")
                    rpt.SetDataSource(Tortanix1DataSet)
                    Dim symbol As String
                    ' Each grid row is looked up by the test group in its fourth cell. Each pass
                    ' overwrites r45, so the value that stays after the loop is the one built from
                    ' the last row. If the grid has no rows, r45 gets no value here.
                    For remarksingle As Integer = 0 To testreportfindingsingle.DataGridView2.Rows.Count - 1
                        symbol = "-"

                        connection.cmd = New OleDb.OleDbCommand("select testremarks from testremarks where testgroup=?", connection.cnt)
                        connection.cmd.Parameters.AddWithValue("?", Convert.ToString(testreportfindingsingle.DataGridView2.Rows(remarksingle).Cells(3).Value))

                        connection.reader = connection.cmd.ExecuteReader

                        ' Each remark is added on its own line after the leading dash, and a null
                        ' remark adds a dash instead. Example: remarks A and null give "-A",
                        ' newline, "-", newline.
                        While connection.reader.Read = True
                            If IsDBNull(connection.reader(0)) = True Then
                                symbol = symbol & "-" & vbNewLine
                            Else
                                symbol = symbol & connection.reader(0) & vbNewLine 'each field
                            End If
                        End While
                        ' The shared reader must be closed before the next row's query opens a new
                        ' one on the same connection.
                        connection.reader.Close()

                        rpt.SetParameterValue("r45", symbol)
                    Next

                Else
                    Dim symbol As String

                    ' With automatic remarks off, r45 becomes two dashes followed by a newline.
                    symbol = "-"
                    symbol = symbol & "-" & vbNewLine
                    rpt.SetParameterValue("r45", symbol)

                End If
            End If

            CrystalReportViewer1.ReportSource = rpt
            ' When the checkbox on newtestdone is ticked, the report prints at once, focus returns
            ' to that form's name box, and this form closes without waiting for the user.
            If newtestdone.CheckBox1.Checked = True Then

                CrystalReportViewer1.PrintReport()
                newtestdone.txtname.Select()

                Me.Close()
            End If
            CrystalReportViewer1.Refresh()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub

    'help button function
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

        ' The help picture is shown only while the box is ticked.
        If CheckBox1.Checked = True Then
            PictureBox1.Show()
        Else
            PictureBox1.Hide()
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        CrystalReportViewer1.PrintReport()

    End Sub


    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        Try

            ' The login type of the current user chooses which main form's path label is the
            ' export folder. If several rows match, the last matching row wins. If none of the
            ' three types match, lblpath keeps its earlier text.
            connection.cmd = New OleDbCommand("select type from login where username=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", login.txtuserid.Text)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                If connection.reader(0) = "PATHO_ERP" Then
                    lblpath.Text = lanviniapathoerp.Label7.Text
                    txtpathname.Text = lanviniapathoerp.Label7.Text
                End If
                If connection.reader(0) = "HOSPITAL" Then
                    lblpath.Text = homepage.Label6path.Text
                    txtpathname.Text = homepage.Label6path.Text
                End If
                If connection.reader(0) = "ACCOUNTS" Then
                    lblpath.Text = accountwork.Label6path.Text
                    txtpathname.Text = accountwork.Label6path.Text
                End If

            End While
            connection.reader.Close()

            ' The PDF goes into an EXPORT_FILE subfolder named after the entry number and report.
            ' For example, path D:\data, entry 17 and report CBC give
            ' D:\data\EXPORT_FILE\17-CBC.pdf. A missing folder makes Export throw, and the full
            ' exception text is shown.
            Dim diskDisOption As New DiskFileDestinationOptions()
            Dim formatTypeOpts As New PdfRtfWordFormatOptions()
            With diskDisOption
                .DiskFileName = lblpath.Text & "\EXPORT_FILE\" & lblentryno.Text & "-" & Label1printshow.Text & ".pdf"
            End With
            Dim CrExportOptn As ExportOptions
            ' The options are set on the report's own ExportOptions object, so the next export
            ' from either button overwrites them.
            CrExportOptn = rpt.ExportOptions
            With CrExportOptn
                .ExportDestinationType = ExportDestinationType.DiskFile
                .ExportFormatType = ExportFormatType.PortableDocFormat
                .DestinationOptions = diskDisOption
                .FormatOptions = formatTypeOpts
            End With
            rpt.Export()
            MsgBox("< - - Success PDF [Please Check Your Path ] - - >")
        Catch ex As Exception
            MsgBox(ex.ToString)

        End Try
    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Closes the printshow form as well as this one and puts focus on the date picker of
        ' saleentrywho.
        printshow.Close()
        saleentrywho.DATETIMEPIKERreg.Select()

        Me.Close()

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked


        Try
            ' The shell opens a message address built from the mobile number and report name. This
            ' happens before the path lookup and export, so it opens even if the export later
            ' fails.
            Process.Start("https://api.whatsapp.com/send?phone=91Hi%20%'" & txtmobno.Text & "'&text=Hi%20%20%20'" & txtreportname.Text & "'%20%F0%9F%91%8B,%20%F0%9F%A5%BC%20+%20%20+%20+%20a%20+%20%F0%9F%92%8A%20+%20:%20+%20+%20%20.%20%20:%20")


            connection.cmd = New OleDbCommand("select type from login where username=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", login.txtuserid.Text)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                If connection.reader(0) = "PATHO_ERP" Then
                    lblpath.Text = lanviniapathoerp.Label7.Text
                    txtpathname.Text = lanviniapathoerp.Label7.Text
                End If
                If connection.reader(0) = "HOSPITAL" Then
                    lblpath.Text = homepage.Label6path.Text
                    txtpathname.Text = homepage.Label6path.Text
                End If
                If connection.reader(0) = "ACCOUNTS" Then
                    lblpath.Text = accountwork.Label6path.Text
                    txtpathname.Text = accountwork.Label6path.Text
                End If

            End While
            connection.reader.Close()

            Dim diskDisOption As New DiskFileDestinationOptions()
            Dim formatTypeOpts As New PdfRtfWordFormatOptions()
            With diskDisOption
                ' Unlike Button4, this file name is keyed by the mobile number rather than the
                ' entry number, for example 98xxxxxxxx-CBC.pdf.
                .DiskFileName = lblpath.Text & "\EXPORT_FILE\" & txtmobno.Text & "-" & Label1printshow.Text & ".pdf"
            End With
            Dim CrExportOptn As ExportOptions
            CrExportOptn = rpt.ExportOptions
            With CrExportOptn
                .ExportDestinationType = ExportDestinationType.DiskFile
                .ExportFormatType = ExportFormatType.PortableDocFormat
                .DestinationOptions = diskDisOption
                .FormatOptions = formatTypeOpts
            End With
            rpt.Export()
            ' The timer is started only after the export succeeds. The catch stops it and shows the
            ' message.
            Timer1.Start()

        Catch ex As Exception

            Timer1.Stop()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ReportaBindingNavigatorSaveItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Validate commits pending control edits, then EndEdit commits the current bound row, and
        ' only then does UpdateAll write the dataset changes back. Reversing the order could leave
        ' the last edit out of the save.
        Me.Validate()
        ReportaBindingSource.EndEdit()
        TableAdapterManager.UpdateAll(Tortanix1DataSet)

    End Sub

    Private Sub CrystalReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CrystalReportViewer1.Load

    End Sub

    Private Sub Button1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button1.KeyDown
        ' Escape on the print button sends focus to saleentry's date picker, not saleentrywho's as
        ' Button2 does, and closes this form.
        If e.KeyCode = Keys.Escape Then
            saleentry.DATETIMEPIKERreg.Select()
            Me.Close()
        End If

    End Sub

    Private Sub txtmobno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmobno.TextChanged

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick



        ' On the tenth tick a Tab keystroke goes to whichever control has focus, then the timer
        ' stops. The real delay depends on Timer1's interval.
        sec = sec + 1
        If sec = 10 Then
            System.Windows.Forms.SendKeys.Send("{tab}")
            Timer1.Stop()
            sec = 0
        End If
    End Sub

    Sub massagesend()

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        GroupBox1.Hide()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Try
            ' The grid is cleared first so that repeated clicks do not stack duplicate rows.
            DataGridView2viewprintname.Rows.Clear()
            connection.cmd = New OleDbCommand("select * from reporta", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                ' Columns 0 to 60 are copied by position, so reporta must have at least 61
                ' columns. With fewer, the indexer throws on the first row and the message box
                ' shows the error.
                DataGridView2viewprintname.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7), connection.reader(8), connection.reader(9),
                    connection.reader(10), connection.reader(11), connection.reader(12), connection.reader(13), connection.reader(14), connection.reader(15), connection.reader(16), connection.reader(17), connection.reader(18), connection.reader(19),
                    connection.reader(20), connection.reader(21), connection.reader(22), connection.reader(23), connection.reader(24), connection.reader(25), connection.reader(26), connection.reader(27), connection.reader(28), connection.reader(29),
                    connection.reader(30), connection.reader(31), connection.reader(32), connection.reader(33), connection.reader(34), connection.reader(35), connection.reader(36), connection.reader(37), connection.reader(38), connection.reader(39),
                    connection.reader(40), connection.reader(41), connection.reader(42), connection.reader(43), connection.reader(44), connection.reader(45), connection.reader(46), connection.reader(47), connection.reader(48), connection.reader(49),
                    connection.reader(50), connection.reader(51), connection.reader(52), connection.reader(53), connection.reader(54), connection.reader(55), connection.reader(56), connection.reader(57), connection.reader(58), connection.reader(59),
                    connection.reader(60))
            End While
            connection.reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            ' Same grid load as Button6, but the group box holding the grid is shown afterwards
            ' even if the load failed. Button5 hides it again.
            DataGridView2viewprintname.Rows.Clear()

            connection.cmd = New OleDbCommand("select * from reporta", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                DataGridView2viewprintname.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7), connection.reader(8), connection.reader(9),
                    connection.reader(10), connection.reader(11), connection.reader(12), connection.reader(13), connection.reader(14), connection.reader(15), connection.reader(16), connection.reader(17), connection.reader(18), connection.reader(19),
                    connection.reader(20), connection.reader(21), connection.reader(22), connection.reader(23), connection.reader(24), connection.reader(25), connection.reader(26), connection.reader(27), connection.reader(28), connection.reader(29),
                    connection.reader(30), connection.reader(31), connection.reader(32), connection.reader(33), connection.reader(34), connection.reader(35), connection.reader(36), connection.reader(37), connection.reader(38), connection.reader(39),
                    connection.reader(40), connection.reader(41), connection.reader(42), connection.reader(43), connection.reader(44), connection.reader(45), connection.reader(46), connection.reader(47), connection.reader(48), connection.reader(49),
                    connection.reader(50), connection.reader(51), connection.reader(52), connection.reader(53), connection.reader(54), connection.reader(55), connection.reader(56), connection.reader(57), connection.reader(58), connection.reader(59),
                    connection.reader(60))
            End While
            connection.reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        GroupBox1.Show()
    End Sub

    Private Sub printshowcustom_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' Closing and then disposing releases the report loaded in the Load handler. No handler on
        ' this form can use rpt after this.
        rpt.Close()
        rpt.Dispose()
    End Sub
End Class
