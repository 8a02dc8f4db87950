' Lets the user pick a result for one test parameter from a comma-separated option list stored in
' the database, then writes the choice back into the quick lab reporting grid. Loading fills the
' combo box, Enter moves focus to the OK button, and clicking it copies the chosen text into the
' grid and closes the form.
Imports System.Data.OleDb
Public Class testparametershow

    Private Sub testparametershow_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' OleDb binds the ? placeholders by position, not by name, so the group name must be added
        ' before the test name.
        cmd = New OleDbCommand("select remarks1 from testnameerp where testgroupname=?  and testname=?", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        cmd.Parameters.AddWithValue("@testname", lbltestparameter.Text)
        reader = cmd.ExecuteReader
        Dim field As New AutoCompleteStringCollection()

        Do While reader.Read
            field.Add(reader.Item(0).ToString())

            ' A null remarks1 comes out here as an empty string, which the placeholder check below
            ' then skips.
            Dim str As String = reader(0).ToString()
            Dim lst As New List(Of String)
            lst = str.Split(CChar(",")).ToList()

            ' Each qualifying row replaces the data source, so only the last one is shown; for
            ' example "Positive,Negative" gives two choices, while "r1", "R1", empty or a single
            ' space leaves the earlier list in place.
            If str = "r1" Or str = "R1" Or str = "" Or str = " " Then

            Else
                ComboBox1.DataSource = lst
            End If
        Loop
        reader.Close()
    End Sub

    Private Sub ComboBox1_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox1.GotFocus
        ComboBox1.DroppedDown = True
    End Sub

    Private Sub ComboBox1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox1.KeyDown
        If e.KeyCode = Keys.Enter Then

            Button1.Select()
        Else

        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Every row whose first cell equals the parameter name gets the combo text in its third
        ' cell, so rows with duplicate names all receive it.
        For i = 0 To (labreportingquick.DataGridView1result.Rows.Count - 1) Step +1

            If labreportingquick.DataGridView1result.Rows(i).Cells(0).Value = lbltestparameter.Text Then
                labreportingquick.DataGridView1result.Rows(i).Cells(2).Value = ComboBox1.Text

            End If
        Next
        Me.Close()
    End Sub
End Class
