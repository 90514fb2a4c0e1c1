Imports System.Windows.Forms
Imports System.Drawing
Public Class mygroupbox

    ''' <summary>
    ''' GroupBox whose frame line takes BorderColor1. OnPaint never calls the base, so only the
    ''' frame and caption drawn here appear.
    ''' </summary>
    Public Class myGroupBox
        Inherits GroupBox
        ' Deklarace nové vlastnosti a privátního atributu pro uložení její hodnoty.
        Private borderColor As Color = Color.Black

        ' Deklarace Set/Get metody nové vlastnosti.
        Public Property BorderColor1 As Color
            Get
                Return borderColor
            End Get
            Set(value As Color)
                borderColor = value
            End Set
        End Property
        ' Přepsání metody OnPaint GroupBoxu:
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            ' Výpočet potřebné velikosti textu titulku.
            Dim size As Size = TextRenderer.MeasureText(Text, Font)

            ' Vytvoření a nastavení obdélníku pozice rámečku.
            Dim borderRectangle As Rectangle = ClientRectangle
            ' Double division: 15 px caption height gives 7.5, stored as 8 (half to even). The
            ' line then runs through the caption's middle.
            borderRectangle.Y = borderRectangle.Y + (size.Height / 2)
            borderRectangle.Height = borderRectangle.Height - (size.Height / 2)
            ' The frame is drawn before the caption so the caption's fill can cover the line
            ' beneath it.
            ControlPaint.DrawBorder(e.Graphics, borderRectangle, borderColor, ButtonBorderStyle.Solid)

            ' Vytvoření a nastavení obdélníku pozice textu titulku.
            Dim textRectangle As Rectangle = ClientRectangle
            ' The caption is indented 6 px from the left corner, with its top at the control's top
            ' edge.
            textRectangle.X = textRectangle.X + 6
            textRectangle.Width = size.Width
            textRectangle.Height = size.Height

            ' Vymazání oblasti obdélníku podle pozadí.
            Using tlo As New SolidBrush(BackColor)
                e.Graphics.FillRectangle(tlo, textRectangle)
            End Using

            ' Vykreslení titulku GroupBoxu ikreslícím plátnem zadané barvy.
            Using pioro As New SolidBrush(ForeColor)
                e.Graphics.DrawString(Text, Font, pioro, textRectangle)
            End Using
        End Sub

    End Class

End Class

''' <summary>
''' Same drawing as the nested myGroupBox: the base GroupBox painting is replaced, not added to.
''' </summary>
Public Class myGroupBox1
    Inherits GroupBox
    ' Deklarace nové vlastnosti a privátního atributu pro uložení její hodnoty.
    Private borderColor As Color = Color.Black

    ' Deklarace Set/Get metody nové vlastnosti.
    Public Property BorderColor1 As Color
        Get
            Return borderColor
        End Get
        Set(value As Color)
            borderColor = value
        End Set
    End Property
    ' Přepsání metody OnPaint GroupBoxu:
    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        ' Výpočet potřebné velikosti textu titulku.
        Dim size As Size = TextRenderer.MeasureText(Text, Font)

        ' Vytvoření a nastavení obdélníku pozice rámečku.
        Dim borderRectangle As Rectangle = ClientRectangle
        ' 13/2 = 6.5 is stored as 6, 15/2 = 7.5 as 8.
        borderRectangle.Y = borderRectangle.Y + (size.Height / 2)
        borderRectangle.Height = borderRectangle.Height - (size.Height / 2)
        ControlPaint.DrawBorder(e.Graphics, borderRectangle, borderColor, ButtonBorderStyle.Solid)

        ' Vytvoření a nastavení obdélníku pozice textu titulku.
        Dim textRectangle As Rectangle = ClientRectangle
        textRectangle.X = textRectangle.X + 6
        textRectangle.Width = size.Width
        textRectangle.Height = size.Height

        ' Vymazání oblasti obdélníku podle pozadí.
        Using tlo As New SolidBrush(BackColor)
            e.Graphics.FillRectangle(tlo, textRectangle)
        End Using

        ' Vykreslení titulku GroupBoxu ikreslícím plátnem zadané barvy.
        Using pioro As New SolidBrush(ForeColor)
            e.Graphics.DrawString(Text, Font, pioro, textRectangle)
        End Using
    End Sub

End Class
