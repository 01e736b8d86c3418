Imports Cyrerio

''' <summary>
''' What follows a selection on the results form: the info panels (Inf1), the client's details,
''' the print sheet and About.
''' </summary>
Public Class ResultsTests

    ''' <summary>Persian evaporators by calculation: HCE-425, HCE-434, HCE-518, HCE-519.</summary>
    Private Shared Function PersianEvaporators() As FrmJavab
        ' Each search starts from the start page. BtnEvap opens FrmCalc, whose three inputs (10,
        ' -10, 8) are set before its BtnEvap reads them.
        App.FrmP1.Show()
        Click(App.FrmP1.BtnEvap)
        App.FrmCalc.TxtCapEvap.Text = "10" : App.FrmCalc.TxtTEvap.Text = "-10" : App.FrmCalc.TxtDTEvap.Text = "8"
        Click(App.FrmCalc.BtnEvap)
        Return App.FrmJavab
    End Function

    ''' <summary>English evaporators by calculation: HCE-425, HCE-434, HCE-518, HCE-519.</summary>
    Private Shared Function EnglishEvaporators() As FrmJavabEN
        App.FrmP1.Show()
        ' LinkLabel2 switches the start page to English first, so BtnEvap opens FrmCalcEN and the
        ' search fills FrmJavabEN.
        Click(App.FrmP1.LinkLabel2)
        Click(App.FrmP1.BtnEvap)
        App.FrmCalcEN.TxtCapEvap.Text = "10" : App.FrmCalcEN.TxtTEvap.Text = "-10" : App.FrmCalcEN.TxtDTEvap.Text = "8"
        Click(App.FrmCalcEN.BtnEvap)
        Return App.FrmJavabEN
    End Function

    <Fact>
    Public Sub PersianEvaporatorPanelShowsTheLinesOfItsModels()
        ' A catalogue line is a letter, the model number, then ten fields in the order of the
        ' panel's columns. row2 belongs to HCE-434 in row 2, and row4 to HCE-519 in row 4.
        Dim row2 = {"t", "h", "1.2", "150", "220", "900", "4.5", "38", "5/8", "7/8"}
        Dim row4 = {"t4", "h4", "2.4", "300", "380", "1800", "9", "61", "7/8", "1 1/8"}
        ' WithLines wraps Run, so ModelInf.txt is restored only after the test thread has ended,
        ' and also when the test fails.
        WithLines({"E;434;" & String.Join(";", row2), "E;519;" & String.Join(";", row4)},
            Sub() Run(Sub()
                          Dim results = PersianEvaporators()
                          Dim before = results.LblET1.Text
                          Click(results.BtnInf)
                          Assert.True(results.PanelInfEvap.Visible)
                          Dim columns = {"LblET", "LblEH", "Lbli", "LblEFP", "LblDV", "LblDP", "LblEV", "LblEW", "LblEin", "LblEout"}
                          ' Label names join the column and the row number: "LblET" & 2 is LblET2,
                          ' which must read "t", and LblEout4 must read "1 1/8".
                          Assert.Equal(row2, columns.Select(Function(c) CStr(Ctl(results, c & 2).Text)))
                          Assert.Equal(row4, columns.Select(Function(c) CStr(Ctl(results, c & 4).Text)))
                          ' Row 1 got no appended line, and its label must not change when the
                          ' panel opens.
                          Assert.Equal(before, results.LblET1.Text)
                      End Sub))
    End Sub

    <Fact>
    Public Sub EnglishWaterCooledPanelShowsTheLinesOfItsModels()
        Dim row2 = {"25", "12", "1 1/2", "1/2", "7/8", "1 3/8", "3/8", "180"}
        ' Only the last field of the 3050 line is asserted, which shows that this line's data
        ' lands in row 4.
        WithLines({"W;2540;" & String.Join(";", row2), "W;3050;o;d;a;t;ro;ri;r;w4"},
            Sub() Run(Sub()
                          App.FrmP1.Show()
                          Click(App.FrmP1.LinkLabel2)
                          Click(App.FrmP1.BtnWCond)
                          ' These inputs give models numbered 2540 and 3050 in rows 2 and 4,
                          ' matching the two appended lines.
                          App.FrmCalcEN.TxtWCap.Text = "40" : App.FrmCalcEN.TxtTAb.Text = "30" : App.FrmCalcEN.AbSakht.Checked = True
                          Click(App.FrmCalcEN.BtnWCond)
                          Dim results = App.FrmJavabEN
                          Dim before = results.LblOft1.Text
                          Click(results.BtnInf)
                          Assert.True(results.PanelInfWCond.Visible)
                          Dim columns = {"LblOft", "LblDebi", "LblAb", "LblTakh", "LblRefO", "LblRefi", "LblRot", "LblW"}
                          Assert.Equal(row2, columns.Select(Function(c) CStr(Ctl(results, c & 2).Text)))
                          Assert.Equal("w4", results.LblW4.Text)
                          Assert.Equal(before, results.LblOft1.Text)
                      End Sub))
    End Sub

    <Fact>
    Public Sub PersianSheetOfTheSecondAirCooledModelPrintsAPage()
        ' The 4445 line's fields reach the sheet with units added: 450 gives "450 W" in TxtF2,
        ' 1400 gives "1400 rpm" in TxtF4, then 2.1 A, 3.5 lit and 65 kg, and the last two fields
        ' reversed, with 5/8 in TxtW4 and 7/8 in TxtW5.
        WithLines({"C;4445;2;450;1400;2.1;3.5;65;7/8;5/8"},
            Sub() Run(Sub()
                          App.FrmP1.Show()
                          Click(App.FrmP1.BtnACond)
                          App.FrmCalc.TxtCapCond.Text = "20" : App.FrmCalc.TxtDTCond.Text = "11"
                          Click(App.FrmCalc.BtnCond)
                          Click(App.FrmJavab.BtnInf)
                          Click(App.FrmJavab.PrintToolStripMenuItem)
                          ' Rbtn2 on FrmPP picks the second results row, HCS-4445, for the sheet.
                          App.FrmPP.Rbtn2.Checked = True
                          Click(App.FrmPP.BtnPrint)
                          Dim sheet = App.FrmPrint
                          Assert.True(sheet.Visible)
                          Assert.Equal("HCS-4445", sheet.LblMdl.Text)
                          ' The capacity is copied from TxtCap2 with " kW" appended, so it follows
                          ' the search result.
                          Assert.Equal(App.FrmJavab.TxtCap2.Text & " kW", sheet.TxtU1.Text)
                          Assert.Equal({"450 W", "2.1 A", "1400 rpm"}, {sheet.TxtF2.Text, sheet.TxtF3.Text, sheet.TxtF4.Text})
                          Assert.Equal({"65 kg", "3.5 lit", "5/8 inch", "7/8 inch"}, {sheet.TxtU5.Text, sheet.TxtW2.Text, sheet.TxtW4.Text, sheet.TxtW5.Text})
                          ' The size is read before Button1 hides the sheet.
                          Dim size = sheet.Size
                          ' Button1 writes the page to this path, which is then opened as a
                          ' bitmap; a new temp name gives each run its own file.
                          sheet.Pif.PrintFileName = IO.Path.GetTempFileName()
                          Click(sheet.Button1)
                          Assert.False(sheet.Visible)
                          Using page As New Bitmap(sheet.Pif.PrintFileName)
                              ' The page is the form's size plus 20 in width and 100 in height: an
                              ' 800 by 600 form gives 820 by 700.
                              Assert.Equal(New Size(size.Width + 20, size.Height + 100), page.Size)
                              Assert.True(Inked(page))
                          End Using
                      End Sub))
    End Sub

    <Fact>
    Public Sub EnglishSheetOfTheSecondEvaporatorPrintsTheScrollableArea()
        Run(Sub()
                Dim results = EnglishEvaporators()
                Click(results.PrintToolStripMenuItem)
                App.FrmPPEN.Rbtn2.Checked = True
                Click(App.FrmPPEN.BtnPrint)
                Dim sheet = App.FrmPrintEN
                ' Rbtn2 again picks row 2, here HCE-434 from the English calculation.
                Assert.Equal("HCE-434", sheet.LblMdl.Text)
                Assert.Equal("12.8 kW", sheet.TxtU1.Text)
                Assert.Equal("6.5 mm", sheet.TxtU2.Text)
                ' Here the page follows DisplayRectangle, the scrollable area, which can exceed
                ' the form's visible size.
                Dim area = sheet.DisplayRectangle.Size
                sheet.Pif.PrintFileName = IO.Path.GetTempFileName()
                Click(sheet.Button1)
                Using page As New Bitmap(sheet.Pif.PrintFileName)
                    Assert.Equal(New Size(area.Width + 20, area.Height + 100), page.Size)
                    Assert.True(Inked(page))
                End Using
            End Sub)
    End Sub

    ''' <summary>True when the page holds dark pixels (text, lines), not only background.</summary>
    Private Shared Function Inked(ByVal page As Bitmap) As Boolean
        ' Both loops step by 2, so a quarter of the pixels are read. The first pixel with
        ' brightness under 0.3, on the 0 to 1 scale, ends the search, and a page with none returns
        ' False.
        For y As Integer = 0 To page.Height - 1 Step 2
            For x As Integer = 0 To page.Width - 1 Step 2
                If page.GetPixel(x, y).GetBrightness() < 0.3 Then Return True
            Next
        Next
        Return False
    End Function

    <Fact>
    Public Sub PersianClientDetailsAndDateReachTheSheet()
        Run(Sub()
                Dim results = PersianEvaporators()
                Click(results.ClientInformationToolStripMenuItem)
                Dim inf = App.FrmInf
                Assert.True(inf.Visible)
                ' BtnOk hides FrmInf, and the five fields must reach the sheet printed from row 1
                ' in the same order.
                inf.TxtP1.Text = "کارفرما" : inf.TxtP2.Text = "تهران" : inf.TxtP3.Text = "021" : inf.TxtP4.Text = "022" : inf.TxtP5.Text = "خیابان"
                Click(inf.BtnOk)
                Assert.False(inf.Visible)
                Click(results.PrintToolStripMenuItem)
                App.FrmPP.Rbtn1.Checked = True
                Click(App.FrmPP.BtnPrint)
                Dim sheet = App.FrmPrint
                Assert.Equal({"کارفرما", "تهران", "021", "022", "خیابان"}, {sheet.TxtP1.Text, sheet.TxtP2.Text, sheet.TxtP3.Text, sheet.TxtP4.Text, sheet.TxtP5.Text})
                ' The expected date is built with the same pattern at run time; "/" in it stands
                ' for the current culture's date separator.
                Assert.Equal(Format(Today, "yyyy/MM/dd"), sheet.TxtDate.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub EnglishClientDetailsAndDateReachTheSheet()
        Run(Sub()
                Dim results = EnglishEvaporators()
                Click(results.ClientInformationToolStripMenuItem)
                Dim inf = App.FrmInfEN
                inf.TxtP1.Text = "Client" : inf.TxtP2.Text = "City" : inf.TxtP3.Text = "1" : inf.TxtP4.Text = "2" : inf.TxtP5.Text = "Street"
                Click(inf.BtnOk)
                Click(results.PrintToolStripMenuItem)
                App.FrmPPEN.Rbtn1.Checked = True
                Click(App.FrmPPEN.BtnPrint)
                Dim sheet = App.FrmPrintEN
                Assert.Equal({"Client", "City", "1", "2", "Street"}, {sheet.TxtP1.Text, sheet.TxtP2.Text, sheet.TxtP3.Text, sheet.TxtP4.Text, sheet.TxtP5.Text})
                Assert.Equal(Format(Today, "yyyy/MM/dd"), sheet.TxtDate.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub AboutOpensFromTheHelpMenuWithTheProgramsName()
        Run(Sub()
                Dim unit = App.FrmUnit
                unit.Show()
                ' ToolStripMenuItem8 on FrmUnit is the menu item that opens About.
                Click(unit.ToolStripMenuItem8)
                Assert.True(App.About.Visible)
                ' The name that the program reports of itself (under the test runner, the runner's).
                Dim info = Global.Cyrerio.My.MyProject.Application.Info
                Assert.Equal(info.ProductName, App.About.LblName.Text)
                Assert.Equal("Version " & info.Version.ToString(), App.About.LblVersion.Text)
                Click(App.About.BtnOk)
                Assert.False(App.About.Visible)
            End Sub)
    End Sub

End Class
