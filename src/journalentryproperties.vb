Public Class journalentryproperties

End Class
