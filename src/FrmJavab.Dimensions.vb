' FrmJavab is a Windows Forms form, and this part of it fills a four-row dimension table when
' BtnDim is clicked. The click reads the four model text boxes, the four fan diameter and fan
' count boxes, Txt2 and the form's own BackColor. It writes the four LblAbaad labels, the four
' PicAbaad images, the table's row count and height, and the Khat line visibility. Each click
' works in a fixed order: it resets the outputs, picks drawings through one of three colour-keyed
' rule sets, and then trims the table to the filled model slots. Nothing is carried over between
' clicks except what the form's controls already hold.
Partial Public Class FrmJavab
    Inherits Form

    ''' <summary>
    ''' Shows the dimension table and fills up to four picture slots from each unit's model code,
    ''' fan diameter and fan count. The form's BackColor picks which lookup runs. The three tested
    ''' colors differ, so at most one block applies. All four images are cleared first, so a slot
    ''' whose inputs match no rule is left blank.
    ''' </summary>
    Private Sub BtnDim_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnDim.Click
        ' These are only visibility switches, run on every click whichever panel was showing
        ' before. The panels keep their contents and are merely hidden behind the switch to the
        ' table.
        Table.Visible = True
        PanelInfEvap.Visible = False
        PanelInfCond.Visible = False
        PanelInfWCond.Visible = False

        ' Each label copies its model text exactly as typed at click time, including an empty
        ' string. A slot with no model therefore shows an empty label next to a blank picture.
        LblAbaad1.Text = TxtMdl1.Text
        LblAbaad2.Text = TxtMdl2.Text
        LblAbaad3.Text = TxtMdl3.Text
        LblAbaad4.Text = TxtMdl4.Text
        PicAbaad1.Image = Nothing : PicAbaad2.Image = Nothing : PicAbaad3.Image = Nothing : PicAbaad4.Image = Nothing

        ' System.Drawing.Color equality compares the known-colour identity as well as the ARGB
        ' value. BackColor must therefore have been set to the named LightGoldenrodYellow for this
        ' block to run; a FromArgb colour with the same channels would not match. The two FromArgb
        ' tests below need the opposite, an unnamed colour built from those exact channels.
        If BackColor = Color.LightGoldenrodYellow Then
            ' Txt2 must equal this text exactly for this branch to run. When it does, only model
            ' codes decide the images and the fan boxes are ignored. Any other Txt2 value,
            ' including an empty one, falls to the fan-based Else branch.
            If Txt2.Text = "تونل انجماد" Then
                ' Every slot-1 test in this branch compares TxtMdl1 with a different literal, so
                ' at most one of them assigns, even though they are spread over several groups.
                ' Reordering them changes nothing. HCT-538 and HCT-539 share the _53 drawing.
                If TxtMdl1.Text = "HCT-538" Then : PicAbaad1.Image = My.Resources._53 : End If
                ' Assigning Nothing here, and for HCT-3D2-463 and HEC-340-TF-650 below, gives the
                ' same result as matching no rule, because the slot was already cleared. These
                ' models are recognised but show no drawing.
                If TxtMdl1.Text = "HTC-2C2-363" Then : PicAbaad1.Image = Nothing : End If
                If TxtMdl1.Text = "HTC-3C2-463S1" Then : PicAbaad1.Image = My.Resources.T3C21 : End If
                If TxtMdl1.Text = "HCT-539" Then : PicAbaad1.Image = My.Resources._53 : End If

                ' In this branch each of slots 2 to 4 knows only the codes tested against its own
                ' text box. HCT-6210 typed into TxtMdl1 matches no slot-1 test, so slot 1 stays
                ' blank. In slot 2 the same code gives _62.
                If TxtMdl2.Text = "HCT-6210" Then : PicAbaad2.Image = My.Resources._62 : End If
                If TxtMdl3.Text = "HICT-536" Then : PicAbaad3.Image = My.Resources.T536 : End If
                If TxtMdl4.Text = "HEC-330-TF-450" Then : PicAbaad4.Image = My.Resources.T3301 : End If

                If TxtMdl1.Text = "HTC-2D2-363" Then : PicAbaad1.Image = My.Resources.T2D21 : End If
                If TxtMdl1.Text = "HCT-3D2-463" Then : PicAbaad1.Image = Nothing : End If
                If TxtMdl1.Text = "HCT-549" Then : PicAbaad1.Image = My.Resources._54 : End If

                If TxtMdl2.Text = "HICT-546" Then : PicAbaad2.Image = My.Resources.T546 : End If
                ' HCT-6211 in slot 3 reuses the _62 drawing that HCT-6210 gets in slot 2.
                If TxtMdl3.Text = "HCT-6211" Then : PicAbaad3.Image = My.Resources._62 : End If
                If TxtMdl4.Text = "HEC-340-TF-650" Then : PicAbaad4.Image = Nothing : End If

                ' These last three slot-1 codes each have their own resource. Together with the
                ' earlier groups, slot 1 has eleven recognised codes in this branch.
                If TxtMdl1.Text = "HTC-2E2-463" Then : PicAbaad1.Image = My.Resources.T2E21 : End If
                If TxtMdl1.Text = "HTC-3E2-563" Then : PicAbaad1.Image = My.Resources.T3E21 : End If
                If TxtMdl1.Text = "HTC-4E2-863" Then : PicAbaad1.Image = My.Resources.T4E21 : End If

            Else
                ' Diameter and fan count are compared as exact text. The diameter needs the " cm"
                ' suffix with a single space, and the count must be a bare digit. 35 cm covers one
                ' to three fans; the larger diameters cover one to four. Any other combination
                ' leaves the slot blank.
                If TxtFanDia1.Text = "35 cm" Then
                    ' At 35 cm the valid counts are 1, 2 and 3. A count of "4", or a padded " 1",
                    ' matches nothing here, and no later diameter block can match either because
                    ' the diameter text is fixed. The slot stays blank.
                    If TxtFanNo1.Text = "1" Then : PicAbaad1.Image = My.Resources._31 : End If
                    If TxtFanNo1.Text = "2" Then : PicAbaad1.Image = My.Resources._32 : End If
                    If TxtFanNo1.Text = "3" Then : PicAbaad1.Image = My.Resources._33 : End If
                End If

                ' 42 cm takes counts 1 to 3 plus two model-suffix overrides. Only one diameter
                ' block per slot can run, since the diameter tests compare against distinct
                ' literals.
                If TxtFanDia1.Text = "42 cm" Then
                    If TxtFanNo1.Text = "1" Then : PicAbaad1.Image = My.Resources._41 : End If
                    If TxtFanNo1.Text = "2" Then : PicAbaad1.Image = My.Resources._42 : End If
                    If TxtFanNo1.Text = "3" Then : PicAbaad1.Image = My.Resources._43 : End If
                    ' This expression yields the model's last three characters. Trace for
                    ' "AB-413": reverse gives "314-BA", LSet to three gives "314", reverse again
                    ' gives "413". A text shorter than three characters is padded with spaces on
                    ' the right before the second reverse, so "13" becomes " 13" and never
                    ' matches. The test runs after the count tests, so a matching suffix replaces
                    ' the count-based image: count "2" with a model ending in 413 ends on _413,
                    ' not _42.
                    If StrReverse(LSet(StrReverse(TxtMdl1.Text), 3)) = "413" Then : PicAbaad1.Image = My.Resources._413 : End If
                    ' The 423 override only applies inside the 42 cm block. A model ending in 423
                    ' with a 50 cm diameter is ignored here and gets the plain count image.
                    If StrReverse(LSet(StrReverse(TxtMdl1.Text), 3)) = "423" Then : PicAbaad1.Image = My.Resources._423 : End If
                End If

                ' 50 cm is the only diameter here besides 63 cm that accepts four fans. Its
                ' override suffix is 535.
                If TxtFanDia1.Text = "50 cm" Then
                    If TxtFanNo1.Text = "1" Then : PicAbaad1.Image = My.Resources._51 : End If
                    If TxtFanNo1.Text = "2" Then : PicAbaad1.Image = My.Resources._52 : End If
                    If TxtFanNo1.Text = "3" Then : PicAbaad1.Image = My.Resources._53 : End If
                    If TxtFanNo1.Text = "4" Then : PicAbaad1.Image = My.Resources._54 : End If
                    ' This is the same last-three-characters test as at 42 cm, and it also wins
                    ' over the count. Count "3" with a model ending in 535 shows _535 rather than
                    ' _53.
                    If StrReverse(LSet(StrReverse(TxtMdl1.Text), 3)) = "535" Then : PicAbaad1.Image = My.Resources._535 : End If
                End If

                ' 63 cm takes counts 1 to 4 and has no suffix override, so the model text plays no
                ' part for this diameter.
                If TxtFanDia1.Text = "63 cm" Then
                    If TxtFanNo1.Text = "1" Then : PicAbaad1.Image = My.Resources._61 : End If
                    If TxtFanNo1.Text = "2" Then : PicAbaad1.Image = My.Resources._62 : End If
                    If TxtFanNo1.Text = "3" Then : PicAbaad1.Image = My.Resources._63 : End If
                    If TxtFanNo1.Text = "4" Then : PicAbaad1.Image = My.Resources._64 : End If
                End If

                ' Slot 2 repeats slot 1's rules against TxtFanDia2, TxtFanNo2 and TxtMdl2 alone.
                ' Slots are independent, and a change to the table must be copied into all four
                ' slot groups to keep them identical.
                If TxtFanDia2.Text = "35 cm" Then
                    If TxtFanNo2.Text = "1" Then : PicAbaad2.Image = My.Resources._31 : End If
                    If TxtFanNo2.Text = "2" Then : PicAbaad2.Image = My.Resources._32 : End If
                    If TxtFanNo2.Text = "3" Then : PicAbaad2.Image = My.Resources._33 : End If
                End If

                If TxtFanDia2.Text = "42 cm" Then
                    If TxtFanNo2.Text = "1" Then : PicAbaad2.Image = My.Resources._41 : End If
                    If TxtFanNo2.Text = "2" Then : PicAbaad2.Image = My.Resources._42 : End If
                    If TxtFanNo2.Text = "3" Then : PicAbaad2.Image = My.Resources._43 : End If
                    ' The suffix overrides read each slot's own model text, here TxtMdl2, not slot
                    ' 1's.
                    If StrReverse(LSet(StrReverse(TxtMdl2.Text), 3)) = "413" Then : PicAbaad2.Image = My.Resources._413 : End If
                    If StrReverse(LSet(StrReverse(TxtMdl2.Text), 3)) = "423" Then : PicAbaad2.Image = My.Resources._423 : End If
                End If

                If TxtFanDia2.Text = "50 cm" Then
                    If TxtFanNo2.Text = "1" Then : PicAbaad2.Image = My.Resources._51 : End If
                    If TxtFanNo2.Text = "2" Then : PicAbaad2.Image = My.Resources._52 : End If
                    If TxtFanNo2.Text = "3" Then : PicAbaad2.Image = My.Resources._53 : End If
                    If TxtFanNo2.Text = "4" Then : PicAbaad2.Image = My.Resources._54 : End If
                    If StrReverse(LSet(StrReverse(TxtMdl2.Text), 3)) = "535" Then : PicAbaad2.Image = My.Resources._535 : End If
                End If

                If TxtFanDia2.Text = "63 cm" Then
                    If TxtFanNo2.Text = "1" Then : PicAbaad2.Image = My.Resources._61 : End If
                    If TxtFanNo2.Text = "2" Then : PicAbaad2.Image = My.Resources._62 : End If
                    If TxtFanNo2.Text = "3" Then : PicAbaad2.Image = My.Resources._63 : End If
                    If TxtFanNo2.Text = "4" Then : PicAbaad2.Image = My.Resources._64 : End If
                End If

                ' Slot 3 repeats the same diameter and count table against its own three text
                ' boxes.
                If TxtFanDia3.Text = "35 cm" Then
                    If TxtFanNo3.Text = "1" Then : PicAbaad3.Image = My.Resources._31 : End If
                    If TxtFanNo3.Text = "2" Then : PicAbaad3.Image = My.Resources._32 : End If
                    If TxtFanNo3.Text = "3" Then : PicAbaad3.Image = My.Resources._33 : End If
                End If

                If TxtFanDia3.Text = "42 cm" Then
                    If TxtFanNo3.Text = "1" Then : PicAbaad3.Image = My.Resources._41 : End If
                    If TxtFanNo3.Text = "2" Then : PicAbaad3.Image = My.Resources._42 : End If
                    If TxtFanNo3.Text = "3" Then : PicAbaad3.Image = My.Resources._43 : End If
                    ' This is the same trailing-three-character override as in slots 1 and 2, here
                    ' taken from TxtMdl3.
                    If StrReverse(LSet(StrReverse(TxtMdl3.Text), 3)) = "413" Then : PicAbaad3.Image = My.Resources._413 : End If
                    If StrReverse(LSet(StrReverse(TxtMdl3.Text), 3)) = "423" Then : PicAbaad3.Image = My.Resources._423 : End If
                End If

                If TxtFanDia3.Text = "50 cm" Then
                    If TxtFanNo3.Text = "1" Then : PicAbaad3.Image = My.Resources._51 : End If
                    If TxtFanNo3.Text = "2" Then : PicAbaad3.Image = My.Resources._52 : End If
                    If TxtFanNo3.Text = "3" Then : PicAbaad3.Image = My.Resources._53 : End If
                    If TxtFanNo3.Text = "4" Then : PicAbaad3.Image = My.Resources._54 : End If
                    If StrReverse(LSet(StrReverse(TxtMdl3.Text), 3)) = "535" Then : PicAbaad3.Image = My.Resources._535 : End If
                End If

                If TxtFanDia3.Text = "63 cm" Then
                    If TxtFanNo3.Text = "1" Then : PicAbaad3.Image = My.Resources._61 : End If
                    If TxtFanNo3.Text = "2" Then : PicAbaad3.Image = My.Resources._62 : End If
                    If TxtFanNo3.Text = "3" Then : PicAbaad3.Image = My.Resources._63 : End If
                    If TxtFanNo3.Text = "4" Then : PicAbaad3.Image = My.Resources._64 : End If
                End If

                ' Slot 4 repeats the table once more. An unmatched diameter here, such as "40 cm",
                ' leaves PicAbaad4 blank.
                If TxtFanDia4.Text = "35 cm" Then
                    If TxtFanNo4.Text = "1" Then : PicAbaad4.Image = My.Resources._31 : End If
                    If TxtFanNo4.Text = "2" Then : PicAbaad4.Image = My.Resources._32 : End If
                    If TxtFanNo4.Text = "3" Then : PicAbaad4.Image = My.Resources._33 : End If
                End If

                If TxtFanDia4.Text = "42 cm" Then
                    If TxtFanNo4.Text = "1" Then : PicAbaad4.Image = My.Resources._41 : End If
                    If TxtFanNo4.Text = "2" Then : PicAbaad4.Image = My.Resources._42 : End If
                    If TxtFanNo4.Text = "3" Then : PicAbaad4.Image = My.Resources._43 : End If
                    ' Slot 4's suffix overrides use TxtMdl4 and again run after the count tests,
                    ' so they take precedence.
                    If StrReverse(LSet(StrReverse(TxtMdl4.Text), 3)) = "413" Then : PicAbaad4.Image = My.Resources._413 : End If
                    If StrReverse(LSet(StrReverse(TxtMdl4.Text), 3)) = "423" Then : PicAbaad4.Image = My.Resources._423 : End If
                End If

                If TxtFanDia4.Text = "50 cm" Then
                    If TxtFanNo4.Text = "1" Then : PicAbaad4.Image = My.Resources._51 : End If
                    If TxtFanNo4.Text = "2" Then : PicAbaad4.Image = My.Resources._52 : End If
                    If TxtFanNo4.Text = "3" Then : PicAbaad4.Image = My.Resources._53 : End If
                    If TxtFanNo4.Text = "4" Then : PicAbaad4.Image = My.Resources._54 : End If
                    If StrReverse(LSet(StrReverse(TxtMdl4.Text), 3)) = "535" Then : PicAbaad4.Image = My.Resources._535 : End If
                End If

                If TxtFanDia4.Text = "63 cm" Then
                    If TxtFanNo4.Text = "1" Then : PicAbaad4.Image = My.Resources._61 : End If
                    If TxtFanNo4.Text = "2" Then : PicAbaad4.Image = My.Resources._62 : End If
                    If TxtFanNo4.Text = "3" Then : PicAbaad4.Image = My.Resources._63 : End If
                    If TxtFanNo4.Text = "4" Then : PicAbaad4.Image = My.Resources._64 : End If
                End If
            End If
        End If

        ' In this colour the drawing family comes from the third character of TxtMdl1 (Mid is
        ' 1-based). If the model text is shorter than three characters, Mid returns an empty
        ' string, neither family matches, and all four slots stay blank.
        If BackColor = Color.FromArgb(&HEA, &HE2, &HEB) Then
            ' Slot 1's model alone picks the family for all four slots. Slots 2 to 4 use only
            ' their fan boxes, so a second model from the other family still gets S drawings here.
            If Mid(TxtMdl1.Text, 3, 1) = "S" Then
                ' At 42 cm, drawings exist only for one, two or four fans. Three fans at this
                ' diameter leaves the slot blank.
                If TxtFanDia1.Text = "42 cm" Then
                    If TxtFanNo1.Text = "1" Then : PicAbaad1.Image = My.Resources.C41 : End If
                    If TxtFanNo1.Text = "2" Then : PicAbaad1.Image = My.Resources.C42 : End If
                    If TxtFanNo1.Text = "4" Then : PicAbaad1.Image = My.Resources.C44 : End If
                End If

                ' At 50 cm the accepted counts are 1, 2, 3, 4, 6 and 8; a count of 5 or 7 leaves
                ' the slot blank. No block here handles 35 or 63 cm, so those diameters always
                ' stay blank in this colour.
                If TxtFanDia1.Text = "50 cm" Then
                    If TxtFanNo1.Text = "1" Then : PicAbaad1.Image = My.Resources.C51 : End If
                    If TxtFanNo1.Text = "2" Then : PicAbaad1.Image = My.Resources.C52 : End If
                    ' Three and four fans use the resources C531 and C541, while the other counts
                    ' follow the C5 plus count pattern, such as C52 or C58.
                    If TxtFanNo1.Text = "3" Then : PicAbaad1.Image = My.Resources.C531 : End If
                    If TxtFanNo1.Text = "4" Then : PicAbaad1.Image = My.Resources.C541 : End If
                    If TxtFanNo1.Text = "6" Then : PicAbaad1.Image = My.Resources.C56 : End If
                    If TxtFanNo1.Text = "8" Then : PicAbaad1.Image = My.Resources.C58 : End If
                End If

                ' Slots 2 to 4 apply the same 42 cm and 50 cm tables to their own diameter and
                ' count boxes. Each slot is decided independently of the others.
                If TxtFanDia2.Text = "42 cm" Then
                    If TxtFanNo2.Text = "1" Then : PicAbaad2.Image = My.Resources.C41 : End If
                    If TxtFanNo2.Text = "2" Then : PicAbaad2.Image = My.Resources.C42 : End If
                    If TxtFanNo2.Text = "4" Then : PicAbaad2.Image = My.Resources.C44 : End If
                End If

                If TxtFanDia2.Text = "50 cm" Then
                    If TxtFanNo2.Text = "1" Then : PicAbaad2.Image = My.Resources.C51 : End If
                    If TxtFanNo2.Text = "2" Then : PicAbaad2.Image = My.Resources.C52 : End If
                    If TxtFanNo2.Text = "3" Then : PicAbaad2.Image = My.Resources.C531 : End If
                    If TxtFanNo2.Text = "4" Then : PicAbaad2.Image = My.Resources.C541 : End If
                    If TxtFanNo2.Text = "6" Then : PicAbaad2.Image = My.Resources.C56 : End If
                    If TxtFanNo2.Text = "8" Then : PicAbaad2.Image = My.Resources.C58 : End If
                End If

                ' Slot 3 copies the S-family tables. The two diameter blocks compare distinct
                ' texts, so at most one of them assigns.
                If TxtFanDia3.Text = "42 cm" Then
                    If TxtFanNo3.Text = "1" Then : PicAbaad3.Image = My.Resources.C41 : End If
                    If TxtFanNo3.Text = "2" Then : PicAbaad3.Image = My.Resources.C42 : End If
                    If TxtFanNo3.Text = "4" Then : PicAbaad3.Image = My.Resources.C44 : End If
                End If

                If TxtFanDia3.Text = "50 cm" Then
                    If TxtFanNo3.Text = "1" Then : PicAbaad3.Image = My.Resources.C51 : End If
                    If TxtFanNo3.Text = "2" Then : PicAbaad3.Image = My.Resources.C52 : End If
                    If TxtFanNo3.Text = "3" Then : PicAbaad3.Image = My.Resources.C531 : End If
                    If TxtFanNo3.Text = "4" Then : PicAbaad3.Image = My.Resources.C541 : End If
                    If TxtFanNo3.Text = "6" Then : PicAbaad3.Image = My.Resources.C56 : End If
                    If TxtFanNo3.Text = "8" Then : PicAbaad3.Image = My.Resources.C58 : End If
                End If

                ' Slot 4 finishes the S family. Any count outside the listed values leaves
                ' PicAbaad4 as cleared.
                If TxtFanDia4.Text = "42 cm" Then
                    If TxtFanNo4.Text = "1" Then : PicAbaad4.Image = My.Resources.C41 : End If
                    If TxtFanNo4.Text = "2" Then : PicAbaad4.Image = My.Resources.C42 : End If
                    If TxtFanNo4.Text = "4" Then : PicAbaad4.Image = My.Resources.C44 : End If
                End If

                If TxtFanDia4.Text = "50 cm" Then
                    If TxtFanNo4.Text = "1" Then : PicAbaad4.Image = My.Resources.C51 : End If
                    If TxtFanNo4.Text = "2" Then : PicAbaad4.Image = My.Resources.C52 : End If
                    If TxtFanNo4.Text = "3" Then : PicAbaad4.Image = My.Resources.C531 : End If
                    If TxtFanNo4.Text = "4" Then : PicAbaad4.Image = My.Resources.C541 : End If
                    If TxtFanNo4.Text = "6" Then : PicAbaad4.Image = My.Resources.C56 : End If
                    If TxtFanNo4.Text = "8" Then : PicAbaad4.Image = My.Resources.C58 : End If
                End If

            ElseIf Mid(TxtMdl1.Text, 3, 1) = "H" Then
                ' The H family mirrors the S family's accepted diameters and counts but uses H
                ' resources. At 50 cm, three and four fans give H53 and H54, unlike the C531 and
                ' C541 pair. A third character other than S or H assigns nothing.
                If TxtFanDia1.Text = "42 cm" Then
                    If TxtFanNo1.Text = "1" Then : PicAbaad1.Image = My.Resources.H41 : End If
                    If TxtFanNo1.Text = "2" Then : PicAbaad1.Image = My.Resources.H42 : End If
                    If TxtFanNo1.Text = "4" Then : PicAbaad1.Image = My.Resources.H44 : End If
                End If

                If TxtFanDia1.Text = "50 cm" Then
                    If TxtFanNo1.Text = "1" Then : PicAbaad1.Image = My.Resources.H51 : End If
                    If TxtFanNo1.Text = "2" Then : PicAbaad1.Image = My.Resources.H52 : End If
                    If TxtFanNo1.Text = "3" Then : PicAbaad1.Image = My.Resources.H53 : End If
                    If TxtFanNo1.Text = "4" Then : PicAbaad1.Image = My.Resources.H54 : End If
                    If TxtFanNo1.Text = "6" Then : PicAbaad1.Image = My.Resources.H56 : End If
                    If TxtFanNo1.Text = "8" Then : PicAbaad1.Image = My.Resources.H58 : End If
                End If

                ' Slot 2 again takes the H family from TxtMdl1, not from its own model text.
                If TxtFanDia2.Text = "42 cm" Then
                    If TxtFanNo2.Text = "1" Then : PicAbaad2.Image = My.Resources.H41 : End If
                    If TxtFanNo2.Text = "2" Then : PicAbaad2.Image = My.Resources.H42 : End If
                    If TxtFanNo2.Text = "4" Then : PicAbaad2.Image = My.Resources.H44 : End If
                End If

                If TxtFanDia2.Text = "50 cm" Then
                    If TxtFanNo2.Text = "1" Then : PicAbaad2.Image = My.Resources.H51 : End If
                    If TxtFanNo2.Text = "2" Then : PicAbaad2.Image = My.Resources.H52 : End If
                    If TxtFanNo2.Text = "3" Then : PicAbaad2.Image = My.Resources.H53 : End If
                    If TxtFanNo2.Text = "4" Then : PicAbaad2.Image = My.Resources.H54 : End If
                    If TxtFanNo2.Text = "6" Then : PicAbaad2.Image = My.Resources.H56 : End If
                    If TxtFanNo2.Text = "8" Then : PicAbaad2.Image = My.Resources.H58 : End If
                End If

                ' Slot 3 uses the same H tables. The 42 cm block has no three-fan entry here
                ' either.
                If TxtFanDia3.Text = "42 cm" Then
                    If TxtFanNo3.Text = "1" Then : PicAbaad3.Image = My.Resources.H41 : End If
                    If TxtFanNo3.Text = "2" Then : PicAbaad3.Image = My.Resources.H42 : End If
                    If TxtFanNo3.Text = "4" Then : PicAbaad3.Image = My.Resources.H44 : End If
                End If

                If TxtFanDia3.Text = "50 cm" Then
                    If TxtFanNo3.Text = "1" Then : PicAbaad3.Image = My.Resources.H51 : End If
                    If TxtFanNo3.Text = "2" Then : PicAbaad3.Image = My.Resources.H52 : End If
                    If TxtFanNo3.Text = "3" Then : PicAbaad3.Image = My.Resources.H53 : End If
                    If TxtFanNo3.Text = "4" Then : PicAbaad3.Image = My.Resources.H54 : End If
                    If TxtFanNo3.Text = "6" Then : PicAbaad3.Image = My.Resources.H56 : End If
                    If TxtFanNo3.Text = "8" Then : PicAbaad3.Image = My.Resources.H58 : End If
                End If

                ' Slot 4 completes the H family with the same counts per diameter.
                If TxtFanDia4.Text = "42 cm" Then
                    If TxtFanNo4.Text = "1" Then : PicAbaad4.Image = My.Resources.H41 : End If
                    If TxtFanNo4.Text = "2" Then : PicAbaad4.Image = My.Resources.H42 : End If
                    If TxtFanNo4.Text = "4" Then : PicAbaad4.Image = My.Resources.H44 : End If
                End If

                If TxtFanDia4.Text = "50 cm" Then
                    If TxtFanNo4.Text = "1" Then : PicAbaad4.Image = My.Resources.H51 : End If
                    If TxtFanNo4.Text = "2" Then : PicAbaad4.Image = My.Resources.H52 : End If
                    If TxtFanNo4.Text = "3" Then : PicAbaad4.Image = My.Resources.H53 : End If
                    If TxtFanNo4.Text = "4" Then : PicAbaad4.Image = My.Resources.H54 : End If
                    If TxtFanNo4.Text = "6" Then : PicAbaad4.Image = My.Resources.H56 : End If
                    If TxtFanNo4.Text = "8" Then : PicAbaad4.Image = My.Resources.H58 : End If
                End If
            End If

        End If
        ' This colour ignores the fan boxes and Txt2 entirely. Each slot's image depends only on
        ' an exact match of its own model text, and the four Select Case blocks run one after
        ' another without affecting each other.
        If BackColor = Color.FromArgb(&HE2, &HED, &HFE) Then

            ' All Case labels are distinct, so order inside the block does not matter. A model
            ' missing from the list, including an empty text, leaves the slot blank.
            Select Case TxtMdl1.Text
                ' Several models share one drawing. HCW-530, HCW-730 and HCW-1030 all show _530,
                ' while HCW-1530 has its own.
                Case "HCW-530" : PicAbaad1.Image = My.Resources._530
                Case "HCW-730" : PicAbaad1.Image = My.Resources._530
                Case "HCW-1030" : PicAbaad1.Image = My.Resources._530
                Case "HCW-1530" : PicAbaad1.Image = My.Resources._1530

                ' In the 40 group, HCW-540 to HCW-1040 share _540, and HCW-1540 up to HCW-3040
                ' share _1540.
                Case "HCW-540" : PicAbaad1.Image = My.Resources._540
                Case "HCW-740" : PicAbaad1.Image = My.Resources._540
                Case "HCW-1040" : PicAbaad1.Image = My.Resources._540
                Case "HCW-1540" : PicAbaad1.Image = My.Resources._1540
                Case "HCW-2040" : PicAbaad1.Image = My.Resources._1540
                Case "HCW-2540" : PicAbaad1.Image = My.Resources._1540
                Case "HCW-3040" : PicAbaad1.Image = My.Resources._1540

                ' HCW-3540 and HCW-4040 share _3540. The 50 group pairs models two by two up to
                ' HCW-4050, then gives HCW-5050 and HCW-6050 their own resources and pairs
                ' HCW-7050 with HCW-8050.
                Case "HCW-3540" : PicAbaad1.Image = My.Resources._3540
                Case "HCW-4040" : PicAbaad1.Image = My.Resources._3540
                Case "HCW-2550" : PicAbaad1.Image = My.Resources._2550
                Case "HCW-3050" : PicAbaad1.Image = My.Resources._2550
                Case "HCW-3550" : PicAbaad1.Image = My.Resources._3550
                Case "HCW-4050" : PicAbaad1.Image = My.Resources._3550
                Case "HCW-5050" : PicAbaad1.Image = My.Resources._5050
                Case "HCW-6050" : PicAbaad1.Image = My.Resources._6050
                Case "HCW-7050" : PicAbaad1.Image = My.Resources._7050
                Case "HCW-8050" : PicAbaad1.Image = My.Resources._7050
                ' The three 60-suffix models each have their own drawing: _90, _100 and _120.
                Case "HCW-9060" : PicAbaad1.Image = My.Resources._90
                Case "HCW-10060" : PicAbaad1.Image = My.Resources._100
                Case "HCW-12060" : PicAbaad1.Image = My.Resources._120

                ' In the 35 group the three smaller models share _35, while HCW-2535 and HCW-3035
                ' reuse _1540, the same drawing as HCW-1540 to HCW-3040.
                Case "HCW-1035" : PicAbaad1.Image = My.Resources._35
                Case "HCW-1535" : PicAbaad1.Image = My.Resources._35
                Case "HCW-2035" : PicAbaad1.Image = My.Resources._35
                Case "HCW-2535" : PicAbaad1.Image = My.Resources._1540
                Case "HCW-3035" : PicAbaad1.Image = My.Resources._1540
            End Select

            ' Slot 2's list is a full copy of slot 1's, and the same holds for slots 3 and 4.
            ' Adding a model means adding the same Case line to all four blocks.
            Select Case TxtMdl2.Text
                Case "HCW-530" : PicAbaad2.Image = My.Resources._530
                Case "HCW-730" : PicAbaad2.Image = My.Resources._530
                Case "HCW-1030" : PicAbaad2.Image = My.Resources._530
                Case "HCW-1530" : PicAbaad2.Image = My.Resources._1530

                Case "HCW-540" : PicAbaad2.Image = My.Resources._540
                Case "HCW-740" : PicAbaad2.Image = My.Resources._540
                Case "HCW-1040" : PicAbaad2.Image = My.Resources._540
                Case "HCW-1540" : PicAbaad2.Image = My.Resources._1540
                Case "HCW-2040" : PicAbaad2.Image = My.Resources._1540
                Case "HCW-2540" : PicAbaad2.Image = My.Resources._1540
                Case "HCW-3040" : PicAbaad2.Image = My.Resources._1540

                Case "HCW-3540" : PicAbaad2.Image = My.Resources._3540
                Case "HCW-4040" : PicAbaad2.Image = My.Resources._3540
                Case "HCW-2550" : PicAbaad2.Image = My.Resources._2550
                Case "HCW-3050" : PicAbaad2.Image = My.Resources._2550
                Case "HCW-3550" : PicAbaad2.Image = My.Resources._3550
                Case "HCW-4050" : PicAbaad2.Image = My.Resources._3550
                Case "HCW-5050" : PicAbaad2.Image = My.Resources._5050
                Case "HCW-6050" : PicAbaad2.Image = My.Resources._6050
                Case "HCW-7050" : PicAbaad2.Image = My.Resources._7050
                Case "HCW-8050" : PicAbaad2.Image = My.Resources._7050
                Case "HCW-9060" : PicAbaad2.Image = My.Resources._90
                Case "HCW-10060" : PicAbaad2.Image = My.Resources._100
                Case "HCW-12060" : PicAbaad2.Image = My.Resources._120

                Case "HCW-1035" : PicAbaad2.Image = My.Resources._35
                Case "HCW-1535" : PicAbaad2.Image = My.Resources._35
                Case "HCW-2035" : PicAbaad2.Image = My.Resources._35
                Case "HCW-2535" : PicAbaad2.Image = My.Resources._1540
                Case "HCW-3035" : PicAbaad2.Image = My.Resources._1540
            End Select

            ' Slot 3's copy of the model-to-drawing list, matched against TxtMdl3.
            Select Case TxtMdl3.Text
                Case "HCW-530" : PicAbaad3.Image = My.Resources._530
                Case "HCW-730" : PicAbaad3.Image = My.Resources._530
                Case "HCW-1030" : PicAbaad3.Image = My.Resources._530
                Case "HCW-1530" : PicAbaad3.Image = My.Resources._1530

                Case "HCW-540" : PicAbaad3.Image = My.Resources._540
                Case "HCW-740" : PicAbaad3.Image = My.Resources._540
                Case "HCW-1040" : PicAbaad3.Image = My.Resources._540
                Case "HCW-1540" : PicAbaad3.Image = My.Resources._1540
                Case "HCW-2040" : PicAbaad3.Image = My.Resources._1540
                Case "HCW-2540" : PicAbaad3.Image = My.Resources._1540
                Case "HCW-3040" : PicAbaad3.Image = My.Resources._1540

                Case "HCW-3540" : PicAbaad3.Image = My.Resources._3540
                Case "HCW-4040" : PicAbaad3.Image = My.Resources._3540
                Case "HCW-2550" : PicAbaad3.Image = My.Resources._2550
                Case "HCW-3050" : PicAbaad3.Image = My.Resources._2550
                Case "HCW-3550" : PicAbaad3.Image = My.Resources._3550
                Case "HCW-4050" : PicAbaad3.Image = My.Resources._3550
                Case "HCW-5050" : PicAbaad3.Image = My.Resources._5050
                Case "HCW-6050" : PicAbaad3.Image = My.Resources._6050
                Case "HCW-7050" : PicAbaad3.Image = My.Resources._7050
                Case "HCW-8050" : PicAbaad3.Image = My.Resources._7050
                Case "HCW-9060" : PicAbaad3.Image = My.Resources._90
                Case "HCW-10060" : PicAbaad3.Image = My.Resources._100
                Case "HCW-12060" : PicAbaad3.Image = My.Resources._120

                Case "HCW-1035" : PicAbaad3.Image = My.Resources._35
                Case "HCW-1535" : PicAbaad3.Image = My.Resources._35
                Case "HCW-2035" : PicAbaad3.Image = My.Resources._35
                Case "HCW-2535" : PicAbaad3.Image = My.Resources._1540
                Case "HCW-3035" : PicAbaad3.Image = My.Resources._1540
            End Select

            ' Slot 4's copy of the same list, matched against TxtMdl4.
            Select Case TxtMdl4.Text
                Case "HCW-530" : PicAbaad4.Image = My.Resources._530
                Case "HCW-730" : PicAbaad4.Image = My.Resources._530
                Case "HCW-1030" : PicAbaad4.Image = My.Resources._530
                Case "HCW-1530" : PicAbaad4.Image = My.Resources._1530

                Case "HCW-540" : PicAbaad4.Image = My.Resources._540
                Case "HCW-740" : PicAbaad4.Image = My.Resources._540
                Case "HCW-1040" : PicAbaad4.Image = My.Resources._540
                Case "HCW-1540" : PicAbaad4.Image = My.Resources._1540
                Case "HCW-2040" : PicAbaad4.Image = My.Resources._1540
                Case "HCW-2540" : PicAbaad4.Image = My.Resources._1540
                Case "HCW-3040" : PicAbaad4.Image = My.Resources._1540

                Case "HCW-3540" : PicAbaad4.Image = My.Resources._3540
                Case "HCW-4040" : PicAbaad4.Image = My.Resources._3540
                Case "HCW-2550" : PicAbaad4.Image = My.Resources._2550
                Case "HCW-3050" : PicAbaad4.Image = My.Resources._2550
                Case "HCW-3550" : PicAbaad4.Image = My.Resources._3550
                Case "HCW-4050" : PicAbaad4.Image = My.Resources._3550
                Case "HCW-5050" : PicAbaad4.Image = My.Resources._5050
                Case "HCW-6050" : PicAbaad4.Image = My.Resources._6050
                Case "HCW-7050" : PicAbaad4.Image = My.Resources._7050
                Case "HCW-8050" : PicAbaad4.Image = My.Resources._7050
                Case "HCW-9060" : PicAbaad4.Image = My.Resources._90
                Case "HCW-10060" : PicAbaad4.Image = My.Resources._100
                Case "HCW-12060" : PicAbaad4.Image = My.Resources._120

                Case "HCW-1035" : PicAbaad4.Image = My.Resources._35
                Case "HCW-1535" : PicAbaad4.Image = My.Resources._35
                Case "HCW-2035" : PicAbaad4.Image = My.Resources._35
                Case "HCW-2535" : PicAbaad4.Image = My.Resources._1540
                Case "HCW-3035" : PicAbaad4.Image = My.Resources._1540
            End Select
        End If

        ' These three lines must stay in this order, from slot 4 down to slot 2. Each one
        ' overwrites RowCount and Height, so the last line that runs wins. With slots 2, 3 and 4
        ' empty, all three run, leaving one row 220 high and all six Khat lines hidden. The height
        ' is 220 per remaining row: 660 for three, 440 for two. Only an exactly empty model text
        ' counts as an empty slot. The full four-row table and its Khat lines are set first, so
        ' each click trims from the same starting layout.
        Table.RowCount = 4 : Table.Height = 880 : Khat1.Visible = True : Khat2.Visible = True : Khat3.Visible = True
        Khat7.Visible = True : Khat8.Visible = True : Khat9.Visible = True
        ' Each trim line checks only its own slot, not whether later slots hold text. With TxtMdl3
        ' empty but TxtMdl4 filled, this line is skipped and the next one still sets two rows at
        ' 440, while Khat1 and Khat7 stay visible.
        If TxtMdl4.Text = "" Then Table.RowCount = 3 : Table.Height = 660 : Khat1.Visible = False : Khat7.Visible = False
        If TxtMdl3.Text = "" Then Table.RowCount = 2 : Table.Height = 440 : Khat2.Visible = False : Khat8.Visible = False
        ' With only TxtMdl2 empty and slots 3 and 4 filled, just this line runs. The table drops
        ' to one row at 220 and only Khat3 and Khat9 are hidden. Slot 1's text is never checked,
        ' so an empty slot 1 keeps the row count set by the lines above.
        If TxtMdl2.Text = "" Then Table.RowCount = 1 : Table.Height = 220 : Khat3.Visible = False : Khat9.Visible = False
    End Sub
End Class
