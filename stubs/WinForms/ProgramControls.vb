' Stands in for System.Windows.Forms.DateTimePicker, PictureBox and DataGridView in the program,
' which compiles this file in: the program's pickers take their Text as .NET's picker does, its
' picture boxes load files by the Windows paths the program writes, its bound grids keep a value
' written into their new row as .NET's do, and a row added to a grid with its values is filled
' before it joins the grid, as on .NET (see Controls.vb).
Namespace Global.System.Windows.Forms
    Public Class DateTimePicker
        Inherits Global.WinFormsControls.DateTimePicker
    End Class

    Public Class PictureBox
        Inherits Global.WinFormsControls.PictureBox
    End Class

    Public Class DataGridView
        Inherits Global.WinFormsControls.DataGridView
    End Class
End Namespace
