' Switches the form between two collector layouts when ComboBox1 changes, and keeps a chain of
' totals up to date as text fields change. Selecting index 0 or 1 swaps the matching tab pages in
' and out and enables the matching group box. It then recomputes flows, volumes and sums from
' other controls' text, running Button14's Click handler around the sums. Finally it fills the
' active layout's wydruk_ fields with results and gives every wydruk_ field of the other layout
' one resource string. All state lives in control Text values that are re-parsed on each event, so
' the order in which handlers run decides which value is left.
Imports System.Data.OleDb
Imports System.Data
Imports System.Globalization
Imports MigraDoc
Imports MigraDoc.DocumentObjectModel
Imports MigraDoc.DocumentObjectModel.Tables
Imports MigraDoc.RtfRendering
Imports MigraDoc.DocumentObjectModel.Styles
Imports System.Drawing.Printing
Imports System.Resources
Imports System.Security.Principal
Imports System.Collections.Generic
Imports System.Linq
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Drawing

Partial Public Class IxtaLin
    Inherits System.Windows.Forms.Form


    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

        ' Strings are looked up under the name IxtaLin.Resources in the executing assembly, always
        ' with CurrentUICulture.
        Dim rm As New System.Resources.ResourceManager("IxtaLin.Resources", System.Reflection.Assembly.GetExecutingAssembly)
        Dim rss As ResourceSet = rm.GetResourceSet(My.Application.UICulture, True, True)

        GroupBox6.Enabled = True

        ' These texts are the defaults for index 1 and for any other index, because only case 0
        ' overwrites them.
        info_kolektor.Text = rm.GetString("WyborKolektorInfoPionowy", System.Globalization.CultureInfo.CurrentUICulture)
        opory_kolektor_temp.Text = rm.GetString("WyborKolektorInfoPionowy", System.Globalization.CultureInfo.CurrentUICulture)

        ' The image is chosen by exact culture name, so "pl", "en" and "de" match but a name such
        ' as "en-US" matches none and the previous image stays. Image.FromFile throws if the file
        ' is missing, and there is no Try here, so the rest of the handler would not run.
        If (System.Globalization.CultureInfo.CurrentUICulture.Name = "pl") Then
            wybrany_kolektor_image.Image = Image.FromFile(Application.StartupPath + "/data/horizontal.png")
            PictureBox4.Image = Image.FromFile(Application.StartupPath + "/data/horizontal.png")
        ElseIf (System.Globalization.CultureInfo.CurrentUICulture.Name = "en") Then
            wybrany_kolektor_image.Image = Image.FromFile(Application.StartupPath + "/data/horizontal_EN.png")
            PictureBox4.Image = Image.FromFile(Application.StartupPath + "/data/horizontal_EN.png")
        ElseIf (System.Globalization.CultureInfo.CurrentUICulture.Name = "de") Then
            wybrany_kolektor_image.Image = Image.FromFile(Application.StartupPath + "/data/horizontal_DE.png")
            PictureBox4.Image = Image.FromFile(Application.StartupPath + "/data/horizontal_DE.png")
        End If

        ' SelectedIndex is an Integer compared with the strings "0" and "1" by implicit
        ' conversion; -1 or any index above 1 matches no case.
        Select Case ComboBox1.SelectedIndex
            Case "0"
                GroupBox18.Enabled = True
                GroupBox19.Enabled = False
                check_podzial_instalacji.Checked = False
                check_podzial_instalacji.Enabled = False
                Label6.Visible = False
                tabelka_podzial_instalacji.Visible = False
                info_kolektor.Text = rm.GetString("WyborKolektorInfoPoziomy", System.Globalization.CultureInfo.CurrentUICulture)
                opory_kolektor_temp.Text = rm.GetString("WyborKolektorInfoPoziomy", System.Globalization.CultureInfo.CurrentUICulture)

                If (System.Globalization.CultureInfo.CurrentUICulture.Name = "pl") Then
                    wybrany_kolektor_image.Image = Image.FromFile(Application.StartupPath + "/data/horizontal.png")
                ElseIf (System.Globalization.CultureInfo.CurrentUICulture.Name = "en") Then
                    wybrany_kolektor_image.Image = Image.FromFile(Application.StartupPath + "/data/horizontal_EN.png")
                ElseIf (System.Globalization.CultureInfo.CurrentUICulture.Name = "de") Then
                    wybrany_kolektor_image.Image = Image.FromFile(Application.StartupPath + "/data/horizontal_DE.png")
                End If

                ' Each case removes the other layout's pages and inserts its own at index 1, so
                ' only one layout's pages show; the Contains checks stop a page from being
                ' inserted twice.
                TabControl1.TabPages.Remove(tab_main_pionowy)

                If TabControl1.TabPages.Contains(tab_main_poziomy) = False Then
                    TabControl1.TabPages.Insert(1, tab_main_poziomy)
                End If

                If TabControl2.TabPages.Contains(Tab_pionowy) Then
                    TabControl2.TabPages.Remove(Tab_pionowy)
                End If

                If TabControl2.TabPages.Contains(Tab_poziomy) = False Then
                    TabControl2.TabPages.Insert(1, Tab_poziomy)
                End If

                If TabControl2.TabPages.Contains(Tab_rury) Then
                    TabControl2.TabPages.Remove(Tab_rury)
                End If

                ' PerformClick runs Button14's Click handler right now, before the sums below read
                ' their fields.
                Button14.PerformClick()

                opory_razem_mh2o.Text = Math.Round((Decimal.Parse(opor_podl_mh20.Text) + Decimal.Parse(opor_kolektora_mh2_poz.Text)), 2)
                glikol_razem.Text = Math.Round((Decimal.Parse(glikol_poj.Text) + Decimal.Parse(poj_glikolu_poz.Text)), 0)

                If ((opor_podl_mh20.Text <> "") And (opor_kolektora_mh2_poz.Text <> "") And (glikol_poj.Text <> "") And (poj_glikolu_poz.Text <> "") And (IsNumeric(przeplyw_kgs.Text) = True)) Then
                    ' The text is converted to a number for the comparison, so the flow per
                    ' circuit is only recomputed when that field already holds a positive value.
                    If (przeplyw_kgs_poz.Text > 0) Then
                        ' Total flow divided by the circuit count, for example 0.9 / 3 = 0.3. Val
                        ' turns an empty or zero count into 0, and Double division by 0 gives an
                        ' infinite value rather than an exception.
                        przeplyw_kgs_poz.Text = Math.Round(((Convert.ToDouble(Decimal.Parse(przeplyw_kgs.Text))) / Val(il_obiegow_poz.Text)), 3)
                    End If

                    ' Volume = circuits × circuit length × the per-metre value for the chosen pipe
                    ' size. For example, 4 × 100 × 0.33 = 132. A size other than 25, 32, 40 or 45
                    ' leaves poj_glikolu_poz unchanged.
                    If (sr_rur_poz.Text = "25") Then
                        poj_glikolu_poz.Text = Val(il_obiegow_poz.Text) * Val(dl_obiegu_poz.Text) * glikol_poz25.Text
                    ElseIf (sr_rur_poz.Text = "32") Then
                        poj_glikolu_poz.Text = Val(il_obiegow_poz.Text) * Val(dl_obiegu_poz.Text) * glikol_poz32.Text
                    ElseIf (sr_rur_poz.Text = "40") Then
                        poj_glikolu_poz.Text = Val(il_obiegow_poz.Text) * Val(dl_obiegu_poz.Text) * glikol_poz40.Text
                    ElseIf (sr_rur_poz.Text = "45") Then
                        poj_glikolu_poz.Text = Val(il_obiegow_poz.Text) * Val(dl_obiegu_poz.Text) * glikol_poz45.Text
                    End If

                End If

                ' The first checked size wins. If none is checked, opor_jedn keeps its old text.
                If wybor_sr25.Checked = True Then
                    opor_jedn.Text = opor_25.Text
                ElseIf wybor_sr32.Checked = True Then
                    opor_jedn.Text = opor_32.Text
                ElseIf wybor_sr40.Checked = True Then
                    opor_jedn.Text = opor_40.Text
                ElseIf wybor_sr45.Checked = True Then
                    opor_jedn.Text = opor_45.Text
                ElseIf wybor_sr50.Checked = True Then
                    opor_jedn.Text = opor_50.Text
                ElseIf wybor_sr63.Checked = True Then
                    opor_jedn.Text = opor_63.Text
                ElseIf wybor_sr75.Checked = True Then
                    opor_jedn.Text = opor_75.Text
                ElseIf wybor_sr90.Checked = True Then
                    opor_jedn.Text = opor_90.Text
                ElseIf wybor_sr110.Checked = True Then
                    opor_jedn.Text = opor_110.Text
                ElseIf wybor_sr125.Checked = True Then
                    opor_jedn.Text = opor_125.Text
                ElseIf wybor_sr140.Checked = True Then
                    opor_jedn.Text = opor_140.Text
                ElseIf wybor_sr160.Checked = True Then
                    opor_jedn.Text = opor_160.Text
                ElseIf wybor_sr180.Checked = True Then
                    opor_jedn.Text = opor_180.Text
                ElseIf wybor_sr200.Checked = True Then
                    opor_jedn.Text = opor_200.Text
                End If

                ' Only three radio buttons are checked here. The volume is only written when the
                ' per-metre field is not empty, because multiplying by an empty string would fail
                ' to convert.
                If RadioButton9.Checked = True Then
                    opor_jedn_rury.Text = opor40_rury.Text
                    If String.IsNullOrEmpty(glikol_rury40.Text) = False Then
                        poj_glikolu_rury.Text = Val(dl_rur_rozejsc.Text) * glikol_rury40.Text
                    End If
                ElseIf RadioButton12.Checked = True Then
                    opor_jedn_rury.Text = opor45_rury.Text
                    If String.IsNullOrEmpty(glikol_rury45.Text) = False Then
                        poj_glikolu_rury.Text = Val(dl_rur_rozejsc.Text) * glikol_rury45.Text
                    End If
                ElseIf RadioButton10.Checked = True Then
                    opor_jedn_rury.Text = opor50_rury.Text
                    If String.IsNullOrEmpty(glikol_rury50.Text) = False Then
                        poj_glikolu_rury.Text = Val(dl_rur_rozejsc.Text) * glikol_rury50.Text
                    End If
                End If

                ' Inner diameter = (outer − 2 × wall) / 1000. For example, (25 − 2 × 2.3) / 1000 =
                ' 0.0204.
                sr_wew_poz25.Text = ((sr_zew_poz25.Text) - (2 * Val(gr_poz1_25.Text))) / 1000

                If Val(przeplyw_kgs_poz.Text) > 0 Then
                    ' Flow divided by (π d² / 4 × the opory_glikol_gsr value). With flow 0.3, d
                    ' 0.0204 and 1000, the area is 0.000326851, the product is 0.326851 and the
                    ' result is 0.918, rounded to 0.92. A zero in opory_glikol_gsr gives an
                    ' infinite Double, which overflows when stored in the Decimal.
                    Dim przepl As Decimal = Math.Round((przeplyw_kgs_poz.Text / ((3.14159 * ((sr_wew_poz25.Text * sr_wew_poz25.Text) / 4) * Val(opory_glikol_gsr.Text)))), 2)

                    przepl_poz25.Text = przepl
                End If

                If ((opor_podl_mh20.Text <> "") And (opor_kolektora_mh2_poz.Text <> "") And (glikol_poj.Text <> "") And (poj_glikolu_poz.Text <> "")) Then

                    opory_razem_mh2o.Text = Math.Round((Decimal.Parse(opor_podl_mh20.Text) + Decimal.Parse(opor_kolektora_mh2_poz.Text)), 2)
                    glikol_razem.Text = Math.Round((Decimal.Parse(glikol_poj.Text) + Decimal.Parse(poj_glikolu_poz.Text)), 0)
                End If

                ' The second click runs after the recomputed flow, volume and sums are in place.
                Button14.PerformClick()

                wydruk_calk_moc_chl_poz.Text = calk_moc_chl.Text

                ' Each soil radio copies its own pair of labels. The RadioButton2 branch instead
                ' sets dl_obiegu_poz and leaves the soil fields as they were.
                If RadioButton5.Checked = True Then
                    wydruk_pow_kolektora_poz.Text = pow_przewodow_poz.Text
                    wydruk_rodzaj_gruntu_poz.Text = grunt_suchy_poz.Text
                    wydruk_przyj_wyd_gruntu_poz.Text = grunt_suchy_radio_poz.Text
                ElseIf RadioButton4.Checked = True Then
                    wydruk_pow_kolektora_poz.Text = pow_przewodow_poz.Text
                    wydruk_rodzaj_gruntu_poz.Text = grunt_wilgotny_poz.Text
                    wydruk_przyj_wyd_gruntu_poz.Text = grunt_spoisty_radio_poz.Text
                ElseIf RadioButton3.Checked = True Then
                    wydruk_pow_kolektora_poz.Text = pow_przewodow_poz.Text
                    wydruk_rodzaj_gruntu_poz.Text = grunt_wodonosny_poz.Text
                    wydruk_przyj_wyd_gruntu_poz.Text = grunt_wodonosny_radio_poz.Text
                ElseIf RadioButton2.Checked = True Then
                    wydruk_pow_kolektora_poz.Text = pow_przewodow_poz.Text
                    dl_obiegu_poz.Text = wynik_obieg_m_poz_war_wlas.Text
                End If
                ' RadioButton6 selects the 40 spacing control, RadioButton11 selects the 45 one,
                ' and anything else selects the 32 one.
                wydruk_rozst_prow_przewodow_poz.Text = Val(If(RadioButton6.Checked, rozstaw_poz40, If(RadioButton11.Checked, rozstaw_poz45, rozstaw_poz32)))
                wydruk_calk_dl_przew_poz.Text = calk_dl_sol_poz.Text
                wydruk_il_obiegow_poz.Text = wynik_obieg_sol_poz.Text
                wydruk_dl_poj_obiegu_poz.Text = wynik_obieg_m_poz.Text
                wydruk_rodzaj_rury_poz.Text = ComboBox3.SelectedItem
                wydruk_sr_rury_poz.Text = sr_rur_poz.Text + "x" + sr_rur_poz_gr.Text

                wydruk_calk_moc_chl_pion.Text = rm.GetString("WydrukWybranyKolektorPoziomy", System.Globalization.CultureInfo.CurrentUICulture)
                wydruk_rodzaj_gruntu_pion.Text = rm.GetString("WydrukWybranyKolektorPoziomy", System.Globalization.CultureInfo.CurrentUICulture)
                wydruk_wyd_gruntu_pion.Text = rm.GetString("WydrukWybranyKolektorPoziomy", System.Globalization.CultureInfo.CurrentUICulture)
                wydruk_calk_gleb_odwiert_pion.Text = rm.GetString("WydrukWybranyKolektorPoziomy", System.Globalization.CultureInfo.CurrentUICulture)
                wydruk_przyj_il_odwiert_pion.Text = rm.GetString("WydrukWybranyKolektorPoziomy", System.Globalization.CultureInfo.CurrentUICulture)
                wydruk_gleb_pojedynczy_odwiert_pion.Text = rm.GetString("WydrukWybranyKolektorPoziomy", System.Globalization.CultureInfo.CurrentUICulture)
                wydruk_wielk_rozdz_pion.Text = rm.GetString("WydrukWybranyKolektorPoziomy", System.Globalization.CultureInfo.CurrentUICulture)
                wydruk_rodzaj_rury_pion.Text = rm.GetString("WydrukWybranyKolektorPoziomy", System.Globalization.CultureInfo.CurrentUICulture)
                wydruk_il_ururka_pion.Text = rm.GetString("WydrukWybranyKolektorPoziomy", System.Globalization.CultureInfo.CurrentUICulture)
                wydruk_sr_rury_pion.Text = rm.GetString("WydrukWybranyKolektorPoziomy", System.Globalization.CultureInfo.CurrentUICulture)
                wydruk_rodzaj_rury_rozdz.Text = rm.GetString("WydrukWybranyKolektorPoziomy", System.Globalization.CultureInfo.CurrentUICulture)
                wydruk_sr_rury_rozdz.Text = rm.GetString("WydrukWybranyKolektorPoziomy", System.Globalization.CultureInfo.CurrentUICulture)
                wydruk_dl_rur_rozejsc_rozdz.Text = rm.GetString("WydrukWybranyKolektorPoziomy", System.Globalization.CultureInfo.CurrentUICulture)

            Case "1"
                GroupBox18.Enabled = False
                GroupBox19.Enabled = True

                TabControl1.TabPages.Remove(tab_main_poziomy)

                If TabControl1.TabPages.Contains(tab_main_pionowy) = False Then
                    TabControl1.TabPages.Insert(1, tab_main_pionowy)
                End If

                If TabControl2.TabPages.Contains(Tab_poziomy) Then
                    TabControl2.TabPages.Remove(Tab_poziomy)
                End If

                If TabControl2.TabPages.Contains(Tab_pionowy) = False Then
                    TabControl2.TabPages.Insert(1, Tab_pionowy)
                End If

                ' Tab_rury goes to index 2 so that it follows Tab_pionowy at index 1.
                If TabControl2.TabPages.Contains(Tab_rury) = False Then
                    TabControl2.TabPages.Insert(2, Tab_rury)
                End If

                Button14.PerformClick()


                ' The split option becomes available only once a combo_glikol item is selected.
                ' Case 0 unchecks and disables it again.
                If combo_glikol.SelectedIndex <> -1 Then
                    check_podzial_instalacji.Enabled = True
                End If

                opor_kolektor_mh2o_pion.Text = "0"
                opor_rury_mh2o.Text = "0"

                If (IsNumeric(opor_jedna_ururka_pion.Text) = True) Then
                    ' The text is divided by 10000, so 25000 becomes 2.5.
                    opor_kolektor_mh2o_pion.Text = opor_jedna_ururka_pion.Text / 10000
                End If

                ' opor_podl_mh20 must still hold a number, or Decimal.Parse throws and the handler
                ' stops here.
                opory_razem_mh2o.Text = Math.Round((Decimal.Parse(opor_podl_mh20.Text) + Decimal.Parse(opor_kolektor_mh2o_pion.Text) + Decimal.Parse(opor_rury_mh2o.Text)), 2)
                ' The volume sum is skipped while glikol_pion is not numeric, but glikol_poj and
                ' poj_glikolu_rury must still parse.
                If (IsNumeric(glikol_pion.Text) = True) Then
                    glikol_razem.Text = Math.Round((Decimal.Parse(glikol_poj.Text) + Decimal.Parse(glikol_pion.Text) + Decimal.Parse(poj_glikolu_rury.Text)), 0)
                End If

                Button14.PerformClick()

                wydruk_calk_moc_chl_pion.Text = calk_moc_chl.Text
                ' Each soil radio copies its own labels and then applies the same depth rule. A
                ' non-empty value other than "0" in przyjeto_do_obl overrides the computed depth
                ' and enables GroupBox16. The total is that depth × count, for example 90 × 3 =
                ' 270. Otherwise the computed gleb_obiegow and gleb_odwiertu are used, and
                ' GroupBox16 is left as it was.
                If radio_zle.Checked = True Then
                    wydruk_rodzaj_gruntu_pion.Text = grunt_suchy_sedyment.Text
                    wydruk_wyd_gruntu_pion.Text = grunt_zle_pion.Text

                    If (przyjeto_do_obl.Text.Length > 0 And przyjeto_do_obl.Text <> "0") Then
                        gleb_odwiertu_pion.Text = przyjeto_do_obl.Text
                        wydruk_gleb_pojedynczy_odwiert_pion.Text = przyjeto_do_obl.Text
                        wydruk_calk_gleb_odwiert_pion.Text = Val(przyjeto_do_obl.Text) * Val(ile_obiegow.Text)
                        GroupBox16.Enabled = True
                    Else
                        gleb_odwiertu_pion.Text = gleb_obiegow.Text
                        wydruk_gleb_pojedynczy_odwiert_pion.Text = gleb_obiegow.Text
                        wydruk_calk_gleb_odwiert_pion.Text = gleb_odwiertu.Text
                    End If

                ElseIf radio_norm.Checked = True Then
                    wydruk_rodzaj_gruntu_pion.Text = grunt_woda_sedyment.Text
                    wydruk_wyd_gruntu_pion.Text = grunt_norm_pion.Text
                    If (przyjeto_do_obl.Text.Length > 0 And przyjeto_do_obl.Text <> "0") Then
                        gleb_odwiertu_pion.Text = przyjeto_do_obl.Text
                        wydruk_gleb_pojedynczy_odwiert_pion.Text = przyjeto_do_obl.Text
                        wydruk_calk_gleb_odwiert_pion.Text = Val(przyjeto_do_obl.Text) * Val(ile_obiegow.Text)
                        GroupBox16.Enabled = True
                    Else
                        gleb_odwiertu_pion.Text = gleb_obiegow.Text
                        wydruk_gleb_pojedynczy_odwiert_pion.Text = gleb_obiegow.Text
                        wydruk_calk_gleb_odwiert_pion.Text = gleb_odwiertu.Text
                    End If
                ElseIf radio_sr.Checked = True Then
                    wydruk_rodzaj_gruntu_pion.Text = grunt_norm_sedyment.Text
                    wydruk_wyd_gruntu_pion.Text = grunt_sr_pion.Text
                    If (przyjeto_do_obl.Text.Length > 0 And przyjeto_do_obl.Text <> "0") Then
                        gleb_odwiertu_pion.Text = przyjeto_do_obl.Text
                        wydruk_gleb_pojedynczy_odwiert_pion.Text = przyjeto_do_obl.Text
                        wydruk_calk_gleb_odwiert_pion.Text = Val(przyjeto_do_obl.Text) * Val(ile_obiegow.Text)
                        GroupBox16.Enabled = True
                    Else
                        gleb_odwiertu_pion.Text = gleb_obiegow.Text
                        wydruk_gleb_pojedynczy_odwiert_pion.Text = gleb_obiegow.Text
                        wydruk_calk_gleb_odwiert_pion.Text = gleb_odwiertu.Text
                    End If
                ElseIf RadioButton1.Checked = True Then
                    wydruk_rodzaj_gruntu_pion.Text = Label46.Text
                    wydruk_wyd_gruntu_pion.Text = wart_wlas.Text
                    If (przyjeto_do_obl.Text.Length > 0 And przyjeto_do_obl.Text <> "0") Then
                        gleb_odwiertu_pion.Text = przyjeto_do_obl.Text
                        wydruk_gleb_pojedynczy_odwiert_pion.Text = przyjeto_do_obl.Text
                        wydruk_calk_gleb_odwiert_pion.Text = Val(przyjeto_do_obl.Text) * Val(ile_obiegow.Text)
                        GroupBox16.Enabled = True
                    Else
                        gleb_odwiertu_pion.Text = gleb_obiegow.Text
                        wydruk_gleb_pojedynczy_odwiert_pion.Text = gleb_obiegow.Text
                        wydruk_calk_gleb_odwiert_pion.Text = gleb_odwiertu.Text
                    End If
                End If

                ' The depth rule runs once more after the soil choice, so the depth fields are set
                ' even when no soil radio is checked. Text such as "0.0" is not equal to "0", so
                ' it counts as given, and Val makes its total 0.
                If (przyjeto_do_obl.Text.Length > 0 And przyjeto_do_obl.Text <> "0") Then
                    gleb_odwiertu_pion.Text = przyjeto_do_obl.Text
                    wydruk_gleb_pojedynczy_odwiert_pion.Text = przyjeto_do_obl.Text
                    wydruk_calk_gleb_odwiert_pion.Text = Val(przyjeto_do_obl.Text) * Val(ile_obiegow.Text)
                    GroupBox16.Enabled = True
                Else
                    gleb_odwiertu_pion.Text = gleb_obiegow.Text
                    wydruk_gleb_pojedynczy_odwiert_pion.Text = gleb_obiegow.Text
                    wydruk_calk_gleb_odwiert_pion.Text = gleb_odwiertu.Text
                End If

                wydruk_przyj_il_odwiert_pion.Text = ile_obiegow.Text
                ' The size field also takes the circuit count.
                wydruk_wielk_rozdz_pion.Text = ile_obiegow.Text
                wydruk_rodzaj_rury_pion.Text = ComboBox4.SelectedItem
                wydruk_il_ururka_pion.Text = il_ururka_pion.Text
                wydruk_sr_rury_pion.Text = sr_rur_pion.Text + "x" + sr_rur_pion_gr.Text
                wydruk_rodzaj_rury_rozdz.Text = ComboBox5.SelectedItem
                wydruk_sr_rury_rozdz.Text = sr_rury_rozejsc.Text
                wydruk_dl_rur_rozejsc_rozdz.Text = dl_rur_rozejsc.Text

                ' The fields of the index-0 layout all get one resource string while index 1 is
                ' active.
                wydruk_calk_moc_chl_poz.Text = rm.GetString("WydrukWybranyKolektorPionowy", System.Globalization.CultureInfo.CurrentUICulture)
                wydruk_rodzaj_gruntu_poz.Text = rm.GetString("WydrukWybranyKolektorPionowy", System.Globalization.CultureInfo.CurrentUICulture)
                wydruk_przyj_wyd_gruntu_poz.Text = rm.GetString("WydrukWybranyKolektorPionowy", System.Globalization.CultureInfo.CurrentUICulture)
                wydruk_pow_kolektora_poz.Text = rm.GetString("WydrukWybranyKolektorPionowy", System.Globalization.CultureInfo.CurrentUICulture)
                wydruk_rozst_prow_przewodow_poz.Text = rm.GetString("WydrukWybranyKolektorPionowy", System.Globalization.CultureInfo.CurrentUICulture)
                wydruk_calk_dl_przew_poz.Text = rm.GetString("WydrukWybranyKolektorPionowy", System.Globalization.CultureInfo.CurrentUICulture)
                wydruk_il_obiegow_poz.Text = rm.GetString("WydrukWybranyKolektorPionowy", System.Globalization.CultureInfo.CurrentUICulture)
                wydruk_dl_poj_obiegu_poz.Text = rm.GetString("WydrukWybranyKolektorPionowy", System.Globalization.CultureInfo.CurrentUICulture)
                wydruk_rodzaj_rury_poz.Text = rm.GetString("WydrukWybranyKolektorPionowy", System.Globalization.CultureInfo.CurrentUICulture)
                wydruk_sr_rury_poz.Text = rm.GetString("WydrukWybranyKolektorPionowy", System.Globalization.CultureInfo.CurrentUICulture)

        End Select
    End Sub

    ''' <summary>
    ''' The pump text is mirrored into two other fields on every change.
    ''' </summary>
    Private Sub moc_chl_pompy_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles moc_chl_pompy.TextChanged
        opory_moc_chl.Text = moc_chl_pompy.Text
        wydruk_moc_chl.Text = moc_chl_pompy.Text
    End Sub

    ''' <summary>
    ''' Fires when either the amount or the count of people changes.
    ''' </summary>
    Private Sub ilosc_cwu_label_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ilosc_cwu_label.TextChanged, liczba_os_cwu.TextChanged

        Try
            ' Value = people × (amount × 0.5) / 80, rounded to one decimal place. For 4 people and
            ' 50, this is 4 × 25 / 80 = 1.25; Math.Round on a Double rounds half to even, so the
            ' result is 1.2. If anything fails, the Catch keeps both fields unchanged.
            Dim zwieksz_moc_wod_db As Decimal = Math.Round(((Val(liczba_os_cwu.Text) * (Val(ilosc_cwu_label.Text) * 0.5)) / 80), 1)

            ' The formatted text goes to zwieksz_moc_wod, whose change raises both handlers below.
            ' The unformatted Decimal text goes to zwieksz_moc_wod_poz.
            zwieksz_moc_wod.Text = Format(zwieksz_moc_wod_db, "# ##0.0")
            zwieksz_moc_wod_poz.Text = zwieksz_moc_wod_db.ToString
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Any of the three inputs changing rebuilds the total heating power in calk_moc_grz.
    ''' </summary>
    Private Sub zwieksz_moc_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles zwieksz_moc.TextChanged, norm_obc.TextChanged, zwieksz_moc_wod.TextChanged

        ' The extra power may be typed with a decimal comma, which is read as the point; Val then
        ' decides whether the extra power is added at all.
        Dim moc As String = Replace(zwieksz_moc.Text, ",", ".")
        If Val(moc) > 0 Then
            Try
                ' norm_obc is converted with the current culture, while Val reads a point as the
                ' decimal separator and stops at the first character it cannot read. For example,
                ' 10 + 1.5 + 1.2 = 12.7.
                Dim wynik As Decimal = Math.Round(Convert.ToDecimal(norm_obc.Text) + Val(moc) + Val(zwieksz_moc_wod.Text), 1)

                calk_moc_grz.Text = Format(wynik, "# ##0.0")
            Catch ex As Exception

            End Try
        Else
            ' A zero, empty or unreadable extra power leaves only the base plus the water part.
            Try
                Dim wynik As Decimal = Math.Round(Convert.ToDecimal(norm_obc.Text) + Val(zwieksz_moc_wod.Text), 1)

                calk_moc_grz.Text = Format(wynik, "# ##0.0")
            Catch ex As Exception

            End Try
        End If
        ' This copy runs even after a caught failure, so it repeats whatever calk_moc_grz held
        ' before.
        calk_moc_grz_poz.Text = calk_moc_grz.Text
        opory_moc_chl.Text = moc_chl_pompy.Text
    End Sub

    ''' <summary>
    ''' This handler also listens to zwieksz_moc_wod.TextChanged, as does the one above, so the
    ''' total left in calk_moc_grz is whichever handler writes last.
    ''' </summary>
    Private Sub zwieksz_moc_wod_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles zwieksz_moc_wod.TextChanged
        Try
            ' Unlike the handler above, all three parts here go through Convert.ToDecimal. A value
            ' that the current culture cannot read makes the Catch leave calk_moc_grz unchanged.
            Dim wynik As Decimal = Math.Round(Convert.ToDecimal(norm_obc.Text) + Convert.ToDecimal(Dc(zwieksz_moc.Text)) + Convert.ToDecimal(zwieksz_moc_wod.Text), 1)

            calk_moc_grz.Text = Format(wynik, "# ##0.0")
        Catch ex As Exception

        End Try
        ' Copied outside the Try, so the second field always ends up matching calk_moc_grz.
        calk_moc_grz_poz.Text = calk_moc_grz.Text

    End Sub

End Class
