' Sets this form's option controls to fixed starting choices when it loads, asks the user (in
' Persian) to confirm before closing FrmP1, and blanks every result field, picture and panel on
' FrmJavab. The load handler and the two private helpers share no state with each other.
Partial Public Class FrmUnit
    Inherits System.Windows.Forms.Form

    Private Sub FrmUnit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Setting SelectedIndex to 0 needs the combo box to hold at least one item, or an
        ' ArgumentOutOfRangeException is thrown.
        CmbxRef.SelectedIndex = 0
        RBtnMee.Checked = True
        RBtnDWM_Evap.Checked = True
        CmbxCmpMdl_Evap.Text = ""
        CmbxCmpNo.SelectedIndex = 0
        RBtnMid.Checked = True
        CmbxEvapNo_Evap.SelectedIndex = 0
        RBtnBala.Checked = True
        RbtnDWM_Cond.Checked = True
        CmbxCompMdl_Cond.Text = ""
        RBtnMid_Cond.Checked = True
        RbtnS.Checked = True
        ' Index 1 requires at least two items in LBHava.
        LBHava.SelectedIndex = 1
        RbtnWDWM.Checked = True
        CmbxWComp.Text = ""
        RbtnTah.Checked = True
        AbBorj.Checked = True
        RbtnAhan.Checked = True
        ' Selecting item 1 does not tick its box in a CheckedListBox, so the check is set
        ' separately here.
        LBHava.SetItemChecked(1, True)
    End Sub

    Private Sub Message()
        ' MsgBoxRight right-aligns the Persian text. Choosing Ok closes FrmP1, while Cancel leaves
        ' every form open.
        If MsgBox("آیا قصد خروج از این برنامه را دارید؟", MsgBoxStyle.OkCancel Or MsgBoxStyle.MsgBoxRight, "تأیید خروج") = MsgBoxResult.Ok Then
            FrmP1.Close()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub khali()
        ' Each result field exists in four copies, numbered 1 to 4, and all of them are emptied.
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
        FrmJavab.PicAbaad1.Image = Nothing
        FrmJavab.PicAbaad2.Image = Nothing
        FrmJavab.PicAbaad3.Image = Nothing
        FrmJavab.PicAbaad4.Image = Nothing
        ' Hiding the info panels and Table keeps stale output out of view until the results are
        ' filled in again.
        FrmJavab.PanelInfEvap.Visible = False
        FrmJavab.PanelInfCond.Visible = False
        FrmJavab.PanelInfWCond.Visible = False
        FrmJavab.Table.Visible = False
    End Sub
End Class
