' Manages the four result rows shown on FrmJavab. khali blanks every box and picture in rows 1 to
' 4 and hides the info panels and the table, while Por, PorCond and PorWCond each write one
' catalogue entry into the first row whose model box is empty. The entry is read from TxtEvap,
' TxtCond or TxtWCond using the indexes a, b and c plus a column number. Whether TxtMdl1 to
' TxtMdl4 are empty is the only record of which rows are used, so khali must run before a new set
' of fills, and a fill made while all four rows are taken writes nothing. Each filled row's F box
' gets the required capacity divided by Capacity, cut to two decimals.
Partial Public Class FrmCalc
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resets rows 1 to 4. Emptying the TxtMdl boxes is what frees the rows for the fill methods
    ''' below.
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

        ' Clears the row pictures, which none of the three fill methods in this class sets.
        FrmJavab.PicAbaad1.Image = Nothing
        FrmJavab.PicAbaad2.Image = Nothing
        FrmJavab.PicAbaad3.Image = Nothing
        FrmJavab.PicAbaad4.Image = Nothing

        FrmJavab.PanelInfEvap.Visible = False
        FrmJavab.PanelInfCond.Visible = False
        FrmJavab.PanelInfWCond.Visible = False
        FrmJavab.Table.Visible = False
    End Sub


    ''' <summary>
    ''' Fills one row from TxtEvap, with the unit count fixed at "1" and the capacity scaled by
    ''' FRef.
    ''' </summary>
    Private Sub Por()
        Dim Tedad As Double
        ' The ratio is computed before the free row is found, so it is worked out even when no row
        ' is free. For example, EvapCap 10 and Capacity 3 give 333.33 after the multiply, which
        ' Int cuts to 333 and shows as 3.33.
        Tedad = Int(EvapCap / Capacity * 100) / 100
        ' The checks run in order from row 1 to row 4, so rows fill top-down. Only the model box
        ' is tested, not the other boxes of the row.
        If FrmJavab.TxtMdl1.Text = "" Then
            FrmJavab.TxtMdl1.Text = TxtEvap(a, b, c, 0)
            FrmJavab.TxtNo1.Text = "1"
            ' The catalogue capacity is scaled by FRef and truncated to two decimals, so 5.678 ×
            ' 1.1 = 6.2458 shows as 6.24.
            FrmJavab.TxtCap1.Text = Int(Val(Str(Val(TxtEvap(a, b, c, 1)) * FRef)) * 100) / 100
            FrmJavab.TxtSath1.Text = TxtEvap(a, b, c, 2)
            FrmJavab.TxtFanDia1.Text = TxtEvap(a, b, c, 3)
            FrmJavab.TxtFanNo1.Text = TxtEvap(a, b, c, 4)
            FrmJavab.TxtHava1.Text = TxtEvap(a, b, c, 5)
            FrmJavab.TxtF1.Text = CStr(Tedad)
        ElseIf FrmJavab.TxtMdl2.Text = "" Then
            FrmJavab.TxtMdl2.Text = TxtEvap(a, b, c, 0)
            FrmJavab.TxtNo2.Text = "1"
            FrmJavab.TxtCap2.Text = Int(Val(Str(Val(TxtEvap(a, b, c, 1)) * FRef)) * 100) / 100
            FrmJavab.TxtSath2.Text = TxtEvap(a, b, c, 2)
            FrmJavab.TxtFanDia2.Text = TxtEvap(a, b, c, 3)
            FrmJavab.TxtFanNo2.Text = TxtEvap(a, b, c, 4)
            FrmJavab.TxtHava2.Text = TxtEvap(a, b, c, 5)
            FrmJavab.TxtF2.Text = CStr(Tedad)
        ElseIf FrmJavab.TxtMdl3.Text = "" Then
            FrmJavab.TxtMdl3.Text = TxtEvap(a, b, c, 0)
            FrmJavab.TxtNo3.Text = "1"
            FrmJavab.TxtCap3.Text = Int(Val(Str(Val(TxtEvap(a, b, c, 1)) * FRef)) * 100) / 100
            FrmJavab.TxtSath3.Text = TxtEvap(a, b, c, 2)
            FrmJavab.TxtFanDia3.Text = TxtEvap(a, b, c, 3)
            FrmJavab.TxtFanNo3.Text = TxtEvap(a, b, c, 4)
            FrmJavab.TxtHava3.Text = TxtEvap(a, b, c, 5)
            FrmJavab.TxtF3.Text = CStr(Tedad)
        ElseIf FrmJavab.TxtMdl4.Text = "" Then
            FrmJavab.TxtMdl4.Text = TxtEvap(a, b, c, 0)
            FrmJavab.TxtNo4.Text = "1"
            FrmJavab.TxtCap4.Text = Int(Val(Str(Val(TxtEvap(a, b, c, 1)) * FRef)) * 100) / 100
            FrmJavab.TxtSath4.Text = TxtEvap(a, b, c, 2)
            FrmJavab.TxtFanDia4.Text = TxtEvap(a, b, c, 3)
            FrmJavab.TxtFanNo4.Text = TxtEvap(a, b, c, 4)
            FrmJavab.TxtHava4.Text = TxtEvap(a, b, c, 5)
            FrmJavab.TxtF4.Text = CStr(Tedad)
        End If
    End Sub

    ''' <summary>
    ''' Fills one row from TxtCond, scaling the capacity by Zarib and building the model text from
    ''' the two radio buttons. It leaves the TxtNo box of the row untouched.
    ''' </summary>
    Private Sub PorCond()
        Dim Tedad As Double
        Tedad = Int(CondCap / Capacity * 100) / 100
        Dim OrgModel As String
        Dim Model As String
        OrgModel = TxtCond(b, c, 0)
        ' With only RbtnS checked the model is used as is, and with only RbtnH checked every "S"
        ' in it becomes "H". If neither button is checked, Model stays Nothing, the row's model
        ' box is left empty, and the next fill takes that same row again.
        If RbtnH.Checked = False And RbtnS.Checked = True Then
            Model = OrgModel
        ElseIf RbtnS.Checked = False And RbtnH.Checked = True Then
            Model = Replace(OrgModel, "S", "H")
        ElseIf RbtnH.Checked = True And RbtnS.Checked = True Then
            ' The nested calls keep the last four characters of the model: it is reversed, LSet
            ' keeps the first four characters (padding with spaces if shorter), and it is reversed
            ' back. "AB-S120" becomes "AB-S120, HCH-S120".
            Model = OrgModel & ", HCH-" & StrReverse(LSet(StrReverse(OrgModel), 4))
        End If
        If FrmJavab.TxtMdl1.Text = "" Then
            FrmJavab.TxtMdl1.Text = Model
            ' Uses the same truncation to two decimals as the evaporator rows. Str and Val both
            ' use a period as the decimal separator, so the round trip does not depend on the
            ' regional settings.
            FrmJavab.TxtCap1.Text = Int(Val(Str(Val(TxtCond(b, c, 1)) * Zarib)) * 100) / 100
            FrmJavab.TxtSath1.Text = TxtCond(b, c, 2)
            FrmJavab.TxtFanDia1.Text = TxtCond(b, c, 3)
            FrmJavab.TxtFanNo1.Text = TxtCond(b, c, 4)
            FrmJavab.TxtHava1.Text = TxtCond(b, c, 5)
            FrmJavab.TxtF1.Text = CStr(Tedad)
        ElseIf FrmJavab.TxtMdl2.Text = "" Then
            FrmJavab.TxtMdl2.Text = Model
            FrmJavab.TxtCap2.Text = Int(Val(Str(Val(TxtCond(b, c, 1)) * Zarib)) * 100) / 100
            FrmJavab.TxtSath2.Text = TxtCond(b, c, 2)
            FrmJavab.TxtFanDia2.Text = TxtCond(b, c, 3)
            FrmJavab.TxtFanNo2.Text = TxtCond(b, c, 4)
            FrmJavab.TxtHava2.Text = TxtCond(b, c, 5)
            FrmJavab.TxtF2.Text = CStr(Tedad)
        ElseIf FrmJavab.TxtMdl3.Text = "" Then
            FrmJavab.TxtMdl3.Text = Model
            FrmJavab.TxtCap3.Text = Int(Val(Str(Val(TxtCond(b, c, 1)) * Zarib)) * 100) / 100
            FrmJavab.TxtSath3.Text = TxtCond(b, c, 2)
            FrmJavab.TxtFanDia3.Text = TxtCond(b, c, 3)
            FrmJavab.TxtFanNo3.Text = TxtCond(b, c, 4)
            FrmJavab.TxtHava3.Text = TxtCond(b, c, 5)
            FrmJavab.TxtF3.Text = CStr(Tedad)
        ElseIf FrmJavab.TxtMdl4.Text = "" Then
            FrmJavab.TxtMdl4.Text = Model
            FrmJavab.TxtCap4.Text = Int(Val(Str(Val(TxtCond(b, c, 1)) * Zarib)) * 100) / 100
            FrmJavab.TxtSath4.Text = TxtCond(b, c, 2)
            FrmJavab.TxtFanDia4.Text = TxtCond(b, c, 3)
            FrmJavab.TxtFanNo4.Text = TxtCond(b, c, 4)
            FrmJavab.TxtHava4.Text = TxtCond(b, c, 5)
            FrmJavab.TxtF4.Text = CStr(Tedad)
        End If
    End Sub

    ''' <summary>
    ''' Fills one row from TxtWCond, with every value except the F ratio copied straight from the
    ''' table.
    ''' </summary>
    Private Sub PorWCond()
        Dim Tedad As Double
        Tedad = Int(WCondCap / Capacity * 100) / 100
        If FrmJavab.TxtMdl1.Text = "" Then
            FrmJavab.TxtMdl1.Text = TxtWCond(b, c, 0)
            ' Unlike the other two fill methods, the capacity is not scaled or truncated here.
            FrmJavab.TxtCap1.Text = TxtWCond(b, c, 1)
            FrmJavab.TxtSath1.Text = TxtWCond(b, c, 2)
            FrmJavab.TxtFanDia1.Text = TxtWCond(b, c, 3)
            FrmJavab.TxtFanNo1.Text = TxtWCond(b, c, 4)
            FrmJavab.TxtHava1.Text = TxtWCond(b, c, 5)
            FrmJavab.TxtF1.Text = CStr(Tedad)
            ' The unit count comes from column 6 of the table, a column the other two tables are
            ' not read for.
            FrmJavab.TxtNo1.Text = TxtWCond(b, c, 6)
        ElseIf FrmJavab.TxtMdl2.Text = "" Then
            FrmJavab.TxtMdl2.Text = TxtWCond(b, c, 0)
            FrmJavab.TxtCap2.Text = TxtWCond(b, c, 1)
            FrmJavab.TxtSath2.Text = TxtWCond(b, c, 2)
            FrmJavab.TxtFanDia2.Text = TxtWCond(b, c, 3)
            FrmJavab.TxtFanNo2.Text = TxtWCond(b, c, 4)
            FrmJavab.TxtHava2.Text = TxtWCond(b, c, 5)
            FrmJavab.TxtF2.Text = CStr(Tedad)
            FrmJavab.TxtNo2.Text = TxtWCond(b, c, 6)
        ElseIf FrmJavab.TxtMdl3.Text = "" Then
            FrmJavab.TxtMdl3.Text = TxtWCond(b, c, 0)
            FrmJavab.TxtCap3.Text = TxtWCond(b, c, 1)
            FrmJavab.TxtSath3.Text = TxtWCond(b, c, 2)
            FrmJavab.TxtFanDia3.Text = TxtWCond(b, c, 3)
            FrmJavab.TxtFanNo3.Text = TxtWCond(b, c, 4)
            FrmJavab.TxtHava3.Text = TxtWCond(b, c, 5)
            FrmJavab.TxtF3.Text = CStr(Tedad)
            FrmJavab.TxtNo3.Text = TxtWCond(b, c, 6)
        ElseIf FrmJavab.TxtMdl4.Text = "" Then
            FrmJavab.TxtMdl4.Text = TxtWCond(b, c, 0)
            FrmJavab.TxtCap4.Text = TxtWCond(b, c, 1)
            FrmJavab.TxtSath4.Text = TxtWCond(b, c, 2)
            FrmJavab.TxtFanDia4.Text = TxtWCond(b, c, 3)
            FrmJavab.TxtFanNo4.Text = TxtWCond(b, c, 4)
            FrmJavab.TxtHava4.Text = TxtWCond(b, c, 5)
            FrmJavab.TxtF4.Text = CStr(Tedad)
            FrmJavab.TxtNo4.Text = TxtWCond(b, c, 6)
        End If
    End Sub

End Class
