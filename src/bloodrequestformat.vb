' Runs a form that records blood request entries in the bloodrequerestform table and stages
' printable copies in the reporta table. Loading fills the registration-number list with the
' registrations of one day and proposes the next entry number. Picking an existing entry number
' loads that row and swaps the save button for the edit button. Save, edit and delete all read
' their values from the form's controls, and most commands are built on the shared connection.cmd
' and connection.cnt objects, with AddParameters binding values to whichever command was assigned
' last. Before each display of printshow, reporta is emptied and given one row, and printshow's
' label is set to this form's name.
Imports System.Data.OleDb

Public Class bloodrequestformat
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtpatientname.TextChanged

    End Sub

    Private Sub RichTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox1.TextChanged

    End Sub

    ''' <summary>
    ''' Binds values to connection.cmd in argument order, because OleDb ? placeholders are
    ''' positional, not named. Callers must pass values in placeholder order. It must run after
    ''' connection.cmd is replaced by a new command, which starts with an empty parameter list.
    ''' </summary>
    Private Sub AddParameters(ByVal ParamArray values() As Object)
        For Each value As Object In values
            connection.cmd.Parameters.AddWithValue("?", value)
        Next
    End Sub

    Private Sub bloodrequestformat_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Edit mode starts off: the picture appears only through CheckBox1, and BTNEDIT appears
        ' only after an existing entry number is chosen.
        PictureBox1.Hide()
        BTNEDIT.Hide()
        'cmbregno
        Try
            ' Both ends of the range are the same homepage date, so only registrations dated that
            ' one day are listed. The date is written as a #MM-dd-yyyy# literal.
            connection.cmd = New OleDbCommand("select * from registration where regdate between #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# and #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# order by regid asc", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                ' Column 2 of each registration row is taken by position, so the column order of
                ' the registration table decides what the list shows.
                cmbregno.Items.Add(connection.reader(2))
            End While
            connection.reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        'entryno
        Try
            connection.cmd = New OleDbCommand("select entryno from bloodrequerestform", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                txtentryno.Items.Add(connection.reader(0))
            End While
            connection.reader.Close()
            ' max(entryno) is NULL on an empty table, so the first entry becomes 1. With entries 1
            ' to 7 stored, the box proposes 8.
            connection.cmd = New OleDbCommand("select max(entryno)+1 from bloodrequerestform", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                If IsDBNull(connection.reader(0)) Then
                    txtentryno.Text = 1
                Else
                    txtentryno.Text = connection.reader(0)
                End If
            End While
            connection.reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtentryno_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtentryno.SelectedIndexChanged
        Try
            ' Choosing a stored entry switches to edit mode, so the same number cannot be saved as
            ' a second row through btndone.
            BTNEDIT.Show()
            btndone.Hide()
            connection.cmd = New OleDbCommand("select  entrydate,moname,bloodbank,remarks,bloodgroup,asoname,rhname,regno,patientname,woname,atname,add1,poname,psname,distname from bloodrequerestform where entryno=?", connection.cnt)
            AddParameters(CDbl(txtentryno.Text))
            connection.reader = connection.cmd.ExecuteReader
            ' Reader indices follow the order of the select list, not the table's column order, so
            ' a column added to the query must be read at the matching index here.
            While connection.reader.Read
                DATETIMEPIKER1testbooking.Text = connection.reader(0)
                txtmo.Text = connection.reader(1)
                txtbloodbank.Text = connection.reader(2)
                RichTextBox1.Text = connection.reader(3)
                cmbbloodbank.Text = connection.reader(4)
                txtaso.Text = connection.reader(5)
                txtrh.Text = connection.reader(6)
                cmbregno.Text = connection.reader(7)
                txtpatientname.Text = connection.reader(8)
                txtwo.Text = connection.reader(9)
                txtat.Text = connection.reader(10)
                txtadd1.Text = connection.reader(11)
                txtpo.Text = connection.reader(12)
                txtps.Text = connection.reader(13)
                cmbdist.Text = connection.reader(14)
            End While
            connection.reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btndone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndone.Click
        ' The YesNo box is the confirmation: answering No skips every step, and nothing is
        ' written.
        If MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                'entry
                connection.cmd = New OleDbCommand("insert into bloodrequerestform values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", connection.cnt)
                ' The 16 values must follow the table's column order, since the insert names no
                ' columns. CDbl on the entry and registration numbers runs while the arguments are
                ' built, so empty or non-numeric text throws before any row is written, and the
                ' catch shows the message.
                AddParameters(CDbl(txtentryno.Text), DATETIMEPIKER1testbooking.Text, txtmo.Text, txtbloodbank.Text, RichTextBox1.Text, cmbbloodbank.Text, txtaso.Text, txtrh.Text, CDbl(cmbregno.Text), txtpatientname.Text, txtwo.Text, txtat.Text, txtadd1.Text, txtpo.Text, txtps.Text, cmbdist.Text)
                connection.cmd.ExecuteNonQuery()
                'entry in rpt
                connection.cmd = New OleDbCommand("delete from reporta", connection.cnt)
                connection.cmd.ExecuteNonQuery()
                connection.cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", connection.cnt)
                AddParameters(homepage.Labelcompany.Text, homepage.Labeladd1.Text, homepage.Labeladd2.Text, homepage.lblemailid.Text, homepage.lblwebsite.Text, homepage.lblregno.Text, homepage.lblmobileno1.Text, txtmo.Text, txtbloodbank.Text, RichTextBox1.Text, cmbbloodbank.Text, txtaso.Text, txtrh.Text, txtpatientname.Text, txtwo.Text, txtat.Text, txtadd1.Text, txtpo.Text, txtps.Text, cmbdist.Text, cmbregno.Text, DATETIMEPIKER1testbooking.Text)
                connection.cmd.ExecuteNonQuery()
                'print
                printshow.Label1printshow.Text = "bloodrequestformat"
                ' The letter is shown only after the request row has been inserted.
                Me.AddOwnedForm(printshow)
                printshow.Show()
                ' txtentryno.Text is a string, and VB's + with a numeric operand converts it to a
                ' number, so "8" + 1 gives 9. The date picker and the entry-number list are not
                ' reset.
                txtentryno.Text = txtentryno.Text + 1
                txtmo.Text = ""
                txtbloodbank.Text = ""
                RichTextBox1.Text = ""
                cmbbloodbank.Text = ""
                txtaso.Text = ""
                txtrh.Text = ""
                cmbregno.Text = ""
                txtpatientname.Text = ""
                txtwo.Text = ""
                txtat.Text = ""
                txtadd1.Text = ""
                txtpo.Text = ""
                txtps.Text = ""
                cmbdist.Text = ""
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub cmbregno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbregno.KeyDown
        ' Enter opens advancesearchreg as a form owned by this one, with Label6 set to "blood".
        If e.KeyCode = Keys.Enter Then
            advancesearchreg.Label6.Text = "blood"
            Me.AddOwnedForm(advancesearchreg)
            advancesearchreg.Show()
        End If
    End Sub

    Private Sub cmbregno_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbregno.SelectedIndexChanged
        Try
            Dim DS As New DataSet
            Dim cmddetail As String = "select namepatient,nameofgroup,city,address1 from registration where regid=?"
            Dim selectcmd As New OleDbCommand(cmddetail, cnt)
            ' The selected registration number is bound as a number, so non-numeric text throws
            ' and is reported by the catch.
            selectcmd.Parameters.AddWithValue("?", CDbl(cmbregno.Text))
            Dim da = New OleDbDataAdapter(selectcmd)
            Dim cb = New OleDbCommandBuilder(da)
            da.Fill(DS, "registration")
            ' Rows(0) throws when no registration has this regid, and the catch reports it. The
            ' four columns go to the patient name, txtwo, txtat and the address by position.
            txtpatientname.Text = DS.Tables(0).Rows(0)(0)
            txtwo.Text = DS.Tables(0).Rows(0)(1)
            txtat.Text = DS.Tables(0).Rows(0)(2)
            txtadd1.Text = DS.Tables(0).Rows(0)(3)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' An update is done as a delete followed by an insert under the same entry number. These steps
    ''' run in one transaction, so a failed insert keeps the entry.
    ''' </summary>
    Private Sub BTNEDIT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNEDIT.Click
        If MsgBox("S U C C E S S - U P D A T E", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                'entry in rptb
                connection.cmd = New OleDbCommand("delete from reporta", connection.cnt)
                connection.cmd.ExecuteNonQuery()
                connection.cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", connection.cnt)
                AddParameters(homepage.Labelcompany.Text, homepage.Labeladd1.Text, homepage.Labeladd2.Text, homepage.lblemailid.Text, homepage.lblwebsite.Text, homepage.lblregno.Text, homepage.lblmobileno1.Text, txtmo.Text, txtbloodbank.Text, RichTextBox1.Text, cmbbloodbank.Text, txtaso.Text, txtrh.Text, txtpatientname.Text, txtwo.Text, txtat.Text, txtadd1.Text, txtpo.Text, txtps.Text, cmbdist.Text, cmbregno.Text, DATETIMEPIKER1testbooking.Text)
                connection.cmd.ExecuteNonQuery()
                'print
                printshow.Label1printshow.Text = "bloodrequestformat"
                Me.AddOwnedForm(printshow)
                printshow.Show()
                'delete update
                Dim tx As OleDbTransaction = connection.cnt.BeginTransaction()
                Try
                    connection.cmd = New OleDbCommand("delete from bloodrequerestform where entryno=?", connection.cnt, tx)
                    AddParameters(CDbl(txtentryno.Text))
                    connection.cmd.ExecuteNonQuery()
                    'inser new
                    connection.cmd = New OleDbCommand("insert into bloodrequerestform values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", connection.cnt, tx)
                    AddParameters(CDbl(txtentryno.Text), DATETIMEPIKER1testbooking.Text, txtmo.Text, txtbloodbank.Text, RichTextBox1.Text, cmbbloodbank.Text, txtaso.Text, txtrh.Text, CDbl(cmbregno.Text), txtpatientname.Text, txtwo.Text, txtat.Text, txtadd1.Text, txtpo.Text, txtps.Text, cmbdist.Text)
                    connection.cmd.ExecuteNonQuery()
                    tx.Commit()
                Catch
                    tx.Rollback()
                    Throw
                End Try
                'entry in crystal reports
                connection.cmd = New OleDbCommand("delete from reporta", connection.cnt)
                connection.cmd.ExecuteNonQuery()
                connection.cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7) values(?,?,?,?,?,?,?)", connection.cnt)
                AddParameters(homepage.Labelcompany.Text, homepage.Labeladd1.Text, homepage.Labeladd2.Text, homepage.lblemailid.Text, homepage.lblwebsite.Text, homepage.lblregno.Text, homepage.lblmobileno1.Text)
                connection.cmd.ExecuteNonQuery()
                printshow.Label1printshow.Text = "bloodrequestformat"
                Me.AddOwnedForm(printshow)
                printshow.Show()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If MsgBox("S U C C E S S - D E L E T E", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                'delete bloodrequesetform
                connection.cmd = New OleDbCommand("delete from bloodrequerestform where entryno=?", connection.cnt)
                AddParameters(CDbl(txtentryno.Text))
                connection.cmd.ExecuteNonQuery()
                txtmo.Text = ""
                txtbloodbank.Text = ""
                RichTextBox1.Text = ""
                cmbbloodbank.Text = ""
                txtaso.Text = ""
                txtrh.Text = ""
                cmbregno.Text = ""
                txtpatientname.Text = ""
                txtwo.Text = ""
                txtat.Text = ""
                txtadd1.Text = ""
                txtpo.Text = ""
                txtps.Text = ""
                cmbdist.Text = ""
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Closes only this form; data already written stays in the tables.
        Me.Close()
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' The picture's visibility follows the check box; Load hides it first, so it starts hidden
        ' while the box is unchecked.
        If CheckBox1.Checked = True Then
            PictureBox1.Show()
        Else
            PictureBox1.Hide()
        End If
    End Sub
End Class
