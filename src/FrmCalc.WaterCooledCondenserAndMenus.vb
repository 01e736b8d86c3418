' Picks water-cooled condenser models for a required cooling load and shows them on the result
' form, and handles the menus and buttons that switch panels and forms. BtnWCond_Click checks the
' inputs and fills the model table ArrWCond/TxtWCond. It then converts the load to kW and searches
' the table rows for models whose capacity lies inside a band above that load. For each match it
' sets b and c and then calls PorWCond. The other handlers use the background colour of
' SplitContainer1.Panel2 as a record of which panel is showing, so the refrigerant check and
' BtnEnt depend on the colours set in WCond_Click, Cond_Click and BtnEnt_Click.
Partial Public Class FrmCalc
    Inherits System.Windows.Forms.Form

    Private Sub BtnWCond_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnWCond.Click
        ' Val reads only the leading numeric part of the text, so empty or non-numeric input gives
        ' 0 and is rejected here. The bounds are inclusive, so 23 and 36 both pass.
        If Val(TxtTAb.Text) < 23 Or Val(TxtTAb.Text) > 36 Then
            MsgBox("دمای آب ورودی باید در بازه 25 تا 36 باشد. ", MsgBoxStyle.MsgBoxRtlReading, "دمای آب خارج از محدوده")
            TxtTAb.Text = ""
            TxtTAb.Focus()
        ElseIf TxtWCap.Text = "" Then
            MsgBox("لطفاً ظرفیت مورد نیاز را وارد نمایید", MsgBoxStyle.MsgBoxRtlReading, "خطا در ظرفیت")
            TxtWCap.Focus()
        ElseIf CmbxRef.SelectedItem Is Nothing Then
            MsgBox("لطفاً مبرد را انتخاب نمایید.", MsgBoxStyle.MsgBoxRtlReading, "انتخاب مبرد")
            CmbxRef.Focus()
        Else
            ' Each model fills one slot. ArrWCond(row, col) holds its numeric capacity, and
            ' TxtWCond(row, col, 0..6) holds seven display strings, with field 1 repeating that
            ' capacity as text. Rows 0 to 4 hold 4, 9, 8, 3 and 5 models. These counts must match
            ' the upper bounds of the search loops below, or the loops will miss models or read
            ' empty slots.
            ArrWCond(0, 0) = 21.0
            TxtWCond(0, 0, 0) = "HCW-530" : TxtWCond(0, 0, 1) = "21" : TxtWCond(0, 0, 2) = "1200" : TxtWCond(0, 0, 3) = "168" : TxtWCond(0, 0, 4) = "3.8" : TxtWCond(0, 0, 5) = "4.6" : TxtWCond(0, 0, 6) = "5"
            ArrWCond(0, 1) = 30.0
            TxtWCond(0, 1, 0) = "HCW-730" : TxtWCond(0, 1, 1) = "30" : TxtWCond(0, 1, 2) = "1200" : TxtWCond(0, 1, 3) = "168" : TxtWCond(0, 1, 4) = "5.4" : TxtWCond(0, 1, 5) = "5.3" : TxtWCond(0, 1, 6) = "7.5"
            ArrWCond(0, 2) = 38.0
            TxtWCond(0, 2, 0) = "HCW-1030" : TxtWCond(0, 2, 1) = "38" : TxtWCond(0, 2, 2) = "1200" : TxtWCond(0, 2, 3) = "168" : TxtWCond(0, 2, 4) = "6.8" : TxtWCond(0, 2, 5) = "6.6" : TxtWCond(0, 2, 6) = "10"
            ArrWCond(0, 3) = 57.0
            TxtWCond(0, 3, 0) = "HCW-1530" : TxtWCond(0, 3, 1) = "57" : TxtWCond(0, 3, 2) = "1200" : TxtWCond(0, 3, 3) = "219" : TxtWCond(0, 3, 4) = "10.2" : TxtWCond(0, 3, 5) = "9.9" : TxtWCond(0, 3, 6) = "15"
            ArrWCond(1, 0) = 21.0
            TxtWCond(1, 0, 0) = "HCW-540" : TxtWCond(1, 0, 1) = "21" : TxtWCond(1, 0, 2) = "1500" : TxtWCond(1, 0, 3) = "168" : TxtWCond(1, 0, 4) = "3.8" : TxtWCond(1, 0, 5) = "4.6" : TxtWCond(1, 0, 6) = "5"
            ArrWCond(1, 1) = 30.0
            TxtWCond(1, 1, 0) = "HCW-740" : TxtWCond(1, 1, 1) = "30" : TxtWCond(1, 1, 2) = "1500" : TxtWCond(1, 1, 3) = "168" : TxtWCond(1, 1, 4) = "5.4" : TxtWCond(1, 1, 5) = "5.3" : TxtWCond(1, 1, 6) = "7.5"
            ArrWCond(1, 2) = 38.0
            TxtWCond(1, 2, 0) = "HCW-1040" : TxtWCond(1, 2, 1) = "38" : TxtWCond(1, 2, 2) = "1500" : TxtWCond(1, 2, 3) = "168" : TxtWCond(1, 2, 4) = "6.8" : TxtWCond(1, 2, 5) = "6.5" : TxtWCond(1, 2, 6) = "10"
            ArrWCond(1, 3) = 57.0
            TxtWCond(1, 3, 0) = "HCW-1540" : TxtWCond(1, 3, 1) = "57" : TxtWCond(1, 3, 2) = "1500" : TxtWCond(1, 3, 3) = "219" : TxtWCond(1, 3, 4) = "10.2" : TxtWCond(1, 3, 5) = "9.9" : TxtWCond(1, 3, 6) = "15"
            ArrWCond(1, 4) = 67.0
            TxtWCond(1, 4, 0) = "HCW-2040" : TxtWCond(1, 4, 1) = "67" : TxtWCond(1, 4, 2) = "1500" : TxtWCond(1, 4, 3) = "219" : TxtWCond(1, 4, 4) = "12" : TxtWCond(1, 4, 5) = "11.4" : TxtWCond(1, 4, 6) = "20"
            ArrWCond(1, 5) = 77.0
            TxtWCond(1, 5, 0) = "HCW-2540" : TxtWCond(1, 5, 1) = "77" : TxtWCond(1, 5, 2) = "1500" : TxtWCond(1, 5, 3) = "219" : TxtWCond(1, 5, 4) = "13.8" : TxtWCond(1, 5, 5) = "13" : TxtWCond(1, 5, 6) = "25"
            ArrWCond(1, 6) = 91.0
            TxtWCond(1, 6, 0) = "HCW-3040" : TxtWCond(1, 6, 1) = "91" : TxtWCond(1, 6, 2) = "1500" : TxtWCond(1, 6, 3) = "219" : TxtWCond(1, 6, 4) = "16.3" : TxtWCond(1, 6, 5) = "15.8" : TxtWCond(1, 6, 6) = "30"
            ArrWCond(1, 7) = 115.0
            TxtWCond(1, 7, 0) = "HCW-3540" : TxtWCond(1, 7, 1) = "115" : TxtWCond(1, 7, 2) = "1500" : TxtWCond(1, 7, 3) = "273" : TxtWCond(1, 7, 4) = "20.6" : TxtWCond(1, 7, 5) = "20.1" : TxtWCond(1, 7, 6) = "35"
            ArrWCond(1, 8) = 136.0
            TxtWCond(1, 8, 0) = "HCW-4040" : TxtWCond(1, 8, 1) = "136" : TxtWCond(1, 8, 2) = "1500" : TxtWCond(1, 8, 3) = "273" : TxtWCond(1, 8, 4) = "24.4" : TxtWCond(1, 8, 5) = "21.6" : TxtWCond(1, 8, 6) = "40"
            ArrWCond(2, 0) = 77.0
            TxtWCond(2, 0, 0) = "HCW-2550" : TxtWCond(2, 0, 1) = "77" : TxtWCond(2, 0, 2) = "1800" : TxtWCond(2, 0, 3) = "219" : TxtWCond(2, 0, 4) = "13.8" : TxtWCond(2, 0, 5) = "13" : TxtWCond(2, 0, 6) = "25"
            ArrWCond(2, 1) = 91.0
            TxtWCond(2, 1, 0) = "HCW-3050" : TxtWCond(2, 1, 1) = "91" : TxtWCond(2, 1, 2) = "1800" : TxtWCond(2, 1, 3) = "219" : TxtWCond(2, 1, 4) = "16.3" : TxtWCond(2, 1, 5) = "15.9" : TxtWCond(2, 1, 6) = "30"
            ArrWCond(2, 2) = 115.0
            TxtWCond(2, 2, 0) = "HCW-3550" : TxtWCond(2, 2, 1) = "115" : TxtWCond(2, 2, 2) = "1800" : TxtWCond(2, 2, 3) = "273" : TxtWCond(2, 2, 4) = "20.6" : TxtWCond(2, 2, 5) = "20.3" : TxtWCond(2, 2, 6) = "35"
            ArrWCond(2, 3) = 136.0
            TxtWCond(2, 3, 0) = "HCW-4050" : TxtWCond(2, 3, 1) = "136" : TxtWCond(2, 3, 2) = "1800" : TxtWCond(2, 3, 3) = "273" : TxtWCond(2, 3, 4) = "24.4" : TxtWCond(2, 3, 5) = "21.5" : TxtWCond(2, 3, 6) = "40"
            ArrWCond(2, 4) = 161.0
            TxtWCond(2, 4, 0) = "HCW-5050" : TxtWCond(2, 4, 1) = "161" : TxtWCond(2, 4, 2) = "1800" : TxtWCond(2, 4, 3) = "273" : TxtWCond(2, 4, 4) = "28.8" : TxtWCond(2, 4, 5) = "26.6" : TxtWCond(2, 4, 6) = "50"
            ArrWCond(2, 5) = 188.0
            TxtWCond(2, 5, 0) = "HCW-6050" : TxtWCond(2, 5, 1) = "188" : TxtWCond(2, 5, 2) = "1800" : TxtWCond(2, 5, 3) = "324" : TxtWCond(2, 5, 4) = "33.8" : TxtWCond(2, 5, 5) = "31.6" : TxtWCond(2, 5, 6) = "60"
            ArrWCond(2, 6) = 215.0
            TxtWCond(2, 6, 0) = "HCW-7050" : TxtWCond(2, 6, 1) = "215" : TxtWCond(2, 6, 2) = "1800" : TxtWCond(2, 6, 3) = "324" : TxtWCond(2, 6, 4) = "38.5" : TxtWCond(2, 6, 5) = "43.1" : TxtWCond(2, 6, 6) = "70"
            ArrWCond(2, 7) = 255.0
            TxtWCond(2, 7, 0) = "HCW-8050" : TxtWCond(2, 7, 1) = "255" : TxtWCond(2, 7, 2) = "1800" : TxtWCond(2, 7, 3) = "324" : TxtWCond(2, 7, 4) = "45.9" : TxtWCond(2, 7, 5) = "46.4" : TxtWCond(2, 7, 6) = "80"
            ArrWCond(3, 0) = 293.0
            TxtWCond(3, 0, 0) = "HCW-9060" : TxtWCond(3, 0, 1) = "293" : TxtWCond(3, 0, 2) = "2000" : TxtWCond(3, 0, 3) = "324" : TxtWCond(3, 0, 4) = "52.5" : TxtWCond(3, 0, 5) = "51.2" : TxtWCond(3, 0, 6) = "90"
            ArrWCond(3, 1) = 325.0
            TxtWCond(3, 1, 0) = "HCW-10060" : TxtWCond(3, 1, 1) = "325" : TxtWCond(3, 1, 2) = "2000" : TxtWCond(3, 1, 3) = "356" : TxtWCond(3, 1, 4) = "58.2" : TxtWCond(3, 1, 5) = "66.8" : TxtWCond(3, 1, 6) = "100"
            ArrWCond(3, 2) = 398.0
            TxtWCond(3, 2, 0) = "HCW-12060" : TxtWCond(3, 2, 1) = "398" : TxtWCond(3, 2, 2) = "2000" : TxtWCond(3, 2, 3) = "406" : TxtWCond(3, 2, 4) = "71.3" : TxtWCond(3, 2, 5) = "88.6" : TxtWCond(3, 2, 6) = "120"
            ' Row 4 is searched only when RbtnSteel is checked, and its capacities are used
            ' without the temperature and water-quality factors.
            ArrWCond(4, 0) = 38.0
            TxtWCond(4, 0, 0) = "HCW-1035" : TxtWCond(4, 0, 1) = "38" : TxtWCond(4, 0, 2) = "1500" : TxtWCond(4, 0, 3) = "219" : TxtWCond(4, 0, 4) = "6.7" : TxtWCond(4, 0, 5) = "8.3" : TxtWCond(4, 0, 6) = "10"
            ArrWCond(4, 1) = 57.0
            TxtWCond(4, 1, 0) = "HCW-1535" : TxtWCond(4, 1, 1) = "57" : TxtWCond(4, 1, 2) = "1500" : TxtWCond(4, 1, 3) = "219" : TxtWCond(4, 1, 4) = "10.2" : TxtWCond(4, 1, 5) = "9.9" : TxtWCond(4, 1, 6) = "15"
            ArrWCond(4, 2) = 67.0
            TxtWCond(4, 2, 0) = "HCW-2035" : TxtWCond(4, 2, 1) = "67" : TxtWCond(4, 2, 2) = "1500" : TxtWCond(4, 2, 3) = "219" : TxtWCond(4, 2, 4) = "12" : TxtWCond(4, 2, 5) = "11.4" : TxtWCond(4, 2, 6) = "20"
            ArrWCond(4, 3) = 77.0
            TxtWCond(4, 3, 0) = "HCW-2535" : TxtWCond(4, 3, 1) = "77" : TxtWCond(4, 3, 2) = "1500" : TxtWCond(4, 3, 3) = "219" : TxtWCond(4, 3, 4) = "13.8" : TxtWCond(4, 3, 5) = "14.5" : TxtWCond(4, 3, 6) = "25"
            ArrWCond(4, 4) = 91.0
            TxtWCond(4, 4, 0) = "HCW-3035" : TxtWCond(4, 4, 1) = "91" : TxtWCond(4, 4, 2) = "1500" : TxtWCond(4, 4, 3) = "219" : TxtWCond(4, 4, 4) = "16.3" : TxtWCond(4, 4, 5) = "17.6" : TxtWCond(4, 4, 6) = "30"
            ' This colour is tested again before the header image is set, after khali and the
            ' PorWCond calls have run.
            FrmJavab.BackColor = Color.FromArgb(226, 237, 254)
            Call khali()
            ' FUnit divides the entered load to give kW. For example, with index 1, an entry of
            ' 86000 gives 86000 / 860 = 100. With index 3, an entry of 10 gives 10 / 0.284 ≈ 35.2.
            Select Case CmbxWkW.SelectedIndex
                Case 0
                    FUnit = 1
                Case 1
                    FUnit = 860
                Case 2
                    FUnit = 3413
                Case 3
                    FUnit = 0.284
            End Select
            Capacity = Val(TxtWCap.Text) / FUnit 'محاسبات ضریب ها و امکانات 
            TAB = Val(TxtTAb.Text)
            ' Zarib depends on the refrigerant's position in CmbxRef. In water-cooled mode the
            ' refrigerant handlers below hold that position at 0, which gives 1.
            Select Case CmbxRef.SelectedIndex
                Case 0
                    Zarib = 1
                Case 1
                    Zarib = 1.03
                Case 2
                    Zarib = 0.97
            End Select
            Dim Devart As Double
            ' CInt rounds half to even, so 25.5 becomes 26 and 26.5 also becomes 26. Devart is
            ' set for 23 to 36, and the check at the top lets only 23 to 36 through.
            Select Case CInt(TAB)
                Case 23
                    Devart = 0.7
                Case 24
                    Devart = 0.74
                Case 25
                    Devart = 0.79
                Case 26
                    Devart = 0.85
                Case 27
                    Devart = 0.91
                Case 28
                    Devart = 0.95
                Case 29
                    Devart = 0.97
                Case 30
                    Devart = 1
                Case 31
                    Devart = 1.05
                Case 32
                    Devart = 1.1
                Case 33
                    Devart = 1.14
                Case 34
                    Devart = 1.34
                Case 35
                    Devart = 1.64
                Case 36
                    Devart = 2.17
            End Select
            Dim Coeff As Double
            ' If several of these are checked, the last matching If decides. If none is checked,
            ' Coeff stays 0, and Double division by 0 gives +Infinity in the loops below. Infinity
            ' never falls under the upper bound, so no model is chosen.
            If AbBorj.Checked = True Then Coeff = 1
            If AbDarya.Checked = True Then Coeff = 0.788
            If AbRud.Checked = True Then Coeff = 1.38
            If AbSakht.Checked = True Then Coeff = 1.6
            If AbShahr.Checked = True Then Coeff = 0.98
            Dim Idx, NextIdx As Integer
            ' Each row is searched twice. The first loop finds the first model in the band. The
            ' second loop starts just after it and finds the next one. So each row yields at most
            ' two models, in table order.
            If RbtnAhan.Checked = True Then
                For Idx = 0 To 3
                    ' Effective capacity is the table value divided by both factors. For example,
                    ' at 35 ˚C (1.64) with AbRud (1.38), 57 / 2.2632 ≈ 25.2.
                    WCondCap = ArrWCond(0, Idx) / (Devart * Coeff)
                    ' The band is strict on both ends: just above the load and below 1.5 times it.
                    ' For a load of 25 with both factors at 1, 30 qualifies, but 38 does not
                    ' because 38 > 37.5.
                    If WCondCap > Capacity And WCondCap < Capacity * 1.5 Then
                        b = 0
                        c = Idx
                        Exit For
                    End If
                Next
                ' After Exit For, Idx is the matching column. If the loop ran to its end, Idx is
                ' 4, which is outside the Case range, so no call is made for a row with no match.
                Select Case Idx
                    Case 0 To 3
                        Call PorWCond()
                End Select
                ' When the first loop found nothing, this loop starts at 5, past its end, so the
                ' body never runs. NextIdx then stays out of range and PorWCond is skipped. For a
                ' load of 25 at factor 1, column 1 (30) matches first and column 2 (38) fails, so
                ' row 0 gives one model.
                For NextIdx = Idx + 1 To 3
                    WCondCap = ArrWCond(0, NextIdx) / (Devart * Coeff)
                    If WCondCap > Capacity And WCondCap < Capacity * 1.5 Then
                        b = 0
                        c = NextIdx
                        Exit For
                    End If
                Next
                Select Case NextIdx
                    Case 0 To 3
                        Call PorWCond()
                End Select
                ' Row 1 follows the same two-pass pattern over its nine models, columns 0 to 8. b
                ' = 1 tells the call which row the match came from.
                For Idx = 0 To 8
                    WCondCap = ArrWCond(1, Idx) / (Devart * Coeff)
                    If WCondCap > Capacity And WCondCap < Capacity * 1.5 Then
                        b = 1
                        c = Idx
                        Exit For
                    End If
                Next
                Select Case Idx
                    Case 0 To 8
                        Call PorWCond()
                End Select
                For NextIdx = Idx + 1 To 8
                    WCondCap = ArrWCond(1, NextIdx) / (Devart * Coeff)
                    If WCondCap > Capacity And WCondCap < Capacity * 1.5 Then
                        b = 1
                        c = NextIdx
                        Exit For
                    End If
                Next
                Select Case NextIdx
                    Case 0 To 8
                        Call PorWCond()
                End Select
                ' Row 2 holds eight models, columns 0 to 7. Its smallest is 77, so it only matches
                ' loads above about 51 at factor 1.
                For Idx = 0 To 7
                    WCondCap = ArrWCond(2, Idx) / (Devart * Coeff)
                    If WCondCap > Capacity And WCondCap < Capacity * 1.5 Then
                        b = 2
                        c = Idx
                        Exit For
                    End If
                Next
                Select Case Idx
                    Case 0 To 7
                        Call PorWCond()
                End Select
                For NextIdx = Idx + 1 To 7
                    WCondCap = ArrWCond(2, NextIdx) / (Devart * Coeff)
                    If WCondCap > Capacity And WCondCap < Capacity * 1.5 Then
                        b = 2
                        c = NextIdx
                        Exit For
                    End If
                Next
                Select Case NextIdx
                    Case 0 To 7
                        Call PorWCond()
                End Select
                ' Row 3 holds the three largest models, columns 0 to 2.
                For Idx = 0 To 2
                    WCondCap = ArrWCond(3, Idx) / (Devart * Coeff)
                    If WCondCap > Capacity And WCondCap < Capacity * 1.5 Then
                        b = 3
                        c = Idx
                        Exit For
                    End If
                Next
                Select Case Idx
                    Case 0 To 2
                        Call PorWCond()
                End Select
                For NextIdx = Idx + 1 To 2
                    WCondCap = ArrWCond(3, NextIdx) / (Devart * Coeff)
                    If WCondCap > Capacity And WCondCap < Capacity * 1.5 Then
                        b = 3
                        c = NextIdx
                        Exit For
                    End If
                Next
                Select Case NextIdx
                    Case 0 To 2
                        Call PorWCond()
                End Select

            ElseIf RbtnSteel.Checked = True Then
                ' In the steel branch the table value is compared directly with the load. Water
                ' temperature and quality affect only the text shown on the result form.
                For Idx = 0 To 4
                    WCondCap = ArrWCond(4, Idx)
                    If WCondCap > Capacity And WCondCap < Capacity * 1.5 Then
                        b = 4
                        c = Idx
                        Exit For
                    End If
                Next
                Select Case Idx
                    Case 0 To 4
                        Call PorWCond()
                End Select
                For NextIdx = Idx + 1 To 4
                    WCondCap = ArrWCond(4, NextIdx)
                    If WCondCap > Capacity And WCondCap < Capacity * 1.5 Then
                        b = 4
                        c = NextIdx
                        Exit For
                    End If
                Next
                Select Case NextIdx
                    Case 0 To 4
                        Call PorWCond()
                End Select
            End If
            ' The header image is set only if the result form still has the background colour
            ' given before the search.
            If FrmJavab.BackColor = Color.FromArgb(226, 237, 254) Then FrmJavab.PicHeader.Image = My.Resources.HCW2
            FrmJavab.PicTitr.Image = My.Resources.TitrWCond
            FrmJavab.PicAks.Image = My.Resources.CondW
            FrmJavab.Label1.Text = "ظرفیت مطلوب:"
            ' Str puts a leading space before a non-negative number. Capacity is already in kW
            ' here, whatever unit was chosen.
            FrmJavab.Txt1.Text = Str(Capacity) & " " & "kW"
            FrmJavab.Label2.Text = "دمای آب ورودی:"
            FrmJavab.Txt2.Text = Str(Val(TxtTAb.Text)) & " " & "˚ C"
            ' A refrigerant has been selected, as checked before the search, so SelectedItem is set.
            FrmJavab.Txt5.Text = CmbxRef.SelectedItem.ToString
            FrmJavab.Label3.Text = "کیفیت آب ورودی:"
            ' Txt3 shows the label of the checked water-quality option. If none is checked, Txt3
            ' keeps whatever text it had before.
            If AbBorj.Checked = True Then FrmJavab.Txt3.Text = AbBorj.Text
            If AbDarya.Checked = True Then FrmJavab.Txt3.Text = AbDarya.Text
            If AbShahr.Checked = True Then FrmJavab.Txt3.Text = AbShahr.Text
            If AbRud.Checked = True Then FrmJavab.Txt3.Text = AbRud.Text
            If AbSakht.Checked = True Then FrmJavab.Txt3.Text = AbSakht.Text
            ' Fields 4 and 6 and their labels are hidden for this result. Txt5 shows the
            ' refrigerant, but its label is not set here.
            FrmJavab.Txt4.Visible = False
            FrmJavab.Label4.Visible = False
            FrmJavab.Txt6.Visible = False
            FrmJavab.Label6.Visible = False
            FrmJavab.BtnCond_Jav.Text = "انتخاب اواپراتور"
            FrmJavab.GrpJavab.ForeColor = Color.DarkSlateBlue
            ' Txt4 and Txt6 are coloured even though they are hidden, so every field matches if
            ' another path shows them again.
            FrmJavab.Txt1.BackColor = Color.FromArgb(226, 237, 254)
            FrmJavab.Txt2.BackColor = Color.FromArgb(226, 237, 254)
            FrmJavab.Txt3.BackColor = Color.FromArgb(226, 237, 254)
            FrmJavab.Txt4.BackColor = Color.FromArgb(226, 237, 254)
            FrmJavab.Txt5.BackColor = Color.FromArgb(226, 237, 254)
            FrmJavab.Txt6.BackColor = Color.FromArgb(226, 237, 254)
            ' BringToFront keeps the result form above this one when it was already open behind
            ' it.
            FrmJavab.Show()
            FrmJavab.BringToFront()
        End If
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        ' FrmP1 is closed only when OK is pressed. Cancel or dismissing the box leaves all forms
        ' open.
        If MsgBox("آیا قصد خروج از این برنامه را دارید؟", MsgBoxStyle.OkCancel + MsgBoxStyle.MsgBoxRight, "تأیید خروج") = vbOK Then
            FrmP1.Close()
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' This menu entry runs the same confirmation and close as BtnCancel.
    ''' </summary>
    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        If MsgBox("آیا قصد خروج از این برنامه را دارید؟", MsgBoxStyle.OkCancel + MsgBoxStyle.MsgBoxRight, "تأیید خروج") = vbOK Then
            FrmP1.Close()
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' This form is closed first and the start page shown afterwards. FrmJavab is not closed here,
    ''' unlike in BtnRet_Click.
    ''' </summary>
    Private Sub ShowStartPageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowStartPageToolStripMenuItem.Click
        Me.Close()
        FrmP1.Show()
    End Sub

    Private Sub ClientInformationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClientInformationToolStripMenuItem.Click
        FrmInf.Show()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        About.Show()
    End Sub

    ''' <summary>
    ''' The panel colour serves as the state. When it is already LightGoldenrodYellow, the two
    ''' condenser-type buttons are shown again. Otherwise both condenser panels go to the back, and
    ''' the panel takes that colour so the next press reveals the buttons.
    ''' </summary>
    Private Sub BtnEnt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnEnt.Click
        If SplitContainer1.Panel2.BackColor = Color.LightGoldenrodYellow Then
            Cond.Visible = True
            WCond.Visible = True
        Else
            PnlCond.SendToBack()
            PnlWCond.SendToBack()
            SplitContainer1.Panel2.BackColor = Color.LightGoldenrodYellow
            PictureBox1.Image = My.Resources.CYRERIO_0007
            BtnEnt.Text = "انتخاب کندانسور"
        End If
    End Sub

    ''' <summary>
    ''' This closes both this form and the result form before returning to the start page.
    ''' </summary>
    Private Sub BtnRet_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnRet.Click
        Me.Close()
        FrmJavab.Close()
        FrmP1.Show()
    End Sub

    ''' <summary>
    ''' AliceBlue marks the water-cooled panel, and both CmbxRef handlers test for that colour, so
    ''' changing it here breaks the refrigerant restriction.
    ''' </summary>
    Private Sub WCond_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WCond.Click
        PnlWCond.BringToFront()
        Cond.Visible = False
        WCond.Visible = False
        SplitContainer1.Panel2.BackColor = Color.AliceBlue
        PictureBox1.Image = My.Resources.CondW
        BtnEnt.Text = "انتخاب اواپراتور"
    End Sub

    ''' <summary>
    ''' This colour differs from AliceBlue, so the air-cooled panel leaves every refrigerant
    ''' selectable.
    ''' </summary>
    Private Sub Cond_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cond.Click
        PnlCond.BringToFront()
        Cond.Visible = False
        WCond.Visible = False
        SplitContainer1.Panel2.BackColor = Color.FromArgb(234, 226, 235)
        PictureBox1.Image = My.Resources.Cond1
        BtnEnt.Text = "انتخاب اواپراتور"
    End Sub

    ''' <summary>
    ''' Setting SelectedIndex to 0 raises SelectedIndexChanged. That handler then sees index 0 and
    ''' shows no second message. Setting it again after the message box resets any index chosen
    ''' while the box was open.
    ''' </summary>
    Private Sub CmbxRef_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbxRef.Click
        If SplitContainer1.Panel2.BackColor = Color.AliceBlue Then
            CmbxRef.SelectedIndex = 0
            MsgBox("انتخاب کندانسور آبی تنها با مبرد R-22 امکان پذیر می باشد.", MsgBoxStyle.MsgBoxRtlReading, "انتخاب مبرد")
            CmbxRef.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Resetting to 0 raises this event again, but the index &gt; 0 test then fails, so the handler
    ''' does not loop.
    ''' </summary>
    Private Sub CmbxRef_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbxRef.SelectedIndexChanged
        ' A refrigerant picked from the list or with the keys after the click is checked here.
        If SplitContainer1.Panel2.BackColor = Color.AliceBlue And CmbxRef.SelectedIndex > 0 Then
            CmbxRef.SelectedIndex = 0
            MsgBox("انتخاب کندانسور آبی تنها با مبرد R-22 امکان پذیر می باشد.", MsgBoxStyle.MsgBoxRtlReading, "انتخاب مبرد")
        End If
    End Sub

    Private Sub HelpToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem1.Click
        ' Process.Start opens the file with its associated viewer. If help.pdf is missing from the
        ' startup folder or no viewer is registered, the exception is not caught here.
        Dim path As String = Application.StartupPath & "\help.pdf"
        Process.Start(path)
    End Sub
End Class
