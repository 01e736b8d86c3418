' Results form that lists up to four selected models (TxtMdl1–4 with optional TxtNo1–4) and routes
' the user back to an input form. Its BackColor works as a mode flag: light goldenrod yellow,
' (234,226,235) or (226,237,254) decides the menu tint and which FrmUnit tab to return to.
' Label6.Visible tells where the user came from: hidden means FrmCalc, shown means FrmUnit. The
' load event sets the layout and warns when nothing was selected, and the buttons close this form
' and reopen the right input form, with the condenser and evaporator switch.
Partial Public Class FrmJavab
    Inherits System.Windows.Forms.Form

    Private Sub FrmJavab_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call handler()
        ' Every info panel starts hidden, whatever mode the form is in.
        PanelInfCond.Visible = False
        PanelInfEvap.Visible = False
        PanelInfWCond.Visible = False

        If BackColor = Color.LightGoldenrodYellow Then
            MnuJavab.BackColor = Color.FromArgb(232, 234, 221)
            ' Only the goldenrod mode changes the row layout. When RBtnTun is checked the TxtNo
            ' boxes are hidden and the model boxes grow from 103 to 159 wide to take their place.
            If FrmUnit.RBtnTun.Checked = True Then
                TxtNo1.Visible = False : TxtNo2.Visible = False : TxtNo3.Visible = False : TxtNo4.Visible = False
                TxtMdl1.Width = 159 : TxtMdl2.Width = 159 : TxtMdl3.Width = 159 : TxtMdl4.Width = 159
            Else
                TxtNo1.Visible = True : TxtNo2.Visible = True : TxtNo3.Visible = True : TxtNo4.Visible = True
                TxtMdl1.Width = 103 : TxtMdl2.Width = 103 : TxtMdl3.Width = 103 : TxtMdl4.Width = 103
            End If
        ElseIf BackColor = Color.FromArgb(234, 226, 235) Then
            MnuJavab.BackColor = Color.FromArgb(223, 211, 225)
        ElseIf BackColor = Color.FromArgb(226, 237, 254) Then
            MnuJavab.BackColor = Color.FromArgb(213, 229, 247)
        End If
        ' An empty first model box means the selection found no fitting unit, so a right-to-left
        ' warning is shown.
        If TxtMdl1.Text = "" Then MsgBox("متأسفانه دستگاه مناسب برای این شرایط موجود نمی باشد. برای اطلاعات بیشتر با واحد فنی شرکت نمونه تماس حاصل نمایید", MsgBoxStyle.MsgBoxRight, "انتخاب خارج از محدوده")
        ToolTip1.SetToolTip(BtnDim, "برای مشاهده ابعاد دستگاه های انتخاب شده بر روی این دکمه کلیک کنید")
        ToolTip1.SetToolTip(BtnInf, "برای مشاهده اطلاعات کلی دستگاه های انتخاب شده بر روی این دکمه کلیک کنید")
    End Sub

    Private Sub BtnCond_Jav_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnCond_Jav.Click
        Me.Close()
        ' When Label6 is hidden, FrmCalc is reset to the other side: the condenser panel with the
        ' (234,226,235) backdrop, or the evaporator view with goldenrod. The BtnEnt caption is
        ' flipped so the next press selects the other side.
        If Label6.Visible = False Then
            If BtnCond_Jav.Text = "انتخاب کندانسور" Then
                '------------------------------------------------------aval evaporator (inv be cond)
                FrmCalc.PnlCond.BringToFront()
                FrmCalc.PictureBox1.Image = My.Resources.Cond1
                FrmCalc.SplitContainer1.Panel2.BackColor = Color.FromArgb(234, 226, 235)
                FrmCalc.TxtCapCond.Focus()
                FrmCalc.BtnEnt.Text = "انتخاب اواپراتور"
            Else
                '----------------------------------------------------aval condensor
                FrmCalc.SplitContainer1.BringToFront()
                FrmCalc.PictureBox1.Image = My.Resources.CYRERIO_0007
                FrmCalc.SplitContainer1.Panel2.BackColor = Color.LightGoldenrodYellow
                FrmCalc.TxtCapEvap.Focus()
                FrmCalc.BtnEnt.Text = "انتخاب کندانسور"
            End If
            FrmCalc.Show()
        Else
            FrmUnit.Show()
            ' When Label6 is shown, FrmUnit is used instead. The evaporator-side radio choices are
            ' carried over to their condenser equivalents (tab 1) or back again (tab 0). Dai, Fru
            ' and Pish all map to Bala; Mee, Ice and Tun map to Pain. The reverse maps Pain to Mee
            ' and Bala to Dai only.
            If BtnCond_Jav.Text = "انتخاب کندانسور" Then
                FrmUnit.Tab.SelectedIndex = 1
                If FrmUnit.RBtnDai.Checked = True Or FrmUnit.RBtnFru.Checked = True Or _
                    FrmUnit.RBtnPish.Checked = True Then FrmUnit.RBtnBala.Checked = True
                If FrmUnit.RBtnMee.Checked = True Or FrmUnit.RBtnIce.Checked = True Or _
                    FrmUnit.RBtnTun.Checked = True Then FrmUnit.RBtnPain.Checked = True
                If FrmUnit.RBtnGarm.Checked = True Then FrmUnit.RBtnGarm_Cond.Checked = True
                If FrmUnit.RBtnMid.Checked = True Then FrmUnit.RBtnMid_Cond.Checked = True
                If FrmUnit.RBtnSard.Checked = True Then FrmUnit.RBtnSard_Cond.Checked = True
                If FrmUnit.RBtnDWM_Evap.Checked = True Then FrmUnit.RbtnDWM_Cond.Checked = True
                If FrmUnit.RBtnBitzer_Evap.Checked = True Then FrmUnit.RbtnBitz_Cond.Checked = True
            Else
                FrmUnit.Tab.SelectedIndex = 0
                If FrmUnit.RBtnPain.Checked = True Then FrmUnit.RBtnMee.Checked = True
                If FrmUnit.RBtnBala.Checked = True Then FrmUnit.RBtnDai.Checked = True
                If FrmUnit.RBtnGarm_Cond.Checked = True Then FrmUnit.RBtnGarm.Checked = True
                If FrmUnit.RBtnMid_Cond.Checked = True Then FrmUnit.RBtnMid.Checked = True
                If FrmUnit.RBtnSard_Cond.Checked = True Then FrmUnit.RBtnSard.Checked = True
                If FrmUnit.RbtnDWM_Cond.Checked = True Then FrmUnit.RBtnDWM_Evap.Checked = True
                If FrmUnit.RbtnBitz_Cond.Checked = True Then FrmUnit.RBtnBitzer_Evap.Checked = True
            End If
        End If
    End Sub

    Private Sub BtnCancel_Jav_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnCancel_Jav.Click
        ' Only OK closes FrmP1. Cancel leaves every form as it is.
        If MsgBox("آیا قصد خروج از این برنامه را دارید؟", MsgBoxStyle.OkCancel Or MsgBoxStyle.MsgBoxRight, "تأیید خروج") = MsgBoxResult.Ok Then FrmP1.Close() Else : Exit Sub
    End Sub

    Private Sub BtnRet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRet.Click
        Me.Close()
        If Label6.Visible = False Then
            FrmCalc.Show()
        Else
            FrmUnit.Show()
            ' The backdrop colour picks the FrmUnit tab: goldenrod gives 0, (234,226,235) gives 1,
            ' and any other colour, including (226,237,254), gives 2.
            If BackColor = Color.LightGoldenrodYellow Then
                FrmUnit.Tab.SelectedIndex = 0
            ElseIf BackColor = Color.FromArgb(234, 226, 235) Then
                FrmUnit.Tab.SelectedIndex = 1
            Else
                FrmUnit.Tab.SelectedIndex = 2
            End If
        End If
    End Sub

End Class
