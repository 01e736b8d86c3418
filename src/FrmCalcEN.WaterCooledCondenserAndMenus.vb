' Runs the water-cooled condenser selection screen and its menu and navigation buttons. The
' calculate button first checks the inputs. It then fills a catalogue of models into ArrWCond
' (numeric capacities) and TxtWCond (text rows) and converts the required capacity to kW. Next it
' scans each model group for up to two rows whose corrected capacity lies strictly between the
' requirement and 1.5 times it, setting the shared b and c before each call to PorWCond, and
' finally fills and shows FrmJavabEN. The back colour of SplitContainer1.Panel2 doubles as the
' screen state: LightGoldenrodYellow for the choice between the two condenser panels, AliceBlue
' for the water-cooled panel and a third colour for the other panel. The entry button and both
' refrigerant handlers branch on that colour.
Partial Public Class FrmCalcEN
    Inherits System.Windows.Forms.Form

    Private Sub BtnWCond_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnWCond.Click
        ' Val turns an empty or non-numeric entry into 0, so a blank temperature also fails this
        ' inclusive 23 to 36 check. The field is cleared and refocused before returning.
        If Val(TxtTAb.Text) < 23 Or Val(TxtTAb.Text) > 36 Then
            MsgBox("Enterance Water Temperatur emust be in the range of 25 to 36.", MsgBoxStyle.OkOnly, "Water Temperature Out of Range")
            TxtTAb.Text = ""
            TxtTAb.Focus()
            Exit Sub
        End If
        ' Only an empty capacity is stopped here. Text such as "abc" passes, Val gives 0, and no
        ' row can then be both above 0 and below 0 × 1.5, so the search below finds nothing.
        If TxtWCap.Text = "" Then
            MsgBox("Pleae Enter the Required Capacity.", MsgBoxStyle.OkOnly, "Error in Capacity")
            TxtWCap.Focus()
            Exit Sub
        End If
        If CmbxRef.SelectedItem Is Nothing Then
            MsgBox("Please Select the Refrigerant", MsgBoxStyle.OkOnly, "Error in Refrigerant")
            CmbxRef.Focus()
            Exit Sub
        End If



        ' The catalogue is rebuilt on every click. ArrWCond(group, row) holds the numeric capacity
        ' the search uses, and TxtWCond(group, row, 0 to 6) holds the same row as text, with
        ' column 1 repeating that capacity. Group 0 has four rows, 21 to 57, all with 1200 in
        ' column 2.
        ArrWCond(0, 0) = 21
        TxtWCond(0, 0, 0) = "HCW-530"
        TxtWCond(0, 0, 1) = "21"
        TxtWCond(0, 0, 2) = "1200"
        TxtWCond(0, 0, 3) = "168"
        TxtWCond(0, 0, 4) = "3.8"
        TxtWCond(0, 0, 5) = "4.6"
        TxtWCond(0, 0, 6) = "5"

        ArrWCond(0, 1) = 30
        TxtWCond(0, 1, 0) = "HCW-730"
        TxtWCond(0, 1, 1) = "30"
        TxtWCond(0, 1, 2) = "1200"
        TxtWCond(0, 1, 3) = "168"
        TxtWCond(0, 1, 4) = "5.4"
        TxtWCond(0, 1, 5) = "5.3"
        TxtWCond(0, 1, 6) = "7.5"

        ArrWCond(0, 2) = 38
        TxtWCond(0, 2, 0) = "HCW-1030"
        TxtWCond(0, 2, 1) = "38"
        TxtWCond(0, 2, 2) = "1200"
        TxtWCond(0, 2, 3) = "168"
        TxtWCond(0, 2, 4) = "6.8"
        TxtWCond(0, 2, 5) = "6.6"
        TxtWCond(0, 2, 6) = "10"

        ArrWCond(0, 3) = 57
        TxtWCond(0, 3, 0) = "HCW-1530"
        TxtWCond(0, 3, 1) = "57"
        TxtWCond(0, 3, 2) = "1200"
        TxtWCond(0, 3, 3) = "219"
        TxtWCond(0, 3, 4) = "10.2"
        TxtWCond(0, 3, 5) = "9.9"
        TxtWCond(0, 3, 6) = "15"







        ' Group 1 has nine rows, 21 to 136, with 1500 in column 2. Its first four capacities
        ' repeat those of group 0. Capacities rise row by row in every group, which the two-pass
        ' search relies on.
        ArrWCond(1, 0) = 21
        TxtWCond(1, 0, 0) = "HCW-540"
        TxtWCond(1, 0, 1) = "21"
        TxtWCond(1, 0, 2) = "1500"
        TxtWCond(1, 0, 3) = "168"
        TxtWCond(1, 0, 4) = "3.8"
        TxtWCond(1, 0, 5) = "4.6"
        TxtWCond(1, 0, 6) = "5"

        ArrWCond(1, 1) = 30
        TxtWCond(1, 1, 0) = "HCW-740"
        TxtWCond(1, 1, 1) = "30"
        TxtWCond(1, 1, 2) = "1500"
        TxtWCond(1, 1, 3) = "168"
        TxtWCond(1, 1, 4) = "5.4"
        TxtWCond(1, 1, 5) = "5.3"
        TxtWCond(1, 1, 6) = "7.5"

        ArrWCond(1, 2) = 38
        TxtWCond(1, 2, 0) = "HCW-1040"
        TxtWCond(1, 2, 1) = "38"
        TxtWCond(1, 2, 2) = "1500"
        TxtWCond(1, 2, 3) = "168"
        TxtWCond(1, 2, 4) = "6.8"
        TxtWCond(1, 2, 5) = "6.5"
        TxtWCond(1, 2, 6) = "10"

        ArrWCond(1, 3) = 57
        TxtWCond(1, 3, 0) = "HCW-1540"
        TxtWCond(1, 3, 1) = "57"
        TxtWCond(1, 3, 2) = "1500"
        TxtWCond(1, 3, 3) = "219"
        TxtWCond(1, 3, 4) = "10.2"
        TxtWCond(1, 3, 5) = "9.9"
        TxtWCond(1, 3, 6) = "15"

        ArrWCond(1, 4) = 67
        TxtWCond(1, 4, 0) = "HCW-2040"
        TxtWCond(1, 4, 1) = "67"
        TxtWCond(1, 4, 2) = "1500"
        TxtWCond(1, 4, 3) = "219"
        TxtWCond(1, 4, 4) = "12"
        TxtWCond(1, 4, 5) = "11.4"
        TxtWCond(1, 4, 6) = "20"

        ArrWCond(1, 5) = 77
        TxtWCond(1, 5, 0) = "HCW-2540"
        TxtWCond(1, 5, 1) = "77"
        TxtWCond(1, 5, 2) = "1500"
        TxtWCond(1, 5, 3) = "219"
        TxtWCond(1, 5, 4) = "13.8"
        TxtWCond(1, 5, 5) = "13"
        TxtWCond(1, 5, 6) = "25"

        ArrWCond(1, 6) = 91
        TxtWCond(1, 6, 0) = "HCW-3040"
        TxtWCond(1, 6, 1) = "91"
        TxtWCond(1, 6, 2) = "1500"
        TxtWCond(1, 6, 3) = "219"
        TxtWCond(1, 6, 4) = "16.3"
        TxtWCond(1, 6, 5) = "15.8"
        TxtWCond(1, 6, 6) = "30"

        ArrWCond(1, 7) = 115
        TxtWCond(1, 7, 0) = "HCW-3540"
        TxtWCond(1, 7, 1) = "115"
        TxtWCond(1, 7, 2) = "1500"
        TxtWCond(1, 7, 3) = "273"
        TxtWCond(1, 7, 4) = "20.6"
        TxtWCond(1, 7, 5) = "20.1"
        TxtWCond(1, 7, 6) = "35"

        ArrWCond(1, 8) = 136
        TxtWCond(1, 8, 0) = "HCW-4040"
        TxtWCond(1, 8, 1) = "136"
        TxtWCond(1, 8, 2) = "1500"
        TxtWCond(1, 8, 3) = "273"
        TxtWCond(1, 8, 4) = "24.4"
        TxtWCond(1, 8, 5) = "21.6"
        TxtWCond(1, 8, 6) = "40"


        ' Group 2 has eight rows, 77 to 255, with 1800 in column 2.
        ArrWCond(2, 0) = 77
        TxtWCond(2, 0, 0) = "HCW-2550"
        TxtWCond(2, 0, 1) = "77"
        TxtWCond(2, 0, 2) = "1800"
        TxtWCond(2, 0, 3) = "219"
        TxtWCond(2, 0, 4) = "13.8"
        TxtWCond(2, 0, 5) = "13"
        TxtWCond(2, 0, 6) = "25"

        ArrWCond(2, 1) = 91
        TxtWCond(2, 1, 0) = "HCW-3050"
        TxtWCond(2, 1, 1) = "91"
        TxtWCond(2, 1, 2) = "1800"
        TxtWCond(2, 1, 3) = "219"
        TxtWCond(2, 1, 4) = "16.3"
        TxtWCond(2, 1, 5) = "15.9"
        TxtWCond(2, 1, 6) = "30"

        ArrWCond(2, 2) = 115
        TxtWCond(2, 2, 0) = "HCW-3550"
        TxtWCond(2, 2, 1) = "115"
        TxtWCond(2, 2, 2) = "1800"
        TxtWCond(2, 2, 3) = "273"
        TxtWCond(2, 2, 4) = "20.6"
        TxtWCond(2, 2, 5) = "20.3"
        TxtWCond(2, 2, 6) = "35"

        ArrWCond(2, 3) = 136
        TxtWCond(2, 3, 0) = "HCW-4050"
        TxtWCond(2, 3, 1) = "136"
        TxtWCond(2, 3, 2) = "1800"
        TxtWCond(2, 3, 3) = "273"
        TxtWCond(2, 3, 4) = "24.4"
        TxtWCond(2, 3, 5) = "21.5"
        TxtWCond(2, 3, 6) = "40"

        ArrWCond(2, 4) = 161
        TxtWCond(2, 4, 0) = "HCW-5050"
        TxtWCond(2, 4, 1) = "161"
        TxtWCond(2, 4, 2) = "1800"
        TxtWCond(2, 4, 3) = "273"
        TxtWCond(2, 4, 4) = "28.8"
        TxtWCond(2, 4, 5) = "26.6"
        TxtWCond(2, 4, 6) = "50"

        ArrWCond(2, 5) = 188
        TxtWCond(2, 5, 0) = "HCW-6050"
        TxtWCond(2, 5, 1) = "188"
        TxtWCond(2, 5, 2) = "1800"
        TxtWCond(2, 5, 3) = "324"
        TxtWCond(2, 5, 4) = "33.8"
        TxtWCond(2, 5, 5) = "31.6"
        TxtWCond(2, 5, 6) = "60"

        ArrWCond(2, 6) = 215
        TxtWCond(2, 6, 0) = "HCW-7050"
        TxtWCond(2, 6, 1) = "215"
        TxtWCond(2, 6, 2) = "1800"
        TxtWCond(2, 6, 3) = "324"
        TxtWCond(2, 6, 4) = "38.5"
        TxtWCond(2, 6, 5) = "43.1"
        TxtWCond(2, 6, 6) = "70"

        ArrWCond(2, 7) = 255
        TxtWCond(2, 7, 0) = "HCW-8050"
        TxtWCond(2, 7, 1) = "255"
        TxtWCond(2, 7, 2) = "1800"
        TxtWCond(2, 7, 3) = "324"
        TxtWCond(2, 7, 4) = "45.9"
        TxtWCond(2, 7, 5) = "46.4"
        TxtWCond(2, 7, 6) = "80"


        ' Group 3 has three rows, 293 to 398, with 2000 in column 2.
        ArrWCond(3, 0) = 293
        TxtWCond(3, 0, 0) = "HCW-9060"
        TxtWCond(3, 0, 1) = "293"
        TxtWCond(3, 0, 2) = "2000"
        TxtWCond(3, 0, 3) = "324"
        TxtWCond(3, 0, 4) = "52.5"
        TxtWCond(3, 0, 5) = "51.2"
        TxtWCond(3, 0, 6) = "90"

        ArrWCond(3, 1) = 325
        TxtWCond(3, 1, 0) = "HCW-10060"
        TxtWCond(3, 1, 1) = "325"
        TxtWCond(3, 1, 2) = "2000"
        TxtWCond(3, 1, 3) = "356"
        TxtWCond(3, 1, 4) = "58.2"
        TxtWCond(3, 1, 5) = "66.8"
        TxtWCond(3, 1, 6) = "100"

        ArrWCond(3, 2) = 398
        TxtWCond(3, 2, 0) = "HCW-12060"
        TxtWCond(3, 2, 1) = "398"
        TxtWCond(3, 2, 2) = "2000"
        TxtWCond(3, 2, 3) = "406"
        TxtWCond(3, 2, 4) = "71.3"
        TxtWCond(3, 2, 5) = "88.6"
        TxtWCond(3, 2, 6) = "120"


        ' Group 4 has five rows, 38 to 91, and is read only by the steel branch below.
        ArrWCond(4, 0) = 38
        TxtWCond(4, 0, 0) = "HCW-1035"
        TxtWCond(4, 0, 1) = "38"
        TxtWCond(4, 0, 2) = "1500"
        TxtWCond(4, 0, 3) = "219"
        TxtWCond(4, 0, 4) = "6.7"
        TxtWCond(4, 0, 5) = "8.3"
        TxtWCond(4, 0, 6) = "10"

        ArrWCond(4, 1) = 57
        TxtWCond(4, 1, 0) = "HCW-1535"
        TxtWCond(4, 1, 1) = "57"
        TxtWCond(4, 1, 2) = "1500"
        TxtWCond(4, 1, 3) = "219"
        TxtWCond(4, 1, 4) = "10.2"
        TxtWCond(4, 1, 5) = "9.9"
        TxtWCond(4, 1, 6) = "15"

        ArrWCond(4, 2) = 67
        TxtWCond(4, 2, 0) = "HCW-2035"
        TxtWCond(4, 2, 1) = "67"
        TxtWCond(4, 2, 2) = "1500"
        TxtWCond(4, 2, 3) = "219"
        TxtWCond(4, 2, 4) = "12"
        TxtWCond(4, 2, 5) = "11.4"
        TxtWCond(4, 2, 6) = "20"

        ArrWCond(4, 3) = 77
        TxtWCond(4, 3, 0) = "HCW-2535"
        TxtWCond(4, 3, 1) = "77"
        TxtWCond(4, 3, 2) = "1500"
        TxtWCond(4, 3, 3) = "219"
        TxtWCond(4, 3, 4) = "13.8"
        TxtWCond(4, 3, 5) = "14.5"
        TxtWCond(4, 3, 6) = "25"

        ArrWCond(4, 4) = 91
        TxtWCond(4, 4, 0) = "HCW-3035"
        TxtWCond(4, 4, 1) = "91"
        TxtWCond(4, 4, 2) = "1500"
        TxtWCond(4, 4, 3) = "219"
        TxtWCond(4, 4, 4) = "16.3"
        TxtWCond(4, 4, 5) = "17.6"
        TxtWCond(4, 4, 6) = "30"





        ' This back colour is checked again further down, where it decides the header image.
        FrmJavabEN.BackColor = Color.FromArgb(226, 237, 254)
        Call khali()
        ' FUnit divides the entered value to give kW. With index 1, 8600 gives 8600 / 860 = 10.
        ' With index 3 the divisor is below 1, so 10 becomes about 35.2.
        Select Case CmbxWkW.SelectedIndex
            Case Is = 0
                FUnit = 1
            Case Is = 1
                FUnit = 860
            Case Is = 2
                FUnit = 3413
            Case Is = 3
                FUnit = 0.284
        End Select
        Capacity = Val(TxtWCap.Text) / FUnit
        TAB = Val(TxtTAb.Text)
        If CmbxRef.SelectedIndex = 0 Then Zarib = 1
        If CmbxRef.SelectedIndex = 1 Then Zarib = 1.03
        If CmbxRef.SelectedIndex = 2 Then Zarib = 0.97


        Dim ZaribTemp As Double
        ' CInt rounds half to even, so 30.5 uses the 30 case and 31.5 the 32 case. The table
        ' covers 23 to 36, and the range check lets only 23 to 36 through.
        Select Case CInt(TAB)
            Case Is = 23
                ZaribTemp = 0.7
            Case Is = 24
                ZaribTemp = 0.74
            Case Is = 25
                ZaribTemp = 0.79
            Case Is = 26
                ZaribTemp = 0.85
            Case Is = 27
                ZaribTemp = 0.91
            Case Is = 28
                ZaribTemp = 0.95
            Case Is = 29
                ZaribTemp = 0.97
            Case Is = 30
                ZaribTemp = 1
            Case Is = 31
                ZaribTemp = 1.05
            Case Is = 32
                ZaribTemp = 1.1
            Case Is = 33
                ZaribTemp = 1.14
            Case Is = 34
                ZaribTemp = 1.34
            Case Is = 35
                ZaribTemp = 1.64
            Case Is = 36
                ZaribTemp = 2.17
        End Select
        ' ZaribWater comes from the checked water-quality button. It multiplies ZaribTemp in the
        ' divisor, so a larger factor lowers every model's corrected capacity.
        Dim ZaribWater As Double
        If AbBorj.Checked = True Then ZaribWater = 1
        If AbDarya.Checked = True Then ZaribWater = 0.788
        If AbRud.Checked = True Then ZaribWater = 1.38
        If AbSakht.Checked = True Then ZaribWater = 1.6
        If AbShahr.Checked = True Then ZaribWater = 0.98

        ' i and j are reused by every group; each For statement resets them, so nothing carries
        ' over between groups.
        Dim i, j As Integer
        ' Each group is searched twice. The first loop finds the smallest fitting row, and the
        ' second starts just after it for the next one. A row fits when its capacity divided by
        ' ZaribTemp × ZaribWater is strictly above the requirement and strictly below 1.5 times
        ' it. Example: 30 kW at 30 degrees with factor-1 water gives a window of 30 to 45, so in
        ' group 0 only 38 fits; 30 fails because the test is strict.
        If RbtnAhan.Checked = True Then
            For i = 0 To 3
                ' At 35 degrees with factor-1 water, 57 / 1.64 is about 34.8, so a warmer supply
                ' makes each model count for less.
                WCondCap = ArrWCond(0, i) / (ZaribTemp * ZaribWater)
                If WCondCap > Capacity And WCondCap < Capacity * 1.5 Then
                    b = 0
                    c = i
                    Exit For
                End If
            Next
            ' When no row fits, the loop leaves i one past its last index (4 here). That value
            ' matches no case, so PorWCond is called only after a real hit, with b and c just set
            ' to that group and row.
            Select Case i
                Case Is = 0
                    Call PorWCond()
                Case Is = 1
                    Call PorWCond()
                Case Is = 2
                    Call PorWCond()
                Case Is = 3
                    Call PorWCond()
            End Select
            ' If i is already past the end, this loop starts beyond 3 and never runs, leaving j
            ' past the end as well, so no second call follows. Because capacities rise within the
            ' group, a hit here is the next larger fitting model.
            For j = i + 1 To 3
                WCondCap = ArrWCond(0, j) / (ZaribTemp * ZaribWater)
                If WCondCap > Capacity And WCondCap < Capacity * 1.5 Then
                    b = 0
                    c = j
                    Exit For
                End If
            Next
            Select Case j
                Case Is = 0
                    Call PorWCond()
                Case Is = 1
                    Call PorWCond()
                Case Is = 2
                    Call PorWCond()
                Case Is = 3
                    Call PorWCond()
            End Select

            ' Group 1 is scanned over rows 0 to 8 with b = 1. In the 30 kW example the window 30
            ' to 45 again admits only 38, so one model comes from here.
            For i = 0 To 8
                WCondCap = ArrWCond(1, i) / (ZaribTemp * ZaribWater)
                If WCondCap > Capacity And WCondCap < Capacity * 1.5 Then
                    b = 1
                    c = i
                    Exit For
                End If
            Next
            Select Case i
                Case Is = 0
                    Call PorWCond()
                Case Is = 1
                    Call PorWCond()
                Case Is = 2
                    Call PorWCond()
                Case Is = 3
                    Call PorWCond()
                Case Is = 4
                    Call PorWCond()
                Case Is = 5
                    Call PorWCond()
                Case Is = 6
                    Call PorWCond()
                Case Is = 7
                    Call PorWCond()
                Case Is = 8
                    Call PorWCond()
            End Select
            ' Exits the search early as soon as a second row is found. Once a row exceeds 1.5 ×
            ' Capacity, every later row does too, so the loop runs to 8 only when nothing else
            ' fits.
            For j = i + 1 To 8
                WCondCap = ArrWCond(1, j) / (ZaribTemp * ZaribWater)
                If WCondCap > Capacity And WCondCap < Capacity * 1.5 Then
                    b = 1
                    c = j
                    Exit For
                End If
            Next
            Select Case j
                Case Is = 0
                    Call PorWCond()
                Case Is = 1
                    Call PorWCond()
                Case Is = 2
                    Call PorWCond()
                Case Is = 3
                    Call PorWCond()
                Case Is = 4
                    Call PorWCond()
                Case Is = 5
                    Call PorWCond()
                Case Is = 6
                    Call PorWCond()
                Case Is = 7
                    Call PorWCond()
                Case Is = 8
                    Call PorWCond()
            End Select


            ' Group 2 is scanned over rows 0 to 7 with b = 2. Its smallest model is 77, so at
            ' factor 1 a requirement under about 51.4 kW finds nothing here.
            For i = 0 To 7
                WCondCap = ArrWCond(2, i) / (ZaribTemp * ZaribWater)
                If WCondCap > Capacity And WCondCap < Capacity * 1.5 Then
                    b = 2
                    c = i
                    Exit For
                End If
            Next
            Select Case i
                Case Is = 0
                    Call PorWCond()
                Case Is = 1
                    Call PorWCond()
                Case Is = 2
                    Call PorWCond()
                Case Is = 3
                    Call PorWCond()
                Case Is = 4
                    Call PorWCond()
                Case Is = 5
                    Call PorWCond()
                Case Is = 6
                    Call PorWCond()
                Case Is = 7
                    Call PorWCond()
            End Select
            For j = i + 1 To 7
                WCondCap = ArrWCond(2, j) / (ZaribTemp * ZaribWater)
                If WCondCap > Capacity And WCondCap < Capacity * 1.5 Then
                    b = 2
                    c = j
                    Exit For
                End If
            Next
            Select Case j
                Case Is = 0
                    Call PorWCond()
                Case Is = 1
                    Call PorWCond()
                Case Is = 2
                    Call PorWCond()
                Case Is = 3
                    Call PorWCond()
                Case Is = 4
                    Call PorWCond()
                Case Is = 5
                    Call PorWCond()
                Case Is = 6
                    Call PorWCond()
                Case Is = 7
                    Call PorWCond()
            End Select


            ' Group 3 is scanned over rows 0 to 2 with b = 3. It only fits large requirements: at
            ' factor 1, 293 needs a capacity between about 195.4 and 293.
            For i = 0 To 2
                WCondCap = ArrWCond(3, i) / (ZaribTemp * ZaribWater)
                If WCondCap > Capacity And WCondCap < Capacity * 1.5 Then
                    b = 3
                    c = i
                    Exit For
                End If
            Next
            Select Case i
                Case Is = 0
                    Call PorWCond()
                Case Is = 1
                    Call PorWCond()
                Case Is = 2
                    Call PorWCond()
            End Select
            For j = i + 1 To 2
                WCondCap = ArrWCond(3, j) / (ZaribTemp * ZaribWater)
                If WCondCap > Capacity And WCondCap < Capacity * 1.5 Then
                    b = 3
                    c = j
                    Exit For
                End If
            Next
            Select Case j
                Case Is = 0
                    Call PorWCond()
                Case Is = 1
                    Call PorWCond()
                Case Is = 2
                    Call PorWCond()
            End Select


        ElseIf RbtnSteel.Checked = True Then
            ' Steel models come only from group 4 and are compared at their listed capacity,
            ' without the temperature and water factors. So 30 kW accepts 38 but not 57 at any
            ' water temperature.
            For i = 0 To 4
                WCondCap = ArrWCond(4, i)
                If WCondCap > Capacity And WCondCap < Capacity * 1.5 Then
                    b = 4
                    c = i
                    Exit For
                End If
            Next
            Select Case i
                Case Is = 0
                    Call PorWCond()
                Case Is = 1
                    Call PorWCond()
                Case Is = 2
                    Call PorWCond()
                Case Is = 3
                    Call PorWCond()
                Case Is = 4
                    Call PorWCond()
            End Select
            ' Same second pass as in the other groups, limited to rows 0 to 4.
            For j = i + 1 To 4
                WCondCap = ArrWCond(4, j)
                If WCondCap > Capacity And WCondCap < Capacity * 1.5 Then
                    b = 4
                    c = j
                    Exit For
                End If
            Next
            Select Case j
                Case Is = 0
                    Call PorWCond()
                Case Is = 1
                    Call PorWCond()
                Case Is = 2
                    Call PorWCond()
                Case Is = 3
                    Call PorWCond()
                Case Is = 4
                    Call PorWCond()
            End Select

        End If
        ' The header image depends on the back colour set before the search.
        If FrmJavabEN.BackColor = Color.FromArgb(226, 237, 254) Then FrmJavabEN.PicHeader.Image = My.Resources.HCWE2
        FrmJavabEN.PicTitr.Image = My.Resources.TitrWCond
        FrmJavabEN.PicAks.Image = My.Resources.CondW
        FrmJavabEN.Label1.Text = "Required Capacity:"
        ' Capacity has already been divided by FUnit, so this shows the converted figure whatever
        ' unit was picked. Str puts a leading space before a positive number.
        FrmJavabEN.Txt1.Text = Str(Capacity) & " kW"
        FrmJavabEN.Label2.Text = "Water Temperature:"
        ' Shows the parsed number rather than the raw text, so an entry such as "30.0" is
        ' displayed through Str as 30.
        FrmJavabEN.Txt2.Text = Str(Val(TxtTAb.Text)) & " " + ChrW(730) + " C"
        ' A refrigerant has been selected, as checked before the search, so SelectedItem is set.
        FrmJavabEN.Txt5.Text = CmbxRef.SelectedItem.ToString
        FrmJavabEN.Label3.Text = "Water Quality:"
        ' Txt3 takes the text of the checked water-quality button, the same buttons that set
        ' ZaribWater above.
        If AbBorj.Checked = True Then FrmJavabEN.Txt3.Text = AbBorj.Text
        If AbDarya.Checked = True Then FrmJavabEN.Txt3.Text = AbDarya.Text
        If AbShahr.Checked = True Then FrmJavabEN.Txt3.Text = AbShahr.Text
        If AbRud.Checked = True Then FrmJavabEN.Txt3.Text = AbRud.Text
        If AbSakht.Checked = True Then FrmJavabEN.Txt3.Text = AbSakht.Text
        ' Fields 4 and 6 are hidden for this result. They still receive the shared back colour
        ' below, so all six boxes look alike when another result shows them.
        FrmJavabEN.Txt4.Visible = False
        FrmJavabEN.Label4.Visible = False
        FrmJavabEN.Txt6.Visible = False
        FrmJavabEN.Label6.Visible = False
        ' The result form's button is relabelled for this result.
        FrmJavabEN.BtnCond_Jav.Text = "Evaporator Selection"
        FrmJavabEN.GrpJavab.ForeColor = Color.DarkSlateBlue
        FrmJavabEN.Txt1.BackColor = Color.FromArgb(226, 237, 254)
        FrmJavabEN.Txt2.BackColor = Color.FromArgb(226, 237, 254)
        FrmJavabEN.Txt3.BackColor = Color.FromArgb(226, 237, 254)
        FrmJavabEN.Txt4.BackColor = Color.FromArgb(226, 237, 254)
        FrmJavabEN.Txt5.BackColor = Color.FromArgb(226, 237, 254)
        FrmJavabEN.Txt6.BackColor = Color.FromArgb(226, 237, 254)

        ' BringToFront also raises the result form when it was already open behind this one.
        FrmJavabEN.Show()
        FrmJavabEN.BringToFront()
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        ' Only OK closes the forms.
        If MsgBox("Do you want to exit?", MsgBoxStyle.OkCancel, "Exit Confirmation") = MsgBoxResult.Ok Then
            ' The start form, this form and the result form are closed in that order.
            FrmP1.Close()
            Me.Close()
            FrmJavabEN.Close()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        ' Same confirmation and closing order as the cancel button.
        If MsgBox("Do you want to exit?", MsgBoxStyle.OkCancel, "Exit Confirmation") = MsgBoxResult.Ok Then
            FrmP1.Close()
            Me.Close()
            FrmJavabEN.Close()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub ShowStartPageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowStartPageToolStripMenuItem.Click
        ' This form closes before the start page is shown again.
        Me.Close()
        FrmP1.Show()
    End Sub

    Private Sub ClientInformationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClientInformationToolStripMenuItem.Click
        ' Show opens the client information form without blocking, so this form stays usable.
        FrmInfEN.Show()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' About is opened the same way.
        About.Show()
    End Sub

    Private Sub BtnEnt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEnt.Click
        ' In the choice state the two condenser buttons are made visible again and nothing else
        ' changes.
        If SplitContainer1.Panel2.BackColor = Color.LightGoldenrodYellow Then
            Cond.Visible = True
            WCond.Visible = True
            Exit Sub
        End If
        ' Otherwise both panels go behind and the screen returns to the choice state, marked by
        ' this colour.
        PnlCond.SendToBack()
        PnlWCond.SendToBack()
        SplitContainer1.Panel2.BackColor = Color.LightGoldenrodYellow
        PictureBox1.Image = My.Resources.CYRERIO_0007
        BtnEnt.Text = "Condenser Selection"
    End Sub

    Private Sub BtnRet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRet.Click
        ' The result form is closed as well, so no stale result stays open after returning to the
        ' start page.
        Me.Close()
        FrmJavabEN.Close()
        FrmP1.Show()
    End Sub

    Private Sub WCond_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WCond.Click
        ' AliceBlue marks the water-cooled panel, and both refrigerant handlers test for exactly
        ' this colour.
        PnlWCond.BringToFront()
        Cond.Visible = False
        WCond.Visible = False
        SplitContainer1.Panel2.BackColor = Color.AliceBlue
        PictureBox1.Image = My.Resources.CondW
        BtnEnt.Text = "Evaporator Selection"
    End Sub

    Private Sub Cond_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cond.Click
        ' This panel's colour is not AliceBlue, so any refrigerant can be chosen here.
        PnlCond.BringToFront()
        Cond.Visible = False
        WCond.Visible = False
        SplitContainer1.Panel2.BackColor = Color.FromArgb(234, 226, 235)
        PictureBox1.Image = My.Resources.Cond1
        BtnEnt.Text = "Evaporator Selection"
    End Sub

    Private Sub CmbxRef_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbxRef.Click
        ' The refrigerant is forced back to the first entry only on the water-cooled panel.
        If SplitContainer1.Panel2.BackColor = Color.AliceBlue Then
            ' With the index already 0, the SelectedIndexChanged handler sees 0 and stays silent.
            ' The message appears on every click on this panel, even when the first entry is
            ' already chosen.
            CmbxRef.SelectedIndex = 0
            MsgBox("Selection is Possible only with R-22", MsgBoxStyle.MsgBoxRtlReading, "Refrigerant")
            ' The first entry is set again after the message box closes.
            CmbxRef.SelectedIndex = 0
        End If
    End Sub

    Private Sub CmbxRef_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbxRef.SelectedIndexChanged
        ' A refrigerant picked from the list or with the keys after the click is checked here.
        If SplitContainer1.Panel2.BackColor = Color.AliceBlue And CmbxRef.SelectedIndex > 0 Then
            ' Setting index 0 raises this handler again, but the index test is then false, so it
            ' does not loop.
            CmbxRef.SelectedIndex = 0
            MsgBox("Selection is Possible only with R-22", MsgBoxStyle.MsgBoxRtlReading, "Refrigerant")
        End If
    End Sub

End Class
