' Fills up to 22 numbered result slots on the test report form from the testnameerp table, and
' copies combo box picks into the result boxes. Each datashowNmalechild method queries the shared
' connection cnt for the test group named in lbltestname and row position N. It writes that row
' into slot N's parameter label, normal-range label and result box, then shows the slot's group
' box. Every method reuses the form-level cmd and reader fields, so each closes its reader before
' another query runs. The haemoglobin-percent box follows slot 1's label, so datashow1malechild
' must run before the others for that toggle to match the current test group.
Imports System.IO.Ports
Imports System.Net.Mail
Imports System.Reflection.Assembly
Imports Microsoft.Office.Interop
Imports System.Data.OleDb

Partial Public Class testreportform
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the pick into the result box one number higher, so ComboBox8 feeds cmbrst9. There is
    ''' no Handles clause, so this runs only if it is attached to the combo's event with AddHandler.
    ''' </summary>
    Private Sub ComboBox8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        cmbrst9.Text = ComboBox8.Text
    End Sub

    ''' <summary>
    ''' Same shift by one: ComboBox9 drives cmbrst10, overwriting any result that
    ''' datashow10malechild loaded there.
    ''' </summary>
    Private Sub ComboBox9_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        cmbrst10.Text = ComboBox9.Text
    End Sub

    Private Sub ComboBox10_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        cmbrst11.Text = ComboBox10.Text
    End Sub

    Private Sub ComboBox11_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        cmbrst12.Text = ComboBox11.Text
    End Sub

    Private Sub ComboBox12_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        cmbrst13.Text = ComboBox12.Text
    End Sub

    Private Sub ComboBox13_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        cmbrst14.Text = ComboBox13.Text
    End Sub

    ''' <summary>
    ''' ComboBox14 feeds cmbrst15. The rule is combo N writes result box N+1.
    ''' </summary>
    Private Sub ComboBox14_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        cmbrst15.Text = ComboBox14.Text
    End Sub

    Private Sub ComboBox15_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        cmbrst16.Text = ComboBox15.Text
    End Sub

    Private Sub ComboBox16_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        cmbrst17.Text = ComboBox16.Text
    End Sub

    Private Sub ComboBox17_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        cmbrst18.Text = ComboBox17.Text
    End Sub

    Private Sub ComboBox18_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        cmbrst19.Text = ComboBox18.Text
    End Sub

    Private Sub ComboBox19_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        cmbrst20.Text = ComboBox19.Text
    End Sub

    ''' <summary>
    ''' Last shifted pair: ComboBox20 feeds cmbrst21. Here cmbrst22 gets no combo copy and is set
    ''' only by datashow22malechild.
    ''' </summary>
    Private Sub ComboBox20_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        cmbrst21.Text = ComboBox20.Text
    End Sub

    ''' <summary>
    ''' Loads slot 1 for the test group shown in lbltestname. Column ordinals follow the table's
    ''' column order under select *: column 3 is the parameter name, 12 the normal range and 5 the
    ''' result. Adding or reordering table columns shifts these values into the wrong boxes.
    ''' </summary>
    Sub datashow1malechild()
        ' The row position is joined in as a literal, so the text sent is "... ascno=1  order by
        ' ascno asc". The equality filter means every returned row has the same ascno.
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 1 & "  order by ascno asc", cnt)
        ' OleDb binds parameters by position, not by name. This value fills the single ?
        ' placeholder, keeping the test-group text out of the SQL string itself.
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        ' ExecuteReader needs cnt to be open already. Nothing here opens it.
        reader = cmd.ExecuteReader

        ' If several rows share this group and position, the last one read wins. If none match,
        ' the slot keeps its earlier text and GroupBox1 stays in whatever visibility it had.
        While reader.Read
            ' Assigning a DBNull field to Text raises InvalidCastException under VB's string
            ' conversion. This means columns 3, 12 and 5 must hold values for every row read.
            lblp1.Text = reader.Item(3)
            lblnormal1.Text = reader.Item(12)
            cmbrst1.Text = reader.Item(5)
            GroupBox1.Show()
            ' Only in this method does the check see the label it just filled. The comparison is
            ' exact and case-sensitive under the default Option Compare Binary, so "Haemoglobin"
            ' would hide txthbper.
            If (lblp1.Text = "HAEMOGLOBIN") Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If
        End While
        ' Closing here frees the shared reader so the next datashow call can reuse cmd and reader
        ' on the same connection.
        reader.Close()
    End Sub
    ''' <summary>
    ''' Slot 2 version of the same load: position 2 goes into lblp2, lblnormal2, cmbrst2 and
    ''' GroupBox2.
    ''' </summary>
    Sub datashow2malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 2 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader

        While reader.Read
            lblp2.Text = reader.Item(3)
            lblnormal2.Text = reader.Item(12)
            cmbrst2.Text = reader.Item(5)
            GroupBox2.Show()
            ' This tests lblp1, not lblp2. For example, if slot 1 holds HAEMOGLOBIN and row 2 is
            ' another parameter, txthbper is still shown. If datashow1malechild has not run, the
            ' toggle follows whatever lblp1 held before.
            If (lblp1.Text = "HAEMOGLOBIN") Then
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
    ''' Slot 3 load. Like every slot after the first, the haemoglobin toggle below repeats slot 1's
    ''' decision.
    ''' </summary>
    Sub datashow3malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 3 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader

        While reader.Read
            lblp3.Text = reader.Item(3)
            lblnormal3.Text = reader.Item(12)
            cmbrst3.Text = reader.Item(5)
            GroupBox3.Show()
            If (lblp1.Text = "HAEMOGLOBIN") Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If
        End While
        reader.Close()
    End Sub
    Sub datashow4malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 4 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader

        While reader.Read
            lblp4.Text = reader.Item(3)
            lblnormal4.Text = reader.Item(12)
            cmbrst4.Text = reader.Item(5)
            GroupBox4.Show()
            If (lblp1.Text = "HAEMOGLOBIN") Then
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
    ''' Slot 5 load. Calling it for a group with fewer than five positions returns no rows, so slot
    ''' 5 keeps its old values.
    ''' </summary>
    Sub datashow5malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 5 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader

        While reader.Read
            lblp5.Text = reader.Item(3)
            lblnormal5.Text = reader.Item(12)
            cmbrst5.Text = reader.Item(5)
            GroupBox5.Show()
            If (lblp1.Text = "HAEMOGLOBIN") Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If
        End While
        reader.Close()
    End Sub
    Sub datashow6malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 6 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader

        While reader.Read
            lblp6.Text = reader.Item(3)
            lblnormal6.Text = reader.Item(12)
            cmbrst6.Text = reader.Item(5)
            GroupBox6.Show()
            If (lblp1.Text = "HAEMOGLOBIN") Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If
        End While
        reader.Close()
    End Sub
    Sub datashow7malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 7 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader

        While reader.Read
            lblp7.Text = reader.Item(3)
            lblnormal7.Text = reader.Item(12)
            cmbrst7.Text = reader.Item(5)
            GroupBox7.Show()
            If (lblp1.Text = "HAEMOGLOBIN") Then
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
    ''' Slot 8 load. This is the last slot whose result box has no combo copying into it in this
    ''' class part.
    ''' </summary>
    Sub datashow8malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 8 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader

        While reader.Read
            lblp8.Text = reader.Item(3)
            lblnormal8.Text = reader.Item(12)
            cmbrst8.Text = reader.Item(5)
            GroupBox8.Show()
            If (lblp1.Text = "HAEMOGLOBIN") Then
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
    ''' Slot 9 load. Its group box is named GroupBox99, unlike the plain numbering used by slots 1
    ''' to 8.
    ''' </summary>
    Sub datashow9malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 9 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader

        While reader.Read
            lblp9.Text = reader.Item(3)
            lblnormal9.Text = reader.Item(12)
            ' cmbrst9 is also written by the ComboBox8 handler, so whichever runs last sets the
            ' shown result.
            cmbrst9.Text = reader.Item(5)
            GroupBox99.Show()
            If (lblp1.Text = "HAEMOGLOBIN") Then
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
    ''' Slot 10 load. It shows GroupBox1010, and slots 11 and 13 to 16 use the same doubled-digit
    ''' pattern.
    ''' </summary>
    Sub datashow10malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 10 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader

        While reader.Read
            lblp10.Text = reader.Item(3)
            lblnormal10.Text = reader.Item(12)
            ' Also overwritten whenever ComboBox9's selection changes.
            cmbrst10.Text = reader.Item(5)
            GroupBox1010.Show()
            If (lblp1.Text = "HAEMOGLOBIN") Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If
        End While
        reader.Close()
    End Sub
    Sub datashow11malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 11 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader

        While reader.Read
            lblp11.Text = reader.Item(3)
            lblnormal11.Text = reader.Item(12)
            cmbrst11.Text = reader.Item(5)
            GroupBox1111.Show()
            If (lblp1.Text = "HAEMOGLOBIN") Then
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
    ''' Slot 12 load. Unlike its neighbours, it uses the plain name GroupBox12.
    ''' </summary>
    Sub datashow12malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 12 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader

        While reader.Read
            lblp12.Text = reader.Item(3)
            lblnormal12.Text = reader.Item(12)
            cmbrst12.Text = reader.Item(5)
            GroupBox12.Show()
            If (lblp1.Text = "HAEMOGLOBIN") Then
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
    ''' Slot 13 load, revealing GroupBox1313.
    ''' </summary>
    Sub datashow13malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 13 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader

        While reader.Read
            lblp13.Text = reader.Item(3)
            lblnormal13.Text = reader.Item(12)
            cmbrst13.Text = reader.Item(5)
            GroupBox1313.Show()
            If (lblp1.Text = "HAEMOGLOBIN") Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If
        End While
        reader.Close()
    End Sub
    Sub datashow14malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 14 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader

        While reader.Read
            lblp14.Text = reader.Item(3)
            lblnormal14.Text = reader.Item(12)
            cmbrst14.Text = reader.Item(5)
            GroupBox1414.Show()
            If (lblp1.Text = "HAEMOGLOBIN") Then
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
    ''' Slot 15 load. ComboBox14's handler later writes cmbrst15 too.
    ''' </summary>
    Sub datashow15malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 15 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader

        While reader.Read
            lblp15.Text = reader.Item(3)
            lblnormal15.Text = reader.Item(12)
            cmbrst15.Text = reader.Item(5)
            GroupBox1515.Show()
            If (lblp1.Text = "HAEMOGLOBIN") Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If
        End While
        reader.Close()
    End Sub
    Sub datashow16malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 16 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader

        While reader.Read
            lblp16.Text = reader.Item(3)
            lblnormal16.Text = reader.Item(12)
            cmbrst16.Text = reader.Item(5)
            GroupBox1616.Show()
            If (lblp1.Text = "HAEMOGLOBIN") Then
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
    ''' Slot 17 load. From here to slot 22 the group boxes go back to plain names.
    ''' </summary>
    Sub datashow17malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 17 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader

        While reader.Read
            lblp17.Text = reader.Item(3)
            lblnormal17.Text = reader.Item(12)
            cmbrst17.Text = reader.Item(5)
            GroupBox17.Show()
            If (lblp1.Text = "HAEMOGLOBIN") Then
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
    ''' Slot 18 load. Its result box is shared with ComboBox17's handler.
    ''' </summary>
    Sub datashow18malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 18 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader

        While reader.Read
            lblp18.Text = reader.Item(3)
            lblnormal18.Text = reader.Item(12)
            cmbrst18.Text = reader.Item(5)
            GroupBox18.Show()
            If (lblp1.Text = "HAEMOGLOBIN") Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If
        End While
        reader.Close()
    End Sub
    Sub datashow19malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 19 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader

        While reader.Read
            lblp19.Text = reader.Item(3)
            lblnormal19.Text = reader.Item(12)
            cmbrst19.Text = reader.Item(5)
            GroupBox19.Show()
            If (lblp1.Text = "HAEMOGLOBIN") Then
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
    ''' Slot 20 load. A DBNull in column 3, 12 or 5 of this row stops the method before the reader
    ''' is closed.
    ''' </summary>
    Sub datashow20malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 20 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader

        While reader.Read
            lblp20.Text = reader.Item(3)
            lblnormal20.Text = reader.Item(12)
            cmbrst20.Text = reader.Item(5)
            GroupBox20.Show()
            If (lblp1.Text = "HAEMOGLOBIN") Then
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
    ''' Slot 21 load. Its result box is the last one fed by a combo handler (ComboBox20).
    ''' </summary>
    Sub datashow21malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 21 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader

        While reader.Read
            lblp21.Text = reader.Item(3)
            lblnormal21.Text = reader.Item(12)
            cmbrst21.Text = reader.Item(5)
            GroupBox21.Show()
            If (lblp1.Text = "HAEMOGLOBIN") Then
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
    ''' Slot 22 load, the highest position this form shows. Rows with ascno above 22 are never read.
    ''' </summary>
    Sub datashow22malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 22 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader

        While reader.Read
            lblp22.Text = reader.Item(3)
            lblnormal22.Text = reader.Item(12)
            ' Only this method writes cmbrst22 in this class part.
            cmbrst22.Text = reader.Item(5)
            GroupBox22.Show()
            If (lblp1.Text = "HAEMOGLOBIN") Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If
        End While
        ' Closing the shared reader here leaves cmd and reader ready for whichever query runs next
        ' on cnt.
        reader.Close()
    End Sub

End Class
