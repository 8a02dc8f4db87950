Imports System.Data.OleDb
''' <summary>
''' Expense voucher: one voucherhospital row per voucher, which the daily collection, the
''' ledgers and the profit and loss subtract. The menus open it with btnupdate hidden and the
''' entry type fixed to "Voucher"; the patho bill screen fills it to update one (btnok hidden).
''' For CASH the whole amount is cash; otherwise the amount is the cash and other parts together.
''' </summary>
Public Class expensesentryhospital

    Private Sub expensesentryhospital_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cmbentrytype.Items.Clear()
        cmbentrytype.Items.Add("Voucher")
        cmbentrytype.Text = "Voucher"
        cmbpaymenttype.Items.Clear()
        cmbpaymenttype.Items.Add("CASH")
        cmbpaymenttype.Items.Add("OTHER")
        cmbpaymenttype.Text = "CASH"
        DateTimePicker1from.Value = Now
        Try
            cmbbank.Items.Clear()
            cmd = New OleDbCommand("select accname from accountnameentry where accgroup='BANK'", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbbank.Items.Add(reader(0))
            End While
            reader.Close()
            voucherclear()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Sub voucherclear()
        txtaccountname.Text = ""
        txtpayto.Text = ""
        txtexpamt.Text = 0
        txtcashpay.Text = 0
        txtotherpay.Text = 0
        txtchddno.Text = ""
        txtremarks.Text = ""
        cmd = New OleDbCommand("select max(entryno)+1 from voucherhospital", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            If IsDBNull(reader(0)) Then
                txtentryno.Text = 1
            Else
                txtentryno.Text = reader(0)
            End If
        End While
        reader.Close()
        txtaccountname.Select()
    End Sub

    Private Sub cmbpaymenttype_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbpaymenttype.SelectedIndexChanged
        txtexpamt.Enabled = (cmbpaymenttype.Text = "CASH")
    End Sub

    ' Checks the voucher and settles its cash and other parts; False when it cannot be saved.
    Function voucherready() As Boolean
        If txtaccountname.Text = "" Then
            MsgBox("< Please Enter Account Name >")
            txtaccountname.Select()
            Return False
        End If
        If cmbpaymenttype.Text = "CASH" Then
            txtcashpay.Text = Val(txtexpamt.Text)
            txtotherpay.Text = 0
        Else
            txtexpamt.Text = Val(txtcashpay.Text) + Val(txtotherpay.Text)
        End If
        If Val(txtexpamt.Text) = 0 Then
            MsgBox("< Please Enter Amount >")
            Return False
        End If
        Return True
    End Function

    ' The values after entryno, in the order both the insert and the update give them.
    Sub vouchervalues()
        cmd.Parameters.AddWithValue("?", DateTimePicker1from.Value.Date)
        cmd.Parameters.AddWithValue("?", txtaccountname.Text)
        cmd.Parameters.AddWithValue("?", Val(txtexpamt.Text))
        cmd.Parameters.AddWithValue("?", cmbpaymenttype.Text)
        cmd.Parameters.AddWithValue("?", txtchddno.Text)
        cmd.Parameters.AddWithValue("?", txtremarks.Text)
        cmd.Parameters.AddWithValue("?", login.txtuserid.Text)
        cmd.Parameters.AddWithValue("?", Val(txtcashpay.Text))
        cmd.Parameters.AddWithValue("?", Val(txtotherpay.Text))
        cmd.Parameters.AddWithValue("?", cmbbank.Text)
        cmd.Parameters.AddWithValue("?", txtpayto.Text)
        cmd.Parameters.AddWithValue("?", cmbentrytype.Text)
    End Sub

    Private Sub btnok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnok.Click
        If Not voucherready() Then Exit Sub
        If MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                cmd = New OleDbCommand("insert into voucherhospital (entryno,entrydate,accountname,expamount,paymenttype,chddno,remarks,username,cashpay,otherpay,otherpaytype,paytoname,entrytype,accountregno,entrytime) values (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                cmd.Parameters.AddWithValue("?", Val(txtentryno.Text))
                vouchervalues()
                cmd.Parameters.AddWithValue("?", 0)
                cmd.Parameters.AddWithValue("?", Now.ToString("hh:mm:ss tt"))
                cmd.ExecuteNonQuery()
                voucherclear()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub btnupdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnupdate.Click
        If Not voucherready() Then Exit Sub
        If MsgBox("S U C C E S S - U P D A T E", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                cmd = New OleDbCommand("update voucherhospital set entrydate=?,accountname=?,expamount=?,paymenttype=?,chddno=?,remarks=?,username=?,cashpay=?,otherpay=?,otherpaytype=?,paytoname=?,entrytype=? where entryno=?", cnt)
                vouchervalues()
                cmd.Parameters.AddWithValue("?", Val(txtentryno.Text))
                cmd.ExecuteNonQuery()
                Me.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub
End Class
