Partial Public Class IxtaLin
    Inherits System.Windows.Forms.Form

End Class
