' Fills a five-column grid with one patient's or account's bills, receipts, admissions or notes,
' and keeps a running total of the amount column. Button7_Click picks the report from the text in
' lblbillopentype. Most reports read cmbshowtype, where "NO" limits rows to the two date pickers
' and "ALL" drops the date limit. Every query runs on the form-level cmd, reader and cnt, so the
' connection must be open and no other reader may still be open on it. Each report clears the grid
' and resets txtnetamt before adding rows.
Partial Public Class realtimebillhospitalpatho
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the name text that the party-wise queries match, either exactly or as a substring
    ''' wrapped in % wildcards.
    ''' </summary>
    Friend WithEvents txtaccountname As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Holds the admission number that samplepathopartywiseopen reads through Val when the show
    ''' type is "ALL".
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Holds the report key that Button7_Click compares against fixed strings such as "SAMPLE",
    ''' "DN" and "PUREST".
    ''' </summary>
    Friend WithEvents lblbillopentype As System.Windows.Forms.Label

    ''' <summary>
    ''' Lists sample entries with no name filter. If cmbshowtype holds neither "NO" nor "ALL", the
    ''' grid is left as it was and only gets focus.
    ''' </summary>
    Sub salewholsaledatewiseopen()
        If cmbshowtype.Text = "NO" Then


            Try
                DataGridView1registrationrpt.Rows.Clear()

                txtnetamt.Text = 0


                ' Dates are written as MM-dd-yyyy inside # delimiters because the Jet/Access SQL
                ' date literal reads month first. Both ends of the range are inclusive with
                ' BETWEEN.
                cmd = New OleDb.OleDbCommand("select receivedate,idno,netamt,paitentname,patientregno from sampleentry where receivedate between #" & DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "# order by idno desc", cnt)
                reader = cmd.ExecuteReader
                Do While reader.Read = True
                    With DataGridView1registrationrpt.Rows

                        .Add(reader(0), reader(1), reader(2), reader(3), reader(4))
                        ' The total lives only in the textbox text and is re-read with Val on each
                        ' row. For amounts 120.5 and 80, the text goes "0", then "120.5", then
                        ' "200.5". Val also turns a non-numeric value into 0 instead of raising an
                        ' error.
                        txtnetamt.Text = Val(txtnetamt.Text) + Val(reader(2))
                    End With

                Loop
                reader.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                ' Runs on both the normal and the error path, so a reader left open by a failed
                ' row does not block the next ExecuteReader on cnt.
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            End Try
            DataGridView1registrationrpt.Select()
        End If
        If cmbshowtype.Text = "ALL" Then

            Try
                DataGridView1registrationrpt.Rows.Clear()

                txtnetamt.Text = 0


                cmd = New OleDb.OleDbCommand("select receivedate,idno,netamt,paitentname,patientregno from sampleentry ", cnt)
                reader = cmd.ExecuteReader
                Do While reader.Read = True
                    With DataGridView1registrationrpt.Rows

                        .Add(reader(0), reader(1), reader(2), reader(3), reader(4))
                        txtnetamt.Text = Val(txtnetamt.Text) + Val(reader(2))
                    End With

                Loop
                reader.Close()

            Catch ex As Exception
                ' This branch has no Finally, so the reader is closed here on error before the
                ' message is shown.
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
                MsgBox(ex.Message)
            End Try
            DataGridView1registrationrpt.Select()


        End If
        DataGridView1registrationrpt.Select()
    End Sub

    Private Sub Button3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button3.KeyDown
        ' Escape on this button sends focus back to the show-type selector so the user can change
        ' the filter.
        If e.KeyCode = Keys.Escape Then
            cmbshowtype.Select()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Lists room bookings. "NO" filters by the admission date range, while "ALL" instead looks up
    ''' the single admission number typed in TextBox1.
    ''' </summary>
    Public Sub samplepathopartywiseopen()
        If cmbshowtype.Text = "NO" Then
            Try
                txtnetamt.Text = 0.0
                DataGridView1registrationrpt.Rows.Clear()


                cmd = New OleDb.OleDbCommand("select dateadmitt,ipdno,roomcharge,patientname,regnumber from roombooking where dateadmitt  between #" & DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "# order by ipdno desc", cnt)
                reader = cmd.ExecuteReader
                Do While reader.Read = True

                    DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4))
                    ' reader(2) is added without Val, so a null room charge raises an error, and
                    ' the Catch shows it after the rows added so far.
                    txtnetamt.Text = Val(txtnetamt.Text) + reader(2)

                Loop
                reader.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If
        If cmbshowtype.Text = "ALL" Then

            Try
                txtnetamt.Text = 0.0
                DataGridView1registrationrpt.Rows.Clear()


                ' Val turns an empty or non-numeric TextBox1 into 0, so the query still runs and
                ' simply matches ipdno = 0.
                cmd = New OleDb.OleDbCommand("select dateadmitt,ipdno,roomcharge,patientname,regnumber from roombooking where ipdno=" & Val(TextBox1.Text) & " order by ipdno desc", cnt)
                reader = cmd.ExecuteReader
                Do While reader.Read = True
                    DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4))
                    txtnetamt.Text = Val(txtnetamt.Text) + reader(2)

                Loop
                reader.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try


        End If
        DataGridView1registrationrpt.Select()
    End Sub

    ''' <summary>
    ''' Exactly one branch can match because each compares the whole label text. An unknown value
    ''' does nothing.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If lblbillopentype.Text = "SAMPLE" Then
            sampleentrypartybill()
        End If
        If lblbillopentype.Text = "OPDBILL" Then
            salewholsaleestparty()
        End If
        If lblbillopentype.Text = "BEDALLOW" Then
            samplepathopartywiseopen()
        End If
        If lblbillopentype.Text = "SAMPLEPATHO" Then
            samplepathoparty()
        End If
        If lblbillopentype.Text = "PATHORECEIPT" Then
            pathoreceiptpartywise()
        End If

        If lblbillopentype.Text = "PUR" Then
            purbillaccountnamewise()
        End If
        If lblbillopentype.Text = "PUREST" Then
            purbillestimateaccountname()
        End If
        If lblbillopentype.Text = "DN" Then
            dnpartywiseopen()
        End If
    End Sub

    ''' <summary>
    ''' Lists debit notes for one account within the date range, oldest entry number first. This
    ''' report does not read cmbshowtype.
    ''' </summary>
    Sub dnpartywiseopen()

        Try
            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()

            ' OleDb uses positional ? markers, so the "@accountname" name in the next line is
            ' ignored and only the order of parameters counts. The account match is exact and does
            ' not use wildcards.
            cmd = New OleDb.OleDbCommand("select invdate,invno,netamt,accountname,entryno from debitnoteentry where accountname=? and invdate between #" & DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "# order by entryno asc", cnt)
            cmd.Parameters.AddWithValue("@accountname", txtaccountname.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                With DataGridView1registrationrpt.Rows
                    .Add(reader(0), reader(1), reader(2), reader(3), reader(4))
                    ' The total is rounded to two places after each row. For example, 100.456 +
                    ' 20.1 gives 120.56, and that rounded figure becomes the base for the next
                    ' row.
                    txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader(2), 2)

                End With

            Loop
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        DataGridView1registrationrpt.Select()
    End Sub

    ''' <summary>
    ''' Lists pathology receipts, marked by typeof 'Receipt_Patho', whose patient name contains the
    ''' typed text. "NO" adds the date range and "ALL" drops it.
    ''' </summary>
    Public Sub pathoreceiptpartywise()
        If cmbshowtype.Text = "NO" Then
            Try
                txtnetamt.Text = 0
                DataGridView1registrationrpt.Rows.Clear()

                cmd = New OleDb.OleDbCommand("select recdate,recno,recamt,pateintname,adjustno from moneyreceiptamt where typeof='Receipt_Patho' and pateintname like ? and recdate between #" & DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "# order by recno desc", cnt)
                ' Wrapping the text in % makes it a substring match. An empty box gives "%%",
                ' which matches every non-null name.
                cmd.Parameters.AddWithValue("@pateintname", "%" & txtaccountname.Text & "%")
                reader = cmd.ExecuteReader
                Do While reader.Read = True
                    DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4))
                    ' Here the textbox text is added to the field value with +. Late binding turns
                    ' the numeric text into a number, so this gives a numeric sum and not joined
                    ' strings.
                    txtnetamt.Text = txtnetamt.Text + reader(2)
                Loop
                reader.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
        If cmbshowtype.Text = "ALL" Then
            Try
                txtnetamt.Text = 0
                DataGridView1registrationrpt.Rows.Clear()

                cmd = New OleDb.OleDbCommand("select recdate,recno,recamt,pateintname,adjustno from moneyreceiptamt where typeof='Receipt_Patho' and pateintname like ? order by recno desc", cnt)
                cmd.Parameters.AddWithValue("@pateintname", "%" & txtaccountname.Text & "%")
                reader = cmd.ExecuteReader
                Do While reader.Read = True
                    DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4))
                    txtnetamt.Text = txtnetamt.Text + reader(2)
                Loop
                reader.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
        DataGridView1registrationrpt.Select()
    End Sub

    ''' <summary>
    ''' Same sample-entry listing as salewholsaledatewiseopen, but narrowed to patient names
    ''' containing txtaccountname.
    ''' </summary>
    Public Sub samplepathoparty()
        If cmbshowtype.Text = "NO" Then
            Try
                DataGridView1registrationrpt.Rows.Clear()
                txtnetamt.Text = 0

                cmd = New OleDb.OleDbCommand("select receivedate,idno,netamt,paitentname,patientregno from sampleentry where paitentname like ? and receivedate between #" & DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "# order by idno desc", cnt)
                cmd.Parameters.AddWithValue("@paitentname", "%" & txtaccountname.Text & "%")
                reader = cmd.ExecuteReader
                Do While reader.Read = True
                    With DataGridView1registrationrpt.Rows
                        .Add(reader(0), reader(1), reader(2), reader(3), reader(4))
                        txtnetamt.Text = Val(txtnetamt.Text) + Val(reader(2))
                    End With
                Loop
                reader.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
        If cmbshowtype.Text = "ALL" Then
            Try
                DataGridView1registrationrpt.Rows.Clear()
                txtnetamt.Text = 0

                ' Unlike the "NO" branch, this query has no ORDER BY, so the row order is whatever
                ' the database returns.
                cmd = New OleDb.OleDbCommand("select receivedate,idno,netamt,paitentname,patientregno from sampleentry where  paitentname like ?", cnt)
                cmd.Parameters.AddWithValue("@paitentname", "%" & txtaccountname.Text & "%")
                reader = cmd.ExecuteReader
                Do While reader.Read = True
                    With DataGridView1registrationrpt.Rows
                        .Add(reader(0), reader(1), reader(2), reader(3), reader(4))
                        txtnetamt.Text = Val(txtnetamt.Text) + Val(reader(2))
                    End With
                Loop
                reader.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
        DataGridView1registrationrpt.Select()
    End Sub

    ''' <summary>
    ''' Lists purchase estimates for one exact account name within the date range, ordered by entry
    ''' number, with the same per-row two-place rounding as the debit note report.
    ''' </summary>
    Public Sub purbillestimateaccountname()

        Try
            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()

            cmd = New OleDb.OleDbCommand("select invdate,invseries,netamt,accountname,entryno from purchaseentryestimate where accountname=? and  invdate between #" & DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "# order by entryno asc", cnt)
            cmd.Parameters.AddWithValue("@accountname", txtaccountname.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                With DataGridView1registrationrpt.Rows
                    .Add(reader(0), reader(1), reader(2), reader(3), reader(4))
                    txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader(2), 2)
                End With
            Loop
            ' Unlike the other reports, this one does not give the grid focus at the end.
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
