Imports GTX


Partial Public Class IxtaLin
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Pressure loss = length × opory_glikol_gsr × velocity² / (2 × sr_wew45), rounded to one
    ''' decimal. Example: 100 × 0.03 × 0.5² / (2 × 0.04) = 9.375, shown as 9.4. The / is
    ''' floating-point division, so a zero in sr_wew45 gives Infinity rather than an exception. If
    ''' the numerator is also zero, the result is NaN.
    ''' </summary>
    Private Sub l45_TextChanged(sender As Object, e As EventArgs) Handles l45.TextChanged
        ' Only opory_glikol_gsr goes through Val. Val always reads a period as the decimal point,
        ' stops at the first character it cannot read, and returns 0 for empty text. The length,
        ' velocity and diameter fields are converted implicitly with the current culture. They
        ' throw InvalidCastException when empty or not numeric.
        opor_45.Text = Math.Round((l45.Text * Val(opory_glikol_gsr.Text) * (pr_przepl45.Text ^ 2)) / (2 * sr_wew45.Text), 1)
    End Sub

    ''' <summary>
    ''' Same formula and conversion rules as l45_TextChanged, using the 50 fields.
    ''' </summary>
    Private Sub l50_TextChanged(sender As Object, e As EventArgs) Handles l50.TextChanged
        ' Example: 80 × 0.02 × 0.6² / (2 × 0.05) = 0.576 / 0.1 = 5.76, shown as 5.8. The exponent
        ' binds tighter than the products, so only the velocity is squared before the length and
        ' coefficient multiply in.
        opor_50.Text = Math.Round((l50.Text * Val(opory_glikol_gsr.Text) * (pr_przepl50.Text ^ 2)) / (2 * sr_wew50.Text), 1)
    End Sub
    ''' <summary>
    ''' Same formula and conversion rules as l45_TextChanged, using the 63 fields. Among the
    ''' handlers shown, only a change to l63 recomputes opor_63. Editing pr_przepl63 runs
    ''' pr_przepl63_TextChanged, which updates re63 and sprawdz_sr63 but leaves opor_63 as it was.
    ''' </summary>
    Private Sub l63_TextChanged(sender As Object, e As EventArgs) Handles l63.TextChanged
        opor_63.Text = Math.Round((l63.Text * Val(opory_glikol_gsr.Text) * (pr_przepl63.Text ^ 2)) / (2 * sr_wew63.Text), 1)
    End Sub

    ''' <summary>
    ''' Same formula and conversion rules as l45_TextChanged, using the 75 fields.
    ''' </summary>
    Private Sub l75_TextChanged(sender As Object, e As EventArgs) Handles l75.TextChanged
        ' Math.Round with one digit rounds a midpoint to the even neighbour. So 1 × 1 × 0.5² / (2
        ' × 0.5) = 0.25 becomes 0.2, not 0.3.
        opor_75.Text = Math.Round((l75.Text * Val(opory_glikol_gsr.Text) * (pr_przepl75.Text ^ 2)) / (2 * sr_wew75.Text), 1)
    End Sub

    ''' <summary>
    ''' Same formula and conversion rules as l45_TextChanged, using the 90 fields.
    ''' </summary>
    Private Sub l90_TextChanged(sender As Object, e As EventArgs) Handles l90.TextChanged
        ' Val stops at the first character it cannot read, so a coefficient typed as 0,02 reads as
        ' 0. For a non-zero sr_wew90, opor_90 then shows 0 with no error. The same text in l90 or
        ' sr_wew90 is still converted with the current culture.
        opor_90.Text = Math.Round((l90.Text * Val(opory_glikol_gsr.Text) * (pr_przepl90.Text ^ 2)) / (2 * sr_wew90.Text), 1)
    End Sub

    ''' <summary>
    ''' Same formula and conversion rules as l45_TextChanged, using the 110 fields.
    ''' </summary>
    Private Sub l110_TextChanged(sender As Object, e As EventArgs) Handles l110.TextChanged
        ' Squaring discards the sign, so a velocity of -0.5 gives the same loss as 0.5. A negative
        ' length or diameter makes the result negative instead.
        opor_110.Text = Math.Round((l110.Text * Val(opory_glikol_gsr.Text) * (pr_przepl110.Text ^ 2)) / (2 * sr_wew110.Text), 1)
    End Sub

    ''' <summary>
    ''' Same formula and conversion rules as l45_TextChanged, using the 125 fields.
    ''' </summary>
    Private Sub l125_TextChanged(sender As Object, e As EventArgs) Handles l125.TextChanged
        ' A length of 0 yields an opor_125 of 0 for any non-zero sr_wew125, whatever the velocity
        ' and coefficient hold.
        opor_125.Text = Math.Round((l125.Text * Val(opory_glikol_gsr.Text) * (pr_przepl125.Text ^ 2)) / (2 * sr_wew125.Text), 1)
    End Sub

    ''' <summary>
    ''' Same formula and conversion rules as l45_TextChanged, using the 140 fields.
    ''' </summary>
    Private Sub l140_TextChanged(sender As Object, e As EventArgs) Handles l140.TextChanged
        ' Nothing here catches the InvalidCastException from an empty field, so it leaves the
        ' handler and opor_140 keeps the text it had before the failing keystroke.
        opor_140.Text = Math.Round((l140.Text * Val(opory_glikol_gsr.Text) * (pr_przepl140.Text ^ 2)) / (2 * sr_wew140.Text), 1)
    End Sub

    ''' <summary>
    ''' Same formula and conversion rules as l45_TextChanged, using the 160 fields.
    ''' </summary>
    Private Sub l160_TextChanged(sender As Object, e As EventArgs) Handles l160.TextChanged
        ' The rounded Double is turned back into text, so a whole result drops its decimals. For
        ' example, 100 × 0.03 × 1² / (2 × 0.15) = 10 appears as 10, not 10.0.
        opor_160.Text = Math.Round((l160.Text * Val(opory_glikol_gsr.Text) * (pr_przepl160.Text ^ 2)) / (2 * sr_wew160.Text), 1)
    End Sub


    ''' <summary>
    ''' Same formula and conversion rules as l45_TextChanged, using the 180 fields.
    ''' </summary>
    Private Sub l180_TextChanged(sender As Object, e As EventArgs) Handles l180.TextChanged
        ' Converting the result to text uses the current culture, so 9.4 is written as 9,4 where
        ' the culture's decimal separator is a comma.
        opor_180.Text = Math.Round((l180.Text * Val(opory_glikol_gsr.Text) * (pr_przepl180.Text ^ 2)) / (2 * sr_wew180.Text), 1)
    End Sub

    ''' <summary>
    ''' Same formula and conversion rules as l45_TextChanged, using the 200 fields.
    ''' </summary>
    Private Sub l200_TextChanged(sender As Object, e As EventArgs) Handles l200.TextChanged
        ' opory_glikol_gsr is read by every l handler in this file. After that field changes, each
        ' opor field keeps a loss computed with the old coefficient until its own length is
        ' edited.
        opor_200.Text = Math.Round((l200.Text * Val(opory_glikol_gsr.Text) * (pr_przepl200.Text ^ 2)) / (2 * sr_wew200.Text), 1)
    End Sub

    ''' <summary>
    ''' The Reynolds number and the velocity band are both derived from pr_przepl25.
    ''' </summary>
    Private Sub pr_przepl25_TextChanged(sender As Object, e As EventArgs) Handles pr_przepl25.TextChanged
        ' A new manager is built on every change, reading "IxtaLin.Resources" from this
        ' assembly. The base name must match the embedded resource name. Otherwise GetString
        ' throws MissingManifestResourceException.
        Dim mngr As New Resources.ResourceManager("IxtaLin.Resources", System.Reflection.Assembly.GetExecutingAssembly)
        Dim rst As Resources.ResourceSet = mngr.GetResourceSet(My.Application.UICulture, True, True)
        ' This runs on every TextChanged, so each keystroke converts the text again. Reynolds is
        ' computed before the banding. If sr_wew25 or pr_przepl25 is empty or unreadable, this
        ' line throws and the colour and label keep their previous state.
        re25.Text = Math.Round((sr_wew25.Text * pr_przepl25.Text) / Val(opory_glikol_lep.Text), 0)
        ' The four ranges do not overlap and together cover every number, so exactly one branch
        ' runs. A value of 0.65 counts as green and 0.9 as orange. Moving a limit in one condition
        ' must be mirrored in its neighbour, or a gap or overlap appears.
        If pr_przepl25.Text <= 0.65 And pr_przepl25.Text >= 0.3 Then
            ' Example: 0.3 and 0.5 both land here, since the lower limit is inclusive as well.
            sprawdz_sr25.BackColor = Color.Green
            ' GetString with CurrentUICulture falls back to the neutral resources when the culture
            ' has no entry for the key. It returns Nothing when no entry exists at all, which
            ' leaves the label empty.
            sprawdz_sr25.Text = mngr.GetString("SrednicaZalecana", System.Globalization.CultureInfo.CurrentUICulture)
        ElseIf pr_przepl25.Text > 0.65 And pr_przepl25.Text <= 0.9 Then
            ' Example: 0.7 lands here, and so does 0.66, because the green branch stops at 0.65.
            sprawdz_sr25.BackColor = Color.Orange
            sprawdz_sr25.Text = mngr.GetString("SrednicaDopuszczalna", System.Globalization.CultureInfo.CurrentUICulture)
        ElseIf pr_przepl25.Text < 0.3 Then
            ' Zero and negative velocities land here too. With a non-zero viscosity, a velocity of
            ' 0 also gives re25 = 0.
            sprawdz_sr25.BackColor = Color.Red
            sprawdz_sr25.Text = mngr.GetString("SrednicaZaDuza", System.Globalization.CultureInfo.CurrentUICulture)
        ElseIf pr_przepl25.Text > 0.9 Then
            ' Example: 1.2 lands here. It shares the red colour with the branch below 0.3, so only
            ' the label text tells the two cases apart.
            sprawdz_sr25.BackColor = Color.Red
            sprawdz_sr25.Text = mngr.GetString("SrednicaNieZalecana", System.Globalization.CultureInfo.CurrentUICulture)

        End If
    End Sub


    ''' <summary>
    ''' Same Reynolds formula, bands and labels as pr_przepl25_TextChanged, using the 32 fields.
    ''' </summary>
    Private Sub pr_przepl32_TextChanged(sender As Object, e As EventArgs) Handles pr_przepl32.TextChanged
        Dim mngr As New Resources.ResourceManager("IxtaLin.Resources", System.Reflection.Assembly.GetExecutingAssembly)
        Dim rst As Resources.ResourceSet = mngr.GetResourceSet(My.Application.UICulture, True, True)
        ' Example: 0.026 × 0.6 / 0.000004 = 3900, written to re32. Every velocity handler divides
        ' by the same opory_glikol_lep text. No handler in this file runs when that field changes,
        ' so the re labels keep their values until each velocity is edited.
        re32.Text = Math.Round((sr_wew32.Text * pr_przepl32.Text) / Val(opory_glikol_lep.Text), 0)
        ' And does not short-circuit, so both comparisons run. pr_przepl32.Text is converted twice
        ' here and again in each later condition that is reached.
        If pr_przepl32.Text <= 0.65 And pr_przepl32.Text >= 0.3 Then
            sprawdz_sr32.BackColor = Color.Green
            sprawdz_sr32.Text = mngr.GetString("SrednicaZalecana", System.Globalization.CultureInfo.CurrentUICulture)
        ElseIf pr_przepl32.Text > 0.65 And pr_przepl32.Text <= 0.9 Then
            sprawdz_sr32.BackColor = Color.Orange
            sprawdz_sr32.Text = mngr.GetString("SrednicaDopuszczalna", System.Globalization.CultureInfo.CurrentUICulture)
        ElseIf pr_przepl32.Text < 0.3 Then
            sprawdz_sr32.BackColor = Color.Red
            sprawdz_sr32.Text = mngr.GetString("SrednicaZaDuza", System.Globalization.CultureInfo.CurrentUICulture)
        ElseIf pr_przepl32.Text > 0.9 Then
            sprawdz_sr32.BackColor = Color.Red
            sprawdz_sr32.Text = mngr.GetString("SrednicaNieZalecana", System.Globalization.CultureInfo.CurrentUICulture)

        End If
    End Sub
    ''' <summary>
    ''' Same Reynolds formula, bands and labels as pr_przepl25_TextChanged, using the 40 fields.
    ''' </summary>
    Private Sub pr_przepl40_TextChanged(sender As Object, e As EventArgs) Handles pr_przepl40.TextChanged
        Dim mngr As New Resources.ResourceManager("IxtaLin.Resources", System.Reflection.Assembly.GetExecutingAssembly)
        Dim rst As Resources.ResourceSet = mngr.GetResourceSet(My.Application.UICulture, True, True)
        ' Val stops at a comma, so a viscosity typed as 0,000004 reads as 0. The division then
        ' gives Infinity for a positive numerator, and Math.Round passes it through unchanged.
        re40.Text = Math.Round((sr_wew40.Text * pr_przepl40.Text) / Val(opory_glikol_lep.Text), 0)
        ' The limits are Double literals compared with the converted text. So 0.65 is green while
        ' 0.650001 is orange.
        If pr_przepl40.Text <= 0.65 And pr_przepl40.Text >= 0.3 Then
            sprawdz_sr40.BackColor = Color.Green
            sprawdz_sr40.Text = mngr.GetString("SrednicaZalecana", System.Globalization.CultureInfo.CurrentUICulture)
        ElseIf pr_przepl40.Text > 0.65 And pr_przepl40.Text <= 0.9 Then
            sprawdz_sr40.BackColor = Color.Orange
            sprawdz_sr40.Text = mngr.GetString("SrednicaDopuszczalna", System.Globalization.CultureInfo.CurrentUICulture)
        ElseIf pr_przepl40.Text < 0.3 Then
            sprawdz_sr40.BackColor = Color.Red
            sprawdz_sr40.Text = mngr.GetString("SrednicaZaDuza", System.Globalization.CultureInfo.CurrentUICulture)
        ElseIf pr_przepl40.Text > 0.9 Then
            sprawdz_sr40.BackColor = Color.Red
            sprawdz_sr40.Text = mngr.GetString("SrednicaNieZalecana", System.Globalization.CultureInfo.CurrentUICulture)

        End If
    End Sub
    ''' <summary>
    ''' Same Reynolds formula, bands and labels as pr_przepl25_TextChanged, using the 45 fields.
    ''' </summary>
    Private Sub pr_przepl45_TextChanged(sender As Object, e As EventArgs) Handles pr_przepl45.TextChanged
        Dim mngr As New Resources.ResourceManager("IxtaLin.Resources", System.Reflection.Assembly.GetExecutingAssembly)
        Dim rst As Resources.ResourceSet = mngr.GetResourceSet(My.Application.UICulture, True, True)
        ' Math.Round with no mode rounds a midpoint to the even integer, so a quotient of 2550.5
        ' gives 2550 and 2551.5 gives 2552.
        re45.Text = Math.Round((sr_wew45.Text * pr_przepl45.Text) / Val(opory_glikol_lep.Text), 0)
        If pr_przepl45.Text <= 0.65 And pr_przepl45.Text >= 0.3 Then
            sprawdz_sr45.BackColor = Color.Green
            sprawdz_sr45.Text = mngr.GetString("SrednicaZalecana", System.Globalization.CultureInfo.CurrentUICulture)
        ElseIf pr_przepl45.Text > 0.65 And pr_przepl45.Text <= 0.9 Then
            sprawdz_sr45.BackColor = Color.Orange
            sprawdz_sr45.Text = mngr.GetString("SrednicaDopuszczalna", System.Globalization.CultureInfo.CurrentUICulture)
        ElseIf pr_przepl45.Text < 0.3 Then
            sprawdz_sr45.BackColor = Color.Red
            sprawdz_sr45.Text = mngr.GetString("SrednicaZaDuza", System.Globalization.CultureInfo.CurrentUICulture)
        ElseIf pr_przepl45.Text > 0.9 Then
            sprawdz_sr45.BackColor = Color.Red
            sprawdz_sr45.Text = mngr.GetString("SrednicaNieZalecana", System.Globalization.CultureInfo.CurrentUICulture)

        End If
    End Sub
    ''' <summary>
    ''' Same Reynolds formula, bands and labels as pr_przepl25_TextChanged, using the 50 fields.
    ''' </summary>
    Private Sub pr_przepl50_TextChanged(sender As Object, e As EventArgs) Handles pr_przepl50.TextChanged
        Dim mngr As New Resources.ResourceManager("IxtaLin.Resources", System.Reflection.Assembly.GetExecutingAssembly)
        Dim rst As Resources.ResourceSet = mngr.GetResourceSet(My.Application.UICulture, True, True)
        ' Example: a velocity of 0 gives 0 × sr_wew50 / viscosity = 0 for a non-zero viscosity.
        ' The branch below 0.3 then paints sprawdz_sr50 red.
        re50.Text = Math.Round((sr_wew50.Text * pr_przepl50.Text) / Val(opory_glikol_lep.Text), 0)
        If pr_przepl50.Text <= 0.65 And pr_przepl50.Text >= 0.3 Then
            sprawdz_sr50.BackColor = Color.Green
            sprawdz_sr50.Text = mngr.GetString("SrednicaZalecana", System.Globalization.CultureInfo.CurrentUICulture)
        ElseIf pr_przepl50.Text > 0.65 And pr_przepl50.Text <= 0.9 Then
            sprawdz_sr50.BackColor = Color.Orange
            sprawdz_sr50.Text = mngr.GetString("SrednicaDopuszczalna", System.Globalization.CultureInfo.CurrentUICulture)
        ElseIf pr_przepl50.Text < 0.3 Then
            sprawdz_sr50.BackColor = Color.Red
            sprawdz_sr50.Text = mngr.GetString("SrednicaZaDuza", System.Globalization.CultureInfo.CurrentUICulture)
        ElseIf pr_przepl50.Text > 0.9 Then
            sprawdz_sr50.BackColor = Color.Red
            sprawdz_sr50.Text = mngr.GetString("SrednicaNieZalecana", System.Globalization.CultureInfo.CurrentUICulture)

        End If
    End Sub
    ''' <summary>
    ''' Same Reynolds formula, bands and labels as pr_przepl25_TextChanged, using the 63 fields.
    ''' </summary>
    Private Sub pr_przepl63_TextChanged(sender As Object, e As EventArgs) Handles pr_przepl63.TextChanged
        Dim mngr As New Resources.ResourceManager("IxtaLin.Resources", System.Reflection.Assembly.GetExecutingAssembly)
        Dim rst As Resources.ResourceSet = mngr.GetResourceSet(My.Application.UICulture, True, True)
        ' Example: 0.051 × 0.8 / 0.00001 = 4080. The viscosity goes through Val while the diameter
        ' and velocity do not, so the three inputs follow different parsing rules in the same
        ' expression.
        re63.Text = Math.Round((sr_wew63.Text * pr_przepl63.Text) / Val(opory_glikol_lep.Text), 0)
        If pr_przepl63.Text <= 0.65 And pr_przepl63.Text >= 0.3 Then
            sprawdz_sr63.BackColor = Color.Green
            sprawdz_sr63.Text = mngr.GetString("SrednicaZalecana", System.Globalization.CultureInfo.CurrentUICulture)
        ElseIf pr_przepl63.Text > 0.65 And pr_przepl63.Text <= 0.9 Then
            sprawdz_sr63.BackColor = Color.Orange
            sprawdz_sr63.Text = mngr.GetString("SrednicaDopuszczalna", System.Globalization.CultureInfo.CurrentUICulture)
        ElseIf pr_przepl63.Text < 0.3 Then
            sprawdz_sr63.BackColor = Color.Red
            sprawdz_sr63.Text = mngr.GetString("SrednicaZaDuza", System.Globalization.CultureInfo.CurrentUICulture)
        ElseIf pr_przepl63.Text > 0.9 Then
            sprawdz_sr63.BackColor = Color.Red
            sprawdz_sr63.Text = mngr.GetString("SrednicaNieZalecana", System.Globalization.CultureInfo.CurrentUICulture)

        End If
    End Sub
    ''' <summary>
    ''' Same Reynolds formula, bands and labels as pr_przepl25_TextChanged, using the 75 fields.
    ''' </summary>
    Private Sub pr_przepl75_TextChanged(sender As Object, e As EventArgs) Handles pr_przepl75.TextChanged
        Dim mngr As New Resources.ResourceManager("IxtaLin.Resources", System.Reflection.Assembly.GetExecutingAssembly)
        Dim rst As Resources.ResourceSet = mngr.GetResourceSet(My.Application.UICulture, True, True)
        ' Example: 0.0614 × 0.5 / 0.000004 = 7675. No handler in this file runs on sr_wew75, so a
        ' diameter changed afterwards leaves re75 as it was until the velocity is edited.
        re75.Text = Math.Round((sr_wew75.Text * pr_przepl75.Text) / Val(opory_glikol_lep.Text), 0)
        If pr_przepl75.Text <= 0.65 And pr_przepl75.Text >= 0.3 Then
            sprawdz_sr75.BackColor = Color.Green
            sprawdz_sr75.Text = mngr.GetString("SrednicaZalecana", System.Globalization.CultureInfo.CurrentUICulture)
        ElseIf pr_przepl75.Text > 0.65 And pr_przepl75.Text <= 0.9 Then
            sprawdz_sr75.BackColor = Color.Orange
            sprawdz_sr75.Text = mngr.GetString("SrednicaDopuszczalna", System.Globalization.CultureInfo.CurrentUICulture)
        ElseIf pr_przepl75.Text < 0.3 Then
            sprawdz_sr75.BackColor = Color.Red
            sprawdz_sr75.Text = mngr.GetString("SrednicaZaDuza", System.Globalization.CultureInfo.CurrentUICulture)
        ElseIf pr_przepl75.Text > 0.9 Then
            sprawdz_sr75.BackColor = Color.Red
            sprawdz_sr75.Text = mngr.GetString("SrednicaNieZalecana", System.Globalization.CultureInfo.CurrentUICulture)

        End If
    End Sub
    ''' <summary>
    ''' Same Reynolds formula, bands and labels as pr_przepl25_TextChanged, using the 90 fields.
    ''' </summary>
    Private Sub pr_przepl90_TextChanged(sender As Object, e As EventArgs) Handles pr_przepl90.TextChanged
        Dim mngr As New Resources.ResourceManager("IxtaLin.Resources", System.Reflection.Assembly.GetExecutingAssembly)
        Dim rst As Resources.ResourceSet = mngr.GetResourceSet(My.Application.UICulture, True, True)
        ' Example: 0.0736 × 1.1 / 0.000004 = 20240. A velocity of 1.1 then falls in the last
        ' branch, red with SrednicaNieZalecana.
        re90.Text = Math.Round((sr_wew90.Text * pr_przepl90.Text) / Val(opory_glikol_lep.Text), 0)
        If pr_przepl90.Text <= 0.65 And pr_przepl90.Text >= 0.3 Then
            sprawdz_sr90.BackColor = Color.Green
            sprawdz_sr90.Text = mngr.GetString("SrednicaZalecana", System.Globalization.CultureInfo.CurrentUICulture)
        ElseIf pr_przepl90.Text > 0.65 And pr_przepl90.Text <= 0.9 Then
            sprawdz_sr90.BackColor = Color.Orange
            sprawdz_sr90.Text = mngr.GetString("SrednicaDopuszczalna", System.Globalization.CultureInfo.CurrentUICulture)
        ElseIf pr_przepl90.Text < 0.3 Then
            sprawdz_sr90.BackColor = Color.Red
            sprawdz_sr90.Text = mngr.GetString("SrednicaZaDuza", System.Globalization.CultureInfo.CurrentUICulture)
        ElseIf pr_przepl90.Text > 0.9 Then
            sprawdz_sr90.BackColor = Color.Red
            sprawdz_sr90.Text = mngr.GetString("SrednicaNieZalecana", System.Globalization.CultureInfo.CurrentUICulture)

        End If
    End Sub
    ''' <summary>
    ''' Same Reynolds formula, bands and labels as pr_przepl25_TextChanged, using the 110 fields.
    ''' </summary>
    Private Sub pr_przepl110_TextChanged(sender As Object, e As EventArgs) Handles pr_przepl110.TextChanged
        Dim mngr As New Resources.ResourceManager("IxtaLin.Resources", System.Reflection.Assembly.GetExecutingAssembly)
        Dim rst As Resources.ResourceSet = mngr.GetResourceSet(My.Application.UICulture, True, True)
        ' Rounding to zero digits gives a whole number. For example, 0.0904 × 0.45 / 0.000004 =
        ' 10170 shows with no decimals, and a quotient of 10170.4 would also show as 10170.
        re110.Text = Math.Round((sr_wew110.Text * pr_przepl110.Text) / Val(opory_glikol_lep.Text), 0)
        If pr_przepl110.Text <= 0.65 And pr_przepl110.Text >= 0.3 Then
            sprawdz_sr110.BackColor = Color.Green
            sprawdz_sr110.Text = mngr.GetString("SrednicaZalecana", System.Globalization.CultureInfo.CurrentUICulture)
        ElseIf pr_przepl110.Text > 0.65 And pr_przepl110.Text <= 0.9 Then
            sprawdz_sr110.BackColor = Color.Orange
            sprawdz_sr110.Text = mngr.GetString("SrednicaDopuszczalna", System.Globalization.CultureInfo.CurrentUICulture)
        ElseIf pr_przepl110.Text < 0.3 Then
            sprawdz_sr110.BackColor = Color.Red
            sprawdz_sr110.Text = mngr.GetString("SrednicaZaDuza", System.Globalization.CultureInfo.CurrentUICulture)
        ElseIf pr_przepl110.Text > 0.9 Then
            sprawdz_sr110.BackColor = Color.Red
            sprawdz_sr110.Text = mngr.GetString("SrednicaNieZalecana", System.Globalization.CultureInfo.CurrentUICulture)

        End If
    End Sub
    ''' <summary>
    ''' Same Reynolds formula, bands and labels as pr_przepl25_TextChanged, using the 125 fields.
    ''' </summary>
    Private Sub pr_przepl125_TextChanged(sender As Object, e As EventArgs) Handles pr_przepl125.TextChanged
        Dim mngr As New Resources.ResourceManager("IxtaLin.Resources", System.Reflection.Assembly.GetExecutingAssembly)
        Dim rst As Resources.ResourceSet = mngr.GetResourceSet(My.Application.UICulture, True, True)
        ' Example: 0.1026 × 0.3 / 0.000004 = 7695. A velocity of 0.3 is the lowest that still
        ' counts as green.
        re125.Text = Math.Round((sr_wew125.Text * pr_przepl125.Text) / Val(opory_glikol_lep.Text), 0)
        If pr_przepl125.Text <= 0.65 And pr_przepl125.Text >= 0.3 Then
            sprawdz_sr125.BackColor = Color.Green
            sprawdz_sr125.Text = mngr.GetString("SrednicaZalecana", System.Globalization.CultureInfo.CurrentUICulture)
        ElseIf pr_przepl125.Text > 0.65 And pr_przepl125.Text <= 0.9 Then
            sprawdz_sr125.BackColor = Color.Orange
            sprawdz_sr125.Text = mngr.GetString("SrednicaDopuszczalna", System.Globalization.CultureInfo.CurrentUICulture)
        ElseIf pr_przepl125.Text < 0.3 Then
            sprawdz_sr125.BackColor = Color.Red
            sprawdz_sr125.Text = mngr.GetString("SrednicaZaDuza", System.Globalization.CultureInfo.CurrentUICulture)
        ElseIf pr_przepl125.Text > 0.9 Then
            sprawdz_sr125.BackColor = Color.Red
            sprawdz_sr125.Text = mngr.GetString("SrednicaNieZalecana", System.Globalization.CultureInfo.CurrentUICulture)

        End If
    End Sub
    ''' <summary>
    ''' Same Reynolds formula, bands and labels as pr_przepl25_TextChanged, using the 140 fields.
    ''' </summary>
    Private Sub pr_przepl140_TextChanged(sender As Object, e As EventArgs) Handles pr_przepl140.TextChanged
        Dim mngr As New Resources.ResourceManager("IxtaLin.Resources", System.Reflection.Assembly.GetExecutingAssembly)
        Dim rst As Resources.ResourceSet = mngr.GetResourceSet(My.Application.UICulture, True, True)
        ' The diameter text is multiplied as typed, with no unit conversion, so entering 114.6
        ' instead of 0.1146 makes re140 a thousand times larger.
        re140.Text = Math.Round((sr_wew140.Text * pr_przepl140.Text) / Val(opory_glikol_lep.Text), 0)
        If pr_przepl140.Text <= 0.65 And pr_przepl140.Text >= 0.3 Then
            sprawdz_sr140.BackColor = Color.Green
            sprawdz_sr140.Text = mngr.GetString("SrednicaZalecana", System.Globalization.CultureInfo.CurrentUICulture)
        ElseIf pr_przepl140.Text > 0.65 And pr_przepl140.Text <= 0.9 Then
            sprawdz_sr140.BackColor = Color.Orange
            sprawdz_sr140.Text = mngr.GetString("SrednicaDopuszczalna", System.Globalization.CultureInfo.CurrentUICulture)
        ElseIf pr_przepl140.Text < 0.3 Then
            sprawdz_sr140.BackColor = Color.Red
            sprawdz_sr140.Text = mngr.GetString("SrednicaZaDuza", System.Globalization.CultureInfo.CurrentUICulture)
        ElseIf pr_przepl140.Text > 0.9 Then
            sprawdz_sr140.BackColor = Color.Red
            sprawdz_sr140.Text = mngr.GetString("SrednicaNieZalecana", System.Globalization.CultureInfo.CurrentUICulture)

        End If
    End Sub
    ''' <summary>
    ''' Same Reynolds formula, bands and labels as pr_przepl25_TextChanged, using the 160 fields.
    ''' </summary>
    Private Sub pr_przepl160_TextChanged(sender As Object, e As EventArgs) Handles pr_przepl160.TextChanged
        Dim mngr As New Resources.ResourceManager("IxtaLin.Resources", System.Reflection.Assembly.GetExecutingAssembly)
        Dim rst As Resources.ResourceSet = mngr.GetResourceSet(My.Application.UICulture, True, True)
        ' When the viscosity text is empty, Val gives 0. A velocity of 0 then makes the quotient 0
        ' / 0, so re160 receives NaN while the band still resolves to red below 0.3.
        re160.Text = Math.Round((sr_wew160.Text * pr_przepl160.Text) / Val(opory_glikol_lep.Text), 0)
        If pr_przepl160.Text <= 0.65 And pr_przepl160.Text >= 0.3 Then
            sprawdz_sr160.BackColor = Color.Green
            sprawdz_sr160.Text = mngr.GetString("SrednicaZalecana", System.Globalization.CultureInfo.CurrentUICulture)
        ElseIf pr_przepl160.Text > 0.65 And pr_przepl160.Text <= 0.9 Then
            sprawdz_sr160.BackColor = Color.Orange
            sprawdz_sr160.Text = mngr.GetString("SrednicaDopuszczalna", System.Globalization.CultureInfo.CurrentUICulture)
        ElseIf pr_przepl160.Text < 0.3 Then
            sprawdz_sr160.BackColor = Color.Red
            sprawdz_sr160.Text = mngr.GetString("SrednicaZaDuza", System.Globalization.CultureInfo.CurrentUICulture)
        ElseIf pr_przepl160.Text > 0.9 Then
            sprawdz_sr160.BackColor = Color.Red
            sprawdz_sr160.Text = mngr.GetString("SrednicaNieZalecana", System.Globalization.CultureInfo.CurrentUICulture)

        End If
    End Sub
    ''' <summary>
    ''' Same Reynolds formula, bands and labels as pr_przepl25_TextChanged, using the 180 fields.
    ''' </summary>
    Private Sub pr_przepl180_TextChanged(sender As Object, e As EventArgs) Handles pr_przepl180.TextChanged
        Dim mngr As New Resources.ResourceManager("IxtaLin.Resources", System.Reflection.Assembly.GetExecutingAssembly)
        Dim rst As Resources.ResourceSet = mngr.GetResourceSet(My.Application.UICulture, True, True)
        ' Example: 0.1474 × 0.9 / 0.000001 = 132660, written without decimals. A velocity of 0.9
        ' is the top of the orange band.
        re180.Text = Math.Round((sr_wew180.Text * pr_przepl180.Text) / Val(opory_glikol_lep.Text), 0)
        If pr_przepl180.Text <= 0.65 And pr_przepl180.Text >= 0.3 Then
            sprawdz_sr180.BackColor = Color.Green
            sprawdz_sr180.Text = mngr.GetString("SrednicaZalecana", System.Globalization.CultureInfo.CurrentUICulture)
        ElseIf pr_przepl180.Text > 0.65 And pr_przepl180.Text <= 0.9 Then
            sprawdz_sr180.BackColor = Color.Orange
            sprawdz_sr180.Text = mngr.GetString("SrednicaDopuszczalna", System.Globalization.CultureInfo.CurrentUICulture)
        ElseIf pr_przepl180.Text < 0.3 Then
            sprawdz_sr180.BackColor = Color.Red
            sprawdz_sr180.Text = mngr.GetString("SrednicaZaDuza", System.Globalization.CultureInfo.CurrentUICulture)
        ElseIf pr_przepl180.Text > 0.9 Then
            sprawdz_sr180.BackColor = Color.Red
            sprawdz_sr180.Text = mngr.GetString("SrednicaNieZalecana", System.Globalization.CultureInfo.CurrentUICulture)

        End If
    End Sub
    ''' <summary>
    ''' Same Reynolds formula, bands and labels as pr_przepl25_TextChanged, using the 200 fields.
    ''' </summary>
    Private Sub pr_przepl200_TextChanged(sender As Object, e As EventArgs) Handles pr_przepl200.TextChanged
        Dim mngr As New Resources.ResourceManager("IxtaLin.Resources", System.Reflection.Assembly.GetExecutingAssembly)
        Dim rst As Resources.ResourceSet = mngr.GetResourceSet(My.Application.UICulture, True, True)
        ' Example: 0.1638 × 1 / 0.000004 = 40950, written to re200.
        re200.Text = Math.Round((sr_wew200.Text * pr_przepl200.Text) / Val(opory_glikol_lep.Text), 0)
        ' These limits appear as literals in each of the fourteen velocity handlers in this file,
        ' so changing a band means editing every copy.
        If pr_przepl200.Text <= 0.65 And pr_przepl200.Text >= 0.3 Then
            sprawdz_sr200.BackColor = Color.Green
            sprawdz_sr200.Text = mngr.GetString("SrednicaZalecana", System.Globalization.CultureInfo.CurrentUICulture)
        ElseIf pr_przepl200.Text > 0.65 And pr_przepl200.Text <= 0.9 Then
            sprawdz_sr200.BackColor = Color.Orange
            sprawdz_sr200.Text = mngr.GetString("SrednicaDopuszczalna", System.Globalization.CultureInfo.CurrentUICulture)
        ElseIf pr_przepl200.Text < 0.3 Then
            sprawdz_sr200.BackColor = Color.Red
            sprawdz_sr200.Text = mngr.GetString("SrednicaZaDuza", System.Globalization.CultureInfo.CurrentUICulture)
        ElseIf pr_przepl200.Text > 0.9 Then
            sprawdz_sr200.BackColor = Color.Red
            ' A velocity of 1.0 reaches this line, but exactly 0.9 never does, because the orange
            ' branch takes it first.
            sprawdz_sr200.Text = mngr.GetString("SrednicaNieZalecana", System.Globalization.CultureInfo.CurrentUICulture)

        End If
    End Sub


End Class
