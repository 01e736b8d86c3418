' On load, the form picks the entry button's caption from the right panel's background colour,
' then sets default selections and hides two controls.
Imports System.Math

Partial Public Class FrmCalc
    Inherits System.Windows.Forms.Form

    '......................Form Load......................
    Private Sub FrmCalc_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only this exact yellow gives the first caption; any other panel colour gives the second.
        If SplitContainer1.Panel2.BackColor = Color.LightGoldenrodYellow Then
            BtnEnt.Text = "انتخاب کندانسور" : Else : BtnEnt.Text = "انتخاب اواپراتور"
        End If
        ' Setting SelectedIndex to 0 needs CmbxRef to hold at least one item, or an exception is
        ' thrown.
        CmbxRef.SelectedIndex = 0 : RbtnE.Checked = True : RbtnS.Checked = True : RbtnAhan.Checked = True : AbBorj.Checked = True
        Cond.Visible = False : WCond.Visible = False
    End Sub
End Class
