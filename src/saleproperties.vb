' A Windows Forms partial class for sale property entries. On load it fills the agent, party and
' side-name combo boxes from lookup tables and proposes the next entry number. It also keeps the
' highest ascno from the new and old detail tables in form fields. Choosing a payment type shows
' or hides the group of other payment details. All queries share the connection cnt and the cmd
' and reader variables, so cnt must already be open when the form loads.
Imports System.Data.OleDb
Imports System.Data.Sql
Imports System
Imports System.Drawing.Printing
Imports Microsoft.Office.Interop
Partial Public Class saleproperties
    Inherits System.Windows.Forms.Form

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
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Label8 As System.Windows.Forms.Label

    ''' <summary>
    ''' ascnonew and ascnoold hold the largest ascno found in salepropertiesnew and
    ''' salepropertiesold, or 1 when that table has no rows.
    ''' </summary>
    Dim ascnonew, ascnoold, entryno As Decimal


    ''' <summary>
    ''' Pressing Enter sends a Tab keystroke, so focus moves to the next control in tab order, the
    ''' same as pressing Tab.
    ''' </summary>
    Private Sub ComboBox5_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles cmbpaymenttype.KeyDown

        If e.KeyCode = Keys.Enter Then

            SendKeys.Send("{tab}")

        End If

    End Sub

    Private Sub ComboBox5_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbpaymenttype.SelectedIndexChanged
        ' CASH needs no further details, so the other type is set to CASH as well and GroupBox4 is
        ' hidden. Any other text shows the group and puts focus in cmbothertype so the details can
        ' be entered next.
        If cmbpaymenttype.Text = "CASH" Then

            cmbothertype.Text = "CASH"
            GroupBox4.Hide()
        Else
            GroupBox4.Show()
            cmbothertype.Select()
        End If
    End Sub


    ''' <summary>
    ''' RichTextBox1 and GroupBox4 start hidden; GroupBox4 only appears once a payment type other
    ''' than CASH is chosen. The entry number combo is disabled so the proposed number is shown but
    ''' cannot be edited.
    ''' </summary>
    Private Sub purchaseentryproperties_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        RichTextBox1.Hide()
        GroupBox4.Hide()

        cmbentryno.Enabled = False
        ' If any query throws, its message is shown and every lookup after the failing one stays
        ' unfilled.
        Try

            cmd = New OleDbCommand("select agentname from agentnameentry", cnt)
            reader = cmd.ExecuteReader

            While reader.Read
                cmbagentname.Items.Add(reader.Item(0))

            End While
            ' Each reader is closed before the next command runs, because an OleDb connection
            ' allows only one open data reader at a time.
            reader.Close()
            ' Only accounts whose group is PROPERTIES_DEAL are offered as parties.
            cmd = New OleDbCommand("select accname from accountnameentry where accgroup='PROPERTIES_DEAL'", cnt)
            reader = cmd.ExecuteReader

            While reader.Read
                cmbparty.Items.Add(reader.Item(0))

            End While
            reader.Close()

            ' Side names are loaded in ascending alphabetical order, so the list appears sorted.
            cmd = New OleDbCommand("select productname from productname order by productname asc", cnt)
            reader = cmd.ExecuteReader

            While reader.Read
                cmbsidename.Items.Add(reader.Item(0))

            End While
            reader.Close()
            ' The aggregate always returns exactly one row. On an empty table max(entryno)+1 is
            ' NULL, so the number falls back to 1; with a highest entry of 41 the proposal is 42.
            cmd = New OleDbCommand("select max(entryno)+1 from saleproperties", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    cmbentryno.Text = 1
                Else

                    cmbentryno.Text = reader.Item(0)
                End If

            End While
            reader.Close()
            ' No +1 is added here, so ascnonew keeps the current maximum itself: a highest ascno
            ' of 7 leaves it at 7. An empty table and a table whose maximum is 1 both give 1.
            cmd = New OleDbCommand("select max(ascno) from salepropertiesnew", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    ascnonew = 1
                Else

                    ascnonew = reader.Item(0)
                End If

            End While
            reader.Close()
            cmd = New OleDbCommand("select max(ascno) from salepropertiesold", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    ascnoold = 1
                Else

                    ascnoold = reader.Item(0)
                End If

            End While
            reader.Close()


            ' Existing entry numbers are listed in ascending order. The proposed new number comes
            ' from max+1, so it is not one of these items.
            cmd = New OleDbCommand("select entryno from saleproperties order by entryno asc", cnt)
            reader = cmd.ExecuteReader

            While reader.Read
                cmbentryno.Items.Add(reader.Item(0))

            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


End Class
