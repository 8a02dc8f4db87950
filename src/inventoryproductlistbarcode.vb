Public Class inventoryproductlistbarcode

End Class
