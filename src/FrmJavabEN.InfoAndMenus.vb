' Implements the info button and the menu commands of this form. The info button shows one of
' three info panels, chosen by the form's background color, copies the four model codes into each
' panel's labels, and fills the rows through Inf1. Inf1 reads the shared fields Code and i, so the
' loop sets both before each call. The menu items close forms or show others. The print item
' rewires its own Click handlers before showing FrmPPEN.
Partial Public Class FrmJavabEN
    Inherits System.Windows.Forms.Form

    Private Sub BtnInf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnInf.Click
        ' The txtmdl array is filled from index 1, so the loop below can use i as both array index
        ' and panel row.
        txtmdl(1) = TxtMdl1
        txtmdl(2) = TxtMdl2
        txtmdl(3) = TxtMdl3
        txtmdl(4) = TxtMdl4
        Table.Visible = False

        ' The background color alone selects the panel. Only the first two colors run a
        ' calculation routine; any other color shows the third panel without one.
        If Me.BackColor = Color.LightGoldenrodYellow Then
            PanelInfEvap.Visible = True
            PanelInfCond.Visible = False
            PanelInfWCond.Visible = False
            Call JaJaEvap()
        ElseIf Me.BackColor = Color.FromArgb(234, 226, 235) Then
            PanelInfCond.Visible = True
            PanelInfEvap.Visible = False
            PanelInfWCond.Visible = False
            Call JaJaCond()
        Else : PanelInfWCond.Visible = True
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

        ' i is a class field rather than a local because Inf1 reads it as the target row.
        i = 1

        Do While i <= 4
            ' Reversing, padding or cutting to 3 characters, and reversing back yields the last 3
            ' characters. For example "AB1234" becomes "234", giving 234; "12" becomes " 12",
            ' giving 12; an empty box gives 0.
            Code = Val(StrReverse(LSet(StrReverse(txtmdl(i).Text), 3)))
            Call Inf1()
            ' The same step with 4 characters, so "AB1234" gives 1234. Each model fills a row
            ' twice, once from each code length.
            Code = Val(StrReverse(LSet(StrReverse(txtmdl(i).Text), 4)))
            Call Inf1()
            i += 1
        Loop
        ' These labels are hidden when their code is empty and shown again when it is entered,
        ' so later clicks while the form is open reflect the current codes.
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

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        If MsgBox("Do you want to exit?", MsgBoxStyle.OkCancel, "Exit Confirmation") = MsgBoxResult.Ok Then
            FrmP1.Close()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub ShowStartPageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowStartPageToolStripMenuItem.Click
        Me.Close()
        FrmUnitEN.Close()
        FrmCalcEN.Close()
        FrmP1.Show()
    End Sub

    Private Sub ClientInformationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClientInformationToolStripMenuItem.Click
        FrmInfEN.Show()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        About.Show()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
        FrmUnitEN.Close()
        FrmCalcEN.Close()
        FrmP1.Show()

    End Sub
    Public Sub handler()
        ' Removing before adding keeps repeated calls from stacking duplicate handlers. After the
        ' first print click, each later one also runs BtnInf_Click and then BtnDim_Click.
        RemoveHandler PrintToolStripMenuItem.Click, AddressOf BtnInf_Click
        RemoveHandler PrintToolStripMenuItem.Click, AddressOf BtnDim_Click
        AddHandler PrintToolStripMenuItem.Click, AddressOf BtnInf_Click
        AddHandler PrintToolStripMenuItem.Click, AddressOf BtnDim_Click
    End Sub

    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        Call handler()
        FrmPPEN.Rbtn1.Text = TxtMdl1.Text
        FrmPPEN.Rbtn2.Text = TxtMdl2.Text
        FrmPPEN.Rbtn3.Text = TxtMdl3.Text
        FrmPPEN.Rbtn4.Text = TxtMdl4.Text
        ' Buttons are only hidden here, never made visible again.
        If TxtMdl1.Text = "" Then FrmPPEN.Rbtn1.Visible = False
        If TxtMdl2.Text = "" Then FrmPPEN.Rbtn2.Visible = False
        If TxtMdl3.Text = "" Then FrmPPEN.Rbtn3.Visible = False
        If TxtMdl4.Text = "" Then FrmPPEN.Rbtn4.Visible = False
        FrmPPEN.Show()
    End Sub
    ''' <summary>
    ''' Writes the technical data of the model whose code is in Code into row i of the info panel.
    ''' </summary>
    Private Sub Inf1()
        ModelInf.Fill(Me, Code, i)
    End Sub
End Class
