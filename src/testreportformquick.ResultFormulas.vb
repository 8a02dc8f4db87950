' Recomputes derived laboratory values on the report form as the user types, and moves focus when
' Enter is pressed. Each TextChanged handler checks the test title in Label23 to choose a formula,
' and haemogram branches also check the first parameter name in lblp1. Inputs are parsed with Val,
' so a blank or non-numeric box counts as 0. Results are written back into other cmbrst boxes.
' Writing a box's Text raises that box's own TextChanged, so one edit can cascade: under the lipid
' title a change to cmbrst2 rewrites cmbrst4, whose handler then recomputes cmbrst8.
Partial Public Class testreportformquick
    Inherits System.Windows.Forms.Form

#Region ""
    ''' <summary>
    ''' Runs on every change to the first result box and may fill several dependent boxes at once,
    ''' depending on which title Label23 shows. Divisions use Double arithmetic, so a blank or zero
    ''' divisor writes infinity or NaN text instead of throwing.
    ''' </summary>
    Private Sub cmbrst1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrst1.TextChanged
        ' Both spellings of the parameter name are accepted here, and the parentheses keep the
        ' title check applying to both. Example: cmbrst1 = 13, cmbrst2 = 4.5 and cmbrst12 = 40
        ' give 28.89 and 32.5.
        If (lblp1.Text = "Haemoglobin" Or lblp1.Text = "HAEMOGLOBIN") And Label23.Text = "HAEMOGRAM (CBC)" Then
            cmbrst14.Text = Math.Round(Val((Val(cmbrst1.Text) / Val(cmbrst2.Text))) * 10, 2) 'MCH
            cmbrst15.Text = Math.Round(Val((Val(cmbrst1.Text) / Val(cmbrst12.Text))) * 100, 2) 'MCHC
        End If
        ' Because And binds tighter than Or, this block runs whenever lblp1 reads "Haemoglobin",
        ' whatever the title. The uppercase spelling also needs the title and the Label5 caption
        ' to match. The same grouping applies to the next two blocks.
        If lblp1.Text = "Haemoglobin" Or lblp1.Text = "HAEMOGLOBIN" And Label23.Text = "HAEMOGRAM (CBC)" And Label5.Text = "Hb. %" Then
            ' The value is the entry times 7, so 12 gives 84.
            txthbper.Text = Math.Round(Val(cmbrst1.Text) * 7, 2) 'Hb. %
            ' The exact text "14.6" would give 102.2, so it is pinned to 100. Any other spelling,
            ' such as "14.60", is not caught.
            If cmbrst1.Text = "14.6" Then
                txthbper.Text = 100
            End If
        End If
        If lblp1.Text = "Haemoglobin" Or lblp1.Text = "HAEMOGLOBIN" And Label23.Text = "TC DC MP" And Label5.Text = "Hb. %" Then
            txthbper.Text = Math.Round(Val(cmbrst1.Text) * 7, 2) 'Hb. %
            If cmbrst1.Text = "14.6" Then
                txthbper.Text = 100
            End If
        End If
        If lblp1.Text = "Haemoglobin" Or lblp1.Text = "HAEMOGLOBIN" And Label23.Text = "HB TC DC" And Label5.Text = "Hb. %" Then
            txthbper.Text = Math.Round(Val(cmbrst1.Text) * 7, 2) 'Hb. %
            If cmbrst1.Text = "14.6" Then
                txthbper.Text = 100
            End If
        End If
        ' Example: cmbrst1 = 20 and cmbrst3 = 8 give 20/2 + 8/4 = 12. The same formula is repeated
        ' in cmbrst3_TextChanged so that editing either input refreshes cmbrst4.
        If Label23.Text = "ESR" Then
            cmbrst4.Text = Math.Round((Val(cmbrst1.Text) / 2) + (Val(cmbrst3.Text) / 4), 2)
        End If
        ' Halves the entry without rounding, so 7 gives 3.5. Setting cmbrst3 here raises
        ' cmbrst3_TextChanged, which has no branch for this title.
        If Label23.Text = "KFTfull" Then
            cmbrst3.Text = Val(cmbrst1.Text) / 2
        End If
        If Label23.Text = "LIVER FUNCTION TESTS (LFT)" Then
            cmbrst3.Text = Val(Val(cmbrst1.Text) - Val(cmbrst2.Text))
        End If
        If Label23.Text = "RFT" Then
            cmbrst2.Text = Val(cmbrst1.Text) / 2
        End If
        ' Example: cmbrst1 = 200, cmbrst2 = 150 and cmbrst3 = 50 give cmbrst4 = 200 − (30 + 50) =
        ' 120, cmbrst6 = 150 and cmbrst7 = 4. The change to cmbrst4 then sets cmbrst8 to 2.4
        ' through cmbrst4_TextChanged.
        If Label23.Text = "LIPID PRIOFILE" Then
            cmbrst4.Text = Val(cmbrst1.Text) - Val(Val(cmbrst2.Text) / 5 + Val(cmbrst3.Text))
            cmbrst6.Text = Val(cmbrst1.Text) - Val(cmbrst3.Text)
            cmbrst7.Text = Math.Round(Val(cmbrst1.Text) / Val(cmbrst3.Text), 2)
        End If
        ' Example: 14 / 12 gives 1.17, rounded half to even at two places.
        If Label23.Text = "PROTHROMBIN TIME [PT]" Then
            cmbrst5.Text = Math.Round(Val(cmbrst1.Text) / Val(cmbrst2.Text), 2)
        End If
        If Label23.Text = "Bilirubin Total" Then
            cmbrst3.Text = Val(cmbrst1.Text) - Val(cmbrst2.Text)
            ' The comparison converts the text to a number, so a difference of exactly 0 (for
            ' example 1.2 − 1.2) is shown as a single space rather than "0".
            If cmbrst3.Text = 0 Then
                cmbrst3.Text = " "
            End If
        End If
        If Label23.Text = "HBA1C" Then
            ' Example: 6 gives 28.7 × 6 − 46.7 = 125.5. The result is not rounded, so
            ' floating-point residue can appear in the text.
            cmbrst2.Text = Val(Val(cmbrst1.Text) * 28.7) - 46.7
        End If
        If Label23.Text = "HBA1C (Full)" Then
            cmbrst2.Text = Val(28.7 * Val(cmbrst1.Text)) - 46.7    '[(28.7 * HbA1C) - 46.7]
        End If
    End Sub
    Private Sub cmbrst8_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst8.KeyDown
        ' Comparing the result to True leaves the test unchanged: only the Enter key moves focus,
        ' and to a fixed target rather than following the tab order.
        If e.KeyCode = Keys.Enter = True Then
            cmbrst9.Select()
        Else
        End If
    End Sub
    Private Sub cmbrst8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrst8.TextChanged
        If lblp1.Text = "HAEMOGLOBIN" And Label23.Text = "HAEMOGRAM (CBC)" Then
            ' The four differential boxes 5–8 are summed and the remainder to 100 goes into
            ' cmbrst9. Example: 60 + 30 + 5 + 3 leaves 2.
            cmbrst9.Text = 100 - Math.Round(Val(Val(cmbrst5.Text) + Val(cmbrst6.Text) + Val(cmbrst7.Text) + Val(cmbrst8.Text)), 2)
        End If
        If Label23.Text = "LIVER FUNCTION TESTS (LFT)" Then
            cmbrst9.Text = Val(Val(cmbrst7.Text) - Val(cmbrst8.Text))
        End If
        If Label23.Text = "RFT" Then
            ' Under the RFT title this overwrites whatever was typed into cmbrst8 with cmbrst6 /
            ' (cmbrst5 − cmbrst6). Example: 7 and 4 give 1.33.
            cmbrst8.Text = Math.Round(Val(cmbrst6.Text) / Val(Val(cmbrst5.Text) - Val(cmbrst6.Text)), 2)
        End If

    End Sub
    Private Sub cmbrst7_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst7.KeyDown
        If e.KeyCode = Keys.Enter = True Then
            cmbrst8.Select()
        Else
        End If
    End Sub
    Private Sub cmbrst7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrst7.TextChanged
        If lblp1.Text = "HAEMOGLOBIN" And Label23.Text = "HAEMOGRAM (CBC)" Then
            ' Unlike the sibling handlers, the sum is not rounded here, so fractional entries can
            ' leave long decimals in cmbrst9.
            cmbrst9.Text = 100 - Val(Val(cmbrst5.Text) + Val(cmbrst6.Text) + Val(cmbrst7.Text) + Val(cmbrst8.Text))
        End If
        If Label23.Text = "HB TC DC" Then
            ' Math.Round with no digit count rounds to a whole number with ties going to even. A
            ' sum of 96.5 rounds to 96, giving 4, and 97.5 rounds to 98, giving 2.
            cmbrst8.Text = 100 - Math.Round((Val(cmbrst4.Text) + Val(cmbrst5.Text) + Val(cmbrst6.Text) + Val(cmbrst7.Text)))
        End If

        If Label23.Text = "LIVER FUNCTION TESTS (LFT)" Then
            ' cmbrst9 is refreshed here as in the LFT branch of cmbrst8_TextChanged.
            cmbrst9.Text = Math.Round(Val(Val(cmbrst7.Text) - Val(cmbrst8.Text)), 2)
        End If
    End Sub
    Private Sub cmbrst6_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst6.KeyDown
        If e.KeyCode = Keys.Enter = True Then
            cmbrst7.Select()
        Else
        End If
    End Sub
    Private Sub cmbrst6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrst6.TextChanged
        If lblp1.Text = "HAEMOGLOBIN" And Label23.Text = "HAEMOGRAM (CBC)" Then
            cmbrst9.Text = 100 - Math.Round(Val(Val(cmbrst5.Text) + Val(cmbrst6.Text) + Val(cmbrst7.Text) + Val(cmbrst8.Text)), 2)
        End If
        If Label23.Text = "HB TC DC" Then
            cmbrst8.Text = 100 - Math.Round(Val(cmbrst4.Text) + Val(cmbrst5.Text) + Val(cmbrst6.Text) + Val(cmbrst7.Text))
        End If
        ' The two RFT blocks run in order: cmbrst7 gets the unrounded difference first, then
        ' cmbrst8 gets the rounded ratio of cmbrst6 to that same difference.
        If Label23.Text = "RFT" Then
            cmbrst7.Text = Val(cmbrst5.Text) - Val(cmbrst6.Text)
        End If
        If Label23.Text = "RFT" Then
            cmbrst8.Text = Math.Round(Val(cmbrst6.Text) / Val(Val(cmbrst5.Text) - Val(cmbrst6.Text)), 2)
        End If
    End Sub
    Private Sub cmbrst5_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst5.KeyDown
        If e.KeyCode = Keys.Enter = True Then
            cmbrst6.Select()
        Else
        End If
    End Sub
    Private Sub cmbrst5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrst5.TextChanged
        If lblp1.Text = "HAEMOGLOBIN" And Label23.Text = "HAEMOGRAM (CBC)" Then
            cmbrst9.Text = 100 - Math.Round(Val((Val(cmbrst5.Text) + Val(cmbrst6.Text) + Val(cmbrst7.Text) + Val(cmbrst8.Text))), 2)
        End If
        If Label23.Text = "HB TC DC" Then
            cmbrst8.Text = 100 - Math.Round((Val(cmbrst4.Text) + Val(cmbrst5.Text) + Val(cmbrst6.Text) + Val(cmbrst7.Text)))
        End If
        ' Under this title cmbrst5 is both the trigger and an output, so a value typed into it is
        ' replaced by cmbrst4 / cmbrst2 × 10. Example: 42 and 4.5 give 93.33.
        If Label23.Text = "CBC Complete" Then
            cmbrst5.Text = Math.Round(Val(cmbrst4.Text) / Val(cmbrst2.Text) * 10, 2)
            cmbrst6.Text = Math.Round(Val(cmbrst1.Text) / Val(cmbrst2.Text) * 10, 2)
            cmbrst7.Text = Math.Round(Val(cmbrst1.Text) / Val(cmbrst4.Text) * 100, 2)
        End If
        If Label23.Text = "RFT" Then
            cmbrst7.Text = Math.Round(Val(cmbrst5.Text) - Val(cmbrst6.Text), 2)
        End If
    End Sub
    Private Sub cmbrst12_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst12.KeyDown
        If e.KeyCode = Keys.Enter = True Then
            cmbrst13.Select()
        Else
        End If
    End Sub
    Private Sub cmbrst12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrst12.TextChanged
        If lblp1.Text = "HAEMOGLOBIN" And Label23.Text = "HAEMOGRAM (CBC)" Then
            ' Example: cmbrst12 = 40 and cmbrst2 = 4.5 give 88.89, and with cmbrst1 = 13 the
            ' second value becomes 32.5.
            cmbrst13.Text = Math.Round(Val((Val(cmbrst12.Text) / Val(cmbrst2.Text))) * 10, 2)
            cmbrst15.Text = Math.Round(Val((Val(cmbrst1.Text) / Val(cmbrst12.Text))) * 100, 2)
        End If
        ' Example: 7.2 − 4.1 gives 3.1, rounded to two places.
        If Label23.Text = "BIO-CHEMISTRY REPORT (Full)" Then
            cmbrst13.Text = Math.Round(Val(cmbrst11.Text) - Val(cmbrst12.Text), 2)
        End If
    End Sub
    Private Sub cmbrst2_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst2.KeyDown
        If e.KeyCode = Keys.Enter = True Then
            cmbrst3.Select()
        Else
        End If
    End Sub
    ''' <summary>
    ''' Boxes 13 and 14 are refreshed here because cmbrst2 is their shared divisor, and so is
    ''' cmbrst4 under the KFTfull title.
    ''' </summary>
    Private Sub cmbrst2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrst2.TextChanged
        If lblp1.Text = "HAEMOGLOBIN" And Label23.Text = "HAEMOGRAM (CBC)" Then
            cmbrst13.Text = Math.Round(Val((Val(cmbrst12.Text) / Val(cmbrst2.Text))) * 10, 2)
            cmbrst14.Text = Math.Round(Val((Val(cmbrst1.Text) / Val(cmbrst2.Text))) * 10, 2) 'mch
        End If
        If Label23.Text = "KFTfull" Then
            cmbrst4.Text = Math.Round(Val(cmbrst3.Text) / Val(cmbrst2.Text), 2)
        End If
        If Label23.Text = "LIVER FUNCTION TESTS (LFT)" Then
            cmbrst3.Text = Math.Round(Val(Val(cmbrst1.Text) - Val(cmbrst2.Text)), 2)
        End If
        ' cmbrst5 receives a fifth of cmbrst2. cmbrst8 is computed from the cmbrst4 value assigned
        ' just before, so the order of these lines matters.
        If Label23.Text = "LIPID PRIOFILE" Then
            cmbrst4.Text = Val(cmbrst1.Text) - Val(Val(cmbrst2.Text) / 5 + Val(cmbrst3.Text))
            cmbrst5.Text = Val(cmbrst2.Text) / 5
            cmbrst8.Text = Math.Round(Val(cmbrst4.Text) / Val(cmbrst3.Text), 2)
        End If
        If Label23.Text = "PROTHROMBIN TIME [PT]" Then
            cmbrst5.Text = Math.Round(Val(cmbrst1.Text) / Val(cmbrst2.Text), 2)
        End If
        ' Example: cmbrst2 = 7 and cmbrst3 = 4 give cmbrst4 = 3 and cmbrst5 = 1.33. Equal entries
        ' make the divisor zero.
        If Label23.Text = "Total Protien" Then
            cmbrst4.Text = Val(cmbrst2.Text) - Val(cmbrst3.Text)
            cmbrst5.Text = Math.Round(Val(cmbrst3.Text) / (Val(cmbrst2.Text) - Val(cmbrst3.Text)), 2)
        End If
        If Label23.Text = "Bilirubin Total" Then
            cmbrst3.Text = Math.Round(Val(cmbrst1.Text) - Val(cmbrst2.Text), 2)
            If cmbrst3.Text = 0 Then
                cmbrst3.Text = " "
            End If
        End If
    End Sub
    Private Sub cmbrst4_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst4.KeyDown
        If e.KeyCode = Keys.Enter = True Then
            cmbrst5.Select()
        Else
        End If
    End Sub
    ''' <summary>
    ''' Reached both from typing and from the assignments to cmbrst4 in other handlers, which is how
    ''' the lipid ratio in cmbrst8 follows every upstream change.
    ''' </summary>
    Private Sub cmbrst4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrst4.TextChanged
        If Label23.Text = "HB TC DC" Then
            cmbrst8.Text = 100 - Math.Round(Val(cmbrst4.Text) + Val(cmbrst5.Text) + Val(cmbrst6.Text) + Val(cmbrst7.Text))
        End If
        If Label23.Text = "LIPID PRIOFILE" Then
            cmbrst8.Text = Math.Round(Val(cmbrst4.Text) / Val(cmbrst3.Text), 2)
        End If
    End Sub
    Private Sub cmbrst3_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrst3.KeyDown
        If e.KeyCode = Keys.Enter = True Then
            cmbrst4.Select()
        Else
        End If
    End Sub
    Private Sub cmbrst3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrst3.TextChanged
        If Label23.Text = "ESR" Then
            cmbrst4.Text = Math.Round((Val(cmbrst1.Text) / 2) + (Val(cmbrst3.Text) / 4), 2)
        End If
        ' cmbrst8 here reads the cmbrst4 value assigned in the previous statement, so it reflects
        ' the new cmbrst3. Example: 200, 150 and 50 give 120, 150, 4 and 2.4.
        If Label23.Text = "LIPID PRIOFILE" Then
            cmbrst4.Text = Val(cmbrst1.Text) - Val(Val(cmbrst2.Text) / 5 + Val(cmbrst3.Text))
            cmbrst6.Text = Val(cmbrst1.Text) - Val(cmbrst3.Text)
            cmbrst7.Text = Math.Round(Val(cmbrst1.Text) / Val(cmbrst3.Text), 2)
            cmbrst8.Text = Math.Round(Val(cmbrst4.Text) / Val(cmbrst3.Text), 2)
        End If
        If Label23.Text = "Total Protien" Then
            cmbrst4.Text = Val(cmbrst2.Text) - Val(cmbrst3.Text)
            cmbrst5.Text = Math.Round(Val(cmbrst3.Text) / (Val(cmbrst2.Text) - Val(cmbrst3.Text)), 2)
        End If
    End Sub
#End Region
    ''' <summary>
    ''' One handler serves the remaining entry boxes. It sends a Tab keystroke, so focus follows the
    ''' form's tab order instead of a fixed target.
    ''' </summary>
    Private Sub TextBox3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox3.KeyDown, cmbrst10.KeyDown, cmbrst11.KeyDown, cmbrst13.KeyDown, cmbrst14.KeyDown, cmbrst15.KeyDown, _
            cmbrst16.KeyDown, cmbrst17.KeyDown, cmbrst18.KeyDown, cmbrst19.KeyDown, cmbrst20.KeyDown, cmbrst21.KeyDown, _
            cmbrst22.KeyDown, cmbrst23.KeyDown, cmbrst24.KeyDown, cmbrst25.KeyDown, cmbrst26.KeyDown, cmbrst27.KeyDown, _
            cmbrst28.KeyDown, cmbrst29.KeyDown, cmbrst30.KeyDown, cmbrst31.KeyDown, cmbrst32.KeyDown, cmbrst33.KeyDown, _
            cmbrst34.KeyDown, cmbrst35.KeyDown, cmbrst36.KeyDown, cmbrst37.KeyDown, cmbrst38.KeyDown, cmbrst39.KeyDown, _
            cmbrst40.KeyDown, cmbrst9.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub
End Class
