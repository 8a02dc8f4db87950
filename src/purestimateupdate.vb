Public Class purestimateupdate

End Class
