' Stand-in for PrintForm of Microsoft.VisualBasic.PowerPacks.Printing (Visual Basic Power Packs),
' which no package registry serves. It holds only the members that Job Helper uses.
Imports System.ComponentModel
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
    End Class
End Namespace
