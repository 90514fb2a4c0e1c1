' Stand-in for Microsoft.VisualBasic.PowerPacks.Printing.PrintForm (PowerPacks is not to be
' had here): the component with the members the IxtaLin designer sets.
Namespace Microsoft.VisualBasic.PowerPacks.Printing
    Public Class PrintForm
        Inherits System.ComponentModel.Component

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        Public Property DocumentName As String
        Public Property Form As Form
        Public Property PrintAction As System.Drawing.Printing.PrintAction
        Public Property PrinterSettings As System.Drawing.Printing.PrinterSettings
        Public Property PrintFileName As String
    End Class
End Namespace
