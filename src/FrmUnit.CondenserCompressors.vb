' Fills and adjusts the condenser-side compressor choices on the unit form as the user changes
' other selections. Each time the condenser model combo box gains focus, its list is cleared and
' rebuilt from fixed model strings. Three inputs pick the list: the CmbxRef index (0, 1 or 2),
' which of RbtnDWM_Cond or RbtnBitz_Cond is checked, and whether RBtnBala/RbtnTahC or RBtnPain is
' checked. The two family radio-button handlers blank the chosen model text and, under CmbxRef
' index 1, turn RBtnPain on or off. A separate handler on CmbxCmpMdl_Evap shows or hides the
' compressor count selector and grows or shrinks its list while RBtnTun is checked.
Partial Public Class FrmUnit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every change of the evaporator-side model but only acts when RBtnTun is checked.
    ''' Otherwise the count selector's visibility and items stay as they were.
    ''' </summary>
    Private Sub CmbxCmpMdl_Evap_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbxCmpMdl_Evap.SelectedIndexChanged
        If RBtnTun.Checked = True Then
            ' Showing first means any model not named below leaves the count selector visible. The
            ' next block hides it again for the two fixed-count models.
            CmbxCmpNo.Show() : LblCompNo.Show()
            ' For these two models the count is fixed. Index 1, the second item of CmbxCmpNo
            ' whatever its text, is selected, and the selector and its label are hidden so the
            ' user cannot change it. Or evaluates both comparisons, which is harmless here.
            If CmbxCmpMdl_Evap.Text = "S4G-12.2" Or CmbxCmpMdl_Evap.Text = "S6J-16.2" Then
                ' Assigning SelectedIndex = 1 throws if CmbxCmpNo holds fewer than two items, so
                ' its list must already have at least two entries when this runs.
                CmbxCmpNo.SelectedIndex = 1 : CmbxCmpNo.Hide() : LblCompNo.Hide()
            End If

            ' Only "S6F-30.2" gets a fourth count choice "4". The Contains guard stops repeated
            ' selections of this model from adding "4" again.
            If CmbxCmpMdl_Evap.Text = "S6F-30.2" Then
                If Not CmbxCmpNo.Items.Contains("4") Then CmbxCmpNo.Items.Add("4")
            ElseIf CmbxCmpNo.Items.Count = 4 Then
                ' RemoveAt works by position, not by value, so this relies on "4" being the last
                ' item in the list.
                CmbxCmpNo.Items.RemoveAt(3)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds on each focus, so the list always reflects CmbxRef and the radio buttons at the
    ''' moment the user enters the box. Nothing else shown here fills this list.
    ''' </summary>
    Private Sub CmbxCompMdl_Cond_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbxCompMdl_Cond.GotFocus
        ' Clearing first keeps repeated focus events from stacking duplicate entries.
        CmbxCompMdl_Cond.Items.Clear()
        ' Each CmbxRef index has its own block. Any other index, including -1 when nothing is
        ' selected, matches none of them and leaves the list empty.
        If CmbxRef.SelectedIndex = 0 Then
            ' The family checks here and below are separate Ifs, not ElseIf. The result is the
            ' concatenation of every branch whose buttons are checked, in source order.
            If RbtnDWM_Cond.Checked = True Then
                ' RBtnBala and RbtnTahC share one list and RBtnPain has its own. If none of the
                ' three is checked, this family adds nothing.
                If RBtnBala.Checked = True Or RbtnTahC.Checked = True Then
                    CmbxCompMdl_Cond.Items.Add("DKSJ-150")
                    CmbxCompMdl_Cond.Items.Add("DLE-201")
                    CmbxCompMdl_Cond.Items.Add("DLJ-301")
                    CmbxCompMdl_Cond.Items.Add("DLL-401")
                    CmbxCompMdl_Cond.Items.Add("D2SA-550")
                    CmbxCompMdl_Cond.Items.Add("D2SC-650")
                    CmbxCompMdl_Cond.Items.Add("D3SA-750")
                    CmbxCompMdl_Cond.Items.Add("D3SC-1000")
                    CmbxCompMdl_Cond.Items.Add("D3SS-1500")
                    CmbxCompMdl_Cond.Items.Add("D4SA-2000")
                    CmbxCompMdl_Cond.Items.Add("D4SH-2500")
                    CmbxCompMdl_Cond.Items.Add("D4SJ-3000")
                    CmbxCompMdl_Cond.Items.Add("D6SH-3500")
                    CmbxCompMdl_Cond.Items.Add("D6SJ-4000")
                    CmbxCompMdl_Cond.Items.Add("D8SJ-6000")
                    CmbxCompMdl_Cond.Items.Add("D8SK-7000")
                    CmbxCompMdl_Cond.Items.Add("D2DC-500")
                    CmbxCompMdl_Cond.Items.Add("D2DD-500")
                    CmbxCompMdl_Cond.Items.Add("D2DL-750")
                    CmbxCompMdl_Cond.Items.Add("D2DB-750")
                    CmbxCompMdl_Cond.Items.Add("D3DA-750")
                    CmbxCompMdl_Cond.Items.Add("D3DC-1000")
                    CmbxCompMdl_Cond.Items.Add("D3DS-1500")
                    CmbxCompMdl_Cond.Items.Add("D4DA-2000")
                    CmbxCompMdl_Cond.Items.Add("D4DH-2500")
                    CmbxCompMdl_Cond.Items.Add("D4DJ-3000")
                    CmbxCompMdl_Cond.Items.Add("D6DH-3500")
                    CmbxCompMdl_Cond.Items.Add("D6DJ-4000")
                End If
                ' This list is not a superset of the one above. It adds entries such as DKL-150,
                ' DLF-201 and the names ending in " DC", and it omits D8SK-7000 and the D4S, D6S
                ' and D8S entries. Any code that compares against these must match the exact text,
                ' including the space before "DC".
                If RBtnPain.Checked = True Then
                    CmbxCompMdl_Cond.Items.Add("DKSJ-150")
                    CmbxCompMdl_Cond.Items.Add("DKL-150")
                    CmbxCompMdl_Cond.Items.Add("DLE-201")
                    CmbxCompMdl_Cond.Items.Add("DLF-201")
                    CmbxCompMdl_Cond.Items.Add("DLJ-301")
                    CmbxCompMdl_Cond.Items.Add("DLL-301")
                    CmbxCompMdl_Cond.Items.Add("DLL-401")
                    CmbxCompMdl_Cond.Items.Add("DLSG-401")
                    CmbxCompMdl_Cond.Items.Add("D2SA-550")
                    CmbxCompMdl_Cond.Items.Add("D2SC-550")
                    CmbxCompMdl_Cond.Items.Add("D2SC-650")
                    CmbxCompMdl_Cond.Items.Add("D3SA-750")
                    CmbxCompMdl_Cond.Items.Add("D3SS-1000")
                    CmbxCompMdl_Cond.Items.Add("D3SS-1500")
                    CmbxCompMdl_Cond.Items.Add("D2DC-500")
                    CmbxCompMdl_Cond.Items.Add("D2DD-500")
                    CmbxCompMdl_Cond.Items.Add("D2DL-750")
                    CmbxCompMdl_Cond.Items.Add("D2DB-750")
                    CmbxCompMdl_Cond.Items.Add("D3DA-750")
                    CmbxCompMdl_Cond.Items.Add("D3DC-1000")
                    CmbxCompMdl_Cond.Items.Add("D3DS-1500")
                    CmbxCompMdl_Cond.Items.Add("D4DA-2000")
                    CmbxCompMdl_Cond.Items.Add("D4DH-2500")
                    CmbxCompMdl_Cond.Items.Add("D4DJ-3000")
                    CmbxCompMdl_Cond.Items.Add("D6DH-3500")
                    CmbxCompMdl_Cond.Items.Add("D6DJ-4000")
                    CmbxCompMdl_Cond.Items.Add("D3DC-750 DC")
                    CmbxCompMdl_Cond.Items.Add("D3DS-1000 DC")
                    CmbxCompMdl_Cond.Items.Add("D4DL-1500 DC")
                    CmbxCompMdl_Cond.Items.Add("D4DT-2200 DC")
                    CmbxCompMdl_Cond.Items.Add("D6DT-3200 DC")
                    CmbxCompMdl_Cond.Items.Add("D6TH-2000")
                    CmbxCompMdl_Cond.Items.Add("D6TJ-2500")
                End If
            End If
            ' The Bitz lists for index 0 are repeated unchanged for index 2 further down, so an
            ' edit here usually needs the same edit there.
            If RbtnBitz_Cond.Checked = True Then
                If RBtnBala.Checked = True Or RbtnTahC.Checked = True Then
                    CmbxCompMdl_Cond.Items.Add("2GC-2.2")
                    CmbxCompMdl_Cond.Items.Add("2FC-3.2")
                    CmbxCompMdl_Cond.Items.Add("2DC-3.2")
                    CmbxCompMdl_Cond.Items.Add("2CC-4.2")
                    CmbxCompMdl_Cond.Items.Add("4FC-5.2")
                    CmbxCompMdl_Cond.Items.Add("4EC-6.2")
                    CmbxCompMdl_Cond.Items.Add("4DC-7.2")
                    CmbxCompMdl_Cond.Items.Add("4VCS-10.2")
                    CmbxCompMdl_Cond.Items.Add("4TCS-12.2")
                    CmbxCompMdl_Cond.Items.Add("4PCS-15.2")
                    CmbxCompMdl_Cond.Items.Add("4NCS-20.2")
                    CmbxCompMdl_Cond.Items.Add("4H-25.2")
                    CmbxCompMdl_Cond.Items.Add("4G-30.2")
                    CmbxCompMdl_Cond.Items.Add("6H-35.2")
                    CmbxCompMdl_Cond.Items.Add("6G-40.2")
                    CmbxCompMdl_Cond.Items.Add("6F-50.2")
                    CmbxCompMdl_Cond.Items.Add("8GC-60.2")
                    CmbxCompMdl_Cond.Items.Add("8FC-70.2")

                End If
                ' This list includes the S-prefixed models S4G-12.2 to S6F-30.2, the same names
                ' the evaporator handler above reacts to when fixing or extending the compressor
                ' count.
                If RBtnPain.Checked = True Then
                    CmbxCompMdl_Cond.Items.Add("2HC-1.2")
                    CmbxCompMdl_Cond.Items.Add("2GC-2.2")
                    CmbxCompMdl_Cond.Items.Add("2FC-3.2")
                    CmbxCompMdl_Cond.Items.Add("2DC-3.2")
                    CmbxCompMdl_Cond.Items.Add("2CC-4.2")
                    CmbxCompMdl_Cond.Items.Add("4FC-5.2")
                    CmbxCompMdl_Cond.Items.Add("4EC-6.2")
                    CmbxCompMdl_Cond.Items.Add("4CC-6.2")
                    CmbxCompMdl_Cond.Items.Add("4DC-7.2")
                    CmbxCompMdl_Cond.Items.Add("4VCS-10.2")
                    CmbxCompMdl_Cond.Items.Add("4PCS-10.2")
                    CmbxCompMdl_Cond.Items.Add("4TCS-12.2")
                    CmbxCompMdl_Cond.Items.Add("4PCS-15.2")
                    CmbxCompMdl_Cond.Items.Add("4H-15.2")
                    CmbxCompMdl_Cond.Items.Add("4NCS-20.2")
                    CmbxCompMdl_Cond.Items.Add("4G-20.2")
                    CmbxCompMdl_Cond.Items.Add("6J-22.2")
                    CmbxCompMdl_Cond.Items.Add("4H-25.2")
                    CmbxCompMdl_Cond.Items.Add("4G-30.2")
                    CmbxCompMdl_Cond.Items.Add("6G-30.2")
                    CmbxCompMdl_Cond.Items.Add("6H-35.2")
                    CmbxCompMdl_Cond.Items.Add("6G-40.2")
                    CmbxCompMdl_Cond.Items.Add("6F-40.2")
                    CmbxCompMdl_Cond.Items.Add("6F-50.2")
                    CmbxCompMdl_Cond.Items.Add("S4G-12.2")
                    CmbxCompMdl_Cond.Items.Add("S6J-16.2")
                    CmbxCompMdl_Cond.Items.Add("S6H-20.2")
                    CmbxCompMdl_Cond.Items.Add("S6G-25.2")
                    CmbxCompMdl_Cond.Items.Add("S6F-30.2")
                End If
            End If
        End If
        ' Under index 1 the DWM names end in "X", and DWM has only the Bala/TahC list with no
        ' RBtnPain branch. This matches the handlers below, which disable RBtnPain when DWM is
        ' checked under this index.
        If CmbxRef.SelectedIndex = 1 Then
            ' Disabling RBtnPain does not change its Checked state. If it stays checked, this DWM
            ' block adds no models at all.
            If RbtnDWM_Cond.Checked = True Then
                If RBtnBala.Checked = True Or RbtnTahC.Checked = True Then
                    CmbxCompMdl_Cond.Items.Add("DKL-15X")
                    CmbxCompMdl_Cond.Items.Add("DKSL-20X")
                    CmbxCompMdl_Cond.Items.Add("DLE-20X")
                    CmbxCompMdl_Cond.Items.Add("DLF-20X")
                    CmbxCompMdl_Cond.Items.Add("DLL-30X")
                    CmbxCompMdl_Cond.Items.Add("DLSG-40X")
                    CmbxCompMdl_Cond.Items.Add("D2SC-55X")
                    CmbxCompMdl_Cond.Items.Add("D3SC-75X")
                    CmbxCompMdl_Cond.Items.Add("D3SS-100X")
                    CmbxCompMdl_Cond.Items.Add("D4SJ-200X")
                    CmbxCompMdl_Cond.Items.Add("D2DL-75X")
                    CmbxCompMdl_Cond.Items.Add("D2DB-75X")
                    CmbxCompMdl_Cond.Items.Add("D3DA-75X")
                    CmbxCompMdl_Cond.Items.Add("D3DC-100X")
                    CmbxCompMdl_Cond.Items.Add("D3DC-75X")
                    CmbxCompMdl_Cond.Items.Add("D3DS-150X")
                    CmbxCompMdl_Cond.Items.Add("D4DA-200X")
                    CmbxCompMdl_Cond.Items.Add("D4DH-250X")
                    CmbxCompMdl_Cond.Items.Add("D4DJ-300X")
                    CmbxCompMdl_Cond.Items.Add("D6DH-350X")
                    CmbxCompMdl_Cond.Items.Add("D6DJ-400X")
                End If
            End If
            ' Unlike the index 0 and index 2 Bala/TahC lists, this one starts with 2HC-1.2. The
            ' other 18 entries are the same, in the same order.
            If RbtnBitz_Cond.Checked = True Then
                If RBtnBala.Checked = True Or RbtnTahC.Checked = True Then
                    CmbxCompMdl_Cond.Items.Add("2HC-1.2")
                    CmbxCompMdl_Cond.Items.Add("2GC-2.2")
                    CmbxCompMdl_Cond.Items.Add("2FC-3.2")
                    CmbxCompMdl_Cond.Items.Add("2DC-3.2")
                    CmbxCompMdl_Cond.Items.Add("2CC-4.2")
                    CmbxCompMdl_Cond.Items.Add("4FC-5.2")
                    CmbxCompMdl_Cond.Items.Add("4EC-6.2")
                    CmbxCompMdl_Cond.Items.Add("4DC-7.2")
                    CmbxCompMdl_Cond.Items.Add("4VCS-10.2")
                    CmbxCompMdl_Cond.Items.Add("4TCS-12.2")
                    CmbxCompMdl_Cond.Items.Add("4PCS-15.2")
                    CmbxCompMdl_Cond.Items.Add("4NCS-20.2")
                    CmbxCompMdl_Cond.Items.Add("4H-25.2")
                    CmbxCompMdl_Cond.Items.Add("4G-30.2")
                    CmbxCompMdl_Cond.Items.Add("6H-35.2")
                    CmbxCompMdl_Cond.Items.Add("6G-40.2")
                    CmbxCompMdl_Cond.Items.Add("6F-50.2")
                    CmbxCompMdl_Cond.Items.Add("8GC-60.2")
                    CmbxCompMdl_Cond.Items.Add("8FC-70.2")

                End If
                ' A short list of nine entries, all of which also appear in the index 0 RBtnPain
                ' Bitz list.
                If RBtnPain.Checked = True Then
                    CmbxCompMdl_Cond.Items.Add("2HC-1.2")
                    CmbxCompMdl_Cond.Items.Add("2GC-2.2")
                    CmbxCompMdl_Cond.Items.Add("4CC-6.2")
                    CmbxCompMdl_Cond.Items.Add("4PCS-10.2")
                    CmbxCompMdl_Cond.Items.Add("4H-15.2")
                    CmbxCompMdl_Cond.Items.Add("4G-20.2")
                    CmbxCompMdl_Cond.Items.Add("6J-22.2")
                    CmbxCompMdl_Cond.Items.Add("6G-30.2")
                    CmbxCompMdl_Cond.Items.Add("6F-40.2")
                End If
            End If
        End If
        ' Index 2 mostly repeats index 0. The DWM Bala/TahC list omits D8SK-7000, and the Bitz
        ' lists are identical to those for index 0.
        If CmbxRef.SelectedIndex = 2 Then
            If RbtnDWM_Cond.Checked = True Then
                If RBtnBala.Checked = True Or RbtnTahC.Checked = True Then
                    CmbxCompMdl_Cond.Items.Add("DKSJ-150")
                    CmbxCompMdl_Cond.Items.Add("DLE-201")
                    CmbxCompMdl_Cond.Items.Add("DLJ-301")
                    CmbxCompMdl_Cond.Items.Add("DLL-401")
                    CmbxCompMdl_Cond.Items.Add("D2SA-550")
                    CmbxCompMdl_Cond.Items.Add("D2SC-650")
                    CmbxCompMdl_Cond.Items.Add("D3SA-750")
                    CmbxCompMdl_Cond.Items.Add("D3SC-1000")
                    CmbxCompMdl_Cond.Items.Add("D3SS-1500")
                    CmbxCompMdl_Cond.Items.Add("D4SA-2000")
                    CmbxCompMdl_Cond.Items.Add("D4SH-2500")
                    CmbxCompMdl_Cond.Items.Add("D4SJ-3000")
                    CmbxCompMdl_Cond.Items.Add("D6SH-3500")
                    CmbxCompMdl_Cond.Items.Add("D6SJ-4000")
                    CmbxCompMdl_Cond.Items.Add("D8SJ-6000")
                    CmbxCompMdl_Cond.Items.Add("D2DC-500")
                    CmbxCompMdl_Cond.Items.Add("D2DD-500")
                    CmbxCompMdl_Cond.Items.Add("D2DL-750")
                    CmbxCompMdl_Cond.Items.Add("D2DB-750")
                    CmbxCompMdl_Cond.Items.Add("D3DA-750")
                    CmbxCompMdl_Cond.Items.Add("D3DC-1000")
                    CmbxCompMdl_Cond.Items.Add("D3DS-1500")
                    CmbxCompMdl_Cond.Items.Add("D4DA-2000")
                    CmbxCompMdl_Cond.Items.Add("D4DH-2500")
                    CmbxCompMdl_Cond.Items.Add("D4DJ-3000")
                    CmbxCompMdl_Cond.Items.Add("D6DH-3500")
                    CmbxCompMdl_Cond.Items.Add("D6DJ-4000")
                End If
                ' Compared with the index 0 RBtnPain list, this one adds D3SC-750, D3SC-1000 and
                ' the D4SA-2000 through D8SJ-6000 entries. Everything else matches in order.
                If RBtnPain.Checked = True Then
                    CmbxCompMdl_Cond.Items.Add("DKSJ-150")
                    CmbxCompMdl_Cond.Items.Add("DKL-150")
                    CmbxCompMdl_Cond.Items.Add("DLE-201")
                    CmbxCompMdl_Cond.Items.Add("DLF-201")
                    CmbxCompMdl_Cond.Items.Add("DLJ-301")
                    CmbxCompMdl_Cond.Items.Add("DLL-301")
                    CmbxCompMdl_Cond.Items.Add("DLL-401")
                    CmbxCompMdl_Cond.Items.Add("DLSG-401")
                    CmbxCompMdl_Cond.Items.Add("D2SA-550")
                    CmbxCompMdl_Cond.Items.Add("D2SC-550")
                    CmbxCompMdl_Cond.Items.Add("D2SC-650")
                    CmbxCompMdl_Cond.Items.Add("D3SA-750")
                    CmbxCompMdl_Cond.Items.Add("D3SC-750")
                    CmbxCompMdl_Cond.Items.Add("D3SC-1000")
                    CmbxCompMdl_Cond.Items.Add("D3SS-1000")
                    CmbxCompMdl_Cond.Items.Add("D3SS-1500")
                    CmbxCompMdl_Cond.Items.Add("D4SA-2000")
                    CmbxCompMdl_Cond.Items.Add("D4SH-2500")
                    CmbxCompMdl_Cond.Items.Add("D4SJ-3000")
                    CmbxCompMdl_Cond.Items.Add("D6SH-3500")
                    CmbxCompMdl_Cond.Items.Add("D6SJ-4000")
                    CmbxCompMdl_Cond.Items.Add("D8SJ-6000")
                    CmbxCompMdl_Cond.Items.Add("D2DC-500")
                    CmbxCompMdl_Cond.Items.Add("D2DD-500")
                    CmbxCompMdl_Cond.Items.Add("D2DL-750")
                    CmbxCompMdl_Cond.Items.Add("D2DB-750")
                    CmbxCompMdl_Cond.Items.Add("D3DA-750")
                    CmbxCompMdl_Cond.Items.Add("D3DC-1000")
                    CmbxCompMdl_Cond.Items.Add("D3DS-1500")
                    CmbxCompMdl_Cond.Items.Add("D4DA-2000")
                    CmbxCompMdl_Cond.Items.Add("D4DH-2500")
                    CmbxCompMdl_Cond.Items.Add("D4DJ-3000")
                    CmbxCompMdl_Cond.Items.Add("D6DH-3500")
                    CmbxCompMdl_Cond.Items.Add("D6DJ-4000")
                    CmbxCompMdl_Cond.Items.Add("D3DC-750 DC")
                    CmbxCompMdl_Cond.Items.Add("D3DS-1000 DC")
                    CmbxCompMdl_Cond.Items.Add("D4DL-1500 DC")
                    CmbxCompMdl_Cond.Items.Add("D4DT-2200 DC")
                    CmbxCompMdl_Cond.Items.Add("D6DT-3200 DC")
                    CmbxCompMdl_Cond.Items.Add("D6TH-2000")
                    CmbxCompMdl_Cond.Items.Add("D6TJ-2500")
                End If
            End If
            ' Identical to the index 0 Bitz lists, entry for entry.
            If RbtnBitz_Cond.Checked = True Then
                If RBtnBala.Checked = True Or RbtnTahC.Checked = True Then
                    CmbxCompMdl_Cond.Items.Add("2GC-2.2")
                    CmbxCompMdl_Cond.Items.Add("2FC-3.2")
                    CmbxCompMdl_Cond.Items.Add("2DC-3.2")
                    CmbxCompMdl_Cond.Items.Add("2CC-4.2")
                    CmbxCompMdl_Cond.Items.Add("4FC-5.2")
                    CmbxCompMdl_Cond.Items.Add("4EC-6.2")
                    CmbxCompMdl_Cond.Items.Add("4DC-7.2")
                    CmbxCompMdl_Cond.Items.Add("4VCS-10.2")
                    CmbxCompMdl_Cond.Items.Add("4TCS-12.2")
                    CmbxCompMdl_Cond.Items.Add("4PCS-15.2")
                    CmbxCompMdl_Cond.Items.Add("4NCS-20.2")
                    CmbxCompMdl_Cond.Items.Add("4H-25.2")
                    CmbxCompMdl_Cond.Items.Add("4G-30.2")
                    CmbxCompMdl_Cond.Items.Add("6H-35.2")
                    CmbxCompMdl_Cond.Items.Add("6G-40.2")
                    CmbxCompMdl_Cond.Items.Add("6F-50.2")
                    CmbxCompMdl_Cond.Items.Add("8GC-60.2")
                    CmbxCompMdl_Cond.Items.Add("8FC-70.2")

                End If
                If RBtnPain.Checked = True Then
                    CmbxCompMdl_Cond.Items.Add("2HC-1.2")
                    CmbxCompMdl_Cond.Items.Add("2GC-2.2")
                    CmbxCompMdl_Cond.Items.Add("2FC-3.2")
                    CmbxCompMdl_Cond.Items.Add("2DC-3.2")
                    CmbxCompMdl_Cond.Items.Add("2CC-4.2")
                    CmbxCompMdl_Cond.Items.Add("4FC-5.2")
                    CmbxCompMdl_Cond.Items.Add("4EC-6.2")
                    CmbxCompMdl_Cond.Items.Add("4CC-6.2")
                    CmbxCompMdl_Cond.Items.Add("4DC-7.2")
                    CmbxCompMdl_Cond.Items.Add("4VCS-10.2")
                    CmbxCompMdl_Cond.Items.Add("4PCS-10.2")
                    CmbxCompMdl_Cond.Items.Add("4TCS-12.2")
                    CmbxCompMdl_Cond.Items.Add("4PCS-15.2")
                    CmbxCompMdl_Cond.Items.Add("4H-15.2")
                    CmbxCompMdl_Cond.Items.Add("4NCS-20.2")
                    CmbxCompMdl_Cond.Items.Add("4G-20.2")
                    CmbxCompMdl_Cond.Items.Add("6J-22.2")
                    CmbxCompMdl_Cond.Items.Add("4H-25.2")
                    CmbxCompMdl_Cond.Items.Add("4G-30.2")
                    CmbxCompMdl_Cond.Items.Add("6G-30.2")
                    CmbxCompMdl_Cond.Items.Add("6H-35.2")
                    CmbxCompMdl_Cond.Items.Add("6G-40.2")
                    CmbxCompMdl_Cond.Items.Add("6F-40.2")
                    CmbxCompMdl_Cond.Items.Add("6F-50.2")
                    CmbxCompMdl_Cond.Items.Add("S4G-12.2")
                    CmbxCompMdl_Cond.Items.Add("S6J-16.2")
                    CmbxCompMdl_Cond.Items.Add("S6H-20.2")
                    CmbxCompMdl_Cond.Items.Add("S6G-25.2")
                    CmbxCompMdl_Cond.Items.Add("S6F-30.2")
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' This body is the same as the RbtnBitz_Cond handler. Radio buttons in the same group raise
    ''' CheckedChanged both on the button being unchecked and on the one being checked, so switching
    ''' families can run both handlers.
    ''' </summary>
    Private Sub RbtnDWM_Cond_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RbtnDWM_Cond.CheckedChanged
        ' Blanking the text drops a model picked from the other family's list. The list itself is
        ' only rebuilt the next time the model box gains focus.
        CmbxCompMdl_Cond.Text = ""
        ' Enabled follows the current Checked state of each button, not which handler fired, so
        ' the outcome is the same whichever handler runs last. Example: at index 1, checking DWM
        ' disables RBtnPain and checking Bitz enables it again. At other indexes RBtnPain.Enabled
        ' is left unchanged.
        If CmbxRef.SelectedIndex = 1 And RbtnBitz_Cond.Checked = True Then RBtnPain.Enabled = True
        If CmbxRef.SelectedIndex = 1 And RbtnDWM_Cond.Checked = True Then RBtnPain.Enabled = False
    End Sub

    ''' <summary>
    ''' Mirrors the DWM handler so that switching either way clears the model and sets
    ''' RBtnPain.Enabled from the final radio state.
    ''' </summary>
    Private Sub RbtnBitz_Cond_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RbtnBitz_Cond.CheckedChanged
        ' Same reason as in the DWM handler: a model from the previous family must not stay in the
        ' box after the family changes.
        CmbxCompMdl_Cond.Text = ""
        ' And evaluates both sides, but both are simple reads, so only the combined result
        ' matters: RBtnPain is enabled only when index 1 is selected and Bitz is checked.
        If CmbxRef.SelectedIndex = 1 And RbtnBitz_Cond.Checked = True Then RBtnPain.Enabled = True
        If CmbxRef.SelectedIndex = 1 And RbtnDWM_Cond.Checked = True Then RBtnPain.Enabled = False
    End Sub

End Class
