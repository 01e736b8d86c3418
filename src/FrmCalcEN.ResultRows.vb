' Adds one result row to the four-row table on FrmJavabEN, one method each for the TxtEvap,
' TxtCond and TxtWCond tables. Each method writes into the first row whose TxtMdl box is empty, so
' successive calls fill rows 1 to 4 in order. Once all four are taken, a call writes nothing. Each
' row gets a model, a capacity, columns 2 to 5 of the chosen table entry, and F, the ratio of that
' part's capacity to Capacity.
Partial Public Class FrmCalcEN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads entry a, b, c of TxtEvap, with column 0 as the model and column 1 as the capacity.
    ''' </summary>
    Private Sub Por()

        ' The ratio is cut to two decimals, not rounded: EvapCap 37 and Capacity 12 give 3.0833,
        ' then 308.33, Int gives 308, and F is 3.08.
        Dim F As Double = Int(EvapCap / Capacity * 100) / 100

        ' An empty TxtMdl box marks a free row, so only the first free row is filled per call.
        If FrmJavabEN.TxtMdl1.Text = "" Then
            FrmJavabEN.TxtMdl1.Text = TxtEvap(a, b, c, 0)
            FrmJavabEN.TxtNo1.Text = "1"
            ' Str turns the scaled capacity into text with a period as the decimal mark, and Val
            ' reads it back. The last step cuts it to two decimals: 12.345 times an FRef of 1
            ' gives 1234.5, Int gives 1234, and the box shows 12.34.
            FrmJavabEN.TxtCap1.Text = Int(Val(Str(Val(TxtEvap(a, b, c, 1)) * FRef)) * 100) / 100
            FrmJavabEN.TxtSath1.Text = TxtEvap(a, b, c, 2)
            FrmJavabEN.TxtFanDia1.Text = TxtEvap(a, b, c, 3)

            FrmJavabEN.TxtFanNo1.Text = TxtEvap(a, b, c, 4)
            FrmJavabEN.TxtHava1.Text = TxtEvap(a, b, c, 5)
            ' F is a Double, so its text comes from an implicit conversion that follows the
            ' current culture.
            FrmJavabEN.TxtF1.Text = F
        ElseIf FrmJavabEN.TxtMdl2.Text = "" Then
            FrmJavabEN.TxtMdl2.Text = TxtEvap(a, b, c, 0)
            FrmJavabEN.TxtNo2.Text = "1"
            FrmJavabEN.TxtCap2.Text = Int(Val(Str(Val(TxtEvap(a, b, c, 1)) * FRef)) * 100) / 100
            FrmJavabEN.TxtSath2.Text = TxtEvap(a, b, c, 2)
            FrmJavabEN.TxtFanDia2.Text = TxtEvap(a, b, c, 3)

            FrmJavabEN.TxtFanNo2.Text = TxtEvap(a, b, c, 4)
            FrmJavabEN.TxtHava2.Text = TxtEvap(a, b, c, 5)
            FrmJavabEN.TxtF2.Text = F
        ElseIf FrmJavabEN.TxtMdl3.Text = "" Then
            FrmJavabEN.TxtMdl3.Text = TxtEvap(a, b, c, 0)
            FrmJavabEN.TxtNo3.Text = "1"
            FrmJavabEN.TxtCap3.Text = Int(Val(Str(Val(TxtEvap(a, b, c, 1)) * FRef)) * 100) / 100
            FrmJavabEN.TxtSath3.Text = TxtEvap(a, b, c, 2)
            FrmJavabEN.TxtFanDia3.Text = TxtEvap(a, b, c, 3)

            FrmJavabEN.TxtFanNo3.Text = TxtEvap(a, b, c, 4)
            FrmJavabEN.TxtHava3.Text = TxtEvap(a, b, c, 5)
            FrmJavabEN.TxtF3.Text = F
        ElseIf FrmJavabEN.TxtMdl4.Text = "" Then
            FrmJavabEN.TxtMdl4.Text = TxtEvap(a, b, c, 0)
            FrmJavabEN.TxtNo4.Text = "1"
            FrmJavabEN.TxtCap4.Text = Int(Val(Str(Val(TxtEvap(a, b, c, 1)) * FRef)) * 100) / 100
            FrmJavabEN.TxtSath4.Text = TxtEvap(a, b, c, 2)
            FrmJavabEN.TxtFanDia4.Text = TxtEvap(a, b, c, 3)

            FrmJavabEN.TxtFanNo4.Text = TxtEvap(a, b, c, 4)
            FrmJavabEN.TxtHava4.Text = TxtEvap(a, b, c, 5)
            FrmJavabEN.TxtF4.Text = F
        End If

    End Sub

    ''' <summary>
    ''' Fills a row from entry b, c of TxtCond, building the model text from the RbtnS and RbtnH
    ''' choices. TxtNo is not written, so the row keeps whatever quantity it already showed.
    ''' </summary>
    Private Sub PorCond()

        Dim F As Double = Int(CondCap / Capacity * 100) / 100
        ' Column 0 is read once here, so all three model forms start from the same text.
        Dim CondMdl As String = TxtCond(b, c, 0)
        Dim Model As String

        ' If neither button is checked, Model stays Nothing. A TextBox then shows an empty string,
        ' so the row written below still counts as free on the next call.
        If RbtnH.Checked = False And RbtnS.Checked = True Then

            Model = CondMdl

        ElseIf RbtnS.Checked = False And RbtnH.Checked = True Then

            ' Replace is case-sensitive here and changes every uppercase S in the model, not only
            ' the first one.
            Model = Replace(CondMdl, "S", "H")

        ElseIf RbtnH.Checked = True And RbtnS.Checked = True Then

            ' The inner expression yields the last four characters of the model, so "XS-1234"
            ' becomes "XS-1234, HCH-1234". A model shorter than four characters is padded by LSet,
            ' which puts leading spaces after the reversal.
            Model = CondMdl + ", HCH-" + StrReverse(LSet(StrReverse(CondMdl), 4))

        End If

        If FrmJavabEN.TxtMdl1.Text = "" Then
            FrmJavabEN.TxtMdl1.Text = Model
            ' Column 1 is scaled by Zarib and cut to two decimals the same way as the evaporator
            ' capacity in Por.
            FrmJavabEN.TxtCap1.Text = Int(Val(Str(Val(TxtCond(b, c, 1)) * Zarib)) * 100) / 100
            FrmJavabEN.TxtSath1.Text = TxtCond(b, c, 2)
            FrmJavabEN.TxtFanDia1.Text = TxtCond(b, c, 3)
            FrmJavabEN.TxtFanNo1.Text = TxtCond(b, c, 4)
            FrmJavabEN.TxtHava1.Text = TxtCond(b, c, 5)
            FrmJavabEN.TxtF1.Text = F
        ElseIf FrmJavabEN.TxtMdl2.Text = "" Then
            FrmJavabEN.TxtMdl2.Text = Model
            FrmJavabEN.TxtCap2.Text = Int(Val(Str(Val(TxtCond(b, c, 1)) * Zarib)) * 100) / 100
            FrmJavabEN.TxtSath2.Text = TxtCond(b, c, 2)
            FrmJavabEN.TxtFanDia2.Text = TxtCond(b, c, 3)
            FrmJavabEN.TxtFanNo2.Text = TxtCond(b, c, 4)
            FrmJavabEN.TxtHava2.Text = TxtCond(b, c, 5)
            FrmJavabEN.TxtF2.Text = F
        ElseIf FrmJavabEN.TxtMdl3.Text = "" Then
            FrmJavabEN.TxtMdl3.Text = Model
            FrmJavabEN.TxtCap3.Text = Int(Val(Str(Val(TxtCond(b, c, 1)) * Zarib)) * 100) / 100
            FrmJavabEN.TxtSath3.Text = TxtCond(b, c, 2)
            FrmJavabEN.TxtFanDia3.Text = TxtCond(b, c, 3)
            FrmJavabEN.TxtFanNo3.Text = TxtCond(b, c, 4)
            FrmJavabEN.TxtHava3.Text = TxtCond(b, c, 5)
            FrmJavabEN.TxtF3.Text = F
        ElseIf FrmJavabEN.TxtMdl4.Text = "" Then
            FrmJavabEN.TxtMdl4.Text = Model
            FrmJavabEN.TxtCap4.Text = Int(Val(Str(Val(TxtCond(b, c, 1)) * Zarib)) * 100) / 100
            FrmJavabEN.TxtSath4.Text = TxtCond(b, c, 2)
            FrmJavabEN.TxtFanDia4.Text = TxtCond(b, c, 3)
            FrmJavabEN.TxtFanNo4.Text = TxtCond(b, c, 4)
            FrmJavabEN.TxtHava4.Text = TxtCond(b, c, 5)
            FrmJavabEN.TxtF4.Text = F
        End If

    End Sub

    ''' <summary>
    ''' Fills a row from entry b, c of TxtWCond, which carries one more column than the other
    ''' tables.
    ''' </summary>
    Private Sub PorWCond()

        ' WCondCap is reduced to two decimals exactly as in Por, by truncation.
        Dim F As Double = Int(WCondCap / Capacity * 100) / 100

        If FrmJavabEN.TxtMdl1.Text = "" Then
            FrmJavabEN.TxtMdl1.Text = TxtWCond(b, c, 0)
            ' Unlike the other two methods, the capacity is copied unscaled and untruncated.
            FrmJavabEN.TxtCap1.Text = TxtWCond(b, c, 1)
            FrmJavabEN.TxtSath1.Text = TxtWCond(b, c, 2)
            FrmJavabEN.TxtFanDia1.Text = TxtWCond(b, c, 3)
            FrmJavabEN.TxtFanNo1.Text = TxtWCond(b, c, 4)
            FrmJavabEN.TxtHava1.Text = TxtWCond(b, c, 5)
            FrmJavabEN.TxtF1.Text = F
            ' Column 6 supplies the quantity here, where Por always writes "1".
            FrmJavabEN.TxtNo1.Text = TxtWCond(b, c, 6)
        ElseIf FrmJavabEN.TxtMdl2.Text = "" Then
            FrmJavabEN.TxtMdl2.Text = TxtWCond(b, c, 0)
            FrmJavabEN.TxtCap2.Text = TxtWCond(b, c, 1)
            FrmJavabEN.TxtSath2.Text = TxtWCond(b, c, 2)
            FrmJavabEN.TxtFanDia2.Text = TxtWCond(b, c, 3)
            FrmJavabEN.TxtFanNo2.Text = TxtWCond(b, c, 4)
            FrmJavabEN.TxtHava2.Text = TxtWCond(b, c, 5)
            FrmJavabEN.TxtF2.Text = F
            FrmJavabEN.TxtNo2.Text = TxtWCond(b, c, 6)
        ElseIf FrmJavabEN.TxtMdl3.Text = "" Then
            FrmJavabEN.TxtMdl3.Text = TxtWCond(b, c, 0)
            FrmJavabEN.TxtCap3.Text = TxtWCond(b, c, 1)
            FrmJavabEN.TxtSath3.Text = TxtWCond(b, c, 2)
            FrmJavabEN.TxtFanDia3.Text = TxtWCond(b, c, 3)
            FrmJavabEN.TxtFanNo3.Text = TxtWCond(b, c, 4)
            FrmJavabEN.TxtHava3.Text = TxtWCond(b, c, 5)
            FrmJavabEN.TxtF3.Text = F
            FrmJavabEN.TxtNo3.Text = TxtWCond(b, c, 6)
        ElseIf FrmJavabEN.TxtMdl4.Text = "" Then
            FrmJavabEN.TxtMdl4.Text = TxtWCond(b, c, 0)
            FrmJavabEN.TxtCap4.Text = TxtWCond(b, c, 1)
            FrmJavabEN.TxtSath4.Text = TxtWCond(b, c, 2)
            FrmJavabEN.TxtFanDia4.Text = TxtWCond(b, c, 3)
            FrmJavabEN.TxtFanNo4.Text = TxtWCond(b, c, 4)
            FrmJavabEN.TxtHava4.Text = TxtWCond(b, c, 5)
            FrmJavabEN.TxtF4.Text = F
            FrmJavabEN.TxtNo4.Text = TxtWCond(b, c, 6)
        End If

    End Sub

End Class
