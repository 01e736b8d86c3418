' Handles the form's buttons, menu items and radio buttons. The two cancel buttons and BtnExit all
' route to Message. The return buttons and one menu item close this form and FrmJavabEN, then show
' FrmP1. Other menu items show FrmInfEN or About, and the exit item closes FrmP1 only after
' confirmation. Radio-button changes blank a compressor combo's text, and CmbxRef is forced to its
' first entry while the third tab is selected.
Partial Public Class FrmUnitEN
    Inherits System.Windows.Forms.Form


    Private Sub BtnCancel_Evap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel_Evap.Click
        ' BtnCancel_Cond and BtnExit also call Message, so any change there affects all three
        ' buttons.
        Call Message()
    End Sub

    Private Sub BtnCancel_Cond_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel_Cond.Click
        Call Message()
    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        ' Only OK closes FrmP1; Cancel leaves every form as it is.
        If MsgBox("Do you want to exit?", MsgBoxStyle.OkCancel, "Exit Confirmation") = MsgBoxResult.Ok Then
            FrmP1.Close()
        Else
            Exit Sub
        End If

    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        ' BtnWRet, BtnCRet and Button1 repeat this close-then-show sequence, so edit all four
        ' together.
        Me.Close()
        FrmJavabEN.Close()
        FrmP1.Show()
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        FrmInfEN.Show()
    End Sub

    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
        About.Show()
    End Sub

    Private Sub BtnWRet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnWRet.Click
        Me.Close()
        FrmJavabEN.Close()
        FrmP1.Show()
    End Sub

    Private Sub BtnCRet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCRet.Click
        Me.Close()
        FrmJavabEN.Close()
        FrmP1.Show()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()

        FrmJavabEN.Close()
        FrmP1.Show()
    End Sub


    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        Call Message()
    End Sub



    Private Sub CmbxRef_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CmbxRef.MouseClick
        ' SelectedIndex 2 is the third tab; there, any click resets the list to index 0. The index
        ' is set again after the modal box closes.
        If Tab.SelectedIndex = 2 Then
            CmbxRef.SelectedIndex = 0
            MsgBox("Selection is Possible only with R-22", MsgBoxStyle.MsgBoxRtlReading, "انتخاب مبرد")
            CmbxRef.SelectedIndex = 0
        End If
    End Sub

    Private Sub RBtnPain_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBtnPain.CheckedChanged
        ' CheckedChanged also fires when a button loses its check, so the text is cleared both
        ' when it is selected and when it is deselected.
        CmbxCompMdl_Cond.Text = ""
    End Sub

    Private Sub RBtnBala_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBtnBala.CheckedChanged
        CmbxCompMdl_Cond.Text = ""
    End Sub

    Private Sub RbtnTahC_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RbtnTahC.CheckedChanged
        CmbxCompMdl_Cond.Text = ""
    End Sub

    Private Sub RbtnTah_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RbtnTah.CheckedChanged
        ' The three W radio buttons clear CmbxWComp in the same way.
        CmbxWComp.Text = ""
    End Sub

    Private Sub RbtnWbala_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RbtnWbala.CheckedChanged
        CmbxWComp.Text = ""
    End Sub

    Private Sub RbtnWPain_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RbtnWPain.CheckedChanged
        CmbxWComp.Text = ""
    End Sub

End Class
