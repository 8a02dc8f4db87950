' Edits print layout settings that are stored in the printsetupcui table, one row per format name.
' On load, the format-name combo box is filled with every stored name and stays disabled until
' RadioButton1 is checked. Picking a name while that button is checked copies the row's columns 1
' to 70 into the text boxes by position. Saving deletes the row for the combo's name and inserts a
' fresh 71-value row, both in one transaction on the shared cnt connection. The shared cmd and
' reader variables are reused. The table's column order must match both the save array and the
' load indexes.
Imports System.Data.Oledb
Partial Public Class accountworkprintsetup
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Closes without writing anything, so any edits not yet saved with Button1 are lost.
    ''' </summary>
    Private Sub btncencelroom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncencelroom.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Saves the current text boxes as the format named in ComboBox1, replacing any stored row with
    ''' that name.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Only an empty string or a single space counts as blank. A name of two spaces passes this
        ' check and is saved as a real format name.
        If (ComboBox1.Text = "" Or ComboBox1.Text = " ") Then
            MsgBox("< Please Select Format Name Or Created >")
            ComboBox1.Select()
        Else
            ' Answering No leaves the database untouched.
            If (MsgBox("DO YOU WANT TO SAVE : " & ComboBox1.Text & " ", MsgBoxStyle.YesNo + MsgBoxStyle.Information)) = MsgBoxResult.Yes Then
                ' Starts as Nothing so the Catch block can tell whether a transaction was ever
                ' opened and needs rolling back.
                Dim tr As OleDbTransaction = Nothing
                Try
                    ' Needs cnt to be open. If this call throws, tr stays Nothing and the Catch
                    ' only shows the message.
                    tr = cnt.BeginTransaction()
                    ' Deleting first makes a save overwrite rather than duplicate a name. For a
                    ' new name it removes nothing. OLE DB binds by position, so the parameter name
                    ' is not used for matching.
                    cmd = New OleDbCommand("delete * from printsetupcui where formatname=?", cnt, tr)
                    cmd.Parameters.AddWithValue("@formatname", ComboBox1.Text)
                    cmd.ExecuteNonQuery()
                    ' Order here is the column order. Index 0 is the format name, then fourteen
                    ' runs of five controls. The loader reads the same positions 1 to 70, so
                    ' inserting or moving a control here needs the same change there and in the
                    ' table.
                    Dim fieldValues() As String = {ComboBox1.Text, txtprintheading.Text, txtprintheadfont.Text, txtprintheadmargine.Text, txtprintheadupdown.Text, txtprintheadonoff.Text, txtcompanyname.Text, tortanix.Text, txtcompanyleftright.Text, txtcompanyupdown.Text, txtcompanyonoff.Text, txtcompanyadd1.Text, txtcompanyadd1font.Text, txtcompanyadd1leftright.Text, txtcompanyadd1updown.Text, txtcompanyadd1onoff.Text, txtcompanyadd2.Text, txtcompanyadd2fornt.Text, txtcompanyadd2leftright.Text, txtcompanyadd2updown.Text, txtcompanyadd2onoff.Text, txtcompanyemail.Text, txtcompanyemailfont.Text, txtcompanyemailleftright.Text, txtcompanyemailupdown.Text, txtcompanyemailonoff.Text, txtcompanywebsite.Text, txtcompanywebsitefont.Text, txtcompanywebsiteleftright.Text, txtcompanywebsiteupdown.Text, txtcompanywebsiteonoff.Text, txtcompanymobno.Text, txtcompanymobfont.Text, txtcompanymobleftright.Text, txtcompanymobupdown.Text, txtcompanymoboonoff.Text, txtcompanydlno.Text, txtcompanydlnofont.Text, txtcompanydlnoleftright.Text, txtcompanydlnoupdown.Text, txtcompanydlnoonoff.Text, txtcompanygstno.Text, txtcompanygstfont.Text, txtcompanygstleftright.Text, txtcompanygstnoupdown.Text, txtcompanygstonoff.Text, txtcompanyfoodlno.Text, txtcompanyfoodfont.Text, txtcompanyfoodleftright.Text, txtcompanyfoodupdown.Text, txtcompanyfoodnoff.Text, txtline1.Text, txtline1font.Text, txtline1leftright.Text, txtline1updown.Text, txtline1onoff.Text, txtline2.Text, txtline2font.Text, txtline2leftright.Text, txtline2updown.Text, txtline2onoff.Text, txtline3.Text, txtline3font.Text, txtline3leftright.Text, txtline3updown.Text, txtline3onoff.Text, RichTextBox1itemheadname.Text, txtitemheaderfontsize.Text, txtitemheadleftright.Text, txtitemheadupdown.Text, txtitemheadonoff.Text}
                    ' Builds one "?" per value, 71 in all, joined by commas. With no column list,
                    ' the insert only works while the table has exactly that many columns in this
                    ' order.
                    cmd = New OleDbCommand("insert into printsetupcui values(" & String.Join(",", Enumerable.Repeat("?", fieldValues.Length)) & ")", cnt, tr)
                    ' Parameters are appended in array order because the placeholders are
                    ' positional. Every value goes in as text, and conversion to each column's
                    ' type is left to the provider.
                    For Each fieldValue As String In fieldValues
                        cmd.Parameters.AddWithValue("?", fieldValue)
                    Next
                    cmd.ExecuteNonQuery()
                    ' Commits only after both the delete and the insert succeed. Clearing tr
                    ' afterwards means an exception from the message box cannot trigger a rollback
                    ' of an already committed transaction.
                    tr.Commit()
                    tr = Nothing
                    MsgBox("<----------------- SUCCESS PRINT CUI SETTING   ------------->")
                Catch x As Exception
                    ' Undoes the delete when the insert fails, so the previous row for this name
                    ' survives.
                    If tr IsNot Nothing Then tr.Rollback()
                    MsgBox(x.Message)
                End Try
            End If
        End If

    End Sub

    ''' <summary>
    ''' Prepares the form: fills the company field and lists the stored format names.
    ''' </summary>
    Private Sub accountworkprintsetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The company name comes from the accountwork form's label. Loading a stored format later
        ' overwrites it with column 6 of that row.
        txtcompanyname.Text = accountwork.Labelcompany.Text
        ' Kept disabled so a format can be picked only after RadioButton1 is checked.
        ComboBox1.Enabled = False
        Try
            ' Has no ORDER BY, so names appear in whatever order the provider returns them. A name
            ' stored twice is listed twice.
            cmd = New OleDbCommand("select formatname from printsetupcui", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                ComboBox1.Items.Add(reader(0))
            Loop
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the fields from the chosen format, but only while RadioButton1 is checked. Otherwise,
    ''' changing the selection loads nothing.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If RadioButton1.Checked = True Then
            Try
                ' Selects every column, and the fields below are read by ordinal. Column 0 is the
                ' format name itself and is skipped.
                cmd = New OleDbCommand("select * from printsetupcui where formatname=?", cnt)
                cmd.Parameters.AddWithValue("@formatname", ComboBox1.Text)
                reader = cmd.ExecuteReader
                ' With no matching row, the text boxes keep whatever they held. If the name
                ' matches several rows, the last one read wins.
                Do While reader.Read
                    ' Each column is converted to a string as it is assigned. A Null column
                    ' throws, which jumps to the Catch and leaves the fields read so far already
                    ' updated.
                    txtprintheading.Text = reader(1)
                    txtprintheadfont.Text = reader(2)
                    txtprintheadmargine.Text = reader(3)
                    txtprintheadupdown.Text = reader(4)
                    txtprintheadonoff.Text = reader(5)

                    ' Replaces the label-derived company name set during load.
                    txtcompanyname.Text = reader(6)
                    tortanix.Text = reader(7)
                    txtcompanyleftright.Text = reader(8)
                    txtcompanyupdown.Text = reader(9)
                    txtcompanyonoff.Text = reader(10)

                    txtcompanyadd1.Text = reader(11)
                    txtcompanyadd1font.Text = reader(12)
                    txtcompanyadd1leftright.Text = reader(13)
                    txtcompanyadd1updown.Text = reader(14)
                    txtcompanyadd1onoff.Text = reader(15)

                    txtcompanyadd2.Text = reader(16)
                    txtcompanyadd2fornt.Text = reader(17)
                    txtcompanyadd2leftright.Text = reader(18)
                    txtcompanyadd2updown.Text = reader(19)
                    txtcompanyadd2onoff.Text = reader(20)

                    txtcompanyemail.Text = reader(21)
                    txtcompanyemailfont.Text = reader(22)
                    txtcompanyemailleftright.Text = reader(23)
                    txtcompanyemailupdown.Text = reader(24)
                    txtcompanyemailonoff.Text = reader(25)

                    txtcompanywebsite.Text = reader(26)
                    txtcompanywebsitefont.Text = reader(27)
                    txtcompanywebsiteleftright.Text = reader(28)
                    txtcompanywebsiteupdown.Text = reader(29)
                    txtcompanywebsiteonoff.Text = reader(30)

                    txtcompanymobno.Text = reader(31)
                    txtcompanymobfont.Text = reader(32)
                    txtcompanymobleftright.Text = reader(33)
                    txtcompanymobupdown.Text = reader(34)
                    txtcompanymoboonoff.Text = reader(35)

                    txtcompanydlno.Text = reader(36)
                    txtcompanydlnofont.Text = reader(37)
                    txtcompanydlnoleftright.Text = reader(38)
                    txtcompanydlnoupdown.Text = reader(39)
                    txtcompanydlnoonoff.Text = reader(40)

                    txtcompanygstno.Text = reader(41)
                    txtcompanygstfont.Text = reader(42)
                    txtcompanygstleftright.Text = reader(43)
                    txtcompanygstnoupdown.Text = reader(44)
                    txtcompanygstonoff.Text = reader(45)

                    txtcompanyfoodlno.Text = reader(46)
                    txtcompanyfoodfont.Text = reader(47)
                    txtcompanyfoodleftright.Text = reader(48)
                    txtcompanyfoodupdown.Text = reader(49)
                    txtcompanyfoodnoff.Text = reader(50)

                    txtline1.Text = reader(51)
                    txtline1font.Text = reader(52)
                    txtline1leftright.Text = reader(53)
                    txtline1updown.Text = reader(54)
                    txtline1onoff.Text = reader(55)

                    txtline2.Text = reader(56)
                    txtline2font.Text = reader(57)
                    txtline2leftright.Text = reader(58)
                    txtline2updown.Text = reader(59)
                    txtline2onoff.Text = reader(60)
                    txtline3.Text = reader(61)
                    txtline3font.Text = reader(62)
                    txtline3leftright.Text = reader(63)
                    txtline3updown.Text = reader(64)
                    txtline3onoff.Text = reader(65)

                    ' Columns 66 to 70 are the last ones read, matching the final five entries of
                    ' the save array.
                    RichTextBox1itemheadname.Text = reader(66)
                    txtitemheaderfontsize.Text = reader(67)
                    txtitemheadleftright.Text = reader(68)
                    txtitemheadupdown.Text = reader(69)
                    txtitemheadonoff.Text = reader(70)
                Loop
                ' Closing here frees cnt for the next command, since the shared reader would
                ' otherwise stay open on it.
                reader.Close()
            Catch ex As Exception
                ' Also closes the reader on failure so the connection can run later commands.
                If reader IsNot Nothing Then reader.Close()
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Ties ComboBox1 to RadioButton1: checked enables it and moves focus to it, unchecked disables
    ''' it.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked = True Then
            ComboBox1.Enabled = True
            ComboBox1.Select()

        Else
            ' Disabling does not clear the loaded values, and Button1 still saves whatever text
            ' the combo shows.
            ComboBox1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Empty handler. This one and every TextBox and Label handler after it run no code when their
    ''' event fires.
    ''' </summary>
    Private Sub Label24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label24.Click
    End Sub

    Private Sub TextBox41_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox41.TextChanged

    End Sub

    Private Sub TextBox40_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox40.TextChanged

    End Sub

    Private Sub TextBox39_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox39.TextChanged

    End Sub

    Private Sub TextBox38_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox38.TextChanged

    End Sub

    Private Sub TextBox37_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox37.TextChanged

    End Sub

    Private Sub TextBox36_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox36.TextChanged

    End Sub

    Private Sub TextBox35_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox35.TextChanged

    End Sub

    Private Sub TextBox34_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox34.TextChanged

    End Sub

    Private Sub TextBox33_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox33.TextChanged

    End Sub

    Private Sub Label23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label23.Click

    End Sub

    Private Sub TextBox32_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox32.TextChanged

    End Sub

    Private Sub TextBox31_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox31.TextChanged

    End Sub

    Private Sub TextBox30_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox30.TextChanged

    End Sub

    Private Sub TextBox29_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox29.TextChanged

    End Sub

    Private Sub TextBox28_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox28.TextChanged

    End Sub

    Private Sub TextBox27_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox27.TextChanged

    End Sub

    Private Sub TextBox26_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox26.TextChanged

    End Sub

    Private Sub TextBox25_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox25.TextChanged

    End Sub

    Private Sub TextBox24_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox24.TextChanged

    End Sub

    Private Sub Label22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label22.Click

    End Sub

    Private Sub TextBox23_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox23.TextChanged

    End Sub

    Private Sub TextBox22_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox22.TextChanged

    End Sub

    Private Sub TextBox21_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox21.TextChanged

    End Sub

    Private Sub TextBox20_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox20.TextChanged

    End Sub

    Private Sub TextBox19_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox19.TextChanged

    End Sub

    Private Sub TextBox18_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox18.TextChanged

    End Sub

    Private Sub TextBox17_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox17.TextChanged

    End Sub

    Private Sub TextBox16_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox16.TextChanged

    End Sub

    Private Sub TextBox15_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox15.TextChanged

    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged

    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged

    End Sub

    ''' <summary>
    ''' Last of the empty handlers. Deleting any of them changes no behaviour of the form.
    ''' </summary>
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

    End Sub
End Class
