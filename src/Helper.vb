''' <summary>
''' Camera photos for registration and items.
''' </summary>
Module Helper

    ''' <summary>
    ''' Saves a captured photo as patientpic\NAME.jpg under the program folder, the file the calling
    ''' form reads back next: NAME is that form's txtregno (registration) or txtitemname (item).
    ''' </summary>
    Public Sub SaveImageCapture(ByVal image As Image)
        Dim f As Form = Form.ActiveForm
        If f Is Nothing Then f = My.Application.OpenForms(My.Application.OpenForms.Count - 1)
        Dim c() As Control = f.Controls.Find("txtregno", True)
        If c.Length = 0 Then c = f.Controls.Find("txtitemname", True)
        Dim path As String = Application.StartupPath & "\patientpic\" & c(0).Text & ".jpg"
        Using fs As New IO.FileStream(path, IO.FileMode.Create)
            image.Save(fs, System.Drawing.Imaging.ImageFormat.Jpeg)
        End Using
    End Sub

End Module
