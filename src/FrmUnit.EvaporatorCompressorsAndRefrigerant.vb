' Keeps the evaporator compressor model list and the refrigerant-dependent option buttons of
' FrmUnit consistent with each other. The refrigerant box CmbxRef drives most of it: changing it
' clears the chosen model texts and enables or disables RBtnTun, RBtnMee, RBtnIce, RBtnPain and
' RbtnWPain, and on tab index 2 it is forced back to index 0. The brand buttons RBtnDWM_Evap and
' RBtnBitzer_Evap clear the evaporator model text and, for refrigerant index 1, toggle RBtnMee and
' RBtnIce. None of these handlers touches the model list itself. It is rebuilt from scratch each
' time CmbxCmpMdl_Evap gets focus, from the refrigerant index, brand button and application
' buttons at that moment.
Partial Public Class FrmUnit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The list is rebuilt on every focus, not when the inputs change, so the offered models match
    ''' the current CmbxRef index, brand button and application button. The tests are nested:
    ''' refrigerant index, then brand, then application. Each level uses separate If blocks rather
    ''' than ElseIf, so the list is every matching block joined in order. With one brand and one
    ''' application button checked, at most one block adds items. Example: index 0 with
    ''' RBtnBitzer_Evap and RBtnTun checked adds the five strings from S4G-12.2 to S6F-30.2.
    ''' </summary>
    Private Sub CmbXCmpMdl_GotFocus(sender As System.Object, e As System.EventArgs) Handles CmbxCmpMdl_Evap.GotFocus
        ' Clearing first stops repeated focus events from appending the same models again. If no
        ' block below matches, for example when CmbxRef.SelectedIndex is -1 or above 2, the list
        ' stays empty.
        CmbxCmpMdl_Evap.Items.Clear()
        ' Under index 0 each brand has four blocks. RBtnFru, RBtnDai and RBtnPish share one list,
        ' and RBtnMee, RBtnIce and RBtnTun each have their own.
        If CmbxRef.SelectedIndex = 0 Then       'R-22
            If RBtnDWM_Evap.Checked Then
                ' RBtnFru, RBtnDai and RBtnPish share one list, so switching among them does not
                ' change the models offered for a given refrigerant and brand.
                If RBtnFru.Checked Or RBtnDai.Checked Or RBtnPish.Checked Then
                    CmbxCmpMdl_Evap.Items.Add("DKSJ-150")
                    CmbxCmpMdl_Evap.Items.Add("DLE-201")
                    CmbxCmpMdl_Evap.Items.Add("DLJ-301")
                    CmbxCmpMdl_Evap.Items.Add("DLL-401")
                    CmbxCmpMdl_Evap.Items.Add("D2SA-550")
                    CmbxCmpMdl_Evap.Items.Add("D2SC-650")
                    CmbxCmpMdl_Evap.Items.Add("D3SA-750")
                    CmbxCmpMdl_Evap.Items.Add("D3SC-1000")
                    CmbxCmpMdl_Evap.Items.Add("D3SS-1500")
                    CmbxCmpMdl_Evap.Items.Add("D4SA-2000")
                    CmbxCmpMdl_Evap.Items.Add("D4SH-2500")
                    CmbxCmpMdl_Evap.Items.Add("D4SJ-3000")
                    CmbxCmpMdl_Evap.Items.Add("D6SH-3500")
                    CmbxCmpMdl_Evap.Items.Add("D6SJ-4000")
                    CmbxCmpMdl_Evap.Items.Add("D8SJ-6000")
                    CmbxCmpMdl_Evap.Items.Add("D8SK-7000")
                    CmbxCmpMdl_Evap.Items.Add("D2DC-500")
                    CmbxCmpMdl_Evap.Items.Add("D2DD-500")
                    CmbxCmpMdl_Evap.Items.Add("D2DL-750")
                    CmbxCmpMdl_Evap.Items.Add("D2DB-750")
                    CmbxCmpMdl_Evap.Items.Add("D3DA-750")
                    CmbxCmpMdl_Evap.Items.Add("D3DC-1000")
                    CmbxCmpMdl_Evap.Items.Add("D3DS-1500")
                    CmbxCmpMdl_Evap.Items.Add("D4DA-2000")
                    CmbxCmpMdl_Evap.Items.Add("D4DH-2500")
                    CmbxCmpMdl_Evap.Items.Add("D4DJ-3000")
                    CmbxCmpMdl_Evap.Items.Add("D6DH-3500")
                    CmbxCmpMdl_Evap.Items.Add("D6DJ-4000")
                End If
                ' Unlike the shared list above, the RBtnMee list has no D4S, D6S or D8S entries
                ' but adds variants such as DKL-150, DLF-201 and DLSG-401. The D2D to D6D part is
                ' the same as in the shared list.
                If RBtnMee.Checked Then
                    CmbxCmpMdl_Evap.Items.Add("DKSJ-150")
                    CmbxCmpMdl_Evap.Items.Add("DKL-150")
                    CmbxCmpMdl_Evap.Items.Add("DLE-201")
                    CmbxCmpMdl_Evap.Items.Add("DLF-201")
                    CmbxCmpMdl_Evap.Items.Add("DLJ-301")
                    CmbxCmpMdl_Evap.Items.Add("DLL-301")
                    CmbxCmpMdl_Evap.Items.Add("DLL-401")
                    CmbxCmpMdl_Evap.Items.Add("DLSG-401")
                    CmbxCmpMdl_Evap.Items.Add("D2SA-550")
                    CmbxCmpMdl_Evap.Items.Add("D2SC-550")
                    CmbxCmpMdl_Evap.Items.Add("D2SC-650")
                    CmbxCmpMdl_Evap.Items.Add("D3SA-750")
                    CmbxCmpMdl_Evap.Items.Add("D3SS-1000")
                    CmbxCmpMdl_Evap.Items.Add("D3SS-1500")
                    CmbxCmpMdl_Evap.Items.Add("D2DC-500")
                    CmbxCmpMdl_Evap.Items.Add("D2DD-500")
                    CmbxCmpMdl_Evap.Items.Add("D2DL-750")
                    CmbxCmpMdl_Evap.Items.Add("D2DB-750")
                    CmbxCmpMdl_Evap.Items.Add("D3DA-750")
                    CmbxCmpMdl_Evap.Items.Add("D3DC-1000")
                    CmbxCmpMdl_Evap.Items.Add("D3DS-1500")
                    CmbxCmpMdl_Evap.Items.Add("D4DA-2000")
                    CmbxCmpMdl_Evap.Items.Add("D4DH-2500")
                    CmbxCmpMdl_Evap.Items.Add("D4DJ-3000")
                    CmbxCmpMdl_Evap.Items.Add("D6DH-3500")
                    CmbxCmpMdl_Evap.Items.Add("D6DJ-4000")
                End If
                ' Entries ending in " DC" occur only in the RBtnIce lists under RBtnDWM_Evap, here
                ' and for index 2, so the text of a selected model can carry that extra suffix.
                If RBtnIce.Checked Then
                    CmbxCmpMdl_Evap.Items.Add("DKL-150")
                    CmbxCmpMdl_Evap.Items.Add("DLE-201")
                    CmbxCmpMdl_Evap.Items.Add("DLF-201")
                    CmbxCmpMdl_Evap.Items.Add("DLJ-301")
                    CmbxCmpMdl_Evap.Items.Add("DLL-301")
                    CmbxCmpMdl_Evap.Items.Add("DLL-401")
                    CmbxCmpMdl_Evap.Items.Add("DLSG-401")
                    CmbxCmpMdl_Evap.Items.Add("D2SC-550")
                    CmbxCmpMdl_Evap.Items.Add("D3SS-1000")
                    CmbxCmpMdl_Evap.Items.Add("D3DC-750 DC")
                    CmbxCmpMdl_Evap.Items.Add("D3DS-1000 DC")
                    CmbxCmpMdl_Evap.Items.Add("D4DL-1500 DC")
                    CmbxCmpMdl_Evap.Items.Add("D4DT-2200 DC")
                    CmbxCmpMdl_Evap.Items.Add("D6DT-3200 DC")
                End If
                ' RBtnTun gets its own short list. Index 1 has no RBtnTun block under either
                ' brand, which matches CmbxRef_SelectedIndexChanged disabling RBtnTun for that
                ' index.
                If RBtnTun.Checked Then
                    CmbxCmpMdl_Evap.Items.Add("D6TH-2000")
                    CmbxCmpMdl_Evap.Items.Add("D6TJ-2500")
                End If
            End If
            ' Under index 0 the RBtnBitzer_Evap shared list starts at 2GC-2.2, while the RBtnMee
            ' and RBtnIce lists also begin with 2HC-1.2.
            If RBtnBitzer_Evap.Checked Then
                If RBtnFru.Checked Or RBtnDai.Checked Or RBtnPish.Checked Then
                    CmbxCmpMdl_Evap.Items.Add("2GC-2.2")
                    CmbxCmpMdl_Evap.Items.Add("2FC-3.2")
                    CmbxCmpMdl_Evap.Items.Add("2DC-3.2")
                    CmbxCmpMdl_Evap.Items.Add("2CC-4.2")
                    CmbxCmpMdl_Evap.Items.Add("4FC-5.2")
                    CmbxCmpMdl_Evap.Items.Add("4EC-6.2")
                    CmbxCmpMdl_Evap.Items.Add("4DC-7.2")
                    CmbxCmpMdl_Evap.Items.Add("4VCS-10.2")
                    CmbxCmpMdl_Evap.Items.Add("4TCS-12.2")
                    CmbxCmpMdl_Evap.Items.Add("4PCS-15.2")
                    CmbxCmpMdl_Evap.Items.Add("4NCS-20.2")
                    CmbxCmpMdl_Evap.Items.Add("4H-25.2")
                    CmbxCmpMdl_Evap.Items.Add("4G-30.2")
                    CmbxCmpMdl_Evap.Items.Add("6H-35.2")
                    CmbxCmpMdl_Evap.Items.Add("6G-40.2")
                    CmbxCmpMdl_Evap.Items.Add("6F-50.2")
                    CmbxCmpMdl_Evap.Items.Add("8GC-60.2")
                    CmbxCmpMdl_Evap.Items.Add("8FC-70.2")
                End If

                If RBtnMee.Checked Then
                    CmbxCmpMdl_Evap.Items.Add("2HC-1.2")
                    CmbxCmpMdl_Evap.Items.Add("2GC-2.2")
                    CmbxCmpMdl_Evap.Items.Add("2FC-3.2")
                    CmbxCmpMdl_Evap.Items.Add("2DC-3.2")
                    CmbxCmpMdl_Evap.Items.Add("2CC-4.2")
                    CmbxCmpMdl_Evap.Items.Add("4FC-5.2")
                    CmbxCmpMdl_Evap.Items.Add("4EC-6.2")
                    CmbxCmpMdl_Evap.Items.Add("4CC-6.2")
                    CmbxCmpMdl_Evap.Items.Add("4DC-7.2")
                    CmbxCmpMdl_Evap.Items.Add("4VCS-10.2")
                    CmbxCmpMdl_Evap.Items.Add("4PCS-10.2")
                    CmbxCmpMdl_Evap.Items.Add("4TCS-12.2")
                    CmbxCmpMdl_Evap.Items.Add("4PCS-15.2")
                    CmbxCmpMdl_Evap.Items.Add("4H-15.2")
                    CmbxCmpMdl_Evap.Items.Add("4NCS-20.2")
                    CmbxCmpMdl_Evap.Items.Add("4G-20.2")
                    CmbxCmpMdl_Evap.Items.Add("6J-22.2")
                    CmbxCmpMdl_Evap.Items.Add("4H-25.2")
                    CmbxCmpMdl_Evap.Items.Add("4G-30.2")
                    CmbxCmpMdl_Evap.Items.Add("6G-30.2")
                    CmbxCmpMdl_Evap.Items.Add("6H-35.2")
                    CmbxCmpMdl_Evap.Items.Add("6G-40.2")
                    CmbxCmpMdl_Evap.Items.Add("6F-40.2")
                    CmbxCmpMdl_Evap.Items.Add("6F-50.2")
                End If
                ' The RBtnIce list is a subset of the RBtnMee list just above, with every entry
                ' appearing there in the same order.
                If RBtnIce.Checked Then
                    CmbxCmpMdl_Evap.Items.Add("2HC-1.2")
                    CmbxCmpMdl_Evap.Items.Add("2GC-2.2")
                    CmbxCmpMdl_Evap.Items.Add("4PCS-10.2")
                    CmbxCmpMdl_Evap.Items.Add("4H-15.2")
                    CmbxCmpMdl_Evap.Items.Add("4G-20.2")
                    CmbxCmpMdl_Evap.Items.Add("6J-22.2")
                    CmbxCmpMdl_Evap.Items.Add("6G-30.2")
                    CmbxCmpMdl_Evap.Items.Add("6F-40.2")
                End If
                ' Under RBtnBitzer_Evap, RBtnTun again has a separate list, and every entry in it
                ' starts with S.
                If RBtnTun.Checked Then
                    CmbxCmpMdl_Evap.Items.Add("S4G-12.2")
                    CmbxCmpMdl_Evap.Items.Add("S6J-16.2")
                    CmbxCmpMdl_Evap.Items.Add("S6H-20.2")
                    CmbxCmpMdl_Evap.Items.Add("S6G-25.2")
                    CmbxCmpMdl_Evap.Items.Add("S6F-30.2")
                End If
            End If
        End If
        ' Index 1 offers fewer combinations. RBtnDWM_Evap has only the shared
        ' RBtnFru/RBtnDai/RBtnPish list, and RBtnBitzer_Evap has no RBtnTun list. So RBtnDWM_Evap
        ' with RBtnMee, RBtnIce or RBtnTun leaves the list empty, as does RBtnBitzer_Evap with
        ' RBtnTun. The refrigerant and brand handlers disable those buttons in these cases.
        If CmbxRef.SelectedIndex = 1 Then
            If RBtnDWM_Evap.Checked Then
                ' Every entry here ends in X, and the set differs from the index 2 X list:
                ' D3DC-75X appears here, but DKSJ-15X does not.
                If RBtnFru.Checked Or RBtnDai.Checked Or RBtnPish.Checked Then
                    CmbxCmpMdl_Evap.Items.Add("DKL-15X")
                    CmbxCmpMdl_Evap.Items.Add("DLE-20X")
                    CmbxCmpMdl_Evap.Items.Add("DLF-20X")
                    CmbxCmpMdl_Evap.Items.Add("DLL-30X")
                    CmbxCmpMdl_Evap.Items.Add("DLSG-40X")
                    CmbxCmpMdl_Evap.Items.Add("D2SC-55X")
                    CmbxCmpMdl_Evap.Items.Add("D3SC-75X")
                    CmbxCmpMdl_Evap.Items.Add("D3SS-100X")
                    CmbxCmpMdl_Evap.Items.Add("D4SJ-200X")
                    CmbxCmpMdl_Evap.Items.Add("D2DL-75X")
                    CmbxCmpMdl_Evap.Items.Add("D2DB-75X")
                    CmbxCmpMdl_Evap.Items.Add("D3DA-75X")
                    CmbxCmpMdl_Evap.Items.Add("D3DC-100X")
                    CmbxCmpMdl_Evap.Items.Add("D3DC-75X")
                    CmbxCmpMdl_Evap.Items.Add("D3DS-150X")
                    CmbxCmpMdl_Evap.Items.Add("D4DA-200X")
                    CmbxCmpMdl_Evap.Items.Add("D4DH-250X")
                    CmbxCmpMdl_Evap.Items.Add("D4DJ-300X")
                    CmbxCmpMdl_Evap.Items.Add("D6DH-350X")
                    CmbxCmpMdl_Evap.Items.Add("D6DJ-400X")
                End If
            End If
            ' Under index 1 the RBtnBitzer_Evap shared list begins with 2HC-1.2, which the same
            ' list for indexes 0 and 2 lacks. After that first entry it repeats their entries.
            If RBtnBitzer_Evap.Checked Then
                If RBtnFru.Checked Or RBtnDai.Checked Or RBtnPish.Checked Then
                    CmbxCmpMdl_Evap.Items.Add("2HC-1.2")
                    CmbxCmpMdl_Evap.Items.Add("2GC-2.2")
                    CmbxCmpMdl_Evap.Items.Add("2FC-3.2")
                    CmbxCmpMdl_Evap.Items.Add("2DC-3.2")
                    CmbxCmpMdl_Evap.Items.Add("2CC-4.2")
                    CmbxCmpMdl_Evap.Items.Add("4FC-5.2")
                    CmbxCmpMdl_Evap.Items.Add("4EC-6.2")
                    CmbxCmpMdl_Evap.Items.Add("4DC-7.2")
                    CmbxCmpMdl_Evap.Items.Add("4VCS-10.2")
                    CmbxCmpMdl_Evap.Items.Add("4TCS-12.2")
                    CmbxCmpMdl_Evap.Items.Add("4PCS-15.2")
                    CmbxCmpMdl_Evap.Items.Add("4NCS-20.2")
                    CmbxCmpMdl_Evap.Items.Add("4H-25.2")
                    CmbxCmpMdl_Evap.Items.Add("4G-30.2")
                    CmbxCmpMdl_Evap.Items.Add("6H-35.2")
                    CmbxCmpMdl_Evap.Items.Add("6G-40.2")
                    CmbxCmpMdl_Evap.Items.Add("6F-50.2")
                    CmbxCmpMdl_Evap.Items.Add("8GC-60.2")
                    CmbxCmpMdl_Evap.Items.Add("8FC-70.2")
                End If
                ' The RBtnMee and RBtnIce lists here are identical, nine entries each. At index 1
                ' the brand handlers enable these two buttons when RBtnBitzer_Evap is checked and
                ' disable them when RBtnDWM_Evap is.
                If RBtnMee.Checked Then
                    CmbxCmpMdl_Evap.Items.Add("2HC-1.2")
                    CmbxCmpMdl_Evap.Items.Add("2GC-2.2")
                    CmbxCmpMdl_Evap.Items.Add("4CC-6.2")
                    CmbxCmpMdl_Evap.Items.Add("4PCS-10.2")
                    CmbxCmpMdl_Evap.Items.Add("4H-15.2")
                    CmbxCmpMdl_Evap.Items.Add("4G-20.2")
                    CmbxCmpMdl_Evap.Items.Add("6J-22.2")
                    CmbxCmpMdl_Evap.Items.Add("6G-30.2")
                    CmbxCmpMdl_Evap.Items.Add("6F-40.2")
                End If
                If RBtnIce.Checked Then
                    CmbxCmpMdl_Evap.Items.Add("2HC-1.2")
                    CmbxCmpMdl_Evap.Items.Add("2GC-2.2")
                    CmbxCmpMdl_Evap.Items.Add("4CC-6.2")
                    CmbxCmpMdl_Evap.Items.Add("4PCS-10.2")
                    CmbxCmpMdl_Evap.Items.Add("4H-15.2")
                    CmbxCmpMdl_Evap.Items.Add("4G-20.2")
                    CmbxCmpMdl_Evap.Items.Add("6J-22.2")
                    CmbxCmpMdl_Evap.Items.Add("6G-30.2")
                    CmbxCmpMdl_Evap.Items.Add("6F-40.2")
                End If
            End If
        End If
        ' Index 2 follows the index 0 layout, with X endings on the RBtnDWM_Evap names. Its
        ' RBtnTun entries and RBtnBitzer_Evap lists reuse the index 0 strings unchanged.
        If CmbxRef.SelectedIndex = 2 Then
            If RBtnDWM_Evap.Checked Then
                If RBtnFru.Checked Or RBtnDai.Checked Or RBtnPish.Checked Then
                    CmbxCmpMdl_Evap.Items.Add("DKSJ-15X")
                    CmbxCmpMdl_Evap.Items.Add("DLE-20X")
                    CmbxCmpMdl_Evap.Items.Add("DLJ-30X")
                    CmbxCmpMdl_Evap.Items.Add("DLL-40X")
                    CmbxCmpMdl_Evap.Items.Add("D2SA-55X")
                    CmbxCmpMdl_Evap.Items.Add("D2SC-65X")
                    CmbxCmpMdl_Evap.Items.Add("D3SA-75X")
                    CmbxCmpMdl_Evap.Items.Add("D3SC-100X")
                    CmbxCmpMdl_Evap.Items.Add("D3SS-150X")
                    CmbxCmpMdl_Evap.Items.Add("D4SA-200X")
                    CmbxCmpMdl_Evap.Items.Add("D4SH-250X")
                    CmbxCmpMdl_Evap.Items.Add("D4SJ-300X")
                    CmbxCmpMdl_Evap.Items.Add("D6SH-350X")
                    CmbxCmpMdl_Evap.Items.Add("D6SJ-400X")
                    CmbxCmpMdl_Evap.Items.Add("D8SJ-600X")
                    CmbxCmpMdl_Evap.Items.Add("D2DC-50X")
                    CmbxCmpMdl_Evap.Items.Add("D2DD-50X")
                    CmbxCmpMdl_Evap.Items.Add("D2DL-75X")
                    CmbxCmpMdl_Evap.Items.Add("D2DB-75X")
                    CmbxCmpMdl_Evap.Items.Add("D3DA-75X")
                    CmbxCmpMdl_Evap.Items.Add("D3DC-100X")
                    CmbxCmpMdl_Evap.Items.Add("D3DS-150X")
                    CmbxCmpMdl_Evap.Items.Add("D4DA-200X")
                    CmbxCmpMdl_Evap.Items.Add("D4DH-250X")
                    CmbxCmpMdl_Evap.Items.Add("D4DJ-300X")
                    CmbxCmpMdl_Evap.Items.Add("D6DH-350X")
                    CmbxCmpMdl_Evap.Items.Add("D6DJ-400X")
                End If
                If RBtnMee.Checked Then
                    CmbxCmpMdl_Evap.Items.Add("DKSJ-15X")
                    CmbxCmpMdl_Evap.Items.Add("DKL-15X")
                    CmbxCmpMdl_Evap.Items.Add("DLE-20X")
                    CmbxCmpMdl_Evap.Items.Add("DLF-20X")
                    CmbxCmpMdl_Evap.Items.Add("DLJ-30X")
                    CmbxCmpMdl_Evap.Items.Add("DLL-30X")
                    CmbxCmpMdl_Evap.Items.Add("DLL-40X")
                    CmbxCmpMdl_Evap.Items.Add("DLSG-40X")
                    CmbxCmpMdl_Evap.Items.Add("D2SA-55X")
                    CmbxCmpMdl_Evap.Items.Add("D2SC-55X")
                    CmbxCmpMdl_Evap.Items.Add("D2SC-65X")
                    CmbxCmpMdl_Evap.Items.Add("D3SA-75X")
                    CmbxCmpMdl_Evap.Items.Add("D3SC-75X")
                    CmbxCmpMdl_Evap.Items.Add("D3SC-100X")
                    CmbxCmpMdl_Evap.Items.Add("D3SS-100X")
                    CmbxCmpMdl_Evap.Items.Add("D3SS-150X")
                    CmbxCmpMdl_Evap.Items.Add("D4SA-200X")
                    CmbxCmpMdl_Evap.Items.Add("D4SH-250X")
                    CmbxCmpMdl_Evap.Items.Add("D4SJ-300X")
                    CmbxCmpMdl_Evap.Items.Add("D6SH-350X")
                    CmbxCmpMdl_Evap.Items.Add("D6SJ-400X")
                    CmbxCmpMdl_Evap.Items.Add("D8SJ-600X")
                    CmbxCmpMdl_Evap.Items.Add("D2DC-50X")
                    CmbxCmpMdl_Evap.Items.Add("D2DD-50X")
                    CmbxCmpMdl_Evap.Items.Add("D2DL-75X")
                    CmbxCmpMdl_Evap.Items.Add("D2DB-75X")
                    CmbxCmpMdl_Evap.Items.Add("D3DA-75X")
                    CmbxCmpMdl_Evap.Items.Add("D3DC-100X")
                    CmbxCmpMdl_Evap.Items.Add("D3DS-150X")
                    CmbxCmpMdl_Evap.Items.Add("D4DA-200X")
                    CmbxCmpMdl_Evap.Items.Add("D4DH-250X")
                    CmbxCmpMdl_Evap.Items.Add("D4DJ-300X")
                    CmbxCmpMdl_Evap.Items.Add("D6DH-350X")
                    CmbxCmpMdl_Evap.Items.Add("D6DJ-400X")
                End If
                If RBtnIce.Checked Then
                    CmbxCmpMdl_Evap.Items.Add("DKL-15X")
                    CmbxCmpMdl_Evap.Items.Add("DLE-20X")
                    CmbxCmpMdl_Evap.Items.Add("DLF-20X")
                    CmbxCmpMdl_Evap.Items.Add("DLJ-30X")
                    CmbxCmpMdl_Evap.Items.Add("DLL-30X")
                    CmbxCmpMdl_Evap.Items.Add("DLL-40X")
                    CmbxCmpMdl_Evap.Items.Add("DLSG-40X")
                    CmbxCmpMdl_Evap.Items.Add("D2SC-55X")
                    CmbxCmpMdl_Evap.Items.Add("D2SC-75X")
                    CmbxCmpMdl_Evap.Items.Add("D3SS-100X")
                    CmbxCmpMdl_Evap.Items.Add("D2DC-50X")
                    CmbxCmpMdl_Evap.Items.Add("D2DD-50X")
                    CmbxCmpMdl_Evap.Items.Add("D2DL-75X")
                    CmbxCmpMdl_Evap.Items.Add("D2DB-75X")
                    CmbxCmpMdl_Evap.Items.Add("D3DA-75X")
                    CmbxCmpMdl_Evap.Items.Add("D3DC-75X DC")
                    CmbxCmpMdl_Evap.Items.Add("D3DC-100X")
                    CmbxCmpMdl_Evap.Items.Add("D3DS-100X DC")
                    CmbxCmpMdl_Evap.Items.Add("D3DS-150X")
                    CmbxCmpMdl_Evap.Items.Add("D4DL-150X DC")
                    CmbxCmpMdl_Evap.Items.Add("D4DA-200X")
                    CmbxCmpMdl_Evap.Items.Add("D4DT-220X DC")
                    CmbxCmpMdl_Evap.Items.Add("D4DH-250X")
                    CmbxCmpMdl_Evap.Items.Add("D4DJ-300X")
                    CmbxCmpMdl_Evap.Items.Add("D6DT-320X DC")
                    CmbxCmpMdl_Evap.Items.Add("D6DH-350X")
                    CmbxCmpMdl_Evap.Items.Add("D6DJ-400X")
                End If
                ' These are the same two strings as under index 0, without the X ending used by
                ' the rest of this brand's index 2 lists.
                If RBtnTun.Checked Then
                    CmbxCmpMdl_Evap.Items.Add("D6TH-2000")
                    CmbxCmpMdl_Evap.Items.Add("D6TJ-2500")
                End If
            End If
            If RBtnBitzer_Evap.Checked Then
                If RBtnFru.Checked Or RBtnDai.Checked Or RBtnPish.Checked Then
                    CmbxCmpMdl_Evap.Items.Add("2GC-2.2")
                    CmbxCmpMdl_Evap.Items.Add("2FC-3.2")
                    CmbxCmpMdl_Evap.Items.Add("2DC-3.2")
                    CmbxCmpMdl_Evap.Items.Add("2CC-4.2")
                    CmbxCmpMdl_Evap.Items.Add("4FC-5.2")
                    CmbxCmpMdl_Evap.Items.Add("4EC-6.2")
                    CmbxCmpMdl_Evap.Items.Add("4DC-7.2")
                    CmbxCmpMdl_Evap.Items.Add("4VCS-10.2")
                    CmbxCmpMdl_Evap.Items.Add("4TCS-12.2")
                    CmbxCmpMdl_Evap.Items.Add("4PCS-15.2")
                    CmbxCmpMdl_Evap.Items.Add("4NCS-20.2")
                    CmbxCmpMdl_Evap.Items.Add("4H-25.2")
                    CmbxCmpMdl_Evap.Items.Add("4G-30.2")
                    CmbxCmpMdl_Evap.Items.Add("6H-35.2")
                    CmbxCmpMdl_Evap.Items.Add("6G-40.2")
                    CmbxCmpMdl_Evap.Items.Add("6F-50.2")
                    CmbxCmpMdl_Evap.Items.Add("8GC-60.2")
                    CmbxCmpMdl_Evap.Items.Add("8FC-70.2")
                End If
                ' At index 2 RBtnMee and RBtnIce share one list, the same 24 entries as the index
                ' 0 RBtnMee list, so RBtnIce offers more models here than its eight at index 0.
                If RBtnMee.Checked Or RBtnIce.Checked Then
                    CmbxCmpMdl_Evap.Items.Add("2HC-1.2")
                    CmbxCmpMdl_Evap.Items.Add("2GC-2.2")
                    CmbxCmpMdl_Evap.Items.Add("2FC-3.2")
                    CmbxCmpMdl_Evap.Items.Add("2DC-3.2")
                    CmbxCmpMdl_Evap.Items.Add("2CC-4.2")
                    CmbxCmpMdl_Evap.Items.Add("4FC-5.2")
                    CmbxCmpMdl_Evap.Items.Add("4EC-6.2")
                    CmbxCmpMdl_Evap.Items.Add("4CC-6.2")
                    CmbxCmpMdl_Evap.Items.Add("4DC-7.2")
                    CmbxCmpMdl_Evap.Items.Add("4VCS-10.2")
                    CmbxCmpMdl_Evap.Items.Add("4PCS-10.2")
                    CmbxCmpMdl_Evap.Items.Add("4TCS-12.2")
                    CmbxCmpMdl_Evap.Items.Add("4PCS-15.2")
                    CmbxCmpMdl_Evap.Items.Add("4H-15.2")
                    CmbxCmpMdl_Evap.Items.Add("4NCS-20.2")
                    CmbxCmpMdl_Evap.Items.Add("4G-20.2")
                    CmbxCmpMdl_Evap.Items.Add("6J-22.2")
                    CmbxCmpMdl_Evap.Items.Add("4H-25.2")
                    CmbxCmpMdl_Evap.Items.Add("4G-30.2")
                    CmbxCmpMdl_Evap.Items.Add("6G-30.2")
                    CmbxCmpMdl_Evap.Items.Add("6H-35.2")
                    CmbxCmpMdl_Evap.Items.Add("6G-40.2")
                    CmbxCmpMdl_Evap.Items.Add("6F-40.2")
                    CmbxCmpMdl_Evap.Items.Add("6F-50.2")
                End If
                If RBtnTun.Checked Then
                    CmbxCmpMdl_Evap.Items.Add("S4G-12.2")
                    CmbxCmpMdl_Evap.Items.Add("S6J-16.2")
                    CmbxCmpMdl_Evap.Items.Add("S6H-20.2")
                    CmbxCmpMdl_Evap.Items.Add("S6G-25.2")
                    CmbxCmpMdl_Evap.Items.Add("S6F-30.2")
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' When the two brand buttons form one group, a switch raises CheckedChanged on both, so this
    ''' body and its twin below can each run. Every run reads the current Checked values, so the run
    ''' after the last change leaves the Enabled states matching the final brand.
    ''' </summary>
    Private Sub RBtnDWM_Evap_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBtnDWM_Evap.CheckedChanged
        ' Only the text is cleared. The list is rebuilt for the new brand the next time
        ' CmbxCmpMdl_Evap receives focus.
        CmbxCmpMdl_Evap.Text = ""
        ' Indexes other than 1 change nothing here; the Else branch of
        ' CmbxRef_SelectedIndexChanged re-enables the buttons after leaving index 1. RBtnPain and
        ' RbtnWPain, which that handler also disables, are not touched here.
        If CmbxRef.SelectedIndex = 1 And RBtnBitzer_Evap.Checked = True Then
            RBtnMee.Enabled = True
            RBtnIce.Enabled = True
        End If
        If CmbxRef.SelectedIndex = 1 And RBtnDWM_Evap.Checked = True Then
            RBtnMee.Enabled = False
            RBtnIce.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same body as RBtnDWM_Evap_CheckedChanged, so a change to these Enabled rules has to be made
    ''' in both handlers.
    ''' </summary>
    Private Sub RBtnBitzer_Evap_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBtnBitzer_Evap.CheckedChanged
        CmbxCmpMdl_Evap.Text = ""
        If CmbxRef.SelectedIndex = 1 And RBtnBitzer_Evap.Checked = True Then
            RBtnMee.Enabled = True
            RBtnIce.Enabled = True
        End If
        If CmbxRef.SelectedIndex = 1 And RBtnDWM_Evap.Checked = True Then
            RBtnMee.Enabled = False
            RBtnIce.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Guards the refrigerant choice while tab 2 is shown. The message says that water-cooled
    ''' condenser selection is only possible with R-22, which is index 0. The check runs on a mouse
    ''' click on the box and again in SelectedIndexChanged once a refrigerant is chosen.
    ''' </summary>
    Private Sub CmbxRef_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles CmbxRef.MouseClick
        ' The check depends only on the tab, so on tab 2 every click shows the message, even when
        ' index 0 is already selected.
        If Tab.SelectedIndex = 2 Then
            ' If another index was selected, assigning 0 raises CmbxRef_SelectedIndexChanged. Its
            ' guard passes for 0, so the three model texts are cleared and the five buttons are
            ' enabled before the message appears.
            CmbxRef.SelectedIndex = 0
            MsgBox("انتخاب کندانسور آبی تنها با مبرد R-22 امکان پذیر می باشد.", MsgBoxStyle.MsgBoxRtlReading, "انتخاب مبرد")
            CmbxRef.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Worked case on tab 2: the user picks index 2, the guard sees 2 &gt; 0 and assigns 0, which
    ''' re-enters this handler. The nested run passes the guard, clears the three texts and enables
    ''' all five buttons through the Else branch. The outer run then shows the message and exits.
    ''' </summary>
    Private Sub CmbxRef_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbxRef.SelectedIndexChanged
        ' Index -1 does not meet this condition, so clearing the selection on tab 2 takes the
        ' normal path below.
        If Tab.SelectedIndex = 2 And CmbxRef.SelectedIndex > 0 Then
            CmbxRef.SelectedIndex = 0
            MsgBox("انتخاب کندانسور آبی تنها با مبرد R-22 امکان پذیر می باشد.", MsgBoxStyle.MsgBoxRtlReading, "انتخاب مبرد")
            Exit Sub
        End If
        ' Clearing the three model texts drops any model picked for the previous refrigerant; the
        ' evaporator list is rebuilt on its next focus.
        CmbxCmpMdl_Evap.Text = ""
        CmbxCompMdl_Cond.Text = ""
        CmbxWComp.Text = ""
        ' Index 1 always disables RBtnTun, which matches the absence of an RBtnTun block for index
        ' 1 in CmbXCmpMdl_GotFocus. RBtnMee, RBtnIce, RBtnPain and RbtnWPain are disabled only
        ' when RBtnDWM_Evap is checked. With RBtnBitzer_Evap checked they keep their current
        ' Enabled state.
        If CmbxRef.SelectedIndex = 1 Then
            RBtnTun.Enabled = False
            If RBtnDWM_Evap.Checked Then
                RBtnMee.Enabled = False
                RBtnIce.Enabled = False
                RBtnPain.Enabled = False
                RbtnWPain.Enabled = False
            End If
        Else
            ' Every other index, including 0, 2 and -1, enables all five buttons, undoing what
            ' index 1 or the brand handlers disabled.
            RBtnTun.Enabled = True
            RBtnMee.Enabled = True
            RBtnIce.Enabled = True
            RBtnPain.Enabled = True
            RbtnWPain.Enabled = True
        End If
    End Sub
End Class
