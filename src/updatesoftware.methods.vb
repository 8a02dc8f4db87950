Partial Class updatesoftware

    Public Sub emailsetup()
        Try
            cmd = New OleDb.OleDbCommand("create table emailsetup (owneremailid text(255));", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table emailsetup add column emailidpassword text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
    End Sub

    Public Sub accountnameentrysetup()
        Try
            cmd = New OleDb.OleDbCommand("create table accountnameentry (idno number);", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table accountnameentry add column accgroup text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table accountnameentry add column accname text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table accountnameentry add column add1 text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table accountnameentry add column add2 text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table accountnameentry add column city text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table accountnameentry add column pincode text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table accountnameentry add column mob1 text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table accountnameentry add column mob2 text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table accountnameentry add column emailno text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table accountnameentry add column panno text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table accountnameentry add column adharno text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table accountnameentry add column gstin text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table accountnameentry add column oppdr number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table accountnameentry add column oppcr number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table accountnameentry add column perdaypey number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table accountnameentry add column statename text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table accountnameentry add column personname text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table accountnameentry add column dlno text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table accountnameentry add column regno text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table accountnameentry add column balanceamt number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table accountnameentry add column hqtname text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table accountnameentry add column billingon text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table accountnameentry add column oppamtdate datetime", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table accountnameentry add column printingname text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
    End Sub

    Public Sub opdentrysetup()
        Try
            cmd = New OleDb.OleDbCommand("create table opd (opdidno number);", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table opd add column testserise text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table opd add column idnumber number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table opd add column testdate datetime", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table opd add column doctorname text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table opd add column patienqueno text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table opd add column remarks text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table opd add column nameofpaintent text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table opd add column [add] text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table opd add column city text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table opd add column state text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table opd add column mob text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table opd add column nameofrelation text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table opd add column dateofbirth text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table opd add column age text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table opd add column sex text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table opd add column height text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table opd add column weight text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table opd add column mail text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table opd add column paidfee number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table opd add column doctorremarks Memo", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table opd add column clinicremarks Memo", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table opd add column xrayeguccg Memo", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table opd add column labteest Memo", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table opd add column h1 text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table opd add column h2 text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table opd add column h3 text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table opd add column h4 text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table opd add column h5 text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table opd add column h6 text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table opd add column h7 text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table opd add column h8 text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table opd add column h9 text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table opd add column h10 text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table opd add column h11 text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table opd add column h12 text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table opd add column opdno text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table opd add column ayshmanno text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table opd add column username text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table opd add column diagnosisentry text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table opd add column patientremarks text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
    End Sub

    Public Sub opdbillshortsetup()
        Try
            cmd = New OleDb.OleDbCommand("create table opdbillshort (entryno number);", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table opdbillshort add column opddate datetime", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table opdbillshort add column regno number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table opdbillshort add column regbillno number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table opdbillshort add column patientname text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table opdbillshort add column patientremarks text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table opdbillshort add column totalamt number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table opdbillshort add column totaldis number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table opdbillshort add column totalnetamt number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table opdbillshort add column totalpay number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table opdbillshort add column cashrec number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table opdbillshort add column onlinerec number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table opdbillshort add column lastdate datetime", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table opdbillshort add column lastpayment number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table opdbillshort add column username text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table opdbillshort add column entrytime text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
    End Sub

    Public Sub dischargesummarysetup()
        Try
            cmd = New OleDb.OleDbCommand("create table dischargesummary (entryno number);", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table dischargesummary add column regno text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table dischargesummary add column admittdate text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table dischargesummary add column operationdate text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table dischargesummary add column dischargedate text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table dischargesummary add column casetype Memo", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table dischargesummary add column treatmentgiven Memo", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table dischargesummary add column conditiondisch Memo", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table dischargesummary add column furtheradvice Memo", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table dischargesummary add column operationtype text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table dischargesummary add column admitttime text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table dischargesummary add column dischtime text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table dischargesummary add column drconsultant text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table dischargesummary add column Diagnosis Memo", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table dischargesummary add column patienthistory Memo", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table dischargesummary add column patientce Memo", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table dischargesummary add column patientremarks Memo", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table dischargesummary add column patientsurgery Memo", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table dischargesummary add column patientanesthesia Memo", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table dischargesummary add column patienthospitalcourse Memo", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
    End Sub

    Public Sub ipdservicefeaturesetting()
        Try
            cmd = New OleDb.OleDbCommand("create table ipdservicesetup (ipdautoincdays number);", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table ipdservicesetup add column ipdservicedatewise number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
    End Sub

    Public Sub sampleentrydetailsetup()
        Try
            cmd = New OleDb.OleDbCommand("create table sampledetails (testcode text(255));", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table sampledetails add column testname text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table sampledetails add column testcharge number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table sampledetails add column receivetestamt number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table sampledetails add column idno number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table sampledetails add column entrydate datetime", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table sampledetails add column patientname text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table sampledetails add column regno text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table sampledetails add column username text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table sampledetails add column labname text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table sampledetails add column centerdis number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table sampledetails add column drdis number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table sampledetails add column otherpay number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table sampledetails add column regbillno number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
    End Sub

    Public Sub incoicebillformat()
        Try
            cmd = New OleDb.OleDbCommand("create table invoicebillfortmat (rptname text(255));", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table invoicebillfortmat add column billtype text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
    End Sub

    Public Sub newtestdonespecialreportsetup()
        Try
            cmd = New OleDb.OleDbCommand("create table testnameparameterspl (parametername text(255));", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table testnameparameterspl add column p1 text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table testnameparameterspl add column p2 text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table testnameparameterspl add column p3 text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table testnameparameterspl add column p4 text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table testnameparameterspl add column p5 text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table testnameparameterspl add column p6 text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table testnameparameterspl add column p7 text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table testnameparameterspl add column p8 text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table testnameparameterspl add column p9 text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table testnameparameterspl add column p10 text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table testnameparameterspl add column p11 text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table testnameparameterspl add column testname text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table testnameparameterspl add column testid text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table testnameparameterspl add column splreport Memo", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table testnameparameterspl add column ascno number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table testnameparameterspl add column remarks text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table testnameparameterspl add column entryno number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table testnameparameterspl add column regno text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
    End Sub

    Public Sub packagesetup()
        Try
            cmd = New OleDb.OleDbCommand("create table packageentry (treatmentname text(255));", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table packageentry add column servicename text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table packageentry add column charge number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table packageentry add column qty number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table packageentry add column totalamount number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table packageentry add column remarks text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table packageentry add column ascno number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
    End Sub

    Public Sub productgroupsetup()
        Try
            cmd = New OleDb.OleDbCommand("create table productgroup (groupid number);", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table productgroup add column groupname text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
    End Sub

    Public Sub operationdatesetupeye()
        Try
            cmd = New OleDb.OleDbCommand("create table operationdateentry (entryno number);", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table operationdateentry add column entrydate datetime", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table operationdateentry add column operationdate datetime", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table operationdateentry add column operationtime text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table operationdateentry add column patientregno text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table operationdateentry add column patientbillno text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table operationdateentry add column patientname text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table operationdateentry add column operationnametype text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table operationdateentry add column operationamt number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table operationdateentry add column otherextraamt number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table operationdateentry add column totalnetamt number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table operationdateentry add column refbydoctor text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table operationdateentry add column updatemobno text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
    End Sub

    Public Sub salepos()
        Try
            cmd = New OleDb.OleDbCommand("create table salepos (productname text(255));", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salepos add column salerate number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salepos add column qty number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salepos add column amountsale number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salepos add column saledate datetime", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salepos add column invno number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salepos add column procode number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salepos add column disper number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salepos add column disamt number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salepos add column totaldisamt number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salepos add column netamt number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salepos add column details text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salepos add column bcode text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salepos add column taxper number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salepos add column taxamt number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salepos add column hsncode text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salepos add column ascno number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salepos add column maxno number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salepos add column mrprate number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
    End Sub

    Public Sub saleposqnt()
        Try
            cmd = New OleDb.OleDbCommand("create table saleposqnt (productname text(255));", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleposqnt add column salerate number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleposqnt add column qty number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleposqnt add column amountsale number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleposqnt add column saledate datetime", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleposqnt add column invno number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleposqnt add column procode number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleposqnt add column disper number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleposqnt add column disamt number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleposqnt add column totaldisamt number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleposqnt add column netamt number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleposqnt add column details text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleposqnt add column bcode text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleposqnt add column taxper number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleposqnt add column taxamt number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleposqnt add column hsncode text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleposqnt add column ascno number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleposqnt add column maxno number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleposqnt add column mrprate number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
    End Sub

    Public Sub propertiessalesetup()
        Try
            cmd = New OleDb.OleDbCommand("create table saleproperties (entryno number);", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleproperties add column entrydate datetime", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleproperties add column partyname text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleproperties add column flotnoold text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleproperties add column flotnonew text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleproperties add column khatanoold text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleproperties add column khatanonew text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleproperties add column rakbano text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleproperties add column kittano text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleproperties add column demandno text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleproperties add column ratepertype text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleproperties add column qtyper number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleproperties add column rateper text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleproperties add column extraexp number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleproperties add column totalamt number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleproperties add column agentname text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleproperties add column sidename text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleproperties add column paymentamt number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleproperties add column paymenttype text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleproperties add column otherpaymenttype text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleproperties add column chddserialno text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleproperties add column agentrateper number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleproperties add column mauzano text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleproperties add column rakbaold text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleproperties add column ownerdetail text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleproperties add column relationdetail text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
    End Sub

    Public Sub salegreenvegsalereturn()
        Try
            cmd = New OleDb.OleDbCommand("create table salegreenvegreturn (entryno number);", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salegreenvegreturn add column entrydate datetime", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salegreenvegreturn add column accountname text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salegreenvegreturn add column mobileno text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salegreenvegreturn add column address1 text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salegreenvegreturn add column invno text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salegreenvegreturn add column vanno text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salegreenvegreturn add column transportname text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salegreenvegreturn add column mode text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salegreenvegreturn add column person text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salegreenvegreturn add column totalamt number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salegreenvegreturn add column totaldisamt number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salegreenvegreturn add column totaltaxamt number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salegreenvegreturn add column totalnetamt number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salegreenvegreturn add column username text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salegreenvegreturn add column transportamt number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salegreenvegreturn add column carringamt number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salegreenvegreturn add column gaddiamt number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salegreenvegreturn add column labouramt number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salegreenvegreturn add column otheramt number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salegreenvegreturn add column fareamt number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salegreenvegreturn add column fareheadingname text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salegreenvegreturn add column carringheadingname text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salegreenvegreturn add column entrytype text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salegreenvegreturn add column billnotes text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
    End Sub

    Public Sub quabillsetup()
        Try
            cmd = New OleDb.OleDbCommand("create table quagreenveg (entryno number);", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table quagreenveg add column entrydate datetime", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table quagreenveg add column accountname text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table quagreenveg add column mobileno text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table quagreenveg add column address1 text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table quagreenveg add column invno text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table quagreenveg add column vanno text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table quagreenveg add column transportname text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table quagreenveg add column mode text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table quagreenveg add column person text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table quagreenveg add column totalamt number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table quagreenveg add column totaldisamt number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table quagreenveg add column totaltaxamt number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table quagreenveg add column totalnetamt number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table quagreenveg add column username text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table quagreenveg add column transportamt number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table quagreenveg add column carringamt number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table quagreenveg add column gaddiamt number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table quagreenveg add column labouramt number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table quagreenveg add column otheramt number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table quagreenveg add column fareamt number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
    End Sub

    Public Sub mfgcomponentsdataset()
        Try
            cmd = New OleDb.OleDbCommand("create table mfgcomponentsentry (productname text(255));", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table mfgcomponentsentry add column mfggroupname text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table mfgcomponentsentry add column mfgqty number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table mfgcomponentsentry add column mfgunitname text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table mfgcomponentsentry add column mfgrate number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table mfgcomponentsentry add column mfgamount number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table mfgcomponentsentry add column mfgfinishitemname text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
    End Sub

    Public Sub settingoption()
        Try
            cmd = New OleDb.OleDbCommand("create table settingoption (runsetupauto number);", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table settingoption add column fastprint CHAR(1)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table settingoption add column softwaretype text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table settingoption add column reportdays number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table settingoption add column valideregdays number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table settingoption add column ipdnewreg text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table settingoption add column testnamehositalrt1 number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table settingoption add column testnamehositalrt2 number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table settingoption add column testnamehositalrt3 number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table settingoption add column versionon text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table settingoption add column drprescribeon text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table settingoption add column advanceprint text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table settingoption add column autoboldresult text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table settingoption add column pathoautocal text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table settingoption add column sampleentryautolabname text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table settingoption add column pathoautoopentestreport text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table settingoption add column pathotestreporttype text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table settingoption add column groupreporttesthead text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table settingoption add column todaypatientnostart number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table settingoption add column testname text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table settingoption add column testid number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table settingoption add column onlinepaymentenebal text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table settingoption add column searchlikeproduct text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table settingoption add column receivedateshowhide text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table settingoption add column fastprintautooff text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table settingoption add column opdfastprint text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table settingoption add column pathoremarksprint text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table settingoption add column samplefastprint text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table settingoption add column pathomarkprint text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table settingoption add column pathofontsize number", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table settingoption add column pathofontname text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table settingoption add column pathofontcolour text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table settingoption add column pathocoloursetup text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table settingoption add column softwarefeature text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table settingoption add column pathoautonewtest text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table settingoption add column pathoautofullpage text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table settingoption add column emailidshowhide text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table settingoption add column dateofbirthshowhide text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table settingoption add column collectionpersonshowhide text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
    End Sub

    Public Sub testmethodsetup()
        Try
            cmd = New OleDb.OleDbCommand("alter table testnameerp add column testmethod text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table newtestdonereportdetailprint add column testmethod text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
    End Sub

End Class
