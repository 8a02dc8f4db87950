' Runs a property purchase entry form. On load it fills the agent, party and product combo boxes
' from the database, proposes the next entry number and lists the existing ones, and stores the
' highest ascno found in purchasepropertiesnew and purchasepropertiesold. All queries run one
' after another on connection.cnt and reuse the shared connection.cmd and connection.reader,
' closing each reader before the next command is built. Choosing a payment type shows or hides
' GroupBox4. The ascno fields stay at the Decimal default of 0 until Load has run.
Imports System
Imports System.Data
Imports System.Data.OleDb
Partial Public Class purchaseentryproperties
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These controls are declared WithEvents so that the Handles clauses below can attach the key
    ''' and selection handlers to them.
    ''' </summary>
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents cmbpaymenttype As System.Windows.Forms.ComboBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents txtpaymentamt As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents cmbentryno As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtagentrateper As System.Windows.Forms.TextBox
    Friend WithEvents txtmauza1 As System.Windows.Forms.TextBox
    Friend WithEvents txtrakbanoold1 As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents txtowner As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents txtrelation As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1new As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DataGridView2old As System.Windows.Forms.DataGridView
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Column7 and Column6 are button columns, so their cells render as clickable buttons rather
    ''' than editable text.
    ''' </summary>
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Label8 As System.Windows.Forms.Label

    ''' <summary>
    ''' ascnonew and ascnoold hold the highest stored ascno from their tables, or 1 when the table
    ''' has no rows. For example, a max of 7 stores 7, not 8.
    ''' </summary>
    Dim ascnonew, ascnoold, entryno As Decimal

    ''' <summary>
    ''' Pressing Enter sends a Tab keystroke, so focus moves to the next control in tab order as if
    ''' Tab had been pressed.
    ''' </summary>
    Private Sub ComboBox5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbpaymenttype.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub


    ''' <summary>
    ''' Only the exact text CASH hides GroupBox4 and copies CASH into cmbothertype. Any other
    ''' payment type shows the group and puts focus on cmbothertype so its details can be entered.
    ''' </summary>
    Private Sub ComboBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbpaymenttype.SelectedIndexChanged
        If cmbpaymenttype.Text = "CASH" Then
            cmbothertype.Text = "CASH"
            GroupBox4.Hide()
        Else
            Me.GroupBox4.Show()
            cmbothertype.Select()
        End If
    End Sub

    ''' <summary>
    ''' Hides the optional panels and locks the entry number before loading, so the proposed number
    ''' shown in cmbentryno cannot be edited.
    ''' </summary>
    Private Sub purchaseentryproperties_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RichTextBox1.Hide()
        GroupBox4.Hide()
        cmbentryno.Enabled = False
        ' If any query throws, its message is shown and the remaining queries are skipped. Combo
        ' boxes filled before the failure keep their items.
        Try
            connection.cmd = New OleDbCommand("select agentname from agentnameentry", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            Do While connection.reader.Read = True
                cmbagentname.Items.Add(connection.reader(0))
            Loop
            ' Each reader must be closed before connection.cmd is replaced, because an OleDb
            ' connection cannot run a new command while a data reader is still open on it.
            connection.reader.Close()
            ' Only accounts whose accgroup is PROPERTIES_DEAL are offered as parties.
            connection.cmd = New OleDbCommand("select accname from accountnameentry where accgroup='PROPERTIES_DEAL'", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            Do While connection.reader.Read = True
                cmbparty.Items.Add(connection.reader(0))
            Loop
            connection.reader.Close()
            connection.cmd = New OleDbCommand("select productname from productname order by productname asc", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            Do While connection.reader.Read = True

                cmbsidename.Items.Add(connection.reader(0))
            Loop
            connection.reader.Close()
            ' The aggregate returns exactly one row, so the loop body runs once. With stored
            ' entries 1 to 5 it yields 6; an empty table yields NULL, which becomes 1.
            connection.cmd = New OleDbCommand("select max(entryno)+1 from purchaseproperties", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            Do While connection.reader.Read = True
                If IsDBNull(connection.reader(0)) Then
                    cmbentryno.Text = 1
                Else
                    cmbentryno.Text = connection.reader(0)
                End If
            Loop
            connection.reader.Close()
            ' Unlike the entry number, no 1 is added here, so the field holds the current maximum
            ' rather than the next value.
            connection.cmd = New OleDbCommand("select max(ascno) from purchasepropertiesnew", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            Do While connection.reader.Read = True
                If IsDBNull(connection.reader(0)) Then
                    ascnonew = 1
                Else
                    ascnonew = connection.reader(0)
                End If
            Loop
            connection.reader.Close()
            connection.cmd = New OleDbCommand("select max(ascno) from purchasepropertiesold", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            Do While connection.reader.Read = True
                If IsDBNull(connection.reader(0)) Then
                    ascnoold = 1
                Else
                    ascnoold = connection.reader(0)
                End If
            Loop
            connection.reader.Close()
            ' Existing entry numbers are added in ascending order as dropdown items. This runs
            ' after the proposed next number has already been placed in the combo box text.
            connection.cmd = New OleDbCommand("select entryno from purchaseproperties order by entryno asc", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            Do While connection.reader.Read = True
                cmbentryno.Items.Add(connection.reader(0))
            Loop
            connection.reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

End Class
