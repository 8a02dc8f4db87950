Public Class saleentrywhoestnouse

End Class
