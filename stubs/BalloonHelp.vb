' Stand-in for the outside BalloonHelp component (not to be had here): shows a balloon
' ToolTip with a title and an icon over the control, with the members IxtaLin calls.
Public Class BalloonHelp

    Public Enum BalloonIcon
        ShowNone = ToolTipIcon.None
        ShowInformation = ToolTipIcon.Info
        ShowWarning = ToolTipIcon.Warning
        ShowError = ToolTipIcon.Error
    End Enum

    Public Property TipBackColour As Color = SystemColors.Info
    Public Property TipTextColour As Color = SystemColors.InfoText

    Public Shared Sub Show(ByVal control As Control, ByVal text As String, ByVal title As String, ByVal icon As BalloonIcon)
        Dim balloon As New BalloonHelp
        balloon.Show(control, text, title, balloon.TipBackColour, balloon.TipTextColour, icon, 5000, 500, 500)
    End Sub

    ' initialDelay and reshowDelay go to the ToolTip; the trailing options of the original are taken and not used.
    Public Sub Show(ByVal control As Control, ByVal text As String, ByVal title As String, ByVal backColour As Color, ByVal textColour As Color, ByVal icon As BalloonIcon, ByVal duration As Integer, ByVal initialDelay As Integer, ByVal reshowDelay As Integer, ByVal ParamArray options() As Boolean)
        Dim tip As New ToolTip With {.IsBalloon = True, .ToolTipTitle = title, .ToolTipIcon = CType(icon, ToolTipIcon), .BackColor = backColour, .ForeColor = textColour, .InitialDelay = initialDelay, .ReshowDelay = reshowDelay}
        ' A control that is not on screen yet has no window to point at.
        If control.IsHandleCreated AndAlso control.FindForm() IsNot Nothing Then tip.Show(text, control, control.Width \ 2, control.Height \ 2, duration)
    End Sub

End Class
