''' <summary>
''' Fills the print sheet FrmPrint from the results on FrmJavab for whichever of the four model
''' radio buttons is checked, then closes this form and shows the sheet. The one click handler runs
''' in a fixed order. It copies the header values and the model name, makes the optional rows
''' visible again, and titles the header rows according to whether FrmJavab's Label6 is visible. It
''' then picks one of three sheet layouts from FrmJavab's BackColor, which sets group titles, label
''' texts, positions and fixed texts. Last, it copies the checked model's column of FrmJavab values
''' with units appended. The layout step reads the model name written at the top, and the value step
''' overwrites some fields that the layout step prepared.
''' </summary>
Public Class FrmPP

    Private Sub BtnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrint.Click

        ' TxtC1 to TxtC3 take Txt1, Txt5 and Txt2 in every mode. The remaining header values are
        ' filled only inside the mode branches below.
        FrmPrint.TxtC1.Text = FrmJavab.Txt1.Text
        FrmPrint.TxtC2.Text = FrmJavab.Txt5.Text
        FrmPrint.TxtC3.Text = FrmJavab.Txt2.Text
        ' Strings.Format with a DateTime uses .NET custom date formatting, where "/" is the
        ' current culture's date separator, so a culture with another separator prints that
        ' instead of a slash.
        FrmPrint.TxtDate.Text = Format(Today, "yyyy/MM/dd")
        ' The fin spacing and the shell material below are read from the chosen model's name.
        For Each rbtn As RadioButton In {Rbtn1, Rbtn2, Rbtn3, Rbtn4}
            ' The model name has to be on LblMdl before the layout step, because the tests there
            ' read characters of LblMdl. If no button is checked, the label keeps the text from
            ' the previous fill.
            If rbtn.Checked Then FrmPrint.LblMdl.Text = rbtn.Text
        Next
        ' The rows that a unit type or the capacity mode hides below are shown again first, so a
        ' sheet that is filled again keeps none hidden from before.
        For Each row As Control In New Control() {FrmPrint.LblC4, FrmPrint.TxtC4, FrmPrint.LblC5, FrmPrint.TxtC5, FrmPrint.LblC6, FrmPrint.TxtC6, FrmPrint.LblW5, FrmPrint.TxtW5, FrmPrint.LblF4, FrmPrint.TxtF4, FrmPrint.LblD1, FrmPrint.TxtD1, FrmPrint.LblD2, FrmPrint.TxtD2}
            row.Visible = True
        Next

        ' Label6 chooses between two header layouts. When it is visible, the first row is titled
        ' compressor model and rows C4 to C6 carry values. When it is hidden, the first row is
        ' titled desired capacity and row C6 is dropped. The unit-type branches below then retitle
        ' rows C3 to C6 for each mode.
        If FrmJavab.Label6.Visible = True Then

            FrmPrint.LblC1.Text = "مدل کمپرسور:"
            ' Each retitle comes with its own fixed pixel point on FrmPrint, because the same
            ' label holds texts of different lengths across modes. Changing a text without its
            ' point leaves the label where the old text was placed.
            FrmPrint.LblC1.Location = New Point(622, 30)
            FrmPrint.LblC3.Text = "شرایط کاربری:"
            FrmPrint.LblC3.Location = New Point(623, 51)
            FrmPrint.TxtC3.Text = FrmJavab.Txt2.Text
            FrmPrint.LblC4.Text = "شرایط آب و هوایی:"
            FrmPrint.LblC4.Location = New Point(223, 51)
            ' In this mode rows C4 to C6 take Txt3, Txt6 and Txt4. Only the C3 and C4 titles are
            ' set here; the C5 and C6 titles come from the unit-type branch.
            FrmPrint.TxtC4.Text = FrmJavab.Txt3.Text
            FrmPrint.TxtC5.Text = FrmJavab.Txt6.Text
            FrmPrint.TxtC6.Text = FrmJavab.Txt4.Text

        ElseIf FrmJavab.Label6.Visible = False Then

            FrmPrint.LblC1.Text = "ظرفیت مطلوب:"
            FrmPrint.LblC1.Location = New Point(618, 30)
            ' In capacity mode each of the three unit-type layouts below either fills row C4 or
            ' hides it, and all three hide C5.
            FrmPrint.LblC6.Visible = False
            FrmPrint.TxtC6.Visible = False

        End If

        ' FrmJavab's BackColor is the only signal for which unit type the results describe.
        ' LightGoldenrodYellow gives the coil, fan and defrost layout; RGB 234,226,235 gives the
        ' coil and fan layout without defrost; RGB 226,237,254 gives the water and connections
        ' layout. .NET Color equality also compares whether a color is named, so FrmJavab must set
        ' each color the same way it is written here. If none matches, titles and fixed texts keep
        ' what the sheet held before.
        If FrmJavab.BackColor = Color.LightGoldenrodYellow Then

            FrmPrint.GrpW.Text = "مشخصات کویل"
            FrmPrint.GrpF.Text = "مشخصات فن"
            FrmPrint.GrpD.Text = "مشخصات دیفراست"
            FrmPrint.GrpD.Visible = True
            ' With the defrost group shown, the fan group takes the right half: 377 + 362 = 739,
            ' the same right edge the full-width fan group reaches in the no-defrost layout (11 +
            ' 728).
            FrmPrint.GrpF.Width = 362
            FrmPrint.GrpF.Location = New Point(377, 419)
            FrmPrint.LblU2.Text = "فاصله فین:"
            FrmPrint.LblU2.Location = New Point(276, 47)

            ' Mid counts from 1, so this tests the third character of the model name. A gives 4.5
            ' mm, E gives 6.5 mm and F gives 9 mm. Any other character gives 12 mm, and so does a
            ' name shorter than three characters, for which Mid returns an empty string. The test
            ' is case-sensitive unless Option Compare Text is in effect.
            If Mid(FrmPrint.LblMdl.Text, 3, 1) = "A" Then
                FrmPrint.TxtU2.Text = "4.5 mm"
            ElseIf Mid(FrmPrint.LblMdl.Text, 3, 1) = "E" Then
                FrmPrint.TxtU2.Text = "6.5 mm"
            ElseIf Mid(FrmPrint.LblMdl.Text, 3, 1) = "F" Then
                FrmPrint.TxtU2.Text = "9 mm"
            Else
                FrmPrint.TxtU2.Text = "12 mm"
            End If

            FrmPrint.LblU3.Text = "قطر فن:"
            FrmPrint.LblU3.Location = New Point(296, 68)
            FrmPrint.LblU4.Text = "تعداد فن:"
            FrmPrint.LblU4.Location = New Point(289, 89)

            FrmPrint.LblW1.Text = "سطح تبادل حرارت:"
            FrmPrint.LblW1.Location = New Point(227, 26)
            FrmPrint.LblW2.Text = "حجم گازگیری:"
            FrmPrint.LblW2.Location = New Point(260, 47)
            FrmPrint.LblW3.Text = "جنس کویل:"
            FrmPrint.LblW3.Location = New Point(273, 68)
            ' The coil material is fixed text (copper tube / aluminium fin) in both air layouts
            ' and is not read from FrmJavab.
            FrmPrint.TxtW3.Text = "لوله مسی/ فین آلومینیومی"
            FrmPrint.LblW4.Text = "سایز لوله خروجی:"
            FrmPrint.LblW4.Location = New Point(231, 89)
            FrmPrint.LblW5.Text = "سایز لوله ورودی:"
            FrmPrint.LblW5.Location = New Point(241, 110)

            FrmPrint.LblF1.Text = "دبی جریان هوا:"
            FrmPrint.LblF1.Location = New Point(248, 26)
            FrmPrint.LblF2.Text = "توان:"
            FrmPrint.LblF2.Location = New Point(314, 47)
            FrmPrint.LblF3.Text = "جریان:"
            FrmPrint.LblF3.Location = New Point(305, 68)
            ' This layout has no fan speed row. The reset loop showed it again, so it has to be
            ' hidden on every fill.
            FrmPrint.LblF4.Visible = False
            FrmPrint.TxtF4.Visible = False

            FrmPrint.LblD1.Text = "توان:"
            FrmPrint.LblD1.Location = New Point(316, 26)
            FrmPrint.LblD2.Text = "ولتاژ:"
            FrmPrint.LblD2.Location = New Point(318, 47)

            ' In compressor-model mode, C5 is titled ΔT and C6 cold-room temperature. In capacity
            ' mode, C3 is retitled evaporator temperature over the Txt2 value copied at the top,
            ' C4 becomes ΔT holding Txt4, and C5 is dropped.
            If FrmJavab.Label6.Visible = True Then

                FrmPrint.LblC5.Text = "ΔT:"
                FrmPrint.LblC5.Location = New Point(687, 72)
                FrmPrint.LblC6.Text = "دمای سردخانه:"
                FrmPrint.LblC6.Location = New Point(249, 72)

            ElseIf FrmJavab.Label6.Visible = False Then

                FrmPrint.LblC3.Text = "دمای اواپراتور:"
                FrmPrint.LblC3.Location = New Point(623, 51)
                FrmPrint.LblC4.Text = "ΔT:"
                FrmPrint.LblC4.Location = New Point(320, 51)
                FrmPrint.TxtC4.Text = FrmJavab.Txt4.Text
                FrmPrint.LblC5.Visible = False
                FrmPrint.TxtC5.Visible = False

            End If

        ElseIf FrmJavab.BackColor = Color.FromArgb(234, 226, 235) Then

            FrmPrint.GrpW.Text = "مشخصات کویل"
            FrmPrint.GrpF.Text = "مشخصات فن"
            ' Without the defrost group, the fan group widens to 728 starting at X 11. The fan
            ' labels below move to X 614–677 so they sit at the group's right side. Only this
            ' layout shows the speed row F4.
            FrmPrint.GrpD.Visible = False
            FrmPrint.GrpF.Width = 728
            FrmPrint.GrpF.Location = New Point(11, 419)
            FrmPrint.LblU2.Text = "فاصله فین:"
            FrmPrint.LblU2.Location = New Point(276, 47)

            ' Fin spacing here is one fixed value, independent of the model name.
            FrmPrint.TxtU2.Text = "2.9 mm"

            FrmPrint.LblU3.Text = "قطر فن:"
            FrmPrint.LblU3.Location = New Point(296, 68)
            FrmPrint.LblU4.Text = "تعداد فن:"
            FrmPrint.LblU4.Location = New Point(289, 89)

            FrmPrint.LblW1.Text = "سطح تبادل حرارت:"
            FrmPrint.LblW1.Location = New Point(227, 26)
            FrmPrint.LblW2.Text = "حجم گازگیری:"
            FrmPrint.LblW2.Location = New Point(260, 47)
            FrmPrint.LblW3.Text = "جنس کویل:"
            FrmPrint.LblW3.Location = New Point(273, 68)
            FrmPrint.TxtW3.Text = "لوله مسی/ فین آلومینیومی"
            FrmPrint.LblW4.Text = "سایز لوله خروجی:"
            FrmPrint.LblW4.Location = New Point(231, 89)
            FrmPrint.LblW5.Text = "سایز لوله ورودی:"
            FrmPrint.LblW5.Location = New Point(241, 110)

            FrmPrint.LblF1.Text = "دبی جریان هوا:"
            FrmPrint.LblF1.Location = New Point(614, 26)
            FrmPrint.LblF2.Text = "توان:"
            FrmPrint.LblF2.Location = New Point(677, 47)
            FrmPrint.LblF3.Text = "جریان:"
            FrmPrint.LblF3.Location = New Point(668, 68)
            FrmPrint.LblF4.Text = "سرعت:"
            FrmPrint.LblF4.Location = New Point(658, 87)

            ' The defrost rows are hidden together with their group. The reset loop shows them
            ' again, so they are hidden again on every fill of this layout.
            FrmPrint.LblD1.Visible = False
            FrmPrint.TxtD1.Visible = False
            FrmPrint.LblD2.Visible = False
            FrmPrint.TxtD2.Visible = False

            ' In compressor-model mode, C5 is titled ΔT and C6 ambient temperature. In capacity
            ' mode, C3 is retitled ΔT over the Txt2 value and rows C4 and C5 are both hidden,
            ' which leaves only C1 to C3 in the header.
            If FrmJavab.Label6.Visible = True Then

                FrmPrint.LblC5.Text = "ΔT:"
                FrmPrint.LblC5.Location = New Point(687, 72)
                FrmPrint.LblC6.Text = "دمای محیط:"
                FrmPrint.LblC6.Location = New Point(269, 72)

            ElseIf FrmJavab.Label6.Visible = False Then

                FrmPrint.LblC3.Text = "ΔT:"
                FrmPrint.LblC3.Location = New Point(685, 51)
                FrmPrint.LblC4.Visible = False
                FrmPrint.TxtC4.Visible = False
                FrmPrint.LblC5.Visible = False
                FrmPrint.TxtC5.Visible = False

            End If

        ElseIf FrmJavab.BackColor = Color.FromArgb(226, 237, 254) Then

            ' The water layout reuses the same controls under other titles. Group W holds
            ' water-flow data, F holds refrigerant connections and D holds water connections, so
            ' each Lbl/Txt pair stands for a different quantity than in the air layouts.
            FrmPrint.GrpW.Text = "مشخصات جریان آب"
            FrmPrint.GrpF.Text = "اتصالات مبرد"
            FrmPrint.GrpD.Text = "اتصالات آب"
            FrmPrint.GrpD.Visible = True
            FrmPrint.GrpF.Width = 362
            FrmPrint.GrpF.Location = New Point(377, 419)
            ' TxtU2, titled condenser length, is not set here. The model block below fills it in
            ' millimetres.
            FrmPrint.LblU2.Text = "طول کندانسور:"
            FrmPrint.LblU2.Location = New Point(253, 47)
            FrmPrint.LblU3.Text = "قطر پوسته:"
            FrmPrint.LblU3.Location = New Point(273, 68)
            FrmPrint.LblU4.Text = "جنس پوسته:"
            FrmPrint.LblU4.Location = New Point(266, 89)
            ' The eighth character of the model name picks the shell material text. The character
            ' 5 gives steel shell with copper-nickel tube. Anything else gives iron shell with
            ' copper tube, including a name shorter than eight characters. The model blocks do not
            ' write TxtU4 in this layout, so this text is what prints.
            If Mid(FrmPrint.LblMdl.Text, 8, 1) = "5" Then
                FrmPrint.TxtU4.Text = "پوسته استیل و لوله کاپرنیکل"
            Else
                FrmPrint.TxtU4.Text = "پوسته آهنی و لوله مسی"
            End If
            FrmPrint.LblW1.Text = "دبی نامی آب:"
            FrmPrint.LblW1.Location = New Point(258, 26)
            FrmPrint.LblW2.Text = "افت فشار نامی:"
            FrmPrint.LblW2.Location = New Point(245, 47)
            FrmPrint.LblW3.Text = "حداکثر دبی آب:"
            FrmPrint.LblW3.Location = New Point(250, 68)
            FrmPrint.LblW4.Text = "حجم آب گیری:"
            FrmPrint.LblW4.Location = New Point(254, 89)
            ' This layout has four water rows; W5 was shown again by the reset loop and is hidden
            ' here.
            FrmPrint.LblW5.Visible = False
            FrmPrint.TxtW5.Visible = False

            FrmPrint.LblF1.Text = "ورودی مبرد:"
            FrmPrint.LblF1.Location = New Point(273, 26)
            FrmPrint.LblF2.Text = "خروجی مبرد:"
            FrmPrint.LblF2.Location = New Point(265, 47)
            FrmPrint.LblF3.Text = "شیر اطمینان:"
            FrmPrint.LblF3.Location = New Point(264, 68)
            FrmPrint.LblF4.Visible = False
            FrmPrint.TxtF4.Visible = False

            FrmPrint.LblD1.Text = "ورود و خروج آب:"
            FrmPrint.LblD1.Location = New Point(249, 26)
            FrmPrint.LblD2.Text = "درپوش تخلیه آب:"
            FrmPrint.LblD2.Location = New Point(241, 47)

            ' In compressor-model mode, C5 is titled inlet water quality and C6 inlet water
            ' temperature. In capacity mode, C3 becomes inlet water temperature over Txt2, C4
            ' becomes inlet water quality holding Txt3, and C5 is hidden.
            If FrmJavab.Label6.Visible = True Then

                FrmPrint.LblC5.Text = "کیفیت آب ورودی:"
                FrmPrint.LblC5.Location = New Point(605, 72)
                FrmPrint.LblC6.Text = "دمای آب ورودی:"
                FrmPrint.LblC6.Location = New Point(245, 72)

            ElseIf FrmJavab.Label6.Visible = False Then

                FrmPrint.LblC3.Text = "دمای آب ورودی:"
                FrmPrint.LblC3.Location = New Point(611, 51)
                FrmPrint.LblC4.Text = "کیفیت آب ورودی:"
                FrmPrint.LblC4.Location = New Point(239, 51)
                FrmPrint.TxtC4.Text = FrmJavab.Txt3.Text
                FrmPrint.LblC5.Visible = False
                FrmPrint.TxtC5.Visible = False

            End If

        End If

        ' Each of the four blocks copies one column of FrmJavab, and its source names carry the
        ' button's digit: Rbtn2 reads TxtCap2, TxtFanDia2, PicAbaad2 and so on. Units are appended
        ' as plain text, so an empty source prints only the unit, for example " kW". If no button
        ' is checked, no block runs and the value fields and picture keep the previous fill.
        If Rbtn1.Checked = True Then

            FrmPrint.LblMdl.Text = Rbtn1.Text
            FrmPrint.TxtU1.Text = FrmJavab.TxtCap1.Text + " kW"
            ' TxtU3 is written here without a unit. Only the water layout rewrites it with " cm",
            ' so the air layouts print the fan diameter bare.
            FrmPrint.TxtU3.Text = FrmJavab.TxtFanDia1.Text

            ' The same BackColor test picks which FrmJavab labels feed the fields. E-prefixed
            ' labels feed the defrost layout, C-prefixed labels feed the no-defrost layout, and
            ' the water labels feed the third. Rows a layout hides, such as TxtF4 in the first,
            ' are not filled.
            If FrmJavab.BackColor = Color.LightGoldenrodYellow Then

                FrmPrint.TxtU4.Text = FrmJavab.TxtFanNo1.Text
                FrmPrint.TxtU5.Text = FrmJavab.LblEW1.Text + " kg"
                FrmPrint.TxtW1.Text = FrmJavab.TxtSath1.Text + " m^2"
                FrmPrint.TxtW2.Text = FrmJavab.LblEV1.Text + " lit"
                FrmPrint.TxtW4.Text = FrmJavab.LblEout1.Text + " inch"
                FrmPrint.TxtW5.Text = FrmJavab.LblEin.Text + " inch"
                FrmPrint.TxtF1.Text = FrmJavab.TxtHava1.Text + " m^3/h"
                FrmPrint.TxtF2.Text = FrmJavab.LblEFP1.Text + " W"
                FrmPrint.TxtF3.Text = FrmJavab.Lbli1.Text + " A"
                FrmPrint.TxtD1.Text = FrmJavab.LblDP1.Text + " W"
                FrmPrint.TxtD2.Text = FrmJavab.LblDV1.Text + " V"

            ElseIf FrmJavab.BackColor = Color.FromArgb(234, 226, 235) Then

                FrmPrint.TxtU4.Text = FrmJavab.TxtFanNo1.Text
                FrmPrint.TxtU5.Text = FrmJavab.LblCW1.Text + " kg"
                FrmPrint.TxtW1.Text = FrmJavab.TxtSath1.Text + " m^2"
                FrmPrint.TxtW2.Text = FrmJavab.LblCV1.Text + " lit"
                FrmPrint.TxtW4.Text = FrmJavab.LblCout1.Text + " inch"
                FrmPrint.TxtW5.Text = FrmJavab.LblCin1.Text + " inch"
                FrmPrint.TxtF1.Text = FrmJavab.TxtHava1.Text + " m^3/h"
                FrmPrint.TxtF2.Text = FrmJavab.LblFPC1.Text + " W"
                FrmPrint.TxtF3.Text = FrmJavab.LblCi1.Text + " A"
                FrmPrint.TxtF4.Text = FrmJavab.LblFV1.Text + " rpm"

            ElseIf FrmJavab.BackColor = Color.FromArgb(226, 237, 254) Then

                ' In the water layout the column's controls carry other quantities than their
                ' names suggest. TxtSath gives the condenser length in mm, TxtFanNo the nominal
                ' water flow and TxtHava the water volume in litres, matching the titles set in
                ' the layout step.
                FrmPrint.TxtU3.Text = FrmJavab.TxtFanDia1.Text + " cm"
                FrmPrint.TxtU2.Text = FrmJavab.TxtSath1.Text + " mm"
                FrmPrint.TxtU5.Text = FrmJavab.LblW1.Text + " kg"
                FrmPrint.TxtW1.Text = FrmJavab.TxtFanNo1.Text + " m^3/h"
                FrmPrint.TxtW2.Text = FrmJavab.LblOft1.Text + " kPa"
                FrmPrint.TxtW3.Text = FrmJavab.LblDebi1.Text + " m^3/h"
                FrmPrint.TxtW4.Text = FrmJavab.TxtHava1.Text + " lit"
                FrmPrint.TxtF1.Text = FrmJavab.LblRefi1.Text + " inch"
                FrmPrint.TxtF2.Text = FrmJavab.LblRot1.Text + " inch"
                FrmPrint.TxtF3.Text = FrmJavab.LblRefO1.Text + " inch"
                FrmPrint.TxtD1.Text = FrmJavab.LblAb1.Text + " inch"
                FrmPrint.TxtD2.Text = FrmJavab.LblTakh1.Text + " inch"

            End If
            ' The picture comes from the same column as the values, so the sheet's drawing follows
            ' the checked model.
            FrmPrint.PictureBox1.Image = FrmJavab.PicAbaad1.Image
        End If

        ' The second column uses the same mapping. The four blocks are separate If statements, so
        ' a change to the mapping has to be made in each of them.
        If Rbtn2.Checked = True Then

            FrmPrint.LblMdl.Text = Rbtn2.Text
            FrmPrint.TxtU1.Text = FrmJavab.TxtCap2.Text + " kW"
            FrmPrint.TxtU3.Text = FrmJavab.TxtFanDia2.Text

            If FrmJavab.BackColor = Color.LightGoldenrodYellow Then

                FrmPrint.TxtU4.Text = FrmJavab.TxtFanNo2.Text
                FrmPrint.TxtU5.Text = FrmJavab.LblEW2.Text + " kg"
                FrmPrint.TxtW1.Text = FrmJavab.TxtSath2.Text + " m^2"
                FrmPrint.TxtW2.Text = FrmJavab.LblEV2.Text + " lit"
                FrmPrint.TxtW4.Text = FrmJavab.LblEout2.Text + " inch"
                FrmPrint.TxtW5.Text = FrmJavab.LblEin2.Text + " inch"
                FrmPrint.TxtF1.Text = FrmJavab.TxtHava2.Text + " m^3/h"
                FrmPrint.TxtF2.Text = FrmJavab.LblEFP2.Text + " W"
                FrmPrint.TxtF3.Text = FrmJavab.Lbli2.Text + " A"
                FrmPrint.TxtD1.Text = FrmJavab.LblDP2.Text + " W"
                FrmPrint.TxtD2.Text = FrmJavab.LblDV2.Text + " V"

            ElseIf FrmJavab.BackColor = Color.FromArgb(234, 226, 235) Then

                FrmPrint.TxtU4.Text = FrmJavab.TxtFanNo2.Text
                FrmPrint.TxtU5.Text = FrmJavab.LblCW2.Text + " kg"
                FrmPrint.TxtW1.Text = FrmJavab.TxtSath2.Text + " m^2"
                FrmPrint.TxtW2.Text = FrmJavab.LblCV2.Text + " lit"
                FrmPrint.TxtW4.Text = FrmJavab.LblCout2.Text + " inch"
                FrmPrint.TxtW5.Text = FrmJavab.LblCin2.Text + " inch"
                FrmPrint.TxtF1.Text = FrmJavab.TxtHava2.Text + " m^3/h"
                FrmPrint.TxtF2.Text = FrmJavab.LblFPC2.Text + " W"
                FrmPrint.TxtF3.Text = FrmJavab.LblCi2.Text + " A"
                FrmPrint.TxtF4.Text = FrmJavab.LblFV2.Text + " rpm"

            ElseIf FrmJavab.BackColor = Color.FromArgb(226, 237, 254) Then

                FrmPrint.TxtU3.Text = FrmJavab.TxtFanDia2.Text + " cm"
                FrmPrint.TxtU2.Text = FrmJavab.TxtSath2.Text + " mm"
                FrmPrint.TxtU5.Text = FrmJavab.LblW2.Text + " kg"
                FrmPrint.TxtW1.Text = FrmJavab.TxtFanNo2.Text + " m^3/h"
                FrmPrint.TxtW2.Text = FrmJavab.LblOft2.Text + " kPa"
                FrmPrint.TxtW3.Text = FrmJavab.LblDebi2.Text + " m^3/h"
                FrmPrint.TxtW4.Text = FrmJavab.TxtHava2.Text + " lit"
                FrmPrint.TxtF1.Text = FrmJavab.LblRefi2.Text + " inch"
                FrmPrint.TxtF2.Text = FrmJavab.LblRot2.Text + " inch"
                FrmPrint.TxtF3.Text = FrmJavab.LblRefO2.Text + " inch"
                FrmPrint.TxtD1.Text = FrmJavab.LblAb2.Text + " inch"
                FrmPrint.TxtD2.Text = FrmJavab.LblTakh2.Text + " inch"

            End If
            FrmPrint.PictureBox1.Image = FrmJavab.PicAbaad2.Image

        End If

        ' The third column uses the same mapping as the first two.
        If Rbtn3.Checked = True Then

            FrmPrint.LblMdl.Text = Rbtn3.Text
            FrmPrint.TxtU1.Text = FrmJavab.TxtCap3.Text + " kW"
            FrmPrint.TxtU3.Text = FrmJavab.TxtFanDia3.Text

            If FrmJavab.BackColor = Color.LightGoldenrodYellow Then

                FrmPrint.TxtU4.Text = FrmJavab.TxtFanNo3.Text
                FrmPrint.TxtU5.Text = FrmJavab.LblEW3.Text + " kg"
                FrmPrint.TxtW1.Text = FrmJavab.TxtSath3.Text + " m^2"
                FrmPrint.TxtW2.Text = FrmJavab.LblEV3.Text + " lit"
                FrmPrint.TxtW4.Text = FrmJavab.LblEout3.Text + " inch"
                FrmPrint.TxtW5.Text = FrmJavab.LblEin3.Text + " inch"
                FrmPrint.TxtF1.Text = FrmJavab.TxtHava3.Text + " m^3/h"
                FrmPrint.TxtF2.Text = FrmJavab.LblEFP3.Text + " W"
                FrmPrint.TxtF3.Text = FrmJavab.Lbli3.Text + " A"
                FrmPrint.TxtD1.Text = FrmJavab.LblDP3.Text + " W"
                FrmPrint.TxtD2.Text = FrmJavab.LblDV3.Text + " V"

            ElseIf FrmJavab.BackColor = Color.FromArgb(234, 226, 235) Then

                FrmPrint.TxtU4.Text = FrmJavab.TxtFanNo3.Text
                FrmPrint.TxtU5.Text = FrmJavab.LblCW3.Text + " kg"
                FrmPrint.TxtW1.Text = FrmJavab.TxtSath3.Text + " m^2"
                FrmPrint.TxtW2.Text = FrmJavab.LblCV3.Text + " lit"
                FrmPrint.TxtW4.Text = FrmJavab.LblCout3.Text + " inch"
                FrmPrint.TxtW5.Text = FrmJavab.LblCin3.Text + " inch"
                FrmPrint.TxtF1.Text = FrmJavab.TxtHava3.Text + " m^3/h"
                FrmPrint.TxtF2.Text = FrmJavab.LblFPC3.Text + " W"
                FrmPrint.TxtF3.Text = FrmJavab.LblCi3.Text + " A"
                FrmPrint.TxtF4.Text = FrmJavab.LblFV3.Text + " rpm"

            ElseIf FrmJavab.BackColor = Color.FromArgb(226, 237, 254) Then

                FrmPrint.TxtU3.Text = FrmJavab.TxtFanDia3.Text + " cm"
                FrmPrint.TxtU2.Text = FrmJavab.TxtSath3.Text + " mm"
                FrmPrint.TxtU5.Text = FrmJavab.LblW3.Text + " kg"
                FrmPrint.TxtW1.Text = FrmJavab.TxtFanNo3.Text + " m^3/h"
                FrmPrint.TxtW2.Text = FrmJavab.LblOft3.Text + " kPa"
                FrmPrint.TxtW3.Text = FrmJavab.LblDebi3.Text + " m^3/h"
                FrmPrint.TxtW4.Text = FrmJavab.TxtHava3.Text + " lit"
                FrmPrint.TxtF1.Text = FrmJavab.LblRefi3.Text + " inch"
                FrmPrint.TxtF2.Text = FrmJavab.LblRot3.Text + " inch"
                FrmPrint.TxtF3.Text = FrmJavab.LblRefO3.Text + " inch"
                FrmPrint.TxtD1.Text = FrmJavab.LblAb3.Text + " inch"
                FrmPrint.TxtD2.Text = FrmJavab.LblTakh3.Text + " inch"

            End If

            FrmPrint.PictureBox1.Image = FrmJavab.PicAbaad3.Image

        End If

        ' The fourth column uses the same mapping; it is the last block that writes before the
        ' sheet is shown.
        If Rbtn4.Checked = True Then

            FrmPrint.LblMdl.Text = Rbtn4.Text
            FrmPrint.TxtU1.Text = FrmJavab.TxtCap4.Text + " kW"
            FrmPrint.TxtU3.Text = FrmJavab.TxtFanDia4.Text

            If FrmJavab.BackColor = Color.LightGoldenrodYellow Then

                FrmPrint.TxtU4.Text = FrmJavab.TxtFanNo4.Text
                FrmPrint.TxtU5.Text = FrmJavab.LblEW4.Text + " kg"
                FrmPrint.TxtW1.Text = FrmJavab.TxtSath4.Text + " m^2"
                FrmPrint.TxtW2.Text = FrmJavab.LblEV4.Text + " lit"
                FrmPrint.TxtW4.Text = FrmJavab.LblEout4.Text + " inch"
                FrmPrint.TxtW5.Text = FrmJavab.LblEin4.Text + " inch"
                FrmPrint.TxtF1.Text = FrmJavab.TxtHava4.Text + " m^3/h"
                FrmPrint.TxtF2.Text = FrmJavab.LblEFP4.Text + " W"
                FrmPrint.TxtF3.Text = FrmJavab.Lbli4.Text + " A"
                FrmPrint.TxtD1.Text = FrmJavab.LblDP4.Text + " W"
                FrmPrint.TxtD2.Text = FrmJavab.LblDV4.Text + " V"

            ElseIf FrmJavab.BackColor = Color.FromArgb(234, 226, 235) Then

                FrmPrint.TxtU4.Text = FrmJavab.TxtFanNo4.Text
                FrmPrint.TxtU5.Text = FrmJavab.LblCW4.Text + " kg"
                FrmPrint.TxtW1.Text = FrmJavab.TxtSath4.Text + " m^2"
                FrmPrint.TxtW2.Text = FrmJavab.LblCV4.Text + " lit"
                FrmPrint.TxtW4.Text = FrmJavab.LblCout4.Text + " inch"
                FrmPrint.TxtW5.Text = FrmJavab.LblCin4.Text + " inch"
                FrmPrint.TxtF1.Text = FrmJavab.TxtHava4.Text + " m^3/h"
                FrmPrint.TxtF2.Text = FrmJavab.LblFPC4.Text + " W"
                FrmPrint.TxtF3.Text = FrmJavab.LblCi4.Text + " A"
                FrmPrint.TxtF4.Text = FrmJavab.LblFV4.Text + " rpm"

            ElseIf FrmJavab.BackColor = Color.FromArgb(226, 237, 254) Then

                FrmPrint.TxtU3.Text = FrmJavab.TxtFanDia4.Text + " cm"
                FrmPrint.TxtU2.Text = FrmJavab.TxtSath4.Text + " mm"
                FrmPrint.TxtU5.Text = FrmJavab.LblW4.Text + " kg"
                FrmPrint.TxtW1.Text = FrmJavab.TxtFanNo4.Text + " m^3/h"
                FrmPrint.TxtW2.Text = FrmJavab.LblOft4.Text + " kPa"
                FrmPrint.TxtW3.Text = FrmJavab.LblDebi4.Text + " m^3/h"
                FrmPrint.TxtW4.Text = FrmJavab.TxtHava4.Text + " lit"
                FrmPrint.TxtF1.Text = FrmJavab.LblRefi4.Text + " inch"
                FrmPrint.TxtF2.Text = FrmJavab.LblRot4.Text + " inch"
                FrmPrint.TxtF3.Text = FrmJavab.LblRefO4.Text + " inch"
                FrmPrint.TxtD1.Text = FrmJavab.LblAb4.Text + " inch"
                FrmPrint.TxtD2.Text = FrmJavab.LblTakh4.Text + " inch"

            End If

            FrmPrint.PictureBox1.Image = FrmJavab.PicAbaad4.Image

        End If
        ' FrmPrint is used through its default instance, so the form that Show displays is the
        ' same one every value above was written to.
        Me.Close()
        FrmPrint.PictureBox1.Focus()
        FrmPrint.Show()

    End Sub

End Class
