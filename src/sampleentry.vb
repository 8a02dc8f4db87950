' Sets up a sample-entry form when it loads. It first hides and disables many controls. It then
' runs a series of queries on the shared `cnt` connection through the shared `cmd` and `reader`
' fields, filling combo boxes and applying the current user's lock flags. It also works out the
' next token and id numbers and reads payment and setup options. Each query closes its reader
' before `cmd` is reassigned, so the next query starts with no reader open. Each group of queries
' has its own Try, so a failure shows a message and the rest of the load goes on.
Imports System.Drawing.Printing
Partial Public Class sampleentry
    Inherits System.Windows.Forms.Form

    Friend WithEvents Column15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtrelativename As System.Windows.Forms.TextBox
    Friend WithEvents txtyearmonthday As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents chkautoregno As System.Windows.Forms.CheckBox
    Friend WithEvents btnreprint As System.Windows.Forms.Button
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents txttotalcashrec As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox18 As System.Windows.Forms.ComboBox
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox17 As System.Windows.Forms.ComboBox
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents lblcashexpcted As System.Windows.Forms.Label
    Friend WithEvents lblotherexpected As System.Windows.Forms.Label
    Friend WithEvents DataGridView2showsamplentry As System.Windows.Forms.DataGridView
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Column17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmbpatientfindtype As System.Windows.Forms.ComboBox

    Dim add1, add2, email, website, regno, mobile1 As String
    Dim grouptype As String
    Dim printgruop As String
    Dim testidshow As Decimal
    ''' <summary>
    ''' `locksaledate` is set to 1 or 0 during load, copying the user's `lockdatesamplevourec` flag
    ''' from `userlock`.
    ''' </summary>
    Dim nextdateon, locksaledate As Decimal
    Dim patientmobvvi As String

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4time.Click
        ' `Now()` is a Date, and assigning it to `Text` converts it to a string in the current
        ' culture's date and time format.
        Label4time.Text = Now()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
    End Sub

    Private Sub cmbtestname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Hides and disables the controls first, so the form starts in a blank new-entry state before
    ''' any database data is added.
    ''' </summary>
    Private Sub sampleentry_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DataGridView2showsamplentry.Hide()
        Button3.Hide()
        GroupBox11.Hide()
        GroupBox10.Hide()
        txttotalcashrec.Hide()
        btnreprint.Hide()
        CheckBox1.Hide()
        DataGridView1testname.Hide()
        DataGridView1.Hide()
        Label63.Hide()
        Label63.Hide()
        txtdiscountdramt.Enabled = False
        cmbregnoday.Enabled = False
        txtdiscountdrper.Enabled = False
        txtdisamt.Enabled = False
        txtdisper.Enabled = False
        GroupBox1.Enabled = False
        cmbpatient.Enabled = False
        txtage.Enabled = False
        txtmob.Enabled = False
        cmbgender.Enabled = False
        txtconsl.Enabled = False
        txtaddress.Enabled = False
        txtmanualregno.Enabled = False
        DateTimePicker2.Enabled = False
        txtcashpay.Enabled = False
        cmbyear.Text = "YEAR"
        txtpaidamt.Enabled = False
        PictureBox1.Hide()
        btndel.Hide()
        btnupdate.Hide()
        btnsave.Show()
        ' Focus set here is replaced when `cmbregno.Select()` later runs, but only if the token
        ' and id block reaches that call without an exception.
        DATETIMEPIKER1testbooking.Select()
        Try

            ''''person name
            cmd = New OleDb.OleDbCommand("select accname from accountnameentry where accgroup='PERSON'", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbperson.Items.Add(reader.Item(0))
            End While
            reader.Close()

            cmd = New OleDb.OleDbCommand("select * from personname", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbperson.Items.Add(reader.Item(1))
            End While
            reader.Close()
        Catch ex As Exception
            ' If a query fails, a message is shown and loading continues; any items added before
            ' the failure stay in the list.
            MsgBox(ex.Message)
        End Try
        'select distinct parameter from testnamedetail
        Try
            cmd = New OleDb.OleDbCommand("select distinct parameter from testnamedetail", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                ComboBox2.Items.Add(reader.Item(0))
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        'comesection
        '''testname
        Try
            cmd = New OleDb.OleDbCommand("select distinct testgroup from testname", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbgroup.Items.Add(reader.Item(0))
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        'setting button opden

        Try
            '' ''sampleentry user lock setting'''
            cmd = New OleDb.OleDbCommand("select samplenew,sampleupdate,sampledel,lockdatesamplevourec,sampleratelock from userlock where username=?", cnt)
            ' OleDb matches `?` placeholders by position, so the `@username` name plays no part;
            ' the value is the user shown on `homepage`.
            cmd.Parameters.AddWithValue("@username", homepage.Label2user.Text)
            reader = cmd.ExecuteReader
            ' Each column holds a flag where 1 means locked. If no row matches the user, the loop
            ' body never runs and the buttons keep their designer state. If several rows match,
            ' the last one read decides.
            While reader.Read

                If reader.Item(0) = 1 Then
                    btnsave.Enabled = False
                Else
                    btnsave.Enabled = True
                End If
                If reader.Item(1) = 1 Then
                    btnupdate.Enabled = False
                    Label19.Text = "[  Update Lock  ]"
                Else
                    btnupdate.Enabled = True
                    Label19.Text = "--"
                End If

                If reader.Item(2) = 1 Then
                    btndel.Enabled = False
                    Label24.Text = "[  Delete Lock  ]"
                Else
                    btndel.Enabled = True
                    Label24.Text = "--"
                End If
                'specifice by one date below
                If reader.Item(3) = 1 Then
                    locksaledate = 1

                    DATETIMEPIKER1testbooking.Enabled = False
                Else
                    locksaledate = 0
                    DATETIMEPIKER1testbooking.Enabled = True
                End If
                ' The `sampleratelock` flag, when 1, disables the `DataGridView1username` grid.
                If reader.Item(4) = 1 Then
                    DataGridView1username.Enabled = False
                Else
                    DataGridView1username.Enabled = True
                End If
            End While
            reader.Close()
        Catch ex As Exception
            ' Closes the shared reader if the failure left it open, so the later queries can still
            ' open a new reader.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
        lblusermake.Text = homepage.Label2user.Text
        cmbgroup.Enabled = False
        'token no
        Try
            ' Both date bounds are homepage's today date, so tokens count within one day. For
            ' example, if today's tokens run 1 to 7, the result is 8. With no rows today, MAX
            ' gives NULL and the token starts at 1. Dates go in as `MM-dd-yyyy` between `#`
            ' delimiters, the Access date-literal form.
            cmd = New OleDb.OleDbCommand("select max(tokenon)+1 from sampleentry where receivedate between #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# and #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "#", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    txttokenno.Text = 1
                Else
                    txttokenno.Text = reader.Item(0)
                End If

            End While
            reader.Close()
            ' Accounts in the `BANK` group become the choices for the other (non-cash) payment
            ' type.
            cmd = New OleDb.OleDbCommand("select accname from accountnameentry where accgroup='BANK'", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbotherpaytype.Items.Add(reader.Item(0))
            End While
            reader.Close()
            ''online payment'''
            cmd = New OleDb.OleDbCommand("select onlinepaymentenebal from settingoption", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                ' Only the value "N" hides and disables the online payment inputs; any other value
                ' leaves them as designed. If any row holds "N", they are hidden.
                If reader.Item(0) = "N" Then
                    txtotherpay.Enabled = False
                    cmbotherpaytype.Enabled = False
                    Label55.Text = "Online Payment Off / Not Working"
                    Label56.Text = "Don't user This Option"
                    txtotherpay.Hide()
                    cmbotherpaytype.Hide()

                End If
            End While
            reader.Close()
            'id no
            cmd = New OleDb.OleDbCommand("select max(idno)+1 from sampleentry", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    txtidno.Text = 1
                Else
                    txtidno.Text = reader.Item(0)
                End If

            End While
            reader.Close()

            cmd = New OleDb.OleDbCommand("select distinct treatmentname from packageentry", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                ComboBox1.Items.Add(reader.Item(0))
            End While
            reader.Close()

            ' Puts focus on the registration number box once the defaults are in place.
            cmbregno.Select()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Runs after the lock flags and payment options are applied.
        showhideoption()
        Try
            cmd = New OleDb.OleDbCommand("select billwisecashrec from samplesetup", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                ' "Y" checks `CheckBox7`; any other value unchecks it. If there are several rows,
                ' the last one read decides.
                If reader.Item(0) = "Y" Then
                    CheckBox7.Checked = True
                Else
                    CheckBox7.Checked = False
                End If
            End While
            reader.Close()
            ' The bill's totals are worked bill-wise ("Y") or test by test ("N", setup's default).
            cmd = New OleDb.OleDbCommand("select billwisecalc from samplesetup", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                ' Appending `""` turns a DBNull into an empty string instead of raising an error.
                ' If there are several rows, the last one read is kept.
                billwisecalc = reader.Item(0) & ""
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
