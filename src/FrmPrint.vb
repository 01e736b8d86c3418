''' <summary>
''' Prints the form's whole window through Pif with the button hidden, then closes the form; Pif's
''' page-settings handler asks for A4 paper and fixed margins for the print.
''' </summary>
Public Class FrmPrint


    Private Sub Button1_Click_1(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Hidden first so the button does not appear in the printed window image.
        Button1.Visible = False

        Pif.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.FullWindow)
        Me.Close()
    End Sub

    Private Sub Pif_QueryPageSettings(sender As Object, e As System.Drawing.Printing.QueryPageSettingsEventArgs) Handles Pif.QueryPageSettings
        ' Margins are left, right, top, bottom in hundredths of an inch: 0.1 inch at the sides and
        ' 0.5 inch at top and bottom.
        e.PageSettings.Margins = New System.Drawing.Printing.Margins(10, 10, 50, 50)
        Dim ps As System.Drawing.Printing.PaperSize = e.PageSettings.PaperSize
        ps.RawKind = System.Drawing.Printing.PaperKind.A4
        e.PageSettings.PaperSize = ps
    End Sub

End Class
