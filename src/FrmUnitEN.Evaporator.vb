Partial Public Class FrmUnitEN
    Inherits System.Windows.Forms.Form

    '................................ ‘œ… ›Ê‰ œ«∏—› ..................................


    Private Sub BtnEvap_Evap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEvap_Evap.Click

        '..............................ÿ—ÕÂ«Ì „—»Êÿ »Â ≈‰ Œ«» Ê’⁄ Ì› ﬂÊÌ‰œ..........................

        If RBtnTun.Checked Then

            ' The blast-freezer path also needs a quantity, because its suggestions further down
            ' are chosen by CmbxCmpNo.SelectedIndex. Both checks test Text only and run before any
            ' table is filled. All tables are rebuilt on every click that passes.
            If CmbxCmpMdl_Evap.Text = "" Or CmbxCmpNo.Text = "" Then
                ' The blast-freezer path shows one combined message whether the model or the
                ' quantity is missing. Exit Sub then leaves before any table is written or
                ' FrmJavabEN is touched, so a rejected click leaves the results form as the last
                ' accepted click left it. CmbxEvapNo_Evap, which RBtnTun_CheckedChanged hides, is
                ' not checked on this path.
                MsgBox("Please Select Type & Quantity of the Compressor.", , "Compressor Selection")
                Exit Sub
            End If

        Else
            ' Every other application needs the compressor model and the evaporator count.
            If CmbxCmpMdl_Evap.Text = "" Then
                ' For every other application the model is checked before the evaporator count.
                ' When both are missing, only this message appears, and the count message waits
                ' for the next click.
                MsgBox("Please Select the Compressor.", , "Compressor Selection")
                Exit Sub
            End If
            ' Passing this test only proves that an item is chosen. i1 is later taken from Val of
            ' that item's text, and it divides every compressor figure. So each item in
            ' CmbxEvapNo_Evap has to begin with a whole number of at least 1.
            If CmbxEvapNo_Evap.SelectedIndex < 0 Then
                MsgBox("Please Select the Number of Evaporators.", , "Evaporator Selection")
                Exit Sub
            End If
        End If

        '....................œ«œÂ Â«Ì Ê—ÊœÌ..............................

        If CmbxRef.SelectedIndex < 0 Then
            ' The refrigerant is checked on both paths, after the compressor checks. Its index
            ' later picks the compressor table family, FRef and the refrigerant-dependent
            ' blast-freezer figures. Its SelectedItem is also printed into Txt5, so the handler
            ' must not go on with index -1.
            MsgBox("Please Select the Refrigerant.", , "Refrigerant Selection")
            Exit Sub
        End If

        ' Every click that passes the checks rewrites all the evaporator tables from literals
        ' before any search reads them. ArrEvap is indexed by first index, row and model. The
        ' first index is reached only through a, which is set from i5 further down. That value is
        ' 0 for RBtnDai, and also for RBtnTun, because no i5 line runs for RBtnTun.
        ArrEvap(0, 0, 0) = 2800 / 1000
        ' TxtEvap(a, row, model, column) is display data only: column 0 is the model name and
        ' column 1 the capacity as text. The search reads only ArrEvap, so editing column 1 does
        ' not change which model is picked. Columns 3 to 5 hold the same kinds of values the
        ' blast-freezer branch writes to TxtFanDia, TxtFanNo and TxtHava.
        TxtEvap(0, 0, 0, 0) = "HCA-310"
        ' In Visual Basic the / operator always divides as floating point, so 2800 / 1000 yields
        ' 2.8 and not 2. The searches compare that ArrEvap value; this text column is only what
        ' gets written out for display.
        TxtEvap(0, 0, 0, 1) = "2.8"
        TxtEvap(0, 0, 0, 2) = "9"
        ' Column 3 is the same for every model of a row and grows with the row: "35 cm" in row 0,
        ' "42 cm" in row 1, "50 cm" in row 2 and "63 cm" in row 3. The same pattern holds in all
        ' three first indices.
        TxtEvap(0, 0, 0, 3) = "35 cm"
        ' Within a row, column 4 climbs with the model index. In row 0 it reads 1, 1, 2, 2, 3, 3
        ' for models 0 to 5.
        TxtEvap(0, 0, 0, 4) = "1"
        TxtEvap(0, 0, 0, 5) = "2310"
        ArrEvap(0, 0, 1) = 3400 / 1000
        TxtEvap(0, 0, 1, 0) = "HCA-311"
        TxtEvap(0, 0, 1, 1) = "3.4"
        TxtEvap(0, 0, 1, 2) = "12"
        TxtEvap(0, 0, 1, 3) = "35 cm"
        TxtEvap(0, 0, 1, 4) = "1"
        TxtEvap(0, 0, 1, 5) = "2175"
        ' Row 0 has six models, indices 0 to 5, and both row-0 searches stop at 5. An entry added
        ' as model 6 here would never be compared until those loop bounds and Case ranges were
        ' raised with it.
        ArrEvap(0, 0, 2) = 5700 / 1000
        TxtEvap(0, 0, 2, 0) = "HCA-320"
        TxtEvap(0, 0, 2, 1) = "5.7"
        TxtEvap(0, 0, 2, 2) = "18"
        TxtEvap(0, 0, 2, 3) = "35 cm"
        TxtEvap(0, 0, 2, 4) = "2"
        TxtEvap(0, 0, 2, 5) = "4620"
        ArrEvap(0, 0, 3) = 6900 / 1000
        TxtEvap(0, 0, 3, 0) = "HCA-321"
        TxtEvap(0, 0, 3, 1) = "6.9"
        TxtEvap(0, 0, 3, 2) = "24"
        TxtEvap(0, 0, 3, 3) = "35 cm"
        TxtEvap(0, 0, 3, 4) = "2"
        TxtEvap(0, 0, 3, 5) = "4350"
        ArrEvap(0, 0, 4) = 8300 / 1000
        TxtEvap(0, 0, 4, 0) = "HCA-330"
        TxtEvap(0, 0, 4, 1) = "8.3"
        TxtEvap(0, 0, 4, 2) = "27"
        TxtEvap(0, 0, 4, 3) = "35 cm"
        TxtEvap(0, 0, 4, 4) = "3"
        TxtEvap(0, 0, 4, 5) = "6930"
        ArrEvap(0, 0, 5) = 10100 / 1000
        TxtEvap(0, 0, 5, 0) = "HCA-331"
        TxtEvap(0, 0, 5, 1) = "10.1"
        TxtEvap(0, 0, 5, 2) = "36"
        TxtEvap(0, 0, 5, 3) = "35 cm"
        TxtEvap(0, 0, 5, 4) = "3"
        TxtEvap(0, 0, 5, 5) = "6525"

        '..................‘’ «ﬂÊ‰.............................

        ArrEvap(0, 1, 0) = 4100 / 1000
        ' Worked example for dairy (a = 0) with FRef 1 and compCap 4.0. The first window is 3.8 to
        ' 5.2, so 4.1 at model 0 is taken and b becomes 1. The second search starts at model 1,
        ' where 4.9 lies between 4.0 and 6.0, so it is taken as well.
        TxtEvap(0, 1, 0, 0) = "HCA-413"
        TxtEvap(0, 1, 0, 1) = "4.1"
        TxtEvap(0, 1, 0, 2) = "14"
        TxtEvap(0, 1, 0, 3) = "42 cm"
        TxtEvap(0, 1, 0, 4) = "1"
        TxtEvap(0, 1, 0, 5) = "3410"
        ArrEvap(0, 1, 1) = 4900 / 1000
        TxtEvap(0, 1, 1, 0) = "HCA-414"
        TxtEvap(0, 1, 1, 1) = "4.9"
        TxtEvap(0, 1, 1, 2) = "19"
        TxtEvap(0, 1, 1, 3) = "42 cm"
        TxtEvap(0, 1, 1, 4) = "1"
        TxtEvap(0, 1, 1, 5) = "3190"
        ArrEvap(0, 1, 2) = 6100 / 1000
        TxtEvap(0, 1, 2, 0) = "HCA-415"
        TxtEvap(0, 1, 2, 1) = "6.1"
        TxtEvap(0, 1, 2, 2) = "28"
        TxtEvap(0, 1, 2, 3) = "42 cm"
        TxtEvap(0, 1, 2, 4) = "1"
        TxtEvap(0, 1, 2, 5) = "2970"
        ArrEvap(0, 1, 3) = 8400 / 1000
        TxtEvap(0, 1, 3, 0) = "HCA-423"
        TxtEvap(0, 1, 3, 1) = "8"
        TxtEvap(0, 1, 3, 2) = "28"
        TxtEvap(0, 1, 3, 3) = "42 cm"
        TxtEvap(0, 1, 3, 4) = "2"
        TxtEvap(0, 1, 3, 5) = "6820"
        ArrEvap(0, 1, 4) = 10300 / 1000
        TxtEvap(0, 1, 4, 0) = "HCA-424"
        TxtEvap(0, 1, 4, 1) = "9.7"
        TxtEvap(0, 1, 4, 2) = "38"
        TxtEvap(0, 1, 4, 3) = "42 cm"
        TxtEvap(0, 1, 4, 4) = "2"
        TxtEvap(0, 1, 4, 5) = "6380"
        ArrEvap(0, 1, 5) = 12300 / 1000
        TxtEvap(0, 1, 5, 0) = "HCA-425"
        TxtEvap(0, 1, 5, 1) = "12.3"
        TxtEvap(0, 1, 5, 2) = "56"
        TxtEvap(0, 1, 5, 3) = "42 cm"
        TxtEvap(0, 1, 5, 4) = "2"
        TxtEvap(0, 1, 5, 5) = "5940"
        ' Column 4 reaches 3 from model 6 of row 1. Dairy example with FRef 1 and compCap 12: the
        ' window is 11.4 to 15.6, and 10.3 at model 4 falls below it. So 12.3 at model 5 is the
        ' first pick. The second search then takes 14.7 at model 6, which lies between 12 and 18.
        ArrEvap(0, 1, 6) = 14700 / 1000
        TxtEvap(0, 1, 6, 0) = "HCA-434"
        TxtEvap(0, 1, 6, 1) = "14.7"
        TxtEvap(0, 1, 6, 2) = "56"
        TxtEvap(0, 1, 6, 3) = "42 cm"
        TxtEvap(0, 1, 6, 4) = "3"
        TxtEvap(0, 1, 6, 5) = "9570"
        ArrEvap(0, 1, 7) = 18400 / 1000
        TxtEvap(0, 1, 7, 0) = "HCA-435"
        TxtEvap(0, 1, 7, 1) = "18.4"
        TxtEvap(0, 1, 7, 2) = "84"
        TxtEvap(0, 1, 7, 3) = "42 cm"
        TxtEvap(0, 1, 7, 4) = "3"
        TxtEvap(0, 1, 7, 5) = "8910"

        '....................‘’ Õ«—...................................

        ArrEvap(0, 2, 0) = 11800 / 1000
        ' Row 2 holds ten models, 0 to 9. Dairy example with compCap 10 and FRef 1: the window 9.5
        ' to 13 first takes 11.8 at model 0. The second search takes 14.3 at model 1, which is
        ' inside 10 to 15.
        TxtEvap(0, 2, 0, 0) = "HCA-518"
        TxtEvap(0, 2, 0, 1) = "11.8"
        TxtEvap(0, 2, 0, 2) = "46"
        TxtEvap(0, 2, 0, 3) = "50 cm"
        TxtEvap(0, 2, 0, 4) = "1"
        TxtEvap(0, 2, 0, 5) = "6600"
        ArrEvap(0, 2, 1) = 14300 / 1000
        TxtEvap(0, 2, 1, 0) = "HCA-519"
        TxtEvap(0, 2, 1, 1) = "14.3"
        TxtEvap(0, 2, 1, 2) = "62"
        TxtEvap(0, 2, 1, 3) = "50 cm"
        TxtEvap(0, 2, 1, 4) = "1"
        TxtEvap(0, 2, 1, 5) = "6150"
        ArrEvap(0, 2, 2) = 18000 / 1000
        TxtEvap(0, 2, 2, 0) = "HCA-527"
        TxtEvap(0, 2, 2, 1) = "18"
        TxtEvap(0, 2, 2, 2) = "62"
        TxtEvap(0, 2, 2, 3) = "50 cm"
        TxtEvap(0, 2, 2, 4) = "2"
        TxtEvap(0, 2, 2, 5) = "14500"
        ArrEvap(0, 2, 3) = 24000 / 1000
        TxtEvap(0, 2, 3, 0) = "HCA-528"
        TxtEvap(0, 2, 3, 1) = "24"
        TxtEvap(0, 2, 3, 2) = "92"
        TxtEvap(0, 2, 3, 3) = "50 cm"
        TxtEvap(0, 2, 3, 4) = "2"
        TxtEvap(0, 2, 3, 5) = "13200"
        ArrEvap(0, 2, 4) = 28700 / 1000
        TxtEvap(0, 2, 4, 0) = "HCA-529"
        TxtEvap(0, 2, 4, 1) = "28.7"
        TxtEvap(0, 2, 4, 2) = "123"
        TxtEvap(0, 2, 4, 3) = "50 cm"
        TxtEvap(0, 2, 4, 4) = "2"
        TxtEvap(0, 2, 4, 5) = "12300"
        ArrEvap(0, 2, 5) = 33000 / 1000
        TxtEvap(0, 2, 5, 0) = "HCA-535"
        TxtEvap(0, 2, 5, 1) = "33"
        TxtEvap(0, 2, 5, 2) = "112"
        TxtEvap(0, 2, 5, 3) = "50 cm"
        TxtEvap(0, 2, 5, 4) = "3"
        TxtEvap(0, 2, 5, 5) = "18150"
        ArrEvap(0, 2, 6) = 36300 / 1000
        TxtEvap(0, 2, 6, 0) = "HCA-538"
        TxtEvap(0, 2, 6, 1) = "36.3"
        TxtEvap(0, 2, 6, 2) = "140"
        TxtEvap(0, 2, 6, 3) = "50 cm"
        TxtEvap(0, 2, 6, 4) = "3"
        TxtEvap(0, 2, 6, 5) = "19800"
        ArrEvap(0, 2, 7) = 43800 / 1000
        TxtEvap(0, 2, 7, 0) = "HCA-539"
        TxtEvap(0, 2, 7, 1) = "43.8"
        TxtEvap(0, 2, 7, 2) = "185"
        TxtEvap(0, 2, 7, 3) = "50 cm"
        TxtEvap(0, 2, 7, 4) = "3"
        TxtEvap(0, 2, 7, 5) = "18500"
        ' In row 2, column 4 reaches 4 at models 8 and 9, and this is the same in all three first
        ' indices.
        ArrEvap(0, 2, 8) = 48700 / 1000
        TxtEvap(0, 2, 8, 0) = "HCA-548"
        TxtEvap(0, 2, 8, 1) = "48.7"
        TxtEvap(0, 2, 8, 2) = "187"
        TxtEvap(0, 2, 8, 3) = "50 cm"
        TxtEvap(0, 2, 8, 4) = "4"
        TxtEvap(0, 2, 8, 5) = "35200"
        ArrEvap(0, 2, 9) = 62000 / 1000
        TxtEvap(0, 2, 9, 0) = "HCA-549"
        TxtEvap(0, 2, 9, 1) = "58.6"
        TxtEvap(0, 2, 9, 2) = "246"
        TxtEvap(0, 2, 9, 3) = "50 cm"
        TxtEvap(0, 2, 9, 4) = "4"
        TxtEvap(0, 2, 9, 5) = "24650"

        '................................„Ì“«‰ ”—„«Ì‘ 2°ø„................................

        ArrEvap(0, 3, 0) = 22800 / 1000
        ' Row 3 has models 0 to 7. Dairy example with compCap 20 and FRef 1: the window 19 to 26
        ' takes 22.8 at model 0. The second search takes 27.8 at model 1, which is inside 20 to
        ' 30.
        TxtEvap(0, 3, 0, 0) = "HCA-6110"
        TxtEvap(0, 3, 0, 1) = "22.8"
        TxtEvap(0, 3, 0, 2) = "86"
        TxtEvap(0, 3, 0, 3) = "63 cm"
        TxtEvap(0, 3, 0, 4) = "1"
        TxtEvap(0, 3, 0, 5) = "13800"
        ArrEvap(0, 3, 1) = 27800 / 1000
        TxtEvap(0, 3, 1, 0) = "HCA-6111"
        TxtEvap(0, 3, 1, 1) = "27.8"
        TxtEvap(0, 3, 1, 2) = "115"
        TxtEvap(0, 3, 1, 3) = "63 cm"
        TxtEvap(0, 3, 1, 4) = "1"
        TxtEvap(0, 3, 1, 5) = "13100"
        ArrEvap(0, 3, 2) = 47000 / 1000
        TxtEvap(0, 3, 2, 0) = "HCA-6210"
        TxtEvap(0, 3, 2, 1) = "47"
        TxtEvap(0, 3, 2, 2) = "173"
        TxtEvap(0, 3, 2, 3) = "63 cm"
        TxtEvap(0, 3, 2, 4) = "2"
        TxtEvap(0, 3, 2, 5) = "27600"
        ArrEvap(0, 3, 3) = 56200 / 1000
        TxtEvap(0, 3, 3, 0) = "HCA-6211"
        TxtEvap(0, 3, 3, 1) = "56.2"
        TxtEvap(0, 3, 3, 2) = "231"
        TxtEvap(0, 3, 3, 3) = "63 cm"
        TxtEvap(0, 3, 3, 4) = "2"
        TxtEvap(0, 3, 3, 5) = "26200"
        ArrEvap(0, 3, 4) = 71000 / 1000
        TxtEvap(0, 3, 4, 0) = "HCA-6310"
        TxtEvap(0, 3, 4, 1) = "71"
        TxtEvap(0, 3, 4, 2) = "260"
        TxtEvap(0, 3, 4, 3) = "63 cm"
        TxtEvap(0, 3, 4, 4) = "3"
        TxtEvap(0, 3, 4, 5) = "41400"
        ArrEvap(0, 3, 5) = 85400 / 1000
        TxtEvap(0, 3, 5, 0) = "HCA-6311"
        TxtEvap(0, 3, 5, 1) = "85.4"
        TxtEvap(0, 3, 5, 2) = "346"
        TxtEvap(0, 3, 5, 3) = "63 cm"
        TxtEvap(0, 3, 5, 4) = "3"
        TxtEvap(0, 3, 5, 5) = "39300"
        ArrEvap(0, 3, 6) = 95000 / 1000
        TxtEvap(0, 3, 6, 0) = "HCA-6410"
        TxtEvap(0, 3, 6, 1) = "95"
        TxtEvap(0, 3, 6, 2) = "346"
        TxtEvap(0, 3, 6, 3) = "63 cm"
        TxtEvap(0, 3, 6, 4) = "4"
        TxtEvap(0, 3, 6, 5) = "55200"
        ArrEvap(0, 3, 7) = 114000 / 1000
        TxtEvap(0, 3, 7, 0) = "HCA-6411"
        TxtEvap(0, 3, 7, 1) = "114"
        TxtEvap(0, 3, 7, 2) = "461"
        TxtEvap(0, 3, 7, 3) = "63 cm"
        TxtEvap(0, 3, 7, 4) = "4"
        TxtEvap(0, 3, 7, 5) = "52400"

        '................................œ„« -10ø„...................................

        ArrEvap(1, 0, 0) = 2300 / 1000
        ' First index 1 is read for RBtnFru, RBtnMee and RBtnPish, and each scales the same figure
        ' differently. HCE-310's 2.3 becomes 1.725 for fruit and meat (× 0.75) and 1.84 for the
        ' chilling room (× 0.8), before it is divided by FRef.
        TxtEvap(1, 0, 0, 0) = "HCE-310"
        TxtEvap(1, 0, 0, 1) = "2.3"
        TxtEvap(1, 0, 0, 2) = "6"
        TxtEvap(1, 0, 0, 3) = "35 cm"
        TxtEvap(1, 0, 0, 4) = "1"
        TxtEvap(1, 0, 0, 5) = "2475"
        ArrEvap(1, 0, 1) = 2900 / 1000
        TxtEvap(1, 0, 1, 0) = "HCE-311"
        TxtEvap(1, 0, 1, 1) = "2.9"
        TxtEvap(1, 0, 1, 2) = "9"
        TxtEvap(1, 0, 1, 3) = "35 cm"
        TxtEvap(1, 0, 1, 4) = "1"
        TxtEvap(1, 0, 1, 5) = "2340"
        ArrEvap(1, 0, 2) = 4800 / 1000
        TxtEvap(1, 0, 2, 0) = "HCE-320"
        TxtEvap(1, 0, 2, 1) = "4.8"
        TxtEvap(1, 0, 2, 2) = "13"
        TxtEvap(1, 0, 2, 3) = "35 cm"
        TxtEvap(1, 0, 2, 4) = "2"
        TxtEvap(1, 0, 2, 5) = "4950"
        ArrEvap(1, 0, 3) = 5900 / 1000
        TxtEvap(1, 0, 3, 0) = "HCE-321"
        TxtEvap(1, 0, 3, 1) = "5.9"
        TxtEvap(1, 0, 3, 2) = "17"
        TxtEvap(1, 0, 3, 3) = "35 cm"
        TxtEvap(1, 0, 3, 4) = "2"
        TxtEvap(1, 0, 3, 5) = "4675"
        ArrEvap(1, 0, 4) = 7100 / 1000
        TxtEvap(1, 0, 4, 0) = "HCE-330"
        TxtEvap(1, 0, 4, 1) = "7.1"
        TxtEvap(1, 0, 4, 2) = "19"
        TxtEvap(1, 0, 4, 3) = "35 cm"
        TxtEvap(1, 0, 4, 4) = "3"
        TxtEvap(1, 0, 4, 5) = "7425"
        ArrEvap(1, 0, 5) = 8800 / 1000
        TxtEvap(1, 0, 5, 0) = "HCE-331"
        TxtEvap(1, 0, 5, 1) = "8.8"
        TxtEvap(1, 0, 5, 2) = "26"
        TxtEvap(1, 0, 5, 3) = "35 cm"
        TxtEvap(1, 0, 5, 4) = "3"
        TxtEvap(1, 0, 5, 5) = "7020"

        '.................................œ„« -5ø„....................................

        ArrEvap(1, 1, 0) = 3500 / 1000
        ' Fruit example with FRef 1 and compCap 3.0, giving a window of 2.85 to 3.9. HCE-413 gives
        ' 3.5 × 0.75 = 2.625, which is too low. HCE-414 gives 3.075 and is taken as model 1. The
        ' second search then takes HCE-415 at 4.125, which lies between 3.0 and 4.5.
        TxtEvap(1, 1, 0, 0) = "HCE-413"
        TxtEvap(1, 1, 0, 1) = "3.5"
        TxtEvap(1, 1, 0, 2) = "10"
        TxtEvap(1, 1, 0, 3) = "42 cm"
        TxtEvap(1, 1, 0, 4) = "1"
        TxtEvap(1, 1, 0, 5) = "3630"
        ArrEvap(1, 1, 1) = 4100 / 1000
        TxtEvap(1, 1, 1, 0) = "HCE-414"
        TxtEvap(1, 1, 1, 1) = "4.1"
        TxtEvap(1, 1, 1, 2) = "13"
        TxtEvap(1, 1, 1, 3) = "42 cm"
        TxtEvap(1, 1, 1, 4) = "1"
        TxtEvap(1, 1, 1, 5) = "3410"
        ArrEvap(1, 1, 2) = 5500 / 1000
        TxtEvap(1, 1, 2, 0) = "HCE-415"
        TxtEvap(1, 1, 2, 1) = "5.5"
        TxtEvap(1, 1, 2, 2) = "20"
        TxtEvap(1, 1, 2, 3) = "42 cm"
        TxtEvap(1, 1, 2, 4) = "1"
        TxtEvap(1, 1, 2, 5) = "3190"
        ArrEvap(1, 1, 3) = 7000 / 1000
        TxtEvap(1, 1, 3, 0) = "HCE-423"
        TxtEvap(1, 1, 3, 1) = "7"
        TxtEvap(1, 1, 3, 2) = "20"
        TxtEvap(1, 1, 3, 3) = "42 cm"
        TxtEvap(1, 1, 3, 4) = "2"
        TxtEvap(1, 1, 3, 5) = "7260"
        ArrEvap(1, 1, 4) = 8800 / 1000
        TxtEvap(1, 1, 4, 0) = "HCE-424"
        TxtEvap(1, 1, 4, 1) = "8.5"
        TxtEvap(1, 1, 4, 2) = "27"
        TxtEvap(1, 1, 4, 3) = "42 cm"
        TxtEvap(1, 1, 4, 4) = "2"
        TxtEvap(1, 1, 4, 5) = "6820"
        ArrEvap(1, 1, 5) = 11000 / 1000
        TxtEvap(1, 1, 5, 0) = "HCE-425"
        TxtEvap(1, 1, 5, 1) = "11"
        TxtEvap(1, 1, 5, 2) = "40"
        TxtEvap(1, 1, 5, 3) = "42 cm"
        TxtEvap(1, 1, 5, 4) = "2"
        TxtEvap(1, 1, 5, 5) = "6380"
        ArrEvap(1, 1, 6) = 12800 / 1000
        TxtEvap(1, 1, 6, 0) = "HCE-434"
        TxtEvap(1, 1, 6, 1) = "12.8"
        TxtEvap(1, 1, 6, 2) = "40"
        TxtEvap(1, 1, 6, 3) = "42 cm"
        TxtEvap(1, 1, 6, 4) = "3"
        TxtEvap(1, 1, 6, 5) = "10230"
        ArrEvap(1, 1, 7) = 16200 / 1000
        TxtEvap(1, 1, 7, 0) = "HCE-435"
        TxtEvap(1, 1, 7, 1) = "16.2"
        TxtEvap(1, 1, 7, 2) = "60"
        TxtEvap(1, 1, 7, 3) = "42 cm"
        TxtEvap(1, 1, 7, 4) = "3"
        TxtEvap(1, 1, 7, 5) = "9570"

        '.................................ﬂ”«— Õ«—....................................

        ArrEvap(1, 2, 0) = 10500 / 1000
        ' Meat uses the narrower window that starts at 1.05, so compCap 8 gives 8.4 to 10.4.
        ' HCE-518 gives 7.875, which is too low. HCE-519 gives 9.675 and is the first pick at
        ' model 1. The second search takes HCE-527 at 11.7, which is inside 8 to 12.
        TxtEvap(1, 2, 0, 0) = "HCE-518"
        TxtEvap(1, 2, 0, 1) = "10.5"
        TxtEvap(1, 2, 0, 2) = "33"
        TxtEvap(1, 2, 0, 3) = "50 cm"
        TxtEvap(1, 2, 0, 4) = "1"
        TxtEvap(1, 2, 0, 5) = "7150"
        ArrEvap(1, 2, 1) = 12900 / 1000
        TxtEvap(1, 2, 1, 0) = "HCE-519"
        TxtEvap(1, 2, 1, 1) = "12.9"
        TxtEvap(1, 2, 1, 2) = "44"
        TxtEvap(1, 2, 1, 3) = "50 cm"
        TxtEvap(1, 2, 1, 4) = "1"
        TxtEvap(1, 2, 1, 5) = "6700"
        ArrEvap(1, 2, 2) = 15600 / 1000
        TxtEvap(1, 2, 2, 0) = "HCE-527"
        TxtEvap(1, 2, 2, 1) = "15.6"
        TxtEvap(1, 2, 2, 2) = "44"
        TxtEvap(1, 2, 2, 3) = "50 cm"
        TxtEvap(1, 2, 2, 4) = "2"
        TxtEvap(1, 2, 2, 5) = "15200"
        ArrEvap(1, 2, 3) = 20800 / 1000
        TxtEvap(1, 2, 3, 0) = "HCE-528"
        TxtEvap(1, 2, 3, 1) = "21.4"
        TxtEvap(1, 2, 3, 2) = "66"
        TxtEvap(1, 2, 3, 3) = "50 cm"
        TxtEvap(1, 2, 3, 4) = "2"
        TxtEvap(1, 2, 3, 5) = "14300"
        ArrEvap(1, 2, 4) = 25900 / 1000
        TxtEvap(1, 2, 4, 0) = "HCE-529"
        TxtEvap(1, 2, 4, 1) = "25.9"
        TxtEvap(1, 2, 4, 2) = "88"
        TxtEvap(1, 2, 4, 3) = "50 cm"
        TxtEvap(1, 2, 4, 4) = "2"
        TxtEvap(1, 2, 4, 5) = "13400"
        ArrEvap(1, 2, 5) = 27000 / 1000
        TxtEvap(1, 2, 5, 0) = "HCE-535"
        TxtEvap(1, 2, 5, 1) = "29.2"
        TxtEvap(1, 2, 5, 2) = "80"
        TxtEvap(1, 2, 5, 3) = "50 cm"
        TxtEvap(1, 2, 5, 4) = "3"
        TxtEvap(1, 2, 5, 5) = "18900"
        ArrEvap(1, 2, 6) = 32000 / 1000
        TxtEvap(1, 2, 6, 0) = "HCE-538"
        TxtEvap(1, 2, 6, 1) = "32.5"
        TxtEvap(1, 2, 6, 2) = "100"
        TxtEvap(1, 2, 6, 3) = "50 cm"
        TxtEvap(1, 2, 6, 4) = "3"
        TxtEvap(1, 2, 6, 5) = "21500"
        ArrEvap(1, 2, 7) = 39500 / 1000
        TxtEvap(1, 2, 7, 0) = "HCE-539"
        TxtEvap(1, 2, 7, 1) = "39.5"
        TxtEvap(1, 2, 7, 2) = "132"
        TxtEvap(1, 2, 7, 3) = "50 cm"
        TxtEvap(1, 2, 7, 4) = "3"
        TxtEvap(1, 2, 7, 5) = "20100"
        ArrEvap(1, 2, 8) = 43500 / 1000
        TxtEvap(1, 2, 8, 0) = "HCE-548"
        TxtEvap(1, 2, 8, 1) = "43.5"
        TxtEvap(1, 2, 8, 2) = "132"
        TxtEvap(1, 2, 8, 3) = "50 cm"
        TxtEvap(1, 2, 8, 4) = "4"
        TxtEvap(1, 2, 8, 5) = "28600"
        ArrEvap(1, 2, 9) = 52100 / 1000
        TxtEvap(1, 2, 9, 0) = "HCE-549"
        TxtEvap(1, 2, 9, 1) = "52.1"
        TxtEvap(1, 2, 9, 2) = "176"
        TxtEvap(1, 2, 9, 3) = "50 cm"
        TxtEvap(1, 2, 9, 4) = "4"
        TxtEvap(1, 2, 9, 5) = "26800"

        '................................„Ì“«‰ ”—„«Ì‘ -18ø„.................................

        ArrEvap(1, 3, 0) = 20400 / 1000
        ' Chilling example (× 0.8) with compCap 20, giving a window of 19 to 26. HCE-6110 gives
        ' 16.32, and HCE-6111 gives exactly 20 and is taken. From model 2 on every value is at
        ' least 33.12, above the limit of 30. So endModel runs past 7 and row 3 shows no second
        ' pick.
        TxtEvap(1, 3, 0, 0) = "HCE-6110"
        TxtEvap(1, 3, 0, 1) = "20.4"
        TxtEvap(1, 3, 0, 2) = "62"
        TxtEvap(1, 3, 0, 3) = "63 cm"
        TxtEvap(1, 3, 0, 4) = "1"
        TxtEvap(1, 3, 0, 5) = "14500"
        ArrEvap(1, 3, 1) = 25000 / 1000
        TxtEvap(1, 3, 1, 0) = "HCE-6111"
        TxtEvap(1, 3, 1, 1) = "25"
        TxtEvap(1, 3, 1, 2) = "82"
        TxtEvap(1, 3, 1, 3) = "63 cm"
        TxtEvap(1, 3, 1, 4) = "1"
        TxtEvap(1, 3, 1, 5) = "13900"
        ArrEvap(1, 3, 2) = 41400 / 1000
        TxtEvap(1, 3, 2, 0) = "HCE-6210"
        TxtEvap(1, 3, 2, 1) = "41.4"
        TxtEvap(1, 3, 2, 2) = "124"
        TxtEvap(1, 3, 2, 3) = "63 cm"
        TxtEvap(1, 3, 2, 4) = "2"
        TxtEvap(1, 3, 2, 5) = "29000"
        ArrEvap(1, 3, 3) = 50200 / 1000
        TxtEvap(1, 3, 3, 0) = "HCE-6211"
        TxtEvap(1, 3, 3, 1) = "50.2"
        TxtEvap(1, 3, 3, 2) = "165"
        TxtEvap(1, 3, 3, 3) = "63 cm"
        TxtEvap(1, 3, 3, 4) = "2"
        TxtEvap(1, 3, 3, 5) = "27800"
        ArrEvap(1, 3, 4) = 63000 / 1000
        TxtEvap(1, 3, 4, 0) = "HCE-6310"
        TxtEvap(1, 3, 4, 1) = "63"
        TxtEvap(1, 3, 4, 2) = "186"
        TxtEvap(1, 3, 4, 3) = "63 cm"
        TxtEvap(1, 3, 4, 4) = "3"
        TxtEvap(1, 3, 4, 5) = "43500"
        ArrEvap(1, 3, 5) = 76100 / 1000
        TxtEvap(1, 3, 5, 0) = "HCE-6311"
        TxtEvap(1, 3, 5, 1) = "76.1"
        TxtEvap(1, 3, 5, 2) = "247"
        TxtEvap(1, 3, 5, 3) = "63 cm"
        TxtEvap(1, 3, 5, 4) = "3"
        TxtEvap(1, 3, 5, 5) = "41700"
        ArrEvap(1, 3, 6) = 83000 / 1000
        TxtEvap(1, 3, 6, 0) = "HCE-6410"
        TxtEvap(1, 3, 6, 1) = "83"
        TxtEvap(1, 3, 6, 2) = "247"
        TxtEvap(1, 3, 6, 3) = "63 cm"
        TxtEvap(1, 3, 6, 4) = "4"
        TxtEvap(1, 3, 6, 5) = "58000"
        ArrEvap(1, 3, 7) = 102000 / 1000
        TxtEvap(1, 3, 7, 0) = "HCE-6411"
        TxtEvap(1, 3, 7, 1) = "102"
        TxtEvap(1, 3, 7, 2) = "330"
        TxtEvap(1, 3, 7, 3) = "63 cm"
        TxtEvap(1, 3, 7, 4) = "4"
        TxtEvap(1, 3, 7, 5) = "55600"

        '...........................œÌœ «Ì“Œ«—« »œ—⁄Ì« 5ø„.............................

        ArrEvap(2, 1, 0) = 3000 / 1000
        ' First index 2 is read only for RBtnIce, and its figures are scaled by 0.57. With FRef 1,
        ' 3000 / 1000 = 3.0 becomes 1.71.
        TxtEvap(2, 1, 0, 0) = "HCF-413"
        TxtEvap(2, 1, 0, 1) = "3"
        TxtEvap(2, 1, 0, 2) = "8"
        TxtEvap(2, 1, 0, 3) = "42 cm"
        TxtEvap(2, 1, 0, 4) = "1"
        TxtEvap(2, 1, 0, 5) = "3850"
        ' Ice example with compCap 3.0, where the window lies strictly between 3.0 and 4.2. Models
        ' 0 to 2 give 1.71, 2.223 and 2.736, all too low. HCF-423 gives 3.42 and is taken. The
        ' second search takes HCF-424 at 4.161, which lies between 3.0 and 4.5.
        ArrEvap(2, 1, 1) = 3900 / 1000
        TxtEvap(2, 1, 1, 0) = "HCF-414"
        TxtEvap(2, 1, 1, 1) = "3.5"
        TxtEvap(2, 1, 1, 2) = "10"
        TxtEvap(2, 1, 1, 3) = "42 cm"
        TxtEvap(2, 1, 1, 4) = "1"
        TxtEvap(2, 1, 1, 5) = "3630"
        ArrEvap(2, 1, 2) = 4800 / 1000
        TxtEvap(2, 1, 2, 0) = "HCF-415"
        TxtEvap(2, 1, 2, 1) = "4.8"
        TxtEvap(2, 1, 2, 2) = "15"
        TxtEvap(2, 1, 2, 3) = "42 cm"
        TxtEvap(2, 1, 2, 4) = "1"
        TxtEvap(2, 1, 2, 5) = "3410"
        ArrEvap(2, 1, 3) = 6000 / 1000
        TxtEvap(2, 1, 3, 0) = "HCF-423"
        TxtEvap(2, 1, 3, 1) = "6"
        TxtEvap(2, 1, 3, 2) = "15"
        TxtEvap(2, 1, 3, 3) = "42 cm"
        TxtEvap(2, 1, 3, 4) = "2"
        TxtEvap(2, 1, 3, 5) = "7700"
        ArrEvap(2, 1, 4) = 7300 / 1000
        TxtEvap(2, 1, 4, 0) = "HCF-424"
        TxtEvap(2, 1, 4, 1) = "7"
        TxtEvap(2, 1, 4, 2) = "20"
        TxtEvap(2, 1, 4, 3) = "42 cm"
        TxtEvap(2, 1, 4, 4) = "2"
        TxtEvap(2, 1, 4, 5) = "7260"
        ArrEvap(2, 1, 5) = 9400 / 1000
        TxtEvap(2, 1, 5, 0) = "HCF-425"
        TxtEvap(2, 1, 5, 1) = "9.4"
        TxtEvap(2, 1, 5, 2) = "30"
        TxtEvap(2, 1, 5, 3) = "42 cm"
        TxtEvap(2, 1, 5, 4) = "2"
        TxtEvap(2, 1, 5, 5) = "6820"
        ArrEvap(2, 1, 6) = 10500 / 1000
        TxtEvap(2, 1, 6, 0) = "HCF-434"
        TxtEvap(2, 1, 6, 1) = "10.5"
        TxtEvap(2, 1, 6, 2) = "30"
        TxtEvap(2, 1, 6, 3) = "42 cm"
        TxtEvap(2, 1, 6, 4) = "3"
        TxtEvap(2, 1, 6, 5) = "10890"
        ArrEvap(2, 1, 7) = 14200 / 1000
        TxtEvap(2, 1, 7, 0) = "HCF-435"
        TxtEvap(2, 1, 7, 1) = "14.2"
        TxtEvap(2, 1, 7, 2) = "45"
        TxtEvap(2, 1, 7, 3) = "42 cm"
        TxtEvap(2, 1, 7, 4) = "3"
        TxtEvap(2, 1, 7, 5) = "10230"

        '..........................ﬂ”«— Õ«—  »—«Ì œÌœ «Ì“Œ«— 5ø„..............................

        ArrEvap(2, 2, 0) = 9300 / 1000
        ' Ice example for row 2 with compCap 10. The figures 9.3, 11.3 and 13.3 scale to at most
        ' 7.581. HCF-528 gives 10.716 and is the first pick. HCF-529 gives 12.996, which is under
        ' 15, and is the second.
        TxtEvap(2, 2, 0, 0) = "HCF-518"
        TxtEvap(2, 2, 0, 1) = "9.3"
        TxtEvap(2, 2, 0, 2) = "25"
        TxtEvap(2, 2, 0, 3) = "50 cm"
        TxtEvap(2, 2, 0, 4) = "1"
        TxtEvap(2, 2, 0, 5) = "7600"
        ArrEvap(2, 2, 1) = 11300 / 1000
        TxtEvap(2, 2, 1, 0) = "HCF-519"
        TxtEvap(2, 2, 1, 1) = "11.3"
        TxtEvap(2, 2, 1, 2) = "33"
        TxtEvap(2, 2, 1, 3) = "50 cm"
        TxtEvap(2, 2, 1, 4) = "1"
        TxtEvap(2, 2, 1, 5) = "7150"
        ArrEvap(2, 2, 2) = 13300 / 1000
        TxtEvap(2, 2, 2, 0) = "HCF-527"
        TxtEvap(2, 2, 2, 1) = "13.3"
        TxtEvap(2, 2, 2, 2) = "33"
        TxtEvap(2, 2, 2, 3) = "50 cm"
        TxtEvap(2, 2, 2, 4) = "2"
        TxtEvap(2, 2, 2, 5) = "16000"
        ArrEvap(2, 2, 3) = 18800 / 1000
        TxtEvap(2, 2, 3, 0) = "HCF-528"
        TxtEvap(2, 2, 3, 1) = "18.8"
        TxtEvap(2, 2, 3, 2) = "50"
        TxtEvap(2, 2, 3, 3) = "50 cm"
        TxtEvap(2, 2, 3, 4) = "2"
        TxtEvap(2, 2, 3, 5) = "15200"
        ArrEvap(2, 2, 4) = 22800 / 1000
        TxtEvap(2, 2, 4, 0) = "HCF-529"
        TxtEvap(2, 2, 4, 1) = "22.8"
        TxtEvap(2, 2, 4, 2) = "66"
        TxtEvap(2, 2, 4, 3) = "50 cm"
        TxtEvap(2, 2, 4, 4) = "2"
        TxtEvap(2, 2, 4, 5) = "14300"
        ArrEvap(2, 2, 5) = 25000 / 1000
        TxtEvap(2, 2, 5, 0) = "HCF-535"
        TxtEvap(2, 2, 5, 1) = "25"
        TxtEvap(2, 2, 5, 2) = "60"
        TxtEvap(2, 2, 5, 3) = "50 cm"
        TxtEvap(2, 2, 5, 4) = "3"
        TxtEvap(2, 2, 5, 5) = "19900"
        ArrEvap(2, 2, 6) = 28300 / 1000
        TxtEvap(2, 2, 6, 0) = "HCF-538"
        TxtEvap(2, 2, 6, 1) = "28.3"
        TxtEvap(2, 2, 6, 2) = "74"
        TxtEvap(2, 2, 6, 3) = "50 cm"
        TxtEvap(2, 2, 6, 4) = "3"
        TxtEvap(2, 2, 6, 5) = "22800"
        ArrEvap(2, 2, 7) = 35000 / 1000
        TxtEvap(2, 2, 7, 0) = "HCF-539"
        TxtEvap(2, 2, 7, 1) = "35"
        TxtEvap(2, 2, 7, 2) = "100"
        TxtEvap(2, 2, 7, 3) = "50 cm"
        TxtEvap(2, 2, 7, 4) = "3"
        TxtEvap(2, 2, 7, 5) = "21400"
        ArrEvap(2, 2, 8) = 37500 / 1000
        TxtEvap(2, 2, 8, 0) = "HCF-548"
        TxtEvap(2, 2, 8, 1) = "37.5"
        TxtEvap(2, 2, 8, 2) = "100"
        TxtEvap(2, 2, 8, 3) = "50 cm"
        TxtEvap(2, 2, 8, 4) = "4"
        TxtEvap(2, 2, 8, 5) = "30400"
        ArrEvap(2, 2, 9) = 46500 / 1000
        TxtEvap(2, 2, 9, 0) = "HCF-549"
        TxtEvap(2, 2, 9, 1) = "46.5"
        TxtEvap(2, 2, 9, 2) = "132"
        TxtEvap(2, 2, 9, 3) = "50 cm"
        TxtEvap(2, 2, 9, 4) = "4"
        TxtEvap(2, 2, 9, 5) = "28600"

        '...........................„Ì“«‰ ”—„«Ì‘ »”Ì«— «‰÷»«ÿ ﬂ„ -18ø„............................

        ArrEvap(2, 3, 0) = 17700 / 1000
        ' Ice example for row 3 with compCap 20, giving a window of 20 to 28. The figures 17.7 and
        ' 22 scale to 10.089 and 12.54. HCF-6210 gives 20.52 and is taken. HCF-6211 gives 25.479,
        ' which is inside 20 to 30, and is the second pick.
        TxtEvap(2, 3, 0, 0) = "HCF-6110"
        TxtEvap(2, 3, 0, 1) = "17.7"
        TxtEvap(2, 3, 0, 2) = "46"
        TxtEvap(2, 3, 0, 3) = "63 cm"
        TxtEvap(2, 3, 0, 4) = "1"
        TxtEvap(2, 3, 0, 5) = "15250"
        ArrEvap(2, 3, 1) = 22000 / 1000
        TxtEvap(2, 3, 1, 0) = "HCF-6111"
        TxtEvap(2, 3, 1, 1) = "22"
        TxtEvap(2, 3, 1, 2) = "62"
        TxtEvap(2, 3, 1, 3) = "63 cm"
        TxtEvap(2, 3, 1, 4) = "1"
        TxtEvap(2, 3, 1, 5) = "14600"
        ArrEvap(2, 3, 2) = 36000 / 1000
        TxtEvap(2, 3, 2, 0) = "HCF-6210"
        TxtEvap(2, 3, 2, 1) = "36"
        TxtEvap(2, 3, 2, 2) = "93"
        TxtEvap(2, 3, 2, 3) = "63 cm"
        TxtEvap(2, 3, 2, 4) = "2"
        TxtEvap(2, 3, 2, 5) = "30500"
        ArrEvap(2, 3, 3) = 44700 / 1000
        TxtEvap(2, 3, 3, 0) = "HCF-6211"
        TxtEvap(2, 3, 3, 1) = "44.7"
        TxtEvap(2, 3, 3, 2) = "124"
        TxtEvap(2, 3, 3, 3) = "63 cm"
        TxtEvap(2, 3, 3, 4) = "2"
        TxtEvap(2, 3, 3, 5) = "29200"
        ArrEvap(2, 3, 4) = 54300 / 1000
        TxtEvap(2, 3, 4, 0) = "HCF-6310"
        TxtEvap(2, 3, 4, 1) = "54.3"
        TxtEvap(2, 3, 4, 2) = "140"
        TxtEvap(2, 3, 4, 3) = "63 cm"
        TxtEvap(2, 3, 4, 4) = "3"
        TxtEvap(2, 3, 4, 5) = "45750"
        ArrEvap(2, 3, 5) = 67800 / 1000
        TxtEvap(2, 3, 5, 0) = "HCF-6311"
        TxtEvap(2, 3, 5, 1) = "67.8"
        TxtEvap(2, 3, 5, 2) = "185"
        TxtEvap(2, 3, 5, 3) = "63 cm"
        TxtEvap(2, 3, 5, 4) = "3"
        TxtEvap(2, 3, 5, 5) = "43800"
        ArrEvap(2, 3, 6) = 73000 / 1000
        TxtEvap(2, 3, 6, 0) = "HCF-6410"
        TxtEvap(2, 3, 6, 1) = "73"
        TxtEvap(2, 3, 6, 2) = "185"
        TxtEvap(2, 3, 6, 3) = "63 cm"
        TxtEvap(2, 3, 6, 4) = "4"
        TxtEvap(2, 3, 6, 5) = "61000"
        ArrEvap(2, 3, 7) = 91000 / 1000
        TxtEvap(2, 3, 7, 0) = "HCF-6411"
        TxtEvap(2, 3, 7, 1) = "91"
        TxtEvap(2, 3, 7, 2) = "247"
        TxtEvap(2, 3, 7, 3) = "63 cm"
        TxtEvap(2, 3, 7, 4) = "4"
        TxtEvap(2, 3, 7, 5) = "58400"

        '...........................œÊ ⁄«„·Â ﬂÊ‰œ«‰”...............................

        ArrDWM(0, 2, 0) = 1.9
        ArrDWM(0, 2, 1) = 1.6
        ArrDWM(0, 2, 2) = 1.6

        ' Example: dairy with compressor 0, RBtnSard and one evaporator reads ArrDWM(0, 3, 0) =
        ' 4.1, so compCap is 4.1. With RBtnGarm and two evaporators it reads 3.58 and gives
        ' compCap 1.79.
        ArrDWM(0, 3, 0) = 4.1
        ArrDWM(0, 3, 1) = 3.6
        ArrDWM(0, 3, 2) = 3.58

        ArrDWM(0, 4, 0) = 4.6
        ArrDWM(0, 4, 1) = 4
        ArrDWM(0, 4, 2) = 4.32

        ' In ArrDWM, storage row 1 is filled for compressors 0 to 13, row 2 for 0 to 25, and rows
        ' 3 and 4 for 0 to 27. So the compressor positions a storage row can use depend on that
        ' row.
        ArrDWM(0, 1, 0) = 1.67
        ArrDWM(0, 1, 1) = 1.35
        ArrDWM(0, 1, 2) = 1.35

        ArrDWM(1, 2, 0) = 2.1
        ArrDWM(1, 2, 1) = 1.8
        ArrDWM(1, 2, 2) = 1.8

        ArrDWM(1, 1, 0) = 1.8
        ArrDWM(1, 1, 1) = 1.4
        ArrDWM(1, 1, 2) = 1.35

        ' The groups are written in an interleaved compressor order rather than row by row. Each
        ' statement sets a distinct element, so moving a group changes nothing that is read later.
        ArrDWM(2, 2, 0) = 2.5
        ArrDWM(2, 2, 1) = 2
        ArrDWM(2, 2, 2) = 1.8

        ArrDWM(1, 3, 0) = 6.3
        ArrDWM(1, 3, 1) = 5.3
        ArrDWM(1, 3, 2) = 5.16

        ArrDWM(1, 4, 0) = 7.1
        ArrDWM(1, 4, 1) = 6.1
        ArrDWM(1, 4, 2) = 5.61

        ArrDWM(2, 1, 0) = 2.6
        ArrDWM(2, 1, 1) = 2
        ArrDWM(2, 1, 2) = 1.72

        ArrDWM(3, 2, 0) = 3.6
        ArrDWM(3, 2, 1) = 2.9
        ArrDWM(3, 2, 2) = 2.51

        ArrDWM(3, 1, 0) = 3.2
        ArrDWM(3, 1, 1) = 2.64
        ArrDWM(3, 1, 2) = 2.23

        ArrDWM(4, 2, 0) = 4.3
        ArrDWM(4, 2, 1) = 3.5
        ArrDWM(4, 2, 2) = 3.43

        ' Example with two evaporators: ArrDWM(2, 3, 1) = 8.6, read for dairy under RBtnMid, gives
        ' compCap 4.3. The dairy window is then 4.085 to 5.59.
        ArrDWM(2, 3, 0) = 11
        ArrDWM(2, 3, 1) = 8.6
        ArrDWM(2, 3, 2) = 8.43

        ArrDWM(2, 4, 0) = 11.2
        ArrDWM(2, 4, 1) = 9.7
        ArrDWM(2, 4, 2) = 8.7

        ArrDWM(4, 1, 0) = 4.1
        ArrDWM(4, 1, 1) = 3.3
        ArrDWM(4, 1, 2) = 2.74

        ArrDWM(5, 2, 0) = 5.5
        ArrDWM(5, 2, 1) = 4.6
        ArrDWM(5, 2, 2) = 4.3

        ArrDWM(5, 1, 0) = 4.1
        ArrDWM(5, 1, 1) = 3.3
        ArrDWM(5, 1, 2) = 2.74

        ArrDWM(6, 2, 0) = 5.5
        ArrDWM(6, 2, 1) = 4.6
        ArrDWM(6, 2, 2) = 4.3

        ArrDWM(3, 3, 0) = 12.5
        ArrDWM(3, 3, 1) = 10.8
        ArrDWM(3, 3, 2) = 10.65

        ArrDWM(3, 4, 0) = 14
        ArrDWM(3, 4, 1) = 12.2
        ArrDWM(3, 4, 2) = 10.5

        ArrDWM(6, 1, 0) = 5.5
        ArrDWM(6, 1, 1) = 4.8
        ArrDWM(6, 1, 2) = 4.17

        ArrDWM(7, 2, 0) = 7.2
        ArrDWM(7, 2, 1) = 6.25
        ArrDWM(7, 2, 2) = 5.08


        ArrDWM(8, 2, 0) = 5.5
        ArrDWM(8, 2, 1) = 4.5
        ArrDWM(8, 2, 2) = 4.22

        ArrDWM(4, 3, 0) = 13.7
        ArrDWM(4, 3, 1) = 12
        ArrDWM(4, 3, 2) = 11

        ArrDWM(4, 4, 0) = 15.6
        ArrDWM(4, 4, 1) = 13.7
        ArrDWM(4, 4, 2) = 13

        ArrDWM(7, 1, 0) = 5
        ArrDWM(7, 1, 1) = 4.05
        ArrDWM(7, 1, 2) = 3.43

        ArrDWM(9, 2, 0) = 7.55
        ArrDWM(9, 2, 1) = 5.9
        ArrDWM(9, 2, 2) = 5.08

        ArrDWM(10, 2, 0) = 9
        ArrDWM(10, 2, 1) = 7.2
        ArrDWM(10, 2, 2) = 6.5

        ArrDWM(5, 3, 0) = 19.2
        ArrDWM(5, 3, 1) = 16
        ArrDWM(5, 3, 2) = 15.8

        ArrDWM(5, 4, 0) = 21.4
        ArrDWM(5, 4, 1) = 18
        ArrDWM(5, 4, 2) = 16.9

        ArrDWM(11, 2, 0) = 8.5
        ArrDWM(11, 2, 1) = 6.6
        ArrDWM(11, 2, 2) = 6.5

        ArrDWM(6, 3, 0) = 19.42
        ArrDWM(6, 3, 1) = 16.96
        ArrDWM(6, 3, 2) = 15.8

        ArrDWM(6, 4, 0) = 22
        ArrDWM(6, 4, 1) = 19.3
        ArrDWM(6, 4, 2) = 16.9

        ArrDWM(7, 3, 0) = 23.5
        ArrDWM(7, 3, 1) = 20.4
        ArrDWM(7, 3, 2) = 19.4

        ArrDWM(7, 4, 0) = 26.6
        ArrDWM(7, 4, 1) = 23.2
        ArrDWM(7, 4, 2) = 23.06

        ArrDWM(8, 1, 0) = 11.3
        ArrDWM(8, 1, 1) = 9.3
        ArrDWM(8, 1, 2) = 8.1

        ArrDWM(12, 2, 0) = 14.65
        ArrDWM(12, 2, 1) = 12.3
        ArrDWM(12, 2, 2) = 12.15

        ArrDWM(13, 2, 0) = 14.8
        ArrDWM(13, 2, 1) = 12.25
        ArrDWM(13, 2, 2) = 12.15

        ArrDWM(8, 3, 0) = 32.1
        ArrDWM(8, 3, 1) = 28.1
        ArrDWM(8, 3, 2) = 25.27

        ArrDWM(8, 4, 0) = 36.1
        ArrDWM(8, 4, 1) = 31.7
        ArrDWM(8, 4, 2) = 31.19

        ArrDWM(9, 3, 0) = 36.8
        ArrDWM(9, 3, 1) = 32.2
        ArrDWM(9, 3, 2) = 30.22

        ArrDWM(9, 4, 0) = 41.4
        ArrDWM(9, 4, 1) = 36.3
        ArrDWM(9, 4, 2) = 34.74

        ArrDWM(10, 3, 0) = 46.3
        ArrDWM(10, 3, 1) = 41.1
        ArrDWM(10, 3, 2) = 38.22

        ArrDWM(10, 4, 0) = 52.2
        ArrDWM(10, 4, 1) = 46.4
        ArrDWM(10, 4, 2) = 41.14

        ArrDWM(11, 3, 0) = 54.6
        ArrDWM(11, 3, 1) = 47.9
        ArrDWM(11, 3, 2) = 46.11

        ArrDWM(11, 4, 0) = 61.6
        ArrDWM(11, 4, 1) = 54.4
        ArrDWM(11, 4, 2) = 49.74

        ArrDWM(12, 3, 0) = 67.3
        ArrDWM(12, 3, 1) = 59.2
        ArrDWM(12, 3, 2) = 59.16

        ArrDWM(12, 4, 0) = 75.6
        ArrDWM(12, 4, 1) = 66.7
        ArrDWM(12, 4, 2) = 65.53

        ArrDWM(13, 3, 0) = 79.6
        ArrDWM(13, 3, 1) = 69.4
        ArrDWM(13, 3, 2) = 65.27

        ArrDWM(13, 4, 0) = 81
        ArrDWM(13, 4, 1) = 72
        ArrDWM(13, 4, 2) = 68

        ' Near the top of the range, ArrDWM(14, 3, 0) = 116 shared by four evaporators gives
        ' compCap 29. The dairy first-pick window is then 27.55 to 37.7, and the second-pick
        ' window 29 to 43.5.
        ArrDWM(14, 3, 0) = 116
        ArrDWM(14, 3, 1) = 101.3
        ArrDWM(14, 3, 2) = 100.01

        ArrDWM(14, 4, 0) = 131
        ArrDWM(14, 4, 1) = 115
        ArrDWM(14, 4, 2) = 100.5

        ArrDWM(15, 3, 0) = 128.9
        ArrDWM(15, 3, 1) = 113.2
        ArrDWM(15, 3, 2) = 100.01

        ArrDWM(15, 4, 0) = 146
        ArrDWM(15, 4, 1) = 128.5
        ArrDWM(15, 4, 2) = 112

        ArrDWM(14, 2, 0) = 5.3
        ArrDWM(14, 2, 1) = 4.8
        ArrDWM(14, 2, 2) = 4.22

        ArrDWM(16, 3, 0) = 10.8
        ArrDWM(16, 3, 1) = 9.3
        ArrDWM(16, 3, 2) = 8.85

        ArrDWM(16, 4, 0) = 12.3
        ArrDWM(16, 4, 1) = 10.7
        ArrDWM(16, 4, 2) = 10.19

        ArrDWM(15, 2, 0) = 6.5
        ArrDWM(15, 2, 1) = 6
        ArrDWM(15, 2, 2) = 5.5

        ArrDWM(17, 3, 0) = 12.5
        ArrDWM(17, 3, 1) = 10.8
        ArrDWM(17, 3, 2) = 9.2

        ArrDWM(17, 4, 0) = 14.2
        ArrDWM(17, 4, 1) = 12.4
        ArrDWM(17, 4, 2) = 12.32

        ArrDWM(16, 2, 0) = 8.4
        ArrDWM(16, 2, 1) = 7.1
        ArrDWM(16, 2, 2) = 6.8

        ArrDWM(18, 3, 0) = 15.5
        ArrDWM(18, 3, 1) = 13.5
        ArrDWM(18, 3, 2) = 12.95

        ArrDWM(18, 4, 0) = 17.5
        ArrDWM(18, 4, 1) = 15.4
        ArrDWM(18, 4, 2) = 12.8

        ArrDWM(17, 2, 0) = 8.4
        ArrDWM(17, 2, 1) = 7.1
        ArrDWM(17, 2, 2) = 6.8

        ArrDWM(19, 3, 0) = 18.6
        ArrDWM(19, 3, 1) = 16.5
        ArrDWM(19, 3, 2) = 15.48

        ArrDWM(19, 4, 0) = 20.9
        ArrDWM(19, 4, 1) = 18.6
        ArrDWM(19, 4, 2) = 16.43

        ArrDWM(18, 2, 0) = 9.4
        ArrDWM(18, 2, 1) = 8.05
        ArrDWM(18, 2, 2) = 7.88

        ArrDWM(20, 3, 0) = 21.5
        ArrDWM(20, 3, 1) = 18.9
        ArrDWM(20, 3, 2) = 16.5

        ArrDWM(20, 4, 0) = 24.7
        ArrDWM(20, 4, 1) = 21.7
        ArrDWM(20, 4, 2) = 21.32

        ArrDWM(19, 2, 0) = 11.5
        ArrDWM(19, 2, 1) = 9.5
        ArrDWM(19, 2, 2) = 9.4

        ArrDWM(21, 3, 0) = 26
        ArrDWM(21, 3, 1) = 22.7
        ArrDWM(21, 3, 2) = 19.6

        ArrDWM(21, 4, 0) = 29.2
        ArrDWM(21, 4, 1) = 25.7
        ArrDWM(21, 4, 2) = 24

        ArrDWM(20, 2, 0) = 15.9
        ArrDWM(20, 2, 1) = 13.9
        ArrDWM(20, 2, 2) = 12.9

        ArrDWM(22, 3, 0) = 37.4
        ArrDWM(22, 3, 1) = 33.4
        ArrDWM(22, 3, 2) = 31.5

        ArrDWM(22, 4, 0) = 40.4
        ArrDWM(22, 4, 1) = 36.2
        ArrDWM(22, 4, 2) = 34.35

        ArrDWM(21, 2, 0) = 18.1
        ArrDWM(21, 2, 1) = 15.7
        ArrDWM(21, 2, 2) = 15.1

        ArrDWM(23, 3, 0) = 39
        ArrDWM(23, 3, 1) = 35
        ArrDWM(23, 3, 2) = 34.74

        ArrDWM(23, 4, 0) = 43.6
        ArrDWM(23, 4, 1) = 38.8
        ArrDWM(23, 4, 2) = 34.35

        ArrDWM(22, 2, 0) = 23.3
        ArrDWM(22, 2, 1) = 20.3
        ArrDWM(22, 2, 2) = 19.29

        ArrDWM(24, 3, 0) = 48.9
        ArrDWM(24, 3, 1) = 43.5
        ArrDWM(24, 3, 2) = 38.22

        ArrDWM(24, 4, 0) = 54.7
        ArrDWM(24, 4, 1) = 48.8
        ArrDWM(24, 4, 2) = 42.8

        ArrDWM(23, 2, 0) = 28
        ArrDWM(23, 2, 1) = 24.5
        ArrDWM(23, 2, 2) = 22.86

        ArrDWM(25, 3, 0) = 57.4
        ArrDWM(25, 3, 1) = 50.9
        ArrDWM(25, 3, 2) = 46.11

        ArrDWM(25, 4, 0) = 64
        ArrDWM(25, 4, 1) = 56.9
        ArrDWM(25, 4, 2) = 49.74

        ArrDWM(24, 2, 0) = 34.9
        ArrDWM(24, 2, 1) = 30
        ArrDWM(24, 2, 2) = 29.58

        ArrDWM(26, 3, 0) = 73.2
        ArrDWM(26, 3, 1) = 65
        ArrDWM(26, 3, 2) = 59.16

        ArrDWM(26, 4, 0) = 81.9
        ArrDWM(26, 4, 1) = 72.9
        ArrDWM(26, 4, 2) = 65.53

        ArrDWM(25, 2, 0) = 40.6
        ArrDWM(25, 2, 1) = 34.2
        ArrDWM(25, 2, 2) = 31.08

        ArrDWM(27, 3, 0) = 86.4
        ArrDWM(27, 3, 1) = 76
        ArrDWM(27, 3, 2) = 74.74

        ArrDWM(27, 4, 0) = 87
        ArrDWM(27, 4, 1) = 77
        ArrDWM(27, 4, 2) = 78

        ArrDWM(9, 1, 0) = 8.55
        ArrDWM(9, 1, 1) = 7.3
        ArrDWM(9, 1, 2) = 6.45

        ArrDWM(10, 1, 0) = 12
        ArrDWM(10, 1, 1) = 10.05
        ArrDWM(10, 1, 2) = 8.45

        ArrDWM(11, 1, 0) = 16
        ArrDWM(11, 1, 1) = 14.2
        ArrDWM(11, 1, 2) = 13

        ArrDWM(12, 1, 0) = 20.4
        ArrDWM(12, 1, 1) = 16.13
        ArrDWM(12, 1, 2) = 15.2

        ArrDWM(13, 1, 0) = 27.7
        ArrDWM(13, 1, 1) = 21.35
        ArrDWM(13, 1, 2) = 20.9

        '.................................Ê«ÕœÂ«Ì ‘Ì— «»ÊÌ...........................

        ArrBitz(0, 1, 0) = 1.47
        ArrBitz(0, 1, 1) = 1.23
        ArrBitz(0, 1, 2) = 1.03

        ArrBitz(0, 2, 0) = 1.95
        ArrBitz(0, 2, 1) = 1.66
        ArrBitz(0, 2, 2) = 1.42

        ArrBitz(1, 1, 0) = 1.79
        ArrBitz(1, 1, 1) = 1.51
        ArrBitz(1, 1, 2) = 1.27

        ' Example: meat under RBtnSard with compressor 1 and two evaporators reads ArrBitz(1, 2,
        ' 0) = 2.32. So compCap is 1.16, and the meat window runs from 1.218 to 1.508.
        ArrBitz(1, 2, 0) = 2.32
        ArrBitz(1, 2, 1) = 2.01
        ArrBitz(1, 2, 2) = 1.72

        ArrBitz(0, 3, 0) = 4.67
        ArrBitz(0, 3, 1) = 4.08
        ArrBitz(0, 3, 2) = 3.53

        ArrBitz(0, 4, 0) = 5.26
        ArrBitz(0, 4, 1) = 4.6
        ArrBitz(0, 4, 2) = 3.99

        ArrBitz(2, 2, 0) = 2.61
        ArrBitz(2, 2, 1) = 2.2
        ArrBitz(2, 2, 2) = 1.82

        ArrBitz(1, 3, 0) = 5.67
        ArrBitz(1, 3, 1) = 5.5
        ArrBitz(1, 3, 2) = 4.26

        ArrBitz(1, 4, 0) = 6.37
        ArrBitz(1, 4, 1) = 5.59
        ArrBitz(1, 4, 2) = 4.82

        ArrBitz(3, 2, 0) = 3.67
        ArrBitz(3, 2, 1) = 3
        ArrBitz(3, 2, 2) = 2.27

        ArrBitz(2, 3, 0) = 8.11
        ArrBitz(2, 3, 1) = 7.06
        ArrBitz(2, 3, 2) = 5.95

        ArrBitz(2, 4, 0) = 9.12
        ArrBitz(2, 4, 1) = 7.98
        ArrBitz(2, 4, 2) = 6.78

        ArrBitz(4, 2, 0) = 4.66
        ArrBitz(4, 2, 1) = 3.8
        ArrBitz(4, 2, 2) = 2.88

        ArrBitz(3, 3, 0) = 10.12
        ArrBitz(3, 3, 1) = 8.77
        ArrBitz(3, 3, 2) = 7.34

        ArrBitz(3, 4, 0) = 11.36
        ArrBitz(3, 4, 1) = 9.89
        ArrBitz(3, 4, 2) = 8.35

        ArrBitz(5, 2, 0) = 5.03
        ArrBitz(5, 2, 1) = 4.13
        ArrBitz(5, 2, 2) = 3.22

        ArrBitz(4, 3, 0) = 11.35
        ArrBitz(4, 3, 1) = 9.92
        ArrBitz(4, 3, 2) = 8.45

        ArrBitz(4, 4, 0) = 12.78
        ArrBitz(4, 4, 1) = 11.23
        ArrBitz(4, 4, 2) = 9.64

        ArrBitz(6, 2, 0) = 6.35
        ArrBitz(6, 2, 1) = 5.21
        ArrBitz(6, 2, 2) = 4.02

        ArrBitz(5, 3, 0) = 14.05
        ArrBitz(5, 3, 1) = 12.26
        ArrBitz(5, 3, 2) = 10.4

        ArrBitz(5, 4, 0) = 15.8
        ArrBitz(5, 4, 1) = 13.86
        ArrBitz(5, 4, 2) = 11.85

        ArrBitz(7, 2, 0) = 9.34
        ArrBitz(7, 2, 1) = 7.78
        ArrBitz(7, 2, 2) = 6.16

        ArrBitz(8, 2, 0) = 7.67
        ArrBitz(8, 2, 1) = 6.34
        ArrBitz(8, 2, 2) = 4.97

        ArrBitz(6, 3, 0) = 17.03
        ArrBitz(6, 3, 1) = 14.89
        ArrBitz(6, 3, 2) = 12.73

        ArrBitz(6, 4, 0) = 19.16
        ArrBitz(6, 4, 1) = 16.83
        ArrBitz(6, 4, 2) = 14.48

        ArrBitz(9, 2, 0) = 10.22
        ArrBitz(9, 2, 1) = 8.8
        ArrBitz(9, 2, 2) = 7.34

        ArrBitz(7, 3, 0) = 22.49
        ArrBitz(7, 3, 1) = 19.77
        ArrBitz(7, 3, 2) = 17

        ArrBitz(7, 4, 0) = 25.25
        ArrBitz(7, 4, 1) = 22.25
        ArrBitz(7, 4, 2) = 19.2

        ' Example: ice cream with compressor 2, RBtnSard and one evaporator gives compCap 11.33.
        ' The ice window then lies strictly between 11.33 and about 15.86.
        ArrBitz(2, 1, 0) = 11.33
        ArrBitz(2, 1, 1) = 9.5
        ArrBitz(2, 1, 2) = 7.7

        ArrBitz(10, 2, 0) = 14.86
        ArrBitz(10, 2, 1) = 12.71
        ArrBitz(10, 2, 2) = 10.51

        ArrBitz(11, 2, 0) = 12.41
        ArrBitz(11, 2, 1) = 10.68
        ArrBitz(11, 2, 2) = 8.95

        ArrBitz(8, 3, 0) = 27.02
        ArrBitz(8, 3, 1) = 23.83
        ArrBitz(8, 3, 2) = 20.52

        ArrBitz(8, 4, 0) = 30.35
        ArrBitz(8, 4, 1) = 26.8
        ArrBitz(8, 4, 2) = 23.15

        ArrBitz(12, 2, 0) = 14.59
        ArrBitz(12, 2, 1) = 12.55
        ArrBitz(12, 2, 2) = 10.61

        ArrBitz(9, 3, 0) = 32.16
        ArrBitz(9, 3, 1) = 28.38
        ArrBitz(9, 3, 2) = 24.52

        ArrBitz(9, 4, 0) = 36.15
        ArrBitz(9, 4, 1) = 31.95
        ArrBitz(9, 4, 2) = 27.7

        ArrBitz(3, 1, 0) = 16.4
        ArrBitz(3, 1, 1) = 13.84
        ArrBitz(3, 1, 2) = 11.5

        ArrBitz(13, 2, 0) = 21.3
        ArrBitz(13, 2, 1) = 18.5
        ArrBitz(13, 2, 2) = 15.8

        ArrBitz(14, 2, 0) = 16.98
        ArrBitz(14, 2, 1) = 14.5
        ArrBitz(14, 2, 2) = 12.13

        ArrBitz(10, 3, 0) = 37.31
        ArrBitz(10, 3, 1) = 32.86
        ArrBitz(10, 3, 2) = 28.46

        ArrBitz(10, 4, 0) = 41.9
        ArrBitz(10, 4, 1) = 37
        ArrBitz(10, 4, 2) = 32.15

        ArrBitz(4, 1, 0) = 18.94
        ArrBitz(4, 1, 1) = 16.08
        ArrBitz(4, 1, 2) = 13.39

        ArrBitz(15, 2, 0) = 24.5
        ArrBitz(15, 2, 1) = 21.5
        ArrBitz(15, 2, 2) = 18.35

        ArrBitz(5, 1, 0) = 21.2
        ArrBitz(5, 1, 1) = 17.9
        ArrBitz(5, 1, 2) = 14.87

        ArrBitz(16, 2, 0) = 27.8
        ArrBitz(16, 2, 1) = 24.2
        ArrBitz(16, 2, 2) = 20.45

        ArrBitz(17, 2, 0) = 21.4
        ArrBitz(17, 2, 1) = 18.67
        ArrBitz(17, 2, 2) = 16.03

        ArrBitz(11, 3, 0) = 46.81
        ArrBitz(11, 3, 1) = 41.87
        ArrBitz(11, 3, 2) = 37.15

        ArrBitz(11, 4, 0) = 52.6
        ArrBitz(11, 4, 1) = 47.15
        ArrBitz(11, 4, 2) = 41.95

        ArrBitz(18, 2, 0) = 24.7
        ArrBitz(18, 2, 1) = 21.65
        ArrBitz(18, 2, 2) = 18.81

        ArrBitz(12, 3, 0) = 53.74
        ArrBitz(12, 3, 1) = 48
        ArrBitz(12, 3, 2) = 42.64

        ArrBitz(12, 4, 0) = 60.4
        ArrBitz(12, 4, 1) = 54
        ArrBitz(12, 4, 2) = 48.1

        ArrBitz(6, 1, 0) = 28.4
        ArrBitz(6, 1, 1) = 24.1
        ArrBitz(6, 1, 2) = 20.05

        ArrBitz(19, 2, 0) = 36.75
        ArrBitz(19, 2, 1) = 32.2
        ArrBitz(19, 2, 2) = 27.5

        ArrBitz(20, 2, 0) = 32.2
        ArrBitz(20, 2, 1) = 28.05
        ArrBitz(20, 2, 2) = 24.05

        ArrBitz(13, 3, 0) = 70.3
        ArrBitz(13, 3, 1) = 63
        ArrBitz(13, 3, 2) = 55.8

        ArrBitz(13, 4, 0) = 79
        ArrBitz(13, 4, 1) = 70.8
        ArrBitz(13, 4, 2) = 63

        ArrBitz(21, 2, 0) = 37.1
        ArrBitz(21, 2, 1) = 32.45
        ArrBitz(21, 2, 2) = 28.2

        ArrBitz(14, 3, 0) = 80.64
        ArrBitz(14, 3, 1) = 72.04
        ArrBitz(14, 3, 2) = 63.98

        ArrBitz(14, 4, 0) = 90.6
        ArrBitz(14, 4, 1) = 81.1
        ArrBitz(14, 4, 2) = 72.2

        ArrBitz(7, 1, 0) = 34
        ArrBitz(7, 1, 1) = 29.15
        ArrBitz(7, 1, 2) = 24.45

        ArrBitz(22, 2, 0) = 43.8
        ArrBitz(22, 2, 1) = 38.7
        ArrBitz(22, 2, 2) = 33.25

        ArrBitz(23, 2, 0) = 44.15
        ArrBitz(23, 2, 1) = 39.05
        ArrBitz(23, 2, 2) = 34.25

        ArrBitz(15, 3, 0) = 95.06
        ArrBitz(15, 3, 1) = 85.34
        ArrBitz(15, 3, 2) = 76.1

        ArrBitz(15, 4, 0) = 106.1
        ArrBitz(15, 4, 1) = 95.3
        ArrBitz(15, 4, 2) = 85.1

        ArrBitz(16, 3, 0) = 125.26
        ArrBitz(16, 3, 1) = 113.54
        ArrBitz(16, 3, 2) = 100.28

        ArrBitz(16, 4, 0) = 139
        ArrBitz(16, 4, 1) = 125.9
        ArrBitz(16, 4, 2) = 111.2

        ArrBitz(17, 3, 0) = 138.84
        ArrBitz(17, 3, 1) = 123.2
        ArrBitz(17, 3, 2) = 107.22

        ArrBitz(17, 4, 0) = 155.4
        ArrBitz(17, 4, 1) = 138.5
        ArrBitz(17, 4, 2) = 121.2

        ' ArrDWM1 serves CmbxRef index 1. Compressors 9 to 12 and 14 to 19 have only third index 1
        ' and 2 set here, so RBtnSard reads entries this handler does not fill for them. Storage
        ' rows 1 and 2 are not set for any compressor in this table.
        ArrDWM1(0, 3, 0) = 2.87
        ArrDWM1(0, 3, 1) = 2.5
        ArrDWM1(0, 3, 2) = 2.12

        ArrDWM1(0, 4, 0) = 3.25
        ArrDWM1(0, 4, 1) = 2.84
        ArrDWM1(0, 4, 2) = 2.42

        ArrDWM1(1, 3, 0) = 3.73
        ArrDWM1(1, 3, 1) = 3.11
        ArrDWM1(1, 3, 2) = 2.54

        ArrDWM1(1, 4, 0) = 4.3
        ArrDWM1(1, 4, 1) = 3.6
        ArrDWM1(1, 4, 2) = 2.95

        ArrDWM1(2, 3, 0) = 4.96
        ArrDWM1(2, 3, 1) = 4.22
        ArrDWM1(2, 3, 2) = 3.51

        ArrDWM1(2, 4, 0) = 5.65
        ArrDWM1(2, 4, 1) = 4.85
        ArrDWM1(2, 4, 2) = 4.05

        ArrDWM1(3, 3, 0) = 7.13
        ArrDWM1(3, 3, 1) = 6.1
        ArrDWM1(3, 3, 2) = 5.09

        ArrDWM1(3, 4, 0) = 8.15
        ArrDWM1(3, 4, 1) = 7
        ArrDWM1(3, 4, 2) = 5.9

        ArrDWM1(4, 3, 0) = 9.09
        ArrDWM1(4, 3, 1) = 7.89
        ArrDWM1(4, 3, 2) = 6.71

        ArrDWM1(4, 4, 0) = 10.35
        ArrDWM1(4, 4, 1) = 9
        ArrDWM1(4, 4, 2) = 7.7

        ArrDWM1(5, 3, 0) = 10.3
        ArrDWM1(5, 3, 1) = 8.98
        ArrDWM1(5, 3, 2) = 7.61

        ArrDWM1(5, 4, 0) = 11.8
        ArrDWM1(5, 4, 1) = 10.3
        ArrDWM1(5, 4, 2) = 8.75

        ArrDWM1(6, 3, 0) = 13.9
        ArrDWM1(6, 3, 1) = 11.92
        ArrDWM1(6, 3, 2) = 9.96

        ArrDWM1(6, 4, 0) = 16
        ArrDWM1(6, 4, 1) = 13.75
        ArrDWM1(6, 4, 2) = 11.55

        ArrDWM1(7, 3, 0) = 18.24
        ArrDWM1(7, 3, 1) = 15.63
        ArrDWM1(7, 3, 2) = 13.16

        ArrDWM1(7, 4, 0) = 21
        ArrDWM1(7, 4, 1) = 18
        ArrDWM1(7, 4, 2) = 15.2

        ' Example for CmbxRef index 1: fruit, compressor 8, RBtnMid and three evaporators give
        ' 34.5 / 3 = 11.5, with a window of 10.925 to 14.95. With FRef 1.03, fruit row 2 scales
        ' 10.5, 12.9 and 15.6 to about 7.65, 9.39 and 11.36. So model 2 is the first pick.
        ArrDWM1(8, 3, 0) = 35.5
        ArrDWM1(8, 3, 1) = 30.42
        ArrDWM1(8, 3, 2) = 25.9

        ArrDWM1(8, 4, 0) = 40
        ArrDWM1(8, 4, 1) = 34.5
        ArrDWM1(8, 4, 2) = 29.5

        ArrDWM1(9, 3, 1) = 7.62
        ArrDWM1(9, 3, 2) = 6.34

        ArrDWM1(9, 4, 1) = 8.85
        ArrDWM1(9, 4, 2) = 7.54

        ArrDWM1(10, 3, 1) = 9.16
        ArrDWM1(10, 3, 2) = 7.71

        ArrDWM1(10, 4, 1) = 10.6
        ArrDWM1(10, 4, 2) = 9

        ArrDWM1(11, 3, 1) = 10.76
        ArrDWM1(11, 3, 2) = 8.92

        ArrDWM1(11, 4, 1) = 12.5
        ArrDWM1(11, 4, 2) = 10.45

        ArrDWM1(12, 3, 1) = 12.99
        ArrDWM1(12, 3, 2) = 10.9

        ArrDWM1(12, 4, 1) = 15
        ArrDWM1(12, 4, 2) = 12.7

        ArrDWM1(13, 3, 0) = 15.74
        ArrDWM1(13, 3, 1) = 13.75
        ArrDWM1(13, 3, 2) = 11.82

        ArrDWM1(13, 4, 0) = 17.9
        ArrDWM1(13, 4, 1) = 15.7
        ArrDWM1(13, 4, 2) = 13.5

        ArrDWM1(14, 3, 1) = 17.92
        ArrDWM1(14, 3, 2) = 15.39

        ArrDWM1(14, 4, 1) = 20.5
        ArrDWM1(14, 4, 2) = 17.7

        ArrDWM1(15, 3, 1) = 20.66
        ArrDWM1(15, 3, 2) = 17.62

        ArrDWM1(15, 4, 1) = 23.6
        ArrDWM1(15, 4, 2) = 20.2

        ArrDWM1(16, 3, 1) = 26.08
        ArrDWM1(16, 3, 2) = 22.4

        ArrDWM1(16, 4, 1) = 29.8
        ArrDWM1(16, 4, 2) = 25.7

        ArrDWM1(17, 3, 1) = 30.74
        ArrDWM1(17, 3, 2) = 26.22

        ArrDWM1(17, 4, 1) = 35
        ArrDWM1(17, 4, 2) = 30

        ArrDWM1(18, 3, 1) = 39.1
        ArrDWM1(18, 3, 2) = 33.7

        ArrDWM1(18, 4, 1) = 44.5
        ArrDWM1(18, 4, 2) = 38.5

        ArrDWM1(19, 3, 1) = 44.7
        ArrDWM1(19, 3, 2) = 38.6

        ArrDWM1(19, 4, 1) = 51
        ArrDWM1(19, 4, 2) = 44

        '................Ê«ÕœÂ«Ì ‘Ì— «»ÊÌ »—«Ì ÿÊ—Â«Ì ﬂ„ œé«”⁄Â „Œ ·›...................

        ArrBitz1(0, 1, 0) = 0.72
        ArrBitz1(0, 1, 1) = 0.57
        ArrBitz1(0, 1, 2) = 0.42

        ArrBitz1(0, 2, 0) = 1.01
        ArrBitz1(0, 2, 1) = 0.83
        ArrBitz1(0, 2, 2) = 0.655

        ArrBitz1(0, 3, 0) = 2.49
        ArrBitz1(0, 3, 1) = 2.18
        ArrBitz1(0, 3, 2) = 1.87

        ArrBitz1(0, 4, 0) = 2.84
        ArrBitz1(0, 4, 1) = 2.49
        ArrBitz1(0, 4, 2) = 2.15

        ArrBitz1(1, 1, 0) = 0.855
        ArrBitz1(1, 1, 1) = 0.695
        ArrBitz1(1, 1, 2) = 0.54

        ArrBitz1(1, 2, 0) = 1.2
        ' 1.0 is the same Double as 1; the trailing zero has no effect, here or in the other
        ' entries written with one.
        ArrBitz1(1, 2, 1) = 1.0
        ArrBitz1(1, 2, 2) = 0.82

        ArrBitz1(1, 3, 0) = 2.92
        ArrBitz1(1, 3, 1) = 2.56
        ArrBitz1(1, 3, 2) = 2.23

        ArrBitz1(1, 4, 0) = 3.32
        ArrBitz1(1, 4, 1) = 2.93
        ArrBitz1(1, 4, 2) = 2.55

        ArrBitz1(2, 3, 0) = 3.74
        ArrBitz1(2, 3, 1) = 3.2
        ArrBitz1(2, 3, 2) = 2.7

        ArrBitz1(2, 4, 0) = 4.27
        ArrBitz1(2, 4, 1) = 3.67
        ArrBitz1(2, 4, 2) = 3.12

        ArrBitz1(3, 3, 0) = 5.08
        ArrBitz1(3, 3, 1) = 4.41
        ArrBitz1(3, 3, 2) = 3.78

        ArrBitz1(3, 4, 0) = 5.8
        ArrBitz1(3, 4, 1) = 5.05
        ArrBitz1(3, 4, 2) = 4.35

        ArrBitz1(4, 3, 0) = 6.48
        ArrBitz1(4, 3, 1) = 5.63
        ArrBitz1(4, 3, 2) = 4.82

        ArrBitz1(4, 4, 0) = 7.38
        ArrBitz1(4, 4, 1) = 6.44
        ArrBitz1(4, 4, 2) = 5.54

        ArrBitz1(5, 3, 0) = 6.85
        ArrBitz1(5, 3, 1) = 5.94
        ArrBitz1(5, 3, 2) = 5.1

        ArrBitz1(5, 4, 0) = 7.84
        ArrBitz1(5, 4, 1) = 6.82
        ArrBitz1(5, 4, 2) = 5.89

        ArrBitz1(6, 3, 0) = 8.94
        ArrBitz1(6, 3, 1) = 7.75
        ArrBitz1(6, 3, 2) = 6.59

        ArrBitz1(6, 4, 0) = 10.21
        ArrBitz1(6, 4, 1) = 8.89
        ArrBitz1(6, 4, 2) = 7.59

        ArrBitz1(2, 1, 0) = 3.95
        ArrBitz1(2, 1, 1) = 3.21
        ArrBitz1(2, 1, 2) = 2.54

        ArrBitz1(2, 2, 0) = 5.41
        ArrBitz1(2, 2, 1) = 4.52
        ArrBitz1(2, 2, 2) = 3.7

        ArrBitz1(7, 3, 0) = 10.69
        ArrBitz1(7, 3, 1) = 9.28
        ArrBitz1(7, 3, 2) = 7.97

        ArrBitz1(7, 4, 0) = 12.21
        ArrBitz1(7, 4, 1) = 10.63
        ArrBitz1(7, 4, 2) = 9.16

        ArrBitz1(8, 3, 0) = 13.69
        ArrBitz1(8, 3, 1) = 11.75
        ArrBitz1(8, 3, 2) = 9.81

        ArrBitz1(8, 4, 0) = 15.7
        ArrBitz1(8, 4, 1) = 13.55
        ArrBitz1(8, 4, 2) = 11.4

        ' Example: ice cream with compressor 3 under RBtnMid and two evaporators gives 4.48 / 2 =
        ' 2.24. With FRef 1.03, each catalogue unit counts as 0.57 / 1.03, about 0.553, in the ice
        ' search.
        ArrBitz1(3, 1, 0) = 5.76
        ArrBitz1(3, 1, 1) = 4.48
        ArrBitz1(3, 1, 2) = 3.22

        ArrBitz1(3, 2, 0) = 8.02
        ArrBitz1(3, 2, 1) = 6.54
        ArrBitz1(3, 2, 2) = 5.05

        ArrBitz1(9, 3, 0) = 16.44
        ArrBitz1(9, 3, 1) = 14.17
        ArrBitz1(9, 3, 2) = 11.91

        ArrBitz1(9, 4, 0) = 18.84
        ArrBitz1(9, 4, 1) = 16.32
        ArrBitz1(9, 4, 2) = 13.81

        ArrBitz1(10, 3, 0) = 19.45
        ArrBitz1(10, 3, 1) = 16.74
        ArrBitz1(10, 3, 2) = 14.07

        ArrBitz1(10, 4, 0) = 22.3
        ArrBitz1(10, 4, 1) = 19.31
        ArrBitz1(10, 4, 2) = 16.35

        ArrBitz1(4, 1, 0) = 8.5
        ArrBitz1(4, 1, 1) = 7.08
        ArrBitz1(4, 1, 2) = 5.8

        ArrBitz1(4, 2, 0) = 11.84
        ArrBitz1(4, 2, 1) = 10.06
        ArrBitz1(4, 2, 2) = 8.43

        ArrBitz1(11, 3, 0) = 22.6
        ArrBitz1(11, 3, 1) = 19.47
        ArrBitz1(11, 3, 2) = 16.32

        ArrBitz1(11, 4, 0) = 25.9
        ArrBitz1(11, 4, 1) = 22.5
        ArrBitz1(11, 4, 2) = 18.97

        ArrBitz1(5, 1, 0) = 9.77
        ArrBitz1(5, 1, 1) = 8.19
        ArrBitz1(5, 1, 2) = 6.77

        ArrBitz1(5, 2, 0) = 13.56
        ArrBitz1(5, 2, 1) = 11.57
        ArrBitz1(5, 2, 2) = 13.43

        ArrBitz1(6, 1, 0) = 10.89
        ArrBitz1(6, 1, 1) = 9.16
        ArrBitz1(6, 1, 2) = 7.49

        ArrBitz1(6, 2, 0) = 15.18
        ArrBitz1(6, 2, 1) = 13.0
        ArrBitz1(6, 2, 2) = 10.92

        ArrBitz1(12, 3, 0) = 29.3
        ArrBitz1(12, 3, 1) = 25.6
        ArrBitz1(12, 3, 2) = 22.1

        ArrBitz1(12, 4, 0) = 33.6
        ArrBitz1(12, 4, 1) = 29.4
        ArrBitz1(12, 4, 2) = 25.6

        ArrBitz1(13, 3, 0) = 33.3
        ArrBitz1(13, 3, 1) = 29.2
        ArrBitz1(13, 3, 2) = 25.3

        ArrBitz1(13, 4, 0) = 38.2
        ArrBitz1(13, 4, 1) = 33.5
        ArrBitz1(13, 4, 2) = 29.2

        ArrBitz1(7, 1, 0) = 14.66
        ArrBitz1(7, 1, 1) = 12.28
        ArrBitz1(7, 1, 2) = 10.16

        ArrBitz1(7, 2, 0) = 20.35
        ArrBitz1(7, 2, 1) = 17.36
        ArrBitz1(7, 2, 2) = 14.65

        ArrBitz1(14, 3, 0) = 43.96
        ArrBitz1(14, 3, 1) = 38.4
        ArrBitz1(14, 3, 2) = 33.2

        ArrBitz1(14, 4, 0) = 50.4
        ArrBitz1(14, 4, 1) = 44.2
        ArrBitz1(14, 4, 2) = 38.4

        ArrBitz1(15, 3, 0) = 50.0
        ArrBitz1(15, 3, 1) = 43.7
        ArrBitz1(15, 3, 2) = 38.0

        ArrBitz1(15, 4, 0) = 57.3
        ArrBitz1(15, 4, 1) = 50.3
        ArrBitz1(15, 4, 2) = 43.8

        ArrBitz1(8, 1, 0) = 17.57
        ArrBitz1(8, 1, 1) = 14.9
        ArrBitz1(8, 1, 2) = 12.52

        ArrBitz1(8, 2, 0) = 24.25
        ArrBitz1(8, 2, 1) = 20.85
        ArrBitz1(8, 2, 2) = 17.8

        ArrBitz1(16, 3, 0) = 59
        ArrBitz1(16, 3, 1) = 51.8
        ArrBitz1(16, 3, 2) = 45.1

        ArrBitz1(16, 4, 0) = 67.6
        ArrBitz1(16, 4, 1) = 59.5
        ArrBitz1(16, 4, 2) = 52

        ArrBitz1(17, 3, 0) = 71.8
        ArrBitz1(17, 3, 1) = 62.5
        ArrBitz1(17, 3, 2) = 53.2

        ArrBitz1(17, 4, 0) = 82
        ArrBitz1(17, 4, 1) = 71.7
        ArrBitz1(17, 4, 2) = 61.4

        ArrBitz1(18, 3, 0) = 84.9
        ArrBitz1(18, 3, 1) = 73.9
        ArrBitz1(18, 3, 2) = 62.9

        ArrBitz1(18, 4, 0) = 96.9
        ArrBitz1(18, 4, 1) = 84.7
        ArrBitz1(18, 4, 2) = 72.45

        '................................ÊêÊ («„ ”Ã  -6110- œU2.5................................

        ArrDWM4(0, 2, 0) = 2.15
        ArrDWM4(0, 2, 1) = 1.77
        ArrDWM4(0, 2, 2) = 1.41

        ArrDWM4(0, 3, 0) = 4.49
        ArrDWM4(0, 3, 1) = 3.77
        ArrDWM4(0, 3, 2) = 3.1

        ArrDWM4(0, 4, 0) = 4.49
        ArrDWM4(0, 4, 1) = 3.77
        ArrDWM4(0, 4, 2) = 3.1

        ArrDWM4(0, 1, 0) = 1.52
        ArrDWM4(0, 1, 1) = 1.23
        ArrDWM4(0, 1, 2) = 0.94

        ArrDWM4(1, 2, 0) = 2.5
        ArrDWM4(1, 2, 1) = 2.09
        ArrDWM4(1, 2, 2) = 1.66

        ArrDWM4(1, 1, 0) = 1.61
        ArrDWM4(1, 1, 1) = 1.09
        ArrDWM4(1, 1, 2) = 0.58

        ArrDWM4(2, 2, 0) = 3.05
        ArrDWM4(2, 2, 1) = 2.36
        ArrDWM4(2, 2, 2) = 1.68

        ArrDWM4(1, 3, 0) = 6.83
        ArrDWM4(1, 3, 1) = 5.65
        ArrDWM4(1, 3, 2) = 4.42

        ArrDWM4(1, 4, 0) = 7.1
        ArrDWM4(1, 4, 1) = 6.1
        ArrDWM4(1, 4, 2) = 5.61

        ArrDWM4(2, 1, 0) = 2.17
        ArrDWM4(2, 1, 1) = 1.58
        ArrDWM4(2, 1, 2) = 1.04

        ArrDWM4(3, 2, 0) = 3.95
        ArrDWM4(3, 2, 1) = 3.1
        ArrDWM4(3, 2, 2) = 2.27

        ArrDWM4(3, 1, 0) = 2.78
        ArrDWM4(3, 1, 1) = 2.11
        ArrDWM4(3, 1, 2) = 1.45

        ArrDWM4(4, 2, 0) = 4.9
        ArrDWM4(4, 2, 1) = 3.9
        ArrDWM4(4, 2, 2) = 2.95

        ArrDWM4(2, 3, 0) = 10.44
        ArrDWM4(2, 3, 1) = 8.67
        ArrDWM4(2, 3, 2) = 6.95

        ArrDWM4(2, 4, 0) = 11.2
        ArrDWM4(2, 4, 1) = 9.7
        ArrDWM4(2, 4, 2) = 8.7

        ArrDWM4(4, 1, 0) = 3.5
        ArrDWM4(4, 1, 1) = 2.63
        ArrDWM4(4, 1, 2) = 1.78

        ArrDWM4(5, 2, 0) = 6.25
        ArrDWM4(5, 2, 1) = 5
        ArrDWM4(5, 2, 2) = 3.8

        ArrDWM4(5, 1, 0) = 3.45
        ArrDWM4(5, 1, 1) = 2.67
        ArrDWM4(5, 1, 2) = 1.88

        ArrDWM4(6, 2, 0) = 6.1
        ArrDWM4(6, 2, 1) = 4.95
        ArrDWM4(6, 2, 2) = 3.8

        ArrDWM4(3, 3, 0) = 13.18
        ArrDWM4(3, 3, 1) = 11.14
        ArrDWM4(3, 3, 2) = 9.07

        ArrDWM4(3, 4, 0) = 14
        ArrDWM4(3, 4, 1) = 12.2
        ArrDWM4(3, 4, 2) = 10.5

        ArrDWM4(6, 1, 0) = 4.5
        ArrDWM4(6, 1, 1) = 3.5
        ArrDWM4(6, 1, 2) = 2.46

        ArrDWM4(7, 2, 0) = 7.2
        ArrDWM4(7, 2, 1) = 6.25
        ArrDWM4(7, 2, 2) = 5.08

        ArrDWM4(8, 2, 0) = 7.45
        ArrDWM4(8, 2, 1) = 6.2
        ArrDWM4(8, 2, 2) = 4.9

        ArrDWM4(4, 3, 0) = 15.88
        ArrDWM4(4, 3, 1) = 13.38
        ArrDWM4(4, 3, 2) = 10.83

        ArrDWM4(4, 4, 0) = 15.6
        ArrDWM4(4, 4, 1) = 13.7
        ArrDWM4(4, 4, 2) = 13

        ArrDWM4(7, 1, 0) = 5.05
        ArrDWM4(7, 1, 1) = 4.05
        ArrDWM4(7, 1, 2) = 2.13

        ArrDWM4(9, 2, 0) = 8.8
        ArrDWM4(9, 2, 1) = 7.35
        ArrDWM4(9, 2, 2) = 5.75

        ArrDWM4(10, 2, 0) = 8.9
        ArrDWM4(10, 2, 1) = 7.35
        ArrDWM4(10, 2, 2) = 5.9

        ArrDWM4(5, 3, 0) = 18.78
        ArrDWM4(5, 3, 1) = 15.88
        ArrDWM4(5, 3, 2) = 12.96

        ArrDWM4(5, 4, 0) = 21.4
        ArrDWM4(5, 4, 1) = 18
        ArrDWM4(5, 4, 2) = 16.9

        ArrDWM4(11, 2, 0) = 10.2
        ArrDWM4(11, 2, 1) = 8.4
        ArrDWM4(11, 2, 2) = 6.5

        ArrDWM4(6, 3, 0) = 22.38
        ArrDWM4(6, 3, 1) = 18.8
        ArrDWM4(6, 3, 2) = 15.15

        ArrDWM4(6, 4, 0) = 22
        ArrDWM4(6, 4, 1) = 19.3
        ArrDWM4(6, 4, 2) = 16.9

        ArrDWM4(8, 1, 0) = 6.95
        ArrDWM4(8, 1, 1) = 5.5
        ArrDWM4(8, 1, 2) = 2.89

        ArrDWM4(12, 2, 0) = 12.2
        ArrDWM4(12, 2, 1) = 9.95
        ArrDWM4(12, 2, 2) = 7.7

        ArrDWM4(13, 2, 0) = 12.65
        ArrDWM4(13, 2, 1) = 10.5
        ArrDWM4(13, 2, 2) = 8.4

        ArrDWM4(7, 3, 0) = 26.82
        ArrDWM4(7, 3, 1) = 22.7
        ArrDWM4(7, 3, 2) = 18.52

        ArrDWM4(7, 4, 0) = 26.6
        ArrDWM4(7, 4, 1) = 23.2
        ArrDWM4(7, 4, 2) = 23.06

        ArrDWM4(9, 1, 0) = 9.95
        ArrDWM4(9, 1, 1) = 8.15
        ArrDWM4(9, 1, 2) = 4.8

        ArrDWM4(14, 2, 0) = 16.6
        ArrDWM4(14, 2, 1) = 13.95
        ArrDWM4(14, 2, 2) = 11.35

        ArrDWM4(15, 2, 0) = 17.5
        ArrDWM4(15, 2, 1) = 14.65
        ArrDWM4(15, 2, 2) = 11.9

        ' Example for CmbxRef index 2: dairy, compressor 8, RBtnMid and two evaporators give 30.78
        ' / 2 = 15.39. FRef is 0.95, so dairy row 2's 14.3 counts as about 15.05, inside the
        ' window of 14.62 to 20.01, and model 1 is the first pick. 18 counts as about 18.95 and is
        ' the second.
        ArrDWM4(8, 3, 0) = 35.8
        ArrDWM4(8, 3, 1) = 30.78
        ArrDWM4(8, 3, 2) = 25.44

        ArrDWM4(8, 4, 0) = 36.1
        ArrDWM4(8, 4, 1) = 31.7
        ArrDWM4(8, 4, 2) = 31.19

        ArrDWM4(16, 2, 0) = 18.2
        ArrDWM4(16, 2, 1) = 14.95
        ArrDWM4(16, 2, 2) = 11.8

        ArrDWM4(9, 3, 0) = 39.2
        ArrDWM4(9, 3, 1) = 33.1
        ArrDWM4(9, 3, 2) = 26.96

        ArrDWM4(9, 4, 0) = 41.4
        ArrDWM4(9, 4, 1) = 36.3
        ArrDWM4(9, 4, 2) = 34.74

        ArrDWM4(17, 2, 0) = 23.1
        ArrDWM4(17, 2, 1) = 19.2
        ArrDWM4(17, 2, 2) = 15.4

        ArrDWM4(10, 3, 0) = 50
        ArrDWM4(10, 3, 1) = 42.1
        ArrDWM4(10, 3, 2) = 34.3

        ArrDWM4(10, 4, 0) = 52.2
        ArrDWM4(10, 4, 1) = 46.4
        ArrDWM4(10, 4, 2) = 41.14

        ArrDWM4(18, 2, 0) = 28.6
        ArrDWM4(18, 2, 1) = 23.6
        ArrDWM4(18, 2, 2) = 18.8

        ArrDWM4(11, 3, 0) = 60.6
        ArrDWM4(11, 3, 1) = 51
        ArrDWM4(11, 3, 2) = 41.9

        ArrDWM4(11, 4, 0) = 61.6
        ArrDWM4(11, 4, 1) = 54.4
        ArrDWM4(11, 4, 2) = 49.74

        ArrDWM4(19, 2, 0) = 36
        ArrDWM4(19, 2, 1) = 30
        ArrDWM4(19, 2, 2) = 23.9

        ArrDWM4(12, 3, 0) = 76.2
        ArrDWM4(12, 3, 1) = 64.7
        ArrDWM4(12, 3, 2) = 52.96

        ArrDWM4(12, 4, 0) = 75.6
        ArrDWM4(12, 4, 1) = 66.7
        ArrDWM4(12, 4, 2) = 65.53

        ArrDWM4(20, 2, 0) = 42
        ArrDWM4(20, 2, 1) = 35
        ArrDWM4(20, 2, 2) = 27.8

        ArrDWM4(13, 3, 0) = 89.5
        ArrDWM4(13, 3, 1) = 75.5
        ArrDWM4(13, 3, 2) = 61

        ArrDWM4(13, 4, 0) = 89.9
        ArrDWM4(13, 4, 1) = 78.8
        ArrDWM4(13, 4, 2) = 67.8

        ArrDWM4(21, 2, 0) = 61
        ArrDWM4(21, 2, 1) = 51
        ArrDWM4(21, 2, 2) = 40.5

        ArrDWM4(14, 3, 0) = 127.7
        ArrDWM4(14, 3, 1) = 108.3
        ArrDWM4(14, 3, 2) = 88.2

        ArrDWM4(14, 4, 0) = 131
        ArrDWM4(14, 4, 1) = 115
        ArrDWM4(14, 4, 2) = 100.5

        ArrDWM4(10, 1, 0) = 2.8
        ArrDWM4(10, 1, 1) = 2.14
        ArrDWM4(10, 1, 2) = 1.56

        ArrDWM4(22, 2, 0) = 5.1
        ArrDWM4(22, 2, 1) = 4.05
        ArrDWM4(22, 2, 2) = 3.05

        ArrDWM4(15, 3, 0) = 11.72
        ArrDWM4(15, 3, 1) = 9.68
        ArrDWM4(15, 3, 2) = 7.69

        ArrDWM4(15, 4, 0) = 12.3
        ArrDWM4(15, 4, 1) = 10.7
        ArrDWM4(15, 4, 2) = 10.19

        ArrDWM4(11, 1, 0) = 3.6
        ArrDWM4(11, 1, 1) = 2.78
        ArrDWM4(11, 1, 2) = 1.98

        ArrDWM4(23, 2, 0) = 6.4
        ArrDWM4(23, 2, 1) = 5.2
        ArrDWM4(23, 2, 2) = 4.05

        ArrDWM4(16, 3, 0) = 13.92
        ArrDWM4(16, 3, 1) = 11.73
        ArrDWM4(16, 3, 2) = 9.47

        ArrDWM4(16, 4, 0) = 14.2
        ArrDWM4(16, 4, 1) = 12.4
        ArrDWM4(16, 4, 2) = 12.32

        ArrDWM4(12, 1, 0) = 4.55
        ArrDWM4(12, 1, 1) = 3.65
        ArrDWM4(12, 1, 2) = 2.83

        ArrDWM4(24, 2, 0) = 7.95
        ArrDWM4(24, 2, 1) = 6.5
        ArrDWM4(24, 2, 2) = 5.1

        ArrDWM4(17, 3, 0) = 17.3
        ArrDWM4(17, 3, 1) = 14.64
        ArrDWM4(17, 3, 2) = 11.93

        ArrDWM4(17, 4, 0) = 17.5
        ArrDWM4(17, 4, 1) = 15.4
        ArrDWM4(17, 4, 2) = 12.8

        ArrDWM4(13, 1, 0) = 6.05
        ArrDWM4(13, 1, 1) = 5
        ArrDWM4(13, 1, 2) = 3.9

        ArrDWM4(25, 2, 0) = 10.1
        ArrDWM4(25, 2, 1) = 8.45
        ArrDWM4(25, 2, 2) = 6.7

        ArrDWM4(18, 3, 0) = 20.94
        ArrDWM4(18, 3, 1) = 17.84
        ArrDWM4(18, 3, 2) = 14.5

        ArrDWM4(18, 4, 0) = 20.9
        ArrDWM4(18, 4, 1) = 18.6
        ArrDWM4(18, 4, 2) = 16.43

        ArrDWM4(14, 1, 0) = 6.6
        ArrDWM4(14, 1, 1) = 5.2
        ArrDWM4(14, 1, 2) = 3.8

        ArrDWM4(26, 2, 0) = 11.45
        ArrDWM4(26, 2, 1) = 9.45
        ArrDWM4(26, 2, 2) = 7.45

        ArrDWM4(19, 3, 0) = 24.22
        ArrDWM4(19, 3, 1) = 20.58
        ArrDWM4(19, 3, 2) = 16.9

        ArrDWM4(19, 4, 0) = 24.7
        ArrDWM4(19, 4, 1) = 21.7
        ArrDWM4(19, 4, 2) = 21.32

        ArrDWM4(15, 1, 0) = 8.3
        ArrDWM4(15, 1, 1) = 7
        ArrDWM4(15, 1, 2) = 4.25

        ArrDWM4(16, 1, 0) = 8.15
        ArrDWM4(16, 1, 1) = 6.55
        ArrDWM4(16, 1, 2) = 4.9

        ArrDWM4(27, 2, 0) = 13.85
        ArrDWM4(27, 2, 1) = 11.55
        ArrDWM4(27, 2, 2) = 9.2

        ArrDWM4(20, 3, 0) = 28.96
        ArrDWM4(20, 3, 1) = 24.66
        ArrDWM4(20, 3, 2) = 20.28

        ArrDWM4(20, 4, 0) = 29.2
        ArrDWM4(20, 4, 1) = 25.7
        ArrDWM4(20, 4, 2) = 24

        ArrDWM4(17, 1, 0) = 11.4
        ArrDWM4(17, 1, 1) = 9.6
        ArrDWM4(17, 1, 2) = 6.05

        ArrDWM4(18, 1, 0) = 11.2
        ArrDWM4(18, 1, 1) = 9.05
        ArrDWM4(18, 1, 2) = 6.85

        ArrDWM4(28, 2, 0) = 18.8
        ArrDWM4(28, 2, 1) = 15.8
        ArrDWM4(28, 2, 2) = 13

        ArrDWM4(21, 3, 0) = 38.3
        ArrDWM4(21, 3, 1) = 32.6
        ArrDWM4(21, 3, 2) = 26.88

        ArrDWM4(21, 4, 0) = 40.4
        ArrDWM4(21, 4, 1) = 36.2
        ArrDWM4(21, 4, 2) = 34.35

        ArrDWM4(19, 1, 0) = 15.8
        ArrDWM4(19, 1, 1) = 13.1
        ArrDWM4(19, 1, 2) = 8

        ArrDWM4(20, 1, 0) = 11.8
        ArrDWM4(20, 1, 1) = 9.15
        ArrDWM4(20, 1, 2) = 6.45

        ArrDWM4(29, 2, 0) = 20.4
        ArrDWM4(29, 2, 1) = 16.8
        ArrDWM4(29, 2, 2) = 13.15

        ArrDWM4(22, 3, 0) = 42.4
        ArrDWM4(22, 3, 1) = 36
        ArrDWM4(22, 3, 2) = 29.46

        ArrDWM4(22, 4, 0) = 43.6
        ArrDWM4(22, 4, 1) = 38.8
        ArrDWM4(22, 4, 2) = 34.35

        ArrDWM4(21, 1, 0) = 19.5
        ArrDWM4(21, 1, 1) = 16.2
        ArrDWM4(21, 1, 2) = 10.1

        ArrDWM4(22, 1, 0) = 15.2
        ArrDWM4(22, 1, 1) = 12.15
        ArrDWM4(22, 1, 2) = 9

        ArrDWM4(30, 2, 0) = 26
        ArrDWM4(30, 2, 1) = 21.7
        ArrDWM4(30, 2, 2) = 17.2

        ArrDWM4(23, 3, 0) = 54.2
        ArrDWM4(23, 3, 1) = 46.1
        ArrDWM4(23, 3, 2) = 37.7

        ArrDWM4(23, 4, 0) = 54.7
        ArrDWM4(23, 4, 1) = 48.8
        ArrDWM4(23, 4, 2) = 42.8

        ArrDWM4(23, 1, 0) = 18.8
        ArrDWM4(23, 1, 1) = 15.4
        ArrDWM4(23, 1, 2) = 11.45

        ArrDWM4(31, 2, 0) = 31.5
        ArrDWM4(31, 2, 1) = 26.8
        ArrDWM4(31, 2, 2) = 21.5

        ArrDWM4(24, 3, 0) = 64.3
        ArrDWM4(24, 3, 1) = 55.2
        ArrDWM4(24, 3, 2) = 45.6

        ArrDWM4(24, 4, 0) = 64
        ArrDWM4(24, 4, 1) = 56.9
        ArrDWM4(24, 4, 2) = 49.74

        ArrDWM4(24, 1, 0) = 28.4
        ArrDWM4(24, 1, 1) = 23.6
        ArrDWM4(24, 1, 2) = 14.75

        ArrDWM4(25, 1, 0) = 23.1
        ArrDWM4(25, 1, 1) = 18.7
        ArrDWM4(25, 1, 2) = 13.9

        ArrDWM4(32, 2, 0) = 38.5
        ArrDWM4(32, 2, 1) = 32.5
        ArrDWM4(32, 2, 2) = 26.3

        ArrDWM4(25, 3, 0) = 78.5
        ArrDWM4(25, 3, 1) = 67
        ArrDWM4(25, 3, 2) = 55.7

        ArrDWM4(25, 4, 0) = 81.9
        ArrDWM4(25, 4, 1) = 72.9
        ArrDWM4(25, 4, 2) = 65.53

        ArrDWM4(26, 1, 0) = 27.6
        ArrDWM4(26, 1, 1) = 22.3
        ArrDWM4(26, 1, 2) = 17.4

        ArrDWM4(33, 2, 0) = 46.5
        ArrDWM4(33, 2, 1) = 39
        ArrDWM4(33, 2, 2) = 31.5

        ArrDWM4(26, 3, 0) = 94.9
        ArrDWM4(26, 3, 1) = 81.2
        ArrDWM4(26, 3, 2) = 66.7

        ArrDWM4(26, 4, 0) = 96.7
        ArrDWM4(26, 4, 1) = 85.4
        ArrDWM4(26, 4, 2) = 85

        '........................Ê«ÕœÂ«Ì ‘Ì— »«Ì ‘—«Ì÷Â«Ì  Õ’Ì· »«“Ì«›...........................

        ArrBitz4(0, 1, 0) = 1.47
        ArrBitz4(0, 1, 1) = 1.23
        ArrBitz4(0, 1, 2) = 1.03

        ArrBitz4(0, 2, 0) = 2.07
        ArrBitz4(0, 2, 1) = 1.65
        ArrBitz4(0, 2, 2) = 1.25

        ArrBitz4(1, 1, 0) = 1.42
        ArrBitz4(1, 1, 1) = 1.11
        ArrBitz4(1, 1, 2) = 0.825

        ArrBitz4(1, 2, 0) = 2.45
        ArrBitz4(1, 2, 1) = 1.99
        ArrBitz4(1, 2, 2) = 1.56

        ArrBitz4(0, 3, 0) = 5.12
        ArrBitz4(0, 3, 1) = 4.27
        ArrBitz4(0, 3, 2) = 3.46

        ArrBitz4(0, 4, 0) = 5.73
        ArrBitz4(0, 4, 1) = 4.79
        ArrBitz4(0, 4, 2) = 3.89

        ArrBitz4(2, 1, 0) = 1.82
        ArrBitz4(2, 1, 1) = 1.42
        ArrBitz4(2, 1, 2) = 1.05

        ArrBitz4(2, 2, 0) = 3.08
        ArrBitz4(2, 2, 1) = 2.52
        ArrBitz4(2, 2, 2) = 1.96

        ArrBitz4(1, 3, 0) = 6.4
        ArrBitz4(1, 3, 1) = 5.38
        ArrBitz4(1, 3, 2) = 4.36

        ArrBitz4(1, 4, 0) = 7.15
        ArrBitz4(1, 4, 1) = 6.02
        ArrBitz4(1, 4, 2) = 4.89

        ArrBitz4(3, 1, 0) = 2.59
        ArrBitz4(3, 1, 1) = 2.04
        ArrBitz4(3, 1, 2) = 1.51

        ArrBitz4(3, 2, 0) = 4.4
        ArrBitz4(3, 2, 1) = 3.61
        ArrBitz4(3, 2, 2) = 2.82

        ArrBitz4(2, 3, 0) = 9.13
        ArrBitz4(2, 3, 1) = 7.69
        ArrBitz4(2, 3, 2) = 6.26

        ArrBitz4(2, 4, 0) = 10.2
        ArrBitz4(2, 4, 1) = 8.61
        ArrBitz4(2, 4, 2) = 7.03

        ArrBitz4(4, 1, 0) = 3.17
        ArrBitz4(4, 1, 1) = 2.54
        ArrBitz4(4, 1, 2) = 1.96

        ArrBitz4(4, 2, 0) = 5.38
        ArrBitz4(4, 2, 1) = 4.45
        ArrBitz4(4, 2, 2) = 3.54

        ArrBitz4(3, 3, 0) = 11.15
        ArrBitz4(3, 3, 1) = 9.4
        ArrBitz4(3, 3, 2) = 7.69

        ArrBitz4(3, 4, 0) = 12.45
        ArrBitz4(3, 4, 1) = 10.52
        ArrBitz4(3, 4, 2) = 8.62

        ArrBitz4(5, 1, 0) = 3.53
        ArrBitz4(5, 1, 1) = 2.79
        ArrBitz4(5, 1, 2) = 2.09

        ArrBitz4(5, 2, 0) = 5.97
        ArrBitz4(5, 2, 1) = 4.9
        ArrBitz4(5, 2, 2) = 3.86

        ArrBitz4(4, 3, 0) = 12.36
        ArrBitz4(4, 3, 1) = 10.41
        ArrBitz4(4, 3, 2) = 8.47

        ArrBitz4(4, 4, 0) = 13.81
        ArrBitz4(4, 4, 1) = 11.65
        ArrBitz4(4, 4, 2) = 9.5

        ArrBitz4(6, 1, 0) = 4.42
        ArrBitz4(6, 1, 1) = 3.47
        ArrBitz4(6, 1, 2) = 2.57

        ArrBitz4(6, 2, 0) = 7.55
        ArrBitz4(6, 2, 1) = 6.16
        ArrBitz4(6, 2, 2) = 4.82

        ArrBitz4(5, 3, 0) = 15.73
        ArrBitz4(5, 3, 1) = 13.17
        ArrBitz4(5, 3, 2) = 10.67

        ArrBitz4(5, 4, 0) = 17.58
        ArrBitz4(5, 4, 1) = 14.75
        ArrBitz4(5, 4, 2) = 11.98

        ArrBitz4(7, 1, 0) = 6.53
        ArrBitz4(7, 1, 1) = 5.24
        ArrBitz4(7, 1, 2) = 4

        ArrBitz4(7, 2, 0) = 10.9
        ArrBitz4(7, 2, 1) = 9.03
        ArrBitz4(7, 2, 2) = 7.18

        ArrBitz4(8, 1, 0) = 5.16
        ArrBitz4(8, 1, 1) = 4.04
        ArrBitz4(8, 1, 2) = 3.01

        ArrBitz4(8, 2, 0) = 8.86
        ArrBitz4(8, 2, 1) = 7.25
        ArrBitz4(8, 2, 2) = 5.69

        ArrBitz4(6, 3, 0) = 18.59
        ArrBitz4(6, 3, 1) = 15.61
        ArrBitz4(6, 3, 2) = 12.66

        ArrBitz4(6, 4, 0) = 20.8
        ArrBitz4(6, 4, 1) = 17.49
        ArrBitz4(6, 4, 2) = 14.23

        ArrBitz4(9, 1, 0) = 6.53
        ArrBitz4(9, 1, 1) = 5
        ArrBitz4(9, 1, 2) = 3.69

        ArrBitz4(9, 2, 0) = 11.49
        ArrBitz4(9, 2, 1) = 9.26
        ArrBitz4(9, 2, 2) = 7.18

        ArrBitz4(7, 3, 0) = 24.34
        ArrBitz4(7, 3, 1) = 20.35
        ArrBitz4(7, 3, 2) = 16.41

        ArrBitz4(7, 4, 0) = 27.25
        ArrBitz4(7, 4, 1) = 22.85
        ArrBitz4(7, 4, 2) = 18.49

        ArrBitz4(10, 1, 0) = 9.55
        ArrBitz4(10, 1, 1) = 7.52
        ArrBitz4(10, 1, 2) = 5.64

        ArrBitz4(10, 2, 0) = 16.39
        ArrBitz4(10, 2, 1) = 13.4
        ArrBitz4(10, 2, 2) = 10.55

        ArrBitz4(11, 1, 0) = 7.96
        ArrBitz4(11, 1, 1) = 6.27
        ArrBitz4(11, 1, 2) = 4.65

        ArrBitz4(11, 2, 0) = 13.83
        ArrBitz4(11, 2, 1) = 11.32
        ArrBitz4(11, 2, 2) = 8.88

        ArrBitz4(8, 3, 0) = 29.24
        ArrBitz4(8, 3, 1) = 24.58
        ArrBitz4(8, 3, 2) = 19.88

        ArrBitz4(8, 4, 0) = 32.75
        ArrBitz4(8, 4, 1) = 27.55
        ArrBitz4(8, 4, 2) = 22.35

        ArrBitz4(12, 1, 0) = 9.24
        ArrBitz4(12, 1, 1) = 7.39
        ArrBitz4(12, 1, 2) = 5.38

        ArrBitz4(12, 2, 0) = 16.32
        ArrBitz4(12, 2, 1) = 13.49
        ArrBitz4(12, 2, 2) = 10.46

        ArrBitz4(9, 3, 0) = 34.88
        ArrBitz4(9, 3, 1) = 29.45
        ArrBitz4(9, 3, 2) = 23.78

        ArrBitz4(9, 4, 0) = 39.05
        ArrBitz4(9, 4, 1) = 33.05
        ArrBitz4(9, 4, 2) = 26.75

        ArrBitz4(13, 1, 0) = 15.56
        ArrBitz4(13, 1, 1) = 12.66
        ArrBitz4(13, 1, 2) = 9.82

        ArrBitz4(13, 2, 0) = 25.75
        ArrBitz4(13, 2, 1) = 21.5
        ArrBitz4(13, 2, 2) = 17.33

        ArrBitz4(14, 1, 0) = 10.86
        ArrBitz4(14, 1, 1) = 8.51
        ArrBitz4(14, 1, 2) = 6.18

        ArrBitz4(14, 2, 0) = 19.07
        ArrBitz4(14, 2, 1) = 15.53
        ArrBitz4(14, 2, 2) = 12.01

        ArrBitz4(10, 3, 0) = 40.42
        ArrBitz4(10, 3, 1) = 34.03
        ArrBitz4(10, 3, 2) = 27.59

        ArrBitz4(10, 4, 0) = 45.25
        ArrBitz4(10, 4, 1) = 38.2
        ArrBitz4(10, 4, 2) = 31.1

        ArrBitz4(15, 1, 0) = 17.6
        ArrBitz4(15, 1, 1) = 14.54
        ArrBitz4(15, 1, 2) = 11.51

        ArrBitz4(15, 2, 0) = 29.35
        ArrBitz4(15, 2, 1) = 24.8
        ArrBitz4(15, 2, 2) = 20.1

        ArrBitz4(16, 1, 0) = 19.14
        ArrBitz4(16, 1, 1) = 15.64
        ArrBitz4(16, 1, 2) = 12.27

        ArrBitz4(16, 2, 0) = 32.2
        ArrBitz4(16, 2, 1) = 27.1
        ArrBitz4(16, 2, 2) = 22

        ArrBitz4(17, 1, 0) = 14.46
        ArrBitz4(17, 1, 1) = 11.8
        ArrBitz4(17, 1, 2) = 9.26

        ArrBitz4(17, 2, 0) = 24.8
        ArrBitz4(17, 2, 1) = 20.8
        ArrBitz4(17, 2, 2) = 16.83

        ArrBitz4(11, 3, 0) = 51.81
        ArrBitz4(11, 3, 1) = 44.15
        ArrBitz4(11, 3, 2) = 36.59

        ArrBitz4(11, 4, 0) = 57.9
        ArrBitz4(11, 4, 1) = 49.4
        ArrBitz4(11, 4, 2) = 41

        ArrBitz4(18, 1, 0) = 17.04
        ArrBitz4(18, 1, 1) = 13.86
        ArrBitz4(18, 1, 2) = 10.81

        ArrBitz4(18, 2, 0) = 28.8
        ArrBitz4(18, 2, 1) = 24.2
        ArrBitz4(18, 2, 2) = 19.58

        ArrBitz4(12, 3, 0) = 59.54
        ArrBitz4(12, 3, 1) = 51
        ArrBitz4(12, 3, 2) = 42.3

        ArrBitz4(12, 4, 0) = 66.5
        ArrBitz4(12, 4, 1) = 57
        ArrBitz4(12, 4, 2) = 47.4

        ArrBitz4(19, 1, 0) = 25.4
        ArrBitz4(19, 1, 1) = 21
        ArrBitz4(19, 1, 2) = 16.72

        ArrBitz4(19, 2, 0) = 42.7
        ArrBitz4(19, 2, 1) = 36.05
        ArrBitz4(19, 2, 2) = 29.55

        ArrBitz4(20, 1, 0) = 21.7
        ArrBitz4(20, 1, 1) = 17.67
        ArrBitz4(20, 1, 2) = 14

        ArrBitz4(20, 2, 0) = 37.2
        ArrBitz4(20, 2, 1) = 31.1
        ArrBitz4(20, 2, 2) = 25.25

        ArrBitz4(13, 3, 0) = 77.72
        ArrBitz4(13, 3, 1) = 66.8
        ArrBitz4(13, 3, 2) = 54.8

        ArrBitz4(13, 4, 0) = 86.9
        ArrBitz4(13, 4, 1) = 74.1
        ArrBitz4(13, 4, 2) = 61.4

        ArrBitz4(21, 1, 0) = 25.55
        ArrBitz4(21, 1, 1) = 20.9
        ArrBitz4(21, 1, 2) = 16.45

        ArrBitz4(21, 2, 0) = 43.15
        ArrBitz4(21, 2, 1) = 36.3
        ArrBitz4(21, 2, 2) = 29.55

        ArrBitz4(14, 3, 0) = 89.46
        ArrBitz4(14, 3, 1) = 76.34
        ArrBitz4(14, 3, 2) = 63.34

        ArrBitz4(14, 4, 0) = 99.9
        ArrBitz4(14, 4, 1) = 85.4
        ArrBitz4(14, 4, 2) = 70.9

        ArrBitz4(22, 1, 0) = 30.5
        ArrBitz4(22, 1, 1) = 24.6
        ArrBitz4(22, 1, 2) = 18.99

        ArrBitz4(22, 2, 0) = 51.4
        ArrBitz4(22, 2, 1) = 42.8
        ArrBitz4(22, 2, 2) = 34.3

        ArrBitz4(23, 1, 0) = 31.4
        ArrBitz4(23, 1, 1) = 25.6
        ArrBitz4(23, 1, 2) = 19.96

        ArrBitz4(23, 2, 0) = 52.1
        ArrBitz4(23, 2, 1) = 43.6
        ArrBitz4(23, 2, 2) = 35.15

        ArrBitz4(15, 3, 0) = 106.3
        ArrBitz4(15, 3, 1) = 90.68
        ArrBitz4(15, 3, 2) = 74.86

        ArrBitz4(15, 4, 0) = 118.6
        ArrBitz4(15, 4, 1) = 101.3
        ArrBitz4(15, 4, 2) = 83.8

        ArrBitz4(16, 3, 0) = 128.86
        ArrBitz4(16, 3, 1) = 108.48
        ArrBitz4(16, 3, 2) = 87.82

        ArrBitz4(16, 4, 0) = 143.8
        ArrBitz4(16, 4, 1) = 121.2
        ArrBitz4(16, 4, 2) = 98.2

        ' Example: fruit, compressor 17, RBtnSard and four evaporators give 152.5 / 4 = 38.125,
        ' with a window of about 36.22 to 49.56. With FRef 0.95 a fruit figure counts about 0.789
        ' times its value. Row 2 picks model 9, since 52.1 gives about 41.13. Row 3 picks model 3
        ' (about 39.63) first and model 4 (about 49.74) second.
        ArrBitz4(17, 3, 0) = 152.5
        ArrBitz4(17, 3, 1) = 128.44
        ArrBitz4(17, 3, 2) = 103.94

        ArrBitz4(17, 4, 0) = 170.2
        ArrBitz4(17, 4, 1) = 143.5
        ArrBitz4(17, 4, 2) = 116.3


        ' The results form is coloured before it is filled. The same colour is used for its Txt1
        ' to Txt6 boxes at the end.
        FrmJavabEN.BackColor = Color.LightGoldenrodYellow

        ' khali() is called once, before the searches and before this handler writes any result
        ' box.
        khali()
        ' i1 is the evaporator count and divides every table value below, so it must be at least
        ' 1. Outside RBtnTun, the checks at the top of this handler require a selected count.
        Dim i1 As Integer = CInt(Val(CmbxEvapNo_Evap.SelectedItem))
        ' i2 is the compressor's position in CmbxCmpMdl_Evap and the first index of all six
        ' compressor tables. The item order of that combo must therefore match the order of the
        ' table rows. The checks above test Text, while this reads SelectedIndex, which is -1 when
        ' no item is selected.
        Dim i2 As Integer = CmbxCmpMdl_Evap.SelectedIndex


        ' A local Integer starts at 0 on each click, so the storage row never carries over from an
        ' earlier click. If more than one of the buttons tested below were checked, the last
        ' matching line would decide.
        Dim i3 As Integer


        ' i3 is the storage row, the second index of the compressor tables. RBtnFru and RBtnPish
        ' share row 4. With RBtnTun checked, none of these lines runs and i3 stays 0, a row that
        ' no table in this handler fills.
        If RBtnFru.Checked Then i3 = 4
        If RBtnDai.Checked Then i3 = 3
        If RBtnMee.Checked Then i3 = 2
        If RBtnIce.Checked Then i3 = 1
        If RBtnPish.Checked Then i3 = 4


        ' i4 is the third index of every compressor table: 0 for RBtnSard, 1 for RBtnMid and 2 for
        ' RBtnGarm. With none checked it stays 0 and reads the same entries as RBtnSard. In that
        ' case Txt3 on the results form is not written further down.
        Dim i4 As Integer
        If RBtnSard.Checked Then i4 = 0
        If RBtnMid.Checked Then i4 = 1
        If RBtnGarm.Checked Then i4 = 2


        ' i5 also starts at 0 on each click. RBtnTun matches none of the lines below, so it ends
        ' with a = 0.
        Dim i5 As Integer
        ' i5 picks the first index of ArrEvap: 0 for RBtnDai, 1 for RBtnFru, RBtnMee and RBtnPish,
        ' 2 for RBtnIce. This is a different mapping from i3. Fruit and chilling share a
        ' compressor row with each other, but they share the evaporator table with RBtnMee.
        If RBtnFru.Checked Then i5 = 1
        If RBtnDai.Checked Then i5 = 0
        If RBtnMee.Checked Then i5 = 1
        If RBtnIce.Checked Then i5 = 2
        If RBtnPish.Checked Then i5 = 1
        ' a is a class field, not declared in this handler, so the choice made here outlives the click. Every
        ' ArrEvap lookup below goes through a, not i5.
        a = i5

        ' RBtnDWM_Evap switches between the ArrDWM family and the ArrBitz family. The index layout
        ' is the same in both, but each family fills a different range of first indices.
        If RBtnDWM_Evap.Checked Then
            ' The CmbxRef index picks the table family: 0 reads ArrDWM or ArrBitz, 1 reads ArrDWM1
            ' or ArrBitz1, 2 reads ArrDWM4 or ArrBitz4. With no refrigerant selected, no Case runs
            ' and compCap keeps the value it held before this click.
            Select Case CmbxRef.SelectedIndex
                Case 0
                    ' compCap is the capacity each evaporator must cover. It is the table value
                    ' for this compressor, storage row and third index, divided by the evaporator
                    ' count. Example: ArrDWM(5, 3, 1) = 16 with i1 = 2 gives 8.0 per evaporator.
                    compCap = ArrDWM(i2, i3, i4) / i1
                ' Example for index 1: dairy, compressor 2, RBtnGarm and one evaporator read
                ' ArrDWM1(2, 3, 2) = 3.51, which becomes compCap unchanged.
                Case 1
                    compCap = ArrDWM1(i2, i3, i4) / i1
                ' Example for index 2: ArrDWM4(0, 3, 0) = 4.49 with three evaporators gives a
                ' compCap of about 1.497.
                Case 2
                    compCap = ArrDWM4(i2, i3, i4) / i1
            End Select
        Else
            ' The ArrBitz family follows the same 0, 1, 2 order of refrigerant indices as the DWM
            ' branch, and compCap again keeps its earlier value when no Case matches.
            Select Case CmbxRef.SelectedIndex
                Case 0
                    compCap = ArrBitz(i2, i3, i4) / i1
                Case 1
                    compCap = ArrBitz1(i2, i3, i4) / i1
                Case 2
                    compCap = ArrBitz4(i2, i3, i4) / i1
            End Select
        End If

        ' rch1 and rch2 are only the first-pick window. The second pick in each row always uses
        ' 1.0 and 1.5.
        Dim rch1 As Double
        Dim rch2 As Double

        ' rch1 and rch2 bound the first pick as multiples of compCap. RBtnMee uses 1.05 to 1.3,
        ' RBtnIce 1.0 to 1.4, and all other applications 0.95 to 1.3. Example: compCap 3.0 for ice
        ' cream accepts capacities strictly between 3.0 and 4.2.
        If RBtnMee.Checked Then
            ' Meat example: compCap 4 gives a window strictly between 4.2 and 5.2, so even a model
            ' exactly at compCap is too small for the first pick.
            rch1 = 1.05
            rch2 = 1.3
        Else

            If RBtnIce.Checked Then
                ' The ice window starts at compCap itself, and because the test is strict, a model
                ' equal to compCap is still rejected.
                rch1 = 1
                rch2 = 1.4
            Else
                ' This branch covers fruit, dairy and the chilling room, and also RBtnTun.
                rch1 = 0.95
                rch2 = 1.3

            End If
        End If

        ' FRef divides every catalogue capacity below. Index 1 (1.03) makes each model count for
        ' less, and index 2 (0.95) makes it count for more. Example: 4.1 / 1.03 is about 3.98, and
        ' 4.1 / 0.95 is about 4.32. With no refrigerant selected, FRef keeps its earlier value.
        Select Case CmbxRef.SelectedIndex
            ' FRef 1 leaves every catalogue figure as it is.
            Case 0
                FRef = 1
            Case 1
                FRef = 1.03
            Case 2
                FRef = 0.95
        End Select

        ' startModel and endModel are declared outside the loops because their values after each
        ' loop decide whether Por() runs. All four rows reuse the same two variables.
        Dim startModel As Integer

        ' Each of the four rows is searched whatever the earlier rows found. So one click can call
        ' Por() up to eight times, twice per row, with b and c naming a different hit each time.
        For startModel = 0 To 5
            ' The catalogue capacity is scaled per application before the window test: fruit and
            ' RBtnMee by 0.75, dairy by 1, ice cream by 0.57, chilling room by 0.8, then divided
            ' by FRef. Example: 5.7 for fruit with FRef 0.95 gives 5.7 * 0.75 / 0.95 = 4.5. Ice
            ' cream: 6.0 * 0.57 = 3.42 with FRef 1.
            If RBtnFru.Checked Then EvapCap = ArrEvap(a, 0, startModel) * 0.75 / FRef
            ' Dairy uses the figure unscaled. RBtnTun is the application button that none of these
            ' five lines tests, so with it checked EvapCap is not assigned in this loop.
            If RBtnDai.Checked Then EvapCap = ArrEvap(a, 0, startModel) / FRef
            If RBtnMee.Checked Then EvapCap = ArrEvap(a, 0, startModel) * 0.75 / FRef
            If RBtnIce.Checked Then EvapCap = ArrEvap(a, 0, startModel) * 0.57 / FRef
            If RBtnPish.Checked Then EvapCap = ArrEvap(a, 0, startModel) * 0.8 / FRef

            ' Both bounds are strict, so a capacity exactly equal to compCap times rch1 or rch2
            ' does not match. Every ArrEvap row rises in capacity from model 0 upward, so the
            ' first hit is the smallest model inside the window. Dairy example: compCap 3.6 gives
            ' a window of 3.42 to 4.68. In row 0, 3.4 is just below it and 5.7 above it, so row 0
            ' has no match; row 1 matches 4.1 at model 0.
            If EvapCap > compCap * rch1 AndAlso EvapCap < compCap * rch2 Then
                ' Por() runs right after these two are set. b is the ArrEvap row and c
                ' the model index of the hit, and both must be assigned before that call.
                b = 0
                ' b and c are the same fields that PorCond and PorWCond use to index TxtCond and
                ' TxtWCond. After this click they hold the last row and model assigned here.
                c = startModel
                Exit For
            End If
        Next

        ' A For loop that ends without Exit For leaves its counter one past the upper bound, here
        ' 6. So this Select Case calls Por() only when the loop above stopped on a match. If the
        ' loop bounds change, the Case range must change with them.
        Select Case startModel
            ' Case 0 To 5 matches only a counter left behind by Exit For. A counter of 6 falls
            ' through, and nothing is called.
            Case 0 To 5
                Por()
        End Select

        ' endModel is reused by all four second searches and is reset from startModel before each
        ' Do loop, so no value carries from one row to the next.
        Dim endModel As Integer

        ' The second pick starts one model above the first match and uses a fixed window of 1.0 to
        ' 1.5 times compCap. If the first search found nothing, startModel is 6, endModel starts
        ' at 7, and the loop body never runs. Dairy example with compCap 8.0 and row 0: the first
        ' search stops at 8.3 (model 4), and this one tries model 5, where 10.1 lies between 8 and
        ' 12.
        endModel = startModel + 1
        ' Do While tests before the body, so a start value above 5 skips the loop entirely.
        Do While endModel <= 5

            If RBtnFru.Checked Then EvapCap = ArrEvap(a, 0, endModel) * 0.75 / FRef
            If RBtnDai.Checked Then EvapCap = ArrEvap(a, 0, endModel) / FRef
            If RBtnMee.Checked Then EvapCap = ArrEvap(a, 0, endModel) * 0.75 / FRef
            If RBtnIce.Checked Then EvapCap = ArrEvap(a, 0, endModel) * 0.57 / FRef
            If RBtnPish.Checked Then EvapCap = ArrEvap(a, 0, endModel) * 0.8 / FRef

            ' Unlike the first pick, this window does not depend on the application. It is always
            ' strictly between 1.0 and 1.5 times compCap.
            If EvapCap > compCap * 1 AndAlso EvapCap < compCap * 1.5 Then
                ' b is assigned again because Por() reads it, and the first search may not have
                ' assigned it on this click.
                b = 0
                c = endModel
                Exit Do
            End If
            ' Without this step the loop would test the same model forever. It is also what leaves
            ' endModel at 6 after a full run with no hit.
            endModel = endModel + 1
        Loop

        ' endModel is still in 0 To 5 only when the Do loop left through Exit Do. After a full run
        ' it is 6, or 7 when it never ran, so Por() is skipped.
        Select Case endModel
            ' The same rule applies as after the For loop: only a value inside the row's model
            ' range means a hit.
            Case 0 To 5
                Por()
        End Select

        ' Row 1 holds models 0 to 7, so this bound, the Do bound and both Case ranges are 7. For
        ' Ice-Cream the ArrEvap rows start here; index 2 has no row-0 entries set in this handler.
        For startModel = 0 To 7
            ' Row 1 example for meat with compCap 6 and FRef 1, giving a window of 6.3 to 7.8.
            ' HCE-423 gives 7 × 0.75 = 5.25, which is too low. HCE-424 gives 6.6 and is taken as
            ' model 4. The second search takes HCE-425 at 8.25, which is inside 6 to 9.
            If RBtnFru.Checked Then EvapCap = ArrEvap(a, 1, startModel) * 0.75 / FRef
            If RBtnDai.Checked Then EvapCap = ArrEvap(a, 1, startModel) / FRef
            If RBtnMee.Checked Then EvapCap = ArrEvap(a, 1, startModel) * 0.75 / FRef
            If RBtnIce.Checked Then EvapCap = ArrEvap(a, 1, startModel) * 0.57 / FRef
            If RBtnPish.Checked Then EvapCap = ArrEvap(a, 1, startModel) * 0.8 / FRef
            If EvapCap > compCap * rch1 AndAlso EvapCap < compCap * rch2 Then
                ' b = 1 marks that this hit came from row 1 of ArrEvap.
                b = 1
                c = startModel
                Exit For
            End If
        Next

        ' The Case range matches the For bound of 7, so a counter of 8 means no hit.
        Select Case startModel
            Case 0 To 7
                Por()
        End Select

        ' After a failed first search startModel is 8, so endModel starts at 9 and the Do loop
        ' below never runs.
        endModel = startModel + 1

        ' The second search in row 1 shares the bound of 7 with the first, so a new model added to
        ' row 1 has to be reflected here too.
        Do While endModel <= 7
            If RBtnFru.Checked Then EvapCap = ArrEvap(a, 1, endModel) * 0.75 / FRef
            If RBtnDai.Checked Then EvapCap = ArrEvap(a, 1, endModel) / FRef
            If RBtnMee.Checked Then EvapCap = ArrEvap(a, 1, endModel) * 0.75 / FRef
            If RBtnIce.Checked Then EvapCap = ArrEvap(a, 1, endModel) * 0.57 / FRef
            If RBtnPish.Checked Then EvapCap = ArrEvap(a, 1, endModel) * 0.8 / FRef
            If EvapCap > compCap * 1 AndAlso EvapCap < compCap * 1.5 Then
                b = 1
                c = endModel
                Exit Do
            End If

            endModel = endModel + 1
        Loop

        ' An endModel of 8 or 9 here means no second pick was found in row 1.
        Select Case endModel
            Case 0 To 7
                Por()
        End Select

        ' Row 2 is the longest row, with models 0 to 9. Its four bounds must stay at 9 together.
        For startModel = 0 To 9
            If RBtnFru.Checked Then EvapCap = ArrEvap(a, 2, startModel) * 0.75 / FRef
            If RBtnDai.Checked Then EvapCap = ArrEvap(a, 2, startModel) / FRef
            If RBtnMee.Checked Then EvapCap = ArrEvap(a, 2, startModel) * 0.75 / FRef
            If RBtnIce.Checked Then EvapCap = ArrEvap(a, 2, startModel) * 0.57 / FRef
            If RBtnPish.Checked Then EvapCap = ArrEvap(a, 2, startModel) * 0.8 / FRef
            If EvapCap > compCap * rch1 AndAlso EvapCap < compCap * rch2 Then
                b = 2
                c = startModel
                Exit For
            End If
        Next

        ' Only a counter left by Exit For falls inside 0 To 9; a full run leaves 10.
        Select Case startModel
            Case 0 To 9
                Por()
        End Select

        ' If the row-2 search failed, startModel is 10 and this start of 11 keeps the Do loop from
        ' running.
        endModel = startModel + 1

        ' The bound of 9 is the last model of row 2.
        Do While endModel <= 9
            If RBtnFru.Checked Then EvapCap = ArrEvap(a, 2, endModel) * 0.75 / FRef
            If RBtnDai.Checked Then EvapCap = ArrEvap(a, 2, endModel) / FRef
            If RBtnMee.Checked Then EvapCap = ArrEvap(a, 2, endModel) * 0.75 / FRef
            If RBtnIce.Checked Then EvapCap = ArrEvap(a, 2, endModel) * 0.57 / FRef
            If RBtnPish.Checked Then EvapCap = ArrEvap(a, 2, endModel) * 0.8 / FRef
            If EvapCap > compCap * 1 AndAlso EvapCap < compCap * 1.5 Then
                b = 2
                c = endModel
                Exit Do
            End If

            endModel = endModel + 1
        Loop

        ' Por() runs for row 2's second pick only when the Do loop stopped on a hit.
        Select Case endModel
            Case 0 To 9
                Por()
        End Select

        ' Row 3 again has models 0 to 7. Adding a model to any row means changing its loop bounds
        ' and its Case ranges at the same time.
        For startModel = 0 To 7
            ' Row 3 example for fruit with compCap 16 and FRef 1, giving a window of 15.2 to 20.8.
            ' HCE-6110 gives 20.4 × 0.75 = 15.3 and is taken as model 0. The second search takes
            ' HCE-6111 at 18.75, which is inside 16 to 24.
            If RBtnFru.Checked Then EvapCap = ArrEvap(a, 3, startModel) * 0.75 / FRef
            If RBtnDai.Checked Then EvapCap = ArrEvap(a, 3, startModel) / FRef
            If RBtnMee.Checked Then EvapCap = ArrEvap(a, 3, startModel) * 0.75 / FRef
            If RBtnIce.Checked Then EvapCap = ArrEvap(a, 3, startModel) * 0.57 / FRef
            If RBtnPish.Checked Then EvapCap = ArrEvap(a, 3, startModel) * 0.8 / FRef
            If EvapCap > compCap * rch1 AndAlso EvapCap < compCap * rch2 Then
                b = 3
                c = startModel
                Exit For
            End If
        Next

        ' A full run of the row-3 search leaves 8, so Por() is skipped.
        Select Case startModel
            Case 0 To 7
                Por()
        End Select

        ' A failed row-3 search gives endModel 9, above the Do bound.
        endModel = startModel + 1
        ' Row 3's last model is 7, matching the first search's bound.
        Do While endModel <= 7
            If RBtnFru.Checked Then EvapCap = ArrEvap(a, 3, endModel) * 0.75 / FRef
            If RBtnDai.Checked Then EvapCap = ArrEvap(a, 3, endModel) / FRef
            If RBtnMee.Checked Then EvapCap = ArrEvap(a, 3, endModel) * 0.75 / FRef
            If RBtnIce.Checked Then EvapCap = ArrEvap(a, 3, endModel) * 0.57 / FRef
            If RBtnPish.Checked Then EvapCap = ArrEvap(a, 3, endModel) * 0.8 / FRef
            If EvapCap > compCap * 1 AndAlso EvapCap < compCap * 1.5 Then
                b = 3
                c = endModel
                Exit Do
            End If

            endModel = endModel + 1
        Loop

        ' This is the last Por() call. Anything written after it comes from the fixed
        ' blast-freezer values or the header text.
        Select Case endModel
            Case 0 To 7
                Por()
        End Select

        ' The blast-freezer suggestions are fixed per compressor and quantity rather than
        ' searched. They run after every Por() call, so whatever they write is the final content
        ' of those boxes. A compressor name not listed here gets no fixed suggestion.
        If RBtnTun.Checked Then
            ' The match is on the exact item text, so renaming an item in CmbxCmpMdl_Evap silently
            ' drops its suggestions.
            If CmbxCmpMdl_Evap.SelectedItem = "D6TH-2000" Then
                ' Quantity index 0 fills three suggestions. Cap and F depend on the refrigerant
                ' and are written only for CmbxRef index 0 and 2; the other fields are the same
                ' for every refrigerant.
                If CmbxCmpNo.SelectedIndex = 0 Then
                    ' Seven of slot 1's boxes get fixed text whatever the refrigerant. Slots 2 to
                    ' 4 use the same set of box names with their own number.
                    FrmJavabEN.TxtMdl1.Text = "HCT-539"
                    FrmJavabEN.TxtNo1.Text = "1"
                    FrmJavabEN.TxtSath1.Text = "75"
                    FrmJavabEN.TxtFanNo1.Text = "3"
                    FrmJavabEN.TxtFanDia1.Text = "50 cm"
                    FrmJavabEN.TxtHava1.Text = "22800"
                    ' With CmbxRef index 1 no Case matches, so TxtCap1 and TxtF1 keep whatever
                    ' text they held before this block.
                    Select Case CmbxRef.SelectedIndex
                        Case 0
                            FrmJavabEN.TxtCap1.Text = "15.2"
                            FrmJavabEN.TxtF1.Text = "1.09"
                        Case 2
                            FrmJavabEN.TxtCap1.Text = "16.2"
                            FrmJavabEN.TxtF1.Text = "1.17"
                    End Select

                    ' The HCT-6210 fields written here (70, 2, "63 cm", 33000) appear identically
                    ' in the D6TJ-2500, S6H-20.2 and S6G-25.2 blocks. A change to that model's
                    ' figures has to be made in each of those places.
                    FrmJavabEN.TxtMdl2.Text = "HCT-6210"
                    FrmJavabEN.TxtNo2.Text = "1"
                    FrmJavabEN.TxtSath2.Text = "70"
                    FrmJavabEN.TxtFanNo2.Text = "2"
                    FrmJavabEN.TxtFanDia2.Text = "63 cm"
                    FrmJavabEN.TxtHava2.Text = "33000"
                    Select Case CmbxRef.SelectedIndex
                        Case 0
                            FrmJavabEN.TxtCap2.Text = "16"
                            FrmJavabEN.TxtF2.Text = "1.15"
                        Case 2
                            FrmJavabEN.TxtCap2.Text = "17"
                            FrmJavabEN.TxtF2.Text = "1.23"
                    End Select

                    ' Slot 4 is not written for this compressor and quantity, so TxtMdl4 and the
                    ' rest of its row keep what they held before this block.
                    FrmJavabEN.TxtMdl3.Text = "HICT-536"
                    FrmJavabEN.TxtNo3.Text = "1"
                    FrmJavabEN.TxtSath3.Text = "85"
                    FrmJavabEN.TxtFanNo3.Text = "3"
                    FrmJavabEN.TxtFanDia3.Text = "50 cm"
                    FrmJavabEN.TxtHava3.Text = "22800"
                    Select Case CmbxRef.SelectedIndex
                        Case 0
                            FrmJavabEN.TxtCap3.Text = "16.8"
                            FrmJavabEN.TxtF3.Text = "1.24"
                        Case 2
                            FrmJavabEN.TxtCap3.Text = "17.8"
                            FrmJavabEN.TxtF3.Text = "1.28"

                    End Select
                End If
                ' Quantity index 1 gives a single suggestion with a fixed capacity. Only the F
                ' figure changes with the refrigerant.
                If CmbxCmpNo.SelectedIndex = 1 Then
                    ' Only slot 1 is written here, so slots 2 to 4 keep what they held before this
                    ' block.
                    FrmJavabEN.TxtMdl1.Text = "HTC-2C2-363"
                    FrmJavabEN.TxtNo1.Text = "1"
                    FrmJavabEN.TxtCap1.Text = "32"
                    FrmJavabEN.TxtSath1.Text = "177"
                    FrmJavabEN.TxtFanNo1.Text = "3"
                    FrmJavabEN.TxtFanDia1.Text = "63 cm"
                    FrmJavabEN.TxtHava1.Text = "40000"
                    ' For this quantity TxtCap1 is fixed at 32, so only TxtF1 follows the
                    ' refrigerant, and index 1 leaves it untouched.
                    Select Case CmbxRef.SelectedIndex
                        Case 0
                            FrmJavabEN.TxtF1.Text = "1.21"
                        Case 2
                            FrmJavabEN.TxtF1.Text = "1.14"
                    End Select
                End If
                ' Quantity index 2 also gives one suggestion, larger than the one for index 1.
                If CmbxCmpNo.SelectedIndex = 2 Then
                    ' The same HTC-3C2-463S1 fields are written in the S6H-20.2 block, where only
                    ' the F figure differs and does not depend on the refrigerant.
                    FrmJavabEN.TxtMdl1.Text = "HTC-3C2-463S1"
                    FrmJavabEN.TxtNo1.Text = "1"
                    FrmJavabEN.TxtCap1.Text = "46"
                    FrmJavabEN.TxtSath1.Text = "330"
                    FrmJavabEN.TxtFanNo1.Text = "4"
                    FrmJavabEN.TxtFanDia1.Text = "63 cm"
                    FrmJavabEN.TxtHava1.Text = "54000"
                    Select Case CmbxRef.SelectedIndex
                        Case 0
                            FrmJavabEN.TxtF1.Text = "1.17"
                        Case 2
                            FrmJavabEN.TxtF1.Text = "1.11"
                    End Select
                End If
            End If


            ' Same pattern as the block above: three suggestions for quantity index 0 and a single
            ' one for indices 1 and 2.
            If CmbxCmpMdl_Evap.SelectedItem = "D6TJ-2500" Then
                ' D6TJ-2500 uses the same three-slot layout for quantity index 0, with HCT-548 in
                ' slot 1. The fixed fields of HCT-548 match those in the S6G-25.2 block.
                If CmbxCmpNo.SelectedIndex = 0 Then
                    FrmJavabEN.TxtMdl1.Text = "HCT-548"
                    FrmJavabEN.TxtNo1.Text = "1"
                    FrmJavabEN.TxtSath1.Text = "75"
                    FrmJavabEN.TxtFanNo1.Text = "4"
                    FrmJavabEN.TxtFanDia1.Text = "50 cm"
                    FrmJavabEN.TxtHava1.Text = "32000"
                    Select Case CmbxRef.SelectedIndex
                        Case 0
                            FrmJavabEN.TxtCap1.Text = "16.5"
                            FrmJavabEN.TxtF1.Text = "1.15"
                        Case 2
                            FrmJavabEN.TxtCap1.Text = "17.6"
                            FrmJavabEN.TxtF1.Text = "1.14"
                    End Select

                    ' HCT-6210's capacity text here is the same as in the D6TH-2000 block, 16 or
                    ' 17 depending on the refrigerant. Only the F figures differ.
                    FrmJavabEN.TxtMdl2.Text = "HCT-6210"
                    FrmJavabEN.TxtNo2.Text = "1"
                    FrmJavabEN.TxtSath2.Text = "70"
                    FrmJavabEN.TxtFanNo2.Text = "2"
                    FrmJavabEN.TxtFanDia2.Text = "63 cm"
                    FrmJavabEN.TxtHava2.Text = "33000"
                    Select Case CmbxRef.SelectedIndex
                        Case 0
                            FrmJavabEN.TxtCap2.Text = "16"
                            FrmJavabEN.TxtF2.Text = "1.11"
                        Case 2
                            FrmJavabEN.TxtCap2.Text = "17"
                            FrmJavabEN.TxtF2.Text = "1.12"
                    End Select

                    ' Slot 3 holds HEC-330-TF-450 here instead of HICT-536. Its capacity text of
                    ' 17.2 or 18.3 matches the one written for it in the S6G-25.2 block.
                    FrmJavabEN.TxtMdl3.Text = "HEC-330-TF-450"
                    FrmJavabEN.TxtNo3.Text = "1"
                    FrmJavabEN.TxtSath3.Text = "93"
                    FrmJavabEN.TxtFanNo3.Text = "4"
                    FrmJavabEN.TxtFanDia3.Text = "50 cm"
                    FrmJavabEN.TxtHava3.Text = "30000"
                    Select Case CmbxRef.SelectedIndex
                        Case 0
                            FrmJavabEN.TxtCap3.Text = "17.2"
                            FrmJavabEN.TxtF3.Text = "1.21"
                        Case 2
                            FrmJavabEN.TxtCap3.Text = "18.3"
                            FrmJavabEN.TxtF3.Text = "1.2"
                    End Select
                End If

                ' For this compressor the single suggestions carry one F figure for every
                ' refrigerant.
                If CmbxCmpNo.SelectedIndex = 1 Then
                    ' TxtF1 is written outside any Select Case, so it is set for refrigerant index
                    ' 1 as well.
                    FrmJavabEN.TxtMdl1.Text = "HTC-2D2-363"
                    FrmJavabEN.TxtNo1.Text = "1"
                    FrmJavabEN.TxtCap1.Text = "34"
                    FrmJavabEN.TxtSath1.Text = "246"
                    FrmJavabEN.TxtFanNo1.Text = "3"
                    FrmJavabEN.TxtFanDia1.Text = "63 cm"
                    FrmJavabEN.TxtHava1.Text = "42000"
                    FrmJavabEN.TxtF1.Text = "1.3"

                End If

                If CmbxCmpNo.SelectedIndex = 2 Then
                    ' Every field of this suggestion is fixed, so all three refrigerant indices
                    ' get the same slot 1.
                    FrmJavabEN.TxtMdl1.Text = "HTC-3D2-463"
                    FrmJavabEN.TxtNo1.Text = "1"
                    FrmJavabEN.TxtCap1.Text = "47"
                    FrmJavabEN.TxtSath1.Text = "335"
                    FrmJavabEN.TxtFanNo1.Text = "4"
                    FrmJavabEN.TxtFanDia1.Text = "63 cm"
                    FrmJavabEN.TxtHava1.Text = "54000"
                    FrmJavabEN.TxtF1.Text = "1.2"
                End If
            End If

            ' This compressor ignores CmbxCmpNo. The same two suggestions are shown for every
            ' quantity and refrigerant.
            If CmbxCmpMdl_Evap.SelectedItem = "S4G-12.2" Then
                ' Two slots are filled, HCT-529 in slot 1 and HCT-6110 in slot 2. Slots 3 and 4
                ' are left as they were.
                FrmJavabEN.TxtMdl1.Text = "HCT-529"
                FrmJavabEN.TxtNo1.Text = "1"
                FrmJavabEN.TxtCap1.Text = "10.5"
                FrmJavabEN.TxtSath1.Text = "50"
                FrmJavabEN.TxtFanNo1.Text = "2"
                FrmJavabEN.TxtFanDia1.Text = "50 cm"
                FrmJavabEN.TxtHava1.Text = "15200"
                FrmJavabEN.TxtF1.Text = "1.18"

                ' Slot 2's capacity and F text are fixed here, unlike the D6TH-2000 and D6TJ-2500
                ' blocks.
                FrmJavabEN.TxtMdl2.Text = "HCT-6110"
                FrmJavabEN.TxtNo2.Text = "1"
                FrmJavabEN.TxtCap2.Text = "8"
                FrmJavabEN.TxtSath2.Text = "35"
                FrmJavabEN.TxtFanNo2.Text = "1"
                FrmJavabEN.TxtFanDia2.Text = "63 cm"
                FrmJavabEN.TxtHava2.Text = "16500"
                FrmJavabEN.TxtF2.Text = "1.14"
            End If

            ' This compressor also ignores CmbxCmpNo and CmbxRef.
            If CmbxCmpMdl_Evap.SelectedItem = "S6J-16.2" Then
                ' Two slots are filled again, HCT-538 and HCT-6111, with fixed figures for every
                ' quantity and refrigerant.
                FrmJavabEN.TxtMdl1.Text = "HCT-538"
                FrmJavabEN.TxtNo1.Text = "1"
                FrmJavabEN.TxtCap1.Text = "13"
                FrmJavabEN.TxtSath1.Text = "56"
                FrmJavabEN.TxtFanNo1.Text = "3"
                FrmJavabEN.TxtFanDia1.Text = "50 cm"
                FrmJavabEN.TxtHava1.Text = "24000"
                FrmJavabEN.TxtF1.Text = "1.16"

                FrmJavabEN.TxtMdl2.Text = "HCT-6111"
                FrmJavabEN.TxtNo2.Text = "1"
                FrmJavabEN.TxtCap2.Text = "10"
                FrmJavabEN.TxtSath2.Text = "47"
                FrmJavabEN.TxtFanNo2.Text = "1"
                FrmJavabEN.TxtFanDia2.Text = "63 cm"
                FrmJavabEN.TxtHava2.Text = "15900"
                FrmJavabEN.TxtF2.Text = "0.97"
            End If

            ' This block has the same models as the D6TH-2000 block; only the F figures differ.
            If CmbxCmpMdl_Evap.SelectedItem = "S6H-20.2" Then
                If CmbxCmpNo.SelectedIndex = 0 Then
                    FrmJavabEN.TxtMdl1.Text = "HCT-539"
                    FrmJavabEN.TxtNo1.Text = "1"
                    FrmJavabEN.TxtSath1.Text = "75"
                    FrmJavabEN.TxtFanNo1.Text = "3"
                    FrmJavabEN.TxtFanDia1.Text = "50 cm"
                    FrmJavabEN.TxtHava1.Text = "22800"
                    Select Case CmbxRef.SelectedIndex
                        Case 0
                            FrmJavabEN.TxtCap1.Text = "15.2"
                            ' The capacities in this case equal those of the D6TH-2000 block, 15.2
                            ' and 16.2, so only the F text tells the two compressors apart.
                            FrmJavabEN.TxtF1.Text = "1.13"
                        Case 2
                            FrmJavabEN.TxtCap1.Text = "16.2"
                            FrmJavabEN.TxtF1.Text = "1.06"
                    End Select

                    FrmJavabEN.TxtMdl2.Text = "HCT-6210"
                    FrmJavabEN.TxtNo2.Text = "1"
                    FrmJavabEN.TxtSath2.Text = "70"
                    FrmJavabEN.TxtFanNo2.Text = "2"
                    FrmJavabEN.TxtFanDia2.Text = "63 cm"
                    FrmJavabEN.TxtHava2.Text = "33000"
                    Select Case CmbxRef.SelectedIndex
                        Case 0
                            FrmJavabEN.TxtCap2.Text = "16"
                            FrmJavabEN.TxtF2.Text = "1.18"
                        Case 2
                            FrmJavabEN.TxtCap2.Text = "17"
                            FrmJavabEN.TxtF2.Text = "1.12"
                    End Select

                    FrmJavabEN.TxtMdl3.Text = "HICT-536"
                    FrmJavabEN.TxtNo3.Text = "1"
                    FrmJavabEN.TxtSath3.Text = "85"
                    FrmJavabEN.TxtFanNo3.Text = "3"
                    FrmJavabEN.TxtFanDia3.Text = "50 cm"
                    FrmJavabEN.TxtHava3.Text = "22800"
                    Select Case CmbxRef.SelectedIndex
                        Case 0
                            FrmJavabEN.TxtCap3.Text = "16.8"
                            FrmJavabEN.TxtF3.Text = "1.22"
                        Case 2
                            FrmJavabEN.TxtCap3.Text = "17.8"
                            FrmJavabEN.TxtF3.Text = "1.16"
                    End Select
                End If

                ' This HTC-2C2-363 suggestion has the same fields as in the D6TH-2000 block, but
                ' TxtF1 is fixed at 1.33 for every refrigerant.
                If CmbxCmpNo.SelectedIndex = 1 Then
                    FrmJavabEN.TxtMdl1.Text = "HTC-2C2-363"
                    FrmJavabEN.TxtNo1.Text = "1"
                    FrmJavabEN.TxtCap1.Text = "32"
                    FrmJavabEN.TxtSath1.Text = "177"
                    FrmJavabEN.TxtFanNo1.Text = "3"
                    FrmJavabEN.TxtFanDia1.Text = "63 cm"
                    FrmJavabEN.TxtHava1.Text = "40000"
                    FrmJavabEN.TxtF1.Text = "1.33"

                End If

                ' TxtF1 is again fixed, 1.27, for every refrigerant index.
                If CmbxCmpNo.SelectedIndex = 2 Then
                    FrmJavabEN.TxtMdl1.Text = "HTC-3C2-463S1"
                    FrmJavabEN.TxtNo1.Text = "1"
                    FrmJavabEN.TxtCap1.Text = "46"
                    FrmJavabEN.TxtSath1.Text = "330"
                    FrmJavabEN.TxtFanNo1.Text = "4"
                    FrmJavabEN.TxtFanDia1.Text = "63 cm"
                    FrmJavabEN.TxtHava1.Text = "54000"
                    FrmJavabEN.TxtF1.Text = "1.27"
                End If
            End If

            ' For quantity index 0 the number of suggestions depends on the refrigerant: four
            ' slots for index 0 and three for index 2. In the three-slot case HCT-6211 moves up to
            ' slot 2.
            If CmbxCmpMdl_Evap.SelectedItem = "S6G-25.2" Then
                If CmbxCmpNo.SelectedIndex = 0 Then
                    ' The fixed fields of HCT-548 in slot 1 are written for every refrigerant.
                    ' Only its capacity and F depend on the Case that follows.
                    FrmJavabEN.TxtMdl1.Text = "HCT-548"
                    FrmJavabEN.TxtNo1.Text = "1"
                    FrmJavabEN.TxtSath1.Text = "75"
                    FrmJavabEN.TxtFanNo1.Text = "4"
                    FrmJavabEN.TxtFanDia1.Text = "50 cm"
                    FrmJavabEN.TxtHava1.Text = "32000"
                    ' Here every field of slots 2 to 4 sits inside the refrigerant cases, not just
                    ' Cap and F.
                    Select Case CmbxRef.SelectedIndex

                        ' Refrigerant index 0 fills all four slots. Index 1 matches no Case, so
                        ' only slot 1's fixed fields are written.
                        Case 0
                            FrmJavabEN.TxtCap1.Text = "16.5"
                            FrmJavabEN.TxtF1.Text = "1.06"

                            FrmJavabEN.TxtMdl2.Text = "HCT-6210"
                            FrmJavabEN.TxtNo2.Text = "1"
                            FrmJavabEN.TxtCap2.Text = "16"
                            FrmJavabEN.TxtSath2.Text = "70"
                            FrmJavabEN.TxtFanNo2.Text = "2"
                            FrmJavabEN.TxtFanDia2.Text = "63 cm"
                            FrmJavabEN.TxtHava2.Text = "33000"
                            FrmJavabEN.TxtF2.Text = "1.03"

                            FrmJavabEN.TxtMdl3.Text = "HCT-6211"
                            FrmJavabEN.TxtNo3.Text = "1"
                            FrmJavabEN.TxtCap3.Text = "19.4"
                            FrmJavabEN.TxtSath3.Text = "94"
                            FrmJavabEN.TxtFanNo3.Text = "2"
                            FrmJavabEN.TxtFanDia3.Text = "63 cm"
                            FrmJavabEN.TxtHava3.Text = "31800"
                            FrmJavabEN.TxtF3.Text = "1.27"

                            ' Slot 4 is written only in this Case.
                            FrmJavabEN.TxtMdl4.Text = "HEC-330-TF-450"
                            FrmJavabEN.TxtNo4.Text = "1"
                            FrmJavabEN.TxtCap4.Text = "17.2"
                            FrmJavabEN.TxtSath4.Text = "93"
                            FrmJavabEN.TxtFanNo4.Text = "4"
                            FrmJavabEN.TxtFanDia4.Text = "50 cm"
                            FrmJavabEN.TxtHava4.Text = "30000"
                            FrmJavabEN.TxtF4.Text = "1.1"

                        ' With refrigerant index 2 slot 4 is left as it was before this block.
                        Case 2
                            FrmJavabEN.TxtCap1.Text = "17.6"
                            FrmJavabEN.TxtF1.Text = "1"

                            ' These HCT-6211 figures match Case 0's slot 3 except for the F value.
                            FrmJavabEN.TxtMdl2.Text = "HCT-6211"
                            FrmJavabEN.TxtNo2.Text = "1"
                            FrmJavabEN.TxtCap2.Text = "19.4"
                            FrmJavabEN.TxtSath2.Text = "94"
                            FrmJavabEN.TxtFanNo2.Text = "2"
                            FrmJavabEN.TxtFanDia2.Text = "63 cm"
                            FrmJavabEN.TxtHava2.Text = "31800"
                            FrmJavabEN.TxtF2.Text = "1.11"

                            FrmJavabEN.TxtMdl3.Text = "HEC-330-TF-450"
                            FrmJavabEN.TxtNo3.Text = "1"
                            FrmJavabEN.TxtCap3.Text = "18.3"
                            FrmJavabEN.TxtSath3.Text = "93"
                            FrmJavabEN.TxtFanNo3.Text = "4"
                            FrmJavabEN.TxtFanDia3.Text = "50 cm"
                            FrmJavabEN.TxtHava3.Text = "30000"
                            FrmJavabEN.TxtF3.Text = "1.07"
                    End Select
                End If

                ' This is the same HTC-2D2-363 suggestion as in the D6TJ-2500 block, with TxtF1
                ' fixed at 1.21 instead of 1.3.
                If CmbxCmpNo.SelectedIndex = 1 Then
                    FrmJavabEN.TxtMdl1.Text = "HTC-2D2-363"
                    FrmJavabEN.TxtNo1.Text = "1"
                    FrmJavabEN.TxtCap1.Text = "34"
                    FrmJavabEN.TxtSath1.Text = "246"
                    FrmJavabEN.TxtFanNo1.Text = "3"
                    FrmJavabEN.TxtFanDia1.Text = "63 cm"
                    FrmJavabEN.TxtHava1.Text = "42000"
                    FrmJavabEN.TxtF1.Text = "1.21"

                End If

                If CmbxCmpNo.SelectedIndex = 2 Then
                    FrmJavabEN.TxtMdl1.Text = "HTC-3D2-463"
                    FrmJavabEN.TxtNo1.Text = "1"
                    FrmJavabEN.TxtCap1.Text = "47"
                    FrmJavabEN.TxtSath1.Text = "335"
                    FrmJavabEN.TxtFanNo1.Text = "4"
                    FrmJavabEN.TxtFanDia1.Text = "63 cm"
                    FrmJavabEN.TxtHava1.Text = "54000"

                    ' TxtF1 is still inside the quantity-2 If despite the blank line, and it is
                    ' fixed at 1.12.
                    FrmJavabEN.TxtF1.Text = "1.12"
                End If
            End If

            ' This is the only compressor with a quantity index 3. Its index 0 fills all four
            ' suggestion slots.
            If CmbxCmpMdl_Evap.SelectedItem = "S6F-30.2" Then
                ' For quantity index 0, slots 1, 2 and 4 keep the same model and fixed fields for
                ' every refrigerant, while slot 3's model depends on it.
                If CmbxCmpNo.SelectedIndex = 0 Then
                    FrmJavabEN.TxtMdl1.Text = "HCT-549"
                    FrmJavabEN.TxtNo1.Text = "1"
                    FrmJavabEN.TxtSath1.Text = "100"
                    FrmJavabEN.TxtFanNo1.Text = "4"
                    FrmJavabEN.TxtFanDia1.Text = "50 cm"
                    FrmJavabEN.TxtHava1.Text = "30400"
                    Select Case CmbxRef.SelectedIndex
                        Case 0
                            FrmJavabEN.TxtCap1.Text = "20.2"
                            FrmJavabEN.TxtF1.Text = "1.11"
                        Case 2
                            FrmJavabEN.TxtCap1.Text = "21.7"
                            FrmJavabEN.TxtF1.Text = "1.08"
                    End Select

                    ' HICT-546 fills slot 2, and its capacity and F text follow the refrigerant
                    ' like slot 1's.
                    FrmJavabEN.TxtMdl2.Text = "HICT-546"
                    FrmJavabEN.TxtNo2.Text = "1"
                    FrmJavabEN.TxtSath2.Text = "110"
                    FrmJavabEN.TxtFanNo2.Text = "4"
                    FrmJavabEN.TxtFanDia2.Text = "50 cm"
                    FrmJavabEN.TxtHava2.Text = "28000"
                    Select Case CmbxRef.SelectedIndex
                        Case 0
                            FrmJavabEN.TxtCap2.Text = "19.8"
                            FrmJavabEN.TxtF2.Text = "1.09"
                        Case 2
                            FrmJavabEN.TxtCap2.Text = "20.9"
                            FrmJavabEN.TxtF2.Text = "1.05"
                    End Select

                    ' The model in slot 3 itself changes with the refrigerant: HCT-6211 for index
                    ' 0 and HCT-6310 for index 2.
                    Select Case CmbxRef.SelectedIndex
                        ' With refrigerant index 1 no Case matches, so slot 3 keeps its previous
                        ' content while slots 1, 2 and 4 still get their fixed fields.
                        Case 0
                            FrmJavabEN.TxtMdl3.Text = "HCT-6211"
                            FrmJavabEN.TxtNo3.Text = "1"
                            FrmJavabEN.TxtCap3.Text = "19.3"
                            FrmJavabEN.TxtSath3.Text = "94"
                            FrmJavabEN.TxtFanNo3.Text = "2"
                            FrmJavabEN.TxtFanDia3.Text = "63 cm"
                            FrmJavabEN.TxtHava3.Text = "31800"
                            FrmJavabEN.TxtF3.Text = "1.06"

                        Case 2
                            ' HCT-6310 has its own fan count and air figure, so every field of
                            ' slot 3 differs between the two Cases.
                            FrmJavabEN.TxtMdl3.Text = "HCT-6310"
                            FrmJavabEN.TxtNo3.Text = "1"
                            FrmJavabEN.TxtCap3.Text = "24.2"
                            FrmJavabEN.TxtSath3.Text = "105"
                            FrmJavabEN.TxtFanNo3.Text = "3"
                            FrmJavabEN.TxtFanDia3.Text = "63 cm"
                            FrmJavabEN.TxtHava3.Text = "49500"
                            FrmJavabEN.TxtF3.Text = "1.2"
                    End Select

                    ' HEC-340-TF-650 in slot 4 gets its fixed fields for every refrigerant, and
                    ' its capacity and F only for indices 0 and 2.
                    FrmJavabEN.TxtMdl4.Text = "HEC-340-TF-650"
                    FrmJavabEN.TxtNo4.Text = "1"
                    FrmJavabEN.TxtSath4.Text = "113"
                    FrmJavabEN.TxtFanNo4.Text = "6"
                    FrmJavabEN.TxtFanDia4.Text = "50 cm"
                    FrmJavabEN.TxtHava4.Text = "38000"
                    Select Case CmbxRef.SelectedIndex
                        Case 0
                            FrmJavabEN.TxtCap4.Text = "22.3"
                            FrmJavabEN.TxtF4.Text = "1.22"
                        Case 2
                            FrmJavabEN.TxtCap4.Text = "23.6"
                            FrmJavabEN.TxtF4.Text = "1.18"
                    End Select

                End If

                ' Quantity index 1 gives one fixed suggestion with an F of 1.3 for any
                ' refrigerant.
                If CmbxCmpNo.SelectedIndex = 1 Then
                    FrmJavabEN.TxtMdl1.Text = "HTC-2E2-463"
                    FrmJavabEN.TxtNo1.Text = "1"
                    FrmJavabEN.TxtCap1.Text = "47"
                    FrmJavabEN.TxtSath1.Text = "316"
                    FrmJavabEN.TxtFanNo1.Text = "4"
                    FrmJavabEN.TxtFanDia1.Text = "63 cm"
                    FrmJavabEN.TxtHava1.Text = "54000"
                    FrmJavabEN.TxtF1.Text = "1.3"
                End If

                ' Quantity index 2 gives one fixed suggestion with the same F of 1.3.
                If CmbxCmpNo.SelectedIndex = 2 Then
                    FrmJavabEN.TxtMdl1.Text = "HTC-3E2-563"
                    FrmJavabEN.TxtNo1.Text = "1"
                    FrmJavabEN.TxtCap1.Text = "65"
                    FrmJavabEN.TxtSath1.Text = "473"
                    FrmJavabEN.TxtFanNo1.Text = "5"
                    FrmJavabEN.TxtFanDia1.Text = "63 cm"
                    FrmJavabEN.TxtHava1.Text = "67000"
                    FrmJavabEN.TxtF1.Text = "1.3"
                End If

                ' Quantity index 3 is handled only for this compressor.
                If CmbxCmpNo.SelectedIndex = 3 Then
                    ' With CmbxCmpNo index 3 and another compressor selected, no fixed block
                    ' writes anything.
                    FrmJavabEN.TxtMdl1.Text = "HTC-4E2-863"
                    FrmJavabEN.TxtNo1.Text = "1"
                    FrmJavabEN.TxtCap1.Text = "85"
                    FrmJavabEN.TxtSath1.Text = "555"
                    FrmJavabEN.TxtFanNo1.Text = "8"
                    FrmJavabEN.TxtFanDia1.Text = "63 cm"
                    FrmJavabEN.TxtHava1.Text = "105000"
                    FrmJavabEN.TxtF1.Text = "1.21"
                End If
            End If
        End If

        ' The title image is the same for every application.
        FrmJavabEN.PicTitr.Image = My.Resources.TitrEvap
        '....................................Â—÷Ì »—«Ì »” Ê·..................................
        FrmJavabEN.PicAks.Image = My.Resources.CYRERIO_0007


        ' PicAks was just set to the default image. The blast freezer replaces it, so the default
        ' must stay above this line.
        If RBtnTun.Checked Then FrmJavabEN.PicAks.Image = My.Resources.HCT8

        ' Fruit, RBtnMee and chilling room share one header image; dairy, ice cream and blast
        ' freezer each have their own.
        If RBtnDai.Checked Then FrmJavabEN.PicHeader.Image = My.Resources.HCAE

        ' The trailing underscore continues this If onto the next line. Or evaluates all three
        ' Checked tests, which has no side effect here.
        If RBtnMee.Checked Or RBtnFru.Checked Or RBtnPish.Checked Then _
        FrmJavabEN.PicHeader.Image = My.Resources.HCEE

        ' Ice cream's header matches first index 2 of ArrEvap, the table its search reads.
        If RBtnIce.Checked Then FrmJavabEN.PicHeader.Image = My.Resources.HCFE

        ' The blast freezer gets its own header even though its search runs through first index 0.
        If RBtnTun.Checked Then FrmJavabEN.PicHeader.Image = My.Resources.HCTE

        '.......................... œ—ﬂ«œ«—«∆” ‰œ·— ‘Ì— ‰Â«Ì .....................................

        FrmJavabEN.Txt1.Text = CmbxCmpMdl_Evap.Text
        ' These captions describe the application, box temperature and ΔT rows that the blocks
        ' below fill.
        FrmJavabEN.Label2.Text = "Cold Room Application:"
        ' These three captions are rewritten on every click, after the searches, so any earlier
        ' text in them is replaced.
        FrmJavabEN.Label4.Text = "Box Temperature:"
        FrmJavabEN.Label6.Text = "ΔT:"


        ' The temperatures and ΔT below are display text only. None of the sizing steps above
        ' reads them.
        If RBtnFru.Checked Then
            ' These values match the ΔT and box temperature that RBtnFru_CheckedChanged puts in
            ' Lbl3 and Lbl4.
            FrmJavabEN.Txt2.Text = "Fruit Storage"
            FrmJavabEN.Txt4.Text = "0 ˚ C"
            FrmJavabEN.Txt6.Text = "6 ˚ C"
        End If

        If RBtnDai.Checked Then
            ' These dairy values match the 8 ˚C ΔT and 0 ˚C box temperature shown by
            ' RBtnDai_CheckedChanged.
            FrmJavabEN.Txt2.Text = "Dairy Storage"
            FrmJavabEN.Txt4.Text = "0 ˚ C"
            FrmJavabEN.Txt6.Text = "8 ˚ C"
        End If

        If RBtnMee.Checked Then
            ' The -18 ˚C and 7 ˚C here match the labels set by RBtnMee_CheckedChanged.
            FrmJavabEN.Txt2.Text = "Meet Storage"
            FrmJavabEN.Txt4.Text = "-18 ˚ C"
            FrmJavabEN.Txt6.Text = "7 ˚ C"
        End If

        If RBtnIce.Checked Then
            ' The -25 ˚C and 6 ˚C here match the labels set by RBtnIce_CheckedChanged.
            FrmJavabEN.Txt2.Text = "Ice-Cream Storage"
            FrmJavabEN.Txt4.Text = "-25 ˚ C"
            FrmJavabEN.Txt6.Text = "6 ˚ C"
        End If

        If RBtnPish.Checked Then
            FrmJavabEN.Txt2.Text = "Chilling Room"
            FrmJavabEN.Txt4.Text = "0 ˚ C"
            FrmJavabEN.Txt6.Text = "6 ˚ C"
        End If

        If RBtnTun.Checked Then
            ' The -40 ˚C and 5 ˚C here match the labels set by RBtnTun_CheckedChanged.
            FrmJavabEN.Txt2.Text = "Blast Freezer"
            FrmJavabEN.Txt4.Text = "-40 ˚ C"
            FrmJavabEN.Txt6.Text = "5 ˚ C"
        End If

        ' The climate row shows the checked radio button's own caption, so renaming a button
        ' changes the result text.
        If RBtnSard.Checked Then FrmJavabEN.Txt3.Text = RBtnSard.Text
        ' The lines run in the order Sard, Garm, Mid. If none of the three is checked, Txt3 keeps
        ' the text from an earlier click.
        If RBtnGarm.Checked Then FrmJavabEN.Txt3.Text = RBtnGarm.Text
        If RBtnMid.Checked Then FrmJavabEN.Txt3.Text = RBtnMid.Text

        ' A refrigerant has been selected, as checked at the top, so SelectedItem is set.
        FrmJavabEN.Txt5.Text = CmbxRef.SelectedItem.ToString


        ' The button caption on the results form is rewritten on every click.
        FrmJavabEN.BtnCond_Jav.Text = "Condenser Selection"
        ' GrpJavab's text colour is set each time together with the yellow boxes below.
        FrmJavabEN.GrpJavab.ForeColor = Color.Olive
        FrmJavabEN.Txt1.BackColor = Color.LightGoldenrodYellow
        FrmJavabEN.Txt2.BackColor = Color.LightGoldenrodYellow
        FrmJavabEN.Txt3.BackColor = Color.LightGoldenrodYellow
        FrmJavabEN.Txt4.BackColor = Color.LightGoldenrodYellow
        FrmJavabEN.Txt5.BackColor = Color.LightGoldenrodYellow
        FrmJavabEN.Txt6.BackColor = Color.LightGoldenrodYellow
        ' Label6 takes Txt1's font, so the ΔT caption is drawn in the same font as the value
        ' boxes.
        FontE = FrmJavabEN.Txt1.Font
        ' PorCond and PorWCond set FontE to TxtMdl1's font. Here it becomes Txt1's font, so
        ' whichever runs last leaves its font in the field.
        FrmJavabEN.Label6.Font = FontE
        ' BringToFront raises the results form even when it is already open from an earlier click.
        FrmJavabEN.Show()
        FrmJavabEN.BringToFront()
    End Sub

End Class
