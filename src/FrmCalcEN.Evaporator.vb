' Sizes evaporators from a built-in catalogue for a form that takes a required capacity, an
' evaporating temperature, a ΔT, a unit and a refrigerant. The single click handler fills arrays
' indexed by series, size group and model slot. It then converts the entered capacity, builds a
' temperature-and-ΔT factor from fitted polynomials and a refrigerant factor, and scans each size
' group for up to two models whose corrected capacity falls in a window around the requirement.
' For each pick it sets the indices a, b and c, which are not declared in the handler, before
' calling Por, and at the end it fills and shows FrmJavabEN.
Partial Public Class FrmCalcEN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks the three inputs and the refrigerant choice, rebuilds the catalogue table, corrects each catalogue capacity for
    ''' evaporating temperature, ΔT and refrigerant, and calls Por for each model inside a search
    ''' window. The results form is then filled and shown. Only ΔT is range-checked; capacity and
    ''' temperature are checked only for being empty, so non-numeric text passes and reads as 0.
    ''' </summary>
    Private Sub BtnEvap_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnEvap.Click
        ' Val reads the leading number and ignores what follows, so "7 deg" passes as 7, while
        ' empty or non-numeric text reads 0 and fails the lower bound. Both ends are inclusive, so
        ' 5 and 10 are accepted. Val also takes only a period as the decimal point, so "6,5" reads
        ' as 6.
        If Val(TxtDTEvap.Text) < 5 Or Val(TxtDTEvap.Text) > 10 Then
            MsgBox("ΔT must be selected in the range of 5 to 10", MsgBoxStyle.OkOnly, "Error in ΔT")
            ' Only the ΔT box is cleared on error; the later checks keep the user's text and just
            ' move focus. The checks run in turn, so one click reports at most one problem.
            TxtDTEvap.Text = ""
            TxtDTEvap.Focus()
        ElseIf TxtCapEvap.Text = "" Then
            MsgBox("Please Enter the Required Capacity", MsgBoxStyle.OkOnly, "Error in Capacity")
            TxtCapEvap.Focus()
        ElseIf TxtTEvap.Text = "" Then
            MsgBox("Please Enter the Evaporating Temperature", MsgBoxStyle.OkOnly, "Error in Temperature")
            TxtTEvap.Focus()
        ElseIf CmbxRef.SelectedItem Is Nothing Then
            MsgBox("Please Select the Refrigerant", MsgBoxStyle.OkOnly, "Error in Refrigerant")
            CmbxRef.Focus()
        Else
            ' ArrEvap(series, size group, slot) holds the numeric capacity that the search scales.
            ' TxtEvap adds a fourth index with six text fields per model: 0 is the model name, 1 a
            ' capacity as text and 3 the size group label, and the rest are stored as given. The
            ' table is written again on each click that passes the checks, so edits here apply to
            ' the next calculation. Series 0 fills slots 0 to 5 in size group 0, 0 to 7 in groups
            ' 1 and 3, and 0 to 9 in group 2.
            ArrEvap(0, 0, 0) = 2.8 : TxtEvap(0, 0, 0, 0) = "HCA-310" : TxtEvap(0, 0, 0, 1) = "2.8" : TxtEvap(0, 0, 0, 2) = "9" : TxtEvap(0, 0, 0, 3) = "30 cm" : TxtEvap(0, 0, 0, 4) = "1" : TxtEvap(0, 0, 0, 5) = "2310"
            ArrEvap(0, 0, 1) = 3.4 : TxtEvap(0, 0, 1, 0) = "HCA-311" : TxtEvap(0, 0, 1, 1) = "3.4" : TxtEvap(0, 0, 1, 2) = "12" : TxtEvap(0, 0, 1, 3) = "30 cm" : TxtEvap(0, 0, 1, 4) = "1" : TxtEvap(0, 0, 1, 5) = "2175"
            ArrEvap(0, 0, 2) = 5.7 : TxtEvap(0, 0, 2, 0) = "HCA-320" : TxtEvap(0, 0, 2, 1) = "5.7" : TxtEvap(0, 0, 2, 2) = "18" : TxtEvap(0, 0, 2, 3) = "30 cm" : TxtEvap(0, 0, 2, 4) = "2" : TxtEvap(0, 0, 2, 5) = "4620"
            ArrEvap(0, 0, 3) = 6.9 : TxtEvap(0, 0, 3, 0) = "HCA-321" : TxtEvap(0, 0, 3, 1) = "6.9" : TxtEvap(0, 0, 3, 2) = "24" : TxtEvap(0, 0, 3, 3) = "30 cm" : TxtEvap(0, 0, 3, 4) = "2" : TxtEvap(0, 0, 3, 5) = "4350"
            ArrEvap(0, 0, 4) = 8.3 : TxtEvap(0, 0, 4, 0) = "HCA-330" : TxtEvap(0, 0, 4, 1) = "8.3" : TxtEvap(0, 0, 4, 2) = "27" : TxtEvap(0, 0, 4, 3) = "30 cm" : TxtEvap(0, 0, 4, 4) = "3" : TxtEvap(0, 0, 4, 5) = "6930"
            ArrEvap(0, 0, 5) = 10.1 : TxtEvap(0, 0, 5, 0) = "HCA-331" : TxtEvap(0, 0, 5, 1) = "10.1" : TxtEvap(0, 0, 5, 2) = "36" : TxtEvap(0, 0, 5, 3) = "30 cm" : TxtEvap(0, 0, 5, 4) = "3" : TxtEvap(0, 0, 5, 5) = "6525"
            ArrEvap(0, 1, 0) = 4.1 : TxtEvap(0, 1, 0, 0) = "HCA-413" : TxtEvap(0, 1, 0, 1) = "4.1" : TxtEvap(0, 1, 0, 2) = "14" : TxtEvap(0, 1, 0, 3) = "42 cm" : TxtEvap(0, 1, 0, 4) = "1" : TxtEvap(0, 1, 0, 5) = "3410"
            ArrEvap(0, 1, 1) = 4.9 : TxtEvap(0, 1, 1, 0) = "HCA-414" : TxtEvap(0, 1, 1, 1) = "4.9" : TxtEvap(0, 1, 1, 2) = "19" : TxtEvap(0, 1, 1, 3) = "42 cm" : TxtEvap(0, 1, 1, 4) = "1" : TxtEvap(0, 1, 1, 5) = "3190"
            ArrEvap(0, 1, 2) = 6.1 : TxtEvap(0, 1, 2, 0) = "HCA-415" : TxtEvap(0, 1, 2, 1) = "6.1" : TxtEvap(0, 1, 2, 2) = "28" : TxtEvap(0, 1, 2, 3) = "42 cm" : TxtEvap(0, 1, 2, 4) = "1" : TxtEvap(0, 1, 2, 5) = "2970"
            ArrEvap(0, 1, 3) = 8.4 : TxtEvap(0, 1, 3, 0) = "HCA-423" : TxtEvap(0, 1, 3, 1) = "8" : TxtEvap(0, 1, 3, 2) = "28" : TxtEvap(0, 1, 3, 3) = "42 cm" : TxtEvap(0, 1, 3, 4) = "2" : TxtEvap(0, 1, 3, 5) = "6820"
            ArrEvap(0, 1, 4) = 10.3 : TxtEvap(0, 1, 4, 0) = "HCA-424" : TxtEvap(0, 1, 4, 1) = "9.7" : TxtEvap(0, 1, 4, 2) = "38" : TxtEvap(0, 1, 4, 3) = "42 cm" : TxtEvap(0, 1, 4, 4) = "2" : TxtEvap(0, 1, 4, 5) = "6380"
            ArrEvap(0, 1, 5) = 12.3 : TxtEvap(0, 1, 5, 0) = "HCA-425" : TxtEvap(0, 1, 5, 1) = "12.3" : TxtEvap(0, 1, 5, 2) = "56" : TxtEvap(0, 1, 5, 3) = "42 cm" : TxtEvap(0, 1, 5, 4) = "2" : TxtEvap(0, 1, 5, 5) = "5940"
            ArrEvap(0, 1, 6) = 14.7 : TxtEvap(0, 1, 6, 0) = "HCA-434" : TxtEvap(0, 1, 6, 1) = "14.7" : TxtEvap(0, 1, 6, 2) = "56" : TxtEvap(0, 1, 6, 3) = "42 cm" : TxtEvap(0, 1, 6, 4) = "3" : TxtEvap(0, 1, 6, 5) = "9570"
            ArrEvap(0, 1, 7) = 18.4 : TxtEvap(0, 1, 7, 0) = "HCA-435" : TxtEvap(0, 1, 7, 1) = "18.4" : TxtEvap(0, 1, 7, 2) = "84" : TxtEvap(0, 1, 7, 3) = "42 cm" : TxtEvap(0, 1, 7, 4) = "3" : TxtEvap(0, 1, 7, 5) = "8910"
            ArrEvap(0, 2, 0) = 11.8 : TxtEvap(0, 2, 0, 0) = "HCA-518" : TxtEvap(0, 2, 0, 1) = "11.8" : TxtEvap(0, 2, 0, 2) = "46" : TxtEvap(0, 2, 0, 3) = "50 cm" : TxtEvap(0, 2, 0, 4) = "1" : TxtEvap(0, 2, 0, 5) = "6600"
            ArrEvap(0, 2, 1) = 14.3 : TxtEvap(0, 2, 1, 0) = "HCA-519" : TxtEvap(0, 2, 1, 1) = "14.3" : TxtEvap(0, 2, 1, 2) = "62" : TxtEvap(0, 2, 1, 3) = "50 cm" : TxtEvap(0, 2, 1, 4) = "1" : TxtEvap(0, 2, 1, 5) = "6150"
            ArrEvap(0, 2, 2) = 18 : TxtEvap(0, 2, 2, 0) = "HCA-527" : TxtEvap(0, 2, 2, 1) = "18" : TxtEvap(0, 2, 2, 2) = "62" : TxtEvap(0, 2, 2, 3) = "50 cm" : TxtEvap(0, 2, 2, 4) = "2" : TxtEvap(0, 2, 2, 5) = "14500"
            ArrEvap(0, 2, 3) = 24 : TxtEvap(0, 2, 3, 0) = "HCA-528" : TxtEvap(0, 2, 3, 1) = "24" : TxtEvap(0, 2, 3, 2) = "92" : TxtEvap(0, 2, 3, 3) = "50 cm" : TxtEvap(0, 2, 3, 4) = "2" : TxtEvap(0, 2, 3, 5) = "13200"
            ArrEvap(0, 2, 4) = 28.7 : TxtEvap(0, 2, 4, 0) = "HCA-529" : TxtEvap(0, 2, 4, 1) = "28.7" : TxtEvap(0, 2, 4, 2) = "123" : TxtEvap(0, 2, 4, 3) = "50 cm" : TxtEvap(0, 2, 4, 4) = "2" : TxtEvap(0, 2, 4, 5) = "12300"
            ArrEvap(0, 2, 5) = 33 : TxtEvap(0, 2, 5, 0) = "HCA-535" : TxtEvap(0, 2, 5, 1) = "33" : TxtEvap(0, 2, 5, 2) = "112" : TxtEvap(0, 2, 5, 3) = "50 cm" : TxtEvap(0, 2, 5, 4) = "3" : TxtEvap(0, 2, 5, 5) = "18150"
            ArrEvap(0, 2, 6) = 36.3 : TxtEvap(0, 2, 6, 0) = "HCA-538" : TxtEvap(0, 2, 6, 1) = "36.3" : TxtEvap(0, 2, 6, 2) = "140" : TxtEvap(0, 2, 6, 3) = "50 cm" : TxtEvap(0, 2, 6, 4) = "3" : TxtEvap(0, 2, 6, 5) = "19800"
            ArrEvap(0, 2, 7) = 43.8 : TxtEvap(0, 2, 7, 0) = "HCA-539" : TxtEvap(0, 2, 7, 1) = "43.8" : TxtEvap(0, 2, 7, 2) = "185" : TxtEvap(0, 2, 7, 3) = "50 cm" : TxtEvap(0, 2, 7, 4) = "3" : TxtEvap(0, 2, 7, 5) = "18500"
            ArrEvap(0, 2, 8) = 48.7 : TxtEvap(0, 2, 8, 0) = "HCA-548" : TxtEvap(0, 2, 8, 1) = "48.7" : TxtEvap(0, 2, 8, 2) = "187" : TxtEvap(0, 2, 8, 3) = "50 cm" : TxtEvap(0, 2, 8, 4) = "4" : TxtEvap(0, 2, 8, 5) = "35200"
            ArrEvap(0, 2, 9) = 62 : TxtEvap(0, 2, 9, 0) = "HCA-549" : TxtEvap(0, 2, 9, 1) = "58.6" : TxtEvap(0, 2, 9, 2) = "246" : TxtEvap(0, 2, 9, 3) = "50 cm" : TxtEvap(0, 2, 9, 4) = "4" : TxtEvap(0, 2, 9, 5) = "24650"
            ArrEvap(0, 3, 0) = 22.8 : TxtEvap(0, 3, 0, 0) = "HCA-6110" : TxtEvap(0, 3, 0, 1) = "22.8" : TxtEvap(0, 3, 0, 2) = "86" : TxtEvap(0, 3, 0, 3) = "63 cm" : TxtEvap(0, 3, 0, 4) = "1" : TxtEvap(0, 3, 0, 5) = "13800"
            ArrEvap(0, 3, 1) = 27.8 : TxtEvap(0, 3, 1, 0) = "HCA-6111" : TxtEvap(0, 3, 1, 1) = "27.8" : TxtEvap(0, 3, 1, 2) = "115" : TxtEvap(0, 3, 1, 3) = "63 cm" : TxtEvap(0, 3, 1, 4) = "1" : TxtEvap(0, 3, 1, 5) = "13100"
            ArrEvap(0, 3, 2) = 47 : TxtEvap(0, 3, 2, 0) = "HCA-6210" : TxtEvap(0, 3, 2, 1) = "47" : TxtEvap(0, 3, 2, 2) = "173" : TxtEvap(0, 3, 2, 3) = "63 cm" : TxtEvap(0, 3, 2, 4) = "2" : TxtEvap(0, 3, 2, 5) = "27600"
            ArrEvap(0, 3, 3) = 56.2 : TxtEvap(0, 3, 3, 0) = "HCA-6211" : TxtEvap(0, 3, 3, 1) = "56.2" : TxtEvap(0, 3, 3, 2) = "231" : TxtEvap(0, 3, 3, 3) = "63 cm" : TxtEvap(0, 3, 3, 4) = "2" : TxtEvap(0, 3, 3, 5) = "26200"
            ArrEvap(0, 3, 4) = 71 : TxtEvap(0, 3, 4, 0) = "HCA-6310" : TxtEvap(0, 3, 4, 1) = "71" : TxtEvap(0, 3, 4, 2) = "260" : TxtEvap(0, 3, 4, 3) = "63 cm" : TxtEvap(0, 3, 4, 4) = "3" : TxtEvap(0, 3, 4, 5) = "41400"
            ArrEvap(0, 3, 5) = 85.4 : TxtEvap(0, 3, 5, 0) = "HCA-6311" : TxtEvap(0, 3, 5, 1) = "85.4" : TxtEvap(0, 3, 5, 2) = "346" : TxtEvap(0, 3, 5, 3) = "63 cm" : TxtEvap(0, 3, 5, 4) = "3" : TxtEvap(0, 3, 5, 5) = "39300"
            ArrEvap(0, 3, 6) = 95 : TxtEvap(0, 3, 6, 0) = "HCA-6410" : TxtEvap(0, 3, 6, 1) = "95" : TxtEvap(0, 3, 6, 2) = "346" : TxtEvap(0, 3, 6, 3) = "63 cm" : TxtEvap(0, 3, 6, 4) = "4" : TxtEvap(0, 3, 6, 5) = "55200"
            ArrEvap(0, 3, 7) = 114 : TxtEvap(0, 3, 7, 0) = "HCA-6411" : TxtEvap(0, 3, 7, 1) = "114" : TxtEvap(0, 3, 7, 2) = "461" : TxtEvap(0, 3, 7, 3) = "63 cm" : TxtEvap(0, 3, 7, 4) = "4" : TxtEvap(0, 3, 7, 5) = "52400"

            ' Series 1 uses the same size groups and slot counts as series 0 and is searched when
            ' the second radio button sets a to 1.
            ArrEvap(1, 0, 0) = 2.3 : TxtEvap(1, 0, 0, 0) = "HCE-310" : TxtEvap(1, 0, 0, 1) = "2.3" : TxtEvap(1, 0, 0, 2) = "6" : TxtEvap(1, 0, 0, 3) = "30 cm" : TxtEvap(1, 0, 0, 4) = "1" : TxtEvap(1, 0, 0, 5) = "2475"
            ArrEvap(1, 0, 1) = 2.9 : TxtEvap(1, 0, 1, 0) = "HCE-311" : TxtEvap(1, 0, 1, 1) = "2.9" : TxtEvap(1, 0, 1, 2) = "9" : TxtEvap(1, 0, 1, 3) = "30 cm" : TxtEvap(1, 0, 1, 4) = "1" : TxtEvap(1, 0, 1, 5) = "2340"
            ArrEvap(1, 0, 2) = 4.8 : TxtEvap(1, 0, 2, 0) = "HCE-320" : TxtEvap(1, 0, 2, 1) = "4.8" : TxtEvap(1, 0, 2, 2) = "13" : TxtEvap(1, 0, 2, 3) = "30 cm" : TxtEvap(1, 0, 2, 4) = "2" : TxtEvap(1, 0, 2, 5) = "4950"
            ArrEvap(1, 0, 3) = 5.9 : TxtEvap(1, 0, 3, 0) = "HCE-321" : TxtEvap(1, 0, 3, 1) = "5.9" : TxtEvap(1, 0, 3, 2) = "17" : TxtEvap(1, 0, 3, 3) = "30 cm" : TxtEvap(1, 0, 3, 4) = "2" : TxtEvap(1, 0, 3, 5) = "4675"
            ArrEvap(1, 0, 4) = 7.1 : TxtEvap(1, 0, 4, 0) = "HCE-330" : TxtEvap(1, 0, 4, 1) = "7.1" : TxtEvap(1, 0, 4, 2) = "19" : TxtEvap(1, 0, 4, 3) = "30 cm" : TxtEvap(1, 0, 4, 4) = "3" : TxtEvap(1, 0, 4, 5) = "7425"
            ArrEvap(1, 0, 5) = 8.8 : TxtEvap(1, 0, 5, 0) = "HCE-331" : TxtEvap(1, 0, 5, 1) = "8.8" : TxtEvap(1, 0, 5, 2) = "26" : TxtEvap(1, 0, 5, 3) = "30 cm" : TxtEvap(1, 0, 5, 4) = "3" : TxtEvap(1, 0, 5, 5) = "7020"
            ArrEvap(1, 1, 0) = 3.5 : TxtEvap(1, 1, 0, 0) = "HCE-413" : TxtEvap(1, 1, 0, 1) = "3.5" : TxtEvap(1, 1, 0, 2) = "10" : TxtEvap(1, 1, 0, 3) = "42 cm" : TxtEvap(1, 1, 0, 4) = "1" : TxtEvap(1, 1, 0, 5) = "3630"
            ArrEvap(1, 1, 1) = 4.1 : TxtEvap(1, 1, 1, 0) = "HCE-414" : TxtEvap(1, 1, 1, 1) = "4.1" : TxtEvap(1, 1, 1, 2) = "13" : TxtEvap(1, 1, 1, 3) = "42 cm" : TxtEvap(1, 1, 1, 4) = "1" : TxtEvap(1, 1, 1, 5) = "3410"
            ArrEvap(1, 1, 2) = 5.5 : TxtEvap(1, 1, 2, 0) = "HCE-415" : TxtEvap(1, 1, 2, 1) = "5.5" : TxtEvap(1, 1, 2, 2) = "20" : TxtEvap(1, 1, 2, 3) = "42 cm" : TxtEvap(1, 1, 2, 4) = "1" : TxtEvap(1, 1, 2, 5) = "3190"
            ArrEvap(1, 1, 3) = 7 : TxtEvap(1, 1, 3, 0) = "HCE-423" : TxtEvap(1, 1, 3, 1) = "7" : TxtEvap(1, 1, 3, 2) = "20" : TxtEvap(1, 1, 3, 3) = "42 cm" : TxtEvap(1, 1, 3, 4) = "2" : TxtEvap(1, 1, 3, 5) = "7260"
            ArrEvap(1, 1, 4) = 8.8 : TxtEvap(1, 1, 4, 0) = "HCE-424" : TxtEvap(1, 1, 4, 1) = "8.5" : TxtEvap(1, 1, 4, 2) = "27" : TxtEvap(1, 1, 4, 3) = "42 cm" : TxtEvap(1, 1, 4, 4) = "2" : TxtEvap(1, 1, 4, 5) = "6820"
            ArrEvap(1, 1, 5) = 11 : TxtEvap(1, 1, 5, 0) = "HCE-425" : TxtEvap(1, 1, 5, 1) = "11" : TxtEvap(1, 1, 5, 2) = "40" : TxtEvap(1, 1, 5, 3) = "42 cm" : TxtEvap(1, 1, 5, 4) = "2" : TxtEvap(1, 1, 5, 5) = "6380"
            ArrEvap(1, 1, 6) = 12.8 : TxtEvap(1, 1, 6, 0) = "HCE-434" : TxtEvap(1, 1, 6, 1) = "12.8" : TxtEvap(1, 1, 6, 2) = "40" : TxtEvap(1, 1, 6, 3) = "42 cm" : TxtEvap(1, 1, 6, 4) = "3" : TxtEvap(1, 1, 6, 5) = "10230"
            ArrEvap(1, 1, 7) = 16.2 : TxtEvap(1, 1, 7, 0) = "HCE-435" : TxtEvap(1, 1, 7, 1) = "16.2" : TxtEvap(1, 1, 7, 2) = "60" : TxtEvap(1, 1, 7, 3) = "42 cm" : TxtEvap(1, 1, 7, 4) = "3" : TxtEvap(1, 1, 7, 5) = "9570"
            ArrEvap(1, 2, 0) = 10.5 : TxtEvap(1, 2, 0, 0) = "HCE-518" : TxtEvap(1, 2, 0, 1) = "10.5" : TxtEvap(1, 2, 0, 2) = "33" : TxtEvap(1, 2, 0, 3) = "50 cm" : TxtEvap(1, 2, 0, 4) = "1" : TxtEvap(1, 2, 0, 5) = "7150"
            ArrEvap(1, 2, 1) = 12.9 : TxtEvap(1, 2, 1, 0) = "HCE-519" : TxtEvap(1, 2, 1, 1) = "12.9" : TxtEvap(1, 2, 1, 2) = "44" : TxtEvap(1, 2, 1, 3) = "50 cm" : TxtEvap(1, 2, 1, 4) = "1" : TxtEvap(1, 2, 1, 5) = "6700"
            ArrEvap(1, 2, 2) = 15.6 : TxtEvap(1, 2, 2, 0) = "HCE-527" : TxtEvap(1, 2, 2, 1) = "15.6" : TxtEvap(1, 2, 2, 2) = "44" : TxtEvap(1, 2, 2, 3) = "50 cm" : TxtEvap(1, 2, 2, 4) = "2" : TxtEvap(1, 2, 2, 5) = "15200"
            ArrEvap(1, 2, 3) = 20.8 : TxtEvap(1, 2, 3, 0) = "HCE-528" : TxtEvap(1, 2, 3, 1) = "21.4" : TxtEvap(1, 2, 3, 2) = "66" : TxtEvap(1, 2, 3, 3) = "50 cm" : TxtEvap(1, 2, 3, 4) = "2" : TxtEvap(1, 2, 3, 5) = "14300"
            ArrEvap(1, 2, 4) = 25.9 : TxtEvap(1, 2, 4, 0) = "HCE-529" : TxtEvap(1, 2, 4, 1) = "25.9" : TxtEvap(1, 2, 4, 2) = "88" : TxtEvap(1, 2, 4, 3) = "50 cm" : TxtEvap(1, 2, 4, 4) = "2" : TxtEvap(1, 2, 4, 5) = "13400"
            ArrEvap(1, 2, 5) = 27 : TxtEvap(1, 2, 5, 0) = "HCE-535" : TxtEvap(1, 2, 5, 1) = "29.2" : TxtEvap(1, 2, 5, 2) = "80" : TxtEvap(1, 2, 5, 3) = "50 cm" : TxtEvap(1, 2, 5, 4) = "3" : TxtEvap(1, 2, 5, 5) = "18900"
            ArrEvap(1, 2, 6) = 32 : TxtEvap(1, 2, 6, 0) = "HCE-538" : TxtEvap(1, 2, 6, 1) = "32.5" : TxtEvap(1, 2, 6, 2) = "100" : TxtEvap(1, 2, 6, 3) = "50 cm" : TxtEvap(1, 2, 6, 4) = "3" : TxtEvap(1, 2, 6, 5) = "21500"
            ArrEvap(1, 2, 7) = 39.5 : TxtEvap(1, 2, 7, 0) = "HCE-539" : TxtEvap(1, 2, 7, 1) = "39.5" : TxtEvap(1, 2, 7, 2) = "132" : TxtEvap(1, 2, 7, 3) = "50 cm" : TxtEvap(1, 2, 7, 4) = "3" : TxtEvap(1, 2, 7, 5) = "20100"
            ArrEvap(1, 2, 8) = 43.5 : TxtEvap(1, 2, 8, 0) = "HCE-548" : TxtEvap(1, 2, 8, 1) = "43.5" : TxtEvap(1, 2, 8, 2) = "132" : TxtEvap(1, 2, 8, 3) = "50 cm" : TxtEvap(1, 2, 8, 4) = "4" : TxtEvap(1, 2, 8, 5) = "28600"
            ArrEvap(1, 2, 9) = 52.1 : TxtEvap(1, 2, 9, 0) = "HCE-549" : TxtEvap(1, 2, 9, 1) = "52.1" : TxtEvap(1, 2, 9, 2) = "176" : TxtEvap(1, 2, 9, 3) = "50 cm" : TxtEvap(1, 2, 9, 4) = "4" : TxtEvap(1, 2, 9, 5) = "26800"
            ArrEvap(1, 3, 0) = 20.4 : TxtEvap(1, 3, 0, 0) = "HCE-6110" : TxtEvap(1, 3, 0, 1) = "20.4" : TxtEvap(1, 3, 0, 2) = "62" : TxtEvap(1, 3, 0, 3) = "63 cm" : TxtEvap(1, 3, 0, 4) = "1" : TxtEvap(1, 3, 0, 5) = "14500"
            ArrEvap(1, 3, 1) = 25 : TxtEvap(1, 3, 1, 0) = "HCE-6111" : TxtEvap(1, 3, 1, 1) = "25" : TxtEvap(1, 3, 1, 2) = "82" : TxtEvap(1, 3, 1, 3) = "63 cm" : TxtEvap(1, 3, 1, 4) = "1" : TxtEvap(1, 3, 1, 5) = "13900"
            ArrEvap(1, 3, 2) = 41.4 : TxtEvap(1, 3, 2, 0) = "HCE-6210" : TxtEvap(1, 3, 2, 1) = "41.4" : TxtEvap(1, 3, 2, 2) = "124" : TxtEvap(1, 3, 2, 3) = "63 cm" : TxtEvap(1, 3, 2, 4) = "2" : TxtEvap(1, 3, 2, 5) = "29000"
            ArrEvap(1, 3, 3) = 50.2 : TxtEvap(1, 3, 3, 0) = "HCE-6211" : TxtEvap(1, 3, 3, 1) = "50.2" : TxtEvap(1, 3, 3, 2) = "165" : TxtEvap(1, 3, 3, 3) = "63 cm" : TxtEvap(1, 3, 3, 4) = "2" : TxtEvap(1, 3, 3, 5) = "27800"
            ArrEvap(1, 3, 4) = 63 : TxtEvap(1, 3, 4, 0) = "HCE-6310" : TxtEvap(1, 3, 4, 1) = "63" : TxtEvap(1, 3, 4, 2) = "186" : TxtEvap(1, 3, 4, 3) = "63 cm" : TxtEvap(1, 3, 4, 4) = "3" : TxtEvap(1, 3, 4, 5) = "43500"
            ArrEvap(1, 3, 5) = 76.1 : TxtEvap(1, 3, 5, 0) = "HCE-6311" : TxtEvap(1, 3, 5, 1) = "76.1" : TxtEvap(1, 3, 5, 2) = "247" : TxtEvap(1, 3, 5, 3) = "63 cm" : TxtEvap(1, 3, 5, 4) = "3" : TxtEvap(1, 3, 5, 5) = "41700"
            ArrEvap(1, 3, 6) = 83 : TxtEvap(1, 3, 6, 0) = "HCE-6410" : TxtEvap(1, 3, 6, 1) = "83" : TxtEvap(1, 3, 6, 2) = "247" : TxtEvap(1, 3, 6, 3) = "63 cm" : TxtEvap(1, 3, 6, 4) = "4" : TxtEvap(1, 3, 6, 5) = "58000"
            ArrEvap(1, 3, 7) = 102 : TxtEvap(1, 3, 7, 0) = "HCE-6411" : TxtEvap(1, 3, 7, 1) = "102" : TxtEvap(1, 3, 7, 2) = "330" : TxtEvap(1, 3, 7, 3) = "63 cm" : TxtEvap(1, 3, 7, 4) = "4" : TxtEvap(1, 3, 7, 5) = "55600"

            ' Series 2 has no size group 0 rows here; it fills slots 0 to 7 in groups 1 and 3 and
            ' 0 to 9 in group 2. The search still scans group 0, reading whatever those slots
            ' already hold.
            ArrEvap(2, 1, 0) = 3 : TxtEvap(2, 1, 0, 0) = "HCF-413" : TxtEvap(2, 1, 0, 1) = "3" : TxtEvap(2, 1, 0, 2) = "8" : TxtEvap(2, 1, 0, 3) = "42 cm" : TxtEvap(2, 1, 0, 4) = "1" : TxtEvap(2, 1, 0, 5) = "3850"
            ArrEvap(2, 1, 1) = 3.9 : TxtEvap(2, 1, 1, 0) = "HCF-414" : TxtEvap(2, 1, 1, 1) = "3.5" : TxtEvap(2, 1, 1, 2) = "10" : TxtEvap(2, 1, 1, 3) = "42 cm" : TxtEvap(2, 1, 1, 4) = "1" : TxtEvap(2, 1, 1, 5) = "3630"
            ArrEvap(2, 1, 2) = 4.8 : TxtEvap(2, 1, 2, 0) = "HCF-415" : TxtEvap(2, 1, 2, 1) = "4.8" : TxtEvap(2, 1, 2, 2) = "15" : TxtEvap(2, 1, 2, 3) = "42 cm" : TxtEvap(2, 1, 2, 4) = "1" : TxtEvap(2, 1, 2, 5) = "3410"
            ArrEvap(2, 1, 3) = 6 : TxtEvap(2, 1, 3, 0) = "HCF-423" : TxtEvap(2, 1, 3, 1) = "6" : TxtEvap(2, 1, 3, 2) = "15" : TxtEvap(2, 1, 3, 3) = "42 cm" : TxtEvap(2, 1, 3, 4) = "2" : TxtEvap(2, 1, 3, 5) = "7700"
            ArrEvap(2, 1, 4) = 7.3 : TxtEvap(2, 1, 4, 0) = "HCF-424" : TxtEvap(2, 1, 4, 1) = "7" : TxtEvap(2, 1, 4, 2) = "20" : TxtEvap(2, 1, 4, 3) = "42 cm" : TxtEvap(2, 1, 4, 4) = "2" : TxtEvap(2, 1, 4, 5) = "7260"
            ArrEvap(2, 1, 5) = 9.4 : TxtEvap(2, 1, 5, 0) = "HCF-425" : TxtEvap(2, 1, 5, 1) = "9.4" : TxtEvap(2, 1, 5, 2) = "30" : TxtEvap(2, 1, 5, 3) = "42 cm" : TxtEvap(2, 1, 5, 4) = "2" : TxtEvap(2, 1, 5, 5) = "6820"
            ArrEvap(2, 1, 6) = 10.5 : TxtEvap(2, 1, 6, 0) = "HCF-434" : TxtEvap(2, 1, 6, 1) = "10.5" : TxtEvap(2, 1, 6, 2) = "30" : TxtEvap(2, 1, 6, 3) = "42 cm" : TxtEvap(2, 1, 6, 4) = "3" : TxtEvap(2, 1, 6, 5) = "10890"
            ArrEvap(2, 1, 7) = 14.2 : TxtEvap(2, 1, 7, 0) = "HCF-435" : TxtEvap(2, 1, 7, 1) = "14.2" : TxtEvap(2, 1, 7, 2) = "45" : TxtEvap(2, 1, 7, 3) = "42 cm" : TxtEvap(2, 1, 7, 4) = "3" : TxtEvap(2, 1, 7, 5) = "10230"
            ArrEvap(2, 2, 0) = 9.3 : TxtEvap(2, 2, 0, 0) = "HCF-518" : TxtEvap(2, 2, 0, 1) = "9.3" : TxtEvap(2, 2, 0, 2) = "25" : TxtEvap(2, 2, 0, 3) = "50 cm" : TxtEvap(2, 2, 0, 4) = "1" : TxtEvap(2, 2, 0, 5) = "7600"
            ArrEvap(2, 2, 1) = 11.3 : TxtEvap(2, 2, 1, 0) = "HCF-519" : TxtEvap(2, 2, 1, 1) = "11.3" : TxtEvap(2, 2, 1, 2) = "33" : TxtEvap(2, 2, 1, 3) = "50 cm" : TxtEvap(2, 2, 1, 4) = "1" : TxtEvap(2, 2, 1, 5) = "7150"
            ArrEvap(2, 2, 2) = 13.3 : TxtEvap(2, 2, 2, 0) = "HCF-527" : TxtEvap(2, 2, 2, 1) = "13.3" : TxtEvap(2, 2, 2, 2) = "33" : TxtEvap(2, 2, 2, 3) = "50 cm" : TxtEvap(2, 2, 2, 4) = "2" : TxtEvap(2, 2, 2, 5) = "16000"
            ArrEvap(2, 2, 3) = 18.8 : TxtEvap(2, 2, 3, 0) = "HCF-528" : TxtEvap(2, 2, 3, 1) = "18.8" : TxtEvap(2, 2, 3, 2) = "50" : TxtEvap(2, 2, 3, 3) = "50 cm" : TxtEvap(2, 2, 3, 4) = "2" : TxtEvap(2, 2, 3, 5) = "15200"
            ArrEvap(2, 2, 4) = 22.8 : TxtEvap(2, 2, 4, 0) = "HCF-529" : TxtEvap(2, 2, 4, 1) = "22.8" : TxtEvap(2, 2, 4, 2) = "66" : TxtEvap(2, 2, 4, 3) = "50 cm" : TxtEvap(2, 2, 4, 4) = "2" : TxtEvap(2, 2, 4, 5) = "14300"
            ArrEvap(2, 2, 5) = 25 : TxtEvap(2, 2, 5, 0) = "HCF-535" : TxtEvap(2, 2, 5, 1) = "25" : TxtEvap(2, 2, 5, 2) = "60" : TxtEvap(2, 2, 5, 3) = "50 cm" : TxtEvap(2, 2, 5, 4) = "3" : TxtEvap(2, 2, 5, 5) = "19900"
            ArrEvap(2, 2, 6) = 28.3 : TxtEvap(2, 2, 6, 0) = "HCF-538" : TxtEvap(2, 2, 6, 1) = "28.3" : TxtEvap(2, 2, 6, 2) = "74" : TxtEvap(2, 2, 6, 3) = "50 cm" : TxtEvap(2, 2, 6, 4) = "3" : TxtEvap(2, 2, 6, 5) = "22800"
            ArrEvap(2, 2, 7) = 35 : TxtEvap(2, 2, 7, 0) = "HCF-539" : TxtEvap(2, 2, 7, 1) = "35" : TxtEvap(2, 2, 7, 2) = "100" : TxtEvap(2, 2, 7, 3) = "50 cm" : TxtEvap(2, 2, 7, 4) = "3" : TxtEvap(2, 2, 7, 5) = "21400"
            ArrEvap(2, 2, 8) = 37.5 : TxtEvap(2, 2, 8, 0) = "HCF-548" : TxtEvap(2, 2, 8, 1) = "37.5" : TxtEvap(2, 2, 8, 2) = "100" : TxtEvap(2, 2, 8, 3) = "50 cm" : TxtEvap(2, 2, 8, 4) = "4" : TxtEvap(2, 2, 8, 5) = "30400"
            ArrEvap(2, 2, 9) = 46.5 : TxtEvap(2, 2, 9, 0) = "HCF-549" : TxtEvap(2, 2, 9, 1) = "46.5" : TxtEvap(2, 2, 9, 2) = "132" : TxtEvap(2, 2, 9, 3) = "50 cm" : TxtEvap(2, 2, 9, 4) = "4" : TxtEvap(2, 2, 9, 5) = "28600"
            ArrEvap(2, 3, 0) = 17.7 : TxtEvap(2, 3, 0, 0) = "HCF-6110" : TxtEvap(2, 3, 0, 1) = "17.7" : TxtEvap(2, 3, 0, 2) = "46" : TxtEvap(2, 3, 0, 3) = "63 cm" : TxtEvap(2, 3, 0, 4) = "1" : TxtEvap(2, 3, 0, 5) = "15250"
            ArrEvap(2, 3, 1) = 22 : TxtEvap(2, 3, 1, 0) = "HCF-6111" : TxtEvap(2, 3, 1, 1) = "22" : TxtEvap(2, 3, 1, 2) = "62" : TxtEvap(2, 3, 1, 3) = "63 cm" : TxtEvap(2, 3, 1, 4) = "1" : TxtEvap(2, 3, 1, 5) = "14600"
            ArrEvap(2, 3, 2) = 36 : TxtEvap(2, 3, 2, 0) = "HCF-6210" : TxtEvap(2, 3, 2, 1) = "36" : TxtEvap(2, 3, 2, 2) = "93" : TxtEvap(2, 3, 2, 3) = "63 cm" : TxtEvap(2, 3, 2, 4) = "2" : TxtEvap(2, 3, 2, 5) = "30500"
            ArrEvap(2, 3, 3) = 44.7 : TxtEvap(2, 3, 3, 0) = "HCF-6211" : TxtEvap(2, 3, 3, 1) = "44.7" : TxtEvap(2, 3, 3, 2) = "124" : TxtEvap(2, 3, 3, 3) = "63 cm" : TxtEvap(2, 3, 3, 4) = "2" : TxtEvap(2, 3, 3, 5) = "29200"
            ArrEvap(2, 3, 4) = 54.3 : TxtEvap(2, 3, 4, 0) = "HCF-6310" : TxtEvap(2, 3, 4, 1) = "54.3" : TxtEvap(2, 3, 4, 2) = "140" : TxtEvap(2, 3, 4, 3) = "63 cm" : TxtEvap(2, 3, 4, 4) = "3" : TxtEvap(2, 3, 4, 5) = "45750"
            ArrEvap(2, 3, 5) = 67.8 : TxtEvap(2, 3, 5, 0) = "HCF-6311" : TxtEvap(2, 3, 5, 1) = "67.8" : TxtEvap(2, 3, 5, 2) = "185" : TxtEvap(2, 3, 5, 3) = "63 cm" : TxtEvap(2, 3, 5, 4) = "3" : TxtEvap(2, 3, 5, 5) = "43800"
            ArrEvap(2, 3, 6) = 73 : TxtEvap(2, 3, 6, 0) = "HCF-6410" : TxtEvap(2, 3, 6, 1) = "73" : TxtEvap(2, 3, 6, 2) = "185" : TxtEvap(2, 3, 6, 3) = "63 cm" : TxtEvap(2, 3, 6, 4) = "4" : TxtEvap(2, 3, 6, 5) = "61000"
            ArrEvap(2, 3, 7) = 91 : TxtEvap(2, 3, 7, 0) = "HCF-6411" : TxtEvap(2, 3, 7, 1) = "91" : TxtEvap(2, 3, 7, 2) = "247" : TxtEvap(2, 3, 7, 3) = "63 cm" : TxtEvap(2, 3, 7, 4) = "4" : TxtEvap(2, 3, 7, 5) = "58400"


            ' Series 3 starts at size group 2, with slots 0 to 9 there and 0 to 7 in group 3;
            ' groups 0 and 1 are still scanned by the search loop below.
            ArrEvap(3, 2, 0) = 8.5 : TxtEvap(3, 2, 0, 0) = "HCT-518" : TxtEvap(3, 2, 0, 1) = "8.5" : TxtEvap(3, 2, 0, 2) = "20" : TxtEvap(3, 2, 0, 3) = "50 cm" : TxtEvap(3, 2, 0, 4) = "1" : TxtEvap(3, 2, 0, 5) = "8000"
            ArrEvap(3, 2, 1) = 10.4 : TxtEvap(3, 2, 1, 0) = "HCT-519" : TxtEvap(3, 2, 1, 1) = "10.4" : TxtEvap(3, 2, 1, 2) = "25" : TxtEvap(3, 2, 1, 3) = "50 cm" : TxtEvap(3, 2, 1, 4) = "1" : TxtEvap(3, 2, 1, 5) = "7600"
            ArrEvap(3, 2, 2) = 12 : TxtEvap(3, 2, 2, 0) = "HCT-527" : TxtEvap(3, 2, 2, 1) = "12" : TxtEvap(3, 2, 2, 2) = "25" : TxtEvap(3, 2, 2, 3) = "50 cm" : TxtEvap(3, 2, 2, 4) = "2" : TxtEvap(3, 2, 2, 5) = "17000"
            ArrEvap(3, 2, 3) = 17.3 : TxtEvap(3, 2, 3, 0) = "HCT-528" : TxtEvap(3, 2, 3, 1) = "17.3" : TxtEvap(3, 2, 3, 2) = "38" : TxtEvap(3, 2, 3, 3) = "50 cm" : TxtEvap(3, 2, 3, 4) = "2" : TxtEvap(3, 2, 3, 5) = "16000"
            ArrEvap(3, 2, 4) = 21 : TxtEvap(3, 2, 4, 0) = "HCT-529" : TxtEvap(3, 2, 4, 1) = "21" : TxtEvap(3, 2, 4, 2) = "50" : TxtEvap(3, 2, 4, 3) = "50 cm" : TxtEvap(3, 2, 4, 4) = "2" : TxtEvap(3, 2, 4, 5) = "15200"
            ArrEvap(3, 2, 5) = 23 : TxtEvap(3, 2, 5, 0) = "HCT-535" : TxtEvap(3, 2, 5, 1) = "23" : TxtEvap(3, 2, 5, 2) = "45" : TxtEvap(3, 2, 5, 3) = "50 cm" : TxtEvap(3, 2, 5, 4) = "3" : TxtEvap(3, 2, 5, 5) = "21100"
            ArrEvap(3, 2, 6) = 26 : TxtEvap(3, 2, 6, 0) = "HCT-538" : TxtEvap(3, 2, 6, 1) = "26" : TxtEvap(3, 2, 6, 2) = "56" : TxtEvap(3, 2, 6, 3) = "50 cm" : TxtEvap(3, 2, 6, 4) = "3" : TxtEvap(3, 2, 6, 5) = "24000"
            ArrEvap(3, 2, 7) = 32 : TxtEvap(3, 2, 7, 0) = "HCT-539" : TxtEvap(3, 2, 7, 1) = "32" : TxtEvap(3, 2, 7, 2) = "75" : TxtEvap(3, 2, 7, 3) = "50 cm" : TxtEvap(3, 2, 7, 4) = "3" : TxtEvap(3, 2, 7, 5) = "22800"
            ArrEvap(3, 2, 8) = 34.6 : TxtEvap(3, 2, 8, 0) = "HCT-548" : TxtEvap(3, 2, 8, 1) = "34.6" : TxtEvap(3, 2, 8, 2) = "75" : TxtEvap(3, 2, 8, 3) = "50 cm" : TxtEvap(3, 2, 8, 4) = "4" : TxtEvap(3, 2, 8, 5) = "32000"
            ArrEvap(3, 2, 9) = 42.5 : TxtEvap(3, 2, 9, 0) = "HCT-549" : TxtEvap(3, 2, 9, 1) = "42.5" : TxtEvap(3, 2, 9, 2) = "100" : TxtEvap(3, 2, 9, 3) = "50 cm" : TxtEvap(3, 2, 9, 4) = "4" : TxtEvap(3, 2, 9, 5) = "30400"
            ArrEvap(3, 3, 0) = 16 : TxtEvap(3, 3, 0, 0) = "HCT-6110" : TxtEvap(3, 3, 0, 1) = "16" : TxtEvap(3, 3, 0, 2) = "35" : TxtEvap(3, 3, 0, 3) = "63 cm" : TxtEvap(3, 3, 0, 4) = "1" : TxtEvap(3, 3, 0, 5) = "16500"
            ArrEvap(3, 3, 1) = 20 : TxtEvap(3, 3, 1, 0) = "HCT-6111" : TxtEvap(3, 3, 1, 1) = "20" : TxtEvap(3, 3, 1, 2) = "47" : TxtEvap(3, 3, 1, 3) = "63 cm" : TxtEvap(3, 3, 1, 4) = "1" : TxtEvap(3, 3, 1, 5) = "15900"
            ArrEvap(3, 3, 2) = 32 : TxtEvap(3, 3, 2, 0) = "HCT-6210" : TxtEvap(3, 3, 2, 1) = "32" : TxtEvap(3, 3, 2, 2) = "70" : TxtEvap(3, 3, 2, 3) = "63 cm" : TxtEvap(3, 3, 2, 4) = "2" : TxtEvap(3, 3, 2, 5) = "33000"
            ArrEvap(3, 3, 3) = 41 : TxtEvap(3, 3, 3, 0) = "HCT-6211" : TxtEvap(3, 3, 3, 1) = "41" : TxtEvap(3, 3, 3, 2) = "94" : TxtEvap(3, 3, 3, 3) = "63 cm" : TxtEvap(3, 3, 3, 4) = "2" : TxtEvap(3, 3, 3, 5) = "31800"
            ArrEvap(3, 3, 4) = 49 : TxtEvap(3, 3, 4, 0) = "HCT-6310" : TxtEvap(3, 3, 4, 1) = "49" : TxtEvap(3, 3, 4, 2) = "105" : TxtEvap(3, 3, 4, 3) = "63 cm" : TxtEvap(3, 3, 4, 4) = "3" : TxtEvap(3, 3, 4, 5) = "49500"
            ArrEvap(3, 3, 5) = 62.5 : TxtEvap(3, 3, 5, 0) = "HCT-6311" : TxtEvap(3, 3, 5, 1) = "62.5" : TxtEvap(3, 3, 5, 2) = "140" : TxtEvap(3, 3, 5, 3) = "63 cm" : TxtEvap(3, 3, 5, 4) = "3" : TxtEvap(3, 3, 5, 5) = "47700"
            ArrEvap(3, 3, 6) = 67 : TxtEvap(3, 3, 6, 0) = "HCT-6410" : TxtEvap(3, 3, 6, 1) = "67" : TxtEvap(3, 3, 6, 2) = "140" : TxtEvap(3, 3, 6, 3) = "63 cm" : TxtEvap(3, 3, 6, 4) = "4" : TxtEvap(3, 3, 6, 5) = "66000"
            ArrEvap(3, 3, 7) = 84 : TxtEvap(3, 3, 7, 0) = "HCT-6411" : TxtEvap(3, 3, 7, 1) = "84" : TxtEvap(3, 3, 7, 2) = "186" : TxtEvap(3, 3, 7, 3) = "63 cm" : TxtEvap(3, 3, 7, 4) = "4" : TxtEvap(3, 3, 7, 5) = "63600"

            ' The results form's colour and the call to khali come before the search, so both
            ' happen ahead of every Por call made below.
            FrmJavabEN.BackColor = Color.LightGoldenrodYellow
            khali()
            Dim x As Integer
            ' SelectedIndex is -1 when no unit is chosen; no case matches then, and FUnit keeps
            ' whatever value it held before, since nothing here resets it.
            x = CmbxEkW.SelectedIndex

            Select Case x
                Case 0
                    FUnit = 1
                Case 1
                    FUnit = 860
                Case 2
                    FUnit = 3413
                Case 3
                    FUnit = 0.284
            End Select

            ' Dividing by FUnit scales the entry; index 0 leaves it as typed. With unit index 1 an
            ' entry of 8600 gives 8600 / 860 = 10, and with index 3 an entry of 2.84 gives 2.84 /
            ' 0.284 = 10.
            Capacity = Val(TxtCapEvap.Text) / FUnit
            ' CInt rounds to the nearest whole number, with halves going to the even neighbour, so
            ' 6.4 gives 6, 6.5 gives 6 and 7.5 gives 8. Because the entry passed the 5-to-10
            ' check, DT ends up a whole number from 5 to 10.
            DT = CInt(Val(TxtDTEvap.Text))
            ' ET is not range-checked and goes straight into the polynomials, so any value,
            ' including 0 from non-numeric text, yields a factor.
            ET = Val(TxtTEvap.Text)


            ' a is the first catalogue index and comes from four separate checks. If none is
            ' checked it keeps its previous value; if several were checked, the last one tested
            ' wins.
            If RbtnA.Checked = True Then
                a = 0
            End If
            If RbtnE.Checked = True Then
                a = 1
            End If
            If RbtnF.Checked = True Then
                a = 2
            End If
            If RbtnT.Checked = True Then
                a = 3
            End If

            ' g and h hold the correction factors for the whole ΔT below and above a fractional
            ' one; Low and High are those two ΔT values.
            Dim FEt, g, h As Double
            Dim Low, High As Double


            ' Each whole ΔT from 5 to 10 has its own fifth-degree polynomial in ET. At ET = 0 only
            ' the constant term is left, so FEt is 0.7119 for ΔT 5 and 1.604 for ΔT 10. At ET =
            ' -10 with ΔT 5 the terms sum to about 0.557.
            If DT = Int(DT) Then
                Select Case DT
                    Case 5
                        ' The same six coefficient sets appear again in the two Select blocks
                        ' below for g and h. A change to one curve has to be made in all three
                        ' places, or whole and fractional ΔT will use different curves.
                        FEt = 0.00000000984 * (ET ^ 5) + 0.000001257 * (ET ^ 4) + 0.00006344 * (ET ^ 3) + 0.00167 * (ET ^ 2) + 0.02698 * ET + 0.7119
                    Case 6
                        FEt = 0.00000001682 * (ET ^ 5) + 0.000002171 * (ET ^ 4) + 0.0001064 * (ET ^ 3) + 0.002555 * (ET ^ 2) + 0.03532 * ET + 0.8708
                    Case 7
                        FEt = 0.00000003189 * (ET ^ 5) + 0.000003838 * (ET ^ 4) + 0.0001737 * (ET ^ 3) + 0.003854 * (ET ^ 2) + 0.04987 * ET + 1.093
                    Case 8
                        FEt = 0.00000001538 * (ET ^ 5) + 0.00000214 * (ET ^ 4) + 0.0001145 * (ET ^ 3) + 0.003072 * (ET ^ 2) + 0.0481 * ET + 1.245
                    Case 9
                        FEt = 0.00000002164 * (ET ^ 5) + 0.000002877 * (ET ^ 4) + 0.0001468 * (ET ^ 3) + 0.003746 * (ET ^ 2) + 0.05549 * ET + 1.416
                    Case 10
                        FEt = 0.00000002759 * (ET ^ 5) + 0.000003573 * (ET ^ 4) + 0.0001765 * (ET ^ 3) + 0.004363 * (ET ^ 2) + 0.06317 * ET + 1.604
                    Case Else
                End Select
            Else
                ' For a fractional ΔT, Low and High are the whole values on either side; for example,
                ' 6.3 gives 6 and 7.
                Low = Int(DT)
                High = Int(DT) + 1
                ' Each Case Else here is empty, so a Low or High outside 5 to 10 leaves g or h at
                ' 0, the starting value of a local Double.
                Select Case Low

                    Case 5
                        g = 0.00000000984 * (ET ^ 5) + 0.000001257 * (ET ^ 4) + 0.00006344 * (ET ^ 3) + 0.00167 * (ET ^ 2) + 0.02698 * ET + 0.7119
                    Case 6
                        g = 0.00000001682 * (ET ^ 5) + 0.000002171 * (ET ^ 4) + 0.0001064 * (ET ^ 3) + 0.002555 * (ET ^ 2) + 0.03532 * ET + 0.8708
                    Case 7
                        g = 0.00000003189 * (ET ^ 5) + 0.000003838 * (ET ^ 4) + 0.0001737 * (ET ^ 3) + 0.003854 * (ET ^ 2) + 0.04987 * ET + 1.093
                    Case 8
                        g = 0.00000001538 * (ET ^ 5) + 0.00000214 * (ET ^ 4) + 0.0001145 * (ET ^ 3) + 0.003072 * (ET ^ 2) + 0.0481 * ET + 1.245
                    Case 9
                        g = 0.00000002164 * (ET ^ 5) + 0.000002877 * (ET ^ 4) + 0.0001468 * (ET ^ 3) + 0.003746 * (ET ^ 2) + 0.05549 * ET + 1.416
                    Case 10
                        g = 0.00000002759 * (ET ^ 5) + 0.000003573 * (ET ^ 4) + 0.0001765 * (ET ^ 3) + 0.004363 * (ET ^ 2) + 0.06317 * ET + 1.604
                    Case Else
                End Select

                Select Case High

                    Case 5
                        h = 0.00000000984 * (ET ^ 5) + 0.000001257 * (ET ^ 4) + 0.00006344 * (ET ^ 3) + 0.00167 * (ET ^ 2) + 0.02698 * ET + 0.7119
                    Case 6
                        h = 0.00000001682 * (ET ^ 5) + 0.000002171 * (ET ^ 4) + 0.0001064 * (ET ^ 3) + 0.002555 * (ET ^ 2) + 0.03532 * ET + 0.8708
                    Case 7
                        h = 0.00000003189 * (ET ^ 5) + 0.000003838 * (ET ^ 4) + 0.0001737 * (ET ^ 3) + 0.003854 * (ET ^ 2) + 0.04987 * ET + 1.093
                    Case 8
                        h = 0.00000001538 * (ET ^ 5) + 0.00000214 * (ET ^ 4) + 0.0001145 * (ET ^ 3) + 0.003072 * (ET ^ 2) + 0.0481 * ET + 1.245
                    Case 9
                        h = 0.00000002164 * (ET ^ 5) + 0.000002877 * (ET ^ 4) + 0.0001468 * (ET ^ 3) + 0.003746 * (ET ^ 2) + 0.05549 * ET + 1.416
                    Case 10
                        h = 0.00000002759 * (ET ^ 5) + 0.000003573 * (ET ^ 4) + 0.0001765 * (ET ^ 3) + 0.004363 * (ET ^ 2) + 0.06317 * ET + 1.604
                    Case Else
                End Select

                ' The two curves are weighted equally whatever the fraction. At ET = 0 with Low 6
                ' and High 7, FEt = (0.8708 + 1.093) / 2 = 0.9819, whether the ΔT was 6.1 or 6.9.
                FEt = (g + h) / 2
            End If


            Dim y As Integer
            y = CmbxRef.SelectedIndex
            ' FRef divides the catalogue capacity, so index 1 lowers it by about 3% and index 2
            ' raises it by about 5%. An index past 2 matches no case and leaves FRef as it was.
            Select Case y
                Case 0
                    FRef = 1
                Case 1
                    FRef = 1.03
                Case 2
                    FRef = 0.95
            End Select


            ' Each size group is searched on its own, so up to two models per group, and at most
            ' eight in all, are passed to Por.
            Dim sizeIndex, modelIndex, nextIndex As Integer
            For sizeIndex = 0 To 3
                ' Slots are tried in index order and the first one that fits wins. Among the slots
                ' filled above, capacities rise with the slot, so that is the smallest fitting
                ' model of the group.
                For modelIndex = 0 To 9

                    ' The catalogue value is multiplied by FEt and divided by FRef. For example,
                    ' HCA-331's 10.1 with FEt 0.7119 and FRef 0.95 gives 10.1 × 0.7119 / 0.95 ≈
                    ' 7.57.
                    EvapCap = ArrEvap(a, sizeIndex, modelIndex) * FEt / FRef

                    ' Both bounds are strict and scale with the requirement: for Capacity 10 a
                    ' model must give more than 9.5 and less than 13, so slight undersizing is
                    ' accepted. At ET 0 and ΔT 7 (FEt 1.093), with series 0 and refrigerant index
                    ' 0, group 1 gives 9.18 for slot 3 and 11.26 for slot 4, so slot 4 is the
                    ' first pick.
                    If EvapCap > Capacity * 0.95 And EvapCap < Capacity * 1.3 Then
                        ' b and c, together with a set earlier, are the indices in place when Por
                        ' is called below.
                        b = sizeIndex : c = modelIndex
                        ' Exit For leaves modelIndex on the hit; without it the loop would run on,
                        ' and modelIndex would end at 10 with b and c possibly set to a later
                        ' slot.
                        Exit For
                    End If
                Next

                ' When a For loop runs to its end, the counter is left one past the limit, here
                ' 10. This case therefore fires only when Exit For was taken, that is, only when a
                ' model was found.
                Select Case modelIndex
                    Case 0 To 9
                        Call Por()
                End Select

                ' The second search starts after the first pick, so it can only choose a later
                ' slot. If the first search found nothing, modelIndex is 10 and the range 11 To 9
                ' runs no passes; if the first pick was slot 9, 10 To 9 likewise runs none.
                For nextIndex = modelIndex + 1 To 9
                    EvapCap = ArrEvap(a, sizeIndex, nextIndex) * FEt / FRef
                    ' This window lies higher, above the requirement and below one and a half
                    ' times it. In the example above, slot 5 gives 12.3 × 1.093 ≈ 13.44, inside 10
                    ' to 15, so it becomes the group's second pick.
                    If EvapCap > Capacity * 1.0 And EvapCap < Capacity * 1.5 Then
                        b = sizeIndex : c = nextIndex
                        Exit For
                    End If
                Next

                ' nextIndex is 11 when the loop ran no passes and 10 when it ran out without a
                ' hit, so Por is called here only for a real second pick.
                Select Case nextIndex
                    Case 0 To 9
                        Call Por()
                End Select
            Next

            ' The header image follows the same four radio buttons that chose a, so the series
            ' pictured matches the series searched.
            FrmJavabEN.PicTitr.Image = My.Resources.TitrEvap
            FrmJavabEN.PicAks.Image = My.Resources.CYRERIO_0007
            If RbtnA.Checked = True Then
                FrmJavabEN.PicHeader.Image = My.Resources.HCAE
            End If
            If RbtnE.Checked = True Then
                FrmJavabEN.PicHeader.Image = My.Resources.HCEE
            End If
            If RbtnF.Checked = True Then
                FrmJavabEN.PicHeader.Image = My.Resources.HCFE
            End If
            If RbtnT.Checked = True Then
                FrmJavabEN.PicHeader.Image = My.Resources.HCTE
            End If
            ' The results show four labelled values: capacity in box 1, temperature in box 2, ΔT
            ' in box 4 and refrigerant in box 5. Boxes 3 and 6 and their labels are hidden, and
            ' box 4 is made visible.
            FrmJavabEN.Txt3.Visible = False
            FrmJavabEN.Label3.Visible = False
            FrmJavabEN.Txt4.Visible = True
            FrmJavabEN.Label4.Visible = True
            FrmJavabEN.Txt6.Visible = False
            FrmJavabEN.Label6.Visible = False
            Dim pfont As Font
            ' Label4 takes Txt1's font, so the ΔT caption is drawn in the same font as the first
            ' value box.
            pfont = FrmJavabEN.Txt1.Font
            FrmJavabEN.Label4.Font = pfont
            ' Captions are written on each run rather than left to the designer, so the form shows
            ' this wording whatever it held before.
            FrmJavabEN.Label1.Text = "Required Capacity:"
            ' Built from the converted Capacity, which is in kW.
            FrmJavabEN.Txt1.Text = Str(Capacity) + " " + "kW"
            FrmJavabEN.Label2.Text = "Evaporating Temperature:"
            ' Str puts a leading space before a non-negative number and always uses a period as
            ' the decimal point, so 5 shows as " 5 ˚ C" and -10 as "-10 ˚ C".
            FrmJavabEN.Txt2.Text = Str(Val(TxtTEvap.Text)) & " " + "˚ C"

            FrmJavabEN.Label4.Text = "ΔT:"
            ' The ΔT shown is the typed value read by Val, not the rounded DT used for the factor,
            ' so an entry of 6.4 displays as 6.4 while the curve for 6 was used.
            FrmJavabEN.Txt4.Text = Str(Val(TxtDTEvap.Text)) & " " + "˚ C"
            ' A refrigerant has been selected, as checked before the search, so SelectedItem is set.
            FrmJavabEN.Txt5.Text = CmbxRef.SelectedItem.ToString
            FrmJavabEN.BtnCond_Jav.Text = "Condenser Selection"
            FrmJavabEN.GrpJavab.ForeColor = Color.Olive
            ' Every box, including the hidden boxes 3 and 6, gets the same background colour set
            ' on the form before the search.
            FrmJavabEN.Txt1.BackColor = Color.LightGoldenrodYellow
            FrmJavabEN.Txt2.BackColor = Color.LightGoldenrodYellow
            FrmJavabEN.Txt3.BackColor = Color.LightGoldenrodYellow
            FrmJavabEN.Txt4.BackColor = Color.LightGoldenrodYellow
            FrmJavabEN.Txt5.BackColor = Color.LightGoldenrodYellow
            FrmJavabEN.Txt6.BackColor = Color.LightGoldenrodYellow
            ' Show displays the form without waiting, and this handler ends right after.
            ' BringToFront raises the form above the calculator if it was already open behind it.
            FrmJavabEN.Show()
            FrmJavabEN.BringToFront()
        End If

    End Sub

End Class
