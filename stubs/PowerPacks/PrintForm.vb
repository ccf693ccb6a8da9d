' Stand-in for PrintForm of Microsoft.VisualBasic.PowerPacks.Printing (Visual Basic Power Packs),
' which no package registry serves. It holds only the members that Job Helper uses.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.PowerPacks.Printing
    Public Class PrintForm
        Inherits Component

        Private _printerSettings As New PrinterSettings()

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Property DocumentName As String
        Public Property Form As Form
        Public Property PrintAction As PrintAction
        Public Property PrintFileName As String

        ' Nothing stands for the default printer's settings.
        Public Property PrinterSettings As PrinterSettings
            Get
                Return _printerSettings
            End Get
            Set(ByVal value As PrinterSettings)
                _printerSettings = If(value, New PrinterSettings())
            End Set
        End Property

        ' Prints one page holding the image of the form's client area as it stands on screen,
        ' fitted to the page's margins.
        Public Sub Print()
            Form.Invalidate(True)
            Repaint(Form)
            Application.DoEvents() ' sends that painting to the display before the capture
            Using image As New Bitmap(Form.ClientSize.Width, Form.ClientSize.Height)
                Using screen = Graphics.FromImage(image)
                    screen.CopyFromScreen(Form.PointToScreen(Point.Empty), Point.Empty, Form.ClientSize)
                End Using
                Using document As New PrintDocument()
                    document.DocumentName = DocumentName
                    document.PrinterSettings = PrinterSettings
                    document.DefaultPageSettings = PrinterSettings.DefaultPageSettings
                    AddHandler document.PrintPage,
                        Sub(sender As Object, e As PrintPageEventArgs)
                            Dim area = e.MarginBounds
                            Dim scale = Math.Min(area.Width / image.Width, area.Height / image.Height)
                            e.Graphics.DrawImage(image, area.X, area.Y, CSng(image.Width * scale), CSng(image.Height * scale))
                        End Sub
                    document.Print()
                End Using
            End Using
        End Sub

        ' Paints the control and all inside it now, so that a dialog just closed over them is gone
        ' from the screen.
        Private Sub Repaint(ByVal control As Control)
            control.Update()
            For Each child As Control In control.Controls
                Repaint(child)
            Next
        End Sub
    End Class
End Namespace
