' Sets up a sale report form. On load it hides the result panels and grids, ticks all three
' sale-type boxes, and copies the company name from the home form. It then runs three queries in
' turn through the shared command, reader and connection: one reads the inclusive-rate setting,
' one fills the referral list and one fills the report-format list. Each reader is closed before
' the next query replaces it. Button9 closes the form.
Imports System.Data.OleDb
Imports System.Data
Imports CrystalDecisions.CrystalReports.Engine
Imports System.drawing.printing
Partial Public Class salereport
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridView1registrationrpt As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents DateTimePicker1from As System.Windows.Forms.DateTimePicker
    Friend WithEvents chkcreditnote As System.Windows.Forms.CheckBox
    Friend WithEvents chksale As System.Windows.Forms.CheckBox
    Friend WithEvents chkestimatesale As System.Windows.Forms.CheckBox
    Friend WithEvents datagrideview1itemname As System.Windows.Forms.DataGridView
    Friend WithEvents Column29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmbinvformat As System.Windows.Forms.ComboBox

    Dim totalamtest, totaldisest, totaltaxest, totaladjest, totalfireght, totalroundest, netestpuramt As Decimal
    Dim totalamtpk, totaldispk, totaltaxpk, totaladjpk, totalfireghtpk, totalroundpk, netamtpk As Decimal
    Dim amt1, amt2 As Decimal

    ''' <summary>
    ''' The steps must stay in this order, because `cmd` and `reader` are reassigned for each query
    ''' and the previous reader must already be closed.
    ''' </summary>
    Private Sub salereport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RichTextBox1.Hide()
        GroupBox4.Hide()
        GroupBox2.Hide()
        GroupBox3.Hide()
        ' All three sale types start selected, so the user clears the ones to leave out.
        chkcreditnote.Checked = True
        chksale.Checked = True
        chkestimatesale.Checked = True
        DataGridView1registrationrpt.Hide()

        datagrideview1itemname.Hide()

        ' Shows the company currently selected on the home form.
        TextBox1.Text = My.Forms.homepage.Labelcompany.Text
        DateTimePicker1from.Select()
        ' `ExecuteReader` sits outside the `Try`, so if it throws there is no reader for `Finally`
        ' to close.
        cmd = New OleDbCommand("select salerateinclusive from salessetup", cnt)
        reader = cmd.ExecuteReader
        Try
        While reader.Read = True
            ' A value of 1 forces inclusive rates on and locks the box. Any other value unlocks it
            ' and clears it. If several rows come back, the last row read decides.
            If reader(0) = 1 Then
                chkinclusivevalue.Checked = True
                chkinclusivevalue.Enabled = False
            Else
                chkinclusivevalue.Checked = False
                chkinclusivevalue.Enabled = True
            End If

        End While
        Finally
            ' Runs even when reading throws, so the reader is never left open for the next query.
            reader.Close()
        End Try
        cmd = New OleDbCommand("select * from doctornameentry order by doctorname asc", cnt)
        reader = cmd.ExecuteReader
        While reader.Read = True
            ' Column index 1 is the second column of `doctornameentry`. Setting `Text` on every
            ' row leaves the last name in sort order showing; rows A, B, C leave C.
            cmbrefby.Items.Add(reader(1))
            cmbrefby.Text = reader(1)
        End While
        reader.Close()

        ' Only formats stored for bill type 'Sale Report(R)' are listed, and none is preselected.
        cmd = New OleDbCommand("select rptname from invoicebillfortmat where billtype='Sale Report(R)'", cnt)
        reader = cmd.ExecuteReader()
        While reader.Read
            cmbinvformat.Items.Add(reader(0))

        End While
        reader.Close()

    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Me.Close()
    End Sub
End Class
