Public Class profitdatewisewhosale

End Class
