' Fills the rows of a lab-result entry form from the database and mirrors combo-box picks into
' result fields. Each numbered loader queries testnameerp for the test group named in
' lbltestname.Text at one fixed ascno position, copies three columns into that row's numbered
' label, normal-range label and result combo box, and then shows the row's group box. The loaders
' share the form fields cmd, reader and cnt, so cnt must already be open, and each loader closes
' its reader before the next one opens another on the same connection. Every loader decides
' whether the extra haemoglobin field is visible from lblp1, so datashow1malechild needs to run
' before the others for that check to mean anything. The combo-box handlers copy a selected value
' into the result combo box numbered one higher.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports System.Data.OleDb

Partial Public Class testreportformupdate
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each handler here maps ComboBoxN to cmbrst(N+1), not cmbrstN. For example, a pick in
    ''' ComboBox12 is written to cmbrst13. Renumbering either set of controls changes which result
    ''' field receives the pick.
    ''' </summary>
    Private Sub ComboBox9_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox9.SelectedIndexChanged
        ' Assigning Text replaces whatever datashow10malechild loaded into cmbrst10 from column 5,
        ' so the value from whichever ran last is kept.
        cmbrst10.Text = ComboBox9.Text
    End Sub

    Private Sub ComboBox10_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox10.SelectedIndexChanged
        cmbrst11.Text = ComboBox10.Text
    End Sub

    Private Sub ComboBox11_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox11.SelectedIndexChanged
        cmbrst12.Text = ComboBox11.Text
    End Sub

    Private Sub ComboBox12_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox12.SelectedIndexChanged
        cmbrst13.Text = ComboBox12.Text
    End Sub

    Private Sub ComboBox13_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox13.SelectedIndexChanged
        cmbrst14.Text = ComboBox13.Text
    End Sub

    Private Sub ComboBox14_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox14.SelectedIndexChanged
        cmbrst15.Text = ComboBox14.Text
    End Sub

    Private Sub ComboBox15_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox15.SelectedIndexChanged
        cmbrst16.Text = ComboBox15.Text
    End Sub

    Private Sub ComboBox16_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox16.SelectedIndexChanged
        cmbrst17.Text = ComboBox16.Text
    End Sub

    Private Sub ComboBox17_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox17.SelectedIndexChanged
        cmbrst18.Text = ComboBox17.Text
    End Sub

    Private Sub ComboBox18_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox18.SelectedIndexChanged
        cmbrst19.Text = ComboBox18.Text
    End Sub

    Private Sub ComboBox19_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox19.SelectedIndexChanged
        cmbrst20.Text = ComboBox19.Text
    End Sub

    ''' <summary>
    ''' ComboBox20 to cmbrst21 is the last pair. No handler in this file writes cmbrst1 through
    ''' cmbrst9, cmbrst22 or cmbrst23.
    ''' </summary>
    Private Sub ComboBox20_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox20.SelectedIndexChanged
        cmbrst21.Text = ComboBox20.Text
    End Sub

    ''' <summary>
    ''' Loads row position 1 of the selected test group into lblp1, lblnormal1 and cmbrst1 and
    ''' reveals GroupBox1. This is the only loader wrapped in Try/Finally.
    ''' </summary>
    Sub datashow1malechild()
        ' The literal 1 is concatenated into the SQL text, giving "ascno=1". Since ascno is fixed,
        ' ORDER BY ascno puts no defined order on several matching rows.
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 1 & "  order by ascno asc", cnt)
        ' OleDb fills ? placeholders by position and ignores the parameter name, so this one value
        ' binds to the single ? for testgroupname.
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        ' ExecuteReader needs cnt open, and it replaces the shared reader field that the loop and
        ' Close use below.
        reader = cmd.ExecuteReader
        Try
        ' Each matching row overwrites the same controls, so with several rows only the last one
        ' read stays on screen. With no rows, the controls keep their earlier text and neither the
        ' group box nor the haemoglobin controls are touched.
        While reader.Read = True
            ' Item takes column ordinals of SELECT *, so this code depends on the column order of
            ' testnameerp. Column 3 feeds the name label, column 12 the normal label and column 5
            ' the result box.
            lblp1.Text = reader.Item(3)
            lblnormal1.Text = reader.Item(12)
            ' A NULL in any of these three columns cannot convert to String. It throws here,
            ' and the Finally block still closes the reader.
            cmbrst1.Text = reader.Item(5)
            GroupBox1.Show()
            ' This is an exact text comparison against the value just read for row 1. Any other
            ' spelling or casing takes the Hide branch.
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If
        End While
        Finally
        ' Closing in Finally frees cnt for the next loader even when a column conversion above
        ' throws. An OleDb connection allows only one open reader at a time.
        reader.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Same query and copy pattern for ascno 2, without a Try block, so the reader is closed only
    ''' when the loop finishes normally.
    ''' </summary>
    Sub datashow2malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 2 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read = True
            lblp2.Text = reader.Item(3)
            lblnormal2.Text = reader.Item(12)
            cmbrst2.Text = reader.Item(5)
            GroupBox2.Show()
            ' This tests lblp1, not lblp2, so row 1's name decides haemoglobin visibility here and
            ' in every later loader. The check runs only when this loop reads a row.
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If
        End While
        ' The reader must be closed here before the next loader calls ExecuteReader on the shared
        ' cnt.
        reader.Close()
    End Sub
    ''' <summary>
    ''' Loads ascno 3 into lblp3, lblnormal3 and cmbrst3.
    ''' </summary>
    Sub datashow3malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 3 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read = True
            lblp3.Text = reader.Item(3)
            lblnormal3.Text = reader.Item(12)
            cmbrst3.Text = reader.Item(5)
            GroupBox3.Show()
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If
        End While
        ' Leaving this reader open would make the next ExecuteReader on cnt fail.
        reader.Close()
    End Sub
    ''' <summary>
    ''' Loads ascno 4. Group box numbering matches the row number only for some rows, so each loader
    ''' names its own box explicitly.
    ''' </summary>
    Sub datashow4malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 4 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read = True
            lblp4.Text = reader.Item(3)
            lblnormal4.Text = reader.Item(12)
            cmbrst4.Text = reader.Item(5)
            GroupBox4.Show()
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
    ''' Loads ascno 5 into the fifth set of controls.
    ''' </summary>
    Sub datashow5malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 5 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read = True
            lblp5.Text = reader.Item(3)
            lblnormal5.Text = reader.Item(12)
            cmbrst5.Text = reader.Item(5)
            GroupBox5.Show()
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
    ''' Loads ascno 6. A NULL in column 3, 12 or 5 fails the implicit string conversion here just as
    ''' in datashow1malechild, but there is no Finally to close the reader.
    ''' </summary>
    Sub datashow6malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 6 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read = True
            lblp6.Text = reader.Item(3)
            lblnormal6.Text = reader.Item(12)
            cmbrst6.Text = reader.Item(5)
            GroupBox6.Show()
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
    ''' Loads ascno 7 and reveals GroupBox7.
    ''' </summary>
    Sub datashow7malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 7 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read = True
            lblp7.Text = reader.Item(3)
            lblnormal7.Text = reader.Item(12)
            cmbrst7.Text = reader.Item(5)
            GroupBox7.Show()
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
    ''' Loads ascno 8 and reveals GroupBox8.
    ''' </summary>
    Sub datashow8malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 8 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read = True
            lblp8.Text = reader.Item(3)
            lblnormal8.Text = reader.Item(12)
            cmbrst8.Text = reader.Item(5)
            GroupBox8.Show()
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
    ''' Loads ascno 9. Its panel is GroupBox99, so copy that exact name when editing.
    ''' </summary>
    Sub datashow9malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 9 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read = True
            lblp9.Text = reader.Item(3)
            lblnormal9.Text = reader.Item(12)
            cmbrst9.Text = reader.Item(5)
            ' GroupBox99 is the box for row 9, not row 99.
            GroupBox99.Show()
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
    ''' Loads ascno 10 and reveals GroupBox1010.
    ''' </summary>
    Sub datashow10malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 10 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read = True
            lblp10.Text = reader.Item(3)
            lblnormal10.Text = reader.Item(12)
            ' cmbrst10 is also written by ComboBox9's handler, so a later pick in ComboBox9
            ' replaces the value loaded here.
            cmbrst10.Text = reader.Item(5)
            GroupBox1010.Show()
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
    ''' Loads ascno 11. cmbrst11 is also fed by ComboBox10.
    ''' </summary>
    Sub datashow11malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 11 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read = True
            lblp11.Text = reader.Item(3)
            lblnormal11.Text = reader.Item(12)
            cmbrst11.Text = reader.Item(5)
            GroupBox1111.Show()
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
    ''' Loads ascno 12. This row's box is GroupBox12, while rows 10, 11 and 13 to 16 use
    ''' doubled-digit names.
    ''' </summary>
    Sub datashow12malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 12 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read = True
            lblp12.Text = reader.Item(3)
            lblnormal12.Text = reader.Item(12)
            cmbrst12.Text = reader.Item(5)
            GroupBox12.Show()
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
    ''' Loads ascno 13 and reveals GroupBox1313. cmbrst13 is also written by ComboBox12.
    ''' </summary>
    Sub datashow13malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 13 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read = True
            lblp13.Text = reader.Item(3)
            lblnormal13.Text = reader.Item(12)
            cmbrst13.Text = reader.Item(5)
            GroupBox1313.Show()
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
    ''' Loads ascno 14 and reveals GroupBox1414.
    ''' </summary>
    Sub datashow14malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 14 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read = True
            lblp14.Text = reader.Item(3)
            lblnormal14.Text = reader.Item(12)
            cmbrst14.Text = reader.Item(5)
            GroupBox1414.Show()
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
    ''' Loads ascno 15 and reveals GroupBox1515.
    ''' </summary>
    Sub datashow15malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 15 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read = True
            lblp15.Text = reader.Item(3)
            lblnormal15.Text = reader.Item(12)
            cmbrst15.Text = reader.Item(5)
            GroupBox1515.Show()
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
    ''' Loads ascno 16 and reveals GroupBox1616.
    ''' </summary>
    Sub datashow16malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 16 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read = True
            lblp16.Text = reader.Item(3)
            lblnormal16.Text = reader.Item(12)
            cmbrst16.Text = reader.Item(5)
            GroupBox1616.Show()
            ' This loader toggles Label6 together with txthbper, while every other loader toggles
            ' Label5. If this is the last loader to read a row, Label5 and Label6 can end up with
            ' different visibility.
            If lblp1.Text = "HAEMOGLOBIN" Then
                txthbper.Show()
                Label6.Show()
            Else
                txthbper.Hide()
                Label6.Hide()
            End If
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Loads ascno 17. The doubled-digit group box names stop here: rows 17 to 23 use GroupBox17
    ''' through GroupBox23.
    ''' </summary>
    Sub datashow17malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 17 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read = True
            lblp17.Text = reader.Item(3)
            lblnormal17.Text = reader.Item(12)
            cmbrst17.Text = reader.Item(5)
            GroupBox17.Show()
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
    ''' Loads ascno 18. cmbrst18 is also written by ComboBox17's handler.
    ''' </summary>
    Sub datashow18malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 18 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read = True
            lblp18.Text = reader.Item(3)
            lblnormal18.Text = reader.Item(12)
            cmbrst18.Text = reader.Item(5)
            GroupBox18.Show()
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
    ''' Loads ascno 19 into lblp19, lblnormal19 and cmbrst19.
    ''' </summary>
    Sub datashow19malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 19 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read = True
            lblp19.Text = reader.Item(3)
            lblnormal19.Text = reader.Item(12)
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
    ''' Loads ascno 20. cmbrst20 is also written by ComboBox19.
    ''' </summary>
    Sub datashow20malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 20 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read = True
            lblp20.Text = reader.Item(3)
            lblnormal20.Text = reader.Item(12)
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
    ''' Loads ascno 21. cmbrst21 is the last result box that a combo handler in this file also
    ''' writes, via ComboBox20.
    ''' </summary>
    Sub datashow21malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 21 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read = True
            lblp21.Text = reader.Item(3)
            lblnormal21.Text = reader.Item(12)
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
    ''' Loads ascno 22. cmbrst22 gets its value only from column 5 here, since no handler in this
    ''' file mirrors into it.
    ''' </summary>
    Sub datashow22malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 22 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read = True
            lblp22.Text = reader.Item(3)
            lblnormal22.Text = reader.Item(12)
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
    ''' Loads ascno 23, the highest row position loaded in this file. A group with more rows at
    ''' higher ascno values has no controls here to receive them.
    ''' </summary>
    Sub datashow23malechild()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 23 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        While reader.Read = True
            lblp23.Text = reader.Item(3)
            lblnormal23.Text = reader.Item(12)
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
        ' Closing here leaves cnt free for whatever runs after the last loader.
        reader.Close()
    End Sub

End Class
