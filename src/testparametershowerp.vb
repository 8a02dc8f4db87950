' Works as the same option picker as the quick reporting form, but writes the chosen result into
' the single test report findings grid, and adds a second button that closes without writing
' anything. Loading reads the comma-separated remarks1 options for the group and test named in the
' two labels and binds them to the combo box.
Imports System.Data.OleDb
Public Class testparametershowerp

    Private Sub testparametershow_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cmd = New OleDbCommand("select remarks1 from testnameerp where testgroupname=?  and testname=?", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        cmd.Parameters.AddWithValue("@testname", lbltestparameter.Text)
        reader = cmd.ExecuteReader
        Dim field As New AutoCompleteStringCollection()

        Do While reader.Read
            ' Null rows are skipped here because the implicit String conversions below would fail
            ' on DBNull.
            If IsDBNull(reader(0)) Then Continue Do
            field.Add(reader.Item(0))

            Dim str As String = reader(0)
            Dim lst As New List(Of String)
            lst = str.Split(CChar(",")).ToList()

            ' Each non-placeholder row replaces the list, so the last one wins; "r1", "R1", "" and
            ' " " keep whatever list was bound before.
            If reader(0) = "r1" Or reader(0) = "R1" Or reader(0) = "" Or reader(0) = " " Then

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
        ' Compares each row's first cell with the parameter label and writes the pick into the
        ' third cell of every match before closing.
        For i = 0 To (testreportfindingsingle.DataGridView1result.Rows.Count - 1) Step +1

            If testreportfindingsingle.DataGridView1result.Rows(i).Cells(0).Value = lbltestparameter.Text Then
                testreportfindingsingle.DataGridView1result.Rows(i).Cells(2).Value = ComboBox1.Text

            End If
        Next
        Me.Close()
    End Sub

    ''' <summary>
    ''' Cancel path: closes the form and leaves the grid unchanged.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
