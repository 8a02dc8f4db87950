Public Class samplereportpatientwise

End Class
