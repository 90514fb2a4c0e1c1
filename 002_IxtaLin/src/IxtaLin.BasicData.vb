' Recomputes a ground-source heat pump sizing form in cascades of event handlers that read and
' write control texts. Writing a Text property raises that control's TextChanged handler, so the
' chains run on their own. For example, cop_podst feeds cop_pion, whose handler refreshes
' calk_moc_chl; zapotrz_rok and zapotrz_en_rok feed zapotrz_razem, which Button3 then reads. The
' split handler recomputes flows, the inner pipe diameters, velocities and glycol volumes in a
' fixed order, then adds up the totals. Most steps guard against blank or non-numeric input and
' leave a field as it was when a guard fails.
Imports System.Data.OleDb

Imports System.Windows
Imports System.IO.IsolatedStorage
Imports System.Object
Imports System.Data
Imports System.Globalization
Imports PdfSharp
Imports PdfSharp.Drawing
Imports PdfSharp.Pdf
Imports System.Xml.Serialization
Imports System.Net.Mail
Imports System.Math


Partial Public Class IxtaLin
    Inherits System.Windows.Forms.Form

#Region "Oblicz podział obiegów"
    Private Sub podzial_oblicz_dla_il_odwiertow_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles podzial_oblicz_dla_il_odwiertow.TextChanged
        ' The Val > 0 test keeps the division below from dividing by zero. Blank, zero or
        ' non-numeric input falls to the Else branch.
        If (IsNumeric(podzial_oblicz_dla_il_odwiertow.Text)) And (Val(podzial_oblicz_dla_il_odwiertow.Text) > 0) Then
            ' Share = total boreholes / boreholes in this split, e.g. 6 / 4 = 1.5 to one decimal.
            podzial_udzial_pompy.Text = Math.Round(podzial_il_odwiertow.Text / podzial_oblicz_dla_il_odwiertow.Text, 1)
            opory_moc_dz.ForeColor = Color.Red
            ' Flows are recalculated only when the split power field already holds a number.
            If (IsNumeric(opory_moc_dz_po_podziale.Text)) Then
                ' Power after the split = power / share, e.g. 12 / 1.5 = 8.0.
                opory_moc_dz_po_podziale.Text = Math.Round(Convert.ToDouble(Decimal.Parse(opory_moc_dz.Text)) / podzial_udzial_pompy.Text, 1)
                il_odwiertow_pion.Text = podzial_oblicz_dla_il_odwiertow.Text
                il_odwiertow_rury.Text = podzial_oblicz_dla_il_odwiertow.Text
                ' This reads przeplyw_m3 as it stood before this pass, because przeplyw_m3 is
                ' written three lines later. The factor 1000 / 3600 converts per-hour cubic metres
                ' into litres per second.
                przeplyw_l.Text = Math.Round(przeplyw_m3.Text * 1000 / 3600, 3)
                ' Mass flow = split power / (opory_glikol_ciep × opory_roznica_temp.Value), e.g. 8
                ' / (4 × 3) = 0.667.
                przeplyw_kgs.Text = Math.Round(Convert.ToDouble(Decimal.Parse(opory_moc_dz_po_podziale.Text)) / (Val(opory_glikol_ciep.Text) * CDbl(opory_roznica_temp.Value)), 3)
                ' Per second times 3600 gives per hour, e.g. 0.667 × 3600 = 2401.2.
                przeplyw_kg_ok.Text = Math.Round(przeplyw_kgs.Text * 3600, 1)
                ' Hourly mass divided by opory_glikol_gsr, e.g. 2401.2 / 1050 = 2.287.
                przeplyw_m3.Text = Math.Round(przeplyw_kg_ok.Text / Val(opory_glikol_gsr.Text), 3)
                ' The flow is shared first across the boreholes and then across the pipes in each
                ' borehole.
                przeplyw_ururka_pion.Text = Math.Round(Convert.ToDouble(Decimal.Parse(przeplyw_kgs.Text)) / Val(il_odwiertow_pion.Text) / Val(il_ururka_pion.Text), 3)
                ' Both operands rely on implicit string-to-Double conversion, so both texts must
                ' be numeric at this point.
                przeplyw_ururka_rury.Text = Math.Round(przeplyw_kgs.Text / il_odwiertow_rury.Text, 3)

                ' Totals are rebuilt only when all six parts are filled. Decimal.Parse uses the
                ' current culture, so the decimal separator must match it.
                If opor_podl_mh20.Text <> "" And opor_kolektor_mh2o_pion.Text <> "" And opor_rury_mh2o.Text <> "" And glikol_poj.Text <> "" And glikol_pion.Text <> "" And poj_glikolu_rury.Text <> "" Then
                    opory_razem_mh2o.Text = Math.Round(Decimal.Parse(opor_podl_mh20.Text) + Decimal.Parse(opor_kolektor_mh2o_pion.Text) + Decimal.Parse(opor_rury_mh2o.Text), 2)
                    glikol_razem.Text = Math.Round(Decimal.Parse(glikol_poj.Text) + Decimal.Parse(glikol_pion.Text) + Decimal.Parse(poj_glikolu_rury.Text), 0)
                End If

                ' Raises Button14's Click handler synchronously, after every field it could read
                ' has been updated.
                Button14.PerformClick()
            End If
        Else
            ' A blank split means no division: the share becomes 1 and the whole chiller power is
            ' used.
            If podzial_oblicz_dla_il_odwiertow.Text = "" Then
                il_odwiertow_pion.Text = ile_obiegow.Text
                il_odwiertow_rury.Text = ile_obiegow.Text
                podzial_udzial_pompy.Text = 1
                opory_moc_dz.ForeColor = Color.Red
                opory_moc_dz.Text = opory_moc_chl.Text
                opory_moc_dz_po_podziale.Text = opory_moc_dz.Text

                przeplyw_l.Text = Math.Round(przeplyw_m3.Text * 1000 / 3600, 3)
                przeplyw_kgs.Text = Math.Round(Convert.ToDouble(Decimal.Parse(opory_moc_dz.Text)) / (Val(opory_glikol_ciep.Text) * CDbl(opory_roznica_temp.Value)), 3)
                przeplyw_kg_ok.Text = Math.Round(przeplyw_kgs.Text * 3600, 1)
                przeplyw_m3.Text = Math.Round(przeplyw_kg_ok.Text / Val(opory_glikol_gsr.Text), 3)
                ' Unlike the split branch, this branch divides by ile_obiegow instead of
                ' il_odwiertow_pion.
                przeplyw_ururka_pion.Text = Math.Round(Convert.ToDouble(Decimal.Parse(przeplyw_kgs.Text)) / Val(ile_obiegow.Text) / Val(il_ururka_pion.Text), 3)
                przeplyw_ururka_rury.Text = Math.Round(przeplyw_kgs.Text / Val(il_odwiertow_rury.Text), 3)

                If opor_podl_mh20.Text <> "" And opor_kolektor_mh2o_pion.Text <> "" And opor_rury_mh2o.Text <> "" And glikol_poj.Text <> "" And glikol_pion.Text <> "" And poj_glikolu_rury.Text <> "" Then
                    opory_razem_mh2o.Text = Math.Round(Decimal.Parse(opor_podl_mh20.Text) + Decimal.Parse(opor_kolektor_mh2o_pion.Text) + Decimal.Parse(opor_rury_mh2o.Text), 2)
                    glikol_razem.Text = Math.Round(Decimal.Parse(glikol_poj.Text) + Decimal.Parse(glikol_pion.Text) + Decimal.Parse(poj_glikolu_rury.Text), 0)
                End If

                Button14.PerformClick()
            End If


            ' Runs for any failed split input and overwrites the borehole counts set above.
            ' ile_obiegow is used when numeric; otherwise the count comes from wynik_pary.
            If IsNumeric(ile_obiegow.Text) Then
                il_odwiertow_pion.Text = ile_obiegow.Text
                il_odwiertow_rury.Text = ile_obiegow.Text

            Else
                il_odwiertow_pion.Text = wynik_pary.Text
                il_odwiertow_rury.Text = wynik_pary.Text
            End If
        End If

        '---------------------------------------------------
        If wybor_sr25.Checked = True Then
            ' Only the first checked diameter applies. Each sets the unit resistance and glycol
            ' volume = length × volume per metre, to three decimals. With none checked, both keep
            ' their old values.
            opor_jedn.Text = opor_25.Text
            glikol_poj.Text = Math.Round(Val(dlugosc_przew.Text) * glikol25.Text, 3)
        ElseIf wybor_sr32.Checked = True Then
            opor_jedn.Text = opor_32.Text
            glikol_poj.Text = Math.Round(Val(dlugosc_przew.Text) * glikol32.Text, 3)
        ElseIf wybor_sr40.Checked = True Then
            opor_jedn.Text = opor_40.Text
            glikol_poj.Text = Math.Round(Val(dlugosc_przew.Text) * glikol40.Text, 3)
        ElseIf wybor_sr45.Checked = True Then
            opor_jedn.Text = opor_45.Text
            glikol_poj.Text = Math.Round(Val(dlugosc_przew.Text) * glikol45.Text, 3)
        ElseIf wybor_sr50.Checked = True Then
            opor_jedn.Text = opor_50.Text
            glikol_poj.Text = Math.Round(Val(dlugosc_przew.Text) * glikol50.Text, 3)
        ElseIf wybor_sr63.Checked = True Then
            opor_jedn.Text = opor_63.Text
            glikol_poj.Text = Math.Round(Val(dlugosc_przew.Text) * glikol63.Text, 3)
        ElseIf wybor_sr75.Checked = True Then
            opor_jedn.Text = opor_75.Text
            glikol_poj.Text = Math.Round(Val(dlugosc_przew.Text) * glikol75.Text, 3)
        ElseIf wybor_sr90.Checked = True Then
            opor_jedn.Text = opor_90.Text
            glikol_poj.Text = Math.Round(Val(dlugosc_przew.Text) * glikol90.Text, 3)
        ElseIf wybor_sr110.Checked = True Then
            opor_jedn.Text = opor_110.Text
            glikol_poj.Text = Math.Round(Val(dlugosc_przew.Text) * glikol110.Text, 3)
        ElseIf wybor_sr125.Checked = True Then
            opor_jedn.Text = opor_125.Text
            glikol_poj.Text = Math.Round(Val(dlugosc_przew.Text) * glikol125.Text, 3)
        ElseIf wybor_sr140.Checked = True Then
            opor_jedn.Text = opor_140.Text
            glikol_poj.Text = Math.Round(Val(dlugosc_przew.Text) * glikol140.Text, 3)
        ElseIf wybor_sr160.Checked = True Then
            opor_jedn.Text = opor_160.Text
            glikol_poj.Text = Math.Round(Val(dlugosc_przew.Text) * glikol160.Text, 3)
        ElseIf wybor_sr180.Checked = True Then
            opor_jedn.Text = opor_180.Text
            glikol_poj.Text = Math.Round(Val(dlugosc_przew.Text) * glikol180.Text, 3)
        ElseIf wybor_sr200.Checked = True Then
            opor_jedn.Text = opor_200.Text
            glikol_poj.Text = Math.Round(Val(dlugosc_przew.Text) * glikol200.Text, 3)
        End If
        '--------------

        If wybor_sr_ururka_pion32.Checked = True Then
            ' Sets the unit resistance ahead of the detailed block below. That block may later
            ' overwrite it with 0.
            opor_ururka_pion.Text = opor_pion32.Text

        ElseIf wybor_sr_ururka_pion40.Checked = True Then
            opor_ururka_pion.Text = opor_pion40.Text

        ElseIf wybor_sr_ururka_pion45.Checked = True Then
            opor_ururka_pion.Text = opor_pion45.Text

        End If

        '---------------------------------------------------

        If wybor_sr_ururka_pion32.Checked = True Then

            ' For the 32 size the inner diameter is refreshed only past this check. The 40 and 45
            ' sizes compute it before the check.
            If opory_glikol_gsr.Text = "---" Then
                pr_przepl_pion32.Text = "0"

            Else

                ' Inner diameter in metres = (outer − 2 × wall) / 1000, e.g. (32 − 2 × 2.9) / 1000
                ' = 0.0262.
                sr_wew_pion32.Text = (Val(sr_zew_pion32.Text) - (2 * Val(gr_pion1_32.Text))) / 1000
                ' Ratio of 1e-6 to the inner diameter, rounded to five places, e.g. 1e-6 / 0.0262
                ' rounds to 0.00004.
                chrop_pion32.Text = New Decimal(Math.Round((1 / 1000000) / sr_wew_pion32.Text, 5))

                ' Velocity = pipe flow / (π d² / 4 × opory_glikol_gsr), e.g. 0.2 / (0.000539 ×
                ' 1050) ≈ 0.35.
                pr_przepl_pion32.Text = Math.Round(przeplyw_ururka_pion.Text / ((3.14159 * ((sr_wew_pion32.Text * sr_wew_pion32.Text) / 4)) * Val(opory_glikol_gsr.Text)), 2)

                ' Non-numeric borehole count or depth zeroes both the vertical glycol volume and
                ' the resistance, instead of throwing an exception.
                If IsNumeric(il_odwiertow_pion.Text) And IsNumeric(gleb_odwiertu_pion.Text) Then
                    ' Vertical glycol = boreholes × depth × pipes per borehole × volume per metre,
                    ' e.g. 4 × 50 × 2 × 0.54 = 216.
                    glikol_pion.Text = Math.Round(il_odwiertow_pion.Text * gleb_odwiertu_pion.Text * il_ururka_pion.Text * glikol_pion32.Text, 0)
                    opor_ururka_pion.Text = opor_pion32.Text

                Else
                    glikol_pion.Text = "0"
                    opor_ururka_pion.Text = 0

                End If

            End If

        ElseIf wybor_sr_ururka_pion40.Checked = True Then

            ' The inner diameter is computed even when opory_glikol_gsr shows "---", so
            ' chrop_pion40 stays current.
            sr_wew_pion40.Text = (Val(sr_zew_pion40.Text) - (2 * Val(gr_pion1_40.Text))) / 1000
            chrop_pion40.Text = New Decimal(Math.Round((1 / 1000000) / sr_wew_pion40.Text, 5))

            If opory_glikol_gsr.Text = "---" Then
                pr_przepl_pion40.Text = "0"

            Else
                pr_przepl_pion40.Text = Math.Round(przeplyw_ururka_pion.Text / ((3.14159 * ((sr_wew_pion40.Text * sr_wew_pion40.Text) / 4)) * Val(opory_glikol_gsr.Text)), 2)

                If IsNumeric(il_odwiertow_pion.Text) And IsNumeric(gleb_odwiertu_pion.Text) Then
                    glikol_pion.Text = Math.Round(il_odwiertow_pion.Text * gleb_odwiertu_pion.Text * il_ururka_pion.Text * glikol_pion40.Text, 0)
                    opor_ururka_pion.Text = opor_pion40.Text

                Else
                    glikol_pion.Text = "0"
                    opor_ururka_pion.Text = 0

                End If

            End If

        ElseIf wybor_sr_ururka_pion45.Checked = True Then
            ' Same sequence as the 40 size, using the 45 size's wall and per-metre fields.
            sr_wew_pion45.Text = (Val(sr_zew_pion45.Text) - (2 * Val(gr_pion1_45.Text))) / 1000
            chrop_pion45.Text = New Decimal(Math.Round((1 / 1000000) / sr_wew_pion45.Text, 5))

            If opory_glikol_gsr.Text = "---" Then
                pr_przepl_pion45.Text = "0"

            Else
                pr_przepl_pion45.Text = Math.Round(przeplyw_ururka_pion.Text / ((3.14159 * ((sr_wew_pion45.Text * sr_wew_pion45.Text) / 4)) * Val(opory_glikol_gsr.Text)), 2)

                If IsNumeric(il_odwiertow_pion.Text) And IsNumeric(gleb_odwiertu_pion.Text) Then
                    glikol_pion.Text = Math.Round(il_odwiertow_pion.Text * gleb_odwiertu_pion.Text * il_ururka_pion.Text * glikol_pion45.Text, 0)
                    opor_ururka_pion.Text = opor_pion45.Text

                Else
                    glikol_pion.Text = "0"
                    opor_ururka_pion.Text = 0

                End If
            End If

        End If

        '---------------------
        If RadioButton9.Checked = True Then
            ' RadioButton9, 12 and 10 choose the 40, 45 and 50 connecting pipes. A blank per-metre
            ' volume leaves poj_glikolu_rury unchanged.
            opor_jedn_rury.Text = opor40_rury.Text
            If Not String.IsNullOrEmpty(glikol_rury40.Text) Then
                poj_glikolu_rury.Text = Val(dl_rur_rozejsc.Text) * glikol_rury40.Text
            End If
        ElseIf RadioButton12.Checked = True Then
            opor_jedn_rury.Text = opor45_rury.Text
            If Not String.IsNullOrEmpty(glikol_rury45.Text) Then
                poj_glikolu_rury.Text = Val(dl_rur_rozejsc.Text) * glikol_rury45.Text
            End If
        ElseIf RadioButton10.Checked = True Then
            opor_jedn_rury.Text = opor50_rury.Text
            If Not String.IsNullOrEmpty(glikol_rury50.Text) Then
                poj_glikolu_rury.Text = Val(dl_rur_rozejsc.Text) * glikol_rury50.Text
            End If
        End If

        ' Totals are summed again here so they include the diameter-dependent volumes refreshed
        ' above.
        If opor_podl_mh20.Text <> "" And opor_kolektor_mh2o_pion.Text <> "" And opor_rury_mh2o.Text <> "" And glikol_poj.Text <> "" And glikol_pion.Text <> "" And poj_glikolu_rury.Text <> "" Then
            opory_razem_mh2o.Text = Math.Round(Decimal.Parse(opor_podl_mh20.Text) + Decimal.Parse(opor_kolektor_mh2o_pion.Text) + Decimal.Parse(opor_rury_mh2o.Text), 2)
            glikol_razem.Text = Math.Round(Decimal.Parse(glikol_poj.Text) + Decimal.Parse(glikol_pion.Text) + Decimal.Parse(poj_glikolu_rury.Text), 0)
        End If
    End Sub

    ''' <summary>
    ''' Required total borehole length = cooling power in W / yield of the checked soil in W/m,
    ''' rounded up, e.g. 6000 / 50 = 120 m. No soil checked or no number leaves it as it is.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim wydajnosc As Double
        If radio_zle.Checked = True Then
            wydajnosc = Val(grunt_zle_pion.Text)
        ElseIf radio_sr.Checked = True Then
            wydajnosc = Val(grunt_sr_pion.Text)
        ElseIf radio_norm.Checked = True Then
            wydajnosc = Val(grunt_norm_pion.Text)
        ElseIf RadioButton1.Checked = True Then
            wydajnosc = Val(wart_wlas.Text)
        End If
        ' Both values must be positive. This also prevents a division by zero when no soil is
        ' checked and wydajnosc stays 0.
        If wydajnosc > 0 And Val(calk_moc_chl.Text) > 0 Then
            gleb_odwiertu.Text = Math.Ceiling(Val(calk_moc_chl.Text) * 1000 / wydajnosc)
            ' Reruns ComboBox1's selection handler directly so it sees the new total depth.
            ComboBox1_SelectedIndexChanged(ComboBox1, EventArgs.Empty)
        End If
    End Sub

    ''' <summary>
    ''' The depth accepted for the calculation is the depth limit of one borehole: 120 m at 50 m
    ''' needs 3 boreholes. The accepted number shares the total, 120 m / 2 = 60 m each, and 2 × 50 m
    ''' against 120 m shows 20 m of undersizing.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        If Val(przyjeto_do_obl.Text) > 0 Then
            ' Rounds up, so any remainder adds a whole borehole.
            ile_odwiertow.Text = Math.Ceiling(Val(gleb_odwiertu.Text) / Val(przyjeto_do_obl.Text))
        End If
        If Val(ile_obiegow.Text) > 0 Then
            gleb_obiegow.Text = Math.Ceiling(Val(gleb_odwiertu.Text) / Val(ile_obiegow.Text))
            wynik_pary.Text = ile_obiegow.Text
        End If
        ' A negative result means the accepted boreholes cover more than the required length.
        niedowym.Text = Val(gleb_odwiertu.Text) - Val(przyjeto_do_obl.Text) * Val(ile_obiegow.Text)
        ' The shortfall is shown only when a depth limit is set and a positive gap remains. Its
        ' label follows the same visibility.
        niedowym.Visible = Val(przyjeto_do_obl.Text) > 0 And Val(niedowym.Text) > 0
        Label39.Visible = niedowym.Visible
        ComboBox1_SelectedIndexChanged(ComboBox1, EventArgs.Empty)
    End Sub
#End Region

#Region "Zmiana stałych w oporach kolektor dla odwiertów pod kątem"

    Private Sub opory_kolektor_temp_TextChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles opory_kolektor_temp.TextChanged
        ' Loads the resource set for the application's UI culture before strings are read for
        ' CurrentUICulture.
        Dim MultiString As New Resources.ResourceManager("IxtaLin.Resources", Reflection.Assembly.GetExecutingAssembly)
        MultiString.GetResourceSet(My.Application.UICulture, True, True)
        ' Index 0 selects the horizontal texts and every other index the vertical ones. Writing
        ' opory_kolektor_temp.Text re-enters this handler, but the second pass writes the same
        ' strings, so no further change event follows.
        If ComboBox1.SelectedIndex = 0 Then
            opory_kolektor_temp.Text = MultiString.GetString("WyborKolektorInfoPoziomy", Globalization.CultureInfo.CurrentUICulture)
            opory_kolektor_infoo.Text = MultiString.GetString("TypKolektora_POZIOMY", Globalization.CultureInfo.CurrentUICulture)
        Else
            opory_kolektor_temp.Text = MultiString.GetString("WyborKolektorInfoPionowy", Globalization.CultureInfo.CurrentUICulture)
            opory_kolektor_infoo.Text = MultiString.GetString("TypKolektora_PIONOWY", Globalization.CultureInfo.CurrentUICulture)
        End If
    End Sub

#End Region

#Region "Pompa ciepła - zakładka pompa PCH"


    Private Sub calk_moc_grz_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles calk_moc_grz.TextChanged
        If (IsNumeric(cop_podst.Text)) And (Val(cop_podst.Text) > 0) Then

            ' Cooling power = heating power × (1 − 1/COP), e.g. 10 × (1 − 1/4) = 7.50.
            calk_moc_chl.Text = Math.Round((Convert.ToDouble(Decimal.Parse(calk_moc_grz.Text)) * (Decimal.One - Decimal.One / Decimal.Parse(cop_podst.Text))), 2)
        End If
        ' The copy runs even when the COP guard fails, so the horizontal page mirrors whatever
        ' value is already there.
        calk_moc_chl_poz.Text = calk_moc_chl.Text
    End Sub


    ' Obliczanie COP - dla podstawowej pompy - wybj przez uzytkownika


    ' Obliczanie COP - dla podstawowej pompy - wybj przez uzytkownika

    Private Sub cop_pion_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cop_pion.TextChanged

        ' Also requires a numeric heating power, because this handler can fire through cop_podst
        ' before calk_moc_grz is filled.
        If (IsNumeric(cop_podst.Text)) And (Val(cop_podst.Text) > 0) And IsNumeric(calk_moc_grz.Text) Then

            calk_moc_chl.Text = Math.Round((Convert.ToDouble(Decimal.Parse(calk_moc_grz.Text)) * (Decimal.One - Decimal.One / Decimal.Parse(cop_podst.Text))), 2)

        End If
        calk_moc_chl_poz.Text = calk_moc_chl.Text
    End Sub

    ' COP i moc dodatkowa z innych zakładek
    Private Sub cop_podst_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cop_podst.TextChanged
        ' Writing cop_pion raises cop_pion_TextChanged, which recomputes the cooling power from
        ' cop_podst.
        If IsNumeric(cop_podst.Text) Then
            cop_pion.Text = cop_podst.Text
            cop_poz.Text = cop_podst.Text
        End If
    End Sub

    ' The heat pump's figures from "Dane podstawowe" are shown on the resistance page.
    Private Sub moc_pompy_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles moc_pompy.TextChanged, cop_podst.TextChanged, pobor_en.TextChanged
        ' cop_podst.TextChanged is also handled by cop_podst_TextChanged, so a COP change updates
        ' both the resistance page and the collector pages.
        opory_moc_grz.Text = moc_pompy.Text
        opory_cop.Text = cop_podst.Text
        opory_pobor_en.Text = pobor_en.Text
    End Sub

    Private Sub zwieksz_moc_poz_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles zwieksz_moc_poz.TextChanged
        ' Mirrors the horizontal page's value into zwieksz_moc.
        zwieksz_moc.Text = zwieksz_moc_poz.Text
    End Sub

    ' Moc chłodnicza [kW] = moc grzewcza × (1 − 1/COP), pobór mocy = moc / COP, czas pracy [h/rok] = zapotrzebowanie roczne / moc
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Example: 10 kW at COP 4 gives 7.5 cooling, 2.5 draw, and with 18000 kWh a run time of
        ' 1800 h.
        If IsNumeric(moc_pompy.Text) And IsNumeric(cop_podst.Text) And (Val(cop_podst.Text) > 0) Then
            moc_chl_pompy.Text = Math.Round(Val(moc_pompy.Text) * (1 - 1 / Val(cop_podst.Text)), 2)
            pobor_en.Text = Math.Round(Val(moc_pompy.Text) / Val(cop_podst.Text), 2)
            ' Run time is updated only when both the yearly demand and the power are positive.
            ' Otherwise the old hours stay on all three pages.
            If (Val(zapotrz_razem.Text) > 0) And (Val(moc_pompy.Text) > 0) Then
                czas_pracy_pompy.Text = Math.Round(Val(zapotrz_razem.Text) / Val(moc_pompy.Text), 0)
                czas_pracy.Text = czas_pracy_pompy.Text
                czas_pracy_poz.Text = czas_pracy_pompy.Text
            End If
        End If
    End Sub

#End Region

#Region "Budynek - zapotrzebowanie na moc i energię"
    ' Zapotrzebowanie [kW] = powierzchnia × wskaźnik [W/m²] / 1000, energia [kWh/rok] = powierzchnia × wskaźnik [kWh/(m²·rok)]
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If IsNumeric(pow_budynku.Text) And IsNumeric(wskaz_na_moc.Text) Then
            ' Example: 150 m² × 50 W/m² / 1000 = 7.5 kW. The result is copied to both collector
            ' pages.
            zapotrzebowanie.Text = Math.Round(Val(pow_budynku.Text) * Val(wskaz_na_moc.Text) / 1000, 1)
            norm_obc.Text = zapotrzebowanie.Text
            norm_obc_poz.Text = zapotrzebowanie.Text
        End If
        ' When the own-value box is checked, a non-numeric own value leaves zapotrz_rok unchanged
        ' instead of falling back to the area estimate.
        If check_en1_war_wlas.Checked = True Then
            If IsNumeric(zapotrz_rok_wlasna.Text) Then zapotrz_rok.Text = zapotrz_rok_wlasna.Text
        ElseIf IsNumeric(pow_budynku.Text) And IsNumeric(wskaz_na_ener.Text) Then
            zapotrz_rok.Text = Math.Round(Val(pow_budynku.Text) * Val(wskaz_na_ener.Text), 0)
        End If
    End Sub

    Private Sub zapotrz_razem_Oblicz(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles zapotrz_rok.TextChanged, zapotrz_en_rok.TextChanged
        ' Val turns blanks into 0, so either part alone still gives a total. Writing zapotrz_rok
        ' in Button1 raises this handler.
        zapotrz_razem.Text = Val(zapotrz_rok.Text) + Val(zapotrz_en_rok.Text)
    End Sub
#End Region

#Region "Usuwanie il osob i cwu"
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The cleared fields raise il_osob_TextChanged, whose numeric checks then fail. The copied
        ' values and zapotrz_en_rok therefore keep their last numbers.
        il_osob.Text = ""
        il_cwu.Text = ""

        temp_cwu.Text = ""
        temp_zw.Text = ""
    End Sub

    ' Liczba osób i zużycie c.w.u. trafiają do zakładek kolektorów; energia na c.w.u. [kWh/rok] = osoby × l/d × 365 × 4.19 × Δt / 3600
    Private Sub il_osob_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles il_osob.TextChanged, il_cwu.TextChanged, temp_cwu.TextChanged, temp_zw.TextChanged
        ' Each copy has its own check, so a valid person count is passed on even when the other
        ' inputs are still blank.
        If IsNumeric(il_osob.Text) Then
            liczba_os_cwu.Text = il_osob.Text
            liczba_os_cwu_poz.Text = il_osob.Text
        End If
        If IsNumeric(il_cwu.Text) Then
            ilosc_cwu_label.Text = il_cwu.Text
            ilosc_cwu_poz.Text = il_cwu.Text
        End If
        If IsNumeric(il_osob.Text) And IsNumeric(il_cwu.Text) And IsNumeric(temp_cwu.Text) And IsNumeric(temp_zw.Text) Then
            ' Example: 4 × 50 × 365 × 4.19 × (55 − 10) / 3600 ≈ 3823. Writing zapotrz_en_rok
            ' updates zapotrz_razem.
            zapotrz_en_rok.Text = Math.Round(Val(il_osob.Text) * Val(il_cwu.Text) * 365 * 4.19 * (Val(temp_cwu.Text) - Val(temp_zw.Text)) / 3600, 0)
        End If
    End Sub
#End Region

#Region "Wybór dobowego zapotrzebowania na cwu - z karty cwu"
    '------------
    '------------------------
    Private Sub moc_chl_pompy_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Copies the pump's cooling power into opory_moc_chl, which the empty-split branch above
        ' uses as opory_moc_dz.
        opory_moc_chl.Text = moc_chl_pompy.Text

    End Sub
#End Region

#Region "Buttony do zmiany temp miedzy dom a kolektorem - buttony"
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Zwiekszanie i zmniejszanie temperatury miedzy domem
        'glikol - kolektor
        If (Val(opory_roznica_temp.Text) = ("3")) Or (Val(opory_roznica_temp.Text) = ("5")) Then
            opory_roznica_temp.Text = Val(opory_roznica_temp.Text) + 1
        Else
            Beep()
            opory_roznica_temp.Text = "3"
        End If
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Zwiekszanie i zmniejszanie temperatury miedzy domem
        'glikol - kolektor
        opory_roznica_temp.Text = Val(opory_roznica_temp.Text) - 1
    End Sub
#End Region

End Class
