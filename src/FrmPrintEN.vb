''' <summary>
''' Prints the form's full scrollable contents when the button is clicked, then closes it; the
''' page-settings handler forces A4 paper with fixed margins for each printed page.
''' </summary>
Public Class FrmPrintEN
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Hidden first so the button does not appear in the printed image.
        Button1.Visible = False
        Pif.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.Scrollable)
        Me.Close()
    End Sub

    Private Sub Pif_QueryPageSettings(ByVal sender As Object, ByVal e As System.Drawing.Printing.QueryPageSettingsEventArgs) Handles Pif.QueryPageSettings
        ' Left, right, top and bottom margins, in hundredths of an inch.
        e.PageSettings.Margins = New System.Drawing.Printing.Margins(10, 10, 50, 50)
        Dim ps As System.Drawing.Printing.PaperSize = e.PageSettings.PaperSize
        ps.RawKind = System.Drawing.Printing.PaperKind.A4
        e.PageSettings.PaperSize = ps
    End Sub

End Class
