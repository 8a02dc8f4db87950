Public Class serviceallgroupandrateupdate

End Class
