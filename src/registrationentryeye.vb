''' <summary>
''' Eye OPD registration: the registration register opens a registration in it.
''' </summary>
Public Class registrationentryeye

End Class
