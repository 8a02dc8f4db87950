' Fills a form's set of option drop-downs from the testnameerp table for the test group whose name
' is shown in lbltestname. One routine runs the same query twenty-one times, once for each ascno
' from 1 to 21. Every query goes through the class-level command cmd, reader and connection cnt,
' so cnt must already be open before the call, and each reader is closed before the next query
' reuses the field. Each remarks1 value is split on commas into the item list of the matching
' combo box, and the raw value is also gathered into an autocomplete collection, which for ascno 6
' to 21 is attached to the matching cmbrst control. Any error stops the remaining slots and is
' reported in a message box.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Drawing.Imaging
Partial Public Class testreportform
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' ascno n drives ComboBox(n-1), with combobox0 for ascno 1, and cmbrst n for the autocomplete
    ''' source. A slot with no matching row keeps whatever visibility and list its combo box had
    ''' before, so calling this again for another test group does not reset slots that the new group
    ''' lacks.
    ''' </summary>
    Sub testnamelink()
        Try
            ' One collection per ascno, s1 for ascno 1 through s21 for ascno 21. As New on the
            ' shared declaration gives each name its own new, empty instance on every call, so
            ' suggestions never carry over from a previous group.
            Dim s1, s2, s3, s4, s5, s6, s7, s8, s9, s10, s11, s12, s13, s14, s15, s16, s17, s18, s19, s20, s21 As New AutoCompleteStringCollection()

            ' The ascno number is concatenated into the SQL text as a literal, while the group
            ' name goes in as the single positional ? parameter; OleDb binds such parameters by
            ' their order in the statement, not by name.
            cmd = New OleDbCommand("select remarks1 from testnameerp where testgroupname=?  and ascno=" & 1 & "", cnt)
            ' lbltestname.Text is read again for each of the twenty-one queries, so the label must
            ' already hold the group name when this routine is called.
            cmd.Parameters.AddWithValue("?", lbltestname.Text)
            ' ExecuteReader needs cnt to be open. The reader is stored in the class field rather
            ' than a local so that the Finally block can still reach and close it if a later step
            ' throws.
            reader = cmd.ExecuteReader
            While reader.Read
                ' The raw, unsplit remarks1 text becomes the autocomplete entry. A null value in
                ' the column cannot be converted to String here, so the exception jumps to the
                ' Catch and every later ascno slot is left untouched.
                s1.Add(reader.Item(0))
                Dim mylist1 As String = reader.Item(0)
                Dim num1 As List(Of String) = New List(Of String)
                ' Splitting keeps any spaces around items, so "Normal, High" yields "Normal" and "
                ' High"; a value without commas yields a one-item list holding the whole text.
                num1 = mylist1.Split(",").ToList

                ' With VB's default binary comparison the test is case-sensitive, which is why
                ' both "r1" and "R1" are listed. Only an empty string or exactly one space count
                ' as blank here, so a value of two spaces would still show the box with a one-item
                ' list.
                If reader.Item(0) = "r1" Or reader.Item(0) = "R1" Or reader.Item(0) = "" Or reader.Item(0) = " " Then
                    ' Hiding changes only visibility; the box keeps the DataSource it had before,
                    ' which reappears if it is shown again later.
                    combobox0.Hide()
                Else
                    combobox0.Show()
                    ' Binding replaces the box's items. If a group has several rows for the same
                    ' ascno, each row rebinds in turn and the last row read decides both
                    ' visibility and items. Example: "Positive,Negative" shows the box with the
                    ' two choices "Positive" and "Negative".
                    combobox0.DataSource = num1
                End If

            End While
            ' Closing here releases the reader before the next ExecuteReader reuses the same field
            ' and connection; the Finally check depends on every normal path having closed it.
            reader.Close()
            ' Same steps for ascno 2, which feeds ComboBox1; every following block changes only
            ' the ascno literal, its collection and its target controls.
            cmd = New OleDbCommand("select remarks1 from testnameerp where testgroupname=?  and ascno=" & 2 & "", cnt)
            cmd.Parameters.AddWithValue("?", lbltestname.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                s2.Add(reader.Item(0))
                Dim mylist1 As String = reader.Item(0)
                Dim num1 As List(Of String) = New List(Of String)
                num1 = mylist1.Split(",").ToList

                If reader.Item(0) = "r1" Or reader.Item(0) = "R1" Or reader.Item(0) = "" Or reader.Item(0) = " " Then
                    ComboBox1.Hide()
                Else
                    ComboBox1.Show()
                    ComboBox1.DataSource = num1
                End If

            End While
            reader.Close()
            cmd = New OleDbCommand("select remarks1 from testnameerp where testgroupname=?  and ascno=" & 3 & "", cnt)
            cmd.Parameters.AddWithValue("?", lbltestname.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                s3.Add(reader.Item(0))
                Dim mylist1 As String = reader.Item(0)
                Dim num1 As List(Of String) = New List(Of String)
                num1 = mylist1.Split(",").ToList

                If reader.Item(0) = "r1" Or reader.Item(0) = "R1" Or reader.Item(0) = "" Or reader.Item(0) = " " Then
                    ComboBox2.Hide()
                Else
                    ComboBox2.Show()
                    ComboBox2.DataSource = num1
                End If

            End While
            reader.Close()
            cmd = New OleDbCommand("select remarks1 from testnameerp where testgroupname=?  and ascno=" & 4 & "", cnt)
            cmd.Parameters.AddWithValue("?", lbltestname.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                s4.Add(reader.Item(0))
                Dim mylist1 As String = reader.Item(0)
                Dim num1 As List(Of String) = New List(Of String)
                num1 = mylist1.Split(",").ToList

                If reader.Item(0) = "r1" Or reader.Item(0) = "R1" Or reader.Item(0) = "" Or reader.Item(0) = " " Then
                    ComboBox3.Hide()
                Else
                    ComboBox3.Show()
                    ComboBox3.DataSource = num1
                End If

            End While
            reader.Close()
            cmd = New OleDbCommand("select remarks1 from testnameerp where testgroupname=?  and ascno=" & 5 & "", cnt)
            cmd.Parameters.AddWithValue("?", lbltestname.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                s5.Add(reader.Item(0))
                Dim mylist1 As String = reader.Item(0)
                Dim num1 As List(Of String) = New List(Of String)
                num1 = mylist1.Split(",").ToList

                If reader.Item(0) = "r1" Or reader.Item(0) = "R1" Or reader.Item(0) = "" Or reader.Item(0) = " " Then
                    ComboBox4.Hide()
                Else
                    ComboBox4.Show()
                    ComboBox4.DataSource = num1
                End If

            End While
            reader.Close()
            cmd = New OleDbCommand("select remarks1 from testnameerp where testgroupname=?  and ascno=" & 6 & "", cnt)
            cmd.Parameters.AddWithValue("?", lbltestname.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                s6.Add(reader.Item(0))
                Dim mylist1 As String = reader.Item(0)
                Dim num1 As List(Of String) = New List(Of String)
                num1 = mylist1.Split(",").ToList

                If reader.Item(0) = "r1" Or reader.Item(0) = "R1" Or reader.Item(0) = "" Or reader.Item(0) = " " Then
                    ComboBox5.Hide()
                Else
                    ComboBox5.Show()
                    ComboBox5.DataSource = num1
                End If

            End While
            reader.Close()
            ' From ascno 6 onward each block ends by attaching its collection to the cmbrst
            ' control with the same number. The collection holds every raw remarks1 text read for
            ' that ascno, including hide markers such as "r1", so those also appear as
            ' suggestions.
            cmbrst6.AutoCompleteCustomSource = s6
            cmd = New OleDbCommand("select remarks1 from testnameerp where testgroupname=?  and ascno=" & 7 & "", cnt)
            cmd.Parameters.AddWithValue("?", lbltestname.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                s7.Add(reader.Item(0))
                Dim mylist1 As String = reader.Item(0)
                Dim num1 As List(Of String) = New List(Of String)
                num1 = mylist1.Split(",").ToList

                If reader.Item(0) = "r1" Or reader.Item(0) = "R1" Or reader.Item(0) = "" Or reader.Item(0) = " " Then
                    ComboBox6.Hide()
                Else
                    ComboBox6.Show()
                    ComboBox6.DataSource = num1
                End If

            End While
            reader.Close()
            cmbrst7.AutoCompleteCustomSource = s7
            cmd = New OleDbCommand("select remarks1 from testnameerp where testgroupname=?  and ascno=" & 8 & "", cnt)
            cmd.Parameters.AddWithValue("?", lbltestname.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                s8.Add(reader.Item(0))
                Dim mylist1 As String = reader.Item(0)
                Dim num1 As List(Of String) = New List(Of String)
                num1 = mylist1.Split(",").ToList

                If reader.Item(0) = "r1" Or reader.Item(0) = "R1" Or reader.Item(0) = "" Or reader.Item(0) = " " Then
                    ComboBox7.Hide()
                Else
                    ComboBox7.Show()
                    ComboBox7.DataSource = num1
                End If

            End While
            reader.Close()
            cmbrst8.AutoCompleteCustomSource = s8
            cmd = New OleDbCommand("select remarks1 from testnameerp where testgroupname=?  and ascno=" & 9 & "", cnt)
            cmd.Parameters.AddWithValue("?", lbltestname.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                s9.Add(reader.Item(0))
                Dim mylist1 As String = reader.Item(0)
                Dim num1 As List(Of String) = New List(Of String)
                num1 = mylist1.Split(",").ToList

                If reader.Item(0) = "r1" Or reader.Item(0) = "R1" Or reader.Item(0) = "" Or reader.Item(0) = " " Then
                    ComboBox8.Hide()
                Else
                    ComboBox8.Show()
                    ComboBox8.DataSource = num1
                End If

            End While
            reader.Close()
            cmbrst9.AutoCompleteCustomSource = s9
            cmd = New OleDbCommand("select remarks1 from testnameerp where testgroupname=?  and ascno=" & 10 & "", cnt)
            cmd.Parameters.AddWithValue("?", lbltestname.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                s10.Add(reader.Item(0))
                Dim mylist1 As String = reader.Item(0)
                Dim num1 As List(Of String) = New List(Of String)
                num1 = mylist1.Split(",").ToList

                If reader.Item(0) = "r1" Or reader.Item(0) = "R1" Or reader.Item(0) = "" Or reader.Item(0) = " " Then
                    ComboBox9.Hide()
                Else
                    ComboBox9.Show()
                    ComboBox9.DataSource = num1
                End If

            End While
            reader.Close()
            cmbrst10.AutoCompleteCustomSource = s10
            cmd = New OleDbCommand("select remarks1 from testnameerp where testgroupname=?  and ascno=" & 11 & "", cnt)
            cmd.Parameters.AddWithValue("?", lbltestname.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                s11.Add(reader.Item(0))
                Dim mylist1 As String = reader.Item(0)
                Dim num1 As List(Of String) = New List(Of String)
                num1 = mylist1.Split(",").ToList

                If reader.Item(0) = "r1" Or reader.Item(0) = "R1" Or reader.Item(0) = "" Or reader.Item(0) = " " Then
                    ComboBox10.Hide()
                Else
                    ComboBox10.Show()
                    ComboBox10.DataSource = num1
                End If

            End While
            reader.Close()
            cmbrst11.AutoCompleteCustomSource = s11
            cmd = New OleDbCommand("select remarks1 from testnameerp where testgroupname=?  and ascno=" & 12 & "", cnt)
            cmd.Parameters.AddWithValue("?", lbltestname.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                s12.Add(reader.Item(0))
                Dim mylist1 As String = reader.Item(0)
                Dim num1 As List(Of String) = New List(Of String)
                num1 = mylist1.Split(",").ToList

                If reader.Item(0) = "r1" Or reader.Item(0) = "R1" Or reader.Item(0) = "" Or reader.Item(0) = " " Then
                    ComboBox11.Hide()
                Else
                    ComboBox11.Show()
                    ComboBox11.DataSource = num1
                End If

            End While
            reader.Close()
            cmbrst12.AutoCompleteCustomSource = s12
            cmd = New OleDbCommand("select remarks1 from testnameerp where testgroupname=?  and ascno=" & 13 & "", cnt)
            cmd.Parameters.AddWithValue("?", lbltestname.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                s13.Add(reader.Item(0))
                Dim mylist1 As String = reader.Item(0)
                Dim num1 As List(Of String) = New List(Of String)
                num1 = mylist1.Split(",").ToList

                If reader.Item(0) = "r1" Or reader.Item(0) = "R1" Or reader.Item(0) = "" Or reader.Item(0) = " " Then
                    ComboBox12.Hide()
                Else
                    ComboBox12.Show()
                    ComboBox12.DataSource = num1
                End If

            End While
            reader.Close()
            cmbrst13.AutoCompleteCustomSource = s13
            cmd = New OleDbCommand("select remarks1 from testnameerp where testgroupname=?  and ascno=" & 14 & "", cnt)
            cmd.Parameters.AddWithValue("?", lbltestname.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                s14.Add(reader.Item(0))
                Dim mylist1 As String = reader.Item(0)
                Dim num1 As List(Of String) = New List(Of String)
                num1 = mylist1.Split(",").ToList

                If reader.Item(0) = "r1" Or reader.Item(0) = "R1" Or reader.Item(0) = "" Or reader.Item(0) = " " Then
                    ComboBox13.Hide()
                Else
                    ComboBox13.Show()
                    ComboBox13.DataSource = num1
                End If

            End While
            reader.Close()
            cmbrst14.AutoCompleteCustomSource = s14
            cmd = New OleDbCommand("select remarks1 from testnameerp where testgroupname=?  and ascno=" & 15 & "", cnt)
            cmd.Parameters.AddWithValue("?", lbltestname.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                s15.Add(reader.Item(0))
                Dim mylist1 As String = reader.Item(0)
                Dim num1 As List(Of String) = New List(Of String)
                num1 = mylist1.Split(",").ToList

                If reader.Item(0) = "r1" Or reader.Item(0) = "R1" Or reader.Item(0) = "" Or reader.Item(0) = " " Then
                    ComboBox14.Hide()
                Else
                    ComboBox14.Show()
                    ComboBox14.DataSource = num1
                End If

            End While
            reader.Close()
            cmbrst15.AutoCompleteCustomSource = s15
            cmd = New OleDbCommand("select remarks1 from testnameerp where testgroupname=?  and ascno=" & 16 & "", cnt)
            cmd.Parameters.AddWithValue("?", lbltestname.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                s16.Add(reader.Item(0))
                Dim mylist1 As String = reader.Item(0)
                Dim num1 As List(Of String) = New List(Of String)
                num1 = mylist1.Split(",").ToList

                If reader.Item(0) = "r1" Or reader.Item(0) = "R1" Or reader.Item(0) = "" Or reader.Item(0) = " " Then
                    ComboBox15.Hide()
                Else
                    ComboBox15.Show()
                    ComboBox15.DataSource = num1
                End If

            End While
            reader.Close()
            cmbrst16.AutoCompleteCustomSource = s16
            cmd = New OleDbCommand("select remarks1 from testnameerp where testgroupname=?  and ascno=" & 17 & "", cnt)
            cmd.Parameters.AddWithValue("?", lbltestname.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                s17.Add(reader.Item(0))
                Dim mylist1 As String = reader.Item(0)
                Dim num1 As List(Of String) = New List(Of String)
                num1 = mylist1.Split(",").ToList

                If reader.Item(0) = "r1" Or reader.Item(0) = "R1" Or reader.Item(0) = "" Or reader.Item(0) = " " Then
                    ComboBox16.Hide()
                Else
                    ComboBox16.Show()
                    ComboBox16.DataSource = num1
                End If

            End While
            reader.Close()
            cmbrst17.AutoCompleteCustomSource = s17
            cmd = New OleDbCommand("select remarks1 from testnameerp where testgroupname=?  and ascno=" & 18 & "", cnt)
            cmd.Parameters.AddWithValue("?", lbltestname.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                s18.Add(reader.Item(0))
                Dim mylist1 As String = reader.Item(0)
                Dim num1 As List(Of String) = New List(Of String)
                num1 = mylist1.Split(",").ToList

                If reader.Item(0) = "r1" Or reader.Item(0) = "R1" Or reader.Item(0) = "" Or reader.Item(0) = " " Then
                    ComboBox17.Hide()
                Else
                    ComboBox17.Show()
                    ComboBox17.DataSource = num1
                End If

            End While
            reader.Close()
            cmbrst18.AutoCompleteCustomSource = s18
            cmd = New OleDbCommand("select remarks1 from testnameerp where testgroupname=?  and ascno=" & 19 & "", cnt)
            cmd.Parameters.AddWithValue("?", lbltestname.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                s19.Add(reader.Item(0))
                Dim mylist1 As String = reader.Item(0)
                Dim num1 As List(Of String) = New List(Of String)
                num1 = mylist1.Split(",").ToList

                If reader.Item(0) = "r1" Or reader.Item(0) = "R1" Or reader.Item(0) = "" Or reader.Item(0) = " " Then
                    ComboBox18.Hide()
                Else
                    ComboBox18.Show()
                    ComboBox18.DataSource = num1
                End If

            End While
            reader.Close()
            cmbrst19.AutoCompleteCustomSource = s19
            cmd = New OleDbCommand("select remarks1 from testnameerp where testgroupname=?  and ascno=" & 20 & "", cnt)
            cmd.Parameters.AddWithValue("?", lbltestname.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                s20.Add(reader.Item(0))
                Dim mylist1 As String = reader.Item(0)
                Dim num1 As List(Of String) = New List(Of String)
                num1 = mylist1.Split(",").ToList

                If reader.Item(0) = "r1" Or reader.Item(0) = "R1" Or reader.Item(0) = "" Or reader.Item(0) = " " Then
                    ComboBox19.Hide()
                Else
                    ComboBox19.Show()
                    ComboBox19.DataSource = num1
                End If

            End While
            reader.Close()
            cmbrst20.AutoCompleteCustomSource = s20
            ' Last slot handled, ascno 21; rows with any higher ascno for the group are never read
            ' by this routine.
            cmd = New OleDbCommand("select remarks1 from testnameerp where testgroupname=?  and ascno=" & 21 & "", cnt)
            cmd.Parameters.AddWithValue("?", lbltestname.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                s21.Add(reader.Item(0))
                Dim mylist1 As String = reader.Item(0)
                Dim num1 As List(Of String) = New List(Of String)
                num1 = mylist1.Split(",").ToList

                If reader.Item(0) = "r1" Or reader.Item(0) = "R1" Or reader.Item(0) = "" Or reader.Item(0) = " " Then
                    ' For this last slot, ComboBox20 follows the same rule as the others: hidden
                    ' for "r1", "R1", an empty string or a single space, shown with the split list
                    ' otherwise.
                    ComboBox20.Hide()
                Else
                    ComboBox20.Show()
                    ComboBox20.DataSource = num1
                End If

            End While
            reader.Close()
            ' On the normal path the routine ends here with all twenty-one readers already closed,
            ' so the Finally check finds nothing open.
            cmbrst21.AutoCompleteCustomSource = s21

        Catch ex As Exception
            ' Only the message text is shown. Slots processed before the error keep their new
            ' lists and visibility, while later slots keep their old state, so the form can be
            ' left partly refreshed.
            MsgBox(ex.Message)
        Finally
            ' Covers the failure path, where the reader opened by the failing block would
            ' otherwise stay open in the shared field; the IsNot Nothing test also handles a
            ' failure before the first reader is assigned.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
        End Try
    End Sub
End Class
