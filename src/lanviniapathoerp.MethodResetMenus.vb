' Click handlers on the main form either open child forms as owned forms, start an external site
' through the shell, or run maintenance SQL. The SQL handlers share the form's cnt connection and
' cmd field, and each asks for confirmation before running. The test-method reset clears columns
' first and then logs the action to userwork; the column drop removes sno from two tables in turn.
Imports System.Windows.Forms
Imports System.Data.OleDb
Imports System.Diagnostics
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Drawing.Printing
Imports Microsoft.Win32
Imports System.IO

Partial Public Class lanviniapathoerp
    Inherits System.Windows.Forms.Form

  Private Sub NewToolStripMenuItem9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem9.Click
    ' Owned forms stay in front of this form and are minimized and closed along with it.
    Me.AddOwnedForm(newtestdone)
    newtestdone.Show()
  End Sub

  Private Sub HelpForWorkToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpForWorkToolStripMenuItem.Click
    Me.AddOwnedForm(searchoption)
    searchoption.Show()
  End Sub
  Private Sub MultiDeletingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MultiDeletingToolStripMenuItem.Click
    Me.AddOwnedForm(multideleteting)
    multideleteting.Show()
  End Sub

  Private Sub PictureBox7foradd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7foradd.Click
      System.Diagnostics.Process.Start("www.vendor.example")
  End Sub

  Private Sub TestMethodDeleteAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestMethodDeleteAllToolStripMenuItem.Click
    If (MsgBox("DO YOU WANT TO - D E L E T E PATHO TEST METHOD ALL", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes) Then
      Try
        ' There is no WHERE clause, so every row of testnameerp has its method and all twelve
        ' remarks columns set to '0'.
        cmd = New OleDbCommand("update testnameerp set testmethod='0',testremarks1='0',testremarks2='0',testremarks3='0',testremarks4='0',testremarks5='0',testremarks6='0',testremarks7='0',testremarks8='0',testremarks9='0',testremarks10='0',testremarks11='0',testremarks12='0'", cnt)
        cmd.ExecuteNonQuery()
        ' OleDb binds ? placeholders by position, not by name. The four AddWithValue calls must
        ' therefore stay in this order: date, user, time, date.
        cmd = New OleDbCommand("insert into userwork values('PATHO TEST METHOD','DELETE ALL','" & 0 & "',?,'" & 0 & "','" & 0 & "'," & 0 & ",?,?,? )", cnt)
        cmd.Parameters.AddWithValue("@p1", DATETIMEPIKER1today.Text)
        cmd.Parameters.AddWithValue("@p2", lblusernamepatho.Text)
        cmd.Parameters.AddWithValue("@p3", lbltime.Text)
        cmd.Parameters.AddWithValue("@p4", DATETIMEPIKER1today.Text)
        cmd.ExecuteNonQuery()
      Catch ex As Exception
        MsgBox(ex.Message)
        ' If either command throws, the Success message is skipped. If only the insert fails, the
        ' update has already been applied.
        Exit Sub
      End Try
      MsgBox("Success")
    End If
  End Sub

  Private Sub RefreshToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshToolStripMenuItem.Click
    If (MsgBox("DELETE [ SNO ] IN newtestdonereport,newtestdonedetail", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes) Then
      cmd = New OleDbCommand("alter table newtestdonereport drop  column sno", cnt)
      cmd.ExecuteNonQuery()
      cmd = New OleDbCommand("alter table newtestdonedetail drop  column sno", cnt)
      cmd.ExecuteNonQuery()
    End If
  End Sub

  Private Sub NewToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem11.Click
    Me.AddOwnedForm(ladzerentery)
    ladzerentery.Show()
    ' The buttons are hidden and the group is preset after Show, so that the new-entry form opens
    ' restricted to PERSON.
    ladzerentery.Button2.Hide()
    ladzerentery.Button3.Hide()
    ladzerentery.cmbgroup.Text = "PERSON"
  End Sub

  Private Sub UpdateToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateToolStripMenuItem6.Click
    Me.AddOwnedForm(ladzerenteryupdate)
    ladzerenteryupdate.Show()
  End Sub

End Class
