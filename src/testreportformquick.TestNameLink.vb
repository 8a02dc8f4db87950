' Fills up to twenty-one answer pickers on the test report form with the choices stored for the
' current test group. Each of the twenty-one steps uses one ascno value, from 1 to 21, and reads
' remarks1 from testnameerp for the group named in Label23 and that ascno. It then splits each
' value on commas into the list shown by the matching combo box, or hides the box when the value
' is a marker. From ascno 6 on, the unsplit values also become the autocomplete list of the
' matching cmbrst box. All steps share the form's cmd, reader and cnt fields, so each reader is
' closed before the next query runs.
Imports System
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel
Imports System.Drawing.Printing
Partial Public Class testreportformquick
    Inherits System.Windows.Forms.Form
#Region "testnamelink"
    ''' <summary>
    ''' Needs Label23.Text to hold the test group and cnt to be open before it is called, since
    ''' every query filters on that label. Pairing by step: ascno 1 feeds combobox0, and ascno n
    ''' from 2 to 21 feeds ComboBox(n-1); ascno n from 6 to 21 also feeds cmbrst(n). Any combo whose
    ''' rows are missing keeps whatever items and visibility it already had.
    ''' </summary>
    Sub testnamelink()
        ' One Try covers all twenty-one queries, so the first failure stops the rest and later
        ' combos are left as they were.
        Try
            ' The ascno number is joined straight into the SQL text, giving "... testgroupname=?
            ' and ascno=1". Only the group name goes in through a parameter.
            cmd = New OleDbCommand("select remarks1 from testnameerp where testgroupname=? " & " and ascno=" & 1 & "", cnt)
            ' OleDb binds parameters by position, so this value fills the single ? and the
            ' "@testgroupname" name has no effect on binding.
            cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)

            ' The reader is stored in the shared field, so the Finally block can still close it if
            ' an exception occurs partway through.
            reader = cmd.ExecuteReader

            Dim source5 As New AutoCompleteStringCollection()
            ' Each row runs the whole body. With several rows for one ascno, the last row that is
            ' not a marker sets the final DataSource. With no rows, the combo is left unchanged.
            While reader.Read
                source5.Add(reader(0))
                ' A NULL remarks1 cannot become a String. It throws here, or on the Add above, and
                ' control jumps to the Catch.
                Dim str5 As String = reader(0)
                Dim result5 As New List(Of String)
                ' Splitting keeps any spaces around the commas, so "High, Low" gives "High" and "
                ' Low" as two entries. A value with no comma gives a one-item list.
                result5 = str5.Split(",").ToList
                ' The marker values are r1 or R1, an empty string, or one space. Any of these
                ' means the slot is unused. A longer blank such as two spaces is not a marker, so
                ' it becomes a one-item list.
                If (reader(0) = "r1" Or reader(0) = "R1" Or reader(0) = "" Or reader(0) = " ") Then
                    ' Nothing in this method calls Show again. Once a marker row hides the combo,
                    ' it stays hidden even if a later row binds a list to it.
                    combobox0.Hide()
                Else
                    ' Binding a new list replaces the combo's items. The selection moves to the
                    ' list's first entry, for example "High" in the split example above.
                    combobox0.DataSource = result5
                End If


            End While


            ' OleDb allows only one open reader per connection, so this Close must come before the
            ' next ExecuteReader on cnt, or that call throws.
            reader.Close()
            ' ascno 2 goes to ComboBox1. From here on, each combo's number is one less than the
            ' ascno it is filled from.
            cmd = New OleDbCommand("select remarks1 from testnameerp where testgroupname=? " & " and ascno=" & 2 & "", cnt)
            cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)

            reader = cmd.ExecuteReader

            Dim source6 As New AutoCompleteStringCollection()
            While reader.Read
                source6.Add(reader(0))
                Dim str6 As String = reader(0)
                Dim result6 As New List(Of String)
                result6 = str6.Split(",").ToList
                If (reader(0) = "r1" Or reader(0) = "R1" Or reader(0) = "" Or reader(0) = " ") Then
                    ComboBox1.Hide()
                Else
                    ComboBox1.DataSource = result6
                End If


            End While


            reader.Close()
            cmd = New OleDbCommand("select remarks1 from testnameerp where testgroupname=? " & " and ascno=" & 3 & "", cnt)
            cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)

            reader = cmd.ExecuteReader

            Dim source7 As New AutoCompleteStringCollection()
            While reader.Read
                source7.Add(reader(0))
                Dim str7 As String = reader(0)
                Dim result7 As New List(Of String)
                result7 = str7.Split(",").ToList
                If (reader(0) = "r1" Or reader(0) = "R1" Or reader(0) = "" Or reader(0) = " ") Then
                    ComboBox2.Hide()
                Else
                    ComboBox2.DataSource = result7
                End If


            End While
            reader.Close()
            cmd = New OleDbCommand("select remarks1 from testnameerp where testgroupname=? " & " and ascno=" & 4 & "", cnt)
            cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)

            reader = cmd.ExecuteReader

            Dim source8 As New AutoCompleteStringCollection()
            While reader.Read
                source8.Add(reader(0))
                Dim str8 As String = reader(0)
                Dim result8 As New List(Of String)
                result8 = str8.Split(",").ToList
                If (reader(0) = "r1" Or reader(0) = "R1" Or reader(0) = "" Or reader(0) = " ") Then
                    ComboBox3.Hide()
                Else
                    ComboBox3.DataSource = result8
                End If


            End While
            reader.Close()
            cmd = New OleDbCommand("select remarks1 from testnameerp where testgroupname=? " & " and ascno=" & 5 & "", cnt)
            cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)

            reader = cmd.ExecuteReader

            Dim source9 As New AutoCompleteStringCollection()
            While reader.Read
                source9.Add(reader(0))
                Dim str9 As String = reader(0)
                Dim result9 As New List(Of String)
                result9 = str9.Split(",").ToList
                If (reader(0) = "r1" Or reader(0) = "R1" Or reader(0) = "" Or reader(0) = " ") Then
                    ComboBox4.Hide()
                Else
                    ComboBox4.DataSource = result9
                End If


            End While
            reader.Close()
            ' ascno 6 is the first step whose results also reach a cmbrst box, here cmbrst6, after
            ' its loop ends.
            cmd = New OleDbCommand("select remarks1 from testnameerp where testgroupname=? " & " and ascno=" & 6 & "", cnt)
            cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)

            reader = cmd.ExecuteReader

            Dim source10 As New AutoCompleteStringCollection()
            While reader.Read
                source10.Add(reader(0))
                Dim str10 As String = reader(0)
                Dim result10 As New List(Of String)
                result10 = str10.Split(",").ToList
                If (reader(0) = "r1" Or reader(0) = "R1" Or reader(0) = "" Or reader(0) = " ") Then
                    ComboBox5.Hide()
                Else
                    ComboBox5.DataSource = result10
                End If


            End While
            ' The autocomplete list holds whole remarks1 strings, commas included, not the split
            ' items. With no rows, cmbrst6 gets an empty list, which clears any suggestions it had
            ' before.
            cmbrst6.AutoCompleteCustomSource = source10

            reader.Close()
            cmd = New OleDbCommand("select remarks1 from testnameerp where testgroupname=? " & " and ascno=" & 7 & "", cnt)
            cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)

            reader = cmd.ExecuteReader

            Dim source11 As New AutoCompleteStringCollection()
            While reader.Read
                source11.Add(reader(0))
                Dim str11 As String = reader(0)
                Dim result11 As New List(Of String)
                result11 = str11.Split(",").ToList
                If (reader(0) = "r1" Or reader(0) = "R1" Or reader(0) = "" Or reader(0) = " ") Then
                    ComboBox6.Hide()
                Else
                    ComboBox6.DataSource = result11
                End If


            End While
            ' This follows the same pattern as step 6: ComboBox6 gets the split choices and
            ' cmbrst7 gets the raw strings, even when ComboBox6 was hidden by a marker.
            cmbrst7.AutoCompleteCustomSource = source11
            reader.Close()
            ' ascno 8 pairs ComboBox7 with cmbrst8.
            cmd = New OleDbCommand("select remarks1 from testnameerp where testgroupname=? " & " and ascno=" & 8 & "", cnt)
            cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)

            reader = cmd.ExecuteReader

            Dim source12 As New AutoCompleteStringCollection()
            While reader.Read
                source12.Add(reader(0))
                Dim str12 As String = reader(0)
                Dim result12 As New List(Of String)
                result12 = str12.Split(",").ToList
                If (reader(0) = "r1" Or reader(0) = "R1" Or reader(0) = "" Or reader(0) = " ") Then
                    ComboBox7.Hide()
                Else
                    ComboBox7.DataSource = result12
                End If


            End While
            ' A marker row is still added to the autocomplete list before the hide check. So "r1"
            ' or an empty string can appear as a suggestion in cmbrst8.
            cmbrst8.AutoCompleteCustomSource = source12
            reader.Close()
            cmd = New OleDbCommand("select remarks1 from testnameerp where testgroupname=? " & " and ascno=" & 9 & "", cnt)
            cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)

            reader = cmd.ExecuteReader

            Dim source13 As New AutoCompleteStringCollection()
            While reader.Read
                source13.Add(reader(0))
                Dim str13 As String = reader(0)
                Dim result13 As New List(Of String)
                result13 = str13.Split(",").ToList
                If (reader(0) = "r1" Or reader(0) = "R1" Or reader(0) = "" Or reader(0) = " ") Then
                    ComboBox8.Hide()
                Else
                    ComboBox8.DataSource = result13
                End If


            End While
            cmbrst9.AutoCompleteCustomSource = source13

            reader.Close()
            ' ascno 10 fills ComboBox9 and cmbrst10. The local names source4 and result4 do not
            ' follow the step number, but only the target controls decide where the data goes.
            cmd = New OleDbCommand("select remarks1 from testnameerp where testgroupname=? " & " and ascno=" & 10 & "", cnt)
            cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)

            reader = cmd.ExecuteReader

            Dim source4 As New AutoCompleteStringCollection()
            While reader.Read
                source4.Add(reader(0))
                Dim str4 As String = reader(0)
                Dim result4 As New List(Of String)
                result4 = str4.Split(",").ToList
                If (reader(0) = "r1" Or reader(0) = "R1" Or reader(0) = "" Or reader(0) = " ") Then
                    ComboBox9.Hide()
                Else
                    ComboBox9.DataSource = result4
                End If

            End While
            ' cmbrst10 takes its suggestions from this step's collection, source4, not from a step
            ' with a matching number.
            cmbrst10.AutoCompleteCustomSource = source4

            reader.Close()
            ' ascno 11 fills ComboBox10 and cmbrst11.
            cmd = New OleDbCommand("select remarks1 from testnameerp where testgroupname=? " & " and ascno=" & 11 & "", cnt)
            cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)

            reader = cmd.ExecuteReader

            Dim source3 As New AutoCompleteStringCollection()
            While reader.Read
                source3.Add(reader(0))
                Dim str3 As String = reader(0)
                Dim result3 As New List(Of String)
                result3 = str3.Split(",").ToList
                If (reader(0) = "r1" Or reader(0) = "R1" Or reader(0) = "" Or reader(0) = " ") Then
                    ComboBox10.Hide()
                Else
                    ComboBox10.DataSource = result3
                End If

            End While
            cmbrst11.AutoCompleteCustomSource = source3


            reader.Close()
            ' ascno 12 fills ComboBox11 and cmbrst12.
            cmd = New OleDbCommand("select remarks1 from testnameerp where testgroupname=? " & " and ascno=" & 12 & "", cnt)
            cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)

            reader = cmd.ExecuteReader

            Dim source32 As New AutoCompleteStringCollection()
            While reader.Read
                source32.Add(reader(0))
                Dim str32 As String = reader(0)
                Dim result32 As New List(Of String)
                result32 = str32.Split(",").ToList
                If (reader(0) = "r1" Or reader(0) = "R1" Or reader(0) = "" Or reader(0) = " ") Then
                    ComboBox11.Hide()
                Else
                    ComboBox11.DataSource = result32
                End If


            End While
            cmbrst12.AutoCompleteCustomSource = source32

            reader.Close()
            ' ascno 13 fills ComboBox12 and cmbrst13.
            cmd = New OleDbCommand("select remarks1 from testnameerp where testgroupname=? " & " and ascno=" & 13 & "", cnt)
            cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)

            reader = cmd.ExecuteReader

            Dim source33 As New AutoCompleteStringCollection()
            While reader.Read
                source33.Add(reader(0))
                Dim str33 As String = reader(0)
                Dim result33 As New List(Of String)
                result33 = str33.Split(",").ToList
                If (reader(0) = "r1" Or reader(0) = "R1" Or reader(0) = "" Or reader(0) = " ") Then
                    ComboBox12.Hide()
                Else
                    ComboBox12.DataSource = result33
                End If


            End While
            cmbrst13.AutoCompleteCustomSource = source33

            reader.Close()
            ' ascno 14 fills ComboBox13 and cmbrst14.
            cmd = New OleDbCommand("select remarks1 from testnameerp where testgroupname=? " & " and ascno=" & 14 & "", cnt)
            cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)

            reader = cmd.ExecuteReader

            Dim source34 As New AutoCompleteStringCollection()
            While reader.Read
                source34.Add(reader(0))
                Dim str34 As String = reader(0)
                Dim result34 As New List(Of String)
                result34 = str34.Split(",").ToList
                If (reader(0) = "r1" Or reader(0) = "R1" Or reader(0) = "" Or reader(0) = " ") Then
                    ComboBox13.Hide()
                Else
                    ComboBox13.DataSource = result34
                End If


            End While
            cmbrst14.AutoCompleteCustomSource = source34

            reader.Close()
            ' ascno 15 fills ComboBox14 and cmbrst15.
            cmd = New OleDbCommand("select remarks1 from testnameerp where testgroupname=? " & " and ascno=" & 15 & "", cnt)
            cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)

            reader = cmd.ExecuteReader

            Dim source35 As New AutoCompleteStringCollection()
            While reader.Read
                source35.Add(reader(0))
                Dim str35 As String = reader(0)
                Dim result35 As New List(Of String)
                result35 = str35.Split(",").ToList
                If (reader(0) = "r1" Or reader(0) = "R1" Or reader(0) = "" Or reader(0) = " ") Then
                    ComboBox14.Hide()
                Else
                    ComboBox14.DataSource = result35
                End If


            End While
            cmbrst15.AutoCompleteCustomSource = source35

            reader.Close()
            ' ascno 16 fills ComboBox15 and cmbrst16.
            cmd = New OleDbCommand("select remarks1 from testnameerp where testgroupname=? " & " and ascno=" & 16 & "", cnt)
            cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)

            reader = cmd.ExecuteReader

            Dim source36 As New AutoCompleteStringCollection()
            While reader.Read
                source36.Add(reader(0))
                Dim str36 As String = reader(0)
                Dim result36 As New List(Of String)
                result36 = str36.Split(",").ToList
                If (reader(0) = "r1" Or reader(0) = "R1" Or reader(0) = "" Or reader(0) = " ") Then
                    ComboBox15.Hide()
                Else
                    ComboBox15.DataSource = result36
                End If


            End While
            cmbrst16.AutoCompleteCustomSource = source36

            reader.Close()
            ' ascno 17 fills ComboBox16 and cmbrst17.
            cmd = New OleDbCommand("select remarks1 from testnameerp where testgroupname=? " & " and ascno=" & 17 & "", cnt)
            cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)

            reader = cmd.ExecuteReader

            Dim source37 As New AutoCompleteStringCollection()
            While reader.Read
                source37.Add(reader(0))
                Dim str37 As String = reader(0)
                Dim result37 As New List(Of String)
                result37 = str37.Split(",").ToList
                If (reader(0) = "r1" Or reader(0) = "R1" Or reader(0) = "" Or reader(0) = " ") Then
                    ComboBox16.Hide()
                Else
                    ComboBox16.DataSource = result37
                End If


            End While
            cmbrst17.AutoCompleteCustomSource = source37

            reader.Close()
            ' ascno 18 fills ComboBox17 and cmbrst18.
            cmd = New OleDbCommand("select remarks1 from testnameerp where testgroupname=? " & " and ascno=" & 18 & "", cnt)
            cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)

            reader = cmd.ExecuteReader

            Dim source38 As New AutoCompleteStringCollection()
            While reader.Read
                source38.Add(reader(0))
                Dim str38 As String = reader(0)
                Dim result38 As New List(Of String)
                result38 = str38.Split(",").ToList
                If (reader(0) = "r1" Or reader(0) = "R1" Or reader(0) = "" Or reader(0) = " ") Then
                    ComboBox17.Hide()
                Else
                    ComboBox17.DataSource = result38
                End If


            End While
            cmbrst18.AutoCompleteCustomSource = source38

            reader.Close()
            ' ascno 19 fills ComboBox18 and cmbrst19. Its collection is named source29, which
            ' breaks the local numbering but does not change the pairing.
            cmd = New OleDbCommand("select remarks1 from testnameerp where testgroupname=? " & " and ascno=" & 19 & "", cnt)
            cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)

            reader = cmd.ExecuteReader

            Dim source29 As New AutoCompleteStringCollection()
            While reader.Read
                source29.Add(reader(0))
                Dim str29 As String = reader(0)
                Dim result29 As New List(Of String)
                result29 = str29.Split(",").ToList
                If (reader(0) = "r1" Or reader(0) = "R1" Or reader(0) = "" Or reader(0) = " ") Then
                    ComboBox18.Hide()
                Else
                    ComboBox18.DataSource = result29
                End If


            End While
            cmbrst19.AutoCompleteCustomSource = source29

            reader.Close()
            ' ascno 20 fills ComboBox19 and cmbrst20.
            cmd = New OleDbCommand("select remarks1 from testnameerp where testgroupname=? " & " and ascno=" & 20 & "", cnt)
            cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)

            reader = cmd.ExecuteReader

            Dim source39 As New AutoCompleteStringCollection()
            While reader.Read
                source39.Add(reader(0))
                Dim str39 As String = reader(0)
                Dim result39 As New List(Of String)
                result39 = str39.Split(",").ToList
                If (reader(0) = "r1" Or reader(0) = "R1" Or reader(0) = "" Or reader(0) = " ") Then
                    ComboBox19.Hide()
                Else
                    ComboBox19.DataSource = result39
                End If


            End While
            cmbrst20.AutoCompleteCustomSource = source39

            reader.Close()
            ' ascno 21 is the last step and fills ComboBox20 and cmbrst21. Adding a twenty-second
            ' slot would need another copy of this block, since no loop drives the steps.
            cmd = New OleDbCommand("select remarks1 from testnameerp where testgroupname=? " & " and ascno=" & 21 & "", cnt)
            cmd.Parameters.AddWithValue("@testgroupname", Label23.Text)

            reader = cmd.ExecuteReader

            Dim source40 As New AutoCompleteStringCollection()
            While reader.Read
                source40.Add(reader(0))
                Dim str40 As String = reader(0)
                Dim result40 As New List(Of String)
                result40 = str40.Split(",").ToList
                If (reader(0) = "r1" Or reader(0) = "R1" Or reader(0) = "" Or reader(0) = " ") Then
                    ComboBox20.Hide()
                Else
                    ComboBox20.DataSource = result40
                End If


            End While
            ' The last reader stays open after this line until the Finally block closes it.
            cmbrst21.AutoCompleteCustomSource = source40
        Catch ex As Exception
            ' Any failure, such as a closed connection, a NULL value or a missing column, shows
            ' only the exception text. The method then returns, and controls filled by earlier
            ' steps keep their new contents.
            MsgBox(ex.Message)
        Finally
            ' This closes a reader left open when an exception struck mid-step. On a normal run
            ' the reader is already closed here, and closing a reader again does no harm.
            If reader IsNot Nothing Then reader.Close()
        End Try
    End Sub
#End Region
End Class
