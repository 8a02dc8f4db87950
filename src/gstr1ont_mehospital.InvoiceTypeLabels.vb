' On load, hides the picture box and fills three labels with invoice names read from the inv_type
' table, one query per invoice type, using the class's shared cmd and reader fields on the
' connection cnt. Button1 opens the GST portal.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.OleDb
Imports System.IO.StringReader
Partial Public Class gstr1ontımehospital
    Inherits System.Windows.Forms.Form

    Friend WithEvents picwatch1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label7igst As System.Windows.Forms.Label
    Friend WithEvents Label6UNREG As System.Windows.Forms.Label
    Friend WithEvents Label5REG As System.Windows.Forms.Label

    ''' <summary>
    ''' The three queries run one after another. Each reader is closed before the next command
    ''' executes, because an OleDb connection allows only one open reader at a time.
    ''' </summary>
    Private Sub gstr1ontıme_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        picwatch1.Hide()

        Try

            cmd = New OleDbCommand("select invname from inv_type where invtype='TAX INVOICE'", cnt)
            reader = cmd.ExecuteReader

            ' If several rows match, the label ends up with the last row's invname. If none match,
            ' the label keeps its existing text.
            While reader.Read

                Label5REG.Text = reader(0)

            End While
            reader.Close()


            cmd = New OleDbCommand("select invname from inv_type where invtype='TAX INVOICE IGST'", cnt)
            reader = cmd.ExecuteReader

            While reader.Read

                Label7igst.Text = reader(0)

            End While
            reader.Close()


            cmd = New OleDbCommand("select invname from inv_type where invtype='RETAIL INVOICE'", cnt)
            reader = cmd.ExecuteReader

            While reader.Read

                Label6UNREG.Text = reader(0)

            End While
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closes a reader that an exception left open, so the shared connection can be used
            ' again.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
        End Try

    End Sub

    Private Sub DataGridView2_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2b2cl.CellContentClick

    End Sub

    Private Sub DataGridView2_CellContentClick_1(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub DataGridView1_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim link As String = "www.gst.gov.in"
        Process.Start(link)
    End Sub



    Private Sub DataGridView1hsn_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1hsn.CellContentClick

    End Sub

    Private Sub DataGridView1hsn_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1hsn.KeyDown

    End Sub

End Class
