Public Class inventorypatientregnolist

End Class
