' Drives the header of a green-vegetable purchase entry form by keyboard, moving from the date
' through the invoice numbers, the supplier lookup and the van number. Enter on the date picker
' reads the next entry number from purgreenveg. Enter on the party invoice box loads the
' sundry-creditor accounts into a lookup grid. Typing in the name box narrows that grid, and Enter
' copies the highlighted account into the form. Every query reuses the shared cmd, reader and cnt
' objects, so cnt has to be open before any of these handlers run.
Imports System.Data.OleDb
Imports System.Math
Partial Public Class purchasevegetable
    Inherits System.Windows.Forms.Form

    Friend WithEvents Column19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtcureentqty As System.Windows.Forms.TextBox
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btndel As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtmaxentryno As System.Windows.Forms.TextBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtsupplierfrieght As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtnetamtformula As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtnetpurrate As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtweightfrieght As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtselffrieght As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtotherexp As System.Windows.Forms.TextBox
    Friend WithEvents txtnetpurratemid As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents txtvannoedit As System.Windows.Forms.TextBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button

    ''' <summary>
    ''' Enter fills the next entry number and then tabs onward, while Escape offers to close the
    ''' form.
    ''' </summary>
    Private Sub DATETIMEPIKERreg_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DATETIMEPIKERreg.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' The query returns one row; on an empty table MAX is NULL and NULL+1 stays NULL,
            ' which the IsDBNull branch turns into 1.
            cmd = New OleDbCommand("select max(entryno)+1 from purgreenveg", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    ' Both the automatic and the party invoice number start from the same value,
                    ' for example 42 in each box when the highest stored entryno is 41.
                    Me.txtinvnoauoto.Text = 1
                    Me.txtinvnoparty.Text = 1
                Else
                    Me.txtinvnoauoto.Text = reader.Item(0)
                    Me.txtinvnoparty.Text = reader.Item(0)
                End If
            End While
            ' The reader is closed before focus moves on, because later handlers run new commands
            ' on the same connection.
            reader.Close()
            ' SendKeys moves focus to the next control in tab order, just as if Tab had been
            ' pressed.
            SendKeys.Send("{tab}")
        End If
        If e.KeyCode = Keys.Escape Then
            ' vbYesNo + vbInformation combines the button-set flag with the icon flag in one style
            ' value.
            If MsgBox("DO YOU WANT TO CLOSE", vbYesNo + vbInformation) = vbYes Then
                Me.Close()
            End If
        End If
    End Sub

    Private Sub DATETIMEPIKERreg_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DATETIMEPIKERreg.ValueChanged

    End Sub

    Private Sub txtinvnoparty_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtinvnoparty.KeyDown
        If e.KeyCode = Keys.Enter Then

            ' Focus goes to the name box first, so the user can start typing a filter while the
            ' grid shows every creditor.
            txtname.Select()
            DataGridView2accountname.Show()


            Try
                ' The grid is cleared first so that pressing Enter again does not add the same
                ' rows a second time.
                DataGridView2accountname.Rows.Clear()
                ' The columns come back in the order name, address, hqtname, mobile, which matches
                ' grid cells 0 to 3 read later in txtname_KeyDown.
                cmd = New OleDbCommand("select accname,add1,hqtname,mob1 from accountnameentry where accgroup='COMPANY-SUNDRY CRE'", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    DataGridView2accountname.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3))
                End While

                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub txtinvnoparty_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtinvnoparty.TextChanged

    End Sub

    ''' <summary>
    ''' Enter accepts the grid's current row, while Down arrow hands focus to the grid so the user
    ''' can pick a different row.
    ''' </summary>
    Private Sub txtname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtname.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' A grid with no rows means the typed filter matched no creditor, so focus stays in
            ' the name box.
            If DataGridView2accountname.Rows.Count = 0 Then
                MsgBox("<-- Please Select Account Name -->")
                txtname.Select()
            Else
                ' Cell 2 (hqtname) is shown in the grid but is never copied into the form.
                txtname.Text = DataGridView2accountname.CurrentRow.Cells(0).Value
                txtaddress1.Text = DataGridView2accountname.CurrentRow.Cells(1).Value
                txtmobno.Text = DataGridView2accountname.CurrentRow.Cells(3).Value
                txtvanno.Select()
                ' Setting txtname.Text above fires TextChanged, which refills the grid and shows
                ' it again, so the grid has to be hidden after that assignment.
                DataGridView2accountname.Hide()
            End If
        ElseIf e.KeyCode = Keys.Down Then
            DataGridView2accountname.Select()
        End If
    End Sub

    ''' <summary>
    ''' Each keystroke runs a fresh query, so the grid always reflects the current text.
    ''' </summary>
    Private Sub txtname_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtname.TextChanged
        DataGridView2accountname.Show()

        Try
            DataGridView2accountname.Rows.Clear()

            ' OleDb binds parameters by position to the ? placeholder, so the name "@accname" only
            ' labels the value.
            cmd = New OleDbCommand("select accname,add1,hqtname,mob1 from accountnameentry where accname like ? and accgroup='COMPANY-SUNDRY CRE'", cnt)
            ' The wildcards make this a substring match; typing "ram" sends "%ram%" and matches
            ' any account name that contains it.
            cmd.Parameters.AddWithValue("@accname", "%" & txtname.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView2accountname.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3))
            End While
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtaddress1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtaddress1.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtaddress1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtaddress1.TextChanged

    End Sub


    ''' <summary>
    ''' Despite its name, this handler is attached to txtvanno and checks that a van number was
    ''' entered.
    ''' </summary>
    Private Sub txtaddress2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtvanno.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' A blank box and the text "0" are both rejected as a missing van number.
            If txtvanno.Text = "" Or txtvanno.Text = "0" Then
                MsgBox("<-- Please Enter Van No -->")
                txtvanno.Select()
                ' Leaving the handler here keeps focus in the van number box, so the tab below is
                ' not sent.
                Exit Sub
            Else
                SendKeys.Send("{tab}")
            End If

        End If

    End Sub

    Private Sub txtaddress2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtvanno.TextChanged

    End Sub

End Class
