' Loads a patient's registration, room booking and IPD service quotation rows from the OleDb
' database into this form. ipdserviceshow, keyed by cmbregno, starts a new quotation, and
' ipdserviceedit, keyed by cmbrednoedit, reopens the latest one for editing or reprint. Both run
' their queries one after another on the shared cmd, reader and connection cnt, closing each
' reader before the next command, and both reset shared running amounts such as regamt and ipdamt.
' The latest bill number found in registration is placed in txtregmaxbillno, and later queries use
' it as the key into roombooking and ipdbillquatation. The other handlers open helper forms, move
' focus on Enter, and fill DataGridView2 from two search boxes.
Imports System.IO.StringWriter
Imports GenCode128
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class ipdservicequatation
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Prepares the form for a new quotation for the patient in cmbregno. If a quotation is already
    ''' saved under the patient's latest bill number, it blanks the form and stops, sending the user
    ''' to the edit path. Otherwise it resets totals, refills patient and room data, and leaves the
    ''' service grid empty.
    ''' </summary>
    Sub ipdserviceshow()
        Try
            CheckBox7.Checked = False
            ' The loop keeps the last matching row, and if regid matches nothing these fields keep
            ' whatever text they had. A DBNull in any of these columns cannot convert to String,
            ' so control jumps to the outer Catch.
            cmd = New OleDb.OleDbCommand("select namepatient,age,sex,address1,regid,nameofgroup,paidfee,consltant,manualregno,mob1,regdate,selectgroup from registration where regid=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbregno.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                txtname.Text = reader.Item(0)
                txtage.Text = reader.Item(1)
                txtgender.Text = reader.Item(2)
                txtaddress.Text = reader.Item(3)
                txtregno.Text = reader.Item(4)
                txtparentname.Text = reader.Item(5)
                txtpayment.Text = reader.Item(6)
                txtdoctorconsult.Text = reader.Item(7)
                txtmanualregno.Text = reader.Item(8)
                txtmobileno.Text = reader.Item(9)
                DateTimePicker1.Text = reader.Item(10)
                Label9.Text = reader.Item(11)
            End While
            reader.Close()

            Try
                ' MAX over no rows still returns one row holding DBNull, so the IsDBNull branch
                ' turns "no bill" into 0. If this query throws, txtregmaxbillno keeps its previous
                ' text and the later queries use that text.
                cmd = New OleDb.OleDbCommand("select max(regbillno) from registration where regid=?", cnt)
                cmd.Parameters.AddWithValue("?", cmbregno.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader.Item(0)) Then
                        txtregmaxbillno.Text = 0
                    Else
                        txtregmaxbillno.Text = reader.Item(0)
                    End If
                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            Try
                ' TextBox1 receives the highest bill number already quoted under this
                ' registration, or 0 when there is none.
                cmd = New OleDb.OleDbCommand("select max(regbillno) from ipdbillquatation where regnoipd=?", cnt)
                cmd.Parameters.AddWithValue("?", cmbregno.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader.Item(0)) Then
                        TextBox1.Text = 0
                    Else
                        TextBox1.Text = reader.Item(0)
                    End If
                End While
                reader.Close()
                ' txtascno becomes the highest ascno already used under the bill number, or 0 for
                ' a fresh bill. The query is keyed on txtregmaxbillno, so that box must be filled
                ' first.
                cmd = New OleDb.OleDbCommand("select max(ascno) from ipdbillquatation where regbillno=?", cnt)
                cmd.Parameters.AddWithValue("?", txtregmaxbillno.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader.Item(0)) Then
                        txtascno.Text = 0
                    Else
                        txtascno.Text = reader.Item(0)
                    End If
                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            ' Any row returned means a quotation is already saved for the latest bill number, so
            ' this path will not start another one.
            cmd = New OleDb.OleDbCommand("select regbillno from ipdbillquatation where regbillno=?", cnt)
            cmd.Parameters.AddWithValue("?", txtregmaxbillno.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                If reader.Item(0) = txtregmaxbillno.Text Then
                    MsgBox(" <- Patient IPD SERVICE REGISTERED SO PLEASE CLICK -> 'Check To Edit' ->")
                    ' The form is reset and the reader closed before Exit Sub, because a reader
                    ' left open would block the next command on cnt.
                    Me.DataGridView1ipd.Rows.Clear()
                    Me.txtamounttotal.Text = 0
                    Me.txtpay.Text = 0
                    Me.txtpayment.Text = 0
                    Me.txtdues.Text = 0
                    regamt = 0
                    roombookamt = 0
                    sampleamt = 0
                    ipdamt = 0
                    recamtser = 0
                    recamtmoney = 0
                    recamttest = 0
                    txtroomname.Text = 0
                    txtbed.Text = 0
                    txtname.Text = 0
                    txtage.Text = 0
                    txtgender.Text = 0
                    txtaddress.Text = 0
                    txtregno.Text = 0
                    txtparentname.Text = 0
                    txtpayment.Text = 0
                    txtdoctorconsult.Text = 0
                    txtmanualregno.Text = " "
                    reader.Close()
                    Exit Sub
                End If
            End While
            reader.Close()

            ' Clears both this grid and the grid on ipdserviceadd and zeroes the shared running
            ' amounts, so no figures from the previously shown patient carry into the new
            ' quotation.
            DataGridView1ipd.Rows.Clear()
            ipdserviceadd.DataGridView1ipdaddnew.Rows.Clear()
            txtamounttotal.Text = 0
            txtpay.Text = 0
            txtpayment.Text = 0
            txtdues.Text = 0
            regamt = 0
            roombookamt = 0
            sampleamt = 0
            ipdamt = 0
            recamtser = 0
            recamtmoney = 0
            recamttest = 0
            txtroomname.Text = 0
            txtbed.Text = 0
            txtname.Text = 0
            txtage.Text = 0
            txtgender.Text = 0
            txtaddress.Text = 0
            txtregno.Text = 0
            txtparentname.Text = 0
            txtpayment.Text = 0
            txtdoctorconsult.Text = 0

            ' Reloads the patient fields blanked just above. This query leaves out mob1, regdate
            ' and selectgroup, so txtmobileno, DateTimePicker1 and Label9 keep the values set by
            ' the first query.
            cmd = New OleDb.OleDbCommand("select namepatient,age,sex,address1,regid,nameofgroup,paidfee,consltant,manualregno from registration where regid=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbregno.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                txtname.Text = reader.Item(0)
                txtage.Text = reader.Item(1)
                txtgender.Text = reader.Item(2)
                txtaddress.Text = reader.Item(3)
                txtregno.Text = reader.Item(4)
                txtparentname.Text = reader.Item(5)
                txtpayment.Text = reader.Item(6)
                txtdoctorconsult.Text = reader.Item(7)
                txtmanualregno.Text = reader.Item(8)
            End While
            reader.Close()
            txtadmitdate.Enabled = True
            ' OleDb binds ? parameters by position, not by name, so the two AddWithValue calls
            ' must stay in the order regnumber, then regbillno. The admit date box is enabled
            ' first and disabled only when a booking row is found, so it stays editable for a
            ' patient with no booking.
            cmd = New OleDb.OleDbCommand("select dateadmitt,nameofroom,roomcharge,entrytime from roombooking where regnumber=? and regbillno=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbregno.Text)
            cmd.Parameters.AddWithValue("?", txtregmaxbillno.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                txtadmitdate.Text = reader.Item(0)
                txtroomname.Text = reader.Item(1)
                txtbed.Text = reader.Item(2)
                lbladmittime.Text = reader.Item(3)
                txtadmitdate.Enabled = False
            End While
            reader.Close()

            ipdserviceadd.DataGridView1ipdaddnew.Rows.Clear()
            ' Reads every regnoipd and stops at the first one equal to txtregno. Each row before a
            ' match hides Label27 and the match shows it, so it ends visible only if a match
            ' exists. With no rows at all, Label27 keeps its current state.
            cmd = New OleDb.OleDbCommand("select regnoipd from ipdbillquatation", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If reader.Item(0) = txtregno.Text Then
                    Label27.Show()
                    Exit While
                Else
                    Label27.Hide()
                End If
            End While
            reader.Close()

            txtamounttotal.Text = 0
            ' Val returns 0 for empty or non-numeric text, so a blank cell adds nothing. For
            ' example, rows of 100 and 250.5 give 350.5. Dues are that total minus txtpay, and
            ' both were set to 0 above on this path.
            For sino As Integer = 0 To Me.DataGridView1ipd.Rows.Count - 1
                txtamounttotal.Text = Val(txtamounttotal.Text) + Val(DataGridView1ipd.Rows(sino).Cells(4).Value)
            Next
            txtdues.Text = txtamounttotal.Text - Val(txtpay.Text)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens packagesetupentry as an owned form on any change of the box, whether it is checked or
    ''' unchecked. Owned forms stay in front of this form and minimize and close with it.
    ''' </summary>
    Private Sub CheckBox6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6.CheckedChanged
        AddOwnedForm(packagesetupentry)
        packagesetupentry.Show()
    End Sub


    ''' <summary>
    ''' Reopens the latest quotation for the patient in cmbrednoedit. It resets the form, loads the
    ''' registration, finds the latest bill number, and fills DataGridView1ipd with that bill's
    ''' saved rows in ascno order while summing amounts into ipdamt and ipdreceamt.
    ''' </summary>
    Sub ipdserviceedit()
        Try
            Me.DataGridView1ipd.Rows.Clear()
            Me.txtamounttotal.Text = 0
            Me.txtpay.Text = 0
            Me.txtpayment.Text = 0
            Me.txtdues.Text = 0
            regamt = 0
            roombookamt = 0
            sampleamt = 0
            ipdamt = 0
            recamtser = 0
            recamtmoney = 0
            recamttest = 0
            ipdreceamt = 0

            txtroomname.Text = 0
            txtbed.Text = 0
            txtname.Text = 0
            txtage.Text = 0
            txtgender.Text = 0
            txtaddress.Text = 0
            txtregno.Text = 0
            txtipdno.Text = 0
            txtparentname.Text = 0
            txtpayment.Text = 0
            txtdoctorconsult.Text = 0
            txtmanualregno.Text = " "

            ' The regid read here is written back into cmbrednoedit and txtipdno, and txtipdno
            ' then keys the bill-number query. With no registration row, txtipdno stays at the 0
            ' set above and the query runs with that.
            cmd = New OleDb.OleDbCommand("select namepatient,age,sex,address1,regid,nameofgroup,paidfee,consltant,manualregno,mob1,regdate,selectgroup from registration where regid=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbrednoedit.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                txtname.Text = reader.Item(0)
                txtage.Text = reader.Item(1)
                txtgender.Text = reader.Item(2)
                txtaddress.Text = reader.Item(3)
                txtregno.Text = reader.Item(4)
                txtparentname.Text = reader.Item(5)
                txtpayment.Text = reader.Item(6)
                txtdoctorconsult.Text = reader.Item(7)
                txtmanualregno.Text = reader.Item(8)
                txtmobileno.Text = reader.Item(9)
                DateTimePicker1.Text = reader.Item(10)
                cmbrednoedit.Text = reader.Item(4)
                txtipdno.Text = reader.Item(4)
                Label9.Text = reader.Item(11)
            End While
            reader.Close()

            Try
                cmd = New OleDb.OleDbCommand("select max(regbillno) from registration where regid=?", cnt)
                cmd.Parameters.AddWithValue("?", txtipdno.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    ' Unlike ipdserviceshow, a missing bill number here also warns the user, but
                    ' processing continues with 0 as the key.
                    If IsDBNull(reader.Item(0)) Then
                        txtregmaxbillno.Text = 0
                        MsgBox("< Reg No Not Find Please Check Registration Edit >")
                    Else
                        txtregmaxbillno.Text = reader.Item(0)
                    End If
                End While
                reader.Close()

                cmd = New OleDb.OleDbCommand("select max(ascno) from ipdbillquatation where regbillno=?", cnt)
                cmd.Parameters.AddWithValue("?", txtregmaxbillno.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader.Item(0)) Then
                        txtascno.Text = 0
                    Else
                        txtascno.Text = reader.Item(0)
                    End If

                End While
                reader.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            ' In reprint mode the grid and the entry and edit controls are disabled, leaving
            ' printing. This routine never re-enables them, so that state carries over to later
            ' loads.
            If Label41.Text = "RE-PRINT" Then
                DataGridView1ipd.Enabled = False
                Button2.Enabled = False
                btndelete.Enabled = False
                Button5.Enabled = False
                cmbservicename.Enabled = False
                datetimepickerservicedt.Enabled = False
                cmbdoctorcons.Enabled = False
                txtcharge.Enabled = False
                txtqty.Enabled = False
            End If

            ' Unlike ipdserviceshow, this matches the booking on bill number alone and does not
            ' disable txtadmitdate.
            cmd = New OleDb.OleDbCommand("select dateadmitt,nameofroom,roomcharge,entrytime from roombooking where regbillno=?", cnt)
            cmd.Parameters.AddWithValue("?", txtregmaxbillno.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                txtadmitdate.Text = reader.Item(0)
                txtroomname.Text = reader.Item(1)
                txtbed.Text = reader.Item(2)
                lbladmittime.Text = reader.Item(3)
            End While
            reader.Close()

            ' The grid cells take columns 0 to 7, then 9, 10, 13, 17, 19, 20 and 21. So grid cell
            ' 10 holds column 13 and cell 14 holds column 21. The ORDER BY keeps the rows in ascno
            ' entry order.
            cmd = New OleDb.OleDbCommand("select * from ipdbillquatation where regbillno=? order by ascno asc ", cnt)
            cmd.Parameters.AddWithValue("?", txtregmaxbillno.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                Me.DataGridView1ipd.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(9), reader.Item(10), reader.Item(13), reader.Item(17), reader.Item(19), reader.Item(20), reader.Item(21))
                ' Column 4 is summed into ipdamt and column 13 into ipdreceamt, and a DBNull in
                ' either stops the load in the outer Catch. txtipdno is overwritten on every row,
                ' so it ends holding column 6 of the last row.
                ipdamt = ipdamt + reader.Item(4)
                ipdreceamt = ipdreceamt + reader.Item(13)
                txtipdno.Text = reader.Item(6)
            End While
            reader.Close()
            cmd = New OleDb.OleDbCommand("select regnoipd from ipdbillquatation", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If reader.Item(0) = txtregno.Text Then
                    Label27.Show()
                    Exit While
                Else
                    Label27.Hide()
                End If
            End While
            reader.Close()
            txtamounttotal.Text = 0
            txttotaltaxamt.Text = 0
            ' Both totals are recomputed from the grid rather than from ipdamt. Cell 4 feeds
            ' txtamounttotal, and cell 14, which holds column 21, feeds txttotaltaxamt.
            For sino As Integer = 0 To Me.DataGridView1ipd.Rows.Count - 1
                txtamounttotal.Text = Val(txtamounttotal.Text) + Val(DataGridView1ipd.Rows(sino).Cells(4).Value)
                txttotaltaxamt.Text = Val(txttotaltaxamt.Text) + Val(DataGridView1ipd.Rows(sino).Cells(14).Value)
            Next

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Enter moves focus from gender to mobile number, and the mobile box's handler moves it on to
    ''' address, giving a keyboard path through the entry fields.
    ''' </summary>
    Private Sub txtgender_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtgender.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            txtmobileno.Select()
        Else

        End If
    End Sub

    Private Sub txtgender_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtgender.TextChanged

    End Sub

    Private Sub txtmobileno_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtmobileno.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            txtaddress.Select()
        Else

        End If
    End Sub

    Private Sub txtmobileno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmobileno.TextChanged

    End Sub

    ''' <summary>
    ''' Same as CheckBox6: any change of this box opens packagesetupentry as an owned form.
    ''' </summary>
    Private Sub CheckBox8_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox8.CheckedChanged

        AddOwnedForm(packagesetupentry)
        packagesetupentry.Show()

    End Sub


    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Empties the whole reporta table before the print form opens. Label1 is set to
        ' "IPDSERVICE2" before Show, so the value is in place when the form appears.
        cmd = New OleDb.OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()

        defultprintipd.Label1.Text = "IPDSERVICE2"
        AddOwnedForm(defultprintipd)
        defultprintipd.Show()

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtregnofind_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtregnofind.TextChanged
        Try
            DataGridView2.Rows.Clear()
            ' Runs on every keystroke and rebuilds DataGridView2 from scratch. The text is wrapped
            ' in % wildcards for a substring match, so an empty box lists every registration in
            ' regid order.
            cmd = New OleDb.OleDbCommand("select regid,namepatient,mob1,manualregno from registration where regid like ? order by regid asc", cnt)
            cmd.Parameters.AddWithValue("?", "%" & txtregnofind.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView2.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3))
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtpatientfind_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtpatientfind.TextChanged
        Try
            DataGridView2.Rows.Clear()
            ' Same search as the one by registration number, but it matches any part of the
            ' patient name.
            cmd = New OleDb.OleDbCommand("select regid,namepatient,mob1,manualregno from registration where namepatient like ? order by regid asc", cnt)
            cmd.Parameters.AddWithValue("?", "%" & txtpatientfind.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView2.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3))
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
