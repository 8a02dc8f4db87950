Public Class operationdateentryeye

    Public Sub operationentryshow()

    End Sub

    Public Sub patientregnoshow()

    End Sub

End Class
