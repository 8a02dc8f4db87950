' Lists one party's bills in DataGridView1registrationrpt and lets the user act on the selected
' bill from the keyboard. Each loader sub clears the grid, fills it from one table filtered by the
' name in txtaccountname and keeps a running total in txtnetamt. The loaders and the key handler
' share the form-level cmd and reader on connection cnt, so each reader is closed before the next
' command runs. Grid cells are positional: cell 1 is a series or entry number, cell 2 the amount,
' cell 3 the name and cell 4 the entry number used for follow-up queries.
Imports System.Data.OleDb

Partial Public Class realtimebillhospitalpatho
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button

    ''' <summary>
    ''' Loads every purchaseentry row for the account in entry order. It then makes two more passes
    ''' over the grid, querying each row again by entry number to colour mismatched amounts and
    ''' cancelled entries.
    ''' </summary>
    Sub purbillaccountnamewise()
        Dim i As Integer
        Try

            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()

            ' OleDb binds ? placeholders by position and ignores the parameter name, so the order
            ' of AddWithValue calls is what matters.
            cmd = New OleDbCommand("select invdate,invseries,netamt,accountname,entryno from purchaseentry where accountname=? order by entryno asc", cnt)
            cmd.Parameters.AddWithValue("@accountname", txtaccountname.Text)
            reader = cmd.ExecuteReader()

            While reader.Read = True

                DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4))

                ' The total is rounded to two decimals after each addition. For example, 100.25
                ' then 50.1 gives 150.35.
                txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader(2), 2)
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' This pass runs even if the load above failed, over whatever rows the grid holds. Cell 4
        ' supplies the entryno.
        For i = 0 To DataGridView1registrationrpt.Rows.Count - 1

            cmd = New OleDbCommand("select invoiceamt from purchaseentry where entryno=" & Val(DataGridView1registrationrpt.Rows(i).Cells(4).Value) & "", cnt)
            reader = cmd.ExecuteReader()
            While reader.Read = True
                ' The displayed netamt is compared with the stored invoiceamt. Any difference,
                ' such as 150 against 152, turns the whole row's text red.
                If Val(DataGridView1registrationrpt.Rows(i).Cells(2).Value) <> reader(0) Then

                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Red
                End If
            End While
            reader.Close()

        Next
        Dim k As Integer
        For k = 0 To DataGridView1registrationrpt.Rows.Count - 1
            ' Only an entrytype of exactly "Cancel" paints cell 1 red. Any other value leaves the
            ' cell unchanged.
            cmd = New OleDbCommand("select entrytype from purchaseentry where entryno=" & DataGridView1registrationrpt.Rows(k).Cells(4).Value & "", cnt)
            reader = cmd.ExecuteReader()
            While reader.Read = True
                If reader(0) = "Cancel" Then
                    DataGridView1registrationrpt.Rows(k).Cells(1).Style.BackColor = Color.Red
                Else

                End If
            End While
            reader.Close()
        Next

        ' Focus moves to the grid so that its KeyDown handler below receives Escape, Enter, Delete
        ' and F4.
        DataGridView1registrationrpt.Select()
    End Sub
    ''' <summary>
    ''' Loads opdbillshort bills for the patient name within the two pickers' date range, newest
    ''' entry first.
    ''' </summary>
    Sub salewholsaleestparty()
        Try

            DataGridView1registrationrpt.Rows.Clear()
            txtnetamt.Text = 0

            ' The dates are embedded month-first inside # delimiters as date literals. BETWEEN
            ' includes both end dates.
            cmd = New OleDbCommand("select opddate,entryno,totalnetamt,patientname,regno from opdbillshort where patientname=? and opddate between #" & DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "# order by entryno desc", cnt)
            cmd.Parameters.AddWithValue("@patientname", txtaccountname.Text)
            reader = cmd.ExecuteReader()

            While reader.Read = True
                DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4))
                ' Unlike the purchase loader, this total is not rounded.
                txtnetamt.Text = Val(txtnetamt.Text) + reader(2)
            End While
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        DataGridView1registrationrpt.Select()
    End Sub
    ''' <summary>
    ''' Follows the same pattern as the bill loader above, but reads sampleentry, filtered by
    ''' paitentname and receivedate and ordered by idno descending.
    ''' </summary>
    Sub sampleentrypartybill()
        Try

            DataGridView1registrationrpt.Rows.Clear()
            txtnetamt.Text = 0

            cmd = New OleDbCommand("select receivedate,idno,netamt,paitentname,patientregno from sampleentry where paitentname=? and receivedate between #" & DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "# order by idno desc", cnt)
            cmd.Parameters.AddWithValue("@paitentname", txtaccountname.Text)
            reader = cmd.ExecuteReader()

            While reader.Read = True
                DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4))
                ' Both the current text and the row amount go through Val before they are added.
                txtnetamt.Text = Val(txtnetamt.Text) + Val(reader(2))
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        DataGridView1registrationrpt.Select()
    End Sub
    ''' <summary>
    ''' Escape on Button7 sends focus back to the name box.
    ''' </summary>
    Private Sub Button7_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button7.KeyDown
        If e.KeyCode = Keys.Escape Then
            txtaccountname.Select()

        End If
    End Sub

    Private Sub DataGridView1registrationrpt_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellContentClick

    End Sub
    ''' <summary>
    ''' Passes cell 1 of the current row to Roombooking as the entry number and sets its lblsavetype
    ''' to "U". CurrentRow must not be Nothing.
    ''' </summary>
    Sub roombookingfinalbillopen()

        Roombooking.cmbipdentrynumber.Text = DataGridView1registrationrpt.CurrentRow.Cells(1).Value

        Roombooking.lblsavetype.Text = "U"
    End Sub

    ''' <summary>
    ''' Dispatches on the key pressed. Escape resets colours, Enter opens the bills, Delete loads a
    ''' sale bill for deletion and F4 opens bill cancellation.
    ''' </summary>
    Private Sub DataGridView1registrationrpt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyDown
        If e.KeyCode = Keys.Escape Then
            Dim k As Integer
            ' Rows with any of their five cells selected get a white background. All other rows
            ' get black text, which clears the red text set by the purchase loader.
            For k = 0 To DataGridView1registrationrpt.Rows.Count - 1
                If DataGridView1registrationrpt.Rows(k).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(k).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(k).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(k).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(k).Cells(4).Selected = True Then
                    DataGridView1registrationrpt.Rows(k).DefaultCellStyle.BackColor = Color.White
                Else
                    DataGridView1registrationrpt.Rows(k).DefaultCellStyle.ForeColor = Color.Black
                End If
            Next
            DateTimePicker1start.Select()
        End If

        If e.KeyCode = Keys.Enter Then
            ' With an empty grid, an alert owned by this form is shown instead of opening
            ' anything.
            If DataGridView1registrationrpt.Rows.Count = 0 Then
                AddOwnedForm(massagealert)
                massagealert.Show()
                massagealert.lblalertname.Text = "Please Select Patient Data"
                DateTimePicker1start.Select()
            Else


                ' Otherwise openallbilldatagride is called and this form closes.
                openallbilldatagride()
                Me.Close()
            End If

        End If
        If e.KeyCode = Keys.Delete Then
            ' Delete first checks the saleentrywho entrytype for the entry number in cell 4. A
            ' cancelled bill blocks any action.
            cmd = New OleDbCommand("select entrytype from saleentrywho where entryno=" & DataGridView1registrationrpt.CurrentRow.Cells(4).Value & "", cnt)
            reader = cmd.ExecuteReader()
            While reader.Read = True
                If reader(0) = "Cancel" Then
                    MsgBox("Sorry Bill Cancel So No Any Action ")
                    ' The reader is closed here because Exit Sub skips the Close after the loop.
                    reader.Close()
                    Exit Sub
                Else

                End If
            End While
            reader.Close()
            ' Only a Yes answer loads the bill into saleentrywho. A No leaves everything
            ' unchanged.
            If MsgBox("DO YOU WANT TO BIILL DELETE : " & DataGridView1registrationrpt.CurrentRow.Cells(4).Value & " ", MsgBoxStyle.YesNo Or MsgBoxStyle.Information) = MsgBoxResult.Yes Then
                Try
                    AddOwnedForm(saleentrywho)
                    saleentrywho.Show()
                    Dim ds As New DataSet
                    Dim sqlquery As String
                    ' If no row matches, Rows(0) below throws. The Catch shows that message, and
                    ' saleentrywho has already been shown.
                    sqlquery = "select * from saleentrywho where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & ""
                    Dim adp As OleDbDataAdapter = New OleDbDataAdapter(sqlquery, cnt)
                    Dim builder As OleDbCommandBuilder = New OleDbCommandBuilder(adp)
                    adp.Fill(ds, "saleentrywho")
                    ' Header fields are copied by column ordinal, so they depend on the column
                    ' order of saleentrywho. cmbrefby is set from ordinal 9 and later from 25, and
                    ' the later value is kept. txtinvno comes from grid cell 1 rather than the
                    ' table.
                    saleentrywho.txtentryno.Text = (ds.Tables(0).Rows(0)(0))
                    saleentrywho.txtinvno.Text = DataGridView1registrationrpt.CurrentRow.Cells(1).Value
                    saleentrywho.txtseries.Text = (ds.Tables(0).Rows(0)(2))
                    saleentrywho.DATETIMEPIKERreg.Text = (ds.Tables(0).Rows(0)(3))
                    saleentrywho.txttime.Text = (ds.Tables(0).Rows(0)(4))
                    saleentrywho.txtname.Text = (ds.Tables(0).Rows(0)(5))
                    saleentrywho.txtaddress1.Text = (ds.Tables(0).Rows(0)(6))
                    saleentrywho.txtaddress2.Text = (ds.Tables(0).Rows(0)(7))
                    saleentrywho.txtmobno.Text = (ds.Tables(0).Rows(0)(8))
                    saleentrywho.cmbrefby.Text = (ds.Tables(0).Rows(0)(9))
                    saleentrywho.txtnotes.Text = (ds.Tables(0).Rows(0)(10))
                    saleentrywho.txtamt.Text = (ds.Tables(0).Rows(0)(11))
                    saleentrywho.txtdis.Text = (ds.Tables(0).Rows(0)(12))
                    saleentrywho.txttax.Text = (ds.Tables(0).Rows(0)(13))
                    saleentrywho.txtadj.Text = (ds.Tables(0).Rows(0)(14))
                    saleentrywho.txtfrieghtamt.Text = (ds.Tables(0).Rows(0)(15))
                    saleentrywho.txtcashdisper.Text = (ds.Tables(0).Rows(0)(16))
                    saleentrywho.txtcashdisamt.Text = (ds.Tables(0).Rows(0)(17))
                    saleentrywho.txtrounded.Text = (ds.Tables(0).Rows(0)(18))
                    saleentrywho.txtnetamt.Text = (ds.Tables(0).Rows(0)(19))
                    saleentrywho.txtreceiveamt.Text = (ds.Tables(0).Rows(0)(20))
                    saleentrywho.cmbinvmode.Text = (ds.Tables(0).Rows(0)(21))
                    saleentrywho.txttranportname.Text = (ds.Tables(0).Rows(0)(22))
                    saleentrywho.txtvehicalno.Text = (ds.Tables(0).Rows(0)(23))
                    saleentrywho.txtewaybillno.Text = (ds.Tables(0).Rows(0)(24))
                    saleentrywho.cmbrefby.Text = (ds.Tables(0).Rows(0)(25))
                    saleentrywho.txtorderno.Text = (ds.Tables(0).Rows(0)(26))
                    saleentrywho.txtchallanno.Text = (ds.Tables(0).Rows(0)(29))
                    saleentrywho.txtroadpermitno.Text = (ds.Tables(0).Rows(0)(31))
                    saleentrywho.txtdispatchdocno.Text = (ds.Tables(0).Rows(0)(32))
                    saleentrywho.txtdispatchthrough.Text = (ds.Tables(0).Rows(0)(33))
                    saleentrywho.txtdestination.Text = (ds.Tables(0).Rows(0)(34))
                    saleentrywho.txttermofdelivery.Text = (ds.Tables(0).Rows(0)(35))

                    saleentrywho.DataGridView1.Rows.Clear()

                    cmd = New OleDbCommand("select * from salewhosaledetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", cnt)
                    reader = cmd.ExecuteReader()

                    While reader.Read = True
                        ' Detail columns are read in a reordered sequence of ordinals to match the
                        ' column order of the saleentrywho grid.
                        saleentrywho.DataGridView1.Rows.Add(reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(12), reader(9), reader(14), reader(26), reader(10), reader(11), reader(13), reader(16), reader(15), reader(17), reader(18), reader(19), reader(20), reader(29), reader(30), reader(0), reader(25), reader(27), reader(28), reader(31), reader(24))
                    End While
                    reader.Close()
                    ' These calls switch saleentrywho into update mode. They hide Button1 and
                    ' Button2, label the form "Update" and show btndel.
                    saleentrywho.Button1.Hide()
                    saleentrywho.Label17.Text = "Update"
                    saleentrywho.Button1.Hide()
                    saleentrywho.Button2.Hide()
                    saleentrywho.btndel.Show()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If

        End If


        ' F4 opens billcancelsetup for the current row with type "SALE" and open type "SALE-W".
        ' The bill number comes from cell 4, the name from cell 3 and the amount from cell 2.
        If e.KeyCode = Keys.F4 Then
            AddOwnedForm(billcancelsetup)
            billcancelsetup.Show()
            billcancelsetup.lblentrytype.Text = "SALE"
            billcancelsetup.lblbillno.Text = DataGridView1registrationrpt.CurrentRow.Cells(4).Value
            billcancelsetup.lblaccountname.Text = DataGridView1registrationrpt.CurrentRow.Cells(3).Value
            billcancelsetup.lblbillamt.Text = DataGridView1registrationrpt.CurrentRow.Cells(2).Value
            billcancelsetup.lblopenbilltype.Text = "SALE-W"

        End If
    End Sub

End Class
