''' <summary>
''' Tests the ground collector sizing. For a vertical collector, cooling power divided by the soil's
''' W/m rate gives the total borehole depth, which is then split over circuits with a warning when
''' too few boreholes are used. For a horizontal collector, the W/m² rate gives an area, and the
''' pipe spacing turns that area into a length split into circuits. The results feed the resistance
''' pages and the printout.
''' </summary>
Public Class CollectorTests

    ' 6 kW at 50 W/m → 120 m; 2 boreholes → 60 m each, on "Opory" and the printout.
    <Fact>
    Public Sub VerticalCollectorFromSoilAndCoolingPower()
        Using f = OpenMainWindow()
            f.ComboBox1.SelectedIndex = 1
            ' Medium soil (radio_sr) gives 6000 W / 50 W/m = 120 m in total.
            f.calk_moc_chl.Text = "6"
            f.radio_sr.Checked = True
            Click(f.Button4)
            Assert.Equal("120", f.gleb_odwiertu.Text)
            f.ile_obiegow.Text = "2"
            Click(f.Button5)
            ' 120 m over 2 circuits = 60 m each, with no undersizing warning.
            Assert.Equal("60", f.gleb_obiegow.Text)
            Assert.Equal("2", f.wynik_pary.Text)
            Assert.False(f.niedowym.Visible)
            ' The depth per borehole is copied to the resistance page and the printout.
            Assert.Equal("60", f.gleb_odwiertu_pion.Text)
            Assert.Equal("120", f.wydruk_calk_gleb_odwiert_pion.Text)
            Assert.Equal("60", f.wydruk_gleb_pojedynczy_odwiert_pion.Text)
        End Using
    End Sub

    ' 120 m with boreholes of at most 50 m needs 3; 2 of them leave 20 m undersized.
    <Fact>
    Public Sub TooFewBoreholesAtTheAcceptedDepthAreUndersized()
        Using f = OpenMainWindow()
            f.ComboBox1.SelectedIndex = 1
            f.TabControl1.SelectedTab = f.tab_main_pionowy
            f.calk_moc_chl.Text = "6"
            f.radio_sr.Checked = True
            Click(f.Button4)
            ' An accepted depth of 50 m means 120 / 50 = 2.4, rounded up to 3 boreholes.
            f.przyjeto_do_obl.Text = "50"
            f.ile_obiegow.Text = "2"
            Click(f.Button5)
            Assert.Equal("3", f.ile_odwiertow.Text)
            Assert.True(f.niedowym.Visible)
            ' 2 × 50 = 100 m covers 20 m less than the 120 m needed, and both the value and its
            ' label appear.
            Assert.Equal("20", f.niedowym.Text)
            Assert.True(f.Label39.Visible)
            f.ile_obiegow.Text = "3"
            Click(f.Button5)
            ' With 3 circuits both warnings are hidden again.
            Assert.False(f.niedowym.Visible Or f.Label39.Visible)
        End Using
    End Sub

    ' 6 kW at 25 W/m² → 240 m²; Ø40 at 0.5 m → 480 m in 5 circuits of 96 m.
    <Fact>
    Public Sub HorizontalCollectorFromSoilAndSpacing()
        Using f = OpenWithGlycol(0)
            f.calk_moc_chl.Text = "6"
            f.RadioButton4.Checked = True
            ' 6000 W / 25 W/m² = 240 m².
            Click(f.Button6)
            Assert.Equal("240", f.pow_przewodow_poz.Text)
            f.RadioButton6.Checked = True
            f.wybor_rozstaw_poz40.SelectedIndex = 0
            Click(f.Button7)
            ' Ø40 at the first spacing (0.5 m): 240 / 0.5 = 480 m, split into 5 circuits of 96 m.
            Assert.Equal("480", f.calk_dl_sol_poz.Text)
            Assert.Equal("5", f.wynik_obieg_sol_poz.Text)
            Assert.Equal("96", f.wynik_obieg_m_poz.Text)
            Assert.Equal("5", f.il_obiegow_poz.Text)
            Assert.Equal("96", f.dl_obiegu_poz.Text)
            ' The per-circuit flow is the main flow divided by the 5 circuits.
            Assert.Equal(Math.Round(CDbl(f.przeplyw_kgs.Text) / 5, 3), CDbl(f.przeplyw_kgs_poz.Text))
            Assert.Equal(f.opor_poz40.Text, f.opor_jedn_poz.Text)
            ' The loop resistance is 96 m × the Ø40 unit resistance. The display uses spaces as
            ' thousands separators, so they are removed before comparing.
            Assert.Equal(Math.Round(96 * CDbl(f.opor_poz40.Text)), CDbl(f.opor_poj_petli_poz.Text.Replace(" ", "")))
            Assert.Equal("240", f.wydruk_pow_kolektora_poz.Text)
            Assert.Equal("0.5", f.wydruk_rozst_prow_przewodow_poz.Text)
            Assert.Equal("480", f.wydruk_calk_dl_przew_poz.Text)
            Assert.Equal("5", f.wydruk_il_obiegow_poz.Text)
            Assert.Equal("96", f.wydruk_dl_poj_obiegu_poz.Text)
            Assert.Equal("40x3.7", f.wydruk_sr_rury_poz.Text)
            f.TabControl1.SelectedTab = f.tab_main_poziomy
            ' The recommended-spacings group stays hidden until its button is clicked.
            Assert.False(f.GroupBox31.Visible)
            Click(f.zalecane_rozstawy_poz)
            Assert.True(f.GroupBox31.Visible)
        End Using
    End Sub

    ' An own circuit length of 150 m splits 480 m into 4 circuits of 120 m.
    <Fact>
    Public Sub OwnCircuitLengthLimitsTheCircuits()
        Using f = OpenMainWindow()
            f.ComboBox1.SelectedIndex = 0
            f.calk_moc_chl.Text = "6"
            f.RadioButton4.Checked = True
            Click(f.Button6)
            f.RadioButton7.Checked = True
            f.wybor_rozstaw_poz32.SelectedIndex = 0
            f.check_wynik_obieg_m_poz_war_wlas.Checked = True
            ' With at most 150 m per circuit, 480 / 150 = 3.2 rounds up to 4 circuits, and 480 / 4
            ' = 120 m each.
            f.wynik_obieg_m_poz_war_wlas.Text = "150"
            Click(f.Button7)
            Assert.Equal("4", f.wynik_obieg_sol_poz.Text)
            Assert.Equal("120", f.wynik_obieg_m_poz.Text)
        End Using
    End Sub
End Class
