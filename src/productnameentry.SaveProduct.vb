' Validates a product entry form, rejects duplicate product names and barcodes, then, after a
' Yes/No confirmation, inserts the product and, when CheckBox3 is checked, one stockentry row per
' row of DataGridView1opening, all in one OleDb transaction. The shared connection cnt, command
' cmd and reader are reused step by step, so each reader is closed before the next command runs.
' After the commit it calls stockupdate, works out the next serial and barcode numbers, and resets
' the fields for the next entry.
Imports System.Data
Imports System.Drawing.Printing
Imports System.Drawing.Font
Imports System.Data.Odbc
Imports System.Data.OleDb
Partial Public Class productnameentry
    Inherits System.Windows.Forms.Form

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' When CheckBox3 is checked, at least one opening-stock row is required, and focus goes to
        ' the batch box so the user can add one.
        If CheckBox3.Checked = True Then
            If DataGridView1opening.Rows.Count = 0 Then
                MsgBox("<-- Please Add " & Label39.Text & " -- >")
                txtbatch.Select()
                Exit Sub
            End If
        End If

        ' A single space counts as blank here as well as an empty string; each failed check shows
        ' the alert form and stops the save at the first problem.
        If cmbsaletax.Text = "" Or cmbsaletax.Text = " " Then
            Me.AddOwnedForm(massagealert)
            massagealert.Show()
            massagealert.lblalertname.Text = "Please Select Sale Tax"
            cmbsaletax.Select()
            Exit Sub
        End If
        If cmbpurtax.Text = "" Or cmbpurtax.Text = " " Then
            Me.AddOwnedForm(massagealert)
            massagealert.Show()
            massagealert.lblalertname.Text = "Please Select Purchase Tax"
            cmbpurtax.Select()
            Exit Sub
        End If


        ' An empty or zero loose-per-pack value becomes 1, because the stock amount later divides
        ' the purchase rate by this value.
        If txtpack2loose.Text = "" OrElse txtpack2loose.Text = 0 Then
            txtpack2loose.Text = 1
        End If
        If cmbunit.Text = "" Then
            Me.AddOwnedForm(massagealert)
            massagealert.Show()
            massagealert.lblalertname.Text = "Please Select Unit Name"
            cmbunit.Select()
            Exit Sub
        End If
        If cmbproductname.Text = "" Then
            Me.AddOwnedForm(massagealert)
            massagealert.Show()
            massagealert.lblalertname.Text = "Please Enter Product Name"
            cmbproductname.Select()
            Exit Sub
        End If
        If txtcompanyname.Text = "" Then
            Me.AddOwnedForm(massagealert)
            massagealert.Show()
            massagealert.lblalertname.Text = "Please Select Company Name"
            txtcompanyname.Select()
            Exit Sub
        End If
        ' The shared reader may still be open from earlier work, so it is closed before the
        ' duplicate lookups reuse it.
        reader.Close()
        Try
            cmd = New OleDbCommand("select productname from productname where productname=?", cnt)
            cmd.Parameters.AddWithValue("@productname", cmbproductname.Text)
            reader = cmd.ExecuteReader
            While (reader.Read())
                ' StrComp with CompareMethod.Text makes the name match case-insensitive. An
                ' exception here is only shown and does not stop the save.
                If StrComp(Convert.ToString(reader(0)), cmbproductname.Text, CompareMethod.Text) = 0 Then
                    Me.AddOwnedForm(massagealert)
                    massagealert.Show()
                    massagealert.lblalertname.Text = "Dublicate Product Name."
                    reader.Close()
                    Exit Sub
                End If
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            cmd = New OleDbCommand("select barcodeno from productname where barcodeno=?", cnt)
            cmd.Parameters.AddWithValue("@barcodeno", txtbarcodeno.Text)
            reader = cmd.ExecuteReader
            While (reader.Read())
                ' Same check for the barcode number, with the same exception handling: an error is
                ' reported but the save goes on.
                If reader(0) = txtbarcodeno.Text Then
                    Me.AddOwnedForm(massagealert)
                    massagealert.Show()
                    massagealert.lblalertname.Text = "Dublicate Barcode No."
                    reader.Close()
                    Exit Sub
                End If
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        txtproductnamedit.Text = cmbproductname.Text

        ' With chkpack1 checked, both box quantity and loose-per-pack are forced to 1, overriding
        ' whatever was typed.
        If chkpack1.Checked = True Then

            txtboxqty.Text = 1
            txtpack2loose.Text = 1
        End If
        ' Nothing is written unless the user answers Yes; answering No leaves the form as it was.
        If MsgBox("S U C C E S S - E N T R Y", vbYesNo + vbInformation) = MsgBoxResult.Yes Then
            Dim trans As OleDbTransaction = Nothing
            Try
                reader.Close()
                If DataGridView1opening.Rows.Count > 0 Then
                    ' The sale rate saved with the product is taken from column 4 of the grid's
                    ' current row, replacing the typed value.
                    txtsalerate.Text = DataGridView1opening.CurrentRow.Cells(4).Value
                End If
                ' OleDb placeholders are positional, so the 23 AddWithValue calls below must stay
                ' in column order: 19 values, then three literal columns, then sale rate, cess
                ' percent, cess amount and rack number.
                cmd = New OleDbCommand("insert into productname values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,'0',0,0,? ,?,?,? )", cnt)
                ' The transaction starts on cnt and is attached to this command; the stock inserts
                ' below reuse the same trans, so product and stock rows commit or roll back
                ' together.
                trans = cnt.BeginTransaction()
                cmd.Transaction = trans
                cmd.Parameters.AddWithValue("@serialno", txtserialno.Text)
                cmd.Parameters.AddWithValue("@groupname", cmbgroup.Text)
                cmd.Parameters.AddWithValue("@productname", cmbproductname.Text)
                cmd.Parameters.AddWithValue("@companyname", txtcompanyname.Text)
                cmd.Parameters.AddWithValue("@mfg", txtmfg.Text)
                cmd.Parameters.AddWithValue("@unit", cmbunit.Text)
                cmd.Parameters.AddWithValue("@pack1", txtpack1.Text)
                cmd.Parameters.AddWithValue("@pack2loose", txtpack2loose.Text)
                cmd.Parameters.AddWithValue("@hsncode", txthsncode.Text)
                cmd.Parameters.AddWithValue("@purtax", cmbpurtax.Text)
                cmd.Parameters.AddWithValue("@saletax", cmbsaletax.Text)
                cmd.Parameters.AddWithValue("@medicine", cmbmedicinework2.Text)
                cmd.Parameters.AddWithValue("@days", cmbdays.Text)
                cmd.Parameters.AddWithValue("@time", cmbtime.Text)
                cmd.Parameters.AddWithValue("@dose", cnbdose.Text)
                cmd.Parameters.AddWithValue("@barcodeno", txtbarcodeno.Text)
                cmd.Parameters.AddWithValue("@boxqty", txtboxqty.Text)
                cmd.Parameters.AddWithValue("@composition", txtcomposition.Text)
                cmd.Parameters.AddWithValue("@minqty", txtminqty.Text)
                cmd.Parameters.AddWithValue("@salerate", txtsalerate.Text)
                cmd.Parameters.AddWithValue("@cessper", txtcessper.Text)
                cmd.Parameters.AddWithValue("@cessamt", txtcessamt.Text)
                cmd.Parameters.AddWithValue("@rackno", txtrackno.Text)
                cmd.ExecuteNonQuery()

            Catch ex As Exception
                If trans IsNot Nothing Then trans.Rollback()
                MsgBox("< Please Check Product Entry >")
                Exit Sub
            End Try
            If CheckBox3.Checked = True Then
                Dim i As Integer
                Try
                    For i = 0 To DataGridView1opening.Rows.Count - 1
                        ' Fourteen placeholders, filled in order: grid cell 0 is the batch, cell 7
                        ' the expiry, and cells 1 to 6 go in as they are, with cell 6 bound a
                        ' second time at the end.
                        cmd = New OleDbCommand("insert into stockentry values(?,?,?,?,?,?,?,?,?,?,'0',0,'0',?,?,?,0,0,?)", cnt)
                        cmd.Transaction = trans
                        cmd.Parameters.AddWithValue("@productname", cmbproductname.Text)
                        cmd.Parameters.AddWithValue("@serialno", txtserialno.Text)
                        cmd.Parameters.AddWithValue("@batch", Convert.ToString(DataGridView1opening.Rows(i).Cells(0).Value))
                        cmd.Parameters.AddWithValue("@expiry", Convert.ToString(DataGridView1opening.Rows(i).Cells(7).Value))
                        cmd.Parameters.AddWithValue("@col1", DataGridView1opening.Rows(i).Cells(1).Value)
                        cmd.Parameters.AddWithValue("@col2", DataGridView1opening.Rows(i).Cells(2).Value)
                        cmd.Parameters.AddWithValue("@col3", DataGridView1opening.Rows(i).Cells(3).Value)
                        cmd.Parameters.AddWithValue("@col4", DataGridView1opening.Rows(i).Cells(4).Value)
                        cmd.Parameters.AddWithValue("@col5", DataGridView1opening.Rows(i).Cells(5).Value)
                        cmd.Parameters.AddWithValue("@col6", DataGridView1opening.Rows(i).Cells(6).Value)
                        ' Loose quantity is the row's quantity in cell 1 times loose-per-pack,
                        ' e.g. 3 × 10 = 30; Val turns non-numeric text into 0.
                        cmd.Parameters.AddWithValue("@looseqty", Val(DataGridView1opening.Rows(i).Cells(1).Value) * Val(txtpack2loose.Text))
                        ' The amount uses the row's batch quantity, e.g. 3 × 10 loose at
                        ' 120 / 10 = 12 each gives 360.
                        cmd.Parameters.AddWithValue("@amount", Val(Val(DataGridView1opening.Rows(i).Cells(1).Value) * Val(txtpack2loose.Text)) * Val(Val(txtpur.Text) / Val(txtpack2loose.Text)))
                        cmd.Parameters.AddWithValue("@batchbarcode", txtbatchbarcode.Text)
                        cmd.Parameters.AddWithValue("@col6again", DataGridView1opening.Rows(i).Cells(6).Value)
                        cmd.ExecuteNonQuery()

                    Next
                Catch ex As Exception
                    ' If a row fails, the product and any rows already inserted are rolled back,
                    ' and the stock update and the form reset are skipped.
                    trans.Rollback()
                    MsgBox("< Please Check Stock entry Details >")
                    Exit Sub
                End Try
            End If
            ' Reached only when every insert succeeded; with CheckBox3 unchecked, only the product
            ' row is committed.
            trans.Commit()
            ' The saved name and serial number are listed in DataGridView1showitem.
            DataGridView1showitem.Rows.Add(cmbproductname.Text, txtserialno.Text)
            If DataGridView1opening.Rows.Count > 0 Then
                ' stockupdate runs only after the commit and only when opening-stock rows were
                ' entered.
                Call stockupdate()
            End If

            Try

                ' The next serial number is the highest stored serial plus one; a null result,
                ' meaning the table is empty, starts numbering at 1.
                cmd = New OleDbCommand("select max(serialno)+1 from productname", cnt)
                reader = cmd.ExecuteReader
                While (reader.Read())
                    If IsDBNull(reader(0)) Then
                        txtserialno.Text = 1
                        txtserialno.Text = 1
                        txtbatchbarcode.Text = 1
                        txtbarcodeno.Text = 1
                    Else
                        txtserialno.Text = reader(0)
                        txtserialno.Text = reader(0)
                        ' Both barcodes are the next serial, then "000", then the serial again,
                        ' e.g. a next serial of 42 gives 4200042.
                        txtbatchbarcode.Text = reader(0) & "000" & reader(0)
                        txtbarcodeno.Text = reader(0) & "000" & reader(0)
                    End If
                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            cmbmedicine.Text = "Item Description :"
            ' Whatever was typed for days, time and dose is added to those combo lists so it can
            ' be picked in later entries.
            cmbdays.Items.Add(cmbdays.Text)
            cmbtime.Items.Add(cmbtime.Text)
            cnbdose.Items.Add(cnbdose.Text)
            ' The product just saved is passed into the dischargesummary form's item box before
            ' this form's name field is cleared.
            dischargesummary.cmbmedicine.Text = cmbproductname.Text
            cmbproductname.Text = ""
            txtcompanyname.Text = ""
            txtmfg.Text = " "
            cmbunit.Text = "PCS"
            txtpack1.Text = 1
            txtboxqty.Text = 1
            ' Loose-per-pack resets to 2, not 1, while pack and box quantity reset to 1.
            txtpack2loose.Text = 2
            txthsncode.Text = 0
            cmbmedicine.Text = 0
            cmbdays.Text = 0
            cmbtime.Text = 0
            cnbdose.Text = 0
            txtminqty.Text = 0
            txtcomposition.Text = 0
            txtcessamt.Text = 0
            txtcessper.Text = 0
            txtsalerate.Text = 0
            txtrackno.Text = 0
            ' Clearing the opening grid means the CheckBox3 check will require new rows for the
            ' next product.
            DataGridView1opening.Rows.Clear()
            stockreportshort.Enabled = True
            ' stockreportshort is enabled and focus returns to the group box, which starts the
            ' next entry.
            cmbgroup.Select()
        End If
    End Sub

End Class
