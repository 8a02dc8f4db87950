' Keeps one row per account name in the dayssetup table, holding a type, an active value, a flag
' and a time text for each weekday, and remarks. On load, cmbaccountname is filled from the
' doctornameentry table and ComboBox1 from names already saved in dayssetup. Picking a name in
' ComboBox1 loads that row and switches the form from add mode (Button4) to update and delete mode
' (Button3 and Button2). Every query runs through the form-level cmd, reader and cnt, which this
' file uses but never opens or declares. AddEntryParameters binds all the fields in one fixed
' order for both add and update.
Imports System.Data.OleDb
Public Class daysetup

    ''' <summary>
    ''' Opening the list on focus lets a value be picked at once; each day combo below follows the
    ''' same pattern.
    ''' </summary>
    Private Sub cmbregno_GotFocus(sender As Object, e As System.EventArgs) Handles cmbtype.GotFocus

        cmbtype.DroppedDown = True

    End Sub

    Private Sub cmbregno_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cmbtype.SelectedIndexChanged

    End Sub

    Private Sub ComboBox3_GotFocus(sender As Object, e As System.EventArgs) Handles cmbactive.GotFocus

        cmbactive.DroppedDown = True

    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cmbactive.SelectedIndexChanged

    End Sub

    Private Sub daysetup_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' Update and delete stay hidden until a saved row is chosen in ComboBox1.
        Button3.Hide()
        Button2.Hide()


        cmbtype.Select()

        Try
            cmd = New OleDb.OleDbCommand("select * from doctornameentry", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                ' The query uses select *, so the second column in the table's own order supplies
                ' the names offered here.
                cmbaccountname.Items.Add(reader(1))
            End While
            reader.Close()

            cmd = New OleDb.OleDbCommand("select accname from dayssetup", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                ' Choosing one of these saved names is what loads a row and switches the form to
                ' edit mode.
                ComboBox1.Items.Add(reader(0))
            End While
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmbsun_GotFocus(sender As Object, e As System.EventArgs) Handles cmbsun.GotFocus
        cmbsun.DroppedDown = True
    End Sub

    Private Sub cmbsun_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cmbsun.SelectedIndexChanged

    End Sub

    Private Sub cmbmon_GotFocus(sender As Object, e As System.EventArgs) Handles cmbmon.GotFocus
        cmbmon.DroppedDown = True
    End Sub

    Private Sub cmbmon_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cmbmon.SelectedIndexChanged

    End Sub

    Private Sub cmbtue_GotFocus(sender As Object, e As System.EventArgs) Handles cmbtue.GotFocus
        cmbtue.DroppedDown = True
    End Sub

    Private Sub cmbtue_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cmbtue.SelectedIndexChanged

    End Sub

    Private Sub cmbwes_GotFocus(sender As Object, e As System.EventArgs) Handles cmbwes.GotFocus
        cmbwes.DroppedDown = True
    End Sub

    Private Sub cmbwes_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cmbwes.SelectedIndexChanged

    End Sub

    Private Sub cmbthu_GotFocus(sender As Object, e As System.EventArgs) Handles cmbthu.GotFocus
        cmbthu.DroppedDown = True
    End Sub

    Private Sub cmbthu_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cmbthu.SelectedIndexChanged

    End Sub

    Private Sub cmbfri_GotFocus(sender As Object, e As System.EventArgs) Handles cmbfri.GotFocus
        cmbfri.DroppedDown = True
    End Sub

    Private Sub cmbfri_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cmbfri.SelectedIndexChanged

    End Sub

    Private Sub cmbsat_GotFocus(sender As Object, e As System.EventArgs) Handles cmbsat.GotFocus
        cmbsat.DroppedDown = True
    End Sub

    Private Sub cmbsat_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cmbsat.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' OleDb binds ? markers by position and ignores the @ names, so these 18 calls must follow the
    ''' table's column order, because the insert lists no column names. Callers create a new cmd
    ''' first; otherwise these parameters would be appended after the old ones. Every value is
    ''' stored as the control's text.
    ''' </summary>
    Private Sub AddEntryParameters()
        cmd.Parameters.AddWithValue("@acctype", cmbtype.Text)
        cmd.Parameters.AddWithValue("@accname", cmbaccountname.Text)
        cmd.Parameters.AddWithValue("@accnameactive", cmbactive.Text)
        cmd.Parameters.AddWithValue("@daysun", cmbsun.Text)
        cmd.Parameters.AddWithValue("@suntime", txtsuntime.Text)
        cmd.Parameters.AddWithValue("@daymon", cmbmon.Text)
        cmd.Parameters.AddWithValue("@montime", txtmontime.Text)
        cmd.Parameters.AddWithValue("@daytue", cmbtue.Text)
        cmd.Parameters.AddWithValue("@tuetime", txttuetime.Text)
        cmd.Parameters.AddWithValue("@daywes", cmbwes.Text)
        cmd.Parameters.AddWithValue("@westime", txtwestime.Text)
        cmd.Parameters.AddWithValue("@daythu", cmbthu.Text)
        cmd.Parameters.AddWithValue("@thutime", txtthutime.Text)
        cmd.Parameters.AddWithValue("@dayfri", cmbfri.Text)
        cmd.Parameters.AddWithValue("@fritime", txtfri.Text)
        cmd.Parameters.AddWithValue("@daysat", cmbsat.Text)
        cmd.Parameters.AddWithValue("@sattime", txtsattime.Text)
        ' Remarks are taken from txtname.
        cmd.Parameters.AddWithValue("@remarks", txtname.Text)
    End Sub

    Private Sub Button4_Click(sender As Object, e As System.EventArgs) Handles Button4.Click

        ' An empty account name stops the add before any query runs.
        If cmbaccountname.Text = "" Then
            MsgBox("<--- Please Select Account Name ----->")
            cmbaccountname.Select()

            Exit Sub
        End If
        ' this code use for dublicate entry not allow
        cmd = New OleDb.OleDbCommand("select accname from dayssetup where accname=?", cnt)
        cmd.Parameters.AddWithValue("@accname", cmbaccountname.Text)
        ' The where clause already filters on the name, so any row read means the name is taken.
        ' The reader is closed before leaving because the next command runs on the same shared
        ' connection.
        reader = cmd.ExecuteReader
        While reader.Read
            If reader(0) = cmbaccountname.Text Then
                MsgBox(" NO DUBLICATE ENRY ")
                reader.Close()
                Exit Sub
            End If

        End While
        reader.Close()

        ' The message box is the confirmation step; answering No saves nothing.
        If MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

            Try
                cmd = New OleDb.OleDbCommand("insert into dayssetup values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                AddEntryParameters()
                cmd.ExecuteNonQuery()

                ' After a save, the day fields go back to "N" and "00:00", while type and active
                ' keep their values for the next entry.
                cmbaccountname.Text = ""

                cmbsun.Text = "N"
                txtsuntime.Text = "00:00"
                cmbmon.Text = "N"
                txtmontime.Text = "00:00"
                cmbtue.Text = "N"
                txttuetime.Text = "00:00"
                cmbwes.Text = "N"
                txtwestime.Text = "00:00"
                cmbthu.Text = "N"
                txtthutime.Text = "00:00"
                cmbfri.Text = "N"
                txtfri.Text = "00:00"
                cmbsat.Text = "N"
                txtsattime.Text = "00:00"


                ' A single space, not an empty string, becomes the remarks of the next entry if it
                ' is left unchanged.
                txtname.Text = " "

                cmbtype.Select()


            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As System.EventArgs) Handles Button3.Click
        If MsgBox("S U C C E S S - U P D A T E", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                ' An update is a delete followed by a fresh insert. The delete matches the
                ' current name only, so a type changed on screen still replaces the old row.
                cmd = New OleDb.OleDbCommand("delete from dayssetup where accname=?", cnt)
                cmd.Parameters.AddWithValue("@accname", cmbaccountname.Text)
                cmd.ExecuteNonQuery()
                ' The same positional binding as the add button, so both paths write identical
                ' rows.
                cmd = New OleDb.OleDbCommand("insert into dayssetup values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                AddEntryParameters()
                cmd.ExecuteNonQuery()

                ' Taking the name out of cmbaccountname stops it being offered for a new entry
                ' during this session.
                cmbaccountname.Items.Remove(cmbaccountname.Text)
                cmbaccountname.Text = ""
                MsgBox("<--- Update success ---->")
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub



    Private Sub Button2_Click(sender As Object, e As System.EventArgs) Handles Button2.Click
        If MsgBox("S U C C E S S - U P D A T E", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                ' Both the name and the type now on screen must match. If cmbtype differs from the
                ' stored type, no row matches and nothing is deleted, but the success message
                ' still appears.
                cmd = New OleDb.OleDbCommand("delete from dayssetup where accname=? and acctype=?", cnt)
                cmd.Parameters.AddWithValue("@accname", cmbaccountname.Text)
                cmd.Parameters.AddWithValue("@acctype", cmbtype.Text)
                cmd.ExecuteNonQuery()

                ' Only the account name is cleared; the other fields keep the values of the
                ' deleted row.
                cmbaccountname.Text = ""
                MsgBox("<--- Delete success ---->")
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Try
            ' Add is hidden, so saving now goes through update, which replaces the row.
            Button4.Hide()
            Button2.Show()
            Button3.Show()

            ' The fields are reset before the query, so a name with no stored row leaves a blank
            ' form. Times reset here to "00:00 AM", not to the "00:00" used after an add.
            cmbtype.Text = ""
            cmbaccountname.Text = ""
            cmbactive.Text = ""
            cmbsun.Text = "N"
            txtsuntime.Text = "00:00 AM"
            cmbmon.Text = "N"
            txtmontime.Text = "00:00 AM"
            cmbtue.Text = "N"
            txttuetime.Text = "00:00 AM"
            cmbwes.Text = "N"
            txtwestime.Text = "00:00 AM"
            cmbthu.Text = "N"
            txtthutime.Text = "00:00 AM"
            cmbfri.Text = "N"
            txtfri.Text = "00:00 AM"
            cmbsat.Text = "N"
            txtsattime.Text = "00:00 AM"
            txtname.Text = " "

            ' The columns are listed in the same order as the insert, so indexes 0 to 17 below
            ' line up with AddEntryParameters.
            cmd = New OleDb.OleDbCommand("select acctype,accname,accnameactive,daysun,suntime,daymon,montime,daytue,tuetime,daywes,westime,daythu,thutime,dayfri,fritime,daysat,sattime,remarks from dayssetup where accname=?", cnt)
            cmd.Parameters.AddWithValue("@accname", ComboBox1.Text)
            reader = cmd.ExecuteReader
            ' If several rows share the name, the last one read is what stays on screen. A null
            ' column fails to convert to text; the catch then shows the error, and the fields
            ' after it keep their reset values.
            While reader.Read
                cmbtype.Text = reader(0)
                cmbaccountname.Text = reader(1)
                cmbactive.Text = reader(2)
                cmbsun.Text = reader(3)
                txtsuntime.Text = reader(4)
                cmbmon.Text = reader(5)
                txtmontime.Text = reader(6)
                cmbtue.Text = reader(7)
                txttuetime.Text = reader(8)
                cmbwes.Text = reader(9)
                txtwestime.Text = reader(10)
                cmbthu.Text = reader(11)
                txtthutime.Text = reader(12)
                cmbfri.Text = reader(13)
                txtfri.Text = reader(14)
                cmbsat.Text = reader(15)
                txtsattime.Text = reader(16)
                txtname.Text = reader(17)

            End While
            reader.Close()


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As System.EventArgs) Handles Button1.Click
        ' Closing discards anything not yet saved.
        Me.Close()
    End Sub
End Class
