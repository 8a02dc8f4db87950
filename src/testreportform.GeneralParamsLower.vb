' Fills the numbered parameter rows 1 to 17 of the test report form from the testnameerp table,
' keyed by the test group name shown in lbltestname and by a fixed ascno position per row. Each
' datashowN method reads column 3 into lblpN, column 5 into cmbrstN and column 6 into lblnormalN,
' then shows that row's group box; each datashowNfe method, present for rows 1 to 16, does the
' same but takes the normal text from column 9. All of them reuse the form-level cmd and reader
' over the connection cnt, so cnt must be open before any call and each call closes reader before
' the next one can run.
Imports System.Data.OleDb
Partial Public Class testreportform
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads row 1 and also decides whether the haemoglobin percentage input (txthbper with Label5)
    ''' is visible, which no other row's method touches.
    ''' </summary>
    Sub datashow1()
        ' The row number is concatenated into the text, so for row 1 the command reads "...
        ' testgroupname=? and ascno=1  order by ascno asc"; because ascno is fixed, the ORDER BY
        ' cannot change which rows come back.
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 1 & "  order by ascno asc", cnt)
        ' OleDb binds parameters by position, not by name, so this single value fills the one ?
        ' placeholder, the testgroupname filter.
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        ' If several records match, each pass overwrites the same controls and the last record
        ' read wins; if none match, the labels, combo and group box keep whatever state they had
        ' before.
        While (reader.Read())
            ' Columns are read by ordinal, so the select * column order of testnameerp must stay
            ' stable: 3 is the parameter name, 5 the default result text and 6 the normal range. A
            ' NULL in any of them cannot be converted to String and throws here, before
            ' reader.Close is reached.
            lblp1.Text = reader(3)
            lblnormal1.Text = reader(6)
            cmbrst1.Text = reader(5)
            GroupBox1.Show()
            ' The match is on the whole label text, so a name with extra spaces or a different
            ' spelling falls into the Else branch and hides the percentage field.
            If lblp1.Text = "HAEMOGLOBIN" Or lblp1.Text = "HEMOGLOBIN" Or lblp1.Text = "HAEMOGLOBIN ESTIMATION ( Hb % )" Then
                txthbper.Show()
                Label5.Show()
            Else
                txthbper.Hide()
                Label5.Hide()
            End If
        End While
        ' Closing is required because the next datashow call reassigns the shared reader on the
        ' same connection.
        reader.Close()
    End Sub
    ''' <summary>
    ''' Identical to datashow1 except that the normal-range text comes from column 9 rather than
    ''' column 6; the caller picks which of the pair to run.
    ''' </summary>
    Sub datashow1fe()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 1 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read())
            lblp1.Text = reader(3)
            ' Column 9 replaces column 6 here; the name and result columns are the same as in
            ' datashow1.
            lblnormal1.Text = reader(9)
            cmbrst1.Text = reader(5)
            GroupBox1.Show()
            ' The same three spellings that datashow1 accepts show the percentage field here.
            If lblp1.Text = "HAEMOGLOBIN" Or lblp1.Text = "HEMOGLOBIN" Or lblp1.Text = "HAEMOGLOBIN ESTIMATION ( Hb % )" Then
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
    ''' Row 2 onward has no haemoglobin check, so txthbper and Label5 keep whatever visibility
    ''' datashow1 or datashow1fe left them with.
    ''' </summary>
    Sub datashow2()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 2 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read())
            lblp2.Text = reader(3)
            lblnormal2.Text = reader(6)
            cmbrst2.Text = reader(5)
            ' The group box is only ever shown, and only when a record is found; hiding an unused
            ' row is left to other code.
            GroupBox2.Show()
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Same query and controls as datashow2; only the normal text is read from column 9.
    ''' </summary>
    Sub datashow2fe()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 2 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read())
            lblp2.Text = reader(3)
            ' Switching this ordinal to 6 would make this method behave exactly like datashow2.
            lblnormal2.Text = reader(9)
            cmbrst2.Text = reader(5)
            GroupBox2.Show()
        End While
        reader.Close()
    End Sub


    ''' <summary>
    ''' Row 3 follows the same pattern, bound to ascno=3 and the controls suffixed 3.
    ''' </summary>
    Sub datashow3()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 3 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read())
            lblp3.Text = reader(3)
            lblnormal3.Text = reader(6)
            cmbrst3.Text = reader(5)
            GroupBox3.Show()
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Column 9 variant of datashow3.
    ''' </summary>
    Sub datashow3fe()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 3 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read())
            lblp3.Text = reader(3)
            lblnormal3.Text = reader(9)
            cmbrst3.Text = reader(5)
            GroupBox3.Show()
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Row 4: ascno=4 fills lblp4, lblnormal4 and cmbrst4.
    ''' </summary>
    Sub datashow4()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 4 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read())
            lblp4.Text = reader(3)
            lblnormal4.Text = reader(6)
            cmbrst4.Text = reader(5)
            GroupBox4.Show()
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Column 9 variant of datashow4.
    ''' </summary>
    Sub datashow4fe()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 4 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read())
            lblp4.Text = reader(3)
            lblnormal4.Text = reader(9)
            cmbrst4.Text = reader(5)
            GroupBox4.Show()
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Row 5: ascno=5 fills the controls suffixed 5 and GroupBox5.
    ''' </summary>
    Sub datashow5()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 5 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read())
            lblp5.Text = reader(3)
            lblnormal5.Text = reader(6)
            cmbrst5.Text = reader(5)
            GroupBox5.Show()
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Column 9 variant of datashow5.
    ''' </summary>
    Sub datashow5fe()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 5 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read())
            lblp5.Text = reader(3)
            lblnormal5.Text = reader(9)
            cmbrst5.Text = reader(5)
            GroupBox5.Show()
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Row 6: ascno=6 fills the controls suffixed 6 and GroupBox6.
    ''' </summary>
    Sub datashow6()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 6 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read())
            lblp6.Text = reader(3)
            lblnormal6.Text = reader(6)
            cmbrst6.Text = reader(5)
            GroupBox6.Show()
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Column 9 variant of datashow6.
    ''' </summary>
    Sub datashow6fe()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 6 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read())
            lblp6.Text = reader(3)
            lblnormal6.Text = reader(9)
            cmbrst6.Text = reader(5)
            GroupBox6.Show()
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Row 7: ascno=7 fills the controls suffixed 7 and GroupBox7.
    ''' </summary>
    Sub datashow7()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 7 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read())
            lblp7.Text = reader(3)
            lblnormal7.Text = reader(6)
            cmbrst7.Text = reader(5)
            GroupBox7.Show()
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Column 9 variant of datashow7.
    ''' </summary>
    Sub datashow7fe()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 7 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read())
            lblp7.Text = reader(3)
            lblnormal7.Text = reader(9)
            cmbrst7.Text = reader(5)
            GroupBox7.Show()
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Row 8: ascno=8 fills the controls suffixed 8 and GroupBox8.
    ''' </summary>
    Sub datashow8()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 8 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read())
            lblp8.Text = reader(3)
            lblnormal8.Text = reader(6)
            cmbrst8.Text = reader(5)
            GroupBox8.Show()
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Column 9 variant of datashow8.
    ''' </summary>
    Sub datashow8fe()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 8 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read())
            lblp8.Text = reader(3)
            lblnormal8.Text = reader(9)
            cmbrst8.Text = reader(5)
            GroupBox8.Show()
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Row 9: ascno=9 fills lblp9, lblnormal9 and cmbrst9.
    ''' </summary>
    Sub datashow9()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 9 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read())
            lblp9.Text = reader(3)
            lblnormal9.Text = reader(6)
            cmbrst9.Text = reader(5)
            ' From row 9 the group box names stop matching the row number plainly: row 9 shows
            ' GroupBox99, and rows 10, 11 and 13 to 16 use the doubled names, so renaming a box
            ' means changing both methods of its pair.
            GroupBox99.Show()
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Column 9 variant of datashow9, showing the same GroupBox99.
    ''' </summary>
    Sub datashow9fe()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 9 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read())
            lblp9.Text = reader(3)
            lblnormal9.Text = reader(9)
            cmbrst9.Text = reader(5)
            GroupBox99.Show()
        End While
        reader.Close()
    End Sub


    ''' <summary>
    ''' Row 10: ascno=10 fills the controls suffixed 10.
    ''' </summary>
    Sub datashow10()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 10 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read())
            lblp10.Text = reader(3)
            lblnormal10.Text = reader(6)
            cmbrst10.Text = reader(5)
            ' Row 10 pairs with GroupBox1010, not a GroupBox10.
            GroupBox1010.Show()
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Column 9 variant of datashow10.
    ''' </summary>
    Sub datashow10fe()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 10 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read())
            lblp10.Text = reader(3)
            lblnormal10.Text = reader(9)
            cmbrst10.Text = reader(5)
            GroupBox1010.Show()
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Row 11: ascno=11 fills the controls suffixed 11 and shows GroupBox1111.
    ''' </summary>
    Sub datashow11()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 11 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read())
            lblp11.Text = reader(3)
            lblnormal11.Text = reader(6)
            cmbrst11.Text = reader(5)
            GroupBox1111.Show()
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Column 9 variant of datashow11.
    ''' </summary>
    Sub datashow11fe()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 11 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read())
            lblp11.Text = reader(3)
            lblnormal11.Text = reader(9)
            cmbrst11.Text = reader(5)
            GroupBox1111.Show()
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Row 12: ascno=12 fills the controls suffixed 12.
    ''' </summary>
    Sub datashow12()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 12 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read())
            lblp12.Text = reader(3)
            lblnormal12.Text = reader(6)
            cmbrst12.Text = reader(5)
            ' Row 12 breaks the doubled naming of the neighbouring rows and shows GroupBox12.
            GroupBox12.Show()
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Column 9 variant of datashow12.
    ''' </summary>
    Sub datashow12fe()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 12 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read())
            lblp12.Text = reader(3)
            lblnormal12.Text = reader(9)
            cmbrst12.Text = reader(5)
            GroupBox12.Show()
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Row 13: ascno=13 fills the controls suffixed 13 and shows GroupBox1313.
    ''' </summary>
    Sub datashow13()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 13 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read())
            lblp13.Text = reader(3)
            lblnormal13.Text = reader(6)
            cmbrst13.Text = reader(5)
            GroupBox1313.Show()
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Column 9 variant of datashow13.
    ''' </summary>
    Sub datashow13fe()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 13 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read())
            lblp13.Text = reader(3)
            lblnormal13.Text = reader(9)
            cmbrst13.Text = reader(5)
            GroupBox1313.Show()
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Row 14: ascno=14 fills the controls suffixed 14 and shows GroupBox1414.
    ''' </summary>
    Sub datashow14()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 14 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read())
            lblp14.Text = reader(3)
            lblnormal14.Text = reader(6)
            cmbrst14.Text = reader(5)
            GroupBox1414.Show()
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Column 9 variant of datashow14.
    ''' </summary>
    Sub datashow14fe()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 14 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read())
            lblp14.Text = reader(3)
            lblnormal14.Text = reader(9)
            cmbrst14.Text = reader(5)
            GroupBox1414.Show()
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Row 15: ascno=15 fills the controls suffixed 15 and shows GroupBox1515.
    ''' </summary>
    Sub datashow15()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 15 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read())
            lblp15.Text = reader(3)
            lblnormal15.Text = reader(6)
            cmbrst15.Text = reader(5)
            GroupBox1515.Show()
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Column 9 variant of datashow15.
    ''' </summary>
    Sub datashow15fe()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 15 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read())
            lblp15.Text = reader(3)
            lblnormal15.Text = reader(9)
            cmbrst15.Text = reader(5)
            GroupBox1515.Show()
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Row 16: ascno=16 fills the controls suffixed 16 and shows GroupBox1616.
    ''' </summary>
    Sub datashow16()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 16 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read())
            lblp16.Text = reader(3)
            lblnormal16.Text = reader(6)
            cmbrst16.Text = reader(5)
            GroupBox1616.Show()
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Column 9 variant of datashow16, the last row that has one.
    ''' </summary>
    Sub datashow16fe()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 16 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read())
            lblp16.Text = reader(3)
            lblnormal16.Text = reader(9)
            cmbrst16.Text = reader(5)
            GroupBox1616.Show()
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Row 17 has only this column 6 form; there is no datashow17fe, so whichever path calls the fe
    ''' methods either skips row 17 or must use this one.
    ''' </summary>
    Sub datashow17()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 17 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("?", lbltestname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read())
            lblp17.Text = reader(3)
            lblnormal17.Text = reader(6)
            cmbrst17.Text = reader(5)
            ' Row 17 uses the plain name GroupBox17, like row 12.
            GroupBox17.Show()
        End While
        reader.Close()
    End Sub

End Class
