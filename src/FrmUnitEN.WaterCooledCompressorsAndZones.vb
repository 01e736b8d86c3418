' Fills two drop-down lists on demand from the state of other controls on the form, and keeps
' those controls consistent as choices change. CmbxWComp is rebuilt each time it gains focus, from
' the index chosen in CmbxRef and from which radio buttons are checked. The RbtnWDWM and RbtnWBitz
' handlers blank its text and, for CmbxRef index 1, enable or disable RbtnWPain so that the button
' matches the lists offered. LBHava behaves as a single-choice check list over its first six
' items: clicking it empties CmbxTAb, and CmbxTAb refills itself on focus from whichever of those
' items are checked. In this file a list changes only when its own control receives focus or when
' a handler here clears it.
Partial Public Class FrmUnitEN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the model list from scratch on every focus, so a change to CmbxRef or to any radio
    ''' button shows in the list only once the user returns to this box. Three independent tests on
    ''' CmbxRef.SelectedIndex choose the blocks. Any other index, including -1 when nothing is
    ''' chosen, leaves the list empty. Within an index, one make button together with RbtnTah,
    ''' RbtnWbala or RbtnWPain picks a fixed block of names.
    ''' </summary>
    Private Sub CmbxWComp_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbxWComp.GotFocus
        ' Clearing first stops repeated focus events from appending the same names again.
        CmbxWComp.Items.Clear()

        '=============================================================
        If CmbxRef.SelectedIndex = 0 Then
            If RbtnWDWM.Checked Then
                ' Or evaluates both sides, and a check on either button selects the same block. If
                ' RbtnWPain were checked at the same time as one of them, both blocks would be
                ' appended in turn with repeated names, because Items.Add does not reject
                ' duplicates.
                If RbtnTah.Checked Or RbtnWbala.Checked Then
                    CmbxWComp.Items.Add("D2SA-550")
                    CmbxWComp.Items.Add("D2SC-650")
                    CmbxWComp.Items.Add("D3SA-750")
                    CmbxWComp.Items.Add("D3SC-1000")
                    CmbxWComp.Items.Add("D3SS-1500")
                    CmbxWComp.Items.Add("D4SA-2000")
                    CmbxWComp.Items.Add("D4SH-2500")
                    CmbxWComp.Items.Add("D4SJ-3000")
                    CmbxWComp.Items.Add("D6SH-3500")
                    CmbxWComp.Items.Add("D6SJ-4000")
                    CmbxWComp.Items.Add("D8SJ-6000")
                    CmbxWComp.Items.Add("D8SK-7000")
                    CmbxWComp.Items.Add("D2DC-500")
                    CmbxWComp.Items.Add("D2DD-500")
                    CmbxWComp.Items.Add("D2DL-750")
                    CmbxWComp.Items.Add("D2DB-750")
                    CmbxWComp.Items.Add("D3DA-750")
                    CmbxWComp.Items.Add("D3DC-1000")
                    CmbxWComp.Items.Add("D3DS-1500")
                    CmbxWComp.Items.Add("D4DA-2000")
                    CmbxWComp.Items.Add("D4DH-2500")
                    CmbxWComp.Items.Add("D4DJ-3000")
                    CmbxWComp.Items.Add("D6DH-3500")
                    CmbxWComp.Items.Add("D6DJ-4000")
                End If
                ' This block differs from the one above: it adds the entries marked DC and has no
                ' 8-series entries, so the two lists must be edited separately.
                If RbtnWPain.Checked Then
                    CmbxWComp.Items.Add("D2SA-550")
                    CmbxWComp.Items.Add("D2SC-550")
                    CmbxWComp.Items.Add("D2SC-650")
                    CmbxWComp.Items.Add("D3SA-750")
                    CmbxWComp.Items.Add("D3SS-1000")
                    CmbxWComp.Items.Add("D3SS-1500")
                    CmbxWComp.Items.Add("D2DC-500")
                    CmbxWComp.Items.Add("D2DD-500")
                    CmbxWComp.Items.Add("D2DL-750")
                    CmbxWComp.Items.Add("D2DB-750")
                    CmbxWComp.Items.Add("D3DA-750")
                    CmbxWComp.Items.Add("D3DC-1000")
                    CmbxWComp.Items.Add("D3DS-1500")
                    CmbxWComp.Items.Add("D4DA-2000")
                    CmbxWComp.Items.Add("D4DH-2500")
                    CmbxWComp.Items.Add("D4DJ-3000")
                    CmbxWComp.Items.Add("D6DH-3500")
                    CmbxWComp.Items.Add("D6DJ-4000")
                    CmbxWComp.Items.Add("D3DC-750 DC")
                    CmbxWComp.Items.Add("D3DS-1000 DC")
                    CmbxWComp.Items.Add("D4DL-1500 DC")
                    CmbxWComp.Items.Add("D4DT-2200 DC")
                    CmbxWComp.Items.Add("D6DT-3200 DC")
                    CmbxWComp.Items.Add("D6TH-2000")
                    CmbxWComp.Items.Add("D6TJ-2500")
                End If
            End If
            ' Not nested under the RbtnWDWM test, so if both make buttons were checked, the two
            ' make lists would be concatenated.
            If RbtnWBitz.Checked Then
                If RbtnTah.Checked Or RbtnWbala.Checked Then
                    CmbxWComp.Items.Add("4FC-5.2")
                    CmbxWComp.Items.Add("4EC-6.2")
                    CmbxWComp.Items.Add("4DC-7.2")
                    CmbxWComp.Items.Add("4VCS-10.2")
                    CmbxWComp.Items.Add("4TCS-12.2")
                    CmbxWComp.Items.Add("4PCS-15.2")
                    CmbxWComp.Items.Add("4NCS-20.2")
                    CmbxWComp.Items.Add("4H-25.2")
                    CmbxWComp.Items.Add("4G-30.2")
                    CmbxWComp.Items.Add("6H-35.2")
                    CmbxWComp.Items.Add("6G-40.2")
                    CmbxWComp.Items.Add("6F-50.2")
                    CmbxWComp.Items.Add("8GC-60.2")
                    CmbxWComp.Items.Add("8FC-70.2")
                End If
                If RbtnWPain.Checked Then
                    CmbxWComp.Items.Add("4FC-5.2")
                    CmbxWComp.Items.Add("4EC-6.2")
                    CmbxWComp.Items.Add("4CC-6.2")
                    CmbxWComp.Items.Add("4DC-7.2")
                    CmbxWComp.Items.Add("4VCS-10.2")
                    CmbxWComp.Items.Add("4PCS-10.2")
                    CmbxWComp.Items.Add("4TCS-12.2")
                    CmbxWComp.Items.Add("4PCS-15.2")
                    CmbxWComp.Items.Add("4H-15.2")
                    CmbxWComp.Items.Add("4NCS-20.2")
                    CmbxWComp.Items.Add("4G-20.2")
                    CmbxWComp.Items.Add("6J-22.2")
                    CmbxWComp.Items.Add("4H-25.2")
                    CmbxWComp.Items.Add("4G-30.2")
                    CmbxWComp.Items.Add("6G-30.2")
                    CmbxWComp.Items.Add("6H-35.2")
                    CmbxWComp.Items.Add("6G-40.2")
                    CmbxWComp.Items.Add("6F-40.2")
                    CmbxWComp.Items.Add("6F-50.2")
                    CmbxWComp.Items.Add("S4G-12.2")
                    CmbxWComp.Items.Add("S6J-16.2")
                    CmbxWComp.Items.Add("S6H-20.2")
                    CmbxWComp.Items.Add("S6G-25.2")
                    CmbxWComp.Items.Add("S6F-30.2")
                End If
            End If
        End If
        '=============================================================
        If CmbxRef.SelectedIndex = 1 Then
            ' Index 1 has no RbtnWPain block under RbtnWDWM. This matches the make handlers, which
            ' disable RbtnWPain in exactly that case; if RbtnWPain is still checked, the list
            ' stays empty.
            If RbtnWDWM.Checked Then
                If RbtnWbala.Checked Or RbtnTah.Checked Then
                    CmbxWComp.Items.Add("D2SC-55X")
                    CmbxWComp.Items.Add("D3SC-75X")
                    CmbxWComp.Items.Add("D3SS-100X")
                    CmbxWComp.Items.Add("D4SJ-200X")
                    CmbxWComp.Items.Add("D2DL-75X")
                    CmbxWComp.Items.Add("D2DB-75X")
                    CmbxWComp.Items.Add("D3DA-75X")
                    CmbxWComp.Items.Add("D3DC-100X")
                    CmbxWComp.Items.Add("D3DC-75X")
                    CmbxWComp.Items.Add("D3DS-150X")
                    CmbxWComp.Items.Add("D4DA-200X")
                    CmbxWComp.Items.Add("D4DH-250X")
                    CmbxWComp.Items.Add("D4DJ-300X")
                    CmbxWComp.Items.Add("D6DH-350X")
                    CmbxWComp.Items.Add("D6DJ-400X")
                End If
            End If
            If RbtnWBitz.Checked Then
                If RbtnWbala.Checked Or RbtnTah.Checked Then
                    CmbxWComp.Items.Add("4FC-5.2")
                    CmbxWComp.Items.Add("4EC-6.2")
                    CmbxWComp.Items.Add("4DC-7.2")
                    CmbxWComp.Items.Add("4VCS-10.2")
                    CmbxWComp.Items.Add("4TCS-12.2")
                    CmbxWComp.Items.Add("4PCS-15.2")
                    CmbxWComp.Items.Add("4NCS-20.2")
                    CmbxWComp.Items.Add("4H-25.2")
                    CmbxWComp.Items.Add("4G-30.2")
                    CmbxWComp.Items.Add("6H-35.2")
                    CmbxWComp.Items.Add("6G-40.2")
                    CmbxWComp.Items.Add("6F-50.2")
                    CmbxWComp.Items.Add("8GC-60.2")
                    CmbxWComp.Items.Add("8FC-70.2")
                End If
                ' Example: CmbxRef index 1 with RbtnWBitz and RbtnWPain checked yields exactly
                ' these seven names, all of which also appear in the index 0 RbtnWPain list for
                ' the same make.
                If RbtnWPain.Checked Then
                    CmbxWComp.Items.Add("4CC-6.2")
                    CmbxWComp.Items.Add("4PCS-10.2")
                    CmbxWComp.Items.Add("4H-15.2")
                    CmbxWComp.Items.Add("4G-20.2")
                    CmbxWComp.Items.Add("6J-22.2")
                    CmbxWComp.Items.Add("6G-30.2")
                    CmbxWComp.Items.Add("6F-40.2")
                End If
            End If
        End If
        '=============================================================
        If CmbxRef.SelectedIndex = 2 Then
            ' Index 2 reuses most of the index 0 names but not all of them: this RbtnWDWM block
            ' lacks D8SK-7000, and its RbtnWPain block is longer. Each index's blocks are separate
            ' copies that need their own edits.
            If RbtnWDWM.Checked Then
                If RbtnWbala.Checked Or RbtnTah.Checked Then
                    CmbxWComp.Items.Add("D2SA-550")
                    CmbxWComp.Items.Add("D2SC-650")
                    CmbxWComp.Items.Add("D3SA-750")
                    CmbxWComp.Items.Add("D3SC-1000")
                    CmbxWComp.Items.Add("D3SS-1500")
                    CmbxWComp.Items.Add("D4SA-2000")
                    CmbxWComp.Items.Add("D4SH-2500")
                    CmbxWComp.Items.Add("D4SJ-3000")
                    CmbxWComp.Items.Add("D6SH-3500")
                    CmbxWComp.Items.Add("D6SJ-4000")
                    CmbxWComp.Items.Add("D8SJ-6000")
                    CmbxWComp.Items.Add("D2DC-500")
                    CmbxWComp.Items.Add("D2DD-500")
                    CmbxWComp.Items.Add("D2DL-750")
                    CmbxWComp.Items.Add("D2DB-750")
                    CmbxWComp.Items.Add("D3DA-750")
                    CmbxWComp.Items.Add("D3DC-1000")
                    CmbxWComp.Items.Add("D3DS-1500")
                    CmbxWComp.Items.Add("D4DA-2000")
                    CmbxWComp.Items.Add("D4DH-2500")
                    CmbxWComp.Items.Add("D4DJ-3000")
                    CmbxWComp.Items.Add("D6DH-3500")
                    CmbxWComp.Items.Add("D6DJ-4000")
                End If
                If RbtnWPain.Checked Then
                    CmbxWComp.Items.Add("D2SA-550")
                    CmbxWComp.Items.Add("D2SC-550")
                    CmbxWComp.Items.Add("D2SC-650")
                    CmbxWComp.Items.Add("D3SA-750")
                    CmbxWComp.Items.Add("D3SC-750")
                    CmbxWComp.Items.Add("D3SC-1000")
                    CmbxWComp.Items.Add("D3SS-1000")
                    CmbxWComp.Items.Add("D3SS-1500")
                    CmbxWComp.Items.Add("D4SA-2000")
                    CmbxWComp.Items.Add("D4SH-2500")
                    CmbxWComp.Items.Add("D4SJ-3000")
                    CmbxWComp.Items.Add("D6SH-3500")
                    CmbxWComp.Items.Add("D6SJ-4000")
                    CmbxWComp.Items.Add("D8SJ-6000")
                    CmbxWComp.Items.Add("D2DC-500")
                    CmbxWComp.Items.Add("D2DD-500")
                    CmbxWComp.Items.Add("D2DL-750")
                    CmbxWComp.Items.Add("D2DB-750")
                    CmbxWComp.Items.Add("D3DA-750")
                    CmbxWComp.Items.Add("D3DC-1000")
                    CmbxWComp.Items.Add("D3DS-1500")
                    CmbxWComp.Items.Add("D4DA-2000")
                    CmbxWComp.Items.Add("D4DH-2500")
                    CmbxWComp.Items.Add("D4DJ-3000")
                    CmbxWComp.Items.Add("D6DH-3500")
                    CmbxWComp.Items.Add("D6DJ-4000")
                    CmbxWComp.Items.Add("D3DC-750 DC")
                    CmbxWComp.Items.Add("D3DS-1000 DC")
                    CmbxWComp.Items.Add("D4DL-1500 DC")
                    CmbxWComp.Items.Add("D4DT-2200 DC")
                    CmbxWComp.Items.Add("D6DT-3200 DC")
                    CmbxWComp.Items.Add("D6TH-2000")
                    CmbxWComp.Items.Add("D6TJ-2500")
                End If
            End If
            ' Both blocks hold the same names in the same order as the index 0 RbtnWBitz blocks,
            ' and the first also matches the index 1 RbtnWBitz block for RbtnWbala or RbtnTah.
            If RbtnWBitz.Checked Then
                If RbtnWbala.Checked Or RbtnTah.Checked Then
                    CmbxWComp.Items.Add("4FC-5.2")
                    CmbxWComp.Items.Add("4EC-6.2")
                    CmbxWComp.Items.Add("4DC-7.2")
                    CmbxWComp.Items.Add("4VCS-10.2")
                    CmbxWComp.Items.Add("4TCS-12.2")
                    CmbxWComp.Items.Add("4PCS-15.2")
                    CmbxWComp.Items.Add("4NCS-20.2")
                    CmbxWComp.Items.Add("4H-25.2")
                    CmbxWComp.Items.Add("4G-30.2")
                    CmbxWComp.Items.Add("6H-35.2")
                    CmbxWComp.Items.Add("6G-40.2")
                    CmbxWComp.Items.Add("6F-50.2")
                    CmbxWComp.Items.Add("8GC-60.2")
                    CmbxWComp.Items.Add("8FC-70.2")
                End If
                If RbtnWPain.Checked Then
                    CmbxWComp.Items.Add("4FC-5.2")
                    CmbxWComp.Items.Add("4EC-6.2")
                    CmbxWComp.Items.Add("4CC-6.2")
                    CmbxWComp.Items.Add("4DC-7.2")
                    CmbxWComp.Items.Add("4VCS-10.2")
                    CmbxWComp.Items.Add("4PCS-10.2")
                    CmbxWComp.Items.Add("4TCS-12.2")
                    CmbxWComp.Items.Add("4PCS-15.2")
                    CmbxWComp.Items.Add("4H-15.2")
                    CmbxWComp.Items.Add("4NCS-20.2")
                    CmbxWComp.Items.Add("4G-20.2")
                    CmbxWComp.Items.Add("6J-22.2")
                    CmbxWComp.Items.Add("4H-25.2")
                    CmbxWComp.Items.Add("4G-30.2")
                    CmbxWComp.Items.Add("6G-30.2")
                    CmbxWComp.Items.Add("6H-35.2")
                    CmbxWComp.Items.Add("6G-40.2")
                    CmbxWComp.Items.Add("6F-40.2")
                    CmbxWComp.Items.Add("6F-50.2")
                    CmbxWComp.Items.Add("S4G-12.2")
                    CmbxWComp.Items.Add("S6J-16.2")
                    CmbxWComp.Items.Add("S6H-20.2")
                    CmbxWComp.Items.Add("S6G-25.2")
                    CmbxWComp.Items.Add("S6F-30.2")
                End If
            End If
        End If
        '=============================================================
    End Sub

    ''' <summary>
    ''' The chosen model is cleared because the available models depend on the make.
    ''' Both checks read the current state of the buttons, so the result is the same whichever
    ''' button raised the event. Outside refrigerant index 1, RbtnWPain.Enabled is left as it was.
    ''' </summary>
    Private Sub RbtnwDWM_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RbtnWDWM.CheckedChanged
        ' The text is blanked on both the check and the uncheck half of a radio change, so a model
        ' name from the old make cannot stay shown. The list itself is not rebuilt until CmbxWComp
        ' next gets focus.
        CmbxWComp.Text = ""
        If CmbxRef.SelectedIndex = 1 And RbtnWBitz.Checked = True Then RbtnWPain.Enabled = True
        ' Disabling RbtnWPain does not clear its Checked state, so it can stay checked while
        ' greyed out. That is the case in which CmbxWComp_GotFocus adds nothing for index 1.
        If CmbxRef.SelectedIndex = 1 And RbtnWDWM.Checked = True Then RbtnWPain.Enabled = False
    End Sub

    ''' <summary>
    ''' This handler has the same body as RbtnwDWM_CheckedChanged. Because each handler reads both
    ''' buttons, whichever event runs last leaves RbtnWPain in the state that suits the newly
    ''' checked make. A change to one body must be copied to the other.
    ''' </summary>
    Private Sub RbtnwBitz_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RbtnWBitz.CheckedChanged
        CmbxWComp.Text = ""
        If CmbxRef.SelectedIndex = 1 And RbtnWBitz.Checked = True Then RbtnWPain.Enabled = True
        If CmbxRef.SelectedIndex = 1 And RbtnWDWM.Checked = True Then RbtnWPain.Enabled = False
    End Sub

    Private Sub LBHava_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LBHava.Click
        ' Every click unticks the other zones among the first six. LBHava must hold at least six
        ' items, or SetItemChecked throws ArgumentOutOfRangeException.
        For i = 0 To 5 Step 1
            ' Example: with item 3 selected, items 0, 1, 2, 4 and 5 are unticked and item 3 keeps
            ' its state, while items past index 5 are never touched. If SelectedIndex is -1, none
            ' of the six equals it and all six are unticked.
            If i <> LBHava.SelectedIndex Then LBHava.SetItemChecked(i, False)
        Next

        ' Emptying CmbxTAb drops the values that belonged to the previous zone. They come back
        ' only through CmbxTAb_GotFocus, which reads the check marks left by the loop above.
        CmbxTAb.Items.Clear()
        CmbxTAb.Text = ""
        CmbxTAb.SelectedItem = 0
    End Sub

    Private Sub LBHava_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LBHava.SelectedIndexChanged
        ' Any change of selection in LBHava drops the current choice in CmbxTAb, so a value picked
        ' for one zone does not stay selected after another zone is chosen.
        CmbxTAb.SelectedIndex = -1
    End Sub

    ''' <summary>
    ''' Rebuilt on every focus from the check marks of LBHava items 0 to 5. Each checked item
    ''' appends its own fixed range of values, so with nothing checked the list stays empty. LBHava
    ''' must hold at least six items, or GetItemChecked throws ArgumentOutOfRangeException.
    ''' </summary>
    Private Sub CmbxTAb_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbxTAb.GotFocus
        CmbxTAb.Items.Clear()

        If LBHava.GetItemChecked(0) = True Then
            CmbxTAb.Items.Add("23")
            CmbxTAb.Items.Add("24")
            CmbxTAb.Items.Add("25")
        End If
        If LBHava.GetItemChecked(1) = True Then
            ' Neighbouring ranges share an end value: 25 here and 30 further down. Example: items
            ' 0 and 1 both checked give 23, 24, 25, 25, 26, 27, with 25 listed twice, while only
            ' item 1 checked gives 25, 26, 27.
            CmbxTAb.Items.Add("25")
            CmbxTAb.Items.Add("26")
            CmbxTAb.Items.Add("27")
        End If
        If LBHava.GetItemChecked(2) = True Then
            CmbxTAb.Items.Add("28")
            CmbxTAb.Items.Add("29")
            CmbxTAb.Items.Add("30")
        End If
        If LBHava.GetItemChecked(3) = True Then
            CmbxTAb.Items.Add("30")
            CmbxTAb.Items.Add("31")
            CmbxTAb.Items.Add("32")
        End If
        ' Items 4 and 5 add two values each rather than three, and their ranges do not overlap
        ' those of their neighbours.
        If LBHava.GetItemChecked(4) = True Then
            CmbxTAb.Items.Add("33")
            CmbxTAb.Items.Add("34")
        End If
        If LBHava.GetItemChecked(5) = True Then
            CmbxTAb.Items.Add("35")
            CmbxTAb.Items.Add("36")
        End If

    End Sub

End Class
