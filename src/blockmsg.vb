''' <summary>
''' A settings form that shows one checkbox for each message type kept in the blocksms table and
''' writes those choices back. On load, each type's row is read and its first column sets the
''' checkbox: 0 means checked and any other value means unchecked. Saving empties the table and
''' inserts one row per checkbox, 0 for checked and 1 for unchecked, so load and save must keep the
''' same type strings. All database work goes through the shared cmd, reader and cnt.
''' </summary>
Public Class blockmsg
    Private Sub Panel1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    End Sub

    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Only minimizes the form, so it can be restored later with its checkbox state unchanged.
        Me.WindowState = FormWindowState.Minimized

    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub


    ''' <summary>
    ''' Escape closes the form without saving, the same as Button1.
    ''' </summary>
    Private Sub admission_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
        ' KeyPreview is only set here, inside the handler, so it applies from the first key event
        ' the form receives onward, not from load.
        Me.KeyPreview = True
    End Sub


    ''' <summary>
    ''' Runs one query per type and sets its checkbox. If a type has no row, the loop body never
    ''' runs and the checkbox keeps its designer default.
    ''' </summary>
    Private Sub admission_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' For example, a row (0,'reg') checks CheckBox2reg and a row (1,'reg') unchecks it.
            cmd = New OleDb.OleDbCommand("select * from blocksms where type='reg'", cnt)
            ' The shared reader has to be closed before the next ExecuteReader on the same
            ' connection, which is why each block closes it before building the next command.
            reader = cmd.ExecuteReader

            ' If a type has more than one row, each row sets the checkbox again, so the last row
            ' read decides its state.
            While reader.Read
                ' reader(0) is the first column, which Btnsave_Click fills with 0 or 1.
                If reader(0) = 0 Then
                    CheckBox2reg.Checked = True
                Else
                    CheckBox2reg.Checked = False
                End If
            End While
            reader.Close()

            cmd = New OleDb.OleDbCommand("select * from blocksms where type='jou'", cnt)
            reader = cmd.ExecuteReader

            While reader.Read
                If reader(0) = 0 Then
                    CheckBox1jou.Checked = True
                Else
                    CheckBox1jou.Checked = False
                End If
            End While
            reader.Close()

            cmd = New OleDb.OleDbCommand("select * from blocksms where type='rec'", cnt)
            reader = cmd.ExecuteReader

            While reader.Read
                If reader(0) = 0 Then
                    CheckBox3rec.Checked = True
                Else
                    CheckBox3rec.Checked = False
                End If
            End While
            reader.Close()

            cmd = New OleDb.OleDbCommand("select * from blocksms where type='vou'", cnt)
            reader = cmd.ExecuteReader

            While reader.Read
                If reader(0) = 0 Then
                    CheckBox4vou.Checked = True
                Else
                    CheckBox4vou.Checked = False
                End If
            End While
            reader.Close()

            cmd = New OleDb.OleDbCommand("select * from blocksms where type='group'", cnt)
            reader = cmd.ExecuteReader

            While reader.Read
                If reader(0) = 0 Then
                    CheckBox1group.Checked = True
                Else
                    CheckBox1group.Checked = False
                End If
            End While
            reader.Close()

            cmd = New OleDb.OleDbCommand("select * from blocksms where type='offersms'", cnt)
            reader = cmd.ExecuteReader

            While reader.Read
                If reader(0) = 0 Then
                    CheckBox1offersms.Checked = True
                Else
                    CheckBox1offersms.Checked = False
                End If
            End While
            reader.Close()

            cmd = New OleDb.OleDbCommand("select * from blocksms where type='pos'", cnt)
            reader = cmd.ExecuteReader

            While reader.Read
                If reader(0) = 0 Then
                    CheckBox1pos.Checked = True
                Else
                    CheckBox1pos.Checked = False
                End If
            End While
            reader.Close()

            cmd = New OleDb.OleDbCommand("select * from blocksms where type='regno'", cnt)
            reader = cmd.ExecuteReader

            While reader.Read
                If reader(0) = 0 Then
                    chkblocksmsregno.Checked = True
                Else
                    chkblocksmsregno.Checked = False
                End If
            End While
            reader.Close()

            ' The whatsapp type uses the same 0 or 1 convention as the other types.
            cmd = New OleDb.OleDbCommand("select * from blocksms where type='whatsapp'", cnt)
            reader = cmd.ExecuteReader

            While reader.Read
                If reader(0) = 0 Then
                    chkblokwhats.Checked = True
                Else
                    chkblokwhats.Checked = False
                End If
            End While
            reader.Close()

        Catch ex As Exception
            ' An exception ends the sequence early, so checkboxes after the failing query keep
            ' their defaults while the form stays open.
            MsgBox(ex.Message)
        End Try
    End Sub

   
    Private Sub Label1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    End Sub

    ''' <summary>
    ''' Rewrites the whole table from the checkboxes and then closes the form.
    ''' </summary>
    Private Sub Btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btnsave.Click
        Try
            ' Every row is removed first, so the inserts below do not add duplicates to rows from
            ' earlier saves. The deletes and inserts are not in a transaction, so if an insert
            ' fails, the types after it have no row until the next successful save.
            cmd = New OleDb.OleDbCommand("delete from blocksms", cnt)
            cmd.ExecuteNonQuery()

            ' A checked box writes 0 and an unchecked box writes 1, the reverse of how Load turns
            ' 0 into checked. For example, unchecking CheckBox2reg stores (1,'reg').
            If CheckBox2reg.Checked = True Then
                ' The insert gives no column list, so the values go into the table's columns in
                ' order: the flag first, then the type.
                cmd = New OleDb.OleDbCommand("insert into blocksms values(0,'reg')", cnt)
                cmd.ExecuteNonQuery()
            Else
                cmd = New OleDb.OleDbCommand("insert into blocksms values(1,'reg')", cnt)
                cmd.ExecuteNonQuery()

            End If

            If CheckBox1jou.Checked = True Then
                cmd = New OleDb.OleDbCommand("insert into blocksms values(0,'jou')", cnt)
                cmd.ExecuteNonQuery()
            Else
                cmd = New OleDb.OleDbCommand("insert into blocksms values(1,'jou')", cnt)
                cmd.ExecuteNonQuery()

            End If

            If CheckBox3rec.Checked = True Then
                cmd = New OleDb.OleDbCommand("insert into blocksms values(0,'rec')", cnt)
                cmd.ExecuteNonQuery()
            Else
                cmd = New OleDb.OleDbCommand("insert into blocksms values(1,'rec')", cnt)
                cmd.ExecuteNonQuery()

            End If

            If CheckBox4vou.Checked = True Then
                cmd = New OleDb.OleDbCommand("insert into blocksms values(0,'vou')", cnt)
                cmd.ExecuteNonQuery()
            Else
                cmd = New OleDb.OleDbCommand("insert into blocksms values(1,'vou')", cnt)
                cmd.ExecuteNonQuery()

            End If
            If CheckBox1group.Checked = True Then
                cmd = New OleDb.OleDbCommand("insert into blocksms values(0,'group')", cnt)
                cmd.ExecuteNonQuery()
            Else
                cmd = New OleDb.OleDbCommand("insert into blocksms values(1,'group')", cnt)
                cmd.ExecuteNonQuery()

            End If

            If CheckBox1offersms.Checked = True Then
                cmd = New OleDb.OleDbCommand("insert into blocksms values(0,'offersms')", cnt)
                cmd.ExecuteNonQuery()
            Else
                cmd = New OleDb.OleDbCommand("insert into blocksms values(1,'offersms')", cnt)
                cmd.ExecuteNonQuery()

            End If

            If CheckBox1offersms.Checked = True Then
                cmd = New OleDb.OleDbCommand("insert into blocksms values(0,'offersms')", cnt)
                cmd.ExecuteNonQuery()
            Else
                cmd = New OleDb.OleDbCommand("insert into blocksms values(1,'offersms')", cnt)
                cmd.ExecuteNonQuery()

            End If

            If CheckBox1pos.Checked = True Then
                cmd = New OleDb.OleDbCommand("insert into blocksms values(0,'pos')", cnt)
                cmd.ExecuteNonQuery()
            Else
                cmd = New OleDb.OleDbCommand("insert into blocksms values(1,'pos')", cnt)
                cmd.ExecuteNonQuery()

            End If
            If chkblocksmsregno.Checked = True Then
                cmd = New OleDb.OleDbCommand("insert into blocksms values(0,'regno')", cnt)
                cmd.ExecuteNonQuery()
            Else
                cmd = New OleDb.OleDbCommand("insert into blocksms values(1,'regno')", cnt)
                cmd.ExecuteNonQuery()

            End If
            ' The last insert. The whatsapp row comes after the regno row, but Load queries by
            ' type, so row order does not matter.
            If chkblokwhats.Checked = True Then
                cmd = New OleDb.OleDbCommand("insert into blocksms values(0,'whatsapp')", cnt)
                cmd.ExecuteNonQuery()
            Else
                cmd = New OleDb.OleDbCommand("insert into blocksms values(1,'whatsapp')", cnt)
                cmd.ExecuteNonQuery()

            End If

            ' The form is reached here only if every statement above succeeded. After a failure it
            ' stays open with the user's choices still shown.
            Me.Close()
        Catch ex As Exception
            ' Shows the database error. The table can then be partly rewritten, because the
            ' earlier delete already ran.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Closes without writing, so the table keeps the rows from the last save.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
