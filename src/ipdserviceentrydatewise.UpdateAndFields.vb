' Saves the service grid's per-row ascno values back to ipdservice, stamps the Ayushman OPD number
' on the bill, then rebuilds the reporta table as a print source and opens the viewer form.
' Button3_Click works through the shared cmd and cnt fields in a fixed order: database updates, a
' call to ipdserviceedit, clearing reporta, one insert per service row, then table-wide updates
' built from DataGridView4. cnt must already be open, because every command is run on it directly.
' The other handlers toggle controls, switch between the two registration combos, or move focus
' when Enter is pressed.
Imports System.Data.OleDb
Partial Public Class ipdserviceentrydatewise
    Inherits System.Windows.Forms.Form

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim i, j, k As Integer
        j = 0
        ' k is Rows.Count - 1, so an empty grid gives k = -1 and the loop body never runs.
        k = DataGridView1ipd.Rows.Count - 1

        For i = j To k
            ' OleDb ignores parameter names and binds "?" by position, so the four AddWithValue
            ' calls must stay in the same order as the placeholders.
            cmd = New OleDbCommand("update ipdservice set ascno=? where regnoipd=? and regbillno=? and servicename=?", cnt)
            ' Joining the cell to "" turns an empty (Nothing) cell into an empty string instead of
            ' a null parameter.
            cmd.Parameters.AddWithValue("?", "" & DataGridView1ipd.Rows(i).Cells(12).Value)
            cmd.Parameters.AddWithValue("?", txtregno.Text)
            cmd.Parameters.AddWithValue("?", txtregmaxbillno.Text)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1ipd.Rows(i).Cells(0).Value)
            cmd.ExecuteNonQuery()

        Next
        ' ipdserviceedit runs after the ascno updates and before the Ayushman update below.
        ipdserviceedit()
        ' This update has no servicename filter, so every service line of this registration and
        ' bill gets the same Ayushman OPD number.
        cmd = New OleDbCommand("update ipdservice set ayushmanopdno=? where regnoipd=? and regbillno=?", cnt)
        cmd.Parameters.AddWithValue("?", txtayshmanopdno.Text)
        cmd.Parameters.AddWithValue("?", txtregno.Text)
        cmd.Parameters.AddWithValue("?", txtregmaxbillno.Text)
        cmd.ExecuteNonQuery()
        ' reporta is emptied first because the later UPDATE statements have no WHERE clause and
        ' would otherwise also change rows left from an earlier print.
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()

        Dim iJAY, JJAY, kjay As Integer
        iJAY = 0
        JJAY = DataGridView1ipd.Rows.Count - 1

        For kjay = iJAY To JJAY

            ' Of 46 columns, 37 are parameters and the rest are literals: r24 gets '', r25 to r30
            ' get 0, and r40 gets '0' until the updates below overwrite them. r15 is skipped. r60
            ' gets the 1-based row number pasted into the SQL, so grid row 0 gives r60 = 1.
            cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34,r35,r36,r37,r38,r39,r40,r41,r42,r43,r44,r45,r46,r60) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,'',0,0,0,0,0,0,?,?,?,?,?,?,?,?,?,'0',?,?,?,?,?,?," & kjay + 1 & ")", cnt)
            ' The array order must match the placeholders. Its first 22 values fill r1 to r14 and
            ' r16 to r23, the next 9 fill r31 to r39, and the last 6 fill r41 to r46.
            For Each value As Object In New Object() {homepage.Labelcompany.Text, homepage.Labeladd1.Text, homepage.Labeladd2.Text, txtname.Text, txtage.Text, txtgender.Text, txtadmitdate.Text, txtaddress.Text, txtregno.Text, txtipdno.Text, txtdoctorconsult.Text, txtmobileno.Text, txtroomname.Text, txtparentname.Text, txtpayment.Text, txtcategory.Text, _
                    "" & DataGridView1ipd.Rows(kjay).Cells(7).Value, "" & DataGridView1ipd.Rows(kjay).Cells(0).Value, "" & DataGridView1ipd.Rows(kjay).Cells(1).Value, "" & DataGridView1ipd.Rows(kjay).Cells(2).Value, "" & DataGridView1ipd.Rows(kjay).Cells(3).Value, "" & DataGridView1ipd.Rows(kjay).Cells(4).Value, _
                    txtamounttotal.Text, txtpay.Text, txtdues.Text, homepage.lblemailid.Text, homepage.lblwebsite.Text, homepage.lblregno.Text, homepage.lblmobileno1.Text, txtayshmanopdno.Text, txtmanualregno.Text, _
                    homepage.Label2user.Text, Label31.Text, DateTimePicker1.Value.ToString("yyyy") & "/" & txtregmaxbillno.Text & "/" & txtregno.Text, txtregmaxbillno.Text, DateTimePicker1.Text, Label9.Text}
                ' A new command is built for each grid row, so parameters never pile up across
                ' rows.
                cmd.Parameters.AddWithValue("?", value)
            Next
            cmd.ExecuteNonQuery()
        Next
        ' Each string collects one column of DataGridView4 with a line break after every value, so
        ' every line of that column can print in a single report field.
        Dim testsname, sampelwise, sampelcollected, sampelname, rate, registrationno, testwise As String
        testsname = ""
        sampelwise = ""
        sampelcollected = ""
        sampelname = ""
        rate = ""
        registrationno = ""
        testwise = ""
        Dim i4, j4, k4 As Integer
        j4 = 0
        ' With no rows, k4 is -1 and all seven strings stay empty.
        k4 = DataGridView4.Rows.Count - 1
        For i4 = j4 To k4
            ' For rows "A" and "B", testsname becomes "A", newline, "B", newline, ending with a
            ' trailing line break.
            testsname = testsname & DataGridView4.Rows(i4).Cells(0).Value & vbNewLine
            sampelwise = sampelwise & DataGridView4.Rows(i4).Cells(1).Value & vbNewLine
            sampelcollected = sampelcollected & DataGridView4.Rows(i4).Cells(2).Value & vbNewLine
            sampelname = sampelname & DataGridView4.Rows(i4).Cells(3).Value & vbNewLine
            rate = rate & DataGridView4.Rows(i4).Cells(4).Value & vbNewLine
            registrationno = registrationno & DataGridView4.Rows(i4).Cells(5).Value & vbNewLine
            testwise = testwise & DataGridView4.Rows(i4).Cells(6).Value & vbNewLine

        Next
        ' These UPDATEs have no WHERE clause, so every reporta row inserted above gets the same
        ' full lists, replacing the literal zeros in r25 to r30 and r40.
        cmd = New OleDbCommand("update reporta set r25=?", cnt)
        cmd.Parameters.AddWithValue("?", testsname)
        cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("UPDATE reporta SET r26=?", cnt)
        cmd.Parameters.AddWithValue("?", sampelwise)
        cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("UPDATE reporta SET r27=?", cnt)
        cmd.Parameters.AddWithValue("?", sampelcollected)
        cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("UPDATE reporta SET r28=?", cnt)
        cmd.Parameters.AddWithValue("?", sampelname)
        cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("UPDATE reporta SET r29=?", cnt)
        cmd.Parameters.AddWithValue("?", rate)
        cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("UPDATE reporta SET r30=?", cnt)
        cmd.Parameters.AddWithValue("?", registrationno)
        cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("UPDATE reporta SET r40=?", cnt)
        cmd.Parameters.AddWithValue("?", testwise)
        cmd.ExecuteNonQuery()
        ' Making the viewer an owned form keeps it above this form and closes and minimizes it
        ' together with this form. It is shown only after all reporta writes have run.
        Me.AddOwnedForm(ipdserviceviewdatewise)
        ipdserviceviewdatewise.Show()

    End Sub

    ''' <summary>
    ''' The test-wise grid is shown only while CheckBox2 is ticked.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked Then
            DataGridView3testwise.Show()
        Else
            DataGridView3testwise.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Pressing Enter in the received-amount box moves focus straight to Button5.
    ''' </summary>
    Private Sub txtrecamt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtrecamt.KeyDown
        If e.KeyCode = Keys.Enter Then
            Button5.Select()
        End If
    End Sub

    Private Sub txtrecamt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtrecamt.TextChanged

    End Sub

    ''' <summary>
    ''' PictureBox1 is shown only while CheckBox4 is ticked.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        If CheckBox4.Checked Then
            PictureBox1.Show()
        Else
            PictureBox1.Hide()
        End If
    End Sub

    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtadmitdate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtadmitdate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' SendKeys sends a Tab to the active window, so Enter moves focus to the next control in tab
    ''' order, the same as the other KeyDown handlers below.
    ''' </summary>
    Private Sub txtaddress_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtaddress.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtaddress_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtaddress.TextChanged

    End Sub

    Private Sub txtregno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtregno.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtregno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtregno.TextChanged

    End Sub

    Private Sub txtipdno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtipdno.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtipdno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtipdno.TextChanged

    End Sub

    Private Sub txtdoctorconsult_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdoctorconsult.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtdoctorconsult_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdoctorconsult.TextChanged

    End Sub

    Private Sub txtperson_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtperson.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtperson_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtperson.TextChanged

    End Sub

    Private Sub txtroomname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtroomname.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtroomname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtroomname.TextChanged

    End Sub

    Private Sub txtbed_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtbed.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtbed_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbed.TextChanged

    End Sub

    Private Sub txtparentname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtparentname.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtparentname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtparentname.TextChanged

    End Sub

    Private Sub txtpayment_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpayment.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtpayment_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtpayment.TextChanged

    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    ''' <summary>
    ''' The two registration combos are never enabled together: ticking CheckBox5 turns on the edit
    ''' combo and turns off the regular one.
    ''' </summary>
    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        If CheckBox5.Checked Then
            cmbrednoedit.Enabled = True
            cmbregno.Enabled = False
        Else
            cmbrednoedit.Enabled = False
            cmbregno.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Enter reloads through ipdserviceedit and then moves focus to the service-name combo for the
    ''' next entry.
    ''' </summary>
    Private Sub cmbrednoedit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrednoedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            ipdserviceedit()
            cmbservicename.Select()
        End If
    End Sub

    ''' <summary>
    ''' Choosing an item also calls ipdserviceedit, so picking from the list and pressing Enter both
    ''' reload.
    ''' </summary>
    Private Sub cmbrednoedit_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrednoedit.SelectedIndexChanged
        ipdserviceedit()
    End Sub


End Class
