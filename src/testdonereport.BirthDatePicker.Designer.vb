Partial Class testdonereport
    Inherits System.Windows.Forms.Form

    Public WithEvents datetimetxtdateofbirth As System.Windows.Forms.DateTimePicker
End Class
