''' <summary>
''' Declares a public class; this body defines no members, state or logic.
''' </summary>
Public Class paymentbyscan

End Class
