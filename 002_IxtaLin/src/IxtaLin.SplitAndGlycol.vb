' Keeps the form's glycol-circuit figures in step with the installation-split checkbox, the chosen
' glycol, the source power, the temperature difference and the U-tube size. The split handler
' reads and writes the form's text boxes directly, so those boxes are the only shared state. It
' derives the power, the borehole counts, the mass and volume flows, the per-tube flows, the pipe
' and U-tube resistances, the velocities and the glycol volumes, then fires Button14's Click. The
' glycol handler loads the fluid properties from the glikol_dane table and re-enters the split
' handler. The remaining handlers derive the return and mean temperatures and filter keys typed
' into the split borehole count.
Partial Public Class IxtaLin
    Inherits System.Windows.Forms.Form

    Private Sub check_podzial_instalacji_checked(sender As Object, e As EventArgs) Handles check_podzial_instalacji.CheckedChanged

        Dim rm As New System.Resources.ResourceManager("IxtaLin.Resources", System.Reflection.Assembly.GetExecutingAssembly)
        Dim langSet = rm.GetResourceSet(My.Application.UICulture, True, True)

        ' With ComboBox1 at index 0, a checked split box is unchecked and disabled. Setting
        ' Checked raises CheckedChanged, so this handler re-enters and runs its Else branch; this
        ' call then reaches that same Else branch.
        If ComboBox1.SelectedIndex = 0 And check_podzial_instalacji.Checked = True Then
            check_podzial_instalacji.Checked = False
            check_podzial_instalacji.Enabled = False
        End If

        ' The split path runs only for index 1 with the box checked. Every other case, including
        ' index 1 unchecked, falls to the Else branch, which restores the unsplit layout.
        If ComboBox1.SelectedIndex = 1 And check_podzial_instalacji.Checked = True Then
            ' zamiana ikl liczby odwiertów podczas uaktywnienia checkboxa
            Label134.ForeColor = Color.Gray
            opory_moc_dz.ForeColor = Color.Gray
            Label135.ForeColor = Color.Gray
            opory_moc_dz_po_podziale.Visible = True

            podzial_udzial_pompy.Text = "1"                                                             ' mam 3 odwierty - udzial = 1. Czyli tyle pomp ile odwiertów.
            podzial_oblicz_dla_il_odwiertow.Text = podzial_il_odwiertow.Text

            ' The power is divided by the pump share and rounded to one place, e.g. 12.34 / 1
            ' gives 12.3.
            opory_moc_dz_po_podziale.Text = Math.Round(Decimal.Parse(opory_moc_dz.Text) / (podzial_udzial_pompy.Text), 1)
            il_odwiertow_pion.Text = podzial_oblicz_dla_il_odwiertow.Text
            il_odwiertow_rury.Text = podzial_oblicz_dla_il_odwiertow.Text

            tabelka_podzial_instalacji.Visible = True
            tabelka_podzial_instalacji.CellBorderStyle = TableLayoutPanelCellBorderStyle.Single
            podzial_oblicz_dla_il_odwiertow.BackColor = Color.White
            podzial_oblicz_dla_il_odwiertow.BorderStyle = BorderStyle.FixedSingle


            ' The U-tube resistance follows the checked diameter; with none checked,
            ' opor_ururka_pion keeps its old value.
            If wybor_sr_ururka_pion32.Checked = True Then
                opor_ururka_pion.Text = opor_pion32.Text
            ElseIf wybor_sr_ururka_pion40.Checked = True Then
                opor_ururka_pion.Text = opor_pion40.Text
            ElseIf wybor_sr_ururka_pion45.Checked = True Then
                opor_ururka_pion.Text = opor_pion45.Text
            End If

            ' The totals are refreshed only when all six inputs are non-blank; one blank leaves
            ' the previous totals. Decimal.Parse reads the inputs in the current culture.
            If opor_podl_mh20.Text <> "" And opor_kolektor_mh2o_pion.Text <> "" And opor_rury_mh2o.Text <> "" And glikol_poj.Text <> "" And glikol_pion.Text <> "" And poj_glikolu_rury.Text <> "" Then
                opory_razem_mh2o.Text = Math.Round(Decimal.Parse(opor_podl_mh20.Text) + Decimal.Parse(opor_kolektor_mh2o_pion.Text) + Decimal.Parse(opor_rury_mh2o.Text), 2)
                glikol_razem.Text = Math.Round(Decimal.Parse(glikol_poj.Text) + Decimal.Parse(glikol_pion.Text) + Decimal.Parse(poj_glikolu_rury.Text), 0)
            End If
            ' Button14's Click handler sees the new counts and totals here, and again after the
            ' flows are recomputed.
            Button14.PerformClick()

            'obliczenia zachodzące od ręki, podczas uaktywnienia checkboxa
            If IsNumeric(opory_moc_dz_po_podziale.Text) Then
                opory_moc_dz_po_podziale.Text = Math.Round(Decimal.Parse(opory_moc_dz.Text) / (podzial_udzial_pompy.Text), 1)
                il_odwiertow_pion.Text = podzial_oblicz_dla_il_odwiertow.Text
                il_odwiertow_rury.Text = podzial_oblicz_dla_il_odwiertow.Text
                przeplyw_l.Text = Math.Round(przeplyw_m3.Text * 1000 / 3600, 3)
                ' Mass flow is power / (specific heat × ΔT), e.g. 10 / (3.74 × 3) = 0.891 kg/s.
                ' Val reads only '.' as a decimal point.
                przeplyw_kgs.Text = Math.Round(Decimal.Parse(opory_moc_dz_po_podziale.Text) / (Val(opory_glikol_ciep.Text) * CDbl(opory_roznica_temp.Value)), 3)
                ' For example, 0.891 kg/s × 3600 = 3207.6 kg/h, and dividing by a density of 1040
                ' gives 3.084 m³/h.
                przeplyw_kg_ok.Text = Math.Round(przeplyw_kgs.Text * 3600, 1)
                przeplyw_m3.Text = Math.Round(przeplyw_kg_ok.Text / Val(opory_glikol_gsr.Text), 3)

                ' Flow per U-tube is the mass flow / boreholes / U-tubes per borehole, e.g. 0.891
                ' / 3 / 2 ≈ 0.149 kg/s; the pipe flow is divided by the borehole count only.
                przeplyw_ururka_pion.Text = Math.Round(Decimal.Parse(przeplyw_kgs.Text) / Val(il_odwiertow_pion.Text) / Val(il_ururka_pion.Text), 3)
                przeplyw_ururka_rury.Text = Math.Round(przeplyw_kgs.Text / Val(il_odwiertow_rury.Text), 3)

                Button14.PerformClick()
            Else
                ' When the split power is not numeric, the counts fall back to ile_obiegow and the
                ' power to opory_moc_chl, with a share of 1.
                il_odwiertow_pion.Text = ile_obiegow.Text
                il_odwiertow_rury.Text = ile_obiegow.Text
                podzial_udzial_pompy.Text = 1
                opory_moc_dz.ForeColor = Color.Red
                opory_moc_dz.Text = opory_moc_chl.Text
                'opory_moc_dz_po_podziale - w tym przypadku miejsce na zapamiętanie wartości
                opory_moc_dz_po_podziale.Text = opory_moc_dz.Text
                przeplyw_l.Text = Math.Round(przeplyw_m3.Text * 1000 / 3600, 3)
                przeplyw_kgs.Text = Math.Round(Decimal.Parse(opory_moc_dz.Text) / (Val(opory_glikol_ciep.Text) * CDbl(opory_roznica_temp.Value)), 3)
                przeplyw_kg_ok.Text = Math.Round(przeplyw_kgs.Text * 3600, 1)
                przeplyw_m3.Text = Math.Round(przeplyw_kg_ok.Text / Val(opory_glikol_gsr.Text), 3)

                przeplyw_ururka_pion.Text = Math.Round(Decimal.Parse(przeplyw_kgs.Text) / Val(ile_obiegow.Text) / Val(il_ururka_pion.Text), 3)
                przeplyw_ururka_rury.Text = Math.Round(przeplyw_kgs.Text / Val(il_odwiertow_rury.Text), 3)

                If opor_podl_mh20.Text <> "" And opor_kolektor_mh2o_pion.Text <> "" And opor_rury_mh2o.Text <> "" And glikol_poj.Text <> "" And glikol_pion.Text <> "" And poj_glikolu_rury.Text <> "" Then
                    opory_razem_mh2o.Text = Math.Round(Decimal.Parse(opor_podl_mh20.Text) + Decimal.Parse(opor_kolektor_mh2o_pion.Text) + Decimal.Parse(opor_rury_mh2o.Text), 2)
                    glikol_razem.Text = Math.Round(Decimal.Parse(glikol_poj.Text) + Decimal.Parse(glikol_pion.Text) + Decimal.Parse(poj_glikolu_rury.Text), 0)
                End If
                Button14.PerformClick()
            End If
        Else
            ' The unsplit layout uses the full source power and borehole count and hides the split
            ' table.
            Label134.ForeColor = Color.Black
            opory_moc_dz.ForeColor = Color.Red
            Label135.ForeColor = Color.Red
            opory_moc_dz_po_podziale.Visible = False
            opory_moc_dz.Text = opory_moc_chl.Text

            przeplyw_ururka_pion.Text = Math.Round(Decimal.Parse(przeplyw_kgs.Text) / Val(ile_obiegow.Text) / Val(il_ururka_pion.Text), 3)
            il_odwiertow_pion.Text = ile_obiegow.Text
            il_odwiertow_rury.Text = ile_obiegow.Text
            tabelka_podzial_instalacji.Visible = False
            tabelka_podzial_instalacji.CellBorderStyle = TableLayoutPanelCellBorderStyle.None
            podzial_oblicz_dla_il_odwiertow.BackColor = Color.LightGray
            podzial_oblicz_dla_il_odwiertow.BorderStyle = BorderStyle.None
            podzial_il_odwiertow.Text = ile_obiegow.Text

            przeplyw_l.Text = Math.Round(przeplyw_m3.Text * 1000 / 3600, 3)
            przeplyw_kgs.Text = Math.Round(Decimal.Parse(opory_moc_dz.Text) / (Val(opory_glikol_ciep.Text) * CDbl(opory_roznica_temp.Value)), 3)
            przeplyw_kg_ok.Text = Math.Round(przeplyw_kgs.Text * 3600, 1)
            przeplyw_m3.Text = Math.Round(przeplyw_kg_ok.Text / Val(opory_glikol_gsr.Text), 3)

            przeplyw_ururka_pion.Text = Math.Round(Decimal.Parse(przeplyw_kgs.Text) / Val(ile_obiegow.Text) / Val(il_ururka_pion.Text), 3)
            przeplyw_ururka_rury.Text = Math.Round(przeplyw_kgs.Text / Val(il_odwiertow_rury.Text), 3)

            ' The pipe radio sets the resistance per metre and the pipe glycol volume (length ×
            ' volume per metre); with no radio checked, both keep their old values.
            If RadioButton9.Checked = True Then
                opor_jedn_rury.Text = opor40_rury.Text

                If glikol_rury40.Text <> "" Then
                    poj_glikolu_rury.Text = Val(dl_rur_rozejsc.Text) * glikol_rury40.Text
                End If
            ElseIf RadioButton12.Checked = True Then
                opor_jedn_rury.Text = opor45_rury.Text
                If glikol_rury45.Text <> "" Then
                    poj_glikolu_rury.Text = Val(dl_rur_rozejsc.Text) * glikol_rury45.Text
                End If
            ElseIf RadioButton10.Checked = True Then
                opor_jedn_rury.Text = opor50_rury.Text
                If glikol_rury50.Text <> "" Then
                    poj_glikolu_rury.Text = Val(dl_rur_rozejsc.Text) * glikol_rury50.Text
                End If
            End If

            If wybor_sr_ururka_pion32.Checked = True Then
                opor_ururka_pion.Text = opor_pion32.Text
            ElseIf wybor_sr_ururka_pion40.Checked = True Then
                opor_ururka_pion.Text = opor_pion40.Text
            ElseIf wybor_sr_ururka_pion45.Checked = True Then
                opor_ururka_pion.Text = opor_pion45.Text
            End If

            If opor_podl_mh20.Text <> "" And opor_kolektor_mh2o_pion.Text <> "" And opor_rury_mh2o.Text <> "" And glikol_poj.Text <> "" And glikol_pion.Text <> "" And poj_glikolu_rury.Text <> "" Then
                opory_razem_mh2o.Text = Math.Round(Decimal.Parse(opor_podl_mh20.Text) + Decimal.Parse(opor_kolektor_mh2o_pion.Text) + Decimal.Parse(opor_rury_mh2o.Text), 2)
                glikol_razem.Text = Math.Round(Decimal.Parse(glikol_poj.Text) + Decimal.Parse(glikol_pion.Text) + Decimal.Parse(poj_glikolu_rury.Text), 0)
            End If



            ' pion dla ururki 32mm na wlocie i wylocie
            If wybor_sr_ururka_pion32.Checked = True Then                                                                           ' pion dla ururki 32mm na wlocie i wylocie
                ' A density of "---" forces the 32 mm velocity to 0 and skips its diameter and
                ' roughness, which the 40 and 45 mm branches compute before this test.
                If opory_glikol_gsr.Text = "---" Then
                    pr_przepl_pion32.Text = "0"
                Else
                    ' The inner diameter in metres is (outer − 2 × wall) / 1000, e.g. (32 − 2 ×
                    ' 2.9) / 1000 = 0.0262.
                    sr_wew_pion32.Text = (Val(sr_zew_pion32.Text) - (2 * Val(gr_pion1_32.Text))) / 1000
                    ' The relative roughness is 0.000001 / 0.0262 ≈ 0.0000382, which rounds to
                    ' 0.00004 at five places.
                    Dim c As Decimal = Math.Round(0.000001 / sr_wew_pion32.Text, 5)
                    chrop_pion32.Text = c
                    ' Velocity is the mass flow / (π d² / 4 × density), e.g. 0.3 / (0.000539 ×
                    ' 1040) ≈ 0.54 m/s.
                    pr_przepl_pion32.Text = Math.Round(przeplyw_ururka_pion.Text / ((3.14159 * ((sr_wew_pion32.Text * sr_wew_pion32.Text) / 4)) * Val(opory_glikol_gsr.Text)), 2)                ' Przeplyw dla pionu 1 [m sek]
                    If IsNumeric(il_odwiertow_pion.Text) And IsNumeric(gleb_odwiertu_pion.Text) Then
                        ' Glycol volume in the vertical tubes is boreholes × depth × U-tubes ×
                        ' volume per metre, rounded to a whole number; the guard tests only the
                        ' borehole count and the depth.
                        glikol_pion.Text = Math.Round(il_odwiertow_pion.Text * gleb_odwiertu_pion.Text * il_ururka_pion.Text * glikol_pion32.Text, 0)
                        opor_ururka_pion.Text = opor_pion32.Text
                    Else
                        glikol_pion.Text = "0"
                        opor_ururka_pion.Text = 0
                    End If
                End If
            ElseIf wybor_sr_ururka_pion40.Checked = True Then                                                                     ' pion dla ururki 40mm na wlocie i wylocie
                ' Unlike the 32 mm branch, the diameter and roughness here are computed whatever
                ' the density shows.
                sr_wew_pion40.Text = (Val(sr_zew_pion40.Text) - (2 * Val(gr_pion1_40.Text))) / 1000
                Dim c As Decimal = Math.Round(0.000001 / sr_wew_pion40.Text, 5)
                chrop_pion40.Text = c

                If opory_glikol_gsr.Text = "---" Then
                    pr_przepl_pion40.Text = "0"
                Else
                    pr_przepl_pion40.Text = Math.Round(przeplyw_ururka_pion.Text / ((3.14159 * ((sr_wew_pion40.Text * sr_wew_pion40.Text) / 4)) * Val(opory_glikol_gsr.Text)), 2)              ' Przeplyw dla pionu 2 [m sek]
                    If IsNumeric(il_odwiertow_pion.Text) And IsNumeric(gleb_odwiertu_pion.Text) Then
                        glikol_pion.Text = Math.Round(il_odwiertow_pion.Text * gleb_odwiertu_pion.Text * il_ururka_pion.Text * glikol_pion40.Text, 0)
                        opor_ururka_pion.Text = opor_pion40.Text
                    Else
                        glikol_pion.Text = "0"
                        opor_ururka_pion.Text = 0
                    End If
                End If
            ElseIf wybor_sr_ururka_pion45.Checked = True Then                                                                     ' pion dla ururki 45mm na wlocie i wylocie
                sr_wew_pion45.Text = (Val(sr_zew_pion45.Text) - (2 * Val(gr_pion1_45.Text))) / 1000
                Dim c As Decimal = Math.Round(0.000001 / sr_wew_pion45.Text, 5)
                chrop_pion45.Text = c

                If opory_glikol_gsr.Text = "---" Then
                    pr_przepl_pion45.Text = "0"
                Else
                    pr_przepl_pion45.Text = Math.Round(przeplyw_ururka_pion.Text / ((3.14159 * ((sr_wew_pion45.Text * sr_wew_pion45.Text) / 4)) * Val(opory_glikol_gsr.Text)), 2)              ' Przeplyw dla pionu 3 [m sek]
                    If IsNumeric(il_odwiertow_pion.Text) And IsNumeric(gleb_odwiertu_pion.Text) Then
                        glikol_pion.Text = Math.Round(il_odwiertow_pion.Text * gleb_odwiertu_pion.Text * il_ururka_pion.Text * glikol_pion45.Text, 0)
                        opor_ururka_pion.Text = opor_pion45.Text
                    Else
                        glikol_pion.Text = "0"
                        opor_ururka_pion.Text = 0
                    End If
                End If
            End If
        End If

        ' Button14's Click handler runs once more after either branch.
        Button14.PerformClick()

    End Sub

    ' The mixtures of combo_glikol in item order, at about 0 °C (the collector's temperature):
    ' density [kg/m³], specific heat [kJ/(kg·K)], kinematic viscosity [m²/s].
    Private ReadOnly glikol_dane(,) As Decimal = {{1040D, 3.74D, 0.0000032D}, {1048D, 3.65D, 0.0000036D}, {1056D, 3.56D, 0.0000042D},
                                                 {1029D, 3.9D, 0.0000048D}, {1034D, 3.84D, 0.0000058D}, {1038D, 3.77D, 0.0000072D}}

    ''' <summary>
    ''' The chosen glycol gives density, specific heat and viscosity; a new glycol, source power,
    ''' temperature difference or U-tube size runs the recompute path above once a power is shown.
    ''' </summary>
    Private Sub combo_glikol_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_glikol.SelectedIndexChanged, opory_moc_chl.TextChanged, opory_roznica_temp.ValueChanged, wybor_sr_ururka_pion32.CheckedChanged, wybor_sr_ururka_pion40.CheckedChanged, wybor_sr_ururka_pion45.CheckedChanged
        ' SelectedIndex is -1 when nothing is chosen; exiting here keeps glikol_dane from being
        ' indexed with -1.
        If combo_glikol.SelectedIndex = -1 Then Exit Sub
        ' The density goes through an implicit culture conversion; every table density is a whole
        ' number, so no decimal separator appears.
        opory_glikol_gsr.Text = glikol_dane(combo_glikol.SelectedIndex, 0)
        ' Invariant culture writes 3.74 rather than 3,74; Val, which reads only '.', would stop at
        ' the comma and read 3.
        opory_glikol_ciep.Text = glikol_dane(combo_glikol.SelectedIndex, 1).ToString(Globalization.CultureInfo.InvariantCulture)
        opory_glikol_lep.Text = glikol_dane(combo_glikol.SelectedIndex, 2).ToString(Globalization.CultureInfo.InvariantCulture)
        ' The full split handler runs only once a numeric source power is shown, so the flows
        ' follow the new fluid or size.
        If IsNumeric(opory_moc_chl.Text) Then check_podzial_instalacji_checked(sender, e)
    End Sub

    Private Sub opory_temp_zasil_ValueChanged(sender As Object, e As EventArgs) Handles opory_temp_zasil.ValueChanged, opory_roznica_temp.ValueChanged
        ' The return temperature is supply minus difference, e.g. 10 − 3 = 7. This handler shares
        ' opory_roznica_temp.ValueChanged with the glycol handler.
        opory_temp_powrot.Text = opory_temp_zasil.Value - opory_roznica_temp.Value
        ' The Text string is converted and added numerically, so supply 10 and return 7 give a
        ' mean of 8.5.
        opory_temp_sr.Text = (opory_temp_zasil.Value + opory_temp_powrot.Text) / 2
    End Sub

    Private Sub podzial_oblicz_dla_il_odwiertow_Keypressed(sender As Object, e As KeyPressEventArgs) Handles podzial_oblicz_dla_il_odwiertow.KeyPress
        ' Despite its name, this flag is true for digit keys.
        Dim isCurrentDeciSeparator As Boolean = Char.IsDigit(e.KeyChar)
        ' Character code 44 is the comma.
        Dim isCurrentCharSeparator As Boolean = (Asc(e.KeyChar) = 44)

        ' Digits always pass; a comma passes only if the box holds none yet, which allows a single
        ' decimal separator.
        If isCurrentDeciSeparator Or (isCurrentCharSeparator And podzial_oblicz_dla_il_odwiertow.Text.Count(Function(c) c = ",") = 0) Then
            e.Handled = False
        ElseIf Asc(e.KeyChar) = 8 Then
            e.KeyChar = e.KeyChar
        Else
            ' Every other key is discarded and a beep is sounded.
            e.Handled = True
            Beep()
        End If
    End Sub
End Class
