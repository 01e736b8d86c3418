' Shows the selected-unit results form and sends the user back to an earlier form. The form's
' BackColor acts as a mode marker: LightGoldenrodYellow pairs with the evaporator view and tab 0,
' (234,226,235) with the condenser view and tab 1, and any other colour with tab 2. Label6's
' visibility picks the previous form: FrmCalcEN when hidden, FrmUnitEN when shown. The button
' handlers close this form before acting, then restore or switch that earlier form's state.
Partial Public Class FrmJavabEN
    Inherits System.Windows.Forms.Form

    Private Sub FrmJavab_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call handler()
        PanelInfCond.Visible = False
        PanelInfEvap.Visible = False
        PanelInfWCond.Visible = False
        ' The menu colour is derived from the form's BackColor, so BackColor must already be set
        ' before Load runs; a colour outside the three tested leaves the menu colour unchanged.
        If BackColor = Color.LightGoldenrodYellow Then
            MnuJavab.BackColor = Color.FromArgb(232, 234, 221)
            ' In this mode the TxtNo boxes show only when RBtnTun on FrmUnitEN is unchecked. When
            ' it is checked they are hidden and each TxtMdl box widens from 103 to 159 to fill
            ' their space.
            If FrmUnitEN.RBtnTun.Checked = True Then
                TxtNo1.Visible = False
                TxtNo2.Visible = False
                TxtNo3.Visible = False
                TxtNo4.Visible = False
                TxtMdl1.Width = 159
                TxtMdl2.Width = 159
                TxtMdl3.Width = 159
                TxtMdl4.Width = 159
            Else
                TxtNo1.Visible = True
                TxtNo2.Visible = True
                TxtNo3.Visible = True
                TxtNo4.Visible = True
                TxtMdl1.Width = 103
                TxtMdl2.Width = 103
                TxtMdl3.Width = 103
                TxtMdl4.Width = 103
            End If
        ElseIf BackColor = Color.FromArgb(234, 226, 235) Then
            MnuJavab.BackColor = Color.FromArgb(223, 211, 225)
        ElseIf BackColor = Color.FromArgb(226, 237, 254) Then
            MnuJavab.BackColor = Color.FromArgb(213, 229, 247)
        End If

        ' An empty first model box is treated as "no unit found", so the warning appears after the
        ' layout is already set.
        If TxtMdl1.Text = "" Then
            MsgBox("Unfortunately no suitable unit is available for this condition, Please contact the Engineering Dep. of SyreRen company for more information", MsgBoxStyle.OkOnly + MsgBoxStyle.OkOnly, "Out of Range Selection")
        End If
        ToolTip1.SetToolTip(BtnDim, "Click on this button to observe the Dimensions of the Selected Units")
        ToolTip1.SetToolTip(BtnInf, "Click on this button to observe the General Information")
    End Sub

    Private Sub BtnCond_Jav_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCond_Jav.Click
        Me.Close()
        ' Label6 is read after Close, so the branch depends on this form's state when the button
        ' was pressed.
        If Label6.Visible = False Then
            ' The button caption picks the direction: "Condenser Selection" goes to the condenser
            ' side, and any other caption goes to the evaporator side.
            If BtnCond_Jav.Text = "Condenser Selection" Then
                FrmCalcEN.PnlCond.BringToFront()
                FrmCalcEN.PictureBox1.Image = My.Resources.Cond1
                FrmCalcEN.SplitContainer1.Panel2.BackColor = Color.FromArgb(234, 226, 235)
                FrmCalcEN.TxtCapCond.Focus()
                FrmCalcEN.BtnEnt.Text = "Evaporator"
            Else
                FrmCalcEN.SplitContainer1.BringToFront()
                FrmCalcEN.PictureBox1.Image = My.Resources.CYRERIO_0007
                FrmCalcEN.SplitContainer1.Panel2.BackColor = Color.LightGoldenrodYellow
                FrmCalcEN.TxtCapEvap.Focus()
                FrmCalcEN.BtnEnt.Text = "Condenser"
            End If

            FrmCalcEN.Show()
