Imports System.Data.OleDb
''' <summary>
''' Retail sale bill. Sale reports, the hospital bill screens and the batch lists fill it, as a new bill or an opened one.
''' It is the sale screen saleentrywhopos, the screen whose item grid and batch list these callers fill; it saves the
''' bill into saleentry and its lines into saleentrydetail, the tables the retail sale report, the ledgers, the day book, GSTR-1 and
''' the outstanding reports read (entrytype SALE), in the column order setup makes them (saleentrysetup, saleentrydetailsetup).
''' </summary>
Public Class saleentry
    Inherits saleentrywhopos

    ' Save: the next entry number of saleentry is the bill's entry and invoice number, as the menus that open this screen show it.
    Protected Overrides Sub savebill()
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
        If cmbinvmode.Text = "CASH" Then txtreceiveamt.Text = txtnetamt.Text
        If cmbinvmode.Text = "CREDIT" Then txtreceiveamt.Text = 0
        If MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.Information + MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
        Try
            cmd = New OleDbCommand("select max(entryno)+1 from saleentry", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) Then
                    txtentryno.Text = 1
                Else
                    txtentryno.Text = reader(0)
                End If
            End While
            reader.Close()
            txtinvno.Text = txtentryno.Text
            cmd = New OleDbCommand("insert into saleentry values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,'0','SALE',?,'0',?,?,?,?,?)", cnt)
            cmd.Parameters.AddWithValue("@entryno", txtentryno.Text)
            cmd.Parameters.AddWithValue("@invno", txtinvno.Text)
            saleentryheader()
            cmd.Parameters.AddWithValue("@user", homepage.Label2user.Text)
            cmd.Parameters.AddWithValue("@orderno", txtorderno.Text)
            cmd.Parameters.AddWithValue("@challanno", txtchallanno.Text)
            cmd.Parameters.AddWithValue("@regno", Val(txtpatientregno.Text))
            cmd.Parameters.AddWithValue("@regbillno", Val(txtregbillno.Text))
            cmd.Parameters.AddWithValue("@username", homepage.Label2user.Text)
            cmd.Parameters.AddWithValue("@agegender", txtageandgender.Text)
            cmd.Parameters.AddWithValue("@series", txtseries.Text)
            cmd.ExecuteNonQuery()
            saleentrylines()
        Catch ex As Exception
            MsgBox(ex.Message)
            MsgBox("<-- Please Check sale Entery -->")
            Exit Sub
        End Try
        salestockupdatewho()
        casesprint()
        salebillprintold()
        accountbalace()
        DataGridView1itemsale.Rows.Clear()
        For Each t In {txtreceiveamt, txtnetamt, txtamt, txtdis, txtadj, txtrounded, txtmrpvalue, txttotalqty, txtfrieghtamt, txtcashdisper, txtcashdisamt, txttax, txtotherrec}
            t.Text = 0
        Next
        txtinvno.Text = Val(txtentryno.Text) + 1
        txtproductname.Select()
    End Sub

    ' Update of a bill opened from a report (Button2): the columns the reports fill back, and its lines written again.
    Protected Overrides Sub updatebill()
        If txtentryno.Text = "" Or DataGridView1itemsale.Rows.Count = 0 Then Exit Sub
        Try
            cmd = New OleDbCommand("update saleentry set invseries=?,invdate=?,invtime=?,accountname=?,address1=?,address2=?,mobileno=?,drname=?,invnotes=?,totalamt=?,totaldis=?,totaltax=?,adjamt=?,frieghtamt=?,cashdisper=?,cashdisamt=?,roundedamt=?,netamt=?,receiveamt=?,invmode=?,transportname=?,vehicalname=?,ewaybillno=? where entryno=?", cnt)
            saleentryheader()
            cmd.Parameters.AddWithValue("@entryno", Val(txtentryno.Text))
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("delete from saleentrydetail where entryno=?", cnt)
            cmd.Parameters.AddWithValue("@entryno", Val(txtentryno.Text))
            cmd.ExecuteNonQuery()
            saleentrylines()
            salestockupdatewho()
            accountbalace()
            MsgBox("U P D A T E - E N T R Y")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ' The header values from the series to the e-way bill number, in saleentry's column order.
    Sub saleentryheader()
        billheadervalues()
        cmd.Parameters.AddWithValue("@tranportname", txttranportname.Text)
        cmd.Parameters.AddWithValue("@vehicalno", txtvehicalno.Text)
        cmd.Parameters.AddWithValue("@ewaybillno", txtewaybillno.Text)
    End Sub

    ' The lines into saleentrydetail, the grid's cells in the order the wholesale save writes them, then the patient's
    ' registration, the item notes, the bill number and the line's profit over its purchase rate.
    Sub saleentrylines()
        For Each row As DataGridViewRow In DataGridView1itemsale.Rows
            cmd = New OleDbCommand("insert into saleentrydetail values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
            billlinevalues(row)
            cmd.Parameters.AddWithValue("@regno", Val(txtpatientregno.Text))
            cmd.Parameters.AddWithValue("@c27", "" & row.Cells(27).Value)
            cmd.Parameters.AddWithValue("@regbillno", Val(txtregbillno.Text))
            cmd.Parameters.AddWithValue("@profit", Val(row.Cells(13).Value) - Val(row.Cells(25).Value) * Val(row.Cells(4).Value))
            cmd.ExecuteNonQuery()
        Next
    End Sub
End Class
