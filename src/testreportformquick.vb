' Partial form whose load handler hides a grid and a run of group boxes, so the form opens with
' none of them visible. The OleDb import supplies the connection, command and reader types named
' in auotocompete.
Imports System.Data.OleDb

Partial Public Class testreportformquick
    Inherits System.Windows.Forms.Form

    Sub auotocompete()
        Dim mycn As OleDbConnection
        Dim mycmd As OleDbCommand
        Dim myread As OleDbDataReader

    End Sub

    ''' <summary>
    ''' Runs on the form's Load event, before it is first shown. Anything hidden here stays hidden
    ''' until code calls Show or sets Visible to True.
    ''' </summary>
    Private Sub testreportform_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The grid is hidden along with the boxes, so nothing of them shows on the opening form.
        DataGridView1group.Hide()
        GroupBox1.Hide()
        GroupBox2.Hide()
        GroupBox3.Hide()
        GroupBox4.Hide()
        GroupBox5.Hide()
        GroupBox6.Hide()
        GroupBox7.Hide()
        GroupBox8.Hide()
        GroupBox99.Hide()
        GroupBox1010.Hide()
        GroupBox1111.Hide()
        GroupBox12.Hide()
        GroupBox1313.Hide()
        GroupBox1414.Hide()
        GroupBox1515.Hide()
        GroupBox1616.Hide()
        GroupBox17.Hide()
        GroupBox18.Hide()
        GroupBox19.Hide()
        GroupBox20.Hide()
        GroupBox21.Hide()
        GroupBox22.Hide()
        GroupBox23.Hide()
        GroupBox24.Hide()
        GroupBox25.Hide()
        GroupBox26.Hide()
        GroupBox27.Hide()
        GroupBox28.Hide()
        GroupBox29.Hide()
        GroupBox30.Hide()
        GroupBox31.Hide()
        GroupBox32.Hide()
        GroupBox33.Hide()
        GroupBox34.Hide()
        GroupBox35.Hide()
        GroupBox36.Hide()
        GroupBox37.Hide()
        GroupBox38.Hide()
        GroupBox39.Hide()
        GroupBox40.Hide()
        GroupBox41.Hide()
        GroupBox42.Hide()
        GroupBox43.Hide()
        GroupBox44.Hide()
        GroupBox45.Hide()
        GroupBox46.Hide()
        GroupBox47.Hide()
        ' A box added to the designer but not listed here will be visible at load.
        GroupBox48.Hide()


    End Sub
End Class
