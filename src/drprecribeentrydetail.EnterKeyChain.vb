' Loads a saved entry into the form when one is picked in txtentryno, and lets the user move
' through the entry fields with the Enter key. Each KeyDown handler moves focus to the next field
' in a fixed order, from DATETIMEPIKERreg through the patient, contact and vitals fields to
' txttestname. Other keys are ignored, and the Enter key is not marked as handled. The selection
' handler runs three OleDb queries in a row on the same connection: opd, then registration, then
' opddetail. They share the form's cmd and reader fields, and the second query relies on a value
' the first one fills in.
Imports System.Data.OleDb
Partial Public Class drprecribeentrydetail
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shown or hidden along with the save and mode controls; selecting an existing entry hides
    ''' both buttons.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button

    ''' <summary>
    ''' The Enter chain starts here. Each step calls Select on the next control, so focus order
    ''' comes from these handlers and not from TabIndex.
    ''' </summary>
    Private Sub DATETIMEPIKERreg_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DATETIMEPIKERreg.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmbtitle.Select()
        Else

        End If
       

    End Sub

    ''' <summary>
    ''' Handlers with empty bodies like this one react to nothing, so changing a value has no side
    ''' effect beyond the control itself.
    ''' </summary>
    Private Sub DATETIMEPIKERreg_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DATETIMEPIKERreg.ValueChanged

    End Sub

    Private Sub cmbtitle_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbtitle.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtname.Select()
        Else

        End If
    End Sub

    Private Sub cmbtitle_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbtitle.SelectedIndexChanged

    End Sub

    Private Sub txtname_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtname.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtnameofrelation.Select()
        Else

        End If
        
    End Sub

    Private Sub txtname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtname.TextChanged

    End Sub

    Private Sub txtnameofrelation_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtnameofrelation.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmbrefby.Select()
        Else

        End If
    End Sub

    Private Sub txtnameofrelation_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtnameofrelation.TextChanged

    End Sub

    Private Sub cmbrefby_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrefby.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmbcatogryofpatient.Select()
        Else

        End If
    End Sub

    Private Sub cmbrefby_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrefby.SelectedIndexChanged

    End Sub

    Private Sub cmbcatogryofpatient_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbcatogryofpatient.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtaddress1.Select()
        Else

        End If
    End Sub

    Private Sub cmbcatogryofpatient_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbcatogryofpatient.SelectedIndexChanged

    End Sub

    Private Sub txtaddress1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtaddress1.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtcity.Select()
        Else

        End If
    End Sub

    Private Sub txtaddress1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtaddress1.TextChanged

    End Sub

    Private Sub txtcity_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtcity.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtmob1.Select()
        Else

        End If
    End Sub

    Private Sub txtcity_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcity.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' The order is not positional. For example, Enter in txtmob1 goes to txtage, and Enter in
    ''' txtage then goes to txtmob2, which passes on to cmbgender.
    ''' </summary>
    Private Sub txtmob1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtmob1.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtage.Select()
        Else

        End If
    End Sub

    Private Sub txtmob1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmob1.TextChanged

    End Sub

    Private Sub txtage_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtage.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtmob2.Select()
        Else

        End If
    End Sub

    Private Sub txtage_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtage.TextChanged

    End Sub

    Private Sub txtmob2_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtmob2.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmbgender.Select()
        Else

        End If
    End Sub

    Private Sub txtmob2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmob2.SelectedIndexChanged

    End Sub

    Private Sub cmbgender_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbgender.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtheight.Select()
        Else

        End If
    End Sub

    Private Sub cmbgender_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbgender.SelectedIndexChanged

    End Sub

    Private Sub txtheight_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtheight.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtweight.Select()
        Else

        End If
    End Sub

    Private Sub txtheight_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtheight.TextChanged

    End Sub

    Private Sub txtweight_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtweight.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtspo2.Select()
        Else

        End If
    End Sub

    Private Sub txtweight_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtweight.TextChanged

    End Sub

    Private Sub txtspo2_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtspo2.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtprbpm.Select()
        Else

        End If
    End Sub

    Private Sub txtspo2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtspo2.TextChanged

    End Sub

    Private Sub txtprbpm_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtprbpm.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtcase.Select()
        Else

        End If
    End Sub

    Private Sub txtprbpm_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtprbpm.TextChanged

    End Sub

    ''' <summary>
    ''' The Handles clause attaches this to txtcase, whatever the method name says, so renaming a
    ''' control means editing this clause.
    ''' </summary>
    Private Sub TextBox1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtcase.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtadvice.Select()
        Else

        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcase.TextChanged

    End Sub

    ''' <summary>
    ''' The chain ends when focus leaves txtadvice for txttestname, since no handler here moves
    ''' focus on from there.
    ''' </summary>
    Private Sub TextBox2_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtadvice.KeyDown
        If e.KeyCode = Keys.Enter Then
            txttestname.Select()
        Else

        End If
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtadvice.TextChanged

    End Sub


    ''' <summary>
    ''' Switches the form into viewing an existing entry. It hides both save buttons, shows the
    ''' other groups and buttons, and locks txtregno so the loaded registration number can't be
    ''' retyped. It then fills the fields from the database.
    ''' </summary>
    Private Sub txtentryno_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtentryno.SelectedIndexChanged
        Try
            btnsavenew.Hide()
            btnsaveold.Hide()

            GroupBox7.Show()
            GroupBox4.Show()
            Button5.Show()
            Button6.Show()
            Button1.Hide()
            Button2.Hide()
            txtregno.Enabled = False

            ' Empties the diagnosis grid up front so that a failure in the first query doesn't
            ' leave rows from the previously selected entry.
            DataGridView1diagnocis.Rows.Clear()
            ' OleDb binds "?" placeholders by position, not by name, so the order of AddWithValue
            ' calls must match the order of placeholders.
            cmd = New OleDbCommand("select idnumber,doctorremarks,clinicremarks,labteest,paidfee from opd where opdidno=?", cnt)
            cmd.Parameters.AddWithValue("?", txtentryno.Text)
            ' Only one open reader is used per connection at a time. Each reader is closed before
            ' the next ExecuteReader on cnt.
            reader = cmd.ExecuteReader
            ' If several rows match, the last one read wins. If none match, the fields keep their
            ' earlier text.
            While reader.Read
                ' A DBNull column value is shown as empty text.
                txtregno.Text = reader.Item(0).ToString()
                txtcase.Text = reader.Item(1).ToString()
                txtadvice.Text = reader.Item(2).ToString()
                RichTextBox1test.Text = reader.Item(3).ToString()
                txtpaidfee.Text = reader.Item(4).ToString()
            End While
            reader.Close()
            ' Uses txtregno.Text as set by the opd query above, so this lookup must run after that
            ' one. Swapping the order would query with the old registration number.
            cmd = New OleDbCommand("select titlename,namepatient,refby,nameofgroup,address1,city,mob1,age,sex,height,weight,spo2,prbpm from registration where regid=?", cnt)
            cmd.Parameters.AddWithValue("?", txtregno.Text)
            reader = cmd.ExecuteReader
            While reader.Read

                cmbtitle.Text = reader.Item(0).ToString()
                txtname.Text = reader.Item(1).ToString()
                cmbrefby.Text = reader.Item(2).ToString()
                txtnameofrelation.Text = reader.Item(3).ToString()
                txtaddress1.Text = reader.Item(4).ToString()
                txtcity.Text = reader.Item(5).ToString()
                txtmob1.Text = reader.Item(6).ToString()
                txtage.Text = reader.Item(7).ToString()
                cmbgender.Text = reader.Item(8).ToString()
                txtheight.Text = reader.Item(9).ToString()
                txtweight.Text = reader.Item(10).ToString()
                txtspo2.Text = reader.Item(11).ToString()
                txtprbpm.Text = reader.Item(12).ToString()

            End While
            reader.Close()


            ' Cleared again right before filling, so the grid shows only the detail rows of this
            ' entry.
            DataGridView1diagnocis.Rows.Clear()
            cmd = New OleDbCommand("select * from opddetail where opdno=?", cnt)
            cmd.Parameters.AddWithValue("?", txtentryno.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                ' Takes the first four columns of opddetail by position and puts the literal
                ' "Delete" in a fifth cell. The grid needs at least five columns, and a change in
                ' the table's column order shifts what each cell shows.
                DataGridView1diagnocis.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), "Delete")
            End While
            reader.Close()




        Catch ex As Exception
            ' Closes a reader the failed step left open, so the next query on this connection can
            ' still run, then reports the error text to the user.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub


End Class
