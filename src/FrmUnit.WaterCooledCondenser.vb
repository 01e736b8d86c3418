' Handles the water-cooled condenser button: it sizes condensers for the compressor chosen on the
' form and shows the result on FrmJavab. On each click it checks the two required combo boxes. It
' then loads the catalogue arrays. It scales the chosen compressor's table entry by factors for
' use condition, inlet water temperature and water quality to get HeatW. Next it scans the
' condenser rows for capacities just above that load. It calls PorWCond for each match, with b and
' c naming the model. Finally it fills and shows the result form. The catalogue arrays, HeatW,
' WCondCap, b, c and FontF are shared members not declared here, so they must be filled before the
' search reads them.
Partial Public Class FrmUnit
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Work runs in a fixed order: validate, fill tables, compute HeatW, match condensers, then
    ''' write the summary to FrmJavab. The matching loops read ArrWCond and HeatW, so moving the
    ''' table filling after them would make every comparison use stale or unfilled values.
    ''' </summary>
    Private Sub BtnWCond_Click( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs) _
    Handles BtnWCond.Click


        ' The method stops here before any array or form is touched when no compressor is chosen,
        ' so an empty choice leaves FrmJavab unchanged.
        If CmbxWComp.Text = "" Then
            MsgBox("لطفاً ابتدا نوع کمپرسور را انتخاب نمایید", MsgBoxStyle.MsgBoxRight, "انتخاب کمپرسور")
            Exit Sub
        End If

        ' Only an empty text is rejected here; a temperature outside 23 to 36 passes this check
        ' but leaves T2 at 0 further down, which makes HeatW 0.
        If CmbxTAb.Text = "" Then
            MsgBox("لطفاً دمای آب ورودی را تعیین نمایید.", MsgBoxStyle.MsgBoxRtlReading, "Water Temperature")
            Exit Sub
        End If


        'Data Entry

        '------------------------------------------------------------
        '-------------------مشخصات کندانسور-----------------

        'HCW 530
        ArrWCond(0, 0) = 21
        ' Within TxtWCond, the first index is the condenser group and the second is the model in
        ' that group, matching ArrWCond. Field 0 holds the model name and field 1 repeats the
        ' ArrWCond capacity as text. Fields 2 to 6 hold further catalogue figures as strings. When
        ' a capacity changes, ArrWCond and field 1 must be changed together.
        TxtWCond(0, 0, 0) = "HCW-530"
        TxtWCond(0, 0, 1) = "21"
        TxtWCond(0, 0, 2) = "1200"
        TxtWCond(0, 0, 3) = "168"
        TxtWCond(0, 0, 4) = "3.8"
        TxtWCond(0, 0, 5) = "4.6"
        TxtWCond(0, 0, 6) = "5"


        'HCW 730
        ArrWCond(0, 1) = 30
        ' Within every group the capacities rise with the column (21, 30, 38, 57 here), which the
        ' first-match loops rely on to pick the smallest model that fits.
        TxtWCond(0, 1, 0) = "HCW-730"
        TxtWCond(0, 1, 1) = "30"
        TxtWCond(0, 1, 2) = "1200"
        TxtWCond(0, 1, 3) = "168"
        TxtWCond(0, 1, 4) = "5.4"
        TxtWCond(0, 1, 5) = "5.3"
        TxtWCond(0, 1, 6) = "7.5"


        'HCW 1030
        ArrWCond(0, 2) = 38
        TxtWCond(0, 2, 0) = "HCW-1030"
        TxtWCond(0, 2, 1) = "38"
        TxtWCond(0, 2, 2) = "1200"
        TxtWCond(0, 2, 3) = "168"
        TxtWCond(0, 2, 4) = "6.8"
        TxtWCond(0, 2, 5) = "6.6"
        TxtWCond(0, 2, 6) = "10"


        'HCW 1530
        ArrWCond(0, 3) = 57
        TxtWCond(0, 3, 0) = "HCW-1530"
        TxtWCond(0, 3, 1) = "57"
        TxtWCond(0, 3, 2) = "1200"
        TxtWCond(0, 3, 3) = "219"
        TxtWCond(0, 3, 4) = "10.2"
        TxtWCond(0, 3, 5) = "9.9"
        TxtWCond(0, 3, 6) = "15"


        'HCW 540
        ArrWCond(1, 0) = 21
        ' Group 1 holds nine models in columns 0 to 8; its search loops run to 8, so adding a
        ' model here means raising those bounds and the Case lists too.
        TxtWCond(1, 0, 0) = "HCW-540"
        TxtWCond(1, 0, 1) = "21"
        TxtWCond(1, 0, 2) = "1500"
        TxtWCond(1, 0, 3) = "168"
        TxtWCond(1, 0, 4) = "3.8"
        TxtWCond(1, 0, 5) = "4.6"
        TxtWCond(1, 0, 6) = "5"


        'HCW 740
        ArrWCond(1, 1) = 30
        TxtWCond(1, 1, 0) = "HCW-740"
        TxtWCond(1, 1, 1) = "30"
        TxtWCond(1, 1, 2) = "1500"
        TxtWCond(1, 1, 3) = "168"
        TxtWCond(1, 1, 4) = "5.4"
        TxtWCond(1, 1, 5) = "5.3"
        TxtWCond(1, 1, 6) = "7.5"


        'HCW 1040
        ArrWCond(1, 2) = 38
        TxtWCond(1, 2, 0) = "HCW-1040"
        TxtWCond(1, 2, 1) = "38"
        TxtWCond(1, 2, 2) = "1500"
        TxtWCond(1, 2, 3) = "168"
        TxtWCond(1, 2, 4) = "6.8"
        TxtWCond(1, 2, 5) = "6.5"
        TxtWCond(1, 2, 6) = "10"


        'HCW 1540
        ArrWCond(1, 3) = 57
        TxtWCond(1, 3, 0) = "HCW-1540"
        TxtWCond(1, 3, 1) = "57"
        TxtWCond(1, 3, 2) = "1500"
        TxtWCond(1, 3, 3) = "219"
        TxtWCond(1, 3, 4) = "10.2"
        TxtWCond(1, 3, 5) = "9.9"
        TxtWCond(1, 3, 6) = "15"


        'HCW 2040
        ArrWCond(1, 4) = 67
        TxtWCond(1, 4, 0) = "HCW-2040"
        TxtWCond(1, 4, 1) = "67"
        TxtWCond(1, 4, 2) = "1500"
        TxtWCond(1, 4, 3) = "219"
        TxtWCond(1, 4, 4) = "12"
        TxtWCond(1, 4, 5) = "11.4"
        TxtWCond(1, 4, 6) = "20"


        'HCW 2540
        ArrWCond(1, 5) = 77
        TxtWCond(1, 5, 0) = "HCW-2540"
        TxtWCond(1, 5, 1) = "77"
        TxtWCond(1, 5, 2) = "1500"
        TxtWCond(1, 5, 3) = "219"
        TxtWCond(1, 5, 4) = "13.8"
        TxtWCond(1, 5, 5) = "13"
        TxtWCond(1, 5, 6) = "25"


        'HCW 3040
        ArrWCond(1, 6) = 91
        TxtWCond(1, 6, 0) = "HCW-3040"
        TxtWCond(1, 6, 1) = "91"
        TxtWCond(1, 6, 2) = "1500"
        TxtWCond(1, 6, 3) = "219"
        TxtWCond(1, 6, 4) = "16.3"
        TxtWCond(1, 6, 5) = "15.8"
        TxtWCond(1, 6, 6) = "30"


        'HCW 3540
        ArrWCond(1, 7) = 115
        TxtWCond(1, 7, 0) = "HCW-3540"
        TxtWCond(1, 7, 1) = "115"
        TxtWCond(1, 7, 2) = "1500"
        TxtWCond(1, 7, 3) = "273"
        TxtWCond(1, 7, 4) = "20.6"
        TxtWCond(1, 7, 5) = "20.1"
        TxtWCond(1, 7, 6) = "35"


        'HCW 4040
        ArrWCond(1, 8) = 136
        TxtWCond(1, 8, 0) = "HCW-4040"
        TxtWCond(1, 8, 1) = "136"
        TxtWCond(1, 8, 2) = "1500"
        TxtWCond(1, 8, 3) = "273"
        TxtWCond(1, 8, 4) = "24.4"
        TxtWCond(1, 8, 5) = "21.6"
        TxtWCond(1, 8, 6) = "40"


        'HCW 2550
        ArrWCond(2, 0) = 77
        ' Group 2 holds eight models, columns 0 to 7, matching the loop bound of 7 in the search.
        TxtWCond(2, 0, 0) = "HCW-2550"
        TxtWCond(2, 0, 1) = "77"
        TxtWCond(2, 0, 2) = "1800"
        TxtWCond(2, 0, 3) = "219"
        TxtWCond(2, 0, 4) = "13.8"
        TxtWCond(2, 0, 5) = "13"
        TxtWCond(2, 0, 6) = "25"


        'HCW 3050
        ArrWCond(2, 1) = 91
        TxtWCond(2, 1, 0) = "HCW-3050"
        TxtWCond(2, 1, 1) = "91"
        TxtWCond(2, 1, 2) = "1800"
        TxtWCond(2, 1, 3) = "219"
        TxtWCond(2, 1, 4) = "16.3"
        TxtWCond(2, 1, 5) = "15.9"
        TxtWCond(2, 1, 6) = "30"


        'HCW 3550
        ArrWCond(2, 2) = 115
        TxtWCond(2, 2, 0) = "HCW-3550"
        TxtWCond(2, 2, 1) = "115"
        TxtWCond(2, 2, 2) = "1800"
        TxtWCond(2, 2, 3) = "273"
        TxtWCond(2, 2, 4) = "20.6"
        TxtWCond(2, 2, 5) = "20.3"
        TxtWCond(2, 2, 6) = "35"


        'HCW 4050
        ArrWCond(2, 3) = 136
        TxtWCond(2, 3, 0) = "HCW-4050"
        TxtWCond(2, 3, 1) = "136"
        TxtWCond(2, 3, 2) = "1800"
        TxtWCond(2, 3, 3) = "273"
        TxtWCond(2, 3, 4) = "24.4"
        TxtWCond(2, 3, 5) = "21.5"
        TxtWCond(2, 3, 6) = "40"


        'HCW 5050
        ArrWCond(2, 4) = 161
        TxtWCond(2, 4, 0) = "HCW-5050"
        TxtWCond(2, 4, 1) = "161"
        TxtWCond(2, 4, 2) = "1800"
        TxtWCond(2, 4, 3) = "273"
        TxtWCond(2, 4, 4) = "28.8"
        TxtWCond(2, 4, 5) = "26.6"
        TxtWCond(2, 4, 6) = "50"


        'HCW 6050
        ArrWCond(2, 5) = 188
        TxtWCond(2, 5, 0) = "HCW-6050"
        TxtWCond(2, 5, 1) = "188"
        TxtWCond(2, 5, 2) = "1800"
        TxtWCond(2, 5, 3) = "324"
        TxtWCond(2, 5, 4) = "33.8"
        TxtWCond(2, 5, 5) = "31.6"
        TxtWCond(2, 5, 6) = "60"


        'HCW 7050
        ArrWCond(2, 6) = 215
        TxtWCond(2, 6, 0) = "HCW-7050"
        TxtWCond(2, 6, 1) = "215"
        TxtWCond(2, 6, 2) = "1800"
        TxtWCond(2, 6, 3) = "324"
        TxtWCond(2, 6, 4) = "38.5"
        TxtWCond(2, 6, 5) = "43.1"
        TxtWCond(2, 6, 6) = "70"


        'HCW 8050
        ArrWCond(2, 7) = 255
        TxtWCond(2, 7, 0) = "HCW-8050"
        TxtWCond(2, 7, 1) = "255"
        TxtWCond(2, 7, 2) = "1800"
        TxtWCond(2, 7, 3) = "324"
        TxtWCond(2, 7, 4) = "45.9"
        TxtWCond(2, 7, 5) = "46.4"
        TxtWCond(2, 7, 6) = "80"


        'HCW 9060
        ArrWCond(3, 0) = 293
        ' Group 3 holds only three models, columns 0 to 2, with the largest capacities in the
        ' catalogue (293 to 398).
        TxtWCond(3, 0, 0) = "HCW-9060"
        TxtWCond(3, 0, 1) = "293"
        TxtWCond(3, 0, 2) = "2000"
        TxtWCond(3, 0, 3) = "324"
        TxtWCond(3, 0, 4) = "52.5"
        TxtWCond(3, 0, 5) = "51.2"
        TxtWCond(3, 0, 6) = "90"


        'HCW 10060
        ArrWCond(3, 1) = 325
        TxtWCond(3, 1, 0) = "HCW-10060"
        TxtWCond(3, 1, 1) = "325"
        TxtWCond(3, 1, 2) = "2000"
        TxtWCond(3, 1, 3) = "356"
        TxtWCond(3, 1, 4) = "58.2"
        TxtWCond(3, 1, 5) = "66.8"
        TxtWCond(3, 1, 6) = "100"


        'HCW 12060
        ArrWCond(3, 2) = 398
        TxtWCond(3, 2, 0) = "HCW-12060"
        TxtWCond(3, 2, 1) = "398"
        TxtWCond(3, 2, 2) = "2000"
        TxtWCond(3, 2, 3) = "406"
        TxtWCond(3, 2, 4) = "71.3"
        TxtWCond(3, 2, 5) = "88.6"
        TxtWCond(3, 2, 6) = "120"


        'HCW 1035
        ArrWCond(4, 0) = 38
        ' Group 4 is the only group searched when RbtnSteel is checked; its five models overlap
        ' group 1 in capacity but carry different figures in fields 2, 3 and 5.
        TxtWCond(4, 0, 0) = "HCW-1035"
        TxtWCond(4, 0, 1) = "38"
        TxtWCond(4, 0, 2) = "1500"
        TxtWCond(4, 0, 3) = "219"
        TxtWCond(4, 0, 4) = "6.7"
        TxtWCond(4, 0, 5) = "8.3"
        TxtWCond(4, 0, 6) = "10"


        'HCW 1535
        ArrWCond(4, 1) = 57
        TxtWCond(4, 1, 0) = "HCW-1535"
        TxtWCond(4, 1, 1) = "57"
        TxtWCond(4, 1, 2) = "1500"
        TxtWCond(4, 1, 3) = "219"
        TxtWCond(4, 1, 4) = "10.2"
        TxtWCond(4, 1, 5) = "9.9"
        TxtWCond(4, 1, 6) = "15"


        'HCW 2035
        ArrWCond(4, 2) = 67
        TxtWCond(4, 2, 0) = "HCW-2035"
        TxtWCond(4, 2, 1) = "67"
        TxtWCond(4, 2, 2) = "1500"
        TxtWCond(4, 2, 3) = "219"
        TxtWCond(4, 2, 4) = "12"
        TxtWCond(4, 2, 5) = "11.4"
        TxtWCond(4, 2, 6) = "20"


        'HCW 2535
        ArrWCond(4, 3) = 77
        TxtWCond(4, 3, 0) = "HCW-2535"
        TxtWCond(4, 3, 1) = "77"
        TxtWCond(4, 3, 2) = "1500"
        TxtWCond(4, 3, 3) = "219"
        TxtWCond(4, 3, 4) = "13.8"
        TxtWCond(4, 3, 5) = "14.5"
        TxtWCond(4, 3, 6) = "25"


        'HCW 3035
        ArrWCond(4, 4) = 91
        TxtWCond(4, 4, 0) = "HCW-3035"
        TxtWCond(4, 4, 1) = "91"
        TxtWCond(4, 4, 2) = "1500"
        TxtWCond(4, 4, 3) = "219"
        TxtWCond(4, 4, 4) = "16.3"
        TxtWCond(4, 4, 5) = "17.6"
        TxtWCond(4, 4, 6) = "30"



        '-----------------------------------------------------------------------------------------
        '-----------------------------------------------------------------------------------------
        '-----------------------------------------------------------------------------------------
        '------------------------------------------------------------------------
        '----------------تعیین ظرفیت سرمایشی کمپرسور آب----------------
        '----------------DWM W372---------------------
        ArrDWMW(0, 0) = 18.1
        ' ArrDWMW is indexed by compressor position (the SelectedIndex of CmbxWComp) and then by
        ' use condition (typew 0, 1 or 2). Columns 0 and 2 are filled for positions 0 to 23, and
        ' column 1 for positions 0 to 24. Column 1 entries are assigned out of step with the other
        ' two, so each assignment's indices must be read rather than assumed from its neighbours.
        ArrDWMW(0, 1) = 9.9
        ArrDWMW(0, 2) = 23.7


        ArrDWMW(1, 1) = 12.5
        ArrDWMW(1, 0) = 22.5
        ArrDWMW(2, 1) = 14.3
        ArrDWMW(1, 2) = 30.7


        ArrDWMW(2, 0) = 25.4
        ArrDWMW(3, 1) = 14.0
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


        '----------------
        ArrDWMW(10, 0) = 149.5
        ArrDWMW(10, 2) = 195.5


        ArrDWMW(11, 0) = 169.5
        ArrDWMW(11, 2) = 222.0


        '----------------------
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
        ArrDWMW(18, 2) = 55.0


        ArrDWMW(19, 0) = 48.6
        ArrDWMW(13, 1) = 28.0
        ArrDWMW(19, 2) = 62.8


        ArrDWMW(20, 0) = 61.7
        ArrDWMW(14, 1) = 36.2
        ArrDWMW(20, 2) = 79.3


        ArrDWMW(21, 0) = 72.9
        ArrDWMW(15, 1) = 43.4
        ArrDWMW(21, 2) = 93.3


        ArrDWMW(22, 0) = 92.5
        ArrDWMW(16, 1) = 54.3
        ArrDWMW(22, 2) = 119.0


        ArrDWMW(23, 0) = 109.5
        ArrDWMW(17, 1) = 63.5
        ArrDWMW(23, 2) = 141.0


        '-------------------
        ArrDWMW(18, 1) = 18.1
        ArrDWMW(19, 1) = 25.0
        ArrDWMW(20, 1) = 34.8
        ArrDWMW(21, 1) = 41.1
        ArrDWMW(22, 1) = 56.3
        ArrDWMW(23, 1) = 42.5
        ArrDWMW(24, 1) = 57.5


        '--------------------------------------------------------------------------------------------
        '-------Bitzer-----------

        ArrBitzW(0, 0) = 14.89
        ' ArrBitzW has the same layout as ArrDWMW but fewer rows: columns 0 and 2 are filled for
        ' positions 0 to 13, and column 1 for 0 to 23. A compressor position beyond a column's
        ' filled range reads whatever that array element already holds.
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


        '----------------------------------------
        ArrBitzW(8, 1) = 35.24
        ArrBitzW(6, 0) = 48.34
        ArrBitzW(9, 1) = 27.51
        ArrBitzW(6, 2) = 67.2


        ArrBitzW(10, 1) = 40.82
        ArrBitzW(11, 1) = 45.89
        ArrBitzW(7, 0) = 61.32
        ArrBitzW(12, 1) = 35.1
        ArrBitzW(7, 2) = 84.3


        '-------------------
        ArrBitzW(8, 0) = 70.67
        ArrBitzW(13, 1) = 40.78
        ArrBitzW(8, 2) = 97.2


        '-------------------
        ArrBitzW(14, 1) = 61.21
        ArrBitzW(9, 0) = 92.1
        ArrBitzW(15, 1) = 52.69
        ArrBitzW(9, 2) = 126.6


        '-------------------------
        ArrBitzW(10, 0) = 106.1
        ArrBitzW(16, 1) = 61.16
        ArrBitzW(10, 2) = 145.9


        ArrBitzW(17, 1) = 73.95
        '-------------
        ArrBitzW(11, 0) = 127.2
        ArrBitzW(18, 1) = 74.1
        ArrBitzW(11, 2) = 173.8


        '-------------
        ArrBitzW(12, 0) = 164.6
        ArrBitzW(12, 2) = 217.0


        '--------
        ArrBitzW(13, 0) = 186.8
        ArrBitzW(13, 2) = 251.0


        '------------------
        ArrBitzW(19, 1) = 30.76
        ArrBitzW(20, 1) = 45.19
        ArrBitzW(21, 1) = 52.36
        ArrBitzW(22, 1) = 60.11
        ArrBitzW(23, 1) = 71.93


        ' The three factors start at 0 as Double locals, so any factor that none of the selections
        ' below sets forces HeatW to 0.
        Dim T2 As Double
        Dim C As Double
        Dim r As Double
        Dim j As Integer
        Dim L As Integer
        Dim rowe As Integer
        Dim typew As Integer


        'Calculation

        FrmJavab.BackColor = Color.FromArgb(226, 237, 254)

        ' The result form's background colour set just above is compared again before the header
        ' image is chosen, so anything khali or later calls do to that colour decides whether the
        ' image is replaced.
        khali()


        ' The combo's list position doubles as the row into ArrDWMW or ArrBitzW, so the combo's
        ' item order must match the table rows.
        rowe = CmbxWComp.SelectedIndex

        'Condensing unit capacity
        If (RbtnWbala.Checked) Then
            ' typew selects the table column and r scales the capacity. The below-zero case uses
            ' 1.3, and the other two cases use 1. If none of the three buttons is checked, typew
            ' stays 0 and r stays 0.
            typew = 0
            r = 1
        End If

        If (RbtnWPain.Checked) Then
            typew = 1
            r = 1.3
        End If


        If (RbtnTah.Checked) Then
            typew = 2
            r = 1
        End If

        ' SelectedItem is an Object compared with integer cases, giving a factor of 1 at 30 °C
        ' that rises to 2.17 at 36 °C and falls to 0.7 at 23 °C. Any item not listed leaves T2 at
        ' 0.
        Select Case CmbxTAb.SelectedItem
            Case 23
                T2 = 0.7
            Case 24
                T2 = 0.74
            Case 25
                T2 = 0.79
            Case 26
                T2 = 0.85
            Case 27
                T2 = 0.91
            Case 28
                T2 = 0.95
            Case 29
                T2 = 0.97
            Case 30
                T2 = 1
            Case 31
                T2 = 1.05
            Case 32
                T2 = 1.1
            Case 33
                T2 = 1.14
            Case 34
                T2 = 1.34
            Case 35
                T2 = 1.64
            Case 36
                T2 = 2.17
        End Select


        'آب ها
        If (AbBorj.Checked) Then
            ' Each checked water-quality button overwrites C in turn, so if more than one were
            ' checked the last in this order (ending with AbShahr) would win.
            C = 1
        End If

        If (AbDarya.Checked) Then
            C = 0.788
        End If

        If (AbRud.Checked) Then
            C = 1.38
        End If

        If AbSakht.Checked Then
            C = 1.6
        End If

        If (AbShahr.Checked) Then
            C = 0.98
        End If


        ' RbtnWDWM picks the DWM table; otherwise the Bitzer table is used. Example: compressor
        ' row 0 with DWM, typew 0 and r = 1, 30 °C (T2 = 1) and AbBorj (C = 1) gives HeatW = 18.1
        ' × 1 × 1 × 1 = 18.1.
        If (RbtnWDWM.Checked) Then
            HeatW = ArrDWMW(rowe, typew) * T2 * C * r
        Else
            HeatW = ArrBitzW(rowe, typew) * T2 * C * r
        End If


        If (RbtnAhan.Checked) Then
            ' For each group the first loop finds the smallest model whose capacity is strictly
            ' above HeatW and below 1.5 × HeatW. Exit For leaves L on that column. With HeatW 18.1
            ' the window is 18.1 to 27.15, so column 0 (21) matches and L stays 0.
            For L = 0 To 3
                WCondCap = ArrWCond(0, L)

                If WCondCap > HeatW And WCondCap < (1.5 * HeatW) Then
                    ' b and c are set to the matched model before PorWCond is called.
                    b = 0
                    Me.c = L
                    Exit For
                End If
            Next L

            ' When no column matches, the For leaves L one past its bound (4 here), which no Case
            ' lists, so PorWCond runs only for a real match.
            Select Case L
                Case 0, 1, 2, 3
                    PorWCond()
            End Select

            'Loop LL 
            For j = L + 1 To 3
                WCondCap = ArrWCond(0, j)


                If WCondCap > HeatW And WCondCap < (1.55 * HeatW) Then
                    b = 0
                    Me.c = j
                    Exit For
                End If
            Next j


            ' The same bound trick applies to j: only a column that actually matched reaches
            ' PorWCond, so each group yields zero, one or two calls.
            Select Case j
                Case 0, 1, 2, 3
                    PorWCond()
            End Select


            ' The nine models of group 1 are searched the same way. With HeatW 18.1, column 0 (21,
            ' HCW-540) is the only model inside either margin.
            For L = 0 To 8
                WCondCap = ArrWCond(1, L)

                If WCondCap > HeatW And WCondCap < (1.5 * HeatW) Then
                    b = 1
                    Me.c = L
                    Exit For
                End If
            Next L

            Select Case L
                Case 0, 1, 2, 3, 4, 5, 6, 7, 8
                    PorWCond()
            End Select

            'Loop LL 
            For j = L + 1 To 8
                WCondCap = ArrWCond(1, j)


                If WCondCap > HeatW And WCondCap < (1.55 * HeatW) Then
                    b = 1
                    Me.c = j
                    Exit For
                End If
            Next j

            Select Case j
                Case 0, 1, 2, 3, 4, 5, 6, 7, 8
                    PorWCond()
            End Select

            '------------
            For L = 0 To 7
                ' Group 2 starts at 77, so it yields a match only when HeatW is above about 51.4,
                ' since 77 must be below 1.5 × HeatW.
                WCondCap = ArrWCond(2, L)

                If WCondCap > HeatW And WCondCap < (1.5 * HeatW) Then
                    b = 2
                    Me.c = L
                    Exit For
                End If
            Next L

            Select Case L
                Case 0, 1, 2, 3, 4, 5, 6, 7
                    PorWCond()
            End Select

            'Loop LL 
            For j = L + 1 To 7
                WCondCap = ArrWCond(2, j)


                If WCondCap > HeatW And WCondCap < (1.55 * HeatW) Then
                    b = 2
                    Me.c = j
                    Exit For
                End If
            Next j


            Select Case j
                Case 0, 1, 2, 3, 4, 5, 6, 7
                    PorWCond()
            End Select

            '------------------
            For L = 0 To 2
                WCondCap = ArrWCond(3, L)

                If WCondCap > HeatW And WCondCap < (1.5 * HeatW) Then
                    b = 3
                    Me.c = L
                    Exit For
                End If
            Next L

            Select Case L
                Case 0, 1, 2
                    PorWCond()
            End Select

            'Loop LL 
            For j = L + 1 To 2
                WCondCap = ArrWCond(3, j)


                If WCondCap > HeatW And WCondCap < (1.55 * HeatW) Then
                    b = 3
                    Me.c = j
                    Exit For
                End If
            Next j

            Select Case j
                Case 0, 1, 2
                    PorWCond()
            End Select
        ElseIf (RbtnSteel.Checked) Then
            '---------------
            For L = 0 To 4
                WCondCap = ArrWCond(4, L)

                If WCondCap > HeatW And WCondCap < (1.5 * HeatW) Then
                    b = 4
                    Me.c = L
                    Exit For
                End If
            Next L

            ' As in the groups above, an exhausted loop leaves L at 5, outside the Case list, so
            ' PorWCond is skipped.
            Select Case L
                Case 0, 1, 2, 3, 4
                    PorWCond()
            End Select

            'Loop LL 
            For j = L + 1 To 4
                WCondCap = ArrWCond(4, j)


                If WCondCap > HeatW And WCondCap < (1.55 * HeatW) Then
                    b = 4
                    Me.c = j
                    Exit For
                End If
            Next j

            Select Case j
                Case 0, 1, 2, 3, 4
                    PorWCond()
            End Select
        End If


        'To Frmjavab
        '====================


        If FrmJavab.BackColor = Color.FromArgb(226, 237, 254) Then FrmJavab.PicHeader.Image = My.Resources.HCW2
        ' These images and the texts below are written after every PorWCond call, so they
        ' overwrite any values those calls may have set on the same controls.
        FrmJavab.PicTitr.Image = My.Resources.TitrWCond
        FrmJavab.PicAks.Image = My.Resources.CondW
        ' The compressor is echoed as the combo's text, not its index, so the summary shows
        ' exactly what the user saw.
        FrmJavab.Txt1.Text = CmbxWComp.Text
        FrmJavab.Label2.Text = "شرایط کاربری:"

        ' Txt2 describes the same use-condition choice that set typew and r; with no button
        ' checked it keeps its previous text.
        If (RbtnWbala.Checked) Then
            FrmJavab.Txt2.Text = "سردخانه بالای صفر"
        ElseIf (RbtnWPain.Checked) Then
            FrmJavab.Txt2.Text = "سردخانه زیر صفر"
        ElseIf (RbtnTah.Checked) Then
            FrmJavab.Txt2.Text = "سیستم تهویه"
        End If

        ' Each checked climate item overwrites Txt3, so the highest checked index wins. With none
        ' checked, Txt3 keeps whatever it held before.
        If LBHava.GetItemChecked(0) = True Then FrmJavab.Txt3.Text = "سردسیر"
        If LBHava.GetItemChecked(1) = True Then FrmJavab.Txt3.Text = "معتدل و خشک"
        If LBHava.GetItemChecked(2) = True Then FrmJavab.Txt3.Text = "معتدل و مرطوب"
        If LBHava.GetItemChecked(3) = True Then FrmJavab.Txt3.Text = "گرم و خشک"
        If LBHava.GetItemChecked(4) = True Then FrmJavab.Txt3.Text = "گرم و مرطوب"
        If LBHava.GetItemChecked(5) = True Then FrmJavab.Txt3.Text = "گرم و بسیار مرطوب"


        FrmJavab.Label4.Text = "دمای آب ورودی:"
        ' The chosen temperature is shown with a degree-Celsius suffix; ToString is called on
        ' SelectedItem directly, so this line needs an item to be selected.
        FrmJavab.Txt4.Text = CmbxTAb.SelectedItem.ToString & " ˚ C"


        ' Convert.ToString turns a missing refrigerant selection into an empty string instead of
        ' throwing.
        FrmJavab.Txt5.Text = Convert.ToString(CmbxRef.SelectedItem)

        ' Label1's font is held in FontF and applied to Label6, so the water-quality caption
        ' matches the first label's style.
        FontF = FrmJavab.Label1.Font

        FrmJavab.Label6.Font = FontF
        FrmJavab.Label6.Text = "کیفیت آب ورودی:"

        ' The water-quality text mirrors the factor C chosen earlier. Four cases reuse the radio
        ' button's own caption, while AbSakht writes a fixed caption instead of its own text.
        If AbBorj.Checked Then FrmJavab.Txt6.Text = AbBorj.Text
        If AbDarya.Checked Then FrmJavab.Txt6.Text = AbDarya.Text
        If AbShahr.Checked Then FrmJavab.Txt6.Text = AbShahr.Text
        If AbRud.Checked Then FrmJavab.Txt6.Text = AbRud.Text
        If AbSakht.Checked Then FrmJavab.Txt6.Text = "آب سخت"



        ' The button caption and the shared pale-blue colour on all six text boxes restyle
        ' FrmJavab for this water-cooled result.
        FrmJavab.BtnCond_Jav.Text = "انتخاب اواپراتور"
        FrmJavab.GrpJavab.ForeColor = Color.DarkSlateBlue
        FrmJavab.Txt1.BackColor = Color.FromArgb(226, 237, 254)
        FrmJavab.Txt2.BackColor = Color.FromArgb(226, 237, 254)
        FrmJavab.Txt3.BackColor = Color.FromArgb(226, 237, 254)
        FrmJavab.Txt4.BackColor = Color.FromArgb(226, 237, 254)
        FrmJavab.Txt5.BackColor = Color.FromArgb(226, 237, 254)
        FrmJavab.Txt6.BackColor = Color.FromArgb(226, 237, 254)

        ' BringToFront raises FrmJavab above other windows in case it was already open behind this
        ' form when Show was called.
        FrmJavab.Show()
        FrmJavab.BringToFront()
        '=============


    End Sub

End Class
