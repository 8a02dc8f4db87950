Partial Class salewhosaleposcreditnote
    Inherits System.Windows.Forms.Form

    Friend WithEvents cmbsalesman As System.Windows.Forms.ComboBox
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
End Class
