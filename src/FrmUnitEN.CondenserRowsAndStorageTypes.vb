' Fills the result form FrmJavabEN with the selected condenser row and reacts to the storage-type
' radio buttons. PorCond and PorWCond read one row of TxtCond or TxtWCond at the class-level
' indices b and c, so both indices must be set before either is called. Each of them writes into
' the first of four result slots whose model box is still empty. The storage-type handlers set the
' description labels and the picture, and switch between the compressor-count and evaporator-count
' pickers.
Partial Public Class FrmUnitEN
    Inherits System.Windows.Forms.Form

#Region "owntxorat"
    Private Sub PorCond()

        ' Por is CondCap/HeatRej cut, not rounded, to two decimals: CondCap 12.345 and HeatRej 10
        ' give 1.2345, then 123.45, then Int 123, and so Por is 1.23.
        Dim Por As Double = Int((CondCap / HeatRej) * 100) / 100
        Dim Tmp As String = TxtCond(b, c, 0)
        Dim doTmp As String
        ' With only RbtnS checked the model name is used as stored. With only RbtnH checked every
        ' "S" becomes "H". With both checked, a second name is added. If neither is checked, doTmp
        ' is left Nothing.
        If RbtnH.Checked = False And RbtnS.Checked = True Then
            doTmp = Tmp
        ElseIf RbtnS.Checked = False And RbtnH.Checked = True Then
            doTmp = Replace(Tmp, "S", "H")
        ElseIf RbtnH.Checked = True And RbtnS.Checked = True Then
            ' Reversing, then LSet to 4, then reversing again keeps the last four characters.
            ' "ABCS120" becomes "021SCBA", then "021S", then "S120", so the result is "ABCS120,
            ' HCH-S120". A name shorter than four characters gets leading spaces.
            doTmp = Tmp & ", HCH-" & StrReverse(LSet(StrReverse(Tmp), 4))
        End If

        ' The slots are tried in order 1 to 4 and only the first empty model box is filled. Once
        ' all four are filled, a call writes nothing to the result form.
        If FrmJavabEN.TxtMdl1.Text = "" Then

            FrmJavabEN.TxtMdl1.Text = doTmp
            ' The capacity is scaled by Zarib and cut to two decimals. Str writes a
            ' culture-independent number that Val reads back. For example, 3 times 0.125 gives
            ' 0.375, then 37.5, then Int 37, and so 0.37.
            FrmJavabEN.TxtCap1.Text = Int(Val(Str(Val(TxtCond(b, c, 1)) * Zarib)) * 100) / 100
            FrmJavabEN.TxtSath1.Text = TxtCond(b, c, 2)
            FrmJavabEN.TxtFanDia1.Text = TxtCond(b, c, 3)
            FrmJavabEN.TxtFanNo1.Text = TxtCond(b, c, 4)
            FrmJavabEN.TxtHava1.Text = TxtCond(b, c, 5)
            FrmJavabEN.TxtF1.Text = Por

        ElseIf FrmJavabEN.TxtMdl2.Text = "" Then

            FrmJavabEN.TxtMdl2.Text = doTmp
            FrmJavabEN.TxtCap2.Text = Int(Val(Str(Val(TxtCond(b, c, 1)) * Zarib)) * 100) / 100
            FrmJavabEN.TxtSath2.Text = TxtCond(b, c, 2)
            FrmJavabEN.TxtFanDia2.Text = TxtCond(b, c, 3)
            FrmJavabEN.TxtFanNo2.Text = TxtCond(b, c, 4)
            FrmJavabEN.TxtHava2.Text = TxtCond(b, c, 5)
            FrmJavabEN.TxtF2.Text = Por

        ElseIf FrmJavabEN.TxtMdl3.Text = "" Then

            FrmJavabEN.TxtMdl3.Text = doTmp
            FrmJavabEN.TxtCap3.Text = Int(Val(Str(Val(TxtCond(b, c, 1)) * Zarib)) * 100) / 100
            FrmJavabEN.TxtSath3.Text = TxtCond(b, c, 2)
            FrmJavabEN.TxtFanDia3.Text = TxtCond(b, c, 3)
            FrmJavabEN.TxtFanNo3.Text = TxtCond(b, c, 4)
            FrmJavabEN.TxtHava3.Text = TxtCond(b, c, 5)
            FrmJavabEN.TxtF3.Text = Por

        ElseIf FrmJavabEN.TxtMdl4.Text = "" Then

            FrmJavabEN.TxtMdl4.Text = doTmp
            FrmJavabEN.TxtCap4.Text = Int(Val(Str(Val(TxtCond(b, c, 1)) * Zarib)) * 100) / 100
            FrmJavabEN.TxtSath4.Text = TxtCond(b, c, 2)
            FrmJavabEN.TxtFanDia4.Text = TxtCond(b, c, 3)
            FrmJavabEN.TxtFanNo4.Text = TxtCond(b, c, 4)
            FrmJavabEN.TxtHava4.Text = TxtCond(b, c, 5)
            FrmJavabEN.TxtF4.Text = Por

        End If
        ' The fonts are read from the result form on every call, whether or not a slot was filled.
        FontF = FrmJavabEN.Txt1.Font
        FontE = FrmJavabEN.TxtMdl1.Font
    End Sub

    Private Sub PorWCond()

        ' This works like PorCond but uses WCondCap/HeatW for the ratio. The model and capacity
        ' are copied from TxtWCond unchanged, with no H/S variant and no Zarib scaling.
        Dim Por As Double = Int((WCondCap / HeatW) * 100) / 100

        If FrmJavabEN.TxtMdl1.Text = "" Then

            FrmJavabEN.TxtMdl1.Text = TxtWCond(b, c, 0)
            FrmJavabEN.TxtCap1.Text = TxtWCond(b, c, 1)
            FrmJavabEN.TxtSath1.Text = TxtWCond(b, c, 2)
            FrmJavabEN.TxtFanDia1.Text = TxtWCond(b, c, 3)
            FrmJavabEN.TxtFanNo1.Text = TxtWCond(b, c, 4)
            FrmJavabEN.TxtHava1.Text = TxtWCond(b, c, 5)
            FrmJavabEN.TxtF1.Text = Por
            ' Column 6 of the TxtWCond row goes to the slot's TxtNo box, which PorCond never sets.
            FrmJavabEN.TxtNo1.Text = TxtWCond(b, c, 6)

        ElseIf FrmJavabEN.TxtMdl2.Text = "" Then

            FrmJavabEN.TxtMdl2.Text = TxtWCond(b, c, 0)
            FrmJavabEN.TxtCap2.Text = TxtWCond(b, c, 1)
            FrmJavabEN.TxtSath2.Text = TxtWCond(b, c, 2)
            FrmJavabEN.TxtFanDia2.Text = TxtWCond(b, c, 3)
            FrmJavabEN.TxtFanNo2.Text = TxtWCond(b, c, 4)
            FrmJavabEN.TxtHava2.Text = TxtWCond(b, c, 5)
            FrmJavabEN.TxtF2.Text = Por
            FrmJavabEN.TxtNo2.Text = TxtWCond(b, c, 6)

        ElseIf FrmJavabEN.TxtMdl3.Text = "" Then

            FrmJavabEN.TxtMdl3.Text = TxtWCond(b, c, 0)
            FrmJavabEN.TxtCap3.Text = TxtWCond(b, c, 1)
            FrmJavabEN.TxtSath3.Text = TxtWCond(b, c, 2)
            FrmJavabEN.TxtFanDia3.Text = TxtWCond(b, c, 3)
            FrmJavabEN.TxtFanNo3.Text = TxtWCond(b, c, 4)
            FrmJavabEN.TxtHava3.Text = TxtWCond(b, c, 5)
            FrmJavabEN.TxtF3.Text = Por
            FrmJavabEN.TxtNo3.Text = TxtWCond(b, c, 6)


        ElseIf FrmJavabEN.TxtMdl4.Text = "" Then

            FrmJavabEN.TxtMdl4.Text = TxtWCond(b, c, 0)
            FrmJavabEN.TxtCap4.Text = TxtWCond(b, c, 1)
            FrmJavabEN.TxtSath4.Text = TxtWCond(b, c, 2)
            FrmJavabEN.TxtFanDia4.Text = TxtWCond(b, c, 3)
            FrmJavabEN.TxtFanNo4.Text = TxtWCond(b, c, 4)
            FrmJavabEN.TxtHava4.Text = TxtWCond(b, c, 5)
            FrmJavabEN.TxtF4.Text = Por
            FrmJavabEN.TxtNo4.Text = TxtWCond(b, c, 6)

        End If
        FontF = FrmJavabEN.Txt1.Font
        FontE = FrmJavabEN.TxtMdl1.Font
    End Sub

