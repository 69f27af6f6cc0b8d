' Stand-in for PowerPacks' PrintForm component (Microsoft.VisualBasic.PowerPacks), which is not
' to be had here: it holds the properties that frmPrint's designer sets, and prints nothing.
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.PowerPacks.Printing

    Public Class PrintForm
        Inherits Component

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Property DocumentName As String
        Public Property Form As Form
        Public Property PrintAction As PrintAction
        Public Property PrinterSettings As PrinterSettings
        Public Property PrintFileName As String
    End Class

End Namespace
