''' <summary>
''' Day book: daybookreportwindow fills its grid and totals.
''' </summary>
Public Class daybook

End Class
