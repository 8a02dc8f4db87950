' Saves a wholesale sale bill from the form, then prints it and resets the form for the next bill.
' The handler checks the inputs and fills in defaults. In one transaction it takes the next entry
' number and the next invoice number for the series, then writes the header row and one detail row
' for each grid line. After the commit it flags grid lines whose tax differs from the product
' master and runs the stock, print and balance routines. It then clears the form and shows the
' next numbers.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Drawing
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Partial Public Class saleentrywhopos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only read here, to put the series text box back to its starting value after each save.
    ''' </summary>
    Dim billformatname As String

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtseries As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents txttime As System.Windows.Forms.TextBox
    Friend WithEvents txtascmaxno As System.Windows.Forms.TextBox
    Friend WithEvents txtpartybalance As System.Windows.Forms.TextBox
    Friend WithEvents Label68 As System.Windows.Forms.Label

    ''' <summary>
    ''' Nothing is written unless there is an invoice number, an account name and at least one grid
    ''' row, and the user confirms. The invoice number typed by the user only has to be non-empty,
    ''' because the number actually stored is taken from the invno counter table inside the
    ''' transaction.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If txtinvno.Text = "" Then
            MsgBox("<--- Please Enter Inv No --->")
            txtinvno.Select()
            Exit Sub
        End If
        ' These two controls are cleared before validation. CheckBox1 is set again once every
        ' check passes and stays checked until the form resets at the end.
        RadioButton1.Checked = False
        CheckBox1.Checked = False

        If txtname.Text = "" Then
            MsgBox("<--- Please Fill Account Name --- >")
            txtname.Select()
            Exit Sub
        End If
        If DataGridView1itemsale.Rows.Count = 0 Then
            MsgBox("<--- Please Fill Product Name --- >")
            txtproductname.Select()
            Exit Sub
        End If
        ' Blank amount fields become 0, so the numeric values bound into the header insert are
        ' never empty strings.
        If txtadj.Text = "" Or txtadj.Text = " " Then txtadj.Text = 0
        If txtreceiveamt.Text = "" Or txtreceiveamt.Text = " " Then txtreceiveamt.Text = 0
        If txtcashdisper.Text = "" Or txtcashdisper.Text = " " Then txtcashdisper.Text = 0
        If txtdis.Text = "" Then txtdis.Text = 0
        If txtfrieghtamt.Text = "" Or txtfrieghtamt.Text = " " Then txtfrieghtamt.Text = 0

        CheckBox1.Checked = True
        ' The payment mode overrides any typed receipt. CASH means fully paid (net 1000 gives
        ' received 1000), CREDIT means nothing received, and any other mode keeps the typed value.
        If cmbinvmode.Text = "CASH" Then txtreceiveamt.Text = txtnetamt.Text
        If cmbinvmode.Text = "CREDIT" Then txtreceiveamt.Text = 0
        If MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Dim tran As OleDbTransaction = Nothing
            Try
                tran = cnt.BeginTransaction()
                ' The entry number is read inside the transaction. If the highest entryno is 41,
                ' the new bill gets 42. On an empty table MAX returns NULL, which gives 1.
                cmd = New OleDbCommand("select max(entryno)+1 from saleentrywho", cnt, tran)
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader(0)) Then
                        txtentryno.Text = 1
                    Else
                        txtentryno.Text = reader(0)
                    End If
                End While
                reader.Close()
                ' The next invoice number is kept per series. A series whose counter row holds 56
                ' gives 57, and a series with no row gives 1.
                cmd = New OleDbCommand("select max(invno+1) from invno where invname=?", cnt, tran)
                cmd.Parameters.AddWithValue("@invname", txtseries.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader(0)) Then
                        txtinvno.Text = 1
                    Else
                        txtinvno.Text = reader(0)
                    End If
                End While
                reader.Close()
                ' This changes the invno row for the series, and adds one when the series has
                ' none.
                cmd = New OleDbCommand("update invno set invno=? where invname=?", cnt, tran)
                cmd.Parameters.AddWithValue("@invno", txtinvno.Text)
                cmd.Parameters.AddWithValue("@invname", txtseries.Text)
                If cmd.ExecuteNonQuery() = 0 Then
                    cmd = New OleDbCommand("insert into invno (invno, invname) values(?,?)", cnt, tran)
                    cmd.Parameters.AddWithValue("@invno", txtinvno.Text)
                    cmd.Parameters.AddWithValue("@invname", txtseries.Text)
                    cmd.ExecuteNonQuery()
                End If

                ' OleDb placeholders bind by position, not by parameter name, so the order of the
                ' AddWithValue calls must match the table's columns. The first 27 slots take
                ' entryno through orderno. The slot after the literal 'SALE-W' takes challanno,
                ' and the seven slots after the second literal '0' take roadpermitno through the
                ' combo text.
                cmd = New OleDbCommand("insert into saleentrywho values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,'0','SALE-W',?,'0',?,?,?,?,?,?,?)", cnt, tran)
                ' Values are passed as the text box strings. The provider converts them to the
                ' column types when the command runs.
                cmd.Parameters.AddWithValue("@entryno", txtentryno.Text)
                cmd.Parameters.AddWithValue("@invno", txtinvno.Text)
                cmd.Parameters.AddWithValue("@series", txtseries.Text)
                cmd.Parameters.AddWithValue("@date", DATETIMEPIKERreg.Text)
                cmd.Parameters.AddWithValue("@time", txttime.Text)
                cmd.Parameters.AddWithValue("@name", txtname.Text)
                cmd.Parameters.AddWithValue("@address1", txtaddress1.Text)
                cmd.Parameters.AddWithValue("@address2", txtaddress2.Text)
                cmd.Parameters.AddWithValue("@mobno", txtmobno.Text)
                cmd.Parameters.AddWithValue("@refby", cmbrefby.Text)
                cmd.Parameters.AddWithValue("@notes", txtnotes.Text)
                cmd.Parameters.AddWithValue("@amt", txtamt.Text)
                cmd.Parameters.AddWithValue("@dis", txtdis.Text)
                cmd.Parameters.AddWithValue("@tax", txttax.Text)
                cmd.Parameters.AddWithValue("@adj", txtadj.Text)
                cmd.Parameters.AddWithValue("@frieghtamt", txtfrieghtamt.Text)
                cmd.Parameters.AddWithValue("@cashdisper", txtcashdisper.Text)
                cmd.Parameters.AddWithValue("@cashdisamt", txtcashdisamt.Text)
                cmd.Parameters.AddWithValue("@rounded", txtrounded.Text)
                cmd.Parameters.AddWithValue("@netamt", txtnetamt.Text)
                cmd.Parameters.AddWithValue("@receiveamt", txtreceiveamt.Text)
                cmd.Parameters.AddWithValue("@invmode", cmbinvmode.Text)
                cmd.Parameters.AddWithValue("@tranportname", txttranportname.Text)
                cmd.Parameters.AddWithValue("@vehicalno", txtvehicalno.Text)
                cmd.Parameters.AddWithValue("@ewaybillno", txtewaybillno.Text)
                cmd.Parameters.AddWithValue("@user", homepage.Label2user.Text)
                cmd.Parameters.AddWithValue("@orderno", txtorderno.Text)
                cmd.Parameters.AddWithValue("@challanno", txtchallanno.Text)
                cmd.Parameters.AddWithValue("@roadpermitno", txtroadpermitno.Text)
                cmd.Parameters.AddWithValue("@dispatchdocno", txtdispatchdocno.Text)
                cmd.Parameters.AddWithValue("@dispatchthrough", txtdispatchthrough.Text)
                cmd.Parameters.AddWithValue("@destination", txtdestination.Text)
                cmd.Parameters.AddWithValue("@termofdelivery", txttermofdelivery.Text)
                cmd.Parameters.AddWithValue("@otherrec", txtotherrec.Text)
                cmd.Parameters.AddWithValue("@combo", ComboBox1.Text)
                cmd.ExecuteNonQuery()
            Catch ex As Exception
                ' Any failure in the counter update or header insert rolls back both, so the
                ' invoice counter never advances for a bill that was not saved.
                MsgBox(ex.Message)
                MsgBox("<-- Please Check sale Entery -->")
                If tran IsNot Nothing Then tran.Rollback()
                Exit Sub
            End Try

            ' Details are written only after the header insert succeeded, and they reuse the entry
            ' number set above. A failure rolls back the header, the counter and any rows already
            ' inserted.
            Try
                Dim s As Integer = 0
                Dim m As Integer = DataGridView1itemsale.Rows.Count - 1
                ' Each grid row becomes one detail row keyed by the header's entry number. Every
                ' row must have at least 30 cells, because index 29 is read.
                For s = 0 To m Step 1
                    Dim row As DataGridViewRow = DataGridView1itemsale.Rows(s)
                    ' Cell values are bound out of grid order (23 first, then 0 to 7, 9, 12, 13, 8
                    ' and so on) because the positional placeholders follow the table's column
                    ' order. Concatenating with "" turns empty cells into empty strings instead of
                    ' Nothing.
                    cmd = New OleDbCommand("insert into salewhosaledetail values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt, tran)
                    cmd.Parameters.AddWithValue("@c23", "" & row.Cells(23).Value)
                    cmd.Parameters.AddWithValue("@c0", "" & row.Cells(0).Value)
                    cmd.Parameters.AddWithValue("@c1", "" & row.Cells(1).Value)
                    cmd.Parameters.AddWithValue("@c2", "" & row.Cells(2).Value)
                    cmd.Parameters.AddWithValue("@c3", "" & row.Cells(3).Value)
                    cmd.Parameters.AddWithValue("@c4", "" & row.Cells(4).Value)
                    cmd.Parameters.AddWithValue("@c5", "" & row.Cells(5).Value)
                    cmd.Parameters.AddWithValue("@c6", "" & row.Cells(6).Value)
                    cmd.Parameters.AddWithValue("@c7", "" & row.Cells(7).Value)
                    cmd.Parameters.AddWithValue("@c9", "" & row.Cells(9).Value)
                    cmd.Parameters.AddWithValue("@c12", "" & row.Cells(12).Value)
                    cmd.Parameters.AddWithValue("@c13", "" & row.Cells(13).Value)
                    cmd.Parameters.AddWithValue("@c8", "" & row.Cells(8).Value)
                    cmd.Parameters.AddWithValue("@c14", "" & row.Cells(14).Value)
                    cmd.Parameters.AddWithValue("@c10", "" & row.Cells(10).Value)
                    cmd.Parameters.AddWithValue("@c15", "" & row.Cells(15).Value)
                    cmd.Parameters.AddWithValue("@c16", "" & row.Cells(16).Value)
                    cmd.Parameters.AddWithValue("@c17", "" & row.Cells(17).Value)
                    cmd.Parameters.AddWithValue("@c18", "" & row.Cells(18).Value)
                    cmd.Parameters.AddWithValue("@c19", "" & row.Cells(19).Value)
                    cmd.Parameters.AddWithValue("@c20", "" & row.Cells(20).Value)
                    cmd.Parameters.AddWithValue("@entryno", txtentryno.Text)
                    cmd.Parameters.AddWithValue("@date", DATETIMEPIKERreg.Text)
                    cmd.Parameters.AddWithValue("@name", txtname.Text)
                    cmd.Parameters.AddWithValue("@c28", "" & row.Cells(28).Value)
                    cmd.Parameters.AddWithValue("@c24", "" & row.Cells(24).Value)
                    cmd.Parameters.AddWithValue("@c11", "" & row.Cells(11).Value)
                    cmd.Parameters.AddWithValue("@c25", "" & row.Cells(25).Value)
                    cmd.Parameters.AddWithValue("@c26", "" & row.Cells(26).Value)
                    cmd.Parameters.AddWithValue("@c21", "" & row.Cells(21).Value)
                    cmd.Parameters.AddWithValue("@c22", "" & row.Cells(22).Value)
                    cmd.Parameters.AddWithValue("@c27", "" & row.Cells(27).Value)
                    cmd.Parameters.AddWithValue("@c29", "" & row.Cells(29).Value)
                    cmd.ExecuteNonQuery()
                Next
                ' The commit comes only after every detail row is inserted, so a bill is stored
                ' with all of its lines or not at all.
                tran.Commit()
            Catch ex As Exception
                MsgBox(ex.Message)
                MsgBox("<-- Please Check sale details Entery -->")
                tran.Rollback()
                Exit Sub
            End Try


            Dim k As Integer = 0
            ' The tax check runs after the commit and without the transaction. A failed lookup
            ' only shows a message, and the saved bill stays as it is.
            For k = 0 To DataGridView1itemsale.Rows.Count - 1 Step 1
                Try
                    cmd = New OleDbCommand("select saletax from productname where productname=?", cnt)
                    cmd.Parameters.AddWithValue("@productname", "" & DataGridView1itemsale.Rows(k).Cells(0).Value)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        ' Lines whose cell 8 differs from the product's saletax are shown in red.
                        ' For example, a master rate of 18 against a typed 12 turns the line red,
                        ' and a match turns it black.
                        If reader(0) <> Val(DataGridView1itemsale.Rows(k).Cells(8).Value) Then
                            DataGridView1itemsale.Rows(k).DefaultCellStyle.BackColor = Color.White
                            DataGridView1itemsale.Rows(k).DefaultCellStyle.ForeColor = Color.Red
                        Else
                            DataGridView1itemsale.Rows(k).DefaultCellStyle.BackColor = Color.White
                            DataGridView1itemsale.Rows(k).DefaultCellStyle.ForeColor = Color.Black
                        End If
                    End While
                    reader.Close()
                Catch ex As Exception
                    ' The shared reader is closed here so the next iteration and the later queries
                    ' can open their own reader on the same connection.
                    If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
                    MsgBox(ex.Message)
                End Try
            Next
            Label68.Show()
            ' The dues are computed from the values set earlier in this handler. A credit bill for
            ' 1000 shows 1000, and a cash bill shows 0.
            Label68.Text = "Dues Amt : " & (Val(txtnetamt.Text) - Val(txtreceiveamt.Text))
            ' The stock update runs only when negativeon is 0. The print and balance routines that
            ' follow run every time, and only after the commit has succeeded.
            If negativeon = 0 Then salestockupdatewho()
            casesprint()
            salebillprintold()
            accountbalace()
            ' Shows the next ascno after the new detail rows, for example 301 when the highest is
            ' now 300. An empty table gives 1.
            cmd = New OleDbCommand("select max(ascno)+1 from salewhosaledetail", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) Then
                    txtascmaxno.Text = 1
                Else
                    txtascmaxno.Text = reader(0)
                End If
            End While
            reader.Close()
            ' Totals and amount fields are set to 0 rather than blank, so the next save does not
            ' need to default them.
            DataGridView1itemsale.Rows.Clear()
            txtreceiveamt.Text = 0
            txtnetamt.Text = 0
            txtamt.Text = 0
            txtdis.Text = 0
            txtadj.Text = 0
            txtrounded.Text = 0
            txtmrpvalue.Text = 0
            txttotalqty.Text = 0
            txtfrieghtamt.Text = 0
            txtcashdisper.Text = 0
            txtcashdisamt.Text = 0
            txttax.Text = 0
            txtotherrec.Text = 0
            txtrecbalance.Text = 0
            Label68.Hide()
            CheckBox4.Checked = False
            CheckBox1.Checked = False
            ' Both branches reset the name to CASH SALE. When stopdirectadd1 is 2, the labels are
            ' restored and the address fields are kept; otherwise the address and mobile fields
            ' are cleared.
            If stopdirectadd1 = 2 Then
                txtname.Text = "CASH SALE"
                Label3.Text = "Name / Add.."
                Label1.Text = "Account Name."
            Else
                txtname.Text = "CASH SALE"
                txtaddress1.Text = ""
                txtaddress2.Text = ""
                txtmobno.Text = ""

            End If
            txtpartybalance.Text = "Balace: 0"

            GroupBox1.Hide()
            txtproductname.Select()
            ' This only shows the likely next number. For example, a saved 57 shows 58, but the
            ' next save still takes its number from the counter table.
            txtinvno.Text = (Val(txtinvno.Text) + 1)
            txtseries.Text = billformatname
        End If
    End Sub
    
End Class
