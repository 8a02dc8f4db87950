Public Class stockreportbatchwise

End Class
