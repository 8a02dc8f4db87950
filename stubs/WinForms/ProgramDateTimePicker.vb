' Stands in for System.Windows.Forms.DateTimePicker in the program, which compiles this file in:
' the program's pickers take their Text as .NET's picker does (see DateTimePicker.vb).
Namespace Global.System.Windows.Forms
    Public Class DateTimePicker
        Inherits Global.WinFormsDateTimePicker.DateTimePicker
    End Class
End Namespace
