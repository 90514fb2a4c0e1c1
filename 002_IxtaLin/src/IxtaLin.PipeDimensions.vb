' Recomputes a form's pipe-sizing figures whenever one of its text boxes changes, with one handler
' per nominal pipe size. Editing a wall thickness writes the inner diameter in metres and then the
' flow velocity. Writing the diameter raises that box's own TextChanged, which fills in the
' relative roughness and the fluid volume per metre. A new Reynolds number gives the friction
' factor, and the friction factor's change gives the pressure loss per metre. Every step passes
' its values through control text, and each assignment to .Text runs the next handler
' synchronously before the assigning line returns.
Imports System.Runtime.Serialization.Formatters.Binary


Partial Public Class IxtaLin
    Inherits Form

    Private Sub gr_63_TextChanged(sender As Object, e As EventArgs) Handles gr_63.TextChanged
        ' The diameter box holds millimetres and the wall box holds the thickness, so 63 minus 2 ×
        ' 5.8 gives 51.4 mm, which is divided by 1000 to give 0.0514 m. Assigning the diameter
        ' fires sr_wew63_TextChanged at once, so the roughness and volume boxes are already
        ' updated when the velocity line below runs.
        sr_wew63.Text = (Val(sr_zew63.Text) - 2 * Val(gr_63.Text)) / 1000
        ' Mass flow divided by the cross-section area and by opory_glikol_gsr, which acts here as
        ' the density, gives the velocity in m/s. Example: 1.2 kg/s, d = 0.0514 m and 1050 give
        ' 1.2 / (0.002075 * 1050), about 0.55. This reads sr_wew63.Text, so it must stay after the
        ' line above. Val turns empty density text into 0, which makes the result infinite instead
        ' of throwing. przeplyw_kgs.Text goes through Val too: the designer sets the wall thickness
        ' before the flow has a value.
        pr_przepl63.Text = Math.Round(Val(przeplyw_kgs.Text) / ((3.14159 * ((sr_wew63.Text * sr_wew63.Text) / 4) * Val(opory_glikol_gsr.Text))), 2)

    End Sub
    ''' <summary>
    ''' Same two steps as the 63 mm handler: inner diameter in metres first, then velocity from that
    ''' diameter. Only the control suffix differs.
    ''' </summary>
    Private Sub gr_75_TextChanged(sender As Object, e As EventArgs) Handles gr_75.TextChanged
        sr_wew75.Text = (Val(sr_zew75.Text) - 2 * Val(gr_75.Text)) / 1000
        pr_przepl75.Text = Math.Round(Val(przeplyw_kgs.Text) / ((3.14159 * ((sr_wew75.Text * sr_wew75.Text) / 4) * Val(opory_glikol_gsr.Text))), 2)

    End Sub
    Private Sub gr_90_TextChanged(sender As Object, e As EventArgs) Handles gr_90.TextChanged
        sr_wew90.Text = (Val(sr_zew90.Text) - 2 * Val(gr_90.Text)) / 1000
        pr_przepl90.Text = Math.Round(Val(przeplyw_kgs.Text) / ((3.14159 * ((sr_wew90.Text * sr_wew90.Text) / 4) * Val(opory_glikol_gsr.Text))), 2)

    End Sub
    Private Sub gr_110_TextChanged(sender As Object, e As EventArgs) Handles gr_110.TextChanged
        sr_wew110.Text = (Val(sr_zew110.Text) - 2 * Val(gr_110.Text)) / 1000
        pr_przepl110.Text = Math.Round(Val(przeplyw_kgs.Text) / ((3.14159 * ((sr_wew110.Text * sr_wew110.Text) / 4) * Val(opory_glikol_gsr.Text))), 2)

    End Sub


    Private Sub gr_125_TextChanged(sender As Object, e As EventArgs) Handles gr_125.TextChanged
        sr_wew125.Text = (Val(sr_zew125.Text) - 2 * Val(gr_125.Text)) / 1000
        pr_przepl125.Text = Math.Round(Val(przeplyw_kgs.Text) / ((3.14159 * ((sr_wew125.Text * sr_wew125.Text) / 4) * Val(opory_glikol_gsr.Text))), 2)

    End Sub
    Private Sub gr_140_TextChanged(sender As Object, e As EventArgs) Handles gr_140.TextChanged
        sr_wew140.Text = (Val(sr_zew140.Text) - 2 * Val(gr_140.Text)) / 1000
        pr_przepl140.Text = Math.Round(Val(przeplyw_kgs.Text) / ((3.14159 * ((sr_wew140.Text * sr_wew140.Text) / 4) * Val(opory_glikol_gsr.Text))), 2)

    End Sub

    Private Sub gr_160_TextChanged(sender As Object, e As EventArgs) Handles gr_160.TextChanged
        sr_wew160.Text = (Val(sr_zew160.Text) - 2 * Val(gr_160.Text)) / 1000
        pr_przepl160.Text = Math.Round(Val(przeplyw_kgs.Text) / ((3.14159 * ((sr_wew160.Text * sr_wew160.Text) / 4) * Val(opory_glikol_gsr.Text))), 2)

    End Sub
    Private Sub gr_180_TextChanged(sender As Object, e As EventArgs) Handles gr_180.TextChanged
        sr_wew180.Text = (Val(sr_zew180.Text) - 2 * Val(gr_180.Text)) / 1000
        pr_przepl180.Text = Math.Round(Val(przeplyw_kgs.Text) / ((3.14159 * ((sr_wew180.Text * sr_wew180.Text) / 4) * Val(opory_glikol_gsr.Text))), 2)

    End Sub
    Private Sub gr_200_TextChanged(sender As Object, e As EventArgs) Handles gr_200.TextChanged
        sr_wew200.Text = (Val(sr_zew200.Text) - 2 * Val(gr_200.Text)) / 1000
        pr_przepl200.Text = Math.Round(Val(przeplyw_kgs.Text) / ((3.14159 * ((sr_wew200.Text * sr_wew200.Text) / 4) * Val(opory_glikol_gsr.Text))), 2)

    End Sub

    Private Sub re25_TextChanged(sender As Object, e As EventArgs) Handles re25.TextChanged
        ' Friction factor as an explicit closed form of roughness and Reynolds number, so no
        ' iteration is needed. Squaring removes the negative sign of the outer logarithm. Example:
        ' roughness 0.00002 and Re 10000 give an inner log10(0.0007029) of about −3.153 and an
        ' argument of 0.0014306. Its log10 is −2.8445, so λ = 1 / 5.689² ≈ 0.0309. These operands
        ' are converted implicitly rather than through Val, so empty or non-numeric text raises
        ' InvalidCastException.
        l25.Text = Math.Round(1 / ((2 * Math.Log10(chrop_25.Text / 3.7 - 4.52 / re25.Text * Math.Log10(7 / re25.Text + chrop_25.Text / 7))) ^ 2), 5)

    End Sub
    Private Sub re32_TextChanged(sender As Object, e As EventArgs) Handles re32.TextChanged, re_pion32.TextChanged
        ' This handler is bound to both re32 and re_pion32, so a change in either box recomputes
        ' both rows. The main row runs without the IsNumeric check that protects the U-tube row.
        l32.Text = Math.Round(1 / ((2 * Math.Log10(chrop_32.Text / 3.7 - 4.52 / re32.Text * Math.Log10(7 / re32.Text + chrop_32.Text / 7))) ^ 2), 5)
        ' And evaluates both IsNumeric calls. The U-tube factor is written only when both its
        ' roughness and its Reynolds number parse, so an empty U-tube row leaves l_pion32
        ' unchanged.
        If (IsNumeric(chrop_pion32.Text) And IsNumeric(re_pion32.Text)) Then
            l_pion32.Text = Math.Round(1 / ((2 * Math.Log10(chrop_pion32.Text / 3.7 - 4.52 / re_pion32.Text * Math.Log10(7 / re_pion32.Text + chrop_pion32.Text / 7))) ^ 2), 5)
        End If
    End Sub
    Private Sub re40_TextChanged(sender As Object, e As EventArgs) Handles re40.TextChanged, re_pion40.TextChanged
        l40.Text = Math.Round(1 / ((2 * Math.Log10(chrop_40.Text / 3.7 - 4.52 / re40.Text * Math.Log10(7 / re40.Text + chrop_40.Text / 7))) ^ 2), 5)
        If (IsNumeric(chrop_pion40.Text) And IsNumeric(re_pion40.Text)) Then
            l_pion40.Text = Math.Round(1 / ((2 * Math.Log10(chrop_pion40.Text / 3.7 - 4.52 / re_pion40.Text * Math.Log10(7 / re_pion40.Text + chrop_pion40.Text / 7))) ^ 2), 5)
        End If
    End Sub
    Private Sub re45_TextChanged(sender As Object, e As EventArgs) Handles re45.TextChanged, re_pion45.TextChanged
        l45.Text = Math.Round(1 / ((2 * Math.Log10(chrop_45.Text / 3.7 - 4.52 / re45.Text * Math.Log10(7 / re45.Text + chrop_45.Text / 7))) ^ 2), 5)
        If (IsNumeric(chrop_pion45.Text) And IsNumeric(re_pion45.Text)) Then
            l_pion45.Text = Math.Round(1 / ((2 * Math.Log10(chrop_pion45.Text / 3.7 - 4.52 / re_pion45.Text * Math.Log10(7 / re_pion45.Text + chrop_pion45.Text / 7))) ^ 2), 5)
        End If
    End Sub

    Private Sub re50_TextChanged(sender As Object, e As EventArgs) Handles re50.TextChanged
        l50.Text = Math.Round(1 / ((2 * Math.Log10(chrop_50.Text / 3.7 - 4.52 / re50.Text * Math.Log10(7 / re50.Text + chrop_50.Text / 7))) ^ 2), 5)

    End Sub
    Private Sub re63_TextChanged(sender As Object, e As EventArgs) Handles re63.TextChanged
        l63.Text = Math.Round(1 / ((2 * Math.Log10(chrop_63.Text / 3.7 - 4.52 / re63.Text * Math.Log10(7 / re63.Text + chrop_63.Text / 7))) ^ 2), 5)

    End Sub
    Private Sub re75_TextChanged(sender As Object, e As EventArgs) Handles re75.TextChanged
        l75.Text = Math.Round(1 / ((2 * Math.Log10(chrop_75.Text / 3.7 - 4.52 / re75.Text * Math.Log10(7 / re75.Text + chrop_75.Text / 7))) ^ 2), 5)

    End Sub
    Private Sub re90_TextChanged(sender As Object, e As EventArgs) Handles re90.TextChanged
        l90.Text = Math.Round(1 / ((2 * Math.Log10(chrop_90.Text / 3.7 - 4.52 / re90.Text * Math.Log10(7 / re90.Text + chrop_90.Text / 7))) ^ 2), 5)

    End Sub
    Private Sub re110_TextChanged(sender As Object, e As EventArgs) Handles re110.TextChanged
        l110.Text = Math.Round(1 / ((2 * Math.Log10(chrop_110.Text / 3.7 - 4.52 / re110.Text * Math.Log10(7 / re110.Text + chrop_110.Text / 7))) ^ 2), 5)

    End Sub
    Private Sub re125_TextChanged(sender As Object, e As EventArgs) Handles re125.TextChanged
        l125.Text = Math.Round(1 / ((2 * Math.Log10(chrop_125.Text / 3.7 - 4.52 / re125.Text * Math.Log10(7 / re125.Text + chrop_125.Text / 7))) ^ 2), 5)

    End Sub
    Private Sub re140_TextChanged(sender As Object, e As EventArgs) Handles re140.TextChanged
        l140.Text = Math.Round(1 / ((2 * Math.Log10(chrop_140.Text / 3.7 - 4.52 / re140.Text * Math.Log10(7 / re140.Text + chrop_140.Text / 7))) ^ 2), 5)

    End Sub
    Private Sub re160_TextChanged(sender As Object, e As EventArgs) Handles re160.TextChanged
        l160.Text = Math.Round(1 / ((2 * Math.Log10(chrop_160.Text / 3.7 - 4.52 / re160.Text * Math.Log10(7 / re160.Text + chrop_160.Text / 7))) ^ 2), 5)

    End Sub
    Private Sub re180_TextChanged(sender As Object, e As EventArgs) Handles re180.TextChanged
        l180.Text = Math.Round(1 / ((2 * Math.Log10(chrop_180.Text / 3.7 - 4.52 / re180.Text * Math.Log10(7 / re180.Text + chrop_180.Text / 7))) ^ 2), 5)

    End Sub
    Private Sub re200_TextChanged(sender As Object, e As EventArgs) Handles re200.TextChanged
        l200.Text = Math.Round(1 / ((2 * Math.Log10(chrop_200.Text / 3.7 - 4.52 / re200.Text * Math.Log10(7 / re200.Text + chrop_200.Text / 7))) ^ 2), 5)

    End Sub
    Private Sub sr_wew25_TextChanged(sender As Object, e As EventArgs) Handles sr_wew25.TextChanged
        ' Relative roughness is an absolute roughness of 0.000001 m divided by the inner diameter.
        ' For 0.0514 m that is 1.95e-5, which rounds to 0.00002 at five places. Storing it in a
        ' Decimal first writes the text as 0.00002 rather than in Double's exponent form.
        Dim value As Decimal = Math.Round(0.000001 / (sr_wew25.Text), 5)
        chrop_25.Text = value
        ' Cross-section area times 1000 gives litres of fluid per metre of pipe. For 0.0514 m this
        ' is 0.0020750 m², so 2.07 L.
        glikol25.Text = Math.Round((3.14159 * sr_wew25.Text ^ 2 / 4) * 1000, 2)

    End Sub
    Private Sub sr_wew32_TextChanged(sender As Object, e As EventArgs) Handles sr_wew32.TextChanged
        Dim value As Decimal = Math.Round(0.000001 / (sr_wew32.Text), 5)
        chrop_32.Text = value
        glikol32.Text = Math.Round((3.14159 * sr_wew32.Text ^ 2 / 4) * 1000, 2)


    End Sub
    Private Sub sr_wew40_TextChanged(sender As Object, e As EventArgs) Handles sr_wew40.TextChanged

        ' A zero diameter makes the division infinite. Math.Round then returns infinity, and
        ' converting that to Decimal throws OverflowException.
        Dim value As Decimal = Math.Round(0.000001 / (sr_wew40.Text), 5)
        chrop_40.Text = value

        glikol40.Text = Math.Round((3.14159 * sr_wew40.Text ^ 2 / 4) * 1000, 2)

    End Sub
    Private Sub sr_wew45_TextChanged(sender As Object, e As EventArgs) Handles sr_wew45.TextChanged

        Dim value As Decimal = Math.Round(0.000001 / (sr_wew45.Text), 5)
        chrop_45.Text = value

        glikol45.Text = Math.Round((3.14159 * sr_wew45.Text ^ 2 / 4) * 1000, 2)

    End Sub
    Private Sub sr_wew50_TextChanged(sender As Object, e As EventArgs) Handles sr_wew50.TextChanged

        ' Same roughness and volume steps as the other sizes; only the control suffix differs.
        Dim value As Decimal = Math.Round(0.000001 / (sr_wew50.Text), 5)
        chrop_50.Text = value
        glikol50.Text = Math.Round((3.14159 * sr_wew50.Text ^ 2 / 4) * 1000, 2)

    End Sub
    Private Sub sr_wew63_TextChanged(sender As Object, e As EventArgs) Handles sr_wew63.TextChanged
        Dim value As Decimal = Math.Round(0.000001 / (sr_wew63.Text), 5)
        chrop_63.Text = value
        glikol63.Text = Math.Round((3.14159 * sr_wew63.Text ^ 2 / 4) * 1000, 2)

    End Sub
    Private Sub sr_wew75_TextChanged(sender As Object, e As EventArgs) Handles sr_wew75.TextChanged
        Dim value As Decimal = Math.Round(0.000001 / (sr_wew75.Text), 5)
        chrop_75.Text = value
        glikol75.Text = Math.Round((3.14159 * sr_wew75.Text ^ 2 / 4) * 1000, 2)

    End Sub
    Private Sub sr_wew90_TextChanged(sender As Object, e As EventArgs) Handles sr_wew90.TextChanged
        Dim value As Decimal = Math.Round(0.000001 / (sr_wew90.Text), 5)
        chrop_90.Text = value
        glikol90.Text = Math.Round((3.14159 * sr_wew90.Text ^ 2 / 4) * 1000, 2)

    End Sub
    Private Sub sr_wew110_TextChanged(sender As Object, e As EventArgs) Handles sr_wew110.TextChanged
        Dim value As Decimal = Math.Round(0.000001 / (sr_wew110.Text), 5)
        chrop_110.Text = value
        glikol110.Text = Math.Round((3.14159 * sr_wew110.Text ^ 2 / 4) * 1000, 2)


    End Sub
    Private Sub sr_wew125_TextChanged(sender As Object, e As EventArgs) Handles sr_wew125.TextChanged
        Dim value As Decimal = Math.Round(0.000001 / (sr_wew125.Text), 5)
        chrop_125.Text = value
        glikol125.Text = Math.Round((3.14159 * sr_wew125.Text ^ 2 / 4) * 1000, 2)

    End Sub
    Private Sub sr_wew140_TextChanged(sender As Object, e As EventArgs) Handles sr_wew140.TextChanged
        Dim value As Decimal = Math.Round(0.000001 / (sr_wew140.Text), 5)
        chrop_140.Text = value
        glikol140.Text = Math.Round((3.14159 * sr_wew140.Text ^ 2 / 4) * 1000, 2)

    End Sub
    Private Sub sr_wew160_TextChanged(sender As Object, e As EventArgs) Handles sr_wew160.TextChanged
        Dim value As Decimal = Math.Round(0.000001 / (sr_wew160.Text), 5)
        chrop_160.Text = value
        ' Larger diameters give smaller roughness. For 0.1476 m, 1e-6 / d is about 6.8e-6, which
        ' rounds to 0.00001, so rounding at five places flattens the value for the big sizes.
        glikol160.Text = Math.Round((3.14159 * sr_wew160.Text ^ 2 / 4) * 1000, 2)

    End Sub
    Private Sub sr_wew180_TextChanged(sender As Object, e As EventArgs) Handles sr_wew180.TextChanged
        Dim value As Decimal = Math.Round(0.000001 / (sr_wew180.Text), 5)
        chrop_180.Text = value
        glikol180.Text = Math.Round((3.14159 * sr_wew180.Text ^ 2 / 4) * 1000, 2)

    End Sub
    Private Sub sr_wew200_TextChanged(sender As Object, e As EventArgs) Handles sr_wew200.TextChanged
        Dim value As Decimal = Math.Round(0.000001 / (sr_wew200.Text), 5)
        chrop_200.Text = value
        glikol200.Text = Math.Round((3.14159 * sr_wew200.Text ^ 2 / 4) * 1000, 2)

    End Sub
    Private Sub l25_TextChanged(sender As Object, e As EventArgs) Handles l25.TextChanged
        ' Pressure loss per metre is λ·ρ·v² / (2d). With λ = 0.0309, ρ = 1050, v = 0.55 and d =
        ' 0.0514 this is 0.0309 × 1050 × 0.3025 / 0.1028 ≈ 95.5, in Pa/m when the inputs are SI.
        ' Only this handler and the density go through Val. The velocity and diameter texts must
        ' already hold numbers when the factor changes.
        opor_25.Text = Math.Round(((l25.Text * Val(opory_glikol_gsr.Text) * pr_przepl25.Text ^ 2) / (2 * sr_wew25.Text)), 1)

    End Sub
    Private Sub l32_TextChanged(sender As Object, e As EventArgs) Handles l32.TextChanged
        ' Same loss formula with the 32 mm row's velocity and diameter. The result is rounded to
        ' one decimal place.
        opor_32.Text = Math.Round(((l32.Text * Val(opory_glikol_gsr.Text) * pr_przepl32.Text ^ 2) / (2 * sr_wew32.Text)), 1)

    End Sub
    Private Sub l40_TextChanged(sender As Object, e As EventArgs) Handles l40.TextChanged
        opor_40.Text = Math.Round(((l40.Text * Val(opory_glikol_gsr.Text) * pr_przepl40.Text ^ 2) / (2 * sr_wew40.Text)), 1)

    End Sub

    ''' <summary>
    ''' U-tube rows: Reynolds number from the velocity, and loss per metre from the friction
    ''' factor, as pr_przepl32_TextChanged and l32_TextChanged do for the main line.
    ''' </summary>
    Private Sub pr_przepl_pion32_TextChanged(sender As Object, e As EventArgs) Handles pr_przepl_pion32.TextChanged
        ' Diameter times velocity divided by opory_glikol_lep gives the Reynolds number, rounded
        ' to a whole number. Example: 0.0262 m × 0.5 m/s / 0.000003 ≈ 4367. Empty viscosity text
        ' becomes 0 through Val, which makes the result infinite. Writing re_pion32 runs
        ' re32_TextChanged, which then recomputes the U-tube friction factor.
        re_pion32.Text = Math.Round((sr_wew_pion32.Text * pr_przepl_pion32.Text) / Val(opory_glikol_lep.Text), 0)
    End Sub
    Private Sub pr_przepl_pion40_TextChanged(sender As Object, e As EventArgs) Handles pr_przepl_pion40.TextChanged
        ' Same as the 32 mm U-tube row, using the 40 mm diameter and velocity boxes.
        re_pion40.Text = Math.Round((sr_wew_pion40.Text * pr_przepl_pion40.Text) / Val(opory_glikol_lep.Text), 0)
    End Sub
    Private Sub pr_przepl_pion45_TextChanged(sender As Object, e As EventArgs) Handles pr_przepl_pion45.TextChanged
        re_pion45.Text = Math.Round((sr_wew_pion45.Text * pr_przepl_pion45.Text) / Val(opory_glikol_lep.Text), 0)
    End Sub
    Private Sub l_pion32_TextChanged(sender As Object, e As EventArgs) Handles l_pion32.TextChanged
        ' Same loss formula as the main rows, but with the U-tube's own velocity and diameter. The
        ' density box is shared with the main line.
        opor_pion32.Text = Math.Round(((l_pion32.Text * Val(opory_glikol_gsr.Text) * pr_przepl_pion32.Text ^ 2) / (2 * sr_wew_pion32.Text)), 1)
    End Sub
    Private Sub l_pion40_TextChanged(sender As Object, e As EventArgs) Handles l_pion40.TextChanged
        opor_pion40.Text = Math.Round(((l_pion40.Text * Val(opory_glikol_gsr.Text) * pr_przepl_pion40.Text ^ 2) / (2 * sr_wew_pion40.Text)), 1)
    End Sub
    Private Sub l_pion45_TextChanged(sender As Object, e As EventArgs) Handles l_pion45.TextChanged
        ' The 45 mm U-tube loss follows the same formula. Its input boxes must hold numbers,
        ' because only the density passes through Val.
        opor_pion45.Text = Math.Round(((l_pion45.Text * Val(opory_glikol_gsr.Text) * pr_przepl_pion45.Text ^ 2) / (2 * sr_wew_pion45.Text)), 1)
    End Sub

End Class
