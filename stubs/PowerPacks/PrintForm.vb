' Stand-in for the PowerPacks PrintForm component, which is not to be had here. It holds only
' the members that the print form uses. Print captures the form's client area from the screen
' and prints that image, or shows it in a print preview.
Namespace Microsoft.VisualBasic.PowerPacks.Printing

    Public Class PrintForm
        Inherits System.ComponentModel.Component

        Public Enum PrintOption
            CompatibleModeClientAreaOnly
        End Enum

        Public Property DocumentName As String
        Public Property Form As Form
        Public Property PrintAction As PrintAction
        Public Property PrinterSettings As PrinterSettings
        Public Property PrintFileName As String

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        Public Sub Print(ByVal printForm As Form, ByVal printFormOption As PrintOption)
            Dim image As New Bitmap(printForm.ClientSize.Width, printForm.ClientSize.Height)
            Using g As Graphics = Graphics.FromImage(image)
                g.CopyFromScreen(printForm.PointToScreen(Point.Empty), Point.Empty, printForm.ClientSize)
            End Using
            Dim document As New PrintDocument()
            document.DocumentName = DocumentName
            document.PrinterSettings = PrinterSettings
            ' A form larger than the page is scaled down to fit it.
            AddHandler document.PrintPage, Sub(sender As Object, e As PrintPageEventArgs)
                                               Dim scale As Single = Math.Min(1, Math.Min(e.MarginBounds.Width / image.Width, e.MarginBounds.Height / image.Height))
                                               e.Graphics.DrawImage(image, e.MarginBounds.X, e.MarginBounds.Y, image.Width * scale, image.Height * scale)
                                           End Sub
            If PrintAction = PrintAction.PrintToPreview Then
                Using preview As New PrintPreviewDialog()
                    preview.Document = document
                    preview.ShowDialog()
                End Using
            Else
                document.Print()
            End If
        End Sub

    End Class

End Namespace
