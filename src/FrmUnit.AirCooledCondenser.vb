Partial Public Class FrmUnit
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Checks the compressor and refrigerant choices, reloads every capacity table, works out
    ''' HeatRej for the chosen compressor, then searches condenser family 0 and then family 1 for up
    ''' to two picks each. Each pick calls PorCond, with b holding the family and Me.c the row.
    ''' After the searches it fills FrmJavab's captions, images and text boxes from the same buttons
    ''' and shows it. The tables must be filled before HeatRej is read, and b and Me.c must be set
    ''' before each PorCond call.
    ''' </summary>
    Private Sub BtnCond_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCond.Click
        ' The compressor and the refrigerant are checked. When either is missing the method leaves
        ' before any table is filled or FrmJavab is touched.
        If CmbxCompMdl_Cond.Text = "" Then
            ' MsgBoxRight right-aligns the message text.
            MsgBox("لطفاً ابتدا نوع کمپرسور را انتخاب نمایید", MsgBoxStyle.MsgBoxRight, "انتخاب کمپرسور")
            ' This check comes first, so a click with neither a compressor nor a refrigerant
            ' chosen shows only this message. The refrigerant message appears on a later click,
            ' once a compressor is set.
            Exit Sub
        End If
        ' A ComboBox reports SelectedIndex -1 when no item is chosen. Passing this check means
        ' CmbxRef.SelectedItem is set when Txt5 reads it at the end, and the Select Case blocks
        ' below receive an index of 0 or more.
        If CmbxRef.SelectedIndex < 0 Then
            MsgBox("لطفاً مبرد را انتخاب نمایید", MsgBoxStyle.MsgBoxRight, "انتخاب مبرد")
            Exit Sub
        End If

        ' ArrCond is indexed (ambient, family, row) while TxtCond is indexed (family, row, field).
        ' The same family and row in both must describe the same condenser. Family 0 has rows 0 to
        ' 8, which the first two loops hard-code. In each row the value falls from ambient 0 to
        ' ambient 2. Each model has six display strings, fields 0 to 5.
        ArrCond(0, 0, 0) = 6.7 : ArrCond(1, 0, 0) = 5.5 : ArrCond(2, 0, 0) = 4.3 : TxtCond(0, 0, 0) = "HCS-4135" : TxtCond(0, 0, 1) = "7.1" : TxtCond(0, 0, 2) = "11" : TxtCond(0, 0, 3) = "42 cm" : TxtCond(0, 0, 4) = "1" : TxtCond(0, 0, 5) = "3900"
        ' Family 0 capacities rise from row 0 to row 8 in each of the three ambient columns, for
        ' example from 6.7 to 37.4 at ambient 0. The first qualifying row is therefore also the
        ' smallest qualifying capacity.
        ArrCond(0, 0, 1) = 8.5 : ArrCond(1, 0, 1) = 7 : ArrCond(2, 0, 1) = 5.5 : TxtCond(0, 1, 0) = "HCS-4140" : TxtCond(0, 1, 1) = "9" : TxtCond(0, 1, 2) = "17" : TxtCond(0, 1, 3) = "42 cm" : TxtCond(0, 1, 4) = "1" : TxtCond(0, 1, 5) = "3700"
        ArrCond(0, 0, 2) = 9.7 : ArrCond(1, 0, 2) = 8 : ArrCond(2, 0, 2) = 6.4 : TxtCond(0, 2, 0) = "HCS-4145" : TxtCond(0, 2, 1) = "10.1" : TxtCond(0, 2, 2) = "22" : TxtCond(0, 2, 3) = "42 cm" : TxtCond(0, 2, 4) = "1" : TxtCond(0, 2, 5) = "3500"
        ' From this row field 4 becomes "2", and field 5 is exactly double the single-unit row
        ' with the same last two digits: 7800 here is 2 times the 3900 of row 0. Rows 6 to 8 use
        ' "4" and four times those values.
        ArrCond(0, 0, 3) = 12.2 : ArrCond(1, 0, 3) = 10.5 : ArrCond(2, 0, 3) = 8.7 : TxtCond(0, 3, 0) = "HCS-4235" : TxtCond(0, 3, 1) = "14.2" : TxtCond(0, 3, 2) = "22" : TxtCond(0, 3, 3) = "42 cm" : TxtCond(0, 3, 4) = "2" : TxtCond(0, 3, 5) = "7800"
        ArrCond(0, 0, 4) = 16 : ArrCond(1, 0, 4) = 13.7 : ArrCond(2, 0, 4) = 11.2 : TxtCond(0, 4, 0) = "HCS-4240" : TxtCond(0, 4, 1) = "18.1" : TxtCond(0, 4, 2) = "34" : TxtCond(0, 4, 3) = "42 cm" : TxtCond(0, 4, 4) = "2" : TxtCond(0, 4, 5) = "7400"
        ArrCond(0, 0, 5) = 18.6 : ArrCond(1, 0, 5) = 15.7 : ArrCond(2, 0, 5) = 12.7 : TxtCond(0, 5, 0) = "HCS-4245" : TxtCond(0, 5, 1) = "20.4" : TxtCond(0, 5, 2) = "45" : TxtCond(0, 5, 3) = "42 cm" : TxtCond(0, 5, 4) = "2" : TxtCond(0, 5, 5) = "7000"
        ArrCond(0, 0, 6) = 24.8 : ArrCond(1, 0, 6) = 21.3 : ArrCond(2, 0, 6) = 17.5 : TxtCond(0, 6, 0) = "HCS-4435" : TxtCond(0, 6, 1) = "28.7" : TxtCond(0, 6, 2) = "45" : TxtCond(0, 6, 3) = "42 cm" : TxtCond(0, 6, 4) = "4" : TxtCond(0, 6, 5) = "15600"
        ArrCond(0, 0, 7) = 32.4 : ArrCond(1, 0, 7) = 27.6 : ArrCond(2, 0, 7) = 22.5 : TxtCond(0, 7, 0) = "HCS-4440" : TxtCond(0, 7, 1) = "36.3" : TxtCond(0, 7, 2) = "67" : TxtCond(0, 7, 3) = "42 cm" : TxtCond(0, 7, 4) = "4" : TxtCond(0, 7, 5) = "14800"
        ' In every family 0 row the digit after "HCS-4" in field 0 equals field 4 (1, 2 or 4), and
        ' field 3 is "42 cm" throughout. Family 1 below uses "50 cm".
        ArrCond(0, 0, 8) = 37.4 : ArrCond(1, 0, 8) = 31.6 : ArrCond(2, 0, 8) = 25.6 : TxtCond(0, 8, 0) = "HCS-4445" : TxtCond(0, 8, 1) = "40.8" : TxtCond(0, 8, 2) = "90" : TxtCond(0, 8, 3) = "42 cm" : TxtCond(0, 8, 4) = "4" : TxtCond(0, 8, 5) = "14000"

        ' Family 1 has rows 0 to 18, which the last two loops hard-code. Capacities are not in
        ' ascending order: row 11 is below row 10, and row 17 is below row 16. The searches take
        ' the first qualifying row by index, so row order sets the preference.
        ArrCond(0, 1, 0) = 11.9 : ArrCond(1, 1, 0) = 10.3 : ArrCond(2, 1, 0) = 8.5 : TxtCond(1, 0, 0) = "HCS-5155" : TxtCond(1, 0, 1) = "13.8" : TxtCond(1, 0, 2) = "22" : TxtCond(1, 0, 3) = "50 cm" : TxtCond(1, 0, 4) = "1" : TxtCond(1, 0, 5) = "7950" '5155
        ' Family 1 field 5 follows the same rule as family 0. The model endings 55, 60, 65 and 70
        ' have single-unit values 7950, 7650, 7350 and 6900, and field 5 is that value times field
        ' 4. Row 8, HCS-5360, holds 3 times 7650 = 22950.
        ArrCond(0, 1, 1) = 15.9 : ArrCond(1, 1, 1) = 13.5 : ArrCond(2, 1, 1) = 11 : TxtCond(1, 1, 0) = "HCS-5160" : TxtCond(1, 1, 1) = "18.1" : TxtCond(1, 1, 2) = "34" : TxtCond(1, 1, 3) = "50 cm" : TxtCond(1, 1, 4) = "1" : TxtCond(1, 1, 5) = "7650" '5160
        ArrCond(0, 1, 2) = 18.7 : ArrCond(1, 1, 2) = 15.8 : ArrCond(2, 1, 2) = 12.8 : TxtCond(1, 2, 0) = "HCS-5165" : TxtCond(1, 2, 1) = "21.4" : TxtCond(1, 2, 2) = "45" : TxtCond(1, 2, 3) = "50 cm" : TxtCond(1, 2, 4) = "1" : TxtCond(1, 2, 5) = "7350" '5165
        ArrCond(0, 1, 3) = 22 : ArrCond(1, 1, 3) = 18.4 : ArrCond(2, 1, 3) = 14.8 : TxtCond(1, 3, 0) = "HCS-5170" : TxtCond(1, 3, 1) = "26.2" : TxtCond(1, 3, 2) = "67" : TxtCond(1, 3, 3) = "50 cm" : TxtCond(1, 3, 4) = "1" : TxtCond(1, 3, 5) = "6900" '5170
        ' As in family 0, the digit after "HCS-5" equals field 4. It is 1 for rows 0 to 3, 2 for
        ' rows 4 to 7, 3 for rows 8 to 10, 4 for rows 11 to 13, 6 for rows 14 to 16, and 8 for
        ' rows 17 and 18. The trailing comment on each line repeats the digits of field 0.
        ArrCond(0, 1, 4) = 24.4 : ArrCond(1, 1, 4) = 20.9 : ArrCond(2, 1, 4) = 17.1 : TxtCond(1, 4, 0) = "HCS-5255" : TxtCond(1, 4, 1) = "28" : TxtCond(1, 4, 2) = "45" : TxtCond(1, 4, 3) = "50 cm" : TxtCond(1, 4, 4) = "2" : TxtCond(1, 4, 5) = "15900" '5255
        ArrCond(0, 1, 5) = 32.3 : ArrCond(1, 1, 5) = 27.4 : ArrCond(2, 1, 5) = 22.3 : TxtCond(1, 5, 0) = "HCS-5260" : TxtCond(1, 5, 1) = "36.5" : TxtCond(1, 5, 2) = "67" : TxtCond(1, 5, 3) = "50 cm" : TxtCond(1, 5, 4) = "2" : TxtCond(1, 5, 5) = "15300" '5260
        ArrCond(0, 1, 6) = 37.8 : ArrCond(1, 1, 6) = 31.9 : ArrCond(2, 1, 6) = 25.8 : TxtCond(1, 6, 0) = "HCS-5265" : TxtCond(1, 6, 1) = "43" : TxtCond(1, 6, 2) = "90" : TxtCond(1, 6, 3) = "50 cm" : TxtCond(1, 6, 4) = "2" : TxtCond(1, 6, 5) = "14700" '5265
        ArrCond(0, 1, 7) = 44.4 : ArrCond(1, 1, 7) = 37.1 : ArrCond(2, 1, 7) = 29.8 : TxtCond(1, 7, 0) = "HCS-5270" : TxtCond(1, 7, 1) = "52.6" : TxtCond(1, 7, 2) = "134" : TxtCond(1, 7, 3) = "50 cm" : TxtCond(1, 7, 4) = "2" : TxtCond(1, 7, 5) = "13800" '5270
        ArrCond(0, 1, 8) = 48.7 : ArrCond(1, 1, 8) = 41.4 : ArrCond(2, 1, 8) = 33.6 : TxtCond(1, 8, 0) = "HCS-5360" : TxtCond(1, 8, 1) = "55" : TxtCond(1, 8, 2) = "101" : TxtCond(1, 8, 3) = "50 cm" : TxtCond(1, 8, 4) = "3" : TxtCond(1, 8, 5) = "22950" '5360
        ArrCond(0, 1, 9) = 57.1 : ArrCond(1, 1, 9) = 48.1 : ArrCond(2, 1, 9) = 38.9 : TxtCond(1, 9, 0) = "HCS-5365" : TxtCond(1, 9, 1) = "65" : TxtCond(1, 9, 2) = "134" : TxtCond(1, 9, 3) = "50 cm" : TxtCond(1, 9, 4) = "3" : TxtCond(1, 9, 5) = "22050" '5365
        ArrCond(0, 1, 10) = 66.9 : ArrCond(1, 1, 10) = 55.8 : ArrCond(2, 1, 10) = 44.8 : TxtCond(1, 10, 0) = "HCS-5370" : TxtCond(1, 10, 1) = "79.4" : TxtCond(1, 10, 2) = "202" : TxtCond(1, 10, 3) = "50 cm" : TxtCond(1, 10, 4) = "3" : TxtCond(1, 10, 5) = "20700" '5370
        ' Because of this dip, the second pick can be smaller than the first. Take HeatRej 60, d
        ' 0.97, Zarib 1 and ambient 0. The first window (58.2, 78) skips row 9 at 57.1 and takes
        ' row 10 at 66.9. The second window (58.2, 90) then starts at row 11 and takes 64.5.
        ArrCond(0, 1, 11) = 64.5 : ArrCond(1, 1, 11) = 54.8 : ArrCond(2, 1, 11) = 44.6 : TxtCond(1, 11, 0) = "HCS-5460" : TxtCond(1, 11, 1) = "73.2" : TxtCond(1, 11, 2) = "134" : TxtCond(1, 11, 3) = "50 cm" : TxtCond(1, 11, 4) = "4" : TxtCond(1, 11, 5) = "30600" '5460
        ArrCond(0, 1, 12) = 75.6 : ArrCond(1, 1, 12) = 63.8 : ArrCond(2, 1, 12) = 51.6 : TxtCond(1, 12, 0) = "HCS-5465" : TxtCond(1, 12, 1) = "85.7" : TxtCond(1, 12, 2) = "179" : TxtCond(1, 12, 3) = "50 cm" : TxtCond(1, 12, 4) = "4" : TxtCond(1, 12, 5) = "29400" '5465
        ArrCond(0, 1, 13) = 88.8 : ArrCond(1, 1, 13) = 74.2 : ArrCond(2, 1, 13) = 59.6 : TxtCond(1, 13, 0) = "HCS-5470" : TxtCond(1, 13, 1) = "105.2" : TxtCond(1, 13, 2) = "269" : TxtCond(1, 13, 3) = "50 cm" : TxtCond(1, 13, 4) = "4" : TxtCond(1, 13, 5) = "27600" '5470
        ArrCond(0, 1, 14) = 97.4 : ArrCond(1, 1, 14) = 82.7 : ArrCond(2, 1, 14) = 67.1 : TxtCond(1, 14, 0) = "HCS-5660" : TxtCond(1, 14, 1) = "110" : TxtCond(1, 14, 2) = "202" : TxtCond(1, 14, 3) = "50 cm" : TxtCond(1, 14, 4) = "6" : TxtCond(1, 14, 5) = "45900" '5660
        ArrCond(0, 1, 15) = 114.1 : ArrCond(1, 1, 15) = 96.2 : ArrCond(2, 1, 15) = 77.7 : TxtCond(1, 15, 0) = "HCS-5665" : TxtCond(1, 15, 1) = "130" : TxtCond(1, 15, 2) = "269" : TxtCond(1, 15, 3) = "50 cm" : TxtCond(1, 15, 4) = "6" : TxtCond(1, 15, 5) = "44100" '5665
        ArrCond(0, 1, 16) = 133.7 : ArrCond(1, 1, 16) = 111.6 : ArrCond(2, 1, 16) = 89.5 : TxtCond(1, 16, 0) = "HCS-5670" : TxtCond(1, 16, 1) = "160" : TxtCond(1, 16, 2) = "403" : TxtCond(1, 16, 3) = "50 cm" : TxtCond(1, 16, 4) = "6" : TxtCond(1, 16, 5) = "41400" '5670
        ' At ambient 2 this row is 90.1 against 89.5 in row 16. The row 16 to 17 dip therefore
        ' holds only for ambients 0 and 1, while the row 10 to 11 dip holds for all three.
        ArrCond(0, 1, 17) = 131.3 : ArrCond(1, 1, 17) = 111.2 : ArrCond(2, 1, 17) = 90.1 : TxtCond(1, 17, 0) = "HCS-5860" : TxtCond(1, 17, 1) = "146.5" : TxtCond(1, 17, 2) = "268" : TxtCond(1, 17, 3) = "50 cm" : TxtCond(1, 17, 4) = "8" : TxtCond(1, 17, 5) = "61200" '5860
        ArrCond(0, 1, 18) = 153.4 : ArrCond(1, 1, 18) = 129.1 : ArrCond(2, 1, 18) = 104.1 : TxtCond(1, 18, 0) = "HCS-5865" : TxtCond(1, 18, 1) = "171.5" : TxtCond(1, 18, 2) = "358" : TxtCond(1, 18, 3) = "50 cm" : TxtCond(1, 18, 4) = "8" : TxtCond(1, 18, 5) = "58800" '5865



        ' ArrDWMC is indexed (c, Takm, Bargee). Takm 1 is filled for c = 0 to 32, but Takm 0 and 2
        ' only for c = 0 to 27. All tables are reassigned on every click, before any lookup reads
        ' them.
        ArrDWMC(0, 2, 0) = 6.2 : ArrDWMC(0, 2, 1) = 5.9 : ArrDWMC(0, 2, 2) = 5.7 : ArrDWMC(0, 0, 0) = 6.0 : ArrDWMC(0, 0, 1) = 5.9 : ArrDWMC(0, 0, 2) = 5.8 : ArrDWMC(0, 1, 0) = 5.2 : ArrDWMC(0, 1, 1) = 4.3 : ArrDWMC(0, 1, 2) = 2.97
        ArrDWMC(1, 1, 0) = 5.4 : ArrDWMC(1, 1, 1) = 4.5 : ArrDWMC(1, 1, 2) = 4.4 : ArrDWMC(1, 2, 0) = 9.8 : ArrDWMC(1, 2, 1) = 9.3 : ArrDWMC(1, 2, 2) = 8.9 : ArrDWMC(1, 0, 0) = 7.7 : ArrDWMC(1, 0, 1) = 7.3 : ArrDWMC(1, 0, 2) = 6.7
        ' From here each line mixes rows. The Takm 1 entries run ahead of the Takm 0 and 2 entries
        ' (rows 2 and 3 against row 2 on this line), so a line's position does not give its row.
        ' Values need not fall across Bargee either: ArrDWMC(2, 1, 1) = 5 is above ArrDWMC(2, 1,
        ' 0) = 4.55.
        ArrDWMC(2, 1, 0) = 4.55 : ArrDWMC(2, 1, 1) = 5 : ArrDWMC(2, 1, 2) = 4.11 : ArrDWMC(3, 1, 0) = 6.32 : ArrDWMC(3, 1, 1) = 6.12 : ArrDWMC(3, 1, 2) = 5.92 : ArrDWMC(2, 2, 0) = 15 : ArrDWMC(2, 2, 1) = 14.3 : ArrDWMC(2, 2, 2) = 13.7 : ArrDWMC(2, 0, 0) = 11.6 : ArrDWMC(2, 0, 1) = 11 : ArrDWMC(2, 0, 2) = 10.5
        ArrDWMC(4, 1, 0) = 7.29 : ArrDWMC(4, 1, 1) = 6.3 : ArrDWMC(4, 1, 2) = 6.55 : ArrDWMC(5, 1, 0) = 9.22 : ArrDWMC(5, 1, 1) = 8.55 : ArrDWMC(5, 1, 2) = 8.54 : ArrDWMC(3, 2, 0) = 18.8 : ArrDWMC(3, 2, 1) = 17.9 : ArrDWMC(3, 2, 2) = 17.1 : ArrDWMC(3, 0, 0) = 14.6 : ArrDWMC(3, 0, 1) = 13.8 : ArrDWMC(3, 0, 2) = 13
        ArrDWMC(6, 1, 0) = 9.18 : ArrDWMC(6, 1, 1) = 8.55 : ArrDWMC(6, 1, 2) = 8.47 : ArrDWMC(7, 1, 0) = 11.91 : ArrDWMC(7, 1, 1) = 11.2 : ArrDWMC(7, 1, 2) = 10 : ArrDWMC(4, 2, 0) = 23.7 : ArrDWMC(4, 2, 1) = 22.9 : ArrDWMC(4, 2, 2) = 22 : ArrDWMC(4, 0, 0) = 16.2 : ArrDWMC(4, 0, 1) = 16.1 : ArrDWMC(4, 0, 2) = 16.8
        ArrDWMC(8, 1, 0) = 11 : ArrDWMC(8, 1, 1) = 10.5 : ArrDWMC(8, 1, 2) = 9.85 : ArrDWMC(9, 1, 0) = 13.01 : ArrDWMC(9, 1, 1) = 12.63 : ArrDWMC(9, 1, 2) = 10 : ArrDWMC(5, 2, 0) = 30.7 : ArrDWMC(5, 2, 1) = 29.1 : ArrDWMC(5, 2, 2) = 27.5 : ArrDWMC(5, 0, 0) = 24.1 : ArrDWMC(5, 0, 1) = 21.4 : ArrDWMC(5, 0, 2) = 21.6
        ArrDWMC(10, 1, 0) = 14.7 : ArrDWMC(10, 1, 1) = 12.63 : ArrDWMC(10, 1, 2) = 12.75 : ArrDWMC(6, 2, 0) = 33.6 : ArrDWMC(6, 2, 1) = 32.4 : ArrDWMC(6, 2, 2) = 31.2 : ArrDWMC(6, 0, 0) = 25.0 : ArrDWMC(6, 0, 1) = 24.5 : ArrDWMC(6, 0, 2) = 22.8
        ArrDWMC(11, 1, 0) = 14.6 : ArrDWMC(11, 1, 1) = 12.6 : ArrDWMC(11, 1, 2) = 12.75 : ArrDWMC(7, 2, 0) = 39.9 : ArrDWMC(7, 2, 1) = 38.5 : ArrDWMC(7, 2, 2) = 37.2 : ArrDWMC(7, 0, 0) = 30.4 : ArrDWMC(7, 0, 1) = 29.4 : ArrDWMC(7, 0, 2) = 28.4
        ArrDWMC(12, 1, 0) = 24.55 : ArrDWMC(12, 1, 1) = 22.0 : ArrDWMC(12, 1, 2) = 22.55 : ArrDWMC(8, 2, 0) = 54.2 : ArrDWMC(8, 2, 1) = 52.4 : ArrDWMC(8, 2, 2) = 50.7 : ArrDWMC(8, 0, 0) = 41.8 : ArrDWMC(8, 0, 1) = 40.4 : ArrDWMC(8, 0, 2) = 40.1
        ArrDWMC(13, 1, 0) = 25.05 : ArrDWMC(13, 1, 1) = 22.0 : ArrDWMC(13, 1, 2) = 22.65 : ArrDWMC(9, 2, 0) = 60.6 : ArrDWMC(9, 2, 1) = 58.5 : ArrDWMC(9, 2, 2) = 56.3 : ArrDWMC(9, 0, 0) = 45.7 : ArrDWMC(9, 0, 1) = 45.0 : ArrDWMC(9, 0, 2) = 43.3
        ' The lines from here up to row 15 assign only Takm 0 and 2. The Takm 1 entries for rows
        ' 14 and up resume later, beside Takm 0 and 2 rows 16 and up.
        ArrDWMC(10, 2, 0) = 77.5 : ArrDWMC(10, 2, 1) = 75.0 : ArrDWMC(10, 2, 2) = 72.5 : ArrDWMC(10, 0, 0) = 58.6 : ArrDWMC(10, 0, 1) = 56.3 : ArrDWMC(10, 0, 2) = 52.6
        ArrDWMC(11, 2, 0) = 92.0 : ArrDWMC(11, 2, 1) = 89.0 : ArrDWMC(11, 2, 2) = 85.8 : ArrDWMC(11, 0, 0) = 70.3 : ArrDWMC(11, 0, 1) = 67.8 : ArrDWMC(11, 0, 2) = 65.2
        ArrDWMC(12, 2, 0) = 112.5 : ArrDWMC(12, 2, 1) = 109.0 : ArrDWMC(12, 2, 2) = 105.5 : ArrDWMC(12, 0, 0) = 87.3 : ArrDWMC(12, 0, 1) = 85.0 : ArrDWMC(12, 0, 2) = 80.0
        ArrDWMC(13, 2, 0) = 134.5 : ArrDWMC(13, 2, 1) = 130.0 : ArrDWMC(13, 2, 2) = 125.5 : ArrDWMC(13, 0, 0) = 100.3 : ArrDWMC(13, 0, 1) = 99.0 : ArrDWMC(13, 0, 2) = 92.2
        ArrDWMC(14, 2, 0) = 195.5 : ArrDWMC(14, 2, 1) = 189.0 : ArrDWMC(14, 2, 2) = 182.5 : ArrDWMC(14, 0, 0) = 149.5 : ArrDWMC(14, 0, 1) = 144.5 : ArrDWMC(14, 0, 2) = 139.5
        ArrDWMC(15, 2, 0) = 222.0 : ArrDWMC(15, 2, 1) = 215.0 : ArrDWMC(15, 2, 2) = 208.0 : ArrDWMC(15, 0, 0) = 169.5 : ArrDWMC(15, 0, 1) = 164.0 : ArrDWMC(15, 0, 2) = 158.5
        ' Takm 0 and 2 values drop back here, from 222.0 in row 15 to 17.9 in row 16. Capacity
        ' therefore does not grow with c across the table, and only the combo order decides which
        ' row a compressor reads.
        ArrDWMC(16, 2, 0) = 17.9 : ArrDWMC(16, 2, 1) = 17.2 : ArrDWMC(16, 2, 2) = 16.5 : ArrDWMC(16, 0, 0) = 13.5 : ArrDWMC(16, 0, 1) = 12.9 : ArrDWMC(16, 0, 2) = 12.3 : ArrDWMC(14, 1, 0) = 7.81 : ArrDWMC(14, 1, 1) = 7.51 : ArrDWMC(14, 1, 2) = 6.25
        ArrDWMC(17, 2, 0) = 20.7 : ArrDWMC(17, 2, 1) = 20.0 : ArrDWMC(17, 2, 2) = 19.2 : ArrDWMC(17, 0, 0) = 15.7 : ArrDWMC(17, 0, 1) = 15.0 : ArrDWMC(17, 0, 2) = 13.0 : ArrDWMC(15, 1, 0) = 8.56 : ArrDWMC(15, 1, 1) = 9.56 : ArrDWMC(15, 1, 2) = 7.56
        ArrDWMC(18, 2, 0) = 25.7 : ArrDWMC(18, 2, 1) = 24.8 : ArrDWMC(18, 2, 2) = 24.0 : ArrDWMC(18, 0, 0) = 19.5 : ArrDWMC(18, 0, 1) = 18.9 : ArrDWMC(18, 0, 2) = 18.1 : ArrDWMC(16, 1, 0) = 11.77 : ArrDWMC(16, 1, 1) = 10.77 : ArrDWMC(16, 1, 2) = 9.84
        ArrDWMC(19, 2, 0) = 30.4 : ArrDWMC(19, 2, 1) = 29.4 : ArrDWMC(19, 2, 2) = 28.5 : ArrDWMC(19, 0, 0) = 19.3 : ArrDWMC(19, 0, 1) = 22.7 : ArrDWMC(19, 0, 2) = 22.0 : ArrDWMC(17, 1, 0) = 13.0 : ArrDWMC(17, 1, 1) = 12.63 : ArrDWMC(17, 1, 2) = 12.83
        ArrDWMC(20, 2, 0) = 35.6 : ArrDWMC(20, 2, 1) = 34.4 : ArrDWMC(20, 2, 2) = 33.1 : ArrDWMC(20, 0, 0) = 27.3 : ArrDWMC(20, 0, 1) = 26.3 : ArrDWMC(20, 0, 2) = 25.3 : ArrDWMC(18, 1, 0) = 16.3 : ArrDWMC(18, 1, 1) = 15.62 : ArrDWMC(18, 1, 2) = 15.5
        ArrDWMC(21, 2, 0) = 41.9 : ArrDWMC(21, 2, 1) = 40.5 : ArrDWMC(21, 2, 2) = 39.0 : ArrDWMC(21, 0, 0) = 32.3 : ArrDWMC(21, 0, 1) = 31.1 : ArrDWMC(21, 0, 2) = 30.7 : ArrDWMC(19, 1, 0) = 19.2 : ArrDWMC(19, 1, 1) = 18.7 : ArrDWMC(19, 1, 2) = 19.2
        ArrDWMC(22, 2, 0) = 55.0 : ArrDWMC(22, 2, 1) = 53.3 : ArrDWMC(22, 2, 2) = 51.7 : ArrDWMC(22, 0, 0) = 42.8 : ArrDWMC(22, 0, 1) = 41.5 : ArrDWMC(22, 0, 2) = 40.0 : ArrDWMC(20, 1, 0) = 25.75 : ArrDWMC(20, 1, 1) = 25.2 : ArrDWMC(20, 1, 2) = 24.3
        ' Row 21 of Takm 1 is 28.75 in every ambient column. For that compressor with RBtnPain,
        ' the ambient button leaves HeatRej at 28.75 × 1.142 = 32.8325.
        ArrDWMC(23, 2, 0) = 62.8 : ArrDWMC(23, 2, 1) = 60.8 : ArrDWMC(23, 2, 2) = 58.7 : ArrDWMC(23, 0, 0) = 48.6 : ArrDWMC(23, 0, 1) = 47.0 : ArrDWMC(23, 0, 2) = 45.9 : ArrDWMC(21, 1, 0) = 28.75 : ArrDWMC(21, 1, 1) = 28.75 : ArrDWMC(21, 1, 2) = 28.75
        ArrDWMC(24, 2, 0) = 79.3 : ArrDWMC(24, 2, 1) = 76.9 : ArrDWMC(24, 2, 2) = 74.5 : ArrDWMC(24, 0, 0) = 61.7 : ArrDWMC(24, 0, 1) = 59.8 : ArrDWMC(24, 0, 2) = 57.9 : ArrDWMC(22, 1, 0) = 37.1 : ArrDWMC(22, 1, 1) = 37.1 : ArrDWMC(22, 1, 2) = 34.9
        ArrDWMC(25, 2, 0) = 93.3 : ArrDWMC(25, 2, 1) = 90.3 : ArrDWMC(25, 2, 2) = 87.2 : ArrDWMC(25, 0, 0) = 72.9 : ArrDWMC(25, 0, 1) = 70.6 : ArrDWMC(25, 0, 2) = 69.1 : ArrDWMC(23, 1, 0) = 44.3 : ArrDWMC(23, 1, 1) = 44.3 : ArrDWMC(23, 1, 2) = 41.0
        ArrDWMC(26, 2, 0) = 119.0 : ArrDWMC(26, 2, 1) = 115.0 : ArrDWMC(26, 2, 2) = 111.5 : ArrDWMC(26, 0, 0) = 91.5 : ArrDWMC(26, 0, 1) = 85.2 : ArrDWMC(26, 0, 2) = 86.6 : ArrDWMC(24, 1, 0) = 55.24 : ArrDWMC(24, 1, 1) = 53.0 : ArrDWMC(24, 1, 2) = 50.0
        ArrDWMC(27, 2, 0) = 141.0 : ArrDWMC(27, 2, 1) = 136.5 : ArrDWMC(27, 2, 2) = 131.5 : ArrDWMC(27, 0, 0) = 109.5 : ArrDWMC(27, 0, 1) = 105.5 : ArrDWMC(27, 0, 2) = 101.5 : ArrDWMC(25, 1, 0) = 64.0 : ArrDWMC(25, 1, 1) = 62.0 : ArrDWMC(25, 1, 2) = 60.6
        ' Row 26 of Takm 1 starts at 15.05, far below row 25's 64.0. From here the Takm 1 entries
        ' stand on their own lines, rows 26 to 32.
        ArrDWMC(26, 1, 0) = 15.05 : ArrDWMC(26, 1, 1) = 12.63 : ArrDWMC(26, 1, 2) = 13.3

        ArrDWMC(27, 1, 0) = 20.1 : ArrDWMC(27, 1, 1) = 20.0 : ArrDWMC(27, 1, 2) = 19.35
        ArrDWMC(28, 1, 0) = 30.2 : ArrDWMC(28, 1, 1) = 26.5 : ArrDWMC(28, 1, 2) = 28.7
        ArrDWMC(29, 1, 0) = 35.5 : ArrDWMC(29, 1, 1) = 31.0 : ArrDWMC(29, 1, 2) = 33.5

        ' Rows 30 and 32 share 48.0 and 45.37 for Bargee 0 and 1. They differ only at Bargee 2,
        ' 47.0 against 50.3.
        ArrDWMC(30, 1, 0) = 48.0 : ArrDWMC(30, 1, 1) = 45.37 : ArrDWMC(30, 1, 2) = 47.0
        ArrDWMC(31, 1, 0) = 42.9 : ArrDWMC(31, 1, 1) = 40.48 : ArrDWMC(31, 1, 2) = 35.0
        ArrDWMC(32, 1, 0) = 48.0 : ArrDWMC(32, 1, 1) = 45.37 : ArrDWMC(32, 1, 2) = 50.3

        ' ArrBitzC uses the same (c, Takm, Bargee) layout. Takm 1 is filled for c = 0 to 28, and
        ' Takm 0 and 2 for c = 0 to 17.
        ArrBitzC(0, 1, 0) = 3.51 : ArrBitzC(0, 1, 1) = 3.41 : ArrBitzC(0, 1, 2) = 3.31 : ArrBitzC(0, 2, 0) = 8.52 : ArrBitzC(0, 2, 1) = 8.24 : ArrBitzC(0, 2, 2) = 7.98 : ArrBitzC(0, 0, 0) = 6.62 : ArrBitzC(0, 0, 1) = 6.42 : ArrBitzC(0, 0, 2) = 6.23
        ArrBitzC(1, 1, 0) = 4.2 : ArrBitzC(1, 1, 1) = 4.09 : ArrBitzC(1, 1, 2) = 3.97 : ArrBitzC(1, 2, 0) = 10.31 : ArrBitzC(1, 2, 1) = 10.01 : ArrBitzC(1, 2, 2) = 9.72 : ArrBitzC(1, 0, 0) = 8.03 : ArrBitzC(1, 0, 1) = 7.91 : ArrBitzC(1, 0, 2) = 7.79
        ArrBitzC(2, 1, 0) = 4.77 : ArrBitzC(2, 1, 1) = 4.62 : ArrBitzC(2, 1, 2) = 4.47 : ArrBitzC(2, 2, 0) = 14.7 : ArrBitzC(2, 2, 1) = 14.29 : ArrBitzC(2, 2, 2) = 13.83 : ArrBitzC(2, 0, 0) = 11.45 : ArrBitzC(2, 0, 1) = 11.06 : ArrBitzC(2, 0, 2) = 10.67
        ArrBitzC(3, 1, 0) = 6.66 : ArrBitzC(3, 1, 1) = 6.33 : ArrBitzC(3, 1, 2) = 6.03 : ArrBitzC(3, 2, 0) = 18.22 : ArrBitzC(3, 2, 1) = 17.69 : ArrBitzC(3, 2, 2) = 17.1 : ArrBitzC(3, 0, 0) = 14.24 : ArrBitzC(3, 0, 1) = 13.72 : ArrBitzC(3, 0, 2) = 13.2
        ArrBitzC(4, 1, 0) = 8.37 : ArrBitzC(4, 1, 1) = 7.94 : ArrBitzC(4, 1, 2) = 7.51 : ArrBitzC(4, 2, 0) = 20.5 : ArrBitzC(4, 2, 1) = 19.99 : ArrBitzC(4, 2, 2) = 19.38 : ArrBitzC(4, 0, 0) = 15.9 : ArrBitzC(4, 0, 1) = 15.45 : ArrBitzC(4, 0, 2) = 14.89
        ArrBitzC(5, 1, 0) = 9.12 : ArrBitzC(5, 1, 1) = 8.72 : ArrBitzC(5, 1, 2) = 8.33 : ArrBitzC(5, 2, 0) = 25.4 : ArrBitzC(5, 2, 1) = 24.7 : ArrBitzC(5, 2, 2) = 23.9 : ArrBitzC(5, 0, 0) = 19.71 : ArrBitzC(5, 0, 1) = 19.06 : ArrBitzC(5, 0, 2) = 18.42
        ' This line fills Takm 1 for rows 6 and 7 but Takm 0 and 2 only for row 6. The Takm 1
        ' index keeps running ahead on the lines that follow.
        ArrBitzC(6, 1, 0) = 11.37 : ArrBitzC(6, 1, 1) = 10.87 : ArrBitzC(6, 1, 2) = 10.37 : ArrBitzC(7, 1, 0) = 16.8 : ArrBitzC(7, 1, 1) = 16.12 : ArrBitzC(7, 1, 2) = 15.45 : ArrBitzC(6, 2, 0) = 30.6 : ArrBitzC(6, 2, 1) = 29.7 : ArrBitzC(6, 2, 2) = 28.8 : ArrBitzC(6, 0, 0) = 23.72 : ArrBitzC(6, 0, 1) = 22.97 : ArrBitzC(6, 0, 2) = 22.23
        ArrBitzC(8, 1, 0) = 13.76 : ArrBitzC(8, 1, 1) = 13.2 : ArrBitzC(8, 1, 2) = 12.64 : ArrBitzC(7, 2, 0) = 40.1 : ArrBitzC(7, 2, 1) = 38.7 : ArrBitzC(7, 2, 2) = 37.4 : ArrBitzC(7, 0, 0) = 31.02 : ArrBitzC(7, 0, 1) = 29.94 : ArrBitzC(7, 0, 2) = 28.86
        ArrBitzC(9, 1, 0) = 17.9 : ArrBitzC(9, 1, 1) = 17.22 : ArrBitzC(9, 1, 2) = 16.54 : ArrBitzC(10, 1, 0) = 24.7 : ArrBitzC(10, 1, 1) = 24.25 : ArrBitzC(10, 1, 2) = 23.81 : ArrBitzC(8, 2, 0) = 48.2 : ArrBitzC(8, 2, 1) = 46.7 : ArrBitzC(8, 2, 2) = 45.1 : ArrBitzC(8, 0, 0) = 40.35 : ArrBitzC(8, 0, 1) = 37.62 : ArrBitzC(8, 0, 2) = 34.89
        ArrBitzC(11, 1, 0) = 21.69 : ArrBitzC(11, 1, 1) = 20.9 : ArrBitzC(11, 1, 2) = 20.12 : ArrBitzC(9, 2, 0) = 57.5 : ArrBitzC(9, 2, 1) = 55.6 : ArrBitzC(9, 2, 2) = 53.6 : ArrBitzC(9, 0, 0) = 44.35 : ArrBitzC(9, 0, 1) = 42.82 : ArrBitzC(9, 0, 2) = 41.3
        ArrBitzC(12, 1, 0) = 25.46 : ArrBitzC(12, 1, 1) = 24.51 : ArrBitzC(12, 1, 2) = 23.57 : ArrBitzC(13, 1, 0) = 37.33 : ArrBitzC(13, 1, 1) = 36.28 : ArrBitzC(13, 1, 2) = 35.24 : ArrBitzC(10, 2, 0) = 67.2 : ArrBitzC(10, 2, 1) = 65.0 : ArrBitzC(10, 2, 2) = 62.8 : ArrBitzC(10, 0, 0) = 51.82 : ArrBitzC(10, 0, 1) = 50.08 : ArrBitzC(10, 0, 2) = 48.34
        ' Takm 1 rows 14 to 16 share this line with no Takm 0 or 2 entries. Rows 11 and 12 for
        ' those columns are filled on the next two lines.
        ArrBitzC(14, 1, 0) = 29.92 : ArrBitzC(14, 1, 1) = 28.71 : ArrBitzC(14, 1, 2) = 27.51 : ArrBitzC(15, 1, 0) = 42.91 : ArrBitzC(15, 1, 1) = 41.86 : ArrBitzC(15, 1, 2) = 40.82 : ArrBitzC(16, 1, 0) = 48.6 : ArrBitzC(16, 1, 1) = 47.24 : ArrBitzC(16, 1, 2) = 45.89
        ArrBitzC(11, 2, 0) = 84.3 : ArrBitzC(11, 2, 1) = 81.9 : ArrBitzC(11, 2, 2) = 79.6 : ArrBitzC(11, 0, 0) = 64.82 : ArrBitzC(11, 0, 1) = 63.07 : ArrBitzC(11, 0, 2) = 61.32 : ArrBitzC(17, 1, 0) = 37.17 : ArrBitzC(17, 1, 1) = 36.12 : ArrBitzC(17, 1, 2) = 35.1
        ArrBitzC(12, 2, 0) = 97.2 : ArrBitzC(12, 2, 1) = 94.5 : ArrBitzC(12, 2, 2) = 91.8 : ArrBitzC(12, 0, 0) = 74.73 : ArrBitzC(12, 0, 1) = 72.7 : ArrBitzC(12, 0, 2) = 70.67 : ArrBitzC(18, 1, 0) = 43.01 : ArrBitzC(18, 1, 1) = 41.89 : ArrBitzC(18, 1, 2) = 40.78
        ArrBitzC(19, 1, 0) = 64.37 : ArrBitzC(19, 1, 1) = 62.79 : ArrBitzC(19, 1, 2) = 61.21 : ArrBitzC(13, 2, 0) = 126.6 : ArrBitzC(13, 2, 1) = 123.0 : ArrBitzC(13, 2, 2) = 119.5
        ArrBitzC(13, 0, 0) = 97.34 : ArrBitzC(13, 0, 1) = 94.72 : ArrBitzC(13, 0, 2) = 92.1 : ArrBitzC(20, 1, 0) = 55.82 : ArrBitzC(20, 1, 1) = 54.25 : ArrBitzC(20, 1, 2) = 52.69
        ArrBitzC(14, 2, 0) = 145.9 : ArrBitzC(14, 2, 1) = 141.7 : ArrBitzC(14, 2, 2) = 137.8 : ArrBitzC(14, 0, 0) = 112.1 : ArrBitzC(14, 0, 1) = 109.1 : ArrBitzC(14, 0, 2) = 106.1 : ArrBitzC(21, 1, 0) = 64.55 : ArrBitzC(21, 1, 1) = 62.85 : ArrBitzC(21, 1, 2) = 61.16
        ArrBitzC(22, 1, 0) = 77.1 : ArrBitzC(22, 1, 1) = 75.52 : ArrBitzC(22, 1, 2) = 73.95 : ArrBitzC(15, 2, 0) = 173.8 : ArrBitzC(15, 2, 1) = 169.1 : ArrBitzC(15, 2, 2) = 164.5 : ArrBitzC(15, 0, 0) = 133.8 : ArrBitzC(15, 0, 1) = 130.5 : ArrBitzC(15, 0, 2) = 127.2 : ArrBitzC(23, 1, 0) = 77.5 : ArrBitzC(23, 1, 1) = 75.8 : ArrBitzC(23, 1, 2) = 74.1
        ArrBitzC(16, 2, 0) = 217.0 : ArrBitzC(16, 2, 1) = 213.0 : ArrBitzC(16, 2, 2) = 207.0 : ArrBitzC(16, 0, 0) = 172.6 : ArrBitzC(16, 0, 1) = 168.6 : ArrBitzC(16, 0, 2) = 164.6 : ArrBitzC(17, 2, 0) = 251.0 : ArrBitzC(17, 2, 1) = 245.0 : ArrBitzC(17, 2, 2) = 239.0
        ' Takm 1 rows 24 to 28 restart at 31.39, after 77.5 in row 23. Each of these rows falls
        ' only slightly across Bargee, here from 31.39 to 30.76.
        ArrBitzC(17, 0, 0) = 197.1 : ArrBitzC(17, 0, 1) = 191.95 : ArrBitzC(17, 0, 2) = 186.8 : ArrBitzC(24, 1, 0) = 31.39 : ArrBitzC(24, 1, 1) = 31.07 : ArrBitzC(24, 1, 2) = 30.76 : ArrBitzC(25, 1, 0) = 46.38 : ArrBitzC(25, 1, 1) = 45.78 : ArrBitzC(25, 1, 2) = 45.19
        ArrBitzC(26, 1, 0) = 53.79 : ArrBitzC(26, 1, 1) = 53.07 : ArrBitzC(26, 1, 2) = 52.36 : ArrBitzC(27, 1, 0) = 61.76 : ArrBitzC(27, 1, 1) = 60.93 : ArrBitzC(27, 1, 2) = 60.11 : ArrBitzC(28, 1, 0) = 73.87 : ArrBitzC(28, 1, 1) = 72.9 : ArrBitzC(28, 1, 2) = 71.93

        ' ArrDWMC1 is filled only for Takm 0 and 2, for c = 0 to 20. No Takm 1 entry is assigned
        ' here.
        ArrDWMC1(0, 2, 0) = 4.6 : ArrDWMC1(0, 2, 1) = 4.4 : ArrDWMC1(0, 2, 2) = 4.2 : ArrDWMC1(0, 0, 0) = 3.4 : ArrDWMC1(0, 0, 1) = 3.2 : ArrDWMC1(0, 0, 2) = 3.0
        ArrDWMC1(1, 2, 0) = 6.0 : ArrDWMC1(1, 2, 1) = 5.7 : ArrDWMC1(1, 2, 2) = 5.4 : ArrDWMC1(1, 0, 0) = 4.4 : ArrDWMC1(1, 0, 1) = 4.2 : ArrDWMC1(1, 0, 2) = 3.9
        ArrDWMC1(2, 2, 0) = 6.0 : ArrDWMC1(2, 2, 1) = 5.6 : ArrDWMC1(2, 2, 2) = 5.2 : ArrDWMC1(2, 0, 0) = 4.3 : ArrDWMC1(2, 0, 1) = 4.0 : ArrDWMC1(2, 0, 2) = 3.7
        ArrDWMC1(3, 2, 0) = 8.0 : ArrDWMC1(3, 2, 1) = 7.6 : ArrDWMC1(3, 2, 2) = 7.1 : ArrDWMC1(3, 0, 0) = 5.8 : ArrDWMC1(3, 0, 1) = 5.4 : ArrDWMC1(3, 0, 2) = 5.1
        ArrDWMC1(4, 2, 0) = 11.6 : ArrDWMC1(4, 2, 1) = 11.0 : ArrDWMC1(4, 2, 2) = 10.4 : ArrDWMC1(4, 0, 0) = 8.4 : ArrDWMC1(4, 0, 1) = 7.9 : ArrDWMC1(4, 0, 2) = 7.4

        ArrDWMC1(5, 2, 0) = 14.7 : ArrDWMC1(5, 2, 1) = 14.0 : ArrDWMC1(5, 2, 2) = 13.3 : ArrDWMC1(5, 0, 0) = 10.8 : ArrDWMC1(5, 0, 1) = 10.2 : ArrDWMC1(5, 0, 2) = 9.7
        ArrDWMC1(6, 2, 0) = 19.1 : ArrDWMC1(6, 2, 1) = 18.4 : ArrDWMC1(6, 2, 2) = 17.6 : ArrDWMC1(6, 0, 0) = 14.3 : ArrDWMC1(6, 0, 1) = 13.8 : ArrDWMC1(6, 0, 2) = 13.1
        ArrDWMC1(7, 2, 0) = 26.2 : ArrDWMC1(7, 2, 1) = 25.0 : ArrDWMC1(7, 2, 2) = 23.8 : ArrDWMC1(7, 0, 0) = 19.2 : ArrDWMC1(7, 0, 1) = 18.3 : ArrDWMC1(7, 0, 2) = 17.4
        ArrDWMC1(8, 2, 0) = 34.2 : ArrDWMC1(8, 2, 1) = 32.7 : ArrDWMC1(8, 2, 2) = 31.2 : ArrDWMC1(8, 0, 0) = 25.2 : ArrDWMC1(8, 0, 1) = 24.1 : ArrDWMC1(8, 0, 2) = 23.0
        ArrDWMC1(9, 2, 0) = 61.2 : ArrDWMC1(9, 2, 1) = 58.5 : ArrDWMC1(9, 2, 2) = 55.8 : ArrDWMC1(9, 0, 0) = 45.6 : ArrDWMC1(9, 0, 1) = 43.4 : ArrDWMC1(9, 0, 2) = 41.3
        ' Row 10 restarts at 16.3 after 61.2 in row 9. As in ArrDWMC, the values do not grow with
        ' c.
        ArrDWMC1(10, 2, 0) = 16.3 : ArrDWMC1(10, 2, 1) = 15.6 : ArrDWMC1(10, 2, 2) = 14.9 : ArrDWMC1(10, 0, 0) = 11.9 : ArrDWMC1(10, 0, 1) = 11.4 : ArrDWMC1(10, 0, 2) = 10.8
        ArrDWMC1(11, 2, 0) = 19.3 : ArrDWMC1(11, 2, 1) = 18.5 : ArrDWMC1(11, 2, 2) = 17.7 : ArrDWMC1(11, 0, 0) = 14.2 : ArrDWMC1(11, 0, 1) = 13.6 : ArrDWMC1(11, 0, 2) = 13.0
        ArrDWMC1(12, 2, 0) = 22.6 : ArrDWMC1(12, 2, 1) = 21.6 : ArrDWMC1(12, 2, 2) = 20.6 : ArrDWMC1(12, 0, 0) = 16.7 : ArrDWMC1(12, 0, 1) = 15.8 : ArrDWMC1(12, 0, 2) = 15.0
        ArrDWMC1(13, 2, 0) = 26.8 : ArrDWMC1(13, 2, 1) = 25.7 : ArrDWMC1(13, 2, 2) = 24.6 : ArrDWMC1(13, 0, 0) = 19.8 : ArrDWMC1(13, 0, 1) = 18.9 : ArrDWMC1(13, 0, 2) = 18.1
        ArrDWMC1(14, 2, 0) = 27.0 : ArrDWMC1(14, 2, 1) = 26.0 : ArrDWMC1(14, 2, 2) = 24.9 : ArrDWMC1(14, 0, 0) = 20.1 : ArrDWMC1(14, 0, 1) = 19.3 : ArrDWMC1(14, 0, 2) = 18.5
        ArrDWMC1(15, 2, 0) = 36.3 : ArrDWMC1(15, 2, 1) = 35.0 : ArrDWMC1(15, 2, 2) = 33.7 : ArrDWMC1(15, 0, 0) = 27.2 : ArrDWMC1(15, 0, 1) = 26.2 : ArrDWMC1(15, 0, 2) = 25.1
        ArrDWMC1(16, 2, 0) = 41.2 : ArrDWMC1(16, 2, 1) = 39.6 : ArrDWMC1(16, 2, 2) = 38.0 : ArrDWMC1(16, 0, 0) = 30.7 : ArrDWMC1(16, 0, 1) = 29.5 : ArrDWMC1(16, 0, 2) = 28.2
        ArrDWMC1(17, 2, 0) = 52.2 : ArrDWMC1(17, 2, 1) = 50.3 : ArrDWMC1(17, 2, 2) = 48.4 : ArrDWMC1(17, 0, 0) = 39.1 : ArrDWMC1(17, 0, 1) = 37.7 : ArrDWMC1(17, 0, 2) = 36.2
        ArrDWMC1(18, 2, 0) = 62.5 : ArrDWMC1(18, 2, 1) = 60.0 : ArrDWMC1(18, 2, 2) = 57.5 : ArrDWMC1(18, 0, 0) = 46.7 : ArrDWMC1(18, 0, 1) = 44.8 : ArrDWMC1(18, 0, 2) = 42.9
        ArrDWMC1(19, 2, 0) = 78.5 : ArrDWMC1(19, 2, 1) = 75.6 : ArrDWMC1(19, 2, 2) = 72.8 : ArrDWMC1(19, 0, 0) = 58.8 : ArrDWMC1(19, 0, 1) = 56.7 : ArrDWMC1(19, 0, 2) = 54.5
        ArrDWMC1(20, 2, 0) = 90.1 : ArrDWMC1(20, 2, 1) = 86.9 : ArrDWMC1(20, 2, 2) = 83.6 : ArrDWMC1(20, 0, 0) = 67.8 : ArrDWMC1(20, 0, 1) = 65.4 : ArrDWMC1(20, 0, 2) = 62.9

        ' ArrBitzC1 fills Takm 0 and 2 for c = 0 to 18, and Takm 1 only for c = 0 to 8.
        ArrBitzC1(0, 2, 0) = 4.81 : ArrBitzC1(0, 2, 1) = 4.65 : ArrBitzC1(0, 2, 2) = 4.41 : ArrBitzC1(0, 0, 0) = 3.62 : ArrBitzC1(0, 0, 1) = 3.5 : ArrBitzC1(0, 0, 2) = 3.38 : ArrBitzC1(0, 1, 0) = 1.99 : ArrBitzC1(0, 1, 1) = 1.9 : ArrBitzC1(0, 1, 2) = 1.82
        ArrBitzC1(1, 2, 0) = 5.6 : ArrBitzC1(1, 2, 1) = 5.42 : ArrBitzC1(1, 2, 2) = 5.24 : ArrBitzC1(1, 0, 0) = 4.24 : ArrBitzC1(1, 0, 1) = 4.11 : ArrBitzC1(1, 0, 2) = 3.98 : ArrBitzC1(1, 1, 0) = 2.36 : ArrBitzC1(1, 1, 1) = 2.27 : ArrBitzC1(1, 1, 2) = 2.18
        ' This line fills Takm 2 for rows 2 and 3 but Takm 0 only for row 2. Row 3's Takm 0
        ' entries start the next line.
        ArrBitzC1(2, 2, 0) = 7.19 : ArrBitzC1(2, 2, 1) = 6.9 : ArrBitzC1(2, 2, 2) = 6.62 : ArrBitzC1(2, 0, 0) = 5.43 : ArrBitzC1(2, 0, 1) = 5.21 : ArrBitzC1(2, 0, 2) = 4.99 : ArrBitzC1(3, 2, 0) = 9.74 : ArrBitzC1(3, 2, 1) = 9.37 : ArrBitzC1(3, 2, 2) = 9.01
        ArrBitzC1(3, 0, 0) = 7.3 : ArrBitzC1(3, 0, 1) = 7.03 : ArrBitzC1(3, 0, 2) = 6.77 : ArrBitzC1(4, 2, 0) = 12.3 : ArrBitzC1(4, 2, 1) = 11.84 : ArrBitzC1(4, 2, 2) = 11.38
        ArrBitzC1(4, 0, 0) = 9.23 : ArrBitzC1(4, 0, 1) = 8.89 : ArrBitzC1(4, 0, 2) = 8.55 : ArrBitzC1(5, 2, 0) = 13.15 : ArrBitzC1(5, 2, 1) = 12.65 : ArrBitzC1(5, 2, 2) = 12.16
        ArrBitzC1(5, 0, 0) = 9.8 : ArrBitzC1(5, 0, 1) = 9.43 : ArrBitzC1(5, 0, 2) = 9.07 : ArrBitzC1(6, 2, 0) = 17.09 : ArrBitzC1(6, 2, 1) = 16.47 : ArrBitzC1(6, 2, 2) = 15.84
        ' Takm 1 row 2 is set here, among the Takm 0 and 2 entries of row 6. It jumps to 9.87 from
        ' 2.36 in row 1.
        ArrBitzC1(6, 0, 0) = 12.91 : ArrBitzC1(6, 0, 1) = 12.42 : ArrBitzC1(6, 0, 2) = 11.94 : ArrBitzC1(2, 1, 0) = 9.87 : ArrBitzC1(2, 1, 1) = 9.45 : ArrBitzC1(2, 1, 2) = 9.04
        ArrBitzC1(7, 2, 0) = 20.4 : ArrBitzC1(7, 2, 1) = 19.62 : ArrBitzC1(7, 2, 2) = 18.87 : ArrBitzC1(7, 0, 0) = 15.3 : ArrBitzC1(7, 0, 1) = 14.73 : ArrBitzC1(7, 0, 2) = 14.16
        ArrBitzC1(8, 2, 0) = 26.3 : ArrBitzC1(8, 2, 1) = 25.3 : ArrBitzC1(8, 2, 2) = 24.2 : ArrBitzC1(8, 0, 0) = 19.63 : ArrBitzC1(8, 0, 1) = 18.77 : ArrBitzC1(8, 0, 2) = 17.91
        ArrBitzC1(3, 1, 0) = 15.03 : ArrBitzC1(3, 1, 1) = 14.22 : ArrBitzC1(3, 1, 2) = 13.41 : ArrBitzC1(9, 2, 0) = 31.5 : ArrBitzC1(9, 2, 1) = 30.3 : ArrBitzC1(9, 2, 2) = 29.1
        ArrBitzC1(9, 0, 0) = 23.6 : ArrBitzC1(9, 0, 1) = 22.6 : ArrBitzC1(9, 0, 2) = 21.69 : ArrBitzC1(10, 2, 0) = 37.4 : ArrBitzC1(10, 2, 1) = 35.9 : ArrBitzC1(10, 2, 2) = 34.4
        ArrBitzC1(10, 0, 0) = 27.9 : ArrBitzC1(10, 0, 1) = 26.69 : ArrBitzC1(10, 0, 2) = 25.5
        ArrBitzC1(4, 1, 0) = 21.87 : ArrBitzC1(4, 1, 1) = 20.94 : ArrBitzC1(4, 1, 2) = 20.02
        ArrBitzC1(11, 2, 0) = 43.5 : ArrBitzC1(11, 2, 1) = 41.9 : ArrBitzC1(11, 2, 2) = 40.1
        ArrBitzC1(11, 0, 0) = 32.5 : ArrBitzC1(11, 0, 1) = 31.1 : ArrBitzC1(11, 0, 2) = 29.7
        ArrBitzC1(5, 1, 0) = 25.5 : ArrBitzC1(5, 1, 1) = 24.39 : ArrBitzC1(5, 1, 2) = 23.29
        ArrBitzC1(6, 1, 0) = 28.11 : ArrBitzC1(6, 1, 1) = 26.99 : ArrBitzC1(6, 1, 2) = 25.87
        ArrBitzC1(12, 2, 0) = 56.5 : ArrBitzC1(12, 2, 1) = 54.4 : ArrBitzC1(12, 2, 2) = 52.3
        ArrBitzC1(12, 0, 0) = 41.7 : ArrBitzC1(12, 0, 1) = 40.05 : ArrBitzC1(12, 0, 2) = 38.4
        ArrBitzC1(13, 2, 0) = 65.0 : ArrBitzC1(13, 2, 1) = 62.6 : ArrBitzC1(13, 2, 2) = 60.2
        ArrBitzC1(13, 0, 0) = 48.2 : ArrBitzC1(13, 0, 1) = 46.3 : ArrBitzC1(13, 0, 2) = 44.4
        ' Takm 1 row 7, at 14.66, is below both row 6's 28.11 and row 8's 45.6, so this column
        ' does not rise with c.
        ArrBitzC1(7, 1, 0) = 14.66 : ArrBitzC1(7, 1, 1) = 13.47 : ArrBitzC1(7, 1, 2) = 12.28
        ArrBitzC1(14, 2, 0) = 84.9 : ArrBitzC1(14, 2, 1) = 81.6 : ArrBitzC1(14, 2, 2) = 78.4
        ArrBitzC1(14, 0, 0) = 62.5 : ArrBitzC1(14, 0, 1) = 60.1 : ArrBitzC1(14, 0, 2) = 57.7
        ArrBitzC1(15, 2, 0) = 97.6 : ArrBitzC1(15, 2, 1) = 93.8 : ArrBitzC1(15, 2, 2) = 90.1
        ArrBitzC1(15, 0, 0) = 72.3 : ArrBitzC1(15, 0, 1) = 69.45 : ArrBitzC1(15, 0, 2) = 66.6
        ArrBitzC1(8, 1, 0) = 45.6 : ArrBitzC1(8, 1, 1) = 43.58 : ArrBitzC1(8, 1, 2) = 41.75
        ArrBitzC1(16, 2, 0) = 115.1 : ArrBitzC1(16, 2, 1) = 110.7 : ArrBitzC1(16, 2, 2) = 106.4
        ArrBitzC1(16, 0, 0) = 85.5 : ArrBitzC1(16, 0, 1) = 82.2 : ArrBitzC1(16, 0, 2) = 78.9
        ArrBitzC1(17, 2, 0) = 138.5 : ArrBitzC1(17, 2, 1) = 133.8 : ArrBitzC1(17, 2, 2) = 128.8
        ArrBitzC1(17, 0, 0) = 104.1 : ArrBitzC1(17, 0, 1) = 100.15 : ArrBitzC1(17, 0, 2) = 96.2
        ArrBitzC1(18, 2, 0) = 163.1 : ArrBitzC1(18, 2, 1) = 157.5 : ArrBitzC1(18, 2, 2) = 151.5
        ' Row 18 at Takm 0 falls from 123.0 to 118.3 and then to 103.3 across Bargee. The last
        ' step is far larger than the roughly 4 per step of row 17.
        ArrBitzC1(18, 0, 0) = 123.0 : ArrBitzC1(18, 0, 1) = 118.3 : ArrBitzC1(18, 0, 2) = 103.3

        ' ArrDWMC4 fills Takm 0 and 2 for c = 0 to 26, and Takm 1 for c = 0 to 40.
        ArrDWMC4(0, 2, 0) = 5.5 : ArrDWMC4(0, 2, 1) = 5.1 : ArrDWMC4(0, 2, 2) = 4.8 : ArrDWMC4(0, 0, 0) = 5.1 : ArrDWMC4(0, 0, 1) = 4.8 : ArrDWMC4(0, 0, 2) = 4.5 : ArrDWMC4(0, 1, 0) = 2.9 : ArrDWMC4(0, 1, 1) = 2.56 : ArrDWMC4(0, 1, 2) = 2.4
        ArrDWMC4(1, 1, 0) = 3.3 : ArrDWMC4(1, 1, 1) = 3.1 : ArrDWMC4(1, 1, 2) = 2.8 : ArrDWMC4(1, 2, 0) = 10.3 : ArrDWMC4(1, 2, 1) = 9.6 : ArrDWMC4(1, 2, 2) = 8.8 : ArrDWMC4(1, 0, 0) = 7.7 : ArrDWMC4(1, 0, 1) = 7.1 : ArrDWMC4(1, 0, 2) = 6.5
        ' Takm 1 rows 2 and 3 share this line, ahead of Takm 0 and 2 row 2 on the next line. As in
        ' the other tables, line order does not follow the row index.
        ArrDWMC4(2, 1, 0) = 4.0 : ArrDWMC4(2, 1, 1) = 3.5 : ArrDWMC4(2, 1, 2) = 3.1 : ArrDWMC4(3, 1, 0) = 5.1 : ArrDWMC4(3, 1, 1) = 4.5 : ArrDWMC4(3, 1, 2) = 4.0
        ArrDWMC4(2, 2, 0) = 15.5 : ArrDWMC4(2, 2, 1) = 14.5 : ArrDWMC4(2, 2, 2) = 13.5 : ArrDWMC4(2, 0, 0) = 11.9 : ArrDWMC4(2, 0, 1) = 11.0 : ArrDWMC4(2, 0, 2) = 10.2
        ArrDWMC4(4, 1, 0) = 6.4 : ArrDWMC4(4, 1, 1) = 5.8 : ArrDWMC4(4, 1, 2) = 5.2 : ArrDWMC4(5, 1, 0) = 8.3 : ArrDWMC4(5, 1, 1) = 7.6 : ArrDWMC4(5, 1, 2) = 6.8
        ArrDWMC4(3, 2, 0) = 20.1 : ArrDWMC4(3, 2, 1) = 19.0 : ArrDWMC4(3, 2, 2) = 17.9 : ArrDWMC4(3, 0, 0) = 15.3 : ArrDWMC4(3, 0, 1) = 14.3 : ArrDWMC4(3, 0, 2) = 13.3
        ArrDWMC4(6, 1, 0) = 8.1 : ArrDWMC4(6, 1, 1) = 7.4 : ArrDWMC4(6, 1, 2) = 6.7 : ArrDWMC4(7, 1, 0) = 10.4 : ArrDWMC4(7, 1, 1) = 9.5 : ArrDWMC4(7, 1, 2) = 8.6
        ArrDWMC4(4, 2, 0) = 25.8 : ArrDWMC4(4, 2, 1) = 24.3 : ArrDWMC4(4, 2, 2) = 22.8 : ArrDWMC4(4, 0, 0) = 20.0 : ArrDWMC4(4, 0, 1) = 18.9 : ArrDWMC4(4, 0, 2) = 17.8
        ArrDWMC4(8, 1, 0) = 11.6 : ArrDWMC4(8, 1, 1) = 10.9 : ArrDWMC4(8, 1, 2) = 10.2 : ArrDWMC4(9, 1, 0) = 13.7 : ArrDWMC4(9, 1, 1) = 12.9 : ArrDWMC4(9, 1, 2) = 11.9
        ArrDWMC4(5, 2, 0) = 30.7 : ArrDWMC4(5, 2, 1) = 29.1 : ArrDWMC4(5, 2, 2) = 27.5 : ArrDWMC4(5, 0, 0) = 23.9 : ArrDWMC4(5, 0, 1) = 22.6 : ArrDWMC4(5, 0, 2) = 21.3
        ArrDWMC4(10, 1, 0) = 13.8 : ArrDWMC4(10, 1, 1) = 13.0 : ArrDWMC4(10, 1, 2) = 12.2 : ArrDWMC4(6, 2, 0) = 36.5 : ArrDWMC4(6, 2, 1) = 34.4 : ArrDWMC4(6, 2, 2) = 32.1
        ArrDWMC4(6, 0, 0) = 28.0 : ArrDWMC4(6, 0, 1) = 26.3 : ArrDWMC4(6, 0, 2) = 24.5
        ArrDWMC4(11, 1, 0) = 15.5 : ArrDWMC4(11, 1, 1) = 14.4 : ArrDWMC4(11, 1, 2) = 13.2 : ArrDWMC4(12, 1, 0) = 18.6 : ArrDWMC4(12, 1, 1) = 17.3 : ArrDWMC4(12, 1, 2) = 15.9
        ArrDWMC4(7, 2, 0) = 43.5 : ArrDWMC4(7, 2, 1) = 41.1 : ArrDWMC4(7, 2, 2) = 38.6 : ArrDWMC4(7, 0, 0) = 33.7 : ArrDWMC4(7, 0, 1) = 31.8 : ArrDWMC4(7, 0, 2) = 29.8
        ArrDWMC4(13, 1, 0) = 19.2 : ArrDWMC4(13, 1, 1) = 18.0 : ArrDWMC4(13, 1, 2) = 16.7 : ArrDWMC4(14, 1, 0) = 25.5 : ArrDWMC4(14, 1, 1) = 24.1 : ArrDWMC4(14, 1, 2) = 22.6
        ArrDWMC4(8, 2, 0) = 59.2 : ArrDWMC4(8, 2, 1) = 56.2 : ArrDWMC4(8, 2, 2) = 53.1 : ArrDWMC4(8, 0, 0) = 45.9 : ArrDWMC4(8, 0, 1) = 43.6 : ArrDWMC4(8, 0, 2) = 41.1
        ArrDWMC4(15, 1, 0) = 26.7 : ArrDWMC4(15, 1, 1) = 25.2 : ArrDWMC4(15, 1, 2) = 23.7 : ArrDWMC4(9, 2, 0) = 63.7 : ArrDWMC4(9, 2, 1) = 60.2 : ArrDWMC4(9, 2, 2) = 56.7
        ArrDWMC4(9, 0, 0) = 49.1 : ArrDWMC4(9, 0, 1) = 46.2 : ArrDWMC4(9, 0, 2) = 43.4
        ArrDWMC4(16, 1, 0) = 27.5 : ArrDWMC4(16, 1, 1) = 25.7 : ArrDWMC4(16, 1, 2) = 23.8 : ArrDWMC4(10, 2, 0) = 81.4 : ArrDWMC4(10, 2, 1) = 77.0 : ArrDWMC4(10, 2, 2) = 72.3
        ArrDWMC4(10, 0, 0) = 62.7 : ArrDWMC4(10, 0, 1) = 59.2 : ArrDWMC4(10, 0, 2) = 55.5
        ArrDWMC4(17, 1, 0) = 35.4 : ArrDWMC4(17, 1, 1) = 33.2 : ArrDWMC4(17, 1, 2) = 30.9 : ArrDWMC4(11, 2, 0) = 96.6 : ArrDWMC4(11, 2, 1) = 91.3 : ArrDWMC4(11, 2, 2) = 85.9
        ArrDWMC4(11, 0, 0) = 75.2 : ArrDWMC4(11, 0, 1) = 71.1 : ArrDWMC4(11, 0, 2) = 66.8
        ArrDWMC4(18, 1, 0) = 42.8 : ArrDWMC4(18, 1, 1) = 40.1 : ArrDWMC4(18, 1, 2) = 37.4 : ArrDWMC4(12, 2, 0) = 124.0 : ArrDWMC4(12, 2, 1) = 117.0 : ArrDWMC4(12, 2, 2) = 110.0
        ArrDWMC4(12, 0, 0) = 95.6 : ArrDWMC4(12, 0, 1) = 90.1 : ArrDWMC4(12, 0, 2) = 84.5
        ArrDWMC4(19, 1, 0) = 54.1 : ArrDWMC4(19, 1, 1) = 50.6 : ArrDWMC4(19, 1, 2) = 47.0 : ArrDWMC4(13, 2, 0) = 145.0 : ArrDWMC4(13, 2, 1) = 136.5 : ArrDWMC4(13, 2, 2) = 127.5
        ArrDWMC4(13, 0, 0) = 112.0 : ArrDWMC4(13, 0, 1) = 105.0 : ArrDWMC4(13, 0, 2) = 98.2
        ArrDWMC4(20, 1, 0) = 63.2 : ArrDWMC4(20, 1, 1) = 59.1 : ArrDWMC4(20, 1, 2) = 54.8 : ArrDWMC4(14, 2, 0) = 207.0 : ArrDWMC4(14, 2, 1) = 195.5 : ArrDWMC4(14, 2, 2) = 183.5
        ArrDWMC4(14, 0, 0) = 159.5 : ArrDWMC4(14, 0, 1) = 150.5 : ArrDWMC4(14, 0, 2) = 141.0
        ArrDWMC4(21, 1, 0) = 90.8 : ArrDWMC4(21, 1, 1) = 85.0 : ArrDWMC4(21, 1, 2) = 79.0
        ' Takm 0 and 2 restart at row 15, with 18.9 after 207.0 in row 14. Takm 1 does the same at
        ' row 22, with 7.6 after 90.8 in row 21.
        ArrDWMC4(15, 2, 0) = 18.9 : ArrDWMC4(15, 2, 1) = 17.7 : ArrDWMC4(15, 2, 2) = 16.6
        ArrDWMC4(15, 0, 0) = 14.2 : ArrDWMC4(15, 0, 1) = 13.3 : ArrDWMC4(15, 0, 2) = 12.3
        ArrDWMC4(22, 1, 0) = 7.6 : ArrDWMC4(22, 1, 1) = 6.9 : ArrDWMC4(22, 1, 2) = 6.3
        ArrDWMC4(16, 2, 0) = 22.0 : ArrDWMC4(16, 2, 1) = 20.8 : ArrDWMC4(16, 2, 2) = 19.6
        ArrDWMC4(16, 0, 0) = 16.9 : ArrDWMC4(16, 0, 1) = 15.9 : ArrDWMC4(16, 0, 2) = 14.9
        ArrDWMC4(23, 1, 0) = 9.4 : ArrDWMC4(23, 1, 1) = 8.8 : ArrDWMC4(23, 1, 2) = 8.1
        ArrDWMC4(17, 2, 0) = 27.6 : ArrDWMC4(17, 2, 1) = 26.2 : ArrDWMC4(17, 2, 2) = 24.7
        ArrDWMC4(17, 0, 0) = 21.2 : ArrDWMC4(17, 0, 1) = 20.0 : ArrDWMC4(17, 0, 2) = 18.7
        ArrDWMC4(24, 1, 0) = 11.7 : ArrDWMC4(24, 1, 1) = 10.9 : ArrDWMC4(24, 1, 2) = 10.1
        ArrDWMC4(18, 2, 0) = 33.3 : ArrDWMC4(18, 2, 1) = 31.5 : ArrDWMC4(18, 2, 2) = 29.5
        ArrDWMC4(18, 0, 0) = 25.7 : ArrDWMC4(18, 0, 1) = 24.2 : ArrDWMC4(18, 0, 2) = 22.6
        ArrDWMC4(25, 1, 0) = 14.8 : ArrDWMC4(25, 1, 1) = 13.8 : ArrDWMC4(25, 1, 2) = 12.8
        ArrDWMC4(19, 2, 0) = 39.3 : ArrDWMC4(19, 2, 1) = 36.4 : ArrDWMC4(19, 2, 2) = 34.4
        ArrDWMC4(19, 0, 0) = 29.6 : ArrDWMC4(19, 0, 1) = 28.1 : ArrDWMC4(19, 0, 2) = 26.4
        ArrDWMC4(26, 1, 0) = 17.0 : ArrDWMC4(26, 1, 1) = 15.9 : ArrDWMC4(26, 1, 2) = 14.8
        ArrDWMC4(20, 2, 0) = 45.3 : ArrDWMC4(20, 2, 1) = 43.0 : ArrDWMC4(20, 2, 2) = 40.6
        ArrDWMC4(20, 0, 0) = 35.1 : ArrDWMC4(20, 0, 1) = 33.3 : ArrDWMC4(20, 0, 2) = 31.3
        ArrDWMC4(27, 1, 0) = 20.2 : ArrDWMC4(27, 1, 1) = 19.0 : ArrDWMC4(27, 1, 2) = 17.7
        ArrDWMC4(21, 2, 0) = 59.8 : ArrDWMC4(21, 2, 1) = 57.0 : ArrDWMC4(21, 2, 2) = 54.0
        ArrDWMC4(21, 0, 0) = 46.9 : ArrDWMC4(21, 0, 1) = 44.6 : ArrDWMC4(21, 0, 2) = 42.1
        ArrDWMC4(28, 1, 0) = 27.6 : ArrDWMC4(28, 1, 1) = 26.0 : ArrDWMC4(28, 1, 2) = 24.4
        ArrDWMC4(22, 2, 0) = 66.6 : ArrDWMC4(22, 2, 1) = 63.2 : ArrDWMC4(22, 2, 2) = 59.6
        ArrDWMC4(22, 0, 0) = 51.7 : ArrDWMC4(22, 0, 1) = 48.9 : ArrDWMC4(22, 0, 2) = 46.0
        ArrDWMC4(29, 1, 0) = 29.8 : ArrDWMC4(29, 1, 1) = 27.8 : ArrDWMC4(29, 1, 2) = 25.8
        ArrDWMC4(23, 2, 0) = 85.4 : ArrDWMC4(23, 2, 1) = 80.9 : ArrDWMC4(23, 2, 2) = 76.2
        ArrDWMC4(23, 0, 0) = 66.3 : ArrDWMC4(23, 0, 1) = 62.7 : ArrDWMC4(23, 0, 2) = 58.9
        ArrDWMC4(30, 1, 0) = 38.3 : ArrDWMC4(30, 1, 1) = 36.0 : ArrDWMC4(30, 1, 2) = 33.5
        ArrDWMC4(24, 2, 0) = 101.5 : ArrDWMC4(24, 2, 1) = 96.5 : ArrDWMC4(24, 2, 2) = 91.3
        ArrDWMC4(24, 0, 0) = 79.4 : ArrDWMC4(24, 0, 1) = 75.5 : ArrDWMC4(24, 0, 2) = 71.4
        ArrDWMC4(31, 1, 0) = 46.8 : ArrDWMC4(31, 1, 1) = 44.2 : ArrDWMC4(31, 1, 2) = 41.3
        ArrDWMC4(25, 2, 0) = 124.0 : ArrDWMC4(25, 2, 1) = 117.5 : ArrDWMC4(25, 2, 2) = 111.0
        ArrDWMC4(25, 0, 0) = 96.6 : ArrDWMC4(25, 0, 1) = 91.7 : ArrDWMC4(25, 0, 2) = 86.8
        ArrDWMC4(32, 1, 0) = 57.0 : ArrDWMC4(32, 1, 1) = 53.7 : ArrDWMC4(32, 1, 2) = 50.4
        ArrDWMC4(26, 2, 0) = 152.0 : ArrDWMC4(26, 2, 1) = 144.0 : ArrDWMC4(26, 2, 2) = 135.5
        ArrDWMC4(26, 0, 0) = 117.5 : ArrDWMC4(26, 0, 1) = 111.5 : ArrDWMC4(26, 0, 2) = 105.5
        ' Row 33 is the last Takm 1 row that shares its place in the sequence with Takm 0 and 2
        ' rows. The remaining Takm 1 rows follow on their own lines.
        ArrDWMC4(33, 1, 0) = 68.6 : ArrDWMC4(33, 1, 1) = 64.7 : ArrDWMC4(33, 1, 2) = 60.6

        ' Rows 34 to 40 are filled only for Takm 1, the column that RBtnPain selects.
        ArrDWMC4(34, 1, 0) = 20.2 : ArrDWMC4(34, 1, 1) = 19.1 : ArrDWMC4(34, 1, 2) = 17.8
        ArrDWMC4(35, 1, 0) = 27.5 : ArrDWMC4(35, 1, 1) = 26.1 : ArrDWMC4(35, 1, 2) = 24.6
        ArrDWMC4(36, 1, 0) = 38.5 : ArrDWMC4(36, 1, 1) = 34.4 : ArrDWMC4(36, 1, 2) = 32.2
        ArrDWMC4(37, 1, 0) = 47.0 : ArrDWMC4(37, 1, 1) = 44.6 : ArrDWMC4(37, 1, 2) = 42.0
        ArrDWMC4(38, 1, 0) = 68.3 : ArrDWMC4(38, 1, 1) = 64.9 : ArrDWMC4(38, 1, 2) = 61.4
        ' Row 39 is 43.8 in all three ambient columns, so the ambient button leaves HeatRej
        ' unchanged for it.
        ArrDWMC4(39, 1, 0) = 43.8 : ArrDWMC4(39, 1, 1) = 43.8 : ArrDWMC4(39, 1, 2) = 43.8
        ArrDWMC4(40, 1, 0) = 50.4 : ArrDWMC4(40, 1, 1) = 50.1 : ArrDWMC4(40, 1, 2) = 49.9


        ' ArrBitzC4 fills Takm 0 and 2 for c = 0 to 17, and Takm 1 for c = 0 to 28.
        ArrBitzC4(0, 1, 0) = 3.77 : ArrBitzC4(0, 1, 1) = 3.56 : ArrBitzC4(0, 1, 2) = 3.36 : ArrBitzC4(0, 2, 0) = 9.33 : ArrBitzC4(0, 2, 1) = 8.87 : ArrBitzC4(0, 2, 2) = 8.42 : ArrBitzC4(0, 0, 0) = 7.33 : ArrBitzC4(0, 0, 1) = 6.97 : ArrBitzC4(0, 0, 2) = 6.62
        ArrBitzC4(1, 1, 0) = 4.43 : ArrBitzC4(1, 1, 1) = 4.21 : ArrBitzC4(1, 1, 2) = 3.99 : ArrBitzC4(1, 2, 0) = 11.59 : ArrBitzC4(1, 2, 1) = 11.04 : ArrBitzC4(1, 2, 2) = 10.5 : ArrBitzC4(1, 0, 0) = 9.1 : ArrBitzC4(1, 0, 1) = 8.68 : ArrBitzC4(1, 0, 2) = 8.27
        ArrBitzC4(2, 1, 0) = 5.51 : ArrBitzC4(2, 1, 1) = 5.24 : ArrBitzC4(2, 1, 2) = 4.98 : ArrBitzC4(2, 2, 0) = 16.43 : ArrBitzC4(2, 2, 1) = 15.69 : ArrBitzC4(2, 2, 2) = 14.95 : ArrBitzC4(2, 0, 0) = 12.91 : ArrBitzC4(2, 0, 1) = 12.34 : ArrBitzC4(2, 0, 2) = 11.77
        ArrBitzC4(3, 1, 0) = 7.82 : ArrBitzC4(3, 1, 1) = 7.45 : ArrBitzC4(3, 1, 2) = 7.09 : ArrBitzC4(3, 2, 0) = 20.1 : ArrBitzC4(3, 2, 1) = 19.18 : ArrBitzC4(3, 2, 2) = 18.28 : ArrBitzC4(3, 0, 0) = 15.77 : ArrBitzC4(3, 0, 1) = 15.07 : ArrBitzC4(3, 0, 2) = 14.38
        ArrBitzC4(4, 1, 0) = 9.53 : ArrBitzC4(4, 1, 1) = 9.1 : ArrBitzC4(4, 1, 2) = 8.67 : ArrBitzC4(4, 2, 0) = 22.2 : ArrBitzC4(4, 2, 1) = 21.2 : ArrBitzC4(4, 2, 2) = 20.2 : ArrBitzC4(4, 0, 0) = 17.48 : ArrBitzC4(4, 0, 1) = 16.7 : ArrBitzC4(4, 0, 2) = 15.9
        ArrBitzC4(5, 1, 0) = 10.59 : ArrBitzC4(5, 1, 1) = 10.09 : ArrBitzC4(5, 1, 2) = 9.59 : ArrBitzC4(5, 2, 0) = 28.3 : ArrBitzC4(5, 2, 1) = 26.9 : ArrBitzC4(5, 2, 2) = 25.5 : ArrBitzC4(5, 0, 0) = 22.2 : ArrBitzC4(5, 0, 1) = 21.15 : ArrBitzC4(5, 0, 2) = 20.1
        ArrBitzC4(6, 1, 0) = 13.38 : ArrBitzC4(6, 1, 1) = 12.7 : ArrBitzC4(6, 1, 2) = 12.03 : ArrBitzC4(7, 1, 0) = 19.19 : ArrBitzC4(7, 1, 1) = 18.32 : ArrBitzC4(7, 1, 2) = 17.45
        ArrBitzC4(6, 2, 0) = 33.4 : ArrBitzC4(6, 2, 1) = 31.8 : ArrBitzC4(6, 2, 2) = 30.2 : ArrBitzC4(6, 0, 0) = 26.19 : ArrBitzC4(6, 0, 1) = 24.97 : ArrBitzC4(6, 0, 2) = 23.75
        ArrBitzC4(8, 1, 0) = 15.73 : ArrBitzC4(8, 1, 1) = 14.95 : ArrBitzC4(8, 1, 2) = 14.18 : ArrBitzC4(7, 2, 0) = 43.6 : ArrBitzC4(7, 2, 1) = 41.4 : ArrBitzC4(7, 2, 2) = 39.2
        ArrBitzC4(7, 0, 0) = 34.01 : ArrBitzC4(7, 0, 1) = 32.28 : ArrBitzC4(7, 0, 2) = 30.55
        ArrBitzC4(9, 1, 0) = 20.06 : ArrBitzC4(9, 1, 1) = 18.9 : ArrBitzC4(9, 1, 2) = 17.75 : ArrBitzC4(10, 1, 0) = 28.57 : ArrBitzC4(10, 1, 1) = 27.07 : ArrBitzC4(10, 1, 2) = 25.58
        ArrBitzC4(8, 2, 0) = 52.5 : ArrBitzC4(8, 2, 1) = 50.0 : ArrBitzC4(8, 2, 2) = 47.4
        ArrBitzC4(8, 0, 0) = 40.97 : ArrBitzC4(8, 0, 1) = 38.96 : ArrBitzC4(8, 0, 2) = 36.95
        ArrBitzC4(11, 1, 0) = 24.23 : ArrBitzC4(11, 1, 1) = 22.95 : ArrBitzC4(11, 1, 2) = 21.68
        ArrBitzC4(9, 2, 0) = 62.6 : ArrBitzC4(9, 2, 1) = 59.6 : ArrBitzC4(9, 2, 2) = 56.5
        ArrBitzC4(9, 0, 0) = 48.63 : ArrBitzC4(9, 0, 1) = 46.23 : ArrBitzC4(9, 0, 2) = 43.84
        ArrBitzC4(12, 1, 0) = 28.5 : ArrBitzC4(12, 1, 1) = 27.02 : ArrBitzC4(12, 1, 2) = 25.54 : ArrBitzC4(13, 1, 0) = 44.83 : ArrBitzC4(13, 1, 1) = 42.87 : ArrBitzC4(13, 1, 2) = 40.92
        ArrBitzC4(10, 2, 0) = 72.8 : ArrBitzC4(10, 2, 1) = 69.4 : ArrBitzC4(10, 2, 2) = 65.8
        ArrBitzC4(10, 0, 0) = 56.72 : ArrBitzC4(10, 0, 1) = 53.91 : ArrBitzC4(10, 0, 2) = 51.11
        ArrBitzC4(14, 1, 0) = 33.39 : ArrBitzC4(14, 1, 1) = 31.5 : ArrBitzC4(14, 1, 2) = 29.62 : ArrBitzC4(15, 1, 0) = 51.3 : ArrBitzC4(15, 1, 1) = 49.21 : ArrBitzC4(15, 1, 2) = 47.13 : ArrBitzC4(16, 1, 0) = 56.36 : ArrBitzC4(16, 1, 1) = 54.09 : ArrBitzC4(16, 1, 2) = 51.83
        ArrBitzC4(11, 2, 0) = 93.4 : ArrBitzC4(11, 2, 1) = 89.2 : ArrBitzC4(11, 2, 2) = 85.0
        ArrBitzC4(11, 0, 0) = 73.04 : ArrBitzC4(11, 0, 1) = 69.88 : ArrBitzC4(11, 0, 2) = 66.72
        ArrBitzC4(17, 1, 0) = 43.67 : ArrBitzC4(17, 1, 1) = 41.71 : ArrBitzC4(17, 1, 2) = 39.76
        ArrBitzC4(12, 2, 0) = 107.8 : ArrBitzC4(12, 2, 1) = 103.3 : ArrBitzC4(12, 2, 2) = 98.7
        ArrBitzC4(12, 0, 0) = 84.31 : ArrBitzC4(12, 0, 1) = 80.84 : ArrBitzC4(12, 0, 2) = 77.38
        ArrBitzC4(18, 1, 0) = 50.66 : ArrBitzC4(18, 1, 1) = 48.46 : ArrBitzC4(18, 1, 2) = 46.26
        ArrBitzC4(19, 1, 0) = 74.8 : ArrBitzC4(19, 1, 1) = 71.86 : ArrBitzC4(19, 1, 2) = 68.93
        ArrBitzC4(13, 2, 0) = 140.9 : ArrBitzC4(13, 2, 1) = 134.5 : ArrBitzC4(13, 2, 2) = 128.1
        ArrBitzC4(13, 0, 0) = 109.94 : ArrBitzC4(13, 0, 1) = 105.09 : ArrBitzC4(13, 0, 2) = 100.24
        ArrBitzC4(20, 1, 0) = 65.64 : ArrBitzC4(20, 1, 1) = 62.69 : ArrBitzC4(20, 1, 2) = 59.74
        ArrBitzC4(14, 2, 0) = 162.9 : ArrBitzC4(14, 2, 1) = 155.5 : ArrBitzC4(14, 2, 2) = 148.0
        ArrBitzC4(14, 0, 0) = 127.1 : ArrBitzC4(14, 0, 1) = 121.56 : ArrBitzC4(14, 0, 2) = 116.02
        ArrBitzC4(21, 1, 0) = 76.12 : ArrBitzC4(21, 1, 1) = 72.83 : ArrBitzC4(21, 1, 2) = 69.54
        ArrBitzC4(22, 1, 0) = 90.07 : ArrBitzC4(22, 1, 1) = 85.96 : ArrBitzC4(22, 1, 2) = 81.85
        ArrBitzC4(15, 2, 0) = 193.3 : ArrBitzC4(15, 2, 1) = 184.9 : ArrBitzC4(15, 2, 2) = 176.5
        ArrBitzC4(15, 0, 0) = 151.47 : ArrBitzC4(15, 0, 1) = 144.99 : ArrBitzC4(15, 0, 2) = 138.52
        ArrBitzC4(23, 1, 0) = 91.63 : ArrBitzC4(23, 1, 1) = 87.51 : ArrBitzC4(23, 1, 2) = 83.4
        ArrBitzC4(16, 2, 0) = 234.0 : ArrBitzC4(16, 2, 1) = 222.0 : ArrBitzC4(16, 2, 2) = 211.0
        ' Row 16 at Takm 0 falls in two equal steps of 28.77, from 183.43 to 154.66 to 125.89.
        ' These steps are far larger than the Takm 2 steps of the same row.
        ArrBitzC4(16, 0, 0) = 183.43 : ArrBitzC4(16, 0, 1) = 154.66 : ArrBitzC4(16, 0, 2) = 125.89
        ArrBitzC4(17, 2, 0) = 278.0 : ArrBitzC4(17, 2, 1) = 265.0 : ArrBitzC4(17, 2, 2) = 251.0
        ArrBitzC4(17, 0, 0) = 218.55 : ArrBitzC4(17, 0, 1) = 208.29 : ArrBitzC4(17, 0, 2) = 198.03
        ' Takm 1 rows 24 to 28 restart at 31.02, after 91.63 in row 23. Each of them varies by
        ' less than 1 across Bargee.
        ArrBitzC4(24, 1, 0) = 31.02 : ArrBitzC4(24, 1, 1) = 30.62 : ArrBitzC4(24, 1, 2) = 30.22
        ArrBitzC4(25, 1, 0) = 43.33 : ArrBitzC4(25, 1, 1) = 43.13 : ArrBitzC4(25, 1, 2) = 42.94
        ArrBitzC4(26, 1, 0) = 49.98 : ArrBitzC4(26, 1, 1) = 49.74 : ArrBitzC4(26, 1, 2) = 49.5
        ArrBitzC4(27, 1, 0) = 57.62 : ArrBitzC4(27, 1, 1) = 57.39 : ArrBitzC4(27, 1, 2) = 57.16
        ArrBitzC4(28, 1, 0) = 67.57 : ArrBitzC4(28, 1, 1) = 67.3 : ArrBitzC4(28, 1, 2) = 67.04

        'End of Data

        FrmJavab.BackColor = Color.FromArgb(234, 226, 235)
        ' The four TxtNo fields are hidden and the four TxtMdl fields reset to width 159 before
        ' any search. There are four of each, matching the at most four PorCond calls below.
        FrmJavab.TxtNo1.Visible = False : FrmJavab.TxtNo2.Visible = False : FrmJavab.TxtNo3.Visible = False : FrmJavab.TxtNo4.Visible = False
        FrmJavab.TxtMdl1.Width = 159 : FrmJavab.TxtMdl2.Width = 159 : FrmJavab.TxtMdl3.Width = 159 : FrmJavab.TxtMdl4.Width = 159

        ' khali runs before the searches, so it precedes every PorCond call of this click.
        Call khali()

        ' Dim starts Takm and Bargee at 0 and x and d at 0.0. If none of the three application
        ' buttons is checked, x stays 0, HeatRej becomes 0, and no row can satisfy CondCap < 0.
        Dim c, k, i, z As Integer, d, x As Double
        Dim DM, Takm, Bargee As Integer
        ' The combo's SelectedIndex is used directly as the row of whichever compressor table is
        ' read. The combo order must therefore match the row order of all six tables, and each
        ' table fills a different number of rows per Takm.
        c = CmbxCompMdl_Cond.SelectedIndex
        ' For RBtnBala, d = 0.97 lets a condenser up to 3% below HeatRej pass the first search.
        If RBtnBala.Checked = True Then Takm = 0 : x = 1.0 : d = 0.97
        ' For RBtnPain, x = 1.142 raises HeatRej and d = 1.03 raises the lower bound. Example:
        ' ArrDWMC(0, 1, 0) = 5.2 becomes 5.9384, and the first search window is then above 6.1166
        ' and below 7.7199.
        If RBtnPain.Checked = True Then Takm = 1 : x = 1.142 : d = 1.03
        ' For RbtnTahC, the first search needs a capacity above HeatRej itself.
        If RbtnTahC.Checked = True Then Takm = 2 : x = 1.0 : d = 1.0
        ' Bargee 0, 1 or 2 picks the ambient column. It is the third index of the compressor
        ' tables and the first index of ArrCond.
        If RBtnSard_Cond.Checked = True Then Bargee = 0
        ' If more than one ambient button were checked, the last true line would win, so
        ' RBtnGarm_Cond would leave Bargee at 2.
        If RBtnMid_Cond.Checked = True Then Bargee = 1
        ' With no ambient button checked, Bargee stays 0 and the search reads the ambient 0
        ' column. Txt4, Txt3 and Txt6 below then keep their earlier text.
        If RBtnGarm_Cond.Checked = True Then Bargee = 2
        ' RbtnDWM_Cond chooses the ArrDWMC tables, otherwise the ArrBitzC tables are used. Within
        ' each set, the refrigerant index picks the table with no suffix, suffix 1 or suffix 4.
        If RbtnDWM_Cond.Checked Then
            ' Only indexes 0 to 2 assign HeatRej. Any other index leaves HeatRej as it was.
            Select Case CmbxRef.SelectedIndex
                Case 0
                    ' Example: RBtnBala, RBtnMid_Cond and c = 1 give ArrDWMC(1, 0, 1) = 7.3 × 1.0.
                    ' The first window (7.081, 9.49) passes over 7 at family 0 row 1 and takes 8
                    ' at row 2. The second window, up to 10.95, takes 10.5 at row 3.
                    HeatRej = ArrDWMC(c, Takm, Bargee) * x
                Case 1
                    ' Example: RBtnBala, RBtnGarm_Cond and c = 3 give ArrDWMC1(3, 0, 2) = 5.1.
                    ' With Zarib 1.03, the first window (4.947, 6.63) takes family 0 row 1 at 5.5
                    ' / 1.03 ≈ 5.34. The second window, up to 7.65, takes row 2 at about 6.21.
                    HeatRej = ArrDWMC1(c, Takm, Bargee) * x
                Case 2
                    ' Example: RBtnPain, RBtnGarm_Cond and c = 5 give 6.8 × 1.142 = 7.7656. With
                    ' Zarib 0.97, the first window (7.9986, 10.0953) takes family 0 row 3 at 8.7 /
                    ' 0.97 ≈ 8.969. The second window, up to 11.6484, takes row 4 at about 11.546.
                    HeatRej = ArrDWMC4(c, Takm, Bargee) * x
            End Select
        Else
            ' This branch runs whenever RbtnDWM_Cond is unchecked. No other button is tested, so
            ' the ArrBitzC tables are the default.
            Select Case CmbxRef.SelectedIndex
                Case 0
                    ' Example: RbtnTahC, RBtnSard_Cond and c = 0 give ArrBitzC(0, 2, 0) = 8.52.
                    ' The first window (8.52, 11.076) rejects 8.5 at family 0 row 1 on the strict
                    ' bound and takes 9.7 at row 2. The second window, up to 12.78, takes 12.2 at
                    ' row 3. Family 1 starts at 11.9, above 11.076, so it gets no pick.
                    HeatRej = ArrBitzC(c, Takm, Bargee) * x
                Case 1
                    ' Example: RBtnBala, RBtnMid_Cond and c = 2 give ArrBitzC1(2, 0, 1) = 5.21.
                    ' With Zarib 1.03, the first window (5.0537, 6.773) takes family 0 row 0 at
                    ' 5.5 / 1.03 ≈ 5.34. The second window, up to 7.815, takes row 1 at about
                    ' 6.80.
                    HeatRej = ArrBitzC1(c, Takm, Bargee) * x
                Case 2
                    ' Example: RbtnTahC, RBtnGarm_Cond and c = 1 give ArrBitzC4(1, 2, 2) = 10.5.
                    ' With Zarib 0.97, family 0 yields rows 4 and 5 (about 11.55 and 13.09).
                    ' Family 1 yields rows 1 and 2 (about 11.34 and 13.20), so all four PorCond
                    ' calls run.
                    HeatRej = ArrBitzC4(c, Takm, Bargee) * x
            End Select
        End If
        ' Zarib is set before the searches, which divide every ArrCond value by it. Any index
        ' other than 0 to 2 leaves it as it was.
        Select Case CmbxRef.SelectedIndex
            ' Zarib acts only on the condenser side. HeatRej above already comes from the
            ' refrigerant's own table and is not divided again.
            Case 0
                Zarib = 1 'R404
            Case 1
                ' Dividing by 1.03 treats each condenser capacity as about 2.9% below its table
                ' value, for example 8.5 / 1.03 ≈ 8.25.
                Zarib = 1.03 'R22
            Case 2
                ' Index 2 is the only case with Zarib below 1, so capacities grow by about 3.1%,
                ' for example 9.7 / 0.97 = 10.0.
                Zarib = 0.97
        End Select

        ' Inside this method, c is the local compressor row taken from the combo, and i is local
        ' too. The form-level condenser row can only be reached as Me.c, which is why the
        ' assignments below qualify it.
        For i = 0 To 8
            ' Dividing by Zarib rescales the table capacity for the refrigerant. With Zarib 1.03,
            ' 6.7 becomes about 6.50. With 0.97 it becomes about 6.91.
            CondCap = ArrCond(Bargee, 0, i) / Zarib
            ' Both bounds are strict, so a row exactly on either limit is rejected. Example:
            ' RBtnBala, RBtnSard_Cond, CmbxRef index 0, RbtnDWM_Cond and c = 0 give HeatRej =
            ' ArrDWMC(0, 0, 0) = 6.0. The window is then above 5.82 and below 7.8, so ArrCond(0,
            ' 0, 0) = 6.7 is taken as row 0. The second search, with a limit of 9.0, then takes
            ' row 1 at 8.5.
            If CondCap > HeatRej * d And CondCap < HeatRej * 1.3 Then
                ' b and c are assigned before the PorCond call below, so that call
                ' always sees the family and row of this match.
                b = 0 : Me.c = i : Exit For
            End If
        Next
        ' A For loop left by Exit For keeps the matching index. A loop that runs out leaves i one
        ' past its bound, at 9, so this case fires only on a real match.
        Select Case i
            Case 0 To 8 : Call PorCond()
        End Select


        ' The second pick starts one row past the first match, so it is always a different, later
        ' row, and its upper limit is wider at 1.5 times HeatRej. If the first search found
        ' nothing, i is 9, this loop body never runs and z ends at 10. If the first match was row
        ' 8, z starts and ends at 9. In both cases no second call follows.
        For z = i + 1 To 8
            ' The second search uses the same rescaled capacity and the same lower bound d as the
            ' first. Only the upper factor differs.
            CondCap = ArrCond(Bargee, 0, z) / Zarib
            ' Example: HeatRej 7.0 with d = 1, Zarib 1 and ambient 0. The first window (7.0, 9.1)
            ' takes row 1 at 8.5, and this window (7.0, 10.5) takes row 2 at 9.7. Row 3 at 12.2 is
            ' never tested, because Exit For stops at the first hit.
            If CondCap > HeatRej * d And CondCap < HeatRej * 1.5 Then
                ' Me.c is overwritten only after the first pick's PorCond call has run, so each
                ' call sees its own row, with b still 0 for family 0.
                b = 0 : Me.c = z : Exit For
            End If
        Next
        ' z is 0 to 8 only after Exit For. A search that ran out leaves z at 9, and a skipped loop
        ' leaves it at 10, so neither case calls PorCond.
        Select Case z
            Case 0 To 8 : Call PorCond()
        End Select

        ' This is the same search over the 19 rows of family 1. The For restarts i at 0, so the
        ' family 0 result no longer sits in i. In the example above, every family 1 row for
        ' ambient 0 is 11.9 or more, so no row is below 7.8 and nothing is picked here.
        For i = 0 To 18
            ' Family 0 and family 1 overlap in capacity, so both can yield picks. With HeatRej 12,
            ' d 0.97, Zarib 1 and ambient 0, the window is (11.64, 15.6). Family 0 gives row 3 at
            ' 12.2 and family 1 gives row 0 at 11.9.
            CondCap = ArrCond(Bargee, 1, i) / Zarib
            If CondCap > HeatRej * d And CondCap < HeatRej * 1.3 Then
                ' The family 0 calls left b at 0, so b must be set to 1 here before any family 1
                ' call.
                b = 1 : Me.c = i : Exit For
            End If
        Next
        ' When the search runs out, i is left at 19. That is outside 0 To 18, so PorCond is called
        ' only for a match.
        Select Case i
            Case 0 To 18 : Call PorCond()
        End Select
        ' This search starts after the first family 1 match. If that search found nothing (i =
        ' 19), or matched row 18, this loop body never runs.
        For z = i + 1 To 18
            CondCap = ArrCond(Bargee, 1, z) / Zarib
            ' Because of the family 1 dips, this wider window can pick a later row that is smaller
            ' than the first pick, such as row 11 after row 10.
            If CondCap > HeatRej * d And CondCap < HeatRej * 1.5 Then
                b = 1 : Me.c = z : Exit For
            End If
        Next
        ' z is 19 after a search that ran out, or 20 after a skipped loop. Neither value calls
        ' PorCond, so there are at most four calls in all, two per family.
        Select Case z
            Case 0 To 18 : Call PorCond()
        End Select

        ' The header image is set only when exactly one of RbtnH and RbtnS is checked. Otherwise
        ' PicHeader keeps its previous image.
        If RbtnH.Checked = True And RbtnS.Checked = False Then FrmJavab.PicHeader.Image = My.Resources.HCH1
        If RbtnH.Checked = False And RbtnS.Checked = True Then FrmJavab.PicHeader.Image = My.Resources.HCS1

        ' Unlike the header, the title image is set on every click that passes the two checks.
        FrmJavab.PicTitr.Image = My.Resources.TitrCond1

        ' If both buttons were checked, the RbtnH line runs last and its image wins.
        If RbtnS.Checked = True Then FrmJavab.PicAks.Image = My.Resources.Cond1
        If RbtnH.Checked = True Then FrmJavab.PicAks.Image = My.Resources.HCH2
        ' Txt1 shows the compressor as the combo's Text, which the first check keeps from being
        ' empty.
        FrmJavab.Txt1.Text = CmbxCompMdl_Cond.Text
        ' Label2 and Label4 get the same fixed captions on every click. Only the values beside
        ' them depend on the buttons.
        FrmJavab.Label2.Text = "شرایط کاربری:"
        FrmJavab.Label4.Text = "دمای محیط:"
        ' Txt4 follows the same three buttons that set Bargee.
        If RBtnSard_Cond.Checked = True Then FrmJavab.Txt4.Text = "کمتر از 35 سانتیگراد "
        If RBtnMid_Cond.Checked = True Then FrmJavab.Txt4.Text = "بین 35 تا 40 سانتیگراد"
        If RBtnGarm_Cond.Checked = True Then FrmJavab.Txt4.Text = "بیشتر از 40 سانتیگراد"
        ' Label6 gets the ΔT caption here. Txt6, set below, takes its value from both the
        ' application and the ambient buttons.
        FrmJavab.Label6.Text = "ΔT:"
        ' RBtnBala and RbtnTahC show 13, 11 and 9 for the three ambient buttons, while RBtnPain
        ' shows 12, 10 and 8. If no ambient button is checked, Txt6 keeps its previous text.
        If RBtnBala.Checked = True Then
            FrmJavab.Txt2.Text = "سردخانه بالای صفر"
            If RBtnSard_Cond.Checked = True Then
                FrmJavab.Txt6.Text = "13 ˚ C"
            ElseIf RBtnMid_Cond.Checked = True Then
                FrmJavab.Txt6.Text = "11 ˚ C"
            ElseIf RBtnGarm_Cond.Checked = True Then
                FrmJavab.Txt6.Text = "9 ˚ C"
            End If
        End If
        If RbtnTahC.Checked = True Then
            FrmJavab.Txt2.Text = "تهویه مطبوع"
            If RBtnSard_Cond.Checked = True Then
                FrmJavab.Txt6.Text = "13 ˚ C"
            ElseIf RBtnMid_Cond.Checked = True Then
                FrmJavab.Txt6.Text = "11 ˚ C"
            ElseIf RBtnGarm_Cond.Checked = True Then
                FrmJavab.Txt6.Text = "9 ˚ C"
            End If
        End If
        If RBtnPain.Checked = True Then
            FrmJavab.Txt2.Text = "سردخانه زیر صفر"
            If RBtnSard_Cond.Checked = True Then
                FrmJavab.Txt6.Text = "12 ˚ C"
            ElseIf RBtnMid_Cond.Checked = True Then
                FrmJavab.Txt6.Text = "10 ˚ C"
            ElseIf RBtnGarm_Cond.Checked = True Then
                FrmJavab.Txt6.Text = "8 ˚ C"
            End If
        End If
        ' Txt3 copies its text from RBtnSard, RBtnGarm and RBtnMid, which are different controls
        ' from the _Cond buttons being tested.
        If RBtnSard_Cond.Checked = True Then FrmJavab.Txt3.Text = RBtnSard.Text
        If RBtnGarm_Cond.Checked = True Then FrmJavab.Txt3.Text = RBtnGarm.Text
        ' Txt3 is written in the order Sard, Garm, Mid, while Txt4 above uses Sard, Mid, Garm.
        ' With only one button checked, the order has no effect.
        If RBtnMid_Cond.Checked = True Then FrmJavab.Txt3.Text = RBtnMid.Text
        ' This shows the refrigerant exactly as the combo lists it. It is the same selection whose
        ' index picked the table and Zarib.
        FrmJavab.Txt5.Text = CmbxRef.SelectedItem.ToString
        FrmJavab.BtnCond_Jav.Text = "انتخاب اواپراتور"
        FrmJavab.GrpJavab.ForeColor = Color.DarkSlateBlue
        ' These are the same colour values given to FrmJavab.BackColor above, so the six text
        ' boxes blend into the form.
        FrmJavab.Txt1.BackColor = Color.FromArgb(234, 226, 235) : FrmJavab.Txt2.BackColor = Color.FromArgb(234, 226, 235) : FrmJavab.Txt3.BackColor = Color.FromArgb(234, 226, 235) : FrmJavab.Txt4.BackColor = Color.FromArgb(234, 226, 235) : FrmJavab.Txt5.BackColor = Color.FromArgb(234, 226, 235) : FrmJavab.Txt6.BackColor = Color.FromArgb(234, 226, 235)
        ' Label6 takes the same font as Txt1, held in FontE.
        FontE = FrmJavab.Txt1.Font
        FrmJavab.Label6.Font = FontE
        ' Show does nothing more for a form that is already visible from an earlier click, so
        ' BringToFront is what brings it back on top.
        FrmJavab.Show() : FrmJavab.BringToFront()
    End Sub
End Class
