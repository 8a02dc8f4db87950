' Prepares a money-receipt entry form when it loads. It hides optional controls, seeds default
' values and fills the pickers from OleDb queries, then proposes the next receipt number and
' applies the current user's lock flags. Every query reuses the same cmd and reader on cnt, so
' each reader has to be closed before the next ExecuteReader runs on that connection. Steps run in
' a fixed order so that the user's lock settings are applied last.
Imports System.Data.OleDb
Partial Public Class moneyreceipt
    Inherits System.Windows.Forms.Form

    Friend WithEvents cmbname As System.Windows.Forms.ComboBox
    Friend WithEvents txtdueamt As System.Windows.Forms.TextBox
    Friend WithEvents btnok As System.Windows.Forms.Button
    Friend WithEvents txtrecno As System.Windows.Forms.ComboBox
    Friend WithEvents btnupdate As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DateTimePicker1recdate As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtrecamttest As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbregno As System.Windows.Forms.ComboBox
    Friend WithEvents txtadjusttype As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox1t As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView3testwise As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbbank As System.Windows.Forms.ComboBox
    Friend WithEvents txtotherpay As System.Windows.Forms.TextBox
    Friend WithEvents txtcashpay As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents txtprinttype As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents cmbsearchtype As System.Windows.Forms.ComboBox
    Friend WithEvents txtmanualrecno As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label

    ''' <summary>
    ''' Each Try block reports its own failure in a message box, and later blocks still run after an
    ''' earlier block fails.
    ''' </summary>
    Private Sub moneyreceipt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        RadioButton5.Hide()
        Label3.Hide()
        txtmanualrecno.Hide()
        cmbsearchtype.Enabled = False
        CheckBox4.Checked = True
        GroupBox2.Hide()
        txtrecno.Enabled = False
        cmbregno.Hide()
        GroupBox6.Hide()
        Button10.Hide()
        TextBox5.Hide()
        TextBox4.Hide()
        txtdueamt.Hide()
        DataGridView3testwise.Hide()
        GroupBox5.Hide()
        txtadjusttype.Text = "RECEIPT"
        Button1.Hide()
        btnupdate.Hide()
        ' The integer 0 is converted to the text "0", so both payment fields start at zero.
        txtcashpay.Text = 0
        txtotherpay.Text = 0



        gridfill()
        Try
            ' Only cmbname is cleared, and it is filled later by the account query; cmbregno gets
            ' its registrations appended without being cleared first.
            cmbname.Items.Clear()
            ' New String(4) makes five slots, indexes 0 to 4, that are joined into one Access
            ' query. The dates are wrapped in # delimiters and formatted as MM-dd-yyyy, which is
            ' the form the Jet/ACE date literal expects regardless of the machine's locale.
            Dim cmdstring1 = New String(4) {}
            cmdstring1(0) = "select * from registration where regdate between #"
            cmdstring1(1) = homepage.DateTimePicker3to.Value.ToString("MM-dd-yyyy")
            cmdstring1(2) = "# and #"
            cmdstring1(3) = homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy")
            cmdstring1(4) = "# order by regid asc"

            cmd = New OleDbCommand(String.Concat(cmdstring1), cnt)
            reader = cmd.ExecuteReader
            While (reader.Read)
                ' Column index 2 is the third column of registration, added as one entry per
                ' registration in the range and ordered by regid.
                cmbregno.Items.Add(reader(2))
            End While
            reader.Close()

            cmd = New OleDbCommand("select * from companyinfo", cnt)
            reader = cmd.ExecuteReader
            While (reader.Read)
                ComboBox5.Items.Add(reader(0))
                ' Each row overwrites the text, so the box ends up showing the first column of the
                ' last companyinfo row.
                ComboBox5.Text = reader(0)
            End While
            reader.Close()


        Catch ex As Exception
            MsgBox(ex.Message)
            ' Closes a reader left open by the failed query, so the queries in the next block can
            ' still open their own reader.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
        End Try
        gridfill()
        txtrecno.Select()
        Try
            ' max(recno)+1 gives the next free number: when the largest recno is 41, the box shows
            ' 42. On an empty table max returns NULL, which the IsDBNull branch turns into 1.
            cmd = New OleDbCommand("select max(recno)+1 from moneyreceiptamt", cnt)
            reader = cmd.ExecuteReader
            While (reader.Read())
                If IsDBNull(reader(0)) = True Then
                    txtrecno.Text = 1
                Else
                    txtrecno.Text = reader(0)
                End If
            End While
            reader.Close()

            ' When TextBox1t holds "OPERATION", ComboBox1 lists only diagnostic names. Otherwise
            ' it also gets service and test names, in that order. Note that servicename supplies
            ' column 0, while the other two tables supply column 1.
            If TextBox1t.Text <> "OPERATION" Then
                cmd = New OleDbCommand("select * from diagnosticname", cnt)
                reader = cmd.ExecuteReader
                While (reader.Read)
                    ComboBox1.Items.Add(reader(1))
                End While
                reader.Close()

                cmd = New OleDbCommand("select * from servicename", cnt)
                reader = cmd.ExecuteReader
                While (reader.Read)
                    ComboBox1.Items.Add(reader(0))
                End While
                reader.Close()

                cmd = New OleDbCommand("select * from testname", cnt)
                reader = cmd.ExecuteReader
                While (reader.Read)
                    ComboBox1.Items.Add(reader(1))
                End While
                reader.Close()
            Else
                cmd = New OleDbCommand("select * from diagnosticname", cnt)
                reader = cmd.ExecuteReader
                While (reader.Read)
                    ComboBox1.Items.Add(reader(1))
                End While
                reader.Close()
            End If


            ' Only accounts whose group is exactly 'BANK' become choices for cmbbank.
            cmd = New OleDbCommand("select accname from accountnameentry where accgroup='BANK'", cnt)
            reader = cmd.ExecuteReader
            While (reader.Read)
                cmbbank.Items.Add(reader(0))
            End While
            reader.Close()

            ' Distinct stops an account name from appearing more than once in cmbname.
            cmd = New OleDbCommand("select distinct accname from accountnameentry", cnt)
            reader = cmd.ExecuteReader
            While (reader.Read)
                cmbname.Items.Add(reader(0))
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
        End Try
        Try

            ' OleDb binds ? placeholders by position, not by name, so the single parameter added
            ' next fills the one username slot. The five columns returned are read by index in the
            ' loop below.
            cmd = New OleDbCommand("select moneyn,moneyu,moneyd,regreceivefeeamt,lockdatesamplevourec from userlock where username=?", cnt)
            cmd.Parameters.AddWithValue("?", homepage.Label2user.Text)
            reader = cmd.ExecuteReader
            While (reader.Read)
                ' For each flag, a value of 1 disables the matching control and any other value
                ' enables it. If the user has no userlock row, the loop never runs and every
                ' control keeps the state it had before.
                If reader(0) = 1 Then
                    btnok.Enabled = False
                Else
                    btnok.Enabled = True
                End If
                If reader(1) = 1 Then
                    btnupdate.Enabled = False
                Else
                    btnupdate.Enabled = True
                End If

                If reader(2) = 1 Then
                    Button1.Enabled = False
                Else
                    Button1.Enabled = True
                End If

                If reader(3) = 1 Then
                    txtrecamttest.Enabled = False
                Else
                    txtrecamttest.Enabled = True
                End If

                If reader(4) = 1 Then
                    DateTimePicker1recdate.Enabled = False
                Else
                    DateTimePicker1recdate.Enabled = True
                End If
            End While
            reader.Close()

            ' In RE-PRINT mode, the OK, update and Button7 buttons are hidden, so this screen
            ' cannot save a receipt.
            If txtprinttype.Text = "RE-PRINT" Then
                btnok.Hide()
                btnupdate.Hide()
                Button7.Hide()
                btnupdate.Hide()
            End If

        Catch ex As Exception
            ' Any failure skips the rest of this block, so the remaining lock settings and the
            ' re-print check are not applied.
            MsgBox(ex.Message)
        End Try
    End Sub


End Class
