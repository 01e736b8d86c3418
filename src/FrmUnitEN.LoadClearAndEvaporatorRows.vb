' Sets default choices when the unit-selection form loads, asks before exiting, and fills an
' evaporator results grid on FrmJavabEN. khali empties all four result rows, clears their pictures
' and hides the result panels and table. Por then writes the selected evaporator entry from
' TxtEvap(a, b, c, ...) into the first row whose model box is still empty. Rows therefore fill in
' order from 1 to 4 between clears, and a fifth call does nothing until khali runs again. Por also
' stores two FrmJavabEN fonts in FontF and FontE.
Partial Public Class FrmUnitEN
    Inherits System.Windows.Forms.Form


    Private Sub FrmUnit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load



        ' Index 0 needs at least one item in the combo box, or the assignment throws.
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
      ' LBHava needs at least two items for index 1; the same item is also checked below.
      LBHava.SelectedIndex = 1
        RbtnWDWM.Checked = True
        CmbxWComp.Text = ""
        RbtnTah.Checked = True
        AbBorj.Checked = True
        RbtnAhan.Checked = True
        Me.LBHava.SetItemChecked(1, True)

    End Sub
    Private Sub Message()
        ' Only OK closes FrmP1. Cancel returns without changing anything.
        If MsgBox("Do you want to exit?", MsgBoxStyle.OkCancel, "Exit Confirmation") = MsgBoxResult.Ok Then

            FrmP1.Close()
        Else
            Exit Sub

        End If


    End Sub
    Private Sub khali()
        ' An empty TxtMdl box is what Por uses to find a free row, so clearing all four model
        ' boxes makes the next Por call start again at row 1.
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

        FrmJavabEN.PicAbaad1.Image = Nothing

        FrmJavabEN.PicAbaad2.Image = Nothing
        FrmJavabEN.PicAbaad3.Image = Nothing
        FrmJavabEN.PicAbaad4.Image = Nothing
        FrmJavabEN.PanelInfCond.Visible = False
        FrmJavabEN.PanelInfEvap.Visible = False
        FrmJavabEN.PanelInfWCond.Visible = False
        FrmJavabEN.Table.Visible = False
    End Sub


    Private Sub Por()

        Dim PorTah As Double
        ' The ratio is cut, not rounded, to two decimals. For example, EvapCap 5 and CompCap 3
        ' give 166.66…, Int makes it 166, and the result is 1.66.
        PorTah = Int(EvapCap / CompCap * 100) / 100


        ' Only the first row with an empty model box is filled; if all four are already full, no
        ' row changes.
        If FrmJavabEN.TxtMdl1.Text = "" Then

            ' The last index of TxtEvap picks the field: 0 is the model, 1 the capacity, 2 to 5
            ' the other columns written below.
            FrmJavabEN.TxtMdl1.Text = TxtEvap(a, b, c, 0)
            FrmJavabEN.TxtNo1.Text = CmbxEvapNo_Evap.Text
            ' The capacity is scaled by FRef and cut to two decimals. For example, "12.345" with
            ' FRef 1 gives 1234.5, Int makes it 1234, and the cell shows 12.34.
            FrmJavabEN.TxtCap1.Text = Int((Val(Str(Val(TxtEvap(a, b, c, 1)) * FRef))) * 100) / 100
            FrmJavabEN.TxtSath1.Text = TxtEvap(a, b, c, 2)
            FrmJavabEN.TxtFanDia1.Text = TxtEvap(a, b, c, 3)
            FrmJavabEN.TxtFanNo1.Text = TxtEvap(a, b, c, 4)
            FrmJavabEN.TxtHava1.Text = TxtEvap(a, b, c, 5)
            ' Every row gets the same PorTah, computed from EvapCap and CompCap at the time of the
            ' call.
            FrmJavabEN.TxtF1.Text = PorTah

        ElseIf FrmJavabEN.TxtMdl2.Text = "" Then
            FrmJavabEN.TxtMdl2.Text = TxtEvap(a, b, c, 0)
            FrmJavabEN.TxtNo2.Text = CmbxEvapNo_Evap.Text
            FrmJavabEN.TxtCap2.Text = Int((Val(Str(Val(TxtEvap(a, b, c, 1)) * FRef))) * 100) / 100
            FrmJavabEN.TxtSath2.Text = TxtEvap(a, b, c, 2)
            FrmJavabEN.TxtFanDia2.Text = TxtEvap(a, b, c, 3)
            FrmJavabEN.TxtFanNo2.Text = TxtEvap(a, b, c, 4)
            FrmJavabEN.TxtHava2.Text = TxtEvap(a, b, c, 5)
            FrmJavabEN.TxtF2.Text = PorTah

        ElseIf FrmJavabEN.TxtMdl3.Text = "" Then

            FrmJavabEN.TxtMdl3.Text = TxtEvap(a, b, c, 0)
            FrmJavabEN.TxtNo3.Text = CmbxEvapNo_Evap.Text
            FrmJavabEN.TxtCap3.Text = Int((Val(Str(Val(TxtEvap(a, b, c, 1)) * FRef))) * 100) / 100
            FrmJavabEN.TxtSath3.Text = TxtEvap(a, b, c, 2)
            FrmJavabEN.TxtFanDia3.Text = TxtEvap(a, b, c, 3)
            FrmJavabEN.TxtFanNo3.Text = TxtEvap(a, b, c, 4)
            FrmJavabEN.TxtHava3.Text = TxtEvap(a, b, c, 5)
            FrmJavabEN.TxtF3.Text = PorTah

        ElseIf FrmJavabEN.TxtMdl4.Text = "" Then

            FrmJavabEN.TxtMdl4.Text = TxtEvap(a, b, c, 0)
            FrmJavabEN.TxtNo4.Text = CmbxEvapNo_Evap.Text
            FrmJavabEN.TxtCap4.Text = Int((Val(Str(Val(TxtEvap(a, b, c, 1)) * FRef))) * 100) / 100
            FrmJavabEN.TxtSath4.Text = TxtEvap(a, b, c, 2)
            FrmJavabEN.TxtFanDia4.Text = TxtEvap(a, b, c, 3)
            FrmJavabEN.TxtFanNo4.Text = TxtEvap(a, b, c, 4)
            FrmJavabEN.TxtHava4.Text = TxtEvap(a, b, c, 5)
            FrmJavabEN.TxtF4.Text = PorTah

        End If
        ' These lines run after any row is written, even when all rows were already full.
        FontF = FrmJavabEN.Txt1.Font
        FontE = FrmJavabEN.TxtMdl1.Font


    End Sub
End Class