#Region "Select"
        Else
            FrmUnitEN.Show()
            If BtnCond_Jav.Text = "Condenser Selection" Then
                FrmUnitEN.Tab.SelectedIndex = 1
                ' Evaporator radio choices are mapped onto condenser ones before showing tab 1.
                ' Several choices collapse into one, for example RBtnDai, RBtnFru or RBtnPish all
                ' become RBtnBala.
                If FrmUnitEN.RBtnDai.Checked = True Or FrmUnitEN.RBtnFru.Checked = True Or FrmUnitEN.RBtnPish.Checked = True Then FrmUnitEN.RBtnBala.Checked = True
                If FrmUnitEN.RBtnMee.Checked = True Or FrmUnitEN.RBtnIce.Checked = True Or FrmUnitEN.RBtnTun.Checked = True Then FrmUnitEN.RBtnPain.Checked = True
                If FrmUnitEN.RBtnGarm.Checked = True Then FrmUnitEN.RBtnGarm_Cond.Checked = True
                If FrmUnitEN.RBtnMid.Checked = True Then FrmUnitEN.RBtnMid_Cond.Checked = True
                If FrmUnitEN.RBtnSard.Checked = True Then FrmUnitEN.RBtnSard_Cond.Checked = True
                If FrmUnitEN.RBtnDWM_Evap.Checked = True Then FrmUnitEN.RbtnDWM_Cond.Checked = True
                If FrmUnitEN.RBtnBitzer_Evap.Checked = True Then FrmUnitEN.RbtnBitz_Cond.Checked = True
            Else
                FrmUnitEN.Tab.SelectedIndex = 0
                ' The reverse mapping picks one representative, so a round trip is not exact:
                ' RBtnFru goes to RBtnBala and comes back as RBtnDai.
                If FrmUnitEN.RBtnPain.Checked = True Then FrmUnitEN.RBtnMee.Checked = True
                If FrmUnitEN.RBtnBala.Checked = True Then FrmUnitEN.RBtnDai.Checked = True
                If FrmUnitEN.RBtnGarm_Cond.Checked = True Then FrmUnitEN.RBtnGarm.Checked = True
                If FrmUnitEN.RBtnMid_Cond.Checked = True Then FrmUnitEN.RBtnMid.Checked = True
                If FrmUnitEN.RBtnSard_Cond.Checked = True Then FrmUnitEN.RBtnSard.Checked = True
                If FrmUnitEN.RbtnDWM_Cond.Checked = True Then FrmUnitEN.RBtnDWM_Evap.Checked = True
                If FrmUnitEN.RbtnBitz_Cond.Checked = True Then FrmUnitEN.RBtnBitzer_Evap.Checked = True
            End If
        End If
#End Region
    End Sub
    Private Sub BtnCancel_Jav_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel_Jav.Click
        Dim Bnt As MsgBoxResult
        Bnt = MsgBox("Do you want to exit?", MsgBoxStyle.OkCancel, "Exit Confirmation")
        ' Only OK closes FrmP1; Cancel leaves every form open.
        If Bnt = MsgBoxResult.Ok Then
            FrmP1.Close()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub BtnRet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRet.Click
        Me.Close()
#Region "Previews Form"
        If Label6.Visible = False Then
            FrmCalcEN.Show()
        Else
            FrmUnitEN.Show()
            ' The tab is chosen from this form's BackColor using the same colour-to-tab mapping as
            ' the overview.
            If BackColor = Color.LightGoldenrodYellow Then
                FrmUnitEN.Tab.SelectedIndex = 0
            ElseIf BackColor = Color.FromArgb(234, 226, 235) Then
                FrmUnitEN.Tab.SelectedIndex = 1
            Else
                FrmUnitEN.Tab.SelectedIndex = 2
            End If
        End If
#End Region
    End Sub
End Class
