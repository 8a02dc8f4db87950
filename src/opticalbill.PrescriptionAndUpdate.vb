' Handles the prescription and billing side of the optical bill form. Enter-key handlers move
' focus through the axis, frame and lens boxes, and totalcal recomputes total, advance and balance
' whenever the frame or lens text changes. Button2_Click checks the required fields and asks for
' confirmation. It then updates the optical sale row, writes a userwork log row, and calls
' salebillupdateset to rewrite the sale header and its detail lines from DataGridView1. Every
' database command is built on connection.cmd over cnt with positional ? parameters, so each run
' of AddWithValue calls must follow its placeholder order.
Partial Public Class opticalbill
    Inherits System.Windows.Forms.Form

    Private Sub txtcyladd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Pressing Enter in the right-eye axis box jumps to the left sphere box. The KeyDown handlers
    ''' below chain the same way: left axis to add sphere, add axis to frame, frame to lens, and
    ''' lens to cash advance.
    ''' </summary>
    Private Sub txtaxisright_KeyDown(sender As Object, e As KeyEventArgs) Handles txtaxisright.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtsphleft.Select()
        End If
    End Sub

    Private Sub txtaxisright_TextChanged(sender As Object, e As EventArgs) Handles txtaxisright.TextChanged

    End Sub

    Private Sub txtaxisleft_KeyDown(sender As Object, e As KeyEventArgs) Handles txtaxisleft.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtsphadd.Select()
        End If
    End Sub

    Private Sub txtaxisleft_TextChanged(sender As Object, e As EventArgs) Handles txtaxisleft.TextChanged

    End Sub

    Private Sub txtaxisadd_KeyDown(sender As Object, e As KeyEventArgs) Handles txtaxisadd.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtframe.Select()
        End If
    End Sub

    Private Sub txtaxisadd_TextChanged(sender As Object, e As EventArgs) Handles txtaxisadd.TextChanged

    End Sub

    Private Sub txtframe_KeyDown(sender As Object, e As KeyEventArgs) Handles txtframe.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtlens.Select()
        End If
    End Sub

    Private Sub txtframe_TextChanged(sender As Object, e As EventArgs) Handles txtframe.TextChanged
        totalcal()
    End Sub
    ''' <summary>
    ''' Val reads the leading number of each box, and empty or non-numeric text counts as 0. For
    ''' example, frame 1200.50 and lens 800 give a total of 2000.5, cash 500 plus online 300 give an
    ''' advance of 800, and the balance is 1200.5.
    ''' </summary>
    Public Sub totalcal()
        txttotalamt.Text = Math.Round((Val(txtframe.Text) + Val(txtlens.Text)), 2)
        txtadv.Text = Val(txtcashadv.Text) + Val(txtonlineadv.Text)

        ' Reads txttotalamt back after it has just been set, so the balance uses the rounded total
        ' rather than the raw sum.
        txtbalance.Text = Val(txttotalamt.Text) - Val(txtadv.Text)
    End Sub

    Private Sub txtlens_KeyDown(sender As Object, e As KeyEventArgs) Handles txtlens.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtcashadv.Select()
        End If
    End Sub

    Private Sub txtlens_TextChanged(sender As Object, e As EventArgs) Handles txtlens.TextChanged
        totalcal()
    End Sub

    Private Sub txtadv_KeyDown(sender As Object, e As KeyEventArgs) Handles txtadv.KeyDown

    End Sub

    Private Sub txtadv_TextChanged(sender As Object, e As EventArgs) Handles txtadv.TextChanged

    End Sub

    Private Sub GroupBox2_Enter(sender As Object, e As EventArgs) Handles GroupBox2.Enter

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Only an exact single space or an empty string counts as blank. The checks run in order
        ' and stop at the first failure, leaving focus on that box.
        If txtpatientname.Text = " " Or txtpatientname.Text = "" Then
            MsgBox("<-- Please Enter Patient Name -->")
            txtpatientname.Select()

            Exit Sub
        End If

        If txtcyladd.Text = " " Or txtcyladd.Text = "" Then
            MsgBox("<-- Please Enter CYL Name -->")
            txtcyladd.Select()

            Exit Sub
        End If


        If txtsphleft.Text = " " Or txtsphleft.Text = "" Then
            MsgBox("<-- Please Enter SPH LEFT -->")
            txtsphleft.Select()

            Exit Sub
        End If

        If txtsphright.Text = " " Or txtsphright.Text = "" Then
            MsgBox("<-- Please Enter SPH RIGHT -->")
            txtsphright.Select()

            Exit Sub
        End If

        If txtsphadd.Text = " " Or txtsphadd.Text = "" Then
            MsgBox("<-- Please Enter SPH ADD -->")
            txtsphadd.Select()

            Exit Sub
        End If

        If MsgBox("DO YOU WANT TO UPDATE", MsgBoxStyle.Information Or MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

            Try

                ' The row is matched on entryno by txtrecnobillno, and the same value is written
                ' back as entryno. regbillno is fixed to 1 by concatenation instead of a
                ' parameter. OleDb binds ? by position, so the 26 AddWithValue calls below must
                ' stay in placeholder order, with the key last.
                connection.cmd = New OleDb.OleDbCommand("update saleentryoptical set entryno=?,tokenno=?,invdate=?,regno=?,regbillno=" & 1 & ",patientname=?,patientaddress=?,patientmobno=?,orderdate=?,deliverydate=?,sphrighteye=?,sphlefteye=?,sphadd=?,cylrighteye=?,cyllefteye=?,cyladd=?,axisrighteye=?,axislefteye=?,axisadd=?,framerate=?,lensrate=?,totalamt=?,advamt=?,cashrec=?,onlinerec=?,onlinerectype=? where entryno=?", cnt)
                cmd.Parameters.AddWithValue("?", txtrecnobillno.Text)
                cmd.Parameters.AddWithValue("?", txttokentno.Text)
                cmd.Parameters.AddWithValue("?", DateTimePicker3entry.Text)
                cmd.Parameters.AddWithValue("?", txtregno.Text)
                cmd.Parameters.AddWithValue("?", txtpatientname.Text)
                cmd.Parameters.AddWithValue("?", txtaddress.Text)
                cmd.Parameters.AddWithValue("?", txtmobileno.Text)
                cmd.Parameters.AddWithValue("?", DateTimePicker1order.Text)
                cmd.Parameters.AddWithValue("?", DateTimePicker2delivery.Text)
                cmd.Parameters.AddWithValue("?", txtsphright.Text)
                cmd.Parameters.AddWithValue("?", txtsphleft.Text)
                cmd.Parameters.AddWithValue("?", txtsphadd.Text)
                cmd.Parameters.AddWithValue("?", txtcylright.Text)
                cmd.Parameters.AddWithValue("?", txtcylleft.Text)
                cmd.Parameters.AddWithValue("?", txtcyladd.Text)
                cmd.Parameters.AddWithValue("?", txtaxisright.Text)
                cmd.Parameters.AddWithValue("?", txtaxisleft.Text)
                cmd.Parameters.AddWithValue("?", txtaxisadd.Text)
                cmd.Parameters.AddWithValue("?", txtframe.Text)
                cmd.Parameters.AddWithValue("?", txtlens.Text)
                cmd.Parameters.AddWithValue("?", txttotalamt.Text)
                cmd.Parameters.AddWithValue("?", txtadv.Text)
                cmd.Parameters.AddWithValue("?", txtcashadv.Text)
                cmd.Parameters.AddWithValue("?", txtonlineadv.Text)
                cmd.Parameters.AddWithValue("?", cmbonlinetype.Text)
                cmd.Parameters.AddWithValue("?", txtrecnobillno.Text)
                cmd.ExecuteNonQuery()

                ' The first two values and the quoted 0 are literals. The seven parameters come
                ' from this form and from the accountwork form's user name and time boxes. The
                ' entry number here is taken from txtentryno, not txtrecnobillno.
                connection.cmd = New OleDb.OleDbCommand("insert into userwork values('" & "" & "OPTICAL SALE" & "','" & "UPDATE" & "',?,?,?,?,'" & 0 & "',?,?,? )", cnt)
                cmd.Parameters.AddWithValue("?", txtregno.Text)
                cmd.Parameters.AddWithValue("?", DateTimePicker3entry.Text)
                cmd.Parameters.AddWithValue("?", txtentryno.Text)
                cmd.Parameters.AddWithValue("?", txtpatientname.Text)
                cmd.Parameters.AddWithValue("?", accountwork.txtusername.Text)
                cmd.Parameters.AddWithValue("?", accountwork.lbltime.Text)
                cmd.Parameters.AddWithValue("?", DateTimePicker3.Text)
                cmd.ExecuteNonQuery()
                ' Runs only after both commands above succeed, and its exceptions fall into the
                ' same Catch.
                salebillupdateset()

            Catch ex As Exception
                ' A failure in any of the three steps lands here. Commands that already executed
                ' stay applied, and Exit Sub skips the print prompt.
                MsgBox(ex.Message)
                MsgBox("<-- Please Check sale Optical Entery -->")
                Exit Sub
            End Try

        Else
            Exit Sub
        End If


        ' Reached only after a confirmed update that raised no exception.
        If MsgBox("SAVE SUCCESS [ DO YOU WANT TO PRINT ]... ", MsgBoxStyle.Information Or MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            winprint()

        End If

    End Sub

    ''' <summary>
    ''' Turns Nothing or DBNull cell values into an empty string so AddWithValue always gets a
    ''' value. Any other value passes through unchanged.
    ''' </summary>
    Private Function sqlval(ByVal value As Object) As Object
        If value Is Nothing OrElse IsDBNull(value) Then
            Return ""
        End If
        Return value
    End Function

    ''' <summary>
    ''' Net rate per unit is the column 12 value divided by the column 4 quantity, so 500 over 2
    ''' gives 250. A zero or non-numeric quantity returns 0 instead of dividing by zero.
    ''' </summary>
    Private Function netrateval(ByVal row As DataGridViewRow) As Double
        Dim qty As Double = Val(row.Cells(4).Value)
        If qty = 0 Then Return 0
        Return Val(row.Cells(12).Value) / qty
    End Function

    ''' <summary>
    ''' Rewrites the sale header keyed by txtentryno, then walks the grid rows and either updates or
    ''' inserts each detail line. address1 and address2 both receive txtaddress, and entryno is set
    ''' to the value it is matched on.
    ''' </summary>
    Sub salebillupdateset()
        connection.cmd = New System.Data.OleDb.OleDbCommand("update saleentrywho set entryno=?,invno=?,invseries=?,invdate=?,invtime=?,accountname=?,address1=?,address2=?,mobileno=?,drname=?,totalamt=?,totaldis=?,totaltax=?,adjamt=?,roundedamt=?,netamt=? where entryno=?", cnt)
        cmd.Parameters.AddWithValue("?", txtentryno.Text)
        cmd.Parameters.AddWithValue("?", txtinvno.Text)
        cmd.Parameters.AddWithValue("?", txtseries.Text)
        cmd.Parameters.AddWithValue("?", DateTimePicker3entry.Text)
        cmd.Parameters.AddWithValue("?", txttime.Text)
        cmd.Parameters.AddWithValue("?", txtpatientname.Text)
        cmd.Parameters.AddWithValue("?", txtaddress.Text)
        cmd.Parameters.AddWithValue("?", txtaddress.Text)
        cmd.Parameters.AddWithValue("?", txtmobileno.Text)
        cmd.Parameters.AddWithValue("?", cmbrefby.Text)
        cmd.Parameters.AddWithValue("?", txtamountfooter.Text)
        cmd.Parameters.AddWithValue("?", txtdisfooter.Text)
        cmd.Parameters.AddWithValue("?", txttaxamtfooter.Text)
        cmd.Parameters.AddWithValue("?", txtaddless.Text)
        cmd.Parameters.AddWithValue("?", txtroundedoff.Text)
        cmd.Parameters.AddWithValue("?", txtnetamtfooter.Text)
        cmd.Parameters.AddWithValue("?", txtentryno.Text)
        cmd.ExecuteNonQuery()
        Dim i As Integer
        ' Detail lines are matched by entry number plus the product name in column 0. Two grid
        ' rows with the same product therefore update the same stored line, and a renamed product
        ' is inserted as a new line while the old one stays.
        For i = 0 To DataGridView1.Rows.Count - 1

            connection.cmd = New System.Data.OleDb.OleDbCommand("select * from salewhosaledetail where entryno=? and productname=?", cnt)
            cmd.Parameters.AddWithValue("?", txtentryno.Text)
            cmd.Parameters.AddWithValue("?", sqlval(DataGridView1.Rows(i).Cells(0).Value))
            ' The reader only answers whether a matching line exists. Each branch closes it before
            ' the next command is created on the same connection.
            reader = connection.cmd.ExecuteReader()

            If reader.HasRows Then
                reader.Close()

                ' Cells 8, 9 and 10 go to amount, totaldis and onamt, and cell 7 goes to gstper,
                ' so parameter order is not cell order. netrate is computed by netrateval rather
                ' than read from the grid.
                connection.cmd = New System.Data.OleDb.OleDbCommand("update salewhosaledetail set productname=?,batchno=?,mrprate=?,purrate=?,saleqty=?,disper1=?,disamt1=?,amount=?,totaldis=?,onamt=?,gstper=?,gstamt=?,netrate=?,netamt=?,invdate=?,accountname=?,seriesname=? where entryno=? and productname=?", cnt)
                cmd.Parameters.AddWithValue("?", sqlval(DataGridView1.Rows(i).Cells(0).Value))
                cmd.Parameters.AddWithValue("?", sqlval(DataGridView1.Rows(i).Cells(1).Value))
                cmd.Parameters.AddWithValue("?", sqlval(DataGridView1.Rows(i).Cells(2).Value))
                cmd.Parameters.AddWithValue("?", sqlval(DataGridView1.Rows(i).Cells(3).Value))
                cmd.Parameters.AddWithValue("?", sqlval(DataGridView1.Rows(i).Cells(4).Value))
                cmd.Parameters.AddWithValue("?", sqlval(DataGridView1.Rows(i).Cells(5).Value))
                cmd.Parameters.AddWithValue("?", sqlval(DataGridView1.Rows(i).Cells(6).Value))
                cmd.Parameters.AddWithValue("?", sqlval(DataGridView1.Rows(i).Cells(8).Value))
                cmd.Parameters.AddWithValue("?", sqlval(DataGridView1.Rows(i).Cells(9).Value))
                cmd.Parameters.AddWithValue("?", sqlval(DataGridView1.Rows(i).Cells(10).Value))
                cmd.Parameters.AddWithValue("?", sqlval(DataGridView1.Rows(i).Cells(7).Value))
                cmd.Parameters.AddWithValue("?", sqlval(DataGridView1.Rows(i).Cells(11).Value))
                cmd.Parameters.AddWithValue("?", netrateval(DataGridView1.Rows(i)))
                cmd.Parameters.AddWithValue("?", sqlval(DataGridView1.Rows(i).Cells(12).Value))
                cmd.Parameters.AddWithValue("?", DateTimePicker3entry.Text)
                cmd.Parameters.AddWithValue("?", txtpatientname.Text)
                cmd.Parameters.AddWithValue("?", txtseries.Text)
                cmd.Parameters.AddWithValue("?", txtentryno.Text)
                cmd.Parameters.AddWithValue("?", sqlval(DataGridView1.Rows(i).Cells(0).Value))
                cmd.ExecuteNonQuery()
            Else
                reader.Close()
                ' The first column gets the grid position i + 1 as a line number, so the third row
                ' gets 3. The 0, '0', 1 and 'G' literals fill columns the grid does not supply.
                ' Because no column list is given, the 21 parameters must follow the table's
                ' column order, and the column 4 quantity is bound a second time near the end.
                connection.cmd = New System.Data.OleDb.OleDbCommand("insert into salewhosaledetail values(" & i + 1 & ",?,?,?,?,?," & 0 & ",?,?,?,?,?,?,?,?,?,?," & 0 & "," & 0 & "," & 0 & "," & 0 & ",?,?,?,?," & 1 & ",?," & 0 & "," & 0 & ",'" & 0 & "'," & 0 & ",'" & 0 & "',?," & 0 & ",'G')", cnt)
                cmd.Parameters.AddWithValue("?", sqlval(DataGridView1.Rows(i).Cells(0).Value))
                cmd.Parameters.AddWithValue("?", sqlval(DataGridView1.Rows(i).Cells(1).Value))
                cmd.Parameters.AddWithValue("?", sqlval(DataGridView1.Rows(i).Cells(2).Value))
                cmd.Parameters.AddWithValue("?", sqlval(DataGridView1.Rows(i).Cells(3).Value))
                cmd.Parameters.AddWithValue("?", sqlval(DataGridView1.Rows(i).Cells(4).Value))
                cmd.Parameters.AddWithValue("?", sqlval(DataGridView1.Rows(i).Cells(5).Value))
                cmd.Parameters.AddWithValue("?", sqlval(DataGridView1.Rows(i).Cells(6).Value))
                cmd.Parameters.AddWithValue("?", sqlval(DataGridView1.Rows(i).Cells(8).Value))
                cmd.Parameters.AddWithValue("?", sqlval(DataGridView1.Rows(i).Cells(9).Value))
                cmd.Parameters.AddWithValue("?", sqlval(DataGridView1.Rows(i).Cells(10).Value))
                cmd.Parameters.AddWithValue("?", sqlval(DataGridView1.Rows(i).Cells(7).Value))
                cmd.Parameters.AddWithValue("?", sqlval(DataGridView1.Rows(i).Cells(11).Value))
                cmd.Parameters.AddWithValue("?", DateTimePicker3entry.Text)
                cmd.Parameters.AddWithValue("?", netrateval(DataGridView1.Rows(i)))
                cmd.Parameters.AddWithValue("?", sqlval(DataGridView1.Rows(i).Cells(12).Value))
                cmd.Parameters.AddWithValue("?", txtentryno.Text)
                cmd.Parameters.AddWithValue("?", DateTimePicker3entry.Text)
                cmd.Parameters.AddWithValue("?", txtpatientname.Text)
                cmd.Parameters.AddWithValue("?", txtseries.Text)
                cmd.Parameters.AddWithValue("?", sqlval(DataGridView1.Rows(i).Cells(4).Value))
                cmd.Parameters.AddWithValue("?", txtrecnobillno.Text)
                cmd.ExecuteNonQuery()
            End If
            ' Both branches have already closed the reader by this point.
            reader.Close()

        Next

    End Sub
End Class
