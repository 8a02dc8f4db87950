Partial Public Class insuranceaayushmanreport

    ''' <summary>
    ''' Opens the discharge bill for the in-patient in the current row (cell 0 = reg id).
    ''' </summary>
    Sub dischargebillopen()
        AddOwnedForm(dischargebill)
        dischargebill.Show()
        dischargebill.CheckBox2.Checked = False
        dischargebill.cmbregno.Text = Convert.ToString(DataGridView1ipdpatient.CurrentRow.Cells(0).Value)
        dischargebill.dischargebillnewentry()
    End Sub

End Class
