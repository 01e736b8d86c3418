' Selects models from a built-in rating table that fit a requested capacity, temperature
' difference and refrigerant, and shows the picks on the FrmJavabEN result form. The click handler
' first checks three inputs. It then loads two series of ratings into ArrCond and the matching
' display strings into TxtCond, and converts the entered capacity with a unit factor. Next it
' interpolates every model's rating at the chosen ΔT and passes each match to PorCond through the
' shared fields b and c. Last, it fills the result form's labels, images and colors and shows it.
Partial Public Class FrmCalcEN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The three checks run in order and stop at the first failure, so each click shows at most one
    ''' message box. Val reads leading digits only, so non-numeric ΔT text becomes 0 and fails the
    ''' range check. Non-numeric capacity text passes the empty check but becomes 0, and then no
    ''' model can pass the strict range test below.
    ''' </summary>
    Private Sub BtnCond_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCond.Click
        If Val(TxtDTCond.Text) < 7 Or Val(TxtDTCond.Text) > 15 Then
            MsgBox("ΔT must be selected in the range of 7 to 15.", vbOKOnly, "Error in ΔT")
            TxtDTCond.Text = ""
            TxtDTCond.Focus()
        ElseIf TxtCapCond.Text = "" Then
            MsgBox("Please Enter the Required Capacity", vbOKOnly, "Error in Capacity")
            TxtCapCond.Focus()
        ElseIf CmbxRef.SelectedItem Is Nothing Then
            MsgBox("Please Select the Refrigerant", vbOKOnly, "Error in Refrigerant")
            CmbxRef.Focus()
        Else

            ' Each model has three ratings in ArrCond(row, series, model), and the interpolation
            ' below treats rows 0, 1 and 2 as the ratings at ΔT 7, 11 and 15. TxtCond(series,
            ' model, field) holds the display strings: field 0 is the model name and field 1
            ' repeats the row 2 rating. Series 0 is filled here for models 0 to 8 and series 1 for
            ' models 0 to 18.
            ArrCond(0, 0, 0) = 2.85 : ArrCond(1, 0, 0) = 4.8 : ArrCond(2, 0, 0) = 7.1
            TxtCond(0, 0, 0) = "HCS-4135" : TxtCond(0, 0, 1) = "7.1" : TxtCond(0, 0, 2) = "11" : TxtCond(0, 0, 3) = "42 cm" : TxtCond(0, 0, 4) = "1" : TxtCond(0, 0, 5) = "3900"
            ArrCond(0, 0, 1) = 3.6 : ArrCond(1, 0, 1) = 6.3 : ArrCond(2, 0, 1) = 9
            TxtCond(0, 1, 0) = "HCS-4140" : TxtCond(0, 1, 1) = "9" : TxtCond(0, 1, 2) = "17" : TxtCond(0, 1, 3) = "42 cm" : TxtCond(0, 1, 4) = "1" : TxtCond(0, 1, 5) = "3700"
            ArrCond(0, 0, 2) = 4.15 : ArrCond(1, 0, 2) = 7.1 : ArrCond(2, 0, 2) = 10.1
            TxtCond(0, 2, 0) = "HCS-4145" : TxtCond(0, 2, 1) = "10.1" : TxtCond(0, 2, 2) = "22" : TxtCond(0, 2, 3) = "42 cm" : TxtCond(0, 2, 4) = "1" : TxtCond(0, 2, 5) = "3500"
            ArrCond(0, 0, 3) = 5.8 : ArrCond(1, 0, 3) = 9.9 : ArrCond(2, 0, 3) = 14.2
            TxtCond(0, 3, 0) = "HCS-4235" : TxtCond(0, 3, 1) = "14.2" : TxtCond(0, 3, 2) = "22" : TxtCond(0, 3, 3) = "42 cm" : TxtCond(0, 3, 4) = "2" : TxtCond(0, 3, 5) = "7800"
            ArrCond(0, 0, 4) = 7.4 : ArrCond(1, 0, 4) = 12.7 : ArrCond(2, 0, 4) = 18.1
            TxtCond(0, 4, 0) = "HCS-4240" : TxtCond(0, 4, 1) = "18.1" : TxtCond(0, 4, 2) = "34" : TxtCond(0, 4, 3) = "42 cm" : TxtCond(0, 4, 4) = "2" : TxtCond(0, 4, 5) = "7400"
            ArrCond(0, 0, 5) = 8.25 : ArrCond(1, 0, 5) = 14.2 : ArrCond(2, 0, 5) = 20.4
            TxtCond(0, 5, 0) = "HCS-4245" : TxtCond(0, 5, 1) = "20.4" : TxtCond(0, 5, 2) = "45" : TxtCond(0, 5, 3) = "42 cm" : TxtCond(0, 5, 4) = "2" : TxtCond(0, 5, 5) = "7000"
            ArrCond(0, 0, 6) = 11.5 : ArrCond(1, 0, 6) = 19.8 : ArrCond(2, 0, 6) = 28.7
            TxtCond(0, 6, 0) = "HCS-4435" : TxtCond(0, 6, 1) = "28.7" : TxtCond(0, 6, 2) = "45" : TxtCond(0, 6, 3) = "42 cm" : TxtCond(0, 6, 4) = "4" : TxtCond(0, 6, 5) = "15600"
            ArrCond(0, 0, 7) = 14.8 : ArrCond(1, 0, 7) = 25.1 : ArrCond(2, 0, 7) = 36.3
            TxtCond(0, 7, 0) = "HCS-4440" : TxtCond(0, 7, 1) = "36.3" : TxtCond(0, 7, 2) = "67" : TxtCond(0, 7, 3) = "42 cm" : TxtCond(0, 7, 4) = "4" : TxtCond(0, 7, 5) = "14800"
            ArrCond(0, 0, 8) = 16.5 : ArrCond(1, 0, 8) = 28.4 : ArrCond(2, 0, 8) = 40.8
            TxtCond(0, 8, 0) = "HCS-4445" : TxtCond(0, 8, 1) = "40.8" : TxtCond(0, 8, 2) = "90" : TxtCond(0, 8, 3) = "42 cm" : TxtCond(0, 8, 4) = "4" : TxtCond(0, 8, 5) = "14000"
            ' Series 1 starts here. Index order is not rising capacity, for example index 4 (26.2
            ' in row 2) rates below index 3 (28.0).
            ArrCond(0, 1, 0) = 5.6 : ArrCond(1, 1, 0) = 9.6 : ArrCond(2, 1, 0) = 13.8
            TxtCond(1, 0, 0) = "HCS-5155" : TxtCond(1, 0, 1) = "13.8" : TxtCond(1, 0, 2) = "22" : TxtCond(1, 0, 3) = "50 cm" : TxtCond(1, 0, 4) = "1" : TxtCond(1, 0, 5) = "7950"
            ArrCond(0, 1, 1) = 7.5 : ArrCond(1, 1, 1) = 12.6 : ArrCond(2, 1, 1) = 18.1
            TxtCond(1, 1, 0) = "HCS-5160" : TxtCond(1, 1, 1) = "18.1" : TxtCond(1, 1, 2) = "34" : TxtCond(1, 1, 3) = "50 cm" : TxtCond(1, 1, 4) = "1" : TxtCond(1, 1, 5) = "7650"
            ArrCond(0, 1, 2) = 8.8 : ArrCond(1, 1, 2) = 15.0 : ArrCond(2, 1, 2) = 21.4
            TxtCond(1, 2, 0) = "HCS-5165" : TxtCond(1, 2, 1) = "21.4" : TxtCond(1, 2, 2) = "45" : TxtCond(1, 2, 3) = "50 cm" : TxtCond(1, 2, 4) = "1" : TxtCond(1, 2, 5) = "7350"
            ArrCond(0, 1, 3) = 11.3 : ArrCond(1, 1, 3) = 19.4 : ArrCond(2, 1, 3) = 28.0
            TxtCond(1, 3, 0) = "HCS-5255" : TxtCond(1, 3, 1) = "28" : TxtCond(1, 3, 2) = "45" : TxtCond(1, 3, 3) = "50 cm" : TxtCond(1, 3, 4) = "2" : TxtCond(1, 3, 5) = "15900"
            ArrCond(0, 1, 4) = 10.7 : ArrCond(1, 1, 4) = 18.5 : ArrCond(2, 1, 4) = 26.2
            TxtCond(1, 4, 0) = "HCS-5170" : TxtCond(1, 4, 1) = "26.2" : TxtCond(1, 4, 2) = "67" : TxtCond(1, 4, 3) = "50 cm" : TxtCond(1, 4, 4) = "1" : TxtCond(1, 4, 5) = "6900"
            ArrCond(0, 1, 5) = 15.0 : ArrCond(1, 1, 5) = 25.3 : ArrCond(2, 1, 5) = 36.5
            TxtCond(1, 5, 0) = "HCS-5260" : TxtCond(1, 5, 1) = "36.5" : TxtCond(1, 5, 2) = "67" : TxtCond(1, 5, 3) = "50 cm" : TxtCond(1, 5, 4) = "2" : TxtCond(1, 5, 5) = "15300"
            ArrCond(0, 1, 6) = 17.5 : ArrCond(1, 1, 6) = 30.0 : ArrCond(2, 1, 6) = 43.0
            TxtCond(1, 6, 0) = "HCS-5265" : TxtCond(1, 6, 1) = "43" : TxtCond(1, 6, 2) = "90" : TxtCond(1, 6, 3) = "50 cm" : TxtCond(1, 6, 4) = "2" : TxtCond(1, 6, 5) = "14700"
            ArrCond(0, 1, 7) = 22.3 : ArrCond(1, 1, 7) = 38.5 : ArrCond(2, 1, 7) = 55.0
            TxtCond(1, 7, 0) = "HCS-5360" : TxtCond(1, 7, 1) = "55" : TxtCond(1, 7, 2) = "101" : TxtCond(1, 7, 3) = "50 cm" : TxtCond(1, 7, 4) = "3" : TxtCond(1, 7, 5) = "22950"
            ArrCond(0, 1, 8) = 21.5 : ArrCond(1, 1, 8) = 37.0 : ArrCond(2, 1, 8) = 52.6
            TxtCond(1, 8, 0) = "HCS-5270" : TxtCond(1, 8, 1) = "52.6" : TxtCond(1, 8, 2) = "134" : TxtCond(1, 8, 3) = "50 cm" : TxtCond(1, 8, 4) = "2" : TxtCond(1, 8, 5) = "13800"
            ArrCond(0, 1, 9) = 26.5 : ArrCond(1, 1, 9) = 45.5 : ArrCond(2, 1, 9) = 65.0
            TxtCond(1, 9, 0) = "HCS-5365" : TxtCond(1, 9, 1) = "65" : TxtCond(1, 9, 2) = "134" : TxtCond(1, 9, 3) = "50 cm" : TxtCond(1, 9, 4) = "3" : TxtCond(1, 9, 5) = "22050"
            ArrCond(0, 1, 10) = 30.0 : ArrCond(1, 1, 10) = 51.0 : ArrCond(2, 1, 10) = 73.2
            TxtCond(1, 10, 0) = "HCS-5460" : TxtCond(1, 10, 1) = "73.2" : TxtCond(1, 10, 2) = "134" : TxtCond(1, 10, 3) = "50 cm" : TxtCond(1, 10, 4) = "4" : TxtCond(1, 10, 5) = "30600"
            ArrCond(0, 1, 11) = 30.0 : ArrCond(1, 1, 11) = 51.0 : ArrCond(2, 1, 11) = 79.4
            TxtCond(1, 11, 0) = "HCS-5370" : TxtCond(1, 11, 1) = "79.4" : TxtCond(1, 11, 2) = "202" : TxtCond(1, 11, 3) = "50 cm" : TxtCond(1, 11, 4) = "3" : TxtCond(1, 11, 5) = "20700"
            ArrCond(0, 1, 12) = 34.7 : ArrCond(1, 1, 12) = 60.0 : ArrCond(2, 1, 12) = 85.7
            TxtCond(1, 12, 0) = "HCS-5465" : TxtCond(1, 12, 1) = "85.7" : TxtCond(1, 12, 2) = "179" : TxtCond(1, 12, 3) = "50 cm" : TxtCond(1, 12, 4) = "4" : TxtCond(1, 12, 5) = "29400"
            ArrCond(0, 1, 13) = 44.0 : ArrCond(1, 1, 13) = 77.0 : ArrCond(2, 1, 13) = 110.0
            TxtCond(1, 13, 0) = "HCS-5660" : TxtCond(1, 13, 1) = "110" : TxtCond(1, 13, 2) = "202" : TxtCond(1, 13, 3) = "50 cm" : TxtCond(1, 13, 4) = "6" : TxtCond(1, 13, 5) = "45900"
            ArrCond(0, 1, 14) = 43.0 : ArrCond(1, 1, 14) = 73.5 : ArrCond(2, 1, 14) = 105.2
            TxtCond(1, 14, 0) = "HCS-5470" : TxtCond(1, 14, 1) = "105.2" : TxtCond(1, 14, 2) = "269" : TxtCond(1, 14, 3) = "50 cm" : TxtCond(1, 14, 4) = "4" : TxtCond(1, 14, 5) = "27600"
            ArrCond(0, 1, 15) = 52.8 : ArrCond(1, 1, 15) = 90.0 : ArrCond(2, 1, 15) = 130.0
            TxtCond(1, 15, 0) = "HCS-5665" : TxtCond(1, 15, 1) = "130" : TxtCond(1, 15, 2) = "269" : TxtCond(1, 15, 3) = "50 cm" : TxtCond(1, 15, 4) = "6" : TxtCond(1, 15, 5) = "44100"
            ArrCond(0, 1, 16) = 60.0 : ArrCond(1, 1, 16) = 101.5 : ArrCond(2, 1, 16) = 146.5
            TxtCond(1, 16, 0) = "HCS-5860" : TxtCond(1, 16, 1) = "146.5" : TxtCond(1, 16, 2) = "268" : TxtCond(1, 16, 3) = "50 cm" : TxtCond(1, 16, 4) = "8" : TxtCond(1, 16, 5) = "61200"
            ArrCond(0, 1, 17) = 60.0 : ArrCond(1, 1, 17) = 101.5 : ArrCond(2, 1, 17) = 160.0
            TxtCond(1, 17, 0) = "HCS-5670" : TxtCond(1, 17, 1) = "160" : TxtCond(1, 17, 2) = "403" : TxtCond(1, 17, 3) = "50 cm" : TxtCond(1, 17, 4) = "6" : TxtCond(1, 17, 5) = "41400"
            ArrCond(0, 1, 18) = 69.5 : ArrCond(1, 1, 18) = 120.0 : ArrCond(2, 1, 18) = 171.5
            TxtCond(1, 18, 0) = "HCS-5865" : TxtCond(1, 18, 1) = "171.5" : TxtCond(1, 18, 2) = "358" : TxtCond(1, 18, 3) = "50 cm" : TxtCond(1, 18, 4) = "8" : TxtCond(1, 18, 5) = "58800"

            ' This setup comes before the search because PorCond is called from inside the loops
            ' below.
            FrmJavabEN.BackColor = Color.FromArgb(234, 226, 235)
            khali()
            FrmJavabEN.TxtNo1.Visible = False : FrmJavabEN.TxtNo2.Visible = False : FrmJavabEN.TxtNo3.Visible = False : FrmJavabEN.TxtNo4.Visible = False
            FrmJavabEN.TxtMdl1.Width = 159 : FrmJavabEN.TxtMdl2.Width = 159 : FrmJavabEN.TxtMdl3.Width = 159 : FrmJavabEN.TxtMdl4.Width = 159

            ' Capacity is the entered figure divided by FUnit, and the result form labels it kW.
            ' For example, 8600 with index 1 gives 8600 / 860 = 10. With no unit selected, no case
            ' matches and FUnit keeps the value it already held.
            Select Case CmbxCkW.SelectedIndex
                Case 0
                    FUnit = 1
                Case 1
                    FUnit = 860
                Case 2
                    FUnit = 3413
                Case 3
                    FUnit = 0.284
            End Select
            Capacity = Val(TxtCapCond.Text) / FUnit
            ' Int truncates, so 12.7 is computed as 12 while the result form still shows 12.7. The
            ' range check above used the untruncated value, so 15.4 is rejected rather than cut to
            ' 15.
            DT = Int(Val(TxtDTCond.Text))

            ' Every interpolated rating is divided by Zarib, so index 1 lowers ratings by about 3
            ' percent and index 2 raises them. With no selection Zarib keeps its prior value.
            Select Case CmbxRef.SelectedIndex
                Case 0
                    Zarib = 1
                Case 1
                    Zarib = 1.03
                Case 2
                    Zarib = 0.97
            End Select
            ' Each series is searched twice. The first pass finds the lowest-index model rated
            ' strictly between Capacity and 1.3 × Capacity. The second pass scans later indices
            ' and accepts up to 1.5 × Capacity, so each series gives at most two matches.
            Dim seriesIndex, modelIndex, nextIndex As Integer
            For seriesIndex = 0 To 1
                For modelIndex = 0 To 18
                    ' Straight-line interpolation between the ΔT 7 and ΔT 11 ratings. For example,
                    ' HCS-4135 at ΔT 9 gives (4.8 − 2.85) × 2 / 4 + 2.85 = 3.825, or about 3.714
                    ' after dividing by 1.03. The / operator divides in floating point, so quarter
                    ' steps are kept.
                    If DT < 11 Then
                        CondCap = (((ArrCond(1, seriesIndex, modelIndex) - ArrCond(0, seriesIndex, modelIndex)) * (DT - 7) / 4) + ArrCond(0, seriesIndex, modelIndex)) / Zarib
                    End If
                    ' Above 11 the same straight line runs between the ΔT 11 and ΔT 15 ratings.
                    If DT > 11 Then
                        CondCap = (((ArrCond(2, seriesIndex, modelIndex) - ArrCond(1, seriesIndex, modelIndex)) * (DT - 11) / 4) + ArrCond(1, seriesIndex, modelIndex)) / Zarib
                    End If
                    If DT = 11 Then
                        CondCap = ArrCond(1, seriesIndex, modelIndex) / Zarib
                    End If
                    ' Both bounds are strict, so a model rated exactly at Capacity is skipped, and
                    ' a Capacity of 0 matches nothing.
                    If CondCap > Capacity And CondCap < Capacity * 1.3 Then
                        b = seriesIndex
                        c = modelIndex
                        ' Exit For leaves modelIndex at the match. If the loop runs out instead,
                        ' modelIndex ends at 19.
                        Exit For
                    End If
                Next
                ' Only a value from 0 to 18 means a match was found, so PorCond runs once per
                ' match and reads the series and model from b and c.
                Select Case modelIndex
                    Case 0, 1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12, 13, 14, 15, 16, 17, 18
                        PorCond()
                    Case Else

                End Select
                ' The second pass starts after the first match. When the first pass found nothing,
                ' modelIndex is 19, the loop starts at 20 and its body never runs, so nextIndex
                ' stays 20 and the call below is skipped. For example, with Capacity 10, ΔT 11 and
                ' Zarib 1, series 0 matches index 4 (12.7) and then index 5 (14.2). Series 1
                ' matches index 1 (12.6), but no later model falls under 15, so nextIndex ends at
                ' 19.
                For nextIndex = modelIndex + 1 To 18
                    If DT < 11 Then
                        CondCap = (((ArrCond(1, seriesIndex, nextIndex) - ArrCond(0, seriesIndex, nextIndex)) * (DT - 7) / 4) + ArrCond(0, seriesIndex, nextIndex)) / Zarib
                    End If
                    If DT > 11 Then
                        CondCap = (((ArrCond(2, seriesIndex, nextIndex) - ArrCond(1, seriesIndex, nextIndex)) * (DT - 11) / 4) + ArrCond(1, seriesIndex, nextIndex)) / Zarib
                    End If
                    If DT = 11 Then
                        CondCap = ArrCond(1, seriesIndex, nextIndex) / Zarib
                    End If
                    ' The wider bound lets this pass accept a larger model than the first pass
                    ' did. Because it only looks at higher indices, the model it picks can also be
                    ' rated lower than the first match.
                    If CondCap > Capacity And CondCap < Capacity * 1.5 Then
                        b = seriesIndex
                        c = nextIndex
                        Exit For
                    End If
                Next
                ' Same rule as the first pass: a value of 19 or 20 means there was no second match
                ' and no call.
                Select Case nextIndex
                    Case 0, 1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12, 13, 14, 15, 16, 17, 18
                        PorCond()
                    Case Else

                End Select
            Next

            ' The header image is set only when exactly one of the two buttons is checked.
            ' Otherwise the form keeps whatever image it already had.
            If RbtnH.Checked = True And RbtnS.Checked = False Then
                FrmJavabEN.PicHeader.Image = My.Resources.HCHE
            End If
            If RbtnH.Checked = False And RbtnS.Checked = True Then
                FrmJavabEN.PicHeader.Image = My.Resources.HCSE
            End If
            FrmJavabEN.PicTitr.Image = My.Resources.TitrCond1
            FrmJavabEN.PicAks.Image = My.Resources.Cond1

            FrmJavabEN.Label1.Text = "required Capacity:"
            ' Str puts a leading space before a positive number, so the text reads like " 10 kW".
            FrmJavabEN.Txt1.Text = Str(Capacity) & " kW"
            FrmJavabEN.Label2.Text = "ΔT:"
            ' This shows the ΔT as typed, not the truncated DT used in the calculation.
            FrmJavabEN.Txt2.Text = Str(Val(TxtDTCond.Text)) & " ˚ C"
            FrmJavabEN.Txt5.Text = CmbxRef.SelectedItem.ToString
            ' Fields 3, 4 and 6 are hidden because only capacity, ΔT and refrigerant are filled
            ' for this result.
            FrmJavabEN.Txt3.Visible = False : FrmJavabEN.Label3.Visible = False
            FrmJavabEN.Txt4.Visible = False : FrmJavabEN.Label4.Visible = False
            FrmJavabEN.Txt6.Visible = False : FrmJavabEN.Label6.Visible = False

            ' Label2 takes the same font object as Txt1, so the label and its value look alike.
            Dim resultFont As Font = FrmJavabEN.Txt1.Font
            FrmJavabEN.Label2.Font = resultFont
            FrmJavabEN.BtnCond_Jav.Text = "Evaporator Selection"
            FrmJavabEN.GrpJavab.ForeColor = Color.DarkSlateBlue

            ' Every result box gets the same tint as the form background set above.
            FrmJavabEN.Txt1.BackColor = Color.FromArgb(234, 226, 235) : FrmJavabEN.Txt2.BackColor = Color.FromArgb(234, 226, 235) : FrmJavabEN.Txt3.BackColor = Color.FromArgb(234, 226, 235) : FrmJavabEN.Txt4.BackColor = Color.FromArgb(234, 226, 235) : FrmJavabEN.Txt5.BackColor = Color.FromArgb(234, 226, 235) : FrmJavabEN.Txt6.BackColor = Color.FromArgb(234, 226, 235)

            ' Show followed by BringToFront raises the result form above this one even if it was
            ' already open.
            FrmJavabEN.Show()
            FrmJavabEN.BringToFront()
        End If
    End Sub
End Class
