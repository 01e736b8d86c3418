''' <summary>
''' Checks that the start page's language links switch its texts and route BtnEvapC: after
''' LinkLabel2 it hides the page and opens FrmUnitEN on tab 0; after FrmUnitEN closes and LinkLabel1
''' is clicked, it opens FrmUnit on tab 0.
''' </summary>
Public Class StartPageTests

    <Fact>
    Public Sub LanguageLinksPickTheFormThatTheEvaporatorButtonOpens()
        Run(Sub()
                Dim p1 = App.FrmP1
                p1.Show()
                Click(p1.LinkLabel2)
                Assert.Equal("Evaporator", p1.BtnEvapC.Text)
                Click(p1.BtnEvapC)
                Assert.False(p1.Visible)
                Assert.True(App.FrmUnitEN.Visible)
                Assert.Equal(0, App.FrmUnitEN.Tab.SelectedIndex)
                Assert.False(App.FrmUnit.Visible)

                App.FrmUnitEN.Close()
                p1.Show()
                Click(p1.LinkLabel1)
                Assert.Equal("اواپراتور", p1.BtnEvapC.Text)
                Click(p1.BtnEvapC)
                Assert.True(App.FrmUnit.Visible)
                Assert.Equal(0, App.FrmUnit.Tab.SelectedIndex)
            End Sub)
    End Sub

End Class
