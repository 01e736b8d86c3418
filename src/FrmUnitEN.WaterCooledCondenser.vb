' Handles the water-cooled condenser button: it checks that a compressor and a water temperature
' are chosen, refills the condenser tables and the two heat tables, and turns the form's
' selections into multiplying factors. The chosen heat value times those factors gives HeatW.
' HeatW is compared with the capacities in ArrWCond to pick at most two condensers per table row,
' and each pick calls PorWCond with the row and index left in b and c. Finally it copies the
' inputs onto FrmJavabEN as a summary and shows that form. The tables, HeatW, WCondCap, b and c
' are not declared here, so they outlive this method, and every PorWCond call falls after khali
' and before the summary fields are written.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class FrmUnitEN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Does its work only when both CmbxWComp and CmbxTAb have text. Otherwise a message box names
    ''' the missing input and nothing else happens, and the compressor message wins when both are
    ''' empty.
    ''' </summary>
    Private Sub BtnWCond_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnWCond.Click
        If CmbxWComp.Text = "" Then
            MsgBox("Please Select the Compressor", , "Compressor Selection")
        ElseIf CmbxTAb.Text = "" Then
            MsgBox("Please Enter the water temperature.", , "Water Temperature")
        Else


            ' Abm is the water-temperature factor and Bad the water-quality factor. As locals they
            ' start at 0 on every click, so a temperature outside the listed cases, or no checked
            ' quality button, leaves a 0 factor and makes HeatW 0.
            Dim Abm, Bad As Double
            ' j and s hold the first and second match positions. When a For loop ends without Exit
            ' For they sit one past the upper bound, which is how the Select Case blocks below
            ' tell a match from no match.
            Dim j, s As Integer

            ' ArrWCond(row, i) holds each condenser's capacity as the number used for matching,
            ' and TxtWCond(row, i, 0..6) holds the same unit as text. Rows 0 to 3 are searched
            ' under RbtnAhan and row 4 under RbtnSteel, and the row sizes (4, 9, 8, 3, 5) must
            ' match the For bounds below. Capacities rise with the index in every row, so the
            ' first match found is the smallest capacity above HeatW.
            ArrWCond(0, 0) = 21
            ' Field 1 of TxtWCond repeats the ArrWCond capacity as a string, so a capacity change
            ' has to be made in both places.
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

            ' Row 1 has nine entries, indexes 0 to 8, matching the For j = 0 To 8 search further
            ' down.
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

            ' Row 2 runs to index 7 and row 3 to index 2, and these upper bounds are hard-coded
            ' again in the search loops.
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

            ' Row 4 is searched only under RbtnSteel. Its capacities (38 to 91) repeat values from
            ' row 1, so the same HeatW picks a unit of the same capacity under either button.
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

            ' ArrDWMW is indexed by compressor (the CmbxWComp SelectedIndex) and application
            ' column (CoolType 0, 1 or 2), and is read when RbtnWDWM is checked. The combo's item
            ' order must line up with these row numbers. Assignments are interleaved across rows,
            ' but each cell is written once, so their order has no effect.
            ArrDWMW(0, 0) = 18.1
            ArrDWMW(0, 1) = 9.9
            ArrDWMW(0, 2) = 23.7
            ArrDWMW(1, 1) = 12.5
            ArrDWMW(1, 0) = 22.5
            ArrDWMW(2, 1) = 14.3
            ArrDWMW(1, 2) = 30.7
            ArrDWMW(2, 0) = 25.4
            ArrDWMW(3, 1) = 14
            ArrDWMW(2, 2) = 33.6
            ArrDWMW(3, 0) = 30.4
            ArrDWMW(3, 2) = 39.9
            ArrDWMW(4, 1) = 24.2
            ArrDWMW(4, 0) = 41.8
            ArrDWMW(5, 1) = 24.2
            ArrDWMW(4, 2) = 54.2
            ArrDWMW(5, 0) = 46.7
            ArrDWMW(5, 2) = 60.6
            ArrDWMW(6, 0) = 59.6
            ArrDWMW(6, 2) = 77.5
            ArrDWMW(7, 0) = 70.3
            ArrDWMW(7, 2) = 92
            ArrDWMW(8, 0) = 87.3
            ArrDWMW(8, 2) = 112.5
            ArrDWMW(9, 0) = 103
            ArrDWMW(9, 2) = 134.5
            ArrDWMW(10, 0) = 149.5
            ArrDWMW(10, 2) = 195.5
            ArrDWMW(11, 0) = 169.5
            ArrDWMW(11, 2) = 222

            ' Columns 0 and 2 continue here up to row 23, with column 1 values for rows 6 to 17
            ' set alongside them.
            ArrDWMW(12, 0) = 13.5
            ArrDWMW(6, 1) = 6.9
            ArrDWMW(12, 2) = 17.9
            ArrDWMW(13, 0) = 15.7
            ArrDWMW(7, 1) = 8.2
            ArrDWMW(13, 2) = 20.7
            ArrDWMW(14, 0) = 19.5
            ArrDWMW(8, 1) = 10.4
            ArrDWMW(14, 2) = 25.7
            ArrDWMW(15, 0) = 23.4
            ArrDWMW(9, 1) = 13.4
            ArrDWMW(15, 2) = 30.4
            ArrDWMW(16, 0) = 27.3
            ArrDWMW(10, 1) = 15.2
            ArrDWMW(16, 2) = 35.6
            ArrDWMW(17, 0) = 32.3
            ArrDWMW(11, 1) = 18.2
            ArrDWMW(17, 2) = 41.9
            ArrDWMW(18, 0) = 42.8
            ArrDWMW(12, 1) = 25.1
            ArrDWMW(18, 2) = 55
            ArrDWMW(19, 0) = 48.6
            ArrDWMW(13, 1) = 28
            ArrDWMW(19, 2) = 62.8
            ArrDWMW(20, 0) = 61.7
            ArrDWMW(14, 1) = 36.2
            ArrDWMW(20, 2) = 79.3
            ArrDWMW(21, 0) = 72.9
            ArrDWMW(15, 1) = 43.4
            ArrDWMW(21, 2) = 93.3
            ArrDWMW(22, 0) = 92.5
            ArrDWMW(16, 1) = 54.3
            ArrDWMW(22, 2) = 119
            ArrDWMW(23, 0) = 109.5
            ArrDWMW(17, 1) = 63.5
            ArrDWMW(23, 2) = 141

            ' Column 1 alone runs on to row 24, so it has one more row than the other two columns.
            ArrDWMW(18, 1) = 18.1
            ArrDWMW(19, 1) = 25
            ArrDWMW(20, 1) = 34.8
            ArrDWMW(21, 1) = 41.1
            ArrDWMW(22, 1) = 56.3
            ArrDWMW(23, 1) = 42.5
            ArrDWMW(24, 1) = 57.5

            ' ArrBitzW is the heat table used when RbtnWDWM is not checked and has the same
            ' layout. Columns 0 and 2 stop at row 13 while column 1 runs to row 23.
            ArrBitzW(0, 0) = 14.89
            ArrBitzW(0, 1) = 8.33
            ArrBitzW(0, 2) = 20.5

            ArrBitzW(1, 0) = 18.42
            ArrBitzW(1, 1) = 10.37
            ArrBitzW(1, 2) = 25.4

            ArrBitzW(2, 1) = 15.45
            ArrBitzW(2, 0) = 22.23
            ArrBitzW(3, 1) = 12.64
            ArrBitzW(2, 2) = 30.6

            ArrBitzW(3, 0) = 28.86
            ArrBitzW(4, 1) = 16.54
            ArrBitzW(3, 2) = 40.1

            ArrBitzW(5, 1) = 23.57
            ArrBitzW(4, 0) = 34.89
            ArrBitzW(6, 1) = 20.12
            ArrBitzW(4, 2) = 48.2

            ArrBitzW(5, 0) = 41.3
            ArrBitzW(7, 1) = 23.57
            ArrBitzW(5, 2) = 57.5

            ArrBitzW(8, 1) = 35.24
            ArrBitzW(6, 0) = 48.34
            ArrBitzW(9, 1) = 27.51
            ArrBitzW(6, 2) = 67.2
            ArrBitzW(10, 1) = 40.82
            ArrBitzW(11, 1) = 45.89

            ArrBitzW(7, 0) = 61.32
            ArrBitzW(12, 1) = 35.1
            ArrBitzW(7, 2) = 84.3

            ArrBitzW(8, 0) = 70.67
            ArrBitzW(13, 1) = 40.78
            ArrBitzW(8, 2) = 97.2

            ArrBitzW(14, 1) = 61.21
            ArrBitzW(9, 0) = 92.1
            ArrBitzW(15, 1) = 52.69
            ArrBitzW(9, 2) = 126.6

            ArrBitzW(10, 0) = 106.1
            ArrBitzW(16, 1) = 61.16
            ArrBitzW(10, 2) = 145.9

            ArrBitzW(17, 1) = 73.95
            ArrBitzW(11, 0) = 127.2
            ArrBitzW(18, 1) = 74.1
            ArrBitzW(11, 2) = 173.8

            ArrBitzW(12, 0) = 164.6
            ArrBitzW(12, 2) = 217
            ArrBitzW(13, 0) = 186.8
            ArrBitzW(13, 2) = 251
            ArrBitzW(19, 1) = 30.76
            ArrBitzW(20, 1) = 45.19
            ArrBitzW(21, 1) = 52.36
            ArrBitzW(22, 1) = 60.11
            ArrBitzW(23, 1) = 71.93


            ' The result form is recoloured and khali is called before any matching, so every
            ' PorWCond call below happens after this setup.
            FrmJavabEN.BackColor = Color.FromArgb(226, 237, 254)
            khali()
            ' CoolType picks the heat-table column and Atyp is a multiplier. Both stay 0 if none
            ' of the three application buttons is checked, which zeroes HeatW.
            Dim Type, CoolType As Integer
            Dim Atyp As Double


            ' SelectedIndex is used directly as the heat-table row, so the n-th entry of CmbxWComp
            ' reads row n.
            Type = CmbxWComp.SelectedIndex
            ' By the summary text below, column 0 is the over-zero cold room, column 1 the
            ' below-zero room and column 2 air conditioning. Only the below-zero case raises the
            ' heat value, by 30% through Atyp 1.3.
            If RbtnWbala.Checked = True Then
                CoolType = 0
                Atyp = 1
            End If
            If RbtnWPain.Checked = True Then
                CoolType = 1
                Atyp = 1.3
            End If
            If RbtnTah.Checked = True Then
                CoolType = 2
                Atyp = 1
            End If
            ' Maps the selected water temperature to Abm, from 0.7 at 23 to 2.17 at 36, with 30 as
            ' the neutral 1. Steps grow sharply above 33 (1.14, 1.34, 1.64, 2.17). With Option
            ' Strict Off, the Object SelectedItem is compared against the integer cases.
            Select Case CmbxTAb.SelectedItem
                Case 23
                    Abm = 0.7
                Case 24
                    Abm = 0.74
                Case 25
                    Abm = 0.79
                Case 26
                    Abm = 0.85
                Case 27
                    Abm = 0.91
                Case 28
                    Abm = 0.95
                Case 29
                    Abm = 0.97
                Case 30
                    Abm = 1
                Case 31
                    Abm = 1.05
                Case 32
                    Abm = 1.1
                Case 33
                    Abm = 1.14
                Case 34
                    Abm = 1.34
                Case 35
                    Abm = 1.64
                Case 36
                    Abm = 2.17
            End Select


            ' Each checked button overwrites Bad, so if several were checked, the last in this
            ' order (Borj, Darya, Rud, Sakht, Shahr) would set the factor.
            If AbBorj.Checked = True Then
                Bad = 1
            End If
            If AbDarya.Checked = True Then
                Bad = 0.788
            End If
            If AbRud.Checked = True Then
                Bad = 1.38
            End If
            If AbSakht.Checked = True Then
                Bad = 1.6
            End If
            If AbShahr.Checked = True Then
                Bad = 0.98
            End If

            ' Example: compressor row 0, over-zero room (column 0), RbtnWDWM, 30 degree water (Abm
            ' 1) and AbBorj (Bad 1) give HeatW = 18.1 × 1 × 1 × 1 = 18.1. The same choices with 35
            ' degree water give 18.1 × 1.64 = 29.684.
            If RbtnWDWM.Checked = True Then
                HeatW = ArrDWMW(Type, CoolType) * Abm * Bad * Atyp
            Else
                HeatW = ArrBitzW(Type, CoolType) * Abm * Bad * Atyp
            End If

            ' Each row is searched twice: first for a capacity strictly above HeatW and below 1.5
            ' × HeatW, then from the next index for one below 1.55 × HeatW. Every hit sets b (row)
            ' and c (index) and calls PorWCond at once, so one click can make up to eight calls
            ' here, in row order 0 to 3.
            If RbtnAhan.Checked Then
                For j = 0 To 3
                    WCondCap = ArrWCond(0, j)
                    ' With HeatW 18.1, 21 lies between 18.1 and 27.15, so j = 0 matches. In the
                    ' second search 30, 38 and 57 all exceed 18.1 × 1.55 = 28.055, so s ends at 4
                    ' and no second call is made.
                    If WCondCap > HeatW And WCondCap < (HeatW * 1.5) Then
                        b = 0
                        c = j
                        Exit For
                    End If
                Next j
                ' Case 0 To 3 holds only after Exit For. A loop that ran to its end leaves j at 4
                ' and skips the call.
                Select Case j
                    Case 0 To 3
                        PorWCond()
                End Select

                ' If the first search failed, j is 4 and this loop starts at 5, so it never runs.
                ' s stays 5, which the Select Case below also skips.
                For s = j + 1 To 3
                    WCondCap = ArrWCond(0, s)
                    ' The looser 1.55 ceiling lets a second, larger unit qualify even when it is
                    ' just past the first search's 1.5 limit, but it must still exceed HeatW.
                    If WCondCap > HeatW And WCondCap < (HeatW * 1.55) Then
                        b = 0
                        c = s
                        Exit For
                    End If
                Next s
                Select Case s
                    Case 0 To 3
                        PorWCond()
                End Select

                ' With the example HeatW 18.1, 21 matches here too (b = 1, c = 0) and 30 fails the
                ' 28.055 ceiling, so row 1 makes one call. Rows 2 and 3 then find nothing, since
                ' their smallest capacities (77 and 293) exceed 27.15.
                For j = 0 To 8
                    WCondCap = ArrWCond(1, j)
                    If WCondCap > HeatW And WCondCap < (HeatW * 1.5) Then
                        b = 1
                        c = j
                        Exit For
                    End If
                Next j
                Select Case j
                    Case 0 To 8
                        PorWCond()
                End Select

                For s = j + 1 To 8
                    WCondCap = ArrWCond(1, s)
                    If WCondCap > HeatW And WCondCap < (HeatW * 1.55) Then
                        b = 1
                        c = s
                        Exit For
                    End If
                Next s
                Select Case s
                    Case 0 To 8
                        PorWCond()
                End Select

                ' Row 2 starts at 77, so only heat values above about 51.3 (77 / 1.5) can match
                ' here.
                For j = 0 To 7
                    WCondCap = ArrWCond(2, j)
                    If WCondCap > HeatW And WCondCap < (HeatW * 1.5) Then
                        b = 2
                        c = j
                        Exit For
                    End If
                Next j
                Select Case j
                    Case 0 To 7
                        PorWCond()
                End Select
                For s = j + 1 To 7
                    WCondCap = ArrWCond(2, s)
                    If WCondCap > HeatW And WCondCap < (HeatW * 1.55) Then
                        b = 2
                        c = s
                        Exit For
                    End If
                Next s
                Select Case s
                    Case 0 To 7
                        PorWCond()
                End Select

                ' Row 3 holds the three largest units. Small heat values match nothing here, and
                ' the end-of-loop test skips the call.
                For j = 0 To 2
                    WCondCap = ArrWCond(3, j)
                    If WCondCap > HeatW And WCondCap < (HeatW * 1.5) Then
                        b = 3
                        c = j
                        Exit For
                    End If
                Next j
                Select Case j
                    Case 0 To 2
                        PorWCond()
                End Select

                For s = j + 1 To 2
                    WCondCap = ArrWCond(3, s)
                    If WCondCap > HeatW And WCondCap < (HeatW * 1.55) Then
                        b = 3
                        c = s
                        Exit For
                    End If
                Next s
                Select Case s
                    Case 0 To 2
                        PorWCond()
                End Select
            ElseIf RbtnSteel.Checked Then
                ' RbtnSteel searches only row 4 with the same two-step rule. If neither material
                ' button is checked, no search runs and PorWCond is never called, yet the summary
                ' form is still shown.
                For j = 0 To 4
                    WCondCap = ArrWCond(4, j)
                    If WCondCap > HeatW And WCondCap < (HeatW * 1.5) Then
                        b = 4
                        c = j
                        Exit For
                    End If
                Next j
                Select Case j
                    Case 0 To 4
                        PorWCond()
                End Select

                ' s starts one past the first match. After a failed first search it starts at 6,
                ' so this loop is skipped.
                For s = j + 1 To 4
                    WCondCap = ArrWCond(4, s)
                    If WCondCap > HeatW And WCondCap < (HeatW * 1.55) Then
                        b = 4
                        c = s
                        Exit For
                    End If
                Next s
                Select Case s
                    Case 0 To 4
                        PorWCond()
                End Select
            End If
            ' The summary is always filled after all PorWCond calls, whether or not any condenser
            ' matched.
            FrmJavabEN.PicHeader.Image = My.Resources.HCWE2
            FrmJavabEN.PicTitr.Image = My.Resources.TitrWCond
            FrmJavabEN.PicAks.Image = My.Resources.CondW
            ' Txt1 to Txt6 echo the inputs that produced HeatW, read from the same controls as the
            ' factors above.
            FrmJavabEN.Txt1.Text = CmbxWComp.Text
            FrmJavabEN.Label2.Text = "Application Condition:"
            If RbtnWbala.Checked = True Then
                FrmJavabEN.Txt2.Text = "Over-Zero Cold Room"
            ElseIf RbtnWPain.Checked = True Then
                FrmJavabEN.Txt2.Text = "Below-Zero Cold Room"
            ElseIf RbtnTah.Checked = True Then
                FrmJavabEN.Txt2.Text = "Air Conditioning"
            End If
            ' Each checked LBHava index overwrites Txt3, so the highest checked index wins. If
            ' none is checked, Txt3 keeps whatever text it had.
            If LBHava.GetItemChecked(0) = True Then
                FrmJavabEN.Txt3.Text = "Cold"
            End If
            If LBHava.GetItemChecked(1) = True Then
                FrmJavabEN.Txt3.Text = "Dry & Temperate"
            End If
            If LBHava.GetItemChecked(2) = True Then
                FrmJavabEN.Txt3.Text = "Humid & Temperate"
            End If
            If LBHava.GetItemChecked(3) = True Then
                FrmJavabEN.Txt3.Text = "Dry & Hot"
            End If
            If LBHava.GetItemChecked(4) = True Then
                FrmJavabEN.Txt3.Text = "Humid & hot"
            End If
            If LBHava.GetItemChecked(5) = True Then
                FrmJavabEN.Txt3.Text = "Very humid & Hot"
            End If
            FrmJavabEN.Label4.Text = "Water Temperature:"
            ' Shows the same selected item that chose Abm above.
            FrmJavabEN.Txt4.Text = CmbxTAb.SelectedItem.ToString & " " & ChrW(730) & " C"
            ' Convert.ToString returns an empty string when CmbxRef has no selection, so Txt5 is
            ' blank instead of raising an error.
            FrmJavabEN.Txt5.Text = Convert.ToString(CmbxRef.SelectedItem)
            ' Label6 takes Label1's font through FontF before its caption is set.
            FontF = FrmJavabEN.Label1.Font
            FrmJavabEN.Label6.Font = FontF
            FrmJavabEN.Label6.Text = "Water Quality:"
            ' Shows the checked button's own caption, except for AbSakht, which gets fixed text.
            ' This block checks Shahr before Rud, unlike the Bad block, which matters only if
            ' several are checked.
            If AbBorj.Checked = True Then
                FrmJavabEN.Txt6.Text = AbBorj.Text
            End If
            If AbDarya.Checked = True Then
                FrmJavabEN.Txt6.Text = AbDarya.Text
            End If
            If AbShahr.Checked = True Then
                FrmJavabEN.Txt6.Text = AbShahr.Text
            End If
            If AbRud.Checked = True Then
                FrmJavabEN.Txt6.Text = AbRud.Text
            End If
            If AbSakht.Checked = True Then
                FrmJavabEN.Txt6.Text = "Hard Water"
            End If
            ' Relabels the result form's button and sets the colours of the group and its six text
            ' boxes.
            FrmJavabEN.BtnCond_Jav.Text = "Evaporator Selection"
            FrmJavabEN.GrpJavab.ForeColor = Color.DarkSlateBlue
            FrmJavabEN.Txt1.BackColor = Color.FromArgb(226, 237, 254)
            FrmJavabEN.Txt2.BackColor = Color.FromArgb(226, 237, 254)
            FrmJavabEN.Txt3.BackColor = Color.FromArgb(226, 237, 254)
            FrmJavabEN.Txt4.BackColor = Color.FromArgb(226, 237, 254)
            FrmJavabEN.Txt5.BackColor = Color.FromArgb(226, 237, 254)
            FrmJavabEN.Txt6.BackColor = Color.FromArgb(226, 237, 254)
            ' Show makes the result form visible, and BringToFront raises it above other windows
            ' if it was already open.
            FrmJavabEN.Show()
            FrmJavabEN.BringToFront()
        End If
    End Sub


End Class
