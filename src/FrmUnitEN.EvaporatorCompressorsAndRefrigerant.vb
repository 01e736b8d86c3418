' Keeps the evaporator compressor model drop-down and several option buttons consistent with two
' inputs: the refrigerant index chosen in CmbxRef and the brand chosen by RBtnDWM_Evap or
' RBtnBitzer_Evap. The model list is not kept filled between uses. It is rebuilt from fixed string
' lists each time CmbxCmpMdl_Evap gets focus, using whatever CmbxRef index and radio buttons are
' current at that moment. The CmbxRef and brand change handlers only blank the model text and
' enable or disable RBtnTun, RBtnMee, RBtnIce, RBtnPain and RbtnWPain, so the shown model text is
' cleared whenever those inputs change. CmbxRef index 1 is the restrictive case, and while Tab
' index 2 is selected CmbxRef is forced back to index 0.
Partial Public Class FrmUnitEN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Selection runs through three nested levels: CmbxRef.SelectedIndex (0, 1 or 2), then the
    ''' brand radio, then the application radios. Each test is a separate If rather than ElseIf, so
    ''' several true branches would append their lists one after another; with one radio checked per
    ''' group, one list results. With CmbxRef index -1 or above 2, or with neither brand radio
    ''' checked, the list is left empty and no Enabled state changes. Example: index 2 with
    ''' RBtnBitzer_Evap and RBtnIce checked appends only the 24 entries of the combined
    ''' RBtnMee-or-RBtnIce list.
    ''' </summary>
    Private Sub CmbXCmpMdl_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbxCmpMdl_Evap.GotFocus
        ' Clearing first stops repeated focus events from stacking copies, since Items.Add accepts
        ' duplicate strings.
        CmbxCmpMdl_Evap.Items.Clear()
        ' Index 0 is the only refrigerant index that CmbxRef_SelectedIndexChanged allows while Tab
        ' index 2 is selected.
        If CmbxRef.SelectedIndex = 0 Then
            ' Index 1 may have disabled these buttons, so they are re-enabled here. This runs
            ' before any brand test, so it applies even when no brand radio is checked.
            RBtnTun.Enabled = True
            RBtnMee.Enabled = True
            RBtnIce.Enabled = True
            ' The RBtnDWM_Evap names at index 0 end in full numbers, such as DLE-201, while
            ' indexes 1 and 2 use X-suffixed names such as DLE-20X. A DWM model string picked
            ' under index 0 is therefore not found in the index 1 or 2 lists, except for the
            ' RBtnTun entries, which are identical under indexes 0 and 2.
            If RBtnDWM_Evap.Checked = True Then
                ' RBtnFru, RBtnDai and RBtnPish share one list. VB's Or evaluates all three
                ' operands, which is harmless here because each is only a property read.
                If RBtnFru.Checked = True Or RBtnDai.Checked = True Or RBtnPish.Checked = True Then 'فریزر- تست شده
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
                    CmbxCmpMdl_Evap.Items.Add("D6SH-3500") ''تست نشده
                    CmbxCmpMdl_Evap.Items.Add("D6SJ-4000") ''تست نشده
                    CmbxCmpMdl_Evap.Items.Add("D8SJ-6000") ''اضافه شده
                    CmbxCmpMdl_Evap.Items.Add("D8SK-7000") ''اضافه شده
                    ' Items appear in the order added, so this second block of names follows the
                    ' first block within the same drop-down.
                    CmbxCmpMdl_Evap.Items.Add("D2DC-500")  ''پایین دست های دی سی
                    CmbxCmpMdl_Evap.Items.Add("D2DD-500")
                    CmbxCmpMdl_Evap.Items.Add("D2DL-750")
                    CmbxCmpMdl_Evap.Items.Add("D2DB-750")
                    CmbxCmpMdl_Evap.Items.Add("D3DA-750")
                    CmbxCmpMdl_Evap.Items.Add("D3DC-1000")
                    CmbxCmpMdl_Evap.Items.Add("D3DS-1500")
                    CmbxCmpMdl_Evap.Items.Add("D4DA-2000")
                    CmbxCmpMdl_Evap.Items.Add("D4DH-2500")
                    CmbxCmpMdl_Evap.Items.Add("D4DJ-3000")
                    CmbxCmpMdl_Evap.Items.Add("D6DH-3500") ''تست نشده
                    CmbxCmpMdl_Evap.Items.Add("D6DJ-4000") ''تست نشده
                End If
                ' This is a separate If from the group above, so RBtnMee gets its own, longer
                ' list, which adds variants such as DKL-150, DLF-201 and DLSG-401 that the RBtnFru
                ' group lacks.
                If RBtnMee.Checked = True Then 'فریزر
                    CmbxCmpMdl_Evap.Items.Add("DKSJ-150")
                    CmbxCmpMdl_Evap.Items.Add("DKL-150")
                    CmbxCmpMdl_Evap.Items.Add("DLE-201") ''اشتباه تست شده - مقدار سطح کمتر از دو متر مربع
                    CmbxCmpMdl_Evap.Items.Add("DLF-201")
                    CmbxCmpMdl_Evap.Items.Add("DLJ-301") ''اشتباه تست شده - مقدار سطح کمتر از دو متر مربع
                    CmbxCmpMdl_Evap.Items.Add("DLL-301")
                    CmbxCmpMdl_Evap.Items.Add("DLL-401")
                    CmbxCmpMdl_Evap.Items.Add("DLSG-401")                 ' اینچ 5/8
                    CmbxCmpMdl_Evap.Items.Add("D2SA-550")
                    CmbxCmpMdl_Evap.Items.Add("D2SC-550")
                    CmbxCmpMdl_Evap.Items.Add("D2SC-650")
                    CmbxCmpMdl_Evap.Items.Add("D3SA-750")
                    CmbxCmpMdl_Evap.Items.Add("D3SS-1000")          ' اینچ 5/8
                    CmbxCmpMdl_Evap.Items.Add("D3SS-1500")          ' اینچ 5/8
                    CmbxCmpMdl_Evap.Items.Add("D2DC-500")  ''پایین دست های دی سی
                    CmbxCmpMdl_Evap.Items.Add("D2DD-500")
                    CmbxCmpMdl_Evap.Items.Add("D2DL-750")
                    CmbxCmpMdl_Evap.Items.Add("D2DB-750")
                    CmbxCmpMdl_Evap.Items.Add("D3DA-750")
                    CmbxCmpMdl_Evap.Items.Add("D3DC-1000")
                    CmbxCmpMdl_Evap.Items.Add("D3DS-1500")
                    CmbxCmpMdl_Evap.Items.Add("D4DA-2000") ''تست نشده / البته PS بیشتر از BP
                    CmbxCmpMdl_Evap.Items.Add("D4DH-2500") ''تست نشده / البته هر دو توان پایینتر از رنج داده شده
                    CmbxCmpMdl_Evap.Items.Add("D4DJ-3000") ''تست نشده / توان هر دو پایینتر از حالتی که باید باشد
                    CmbxCmpMdl_Evap.Items.Add("D6DH-3500") ''تست نشده
                    CmbxCmpMdl_Evap.Items.Add("D6DJ-4000") ''تست نشده
                End If
                ' This is the only index-0 DWM list containing entries with a trailing " DC".
                ' Those exact strings, space included, are what a selection puts into the combo
                ' box text.
                If RBtnIce.Checked = True Then 'یخچال
                    CmbxCmpMdl_Evap.Items.Add("DKL-150")
                    CmbxCmpMdl_Evap.Items.Add("DLE-201")
                    CmbxCmpMdl_Evap.Items.Add("DLF-201")
                    CmbxCmpMdl_Evap.Items.Add("DLJ-301")
                    CmbxCmpMdl_Evap.Items.Add("DLL-301")
                    CmbxCmpMdl_Evap.Items.Add("DLL-401")
                    CmbxCmpMdl_Evap.Items.Add("DLSG-401")          ' اینچ 5/8
                    CmbxCmpMdl_Evap.Items.Add("D2SC-550")
                    CmbxCmpMdl_Evap.Items.Add("D3SS-1000")  ' تست نشده
                    CmbxCmpMdl_Evap.Items.Add("D3DC-750 DC")
                    CmbxCmpMdl_Evap.Items.Add("D3DS-1000 DC")
                    CmbxCmpMdl_Evap.Items.Add("D4DL-1500 DC") ''تست نشده
                    CmbxCmpMdl_Evap.Items.Add("D4DT-2200 DC") ''تست نشده
                    CmbxCmpMdl_Evap.Items.Add("D6DT-3200 DC") ''تست نشده
                End If
                ' RBtnTun gets only two DWM models, and the same two strings are offered again
                ' under index 2.
                If RBtnTun.Checked = True Then 'تونل
                    CmbxCmpMdl_Evap.Items.Add("D6TH-2000")
                    CmbxCmpMdl_Evap.Items.Add("D6TJ-2500")
                End If
            End If
            ' This is not an ElseIf, so if both brand radios were checked, the RBtnBitzer_Evap
            ' models would follow the DWM ones in the same list.
            If RBtnBitzer_Evap.Checked = True Then
                If RBtnFru.Checked = True Or RBtnDai.Checked = True Or RBtnPish.Checked = True Then
                    CmbxCmpMdl_Evap.Items.Add("2GC-2.2")
                    CmbxCmpMdl_Evap.Items.Add("2FC-3.2")
                    CmbxCmpMdl_Evap.Items.Add("2DC-3.2")
                    CmbxCmpMdl_Evap.Items.Add("2CC-4.2")       ' تست نشده
                    CmbxCmpMdl_Evap.Items.Add("4FC-5.2")
                    CmbxCmpMdl_Evap.Items.Add("4EC-6.2")
                    CmbxCmpMdl_Evap.Items.Add("4DC-7.2")
                    CmbxCmpMdl_Evap.Items.Add("4VCS-10.2")
                    CmbxCmpMdl_Evap.Items.Add("4TCS-12.2")
                    CmbxCmpMdl_Evap.Items.Add("4PCS-15.2")
                    CmbxCmpMdl_Evap.Items.Add("4NCS-20.2")
                    CmbxCmpMdl_Evap.Items.Add("4H-25.2")
                    CmbxCmpMdl_Evap.Items.Add("4G-30.2")
                    CmbxCmpMdl_Evap.Items.Add("6H-35.2")       ' تست نشده
                    CmbxCmpMdl_Evap.Items.Add("6G-40.2")       ' تست نشده
                    CmbxCmpMdl_Evap.Items.Add("6F-50.2")       ' تست نشده
                    CmbxCmpMdl_Evap.Items.Add("8GC-60.2")      ' تست نشده
                    CmbxCmpMdl_Evap.Items.Add("8FC-70.2")      ' تست نشده
                End If
                ' Extends the RBtnFru group list with entries such as 2HC-1.2, 4CC-6.2 and more
                ' capacity steps, but omits 8GC-60.2 and 8FC-70.2.
                If RBtnMee.Checked = True Then
                    CmbxCmpMdl_Evap.Items.Add("2HC-1.2")
                    CmbxCmpMdl_Evap.Items.Add("2GC-2.2")
                    CmbxCmpMdl_Evap.Items.Add("2FC-3.2")
                    CmbxCmpMdl_Evap.Items.Add("2DC-3.2")
                    CmbxCmpMdl_Evap.Items.Add("2CC-4.2")       ' تست نشده
                    CmbxCmpMdl_Evap.Items.Add("4FC-5.2")
                    CmbxCmpMdl_Evap.Items.Add("4EC-6.2")
                    CmbxCmpMdl_Evap.Items.Add("4CC-6.2")   'برای فریزر
                    CmbxCmpMdl_Evap.Items.Add("4DC-7.2")
                    CmbxCmpMdl_Evap.Items.Add("4VCS-10.2")
                    CmbxCmpMdl_Evap.Items.Add("4PCS-10.2")  ' تست نشده
                    CmbxCmpMdl_Evap.Items.Add("4TCS-12.2")
                    CmbxCmpMdl_Evap.Items.Add("4PCS-15.2")  ' تست نشده
                    CmbxCmpMdl_Evap.Items.Add("4H-15.2")   '' تست نشده
                    CmbxCmpMdl_Evap.Items.Add("4NCS-20.2")
                    CmbxCmpMdl_Evap.Items.Add("4G-20.2")    '' تست نشده
                    CmbxCmpMdl_Evap.Items.Add("6J-22.2")    '' تست نشده
                    CmbxCmpMdl_Evap.Items.Add("4H-25.2")
                    CmbxCmpMdl_Evap.Items.Add("4G-30.2")
                    CmbxCmpMdl_Evap.Items.Add("6G-30.2")
                    CmbxCmpMdl_Evap.Items.Add("6H-35.2")       ' تست نشده
                    CmbxCmpMdl_Evap.Items.Add("6G-40.2")       ' تست نشده
                    CmbxCmpMdl_Evap.Items.Add("6F-40.2")       ''تست نشده
                    CmbxCmpMdl_Evap.Items.Add("6F-50.2")       ' تست نشده
                End If
                ' An eight-entry subset of the RBtnMee list above.
                If RBtnIce.Checked = True Then
                    CmbxCmpMdl_Evap.Items.Add("2HC-1.2")
                    CmbxCmpMdl_Evap.Items.Add("2GC-2.2")
                    CmbxCmpMdl_Evap.Items.Add("4PCS-10.2")  ' تست نشده
                    CmbxCmpMdl_Evap.Items.Add("4H-15.2")   '' تست نشده
                    CmbxCmpMdl_Evap.Items.Add("4G-20.2")    '' تست نشده
                    CmbxCmpMdl_Evap.Items.Add("6J-22.2")    '' تست نشده
                    CmbxCmpMdl_Evap.Items.Add("6G-30.2")
                    CmbxCmpMdl_Evap.Items.Add("6F-40.2")       ''تست نشده
                End If
                ' Every RBtnTun model here begins with S, so none coincides with another list in
                ' this branch.
                If RBtnTun.Checked = True Then 'تونل
                    CmbxCmpMdl_Evap.Items.Add("S4G-12.2")  ' تست نشده
                    CmbxCmpMdl_Evap.Items.Add("S6J-16.2")  ' تست نشده
                    CmbxCmpMdl_Evap.Items.Add("S6H-20.2")  '' تست نشده
                    CmbxCmpMdl_Evap.Items.Add("S6G-25.2")  '' تست نشده
                    CmbxCmpMdl_Evap.Items.Add("S6F-30.2")  '' تست نشده
                End If
            End If
        End If
        ' Index 1 restricts the choice. With RBtnDWM_Evap, the application buttons are disabled
        ' and only the RBtnFru/RBtnDai/RBtnPish list exists. With RBtnBitzer_Evap there is no
        ' RBtnTun list, so a checked RBtnTun yields an empty drop-down.
        If CmbxRef.SelectedIndex = 1 Then
            If RBtnDWM_Evap.Checked = True Then
                ' These buttons are disabled only inside the DWM branch; under RBtnBitzer_Evap
                ' their Enabled state is left as the other handlers set it. Disabling does not
                ' change Checked, so if RBtnMee, RBtnIce or RBtnTun is already checked, no list
                ' below matches and the drop-down stays empty.
                RBtnTun.Enabled = False
                RBtnMee.Enabled = False
                RBtnIce.Enabled = False
                If RBtnFru.Checked = True Or RBtnDai.Checked = True Or RBtnPish.Checked = True Then
                    ' This group is the only DWM list at index 1. D3DC-100X is added before
                    ' D3DC-75X, so the drop-down is not ordered by the numeric suffix.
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
                    CmbxCmpMdl_Evap.Items.Add("D6DH-350X") ''تست نشده
                    CmbxCmpMdl_Evap.Items.Add("D6DJ-400X") ''تست نشده
                End If
            End If

            ' This is the only version of this group that starts at 2HC-1.2; the index 0 and index
            ' 2 versions start at 2GC-2.2.
            If RBtnBitzer_Evap.Checked = True Then
                If RBtnFru.Checked = True Or RBtnDai.Checked = True Or RBtnPish.Checked = True Then
                    CmbxCmpMdl_Evap.Items.Add("2HC-1.2")
                    CmbxCmpMdl_Evap.Items.Add("2GC-2.2")
                    CmbxCmpMdl_Evap.Items.Add("2FC-3.2")
                    CmbxCmpMdl_Evap.Items.Add("2DC-3.2")
                    CmbxCmpMdl_Evap.Items.Add("2CC-4.2")       ' تست نشده
                    CmbxCmpMdl_Evap.Items.Add("4FC-5.2")
                    CmbxCmpMdl_Evap.Items.Add("4EC-6.2")
                    CmbxCmpMdl_Evap.Items.Add("4DC-7.2")
                    CmbxCmpMdl_Evap.Items.Add("4VCS-10.2")
                    CmbxCmpMdl_Evap.Items.Add("4TCS-12.2")
                    CmbxCmpMdl_Evap.Items.Add("4PCS-15.2")
                    CmbxCmpMdl_Evap.Items.Add("4NCS-20.2")
                    CmbxCmpMdl_Evap.Items.Add("4H-25.2")
                    CmbxCmpMdl_Evap.Items.Add("4G-30.2")
                    CmbxCmpMdl_Evap.Items.Add("6H-35.2")       ' تست نشده
                    CmbxCmpMdl_Evap.Items.Add("6G-40.2")       ' تست نشده
                    CmbxCmpMdl_Evap.Items.Add("6F-50.2")       ' تست نشده
                    CmbxCmpMdl_Evap.Items.Add("8GC-60.2")      ' تست نشده
                    CmbxCmpMdl_Evap.Items.Add("8FC-70.2")      ' تست نشده
                End If
                ' RBtnMee and RBtnIce get identical nine-entry lists under index 1.
                If RBtnMee.Checked = True Then
                    CmbxCmpMdl_Evap.Items.Add("2HC-1.2")
                    CmbxCmpMdl_Evap.Items.Add("2GC-2.2")
                    CmbxCmpMdl_Evap.Items.Add("4CC-6.2")   'برای فریزر
                    CmbxCmpMdl_Evap.Items.Add("4PCS-10.2")  ' تست نشده
                    CmbxCmpMdl_Evap.Items.Add("4H-15.2")   '' تست نشده
                    CmbxCmpMdl_Evap.Items.Add("4G-20.2")    '' تست نشده
                    CmbxCmpMdl_Evap.Items.Add("6J-22.2")    '' تست نشده
                    CmbxCmpMdl_Evap.Items.Add("6G-30.2")
                    CmbxCmpMdl_Evap.Items.Add("6F-40.2")       ''تست نشده
                End If
                If RBtnIce.Checked = True Then
                    CmbxCmpMdl_Evap.Items.Add("2HC-1.2")
                    CmbxCmpMdl_Evap.Items.Add("2GC-2.2")
                    CmbxCmpMdl_Evap.Items.Add("4CC-6.2")   'برای فریزر
                    CmbxCmpMdl_Evap.Items.Add("4PCS-10.2")  ' تست نشده
                    CmbxCmpMdl_Evap.Items.Add("4H-15.2")   '' تست نشده
                    CmbxCmpMdl_Evap.Items.Add("4G-20.2")    '' تست نشده
                    CmbxCmpMdl_Evap.Items.Add("6J-22.2")    '' تست نشده
                    CmbxCmpMdl_Evap.Items.Add("6G-30.2")
                    CmbxCmpMdl_Evap.Items.Add("6F-40.2")       ''تست نشده
                End If
            End If
        End If
        ' Index 2 repeats the index 0 structure with X-suffixed DWM names, and like index 0 it
        ' re-enables the three application buttons before filling.
        If CmbxRef.SelectedIndex = 2 Then
            RBtnTun.Enabled = True
            RBtnMee.Enabled = True
            RBtnIce.Enabled = True
            If RBtnDWM_Evap.Checked = True Then
                If RBtnFru.Checked = True Or RBtnDai.Checked = True Or RBtnPish.Checked = True Then
                    ' Mostly the index 0 list with the final digit replaced by X, for example
                    ' DKSJ-150 becoming DKSJ-15X. D8SK-7000 has no counterpart here.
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
                    CmbxCmpMdl_Evap.Items.Add("D6SH-350X") ''تست نشده
                    CmbxCmpMdl_Evap.Items.Add("D6SJ-400X") ''تست نشده
                    CmbxCmpMdl_Evap.Items.Add("D8SJ-600X") ''اضافه شده
                    CmbxCmpMdl_Evap.Items.Add("D2DC-50X")  ''پایین دست های دی سی
                    CmbxCmpMdl_Evap.Items.Add("D2DD-50X")
                    CmbxCmpMdl_Evap.Items.Add("D2DL-75X")
                    CmbxCmpMdl_Evap.Items.Add("D2DB-75X")
                    CmbxCmpMdl_Evap.Items.Add("D3DA-75X")
                    CmbxCmpMdl_Evap.Items.Add("D3DC-100X")
                    CmbxCmpMdl_Evap.Items.Add("D3DS-150X")
                    CmbxCmpMdl_Evap.Items.Add("D4DA-200X")
                    CmbxCmpMdl_Evap.Items.Add("D4DH-250X")
                    CmbxCmpMdl_Evap.Items.Add("D4DJ-300X")
                    CmbxCmpMdl_Evap.Items.Add("D6DH-350X") ''تست نشده
                    CmbxCmpMdl_Evap.Items.Add("D6DJ-400X") ''تست نشده
                End If
                ' This is the RBtnFru group list plus seven extra variants: DKL-15X, DLF-20X,
                ' DLL-30X, DLSG-40X, D2SC-55X, D3SC-75X and D3SS-100X. The blank line inside only
                ' separates two blocks of one list.
                If RBtnMee.Checked = True Then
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
                    CmbxCmpMdl_Evap.Items.Add("D6SH-350X") ''تست نشده
                    CmbxCmpMdl_Evap.Items.Add("D6SJ-400X") ''تست نشده
                    CmbxCmpMdl_Evap.Items.Add("D8SJ-600X") ''اضافه شده

                    CmbxCmpMdl_Evap.Items.Add("D2DC-50X")  ''پایین دست های دی سی
                    CmbxCmpMdl_Evap.Items.Add("D2DD-50X")
                    CmbxCmpMdl_Evap.Items.Add("D2DL-75X")
                    CmbxCmpMdl_Evap.Items.Add("D2DB-75X")
                    CmbxCmpMdl_Evap.Items.Add("D3DA-75X")
                    CmbxCmpMdl_Evap.Items.Add("D3DC-100X")
                    CmbxCmpMdl_Evap.Items.Add("D3DS-150X")
                    CmbxCmpMdl_Evap.Items.Add("D4DA-200X")
                    CmbxCmpMdl_Evap.Items.Add("D4DH-250X")
                    CmbxCmpMdl_Evap.Items.Add("D4DJ-300X")
                    CmbxCmpMdl_Evap.Items.Add("D6DH-350X") ''تست نشده
                    CmbxCmpMdl_Evap.Items.Add("D6DJ-400X") ''تست نشده
                End If
                ' This list mixes plain X-suffixed names with entries ending in " DC". Because the
                ' trailing " DC" is part of the string, "D3DC-75X DC" is a different item from the
                ' "D3DC-75X" offered under index 1.
                If RBtnIce.Checked = True Then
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

                    CmbxCmpMdl_Evap.Items.Add("D2DC-50X")  ''پایین دست های دی سی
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
                    CmbxCmpMdl_Evap.Items.Add("D6DH-350X") ''تست نشده
                    CmbxCmpMdl_Evap.Items.Add("D6DJ-400X") ''تست نشده

                End If
                ' These are the same two strings as the index 0 RBtnTun list, with no X suffix.
                ' They still get blanked when CmbxRef changes, because that handler clears the
                ' text unconditionally.
                If RBtnTun.Checked = True Then 'تونل
                    CmbxCmpMdl_Evap.Items.Add("D6TH-2000")
                    CmbxCmpMdl_Evap.Items.Add("D6TJ-2500")
                End If
            End If

            If RBtnBitzer_Evap.Checked = True Then
                If RBtnFru.Checked = True Or RBtnDai.Checked = True Or RBtnPish.Checked = True Then
                    CmbxCmpMdl_Evap.Items.Add("2GC-2.2")
                    CmbxCmpMdl_Evap.Items.Add("2FC-3.2")
                    CmbxCmpMdl_Evap.Items.Add("2DC-3.2")
                    CmbxCmpMdl_Evap.Items.Add("2CC-4.2")       ' تست نشده
                    CmbxCmpMdl_Evap.Items.Add("4FC-5.2")
                    CmbxCmpMdl_Evap.Items.Add("4EC-6.2")
                    CmbxCmpMdl_Evap.Items.Add("4DC-7.2")
                    CmbxCmpMdl_Evap.Items.Add("4VCS-10.2")
                    CmbxCmpMdl_Evap.Items.Add("4TCS-12.2")
                    CmbxCmpMdl_Evap.Items.Add("4PCS-15.2")
                    CmbxCmpMdl_Evap.Items.Add("4NCS-20.2")
                    CmbxCmpMdl_Evap.Items.Add("4H-25.2")
                    CmbxCmpMdl_Evap.Items.Add("4G-30.2")
                    CmbxCmpMdl_Evap.Items.Add("6H-35.2")       ' تست نشده
                    CmbxCmpMdl_Evap.Items.Add("6G-40.2")       ' تست نشده
                    CmbxCmpMdl_Evap.Items.Add("6F-50.2")       ' تست نشده
                    CmbxCmpMdl_Evap.Items.Add("8GC-60.2")      ' تست نشده
                    CmbxCmpMdl_Evap.Items.Add("8FC-70.2")      ' تست نشده
                End If
                ' Unlike indexes 0 and 1, RBtnMee and RBtnIce share one condition here and get the
                ' same 24-entry list. Even if both were checked, the list is added only once.
                If RBtnMee.Checked = True Or RBtnIce.Checked = True Then
                    CmbxCmpMdl_Evap.Items.Add("2HC-1.2")
                    CmbxCmpMdl_Evap.Items.Add("2GC-2.2")
                    CmbxCmpMdl_Evap.Items.Add("2FC-3.2")
                    CmbxCmpMdl_Evap.Items.Add("2DC-3.2")
                    CmbxCmpMdl_Evap.Items.Add("2CC-4.2")       ' تست نشده
                    CmbxCmpMdl_Evap.Items.Add("4FC-5.2")
                    CmbxCmpMdl_Evap.Items.Add("4EC-6.2")
                    CmbxCmpMdl_Evap.Items.Add("4CC-6.2")
                    CmbxCmpMdl_Evap.Items.Add("4DC-7.2")
                    CmbxCmpMdl_Evap.Items.Add("4VCS-10.2")
                    CmbxCmpMdl_Evap.Items.Add("4PCS-10.2")  ' تست نشده
                    CmbxCmpMdl_Evap.Items.Add("4TCS-12.2")
                    CmbxCmpMdl_Evap.Items.Add("4PCS-15.2")  ' تست نشده
                    CmbxCmpMdl_Evap.Items.Add("4H-15.2")   '' تست نشده
                    CmbxCmpMdl_Evap.Items.Add("4NCS-20.2")
                    CmbxCmpMdl_Evap.Items.Add("4G-20.2")    '' تست نشده
                    CmbxCmpMdl_Evap.Items.Add("6J-22.2")    '' تست نشده
                    CmbxCmpMdl_Evap.Items.Add("4H-25.2")
                    CmbxCmpMdl_Evap.Items.Add("4G-30.2")
                    CmbxCmpMdl_Evap.Items.Add("6G-30.2")
                    CmbxCmpMdl_Evap.Items.Add("6H-35.2")       ' تست نشده
                    CmbxCmpMdl_Evap.Items.Add("6G-40.2")       ' تست نشده
                    CmbxCmpMdl_Evap.Items.Add("6F-40.2")       ''تست نشده
                    CmbxCmpMdl_Evap.Items.Add("6F-50.2")       ' تست نشده
                End If
                ' The same S-prefixed list as under index 0.
                If RBtnTun.Checked = True Then 'تونل
                    CmbxCmpMdl_Evap.Items.Add("S4G-12.2")  ' تست نشده
                    CmbxCmpMdl_Evap.Items.Add("S6J-16.2")  ' تست نشده
                    CmbxCmpMdl_Evap.Items.Add("S6H-20.2")  '' تست نشده
                    CmbxCmpMdl_Evap.Items.Add("S6G-25.2")  '' تست نشده
                    CmbxCmpMdl_Evap.Items.Add("S6F-30.2")  '' تست نشده
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' CheckedChanged is raised both when this button becomes checked and when it becomes
    ''' unchecked. The body matches RBtnBitzer_Evap_CheckedChanged and reads only current state, so
    ''' whichever of the two runs last leaves the same result.
    ''' </summary>
    Private Sub RBtnDWM_Evap_CheckedChanged(ByVal Sender As Object, ByVal E As System.EventArgs) Handles RBtnDWM_Evap.CheckedChanged
        ' Blanking the text drops a model picked from the other brand's list. The items themselves
        ' are only replaced on the next GotFocus of CmbxCmpMdl_Evap.
        CmbxCmpMdl_Evap.Text = ""
        ' Only index 1 is handled; at other indexes the buttons keep what the other handlers set.
        ' RBtnPain and RbtnWPain are not touched, so once the refrigerant handler has disabled
        ' them they stay disabled until CmbxRef leaves index 1.
        If CmbxRef.SelectedIndex = 1 And RBtnBitzer_Evap.Checked = True Then
            RBtnMee.Enabled = True
            RBtnIce.Enabled = True
        End If

        ' This runs after the RBtnBitzer_Evap test, so if both were checked the buttons end up
        ' disabled. Example: at index 1, switching to DWM makes the first test false and this one
        ' true, so RBtnMee and RBtnIce are disabled.
        If CmbxRef.SelectedIndex = 1 And RBtnDWM_Evap.Checked = True Then
            RBtnMee.Enabled = False
            RBtnIce.Enabled = False

        End If

    End Sub
    ''' <summary>
    ''' Same logic as RBtnDWM_Evap_CheckedChanged, so either handler alone brings RBtnMee and
    ''' RBtnIce in line with the current brand.
    ''' </summary>
    Private Sub RBtnBitzer_Evap_CheckedChanged(ByVal Sender As Object, ByVal E As System.EventArgs) Handles RBtnBitzer_Evap.CheckedChanged

        CmbxCmpMdl_Evap.Text = ""

        ' Example: at index 1, switching from DWM to RBtnBitzer_Evap re-enables RBtnMee and
        ' RBtnIce. RBtnTun, RBtnPain and RbtnWPain keep the disabled state the refrigerant handler
        ' gave them.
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
    ''' Enforces the tab-2 refrigerant rule, then resets the dependent model texts and option
    ''' buttons on every refrigerant change.
    ''' </summary>
    Private Sub CmbxRef_SelectedIndexChanged(ByVal Sender As Object, ByVal E As System.EventArgs) Handles CmbxRef.SelectedIndexChanged
        ' Assigning SelectedIndex = 0 raises this event again. In that nested call the guard fails
        ' because the index is now 0, so the texts are blanked and all five buttons enabled.
        ' Control then returns here to show the message and exit. Index -1 passes the guard
        ' because it is not above 0.
        If Tab.SelectedIndex = 2 And CmbxRef.SelectedIndex > 0 Then
            CmbxRef.SelectedIndex = 0
            ' MsgBoxRtlReading lays the dialog text out right to left.
            MsgBox("Selection is Possible only with R-22", MsgBoxStyle.MsgBoxRtlReading, "انتخاب مبرد")
            Exit Sub
        End If
        ' All three model texts are blanked because model strings depend on the refrigerant index;
        ' the evaporator lists above, for example, switch to X-suffixed names.
        CmbxCmpMdl_Evap.Text = ""
        CmbxCompMdl_Cond.Text = ""
        CmbxWComp.Text = ""
        ' At index 1 RBtnTun is always disabled, while the other four are disabled only when
        ' RBtnDWM_Evap is checked. With RBtnBitzer_Evap checked they keep their previous state.
        If CmbxRef.SelectedIndex = 1 Then
            RBtnTun.Enabled = False
            If RBtnDWM_Evap.Checked = True Then
                RBtnMee.Enabled = False
                RBtnIce.Enabled = False
                RBtnPain.Enabled = False
                RbtnWPain.Enabled = False
            End If
        Else
            ' Any other index, including 0, 2 and -1 when nothing is selected, enables all five
            ' buttons, undoing every restriction that index 1 set.
            RBtnTun.Enabled = True
            RBtnMee.Enabled = True
            RBtnIce.Enabled = True
            RBtnPain.Enabled = True
            RbtnWPain.Enabled = True
        End If
    End Sub
End Class
