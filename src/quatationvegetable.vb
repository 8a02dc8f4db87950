' Builds and saves a vegetable quotation: a party header plus item lines entered in DataGridView1.
' On load, the form fills the carry list from the unitnameveg table and hides its lookup grids.
' Pressing Enter in a lookup grid copies the chosen account or product into the entry fields.
' Button5 checks the entry, totals the lines and charges, and writes one quagreenveg header row
' and one quagreenvegdetails row per grid line in a single transaction. It then resets the form
' for the next entry. Every query goes through the shared connection.cmd, connection.reader and
' connection.cnt, so each reader is closed before the next command runs.
Imports System.Data.OleDb
Partial Public Class quatationvegetable
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents is what lets the Handles clauses below attach to these controls.
    ''' </summary>
    Friend WithEvents txttransportname As System.Windows.Forms.TextBox
    Friend WithEvents txtinvnoparty As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents txtvanno As System.Windows.Forms.TextBox
    Friend WithEvents cmbrefby As System.Windows.Forms.ComboBox
    Friend WithEvents txtinvnoauoto As System.Windows.Forms.TextBox
    Friend WithEvents txtmobno As System.Windows.Forms.TextBox
    Friend WithEvents txtaddress1 As System.Windows.Forms.TextBox
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    Friend WithEvents DATETIMEPIKERreg As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' Item lines. The code uses columns 0 to 16: columns 4 to 7 are checked as numbers, column 10
    ''' is summed into the gross amount, column 15 into the net amount, and column 16 is written
    ''' last in each detail row.
    ''' </summary>
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents txttrademarkcompany As System.Windows.Forms.TextBox
    Friend WithEvents txtcode As System.Windows.Forms.TextBox
    Friend WithEvents txtproductname As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents txtnetamt As System.Windows.Forms.TextBox
    Friend WithEvents txtfareamt As System.Windows.Forms.TextBox
    Friend WithEvents txttax As System.Windows.Forms.TextBox
    Friend WithEvents txtdis As System.Windows.Forms.TextBox
    Friend WithEvents txtamt As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView3productname As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView2accountname As System.Windows.Forms.DataGridView
    Friend WithEvents Button2 As System.Windows.Forms.Button

    ''' <summary>
    ''' Columns 4 to 7 (qty, weight, rate, charge) must hold numbers, and only once the user has
    ''' edited the cell. Setting e.Cancel keeps focus in the bad cell. midcal runs after every
    ''' validation, including cancelled ones and edits to other columns.
    ''' </summary>
    Private Sub DataGridView1_CellValidating(ByVal sender As Object, ByVal e As DataGridViewCellValidatingEventArgs) Handles DataGridView1.CellValidating
        If e.ColumnIndex = 4 Then
            If DataGridView1.IsCurrentCellDirty Then
                If IsNumeric(e.FormattedValue) = False Then
                    e.Cancel = True
                    MsgBox("SORRY QTY ALLOW NUMBER ONLY")
                End If
            End If
        End If
        If e.ColumnIndex = 5 Then
            If DataGridView1.IsCurrentCellDirty Then
                If IsNumeric(e.FormattedValue) = False Then
                    e.Cancel = True
                    MsgBox("SORRY WEIGHT ALLOW NUMBER ONLY")
                End If
            End If
        End If
        If e.ColumnIndex = 6 Then
            If DataGridView1.IsCurrentCellDirty Then
                If IsNumeric(e.FormattedValue) = False Then
                    e.Cancel = True
                    MsgBox("SORRY RATE NUMBER ONLY")
                End If
            End If
        End If
        If e.ColumnIndex = 7 Then
            If DataGridView1.IsCurrentCellDirty Then
                If IsNumeric(e.FormattedValue) = False Then
                    e.Cancel = True
                    MsgBox("SORRY CHARGE NUMBER ONLY")
                End If
            End If
        End If
        midcal()
    End Sub

    ''' <summary>
    ''' Startup state: the lookup grids and GroupBox3 stay hidden until needed, and the date picker
    ''' gets first focus. A failed carry-name query shows its message but still lets the form open.
    ''' </summary>
    Private Sub purchasevegetable_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DataGridView2accountname.Hide()
        DataGridView3productname.Hide()
        DataGridView2.Hide()

        GroupBox3.Enabled = False
        GroupBox3.Hide()
        DATETIMEPIKERreg.Select()
        Try
            connection.cmd = New OleDbCommand("select carryname from unitnameveg", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                ' Items are appended, so the list holds the query rows in reader order, duplicates
                ' included.
                txtcarry.Items.Add(connection.reader(0))
            End While
            connection.reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opening ladzerentery as an owned form keeps it above this form. Its Button2 and Button3 are
    ''' hidden and its group is preset to the party group before the user sees it.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.AddOwnedForm(ladzerentery)
        ladzerentery.Show()
        ladzerentery.Button2.Hide()
        ladzerentery.Button3.Hide()
        ladzerentery.cmbgroup.Text = "PARTY-SUNDRY DEB"
    End Sub

    Private Sub DataGridView2accountname_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2accountname.CellContentClick

    End Sub

    ''' <summary>
    ''' Enter takes the current row of the account lookup: cell 0 is the name, cell 1 the address
    ''' and cell 3 the mobile number; cell 2 is not used. Other keys leave the grid open.
    ''' </summary>
    Private Sub DataGridView2accountname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView2accountname.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtname.Text = DataGridView2accountname.CurrentRow.Cells(0).Value
            txtaddress1.Text = DataGridView2accountname.CurrentRow.Cells(1).Value
            txtmobno.Text = DataGridView2accountname.CurrentRow.Cells(3).Value
            txtvanno.Select()
            DataGridView2accountname.Hide()
        Else

        End If
    End Sub

    Private Sub DataGridView3productname_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3productname.CellContentClick

    End Sub

    ''' <summary>
    ''' Enter copies product cells 0, 1, 2, 3 and 5 into the item fields, skips cell 4, hides both
    ''' lookup grids and moves focus to the code box. Escape closes the lookup without copying
    ''' anything.
    ''' </summary>
    Private Sub DataGridView3productname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView3productname.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtcureentqty.Text = DataGridView3productname.CurrentRow.Cells(0).Value
            txttrademarkcompany.Text = DataGridView3productname.CurrentRow.Cells(1).Value
            txtcarry.Text = DataGridView3productname.CurrentRow.Cells(2).Value
            txtcode.Text = DataGridView3productname.CurrentRow.Cells(3).Value
            txtvannoitem.Text = DataGridView3productname.CurrentRow.Cells(5).Value
            DataGridView2.Hide()
            DataGridView3productname.Hide()
            txtcode.Select()
        ElseIf e.KeyCode = Keys.Escape Then
            DataGridView3productname.Hide()
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Checks run in order: party invoice number, account name, then at least one grid line.
        ' The first one that fails selects its field and stops the save.
        If txtinvnoparty.Text = "" Then
            MsgBox("<--- Please Enter Inv No --->")
            txtinvnoparty.Select()
        Else
            ' CheckBox1 stays cleared when a check fails and is set again only once all checks
            ' pass.
            CheckBox1.Checked = False
            If txtname.Text = "" Then
                MsgBox("<--- Please Fill Account Name --- >")
                txtname.Select()
            ElseIf DataGridView1.Rows.Count = Nothing Then
                MsgBox("<--- Please Fill Product Name --- >")
                txtproductname.Select()
            Else
                CheckBox1.Checked = True
                ' Totals are rebuilt from zero on each press, so pressing again does not add to an
                ' earlier total.
                txtamt.Text = 0
                txtnetamt.Text = 0
                For i = 0 To DataGridView1.Rows.Count - 1
                    ' Cells 14 and 15 can contain the text "NaN". That text is replaced with "0"
                    ' before summing, so the grid and the saved detail rows hold 0 instead.
                    If DataGridView1.Rows(i).Cells(14).Value = "NaN" Then
                        DataGridView1.Rows(i).Cells(14).Value = "0"
                    End If
                    If DataGridView1.Rows(i).Cells(15).Value = "NaN" Then
                        DataGridView1.Rows(i).Cells(15).Value = "0"
                    End If
                    txtamt.Text = Val(txtamt.Text) + Val(DataGridView1.Rows(i).Cells(10).Value)
                    txtnetamt.Text = Val(txtnetamt.Text) + Val(DataGridView1.Rows(i).Cells(15).Value)
                Next
                ' Example: transport 20, gaddi 5, labour 10 and other 0 give a total charge of 35.
                ' With line net amounts of 100 and 250, fare 15 and carrying 5, the net becomes
                ' 350 + 35 + 15 + 5 = 405.
                txttotalcharge.Text = Val(txttransportcharge.Text) + Val(txtgaddicharge.Text) + _
                                    Val(txtlabourcharge.Text) + Val(txtothercharge.Text)
                txtnetamt.Text = Val(txtnetamt.Text) + Val(txttotalcharge.Text) + Val(txtfareamt.Text) + Val(txtcarringcharge.Text)
                Dim result As Integer = MsgBox("DO YOU WANT TO SAVE", MsgBoxStyle.YesNo + MsgBoxStyle.Information)
                If result = MsgBoxResult.Yes Then
                    Dim tr As OleDbTransaction = Nothing
                    Try
                        ' The next entry number is the stored maximum plus one, so a maximum of 41
                        ' gives 42. An empty table returns DBNull, and numbering then starts at 1.
                        connection.cmd = New OleDbCommand("select max(entryno)+1 from quagreenveg", connection.cnt)
                        connection.reader = connection.cmd.ExecuteReader
                        While connection.reader.Read
                            If IsDBNull(connection.reader(0)) Then
                                txtinvnoauoto.Text = 1
                            Else
                                txtinvnoauoto.Text = connection.reader(0)
                            End If
                        End While
                        ' The reader must be closed before the same connection can run the
                        ' transaction's inserts.
                        connection.reader.Close()
                        ' The header and its detail rows are written in one transaction, so a
                        ' failed row leaves none of this quotation behind.
                        tr = connection.cnt.BeginTransaction()
                        ' OleDb parameters are matched by position, not by name. The 21 values
                        ' below must follow the column order of quagreenveg, and an added column
                        ' needs a new placeholder and value in the same place.
                        connection.cmd = New OleDbCommand("insert into quagreenveg values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,? )", connection.cnt)
                        connection.cmd.Transaction = tr
                        connection.cmd.Parameters.AddWithValue("?", txtinvnoauoto.Text)
                        connection.cmd.Parameters.AddWithValue("?", DATETIMEPIKERreg.Text)
                        connection.cmd.Parameters.AddWithValue("?", txtname.Text)
                        connection.cmd.Parameters.AddWithValue("?", txtmobno.Text)
                        connection.cmd.Parameters.AddWithValue("?", txtaddress1.Text)
                        connection.cmd.Parameters.AddWithValue("?", txtinvnoparty.Text)
                        connection.cmd.Parameters.AddWithValue("?", txtvanno.Text)
                        connection.cmd.Parameters.AddWithValue("?", txttransportname.Text)
                        connection.cmd.Parameters.AddWithValue("?", ComboBox1.Text)
                        connection.cmd.Parameters.AddWithValue("?", cmbrefby.Text)
                        connection.cmd.Parameters.AddWithValue("?", txtamt.Text)
                        connection.cmd.Parameters.AddWithValue("?", txtdis.Text)
                        connection.cmd.Parameters.AddWithValue("?", txttax.Text)
                        connection.cmd.Parameters.AddWithValue("?", txtnetamt.Text)
                        connection.cmd.Parameters.AddWithValue("?", accountwork.lblusername.Text)
                        connection.cmd.Parameters.AddWithValue("?", txttransportcharge.Text)
                        connection.cmd.Parameters.AddWithValue("?", txtcarringcharge.Text)
                        connection.cmd.Parameters.AddWithValue("?", txtgaddicharge.Text)
                        connection.cmd.Parameters.AddWithValue("?", txtlabourcharge.Text)
                        connection.cmd.Parameters.AddWithValue("?", txtothercharge.Text)
                        connection.cmd.Parameters.AddWithValue("?", txtfareamt.Text)

                        connection.cmd.ExecuteNonQuery()

                        For i = 0 To DataGridView1.Rows.Count - 1
                            ' Each detail row takes 21 values: grid cells 0 to 15, then entry
                            ' number, date, account name, user, and cell 16. A new command is
                            ' built for each row so that parameters do not pile up across rows.
                            connection.cmd = New OleDbCommand("insert into quagreenvegdetails values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,? )", connection.cnt)
                            connection.cmd.Transaction = tr
                            For col = 0 To 15
                                connection.cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(col).Value)
                            Next
                            connection.cmd.Parameters.AddWithValue("?", txtinvnoauoto.Text)
                            connection.cmd.Parameters.AddWithValue("?", DATETIMEPIKERreg.Text)
                            connection.cmd.Parameters.AddWithValue("?", txtname.Text)
                            connection.cmd.Parameters.AddWithValue("?", accountwork.lblusername.Text)
                            connection.cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(16).Value)
                            connection.cmd.ExecuteNonQuery()
                        Next
                        tr.Commit()
                    Catch ex As Exception
                        ' An insert error rolls back the rows already written and shows its
                        ' message. Exit Sub leaves the form filled so the entry can be corrected
                        ' and saved again.
                        If tr IsNot Nothing Then tr.Rollback()
                        MsgBox(ex.Message)
                        Exit Sub
                    End Try
                End If
                ' The print prompt appears whenever CheckBox3 is checked, even if the save was
                ' declined.
                If CheckBox3.Checked = True Then
                    Dim result2 As Integer = MsgBox("DO YOU WANT TO PRINT", MsgBoxStyle.YesNo + MsgBoxStyle.Information)
                    If result2 = MsgBoxResult.Yes Then
                        billprintshow()
                    End If
                End If
                ' A declined save leaves the entry and its numbers on the form; the reset
                ' below runs only after a save.
                If result <> MsgBoxResult.Yes Then Exit Sub
                DataGridView2accountname.Hide()
                DataGridView3productname.Hide()
                ' After a save, both numbers advance for the next entry, for example 105 becomes
                ' 106. Val returns 0 for text that is not a number, so such an invoice number
                ' restarts at 1.
                txtinvnoparty.Text = Val(txtinvnoparty.Text) + 1
                txtinvnoauoto.Text = Val(txtinvnoauoto.Text) + 1
                txtname.Text = ""
                txtaddress1.Text = ""
                txtvanno.Text = ""
                txttransportname.Text = ""
                txtmobno.Text = ""
                ' Payment mode and referrer go back to their default texts, and all charge and
                ' total fields go back to 0.
                ComboBox1.Text = "Credit"
                cmbrefby.Text = "Select:"
                txttransportcharge.Text = 0
                txtgaddicharge.Text = 0
                txtlabourcharge.Text = 0
                txtothercharge.Text = 0
                txttotalcharge.Text = 0
                txtcarringcharge.Text = 0
                txtnetamt.Text = 0
                txtamt.Text = 0
                txtfareamt.Text = 0
                txtname.Select()
                ' The lines are cleared last, after focus has moved to the account name for the
                ' next quotation.
                DataGridView1.Rows.Clear()
            End If
        End If
    End Sub

End Class
