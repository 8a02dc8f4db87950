' Prepares a payment entry against sale invoices. Pressing Enter in one of three invoice boxes
' looks that invoice up in its own sale table, subtracts what has already been received to show
' the outstanding balance, and moves focus to the credit amount. A second lookup fills the date,
' amount and entry type of a wholesale or estimate bill for adjustment; it is keyed by bill number
' and by the account name the invoice lookup already loaded. recdetailssetup lists that account's
' income and expense history in a grid. All queries share the cmd, reader and cnt fields, and each
' reader is closed before the next command runs.
Imports System.Data.OleDb
Imports System.Data
Imports System.Drawing.Bitmap

Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports Microsoft.Office.Interop


Partial Public Class paymentreceipt
    Inherits quickaccounting

    ''' <summary>
    ''' Shows the outstanding amount of the invoice just looked up, as computed by the Enter
    ''' handlers below.
    ''' </summary>
    Friend WithEvents txtbalance1 As System.Windows.Forms.TextBox
    Friend WithEvents txtcramt1 As System.Windows.Forms.TextBox
    Friend WithEvents cmbaccount1 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbaccount2 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Holds the invoice number confirmed by the last successful invoice lookup, copied from
    ''' whichever of the three invoice boxes was used.
    ''' </summary>
    Friend WithEvents txtregbillno As System.Windows.Forms.TextBox
    Friend WithEvents txtadjamt As System.Windows.Forms.TextBox
    Friend WithEvents txtbillamt As System.Windows.Forms.TextBox
    Friend WithEvents txtbilldate As System.Windows.Forms.TextBox
    Friend WithEvents txtbillno As System.Windows.Forms.TextBox
    Friend WithEvents txtsalewhosalepakka As System.Windows.Forms.TextBox
    Friend WithEvents txtsaleflex As System.Windows.Forms.TextBox
    Friend WithEvents txtsaleretailpakka As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Filled from the entrytype column of the wholesale or estimate bill found by
    ''' txtbillno_KeyDown.
    ''' </summary>
    Friend WithEvents txtentrytype As System.Windows.Forms.TextBox
    Friend WithEvents chkbillwholsale As System.Windows.Forms.RadioButton
    Friend WithEvents chkestimatesale As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' recdetailssetup adds six values per row, so this grid needs at least six columns in this
    ''' order: date, bill number, income, expense, type, remarks.
    ''' </summary>
    Friend WithEvents DataGridView4recdetail As System.Windows.Forms.DataGridView

#Region "balanceout"

