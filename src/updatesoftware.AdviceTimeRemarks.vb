' Creates or extends Access tables through OLE DB and clears or reshapes existing report tables
' from buttons on the form. Every method reuses the shared cmd and cnt, so cnt must already be
' open when they run. Each schema step sits in its own Try with an empty Catch. A step that hits
' an existing table or column is skipped quietly, and the next step still runs. The button
' handlers instead show the error, and they stop at the first failing statement.
Imports System.Data.OleDb
Partial Public Class updatesoftware
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The create path covers a new database and the alter path covers an older table that lacks
    ''' the column. Only one of the two is expected to succeed.
    ''' </summary>
    Sub advicemedicinetimesetup()

        ' If the table already exists, the create fails and its update is skipped along with it.
        ' On a freshly created table the update touches zero rows.
        Try
            cmd = New OleDbCommand("create table advicemecicinetime (medicinetime text(25));", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update advicemecicinetime set medicinetime='0'", cnt)
            cmd.ExecuteNonQuery()

        Catch ex As Exception
        End Try


        ' When the first block has just created the column, this alter fails and its update never
        ' runs. Existing rows are therefore set to '0' only when the column is actually added
        ' here.
        Try
            cmd = New OleDbCommand("alter table advicemecicinetime add column medicinetime text(25)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update advicemecicinetime set medicinetime='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Builds testremarks one column at a time, so a database holding any earlier form of the table
    ''' gains only the columns it lacks.
    ''' </summary>
    Sub testnameerpremarkssetup()
        Try
            cmd = New OleDbCommand("create table testremarks (testidno number);", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update testremarks set testidno='0'", cnt)
            cmd.ExecuteNonQuery()

        Catch ex As Exception
        End Try


        Try
            cmd = New OleDbCommand("alter table testremarks add column testidno text(25)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update testremarks set testidno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        ' A failure here does not stop the testremarks step below, because each column has its own
        ' Try.
        Try
            cmd = New OleDbCommand("alter table testremarks add column testgroup text(25)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update testremarks set testgroup='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        ' Memo is the Access long-text type, so remarks are not held to the 25-character limit of
        ' the other columns.
        Try
            cmd = New OleDbCommand("alter table testremarks add column testremarks Memo", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update testremarks set testremarks='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

    End Sub
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        GroupBox1.Show()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        If MsgBox("DO YOU WANT TO UPDATE - TEST REPORT TABLE ENTRY", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
            Try
                ' No transaction wraps these drops. If a later drop fails, the columns already
                ' dropped stay gone and the message shows the failing step.
                cmd = New OleDbCommand("alter table newtestdonereport drop  column customerid", cnt)
                cmd.ExecuteNonQuery()
                cmd = New OleDbCommand("alter table newtestdonereport drop  column datereport", cnt)
                cmd.ExecuteNonQuery()
                cmd = New OleDbCommand("alter table newtestdonereport drop  column reporttime", cnt)
                cmd.ExecuteNonQuery()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        If MsgBox("Transction data will be loss", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
            Try
                ' The twelve deletes run in this fixed order with no transaction. If one fails,
                ' the tables before it are already empty, the later ones keep their rows, and
                ' GroupBox1 stays visible.
                cmd = New OleDbCommand("delete *  from registration", cnt)
                cmd.ExecuteNonQuery()
                cmd = New OleDbCommand("delete *  from saleentrydetail", cnt)
                cmd.ExecuteNonQuery()
                cmd = New OleDbCommand("delete *  from sampledetails", cnt)
                cmd.ExecuteNonQuery()
                cmd = New OleDbCommand("delete *  from sampleentry", cnt)
                cmd.ExecuteNonQuery()
                cmd = New OleDbCommand("delete *  from testdeonedetail", cnt)
                cmd.ExecuteNonQuery()
                cmd = New OleDbCommand("delete *  from testdonereport", cnt)
                cmd.ExecuteNonQuery()
                cmd = New OleDbCommand("delete *  from testdonereportshort", cnt)
                cmd.ExecuteNonQuery()
                cmd = New OleDbCommand("delete *  from testdonereportshortdetail", cnt)
                cmd.ExecuteNonQuery()
                cmd = New OleDbCommand("delete *  from newtestdonedetail", cnt)
                cmd.ExecuteNonQuery()
                cmd = New OleDbCommand("delete *  from newtestdonereport", cnt)
                cmd.ExecuteNonQuery()
                cmd = New OleDbCommand("delete *  from newtestdonereportdetailprint", cnt)
                cmd.ExecuteNonQuery()
                cmd = New OleDbCommand("delete *  from newtestdonereportprint", cnt)
                cmd.ExecuteNonQuery()
                MsgBox("CLEAR ALL DATABASE SUCCESS --> ")
                GroupBox1.Hide()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

End Class
