Imports System.Data.OleDb
Partial Class stockstatmentmain2023

    Sub openingstock()
        oppqty = Nothing
        oppinfree = Nothing
        oppinqty = Nothing

        cnqty = Nothing
        oppsaleqty = Nothing
        oppsalefree = Nothing
        oppsaleretail = Nothing
        estinopp = Nothing

        oppqtybrk = Nothing
        For j = 0 To DataGridView1registrationrpt.Rows.Count - 1
            cmd = New OleDbCommand("select p.pack2 from productname p where p.productname=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1registrationrpt.Rows(j).Cells(1).Value))
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                If IsDBNull(reader(0)) Then
                    pack2item = 0
                Else
                    pack2item = reader(0)
                End If
            Loop
            reader.Close()
            cmd = New OleDbCommand("select sum(s.oppqty),sum(s.opploose) from stockentry s,productname p where s.productname=p.productname and s.productname=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1registrationrpt.Rows(j).Cells(1).Value))
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                If IsDBNull(reader(0)) Then
                    oppqty = 0
                Else
                    oppqty = (Val(reader(0)) * pack2item) + If(IsDBNull(reader(1)), 0, reader(1))
                End If
            Loop
            reader.Close()
            cmd = New OleDbCommand("select  sum(pr.totalloose) from purchaseentrydetail pr where pr.invdate between ? and ? and pr.productname=?", cnt)
            cmd.Parameters.AddWithValue("?", DateTimePicker4.Value.Date)
            cmd.Parameters.AddWithValue("?", DateTimePicker3.Value.Date)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1registrationrpt.Rows(j).Cells(1).Value))
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                If IsDBNull(reader(0)) Then
                    oppinqty = 0
                Else
                    oppinqty = reader(0)
                End If
            Loop
            reader.Close()

            cmd = New OleDbCommand("select  sum(pr.totalloose) from creditnotedetail pr where pr.invdate between ? and ? and pr.productname=? and returnmode='RETURN'", cnt)
            cmd.Parameters.AddWithValue("?", DateTimePicker4.Value.Date)
            cmd.Parameters.AddWithValue("?", DateTimePicker3.Value.Date)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1registrationrpt.Rows(j).Cells(1).Value))
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                If IsDBNull(reader(0)) Then
                    cnqty = 0
                Else
                    cnqty = reader(0)
                End If
            Loop
            reader.Close()

            cmd = New OleDbCommand("select  sum(sa.saleqty) from salewhosaledetail sa where sa.invdate between ? and ? and sa.productname=? and seriesname='RETURN'", cnt)
            cmd.Parameters.AddWithValue("?", DateTimePicker4.Value.Date)
            cmd.Parameters.AddWithValue("?", DateTimePicker3.Value.Date)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1registrationrpt.Rows(j).Cells(1).Value))
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                If IsDBNull(reader(0)) Then
                    oppsaleqty = 0
                Else
                    oppsaleqty = reader(0)
                End If
            Loop
            reader.Close()

            cmd = New OleDbCommand("select  sum(sa.salefree) from salewhosaledetail sa where sa.invdate between ? and ? and sa.productname=? and seriesname='RETURN'", cnt)
            cmd.Parameters.AddWithValue("?", DateTimePicker4.Value.Date)
            cmd.Parameters.AddWithValue("?", DateTimePicker3.Value.Date)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1registrationrpt.Rows(j).Cells(1).Value))
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                If IsDBNull(reader(0)) Then
                    oppsalefree = 0
                Else
                    oppsalefree = reader(0)
                End If
            Loop
            reader.Close()

            cmd = New OleDbCommand("select  sum(sa.totalloose) from saleentrydetail sa where sa.invdate between ? and ? and sa.productname=? and seriesname='RETURN'", cnt)
            cmd.Parameters.AddWithValue("?", DateTimePicker4.Value.Date)
            cmd.Parameters.AddWithValue("?", DateTimePicker3.Value.Date)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1registrationrpt.Rows(j).Cells(1).Value))
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                If IsDBNull(reader(0)) Then
                    oppsaleretail = 0
                Else
                    oppsaleretail = reader(0)
                End If
            Loop
            reader.Close()

            cmd = New OleDbCommand("select  sum(sa.totalloose) from saleentrydetailest sa where sa.invdate between ? and ? and sa.productname=? and seriesname='RETURN'", cnt)
            cmd.Parameters.AddWithValue("?", DateTimePicker4.Value.Date)
            cmd.Parameters.AddWithValue("?", DateTimePicker3.Value.Date)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1registrationrpt.Rows(j).Cells(1).Value))
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                If IsDBNull(reader(0)) Then
                    oppestsaleqty = 0
                Else
                    oppestsaleqty = reader(0)
                End If
            Loop
            reader.Close()
            cmd = New OleDbCommand("select  sum(pr.totalloose) from purchaseentrydetailest pr where pr.invdate between ? and ? and pr.productname=?", cnt)
            cmd.Parameters.AddWithValue("?", DateTimePicker4.Value.Date)
            cmd.Parameters.AddWithValue("?", DateTimePicker3.Value.Date)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1registrationrpt.Rows(j).Cells(1).Value))
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                If IsDBNull(reader(0)) Then
                    estinopp = 0
                Else
                    estinopp = reader(0)
                End If
            Loop
            reader.Close()

            cmd = New OleDbCommand("select  sum(pr.totalloose) from breakageexpiryentry pr where pr.datebr between ? and ? and pr.productnamebr=?", cnt)
            cmd.Parameters.AddWithValue("?", DateTimePicker4.Value.Date)
            cmd.Parameters.AddWithValue("?", DateTimePicker3.Value.Date)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1registrationrpt.Rows(j).Cells(1).Value))
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                If IsDBNull(reader(0)) Then
                    oppqtybrk = 0
                Else
                    oppqtybrk = reader(0)
                End If
            Loop
            reader.Close()
            DataGridView1registrationrpt.Rows(j).Cells(4).Value = (oppqty + oppinqty + oppinfree + cnqty + estinopp) + Val(oppsaleqty + oppsalefree) + oppsaleretail + oppestsaleqty + oppqtybrk
        Next
    End Sub

    Public Sub openingstockvalue()
        oppvalue = Nothing
        oppvaluebrk = Nothing
        oppcnvalue = Nothing
        oppestinvalue = Nothing
        oppestsalevalue = Nothing
        oppinvalue = Nothing
        oppsalevalue = Nothing

        For n = 0 To DataGridView1registrationrpt.Rows.Count - 1

            cmd = New OleDbCommand("select p.pack2 from productname p where p.productname=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1registrationrpt.Rows(n).Cells(1).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) = True Then
                    pack2item = Nothing
                Else
                    pack2item = reader(0)
                End If
            End While
            reader.Close()

            cmd = New OleDbCommand("select sum(s.oppqty),sum(s.opploose) from stockentry s,productname p where s.productname=p.productname and s.productname=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1registrationrpt.Rows(n).Cells(1).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) = True Then
                    oppqty = Nothing
                Else
                    oppqty = Val(reader(0)) * pack2item + If(IsDBNull(reader(1)), 0, reader(1))
                End If
            End While
            reader.Close()

            oppvalue = Nothing
            cmd = New OleDbCommand("select s.purrate/p.pack2, s.oppqty, s.opploose from stockentry s,productname p where s.productname=p.productname and p.productname=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1registrationrpt.Rows(n).Cells(1).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) = False Then
                    oppvalue = oppvalue + (If(IsDBNull(reader(1)), 0, Val(reader(1))) * pack2item + If(IsDBNull(reader(2)), 0, Val(reader(2)))) * reader(0)
                End If
            End While
            reader.Close()

            cmd = New OleDbCommand("select  sum(pr.onamt) from purchaseentrydetail pr where pr.invdate between ? and ? and pr.productname=?", cnt)
            cmd.Parameters.AddWithValue("?", DateTimePicker4.Value.Date)
            cmd.Parameters.AddWithValue("?", DateTimePicker3.Value.Date)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1registrationrpt.Rows(n).Cells(1).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) = True Then
                    oppinvalue = Nothing
                Else
                    oppinvalue = reader(0)
                End If
            End While
            reader.Close()

            cmd = New OleDbCommand("select  sum(pr.onamt) from creditnotedetail pr where pr.invdate between ? and ? and pr.productname=? and returnmode='RETURN'", cnt)
            cmd.Parameters.AddWithValue("?", DateTimePicker4.Value.Date)
            cmd.Parameters.AddWithValue("?", DateTimePicker3.Value.Date)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1registrationrpt.Rows(n).Cells(1).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) = True Then
                    oppcnvalue = Nothing
                Else
                    oppcnvalue = reader(0)
                End If
            End While
            reader.Close()

            cmd = New OleDbCommand("select  sum(sa.onamt) from salewhosaledetail sa where sa.invdate between ? and ? and sa.productname=? and seriesname='RETURN'", cnt)
            cmd.Parameters.AddWithValue("?", DateTimePicker4.Value.Date)
            cmd.Parameters.AddWithValue("?", DateTimePicker3.Value.Date)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1registrationrpt.Rows(n).Cells(1).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) = True Then
                    oppsalevalue = Nothing
                Else
                    oppsalevalue = reader(0)
                End If
            End While
            reader.Close()

            cmd = New OleDbCommand("select  sum(sa.onamt) from saleentrydetail sa where sa.invdate between ? and ? and sa.productname=? and seriesname='RETURN'", cnt)
            cmd.Parameters.AddWithValue("?", DateTimePicker4.Value.Date)
            cmd.Parameters.AddWithValue("?", DateTimePicker3.Value.Date)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1registrationrpt.Rows(n).Cells(1).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) = True Then
                    oppsaleretail = Nothing
                Else
                    oppsaleretail = reader(0)
                End If
            End While
            reader.Close()

            cmd = New OleDbCommand("select  sum(pr.onamt) from purchaseentrydetailest pr where pr.invdate between ? and ? and pr.productname=?", cnt)
            cmd.Parameters.AddWithValue("?", DateTimePicker4.Value.Date)
            cmd.Parameters.AddWithValue("?", DateTimePicker3.Value.Date)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1registrationrpt.Rows(n).Cells(1).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) = True Then
                    oppestinvalue = Nothing
                Else
                    oppestinvalue = reader(0)
                End If
            End While
            reader.Close()

            cmd = New OleDbCommand("select  sum(pr.valueon) from breakageexpiryentry pr where pr.datebr between ? and ? and pr.productnamebr=?", cnt)
            cmd.Parameters.AddWithValue("?", DateTimePicker4.Value.Date)
            cmd.Parameters.AddWithValue("?", DateTimePicker3.Value.Date)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1registrationrpt.Rows(n).Cells(1).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) = True Then
                    oppvaluebrk = Nothing
                Else
                    oppvaluebrk = reader(0)
                End If
            End While
            reader.Close()

            DataGridView1registrationrpt.Rows(n).Cells(5).Value = oppvalue + oppinvalue + oppcnvalue + oppsalevalue + oppestinvalue + oppsaleretail + oppvaluebrk

        Next
    End Sub

    Public Sub qtyloosestockcal()
        Try

            Dim mscstockstr As String
            mscstockstr = ""

            Dim iii, kkk, jjj As Integer
            Dim mloop As Double
            For iii = 0 To DataGridView1registrationrpt.Rows.Count - 1

                If DataGridView1registrationrpt.Rows(iii).Cells(5).Value <> "0" Then
                    cmd = New OleDb.OleDbCommand("select 1,pr.pack2 from productname pr where pr.productname=?", cnt)
                    cmd.Parameters.AddWithValue("?", "" & DataGridView1registrationrpt.Rows(iii).Cells(0).Value)
                    reader = cmd.ExecuteReader
                    Do While reader.Read
                        If IsDBNull(reader(0)) = True Then
                            If DataGridView1registrationrpt.Rows(iii).Cells(1).Value = "" Then
                                DataGridView1registrationrpt.Rows(iii).Cells(0).Value = ""
                            Else
                                DataGridView1registrationrpt.Rows(iii).Cells(0).Value = 0
                            End If

                        Else
                            If reader(0) = 0 Then
                                If DataGridView1registrationrpt.Rows(iii).Cells(1).Value = "" Then
                                    DataGridView1registrationrpt.Rows(iii).Cells(0).Value = ""
                                Else
                                    DataGridView1registrationrpt.Rows(iii).Cells(0).Value = 0
                                End If
                            Else
                                mscstockstr = ""
                                kkk = 0
                                jjj = 0

                                For mloop = 0 To Val(DataGridView1registrationrpt.Rows(iii).Cells(5).Value) - 1
                                    kkk = kkk + 1
                                    If Not IsDBNull(reader(1)) AndAlso kkk = reader(1) Then
                                        jjj = jjj + 1
                                        kkk = 0
                                    End If
                                Next
                                mscstockstr = CStr(jjj) + " - " + CStr(kkk)
                                DataGridView1registrationrpt.Rows(iii).Cells(7).Value = mscstockstr

                            End If
                        End If

                    Loop
                    reader.Close()
                End If

            Next

        Catch ex As Exception
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)

        End Try
    End Sub

End Class
