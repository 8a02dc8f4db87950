''' <summary>
''' Bed information: shows the bed number picked on the bed board.
''' </summary>
Public Class patientbedinfo

End Class
