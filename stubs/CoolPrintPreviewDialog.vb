' Stand-in for the outside CoolPrintPreviewDialog (not to be had here): the framework's
' print preview dialog, which already has Document and ShowDialog(owner).
Public Class CoolPrintPreviewDialog
    Inherits PrintPreviewDialog
End Class
