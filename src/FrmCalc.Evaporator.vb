' Handles the evaporator-sizing button. It checks four inputs, loads a catalogue of models into
' the shared ArrEvap and TxtEvap arrays, and converts the entered capacity into Capacity. It then
' derives a factor f from ΔT and evaporator temperature using fifth-degree curves. Next it scans
' each size group of the chosen series for models whose corrected figure ArrEvap*f/FRef falls
' inside a window around Capacity, storing each hit in the shared b and c and calling Por. Finally
' it fills in FrmJavab and shows it. The tables and the fields a, f, FRef and Capacity must all be
' set before the scan, and khali runs before any Por call.
Partial Public Class FrmCalc
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each failed check shows one message box, moves focus to the field at fault and ends the
    ''' click without touching the tables or FrmJavab. The checks run in the order ΔT, capacity,
    ''' temperature, refrigerant, so only the first failing field is reported per click.
    ''' </summary>
    Private Sub BtnEvap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEvap.Click
        ' f is the correction factor the search multiplies by. g and h are only used when f is
        ' averaged from two neighbouring ΔT curves.
        Dim f, g, h As Double
        ' j and k are declared outside their loops because their values after each loop tell the
        ' search whether a model was found. A value of 10 or more means none was.
        Dim j, k As Integer
        ' Val reads only leading numeric characters, so an empty or non-numeric box gives 0 and
        ' fails the lower bound. Both ends are inclusive: 5 and 10 pass, while 4.9 and 10.1 are
        ' rejected.
        If Val(TxtDTEvap.Text) < 5 Or Val(TxtDTEvap.Text) > 10 Then
            ' MsgBoxRtlReading lays the Persian message out right to left.
            MsgBox("ΔT انتخابی باید عددی بین 5 و 10 باشد.", MsgBoxStyle.MsgBoxRtlReading, "ΔT خطا در انتخاب")
            ' Only the ΔT box is cleared on error; the later checks leave the user's text in
            ' place.
            TxtDTEvap.Text = ""
            TxtDTEvap.Focus()
        ElseIf TxtCapEvap.Text = "" Then
            MsgBox("لطفاً ظرفیت مورد نظر را وارد نمایید.", MsgBoxStyle.MsgBoxRtlReading, "خطا در ظرفیت")
            TxtCapEvap.Focus()
        ElseIf TxtTEvap.Text = "" Then
            MsgBox("لطفاً دمای اواپراتور را وارد نمایید.", MsgBoxStyle.MsgBoxRtlReading, "خطا در دما")
            TxtTEvap.Focus()
        ElseIf CmbxRef.SelectedItem Is Nothing Then
            MsgBox("لطفاً مبرد را انتخاب نمایید.", MsgBoxStyle.MsgBoxRtlReading, "انتخاب مبرد")
            CmbxRef.Focus()
        Else
            ' The catalogue is rebuilt on every valid click. ArrEvap(a, i, j) holds the figure the
            ' search scales, where a is the series, i the size group and j the model within the
            ' group. TxtEvap(a, i, j, 0 to 5) holds display strings for the same model: 0 is its
            ' name, 1 a figure matching or close to ArrEvap, 3 a size shared by the whole group, 4
            ' a number from 1 to 4 that steps up within the group. The search compares only
            ' ArrEvap, so a model's rating must be changed there to affect selection. Series 0,
            ' group 0 fills j 0 to 5, rising from 2.8 to 10.1.
            ArrEvap(0, 0, 0) = 2.8
            TxtEvap(0, 0, 0, 0) = "HCA-310"
            TxtEvap(0, 0, 0, 1) = "2.8"
            TxtEvap(0, 0, 0, 2) = "9"
            TxtEvap(0, 0, 0, 3) = "30 cm"
            TxtEvap(0, 0, 0, 4) = "1"
            TxtEvap(0, 0, 0, 5) = "2310"
            ArrEvap(0, 0, 1) = 3.4
            TxtEvap(0, 0, 1, 0) = "HCA-311"
            TxtEvap(0, 0, 1, 1) = "3.4"
            TxtEvap(0, 0, 1, 2) = "12"
            TxtEvap(0, 0, 1, 3) = "30 cm"
            TxtEvap(0, 0, 1, 4) = "1"
            TxtEvap(0, 0, 1, 5) = "2175"
            ArrEvap(0, 0, 2) = 5.7
            TxtEvap(0, 0, 2, 0) = "HCA-320"
            TxtEvap(0, 0, 2, 1) = "5.7"
            TxtEvap(0, 0, 2, 2) = "18"
            TxtEvap(0, 0, 2, 3) = "30 cm"
            TxtEvap(0, 0, 2, 4) = "2"
            TxtEvap(0, 0, 2, 5) = "4620"
            ArrEvap(0, 0, 3) = 6.9
            TxtEvap(0, 0, 3, 0) = "HCA-321"
            TxtEvap(0, 0, 3, 1) = "6.9"
            TxtEvap(0, 0, 3, 2) = "24"
            TxtEvap(0, 0, 3, 3) = "30 cm"
            TxtEvap(0, 0, 3, 4) = "2"
            TxtEvap(0, 0, 3, 5) = "4350"
            ArrEvap(0, 0, 4) = 8.3
            TxtEvap(0, 0, 4, 0) = "HCA-330"
            TxtEvap(0, 0, 4, 1) = "8.3"
            TxtEvap(0, 0, 4, 2) = "27"
            TxtEvap(0, 0, 4, 3) = "30 cm"
            TxtEvap(0, 0, 4, 4) = "3"
            TxtEvap(0, 0, 4, 5) = "6930"
            ArrEvap(0, 0, 5) = 10.1
            TxtEvap(0, 0, 5, 0) = "HCA-331"
            TxtEvap(0, 0, 5, 1) = "10.1"
            TxtEvap(0, 0, 5, 2) = "36"
            TxtEvap(0, 0, 5, 3) = "30 cm"
            TxtEvap(0, 0, 5, 4) = "3"
            TxtEvap(0, 0, 5, 5) = "6525"

            ' Group 1 of series 0 fills j 0 to 7, from 4.1 to 18.4. In every group filled here
            ' ArrEvap rises with j, so the first hit in a group is its smallest model inside the
            ' window. Example: Capacity 10 with f = 1 and FRef = 1 gives the window 9.5 to 13. The
            ' values 4.1 through 8.4 fail, and 10.3 at j = 4 is the first hit.
            ArrEvap(0, 1, 0) = 4.1
            TxtEvap(0, 1, 0, 0) = "HCA-413"
            TxtEvap(0, 1, 0, 1) = "4.1"
            TxtEvap(0, 1, 0, 2) = "14"
            TxtEvap(0, 1, 0, 3) = "42 cm"
            TxtEvap(0, 1, 0, 4) = "1"
            TxtEvap(0, 1, 0, 5) = "3410"
            ArrEvap(0, 1, 1) = 4.9
            TxtEvap(0, 1, 1, 0) = "HCA-414"
            TxtEvap(0, 1, 1, 1) = "4.9"
            TxtEvap(0, 1, 1, 2) = "19"
            TxtEvap(0, 1, 1, 3) = "42 cm"
            TxtEvap(0, 1, 1, 4) = "1"
            TxtEvap(0, 1, 1, 5) = "3190"
            ArrEvap(0, 1, 2) = 6.1
            TxtEvap(0, 1, 2, 0) = "HCA-415"
            TxtEvap(0, 1, 2, 1) = "6.1"
            TxtEvap(0, 1, 2, 2) = "28"
            TxtEvap(0, 1, 2, 3) = "42 cm"
            TxtEvap(0, 1, 2, 4) = "1"
            TxtEvap(0, 1, 2, 5) = "2970"
            ArrEvap(0, 1, 3) = 8.4
            TxtEvap(0, 1, 3, 0) = "HCA-423"
            TxtEvap(0, 1, 3, 1) = "8"
            TxtEvap(0, 1, 3, 2) = "28"
            TxtEvap(0, 1, 3, 3) = "42 cm"
            TxtEvap(0, 1, 3, 4) = "2"
            TxtEvap(0, 1, 3, 5) = "6820"
            ArrEvap(0, 1, 4) = 10.3
            TxtEvap(0, 1, 4, 0) = "HCA-424"
            TxtEvap(0, 1, 4, 1) = "9.7"
            TxtEvap(0, 1, 4, 2) = "38"
            TxtEvap(0, 1, 4, 3) = "42 cm"
            TxtEvap(0, 1, 4, 4) = "2"
            TxtEvap(0, 1, 4, 5) = "6380"
            ArrEvap(0, 1, 5) = 12.3
            TxtEvap(0, 1, 5, 0) = "HCA-425"
            TxtEvap(0, 1, 5, 1) = "12.3"
            TxtEvap(0, 1, 5, 2) = "56"
            TxtEvap(0, 1, 5, 3) = "42 cm"
            TxtEvap(0, 1, 5, 4) = "2"
            TxtEvap(0, 1, 5, 5) = "5940"
            ArrEvap(0, 1, 6) = 14.7
            TxtEvap(0, 1, 6, 0) = "HCA-434"
            TxtEvap(0, 1, 6, 1) = "14.7"
            TxtEvap(0, 1, 6, 2) = "56"
            TxtEvap(0, 1, 6, 3) = "42 cm"
            TxtEvap(0, 1, 6, 4) = "3"
            TxtEvap(0, 1, 6, 5) = "9570"
            ArrEvap(0, 1, 7) = 18.4
            TxtEvap(0, 1, 7, 0) = "HCA-435"
            TxtEvap(0, 1, 7, 1) = "18.4"
            TxtEvap(0, 1, 7, 2) = "84"
            TxtEvap(0, 1, 7, 3) = "42 cm"
            TxtEvap(0, 1, 7, 4) = "3"
            TxtEvap(0, 1, 7, 5) = "8910"

            ' Group 2 is the only group that fills all ten slots, j 0 to 9, from 11.8 to 62.
            ' Groups 0, 1 and 3 fill fewer, yet the scan reads j up to 9 in every group.
            ArrEvap(0, 2, 0) = 11.8
            TxtEvap(0, 2, 0, 0) = "HCA-518"
            TxtEvap(0, 2, 0, 1) = "11.8"
            TxtEvap(0, 2, 0, 2) = "46"
            TxtEvap(0, 2, 0, 3) = "50 cm"
            TxtEvap(0, 2, 0, 4) = "1"
            TxtEvap(0, 2, 0, 5) = "6600"
            ArrEvap(0, 2, 1) = 14.3
            TxtEvap(0, 2, 1, 0) = "HCA-519"
            TxtEvap(0, 2, 1, 1) = "14.3"
            TxtEvap(0, 2, 1, 2) = "62"
            TxtEvap(0, 2, 1, 3) = "50 cm"
            TxtEvap(0, 2, 1, 4) = "1"
            TxtEvap(0, 2, 1, 5) = "6150"
            ArrEvap(0, 2, 2) = 18
            TxtEvap(0, 2, 2, 0) = "HCA-527"
            TxtEvap(0, 2, 2, 1) = "18"
            TxtEvap(0, 2, 2, 2) = "62"
            TxtEvap(0, 2, 2, 3) = "50 cm"
            TxtEvap(0, 2, 2, 4) = "2"
            TxtEvap(0, 2, 2, 5) = "14500"
            ArrEvap(0, 2, 3) = 24
            TxtEvap(0, 2, 3, 0) = "HCA-528"
            TxtEvap(0, 2, 3, 1) = "24"
            TxtEvap(0, 2, 3, 2) = "92"
            TxtEvap(0, 2, 3, 3) = "50 cm"
            TxtEvap(0, 2, 3, 4) = "2"
            TxtEvap(0, 2, 3, 5) = "13200"
            ArrEvap(0, 2, 4) = 28.7
            TxtEvap(0, 2, 4, 0) = "HCA-529"
            TxtEvap(0, 2, 4, 1) = "28.7"
            TxtEvap(0, 2, 4, 2) = "123"
            TxtEvap(0, 2, 4, 3) = "50 cm"
            TxtEvap(0, 2, 4, 4) = "2"
            TxtEvap(0, 2, 4, 5) = "12300"
            ArrEvap(0, 2, 5) = 33
            TxtEvap(0, 2, 5, 0) = "HCA-535"
            TxtEvap(0, 2, 5, 1) = "33"
            TxtEvap(0, 2, 5, 2) = "112"
            TxtEvap(0, 2, 5, 3) = "50 cm"
            TxtEvap(0, 2, 5, 4) = "3"
            TxtEvap(0, 2, 5, 5) = "18150"
            ArrEvap(0, 2, 6) = 36.3
            TxtEvap(0, 2, 6, 0) = "HCA-538"
            TxtEvap(0, 2, 6, 1) = "36.3"
            TxtEvap(0, 2, 6, 2) = "140"
            TxtEvap(0, 2, 6, 3) = "50 cm"
            TxtEvap(0, 2, 6, 4) = "3"
            TxtEvap(0, 2, 6, 5) = "19800"
            ArrEvap(0, 2, 7) = 43.8
            TxtEvap(0, 2, 7, 0) = "HCA-539"
            TxtEvap(0, 2, 7, 1) = "43.8"
            TxtEvap(0, 2, 7, 2) = "185"
            TxtEvap(0, 2, 7, 3) = "50 cm"
            TxtEvap(0, 2, 7, 4) = "3"
            TxtEvap(0, 2, 7, 5) = "18500"
            ArrEvap(0, 2, 8) = 48.7
            TxtEvap(0, 2, 8, 0) = "HCA-548"
            TxtEvap(0, 2, 8, 1) = "48.7"
            TxtEvap(0, 2, 8, 2) = "187"
            TxtEvap(0, 2, 8, 3) = "50 cm"
            TxtEvap(0, 2, 8, 4) = "4"
            TxtEvap(0, 2, 8, 5) = "35200"
            ArrEvap(0, 2, 9) = 62
            TxtEvap(0, 2, 9, 0) = "HCA-549"
            TxtEvap(0, 2, 9, 1) = "58.6"
            TxtEvap(0, 2, 9, 2) = "246"
            TxtEvap(0, 2, 9, 3) = "50 cm"
            TxtEvap(0, 2, 9, 4) = "4"
            TxtEvap(0, 2, 9, 5) = "24650"

            ' Group 3 of series 0 fills j 0 to 7, from 22.8 to 114. Example of the strict bounds:
            ' Capacity 100 with f = 1 and FRef = 1 gives the window 95 to 130. The model at
            ' exactly 95 is not above 95, so 114 at j = 7 becomes the hit.
            ArrEvap(0, 3, 0) = 22.8
            TxtEvap(0, 3, 0, 0) = "HCA-6110"
            TxtEvap(0, 3, 0, 1) = "22.8"
            TxtEvap(0, 3, 0, 2) = "86"
            TxtEvap(0, 3, 0, 3) = "63 cm"
            TxtEvap(0, 3, 0, 4) = "1"
            TxtEvap(0, 3, 0, 5) = "13800"
            ArrEvap(0, 3, 1) = 27.8
            TxtEvap(0, 3, 1, 0) = "HCA-6111"
            TxtEvap(0, 3, 1, 1) = "27.8"
            TxtEvap(0, 3, 1, 2) = "115"
            TxtEvap(0, 3, 1, 3) = "63 cm"
            TxtEvap(0, 3, 1, 4) = "1"
            TxtEvap(0, 3, 1, 5) = "13100"
            ArrEvap(0, 3, 2) = 47
            TxtEvap(0, 3, 2, 0) = "HCA-6210"
            TxtEvap(0, 3, 2, 1) = "47"
            TxtEvap(0, 3, 2, 2) = "173"
            TxtEvap(0, 3, 2, 3) = "63 cm"
            TxtEvap(0, 3, 2, 4) = "2"
            TxtEvap(0, 3, 2, 5) = "27600"
            ArrEvap(0, 3, 3) = 56.2
            TxtEvap(0, 3, 3, 0) = "HCA-6211"
            TxtEvap(0, 3, 3, 1) = "56.2"
            TxtEvap(0, 3, 3, 2) = "231"
            TxtEvap(0, 3, 3, 3) = "63 cm"
            TxtEvap(0, 3, 3, 4) = "2"
            TxtEvap(0, 3, 3, 5) = "26200"
            ArrEvap(0, 3, 4) = 71
            TxtEvap(0, 3, 4, 0) = "HCA-6310"
            TxtEvap(0, 3, 4, 1) = "71"
            TxtEvap(0, 3, 4, 2) = "260"
            TxtEvap(0, 3, 4, 3) = "63 cm"
            TxtEvap(0, 3, 4, 4) = "3"
            TxtEvap(0, 3, 4, 5) = "41400"
            ArrEvap(0, 3, 5) = 85.4
            TxtEvap(0, 3, 5, 0) = "HCA-6311"
            TxtEvap(0, 3, 5, 1) = "85.4"
            TxtEvap(0, 3, 5, 2) = "346"
            TxtEvap(0, 3, 5, 3) = "63 cm"
            TxtEvap(0, 3, 5, 4) = "3"
            TxtEvap(0, 3, 5, 5) = "39300"
            ArrEvap(0, 3, 6) = 95
            TxtEvap(0, 3, 6, 0) = "HCA-6410"
            TxtEvap(0, 3, 6, 1) = "95"
            TxtEvap(0, 3, 6, 2) = "346"
            TxtEvap(0, 3, 6, 3) = "63 cm"
            TxtEvap(0, 3, 6, 4) = "4"
            TxtEvap(0, 3, 6, 5) = "55200"
            ArrEvap(0, 3, 7) = 114
            TxtEvap(0, 3, 7, 0) = "HCA-6411"
            TxtEvap(0, 3, 7, 1) = "114"
            TxtEvap(0, 3, 7, 2) = "461"
            TxtEvap(0, 3, 7, 3) = "63 cm"
            TxtEvap(0, 3, 7, 4) = "4"
            TxtEvap(0, 3, 7, 5) = "52400"

            ' Series 1 (a = 1, chosen by RbtnE) repeats the group layout of series 0, with the
            ' same sizes and slot counts. Its figures at a given position are lower, for example
            ' 2.3 against 2.8 at group 0, slot 0.
            ArrEvap(1, 0, 0) = 2.3
            TxtEvap(1, 0, 0, 0) = "HCE-310"
            TxtEvap(1, 0, 0, 1) = "2.3"
            TxtEvap(1, 0, 0, 2) = "6"
            TxtEvap(1, 0, 0, 3) = "30 cm"
            TxtEvap(1, 0, 0, 4) = "1"
            TxtEvap(1, 0, 0, 5) = "2475"
            ArrEvap(1, 0, 1) = 2.9
            TxtEvap(1, 0, 1, 0) = "HCE-311"
            TxtEvap(1, 0, 1, 1) = "2.9"
            TxtEvap(1, 0, 1, 2) = "9"
            TxtEvap(1, 0, 1, 3) = "30 cm"
            TxtEvap(1, 0, 1, 4) = "1"
            TxtEvap(1, 0, 1, 5) = "2340"
            ArrEvap(1, 0, 2) = 4.8
            TxtEvap(1, 0, 2, 0) = "HCE-320"
            TxtEvap(1, 0, 2, 1) = "4.8"
            TxtEvap(1, 0, 2, 2) = "13"
            TxtEvap(1, 0, 2, 3) = "30 cm"
            TxtEvap(1, 0, 2, 4) = "2"
            TxtEvap(1, 0, 2, 5) = "4950"
            ArrEvap(1, 0, 3) = 5.9
            TxtEvap(1, 0, 3, 0) = "HCE-321"
            TxtEvap(1, 0, 3, 1) = "5.9"
            TxtEvap(1, 0, 3, 2) = "17"
            TxtEvap(1, 0, 3, 3) = "30 cm"
            TxtEvap(1, 0, 3, 4) = "2"
            TxtEvap(1, 0, 3, 5) = "4675"
            ArrEvap(1, 0, 4) = 7.1
            TxtEvap(1, 0, 4, 0) = "HCE-330"
            TxtEvap(1, 0, 4, 1) = "7.1"
            TxtEvap(1, 0, 4, 2) = "19"
            TxtEvap(1, 0, 4, 3) = "30 cm"
            TxtEvap(1, 0, 4, 4) = "3"
            TxtEvap(1, 0, 4, 5) = "7425"
            ArrEvap(1, 0, 5) = 8.8
            TxtEvap(1, 0, 5, 0) = "HCE-331"
            TxtEvap(1, 0, 5, 1) = "8.8"
            TxtEvap(1, 0, 5, 2) = "26"
            TxtEvap(1, 0, 5, 3) = "30 cm"
            TxtEvap(1, 0, 5, 4) = "3"
            TxtEvap(1, 0, 5, 5) = "7020"

            ' Example of both passes: a = 1, Capacity 10, f = 1, FRef = 1. The first window 9.5 to
            ' 13 skips 3.5 through 8.8 and hits 11 at j = 5. The second pass then accepts 12.8 at
            ' k = 6, which lies in 10 to 15.
            ArrEvap(1, 1, 0) = 3.5
            TxtEvap(1, 1, 0, 0) = "HCE-413"
            TxtEvap(1, 1, 0, 1) = "3.5"
            TxtEvap(1, 1, 0, 2) = "10"
            TxtEvap(1, 1, 0, 3) = "42 cm"
            TxtEvap(1, 1, 0, 4) = "1"
            TxtEvap(1, 1, 0, 5) = "3630"
            ArrEvap(1, 1, 1) = 4.1
            TxtEvap(1, 1, 1, 0) = "HCE-414"
            TxtEvap(1, 1, 1, 1) = "4.1"
            TxtEvap(1, 1, 1, 2) = "13"
            TxtEvap(1, 1, 1, 3) = "42 cm"
            TxtEvap(1, 1, 1, 4) = "1"
            TxtEvap(1, 1, 1, 5) = "3410"
            ArrEvap(1, 1, 2) = 5.5
            TxtEvap(1, 1, 2, 0) = "HCE-415"
            TxtEvap(1, 1, 2, 1) = "5.5"
            TxtEvap(1, 1, 2, 2) = "20"
            TxtEvap(1, 1, 2, 3) = "42 cm"
            TxtEvap(1, 1, 2, 4) = "1"
            TxtEvap(1, 1, 2, 5) = "3190"
            ArrEvap(1, 1, 3) = 7.0
            TxtEvap(1, 1, 3, 0) = "HCE-423"
            TxtEvap(1, 1, 3, 1) = "7"
            TxtEvap(1, 1, 3, 2) = "20"
            TxtEvap(1, 1, 3, 3) = "42 cm"
            TxtEvap(1, 1, 3, 4) = "2"
            TxtEvap(1, 1, 3, 5) = "7260"
            ArrEvap(1, 1, 4) = 8.8
            TxtEvap(1, 1, 4, 0) = "HCE-424"
            TxtEvap(1, 1, 4, 1) = "8.5"
            TxtEvap(1, 1, 4, 2) = "27"
            TxtEvap(1, 1, 4, 3) = "42 cm"
            TxtEvap(1, 1, 4, 4) = "2"
            TxtEvap(1, 1, 4, 5) = "6820"
            ArrEvap(1, 1, 5) = 11
            TxtEvap(1, 1, 5, 0) = "HCE-425"
            TxtEvap(1, 1, 5, 1) = "11"
            TxtEvap(1, 1, 5, 2) = "40"
            TxtEvap(1, 1, 5, 3) = "42 cm"
            TxtEvap(1, 1, 5, 4) = "2"
            TxtEvap(1, 1, 5, 5) = "6380"
            ArrEvap(1, 1, 6) = 12.8
            TxtEvap(1, 1, 6, 0) = "HCE-434"
            TxtEvap(1, 1, 6, 1) = "12.8"
            TxtEvap(1, 1, 6, 2) = "40"
            TxtEvap(1, 1, 6, 3) = "42 cm"
            TxtEvap(1, 1, 6, 4) = "3"
            TxtEvap(1, 1, 6, 5) = "10230"
            ArrEvap(1, 1, 7) = 16.2
            TxtEvap(1, 1, 7, 0) = "HCE-435"
            TxtEvap(1, 1, 7, 1) = "16.2"
            TxtEvap(1, 1, 7, 2) = "60"
            TxtEvap(1, 1, 7, 3) = "42 cm"
            TxtEvap(1, 1, 7, 4) = "3"
            TxtEvap(1, 1, 7, 5) = "9570"

            ' Group 2 of series 1 fills all ten slots, from 10.5 to 52.1. Example: Capacity 30
            ' with f = 1 and FRef = 1 gives a first hit of 32 at j = 6 in 28.5 to 39. The second
            ' pass then takes 39.5 at k = 7, which lies in 30 to 45.
            ArrEvap(1, 2, 0) = 10.5
            TxtEvap(1, 2, 0, 0) = "HCE-518"
            TxtEvap(1, 2, 0, 1) = "10.5"
            TxtEvap(1, 2, 0, 2) = "33"
            TxtEvap(1, 2, 0, 3) = "50 cm"
            TxtEvap(1, 2, 0, 4) = "1"
            TxtEvap(1, 2, 0, 5) = "7150"
            ArrEvap(1, 2, 1) = 12.9
            TxtEvap(1, 2, 1, 0) = "HCE-519"
            TxtEvap(1, 2, 1, 1) = "12.9"
            TxtEvap(1, 2, 1, 2) = "44"
            TxtEvap(1, 2, 1, 3) = "50 cm"
            TxtEvap(1, 2, 1, 4) = "1"
            TxtEvap(1, 2, 1, 5) = "6700"
            ArrEvap(1, 2, 2) = 15.6
            TxtEvap(1, 2, 2, 0) = "HCE-527"
            TxtEvap(1, 2, 2, 1) = "15.6"
            TxtEvap(1, 2, 2, 2) = "44"
            TxtEvap(1, 2, 2, 3) = "50 cm"
            TxtEvap(1, 2, 2, 4) = "2"
            TxtEvap(1, 2, 2, 5) = "15200"
            ArrEvap(1, 2, 3) = 20.8
            TxtEvap(1, 2, 3, 0) = "HCE-528"
            TxtEvap(1, 2, 3, 1) = "21.4"
            TxtEvap(1, 2, 3, 2) = "66"
            TxtEvap(1, 2, 3, 3) = "50 cm"
            TxtEvap(1, 2, 3, 4) = "2"
            TxtEvap(1, 2, 3, 5) = "14300"
            ArrEvap(1, 2, 4) = 25.9
            TxtEvap(1, 2, 4, 0) = "HCE-529"
            TxtEvap(1, 2, 4, 1) = "25.9"
            TxtEvap(1, 2, 4, 2) = "88"
            TxtEvap(1, 2, 4, 3) = "50 cm"
            TxtEvap(1, 2, 4, 4) = "2"
            TxtEvap(1, 2, 4, 5) = "13400"
            ArrEvap(1, 2, 5) = 27
            TxtEvap(1, 2, 5, 0) = "HCE-535"
            TxtEvap(1, 2, 5, 1) = "29.2"
            TxtEvap(1, 2, 5, 2) = "80"
            TxtEvap(1, 2, 5, 3) = "50 cm"
            TxtEvap(1, 2, 5, 4) = "3"
            TxtEvap(1, 2, 5, 5) = "18900"
            ArrEvap(1, 2, 6) = 32
            TxtEvap(1, 2, 6, 0) = "HCE-538"
            TxtEvap(1, 2, 6, 1) = "32.5"
            TxtEvap(1, 2, 6, 2) = "100"
            TxtEvap(1, 2, 6, 3) = "50 cm"
            TxtEvap(1, 2, 6, 4) = "3"
            TxtEvap(1, 2, 6, 5) = "21500"
            ArrEvap(1, 2, 7) = 39.5
            TxtEvap(1, 2, 7, 0) = "HCE-539"
            TxtEvap(1, 2, 7, 1) = "39.5"
            TxtEvap(1, 2, 7, 2) = "132"
            TxtEvap(1, 2, 7, 3) = "50 cm"
            TxtEvap(1, 2, 7, 4) = "3"
            TxtEvap(1, 2, 7, 5) = "20100"
            ArrEvap(1, 2, 8) = 43.5
            TxtEvap(1, 2, 8, 0) = "HCE-548"
            TxtEvap(1, 2, 8, 1) = "43.5"
            TxtEvap(1, 2, 8, 2) = "132"
            TxtEvap(1, 2, 8, 3) = "50 cm"
            TxtEvap(1, 2, 8, 4) = "4"
            TxtEvap(1, 2, 8, 5) = "28600"
            ArrEvap(1, 2, 9) = 52.1
            TxtEvap(1, 2, 9, 0) = "HCE-549"
            TxtEvap(1, 2, 9, 1) = "52.1"
            TxtEvap(1, 2, 9, 2) = "176"
            TxtEvap(1, 2, 9, 3) = "50 cm"
            TxtEvap(1, 2, 9, 4) = "4"
            TxtEvap(1, 2, 9, 5) = "26800"

            ' Group 3 of series 1 fills j 0 to 7, from 20.4 to 102.
            ArrEvap(1, 3, 0) = 20.4
            TxtEvap(1, 3, 0, 0) = "HCE-6110"
            TxtEvap(1, 3, 0, 1) = "20.4"
            TxtEvap(1, 3, 0, 2) = "62"
            TxtEvap(1, 3, 0, 3) = "63 cm"
            TxtEvap(1, 3, 0, 4) = "1"
            TxtEvap(1, 3, 0, 5) = "14500"
            ArrEvap(1, 3, 1) = 25
            TxtEvap(1, 3, 1, 0) = "HCE-6111"
            TxtEvap(1, 3, 1, 1) = "25"
            TxtEvap(1, 3, 1, 2) = "82"
            TxtEvap(1, 3, 1, 3) = "63 cm"
            TxtEvap(1, 3, 1, 4) = "1"
            TxtEvap(1, 3, 1, 5) = "13900"
            ArrEvap(1, 3, 2) = 41.4
            TxtEvap(1, 3, 2, 0) = "HCE-6210"
            TxtEvap(1, 3, 2, 1) = "41.4"
            TxtEvap(1, 3, 2, 2) = "124"
            TxtEvap(1, 3, 2, 3) = "63 cm"
            TxtEvap(1, 3, 2, 4) = "2"
            TxtEvap(1, 3, 2, 5) = "29000"
            ArrEvap(1, 3, 3) = 50.2
            TxtEvap(1, 3, 3, 0) = "HCE-6211"
            TxtEvap(1, 3, 3, 1) = "50.2"
            TxtEvap(1, 3, 3, 2) = "165"
            TxtEvap(1, 3, 3, 3) = "63 cm"
            TxtEvap(1, 3, 3, 4) = "2"
            TxtEvap(1, 3, 3, 5) = "27800"
            ArrEvap(1, 3, 4) = 63
            TxtEvap(1, 3, 4, 0) = "HCE-6310"
            TxtEvap(1, 3, 4, 1) = "63"
            TxtEvap(1, 3, 4, 2) = "186"
            TxtEvap(1, 3, 4, 3) = "63 cm"
            TxtEvap(1, 3, 4, 4) = "3"
            TxtEvap(1, 3, 4, 5) = "43500"
            ArrEvap(1, 3, 5) = 76.1
            TxtEvap(1, 3, 5, 0) = "HCE-6311"
            TxtEvap(1, 3, 5, 1) = "76.1"
            TxtEvap(1, 3, 5, 2) = "247"
            TxtEvap(1, 3, 5, 3) = "63 cm"
            TxtEvap(1, 3, 5, 4) = "3"
            TxtEvap(1, 3, 5, 5) = "41700"
            ArrEvap(1, 3, 6) = 83
            TxtEvap(1, 3, 6, 0) = "HCE-6410"
            TxtEvap(1, 3, 6, 1) = "83"
            TxtEvap(1, 3, 6, 2) = "247"
            TxtEvap(1, 3, 6, 3) = "63 cm"
            TxtEvap(1, 3, 6, 4) = "4"
            TxtEvap(1, 3, 6, 5) = "58000"
            ArrEvap(1, 3, 7) = 102
            TxtEvap(1, 3, 7, 0) = "HCE-6411"
            TxtEvap(1, 3, 7, 1) = "102"
            TxtEvap(1, 3, 7, 2) = "330"
            TxtEvap(1, 3, 7, 3) = "63 cm"
            TxtEvap(1, 3, 7, 4) = "4"
            TxtEvap(1, 3, 7, 5) = "55600"

            ' Series 2 (a = 2, chosen by RbtnF) starts at group 1. Nothing in this method assigns
            ' ArrEvap(2, 0, j), yet the scan still visits group 0 for this series. Group 1 fills j
            ' 0 to 7, from 3 to 14.2.
            ArrEvap(2, 1, 0) = 3
            TxtEvap(2, 1, 0, 0) = "HCF-413"
            TxtEvap(2, 1, 0, 1) = "3"
            TxtEvap(2, 1, 0, 2) = "8"
            TxtEvap(2, 1, 0, 3) = "42 cm"
            TxtEvap(2, 1, 0, 4) = "1"
            TxtEvap(2, 1, 0, 5) = "3850"
            ArrEvap(2, 1, 1) = 3.9
            TxtEvap(2, 1, 1, 0) = "HCF-414"
            TxtEvap(2, 1, 1, 1) = "3.5"
            TxtEvap(2, 1, 1, 2) = "10"
            TxtEvap(2, 1, 1, 3) = "42 cm"
            TxtEvap(2, 1, 1, 4) = "1"
            TxtEvap(2, 1, 1, 5) = "3630"
            ArrEvap(2, 1, 2) = 4.8
            TxtEvap(2, 1, 2, 0) = "HCF-415"
            TxtEvap(2, 1, 2, 1) = "4.8"
            TxtEvap(2, 1, 2, 2) = "15"
            TxtEvap(2, 1, 2, 3) = "42 cm"
            TxtEvap(2, 1, 2, 4) = "1"
            TxtEvap(2, 1, 2, 5) = "3410"
            ArrEvap(2, 1, 3) = 6
            TxtEvap(2, 1, 3, 0) = "HCF-423"
            TxtEvap(2, 1, 3, 1) = "6"
            TxtEvap(2, 1, 3, 2) = "15"
            TxtEvap(2, 1, 3, 3) = "42 cm"
            TxtEvap(2, 1, 3, 4) = "2"
            TxtEvap(2, 1, 3, 5) = "7700"
            ArrEvap(2, 1, 4) = 7.3
            TxtEvap(2, 1, 4, 0) = "HCF-424"
            TxtEvap(2, 1, 4, 1) = "7"
            TxtEvap(2, 1, 4, 2) = "20"
            TxtEvap(2, 1, 4, 3) = "42 cm"
            TxtEvap(2, 1, 4, 4) = "2"
            TxtEvap(2, 1, 4, 5) = "7260"
            ArrEvap(2, 1, 5) = 9.4
            TxtEvap(2, 1, 5, 0) = "HCF-425"
            TxtEvap(2, 1, 5, 1) = "9.4"
            TxtEvap(2, 1, 5, 2) = "30"
            TxtEvap(2, 1, 5, 3) = "42 cm"
            TxtEvap(2, 1, 5, 4) = "2"
            TxtEvap(2, 1, 5, 5) = "6820"
            ArrEvap(2, 1, 6) = 10.5
            TxtEvap(2, 1, 6, 0) = "HCF-434"
            TxtEvap(2, 1, 6, 1) = "10.5"
            TxtEvap(2, 1, 6, 2) = "30"
            TxtEvap(2, 1, 6, 3) = "42 cm"
            TxtEvap(2, 1, 6, 4) = "3"
            TxtEvap(2, 1, 6, 5) = "10890"
            ArrEvap(2, 1, 7) = 14.2
            TxtEvap(2, 1, 7, 0) = "HCF-435"
            TxtEvap(2, 1, 7, 1) = "14.2"
            TxtEvap(2, 1, 7, 2) = "45"
            TxtEvap(2, 1, 7, 3) = "42 cm"
            TxtEvap(2, 1, 7, 4) = "3"
            TxtEvap(2, 1, 7, 5) = "10230"

            ' Group 2 of series 2 fills all ten slots, from 9.3 to 46.5. Across series the same
            ' slot shrinks: group 2, slot 0 is 11.8, 10.5, 9.3 and 8.5 for series 0 to 3.
            ArrEvap(2, 2, 0) = 9.3
            TxtEvap(2, 2, 0, 0) = "HCF-518"
            TxtEvap(2, 2, 0, 1) = "9.3"
            TxtEvap(2, 2, 0, 2) = "25"
            TxtEvap(2, 2, 0, 3) = "50 cm"
            TxtEvap(2, 2, 0, 4) = "1"
            TxtEvap(2, 2, 0, 5) = "7600"
            ArrEvap(2, 2, 1) = 11.3
            TxtEvap(2, 2, 1, 0) = "HCF-519"
            TxtEvap(2, 2, 1, 1) = "11.3"
            TxtEvap(2, 2, 1, 2) = "33"
            TxtEvap(2, 2, 1, 3) = "50 cm"
            TxtEvap(2, 2, 1, 4) = "1"
            TxtEvap(2, 2, 1, 5) = "7150"
            ArrEvap(2, 2, 2) = 13.3
            TxtEvap(2, 2, 2, 0) = "HCF-527"
            TxtEvap(2, 2, 2, 1) = "13.3"
            TxtEvap(2, 2, 2, 2) = "33"
            TxtEvap(2, 2, 2, 3) = "50 cm"
            TxtEvap(2, 2, 2, 4) = "2"
            TxtEvap(2, 2, 2, 5) = "16000"
            ArrEvap(2, 2, 3) = 18.8
            TxtEvap(2, 2, 3, 0) = "HCF-528"
            TxtEvap(2, 2, 3, 1) = "18.8"
            TxtEvap(2, 2, 3, 2) = "50"
            TxtEvap(2, 2, 3, 3) = "50 cm"
            TxtEvap(2, 2, 3, 4) = "2"
            TxtEvap(2, 2, 3, 5) = "15200"
            ArrEvap(2, 2, 4) = 22.8
            TxtEvap(2, 2, 4, 0) = "HCF-529"
            TxtEvap(2, 2, 4, 1) = "22.8"
            TxtEvap(2, 2, 4, 2) = "66"
            TxtEvap(2, 2, 4, 3) = "50 cm"
            TxtEvap(2, 2, 4, 4) = "2"
            TxtEvap(2, 2, 4, 5) = "14300"
            ArrEvap(2, 2, 5) = 25
            TxtEvap(2, 2, 5, 0) = "HCF-535"
            TxtEvap(2, 2, 5, 1) = "25"
            TxtEvap(2, 2, 5, 2) = "60"
            TxtEvap(2, 2, 5, 3) = "50 cm"
            TxtEvap(2, 2, 5, 4) = "3"
            TxtEvap(2, 2, 5, 5) = "19900"
            ArrEvap(2, 2, 6) = 28.3
            TxtEvap(2, 2, 6, 0) = "HCF-538"
            TxtEvap(2, 2, 6, 1) = "28.3"
            TxtEvap(2, 2, 6, 2) = "74"
            TxtEvap(2, 2, 6, 3) = "50 cm"
            TxtEvap(2, 2, 6, 4) = "3"
            TxtEvap(2, 2, 6, 5) = "22800"
            ArrEvap(2, 2, 7) = 35
            TxtEvap(2, 2, 7, 0) = "HCF-539"
            TxtEvap(2, 2, 7, 1) = "35"
            TxtEvap(2, 2, 7, 2) = "100"
            TxtEvap(2, 2, 7, 3) = "50 cm"
            TxtEvap(2, 2, 7, 4) = "3"
            TxtEvap(2, 2, 7, 5) = "21400"
            ArrEvap(2, 2, 8) = 37.5
            TxtEvap(2, 2, 8, 0) = "HCF-548"
            TxtEvap(2, 2, 8, 1) = "37.5"
            TxtEvap(2, 2, 8, 2) = "100"
            TxtEvap(2, 2, 8, 3) = "50 cm"
            TxtEvap(2, 2, 8, 4) = "4"
            TxtEvap(2, 2, 8, 5) = "30400"
            ArrEvap(2, 2, 9) = 46.5
            TxtEvap(2, 2, 9, 0) = "HCF-549"
            TxtEvap(2, 2, 9, 1) = "46.5"
            TxtEvap(2, 2, 9, 2) = "132"
            TxtEvap(2, 2, 9, 3) = "50 cm"
            TxtEvap(2, 2, 9, 4) = "4"
            TxtEvap(2, 2, 9, 5) = "28600"

            ' Group 3 of series 2 fills j 0 to 7, from 17.7 to 91.
            ArrEvap(2, 3, 0) = 17.7
            TxtEvap(2, 3, 0, 0) = "HCF-6110"
            TxtEvap(2, 3, 0, 1) = "17.7"
            TxtEvap(2, 3, 0, 2) = "46"
            TxtEvap(2, 3, 0, 3) = "63 cm"
            TxtEvap(2, 3, 0, 4) = "1"
            TxtEvap(2, 3, 0, 5) = "15250"
            ArrEvap(2, 3, 1) = 22
            TxtEvap(2, 3, 1, 0) = "HCF-6111"
            TxtEvap(2, 3, 1, 1) = "22"
            TxtEvap(2, 3, 1, 2) = "62"
            TxtEvap(2, 3, 1, 3) = "63 cm"
            TxtEvap(2, 3, 1, 4) = "1"
            TxtEvap(2, 3, 1, 5) = "14600"
            ArrEvap(2, 3, 2) = 36
            TxtEvap(2, 3, 2, 0) = "HCF-6210"
            TxtEvap(2, 3, 2, 1) = "36"
            TxtEvap(2, 3, 2, 2) = "93"
            TxtEvap(2, 3, 2, 3) = "63 cm"
            TxtEvap(2, 3, 2, 4) = "2"
            TxtEvap(2, 3, 2, 5) = "30500"
            ArrEvap(2, 3, 3) = 44.7
            TxtEvap(2, 3, 3, 0) = "HCF-6211"
            TxtEvap(2, 3, 3, 1) = "44.7"
            TxtEvap(2, 3, 3, 2) = "124"
            TxtEvap(2, 3, 3, 3) = "63 cm"
            TxtEvap(2, 3, 3, 4) = "2"
            TxtEvap(2, 3, 3, 5) = "29200"
            ArrEvap(2, 3, 4) = 54.3
            TxtEvap(2, 3, 4, 0) = "HCF-6310"
            TxtEvap(2, 3, 4, 1) = "54.3"
            TxtEvap(2, 3, 4, 2) = "140"
            TxtEvap(2, 3, 4, 3) = "63 cm"
            TxtEvap(2, 3, 4, 4) = "3"
            TxtEvap(2, 3, 4, 5) = "45750"
            ArrEvap(2, 3, 5) = 67.8
            TxtEvap(2, 3, 5, 0) = "HCF-6311"
            TxtEvap(2, 3, 5, 1) = "67.8"
            TxtEvap(2, 3, 5, 2) = "185"
            TxtEvap(2, 3, 5, 3) = "63 cm"
            TxtEvap(2, 3, 5, 4) = "3"
            TxtEvap(2, 3, 5, 5) = "43800"
            ArrEvap(2, 3, 6) = 73
            TxtEvap(2, 3, 6, 0) = "HCF-6410"
            TxtEvap(2, 3, 6, 1) = "73"
            TxtEvap(2, 3, 6, 2) = "185"
            TxtEvap(2, 3, 6, 3) = "63 cm"
            TxtEvap(2, 3, 6, 4) = "4"
            TxtEvap(2, 3, 6, 5) = "61000"
            ArrEvap(2, 3, 7) = 91
            TxtEvap(2, 3, 7, 0) = "HCF-6411"
            TxtEvap(2, 3, 7, 1) = "91"
            TxtEvap(2, 3, 7, 2) = "247"
            TxtEvap(2, 3, 7, 3) = "63 cm"
            TxtEvap(2, 3, 7, 4) = "4"
            TxtEvap(2, 3, 7, 5) = "58400"

            ' Series 3 (a = 3, chosen by RbtnT) starts at group 2, so only groups 2 and 3 are
            ' assigned for it here. Group 2 fills all ten slots, from 8.5 to 42.5.
            ArrEvap(3, 2, 0) = 8.5
            TxtEvap(3, 2, 0, 0) = "HCT-518"
            TxtEvap(3, 2, 0, 1) = "8.5"
            TxtEvap(3, 2, 0, 2) = "20"
            TxtEvap(3, 2, 0, 3) = "50 cm"
            TxtEvap(3, 2, 0, 4) = "1"
            TxtEvap(3, 2, 0, 5) = "8000"
            ArrEvap(3, 2, 1) = 10.4
            TxtEvap(3, 2, 1, 0) = "HCT-519"
            TxtEvap(3, 2, 1, 1) = "10.4"
            TxtEvap(3, 2, 1, 2) = "25"
            TxtEvap(3, 2, 1, 3) = "50 cm"
            TxtEvap(3, 2, 1, 4) = "1"
            TxtEvap(3, 2, 1, 5) = "7600"
            ArrEvap(3, 2, 2) = 12
            TxtEvap(3, 2, 2, 0) = "HCT-527"
            TxtEvap(3, 2, 2, 1) = "12"
            TxtEvap(3, 2, 2, 2) = "25"
            TxtEvap(3, 2, 2, 3) = "50 cm"
            TxtEvap(3, 2, 2, 4) = "2"
            TxtEvap(3, 2, 2, 5) = "17000"
            ArrEvap(3, 2, 3) = 17.3
            TxtEvap(3, 2, 3, 0) = "HCT-528"
            TxtEvap(3, 2, 3, 1) = "17.3"
            TxtEvap(3, 2, 3, 2) = "38"
            TxtEvap(3, 2, 3, 3) = "50 cm"
            TxtEvap(3, 2, 3, 4) = "2"
            TxtEvap(3, 2, 3, 5) = "16000"
            ArrEvap(3, 2, 4) = 21
            TxtEvap(3, 2, 4, 0) = "HCT-529"
            TxtEvap(3, 2, 4, 1) = "21"
            TxtEvap(3, 2, 4, 2) = "50"
            TxtEvap(3, 2, 4, 3) = "50 cm"
            TxtEvap(3, 2, 4, 4) = "2"
            TxtEvap(3, 2, 4, 5) = "15200"
            ArrEvap(3, 2, 5) = 23
            TxtEvap(3, 2, 5, 0) = "HCT-535"
            TxtEvap(3, 2, 5, 1) = "23"
            TxtEvap(3, 2, 5, 2) = "45"
            TxtEvap(3, 2, 5, 3) = "50 cm"
            TxtEvap(3, 2, 5, 4) = "3"
            TxtEvap(3, 2, 5, 5) = "21100"
            ArrEvap(3, 2, 6) = 26
            TxtEvap(3, 2, 6, 0) = "HCT-538"
            TxtEvap(3, 2, 6, 1) = "26"
            TxtEvap(3, 2, 6, 2) = "56"
            TxtEvap(3, 2, 6, 3) = "50 cm"
            TxtEvap(3, 2, 6, 4) = "3"
            TxtEvap(3, 2, 6, 5) = "24000"
            ArrEvap(3, 2, 7) = 32
            TxtEvap(3, 2, 7, 0) = "HCT-539"
            TxtEvap(3, 2, 7, 1) = "32"
            TxtEvap(3, 2, 7, 2) = "75"
            TxtEvap(3, 2, 7, 3) = "50 cm"
            TxtEvap(3, 2, 7, 4) = "3"
            TxtEvap(3, 2, 7, 5) = "22800"
            ArrEvap(3, 2, 8) = 34.6
            TxtEvap(3, 2, 8, 0) = "HCT-548"
            TxtEvap(3, 2, 8, 1) = "34.6"
            TxtEvap(3, 2, 8, 2) = "75"
            TxtEvap(3, 2, 8, 3) = "50 cm"
            TxtEvap(3, 2, 8, 4) = "4"
            TxtEvap(3, 2, 8, 5) = "32000"
            ArrEvap(3, 2, 9) = 42.5
            TxtEvap(3, 2, 9, 0) = "HCT-549"
            TxtEvap(3, 2, 9, 1) = "42.5"
            TxtEvap(3, 2, 9, 2) = "100"
            TxtEvap(3, 2, 9, 3) = "50 cm"
            TxtEvap(3, 2, 9, 4) = "4"
            TxtEvap(3, 2, 9, 5) = "30400"

            ' Group 3 of series 3 fills j 0 to 7, from 16 to 84. This is the last table entry, and
            ' the search below relies on everything above being in place.
            ArrEvap(3, 3, 0) = 16
            TxtEvap(3, 3, 0, 0) = "HCT-6110"
            TxtEvap(3, 3, 0, 1) = "16"
            TxtEvap(3, 3, 0, 2) = "35"
            TxtEvap(3, 3, 0, 3) = "63 cm"
            TxtEvap(3, 3, 0, 4) = "1"
            TxtEvap(3, 3, 0, 5) = "16500"
            ArrEvap(3, 3, 1) = 20
            TxtEvap(3, 3, 1, 0) = "HCT-6111"
            TxtEvap(3, 3, 1, 1) = "20"
            TxtEvap(3, 3, 1, 2) = "47"
            TxtEvap(3, 3, 1, 3) = "63 cm"
            TxtEvap(3, 3, 1, 4) = "1"
            TxtEvap(3, 3, 1, 5) = "15900"
            ArrEvap(3, 3, 2) = 32
            TxtEvap(3, 3, 2, 0) = "HCT-6210"
            TxtEvap(3, 3, 2, 1) = "32"
            TxtEvap(3, 3, 2, 2) = "70"
            TxtEvap(3, 3, 2, 3) = "63 cm"
            TxtEvap(3, 3, 2, 4) = "2"
            TxtEvap(3, 3, 2, 5) = "33000"
            ArrEvap(3, 3, 3) = 41
            TxtEvap(3, 3, 3, 0) = "HCT-6211"
            TxtEvap(3, 3, 3, 1) = "41"
            TxtEvap(3, 3, 3, 2) = "94"
            TxtEvap(3, 3, 3, 3) = "63 cm"
            TxtEvap(3, 3, 3, 4) = "2"
            TxtEvap(3, 3, 3, 5) = "31800"
            ArrEvap(3, 3, 4) = 49
            TxtEvap(3, 3, 4, 0) = "HCT-6310"
            TxtEvap(3, 3, 4, 1) = "49"
            TxtEvap(3, 3, 4, 2) = "105"
            TxtEvap(3, 3, 4, 3) = "63 cm"
            TxtEvap(3, 3, 4, 4) = "3"
            TxtEvap(3, 3, 4, 5) = "49500"
            ArrEvap(3, 3, 5) = 62.5
            TxtEvap(3, 3, 5, 0) = "HCT-6311"
            TxtEvap(3, 3, 5, 1) = "62.5"
            TxtEvap(3, 3, 5, 2) = "140"
            TxtEvap(3, 3, 5, 3) = "63 cm"
            TxtEvap(3, 3, 5, 4) = "3"
            TxtEvap(3, 3, 5, 5) = "47700"
            ArrEvap(3, 3, 6) = 67
            TxtEvap(3, 3, 6, 0) = "HCT-6410"
            TxtEvap(3, 3, 6, 1) = "67"
            TxtEvap(3, 3, 6, 2) = "140"
            TxtEvap(3, 3, 6, 3) = "63 cm"
            TxtEvap(3, 3, 6, 4) = "4"
            TxtEvap(3, 3, 6, 5) = "66000"
            ArrEvap(3, 3, 7) = 84
            TxtEvap(3, 3, 7, 0) = "HCT-6411"
            TxtEvap(3, 3, 7, 1) = "84"
            TxtEvap(3, 3, 7, 2) = "186"
            TxtEvap(3, 3, 7, 3) = "63 cm"
            TxtEvap(3, 3, 7, 4) = "4"
            TxtEvap(3, 3, 7, 5) = "63600"

            ' Styling FrmJavab and calling khali both come before the search, so they precede
            ' every Por call the scan makes.
            FrmJavab.BackColor = Color.LightGoldenrodYellow
            khali()

            ' FUnit is the number of entered units per kW, since Capacity is shown later with a kW
            ' suffix; index 0 takes the entry as it is. Example: index 1 with 8600 entered gives
            ' 8600 / 860 = 10. An index outside 0 to 3, including -1 when nothing is selected,
            ' matches no case and leaves FUnit as it was.
            Select Case CmbxEkW.SelectedIndex
                Case Is = 0
                    FUnit = 1
                Case Is = 1
                    FUnit = 860
                Case Is = 2
                    FUnit = 3413
                Case Is = 3
                    FUnit = 0.284
            End Select

            'Capacity unit Conversion
            Capacity = Val(TxtCapEvap.Text) / FUnit
            ' CInt rounds to the nearest whole number and takes the even one on a tie. So 7.4
            ' gives 7, both 7.5 and 8.5 give 8, and 9.6 gives 10. After the 5 to 10 check, DT
            ' therefore lies in 5 to 10.
            DT = CInt(Val(TxtDTEvap.Text))
            ' ET is the evaporator temperature fed into the ΔT curves; it is not range-checked.
            ET = Val(TxtTEvap.Text)

            ' a picks the series dimension of ArrEvap: RbtnA gives 0, RbtnE 1, RbtnF 2 and RbtnT
            ' 3. If no button is checked, a keeps its previous value.
            If RbtnA.Checked = True Then a = 0
            If RbtnE.Checked = True Then a = 1
            If RbtnF.Checked = True Then a = 2
            If RbtnT.Checked = True Then a = 3

            ' DT holds the CInt-rounded input, so this test sees a whole number. The Select below
            ' then picks one curve in ET for each ΔT from 5 to 10.
            If DT = Int(DT) Then
                Select Case DT
                    Case Is = 5
                        ' Each curve has the form c5·ET^5 + c4·ET^4 + c3·ET^3 + c2·ET^2 + c1·ET +
                        ' c0, and here c2 is written as 1.67·1000·10^-6 = 0.00167. At ET = 0 only
                        ' c0 remains, so f = 0.7119. At ET = -10 the terms are -0.000984 + 0.01257
                        ' - 0.06344 + 0.167 - 0.2698 + 0.7119, which gives about 0.557.
                        f = 9.84 * (10 ^ -9) * (ET ^ 5) + 1.257 * (10 ^ -6) * (ET ^ 4) + 6.344 * (10 ^ -5) * (ET ^ 3) + (1.67 * 1000 * (10 ^ -6)) * (ET ^ 2) + 0.02698 * ET + 0.7119
                    Case Is = 6
                        f = 1.682 * (10 ^ -8) * (ET ^ 5) + 2.171 * (10 ^ -6) * (ET ^ 4) + 0.0001064 * (ET ^ 3) + (2.555 * 1000 * (10 ^ -6)) * (ET ^ 2) + 0.03532 * ET + 0.8708
                    Case Is = 7
                        f = 3.189 * (10 ^ -8) * (ET ^ 5) + 3.838 * (10 ^ -6) * (ET ^ 4) + 0.0001737 * (ET ^ 3) + (3.854 * 1000 * (10 ^ -6)) * (ET ^ 2) + 0.04987 * ET + 1.093
                    Case Is = 8
                        f = 1.538 * (10 ^ -8) * (ET ^ 5) + 2.14 * (10 ^ -6) * (ET ^ 4) + 0.0001145 * (ET ^ 3) + (3.072 * 1000 * (10 ^ -6)) * (ET ^ 2) + 0.0481 * ET + 1.245
                    Case Is = 9
                        f = 2.164 * (10 ^ -8) * (ET ^ 5) + 2.877 * (10 ^ -6) * (ET ^ 4) + 0.0001468 * (ET ^ 3) + (3.746 * 1000 * (10 ^ -6)) * (ET ^ 2) + 0.05549 * ET + 1.416
                    Case Is = 10
                        ' The constant terms rise with ΔT, from 0.7119 at 5 to 1.604 at 10, so at
                        ' ET = 0 a larger ΔT raises f and with it every corrected capacity in the
                        ' scan.
                        f = 2.759 * (10 ^ -8) * (ET ^ 5) + 3.573 * (10 ^ -6) * (ET ^ 4) + 0.0001765 * (ET ^ 3) + (4.363 * 1000 * (10 ^ -6)) * (ET ^ 2) + 0.06317 * ET + 1.604
                End Select
            Else
                ' For a fractional ΔT, Low and High are the whole values around it. For example,
                ' 7.4 gives 7 and 8.
                Dim Low As Double = Int(DT)
                Dim High As Double = Int(DT) + 1

                ' These cases repeat the curves used for f above, so g is the Low curve evaluated
                ' at ET.
                Select Case Low
                    Case Is = 5
                        g = 9.84 * (10 ^ -9) * (ET ^ 5) + 1.257 * (10 ^ -6) * (ET ^ 4) + 6.344 * (10 ^ -5) * (ET ^ 3) + (1.67 * 1000 * (10 ^ -6)) * (ET ^ 2) + 0.02698 * ET + 0.7119
                    Case Is = 6
                        g = 1.682 * (10 ^ -8) * (ET ^ 5) + 2.171 * (10 ^ -6) * (ET ^ 4) + 0.0001064 * (ET ^ 3) + (2.555 * 1000 * (10 ^ -6)) * (ET ^ 2) + 0.03532 * ET + 0.8708
                    Case Is = 7
                        g = 3.189 * (10 ^ -8) * (ET ^ 5) + 3.838 * (10 ^ -6) * (ET ^ 4) + 0.0001737 * (ET ^ 3) + (3.854 * 1000 * (10 ^ -6)) * (ET ^ 2) + 0.04987 * ET + 1.093
                    Case Is = 8
                        g = 1.538 * (10 ^ -8) * (ET ^ 5) + 2.14 * (10 ^ -6) * (ET ^ 4) + 0.0001145 * (ET ^ 3) + (3.072 * 1000 * (10 ^ -6)) * (ET ^ 2) + 0.0481 * ET + 1.245
                    Case Is = 9
                        g = 2.164 * (10 ^ -8) * (ET ^ 5) + 2.877 * (10 ^ -6) * (ET ^ 4) + 0.0001468 * (ET ^ 3) + (3.746 * 1000 * (10 ^ -6)) * (ET ^ 2) + 0.05549 * ET + 1.416
                    Case Is = 10
                        g = 2.759 * (10 ^ -8) * (ET ^ 5) + 3.573 * (10 ^ -6) * (ET ^ 4) + 0.0001765 * (ET ^ 3) + (4.363 * 1000 * (10 ^ -6)) * (ET ^ 2) + 0.06317 * ET + 1.604
                End Select

                ' h is the High curve evaluated at ET, using the same coefficient sets.
                Select Case High
                    Case Is = 5
                        h = 9.84 * (10 ^ -9) * (ET ^ 5) + 1.257 * (10 ^ -6) * (ET ^ 4) + 6.344 * (10 ^ -5) * (ET ^ 3) + (1.67 * 1000 * (10 ^ -6)) * (ET ^ 2) + 0.02698 * ET + 0.7119
                    Case Is = 6
                        h = 1.682 * (10 ^ -8) * (ET ^ 5) + 2.171 * (10 ^ -6) * (ET ^ 4) + 0.0001064 * (ET ^ 3) + (2.555 * 1000 * (10 ^ -6)) * (ET ^ 2) + 0.03532 * ET + 0.8708
                    Case Is = 7
                        h = 3.189 * (10 ^ -8) * (ET ^ 5) + 3.838 * (10 ^ -6) * (ET ^ 4) + 0.0001737 * (ET ^ 3) + (3.854 * 1000 * (10 ^ -6)) * (ET ^ 2) + 0.04987 * ET + 1.093
                    Case Is = 8
                        h = 1.538 * (10 ^ -8) * (ET ^ 5) + 2.14 * (10 ^ -6) * (ET ^ 4) + 0.0001145 * (ET ^ 3) + (3.072 * 1000 * (10 ^ -6)) * (ET ^ 2) + 0.0481 * ET + 1.245
                    Case Is = 9
                        h = 2.164 * (10 ^ -8) * (ET ^ 5) + 2.877 * (10 ^ -6) * (ET ^ 4) + 0.0001468 * (ET ^ 3) + (3.746 * 1000 * (10 ^ -6)) * (ET ^ 2) + 0.05549 * ET + 1.416
                    Case Is = 10
                        h = 2.759 * (10 ^ -8) * (ET ^ 5) + 3.573 * (10 ^ -6) * (ET ^ 4) + 0.0001765 * (ET ^ 3) + (4.363 * 1000 * (10 ^ -6)) * (ET ^ 2) + 0.06317 * ET + 1.604
                End Select

                ' The two curves get equal weight whatever the fraction, so 7.2 and 7.8 would both
                ' give (g + h) / 2 from the 7 and 8 curves.
                f = (g + h) / 2
            End If

            ' FRef divides each model figure in the scan: 1 for index 0, 1.03 for index 1 and 0.95
            ' for index 2. Example: ArrEvap 10.3 with f = 1 gives 10.3 at index 0, 10.3 / 1.03 =
            ' 10 at index 1 and about 10.84 at index 2. Any other index leaves FRef unchanged.
            Select Case CmbxRef.SelectedIndex
                Case Is = 0
                    FRef = 1
                Case Is = 1
                    FRef = 1.03
                Case Is = 2
                    FRef = 0.95
            End Select

            ' The scan walks the four size groups of series a and may record up to two models per
            ' group, calling Por after each one. b and c are shared with Por and always hold the
            ' latest hit when it runs.
            For i = 0 To 3
                ' The first window is strictly above 95% and below 130% of Capacity. With Capacity
                ' 10 that means 9.5 < EvapCap < 13, so a model at exactly 9.5 or 13 is skipped.
                For j = 0 To 9
                    ' EvapCap is the catalogue figure multiplied by the ΔT and temperature factor,
                    ' then divided by the refrigerant factor.
                    EvapCap = ArrEvap(a, i, j) * f / FRef
                    If EvapCap > Capacity * 0.95 And EvapCap < Capacity * 1.3 Then
                        b = i
                        c = j
                        ' Exit For leaves j at the hit's index. A loop that finds nothing ends
                        ' with j = 10.
                        Exit For
                    End If
                Next
                ' A j of 0 to 9 therefore means a first hit exists, and only then does Por run for
                ' it.
                Select Case j
                    Case 0, 1, 2, 3, 4, 5, 6, 7, 8, 9
                        Por()
                End Select
                ' The second pass starts just after the first hit, so it never returns the same
                ' model. With no first hit, j is 10 and k starts at 11, so the loop is skipped.
                k = j + 1
                ' k runs up to 9 in every group, including slots past the last model this method
                ' assigns in that group.
                Do While k < 10
                    ' This uses the same corrected figure as the first pass, with the same f and
                    ' FRef.
                    EvapCap = ArrEvap(a, i, k) * f / FRef
                    ' The second window is strictly above 100% and below 150% of Capacity, so it
                    ' can accept a model larger than the first window allows. With Capacity 10 it
                    ' accepts 10 < EvapCap < 15.
                    If EvapCap > Capacity * 1 And EvapCap < Capacity * 1.5 Then
                        b = i
                        c = k
                        Exit Do
                    End If
                    k = k + 1
                Loop
                ' A k below 10 means Exit Do fired on a second hit. A k of 10 (scan exhausted) or
                ' 11 (no first hit) skips Por.
                Select Case k
                    Case 0, 1, 2, 3, 4, 5, 6, 7, 8, 9
                        Por()
                End Select
            Next

            ' The header picture follows the same radio buttons that set a, so it matches the
            ' searched series.
            FrmJavab.PicTitr.Image = My.Resources.TitrEvap
            FrmJavab.PicAks.Image = My.Resources.CYRERIO_0007
            If RbtnA.Checked = True Then FrmJavab.PicHeader.Image = My.Resources.HCA5
            If RbtnE.Checked = True Then FrmJavab.PicHeader.Image = My.Resources.HCE4
            If RbtnF.Checked = True Then FrmJavab.PicHeader.Image = My.Resources.HCF5
            If RbtnT.Checked = True Then FrmJavab.PicHeader.Image = My.Resources.HCT6
            ' Slots 3 and 6 are hidden, and slot 4 is shown and given Txt1's font, so this result
            ' uses slots 1, 2, 4 and 5.
            FrmJavab.Txt3.Visible = False
            FrmJavab.Label3.Visible = False
            FrmJavab.Txt4.Visible = True
            FrmJavab.Label4.Visible = True
            FrmJavab.Txt6.Visible = False
            FrmJavab.Label6.Visible = False
            Dim FontT1 As Font
            FontT1 = FrmJavab.Txt1.Font
            FrmJavab.Label4.Font = FontT1
            FrmJavab.Label1.Text = "ظرفیت مطلوب:"
            ' Str$ puts a leading space before a positive number. Capacity here is the converted
            ' value, for example 10 for 8600 entered at unit index 1.
            FrmJavab.Txt1.Text = Str$(Capacity) + " kW"
            FrmJavab.Label2.Text = "دمای اواپراتور:"
            ' The temperature is re-read from its box, which gives the same number as ET.
            FrmJavab.Txt2.Text = Str$(Val(TxtTEvap.Text)) + " ˚ C"
            FrmJavab.Label4.Text = "ΔT:"
            ' ΔT is shown from the raw box, not the rounded DT, so an entry of 7.4 displays 7.4
            ' even though the 7 curve was used.
            FrmJavab.Txt4.Text = Str$(Val(TxtDTEvap.Text)) + " ˚ C"
            ' A refrigerant has been selected, as checked before the search, so SelectedItem is set.
            FrmJavab.Txt5.Text = CmbxRef.SelectedItem.ToString
            FrmJavab.BtnCond_Jav.Text = "انتخاب کندانسور"
            FrmJavab.GrpJavab.ForeColor = Color.Olive
            ' All six text boxes are tinted, including Txt3 and Txt6, which were hidden above.
            FrmJavab.Txt1.BackColor = Color.LightGoldenrodYellow
            FrmJavab.Txt2.BackColor = Color.LightGoldenrodYellow
            FrmJavab.Txt3.BackColor = Color.LightGoldenrodYellow
            FrmJavab.Txt4.BackColor = Color.LightGoldenrodYellow
            FrmJavab.Txt5.BackColor = Color.LightGoldenrodYellow
            FrmJavab.Txt6.BackColor = Color.LightGoldenrodYellow

            ' Show comes after every field is set, and BringToFront raises the form if it is
            ' already open from an earlier click.
            FrmJavab.Show()
            FrmJavab.BringToFront()
        End If
    End Sub

End Class
