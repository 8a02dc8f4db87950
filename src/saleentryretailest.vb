''' <summary>
''' Retail estimate sale bill. Sale reports fill it when a bill is opened.
''' </summary>
Public Class saleentryretailest

End Class
