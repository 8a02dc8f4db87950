' A form for entering a new ledger account. On load it proposes the next id number, fills the
' person and head-quarter pickers, takes the city from company info, and builds a fixed list of
' account groups in a hidden grid. It also disables the opening-balance boxes when the current
' user's opening lock is set. Pressing Enter in the name box copies the name to the printing name
' and moves the user on to the group. Button4 reloads the account list on the update form and,
' depending on the group, the party lists on the purchase, sale and estimate forms, then closes.
' All queries share the cmd, reader and cnt members, so each reader is closed before the next
' command runs on that connection.
Imports System.Data.OleDb
Partial Public Class ladzerentery
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents cmbgroup As System.Windows.Forms.TextBox
    Friend WithEvents txtaccountnameedit As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents cmbbillingon As System.Windows.Forms.ComboBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents cmbhqtname As System.Windows.Forms.ComboBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1oppdate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents txtprintingname As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents lblopeninglock As System.Windows.Forms.Label

    Private Sub ladzerentery_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The next id is the highest stored idno plus one, so stored ids 1 to 7 give 8. On an
            ' empty table MAX returns NULL, which the IsDBNull branch turns into 1.
            cmd = New OleDb.OleDbCommand("select max(idno)+1 from accountnameentry", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) Then
                    TextBox5.Text = 1
                Else
                    TextBox5.Text = reader(0)
                End If
            End While
            reader.Close()
            ' DISTINCT keeps a name that is stored under several PERSON rows from being listed
            ' twice in cmbperson.
            cmd = New OleDb.OleDbCommand("select distinct accname from accountnameentry where accgroup='PERSON'", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbperson.Items.Add(reader(0))
            End While
            reader.Close()
            ' Each row overwrites cmbcity.Text, so if companyinfo has several rows, the last one
            ' read is shown.
            cmd = New OleDb.OleDbCommand("select cityname from companyinfo ", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbcity.Text = reader(0)
            End While
            reader.Close()
            cmd = New OleDb.OleDbCommand("select areaname from headqtr ", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbhqtname.Items.Add(reader(0))
            End While
            reader.Close()
            ' These are the group names the user can choose from. "COMPANY-SUNDRY CRE" and
            ' "PARTY-SUNDRY DEB" must match the literals Button4_Click tests and queries, or the
            ' other forms' lists will not refresh for those groups.
            DataGridView1.Rows.Add("COMPANY-SUNDRY CRE")
            DataGridView1.Rows.Add("PARTY-SUNDRY DEB")
            DataGridView1.Rows.Add("Duty & Taxes")
            DataGridView1.Rows.Add("SALE")
            DataGridView1.Rows.Add("PURCHASE")
            DataGridView1.Rows.Add("BANK")
            DataGridView1.Rows.Add("CASH")
            DataGridView1.Rows.Add("CASH-IN-HAND")
            DataGridView1.Rows.Add("PERSON")
            DataGridView1.Rows.Add("PROPERTIES_DEAL")
            DataGridView1.Rows.Add("Expenses(InDirect)")
            DataGridView1.Rows.Add("Expenses(Direct)")
            DataGridView1.Rows.Add("Income(InDirect)")
            DataGridView1.Rows.Add("Income(Direct)")
            DataGridView1.Rows.Add("Discount A/c")
            DataGridView1.Rows.Add("INCOME A/C")
            DataGridView1.Rows.Add("CAPITAL A/C")
            DataGridView1.Rows.Add("BRANCH")
            DataGridView1.Rows.Add("VENDER")
            DataGridView1.Rows.Add("COMPANY")
            DataGridView1.Rows.Add("INSURANCE")

            ' The grids stay hidden until Enter in txtname shows DataGridView1, so the group list
            ' appears only once a name has been typed.
            DataGridView2.Hide()
            Button3.Hide()
            DataGridView1.Hide()

            ' OleDb binds "?" parameters by position, so the "@username" name is only a label and
            ' the order of AddWithValue calls is what counts.
            cmd = New OleDb.OleDbCommand("select openinglock from userlock where username=?", cnt)
            cmd.Parameters.AddWithValue("@username", accountwork.lblusername.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                ' A value of "1" locks the opening debit and credit boxes. If the user has no row,
                ' the loop body never runs and the boxes keep their designer state.
                If reader(0) = "1" Then
                    lblopeninglock.Show()
                    txtdropp.Enabled = False
                    txtcropp.Enabled = False
                Else
                    lblopeninglock.Hide()
                    txtdropp.Enabled = True
                    txtcropp.Enabled = True
                End If
            End While
            reader.Close()
        Catch ex As Exception
            ' Any failure ends the load at that point, and the later lists and the lock check are
            ' skipped.
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' The update form's grid is cleared first, so clicking again reloads all accounts in name
        ' order rather than appending duplicates.
        ladzerenteryupdate.DataGridView1.Rows.Clear()
        cmd = New OleDb.OleDbCommand("select idno,accname,accgroup,add1,gstin,dlno,mob1,printingname from accountnameentry order by accname asc", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            ladzerenteryupdate.DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7))
            ' The count is reassigned on every row, so once the loop ends it holds the number of
            ' grid rows.
            ladzerenteryupdate.txtnetamt.Text = ladzerenteryupdate.DataGridView1.Rows.Count
        End While
        reader.Close()

        ' Only the lists tied to the chosen group are rebuilt. For any other group, only the
        ' update form's grid is reloaded.
        If cmbgroup.Text = "COMPANY-SUNDRY CRE" Then
            purwhosalepos.txtname.Items.Clear()
            cmd = New OleDb.OleDbCommand("select accname from accountnameentry where accgroup='COMPANY-SUNDRY CRE' order by accname asc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                purwhosalepos.txtname.Items.Add(reader(0))
            End While
            reader.Close()
        End If
        ' Both the sale and estimate name lists are filled with PARTY-SUNDRY DEB names followed by
        ' CUSTOMER names. Each block is alphabetical on its own, so the combined list is not one
        ' sorted sequence.
        If cmbgroup.Text = "CUSTOMER" Or cmbgroup.Text = "PARTY-SUNDRY DEB" Then
            estimateoutwhosalepos.txtname.Items.Clear()
            salewhosalepos.txtname.Items.Clear()
            cmd = New OleDb.OleDbCommand("select accname from accountnameentry where accgroup='PARTY-SUNDRY DEB' order by accname asc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                salewhosalepos.txtname.Items.Add(reader(0))
            End While
            reader.Close()
            cmd = New OleDb.OleDbCommand("select accname from accountnameentry where accgroup='CUSTOMER' order by accname asc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                salewhosalepos.txtname.Items.Add(reader(0))
            End While
            reader.Close()
            cmd = New OleDb.OleDbCommand("select accname from accountnameentry where accgroup='PARTY-SUNDRY DEB' order by accname asc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                estimateoutwhosalepos.txtname.Items.Add(reader(0))
            End While
            reader.Close()
            cmd = New OleDb.OleDbCommand("select accname from accountnameentry where accgroup='CUSTOMER' order by accname asc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                estimateoutwhosalepos.txtname.Items.Add(reader(0))
            End While
            reader.Close()
        End If
        ' The form closes only after every refresh above has run. An exception in any query leaves
        ' it open.
        Me.Close()

    End Sub

    Private Sub cmbgroup_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cmbgroup_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub cmbgroup_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub txtname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtname.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Only an empty name or one single space is rejected. A name of two spaces passes this
            ' check.
            If txtname.Text = "" Or txtname.Text = " " Then
                MsgBox("<-- Please Enter Account Name -->")
                txtname.Select()
                Exit Sub
            Else
                ' The account name becomes the default printing name, which the user can still
                ' change afterwards.
                txtprintingname.Text = txtname.Text
                DataGridView2.Hide()
                DataGridView1.Show()
                txtname.BackColor = Color.White
                cmbgroup.BackColor = Color.AliceBlue
                ' Focus goes to the group box first. If a group is already filled in, it moves
                ' straight on to the first address line.
                cmbgroup.Select()
                If cmbgroup.Text = "" Then
                    DataGridView1.Show()
                Else
                    txtaddress1.BackColor = Color.LightGray
                    txtaddress1.Select()
                End If
            End If
        End If
        ' Escape moves focus to the group box without checking the name and without showing the
        ' group grid.
        If e.KeyCode = Keys.Escape Then
            cmbgroup.Select()
        Else
        End If
    End Sub

End Class
