''' <summary>
''' Tests the basic-data calculations of the main window. Building area times the power and energy
''' indicators gives the heating load and yearly demand. Hot water and extra power add to the
''' heating total. The pump's power and COP split into a ground part and an electric part, which
''' also feed the printout. A missing or non-numeric COP leaves earlier results untouched.
''' </summary>
Public Class BasicDataTests

    ' 150 m² × 50 W/m² = 7.5 kW; 9 kW with COP 4 gives 6.75 kW from the ground and 2.25 kW of electricity.
    <Fact>
    Public Sub BuildingAndHeatPumpButtonsComputeTheLoads()
        Using f = OpenMainWindow()
            ' 150 m² × 50 W/m² = 7500 W, shown as 7.5 kW. 150 × 100 gives 15000 kWh per year.
            f.pow_budynku.Text = "150" : f.wskaz_na_moc.Text = "50" : f.wskaz_na_ener.Text = "100"
            Click(f.Button1)
            Assert.Equal("7.5", f.norm_obc.Text)
            Assert.Equal("15000", f.zapotrz_rok.Text)
            f.cop_podst.Text = "4"
            ' Typing the COP recalculates without a click. Heating stays 7.5, and cooling is 7.5 ×
            ' (4 − 1) / 4 = 5.625, shown as 5.62.
            Assert.Equal(7.5D, CDec(f.calk_moc_grz.Text))
            Assert.Equal("5.62", f.calk_moc_chl.Text)
            f.moc_pompy.Text = "9"
            Click(f.Button3)
            ' 9 × 3/4 = 6.75 kW comes from the ground and is copied to the resistance page. 9 / 4
            ' = 2.25 kW is electricity.
            Assert.Equal("6.75", f.moc_chl_pompy.Text)
            Assert.Equal("6.75", f.opory_moc_chl.Text)
            Assert.Equal("2.25", f.pobor_en.Text)
            ' 15000 kWh / 9 kW ≈ 1666.7, shown as 1667 hours of work per year.
            Assert.Equal("1667", f.czas_pracy_pompy.Text)
            ' With the own-value box checked, the typed 12000 replaces the computed 15000 in the
            ' total.
            f.check_en1_war_wlas.Checked = True : f.zapotrz_rok_wlasna.Text = "12000"
            Click(f.Button1)
            Assert.Equal("12000", f.zapotrz_razem.Text)
        End Using
    End Sub

    ' 4 persons × 50 l: 4 × 50 × 0.5 / 80 = 1.25, shown as 1.2 kW; 4 × 50 × 365 × 4.19 × 35 / 3600 = 2974 kWh/rok.
    <Fact>
    Public Sub HotWaterAddsToTheHeatingPower()
        Using f = OpenMainWindow()
            f.pow_budynku.Text = "150" : f.wskaz_na_moc.Text = "50"
            Click(f.Button1)
            f.il_cwu.Text = "50" : f.il_osob.Text = "4" : f.temp_cwu.Text = "45" : f.temp_zw.Text = "10"
            Assert.Equal(1.2D, CDec(f.zwieksz_moc_wod.Text))
            Assert.Equal(8.7D, CDec(f.calk_moc_grz.Text))
            Assert.Equal("2974", f.zapotrz_en_rok.Text)
            ' The extra power adds directly to the heating total: 8.7 + 1 = 9.7.
            f.zwieksz_moc_poz.Text = "1"
            Assert.Equal(9.7D, CDec(f.calk_moc_grz.Text))
        End Using
    End Sub

    <Fact>
    Public Sub PrintoutShowsTheProjectAndThePump()
        Using f = OpenMainWindow()
            f.obiekt_klient.Text = "Dom jednorodzinny" : f.opracowal.Text = "Jan Kowalski"
            f.moc_pompy.Text = "9" : f.cop_podst.Text = "4"
            Click(f.Button3)
            ' The printout labels are checked after its tab is selected.
            f.TabControl1.SelectedTab = f.tab_main_wydruk
            Assert.Equal("Dom jednorodzinny", f.wydruk_obiekt.Text)
            Assert.Equal("Jan Kowalski", f.wydruk_opracowal.Text)
            ' The pump power appears as typed. The cooling and electric parts are the values
            ' Button3 computed.
            Assert.Equal("9", f.wydruk_moc_grz.Text)
            Assert.Equal("6.75", f.wydruk_moc_chl.Text)
            Assert.Equal("2.25", f.wydruk_pobor_en.Text)
        End Using
    End Sub

    ' An empty or wrong COP leaves the results; typing COP before any heating power raises nothing.
    <Fact>
    Public Sub EmptyCopLeavesTheOutputs()
        Using f = OpenMainWindow()
            f.cop_podst.Text = "4"
            f.moc_pompy.Text = "9"
            Click(f.Button3)
            ' An empty COP and then an unparsable one must both leave the 6.75 from the first
            ' click.
            f.cop_podst.Text = ""
            Click(f.Button3)
            f.cop_podst.Text = "x"
            Click(f.Button3)
            Assert.Equal("6.75", f.moc_chl_pompy.Text)
            ' cop_pion keeps the last valid COP. calk_moc_chl stays empty because no building load
            ' was computed.
            Assert.Equal("4", f.cop_pion.Text)
            Assert.Equal("", f.calk_moc_chl.Text)
        End Using
    End Sub
End Class
