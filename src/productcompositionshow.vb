''' <summary>
''' Fills a combo box with composition names and, when one is picked, shows that composition's
''' products in a grid. Selecting a name gathers its product codes, then writes each code into the
''' product-id text box, and that box's TextChanged handler queries and appends the product's rows.
''' All queries share the cmd, reader and cnt objects, so each reader is closed before the next
''' command runs.
''' </summary>
Public Class productcompositionshow

    Private Sub productcompositionshow_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            cmd = New OleDb.OleDbCommand("select * from compositionentry", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                ' Takes the second column of each row as the display name.
                cmbcompositionname.Items.Add(reader.Item(1))
            Loop
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmbcompositionname_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbcompositionname.SelectedIndexChanged
        ' Cleared only here, because each TextChanged query appends rows for one code.
        DataGridView1salecomposition.Rows.Clear()
        Try
            cmd = New OleDb.OleDbCommand("select procode from compositionproduct where compositionname=?", cnt)
            cmd.Parameters.AddWithValue("@compositionname", cmbcompositionname.Text)
            reader = cmd.ExecuteReader
            ' Codes are buffered and the reader closed first, because setting the text box runs
            ' another query that reassigns cmd and reader.
            Dim procodes As New System.Collections.Generic.List(Of Object)
            Do While reader.Read = True
                procodes.Add(reader.Item(0))
            Loop
            reader.Close()
            For Each procode As Object In procodes
                ' Assigning the same text twice raises no TextChanged, so a repeated consecutive
                ' code adds no rows.
                txtproductidno.Text = procode
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtproductidno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtproductidno.TextChanged
        Try
            cmd = New OleDb.OleDbCommand("select cp.procode,cp.batch,cp.compositionname,cp.mrp,cp.sale,cp.pur,cp.dprate,cp.otherinfo from compositionproduct cp where cp.procode=?", cnt)
            ' Val turns non-numeric text into 0.
            cmd.Parameters.AddWithValue("@procode", Val(txtproductidno.Text))
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                ' Swaps the batch and composition-name columns to match the grid's column order.
                DataGridView1salecomposition.Rows.Add(reader.Item(0), reader.Item(2), reader.Item(1), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7))
            Loop
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
