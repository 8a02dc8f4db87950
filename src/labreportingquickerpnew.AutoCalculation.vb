' Fills in the derived laboratory results in the result grid from values typed into other rows of
' the same grid. When the auto-calculation checkbox is ticked, autocalculationon walks the grid
' rows from top to bottom, and the text of Label1 picks which test panel's rules apply. Each row
' is matched by the parameter name in column 0. An input row has its column 2 value parsed and
' kept in a local variable. A formula row has its column 2 overwritten with a result built from
' those kept values. Because this is a single pass, every formula row must sit below the input
' rows it reads.
Imports System.Data.SqlClient
Imports Microsoft.Office.Interop
Imports Microsoft.VisualBasic
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports printReportDocument = CrystalDecisions.CrystalReports.Engine.ReportDocument
Imports excelApp = Microsoft.Office.Interop.Excel.Application
Imports excelWorkbook = Microsoft.Office.Interop.Excel.Workbook
Imports excelWorksheet = Microsoft.Office.Interop.Excel.Worksheet
Imports excelRange = Microsoft.Office.Interop.Excel.Range

Partial Public Class labreportingquickerpnew
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recomputes every derived row on each call, so it can be run again after any input changes.
    ''' Rows whose names match no rule are left untouched, and so is every row when Label1 names no
    ''' known panel.
    ''' </summary>
    Sub autocalculationon()
        ' All these locals start at 0 on every call and keep their values from row to row within
        ' the loop. That is how an input read on an earlier row reaches a formula row further
        ' down. A formula row placed above its inputs therefore computes with 0 for them.
        Dim firstvalue, firstvalue1 As Decimal
        Dim urea, creatinine, bun As Decimal
        Dim lftBilirubinTotal, lftBilirubinDirect, lftProteins, lftAlbumin, lftGlobulin, lftAst As Decimal
        Dim bloodUrea, rftProteins, rftAlbumin As Decimal
        Dim total, triglyceride, hdl, ldl As Decimal
        Dim ptTime, controlTime As Decimal
        Dim bilirubinTotal, bilirubinDirect As Decimal
        Dim hba1c, hba1cFull As Decimal
        Dim first6, second6, third6, firstp, secondl, thirde, fourthm As Decimal
        Dim firstt, tpAlbumin, tpGlobulin As Decimal
        Dim dcPolymorphs, dcLymphocytes, dcEosinophils, dcMonocytes As Decimal
        Dim bioBilirubinTotal, bioBilirubinDirect, bioProteins, bioAlbumin As Decimal
        Dim cbcHct, cbcRbc, cbcHb, cbcHct2, cbcNeutrophils, cbcLymphocytes, cbcEosinophils, cbcMonocytes As Decimal

        ' With the box unticked, nothing in the grid is changed.
        If chkautocalculation.Checked Then
            ' The panel checks sit inside the row loop, so Label1.Text is compared again for each
            ' row. Only the block whose panel name matches exactly, in spelling and case, does any
            ' work.
            For rowss As Integer = 0 To DataGridView1result.Rows.Count - 1
                'esr parameter

                If Label1.Text = "ESR" Then
                    ' Val reads only the leading number of the cell text, always with "." as the
                    ' decimal point. So "12 mm" gives 12, and text with no leading number gives 0.
                    If DataGridView1result.Rows(rowss).Cells(0).Value = "Erythrocyte Sedimentation Rate : 1st Hour" Then
                        firstvalue = Val(DataGridView1result.Rows(rowss).Cells(2).Value)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "2nd Hour" Or DataGridView1result.Rows(rowss).Cells(0).Value = "Erythrocyte Sedimentation Rate : 2nd Hour" Then
                        firstvalue1 = Val(DataGridView1result.Rows(rowss).Cells(2).Value)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "ESR (Average)" Then
                        ' Weights the 1st-hour reading by one half and the 2nd-hour reading by one
                        ' quarter. For example, 20 and 40 give 10 + 10 = 20.
                        DataGridView1result.Rows(rowss).Cells(2).Value = CDec(firstvalue) / 2 + CDec(firstvalue1) / 4
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "Urea" Then
                        ' The urea, creatinine and bun variables are shared with the KFTfull
                        ' block. Only one panel name can match Label1 per call, so values from the
                        ' two panels never mix.
                        urea = Val(DataGridView1result.Rows(rowss).Cells(2).Value)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "Creatinine" Then
                        creatinine = Val(DataGridView1result.Rows(rowss).Cells(2).Value)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "BUN (Blood Urea Nitrogen)" Then
                        ' BUN is half the urea value, so urea 40 gives 20. The value just written
                        ' is read back into bun, so the ratio row uses exactly what the grid
                        ' shows.
                        DataGridView1result.Rows(rowss).Cells(2).Value = Val(urea) / 2
                        bun = Val(DataGridView1result.Rows(rowss).Cells(2).Value)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "BUN/Creatinine ratio" Then
                        ' Divides as Double without rounding. A creatinine of 0 gives an infinite
                        ' result, or NaN when BUN is also 0, rather than raising an error.
                        DataGridView1result.Rows(rowss).Cells(2).Value = Val(bun) / Val(creatinine)
                    End If
                End If

                'lft od lab

                If Label1.Text = "LIVER FUNCTION TESTS (LFT)" Then
                    ' Within this panel the input rows may come in any order among themselves.
                    ' Only the Indirect, Globulin and A/G rows must follow the inputs they use.
                    If DataGridView1result.Rows(rowss).Cells(0).Value = "Bilirubin (Total)" Then
                        lftBilirubinTotal = Val(DataGridView1result.Rows(rowss).Cells(2).Value)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "Bilirubin (Direct)" Then
                        lftBilirubinDirect = Val(DataGridView1result.Rows(rowss).Cells(2).Value)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "Bilirubin (Indirect)" Then
                        ' Total minus direct bilirubin, so 1.2 and 0.3 give 0.9.
                        DataGridView1result.Rows(rowss).Cells(2).Value = Val(lftBilirubinTotal - lftBilirubinDirect)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "Aspartate Transaminase (AST/SGOT)" Then
                        lftAst = Val(DataGridView1result.Rows(rowss).Cells(2).Value)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "Total Proteins" Then
                        lftProteins = Val(DataGridView1result.Rows(rowss).Cells(2).Value)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "Albumin" Then
                        lftAlbumin = Val(DataGridView1result.Rows(rowss).Cells(2).Value)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "Globulin" Then
                        ' Globulin is total proteins minus albumin, so 7.0 - 4.0 = 3.0. It is kept
                        ' as a Decimal and read back into lftGlobulin.
                        DataGridView1result.Rows(rowss).Cells(2).Value = CDec(lftProteins) - CDec(lftAlbumin)
                        lftGlobulin = Val(DataGridView1result.Rows(rowss).Cells(2).Value)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "A/G Ratio" Then
                        ' Recomputes proteins minus albumin instead of reading lftGlobulin, so the
                        ' ratio does not depend on the Globulin row having been seen. For example,
                        ' 4.0 / 3.0 rounds to 1.33.
                        DataGridView1result.Rows(rowss).Cells(2).Value = Math.Round(Val(lftAlbumin) / Val(CDec(lftProteins) - CDec(lftAlbumin)), 2)
                    End If
                End If

                'Rft text

                If Label1.Text = "RFT" Then
                    ' This panel keeps its own proteins and albumin variables, apart from the LFT
                    ' ones, although both panels use the row names "Total Proteins" and "A/G
                    ' Ratio".
                    If DataGridView1result.Rows(rowss).Cells(0).Value = "Blood Urea" Then
                        bloodUrea = Val(DataGridView1result.Rows(rowss).Cells(2).Value)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "B.U.N." Then
                        ' Half of blood urea with no rounding, so 35 gives 17.5.
                        DataGridView1result.Rows(rowss).Cells(2).Value = Val(bloodUrea) / 2
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "Total Proteins" Then
                        rftProteins = Val(DataGridView1result.Rows(rowss).Cells(2).Value)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "S. Albumin" Then
                        rftAlbumin = Val(DataGridView1result.Rows(rowss).Cells(2).Value)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "S. Globulin" Then
                        DataGridView1result.Rows(rowss).Cells(2).Value = Val(rftProteins - rftAlbumin)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "A/G Ratio" Then
                        ' Albumin divided by proteins minus albumin, so 4.2 / (7.0 - 4.2) = 1.5.
                        DataGridView1result.Rows(rowss).Cells(2).Value = Math.Round(Val(rftAlbumin) / Val(rftProteins - rftAlbumin), 2)
                    End If
                End If

                ' The panel name is compared exactly as written here, so the label text must match
                ' it character for character.
                If Label1.Text = "LIPID PRIOFILE" Then 'lipid profile od lab
                    If DataGridView1result.Rows(rowss).Cells(0).Value = "Serum Total Cholesterol" Then
                        total = Val(DataGridView1result.Rows(rowss).Cells(2).Value)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "Serum Triglyceride" Then
                        triglyceride = Val(DataGridView1result.Rows(rowss).Cells(2).Value)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "HDL Cholesterol" Then
                        hdl = Val(DataGridView1result.Rows(rowss).Cells(2).Value)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "S. LDL Cholesterol" Then
                        ' Takes a fifth of the triglycerides plus HDL away from total cholesterol,
                        ' so 200 - (150 / 5 + 50) = 120. The written value is read back into ldl
                        ' for the LDL/HDL row.
                        DataGridView1result.Rows(rowss).Cells(2).Value = CDec(total) - Val(triglyceride / 5 + hdl)
                        ldl = Val(DataGridView1result.Rows(rowss).Cells(2).Value)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "S. VLDL Cholesterol" Then
                        ' The same triglyceride fifth used inside the LDL formula, so 150 gives
                        ' 30.
                        DataGridView1result.Rows(rowss).Cells(2).Value = Val(triglyceride) / 5
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "Non-HDL Cholestrol" Then
                        ' Total cholesterol minus HDL, so 200 - 50 = 150.
                        DataGridView1result.Rows(rowss).Cells(2).Value = Val(total - hdl)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "Cholesterol/HDL ratio" Then
                        ' Rounded to two places, so 200 / 50 = 4.
                        DataGridView1result.Rows(rowss).Cells(2).Value = Math.Round(Val(total) / Val(hdl), 2)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "LDL/ HDL RATIO" Then
                        ' Unlike the cholesterol ratio, this one is not rounded, so 120 / 50 =
                        ' 2.4. An HDL of 0 yields an infinite or NaN value.
                        DataGridView1result.Rows(rowss).Cells(2).Value = Val(ldl) / Val(hdl)
                    End If
                End If

                ' The INR row needs both times from rows above it. A control time of 0 gives an
                ' infinite or NaN ratio.
                If Label1.Text = "PROTHROMBIN TIME [PT]" Then
                    If DataGridView1result.Rows(rowss).Cells(0).Value = "Prothrombin Time ( PT)" Then
                        ptTime = Val(DataGridView1result.Rows(rowss).Cells(2).Value)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "Control Time (MNPT)" Then
                        controlTime = Val(DataGridView1result.Rows(rowss).Cells(2).Value)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "INR (International Normalised Ratio)" Then
                        ' Patient time over control time to two places, so 14 / 12 = 1.17.
                        DataGridView1result.Rows(rowss).Cells(2).Value = Math.Round(Val(ptTime) / Val(controlTime), 2)
                    End If
                End If

                If Label1.Text = "Bilirubin Total" Then
                    If DataGridView1result.Rows(rowss).Cells(0).Value = "Bilirubin Total" Then
                        bilirubinTotal = Val(DataGridView1result.Rows(rowss).Cells(2).Value)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "Bilirubin Direct" Then
                        bilirubinDirect = Val(DataGridView1result.Rows(rowss).Cells(2).Value)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "Bilirubin Indirect" Then
                        ' Stores the Decimal difference directly, without Val, so 1.0 - 0.2 = 0.8.
                        DataGridView1result.Rows(rowss).Cells(2).Value = bilirubinTotal - bilirubinDirect
                    End If
                End If


                'hbac text
                If Label1.Text = "HBA1C" Then
                    If DataGridView1result.Rows(rowss).Cells(0).Value = "Glycosylated Haemoglobin" Then
                        hba1c = Val(DataGridView1result.Rows(rowss).Cells(2).Value)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "Estimated Average Glucose (eAG)" Then
                        ' Multiplies HbA1c by 28.7 and subtracts 46.7, so 6.0 gives 172.2 - 46.7 =
                        ' 125.5. The Double result is not rounded.
                        DataGridView1result.Rows(rowss).Cells(2).Value = Val(CDec(hba1c) * 28.7) - 46.7
                    End If
                End If

                If Label1.Text = "HBA1C (Full)" Then
                    If DataGridView1result.Rows(rowss).Cells(0).Value = "HbA1c" Then
                        hba1cFull = Val(DataGridView1result.Rows(rowss).Cells(2).Value)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "Mean Blood Glucose" Then
                        ' The same formula as the HBA1C panel, applied to the full panel's HbA1c
                        ' row, so 7.0 gives 154.2.
                        DataGridView1result.Rows(rowss).Cells(2).Value = Val(28.7 * Val(hba1cFull)) - 46.7
                    End If
                End If

                ' The HAEMOGLOBIN, Total R.B.C. and H.C.T. rows fill first6, second6 and third6.
                ' The four differential rows fill firstp, secondl, thirde and fourthm, which the
                ' Basophils row subtracts from 100.
                If Label1.Text = "HAEMOGRAM (CBC)" Then
                    If DataGridView1result.Rows(rowss).Cells(0).Value = "HAEMOGLOBIN" Then
                        first6 = Val(DataGridView1result.Rows(rowss).Cells(2).Value)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "Total R.B.C." Then
                        second6 = Val(DataGridView1result.Rows(rowss).Cells(2).Value)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "H.C.T." Then
                        third6 = Val(DataGridView1result.Rows(rowss).Cells(2).Value)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "M.C.V." Then
                        ' H.C.T. over R.B.C. times 10, so 45 / 5 * 10 = 90.
                        DataGridView1result.Rows(rowss).Cells(2).Value = Math.Round(Val(third6) / Val(second6) * 10, 2)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "Polymorphs" Then
                        firstp = Val(DataGridView1result.Rows(rowss).Cells(2).Value)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "Lymphocytes" Then
                        secondl = Val(DataGridView1result.Rows(rowss).Cells(2).Value)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "Eosinophils" Then
                        thirde = Val(DataGridView1result.Rows(rowss).Cells(2).Value)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "Monocytes" Then
                        fourthm = Val(DataGridView1result.Rows(rowss).Cells(2).Value)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "Basophils" Then
                        ' The result is stored as text with at least two digits. For example, 60 +
                        ' 30 + 5 + 3 leaves 2, stored as "02", and 60 + 25 + 4 + 1 leaves "10".
                        DataGridView1result.Rows(rowss).Cells(2).Value = Format(100 - Val(Val(firstp) + Val(secondl) + Val(thirde) + Val(fourthm)), "00.##;-0.##")
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "M.C.H." Then
                        ' Haemoglobin over R.B.C. times 10, so 15 / 5 * 10 = 30.
                        DataGridView1result.Rows(rowss).Cells(2).Value = Math.Round(Val(first6) / Val(second6) * 10, 2)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "M.C.H.C." Then
                        ' Haemoglobin over H.C.T. times 100, so 15 / 45 * 100 = 33.33.
                        DataGridView1result.Rows(rowss).Cells(2).Value = Math.Round(Val(Val(first6) / Val(third6) * 100), 2)
                    End If
                End If

                If Label1.Text = "KFTfull" Then
                    ' The same row names as the urea rows of the ESR block, but here BUN and the
                    ' ratio are rounded to two places.
                    If DataGridView1result.Rows(rowss).Cells(0).Value = "Urea" Then
                        urea = Val(DataGridView1result.Rows(rowss).Cells(2).Value)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "Creatinine" Then
                        creatinine = Val(DataGridView1result.Rows(rowss).Cells(2).Value)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "BUN (Blood Urea Nitrogen)" Then
                        ' Rounds the Decimal half of urea, so 41.5 gives 20.75. That shown value
                        ' is what bun then holds.
                        DataGridView1result.Rows(rowss).Cells(2).Value = Math.Round(urea / 2, 2)
                        bun = Val(DataGridView1result.Rows(rowss).Cells(2).Value)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "BUN/Creatinine ratio" Then
                        ' BUN over creatinine to two places, so 20 / 0.9 = 22.22.
                        DataGridView1result.Rows(rowss).Cells(2).Value = Math.Round(Val(bun) / Val(creatinine), 2)
                    End If
                End If


                ' The panel and row names are compared as spelled here, so the grid must carry the
                ' same text.
                If Label1.Text = "Total Protien" Then
                    If DataGridView1result.Rows(rowss).Cells(0).Value = "S. Total Protien" Then
                        firstt = Val(DataGridView1result.Rows(rowss).Cells(2).Value)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "S. Albumin" Then
                        tpAlbumin = Val(DataGridView1result.Rows(rowss).Cells(2).Value)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "Globulin" Then
                        ' Proteins minus albumin, so 7.2 - 4.0 = 3.2. The result is read back into
                        ' tpGlobulin.
                        DataGridView1result.Rows(rowss).Cells(2).Value = Val(firstt) - Val(tpAlbumin)
                        tpGlobulin = Val(DataGridView1result.Rows(rowss).Cells(2).Value)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "A/G Ratio" Then
                        ' As in the LFT panel, the difference is recomputed rather than read from
                        ' tpGlobulin, so 4.0 / 3.2 = 1.25.
                        DataGridView1result.Rows(rowss).Cells(2).Value = Math.Round(Val(tpAlbumin) / Val(Val(firstt) - Val(tpAlbumin)), 2)
                    End If
                End If

                If Label1.Text = "HB TC DC" Then
                    If DataGridView1result.Rows(rowss).Cells(0).Value = "Polymorphs" Then
                        dcPolymorphs = Val(DataGridView1result.Rows(rowss).Cells(2).Value)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "Lymphocytes" Then
                        dcLymphocytes = Val(DataGridView1result.Rows(rowss).Cells(2).Value)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "Eosinophils" Then
                        dcEosinophils = Val(DataGridView1result.Rows(rowss).Cells(2).Value)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "Monocytes" Then
                        dcMonocytes = Val(DataGridView1result.Rows(rowss).Cells(2).Value)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "Basophils" Then
                        ' Math.Round with no digit count rounds to a whole number, half to even.
                        ' So 100 - 97.5 = 2.5 becomes 2, and 100 - 96.5 = 3.5 becomes 4.
                        DataGridView1result.Rows(rowss).Cells(2).Value = Math.Round(100 - Val(Val(dcPolymorphs) + Val(dcLymphocytes) + Val(dcEosinophils) + Val(dcMonocytes)))
                    End If
                End If

                If Label1.Text = "BIO-CHEMISTRY REPORT (Full)" Then
                    ' Row names here differ from the LFT panel ("Total Billirubin", "S. Total
                    ' Protien"), so they must match the grid text as written.
                    If DataGridView1result.Rows(rowss).Cells(0).Value = "Total Billirubin" Then
                        bioBilirubinTotal = Val(DataGridView1result.Rows(rowss).Cells(2).Value)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "Direct Billirubin" Then
                        bioBilirubinDirect = Val(DataGridView1result.Rows(rowss).Cells(2).Value)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "Indirect Billirubin" Then
                        ' Total minus direct bilirubin, so 1.0 - 0.25 = 0.75.
                        DataGridView1result.Rows(rowss).Cells(2).Value = Val(bioBilirubinTotal) - Val(bioBilirubinDirect)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "S. Total Protien" Then
                        bioProteins = Val(DataGridView1result.Rows(rowss).Cells(2).Value)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "S. Albumin" Then
                        bioAlbumin = Val(DataGridView1result.Rows(rowss).Cells(2).Value)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "Globulin" Then
                        ' The globulin is not kept in a variable. The A/G row below recomputes it
                        ' from proteins and albumin instead.
                        DataGridView1result.Rows(rowss).Cells(2).Value = Val(bioProteins) - Val(bioAlbumin)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "A/G Ratio" Then
                        ' For example, 4.0 / (7.0 - 4.0) rounds to 1.33.
                        DataGridView1result.Rows(rowss).Cells(2).Value = Math.Round(Val(bioAlbumin) / Val(Val(bioProteins) - Val(bioAlbumin)), 2)
                    End If
                End If

                If Label1.Text = "CBC Complete" Then
                    ' Two separate If chains run for every row. So a "Haematocrit(HCT)" row
                    ' matches both chains, and cbcHct and cbcHct2 get the same value.
                    If DataGridView1result.Rows(rowss).Cells(0).Value = "Haematocrit(HCT)" Then
                        cbcHct = Val(DataGridView1result.Rows(rowss).Cells(2).Value)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "Total R.B.C." Then
                        cbcRbc = Val(DataGridView1result.Rows(rowss).Cells(2).Value)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "Mean Cell Volume(MCV)" Then
                        ' HCT over R.B.C. times 10, so 42 / 4.8 * 10 = 87.5.
                        DataGridView1result.Rows(rowss).Cells(2).Value = Math.Round(Val(cbcHct) / Val(cbcRbc) * 10, 2)
                    End If
                    ' This second chain reads cbcRbc, which the first chain fills from the "Total
                    ' R.B.C." row. That row must therefore come before the MCH row too.
                    If DataGridView1result.Rows(rowss).Cells(0).Value = "HAEMOGLOBIN" Then
                        cbcHb = Val(DataGridView1result.Rows(rowss).Cells(2).Value)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "Haematocrit(HCT)" Then
                        cbcHct2 = Val(DataGridView1result.Rows(rowss).Cells(2).Value)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "Mean Cell Haemoglobin(MCH)" Then
                        ' Haemoglobin over R.B.C. times 10, so 14 / 4.8 * 10 = 29.17.
                        DataGridView1result.Rows(rowss).Cells(2).Value = Math.Round(Val(cbcHb) / Val(cbcRbc) * 10, 2)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "Mean Cell Haemoglobin Conc.(MCHC)" Then
                        ' Haemoglobin over HCT times 100, so 14 / 42 * 100 = 33.33.
                        DataGridView1result.Rows(rowss).Cells(2).Value = Math.Round(Val(cbcHb) / Val(cbcHct2) * 100, 2)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "Neutrophils" Then
                        cbcNeutrophils = Val(DataGridView1result.Rows(rowss).Cells(2).Value)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "Lymphocytes" Then
                        cbcLymphocytes = Val(DataGridView1result.Rows(rowss).Cells(2).Value)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "Eosinophils" Then
                        cbcEosinophils = Val(DataGridView1result.Rows(rowss).Cells(2).Value)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "Monocytes" Then
                        cbcMonocytes = Val(DataGridView1result.Rows(rowss).Cells(2).Value)
                    ElseIf DataGridView1result.Rows(rowss).Cells(0).Value = "Basophils" Then
                        ' Unlike the other two differential panels, this result is neither rounded
                        ' nor formatted. For example, 100 - (62 + 30 + 4 + 3) = 1.
                        DataGridView1result.Rows(rowss).Cells(2).Value = Val(100 - Val(Val(cbcNeutrophils) + Val(cbcLymphocytes) + Val(cbcEosinophils) + Val(cbcMonocytes)))
                    End If
                End If

            Next
        End If
    End Sub

End Class
