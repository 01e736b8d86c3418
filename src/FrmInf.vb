Public Class FrmInf

    ''' <summary>
    ''' The client's details go into the client block of the print sheet, which FrmPP fills and
    ''' shows later; the boxes there are read-only.
    ''' </summary>
    Private Sub BtnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOk.Click
        FrmPrint.TxtP1.Text = TxtP1.Text
        FrmPrint.TxtP2.Text = TxtP2.Text
        FrmPrint.TxtP3.Text = TxtP3.Text
        FrmPrint.TxtP4.Text = TxtP4.Text
        FrmPrint.TxtP5.Text = TxtP5.Text
        Me.Close()
    End Sub

End Class
