Public Class FrmInfEN

    ''' <summary>
    ''' Mirror of FrmInf for the English print sheet, which FrmPPEN fills and shows later.
    ''' </summary>
    Private Sub BtnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOk.Click
        FrmPrintEN.TxtP1.Text = TxtP1.Text
        FrmPrintEN.TxtP2.Text = TxtP2.Text
        FrmPrintEN.TxtP3.Text = TxtP3.Text
        FrmPrintEN.TxtP4.Text = TxtP4.Text
        FrmPrintEN.TxtP5.Text = TxtP5.Text
        Me.Close()
    End Sub

End Class
