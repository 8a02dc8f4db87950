Public Class testnameentryerpnew

End Class
