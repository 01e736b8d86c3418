' Lays out two four-row tables of labels, the Evap table and the Cond table, in one of two
' arrangements chosen by whether Label6 is visible. Each method first swaps its table's title
' picture and then places every label column at absolute pixel coordinates within the same branch.
' The picture and the positions therefore always change together. Rows sit at y 93, 132, 172 and
' 210 in every branch of both methods, so the two tables' rows stay level and only x values
' differ. When Label6 is hidden, the leading column or columns are hidden and the rest are
' respread across the freed width.
Partial Public Class FrmJavab
    Inherits System.Windows.Forms.Form

#Region "JaJaEvap"
    ''' <summary>
    ''' The digit 1 to 4 ending each label name picks the row and the prefix picks the column. It
    ''' gives ten columns when Label6 is visible and eight otherwise.
    ''' </summary>
    Private Sub JaJaEvap()
        ' Label6's visibility is the only state read, so the layout changes only when this method
        ' runs again after Label6 changes.
        If Label6.Visible Then


            ' The Evap2 picture goes with the ten-column placement that follows.
            PicTitrEvap.Image = My.Resources.Evap2
            ' Visible-layout columns run x 157, 263, 369, 443, 530, 608, 706, 797, 866, 936. The
            ' gaps are uneven, for example 106 between ET and EH but 74 between i and EFP, so
            ' moving one column means checking both of its neighbours.
            LblET1.Location() = New Point(157, 93)
            LblET2.Location() = New Point(157, 132)
            LblET3.Location() = New Point(157, 172)
            LblET4.Location() = New Point(157, 210)
            LblEH1.Location() = New Point(263, 93)
            LblEH2.Location() = New Point(263, 132)
            LblEH3.Location() = New Point(263, 172)
            LblEH4.Location() = New Point(263, 210)
            Lbli1.Location() = New Point(369, 93)
            Lbli2.Location() = New Point(369, 132)
            Lbli3.Location() = New Point(369, 172)
            Lbli4.Location() = New Point(369, 210)
            LblEFP1.Location() = New Point(443, 93)
            LblEFP2.Location() = New Point(443, 132)
            LblEFP3.Location() = New Point(443, 172)
            LblEFP4.Location() = New Point(443, 210)
            LblDV1.Location() = New Point(530, 93)
            LblDV2.Location() = New Point(530, 132)
            LblDV3.Location() = New Point(530, 172)
            LblDV4.Location() = New Point(530, 210)
            LblDP1.Location() = New Point(608, 93)
            LblDP2.Location() = New Point(608, 132)
            LblDP3.Location() = New Point(608, 172)
            LblDP4.Location() = New Point(608, 210)
            LblEV1.Location() = New Point(706, 93)
            LblEV2.Location() = New Point(706, 132)
            LblEV3.Location() = New Point(706, 172)
            LblEV4.Location() = New Point(706, 210)
            LblEW1.Location() = New Point(797, 93)
            LblEW2.Location() = New Point(797, 132)
            LblEW3.Location() = New Point(797, 172)
            LblEW4.Location() = New Point(797, 210)
            LblEin.Location() = New Point(866, 93)
            LblEin2.Location() = New Point(866, 132)
            LblEin3.Location() = New Point(866, 172)
            LblEin4.Location() = New Point(866, 210)
            LblEout1.Location() = New Point(936, 93)
            LblEout2.Location() = New Point(936, 132)
            LblEout3.Location() = New Point(936, 172)
            LblEout4.Location() = New Point(936, 210)
        Else
            ' The EvapC picture goes with the eight-column placement that follows.
            PicTitrEvap.Image = My.Resources.EvapC
            ' ET and EH are hidden here rather than moved, and their space is handed to the
            ' columns after them.
            LblET1.Visible = False
            LblET2.Visible = False
            LblET3.Visible = False
            LblET4.Visible = False
            LblEH1.Visible = False
            LblEH2.Visible = False
            LblEH3.Visible = False
            LblEH4.Visible = False
            ' The eight remaining columns start at 187 and step by about 100 to 106 px (187, 291,
            ' 392, 494, 599, 705, 809, 912). The i column thus moves from 369 to 187, just 30 px
            ' right of where ET sat at 157.
            Lbli1.Location() = New Point(187, 93)
            Lbli2.Location() = New Point(187, 132)
            Lbli3.Location() = New Point(187, 172)
            Lbli4.Location() = New Point(187, 210)
            LblEFP1.Location() = New Point(291, 93)
            LblEFP2.Location() = New Point(291, 132)
            LblEFP3.Location() = New Point(291, 172)
            LblEFP4.Location() = New Point(291, 210)
            LblDV1.Location() = New Point(392, 93)
            LblDV2.Location() = New Point(392, 132)
            LblDV3.Location() = New Point(392, 172)
            LblDV4.Location() = New Point(392, 210)
            LblDP1.Location() = New Point(494, 93)
            LblDP2.Location() = New Point(494, 132)
            LblDP3.Location() = New Point(494, 172)
            LblDP4.Location() = New Point(494, 210)
            LblEV1.Location() = New Point(599, 93)
            LblEV2.Location() = New Point(599, 132)
            LblEV3.Location() = New Point(599, 172)
            LblEV4.Location() = New Point(599, 210)
            LblEW1.Location() = New Point(705, 93)
            LblEW2.Location() = New Point(705, 132)
            LblEW3.Location() = New Point(705, 172)
            LblEW4.Location() = New Point(705, 210)
            LblEin.Location() = New Point(809, 93)
            LblEin2.Location() = New Point(809, 132)
            LblEin3.Location() = New Point(809, 172)
            LblEin4.Location() = New Point(809, 210)
            ' The last column ends at 912 here against 936 in the visible layout, so the
            ' hidden-Label6 layout is slightly narrower on the right.
            LblEout1.Location() = New Point(912, 93)
            LblEout2.Location() = New Point(912, 132)
            LblEout3.Location() = New Point(912, 172)
            LblEout4.Location() = New Point(912, 210)
        End If
    End Sub
