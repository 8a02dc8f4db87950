Public Class purchaseitemwisesummary

End Class
