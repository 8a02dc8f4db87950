' Drives a barcode label setup form: a format name picked in ComboBox1 loads its layout numbers
' from two OleDb tables into rows of text boxes, while a tag size picked in
' cmbbarcodetagsizedefult fills the same boxes from a fixed preset instead. Both paths first reset
' every box to 0, the two name boxes to empty and the company print name to ".", so values from an
' earlier choice never linger. Loading from the database runs only while RadioButton1 is checked,
' which is also what enables ComboBox1. The product box opens an owned picker grid bound to the
' "stockentry" table of suggest.ds, and Enter moves focus on to the quantity box and then to
' Button7.
Imports System.Data.OleDb
Partial Public Class barcodesetdynemic
    Inherits System.Windows.Forms.Form

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' The button caption follows the chosen format name whether or not the load below runs.
        Button7.Text = "Print Barcode : " & ComboBox1.Text
        If RadioButton1.Checked = True Then
            Try
                ' Clear every layout box first so that a format with no matching row shows zeros
                ' rather than the previous format's numbers; the Integer 0 is converted to the
                ' string "0".
                txtcompanyleft.Text = 0
                txtproductleft.Text = 0
                txtmrpleft.Text = 0

                txtsizeleft.Text = 0

                txtbarcodeleft.Text = 0

                txtcomoany2nd.Text = 0
                txtproduct2nd.Text = 0
                txtmrp2nd.Text = 0

                txtsize2nd.Text = 0

                txtbarcode2nd.Text = 0

                txtcomapnyheaderrside.Text = 0
                txtproductheaderrside.Text = 0

                txtbarcodenoleft1stside.Text = 0
                txtbarcodeno2ndside.Text = 0

                txtsalerate1stside.Text = 0
                txtsalerate2ndside.Text = 0
                txtcompanyup.Text = 0
                txtproductnameup.Text = 0
                txtmrpup.Text = 0

                txtsizeup.Text = 0

                txtbarcodeup.Text = 0

                txtbarcodeno.Text = 0

                txtsalerateup.Text = 0
                txtcompanyonoff.Text = 0
                txtproductonoff.Text = 0
                txtmrponoff.Text = 0

                txtsizeonoff.Text = 0

                txtbarcodepnoff.Text = 0

                txtbarcodenoonoff.Text = 0

                txtsalerateonoff.Text = 0
                txtcompanysize.Text = 0
                txtproductsize.Text = 0
                txtmrpsize.Text = 0

                txtsaleratesize.Text = 0
                txtmrpname.Text = ""
                txtsaleratename.Text = ""
                txtcompanyprintname.Text = "."

                ' Columns are read by position, so the table's column order must match these
                ' boxes. OleDb fills the ? placeholder by position from the parameter added next,
                ' and the parameter's name plays no part.
                cmd = New OleDbCommand("select * from barcodesetting where formatname=?", cnt)
                cmd.Parameters.AddWithValue("@formatname", ComboBox1.Text)
                reader = cmd.ExecuteReader()
                ' If several rows share the format name, the last one read wins; with none, the
                ' zeros set above stay. A DBNull column cannot convert to String, so it jumps to
                ' the Catch and leaves the boxes partly filled.
                While reader.Read
                    txtcompanyleft.Text = reader(0)
                    txtproductleft.Text = reader(1)
                    txtmrpleft.Text = reader(2)

                    txtsizeleft.Text = reader(3)

                    txtbarcodeleft.Text = reader(4)

                    txtcomoany2nd.Text = reader(5)
                    txtproduct2nd.Text = reader(6)
                    txtmrp2nd.Text = reader(7)

                    txtsize2nd.Text = reader(8)

                    txtbarcode2nd.Text = reader(9)

                    txtcomapnyheaderrside.Text = reader(10)
                    txtproductheaderrside.Text = reader(11)

                    txtbarcodenoleft1stside.Text = reader(12)
                    txtbarcodeno2ndside.Text = reader(13)

                    txtsalerate1stside.Text = reader(14)
                    txtsalerate2ndside.Text = reader(15)

                End While
                reader.Close()


                ' The second table holds the up, on/off and size values plus the label texts.
                ' Column 14 is not read, and columns 15 to 21 map onto the size and name boxes.
                cmd = New OleDbCommand("select * from barcodesettingupdown where formatname=?", cnt)
                cmd.Parameters.AddWithValue("@formatname", ComboBox1.Text)
                reader = cmd.ExecuteReader()
                While reader.Read
                    txtcompanyup.Text = reader(0)
                    txtproductnameup.Text = reader(1)
                    txtmrpup.Text = reader(2)

                    txtsizeup.Text = reader(3)

                    txtbarcodeup.Text = reader(4)

                    txtbarcodeno.Text = reader(5)

                    txtsalerateup.Text = reader(6)
                    txtcompanyonoff.Text = reader(7)
                    txtproductonoff.Text = reader(8)
                    txtmrponoff.Text = reader(9)

                    txtsizeonoff.Text = reader(10)

                    txtbarcodepnoff.Text = reader(11)

                    txtbarcodenoonoff.Text = reader(12)

                    txtsalerateonoff.Text = reader(13)
                    txtcompanysize.Text = reader(15)
                    txtproductsize.Text = reader(16)
                    txtmrpsize.Text = reader(17)

                    txtsaleratesize.Text = reader(18)
                    txtmrpname.Text = reader(19)
                    txtsaleratename.Text = reader(20)
                    txtcompanyprintname.Text = reader(21)


                End While
                reader.Close()
            Catch ex As Exception
                ' Closes a reader left open by a failure partway through reading, so the shared
                ' reader is not still open on the next selection; the message box is the only
                ' error report.
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
                MsgBox(ex.Message)
            End Try

        End If
    End Sub

    Private Sub txtcomapnyheaderrside_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcomapnyheaderrside.TextChanged

    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click

    End Sub

    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click

    End Sub

    Private Sub Label43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ' Enabling ComboBox1 only in this mode, together with the Checked test in its handler,
        ' ties database loads to RadioButton1.
        If RadioButton1.Checked = True Then
            ComboBox1.Enabled = True
            ComboBox1.Select()

        ElseIf RadioButton1.Checked = False Then
            ComboBox1.Enabled = False
        End If
    End Sub

    Private Sub txtprintqty_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtprintqty.KeyDown
        ' Enter in the quantity box hands focus to Button7, whose caption names the current
        ' format.
        If e.KeyCode = Keys.Enter Then
            Button7.Select()

        End If
    End Sub

    Private Sub txtprintqty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtprintqty.TextChanged

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Button7_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button7.KeyDown

    End Sub

    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbproductshow.KeyDown
        ' Enter on an empty product box opens the picker; unlike the KeyPress handler, it does not
        ' first look for a picker that is already open. With text present, Enter moves on to the
        ' quantity box instead.
        If e.KeyCode = Keys.Enter Then
            If cmbproductshow.Text = "" Then
                Dim frm As New inventoryproductlistbarcode()
                Me.AddOwnedForm(frm)
                frm.Show()
                frm.DataGridView1.DataSource = suggest.ds.Tables("stockentry")
                frm.DataGridView1.Columns(0).Width = 500
                suggest.sign = 0
                ' Rows(0) needs the stockentry table to have at least one row, otherwise this line
                ' throws; selecting its first cell gives the picker a starting position.
                frm.DataGridView1.CurrentCell = frm.DataGridView1.Rows(0).Cells(0)
            Else
                txtprintqty.Select()
            End If
        Else

        End If
    End Sub

    ''' <summary>
    ''' Runs for each character key, and shows an owned picker unless one is already open.
    ''' </summary>
    Private Sub cmbproductshow_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbproductshow.KeyPress
        ' A picker that has been hidden or disposed does not count, so a fresh one is created and
        ' the closed one stays in OwnedForms until it is removed elsewhere.
        For Each f As Form In Me.OwnedForms
            If TypeOf f Is inventoryproductlistbarcode AndAlso Not f.IsDisposed AndAlso f.Visible Then Return
        Next
        Dim frm As New inventoryproductlistbarcode()
        Me.AddOwnedForm(frm)
        frm.Show()
        ' The grid is bound after Show and column 0 is then widened to 500 pixels. As in the Enter
        ' path, an empty stockentry table makes Rows(0) throw.
        frm.DataGridView1.DataSource = suggest.ds.Tables("stockentry")
        frm.DataGridView1.Columns(0).Width = 500
        suggest.sign = 0
        frm.DataGridView1.CurrentCell = frm.DataGridView1.Rows(0).Cells(0)
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbproductshow.TextChanged

    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' GroupBox8 is visible only while CheckBox1 is ticked.
        If CheckBox1.Checked = True Then
            GroupBox8.Show()

        Else
            GroupBox8.Hide()
        End If
    End Sub

    Private Sub Label20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label20.Click

    End Sub

    Private Sub DataGridView2account_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2account.CellContentClick
        ' Copies only when the selected cell is column 4 of the current row. Cells 0, 1 and 2 go
        ' to size, mrp and sale rate, and a DBNull cell would fail the String conversion.
        If DataGridView2account.CurrentRow.Cells(4).Selected = True Then
            txtmrp.Text = DataGridView2account.CurrentRow.Cells(1).Value
            txtsize.Text = DataGridView2account.CurrentRow.Cells(0).Value
            txtsalerate.Text = DataGridView2account.CurrentRow.Cells(2).Value
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cmbbarcodetagsizedefult_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbbarcodetagsizedefult.SelectedIndexChanged
        ' Same reset as the format load, so any tag size other than 50x38 leaves all zeros and an
        ' empty note. This path does not check RadioButton1, so it runs in either mode.
        txtcompanyleft.Text = 0
        txtproductleft.Text = 0
        txtmrpleft.Text = 0

        txtsizeleft.Text = 0

        txtbarcodeleft.Text = 0

        txtcomoany2nd.Text = 0
        txtproduct2nd.Text = 0
        txtmrp2nd.Text = 0

        txtsize2nd.Text = 0

        txtbarcode2nd.Text = 0

        txtcomapnyheaderrside.Text = 0
        txtproductheaderrside.Text = 0

        txtbarcodenoleft1stside.Text = 0
        txtbarcodeno2ndside.Text = 0

        txtsalerate1stside.Text = 0
        txtsalerate2ndside.Text = 0
        txtcompanyup.Text = 0
        txtproductnameup.Text = 0
        txtmrpup.Text = 0

        txtsizeup.Text = 0

        txtbarcodeup.Text = 0

        txtbarcodeno.Text = 0

        txtsalerateup.Text = 0
        txtcompanyonoff.Text = 0
        txtproductonoff.Text = 0
        txtmrponoff.Text = 0

        txtsizeonoff.Text = 0

        txtbarcodepnoff.Text = 0

        txtbarcodenoonoff.Text = 0

        txtsalerateonoff.Text = 0
        txtcompanysize.Text = 0
        txtproductsize.Text = 0
        txtmrpsize.Text = 0

        txtsaleratesize.Text = 0
        txtmrpname.Text = ""
        txtsaleratename.Text = ""
        txtcompanyprintname.Text = "."
        RichTextBox1.Text = ""
        RichTextBox1.Show()
        ' Only the 50x38 size has a preset; the note text is shown in RichTextBox1 next to it.
        If cmbbarcodetagsizedefult.Text = "50x38" Then
            barcode50x38setup()
            RichTextBox1.Text = "TVS LP 46 NEO > Type : Die-Cut Labels , Width : 100.0 mm , Height :38.0 mm "
        End If
    End Sub
    ''' <summary>
    ''' Fills the 50x38 preset. First-side positions sit at 20, except the barcode at 5 and the
    ''' barcode number at 56. Second-side positions sit at 215, except the barcode number at 250.
    ''' The up values rise from 100 for company to 200 for barcode number, with sale rate at 150
    ''' between mrp at 135 and size at 158.
    ''' </summary>
    Sub barcode50x38setup()
        txtcompanyleft.Text = 20
        txtproductleft.Text = 20
        txtmrpleft.Text = 20

        txtsizeleft.Text = 20

        txtbarcodeleft.Text = 5

        txtbarcodenoleft1stside.Text = 56

        txtsalerate1stside.Text = 20


        txtcomoany2nd.Text = 215
        txtproduct2nd.Text = 215
        txtmrp2nd.Text = 215


        txtsize2nd.Text = 215

        txtbarcode2nd.Text = 215

        txtbarcodeno2ndside.Text = 250

        txtsalerate2ndside.Text = 215

        txtcompanyup.Text = 100
        txtproductnameup.Text = 120
        txtmrpup.Text = 135

        txtsizeup.Text = 158

        txtbarcodeup.Text = 175

        txtbarcodeno.Text = 200

        txtsalerateup.Text = 150
        txtcompanyonoff.Text = 1
        txtproductonoff.Text = 1
        txtmrponoff.Text = 1

        ' Size is the one field switched off in this preset; every other on/off flag is 1.
        txtsizeonoff.Text = 0

        txtbarcodepnoff.Text = 1

        txtbarcodenoonoff.Text = 1

        txtsalerateonoff.Text = 1
        txtcomapnyheaderrside.Text = 215
        txtproductheaderrside.Text = 215
        txtcompanysize.Text = 10
        txtproductsize.Text = 10
        txtmrpsize.Text = 10

        txtsaleratesize.Text = 10
        txtmrpname.Text = "MRP : "
        txtsaleratename.Text = "PRINCE : "
        ' The company name is taken from Labelcompany on the accountwork form through My.Forms,
        ' which creates that form's default instance if none exists yet.
        txtcompanyprintname.Text = My.Forms.accountwork.Labelcompany.Text
    End Sub
End Class
