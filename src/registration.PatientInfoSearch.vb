' When RadioButton5 is checked, the registration matching the grid's selected row is loaded into
' the edit controls, its photo is shown, the doctor and insurance-category lists are refilled, and
' the row is copied into DataGridView3. A key release on DataGridView2showregdetails starts this.
' The code shares the form's cnt connection and its cmd and reader fields. ExecuteReader needs cnt
' to be open already, while Fill opens and closes a closed connection by itself.
Imports softwizserialno
Imports System.Data.OleDb
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Drawing.Printing
Imports GenCode128
Imports System
Imports System.Drawing.Imaging.ImageFormat

Partial Public Class registration
    Inherits System.Windows.Forms.Form

    Sub patientinfosearch()
        Dim regno As String
        Dim da As OleDbDataAdapter ' fir query exicutq out put 
        Dim builder As OleDbCommandBuilder 'database automatic command exicuter
        Dim ds As DataSet
        ' Nothing happens unless RadioButton5 is checked.
        If RadioButton5.Checked = True Then
            Try

                Button10.Show()
                ds = New DataSet()


                ' OleDb binds ? placeholders by position, so the first parameter added fills regid
                ' and the second fills regbillno. Swapping the two AddWithValue lines would swap
                ' them.
                regno = "select * from registration where regid=? and regbillno=?"


                da = New OleDbDataAdapter(regno, cnt)
                da.SelectCommand.Parameters.AddWithValue("?", DataGridView2showregdetails.CurrentRow.Cells.Item(1).Value)
                da.SelectCommand.Parameters.AddWithValue("?", DataGridView2showregdetails.CurrentRow.Cells.Item(2).Value)
                builder = New OleDbCommandBuilder(da)

                ' If no row matches, Rows(0) below throws and the Catch shows the message. Only
                ' cmbsearchregnoedit has changed by then, and the doctor lists are not refilled.
                da.Fill(ds, "registration")

                cmbsearchregnoedit.Text = cmbbarcodeserach.Text ' For Updata Option 
                ' Values are read by column ordinal from select *, so the table's column order
                ' decides which control gets which value. A DBNull value fails conversion to
                ' String and stops the remaining assignments.
                CMBgroupedit.Text = ds.Tables(0).Rows(0).Item(0)
                datetimepikeredit.Text = ds.Tables(0).Rows(0).Item(1)
                txtregidedit.Text = ds.Tables(0).Rows(0).Item(2)
                cmbrefedit.Text = ds.Tables(0).Rows(0).Item(3)
                cmbcategoryofpatientedit.Text = ds.Tables(0).Rows(0).Item(4)
                txtnameedit.Text = ds.Tables(0).Rows(0).Item(5)
                cmbselectrelectionedit.Text = ds.Tables(0).Rows(0).Item(6)
                txtnameofrelationedit.Text = ds.Tables(0).Rows(0).Item(7)
                txtaddressedit1.Text = ds.Tables(0).Rows(0).Item(8)
                txtaddressedit2.Text = ds.Tables(0).Rows(0).Item(9)
                txtcityedit.Text = ds.Tables(0).Rows(0).Item(10)
                txtstateedit.Text = ds.Tables(0).Rows(0).Item(11)
                txtmob1edit.Text = ds.Tables(0).Rows(0).Item(12)
                txtyearedit.Text = ds.Tables(0).Rows(0).Item(13)
                Cmboccupationedit.Text = ds.Tables(0).Rows(0).Item(14)
                txtageedit.Text = ds.Tables(0).Rows(0).Item(16)
                cmbsexedit.Text = ds.Tables(0).Rows(0).Item(17)
                txtheightedit.Text = ds.Tables(0).Rows(0).Item(18)
                txtweightedit.Text = ds.Tables(0).Rows(0).Item(19)
                txtremarksedit.Text = ds.Tables(0).Rows(0).Item(20)
                txtpaidfeeedit.Text = ds.Tables(0).Rows(0).Item(21)
                txtrefroomnoedit.Text = ds.Tables(0).Rows(0).Item(22)
                cmbdiagnosisedit.Text = ds.Tables(0).Rows(0).Item(23)
                cmbconsltantbyedit.Text = ds.Tables(0).Rows(0).Item(24)
                cmbpatienttypeedit.Text = ds.Tables(0).Rows(0).Item(25)
                txtbarcodeedit.Text = ds.Tables(0).Rows(0).Item(26)
                txtnoed.Text = ds.Tables(0).Rows(0).Item(27)
                cmbmaritalstatusedit.Text = ds.Tables(0).Rows(0).Item(28)
                lblusermake.Text = ds.Tables(0).Rows(0).Item(29)
                txttimeedit.Text = ds.Tables(0).Rows(0).Item(30)
                lblregtime.Text = ds.Tables(0).Rows(0).Item(30)
                txtspo2edit.Text = ds.Tables(0).Rows(0).Item(31)
                txtprbpmedit.Text = ds.Tables(0).Rows(0).Item(32)
                txtmanualregedit.Text = ds.Tables(0).Rows(0).Item(36)
                txtcashpayedit.Text = ds.Tables(0).Rows(0).Item(37)
                txtotherreceiveedit.Text = ds.Tables(0).Rows(0).Item(38)
                cmbotherreceiveedit.Text = ds.Tables(0).Rows(0).Item(39)
                txtchddcardedit.Text = ds.Tables(0).Rows(0).Item(40)
                txtbillnoedit.Text = ds.Tables(0).Rows(0).Item(41)

                txtmonthedit.Text = ds.Tables(0).Rows(0).Item(43)
                txtdayedit.Text = ds.Tables(0).Rows(0).Item(44)
                txtrighteyeedit.Text = ds.Tables(0).Rows(0).Item(45)
                txtlefteyeedit.Text = ds.Tables(0).Rows(0).Item(46)
                txtdiscountamtedit.Text = ds.Tables(0).Rows(0).Item(47)
                txtdisperedit.Text = ds.Tables(0).Rows(0).Item(48)
                dateofbirthedit.Text = ds.Tables(0).Rows(0).Item(15)

                DateTimePicker4edittime.Text = ds.Tables(0).Rows(0).Item(30)
                txtviewedit.Text = ds.Tables(0).Rows(0).Item(33)


                ' The photo file is named after grid cell 1 of the selected row plus ".jpg" in the patientpic
                ' folder under the startup path. If it is absent, noregpic.jpg is loaded instead,
                ' and if that also fails the Catch reports it.
                If (IO.File.Exists(Application.StartupPath & "\patientpic\" & DataGridView2showregdetails.CurrentRow.Cells.Item(1).Value & ".jpg")) Then
                    Me.picture1photo.Load(Application.StartupPath & "\patientpic\" & DataGridView2showregdetails.CurrentRow.Cells.Item(1).Value & ".jpg")
                Else

                    Me.picture1photo.Load(Application.StartupPath & "\patientpic\noregpic.jpg")
                End If
                ' Both doctor combos are cleared and refilled from the same column in doctorname
                ' order, so they end up with identical lists.
                cmbrefedit.Items.Clear() ' al doctor entry

                cmbconsltantbyedit.Items.Clear()
                cmd = New OleDbCommand("select * from doctornameentry order by doctorname asc", cnt)
                reader = cmd.ExecuteReader
                While reader.Read

                    cmbrefedit.Items.Add(reader.Item(1))
                    cmbconsltantbyedit.Items.Add(reader.Item(1))
                End While
                ' The reader is closed before the next command runs, since an open reader blocks
                ' other commands on cnt.
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            ' Only distinct account names in the INSURANCE group are offered as patient
            ' categories, each once, beside the fixed GENERAL, INSURANCE and GOV items.
            cmd = New OleDbCommand("select distinct accname from accountnameentry where accgroup='INSURANCE'", cnt)
            ' This runs outside the Try above, so a failure here reaches the caller instead of the
            ' MsgBox handler.
            reader = cmd.ExecuteReader

            While reader.Read
                ' This combo is never cleared, so the Contains check keeps repeated calls from
                ' adding the same name twice.
                If Not cmbcategoryofpatientedit.Items.Contains(reader.Item(0)) Then cmbcategoryofpatientedit.Items.Add(reader.Item(0))
            End While
            reader.Close()


            ' DataGridView3 ends up holding only the selected row's first three cells.
            DataGridView3.Rows.Clear()
            DataGridView3.Rows.Add(DataGridView2showregdetails.CurrentRow.Cells.Item(0).Value, DataGridView2showregdetails.CurrentRow.Cells.Item(1).Value, DataGridView2showregdetails.CurrentRow.Cells.Item(2).Value)
            ' For example, if the selected row's cell 1 holds 105, this box shows 105 and
            ' cmbsearchregnoedit keeps the earlier value.
            cmbbarcodeserach.Text = DataGridView2showregdetails.CurrentRow.Cells.Item(1).Value
        Else

        End If
    End Sub

    ''' <summary>
    ''' Every key release reloads the data, including arrow keys, and CurrentRow is then the row the
    ''' key moved to.
    ''' </summary>
    Private Sub DataGridView2showregdetails_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView2showregdetails.KeyUp
        patientinfosearch()
    End Sub
End Class
