' Declares an empty class with no members, fields or behavior.
Imports System.Data.SqlClient
Public Class stockinoutpackingshow

End Class
