''' <summary>
''' Copies the results shown on FrmJavabEN onto the FrmPrintEN sheet for whichever of four models is
''' checked, then closes itself and shows the sheet. The one click handler works in passes over that
''' sheet. First it makes every optional row visible again. Next it sets captions and fixed values
''' for the unit type, which it tells apart only by FrmJavabEN's background colour, and for the
''' capacity mode, which it tells apart by whether FrmJavabEN.Label6 is visible. Last it fills the
''' checked model's values with units appended and copies that model's picture. The order matters:
''' the caption pass writes some value boxes (fin spacing, coil material, shell material) that the
''' model pass leaves alone for those types, while the model pass overwrites fan diameter and
''' condenser length only for the water type.
''' </summary>
Public Class FrmPPEN

    Private Sub BtnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrint.Click

        FrmPrintEN.PictureBox1.Focus()

        ' These three value rows are filled the same way for every unit type and mode; rows four
        ' to six are set per mode below.
        FrmPrintEN.TxtC1.Text = FrmJavabEN.Txt1.Text
        FrmPrintEN.TxtC2.Text = FrmJavabEN.Txt5.Text
        FrmPrintEN.TxtC3.Text = FrmJavabEN.Txt2.Text
        ' In a .NET custom date format the slash stands for the current culture's date separator,
        ' so the printed date uses that separator rather than always a slash.
        FrmPrintEN.TxtDate.Text = Format(Today, "yyyy/MM/dd")
        ' The fin spacing and the shell material below are read from the chosen model's name.
        For Each rbtn As RadioButton In {Rbtn1, Rbtn2, Rbtn3, Rbtn4}
            ' If no button is checked, LblMdl keeps the name from the previous fill, and the Mid
            ' lookups below read that older name.
            If rbtn.Checked Then FrmPrintEN.LblMdl.Text = rbtn.Text
        Next
        ' The rows that a unit type or the capacity mode hides below are shown again first, so a
        ' sheet that is filled again keeps none hidden from before.
        For Each row As Control In New Control() {FrmPrintEN.LblC4, FrmPrintEN.TxtC4, FrmPrintEN.LblC5, FrmPrintEN.TxtC5, FrmPrintEN.LblC6, FrmPrintEN.TxtC6, FrmPrintEN.LblW5, FrmPrintEN.TxtW5, FrmPrintEN.LblF4, FrmPrintEN.TxtF4, FrmPrintEN.LblD1, FrmPrintEN.TxtD1, FrmPrintEN.LblD2, FrmPrintEN.TxtD2}
            row.Visible = True
        Next

        ' A visible Label6 selects the mode that lists compressor model, weather and rows C5 and
        ' C6, filled from Txt6 and Txt4. When it is hidden, the desired-capacity mode drops row
        ' C6, and each unit-type branch below relabels or hides rows C3 to C5 in its own way.
        If FrmJavabEN.Label6.Visible = True Then

            FrmPrintEN.LblC1.Text = "Compressor Model:"
            FrmPrintEN.LblC3.Text = "Performing Condition:"
            FrmPrintEN.TxtC3.Text = FrmJavabEN.Txt2.Text
            FrmPrintEN.LblC4.Text = "Weather Condition:"
            FrmPrintEN.TxtC4.Text = FrmJavabEN.Txt3.Text
            FrmPrintEN.TxtC5.Text = FrmJavabEN.Txt6.Text
            FrmPrintEN.TxtC6.Text = FrmJavabEN.Txt4.Text

        ElseIf FrmJavabEN.Label6.Visible = False Then

            ' Only the C1 caption changes here. TxtC5 and TxtC6 keep their old values but end up
            ' hidden, C6 here and C5 in each of the three unit-type branches.
            FrmPrintEN.LblC1.Text = "Desired Capacity:"
            FrmPrintEN.LblC6.Visible = False
            FrmPrintEN.TxtC6.Visible = False

        End If

        ' The unit type is known only from FrmJavabEN's background colour, compared with Color
        ' equality. That equality also tells a named colour from an ARGB colour of the same value.
        ' Three colours are handled. Any other colour leaves group titles, captions and GrpD
        ' visibility as the last fill left them, while the model pass still writes its shared
        ' boxes.
        If FrmJavabEN.BackColor = Color.LightGoldenrodYellow Then

            FrmPrintEN.GrpW.Text = "Coil Spec."
            FrmPrintEN.GrpF.Text = "Fan Spec."
            FrmPrintEN.GrpD.Text = "Defrost Spec."
            ' GrpD is shown or hidden by each unit type; the rows were shown at the top.
            FrmPrintEN.GrpD.Visible = True

            ' The narrow width is used whenever GrpD is shown, as in the water type. The second
            ' unit type, which hides GrpD, widens GrpF to 727 instead.
            FrmPrintEN.GrpF.Width = 362
            FrmPrintEN.GrpF.Location = New Point(12, 414)

            FrmPrintEN.LblU2.Text = "Fin Spacing:"
            ' Mid is one-based, so this reads the third character of the model name. A name whose
            ' third character is E gets 6.5 mm. Any other letter, or a name shorter than three
            ' characters (Mid then returns an empty string), falls through to 12 mm. The model
            ' pass never writes TxtU2 for this type, so the value set here is what prints.
            If Mid(FrmPrintEN.LblMdl.Text, 3, 1) = "A" Then
                FrmPrintEN.TxtU2.Text = "4.5 mm"
            ElseIf Mid(FrmPrintEN.LblMdl.Text, 3, 1) = "E" Then
                FrmPrintEN.TxtU2.Text = "6.5 mm"
            ElseIf Mid(FrmPrintEN.LblMdl.Text, 3, 1) = "F" Then
                FrmPrintEN.TxtU2.Text = "9 mm"
            Else
                FrmPrintEN.TxtU2.Text = "12 mm"
            End If

            FrmPrintEN.LblU3.Text = "Fan Diameter:"
            FrmPrintEN.LblU4.Text = "Fan No.:"

            FrmPrintEN.LblW1.Text = "Surface:"
            FrmPrintEN.LblW2.Text = "Circuit Volume:"
            FrmPrintEN.LblW3.Text = "Coil Material:"
            ' The model pass writes no TxtW3 for either coil type, so this fixed material text
            ' stays on the sheet.
            FrmPrintEN.TxtW3.Text = "Copper tube/ Aluminium Fin"
            FrmPrintEN.LblW4.Text = "Outlet:"
            FrmPrintEN.LblW5.Text = "Inlet:"

            FrmPrintEN.LblF1.Text = "Air Flow:"
            FrmPrintEN.LblF2.Text = "Power:"
            FrmPrintEN.LblF3.Text = "Current:"
            ' This type has no speed row. Only the second unit type fills TxtF4, with an rpm
            ' value.
            FrmPrintEN.LblF4.Visible = False
            FrmPrintEN.TxtF4.Visible = False

            FrmPrintEN.LblD1.Text = "Power:"
            FrmPrintEN.LblD2.Text = "Voltage:"

            ' In the desired-capacity mode, Txt4, which the other mode puts in row C6, moves up to
            ' row C4 under the ΔT caption, because C6 is hidden. Row C5 goes unused and is hidden.
            If FrmJavabEN.Label6.Visible = True Then
                FrmPrintEN.LblC5.Text = "ΔT:"
                FrmPrintEN.LblC6.Text = "Box Temperature:"
            ElseIf FrmJavabEN.Label6.Visible = False Then
                FrmPrintEN.LblC3.Text = "Evaporating Temperature:"
                FrmPrintEN.LblC4.Text = "ΔT:"
                FrmPrintEN.TxtC4.Text = FrmJavabEN.Txt4.Text
                FrmPrintEN.LblC5.Visible = False
                FrmPrintEN.TxtC5.Visible = False
            End If

        ElseIf FrmJavabEN.BackColor = Color.FromArgb(234, 226, 235) Then

            FrmPrintEN.GrpW.Text = "Coil Spec."
            FrmPrintEN.GrpF.Text = "Fan Spec."
            ' Without a defrost group, the D rows are hidden too. The model pass for this type
            ' writes no D values.
            FrmPrintEN.GrpD.Visible = False

            FrmPrintEN.GrpF.Width = 727
            FrmPrintEN.GrpF.Location = New Point(12, 414)

            FrmPrintEN.LblU2.Text = "Fin Spacing:"
            ' Fixed for this type whatever the model name is. The model pass does not overwrite
            ' it.
            FrmPrintEN.TxtU2.Text = "2.9 mm"

            FrmPrintEN.LblU3.Text = "Fan Diameter:"
            FrmPrintEN.LblU4.Text = "Fan No.:"

            FrmPrintEN.LblW1.Text = "Surface:"
            FrmPrintEN.LblW2.Text = "Circuit Volume:"
            FrmPrintEN.LblW3.Text = "Coil Material:"
            FrmPrintEN.TxtW3.Text = "Copper tube/ Aluminium Fin"
            FrmPrintEN.LblW4.Text = "Outlet:"
            FrmPrintEN.LblW5.Text = "Inlet:"

            FrmPrintEN.LblF1.Text = "Air Flow:"
            FrmPrintEN.LblF2.Text = "Power:"
            FrmPrintEN.LblF3.Text = "Current:"
            ' Row F4 was made visible at the top and gets its rpm value in the model pass.
            FrmPrintEN.LblF4.Text = "Speed:"

            FrmPrintEN.LblD1.Visible = False
            FrmPrintEN.TxtD1.Visible = False
            FrmPrintEN.LblD2.Visible = False
            FrmPrintEN.TxtD2.Visible = False

            If FrmJavabEN.Label6.Visible = True Then
                FrmPrintEN.LblC5.Text = "ΔT:"
                FrmPrintEN.LblC6.Text = "Ambient Temperature:"
            ElseIf FrmJavabEN.Label6.Visible = False Then
                ' This mode leaves only rows C1 to C3. C3 is relabelled ΔT while still showing
                ' Txt2 from the top, and C4 and C5 are hidden alongside C6.
                FrmPrintEN.LblC3.Text = "ΔT:"
                FrmPrintEN.LblC4.Visible = False
                FrmPrintEN.TxtC4.Visible = False
                FrmPrintEN.LblC5.Visible = False
                FrmPrintEN.TxtC5.Visible = False
            End If

        ElseIf FrmJavabEN.BackColor = Color.FromArgb(226, 237, 254) Then

            ' The same group boxes and rows are reused with water-side captions. The model pass
            ' fills them from the same FrmJavabEN boxes that carry coil data for the other types.
            FrmPrintEN.GrpW.Text = "Water Spec."
            FrmPrintEN.GrpF.Text = "Refrugerant Connections"
            FrmPrintEN.GrpD.Text = "Water Connections"
            FrmPrintEN.GrpD.Visible = True

            FrmPrintEN.GrpF.Width = 362
            FrmPrintEN.GrpF.Location = New Point(12, 414)

            ' Rows U2 and U3 get their values in the model pass. U4 gets its shell-material text
            ' right here, and the model pass leaves it alone for this type.
            FrmPrintEN.LblU2.Text = "Condenser Length:"     'Condenser Length
            FrmPrintEN.LblU3.Text = "Shell Diameter:"        'Shell Diameter
            FrmPrintEN.LblU4.Text = "Shell Material:"            'Shell Material
            ' Reads the eighth character of the model name. A 5 there selects the stainless shell.
            ' Any other character, or a name shorter than eight characters, gives an empty Mid
            ' result and the carbon-steel text.
            If Mid(FrmPrintEN.LblMdl.Text, 8, 1) = "5" Then
                FrmPrintEN.TxtU4.Text = "Stainless Steel Shell/ Cupro Nickel Tubes"
            Else
                FrmPrintEN.TxtU4.Text = "Carbon Steel Shell/ CLF Copper Tubes"
            End If

            FrmPrintEN.LblW1.Text = "Nominal Water Flow:"    'Nominal Water Flow:
            FrmPrintEN.LblW2.Text = "Niminal Pressure Drop:"    'Nominal Pressure Drop:
            FrmPrintEN.LblW3.Text = "Max. Watre Flow:"      'Max. Water Flow:
            FrmPrintEN.LblW4.Text = "Water Volume:"            'Water Volume:
            ' This type has four water rows and three refrigerant rows, so W5 and F4 are hidden.
            FrmPrintEN.LblW5.Visible = False
            FrmPrintEN.TxtW5.Visible = False

            FrmPrintEN.LblF1.Text = "Refrigerant Inlet:"           'Refrigerant Inlet:
            FrmPrintEN.LblF2.Text = "Refrigerant Outlet:"     'Refrigerant Outlet:
            FrmPrintEN.LblF3.Text = "Safety Valve:"             'Safety Valve:
            FrmPrintEN.LblF4.Visible = False
            FrmPrintEN.TxtF4.Visible = False

            ' The D rows carry water connection sizes here instead of defrost power and voltage.
            FrmPrintEN.LblD1.Text = "Water in/ out:"             'Water in/ out
            FrmPrintEN.LblD2.Text = "Water Drain:"            'Water Drain

            If FrmJavabEN.Label6.Visible = True Then
                FrmPrintEN.LblC5.Text = "Inlet Water Quality"              'Inlet Water Quality:
                FrmPrintEN.LblC6.Text = "Inlet Water Temperature:"    'Inlet Water Temperature:
            ElseIf FrmJavabEN.Label6.Visible = False Then
                ' In this mode the inlet temperature caption moves up to row C3, which still shows
                ' Txt2 from the top. The water quality caption moves to row C4, filled from Txt3,
                ' and C5 is hidden.
                FrmPrintEN.LblC3.Text = "Inlet Water Temperature:"
                FrmPrintEN.LblC4.Text = "Inlet Water Quality"
                FrmPrintEN.TxtC4.Text = FrmJavabEN.Txt3.Text
                FrmPrintEN.LblC5.Visible = False
                FrmPrintEN.TxtC5.Visible = False
            End If

        End If

        ' Each of the four blocks copies the same set of FrmJavabEN boxes, whose names end in that
        ' model's number 1 to 4, and runs only if its own button is checked. Changing one mapping
        ' means changing all four blocks alike. With no button checked, the value boxes and the
        ' picture keep the previous fill.
        If Rbtn1.Checked = True Then
            FrmPrintEN.LblMdl.Text = Rbtn1.Text
            ' Plus on two strings concatenates, so a capacity text of 12.5 prints as 12.5 kW. An
            ' empty box still prints the bare unit.
            FrmPrintEN.TxtU1.Text = FrmJavabEN.TxtCap1.Text + " kW"

            ' Written without a unit for both coil types. The water branch below overwrites it
            ' with cm appended, so this line must stay ahead of that branch.
            FrmPrintEN.TxtU3.Text = FrmJavabEN.TxtFanDia1.Text

            ' For the coil-with-defrost type, weight, volume, connections, fan power and current
            ' come from the LblE and Lbli labels. Defrost power and voltage come from LblDP and
            ' LblDV.
            If FrmJavabEN.BackColor = Color.LightGoldenrodYellow Then
                FrmPrintEN.TxtU4.Text = FrmJavabEN.TxtFanNo1.Text
                FrmPrintEN.TxtU5.Text = FrmJavabEN.LblEW1.Text + " kg"
                FrmPrintEN.TxtW1.Text = FrmJavabEN.TxtSath1.Text + " m^2"
                FrmPrintEN.TxtW2.Text = FrmJavabEN.LblEV1.Text + " lit"
                FrmPrintEN.TxtW4.Text = FrmJavabEN.LblEout1.Text + " inch"
                FrmPrintEN.TxtW5.Text = FrmJavabEN.LblEin.Text + " inch"
                FrmPrintEN.TxtF1.Text = FrmJavabEN.TxtHava1.Text + " m^3/h"
                FrmPrintEN.TxtF2.Text = FrmJavabEN.LblEFP1.Text + " W"
                FrmPrintEN.TxtF3.Text = FrmJavabEN.Lbli1.Text + " A"
                FrmPrintEN.TxtD1.Text = FrmJavabEN.LblDP1.Text + " W"
                FrmPrintEN.TxtD2.Text = FrmJavabEN.LblDV1.Text + " V"

            ElseIf FrmJavabEN.BackColor = Color.FromArgb(234, 226, 235) Then
                ' For the second coil type the values come from the LblC labels. A fan speed in
                ' rpm fills row F4, which stays visible for this type.
                FrmPrintEN.TxtU4.Text = FrmJavabEN.TxtFanNo1.Text
                FrmPrintEN.TxtU5.Text = FrmJavabEN.LblCW1.Text + " kg"
                FrmPrintEN.TxtW1.Text = FrmJavabEN.TxtSath1.Text + " m^2"
                FrmPrintEN.TxtW2.Text = FrmJavabEN.LblCV1.Text + " lit"
                FrmPrintEN.TxtW4.Text = FrmJavabEN.LblCout1.Text + " inch"
                FrmPrintEN.TxtW5.Text = FrmJavabEN.LblCin1.Text + " inch"
                FrmPrintEN.TxtF1.Text = FrmJavabEN.TxtHava1.Text + " m^3/h"
                FrmPrintEN.TxtF2.Text = FrmJavabEN.LblFPC1.Text + " W"
                FrmPrintEN.TxtF3.Text = FrmJavabEN.LblCi1.Text + " A"
                FrmPrintEN.TxtF4.Text = FrmJavabEN.LblFV1.Text + " rpm"

            ElseIf FrmJavabEN.BackColor = Color.FromArgb(226, 237, 254) Then
                ' For the water type the coil-named input boxes hold other quantities. TxtFanDia
                ' gives shell diameter, TxtSath condenser length, TxtFanNo nominal water flow and
                ' TxtHava water volume. The captions set above must match these positions. TxtU4
                ' is not written, so the shell material chosen earlier stays.
                FrmPrintEN.TxtU3.Text = FrmJavabEN.TxtFanDia1.Text + " cm"       'Shell Diameter
                FrmPrintEN.TxtU2.Text = FrmJavabEN.TxtSath1.Text + " mm" 'Condenser Length
                FrmPrintEN.TxtU5.Text = FrmJavabEN.LblW1.Text + " kg"
                FrmPrintEN.TxtW1.Text = FrmJavabEN.TxtFanNo1.Text + " m^3/h"
                FrmPrintEN.TxtW2.Text = FrmJavabEN.LblOft1.Text + " kPa" 'Nominal Pressure Drop:
                FrmPrintEN.TxtW3.Text = FrmJavabEN.LblDebi1.Text + " m^3/h"     'Max. Water Flow:
                FrmPrintEN.TxtW4.Text = FrmJavabEN.TxtHava1.Text + " lit"    'Water Volume:
                FrmPrintEN.TxtF1.Text = FrmJavabEN.LblRefi1.Text + " inch"         'Refrigerant Inlet:
                FrmPrintEN.TxtF2.Text = FrmJavabEN.LblRot1.Text + " inch"   'Refrigerant Outlet:
                FrmPrintEN.TxtF3.Text = FrmJavabEN.LblRefO1.Text + " inch"             'Safety Valve:
                FrmPrintEN.TxtD1.Text = FrmJavabEN.LblAb1.Text + " inch"        'Water in/ out
                FrmPrintEN.TxtD2.Text = FrmJavabEN.LblTakh1.Text + " inch"
            End If
            ' The sheet's picture follows the checked model, whatever the unit type.
            FrmPrintEN.PictureBox1.Image = FrmJavabEN.PicAbaad1.Image

        End If

        ' Same field-by-field mapping as the first block, using the boxes numbered 2.
        If Rbtn2.Checked = True Then
            FrmPrintEN.LblMdl.Text = Rbtn2.Text
            FrmPrintEN.TxtU1.Text = FrmJavabEN.TxtCap2.Text + " kW"
            FrmPrintEN.TxtU3.Text = FrmJavabEN.TxtFanDia2.Text
            If FrmJavabEN.BackColor = Color.LightGoldenrodYellow Then
                FrmPrintEN.TxtU4.Text = FrmJavabEN.TxtFanNo2.Text
                FrmPrintEN.TxtU5.Text = FrmJavabEN.LblEW2.Text + " kg"
                FrmPrintEN.TxtW1.Text = FrmJavabEN.TxtSath2.Text + " m^2"
                FrmPrintEN.TxtW2.Text = FrmJavabEN.LblEV2.Text + " lit"
                FrmPrintEN.TxtW4.Text = FrmJavabEN.LblEout2.Text + " inch"
                FrmPrintEN.TxtW5.Text = FrmJavabEN.LblEin2.Text + " inch"
                FrmPrintEN.TxtF1.Text = FrmJavabEN.TxtHava2.Text + " m^3/h"
                FrmPrintEN.TxtF2.Text = FrmJavabEN.LblEFP2.Text + " W"
                FrmPrintEN.TxtF3.Text = FrmJavabEN.Lbli2.Text + " A"
                FrmPrintEN.TxtD1.Text = FrmJavabEN.LblDP2.Text + " W"
                FrmPrintEN.TxtD2.Text = FrmJavabEN.LblDV2.Text + " V"

            ElseIf FrmJavabEN.BackColor = Color.FromArgb(234, 226, 235) Then
                FrmPrintEN.TxtU4.Text = FrmJavabEN.TxtFanNo2.Text
                FrmPrintEN.TxtU5.Text = FrmJavabEN.LblCW2.Text + " kg"
                FrmPrintEN.TxtW1.Text = FrmJavabEN.TxtSath2.Text + " m^2"
                FrmPrintEN.TxtW2.Text = FrmJavabEN.LblCV2.Text + " lit"
                FrmPrintEN.TxtW4.Text = FrmJavabEN.LblCout2.Text + " inch"
                FrmPrintEN.TxtW5.Text = FrmJavabEN.LblCin2.Text + " inch"
                FrmPrintEN.TxtF1.Text = FrmJavabEN.TxtHava2.Text + " m^3/h"
                FrmPrintEN.TxtF2.Text = FrmJavabEN.LblFPC2.Text + " W"
                FrmPrintEN.TxtF3.Text = FrmJavabEN.LblCi2.Text + " A"
                FrmPrintEN.TxtF4.Text = FrmJavabEN.LblFV2.Text + " rpm"

            ElseIf FrmJavabEN.BackColor = Color.FromArgb(226, 237, 254) Then
                FrmPrintEN.TxtU3.Text = FrmJavabEN.TxtFanDia2.Text + " cm"      'Shell Diameter
                FrmPrintEN.TxtU2.Text = FrmJavabEN.TxtSath2.Text + " mm" 'Condenser Length
                FrmPrintEN.TxtU5.Text = FrmJavabEN.LblW2.Text + " kg"
                FrmPrintEN.TxtW1.Text = FrmJavabEN.TxtFanNo2.Text + " m^3/h"
                FrmPrintEN.TxtW2.Text = FrmJavabEN.LblOft2.Text + " kPa" 'Nominal Pressure Drop:
                FrmPrintEN.TxtW3.Text = FrmJavabEN.LblDebi2.Text + " m^3/h"     'Max. Water Flow:
                FrmPrintEN.TxtW4.Text = FrmJavabEN.TxtHava2.Text + " lit"    'Water Volume:
                FrmPrintEN.TxtF1.Text = FrmJavabEN.LblRefi2.Text + " inch"         'Refrigerant Inlet:
                FrmPrintEN.TxtF2.Text = FrmJavabEN.LblRot2.Text + " inch"   'Refrigerant Outlet:
                FrmPrintEN.TxtF3.Text = FrmJavabEN.LblRefO2.Text + " inch"             'Safety Valve:
                FrmPrintEN.TxtD1.Text = FrmJavabEN.LblAb2.Text + " inch"        'Water in/ out
                FrmPrintEN.TxtD2.Text = FrmJavabEN.LblTakh2.Text + " inch"
            End If
            FrmPrintEN.PictureBox1.Image = FrmJavabEN.PicAbaad2.Image

        End If

        ' Same mapping again, using the boxes numbered 3.
        If Rbtn3.Checked = True Then
            FrmPrintEN.LblMdl.Text = Rbtn3.Text
            FrmPrintEN.TxtU1.Text = FrmJavabEN.TxtCap3.Text + " kW"
            FrmPrintEN.TxtU3.Text = FrmJavabEN.TxtFanDia3.Text
            If FrmJavabEN.BackColor = Color.LightGoldenrodYellow Then
                FrmPrintEN.TxtU4.Text = FrmJavabEN.TxtFanNo3.Text
                FrmPrintEN.TxtU5.Text = FrmJavabEN.LblEW3.Text + " kg"
                FrmPrintEN.TxtW1.Text = FrmJavabEN.TxtSath3.Text + " m^2"
                FrmPrintEN.TxtW2.Text = FrmJavabEN.LblEV3.Text + " lit"
                FrmPrintEN.TxtW4.Text = FrmJavabEN.LblEout3.Text + " inch"
                FrmPrintEN.TxtW5.Text = FrmJavabEN.LblEin3.Text + " inch"
                FrmPrintEN.TxtF1.Text = FrmJavabEN.TxtHava3.Text + " m^3/h"
                FrmPrintEN.TxtF2.Text = FrmJavabEN.LblEFP3.Text + " W"
                FrmPrintEN.TxtF3.Text = FrmJavabEN.Lbli3.Text + " A"
                FrmPrintEN.TxtD1.Text = FrmJavabEN.LblDP3.Text + " W"
                FrmPrintEN.TxtD2.Text = FrmJavabEN.LblDV3.Text + " V"

            ElseIf FrmJavabEN.BackColor = Color.FromArgb(234, 226, 235) Then
                FrmPrintEN.TxtU4.Text = FrmJavabEN.TxtFanNo3.Text
                FrmPrintEN.TxtU5.Text = FrmJavabEN.LblCW3.Text + " kg"
                FrmPrintEN.TxtW1.Text = FrmJavabEN.TxtSath3.Text + " m^2"
                FrmPrintEN.TxtW2.Text = FrmJavabEN.LblCV3.Text + " lit"
                FrmPrintEN.TxtW4.Text = FrmJavabEN.LblCout3.Text + " inch"
                FrmPrintEN.TxtW5.Text = FrmJavabEN.LblCin3.Text + " inch"
                FrmPrintEN.TxtF1.Text = FrmJavabEN.TxtHava3.Text + " m^3/h"
                FrmPrintEN.TxtF2.Text = FrmJavabEN.LblFPC3.Text + " W"
                FrmPrintEN.TxtF3.Text = FrmJavabEN.LblCi3.Text + " A"
                FrmPrintEN.TxtF4.Text = FrmJavabEN.LblFV3.Text + " rpm"

            ElseIf FrmJavabEN.BackColor = Color.FromArgb(226, 237, 254) Then
                FrmPrintEN.TxtU3.Text = FrmJavabEN.TxtFanDia3.Text + " cm"      'Shell Diameter
                FrmPrintEN.TxtU2.Text = FrmJavabEN.TxtSath3.Text + " mm" 'Condenser Length
                FrmPrintEN.TxtU5.Text = FrmJavabEN.LblW3.Text + " kg"
                FrmPrintEN.TxtW1.Text = FrmJavabEN.TxtFanNo3.Text + " m^3/h"
                FrmPrintEN.TxtW2.Text = FrmJavabEN.LblOft3.Text + " kPa" 'Nominal Pressure Drop:
                FrmPrintEN.TxtW3.Text = FrmJavabEN.LblDebi3.Text + " m^3/h"     'Max. Water Flow:
                FrmPrintEN.TxtW4.Text = FrmJavabEN.TxtHava3.Text + " lit"    'Water Volume:
                FrmPrintEN.TxtF1.Text = FrmJavabEN.LblRefi3.Text + " inch"         'Refrigerant Inlet:
                FrmPrintEN.TxtF2.Text = FrmJavabEN.LblRot3.Text + " inch"   'Refrigerant Outlet:
                FrmPrintEN.TxtF3.Text = FrmJavabEN.LblRefO3.Text + " inch"             'Safety Valve:
                FrmPrintEN.TxtD1.Text = FrmJavabEN.LblAb3.Text + " inch"        'Water in/ out
                FrmPrintEN.TxtD2.Text = FrmJavabEN.LblTakh3.Text + " inch"
            End If
            FrmPrintEN.PictureBox1.Image = FrmJavabEN.PicAbaad3.Image
        End If

        ' Same mapping again, using the boxes numbered 4.
        If Rbtn4.Checked = True Then
            FrmPrintEN.LblMdl.Text = Rbtn4.Text
            FrmPrintEN.TxtU1.Text = FrmJavabEN.TxtCap4.Text + " kW"
            FrmPrintEN.TxtU3.Text = FrmJavabEN.TxtFanDia4.Text
            If FrmJavabEN.BackColor = Color.LightGoldenrodYellow Then
                FrmPrintEN.TxtU4.Text = FrmJavabEN.TxtFanNo4.Text
                FrmPrintEN.TxtU5.Text = FrmJavabEN.LblEW4.Text + " kg"
                FrmPrintEN.TxtW1.Text = FrmJavabEN.TxtSath4.Text + " m^2"
                FrmPrintEN.TxtW2.Text = FrmJavabEN.LblEV4.Text + " lit"
                FrmPrintEN.TxtW4.Text = FrmJavabEN.LblEout4.Text + " inch"
                FrmPrintEN.TxtW5.Text = FrmJavabEN.LblEin4.Text + " inch"
                FrmPrintEN.TxtF1.Text = FrmJavabEN.TxtHava4.Text + " m^3/h"
                FrmPrintEN.TxtF2.Text = FrmJavabEN.LblEFP4.Text + " W"
                FrmPrintEN.TxtF3.Text = FrmJavabEN.Lbli4.Text + " A"
                FrmPrintEN.TxtD1.Text = FrmJavabEN.LblDP4.Text + " W"
                FrmPrintEN.TxtD2.Text = FrmJavabEN.LblDV4.Text + " V"

            ElseIf FrmJavabEN.BackColor = Color.FromArgb(234, 226, 235) Then
                FrmPrintEN.TxtU4.Text = FrmJavabEN.TxtFanNo4.Text
                FrmPrintEN.TxtU5.Text = FrmJavabEN.LblCW4.Text + " kg"
                FrmPrintEN.TxtW1.Text = FrmJavabEN.TxtSath4.Text + " m^2"
                FrmPrintEN.TxtW2.Text = FrmJavabEN.LblCV4.Text + " lit"
                FrmPrintEN.TxtW4.Text = FrmJavabEN.LblCout4.Text + " inch"
                FrmPrintEN.TxtW5.Text = FrmJavabEN.LblCin4.Text + " inch"
                FrmPrintEN.TxtF1.Text = FrmJavabEN.TxtHava4.Text + " m^3/h"
                FrmPrintEN.TxtF2.Text = FrmJavabEN.LblFPC4.Text + " W"
                FrmPrintEN.TxtF3.Text = FrmJavabEN.LblCi4.Text + " A"
                FrmPrintEN.TxtF4.Text = FrmJavabEN.LblFV4.Text + " rpm"

            ElseIf FrmJavabEN.BackColor = Color.FromArgb(226, 237, 254) Then
                FrmPrintEN.TxtU3.Text = FrmJavabEN.TxtFanDia4.Text + " cm"       'Shell Diameter
                FrmPrintEN.TxtU2.Text = FrmJavabEN.TxtSath4.Text + " mm" 'Condenser Length
                FrmPrintEN.TxtU5.Text = FrmJavabEN.LblW4.Text + " kg"
                FrmPrintEN.TxtW1.Text = FrmJavabEN.TxtFanNo4.Text + " m^3/h"
                FrmPrintEN.TxtW2.Text = FrmJavabEN.LblOft4.Text + " kPa" 'Nominal Pressure Drop:
                FrmPrintEN.TxtW3.Text = FrmJavabEN.LblDebi4.Text + " m^3/h"     'Max. Water Flow:
                FrmPrintEN.TxtW4.Text = FrmJavabEN.TxtHava4.Text + " lit"    'Water Volume:
                FrmPrintEN.TxtF1.Text = FrmJavabEN.LblRefi4.Text + " inch"         'Refrigerant Inlet:
                FrmPrintEN.TxtF2.Text = FrmJavabEN.LblRot4.Text + " inch"   'Refrigerant Outlet:
                FrmPrintEN.TxtF3.Text = FrmJavabEN.LblRefO4.Text + " inch"             'Safety Valve:
                FrmPrintEN.TxtD1.Text = FrmJavabEN.LblAb4.Text + " inch"        'Water in/ out
                FrmPrintEN.TxtD2.Text = FrmJavabEN.LblTakh4.Text + " inch"
            End If
            FrmPrintEN.PictureBox1.Image = FrmJavabEN.PicAbaad4.Image

        End If


        ' Close does not leave the handler, so the lines after it still run. FrmPrintEN is used
        ' through its default form instance, so the sheet shown is the same instance filled above.
        Me.Close()
        FrmPrintEN.PictureBox1.Focus()
        FrmPrintEN.Show()

    End Sub

End Class