#End Region

#Region "Defining Constants"

#End Region

    ''' <summary>
    ''' Each storage-type handler reacts to CheckedChanged without testing Checked, so it also runs
    ''' when its button is cleared. It resets the typed compressor model so that a model picked for
    ''' the previous type is dropped.
    ''' </summary>
    Private Sub RBtnFru_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBtnFru.CheckedChanged
        Lbl1.Text = "Long-term Storage of Products that have Respiration Load, at Over-Zero Temperature. Such as: Fruits, Vegetables."
        Lbl2.Text = "Storing Condition:"
        Lbl3.Text = "ΔT = 6 ˚C"
        Lbl4.Text = "Box Temperature =0 ˚C"
        LblCompNo.Visible = False
        CmbxCmpNo.Visible = False
        CmbxCmpMdl_Evap.Text = ""
        LblEvapNo_Evap.Visible = True
        CmbxEvapNo_Evap.Visible = True
        PicCadr.Image = My.Resources.miveE
    End Sub

    Private Sub RBtnDai_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBtnDai.CheckedChanged
        Lbl1.Text = "Storage of the Products without Respiration Load at Over-Zero Temperature. Such as: Dairy, Vegetables."
        Lbl2.Text = "Storing Condition:"
        Lbl3.Text = "ΔT = 8 ˚C"
        Lbl4.Text = "Box Temperature = 0 ˚ C"
        LblCompNo.Visible = False
        CmbxCmpNo.Visible = False
        CmbxCmpMdl_Evap.Text = ""
        LblEvapNo_Evap.Visible = True
        CmbxEvapNo_Evap.Visible = True
        PicCadr.Image = My.Resources.labaniatE
    End Sub

    Private Sub RBtnMee_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBtnMee.CheckedChanged
        Lbl1.Text = "Storage of the Products at Below-Zero Temperature. Such as: Meat, Poultry, Fish."
        Lbl2.Text = "Storing Condition:"
        Lbl3.Text = "ΔT = 7 ˚C"
        Lbl4.Text = "Box Temperature = -18 ˚C"
        LblCompNo.Visible = False
        CmbxCmpNo.Visible = False
        CmbxCmpMdl_Evap.Text = ""
        LblEvapNo_Evap.Visible = True
        CmbxEvapNo_Evap.Visible = True
        PicCadr.Image = My.Resources.gushtE
    End Sub

    Private Sub RBtnIce_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBtnIce.CheckedChanged
        Lbl1.Text = "Storage of Products at Below-Zero Temperature. Such as: Ice-Cream"
        Lbl2.Text = "Storing Condition:"
        Lbl3.Text = "ΔT = 6 ˚C"
        Lbl4.Text = "Box Temperature = -25 ˚C"
        LblCompNo.Visible = False
        CmbxCmpNo.Visible = False
        CmbxCmpMdl_Evap.Text = ""
        LblEvapNo_Evap.Visible = True
        CmbxEvapNo_Evap.Visible = True
        PicCadr.Image = My.Resources.bastaniE
    End Sub

    Private Sub RBtnpish_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBtnPish.CheckedChanged
        Lbl1.Text = "Quick Chilling of the Meat Products. Such as: Beef, Poultry"
        Lbl2.Text = "Storing Condition:"
        Lbl3.Text = "ΔT = 5 ˚C"
        Lbl4.Text = "Box Temperature = 0 ˚C"
        LblCompNo.Visible = False
        CmbxCmpNo.Visible = False
        CmbxCmpMdl_Evap.Text = ""
        LblEvapNo_Evap.Visible = True
        CmbxEvapNo_Evap.Visible = True
        PicCadr.Image = My.Resources.pishE
    End Sub

    ''' <summary>
    ''' The tunnel type is the only one of the six handlers that shows the compressor-count picker
    ''' and hides the evaporator-count picker. The other five do the reverse.
    ''' </summary>
    Private Sub RBtnTun_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBtnTun.CheckedChanged
        Lbl1.Text = "Quick Freezing of Food Products"
        Lbl2.Text = "Operation Condition:"
        Lbl3.Text = "ΔT = 5 ˚C"
        Lbl4.Text = "Box Temperature = -40 ˚C"
        LblCompNo.Visible = True
        CmbxCmpNo.Visible = True
        CmbxCmpMdl_Evap.Text = ""
        LblEvapNo_Evap.Visible = False
        CmbxEvapNo_Evap.Visible = False
        PicCadr.Image = My.Resources.tunelE
    End Sub
End Class
