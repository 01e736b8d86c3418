Imports Cyrerio

''' <summary>
''' Selection by compressor (FrmUnit, FrmUnitEN), opened from the start page on the tab of the
''' button a user presses.
''' </summary>
Public Class CompressorTests

    ''' <summary>
    ''' Shows the start page with no language link clicked, clicks the named button and returns the
    ''' default FrmUnit instance, the same object the program's own code opened.
    ''' </summary>
    Private Shared Function Persian(ByVal button As String) As FrmUnit
        App.FrmP1.Show()
        Click(Ctl(App.FrmP1, button))
        Return App.FrmUnit
    End Function

    ''' <summary>
    ''' Works like Persian, but LinkLabel2 is clicked first. As StartPageTests checks, that click
    ''' makes the start page's buttons open FrmUnitEN, which is returned.
    ''' </summary>
    Private Shared Function English(ByVal button As String) As FrmUnitEN
        App.FrmP1.Show()
        Click(App.FrmP1.LinkLabel2)
        Click(Ctl(App.FrmP1, button))
        Return App.FrmUnitEN
    End Function

    <Fact>
    Public Sub PersianEvaporatorForADairyRoom()
        ' Run executes the steps on a fresh STA thread, so every default form here is new, and
        ' each message box is closed with its text kept in Said.
        Run(Sub()
                Dim unit = Persian("BtnEvapC")
                Assert.Equal(0, unit.Tab.SelectedIndex)
                unit.RBtnDai.Checked = True : unit.RBtnSard.Checked = True
                ' Choose raises OnGotFocus before picking, because the compressor list is only
                ' filled when the box gets the focus; it then asserts that the box shows the item.
                Choose(unit.CmbxCmpMdl_Evap, "DLL-401")
                unit.CmbxEvapNo_Evap.SelectedItem = "2"
                Click(unit.BtnEvap_Evap)
                Assert.Equal({"HCA-321", "HCA-330", "HCA-415", "HCA-423"}, Rows(App.FrmJavab, "TxtMdl"))
                Assert.Equal({"2", "2", "2", "2"}, Rows(App.FrmJavab, "TxtNo"))
            End Sub)
    End Sub

    <Fact>
    Public Sub EnglishEvaporatorForADairyRoom()
        Run(Sub()
                Dim unit = English("BtnEvapC")
                unit.RBtnDai.Checked = True : unit.RBtnMid.Checked = True
                Choose(unit.CmbxCmpMdl_Evap, "D3SC-1000")
                unit.CmbxEvapNo_Evap.SelectedItem = "1"
                Click(unit.BtnEvap_Evap)
                Assert.Equal({"HCA-528", "HCA-529", "HCA-6110", "HCA-6111"}, Rows(App.FrmJavabEN, "TxtMdl"))
                ' Here the TxtCap column is checked too: each model carries its own capacity, e.g.
                ' HCA-528 shows 24.
                Assert.Equal({"24", "28.7", "22.8", "27.8"}, Rows(App.FrmJavabEN, "TxtCap"))
            End Sub)
    End Sub

    ''' <summary>
    ''' Runs once per language. Controls are reached by name through Ctl, so one body drives FrmUnit
    ''' and FrmUnitEN alike, and both must give the same two matches, leaving rows 3 and 4 empty.
    ''' </summary>
    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub IceCreamWithR404AAndBitzerRatesTheCompressorsOwnLine(ByVal inEnglish As Boolean)
        Run(Sub()
                ' CType gives both branches of If the type Form; without it, If finds no widening
                ' between FrmUnitEN and FrmUnit.
                Dim unit As Form = If(inEnglish, CType(English("BtnEvapC"), Form), Persian("BtnEvapC"))
                Ctl(unit, "RBtnIce").Checked = True : Ctl(unit, "RBtnMid").Checked = True
                Ctl(unit, "CmbxRef").SelectedIndex = 2 : Ctl(unit, "RBtnBitzer_Evap").Checked = True
                Choose(Ctl(unit, "CmbxCmpMdl_Evap"), "4PCS-10.2")
                Ctl(unit, "CmbxEvapNo_Evap").SelectedItem = "1"
                Click(Ctl(unit, "BtnEvap_Evap"))
                Dim results As Form = If(inEnglish, CType(App.FrmJavabEN, Form), App.FrmJavab)
                Assert.Equal({"HCF-435", "HCF-527", "", ""}, Rows(results, "TxtMdl"))
            End Sub)
    End Sub

    ''' <summary>
    ''' The index of CmbxCmpNo decides the list: index 0 yields three models, compared with Take(3)
    ''' on the first three rows, and index 1 a single model in row 1; the second click replaces the
    ''' first results.
    ''' </summary>
    <Fact>
    Public Sub BlastFreezerGivesTheFixedListOfItsCompressorCount()
        Run(Sub()
                Dim unit = Persian("BtnEvapC")
                unit.RBtnTun.Checked = True
                Choose(unit.CmbxCmpMdl_Evap, "D6TH-2000")
                unit.CmbxCmpNo.SelectedIndex = 0
                Click(unit.BtnEvap_Evap)
                Assert.Equal({"HCT-539", "HCT-6210", "HICT-536"}, Rows(App.FrmJavab, "TxtMdl").Take(3))
                Assert.Equal({"15.2", "16", "16.8"}, Rows(App.FrmJavab, "TxtCap").Take(3))
                unit.CmbxCmpNo.SelectedIndex = 1
                Click(unit.BtnEvap_Evap)
                Assert.Equal("HTC-2C2-363", App.FrmJavab.TxtMdl1.Text)
                Assert.Equal("32", App.FrmJavab.TxtCap1.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub PersianAirCooledCondenserAndASecondSearchReplacesTheRows()
        Run(Sub()
                Dim unit = Persian("BtnACondC")
                Assert.Equal(1, unit.Tab.SelectedIndex)
                unit.RBtnSard_Cond.Checked = True
                Choose(unit.CmbxCompMdl_Cond, "D3SC-1000")
                Click(unit.BtnCond)
                ' Proves that row 1 does not already hold HCS-4135 after the first search, so the
                ' next assertion shows that the second search rewrote the rows rather than left
                ' them over.
                Assert.NotEqual("HCS-4135", App.FrmJavab.TxtMdl1.Text)
                Choose(unit.CmbxCompMdl_Cond, "DKSJ-150")
                Click(unit.BtnCond)
                Assert.Equal({"HCS-4135", "HCS-4140", "", ""}, Rows(App.FrmJavab, "TxtMdl"))
                ' Below zero a condenser needs 3% above the heat rejection (63.1) in every search:
                ' HCS-5460's 64.5 falls short.
                unit.RBtnPain.Checked = True
                Choose(unit.CmbxCompMdl_Cond, "D6DH-3500")
                Click(unit.BtnCond)
                Assert.Equal({"HCS-5370", "HCS-5465", "", ""}, Rows(App.FrmJavab, "TxtMdl"))
            End Sub)
    End Sub

    <Fact>
    Public Sub EnglishAirCooledCondenserWithR134a()
        Run(Sub()
                Dim unit = English("BtnACondC")
                unit.CmbxRef.SelectedIndex = 1 : unit.RBtnMid_Cond.Checked = True
                Choose(unit.CmbxCompMdl_Cond, "DLL-30X")
                Click(unit.BtnCond)
                Assert.Equal({"HCS-4145", "HCS-4235", "HCS-5155", ""}, Rows(App.FrmJavabEN, "TxtMdl"))
                ' The refrigerant goes back to index 0 with RBtnPain and RBtnSard_Cond, as in the
                ' Persian test's last search, and D6DH-3500 must give the same two models there.
                unit.CmbxRef.SelectedIndex = 0 : unit.RBtnPain.Checked = True : unit.RBtnSard_Cond.Checked = True
                Choose(unit.CmbxCompMdl_Cond, "D6DH-3500")
                Click(unit.BtnCond)
                Assert.Equal({"HCS-5370", "HCS-5465", "", ""}, Rows(App.FrmJavabEN, "TxtMdl"))
            End Sub)
    End Sub

    <Fact>
    Public Sub PersianWaterCooledCondenserKeepsR22WhenTheRefrigerantIsClicked()
        Run(Sub()
                Dim unit = Persian("BtnWCondC")
                Assert.Equal(2, unit.Tab.SelectedIndex)
                ' Calls the control's protected OnMouseClick directly, raising MouseClick as a
                ' left click at (5, 5) would, without moving the mouse.
                Invoke(unit.CmbxRef, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
                ' Said holds the closed message boxes' texts in order, so this is the first and
                ' only box so far.
                Assert.Equal({"انتخاب کندانسور آبی تنها با مبرد R-22 امکان پذیر می باشد."}, Said)
                Assert.Equal("R-22", unit.CmbxRef.SelectedItem)
                unit.CmbxRef.SelectedIndex = 1
                ' Changing the index raised exactly one more message box, and the selection is put
                ' back to R-22.
                Assert.Equal(2, Said.Count)
                Assert.Equal("R-22", unit.CmbxRef.SelectedItem)
                unit.RbtnWBitz.Checked = True : unit.RbtnWPain.Checked = True
                unit.AbRud.Checked = True : unit.RbtnSteel.Checked = True
                Choose(unit.CmbxWComp, "4G-20.2")
                Choose(unit.CmbxTAb, "27")
                Click(unit.BtnWCond)
                Assert.Equal({"HCW-2035", "HCW-2535", "", ""}, Rows(App.FrmJavab, "TxtMdl"))
            End Sub)
    End Sub

    <Fact>
    Public Sub EnglishWaterCooledCondenserSwitchingTheMaker()
        Run(Sub()
                Dim unit = English("BtnWCondC")
                Choose(unit.CmbxWComp, "D3SC-1000")
                unit.RbtnWBitz.Checked = True
                ' Checking RbtnWBitz clears the compressor chosen before, so Choose below must
                ' pick again from the rebuilt list.
                Assert.Equal("", unit.CmbxWComp.Text)
                unit.LBHava.SetItemChecked(1, False) : unit.LBHava.SetItemChecked(4, True)
                unit.AbRud.Checked = True
                Choose(unit.CmbxWComp, "4H-25.2")
                Choose(unit.CmbxTAb, "34")
                Click(unit.BtnWCond)
                Assert.Equal({"HCW-5050", "HCW-6050", "", ""}, Rows(App.FrmJavabEN, "TxtMdl"))
                Assert.Equal("Application Condition:", App.FrmJavabEN.Label2.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub AClickOnAZoneLeavesThatZoneAloneTicked()
        Run(Sub()
                Dim unit = Persian("BtnWCondC")
                ' As a click does: the zone is selected and ticked, then Click is raised.
                unit.LBHava.SelectedIndex = 4 : unit.LBHava.SetItemChecked(4, True)
                ' Only Click is raised here; the handler must untick every other zone, so that
                ' index 4 alone remains in CheckedIndices.
                Click(unit.LBHava)
                Assert.Equal({4}, unit.LBHava.CheckedIndices.Cast(Of Integer)())
            End Sub)
    End Sub

    <Fact>
    Public Sub NoCompressorIsToldAndOpensNoResults()
        Run(Sub()
                Dim unit = Persian("BtnEvapC")
                Click(unit.BtnEvap_Evap)
                Assert.Equal({"لطفاً ابتدا کمپرسور مورد نظر را انتخاب نمایید"}, Said)
                Choose(unit.CmbxCmpMdl_Evap, "DLL-401")
                ' An index of -1 clears the evaporator count, so the second click reaches the
                ' count check and shows its message instead of searching.
                unit.CmbxEvapNo_Evap.SelectedIndex = -1
                Click(unit.BtnEvap_Evap)
                Assert.Equal("لطفاً تعداد اواپراتور را انتخاب نمایید", Said.Last())
                ' Reading App.FrmJavab creates the default instance if none exists, so its Visible
                ' flag, not its existence, shows that no search ran.
                Assert.False(App.FrmJavab.Visible)
            End Sub)
    End Sub

End Class
