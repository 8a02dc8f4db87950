' Shows database-defined parameter rows 44–48 of a lab test on this form, and sends the results
' typed into the combo boxes back to the result grid of the testreportfindingsingle form. Each
' datashow method runs its query through the shared connection.cmd and connection.reader, so one
' call must close the reader before the next call reuses it. testreportfill copies each combo's
' text into the grid row whose name matches that combo's caption label, then asks the other form
' to save and print. It then loads the next selected test and counts down a pending-test counter
' held in Label3. When that counter reaches zero, it runs the final multi-report print and closes
' the form.
Imports System.Data.OleDb
Partial Public Class testreportformupdate
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fetches the rows whose group name equals lbltestname.Text and whose position is 44. Each row
    ''' read fills the position-44 controls: column 3 becomes the caption, column 6 the normal-range
    ''' text and column 5 the starting result. If several rows match, the last one read wins. If
    ''' none match, nothing is changed and the group box is not shown by this call.
    ''' </summary>
    Public Sub datashow44()
        ' The position number is part of the SQL text, while the group name is bound to the ?
        ' placeholder. OleDb binds placeholders by order rather than by name, so "@testgroupname"
        ' is only a label.
        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 44 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        ' The new reader replaces whatever connection.reader held before. Closing it at the end
        ' lets the next datashow call reuse the shared field and connection.
        connection.reader = connection.cmd.ExecuteReader
        Try
            While connection.reader.Read()
                ' Assigning a DBNull column value to a Text property throws. Here the Finally
                ' block still closes the reader when that happens.
                lblp44.Text = connection.reader(3)
                lblnormal44.Text = connection.reader(6)
                cmbrst44.Text = connection.reader(5)
                GroupBox44.Show()

            End While
        Finally
            connection.reader.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Follows the same pattern as datashow44 for position 45 and the *45 controls. Here Close
    ''' follows the loop directly instead of sitting in a Finally block.
    ''' </summary>
    Public Sub datashow45()
        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 45 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        While connection.reader.Read()
            lblp45.Text = connection.reader(3)
            lblnormal45.Text = connection.reader(6)
            cmbrst45.Text = connection.reader(5)
            GroupBox45.Show()

        End While
        connection.reader.Close()
    End Sub
    ''' <summary>
    ''' Same query-and-fill pattern for position 46 and the *46 controls.
    ''' </summary>
    Public Sub datashow46()
        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 46 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        While connection.reader.Read()
            lblp46.Text = connection.reader(3)
            lblnormal46.Text = connection.reader(6)
            cmbrst46.Text = connection.reader(5)
            GroupBox46.Show()

        End While
        connection.reader.Close()
    End Sub
    ''' <summary>
    ''' Same query-and-fill pattern for position 47 and the *47 controls.
    ''' </summary>
    Public Sub datashow47()
        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 47 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        While connection.reader.Read()
            lblp47.Text = connection.reader(3)
            lblnormal47.Text = connection.reader(6)
            cmbrst47.Text = connection.reader(5)
            GroupBox47.Show()

        End While
        connection.reader.Close()
    End Sub
    ''' <summary>
    ''' Same query-and-fill pattern for position 48 and the *48 controls.
    ''' </summary>
    Public Sub datashow48()
        connection.cmd = New OleDb.OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 48 & "  order by ascno asc", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        connection.reader = connection.cmd.ExecuteReader
        While connection.reader.Read()
            lblp48.Text = connection.reader(3)
            lblnormal48.Text = connection.reader(6)
            cmbrst48.Text = connection.reader(5)
            GroupBox48.Show()

        End While
        connection.reader.Close()
    End Sub
    ''' <summary>
    ''' Turns off the formula check box on testreportfindingsingle before the fill, so that form's
    ''' saving step sees it unchecked.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        testreportfindingsingle.chkformulaon.Checked = False
        testreportfill()
    End Sub
    Private Sub cmbrst1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)


    End Sub

    Private Sub cmbrst1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cmbrst4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Applies only to the "HAEMOGRAM (CBC)" test when the first caption is exactly "HAEMOGLOBIN",
    ''' and this exact-case check is narrower than the spellings testreportfill accepts. KeyPress is
    ''' raised before the typed character reaches cmbrst5.Text, so the sum uses the text as it was
    ''' before this key.
    ''' </summary>
    Private Sub cmbrst5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If lblp1.Text = "HAEMOGLOBIN" And lbltestname.Text = "HAEMOGRAM (CBC)" Then
            ' Sets cmbrst9 to 100 minus the sum of cmbrst5 through cmbrst8. Val reads non-numeric
            ' text as 0. For example, 60, 30, 4 and 1 give 100 - 95 = 5, and empty boxes give 100.
            cmbrst9.Text = 100 - Val(Val(cmbrst5.Text) + Val(cmbrst6.Text) + Val(cmbrst7.Text) + Val(cmbrst8.Text))
        End If
    End Sub
    Private Sub cmbrst5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Validates the entries, copies every result into testreportfindingsingle.DataGridView1result,
    ''' and triggers saving. It then advances to the next selected test, or finishes the batch when
    ''' the Label3 counter reaches 0.
    ''' </summary>
    Sub testreportfill()
        ' If any of these three boxes reads "Infinity", the method stops before writing anything.
        ' The grid, the save and the Label3 counter are all left untouched.
        If cmbrst13.Text = "Infinity" Or cmbrst14.Text = "Infinity" Or cmbrst15.Text = "Infinity" Then
            MsgBox("<-- Please Check Value - [ Infinity ]")
            Exit Sub
        End If
        ' Any of these four spellings adds the percentage from txthbper after the haemoglobin
        ' value.
        If lblp1.Text = "Haemoglobin" Or lblp1.Text = "HAEMOGLOBIN" Or lblp1.Text = "HEMOGLOBIN" Or lblp1.Text = "HAEMOGLOBIN ESTIMATION ( Hb % )" Then
            ' This is a string comparison, not a numeric one. "12.5" and "abc" compare greater
            ' than "0", while "", "0" and "-1" do not. For example, "12.5" with txthbper "85"
            ' becomes "12.5   /   85 %".
            If cmbrst1.Text > "0" Then
                cmbrst1.Text = cmbrst1.Text & "   /   " & txthbper.Text & " %"
            End If
        End If
        Dim i As Integer
        ' Walks every grid row and compares its first cell with all 48 captions. A matching row
        ' gets that slot's combo text in cell 2. Rows matching no caption keep their value. When
        ' two captions are equal, the higher-numbered slot is checked later and its value is the
        ' one kept.
        For i = 0 To testreportfindingsingle.DataGridView1result.Rows.Count - 1
            ' The comparison is late-bound between the cell Object and a String. An empty or
            ' Nothing name cell therefore matches any caption whose text is empty.
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lblp1.Text Then

                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = cmbrst1.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lblp2.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = cmbrst2.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lblp3.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = cmbrst3.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lblp4.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = cmbrst4.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lblp5.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = cmbrst5.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lblp6.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = cmbrst6.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lblp7.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = cmbrst7.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lblp8.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = cmbrst8.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lblp9.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = cmbrst9.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lblp10.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = cmbrst10.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lblp11.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = cmbrst11.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lblp12.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = cmbrst12.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lblp13.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = cmbrst13.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lblp14.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = cmbrst14.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lblp15.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = cmbrst15.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lblp16.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = cmbrst16.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lblp17.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = cmbrst17.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lblp18.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = cmbrst18.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lblp19.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = cmbrst19.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lblp20.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = cmbrst20.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lblp21.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = cmbrst21.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lblp22.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = cmbrst22.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lblp23.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = cmbrst23.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lblp24.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = cmbrst24.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lblp25.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = cmbrst25.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lblp26.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = cmbrst26.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lblp27.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = cmbrst27.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lblp28.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = cmbrst28.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lblp29.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = cmbrst29.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lblp30.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = cmbrst30.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lblp31.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = cmbrst31.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lblp32.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = cmbrst32.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lblp33.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = cmbrst33.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lblp34.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = cmbrst34.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lblp35.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = cmbrst35.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lblp36.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = cmbrst36.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lblp37.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = cmbrst37.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lblp38.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = cmbrst38.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lblp39.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = cmbrst39.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lblp40.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = cmbrst40.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lblp41.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = cmbrst41.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lblp42.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = cmbrst42.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lblp43.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = cmbrst43.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lblp44.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = cmbrst44.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lblp45.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = cmbrst45.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lblp46.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = cmbrst46.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lblp47.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = cmbrst47.Text
            End If
            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lblp48.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = cmbrst48.Text
            End If
        Next
        ' This only ever turns the other form's one-by-one print option on; it never clears it.
        If chkaskprintonebyone.Checked = True Then
            testreportfindingsingle.chkonebyoneprint.Checked = True
        End If
        ' The grid must be fully updated before this call, since saveprint runs on the
        ' testreportfindingsingle form that owns those values.
        testreportfindingsingle.saveprint()
        cmbrst1.Select()

        ' Label3 holds the number of tests still to enter. For example, "3" becomes 2, and an
        ' empty label becomes -1.
        Label3.Text = Val(Label3.Text) - 1
        ' When the selection grid has rows, its current row supplies the next test: cell 0 is the
        ' name and cell 2 is the id. lbltestname is the query parameter of the datashow methods,
        ' so it is updated before the reload calls.
        If testreportfindingsingle.DataGridView1selecttest.RowCount > 0 Then
            testreportfindingsingle.txttestname.Text = testreportfindingsingle.DataGridView1selecttest.CurrentRow.Cells(0).Value
            testreportfindingsingle.txttestidno.Text = testreportfindingsingle.DataGridView1selecttest.CurrentRow.Cells(2).Value

            lbltestname.Text = testreportfindingsingle.DataGridView1selecttest.CurrentRow.Cells(0).Value
            ' Cleared per test, so the one-by-one choice must be made again for each report.
            chkaskprintonebyone.Checked = False
            testload()
            shownesttest()
            testnamelink()
            Label7.Text = 0
        End If
        ' Finishing needs the counter to be exactly 0. A count that starts at 0 or below goes
        ' negative and never reaches this block. On the last pass, the next test is still loaded
        ' above before the form closes here.
        If CDbl(Label3.Text) = 0 Then
            testreportfindingsingle.multireportsavenext()
            Dim j As Integer
            For j = 0 To testreportfindingsingle.DataGridView2.Rows.Count - 1
                ' Rows whose column 5 reads "testprint" in either of these two exact casings get
                ' their column 6 set to True before the final print call.
                If testreportfindingsingle.DataGridView2.Rows(j).Cells(5).Value = "testprint" Or testreportfindingsingle.DataGridView2.Rows(j).Cells(5).Value = "TESTPRINT" Then
                    testreportfindingsingle.DataGridView2.Rows(j).Cells(6).Value = True
                End If
            Next
            testreportfindingsingle.finalprinttest()
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Recomputes cmbrst9 with the same 100-minus-sum rule used by cmbrst5_KeyPress. It overwrites
    ''' whatever item was just chosen in cmbrst9 whenever the CBC condition holds.
    ''' </summary>
    Private Sub cmbrst9_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If lblp1.Text = "HAEMOGLOBIN" And lbltestname.Text = "HAEMOGRAM (CBC)" Then
            cmbrst9.Text = 100 - Val(Val(cmbrst5.Text) + Val(cmbrst6.Text) + Val(cmbrst7.Text) + Val(cmbrst8.Text))
        End If
    End Sub
    Private Sub cmbrst2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

    End Sub

    Private Sub cmbrst2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cmbrst12_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

    End Sub

    Private Sub cmbrst12_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

End Class
