' Picks air-cooled condensers for a requested load and shows the picks on the shared result form
' FrmJavab. It first checks the ΔT, capacity and refrigerant inputs, then fills the shared arrays
' ArrCond and TxtCond with a fixed catalogue of ratings. The capacity is divided by a unit factor,
' and each rating is divided by a refrigerant factor. For each of two catalogue series it
' interpolates every model's rating at the chosen ΔT and looks for a first model above the load
' within 30% and a later one within 50%; each hit is stored in b and c before PorCond is called.
' The form-level fields FUnit, Capacity, DT, Zarib and CondCap carry values between these steps.
Partial Public Class FrmCalc
    Inherits System.Windows.Forms.Form

    Private Sub BtnCond_Click(sender As Object, e As EventArgs) Handles BtnCond.Click
        Dim F As Font
        Dim i, j, k As Integer
        Dim ua, ub, uc, ud As Integer
        ' Val returns 0 for blank or non-numeric text, so this range test also rejects an empty
        ' ΔT. Each check below refocuses its control and exits before any array or form is
        ' touched; only the ΔT check clears the text.
        If Val(TxtDTCond.Text) < 7 Or Val(TxtDTCond.Text) > 15 Then
            MsgBox("ΔT انتخابی باید عددی بین 7 و 15 باشد.", vbMsgBoxRtlReading, "ΔT خطا در انتخاب")
            TxtDTCond.Text = ""
            TxtDTCond.Focus()
            Exit Sub
        End If

        ' Only an empty box is caught here; non-numeric text passes and later becomes a capacity
        ' of 0 through Val.
        If TxtCapCond.Text = "" Then
            MsgBox("لطفاً ظرفیت مورد نیاز را وارد نمایید.", vbMsgBoxRtlReading, "خطا در ظرفیت")
            TxtCapCond.Focus()
            Exit Sub
        End If

        If CmbxRef.SelectedItem Is Nothing Then
            MsgBox("لطفاً مبرد را انتخاب نمایید.", vbMsgBoxRtlReading, "انتخاب مبرد")
            CmbxRef.Focus()
            Exit Sub
        End If

        ' ArrCond(d, i, j) holds three ratings for series i, model j; the interpolation below
        ' treats d = 0, 1 and 2 as the ratings at ΔT 7, 11 and 15. TxtCond(i, j, 0..5) holds the
        ' display strings for the same model, and column 1 repeats ArrCond(2, i, j). Series 0
        ' fills models 0 to 8.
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

        ' Series 1 fills models 0 to 18. The table is not sorted by rating: model 4 rates 26.2 at
        ' ΔT 15, which is below model 3's 28. The search therefore returns the first fitting model
        ' in table order, not the smallest.
        ArrCond(0, 1, 0) = 5.6 : ArrCond(1, 1, 0) = 9.6 : ArrCond(2, 1, 0) = 13.8
        TxtCond(1, 0, 0) = "HCS-5155" : TxtCond(1, 0, 1) = "13.8" : TxtCond(1, 0, 2) = "22" : TxtCond(1, 0, 3) = "50 cm" : TxtCond(1, 0, 4) = "1" : TxtCond(1, 0, 5) = "7950"
        ArrCond(0, 1, 1) = 7.5 : ArrCond(1, 1, 1) = 12.6 : ArrCond(2, 1, 1) = 18.1
        TxtCond(1, 1, 0) = "HCS-5160" : TxtCond(1, 1, 1) = "18.1" : TxtCond(1, 1, 2) = "34" : TxtCond(1, 1, 3) = "50 cm" : TxtCond(1, 1, 4) = "1" : TxtCond(1, 1, 5) = "7650"
        ArrCond(0, 1, 2) = 8.8 : ArrCond(1, 1, 2) = 15 : ArrCond(2, 1, 2) = 21.4
        TxtCond(1, 2, 0) = "HCS-5165" : TxtCond(1, 2, 1) = "21.4" : TxtCond(1, 2, 2) = "45" : TxtCond(1, 2, 3) = "50 cm" : TxtCond(1, 2, 4) = "1" : TxtCond(1, 2, 5) = "7350"
        ArrCond(0, 1, 3) = 11.3 : ArrCond(1, 1, 3) = 19.4 : ArrCond(2, 1, 3) = 28
        TxtCond(1, 3, 0) = "HCS-5255" : TxtCond(1, 3, 1) = "28" : TxtCond(1, 3, 2) = "45" : TxtCond(1, 3, 3) = "50 cm" : TxtCond(1, 3, 4) = "2" : TxtCond(1, 3, 5) = "15900"
        ArrCond(0, 1, 4) = 10.7 : ArrCond(1, 1, 4) = 18.5 : ArrCond(2, 1, 4) = 26.2
        TxtCond(1, 4, 0) = "HCS-5170" : TxtCond(1, 4, 1) = "26.2" : TxtCond(1, 4, 2) = "67" : TxtCond(1, 4, 3) = "50 cm" : TxtCond(1, 4, 4) = "1" : TxtCond(1, 4, 5) = "6900"
        ArrCond(0, 1, 5) = 15 : ArrCond(1, 1, 5) = 25.3 : ArrCond(2, 1, 5) = 36.5
        TxtCond(1, 5, 0) = "HCS-5260" : TxtCond(1, 5, 1) = "36.5" : TxtCond(1, 5, 2) = "67" : TxtCond(1, 5, 3) = "50 cm" : TxtCond(1, 5, 4) = "2" : TxtCond(1, 5, 5) = "15300"
        ArrCond(0, 1, 6) = 17.5 : ArrCond(1, 1, 6) = 30 : ArrCond(2, 1, 6) = 43
        TxtCond(1, 6, 0) = "HCS-5265" : TxtCond(1, 6, 1) = "43" : TxtCond(1, 6, 2) = "90" : TxtCond(1, 6, 3) = "50 cm" : TxtCond(1, 6, 4) = "2" : TxtCond(1, 6, 5) = "14700"
        ArrCond(0, 1, 7) = 22.3 : ArrCond(1, 1, 7) = 38.5 : ArrCond(2, 1, 7) = 55
        TxtCond(1, 7, 0) = "HCS-5360" : TxtCond(1, 7, 1) = "55" : TxtCond(1, 7, 2) = "101" : TxtCond(1, 7, 3) = "50 cm" : TxtCond(1, 7, 4) = "3" : TxtCond(1, 7, 5) = "22950"
        ArrCond(0, 1, 8) = 21.5 : ArrCond(1, 1, 8) = 37 : ArrCond(2, 1, 8) = 52.6
        TxtCond(1, 8, 0) = "HCS-5270" : TxtCond(1, 8, 1) = "52.6" : TxtCond(1, 8, 2) = "134" : TxtCond(1, 8, 3) = "50 cm" : TxtCond(1, 8, 4) = "2" : TxtCond(1, 8, 5) = "13800"
        ArrCond(0, 1, 9) = 26.5 : ArrCond(1, 1, 9) = 45.5 : ArrCond(2, 1, 9) = 65
        TxtCond(1, 9, 0) = "HCS-5365" : TxtCond(1, 9, 1) = "65" : TxtCond(1, 9, 2) = "134" : TxtCond(1, 9, 3) = "50 cm" : TxtCond(1, 9, 4) = "3" : TxtCond(1, 9, 5) = "22050"
        ArrCond(0, 1, 10) = 30 : ArrCond(1, 1, 10) = 51 : ArrCond(2, 1, 10) = 73.2
        TxtCond(1, 10, 0) = "HCS-5460" : TxtCond(1, 10, 1) = "73.2" : TxtCond(1, 10, 2) = "134" : TxtCond(1, 10, 3) = "50 cm" : TxtCond(1, 10, 4) = "4" : TxtCond(1, 10, 5) = "30600"
        ArrCond(0, 1, 11) = 30 : ArrCond(1, 1, 11) = 51 : ArrCond(2, 1, 11) = 79.4
        TxtCond(1, 11, 0) = "HCS-5370" : TxtCond(1, 11, 1) = "79.4" : TxtCond(1, 11, 2) = "202" : TxtCond(1, 11, 3) = "50 cm" : TxtCond(1, 11, 4) = "3" : TxtCond(1, 11, 5) = "20700"
        ArrCond(0, 1, 12) = 34.7 : ArrCond(1, 1, 12) = 60 : ArrCond(2, 1, 12) = 85.7
        TxtCond(1, 12, 0) = "HCS-5465" : TxtCond(1, 12, 1) = "85.7" : TxtCond(1, 12, 2) = "179" : TxtCond(1, 12, 3) = "50 cm" : TxtCond(1, 12, 4) = "4" : TxtCond(1, 12, 5) = "29400"
        ArrCond(0, 1, 13) = 44 : ArrCond(1, 1, 13) = 77 : ArrCond(2, 1, 13) = 110
        TxtCond(1, 13, 0) = "HCS-5660" : TxtCond(1, 13, 1) = "110" : TxtCond(1, 13, 2) = "202" : TxtCond(1, 13, 3) = "50 cm" : TxtCond(1, 13, 4) = "6" : TxtCond(1, 13, 5) = "45900"
        ArrCond(0, 1, 14) = 43 : ArrCond(1, 1, 14) = 73.5 : ArrCond(2, 1, 14) = 105.2
        TxtCond(1, 14, 0) = "HCS-5470" : TxtCond(1, 14, 1) = "105.2" : TxtCond(1, 14, 2) = "269" : TxtCond(1, 14, 3) = "50 cm" : TxtCond(1, 14, 4) = "4" : TxtCond(1, 14, 5) = "27600"
        ArrCond(0, 1, 15) = 52.8 : ArrCond(1, 1, 15) = 90 : ArrCond(2, 1, 15) = 130
        TxtCond(1, 15, 0) = "HCS-5665" : TxtCond(1, 15, 1) = "130" : TxtCond(1, 15, 2) = "269" : TxtCond(1, 15, 3) = "50 cm" : TxtCond(1, 15, 4) = "6" : TxtCond(1, 15, 5) = "44100"
        ArrCond(0, 1, 16) = 60 : ArrCond(1, 1, 16) = 101.5 : ArrCond(2, 1, 16) = 146.5
        TxtCond(1, 16, 0) = "HCS-5860" : TxtCond(1, 16, 1) = "146.5" : TxtCond(1, 16, 2) = "268" : TxtCond(1, 16, 3) = "50 cm" : TxtCond(1, 16, 4) = "8" : TxtCond(1, 16, 5) = "61200"
        ArrCond(0, 1, 17) = 60 : ArrCond(1, 1, 17) = 101.5 : ArrCond(2, 1, 17) = 160
        TxtCond(1, 17, 0) = "HCS-5670" : TxtCond(1, 17, 1) = "160" : TxtCond(1, 17, 2) = "403" : TxtCond(1, 17, 3) = "50 cm" : TxtCond(1, 17, 4) = "6" : TxtCond(1, 17, 5) = "41400"
        ArrCond(0, 1, 18) = 69.5 : ArrCond(1, 1, 18) = 120 : ArrCond(2, 1, 18) = 171.5
        TxtCond(1, 18, 0) = "HCS-5865" : TxtCond(1, 18, 1) = "171.5" : TxtCond(1, 18, 2) = "358" : TxtCond(1, 18, 3) = "50 cm" : TxtCond(1, 18, 4) = "8" : TxtCond(1, 18, 5) = "58800"

        FrmJavab.BackColor = Color.FromArgb(234, 226, 235)
        khali()
        ' The four number boxes are hidden and the four model boxes are set to one width before
        ' any result is written.
        FrmJavab.TxtNo1.Visible = False : FrmJavab.TxtNo2.Visible = False : FrmJavab.TxtNo3.Visible = False : FrmJavab.TxtNo4.Visible = False
        FrmJavab.TxtMdl1.Width = 159 : FrmJavab.TxtMdl2.Width = 159 : FrmJavab.TxtMdl3.Width = 159 : FrmJavab.TxtMdl4.Width = 159

        ' FUnit is the divisor that turns the entered capacity into the value compared with the
        ' table. For example, index 1 with 8600 entered gives 10. If nothing is selected (index
        ' -1), no case matches and FUnit keeps its previous value.
        Select Case CmbxCkW.SelectedIndex
            Case 0 : FUnit = 1
            Case 1 : FUnit = 860
            Case 2 : FUnit = 3413
            Case 3 : FUnit = 0.284
        End Select
        Capacity = Val(TxtCapCond.Text) / FUnit
        ' Int truncates, so an accepted 9.8 is used as 9 here, while Txt2 later shows the value as
        ' typed.
        DT = Int(Val(TxtDTCond.Text))
        ' Every interpolated rating is divided by Zarib, so 1.03 lowers the ratings and 0.97
        ' raises them. With no refrigerant match, Zarib keeps its earlier value.
        Select Case CmbxRef.SelectedIndex
            Case 0 : Zarib = 1
            Case 1 : Zarib = 1.03
            Case 2 : Zarib = 0.97
        End Select


        ' Each of the two series can trigger PorCond at most twice, once per search, so one click
        ' makes at most four calls.
        For i = 0 To 1
            For j = 0 To 18

                ' Linear interpolation between the ΔT 7 and 11 ratings. For series 0, model 4
                ' (7.4, 12.7) at DT 9: (12.7 − 7.4) × 2 / 4 + 7.4 = 10.05, and with Zarib 1.03
                ' that gives about 9.76.
                If DT < 11 Then CondCap = (((ArrCond(1, i, j) - ArrCond(0, i, j)) * (DT - 7)) / 4 + ArrCond(0, i, j)) / Zarib
                If DT > 11 Then CondCap = (((ArrCond(2, i, j) - ArrCond(1, i, j)) * (DT - 11)) / 4 + ArrCond(1, i, j)) / Zarib
                If DT = 11 Then CondCap = ArrCond(1, i, j) / Zarib
                ' The match is strict on both sides. With a capacity of 10 at DT 9, series 0 gives
                ' 3.825, 4.95, 5.625 and 7.85, then 10.05 at model 4, which lies between 10 and
                ' 13, so j stops at 4.
                If CondCap > Capacity And CondCap < Capacity * 1.3 Then b = i : c = j : Exit For
            Next
            ' If no model fits, the For loop ends with j = 19, which matches no case, so PorCond
            ' is skipped and b and c keep their old values.
            Select Case j
                Case 0, 1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12, 13, 14, 15, 16, 17, 18 : Call PorCond()
            End Select
            ' The second search resumes after the first hit with a wider 50% window. In the
            ' example above, k = 5 gives (14.2 − 8.25) / 2 + 8.25 = 11.225, which is below 15, so
            ' it is taken. If the first search failed, k starts at 20 and the loop does not run.
            k = j + 1
            While k < 19

                If DT < 11 Then CondCap = (((ArrCond(1, i, k) - ArrCond(0, i, k)) * (DT - 7)) / 4 + ArrCond(0, i, k)) / Zarib
                If DT > 11 Then CondCap = (((ArrCond(2, i, k) - ArrCond(1, i, k)) * (DT - 11)) / 4 + ArrCond(1, i, k)) / Zarib
                If DT = 11 Then CondCap = ArrCond(1, i, k) / Zarib
                If CondCap > Capacity And CondCap < Capacity * 1.5 Then b = i : c = k : Exit While
                k = k + 1
            End While
            ' A k of 19 (nothing found) or 20 (search skipped) falls outside the cases, so PorCond
            ' is called only for a real hit.
            Select Case k
                Case 0, 1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12, 13, 14, 15, 16, 17, 18 : Call PorCond()
            End Select
        Next

        ' The header image changes only when exactly one of the two radio buttons is checked;
        ' otherwise the previous image stays.
        If RbtnH.Checked = True And RbtnS.Checked = False Then FrmJavab.PicHeader.Image = My.Resources.HCH1
        If RbtnH.Checked = False And RbtnS.Checked = True Then FrmJavab.PicHeader.Image = My.Resources.HCS1

        FrmJavab.PicTitr.Image = My.Resources.TitrCond1
        FrmJavab.PicAks.Image = My.Resources.Cond1
        FrmJavab.Label1.Text = "ظرفیت مطلوب:"
        ' Capacity is shown after division by FUnit. Str puts a leading space before non-negative
        ' numbers.
        FrmJavab.Txt1.Text = Str(Capacity) + " kW"
        FrmJavab.Label2.Text = "ΔT:"
        FrmJavab.Txt2.Text = Str(Val(TxtDTCond.Text)) + " ˚ C"
        FrmJavab.Txt5.Text = CmbxRef.SelectedItem.ToString()

        ' Rows 3, 4 and 6 are hidden, so only the capacity, ΔT and refrigerant rows are visible.
        FrmJavab.Txt3.Visible = False : FrmJavab.Label3.Visible = False
        FrmJavab.Txt4.Visible = False : FrmJavab.Label4.Visible = False
        FrmJavab.Txt6.Visible = False : FrmJavab.Label6.Visible = False
        ' Label2 is given the same Font object that Txt1 uses.
        F = FrmJavab.Txt1.Font
        FrmJavab.Label2.Font = F
        FrmJavab.BtnCond_Jav.Text = "انتخاب اواپراتور"
        FrmJavab.GrpJavab.ForeColor = Color.DarkSlateBlue
        ' The text boxes use the same colour as the form background set above.
        FrmJavab.Txt1.BackColor = Color.FromArgb(234, 226, 235)
        FrmJavab.Txt2.BackColor = Color.FromArgb(234, 226, 235)
        FrmJavab.Txt3.BackColor = Color.FromArgb(234, 226, 235)
        FrmJavab.Txt4.BackColor = Color.FromArgb(234, 226, 235)
        FrmJavab.Txt5.BackColor = Color.FromArgb(234, 226, 235)
        FrmJavab.Txt6.BackColor = Color.FromArgb(234, 226, 235)
        ' Show opens the form without blocking, so this handler returns while the form stays open,
        ' and BringToFront raises it if it was already open behind other windows.
        FrmJavab.Show() : FrmJavab.BringToFront()
    End Sub

End Class
