' Stand-in for PowerPacks' PrintForm, which cannot be had here. It prints an image of the form's
' client area, as it stands on screen, through a PrintDocument, or shows it in a print preview.
Namespace Global.Microsoft.VisualBasic.PowerPacks.Printing
    Public Class PrintForm
        Inherits System.ComponentModel.Component

        Public Property DocumentName As String
        Public Property Form As System.Windows.Forms.Form
        Public Property PrintAction As System.Drawing.Printing.PrintAction
        Public Property PrinterSettings As System.Drawing.Printing.PrinterSettings
        Public Property PrintFileName As String

        Public Sub New(container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        Public Sub Print()
            ' Control.DrawToBitmap paints no child controls under Mono, so the screen is copied.
            Using image As New Bitmap(Form.ClientSize.Width, Form.ClientSize.Height)
                Using g As Graphics = Graphics.FromImage(image)
                    g.CopyFromScreen(Form.PointToScreen(Point.Empty), Point.Empty, Form.ClientSize)
                End Using
                Using document As New System.Drawing.Printing.PrintDocument()
                    document.DocumentName = DocumentName
                    If PrinterSettings IsNot Nothing Then document.PrinterSettings = PrinterSettings
                    AddHandler document.PrintPage, Sub(sender, e) e.Graphics.DrawImage(image, Point.Empty)
                    If PrintAction = System.Drawing.Printing.PrintAction.PrintToPreview Then
                        Using preview As New PrintPreviewDialog()
                            preview.Document = document
                            preview.ShowDialog(Form)
                        End Using
                    Else
                        document.Print()
                    End If
                End Using
            End Using
        End Sub
    End Class
End Namespace
