Public Class accountgrouplist

End Class
