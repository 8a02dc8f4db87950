' Shows an in-patient's discharge bill split by service group: the load routine fills the
' registration-number list from the dischargebill table, and choosing a number reloads that
' patient's admission, registration and billing data. Every query runs through the shared cmd,
' reader and cnt objects, and each reader is closed before the next command executes, so only one
' reader is open on the connection at a time. Bill rows are sorted into grids by their
' servicegroup value, then the total, payment and discount are read back and the dues figure is
' derived from them.
Imports System.Data.OleDb
Partial Public Class dischargebillgroupwise
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Patient and admission fields filled by the selection handler; values are written from query
    ''' results rather than read back into the database.
    ''' </summary>
    Friend WithEvents txtmanualregno As System.Windows.Forms.TextBox
    Friend WithEvents txtadmittime As System.Windows.Forms.TextBox
    Friend WithEvents txtadmitdate As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtbed As System.Windows.Forms.TextBox
    Friend WithEvents txtroomname As System.Windows.Forms.TextBox
    Friend WithEvents txtgender As System.Windows.Forms.TextBox
    Friend WithEvents txtreletivename As System.Windows.Forms.TextBox
    Friend WithEvents txtparentname As System.Windows.Forms.TextBox
    Friend WithEvents txtdoctorconsult As System.Windows.Forms.TextBox
    Friend WithEvents txtregno As System.Windows.Forms.TextBox
    Friend WithEvents txtaddress As System.Windows.Forms.TextBox
    Friend WithEvents txtage As System.Windows.Forms.TextBox
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Grids for the BED/ROOM, OPERATION and DIAGNOSIS groups; HOSPITAL CHARGE and TEST/MEDICINE
    ''' rows go to DataGridView4service and DataGridView5test.
    ''' </summary>
    Friend WithEvents DataGridView1roombed As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView2operation As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView3diagnostic As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn65 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn66 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn67 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn68 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn69 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn70 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn71 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn72 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Receives the groupreporttesthead value from settingoption when the load routine runs.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Builds the pick list and reads one setting; cnt must already be open, because ExecuteReader
    ''' needs an open connection.
    ''' </summary>
    Private Sub dischargebillgroupwise_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Distinct keeps one entry per admission even though dischargebill holds one row per
        ' billed service.
        cmd = New OleDbCommand("select distinct regnoipd from dischargebill", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            cmbrednoedit.Items.Add(reader.Item(0))
        End While
        reader.Close()
        cmd = New OleDbCommand("select groupreporttesthead from settingoption", cnt)
        reader = cmd.ExecuteReader
        ' If settingoption has several rows, the value from the last row read is the one left in
        ' TextBox1.
        While reader.Read
            TextBox1.Text = reader.Item(0)
        End While
        reader.Close()

        ' These three controls are disabled here and are only filled from stored bill data by the
        ' selection handler.
        DateTimePicker1discharge.Enabled = False
        cmbpatientstatus.Enabled = False
        cmbsponsarname.Enabled = False
    End Sub

    Private Sub cmbrednoedit_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrednoedit.SelectedIndexChanged
        ' Totals and text fields are reset first, so a patient with no stored rows does not show
        ' figures left over from the previous selection.
        txtpayment.Text = 0
        txtduesamt.Text = 0
        txtamounttotal.Text = 0
        cmbpatientstatus.Text = ""
        txtpayment.Text = 0
        txtduesamt.Text = 0
        txtdiscounttotal.Text = 0
        txtreletivename.Text = " "
        cmbsponsarname.Text = " "
        txtmanualregno.Text = " "


        ' Every query in this handler binds the selected text to its single positional "?"
        ' parameter, so OleDb matches parameters by order, not by name.
        cmd = New OleDbCommand("select dateadmitt,nameofroom,roomcharge,entrytime from roombooking where regnumber=?", cnt)
        cmd.Parameters.AddWithValue("?", cmbrednoedit.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            ' With several bookings for one number, the last row read wins for all four fields.
            txtadmitdate.Text = reader.Item(0)
            txtroomname.Text = reader.Item(1)
            txtbed.Text = reader.Item(2)
            txtadmittime.Text = reader.Item(3)
        End While
        reader.Close()
        cmd = New OleDbCommand("select namepatient,age,sex,address1,regid,nameofgroup,paidfee,consltant,nameofgroup,manualregno from registration where regid=?", cnt)
        cmd.Parameters.AddWithValue("?", cmbrednoedit.Text)
        reader = cmd.ExecuteReader
        ' Try/Finally closes this reader even if a field assignment throws, so the next command
        ' can still open a reader on cnt.
        Try
            While reader.Read
                txtname.Text = reader.Item(0)
                txtage.Text = reader.Item(1)
                txtgender.Text = reader.Item(2)
                txtaddress.Text = reader.Item(3)
                txtregno.Text = reader.Item(4)
                ' Both txtparentname and txtreletivename receive the nameofgroup column (items 5
                ' and 8 are the same field).
                txtparentname.Text = reader.Item(5)
                ' The registration fee is only a provisional payment figure; the card-plus-cash
                ' query further down overwrites it when a bill row exists.
                txtpayment.Text = reader.Item(6)
                txtdoctorconsult.Text = reader.Item(7)
                txtreletivename.Text = reader.Item(8)
                txtmanualregno.Text = reader.Item(9)
            End While
        Finally
            reader.Close()
        End Try
        ' Grids are cleared before refilling; without this, rows from earlier selections would
        ' accumulate.
        DataGridView1roombed.Rows.Clear()
        DataGridView2operation.Rows.Clear()
        DataGridView3diagnostic.Rows.Clear()
        DataGridView4service.Rows.Clear()
        DataGridView5test.Rows.Clear()
        txtamounttotal.Text = 0
        cmd = New OleDbCommand("select * from dischargebill where regnoipd=? and servicegroup='BED/ROOM' order by servicedate asc", cnt)
        cmd.Parameters.AddWithValue("?", cmbrednoedit.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            ' Select * relies on the table's column order: the first eleven columns plus column 21
            ' fill the twelve grid columns, so reordering the table changes what each grid column
            ' shows.
            Me.DataGridView1roombed.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(9), reader.Item(10), reader.Item(21))
        End While
        reader.Close()

        cmd = New OleDbCommand("select * from dischargebill where regnoipd=? and servicegroup='OPERATION' order by servicedate asc", cnt)
        cmd.Parameters.AddWithValue("?", cmbrednoedit.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            Me.DataGridView2operation.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(9), reader.Item(10), reader.Item(21))
        End While
        reader.Close()
        cmd = New OleDbCommand("select * from dischargebill where regnoipd=? and servicegroup='DIAGNOSIS' order by servicedate asc", cnt)
        cmd.Parameters.AddWithValue("?", cmbrednoedit.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            Me.DataGridView3diagnostic.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(9), reader.Item(10), reader.Item(21))
        End While
        reader.Close()
        cmd = New OleDbCommand("select * from dischargebill where regnoipd=? and servicegroup='HOSPITAL CHARGE' order by servicedate asc", cnt)
        cmd.Parameters.AddWithValue("?", cmbrednoedit.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            Me.DataGridView4service.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(9), reader.Item(10), reader.Item(21))
        End While
        reader.Close()
        cmd = New OleDbCommand("select * from dischargebill where regnoipd=? and servicegroup='TEST' order by servicedate asc", cnt)
        cmd.Parameters.AddWithValue("?", cmbrednoedit.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            Me.DataGridView5test.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(9), reader.Item(10), reader.Item(21))
        End While
        reader.Close()
        cmd = New OleDbCommand("select * from dischargebill where regnoipd=? and servicegroup='MEDICINE' order by servicedate asc", cnt)
        cmd.Parameters.AddWithValue("?", cmbrednoedit.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            ' MEDICINE rows are appended to the same grid as TEST rows, after them, each group
            ' sorted by servicedate on its own.
            Me.DataGridView5test.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(9), reader.Item(10), reader.Item(21))
        End While
        reader.Close()
        cmd = New OleDbCommand("select dischargedate,patientstatus,sponsarname from dischargebill where regnoipd=?", cnt)
        cmd.Parameters.AddWithValue("?", cmbrednoedit.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            ' Each bill row repeats the discharge details, so whichever row comes last supplies
            ' them.
            DateTimePicker1discharge.Text = reader.Item(0)
            cmbpatientstatus.Text = reader.Item(1)
            cmbsponsarname.Text = reader.Item(2)
        End While
        reader.Close()
        ' The sum covers every service group, including any group not shown in a grid.
        cmd = New OleDbCommand("select sum(amount) from dischargebill where regnoipd=?", cnt)
        cmd.Parameters.AddWithValue("?", cmbrednoedit.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            txtamounttotal.Text = reader.Item(0)
        End While
        reader.Close()
        ' cardamt+cashamt is evaluated per row, and the loop keeps the last row's value rather
        ' than adding rows together.
        cmd = New OleDbCommand("select cardamt+cashamt from dischargebill where regnoipd=?", cnt)
        cmd.Parameters.AddWithValue("?", cmbrednoedit.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            txtpayment.Text = reader.Item(0)
        End While
        reader.Close()
        cmd = New OleDbCommand("select disamt from dischargebill where regnoipd=?", cnt)
        cmd.Parameters.AddWithValue("?", cmbrednoedit.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            txtdiscounttotal.Text = reader.Item(0)
        End While
        reader.Close()
        ' Dues are total minus payment plus discount, e.g. total 5000, payment 3000, discount 500
        ' gives 1500. Val turns blank or non-numeric text into 0, whereas CDbl throws on text it
        ' cannot convert.
        txtduesamt.Text = CDbl(txtamounttotal.Text) - Val(Val(txtpayment.Text) + Val(txtdiscounttotal.Text))
    End Sub
End Class
