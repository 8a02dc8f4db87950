' Fills a barcode label format editor from an OleDb database when the form loads. It hides two
' controls, opens the connection through connect(), and lists barcode inventory names in
' ComboBox1. It then sets the combo's text to the first format name in barcodesetting. That text
' selects the rows read from barcodesetting and barcodesettingupdown into the text boxes. The cmd,
' reader and cnt objects are reused across queries, so each reader is closed before the next
' command executes.
Imports System.Data.OleDb
Partial Public Class barcodesetdynemic
    Inherits System.Windows.Forms.Form

    Private Sub barcodesetdynemic_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RichTextBox1.Hide()
        GroupBox8.Hide()
        ' connect() has to run first because every command below uses cnt.
        Call connect()
        ' The combo cannot be changed by the user here; its text is set in code further down.
        ComboBox1.Enabled = False
        Try
            cmd = New OleDb.OleDbCommand("select invname from inv_type where invtype='BARCODE'", cnt)

            reader = cmd.ExecuteReader
            While reader.Read
                ComboBox1.Items.Add(reader(0))
            End While
            reader.Close()

            Dim ds As New DataSet
            Dim str As String = "select formatname from barcodesetting"
            Dim da As New OleDbDataAdapter(str, cnt)
            Dim builder As New OleDbCommandBuilder(da)
            da.Fill(ds, "barcodesetting")
            ' If barcodesetting has no rows, Rows(0) raises, the message box shows, and the second
            ' block runs with the combo text as it was.
            ComboBox1.Text = ds.Tables(0).Rows(0)(0)
        Catch myerror As Exception
            MsgBox(myerror.Message)
        End Try
        Try
            cmd = New OleDb.OleDbCommand("select * from barcodesetting where formatname=?", cnt)
            ' OleDb binds ? placeholders by position, so the parameter name is ignored and the
            ' order of additions matters.
            cmd.Parameters.AddWithValue("?", ComboBox1.Text)
            reader = cmd.ExecuteReader
            ' Columns are read by ordinal, so the table's column order must match these boxes; if
            ' several rows match, the last row's values remain.
            While reader.Read
                txtcompanyleft.Text = reader(0)
                txtproductleft.Text = reader(1)
                txtmrpleft.Text = reader(2)
                txtsizeleft.Text = reader(3)
                txtbarcodeleft.Text = reader(4)
                txtcomoany2nd.Text = reader(5)
                txtproduct2nd.Text = reader(6)
                txtmrp2nd.Text = reader(7)
                txtsize2nd.Text = reader(8)
                txtbarcode2nd.Text = reader(9)
                txtcomapnyheaderrside.Text = reader(10)
                txtproductheaderrside.Text = reader(11)
                txtbarcodenoleft1stside.Text = reader(12)
                txtbarcodeno2ndside.Text = reader(13)
                txtsalerate1stside.Text = reader(14)
                txtsalerate2ndside.Text = reader(15)
            End While
            reader.Close()

            cmd = New OleDb.OleDbCommand("select * from barcodesettingupdown where formatname=?", cnt)
            cmd.Parameters.AddWithValue("?", ComboBox1.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                txtcompanyup.Text = reader(0)
                txtproductnameup.Text = reader(1)
                txtmrpup.Text = reader(2)
                txtsizeup.Text = reader(3)
                txtbarcodeup.Text = reader(4)
                txtbarcodeno.Text = reader(5)
                txtsalerateup.Text = reader(6)
                ''''''''''''''''''''for visisble checkbox''''''''''''''''''''''''''
                txtcompanyonoff.Text = reader(7)
                txtproductonoff.Text = reader(8)
                txtmrponoff.Text = reader(9)
                txtsizeonoff.Text = reader(10)
                txtbarcodepnoff.Text = reader(11)
                txtbarcodenoonoff.Text = reader(12)
                txtsalerateonoff.Text = reader(13)
                ' Ordinal 14 is not read; from 15 on the columns map to the font sizes and print
                ' names.
                txtcompanysize.Text = reader(15)
                txtproductsize.Text = reader(16)
                txtmrpsize.Text = reader(17)
                txtsaleratesize.Text = reader(18)
                txtmrpname.Text = reader(19)
                txtsaleratename.Text = reader(20)
                txtcompanyprintname.Text = reader(21)
            End While
            reader.Close()

            cmd = New OleDb.OleDbCommand("select batchname from salessetup", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                ' Label5 keeps the batchname of the last row returned.
                Label5.Text = reader(0)
            End While
            reader.Close()

        Catch myerror As Exception
            ' Any failure in the three queries above skips the remaining ones in this block.
            MsgBox(myerror.Message)
        End Try
        cmbproductshow.Select()
        Button1.Show()


    End Sub
End Class
