' Fills in the calculated rows of a lab result grid from values already entered in other rows.
' chkautocalculation walks DataGridView1result from the top, recognises each row by the parameter
' name in column 0 and, for most blocks, by the exact test name in txttestname. It reads entered
' results from column 2 into local Decimal variables and writes derived results back into column
' 2, or, for haemoglobin, a percentage into column 22. Each derived row uses only what was read
' from rows above it, so the grid's row order decides which inputs are available.
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Partial Public Class testreportfindingsingle
    Inherits Form

    ''' <summary>
    ''' Every pass reads the current cell text again, so calling this after an edit recomputes the
    ''' derived rows from the latest entries.
    ''' </summary>
    Sub chkautocalculation()
        ' All of these are Decimal and start at zero on each call, so a source row that is
        ' missing, or that sits below its derived row, counts as 0 in the formula.
        Dim v1, v2, v77, v78, v75, v76, v6, v7, v8, v46, v47, v48, v49, v86, v87, v88, lds1, sv1, sv2, sv3, hcsv2 As Decimal
        Dim v999, v99, v11, v10, h25, h26, h27, h28, v97, v98, v126, v22, v23, v24, v25, v26 As Decimal
        Dim v40, v41, v42, v522, v50, v51, v31, v34, v35, v71, v72, v73 As Decimal
        ' A single top-to-bottom pass: a derived row is computed when the loop reaches it. Any
        ' source row further down is not read yet, and no second pass fixes this.
        For aa = 0 To Me.DataGridView1result.Rows.Count - 1
            ' VB's And binds tighter than Or, so a row with this exact name always matches; the
            ' txttestname and Label11 test applies only to the second alternative. Column 22 gets
            ' Hb × 7, for example 12 gives 84, and a cell holding exactly "14.6" is forced to 100
            ' instead of 102.2.
            If Me.DataGridView1result.Rows(aa).Cells(0).Value = "HAEMOGLOBIN ESTIMATION ( Hb % )" Or txttestname.Text = "HEMOGLOBIN" And Label11.Text = "Hb. %" Then
                Me.DataGridView1result.Rows(aa).Cells(22).Value = Math.Round(Val(Me.DataGridView1result.Rows(aa).Cells(2).Value) * 7, 2)
                If Me.DataGridView1result.Rows(aa).Cells(2).Value = "14.6" Then Me.DataGridView1result.Rows(aa).Cells(22).Value = 100
            End If
            ' Again the Or alternatives on column 0 match without any test-name check; only the
            ' HAEMOGRAM alternative needs Label11 as well. A row matched by several of these
            ' blocks gets the same value written more than once.
            If Me.DataGridView1result.Rows(aa).Cells(0).Value = "HAEMOGLOBIN" Or Me.DataGridView1result.Rows(aa).Cells(0).Value = "HEMOGLOBIN" Or txttestname.Text = "HAEMOGRAM (CBC)" And Label11.Text = "Hb. %" Then
                Me.DataGridView1result.Rows(aa).Cells(22).Value = Math.Round(Val(Me.DataGridView1result.Rows(aa).Cells(2).Value) * 7, 2)
                If Me.DataGridView1result.Rows(aa).Cells(2).Value = "14.6" Then Me.DataGridView1result.Rows(aa).Cells(22).Value = 100
            End If
            ' Only the "HEMOGLOBIN" alternative is tied to the "TC DC MP" test and the Label11
            ' text, because the two And conditions bind to it alone.
            If Me.DataGridView1result.Rows(aa).Cells(0).Value = "Haemoglobin" Or DataGridView1result.Rows(aa).Cells(0).Value = "HAEMOGLOBIN" Or Me.DataGridView1result.Rows(aa).Cells(0).Value = "HEMOGLOBIN" And txttestname.Text = "TC DC MP" And Label11.Text = "Hb. %" Then
                Me.DataGridView1result.Rows(aa).Cells(22).Value = Math.Round(Val(Me.DataGridView1result.Rows(aa).Cells(2).Value) * 7, 2)
                If Me.DataGridView1result.Rows(aa).Cells(2).Value = "14.6" Then Me.DataGridView1result.Rows(aa).Cells(22).Value = 100
            End If
            ' Same shape as the block above, with the "HB TC DC" test joined only to the
            ' "HEMOGLOBIN" alternative.
            If Me.DataGridView1result.Rows(aa).Cells(0).Value = "Haemoglobin" Or DataGridView1result.Rows(aa).Cells(0).Value = "HAEMOGLOBIN" Or Me.DataGridView1result.Rows(aa).Cells(0).Value = "HEMOGLOBIN" And txttestname.Text = "HB TC DC" And Label11.Text = "Hb. %" Then
                Me.DataGridView1result.Rows(aa).Cells(22).Value = Math.Round(Val(Me.DataGridView1result.Rows(aa).Cells(2).Value) * 7, 2)
                If Me.DataGridView1result.Rows(aa).Cells(2).Value = "14.6" Then Me.DataGridView1result.Rows(aa).Cells(22).Value = 100
            End If
            ' Besides the ESR average, this block also derives BUN and the BUN/Creatinine ratio
            ' whenever those rows appear under the ESR test name.
            If txttestname.Text = "ESR" Then
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "Erythrocyte Sedimentation Rate : 1st Hour" Then v999 = Val(Me.DataGridView1result.Rows(aa).Cells(2).Value)
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "2nd Hour" Or DataGridView1result.Rows(aa).Cells(0).Value = "Erythrocyte Sedimentation Rate : 2nd Hour" Then v99 = Val(Me.DataGridView1result.Rows(aa).Cells(2).Value)
                ' Average = first hour / 2 + second hour / 4. For example, 10 and 20 give 5 + 5 =
                ' 10.
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "ESR (Average)" Then Me.DataGridView1result.Rows(aa).Cells(2).Value = (v999 / 2) + (v99 / 4)
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "Urea" Then v97 = Val(Me.DataGridView1result.Rows(aa).Cells(2).Value)
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "Creatinine" Then v98 = Val(Me.DataGridView1result.Rows(aa).Cells(2).Value)
                ' BUN is urea / 2, for example 40 gives 20. The value is read back from the cell
                ' into v126, so the ratio row uses the stored BUN.
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "BUN (Blood Urea Nitrogen)" Then Me.DataGridView1result.Rows(aa).Cells(2).Value = Val(v97) / 2 : v126 = Val(Me.DataGridView1result.Rows(aa).Cells(2).Value)
                ' Both operands are Doubles here, so a missing or zero creatinine gives an
                ' infinite or NaN result in the cell rather than an exception.
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "BUN/Creatinine ratio" Then Me.DataGridView1result.Rows(aa).Cells(2).Value = Val(v126) / Val(v98)
            End If
            If txttestname.Text = "LIVER FUNCTION TESTS (LFT)" Then
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "Bilirubin (Total)" Then v22 = Val(Me.DataGridView1result.Rows(aa).Cells(2).Value)
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "Bilirubin (Direct)" Then v23 = Val(Me.DataGridView1result.Rows(aa).Cells(2).Value)
                ' Indirect = total − direct, for example 1.2 − 0.3 = 0.9.
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "Bilirubin (Indirect)" Then Me.DataGridView1result.Rows(aa).Cells(2).Value = Val(v22 - v23)
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "Aspartate Transaminase (AST/SGOT)" Then v24 = Val(Me.DataGridView1result.Rows(aa).Cells(2).Value)
                ' v24 is also set by the AST row above, so Globulin and A/G use whichever of these
                ' two rows comes later in the grid.
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "Total Proteins" Then v24 = Val(Me.DataGridView1result.Rows(aa).Cells(2).Value)
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "Albumin" Then v25 = Val(Me.DataGridView1result.Rows(aa).Cells(2).Value)
                ' Globulin is total minus albumin, kept as a Decimal; A/G below recomputes the
                ' difference itself rather than reading this cell.
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "Globulin" Then Me.DataGridView1result.Rows(aa).Cells(2).Value = v24 - v25 : v26 = Val(Me.DataGridView1result.Rows(aa).Cells(2).Value)
                ' A/G is albumin / (total − albumin), rounded to 2 places. For example, 4.0 / 3.0
                ' = 1.33. The Total Protien and biochemistry branches round to 2
                ' places as well.
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "A/G Ratio" Then Me.DataGridView1result.Rows(aa).Cells(2).Value = Math.Round(Val(v25) / Val(v24 - v25), 2)

            End If
            ' Uses separate variables from the LFT block, so both panels can share row names such
            ' as "Total Proteins" without mixing values.
            If txttestname.Text = "RFT" Then
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "Blood Urea" Then v31 = Val(Me.DataGridView1result.Rows(aa).Cells(2).Value)
                ' Same halving as in the ESR and KFTfull blocks, but with no rounding.
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "B.U.N." Then Me.DataGridView1result.Rows(aa).Cells(2).Value = Val(v31) / 2
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "Total Proteins" Then v34 = Val(Me.DataGridView1result.Rows(aa).Cells(2).Value)
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "S. Albumin" Then v35 = Val(Me.DataGridView1result.Rows(aa).Cells(2).Value)
                ' Globulin = total − albumin, for example 7.0 − 4.2 = 2.8.
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "S. Globulin" Then Me.DataGridView1result.Rows(aa).Cells(2).Value = Val(v34 - v35)
                ' This is rounded to 2 places, as in the LFT branch. For example, 4.2 / 2.8 = 1.5
                ' stays 1.5.
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "A/G Ratio" Then Me.DataGridView1result.Rows(aa).Cells(2).Value = Math.Round(Val(v35) / Val(v34 - v35), 2)
            End If
            ' The test name must match this spelling exactly, or the whole block is skipped and no
            ' lipid rows are calculated.
            If txttestname.Text = "LIPID PRIOFILE" Then
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "Serum Total Cholesterol" Then v40 = Val(Me.DataGridView1result.Rows(aa).Cells(2).Value)
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "Serum Triglyceride" Then v41 = Val(Me.DataGridView1result.Rows(aa).Cells(2).Value)
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "HDL Cholesterol" Then v42 = Val(Me.DataGridView1result.Rows(aa).Cells(2).Value)
                ' LDL = total − (triglyceride / 5 + HDL), for example 200 − (150 / 5 + 50) = 120.
                ' The result is read back into v522 for the LDL/HDL row.
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "S. LDL Cholesterol" Then Me.DataGridView1result.Rows(aa).Cells(2).Value = Convert.ToDouble(v40) - Val(v41 / 5 + v42) : v522 = Val(Me.DataGridView1result.Rows(aa).Cells(2).Value)
                ' VLDL is triglyceride / 5, the same term subtracted in the LDL row, for example
                ' 150 gives 30.
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "S. VLDL Cholesterol" Then Me.DataGridView1result.Rows(aa).Cells(2).Value = Val(v41) / 5
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "Non-HDL Cholestrol" Then Me.DataGridView1result.Rows(aa).Cells(2).Value = Val(v40 - v42)
                ' For example, 200 / 50 gives 4. A zero or missing HDL gives an infinite result,
                ' since these are Double divisions.
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "Cholesterol/HDL ratio" Then Me.DataGridView1result.Rows(aa).Cells(2).Value = Math.Round(Val(v40) / Val(v42), 2)
                ' Uses the LDL value stored above, so the LDL row must come before this one. For
                ' example, 120 / 50 = 2.4.
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "LDL/ HDL RATIO" Then Me.DataGridView1result.Rows(aa).Cells(2).Value = Math.Round(Val(v522) / Val(v42), 2)
            End If
            If txttestname.Text = "PROTHROMBIN TIME [PT]" Then
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "Prothrombin Time ( PT)" Then v50 = Val(Me.DataGridView1result.Rows(aa).Cells(2).Value)
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "Control Time (MNPT)" Then v51 = Val(Me.DataGridView1result.Rows(aa).Cells(2).Value)
                ' A plain ratio of patient time to control time with no further exponent, for
                ' example 13 / 12 = 1.08.
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "INR (International Normalised Ratio)" Then Me.DataGridView1result.Rows(aa).Cells(2).Value = Math.Round(Val(v50) / Val(v51), 2)
            End If
            If txttestname.Text = "Bilirubin Total" Then
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "Bilirubin Total" Then v1 = Val(Me.DataGridView1result.Rows(aa).Cells(2).Value)
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "Bilirubin Direct" Then v2 = Val(Me.DataGridView1result.Rows(aa).Cells(2).Value)
                ' Stored without rounding, for example 1.0 − 0.25 = 0.75.
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "Bilirubin Indirect" Then Me.DataGridView1result.Rows(aa).Cells(2).Value = v1 - v2
            End If
            If txttestname.Text = "HBA1C" Then
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "Glycosylated Haemoglobin" Then v11 = Val(Me.DataGridView1result.Rows(aa).Cells(2).Value)
                ' eAG = 28.7 × HbA1c − 46.7, for example 6 gives 172.2 − 46.7 = 125.5.
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "Estimated Average Glucose (eAG)" Then Me.DataGridView1result.Rows(aa).Cells(2).Value = Val(v11 * 28.7) - 46.7
            End If
            If txttestname.Text = "HBA1C (Full)" Then
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "HbA1c" Then v10 = Val(Me.DataGridView1result.Rows(aa).Cells(2).Value)
                ' Same formula as the HBA1C block, keyed on the "HbA1c" row.
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "Mean Blood Glucose" Then Me.DataGridView1result.Rows(aa).Cells(2).Value = Val(28.7 * Val(v10)) - 46.7
            End If
            ' Haemoglobin, red cell count and haematocrit are read first, and the indices below
            ' are derived from them.
            If txttestname.Text = "HAEMOGRAM (CBC)" Then
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "HAEMOGLOBIN" Or Me.DataGridView1result.Rows(aa).Cells(0).Value = "HEMOGLOBIN" Then v6 = Val(Me.DataGridView1result.Rows(aa).Cells(2).Value)
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "Total R.B.C." Then v7 = Val(Me.DataGridView1result.Rows(aa).Cells(2).Value)
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "H.C.T." Then v8 = Val(Me.DataGridView1result.Rows(aa).Cells(2).Value)
                ' MCV = HCT / RBC × 10, for example 45 / 5 × 10 = 90.
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "M.C.V." Then Me.DataGridView1result.Rows(aa).Cells(2).Value = Math.Round(Val(v8) / Val(v7) * 10, 2)
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "Polymorphs" Then v46 = Val(Me.DataGridView1result.Rows(aa).Cells(2).Value)
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "Lymphocytes" Then v47 = Val(Me.DataGridView1result.Rows(aa).Cells(2).Value)
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "Eosinophils" Then v48 = Val(Me.DataGridView1result.Rows(aa).Cells(2).Value)
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "Monocytes" Then v49 = Val(Me.DataGridView1result.Rows(aa).Cells(2).Value)
                ' The result is stored as text with at least two digits. For example, 60 + 30 + 5
                ' + 4 = 99 leaves 1, stored as "01", and a sum of 100 gives "00".
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "Basophils" Then Me.DataGridView1result.Rows(aa).Cells(2).Value = Format(Math.Round(100 - Val(Val(v46) + Val(v47) + Val(v48) + Val(v49)), 1), "00.##;-0.##")
                ' MCH = Hb / RBC × 10, for example 15 / 5 × 10 = 30.
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "M.C.H." Then Me.DataGridView1result.Rows(aa).Cells(2).Value = Math.Round(Val(v6) / Val(v7) * 10, 2)
                ' MCHC = Hb / HCT × 100, for example 15 / 45 × 100 = 33.33.
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "M.C.H.C." Then Me.DataGridView1result.Rows(aa).Cells(2).Value = Math.Round(Val(Val(v6) / Val(v8) * 100), 2)
            End If
            If txttestname.Text = "KFTfull" Then
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "Urea" Then v97 = Val(Me.DataGridView1result.Rows(aa).Cells(2).Value)
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "Creatinine" Then v98 = Val(Me.DataGridView1result.Rows(aa).Cells(2).Value)
                ' Unlike the ESR block, BUN is rounded as a Decimal with Math.Round's default
                ' midpoint-to-even rule. For example, 35 gives 17.5, and with creatinine 1.0 the
                ' ratio below is 17.5.
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "BUN (Blood Urea Nitrogen)" Then Me.DataGridView1result.Rows(aa).Cells(2).Value = Math.Round(v97 / 2, 2) : v126 = Val(Me.DataGridView1result.Rows(aa).Cells(2).Value)
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "BUN/Creatinine ratio" Then Me.DataGridView1result.Rows(aa).Cells(2).Value = Math.Round(Val(v126) / Val(v98), 2)
            End If
            If txttestname.Text = "Total Protien" Then
                ' The spelling "Protien" must match both the test name and the row name exactly.
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "S. Total Protien" Then v71 = Val(Me.DataGridView1result.Rows(aa).Cells(2).Value)
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "S. Albumin" Then v72 = Val(Me.DataGridView1result.Rows(aa).Cells(2).Value)
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "Globulin" Then Me.DataGridView1result.Rows(aa).Cells(2).Value = Val(v71) - Val(v72) : v73 = Val(Me.DataGridView1result.Rows(aa).Cells(2).Value)
                ' As in the LFT and RFT A/G rows, this one is rounded to 2 places. For example,
                ' 4.0 / 3.0 gives 1.33.
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "A/G Ratio" Then Me.DataGridView1result.Rows(aa).Cells(2).Value = Math.Round(Val(v72) / Val(Val(v71) - Val(v72)), 2)
            End If
            ' Basophils are whatever remains of 100 after the four counts read above.
            If txttestname.Text = "HB TC DC" Then
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "Polymorphs" Then h25 = Val(Me.DataGridView1result.Rows(aa).Cells(2).Value)
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "Lymphocytes" Then h26 = Val(Me.DataGridView1result.Rows(aa).Cells(2).Value)
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "Eosinophils" Then h27 = Val(Me.DataGridView1result.Rows(aa).Cells(2).Value)
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "Monocytes" Then h28 = Val(Me.DataGridView1result.Rows(aa).Cells(2).Value)
                ' Rounded to a whole number with midpoint-to-even. For example, 60 + 30 + 5 + 4.5
                ' leaves 0.5, which becomes 0.
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "Basophils" Then Me.DataGridView1result.Rows(aa).Cells(2).Value = Math.Round(100 - Val(Val(h25) + Val(h26) + Val(h27) + Val(h28)))
            End If
            If txttestname.Text = "BIO-CHEMISTRY REPORT (Full)" Then
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "Total Billirubin" Then v77 = Val(Me.DataGridView1result.Rows(aa).Cells(2).Value)
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "Direct Billirubin" Then v78 = Val(Me.DataGridView1result.Rows(aa).Cells(2).Value)
                ' Indirect = total − direct, stored unrounded.
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "Indirect Billirubin" Then Me.DataGridView1result.Rows(aa).Cells(2).Value = Val(v77) - Val(v78)
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "S. Total Protien" Then v75 = Val(Me.DataGridView1result.Rows(aa).Cells(2).Value)
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "S. Albumin" Then v76 = Val(Me.DataGridView1result.Rows(aa).Cells(2).Value)
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "Globulin" Then Me.DataGridView1result.Rows(aa).Cells(2).Value = Val(v75) - Val(v76)
                ' The divisor is recomputed here from v75 and v76, not taken from the Globulin
                ' cell.
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "A/G Ratio" Then Me.DataGridView1result.Rows(aa).Cells(2).Value = Math.Round(Val(v76) / Val(Val(v75) - Val(v76)), 2)
            End If
            If txttestname.Text = "CBC Complete" Then
                ' The same haematocrit row also sets lds1 below, so v86 and lds1 always hold the
                ' same value.
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "Haematocrit(HCT)" Then v86 = Val(Me.DataGridView1result.Rows(aa).Cells(2).Value)
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "Total R.B.C." Then v87 = Val(Me.DataGridView1result.Rows(aa).Cells(2).Value)
                ' For example, 42 / 4.8 × 10 = 87.5.
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "Mean Cell Volume(MCV)" Then Me.DataGridView1result.Rows(aa).Cells(2).Value = Math.Round(Val(v86) / Val(v87) * 10, 2)
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "HAEMOGLOBIN" Or Me.DataGridView1result.Rows(aa).Cells(0).Value = "HEMOGLOBIN" Then v88 = Val(Me.DataGridView1result.Rows(aa).Cells(2).Value)
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "Haematocrit(HCT)" Then lds1 = Val(Me.DataGridView1result.Rows(aa).Cells(2).Value)
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "Mean Cell Haemoglobin(MCH)" Then Me.DataGridView1result.Rows(aa).Cells(2).Value = Math.Round(Val(v88) / Val(v87) * 10, 2)
                ' For example, 14 / 42 × 100 = 33.33.
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "Mean Cell Haemoglobin Conc.(MCHC)" Then Me.DataGridView1result.Rows(aa).Cells(2).Value = Math.Round(Val(v88) / Val(lds1) * 100, 2)

                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "Neutrophils" Then sv1 = Val(Me.DataGridView1result.Rows(aa).Cells(2).Value)
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "Lymphocytes" Then sv2 = Val(Me.DataGridView1result.Rows(aa).Cells(2).Value)
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "Eosinophils" Then sv3 = Val(Me.DataGridView1result.Rows(aa).Cells(2).Value)
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "Monocytes" Then hcsv2 = Val(Me.DataGridView1result.Rows(aa).Cells(2).Value)
                ' Unlike the other differential blocks, no rounding or formatting is applied, so
                ' fractional counts carry through. For example, 60.5 + 30 + 5 + 3 leaves 1.5.
                If Me.DataGridView1result.Rows(aa).Cells(0).Value = "Basophils" Then Me.DataGridView1result.Rows(aa).Cells(2).Value = Val(100 - Val(Val(sv1) + Val(sv2) + Val(sv3) + Val(hcsv2)))
            End If
        Next
    End Sub
End Class
