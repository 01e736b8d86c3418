' Stand-in for PowerPacks' PrintForm, which can't be had here; a printer is a device and is not
' rebuilt. It keeps only the members that FrmPrint and FrmPrintEN call. Print renders the form as the
' printer would receive it and writes the page as a PNG image to PrintFileName, or to
' <DocumentName>.png beside the program when none is set.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.PowerPacks.Printing

    Public Class PrintForm
        Inherits Component

        Public Enum PrintOption
            FullWindow
            Scrollable
        End Enum

        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property DocumentName As String = "document"
        Public Property Form As Form
        Public Property PrintAction As PrintAction
        Public Property PrintFileName As String

        Public Property PrinterSettings As PrinterSettings

        ''' <summary>Raised before the page is printed, so that its margins and paper can be set.</summary>
        Public Event QueryPageSettings As QueryPageSettingsEventHandler

        Public Sub Print(ByVal printForm As Form, ByVal printFormOption As PrintOption)
            Dim origin As Point
            Dim size As Size
            If printFormOption = PrintOption.Scrollable Then
                ' The whole scrollable area, from its top left corner whatever the scroll position.
                Dim area As Rectangle = printForm.DisplayRectangle
                origin = New Point(-area.X, -area.Y)
                size = area.Size
            Else
                ' The whole window, frame included; the children sit below and beside the frame.
                Dim client As Point = printForm.PointToScreen(Point.Empty)
                origin = New Point(client.X - printForm.Left, client.Y - printForm.Top)
                size = printForm.Size
            End If
            ' The page settings come from the printer, as on a real print; none installed throws.
            Dim settings As New QueryPageSettingsEventArgs(New PageSettings(If(PrinterSettings, New PrinterSettings())))
            RaiseEvent QueryPageSettings(Me, settings)
            Dim m As Margins = settings.PageSettings.Margins
            Using page As New Bitmap(m.Left + size.Width + m.Right, m.Top + size.Height + m.Bottom)
                Using g As Graphics = Graphics.FromImage(page)
                    g.Clear(Color.White)
                    Using back As New SolidBrush(printForm.BackColor)
                        g.FillRectangle(back, m.Left, m.Top, size.Width, size.Height)
                    End Using
                End Using
                DrawChildren(printForm, page, New Point(m.Left + origin.X, m.Top + origin.Y), New Rectangle(m.Left, m.Top, size.Width, size.Height))
                Dim file As String = PrintFileName
                If String.IsNullOrEmpty(file) Then file = IO.Path.Combine(Application.StartupPath, DocumentName & ".png")
                page.Save(file, Imaging.ImageFormat.Png)
            End Using
        End Sub

        ' Under Mono, DrawToBitmap paints a control but not its children, so each visible child is
        ' drawn at its place, the bottom of the z-order first, and then its own children.
        Private Shared Sub DrawChildren(ByVal parent As Control, ByVal page As Bitmap, ByVal at As Point, ByVal clip As Rectangle)
            For index As Integer = parent.Controls.Count - 1 To 0 Step -1
                Dim child As Control = parent.Controls(index)
                If Not child.Visible OrElse child.Width <= 0 OrElse child.Height <= 0 Then Continue For
                Dim place As New Rectangle(at.X + child.Left, at.Y + child.Top, child.Width, child.Height)
                Dim shown As Rectangle = Rectangle.Intersect(place, clip)
                If shown.IsEmpty Then Continue For
                Using image As New Bitmap(child.Width, child.Height)
                    child.DrawToBitmap(image, New Rectangle(0, 0, child.Width, child.Height))
                    Using g As Graphics = Graphics.FromImage(page)
                        g.SetClip(shown)
                        g.DrawImage(image, place.Location)
                    End Using
                End Using
                Dim inner As Point = child.PointToScreen(Point.Empty)
                Dim outer As Point = child.Parent.PointToScreen(child.Location)
                DrawChildren(child, page, New Point(place.X + inner.X - outer.X, place.Y + inner.Y - outer.Y), shown)
            Next
        End Sub

    End Class

End Namespace
