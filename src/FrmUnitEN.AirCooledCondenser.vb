Partial Public Class FrmUnitEN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the lookup tables, reads the heat rejection for the chosen compressor, application,
    ''' ambient and refrigerant, and searches both condenser families. It then fills the result form
    ''' with up to four offers and the chosen conditions.
    ''' </summary>
    Private Sub BtnCond_Click(sender As Object, e As System.EventArgs) Handles BtnCond.Click
        ' The compressor and the refrigerant are checked here. Application and ambient are read
        ' below as they stand.
        If CmbxCompMdl_Cond.Text = "" Then
            ' An empty compressor text ends the click after this message. No table is filled, the
            ' result form is neither reset nor shown, and any results from an earlier click stay
            ' on it.
            MsgBox("Please Select the Compresspr.", MsgBoxStyle.OkOnly, "Compressor Sellection")
        ElseIf CmbxRef.SelectedIndex < 0 Then
            ' With no refrigerant chosen, the refrigerant Select Case blocks below would match no
            ' Case, and CmbxRef.SelectedItem would be Nothing when Txt5 is filled. The click
            ' therefore stops here, before any of that runs.
            MsgBox("Please Select the Refrigerant.", MsgBoxStyle.OkOnly, "Refrigerant Selection")
        Else
            ' ArrCond is indexed (ambient S, family, model). The first index is the same S as the
            ' compressor tables, and capacity falls as S rises, for example 6.7, 5.5 and 4.3 for
            ' model 0. The family is 0 for the 4xxx models and 1 for the 5xxx models. Family 0
            ' ascends in table order, so its first fit is also its smallest fit.
            ArrCond(0, 0, 0) = 6.7
            ' For model 0 the three bands step down by exactly 1.2 each, 6.7 to 5.5 to 4.3. Every
            ' family 0 model likewise loses capacity from S = 0 to S = 2, which pushes warmer
            ' bands towards larger models.
            ArrCond(1, 0, 0) = 5.5
            ArrCond(2, 0, 0) = 4.3
            ' TxtCond is indexed (family, model, field), in a different order from ArrCond.
            ' TxtCond(f, k, *) describes the same model as ArrCond(*, f, k). Field 0 is the model
            ' name, and field 3 is the same length text for the whole family.
            TxtCond(0, 0, 0) = "HCS-4135"
            ' The six TxtCond fields of a model are stored as text, and no code in this handler
            ' reads TxtCond again. Editing fields 1 to 5 therefore never changes which model the
            ' loops choose; only the ArrCond values do.
            TxtCond(0, 0, 1) = "7.1"
            TxtCond(0, 0, 2) = "11"
            TxtCond(0, 0, 3) = "42 cm"
            ' Within family 0, field 4 is 1 for models 0 to 2, 2 for models 3 to 5 and 4 for
            ' models 6 to 8. Inside each group of three, field 5 falls, for example 3900, 3700 and
            ' 3500.
            TxtCond(0, 0, 4) = "1"
            TxtCond(0, 0, 5) = "3900"
            ArrCond(0, 0, 1) = 8.5
            ' Worked example of the band effect: HeatRej 7.5 with poi 0.97 and Zarib 1 gives a
            ' window of 7.275 to 9.75. At S = 0 model 0 (6.7) fails and model 1 (8.5) is taken. At
            ' S = 1 model 1 holds only 7 and fails too, so model 2 (8) is taken.
            ArrCond(1, 0, 1) = 7
            ArrCond(2, 0, 1) = 5.5
            TxtCond(0, 1, 0) = "HCS-4140"
            TxtCond(0, 1, 1) = "9"
            TxtCond(0, 1, 2) = "17"
            TxtCond(0, 1, 3) = "42 cm"
            TxtCond(0, 1, 4) = "1"
            TxtCond(0, 1, 5) = "3700"
            ArrCond(0, 0, 2) = 9.7
            ArrCond(1, 0, 2) = 8
            ArrCond(2, 0, 2) = 6.4
            TxtCond(0, 2, 0) = "HCS-4145"
            TxtCond(0, 2, 1) = "10.1"
            TxtCond(0, 2, 2) = "22"
            TxtCond(0, 2, 3) = "42 cm"
            TxtCond(0, 2, 4) = "1"
            TxtCond(0, 2, 5) = "3500"
            ' The refrigerant factor divides these values in the loops and leaves the stored value
            ' unchanged. With index 2 (0.97) this S = 0 entry is searched as about 12.58, and with
            ' index 1 (1.03) as about 11.84.
            ArrCond(0, 0, 3) = 12.2
            ArrCond(1, 0, 3) = 10.5
            ArrCond(2, 0, 3) = 8.7
            TxtCond(0, 3, 0) = "HCS-4235"
            TxtCond(0, 3, 1) = "14.2"
            TxtCond(0, 3, 2) = "22"
            TxtCond(0, 3, 3) = "42 cm"
            TxtCond(0, 3, 4) = "2"
            TxtCond(0, 3, 5) = "7800"
            ArrCond(0, 0, 4) = 16
            ArrCond(1, 0, 4) = 13.7
            ArrCond(2, 0, 4) = 11.2
            TxtCond(0, 4, 0) = "HCS-4240"
            TxtCond(0, 4, 1) = "18.1"
            TxtCond(0, 4, 2) = "34"
            TxtCond(0, 4, 3) = "42 cm"
            TxtCond(0, 4, 4) = "2"
            TxtCond(0, 4, 5) = "7400"
            ArrCond(0, 0, 5) = 18.6
            ArrCond(1, 0, 5) = 15.7
            ArrCond(2, 0, 5) = 12.7
            TxtCond(0, 5, 0) = "HCS-4245"
            TxtCond(0, 5, 1) = "20.4"
            TxtCond(0, 5, 2) = "45"
            TxtCond(0, 5, 3) = "42 cm"
            TxtCond(0, 5, 4) = "2"
            TxtCond(0, 5, 5) = "7000"
            ' Between model 5 and model 6 the S = 0 value jumps from 18.6 to 24.8. HeatRej 14.5
            ' with poi 0.97 (window about 14.07 to 18.85) takes model 4 (16) first, then model 5
            ' (18.6) under the 1.5 bound of 21.75, and never reaches model 6.
            ArrCond(0, 0, 6) = 24.8
            ArrCond(1, 0, 6) = 21.3
            ArrCond(2, 0, 6) = 17.5
            TxtCond(0, 6, 0) = "HCS-4435"
            TxtCond(0, 6, 1) = "28.7"
            TxtCond(0, 6, 2) = "45"
            TxtCond(0, 6, 3) = "42 cm"
            TxtCond(0, 6, 4) = "4"
            TxtCond(0, 6, 5) = "15600"
            ArrCond(0, 0, 7) = 32.4
            ArrCond(1, 0, 7) = 27.6
            ArrCond(2, 0, 7) = 22.5
            TxtCond(0, 7, 0) = "HCS-4440"
            TxtCond(0, 7, 1) = "36.3"
            TxtCond(0, 7, 2) = "67"
            TxtCond(0, 7, 3) = "42 cm"
            TxtCond(0, 7, 4) = "4"
            TxtCond(0, 7, 5) = "14800"
            ' Model 8 is the largest of family 0. At S = 0 with Zarib 1 and poi 0.97, a first
            ' family 0 offer needs HeatRej above about 5.15, so that 1.3 times it exceeds 6.7. It
            ' also needs HeatRej below about 38.56, so that 0.97 times it stays under 37.4.
            ArrCond(0, 0, 8) = 37.4
            ArrCond(1, 0, 8) = 31.6
            ArrCond(2, 0, 8) = 25.6
            TxtCond(0, 8, 0) = "HCS-4445"
            TxtCond(0, 8, 1) = "40.8"
            TxtCond(0, 8, 2) = "90"
            TxtCond(0, 8, 3) = "42 cm"
            TxtCond(0, 8, 4) = "4"
            TxtCond(0, 8, 5) = "14000"

            ' Family 1 holds models 0 to 18 and family 0 holds models 0 to 8. These counts are the
            ' end bounds of the search loops below, so a new model needs its loop bound and its
            ' Select Case range raised with it.
            ArrCond(0, 1, 0) = 11.9
            ' Family 1 begins above most of family 0. At S = 0 with Zarib 1, its smallest value of
            ' 11.9 needs HeatRej above about 9.15 before the 1.3 window can reach it, so below
            ' that only family 0 can make an offer.
            ArrCond(1, 1, 0) = 10.3
            ArrCond(2, 1, 0) = 8.5
            TxtCond(1, 0, 0) = "HCS-5155"
            TxtCond(1, 0, 1) = "13.8"
            TxtCond(1, 0, 2) = "22"
            TxtCond(1, 0, 3) = "50 cm"
            TxtCond(1, 0, 4) = "1"
            TxtCond(1, 0, 5) = "7950"
            ' The families overlap. At S = 0 this 15.9 sits just below 16 for family 0 model 4, so
            ' one HeatRej can bring offers from both searches, as many as four in total.
            ArrCond(0, 1, 1) = 15.9
            ArrCond(1, 1, 1) = 13.5
            ArrCond(2, 1, 1) = 11
            TxtCond(1, 1, 0) = "HCS-5160"
            TxtCond(1, 1, 1) = "18.1"
            TxtCond(1, 1, 2) = "34"
            TxtCond(1, 1, 3) = "50 cm"
            TxtCond(1, 1, 4) = "1"
            TxtCond(1, 1, 5) = "7650"
            ArrCond(0, 1, 2) = 18.7
            ArrCond(1, 1, 2) = 15.8
            ArrCond(2, 1, 2) = 12.8
            TxtCond(1, 2, 0) = "HCS-5165"
            TxtCond(1, 2, 1) = "21.4"
            TxtCond(1, 2, 2) = "45"
            TxtCond(1, 2, 3) = "50 cm"
            TxtCond(1, 2, 4) = "1"
            TxtCond(1, 2, 5) = "7350"
            ArrCond(0, 1, 3) = 22
            ArrCond(1, 1, 3) = 18.4
            ArrCond(2, 1, 3) = 14.8
            TxtCond(1, 3, 0) = "HCS-5170"
            TxtCond(1, 3, 1) = "26.2"
            TxtCond(1, 3, 2) = "67"
            TxtCond(1, 3, 3) = "50 cm"
            TxtCond(1, 3, 4) = "1"
            TxtCond(1, 3, 5) = "6900"
            ' At S = 0 index 4 (24.4) sits just under family 0 model 6 (24.8), another point where
            ' both families can offer almost the same capacity.
            ArrCond(0, 1, 4) = 24.4
            ArrCond(1, 1, 4) = 20.9
            ArrCond(2, 1, 4) = 17.1
            TxtCond(1, 4, 0) = "HCS-5255"
            TxtCond(1, 4, 1) = "28"
            TxtCond(1, 4, 2) = "45"
            TxtCond(1, 4, 3) = "50 cm"
            TxtCond(1, 4, 4) = "2"
            TxtCond(1, 4, 5) = "15900"
            ArrCond(0, 1, 5) = 32.3
            ArrCond(1, 1, 5) = 27.4
            ArrCond(2, 1, 5) = 22.3
            TxtCond(1, 5, 0) = "HCS-5260"
            TxtCond(1, 5, 1) = "36.5"
            TxtCond(1, 5, 2) = "67"
            TxtCond(1, 5, 3) = "50 cm"
            TxtCond(1, 5, 4) = "2"
            TxtCond(1, 5, 5) = "15300"
            ArrCond(0, 1, 6) = 37.8
            ArrCond(1, 1, 6) = 31.9
            ArrCond(2, 1, 6) = 25.8
            TxtCond(1, 6, 0) = "HCS-5265"
            TxtCond(1, 6, 1) = "43"
            TxtCond(1, 6, 2) = "90"
            TxtCond(1, 6, 3) = "50 cm"
            TxtCond(1, 6, 4) = "2"
            TxtCond(1, 6, 5) = "14700"
            ArrCond(0, 1, 7) = 44.4
            ArrCond(1, 1, 7) = 37.1
            ArrCond(2, 1, 7) = 29.8
            TxtCond(1, 7, 0) = "HCS-5270"
            TxtCond(1, 7, 1) = "52.6"
            TxtCond(1, 7, 2) = "134"
            TxtCond(1, 7, 3) = "50 cm"
            TxtCond(1, 7, 4) = "2"
            TxtCond(1, 7, 5) = "13800"
            ' At S = 0 indexes 8 to 10 climb 48.7, 57.1 and 66.9, steps of about 9, before the
            ' drop back at index 11.
            ArrCond(0, 1, 8) = 48.7
            ArrCond(1, 1, 8) = 41.4
            ArrCond(2, 1, 8) = 33.6
            TxtCond(1, 8, 0) = "HCS-5360"
            TxtCond(1, 8, 1) = "55"
            TxtCond(1, 8, 2) = "101"
            TxtCond(1, 8, 3) = "50 cm"
            TxtCond(1, 8, 4) = "3"
            TxtCond(1, 8, 5) = "22950"
            ArrCond(0, 1, 9) = 57.1
            ArrCond(1, 1, 9) = 48.1
            ArrCond(2, 1, 9) = 38.9
            TxtCond(1, 9, 0) = "HCS-5365"
            TxtCond(1, 9, 1) = "65"
            TxtCond(1, 9, 2) = "134"
            TxtCond(1, 9, 3) = "50 cm"
            TxtCond(1, 9, 4) = "3"
            TxtCond(1, 9, 5) = "22050"
            ' Worked example of the out of order pair: HeatRej 58 with poi 1, S = 0 and Zarib 1
            ' gives a window of 58 to 75.4. Index 9 (57.1) fails and this 66.9 is the first fit.
            ' The second search starts at index 11 with an upper bound of 87, so 64.5 becomes the
            ' second offer, smaller than the first.
            ArrCond(0, 1, 10) = 66.9
            ArrCond(1, 1, 10) = 55.8
            ArrCond(2, 1, 10) = 44.8
            TxtCond(1, 10, 0) = "HCS-5370"
            TxtCond(1, 10, 1) = "79.4"
            TxtCond(1, 10, 2) = "202"
            TxtCond(1, 10, 3) = "50 cm"
            TxtCond(1, 10, 4) = "3"
            TxtCond(1, 10, 5) = "20700"
            ' Family 1 capacities are not in ascending order: index 11 (64.5) is below index 10
            ' (66.9), and index 17 (131.3) is below index 16 (133.7). The searches take the first
            ' fit in table order, so that fit is not always the smallest in this family.
            ArrCond(0, 1, 11) = 64.5
            ArrCond(1, 1, 11) = 54.8
            ArrCond(2, 1, 11) = 44.6
            TxtCond(1, 11, 0) = "HCS-5460"
            TxtCond(1, 11, 1) = "73.2"
            TxtCond(1, 11, 2) = "134"
            TxtCond(1, 11, 3) = "50 cm"
            TxtCond(1, 11, 4) = "4"
            TxtCond(1, 11, 5) = "30600"
            ArrCond(0, 1, 12) = 75.6
            ArrCond(1, 1, 12) = 63.8
            ArrCond(2, 1, 12) = 51.6
            TxtCond(1, 12, 0) = "HCS-5465"
            TxtCond(1, 12, 1) = "85.7"
            TxtCond(1, 12, 2) = "179"
            TxtCond(1, 12, 3) = "50 cm"
            TxtCond(1, 12, 4) = "4"
            TxtCond(1, 12, 5) = "29400"
            ArrCond(0, 1, 13) = 88.8
            ArrCond(1, 1, 13) = 74.2
            ArrCond(2, 1, 13) = 59.6
            TxtCond(1, 13, 0) = "HCS-5470"
            TxtCond(1, 13, 1) = "105.2"
            TxtCond(1, 13, 2) = "269"
            TxtCond(1, 13, 3) = "50 cm"
            TxtCond(1, 13, 4) = "4"
            TxtCond(1, 13, 5) = "27600"
            ' Worked example: HeatRej 80 with poi 1 at S = 0 gives a window of 80 to 104. Index 12
            ' (75.6) fails and index 13 (88.8) is the first offer. Under the 1.5 bound of 120,
            ' this 97.4 is then the second.
            ArrCond(0, 1, 14) = 97.4
            ArrCond(1, 1, 14) = 82.7
            ArrCond(2, 1, 14) = 67.1
            TxtCond(1, 14, 0) = "HCS-5660"
            TxtCond(1, 14, 1) = "110"
            TxtCond(1, 14, 2) = "202"
            TxtCond(1, 14, 3) = "50 cm"
            TxtCond(1, 14, 4) = "6"
            TxtCond(1, 14, 5) = "45900"
            ArrCond(0, 1, 15) = 114.1
            ArrCond(1, 1, 15) = 96.2
            ArrCond(2, 1, 15) = 77.7
            TxtCond(1, 15, 0) = "HCS-5665"
            TxtCond(1, 15, 1) = "130"
            TxtCond(1, 15, 2) = "269"
            TxtCond(1, 15, 3) = "50 cm"
            TxtCond(1, 15, 4) = "6"
            TxtCond(1, 15, 5) = "44100"
            ArrCond(0, 1, 16) = 133.7
            ArrCond(1, 1, 16) = 111.6
            ArrCond(2, 1, 16) = 89.5
            TxtCond(1, 16, 0) = "HCS-5670"
            TxtCond(1, 16, 1) = "160"
            TxtCond(1, 16, 2) = "403"
            TxtCond(1, 16, 3) = "50 cm"
            TxtCond(1, 16, 4) = "6"
            TxtCond(1, 16, 5) = "41400"
            ArrCond(0, 1, 17) = 131.3
            ArrCond(1, 1, 17) = 111.2
            ' In the warmest band the pair is in order again: 90.1 here is above 89.5 for index
            ' 16, while at S = 0 and S = 1 index 17 is below index 16.
            ArrCond(2, 1, 17) = 90.1
            TxtCond(1, 17, 0) = "HCS-5860"
            TxtCond(1, 17, 1) = "146.5"
            TxtCond(1, 17, 2) = "268"
            TxtCond(1, 17, 3) = "50 cm"
            TxtCond(1, 17, 4) = "8"
            TxtCond(1, 17, 5) = "61200"
            ' Index 18 is the largest of family 1 in every band. At S = 0 with Zarib 1 and poi
            ' 0.97, no first family 1 offer exists once HeatRej reaches about 158.1, where 0.97
            ' times it passes 153.4. Family 0 is far smaller, so no offer is made at all.
            ArrCond(0, 1, 18) = 153.4
            ArrCond(1, 1, 18) = 129.1
            ArrCond(2, 1, 18) = 104.1
            TxtCond(1, 18, 0) = "HCS-5865"
            TxtCond(1, 18, 1) = "171.5"
            TxtCond(1, 18, 2) = "358"
            TxtCond(1, 18, 3) = "50 cm"
            TxtCond(1, 18, 4) = "8"
            TxtCond(1, 18, 5) = "58800"

            ' The compressor tables are indexed (y, v, S). y is the compressor row picked by
            ' CmbxCompMdl_Cond.SelectedIndex. v is the application: 0 for over-zero room, 1 for
            ' below-zero room, 2 for air conditioning. S is the ambient band, 0 to 2. Rows for v =
            ' 1 are numbered on their own: here they run to 32, while v = 0 and v = 2 run to 27.
            ' The same y therefore names different rows per application.
            ArrDWMC(0, 2, 0) = 6.2
            ' Worked example of the bands for one compressor, with row 0, v = 2, refrigerant 0,
            ' Zarib 1 and poi 1. At S = 0 HeatRej is 6.2, the window is 6.2 to 8.06, and family 0
            ' model 0 (6.7) is offered. At S = 2 the row gives 5.7 and a window of 5.7 to 7.41, so
            ' model 2 (6.4) is the first fit, because condenser capacity falls faster with S than
            ' this heat rejection does.
            ArrDWMC(0, 2, 1) = 5.9
            ArrDWMC(0, 2, 2) = 5.7
            ArrDWMC(0, 0, 0) = 6
            ArrDWMC(0, 0, 1) = 5.9
            ArrDWMC(0, 0, 2) = 5.8
            ArrDWMC(0, 1, 0) = 5.2
            ArrDWMC(0, 1, 1) = 4.3
            ' This row falls steeply with S. At S = 2, 2.97 times 1.142 is about 3.39 and the
            ' window is about 3.49 to 4.41, so family 0 model 0 (4.3) is offered. Model 1 (5.5) is
            ' above the 1.5 bound of about 5.09, so there is no second family 0 offer.
            ArrDWMC(0, 1, 2) = 2.97

            ' The order in which these blocks are written has no effect; only the three indexes
            ' place a value. Here row 1 for v = 1 is written ahead of row 1 for the other two
            ' applications.
            ArrDWMC(1, 1, 0) = 5.4
            ArrDWMC(1, 1, 1) = 4.5
            ArrDWMC(1, 1, 2) = 4.4
            ArrDWMC(1, 2, 0) = 9.8
            ArrDWMC(1, 2, 1) = 9.3
            ArrDWMC(1, 2, 2) = 8.9
            ArrDWMC(1, 0, 0) = 7.7
            ArrDWMC(1, 0, 1) = 7.3
            ArrDWMC(1, 0, 2) = 6.7

            ArrDWMC(2, 1, 0) = 4.55
            ' In this row the S = 1 value, 5, is above the S = 0 value, 4.55. After RB 1.142 that
            ' is about 5.71 against 5.20, so for this compressor the middle band asks for more
            ' capacity than the cool one.
            ArrDWMC(2, 1, 1) = 5
            ArrDWMC(2, 1, 2) = 4.11
            ' In this stretch two v = 1 rows are written beside each row of the other
            ' applications, here rows 2 and 3 beside row 2. The same y therefore already names
            ' different compressors for v = 1 than for v = 0 and v = 2.
            ArrDWMC(3, 1, 0) = 6.32
            ArrDWMC(3, 1, 1) = 6.12
            ArrDWMC(3, 1, 2) = 5.92
            ArrDWMC(2, 2, 0) = 15
            ArrDWMC(2, 2, 1) = 14.3
            ArrDWMC(2, 2, 2) = 13.7
            ArrDWMC(2, 0, 0) = 11.6
            ArrDWMC(2, 0, 1) = 11
            ArrDWMC(2, 0, 2) = 10.5

            ArrDWMC(4, 1, 0) = 7.29
            ArrDWMC(4, 1, 1) = 6.3
            ArrDWMC(4, 1, 2) = 6.55
            ArrDWMC(5, 1, 0) = 9.22
            ArrDWMC(5, 1, 1) = 8.55
            ArrDWMC(5, 1, 2) = 8.54
            ArrDWMC(3, 2, 0) = 18.8
            ArrDWMC(3, 2, 1) = 17.9
            ArrDWMC(3, 2, 2) = 17.1
            ArrDWMC(3, 0, 0) = 14.6
            ArrDWMC(3, 0, 1) = 13.8
            ArrDWMC(3, 0, 2) = 13

            ArrDWMC(6, 1, 0) = 9.18
            ArrDWMC(6, 1, 1) = 8.55
            ArrDWMC(6, 1, 2) = 8.47
            ArrDWMC(7, 1, 0) = 11.91
            ArrDWMC(7, 1, 1) = 11.2
            ArrDWMC(7, 1, 2) = 10
            ArrDWMC(4, 2, 0) = 23.7
            ArrDWMC(4, 2, 1) = 22.9
            ArrDWMC(4, 2, 2) = 22
            ArrDWMC(4, 0, 0) = 16.2
            ArrDWMC(4, 0, 1) = 16.1
            ' This 16.8 at S = 2 is above the 16.2 at S = 0. With v = 0 and refrigerant 0 it gives
            ' a window of 16.296 to 21.84. Family 0 takes model 6 (17.5), then model 7 (22.5)
            ' under the 1.5 bound of 25.2. Family 1 takes index 4 (17.1), then index 5 (22.3), so
            ' all four offers are filled.
            ArrDWMC(4, 0, 2) = 16.8

            ArrDWMC(8, 1, 0) = 11
            ArrDWMC(8, 1, 1) = 10.5
            ArrDWMC(8, 1, 2) = 9.85
            ArrDWMC(9, 1, 0) = 13.01
            ArrDWMC(9, 1, 1) = 12.63
            ArrDWMC(9, 1, 2) = 10
            ArrDWMC(5, 2, 0) = 30.7
            ArrDWMC(5, 2, 1) = 29.1
            ArrDWMC(5, 2, 2) = 27.5
            ArrDWMC(5, 0, 0) = 24.1
            ArrDWMC(5, 0, 1) = 21.4
            ArrDWMC(5, 0, 2) = 21.6

            ArrDWMC(10, 1, 0) = 14.7
            ArrDWMC(10, 1, 1) = 12.63
            ArrDWMC(10, 1, 2) = 12.75
            ArrDWMC(6, 2, 0) = 33.6
            ArrDWMC(6, 2, 1) = 32.4
            ArrDWMC(6, 2, 2) = 31.2
            ArrDWMC(6, 0, 0) = 25
            ArrDWMC(6, 0, 1) = 24.5
            ArrDWMC(6, 0, 2) = 22.8

            ArrDWMC(11, 1, 0) = 14.6
            ArrDWMC(11, 1, 1) = 12.6
            ArrDWMC(11, 1, 2) = 12.75
            ArrDWMC(7, 2, 0) = 39.9
            ArrDWMC(7, 2, 1) = 38.5
            ArrDWMC(7, 2, 2) = 37.2
            ArrDWMC(7, 0, 0) = 30.4
            ArrDWMC(7, 0, 1) = 29.4
            ArrDWMC(7, 0, 2) = 28.4

            ArrDWMC(12, 1, 0) = 24.55
            ArrDWMC(12, 1, 1) = 22
            ArrDWMC(12, 1, 2) = 22.55
            ArrDWMC(8, 2, 0) = 54.2
            ArrDWMC(8, 2, 1) = 52.4
            ArrDWMC(8, 2, 2) = 50.7
            ArrDWMC(8, 0, 0) = 41.8
            ArrDWMC(8, 0, 1) = 40.4
            ArrDWMC(8, 0, 2) = 40.1

            ArrDWMC(13, 1, 0) = 25.05
            ArrDWMC(13, 1, 1) = 22
            ArrDWMC(13, 1, 2) = 22.65
            ArrDWMC(9, 2, 0) = 60.6
            ArrDWMC(9, 2, 1) = 58.5
            ArrDWMC(9, 2, 2) = 56.3
            ArrDWMC(9, 0, 0) = 45.7
            ArrDWMC(9, 0, 1) = 45
            ArrDWMC(9, 0, 2) = 43.3

            ' From row 10 to row 16 these blocks hold only v = 0 and v = 2. The v = 1 rows resume
            ' at 14, written beside row 17 of the others further down.
            ArrDWMC(10, 2, 0) = 77.5
            ArrDWMC(10, 2, 1) = 75
            ArrDWMC(10, 2, 2) = 72.5
            ArrDWMC(10, 0, 0) = 58.6
            ArrDWMC(10, 0, 1) = 56.3
            ArrDWMC(10, 0, 2) = 52.6

            ArrDWMC(11, 2, 0) = 92
            ArrDWMC(11, 2, 1) = 89
            ArrDWMC(11, 2, 2) = 85.8
            ArrDWMC(11, 0, 0) = 70.3
            ArrDWMC(11, 0, 1) = 67.8
            ArrDWMC(11, 0, 2) = 65.2

            ' Worked example with v = 2, S = 0 and Zarib 1: 112.5 gives a window of 112.5 to
            ' 146.25. Index 14 (97.4) fails and index 15 (114.1) is the first family 1 offer.
            ' Under the 1.5 bound of 168.75, index 16 (133.7) is the second.
            ArrDWMC(12, 2, 0) = 112.5
            ArrDWMC(12, 2, 1) = 109
            ArrDWMC(12, 2, 2) = 105.5
            ArrDWMC(12, 0, 0) = 87.3
            ArrDWMC(12, 0, 1) = 85
            ArrDWMC(12, 0, 2) = 80

            ArrDWMC(13, 2, 0) = 134.5
            ArrDWMC(13, 2, 1) = 130
            ArrDWMC(13, 2, 2) = 125.5
            ArrDWMC(13, 0, 0) = 100.3
            ArrDWMC(13, 0, 1) = 99
            ArrDWMC(13, 0, 2) = 92.2

            ' A value this large finds nothing. With v = 2 and poi 1, 195.5 needs a capacity above
            ' 195.5, while the largest entry in either family is 153.4, so PorCond is never called
            ' and the form opens with the conditions alone.
            ArrDWMC(14, 2, 0) = 195.5
            ArrDWMC(14, 2, 1) = 189
            ArrDWMC(14, 2, 2) = 182.5
            ArrDWMC(14, 0, 0) = 149.5
            ArrDWMC(14, 0, 1) = 144.5
            ArrDWMC(14, 0, 2) = 139.5

            ArrDWMC(15, 2, 0) = 222
            ArrDWMC(15, 2, 1) = 215
            ArrDWMC(15, 2, 2) = 208
            ArrDWMC(15, 0, 0) = 169.5
            ArrDWMC(15, 0, 1) = 164
            ArrDWMC(15, 0, 2) = 158.5

            ' Values drop back at row 16, from 222 at row 15 to 17.9, so row number does not
            ' follow size. Only the combo list order ties a row to a compressor.
            ArrDWMC(16, 2, 0) = 17.9
            ArrDWMC(16, 2, 1) = 17.2
            ArrDWMC(16, 2, 2) = 16.5
            ArrDWMC(16, 0, 0) = 13.5
            ArrDWMC(16, 0, 1) = 12.9
            ArrDWMC(16, 0, 2) = 12.3

            ArrDWMC(14, 1, 0) = 7.81
            ArrDWMC(14, 1, 1) = 7.51
            ArrDWMC(14, 1, 2) = 6.25
            ArrDWMC(17, 2, 0) = 20.7
            ArrDWMC(17, 2, 1) = 20
            ArrDWMC(17, 2, 2) = 19.2
            ArrDWMC(17, 0, 0) = 15.7
            ArrDWMC(17, 0, 1) = 15
            ArrDWMC(17, 0, 2) = 13

            ArrDWMC(15, 1, 0) = 8.56
            ArrDWMC(15, 1, 1) = 9.56
            ArrDWMC(15, 1, 2) = 7.56
            ArrDWMC(18, 2, 0) = 25.7
            ArrDWMC(18, 2, 1) = 24.8
            ArrDWMC(18, 2, 2) = 24
            ArrDWMC(18, 0, 0) = 19.5
            ArrDWMC(18, 0, 1) = 18.9
            ArrDWMC(18, 0, 2) = 18.1

            ArrDWMC(16, 1, 0) = 11.77
            ArrDWMC(16, 1, 1) = 10.77
            ArrDWMC(16, 1, 2) = 9.84
            ArrDWMC(19, 2, 0) = 30.4
            ArrDWMC(19, 2, 1) = 29.4
            ArrDWMC(19, 2, 2) = 28.5
            ArrDWMC(19, 0, 0) = 19.3
            ' For row 19 with v = 0, the S = 1 value of 22.7 is above the S = 0 value of 19.3, so
            ' this compressor's heat rejection does not fall steadily with S.
            ArrDWMC(19, 0, 1) = 22.7
            ArrDWMC(19, 0, 2) = 22

            ArrDWMC(17, 1, 0) = 13
            ArrDWMC(17, 1, 1) = 12.63
            ArrDWMC(17, 1, 2) = 12.83
            ArrDWMC(20, 2, 0) = 35.6
            ArrDWMC(20, 2, 1) = 34.4
            ArrDWMC(20, 2, 2) = 33.1
            ArrDWMC(20, 0, 0) = 27.3
            ArrDWMC(20, 0, 1) = 26.3
            ArrDWMC(20, 0, 2) = 25.3

            ArrDWMC(18, 1, 0) = 16.3
            ArrDWMC(18, 1, 1) = 15.62
            ArrDWMC(18, 1, 2) = 15.5
            ArrDWMC(21, 2, 0) = 41.9
            ArrDWMC(21, 2, 1) = 40.5
            ArrDWMC(21, 2, 2) = 39
            ArrDWMC(21, 0, 0) = 32.3
            ArrDWMC(21, 0, 1) = 31.1
            ArrDWMC(21, 0, 2) = 30.7

            ArrDWMC(19, 1, 0) = 19.2
            ArrDWMC(19, 1, 1) = 18.7
            ArrDWMC(19, 1, 2) = 19.2
            ArrDWMC(22, 2, 0) = 55
            ArrDWMC(22, 2, 1) = 53.3
            ArrDWMC(22, 2, 2) = 51.7
            ArrDWMC(22, 0, 0) = 42.8
            ArrDWMC(22, 0, 1) = 41.5
            ArrDWMC(22, 0, 2) = 40

            ArrDWMC(20, 1, 0) = 25.75
            ArrDWMC(20, 1, 1) = 25.2
            ArrDWMC(20, 1, 2) = 24.3
            ArrDWMC(23, 2, 0) = 62.8
            ArrDWMC(23, 2, 1) = 60.8
            ArrDWMC(23, 2, 2) = 58.7
            ArrDWMC(23, 0, 0) = 48.6
            ArrDWMC(23, 0, 1) = 47
            ArrDWMC(23, 0, 2) = 45.9

            ArrDWMC(21, 1, 0) = 28.75
            ArrDWMC(21, 1, 1) = 28.75
            ' All three bands hold 28.75, so for this row only the fall of ArrCond with S moves
            ' the result. After RB 1.142 HeatRej is about 32.83 and the poi 1.03 window is about
            ' 33.82 to 42.68. At S = 0 family 0 offers model 8 (37.4), with no second because
            ' model 8 is its last. Family 1 offers index 6 (37.8), then index 7 (44.4) under about
            ' 49.25.
            ArrDWMC(21, 1, 2) = 28.75
            ArrDWMC(24, 2, 0) = 79.3
            ArrDWMC(24, 2, 1) = 76.9
            ArrDWMC(24, 2, 2) = 74.5
            ArrDWMC(24, 0, 0) = 61.7
            ArrDWMC(24, 0, 1) = 59.8
            ArrDWMC(24, 0, 2) = 57.9

            ArrDWMC(22, 1, 0) = 37.1
            ArrDWMC(22, 1, 1) = 37.1
            ArrDWMC(22, 1, 2) = 34.9
            ArrDWMC(25, 2, 0) = 93.3
            ArrDWMC(25, 2, 1) = 90.3
            ArrDWMC(25, 2, 2) = 87.2
            ArrDWMC(25, 0, 0) = 72.9
            ArrDWMC(25, 0, 1) = 70.6
            ArrDWMC(25, 0, 2) = 69.1

            ArrDWMC(23, 1, 0) = 44.3
            ArrDWMC(23, 1, 1) = 44.3
            ArrDWMC(23, 1, 2) = 41
            ArrDWMC(26, 2, 0) = 119
            ArrDWMC(26, 2, 1) = 115
            ArrDWMC(26, 2, 2) = 111.5
            ArrDWMC(26, 0, 0) = 91.5
            ArrDWMC(26, 0, 1) = 85.2
            ArrDWMC(26, 0, 2) = 86.6

            ArrDWMC(24, 1, 0) = 55.24
            ArrDWMC(24, 1, 1) = 53
            ArrDWMC(24, 1, 2) = 50
            ' Row 27 is the last row for v = 0 and v = 2. With v = 2, S = 0 and Zarib 1, 141 gives
            ' a window of 141 to 183.3, and only family 1 index 18 (153.4) fits. Because that is
            ' the last index, no second family 1 offer follows.
            ArrDWMC(27, 2, 0) = 141
            ArrDWMC(27, 2, 1) = 136.5
            ArrDWMC(27, 2, 2) = 131.5
            ArrDWMC(27, 0, 0) = 109.5
            ArrDWMC(27, 0, 1) = 105.5
            ArrDWMC(27, 0, 2) = 101.5
            ArrDWMC(25, 1, 0) = 64
            ArrDWMC(25, 1, 1) = 62
            ArrDWMC(25, 1, 2) = 60.6

            ' Rows 26 to 32 exist only for v = 1.
            ArrDWMC(26, 1, 0) = 15.05
            ArrDWMC(26, 1, 1) = 12.63
            ArrDWMC(26, 1, 2) = 13.3
            ArrDWMC(27, 1, 0) = 20.1
            ArrDWMC(27, 1, 1) = 20
            ArrDWMC(27, 1, 2) = 19.35
            ArrDWMC(28, 1, 0) = 30.2
            ArrDWMC(28, 1, 1) = 26.5
            ArrDWMC(28, 1, 2) = 28.7
            ArrDWMC(29, 1, 0) = 35.5
            ArrDWMC(29, 1, 1) = 31
            ArrDWMC(29, 1, 2) = 33.5
            ArrDWMC(30, 1, 0) = 48
            ArrDWMC(30, 1, 1) = 45.37
            ArrDWMC(30, 1, 2) = 47
            ArrDWMC(31, 1, 0) = 42.9
            ArrDWMC(31, 1, 1) = 40.48
            ArrDWMC(31, 1, 2) = 35
            ' Row 32 repeats row 30 at S = 0 and S = 1 (48 and 45.37) and differs only at S = 2
            ' (50.3 against 47), so those two rows give the same offers in the first two bands.
            ArrDWMC(32, 1, 0) = 48
            ArrDWMC(32, 1, 1) = 45.37
            ArrDWMC(32, 1, 2) = 50.3

            ' ArrBitzC is the refrigerant index 0 table used when RbtnDWM_Cond is not checked. Its
            ' v = 1 rows run to 28, while v = 0 and v = 2 run to 17.
            ArrBitzC(0, 1, 0) = 3.51
            ArrBitzC(0, 1, 1) = 3.41
            ' Worked example for v = 1: row 0 gives about 4.01 at S = 0 after RB, and a window of
            ' about 4.13 to 5.21. No family 0 value at S = 0 is that small, so no offer is made.
            ' At S = 2 the row gives about 3.78 and a window of about 3.89 to 4.91, so model 0
            ' (4.3) is offered.
            ArrBitzC(0, 1, 2) = 3.31
            ArrBitzC(0, 2, 0) = 8.52
            ArrBitzC(0, 2, 1) = 8.24
            ArrBitzC(0, 2, 2) = 7.98
            ArrBitzC(0, 0, 0) = 6.62
            ArrBitzC(0, 0, 1) = 6.42
            ArrBitzC(0, 0, 2) = 6.23

            ArrBitzC(1, 1, 0) = 4.2
            ArrBitzC(1, 1, 1) = 4.09
            ArrBitzC(1, 1, 2) = 3.97
            ArrBitzC(1, 2, 0) = 10.31
            ArrBitzC(1, 2, 1) = 10.01
            ArrBitzC(1, 2, 2) = 9.72
            ArrBitzC(1, 0, 0) = 8.03
            ArrBitzC(1, 0, 1) = 7.91
            ArrBitzC(1, 0, 2) = 7.79

            ArrBitzC(2, 1, 0) = 4.77
            ArrBitzC(2, 1, 1) = 4.62
            ArrBitzC(2, 1, 2) = 4.47
            ArrBitzC(2, 2, 0) = 14.7
            ArrBitzC(2, 2, 1) = 14.29
            ArrBitzC(2, 2, 2) = 13.83
            ArrBitzC(2, 0, 0) = 11.45
            ArrBitzC(2, 0, 1) = 11.06
            ArrBitzC(2, 0, 2) = 10.67

            ArrBitzC(3, 1, 0) = 6.66
            ArrBitzC(3, 1, 1) = 6.33
            ArrBitzC(3, 1, 2) = 6.03
            ArrBitzC(3, 2, 0) = 18.22
            ArrBitzC(3, 2, 1) = 17.69
            ArrBitzC(3, 2, 2) = 17.1
            ArrBitzC(3, 0, 0) = 14.24
            ArrBitzC(3, 0, 1) = 13.72
            ArrBitzC(3, 0, 2) = 13.2

            ArrBitzC(4, 1, 0) = 8.37
            ArrBitzC(4, 1, 1) = 7.94
            ArrBitzC(4, 1, 2) = 7.51
            ArrBitzC(4, 2, 0) = 20.5
            ArrBitzC(4, 2, 1) = 19.99
            ArrBitzC(4, 2, 2) = 19.38
            ArrBitzC(4, 0, 0) = 15.9
            ArrBitzC(4, 0, 1) = 15.45
            ArrBitzC(4, 0, 2) = 14.89

            ArrBitzC(5, 1, 0) = 9.12
            ArrBitzC(5, 1, 1) = 8.72
            ArrBitzC(5, 1, 2) = 8.33
            ArrBitzC(5, 2, 0) = 25.4
            ArrBitzC(5, 2, 1) = 24.7
            ArrBitzC(5, 2, 2) = 23.9
            ArrBitzC(5, 0, 0) = 19.71
            ArrBitzC(5, 0, 1) = 19.06
            ArrBitzC(5, 0, 2) = 18.42

            ArrBitzC(6, 1, 0) = 11.37
            ArrBitzC(6, 1, 1) = 10.87
            ArrBitzC(6, 1, 2) = 10.37
            ArrBitzC(7, 1, 0) = 16.8
            ArrBitzC(7, 1, 1) = 16.12
            ArrBitzC(7, 1, 2) = 15.45
            ArrBitzC(6, 2, 0) = 30.6
            ArrBitzC(6, 2, 1) = 29.7
            ArrBitzC(6, 2, 2) = 28.8
            ArrBitzC(6, 0, 0) = 23.72
            ArrBitzC(6, 0, 1) = 22.97
            ArrBitzC(6, 0, 2) = 22.23

            ArrBitzC(8, 1, 0) = 13.76
            ArrBitzC(8, 1, 1) = 13.2
            ArrBitzC(8, 1, 2) = 12.64
            ArrBitzC(7, 2, 0) = 40.1
            ArrBitzC(7, 2, 1) = 38.7
            ArrBitzC(7, 2, 2) = 37.4
            ArrBitzC(7, 0, 0) = 31.02
            ArrBitzC(7, 0, 1) = 29.94
            ArrBitzC(7, 0, 2) = 28.86
            ArrBitzC(9, 1, 0) = 17.9
            ArrBitzC(9, 1, 1) = 17.22
            ArrBitzC(9, 1, 2) = 16.54
            ArrBitzC(10, 1, 0) = 24.7
            ArrBitzC(10, 1, 1) = 24.25
            ArrBitzC(10, 1, 2) = 23.81

            ArrBitzC(8, 2, 0) = 48.2
            ArrBitzC(8, 2, 1) = 46.7
            ArrBitzC(8, 2, 2) = 45.1
            ArrBitzC(8, 0, 0) = 40.35
            ArrBitzC(8, 0, 1) = 37.62
            ArrBitzC(8, 0, 2) = 34.89

            ArrBitzC(11, 1, 0) = 21.69
            ArrBitzC(11, 1, 1) = 20.9
            ArrBitzC(11, 1, 2) = 20.12
            ArrBitzC(9, 2, 0) = 57.5
            ArrBitzC(9, 2, 1) = 55.6
            ArrBitzC(9, 2, 2) = 53.6
            ArrBitzC(9, 0, 0) = 44.35
            ArrBitzC(9, 0, 1) = 42.82
            ArrBitzC(9, 0, 2) = 41.3

            ArrBitzC(12, 1, 0) = 25.46
            ArrBitzC(12, 1, 1) = 24.51
            ArrBitzC(12, 1, 2) = 23.57
            ArrBitzC(13, 1, 0) = 37.33
            ArrBitzC(13, 1, 1) = 36.28
            ArrBitzC(13, 1, 2) = 35.24

            ArrBitzC(10, 2, 0) = 67.2
            ArrBitzC(10, 2, 1) = 65
            ArrBitzC(10, 2, 2) = 62.8
            ArrBitzC(10, 0, 0) = 51.82
            ArrBitzC(10, 0, 1) = 50.08
            ArrBitzC(10, 0, 2) = 48.34

            ArrBitzC(14, 1, 0) = 29.92
            ArrBitzC(14, 1, 1) = 28.71
            ArrBitzC(14, 1, 2) = 27.51
            ArrBitzC(15, 1, 0) = 42.91
            ArrBitzC(15, 1, 1) = 41.86
            ArrBitzC(15, 1, 2) = 40.82

            ArrBitzC(16, 1, 0) = 48.6
            ArrBitzC(16, 1, 1) = 47.24
            ArrBitzC(16, 1, 2) = 45.89
            ArrBitzC(11, 2, 0) = 84.3
            ArrBitzC(11, 2, 1) = 81.9
            ArrBitzC(11, 2, 2) = 79.6
            ArrBitzC(11, 0, 0) = 64.82
            ArrBitzC(11, 0, 1) = 63.07
            ArrBitzC(11, 0, 2) = 61.32

            ' Row 17 for v = 1 (37.17) is below row 16 (48.6), so the v = 1 rows of this table are
            ' not in order of size either.
            ArrBitzC(17, 1, 0) = 37.17
            ArrBitzC(17, 1, 1) = 36.12
            ArrBitzC(17, 1, 2) = 35.1
            ArrBitzC(12, 2, 0) = 97.2
            ArrBitzC(12, 2, 1) = 94.5
            ArrBitzC(12, 2, 2) = 91.8
            ArrBitzC(12, 0, 0) = 74.73
            ArrBitzC(12, 0, 1) = 72.7
            ArrBitzC(12, 0, 2) = 70.67

            ArrBitzC(18, 1, 0) = 43.01
            ArrBitzC(18, 1, 1) = 41.89
            ArrBitzC(18, 1, 2) = 40.78

            ArrBitzC(19, 1, 0) = 64.37
            ArrBitzC(19, 1, 1) = 62.79
            ArrBitzC(19, 1, 2) = 61.21
            ArrBitzC(13, 2, 0) = 126.6
            ArrBitzC(13, 2, 1) = 123
            ArrBitzC(13, 2, 2) = 119.5
            ArrBitzC(13, 0, 0) = 97.34
            ArrBitzC(13, 0, 1) = 94.72
            ArrBitzC(13, 0, 2) = 92.1

            ArrBitzC(20, 1, 0) = 55.82
            ArrBitzC(20, 1, 1) = 54.25
            ArrBitzC(20, 1, 2) = 52.69
            ArrBitzC(14, 2, 0) = 145.9
            ArrBitzC(14, 2, 1) = 141.7
            ArrBitzC(14, 2, 2) = 137.8
            ArrBitzC(14, 0, 0) = 112.1
            ArrBitzC(14, 0, 1) = 109.1
            ArrBitzC(14, 0, 2) = 106.1

            ArrBitzC(21, 1, 0) = 64.55
            ArrBitzC(21, 1, 1) = 62.85
            ArrBitzC(21, 1, 2) = 61.16
            ArrBitzC(22, 1, 0) = 77.1
            ArrBitzC(22, 1, 1) = 75.52
            ArrBitzC(22, 1, 2) = 73.95
            ArrBitzC(15, 2, 0) = 173.8
            ArrBitzC(15, 2, 1) = 169.1
            ArrBitzC(15, 2, 2) = 164.5
            ArrBitzC(15, 0, 0) = 133.8
            ArrBitzC(15, 0, 1) = 130.5
            ArrBitzC(15, 0, 2) = 127.2

            ArrBitzC(23, 1, 0) = 77.5
            ArrBitzC(23, 1, 1) = 75.8
            ArrBitzC(23, 1, 2) = 74.1
            ArrBitzC(16, 2, 0) = 217
            ArrBitzC(16, 2, 1) = 213
            ArrBitzC(16, 2, 2) = 207
            ArrBitzC(16, 0, 0) = 172.6
            ArrBitzC(16, 0, 1) = 168.6
            ArrBitzC(16, 0, 2) = 164.6
            ' Row 17 is the last row for v = 0 and v = 2 in this table. With v = 2 its values of
            ' 251, 245 and 239 are above the largest family 1 value in each band, so this row gets
            ' no offer in any band.
            ArrBitzC(17, 2, 0) = 251
            ArrBitzC(17, 2, 1) = 245
            ArrBitzC(17, 2, 2) = 239
            ArrBitzC(17, 0, 0) = 197.1
            ArrBitzC(17, 0, 1) = 191.95
            ArrBitzC(17, 0, 2) = 186.8

            ' Rows 24 to 28 exist only for v = 1. Row 24 (31.39) is below row 23 (77.5), so row
            ' number and size part ways here as well.
            ArrBitzC(24, 1, 0) = 31.39
            ArrBitzC(24, 1, 1) = 31.07
            ArrBitzC(24, 1, 2) = 30.76
            ArrBitzC(25, 1, 0) = 46.38
            ArrBitzC(25, 1, 1) = 45.78
            ArrBitzC(25, 1, 2) = 45.19
            ArrBitzC(26, 1, 0) = 53.79
            ArrBitzC(26, 1, 1) = 53.07
            ArrBitzC(26, 1, 2) = 52.36
            ArrBitzC(27, 1, 0) = 61.76
            ArrBitzC(27, 1, 1) = 60.93
            ArrBitzC(27, 1, 2) = 60.11
            ArrBitzC(28, 1, 0) = 73.87
            ArrBitzC(28, 1, 1) = 72.9
            ArrBitzC(28, 1, 2) = 71.93

            ' ArrDWMC1 serves refrigerant index 1.
            ArrDWMC1(0, 2, 0) = 4.6
            ' ArrDWMC1 takes the place of ArrDWMC when refrigerant index 1 is chosen with
            ' RbtnDWM_Cond checked, and its results are searched with Zarib 1.03. Row 0 for v = 2
            ' at S = 0 gives a window of 4.6 to 5.98, while family 0 model 0 is searched as 6.7 /
            ' 1.03, about 6.50, so no offer is made.
            ArrDWMC1(0, 2, 1) = 4.4
            ArrDWMC1(0, 2, 2) = 4.2
            ArrDWMC1(0, 0, 0) = 3.4
            ArrDWMC1(0, 0, 1) = 3.2
            ArrDWMC1(0, 0, 2) = 3
            ArrDWMC1(1, 2, 0) = 6
            ArrDWMC1(1, 2, 1) = 5.7
            ArrDWMC1(1, 2, 2) = 5.4
            ArrDWMC1(1, 0, 0) = 4.4
            ArrDWMC1(1, 0, 1) = 4.2
            ArrDWMC1(1, 0, 2) = 3.9
            ArrDWMC1(2, 2, 0) = 6
            ArrDWMC1(2, 2, 1) = 5.6
            ArrDWMC1(2, 2, 2) = 5.2
            ArrDWMC1(2, 0, 0) = 4.3
            ArrDWMC1(2, 0, 1) = 4
            ArrDWMC1(2, 0, 2) = 3.7
            ArrDWMC1(3, 2, 0) = 8
            ArrDWMC1(3, 2, 1) = 7.6
            ArrDWMC1(3, 2, 2) = 7.1
            ArrDWMC1(3, 0, 0) = 5.8
            ArrDWMC1(3, 0, 1) = 5.4
            ArrDWMC1(3, 0, 2) = 5.1
            ArrDWMC1(4, 2, 0) = 11.6
            ArrDWMC1(4, 2, 1) = 11
            ArrDWMC1(4, 2, 2) = 10.4
            ArrDWMC1(4, 0, 0) = 8.4
            ArrDWMC1(4, 0, 1) = 7.9
            ArrDWMC1(4, 0, 2) = 7.4
            ArrDWMC1(5, 2, 0) = 14.7
            ArrDWMC1(5, 2, 1) = 14
            ArrDWMC1(5, 2, 2) = 13.3
            ArrDWMC1(5, 0, 0) = 10.8
            ArrDWMC1(5, 0, 1) = 10.2
            ArrDWMC1(5, 0, 2) = 9.7
            ArrDWMC1(6, 2, 0) = 19.1
            ArrDWMC1(6, 2, 1) = 18.4
            ArrDWMC1(6, 2, 2) = 17.6
            ArrDWMC1(6, 0, 0) = 14.3
            ArrDWMC1(6, 0, 1) = 13.8
            ArrDWMC1(6, 0, 2) = 13.1
            ArrDWMC1(7, 2, 0) = 26.2
            ArrDWMC1(7, 2, 1) = 25
            ArrDWMC1(7, 2, 2) = 23.8
            ArrDWMC1(7, 0, 0) = 19.2
            ArrDWMC1(7, 0, 1) = 18.3
            ArrDWMC1(7, 0, 2) = 17.4
            ArrDWMC1(8, 2, 0) = 34.2
            ArrDWMC1(8, 2, 1) = 32.7
            ArrDWMC1(8, 2, 2) = 31.2
            ArrDWMC1(8, 0, 0) = 25.2
            ArrDWMC1(8, 0, 1) = 24.1
            ArrDWMC1(8, 0, 2) = 23
            ' Worked example with Zarib 1.03: this 61.2 at v = 2 and S = 0 gives a window of 61.2
            ' to 79.56. Family 1 index 9 is searched as about 55.44 and fails, and index 10, at
            ' about 64.95, is the first offer. Index 11, at about 62.62, is then the second under
            ' the 1.5 bound of 91.8.
            ArrDWMC1(9, 2, 0) = 61.2
            ArrDWMC1(9, 2, 1) = 58.5
            ArrDWMC1(9, 2, 2) = 55.8
            ArrDWMC1(9, 0, 0) = 45.6
            ArrDWMC1(9, 0, 1) = 43.4
            ArrDWMC1(9, 0, 2) = 41.3
            ' Row 10 drops to 16.3 after 61.2 at row 9, so in this table too the combo order, not
            ' size, ties a row to a compressor.
            ArrDWMC1(10, 2, 0) = 16.3
            ArrDWMC1(10, 2, 1) = 15.6
            ArrDWMC1(10, 2, 2) = 14.9
            ArrDWMC1(10, 0, 0) = 11.9
            ArrDWMC1(10, 0, 1) = 11.4
            ArrDWMC1(10, 0, 2) = 10.8
            ArrDWMC1(11, 2, 0) = 19.3
            ArrDWMC1(11, 2, 1) = 18.5
            ArrDWMC1(11, 2, 2) = 17.7
            ArrDWMC1(11, 0, 0) = 14.2
            ArrDWMC1(11, 0, 1) = 13.6
            ArrDWMC1(11, 0, 2) = 13
            ArrDWMC1(12, 2, 0) = 22.6
            ArrDWMC1(12, 2, 1) = 21.6
            ArrDWMC1(12, 2, 2) = 20.6
            ArrDWMC1(12, 0, 0) = 16.7
            ArrDWMC1(12, 0, 1) = 15.8
            ArrDWMC1(12, 0, 2) = 15
            ArrDWMC1(13, 2, 0) = 26.8
            ArrDWMC1(13, 2, 1) = 25.7
            ArrDWMC1(13, 2, 2) = 24.6
            ArrDWMC1(13, 0, 0) = 19.8
            ArrDWMC1(13, 0, 1) = 18.9
            ArrDWMC1(13, 0, 2) = 18.1
            ArrDWMC1(14, 2, 0) = 27
            ArrDWMC1(14, 2, 1) = 26
            ArrDWMC1(14, 2, 2) = 24.9
            ArrDWMC1(14, 0, 0) = 20.1
            ArrDWMC1(14, 0, 1) = 19.3
            ArrDWMC1(14, 0, 2) = 18.5
            ArrDWMC1(15, 2, 0) = 36.3
            ArrDWMC1(15, 2, 1) = 35
            ArrDWMC1(15, 2, 2) = 33.7
            ArrDWMC1(15, 0, 0) = 27.2
            ArrDWMC1(15, 0, 1) = 26.2
            ArrDWMC1(15, 0, 2) = 25.1
            ArrDWMC1(16, 2, 0) = 41.2
            ArrDWMC1(16, 2, 1) = 39.6
            ArrDWMC1(16, 2, 2) = 38
            ArrDWMC1(16, 0, 0) = 30.7
            ArrDWMC1(16, 0, 1) = 29.5
            ArrDWMC1(16, 0, 2) = 28.2
            ArrDWMC1(17, 2, 0) = 52.2
            ArrDWMC1(17, 2, 1) = 50.3
            ArrDWMC1(17, 2, 2) = 48.4
            ArrDWMC1(17, 0, 0) = 39.1
            ArrDWMC1(17, 0, 1) = 37.7
            ArrDWMC1(17, 0, 2) = 36.2
            ArrDWMC1(18, 2, 0) = 62.5
            ArrDWMC1(18, 2, 1) = 60
            ArrDWMC1(18, 2, 2) = 57.5
            ArrDWMC1(18, 0, 0) = 46.7
            ArrDWMC1(18, 0, 1) = 44.8
            ArrDWMC1(18, 0, 2) = 42.9
            ArrDWMC1(19, 2, 0) = 78.5
            ArrDWMC1(19, 2, 1) = 75.6
            ArrDWMC1(19, 2, 2) = 72.8
            ArrDWMC1(19, 0, 0) = 58.8
            ArrDWMC1(19, 0, 1) = 56.7
            ArrDWMC1(19, 0, 2) = 54.5
            ArrDWMC1(20, 2, 0) = 90.1
            ArrDWMC1(20, 2, 1) = 86.9
            ArrDWMC1(20, 2, 2) = 83.6
            ArrDWMC1(20, 0, 0) = 67.8
            ArrDWMC1(20, 0, 1) = 65.4
            ArrDWMC1(20, 0, 2) = 62.9

            ' ArrBitzC1 serves refrigerant index 1. Its v = 1 rows run 0 to 8, while v = 0 and v =
            ' 2 run 0 to 18.
            ArrBitzC1(0, 2, 0) = 4.81
            ArrBitzC1(0, 2, 1) = 4.65
            ArrBitzC1(0, 2, 2) = 4.41
            ArrBitzC1(0, 0, 0) = 3.62
            ArrBitzC1(0, 0, 1) = 3.5
            ArrBitzC1(0, 0, 2) = 3.38
            ' Row 0 for v = 1 holds the smallest entries here. Even its largest, 1.99, becomes
            ' only about 2.27 after RB 1.142, below any searched capacity in every band, so this
            ' row never gets an offer.
            ArrBitzC1(0, 1, 0) = 1.99
            ArrBitzC1(0, 1, 1) = 1.9
            ArrBitzC1(0, 1, 2) = 1.82
            ArrBitzC1(1, 2, 0) = 5.6
            ArrBitzC1(1, 2, 1) = 5.42
            ArrBitzC1(1, 2, 2) = 5.24
            ArrBitzC1(1, 0, 0) = 4.24
            ArrBitzC1(1, 0, 1) = 4.11
            ArrBitzC1(1, 0, 2) = 3.98
            ArrBitzC1(1, 1, 0) = 2.36
            ArrBitzC1(1, 1, 1) = 2.27
            ArrBitzC1(1, 1, 2) = 2.18
            ArrBitzC1(2, 2, 0) = 7.19
            ArrBitzC1(2, 2, 1) = 6.9
            ArrBitzC1(2, 2, 2) = 6.62
            ArrBitzC1(2, 0, 0) = 5.43
            ArrBitzC1(2, 0, 1) = 5.21
            ArrBitzC1(2, 0, 2) = 4.99
            ArrBitzC1(3, 2, 0) = 9.74
            ArrBitzC1(3, 2, 1) = 9.37
            ArrBitzC1(3, 2, 2) = 9.01
            ArrBitzC1(3, 0, 0) = 7.3
            ArrBitzC1(3, 0, 1) = 7.03
            ArrBitzC1(3, 0, 2) = 6.77
            ArrBitzC1(4, 2, 0) = 12.3
            ArrBitzC1(4, 2, 1) = 11.84
            ArrBitzC1(4, 2, 2) = 11.38
            ArrBitzC1(4, 0, 0) = 9.23
            ArrBitzC1(4, 0, 1) = 8.89
            ArrBitzC1(4, 0, 2) = 8.55

            ArrBitzC1(5, 2, 0) = 13.15
            ArrBitzC1(5, 2, 1) = 12.65
            ArrBitzC1(5, 2, 2) = 12.16
            ArrBitzC1(5, 0, 0) = 9.8
            ArrBitzC1(5, 0, 1) = 9.43
            ArrBitzC1(5, 0, 2) = 9.07
            ArrBitzC1(6, 2, 0) = 17.09
            ArrBitzC1(6, 2, 1) = 16.47
            ArrBitzC1(6, 2, 2) = 15.84
            ArrBitzC1(6, 0, 0) = 12.91
            ArrBitzC1(6, 0, 1) = 12.42
            ArrBitzC1(6, 0, 2) = 11.94
            ' Row 2 for v = 1 is written beside row 6 of the others. The v = 1 numbering in this
            ' table therefore runs behind the other two and ends at 8 against 18.
            ArrBitzC1(2, 1, 0) = 9.87
            ArrBitzC1(2, 1, 1) = 9.45
            ArrBitzC1(2, 1, 2) = 9.04
            ArrBitzC1(7, 2, 0) = 20.4
            ArrBitzC1(7, 2, 1) = 19.62
            ArrBitzC1(7, 2, 2) = 18.87
            ArrBitzC1(7, 0, 0) = 15.3
            ArrBitzC1(7, 0, 1) = 14.73
            ArrBitzC1(7, 0, 2) = 14.16
            ArrBitzC1(8, 2, 0) = 26.3
            ArrBitzC1(8, 2, 1) = 25.3
            ArrBitzC1(8, 2, 2) = 24.2
            ArrBitzC1(8, 0, 0) = 19.63
            ArrBitzC1(8, 0, 1) = 18.77
            ArrBitzC1(8, 0, 2) = 17.91
            ArrBitzC1(3, 1, 0) = 15.03
            ArrBitzC1(3, 1, 1) = 14.22
            ArrBitzC1(3, 1, 2) = 13.41
            ArrBitzC1(9, 2, 0) = 31.5
            ArrBitzC1(9, 2, 1) = 30.3
            ArrBitzC1(9, 2, 2) = 29.1
            ArrBitzC1(9, 0, 0) = 23.6
            ArrBitzC1(9, 0, 1) = 22.6
            ArrBitzC1(9, 0, 2) = 21.69
            ArrBitzC1(10, 2, 0) = 37.4
            ArrBitzC1(10, 2, 1) = 35.9
            ArrBitzC1(10, 2, 2) = 34.4
            ArrBitzC1(10, 0, 0) = 27.9
            ArrBitzC1(10, 0, 1) = 26.69
            ArrBitzC1(10, 0, 2) = 25.5
            ArrBitzC1(4, 1, 0) = 21.87
            ArrBitzC1(4, 1, 1) = 20.94
            ArrBitzC1(4, 1, 2) = 20.02
            ArrBitzC1(11, 2, 0) = 43.5
            ArrBitzC1(11, 2, 1) = 41.9
            ArrBitzC1(11, 2, 2) = 40.1
            ArrBitzC1(11, 0, 0) = 32.5
            ArrBitzC1(11, 0, 1) = 31.1
            ArrBitzC1(11, 0, 2) = 29.7
            ArrBitzC1(5, 1, 0) = 25.5
            ArrBitzC1(5, 1, 1) = 24.39
            ArrBitzC1(5, 1, 2) = 23.29
            ArrBitzC1(6, 1, 0) = 28.11
            ArrBitzC1(6, 1, 1) = 26.99
            ArrBitzC1(6, 1, 2) = 25.87
            ArrBitzC1(12, 2, 0) = 56.5
            ArrBitzC1(12, 2, 1) = 54.4
            ArrBitzC1(12, 2, 2) = 52.3
            ArrBitzC1(12, 0, 0) = 41.7
            ArrBitzC1(12, 0, 1) = 40.05
            ArrBitzC1(12, 0, 2) = 38.4
            ArrBitzC1(13, 2, 0) = 65
            ArrBitzC1(13, 2, 1) = 62.6
            ArrBitzC1(13, 2, 2) = 60.2
            ArrBitzC1(13, 0, 0) = 48.2
            ArrBitzC1(13, 0, 1) = 46.3
            ArrBitzC1(13, 0, 2) = 44.4
            ' Row 7 for v = 1 (14.66) is below both row 6 (28.11) and row 8 (45.6), so this v = 1
            ' slice is not in order of size.
            ArrBitzC1(7, 1, 0) = 14.66
            ArrBitzC1(7, 1, 1) = 13.47
            ArrBitzC1(7, 1, 2) = 12.28
            ArrBitzC1(14, 2, 0) = 84.9
            ArrBitzC1(14, 2, 1) = 81.6
            ArrBitzC1(14, 2, 2) = 78.4
            ArrBitzC1(14, 0, 0) = 62.5
            ArrBitzC1(14, 0, 1) = 60.1
            ArrBitzC1(14, 0, 2) = 57.7
            ArrBitzC1(15, 2, 0) = 97.6
            ArrBitzC1(15, 2, 1) = 93.8
            ArrBitzC1(15, 2, 2) = 90.1
            ArrBitzC1(15, 0, 0) = 72.3
            ArrBitzC1(15, 0, 1) = 69.45
            ArrBitzC1(15, 0, 2) = 66.6
            ArrBitzC1(8, 1, 0) = 45.6
            ArrBitzC1(8, 1, 1) = 43.58
            ArrBitzC1(8, 1, 2) = 41.75
            ArrBitzC1(16, 2, 0) = 115.1
            ArrBitzC1(16, 2, 1) = 110.7
            ArrBitzC1(16, 2, 2) = 106.4
            ArrBitzC1(16, 0, 0) = 85.5
            ArrBitzC1(16, 0, 1) = 82.2
            ArrBitzC1(16, 0, 2) = 78.9
            ArrBitzC1(17, 2, 0) = 138.5
            ArrBitzC1(17, 2, 1) = 133.8
            ArrBitzC1(17, 2, 2) = 128.8
            ArrBitzC1(17, 0, 0) = 104.1
            ArrBitzC1(17, 0, 1) = 100.15
            ArrBitzC1(17, 0, 2) = 96.2
            ArrBitzC1(18, 2, 0) = 163.1
            ArrBitzC1(18, 2, 1) = 157.5
            ArrBitzC1(18, 2, 2) = 151.5
            ArrBitzC1(18, 0, 0) = 123
            ArrBitzC1(18, 0, 1) = 118.3
            ArrBitzC1(18, 0, 2) = 103.3

            ' ArrDWMC4 serves refrigerant index 2, reached through Case 2 below. Its v = 1 rows
            ' run 0 to 40, while v = 0 and v = 2 run 0 to 26.
            ArrDWMC4(0, 2, 0) = 5.5
            ArrDWMC4(0, 2, 1) = 5.1
            ArrDWMC4(0, 2, 2) = 4.8
            ' ArrDWMC4 is read with Zarib 0.97, which raises the searched capacity. Row 0 for v =
            ' 0 at S = 0 gives 5.1 and a window of 4.947 to 6.63. Family 0 model 0 is searched as
            ' 6.7 / 0.97, about 6.91, so no offer results.
            ArrDWMC4(0, 0, 0) = 5.1
            ArrDWMC4(0, 0, 1) = 4.8
            ArrDWMC4(0, 0, 2) = 4.5
            ArrDWMC4(0, 1, 0) = 2.9
            ArrDWMC4(0, 1, 1) = 2.56
            ArrDWMC4(0, 1, 2) = 2.4
            ArrDWMC4(1, 1, 0) = 3.3
            ArrDWMC4(1, 1, 1) = 3.1
            ArrDWMC4(1, 1, 2) = 2.8
            ArrDWMC4(1, 2, 0) = 10.3
            ArrDWMC4(1, 2, 1) = 9.6
            ArrDWMC4(1, 2, 2) = 8.8
            ArrDWMC4(1, 0, 0) = 7.7
            ArrDWMC4(1, 0, 1) = 7.1
            ArrDWMC4(1, 0, 2) = 6.5
            ArrDWMC4(2, 1, 0) = 4
            ArrDWMC4(2, 1, 1) = 3.5
            ArrDWMC4(2, 1, 2) = 3.1
            ArrDWMC4(3, 1, 0) = 5.1
            ArrDWMC4(3, 1, 1) = 4.5
            ArrDWMC4(3, 1, 2) = 4
            ArrDWMC4(2, 2, 0) = 15.5
            ArrDWMC4(2, 2, 1) = 14.5
            ArrDWMC4(2, 2, 2) = 13.5
            ArrDWMC4(2, 0, 0) = 11.9
            ArrDWMC4(2, 0, 1) = 11
            ArrDWMC4(2, 0, 2) = 10.2
            ArrDWMC4(4, 1, 0) = 6.4
            ArrDWMC4(4, 1, 1) = 5.8
            ArrDWMC4(4, 1, 2) = 5.2
            ArrDWMC4(5, 1, 0) = 8.3
            ArrDWMC4(5, 1, 1) = 7.6
            ArrDWMC4(5, 1, 2) = 6.8
            ArrDWMC4(3, 2, 0) = 20.1
            ArrDWMC4(3, 2, 1) = 19
            ArrDWMC4(3, 2, 2) = 17.9
            ArrDWMC4(3, 0, 0) = 15.3
            ArrDWMC4(3, 0, 1) = 14.3
            ArrDWMC4(3, 0, 2) = 13.3
            ArrDWMC4(6, 1, 0) = 8.1
            ArrDWMC4(6, 1, 1) = 7.4
            ArrDWMC4(6, 1, 2) = 6.7
            ArrDWMC4(7, 1, 0) = 10.4
            ArrDWMC4(7, 1, 1) = 9.5
            ArrDWMC4(7, 1, 2) = 8.6
            ArrDWMC4(4, 2, 0) = 25.8
            ArrDWMC4(4, 2, 1) = 24.3
            ArrDWMC4(4, 2, 2) = 22.8
            ArrDWMC4(4, 0, 0) = 20
            ArrDWMC4(4, 0, 1) = 18.9
            ArrDWMC4(4, 0, 2) = 17.8
            ArrDWMC4(8, 1, 0) = 11.6
            ArrDWMC4(8, 1, 1) = 10.9
            ArrDWMC4(8, 1, 2) = 10.2
            ArrDWMC4(9, 1, 0) = 13.7
            ArrDWMC4(9, 1, 1) = 12.9
            ArrDWMC4(9, 1, 2) = 11.9
            ArrDWMC4(5, 2, 0) = 30.7
            ArrDWMC4(5, 2, 1) = 29.1
            ArrDWMC4(5, 2, 2) = 27.5
            ArrDWMC4(5, 0, 0) = 23.9
            ArrDWMC4(5, 0, 1) = 22.6
            ArrDWMC4(5, 0, 2) = 21.3
            ArrDWMC4(10, 1, 0) = 13.8
            ArrDWMC4(10, 1, 1) = 13
            ArrDWMC4(10, 1, 2) = 12.2
            ArrDWMC4(6, 2, 0) = 36.5
            ArrDWMC4(6, 2, 1) = 34.4
            ArrDWMC4(6, 2, 2) = 32.1
            ArrDWMC4(6, 0, 0) = 28
            ArrDWMC4(6, 0, 1) = 26.3
            ArrDWMC4(6, 0, 2) = 24.5
            ArrDWMC4(11, 1, 0) = 15.5
            ArrDWMC4(11, 1, 1) = 14.4
            ArrDWMC4(11, 1, 2) = 13.2
            ArrDWMC4(12, 1, 0) = 18.6
            ArrDWMC4(12, 1, 1) = 17.3
            ArrDWMC4(12, 1, 2) = 15.9
            ArrDWMC4(7, 2, 0) = 43.5
            ArrDWMC4(7, 2, 1) = 41.1
            ArrDWMC4(7, 2, 2) = 38.6
            ArrDWMC4(7, 0, 0) = 33.7
            ArrDWMC4(7, 0, 1) = 31.8
            ArrDWMC4(7, 0, 2) = 29.8
            ArrDWMC4(13, 1, 0) = 19.2
            ArrDWMC4(13, 1, 1) = 18
            ArrDWMC4(13, 1, 2) = 16.7
            ArrDWMC4(14, 1, 0) = 25.5
            ArrDWMC4(14, 1, 1) = 24.1
            ArrDWMC4(14, 1, 2) = 22.6
            ArrDWMC4(8, 2, 0) = 59.2
            ArrDWMC4(8, 2, 1) = 56.2
            ArrDWMC4(8, 2, 2) = 53.1
            ArrDWMC4(8, 0, 0) = 45.9
            ArrDWMC4(8, 0, 1) = 43.6
            ArrDWMC4(8, 0, 2) = 41.1
            ArrDWMC4(15, 1, 0) = 26.7
            ArrDWMC4(15, 1, 1) = 25.2
            ArrDWMC4(15, 1, 2) = 23.7
            ArrDWMC4(9, 2, 0) = 63.7
            ArrDWMC4(9, 2, 1) = 60.2
            ArrDWMC4(9, 2, 2) = 56.7
            ArrDWMC4(9, 0, 0) = 49.1
            ArrDWMC4(9, 0, 1) = 46.2
            ArrDWMC4(9, 0, 2) = 43.4
            ArrDWMC4(16, 1, 0) = 27.5
            ArrDWMC4(16, 1, 1) = 25.7
            ArrDWMC4(16, 1, 2) = 23.8
            ArrDWMC4(10, 2, 0) = 81.4
            ArrDWMC4(10, 2, 1) = 77
            ArrDWMC4(10, 2, 2) = 72.3
            ArrDWMC4(10, 0, 0) = 62.7
            ArrDWMC4(10, 0, 1) = 59.2
            ArrDWMC4(10, 0, 2) = 55.5
            ArrDWMC4(17, 1, 0) = 35.4
            ArrDWMC4(17, 1, 1) = 33.2
            ArrDWMC4(17, 1, 2) = 30.9
            ArrDWMC4(11, 2, 0) = 96.6
            ArrDWMC4(11, 2, 1) = 91.3
            ArrDWMC4(11, 2, 2) = 85.9
            ArrDWMC4(11, 0, 0) = 75.2
            ArrDWMC4(11, 0, 1) = 71.1
            ArrDWMC4(11, 0, 2) = 66.8
            ArrDWMC4(18, 1, 0) = 42.8
            ArrDWMC4(18, 1, 1) = 40.1
            ArrDWMC4(18, 1, 2) = 37.4
            ArrDWMC4(12, 2, 0) = 124
            ArrDWMC4(12, 2, 1) = 117
            ArrDWMC4(12, 2, 2) = 110
            ArrDWMC4(12, 0, 0) = 95.6
            ArrDWMC4(12, 0, 1) = 90.1
            ArrDWMC4(12, 0, 2) = 84.5
            ArrDWMC4(19, 1, 0) = 54.1
            ArrDWMC4(19, 1, 1) = 50.6
            ArrDWMC4(19, 1, 2) = 47
            ArrDWMC4(13, 2, 0) = 145
            ArrDWMC4(13, 2, 1) = 136.5
            ArrDWMC4(13, 2, 2) = 127.5
            ArrDWMC4(13, 0, 0) = 112
            ArrDWMC4(13, 0, 1) = 105
            ArrDWMC4(13, 0, 2) = 98.2
            ArrDWMC4(20, 1, 0) = 63.2
            ArrDWMC4(20, 1, 1) = 59.1
            ArrDWMC4(20, 1, 2) = 54.8
            ArrDWMC4(14, 2, 0) = 207
            ArrDWMC4(14, 2, 1) = 195.5
            ArrDWMC4(14, 2, 2) = 183.5
            ArrDWMC4(14, 0, 0) = 159.5
            ArrDWMC4(14, 0, 1) = 150.5
            ArrDWMC4(14, 0, 2) = 141
            ArrDWMC4(21, 1, 0) = 90.8
            ArrDWMC4(21, 1, 1) = 85
            ArrDWMC4(21, 1, 2) = 79
            ' Row 15 drops to 18.9 for v = 2 after 207 at row 14, and the v = 1 slice drops the
            ' same way at row 22 (7.6 after 90.8). Neither slice follows size.
            ArrDWMC4(15, 2, 0) = 18.9
            ArrDWMC4(15, 2, 1) = 17.7
            ArrDWMC4(15, 2, 2) = 16.6
            ArrDWMC4(15, 0, 0) = 14.2
            ArrDWMC4(15, 0, 1) = 13.3
            ArrDWMC4(15, 0, 2) = 12.3
            ArrDWMC4(22, 1, 0) = 7.6
            ArrDWMC4(22, 1, 1) = 6.9
            ArrDWMC4(22, 1, 2) = 6.3
            ArrDWMC4(16, 2, 0) = 22
            ArrDWMC4(16, 2, 1) = 20.8
            ArrDWMC4(16, 2, 2) = 19.6
            ArrDWMC4(16, 0, 0) = 16.9
            ArrDWMC4(16, 0, 1) = 15.9
            ArrDWMC4(16, 0, 2) = 14.9
            ArrDWMC4(23, 1, 0) = 9.4
            ArrDWMC4(23, 1, 1) = 8.8
            ArrDWMC4(23, 1, 2) = 8.1
            ArrDWMC4(17, 2, 0) = 27.6
            ArrDWMC4(17, 2, 1) = 26.2
            ArrDWMC4(17, 2, 2) = 24.7
            ArrDWMC4(17, 0, 0) = 21.2
            ArrDWMC4(17, 0, 1) = 20
            ArrDWMC4(17, 0, 2) = 18.7
            ArrDWMC4(24, 1, 0) = 11.7
            ArrDWMC4(24, 1, 1) = 10.9
            ArrDWMC4(24, 1, 2) = 10.1
            ArrDWMC4(18, 2, 0) = 33.3
            ArrDWMC4(18, 2, 1) = 31.5
            ArrDWMC4(18, 2, 2) = 29.5
            ArrDWMC4(18, 0, 0) = 25.7
            ArrDWMC4(18, 0, 1) = 24.2
            ArrDWMC4(18, 0, 2) = 22.6
            ArrDWMC4(25, 1, 0) = 14.8
            ArrDWMC4(25, 1, 1) = 13.8
            ArrDWMC4(25, 1, 2) = 12.8
            ArrDWMC4(19, 2, 0) = 39.3
            ArrDWMC4(19, 2, 1) = 36.4
            ArrDWMC4(19, 2, 2) = 34.4
            ArrDWMC4(19, 0, 0) = 29.6
            ArrDWMC4(19, 0, 1) = 28.1
            ArrDWMC4(19, 0, 2) = 26.4
            ArrDWMC4(26, 1, 0) = 17
            ArrDWMC4(26, 1, 1) = 15.9
            ArrDWMC4(26, 1, 2) = 14.8
            ArrDWMC4(20, 2, 0) = 45.3
            ArrDWMC4(20, 2, 1) = 43
            ArrDWMC4(20, 2, 2) = 40.6
            ArrDWMC4(20, 0, 0) = 35.1
            ArrDWMC4(20, 0, 1) = 33.3
            ArrDWMC4(20, 0, 2) = 31.3
            ArrDWMC4(27, 1, 0) = 20.2
            ArrDWMC4(27, 1, 1) = 19
            ArrDWMC4(27, 1, 2) = 17.7
            ArrDWMC4(21, 2, 0) = 59.8
            ArrDWMC4(21, 2, 1) = 57
            ArrDWMC4(21, 2, 2) = 54
            ArrDWMC4(21, 0, 0) = 46.9
            ArrDWMC4(21, 0, 1) = 44.6
            ArrDWMC4(21, 0, 2) = 42.1
            ArrDWMC4(28, 1, 0) = 27.6
            ArrDWMC4(28, 1, 1) = 26
            ArrDWMC4(28, 1, 2) = 24.4
            ArrDWMC4(22, 2, 0) = 66.6
            ArrDWMC4(22, 2, 1) = 63.2
            ArrDWMC4(22, 2, 2) = 59.6
            ArrDWMC4(22, 0, 0) = 51.7
            ArrDWMC4(22, 0, 1) = 48.9
            ArrDWMC4(22, 0, 2) = 46
            ArrDWMC4(29, 1, 0) = 29.8
            ArrDWMC4(29, 1, 1) = 27.8
            ArrDWMC4(29, 1, 2) = 25.8
            ArrDWMC4(23, 2, 0) = 85.4
            ArrDWMC4(23, 2, 1) = 80.9
            ArrDWMC4(23, 2, 2) = 76.2
            ArrDWMC4(23, 0, 0) = 66.3
            ArrDWMC4(23, 0, 1) = 62.7
            ArrDWMC4(23, 0, 2) = 58.9
            ArrDWMC4(30, 1, 0) = 38.3
            ArrDWMC4(30, 1, 1) = 36
            ArrDWMC4(30, 1, 2) = 33.5
            ArrDWMC4(24, 2, 0) = 101.5
            ArrDWMC4(24, 2, 1) = 96.5
            ArrDWMC4(24, 2, 2) = 91.3
            ArrDWMC4(24, 0, 0) = 79.4
            ArrDWMC4(24, 0, 1) = 75.5
            ArrDWMC4(24, 0, 2) = 71.4
            ArrDWMC4(31, 1, 0) = 46.8
            ArrDWMC4(31, 1, 1) = 44.2
            ArrDWMC4(31, 1, 2) = 41.3
            ArrDWMC4(25, 2, 0) = 124
            ArrDWMC4(25, 2, 1) = 117.5
            ArrDWMC4(25, 2, 2) = 111
            ArrDWMC4(25, 0, 0) = 96.6
            ArrDWMC4(25, 0, 1) = 91.7
            ArrDWMC4(25, 0, 2) = 86.8
            ArrDWMC4(32, 1, 0) = 57
            ArrDWMC4(32, 1, 1) = 53.7
            ArrDWMC4(32, 1, 2) = 50.4
            ArrDWMC4(26, 2, 0) = 152
            ArrDWMC4(26, 2, 1) = 144
            ArrDWMC4(26, 2, 2) = 135.5
            ArrDWMC4(26, 0, 0) = 117.5
            ArrDWMC4(26, 0, 1) = 111.5
            ArrDWMC4(26, 0, 2) = 105.5
            ArrDWMC4(33, 1, 0) = 68.6
            ArrDWMC4(33, 1, 1) = 64.7
            ArrDWMC4(33, 1, 2) = 60.6
            ArrDWMC4(34, 1, 0) = 20.2
            ArrDWMC4(34, 1, 1) = 19.1
            ArrDWMC4(34, 1, 2) = 17.8
            ArrDWMC4(35, 1, 0) = 27.5
            ArrDWMC4(35, 1, 1) = 26.1
            ArrDWMC4(35, 1, 2) = 24.6
            ArrDWMC4(36, 1, 0) = 38.5
            ArrDWMC4(36, 1, 1) = 34.4
            ArrDWMC4(36, 1, 2) = 32.2
            ArrDWMC4(37, 1, 0) = 47
            ArrDWMC4(37, 1, 1) = 44.6
            ArrDWMC4(37, 1, 2) = 42
            ArrDWMC4(38, 1, 0) = 68.3
            ArrDWMC4(38, 1, 1) = 64.9
            ArrDWMC4(38, 1, 2) = 61.4
            ' All three bands hold 43.8. After RB 1.142 that is about 50.02, and the poi 1.03
            ' window is about 51.52 to 65.03. At S = 0, family 1 index 8 is searched as about
            ' 50.21 and fails, and index 9, at about 58.87, is the first offer. Index 10, at about
            ' 68.97, is the second under the 1.5 bound of about 75.03.
            ArrDWMC4(39, 1, 0) = 43.8
            ArrDWMC4(39, 1, 1) = 43.8
            ArrDWMC4(39, 1, 2) = 43.8
            ArrDWMC4(40, 1, 0) = 50.4
            ArrDWMC4(40, 1, 1) = 50.1
            ArrDWMC4(40, 1, 2) = 49.9

            ' ArrBitzC4 serves refrigerant index 2. Its v = 1 rows run 0 to 28, while v = 0 and v
            ' = 2 run 0 to 17.
            ArrBitzC4(0, 1, 0) = 3.77
            ' ArrBitzC4 is read when RbtnDWM_Cond is not checked and refrigerant index 2 is
            ' chosen, so its values are searched against capacities divided by 0.97.
            ArrBitzC4(0, 1, 1) = 3.56
            ArrBitzC4(0, 1, 2) = 3.36
            ArrBitzC4(0, 2, 0) = 9.33
            ArrBitzC4(0, 2, 1) = 8.87
            ArrBitzC4(0, 2, 2) = 8.42
            ArrBitzC4(0, 0, 0) = 7.33
            ArrBitzC4(0, 0, 1) = 6.97
            ArrBitzC4(0, 0, 2) = 6.62
            ArrBitzC4(1, 1, 0) = 4.43
            ArrBitzC4(1, 1, 1) = 4.21
            ArrBitzC4(1, 1, 2) = 3.99
            ArrBitzC4(1, 2, 0) = 11.59
            ArrBitzC4(1, 2, 1) = 11.04
            ArrBitzC4(1, 2, 2) = 10.5
            ArrBitzC4(1, 0, 0) = 9.1
            ArrBitzC4(1, 0, 1) = 8.68
            ArrBitzC4(1, 0, 2) = 8.27
            ArrBitzC4(2, 1, 0) = 5.51
            ArrBitzC4(2, 1, 1) = 5.24
            ArrBitzC4(2, 1, 2) = 4.98
            ArrBitzC4(2, 2, 0) = 16.43
            ArrBitzC4(2, 2, 1) = 15.69
            ArrBitzC4(2, 2, 2) = 14.95
            ArrBitzC4(2, 0, 0) = 12.91
            ArrBitzC4(2, 0, 1) = 12.34
            ArrBitzC4(2, 0, 2) = 11.77
            ArrBitzC4(3, 1, 0) = 7.82
            ArrBitzC4(3, 1, 1) = 7.45
            ArrBitzC4(3, 1, 2) = 7.09
            ArrBitzC4(3, 2, 0) = 20.1
            ArrBitzC4(3, 2, 1) = 19.18
            ArrBitzC4(3, 2, 2) = 18.28
            ArrBitzC4(3, 0, 0) = 15.77
            ArrBitzC4(3, 0, 1) = 15.07
            ArrBitzC4(3, 0, 2) = 14.38
            ArrBitzC4(4, 1, 0) = 9.53
            ArrBitzC4(4, 1, 1) = 9.1
            ArrBitzC4(4, 1, 2) = 8.67
            ArrBitzC4(4, 2, 0) = 22.2
            ArrBitzC4(4, 2, 1) = 21.2
            ArrBitzC4(4, 2, 2) = 20.2
            ArrBitzC4(4, 0, 0) = 17.48
            ArrBitzC4(4, 0, 1) = 16.7
            ArrBitzC4(4, 0, 2) = 15.9
            ArrBitzC4(5, 1, 0) = 10.59
            ArrBitzC4(5, 1, 1) = 10.09
            ArrBitzC4(5, 1, 2) = 9.59
            ArrBitzC4(5, 2, 0) = 28.3
            ArrBitzC4(5, 2, 1) = 26.9
            ArrBitzC4(5, 2, 2) = 25.5
            ArrBitzC4(5, 0, 0) = 22.2
            ArrBitzC4(5, 0, 1) = 21.15
            ArrBitzC4(5, 0, 2) = 20.1
            ArrBitzC4(6, 1, 0) = 13.38
            ArrBitzC4(6, 1, 1) = 12.7
            ArrBitzC4(6, 1, 2) = 12.03
            ArrBitzC4(7, 1, 0) = 19.19
            ArrBitzC4(7, 1, 1) = 18.32
            ArrBitzC4(7, 1, 2) = 17.45
            ArrBitzC4(6, 2, 0) = 33.4
            ArrBitzC4(6, 2, 1) = 31.8
            ArrBitzC4(6, 2, 2) = 30.2
            ArrBitzC4(6, 0, 0) = 26.19
            ArrBitzC4(6, 0, 1) = 24.97
            ArrBitzC4(6, 0, 2) = 23.75
            ArrBitzC4(8, 1, 0) = 15.73
            ArrBitzC4(8, 1, 1) = 14.95
            ArrBitzC4(8, 1, 2) = 14.18
            ArrBitzC4(7, 2, 0) = 43.6
            ArrBitzC4(7, 2, 1) = 41.4
            ArrBitzC4(7, 2, 2) = 39.2
            ArrBitzC4(7, 0, 0) = 34.01
            ArrBitzC4(7, 0, 1) = 32.28
            ArrBitzC4(7, 0, 2) = 30.55
            ArrBitzC4(9, 1, 0) = 20.06
            ArrBitzC4(9, 1, 1) = 18.9
            ArrBitzC4(9, 1, 2) = 17.75
            ArrBitzC4(10, 1, 0) = 28.57
            ArrBitzC4(10, 1, 1) = 27.07
            ArrBitzC4(10, 1, 2) = 25.58
            ArrBitzC4(8, 2, 0) = 52.5
            ArrBitzC4(8, 2, 1) = 50
            ArrBitzC4(8, 2, 2) = 47.4
            ArrBitzC4(8, 0, 0) = 40.97
            ArrBitzC4(8, 0, 1) = 38.96
            ArrBitzC4(8, 0, 2) = 36.95
            ArrBitzC4(11, 1, 0) = 24.23
            ArrBitzC4(11, 1, 1) = 22.95
            ArrBitzC4(11, 1, 2) = 21.68
            ArrBitzC4(9, 2, 0) = 62.6
            ArrBitzC4(9, 2, 1) = 59.6
            ArrBitzC4(9, 2, 2) = 56.5
            ArrBitzC4(9, 0, 0) = 48.63
            ArrBitzC4(9, 0, 1) = 46.23
            ArrBitzC4(9, 0, 2) = 43.84
            ArrBitzC4(12, 1, 0) = 28.5
            ArrBitzC4(12, 1, 1) = 27.02
            ArrBitzC4(12, 1, 2) = 25.54
            ArrBitzC4(13, 1, 0) = 44.83
            ArrBitzC4(13, 1, 1) = 42.87
            ArrBitzC4(13, 1, 2) = 40.92

            ArrBitzC4(10, 2, 0) = 72.8
            ArrBitzC4(10, 2, 1) = 69.4
            ArrBitzC4(10, 2, 2) = 65.8
            ArrBitzC4(10, 0, 0) = 56.72
            ArrBitzC4(10, 0, 1) = 53.91
            ArrBitzC4(10, 0, 2) = 51.11
            ArrBitzC4(14, 1, 0) = 33.39
            ArrBitzC4(14, 1, 1) = 31.5
            ArrBitzC4(14, 1, 2) = 29.62
            ArrBitzC4(15, 1, 0) = 51.3
            ArrBitzC4(15, 1, 1) = 49.21
            ArrBitzC4(15, 1, 2) = 47.13

            ArrBitzC4(16, 1, 0) = 56.36
            ArrBitzC4(16, 1, 1) = 54.09
            ArrBitzC4(16, 1, 2) = 51.83
            ArrBitzC4(11, 2, 0) = 93.4
            ArrBitzC4(11, 2, 1) = 89.2
            ArrBitzC4(11, 2, 2) = 85
            ArrBitzC4(11, 0, 0) = 73.04
            ArrBitzC4(11, 0, 1) = 69.88
            ArrBitzC4(11, 0, 2) = 66.72
            ArrBitzC4(17, 1, 0) = 43.67
            ArrBitzC4(17, 1, 1) = 41.71
            ArrBitzC4(17, 1, 2) = 39.76

            ArrBitzC4(12, 2, 0) = 107.8
            ArrBitzC4(12, 2, 1) = 103.3
            ArrBitzC4(12, 2, 2) = 98.7
            ArrBitzC4(12, 0, 0) = 84.31
            ArrBitzC4(12, 0, 1) = 80.84
            ArrBitzC4(12, 0, 2) = 77.38
            ArrBitzC4(18, 1, 0) = 50.66
            ArrBitzC4(18, 1, 1) = 48.46
            ArrBitzC4(18, 1, 2) = 46.26
            ArrBitzC4(19, 1, 0) = 74.8
            ArrBitzC4(19, 1, 1) = 71.86
            ArrBitzC4(19, 1, 2) = 68.93
            ArrBitzC4(13, 2, 0) = 140.9
            ArrBitzC4(13, 2, 1) = 134.5
            ArrBitzC4(13, 2, 2) = 128.1
            ArrBitzC4(13, 0, 0) = 109.94
            ArrBitzC4(13, 0, 1) = 105.09
            ArrBitzC4(13, 0, 2) = 100.24
            ArrBitzC4(20, 1, 0) = 65.64
            ArrBitzC4(20, 1, 1) = 62.69
            ArrBitzC4(20, 1, 2) = 59.74
            ArrBitzC4(14, 2, 0) = 162.9
            ArrBitzC4(14, 2, 1) = 155.5
            ArrBitzC4(14, 2, 2) = 148
            ArrBitzC4(14, 0, 0) = 127.1
            ArrBitzC4(14, 0, 1) = 121.56
            ArrBitzC4(14, 0, 2) = 116.02
            ArrBitzC4(21, 1, 0) = 76.12
            ArrBitzC4(21, 1, 1) = 72.83
            ArrBitzC4(21, 1, 2) = 69.54
            ArrBitzC4(22, 1, 0) = 90.07
            ArrBitzC4(22, 1, 1) = 85.96
            ArrBitzC4(22, 1, 2) = 81.85
            ArrBitzC4(15, 2, 0) = 193.3
            ArrBitzC4(15, 2, 1) = 184.9
            ArrBitzC4(15, 2, 2) = 176.5
            ArrBitzC4(15, 0, 0) = 151.47
            ArrBitzC4(15, 0, 1) = 144.99
            ArrBitzC4(15, 0, 2) = 138.52
            ArrBitzC4(23, 1, 0) = 91.63
            ArrBitzC4(23, 1, 1) = 87.51
            ArrBitzC4(23, 1, 2) = 83.4
            ArrBitzC4(16, 2, 0) = 234
            ArrBitzC4(16, 2, 1) = 222
            ArrBitzC4(16, 2, 2) = 211
            ArrBitzC4(16, 0, 0) = 183.43
            ArrBitzC4(16, 0, 1) = 154.66
            ArrBitzC4(16, 0, 2) = 125.89
            ArrBitzC4(17, 2, 0) = 278
            ArrBitzC4(17, 2, 1) = 265
            ArrBitzC4(17, 2, 2) = 251
            ' Row 17 is the last row for v = 0 and v = 2 here. With v = 0, 218.55 at S = 0 puts
            ' the lower bound near 212, above every family 1 value even after division by 0.97, so
            ' no offer is made.
            ArrBitzC4(17, 0, 0) = 218.55
            ArrBitzC4(17, 0, 1) = 208.29
            ArrBitzC4(17, 0, 2) = 198.03

            ArrBitzC4(24, 1, 0) = 31.02
            ArrBitzC4(24, 1, 1) = 30.62
            ArrBitzC4(24, 1, 2) = 30.22
            ArrBitzC4(25, 1, 0) = 43.33
            ArrBitzC4(25, 1, 1) = 43.13
            ArrBitzC4(25, 1, 2) = 42.94
            ArrBitzC4(26, 1, 0) = 49.98
            ArrBitzC4(26, 1, 1) = 49.74
            ArrBitzC4(26, 1, 2) = 49.5
            ArrBitzC4(27, 1, 0) = 57.62
            ArrBitzC4(27, 1, 1) = 57.39
            ArrBitzC4(27, 1, 2) = 57.16
            ArrBitzC4(28, 1, 0) = 67.57
            ArrBitzC4(28, 1, 1) = 67.3
            ArrBitzC4(28, 1, 2) = 67.04

            ' Every click resets the result form before it is filled. All tables above are also
            ' refilled on every click, so values written elsewhere into these arrays do not
            ' survive a click.
            FrmJavabEN.BackColor = Drawing.Color.FromArgb(234, 226, 235)
            ' The four TxtNo boxes start hidden and the four TxtMdl boxes start at width 159 on
            ' every click. The previous click's layout of these controls is undone before the new
            ' search fills the form.
            FrmJavabEN.TxtNo1.Visible = False
            FrmJavabEN.TxtNo2.Visible = False
            FrmJavabEN.TxtNo3.Visible = False
            FrmJavabEN.TxtNo4.Visible = False
            FrmJavabEN.TxtMdl1.Width = 159
            FrmJavabEN.TxtMdl2.Width = 159
            FrmJavabEN.TxtMdl3.Width = 159
            FrmJavabEN.TxtMdl4.Width = 159
            ' khali is called after this reset and before any PorCond call, so whatever it does to
            ' the result form happens before the new offers are written.
            khali()

            ' Locals start at 0 on each click. If no ambient button is checked, S stays 0, the
            ' first column of every table, while Txt3, Txt4 and the ΔT text keep what they showed
            ' before.
            Dim y, v, S As Integer
            Dim poi, RB As Double
            ' RaneBeforArray is loaded from CmbxRef.SelectedIndex again before each of the Select
            ' Case blocks that read it.
            Dim RaneBeforArray As Integer
            ' EvaNo and EvaNo2 serve both families. Each family's two searches, with their PorCond
            ' checks, must finish before the family 1 loops overwrite these counters.
            Dim EvaNo, EvaNo2 As Integer


            ' y indexes the tables directly. The combo's item order must match the row order of
            ' the table for the chosen application, refrigerant and table set.
            y = CmbxCompMdl_Cond.SelectedIndex
            ' v picks the table slice. RB scales the table heat rejection, and poi is the lower
            ' bound ratio for the condenser window. If no application button is checked, all three
            ' stay 0, so HeatRej becomes 0 and no condenser can pass the upper bound.
            If RBtnBala.Checked = True Then
                v = 0
                RB = 1
                ' A lower ratio of 0.97 lets an over-zero offer fall up to 3% short of HeatRej.
                ' The two other applications need a capacity strictly above it.
                poi = 0.97
            End If
            If RBtnPain.Checked = True Then
                v = 1
                ' Below-zero rows are scaled up by 1.142. Example: ArrDWMC(0, 1, 0) = 5.2 gives
                ' HeatRej of about 5.94, and with poi 1.03 the window is about 6.12 to 7.72.
                RB = 1.142
                ' With poi 1.03, a below-zero offer must exceed the already scaled heat rejection
                ' by more than 3%.
                poi = 1.03
            End If
            If RbtnTahC.Checked = True Then
                v = 2
                RB = 1
                ' With poi 1 and a strict comparison, an air conditioning offer must be above
                ' HeatRej itself, and a capacity exactly equal to it is rejected.
                poi = 1
            End If
            ' S picks the ambient column in both the compressor table and ArrCond, and it also
            ' chooses the ambient and ΔT text shown below.
            If RBtnSard_Cond.Checked = True Then
                S = 0
            End If
            If RBtnMid_Cond.Checked = True Then
                S = 1
            End If
            If RBtnGarm_Cond.Checked = True Then
                S = 2
            End If


            ' RbtnDWM_Cond chooses the ArrDWM tables and otherwise the ArrBitz tables.
            ' CmbxRef.SelectedIndex then chooses among the index 0, 1 and 2 tables.
            If RbtnDWM_Cond.Checked = True Then
                ' This read happens only after the check at the top has made sure the index is at
                ' least 0.
                RaneBeforArray = CmbxRef.SelectedIndex
                ' An index above 2 matches no Case here, so HeatRej, which is not declared in this
                ' method, keeps whatever value it held before this click.
                Select Case RaneBeforArray
                    Case 0

                        ' In ArrDWMC the rows for v = 0 and v = 2 stop at 27. For those
                        ' applications, a combo index above 27 reaches no row that this handler
                        ' fills.
                        HeatRej = ArrDWMC(y, v, S) * RB
                    Case 1
                        ' ArrDWMC1 rows run 0 to 20 for v = 0 and v = 2, fewer than ArrDWMC, so
                        ' the combo list for this refrigerant is matched against a shorter table.
                        HeatRej = ArrDWMC1(y, v, S) * RB

                    Case 2
                        ' ArrDWMC4 has the widest v = 1 range of the three DWM tables, rows 0 to
                        ' 40.
                        HeatRej = ArrDWMC4(y, v, S) * RB
                End Select
            Else

                RaneBeforArray = CmbxRef.SelectedIndex
                Select Case RaneBeforArray
                    Case 0


                        ' Worked example: y = 0, v = 0, S = 1 reads ArrBitzC(0, 0, 1) = 6.42, so
                        ' HeatRej = 6.42. The 1.3 window of about 6.23 to 8.35 takes HCS-4140 (7),
                        ' and the 1.5 window then takes HCS-4145 (8).
                        HeatRej = ArrBitzC(y, v, S) * RB
                    Case 1
                        HeatRej = ArrBitzC1(y, v, S) * RB

                    Case 2
                        HeatRej = ArrBitzC4(y, v, S) * RB
                End Select
            End If
            ' The same refrigerant index that chose the table also chooses Zarib, so the two stay
            ' paired. Index 1 lowers the condenser capacity seen by the search, and index 2 raises
            ' it.
            RaneBeforArray = CmbxRef.SelectedIndex
            ' An index above 2 matches no Case, so Zarib keeps the value it held before this
            ' click.
            Select Case RaneBeforArray
                Case 0
                    ' Index 0 searches the capacities unchanged, so the worked numbers given with
                    ' the tables hold as written for it.
                    Zarib = 1
                Case 1
                    Zarib = 1.03
                Case 2
                    Zarib = 0.97
            End Select
            ' This is the first offer from family 0, searched in table order within 0.97 to 1.3 of
            ' HeatRej, or poi to 1.3 in general.
            For EvaNo = 0 To 8
                ' Capacity is divided by the refrigerant factor, not multiplied. For example, 7 /
                ' 1.03 is about 6.80, and 7 / 0.97 is about 7.22.
                CondCap = ArrCond(S, 0, EvaNo) / Zarib
                ' Both bounds are strict, so a capacity exactly at a bound is rejected. Worked
                ' example: HeatRej = 6 and poi = 0.97 give a window of 5.82 to 7.8, so 6.7 passes
                ' and 7.8 itself would not.
                If CondCap > HeatRej * poi And CondCap < HeatRej * 1.3 Then
                    ' b and c are not passed to PorCond as arguments. They must hold the family
                    ' and model index of the match before each PorCond call.
                    b = 0
                    c = EvaNo
                    ' Exit For leaves EvaNo at the matched index. The Select Case below and the
                    ' start of the second search both rely on that value.
                    Exit For

                End If
            Next
            ' When the loop above ends without Exit For, Visual Basic leaves EvaNo one past the
            ' end bound, at 9. That falls outside 0 To 8, so PorCond is skipped when no family 0
            ' model fits. Change the loop bound and this range together.
            Select Case EvaNo
                Case 0 To 8
                    ' PorCond runs once per match and gets the match only through b and c, so
                    ' these calls reach it in the order family 0 first, then family 1, first
                    ' search before second.
                    PorCond()
            End Select
            ' This search starts one past the first pick, so it never offers the same model twice.
            ' If the first search found nothing, EvaNo is 9, the loop starts at 10 above its end
            ' bound of 8 and never runs. EvaNo2 is then left at 10 and PorCond below is skipped. A
            ' model that fits only the wider 1.5 window is offered only after a first pick in the
            ' same family.
            For EvaNo2 = EvaNo + 1 To 8 Step 1
                ' The second search reads the same band S, Zarib and poi, so only the upper bound
                ' differs. If the first pick was model 8, this loop runs from 9 to 8, never runs,
                ' and ends with EvaNo2 at 9.
                CondCap = ArrCond(S, 0, EvaNo2) / Zarib
                ' The upper bound widens to 1.5 times HeatRej for the second offer. Example:
                ' HeatRej 6.42 gives an upper bound of 9.63.
                If CondCap > HeatRej * poi And CondCap < HeatRej * 1.5 Then
                    b = 0
                    c = EvaNo2
                    ' Worked example: HeatRej 6 with poi 0.97 at S = 0 took model 0 (6.7) first.
                    ' This loop starts at model 1, whose 8.5 is under the 1.5 bound of 9, and
                    ' stops there.
                    Exit For

                End If
            Next

            ' As above, a completed or skipped loop leaves EvaNo2 above 8, so PorCond runs only on
            ' a real match. At most two family 0 models are passed on.
            Select Case EvaNo2
                Case 0 To 8
                    ' b is 0 in both family 0 searches, so between the two family 0 calls only c
                    ' changes.
                    PorCond()
            End Select
            ' This first offer from family 1 uses the same poi to 1.3 window over models 0 to 18.
            For EvaNo = 0 To 18
                ' This For resets EvaNo, so the family 0 result is gone from here on; nothing
                ' after this point reads it.
                CondCap = ArrCond(S, 1, EvaNo) / Zarib
                ' The window is the same as in the family 0 first search, so one HeatRej is judged
                ' alike in both families. With HeatRej 6 at S = 0, even index 0 (11.9) is above
                ' 7.8, so this loop finds nothing.
                If CondCap > HeatRej * poi And CondCap < HeatRej * 1.3 Then
                    ' b becomes 1 here, so a family 1 match is passed with b = 1, even when c
                    ' holds an index already used for a family 0 match.
                    b = 1
                    c = EvaNo
                    Exit For
                End If
            Next
            ' A completed loop leaves EvaNo at 19, outside 0 To 18, so PorCond is skipped when no
            ' family 1 model fits the 1.3 window.
            Select Case EvaNo
                Case 0 To 18
                    PorCond()
            End Select
            ' EvaNo still holds the family 1 result here, not the family 0 one, so this second
            ' search resumes after the family 1 pick. It is skipped entirely when EvaNo is 19.
            For EvaNo2 = EvaNo + 1 To 18 Step 1
                ' If the first family 1 pick was index 18, this loop runs from 19 to 18, never
                ' runs, and leaves EvaNo2 at 19, so there is no second family 1 offer.
                CondCap = ArrCond(S, 1, EvaNo2) / Zarib
                If CondCap > HeatRej * poi And CondCap < HeatRej * 1.5 Then
                    b = 1
                    c = EvaNo2
                    Exit For
                End If
            Next
            ' At most four PorCond calls happen per click, two per condenser family, in the order
            ' family 0 first, then family 1.
            Select Case EvaNo2
                ' A finished or skipped loop leaves EvaNo2 above 18, outside 0 To 18, so PorCond
                ' runs here only on a real match.
                Case 0 To 18
                    PorCond()
            End Select

            ' The header image changes only when exactly one of RbtnH and RbtnS is checked.
            ' Otherwise the image from an earlier click stays.
            If RbtnH.Checked = True And RbtnS.Checked = False Then
                FrmJavabEN.PicHeader.Image = My.Resources.Resources.HCHE
            End If
            If RbtnH.Checked = False And RbtnS.Checked = True Then
                FrmJavabEN.PicHeader.Image = My.Resources.Resources.HCSE
            End If

            ' PicTitr is set on every click whatever the buttons, unlike the header and PicAks
            ' images, which depend on RbtnH and RbtnS.
            FrmJavabEN.PicTitr.Image = My.Resources.Resources.TitrCond1
            If RbtnS.Checked = True Then
                ' With neither RbtnH nor RbtnS checked, PicAks keeps the image from an earlier
                ' click.
                FrmJavabEN.PicAks.Image = My.Resources.Resources.Cond1
            End If
            ' This runs after the RbtnS check, so if both are checked the RbtnH image is the one
            ' shown.
            If RbtnH.Checked = True Then
                FrmJavabEN.PicAks.Image = My.Resources.Resources.HCH2
            End If

            ' Txt1 shows the combo text, while the search used SelectedIndex. The two name the
            ' same compressor only when the text is the selected item.
            FrmJavabEN.Txt1.Text = CmbxCompMdl_Cond.Text
            FrmJavabEN.Label2.Text = "Application Condition:"
            FrmJavabEN.Label4.Text = "Ambient Temperature:"

            If RBtnSard_Cond.Checked = True Then
                ' Txt4 is written only inside these band checks. With no ambient button checked it
                ' keeps its earlier text, while S has already fallen back to 0.
                FrmJavabEN.Txt4.Text = "< 35 ˚ C"
            End If
            If RBtnMid_Cond.Checked = True Then
                FrmJavabEN.Txt4.Text = "35 - 40˚ C"
            End If
            If RBtnGarm_Cond.Checked = True Then
                FrmJavabEN.Txt4.Text = "< 40˚ C"
            End If
            FrmJavabEN.Label6.Text = "ΔT:"

            ' ΔT is display text only and plays no part in the search. Over-zero and air
            ' conditioning show 13, 11 and 9 across the ambient bands.
            If RBtnBala.Checked = True Then
                ' Txt2 and Txt6 are set only when an application button is checked. With none
                ' checked both keep their earlier text, while the search itself finds nothing
                ' because RB is 0.
                FrmJavabEN.Txt2.Text = "Over-Zero Cold Room"
                If RBtnSard_Cond.Checked = True Then
                    FrmJavabEN.Txt6.Text = "13 ˚ C"
                ElseIf RBtnMid_Cond.Checked = True Then
                    FrmJavabEN.Txt6.Text = "11 ˚ C"
                ElseIf RBtnGarm_Cond.Checked = True Then
                    FrmJavabEN.Txt6.Text = "9 ˚ C"
                End If
            End If
            If RbtnTahC.Checked = True Then
                FrmJavabEN.Txt2.Text = "Air Conditioning"
                If RBtnSard_Cond.Checked = True Then
                    FrmJavabEN.Txt6.Text = "13 ˚ C"
                ElseIf RBtnMid_Cond.Checked = True Then
                    FrmJavabEN.Txt6.Text = "11 ˚ C"
                ElseIf RBtnGarm_Cond.Checked = True Then
                    FrmJavabEN.Txt6.Text = "9 ˚ C"
                End If
            End If

            ' Below-zero shows one degree less than the other applications in each ambient band.
            If RBtnPain.Checked = True Then
                FrmJavabEN.Txt2.Text = "Below-Zero cold Room"
                If RBtnSard_Cond.Checked = True Then
                    FrmJavabEN.Txt6.Text = "12 ˚ C"
                ElseIf RBtnMid_Cond.Checked = True Then
                    FrmJavabEN.Txt6.Text = "10 ˚ C"
                ElseIf RBtnGarm_Cond.Checked = True Then
                    FrmJavabEN.Txt6.Text = "8 ˚ C"
                End If
            End If


            ' The ambient wording comes from RBtnSard, RBtnGarm and RBtnMid, not from the _Cond
            ' buttons that drive the search, so those captions are what the user sees here.
            If RBtnSard_Cond.Checked = True Then
                FrmJavabEN.Txt3.Text = RBtnSard.Text
            End If
            If RBtnGarm_Cond.Checked = True Then
                FrmJavabEN.Txt3.Text = RBtnGarm.Text
            End If
            If RBtnMid_Cond.Checked = True Then
                FrmJavabEN.Txt3.Text = RBtnMid.Text
            End If

            ' This shows the refrigerant entry whose index chose both the table and Zarib above.
            FrmJavabEN.Txt5.Text = CmbxRef.SelectedItem.ToString
            ' This caption and the colours below are written on every click, so they replace
            ' whatever the form showed before.
            FrmJavabEN.BtnCond_Jav.Text = "Evaporator Selection"
            FrmJavabEN.GrpJavab.ForeColor = Drawing.Color.DarkSlateBlue
            ' Txt1 to Txt6 get the colour given to the form itself at the start of the click.
            FrmJavabEN.Txt1.BackColor = Drawing.Color.FromArgb(234, 226, 235)
            FrmJavabEN.Txt2.BackColor = Drawing.Color.FromArgb(234, 226, 235)
            FrmJavabEN.Txt3.BackColor = Drawing.Color.FromArgb(234, 226, 235)
            FrmJavabEN.Txt4.BackColor = Drawing.Color.FromArgb(234, 226, 235)
            FrmJavabEN.Txt5.BackColor = Drawing.Color.FromArgb(234, 226, 235)
            FrmJavabEN.Txt6.BackColor = Drawing.Color.FromArgb(234, 226, 235)

            ' Label6 gets the text boxes' font so the ΔT label matches the result fields.
            FontE = FrmJavabEN.Txt1.Font

            FrmJavabEN.Label6.Font = FontE

            ' Show alone may leave an already open form behind this one. BringToFront raises it
            ' either way.
            FrmJavabEN.Show()
            FrmJavabEN.BringToFront()
        End If
    End Sub

End Class
