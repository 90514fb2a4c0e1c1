' Keeps the calculation totals and the printout page of the form in step with the user's inputs,
' opens product PDF sheets, and draws some controls itself. The two resistance handlers sum the
' parts chosen by ComboBox1's index. They derive the other pressure units, copy the results into
' wydruk_ labels, then call the poj_glikolu_inne and opory_inne_mh2o handlers directly, so those
' run after these totals are written. Selecting the printout tab first runs Button14's Click
' handler and then copies the input fields onto the printout. The CheckBox pair and the link
' labels read localized strings and paths chosen by the current UI culture.
Imports Microsoft.VisualBasic.PowerPacks
Imports System.Drawing.Printing
Imports System
Imports System.Globalization
Imports System.IO.Ports
Imports print = System.Drawing.Printing
Imports GTX.Interop.Windows.Shell
Imports GTX.MVVM
Imports GTX.MVVM.External
Imports GTX.Interop.Windows
Imports GTX.Interop

Partial Public Class IxtaLin
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' DoubleBuffered is a protected Control property, so a subclass is needed to switch it on for
    ''' a panel.
    ''' </summary>
    Public Class DoubleBufferedPanel
        Inherits Panel

        Public Sub New()
            DoubleBuffered = True
        End Sub
    End Class

    ''' <summary>
    ''' Bit flags meant to be combined with Or; the names and values match the Win32 PRF_ drawing
    ''' flags used with WM_PRINT.
    ''' </summary>
    Private Enum EDrawingOptions
        PRF_CHECKVISIBLE = &H1
        PRF_NONCLIENT = &H2
        PRF_CLIENT = &H4
        PRF_ERASEBKGND = &H8
        PRF_CHILDREN = &H10
        PRF_OWNED = &H20
    End Enum

    Private Sub opory_razem_mh2o_TextChanged(sender As Object, e As EventArgs) Handles opory_razem_mh2o.TextChanged
        ' Each line parses the text it reads with the current culture. kPa is taken from the
        ' already rounded Pa text: 1.5 gives 14709.975, rounded to 14709.98 Pa, then 14.71 kPa and
        ' 1500 in opory_razem_mbar.
        opory_razem_pa.Text = Math.Round(CDbl(opory_razem_mh2o.Text) * 9806.65, 2)
        opory_razem_kpa.Text = Math.Round(CDbl(opory_razem_pa.Text) / 1000, 2)
        opory_razem_mbar.Text = Math.Round(CDbl(opory_razem_mh2o.Text) * 1000, 0)

    End Sub

    ''' <summary>
    ''' Handles the tab control's SelectedIndexChanged despite its name, so it runs on every tab
    ''' switch but acts only when the printout page becomes the selected one.
    ''' </summary>
    Private Sub tab_main_wydruk_Click(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged

        If TabControl1.SelectedTab Is tab_main_wydruk Then


            ' Runs Button14's Click handler, so the summary is refreshed before the date and
            ' glycol type are copied onto it. PerformClick would do nothing here, as Button14's
            ' page is hidden once this page is shown.
            Button14_Click(Button14, EventArgs.Empty)
            ' Assigning a Date to Text converts it to a string in the current culture's short date
            ' format.
            data_wydruku.Text = Date.Today
            wydruk_rodzaj_glikolu.Text = combo_glikol.Text
            wydruk_obiekt.Text = obiekt_klient.Text
            wydruk_opracowal.Text = opracowal.Text
            wydruk_zapotrz_moc_grz.Text = zapotrzebowanie.Text
            wydruk_zapotrz_en_rok.Text = zapotrz_rok.Text
            wydruk_zapotrz_en_cwu.Text = zapotrz_en_rok.Text
            wydruk_zapotrz_rok_razem.Text = zapotrz_razem.Text
            wydruk_il_osob.Text = il_osob.Text
            wydruk_il_cwu.Text = il_cwu.Text
            wydruk_temp_cwu.Text = temp_cwu.Text
            wydruk_temp_zw.Text = temp_zw.Text
            wydruk_moc_grz.Text = moc_pompy.Text
            wydruk_cop.Text = cop_podst.Text
            wydruk_pobor_en.Text = pobor_en.Text
            wydruk_czas_pracy_pompy.Text = czas_pracy_pompy.Text
            wydruk_dl_przew_dobieg.Text = dlugosc_przew.Text
            wydruk_rodzaj_rury.Text = ComboBox2.Text

        End If

    End Sub

    Private Sub opor_podl_mh20_TextChanged(sender As Object, e As EventArgs) Handles opor_podl_mh20.TextChanged

        ' The resource manager is built on each change, so the strings come from the culture
        ' active at that moment.
        Dim rm As New System.Resources.ResourceManager("IxtaLin.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        Dim rs = rm.GetResourceSet(My.Application.UICulture, True, True)

        ' A balloon shows on every text change, once through the shared Show on sprawdz_sr90 and
        ' once more on opor_75 through a new instance with explicit colours and timings.
        BalloonHelp.Show(sprawdz_sr90, rm.GetString("WybierzSrednice", System.Globalization.CultureInfo.CurrentUICulture), rm.GetString("Uwaga", System.Globalization.CultureInfo.CurrentUICulture), BalloonHelp.BalloonIcon.ShowInformation)

        Dim bloon As New BalloonHelp
        bloon.Show(opor_75, rm.GetString("WybierzSrednice", System.Globalization.CultureInfo.CurrentUICulture), rm.GetString("Uwaga", System.Globalization.CultureInfo.CurrentUICulture), bloon.TipBackColour, bloon.TipTextColour, BalloonHelp.BalloonIcon.ShowInformation, 5000, 500, 500, True, True, True, True, False)
        bloon = Nothing

        ' The extra resistance in opory_inne_mh2o stays; the totals with it are refreshed at the end.
        ' Index 0 sums only the _poz fields. The fields used only by the other branch are zeroed
        ' so the printout carries no stale values.
        If ComboBox1.SelectedIndex = 0 Then

            ' Index 0 has no vertical parts, so their volume fields are forced to "0" before any
            ' summing.
            glikol_pion.Text = "0"
            poj_glikolu_rury.Text = "0"

            ' All inputs must be non-empty; otherwise the totals keep their previous values, while
            ' the unit conversions below still run from them.
            If opor_podl_mh20.Text <> "" And opor_kolektora_mh2_poz.Text <> "" And glikol_poj.Text <> "" And poj_glikolu_poz.Text <> "" Then

                ' Decimal.Parse follows the current culture, and Math.Round rounds halves to even:
                ' 0.8 + 1.25 gives 2.05.
                opory_razem_mh2o.Text = Math.Round(Decimal.Parse(opor_podl_mh20.Text) + Decimal.Parse(opor_kolektora_mh2_poz.Text), 2)
                ' Volume is rounded to whole units with halves to even, so 12.5 + 2 = 14.5 prints
                ' 14, while 12.5 + 3.5 gives 16.
                glikol_razem.Text = Math.Round(Decimal.Parse(glikol_poj.Text) + Decimal.Parse(poj_glikolu_poz.Text), 0)

            End If

        Else

            ' The other branch has no horizontal collector volume, so it is zeroed before the
            ' vertical sums.
            poj_glikolu_poz.Text = "0"

            If opor_podl_mh20.Text <> "" And opor_kolektor_mh2o_pion.Text <> "" And opor_rury_mh2o.Text <> "" And glikol_poj.Text <> "" And glikol_pion.Text <> "" And poj_glikolu_rury.Text <> "" Then

                opory_razem_mh2o.Text = Math.Round(Decimal.Parse(opor_podl_mh20.Text) + Decimal.Parse(opor_kolektor_mh2o_pion.Text) + Decimal.Parse(opor_rury_mh2o.Text), 2)
                glikol_razem.Text = Math.Round(Decimal.Parse(glikol_poj.Text) + Decimal.Parse(glikol_pion.Text) + Decimal.Parse(poj_glikolu_rury.Text), 0)

            End If


        End If

        If opory_razem_mh2o.Text <> "" Then
            opory_razem_pa.Text = Math.Round(CDbl(opory_razem_mh2o.Text) * 9806.65, 2)
        End If

        If opory_razem_pa.Text <> "" Then
            opory_razem_kpa.Text = Math.Round(CDbl(opory_razem_pa.Text) / 1000, 2)
        End If


        If opory_razem_mh2o.Text <> "" Then
            opory_razem_mbar.Text = Math.Round(CDbl(opory_razem_mh2o.Text) * 1000, 0)
        End If

        ' No rounding here: 1.2 becomes 1200.
        If przeplyw_m3.Text <> "" Then
            przeplyw_razem.Text = CDbl(przeplyw_m3.Text) * 1000
        End If

        ' Called after przeplyw_razem is set but before the printout copies.
        poj_glikolu_inne_TextChanged(poj_glikolu_inne, EventArgs.Empty)

        wydruk_przeplyw_l.Text = przeplyw_razem.Text
        If przeplyw_razem.Text <> "" Then
            ' Per minute from the hourly figure: 1200 / 60 = 20.
            wydruk_przeplyw_l_min.Text = Math.Round(CDbl(przeplyw_razem.Text) / 60, 2)
        End If
        wydruk_mh2o.Text = opory_razem_mh2o.Text
        wydruk_pa.Text = opory_razem_pa.Text
        wydruk_kpa.Text = opory_razem_kpa.Text
        ' Runs last, after the printout copies above, and so it sees the freshly written totals.
        opory_inne_mh2o_TextChanged(opory_inne_mh2o, EventArgs.Empty)

    End Sub

    ''' <summary>
    ''' Same body as opor_podl_mh20_TextChanged, so changes to the totals logic must be made in both.
    ''' </summary>
    Private Sub opor_kolektora_mh2_poz_TextChanged(sender As Object, e As EventArgs) Handles opor_kolektora_mh2_poz.TextChanged

        ' Unlike opor_podl_mh20_TextChanged it shows no balloons and does not build a resource
        ' manager.
        If ComboBox1.SelectedIndex = 0 Then

            glikol_pion.Text = "0"
            poj_glikolu_rury.Text = "0"

            If opor_podl_mh20.Text <> "" And opor_kolektora_mh2_poz.Text <> "" And glikol_poj.Text <> "" And poj_glikolu_poz.Text <> "" Then

                opory_razem_mh2o.Text = Math.Round(Decimal.Parse(opor_podl_mh20.Text) + Decimal.Parse(opor_kolektora_mh2_poz.Text), 2)
                glikol_razem.Text = Math.Round(Decimal.Parse(glikol_poj.Text) + Decimal.Parse(poj_glikolu_poz.Text), 0)

            End If

        Else

            poj_glikolu_poz.Text = "0"

            If opor_podl_mh20.Text <> "" And opor_kolektor_mh2o_pion.Text <> "" And opor_rury_mh2o.Text <> "" And glikol_poj.Text <> "" And glikol_pion.Text <> "" And poj_glikolu_rury.Text <> "" Then

                opory_razem_mh2o.Text = Math.Round(Decimal.Parse(opor_podl_mh20.Text) + Decimal.Parse(opor_kolektor_mh2o_pion.Text) + Decimal.Parse(opor_rury_mh2o.Text), 2)
                glikol_razem.Text = Math.Round(Decimal.Parse(glikol_poj.Text) + Decimal.Parse(glikol_pion.Text) + Decimal.Parse(poj_glikolu_rury.Text), 0)

            End If


        End If

        If opory_razem_mh2o.Text <> "" Then
            opory_razem_pa.Text = Math.Round(CDbl(opory_razem_mh2o.Text) * 9806.65, 2)
        End If

        If opory_razem_pa.Text <> "" Then
            opory_razem_kpa.Text = Math.Round(CDbl(opory_razem_pa.Text) / 1000, 2)
        End If


        If opory_razem_mh2o.Text <> "" Then
            opory_razem_mbar.Text = Math.Round(CDbl(opory_razem_mh2o.Text) * 1000, 0)
        End If

        If przeplyw_m3.Text <> "" Then
            przeplyw_razem.Text = CDbl(przeplyw_m3.Text) * 1000
        End If

        poj_glikolu_inne_TextChanged(poj_glikolu_inne, EventArgs.Empty)

        wydruk_przeplyw_l.Text = przeplyw_razem.Text
        If przeplyw_razem.Text <> "" Then
            wydruk_przeplyw_l_min.Text = Math.Round(CDbl(przeplyw_razem.Text) / 60, 2)
        End If
        wydruk_mh2o.Text = opory_razem_mh2o.Text
        wydruk_pa.Text = opory_razem_pa.Text
        wydruk_kpa.Text = opory_razem_kpa.Text
        opory_inne_mh2o_TextChanged(opory_inne_mh2o, EventArgs.Empty)

    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        ' The match is exact on the culture name, so a specific culture such as "pl-PL" matches
        ' none of the branches and nothing opens. The "de" branch opens the English file.
        If CultureInfo.CurrentUICulture.Name = "pl" Then

            Try
                ' Process.Start on a document path opens it with the shell's associated program.
                ' Any exception, such as a missing file or no associated viewer, shows the
                ' adobe_info form instead.
                System.Diagnostics.Process.Start(Application.StartupPath & "\docs\pl\zalrobex_sondy pionowe turbo_kartaA4.pdf")
            Catch ex As Exception
                adobe_info.Show()
            End Try
        ElseIf CultureInfo.CurrentUICulture.Name = "en" Then

            Try
                System.Diagnostics.Process.Start(Application.StartupPath & "\docs\en\product_turbo_all_UK_print.pdf")
            Catch ex As Exception
                adobe_info.Show()
            End Try


        ElseIf CultureInfo.CurrentUICulture.Name = "de" Then

            Try
                System.Diagnostics.Process.Start(Application.StartupPath & "\docs\en\product_turbo_all_UK_print.pdf")
            Catch ex As Exception
                adobe_info.Show()
            End Try

        End If



    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        If CultureInfo.CurrentUICulture.Name = "pl" Then

            Try
                ' Same culture routing as LinkLabel1; the en and de branches share one English
                ' file.
                System.Diagnostics.Process.Start(Application.StartupPath & "\docs\pl\zalrobex_sondy pionowe_kartaA4.pdf")
            Catch ex As Exception
                adobe_info.Show()
            End Try
        ElseIf CultureInfo.CurrentUICulture.Name = "en" Then

            Try
                System.Diagnostics.Process.Start(Application.StartupPath & "\docs\en\product_borehole_collector_UK_print.pdf")
            Catch ex As Exception
                adobe_info.Show()
            End Try


        ElseIf CultureInfo.CurrentUICulture.Name = "de" Then

            Try
                System.Diagnostics.Process.Start(Application.StartupPath & "\docs\en\product_borehole_collector_UK_print.pdf")
            Catch ex As Exception
                adobe_info.Show()
            End Try

        End If

    End Sub

    Private Sub tab_main_dane_podst_Click(sender As Object, e As EventArgs) Handles tab_main_dane_podst.Click


    End Sub

    Private Sub LinkLabel5_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        If CultureInfo.CurrentUICulture.Name = "pl" Then

            Try
                ' Only the Polish branch has its own sheet; en and de open the same English file
                ' as LinkLabel2.
                System.Diagnostics.Process.Start(Application.StartupPath & "\docs\pl\zalrobex_rury cisnieniowe_kartaA4.pdf")
            Catch ex As Exception
                adobe_info.Show()
            End Try
        ElseIf CultureInfo.CurrentUICulture.Name = "en" Then

            Try
                System.Diagnostics.Process.Start(Application.StartupPath & "\docs\en\product_borehole_collector_UK_print.pdf")
            Catch ex As Exception
                adobe_info.Show()
            End Try


        ElseIf CultureInfo.CurrentUICulture.Name = "de" Then

            Try
                System.Diagnostics.Process.Start(Application.StartupPath & "\docs\en\product_borehole_collector_UK_print.pdf")
            Catch ex As Exception
                adobe_info.Show()
            End Try

        End If
    End Sub


    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        ' Checking one box disables the other, so at most one of the pair can be checked; clearing
        ' it re-enables the other.
        If CheckBox1.Checked Then

            CheckBox2.Enabled = False

        Else

            CheckBox2.Enabled = True
        End If

        Dim rm As New System.Resources.ResourceManager("IxtaLin.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        Dim rs = rm.GetResourceSet(My.Application.UICulture, True, True)

        ' The printed pipe type follows the box while it is checked; cleared, it prints none.
        wydruk_typ_rury_rozejsc.Text = If(CheckBox1.Checked, rm.GetString("TypRuryPre", System.Globalization.CultureInfo.CurrentUICulture), "")


    End Sub

    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked Then

            CheckBox1.Enabled = False

        Else

            CheckBox1.Enabled = True
        End If

        Dim rm As New System.Resources.ResourceManager("IxtaLin.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        Dim rs = rm.GetResourceSet(My.Application.UICulture, True, True)

        ' Both boxes write to the same printout field, so clearing either one empties it even
        ' though its partner may have set it before.
        wydruk_typ_rury_rozejsc.Text = If(CheckBox2.Checked, rm.GetString("TypRuryNie", System.Globalization.CultureInfo.CurrentUICulture), "")

    End Sub
    ' The tab controls and ComboBox1 are owner-drawn (DrawMode in the designer): each tab or item shows its text.
    Private Sub OwnerDraw_DrawItem(sender As Object, e As DrawItemEventArgs) Handles TabControl1.DrawItem, TabControl2.DrawItem, ComboBox1.DrawItem
        ' A ComboBox raises DrawItem with index -1 when it has no item to draw, which would fail
        ' the Items lookup.
        If e.Index < 0 Then Exit Sub
        e.DrawBackground()
        ' The sender must be a TabControl or a ComboBox; the CType for any other control would
        ' throw.
        Dim text As String = If(TypeOf sender Is TabControl, CType(sender, TabControl).TabPages(e.Index).Text, CType(sender, ComboBox).Items(e.Index).ToString())
        ' Text is left-aligned and vertically centred in the item bounds; no focus rectangle is
        ' drawn.
        TextRenderer.DrawText(e.Graphics, text, e.Font, e.Bounds, e.ForeColor, TextFormatFlags.VerticalCenter)
    End Sub
End Class
