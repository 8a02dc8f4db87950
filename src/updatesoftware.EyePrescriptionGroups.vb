' Brings a database schema up to date through OLE DB and handles several buttons on the upgrade
' form. Each setup method first creates a table with one column. It then adds the other columns
' one at a time, each step in its own Try, so a table or column that already exists fails only
' that step and the later steps still run. Running a method again therefore changes nothing
' already in place. All commands go through the shared cmd field on the shared cnt connection,
' which must be open before any of these methods is called.
Imports System.Data.OleDb
Partial Public Class updatesoftware
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the drprescriptioneye table as all-text columns: entryno and profilename, then sph,
    ''' cyl, axis and vn for each of two sets, suffixed 1 and 2.
    ''' </summary>
    Public Sub drprescribeeye()
        Try
            ' If the table already exists, this create throws and control jumps to the empty
            ' Catch, so the update below is skipped and existing rows keep their entryno values.
            cmd = New OleDbCommand("create table drprescriptioneye (entryno text(225));", cnt)
            cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update drprescriptioneye set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        ' When the column is added, every existing row gets '0' in it rather than an empty value.
        ' When the add fails because the column is already there, the update is skipped, so values
        ' already stored are not overwritten.
        Try
            cmd = New OleDbCommand("alter table drprescriptioneye add column profilename text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update drprescriptioneye set profilename='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table drprescriptioneye add column sph1 text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update drprescriptioneye set sph1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table drprescriptioneye add column cyl1 text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update drprescriptioneye set cyl1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table drprescriptioneye add column axis1 text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update drprescriptioneye set axis1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table drprescriptioneye add column vn1 text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update drprescriptioneye set vn1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' The second set repeats the first set's four columns in the same order, each with the
            ' same add-then-fill step.
            cmd = New OleDbCommand("alter table drprescriptioneye add column sph2 text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update drprescriptioneye set sph2='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table drprescriptioneye add column cyl2 text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update drprescriptioneye set cyl2='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table drprescriptioneye add column axis2 text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update drprescriptioneye set axis2='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table drprescriptioneye add column vn2 text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update drprescriptioneye set vn2='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Sets runsetupauto to '1' on every settingoption row, since there is no WHERE clause, then
    ''' closes this form and the login form. There is no Try here, so a failing update raises the
    ''' error and neither form is closed.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        cmd = New OleDbCommand("update settingoption set runsetupauto='1'", cnt)
        cmd.ExecuteNonQuery()
        Me.Close()
        login.Close()
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        ' AddOwnedForm keeps the child in front of this form and minimizes and closes it together
        ' with this form. Show is modeless, so this form stays usable while the child is open.
        Me.AddOwnedForm(runsetupfirsttime)
        runsetupfirsttime.Show()
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        ' Opens companyinfochange as an owned, modeless form, in the same way as the other
        ' buttons.
        Me.AddOwnedForm(companyinfochange)
        companyinfochange.Show()
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        ' Opens paymentbyscan as an owned, modeless form, in the same way as the other buttons.
        Me.AddOwnedForm(paymentbyscan)
        paymentbyscan.Show()
    End Sub
    ''' <summary>
    ''' Creates groupnamehospital with the text columns code, groupname and underentryname, using
    ''' the same create-then-add pattern. Each new column is filled with '0' only on the run that
    ''' adds it.
    ''' </summary>
    Public Sub groupnamehospitalsetup()
        Try
            cmd = New OleDbCommand("create table groupnamehospital (code text(225));", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update groupnamehospital set code='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table groupnamehospital add column groupname text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update groupnamehospital set groupname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table groupnamehospital add column underentryname text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update groupnamehospital set underentryname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Builds headqtr as decimal serial columns (srcountry, srstate, srdistric, srarea), each
    ''' followed by its text name column. The decimal columns are filled with the same quoted '0'
    ''' literal as the text columns.
    ''' </summary>
    Public Sub headqtrsetup()
        Try
            cmd = New OleDbCommand("create table headqtr (srcountry decimal);", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update headqtr set srcountry='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table headqtr add column countryname text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update headqtr set countryname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' Column order matters only for readability; each add stands alone, so a failure here
            ' does not stop statename and the later columns from being added.
            cmd = New OleDbCommand("alter table headqtr add column srstate decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update headqtr set srstate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table headqtr add column statename text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update headqtr set statename='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table headqtr add column srdistric decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update headqtr set srdistric='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table headqtr add column districname text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update headqtr set districname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table headqtr add column srarea decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update headqtr set srarea='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table headqtr add column areaname text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update headqtr set areaname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
    End Sub
End Class
