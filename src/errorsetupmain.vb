' Each handler removes duplicate rows from one or two database tables through the shared command
' cmd and connection cnt, except Button8, which opens another form. Most handlers follow the same
' fixed order. First they drop any leftover sno column, ignoring failure. Then they add a fresh
' autoincrement sno that numbers every row, delete each row whose sno is not the smallest in its
' group of identical key columns, and drop sno again.
Imports System.Data.OleDb
Public Class errorsetupmain

    ''' <summary>
    ''' Removes duplicate receipttype rows, treating rows as duplicates when all seven grouped
    ''' columns match.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' This drop fails harmlessly when no sno column exists, and the empty Catch hides that
        ' failure. A sno left behind by an earlier run that stopped midway is cleared here before
        ' it is added again.
        Try
            cmd = New OleDbCommand("alter table receipttype drop  column sno", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            ' Adding an autoincrement column gives every existing row a distinct number, so
            ' otherwise identical rows can be told apart.
            cmd = New OleDbCommand("alter table receipttype add  column sno autoincrement", cnt)
            cmd.ExecuteNonQuery()
            ' For example, if identical rows get sno 1 and 3 and a different row gets sno 2, the
            ' group minimums are 1 and 2, so only row 3 is deleted.
            cmd = New OleDbCommand("delete from receipttype where sno not in( SELECT * FROM(select min(sno) from receipttype group by servicename,amount,entryno,regno,receiptdate,patientname,receipttype) AS temp_tab)", cnt)
            cmd.ExecuteNonQuery()
            ' If the add or delete above throws, this drop is skipped and sno stays in the table
            ' until the next run's first drop removes it.
            cmd = New OleDbCommand("alter table receipttype drop  column sno", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' This message appears even after an error box, because the Catch does not leave the
        ' method.
        MsgBox("<-- Success -->")
    End Sub

    ''' <summary>
    ''' Unlike the other handlers, this one adds no new column: it uses the existing sno, groups
    ''' only by sno, and then drops that column for good.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Try
            cmd = New OleDbCommand("delete from registration where sno not in( SELECT * FROM(select min(sno) from registration group by sno) AS temp_tab)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("alter table registration drop  column sno", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        MsgBox("<-- Success -->")
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs)

    End Sub


    ''' <summary>
    ''' Each of the two tables has its own pair of Try blocks, so an error on the first table does
    ''' not stop the cleanup of the second.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click

        Try
            cmd = New OleDbCommand("alter table purchaseentrydetail drop  column sno", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetail add  column sno autoincrement", cnt)
            cmd.ExecuteNonQuery()
            ' Rows count as duplicates only when productname, batchno, saleqty, salefree and ascno
            ' all match; any other columns may differ and are kept from the lowest-numbered row.
            cmd = New OleDbCommand("delete from purchaseentrydetail where sno not in( SELECT * FROM(select min(sno) from purchaseentrydetail group by productname,batchno,saleqty,salefree,ascno) AS temp_tab)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("alter table purchaseentrydetail drop  column sno", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' The estimate table goes through the same drop, add, delete and drop steps with the same
        ' key columns.
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetailest drop  column sno", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetailest add  column sno autoincrement", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("delete from purchaseentrydetailest where sno not in( SELECT * FROM(select min(sno) from purchaseentrydetailest group by productname,batchno,saleqty,salefree,ascno) AS temp_tab)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("alter table purchaseentrydetailest drop  column sno", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        MsgBox("<--- Success  ---->")
    End Sub

    ''' <summary>
    ''' Applies the same two-table cleanup to saleentrydetail and saleentrydetailest.
    ''' </summary>
    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        Try
            cmd = New OleDbCommand("alter table saleentrydetail drop  column sno", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrydetail add  column sno autoincrement", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("delete from saleentrydetail where sno not in( SELECT * FROM(select min(sno) from saleentrydetail group by productname,batchno,saleqty,salefree,ascno) AS temp_tab)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("alter table saleentrydetail drop  column sno", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrydetailest drop  column sno", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrydetailest add  column sno autoincrement", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("delete from saleentrydetailest where sno not in( SELECT * FROM(select min(sno) from saleentrydetailest group by productname,batchno,saleqty,salefree,ascno) AS temp_tab)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("alter table saleentrydetailest drop  column sno", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        MsgBox("<--- Success  ---->")
    End Sub

    ''' <summary>
    ''' Keeps one purchaseentry row per entryno.
    ''' </summary>
    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        Try
            cmd = New OleDbCommand("alter table purchaseentry drop  column sno", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentry add  column sno autoincrement", cnt)
            cmd.ExecuteNonQuery()
            ' Only entryno is grouped, so two rows with the same entryno but different other
            ' values still count as duplicates, and the one with the higher sno is removed.
            cmd = New OleDbCommand("delete from purchaseentry where sno not in( SELECT * FROM(select min(sno) from purchaseentry group by entryno) AS temp_tab)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("alter table purchaseentry drop  column sno", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        MsgBox("<--- Success  ---->")
    End Sub

    ''' <summary>
    ''' Keeps one saleentry row per entryno, grouped only by entryno as in Button6.
    ''' </summary>
    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        Try
            cmd = New OleDbCommand("alter table saleentry drop  column sno", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentry add  column sno autoincrement", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("delete from saleentry where sno not in( SELECT * FROM(select min(sno) from saleentry group by entryno) AS temp_tab)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("alter table saleentry drop  column sno", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        MsgBox("<--- Success  ---->")
    End Sub

    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click
        ' As an owned form, sampleerrorsetup stays above this form and is minimized and closed
        ' along with it.
        Me.AddOwnedForm(sampleerrorsetup)
        sampleerrorsetup.Show()
    End Sub
End Class
