' Stands in for the .NET Framework's DateTimePicker.Text setter. On .NET, setting Text parses the
' string as a date of the current culture (DateTime.Parse), so "01/07/2026" or a Date with its time
' both set the picker; Mono's picker only takes text in its own display format and throws otherwise.
' The program sets Text with such strings in hundreds of places; this keeps .NET's rule.
Imports System.Globalization

Namespace WinFormsControls
    Public Class DateTimePicker
        Inherits System.Windows.Forms.DateTimePicker

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                If String.IsNullOrEmpty(value) Then
                    MyBase.Text = value
                Else
                    MyBase.Value = Date.Parse(value, CultureInfo.CurrentCulture)
                End If
            End Set
        End Property
    End Class
End Namespace

Namespace WinFormsControls
    ' Stands in for the .NET Framework's PictureBox.Load on Windows, where a file path written with
    ' backslashes is found. Mono's picture library opens the file itself, past MONO_IOMAP, and fails
    ' on such a path; this loads it by the same path with the separators of this system.
    Public Class PictureBox
        Inherits System.Windows.Forms.PictureBox

        Public Shadows Sub Load(url As String)
            MyBase.Load(url.Replace("\"c, IO.Path.DirectorySeparatorChar))
        End Sub
    End Class
End Namespace
