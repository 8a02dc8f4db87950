Public Class quaupdatevegetable

End Class
