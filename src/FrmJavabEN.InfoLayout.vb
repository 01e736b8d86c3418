Partial Public Class FrmJavabEN
    Inherits System.Windows.Forms.Form

#Region "Evap"
  ''' <summary>
  ''' Lays out the Evap table: it picks the header image for PicTitrEvap and places four rows of
  ''' value labels in one of two column layouts, chosen by whether Label6 is visible. It reads
  ''' Label6 but never changes it, so Label6's visibility must be settled before this runs for the
  ''' layout to match.
  ''' </summary>
  Private Sub JaJaEvap()
    ' With Label6 visible, the layout includes the LblET and LblEH columns. Otherwise those two
    ' columns are hidden and the remaining columns close up toward the left.
    If Label6.Visible = True Then
      ' Each layout sets its own header image along with its column positions.
      PicTitrEvap.Image = My.Resources.EvapE
      ' All labels in a column share one x. Rows sit at y = 93, 132, 172 and 210 in every branch
      ' of both methods, so any added row or column must reuse these values to stay aligned.
      LblET1.Location = New Point(175, 93)
      LblET2.Location = New Point(175, 132)
      LblET3.Location = New Point(175, 172)
      LblET4.Location = New Point(175, 210)
      LblEH1.Location = New Point(281, 93)
      LblEH2.Location = New Point(281, 132)
      LblEH3.Location = New Point(281, 172)
      LblEH4.Location = New Point(281, 210)
      ' The columns run left to right: LblET at 175, LblEH at 281, Lbli at 383, and so on to
      ' LblEout at 936, with gaps between 63 and 106 pixels.
      Lbli1.Location = New Point(383, 93)
      Lbli2.Location = New Point(383, 132)
      Lbli3.Location = New Point(383, 172)
      Lbli4.Location = New Point(383, 210)
      LblEFP1.Location = New Point(460, 93)
      LblEFP2.Location = New Point(460, 132)
      LblEFP3.Location = New Point(460, 172)
      LblEFP4.Location = New Point(460, 210)
      LblDV1.Location = New Point(543, 93)
      LblDV2.Location = New Point(543, 132)
      LblDV3.Location = New Point(543, 172)
      LblDV4.Location = New Point(543, 210)
      LblDP1.Location = New Point(621, 93)
      LblDP2.Location = New Point(621, 132)
      LblDP3.Location = New Point(621, 172)
      LblDP4.Location = New Point(621, 210)
      LblEV1.Location = New Point(719, 93)
      LblEV2.Location = New Point(719, 132)
      LblEV3.Location = New Point(719, 172)
      LblEV4.Location = New Point(719, 210)
      LblEW1.Location = New Point(802, 93)
      LblEW2.Location = New Point(802, 132)
      LblEW3.Location = New Point(802, 172)
      LblEW4.Location = New Point(802, 210)
      LblEin.Location = New Point(873, 93)
      LblEin2.Location = New Point(873, 132)
      LblEin3.Location = New Point(873, 172)
      LblEin4.Location = New Point(873, 210)
      LblEout1.Location = New Point(936, 93)
      LblEout2.Location = New Point(936, 132)
      LblEout3.Location = New Point(936, 172)
      LblEout4.Location = New Point(936, 210)
    Else
      ' In this layout the eight remaining columns shift left and spread more evenly. For example,
      ' Lbli moves from 383 to 187, 196 pixels left, and LblEFP moves from 460 to 291.
      PicTitrEvap.Image = My.Resources.EvapCE
      ' This branch sets Visible to False only. The other branch only moves labels and does not
      ' set Visible back to True.
      LblET1.Visible = False
      LblET2.Visible = False
      LblET3.Visible = False
      LblET4.Visible = False
      LblEH1.Visible = False
      LblEH2.Visible = False
      LblEH3.Visible = False
      LblEH4.Visible = False
      ' Gaps here run about 101 to 106 pixels, starting 187, 291, 392, 494.
      Lbli1.Location = New Point(187, 93)
      Lbli2.Location = New Point(187, 132)
      Lbli3.Location = New Point(187, 172)
      Lbli4.Location = New Point(187, 210)
      LblEFP1.Location = New Point(291, 93)
      LblEFP2.Location = New Point(291, 132)
      LblEFP3.Location = New Point(291, 172)
      LblEFP4.Location = New Point(291, 210)
      LblDV1.Location = New Point(392, 93)
      LblDV2.Location = New Point(392, 132)
      LblDV3.Location = New Point(392, 172)
      LblDV4.Location = New Point(392, 210)
      LblDP1.Location = New Point(494, 93)
      LblDP2.Location = New Point(494, 132)
      LblDP3.Location = New Point(494, 172)
      LblDP4.Location = New Point(494, 210)
      LblEV1.Location = New Point(599, 93)
      LblEV2.Location = New Point(599, 132)
      LblEV3.Location = New Point(599, 172)
      LblEV4.Location = New Point(599, 210)
      LblEW1.Location = New Point(705, 93)
      LblEW2.Location = New Point(705, 132)
      LblEW3.Location = New Point(705, 172)
      LblEW4.Location = New Point(705, 210)
      LblEin.Location = New Point(809, 93)
      LblEin2.Location = New Point(809, 132)
      LblEin3.Location = New Point(809, 172)
      LblEin4.Location = New Point(809, 210)
      ' The last column sits at 912 here against 936 in the full layout, so the right edge barely
      ' moves while the leftmost columns move the most.
      LblEout1.Location = New Point(912, 93)
      LblEout2.Location = New Point(912, 132)
      LblEout3.Location = New Point(912, 172)
      LblEout4.Location = New Point(912, 210)
    End If
  End Sub
