' Handles deleting an account on the account entry form, plus the form's keyboard navigation.
' Deleting runs in stages: guard checks on the displayed account, then a scan of seven transaction
' tables that stops at the first row still using the account name, then a timestamped copy of the
' database file, and finally removal of the accountnameentry row by its id and resetting of the
' form. Every query reuses the shared cmd and reader fields, and the code closes each reader
' before the next query reuses them. Most key handlers move focus along a fixed chain of controls
' on Enter, coloring the field left AliceBlue and the next field LightGray.
Imports System.Data.OleDb
Imports System.Data
Imports System.String
Imports VB = Microsoft.VisualBasic
Partial Public Class ladzerentery
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so the Handles clauses below can attach to their events; the delete
    ''' handler reads txtname and TextBox5 and resets most of the others.
    ''' </summary>
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    Friend WithEvents txtaddress1 As System.Windows.Forms.TextBox
    Friend WithEvents txtaddress2 As System.Windows.Forms.TextBox
    Friend WithEvents txtpicode As System.Windows.Forms.TextBox
    Friend WithEvents txtmob1 As System.Windows.Forms.TextBox
    Friend WithEvents txtmoB2 As System.Windows.Forms.TextBox
    Friend WithEvents txtemail As System.Windows.Forms.TextBox
    Friend WithEvents txtpanno As System.Windows.Forms.TextBox
    Friend WithEvents txtaadharno As System.Windows.Forms.TextBox
    Friend WithEvents txtregno As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents txtdropp As System.Windows.Forms.TextBox
    Friend WithEvents txtcropp As System.Windows.Forms.TextBox
    Friend WithEvents txtcreditlimit As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents cmbcity As System.Windows.Forms.ComboBox
    Friend WithEvents cmbstate As System.Windows.Forms.ComboBox
    Friend WithEvents cmbperson As System.Windows.Forms.ComboBox
    Friend WithEvents txtdlno As System.Windows.Forms.TextBox


    ''' <summary>
    ''' Reference checks use the account name in txtname, but the delete uses the id in TextBox5, so
    ''' both boxes must describe the same account when this runs.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The "Defult" address and the CASH-IN-HAND name mark accounts that cannot be removed;
        ' these checks come before the required-field checks.
        If txtaddress1.Text = "Defult" Then
            MsgBox("<-- Sorry No Delete/Modify Account, Please Contact Service Provider -->")
            Exit Sub
        End If
        If txtname.Text = "CASH-IN-HAND" Then
            MsgBox("<-- Sorry No Delete or Update -->")
            Exit Sub
        End If
        If cmbgroup.Text = "" Then
            MsgBox("PLEASE FILL GROUP NAME")
            Exit Sub
        End If

        If txtname.Text = "" Then
            MsgBox("PLEASE ENTER ITEM NAME")
            Exit Sub
        End If

        Try


            ' OleDb binds "?" placeholders by position and ignores their names; both get the same
            ' text, so the query returns rows whose accountname equals the typed name.
            cmd = New OleDbCommand("select invno from saleentry where accountname=? and accountname=?", cnt)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            reader = cmd.ExecuteReader

            ' Any row means the account is still referenced. Only the first number is shown, and
            ' Exit Sub leaves at once; the Finally block then closes the reader that the skipped
            ' Close would have closed.
            Do While reader.Read

                MsgBox("SORRY NO DELETE ACCOUNT NAME BECOUSE SALE RETAIL INV NO : " & reader.Item(0))
                Exit Sub
            Loop
            reader.Close()

            ' The same check repeats for each remaining sale, income/expense and purchase table;
            ' only the column read and the message change.
            cmd = New OleDbCommand("select entryno from saleentrydetail where accountname=? and accountname=?", cnt)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            reader = cmd.ExecuteReader

            Do While reader.Read

                MsgBox("SORRY NO DELETE ACCOUNT NAME BECOUSE SALE RETAIL INV NO : " & reader.Item(0))
                Exit Sub
            Loop
            reader.Close()

            cmd = New OleDbCommand("select entryno from saleentrywho where accountname=? and accountname=?", cnt)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            reader = cmd.ExecuteReader

            Do While reader.Read

                MsgBox("SORRY NO DELETE ACCOUNT NAME BECOUSE SALE-WHOSALE INV NO : " & reader.Item(0))
                Exit Sub
            Loop
            reader.Close()


            cmd = New OleDbCommand("select entryno from salewhosaledetail where accountname=? and accountname=?", cnt)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            reader = cmd.ExecuteReader

            Do While reader.Read

                MsgBox("SORRY NO DELETE ACCOUNT NAME BECOUSE SALE-WHOSALE INV NO : " & reader.Item(0))
                Exit Sub
            Loop
            reader.Close()

            cmd = New OleDbCommand("select billno from incomeexp where accountname=? and accountname=?", cnt)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            reader = cmd.ExecuteReader

            Do While reader.Read

                MsgBox("SORRY NO DELETE ACCOUNT NAME BECOUSE INCOME/EXP ENTRY NO : " & reader.Item(0))
                Exit Sub
            Loop
            reader.Close()


            cmd = New OleDbCommand("select entryno from purchaseentry where accountname=? and accountname=?", cnt)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            reader = cmd.ExecuteReader

            Do While reader.Read

                MsgBox("SORRY NO DELETE ACCOUNT NAME BECOUSE PURCHASE ENTRY NO : " & reader.Item(0))
                Exit Sub
            Loop
            reader.Close()

            cmd = New OleDbCommand("select entryno from purchaseentrydetail where accountname=? and accountname=?", cnt)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            reader = cmd.ExecuteReader

            Do While reader.Read

                MsgBox("SORRY NO DELETE ACCOUNT NAME BECOUSE PURCHASE ENTRY NO : " & reader.Item(0))
                Exit Sub
            Loop
            reader.Close()


        Catch ex As Exception
            ' Any error here, such as a missing table, stops the delete before the backup or any
            ' change.
            MsgBox(ex.Message)
            Exit Sub
        Finally
            If reader IsNot Nothing Then reader.Close()
        End Try
        Try
            Dim mypath As String
            mypath = Application.StartupPath & "\BACKUP\" & Now.Day & "\" & Now.Month & "\" & Now.Year & " " & Now.Hour & ":" & Now.Minute & ":" & Now.Second & ".mdb"
            Dim current As String = Application.StartupPath & "\tortanix1.mdb"
            ' Copies the database file into BACKUP with a name made from unpadded
            ' Day-Month-Year-Hour-Minute-Second, then "Account name Delete", then the account name
            ' with invalid file-name characters replaced by "_". For example, the name "A/B:C"
            ' becomes "A_B_C". File.Copy throws if the BACKUP folder is missing or the target
            ' already exists.
            System.IO.File.Copy(current, Application.StartupPath & "\BACKUP\" & Now.Day & "-" & Now.Month & "-" & Now.Year & "-" & Now.Hour & "-" & Now.Minute & "-" & Now.Second & "" & "Account name Delete" & System.String.Join("_", txtname.Text.Split(System.IO.Path.GetInvalidFileNameChars())) & ".mdb")
        Catch ex As System.Exception
            ' A failed backup only shows a message; execution still continues to the delete below.
            MsgBox(ex.Message)
        End Try

        Try
            ' The row is chosen by idno from TextBox5, not by the name checked above.
            cmd = New OleDbCommand("delete from accountnameentry where idno=?", cnt)
            cmd.Parameters.AddWithValue("?", TextBox5.Text)
            ' ExecuteNonQuery returns the number of rows removed; 0 means no row had that id, so
            ' the form is left as it was.
            If cmd.ExecuteNonQuery() = 0 Then
                MsgBox("NO ACCOUNT FOUND FOR THIS ID")
                Exit Sub
            End If

            ' The name is saved before the box is cleared so the success message can still show
            ' it.
            Dim deletedname As String = txtname.Text
            txtname.Text = ""

            ' Assigning the integer 0 to Text is converted to the string "0", so these boxes show
            ' "0" rather than blank. TextBox5 and cmbgroup keep their values.
            txtaddress1.Text = 0
            txtaddress2.Text = 0
            cmbcity.Text = 0
            txtpicode.Text = 0
            txtmob1.Text = 0
            txtmoB2.Text = 0
            txtemail.Text = 0
            txtpanno.Text = 0
            txtaadharno.Text = 0
            txtregno.Text = 0

            txtdropp.Text = 0
            txtcropp.Text = 0
            txtcreditlimit.Text = 0

            MsgBox("SUCCESS DELETE --> " & deletedname & "")

        Catch ex As Exception
            ' If the delete itself throws, the fields have not yet been reset and no success
            ' message appears.
            MsgBox(ex.Message)
        End Try


    End Sub

    Private Sub cmbcity_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbcity.GotFocus

    End Sub

    ''' <summary>
    ''' Enter recolors the fields, then sends Tab, so focus goes to the next control in tab order
    ''' rather than to a named control.
    ''' </summary>
    Private Sub ComboBox3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbcity.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmbcity.BackColor = Color.AliceBlue
            txtpicode.BackColor = Color.LightGray
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbcity.SelectedIndexChanged

    End Sub


    Private Sub cmbmob_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cmbparty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub


    Private Sub cmbmob_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    ''' <summary>
    ''' Enter jumps straight to cmbperson; other keys do nothing here.
    ''' </summary>
    Private Sub cmbstate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbstate.KeyDown


        If e.KeyCode = Keys.Enter Then

            cmbstate.BackColor = Color.AliceBlue
            cmbperson.BackColor = Color.LightGray
            cmbperson.Select()

        Else

        End If

    End Sub
    Private Sub cmbstate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbstate.SelectedIndexChanged

    End Sub


    ''' <summary>
    ''' Enter moves on to cmbhqtname without changing any colors.
    ''' </summary>
    Private Sub cmbperson_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbperson.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmbhqtname.Select()
        Else

        End If
    End Sub
    Private Sub cmbperson_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbperson.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Handles keys on cmbgroup. Up and Down move into DataGridView1 so a group can be picked
    ''' there. Enter needs a group before moving to txtprintingname. Backspace re-shows the grid,
    ''' and Escape closes the whole form.
    ''' </summary>
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbgroup.KeyDown
        If e.KeyCode = Keys.Down Then

            DataGridView1.Select()
        End If
        If e.KeyCode = Keys.Up Then

            DataGridView1.Select()
        End If
        If e.KeyCode = Keys.Enter Then
            DataGridView1.Show()

            If cmbgroup.Text = "" Then
                MsgBox("<-- Please Select Group --->")
                cmbgroup.Select()
                Exit Sub
            End If

            txtprintingname.Select()

            cmbgroup.BackColor = Color.AliceBlue
            txtname.BackColor = Color.LightGray
        End If

        If e.KeyCode = Keys.Back Then

            cmbgroup.BackColor = Color.AliceBlue
            txtname.BackColor = Color.LightGray
            DataGridView1.Show()

        End If
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If

    End Sub

    Private Sub cmbgroup_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbgroup.KeyPress

    End Sub

    ''' <summary>
    ''' Every text change re-shows the grid, so typing in the group box brings the list back after
    ''' it was hidden.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbgroup.TextChanged
        DataGridView1.Show()

    End Sub

    ''' <summary>
    ''' Enter leaves the licence box and goes to the aadhar box, keeping the color chain.
    ''' </summary>
    Private Sub txtdlno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdlno.KeyDown
        If e.KeyCode = Keys.Enter Then

            txtdlno.BackColor = Color.AliceBlue
            txtaadharno.BackColor = Color.LightGray
            txtaadharno.Select()

        Else

        End If
    End Sub

    Private Sub txtdlno_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtdlno.TextChanged

    End Sub

    ''' <summary>
    ''' F9 fills the id with 0 and placeholder group and name values; Escape closes the form.
    ''' </summary>
    Private Sub TextBox5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox5.KeyDown
        If e.KeyCode = Keys.F9 Then
            TextBox5.Text = 0
            cmbgroup.Text = "SELF_GROUP"
            txtname.Text = "SELF_NAME"
        End If

        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub TextBox5_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged

    End Sub

    ''' <summary>
    ''' Enter continues the chain from cmbhqtname to cmbbillingon.
    ''' </summary>
    Private Sub cmbhqtname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbhqtname.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmbbillingon.Select()
        Else

        End If
    End Sub
    Private Sub cmbhqtname_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbhqtname.SelectedIndexChanged

    End Sub
    ''' <summary>
    ''' Enter on the last field scans every accountnameentry row and compares its first column with
    ''' TextBox5 to decide which button gets focus. Each non-matching row selects Button1, and a
    ''' match selects Button2 and stops. For example, with ids 1, 2 and 3 and TextBox5 set to "2",
    ''' row 1 selects Button1 and row 2 selects Button2. An empty table changes no focus.
    ''' </summary>
    Private Sub cmbbillingon_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbbillingon.KeyDown
        If e.KeyCode = Keys.Enter Then

            Try

                cmd = New OleDbCommand("select * from accountnameentry", cnt)
                reader = cmd.ExecuteReader

                Do While reader.Read
                    ' The comparison is late-bound between the column value and the text, so a
                    ' numeric id 2 matches the text "2".
                    If reader.Item(0) = TextBox5.Text Then
                        Button2.Select()
                        ' This handler has no Finally block, so the reader is closed here before
                        ' the early exit.
                        reader.Close()
                        Exit Sub
                    End If

                    Button1.Select()

                Loop
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try


        End If
    End Sub
    Private Sub cmbbillingon_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbbillingon.SelectedIndexChanged

    End Sub

    Private Sub DataGridView1_CellContentClick_1(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' Escape returns to the group box. Enter copies the first cell of the current row into
    ''' cmbgroup and skips ahead to txtaddress1, past txtprintingname.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown

        If e.KeyCode = Keys.Escape Then

            cmbgroup.Select()
            Exit Sub
        End If
        If e.KeyCode = Keys.Enter Then
            cmbgroup.Text = DataGridView1.CurrentRow.Cells(0).Value
            txtaddress1.Select()
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Opens a fixed web address with the system's default handler.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("https://youtu.be/Ms0bChUie7w")
    End Sub


    ''' <summary>
    ''' Mirrors the cmbgroup key handler, except that Enter moves to txtaddress1; Escape here also
    ''' closes the form.
    ''' </summary>
    Private Sub txtprintingname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtprintingname.KeyDown
        If e.KeyCode = Keys.Down Then

            DataGridView1.Select()
        End If
        If e.KeyCode = Keys.Up Then

            DataGridView1.Select()
        End If
        If e.KeyCode = Keys.Enter Then
            DataGridView1.Show()

            If cmbgroup.Text = "" Then
                MsgBox("<-- Please Select Group --->")
                cmbgroup.Select()
                Exit Sub
            End If
            txtaddress1.Select()
            cmbgroup.BackColor = Color.AliceBlue
            txtname.BackColor = Color.LightGray
        End If

        If e.KeyCode = Keys.Back Then

            cmbgroup.BackColor = Color.AliceBlue
            txtname.BackColor = Color.LightGray
            DataGridView1.Show()

        End If
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub txtprintingname_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtprintingname.TextChanged

    End Sub


    ''' <summary>
    ''' This DataGridView2 handler and the next are attached but empty, so the second grid keeps the
    ''' default grid behavior.
    ''' </summary>
    Private Sub DataGridView2_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick

    End Sub

    Private Sub DataGridView2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView2.KeyDown

    End Sub
End Class
