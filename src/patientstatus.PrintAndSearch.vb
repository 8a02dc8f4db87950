' Handlers on the patientstatus form that stage rows in the reporta table for printing, open other
' forms as owned forms, and search sampledetails for the registration number in cmbregno. All
' database work shares connection.cmd, connection.reader and connection.cnt, so each reader is
' closed before the next command runs on that connection. Each print handler first empties
' reporta, then inserts rows, then shows a print form, so only the latest print's rows stay in the
' table. The search handlers refill the grid and total its amount and paid columns into the
' summary boxes.
Imports System.Data.OleDb
Imports Excel = Microsoft.Office.Interop.Excel

Partial Public Class patientstatus
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes one reporta row per grid row. Each row joins company details, the patient fields on
    ''' this form, and that row's test data.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Clearing first keeps rows from an earlier print out of this one.
        connection.cmd = New OleDbCommand("delete from reporta", connection.cnt)
        connection.cmd.ExecuteNonQuery()

        ' Looks up the company chosen on the login form and reads columns by position. If several
        ' rows match, the last one's values stay. If none match, add1, email and the other fields
        ' keep whatever they held before.
        connection.cmd = New OleDbCommand("select * from companyinfo where companyname=?", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@companyname", login.ComboBox1.Text)
        connection.reader = connection.cmd.ExecuteReader

        While connection.reader.Read
            add1 = connection.reader(1)
            add2 = connection.reader(2)
            email = connection.reader(7)
            website = connection.reader(8)
            regno = connection.reader(9)
            mobile1 = connection.reader(10)
        End While
        connection.reader.Close()
        ' With an empty grid nothing is inserted, but sampleprintview is still shown over an empty
        ' reporta.
        For i = 0 To DataGridView1username.Rows.Count - 1
            ' Looks up the test's group and print group by the test name in cell 2. If nothing
            ' matches, grouptype and printgruop keep the previous row's values.
            connection.cmd = New OleDbCommand("select testgroup,nameofchech from testname where testname=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("@testname", Convert.ToString(DataGridView1username.Rows(i).Cells(2).Value))
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                grouptype = connection.reader(0)
                printgruop = connection.reader(1)
            End While
            connection.reader.Close()

            ' OleDb binds the ? placeholders by position, not by the @ names, so the AddWithValue
            ' calls must follow the column list exactly. r15 is left out, giving 39 columns and 39
            ' values.
            connection.cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34,r35,r36,r37,r38,r39,r40) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", connection.cnt)
            With connection.cmd.Parameters
                .AddWithValue("@r1", login.ComboBox1.Text)
                .AddWithValue("@r2", add1)
                .AddWithValue("@r3", add2)
                .AddWithValue("@r4", Convert.ToString(DataGridView1username.Rows(i).Cells(6).Value))
                .AddWithValue("@r5", Convert.ToString(DataGridView1username.Rows(i).Cells(6).Value))
                .AddWithValue("@r6", txtparentname.Text)
                .AddWithValue("@r7", lblagegender.Text)
                .AddWithValue("@r8", lblagegender.Text)
                .AddWithValue("@r9", lblagegender.Text)
                .AddWithValue("@r10", Label25.Text)
                .AddWithValue("@r11", txtaddress.Text)
                .AddWithValue("@r12", txtdoctorconsult.Text)
                .AddWithValue("@r13", txtperson.Text)
                .AddWithValue("@r14", Convert.ToString(DataGridView1username.Rows(i).Cells(1).Value))
                .AddWithValue("@r16", Convert.ToString(DataGridView1username.Rows(i).Cells(2).Value))
                .AddWithValue("@r17", Convert.ToString(DataGridView1username.Rows(i).Cells(3).Value))
                .AddWithValue("@r18", txtamount.Text)
                .AddWithValue("@r19", txtdisper.Text)
                .AddWithValue("@r20", txtdisamt.Text)
                .AddWithValue("@r21", txtnetamt.Text)
                .AddWithValue("@r22", txtpaidamt.Text)
                .AddWithValue("@r23", txtdue.Text)
                .AddWithValue("@r24", txtdoctorconsult.Text)
                .AddWithValue("@r25", email)
                .AddWithValue("@r26", website)
                .AddWithValue("@r27", regno)
                .AddWithValue("@r28", mobile1)
                .AddWithValue("@r29", Convert.ToString(DataGridView1username.Rows(i).Cells(4).Value))
                .AddWithValue("@r30", cmbregno.Text)
                ' r31, r34, r36 and r39 are always filled with the literal "0".
                .AddWithValue("@r31", "0")
                .AddWithValue("@r32", Convert.ToString(grouptype))
                .AddWithValue("@r33", Convert.ToString(printgruop))
                .AddWithValue("@r34", "0")
                .AddWithValue("@r35", Convert.ToString(DataGridView1username.Rows(i).Cells(6).Value))
                .AddWithValue("@r36", "0")
                .AddWithValue("@r37", Convert.ToString(DataGridView1username.Rows(i).Cells(6).Value))
                .AddWithValue("@r38", homepage.lbltime.Text)
                .AddWithValue("@r39", "0")
                .AddWithValue("@r40", txtmanualregno.Text)
            End With
            connection.cmd.ExecuteNonQuery()
        Next


        ' Sets the marker text on sampleentry's label before the viewer opens. As an owned form,
        ' the viewer stays above this form and closes with it.
        sampleentry.Label23.Text = "samplelegder"
        AddOwnedForm(sampleprintview)
        sampleprintview.Show()
    End Sub

    ''' <summary>
    ''' Opens the receipt form with its name combo enabled and caption set. Select only works on a
    ''' visible control, so the call after Show is the one that can take focus when the form was
    ''' hidden.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        moneyreceipt.cmbname.Enabled = True
        moneyreceipt.DateTimePicker1recdate.Select()
        AddOwnedForm(moneyreceipt)
        moneyreceipt.Show()
        moneyreceipt.Label3vou.Text = "RECEIPT"
        moneyreceipt.DateTimePicker1recdate.Select()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' The next invoice number is the highest entryno plus one, e.g. 41 gives 42. On an empty
        ' table max returns NULL, which is turned into 1.
        connection.cmd = New OleDbCommand("select max(entryno)+1 from saleentry", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader

        While connection.reader.Read
            If IsDBNull(connection.reader(0)) Then
                saleentry.txtinvno.Text = 1
            Else
                saleentry.txtinvno.Text = connection.reader(0)
            End If

        End While
        connection.reader.Close()
        ' Clears the customer fields so the new sale form starts blank.
        saleentry.txtname.Text = ""
        saleentry.txtaddress1.Text = ""
        saleentry.txtaddress2.Text = ""
        saleentry.txtmobno.Text = " "
        AddOwnedForm(saleentry)
        saleentry.Show()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        AddOwnedForm(ipdservice)
        ipdservice.Show()
    End Sub

    ''' <summary>
    ''' Hiding delete and update leaves sampleentry usable only for adding new entries.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        AddOwnedForm(sampleentry)
        sampleentry.Show()
        sampleentry.btndel.Hide()
        sampleentry.btnupdate.Hide()
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        AddOwnedForm(dischargebill)
        dischargebill.Show()
    End Sub

    ''' <summary>
    ''' Ledger print: writes a single reporta row from this form's totals and the company labels on
    ''' homepage. r15 is again skipped, giving 29 columns and 29 values in positional order.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        connection.cmd = New OleDbCommand("delete from reporta", connection.cnt)
        connection.cmd.ExecuteNonQuery()

        connection.cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", connection.cnt)
        With connection.cmd.Parameters
            .AddWithValue("@r1", homepage.Labelcompany.Text)
            .AddWithValue("@r2", homepage.Labeladd1.Text)
            .AddWithValue("@r3", homepage.Labeladd2.Text)
            .AddWithValue("@r4", Label26.Text)
            .AddWithValue("@r5", lblagegender.Text)
            .AddWithValue("@r6", txtregdate.Text)
            .AddWithValue("@r7", txtadmitdate.Text)
            .AddWithValue("@r8", txtaddress.Text)
            .AddWithValue("@r9", txtregno.Text)
            .AddWithValue("@r10", txtipdno.Text)
            .AddWithValue("@r11", txtdoctorconsult.Text)
            .AddWithValue("@r12", txtperson.Text)
            .AddWithValue("@r13", txtroomname.Text)
            .AddWithValue("@r14", txtparentname.Text)
            .AddWithValue("@r16", txtamounttotal.Text)
            .AddWithValue("@r17", txtsampleamt.Text)
            .AddWithValue("@r18", txtmedicineamt.Text)
            .AddWithValue("@r19", txtopdamt.Text)
            .AddWithValue("@r20", txtipdpay.Text)
            .AddWithValue("@r21", txtsamplepayment.Text)
            .AddWithValue("@r22", txtmedicinepayment.Text)
            .AddWithValue("@r23", txtopdpayment.Text)
            .AddWithValue("@r24", txtmanualregno.Text)
            .AddWithValue("@r25", txtipdno.Text)
            .AddWithValue("@r26", txtadvancepayreceipt.Text)
            .AddWithValue("@r27", txtdischargepay.Text)
            .AddWithValue("@r28", txtdischargedisamt.Text)
            .AddWithValue("@r29", txtdues.Text)
            .AddWithValue("@r30", txtrefundamt.Text)
        End With
        connection.cmd.ExecuteNonQuery()
        ' printshow's label receives a marker string before the form is shown.
        printshow.Label1printshow.Text = "patientlegder"
        AddOwnedForm(printshow)
        printshow.Show()
    End Sub

    Private Sub TabPage7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage7.Click

    End Sub

    ''' <summary>
    ''' Enter copies the test name in cell 2 of the current grid row into the search box, then moves
    ''' focus to Button11. The null check lets Enter on an empty grid just move focus.
    ''' </summary>
    Private Sub txttestsearch_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txttestsearch.KeyDown
        If e.KeyCode = Keys.Enter Then
            If DataGridView1username.CurrentRow IsNot Nothing Then
                txttestsearch.Text = DataGridView1username.CurrentRow.Cells(2).Value
            End If
            Button11.Select()
        Else

        End If
    End Sub

    ''' <summary>
    ''' Re-queries on every key press. KeyPress fires before the typed character reaches Text, so
    ''' the search uses the text as it was, e.g. typing "A" after "HB" searches "HB%". Grid cell 0
    ''' gets "EDIT", cells 1 to 8 get reader columns 0 to 7, and the last cell gets 0.
    ''' </summary>
    Private Sub txttestsearch_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txttestsearch.KeyPress
        DataGridView1username.Rows.Clear()

        connection.cmd = New OleDbCommand("select * from sampledetails where regno=? and testname like ?", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@regno", cmbregno.Text)
        connection.cmd.Parameters.AddWithValue("@testname", txttestsearch.Text & "%")
        connection.reader = connection.cmd.ExecuteReader

        While connection.reader.Read
            DataGridView1username.Rows.Add("EDIT", connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7), 0)
        End While
        connection.reader.Close()
    End Sub

    Private Sub txttestsearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttestsearch.TextChanged

    End Sub

    ''' <summary>
    ''' Loads tests whose name matches the search text exactly, within the picker dates. Between is
    ''' inclusive at both ends, and .Date drops the time of day from each picker.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Dim i As Integer
        DataGridView1username.Rows.Clear()
        ' Resets the totals so the running sums below start from zero.
        txtamount.Text = 0
        txtnetamt.Text = 0
        txtpaidamt.Text = 0
        txtdues.Text = 0
        connection.cmd = New OleDbCommand("select * from sampledetails where regno=? and testname=? and entrydate between ? and ?", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@regno", cmbregno.Text)
        connection.cmd.Parameters.AddWithValue("@testname", txttestsearch.Text)
        connection.cmd.Parameters.AddWithValue("@fromdate", DateTimePicker1.Value.Date)
        connection.cmd.Parameters.AddWithValue("@todate", DateTimePicker2.Value.Date)
        connection.reader = connection.cmd.ExecuteReader

        While connection.reader.Read
            DataGridView1username.Rows.Add("EDIT", connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7), 0)
        End While
        connection.reader.Close()
        ' Cell 3 is added to both the amount and net amount, and cell 4 to paid. Val turns blank
        ' or non-numeric cells into 0. Example: rows of 300/200 and 500/500 give amount 800, paid
        ' 700 and dues 100.
        For i = 0 To DataGridView1username.Rows.Count - 1
            txtamount.Text = Val(txtamount.Text) + Val(DataGridView1username.Rows(i).Cells(3).Value)
            txtnetamt.Text = Val(txtnetamt.Text) + Val(DataGridView1username.Rows(i).Cells(3).Value)
            txtpaidamt.Text = Val(txtpaidamt.Text) + Val(DataGridView1username.Rows(i).Cells(4).Value)
        Next
        txtdues.Text = Val(txtnetamt.Text) - Val(txtpaidamt.Text)
        ' Hides the ledger print button after a search.
        Button5.Hide()
    End Sub

    Private Sub DataGridView1username_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1username.CellContentClick

    End Sub

    ''' <summary>
    ''' Same Enter behaviour as the search box, but without the CurrentRow check.
    ''' </summary>
    Private Sub DataGridView1username_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1username.KeyDown
        If e.KeyCode = Keys.Enter Then
            txttestsearch.Text = DataGridView1username.CurrentRow.Cells(2).Value
            Button11.Select()
        Else

        End If
    End Sub

    ''' <summary>
    ''' Same as Button11, but without the test name filter: it loads every test for the registration
    ''' number in the date range.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Dim i As Integer
        DataGridView1username.Rows.Clear()
        txtamount.Text = 0
        txtnetamt.Text = 0
        txtpaidamt.Text = 0
        txtdues.Text = 0
        connection.cmd = New OleDbCommand("select * from sampledetails where regno=? and entrydate between ? and ?", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@regno", cmbregno.Text)
        connection.cmd.Parameters.AddWithValue("@fromdate", DateTimePicker1.Value.Date)
        connection.cmd.Parameters.AddWithValue("@todate", DateTimePicker2.Value.Date)
        connection.reader = connection.cmd.ExecuteReader

        While connection.reader.Read
            DataGridView1username.Rows.Add("EDIT", connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7), 0)
        End While
        connection.reader.Close()
        ' Sums cell 3 into the amount and net amount and cell 4 into paid, the same way as
        ' Button11.
        For i = 0 To DataGridView1username.Rows.Count - 1
            txtamount.Text = Val(txtamount.Text) + Val(DataGridView1username.Rows(i).Cells(3).Value)
            txtnetamt.Text = Val(txtnetamt.Text) + Val(DataGridView1username.Rows(i).Cells(3).Value)
            txtpaidamt.Text = Val(txtpaidamt.Text) + Val(DataGridView1username.Rows(i).Cells(4).Value)
        Next
        txtdues.Text = Val(txtnetamt.Text) - Val(txtpaidamt.Text)
        Button5.Hide()
    End Sub

    ''' <summary>
    ''' The checkbox shows or hides RichTextBox1.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            RichTextBox1.Show()
        Else
            RichTextBox1.Hide()
        End If
    End Sub
End Class
