' Runs when the dimensions button is clicked. It copies the four model boxes into the table's
' labels and picks one drawing from the embedded resources for each of the four slots. It then
' sizes the table to the number of filled model boxes. Slot N always reads TxtMdlN, TxtFanDiaN and
' TxtFanNoN and writes LblAbaadN and PicAbaadN, with one exception: the condenser rules take the
' series letter from slot 1's model for all four slots. Nothing is kept between clicks except what
' the controls themselves hold, so each click rebuilds the table from the current box contents.
Imports Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6.PrinterObjectConstants
Imports Microsoft.VisualBasic.PowerPacks

Partial Public Class FrmJavabEN

#Region "Codes"

    ''' <summary>
    ''' Fills the dimension table for up to four selected units. The form's BackColor decides which
    ''' equipment family's rules run. All four images are cleared first, so a slot whose model, fan
    ''' diameter or fan count matches no rule is left blank. Every test is a separate If
    ''' rather than ElseIf, so when several rules match the same slot, the last one in source order
    ''' wins.
    ''' </summary>
    Private Sub BtnDim_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDim.Click

        ' The table takes the place of the three info panels, so after this click none of those
        ' panels is shown alongside it.
        Table.Visible = True
        PanelInfEvap.Visible = False
        PanelInfCond.Visible = False
        PanelInfWCond.Visible = False

        ' Labels receive the raw model text whether or not a drawing is later found, so a model
        ' with no matching rule still shows its name above an empty picture.
        LblAbaad1.Text = TxtMdl1.Text
        LblAbaad2.Text = TxtMdl2.Text
        LblAbaad3.Text = TxtMdl3.Text
        LblAbaad4.Text = TxtMdl4.Text

        ' Every rule below only ever assigns an image and never clears one. Without these resets,
        ' a slot that no rule matches on this click would keep the drawing from the previous
        ' click.
        PicAbaad1.Image = Nothing
        PicAbaad2.Image = Nothing
        PicAbaad3.Image = Nothing
        PicAbaad4.Image = Nothing


        'AbaadEvaporators
        If BackColor = Color.LightGoldenrodYellow Then
            ' Txt2 must read exactly "Blast Freezer" for this list to run. In that case only the
            ' model names matter and the fan boxes are ignored. Any other Txt2 text, including an
            ' empty box, sends all four slots to the fan-based rules in the Else branch.
            If Txt2.Text = "Blast Freezer" Then
                ' The slot 1 tests are spread through this block. Each one compares TxtMdl1 with a
                ' different name, so at most one of them can match, and their order does not
                ' change the result.
                If TxtMdl1.Text = "HCT-538" Then PicAbaad1.Image = My.Resources._53
                ' Assigning Nothing gives the same blank slot as an unlisted name, because the
                ' image was already cleared above.
                If TxtMdl1.Text = "HTC-2C2-363" Then PicAbaad1.Image = Nothing
                If TxtMdl1.Text = "HTC-3C2-463S1" Then PicAbaad1.Image = My.Resources.T3C21
                ' HCT-538 and HCT-539 share the _53 drawing, which is also the drawing the fan
                ' rules below choose for three 50 cm fans.
                If TxtMdl1.Text = "HCT-539" Then PicAbaad1.Image = My.Resources._53
                ' In this list, slots 2 to 4 react only to the few names given for them. Any other
                ' name in those slots leaves their image blank.
                If TxtMdl2.Text = "HCT-6210" Then PicAbaad2.Image = My.Resources._62
                ' Slot 3 responds to just two names: HICT-536 here and HCT-6211 further down.
                If TxtMdl3.Text = "HICT-536" Then PicAbaad3.Image = My.Resources.T536
                ' HEC-330-TF-450 is the only slot 4 name that produces a drawing. The other slot 4
                ' name, HEC-340-TF-650, assigns Nothing.
                If TxtMdl4.Text = "HEC-330-TF-450" Then PicAbaad4.Image = My.Resources.T3301
                ' HTC-2D2-363 gets its own T2D21 drawing, while the similar HCT-3D2-463 further
                ' down stays blank.
                If TxtMdl1.Text = "HTC-2D2-363" Then PicAbaad1.Image = My.Resources.T2D21
                If TxtMdl1.Text = "HCT-3D2-463" Then PicAbaad1.Image = Nothing
                If TxtMdl1.Text = "HCT-549" Then PicAbaad1.Image = My.Resources._54
                ' Slot 2 accepts two names in all: HCT-6210 gives _62 and HICT-546 gives T546.
                If TxtMdl2.Text = "HICT-546" Then PicAbaad2.Image = My.Resources.T546
                ' HCT-6211 shows _62, the same drawing as HCT-6210. This test reads only TxtMdl3,
                ' so HCT-6211 typed into slot 2 leaves that slot blank.
                If TxtMdl3.Text = "HCT-6211" Then PicAbaad3.Image = My.Resources._62
                If TxtMdl4.Text = "HEC-340-TF-650" Then PicAbaad4.Image = Nothing
                ' Each of the three E2 models below has its own drawing, and none of them is
                ' shared with the fan rules.
                If TxtMdl1.Text = "HTC-2E2-463" Then PicAbaad1.Image = My.Resources.T2E21
                If TxtMdl1.Text = "HTC-3E2-563" Then PicAbaad1.Image = My.Resources.T3E21
                If TxtMdl1.Text = "HTC-4E2-863" Then PicAbaad1.Image = My.Resources.T4E21

            Else
                '----------------------------------------------------------------------------------------------------------------------------
                If TxtFanDia1.Text = "35 cm" Then
                    ' Diameter and count are compared as exact strings, including the " cm"
                    ' suffix. The 35 cm size has drawings for 1 to 3 fans only, and any other
                    ' count leaves the slot blank.
                    If TxtFanNo1.Text = "1" Then PicAbaad1.Image = My.Resources._31
                    ' The fan count is compared as text, so "02" or " 2" matches none of these
                    ' lines and leaves the slot blank.
                    If TxtFanNo1.Text = "2" Then PicAbaad1.Image = My.Resources._32
                    If TxtFanNo1.Text = "3" Then PicAbaad1.Image = My.Resources._33

                End If
                ' In the 42 cm block the fan count picks a drawing first, and then the
                ' model-suffix tests below may replace it.
                If TxtFanDia1.Text = "42 cm" Then
                    If TxtFanNo1.Text = "1" Then PicAbaad1.Image = My.Resources._41
                    If TxtFanNo1.Text = "2" Then PicAbaad1.Image = My.Resources._42
                    If TxtFanNo1.Text = "3" Then PicAbaad1.Image = My.Resources._43

                    ' This expression yields the last three characters of the model. Reversing,
                    ' cutting to the first three with LSet and reversing back turns "AB-413" into
                    ' "314-BA", then "314", then "413". A model shorter than three characters is
                    ' padded with spaces by LSet and comes back as, for example, " 13", which can
                    ' never match.
                    If StrReverse(LSet(StrReverse(TxtMdl1.Text), 3)) = "413" Then PicAbaad1.Image = My.Resources._413
                    ' Both suffix tests follow the count tests, so they win. For example, 42 cm
                    ' with 2 fans and a model ending in 423 shows _423, not _42. Only one suffix
                    ' can match, so these two lines never compete with each other.
                    If StrReverse(LSet(StrReverse(TxtMdl1.Text), 3)) = "423" Then PicAbaad1.Image = My.Resources._423
                End If
                ' The 50 cm size has drawings for 1 to 4 fans. Any other count leaves the slot
                ' blank unless the suffix test below matches.
                If TxtFanDia1.Text = "50 cm" Then
                    If TxtFanNo1.Text = "1" Then PicAbaad1.Image = My.Resources._51
                    If TxtFanNo1.Text = "2" Then PicAbaad1.Image = My.Resources._52
                    If TxtFanNo1.Text = "3" Then PicAbaad1.Image = My.Resources._53
                    If TxtFanNo1.Text = "4" Then PicAbaad1.Image = My.Resources._54

                    ' A model ending in "535" overrides the count drawing for 50 cm fans only. The
                    ' same model with 42 cm or 63 cm fans still gets its count drawing.
                    If StrReverse(LSet(StrReverse(TxtMdl1.Text), 3)) = "535" Then PicAbaad1.Image = My.Resources._535
                End If
                ' The 63 cm size has no suffix override, so its drawing depends on the fan count
                ' alone, from 1 to 4.
                If TxtFanDia1.Text = "63 cm" Then
                    If TxtFanNo1.Text = "1" Then PicAbaad1.Image = My.Resources._61
                    If TxtFanNo1.Text = "2" Then PicAbaad1.Image = My.Resources._62
                    If TxtFanNo1.Text = "3" Then PicAbaad1.Image = My.Resources._63
                    If TxtFanNo1.Text = "4" Then PicAbaad1.Image = My.Resources._64
                End If
                '-----------------------------------------------------------------------------------------------------------
                If TxtFanDia2.Text = "35 cm" Then
                    ' Slots 2 to 4 repeat slot 1's rules using their own boxes. In this branch a
                    ' slot's drawing never depends on another slot's inputs.
                    If TxtFanNo2.Text = "1" Then PicAbaad2.Image = My.Resources._31
                    If TxtFanNo2.Text = "2" Then PicAbaad2.Image = My.Resources._32
                    If TxtFanNo2.Text = "3" Then PicAbaad2.Image = My.Resources._33

                End If
                If TxtFanDia2.Text = "42 cm" Then
                    If TxtFanNo2.Text = "1" Then PicAbaad2.Image = My.Resources._41
                    If TxtFanNo2.Text = "2" Then PicAbaad2.Image = My.Resources._42
                    If TxtFanNo2.Text = "3" Then PicAbaad2.Image = My.Resources._43

                    ' The suffix here comes from TxtMdl2, so each slot's override follows its own
                    ' model name.
                    If StrReverse(LSet(StrReverse(TxtMdl2.Text), 3)) = "413" Then PicAbaad2.Image = My.Resources._413
                    If StrReverse(LSet(StrReverse(TxtMdl2.Text), 3)) = "423" Then PicAbaad2.Image = My.Resources._423

                End If
                If TxtFanDia2.Text = "50 cm" Then
                    If TxtFanNo2.Text = "1" Then PicAbaad2.Image = My.Resources._51
                    If TxtFanNo2.Text = "2" Then PicAbaad2.Image = My.Resources._52
                    If TxtFanNo2.Text = "3" Then PicAbaad2.Image = My.Resources._53
                    If TxtFanNo2.Text = "4" Then PicAbaad2.Image = My.Resources._54

                    If StrReverse(LSet(StrReverse(TxtMdl2.Text), 3)) = "535" Then PicAbaad2.Image = My.Resources._535
                End If
                If TxtFanDia2.Text = "63 cm" Then
                    If TxtFanNo2.Text = "1" Then PicAbaad2.Image = My.Resources._61
                    If TxtFanNo2.Text = "2" Then PicAbaad2.Image = My.Resources._62
                    If TxtFanNo2.Text = "3" Then PicAbaad2.Image = My.Resources._63
                    If TxtFanNo2.Text = "4" Then PicAbaad2.Image = My.Resources._64
                End If
                '-----------------------------------------------------------------------------------------------------------
                If TxtFanDia3.Text = "35 cm" Then
                    ' Slot 3 follows the same diameter, count and suffix order as slot 1, reading
                    ' only the slot 3 boxes.
                    If TxtFanNo3.Text = "1" Then PicAbaad3.Image = My.Resources._31
                    If TxtFanNo3.Text = "2" Then PicAbaad3.Image = My.Resources._32
                    If TxtFanNo3.Text = "3" Then PicAbaad3.Image = My.Resources._33

                End If
                If TxtFanDia3.Text = "42 cm" Then
                    If TxtFanNo3.Text = "1" Then PicAbaad3.Image = My.Resources._41
                    If TxtFanNo3.Text = "2" Then PicAbaad3.Image = My.Resources._42
                    If TxtFanNo3.Text = "3" Then PicAbaad3.Image = My.Resources._43

                    If StrReverse(LSet(StrReverse(TxtMdl3.Text), 3)) = "413" Then PicAbaad3.Image = My.Resources._413
                    If StrReverse(LSet(StrReverse(TxtMdl3.Text), 3)) = "423" Then PicAbaad3.Image = My.Resources._423

                End If
                If TxtFanDia3.Text = "50 cm" Then
                    If TxtFanNo3.Text = "1" Then PicAbaad3.Image = My.Resources._51
                    If TxtFanNo3.Text = "2" Then PicAbaad3.Image = My.Resources._52
                    If TxtFanNo3.Text = "3" Then PicAbaad3.Image = My.Resources._53
                    If TxtFanNo3.Text = "4" Then PicAbaad3.Image = My.Resources._54

                    If StrReverse(LSet(StrReverse(TxtMdl3.Text), 3)) = "535" Then PicAbaad3.Image = My.Resources._535
                End If
                If TxtFanDia3.Text = "63 cm" Then
                    If TxtFanNo3.Text = "1" Then PicAbaad3.Image = My.Resources._61
                    If TxtFanNo3.Text = "2" Then PicAbaad3.Image = My.Resources._62
                    If TxtFanNo3.Text = "3" Then PicAbaad3.Image = My.Resources._63
                    If TxtFanNo3.Text = "4" Then PicAbaad3.Image = My.Resources._64
                End If
                '-----------------------------------------------------------------------------------------------------------
                If TxtFanDia4.Text = "35 cm" Then
                    ' Slot 4 follows the same pattern. As in every slot, the suffix tests run
                    ' after the count tests, so they take precedence.
                    If TxtFanNo4.Text = "1" Then PicAbaad4.Image = My.Resources._31
                    If TxtFanNo4.Text = "2" Then PicAbaad4.Image = My.Resources._32
                    If TxtFanNo4.Text = "3" Then PicAbaad4.Image = My.Resources._33

                End If
                If TxtFanDia4.Text = "42 cm" Then
                    If TxtFanNo4.Text = "1" Then PicAbaad4.Image = My.Resources._41
                    If TxtFanNo4.Text = "2" Then PicAbaad4.Image = My.Resources._42
                    If TxtFanNo4.Text = "3" Then PicAbaad4.Image = My.Resources._43

                    If StrReverse(LSet(StrReverse(TxtMdl4.Text), 3)) = "413" Then PicAbaad4.Image = My.Resources._413
                    If StrReverse(LSet(StrReverse(TxtMdl4.Text), 3)) = "423" Then PicAbaad4.Image = My.Resources._423
                End If
                If TxtFanDia4.Text = "50 cm" Then
                    If TxtFanNo4.Text = "1" Then PicAbaad4.Image = My.Resources._51
                    If TxtFanNo4.Text = "2" Then PicAbaad4.Image = My.Resources._52
                    If TxtFanNo4.Text = "3" Then PicAbaad4.Image = My.Resources._53
                    If TxtFanNo4.Text = "4" Then PicAbaad4.Image = My.Resources._54

                    If StrReverse(LSet(StrReverse(TxtMdl4.Text), 3)) = "535" Then PicAbaad4.Image = My.Resources._535
                End If
                If TxtFanDia4.Text = "63 cm" Then
                    If TxtFanNo4.Text = "1" Then PicAbaad4.Image = My.Resources._61
                    If TxtFanNo4.Text = "2" Then PicAbaad4.Image = My.Resources._62
                    If TxtFanNo4.Text = "3" Then PicAbaad4.Image = My.Resources._63
                    If TxtFanNo4.Text = "4" Then PicAbaad4.Image = My.Resources._64
                End If
            End If
        End If
        'ENDAbaadEvaporators
        '-----------------------------------------------------------------------------------------------------------------------------------------
        'AbaadCondensers
        If BackColor = Color.FromArgb(234, 226, 235) Then
            ' The third character of slot 1's model chooses the series for all four slots, and the
            ' models in slots 2 to 4 are not examined here. Mid returns an empty string when the
            ' text is shorter than three characters, so neither branch runs and all four slots
            ' stay blank. This whole block runs only when BackColor equals FromArgb(234, 226,
            ' 235). Color equality also compares whether a color is a named color, so a named
            ' color with the same ARGB would not match.
            If Mid(TxtMdl1.Text, 3, 1) = "S" Then
                ' Condensers have rules only for 42 cm and 50 cm. A slot with 35 cm or 63 cm fans
                ' stays blank.
                If TxtFanDia1.Text = "42 cm" Then
                    ' The 42 cm condenser drawings exist for 1, 2 and 4 fans. A count of 3 leaves
                    ' the slot blank.
                    If TxtFanNo1.Text = "1" Then PicAbaad1.Image = My.Resources.C41
                    If TxtFanNo1.Text = "2" Then PicAbaad1.Image = My.Resources.C42
                    If TxtFanNo1.Text = "4" Then PicAbaad1.Image = My.Resources.C44
                End If
                ' The 50 cm size accepts counts of 1, 2, 3, 4, 6 and 8. Counts of 5 or 7 leave the
                ' slot blank. In this series, counts 3 and 4 use the C531 and C541 drawings rather
                ' than C53 and C54.
                If TxtFanDia1.Text = "50 cm" Then
                    If TxtFanNo1.Text = "1" Then PicAbaad1.Image = My.Resources.C51
                    If TxtFanNo1.Text = "2" Then PicAbaad1.Image = My.Resources.C52
                    If TxtFanNo1.Text = "3" Then PicAbaad1.Image = My.Resources.C531
                    If TxtFanNo1.Text = "4" Then PicAbaad1.Image = My.Resources.C541
                    If TxtFanNo1.Text = "6" Then PicAbaad1.Image = My.Resources.C56
                    If TxtFanNo1.Text = "8" Then PicAbaad1.Image = My.Resources.C58
                End If
                '---------------------------------------------------------------------------------------------------------
                If TxtFanDia2.Text = "42 cm" Then
                    ' Slot 2 uses its own diameter and count, but the S series was chosen from
                    ' slot 1's model. A slot 2 model from the other series therefore still gets an
                    ' S drawing.
                    If TxtFanNo2.Text = "1" Then PicAbaad2.Image = My.Resources.C41
                    If TxtFanNo2.Text = "2" Then PicAbaad2.Image = My.Resources.C42
                    If TxtFanNo2.Text = "4" Then PicAbaad2.Image = My.Resources.C44
                End If
                If TxtFanDia2.Text = "50 cm" Then
                    If TxtFanNo2.Text = "1" Then PicAbaad2.Image = My.Resources.C51
                    If TxtFanNo2.Text = "2" Then PicAbaad2.Image = My.Resources.C52
                    If TxtFanNo2.Text = "3" Then PicAbaad2.Image = My.Resources.C531
                    If TxtFanNo2.Text = "4" Then PicAbaad2.Image = My.Resources.C541
                    If TxtFanNo2.Text = "6" Then PicAbaad2.Image = My.Resources.C56
                    If TxtFanNo2.Text = "8" Then PicAbaad2.Image = My.Resources.C58
                End If
                '---------------------------------------------------------------------------------------------------------
                If TxtFanDia3.Text = "42 cm" Then
                    ' Slot 3 follows the same S rules with its own diameter and count boxes.
                    If TxtFanNo3.Text = "1" Then PicAbaad3.Image = My.Resources.C41
                    If TxtFanNo3.Text = "2" Then PicAbaad3.Image = My.Resources.C42
                    If TxtFanNo3.Text = "4" Then PicAbaad3.Image = My.Resources.C44
                End If
                If TxtFanDia3.Text = "50 cm" Then
                    If TxtFanNo3.Text = "1" Then PicAbaad3.Image = My.Resources.C51
                    If TxtFanNo3.Text = "2" Then PicAbaad3.Image = My.Resources.C52
                    If TxtFanNo3.Text = "3" Then PicAbaad3.Image = My.Resources.C531
                    If TxtFanNo3.Text = "4" Then PicAbaad3.Image = My.Resources.C541
                    If TxtFanNo3.Text = "6" Then PicAbaad3.Image = My.Resources.C56
                    If TxtFanNo3.Text = "8" Then PicAbaad3.Image = My.Resources.C58
                End If
                '---------------------------------------------------------------------------------------------------------
                If TxtFanDia4.Text = "42 cm" Then
                    ' Slot 4 follows the same S rules with its own diameter and count boxes.
                    If TxtFanNo4.Text = "1" Then PicAbaad4.Image = My.Resources.C41
                    If TxtFanNo4.Text = "2" Then PicAbaad4.Image = My.Resources.C42
                    If TxtFanNo4.Text = "4" Then PicAbaad4.Image = My.Resources.C44
                End If
                If TxtFanDia4.Text = "50 cm" Then
                    If TxtFanNo4.Text = "1" Then PicAbaad4.Image = My.Resources.C51
                    If TxtFanNo4.Text = "2" Then PicAbaad4.Image = My.Resources.C52
                    If TxtFanNo4.Text = "3" Then PicAbaad4.Image = My.Resources.C531
                    If TxtFanNo4.Text = "4" Then PicAbaad4.Image = My.Resources.C541
                    If TxtFanNo4.Text = "6" Then PicAbaad4.Image = My.Resources.C56
                    If TxtFanNo4.Text = "8" Then PicAbaad4.Image = My.Resources.C58
                End If
                '----------------------------------------------------------------------------------------------------------------
            ElseIf Mid(TxtMdl1.Text, 3, 1) = "H" Then
                ' The H series accepts the same diameters and counts as the S series but uses the
                ' H drawings, with plain H53 and H54 for counts 3 and 4. Any third character other
                ' than S or H leaves all four slots blank.
                If TxtFanDia1.Text = "42 cm" Then
                    If TxtFanNo1.Text = "1" Then PicAbaad1.Image = My.Resources.H41
                    If TxtFanNo1.Text = "2" Then PicAbaad1.Image = My.Resources.H42
                    If TxtFanNo1.Text = "4" Then PicAbaad1.Image = My.Resources.H44
                End If
                If TxtFanDia1.Text = "50 cm" Then
                    If TxtFanNo1.Text = "1" Then PicAbaad1.Image = My.Resources.H51
                    If TxtFanNo1.Text = "2" Then PicAbaad1.Image = My.Resources.H52
                    If TxtFanNo1.Text = "3" Then PicAbaad1.Image = My.Resources.H53
                    If TxtFanNo1.Text = "4" Then PicAbaad1.Image = My.Resources.H54
                    If TxtFanNo1.Text = "6" Then PicAbaad1.Image = My.Resources.H56
                    If TxtFanNo1.Text = "8" Then PicAbaad1.Image = My.Resources.H58
                End If
                '---------------------------------------------------------------------------------------------------------
                If TxtFanDia2.Text = "42 cm" Then
                    ' As in the S branch, slot 2 reads its own fan boxes under the series taken
                    ' from slot 1.
                    If TxtFanNo2.Text = "1" Then PicAbaad2.Image = My.Resources.H41
                    If TxtFanNo2.Text = "2" Then PicAbaad2.Image = My.Resources.H42
                    If TxtFanNo2.Text = "4" Then PicAbaad2.Image = My.Resources.H44
                End If
                If TxtFanDia2.Text = "50 cm" Then
                    If TxtFanNo2.Text = "1" Then PicAbaad2.Image = My.Resources.H51
                    If TxtFanNo2.Text = "2" Then PicAbaad2.Image = My.Resources.H52
                    If TxtFanNo2.Text = "3" Then PicAbaad2.Image = My.Resources.H53
                    If TxtFanNo2.Text = "4" Then PicAbaad2.Image = My.Resources.H54
                    If TxtFanNo2.Text = "6" Then PicAbaad2.Image = My.Resources.H56
                    If TxtFanNo2.Text = "8" Then PicAbaad2.Image = My.Resources.H58
                End If
                '---------------------------------------------------------------------------------------------------------
                If TxtFanDia3.Text = "42 cm" Then
                    ' Slot 3 follows the same H rules with its own diameter and count boxes.
                    If TxtFanNo3.Text = "1" Then PicAbaad3.Image = My.Resources.H41
                    If TxtFanNo3.Text = "2" Then PicAbaad3.Image = My.Resources.H42
                    If TxtFanNo3.Text = "4" Then PicAbaad3.Image = My.Resources.H44
                End If
                If TxtFanDia3.Text = "50 cm" Then
                    If TxtFanNo3.Text = "1" Then PicAbaad3.Image = My.Resources.H51
                    If TxtFanNo3.Text = "2" Then PicAbaad3.Image = My.Resources.H52
                    If TxtFanNo3.Text = "3" Then PicAbaad3.Image = My.Resources.H53
                    If TxtFanNo3.Text = "4" Then PicAbaad3.Image = My.Resources.H54
                    If TxtFanNo3.Text = "6" Then PicAbaad3.Image = My.Resources.H56
                    If TxtFanNo3.Text = "8" Then PicAbaad3.Image = My.Resources.H58
                End If
                '---------------------------------------------------------------------------------------------------------
                If TxtFanDia4.Text = "42 cm" Then
                    ' Slot 4 follows the same H rules with its own diameter and count boxes.
                    If TxtFanNo4.Text = "1" Then PicAbaad4.Image = My.Resources.H41
                    If TxtFanNo4.Text = "2" Then PicAbaad4.Image = My.Resources.H42
                    If TxtFanNo4.Text = "4" Then PicAbaad4.Image = My.Resources.H44
                End If
                If TxtFanDia4.Text = "50 cm" Then
                    If TxtFanNo4.Text = "1" Then PicAbaad4.Image = My.Resources.H51
                    If TxtFanNo4.Text = "2" Then PicAbaad4.Image = My.Resources.H52
                    If TxtFanNo4.Text = "3" Then PicAbaad4.Image = My.Resources.H53
                    If TxtFanNo4.Text = "4" Then PicAbaad4.Image = My.Resources.H54
                    If TxtFanNo4.Text = "6" Then PicAbaad4.Image = My.Resources.H56
                    If TxtFanNo4.Text = "8" Then PicAbaad4.Image = My.Resources.H58
                End If
                '---------------------------------------------------------------------------------------------------------
            End If
        End If
        'ENDAbaadCondensers
        '-----------------------------------------------------------------------------------------------------------------------------------------
        'AbaadWcondensers
        If BackColor = Color.FromArgb(226, 237, 254) Then
            ' This block runs only for the BackColor set to ARGB 226, 237, 254. Water-cooled units
            ' are matched on the full model name only, and the fan boxes play no part. Several
            ' models share one drawing; for example, HCW-530, HCW-730 and HCW-1030 all show _530.
            ' A name that is not listed leaves the slot blank.
            Select Case TxtMdl1.Text
                ' A Select Case runs at most one matching case, so each slot gets exactly one
                ' drawing or none, and the order of the cases does not affect the result.
                Case "HCW-530"
                    PicAbaad1.Image = My.Resources._530
                Case "HCW-730"
                    PicAbaad1.Image = My.Resources._530
                Case "HCW-1030"
                    PicAbaad1.Image = My.Resources._530
                Case "HCW-1530"
                    ' HCW-1530 gets its own _1530 drawing rather than the _530 drawing shared by
                    ' the three smaller models before it.
                    PicAbaad1.Image = My.Resources._1530

                    '-----------------------------------------------------------------------------------------------------------------------------------------
                Case "HCW-540"
                    ' The 40 models fall into three drawings: 540, 740 and 1040 use _540; 1540 to
                    ' 3040 use _1540; 3540 and 4040 use _3540.
                    PicAbaad1.Image = My.Resources._540
                Case "HCW-740"
                    PicAbaad1.Image = My.Resources._540
                Case "HCW-1040"
                    PicAbaad1.Image = My.Resources._540
                Case "HCW-1540"
                    PicAbaad1.Image = My.Resources._1540
                Case "HCW-2040"
                    PicAbaad1.Image = My.Resources._1540
                Case "HCW-2540"
                    PicAbaad1.Image = My.Resources._1540
                Case "HCW-3040"
                    PicAbaad1.Image = My.Resources._1540
                Case "HCW-3540"
                    PicAbaad1.Image = My.Resources._3540
                Case "HCW-4040"
                    PicAbaad1.Image = My.Resources._3540
                    '--------------------------------------------------------------------------------------------------
                Case "HCW-2550"
                    ' The 50 models pair up: 2550 and 3050 share _2550, 3550 and 4050 share _3550,
                    ' and 7050 and 8050 share _7050. 5050 and 6050 each have their own drawing.
                    PicAbaad1.Image = My.Resources._2550
                Case "HCW-3050"
                    PicAbaad1.Image = My.Resources._2550
                Case "HCW-3550"
                    PicAbaad1.Image = My.Resources._3550
                Case "HCW-4050"
                    PicAbaad1.Image = My.Resources._3550
                Case "HCW-5050"
                    PicAbaad1.Image = My.Resources._5050
                Case "HCW-6050"
                    PicAbaad1.Image = My.Resources._6050
                Case "HCW-7050"
                    PicAbaad1.Image = My.Resources._7050
                Case "HCW-8050"
                    PicAbaad1.Image = My.Resources._7050
                Case "HCW-9060"
                    ' Each of the three 60 models has a separate drawing: _90, _100 and _120.
                    PicAbaad1.Image = My.Resources._90
                Case "HCW-10060"
                    PicAbaad1.Image = My.Resources._100
                Case "HCW-12060"
                    PicAbaad1.Image = My.Resources._120
                Case "HCW-1035"
                    ' HCW-1035 to HCW-2035 share _35. HCW-2535 and HCW-3035 reuse _1540, the same
                    ' drawing as HCW-1540 to HCW-3040.
                    PicAbaad1.Image = My.Resources._35
                Case "HCW-1535"
                    PicAbaad1.Image = My.Resources._35
                Case "HCW-2035"
                    PicAbaad1.Image = My.Resources._35
                Case "HCW-2535"
                    PicAbaad1.Image = My.Resources._1540
                Case "HCW-3035"
                    PicAbaad1.Image = My.Resources._1540
            End Select
            ' Unlike the condenser rules, each water-cooled slot reads its own model box, so the
            ' four slots can show drawings from different groups.
            Select Case TxtMdl2.Text
                Case "HCW-530"
                    PicAbaad2.Image = My.Resources._530
                Case "HCW-730"
                    PicAbaad2.Image = My.Resources._530
                Case "HCW-1030"
                    PicAbaad2.Image = My.Resources._530
                Case "HCW-1530"
                    PicAbaad2.Image = My.Resources._1530

                    '-----------------------------------------------------------------------------------------------------------------------------------------
                Case "HCW-540"
                    PicAbaad2.Image = My.Resources._540
                Case "HCW-740"
                    PicAbaad2.Image = My.Resources._540
                Case "HCW-1040"
                    PicAbaad2.Image = My.Resources._540
                Case "HCW-1540"
                    PicAbaad2.Image = My.Resources._1540
                Case "HCW-2040"
                    PicAbaad2.Image = My.Resources._1540
                Case "HCW-2540"
                    PicAbaad2.Image = My.Resources._1540
                Case "HCW-3040"
                    PicAbaad2.Image = My.Resources._1540
                Case "HCW-3540"
                    PicAbaad2.Image = My.Resources._3540
                Case "HCW-4040"
                    PicAbaad2.Image = My.Resources._3540
                    '--------------------------------------------------------------------------------------------------
                Case "HCW-2550"
                    PicAbaad2.Image = My.Resources._2550
                Case "HCW-3050"
                    PicAbaad2.Image = My.Resources._2550
                Case "HCW-3550"
                    PicAbaad2.Image = My.Resources._3550
                Case "HCW-4050"
                    PicAbaad2.Image = My.Resources._3550
                Case "HCW-5050"
                    PicAbaad2.Image = My.Resources._5050
                Case "HCW-6050"
                    PicAbaad2.Image = My.Resources._6050
                Case "HCW-7050"
                    PicAbaad2.Image = My.Resources._7050
                Case "HCW-8050"
                    PicAbaad2.Image = My.Resources._7050
                Case "HCW-9060"
                    PicAbaad2.Image = My.Resources._90
                Case "HCW-10060"
                    PicAbaad2.Image = My.Resources._100
                Case "HCW-12060"
                    PicAbaad2.Image = My.Resources._120
                Case "HCW-1035"
                    PicAbaad2.Image = My.Resources._35
                Case "HCW-1535"
                    PicAbaad2.Image = My.Resources._35
                Case "HCW-2035"
                    PicAbaad2.Image = My.Resources._35
                Case "HCW-2535"
                    PicAbaad2.Image = My.Resources._1540
                Case "HCW-3035"
                    PicAbaad2.Image = My.Resources._1540
            End Select
            ' Slot 3 uses the same name-to-drawing table as slots 1 and 2.
            Select Case TxtMdl3.Text
                Case "HCW-530"
                    PicAbaad3.Image = My.Resources._530
                Case "HCW-730"
                    PicAbaad3.Image = My.Resources._530
                Case "HCW-1030"
                    PicAbaad3.Image = My.Resources._530
                Case "HCW-1530"
                    PicAbaad3.Image = My.Resources._1530

                    '-----------------------------------------------------------------------------------------------------------------------------------------
                Case "HCW-540"
                    PicAbaad3.Image = My.Resources._540
                Case "HCW-740"
                    PicAbaad3.Image = My.Resources._540
                Case "HCW-1040"
                    PicAbaad3.Image = My.Resources._540
                Case "HCW-1540"
                    PicAbaad3.Image = My.Resources._1540
                Case "HCW-2040"
                    PicAbaad3.Image = My.Resources._1540
                Case "HCW-2540"
                    PicAbaad3.Image = My.Resources._1540
                Case "HCW-3040"
                    PicAbaad3.Image = My.Resources._1540
                Case "HCW-3540"
                    PicAbaad3.Image = My.Resources._3540
                Case "HCW-4040"
                    PicAbaad3.Image = My.Resources._3540
                    '--------------------------------------------------------------------------------------------------
                Case "HCW-2550"
                    PicAbaad3.Image = My.Resources._2550
                Case "HCW-3050"
                    PicAbaad3.Image = My.Resources._2550
                Case "HCW-3550"
                    PicAbaad3.Image = My.Resources._3550
                Case "HCW-4050"
                    PicAbaad3.Image = My.Resources._3550
                Case "HCW-5050"
                    PicAbaad3.Image = My.Resources._5050
                Case "HCW-6050"
                    PicAbaad3.Image = My.Resources._6050
                Case "HCW-7050"
                    PicAbaad3.Image = My.Resources._7050
                Case "HCW-8050"
                    PicAbaad3.Image = My.Resources._7050
                Case "HCW-9060"
                    PicAbaad3.Image = My.Resources._90
                Case "HCW-10060"
                    PicAbaad3.Image = My.Resources._100
                Case "HCW-12060"
                    PicAbaad3.Image = My.Resources._120
                Case "HCW-1035"
                    PicAbaad3.Image = My.Resources._35
                Case "HCW-1535"
                    PicAbaad3.Image = My.Resources._35
                Case "HCW-2035"
                    PicAbaad3.Image = My.Resources._35
                Case "HCW-2535"
                    PicAbaad3.Image = My.Resources._1540
                Case "HCW-3035"
                    PicAbaad3.Image = My.Resources._1540
            End Select
            ' Slot 4 uses the same table. Any change to a mapping has to be made in all four
            ' Select blocks to keep the slots consistent.
            Select Case TxtMdl4.Text
                Case "HCW-530"
                    PicAbaad4.Image = My.Resources._530
                Case "HCW-730"
                    PicAbaad4.Image = My.Resources._530
                Case "HCW-1030"
                    PicAbaad4.Image = My.Resources._530
                Case "HCW-1530"
                    PicAbaad4.Image = My.Resources._1530

                    '-----------------------------------------------------------------------------------------------------------------------------------------
                Case "HCW-540"
                    PicAbaad4.Image = My.Resources._540
                Case "HCW-740"
                    PicAbaad4.Image = My.Resources._540
                Case "HCW-1040"
                    PicAbaad4.Image = My.Resources._540
                Case "HCW-1540"
                    PicAbaad4.Image = My.Resources._1540
                Case "HCW-2040"
                    PicAbaad4.Image = My.Resources._1540
                Case "HCW-2540"
                    PicAbaad4.Image = My.Resources._1540
                Case "HCW-3040"
                    PicAbaad4.Image = My.Resources._1540
                Case "HCW-3540"
                    PicAbaad4.Image = My.Resources._3540
                Case "HCW-4040"
                    PicAbaad4.Image = My.Resources._3540
                    '--------------------------------------------------------------------------------------------------
                Case "HCW-2550"
                    PicAbaad4.Image = My.Resources._2550
                Case "HCW-3050"
                    PicAbaad4.Image = My.Resources._2550
                Case "HCW-3550"
                    PicAbaad4.Image = My.Resources._3550
                Case "HCW-4050"
                    PicAbaad4.Image = My.Resources._3550
                Case "HCW-5050"
                    PicAbaad4.Image = My.Resources._5050
                Case "HCW-6050"
                    PicAbaad4.Image = My.Resources._6050
                Case "HCW-7050"
                    PicAbaad4.Image = My.Resources._7050
                Case "HCW-8050"
                    PicAbaad4.Image = My.Resources._7050
                Case "HCW-9060"
                    PicAbaad4.Image = My.Resources._90
                Case "HCW-10060"
                    PicAbaad4.Image = My.Resources._100
                Case "HCW-12060"
                    PicAbaad4.Image = My.Resources._120
                Case "HCW-1035"
                    PicAbaad4.Image = My.Resources._35
                Case "HCW-1535"
                    PicAbaad4.Image = My.Resources._35
                Case "HCW-2035"
                    PicAbaad4.Image = My.Resources._35
                Case "HCW-2535"
                    PicAbaad4.Image = My.Resources._1540
                Case "HCW-3035"
                    PicAbaad4.Image = My.Resources._1540
            End Select
        End If
        'ENDAbaadWcondensers
        '-----------------------------------------------------------------------------------------------------------------------------------------

        Table.RowCount = 4
        ' Each row takes 220 pixels of height: 4 × 220 = 880, and the checks below use 660, 440
        ' and 220 for three, two and one rows.
        Table.Height = 880
        ' All three Khat pairs are shown again before the checks, so a pair hidden on an earlier
        ' click comes back when its slot is filled.
        Khat1.Visible = True
        Khat7.Visible = True
        Khat2.Visible = True
        Khat8.Visible = True
        Khat3.Visible = True
        Khat9.Visible = True

        ' The checks run for slot 4, then 3, then 2, and each one overwrites the row count and
        ' height. The last empty slot in that order decides the final size.
        If TxtMdl4.Text = "" Then
            Table.RowCount = 3
            Table.Height = 660
            Khat1.Visible = False
            Khat7.Visible = False
        End If
        ' With slot 3 empty and slot 4 filled, this sets two rows and 440 pixels, so slot 4's row
        ' is not shown. Khat1 and Khat7 stay visible, because they follow slot 4 alone.
        If TxtMdl3.Text = "" Then
            Table.RowCount = 2
            Table.Height = 440
            Khat2.Visible = False
            Khat8.Visible = False
        End If
        ' Slot 1 has no check, so the table never drops below one row. The table is reset to four
        ' rows with its Khat lines shown before these checks, so each click sizes it afresh.
        If TxtMdl2.Text = "" Then
            ' With slot 2 empty, the table shrinks to one row whatever slots 3 and 4 hold. For
            ' example, with slots 3 and 4 both filled, RowCount becomes 1 and Khat3 and Khat9 are
            ' hidden, while Khat1, Khat7, Khat2 and Khat8 stay visible. A box holding only spaces
            ' is not equal to "" and counts as filled.
            Table.RowCount = 1
            Table.Height = 220
            Khat3.Visible = False
            Khat9.Visible = False
        End If

    End Sub
#End Region


End Class
