' Fills the result pickers of the test report form from the testnameerp table for the test group
' that lbltestname shows. The single method testnamelink runs one query for each line number ascno
' from 1 to 21, binds the group name to each query, and reads the comma-separated remarks1 text.
' For each slot that text decides whether the matching combo box is hidden or is shown with the
' split values: combobox0 for ascno 1, then ComboBox1 through ComboBox20. From ascno 6 onward the
' raw texts also become the autocomplete source of cmbrst6 through cmbrst21. It relies on the
' connection cnt being open and on the shared cmd and reader, and all steps run in order inside
' one Try, so a failure stops the remaining slots.
Imports tortanix.connection
Imports System.Windows.Forms.ListBox
Imports System.Windows.Forms
Partial Public Class testreportformupdate
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Must run after lbltestname holds the group name, since every query binds its Text. Calling
    ''' it again re-queries all 21 slots and overwrites their data sources, but a slot with no
    ''' matching row keeps whatever visibility and items it had before.
    ''' </summary>
    Sub testnamelink()
        ' Any exception, from a closed connection to a bad value, jumps to the Catch. Slots before
        ' the failure stay updated and those after it are left untouched.
        Try
            ' The line number is joined into the SQL text as a constant, while the group name goes
            ' through the ? placeholder. cmd is replaced, not reused, for each slot.
            cmd = New OleDb.OleDbCommand("select remarks1 from testnameerp where testgroupname=?  and ascno=" & 1 & "", cnt)
            ' OleDb binds ? markers by position, so the parameter name is only a label. Adding a
            ' second ? would need its value added in the same order.
            cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
            ' ExecuteReader needs cnt to be open already. The reader goes into the shared variable
            ' so that the Catch can close it.
            reader = cmd.ExecuteReader
            ' Collects every remarks1 text for this slot, one entry per row, whole and unsplit.
            Dim list0 As New AutoCompleteStringCollection()
            While reader.Read
                ' A DBNull remarks1 cannot be converted to String, so a null row raises an
                ' exception that ends the method in the Catch.
                list0.Add(reader.Item(0))
                Dim array0 As String = reader.Item(0)
                Dim ary0 As New List(Of String)
                ' Splitting on commas gives the dropdown items. For example "Positive,Negative,
                ' Trace" becomes Positive, Negative and " Trace", keeping the leading space
                ' because nothing trims the parts.
                ary0 = array0.Split(",").ToList()
                ' Only these whole values hide the box: "r1" or "R1", empty, or a single space. A
                ' value such as "r1,Trace" or two spaces fails every test, so the box is shown
                ' with the split items.
                If reader.Item(0) = "r1" Or reader.Item(0) = "R1" Or reader.Item(0) = "" Or reader.Item(0) = " " Then
                    combobox0.Hide()
                Else
                    combobox0.Show()
                    ' When several rows match, each pass replaces the DataSource and visibility,
                    ' so the last row read decides what the box shows.
                    combobox0.DataSource = ary0
                End If
            End While
            ' Closing here frees the reader before cmd and reader are replaced for the next line
            ' number.
            reader.Close()

            ' Same steps for ascno 2. From here on the box index is one less than ascno, so ascno
            ' 2 drives ComboBox1 and ascno 21 drives ComboBox20.
            cmd = New OleDb.OleDbCommand("select remarks1 from testnameerp where testgroupname=?  and ascno=" & 2 & "", cnt)
            cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
            reader = cmd.ExecuteReader
            Dim list1 As New AutoCompleteStringCollection()
            While reader.Read
                list1.Add(reader.Item(0))
                Dim array1 As String = reader.Item(0)
                Dim ary1 As New List(Of String)
                ary1 = array1.Split(",").ToList()
                If reader.Item(0) = "r1" Or reader.Item(0) = "R1" Or reader.Item(0) = "" Or reader.Item(0) = " " Then
                    ComboBox1.Hide()
                Else
                    ComboBox1.Show()
                    ComboBox1.DataSource = ary1
                End If
            End While
            reader.Close()

            ' ascno 3 fills ComboBox2; as with slots 1 and 2, its collected texts are not handed
            ' to any control.
            cmd = New OleDb.OleDbCommand("select remarks1 from testnameerp where testgroupname=?  and ascno=" & 3 & "", cnt)
            cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
            reader = cmd.ExecuteReader
            Dim list2 As New AutoCompleteStringCollection()
            While reader.Read
                list2.Add(reader.Item(0))
                Dim array2 As String = reader.Item(0)
                Dim ary2 As New List(Of String)
                ary2 = array2.Split(",").ToList()
                If reader.Item(0) = "r1" Or reader.Item(0) = "R1" Or reader.Item(0) = "" Or reader.Item(0) = " " Then
                    ComboBox2.Hide()
                Else
                    ComboBox2.Show()
                    ComboBox2.DataSource = ary2
                End If
            End While
            reader.Close()

            cmd = New OleDb.OleDbCommand("select remarks1 from testnameerp where testgroupname=?  and ascno=" & 4 & "", cnt)
            cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
            reader = cmd.ExecuteReader
            Dim list3 As New AutoCompleteStringCollection()
            While reader.Read
                list3.Add(reader.Item(0))
                Dim array3 As String = reader.Item(0)
                Dim ary3 As New List(Of String)
                ary3 = array3.Split(",").ToList()
                If reader.Item(0) = "r1" Or reader.Item(0) = "R1" Or reader.Item(0) = "" Or reader.Item(0) = " " Then
                    ComboBox3.Hide()
                Else
                    ComboBox3.Show()
                    ComboBox3.DataSource = ary3
                End If
            End While
            reader.Close()
            cmd = New OleDb.OleDbCommand("select remarks1 from testnameerp where testgroupname=?  and ascno=" & 5 & "", cnt)
            cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
            reader = cmd.ExecuteReader
            Dim list4 As New AutoCompleteStringCollection()
            While reader.Read
                list4.Add(reader.Item(0))
                Dim array4 As String = reader.Item(0)
                Dim ary4 As New List(Of String)
                ary4 = array4.Split(",").ToList()
                If reader.Item(0) = "r1" Or reader.Item(0) = "R1" Or reader.Item(0) = "" Or reader.Item(0) = " " Then
                    ComboBox4.Hide()
                Else
                    ComboBox4.Show()
                    ComboBox4.DataSource = ary4
                End If
            End While
            reader.Close()
            ' ascno 6 is the first slot whose texts also feed autocomplete, through cmbrst6 just
            ' below. Slots 1 to 5 only set their combo boxes.
            cmd = New OleDb.OleDbCommand("select remarks1 from testnameerp where testgroupname=?  and ascno=" & 6 & "", cnt)
            cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
            reader = cmd.ExecuteReader
            Dim list5 As New AutoCompleteStringCollection()
            While reader.Read
                list5.Add(reader.Item(0))
                Dim array5 As String = reader.Item(0)
                Dim ary5 As New List(Of String)
                ary5 = array5.Split(",").ToList()
                If reader.Item(0) = "r1" Or reader.Item(0) = "R1" Or reader.Item(0) = "" Or reader.Item(0) = " " Then
                    ComboBox5.Hide()
                Else
                    ComboBox5.Show()
                    ComboBox5.DataSource = ary5
                End If
            End While
            reader.Close()


            ' From here each block's collected texts go to the cmbrst box numbered like its ascno.
            ' list5, read for ascno 6, becomes the source of cmbrst6, and so on up to list20 for
            ' cmbrst21.
            cmbrst6.AutoCompleteCustomSource = list5
            cmd = New OleDb.OleDbCommand("select remarks1 from testnameerp where testgroupname=?  and ascno=" & 7 & "", cnt)
            cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
            reader = cmd.ExecuteReader
            Dim list6 As New AutoCompleteStringCollection()
            While reader.Read
                list6.Add(reader.Item(0))
                Dim array6 As String = reader.Item(0)
                Dim ary6 As New List(Of String)
                ary6 = array6.Split(",").ToList()
                If reader.Item(0) = "r1" Or reader.Item(0) = "R1" Or reader.Item(0) = "" Or reader.Item(0) = " " Then
                    ComboBox6.Hide()
                Else
                    ComboBox6.Show()
                    ComboBox6.DataSource = ary6
                End If
            End While
            reader.Close()


            ' Assigned only after the ascno 7 reader has closed, so cmbrst7 gets the full set of
            ' texts read for that slot.
            cmbrst7.AutoCompleteCustomSource = list6
            cmd = New OleDb.OleDbCommand("select remarks1 from testnameerp where testgroupname=?  and ascno=" & 8 & "", cnt)
            cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
            reader = cmd.ExecuteReader
            Dim list7 As New AutoCompleteStringCollection()
            While reader.Read
                list7.Add(reader.Item(0))
                Dim array7 As String = reader.Item(0)
                Dim ary7 As New List(Of String)
                ary7 = array7.Split(",").ToList()
                If reader.Item(0) = "r1" Or reader.Item(0) = "R1" Or reader.Item(0) = "" Or reader.Item(0) = " " Then
                    ComboBox7.Hide()
                Else
                    ComboBox7.Show()
                    ComboBox7.DataSource = ary7
                End If
            End While
            reader.Close()


            cmbrst8.AutoCompleteCustomSource = list7
            cmd = New OleDb.OleDbCommand("select remarks1 from testnameerp where testgroupname=?  and ascno=" & 9 & "", cnt)
            cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
            reader = cmd.ExecuteReader
            Dim list8 As New AutoCompleteStringCollection()
            While reader.Read
                list8.Add(reader.Item(0))
                Dim array8 As String = reader.Item(0)
                Dim ary8 As New List(Of String)
                ary8 = array8.Split(",").ToList()
                If reader.Item(0) = "r1" Or reader.Item(0) = "R1" Or reader.Item(0) = "" Or reader.Item(0) = " " Then
                    ComboBox8.Hide()
                Else
                    ComboBox8.Show()
                    ComboBox8.DataSource = ary8
                End If
            End While
            reader.Close()


            cmbrst9.AutoCompleteCustomSource = list8
            cmd = New OleDb.OleDbCommand("select remarks1 from testnameerp where testgroupname=?  and ascno=" & 10 & "", cnt)
            cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
            reader = cmd.ExecuteReader
            Dim list9 As New AutoCompleteStringCollection()
            While reader.Read
                list9.Add(reader.Item(0))
                Dim array9 As String = reader.Item(0)
                Dim ary9 As New List(Of String)
                ary9 = array9.Split(",").ToList()
                If reader.Item(0) = "r1" Or reader.Item(0) = "R1" Or reader.Item(0) = "" Or reader.Item(0) = " " Then
                    ComboBox9.Hide()
                Else
                    ComboBox9.Show()
                    ComboBox9.DataSource = ary9
                End If
            End While
            reader.Close()


            ' list9 holds the ascno 10 texts, so cmbrst10 offers exactly what ComboBox9 was built
            ' from, but unsplit.
            cmbrst10.AutoCompleteCustomSource = list9
            cmd = New OleDb.OleDbCommand("select remarks1 from testnameerp where testgroupname=?  and ascno=" & 11 & "", cnt)
            cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
            reader = cmd.ExecuteReader
            Dim list10 As New AutoCompleteStringCollection()
            While reader.Read
                list10.Add(reader.Item(0))
                Dim array10 As String = reader.Item(0)
                Dim ary10 As New List(Of String)
                ary10 = array10.Split(",").ToList()
                If reader.Item(0) = "r1" Or reader.Item(0) = "R1" Or reader.Item(0) = "" Or reader.Item(0) = " " Then
                    ComboBox10.Hide()
                Else
                    ComboBox10.Show()
                    ComboBox10.DataSource = ary10
                End If
            End While
            reader.Close()
            ' Here the assignment follows its block directly instead of waiting until just before
            ' the next query. The order has no effect, because list10 is complete once its reader
            ' closes.
            cmbrst11.AutoCompleteCustomSource = list10

            cmd = New OleDb.OleDbCommand("select remarks1 from testnameerp where testgroupname=?  and ascno=" & 12 & "", cnt)
            cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
            reader = cmd.ExecuteReader
            Dim list11 As New AutoCompleteStringCollection()
            While reader.Read
                list11.Add(reader.Item(0))
                Dim array11 As String = reader.Item(0)
                Dim ary11 As New List(Of String)
                ary11 = array11.Split(",").ToList()
                If reader.Item(0) = "r1" Or reader.Item(0) = "R1" Or reader.Item(0) = "" Or reader.Item(0) = " " Then
                    ComboBox11.Hide()
                Else
                    ComboBox11.Show()
                    ComboBox11.DataSource = ary11
                End If
            End While
            reader.Close()
            cmbrst12.AutoCompleteCustomSource = list11

            cmd = New OleDb.OleDbCommand("select remarks1 from testnameerp where testgroupname=?  and ascno=" & 13 & "", cnt)
            cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
            reader = cmd.ExecuteReader
            Dim list12 As New AutoCompleteStringCollection()
            While reader.Read
                list12.Add(reader.Item(0))
                Dim array12 As String = reader.Item(0)
                Dim ary12 As New List(Of String)
                ary12 = array12.Split(",").ToList()
                If reader.Item(0) = "r1" Or reader.Item(0) = "R1" Or reader.Item(0) = "" Or reader.Item(0) = " " Then
                    ComboBox12.Hide()
                Else
                    ComboBox12.Show()
                    ComboBox12.DataSource = ary12
                End If
            End While
            reader.Close()
            cmbrst13.AutoCompleteCustomSource = list12
            ' ascno 14 fills ComboBox13 and, at the assignment after this block, cmbrst14.
            cmd = New OleDb.OleDbCommand("select remarks1 from testnameerp where testgroupname=?  and ascno=" & 14 & "", cnt)
            cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
            reader = cmd.ExecuteReader
            Dim list13 As New AutoCompleteStringCollection()
            While reader.Read
                list13.Add(reader.Item(0))
                Dim array13 As String = reader.Item(0)
                Dim ary13 As New List(Of String)
                ary13 = array13.Split(",").ToList()
                If reader.Item(0) = "r1" Or reader.Item(0) = "R1" Or reader.Item(0) = "" Or reader.Item(0) = " " Then
                    ComboBox13.Hide()
                Else
                    ComboBox13.Show()
                    ComboBox13.DataSource = ary13
                End If
            End While
            reader.Close()


            cmbrst14.AutoCompleteCustomSource = list13
            cmd = New OleDb.OleDbCommand("select remarks1 from testnameerp where testgroupname=?  and ascno=" & 15 & "", cnt)
            cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
            reader = cmd.ExecuteReader
            Dim list14 As New AutoCompleteStringCollection()
            While reader.Read
                list14.Add(reader.Item(0))
                Dim array14 As String = reader.Item(0)
                Dim ary14 As New List(Of String)
                ary14 = array14.Split(",").ToList()
                If reader.Item(0) = "r1" Or reader.Item(0) = "R1" Or reader.Item(0) = "" Or reader.Item(0) = " " Then
                    ComboBox14.Hide()
                Else
                    ComboBox14.Show()
                    ComboBox14.DataSource = ary14
                End If
            End While
            reader.Close()

            cmbrst15.AutoCompleteCustomSource = list14
            cmd = New OleDb.OleDbCommand("select remarks1 from testnameerp where testgroupname=?  and ascno=" & 16 & "", cnt)
            cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
            reader = cmd.ExecuteReader
            Dim list15 As New AutoCompleteStringCollection()
            While reader.Read
                list15.Add(reader.Item(0))
                Dim array15 As String = reader.Item(0)
                Dim ary15 As New List(Of String)
                ary15 = array15.Split(",").ToList()
                If reader.Item(0) = "r1" Or reader.Item(0) = "R1" Or reader.Item(0) = "" Or reader.Item(0) = " " Then
                    ComboBox15.Hide()
                Else
                    ComboBox15.Show()
                    ComboBox15.DataSource = ary15
                End If
            End While
            reader.Close()


            ' The custom list is used only when the box's AutoCompleteSource is CustomSource, and
            ' this method does not set that property.
            cmbrst16.AutoCompleteCustomSource = list15

            cmd = New OleDb.OleDbCommand("select remarks1 from testnameerp where testgroupname=?  and ascno=" & 17 & "", cnt)
            cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
            reader = cmd.ExecuteReader
            Dim list16 As New AutoCompleteStringCollection()
            While reader.Read
                list16.Add(reader.Item(0))
                Dim array16 As String = reader.Item(0)
                Dim ary16 As New List(Of String)
                ary16 = array16.Split(",").ToList()
                If reader.Item(0) = "r1" Or reader.Item(0) = "R1" Or reader.Item(0) = "" Or reader.Item(0) = " " Then
                    ComboBox16.Hide()
                Else
                    ComboBox16.Show()
                    ComboBox16.DataSource = ary16
                End If
            End While
            reader.Close()


            cmbrst17.AutoCompleteCustomSource = list16

            cmd = New OleDb.OleDbCommand("select remarks1 from testnameerp where testgroupname=?  and ascno=" & 18 & "", cnt)
            cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
            reader = cmd.ExecuteReader
            Dim list17 As New AutoCompleteStringCollection()
            While reader.Read
                list17.Add(reader.Item(0))
                Dim array17 As String = reader.Item(0)
                Dim ary17 As New List(Of String)
                ary17 = array17.Split(",").ToList()
                If reader.Item(0) = "r1" Or reader.Item(0) = "R1" Or reader.Item(0) = "" Or reader.Item(0) = " " Then
                    ComboBox17.Hide()
                Else
                    ComboBox17.Show()
                    ComboBox17.DataSource = ary17
                End If
            End While
            reader.Close()

            ' Each assignment hands over a new collection, replacing any list that cmbrst18
            ' received from an earlier call.
            cmbrst18.AutoCompleteCustomSource = list17

            cmd = New OleDb.OleDbCommand("select remarks1 from testnameerp where testgroupname=?  and ascno=" & 19 & "", cnt)
            cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
            reader = cmd.ExecuteReader
            Dim list18 As New AutoCompleteStringCollection()
            While reader.Read
                list18.Add(reader.Item(0))
                Dim array18 As String = reader.Item(0)
                Dim ary18 As New List(Of String)
                ary18 = array18.Split(",").ToList()
                If reader.Item(0) = "r1" Or reader.Item(0) = "R1" Or reader.Item(0) = "" Or reader.Item(0) = " " Then
                    ComboBox18.Hide()
                Else
                    ComboBox18.Show()
                    ComboBox18.DataSource = ary18
                End If
            End While
            reader.Close()


            cmbrst19.AutoCompleteCustomSource = list18

            cmd = New OleDb.OleDbCommand("select remarks1 from testnameerp where testgroupname=?  and ascno=" & 20 & "", cnt)
            cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
            reader = cmd.ExecuteReader
            Dim list19 As New AutoCompleteStringCollection()
            While reader.Read
                list19.Add(reader.Item(0))
                Dim array19 As String = reader.Item(0)
                Dim ary19 As New List(Of String)
                ary19 = array19.Split(",").ToList()
                If reader.Item(0) = "r1" Or reader.Item(0) = "R1" Or reader.Item(0) = "" Or reader.Item(0) = " " Then
                    ComboBox19.Hide()
                Else
                    ComboBox19.Show()
                    ComboBox19.DataSource = ary19
                End If
            End While
            reader.Close()

            cmbrst20.AutoCompleteCustomSource = list19
            ' Final slot: ascno 21 maps to ComboBox20 and, below, to cmbrst21.
            cmd = New OleDb.OleDbCommand("select remarks1 from testnameerp where testgroupname=?  and ascno=" & 21 & "", cnt)
            cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
            reader = cmd.ExecuteReader
            Dim list20 As New AutoCompleteStringCollection()
            While reader.Read
                list20.Add(reader.Item(0))
                Dim array20 As String = reader.Item(0)
                Dim ary20 As New List(Of String)
                ary20 = array20.Split(",").ToList()
                If reader.Item(0) = "r1" Or reader.Item(0) = "R1" Or reader.Item(0) = "" Or reader.Item(0) = " " Then
                    ComboBox20.Hide()
                Else
                    ComboBox20.Show()
                    ComboBox20.DataSource = ary20
                End If
            End While
            reader.Close()

            ' On success the reader is left closed, and cnt stays open for later queries.
            cmbrst21.AutoCompleteCustomSource = list20

        Catch ex As Exception
            ' reader may be the closed reader from an earlier block or from before this call, and
            ' closing an already closed reader has no effect. Closing an open one frees cnt for
            ' the next query.
            If reader IsNot Nothing Then reader.Close()
            ' Only the message is shown and the exception is not rethrown, so the caller continues
            ' as if the method had finished.
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
