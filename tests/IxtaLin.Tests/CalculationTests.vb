''' <summary>
''' Tests the main window's pipe and resistance calculations. The brine flow follows from the
''' cooling power, the glycol's properties and a 3 K difference. Each pipe size then gets a
''' velocity, a Reynolds number, a unit resistance and a coloured recommendation. The collector type
''' decides which pages and printout fields apply. Splitting the installation divides power and flow
''' by the share of boreholes. Button14 sums resistances and volumes, adds the user's extras and
''' feeds the printout.
''' </summary>
Public Class CalculationTests

    <Fact>
    Public Sub ExtraPowerAndCopGiveHeatingAndCoolingPower()
        Using f = OpenMainWindow()
            f.pow_budynku.Text = "160" : f.wskaz_na_moc.Text = "50"
            Click(f.Button1)
            f.cop_podst.Text = "4"
            f.zwieksz_moc.Text = "2"
            ' 160 × 50 = 8 kW plus 2 kW extra gives 10 kW. With COP 4, cooling is 10 × 3/4 = 7.5.
            Assert.Equal(10D, CDec(f.calk_moc_grz.Text))
            ' The heating total is mirrored to the horizontal page.
            Assert.Equal(f.calk_moc_grz.Text, f.calk_moc_grz_poz.Text)
            Assert.Equal("7.5", f.calk_moc_chl.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Button2ClearsHotWaterInputs()
        Using f = OpenMainWindow()
            f.il_osob.Text = "4" : f.il_cwu.Text = "50" : f.temp_cwu.Text = "45" : f.temp_zw.Text = "10"
            ' Button2 empties all four hot-water inputs at once.
            Click(f.Button2)
            Assert.Equal("", f.il_osob.Text & f.il_cwu.Text & f.temp_cwu.Text & f.temp_zw.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CollectorTypeShowsItsPagesAndPrintout()
        Using f = OpenMainWindow()
            f.RadioButton7.Checked = True : f.wybor_sr_ururka_pion32.Checked = True
            ' Index 0 is the horizontal collector. It shows its own tab, removes the vertical one,
            ' and writes "n/d" into the vertical printout fields. Index 1 does the reverse.
            f.ComboBox1.SelectedIndex = 0
            Assert.Contains(f.tab_main_poziomy, f.TabControl1.TabPages.Cast(Of TabPage))
            Assert.DoesNotContain(f.tab_main_pionowy, f.TabControl1.TabPages.Cast(Of TabPage))
            Assert.Equal("n/d (kolektor poziomy)", f.wydruk_calk_moc_chl_pion.Text)
            ' The pipe size chosen with RadioButton7 goes into the horizontal printout field. The
            ' vertical 32 choice appears once index 1 is selected.
            Assert.Equal("32x2.9", f.wydruk_sr_rury_poz.Text)
            f.ComboBox1.SelectedIndex = 1
            Assert.Contains(f.tab_main_pionowy, f.TabControl1.TabPages.Cast(Of TabPage))
            Assert.DoesNotContain(f.tab_main_poziomy, f.TabControl1.TabPages.Cast(Of TabPage))
            Assert.Equal("n/d (kolektor pionowy)", f.wydruk_sr_rury_poz.Text)
            Assert.Equal("32x2.9", f.wydruk_sr_rury_pion.Text)
        End Using
    End Sub

    ' The duty of 7.5 kW with 3.84 kJ/(kg K) and 3 K gives 0.651 kg/s through the main pipe.
    <Fact>
    Public Sub MainPipeTableAndChosenSize()
        ' Vertical collector, 7.5 kW, glycol index 4.
        Using f = OpenWithGlycol(1, 4)
            f.check_podzial_instalacji.Checked = True
            ' Switching the split on and then off makes the whole-installation flow be
            ' recalculated.
            f.check_podzial_instalacji.Checked = False
            ' 7.5 / (3.84 × 3) ≈ 0.651 kg/s.
            Assert.Equal("0.651", f.przeplyw_kgs.Text)
            Assert.Equal("0.0262", f.sr_wew32.Text)
            Assert.Equal("1.17", f.pr_przepl32.Text)
            ' Re = velocity × inner diameter / 0.0000058, the same factor the velocity-band test
            ' uses: 1.17 × 0.0262 / 0.0000058 ≈ 5285.
            Assert.Equal("5285", f.re32.Text)
            Assert.Equal("0.1636", f.sr_wew200.Text)
            Assert.Equal("0.03", f.pr_przepl200.Text)
            Assert.True(CDbl(f.opor_200.Text) > 0)
            ' 1.17 m/s lies in a red band for the 32 pipe.
            Assert.Equal(Color.Red, f.sprawdz_sr32.BackColor)
            f.dlugosc_przew.Text = "100"
            f.wybor_sr32.Checked = True
            Assert.Equal("32x2.9", f.wybrana_sr_rur.Text)
            Assert.Equal(f.opor_32.Text, f.opor_jedn.Text)
            ' With 100 m of line, π × 0.0262² / 4 × 100 ≈ 0.0539 m³, about 54 l.
            Assert.Equal("54", f.glikol_poj.Text)
        End Using
    End Sub

    <Theory>
    <InlineData("0.5", "Zalecana", "Green")>
    <InlineData("0.8", "Dopuszczalna", "Orange")>
    <InlineData("0.2", "Za duża", "Red")>
    <InlineData("1.2", "Niezalecana", "Red")>
    Public Sub VelocityBandsGiveTheRecommendation(ByVal velocity As String, ByVal advice As String, ByVal colour As String)
        Using f = OpenMainWindow()
            ' Glycol index 4 sets the factor used in the Reynolds number.
            f.combo_glikol.SelectedIndex = 4
            ' Typing a velocity recolours its check label directly, with no button click. Too slow
            ' (0.2) counts as an oversized pipe, and too fast (1.2) is not recommended.
            f.pr_przepl90.Text = velocity
            Assert.Equal(advice, f.sprawdz_sr90.Text)
            Assert.Equal(Color.FromName(colour), f.sprawdz_sr90.BackColor)
            ' 0.0736 plays for the 90 pipe the role that 0.0262 plays for the 32 pipe.
            Assert.Equal(Math.Round(0.0736 * CDbl(velocity) / 0.0000058), CDbl(f.re90.Text))
        End Using
    End Sub

    ' 0.651 kg/s over 4 circuits; 32x2.9 at 100 m per circuit.
    <Fact>
    Public Sub HorizontalCircuitsAndLocalResistances()
        Using f = OpenMainWindow()
            f.RadioButton7.Checked = True : f.il_obiegow_poz.Text = "4" : f.dl_obiegu_poz.Text = "100"
            f.ComboBox1.SelectedIndex = 0
            f.moc_chl_pompy.Text = "7.5"
            f.combo_glikol.SelectedIndex = 4
            ' 0.651 kg/s over 4 circuits = 0.16275, shown as 0.163.
            Assert.Equal("0.163", f.przeplyw_kgs_poz.Text)
            ' Each circuit carries a quarter of the flow, so the 32 pipe's 1.17 m/s becomes about
            ' 0.29.
            Assert.Equal("0.29", f.przepl_poz32.Text)
            Assert.Equal("0.12", f.przepl_poz50.Text)
            Assert.Equal(f.opor_poz32.Text, f.opor_jedn_poz.Text)
            Assert.Equal("93.6", f.opor_poz32.Text)
            ' 93.6 per metre × 100 m = 9360, shown with a space as the thousands separator.
            Assert.Equal("9 360", f.opor_poj_petli_poz.Text)
            ' Two clicks up and one down leave a local-resistance count of 1.
            Click(f.Button12) : Click(f.Button12) : Click(f.Button13)
            Assert.Equal("1", f.opory_miejsc_poz.Text)
        End Using
    End Sub

    <Fact>
    Public Sub VerticalRiserPipes()
        Using f = OpenWithGlycol(1, 4)
            f.RadioButton9.Checked = True
            f.sr_odl_odw_rury.Text = "10"
            ' An average distance of 10 gives 40 m of riser pipe and 33.2 of glycol.
            Assert.Equal("40", f.dl_rur_rozejsc.Text)
            Assert.Equal("33.2", f.poj_glikolu_rury.Text)
            f.max_odl_odw_rury.Text = "20"
            f.RadioButton10.Checked = True
            Assert.Equal("50x4.6", f.sr_rury_rozejsc.Text)
            ' The largest distance, 20, sets the resistance of the farthest riser for the 50 pipe.
            Assert.Equal("1516", f.opor_rury_najniek.Text)
            Assert.Equal("52.4", f.poj_glikolu_rury.Text)
            ' A different size takes over its own unit resistance.
            f.RadioButton12.Checked = True
            Assert.Equal("45x4.1", f.sr_rury_rozejsc.Text)
            Assert.Equal(f.opor45_rury.Text, f.opor_jedn_rury.Text)
            f.sr_odl_odw_rury.Text = ""
            ' An empty distance yields a volume of 0 rather than an error.
            Assert.Equal("0", f.poj_glikolu_rury.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SplitInstallationOnAndOff()
        Using f = OpenMainWindow()
            f.ComboBox1.SelectedIndex = 1
            f.moc_chl_pompy.Text = "7.5"
            f.ile_obiegow.Text = "4"
            f.combo_glikol.SelectedIndex = 4
            f.check_podzial_instalacji.Checked = True
            f.check_podzial_instalacji.Checked = False
            ' Switching the split on copies the circuit count as the borehole count.
            Assert.Equal("4", f.podzial_il_odwiertow.Text)
            Assert.Equal("0.651", f.przeplyw_kgs.Text)
            f.check_podzial_instalacji.Checked = True
            f.RadioButton10.Checked = True
            f.podzial_oblicz_dla_il_odwiertow.Text = "2"
            Assert.Equal("2", f.podzial_udzial_pompy.Text)
            ' Computing for 2 of 4 boreholes gives a share of 2. The power is 7.5 / 2 = 3.75,
            ' shown as 3.8, and the flow is 0.651 / 2 ≈ 0.33.
            Assert.Equal("3.8", f.opory_moc_dz_po_podziale.Text)
            Assert.Equal("0.33", f.przeplyw_kgs.Text)
            ' The per-U-tube flow is about a quarter of the split flow.
            Assert.Equal("0.082", f.przeplyw_ururka_pion.Text)
            f.check_podzial_instalacji.Checked = False
            ' Switching the split off restores the whole-installation flow and borehole count.
            Assert.Equal("0.651", f.przeplyw_kgs.Text)
            Assert.Equal("4", f.il_odwiertow_pion.Text)
            ' No circuit count: the flow stays that of the whole installation.
            f.ile_obiegow.Text = ""
            f.check_podzial_instalacji.Checked = True
            f.podzial_oblicz_dla_il_odwiertow.Text = ""
            f.check_podzial_instalacji.Checked = False
            Assert.Equal("0.651", f.przeplyw_kgs.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TotalsWithExtraResistanceAndVolume()
        Using f = OpenWithGlycol(1, 4)
            f.RadioButton10.Checked = True
            f.sr_odl_odw_rury.Text = "10"
            f.max_odl_odw_rury.Text = "20"
            Click(f.Button14)
            Dim total As Decimal = CDec(f.opory_razem_mh2o.Text)
            ' The farthest riser's 1516 appears here as 0.1516.
            Assert.Equal("0.1516", f.opor_rury_mh2o.Text)
            ' Pa = mH2O × 9806.65, rounded to two places.
            Assert.Equal(Math.Round(total * 9806.65D, 2), CDec(f.opory_razem_pa.Text))
            ' The extra is typed with a decimal comma and is still added as 1.5.
            f.opory_inne_mh2o.Text = "1,5"
            Assert.Equal(total + 1.5D, CDec(f.opory_razem_mh2o_z_inne.Text))
            ' mbar is the mH2O total × 1000, rounded.
            Assert.Equal(Math.Round((total + 1.5D) * 1000), CDec(f.opory_razem_mbar.Text))
            f.poj_glikolu_inne.Text = "2,5"
            Assert.Equal(CDec(f.glikol_razem.Text) + 2.5D, CDec(f.glikol_razem_z_inne.Text))
            ' Recalculating keeps both extras, and the printout shows the totals with them.
            Click(f.Button14)
            ' Button20 switches to the printout tab and fills it.
            Click(f.Button20)
            Assert.Same(f.tab_main_wydruk, f.TabControl1.SelectedTab)
            Assert.Equal(total + 1.5D, CDec(f.wydruk_mh2o_inne.Text))
            Assert.Equal(CDec(f.opory_razem_pa_z_inne.Text), CDec(f.wydruk_pa_inne.Text))
            ' The Pa total with extras sits in column 2 of its table.
            Assert.Equal(2, f.TableLayoutPanel28.GetColumn(f.wydruk_pa_inne))
            Assert.Equal(CDec(f.glikol_razem.Text) + 2.5D, CDec(f.wydruk_ile_glikolu.Text))
        End Using
    End Sub

    <Fact>
    Public Sub PrintedPipeTypeFollowsTheCheckBoxes()
        Using f = OpenMainWindow()
            f.CheckBox2.Checked = True
            ' Each pipe-type box sets the printed text and disables the other box, so only one can
            ' be checked.
            Assert.Equal("Rury bez preizolacji", f.wydruk_typ_rury_rozejsc.Text)
            Assert.False(f.CheckBox1.Enabled)
            f.CheckBox2.Checked = False
            f.CheckBox1.Checked = True
            Assert.Equal("Rury preizolowane", f.wydruk_typ_rury_rozejsc.Text)
            Assert.False(f.CheckBox2.Enabled)
        End Using
    End Sub
End Class