#End Region
#Region "JaJaCond"
    ''' <summary>
    ''' Follows the JaJaEvap pattern for the Cond table: eight columns, MF through Cout, when Label6
    ''' is visible, and seven with MF hidden otherwise, all on the shared row coordinates.
    ''' </summary>
    Private Sub JaJaCond()
        ' Branches on the same Label6 test as JaJaEvap, so when both methods run they pick
        ' matching arrangements.
        If Label6.Visible Then
            PicTitrCond.Image = My.Resources.Cond3
            ' Visible-layout x positions are 204, 324, 431, 549, 655, 735, 819, 916, with gaps
            ' ranging from 80 (CV to CW) to 120 (MF to FPC).
            LblMF1.Location() = New Point(204, 93)
            LblMF2.Location() = New Point(204, 132)
            LblMF3.Location() = New Point(204, 172)
            LblMF4.Location() = New Point(204, 210)
            LblFPC1.Location() = New Point(324, 93)
            LblFPC2.Location() = New Point(324, 132)
            LblFPC3.Location() = New Point(324, 172)
            LblFPC4.Location() = New Point(324, 210)
            LblFV1.Location() = New Point(431, 93)
            LblFV2.Location() = New Point(431, 132)
            LblFV3.Location() = New Point(431, 172)
            LblFV4.Location() = New Point(431, 210)
            LblCi1.Location() = New Point(549, 93)
            LblCi2.Location() = New Point(549, 132)
            LblCi3.Location() = New Point(549, 172)
            LblCi4.Location() = New Point(549, 210)
            LblCV1.Location() = New Point(655, 93)
            LblCV2.Location() = New Point(655, 132)
            LblCV3.Location() = New Point(655, 172)
            LblCV4.Location() = New Point(655, 210)
            LblCW1.Location() = New Point(735, 93)
            LblCW2.Location() = New Point(735, 132)
            LblCW3.Location() = New Point(735, 172)
            LblCW4.Location() = New Point(735, 210)
            LblCin1.Location() = New Point(819, 93)
            LblCin2.Location() = New Point(819, 132)
            LblCin3.Location() = New Point(819, 172)
            LblCin4.Location() = New Point(819, 210)
            LblCout1.Location() = New Point(916, 93)
            LblCout2.Location() = New Point(916, 132)
            LblCout3.Location() = New Point(916, 172)
            LblCout4.Location() = New Point(916, 210)
        Else
            ' The CondC1 picture goes with the seven-column placement that follows.
            PicTitrCond.Image = My.Resources.CondC1
            ' Only MF is hidden; every other Cond column is repositioned below.
            LblMF1.Visible = False
            LblMF2.Visible = False
            LblMF3.Visible = False
            LblMF4.Visible = False
            ' FPC moves from 324 to 186, and each later column shifts left by a varying amount.
            ' For example, CV goes from 655 to 549, which is the x that Ci used in the visible
            ' layout.
            LblFPC1.Location() = New Point(186, 93)
            LblFPC2.Location() = New Point(186, 132)
            LblFPC3.Location() = New Point(186, 172)
            LblFPC4.Location() = New Point(186, 210)
            LblFV1.Location() = New Point(308, 93)
            LblFV2.Location() = New Point(308, 132)
            LblFV3.Location() = New Point(308, 172)
            LblFV4.Location() = New Point(308, 210)
            LblCi1.Location() = New Point(427, 93)
            LblCi2.Location() = New Point(427, 132)
            LblCi3.Location() = New Point(427, 172)
            LblCi4.Location() = New Point(427, 210)
            LblCV1.Location() = New Point(549, 93)
            LblCV2.Location() = New Point(549, 132)
            LblCV3.Location() = New Point(549, 172)
            LblCV4.Location() = New Point(549, 210)
            LblCW1.Location() = New Point(659, 93)
            LblCW2.Location() = New Point(659, 132)
            LblCW3.Location() = New Point(659, 172)
            LblCW4.Location() = New Point(659, 210)
            LblCin1.Location() = New Point(783, 93)
            LblCin2.Location() = New Point(783, 132)
            LblCin3.Location() = New Point(783, 172)
            LblCin4.Location() = New Point(783, 210)
            ' Cout ends at 905 instead of 916, so this layout also stops slightly short of the
            ' visible one on the right.
            LblCout1.Location() = New Point(905, 93)
            LblCout2.Location() = New Point(905, 132)
            LblCout3.Location() = New Point(905, 172)
            LblCout4.Location() = New Point(905, 210)
        End If
    End Sub

#End Region

End Class
