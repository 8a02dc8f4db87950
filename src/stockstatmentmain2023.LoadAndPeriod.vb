' Prepares a stock statement form: on load it hides the optional panels, grids and buttons, copies
' its period from the start and end pickers on accountwork, fills a caption and the company list
' through the shared cmd, reader and cnt objects, and derives two helper dates. Focus starts on
' ComboBox2, and pressing Enter there moves the user on to the from-date picker.
Imports System.Data.OleDb
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class stockstatmentmain2023
    Inherits System.Windows.Forms.Form

    Private Sub stockstatmentmain2023_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Button6.Hide()
        Button4.Hide()
        GroupBox6.Hide()
        GroupBox7.Hide()
        GroupBox4.Hide()
        GroupBox5.Hide()
        DataGridView1.Hide()
        datefromgstr1.Text = accountwork.DateTimePicker1start.Text
        datetogstr1.Text = accountwork.DateTimePicker2end.Text
    
        GroupBox2.Hide()
        txtaddress1.Hide()
        txtname.Hide()
        DataGridView1registrationrpt.Hide()

        Button10.Hide()
        Button2.Hide()
        GroupBox1.Hide()

        Try
            cmd = New OleDbCommand("select qtyloosename from salessetup", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                ' Each row overwrites the label, so if salessetup has several rows, the last one
                ' read is shown.
                Label42.Text = reader(0)
            End While
            reader.Close()
            cmd = New OleDbCommand("select distinct companyname from productname", cnt)

            reader = cmd.ExecuteReader
            While reader.Read


                DataGridView2companylist.Rows.Add(reader(0))

            End While
            reader.Close()
        Catch ex As Exception
            ' Closes the shared reader if the failure left it open.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
        ComboBox2.Select()
        DateTimePicker4.Text = accountwork.DateTimePicker1start.Text
        ' Val(-10) turns this into AddYears(-10), so a period starting in 2023 gives 2013.
        DateTimePicker4.Text = DateTimePicker4.Value.AddYears(Val(-10))
        ' Sets the picker to the day before the from date, so a period beginning on the 1st gives
        ' the last day of the previous month.
        DateTimePicker3.Text = datefromgstr1.Value.AddDays(Val(-1))


    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            ComboBox2.Enabled = True
            
            ComboBox2.Select()
           
        Else

        End If
    End Sub

 
    Private Sub cmbmonthselect_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox2.GotFocus
        ComboBox2.DroppedDown = True
    End Sub

    Private Sub cmbmonthselect_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox2.KeyDown
        If e.KeyCode = Keys.Escape Then
            CheckBox1.Select()
        End If
        If e.KeyCode = Keys.Enter Then
            If ComboBox2.Text <> "N" Then
                ' Ticking CheckBox1 raises CheckedChanged, which re-enables ComboBox2; the text
                ' "N" leaves the box as it was.
                CheckBox1.Checked = True
               
            End If
            datefromgstr1.Select()
        Else

        End If
    End Sub

End Class
