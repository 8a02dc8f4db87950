Imports System.Data.OleDb
Partial Class inventoryproductlistsalewhoestnouse

    Public Sub casesprintbatchwho() 'to bind case as entrerqty/caqty
        If showstocktype = 0 Then
            For i As Integer = 0 To saleentrywho.DataGridView1ALLNOBATCH.Rows.Count - 1
                saleentrywho.DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = saleentrywho.DataGridView1ALLNOBATCH.Rows(i).Cells(9).Value
            Next
        Else
            Try
                Dim qtyformat As String = ""
                Dim multiplier As Integer
                Dim remain As Integer
                For i As Integer = 0 To saleentrywho.DataGridView1ALLNOBATCH.Rows.Count - 1
                    connection.cmd = New OleDbCommand("select 1,pr.pack2 from productname pr where pr.productname=?", connection.cnt)
                    connection.cmd.Parameters.AddWithValue("?", "" & saleentrywho.txtproductname.Text)
                    connection.reader = connection.cmd.ExecuteReader
                    Do While connection.reader.Read
                        If IsDBNull(connection.reader(1)) Then
                            If saleentrywho.DataGridView1ALLNOBATCH.Rows(i).Cells(1).Value = "" Then
                                saleentrywho.DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = ""
                            Else
                                saleentrywho.DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = 0
                            End If
                        Else
                            If connection.reader(1) = 0 Then
                                If saleentrywho.DataGridView1ALLNOBATCH.Rows(i).Cells(1).Value = "" Then
                                    saleentrywho.DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = ""
                                Else
                                    saleentrywho.DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = 0
                                End If
                            Else
                                qtyformat = ""
                                multiplier = 0
                                remain = 0
                                For qtfi As Double = 0 To (Val(saleentrywho.DataGridView1ALLNOBATCH.Rows(i).Cells(9).Value) - 1)
                                    remain = remain + 1
                                    If remain = connection.reader(1) Then
                                        multiplier = multiplier + 1
                                        remain = 0
                                    End If
                                Next
                                qtyformat = multiplier & " - " & remain
                                saleentrywho.DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = qtyformat
                            End If
                        End If
                    Loop
                    connection.reader.Close()
                Next
            Catch ex As Exception
                If connection.reader IsNot Nothing AndAlso Not connection.reader.IsClosed Then
                    connection.reader.Close()
                End If
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

End Class
