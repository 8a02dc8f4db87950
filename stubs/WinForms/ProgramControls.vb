' Stands in for System.Windows.Forms.DateTimePicker and PictureBox in the program, which compiles
' this file in: the program's pickers take their Text as .NET's picker does, and its picture boxes
' load files by the Windows paths the program writes (see Controls.vb).
Namespace Global.System.Windows.Forms
    Public Class DateTimePicker
        Inherits Global.WinFormsControls.DateTimePicker
    End Class

    Public Class PictureBox
        Inherits Global.WinFormsControls.PictureBox
    End Class
End Namespace
