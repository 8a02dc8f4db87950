Public Class purchasebillerror

End Class