#Region "Exist record check"
    ''' <summary>
    ''' On Enter, treats the typed text as an invoice number in saleentryflex. It also sums the
    ''' payments already posted in incomeexp whose billadj equals the same text.
    ''' </summary>
    Private Sub txtsalepakka_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtsaleflex.KeyDown
        If e.KeyCode = Keys.Enter Then
            Try
                Dim incamt As Decimal = 0
                ' SUM returns one row even when nothing matches, but its value is then DBNull, so
                ' incamt keeps its zero default in that case.
                cmd = New OleDbCommand("select sum(incomeamt) from incomeexp where billadj=?", cnt)
                cmd.Parameters.AddWithValue("@billadj", txtsaleflex.Text)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader(0)) Then
                Else
                    incamt = reader(0)
                End If
                reader.Close()

                ' Clears the payer and amount before the lookup so a failed search does not leave
                ' the previous invoice's values showing.
                cmbaccount1.Text = ""
                txtcramt1.Text = 0

                Dim msstg As String
                Dim ds3 As New DataSet
                msstg = "select accountname,netamt,receiveamt,invno from saleentryflex where invno=?"
                Dim da3 As New OleDbDataAdapter(msstg, cnt)
                ' Val turns the typed text into a number for the match; text such as "12A" becomes
                ' 12 and non-numeric text becomes 0.
                da3.SelectCommand.Parameters.AddWithValue("@invno", Val(txtsaleflex.Text))
                Dim cb2 As New OleDbCommandBuilder(da3)
                da3.Fill(ds3, "saleentryflex")
                ' When no invoice row comes back, Rows(0) throws and the Catch below shows the
                ' exception message instead of the no-match box.
                If ds3.Tables(0).Rows(0)(3) = txtsaleflex.Text Then
                    Me.cmbaccount1.Text = ds3.Tables(0).Rows(0)(0)
                    ' Balance is netamt minus (posted payments plus the invoice's own receiveamt);
                    ' for example netamt 1000, receiveamt 300 and posted payments of 200 give 1000
                    ' - 500 = 500.
                    Me.txtbalance1.Text = Val(ds3.Tables(0).Rows(0)(1)) - Val(Val(incamt) + Val(ds3.Tables(0).Rows(0)(2)))
                    Me.txtregbillno.Text = Me.txtsaleflex.Text
                    ' Defaults the receiving side of the entry to CASH-IN-HAND.
                    Me.cmbaccount2.Text = "CASH-IN-HAND"
                    Me.txtcramt1.Select()
                Else
                    MsgBox("< - - - Sorry No Match Inv no - - - >")
                    cmbaccount1.Text = ""
                    txtcramt1.Text = 0
                    TextBox3.Text = ""
                    txtsaleflex.Select()
                End If

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
    Private Sub txtsalepakka_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtsaleflex.TextChanged

    End Sub

    ''' <summary>
    ''' Same lookup and balance rule as the flex handler, but against saleentrywho. The adapter's
    ''' table name is reused, but only ds3.Tables(0) is read, so the name does not change the
    ''' result.
    ''' </summary>
    Private Sub txtsalekacha_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtsalewhosalepakka.KeyDown
        If e.KeyCode = Keys.Enter Then
            Try
                Dim incamt As Decimal = 0
                cmd = New OleDbCommand("select sum(incomeamt) from incomeexp where billadj=?", cnt)
                cmd.Parameters.AddWithValue("@billadj", txtsalewhosalepakka.Text)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader(0)) Then
                Else
                    incamt = reader(0)
                End If
                reader.Close()

                cmbaccount1.Text = ""
                txtcramt1.Text = 0

                Dim msstg As String
                Dim ds3 As New DataSet
                msstg = "select accountname,netamt,receiveamt,invno from saleentrywho where invno=?"
                Dim da3 As New OleDbDataAdapter(msstg, cnt)
                da3.SelectCommand.Parameters.AddWithValue("@invno", Val(txtsalewhosalepakka.Text))
                Dim cb2 As New OleDbCommandBuilder(da3)
                da3.Fill(ds3, "saleentryflex")
                If ds3.Tables(0).Rows(0)(3) = txtsalewhosalepakka.Text Then
                    Me.cmbaccount1.Text = ds3.Tables(0).Rows(0)(0)
                    Me.txtbalance1.Text = Val(ds3.Tables(0).Rows(0)(1)) - Val(Val(incamt) + Val(ds3.Tables(0).Rows(0)(2)))
                    Me.txtregbillno.Text = Me.txtsalewhosalepakka.Text
                    Me.cmbaccount2.Text = "CASH-IN-HAND"
                    Me.txtcramt1.Select()
                Else
                    MsgBox("< - - - Sorry No Match Inv no - - - >")
                    cmbaccount1.Text = ""
                    txtcramt1.Text = 0
                    TextBox3.Text = ""
                    txtsalewhosalepakka.Select()
                End If

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
    Private Sub txtsalekacha_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtsalewhosalepakka.TextChanged

    End Sub
    ''' <summary>
    ''' Same lookup against saleentry, except the invoice number is passed as the raw text rather
    ''' than through Val, so it is matched exactly as typed.
    ''' </summary>
    Private Sub txtsaleretailpakka_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtsaleretailpakka.KeyDown
        If e.KeyCode = Keys.Enter Then
            Try
                Dim incamt As Decimal = 0
                cmd = New OleDbCommand("select sum(incomeamt) from incomeexp where billadj=?", cnt)
                cmd.Parameters.AddWithValue("@billadj", txtsaleretailpakka.Text)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader(0)) Then
                Else
                    incamt = reader(0)
                End If
                reader.Close()

                cmbaccount1.Text = ""
                txtcramt1.Text = 0

                Dim msstg As String
                Dim ds3 As New DataSet
                msstg = "select accountname,netamt,receiveamt,invno from saleentry where invno=?"
                Dim da3 As New OleDbDataAdapter(msstg, cnt)
                da3.SelectCommand.Parameters.AddWithValue("@invno", txtsaleretailpakka.Text)
                Dim cb2 As New OleDbCommandBuilder(da3)
                da3.Fill(ds3, "saleentry")
                If ds3.Tables(0).Rows(0)(3) = txtsaleretailpakka.Text Then
                    Me.cmbaccount1.Text = ds3.Tables(0).Rows(0)(0)
                    Me.txtbalance1.Text = Val(ds3.Tables(0).Rows(0)(1)) - Val(Val(incamt) + Val(ds3.Tables(0).Rows(0)(2)))
                    Me.txtregbillno.Text = Me.txtsaleretailpakka.Text
                    Me.cmbaccount2.Text = "CASH-IN-HAND"
                    Me.txtcramt1.Select()
                Else
                    MsgBox("< - - - Sorry No Match Inv no - - - >")
                    cmbaccount1.Text = ""
                    txtcramt1.Text = 0
                    TextBox3.Text = ""
                    txtsaleretailpakka.Select()
                End If

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub txtsaleretailpakka_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtsaleretailpakka.TextChanged

    End Sub
    ''' <summary>
    ''' On Enter, fetches a bill's date, amount and entry type for adjustment. It reads saleentrywho
    ''' when the wholesale option is set, or saleentrywhoest when the estimate option is set. The
    ''' match also requires the account name in cmbaccount1, so an invoice lookup must fill that
    ''' first.
    ''' </summary>
    Private Sub txtbillno_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtbillno.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Cleared first so the boxes stay blank, rather than showing the previous bill, when
            ' no row matches or neither option is checked.
            Me.txtbilldate.Text = ""
            Me.txtbillamt.Text = ""
            Me.txtentrytype.Text = ""
            If chkbillwholsale.Checked = True Then
                cmd = New OleDbCommand("select invno,invdate,netamt,entrytype from saleentrywho where invno=? and accountname=?", cnt)
                cmd.Parameters.AddWithValue("@invno", Val(Me.txtbillno.Text))
                cmd.Parameters.AddWithValue("@accountname", Me.cmbaccount1.Text)
                reader = cmd.ExecuteReader
                ' If several rows match, the values from the last row read remain in the boxes.
                While reader.Read()
                    Me.txtbilldate.Text = reader(1)
                    Me.txtbillamt.Text = reader(2)
                    Me.txtentrytype.Text = reader(3)
                End While
                reader.Close()
                Me.txtadjamt.Select()
            End If
            If chkestimatesale.Checked = True Then
                cmd = New OleDbCommand("select invno,invdate,netamt,entrytype from saleentrywhoest where invno=? and accountname=?", cnt)
                cmd.Parameters.AddWithValue("@invno", Val(Me.txtbillno.Text))
                cmd.Parameters.AddWithValue("@accountname", Me.cmbaccount1.Text)
                reader = cmd.ExecuteReader
                While reader.Read()
                    Me.txtbilldate.Text = reader(1)
                    Me.txtbillamt.Text = reader(2)
                    Me.txtentrytype.Text = reader(3)
                End While
                reader.Close()
                Me.txtadjamt.Select()
            End If
        End If
    End Sub

    Private Sub txtbillno_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtbillno.TextChanged

    End Sub

    ''' <summary>
    ''' CheckedChanged fires when this option is cleared as well as when it is set. Testing both
    ''' options therefore moves focus to the bill number whenever the change leaves either one
    ''' selected.
    ''' </summary>
    Private Sub chkbillwholsale_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkbillwholsale.CheckedChanged
        If Me.chkbillwholsale.Checked = True Then
            Me.txtbillno.Select()
        End If
        If Me.chkestimatesale.Checked = True Then
            Me.txtbillno.Select()
        End If
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click

    End Sub

    ''' <summary>
    ''' Reloads the grid with every incomeexp entry for the account in cmbaccount1, highest bill
    ''' number first. Rows are cleared first so repeated calls do not append duplicates. With no
    ''' matching account or no entries, the grid is left empty.
    ''' </summary>
    Public Sub recdetailssetup()
        Try
            Me.DataGridView4recdetail.Rows.Clear()
            ' Filters on the account name rather than an invoice, so it shows receipts and
            ' expenses across all of that account's bills.
            cmd = New OleDbCommand("select dateentry,billno,incomeamt,expamt,type,remarks from incomeexp where  accountname=? order by billno desc", cnt)
            cmd.Parameters.AddWithValue("@accountname", cmbaccount1.Text)
            reader = cmd.ExecuteReader
            While reader.Read()
                DataGridView4recdetail.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5))
            End While
            reader.Close()
        Catch ex As Exception
            ' Any query or grid error is only reported in a message box, and whatever rows were
            ' added before the error stay in the grid.
            MsgBox(ex.Message)
        End Try
    End Sub

#End Region
#End Region

End Class
