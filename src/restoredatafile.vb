' Replaces the application's Access data file in the startup folder with a file the user picks,
' then reports success in a message box. One handler copies the chosen file straight onto the data
' file, while the other first copies it to a temporary file and then moves that into place.
Imports System.IO
Public Class restoredatafile
    Private pathname As String
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        Dim fileDialog As New OpenFileDialog(), path As String = Application.StartupPath & "\tortanix1.mdb"
        fileDialog.Filter = "Access (*.mdb)|*.mdb|(*.Accdb)|*.accdb|All Files (*.*)|*.*"
        If fileDialog.ShowDialog() = DialogResult.OK Then

            Dim strSource As String = fileDialog.FileName
            ' The chosen file is written directly onto the data file's path, without the temporary
            ' copy that Button1 uses.
            FileCopy(strSource, path)
            MessageBox.Show("Success")
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        OpenFileDialog1.Filter = "Access (*.mdb)|*.mdb|(*.Accdb)|*.accdb|(*.png)|*.png|All Files (*.*)|*.*"
        OpenFileDialog1.FilterIndex = 0
        If OpenFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            Dim Path As String = Application.StartupPath & "tortanix1.mdb"
            ' The chosen path is kept in the form's field, so it stays set after this handler
            ' ends.
            pathname = OpenFileDialog1.FileName
            If pathname <> "" Then
                ' The chosen file is copied beside the data file first, so the old data file is
                ' removed only after that copy succeeds; Delete does nothing when the file is absent.
                File.Copy(pathname, Application.StartupPath & "\tortanix1.mdb.tmp", True)
                File.Delete(Application.StartupPath & "\tortanix1.mdb")
                ' Move fails when its destination already exists, which is why the old data file
                ' is deleted just before it.
                File.Move(Application.StartupPath & "\tortanix1.mdb.tmp", Application.StartupPath & "\tortanix1.mdb")
            End If
            MessageBox.Show("Success")
        End If
    End Sub

    Private Sub restoredatafile_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
