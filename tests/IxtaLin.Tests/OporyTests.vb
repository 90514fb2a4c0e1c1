' Ethylene glycol 30 % (1048 kg/m³, 3.65 kJ/(kg K), 0.0000036 m²/s) with a 7.5 kW source.
Public Class OporyTests

    ''' <summary>
    ''' Glycol 1 must give its density, heat capacity and 0.685 kg/s, which agrees with 7.5 / (3.65
    ''' × 3), plus a finite velocity, Reynolds, l and loss cell for every pipe size.
    ''' </summary>
    <Fact>
    Public Sub GlycolGivesItsDataFlowAndNumbersInTheMainTable()
        Using f = OpenWithGlycol(1)
            Assert.Equal("1048", f.opory_glikol_gsr.Text)
            Assert.Equal("3.65", f.opory_glikol_ciep.Text)
            Assert.Equal("0.685", f.przeplyw_kgs.Text)
            For Each size In {25, 32, 40, 45, 50, 63, 75, 90, 110, 125, 140, 160, 180, 200}
                For Each column In {"pr_przepl", "re", "l", "opor_"}
                    ' Each cell is found among nested controls by column prefix and size; CDbl
                    ' fails the test on text that is not a number.
                    Dim value As Double = CDbl(f.Controls.Find(column & size, True)(0).Text)
                    Assert.False(Double.IsNaN(value) Or Double.IsInfinity(value), column & size)
                Next
            Next
        End Using
    End Sub

    <Fact>
    Public Sub FlowFollowsPowerAndTemperatureDifference()
        Using f = OpenWithGlycol(1)
            f.moc_chl_pompy.Text = "15"
            ' 15 / (3.65 × 3) ≈ 1.37 and, with a difference of 5, 15 / (3.65 × 5) ≈ 0.822; a
            ' return of -2 and mean of 0.5 agree with a supply of 3.
            Assert.Equal("1.37", f.przeplyw_kgs.Text)
            f.opory_roznica_temp.Value = 5
            Assert.Equal("0.822", f.przeplyw_kgs.Text)
            Assert.Equal("-2", f.opory_temp_powrot.Text)
            Assert.Equal("0.5", f.opory_temp_sr.Text)
        End Using
    End Sub

    ' 32 mm, 20 m and 10 % of local resistances; the printout takes the length and pipe type.
    <Fact>
    Public Sub MainLineLossWithLocalResistances()
        Using f = OpenWithGlycol(1)
            f.wybor_sr32.Checked = True
            f.dlugosc_przew.Text = "20"
            f.opor_miejsc.Text = "9"
            ' Starting from 9, the three clicks must leave 10 %, the share used in the loss below.
            Click(f.Button19) : Click(f.Button19) : Click(f.Button18)
            Assert.Equal("10", f.opor_miejsc.Text)
            ' 936.4 Pa/m × 20 m = 18 728 Pa; 10 % more is 20 600.8, rounded to 20 601, and / 10
            ' 000 gives 2.0601 m of water.
            Assert.Equal("936.4", f.opor_jedn.Text)
            Assert.Equal("18 728", f.opor_poj_petli.Text)
            Assert.Equal("20 601", f.opor_podl_rozdzielacz.Text)
            Assert.Equal("2.0601", f.opor_podl_mh20.Text)
            f.ComboBox2.SelectedIndex = 0
            f.TabControl1.SelectedTab = f.tab_main_wydruk
            Assert.Equal("20", f.wydruk_dl_przew_dobieg.Text)
            Assert.Equal("PE 100 SDR 11", f.wydruk_rodzaj_rury.Text)
            Assert.Equal(f.opory_razem_mh2o.Text, f.wydruk_mh2o.Text)
            Assert.Equal(Math.Round(CDec(f.opor_podl_mh20.Text) + CDec(f.opor_kolektor_mh2o_pion.Text) + CDec(f.opor_rury_mh2o.Text), 2), CDec(f.opory_razem_mh2o.Text))
        End Using
    End Sub

    ' 0.685 kg/s over 2 boreholes with 2 U-tubes 32x2.9 each, risers 50x4.6 (chosen before their length) of 40 m, up to 20 m away.
    <Fact>
    Public Sub VerticalUTubeAndRiserReynoldsAndUnitLoss()
        Using f = OpenMainWindow()
            f.przyjeto_do_obl.Text = "100"
            f.ComboBox1.SelectedIndex = 1
            f.moc_chl_pompy.Text = "7.5"
            ' Sizes are picked before the glycol and distances, so the expected values show they
            ' are recomputed on later changes.
            f.wybor_sr_ururka_pion32.Checked = True
            f.RadioButton10.Checked = True
            f.combo_glikol.SelectedIndex = 1
            f.sr_odl_odw_rury.Text = "10"
            f.max_odl_odw_rury.Text = "20"
            Assert.Equal("0.3", f.pr_przepl_pion32.Text)
            ' 2183 agrees with 0.3 m/s × 0.0262 m bore / 0.0000036 m²/s, and 0.3 with 0.685 / 1048
            ' m³/s shared by 4 tubes of that bore.
            Assert.Equal("2183", f.re_pion32.Text)
            Assert.Equal("86.1", f.opor_pion32.Text)
            Assert.Equal(f.opor_pion32.Text, f.opor_ururka_pion.Text)
            Assert.Equal("1.722", f.opor_kolektor_mh2o_pion.Text)
            ' 2833 agrees with half the flow in each 40.8 mm riser bore (0.25 m/s); 35.4 Pa/m × 40
            ' m / 10 000 = 0.1416, and 1.722 + 0.1416 rounds to 1.86.
            Assert.Equal("2833", f.re_rury50.Text)
            Assert.Equal("35.4", f.opor50_rury.Text)
            Assert.Equal("0.1416", f.opor_rury_mh2o.Text)
            Assert.Equal("1.86", f.opory_razem_mh2o.Text)
            f.TabControl1.SelectedTab = f.tab_main_wydruk
            Assert.Equal("1.86", f.wydruk_mh2o.Text)
        End Using
    End Sub

    ' Boreholes sized, then the 40 mm U-tube, and 45 mm risers before their 10 m to 2 boreholes: 40 m × 1.06 l/m.
    <Fact>
    Public Sub UTubeAndRiserChosenAfterTheSizingReachTotalAndPrintout()
        Using f = OpenWithGlycol(1)
            f.calk_moc_chl.Text = "6" : f.radio_sr.Checked = True
            Click(f.Button4)
            f.ile_obiegow.Text = "2"
            Click(f.Button5)
            f.wybor_sr_ururka_pion40.Checked = True
            f.RadioButton12.Checked = True
            f.sr_odl_odw_rury.Text = "10"
            Assert.Equal("40 3.7", f.sr_rur_pion.Text & " " & f.sr_rur_pion_gr.Text)
            ' 40 m × 1.06 l/m = 42.4 l; the total adds it to the other two volumes, rounded to
            ' whole litres.
            Assert.Equal(42.4D, CDec(f.poj_glikolu_rury.Text))
            Assert.Equal(Math.Round(CDec(f.glikol_poj.Text) + CDec(f.glikol_pion.Text) + 42.4D, 0), CDec(f.glikol_razem.Text))
            f.TabControl1.SelectedTab = f.tab_main_wydruk
            Assert.Equal("40x3.7", f.wydruk_sr_rury_pion.Text)
            Assert.Equal(f.glikol_razem.Text, f.wydruk_ile_glikolu.Text)
        End Using
    End Sub

    ' 4 circuits of 100 m of 32x2.9 and 10 % of local resistances.
    <Fact>
    Public Sub HorizontalCircuitsLossInMetresOfWater()
        Using f = OpenMainWindow()
            f.RadioButton7.Checked = True : f.il_obiegow_poz.Text = "4" : f.dl_obiegu_poz.Text = "100"
            f.ComboBox1.SelectedIndex = 0
            f.moc_chl_pompy.Text = "7.5"
            f.combo_glikol.SelectedIndex = 1
            f.opory_miejsc_poz.Text = "10"
            ' 8 610 Pa agrees with 86.1 Pa/m × 100 m; 10 % more gives 9 471 Pa, 0.9471 m, shown as
            ' 0.95 in the total.
            Assert.Equal("8 610", f.opor_poj_petli_poz.Text)
            Assert.Equal("9 471", f.opor_kolektora_pa_poz.Text)
            Assert.Equal("0.9471", f.opor_kolektora_mh2_poz.Text)
            Assert.Equal("0.95", f.opory_razem_mh2o.Text)
        End Using
    End Sub
End Class
