''' <summary>
''' Retail sale bill. Sale reports, the hospital bill screens and the batch lists fill it, as a new bill or an opened one.
''' It is the first commit's sale screen saleentrywhopos, the screen whose item grid and batch list these callers fill; it saves the bill into saleentrywho.
''' </summary>
Public Class saleentry
    Inherits saleentrywhopos
End Class