#End Region
#Region "Cond"
  ''' <summary>
  ''' Follows the same pattern as JaJaEvap for the Cond table: it sets PicTitrCond's header image
  ''' and positions eight label columns over the same four rows, based on Label6's visibility.
  ''' </summary>
  Private Sub JaJaCond()
    ' When Label6 is hidden, only the LblMF column is hidden and the other seven columns are
    ' spaced across the freed width.
    If Label6.Visible = True Then
      PicTitrCond.Image = My.Resources.CondE
      ' LblMF leads at x 206, and the following columns step 81 to 118 pixels apart up to LblCout
      ' at 916.
      LblMF1.Location = New Point(206, 93)
      LblMF2.Location = New Point(206, 132)
      LblMF3.Location = New Point(206, 172)
      LblMF4.Location = New Point(206, 210)
      LblFPC1.Location = New Point(324, 93)
      LblFPC2.Location = New Point(324, 132)
      LblFPC3.Location = New Point(324, 172)
      LblFPC4.Location = New Point(324, 210)
      LblFV1.Location = New Point(431, 93)
      LblFV2.Location = New Point(431, 132)
      LblFV3.Location = New Point(431, 172)
      LblFV4.Location = New Point(431, 210)
      LblCi1.Location = New Point(549, 93)
      LblCi2.Location = New Point(549, 132)
      LblCi3.Location = New Point(549, 172)
      LblCi4.Location = New Point(549, 210)
      LblCV1.Location = New Point(655, 93)
      LblCV2.Location = New Point(655, 132)
      LblCV3.Location = New Point(655, 172)
      LblCV4.Location = New Point(655, 210)
      LblCW1.Location = New Point(742, 93)
      LblCW2.Location = New Point(742, 132)
      LblCW3.Location = New Point(742, 172)
      LblCW4.Location = New Point(742, 210)
      LblCin1.Location = New Point(823, 93)
      LblCin2.Location = New Point(823, 132)
      LblCin3.Location = New Point(823, 172)
      LblCin4.Location = New Point(823, 210)
      LblCout1.Location = New Point(916, 93)
      LblCout2.Location = New Point(916, 132)
      LblCout3.Location = New Point(916, 172)
      LblCout4.Location = New Point(916, 210)
    Else
      ' As in the Evap narrow layout, the first column is hidden and the rest shift left. LblFPC
      ' moves from 324 to 186, taking the spot LblMF would otherwise fill.
      PicTitrCond.Image = My.Resources.CondCE
      LblMF1.Visible = False
      LblMF2.Visible = False
      LblMF3.Visible = False
      LblMF4.Visible = False
      ' Spacing in this layout is about 110 to 124 pixels: 186, 308, 427, 549, 659, 783, 905.
      LblFPC1.Location = New Point(186, 93)
      LblFPC2.Location = New Point(186, 132)
      LblFPC3.Location = New Point(186, 172)
      LblFPC4.Location = New Point(186, 210)
      LblFV1.Location = New Point(308, 93)
      LblFV2.Location = New Point(308, 132)
      LblFV3.Location = New Point(308, 172)
      LblFV4.Location = New Point(308, 210)
      LblCi1.Location = New Point(427, 93)
      LblCi2.Location = New Point(427, 132)
      LblCi3.Location = New Point(427, 172)
      LblCi4.Location = New Point(427, 210)
      LblCV1.Location = New Point(549, 93)
      LblCV2.Location = New Point(549, 132)
      LblCV3.Location = New Point(549, 172)
      LblCV4.Location = New Point(549, 210)
      LblCW1.Location = New Point(659, 93)
      LblCW2.Location = New Point(659, 132)
      LblCW3.Location = New Point(659, 172)
      LblCW4.Location = New Point(659, 210)
      LblCin1.Location = New Point(783, 93)
      LblCin2.Location = New Point(783, 132)
      LblCin3.Location = New Point(783, 172)
      LblCin4.Location = New Point(783, 210)
      LblCout1.Location = New Point(905, 93)
      LblCout2.Location = New Point(905, 132)
      LblCout3.Location = New Point(905, 172)
      LblCout4.Location = New Point(905, 210)
    End If
  End Sub
#End Region
End Class
