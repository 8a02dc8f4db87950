''' <summary>
''' Lets the user find and repair inpatient service and discharge bill rows whose registration
''' number or patient name was stored as 0, either by editing rows one at a time or by stamping a
''' chosen registration onto every row in the grid. Each loader fills the same grid and writes "IPD
''' SERVICE" or "DISCHARGE BILL" into Label41, and the later update handlers read that label to
''' decide which table to write. All handlers share the form-level cmd, reader and cnt, and each
''' closes its reader before the next command runs on the connection. The grid order is service
''' name, ipd no, date, name, reg no, ascno, bill no, then an "Update" cell.
''' </summary>
Public Class zeroregnoerror

    ''' <summary>
    ''' Lists service rows whose regnoipd is the number 0. Concatenating the literal 0 yields
    ''' "regnoipd=0", and ascno ordering keeps entry order.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Label41.Text = "IPD SERVICE"
        DataGridView1ipd.Rows.Clear()

        cmd = New OleDb.OleDbCommand("select servicename,ipdno,servicedate,patientname,regnoipd,ascno,regbillno from ipdservice where regnoipd=" & 0 & " order by ascno asc ", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read
            DataGridView1ipd.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), "Update")
        Loop
        reader.Close()
    End Sub

    ''' <summary>
    ''' Same as the IPD service loader but for discharge bill rows. No ORDER BY is given, so row
    ''' order is whatever the database returns.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Label41.Text = "DISCHARGE BILL"
        DataGridView1ipd.Rows.Clear()

        cmd = New OleDb.OleDbCommand("select servicename,ipdno,servicedate,patientname,regnoipd,ascno,regbillno from dischargebill where regnoipd=" & 0 & " ", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read
            DataGridView1ipd.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), "Update")
        Loop
        reader.Close()
    End Sub

    ''' <summary>
    ''' Saves only the clicked row. The table is picked by Label41, so the row must come from the
    ''' loader that last set that label.
    ''' </summary>
    Private Sub DataGridView1ipd_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1ipd.CellContentClick
        ' Reacts only when the selected cell is the eighth column, the "Update" text. Clicks on
        ' data cells still raise this event but do nothing.
        If DataGridView1ipd.CurrentRow.Cells(7).Selected = True Then
            ' Refuses to save while the reg no cell is empty or still reads "0", so a row is never
            ' saved back as still faulty.
            If String.IsNullOrWhiteSpace(Convert.ToString(DataGridView1ipd.CurrentRow.Cells(4).Value)) OrElse DataGridView1ipd.CurrentRow.Cells(4).Value = "0" Then
                MsgBox("<-- Please Enter Reg no -->") : Exit Sub
            End If
            ' Rows are matched by regbillno alone, so every row in the table that shares this bill
            ' number gets the same reg no and name.
            If Label41.Text = "IPD SERVICE" Then
                cmd = New OleDb.OleDbCommand("update ipdservice set regnoipd=?,patientname=? where regbillno=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1ipd.CurrentRow.Cells(4).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1ipd.CurrentRow.Cells(3).Value))
                ' Val reads the leading number from the text. "104" gives 104, "104A" gives 104,
                ' and an empty cell gives 0.
                cmd.Parameters.AddWithValue("?", Val(Convert.ToString(DataGridView1ipd.CurrentRow.Cells(6).Value)))
                cmd.ExecuteNonQuery()
            End If
            If Label41.Text = "DISCHARGE BILL" Then
                cmd = New OleDb.OleDbCommand("update dischargebill set regnoipd=?,patientname=? where regbillno=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1ipd.CurrentRow.Cells(4).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1ipd.CurrentRow.Cells(3).Value))
                cmd.Parameters.AddWithValue("?", Val(Convert.ToString(DataGridView1ipd.CurrentRow.Cells(6).Value)))
                cmd.ExecuteNonQuery()
            End If
            MsgBox("< SUCCESS >")
        End If
    End Sub

    ''' <summary>
    ''' Finds service rows where the name, rather than the reg no, was stored as the text '0'. The
    ''' quotes make it a string comparison.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Label41.Text = "IPD SERVICE"
        DataGridView1ipd.Rows.Clear()

        cmd = New OleDb.OleDbCommand("select servicename,ipdno,servicedate,patientname,regnoipd,ascno,regbillno from ipdservice where patientname='" & 0 & "' order by ascno asc ", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read
            DataGridView1ipd.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), "Update")
        Loop
        reader.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Label41.Text = "DISCHARGE BILL"
        DataGridView1ipd.Rows.Clear()

        cmd = New OleDb.OleDbCommand("select servicename,ipdno,servicedate,patientname,regnoipd,ascno,regbillno from dischargebill where patientname='" & 0 & "' ", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read
            DataGridView1ipd.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), "Update")
        Loop
        reader.Close()
    End Sub
    ''' <summary>
    ''' Fills both pickers once at load time. Rows fixed later will not appear in them until the
    ''' form is opened again.
    ''' </summary>
    Private Sub zeroregnoerror_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cmd = New OleDb.OleDbCommand("select distinct regnoipd from dischargebill", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read
            cmbrednoedit.Items.Add(reader.Item(0))
        Loop
        reader.Close()


        ' Bill numbers come from the service table, so a bill whose rows were never entered as
        ' services will not be listed.
        cmd = New OleDb.OleDbCommand("select distinct regbillno from ipdservice order by regbillno asc", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read
            ComboBox1.Items.Add(reader.Item(0))
        Loop
        reader.Close()

    End Sub

    ''' <summary>
    ''' Enter lets a typed reg no be searched without picking it from the list. Choosing from the
    ''' list triggers the same search through SelectedIndexChanged.
    ''' </summary>
    Private Sub cmbrednoedit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrednoedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            dischargebillediting()
        End If
    End Sub

    Private Sub cmbrednoedit_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrednoedit.SelectedIndexChanged
        dischargebillediting()
    End Sub
    ''' <summary>
    ''' Loads discharge rows for the reg no in the combo and sets the mode label so that row-level
    ''' updates go to dischargebill.
    ''' </summary>
    Sub dischargebillediting()
        Label41.Text = "DISCHARGE BILL"
        DataGridView1ipd.Rows.Clear()

        cmd = New OleDb.OleDbCommand("select servicename,ipdno,servicedate,patientname,regnoipd,ascno,regbillno from dischargebill where regnoipd=?", cnt)
        ' Text that does not start with a digit becomes 0, so this path can also list the zero-reg
        ' rows.
        cmd.Parameters.AddWithValue("?", Val(cmbrednoedit.Text))
        reader = cmd.ExecuteReader
        Do While reader.Read
            DataGridView1ipd.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), "Update")
        Loop
        reader.Close()

    End Sub

    ''' <summary>
    ''' Writes every grid row back to dischargebill. It first refreshes each row's name from the
    ''' registration entry for the combo's reg no.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        For j = 0 To DataGridView1ipd.Rows.Count - 1
            ' The lookup uses the combo value, not the row's own reg no cell. Every pass therefore
            ' fetches the same registration.
            cmd = New OleDb.OleDbCommand("select namepatient,age,sex,address1,regid,nameofgroup,paidfee,consltant,nameofgroup,manualregno,mob1,selectgroup from registration where regid=?", cnt)
            cmd.Parameters.AddWithValue("?", Val(cmbrednoedit.Text))
            reader = cmd.ExecuteReader
            ' If several registration rows match, the last one read wins. If none match, the name
            ' cell keeps what the user typed or loaded.
            Do While reader.Read
                DataGridView1ipd.Rows(j).Cells(3).Value = (reader.Item(0))

            Loop
            reader.Close()
            ' For example, with 15 in the combo and "22" in a row's reg no cell, discharge rows
            ' with regnoipd 15 and that row's service and date move to reg no 22.
            If Label41.Text = "DISCHARGE BILL" Then
                ' Each pass rewrites the discharge rows whose regnoipd still equals the combo
                ' value and whose service name and date match this grid row, using this grid
                ' row's reg no, name and ascno. Those two cells can't be edited; ascno can.
                cmd = New OleDb.OleDbCommand("update dischargebill set regnoipd=?,patientname=?,ascno=? where regnoipd=? and servicename=? and servicedate=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1ipd.Rows(j).Cells(4).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1ipd.Rows(j).Cells(3).Value))
                cmd.Parameters.AddWithValue("?", Val(Convert.ToString(DataGridView1ipd.Rows(j).Cells(5).Value)))
                cmd.Parameters.AddWithValue("?", Val(cmbrednoedit.Text))
                cmd.Parameters.AddWithValue("?", DataGridView1ipd.Rows(j).Cells(0).Value)
                cmd.Parameters.AddWithValue("?", DataGridView1ipd.Rows(j).Cells(2).Value)
                cmd.ExecuteNonQuery()
            End If
        Next
        MsgBox("< SUCCESS >")
    End Sub

    ''' <summary>
    ''' Enter on a typed bill number does the same work as picking one from the list. It shows the
    ''' bill's service rows and the patient registered under that bill.
    ''' </summary>
    Private Sub ComboBox1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            DataGridView1ipd.Rows.Clear()

            ' This grid has only four columns, so cell 1 holds regnoipd here, not ipdno. The row
            ' Update button expects the seven-column layout.
            cmd = New OleDb.OleDbCommand("select servicename,regnoipd,servicedate,patientname from ipdservice where regbillno=? order by servicedate asc ", cnt)
            cmd.Parameters.AddWithValue("?", Val(ComboBox1.Text))
            reader = cmd.ExecuteReader
            Do While reader.Read
                DataGridView1ipd.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3))
            Loop
            reader.Close()
            ' Reset first so a bill with no registration shows 0. The name label is reset the
            ' same way.
            lblregno.Text = 0
            lblpatietname.Text = "0"
            ' If more than one registration shares the bill, the loop leaves the labels showing
            ' the last row read.
            cmd = New OleDb.OleDbCommand("select distinct regid,namepatient from registration where regbillno=?", cnt)
            cmd.Parameters.AddWithValue("?", Val(ComboBox1.Text))
            reader = cmd.ExecuteReader
            Do While reader.Read
                lblregno.Text = (reader.Item(0))
                lblpatietname.Text = (reader.Item(1))
            Loop
            reader.Close()
        End If
    End Sub

    ''' <summary>
    ''' Duplicates the Enter-key handler so that picking a bill from the list gives the same grid
    ''' and labels.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        DataGridView1ipd.Rows.Clear()

        cmd = New OleDb.OleDbCommand("select servicename,regnoipd,servicedate,patientname from ipdservice where regbillno=? order by servicedate asc ", cnt)
        cmd.Parameters.AddWithValue("?", Val(ComboBox1.Text))
        reader = cmd.ExecuteReader
        Do While reader.Read
            DataGridView1ipd.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3))
        Loop
        reader.Close()
        lblregno.Text = 0
        lblpatietname.Text = "0"
        cmd = New OleDb.OleDbCommand("select distinct regid,namepatient from registration where regbillno=?", cnt)
        cmd.Parameters.AddWithValue("?", Val(ComboBox1.Text))
        reader = cmd.ExecuteReader
        Do While reader.Read
            lblregno.Text = (reader.Item(0))
            lblpatietname.Text = (reader.Item(1))
        Loop
        reader.Close()
    End Sub

    ''' <summary>
    ''' Applies the reg no and name shown in the labels to every service row of the selected bill,
    ''' one grid row at a time.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        For j = 0 To DataGridView1ipd.Rows.Count - 1
            ' Rows are matched by service name within the bill, so repeated service names on one
            ' bill are all updated by the first pass that hits them.
            cmd = New OleDb.OleDbCommand("update ipdservice set regnoipd=?,patientname=? where servicename=? and regbillno=?", cnt)
            ' The label holds "0" when no registration was found. Val then turns it into 0, and
            ' that value is what gets written.
            cmd.Parameters.AddWithValue("?", Val(lblregno.Text))
            cmd.Parameters.AddWithValue("?", lblpatietname.Text)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1ipd.Rows(j).Cells(0).Value))
            cmd.Parameters.AddWithValue("?", Val(ComboBox1.Text))
            cmd.ExecuteNonQuery()
        Next
        MsgBox("< SUCCESS >")

    End Sub
End Class
