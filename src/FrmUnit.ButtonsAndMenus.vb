' Handles this form's buttons, menu items and radio buttons. The cancel and exit buttons all call
' the shared Message routine. The return buttons, and one menu item, close this form and FrmJavab
' and then show FrmP1. Other menu items open FrmInf, About, a help PDF, or an exit prompt that
' closes FrmP1. Changing the radio buttons clears the text of either CmbxCompMdl_Cond or
' CmbxWComp, so text entered under one option is not kept when another option is picked.
Partial Public Class FrmUnit
    Inherits System.Windows.Forms.Form

#Region "برگشت"
    Private Sub BtnCancel_Evap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel_Evap.Click
        Call Message()
    End Sub

    Private Sub BtnCancel_Cond_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel_Cond.Click
        Call Message()
    End Sub
#End Region

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        ' FrmP1 is closed only when the user answers OK. MsgBoxRight right-aligns the prompt text,
        ' and Cancel just leaves the handler.
        If MsgBox("آیا قصد خروج از این برنامه را دارید؟", MsgBoxStyle.MsgBoxRight + MsgBoxStyle.OkCancel, "تأیید خروج") = MsgBoxResult.Ok Then
            FrmP1.Close()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        ' This form closes first, then FrmJavab, and then FrmP1 is shown. BtnWRet, BtnCRet and
        ' BtnERet repeat the same sequence.
        Me.Close()
        FrmJavab.Close()
        FrmP1.Show()
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        FrmInf.Show()
    End Sub

    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
        About.Show()
    End Sub

    Private Sub BtnWRet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnWRet.Click
        Me.Close()
        FrmJavab.Close()
        FrmP1.Show()
    End Sub

    Private Sub BtnCRet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCRet.Click
        Me.Close()
        FrmJavab.Close()
        FrmP1.Show()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnERet.Click
        Me.Close()
        FrmJavab.Close()
        FrmP1.Show()
    End Sub

    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        Call Message()
    End Sub

    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        ' The path is built from the executable's folder. Process.Start opens the file with its
        ' associated viewer and throws if the file or a handler for it is missing.
        Dim adr = Application.StartupPath & "\help.pdf"
        System.Diagnostics.Process.Start(adr)
    End Sub

    Private Sub RBtnPain_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBtnPain.CheckedChanged
        ' CheckedChanged fires both for the button being checked and for the one being unchecked,
        ' so each switch clears the text more than once.
        CmbxCompMdl_Cond.Text = ""
    End Sub

    Private Sub RBtnBala_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBtnBala.CheckedChanged
        CmbxCompMdl_Cond.Text = ""
    End Sub

    Private Sub RbtnTahC_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RbtnTahC.CheckedChanged
        CmbxCompMdl_Cond.Text = ""
    End Sub

    Private Sub RbtnTah_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RbtnTah.CheckedChanged
        ' RbtnTah, RbtnWbala and RbtnWPain clear CmbxWComp rather than CmbxCompMdl_Cond.
        CmbxWComp.Text = ""
    End Sub

    Private Sub RbtnWbala_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RbtnWbala.CheckedChanged
        CmbxWComp.Text = ""
    End Sub

    Private Sub RbtnWPain_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RbtnWPain.CheckedChanged
        CmbxWComp.Text = ""
    End Sub

End Class
