' Loads, saves for printing and deletes POS quotations held in an Access data file, all through
' the shared OleDb connection cnt. Load fills the party, person, product and quotation-number
' lists and proposes the next quotation number. Button3 copies every grid line, with the party
' header and bill totals, into the reporta staging table, rewrites the stored quotation header,
' resets the form for the next number and opens the print preview. Button4 copies the data file to
' a backup folder and, on confirmation, removes the quotation's lines and header. All steps share
' the class fields cmd and reader, which each query overwrites.
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Partial Public Class posquotationentry
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Hides the auxiliary panels, grids and buttons so only the entry fields show, then reads the
    ''' lookup data. The product box is tinted to stand out, while focus starts on the date picker.
    ''' </summary>
    Private Sub salebillprint_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cmbpartyname.Enabled = False

        DataGridView1.Hide()
        GroupBox5.Hide()
        cmbpaydetail.Hide()
        GroupBox8.Hide()
        RichTextBox1.Hide()
        Button16.Hide()
        Button4.Hide()
        txtinvno.Enabled = False
        Label33.Hide()
        Button15.Hide()
        TextBox3.Hide()
        ' Gives the hidden DataGridView1 one starting row whose first cell is 1.
        DataGridView1.Rows.Add("1")
        Button12edit.Hide()
        Button12edit.Enabled = False
        GroupBox4.Hide()
        txtonamt.Enabled = False
        txtper.Enabled = False
        txtfrieght.Enabled = False
        DataGridView1batchdetails.Hide()
        GroupBox2.Hide()
        ComboBox2.Hide()
        GroupBox3.Hide()
        Button2.Hide()
        cmbtaxper.Hide()
        GroupBox1.Hide()
        Button3.Show()
        txtrecamt.Text = 0
        cmbproductname.BackColor = Color.GreenYellow
        DateTimePicker1.Select()
        ' The proposed number is one past the highest in saleposdetailsqtn, for example a highest
        ' of 41 proposes 42. An empty table returns a null max, which starts numbering at 1.
        Try
            'invno
            cmd = New OleDbCommand("select max(invno)+1 from saleposdetailsqtn", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) = True Then
                    txtinvno.Text = 1
                Else
                    txtinvno.Text = reader(0)
                End If
            End While
            reader.Close()
            ' maxno is read without adding 1, so the box shows the highest stored value, or 1 when
            ' saleposqnt is empty.
            cmd = New OleDbCommand("select max(maxno) from saleposqnt", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) = True Then
                    txtmaxno.Text = 1
                Else
                    txtmaxno.Text = reader(0)
                End If
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' reporta is the staging table that Button3 fills for printing. It is emptied here and
        ' again before each save, so no earlier rows remain in it.
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        '---------------------------------------------------------------
        cmd = New OleDbCommand("select * from saleposdetailsqtn", cnt)
        reader = cmd.ExecuteReader
        ' Each stored quotation number, column index 1, goes into the number dropdown so an
        ' earlier quotation can be picked.
        While reader.Read
            txtinvno.Items.Add(reader(1))
        End While
        reader.Close()
        '-----------------------------------------------------------
        cmd = New OleDbCommand("select accname,add1,mob1 from accountnameentry where accgroup='CUSTOMER'", cnt)
        reader = cmd.ExecuteReader
        ' Each customer's name is listed, but the address and mobile boxes are overwritten on
        ' every row. After the loop they hold the last customer read, not the one selected later.
        While reader.Read
            cmbpartyname.Items.Add(reader(0))
            txtaddress1.Text = reader(1)
            txtmob1.Text = reader(2)
        End While
        reader.Close()
        '---------------------------------------------------------------
        cmd = New OleDbCommand("select accname from accountnameentry where accgroup='Person'", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            cmbperson.Items.Add(reader(0))
        End While
        reader.Close()
        '------------------------------------------------------------
        cmd = New OleDbCommand("select * from inv_type where invtype='pos quotation'", cnt)
        reader = cmd.ExecuteReader
        ' If several rows match, the text ends as the first column of the last one.
        While reader.Read
            cmbinvtype.Text = (reader(0))

        End While
        reader.Close()
        ''------------------------------------------------------
        cmd = New OleDbCommand("select productname from productname order by productname asc", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            cmbproductname.Items.Add(reader(0))
        End While
        reader.Close()
        Try

            cmd = New OleDbCommand("select posdisandtaxon from salessetup", cnt)
            reader = cmd.ExecuteReader
            ' A posdisandtaxon of 1 ticks CheckBox3 and shows GroupBox1, and any other value
            ' unticks and hides it. With several salessetup rows, the last one decides. Any error
            ' here is only shown as a message.
            While reader.Read
                If reader(0) = 1 Then
                    CheckBox3.Checked = True
                    GroupBox1.Show()

                Else
                    CheckBox3.Checked = False
                    GroupBox1.Hide()

                End If
            End While
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Button3.Show()

    End Sub

    ''' <summary>
    ''' Saves the loaded quotation for printing. It stages one reporta row per grid line, rewrites
    ''' the stored header, then resets the form to the next number and opens the preview.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' With no grid lines, nothing is staged or saved.
        If DataGridView1saleentry.Rows.Count = 0 Then
            MsgBox("< --- Please Add Item Name ---- >")
            Exit Sub
        End If

        ' Clearing reporta first means the preview holds only this quotation's lines.
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()

        Try
            ' dlno and gstno are class fields. gstno, the one printed, is cleared first, so if no
            ' account matches the party name it stays empty.
            cmd = New OleDbCommand("select dlno,gstin from accountnameentry where accname=?", cnt)
            cmd.Parameters.AddWithValue("@accname", cmbpartyname.Text)
            reader = cmd.ExecuteReader
            gstno = Nothing
            While reader.Read
                dlno = reader(0)
                gstno = reader(1)
            End While
            reader.Close()

            ' One reporta row is written per grid line. Each row repeats the company, party and
            ' footer totals alongside that line's own item cells.
            For i = 0 To DataGridView1saleentry.Rows.Count - 1
                'product details
                cmd = New OleDbCommand("select mfgname,pack1,pack2,hsncode,pack2 from productname where productname=?", cnt)
                cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1saleentry.Rows(i).Cells(0).Value))

                ' pack2 is selected twice. Index 2 builds the pack text, for example pack1 10 and
                ' pack2 15 give "10*15", and index 4 fills noofcase. When mfgname is null, all
                ' four fields become "0". When no product row matches, hsncode, the one printed,
                ' stays "0" too, because it is cleared first.
                reader = cmd.ExecuteReader
                hsncode = 0
                While reader.Read
                    If IsDBNull(reader(0)) = True Then
                        mfgname = 0
                        pack = 0
                        hsncode = 0
                        noofcase = 0
                    Else
                        mfgname = reader(0)
                        pack = reader(1) & "*" & reader(2)
                        hsncode = reader(3)
                        noofcase = reader(4)
                    End If

                End While
                reader.Close()
                'batch qty
                cmd = New OleDbCommand("select expirydate,mrprate from stockentry where batchno=? and productname=?", cnt)
                ' expdate and mrprate come from the stock row matching the batch in cell 13 and
                ' the product. The printed expiry below is taken from grid cell 8 instead.
                cmd.Parameters.AddWithValue("@batchno", Convert.ToString(DataGridView1saleentry.Rows(i).Cells(13).Value))
                cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1saleentry.Rows(i).Cells(0).Value))

                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader(0)) = True Then
                        expdate = 0
                        mrprate = 0
                    Else
                        expdate = reader(0)
                        mrprate = reader(1)
                    End If

                End While
                reader.Close()
                CheckBox1rounded.Checked = True
                ' Cell 8 is read as a Date and printed with only the two-digit month and
                ' four-digit year, in the MM/yyyy pattern.
                Dim expiry As Date = DataGridView1saleentry.Rows(i).Cells(8).Value
                ' OleDb ignores parameter names and binds by position, so the AddWithValue calls
                ' must stay in the order of the question marks. r4, r10, r13, r23, r29 and r31 are
                ' fixed text in the SQL and get no parameter, so the dlno read above does not
                ' reach the report.
                cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34,r35,r36,r37,r38,r39,r40,r41,r42,r43,r44,r45) values(?,?,?,'DL NO',?,?,?,?,?,'patient reg no',?,?,'',?,?,?,?,?,?,?,?,'0',?,?,?,?,?,'0',?,'0',?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                cmd.Parameters.AddWithValue("@r1", Convert.ToString(homepage.Labelcompany.Text))
                cmd.Parameters.AddWithValue("@r2", Convert.ToString(homepage.Labeladd1.Text))
                cmd.Parameters.AddWithValue("@r3", Convert.ToString(homepage.Labeladd2.Text))
                cmd.Parameters.AddWithValue("@r5", If(gstno, ""))
                cmd.Parameters.AddWithValue("@r6", cmbpartyname.Text)
                cmd.Parameters.AddWithValue("@r7", txtpartydetals.Text)
                cmd.Parameters.AddWithValue("@r8", txtaddress1.Text)
                cmd.Parameters.AddWithValue("@r9", txtmob1.Text)
                cmd.Parameters.AddWithValue("@r11", DateTimePicker1.Text)
                cmd.Parameters.AddWithValue("@r12", txtinvno.Text)
                cmd.Parameters.AddWithValue("@r14", txtremarks.Text)
                ' r16 is the 1-based line number, for example the third grid row prints 3.
                cmd.Parameters.AddWithValue("@r16", Convert.ToString(i + 1))
                cmd.Parameters.AddWithValue("@r17", Convert.ToString(DataGridView1saleentry.Rows(i).Cells(0).Value))
                cmd.Parameters.AddWithValue("@r18", Convert.ToString(hsncode))
                cmd.Parameters.AddWithValue("@r19", Convert.ToString(DataGridView1saleentry.Rows(i).Cells(13).Value))
                cmd.Parameters.AddWithValue("@r20", expiry.ToString("MM/yyyy"))
                cmd.Parameters.AddWithValue("@r21", Convert.ToString(DataGridView1saleentry.Rows(i).Cells(18).Value))
                cmd.Parameters.AddWithValue("@r22", Convert.ToString(DataGridView1saleentry.Rows(i).Cells(1).Value))
                cmd.Parameters.AddWithValue("@r24", Convert.ToString(DataGridView1saleentry.Rows(i).Cells(4).Value))
                cmd.Parameters.AddWithValue("@r25", Convert.ToString(DataGridView1saleentry.Rows(i).Cells(3).Value))
                cmd.Parameters.AddWithValue("@r26", Convert.ToString(DataGridView1saleentry.Rows(i).Cells(6).Value))
                cmd.Parameters.AddWithValue("@r27", Convert.ToString(DataGridView1saleentry.Rows(i).Cells(5).Value))
                cmd.Parameters.AddWithValue("@r28", Convert.ToString(DataGridView1saleentry.Rows(i).Cells(2).Value))
                cmd.Parameters.AddWithValue("@r30", Convert.ToString(DataGridView1saleentry.Rows(i).Cells(11).Value))
                cmd.Parameters.AddWithValue("@r32", Convert.ToString(DataGridView1saleentry.Rows(i).Cells(14).Value))
                cmd.Parameters.AddWithValue("@r33", Convert.ToString(DataGridView1saleentry.Rows(i).Cells(12).Value))
                ' This is cell 12 divided by Val of cell 2, for example 250 / 5 = 50. Val turns a
                ' blank or non-numeric cell into 0, which gives 0.
                cmd.Parameters.AddWithValue("@r34", Convert.ToString(If(Val(DataGridView1saleentry.Rows(i).Cells(2).Value) = 0, 0, DataGridView1saleentry.Rows(i).Cells(12).Value / Val(DataGridView1saleentry.Rows(i).Cells(2).Value))))
                cmd.Parameters.AddWithValue("@r35", txtbillamt.Text)
                cmd.Parameters.AddWithValue("@r36", txtproductdis.Text)
                cmd.Parameters.AddWithValue("@r37", txttaxamtfooter.Text)
                cmd.Parameters.AddWithValue("@r38", txtfrieght.Text)
                cmd.Parameters.AddWithValue("@r39", txtroundedoffsale.Text)
                cmd.Parameters.AddWithValue("@r40", txtnetamt.Text)
                cmd.Parameters.AddWithValue("@r41", txtper.Text)
                cmd.Parameters.AddWithValue("@r42", txtcashdisamt.Text)
                cmd.Parameters.AddWithValue("@r43", txtreceiveamt.Text)
                ' r44 is the balance, net minus received through Val, for example 1200 - 1000
                ' gives 200. A blank box counts as 0.
                cmd.Parameters.AddWithValue("@r44", Convert.ToString(Val(txtnetamt.Text) - Val(txtreceiveamt.Text)))
                cmd.Parameters.AddWithValue("@r45", Convert.ToString(DataGridView1saleentry.Rows(i).Cells(7).Value))

                cmd.ExecuteNonQuery()

            Next
            '--------------------------------------------------------------

            '------------------------------------------------------------------
            cmd = New OleDbCommand("update saleposdetailsqtn set saledate=?,invno=?,partyname=?,partyid=?,salebillamt=?,mode=?,paymentdetails=?,recamt=?,person=?,transport=?,lrno=?,remarks=?,onamt=?,per=?,cashdis=?,frieght=?,add1=?,mob1=?,roundedoff=?,challanno=?,roadpermitno=?,totalbillfrieght=? where invno=?", cnt)
            ' Rewrites the header stored under the current number with the form's party, payment,
            ' transport and total fields. The last parameter repeats the number for the WHERE
            ' clause, so only a row already stored under that number is changed.
            cmd.Parameters.AddWithValue("@saledate", DateTimePicker1.Text)
            cmd.Parameters.AddWithValue("@invno", txtinvno.Text)
            cmd.Parameters.AddWithValue("@partyname", cmbpartyname.Text)
            cmd.Parameters.AddWithValue("@partyid", txtpno.Text)
            cmd.Parameters.AddWithValue("@salebillamt", txtnetamt.Text)
            cmd.Parameters.AddWithValue("@mode", cmbpaydetail.Text)
            cmd.Parameters.AddWithValue("@paymentdetails", txtpartydetals.Text)
            cmd.Parameters.AddWithValue("@recamt", txtreceiveamt.Text)
            cmd.Parameters.AddWithValue("@person", cmbperson.Text)
            cmd.Parameters.AddWithValue("@transport", cmbtransport.Text)
            cmd.Parameters.AddWithValue("@lrno", cmbvehıcla.Text)
            cmd.Parameters.AddWithValue("@remarks", txtremarks.Text)
            cmd.Parameters.AddWithValue("@onamt", txtonamt.Text)
            cmd.Parameters.AddWithValue("@per", txtper.Text)
            cmd.Parameters.AddWithValue("@cashdis", txtcashdisamt.Text)
            cmd.Parameters.AddWithValue("@frieght", txtfrieght.Text)
            cmd.Parameters.AddWithValue("@add1", txtaddress1.Text)
            cmd.Parameters.AddWithValue("@mob1", txtmob1.Text)
            cmd.Parameters.AddWithValue("@roundedoff", txtroundedoffsale.Text)
            cmd.Parameters.AddWithValue("@challanno", txtchallanno.Text)
            cmd.Parameters.AddWithValue("@roadpermitno", txtroadpermitno.Text)
            cmd.Parameters.AddWithValue("@totalbillfrieght", txtbillfrieght.Text)
            cmd.Parameters.AddWithValue("@whereinvno", txtinvno.Text)
            cmd.ExecuteNonQuery()


            '-----------------------------------------------------
            CheckBox1rounded.Checked = True


            ' salebpos runs while the grid and totals still hold this quotation, before they are
            ' cleared below.
            salebpos()
            ' The saved number stays available in the dropdown for reloading.
            txtinvno.Items.Add(txtinvno.Text)
            DataGridView1saleentry.Rows.Clear()


            ' Resets the party to COUNTER SALE and the amount, challan and permit boxes to 0, and
            ' empties the address and mobile boxes, ready for the next quotation.
            cmbpartyname.Text = "COUNTER SALE"
            txtpartydetals.Text = 0
            txtbillamt.Text = 0
            txtproductdis.Text = 0
            txtnetamt.Text = 0
            txttaxamtfooter.Text = 0
            txtrecamt.Text = 0
            lblreturnamt.Text = 0
            txtfrieght.Text = 0
            txtaddress1.Text = ""
            txtmob1.Text = ""
            txtroundedoffsale.Text = 0
            txtchallanno.Text = 0
            txtroadpermitno.Text = 0
            txtbillfrieght.Text = 0
            txtreceiveamt.Text = 0


            ' The next number is the one just saved plus 1, for example 42 becomes 43, not a fresh
            ' database maximum.
            txtinvno.Text = (Val(txtinvno.Text)) + 1
            CheckBox1rounded.Checked = True
            ' The preview comes last, once the quotation is saved.
            printshow.Label1printshow.Text = cmbinvformat.Text

            ' As an owned form, the preview stays in front of this form and minimizes with it.
            Me.AddOwnedForm(printshow)
            printshow.Show()
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Deletes the loaded quotation, header and lines, by its number, after a backup copy of the
    ''' data file, as the POS retail bill's Delete does.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' The backup name joins day, month, year, hour, minute and second without zero padding and
        ' ends in POS_DELETE.mdb. A failed copy is only reported, and the delete prompt still
        ' follows.
        Try
            Dim db As String = Application.StartupPath & "\tortanix1.mdb"
            System.IO.File.Copy(db, Application.StartupPath & "\BACKUP\" & Now.Day & "-" & Now.Month & "-" & Now.Year & "-" & Now.Hour & "-" & Now.Minute & "-" & Now.Second & "POS_DELETE.mdb")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Only a Yes answer deletes anything. Lines in saleposqnt go first, then the header in
        ' saleposdetailsqtn, both matched on the number in txtinvno.
        If MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            cmd = New OleDbCommand("delete from saleposqnt where invno=?", cnt)
            cmd.Parameters.AddWithValue("?", txtinvno.Text)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("delete from saleposdetailsqtn where invno=?", cnt)
            cmd.Parameters.AddWithValue("?", txtinvno.Text)
            cmd.ExecuteNonQuery()
            ' Only the grid and the bill amount are reset. The party fields and the number keep
            ' their values.
            DataGridView1saleentry.Rows.Clear()
            txtbillamt.Text = 0
            cmbproductname.Select()
        End If
    End Sub
    '----------------------------------------------------------------
End Class
