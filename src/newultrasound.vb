''' <summary>
''' Ultrasound patient details; the ultrasound report pages read the name, age, title, doctor and date from it.
''' </summary>
Public Class newultrasound

End Class
