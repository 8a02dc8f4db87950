Partial Class accountwork

    Sub stockreportcurrent()
        Dim sqlstock As String
        sqlstock = "SELECT p.serialno,p.productname,p.companyname,p.pack1 & '*' &  p.pack2 as pack,p.unitname,stocksd,0 FROM " & _
" productname p INNER JOIN (" & _
" SELECT serialno,SUM(totalstock) AS stocksd FROM stockentry  GROUP BY serialno)s" & _
" ON p.serialno=s.serialno order by p.productname asc"
        Dim data_adapterstock As New OleDb.OleDbDataAdapter(sqlstock, cnt)
        Dim command_buildersstock As New OleDb.OleDbCommandBuilder(data_adapterstock)
        data_adapterstock.Fill(suggest.ds, "stockentrycurrent")
    End Sub

    Sub accountnameentry()
        Dim sqlaccountnameentry As String = "SELECT accname,city,idno FROM accountnameentry order by accname asc"
        Dim data_adapteraccountnameentry As New OleDb.OleDbDataAdapter(sqlaccountnameentry, cnt)
        Dim command_buildersaccountnameentry As New OleDb.OleDbCommandBuilder(data_adapteraccountnameentry)
        data_adapteraccountnameentry.Fill(suggest.ds, "accountnameentry")
    End Sub

    Sub patientreglist()
        Dim sqlcollection As String = "SELECT distinct regid,namepatient,address1,mob1,balanceamt FROM registration order by namepatient asc"
        Dim data_adaptercollection As New OleDb.OleDbDataAdapter(sqlcollection, cnt)
        Dim command_builderscollection As New OleDb.OleDbCommandBuilder(data_adaptercollection)
        data_adaptercollection.Fill(suggest.ds, "registration")
    End Sub

End Class
