' Prepares the registration form when it loads, before any entry is made. It hides or disables
' edit, search and payment controls, then runs a series of OleDb queries over the shared
' connection cnt, reusing the shared cmd and reader fields and closing each reader before the next
' command is built. Those queries fill the pick lists, propose the next registration, bill,
' receipt and patient numbers, apply the show/hide flags from registrationsetup and the per-user
' locks from userlock, and set the form-level values locksaledate, namechangeold and generalon for
' other handlers to read. The work is split into three Try blocks, so an error shows a message box
' and loading resumes at the next block.
Imports System.Net.Mail
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports System.Data
Partial Public Class registrationoldnouse
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once on MyBase.Load. The hides come first so that the later setup steps can show some
    ''' controls again: GroupBox3, GroupBox4, Label145 and Label142 are hidden here but reappear at
    ''' the software-feature check, and Button10 reappears under an update lock.
    ''' </summary>
    Private Sub registration_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        DataGridView2showregdetails.Hide()
        Button17.Hide()
        GroupBox5.Hide()
        DateTimePicker4regdefulttoday.Enabled = False


        txtregfeeedit.Enabled = False
        txtdrfeeedit.Enabled = False

        GroupBox1.Enabled = False
        PictureBox4qrpayment.Hide()
        cmbregprevies.Hide()
        Button5.Hide()
        cmbsearchregnoedit.Hide()
        cmbpatientmobnoedit.Hide()
        cmbbarcodeserach.Hide()
        Button10.Hide()

        cmbpatienttypeedit.Enabled = False
        cmbconsltantbyedit.Enabled = False

        grouppatientprevies.Hide()
        PictureBox1.Hide()
        GroupBox3.Hide()

        GroupBox4.Hide()
        Label145.Hide()
        Label142.Hide()

        ' The logged-in user name is read from the homepage form; the same homepage label is the
        ' key for the userlock query further down.
        Me.lblusermake.Text = homepage.Label2user.Text
        cmbnewoldgroup.Select()
        cmbsearchregnoedit.Select()
        Try
            ' The loop adds column index 1 of each doctornameentry row, so the position of that
            ' column in the table decides what appears; rows arrive sorted by doctorname. Both
            ' cmbrefby and cmbconsltantby receive every name.
            cmbrefby.Items.Clear()
            cmbrefedit.Items.Clear()
            cmd = New OleDbCommand("select * from doctornameentry order by doctorname asc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbrefby.Items.Add(reader(1))
                cmbconsltantby.Items.Add(reader(1))


            End While
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        cmbnewoldgroup.Select()

        Try
            ' MAX over an empty table returns NULL, and NULL+1 stays NULL, which is why the
            ' IsDBNull branch seeds 1. For example, a highest regid of 41 yields 42, and 42 is
            ' copied into all three registration-number boxes. The value is computed once at load
            ' time.
            cmd = New OleDbCommand("select max(regid)+1 from registration", cnt)
            reader = cmd.ExecuteReader

            While reader.Read
                If IsDBNull(reader(0)) = True Then
                    txtregno.Text = 1
                    txtmanualregno.Text = 1
                    txtregnodublicate.Text = 1
                Else
                    txtregno.Text = reader(0)
                    txtmanualregno.Text = reader(0)
                    txtregnodublicate.Text = reader(0)
                End If

            End While
            reader.Close()

            ' The bill number follows the same MAX+1 pattern with a fallback to 1, kept separate
            ' from regid so the two counters advance independently.
            cmd = New OleDbCommand("select max(regbillno)+1 from registration", cnt)
            reader = cmd.ExecuteReader

            While reader.Read
                If IsDBNull(reader(0)) = True Then
                    txtbillno.Text = 1
                Else
                    txtbillno.Text = reader(0)
                End If

            End While
            reader.Close()
            ' Column 0 of each feesetup row becomes a patient-type choice. The fee lookup later
            ' matches cmbpatienttype.Text against nameoffee, and Items.Add does not change that
            ' Text.
            cmd = New OleDbCommand("select * from feesetup", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbpatienttype.Items.Add(reader(0))
                cmbpatienttypeedit.Items.Add(reader(0))
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try
            ' The receipt number uses the same MAX+1 pattern on moneyreceiptamt, with 1 when the
            ' table has no rows.
            cmd = New OleDbCommand("select max(recno)+1 from moneyreceiptamt", cnt)
            reader = cmd.ExecuteReader

            While reader.Read
                If IsDBNull(reader(0)) = True Then
                    txtrecno.Text = 1
                Else
                    txtrecno.Text = reader(0)
                End If

            End While
            reader.Close()
            ' If companyinfo held several rows, each iteration would overwrite the boxes and the
            ' last row would win. txtstate is overwritten again at the end of the handler anyway.
            cmd = New OleDbCommand("select cityname,statename from companyinfo", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                txtcity.Text = reader(0)
                txtstate.Text = reader(1)
            End While
            reader.Close()

            ' The flags are read by ordinal position, so the indexes used below must stay aligned
            ' with the order of this SELECT list. A column change here means renumbering every
            ' reader(n) that follows.
            cmd = New OleDbCommand("select selectrelection,nameofrel,add1,city,state,mob1,mob2,occuption,dateofbirth,gender,height,weight,viewfee,selectdia,patienttype,remarks,barcode,receivefee,refroomno,typeofpatient,counsltant,add2,age,manualregno,opdprint,meritalstatus,countryname,spo2andprbpm,autoregno,spo2,prbpm,patientnomanual,autopatientnooff,defulttitle,rename,lename,regfeereplacedr,citynameshowhide,statenameshowhide from registrationsetup", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                ' Indexes 0 to 22 act only on "N", which disables and hides both the new-entry and
                ' edit versions of a field plus their labels. Any other value leaves those
                ' controls in their designer state.
                If reader(0) = "N" Then
                    Me.cmbselectrelectionedit.Enabled = False
                    Me.cmbselectrelation.Enabled = False
                    Me.Label7.Hide()
                    Me.Label23.Hide()
                    Me.cmbselectrelectionedit.Hide()
                    Me.cmbselectrelation.Hide()
                End If
                If reader(1) = "N" Then
                    Me.txtnameofrelation.Enabled = False
                    Me.txtnameofrelationedit.Enabled = False
                    Me.Label12.Hide()
                    Me.Label43.Hide()
                    Me.txtnameofrelation.Hide()
                    Me.txtnameofrelationedit.Hide()
                End If
                If reader(2) = "N" Then
                    Me.txtaddress1.Enabled = False
                    Me.txtaddressedit1.Enabled = False
                    Me.Label8.Hide()
                    Me.Label47.Hide()
                    Me.txtaddress1.Hide()
                    Me.txtaddressedit1.Hide()
                End If
                If reader(3) = "N" Then
                    Me.txtcity.Enabled = False
                    Me.txtcityedit.Enabled = False
                    Me.Label9.Hide()
                    Me.Label46.Hide()
                    Me.txtcity.Hide()
                    Me.txtcityedit.Hide()
                End If
                If reader(4) = "N" Then
                    Me.txtstate.Enabled = False
                    Me.txtstateedit.Enabled = False
                    Me.Label45.Hide()
                    Me.Label10.Hide()
                    Me.txtstate.Hide()
                    Me.txtstateedit.Hide()
                End If
                If reader(5) = "N" Then
                    Me.txtmob1.Enabled = False
                    Me.txtmob1edit.Enabled = False
                    Me.Label11.Hide()
                    Me.Label44.Hide()
                    Me.txtmob1.Hide()
                    Me.txtmob1edit.Hide()
                End If
                If reader(7) = "N" Then
                    Me.cmboccupation.Enabled = False
                    Me.Cmboccupationedit.Enabled = False
                    Me.Label13.Hide()
                    Me.Label42.Hide()
                    Me.cmboccupation.Hide()
                    Me.Cmboccupationedit.Hide()
                End If
                If reader(8) = "N" Then
                    Me.dateofbirthedit.Enabled = False
                    Me.datetimetxtdateofbirth.Enabled = False
                    Me.Label14.Hide()
                    Me.Label41.Hide()
                    Me.dateofbirthedit.Hide()
                    Me.datetimetxtdateofbirth.Hide()
                End If
                If reader(9) = "N" Then
                    Me.cmbgender.Enabled = False
                    Me.cmbsexedit.Enabled = False
                    Me.Label36.Hide()
                    Me.Label37.Hide()
                    Me.cmbgender.Hide()
                    Me.cmbsexedit.Hide()
                End If
                If reader(10) = "N" Then
                    Me.txtheight.Enabled = False
                    Me.txtheightedit.Enabled = False
                    Me.Label15.Hide()
                    Me.Label40.Hide()
                    Me.txtheight.Hide()
                    Me.txtheightedit.Hide()
                End If
                If reader(11) = "N" Then
                    Me.txtweight.Enabled = False
                    Me.txtweightedit.Enabled = False
                    Me.Label16.Hide()
                    Me.Label39.Hide()
                    Me.txtweight.Hide()
                    Me.txtweightedit.Hide()
                End If
                If reader(12) = "N" Then
                    Me.txtviewedit.Enabled = False
                    Me.txtviewfee.Enabled = False
                    Me.Label19.Hide()
                    Me.Label31.Hide()
                    Me.txtviewedit.Hide()
                    Me.txtviewfee.Hide()

                End If
                If reader(13) = "N" Then
                    Me.cmbdiagnosis.Enabled = False
                    Me.cmbdiagnosisedit.Enabled = False
                    Me.RadioButton6.Hide()
                    Me.RadioButton7.Hide()
                    Me.cmbdiagnosis.Hide()
                    Me.cmbdiagnosisedit.Hide()
                End If
                If reader(14) = "N" Then
                    Me.cmbpatienttype.Enabled = False
                    Me.cmbpatienttypeedit.Enabled = False
                    Me.RadioButton1.Hide()
                    Me.Label32.Hide()
                    Me.cmbpatienttype.Hide()
                    Me.cmbpatienttypeedit.Hide()
                End If
                If reader(15) = "N" Then
                    Me.txtremarks.Enabled = False
                    Me.txtremarksedit.Enabled = False
                    Me.Label17.Hide()
                    Me.Label38.Hide()
                    Me.txtremarks.Hide()
                    Me.txtremarksedit.Hide()
                End If

                If reader(16) = "N" Then
                    Me.txtbarcode.Enabled = False
                    Me.txtbarcodeedit.Enabled = False
                    Me.Label27.Hide()
                    Me.Label33.Hide()
                    Me.txtbarcode.Hide()
                    Me.txtbarcodeedit.Hide()
                End If
                If reader(17) = "N" Then
                    Me.txtpaidfee.Enabled = False
                    Me.txtpaidfeeedit.Enabled = False
                    Me.Label18.Hide()
                    Me.Label30.Hide()
                    Me.txtpaidfee.Hide()
                    Me.txtpaidfeeedit.Hide()
                End If
                If reader(18) = "N" Then
                    Me.txtrefroomnoedit.Enabled = False
                    Me.txtrefroomno.Enabled = False
                    Me.Label20.Hide()
                    Me.Label35.Hide()
                    Me.txtrefroomnoedit.Hide()
                    Me.txtrefroomno.Hide()

                End If
                If reader(19) = "N" Then
                    Me.cmbcatogryofpatient.Enabled = False
                    Me.cmbcategoryofpatientedit.Enabled = False
                    Me.Label5.Hide()
                    Me.Label50.Hide()
                    Me.cmbcatogryofpatient.Hide()
                    Me.cmbcategoryofpatientedit.Hide()

                End If
                If reader(20) = "N" Then
                    Me.cmbconsltantby.Enabled = False
                    Me.cmbconsltantbyedit.Enabled = False
                    Me.cmbconsltantby.Hide()
                    Me.cmbconsltantbyedit.Hide()

                End If
                If reader(21) = "N" Then
                    Me.txtaddress2.Enabled = False
                    Me.txtaddressedit2.Enabled = False
                    Me.txtaddress2.Hide()
                    Me.txtaddressedit2.Hide()

                End If
                If reader(22) = "N" Then
                    Me.txtyear.Enabled = False
                    Me.txtageedit.Enabled = False
                    Me.txtyear.Hide()
                    Me.txtageedit.Hide()
                    Me.Label48.Hide()
                    Me.Label61.Hide()

                End If
                ' From index 23 on, several flags have an explicit Else branch, so these fields
                ' are actively shown when the flag is anything other than "N".
                If reader(23) = "N" Then
                    Me.txtmanualregno.Hide()
                    Me.txtmanualregedit.Hide()
                Else
                    Me.txtmanualregno.Show()
                    Me.txtmanualregno.Show()
                End If
                ' lblopdprint carries the OPD print choice as the text 0 or 1 for other code on
                ' the form to test.
                If reader(24) = "N" Then
                    Me.lblopdprint.Text = 0
                Else
                    Me.lblopdprint.Text = 1
                End If
                ' Label50 is also hidden by the index 19 branch. Because this block runs later,
                ' its Else branch wins: with index 19 "N" and index 25 "Y", Label50 ends up
                ' visible.
                If reader(25) = "N" Then
                    Me.cmbmaritalstatusedit.Hide()
                    Me.cmbmarotalstatus.Hide()
                    Me.cmbmaritalstatusedit.Enabled = False
                    Me.cmbmarotalstatus.Enabled = False
                    Me.Label50.Hide()
                    Me.Label67.Hide()
                Else
                    Me.cmbmaritalstatusedit.Show()
                    Me.cmbmarotalstatus.Show()
                    Me.cmbmaritalstatusedit.Enabled = True
                    Me.cmbmarotalstatus.Enabled = True
                    Me.Label50.Show()
                    Me.Label67.Show()
                End If


                If reader(26) = "N" Then
                    Me.cmbcountryname.Hide()
                    Me.cmbcountrynameedit.Hide()
                    Me.cmbcountryname.Enabled = False
                    Me.cmbcountrynameedit.Enabled = False
                    Me.Label74.Hide()
                    Me.Label75.Hide()
                Else
                    Me.cmbcountryname.Show()
                    Me.cmbcountrynameedit.Show()
                    Me.cmbcountryname.Enabled = True
                    Me.cmbcountrynameedit.Enabled = True
                    Me.Label74.Show()
                    Me.Label75.Show()
                End If
                ' A single flag governs all four SpO2/PR inputs and Labels 69 to 72.
                If reader(27) = "N" Then
                    Me.txtspo2.Hide()
                    Me.txtspo2edit.Hide()
                    Me.txtprbpm.Hide()
                    Me.txtprbpmedit.Hide()
                    Me.txtspo2.Enabled = False
                    Me.txtspo2edit.Enabled = False
                    Me.txtprbpm.Enabled = False
                    Me.txtprbpmedit.Enabled = False
                    Me.Label69.Hide()
                    Me.Label70.Hide()
                    Me.Label71.Hide()
                    Me.Label72.Hide()
                Else
                    Me.txtspo2.Show()
                    Me.txtspo2edit.Show()
                    Me.txtprbpm.Show()
                    Me.txtprbpmedit.Show()
                    Me.txtspo2.Enabled = True
                    Me.txtspo2edit.Enabled = True
                    Me.txtprbpm.Enabled = True
                    Me.txtprbpmedit.Enabled = True
                    Me.Label69.Show()
                    Me.Label70.Show()
                    Me.Label71.Show()
                    Me.Label72.Show()
                End If

                If reader(28) = "N" Then
                    chkautoregno.Checked = False
                Else
                    chkautoregno.Checked = True
                End If
                ' The captions of the SpO2 and PR labels come from setup columns 29 and 30, with
                ' each caption placed on both the new and edit labels.
                Me.Label69.Text = reader(29)
                Me.Label72.Text = reader(29)
                Me.Label70.Text = reader(30)
                Me.Label71.Text = reader(30)

                ' lblpatientno keeps the patientnomanual value, which the branch after this loop
                ' tests against "N" to choose how txtno is numbered.
                Me.lblpatientno.Text = reader(31)
                ' This flag is true on "Y", while most flags above react to "N". A value such as
                ' blank therefore unchecks the box here.
                If reader(32) = "Y" Then
                    chkautopatientnooff.Checked = True
                Else
                    chkautopatientnooff.Checked = False
                End If

                Me.cmbtitle.Text = reader(33)
                Me.cmbtitleedit.Text = reader(33)
                ' After these assignments Label140re and Label144reedit hold column 34 and
                ' Label141le holds column 35. Label143leedit also ends with column 35, because its
                ' last assignment wins.
                Me.Label144reedit.Text = reader(34)
                Me.Label140re.Text = reader(34)
                Me.Label144reedit.Text = reader(34)
                Me.Label143leedit.Text = reader(34)
                Me.Label141le.Text = reader(35)
                Me.Label143leedit.Text = reader(35)

                ' The same regfeereplacedr flag drives both the new-entry and edit check boxes, so
                ' the two always start in agreement.
                If reader(36) = "Y" Then
                    Me.chkregfee.Checked = True
                    Me.chkregfeeedit.Checked = True
                Else
                    Me.chkregfee.Checked = False
                    Me.chkregfeeedit.Checked = False
                End If
                ' When the city or state name flag is "N", only the drop-down item lists are
                ' cleared.
                If reader(37) = "N" Then
                    Me.txtcity.Items.Clear()
                Else

                End If
                If reader(38) = "N" Then
                    Me.txtstate.Items.Clear()
                Else

                End If
            End While
            reader.Close()
            ' With manual patient numbering set to "N", the next number is the day's highest
            ' patientno plus one. Both BETWEEN bounds are the same homepage date, written month
            ' first in Access # literals, so only that day is searched. For example, a max of 7
            ' gives 8, and no rows today gives 1. Otherwise the number is todaypatientnostart plus
            ' one from settingoption.
            If lblpatientno.Text = "N" Then
                cmd = New OleDbCommand("select max(patientno)+1 from registration where regdate between #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# and #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "#", cnt)
                reader = cmd.ExecuteReader

                While reader.Read
                    If IsDBNull(reader(0)) = True Then
                        txtno.Text = 1
                    Else
                        txtno.Text = reader(0)
                    End If

                End While
                reader.Close()
            Else
                cmd = New OleDbCommand("select max(todaypatientnostart)+1 from settingoption ", cnt)
                reader = cmd.ExecuteReader

                While reader.Read
                    If IsDBNull(reader(0)) = True Then
                        txtno.Text = 1
                    Else
                        txtno.Text = reader(0)
                    End If

                End While
                reader.Close()
            End If
            ' OleDb binds ? placeholders by position, so the "?" name is ignored and only the
            ' order of AddWithValue calls matters.
            cmd = New OleDbCommand("select feeamt from feesetup where nameoffee=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbpatienttype.Text)
            reader = cmd.ExecuteReader

            While reader.Read

                ' Math.Round with 0 digits rounds halves to even by default, so 150.5 becomes 150
                ' and 151.5 becomes 152. The rounded fee is copied into view fee, paid fee,
                ' registration fee and cash pay, with the discount reset to 0. If no feesetup row
                ' matches, these boxes keep their previous contents.
                txtviewfee.Text = Math.Round(reader(0), 0)
                txtpaidfee.Text = Math.Round(reader(0), 0)
                Me.txtregfee.Text = txtviewfee.Text
                Me.txtcashpay.Text = Me.txtviewfee.Text
                txtdiscountamt.Text = 0

            End While
            reader.Close()


            ' Each userlock column is a lock where 1 means denied. If the user has no row, the
            ' loop body never runs and every button keeps its designer state.
            cmd = New OleDbCommand("select regn,regu,regd,regreceivefeeamt,regdatelock,hosnamechangeold from userlock where username=?", cnt)
            cmd.Parameters.AddWithValue("?", homepage.Label2user.Text)
            reader = cmd.ExecuteReader

            While reader.Read

                ' When regn is 1, Button1 and Button7 are both disabled; otherwise both are
                ' enabled.
                If reader(0) = 1 Then
                    Button1.Enabled = False
                    Button7.Enabled = False
                Else
                    Button1.Enabled = True
                    Button7.Enabled = True
                End If
                ' When regu is 1, Button3 is disabled, Button10 is shown, and every edit-side
                ' control is disabled. The Else branch only re-enables Button3 and hides Button10.
                If reader(1) = 1 Then
                    Button3.Enabled = False
                    Button10.Show()

                    Me.CMBgroupedit.Enabled = False
                    Me.datetimepikeredit.Enabled = False
                    Me.txtregidedit.Enabled = False
                    Me.cmbrefedit.Enabled = False
                    Me.cmbcategoryofpatientedit.Enabled = False

                    Me.txtnameedit.Enabled = False
                    Me.cmbselectrelectionedit.Enabled = False
                    Me.txtnameofrelationedit.Enabled = False
                    Me.txtaddressedit1.Enabled = False
                    Me.txtaddressedit2.Enabled = False
                    Me.txtcityedit.Enabled = False
                    Me.txtstateedit.Enabled = False
                    Me.txtmob1edit.Enabled = False
                    Me.txtyearedit.Enabled = False
                    Me.Cmboccupationedit.Enabled = False
                    Me.datetimetxtdateofbirth.Enabled = False
                    Me.txtageedit.Enabled = False
                    Me.cmbsexedit.Enabled = False
                    Me.txtheightedit.Enabled = False
                    Me.txtweightedit.Enabled = False
                    Me.txtremarksedit.Enabled = False

                    Me.txtviewedit.Enabled = False

                    Me.txtpaidfeeedit.Enabled = False

                    Me.RadioButton1.Enabled = False

                    Me.txtrefroomnoedit.Enabled = False
                    Me.cmbdiagnosisedit.Enabled = False
                    Me.cmbconsltantbyedit.Enabled = False
                    Me.cmbpatienttypeedit.Enabled = False


                Else
                    Button3.Enabled = True
                    Button10.Hide()
                End If
                If reader(2) = 1 Then
                    Button5.Enabled = False
                Else
                    Button5.Enabled = True
                End If
                ' When regreceivefeeamt is 1, the fee amounts stay at the looked-up values because
                ' the user cannot type into those boxes.
                If reader(3) = 1 Then
                    txtpaidfee.Enabled = False
                    txtviewfee.Enabled = False
                Else
                    txtpaidfee.Enabled = True
                    txtviewfee.Enabled = True
                End If
                ' locksaledate records the date lock as 1 or 0 for other handlers, alongside
                ' disabling both date pickers.
                If reader(4) = 1 Then
                    locksaledate = 1
                    Me.DATETIMEPIKERreg.Enabled = False
                    Me.datetimepikeredit.Enabled = False
                Else
                    locksaledate = 0
                    Me.DATETIMEPIKERreg.Enabled = True
                    Me.datetimepikeredit.Enabled = True
                End If
                ' namechangeold is stored for other code and is not used inside this handler.
                namechangeold = reader(5)
            End While
            reader.Close()
            ' Label73 holds the valideregdays setting as text.
            cmd = New OleDbCommand("select valideregdays from settingoption ", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                Label73.Text = reader(0)
            End While
            reader.Close()
            ' Only report formats whose billtype is REG are offered in cmbformatname.
            cmd = New OleDbCommand("select rptname from invoicebillfortmat where billtype='REG'", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                Me.cmbformatname.Items.Add(reader(0))
            End While
            reader.Close()
            ' DISTINCT keeps an insurance account name from appearing twice when accountnameentry
            ' repeats it.
            cmd = New OleDbCommand("select distinct accname from accountnameentry where accgroup='INSURANCE'", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbcatogryofpatient.Items.Add(reader(0))
            End While
            reader.Close()

            ' generalon is reset to 0 before the check. OPTICAL shows both group boxes and Labels
            ' 145 and 142 and sets 1; GENERAL-OPD shows the group boxes, keeps those labels hidden
            ' and sets 1. Any other value leaves generalon at 0 and the panels hidden.
            generalon = 0
            cmd = New OleDbCommand("select softwarefeature from settingoption ", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If reader(0) = "OPTICAL" Then
                    Me.GroupBox3.Show()
                    Me.GroupBox4.Show()

                    Me.Label145.Show()
                    Me.Label142.Show()

                    generalon = 1

                End If
                If reader(0) = "GENERAL-OPD" Then
                    Me.GroupBox3.Show()
                    Me.GroupBox4.Show()
                    Me.Label145.Hide()
                    Me.Label142.Hide()
                    generalon = 1
                End If

            End While
            reader.Close()

        Catch ex As Exception
            ' An exception thrown mid-loop can leave the shared reader open, so it is closed here
            ' before the message appears.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
        ' This runs after every Try block, so the state text always ends as homepage's state name,
        ' replacing any value from companyinfo.
        Me.txtstate.Text = homepage.lblstatename.Text

    End Sub


    ''' <summary>
    ''' Bound to the GotFocus event of cmbnewoldgroup; the body is empty, so gaining focus triggers
    ''' no action from this handler.
    ''' </summary>
    Private Sub Cmbbgroup_GotFocus(sender As Object, e As EventArgs) Handles cmbnewoldgroup.GotFocus

    End Sub


End Class
