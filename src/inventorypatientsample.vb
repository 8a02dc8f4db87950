' Lets the user search patient registrations by typing into the grid, highlights the selected row,
' and on Enter copies the chosen patient into the sampleentry form. Each key press updates the
' search text in lblsearch and refills DataGridView1 with matching registration rows. Enter copies
' the grid's regid, name, address and bill number to sampleentry, then loads the patient's age,
' mobile, sex, consultant and referrer, and optionally their lab tests. The class also holds
' batch-listing routines that fill saleentry's batch grid and turn each batch's stock into a
' "cases - loose" figure. Commands run on the shared cnt connection through the shared cmd and
' reader.
Imports System.Data.OleDb
Public Class inventorypatientsample
    ''' <summary>
    ''' Chooses the search mode in the KeyPress handler: 0 runs a substring match and any other
    ''' value runs a prefix match.
    ''' </summary>
    Dim likeproduct As Decimal
    ''' <summary>
    ''' Column index of the grid's current cell; searches run only while it is 0.
    ''' </summary>
    Dim curcell As Integer
    Dim counter As Integer
    Dim CompanyName As String
    Dim groupname As String
   
    ''' <summary>
    ''' Highlights a row in gray with white text when any of its first three cells is selected, and
    ''' resets every other row to white with black text.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick


        'select cell change backcolor
        Dim i As Integer
        For i = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(i).Cells(0).Selected = True Or DataGridView1.Rows(i).Cells(1).Selected = True Or DataGridView1.Rows(i).Cells(2).Selected = True Then

                DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.Black

            End If
        Next

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        ' Escape re-enables saleentry and returns focus to its product name box before closing
        ' this list.
        If (e.KeyCode = Keys.Escape) Then
            saleentry.Enabled = True
            saleentry.txtproductname.Select()
            Me.Close()
        End If
        If (e.KeyCode = Keys.Return) Then
            If DataGridView1.Rows.Count = 0 Then
                MsgBox("< --- Please Search Product Name --->")
            Else
                ' Cells 0 to 3 follow the search query's column order: regid, namepatient,
                ' address1, regbillno. The regid goes into both registration number boxes.
                sampleentry.cmbregno.Text = DataGridView1.CurrentRow.Cells(0).Value
                sampleentry.cmbregnoday.Text = DataGridView1.CurrentRow.Cells(0).Value
                sampleentry.cmbpatient.Text = DataGridView1.CurrentRow.Cells(1).Value
                sampleentry.Label53.Text = DataGridView1.CurrentRow.Cells(1).Value
                sampleentry.txtaddress.Text = DataGridView1.CurrentRow.Cells(2).Value
                sampleentry.txtmanualregno.Text = DataGridView1.CurrentRow.Cells(3).Value
                cmd = New OleDbCommand("select age,mob1,sex,consltant,refby from registration where regid=?", cnt)
                cmd.Parameters.AddWithValue("@regid", DataGridView1.CurrentRow.Cells(0).Value)

                ' If several registration rows share this regid, the last row read sets the
                ' fields.
                reader = cmd.ExecuteReader
                While reader.Read()
                    sampleentry.txtage.Text = reader.Item(0).ToString()
                    sampleentry.txtmob.Text = reader.Item(1).ToString()
                    sampleentry.cmbgender.Text = reader.Item(2).ToString()
                    sampleentry.txtconsl.Text = reader.Item(3).ToString()
                    sampleentry.cmbdoctor.Text = reader.Item(4).ToString()


                End While
                ' The reader is closed before cmd is replaced, so the next query can open a new
                ' reader on cnt.
                reader.Close()
                ' When Chkpic is ticked, the test grid is cleared and refilled with one row per
                ' opd record for this regid, so tests from an earlier patient are not kept.
                If sampleentry.Chkpic.Checked = True Then
                    sampleentry.DataGridView1testname.Rows.Clear()
                    cmd = New OleDbCommand("select labteest from opd where idnumber=?", cnt)
                    cmd.Parameters.AddWithValue("@idnumber", DataGridView1.CurrentRow.Cells(0).Value)
                    reader = cmd.ExecuteReader
                    Do While reader.Read()
                        sampleentry.DataGridView1testname.Rows.Add(reader.Item(0))
                    Loop
                    reader.Close()
                End If
                Me.Close()

            End If
        End If
        If (e.KeyCode = Keys.F3) Then
            ' F3 opens the registration form owned by this list, for example to add a patient who
            ' is not found.
            Me.AddOwnedForm(registration)
            registration.Show()

        End If
      

    End Sub
    Sub productbatchdetails()
        ' A value above 0 in cell 1 lists every batch of the product that still has stock.
        ' Otherwise the batch grid is hidden and focus moves to manual batch entry.
        If DataGridView1.CurrentRow.Cells(1).Value > 0 Then
            saleentry.DataGridView1ALLNOBATCH.Rows.Clear()
            cmd = New OleDbCommand("select st.totalstock,st.batchno,st.mrprate,st.salerate,st.purrate,st.scheme,st.disper,st.expirydate,p.saletax from stockentry st,productname p where st.productname=p.productname and st.productname=? and totalstock>0", cnt)
            cmd.Parameters.AddWithValue("@productname", saleentry.txtproductname.Text)

            reader = cmd.ExecuteReader
            While reader.Read
                ' Cell 0 starts at 0 and is filled later by casesprintbatch. totalstock, read
                ' first, is added last, so it lands in cell 9.
                saleentry.DataGridView1ALLNOBATCH.Rows.Add(0, reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(0))
            End While
            reader.Close()
            saleentry.DataGridView1ALLNOBATCH.Show()
            saleentry.DataGridView1ALLNOBATCH.Select()
            casesprintbatch()
        Else
            saleentry.Enabled = True
            saleentry.DataGridView1ALLNOBATCH.Hide()
            saleentry.GroupBox5.Show()
            saleentry.txtbatchno.Select()
        End If


    End Sub
    ''' <summary>
    ''' For each batch row, cell 0 shows the stock in cell 9 split into whole packs of pack2 units
    ''' plus leftover units. Any exception ends the pass and shows its message.
    ''' </summary>
    Sub casesprintbatch()
        Try
            Dim reccases As String = ""
            For i = 0 To saleentry.DataGridView1ALLNOBATCH.Rows.Count - 1


                cmd = New OleDbCommand("select 1,pr.pack2 from productname pr where pr.productname=?", cnt)
                cmd.Parameters.AddWithValue("@productname", saleentry.txtproductname.Text)

                reader = cmd.ExecuteReader
                While reader.Read


                    ' When the first column is null or 0, cell 0 becomes blank for a row with an
                    ' empty batch number and 0 otherwise.
                    If IsDBNull(reader.Item(0)) = True Then

                        If saleentry.DataGridView1ALLNOBATCH.Rows(i).Cells(1).Value = "" Then
                            saleentry.DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = ""
                        Else
                            saleentry.DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = 0
                        End If
                    ElseIf reader.Item(0) = 0 Then
                        If saleentry.DataGridView1ALLNOBATCH.Rows(i).Cells(1).Value = "" Then
                            saleentry.DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = ""
                        Else
                            saleentry.DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = 0
                        End If
                    Else
                        Dim records As String = ""
                        Dim cases As Integer = 0
                        Dim packing As Integer = 0
                        Dim strippackvalues As Double = 0

                        ' The loop counts one unit per stock item and rolls packing over into
                        ' cases at each multiple of pack2. For example, stock 25 with pack2 10
                        ' gives "2 - 5". With a null pack2 no case is counted, so the result is "0
                        ' - 25".
                        For w = strippackvalues To Val(saleentry.DataGridView1ALLNOBATCH.Rows(i).Cells(9).Value) - 1

                            packing = packing + 1
                            If Not IsDBNull(reader.Item(1)) AndAlso packing = reader.Item(1) Then
                                cases = cases + 1
                                packing = 0
                            End If


                        Next
                        records = cases & " - " & packing
                        saleentry.DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = records


                    End If
                End While
                reader.Close()

            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub inventoryproductlist_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Focusing the grid on load sends typed characters straight to its KeyPress search.
        DataGridView1.Select()
    End Sub
    Private Sub DataGridView1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1.KeyPress
        Try


            ' Because this is set to 1 on every key press, the prefix-match branch below is the
            ' one that runs.
            likeproduct = 1
            ' Control characters other than Backspace leave the search text and the grid unchanged;
            ' every other key press edits lblsearch.Text and runs the search again.
            If Char.IsControl(e.KeyChar) AndAlso Asc(e.KeyChar) <> 8 Then
            Else
                If Asc(e.KeyChar) = 8 Then
                    If lblsearch.Text <> "" Then
                        ' Backspace removes the last character. On empty search text it does
                        ' nothing, but the search still runs again.
                        lblsearch.Text = lblsearch.Text.Remove(lblsearch.Text.Count - 1, 1)
                    End If
                Else
                    lblsearch.Text = lblsearch.Text & e.KeyChar
                End If
                ' No search runs unless suggest.sign is 0.
                If suggest.sign = 0 Then
                    If DataGridView1.Rows.Count > 0 Then
                        ' With an empty grid curcell keeps its previous value, which starts at 0,
                        ' so typing into an empty list still searches.
                        curcell = DataGridView1.CurrentCell.ColumnIndex
                    End If

                    If curcell = 0 Then

                        If likeproduct = 0 Then

                            Dim dt As New DataSet
                            Dim query As String
                            query = "SELECT regid,namepatient,address1,regbillno from registration where namepatient like ?"
                        
                            Dim da As New OleDbDataAdapter(query, cnt)
                            da.SelectCommand.Parameters.AddWithValue("@namepatient", "%" & lblsearch.Text & "%")
                            Dim cb As New OleDbCommandBuilder(da)

                            da.Fill(dt, "registration")
                            DataGridView1.Columns(0).Width = 100
                            DataGridView1.Columns(1).Width = 400
                            DataGridView1.Columns(2).Width = 150
                            If DataGridView1.Rows.Count > 0 Then
                                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
                            End If
                        Else
                            Dim dt As New DataSet
                            Dim query As String
                            query = "SELECT regid,namepatient,address1,regbillno from registration where namepatient like ?"
                            Dim da As New OleDbDataAdapter(query, cnt)
                            ' The pattern is the typed text followed by "%", so "ra" matches names
                            ' beginning with "ra" only.
                            da.SelectCommand.Parameters.AddWithValue("@namepatient", lblsearch.Text & "%")
                            Dim cb As New OleDbCommandBuilder(da)
                            da.Fill(dt, "registration")
                            DataGridView1.DataSource = (dt.Tables(0))
                            ' Columns 0 to 2 hold regid, namepatient and address1. They are
                            ' resized after each rebind because setting DataSource regenerates the
                            ' columns.
                            DataGridView1.Columns(0).Width = 100
                            DataGridView1.Columns(1).Width = 400
                            DataGridView1.Columns(2).Width = 150
                            If DataGridView1.Rows.Count > 0 Then
                                ' Moving the current cell to the first match makes Enter pick it
                                ' without extra navigation.
                                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
                            End If
                        End If

                    End If
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Repeats the CellClick highlighting after each key release, so arrow-key moves recolor the
    ''' rows the same way as mouse clicks.
    ''' </summary>
    Private Sub DataGridView1_KeyUp(sender As Object, e As KeyEventArgs) Handles DataGridView1.KeyUp
        'select cell change backcolor
        Dim i As Integer
        For i = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(i).Cells(0).Selected = True Or DataGridView1.Rows(i).Cells(1).Selected = True Or DataGridView1.Rows(i).Cells(2).Selected = True Then

                DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.Black

            End If
        Next
    End Sub
End Class
