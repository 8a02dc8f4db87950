Public Class sampleentrysetup

End Class
