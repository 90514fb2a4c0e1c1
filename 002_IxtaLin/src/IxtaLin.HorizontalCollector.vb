' Sizes a horizontal ground collector and works out its pressure loss on a WinForms form, keeping
' every value in control texts that the handlers read and write in turn. Button6 turns the cooling
' power and soil yield into a collector area, and Button7 splits the resulting pipe length into
' circuits. For each of the five pipe sizes (25 to 50), TextChanged handlers form a chain: outer
' diameter and wall give the inner diameter, which gives a roughness ratio and volume per metre;
' the flow gives a speed, then a Reynolds number, a friction factor and a loss per metre. The loss
' per metre of the chosen pipe, times the circuit length plus the local-resistance percentage,
' gives the collector loss in Pa and m H2O. Each step reads the text the previous step wrote, so
' the order of assignments decides which inputs a step sees. A tab change also totals the glycol
' volume of the boreholes.
Imports System.Resources

Partial Public Class IxtaLin
    Inherits Form

    ''' <summary>
    ''' When the wall of the 40 pipe changes, its inner diameter and speed are refreshed; the 45 and
    ''' 50 handlers below follow the same pattern.
    ''' </summary>
    Private Sub gr_poz1_40_TextChanged(sender As Object, e As EventArgs) Handles gr_poz1_40.TextChanged
        ' Inner diameter is (outer − 2 × wall) / 1000; outer 40 and wall 2.4 give 35.2 / 1000 =
        ' 0.0352. It is rewritten only for ComboBox1 index 0 and a positive opory_roznica_temp.
        If ComboBox1.SelectedIndex = 0 And Val(opory_roznica_temp.Text) > 0 Then
            sr_wew_poz40.Text = (sr_zew_poz40.Text - (2 * Val(gr_poz1_40.Text))) / 1000
        End If
        ' This block does not depend on the one above, so the speed may use an inner diameter left
        ' from an earlier change.
        If (Val(przeplyw_kgs_poz.Text) > 0) Then
            Dim liczba2 As Decimal
            ' The flow is divided by the section area π·d²/4 times opory_glikol_gsr. For d 0.0352
            ' the area is about 0.000973 m², so a flow of 1 and a factor of 1000 give 1.03.
            ' Rounding is to two places.
            liczba2 = Math.Round(przeplyw_kgs_poz.Text / ((3.14159 * ((sr_wew_poz40.Text * sr_wew_poz40.Text) / 4)) * Val(opory_glikol_gsr.Text)), 2)
            przepl_poz40.Text = liczba2
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the 40 handler, for the 45 pipe.
    ''' </summary>
    Private Sub gr_poz1_45_TextChanged(sender As Object, e As EventArgs) Handles gr_poz1_45.TextChanged
        If ComboBox1.SelectedIndex = 0 And Val(opory_roznica_temp.Text) > 0 Then
            sr_wew_poz45.Text = (sr_zew_poz45.Text - (2 * Val(gr_poz1_45.Text))) / 1000
        End If
        If (Val(przeplyw_kgs_poz.Text) > 0) Then
            Dim liczba2 As Decimal
            liczba2 = Math.Round(przeplyw_kgs_poz.Text / ((3.14159 * ((sr_wew_poz45.Text * sr_wew_poz45.Text) / 4)) * Val(opory_glikol_gsr.Text)), 2)
            przepl_poz45.Text = liczba2
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the 40 handler, for the 50 pipe.
    ''' </summary>
    Private Sub gr_poz1_50_TextChanged(sender As Object, e As EventArgs) Handles gr_poz1_50.TextChanged
        If ComboBox1.SelectedIndex = 0 And Val(opory_roznica_temp.Text) > 0 Then
            sr_wew_poz50.Text = (sr_zew_poz50.Text - (2 * Val(gr_poz1_50.Text))) / 1000
        End If
        If (Val(przeplyw_kgs_poz.Text) > 0) Then
            Dim liczba2 As Decimal
            liczba2 = Math.Round(przeplyw_kgs_poz.Text / ((3.14159 * ((sr_wew_poz50.Text * sr_wew_poz50.Text) / 4)) * Val(opory_glikol_gsr.Text)), 2)
            przepl_poz50.Text = liczba2
        End If
    End Sub

    ''' <summary>
    ''' A flow change refreshes all five sizes whatever ComboBox1 shows. The guard keeps
    ''' opory_glikol_gsr from zeroing the denominator.
    ''' </summary>
    Private Sub przeplyw_kgs_poz_TextChanged(sender As Object, e As EventArgs) Handles przeplyw_kgs_poz.TextChanged
        If Val(opory_glikol_gsr.Text) > 0 Then
            ' For each size the diameter is written before the speed. Writing the diameter
            ' refreshes the roughness ratio, and the speed's handler reads that diameter for the
            ' Reynolds number.
            sr_wew_poz25.Text = (sr_zew_poz25.Text - (2 * Val(gr_poz1_25.Text))) / 1000
            Dim liczba2 As Double
            liczba2 = Math.Round(przeplyw_kgs_poz.Text / ((3.14159 * ((sr_wew_poz25.Text * sr_wew_poz25.Text) / 4)) * Val(opory_glikol_gsr.Text)), 2)
            przepl_poz25.Text = liczba2
            sr_wew_poz32.Text = (sr_zew_poz32.Text - (2 * Val(gr_poz1_32.Text))) / 1000
            Dim liczba1 As Double
            liczba1 = Math.Round(przeplyw_kgs_poz.Text / ((3.14159 * ((sr_wew_poz32.Text * sr_wew_poz32.Text) / 4)) * Val(opory_glikol_gsr.Text)), 2)
            przepl_poz32.Text = liczba1
            sr_wew_poz40.Text = (sr_zew_poz40.Text - (2 * Val(gr_poz1_40.Text))) / 1000
            Dim liczba3 As Double
            liczba3 = Math.Round(przeplyw_kgs_poz.Text / ((3.14159 * ((sr_wew_poz40.Text * sr_wew_poz40.Text) / 4)) * Val(opory_glikol_gsr.Text)), 2)
            przepl_poz40.Text = liczba3
            sr_wew_poz45.Text = (sr_zew_poz45.Text - (2 * Val(gr_poz1_45.Text))) / 1000
            Dim liczba5 As Double
            liczba5 = Math.Round(przeplyw_kgs_poz.Text / ((3.14159 * ((sr_wew_poz45.Text * sr_wew_poz45.Text) / 4)) * Val(opory_glikol_gsr.Text)), 2)
            przepl_poz45.Text = liczba5
            sr_wew_poz50.Text = (sr_zew_poz50.Text - (2 * Val(gr_poz1_50.Text))) / 1000
            Dim liczba4 As Double
            liczba4 = Math.Round(przeplyw_kgs_poz.Text / ((3.14159 * ((sr_wew_poz50.Text * sr_wew_poz50.Text) / 4)) * Val(opory_glikol_gsr.Text)), 2)
            przepl_poz50.Text = liczba4
        End If
    End Sub


    ''' <summary>
    ''' This runs on every tab change of TabControl1 but acts only when tab_main_opory becomes the
    ''' selected tab.
    ''' </summary>
    Private Sub tab_main_opory_Click(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        If TabControl1.SelectedTab Is tab_main_opory Then
            Dim rm As ResourceManager = New ResourceManager("IxtaLin.Resources", System.Reflection.Assembly.GetExecutingAssembly())
            Dim resources As ResourceSet = rm.GetResourceSet(My.Application.UICulture, True, True)
            ' A missing glycol choice only warns, and the volume below is still computed.
            If combo_glikol.SelectedIndex = -1 Then
                MsgBox(rm.GetString("WybierzGlikol", System.Globalization.CultureInfo.CurrentUICulture), MsgBoxStyle.Information)
                If tab_main_opory.Visible = True Then BalloonHelp.Show(Label147, rm.GetString("DlugoscPrzewodow", System.Globalization.CultureInfo.CurrentUICulture), rm.GetString("Uwaga", System.Globalization.CultureInfo.CurrentUICulture), BalloonHelp.BalloonIcon.ShowInformation)
            End If
            If ComboBox1.SelectedIndex = 1 Then
                ' The three checks are separate Ifs, so if more than one U-tube option were
                ' checked, the last one would set the value.
                If wybor_sr_ururka_pion32.Checked = True Then
                    ' Only the count and depth are tested as numbers. Volume = count × depth ×
                    ' il_ururka_pion × litres per metre, rounded to whole litres; 4 × 100 × 2 ×
                    ' 0.83 = 664.
                    If IsNumeric(il_odwiertow_pion.Text) = True And IsNumeric(gleb_odwiertu_pion.Text) = True Then
                        glikol_pion.Text = Math.Round(il_odwiertow_pion.Text * gleb_odwiertu_pion.Text * il_ururka_pion.Text * glikol_pion32.Text, 0)
                    Else
                        glikol_pion.Text = 0
                    End If
                End If
                If wybor_sr_ururka_pion40.Checked = True Then
                    If IsNumeric(il_odwiertow_pion.Text) = True And IsNumeric(gleb_odwiertu_pion.Text) = True Then
                        glikol_pion.Text = Math.Round(il_odwiertow_pion.Text * gleb_odwiertu_pion.Text * il_ururka_pion.Text * glikol_pion40.Text, 0)
                    Else
                        glikol_pion.Text = 0
                    End If
                End If
                If wybor_sr_ururka_pion45.Checked = True Then
                    If IsNumeric(il_odwiertow_pion.Text) = True And IsNumeric(gleb_odwiertu_pion.Text) = True Then
                        glikol_pion.Text = Math.Round(il_odwiertow_pion.Text * gleb_odwiertu_pion.Text * il_ururka_pion.Text * glikol_pion45.Text, 0)
                    Else
                        glikol_pion.Text = 0
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub sr_rur_poz_TextChanged(sender As Object, e As EventArgs) Handles sr_rur_poz.TextChanged
        ' The match is on exact text, so an outer diameter written as "32.0" or with spaces
        ' matches no case and leaves opor_jedn_poz as it was.
        Select Case sr_rur_poz.Text
            Case "25"
                opor_jedn_poz.Text = opor_poz25.Text
            Case "32"
                opor_jedn_poz.Text = opor_poz32.Text
            Case "40"
                opor_jedn_poz.Text = opor_poz40.Text
            Case "45"
                opor_jedn_poz.Text = opor_poz45.Text
            Case "50"
                opor_jedn_poz.Text = opor_poz50.Text
        End Select
    End Sub

    ''' <summary>
    ''' Collector area = cooling power in W / yield of the checked soil in W/m², rounded up, e.g.
    ''' 6000 / 25 = 240 m². No soil checked or no number leaves it as it is.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' The radios are tested in order from RadioButton5 down, and the first checked one wins.
        ' With none checked the yield stays 0, and the guard below skips the calculation.
        Dim wydajnosc As Double
        If RadioButton5.Checked = True Then
            wydajnosc = Val(grunt_suchy_radio_poz.Text)
        ElseIf RadioButton4.Checked = True Then
            wydajnosc = Val(grunt_spoisty_radio_poz.Text)
        ElseIf RadioButton3.Checked = True Then
            wydajnosc = Val(grunt_wodonosny_radio_poz.Text)
        ElseIf RadioButton2.Checked = True Then
            wydajnosc = Val(war_wlas_poz.Text)
        End If
        If wydajnosc > 0 And Val(calk_moc_chl.Text) > 0 Then
            ' The power field is multiplied by 1000 first, so 6 in it gives 6000 / 25 = 240.
            ' Math.Ceiling rounds up to a whole m².
            pow_przewodow_poz.Text = Math.Ceiling(Val(calk_moc_chl.Text) * 1000 / wydajnosc)
            ' Re-runs ComboBox1's selection handler with the new area already in place.
            ComboBox1_SelectedIndexChanged(ComboBox1, EventArgs.Empty)
        End If
    End Sub

    Private Sub wybor_rozstaw_poz_SelectedIndexChanged(sender As Object, e As EventArgs) Handles wybor_rozstaw_poz32.SelectedIndexChanged, wybor_rozstaw_poz40.SelectedIndexChanged, wybor_rozstaw_poz45.SelectedIndexChanged
        ' All three spacings are stored on any change. Button7 reads these fields and not the
        ' combos, so a spacing counts only after a selection change, and text Val cannot read
        ' becomes 0.
        rozstaw_poz32 = Val(wybor_rozstaw_poz32.Text)
        rozstaw_poz40 = Val(wybor_rozstaw_poz40.Text)
        rozstaw_poz45 = Val(wybor_rozstaw_poz45.Text)
    End Sub

    ''' <summary>
    ''' The checked row gives the circuits' pipe: its outer diameter and wall from the pipe table.
    ''' </summary>
    Private Sub RadioButton7_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton7.CheckedChanged, RadioButton6.CheckedChanged, RadioButton11.CheckedChanged
        ' The handler fires both for the option being unchecked and for the one being checked. The
        ' ElseIf chain reads the current state, so both calls give the same result, and with none
        ' checked nothing changes.
        If RadioButton7.Checked = True Then
            sr_rur_poz_gr.Text = gr_poz1_32.Text
            ' sr_rur_poz is written last; its TextChanged then picks that size's loss per metre
            ' into opor_jedn_poz.
            sr_rur_poz.Text = sr_zew_poz32.Text
        ElseIf RadioButton6.Checked = True Then
            sr_rur_poz_gr.Text = gr_poz1_40.Text
            sr_rur_poz.Text = sr_zew_poz40.Text
        ElseIf RadioButton11.Checked = True Then
            sr_rur_poz_gr.Text = gr_poz1_45.Text
            sr_rur_poz.Text = sr_zew_poz45.Text
        End If
    End Sub

    ''' <summary>
    ''' The checked U-tube gives the boreholes' pipe from its row, as for the circuits; the
    ''' printout follows it also when it is chosen after the sizing.
    ''' </summary>
    Private Sub wybor_sr_ururka_pion_CheckedChanged(sender As Object, e As EventArgs) Handles wybor_sr_ururka_pion32.CheckedChanged, wybor_sr_ururka_pion40.CheckedChanged, wybor_sr_ururka_pion45.CheckedChanged
        If wybor_sr_ururka_pion32.Checked = True Then
            sr_rur_pion_gr.Text = gr_pion1_32.Text
            sr_rur_pion.Text = sr_zew_pion32.Text
        ElseIf wybor_sr_ururka_pion40.Checked = True Then
            sr_rur_pion_gr.Text = gr_pion1_40.Text
            sr_rur_pion.Text = sr_zew_pion40.Text
        ElseIf wybor_sr_ururka_pion45.Checked = True Then
            sr_rur_pion_gr.Text = gr_pion1_45.Text
            sr_rur_pion.Text = sr_zew_pion45.Text
        End If
        If ComboBox1.SelectedIndex = 1 Then
            ' With ComboBox1 index 1 the printout shows outer x wall, such as "32x2.9".
            wydruk_sr_rury_pion.Text = sr_rur_pion.Text + "x" + sr_rur_pion_gr.Text
        End If
    End Sub

    ''' <summary>
    ''' Total pipe length = area / spacing of the checked row, e.g. 240 / 0.5 = 480 m. It is split
    ''' into circuits no longer than the own length when ticked, else 100 m: 480 m gives 5 circuits
    ''' of 96 m. "Opory" takes both, so the circuit flow and loss follow.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        ' The checked row picks its stored spacing, and with no row checked the spacing is 0,
        ' which fails the guard below.
        Dim rozstaw As Decimal = If(RadioButton7.Checked, rozstaw_poz32, If(RadioButton6.Checked, rozstaw_poz40, If(RadioButton11.Checked, rozstaw_poz45, 0D)))
        Dim dl_max As Double = 100
        If check_wynik_obieg_m_poz_war_wlas.Checked = True Then
            ' A custom length Val cannot read becomes 0, and the guard then skips the whole split.
            dl_max = Val(wynik_obieg_m_poz_war_wlas.Text)
        End If
        If rozstaw > 0 And dl_max > 0 And Val(pow_przewodow_poz.Text) > 0 Then
            ' Both the total length and the circuit count round up, so no circuit exceeds the
            ' limit.
            calk_dl_sol_poz.Text = Math.Ceiling(Val(pow_przewodow_poz.Text) / rozstaw)
            wynik_obieg_sol_poz.Text = Math.Ceiling(Val(calk_dl_sol_poz.Text) / dl_max)
            ' The circuit length is the total divided by the count, rounded up; 510 m with a 100 m
            ' limit gives 6 circuits of 85 m.
            wynik_obieg_m_poz.Text = Math.Ceiling(Val(calk_dl_sol_poz.Text) / Val(wynik_obieg_sol_poz.Text))
            il_obiegow_poz.Text = wynik_obieg_sol_poz.Text
            ' Writing the circuit length fires opor_jedn_poz_TextChanged, which recomputes the
            ' loss of one circuit.
            dl_obiegu_poz.Text = wynik_obieg_m_poz.Text
            ComboBox1_SelectedIndexChanged(ComboBox1, EventArgs.Empty)
        End If
    End Sub

    Private Sub zalecane_rozstawy_poz_Click(sender As Object, e As EventArgs) Handles zalecane_rozstawy_poz.Click
        GroupBox31.Visible = True
    End Sub

    ''' <summary>
    ''' The inner diameter, in metres, drives two derived values for the 25 pipe; sizes 32 to 50
    ''' below repeat this.
    ''' </summary>
    Private Sub sr_wew_poz25_TextChanged(sender As Object, e As EventArgs) Handles sr_wew_poz25.TextChanged
        Dim liczba5 As Decimal
        ' 0.000001 divided by the diameter gives the ratio the friction factor uses; d 0.0352
        ' gives 0.0000284, which rounds to 0.00003 at five places.
        liczba5 = Math.Round(0.000001 / sr_wew_poz25.Text, 5)
        chrop_poz25.Text = liczba5

        ' Area × 1000 gives the volume per metre of pipe, read as litres by the borehole volume
        ' total (count × depth × litres per metre) on a tab change; d 0.0352 gives 0.97.
        glikol_poz25.Text = Math.Round(((3.14159 * (sr_wew_poz25.Text ^ 2)) / 4) * 1000, 2)
    End Sub

    Private Sub sr_wew_poz32_TextChanged(sender As Object, e As EventArgs) Handles sr_wew_poz32.TextChanged
        Dim liczba5 As Decimal
        liczba5 = Math.Round(0.000001 / sr_wew_poz32.Text, 5)
        chrop_poz32.Text = liczba5

        glikol_poz32.Text = Math.Round(((3.14159 * (sr_wew_poz32.Text ^ 2)) / 4) * 1000, 2)
    End Sub

    Private Sub sr_wew_poz40_TextChanged(sender As Object, e As EventArgs) Handles sr_wew_poz40.TextChanged
        Dim liczba5 As Decimal
        liczba5 = Math.Round(0.000001 / sr_wew_poz40.Text, 5)
        chrop_poz40.Text = liczba5
        glikol_poz40.Text = Math.Round(((3.14159 * (sr_wew_poz40.Text ^ 2)) / 4) * 1000, 2)
    End Sub

    Private Sub sr_wew_poz45_TextChanged(sender As Object, e As EventArgs) Handles sr_wew_poz45.TextChanged
        Dim liczba5 As Decimal
        liczba5 = Math.Round(0.000001 / sr_wew_poz45.Text, 5)
        chrop_poz45.Text = liczba5

        glikol_poz45.Text = Math.Round(((3.14159 * (sr_wew_poz45.Text ^ 2)) / 4) * 1000, 2)
    End Sub

    Private Sub sr_wew_poz50_TextChanged(sender As Object, e As EventArgs) Handles sr_wew_poz50.TextChanged
        Dim liczba5 As Decimal
        liczba5 = Math.Round(0.000001 / sr_wew_poz50.Text, 5)
        chrop_poz50.Text = liczba5

        glikol_poz50.Text = Math.Round(((3.14159 * (sr_wew_poz50.Text ^ 2)) / 4) * 1000, 2)
    End Sub

    Private Sub przepl_poz25_TextChanged(sender As Object, e As EventArgs) Handles przepl_poz25.TextChanged
        ' Reynolds number = d × speed / opory_glikol_lep, rounded to a whole number; 0.0352 × 1.03
        ' / 0.0000036 gives 10071. The diameter text must be current before the speed is written.
        re_poz25.Text = Math.Round(((sr_wew_poz25.Text * przepl_poz25.Text) / Val(opory_glikol_lep.Text)), 0)
    End Sub

    Private Sub przepl_poz32_TextChanged(sender As Object, e As EventArgs) Handles przepl_poz32.TextChanged
        re_poz32.Text = Math.Round(((sr_wew_poz32.Text * przepl_poz32.Text) / Val(opory_glikol_lep.Text)), 0)
    End Sub

    Private Sub przepl_poz40_TextChanged(sender As Object, e As EventArgs) Handles przepl_poz40.TextChanged
        re_poz40.Text = Math.Round(((sr_wew_poz40.Text * przepl_poz40.Text) / Val(opory_glikol_lep.Text)), 0)
    End Sub

    Private Sub przepl_poz45_TextChanged(sender As Object, e As EventArgs) Handles przepl_poz45.TextChanged
        re_poz45.Text = Math.Round(((sr_wew_poz45.Text * przepl_poz45.Text) / Val(opory_glikol_lep.Text)), 0)
    End Sub

    Private Sub przepl_poz50_TextChanged(sender As Object, e As EventArgs) Handles przepl_poz50.TextChanged
        re_poz50.Text = Math.Round(((sr_wew_poz50.Text * przepl_poz50.Text) / Val(opory_glikol_lep.Text)), 0)
    End Sub

    Private Sub re_poz25_TextChanged(sender As Object, e As EventArgs) Handles re_poz25.TextChanged
        ' The friction factor is 1 / (2·log10(r/3.7 − 4.52/Re · log10(7/Re + r/7)))². For Re 10000
        ' and r 0.00003 this is 1 / (−5.688)² = 0.03091. Squaring makes the sign of the outer
        ' logarithm irrelevant.
        l_poz25.Text = Math.Round(1 / ((2 * (Math.Log10((chrop_poz25.Text / 3.7) - (4.52 / re_poz25.Text) * Math.Log10(7 / re_poz25.Text + (chrop_poz25.Text / 7))))) ^ 2), 5)
    End Sub

    Private Sub re_poz32_TextChanged(sender As Object, e As EventArgs) Handles re_poz32.TextChanged
        l_poz32.Text = Math.Round(1 / ((2 * (Math.Log10((chrop_poz32.Text / 3.7) - (4.52 / re_poz32.Text) * Math.Log10(7 / re_poz32.Text + (chrop_poz32.Text / 7))))) ^ 2), 5)
    End Sub

    Private Sub re_poz40_TextChanged(sender As Object, e As EventArgs) Handles re_poz40.TextChanged
        l_poz40.Text = Math.Round(1 / ((2 * (Math.Log10((chrop_poz40.Text / 3.7) - (4.52 / re_poz40.Text) * Math.Log10(7 / re_poz40.Text + (chrop_poz40.Text / 7))))) ^ 2), 5)
    End Sub

    Private Sub re_poz45_TextChanged(sender As Object, e As EventArgs) Handles re_poz45.TextChanged
        l_poz45.Text = Math.Round(1 / ((2 * (Math.Log10((chrop_poz45.Text / 3.7) - (4.52 / re_poz45.Text) * Math.Log10(7 / re_poz45.Text + (chrop_poz45.Text / 7))))) ^ 2), 5)
    End Sub

    Private Sub re_poz50_TextChanged(sender As Object, e As EventArgs) Handles re_poz50.TextChanged
        l_poz50.Text = Math.Round(1 / ((2 * (Math.Log10((chrop_poz50.Text / 3.7) - (4.52 / re_poz50.Text) * Math.Log10(7 / re_poz50.Text + (chrop_poz50.Text / 7))))) ^ 2), 5)
    End Sub

    Private Sub l_poz25_TextChanged(sender As Object, e As EventArgs) Handles l_poz25.TextChanged
        Dim liczba5 As Double
        ' Loss per metre = factor × opory_glikol_gsr × speed² / (2d); 0.03091 × 1050 × 1.03² /
        ' 0.0704 gives about 489.1.
        liczba5 = Math.Round((l_poz25.Text * Val(opory_glikol_gsr.Text) * przepl_poz25.Text ^ 2) / (2 * sr_wew_poz25.Text), 1)
        opor_poz25.Text = liczba5
    End Sub

    Private Sub l_poz32_TextChanged(sender As Object, e As EventArgs) Handles l_poz32.TextChanged
        Dim liczba5 As Double
        liczba5 = Math.Round((l_poz32.Text * Val(opory_glikol_gsr.Text) * przepl_poz32.Text ^ 2) / (2 * sr_wew_poz32.Text), 1)
        opor_poz32.Text = liczba5
    End Sub

    Private Sub l_poz40_TextChanged(sender As Object, e As EventArgs) Handles l_poz40.TextChanged
        Dim liczba5 As Double
        liczba5 = Math.Round((l_poz40.Text * Val(opory_glikol_gsr.Text) * przepl_poz40.Text ^ 2) / (2 * sr_wew_poz40.Text), 1)
        opor_poz40.Text = liczba5
    End Sub

    Private Sub l_poz45_TextChanged(sender As Object, e As EventArgs) Handles l_poz45.TextChanged
        Dim liczba5 As Double
        liczba5 = Math.Round((l_poz45.Text * Val(opory_glikol_gsr.Text) * przepl_poz45.Text ^ 2) / (2 * sr_wew_poz45.Text), 1)
        opor_poz45.Text = liczba5
    End Sub

    Private Sub l_poz50_TextChanged(sender As Object, e As EventArgs) Handles l_poz50.TextChanged
        Dim liczba5 As Double
        liczba5 = Math.Round((l_poz50.Text * Val(opory_glikol_gsr.Text) * przepl_poz50.Text ^ 2) / (2 * sr_wew_poz50.Text), 1)
        opor_poz50.Text = liczba5
    End Sub

    Private Sub opor_poz25_TextChanged(sender As Object, e As EventArgs) Handles opor_poz25.TextChanged
        ' Every size is recomputed on a flow change, but only the pipe named in sr_rur_poz passes
        ' its loss on. This keeps opor_jedn_poz current whether the pipe choice or its loss
        ' changes first.
        If sr_rur_poz.Text = "25" Then
            opor_jedn_poz.Text = opor_poz25.Text
        End If
    End Sub

    Private Sub opor_poz32_TextChanged(sender As Object, e As EventArgs) Handles opor_poz32.TextChanged
        If sr_rur_poz.Text = "32" Then
            opor_jedn_poz.Text = opor_poz32.Text
        End If
    End Sub
    Private Sub opor_poz40_TextChanged(sender As Object, e As EventArgs) Handles opor_poz40.TextChanged
        If sr_rur_poz.Text = "40" Then
            opor_jedn_poz.Text = opor_poz40.Text
        End If
    End Sub
    Private Sub opor_poz45_TextChanged(sender As Object, e As EventArgs) Handles opor_poz45.TextChanged
        If sr_rur_poz.Text = "45" Then
            opor_jedn_poz.Text = opor_poz45.Text
        End If
    End Sub
    Private Sub opor_poz50_TextChanged(sender As Object, e As EventArgs) Handles opor_poz50.TextChanged
        If sr_rur_poz.Text = "50" Then
            opor_jedn_poz.Text = opor_poz50.Text
        End If
    End Sub

    Private Sub opor_jedn_poz_TextChanged(sender As Object, e As EventArgs) Handles opor_jedn_poz.TextChanged, dl_obiegu_poz.TextChanged
        ' Also runs when the circuit length changes; 96 m × 489.1 gives 46954, shown as "46 954".
        ' Val skips blanks, so the next handler reads the grouped text back as a number.
        opor_poj_petli_poz.Text = Format(Math.Round(Val(dl_obiegu_poz.Text) * Val(opor_jedn_poz.Text), 0), "### ###")
    End Sub

    Private Sub opor_poj_petli_poz_TextChanged(sender As Object, e As EventArgs) Handles opor_poj_petli_poz.TextChanged, opory_miejsc_poz.TextChanged
        ' The circuit's loss plus the local resistances in percent, in Pa and then in m H2O.
        opor_kolektora_pa_poz.Text = Format(Math.Round(Val(opor_poj_petli_poz.Text) * (1 + Val(opory_miejsc_poz.Text) / 100), 0), "### ###")
        ' Pa is divided by 10000 for m H2O; 46954 with 10 % local resistances gives 51649 Pa and
        ' 5.1649 m.
        opor_kolektora_mh2_poz.Text = Val(opor_kolektora_pa_poz.Text) / 10000
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        ' Steps the local-resistance percentage by one; Val reads blank text as 0, so the first
        ' press from empty gives 1.
        opory_miejsc_poz.Text = Val(opory_miejsc_poz.Text) + 1
    End Sub
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        opory_miejsc_poz.Text = Val(opory_miejsc_poz.Text) - 1
    End Sub

    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        ' Steps opor_miejsc, which is a different field from the opory_miejsc_poz that the
        ' collector total reads.
        opor_miejsc.Text = Val(opor_miejsc.Text) - 1
    End Sub

    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        opor_miejsc.Text = Val(opor_miejsc.Text) + 1
    End Sub
End Class
