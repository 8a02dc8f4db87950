' Sets up a quick report entry form whose data comes from OleDb queries. On load it hides several
' controls, colours test rows already recorded in newtestdonedetail for the registration number
' shown on testreportentrysingle, and proposes the next report number. It also fills the report
' format list and reads two flags from settingoption. Grid clicks hand off to findreportopen or
' restyle DataGridView1 rows by selection, and cell edit events pass through
' formulacalculationsetup. Every query reuses the shared connection.cmd and connection.reader on
' connection.cnt, so each reader is closed before the next command runs.
Imports System.Data.OleDb
Imports System.Windows.Forms.SendKeys
Partial Public Class testreportquicknew
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Column30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtgender As System.Windows.Forms.ComboBox
    Friend WithEvents txtcollectiondate As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtreportdate As System.Windows.Forms.DateTimePicker

    ''' <summary>
    ''' Closes the entry form first and then this one, so both windows go away together.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        testreportentrysingle.Close()
        Me.Close()
    End Sub

    Private Sub testreportfindingsingle_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GroupBox5.Hide()
        Button6.Hide()
        RichTextBox1.Hide()
        GroupBox6.Hide()
        cmbformatname.Enabled = False
        ' This default survives only if settingoption returns no row or an earlier query in the
        ' second Try throws, because the settingoption loop overwrites it.
        chkadvanceprinton.Checked = True
        cmbtestregnumber.Enabled = False
        GroupBox5.Hide()
        Button3.Hide()
        Button4.Hide()
        lblusermake.Text = homepage.Label2user.Text

        Try
            Dim ccv As Integer = 0
            ' Runs one query per grid row, keyed by cmbregno's text and the test id in cell 2. Any
            ' match paints the row GreenYellow. If a query throws, the loop stops, so later rows
            ' keep their old colour.
            For ccv = 0 To DataGridView1selecttest.Rows.Count - 1
                connection.cmd = New OleDbCommand("select * from newtestdonedetail where regno=? and testidno=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", testreportentrysingle.cmbregno.Text)
                connection.cmd.Parameters.AddWithValue("?", DataGridView1selecttest.Rows(ccv).Cells(2).Value)
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read

                    DataGridView1selecttest.Rows(ccv).DefaultCellStyle.BackColor = Color.GreenYellow
                End While
                ' The reader is shared, so it must be closed on every pass before the next command
                ' can open a new one.
                connection.reader.Close()
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            ' The aggregate returns exactly one row. On an empty table MAX is NULL, so the number
            ' starts at 1. Otherwise it is the highest number plus one, so a maximum of 41 gives
            ' 42.
            connection.cmd = New OleDbCommand("select max(reportregno)+1 from newtestdonereport", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                If IsDBNull(connection.reader(0)) Then
                    cmbtestregnumber.Text = 1
                    cmbtestregnumber.Text = 1
                Else
                    cmbtestregnumber.Text = connection.reader(0)
                    cmbtestregnumber.Text = connection.reader(0)
                End If
            End While
            connection.reader.Close()
            ' The combo lists every existing report number while its text holds the proposed new
            ' one. The combo was disabled above, so the user cannot change it here.
            connection.cmd = New OleDbCommand("select distinct reportregno from newtestdonereport", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                cmbtestregnumber.Items.Add(connection.reader(0))
            End While
            connection.reader.Close()

            ' Fills the format list with every PATHO row.
            connection.cmd = New OleDbCommand("select rptname from invoicebillfortmat where billtype='PATHO'", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                cmbformatname.Items.Add(connection.reader(0))
            End While
            connection.reader.Close()

            ' Repeats the same query only to set the text. The loop leaves the last row returned,
            ' so for rows A then B the text ends as B.
            connection.cmd = New OleDbCommand("select rptname from invoicebillfortmat where billtype='PATHO'", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                cmbformatname.Text = connection.reader(0)
            End While
            connection.reader.Close()
            ' A flag equal to 1 checks its box, and NULL or any other value clears it. If several
            ' rows come back, the last row decides. chkformulaon later gates
            ' formulacalculationsetup.
            connection.cmd = New OleDbCommand("select pathoautocal,advanceprint from settingoption", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                ' AndAlso keeps a NULL value from reaching the comparison with 1.
                If Not IsDBNull(connection.reader(0)) AndAlso connection.reader(0) = 1 Then
                    chkformulaon.Checked = True
                Else
                    chkformulaon.Checked = False
                End If
                If Not IsDBNull(connection.reader(1)) AndAlso connection.reader(1) = 1 Then
                    chkadvanceprinton.Checked = True
                Else
                    chkadvanceprinton.Checked = False
                End If
            End While
            connection.reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' Puts focus on the patient field once loading is done.
        txtpatient.Select()
    End Sub


    ''' <summary>
    ''' Opening a report is left entirely to findreportopen. The content-click handler below does
    ''' the same.
    ''' </summary>
    Private Sub DataGridView1selecttest_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        findreportopen()
    End Sub

    Sub samplechecksamedate()

    End Sub


    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        findreportopen()
    End Sub

    Private Sub DataGridView2_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        ' Assumes DataGridView1 has a current row, whose cell 8 is copied into the unit name box.
        txtunitname.Text = DataGridView1.CurrentRow.Cells(8).Value
        For A = 0 To DataGridView1.Rows.Count - 1
            ' A row counts as selected if any of its cells 0 to 5 is selected. Selected rows turn
            ' HotPink and all others turn White. Cell 3 keeps its own Wheat and Blue style in both
            ' branches, so it stands out either way.
            If DataGridView1.Rows(A).Cells(0).Selected = True Or DataGridView1.Rows(A).Cells(1).Selected = True Or DataGridView1.Rows(A).Cells(2).Selected = True Or DataGridView1.Rows(A).Cells(3).Selected = True Or DataGridView1.Rows(A).Cells(4).Selected = True Or DataGridView1.Rows(A).Cells(5).Selected = True Then
                DataGridView1.Rows(A).DefaultCellStyle.BackColor = Color.HotPink
                DataGridView1.Rows(A).DefaultCellStyle.ForeColor = Color.Black
                DataGridView1.Rows(A).Cells(3).Style.BackColor = Color.Wheat
                DataGridView1.Rows(A).Cells(3).Style.ForeColor = Color.Blue
            Else
                DataGridView1.Rows(A).DefaultCellStyle.BackColor = Color.White
                DataGridView1.Rows(A).DefaultCellStyle.ForeColor = Color.Black
                DataGridView1.Rows(A).Cells(3).Style.BackColor = Color.Wheat
                DataGridView1.Rows(A).Cells(3).Style.ForeColor = Color.Blue
            End If
        Next
        ' Runs after the selection pass, so a row whose cell 8 holds "0000" shows Wheat even if it
        ' was just painted HotPink.
        For B = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(B).Cells(8).Value = "0000" Then
                DataGridView1.Rows(B).DefaultCellStyle.BackColor = Color.Wheat

            End If
        Next
    End Sub

    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        txtunitname.Text = DataGridView1.CurrentRow.Cells(8).Value
    End Sub

    ''' <summary>
    ''' Calls formulaon only when chkformulaon is checked, and that box is set from settingoption at
    ''' load.
    ''' </summary>
    Sub formulacalculationsetup()
        If chkformulaon.Checked = True Then
            formulaon()
        End If
    End Sub

    Sub formulaon()

    End Sub


    ''' <summary>
    ''' Validated, Validating and ValueChanged all route here, so a single edit can call
    ''' formulacalculationsetup more than once.
    ''' </summary>
    Private Sub DataGridView1_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

        formulacalculationsetup()
    End Sub

    Private Sub DataGridView1_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs)

        formulacalculationsetup()
    End Sub

    Private Sub DataGridView1_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)


        formulacalculationsetup()
    End Sub

    ''' <summary>
    ''' Commits a pending edit at once, so value-changed handling runs without waiting for the cell
    ''' to lose focus.
    ''' </summary>
    Private Sub DataGridView2_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If DataGridView1.IsCurrentCellDirty Then
            DataGridView1.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End If
    End Sub
End Class
