' Searches batchwise stock by rack, composition, company or exact total stock, shows the rows in
' DataGridView1itemsale, and opens productnameentry filled in so the selected product can be
' edited. Each search reads lblsearch.Text and the form-level likeproduct flag. When likeproduct
' is 0 the text is a starts-with pattern; otherwise it is a contains pattern, or an exact match
' for company. Each search binds a freshly filled DataTable with two constant zero columns, QTY
' and LOOSE. Button6_Click needs a selected grid row, and it reuses the shared cmd and reader,
' closing each reader before the next command runs.
Imports System.Data.OleDb
Partial Public Class stockvaluebatchwise
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lists stock batches whose product master has a matching rackno. The implicit join on
    ''' productname drops any stockentry row with no productname record or with a NULL rackno, and a
    ''' product gives one row per batch. For example, with lblsearch "A1", likeproduct 0 sends
    ''' "A1%", which matches rack "A12" but not "BA1". Any other value sends "%A1%", which matches
    ''' both. An empty label sends "%", which lists every batch whose rack is not NULL.
    ''' </summary>
    Public Sub racksearch()


        If likeproduct = 0 Then
            Dim da As OleDbDataAdapter
            Dim ds As DataSet
            Dim ssql As String
            Dim cb As OleDbCommandBuilder

            ds = New DataSet
            ssql = "SELECT p.productname,p.batchno,p.mrprate,p.salerate,p.purrate,p.totalstock,p.stockvalue,0 AS QTY,0 AS LOOSE from stockentry p,productname pr where p.productname=pr.productname and pr.rackno like ?"
            da = New OleDbDataAdapter(ssql, cnt)
            da.SelectCommand.Parameters.AddWithValue("?", Me.lblsearch.Text & "%")
            cb = New OleDbCommandBuilder(da)
            da.Fill(ds, "stockbatchwise")

            ' Binding a new table regenerates the grid columns, so the 400-pixel width for column
            ' 0 (productname) has to be set again after every bind.
            DataGridView1itemsale.DataSource = ds.Tables(0)
            DataGridView1itemsale.Columns(0).Width = 400

            ' Setting CurrentCell on an empty grid would fail, so the first cell is selected only
            ' when the search returned rows.
            If DataGridView1itemsale.Rows.Count > 0 Then
                DataGridView1itemsale.CurrentCell = DataGridView1itemsale.Rows(0).Cells(0)
            End If
        Else
            Dim da As OleDbDataAdapter
            Dim ds As DataSet
            Dim ssql As String
            Dim cb As OleDbCommandBuilder


            ds = New DataSet
            ssql = "SELECT p.productname,p.batchno,p.mrprate,p.salerate,p.purrate,p.totalstock,p.stockvalue,0 AS QTY,0 AS LOOSE from stockentry p,productname pr where p.productname=pr.productname and pr.rackno like ?"
            da = New OleDbDataAdapter(ssql, cnt)
            da.SelectCommand.Parameters.AddWithValue("?", "%" & Me.lblsearch.Text & "%")
            cb = New OleDbCommandBuilder(da)
            da.Fill(ds, "stockbatchwise")

            DataGridView1itemsale.DataSource = ds.Tables(0)
            DataGridView1itemsale.Columns(0).Width = 400

            If DataGridView1itemsale.Rows.Count > 0 Then
                DataGridView1itemsale.CurrentCell = DataGridView1itemsale.Rows(0).Cells(0)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Works like racksearch but matches on the product's compositionname. Products whose
    ''' composition is NULL never appear, even for an empty search text, which becomes the pattern
    ''' "%".
    ''' </summary>
    Public Sub saltsearch()

        If likeproduct = 0 Then
            Dim da As OleDbDataAdapter
            Dim ds As DataSet
            Dim ssql As String
            Dim cb As OleDbCommandBuilder

            ds = New DataSet
            ssql = "SELECT p.productname,p.batchno,p.mrprate,p.salerate,p.purrate,p.totalstock,p.stockvalue,0 AS QTY,0 AS LOOSE from stockentry p,productname pr where p.productname=pr.productname and pr.compositionname like ?"
            da = New OleDbDataAdapter(ssql, cnt)
            da.SelectCommand.Parameters.AddWithValue("?", Me.lblsearch.Text & "%")
            cb = New OleDbCommandBuilder(da)
            da.Fill(ds, "stockbatchwise")

            DataGridView1itemsale.DataSource = ds.Tables(0)

            DataGridView1itemsale.Columns(0).Width = 400

            If DataGridView1itemsale.Rows.Count > 0 Then
                DataGridView1itemsale.CurrentCell = DataGridView1itemsale.Rows(0).Cells(0)
            End If
        Else
            Dim da As OleDbDataAdapter
            Dim ds As DataSet
            Dim ssql As String
            Dim cb As OleDbCommandBuilder


            ds = New DataSet
            ssql = "SELECT p.productname,p.batchno,p.mrprate,p.salerate,p.purrate,p.totalstock,p.stockvalue,0 AS QTY,0 AS LOOSE from stockentry p,productname pr where p.productname=pr.productname and pr.compositionname like ?"

            da = New OleDbDataAdapter(ssql, cnt)
            da.SelectCommand.Parameters.AddWithValue("?", "%" & Me.lblsearch.Text & "%")
            cb = New OleDbCommandBuilder(da)
            da.Fill(ds, "stockbatchwise")

            DataGridView1itemsale.DataSource = ds.Tables(0)
            DataGridView1itemsale.Columns(0).Width = 400

            If DataGridView1itemsale.Rows.Count > 0 Then
                DataGridView1itemsale.CurrentCell = DataGridView1itemsale.Rows(0).Cells(0)
            End If

        End If

    End Sub
    ''' <summary>
    ''' Filters batches by the product's companyname. Unlike the rack and composition searches, the
    ''' non-zero likeproduct branch does not widen to a contains match.
    ''' </summary>
    Public Sub compaysearch()

        If likeproduct = 0 Then
            Dim da As OleDbDataAdapter
            Dim ds As DataSet
            Dim ssql As String
            Dim cb As OleDbCommandBuilder

            ds = New DataSet
            ssql = "SELECT p.productname,p.batchno,p.mrprate,p.salerate,p.purrate,p.totalstock,p.stockvalue,0 AS QTY,0 AS LOOSE from stockentry p,productname pr where p.productname=pr.productname and pr.companyname like ?"
            da = New OleDbDataAdapter(ssql, cnt)
            ' This pattern is text & "%", so it matches company names starting with the typed text:
            ' "Labs" finds "Labs Ltd" but not "Acme Labs".
            da.SelectCommand.Parameters.AddWithValue("?", Me.lblsearch.Text & "%")
            cb = New OleDbCommandBuilder(da)
            da.Fill(ds, "stockbatchwise")

            DataGridView1itemsale.DataSource = ds.Tables(0)

            DataGridView1itemsale.Columns(0).Width = 400

            If DataGridView1itemsale.Rows.Count > 0 Then
                DataGridView1itemsale.CurrentCell = DataGridView1itemsale.Rows(0).Cells(0)
            End If
        Else
            Dim da As OleDbDataAdapter
            Dim ds As DataSet
            Dim ssql As String
            Dim cb As OleDbCommandBuilder


            ds = New DataSet
            ' Here the text must equal the company name exactly, so "Labs" finds only a company
            ' stored as "Labs".
            ssql = "SELECT p.productname,p.batchno,p.mrprate,p.salerate,p.purrate,p.totalstock,p.stockvalue,0 AS QTY,0 AS LOOSE from stockentry p,productname pr where p.productname=pr.productname and pr.companyname=?"
            da = New OleDbDataAdapter(ssql, cnt)
            da.SelectCommand.Parameters.AddWithValue("?", Me.lblsearch.Text)
            cb = New OleDbCommandBuilder(da)
            da.Fill(ds, "stockbatchwise")

            DataGridView1itemsale.DataSource = ds.Tables(0)
            DataGridView1itemsale.Columns(0).Width = 400

            If DataGridView1itemsale.Rows.Count > 0 Then
                DataGridView1itemsale.CurrentCell = DataGridView1itemsale.Rows(0).Cells(0)
            End If
        End If

    End Sub
  
    ''' <summary>
    ''' Opens the product entry form as an owned window, so it stays in front of this form, and
    ''' leaves its fields as they are.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
       
        Me.AddOwnedForm(productnameentry)
        productnameentry.Show()
    End Sub

    ''' <summary>
    ''' Loads the product of the selected grid row into productnameentry for editing. The first Try
    ''' fills the master fields and returns on any error. The second fills the opening-stock grid
    ''' with that product's batches. The last query locks the box quantity when stock rows exist,
    ''' and the mode label is then set to update.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Me.AddOwnedForm(productnameentry)
        productnameentry.Show()

        Try

            productnameentry.Button1.Show()
            productnameentry.Button3.Show()
            productnameentry.Button7.Hide()
            productnameentry.lblconvtpackretail.Show()
            productnameentry.txtpack2loose.Show()

            productnameentry.txtpack2loose.Enabled = True
            Dim da As OleDbDataAdapter
            Dim ds As DataSet
            Dim ssql As String
            Dim cb As OleDbCommandBuilder

            ds = New DataSet
            ssql = "select * from productname where productname=?"
            da = New OleDbDataAdapter(ssql, cnt)
            ' With no current row, CurrentRow is Nothing, so this throws; the Catch shows the
            ' message and the form stays unfilled.
            da.SelectCommand.Parameters.AddWithValue("?", Convert.ToString(DataGridView1itemsale.CurrentRow.Cells(0).Value))
            cb = New OleDbCommandBuilder(da)
            da.Fill(ds, "productname")

            ' Fields are read by column position 0 to 18, so this relies on the column order of
            ' the productname table. A missing record fails at Rows(0), and a NULL in any column
            ' fails to convert to text. Either error is caught after the earlier fields are
            ' filled.
            productnameentry.txtserialno.Text = ds.Tables(0).Rows(0).Item(0)
            productnameentry.cmbgroup.Text = ds.Tables(0).Rows(0).Item(1)
            productnameentry.cmbproductname.Text = ds.Tables(0).Rows(0).Item(2)
            ' The name goes into both controls, and the batch query below reads it back from
            ' txtproductnamedit.
            productnameentry.txtproductnamedit.Text = ds.Tables(0).Rows(0).Item(2)
            productnameentry.txtcompanyname.Text = ds.Tables(0).Rows(0).Item(3)
            productnameentry.txtmfg.Text = ds.Tables(0).Rows(0).Item(4)
            productnameentry.cmbunit.Text = ds.Tables(0).Rows(0).Item(5)
            productnameentry.txtpack1.Text = ds.Tables(0).Rows(0).Item(6)
            productnameentry.txtpack2loose.Text = ds.Tables(0).Rows(0).Item(7)
            ' Column 7 goes into both controls, so txtoldpack keeps the loaded value while
            ' txtpack2loose stays enabled for editing.
            productnameentry.txtoldpack.Text = ds.Tables(0).Rows(0).Item(7)
            productnameentry.txthsncode.Text = ds.Tables(0).Rows(0).Item(8)
            productnameentry.cmbpurtax.Text = ds.Tables(0).Rows(0).Item(9)
            productnameentry.cmbsaletax.Text = ds.Tables(0).Rows(0).Item(10)
            productnameentry.cmbmedicine.Text = ds.Tables(0).Rows(0).Item(11)
            productnameentry.cmbdays.Text = ds.Tables(0).Rows(0).Item(12)
            productnameentry.cmbtime.Text = ds.Tables(0).Rows(0).Item(13)
            productnameentry.cnbdose.Text = ds.Tables(0).Rows(0).Item(14)
            productnameentry.txtbarcodeno.Text = ds.Tables(0).Rows(0).Item(15)
            productnameentry.txtboxqty.Text = ds.Tables(0).Rows(0).Item(16)
            productnameentry.txtcomposition.Text = ds.Tables(0).Rows(0).Item(17)
            productnameentry.txtminqty.Text = ds.Tables(0).Rows(0).Item(18)

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try


        Try
            productnameentry.CheckBox3.Checked = True
            productnameentry.CheckBox3.Enabled = True
            productnameentry.GroupBox4.Show()
            ' Clearing first means repeated clicks replace the batch rows instead of appending to
            ' them.
            productnameentry.DataGridView1opening.Rows.Clear()

            ' Unlike the data adapters, ExecuteReader does not open the connection, so cnt must
            ' already be open here.
            cmd = New OleDbCommand("select batchno,oppqty,opploose,mrprate,salerate,traderate,purrate,expirydate from stockentry where productname=?", cnt)
            ' This reads txtproductnamedit, which the first Try fills. If that Try fails, the
            ' handler returns before this point.
            cmd.Parameters.AddWithValue("?", productnameentry.txtproductnamedit.Text)
            reader = cmd.ExecuteReader
            While reader.Read = True
                With productnameentry
                    ' Values are added by position, so DataGridView1opening needs columns in this
                    ' order: batch, opening qty, opening loose, MRP, sale, trade, purchase rate,
                    ' expiry.
                    .DataGridView1opening.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7))
                End With
            End While
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' One or more stock batches for the product disable txtboxqty. With none, its enabled
        ' state is left unchanged.
        cmd = New OleDbCommand("select productname from stockentry where productname=?", cnt)
        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1itemsale.CurrentRow.Cells(0).Value))
        reader = cmd.ExecuteReader
        While reader.Read = True
            productnameentry.txtboxqty.Enabled = False
        End While
        reader.Close()
        ' The mode label is set only after every field and batch row has loaded.
        productnameentry.lblproductutentrytype.Text = "UPDATE.PRODUCT"

    End Sub

    ''' <summary>
    ''' For every grid row, looks up the product master by the name in cell 0 and writes
    ''' companyname, unitname, purtax, hsncode and pack1 into cells 9 to 13. A product with no
    ''' master row leaves those cells unchanged. A master whose companyname is NULL sets all five
    ''' cells to 0, even if the other four columns hold values.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim i As Integer
       
        For i = 0 To DataGridView1itemsale.Rows.Count - 1
            cmd = New OleDbCommand("select companyname,unitname,purtax,hsncode,pack1 from productname where productname=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1itemsale.Rows(i).Cells(0).Value))
            reader = cmd.ExecuteReader
            While reader.Read = True
                If IsDBNull(reader(0)) Then
                    DataGridView1itemsale.Rows(i).Cells(9).Value = 0
                    DataGridView1itemsale.Rows(i).Cells(10).Value = 0
                    DataGridView1itemsale.Rows(i).Cells(11).Value = 0
                    DataGridView1itemsale.Rows(i).Cells(12).Value = 0
                    DataGridView1itemsale.Rows(i).Cells(13).Value = 0
               
                Else
                    DataGridView1itemsale.Rows(i).Cells(9).Value = reader(0)
                    DataGridView1itemsale.Rows(i).Cells(10).Value = reader(1)
                    DataGridView1itemsale.Rows(i).Cells(11).Value = reader(2)
                    DataGridView1itemsale.Rows(i).Cells(12).Value = reader(3)
                    DataGridView1itemsale.Rows(i).Cells(13).Value = reader(4)
                
                End If
            End While
            reader.Close()
        Next
    End Sub
    ''' <summary>
    ''' Lists batches whose totalstock equals the number in lblsearch. Both branches build the same
    ''' query, so likeproduct has no effect here. There is no join with productname, so batches
    ''' without a master record are included too.
    ''' </summary>
    Public Sub stockentryqty()

        If likeproduct = 0 Then
            Dim da As OleDbDataAdapter
            Dim ds As DataSet
            Dim ssql As String
            Dim cb As OleDbCommandBuilder

            ds = New DataSet
            ' Val reads the leading number and ignores the rest: "12 box" gives 12, and text with
            ' no leading digits gives 0, which lists the out-of-stock batches.
            ssql = "SELECT productname,batchno,mrprate,salerate,purrate,totalstock,stockvalue,0 AS QTY,0 AS LOOSE from stockentry p where p.totalstock=" & Val(Me.lblsearch.Text) & ""
            da = New OleDbDataAdapter(ssql, cnt)
            cb = New OleDbCommandBuilder(da)
            da.Fill(ds, "stockbatchwise")

            DataGridView1itemsale.DataSource = ds.Tables(0)

            DataGridView1itemsale.Columns(0).Width = 400

            If DataGridView1itemsale.Rows.Count > 0 Then
                DataGridView1itemsale.CurrentCell = DataGridView1itemsale.Rows(0).Cells(0)
            End If
        Else
            Dim da As OleDbDataAdapter
            Dim ds As DataSet
            Dim ssql As String
            Dim cb As OleDbCommandBuilder


            ds = New DataSet
            ssql = "SELECT productname,batchno,mrprate,salerate,purrate,totalstock,stockvalue,0 AS QTY,0 AS LOOSE from stockentry p where p.totalstock=" & Val(Me.lblsearch.Text) & ""
            da = New OleDbDataAdapter(ssql, cnt)
            cb = New OleDbCommandBuilder(da)
            da.Fill(ds, "stockbatchwise")

            DataGridView1itemsale.DataSource = ds.Tables(0)
            DataGridView1itemsale.Columns(0).Width = 400

            If DataGridView1itemsale.Rows.Count > 0 Then
                DataGridView1itemsale.CurrentCell = DataGridView1itemsale.Rows(0).Cells(0)
            End If
        End If

    End Sub

End Class
