' Fills the numbered result slots 18 to 41 of the test report form, one Sub per slot, from the
' testnameerp table. Each Sub builds an OleDb command on the form's shared cnt connection that
' selects rows whose testgroupname equals lbltestname.Text and whose ascno equals the Sub's own
' number. It then copies column 3 into lblpN, column 15 into lblnormalN and column 5 into cmbrstN,
' and shows GroupBoxN. All of them reuse the form's cmd and reader fields, so they run one after
' another, and each closes its reader before returning. They also show or hide txthbper and Label5
' depending on lblp1.
Imports System.Data.OleDb

Partial Public Class testreportform
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads slot 18 for the group named in lbltestname.Text, so that label must hold the group
    ''' before the call; no other input selects the rows.
    ''' </summary>
    Sub datashow18femalechaild()
        ' The slot number is joined into the SQL text rather than bound: 18 & "  order by ..."
        ' yields "...ascno=18  order by ascno asc". Only the group name goes through the ?
        ' placeholder. Every matching row has ascno 18, so the sort leaves their relative order to
        ' the provider.
        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 18 & "  order by ascno asc", cnt)
        ' OleDb binds parameters by position, not by name, so this value fills the single ? in the
        ' query. The "@testgroupname" name is never matched against the SQL text.
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        ' ExecuteReader needs cnt to be open already. The reader is kept in the shared field,
        ' which is why it is closed at the end before another datashow Sub reassigns it.
        reader = cmd.ExecuteReader
        ' With no matching row the body never runs, so GroupBox18 and its label, normal text and
        ' combo box keep whatever state they had. With several rows, each row overwrites the one
        ' before, and the last row read is what stays shown.
        While reader.Read

            ' reader.Item returns Object, and assigning it to Text converts it to String. A DBNull
            ' in column 3, 15 or 5 makes that conversion throw, and the exception leaves the Sub
            ' before reader.Close is reached.
            lblp18.Text = reader.Item(3)
            lblnormal18.Text = reader.Item(15)
            cmbrst18.Text = reader.Item(5)
            GroupBox18.Show()
            ' The test reads lblp1, the slot-1 label, not lblp18. Its outcome therefore depends on
            ' slot 1 having been filled before this call, and every Sub here sets txthbper and
            ' Label5 the same way for a given lblp1. Under the default Option Compare Binary the
            ' match is case-sensitive.
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                ' Hide runs for every row read while lblp1 differs. A later Sub can therefore hide
                ' what an earlier one showed if lblp1 changed between the calls.
                txthbper.Hide()
                Label5.Hide()
            End If

        End While
        ' Close runs on the normal path whether or not any row matched, because an empty result
        ' simply ends the loop.
        reader.Close()
    End Sub
    ''' <summary>
    ''' Same steps as slot 18, but for ascno 19 and the controls lblp19, lblnormal19, cmbrst19 and
    ''' GroupBox19. Only the literal 19 and the control names differ.
    ''' </summary>
    Sub datashow19femalechaild()
        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 19 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read

            lblp19.Text = reader.Item(3)
            lblnormal19.Text = reader.Item(15)
            cmbrst19.Text = reader.Item(5)
            GroupBox19.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If

        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Slot 20. No code is shared between these Subs, so a change to how one slot is filled must be
    ''' repeated in each of them.
    ''' </summary>
    Sub datashow20femalechaild()
        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 20 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read

            lblp20.Text = reader.Item(3)
            lblnormal20.Text = reader.Item(15)
            cmbrst20.Text = reader.Item(5)
            GroupBox20.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If

        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Slot 21. If the table holds no row with ascno 21 for this group, GroupBox21 keeps the
    ''' visibility it had before the call.
    ''' </summary>
    Sub datashow21femalechaild()
        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 21 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read

            lblp21.Text = reader.Item(3)
            lblnormal21.Text = reader.Item(15)
            cmbrst21.Text = reader.Item(5)
            GroupBox21.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If

        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Slot 22. Columns are read by ordinal (3, 5 and 15), so reordering the columns of testnameerp
    ''' shifts what lands in each control here and in every sibling Sub.
    ''' </summary>
    Sub datashow22femalechaild()
        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 22 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read

            lblp22.Text = reader.Item(3)
            lblnormal22.Text = reader.Item(15)
            cmbrst22.Text = reader.Item(5)
            GroupBox22.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If

        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Slot 23. The concatenated 23 becomes "ascno=23" in the SQL, and the group name stays the
    ''' only bound parameter.
    ''' </summary>
    Sub datashow23femalechaild()
        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 23 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read

            lblp23.Text = reader.Item(3)
            lblnormal23.Text = reader.Item(15)
            cmbrst23.Text = reader.Item(5)
            GroupBox23.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If

        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Slot 24. It builds a new cmd, replacing the command object left in the field by whichever
    ''' datashow Sub ran before.
    ''' </summary>
    Sub datashow24femalechaild()
        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 24 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read

            lblp24.Text = reader.Item(3)
            lblnormal24.Text = reader.Item(15)
            cmbrst24.Text = reader.Item(5)
            GroupBox24.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If

        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Slot 25. It uses the same column-to-control mapping as every slot: column 3 to lblp25,
    ''' column 15 to lblnormal25, column 5 to cmbrst25.
    ''' </summary>
    Sub datashow25femalechaild()
        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 25 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read

            lblp25.Text = reader.Item(3)
            lblnormal25.Text = reader.Item(15)
            cmbrst25.Text = reader.Item(5)
            GroupBox25.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If

        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Slot 26. Each slot runs its own query, so filling all of slots 18 to 41 issues 24 separate
    ''' commands on cnt.
    ''' </summary>
    Sub datashow26femalechaild()
        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 26 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read

            lblp26.Text = reader.Item(3)
            lblnormal26.Text = reader.Item(15)
            cmbrst26.Text = reader.Item(5)
            GroupBox26.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If

        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Slot 27. The HAEMOGLOBIN branch still keys on lblp1, so this slot's own row never decides
    ''' txthbper; it only triggers the check by being read.
    ''' </summary>
    Sub datashow27femalechaild()
        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 27 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read

            lblp27.Text = reader.Item(3)
            lblnormal27.Text = reader.Item(15)
            cmbrst27.Text = reader.Item(5)
            GroupBox27.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If

        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Slot 28. The reader is opened and closed within this Sub, so the next datashow call starts
    ''' with the field free to reassign.
    ''' </summary>
    Sub datashow28femalechaild()
        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 28 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read

            lblp28.Text = reader.Item(3)
            lblnormal28.Text = reader.Item(15)
            cmbrst28.Text = reader.Item(5)
            GroupBox28.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If

        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Slot 29. If group and ascno 29 match more than one row, the rows are read in turn and the
    ''' last one decides what lblp29 and lblnormal29 show.
    ''' </summary>
    Sub datashow29femalechaild()
        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 29 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read

            lblp29.Text = reader.Item(3)
            lblnormal29.Text = reader.Item(15)
            cmbrst29.Text = reader.Item(5)
            GroupBox29.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If

        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Slot 30. cmbrst30 receives column 5 through its Text property; its item list is left as it
    ''' is.
    ''' </summary>
    Sub datashow30femalechaild()
        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 30 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read

            lblp30.Text = reader.Item(3)
            lblnormal30.Text = reader.Item(15)
            cmbrst30.Text = reader.Item(5)
            GroupBox30.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If

        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Slot 31. The group comes only from lbltestname.Text, so calling this before that label is
    ''' set fills the slot from whichever group the label names at that moment.
    ''' </summary>
    Sub datashow31femalechaild()
        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 31 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read

            lblp31.Text = reader.Item(3)
            lblnormal31.Text = reader.Item(15)
            cmbrst31.Text = reader.Item(5)
            GroupBox31.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If

        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Slot 32, with the literal 32 joined into the query in the same way as ascno=18 in slot 18.
    ''' </summary>
    Sub datashow32femalechaild()
        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 32 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read

            lblp32.Text = reader.Item(3)
            lblnormal32.Text = reader.Item(15)
            cmbrst32.Text = reader.Item(5)
            GroupBox32.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If

        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Slot 33. As in slot 18, a DBNull in any of the three read columns throws on assignment
    ''' before Close.
    ''' </summary>
    Sub datashow33femalechaild()
        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 33 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read

            lblp33.Text = reader.Item(3)
            lblnormal33.Text = reader.Item(15)
            cmbrst33.Text = reader.Item(5)
            GroupBox33.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If

        End While
        reader.Close()
    End Sub


    ''' <summary>
    ''' Slot 34 repeats the slot-18 steps with the literal 34 and the slot-34 controls.
    ''' </summary>
    Sub datashow34femalechaild()
        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 34 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read

            lblp34.Text = reader.Item(3)
            lblnormal34.Text = reader.Item(15)
            cmbrst34.Text = reader.Item(5)
            GroupBox34.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If

        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Slot 35. GroupBox35 is shown only when at least one row for ascno 35 is read.
    ''' </summary>
    Sub datashow35femalechaild()
        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 35 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read

            lblp35.Text = reader.Item(3)
            lblnormal35.Text = reader.Item(15)
            cmbrst35.Text = reader.Item(5)
            GroupBox35.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If

        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Slot 36. Show is called once per row read, so extra rows change nothing about GroupBox36's
    ''' visibility.
    ''' </summary>
    Sub datashow36femalechaild()
        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 36 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read

            lblp36.Text = reader.Item(3)
            lblnormal36.Text = reader.Item(15)
            cmbrst36.Text = reader.Item(5)
            GroupBox36.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If

        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Slot 37 follows the same order as the others: query, bind the group name, read, then close.
    ''' </summary>
    Sub datashow37femalechaild()
        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 37 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read

            lblp37.Text = reader.Item(3)
            lblnormal37.Text = reader.Item(15)
            cmbrst37.Text = reader.Item(5)
            GroupBox37.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If

        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Slot 38. The Else branch hides txthbper and Label5 whenever a row is read and lblp1 is not
    ''' exactly "HAEMOGLOBIN".
    ''' </summary>
    Sub datashow38femalechaild()
        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 38 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read

            lblp38.Text = reader.Item(3)
            lblnormal38.Text = reader.Item(15)
            cmbrst38.Text = reader.Item(5)
            GroupBox38.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If

        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Slot 39. The blank line before the If does not change the flow; the visibility check still
    ''' runs once per row, after GroupBox39 is shown.
    ''' </summary>
    Sub datashow39femalechaild()
        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 39 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read

            lblp39.Text = reader.Item(3)
            lblnormal39.Text = reader.Item(15)
            cmbrst39.Text = reader.Item(5)
            GroupBox39.Show()

            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If

        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Slot 40, with ascno 40 and the slot-40 controls; the query shape matches every other Sub
    ''' here.
    ''' </summary>
    Sub datashow40femalechaild()
        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 40 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read

            lblp40.Text = reader.Item(3)
            lblnormal40.Text = reader.Item(15)
            cmbrst40.Text = reader.Item(5)
            GroupBox40.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If

        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Slot 41 is the highest slot here. The range 18 to 41 is fixed by these Subs, so a slot 42
    ''' would need its own Sub and a matching set of controls.
    ''' </summary>
    Sub datashow41femalechaild()
        cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 41 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read

            lblp41.Text = reader.Item(3)
            lblnormal41.Text = reader.Item(15)
            cmbrst41.Text = reader.Item(5)
            GroupBox41.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If

        End While
        reader.Close()
    End Sub

End Class
