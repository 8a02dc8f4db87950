Public Class gstr9reportyearly

End Class
