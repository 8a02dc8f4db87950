Imports System.Data.OleDb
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

    Sub stockretail()
        Dim sqlstockretail As String = "SELECT p.productname,Qty_loose,SaleRate,p.unitname,p.companyname,p.pack2 as pack,p.serialno FROM productname p order by p.productname asc"
        Dim data_adapterstockretail As New OleDb.OleDbDataAdapter(sqlstockretail, cnt)
        Dim command_buildersstockretail As New OleDb.OleDbCommandBuilder(data_adapterstockretail)
        data_adapterstockretail.Fill(suggest.ds, "stockentry")
    End Sub

    Sub stockwhosale()
        Dim sqlstockwhosale As String = "SELECT p.productname,Qty,SaleRate,p.unitname,p.companyname,p.pack1 & '*' & p.pack2 as pack,p.serialno FROM productname p order by p.productname asc"
        Dim data_adapterstockwhosale As New OleDb.OleDbDataAdapter(sqlstockwhosale, cnt)
        Dim command_buildersstockwhosale As New OleDb.OleDbCommandBuilder(data_adapterstockwhosale)
        data_adapterstockwhosale.Fill(suggest.ds, "stockentrywho")
    End Sub

    Sub productmonitorbatch()
        Dim sqlproductmonitorbatch As String = "SELECT productname,batchno,expirydate,mrprate,salerate,totalstock,serialno FROM stockentry order by productname asc"
        Dim data_adapterproductmonitorbatch As New OleDb.OleDbDataAdapter(sqlproductmonitorbatch, cnt)
        Dim command_buildersproductmonitorbatch As New OleDb.OleDbCommandBuilder(data_adapterproductmonitorbatch)
        data_adapterproductmonitorbatch.Fill(suggest.ds, "productmonitorbatch")
    End Sub

    Sub stockbatchwiseretail()
        Dim sqlstockbatchwiseretail As String = "SELECT productname,batchno,expirydate,mrprate,salerate,totalstock,serialno FROM stockentry where totalstock>0 order by productname asc"
        Dim data_adapterstockbatchwiseretail As New OleDb.OleDbDataAdapter(sqlstockbatchwiseretail, cnt)
        Dim command_buildersstockbatchwiseretail As New OleDb.OleDbCommandBuilder(data_adapterstockbatchwiseretail)
        data_adapterstockbatchwiseretail.Fill(suggest.ds, "stockbatchwiseretail")
    End Sub

    Sub accountnameentryparty()
        Dim sqlaccountnameentryparty As String = "SELECT accname,city,mob1,idno FROM accountnameentry where accgroup='PARTY-SUNDRY DEB' order by accname asc"
        Dim data_adapteraccountnameentryparty As New OleDb.OleDbDataAdapter(sqlaccountnameentryparty, cnt)
        Dim command_buildersaccountnameentryparty As New OleDb.OleDbCommandBuilder(data_adapteraccountnameentryparty)
        data_adapteraccountnameentryparty.Fill(suggest.ds, "accountnameentryparty")
    End Sub

    Sub accountnameentrysupplier()
        Dim sqlaccountnameentrysupplier As String = "SELECT accname,city,mob1,idno FROM accountnameentry where accgroup='SUPPLIER-SUNDRY CRE' order by accname asc"
        Dim data_adapteraccountnameentrysupplier As New OleDb.OleDbDataAdapter(sqlaccountnameentrysupplier, cnt)
        Dim command_buildersaccountnameentrysupplier As New OleDb.OleDbCommandBuilder(data_adapteraccountnameentrysupplier)
        data_adapteraccountnameentrysupplier.Fill(suggest.ds, "accountnameentrysupplier")
    End Sub

    Sub stockstatmentreport()
        Dim sqlstockstatmentreport As String = "SELECT productname,batchno,totalstock,purrate,stockvalue,serialno FROM stockentry order by productname asc"
        Dim data_adapterstockstatmentreport As New OleDb.OleDbDataAdapter(sqlstockstatmentreport, cnt)
        Dim command_buildersstockstatmentreport As New OleDb.OleDbCommandBuilder(data_adapterstockstatmentreport)
        data_adapterstockstatmentreport.Fill(suggest.ds, "stockstatmentreport")
    End Sub

    Sub productlistforverify()
        Dim sqlproductlistforverify As String = "SELECT p.productname,p.companyname,p.unitname,p.Qty_Loose,p.serialno FROM productname p order by p.productname asc"
        Dim data_adapterproductlistforverify As New OleDb.OleDbDataAdapter(sqlproductlistforverify, cnt)
        Dim command_buildersproductlistforverify As New OleDb.OleDbCommandBuilder(data_adapterproductlistforverify)
        data_adapterproductlistforverify.Fill(suggest.ds, "productlistshow")
    End Sub

    Sub stockminimamqty()
        Dim sqlstockminimamqty As String = "SELECT productname,companyname,minqty,Qty_Loose,serialno FROM productname where Qty_Loose<=minqty order by productname asc"
        Dim data_adapterstockminimamqty As New OleDb.OleDbDataAdapter(sqlstockminimamqty, cnt)
        Dim command_buildersstockminimamqty As New OleDb.OleDbCommandBuilder(data_adapterstockminimamqty)
        data_adapterstockminimamqty.Fill(suggest.ds, "stockminimamqty")
    End Sub

    Sub salereporthomepage()
        Dim sqlsalereporthomepage As String = "SELECT entryno,invdate,accountname,netamt FROM saleentry order by entryno desc"
        Dim data_adaptersalereporthomepage As New OleDb.OleDbDataAdapter(sqlsalereporthomepage, cnt)
        Dim command_builderssalereporthomepage As New OleDb.OleDbCommandBuilder(data_adaptersalereporthomepage)
        data_adaptersalereporthomepage.Fill(suggest.ds, "salereporthomepage")
    End Sub

    Sub retailpartyfind()
        Dim sqlretailpartyfind As String = "SELECT accname,add1,add2,mob1 FROM accountnameentry order by accname asc"
        Dim data_adapterretailpartyfind As New OleDb.OleDbDataAdapter(sqlretailpartyfind, cnt)
        Dim command_buildersretailpartyfind As New OleDb.OleDbCommandBuilder(data_adapterretailpartyfind)
        data_adapterretailpartyfind.Fill(suggest.ds, "retailpartyfind")
    End Sub

    ''' <summary>
    ''' Hides the home buttons that accounthomepage marks 1 for this user.
    ''' </summary>
    Sub showhideoptionhome()
        Try
            cmd = New OleDbCommand("select salehide,purhide,receipthide,voucherhide,ledgerhide,stockwhohide,stockretailhide,producthistoryhide,salereportwhohide,salereportretailhide,purreporthide,dailyreporthide,profitreporthide,refreshexpiryhide from accounthomepage where username=?", cnt)
            cmd.Parameters.AddWithValue("?", lblusername.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                Dim b() As Control = {btnwhosale, btnpur, btneceipt, btnvoucher, btnledger, btnstockwhosale, btnstockretails, Button14, btnsalereportwhosale, btnsalereportretail, btnpurreport, btndailyreport, btnprofitreport, btnrefreshexpiry}
                For i As Integer = 0 To b.Length - 1
                    If Val(Convert.ToString(reader(i))) = 1 Then b(i).Hide()
                Next
                If Val(Convert.ToString(reader(0))) = 1 Then btnretail.Hide()
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Hides the menus that accounthomepage marks 1 for this user.
    ''' </summary>
    Sub menushowhide()
        Try
            cmd = New OleDbCommand("select saleretailmenu,salewholsalemenu,purchasemenu,stockoutretailmenu,stockoutwholsalemenu,stockvaluebatchwise2023 from accounthomepage where username=?", cnt)
            cmd.Parameters.AddWithValue("?", lblusername.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                Dim m() As ToolStripMenuItem = {SaleToolStripMenuItem, PosToolStripMenuItem, PurchaseToolStripMenuItem, EstimateOutToolStripMenuItem, EstimateOutWhosaleToolStripMenuItem, StockValueBatchWiseToolStripMenuItem}
                For i As Integer = 0 To m.Length - 1
                    If Val(Convert.ToString(reader(i))) = 1 Then m(i).Visible = False
                Next
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Public Sub setupread()

    End Sub

End Class
