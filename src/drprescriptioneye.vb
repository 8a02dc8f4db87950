' A Windows Forms screen for entering patient visits. On load it hides the entry panels and
' proposes the next registration and entry numbers, taking the highest id plus one from the
' registration and opd tables. It also fills the lists of existing entry numbers, referring
' doctors and medicine times, and seeds a two-row grid. Button1 starts a new patient: it
' recomputes and locks the numbers, clears the fields and shows the new-save button. Button2
' unlocks the number boxes for looking up an existing record and shows the old-save button. All
' handlers share the cnt connection and the cmd and reader fields, closing each reader before the
' next command.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Data
Imports VB = Microsoft.VisualBasic


Partial Public Class drprescriptioneye
    Inherits System.Windows.Forms.Form

    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView10 As System.Windows.Forms.DataGridView
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label

    Dim likeproduct As Decimal

    ''' <summary>
    ''' The entry panels and save buttons stay hidden until Button1 or Button2 picks a mode and
    ''' shows the matching ones.
    ''' </summary>
    Private Sub drprescriptioneye_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Button5.Hide()
        Button6.Hide()
        btnsavenew.Hide()
        btnsaveold.Hide()
        GroupBox2.Hide()
        DataGridView5.Hide()
        GroupBox7.Hide()
        GroupBox4.Hide()

        Try
            ' For example, if the largest regid is 41 the query returns 42; on an empty table MAX
            ' gives NULL, so numbering starts at 1.
            cmd = New OleDbCommand("select max(regid)+1 from registration", cnt)
            reader = cmd.ExecuteReader
            ' The aggregate query yields a single row, so this loop runs once.
            While reader.Read
                If IsDBNull(reader(0)) Then
                    txtregno.Text = 1
                Else
                    txtregno.Text = reader(0)
                End If
            End While
            ' The reader must be closed before the next command runs, because an OleDb connection
            ' allows only one open data reader at a time.
            reader.Close()


            cmd = New OleDbCommand("select max(opdidno)+1 from opd", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) Then
                    txtentryno.Text = 1
                Else
                    txtentryno.Text = reader(0)
                End If

            End While
            reader.Close()


            ' Lists every existing entry number in the entry box's drop-down, so a past visit can
            ' be chosen while the box is typed into for the proposed new number.
            cmd = New OleDbCommand("select opdidno from opd", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                txtentryno.Items.Add(reader(0))

            End While
            reader.Close()

            cmd = New OleDbCommand("select * from doctornameentry order by doctorname asc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                ' Column index 1 is read here, so the doctor name must stay the second column of
                ' doctornameentry.
                cmbrefby.Items.Add(reader(1))
                ' Text is overwritten on each row, so the last name in alphabetical order ends up
                ' selected as the default.
                cmbrefby.Text = reader(1)

            End While
            reader.Close()

            cmd = New OleDbCommand("select distinct medicinetime from advicemecicinetime", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbtime.Items.Add(reader(0))

            End While
            reader.Close()

        Catch ex As Exception
            ' A failure at any query shows its message and skips the remaining queries. The grid
            ' set-up below still runs.
            MsgBox(ex.Message)
        End Try

        ' Clearing first keeps repeated seeding from stacking rows. The grid always starts with a
        ' D.V row and an N.V row, each followed by eight blank cells.
        DataGridView10.Rows.Clear()
        DataGridView10.Rows.Add("D.V", " ", " ", " ", " ", " ", " ", " ", " ")
        DataGridView10.Rows.Add("N.V", " ", " ", " ", " ", " ", " ", " ", " ")
        DataGridView10.Hide()

    End Sub

    ''' <summary>
    ''' This handler is outside any Try block, so a failing query here is not caught by this
    ''' handler.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        GroupBox4.Show()
        txtregno.Enabled = False
        txtentryno.Enabled = False
        regno.Text = "Reg No."
        btnsavenew.Show()
        btnsaveold.Hide()
        GroupBox7.Hide()


        ' Repeats the load-time lookup so the numbers reflect records saved since the form opened.
        cmd = New OleDbCommand("select max(regid)+1 from registration", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            If IsDBNull(reader(0)) Then
                txtregno.Text = 1
            Else
                txtregno.Text = reader(0)
            End If
        End While
        reader.Close()


        cmd = New OleDbCommand("select max(opdidno)+1 from opd", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            If IsDBNull(reader(0)) Then
                txtentryno.Text = 1
            Else
                txtentryno.Text = reader(0)
            End If

        End While
        reader.Close()

        txtname.Text = ""
        txtaddress1.Text = ""

        txtmob1.Text = ""
        txtmob2.Text = ""
        txtage.Text = "0"
        txtage.Text = 0
        txtheight.Text = 0
        txtweight.Text = 0
        txtco.Text = ""
        txtho.Text = ""
        txtgh.Text = ""
        ' Pre-fills this box with a right/left template for the user to complete.
        txtpg.Text = "R-      L-"
        txtvareleft.Text = ""

        txtvaleright.Text = ""
        txttestname.Text = ""

        RichTextBox1.Text = ""
        ' The grid is reset to its two blank rows, and the diagnosis grid is emptied, so nothing
        ' from a previous patient carries over.
        DataGridView10.Rows.Clear()
        DataGridView10.Rows.Add("D.V", " ", " ", " ", " ", " ", " ", " ", " ")
        DataGridView10.Rows.Add("N.V", " ", " ", " ", " ", " ", " ", " ", " ")

        DataGridView10.Show()
        DataGridView1diagnocis.Rows.Clear()

        ' Puts focus on the registration date picker so entry starts there.
        DATETIMEPIKERreg.Select()

    End Sub

    ''' <summary>
    ''' Unlike Button1, this does not clear the patient fields or recompute the numbers, so values
    ''' already on screen remain until a record is looked up.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        ' Enables both number boxes so an existing registration or entry number can be typed or
        ' picked.
        txtregno.Enabled = True
        txtentryno.Enabled = True
        regno.Text = "Search Reg No:"
        GroupBox7.Hide()
        GroupBox4.Show()
        btnsaveold.Show()
        btnsavenew.Hide()


        DataGridView10.Rows.Clear()
        DataGridView10.Rows.Add("D.V", " ", " ", " ", " ", " ", " ", " ", " ")
        DataGridView10.Rows.Add("N.V", " ", " ", " ", " ", " ", " ", " ", " ")
        DataGridView10.Show()


    End Sub


    ''' <summary>
    ''' Clicking the registration box opens the search panel and its grid, with the registration
    ''' option selected as the search mode.
    ''' </summary>
    Private Sub txtregno_Click(sender As Object, e As EventArgs) Handles txtregno.Click
        GroupBox2.Show()
        DataGridView5.Show()
        RadioButton1reg.Checked = True

    End Sub

End Class
