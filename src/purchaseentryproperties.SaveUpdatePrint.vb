' Saves, updates and prints one property purchase entry through the form's shared OleDb connection
' `cnt`, command `cmd` and reader `reader`. Saving writes one header row to purchaseproperties and
' one child row per grid row to purchasepropertiesnew and purchasepropertiesold, all keyed by the
' entry number. Updating rewrites the header and upserts each grid row by entry number plus ascno.
' Both paths then call printsetup, which refills the reporta table and opens the print form. The
' quantity, rate and extra amount boxes keep the total value box recomputed as they change.
Imports System.Data.OleDb

Partial Public Class purchaseentryproperties
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds a command on the shared connection with one positional "?" parameter per value, in
    ''' the order given, because OleDb binds parameters by position rather than by name. Nothing and
    ''' DBNull become an empty string, so empty grid cells still fill their slot.
    ''' </summary>
    Private Function CreateParameterizedCommand(ByVal sql As String, ByVal ParamArray values() As Object) As OleDbCommand
        Dim command As New OleDbCommand(sql, cnt)
        For Each value As Object In values
            Dim parameterValue As Object = value
            If parameterValue Is Nothing OrElse IsDBNull(parameterValue) Then parameterValue = ""
            command.Parameters.AddWithValue("?", parameterValue)
        Next
        Return command
    End Function

    ''' <summary>
    ''' Checks run in order and only the first failure is reported, with focus moved to the control
    ''' the user should fix. A party text of a single space counts as empty because that is the
    ''' value the form resets it to after a save.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If DataGridView1new.Rows.Count = 0 Then
            MsgBox("<-- Please Fill New Properties Detils -->")
            txtmauza1.Select()
        ElseIf DataGridView2old.Rows.Count = 0 Then
            MsgBox("<-- Please Fill old Properties Detils -->")
            txtkhatanoold.Select()
        ElseIf cmbtypeper.Text = "" Then
            MsgBox("Please Select Rate Per")
            cmbtypeper.Select()
        ElseIf cmbagentname.Text = "" Then
            MsgBox("Please Select Agent Name")
            cmbagentname.Select()
        ElseIf cmbsidename.Text = "" Then
            MsgBox("Please Select Product Name")
            cmbsidename.Select()
        ElseIf RichTextBox2.Text = " " Or RichTextBox2.Text = "" Then
            MsgBox("Please Select Party(Saler) Name")
            cmbparty.Select()
        Else
            ' A cash payment forces the other payment type to CASH as well, before the values are
            ' read for the insert.
            If cmbpaymenttype.Text = "CASH" Then
                cmbothertype.Text = "CASH"
            End If
            If MsgBox("S U C C E S S - E N T R Y", vbInformation + vbYesNo) = vbYes Then
                Try
                    ' Closes any reader left open on the shared connection, since OleDb will not
                    ' run another command on it while a reader is open.
                    reader.Close()
                    ' The header insert lists no column names, so its 26 values must match the
                    ' table's column order exactly.
                    cmd = CreateParameterizedCommand("insert into purchaseproperties values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?  )", cmbentryno.Text, DATETIMEPIKERreg.Text, RichTextBox2.Text, txtflotnoold1.Text, txtplotnonew1.Text, txtkhatanoold.Text, txtkhatanonew1.Text, txtrakbanonew1.Text, txtkittano.Text, txtdemandno.Text, cmbtypeper.Text, txtqty.Text, txtrate.Text, txtextraamt.Text, txtvalue.Text, cmbagentname.Text, cmbsidename.Text, txtpaymentamt.Text, cmbpaymenttype.Text, cmbothertype.Text, txtchddno.Text, txtagentrateper.Text, txtmauza1.Text, txtrakbanoold1.Text, txtowner.Text, txtrelation.Text)
                    cmd.ExecuteNonQuery()
                    For i As Integer = 0 To DataGridView1new.Rows.Count - 1
                        ' Each child row takes the entry number first, then grid cell 4 (ascno),
                        ' then cells 0 to 3. The cell order here must match the update path and
                        ' the table's column order.
                        cmd = CreateParameterizedCommand("insert into purchasepropertiesnew values(?,?,?,?,?,?)", cmbentryno.Text, DataGridView1new.Rows(i).Cells(4).Value, DataGridView1new.Rows(i).Cells(0).Value, DataGridView1new.Rows(i).Cells(1).Value, DataGridView1new.Rows(i).Cells(2).Value, DataGridView1new.Rows(i).Cells(3).Value)
                        cmd.ExecuteNonQuery()
                    Next
                    For i As Integer = 0 To DataGridView2old.Rows.Count - 1
                        ' Old-property rows use cell 3 as ascno, followed by cells 0 to 2.
                        cmd = CreateParameterizedCommand("insert into purchasepropertiesold values(?,?,?,?,?)", cmbentryno.Text, DataGridView2old.Rows(i).Cells(3).Value, DataGridView2old.Rows(i).Cells(0).Value, DataGridView2old.Rows(i).Cells(1).Value, DataGridView2old.Rows(i).Cells(2).Value)
                        cmd.ExecuteNonQuery()
                    Next
                    ' Printing runs before the fields are cleared, because printsetup reads the
                    ' current form values.
                    Call printsetup()
                    ' Prepares the next entry number as the highest stored number plus one. When
                    ' the table is empty, MAX returns NULL and the number starts at 1. For
                    ' example, if the highest is 41, the box shows 42.
                    cmd = New OleDbCommand("select max(entryno)+1 from purchaseproperties", cnt)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If IsDBNull(reader(0)) Then
                            cmbentryno.Text = 1
                        Else
                            cmbentryno.Text = reader(0)
                        End If
                    End While
                    reader.Close()
                    ' Resets the inputs for the next entry: numeric boxes to 0, selections to
                    ' empty, and the payment mode back to its CASH default. The grids are left
                    ' unchanged.
                    cmbparty.Text = ""
                    txtflotnoold1.Text = 0
                    txtplotnonew1.Text = 0
                    txtkhatanoold.Text = 0
                    txtkhatanonew1.Text = 0
                    txtrakbanonew1.Text = 0
                    txtkittano.Text = 0
                    txtdemandno.Text = 0
                    cmbtypeper.Text = ""
                    txtqty.Text = 0
                    txtrate.Text = 0
                    txtextraamt.Text = 0
                    txtvalue.Text = 0
                    cmbagentname.Text = ""
                    cmbsidename.Text = ""
                    txtpaymentamt.Text = 0
                    cmbpaymenttype.Text = ""
                    cmbothertype.Text = "CASH"
                    txtchddno.Text = 0
                    txtagentrateper.Text = 0
                    txtmauza1.Text = 0
                    txtrakbanoold1.Text = 0
                    RichTextBox2.Text = " "
                    DATETIMEPIKERreg.Select()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
        End If
    End Sub
    ''' <summary>
    ''' Uses the same checks as the save button except the grid checks, so a header can be updated
    ''' even when both grids are empty.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If cmbtypeper.Text = "" Then
            MsgBox("Please Select Rate Per")
            cmbtypeper.Select()
        ElseIf cmbagentname.Text = "" Then
            MsgBox("Please Select Agent Name")
            cmbagentname.Select()
        ElseIf cmbsidename.Text = "" Then
            MsgBox("Please Select Product Name")
            cmbsidename.Select()
        ElseIf RichTextBox2.Text = "" Or RichTextBox2.Text = " " Then
            MsgBox("Please Select Party(Saler) Name")
            cmbparty.Select()
        Else
            If MsgBox("S U C C E S S - U P D A T E & GO TO PRINTING....", vbInformation + vbYesNo) = vbYes Then
                Try
                    reader.Close()
                    ' The entry number is set to itself and is also passed as the 27th value for
                    ' the WHERE clause, so the header row is found and rewritten in place.
                    cmd = CreateParameterizedCommand("update purchaseproperties set entryno=?,entrydate=?,partyname=?,flotnoold=?,flotnonew=?,khatanoold=?,khatanonew=?,rakbano=?,kittano=?,demandno=?,ratepertype=?,qtyper=?,rateper=?,extraexp=?,totalamt=?,agentname=?,sidename=?,paymentamt=?,paymenttype=?,otherpaymenttype=?,chddserialno=?,agentrateper=?,mauzano=?,rakbaold=?,ownerdetail=?,relationdetail=? where entryno=?", cmbentryno.Text, DATETIMEPIKERreg.Text, RichTextBox2.Text, txtflotnoold1.Text, txtplotnonew1.Text, txtkhatanoold.Text, txtkhatanonew1.Text, txtrakbanonew1.Text, txtkittano.Text, txtdemandno.Text, cmbtypeper.Text, txtqty.Text, txtrate.Text, txtextraamt.Text, txtvalue.Text, cmbagentname.Text, cmbsidename.Text, txtpaymentamt.Text, cmbpaymenttype.Text, cmbothertype.Text, txtchddno.Text, txtagentrateper.Text, txtmauza1.Text, txtrakbanoold1.Text, txtowner.Text, txtrelation.Text, cmbentryno.Text)
                    cmd.ExecuteNonQuery()
                    reader.Close()
                    For i As Integer = 0 To DataGridView1new.Rows.Count - 1
                        ' The lookup on entry number plus ascno decides per row whether to update
                        ' the existing row or insert it as new. The reader is closed on both
                        ' branches before the next command runs on the shared connection.
                        cmd = CreateParameterizedCommand("select * from purchasepropertiesnew where entryno=? and ascno=?", cmbentryno.Text, DataGridView1new.Rows(i).Cells(4).Value)
                        reader = cmd.ExecuteReader

                        If reader.HasRows Then
                            reader.Close()
                            cmd = CreateParameterizedCommand("update purchasepropertiesnew set entryno=?,ascno=?,mauzanew=?,khatanonew=?,plotnonew=?,rakbanonew=? where entryno=? and ascno=?", cmbentryno.Text, DataGridView1new.Rows(i).Cells(4).Value, DataGridView1new.Rows(i).Cells(0).Value, DataGridView1new.Rows(i).Cells(1).Value, DataGridView1new.Rows(i).Cells(2).Value, DataGridView1new.Rows(i).Cells(3).Value, cmbentryno.Text, DataGridView1new.Rows(i).Cells(4).Value)
                            cmd.ExecuteNonQuery()
                        Else
                            reader.Close()
                            cmd = CreateParameterizedCommand("insert into purchasepropertiesnew values(?,?,?,?,?,?)", cmbentryno.Text, DataGridView1new.Rows(i).Cells(4).Value, DataGridView1new.Rows(i).Cells(0).Value, DataGridView1new.Rows(i).Cells(1).Value, DataGridView1new.Rows(i).Cells(2).Value, DataGridView1new.Rows(i).Cells(3).Value)
                            cmd.ExecuteNonQuery()
                        End If
                        reader.Close()
                    Next
                    ' Same upsert as above, but for the old-property grid, keyed by cell 3.
                    For i As Integer = 0 To DataGridView2old.Rows.Count - 1
                        cmd = CreateParameterizedCommand("select * from purchasepropertiesold where entryno=? and ascno=?", cmbentryno.Text, DataGridView2old.Rows(i).Cells(3).Value)
                        reader = cmd.ExecuteReader
                        If reader.HasRows Then
                            reader.Close()
                            cmd = CreateParameterizedCommand("update purchasepropertiesold set entryno=?,ascno=?,khatanoold=?,plotnoold=?,rakbanoold=? where entryno=? and ascno=?", cmbentryno.Text, DataGridView2old.Rows(i).Cells(3).Value, DataGridView2old.Rows(i).Cells(0).Value, DataGridView2old.Rows(i).Cells(1).Value, DataGridView2old.Rows(i).Cells(2).Value, cmbentryno.Text, DataGridView2old.Rows(i).Cells(3).Value)
                            cmd.ExecuteNonQuery()
                        Else
                            reader.Close()
                            cmd = CreateParameterizedCommand("insert into purchasepropertiesold values(?,?,?,?,?)", cmbentryno.Text, DataGridView2old.Rows(i).Cells(3).Value, DataGridView2old.Rows(i).Cells(0).Value, DataGridView2old.Rows(i).Cells(1).Value, DataGridView2old.Rows(i).Cells(2).Value)
                            cmd.ExecuteNonQuery()
                        End If
                        reader.Close()
                    Next
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
            ' This call sits outside the confirmation check, so the print form opens even when the
            ' user answers No and nothing was written.
            Call printsetup()
        End If
    End Sub
    ''' <summary>
    ''' reporta acts as a single-row staging table for the report. Deleting first guarantees the
    ''' print form sees only the current entry.
    ''' </summary>
    Sub printsetup()
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        ' Thirty values fill r1 to r31, with r15 skipped. The first three come from the
        ' propertiesdeal form's labels, and the rest follow this column list rather than the order
        ' used in purchaseproperties.
        cmd = CreateParameterizedCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", propertiesdeal.Label1.Text, propertiesdeal.Label2.Text, propertiesdeal.Label3.Text, DATETIMEPIKERreg.Text, cmbentryno.Text, RichTextBox2.Text, TextBox8.Text, txtmauza1.Text, txtkhatanonew1.Text, txtplotnonew1.Text, txtrakbanonew1.Text, txtkhatanoold.Text, txtflotnoold1.Text, txtrakbanoold1.Text, txtkittano.Text, txtdemandno.Text, txtowner.Text, txtrelation.Text, cmbtypeper.Text, txtqty.Text, txtrate.Text, txtextraamt.Text, txtvalue.Text, cmbagentname.Text, txtagentrateper.Text, cmbsidename.Text, txtpaymentamt.Text, cmbpaymenttype.Text, cmbothertype.Text, txtchddno.Text)
        cmd.ExecuteNonQuery()
        ' The label text names the report that printshow should render. The form is made owned by
        ' this one so it stays tied to it.
        printshow.Label1printshow.Text = "propertiespurbill"
        Me.AddOwnedForm(printshow)
        printshow.Show()
    End Sub
    Private Sub txtqty_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtqty.KeyDown
        ' Enter is turned into a Tab keystroke so data entry moves to the next control in tab
        ' order.
        If e.KeyCode = Keys.Enter Then SendKeys.Send("{tab}")
    End Sub
    Private Sub txtqty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtqty.TextChanged
        ' Val reads the leading number of each text and yields 0 when there is none. For example,
        ' quantity "2", rate "150" and extra "25" give 2 × 150 + 25 = 325, and a blank rate gives
        ' just the extra amount.
        txtvalue.Text = Val(txtqty.Text) * Val(txtrate.Text) + Val(txtextraamt.Text)
    End Sub

    Private Sub txtrate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtrate.KeyDown
        If e.KeyCode = Keys.Enter Then SendKeys.Send("{tab}")
    End Sub
    Private Sub txtrate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtrate.TextChanged
        ' Editing the rate triggers the same calculation, so the total stays current whichever of
        ' the three boxes changes.
        txtvalue.Text = Val(txtqty.Text) * Val(txtrate.Text) + Val(txtextraamt.Text)
    End Sub
    Private Sub txtextraamt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtextraamt.KeyDown
        ' Enter here jumps straight to the agent selection instead of following the tab order.
        If e.KeyCode = Keys.Enter Then
            cmbagentname.Select()
        Else
        End If
    End Sub
    Private Sub txtextraamt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtextraamt.TextChanged
        ' The extra amount is added after multiplying, not multiplied, so an extra of 25 raises
        ' the total by exactly 25.
        txtvalue.Text = Val(txtqty.Text) * Val(txtrate.Text) + Val(txtextraamt.Text)
    End Sub

    Private Sub DATETIMEPIKERreg_KeyDown(sender As Object, e As KeyEventArgs) Handles DATETIMEPIKERreg.KeyDown
        If e.KeyCode = Keys.Enter Then SendKeys.Send("{tab}")
    End Sub

    Private Sub DATETIMEPIKERreg_ValueChanged(sender As Object, e As EventArgs) Handles DATETIMEPIKERreg.ValueChanged

    End Sub
End Class
