' Loads one inpatient bill into the form when a row of DataGridView7 is clicked. The handler takes
' the bill number from the row's third cell, clears the previous bill's fields and grids, and runs
' a fixed series of parameterised OleDb queries through the shared cmd, reader and cnt objects.
' Room booking, registration and discharge details fill text boxes and combos, and ipdservice
' lines are split by service group into six grids. The handler then gathers the billed total, the
' ipdservice receipts (in ipdreceamt) and the receipt balances, computes the dues, and calls
' ipdgroupsummary.
Imports System.Data.OleDb
Partial Public Class ipdservicegroupwise
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtmanualregno As System.Windows.Forms.TextBox
    Friend WithEvents txtadmittime As System.Windows.Forms.TextBox
    Friend WithEvents txtadmitdate As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtbed As System.Windows.Forms.TextBox
    Friend WithEvents txtroomname As System.Windows.Forms.TextBox
    Friend WithEvents txtgender As System.Windows.Forms.TextBox
    Friend WithEvents txtreletivename As System.Windows.Forms.TextBox
    Friend WithEvents txtparentname As System.Windows.Forms.TextBox
    Friend WithEvents txtdoctorconsult As System.Windows.Forms.TextBox
    Friend WithEvents txtregno As System.Windows.Forms.TextBox
    Friend WithEvents txtaddress As System.Windows.Forms.TextBox
    Friend WithEvents txtage As System.Windows.Forms.TextBox
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents cmbrednoedit As System.Windows.Forms.ComboBox
    Friend WithEvents cmbsponsarname As System.Windows.Forms.ComboBox
    Friend WithEvents cmbpatientstatus As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridView7 As System.Windows.Forms.DataGridView

    ''' <summary>
    ''' Sum of receiveamt over every ipdservice line of the selected bill. It is reset to zero on
    ''' each click, so a bill with no lines adds nothing to the payment figure.
    ''' </summary>
    Dim ipdreceamt As Decimal

    ''' <summary>
    ''' Preconditions: DataGridView7 has a current row, cnt is open, and cmbrednoedit already holds
    ''' the patient's registration id, because the registration lookup reads the combo and not the
    ''' grid row.
    ''' </summary>
    Private Sub DataGridView7_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView7.CellClick
        ' Clears the previous bill's values first, so a query that finds no rows leaves a zero or
        ' blank rather than stale data. For example, a bill with no dischargebill row keeps
        ' cmbpatientstatus empty.
        txtpayment.Text = 0
        txtduesamt.Text = 0
        txtamounttotal.Text = 0
        cmbpatientstatus.Text = ""
        txtpayment.Text = 0
        txtduesamt.Text = 0
        txtdiscounttotal.Text = 0
        txtreletivename.Text = " "
        cmbsponsarname.Text = " "
        txtmanualregno.Text = " "
        DataGridView1.Rows.Clear()
        DataGridView2.Rows.Clear()
        DataGridView3.Rows.Clear()
        DataGridView4service.Rows.Clear()
        DataGridView6medicine.Rows.Clear()
        DataGridView5.Rows.Clear()
        txtamounttotal.Text = 0
        txtpayment.Text = 0
        ipdreceamt = 0
        ' Cells(2) holds the bill number, and every bill query below passes it again as its
        ' parameter.
        txtbillno.Text = DataGridView7.CurrentRow.Cells(2).Value
        ' OleDb binds ? placeholders by position, so each command gets exactly one value, added in
        ' order.
        cmd = New OleDbCommand("select dateadmitt,nameofroom,roomcharge,entrytime from roombooking where regbillno=?", cnt)
        cmd.Parameters.AddWithValue("?", DataGridView7.CurrentRow.Cells(2).Value)
        Try
        reader = cmd.ExecuteReader
        ' Single-record lookups still loop, so if several rows match, the last row's values are
        ' the ones that stay.
        Do While reader.Read
            txtadmitdate.Text = reader(0)
            txtroomname.Text = reader(1)
            txtbed.Text = reader(2)
            txtadmittime.Text = reader(3)
        Loop
        reader.Close()
        ' nameofgroup is selected twice, at positions 5 and 8, so txtparentname and
        ' txtreletivename receive the same value. The paidfee shown in txtpayment is replaced by
        ' the receipt queries further down.
        cmd = New OleDbCommand("select namepatient,age,sex,address1,regid,nameofgroup,paidfee,consltant,nameofgroup,manualregno from registration where regid=?", cnt)
        cmd.Parameters.AddWithValue("?", cmbrednoedit.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read
            txtname.Text = reader(0)
            txtage.Text = reader(1)
            txtgender.Text = reader(2)
            txtaddress.Text = reader(3)
            txtregno.Text = reader(4)
            txtparentname.Text = reader(5)
            txtpayment.Text = reader(6)
            txtdoctorconsult.Text = reader(7)

            txtreletivename.Text = reader(8)
            txtmanualregno.Text = reader(9)
        Loop
        reader.Close()
        txtamounttotal.Text = 0
        ' Six near-identical queries differ only in the servicegroup literal, and each group lands
        ' in its own grid, ordered by service date.
        cmd = New OleDbCommand("select servicedate,servicename,doctocrname,chargername,qty,amount,ipdno,ipddate,patientname,regnoipd,ipddate,servicegroup from ipdservice where regbillno=? and servicegroup='BED/ROOM' order by servicedate asc", cnt)
        cmd.Parameters.AddWithValue("?", DataGridView7.CurrentRow.Cells(2).Value)
        reader = cmd.ExecuteReader
        Do While reader.Read
            ' Values are added in select order, including ipddate twice, so the grid's column
            ' order must match this list.
            DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11))

        Loop

        reader.Close()
        cmd = New OleDbCommand("select servicedate,servicename,doctocrname,chargername,qty,amount,ipdno,ipddate,patientname,regnoipd,ipddate,servicegroup from ipdservice where regbillno=? and servicegroup='OPERATION' order by servicedate asc", cnt)
        cmd.Parameters.AddWithValue("?", DataGridView7.CurrentRow.Cells(2).Value)
        reader = cmd.ExecuteReader
        Do While reader.Read
            DataGridView2.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11))

        Loop

        reader.Close()
        cmd = New OleDbCommand("select servicedate,servicename,doctocrname,chargername,qty,amount,ipdno,ipddate,patientname,regnoipd,ipddate,servicegroup from ipdservice where regbillno=? and servicegroup='DIAGNOSIS' order by servicedate asc", cnt)
        cmd.Parameters.AddWithValue("?", DataGridView7.CurrentRow.Cells(2).Value)
        reader = cmd.ExecuteReader
        Do While reader.Read
            DataGridView3.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11))

        Loop

        reader.Close()
        cmd = New OleDbCommand("select servicedate,servicename,doctocrname,chargername,qty,amount,ipdno,ipddate,patientname,regnoipd,ipddate,servicegroup from ipdservice where regbillno=? and servicegroup='HOSPITAL CHARGE' order by servicedate asc", cnt)
        cmd.Parameters.AddWithValue("?", DataGridView7.CurrentRow.Cells(2).Value)
        reader = cmd.ExecuteReader
        Do While reader.Read
            DataGridView4service.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11))

        Loop

        reader.Close()
        cmd = New OleDbCommand("select servicedate,servicename,doctocrname,chargername,qty,amount,ipdno,ipddate,patientname,regnoipd,ipddate,servicegroup from ipdservice where regbillno=? and servicegroup='TEST' order by servicedate asc", cnt)
        cmd.Parameters.AddWithValue("?", DataGridView7.CurrentRow.Cells(2).Value)
        reader = cmd.ExecuteReader
        Do While reader.Read
            DataGridView5.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11))

        Loop

        reader.Close()
        cmd = New OleDbCommand("select servicedate,servicename,doctocrname,chargername,qty,amount,ipdno,ipddate,patientname,regnoipd,ipddate,servicegroup from ipdservice where regbillno=? and servicegroup='MEDICINE' order by servicedate asc", cnt)
        cmd.Parameters.AddWithValue("?", DataGridView7.CurrentRow.Cells(2).Value)
        reader = cmd.ExecuteReader
        Do While reader.Read
            DataGridView6medicine.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11))

        Loop

        reader.Close()
        ' Discharge date, status and sponsor come from dischargebill. With no matching row, the
        ' cleared values remain.
        cmd = New OleDbCommand("select dischargedate,patientstatus,sponsarname from dischargebill where regbillno=?", cnt)
        cmd.Parameters.AddWithValue("?", DataGridView7.CurrentRow.Cells(2).Value)
        reader = cmd.ExecuteReader
        Do While reader.Read
            DateTimePicker1discharge.Text = reader(0)
            cmbpatientstatus.Text = reader(1)
            cmbsponsarname.Text = reader(2)
        Loop
        reader.Close()
        ' An aggregate query returns one row even when nothing matches, and its value is then
        ' DBNull. The branch turns that into 0.
        cmd = New OleDbCommand("select sum(amount) from ipdservice where regbillno=?", cnt)
        cmd.Parameters.AddWithValue("?", DataGridView7.CurrentRow.Cells(2).Value)
        reader = cmd.ExecuteReader
        Do While reader.Read
            If IsDBNull(reader(0)) Then
                txtamounttotal.Text = 0
            Else
                txtamounttotal.Text = reader(0)
            End If
        Loop
        reader.Close()
        ' Non-aggregate query, so with several lines the last row's receiveamt is shown. The final
        ' receipt query then overwrites txtpayment again.
        cmd = New OleDbCommand("select receiveamt from ipdservice where regbillno=?", cnt)
        cmd.Parameters.AddWithValue("?", DataGridView7.CurrentRow.Cells(2).Value)
        reader = cmd.ExecuteReader
        Do While reader.Read
            If IsDBNull(reader(0)) Then
                txtpayment.Text = 0
            Else
                txtpayment.Text = reader(0)
            End If
        Loop
        reader.Close()
        ' This total feeds ipdreceamt, which the next query adds to the receipt balances.
        cmd = New OleDbCommand("select sum(receiveamt) from ipdservice where regbillno=?", cnt)
        cmd.Parameters.AddWithValue("?", DataGridView7.CurrentRow.Cells(2).Value)
        reader = cmd.ExecuteReader
        Do While reader.Read
            If IsDBNull(reader(0)) Then
                ipdreceamt = 0
            Else
                ipdreceamt = reader(0)
            End If
        Loop
        reader.Close()

        ' Only moneyreceiptamt rows whose typeof is 'Receipt' count toward the paid amount.
        cmd = New OleDbCommand("select sum(balanceamt) from moneyreceiptamt where regbillno=? and typeof='Receipt'", cnt)
        cmd.Parameters.AddWithValue("?", DataGridView7.CurrentRow.Cells(2).Value)
        reader = cmd.ExecuteReader
        Do While reader.Read
            If IsDBNull(reader(0)) Then
                txtpayment.Text = 0 + ipdreceamt
            Else
                ' Late-bound addition of the summed balance and ipdreceamt. For example, balances
                ' of 2500 plus line receipts of 500 show 3000.
                txtpayment.Text = reader(0) + ipdreceamt
            End If
        Loop
        reader.Close()
        Finally
            ' If any query throws, this closes a reader left open and lets the exception
            ' propagate, so the dues and summary steps are skipped.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
        End Try
        ' Dues = total − (payment + discount). For example, 5000 − (3000 + 0) = 2000. Val returns
        ' 0 for non-numeric text, and txtdiscounttotal is still 0 from the reset above.
        txtduesamt.Text = txtamounttotal.Text - Val(Val(txtpayment.Text) + Val(txtdiscounttotal.Text))
        ' Runs only after every query has succeeded and the totals are filled in.
        ipdgroupsummary()

    End Sub

    Private Sub DataGridView7_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView7.CellContentClick

    End Sub
End Class
