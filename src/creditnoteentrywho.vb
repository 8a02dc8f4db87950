''' <summary>
''' Sale return (credit note), wholesale. The credit note list fills it when a note is opened.
''' </summary>
Public Class creditnoteentrywho

End Class
