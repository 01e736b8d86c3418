Partial Public Class FrmCalcEN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets the opening state of the selection screen each time the form loads.
    ''' </summary>
    Private Sub FrmCalc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The right panel's back colour decides the mode. LightGoldenrodYellow gives the condenser
        ' caption; any other colour gives the evaporator caption. Changing that colour in the
        ' designer also changes this caption.
        If SplitContainer1.Panel2.BackColor = Color.LightGoldenrodYellow Then
            BtnEnt.Text = "Condenser Selection"
        Else
            BtnEnt.Text = "Evaporator Selection"
        End If

        ' This throws if the refrigerant list has no items, so the list must be filled before Load
        ' runs.
        CmbxRef.SelectedIndex = 0
        ' Each radio button that is checked here unchecks the other buttons in its own container.
        ' Only one default per group is set, so the groups must stay in separate containers.
        RbtnE.Checked = True
        RbtnS.Checked = True
        RbtnAhan.Checked = True
        AbBorj.Checked = True
        ' Both of these buttons start hidden, so nothing on Load can show them.
        Cond.Visible = False
        WCond.Visible = False
    End Sub

    ''' <summary>
    ''' Empties all four result rows on FrmJavab and hides its info panels and table. Run it before
    ''' each new selection so that no value from the last one stays on screen. If a fifth row is
    ''' added, it must be cleared here too.
    ''' </summary>
    Private Sub khali()
        FrmJavab.TxtMdl1.Text = ""
        FrmJavab.TxtMdl2.Text = ""
        FrmJavab.TxtMdl3.Text = ""
        FrmJavab.TxtMdl4.Text = ""
        FrmJavab.TxtNo1.Text = ""
        FrmJavab.TxtNo2.Text = ""
        FrmJavab.TxtNo3.Text = ""
        FrmJavab.TxtNo4.Text = ""
        FrmJavab.TxtCap1.Text = ""
        FrmJavab.TxtCap2.Text = ""
        FrmJavab.TxtCap3.Text = ""
        FrmJavab.TxtCap4.Text = ""
        FrmJavab.TxtSath1.Text = ""
        FrmJavab.TxtSath2.Text = ""
        FrmJavab.TxtSath3.Text = ""
        FrmJavab.TxtSath4.Text = ""
        FrmJavab.TxtFanNo1.Text = ""
        FrmJavab.TxtFanNo2.Text = ""
        FrmJavab.TxtFanNo3.Text = ""
        FrmJavab.TxtFanNo4.Text = ""
        FrmJavab.TxtFanDia1.Text = ""
        FrmJavab.TxtFanDia2.Text = ""
        FrmJavab.TxtFanDia3.Text = ""
        FrmJavab.TxtFanDia4.Text = ""
        FrmJavab.TxtHava1.Text = ""
        FrmJavab.TxtHava2.Text = ""
        FrmJavab.TxtHava3.Text = ""
        FrmJavab.TxtHava4.Text = ""
        FrmJavab.TxtF1.Text = ""
        FrmJavab.TxtF2.Text = ""
        FrmJavab.TxtF3.Text = ""
        FrmJavab.TxtF4.Text = ""
        ' Setting Image to Nothing only removes the picture from the box. It does not dispose the
        ' image.
        FrmJavab.PicAbaad1.Image = Nothing
        FrmJavab.PicAbaad2.Image = Nothing
        FrmJavab.PicAbaad3.Image = Nothing
        FrmJavab.PicAbaad4.Image = Nothing
        ' All three info panels are hidden. The selection that follows must show the one it needs.
        FrmJavab.PanelInfEvap.Visible = False
        FrmJavab.PanelInfCond.Visible = False
        FrmJavab.PanelInfWCond.Visible = False
        FrmJavab.Table.Visible = False

    End Sub
End Class
