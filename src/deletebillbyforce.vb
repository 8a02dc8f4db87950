Public Class deletebillbyforce

End Class
