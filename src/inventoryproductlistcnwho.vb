Public Class inventoryproductlistcnwho

End Class
