''' <summary>
''' Selection by calculation (FrmCalc, FrmCalcEN), opened from the start page as a user does.
''' </summary>
Public Class CalculationTests

    ''' <summary>
    ''' Open shows the start page and, for English, clicks LinkLabel2 before the named start-page
    ''' button. It then returns the calculation form of that language, which the test expects the
    ''' button click to have shown.
    ''' </summary>
    Private Shared Function Open(ByVal english As Boolean, ByVal button As String) As Form
        Dim p1 = App.FrmP1
        p1.Show()
        If english Then Click(p1.LinkLabel2)
        Click(Ctl(p1, button))
        If english Then Return App.FrmCalcEN
        Return App.FrmCalc
    End Function

    ''' <summary>
    ''' Results returns FrmJavabEN or FrmJavab to match the language, so each Theory checks either
    ''' results panel with one body.
    ''' </summary>
    Private Shared Function Results(ByVal english As Boolean) As Form
        If english Then Return App.FrmJavabEN
        Return App.FrmJavab
    End Function

    ''' <summary>
    ''' The start page leaves the unit at kW. A duty of 10 with TEvap -10 and ΔT 8 lists four
    ''' models, whose capacities are compared as the text shown. Said stays empty because nothing is
    ''' reported.
    ''' </summary>
    <Fact>
    Public Sub PersianEvaporatorUsesTheUnitThatTheStartPageSets()
        Run(Sub()
                Dim calc = CType(Open(False, "BtnEvap"), Global.Cyrerio.FrmCalc)
                Assert.Equal("kW", calc.CmbxEkW.Text)
                calc.TxtCapEvap.Text = "10" : calc.TxtTEvap.Text = "-10" : calc.TxtDTEvap.Text = "8"
                Click(calc.BtnEvap)
                Assert.Equal({"HCE-425", "HCE-434", "HCE-518", "HCE-519"}, Rows(App.FrmJavab, "TxtMdl"))
                Assert.Equal({"11", "12.8", "10.5", "12.9"}, Rows(App.FrmJavab, "TxtCap"))
                Assert.Empty(Said)
            End Sub)
    End Sub

    ''' <summary>
    ''' The first search, with 40, fills the rows with other models, which proves the second search
    ''' replaces them. With unit index 1, 8600 kcal/h is 10 kW at about 860 kcal/h per kW. So it
    ''' must give the same four rows as the first test, and Txt1 shows the duty back in kW.
    ''' </summary>
    <Fact>
    Public Sub EnglishEvaporatorInKcalReplacesTheRowsOfAnEarlierSearch()
        Run(Sub()
                Dim calc = CType(Open(True, "BtnEvap"), Global.Cyrerio.FrmCalcEN)
                calc.TxtCapEvap.Text = "40" : calc.TxtTEvap.Text = "-10" : calc.TxtDTEvap.Text = "8"
                Click(calc.BtnEvap)
                Assert.NotEqual("HCE-425", App.FrmJavabEN.TxtMdl1.Text)
                calc.CmbxEkW.SelectedIndex = 1
                calc.TxtCapEvap.Text = "8600"
                Click(calc.BtnEvap)
                Assert.Equal({"HCE-425", "HCE-434", "HCE-518", "HCE-519"}, Rows(App.FrmJavabEN, "TxtMdl"))
                Assert.Equal({"11", "12.8", "10.5", "12.9"}, Rows(App.FrmJavabEN, "TxtCap"))
                Assert.Equal(" 10 kW", App.FrmJavabEN.Txt1.Text)
            End Sub)
    End Sub

    ''' <summary>
    ''' The same search as the first test, run under de-DE, must keep every decimal and write it
    ''' with the culture's comma, as in 12,8 instead of 12.8.
    ''' </summary>
    <Fact>
    Public Sub PersianEvaporatorKeepsTheDecimalsWhereTheDecimalSeparatorIsAComma()
        Run(Sub()
                ' The culture is set before Open, so the forms are built and searched under it.
                Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
                Dim calc = CType(Open(False, "BtnEvap"), Global.Cyrerio.FrmCalc)
                calc.TxtCapEvap.Text = "10" : calc.TxtTEvap.Text = "-10" : calc.TxtDTEvap.Text = "8"
                Click(calc.BtnEvap)
                Assert.Equal({"11", "12,8", "10,5", "12,9"}, Rows(App.FrmJavab, "TxtCap"))
            End Sub)
    End Sub

    ''' <summary>
    ''' Both languages must list the same three models for 20 at ΔT 11. Rows gives "" for an
    ''' unfilled fourth row, so fewer than four matches end in empty strings.
    ''' </summary>
    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub AirCooledCondenser(ByVal english As Boolean)
        Run(Sub()
                Dim calc = Open(english, "BtnACond")
                Ctl(calc, "TxtCapCond").Text = "20" : Ctl(calc, "TxtDTCond").Text = "11"
                Click(Ctl(calc, "BtnCond"))
                Assert.Equal({"HCS-4440", "HCS-4445", "HCS-5260", ""}, Rows(Results(english), "TxtMdl"))
            End Sub)
    End Sub

    ''' <summary>
    ''' At ΔT 15 a duty of 75 must list HCS-5370 first and HCS-5465 second, leaving two rows empty.
    ''' </summary>
    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub AirCooledCondenserAtDeltaT15RatesHCS5370ByItsListedCapacity(ByVal english As Boolean)
        Run(Sub()
                Dim calc = Open(english, "BtnACond")
                Ctl(calc, "TxtCapCond").Text = "75" : Ctl(calc, "TxtDTCond").Text = "15"
                Click(Ctl(calc, "BtnCond"))
                Assert.Equal({"HCS-5370", "HCS-5465", "", ""}, Rows(Results(english), "TxtMdl"))
            End Sub)
    End Sub

    ''' <summary>
    ''' Clicking the refrigerant combo on the water-cooled panel reports exactly one message and
    ''' leaves R-22 selected. A search for 25 with water at 30 then still lists two models.
    ''' </summary>
    <Fact>
    Public Sub PersianWaterCooledCondenserKeepsR22WhenTheRefrigerantIsClicked()
        Run(Sub()
                Dim calc = CType(Open(False, "BtnWCond"), Global.Cyrerio.FrmCalc)
                Click(calc.CmbxRef)
                Assert.Equal({"انتخاب کندانسور آبی تنها با مبرد R-22 امکان پذیر می باشد."}, Said)
                Assert.Equal("R-22", calc.CmbxRef.SelectedItem)
                calc.TxtWCap.Text = "25" : calc.TxtTAb.Text = "30"
                Click(calc.BtnWCond)
                Assert.Equal({"HCW-730", "HCW-740", "", ""}, Rows(App.FrmJavab, "TxtMdl"))
            End Sub)
    End Sub

    ''' <summary>
    ''' With AbSakht checked, a search for 40 and 30 lists four models, and Txt3 on the results
    ''' panel reads Hard Water.
    ''' </summary>
    <Fact>
    Public Sub EnglishWaterCooledCondenserWithHardWater()
        Run(Sub()
                Dim calc = CType(Open(True, "BtnWCond"), Global.Cyrerio.FrmCalcEN)
                calc.TxtWCap.Text = "40" : calc.TxtTAb.Text = "30" : calc.AbSakht.Checked = True
                Click(calc.BtnWCond)
                Assert.Equal({"HCW-2040", "HCW-2540", "HCW-2550", "HCW-3050"}, Rows(App.FrmJavabEN, "TxtMdl"))
                Assert.Equal("Hard Water", App.FrmJavabEN.Txt3.Text)
            End Sub)
    End Sub

    ''' <summary>
    ''' Each bad input is a separate click that adds one message: a missing capacity, ΔT 11, and an
    ''' inlet water temperature of 45 and then 15. A count of 4 proves one message per click, and
    ''' FrmJavab never opens.
    ''' </summary>
    <Fact>
    Public Sub MistakesAreToldAndLeaveTheResultsAlone()
        Run(Sub()
                Dim calc = CType(Open(False, "BtnEvap"), Global.Cyrerio.FrmCalc)
                calc.TxtTEvap.Text = "-10" : calc.TxtDTEvap.Text = "8"
                Click(calc.BtnEvap)
                Assert.Equal({"لطفاً ظرفیت مورد نظر را وارد نمایید."}, Said)
                calc.TxtCapEvap.Text = "10" : calc.TxtDTEvap.Text = "11"
                Click(calc.BtnEvap)
                ' Said keeps every earlier message, so only the last one belongs to this click.
                Assert.Equal("ΔT انتخابی باید عددی بین 5 و 10 باشد.", Said.Last())
                ' The water-cooled fields and button are used on the same form that the evaporator
                ' button opened.
                calc.TxtWCap.Text = "25" : calc.TxtTAb.Text = "45"
                Click(calc.BtnWCond)
                Assert.Equal("دمای آب ورودی باید در بازه 25 تا 36 باشد. ", Said.Last())
                calc.TxtTAb.Text = "15"
                Click(calc.BtnWCond)
                Assert.Equal("دمای آب ورودی باید در بازه 25 تا 36 باشد. ", Said.Last())
                Assert.Equal(4, Said.Count)
                Assert.False(App.FrmJavab.Visible)
            End Sub)
    End Sub

    ''' <summary>
    ''' SelectedIndex -1 clears the refrigerant. The search must then stop with that language's
    ''' single message and keep the results panel hidden.
    ''' </summary>
    <Theory>
    <InlineData(False, "لطفاً مبرد را انتخاب نمایید.")>
    <InlineData(True, "Please Select the Refrigerant")>
    Public Sub NoRefrigerantIsAskedForBeforeTheSearch(ByVal english As Boolean, ByVal message As String)
        Run(Sub()
                Dim calc = Open(english, "BtnEvap")
                Ctl(calc, "TxtCapEvap").Text = "10" : Ctl(calc, "TxtTEvap").Text = "-10" : Ctl(calc, "TxtDTEvap").Text = "8"
                Ctl(calc, "CmbxRef").SelectedIndex = -1
                Click(Ctl(calc, "BtnEvap"))
                Assert.Equal({message}, Said)
                Assert.False(Results(english).Visible)
            End Sub)
    End Sub

    ''' <summary>
    ''' BtnCond_Jav on the evaporator results hides them and shows the calculation form again. Its
    ''' Panel2 takes the air-cooled colour that ModelInf.Fill reads as C. PnlCond at child index 0
    ''' sits on top of the z-order, and BtnEnt then offers the evaporator.
    ''' </summary>
    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub CondenserSelectionFromAnEvaporatorResultOpensTheCondenserPanel(ByVal english As Boolean)
        Run(Sub()
                Dim calc = Open(english, "BtnEvap")
                Ctl(calc, "TxtCapEvap").Text = "10" : Ctl(calc, "TxtTEvap").Text = "-10" : Ctl(calc, "TxtDTEvap").Text = "8"
                Click(Ctl(calc, "BtnEvap"))
                Dim answer = Results(english)
                Click(Ctl(answer, "BtnCond_Jav"))
                Assert.False(answer.Visible)
                Assert.True(calc.Visible)
                Dim panel2 As Control = Ctl(calc, "SplitContainer1").Panel2
                Assert.Equal(Color.FromArgb(234, 226, 235), panel2.BackColor)
                Dim pnlCond As Control = Ctl(calc, "PnlCond")
                Assert.Equal(0, pnlCond.Parent.Controls.GetChildIndex(pnlCond))
                Assert.Equal(If(english, "Evaporator", "انتخاب اواپراتور"), Ctl(calc, "BtnEnt").Text)
            End Sub)
    End Sub

End Class
