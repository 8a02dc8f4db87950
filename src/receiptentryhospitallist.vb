Public Class receiptentryhospitallist

End Class
