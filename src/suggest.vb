''' <summary>
''' Shared look-up data: ds holds the tables the search lists fill and read ("stockentry",
''' "retailpartyfind", ...); sign is the flag that lets a search list re-query only while it is 0.
''' </summary>
Module suggest
    Public ds As New DataSet
    Public sign As Integer
End Module
