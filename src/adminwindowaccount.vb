''' <summary>
''' Declares the adminwindowaccount form class with an empty body.
''' </summary>
Public Class adminwindowaccount

End Class
