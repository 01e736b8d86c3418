' Event handlers that fill and adjust the compressor model drop-downs from the state of other
' controls on the form. The GotFocus handler rebuilds CmbxCompMdl_Cond's item list each time it
' gains focus, choosing the list from CmbxRef.SelectedIndex and three radio-button tests. The two
' CheckedChanged handlers blank that combo's text and enable or disable RBtnPain when index 1 is
' selected, because index 1 has no RBtnPain list under RbtnDWM_Cond. The SelectedIndexChanged
' handler on CmbxCmpMdl_Evap shows, hides and trims CmbxCmpNo for particular model strings. All
' state is held in the controls themselves, so CmbxRef and the radio buttons must be set before
' the model combo is opened.
Partial Public Class FrmUnitEN
    Inherits System.Windows.Forms.Form

#Region "Handles"

    ''' <summary>
    ''' Acts only while RBtnTun is checked; otherwise CmbxCmpNo, LblCompNo and any extra "4" entry
    ''' stay as the last run left them.
    ''' </summary>
    Private Sub CmbxCmpMdl_Evap_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbxCmpMdl_Evap.SelectedIndexChanged

        If RBtnTun.Checked Then
            ' The count controls are shown on every run before the model tests. Choosing any model
            ' other than the two hiding ones therefore brings them back without a separate branch.
            CmbxCmpNo.Show()
            LblCompNo.Show()


            ' For these two exact strings the count selector is forced to its first entry and then
            ' hidden. SelectedIndex = 0 throws if CmbxCmpNo has no items, so its list must already
            ' be filled. A differently cased or spaced model text fails the comparison and leaves
            ' the selector visible.
            If CmbxCmpMdl_Evap.Text = "S4G-12.2" Or CmbxCmpMdl_Evap.Text = "S6J-16.2" Then
                CmbxCmpNo.SelectedIndex = 0
                CmbxCmpNo.Hide()
                LblCompNo.Hide()
            End If


            ' "S6F-30.2" gets a fourth count choice, added only when absent so repeated selections
            ' don't duplicate it. For any other model, the entry at index 3 is removed only when
            ' Count is exactly 4. This relies on the base list holding three items, with "4" being
            ' the one added here. Example: with items 1, 2 and 3, picking "S6F-30.2" makes four
            ' items. Picking another model then sees Count = 4, and RemoveAt(3) restores three.
            If CmbxCmpMdl_Evap.Text = "S6F-30.2" Then
                If Not CmbxCmpNo.Items.Contains("4") Then CmbxCmpNo.Items.Add("4")
            ElseIf CmbxCmpNo.Items.Count = 4 Then
                CmbxCmpNo.Items.RemoveAt(3)
            End If
        End If

    End Sub


    ''' <summary>
    ''' The list is cleared and rebuilt on every focus, so it reflects the current CmbxRef index and
    ''' radio buttons. Clearing first stops repeated focus events from stacking duplicate entries.
    ''' Selection nests three levels: CmbxRef.SelectedIndex 0, 1 or 2; then RbtnDWM_Cond or
    ''' RbtnBitz_Cond; then RBtnBala or RbtnTahC versus RBtnPain. Any other index, or no matching
    ''' radio button, leaves the list empty. Items appear in the drop-down in the order they are
    ''' added.
    ''' </summary>
    Private Sub CmbxCompMdl_Cond_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbxCompMdl_Cond.GotFocus
        CmbxCompMdl_Cond.Items.Clear()

        ' Index 0 yields four lists: DWM with RBtnBala or RbtnTahC has 28 entries, DWM with
        ' RBtnPain 33, Bitz with RBtnBala or RbtnTahC 18, and Bitz with RBtnPain 29.
        If CmbxRef.SelectedIndex = 0 Then
            If RbtnDWM_Cond.Checked Then
                ' RBtnBala and RbtnTahC share one list, while RBtnPain has its own. The two Ifs
                ' are independent, so if RBtnPain were checked along with either of the others,
                ' both lists would be appended one after the other.
                If RBtnBala.Checked Or RbtnTahC.Checked Then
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
                ' Compared with the list above, this one inserts extra sizes such as "DKL-150" and
                ' "DLF-201". It then ends with five entries whose item text includes a " DC"
                ' suffix, followed by "D6TH-2000" and "D6TJ-2500".
                If RBtnPain.Checked Then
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
            ' Under RbtnBitz_Cond, the RBtnBala/RbtnTahC list runs from "2GC-2.2" to "8FC-70.2".
            ' The RBtnPain list starts lower at "2HC-1.2", stops at "6F-50.2" and ends with five
            ' S-prefixed models. Three of those, "S4G-12.2", "S6J-16.2" and "S6F-30.2", are the
            ' exact strings the CmbxCmpMdl_Evap handler tests.
            If RbtnBitz_Cond.Checked Then
                If RBtnBala.Checked Or RbtnTahC.Checked Then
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
                If RBtnPain.Checked Then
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

        ' Index 1 has no RBtnPain list under RbtnDWM_Cond, which matches the CheckedChanged
        ' handlers disabling RBtnPain for that combination. Its DWM list has 21 names ending in
        ' "X". Its Bitz RBtnBala/RbtnTahC list is the index 0 list with "2HC-1.2" in front (19
        ' entries), and its Bitz RBtnPain list has only 9.
        If CmbxRef.SelectedIndex = 1 Then
            ' Disabling RBtnPain does not clear its Checked state. If it was already checked when
            ' index 1 and RbtnDWM_Cond are chosen, no branch matches and the list comes out empty.
            If RbtnDWM_Cond.Checked Then
                If RBtnBala.Checked Or RbtnTahC.Checked Then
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
            ' With 19 entries, this list differs from the index 0 and index 2 Bitz lists for
            ' RBtnBala/RbtnTahC only by its leading "2HC-1.2".
            If RbtnBitz_Cond.Checked Then
                If RBtnBala.Checked Or RbtnTahC.Checked Then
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
                ' These nine RBtnPain entries are all also in the index 0 Bitz RBtnPain list, but
                ' that list has many more.
                If RBtnPain.Checked Then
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

        ' Index 2 reuses the index 0 Bitz lists entry for entry. Its DWM RBtnBala/RbtnTahC list is
        ' the index 0 one without "D8SK-7000" (27 entries). Its DWM RBtnPain list extends the
        ' index 0 one with "D3SC-750", "D3SC-1000" and "D4SA-2000" through "D8SJ-6000" (41
        ' entries).
        If CmbxRef.SelectedIndex = 2 Then
            If RbtnDWM_Cond.Checked Then
                If RBtnBala.Checked Or RbtnTahC.Checked Then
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
                If RBtnPain.Checked Then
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
            ' These two lists duplicate the index 0 Bitz lists line for line, so a change to one
            ' copy is not carried to the other.
            If RbtnBitz_Cond.Checked Then
                If RBtnBala.Checked Or RbtnTahC.Checked Then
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
                If RBtnPain.Checked Then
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
    ''' Blanks the model text so a model chosen from the previous list doesn't stay displayed after
    ''' the radio change alters what the next GotFocus offers. CheckedChanged fires on both the
    ''' button being checked and the one being unchecked, so a switch runs both this handler and the
    ''' Bitz one. The two handlers carry the same rules and must be edited together.
    ''' </summary>
    Private Sub RbtnDWM_Cond_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RbtnDWM_Cond.CheckedChanged
        CmbxCompMdl_Cond.Text = ""
        ' At CmbxRef index 1, RBtnPain is enabled under RbtnBitz_Cond and disabled under
        ' RbtnDWM_Cond. At other indexes Enabled is not touched, so after a DWM selection at index
        ' 1 RBtnPain stays disabled when CmbxRef changes, as far as these handlers go.
        If CmbxRef.SelectedIndex = 1 And RbtnBitz_Cond.Checked Then RBtnPain.Enabled = True
        If CmbxRef.SelectedIndex = 1 And RbtnDWM_Cond.Checked Then RBtnPain.Enabled = False

    End Sub

    Private Sub RbtnBitz_Cond_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RbtnBitz_Cond.CheckedChanged
        ' Same text reset as the DWM handler: clearing Text here drops a model picked from the
        ' list that the radio change has just made stale.
        CmbxCompMdl_Cond.Text = ""
        ' Same two Enabled rules as the DWM handler. Under RbtnBitz_Cond at index 1, RBtnPain is
        ' re-enabled because GotFocus has a nine-entry RBtnPain list for that case.
        If CmbxRef.SelectedIndex = 1 And RbtnBitz_Cond.Checked Then RBtnPain.Enabled = True
        If CmbxRef.SelectedIndex = 1 And RbtnDWM_Cond.Checked Then RBtnPain.Enabled = False
    End Sub
#End Region
End Class
