' Upgrades the OleDb database schema in place and makes a dated full backup of the program folder.
' Each schema method runs a fixed list of ALTER TABLE ADD COLUMN statements through the shared cmd
' field on the connection cnt, and after each successful add fills the new column in every
' existing row with a placeholder value. Every add-and-fill pair sits in its own Try with an empty
' Catch, so a column that already exists, or any other failure, skips only that pair and the
' method moves on to the next. Running the methods again therefore leaves existing columns and
' their data as they are. The backup handler copies a fixed list of files from the startup folder
' into a folder named by the current date.
Imports System.Data.OleDb
Imports System.IO
Partial Public Class updatesoftware
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Switched off by the full-backup handler before it starts copying; that handler does not
    ''' switch it back on.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

    ''' <summary>
    ''' Brings the registration table up to the expected column set; cnt must already be open, since
    ''' every ExecuteNonQuery runs on it and a closed connection makes each block fail silently.
    ''' </summary>
    Sub registration()
        ' The UPDATE is reached only when the ALTER succeeded, because a failed ALTER jumps
        ' straight to the Catch; this is what keeps a rerun from resetting patientno on rows that
        ' already hold real values.
        Try
            cmd = New OleDbCommand("alter table registration add column patientno Number", cnt)
            cmd.ExecuteNonQuery()
            ' The concatenation yields the text "update registration set patientno=0", an unquoted
            ' numeric literal.
            cmd = New OleDbCommand("update registration set patientno=" & 0 & "", cnt)
            cmd.ExecuteNonQuery()
            ' Runs after both commands, so any exception it raises lands in the same empty Catch
            ' and does not undo the column or the update already applied.
            reader.Close()
        Catch ex As Exception
        End Try
        Try

            cmd = New OleDbCommand("alter table registration add column age text(255)", cnt)
            cmd.ExecuteNonQuery()
            ' New age column is filled with the text Y for all existing rows, unlike the '0'
            ' placeholder used by most other text columns here.
            cmd = New OleDbCommand("update registration set age='Y'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' Once the first block has added patientno, this ALTER raises because the column
            ' exists, and the Catch skips the update below.
            cmd = New OleDbCommand("alter table registration add column patientno number", cnt)
            cmd.ExecuteNonQuery()
            ' Reached only on a database where the earlier patientno block failed before its ALTER
            ' took effect.
            cmd = New OleDbCommand("update registration set patientno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table registration add column maritalstatus text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update registration set maritalstatus='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table registration add column username text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update registration set username='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table registration add column entrytime text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update registration set entrytime='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table registration add column spo2 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update registration set spo2='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table registration add column prbpm text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update registration set prbpm='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            ' Number columns in this method are still filled with a quoted '0'; the statement text
            ' is sent as written, with no parameters.
            cmd = New OleDbCommand("alter table registration add column viewfee number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update registration set viewfee='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table registration add column titlename text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update registration set titlename='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table registration add column countryname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update registration set countryname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table registration add column manualregno text(255)", cnt)
            cmd.ExecuteNonQuery()
            ' "'" & 0 & "'" builds the literal '0', the same text the earlier blocks write
            ' directly.
            cmd = New OleDbCommand("update registration set manualregno='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table registration add column cashreceive number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update registration set cashreceive='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table registration add column otherreceive number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update registration set otherreceive='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table registration add column othertype text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update registration set othertype='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table registration add column chddno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update registration set chddno='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table registration add column regbillno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update registration set regbillno='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table registration add column balanceamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update registration set balanceamt='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table registration add column agemonth number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update registration set agemonth='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table registration add column ageday number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update registration set ageday='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table registration add column righteye text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update registration set righteye='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table registration add column lefteye text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update registration set lefteye='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table registration add column disamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update registration set disamt='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table registration add column disper number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update registration set disper='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Adds user, time, payment split and bill number columns to moneyreceiptamt, one independent
    ''' Try per column, in the same add-then-fill pattern as registration.
    ''' </summary>
    Sub receipt()
        Try
            ' If moneyreceiptamt itself is missing, every block in this method fails and is
            ' skipped without any message.
            cmd = New OleDbCommand("alter table moneyreceiptamt add column username text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update moneyreceiptamt set username='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table moneyreceiptamt add column entrytime text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update moneyreceiptamt set entrytime='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table moneyreceiptamt add column cashpay Number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update moneyreceiptamt set cashpay='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table moneyreceiptamt add column otherpay Number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update moneyreceiptamt set otherpay='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table moneyreceiptamt add column regbillno Number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update moneyreceiptamt set regbillno='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Adds patient name, receipt type and bill number columns to receipttype using the same
    ''' add-then-fill pattern.
    ''' </summary>
    Sub receipt_type()
        Try
            cmd = New OleDbCommand("alter table receipttype add column patientname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update receipttype set patientname='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' The table and this new column share the name receipttype, so the UPDATE sets the
            ' column and the table stays as the target.
            cmd = New OleDbCommand("alter table receipttype add column receipttype text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update receipttype set receipttype='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table receipttype add column regbillno Number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update receipttype set regbillno='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Registers setbackuppath as owned by this form before showing it, so it stays on top of this
    ''' form and is minimized and closed along with it.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        AddOwnedForm(setbackuppath)
        setbackuppath.Show()
    End Sub
    ''' <summary>
    ''' Copies the database, the program, its report files, three DLLs and two setup images into a
    ''' folder named FULLBACKUP followed by the date, with no try block, so any failure stops the
    ''' copy part way and the success message is never shown.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim directoriesPath = My.Application.Info.DirectoryPath
        ' Disabled before any file work, so Timer1 does not fire while the copies run.
        Timer1.Enabled = False

        ' The stamp is two-digit day, month and four-digit year joined by hyphens and appended to
        ' FULLBACKUP with no separator, for example FULLBACKUP05-03- then the year; it is
        ' recomputed for every path, so all paths agree only while the date does not change during
        ' the run.
        If Not Directory.Exists(directoriesPath & "\FULLBACKUP" + DateTime.Now.ToString("dd-MM-yyyy")) Then
            Directory.CreateDirectory(directoriesPath & "\FULLBACKUP" + DateTime.Now.ToString("dd-MM-yyyy"))
        Else
            ' An existing folder only shows this message and does not stop the method; the copies
            ' below then run into it anyway.
            MsgBox("already exits")
        End If

        ' File.Copy without the overwrite flag throws if the target already exists, so a second
        ' backup on the same day stops here; a missing source file also throws. The folder was
        ' created from directoriesPath but the copies use Application.StartupPath, so they land in
        ' it only when both name the same directory.
        File.Copy(Application.StartupPath & "\tortanix1.mdb", Application.StartupPath & "\FULLBACKUP" + DateTime.Now.ToString("dd-MM-yyyy") & "\tortanix1.mdb")
        File.Copy(Application.StartupPath & "\evlazo.exe", Application.StartupPath & "\FULLBACKUP" + DateTime.Now.ToString("dd-MM-yyyy") & "\evlazo.exe")
        File.Copy(Application.StartupPath & "\birthcer.rpt", Application.StartupPath & "\FULLBACKUP" + DateTime.Now.ToString("dd-MM-yyyy") & "\birthcer.rpt")
        File.Copy(Application.StartupPath & "\deathcer.rpt", Application.StartupPath & "\FULLBACKUP" + DateTime.Now.ToString("dd-MM-yyyy") & "\deathcer.rpt")
        File.Copy(Application.StartupPath & "\dischargebill.rpt", Application.StartupPath & "\FULLBACKUP" + DateTime.Now.ToString("dd-MM-yyyy") & "\dischargebill.rpt")
        File.Copy(Application.StartupPath & "\dischargereport.rpt", Application.StartupPath & "\FULLBACKUP" + DateTime.Now.ToString("dd-MM-yyyy") & "\dischargereport.rpt")
        File.Copy(Application.StartupPath & "\incomeexp.rpt", Application.StartupPath & "\FULLBACKUP" + DateTime.Now.ToString("dd-MM-yyyy") & "\incomeexp.rpt")
        File.Copy(Application.StartupPath & "\opd.rpt", Application.StartupPath & "\FULLBACKUP" + DateTime.Now.ToString("dd-MM-yyyy") & "\opd.rpt")
        File.Copy(Application.StartupPath & "\receipt.rpt", Application.StartupPath & "\FULLBACKUP" + DateTime.Now.ToString("dd-MM-yyyy") & "\receipt.rpt")
        File.Copy(Application.StartupPath & "\registration.rpt", Application.StartupPath & "\FULLBACKUP" + DateTime.Now.ToString("dd-MM-yyyy") & "\registration.rpt")
        File.Copy(Application.StartupPath & "\registrationreport.rpt", Application.StartupPath & "\FULLBACKUP" + DateTime.Now.ToString("dd-MM-yyyy") & "\registrationreport.rpt")
        File.Copy(Application.StartupPath & "\sample.rpt", Application.StartupPath & "\FULLBACKUP" + DateTime.Now.ToString("dd-MM-yyyy") & "\sample.rpt")
        File.Copy(Application.StartupPath & "\GenCode128.dll", Application.StartupPath & "\FULLBACKUP" + DateTime.Now.ToString("dd-MM-yyyy") & "\GenCode128.dll")
        File.Copy(Application.StartupPath & "\Microsoft.Office.Interop.Excel.dll", Application.StartupPath & "\FULLBACKUP" + DateTime.Now.ToString("dd-MM-yyyy") & "\Microsoft.Office.Interop.Excel.dll")
        File.Copy(Application.StartupPath & "\Microsoft.Vbe.Interop.dll", Application.StartupPath & "\FULLBACKUP" + DateTime.Now.ToString("dd-MM-yyyy") & "\Microsoft.Vbe.Interop.dll")

        ' The setup subfolder is created inside the dated folder, so it depends on the dated
        ' folder having been created or found above.
        If Not Directory.Exists(directoriesPath & "\FULLBACKUP" + DateTime.Now.ToString("dd-MM-yyyy") & "\setup") Then
            Directory.CreateDirectory(directoriesPath & "\FULLBACKUP" + DateTime.Now.ToString("dd-MM-yyyy") & "\setup")
        Else
            MsgBox("already exits")
        End If
        ' The second image name contains a space before .jpg, and the copy needs that exact name
        ' in the setup folder.
        File.Copy(Application.StartupPath & "\setup\homepic1.jpg", Application.StartupPath & "\FULLBACKUP" + DateTime.Now.ToString("dd-MM-yyyy") & "\setup" & "\homepic1.jpg")
        File.Copy(Application.StartupPath & "\setup\LANVINIA .jpg", Application.StartupPath & "\FULLBACKUP" + DateTime.Now.ToString("dd-MM-yyyy") & "\setup" & "\LANVINIA .jpg")


        ' Reached only when every directory step and copy above finished without an exception.
        MsgBox("<----- SUCCESS YOUR FULL IMPORTANT BACKUP ------>")

    End Sub
    ''' <summary>
    ''' Adds a single-character fastprint column to settingoption and sets it to N on every existing
    ''' row; like the other methods it does nothing visible if the column is already present.
    ''' </summary>
    Sub GENERALSETPU()
        Try
            cmd = New OleDbCommand("alter table settingoption add column fastprint CHAR(1)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update settingoption set fastprint='N'", cnt)
            cmd.ExecuteNonQuery()
            ' Sits inside the Try after both commands, so an exception here falls into the empty
            ' Catch and leaves the new column and its N values in place.
            reader.Close()
        Catch ex As Exception

        End Try
    End Sub


End Class
