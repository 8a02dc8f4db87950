' Fills the computed result cells of a lab report grid when automatic calculation is ticked. One
' pass runs over DataGridView1result from top to bottom. Label1's text picks which report's
' formulas apply, each row is matched by the test name in column 0, and the result is read from or
' written to column 2. Input values are held in locals between rows, so a derived row sees only
' inputs from rows above it, and inputs that sit below it or are absent count as zero. Locals
' start fresh on every call, so each call recomputes from the grid as it stands.
Partial Public Class labreportingquick
    Inherits System.Windows.Forms.Form

    Dim parameter1 As String
    Dim parameter2 As String
    Dim splreport As String

    ''' <summary>
    ''' Returns without touching the grid when chkautocalculation is unchecked, so values typed by
    ''' hand into computed rows stay as they are.
    ''' </summary>
    Sub autocalculationon()
        If chkautocalculation.Checked = True Then

            ' Each local starts at zero on every call and keeps its value from row to row within
            ' the loop. Some are shared by several report blocks: Ureaval and CREATIANVAL serve
            ' ESR and KFTfull, and SerumTP serves lipid, total protein and biochemistry. The
            ' report titles tested below all differ, so for one label text at most one block
            ' applies.
            Dim esr1, esr2, esr3, LFTTOTALbilirubin, LFTDirectbilirubin, LFTIndirectbilirubin, LFTAST, LFTTOTALPROTIEN, LFTALBUMIN, LFTGLOBULIN, Ureaval, CREATIANVAL, BUNVAL, HBA1CGLUCOVAL, HBA1C, HbA1cval, Haemoval, RBCC, hctVAL, TCC, POLY, LYM, EOS, MONo, MCH, MCHC, BUN, BUNCREATINIAN, KftUREA, KFTCREATIANVAL, KFTTP, KFTA, WBCCC, RBCandTC, HTC, HGB, SClptav, SBLTVAL, SHDLav, SLDLav, INRMNPTVAL, INRM, Bilirubintotal, BiliDirect, BiliIndirect, SerumTP, SerumAlbumin, SerumGlobulin As Decimal

            ' Rows are visited in index order, so a computed row can only use inputs from rows
            ' with a lower index. If a test name appears twice, the later row's value replaces the
            ' earlier one for all rows after it.
            For i As Integer = 0 To DataGridView1result.Rows.Count - 1
                If Label1.Text = "ESR" Then
                    ' Names are compared exactly, with case, spaces and punctuation included. A
                    ' test renamed in the grid is simply neither read nor filled.
                    If DataGridView1result.Rows(i).Cells(0).Value = "Erythrocyte Sedimentation Rate : 1st Hour" Then
                        ' Val takes only the leading numeric part of the cell text, so "12 mm"
                        ' gives 12 and a non-numeric entry gives 0.
                        esr1 = Val(DataGridView1result.Rows(i).Cells(2).Value)
                    End If
                    ' Either wording of the second-hour row is accepted.
                    If DataGridView1result.Rows(i).Cells(0).Value = "2nd Hour" Or DataGridView1result.Rows(i).Cells(0).Value = "Erythrocyte Sedimentation Rate : 2nd Hour" Then
                        esr2 = Val(DataGridView1result.Rows(i).Cells(2).Value)

                    End If
                    If DataGridView1result.Rows(i).Cells(0).Value = "ESR (Average)" Then
                        ' Half the first hour plus a quarter of the second hour: 20 and 40 give 10
                        ' + 10 = 20. Both readings must sit above this row.
                        DataGridView1result.Rows(i).Cells(2).Value = (esr1 / 2) + (esr2 / 4)
                    End If
                    ' The ESR layout also carries urea and creatinine, from which BUN and its
                    ' ratio are derived below.
                    If DataGridView1result.Rows(i).Cells(0).Value = "Urea" Then
                        Ureaval = Val(DataGridView1result.Rows(i).Cells(2).Value)
                    End If
                    If DataGridView1result.Rows(i).Cells(0).Value = "Creatinine" Then
                        CREATIANVAL = Val(DataGridView1result.Rows(i).Cells(2).Value)
                    End If
                    If DataGridView1result.Rows(i).Cells(0).Value = "BUN (Blood Urea Nitrogen)" Then
                        ' BUN is half the urea, so urea 30 gives 15. The written value is read
                        ' back into BUNVAL so that the ratio row uses what is shown.
                        DataGridView1result.Rows(i).Cells(2).Value = Val(Ureaval) / 2
                        BUNVAL = Val(DataGridView1result.Rows(i).Cells(2).Value)
                    End If
                    If DataGridView1result.Rows(i).Cells(0).Value = "BUN/Creatinine ratio" Then
                        ' Val makes this a Double division, so a creatinine of 0 or a missing
                        ' creatinine row yields an infinite or NaN cell instead of an exception.
                        ' With BUN 15 and creatinine 1.5 the cell gets 10, unrounded.
                        DataGridView1result.Rows(i).Cells(2).Value = Val(BUNVAL) / Val(CREATIANVAL)
                    End If
                End If
                If Label1.Text = "LIVER FUNCTION TESTS (LFT)" Then


                    If DataGridView1result.Rows(i).Cells(0).Value = "Bilirubin (Total)" Then
                        LFTTOTALbilirubin = Val(DataGridView1result.Rows(i).Cells(2).Value)
                    End If
                    If DataGridView1result.Rows(i).Cells(0).Value = "Bilirubin (Direct)" Then
                        LFTDirectbilirubin = Val(DataGridView1result.Rows(i).Cells(2).Value)
                    End If
                    If DataGridView1result.Rows(i).Cells(0).Value = "Bilirubin (Indirect)" Then
                        ' Total minus direct: 1.2 and 0.3 give 0.9. Both inputs must be in rows
                        ' above this one.
                        DataGridView1result.Rows(i).Cells(2).Value = Val(LFTTOTALbilirubin - LFTDirectbilirubin)
                    End If
                    If DataGridView1result.Rows(i).Cells(0).Value = "Total Proteins" Then
                        ' In this block the total protein value is kept in LFTAST.
                        LFTAST = Val(DataGridView1result.Rows(i).Cells(2).Value)
                    End If

                    If DataGridView1result.Rows(i).Cells(0).Value = "Albumin" Then
                        LFTALBUMIN = Val(DataGridView1result.Rows(i).Cells(2).Value)
                    End If

                    If DataGridView1result.Rows(i).Cells(0).Value = "Globulin" Then
                        ' Globulin is total protein minus albumin, so 7 and 4 give 3.
                        DataGridView1result.Rows(i).Cells(2).Value = LFTAST - LFTALBUMIN
                        LFTGLOBULIN = Val(DataGridView1result.Rows(i).Cells(2).Value)
                    End If
                    If DataGridView1result.Rows(i).Cells(0).Value = "A/G Ratio" Then
                        ' The ratio recomputes protein minus albumin itself rather than using
                        ' LFTGLOBULIN, so it works even without a Globulin row. For example, 4 / 3
                        ' rounds to 1.33.
                        DataGridView1result.Rows(i).Cells(2).Value = Math.Round(Val(LFTALBUMIN) / Val(LFTAST - LFTALBUMIN), 2)
                    End If
                End If
                ' This layout has no creatinine, so only BUN is derived from urea.
                If Label1.Text = "RFT" Then 'RFT
                    If DataGridView1result.Rows(i).Cells(0).Value = "Blood Urea" Then
                        KftUREA = Val(DataGridView1result.Rows(i).Cells(2).Value)
                    End If
                    If DataGridView1result.Rows(i).Cells(0).Value = "B.U.N." Then
                        ' The value is not rounded: urea 35 gives 17.5.
                        DataGridView1result.Rows(i).Cells(2).Value = Val(KftUREA) / 2
                    End If
                    If DataGridView1result.Rows(i).Cells(0).Value = "Total Proteins" Then
                        KFTTP = Val(DataGridView1result.Rows(i).Cells(2).Value)
                    End If
                    If DataGridView1result.Rows(i).Cells(0).Value = "S. Albumin" Then
                        KFTA = Val(DataGridView1result.Rows(i).Cells(2).Value)
                    End If
                    If DataGridView1result.Rows(i).Cells(0).Value = "S. Globulin" Then
                        DataGridView1result.Rows(i).Cells(2).Value = Val(KFTTP - KFTA)
                    End If
                    If DataGridView1result.Rows(i).Cells(0).Value = "A/G Ratio" Then
                        ' The ratio is albumin over (protein minus albumin), rounded to two
                        ' places, as in the LFT block.
                        DataGridView1result.Rows(i).Cells(2).Value = Math.Round(Val(KFTA) / Val(KFTTP - KFTA), 2)
                    End If
                End If
                ' The title is matched exactly as spelled here.
                If Label1.Text = "LIPID PRIOFILE" Then

                    If DataGridView1result.Rows(i).Cells(0).Value = "Serum Total Cholesterol" Then
                        ' The lipid block stores total cholesterol, triglyceride and HDL in
                        ' SerumTP, SerumAlbumin and SerumGlobulin respectively.
                        SerumTP = Val(DataGridView1result.Rows(i).Cells(2).Value)
                    End If

                    If DataGridView1result.Rows(i).Cells(0).Value = "Serum Triglyceride" Then
                        SerumAlbumin = Val(DataGridView1result.Rows(i).Cells(2).Value)
                    End If

                    If DataGridView1result.Rows(i).Cells(0).Value = "HDL Cholesterol" Then
                        SerumGlobulin = Val(DataGridView1result.Rows(i).Cells(2).Value)
                    End If

                    If DataGridView1result.Rows(i).Cells(0).Value = "S. LDL Cholesterol" Then
                        ' Cholesterol minus (triglyceride / 5 + HDL): 200, 150 and 50 give 200 −
                        ' (30 + 50) = 120.
                        DataGridView1result.Rows(i).Cells(2).Value = SerumTP - Val((SerumAlbumin / 5) + (SerumGlobulin))
                        ' The LDL result is saved so the LDL/HDL row further down can divide it.
                        ' That row reads 0 if it comes before this one.
                        SBLTVAL = Val(DataGridView1result.Rows(i).Cells(2).Value)
                    End If
                    If DataGridView1result.Rows(i).Cells(0).Value = "S. VLDL Cholesterol" Then
                        ' One fifth of triglyceride, the same term subtracted in LDL: 150 gives
                        ' 30.
                        DataGridView1result.Rows(i).Cells(2).Value = Val(SerumAlbumin) / 5
                    End If

                    If DataGridView1result.Rows(i).Cells(0).Value = "Non-HDL Cholestrol" Then
                        ' Total cholesterol minus HDL: 200 and 50 give 150.
                        DataGridView1result.Rows(i).Cells(2).Value = Val(SerumTP - SerumGlobulin)
                    End If

                    If DataGridView1result.Rows(i).Cells(0).Value = "Cholesterol/HDL ratio" Then
                        ' 200 / 50 gives 4. An HDL of 0 gives an infinite or NaN cell, since the
                        ' division is in Double.
                        DataGridView1result.Rows(i).Cells(2).Value = Math.Round(Val(SerumTP) / Val(SerumGlobulin), 2)

                    End If
                    If DataGridView1result.Rows(i).Cells(0).Value = "LDL/ HDL RATIO" Then
                        ' Unlike the other ratios this one is not rounded: 120 / 50 gives 2.4.
                        DataGridView1result.Rows(i).Cells(2).Value = Val(SBLTVAL) / Val(SerumGlobulin)
                    End If


                End If
                If Label1.Text = "PROTHROMBIN TIME [PT]" Then 'Prothrombin Time [PT]
                    If DataGridView1result.Rows(i).Cells(0).Value = "Prothrombin Time ( PT)" Then
                        INRM = Val(DataGridView1result.Rows(i).Cells(2).Value)
                    End If
                    If DataGridView1result.Rows(i).Cells(0).Value = "Control Time (MNPT)" Then
                        INRMNPTVAL = Val(DataGridView1result.Rows(i).Cells(2).Value)
                    End If
                    If DataGridView1result.Rows(i).Cells(0).Value = "INR (International Normalised Ratio)" Then
                        ' INR is patient time over control time, rounded to two places: 14 and 12
                        ' give 1.17.
                        DataGridView1result.Rows(i).Cells(2).Value = Math.Round(Val(INRM) / Val(INRMNPTVAL), 2)
                    End If
                End If

                If Label1.Text = "Bilirubin Total" Then
                    If DataGridView1result.Rows(i).Cells(0).Value = "Bilirubin Total" Then
                        Bilirubintotal = Val(DataGridView1result.Rows(i).Cells(2).Value)
                    End If
                    If DataGridView1result.Rows(i).Cells(0).Value = "Bilirubin Direct" Then
                        BiliDirect = Val(DataGridView1result.Rows(i).Cells(2).Value)
                    End If
                    If DataGridView1result.Rows(i).Cells(0).Value = "Bilirubin Indirect" Then
                        ' Decimal subtraction of direct from total. A row order that puts Indirect
                        ' first writes 0 − 0 = 0.
                        DataGridView1result.Rows(i).Cells(2).Value = Bilirubintotal - BiliDirect
                    End If
                End If



                If Label1.Text = "HBA1C" Then
                    If DataGridView1result.Rows(i).Cells(0).Value = "Glycosylated Haemoglobin" Then
                        HBA1C = Val(DataGridView1result.Rows(i).Cells(2).Value)
                    End If
                    If DataGridView1result.Rows(i).Cells(0).Value = "Estimated Average Glucose (eAG)" Then
                        ' The eAG is 28.7 × HbA1c − 46.7, written as an unrounded Double. HbA1c 6
                        ' gives about 125.5.
                        DataGridView1result.Rows(i).Cells(2).Value = Val((HBA1C * 28.7)) - 46.7
                    End If
                End If
                If Label1.Text = "HBA1C (Full)" Then
                    If DataGridView1result.Rows(i).Cells(0).Value = "HbA1c" Then
                        HbA1cval = Val(DataGridView1result.Rows(i).Cells(2).Value)
                    End If
                    If DataGridView1result.Rows(i).Cells(0).Value = "Mean Blood Glucose" Then
                        ' This is the same formula as the HBA1C report, keyed on the shorter row
                        ' names of the full layout.
                        DataGridView1result.Rows(i).Cells(2).Value = Val(28.7 * Val(HbA1cval)) - 46.7

                    End If
                End If
                If Label1.Text = "HAEMOGRAM (CBC)" Then 'CBC Haemogram
                    If DataGridView1result.Rows(i).Cells(0).Value = "HAEMOGLOBIN" Then
                        Haemoval = Val(DataGridView1result.Rows(i).Cells(2).Value)
                    End If
                    If DataGridView1result.Rows(i).Cells(0).Value = "Total R.B.C." Then
                        RBCC = Val(DataGridView1result.Rows(i).Cells(2).Value)
                    End If
                    If DataGridView1result.Rows(i).Cells(0).Value = "H.C.T." Then
                        hctVAL = Val(DataGridView1result.Rows(i).Cells(2).Value)
                    End If
                    If DataGridView1result.Rows(i).Cells(0).Value = "M.C.V." Then
                        ' MCV is HCT / RBC × 10: 42 and 4.5 give 93.33. HCT and RBC must come
                        ' above this row.
                        DataGridView1result.Rows(i).Cells(2).Value = Math.Round((Val(hctVAL) / Val(RBCC)) * 10, 2)
                    End If
                    If DataGridView1result.Rows(i).Cells(0).Value = "Polymorphs" Then
                        POLY = Val(DataGridView1result.Rows(i).Cells(2).Value)
                    End If
                    If DataGridView1result.Rows(i).Cells(0).Value = "Lymphocytes" Then
                        LYM = Val(DataGridView1result.Rows(i).Cells(2).Value)
                    End If
                    If DataGridView1result.Rows(i).Cells(0).Value = "Eosinophils" Then
                        EOS = Val(DataGridView1result.Rows(i).Cells(2).Value)
                    End If
                    If DataGridView1result.Rows(i).Cells(0).Value = "Monocytes" Then
                        MONo = Val(DataGridView1result.Rows(i).Cells(2).Value)
                    End If
                    ' The rest of 100 after the four counts above, with at least two digits: 60 + 30
                    ' + 4 + 5 gives "01", and 60 + 25 + 4 + 1 gives "10".
                    If DataGridView1result.Rows(i).Cells(0).Value = "Basophils" Then
                        DataGridView1result.Rows(i).Cells(2).Value = Format(100 - Val(Val(POLY) + Val(LYM) + Val(EOS) + Val(MONo)), "00.##;-0.##")
                    End If
                    If DataGridView1result.Rows(i).Cells(0).Value = "M.C.H." Then
                        ' MCH is haemoglobin / RBC × 10: 14 and 4.5 give 31.11. This row reuses
                        ' the RBC count read for MCV.
                        DataGridView1result.Rows(i).Cells(2).Value = Math.Round((Val(Haemoval) / Val(RBCC)) * 10, 2)
                    End If
                    If DataGridView1result.Rows(i).Cells(0).Value = "M.C.H.C." Then
                        ' MCHC is haemoglobin / HCT × 100: 14 and 42 give 33.33.
                        DataGridView1result.Rows(i).Cells(2).Value = Math.Round(Val(((Val(Haemoval) / Val(hctVAL)) * 100)), 2)
                    End If
                End If
                ' This is the same BUN and ratio logic as the ESR layout, but both results are
                ' rounded to two places.
                If Label1.Text = "KFTfull" Then
                    If DataGridView1result.Rows(i).Cells(0).Value = "Urea" Then
                        Ureaval = Val(DataGridView1result.Rows(i).Cells(2).Value)
                    End If
                    If DataGridView1result.Rows(i).Cells(0).Value = "Creatinine" Then 'mg/dl
                        CREATIANVAL = Val(DataGridView1result.Rows(i).Cells(2).Value)
                    End If
                    If DataGridView1result.Rows(i).Cells(0).Value = "BUN (Blood Urea Nitrogen)" Then 'mg/dl
                        ' Decimal half of urea, rounded: 45 gives 22.5, which is then read back
                        ' for the ratio.
                        DataGridView1result.Rows(i).Cells(2).Value = Math.Round(Ureaval / 2, 2)
                        BUNVAL = Val(DataGridView1result.Rows(i).Cells(2).Value)
                    End If
                    If DataGridView1result.Rows(i).Cells(0).Value = "BUN/Creatinine ratio" Then 'mg/dl
                        ' 22.5 / 0.9 gives 25.
                        DataGridView1result.Rows(i).Cells(2).Value = Math.Round(Val(BUNVAL) / Val(CREATIANVAL), 2)

                    End If
                End If
                If Label1.Text = "Total Protien" Then


                    If DataGridView1result.Rows(i).Cells(0).Value = "S. Total Protien" Then
                        SerumTP = Val(DataGridView1result.Rows(i).Cells(2).Value)
                    End If
                    If DataGridView1result.Rows(i).Cells(0).Value = "S. Albumin" Then
                        SerumAlbumin = Val(DataGridView1result.Rows(i).Cells(2).Value)
                    End If
                    If DataGridView1result.Rows(i).Cells(0).Value = "Globulin" Then
                        ' The globulin value is written to the grid and kept in SerumGlobulin. The
                        ' A/G row below recomputes it instead of reading that variable.
                        DataGridView1result.Rows(i).Cells(2).Value = Val(SerumTP) - Val(SerumAlbumin)
                        SerumGlobulin = Val(DataGridView1result.Rows(i).Cells(2).Value)
                    End If
                    If DataGridView1result.Rows(i).Cells(0).Value = "A/G Ratio" Then
                        ' Albumin over (protein minus albumin), rounded to two places: 3.5 and 6.5
                        ' give 3.5 / 3 = 1.17.
                        DataGridView1result.Rows(i).Cells(2).Value = Math.Round(Val(SerumAlbumin) / Val(Val(SerumTP) - Val(SerumAlbumin)), 2)

                    End If

                End If
                If Label1.Text = "HB TC DC" Then
                    If DataGridView1result.Rows(i).Cells(0).Value = "Polymorphs" Then

                        POLY = Val(DataGridView1result.Rows(i).Cells(2).Value)
                    End If
                    If DataGridView1result.Rows(i).Cells(0).Value = "Lymphocytes" Then
                        LYM = Val(DataGridView1result.Rows(i).Cells(2).Value)
                    End If
                    If DataGridView1result.Rows(i).Cells(0).Value = "Eosinophils" Then
                        EOS = Val(DataGridView1result.Rows(i).Cells(2).Value)
                    End If
                    If DataGridView1result.Rows(i).Cells(0).Value = "Monocytes" Then
                        MONo = Val(DataGridView1result.Rows(i).Cells(2).Value)
                    End If
                    If DataGridView1result.Rows(i).Cells(0).Value = "Basophils" Then
                        ' Math.Round with no digit count rounds to a whole number, with halves
                        ' going to the even neighbour. A differential summing to 97.5 leaves 2.5,
                        ' which is written as 2, while 96.5 leaves 3.5, which is written as 4.
                        DataGridView1result.Rows(i).Cells(2).Value = Math.Round(100 - Val(Val(POLY) + Val(LYM) + Val(EOS) + Val(MONo)))
                    End If

                End If
                If Label1.Text = "BIO-CHEMISTRY REPORT (Full)" Then

                    If DataGridView1result.Rows(i).Cells(0).Value = "Total Billirubin" Then
                        Bilirubintotal = Val(DataGridView1result.Rows(i).Cells(2).Value)
                    End If
                    If DataGridView1result.Rows(i).Cells(0).Value = "Direct Billirubin" Then
                        BiliDirect = Val(DataGridView1result.Rows(i).Cells(2).Value)
                    End If
                    If DataGridView1result.Rows(i).Cells(0).Value = "Indirect Billirubin" Then
                        ' Indirect bilirubin is total minus direct. It is unrounded, so it keeps
                        ' whatever digits the Double subtraction produces.
                        DataGridView1result.Rows(i).Cells(2).Value = Val(Bilirubintotal) - Val(BiliDirect)
                    End If


                    If DataGridView1result.Rows(i).Cells(0).Value = "S. Total Protien" Then
                        SerumTP = Val(DataGridView1result.Rows(i).Cells(2).Value)
                    End If
                    If DataGridView1result.Rows(i).Cells(0).Value = "S. Albumin" Then
                        SerumAlbumin = Val(DataGridView1result.Rows(i).Cells(2).Value)
                    End If
                    If DataGridView1result.Rows(i).Cells(0).Value = "Globulin" Then
                        ' Globulin here is written unrounded and not stored, but the A/G row
                        ' recomputes the difference, so it does not depend on this row.
                        DataGridView1result.Rows(i).Cells(2).Value = Val(SerumTP) - Val(SerumAlbumin)

                    End If
                    If DataGridView1result.Rows(i).Cells(0).Value = "A/G Ratio" Then
                        DataGridView1result.Rows(i).Cells(2).Value = Math.Round(Val(SerumAlbumin) / Val(Val(SerumTP) - Val(SerumAlbumin)), 2)

                    End If

                End If

                If Label1.Text = "CBC Complete" Then 'CBC Complete
                    ' The haematocrit row is matched twice, here and again further down, so the
                    ' same value ends up in hctVAL and in HTC.
                    If DataGridView1result.Rows(i).Cells(0).Value = "Haematocrit(HCT)" Then
                        hctVAL = Val(DataGridView1result.Rows(i).Cells(2).Value)
                    End If
                    If DataGridView1result.Rows(i).Cells(0).Value = "Total R.B.C." Then
                        ' In this report the RBC count goes into RBCandTC, which both the MCV and
                        ' MCH rows divide by.
                        RBCandTC = Val(DataGridView1result.Rows(i).Cells(2).Value)
                    End If
                    If DataGridView1result.Rows(i).Cells(0).Value = "Mean Cell Volume(MCV)" Then
                        ' This is the same MCV formula as the HAEMOGRAM block: 42 and 4.5 give
                        ' 93.33.
                        DataGridView1result.Rows(i).Cells(2).Value = Math.Round((Val(hctVAL) / Val(RBCandTC)) * 10, 2)
                    End If


                    If DataGridView1result.Rows(i).Cells(0).Value = "HAEMOGLOBIN" Then
                        HGB = Val(DataGridView1result.Rows(i).Cells(2).Value)
                    End If
                    If DataGridView1result.Rows(i).Cells(0).Value = "Haematocrit(HCT)" Then
                        HTC = Val(DataGridView1result.Rows(i).Cells(2).Value)
                    End If
                    If DataGridView1result.Rows(i).Cells(0).Value = "Mean Cell Haemoglobin(MCH)" Then
                        ' Division binds before × 10, so this equals (Hb / RBC) × 10: 14 and 4.5
                        ' give 31.11.
                        DataGridView1result.Rows(i).Cells(2).Value = Math.Round(Val(HGB) / Val(RBCandTC) * 10, 2)
                    End If

                    If DataGridView1result.Rows(i).Cells(0).Value = "Mean Cell Haemoglobin Conc.(MCHC)" Then
                        ' This row uses HTC, filled from the same haematocrit row as hctVAL: 14
                        ' and 42 give 33.33.
                        DataGridView1result.Rows(i).Cells(2).Value = Math.Round((Val(HGB) / Val(HTC)) * 100, 2)
                    End If
                    If DataGridView1result.Rows(i).Cells(0).Value = "Neutrophils" Then
                        ' In this report neutrophils take the place of polymorphs in the
                        ' differential.
                        POLY = Val(DataGridView1result.Rows(i).Cells(2).Value)
                    End If
                    If DataGridView1result.Rows(i).Cells(0).Value = "Lymphocytes" Then
                        LYM = Val(DataGridView1result.Rows(i).Cells(2).Value)
                    End If
                    If DataGridView1result.Rows(i).Cells(0).Value = "Eosinophils" Then
                        EOS = Val(DataGridView1result.Rows(i).Cells(2).Value)
                    End If
                    If DataGridView1result.Rows(i).Cells(0).Value = "Monocytes" Then
                        MONo = Val(DataGridView1result.Rows(i).Cells(2).Value)
                    End If
                    If DataGridView1result.Rows(i).Cells(0).Value = "Basophils" Then
                        ' The remainder of 100 is written with neither rounding nor formatting: 60
                        ' + 30 + 4 + 5 leaves 1.
                        DataGridView1result.Rows(i).Cells(2).Value = Val(100 - Val(Val(POLY) + Val(LYM) + Val(EOS) + Val(MONo)))
                    End If

                End If
            Next

        End If
    End Sub
End Class
