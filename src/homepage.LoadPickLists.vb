' Loads six lookup tables into the shared DataSet suggest.ds when the form loads, each through its
' own OleDb data adapter on the shared connection cnt. homepage_Load calls the loader routines one
' after another, and each runs a fixed SELECT and fills a named table, so other code reading
' suggest.ds finds the data by those table names. Fill adds rows to a table that already exists
' under that name, so running these loaders again on the same DataSet stacks new rows onto the old
' ones.
Imports tortanix.connection
Partial Public Class homepage
    Inherits System.Windows.Forms.Form

    ' Fills suggest.ds for the pick lists, as accountwork's Load fills its own.
    Private Sub homepage_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The order only decides which table fills first, because no loader reads another loader's
        ' table.
        stockreportall()
        stockreportcurrent()
        accountnameentry()
        patientreglist()
        testnamesetup()
        patientregistration()
    End Sub

    Private Sub homepage_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

    End Sub

    Private Sub homepage_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub


    Sub stockreportall()

        Dim sqlstock As String

        sqlstock = "SELECT p.productname,Qty_loose,SaleRate,p.unitname,p.companyname,p.pack2 as pack,p.serialno FROM productname p"

        Dim data_adapterstock As New OleDb.OleDbDataAdapter(sqlstock, cnt)
        Dim command_buildersstock As New OleDb.OleDbCommandBuilder(data_adapterstock)

        ' Pack here is pack2 alone, unlike the combined pack in the current-stock table.
        data_adapterstock.Fill(suggest.ds, "stockentry")

    End Sub

    Sub stockreportcurrent()

        Dim sqlstock As String

        ' Stock is summed per serial number from stockentry and then joined to products, so the
        ' inner join leaves out products with no stock rows. For pack1 10 and pack2 15, pack reads
        ' 10*15. The trailing 0 adds a fixed zero column.
        sqlstock = "SELECT p.serialno,p.productname,p.companyname,p.pack1 & '*' &  p.pack2 as pack,p.unitname,stocksd,0 FROM " & _
" productname p INNER JOIN (" & _
" SELECT serialno,SUM(totalstock) AS stocksd FROM stockentry  GROUP BY serialno)s" & _
" ON p.serialno=s.serialno order by p.productname asc"

        Dim data_adapterstock As New OleDb.OleDbDataAdapter(sqlstock, cnt)
        Dim command_buildersstock As New OleDb.OleDbCommandBuilder(data_adapterstock)

        data_adapterstock.Fill(suggest.ds, "stockentrycurrent")

    End Sub

    Sub accountnameentry()
        '=================================================================
        'LOADS Accounts
        '========================================================================


        Dim sqlaccountnameentry As String = "SELECT accname,city,idno FROM accountnameentry order by accname asc"

        Dim data_adapteraccountnameentry As New OleDb.OleDbDataAdapter(sqlaccountnameentry, cnt)
        Dim command_buildersaccountnameentry As New OleDb.OleDbCommandBuilder(data_adapteraccountnameentry)


        data_adapteraccountnameentry.Fill(suggest.ds, "accountnameentry")

    End Sub

    Sub patientreglist()

        ' DISTINCT works on all five columns together, so one regid with two different balances
        ' still gives two rows.
        Dim sqlcollection As String = "SELECT distinct regid,namepatient,address1,mob1,balanceamt FROM registration order by namepatient asc"

        Dim data_adaptercollection As New OleDb.OleDbDataAdapter(sqlcollection, cnt)
        Dim command_builderscollection As New OleDb.OleDbCommandBuilder(data_adaptercollection)


        data_adaptercollection.Fill(suggest.ds, "registration")

    End Sub

    Sub testnamesetup()
        '=================================================================
        'LOADS TESTNAME
        '========================================================================


        Dim sqllocate As String = "SELECT testname,testgroup,testid FROM testname order by testname asc"
        Dim data_adapterlocate As New OleDb.OleDbDataAdapter(sqllocate, cnt)
        Dim command_builderslocate As New OleDb.OleDbCommandBuilder(data_adapterlocate)
        data_adapterlocate.Fill(suggest.ds, "testnameentry")


    End Sub

    Sub patientregistration()

        ' Reads the same registration table as the distinct list, but adds bill and manual
        ' numbers, drops DISTINCT and fills under its own table name.
        Dim sqlcollection As String = "SELECT regid, namepatient,address1,regbillno,manualregno FROM registration order by namepatient asc"

        Dim data_adaptercollection As New OleDb.OleDbDataAdapter(sqlcollection, cnt)
        Dim command_builderscollection As New OleDb.OleDbCommandBuilder(data_adaptercollection)


        data_adaptercollection.Fill(suggest.ds, "patientregistration")


    End Sub

End Class
