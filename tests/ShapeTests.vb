Imports Xunit

' Jobs whose saves meet their tables by position (insert into T values (...) with no column list),
' each through the screen its menu opens, on a data file set up by the program's setup screen.
Public Class ShapeTests
    Implements IDisposable

    Private ReadOnly data As New ProgramData(runSetup:=True)
    Private ReadOnly fs As tortanix.My.MyProject.MyForms = tortanix.My.MyProject.Forms

    Public Sub New()
        data.Sql("insert into companyinfo (companyname, address1, address2) values ('TEST CLINIC', 'ADDRESS 1', 'ADDRESS 2')")
        data.Sql("update companyinfo set " & String.Join(", ", Enumerable.Range(3, 17).Select(Function(i) "[" & data.ColumnName("companyinfo", i) & "]=''")))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        data.Dispose()
    End Sub

    ' Logs in as a user of the given type, answering No to the prompts it asks.
    Private Sub LogIn(type As String)
        data.Sql("update login set type='" & type & "'")
        data.Answer = DialogResult.No
        fs.login.Show()
        fs.login.txtuserid.Text = "Admin"
        fs.login.Txtpassword.Text = "Admin"
        fs.login.btnform1ok.PerformClick()
    End Sub

    <Fact>
    Public Sub BedBookingKeepsRoomNameAndTypeInTheirColumns()
        data.Sql("insert into roomname (roomname, booked, roomtype, rentamt) values ('BED-7', 0, 'GENERAL WARD', 900)")
        LogIn("HOSPITAL_PATHO")
        fs.homepage.NewToolStripMenuItem9.PerformClick()
        Dim f = fs.Roombooking
        f.cmbipdentrynumber.Text = "1"
        f.txtregnumber.Text = "5"
        f.txtregmaxbillno.Text = "5"
        f.cmbroomtype.Text = "GENERAL WARD"
        f.Cmbroomname.Text = "BED-7"
        f.txtroomcharge.Text = "900"
        f.txtname.Text = "RAVI KUMAR"
        f.txtaddress1.Text = "12 MG ROAD"
        f.btndone.PerformClick()
        Assert.Contains("ENTRY SUCCESS-> DO YOU WANT TO PRINT ..... ", data.Messages)
        Assert.Equal("BED-7", data.Sql("select nameofroom from roombooking where regnumber=5"))
        Assert.Equal("GENERAL WARD", data.Sql("select typeofroom from roombooking where regnumber=5"))
        Assert.Equal("12 MG ROAD", data.Sql("select [add] from roombooking where regnumber=5"))
        Assert.Equal(1.0, data.Sql("select booked from roomname where roomname='BED-7'"))
    End Sub

    <Fact>
    Public Sub LeaveEntryKeepsDesignationAndDays()
        LogIn("HOSPITAL_PATHO")
        fs.homepage.LeaveMasterToolStripMenuItem.PerformClick()
        Dim f = fs.leavemaster
        f.cmbname.Text = "ANITA SHARMA"
        f.txtdes.Text = "STAFF NURSE"
        f.txtdep.Text = "WARD"
        f.txtpurposeofleave.Text = "FAMILY FUNCTION"
        f.txtnoofdays.Text = "3"
        data.Answer = DialogResult.Yes
        f.btnSave.PerformClick()
        Assert.DoesNotContain("Data type mismatch in criteria expression.", data.Messages)
        Assert.Equal("STAFF NURSE", data.Sql("select des from leavemaster where idno=1 and nameof='ANITA SHARMA'"))
        Assert.Equal(3.0, data.Sql("select noofday from leavemaster where idno=1"))
        Assert.Equal("2", f.cmbregid.Text)
    End Sub

    <Fact>
    Public Sub FetalStudyKeepsItsHeartRateText()
        LogIn("HOSPITAL_PATHO")
        fs.homepage.UltrasoundToolStripMenuItem.PerformClick()
        fs.ultrasoundpage.Button4.PerformClick()
        Dim f = fs.fetalstudyreport
        f.txtname.Text = "SITA DEVI"
        f.txtage.Text = "28"
        f.txtgender.Text = "FEMALE"
        f.txtftheartrate.Text = "142 B/M"
        data.Answer = DialogResult.Yes
        f.Button3.PerformClick()
        Assert.DoesNotContain("Data type mismatch in criteria expression.", data.Messages)
        Assert.Equal("142 B/M", data.Sql("select ftheartrate from fetalstudy where entryno=1 and patientname='SITA DEVI'"))
        Assert.Equal("2", f.txtentryno.Text)
    End Sub

    ' The van loading report offers the series of the sale bills, each ticked.
    <Fact>
    Public Sub VanLoadingReportListsTheSaleSeries()
        data.Sql("insert into saleentry (entryno, invno, series) values (1, '1', 'A')")
        LogIn("ACCOUNTS")
        fs.accountwork.VToolStripMenuItem.PerformClick()
        Dim f = fs.vanlading
        Assert.Empty(data.Messages.Where(Function(m) m.Contains("no such column")))
        Assert.Equal({"A"}, f.chkinvtype.Items.Cast(Of Object)().Select(Function(x) CStr(x)))
        Assert.True(f.chkinvtype.GetItemChecked(0))
    End Sub
End Class
