Public Class replacebillnowithseries

End Class
