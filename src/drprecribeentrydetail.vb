' On load, the form hides a set of buttons, group boxes and one grid, then runs a series of
' queries over the shared connection cnt, reusing the same cmd and reader for each. It proposes
' the next registration number and the next OPD entry number as one past the current maximum, or 1
' if the table is empty. It then fills the entry-number combo with every existing OPD number, the
' referring-doctor combo with names in ascending order, and the time combo with distinct medicine
' times. The queries run in a fixed order inside one Try block, so a failure stops all the fills
' that come after it.
Partial Public Class drprecribeentrydetail
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtadvice As System.Windows.Forms.TextBox
    Friend WithEvents txtcase As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents cnbdose As System.Windows.Forms.ComboBox
    Friend WithEvents cmbmedicine As System.Windows.Forms.TextBox
    Friend WithEvents cmbtime As System.Windows.Forms.ComboBox
    Friend WithEvents cmbdays As System.Windows.Forms.ComboBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1diagnocis As System.Windows.Forms.DataGridView
    Friend WithEvents txtpaidfee As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox1test As System.Windows.Forms.RichTextBox
    Friend WithEvents btnsavenew As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents txtnameofrelation As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView4 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents DataGridView5 As System.Windows.Forms.DataGridView
    Friend WithEvents RadioButton1reg As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2test As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3med As System.Windows.Forms.RadioButton
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnsaveold As System.Windows.Forms.Button
    Friend WithEvents txtentryno As System.Windows.Forms.ComboBox
    Friend WithEvents Label26 As System.Windows.Forms.Label

    Private Sub drprecribeentrydetail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

     
        ' The form starts with both save buttons, two other buttons, three group boxes and the
        ' fifth grid hidden. Nothing in this handler shows them again.
        Button5.Hide()
        Button6.Hide()
        btnsavenew.Hide()
        btnsaveold.Hide()
        GroupBox2.Hide()
        DataGridView5.Hide()
        GroupBox7.Hide()
        GroupBox4.Hide()

        Try
            ' The aggregate always returns exactly one row. It holds NULL when registration has no
            ' rows, which gives 1; otherwise, for example, a highest regid of 41 gives 42.
            cmd = New OleDb.OleDbCommand("select max(regid)+1 from registration", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    txtregno.Text = 1
                Else
                    txtregno.Text = reader.Item(0)
                End If
            End While
            ' The reader is closed before the next command runs, because the shared connection
            ' cannot execute a new command while this reader is still open.
            reader.Close()
            '///////////////////////////////////////////////////////////////////////////////////////
            cmd = New OleDb.OleDbCommand("select max(opdidno)+1 from opd", cnt)
            reader = cmd.ExecuteReader
            ' This uses the same max+1 rule for opd, so an empty table puts 1 in txtentryno.
            While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    txtentryno.Text = 1
                Else
                    txtentryno.Text = reader.Item(0)
                End If
            End While
            reader.Close()
            '////////////////////////////////////////////////////////////////////////////////////////
            cmd = New OleDb.OleDbCommand("select opdidno from opd", cnt)
            ' The existing OPD numbers are added as dropdown items, while the combo's Text keeps
            ' the proposed new number set just above. A user can therefore pick an old entry or
            ' keep the new one.
            reader = cmd.ExecuteReader
            While reader.Read
                Me.txtentryno.Items.Add(reader.Item(0))
            End While
            reader.Close()
            '////////////////////////////////////////////////////////////////////////////////////////
            cmd = New OleDb.OleDbCommand("select * from doctornameentry order by doctorname asc", cnt)
            reader = cmd.ExecuteReader


            ' Each doctor name is read from the second column, added to the list and also written
            ' to Text. After the loop, the combo shows the last name in ascending order; with no
            ' rows, Text is left as it was.
            While reader.Read()
                cmbrefby.Items.Add(reader.Item(1))
                cmbrefby.Text = reader.Item(1)
            End While
            reader.Close()

            '////////////////////////////////////////////////////////////////////////////////////////
            cmd = New OleDb.OleDbCommand("select distinct medicinetime from advicemecicinetime", cnt)
            reader = cmd.ExecuteReader
            ' Only distinct times are added, and no default Text is set, unlike the doctor combo.
            While reader.Read

                cmbtime.Items.Add(reader.Item(0))

            End While
            reader.Close()
        Catch ex As Exception
            ' Any exception from these queries shows its message and skips every query after the
            ' failing one, so the later combos stay unfilled.
            MsgBox(ex.Message)
        End Try


    End Sub

End Class
