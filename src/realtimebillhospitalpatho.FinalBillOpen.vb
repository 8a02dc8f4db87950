' Opens a saved record chosen in the DataGridView1registrationrpt grid in its own entry form for
' editing. The current row gives the key: cell 4 for debit notes and purchase estimates, and cell
' 1 for receipts, expenses and test samples. Each loader reads the header row and, where one
' exists, the detail rows through the shared connection cnt, then copies the columns into that
' form's controls. It then swaps the form's save button for update (and sometimes delete) buttons.
' The shared cmd and reader fields are reused by each method, so a reader must be closed before
' the next query on cnt.
Imports System.Data.OleDb
Imports System.Math
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class realtimebillhospitalpatho
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads one debit note into debitnoteentry for editing. Val turns cell 4 into a number, so
    ''' text that isn't numeric gives 0 and the query looks up entry 0.
    ''' </summary>
    Public Sub dnbillfinalbill()
        Try
            Dim DS As New DataSet
            Dim stsql As String
            stsql = "select * from debitnoteentry where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & ""

            Dim DA As OleDbDataAdapter = New OleDbDataAdapter(stsql, cnt)
            Dim CB As OleDbCommandBuilder = New OleDbCommandBuilder(DA)
            DA.Fill(DS, "debitnoteentry")

            ' Rows(0) throws when no header row matches. A DBNull column fails when it is
            ' converted to Text. In both cases control jumps to the Catch, the message is shown,
            ' and the form is left partly filled.
            debitnoteentry.txtentryno.Text = DS.Tables(0).Rows(0).Item(0)
            debitnoteentry.txtinvnoauoto.Text = DS.Tables(0).Rows(0).Item(0)
            debitnoteentry.txtseriesinvnomanual.Text = DS.Tables(0).Rows(0).Item(2)

            debitnoteentry.DATETIMEPIKERreg.Text = DS.Tables(0).Rows(0).Item(3)
            debitnoteentry.txttime.Text = DS.Tables(0).Rows(0).Item(4)
            debitnoteentry.txtname.Text = DS.Tables(0).Rows(0).Item(5)
            debitnoteentry.txtaddress1.Text = DS.Tables(0).Rows(0).Item(6)
            debitnoteentry.txtaddress2.Text = DS.Tables(0).Rows(0).Item(7)
            debitnoteentry.txtmobno.Text = DS.Tables(0).Rows(0).Item(8)
            debitnoteentry.cmbrefby.Text = DS.Tables(0).Rows(0).Item(9)
            debitnoteentry.txtnotes.Text = DS.Tables(0).Rows(0).Item(10)
            debitnoteentry.txtamt.Text = DS.Tables(0).Rows(0).Item(11)
            debitnoteentry.txtdis.Text = DS.Tables(0).Rows(0).Item(12)
            debitnoteentry.txttax.Text = DS.Tables(0).Rows(0).Item(13)
            debitnoteentry.txtadj.Text = DS.Tables(0).Rows(0).Item(14)
            debitnoteentry.txtfrieghtamt.Text = DS.Tables(0).Rows(0).Item(15)
            debitnoteentry.txtcashdisper.Text = DS.Tables(0).Rows(0).Item(16)
            debitnoteentry.txtcashdisamt.Text = DS.Tables(0).Rows(0).Item(17)
            debitnoteentry.txtrounded.Text = DS.Tables(0).Rows(0).Item(18)
            debitnoteentry.txtnetamt.Text = DS.Tables(0).Rows(0).Item(19)
            debitnoteentry.txtreceiveamt.Text = DS.Tables(0).Rows(0).Item(20)
            debitnoteentry.ComboBox1.Text = DS.Tables(0).Rows(0).Item(21)

            'gri detail display
            debitnoteentry.DataGridView1debitnoteitemdetail.Rows.Clear()
            cmd = New OleDbCommand("select * from debitnoteentrydetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", cnt)
            reader = cmd.ExecuteReader

            While reader.Read
                ' The arguments fill the grid's columns from left to right, so the reader indexes
                ' are deliberately out of order (for example 12 before 9, and 16 before 15). A
                ' change to either the table layout or the grid columns must keep this mapping in
                ' step.
                debitnoteentry.DataGridView1debitnoteitemdetail.Rows.Add(reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(12),
                                                           reader.Item(9), reader.Item(14), reader.Item(26), reader.Item(10), reader.Item(11), reader.Item(13), reader.Item(16), reader.Item(15), reader.Item(17),
                                                           reader.Item(18), reader.Item(19), reader.Item(20), reader.Item(29), reader.Item(30), reader.Item(0), reader.Item(25), reader.Item(27), reader.Item(28), reader.Item(31))
            End While
            ' The reader is closed here so that cnt can run the next command. With OleDb, an open
            ' reader blocks other commands on the same connection.
            reader.Close()
            debitnoteentry.Button1.Hide()
            debitnoteentry.Button2.Show()
            ' These two lines overwrite the entry-number boxes set from column 0 above, using the
            ' grid cell text as shown instead of the Val-converted key.
            debitnoteentry.txtentryno.Text = DataGridView1registrationrpt.CurrentRow.Cells(4).Value
            debitnoteentry.txtinvnoauoto.Text = DataGridView1registrationrpt.CurrentRow.Cells(4).Value
            ' Hiding Button1, showing Button2 and setting the label to "Update" puts
            ' debitnoteentry into edit mode for the loaded record.
            debitnoteentry.Label17.Text = "Update"
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try

    End Sub
    ''' <summary>
    ''' Only copies the sample number from cell 1 into the combo box. Any loading that follows
    ''' happens in testreportentrysingle itself.
    ''' </summary>
    Public Sub saleretailestimatefinalbill()
        testreportentrysingle.cmbsampleentryno.Text = DataGridView1registrationrpt.CurrentRow.Cells(1).Value
    End Sub
    ''' <summary>
    ''' Loads one money receipt, keyed by cell 1, into receiptentrypathoerp. The column indexes
    ''' follow the table's own layout rather than the form's layout, for example 19 goes to the bill
    ''' number and 10 to the registration number.
    ''' </summary>
    Public Sub pathoreceiptfinalbill()
        Try

            Dim DS As New DataSet
            Dim stsql As String
            stsql = "select * from moneyreceiptamt where recno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(1).Value) & ""

            Dim DA As OleDbDataAdapter = New OleDbDataAdapter(stsql, cnt)
            Dim CB As OleDbCommandBuilder = New OleDbCommandBuilder(DA)
            DA.Fill(DS, "moneyreceiptamt")
            receiptentrypathoerp.txtentryno.Text = DS.Tables(0).Rows(0).Item(0)
            receiptentrypathoerp.DateTimePicker1from.Text = DS.Tables(0).Rows(0).Item(1)
            receiptentrypathoerp.txtmaxbillno.Text = DS.Tables(0).Rows(0).Item(19)
            receiptentrypathoerp.txtregno.Text = DS.Tables(0).Rows(0).Item(10)
            receiptentrypathoerp.txtadjustno.Text = DS.Tables(0).Rows(0).Item(13)
            receiptentrypathoerp.txtpateintname.Text = DS.Tables(0).Rows(0).Item(3)
            receiptentrypathoerp.cmbcashcredit.Text = DS.Tables(0).Rows(0).Item(2)
            receiptentrypathoerp.txtamount.Text = DS.Tables(0).Rows(0).Item(5)
            receiptentrypathoerp.txtdisamt.Text = DS.Tables(0).Rows(0).Item(6)
            receiptentrypathoerp.txtnetrecamt.Text = DS.Tables(0).Rows(0).Item(7)
            receiptentrypathoerp.txtchddno.Text = DS.Tables(0).Rows(0).Item(8)
            receiptentrypathoerp.txtremarks.Text = DS.Tables(0).Rows(0).Item(12)
            receiptentrypathoerp.txtcashpay.Text = DS.Tables(0).Rows(0).Item(17)
            receiptentrypathoerp.txtotherpay.Text = DS.Tables(0).Rows(0).Item(18)

            ' The label carries a fixed "RECEIPT_PATHO" tag rather than an "Update" caption.
            receiptentrypathoerp.Label9.Text = "RECEIPT_PATHO"

            ' In edit mode the OK button is hidden and both update and delete are offered.
            receiptentrypathoerp.btnok.Hide()
            receiptentrypathoerp.btnupdate.Show()
            receiptentrypathoerp.btndelete.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Follows the same steps as dnbillfinalbill but works on the purchaseentryestimate tables. It
    ''' also fills the entry date and the manual invoice amount from columns 31 and 32.
    ''' </summary>
    Public Sub purestimatefinalbill()
        Try

            Dim DS As New DataSet
            Dim stsql As String
            stsql = "select * from purchaseentryestimate where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & ""

            Dim DA As OleDbDataAdapter = New OleDbDataAdapter(stsql, cnt)
            Dim CB As OleDbCommandBuilder = New OleDbCommandBuilder(DA)
            DA.Fill(DS, "purchaseentryestimate")

            purchaseentryestimate.txtentryno.Text = DS.Tables(0).Rows(0).Item(0)
            purchaseentryestimate.txtinvnoauoto.Text = DS.Tables(0).Rows(0).Item(0)
            purchaseentryestimate.txtinvnoparty.Text = DS.Tables(0).Rows(0).Item(2)

            purchaseentryestimate.DATETIMEPIKERreg.Text = DS.Tables(0).Rows(0).Item(3)
            purchaseentryestimate.txttime.Text = DS.Tables(0).Rows(0).Item(4)
            purchaseentryestimate.txtname.Text = DS.Tables(0).Rows(0).Item(5)
            purchaseentryestimate.txtaddress1.Text = DS.Tables(0).Rows(0).Item(6)
            purchaseentryestimate.txtaddress2.Text = DS.Tables(0).Rows(0).Item(7)
            purchaseentryestimate.txtmobno.Text = DS.Tables(0).Rows(0).Item(8)
            purchaseentryestimate.cmbrefby.Text = DS.Tables(0).Rows(0).Item(9)
            purchaseentryestimate.txtnotes.Text = DS.Tables(0).Rows(0).Item(10)
            purchaseentryestimate.txtamt.Text = DS.Tables(0).Rows(0).Item(11)
            purchaseentryestimate.txtdis.Text = DS.Tables(0).Rows(0).Item(12)
            purchaseentryestimate.txttax.Text = DS.Tables(0).Rows(0).Item(13)
            purchaseentryestimate.txtadj.Text = DS.Tables(0).Rows(0).Item(14)
            purchaseentryestimate.txtfrieghtamt.Text = DS.Tables(0).Rows(0).Item(15)
            purchaseentryestimate.txtcashdisper.Text = DS.Tables(0).Rows(0).Item(16)
            purchaseentryestimate.txtcashdisamt.Text = DS.Tables(0).Rows(0).Item(17)
            purchaseentryestimate.txtrounded.Text = DS.Tables(0).Rows(0).Item(18)
            purchaseentryestimate.txtnetamt.Text = DS.Tables(0).Rows(0).Item(19)
            purchaseentryestimate.txtreceiveamt.Text = DS.Tables(0).Rows(0).Item(20)
            purchaseentryestimate.cmbinvmode.Text = DS.Tables(0).Rows(0).Item(21)
            purchaseentryestimate.DateTimePicker2entrydate.Text = DS.Tables(0).Rows(0).Item(31)
            purchaseentryestimate.txtinvoiceamtmanual.Text = DS.Tables(0).Rows(0).Item(32)

            'gri detail display
            purchaseentryestimate.DataGridView1.Rows.Clear()
            cmd = New OleDbCommand("select * from purchaseentrydetailest where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", cnt)
            reader = cmd.ExecuteReader

            While reader.Read
                ' The mapping matches the debit-note grid except that reader items 15 and 16 are
                ' in the opposite order. Each grid must be checked on its own when columns change.
                purchaseentryestimate.DataGridView1.Rows.Add(reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(12),
                                                           reader.Item(9), reader.Item(14), reader.Item(26), reader.Item(10), reader.Item(11), reader.Item(13), reader.Item(15), reader.Item(16), reader.Item(17),
                                                           reader.Item(18), reader.Item(19), reader.Item(20), reader.Item(29), reader.Item(30), reader.Item(0), reader.Item(25), reader.Item(27), reader.Item(28), reader.Item(31))
            End While
            reader.Close()

            ' Unlike the debit-note loader, this one shows the form itself before switching it
            ' into update mode with its CheckBox1 ticked.
            purchaseentryestimate.Show()
            purchaseentryestimate.Button1save.Hide()
            purchaseentryestimate.CheckBox1.Checked = True
            purchaseentryestimate.Label17.Text = ("Update")
            purchaseentryestimate.Button2update.Show()
            purchaseentryestimate.btndel.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub DataGridView1registrationrpt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1registrationrpt.KeyPress

    End Sub

    Private Sub lblbillopentype_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblbillopentype.Click

    End Sub
    ''' <summary>
    ''' Loads an expense voucher keyed by cell 1. This method has no Try block, so a failed query or
    ''' a DBNull value raises to the caller with reader still open.
    ''' </summary>
    Public Sub pathoexpfinalbill()
        ' The explicit column list fixes the reader indexes: 0 is entryno, 3 is expamount, 4 is
        ' paymenttype and 12 is entrytype. Columns 7, 13 and 14 are read but not used below.
        cmd = New OleDbCommand("select entryno,entrydate,accountname,expamount,paymenttype,chddno,remarks,username,cashpay,otherpay,otherpaytype,paytoname,entrytype,accountregno,entrytime from voucherhospital where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(1).Value) & " ", cnt)

        reader = cmd.ExecuteReader
        ' If several vouchers share the number, each later row overwrites the controls, so the
        ' last one read wins. If no row matches, the form and its buttons stay unchanged.
        While reader.Read
            expensesentryhospital.txtentryno.Text = reader.Item(0)
            expensesentryhospital.DateTimePicker1from.Text = reader.Item(1)
            expensesentryhospital.txtaccountname.Text = reader.Item(2)
            expensesentryhospital.cmbpaymenttype.Text = reader.Item(4)
            expensesentryhospital.txtexpamt.Text = reader.Item(3)
            expensesentryhospital.txtchddno.Text = reader.Item(5)
            expensesentryhospital.txtremarks.Text = reader.Item(6)
            expensesentryhospital.txtcashpay.Text = reader.Item(8)
            expensesentryhospital.txtotherpay.Text = reader.Item(9)
            expensesentryhospital.cmbbank.Text = reader.Item(10)
            expensesentryhospital.txtpayto.Text = reader.Item(11)
            expensesentryhospital.cmbentrytype.Text = reader.Item(12)

            ' The expense amount can be edited only when the payment type is exactly "CASH". Any
            ' other type, such as a bank payment, locks the box.
            If expensesentryhospital.cmbpaymenttype.Text = "CASH" Then
                expensesentryhospital.txtexpamt.Enabled = True
            Else
                expensesentryhospital.txtexpamt.Enabled = False
            End If

            expensesentryhospital.btnok.Hide()
            expensesentryhospital.btnupdate.Show()
        End While
        ' Closing the reader lets cmd and reader be reused safely by the other loaders on cnt.
        reader.Close()
    End Sub

End Class
