' When RadioButton5 is checked, the selected row of DataGridView2showregdetails picks one
' registration record, whose columns fill the edit controls; a patient photo is loaded and the
' doctor and insurance lists are refilled. The grid's KeyUp handler starts this. The form-level
' cnt, cmd and reader are shared across both queries. Since cmd.ExecuteReader needs an open
' connection, cnt must already be open when this runs.
Imports System
Imports System.Data
Imports System.Data.OleDb
Imports System.IO
Imports WebCam_Capture
Imports GenCode128

Partial Public Class registrationoldnouse
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Does nothing unless RadioButton5 is checked. Button10 is shown before the lookup, so it
    ''' stays visible even when the lookup fails.
    ''' </summary>
    Sub patientinfosearch()

        If RadioButton5.Checked = True Then
            Try
                Button10.Show()
                Dim ds As DataSet = New DataSet

                Dim query As String = "select * from registration where regid=? and regbillno=?"

                Dim adapter As OleDbDataAdapter = New OleDbDataAdapter(query, cnt)
                ' OLE DB binds "?" markers by position, not by name, so the regid value (cell 1)
                ' must be added before the regbillno value (cell 2). If CurrentRow is Nothing,
                ' this line throws, and the Catch reports it.
                adapter.SelectCommand.Parameters.AddWithValue("?", DataGridView2showregdetails.CurrentRow.Cells(1).Value)
                adapter.SelectCommand.Parameters.AddWithValue("?", DataGridView2showregdetails.CurrentRow.Cells(2).Value)
                Dim builder As OleDbCommandBuilder = New OleDbCommandBuilder(adapter)
                ' If no record matches, Rows(0) on the next lines throws, and the message box
                ' appears. The edit controls then keep whatever they held before.
                adapter.Fill(ds, "registration")
                cmbsearchregnoedit.Text = cmbbarcodeserach.Text
                ' Columns are read by position, so this mapping depends on the table's column
                ' order. A DBNull value cannot convert to Text and throws, which leaves the fields
                ' before it filled and the rest unchanged. Columns 34, 35 and 42 are never read.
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

                ' Columns 15 and 33 are set here, after the others, and column 30 feeds three
                ' controls. For example, a failure at column 15 still leaves every field up to
                ' column 48 already filled.
                dateofbirthedit.Text = ds.Tables(0).Rows(0).Item(15)
                DateTimePicker4edittime.Text = ds.Tables(0).Rows(0).Item(30)
                txtviewedit.Text = ds.Tables(0).Rows(0).Item(33)
                ' The photo file is named after cell 1 of the selected row plus ".jpg" in the
                ' patientpic folder. When that file is absent, noregpic.jpg is shown.
                If System.IO.File.Exists(Application.StartupPath & "\patientpic\" & DataGridView2showregdetails.CurrentRow.Cells(1).Value & ".jpg") Then
                    picture1photo.Load(Application.StartupPath & "\patientpic\" & DataGridView2showregdetails.CurrentRow.Cells(1).Value & ".jpg")
                Else
                    picture1photo.Load(Application.StartupPath & "\patientpic\noregpic.jpg")
                End If

                ' The lists are cleared first so that repeated searches do not stack up duplicate
                ' doctor names.
                cmbrefedit.Items.Clear()
                cmbconsltantbyedit.Items.Clear()
                cmd = New OleDbCommand("select * from doctornameentry order by doctorname asc", cnt)
                reader = cmd.ExecuteReader
                Do While reader.Read = True
                    ' Column 1 of each doctornameentry row goes into both the referring and
                    ' consultant lists, sorted by doctorname.
                    cmbrefedit.Items.Add(reader(1))
                    cmbconsltantbyedit.Items.Add(reader(1))
                Loop
                ' The reader must be closed before the next ExecuteReader on cnt, because the
                ' connection accepts no other command while a reader is open.
                reader.Close()

            Catch ex As Exception
                MsgBox(ex.Message)

            End Try
            ' This sits outside the Try, so insurance names still load when the record lookup
            ' failed, and an error here is not caught. Only accounts in the INSURANCE group are
            ' listed, each once, beside the fixed GENERAL, INSURANCE and GOV items.
            cmd = New OleDbCommand("select distinct accname from accountnameentry where accgroup='INSURANCE'", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                ' This list is never cleared between calls, so the Contains check keeps each later
                ' search from adding the same insurance name again.
                If Not cmbcategoryofpatientedit.Items.Contains(reader(0)) Then cmbcategoryofpatientedit.Items.Add(reader(0))
            Loop
            reader.Close()
            ' DataGridView3 always ends up holding at most one row: cells 0, 1 and 2 of the
            ' currently selected registration row.
            DataGridView3.Rows.Clear()
            If DataGridView2showregdetails.CurrentRow IsNot Nothing Then
                DataGridView3.Rows.Add(DataGridView2showregdetails.CurrentRow.Cells(0).Value, DataGridView2showregdetails.CurrentRow.Cells(1).Value, DataGridView2showregdetails.CurrentRow.Cells(2).Value)
                ' The search text is updated only after cmbsearchregnoedit above has already used
                ' its earlier value.
                cmbbarcodeserach.Text = DataGridView2showregdetails.CurrentRow.Cells(1).Value
            End If
        End If

    End Sub

    ''' <summary>
    ''' Any key release reloads the record. Arrow keys move the selection before KeyUp fires, so
    ''' stepping through the grid shows each newly selected patient.
    ''' </summary>
    Private Sub DataGridView2showregdetails_KeyUp(sender As Object, e As KeyEventArgs) Handles DataGridView2showregdetails.KeyUp
        Call patientinfosearch()
    End Sub
End Class
