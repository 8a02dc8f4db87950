' Manages vaccination certificate entries in the vaccinecerentry table, keyed by entry number. On
' load the form fills its pick lists and proposes the next free entry number. Choosing a
' registration number fills the patient details from the registration table, and choosing an
' existing entry number loads that entry and switches the form from save mode to update/delete
' mode. After a save or an update, printsetup writes the shown values, and optionally a QR code
' image of a certificate sentence, into reporta as its only row, then opens printshow. All
' handlers reuse the same cmd, reader and cnt objects, so each reader is closed before the next
' command runs on cnt.
Imports tortanix.connection
Imports System
Imports System.Data.OleDb
Public Class vaccinecertificatemenigitis

    Private Sub vaccinecertificatemenigitis_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The entry number box stays locked until RadioButton1 is checked. In the default
        ' new-entry mode only Button4 (save) is visible; Button3 (update) and Button2 (delete)
        ' appear once an existing entry is looked up.
        cmbentryno.Enabled = False
        chkqrcode.Checked = True
        Button4.Show()
        Button3.Hide()
        Button2.Hide()
        ' Every saved entry number is offered in the list so an existing certificate can be picked
        ' and reloaded.
        cmd = New OleDbCommand("select entryno from vaccinecerentry", cnt)
        reader = cmd.ExecuteReader

        While reader.Read
            cmbentryno.Items.Add(reader(0))
        End While
        reader.Close()

        ' DISTINCT lists each vaccine name once, so names typed for earlier entries can be reused.
        cmd = New OleDbCommand("select distinct vaccinename from vaccinecerentry", cnt)
        reader = cmd.ExecuteReader

        While reader.Read
            cmbvaccinename.Items.Add(reader(0))
        End While
        reader.Close()

        ' Proposes the next entry number as max(entryno)+1, so a highest entry of 7 gives 8. On an
        ' empty table max is Null, and 1 is used instead. The query returns one row, so the loop
        ' runs once.
        cmd = New OleDbCommand("select max(entryno)+1 from vaccinecerentry", cnt)
        reader = cmd.ExecuteReader

        While reader.Read
            If IsDBNull(reader(0)) Then
                cmbentryno.Text = 1
            Else
                cmbentryno.Text = reader(0)
            End If
        End While
        reader.Close()

        ' These are the report layouts for billtype VACCINE. The name chosen here is passed to
        ' printshow by printsetup.
        cmd = New OleDbCommand("select rptname from invoicebillfortmat where billtype='VACCINE'", cnt)
        reader = cmd.ExecuteReader

        While reader.Read
            ComboBox2.Items.Add(reader(0))
        End While
        reader.Close()

        Try

            ' Only registrations whose regdate lies between the two homepage date pickers are
            ' offered. The dates are placed in the SQL as #MM-dd-yyyy# literals, month first. The
            ' third column of each row becomes a list item. Only this query sits inside the Try,
            ' so a failure in the queries above is not caught here.
            cmd = New OleDbCommand("select * from registration where regdate between #" & homepage.DateTimePicker3to.Value.ToString("MM-dd-yyyy") & "# and #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# order by regid asc", cnt)
            reader = cmd.ExecuteReader

            While reader.Read
                cmbregno.Items.Add(reader(2))
            End While
            reader.Close()


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Enter lets a typed registration number that is not in the list be looked up. If no
    ''' registration matches, Rows(0) throws, the catch shows the message, and the cleared fields
    ''' stay empty.
    ''' </summary>
    Private Sub cmbregno_KeyDown(sender As Object, e As KeyEventArgs) Handles cmbregno.KeyDown

        If e.KeyCode = Keys.Enter Then
            Try

                Me.txtageyear.Text = ""
                Me.txtagemonth.Text = ""
                Me.txtagedays.Text = ""
                txtregno.Text = ""


                cmbgender.Text = ""

                Dim ds As New DataSet
                Dim sqlstr As String
                ' The indexes used below depend on this column order: 8 to 10 are the age parts
                ' and 11 is address2. address2 also appears at index 6, but only index 11 is read.
                sqlstr = "select namepatient,address1,sex,selectgroup,nameofgroup,state,address2,regdate,age,agemonth,ageday,address2 from registration where regid=?"
                Dim da As OleDbDataAdapter = New OleDbDataAdapter(sqlstr, cnt)
                ' OleDb binds ? parameters by position, so the name given here has no effect.
                da.SelectCommand.Parameters.AddWithValue("?", cmbregno.Text)
                Dim com As OleDbCommandBuilder = New OleDbCommandBuilder(da)
                da.Fill(ds, "registration")

                txtregno.Text = cmbregno.Text
                txtpaientname.Text = ds.Tables(0).Rows(0).Item(0)
                ' The address is address1, then ", " and column 11 (address2) appended below.
                addressss.Text = ds.Tables(0).Rows(0).Item(1)
                cmbgender.Text = ds.Tables(0).Rows(0).Item(2)
                txtageyear.Text = ds.Tables(0).Rows(0).Item(8)
                txtagemonth.Text = ds.Tables(0).Rows(0).Item(9)
                txtagedays.Text = ds.Tables(0).Rows(0).Item(10)
                txtagedays.Text = ds.Tables(0).Rows(0).Item(10)
                addressss.Text = addressss.Text + ", " & ds.Tables(0).Rows(0).Item(11)

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Does the same lookup when a number is picked from the list, with a shorter column list whose
    ''' indexes differ from the KeyDown query. It also puts address1 alone into txtpatientadd1.
    ''' </summary>
    Private Sub cmbregno_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbregno.SelectedIndexChanged
        Try


            Me.txtageyear.Text = ""
            Me.txtagemonth.Text = ""
            Me.txtagedays.Text = ""
            txtregno.Text = ""
            txtpaientname.Text = ""
            cmbgender.Text = ""

            Dim ds As New DataSet
            Dim sqlstr As String
            sqlstr = "select namepatient,sex,age,agemonth,ageday,address1,address2 from registration where regid=?"
            Dim da As OleDbDataAdapter = New OleDbDataAdapter(sqlstr, cnt)
            da.SelectCommand.Parameters.AddWithValue("?", cmbregno.Text)
            Dim com As OleDbCommandBuilder = New OleDbCommandBuilder(da)
            da.Fill(ds, "registration")

            txtregno.Text = cmbregno.Text
            txtpaientname.Text = ds.Tables(0).Rows(0).Item(0)
            cmbgender.Text = ds.Tables(0).Rows(0).Item(1)
            txtageyear.Text = ds.Tables(0).Rows(0).Item(2)
            txtagemonth.Text = ds.Tables(0).Rows(0).Item(3)
            txtagedays.Text = ds.Tables(0).Rows(0).Item(4)
            ' With address1 "A" and address2 "B", the shown address becomes "A, B".
            addressss.Text = ds.Tables(0).Rows(0).Item(5) & ", " & ds.Tables(0).Rows(0).Item(6)
            txtpatientadd1.Text = ds.Tables(0).Rows(0).Item(5)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If MsgBox("DO YOU WANT TO SAVE", vbYesNo + vbInformation) = vbYes Then

            Try
                ' The number is recomputed just before the insert, so the row is saved with the
                ' current max+1 even if another entry was saved since load. This overwrites
                ' whatever was in the box.
                cmd = New OleDbCommand("select max(entryno)+1 from vaccinecerentry", cnt)
                reader = cmd.ExecuteReader

                While reader.Read
                    If IsDBNull(reader(0)) Then
                        cmbentryno.Text = 1
                    Else
                        cmbentryno.Text = reader(0)
                    End If
                End While
                reader.Close()


                ' Without a column list, the values bind in the table's column order: registration
                ' number, entry number, entry date, patient name, passport, batch, expiry and
                ' vaccine name. This is the order the lookup query reads back. Dates are stored as
                ' the pickers' text.
                cmd = New OleDbCommand("insert into vaccinecerentry values(?,?,?,?,?,?,?,? )", cnt)
                cmd.Parameters.AddWithValue("?", cmbregno.Text)
                cmd.Parameters.AddWithValue("?", cmbentryno.Text)
                cmd.Parameters.AddWithValue("?", datetimepicker1entry.Text)
                cmd.Parameters.AddWithValue("?", txtpaientname.Text)
                cmd.Parameters.AddWithValue("?", txtpasspoetno.Text)
                cmd.Parameters.AddWithValue("?", txtbatchno.Text)
                cmd.Parameters.AddWithValue("?", DateTimePicker1exp.Text)
                cmd.Parameters.AddWithValue("?", cmbvaccinename.Text)
                cmd.ExecuteNonQuery()

            Catch ex As Exception
                MsgBox(ex.Message)
                ' Leaving here skips printing and the field clearing below, so the user can
                ' correct the values and try again.
                Exit Sub
            End Try
            ' Printing happens only after the insert succeeded.
            printsetup()
        End If

        ' This runs after a save and after a No to the prompt. Val("8") + 1 puts 9 in the box for
        ' the next entry.
        cmbentryno.Text = Val(cmbentryno.Text) + 1
        ' Only the per-person fields are cleared. The registration number, vaccine name and entry
        ' date stay filled for the next certificate.
        txtpaientname.Text = ""
        txtpasspoetno.Text = ""
        txtbatchno.Text = ""
        DateTimePicker1exp.Text = ""

    End Sub

    ''' <summary>
    ''' Replaces the contents of reporta with one row built from the form, so the report sees only
    ''' the current certificate. It is called after the callers' Try blocks, so their catches do not
    ''' handle a database error raised here.
    ''' </summary>
    Sub printsetup()
        If chkqrcode.Checked = True Then

            Dim str As String
            Dim qrCodeImageAsBase64 As Byte()

            ' The sentence encoded into the QR code. The doubled quote after " Y" puts a literal
            ' quote into the text, so an age of 30 reads `30 Y" ,Passport No`. Company, address
            ' and website come from labels on homepage.
            str = "Date : " & datetimepicker1entry.Text & "  ,This is to Certify that Mr/Mrs : " & txtpaientname.Text & " ,Address : " & addressss.Text & " ,Gender / Age : " & cmbgender.Text & " / " & txtageyear.Text & " Y"" ,Passport No : " & txtpasspoetno.Text & " ,Exp Date : " & DateTimePicker1exp.Text & " , Batch No :" & txtbatchno.Text & " ,Reguard : " & homepage.Labelcompany.Text & " , " & homepage.Labeladd1.Text & ". , Website : " & homepage.lblwebsite.Text & ""

            ' The generated QR image comes back as a byte array and is stored in the ro63 column.
            qrCodeImageAsBase64 = QRCodeGeneratorModule.GenerateQRCode(str)

            cmd = New OleDbCommand("delete from reporta", cnt)
            cmd.ExecuteNonQuery()
            ' OleDb binds these 16 values by position, so the AddWithValue calls must follow the
            ' column list order, and the name @ro63 matters only as the 16th position. r15 is not
            ' filled.
            cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,ro63) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,@ro63)", cnt)
            cmd.Parameters.AddWithValue("?", homepage.Labelcompany.Text)
            cmd.Parameters.AddWithValue("?", homepage.Labeladd1.Text)
            cmd.Parameters.AddWithValue("?", homepage.Labeladd2.Text)
            cmd.Parameters.AddWithValue("?", txtpaientname.Text)
            cmd.Parameters.AddWithValue("?", txtpasspoetno.Text)
            cmd.Parameters.AddWithValue("?", txtbatchno.Text)
            cmd.Parameters.AddWithValue("?", DateTimePicker1exp.Text)
            cmd.Parameters.AddWithValue("?", cmbregno.Text)
            cmd.Parameters.AddWithValue("?", datetimepicker1entry.Text)
            cmd.Parameters.AddWithValue("?", cmbentryno.Text)
            cmd.Parameters.AddWithValue("?", cmbgender.Text)
            cmd.Parameters.AddWithValue("?", txtageyear.Text)
            cmd.Parameters.AddWithValue("?", txtagemonth.Text)
            cmd.Parameters.AddWithValue("?", txtagedays.Text)
            cmd.Parameters.AddWithValue("?", cmbvaccinename.Text)
            cmd.Parameters.AddWithValue("@ro63", qrCodeImageAsBase64)
            cmd.ExecuteNonQuery()

        Else
            ' Same row without the QR image, so ro63 is left unset.
            cmd = New OleDbCommand("delete from reporta", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
            cmd.Parameters.AddWithValue("?", homepage.Labelcompany.Text)
            cmd.Parameters.AddWithValue("?", homepage.Labeladd1.Text)
            cmd.Parameters.AddWithValue("?", homepage.Labeladd2.Text)
            cmd.Parameters.AddWithValue("?", txtpaientname.Text)
            cmd.Parameters.AddWithValue("?", txtpasspoetno.Text)
            cmd.Parameters.AddWithValue("?", txtbatchno.Text)
            cmd.Parameters.AddWithValue("?", DateTimePicker1exp.Text)
            cmd.Parameters.AddWithValue("?", cmbregno.Text)
            cmd.Parameters.AddWithValue("?", datetimepicker1entry.Text)
            cmd.Parameters.AddWithValue("?", cmbentryno.Text)
            cmd.Parameters.AddWithValue("?", cmbgender.Text)
            cmd.Parameters.AddWithValue("?", txtageyear.Text)
            cmd.Parameters.AddWithValue("?", txtagemonth.Text)
            cmd.Parameters.AddWithValue("?", txtagedays.Text)
            cmd.Parameters.AddWithValue("?", cmbvaccinename.Text)
            cmd.ExecuteNonQuery()
        End If

        ' printshow receives the report name through its label before it is shown. Making it an
        ' owned form keeps it in front of this form.
        printshow.Label1printshow.Text = ComboBox2.Text
        Call Me.AddOwnedForm(printshow)
        printshow.Show()
    End Sub



    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' This handler fires on every key, not just Enter, once the key is released.
    ''' </summary>
    Private Sub cmbentryno_KeyUp(sender As Object, e As KeyEventArgs) Handles cmbentryno.KeyUp
        ' Because this runs on every released key, each partial number is queried as it is typed:
        ' typing 12 loads entry 1 and then entry 12. If nothing matches, the cleared fields stay
        ' blank.
        Try

            Button4.Hide()
            Button3.Show()
            Button2.Show()

            cmbregno.Text = ""
            datetimepicker1entry.Text = ""
            txtpaientname.Text = ""
            txtpasspoetno.Text = ""
            txtbatchno.Text = ""
            DateTimePicker1exp.Text = ""
            cmbvaccinename.Text = ""

            ' If several rows shared an entry number, the last one read would fill the fields.
            cmd = New OleDbCommand("select regno,entrydate,patinetname,passportno,batchno,expdate,vaccinename from vaccinecerentry where entryno=? order by entryno asc", cnt)
            cmd.Parameters.AddWithValue("?", cmbentryno.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbregno.Text = reader(0)
                datetimepicker1entry.Text = reader(1)
                txtpaientname.Text = reader(2)
                txtpasspoetno.Text = reader(3)
                txtbatchno.Text = reader(4)
                DateTimePicker1exp.Text = reader(5)
                cmbvaccinename.Text = reader(6)
            End While
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmbentryno_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbentryno.SelectedIndexChanged
        Try


            Button4.Hide()
            Button3.Show()
            Button2.Show()

            cmbregno.Text = ""
            datetimepicker1entry.Text = ""
            txtpaientname.Text = ""
            txtpasspoetno.Text = ""
            txtbatchno.Text = ""
            cmbvaccinename.Text = ""

            cmd = New OleDbCommand("select regno,entrydate,patinetname,passportno,batchno,expdate,vaccinename from vaccinecerentry where entryno=? order by entryno asc", cnt)
            cmd.Parameters.AddWithValue("?", cmbentryno.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbregno.Text = reader(0)
                datetimepicker1entry.Text = reader(1)
                txtpaientname.Text = reader(2)
                txtpasspoetno.Text = reader(3)
                txtbatchno.Text = reader(4)
                DateTimePicker1exp.Text = reader(5)
                cmbvaccinename.Text = reader(6)
            End While
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' An update replaces the stored row: it deletes it and inserts the form's values again under
    ''' the same entry number.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If MsgBox("DO YOU WANT TO UPDATE", vbYesNo + vbInformation) = vbYes Then

            Dim tr As OleDbTransaction = Nothing
            Try
                ' The delete and insert share one transaction, so a failed insert rolls back the
                ' delete and the entry is not lost. Each command must be given tr, because OleDb
                ' rejects commands on a connection with a pending transaction unless they are
                ' enlisted in it.
                tr = cnt.BeginTransaction()
                cmd = New OleDbCommand("delete from vaccinecerentry where entryno=?", cnt)
                cmd.Transaction = tr
                cmd.Parameters.AddWithValue("?", cmbentryno.Text)
                cmd.ExecuteNonQuery()
                reader.Close()

                cmd = New OleDbCommand("insert into vaccinecerentry values(?,?,?,?,?,?,?,? )", cnt)
                cmd.Transaction = tr
                cmd.Parameters.AddWithValue("?", cmbregno.Text)
                cmd.Parameters.AddWithValue("?", cmbentryno.Text)
                cmd.Parameters.AddWithValue("?", datetimepicker1entry.Text)
                cmd.Parameters.AddWithValue("?", txtpaientname.Text)
                cmd.Parameters.AddWithValue("?", txtpasspoetno.Text)
                cmd.Parameters.AddWithValue("?", txtbatchno.Text)
                cmd.Parameters.AddWithValue("?", DateTimePicker1exp.Text)
                cmd.Parameters.AddWithValue("?", cmbvaccinename.Text)
                cmd.ExecuteNonQuery()
                tr.Commit()

            Catch ex As Exception
                ' tr is still Nothing if BeginTransaction itself failed, so there is nothing to
                ' roll back.
                If tr IsNot Nothing Then tr.Rollback()
                MsgBox(ex.Message)
                Exit Sub
            End Try
            printsetup()
        End If
    End Sub

    ''' <summary>
    ''' The delete runs on its own, without a transaction. The entry number stays in the box and the
    ''' update/delete buttons stay visible.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If MsgBox("DO YOU WANT TO DELETE", vbYesNo + vbInformation) = vbYes Then

            Try
                cmd = New OleDbCommand("delete from vaccinecerentry where entryno=?", cnt)
                cmd.Parameters.AddWithValue("?", cmbentryno.Text)
                cmd.ExecuteNonQuery()
                reader.Close()

                txtpaientname.Text = ""
                txtpasspoetno.Text = ""
                txtbatchno.Text = ""
                DateTimePicker1exp.Text = ""

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Checking RadioButton1 switches to lookup mode by unlocking the entry number box. Select puts
    ''' the focus there so typing can start at once; unchecking locks the box again.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked = True Then
            cmbentryno.Enabled = True
            cmbentryno.Select()

        Else
            cmbentryno.Enabled = False
        End If
    End Sub
End Class
