' Stand-in for Microsoft.VisualBasic.PowerPacks.Printing.PrintForm, which can't be had here.
' Only what Bemessen calls: its properties, and Print(Form, PrintOption), which prints the image of
' the form's client area through a PrintDocument with the PrinterSettings.
Imports System.Drawing.Printing

Namespace Microsoft.VisualBasic.PowerPacks.Printing

    Public Class PrintForm
        Inherits Component

        ''' <summary>
        ''' Holds only two of the library's options; the library also offers full-window and
        ''' scrollable printing.
        ''' </summary>
        Public Enum PrintOption
            ClientAreaOnly
            CompatibleModeClientAreaOnly
        End Enum

        Public Property DocumentName As String = "document"
        Public Property Form As Form
        Public Property PrintAction As PrintAction = PrintAction.PrintToPrinter
        Public Property PrinterSettings As PrinterSettings = New PrinterSettings()
        Public Property PrintFileName As String

        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        ''' <summary>
        ''' Ignores printFormOption and always captures the client area by drawing the controls one
        ''' by one. It also prints even when PrintAction is PrintToPreview; the library's PrintForm
        ''' shows a preview dialog in that case.
        ''' </summary>
        Public Sub Print(ByVal printedForm As Form, ByVal printFormOption As PrintOption)
            Dim area As Size = printedForm.ClientSize
            Using image As New Bitmap(area.Width, area.Height)
                DrawWithChildren(printedForm, image, Point.Empty)
                Using document As New PrintDocument()
                    document.DocumentName = DocumentName
                    If PrinterSettings IsNot Nothing Then
                        document.PrinterSettings = PrinterSettings
                        document.DefaultPageSettings.Landscape = PrinterSettings.DefaultPageSettings.Landscape
                    End If
                    If PrintAction = PrintAction.PrintToFile AndAlso PrintFileName IsNot Nothing Then
                        document.PrinterSettings.PrintToFile = True
                        document.PrinterSettings.PrintFileName = PrintFileName
                    End If
                    AddHandler document.PrintPage,
                        Sub(sender As Object, e As PrintPageEventArgs)
                            ' Scaled down, never up, to fit the printable area.
                            Dim page As Rectangle = e.MarginBounds
                            Dim scale As Double = Math.Min(1.0, Math.Min(page.Width / area.Width, page.Height / area.Height))
                            e.Graphics.DrawImage(image, page.Left, page.Top, CInt(area.Width * scale), CInt(area.Height * scale))
                        End Sub
                    document.Print()
                End Using
            End Using
        End Sub

        ''' <summary>Draws the control, then its visible children back to front (Mono's DrawToBitmap paints the control alone).</summary>
        Private Shared Sub DrawWithChildren(ByVal c As Control, ByVal image As Bitmap, ByVal at As Point)
            Using part As New Bitmap(Math.Max(1, c.Width), Math.Max(1, c.Height))
                c.DrawToBitmap(part, New Rectangle(Point.Empty, part.Size))
                Using g As Graphics = Graphics.FromImage(image)
                    g.DrawImageUnscaled(part, at)
                    ' Mono paints a ComboBox's frame without its text.
                    If TypeOf c Is ComboBox Then TextRenderer.DrawText(g, c.Text, c.Font, New Rectangle(at.X + 2, at.Y, c.Width - SystemInformation.VerticalScrollBarWidth - 2, c.Height), If(c.Enabled, c.ForeColor, SystemColors.GrayText), TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
                End Using
            End Using
            For index As Integer = c.Controls.Count - 1 To 0 Step -1
                Dim child As Control = c.Controls(index)
                If child.Visible Then DrawWithChildren(child, image, New Point(at.X + child.Left, at.Y + child.Top))
            Next
        End Sub
    End Class
End Namespace
