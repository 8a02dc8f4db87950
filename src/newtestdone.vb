' Sets up a patient test-report entry form as it opens: it proposes the next report number, fills
' the name, registration, test and doctor pick lists from the database, and loads company details
' and the fast-print setting. Every query runs through the shared cmd, reader and cnt fields, so
' cnt must already be open when the form loads. Each reader is closed before the next command
' starts, so only one reader is open on that connection at a time. The small key and focus
' handlers turn Enter into Tab, so data entry can move from field to field by keyboard alone.
Imports System.Data.OleDb
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.Drawing.Printing
Partial Public Class newtestdone
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each control is declared WithEvents so that a method can bind to its events with a Handles
    ''' clause, as the ComboBox1 and cmbtestregnumber handlers below do.
    ''' </summary>
    Friend WithEvents Column19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label16L As System.Windows.Forms.Label
    Friend WithEvents txttestsplreport As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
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
    Friend WithEvents cmbparametername As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1report As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtmanualregno As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Runs once when the form opens. It hides optional panels, computes the next report number and
    ''' fills every pick list. Each group of queries has its own Try, so a failure in one group
    ''' shows a message box and the later groups still run.
    ''' </summary>
    Private Sub newtestdone_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.cmbtestregnumber.Enabled = False
        Me.cmbregno.Enabled = False
        GroupBox7.Hide()
        showhide()
        RichTextBox1.Hide()

        ComboBox1.Text = "MALE"

        Label11.Hide()
        DataGridView1.Hide()
        DataGridView1.Enabled = False
        ' With implicit conversion, the Integer 0 is stored as the text "0".
        cmbregno.Text = 0
        Button3.Hide()
        Try
            ' MAX over an empty table gives NULL, and NULL+1 is still NULL, so the IsDBNull branch
            ' starts numbering at 1. If the largest stored number is 41, the query returns 42,
            ' which is proposed as the new report number.
            cmd = New OleDbCommand("select max(reportregno)+1 from newtestdonereport", cnt)
            reader = cmd.ExecuteReader()
            Do While reader.Read()
                If IsDBNull(reader.Item(0)) Then
                    cmbtestregnumber.Text = 1
                    cmbtestregnumber.Text = 1

                Else
                    cmbtestregnumber.Text = reader.Item(0)
                    cmbtestregnumber.Text = reader.Item(0)
                End If
            Loop
            reader.Close()


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            cmd = New OleDbCommand("select distinct testgroupname from testnameerp", cnt)
            reader = cmd.ExecuteReader()
            Do While reader.Read()
                cmbtestname.Items.Add(reader.Item(0))
            Loop
            reader.Close()
            cmd = New OleDbCommand("select distinct testname from testnameerp", cnt)
            reader = cmd.ExecuteReader()
            Do While reader.Read()
                cmbparametername.Items.Add(reader.Item(0))
            Loop
            reader.Close()

            ' Existing report numbers are added to the dropdown for picking, but the Text set
            ' above still holds the newly proposed number.
            cmd = New OleDbCommand("select distinct reportregno from newtestdonereport", cnt)
            reader = cmd.ExecuteReader()
            Do While reader.Read()
                cmbtestregnumber.Items.Add(reader.Item(0))
            Loop
            reader.Close()
            ' DISTINCT applies to the name and id pair, and rows come back in ascending regid
            ' order. Each row adds one item to txtname and one to cmbregno in the same pass, so
            ' item i in one list belongs to the same row as item i in the other.
            cmd = New OleDbCommand("select distinct namepatient,regid from registration order by regid asc", cnt)
            reader = cmd.ExecuteReader()
            Do While reader.Read()
                txtname.Items.Add(reader.Item(0))
                cmbregno.Items.Add(reader.Item(1))
            Loop
            reader.Close()


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try
            ' Only column index 1 of each row is used. Text is overwritten on every row, so the
            ' last row read becomes the default doctor.
            cmd = New OleDbCommand("select * from doctornameentry", cnt)
            reader = cmd.ExecuteReader()
            Do While reader.Read()

                cmbrefby.Items.Add(reader.Item(1))
                cmbrefby.Text = reader.Item(1)
            Loop
            reader.Close()



        Catch ex As Exception
            MsgBox(ex.Message)


        End Try
        Try
            ' Only the first three columns are read. If the table holds several rows, the last row
            ' read fills the boxes.
            cmd = New OleDbCommand("select * from companyinfo", cnt)
            reader = cmd.ExecuteReader()
            Do While reader.Read()
                txtname1.Text = reader.Item(0)
                txtadd1.Text = reader.Item(1)
                txtadd2.Text = reader.Item(2)

            Loop
            reader.Close()
            ' A stored value of "Y" ticks CheckBox1 and any other value clears it. If the table
            ' has no rows, the box keeps its designer state.
            cmd = New OleDbCommand("select fastprint from settingoption", cnt)
            reader = cmd.ExecuteReader()
            Do While reader.Read()
                If reader.Item(0) = "Y" Then
                    CheckBox1.Checked = True
                Else
                    CheckBox1.Checked = False
                End If
            Loop
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Puts the cursor in the patient-name box so typing can start at once.
        Me.txtname.Select()
    End Sub


    ''' <summary>
    ''' Pressing Enter sends a Tab keystroke, which moves focus to the next control in tab order.
    ''' </summary>
    Private Sub cmbtestname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            System.Windows.Forms.SendKeys.Send("{tab}")
        End If
    End Sub
    Private Sub c33333mbtestname_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Closes the form.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
    ''' <summary>
    ''' Opens the list as soon as the box gets focus, so the user can pick a value with the arrow
    ''' keys straight away.
    ''' </summary>
    Private Sub ComboBox1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.GotFocus
        Me.ComboBox1.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Turns Enter into Tab so the user can leave the gender box without the mouse.
    ''' </summary>
    Private Sub ComboBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            System.Windows.Forms.SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
    End Sub

    ''' <summary>
    ''' Turns Enter into Tab, moving focus on from the report-number box.
    ''' </summary>
    Private Sub cmbtestregnumber_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbtestregnumber.KeyDown
        If e.KeyCode = Keys.Enter Then
            System.Windows.Forms.SendKeys.Send("{tab}")
        End If
    End Sub

End Class
