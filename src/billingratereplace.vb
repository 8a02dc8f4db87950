' Loads every product with its sale rate into a grid, refills rates from stock entry records, and
' after a yes/no prompt writes the grid rates back to the product table. Button1 must run first,
' because the other handlers read the product name from grid column 0 and the rate from column 1.
' Each fill handler takes one stock entry column (SaleRate, mrprate or purrate) and works either
' on zero-rate rows only or on every row. All handlers share cmd, reader and cnt, so each reader
' is closed before the next command runs on the connection.
Imports System.Data.OleDb
Public Class billingratereplace

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Clearing first keeps a second load from adding duplicate rows.
        DataGridView1.Rows.Clear()
        cmd = New OleDbCommand("select productname,SaleRate from productname", cnt)
        reader = cmd.ExecuteReader
        While (reader.Read = True)
            ' The name goes to column 0 and the rate to column 1, and every other handler depends
            ' on this order.
            DataGridView1.Rows.Add(reader(0), reader(1))
        End While
        reader.Close()
        MsgBox("<-- Product Name Loading Success -->")
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' AllowUserToAddRows is False, so Rows.Count holds only loaded products and no blank new
        ' row. An empty grid skips both loops but still asks and reports success. Only products
        ' whose sale rate is zero are taken, as the button says.
        For j As Integer = 0 To Me.DataGridView1.Rows.Count - 1
            ' Appending "" turns a Nothing or null cell into an empty string, which Val reads as
            ' 0, so a blank rate counts as zero; a cell showing 12.5 is skipped.
            If Val(DataGridView1.Rows(j).Cells(1).Value & "") <> 0 Then Continue For
            cmd = New OleDbCommand("select SaleRate from stockentry where productname=?", cnt)
            cmd.Parameters.AddWithValue("@productname", DataGridView1.Rows(j).Cells(0).Value)
            reader = cmd.ExecuteReader
            ' When a product has several stock entries, each one overwrites the cell, so the last
            ' one read wins: entries 10, 11 and 12 leave 12, and a null last entry leaves 0. If
            ' there is no entry, the cell keeps its loaded value.
            While reader.Read = True
                If IsDBNull(reader(0)) = True Then
                    DataGridView1.Rows(j).Cells(1).Value = 0
                Else
                    DataGridView1.Rows(j).Cells(1).Value = reader(0)
                End If
            End While
            reader.Close()
        Next

        If MsgBox("DO YOU WANT TO UPDATE", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
            For j As Integer = 0 To Me.DataGridView1.Rows.Count - 1
                ' The WHERE clause checks the stored rate as well, so a product whose rate in the
                ' table is already non-zero is never overwritten, whatever its grid cell holds.
                cmd = New OleDbCommand("update productname set SaleRate=? where productname=? and (SaleRate=0 or SaleRate is null)", cnt)
                ' OleDb binds ? placeholders by position, not by name, so the rate must be added
                ' before the product name.
                cmd.Parameters.AddWithValue("@salerate", DataGridView1.Rows(j).Cells(1).Value)
                cmd.Parameters.AddWithValue("@productname", DataGridView1.Rows(j).Cells(0).Value)
                cmd.ExecuteNonQuery()

            Next

            MsgBox("<-- Success Rate Update -->")
        End If
    End Sub

    ''' <summary>
    ''' Same steps as Button3_Click, but takes mrprate from stock entries and only for products
    ''' whose sale rate is zero.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        For j As Integer = 0 To Me.DataGridView1.Rows.Count - 1
            ' This is the same zero test as in Button3_Click, so rows that already have a rate are
            ' not looked up.
            If Val(DataGridView1.Rows(j).Cells(1).Value & "") <> 0 Then Continue For
            cmd = New OleDbCommand("select mrprate from stockentry where productname=?", cnt)
            cmd.Parameters.AddWithValue("@productname", DataGridView1.Rows(j).Cells(0).Value)
            reader = cmd.ExecuteReader
            While reader.Read = True
                If IsDBNull(reader(0)) = True Then
                    DataGridView1.Rows(j).Cells(1).Value = 0
                Else
                    DataGridView1.Rows(j).Cells(1).Value = reader(0)
                End If
            End While
            reader.Close()
        Next

        If MsgBox("DO YOU WANT TO UPDATE", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
            For j As Integer = 0 To Me.DataGridView1.Rows.Count - 1
                ' The same guard applies, so only products still stored as zero or null take the
                ' mrprate value.
                cmd = New OleDbCommand("update productname set SaleRate=? where productname=? and (SaleRate=0 or SaleRate is null)", cnt)
                cmd.Parameters.AddWithValue("@salerate", DataGridView1.Rows(j).Cells(1).Value)
                cmd.Parameters.AddWithValue("@productname", DataGridView1.Rows(j).Cells(0).Value)
                cmd.ExecuteNonQuery()

            Next

            MsgBox("<-- Success Rate Update -->")
        End If
    End Sub

    ''' <summary>
    ''' Same steps as Button3_Click, but takes purrate, for every product whatever its sale rate.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        For j As Integer = 0 To Me.DataGridView1.Rows.Count - 1
            ' There is no zero test here, so every loaded row is looked up and may change.
            cmd = New OleDbCommand("select purrate from stockentry where productname=?", cnt)
            cmd.Parameters.AddWithValue("@productname", DataGridView1.Rows(j).Cells(0).Value)
            reader = cmd.ExecuteReader
            While reader.Read = True
                If IsDBNull(reader(0)) = True Then
                    DataGridView1.Rows(j).Cells(1).Value = 0
                Else
                    DataGridView1.Rows(j).Cells(1).Value = reader(0)
                End If
            End While
            reader.Close()
        Next

        If MsgBox("DO YOU WANT TO UPDATE [ PUR 2 SALE ]", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
            For j As Integer = 0 To Me.DataGridView1.Rows.Count - 1
                ' There is no rate guard, so any stored rate can be replaced. A product with no
                ' stock entry writes back its loaded value unchanged.
                cmd = New OleDbCommand("update productname set SaleRate=? where productname=?", cnt)
                cmd.Parameters.AddWithValue("@salerate", DataGridView1.Rows(j).Cells(1).Value)
                cmd.Parameters.AddWithValue("@productname", DataGridView1.Rows(j).Cells(0).Value)
                cmd.ExecuteNonQuery()

            Next

            ' This message appears after the loop even when no row actually changed.
            MsgBox("<-- Success Rate Update -->")
        End If

    End Sub

    ''' <summary>
    ''' Same steps as Button3_Click, but takes mrprate, for every product whatever its sale rate.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        For j As Integer = 0 To Me.DataGridView1.Rows.Count - 1
            cmd = New OleDbCommand("select mrprate from stockentry where productname=?", cnt)
            cmd.Parameters.AddWithValue("@productname", DataGridView1.Rows(j).Cells(0).Value)
            reader = cmd.ExecuteReader
            While reader.Read = True
                ' A null mrprate in the last matching entry sets the rate to 0, and that zero is
                ' saved if the update is confirmed.
                If IsDBNull(reader(0)) = True Then
                    DataGridView1.Rows(j).Cells(1).Value = 0
                Else
                    DataGridView1.Rows(j).Cells(1).Value = reader(0)
                End If
            End While
            reader.Close()
        Next

        If MsgBox("DO YOU WANT TO UPDATE [MRP 2 SALE ]", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
            For j As Integer = 0 To Me.DataGridView1.Rows.Count - 1
                ' Like Button5_Click, this writes every row unconditionally, so the MRP values
                ' replace all sale rates.
                cmd = New OleDbCommand("update productname set SaleRate=? where productname=?", cnt)
                cmd.Parameters.AddWithValue("@salerate", DataGridView1.Rows(j).Cells(1).Value)
                cmd.Parameters.AddWithValue("@productname", DataGridView1.Rows(j).Cells(0).Value)
                cmd.ExecuteNonQuery()

            Next

            MsgBox("<-- Success Rate Update -->")
        End If
    End Sub
End Class
