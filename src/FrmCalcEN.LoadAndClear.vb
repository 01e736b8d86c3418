' Sets up the selection screen when it loads and clears the result screen on FrmJavabEN. On load,
' the main button's caption follows Panel2's background color: LightGoldenrodYellow means
' condenser selection, and any other color means evaporator selection. The load handler then sets
' default choices and hides Cond and WCond. The helper blanks every result box and picture on
' FrmJavabEN and hides that form's info panels and table.
Partial Public Class FrmCalcEN
    Inherits System.Windows.Forms.Form

    Private Sub FrmCalc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The color is compared as an exact Color value, so a shade that is only close to
        ' LightGoldenrodYellow falls through to the evaporator caption.
        If SplitContainer1.Panel2.BackColor = Color.LightGoldenrodYellow Then
            BtnEnt.Text = "Condenser Selection"
        Else
            BtnEnt.Text = "Evaporator Selection"
        End If

        ' Index 0 requires CmbxRef to hold at least one item at load time, otherwise setting
        ' SelectedIndex throws.
        CmbxRef.SelectedIndex = 0
        RbtnE.Checked = True
        RbtnS.Checked = True
        RbtnAhan.Checked = True
        AbBorj.Checked = True
        ' Both condenser controls start hidden.
        Cond.Visible = False
        WCond.Visible = False
    End Sub

    ''' <summary>
    ''' Empties all four result rows on FrmJavabEN and hides its info panels and table. Run it before
    ''' each new selection so that no value from the last one stays on screen. If a fifth row is
    ''' added, it must be cleared here too.
    ''' </summary>
    Private Sub khali()
        FrmJavabEN.TxtMdl1.Text = ""
        FrmJavabEN.TxtMdl2.Text = ""
        FrmJavabEN.TxtMdl3.Text = ""
        FrmJavabEN.TxtMdl4.Text = ""
        FrmJavabEN.TxtNo1.Text = ""
        FrmJavabEN.TxtNo2.Text = ""
        FrmJavabEN.TxtNo3.Text = ""
        FrmJavabEN.TxtNo4.Text = ""
        FrmJavabEN.TxtCap1.Text = ""
        FrmJavabEN.TxtCap2.Text = ""
        FrmJavabEN.TxtCap3.Text = ""
        FrmJavabEN.TxtCap4.Text = ""
        FrmJavabEN.TxtSath1.Text = ""
        FrmJavabEN.TxtSath2.Text = ""
        FrmJavabEN.TxtSath3.Text = ""
        FrmJavabEN.TxtSath4.Text = ""
        FrmJavabEN.TxtFanNo1.Text = ""
        FrmJavabEN.TxtFanNo2.Text = ""
        FrmJavabEN.TxtFanNo3.Text = ""
        FrmJavabEN.TxtFanNo4.Text = ""
        FrmJavabEN.TxtFanDia1.Text = ""
        FrmJavabEN.TxtFanDia2.Text = ""
        FrmJavabEN.TxtFanDia3.Text = ""
        FrmJavabEN.TxtFanDia4.Text = ""
        FrmJavabEN.TxtHava1.Text = ""
        FrmJavabEN.TxtHava2.Text = ""
        FrmJavabEN.TxtHava3.Text = ""
        FrmJavabEN.TxtHava4.Text = ""
        FrmJavabEN.TxtF1.Text = ""
        FrmJavabEN.TxtF2.Text = ""
        FrmJavabEN.TxtF3.Text = ""
        FrmJavabEN.TxtF4.Text = ""
        ' Setting Image to Nothing leaves each picture box empty rather than showing the previous
        ' selection's picture.
        FrmJavabEN.PicAbaad1.Image = Nothing
        FrmJavabEN.PicAbaad2.Image = Nothing
        FrmJavabEN.PicAbaad3.Image = Nothing
        FrmJavabEN.PicAbaad4.Image = Nothing
        FrmJavabEN.PanelInfEvap.Visible = False
        FrmJavabEN.PanelInfCond.Visible = False
        FrmJavabEN.PanelInfWCond.Visible = False
        FrmJavabEN.Table.Visible = False

    End Sub
End Class
