''' <summary>
''' Keeps one document folder per patient under the application's directory, named from the
''' registration number and patient name text boxes joined by a hyphen. One button creates that
''' folder and the other opens it, so both must build the same path.
''' </summary>
Public Class patienthistoryopd

    Private Sub patienthistoryopd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        Dim projectdirectory As String

        projectdirectory = My.Application.Info.DirectoryPath 'Project Directory Path
        Dim strhostname As String
        strhostname = System.Net.Dns.GetHostName()
        Dim ipadress As String
        ipadress = System.Net.Dns.GetHostByName(strhostname).AddressList(0).ToString
        ' For registration 101 and name Ram the path is <appdir>\patientdoc\101-Ram;
        ' CreateDirectory also creates patientdoc if it is missing.
        If (Not System.IO.Directory.Exists(projectdirectory & "\patientdoc\" & txtsearchregno.Text & "-" & txtpatientname.Text & "")) Then
            System.IO.Directory.CreateDirectory(projectdirectory & "\patientdoc\" & txtsearchregno.Text & "-" & txtpatientname.Text & "")

        Else
            MsgBox("already exits")
            ' Leaving here keeps the success message from showing when nothing was created.
            Exit Sub
        End If

        MsgBox("<-- Suucess Add New Patient Forlder [Reg-PatientName] -->")
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Dim projectdirectory As String

        projectdirectory = My.Application.Info.DirectoryPath 'Project Directory Path
        If System.IO.Directory.Exists(projectdirectory & "\patientdoc\" & txtsearchregno.Text & "-" & txtpatientname.Text) Then
            ' Process.Start hands the folder path to the shell, which opens it in a file browser
            ' window.
            Process.Start(projectdirectory & "\patientdoc\" & txtsearchregno.Text & "-" & txtpatientname.Text)
        Else
            MsgBox("Patient folder does not exist")
        End If
    End Sub
End Class
