Public Class FrmPrintEN
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Hidden first, or the button would appear on the printed copy of the form.
        Button1.Visible = False
        Pif.PrinterSettings.DefaultPageSettings.Margins.Left = 10
        Pif.PrinterSettings.DefaultPageSettings.Margins.Right = 10
        Pif.PrinterSettings.DefaultPageSettings.Margins.Top = 50
        Pif.PrinterSettings.DefaultPageSettings.Margins.Bottom = 50
        Pif.PrinterSettings.DefaultPageSettings.PaperSize.RawKind = System.Drawing.Printing.PaperKind.A4
        ' Scrollable also prints the parts scrolled out of view.
        Pif.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.Scrollable)
        Me.Close()
    End Sub

End Class
