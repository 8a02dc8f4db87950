Public Class medicinemoreinfo

End Class
