' Stand-in for PowerPacks' PrintForm (Microsoft.VisualBasic.PowerPacks.Printing), which is Windows-only.
' It prints a form as it shows on the screen through System.Drawing.Printing, with only the members
' that WordSplitter's frmPrint uses.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.PowerPacks.Printing
    Public Class PrintForm
        Inherits Component

        Public Property DocumentName As String
        Public Property Form As Form
        Public Property PrintAction As PrintAction
        Public Property PrinterSettings As PrinterSettings
        Public Property PrintFileName As String

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        ''' <summary>Prints one page: the form's client area as it shows, scaled to fit the margins.</summary>
        Public Sub Print()
            ' Mono's DrawToBitmap leaves out a form's controls, so the page is copied from the screen
            ' once the form has painted itself anew.
            Form.Refresh()
            Dim area As Rectangle = Form.RectangleToScreen(Form.ClientRectangle)
            Using page As New Bitmap(area.Width, area.Height), doc As New PrintDocument()
                Using g As Graphics = Graphics.FromImage(page)
                    g.CopyFromScreen(area.Location, Point.Empty, area.Size)
                End Using
                doc.DocumentName = DocumentName
                If PrinterSettings IsNot Nothing Then doc.PrinterSettings = PrinterSettings
                If PrintAction = PrintAction.PrintToFile Then
                    doc.PrinterSettings.PrintToFile = True
                    doc.PrinterSettings.PrintFileName = PrintFileName
                End If
                AddHandler doc.PrintPage,
                    Sub(sender As Object, e As PrintPageEventArgs)
                        Dim scale As Single = Math.Min(e.MarginBounds.Width / page.Width, e.MarginBounds.Height / page.Height)
                        e.Graphics.DrawImage(page, e.MarginBounds.X, e.MarginBounds.Y, page.Width * scale, page.Height * scale)
                    End Sub
                If PrintAction = PrintAction.PrintToPreview Then
                    Using preview As New PrintPreviewDialog With {.Document = doc}
                        preview.ShowDialog()
                    End Using
                Else
                    doc.Print()
                End If
            End Using
        End Sub
    End Class
End Namespace
