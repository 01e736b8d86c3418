' Writes one selected component into the next free result row on FrmJavab, and switches this
' form's labels, picture and count pickers between storage modes. Por, PorCond and PorWCond each
' find the first of four rows whose model cell is empty. They fill that row from TxtEvap, TxtCond
' or TxtWCond entries, indexed by the members a, b and c and a column number, and put a ratio cut
' to two decimals in the row's F cell. Rows fill in call order, so a later call never overwrites a
' row that has a model, and once all four rows hold one, nothing is written. The CheckedChanged
' handlers set fixed label texts and an image, and show either the evaporator-count picker or the
' compressor-count picker.
Imports System.Math
Partial Public Class FrmUnit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the next free row from TxtEvap columns 0 to 5, takes the row's count from
    ''' CmbxEvapNo_Evap, and scales the capacity column by FRef.
    ''' </summary>
    Private Sub Por()
        ' Int floors rather than rounds, so the ratio is cut to two decimals: EvapCap 7.5 over
        ' CompCap 6.1 is 1.2295…, times 100 is 122.95…, which floors to 122 and is stored as 1.22.
        Dim PorTah As Double = Int(EvapCap / CompCap * 100) / 100
        ' The ElseIf chain writes only the first row with an empty model cell. If all four are
        ' filled, no row changes, but the fonts at the end are still read.
        If FrmJavab.TxtMdl1.Text = "" Then
            FrmJavab.TxtMdl1.Text = TxtEvap(Me.a, Me.b, Me.c, 0)
            FrmJavab.TxtNo1.Text = CmbxEvapNo_Evap.Text
            ' Val takes the leading number of the entry, or 0 if there is none. The product goes
            ' through Str and Val, which both use a period as the decimal separator, and is then
            ' floored to two decimals: "12.345" with FRef 1.1 gives 13.5795, then 1357.95, then
            ' 1357, so 13.57.
            FrmJavab.TxtCap1.Text = Int(Val(Str(Val(TxtEvap(Me.a, Me.b, Me.c, 1)) * FRef)) * 100) / 100
            FrmJavab.TxtSath1.Text = TxtEvap(Me.a, Me.b, Me.c, 2)
            FrmJavab.TxtFanDia1.Text = TxtEvap(Me.a, Me.b, Me.c, 3)
            FrmJavab.TxtFanNo1.Text = TxtEvap(Me.a, Me.b, Me.c, 4)
            FrmJavab.TxtHava1.Text = TxtEvap(Me.a, Me.b, Me.c, 5)
            FrmJavab.TxtF1.Text = PorTah
        ElseIf FrmJavab.TxtMdl2.Text = "" Then
            FrmJavab.TxtMdl2.Text = TxtEvap(Me.a, Me.b, Me.c, 0)
            FrmJavab.TxtNo2.Text = CmbxEvapNo_Evap.Text
            FrmJavab.TxtCap2.Text = Int(Val(Str(Val(TxtEvap(Me.a, Me.b, Me.c, 1)) * FRef)) * 100) / 100
            FrmJavab.TxtSath2.Text = TxtEvap(Me.a, Me.b, Me.c, 2)
            FrmJavab.TxtFanDia2.Text = TxtEvap(Me.a, Me.b, Me.c, 3)
            FrmJavab.TxtFanNo2.Text = TxtEvap(Me.a, Me.b, Me.c, 4)
            FrmJavab.TxtHava2.Text = TxtEvap(Me.a, Me.b, Me.c, 5)
            FrmJavab.TxtF2.Text = PorTah
        ElseIf FrmJavab.TxtMdl3.Text = "" Then
            FrmJavab.TxtMdl3.Text = TxtEvap(Me.a, Me.b, Me.c, 0)
            FrmJavab.TxtNo3.Text = CmbxEvapNo_Evap.Text
            FrmJavab.TxtCap3.Text = Int(Val(Str(Val(TxtEvap(Me.a, Me.b, Me.c, 1)) * FRef)) * 100) / 100
            FrmJavab.TxtSath3.Text = TxtEvap(Me.a, Me.b, Me.c, 2)
            FrmJavab.TxtFanDia3.Text = TxtEvap(Me.a, Me.b, Me.c, 3)
            FrmJavab.TxtFanNo3.Text = TxtEvap(Me.a, Me.b, Me.c, 4)
            FrmJavab.TxtHava3.Text = TxtEvap(Me.a, Me.b, Me.c, 5)
            FrmJavab.TxtF3.Text = PorTah
        ElseIf FrmJavab.TxtMdl4.Text = "" Then
            FrmJavab.TxtMdl4.Text = TxtEvap(Me.a, Me.b, Me.c, 0)
            FrmJavab.TxtNo4.Text = CmbxEvapNo_Evap.Text
            FrmJavab.TxtCap4.Text = Int(Val(Str(Val(TxtEvap(Me.a, Me.b, Me.c, 1)) * FRef)) * 100) / 100
            FrmJavab.TxtSath4.Text = TxtEvap(Me.a, Me.b, Me.c, 2)
            FrmJavab.TxtFanDia4.Text = TxtEvap(Me.a, Me.b, Me.c, 3)
            FrmJavab.TxtFanNo4.Text = TxtEvap(Me.a, Me.b, Me.c, 4)
            FrmJavab.TxtHava4.Text = TxtEvap(Me.a, Me.b, Me.c, 5)
            FrmJavab.TxtF4.Text = PorTah
        End If
        ' FontF and FontE are copied from FrmJavab on every call, whether or not a row was filled.
        FontF = FrmJavab.Txt1.Font
        FontE = FrmJavab.TxtMdl1.Font
    End Sub
    ''' <summary>
    ''' Fills the next free row from TxtCond columns 0 to 5, scales the capacity by Zarib, and
    ''' builds the model text from the RbtnH and RbtnS choice. Unlike Por and PorWCond, it writes no
    ''' count cell.
    ''' </summary>
    Private Sub PorCond()
        Dim Por As Double
        ' CondCap over HeatRej is floored to two decimals, so 0.987 becomes 0.98.
        Por = Int(CondCap / HeatRej * 100) / 100
        Dim Tmp As String = TxtCond(Me.b, Me.c, 0)
        Dim doTmp As String = Nothing

        If RbtnH.Checked = False And RbtnS.Checked = True Then
            doTmp = Tmp
        ElseIf RbtnS.Checked = False And RbtnH.Checked = True Then
            ' Replace compares case-sensitively by default, so only capital S becomes H, and every
            ' S in the text changes, not just the first.
            doTmp = Replace(Tmp, "S", "H")
        ElseIf RbtnH.Checked = True And RbtnS.Checked = True Then
            ' Reversing, padding or cutting with LSet to 4, then reversing again keeps the last
            ' four characters of Tmp, left-padded with spaces if Tmp is shorter: "ABC1234" gives
            ' "ABC1234, HCH-1234", and "AB" gives "AB, HCH-  AB".
            doTmp = Tmp & ", HCH-" & StrReverse(LSet(StrReverse(Tmp), 4))
        End If

        ' With neither button checked, doTmp stays Nothing, so the model cell reads empty and the next
        ' call fills the same row again.
        If FrmJavab.TxtMdl1.Text = "" Then
            FrmJavab.TxtMdl1.Text = doTmp
            ' Val reads the cell, so non-numeric text becomes 0, as it does in Por.
            FrmJavab.TxtCap1.Text = Int(Val(Str(Val(TxtCond(Me.b, Me.c, 1)) * Zarib)) * 100) / 100
            FrmJavab.TxtSath1.Text = TxtCond(Me.b, Me.c, 2)
            FrmJavab.TxtFanDia1.Text = TxtCond(Me.b, Me.c, 3)
            FrmJavab.TxtFanNo1.Text = TxtCond(Me.b, Me.c, 4)
            FrmJavab.TxtHava1.Text = TxtCond(Me.b, Me.c, 5)
            FrmJavab.TxtF1.Text = Por
        ElseIf FrmJavab.TxtMdl2.Text = "" Then
            FrmJavab.TxtMdl2.Text = doTmp
            FrmJavab.TxtCap2.Text = Int(Val(Str(Val(TxtCond(Me.b, Me.c, 1)) * Zarib)) * 100) / 100
            FrmJavab.TxtSath2.Text = TxtCond(Me.b, Me.c, 2)
            FrmJavab.TxtFanDia2.Text = TxtCond(Me.b, Me.c, 3)
            FrmJavab.TxtFanNo2.Text = TxtCond(Me.b, Me.c, 4)
            FrmJavab.TxtHava2.Text = TxtCond(Me.b, Me.c, 5)
            FrmJavab.TxtF2.Text = Por
        ElseIf FrmJavab.TxtMdl3.Text = "" Then
            FrmJavab.TxtMdl3.Text = doTmp
            FrmJavab.TxtCap3.Text = Int(Val(Str(Val(TxtCond(Me.b, Me.c, 1)) * Zarib)) * 100) / 100
            FrmJavab.TxtSath3.Text = TxtCond(Me.b, Me.c, 2)
            FrmJavab.TxtFanDia3.Text = TxtCond(Me.b, Me.c, 3)
            FrmJavab.TxtFanNo3.Text = TxtCond(Me.b, Me.c, 4)
            FrmJavab.TxtHava3.Text = TxtCond(Me.b, Me.c, 5)
            FrmJavab.TxtF3.Text = Por
        ElseIf FrmJavab.TxtMdl4.Text = "" Then
            FrmJavab.TxtMdl4.Text = doTmp
            FrmJavab.TxtCap4.Text = Int(Val(Str(Val(TxtCond(Me.b, Me.c, 1)) * Zarib)) * 100) / 100
            FrmJavab.TxtSath4.Text = TxtCond(Me.b, Me.c, 2)
            FrmJavab.TxtFanDia4.Text = TxtCond(Me.b, Me.c, 3)
            FrmJavab.TxtFanNo4.Text = TxtCond(Me.b, Me.c, 4)
            FrmJavab.TxtHava4.Text = TxtCond(Me.b, Me.c, 5)
            FrmJavab.TxtF4.Text = Por
        End If
        FontF = FrmJavab.Txt1.Font
        FontE = FrmJavab.TxtMdl1.Font
    End Sub
    ''' <summary>
    ''' Fills the next free row from TxtWCond columns 0 to 6. The capacity text is copied without
    ''' scaling, and the count cell takes column 6 instead of a picker value.
    ''' </summary>
    Private Sub PorWCond()
        ' The ratio is floored to two decimals the same way as in Por.
        Dim Por As Double = Int(WCondCap / HeatW * 100) / 100
        If FrmJavab.TxtMdl1.Text = "" Then
            FrmJavab.TxtMdl1.Text = TxtWCond(Me.b, Me.c, 0)
            FrmJavab.TxtCap1.Text = TxtWCond(Me.b, Me.c, 1)
            FrmJavab.TxtSath1.Text = TxtWCond(Me.b, Me.c, 2)
            FrmJavab.TxtFanDia1.Text = TxtWCond(Me.b, Me.c, 3)
            FrmJavab.TxtFanNo1.Text = TxtWCond(Me.b, Me.c, 4)
            FrmJavab.TxtHava1.Text = TxtWCond(Me.b, Me.c, 5)
            FrmJavab.TxtF1.Text = Por
            FrmJavab.TxtNo1.Text = TxtWCond(Me.b, Me.c, 6)
        ElseIf FrmJavab.TxtMdl2.Text = "" Then
            FrmJavab.TxtMdl2.Text = TxtWCond(Me.b, Me.c, 0)
            FrmJavab.TxtCap2.Text = TxtWCond(Me.b, Me.c, 1)
            FrmJavab.TxtSath2.Text = TxtWCond(Me.b, Me.c, 2)
            FrmJavab.TxtFanDia2.Text = TxtWCond(Me.b, Me.c, 3)
            FrmJavab.TxtFanNo2.Text = TxtWCond(Me.b, Me.c, 4)
            FrmJavab.TxtHava2.Text = TxtWCond(Me.b, Me.c, 5)
            FrmJavab.TxtF2.Text = Por
            FrmJavab.TxtNo2.Text = TxtWCond(Me.b, Me.c, 6)
        ElseIf FrmJavab.TxtMdl3.Text = "" Then
            FrmJavab.TxtMdl3.Text = TxtWCond(Me.b, Me.c, 0)
            FrmJavab.TxtCap3.Text = TxtWCond(Me.b, Me.c, 1)
            FrmJavab.TxtSath3.Text = TxtWCond(Me.b, Me.c, 2)
            FrmJavab.TxtFanDia3.Text = TxtWCond(Me.b, Me.c, 3)
            FrmJavab.TxtFanNo3.Text = TxtWCond(Me.b, Me.c, 4)
            FrmJavab.TxtHava3.Text = TxtWCond(Me.b, Me.c, 5)
            FrmJavab.TxtF3.Text = Por
            FrmJavab.TxtNo3.Text = TxtWCond(Me.b, Me.c, 6)
        ElseIf FrmJavab.TxtMdl4.Text = "" Then
            FrmJavab.TxtMdl4.Text = TxtWCond(Me.b, Me.c, 0)
            FrmJavab.TxtCap4.Text = TxtWCond(Me.b, Me.c, 1)
            FrmJavab.TxtSath4.Text = TxtWCond(Me.b, Me.c, 2)
            FrmJavab.TxtFanDia4.Text = TxtWCond(Me.b, Me.c, 3)
            FrmJavab.TxtFanNo4.Text = TxtWCond(Me.b, Me.c, 4)
            FrmJavab.TxtHava4.Text = TxtWCond(Me.b, Me.c, 5)
            FrmJavab.TxtF4.Text = Por
            FrmJavab.TxtNo4.Text = TxtWCond(Me.b, Me.c, 6)
        End If
        FontF = FrmJavab.Txt1.Font
        FontE = FrmJavab.TxtMdl1.Font
    End Sub
    ''' <summary>
    ''' CheckedChanged is raised both when the button becomes checked and when it becomes unchecked.
    ''' The body does not read Checked, so it runs the same either way, and the other mode handlers
    ''' work the same.
    ''' </summary>
    Private Sub RBtnFru_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBtnFru.CheckedChanged
        Me.Lbl1.Text = "نگه داری طولانی مدت بالای صفر محصولاتی که دارای بار تنفسی می باشند شامل انواع میوه و سبزیجات "
        Me.Lbl2.Text = "شرایط نگه داری:"
        ' Lbl3 shows the mode's two temperatures as display text only; nothing here keeps them as
        ' numbers.
        Me.Lbl3.Text = "ΔT = 6 ˚ C / 0 ˚ C"
        Me.Lbl4.Text = "دمای سردخانه ="
        Me.LblCompNo.Visible = False
        Me.CmbxCmpNo.Visible = False
        ' Every mode switch clears the model picker text, so a selection made under the previous
        ' mode does not carry over.
        Me.CmbxCmpMdl_Evap.Text = ""
        Me.LblEvapNo_Evap.Visible = True
        Me.CmbxEvapNo_Evap.Visible = True
        ' Each mode shows its own picture from the project resources.
        Me.PicCadr.Image = My.Resources.mive
    End Sub
    Private Sub RBtnDai_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBtnDai.CheckedChanged
        Me.Lbl1.Text = "نگه داری بالای صفر کلیه مواد غذایی بدون بار تنفسی شامل  لبنیات، مواد پروتئیتی و ... "
        Me.Lbl2.Text = "شرایط نگه داری:"
        Me.Lbl3.Text = "ΔT = 8 ˚ C / 0 ˚ C"
        Me.Lbl4.Text = "دمای سردخانه ="
        Me.LblCompNo.Visible = False
        Me.CmbxCmpNo.Visible = False
        Me.CmbxCmpMdl_Evap.Text = ""
        Me.LblEvapNo_Evap.Visible = True
        Me.CmbxEvapNo_Evap.Visible = True
        Me.PicCadr.Image = My.Resources.labaniat
    End Sub
    Private Sub RBtnMee_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBtnMee.CheckedChanged
        Me.Lbl1.Text = "نگه داری زیر صفر کلیه مواد پروتئینی شامل گوشت و مرغ و ماهی"
        Me.Lbl2.Text = "شرایط نگه داری:"
        Me.Lbl3.Text = "ΔT = 7 ˚ C / -18 ˚ C"
        Me.Lbl4.Text = "دمای سردخانه ="
        Me.LblCompNo.Visible = False
        Me.CmbxCmpNo.Visible = False
        Me.CmbxCmpMdl_Evap.Text = ""
        Me.LblEvapNo_Evap.Visible = True
        Me.CmbxEvapNo_Evap.Visible = True
        Me.PicCadr.Image = My.Resources.gusht
    End Sub
    Private Sub RBtnIce_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBtnIce.CheckedChanged
        Me.Lbl1.Text = "نگه داری زیر صفر مواد غذایی در دماهای پائین مانند بستنی"
        Me.Lbl2.Text = "شرایط نگه داری:"
        Me.Lbl3.Text = "ΔT = 6 ˚ C / -25 ˚ C"
        Me.Lbl4.Text = "دمای سردخانه ="
        Me.LblCompNo.Visible = False
        Me.CmbxCmpNo.Visible = False
        Me.CmbxCmpMdl_Evap.Text = ""
        Me.LblEvapNo_Evap.Visible = True
        Me.CmbxEvapNo_Evap.Visible = True
        Me.PicCadr.Image = My.Resources.bastani
    End Sub
    Private Sub RBtnpish_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBtnPish.CheckedChanged
        Me.Lbl1.Text = "پیش سردکن مواد پروتئینی مانند گوشت و مرغ"
        Me.Lbl2.Text = "شرایط نگه داری:"
        Me.Lbl3.Text = "ΔT = 5 ˚ C / 0 ˚ C"
        Me.Lbl4.Text = "دمای سردخانه ="
        Me.LblCompNo.Visible = False
        Me.CmbxCmpNo.Visible = False
        Me.CmbxCmpMdl_Evap.Text = ""
        Me.LblEvapNo_Evap.Visible = True
        Me.CmbxEvapNo_Evap.Visible = True
        Me.PicCadr.Image = My.Resources.pish

    End Sub
    ''' <summary>
    ''' Unlike the other five mode handlers, this one shows the compressor-count picker, hides the
    ''' evaporator-count picker and gives Lbl2 a different caption.
    ''' </summary>
    Private Sub RBtnTun_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBtnTun.CheckedChanged
        Me.Lbl1.Text = "انجماد سریع مواد غذایی"
        Me.Lbl2.Text = "شرایط کارکرد:"
        Me.Lbl3.Text = "ΔT = 5 ˚ C / -40 ˚ C"
        Me.Lbl4.Text = "دمای سردخانه ="
        Me.LblCompNo.Visible = True
        Me.CmbxCmpNo.Visible = True
        Me.CmbxCmpMdl_Evap.Text = ""
        Me.LblEvapNo_Evap.Visible = False
        Me.CmbxEvapNo_Evap.Visible = False
        Me.PicCadr.Image = My.Resources.tunel
    End Sub

End Class
