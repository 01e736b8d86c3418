' Fills and resets the dependent choices on the unit form. CmbxWComp_GotFocus rebuilds the
' compressor combo from CmbxRef's selected index and the checked state of two sets of radio
' buttons. The two radio handlers clear the compressor text and switch whether RbtnWPain can be
' chosen. A second chain links the LBHava checked list to CmbxTAb: clicking an entry unchecks the
' others and empties CmbxTAb, which refills from the checked entry when it next gains focus. Both
' combos are rebuilt on focus rather than on change, so each reflects the control state at the
' moment the user enters it.
Partial Public Class FrmUnit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The list is rebuilt from scratch on every focus, and Items.Clear keeps repeated focusing
    ''' from stacking copies. Only CmbxRef indexes 0, 1 and 2 add anything, so with no selection
    ''' (-1) or any other index the list stays empty. Within an index, RbtnWDWM or RbtnWBitz picks
    ''' the family, and RbtnTah/RbtnWbala versus RbtnWPain picks the variant. If more than one
    ''' matching block applies, their entries are appended in order and repeats are kept.
    ''' </summary>
    Private Sub CmbxWComp_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbxWComp.GotFocus
        CmbxWComp.Items.Clear()
        If CmbxRef.SelectedIndex = 0 Then
            If RbtnWDWM.Checked Then
                ' Index 0, RbtnWDWM with RbtnTah or RbtnWbala gives 24 entries, from D2SA-550
                ' through D6DJ-4000.
                If (RbtnTah.Checked) Or _
                   (RbtnWbala.Checked) Then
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
                ' RbtnWPain is tested in its own If rather than an Else, so its entries would
                ' follow the block above if both conditions held. At index 0 this gives 25
                ' entries, including the "DC"-suffixed and D6T entries.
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
            ' This 14-entry RbtnTah/RbtnWbala list is the same at indexes 0, 1 and 2.
            If RbtnWBitz.Checked Then
                If (RbtnTah.Checked) Or _
                   (RbtnWbala.Checked) Then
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
                ' These 24 entries appear again unchanged at index 2.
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
        ' At index 1, RbtnWDWM has only a RbtnTah/RbtnWbala branch. RbtnWDWM with RbtnWPain
        ' therefore yields an empty list, and the radio handlers below disable RbtnWPain for that
        ' pair.
        If CmbxRef.SelectedIndex = 1 Then
            If RbtnWDWM.Checked Then
                If (RbtnWbala.Checked) Or _
                   (RbtnTah.Checked) Then
                    ' Every entry here ends in X, 15 in all, and none of them appears under the
                    ' other indexes.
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
                If (RbtnWbala.Checked) Or _
                   (RbtnTah.Checked) Then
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
                ' This adds exactly the seven entries that the index 0 RbtnWPain list holds beyond
                ' the RbtnTah/RbtnWbala list, leaving out the S-prefixed ones. For example, index
                ' 1 with RbtnWBitz and RbtnWPain gives 4CC-6.2, 4PCS-10.2, 4H-15.2, 4G-20.2,
                ' 6J-22.2, 6G-30.2 and 6F-40.2.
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
        ' The index 2 RbtnTah/RbtnWbala list matches the index 0 one except that it omits
        ' D8SK-7000, giving 23 entries.
        If CmbxRef.SelectedIndex = 2 Then
            If RbtnWDWM.Checked Then
                If (RbtnWbala.Checked) Or _
                   (RbtnTah.Checked) Then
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
                ' This gives 33 entries. It is the index 0 RbtnWPain list plus D3SC-750,
                ' D3SC-1000, D4SA-2000, D4SH-2500, D4SJ-3000, D6SH-3500, D6SJ-4000 and D8SJ-6000.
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
            ' Both RbtnWBitz lists at index 2 are identical to those at index 0.
            If RbtnWBitz.Checked Then
                If (RbtnWbala.Checked) Or _
                   (RbtnTah.Checked) Then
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
    End Sub

    ''' <summary>
    ''' Clearing Text drops a compressor picked from the other family, because Items are only
    ''' refreshed on the next focus of CmbxWComp. RbtnWPain.Enabled is changed only when CmbxRef
    ''' index is 1. At any other index it keeps whatever state it was last given.
    ''' </summary>
    Private Sub RbtnWDWM_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RbtnWDWM.CheckedChanged
        CmbxWComp.Text = ""
        ' Index 1 with RbtnWBitz has a RbtnWPain list, so the button is enabled again.
        If CmbxRef.SelectedIndex = 1 And RbtnWBitz.Checked = True Then
            RbtnWPain.Enabled = True
        End If
        ' Index 1 with RbtnWDWM has no RbtnWPain list, so the button is disabled. Disabling leaves
        ' its Checked value as it was.
        If CmbxRef.SelectedIndex = 1 And RbtnWDWM.Checked = True Then
            RbtnWPain.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The body is identical to RbtnWDWM_CheckedChanged. When the two buttons toggle each other,
    ''' both events run and leave the same Enabled state for RbtnWPain.
    ''' </summary>
    Private Sub RbtnWBitz_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RbtnWBitz.CheckedChanged
        CmbxWComp.Text = ""
        If CmbxRef.SelectedIndex = 1 And RbtnWBitz.Checked = True Then
            RbtnWPain.Enabled = True
        End If
        If CmbxRef.SelectedIndex = 1 And RbtnWDWM.Checked = True Then
            RbtnWPain.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Indexes 0 to 5 are hard-coded, so LBHava must hold at least six items or SetItemChecked
    ''' throws ArgumentOutOfRangeException. Any click on the list unchecks every other zone and
    ''' empties the ambient list and its text.
    ''' </summary>
    Private Sub LBHava_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LBHava.Click
        ' This keeps only the entry at SelectedIndex checked. If SelectedIndex is -1, the test is
        ' true for every i, so all six entries are unchecked.
        For i As Integer = 0 To 5
            If i <> LBHava.SelectedIndex Then LBHava.SetItemChecked(i, False)
        Next
        ' Emptying the items here removes values that belonged to the previously checked entry.
        ' CmbxTAb_GotFocus refills the list the next time the combo is entered.
        CmbxTAb.Items.Clear()
        CmbxTAb.Text = ""
        CmbxTAb.SelectedItem = 0
    End Sub

    Private Sub LBHava_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LBHava.SelectedIndexChanged
        ' Whenever a different LBHava entry becomes selected, any CmbxTAb selection made for the
        ' previous entry is removed.
        CmbxTAb.SelectedIndex = -1
    End Sub

    ''' <summary>
    ''' Each checked LBHava index adds a fixed range: 0 gives 23-25, 1 gives 25-27, 2 gives 28-30, 3
    ''' gives 30-32, 4 gives 33-34 and 5 gives 35-36. LBHava_Click unchecks all but the selected
    ''' entry, so usually only one range is added. If entries 0 and 1 were both checked, "25" would
    ''' appear twice. With nothing checked, the list stays empty. As in LBHava_Click, indexes 0 to 5
    ''' must exist in LBHava or GetItemChecked throws.
    ''' </summary>
    Private Sub CmbxTAb_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbxTAb.GotFocus
        CmbxTAb.Items.Clear()
        If LBHava.GetItemChecked(0) = True Then
            CmbxTAb.Items.Add("23")
            CmbxTAb.Items.Add("24")
            CmbxTAb.Items.Add("25")
        End If
        If LBHava.GetItemChecked(1) = True Then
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
