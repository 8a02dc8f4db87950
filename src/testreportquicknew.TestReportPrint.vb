' Builds a printable lab test report and handles the form controls that load, fill and delete
' saved test results. testreportprint empties the reporta staging table, reads company details and
' optional group remarks, then inserts one reporta row per grid row before opening the printshow
' preview. DataGridView1 is the shared state: cmbtestregnumber_SelectedIndexChanged and
' ComboBox1_SelectedIndexChanged fill it from saved or template tables, and testreportprint reads
' it back by fixed cell positions. All queries share the class-level cmd, reader and cnt, and each
' reader is closed before the next command on cnt runs.
Imports System.Data.OleDb

Partial Public Class testreportquicknew
    Inherits Form

    ''' <summary>
    ''' Expects cnt to be open already, since no Open call is made here. The delete must come first
    ''' so the preview only sees rows written by this call.
    ''' </summary>
    Sub testreportprint()
        ' The delete has no filter, so every earlier reporta row is removed, whoever wrote it.
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        ' Result cells holding the text "0" are turned into a single space so a zero prints as
        ' blank.
        For k1 = 0 To DataGridView1.Rows.Count - 1 Step +1
            If DataGridView1.Rows(k1).Cells(8).Value = "0" Then
                DataGridView1.Rows(k1).Cells(8).Value = " "
            End If
            If DataGridView1.Rows(k1).Cells(8).Value = "0" Then
                DataGridView1.Rows(k1).Cells(8).Value = " "
            End If
        Next k1

        ' If several company rows match, the last one read wins; if none match, add1 through
        ' mobile1 keep whatever they held before.
        cmd = New OleDbCommand("select * from companyinfo where companyname=?", cnt)
        cmd.Parameters.AddWithValue("?", login.ComboBox1.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            add1 = reader.Item(1)
            add2 = reader.Item(2)
            email = reader.Item(7)
            website = reader.Item(8)
            regno = reader.Item(9)
            mobile1 = reader.Item(10)
        End While
        reader.Close()
     
        ' Remarks are read only when automatic remarks printing is checked; otherwise rm1 to rm10
        ' keep their earlier values and are still written into every row below.
        If chkremarksprintauto.Checked = True Then
            cmd = New OleDbCommand("select testremarks1,testremarks2,testremarks3,testremarks4,testremarks5,testremarks6,testremarks7,testremarks8,testremarks9,testremarks10 from testremarks where testgroup=?", cnt)
            cmd.Parameters.AddWithValue("?", txttestname.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                rm1 = reader.Item(0)
                rm2 = reader.Item(1)
                rm3 = reader.Item(2)
                rm4 = reader.Item(3)
                rm5 = reader.Item(4)
                rm6 = reader.Item(5)
                rm7 = reader.Item(6)
                rm8 = reader.Item(7)
                rm9 = reader.Item(8)
                rm10 = reader.Item(9)
            End While
            reader.Close()

        End If

        ' An empty grid gets one blank row so the loop below still inserts one reporta row
        ' carrying the patient and company fields.
        If DataGridView1.Rows.Count = 0 Then
            DataGridView1.Rows.Add()
        End If

        For k = 0 To DataGridView1.Rows.Count - 1 Step +1
            ' Looks up method remarks by parameter name; when nothing matches, methodprint keeps
            ' the value from the previous row.
            cmd = New OleDbCommand("select remarks from testnamedetail where parameter=?", cnt)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(k).Cells(0).Value)
            reader = cmd.ExecuteReader
            While reader.Read
                methodprint = reader.Item(0)
            End While
            reader.Close()
            ' Cell 10 holds the printed parameter name. For example, a row with cell 1 "0" and
            ' cell 8 "0000" named HAEMATOLOGY prints as "<b>HAEMATOLOGY</b>".
            DataGridView1.Rows(k).Cells(10).Value = DataGridView1.Rows(k).Cells(0).Value
            If DataGridView1.Rows(k).Cells(1).Value = "0" And DataGridView1.Rows(k).Cells(8).Value = "0000" Then
                DataGridView1.Rows(k).Cells(10).Value = "<b>" & DataGridView1.Rows(k).Cells(0).Value & "</b>"
            End If

            ' OleDb binds ? markers by position only, so the column list, markers and AddWithValue
            ' calls must stay aligned. The first 19 markers fill r1 to r14 and r16 to r20. The 12
            ' literals fill r21 to r32, and 'No Remarks' fills r43. The remaining 22 markers take
            ' the later 22 parameters in order. r15 is not written.
            cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34,r35,r36,r37,r38,r39,r40,r60,r41,r42,r43,r44,r45,r46,r47,r48,r49,r50,r51,r52,r53,r54) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,0,0,0,0,0,0,0,0,04,3,02,01,?,?,?,?,?,?,?,?,?,?,?,'No Remarks',?,?,?,?,?,?,?,?,?,?,?)", cnt)
            cmd.Parameters.AddWithValue("?", homepage.Labelcompany.Text)
            cmd.Parameters.AddWithValue("?", "" & add1)
            cmd.Parameters.AddWithValue("?", "" & add2)
            cmd.Parameters.AddWithValue("?", txtentryno.Text)
            cmd.Parameters.AddWithValue("?", txtcollectiondate.Text)
            cmd.Parameters.AddWithValue("?", txtregno.Text)
            cmd.Parameters.AddWithValue("?", txtpatient.Text)
            cmd.Parameters.AddWithValue("?", txtaddress.Text)
            ' Age and its unit are joined with a space, so "35" and "YEAR" become "35 YEAR".
            cmd.Parameters.AddWithValue("?", txtage.Text & " " & txtyearday.Text)
            cmd.Parameters.AddWithValue("?", txtgender.Text)
            cmd.Parameters.AddWithValue("?", txtrefby.Text)
            cmd.Parameters.AddWithValue("?", txttestname.Text)
            cmd.Parameters.AddWithValue("?", txtgroupname.Text)
            ' Prefixing "" turns a Nothing cell into an empty string, so these parameters never
            ' receive a null.
            cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(k).Cells(0).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(k).Cells(2).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(k).Cells(1).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(k).Cells(8).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(k).Cells(10).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(k).Cells(11).Value)
            cmd.Parameters.AddWithValue("?", "" & email)
            cmd.Parameters.AddWithValue("?", "" & website)
            cmd.Parameters.AddWithValue("?", "" & regno)
            cmd.Parameters.AddWithValue("?", "" & mobile1)
            cmd.Parameters.AddWithValue("?", "" & parameter1)
            cmd.Parameters.AddWithValue("?", "" & parameter2)
            cmd.Parameters.AddWithValue("?", "" & splreport)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(k).Cells(14).Value)
            ' Unlike the other cells, cell 9 is sent as DBNull when it is Nothing, because If
            ' returns its second argument only when the first is Nothing.
            cmd.Parameters.AddWithValue("?", If(DataGridView1.Rows(k).Cells(9).Value, DBNull.Value))
            cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(k).Cells(6).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(k).Cells(7).Value)
            cmd.Parameters.AddWithValue("?", "" & methodprint)
            cmd.Parameters.AddWithValue("?", "" & rm1)
            cmd.Parameters.AddWithValue("?", "" & rm2)
            cmd.Parameters.AddWithValue("?", "" & rm3)
            cmd.Parameters.AddWithValue("?", "" & rm4)
            cmd.Parameters.AddWithValue("?", "" & rm5)
            cmd.Parameters.AddWithValue("?", "" & rm6)
            cmd.Parameters.AddWithValue("?", "" & rm7)
            cmd.Parameters.AddWithValue("?", "" & rm8)
            cmd.Parameters.AddWithValue("?", "" & rm9)
            cmd.Parameters.AddWithValue("?", "" & rm10)
            cmd.ExecuteNonQuery()
        Next k

        ' The mobile number and format name are copied into the preview before Show so it can use
        ' them on display. As an owned form it stays in front of this form and closes with it.
        printshow.txtmobno.Text = txtpateintmob.Text
        printshow.Label1printshow.Text = cmbformatname.Text
        Me.AddOwnedForm(printshow)
        printshow.Show()
    End Sub
    Private Sub CheckBox4_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox4.CheckedChanged
        ' Both group boxes follow the checkbox together.
        If CheckBox4.Checked = True Then
            GroupBox2.Show()
            GroupBox5.Show()
        Else
            GroupBox2.Hide()
            GroupBox5.Hide()
        End If
    End Sub

    Private Sub txtrefby_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs)
        ' Enter moves focus to the gender box; other keys do nothing.
        If e.KeyCode = Keys.Enter Then
            txtgender.Select()
        Else

        End If
    End Sub

    Private Sub txtrefby_TextChanged(sender As System.Object, e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Works only in update mode. It swaps the action buttons, resets the fields, then loads the
    ''' saved header and detail rows for the chosen number. Any failure is shown in a message box
    ''' and may leave the form partly filled.
    ''' </summary>
    Private Sub cmbtestregnumber_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)
        If chkupdate.Checked = True Then
            Button5.Hide()
            Button3.Show()
            Button4.Show()
            Try
                txtentryno.Text = 0
                txtcollectiondate.Text = " "
                txtrefby.Text = " "
                txtpatient.Text = " "
                txtaddress.Text = " "
                txtage.Text = 0
                txtgender.Text = " "
                txtregno.Text = 0
                txttestname.Text = " "
                txtregno.Text = 0
                Dim ds As New DataSet
                Dim q As String = "select * from newtestdonereport where reportregno=?"
                Dim da As New OleDb.OleDbDataAdapter(q, cnt)
                da.SelectCommand.Parameters.AddWithValue("?", cmbtestregnumber.Text)
                Dim cbr As New OleDb.OleDbCommandBuilder(da)
                da.Fill(ds, "newtestdonereport")
                txtentryno.Text = cmbtestregnumber.Text
                ' Only the first matching header row is used. When no row matches, Rows(0) throws
                ' and the Catch below reports it.
                txtcollectiondate.Text = ds.Tables(0).Rows(0).Item(2)
                txtrefby.Text = ds.Tables(0).Rows(0).Item(4)
                txtpatient.Text = ds.Tables(0).Rows(0).Item(6)
                txtaddress.Text = ds.Tables(0).Rows(0).Item(7)
                txtage.Text = ds.Tables(0).Rows(0).Item(13)
                txtgender.Text = ds.Tables(0).Rows(0).Item(14)
                txtregno.Text = ds.Tables(0).Rows(0).Item(21)
                txttestname.Text = ds.Tables(0).Rows(0).Item(20)
                ' txtregno ends with header column 1, and the zero-parameter lookup below reads
                ' this value.
                txtregno.Text = ds.Tables(0).Rows(0).Item(1)
                DataGridView1.Rows.Clear()
                cmd = New OleDbCommand("select * from newtestdonedetail where testdonreg=? order by ascno asc", cnt)
                cmd.Parameters.AddWithValue("?", cmbtestregnumber.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    ' Fills twelve grid cells in saved column order. Cell 10 receives column 0
                    ' again, the same name testreportprint later places there.
                    DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(9), reader.Item(0), reader.Item(11))
                End While
                reader.Close()

                ' Cell 13 becomes 1 when testnamezeropara has a row for this test id and parameter
                ' whose first column is not null; otherwise it stays 0. Val yields 0 for a
                ' non-numeric test id.
                For k1 = 0 To DataGridView1.Rows.Count - 1 Step +1
                    DataGridView1.Rows(k1).Cells(13).Value = 0
                    cmd = New OleDbCommand("select * from testnamezeropara where testidno=? and parametername=?", cnt)
                    cmd.Parameters.AddWithValue("?", Val(txtregno.Text))
                    cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(k1).Cells(0).Value)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If IsDBNull(reader.Item(0)) = True Then
                            DataGridView1.Rows(k1).Cells(13).Value = 0
                        Else
                            DataGridView1.Rows(k1).Cells(13).Value = 1
                        End If
                    End While
                    reader.Close()

                Next k1

                DataGridView1selecttest.Rows.Clear()
                ' A format name of "0" is replaced with the default "testreport".
                If cmbformatname.Text = "0" Then
                    cmbformatname.Text = "testreport"
                End If


            Catch err As Exception
                MsgBox(err.Message)
            End Try

        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the grid from the testnameerp template for the test in ComboBox1, picking the value
    ''' and range columns by gender. Each branch reads DataGridView1selecttest.CurrentRow, so that
    ''' grid needs a current row. Any gender text other than the four handled leaves the grid empty.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)
        DataGridView1.Rows.Clear()
        If txtgender.Text = "Male" Then
            cmd = New OleDbCommand("select * from testnameerp where testname=?  order by ascno asc", cnt)
            cmd.Parameters.AddWithValue("?", ComboBox1.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                ' The Male branch fills cells 9 to 11 with columns 1, 2 and "@", while the other
                ' branches use columns 6, 7 and 8.
                DataGridView1.Rows.Add(reader.Item(3), reader.Item(6), reader.Item(5), txtentryno.Text, DataGridView1selecttest.CurrentRow.Cells(2).Value, txtregno.Text, reader.Item(7), reader.Item(8), reader.Item(4), reader.Item(1), reader.Item(2), "@")
            End While
            reader.Close()
        End If
        If txtgender.Text = "Female" Then
            cmd = New OleDbCommand("select * from testnameerp where testname=?  order by ascno asc", cnt)
            cmd.Parameters.AddWithValue("?", ComboBox1.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                ' Female takes its value and range from columns 9 to 11, Child Male from 12 to 14
                ' and Child Female from 15 to 17. Male uses 6 to 8.
                DataGridView1.Rows.Add(reader.Item(3), reader.Item(9), reader.Item(5), txtentryno.Text, DataGridView1selecttest.CurrentRow.Cells(2).Value, txtregno.Text, reader.Item(10), reader.Item(11), reader.Item(4), reader.Item(6), reader.Item(7), reader.Item(8))
            End While
            reader.Close()
        End If
        If txtgender.Text = "Child Male" Then
            cmd = New OleDbCommand("select * from testnameerp where testname=?  order by ascno asc", cnt)
            cmd.Parameters.AddWithValue("?", ComboBox1.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1.Rows.Add(reader.Item(3), reader.Item(12), reader.Item(5), txtentryno.Text, DataGridView1selecttest.CurrentRow.Cells(2).Value, txtregno.Text, reader.Item(13), reader.Item(14), reader.Item(4), reader.Item(6), reader.Item(7), reader.Item(8))
            End While
            reader.Close()
        End If
        If txtgender.Text = "Child Female" Then
            cmd = New OleDbCommand("select * from testnameerp where testname=?  order by ascno asc", cnt)
            cmd.Parameters.AddWithValue("?", ComboBox1.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1.Rows.Add(reader.Item(3), reader.Item(15), reader.Item(5), txtentryno.Text, DataGridView1selecttest.CurrentRow.Cells(2).Value, txtregno.Text, reader.Item(16), reader.Item(17), reader.Item(4), reader.Item(6), reader.Item(7), reader.Item(8))
            End While
            reader.Close()
        End If
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs)
        ' The header and its detail rows are deleted without confirmation, keyed on the number
        ' currently in cmbtestregnumber.
        cmd = New OleDbCommand("delete from newtestdonereport where reportregno=?", cnt)
        cmd.Parameters.AddWithValue("?", cmbtestregnumber.Text)
        cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("delete from newtestdonedetail where testdonreg=?", cnt)
        cmd.Parameters.AddWithValue("?", cmbtestregnumber.Text)
        cmd.ExecuteNonQuery()
        DataGridView1.Rows.Clear()
        MsgBox("<--- Success Delete --->")
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As System.Object, e As System.EventArgs)
        ' The saved-report number can be picked only while this option is selected.
        If RadioButton2.Checked = True Then
            cmbtestregnumber.Enabled = True
            cmbtestregnumber.Select()
        Else
            cmbtestregnumber.Enabled = False
        End If
    End Sub

    Private Sub CheckBox2_CheckedChanged(sender As System.Object, e As System.EventArgs)
        ' The format combo is locked while advance printing is on.
        If chkadvanceprinton.Checked = True Then
            cmbformatname.Enabled = False
        Else
            cmbformatname.Enabled = True
        End If
    End Sub

    Private Sub DataGridView2_CellClick1(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub DataGridView2_CellContentClick_1(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs)
        ' Owning the booking report keeps it in front of this form.
        Me.AddOwnedForm(Testbookingreport)
        Testbookingreport.Show()
    End Sub

    Private Sub DataGridView2_CellClick2(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs)
        ' Any click on a DataGridView2 cell reloads the single test.
        reportupdatesingletest()
    End Sub

    Private Sub DataGridView2_CellContentClick_2(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs)
        ' A missing gender or the text "YEAR" only triggers a warning; the handler still goes on
        ' to load or clear the grid.
        If txtgender.Text = "" Or txtgender.Text = "YEAR" Then
            MsgBox("<--- Please Check Patient Gender --->")
            txtgender.Select()
        End If

        If DataGridView2.CurrentRow.Selected = True Then
            ' Cell 6 may hold a Boolean or a number, so both True and 1 count as selected. An
            ' unselected test clears the result grid.
            If DataGridView2.CurrentRow.Cells(6).Value = True Or DataGridView2.CurrentRow.Cells(6).Value = 1 Then
                reportupdatesingletest()
            Else
                DataGridView1.Rows.Clear()
            End If
        End If
    End Sub

    Private Sub txtcollectiondate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtcollectiondate.KeyDown, txtgender.KeyDown, txtreportdate.KeyDown
        ' Enter in any of the three boxes sends Tab, moving focus to the next control in tab
        ' order.
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub
End Class
