Public Class FrmPrint


    Private Sub Button1_Click_1(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Hidden before printing so the button is left out of the printed window image; the form
        ' closes afterwards.
        Button1.Visible = False

        ' Margin values are in hundredths of an inch.
        Pif.PrinterSettings.DefaultPageSettings.Margins.Left = 10
        Pif.PrinterSettings.DefaultPageSettings.Margins.Right = 10
        Pif.PrinterSettings.DefaultPageSettings.Margins.Top = 50
        Pif.PrinterSettings.DefaultPageSettings.Margins.Bottom = 50
        Pif.PrinterSettings.DefaultPageSettings.PaperSize.RawKind = System.Drawing.Printing.PaperKind.A4

        Pif.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.FullWindow)
        Me.Close()
    End Sub

End Class
