' Loads one inpatient's bill and care record into this form's text boxes and grids. The record
' comes from the registration, roombooking, ipdservice, moneyreceiptamt, dischargebill,
' patinetprogress and treatmententry tables. The key is cmbregno and the current row of
' DataGridView3: cell 2 holds the bill number and cell 1 the registration number. Every query
' reuses the shared cmd, reader and cnt, so each reader must be closed before the next command
' runs. Bed-Allow charges are recomputed from the admission date to the date on homepage. The
' button handlers open related entry forms prefilled with the registration number, or copy a
' chosen document image into the patientdoc folder.
Imports System.Data.OleDb
Imports System.IO
Partial Public Class patientstatus
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Needs cnt open and a current row in DataGridView3; otherwise the first failing step jumps to
    ''' the outer Catch, leaving fields partly filled from earlier steps.
    ''' </summary>
    Sub ipdbilldetails()
        Try
            DataGridView1ipd.Rows.Clear()


            ' Zeroing first makes a patient with no matching rows show 0 instead of the previous
            ' patient's values.
            txtamounttotal.Text = 0
            txtipdpay.Text = 0

            txtpayment.Text = 0
            txtdues.Text = 0

            txtdischargepay.Text = 0
            txtadvancepayreceipt.Text = 0

            roombookamt = 0
            ipdamt = 0
            dischargedisamt = 0
            dischargepaidamt = 0

            txttotalreceiveamt.Text = 0

            txtroomname.Text = 0
            txtbed.Text = 0

            Label26.Text = 0
            lblagegender.Text = 0
            txtaddress.Text = 0

            txtregno.Text = 0
            txtparentname.Text = 0
            txtpayment.Text = 0
            txtdoctorconsult.Text = 0

            txtage.Text = " "
            txtgender.Text = " "
            txtdischargedisamt.Text = 0
            ' Val turns non-numeric text into 0; if several rows match, the loop leaves the last
            ' row's values.
            cmd = New OleDbCommand("select namepatient,age,sex,address1,regid,regdate,paidfee,consltant,mob1,mob2,nameofgroup,manualregno from registration where regid=?", cnt)
            cmd.Parameters.AddWithValue("?", Val(cmbregno.Text))
            reader = cmd.ExecuteReader
            While reader.Read
                ' Appending an empty string makes DBNull columns display as blank text.
                Label26.Text = reader.Item(0) & ""
                txtage.Text = reader.Item(1) & ""
                txtgender.Text = reader.Item(2) & ""
                lblagegender.Text = reader.Item(1) & " / " & reader.Item(2)
                txtaddress.Text = reader.Item(3) & ""
                txtregno.Text = reader.Item(4) & ""
                txtregdate.Text = reader.Item(5) & ""
                txtpayment.Text = reader.Item(6) & ""
                txtdoctorconsult.Text = reader.Item(7) & ""
                Label25.Text = reader.Item(8) & " ," & reader.Item(9)
                txtparentname.Text = reader.Item(10) & ""
                txtmanualregno.Text = reader.Item(11) & ""
            End While
            reader.Close()
            '-------room book get data----
            txtadmitdate.Text = txtregdate.Text

            cmd = New OleDbCommand("select dateadmitt,nameofroom,roomcharge from roombooking where regbillno=?", cnt)
            cmd.Parameters.AddWithValue("?", Val(DataGridView3.CurrentRow.Cells(2).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                txtadmitdate.Text = reader.Item(0)
                txtroomname.Text = reader.Item(1)
                ' The room charge column is what fills txtbed.
                txtbed.Text = reader.Item(2)

            End While
            reader.Close()

            cmd = New OleDbCommand("select * from ipdservice where regbillno=?", cnt)
            cmd.Parameters.AddWithValue("?", Val(DataGridView3.CurrentRow.Cells(2).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                ' Source column 9 is skipped, so grid cells 0 to 8 take columns 0 to 8 and cell 9
                ' takes column 10; cell 4 is the amount.
                DataGridView1ipd.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(10))
                ' This running total is replaced by the sum(receiveamt) query further down before
                ' it is displayed.
                ipdamt += reader.Item(4)
            End While
            reader.Close()


            For i As Integer = 0 To DataGridView1ipd.Rows.Count - 1 Step +1

                ' For Bed-Allow rows, cell 2 is treated as the daily rate, cell 3 as days and cell
                ' 4 as amount.
                If DataGridView1ipd.Rows(i).Cells(1).Value = "Bed-Allow" Then
                    Dim b1date As Date
                    Dim b2date As Date

                    b1date = Convert.ToDateTime(txtadmitdate.Text)
                    b2date = Convert.ToDateTime(homepage.DATETIMEPIKER1today.Text)

                    Dim res As System.TimeSpan
                    ' Example: admitted on the 10th and today is the 13th, so Days is 3 and a rate
                    ' of 500 gives 1500; partial days are dropped.
                    res = b2date.Subtract(b1date)

                    DataGridView1ipd.Rows(i).Cells(3).Value = Convert.ToInt32(res.Days)
                    ' A same-day admission gives 0 days, which is raised to 1 so at least one day
                    ' is billed.
                    If DataGridView1ipd.Rows(i).Cells(3).Value = 0 Then
                        DataGridView1ipd.Rows(i).Cells(3).Value = 1
                        DataGridView1ipd.Rows(i).Cells(4).Value = Val(DataGridView1ipd.Rows(i).Cells(3).Value * DataGridView1ipd.Rows(i).Cells(2).Value)
                    Else
                        DataGridView1ipd.Rows(i).Cells(4).Value = Val(DataGridView1ipd.Rows(i).Cells(3).Value * DataGridView1ipd.Rows(i).Cells(2).Value)

                    End If
                    ' Because the grid cells are overwritten in place, the total built from cell 4
                    ' later includes these recomputed bed amounts.
                    roombookamt += Val(DataGridView1ipd.Rows(i).Cells(4).Value)

                End If

            Next


            ' Scans every ipdservice row and shows Label27 if any regnoipd equals the registration
            ' number now in txtregno.
            cmd = New OleDbCommand("select regnoipd from ipdservice", cnt)
            reader = cmd.ExecuteReader
            Label27.Hide()
            While reader.Read
                If reader.Item(0) = txtregno.Text Then
                    Label27.Show()
                End If
            End While

            reader.Close()

            ' If several service rows match, the last one's ipdno is shown; a null ipdno shows as
            ' 0.
            cmd = New OleDbCommand("select ipdno from ipdservice where regbillno=?", cnt)
            cmd.Parameters.AddWithValue("?", Val(DataGridView3.CurrentRow.Cells(2).Value))
            reader = cmd.ExecuteReader
            While reader.Read


                If IsDBNull(reader.Item(0)) Then
                    txtipdno.Text = 0
                Else
                    txtipdno.Text = reader.Item(0)
                End If
            End While
            reader.Close()

            ' SUM returns null when no rows match, which is mapped to 0.
            cmd = New OleDbCommand("select sum(receiveamt) from ipdservice where regbillno=?", cnt)
            cmd.Parameters.AddWithValue("?", Val(DataGridView3.CurrentRow.Cells(2).Value))
            reader = cmd.ExecuteReader
            While reader.Read


                If IsDBNull(reader.Item(0)) Then
                    ipdamt = 0
                Else
                    ipdamt = reader.Item(0)
                End If
            End While
            reader.Close()
            ' Sums receipts of every type for this bill; the receipts grid below lists only the
            ' 'Receipt' type.
            cmd = New OleDbCommand("select sum(recamt) from moneyreceiptamt where regbillno=?", cnt)
            cmd.Parameters.AddWithValue("?", Val(DataGridView3.CurrentRow.Cells(2).Value))
            reader = cmd.ExecuteReader
            While reader.Read


                If IsDBNull(reader.Item(0)) Then
                    txtadvancepayreceipt.Text = 0
                Else
                    txtadvancepayreceipt.Text = reader.Item(0)
                End If
            End While
            reader.Close()
            ' The sum is null if either cardamt or cashamt is null, and then the discount box is
            ' also set to 0, whatever disamt holds.
            cmd = New OleDbCommand("select  cardamt+cashamt,disamt from dischargebill r where r.regbillno=?", cnt)
            cmd.Parameters.AddWithValue("?", Val(DataGridView3.CurrentRow.Cells(2).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    txtdischargepay.Text = 0

                    txtdischargedisamt.Text = 0
                Else
                    txtdischargepay.Text = reader.Item(0)

                    txtdischargedisamt.Text = reader.Item(1)
                End If
            End While
            reader.Close()
            ' Val applied to the value keeps the displayed paid amount numeric.
            txtipdpay.Text = Val(ipdamt)
            txtamounttotal.Text = 0

            ' Val on both sides forces numeric addition; without it the & and + operators on text
            ' could concatenate instead.
            For i As Integer = 0 To DataGridView1ipd.Rows.Count - 1 Step +1
                txtamounttotal.Text = Val(txtamounttotal.Text) + Val(DataGridView1ipd.Rows(i).Cells(4).Value)
            Next


            DataGridView4.Rows.Clear()
            cmd = New OleDbCommand("select recno,recdate,recamt,type,remarks,bankname,ddchcardno from moneyreceiptamt where regbillno=? and typeof='Receipt'", cnt)
            cmd.Parameters.AddWithValue("?", Val(DataGridView3.CurrentRow.Cells(2).Value))
            reader = cmd.ExecuteReader
            While reader.Read


                DataGridView4.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6))

            End While
            reader.Close()
            DataGridView1.Rows.Clear()


            ' Progress and treatment rows are keyed by the registration number in cell 1, not the
            ' bill number.
            cmd = New OleDbCommand("select entrydate,doctorname,progresstime,remarks from patinetprogress where regno=?", cnt)
            cmd.Parameters.AddWithValue("?", Val(DataGridView3.CurrentRow.Cells(1).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3))
            End While
            reader.Close()

            ' The inner Try keeps the bill details already loaded if the treatment queries fail;
            ' only their message is shown.
            Try
                DataGridView1m.Rows.Clear()
                ' Morning and evening entries go to separate grids, filtered by the literal
                ' timeentry values.
                cmd = New OleDbCommand("select m.servicename,m.remarks,m.timeentry,m.regno,m.entrydate,m.doctorname from treatmententry m where m.regno=? and timeentry='MORNING'", cnt)
                cmd.Parameters.AddWithValue("?", Val(DataGridView3.CurrentRow.Cells(1).Value))
                reader = cmd.ExecuteReader
                While reader.Read
                    DataGridView1m.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5))

                End While
                reader.Close()

                DataGridView1e.Rows.Clear()
                cmd = New OleDbCommand("select m.servicename,m.remarks,m.timeentry,m.regno,m.entrydate,m.doctorname from treatmententry m where m.regno=? and m.timeentry='EVENING'", cnt)
                cmd.Parameters.AddWithValue("?", Val(DataGridView3.CurrentRow.Cells(1).Value))
                reader = cmd.ExecuteReader
                While reader.Read
                    DataGridView1e.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5))

                End While
                reader.Close()


            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Owning the progress form ties it to this form, so it is minimised and closed along with it.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.AddOwnedForm(patientdailyprogressentry)
        patientdailyprogressentry.Show()
    End Sub

    Private Sub DataGridView4_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView4.CellContentClick

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The registration number is set before Show so the service form opens on this patient.
        ipdservice.cmbrednoedit.Text = cmbregno.Text
        Me.AddOwnedForm(ipdservice)
        ipdservice.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Prefills the treatment chart with the same registration number before showing it.
        treatmentchartentry.cmbopdregnumber.Text = cmbregno.Text
        Me.AddOwnedForm(treatmentchartentry)
        treatmentchartentry.Show()
    End Sub

    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.Click

    End Sub

    Private Sub Label15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label15.Click

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The later filters use only their pattern in parentheses as the display name.
        OpenFileDialog1.Filter = "Image Files(*.jpg)|*.jpg|(*.jpeg)|*.jpeg|(*.png)|*.png|All Files (*.*)|*.*"
        OpenFileDialog1.FilterIndex = 0
        If OpenFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            PictureBox1.Load(OpenFileDialog1.FileName)
            PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
            ' The chosen path is kept so Button3_Click_1 can copy the file later; cancelling
            ' leaves any earlier path.
            pathname = OpenFileDialog1.FileName
        End If
    End Sub

    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Nothing is copied until an image has been chosen through Button1_Click_1.
        If pathname <> "" Then

            ' The old file is deleted first because File.Copy without overwrite throws if the
            ' target exists; Delete does not throw when the file is absent.
            File.Delete(Application.StartupPath + "\patientdoc\" & txtregno.Text & ".jpg")
            ' The copy is always named after the registration number with a .jpg extension,
            ' whatever the source format.
            System.IO.File.Copy(pathname, Application.StartupPath + "\patientdoc\" & txtregno.Text & ".jpg")
        End If

        ' After saving, the preview is reset to the nodoc placeholder image.
        PictureBox1.Load(Application.StartupPath + "\patientdoc\nodoc.jpg")


    End Sub

End Class
