''' <summary>
''' Acts as a start menu that sends the user into either a compressor-based or a calculation-based
''' selection, each offering evaporator, air-cooled condenser and water-cooled condenser choices.
''' Hovering over one of the two group buttons gives it focus, and its GotFocus handler then shows
''' that group's three sub-buttons and hides the other group's. Two link labels switch the menu
''' between Persian and English text, fonts, positions and background image. Every click handler
''' reads BtnEvap.Text to choose between the Persian forms (FrmUnit, FrmCalc) and the English ones
''' (FrmUnitEN, FrmCalcEN). It sets the target form's tab or panel, hides this form, then shows the
''' target.
''' </summary>
Public Class FrmP1

    ''' <summary>
    ''' Holds the font last copied from a template label; each value is applied to one button
    ''' straight away, so it only carries the font between those two steps.
    ''' </summary>
    Private btnFont As System.Drawing.Font

    ''' <summary>
    ''' Starts with the Persian background and both sub-button groups hidden, so nothing under the
    ''' group buttons shows until one of them gets focus.
    ''' </summary>
    Private Sub FrmP1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BackgroundImage = My.Resources.P1FA
        BtnEvapC.Visible = False
        BtnACondC.Visible = False
        BtnWCondC.Visible = False
        BtnEvap.Visible = False
        BtnACond.Visible = False
        BtnWCond.Visible = False
    End Sub

    Private Sub BtnComp_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnComp.MouseMove
        ' Moving the mouse over the button gives it focus, which raises BtnComp_GotFocus, so
        ' hovering alone expands the group; reaching the button by keyboard does the same.
        BtnComp.Focus()
    End Sub
    Private Sub BtnComp_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles BtnComp.GotFocus
        ' Showing one group while hiding the other keeps at most one set of three sub-buttons
        ' visible at a time.
        BtnEvapC.Visible = True
        BtnACondC.Visible = True
        BtnWCondC.Visible = True
        BtnEvap.Visible = False
        BtnACond.Visible = False
        BtnWCond.Visible = False
    End Sub

    Private Sub BtnCalc_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnCalc.MouseMove
        BtnCalc.Focus()
    End Sub
    Private Sub BtnCalc_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles BtnCalc.GotFocus
        BtnEvap.Visible = True
        BtnACond.Visible = True
        BtnWCond.Visible = True
        BtnEvapC.Visible = False
        BtnACondC.Visible = False
        BtnWCondC.Visible = False
    End Sub

    Private Sub BtnEvapC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEvapC.Click
        Me.Hide()
        ' The language comes from BtnEvap's caption, which the link-label handlers set. Any
        ' caption other than the Persian one, the English one included, leads to the English form.
        ' Tab index 0 is used for the evaporator, and the sibling handlers use 1 and 2 for the
        ' air- and water-cooled condensers, so both unit forms need the same tab order.
        If BtnEvap.Text = "اواپراتور" Then
            FrmUnit.Tab.SelectedIndex = 0
            FrmUnit.Show()
        Else
            FrmUnitEN.Tab.SelectedIndex = 0
            FrmUnitEN.Show()
        End If

    End Sub

    Private Sub BtnACondC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnACondC.Click
        Me.Hide()
        If BtnEvap.Text = "اواپراتور" Then
            FrmUnit.Tab.SelectedIndex = 1
            FrmUnit.Show()
        Else
            FrmUnitEN.Tab.SelectedIndex = 1
            FrmUnitEN.Show()
        End If

    End Sub

    Private Sub BtnWCondC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnWCondC.Click
        Me.Hide()
        If BtnEvap.Text = "اواپراتور" Then
            FrmUnit.Tab.SelectedIndex = 2
            FrmUnit.Show()
        Else
            FrmUnitEN.Tab.SelectedIndex = 2
            FrmUnitEN.Show()
        End If
    End Sub

    Private Sub BtnEvap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEvap.Click
        Me.Hide()
        ' Selects the first entry of FrmCalc's evaporator unit list before the language branch
        ' runs.
        FrmCalc.CmbxEkW.SelectedIndex = 0
        If BtnEvap.Text = "اواپراتور" Then
            ' Bringing the split container to the front draws it over any panel raised by the
            ' other two calculation handlers. The picture and the Panel2 colour mark which section
            ' is active.
            FrmCalc.SplitContainer1.BringToFront()
            FrmCalc.PictureBox1.Image = My.Resources.CYRERIO_0007
            FrmCalc.SplitContainer1.Panel2.BackColor = Color.LightGoldenrodYellow
            FrmCalc.TxtCapEvap.Focus()
            FrmCalc.Show()
        Else
            FrmCalcEN.SplitContainer1.BringToFront()
            FrmCalcEN.PictureBox1.Image = My.Resources.CYRERIO_0007
            FrmCalcEN.SplitContainer1.Panel2.BackColor = Color.LightGoldenrodYellow
            FrmCalcEN.TxtCapEvap.Focus()
            FrmCalcEN.Show()
        End If

    End Sub

    Private Sub BtnACond_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnACond.Click
        Me.Hide()
        FrmCalc.CmbxCkW.SelectedIndex = 0
        If BtnEvap.Text = "اواپراتور" Then
            FrmCalc.PnlCond.BringToFront()
            FrmCalc.PictureBox1.Image = My.Resources.Cond1
            ' Gives the air-cooled condenser section its own pale background tint, which sets it
            ' apart from the evaporator's yellow and the water-cooled condenser's blue.
            FrmCalc.SplitContainer1.Panel2.BackColor = Color.FromArgb(234, 226, 235)
            FrmCalc.TxtCapCond.Focus()
            FrmCalc.Show()
        Else
            FrmCalcEN.PnlCond.BringToFront()
            FrmCalcEN.PictureBox1.Image = My.Resources.Cond1
            FrmCalcEN.SplitContainer1.Panel2.BackColor = Color.FromArgb(234, 226, 235)
            FrmCalcEN.TxtCapCond.Focus()
            FrmCalcEN.Show()
        End If

    End Sub

    Private Sub BtnWCond_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnWCond.Click
        Me.Hide()
        FrmCalc.CmbxWkW.SelectedIndex = 0
        If BtnEvap.Text = "اواپراتور" Then
            FrmCalc.PnlWCond.BringToFront()
            FrmCalc.PictureBox1.Image = My.Resources.CondW
            FrmCalc.SplitContainer1.Panel2.BackColor = Color.AliceBlue
            FrmCalc.TxtWCap.Focus()
            FrmCalc.Show()
        Else
            FrmCalcEN.PnlWCond.BringToFront()
            FrmCalcEN.PictureBox1.Image = My.Resources.CondW
            FrmCalcEN.SplitContainer1.Panel2.BackColor = Color.AliceBlue
            FrmCalcEN.TxtWCap.Focus()
            FrmCalcEN.Show()
        End If

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Restores the Persian layout: Persian info labels on, English ones off, and every
        ' caption's font copied from the titr label. Putting "اواپراتور" back on BtnEvap sends
        ' later clicks to the Persian forms.
        Me.BackgroundImage = My.Resources.P1FA
        LblInf2.Visible = True
        Inf2En.Visible = False
        LblInf3.Visible = True
        Inf3EN.Visible = False
        LblInf4.Visible = True
        Inf4EN.Visible = False
        LblInf5.Visible = True
        Inf5EN.Visible = False
        BtnComp.Text = "انتخاب دستگاه بر اساس کمپرسور"
        btnFont = titr.Font
        BtnComp.Font = btnFont
        BtnACond.Text = "کندانسور هوایی"
        btnFont = titr.Font
        BtnACond.Font = btnFont
        BtnACondC.Text = "کندانسور هوایی"
        btnFont = titr.Font
        BtnACondC.Font = btnFont
        BtnCalc.Text = "انتخاب دستگاه بر اساس محاسبات"
        btnFont = titr.Font
        BtnCalc.Font = btnFont
        BtnEvap.Text = "اواپراتور"
        btnFont = titr.Font
        BtnEvap.Font = btnFont
        BtnEvapC.Text = "اواپراتور"
        btnFont = titr.Font
        BtnEvapC.Font = btnFont
        BtnWCond.Text = "کندانسور آبی"
        btnFont = titr.Font
        BtnWCond.Font = btnFont
        BtnWCondC.Text = "کندانسور آبی"
        btnFont = titr.Font
        BtnWCondC.Font = btnFont

        ' In the Persian layout every button sits at x = 23 in one column. The English layout
        ' indents the sub-buttons to x = 150 under group buttons at x = 20. Vertical positions
        ' match in both: group buttons at 46 and 234, sub-buttons 38 pixels apart (88, 126, 164
        ' and 276, 314, 352).
        BtnComp.Location = New Point(23, 46)
        BtnEvapC.Location = New Point(23, 88)
        BtnACondC.Location = New Point(23, 126)
        BtnWCondC.Location = New Point(23, 164)
        BtnCalc.Location = New Point(23, 234)
        BtnEvap.Location = New Point(23, 276)
        BtnACond.Location = New Point(23, 314)
        BtnWCond.Location = New Point(23, 352)

    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked

        ' English layout: P1EN background and English info labels. The group buttons take
        ' calibri's font and the sub-buttons take calibri12's. Setting BtnEvap.Text to
        ' "Evaporator" here makes every click handler open the English forms.
        Me.BackgroundImage = My.Resources.P1EN
        LblInf2.Visible = False
        Inf2En.Visible = True
        LblInf3.Visible = False
        Inf3EN.Visible = True
        LblInf4.Visible = False
        Inf4EN.Visible = True
        LblInf5.Visible = False
        Inf5EN.Visible = True
        BtnComp.Text = "Unit Selection Based on Compressor"
        btnFont = calibri.Font
        BtnComp.Font = btnFont
        BtnACond.Text = "Air-Cooled Condenser"
        btnFont = calibri12.Font
        BtnACond.Font = btnFont
        BtnACondC.Text = "Air-Cooled Condenser"
        btnFont = calibri12.Font
        BtnACondC.Font = btnFont
        BtnCalc.Text = "Unit Selction Based on Calculation"
        btnFont = calibri.Font
        BtnCalc.Font = btnFont
        BtnEvap.Text = "Evaporator"
        btnFont = calibri12.Font
        BtnEvap.Font = btnFont
        BtnEvapC.Text = "Evaporator"
        btnFont = calibri12.Font
        BtnEvapC.Font = btnFont
        BtnWCond.Text = "Water-Cooled Condenser"
        btnFont = calibri12.Font
        BtnWCond.Font = btnFont
        BtnWCondC.Text = "Water-Cooled Condenser"
        btnFont = calibri12.Font
        BtnWCondC.Font = btnFont

        BtnComp.Location = New Point(20, 46)
        BtnEvapC.Location = New Point(150, 88)
        BtnACondC.Location = New Point(150, 126)
        BtnWCondC.Location = New Point(150, 164)
        BtnCalc.Location = New Point(20, 234)
        BtnEvap.Location = New Point(150, 276)
        BtnACond.Location = New Point(150, 314)
        BtnWCond.Location = New Point(150, 352)

    End Sub
End Class
