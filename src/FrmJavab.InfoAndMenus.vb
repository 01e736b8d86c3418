' Handles the form's info, navigation, print and help actions. The info button fills the txtmdl
' array from the four model text boxes and shows one of three info panels, chosen by the form's
' background colour. It then copies the model texts into each panel's labels and fills the rows
' through Inf1. Inf1 reads the shared Code and i fields, so callers must set both first. The Print
' item hooks the info and dimension handlers onto later Print clicks and prepares FrmPP's choices
' from the model texts.
Option Strict Off
Option Explicit On
Partial Public Class FrmJavab
    Inherits System.Windows.Forms.Form

    Private Sub BtnInf_Click(ByVal sender As System.Object, _
ByVal e As System.EventArgs) Handles BtnInf.Click
        ' Only slots 1 to 4 are filled, matching the loop below, so slot 0 is never used here.
        txtmdl(1) = TxtMdl1
        txtmdl(2) = TxtMdl2
        txtmdl(3) = TxtMdl3
        txtmdl(4) = TxtMdl4

        Table.Visible = False
        ' The background colour is the only thing that picks the panel: LightGoldenrodYellow runs
        ' JaJaEvap, the ARGB (234, 226, 235) colour runs JaJaCond, and any other colour shows
        ' PanelInfWCond with neither call.
        If Me.BackColor = Color.LightGoldenrodYellow Then
            PanelInfEvap.Visible = True
            PanelInfCond.Visible = False
            PanelInfWCond.Visible = False
            JaJaEvap()
        ElseIf Me.BackColor = Color.FromArgb(234, 226, 235) Then
            PanelInfCond.Visible = True
            PanelInfEvap.Visible = False
            PanelInfWCond.Visible = False
            JaJaCond()
        Else
            PanelInfWCond.Visible = True
            PanelInfEvap.Visible = False
            PanelInfCond.Visible = False
        End If

        LblEvapMdl1.Text = TxtMdl1.Text
        LblEvapMdl2.Text = TxtMdl2.Text
        LblEvapMdl3.Text = TxtMdl3.Text
        LblEvapMdl4.Text = TxtMdl4.Text
        LblCondMdl1.Text = TxtMdl1.Text
        LblCondMdl2.Text = TxtMdl2.Text
        LblCondMdl3.Text = TxtMdl3.Text
        LblCondMdl4.Text = TxtMdl4.Text
        LblMdlW1.Text = TxtMdl1.Text
        LblMdlW2.Text = TxtMdl2.Text
        LblMdlW3.Text = TxtMdl3.Text
        LblMdlW4.Text = TxtMdl4.Text


        ' The loop writes to the class-level i that Inf1 passes on as the row number, so it must
        ' not be replaced by a local loop variable.
        For i = 1 To 4

            ' Reversing, padding or cutting to 3 characters and reversing back keeps the last
            ' three characters. For "AB1234" this gives "234" and Val returns 234; "12" becomes "
            ' 12", giving 12; empty text gives 0.
            Code = Val(StrReverse(Microsoft.VisualBasic.LSet(StrReverse(txtmdl(i).Text), 3)))


            Inf1()

            ' The same step keeps the last four characters, so "AB1234" gives 1234, and row i is
            ' filled again with this code.
            Code = Val(StrReverse(Microsoft.VisualBasic.LSet(StrReverse(txtmdl(i).Text), 4)))

            Inf1()

        Next i
        ' The Khat items shown with each model depend on whether TxtMdl3 and TxtMdl2 hold any
        ' text.
        If TxtMdl3.Text = "" Then
            Khat1.Visible = False
            Khat7.Visible = False
            Khat4.Visible = False
        Else
            Khat1.Visible = True
            Khat7.Visible = True
            Khat4.Visible = True
        End If
        If TxtMdl2.Text = "" Then
            Khat2.Visible = False
            Khat8.Visible = False
            Khat5.Visible = False
        Else
            Khat2.Visible = True
            Khat8.Visible = True
            Khat5.Visible = True
        End If
    End Sub


    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, _
ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        ' The program closes only when the user picks OK. Cancel leaves everything open.
        If MsgBox("آیا قصد خروج از این برنامه را دارید؟", _
 MsgBoxStyle.OkCancel + MsgBoxStyle.MsgBoxRight, _
 "تأیید خروج") = MsgBoxResult.Ok Then FrmP1.Close() Else Exit Sub

    End Sub

    Private Sub ShowStartPageToolStripMenuItem_Click(ByVal sender As System.Object, _
ByVal e As System.EventArgs) Handles ShowStartPageToolStripMenuItem.Click
        ' This form, FrmUnit and FrmCalc are closed before the start form FrmP1 is shown again.
        Me.Close()
        FrmUnit.Close()
        FrmCalc.Close()
        FrmP1.Show()

    End Sub

    Private Sub ClientInformationToolStripMenuItem_Click(ByVal sender As System.Object, _
ByVal e As System.EventArgs) Handles ClientInformationToolStripMenuItem.Click
        FrmInf.Show()

    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, _
ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click

        About.Show()


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
        FrmUnit.Close()
        FrmCalc.Close()
        FrmP1.Show()
    End Sub
    Public Sub handler()
        ' Each call leaves both handlers subscribed exactly once. They do not run for the Print click
        ' already in progress, only on later ones.
        RemoveHandler PrintToolStripMenuItem.Click, AddressOf BtnInf_Click
        RemoveHandler PrintToolStripMenuItem.Click, AddressOf BtnDim_Click
        AddHandler PrintToolStripMenuItem.Click, AddressOf BtnInf_Click
        AddHandler PrintToolStripMenuItem.Click, AddressOf BtnDim_Click
    End Sub
    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        ' After this call, each later Print click also runs BtnInf_Click and BtnDim_Click.
        handler()
        FrmPP.Rbtn1.Text = TxtMdl1.Text
        FrmPP.Rbtn2.Text = TxtMdl2.Text
        FrmPP.Rbtn3.Text = TxtMdl3.Text
        FrmPP.Rbtn4.Text = TxtMdl4.Text

        ' A model with empty text keeps its radio button in FrmPP hidden.
        If TxtMdl1.Text = "" Then
            FrmPP.Rbtn1.Visible = False
        End If
        If TxtMdl2.Text = "" Then
            FrmPP.Rbtn2.Visible = False
        End If
        If TxtMdl3.Text = "" Then
            FrmPP.Rbtn3.Visible = False
        End If
        If TxtMdl4.Text = "" Then
            FrmPP.Rbtn4.Visible = False
        End If
        FrmPP.Show()
    End Sub

    Private Sub HelpToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem1.Click
        Dim fname As String
        fname = Application.StartupPath & "\help.pdf"
        ' Process.Start opens help.pdf from the program's start folder with the program the system
        ' has set for that file type.
        Process.Start(fname)
    End Sub
    ''' <summary>
    ''' Writes the technical data of the model whose code is in Code into row i of the info panel.
    ''' </summary>
    Private Sub Inf1()
        ModelInf.Fill(Me, Code, i)
    End Sub
End Class
