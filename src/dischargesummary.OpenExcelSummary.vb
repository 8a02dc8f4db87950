' Opens the exported Excel discharge summary for the patient chosen in the registration combo box,
' after refusing to proceed when none is selected.
Imports System.Data
Imports System.Data.OleDb

Partial Public Class dischargesummary
    Inherits System.Windows.Forms.Form

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        If cmbregno.Text = "" Or cmbregno.Text = "" Then


            ' With an empty registration number the path would be meaningless, so the user is
            ' prompted and focus returns to the combo box.
            MsgBox("<-- Please Select Patient Reg No -->")
            cmbregno.Select()
            Exit Sub
        End If


        ' For registration number 105 this opens the EXPORT_FILE\DS-105.xlsx file under the folder
        ' shown in the home page label, using its associated program.
        Process.Start(homepage.Label6path.Text & "\EXPORT_FILE\DS-" & cmbregno.Text & ".xlsx")
    End Sub

    Private Sub Label46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

 
    Private Sub RichTextBox1hospitalcourse_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub
End Class
