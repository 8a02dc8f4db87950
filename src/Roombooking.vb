' Drives a room-booking form backed by an OleDb database: on load it fills the room type and room
' name lists, both examination grids, the next IPD number and the list of existing IPD numbers.
' Picking a room type narrows the room names, and picking a room name reads its charge and booked
' flag and, when booked, finds the undischarged patient in that room. All queries share the cmd,
' reader and cnt objects, so each reader is closed before the next command reuses them, and cnt
' must be open before the form loads. Enter and Escape move focus between the room fields, F5
' reloads the lists and F3 opens the Roomname form.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Partial Public Class Roombooking
    Inherits System.Windows.Forms.Form

    Friend WithEvents cmbipdentrynumber As System.Windows.Forms.ComboBox
    Friend WithEvents cmbroomtype As System.Windows.Forms.ComboBox
    Friend WithEvents Cmbroomname As System.Windows.Forms.ComboBox
    Friend WithEvents txtroomcharge As System.Windows.Forms.TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents BTNDELETE As System.Windows.Forms.Button
    Friend WithEvents BTNEDIT As System.Windows.Forms.Button
    Friend WithEvents DataGridView1generalexa As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView2lacalexa As System.Windows.Forms.DataGridView
    Friend WithEvents datetimepicker1admitt As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' Holds "YES" or "NO", copied from column 7 of the selected room's row.
    ''' </summary>
    Friend WithEvents txtroombooked As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Shown, together with Label7, only while the selected room is booked.
    ''' </summary>
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Takes column 6 of the room's undischarged ipdservice row, or stays 0 when there is none.
    ''' </summary>
    Friend WithEvents txtpatientipdno As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Takes column 9 of the same ipdservice row; it is reset to 0 on each room change and blanked
    ''' when the room is free.
    ''' </summary>
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents lbloldtime As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents txtregnumber As System.Windows.Forms.TextBox
    Friend WithEvents txtmanualregno As System.Windows.Forms.TextBox
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents txtrelation As System.Windows.Forms.TextBox
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents lblnewtime As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtregmaxbillno As System.Windows.Forms.TextBox
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents chkroombookonoff As System.Windows.Forms.CheckBox
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents txtadd2 As System.Windows.Forms.TextBox
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblsavetype As System.Windows.Forms.Label

    Private Sub TabPage5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage5.Click

    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged

    End Sub
    Private Sub Roombooking_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress


    End Sub

    Private Sub Roombooking_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Booking details, the tab control and the edit and delete buttons start hidden; a later
        ' room-name selection shows GroupBox3 and Label7 again for booked rooms.
        GroupBox3.Hide()
        cmbipdentrynumber.Enabled = False
        RichTextBox1.Hide()
        cmbipdentrynumber.Enabled = False
        TabControl1.Hide()
        BTNDELETE.Hide()
        BTNEDIT.Hide()
        Label7.Hide()

        ' Copies the user name shown on homepage's Label2user.
        lblusermake.Text = homepage.Label2user.Text
        Try

            ' DISTINCT gives each room type once. Room names are column 1 of every roomname row,
            ' so all rooms are offered before any type is picked.
            cmbroomtype.Items.Clear()
            cmd = New OleDbCommand("select distinct roomtype from roomname", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read()
                cmbroomtype.Items.Add(reader(0))
            Loop
            reader.Close()

            cmd = New OleDbCommand("select * from roomname", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read()
                Cmbroomname.Items.Add(reader(1))
            Loop
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try
            ' Each examination name from column 1 goes into both grids, so the two grids get
            ' identical rows.
            cmd = New OleDbCommand("select * from generalexaname", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read()
                DataGridView1generalexa.Rows.Add(reader(1))
                DataGridView2lacalexa.Rows.Add(reader(1))
            Loop
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try

            ' MAX over an empty table returns one NULL row rather than no row, so the IsDBNull
            ' branch starts numbering at 1; otherwise a highest ipdno of 41 proposes 42.
            cmd = New OleDbCommand("select max(ipdno)+1 from roombooking", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read()
                If IsDBNull(reader(0)) Then
                    cmbipdentrynumber.Text = 1
                Else
                    cmbipdentrynumber.Text = reader(0)


                End If

            Loop
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try
            ' Column 0 of each booking row fills the list of existing IPD numbers, although the
            ' combo stays disabled here.
            cmd = New OleDbCommand("select * from roombooking", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read()
                cmbipdentrynumber.Items.Add(reader(0))
            Loop
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        datetimepicker1admitt.Select()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        AddOwnedForm(Nameentry)
        Nameentry.Show()
    End Sub


    ''' <summary>
    ''' Opening the list on focus lets a keyboard user pick a type without clicking.
    ''' </summary>
    Private Sub cmbroomtype_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbroomtype.GotFocus
        cmbroomtype.DroppedDown = True
    End Sub


    Private Sub cmbroomtype_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbroomtype.KeyDown
        ' Enter moves on to the room name, and Escape goes back to the registration number field.
        If e.KeyCode = Keys.Enter Then
            Cmbroomname.Select()
        ElseIf e.KeyCode = Keys.Escape Then
            txtregnumber.Select()
        ElseIf e.KeyCode = Keys.F5 Then
            ' F5 reloads both lists from the table so that rooms added meanwhile appear; the room
            ' names come back unfiltered, whatever type is selected.
            Try
                cmbroomtype.Items.Clear()
                cmd = New OleDbCommand("select distinct roomtype from roomname", cnt)
                reader = cmd.ExecuteReader
                Do While reader.Read()
                    cmbroomtype.Items.Add(reader(0))
                Loop
                reader.Close()

                Cmbroomname.Items.Clear()
                cmd = New OleDbCommand("select * from roomname", cnt)
                reader = cmd.ExecuteReader
                Do While reader.Read()
                    Cmbroomname.Items.Add(reader(1))
                Loop
                reader.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        ElseIf e.KeyCode = Keys.F3 Then

            ' F3 opens Roomname as a form owned by this one, with its status combo disabled so the
            ' user can't change it there.
            AddOwnedForm(Roomname)
            Roomname.Show()
            Roomname.cmbroomstatus.Enabled = False
        End If
    End Sub

    Private Sub cmbroomtype_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbroomtype.SelectedIndexChanged
        Try
            Cmbroomname.Items.Clear()
            ' OleDb binds ? placeholders by position, not by name, so "@roomtype" is only a label
            ' and the order of the AddWithValue calls is what counts.
            cmd = New OleDbCommand("select * from roomname where roomtype=?", cnt)
            cmd.Parameters.AddWithValue("@roomtype", cmbroomtype.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read
                Cmbroomname.Items.Add(reader(1))
            Loop
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Cmbroomname_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cmbroomname.GotFocus
        Cmbroomname.DroppedDown = True
    End Sub

    Private Sub Cmbroomname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Cmbroomname.KeyDown
        ' Uses the same key scheme one field further on: Enter goes to the charge and Escape
        ' returns to the room type, while F5 and F3 act as in the room type box.
        If e.KeyCode = Keys.Enter Then
            txtroomcharge.Select()
        ElseIf e.KeyCode = Keys.Escape Then
            cmbroomtype.Select()
        ElseIf e.KeyCode = Keys.F5 Then
            Try
                cmbroomtype.Items.Clear()
                cmd = New OleDbCommand("select distinct roomtype from roomname", cnt)
                reader = cmd.ExecuteReader
                Do While reader.Read()
                    cmbroomtype.Items.Add(reader(0))
                Loop
                reader.Close()

                Cmbroomname.Items.Clear()
                cmd = New OleDbCommand("select * from roomname", cnt)
                reader = cmd.ExecuteReader
                Do While reader.Read()
                    Cmbroomname.Items.Add(reader(1))
                Loop
                reader.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        ElseIf e.KeyCode = Keys.F3 Then

            AddOwnedForm(Roomname)
            Roomname.Show()
            Roomname.cmbroomstatus.Enabled = False
        End If
    End Sub

    Private Sub Cmbroomname_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmbroomname.SelectedIndexChanged
        Try
            ' The defaults are set first, so a room name with no matching row leaves the charge,
            ' patient field and IPD number at 0.
            txtroomcharge.Text = 0.0

            Me.TextBox12.Text = 0
            txtpatientipdno.Text = 0


            cmd = New OleDbCommand("select * from roomname where roomname=?", cnt)
            cmd.Parameters.AddWithValue("@roomname", Cmbroomname.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read()
                ' The charge comes from column 5; if several rows share the name, the last row
                ' read wins.
                txtroomcharge.Text = reader(5)
                If reader(7) = 0 Then

                    ' txtroombooked follows the flag whatever chkroombookonoff shows, so it decides
                    ' the patient lookup below for this room, not the one shown before.
                    txtroombooked.Text = "NO"
                    Me.TextBox12.Text = ""

                    Me.TextBox14.Text = ""
                    Me.TextBox13.Text = ""

                    Label7.Hide()
                    GroupBox3.Hide()
                Else
                    txtroombooked.Text = "YES"
                    GroupBox3.Show()
                    Label7.Show()
                End If
            Loop
            reader.Close()


            ' This test reads the text box, which the loop above set from column 7.
            If txtroombooked.Text = "YES" Then
                ' The concatenation yields the literal condition dischargeyesno=0, so only rows
                ' for patients not yet discharged match.
                cmd = New OleDbCommand("select * from ipdservice where roomname=? and dischargeyesno=" & 0 & "", cnt)
                cmd.Parameters.AddWithValue("@roomname", Cmbroomname.Text)
                reader = cmd.ExecuteReader
                Do While reader.Read()


                    ' With more than one open row for the room, the values from the last row read
                    ' remain; with none, both fields keep the 0 set at the start.
                    Me.TextBox12.Text = reader(9)
                    txtpatientipdno.Text = reader(6)


                Loop
                reader.Close()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub



    ''' <summary>
    ''' Does the same as Button2: it opens Nameentry as a form owned by this one.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        AddOwnedForm(Nameentry)
        Nameentry.Show()

    End Sub


End Class
