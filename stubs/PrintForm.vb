' Stand-in for Microsoft.VisualBasic.PowerPacks.Printing.PrintForm, which can't be had here.
' Only what Bemessen calls: its properties, and Print(Form, PrintOption), which prints the image of
' the form's client area through a PrintDocument with the PrinterSettings.
Imports System.Drawing.Printing

Namespace Microsoft.VisualBasic.PowerPacks.Printing

    Public Class PrintForm
        Inherits Component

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

        Public Sub Print(ByVal printedForm As Form, ByVal printFormOption As PrintOption)
            Dim area As Size = printedForm.ClientSize
            Using image As New Bitmap(area.Width, area.Height)
                printedForm.DrawToBitmap(image, New Rectangle(Point.Empty, area))
                Using document As New PrintDocument()
                    document.DocumentName = DocumentName
                    If PrinterSettings IsNot Nothing Then document.PrinterSettings = PrinterSettings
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
    End Class
End Namespace
