Partial Class IxtaLin
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.cop_podst = New System.Windows.Forms.TextBox()
        Me.moc_chl_pompy = New System.Windows.Forms.TextBox()
        Me.pobor_en = New System.Windows.Forms.TextBox()
        Me.czas_pracy_pompy = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.czas_pracy_info = New System.Windows.Forms.TextBox()
        Me.czas_pracy_info1 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.moc_pompy = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.info_kolektor = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.zapotrz_razem = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.zapotrz_en_rok = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.temp_zw = New System.Windows.Forms.TextBox()
        Me.temp_cwu = New System.Windows.Forms.TextBox()
        Me.il_cwu = New System.Windows.Forms.TextBox()
        Me.il_osob = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.zapotrz_rok = New System.Windows.Forms.Label()
        Me.zapotrzebowanie = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label2007 = New System.Windows.Forms.Label()
        Me.Label2003 = New System.Windows.Forms.Label()
        Me.Label2005 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label2006 = New System.Windows.Forms.Label()
        Me.Label2004 = New System.Windows.Forms.Label()
        Me.Label2002 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.wskaz_na_ener = New System.Windows.Forms.TextBox()
        Me.wskaz_na_moc = New System.Windows.Forms.TextBox()
        Me.pow_budynku = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.obiekt_klient = New System.Windows.Forms.TextBox()
        Me.Label2001 = New System.Windows.Forms.Label()
        Me.Label2000 = New System.Windows.Forms.Label()
        Me.opracowal = New System.Windows.Forms.TextBox()
        Me.tab_main_opory = New System.Windows.Forms.TabPage()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.Tab_przew_gl = New System.Windows.Forms.TabPage()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label180 = New System.Windows.Forms.Label()
        Me.Label181 = New System.Windows.Forms.Label()
        Me.Label182 = New System.Windows.Forms.Label()
        Me.Label183 = New System.Windows.Forms.Label()
        Me.Label184 = New System.Windows.Forms.Label()
        Me.Label185 = New System.Windows.Forms.Label()
        Me.Label186 = New System.Windows.Forms.Label()
        Me.Label187 = New System.Windows.Forms.Label()
        Me.Label188 = New System.Windows.Forms.Label()
        Me.Label191 = New System.Windows.Forms.Label()
        Me.Label192 = New System.Windows.Forms.Label()
        Me.Label193 = New System.Windows.Forms.Label()
        Me.Label190 = New System.Windows.Forms.Label()
        Me.Label194 = New System.Windows.Forms.Label()
        Me.Label178 = New System.Windows.Forms.Label()
        Me.opor_jedn = New System.Windows.Forms.Label()
        Me.opor_poj_petli = New System.Windows.Forms.Label()
        Me.opor_podl_rozdzielacz = New System.Windows.Forms.Label()
        Me.opor_podl_mh20 = New System.Windows.Forms.Label()
        Me.przeplyw_l = New System.Windows.Forms.Label()
        Me.przeplyw_m3 = New System.Windows.Forms.Label()
        Me.Label195 = New System.Windows.Forms.Label()
        Me.glikol_poj = New System.Windows.Forms.Label()
        Me.Label189 = New System.Windows.Forms.Label()
        Me.przeplyw_kgs = New System.Windows.Forms.Label()
        Me.dlugosc_przew = New System.Windows.Forms.TextBox()
        Me.opor_miejsc = New System.Windows.Forms.TextBox()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.sprawdz_sr25 = New System.Windows.Forms.Label()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.sr32 = New System.Windows.Forms.Label()
        Me.sr25 = New System.Windows.Forms.Label()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.Label170 = New System.Windows.Forms.Label()
        Me.Label171 = New System.Windows.Forms.Label()
        Me.Label172 = New System.Windows.Forms.Label()
        Me.Label173 = New System.Windows.Forms.Label()
        Me.Label174 = New System.Windows.Forms.Label()
        Me.Label175 = New System.Windows.Forms.Label()
        Me.Label176 = New System.Windows.Forms.Label()
        Me.wybor_sr25 = New System.Windows.Forms.RadioButton()
        Me.wybor_sr32 = New System.Windows.Forms.RadioButton()
        Me.wybor_sr40 = New System.Windows.Forms.RadioButton()
        Me.wybor_sr50 = New System.Windows.Forms.RadioButton()
        Me.wybor_sr63 = New System.Windows.Forms.RadioButton()
        Me.wybor_sr75 = New System.Windows.Forms.RadioButton()
        Me.wybrana_sr_rur = New System.Windows.Forms.Label()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Label214 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.Label177 = New System.Windows.Forms.Label()
        Me.Label179 = New System.Windows.Forms.Label()
        Me.Label196 = New System.Windows.Forms.Label()
        Me.gr_25 = New System.Windows.Forms.Label()
        Me.gr_32 = New System.Windows.Forms.Label()
        Me.gr_40 = New System.Windows.Forms.Label()
        Me.gr_50 = New System.Windows.Forms.Label()
        Me.gr_63 = New System.Windows.Forms.Label()
        Me.gr_75 = New System.Windows.Forms.Label()
        Me.gr_90 = New System.Windows.Forms.Label()
        Me.gr_110 = New System.Windows.Forms.Label()
        Me.gr_125 = New System.Windows.Forms.Label()
        Me.gr_140 = New System.Windows.Forms.Label()
        Me.gr_160 = New System.Windows.Forms.Label()
        Me.gr_180 = New System.Windows.Forms.Label()
        Me.gr_200 = New System.Windows.Forms.Label()
        Me.sr_zew25 = New System.Windows.Forms.Label()
        Me.sr_zew32 = New System.Windows.Forms.Label()
        Me.sr_zew40 = New System.Windows.Forms.Label()
        Me.sr_zew50 = New System.Windows.Forms.Label()
        Me.sr_zew63 = New System.Windows.Forms.Label()
        Me.sr_zew75 = New System.Windows.Forms.Label()
        Me.sr_zew90 = New System.Windows.Forms.Label()
        Me.sr_zew110 = New System.Windows.Forms.Label()
        Me.sr_zew125 = New System.Windows.Forms.Label()
        Me.sr_zew140 = New System.Windows.Forms.Label()
        Me.sr_zew160 = New System.Windows.Forms.Label()
        Me.sr_zew180 = New System.Windows.Forms.Label()
        Me.sr_zew200 = New System.Windows.Forms.Label()
        Me.sr_wew25 = New System.Windows.Forms.Label()
        Me.sr_wew32 = New System.Windows.Forms.Label()
        Me.sr_wew40 = New System.Windows.Forms.Label()
        Me.sr_wew50 = New System.Windows.Forms.Label()
        Me.sr_wew63 = New System.Windows.Forms.Label()
        Me.sr_wew75 = New System.Windows.Forms.Label()
        Me.sr_wew90 = New System.Windows.Forms.Label()
        Me.sr_wew110 = New System.Windows.Forms.Label()
        Me.sr_wew125 = New System.Windows.Forms.Label()
        Me.sr_wew140 = New System.Windows.Forms.Label()
        Me.sr_wew160 = New System.Windows.Forms.Label()
        Me.sr_wew180 = New System.Windows.Forms.Label()
        Me.sr_wew200 = New System.Windows.Forms.Label()
        Me.l25 = New System.Windows.Forms.Label()
        Me.l32 = New System.Windows.Forms.Label()
        Me.l40 = New System.Windows.Forms.Label()
        Me.l50 = New System.Windows.Forms.Label()
        Me.l63 = New System.Windows.Forms.Label()
        Me.l75 = New System.Windows.Forms.Label()
        Me.l90 = New System.Windows.Forms.Label()
        Me.l110 = New System.Windows.Forms.Label()
        Me.l125 = New System.Windows.Forms.Label()
        Me.l140 = New System.Windows.Forms.Label()
        Me.l160 = New System.Windows.Forms.Label()
        Me.l180 = New System.Windows.Forms.Label()
        Me.l200 = New System.Windows.Forms.Label()
        Me.chrop_25 = New System.Windows.Forms.Label()
        Me.chrop_32 = New System.Windows.Forms.Label()
        Me.chrop_40 = New System.Windows.Forms.Label()
        Me.chrop_50 = New System.Windows.Forms.Label()
        Me.chrop_63 = New System.Windows.Forms.Label()
        Me.chrop_75 = New System.Windows.Forms.Label()
        Me.chrop_90 = New System.Windows.Forms.Label()
        Me.chrop_110 = New System.Windows.Forms.Label()
        Me.chrop_125 = New System.Windows.Forms.Label()
        Me.chrop_140 = New System.Windows.Forms.Label()
        Me.chrop_160 = New System.Windows.Forms.Label()
        Me.chrop_180 = New System.Windows.Forms.Label()
        Me.chrop_200 = New System.Windows.Forms.Label()
        Me.re25 = New System.Windows.Forms.Label()
        Me.re32 = New System.Windows.Forms.Label()
        Me.re40 = New System.Windows.Forms.Label()
        Me.re50 = New System.Windows.Forms.Label()
        Me.re63 = New System.Windows.Forms.Label()
        Me.re75 = New System.Windows.Forms.Label()
        Me.re90 = New System.Windows.Forms.Label()
        Me.re110 = New System.Windows.Forms.Label()
        Me.re125 = New System.Windows.Forms.Label()
        Me.re140 = New System.Windows.Forms.Label()
        Me.re160 = New System.Windows.Forms.Label()
        Me.re180 = New System.Windows.Forms.Label()
        Me.re200 = New System.Windows.Forms.Label()
        Me.glikol25 = New System.Windows.Forms.Label()
        Me.glikol32 = New System.Windows.Forms.Label()
        Me.glikol40 = New System.Windows.Forms.Label()
        Me.glikol50 = New System.Windows.Forms.Label()
        Me.glikol75 = New System.Windows.Forms.Label()
        Me.glikol90 = New System.Windows.Forms.Label()
        Me.glikol63 = New System.Windows.Forms.Label()
        Me.glikol110 = New System.Windows.Forms.Label()
        Me.glikol200 = New System.Windows.Forms.Label()
        Me.glikol125 = New System.Windows.Forms.Label()
        Me.glikol140 = New System.Windows.Forms.Label()
        Me.glikol160 = New System.Windows.Forms.Label()
        Me.glikol180 = New System.Windows.Forms.Label()
        Me.Label446 = New System.Windows.Forms.Label()
        Me.Label451 = New System.Windows.Forms.Label()
        Me.Label452 = New System.Windows.Forms.Label()
        Me.gr1_rury40 = New System.Windows.Forms.Label()
        Me.sr_zew40_rury = New System.Windows.Forms.Label()
        Me.sr_wew40_rury = New System.Windows.Forms.Label()
        Me.zwieksz_moc_poz = New System.Windows.Forms.TextBox()
        Me.calk_moc_chl_poz = New System.Windows.Forms.Label()
        Me.calk_moc_grz_poz = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.calk_dl_sol_poz = New System.Windows.Forms.Label()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.pow_przewodow_poz = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.war_wlas_poz = New System.Windows.Forms.TextBox()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.grunt_wodonosny_poz = New System.Windows.Forms.Label()
        Me.grunt_wilgotny_poz = New System.Windows.Forms.Label()
        Me.grunt_suchy_poz = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.tab_main_pionowy = New System.Windows.Forms.TabPage()
        Me.Label309 = New System.Windows.Forms.Label()
        Me.opory_razem_kpa = New System.Windows.Forms.Label()
        Me.Label307 = New System.Windows.Forms.Label()
        Me.opory_razem_pa = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TableLayoutPanel21 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label345 = New System.Windows.Forms.Label()
        Me.Label346 = New System.Windows.Forms.Label()
        Me.Label347 = New System.Windows.Forms.Label()
        Me.wydruk_rodzaj_glikolu = New System.Windows.Forms.Label()
        Me.wydruk_ile_glikolu = New System.Windows.Forms.Label()
        Me.TableLayoutPanel20 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label329 = New System.Windows.Forms.Label()
        Me.Label330 = New System.Windows.Forms.Label()
        Me.Label331 = New System.Windows.Forms.Label()
        Me.Label332 = New System.Windows.Forms.Label()
        Me.Label333 = New System.Windows.Forms.Label()
        Me.wydruk_calk_moc_chl_poz = New System.Windows.Forms.Label()
        Me.wydruk_rodzaj_gruntu_poz = New System.Windows.Forms.Label()
        Me.wydruk_przyj_wyd_gruntu_poz = New System.Windows.Forms.Label()
        Me.wydruk_pow_kolektora_poz = New System.Windows.Forms.Label()
        Me.wydruk_rozst_prow_przewodow_poz = New System.Windows.Forms.Label()
        Me.Label339 = New System.Windows.Forms.Label()
        Me.Label340 = New System.Windows.Forms.Label()
        Me.Label341 = New System.Windows.Forms.Label()
        Me.Label342 = New System.Windows.Forms.Label()
        Me.Label343 = New System.Windows.Forms.Label()
        Me.Label344 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel19 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label322 = New System.Windows.Forms.Label()
        Me.Label323 = New System.Windows.Forms.Label()
        Me.Label324 = New System.Windows.Forms.Label()
        Me.Label325 = New System.Windows.Forms.Label()
        Me.wydruk_rodzaj_rury_rozdz = New System.Windows.Forms.Label()
        Me.wydruk_sr_rury_rozdz = New System.Windows.Forms.Label()
        Me.wydruk_dl_rur_rozejsc_rozdz = New System.Windows.Forms.Label()
        Me.TableLayoutPanel18 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label292 = New System.Windows.Forms.Label()
        Me.Label293 = New System.Windows.Forms.Label()
        Me.Label298 = New System.Windows.Forms.Label()
        Me.Label299 = New System.Windows.Forms.Label()
        Me.Label308 = New System.Windows.Forms.Label()
        Me.wydruk_calk_moc_chl_pion = New System.Windows.Forms.Label()
        Me.wydruk_rodzaj_gruntu_pion = New System.Windows.Forms.Label()
        Me.wydruk_wyd_gruntu_pion = New System.Windows.Forms.Label()
        Me.wydruk_calk_gleb_odwiert_pion = New System.Windows.Forms.Label()
        Me.wydruk_przyj_il_odwiert_pion = New System.Windows.Forms.Label()
        Me.Label315 = New System.Windows.Forms.Label()
        Me.Label316 = New System.Windows.Forms.Label()
        Me.Label317 = New System.Windows.Forms.Label()
        Me.Label318 = New System.Windows.Forms.Label()
        Me.Label319 = New System.Windows.Forms.Label()
        Me.Label320 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel22 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label348 = New System.Windows.Forms.Label()
        Me.Label352 = New System.Windows.Forms.Label()
        Me.data_wydruku = New System.Windows.Forms.Label()
        Me.Label351 = New System.Windows.Forms.Label()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.Label359 = New System.Windows.Forms.Label()
        Me.wydruk_calk_dl_przew_poz = New System.Windows.Forms.Label()
        Me.wydruk_il_obiegow_poz = New System.Windows.Forms.Label()
        Me.wydruk_dl_poj_obiegu_poz = New System.Windows.Forms.Label()
        Me.wydruk_rodzaj_rury_poz = New System.Windows.Forms.Label()
        Me.wydruk_sr_rury_poz = New System.Windows.Forms.Label()
        Me.wydruk_gleb_pojedynczy_odwiert_pion = New System.Windows.Forms.Label()
        Me.wydruk_wielk_rozdz_pion = New System.Windows.Forms.Label()
        Me.wydruk_rodzaj_rury_pion = New System.Windows.Forms.Label()
        Me.wydruk_il_ururka_pion = New System.Windows.Forms.Label()
        Me.wydruk_sr_rury_pion = New System.Windows.Forms.Label()
        Me.wydruk_obiekt = New System.Windows.Forms.Label()
        Me.wydruk_opracowal = New System.Windows.Forms.Label()
        Me.tab_main_poziomy = New System.Windows.Forms.TabPage()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label239 = New System.Windows.Forms.Label()
        Me.Label240 = New System.Windows.Forms.Label()
        Me.Label243 = New System.Windows.Forms.Label()
        Me.glikol_pion40 = New System.Windows.Forms.Label()
        Me.Label242 = New System.Windows.Forms.Label()
        Me.Label241 = New System.Windows.Forms.Label()
        Me.GroupBox28 = New System.Windows.Forms.GroupBox()
        Me.Label209 = New System.Windows.Forms.Label()
        Me.Label210 = New System.Windows.Forms.Label()
        Me.Label268 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label260 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel24 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.l_poz25 = New System.Windows.Forms.Label()
        Me.chrop_poz25 = New System.Windows.Forms.Label()
        Me.re_poz25 = New System.Windows.Forms.Label()
        Me.glikol_poz25 = New System.Windows.Forms.Label()
        Me.glikol_poz45 = New System.Windows.Forms.Label()
        Me.l_poz45 = New System.Windows.Forms.Label()
        Me.re_poz45 = New System.Windows.Forms.Label()
        Me.chrop_poz45 = New System.Windows.Forms.Label()
        Me.sr_wew_poz45 = New System.Windows.Forms.Label()
        Me.gr_poz1_45 = New System.Windows.Forms.Label()
        Me.opor_pion45 = New System.Windows.Forms.Label()
        Me.pr_przepl_pion45 = New System.Windows.Forms.Label()
        Me.gr_pion45 = New System.Windows.Forms.Label()
        Me.Label399 = New System.Windows.Forms.Label()
        Me.sr_pion45 = New System.Windows.Forms.Label()
        Me.l_pion45 = New System.Windows.Forms.Label()
        Me.re_pion45 = New System.Windows.Forms.Label()
        Me.chrop_pion45 = New System.Windows.Forms.Label()
        Me.sr_wew_pion45 = New System.Windows.Forms.Label()
        Me.gr_pion1_45 = New System.Windows.Forms.Label()
        Me.sr_zew_pion45 = New System.Windows.Forms.Label()
        Me.glikol_pion45 = New System.Windows.Forms.Label()
        Me.sr_zew45 = New System.Windows.Forms.Label()
        Me.gr_45 = New System.Windows.Forms.Label()
        Me.glikol45 = New System.Windows.Forms.Label()
        Me.sr_wew45 = New System.Windows.Forms.Label()
        Me.l45 = New System.Windows.Forms.Label()
        Me.re45 = New System.Windows.Forms.Label()
        Me.chrop_45 = New System.Windows.Forms.Label()
        Me.GroupBox30 = New System.Windows.Forms.GroupBox()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.RadioButton12 = New System.Windows.Forms.RadioButton()
        Me.opor45_rury = New System.Windows.Forms.Label()
        Me.przepl45_rury = New System.Windows.Forms.Label()
        Me.gr_rury45 = New System.Windows.Forms.Label()
        Me.sr_rury45 = New System.Windows.Forms.Label()
        Me.Label401 = New System.Windows.Forms.Label()
        Me.l_rury45 = New System.Windows.Forms.Label()
        Me.re_rury45 = New System.Windows.Forms.Label()
        Me.chrop_rury45 = New System.Windows.Forms.Label()
        Me.sr_wew45_rury = New System.Windows.Forms.Label()
        Me.gr1_rury45 = New System.Windows.Forms.Label()
        Me.sr_zew45_rury = New System.Windows.Forms.Label()
        Me.glikol_rury45 = New System.Windows.Forms.Label()
        Me.wybor_sr_ururka_pion45 = New System.Windows.Forms.RadioButton()
        Me.TableLayoutPanel29 = New System.Windows.Forms.TableLayoutPanel()
        Me.zalecane_rozstawy_poz = New System.Windows.Forms.Button()
        Me.wybor_rozstaw_poz40 = New System.Windows.Forms.ComboBox()
        Me.wybor_rozstaw_poz32 = New System.Windows.Forms.ComboBox()
        Me.wybor_rozstaw_poz45 = New System.Windows.Forms.ComboBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.wart_wlas = New System.Windows.Forms.TextBox()
        Me.radio_sr = New System.Windows.Forms.RadioButton()
        Me.radio_norm = New System.Windows.Forms.RadioButton()
        Me.radio_zle = New System.Windows.Forms.RadioButton()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.grunt_norm_sedyment = New System.Windows.Forms.Label()
        Me.grunt_woda_sedyment = New System.Windows.Forms.Label()
        Me.grunt_suchy_sedyment = New System.Windows.Forms.Label()
        Me.line = New System.Windows.Forms.Label()
        Me.czas_pracy = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label237 = New System.Windows.Forms.Label()
        Me.cop_pion = New System.Windows.Forms.Label()
        Me.zwieksz_moc_wod = New System.Windows.Forms.Label()
        Me.ilosc_cwu_label = New System.Windows.Forms.Label()
        Me.liczba_os_cwu = New System.Windows.Forms.Label()
        Me.norm_obc = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.zwieksz_moc = New System.Windows.Forms.TextBox()
        Me.calk_moc_chl = New System.Windows.Forms.Label()
        Me.calk_moc_grz = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.opory_moc_dz_po_podziale = New System.Windows.Forms.Label()
        Me.print_version = New System.Windows.Forms.Label()
        Me.tab_main_dane_podst = New System.Windows.Forms.TabPage()
        Me.wydruk_przeplyw_l = New System.Windows.Forms.Label()
        Me.wybor_sr90 = New System.Windows.Forms.RadioButton()
        Me.wybor_sr110 = New System.Windows.Forms.RadioButton()
        Me.wybor_sr125 = New System.Windows.Forms.RadioButton()
        Me.wybor_sr140 = New System.Windows.Forms.RadioButton()
        Me.wybor_sr160 = New System.Windows.Forms.RadioButton()
        Me.wybor_sr180 = New System.Windows.Forms.RadioButton()
        Me.gr1_25 = New System.Windows.Forms.Label()
        Me.gr1_32 = New System.Windows.Forms.Label()
        Me.gr1_40 = New System.Windows.Forms.Label()
        Me.sr180 = New System.Windows.Forms.Label()
        Me.sr160 = New System.Windows.Forms.Label()
        Me.sr140 = New System.Windows.Forms.Label()
        Me.sr125 = New System.Windows.Forms.Label()
        Me.sr110 = New System.Windows.Forms.Label()
        Me.sr90 = New System.Windows.Forms.Label()
        Me.sr75 = New System.Windows.Forms.Label()
        Me.sr63 = New System.Windows.Forms.Label()
        Me.sr40 = New System.Windows.Forms.Label()
        Me.sr50 = New System.Windows.Forms.Label()
        Me.gr1_50 = New System.Windows.Forms.Label()
        Me.gr1_63 = New System.Windows.Forms.Label()
        Me.gr1_75 = New System.Windows.Forms.Label()
        Me.gr1_90 = New System.Windows.Forms.Label()
        Me.gr1_110 = New System.Windows.Forms.Label()
        Me.gr1_125 = New System.Windows.Forms.Label()
        Me.gr1_140 = New System.Windows.Forms.Label()
        Me.gr1_160 = New System.Windows.Forms.Label()
        Me.gr1_180 = New System.Windows.Forms.Label()
        Me.pr_przepl25 = New System.Windows.Forms.Label()
        Me.pr_przepl32 = New System.Windows.Forms.Label()
        Me.pr_przepl40 = New System.Windows.Forms.Label()
        Me.pr_przepl50 = New System.Windows.Forms.Label()
        Me.pr_przepl63 = New System.Windows.Forms.Label()
        Me.pr_przepl75 = New System.Windows.Forms.Label()
        Me.pr_przepl90 = New System.Windows.Forms.Label()
        Me.pr_przepl110 = New System.Windows.Forms.Label()
        Me.pr_przepl125 = New System.Windows.Forms.Label()
        Me.pr_przepl140 = New System.Windows.Forms.Label()
        Me.pr_przepl160 = New System.Windows.Forms.Label()
        Me.pr_przepl180 = New System.Windows.Forms.Label()
        Me.opor_25 = New System.Windows.Forms.Label()
        Me.opor_32 = New System.Windows.Forms.Label()
        Me.opor_40 = New System.Windows.Forms.Label()
        Me.opor_50 = New System.Windows.Forms.Label()
        Me.opor_63 = New System.Windows.Forms.Label()
        Me.opor_75 = New System.Windows.Forms.Label()
        Me.opor_90 = New System.Windows.Forms.Label()
        Me.opor_110 = New System.Windows.Forms.Label()
        Me.opor_125 = New System.Windows.Forms.Label()
        Me.opor_140 = New System.Windows.Forms.Label()
        Me.opor_160 = New System.Windows.Forms.Label()
        Me.opor_180 = New System.Windows.Forms.Label()
        Me.Tab_poziomy = New System.Windows.Forms.TabPage()
        Me.Tab_pionowy = New System.Windows.Forms.TabPage()
        Me.Tab_rury = New System.Windows.Forms.TabPage()
        Me.Tab_opory_razem = New System.Windows.Forms.TabPage()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.opory_temp_sr = New System.Windows.Forms.Label()
        Me.opory_temp_powrot = New System.Windows.Forms.Label()
        Me.opory_chrop = New System.Windows.Forms.Label()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.combo_glikol = New System.Windows.Forms.ComboBox()
        Me.wybierz_glikol = New System.Windows.Forms.Label()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.opory_glikol_gsr = New System.Windows.Forms.Label()
        Me.opory_glikol_ciep = New System.Windows.Forms.Label()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.opory_kolektor_infoo = New System.Windows.Forms.Label()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.opory_kolektor_temp = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.opory_moc_chl = New System.Windows.Forms.Label()
        Me.opory_moc_grz = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.opory_cop = New System.Windows.Forms.Label()
        Me.opory_pobor_en = New System.Windows.Forms.Label()
        Me.opory_moc_dz = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.tab_main_wydruk = New System.Windows.Forms.TabPage()
        Me.sprawdz_sr32 = New System.Windows.Forms.Label()
        Me.sprawdz_sr40 = New System.Windows.Forms.Label()
        Me.sprawdz_sr50 = New System.Windows.Forms.Label()
        Me.sprawdz_sr63 = New System.Windows.Forms.Label()
        Me.sprawdz_sr75 = New System.Windows.Forms.Label()
        Me.sprawdz_sr90 = New System.Windows.Forms.Label()
        Me.sprawdz_sr110 = New System.Windows.Forms.Label()
        Me.sprawdz_sr125 = New System.Windows.Forms.Label()
        Me.sprawdz_sr140 = New System.Windows.Forms.Label()
        Me.sprawdz_sr160 = New System.Windows.Forms.Label()
        Me.sprawdz_sr180 = New System.Windows.Forms.Label()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.sr_poz25x = New System.Windows.Forms.Label()
        Me.Label198 = New System.Windows.Forms.Label()
        Me.sr_poz25 = New System.Windows.Forms.Label()
        Me.Label200 = New System.Windows.Forms.Label()
        Me.Label201 = New System.Windows.Forms.Label()
        Me.Label202 = New System.Windows.Forms.Label()
        Me.gr_poz25 = New System.Windows.Forms.Label()
        Me.gr_poz32 = New System.Windows.Forms.Label()
        Me.gr_poz40 = New System.Windows.Forms.Label()
        Me.Label224 = New System.Windows.Forms.Label()
        Me.Label225 = New System.Windows.Forms.Label()
        Me.gr_poz50 = New System.Windows.Forms.Label()
        Me.przepl_poz25 = New System.Windows.Forms.Label()
        Me.przepl_poz32 = New System.Windows.Forms.Label()
        Me.przepl_poz40 = New System.Windows.Forms.Label()
        Me.przepl_poz50 = New System.Windows.Forms.Label()
        Me.opor_poz25 = New System.Windows.Forms.Label()
        Me.opor_poz32 = New System.Windows.Forms.Label()
        Me.opor_poz40 = New System.Windows.Forms.Label()
        Me.opor_poz50 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label279 = New System.Windows.Forms.Label()
        Me.Label280 = New System.Windows.Forms.Label()
        Me.Label281 = New System.Windows.Forms.Label()
        Me.Label282 = New System.Windows.Forms.Label()
        Me.Label283 = New System.Windows.Forms.Label()
        Me.Label284 = New System.Windows.Forms.Label()
        Me.Label285 = New System.Windows.Forms.Label()
        Me.gr_poz1_32 = New System.Windows.Forms.Label()
        Me.gr_poz1_40 = New System.Windows.Forms.Label()
        Me.gr_poz1_50 = New System.Windows.Forms.Label()
        Me.sr_zew_poz32 = New System.Windows.Forms.Label()
        Me.sr_zew_poz40 = New System.Windows.Forms.Label()
        Me.sr_zew_poz50 = New System.Windows.Forms.Label()
        Me.sr_wew_poz32 = New System.Windows.Forms.Label()
        Me.sr_wew_poz40 = New System.Windows.Forms.Label()
        Me.sr_wew_poz50 = New System.Windows.Forms.Label()
        Me.l_poz32 = New System.Windows.Forms.Label()
        Me.l_poz40 = New System.Windows.Forms.Label()
        Me.l_poz50 = New System.Windows.Forms.Label()
        Me.chrop_poz32 = New System.Windows.Forms.Label()
        Me.chrop_poz40 = New System.Windows.Forms.Label()
        Me.chrop_poz50 = New System.Windows.Forms.Label()
        Me.re_poz32 = New System.Windows.Forms.Label()
        Me.re_poz40 = New System.Windows.Forms.Label()
        Me.re_poz50 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label365 = New System.Windows.Forms.Label()
        Me.Label367 = New System.Windows.Forms.Label()
        Me.Label368 = New System.Windows.Forms.Label()
        Me.Label371 = New System.Windows.Forms.Label()
        Me.Label372 = New System.Windows.Forms.Label()
        Me.Label377 = New System.Windows.Forms.Label()
        Me.Label379 = New System.Windows.Forms.Label()
        Me.opor_kolektora_pa_poz = New System.Windows.Forms.Label()
        Me.opor_kolektora_mh2_poz = New System.Windows.Forms.Label()
        Me.il_obiegow_poz = New System.Windows.Forms.Label()
        Me.sr_rur_poz = New System.Windows.Forms.Label()
        Me.Label386 = New System.Windows.Forms.Label()
        Me.poj_glikolu_poz = New System.Windows.Forms.Label()
        Me.Label388 = New System.Windows.Forms.Label()
        Me.przeplyw_kgs_poz = New System.Windows.Forms.Label()
        Me.il_obiegow = New System.Windows.Forms.Label()
        Me.Label364 = New System.Windows.Forms.Label()
        Me.Label366 = New System.Windows.Forms.Label()
        Me.Label373 = New System.Windows.Forms.Label()
        Me.Label374 = New System.Windows.Forms.Label()
        Me.Label375 = New System.Windows.Forms.Label()
        Me.Label376 = New System.Windows.Forms.Label()
        Me.opory_miejsc_poz = New System.Windows.Forms.TextBox()
        Me.Label370 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label206 = New System.Windows.Forms.Label()
        Me.Label207 = New System.Windows.Forms.Label()
        Me.gr_pion32 = New System.Windows.Forms.Label()
        Me.gr_pion40 = New System.Windows.Forms.Label()
        Me.pr_przepl_pion32 = New System.Windows.Forms.Label()
        Me.pr_przepl_pion40 = New System.Windows.Forms.Label()
        Me.opor_pion32 = New System.Windows.Forms.Label()
        Me.opor_pion40 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel10 = New System.Windows.Forms.TableLayoutPanel()
        Me.gr_pion1_32 = New System.Windows.Forms.Label()
        Me.sr_zew_pion32 = New System.Windows.Forms.Label()
        Me.sr_wew_pion32 = New System.Windows.Forms.Label()
        Me.l_pion32 = New System.Windows.Forms.Label()
        Me.chrop_pion32 = New System.Windows.Forms.Label()
        Me.re_pion32 = New System.Windows.Forms.Label()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel12 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label427 = New System.Windows.Forms.Label()
        Me.gr_rury40 = New System.Windows.Forms.Label()
        Me.gr_rury50 = New System.Windows.Forms.Label()
        Me.przepl40_rury = New System.Windows.Forms.Label()
        Me.przepl50_rury = New System.Windows.Forms.Label()
        Me.opor40_rury = New System.Windows.Forms.Label()
        Me.opor50_rury = New System.Windows.Forms.Label()
        Me.TableLayoutPanel13 = New System.Windows.Forms.TableLayoutPanel()
        Me.gr1_rury50 = New System.Windows.Forms.Label()
        Me.sr_zew50_rury = New System.Windows.Forms.Label()
        Me.sr_wew50_rury = New System.Windows.Forms.Label()
        Me.l_rury50 = New System.Windows.Forms.Label()
        Me.chrop_rury50 = New System.Windows.Forms.Label()
        Me.re_rury50 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel14 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label507 = New System.Windows.Forms.Label()
        Me.Label508 = New System.Windows.Forms.Label()
        Me.Label509 = New System.Windows.Forms.Label()
        Me.Label510 = New System.Windows.Forms.Label()
        Me.Label511 = New System.Windows.Forms.Label()
        Me.Label512 = New System.Windows.Forms.Label()
        Me.opor_rury_najniek = New System.Windows.Forms.Label()
        Me.opor_rury_mh2o = New System.Windows.Forms.Label()
        Me.Label516 = New System.Windows.Forms.Label()
        Me.il_odwiertow_rury = New System.Windows.Forms.Label()
        Me.Label518 = New System.Windows.Forms.Label()
        Me.poj_glikolu_rury = New System.Windows.Forms.Label()
        Me.Label520 = New System.Windows.Forms.Label()
        Me.przeplyw_ururka_rury = New System.Windows.Forms.Label()
        Me.Label522 = New System.Windows.Forms.Label()
        Me.Label523 = New System.Windows.Forms.Label()
        Me.Label524 = New System.Windows.Forms.Label()
        Me.Label525 = New System.Windows.Forms.Label()
        Me.Label526 = New System.Windows.Forms.Label()
        Me.sr_odl_odw_rury = New System.Windows.Forms.TextBox()
        Me.Label529 = New System.Windows.Forms.Label()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.dl_obiegu_poz = New System.Windows.Forms.Label()
        Me.sr_rur_poz_x = New System.Windows.Forms.Label()
        Me.sr_rur_poz_gr = New System.Windows.Forms.Label()
        Me.opor_jedn_poz = New System.Windows.Forms.Label()
        Me.opor_poj_petli_poz = New System.Windows.Forms.Label()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Label197 = New System.Windows.Forms.Label()
        Me.glikol_poz32 = New System.Windows.Forms.Label()
        Me.glikol_poz40 = New System.Windows.Forms.Label()
        Me.glikol_poz50 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label199 = New System.Windows.Forms.Label()
        Me.Label211 = New System.Windows.Forms.Label()
        Me.Label300 = New System.Windows.Forms.Label()
        Me.Label301 = New System.Windows.Forms.Label()
        Me.Label302 = New System.Windows.Forms.Label()
        Me.Label305 = New System.Windows.Forms.Label()
        Me.Label247 = New System.Windows.Forms.Label()
        Me.Label248 = New System.Windows.Forms.Label()
        Me.Label263 = New System.Windows.Forms.Label()
        Me.Label264 = New System.Windows.Forms.Label()
        Me.Label265 = New System.Windows.Forms.Label()
        Me.glikol_pion = New System.Windows.Forms.Label()
        Me.opor_kolektor_mh2o_pion = New System.Windows.Forms.Label()
        Me.opor_jedna_ururka_pion = New System.Windows.Forms.Label()
        Me.gleb_odwiertu_pion = New System.Windows.Forms.Label()
        Me.sr_rur_pion_gr = New System.Windows.Forms.Label()
        Me.Label291 = New System.Windows.Forms.Label()
        Me.sr_rur_pion = New System.Windows.Forms.Label()
        Me.przeplyw_ururka_pion = New System.Windows.Forms.Label()
        Me.Label306 = New System.Windows.Forms.Label()
        Me.Label304 = New System.Windows.Forms.Label()
        Me.Label250 = New System.Windows.Forms.Label()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Label249 = New System.Windows.Forms.Label()
        Me.Label303 = New System.Windows.Forms.Label()
        Me.opor_ururka_pion = New System.Windows.Forms.Label()
        Me.il_odwiertow_pion = New System.Windows.Forms.TextBox()
        Me.Label244 = New System.Windows.Forms.Label()
        Me.Label245 = New System.Windows.Forms.Label()
        Me.sr_zew_pion40 = New System.Windows.Forms.Label()
        Me.gr_pion1_40 = New System.Windows.Forms.Label()
        Me.sr_wew_pion40 = New System.Windows.Forms.Label()
        Me.chrop_pion40 = New System.Windows.Forms.Label()
        Me.re_pion40 = New System.Windows.Forms.Label()
        Me.l_pion40 = New System.Windows.Forms.Label()
        Me.il_ururka_pion = New System.Windows.Forms.TextBox()
        Me.Label212 = New System.Windows.Forms.Label()
        Me.przeplyw_kg_ok = New System.Windows.Forms.Label()
        Me.l_rury40 = New System.Windows.Forms.Label()
        Me.chrop_rury40 = New System.Windows.Forms.Label()
        Me.re_rury40 = New System.Windows.Forms.Label()
        Me.Label203 = New System.Windows.Forms.Label()
        Me.Label205 = New System.Windows.Forms.Label()
        Me.Label208 = New System.Windows.Forms.Label()
        Me.max_odl_odw_rury = New System.Windows.Forms.TextBox()
        Me.glikol_rury40 = New System.Windows.Forms.Label()
        Me.glikol_rury50 = New System.Windows.Forms.Label()
        Me.dl_rur_rozejsc = New System.Windows.Forms.Label()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.Label236 = New System.Windows.Forms.Label()
        Me.Label235 = New System.Windows.Forms.Label()
        Me.Label234 = New System.Windows.Forms.Label()
        Me.Label233 = New System.Windows.Forms.Label()
        Me.Label232 = New System.Windows.Forms.Label()
        Me.Label231 = New System.Windows.Forms.Label()
        Me.Label230 = New System.Windows.Forms.Label()
        Me.glikol_razem = New System.Windows.Forms.Label()
        Me.przeplyw_razem = New System.Windows.Forms.Label()
        Me.opory_razem_mbar = New System.Windows.Forms.Label()
        Me.opory_razem_mh2o = New System.Windows.Forms.Label()
        Me.poj_glikolu_inne = New System.Windows.Forms.TextBox()
        Me.opory_inne_mh2o = New System.Windows.Forms.TextBox()
        Me.Label222 = New System.Windows.Forms.Label()
        Me.Label220 = New System.Windows.Forms.Label()
        Me.Label219 = New System.Windows.Forms.Label()
        Me.Label218 = New System.Windows.Forms.Label()
        Me.Label217 = New System.Windows.Forms.Label()
        Me.Label215 = New System.Windows.Forms.Label()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.sr_rury50 = New System.Windows.Forms.Label()
        Me.sr_rury40 = New System.Windows.Forms.Label()
        Me.Label238 = New System.Windows.Forms.Label()
        Me.opor_jedn_rury = New System.Windows.Forms.Label()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.sr_rury_rozejsc = New System.Windows.Forms.Label()
        Me.wybor_sr_ururka_pion32 = New System.Windows.Forms.RadioButton()
        Me.wybor_sr_ururka_pion40 = New System.Windows.Forms.RadioButton()
        Me.sr_pion32 = New System.Windows.Forms.Label()
        Me.sr_pion40 = New System.Windows.Forms.Label()
        Me.glikol_pion32 = New System.Windows.Forms.Label()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel15 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label229 = New System.Windows.Forms.Label()
        Me.Label246 = New System.Windows.Forms.Label()
        Me.Label251 = New System.Windows.Forms.Label()
        Me.Label252 = New System.Windows.Forms.Label()
        Me.Label253 = New System.Windows.Forms.Label()
        Me.Label254 = New System.Windows.Forms.Label()
        Me.Label255 = New System.Windows.Forms.Label()
        Me.Label256 = New System.Windows.Forms.Label()
        Me.Label257 = New System.Windows.Forms.Label()
        Me.Label258 = New System.Windows.Forms.Label()
        Me.wydruk_il_osob = New System.Windows.Forms.Label()
        Me.wydruk_il_cwu = New System.Windows.Forms.Label()
        Me.wydruk_temp_cwu = New System.Windows.Forms.Label()
        Me.wydruk_temp_zw = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel16 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label270 = New System.Windows.Forms.Label()
        Me.Label273 = New System.Windows.Forms.Label()
        Me.Label274 = New System.Windows.Forms.Label()
        Me.Label275 = New System.Windows.Forms.Label()
        Me.Label276 = New System.Windows.Forms.Label()
        Me.Label277 = New System.Windows.Forms.Label()
        Me.wydruk_moc_grz = New System.Windows.Forms.Label()
        Me.wydruk_moc_chl = New System.Windows.Forms.Label()
        Me.wydruk_pobor_en = New System.Windows.Forms.Label()
        Me.wydruk_cop = New System.Windows.Forms.Label()
        Me.wydruk_czas_pracy_pompy = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel17 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label287 = New System.Windows.Forms.Label()
        Me.Label288 = New System.Windows.Forms.Label()
        Me.Label289 = New System.Windows.Forms.Label()
        Me.Label290 = New System.Windows.Forms.Label()
        Me.wydruk_rodzaj_rury = New System.Windows.Forms.Label()
        Me.wydruk_srednica_rury = New System.Windows.Forms.Label()
        Me.wydruk_dl_przew_dobieg = New System.Windows.Forms.Label()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.opory_glikol_lep = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.GroupBox25 = New System.Windows.Forms.GroupBox()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.wynik_obieg_m_poz = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.wynik_obieg_sol_poz = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.cop_poz = New System.Windows.Forms.Label()
        Me.zwieksz_moc_wod_poz = New System.Windows.Forms.Label()
        Me.ilosc_cwu_poz = New System.Windows.Forms.Label()
        Me.liczba_os_cwu_poz = New System.Windows.Forms.Label()
        Me.norm_obc_poz = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel23 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel25 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.Label227 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel26 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label228 = New System.Windows.Forms.Label()
        Me.Label259 = New System.Windows.Forms.Label()
        Me.Label266 = New System.Windows.Forms.Label()
        Me.Label261 = New System.Windows.Forms.Label()
        Me.Label267 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label262 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label326 = New System.Windows.Forms.Label()
        Me.Label338 = New System.Windows.Forms.Label()
        Me.Label349 = New System.Windows.Forms.Label()
        Me.Label350 = New System.Windows.Forms.Label()
        Me.Label353 = New System.Windows.Forms.Label()
        Me.Label355 = New System.Windows.Forms.Label()
        Me.wydruk_typ_rury_rozejsc = New System.Windows.Forms.Label()
        Me.Label337 = New System.Windows.Forms.Label()
        Me.Label297 = New System.Windows.Forms.Label()
        Me.Label327 = New System.Windows.Forms.Label()
        Me.Label328 = New System.Windows.Forms.Label()
        Me.Label335 = New System.Windows.Forms.Label()
        Me.Label336 = New System.Windows.Forms.Label()
        Me.wydruk_typ_rury = New System.Windows.Forms.Label()
        Me.Label314 = New System.Windows.Forms.Label()
        Me.Label321 = New System.Windows.Forms.Label()
        Me.Label310 = New System.Windows.Forms.Label()
        Me.Label311 = New System.Windows.Forms.Label()
        Me.Label312 = New System.Windows.Forms.Label()
        Me.Label313 = New System.Windows.Forms.Label()
        Me.Label334 = New System.Windows.Forms.Label()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label358 = New System.Windows.Forms.Label()
        Me.Label360 = New System.Windows.Forms.Label()
        Me.Label361 = New System.Windows.Forms.Label()
        Me.opory_razem_kpa_z_inne = New System.Windows.Forms.Label()
        Me.opory_razem_pa_z_inne = New System.Windows.Forms.Label()
        Me.opory_razem_mh2o_z_inne = New System.Windows.Forms.Label()
        Me.Label362 = New System.Windows.Forms.Label()
        Me.Label378 = New System.Windows.Forms.Label()
        Me.glikol_razem_z_inne = New System.Windows.Forms.Label()
        Me.Label363 = New System.Windows.Forms.Label()
        Me.button_pomoc = New System.Windows.Forms.Button()
        Me.check_en1_war_wlas = New System.Windows.Forms.CheckBox()
        Me.zapotrz_rok_wlasna = New System.Windows.Forms.TextBox()
        Me.wybrany_kolektor_image = New System.Windows.Forms.PictureBox()
        Me.Label382 = New System.Windows.Forms.Label()
        Me.check_wynik_obieg_m_poz_war_wlas = New System.Windows.Forms.CheckBox()
        Me.wynik_obieg_m_poz_war_wlas = New System.Windows.Forms.TextBox()
        Me.check_podzial_instalacji = New System.Windows.Forms.CheckBox()
        Me.tabelka_podzial_instalacji = New System.Windows.Forms.TableLayoutPanel()
        Me.podzial_udzial_pompy = New System.Windows.Forms.Label()
        Me.podzial_oblicz_dla_il_odwiertow = New System.Windows.Forms.TextBox()
        Me.podzial_il_odwiertow = New System.Windows.Forms.Label()
        Me.Label384 = New System.Windows.Forms.Label()
        Me.Label383 = New System.Windows.Forms.Label()
        Me.Label381 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel27 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label385 = New System.Windows.Forms.Label()
        Me.Label387 = New System.Windows.Forms.Label()
        Me.Label389 = New System.Windows.Forms.Label()
        Me.wydruk_przeplyw_m3 = New System.Windows.Forms.Label()
        Me.Label392 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel28 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label405 = New System.Windows.Forms.Label()
        Me.Label395 = New System.Windows.Forms.Label()
        Me.wydruk_pa_inne = New System.Windows.Forms.Label()
        Me.wydruk_mh2o = New System.Windows.Forms.Label()
        Me.Label394 = New System.Windows.Forms.Label()
        Me.Label400 = New System.Windows.Forms.Label()
        Me.wydruk_pa = New System.Windows.Forms.Label()
        Me.wydruk_mh2o_inne = New System.Windows.Forms.Label()
        Me.Label397 = New System.Windows.Forms.Label()
        Me.wydruk_kpa_inne = New System.Windows.Forms.Label()
        Me.wydruk_kpa = New System.Windows.Forms.Label()
        Me.Label393 = New System.Windows.Forms.Label()
        Me.Label390 = New System.Windows.Forms.Label()
        Me.wydruk_przeplyw_l_min = New System.Windows.Forms.Label()
        Me.Label391 = New System.Windows.Forms.Label()
        Me.czas_pracy_poz = New System.Windows.Forms.Label()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.GroupBox29 = New System.Windows.Forms.GroupBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel()
        Me.gr1_200 = New System.Windows.Forms.Label()
        Me.sr200 = New System.Windows.Forms.Label()
        Me.Label213 = New System.Windows.Forms.Label()
        Me.sr45 = New System.Windows.Forms.Label()
        Me.gr1_45 = New System.Windows.Forms.Label()
        Me.Label221 = New System.Windows.Forms.Label()
        Me.pr_przepl45 = New System.Windows.Forms.Label()
        Me.opor_45 = New System.Windows.Forms.Label()
        Me.wybor_sr45 = New System.Windows.Forms.RadioButton()
        Me.sprawdz_sr45 = New System.Windows.Forms.Label()
        Me.pr_przepl200 = New System.Windows.Forms.Label()
        Me.opor_200 = New System.Windows.Forms.Label()
        Me.wybor_sr200 = New System.Windows.Forms.RadioButton()
        Me.sprawdz_sr200 = New System.Windows.Forms.Label()
        Me.sr_poz45_label = New System.Windows.Forms.Label()
        Me.Label398 = New System.Windows.Forms.Label()
        Me.gr_poz45 = New System.Windows.Forms.Label()
        Me.przepl_poz45 = New System.Windows.Forms.Label()
        Me.opor_poz45 = New System.Windows.Forms.Label()
        Me.sr_zew_poz45 = New System.Windows.Forms.Label()
        Me.gr_poz1_25 = New System.Windows.Forms.Label()
        Me.sr_zew_poz25 = New System.Windows.Forms.Label()
        Me.sr_wew_poz25 = New System.Windows.Forms.Label()
        Me.GroupBox31 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel30 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.grunt_wodonosny_radio_poz = New System.Windows.Forms.Label()
        Me.grunt_spoisty_radio_poz = New System.Windows.Forms.Label()
        Me.grunt_suchy_radio_poz = New System.Windows.Forms.Label()
        Me.Label408 = New System.Windows.Forms.Label()
        Me.Label407 = New System.Windows.Forms.Label()
        Me.Label406 = New System.Windows.Forms.Label()
        Me.Label404 = New System.Windows.Forms.Label()
        Me.Label403 = New System.Windows.Forms.Label()
        Me.Label226 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.opory_roznica_temp = New System.Windows.Forms.NumericUpDown()
        Me.opory_temp_zasil = New System.Windows.Forms.NumericUpDown()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GroupBox27 = New System.Windows.Forms.GroupBox()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.wynik_pary = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label380 = New System.Windows.Forms.Label()
        Me.przyjeto_do_obl = New System.Windows.Forms.TextBox()
        Me.Label369 = New System.Windows.Forms.Label()
        Me.ile_obiegow = New System.Windows.Forms.TextBox()
        Me.GroupBox26 = New System.Windows.Forms.GroupBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.ile_odwiertow = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.niedowym = New System.Windows.Forms.Label()
        Me.gleb_obiegow = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label396 = New System.Windows.Forms.Label()
        Me.Label357 = New System.Windows.Forms.Label()
        Me.Label356 = New System.Windows.Forms.Label()
        Me.Label354 = New System.Windows.Forms.Label()
        Me.grunt_sr_pion = New System.Windows.Forms.Label()
        Me.grunt_norm_pion = New System.Windows.Forms.Label()
        Me.grunt_zle_pion = New System.Windows.Forms.Label()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.gleb_odwiertu = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IxtaLin))
        Me.wydruk_zapotrz_rok_razem = New System.Windows.Forms.Label()
        Me.wydruk_zapotrz_moc_grz = New System.Windows.Forms.Label()
        Me.wydruk_zapotrz_en_rok = New System.Windows.Forms.Label()
        Me.Label271 = New System.Windows.Forms.Label()
        Me.Label272 = New System.Windows.Forms.Label()
        Me.Label278 = New System.Windows.Forms.Label()
        Me.Label286 = New System.Windows.Forms.Label()
        Me.Label294 = New System.Windows.Forms.Label()
        Me.Label295 = New System.Windows.Forms.Label()
        Me.Label296 = New System.Windows.Forms.Label()
        Me.Label269 = New System.Windows.Forms.Label()
        Me.wydruk_zapotrz_en_cwu = New System.Windows.Forms.Label()
        Me.Label223 = New System.Windows.Forms.Label()
        Me.Label204 = New System.Windows.Forms.Label()
        Me.Label216 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.drukuj = New System.Windows.Forms.Button()
        Me.opory_roznica_temp_old = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.CheckForUpdatesMenuItem = New System.Windows.Forms.MenuItem()
        Me.UpdaterOptionsMenuItem = New System.Windows.Forms.MenuItem()
        Me.MenuItem_about = New System.Windows.Forms.MenuItem()
        Me.MenuItem_konto = New System.Windows.Forms.MenuItem()
        Me.MainMenu2 = New System.Windows.Forms.MainMenu(Me.components)
        Me.MenuItem3 = New System.Windows.Forms.MenuItem()
        Me.TabControl1.SuspendLayout()
        Me.tab_main_dane_podst.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.wybrany_kolektor_image, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.tab_main_poziomy.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.TableLayoutPanel30.SuspendLayout()
        Me.TableLayoutPanel29.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.tab_main_pionowy.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.tab_main_opory.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.Tab_przew_gl.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.TableLayoutPanel24.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.Tab_poziomy.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.TableLayoutPanel23.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        Me.Tab_pionowy.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.TableLayoutPanel25.SuspendLayout()
        Me.TableLayoutPanel11.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.TableLayoutPanel10.SuspendLayout()
        Me.Tab_rury.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.TableLayoutPanel26.SuspendLayout()
        Me.TableLayoutPanel12.SuspendLayout()
        Me.TableLayoutPanel13.SuspendLayout()
        Me.TableLayoutPanel14.SuspendLayout()
        Me.Tab_opory_razem.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.opory_roznica_temp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.opory_temp_zasil, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox15.SuspendLayout()
        Me.tabelka_podzial_instalacji.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.tab_main_wydruk.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel28.SuspendLayout()
        Me.TableLayoutPanel27.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        Me.TableLayoutPanel22.SuspendLayout()
        Me.TableLayoutPanel21.SuspendLayout()
        Me.TableLayoutPanel20.SuspendLayout()
        Me.TableLayoutPanel19.SuspendLayout()
        Me.TableLayoutPanel18.SuspendLayout()
        Me.TableLayoutPanel17.SuspendLayout()
        Me.TableLayoutPanel16.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel15.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Controls.Add(Me.tab_main_dane_podst)
        Me.TabControl1.Controls.Add(Me.tab_main_poziomy)
        Me.TabControl1.Controls.Add(Me.tab_main_pionowy)
        Me.TabControl1.Controls.Add(Me.tab_main_opory)
        Me.TabControl1.Controls.Add(Me.tab_main_wydruk)
        Me.TabControl1.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'tab_main_dane_podst
        '
        Me.tab_main_dane_podst.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.tab_main_dane_podst.AllowDrop = True
        resources.ApplyResources(Me.tab_main_dane_podst, "tab_main_dane_podst")
        Me.tab_main_dane_podst.BackColor = System.Drawing.Color.LightGray
        Me.tab_main_dane_podst.Controls.Add(Me.Panel4)
        Me.tab_main_dane_podst.Cursor = System.Windows.Forms.Cursors.Default
        Me.tab_main_dane_podst.Name = "tab_main_dane_podst"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.GroupBox23)
        Me.Panel4.Controls.Add(Me.GroupBox4)
        Me.Panel4.Controls.Add(Me.GroupBox6)
        Me.Panel4.Controls.Add(Me.GroupBox5)
        Me.Panel4.Controls.Add(Me.GroupBox3)
        Me.Panel4.Controls.Add(Me.GroupBox1)
        Me.Panel4.Controls.Add(Me.GroupBox2)
        resources.ApplyResources(Me.Panel4, "Panel4")
        Me.Panel4.Name = "Panel4"
        '
        'GroupBox23
        '
        resources.ApplyResources(Me.GroupBox23, "GroupBox23")
        Me.GroupBox23.Controls.Add(Me.Label3)
        Me.GroupBox23.ForeColor = System.Drawing.Color.Black
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.TabStop = False
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Name = "Label3"
        '
        'GroupBox4
        '
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.zapotrz_razem)
        Me.GroupBox4.Controls.Add(Me.Label25)
        Me.GroupBox4.ForeColor = System.Drawing.Color.DimGray
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'zapotrz_razem
        '
        resources.ApplyResources(Me.zapotrz_razem, "zapotrz_razem")
        Me.zapotrz_razem.ForeColor = System.Drawing.Color.Red
        Me.zapotrz_razem.Name = "zapotrz_razem"
        '
        'Label25
        '
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Name = "Label25"
        '
        'GroupBox6
        '
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.Controls.Add(Me.cop_podst)
        Me.GroupBox6.Controls.Add(Me.moc_chl_pompy)
        Me.GroupBox6.Controls.Add(Me.Button3)
        Me.GroupBox6.Controls.Add(Me.pobor_en)
        Me.GroupBox6.Controls.Add(Me.czas_pracy_pompy)
        Me.GroupBox6.Controls.Add(Me.czas_pracy_info)
        Me.GroupBox6.Controls.Add(Me.czas_pracy_info1)
        Me.GroupBox6.Controls.Add(Me.Label34)
        Me.GroupBox6.Controls.Add(Me.Label33)
        Me.GroupBox6.Controls.Add(Me.Label32)
        Me.GroupBox6.Controls.Add(Me.Label31)
        Me.GroupBox6.Controls.Add(Me.Label30)
        Me.GroupBox6.Controls.Add(Me.Label29)
        Me.GroupBox6.Controls.Add(Me.Label28)
        Me.GroupBox6.Controls.Add(Me.Label27)
        Me.GroupBox6.Controls.Add(Me.moc_pompy)
        Me.GroupBox6.Controls.Add(Me.Label26)
        Me.GroupBox6.ForeColor = System.Drawing.Color.DimGray
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        '
        'cop_podst
        '
        resources.ApplyResources(Me.cop_podst, "cop_podst")
        Me.cop_podst.Name = "cop_podst"
        '
        'moc_chl_pompy
        '
        Me.moc_chl_pompy.BackColor = System.Drawing.Color.LightGray
        Me.moc_chl_pompy.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.moc_chl_pompy.ForeColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.moc_chl_pompy, "moc_chl_pompy")
        Me.moc_chl_pompy.Name = "moc_chl_pompy"
        Me.moc_chl_pompy.ReadOnly = True
        '
        'Button3
        '
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.Name = "Button3"
        Me.Button3.TabStop = False
        Me.Button3.UseVisualStyleBackColor = True
        '
        'pobor_en
        '
        Me.pobor_en.BackColor = System.Drawing.Color.LightGray
        Me.pobor_en.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.pobor_en.ForeColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.pobor_en, "pobor_en")
        Me.pobor_en.Name = "pobor_en"
        Me.pobor_en.ReadOnly = True
        '
        'czas_pracy_pompy
        '
        Me.czas_pracy_pompy.BackColor = System.Drawing.Color.Silver
        resources.ApplyResources(Me.czas_pracy_pompy, "czas_pracy_pompy")
        Me.czas_pracy_pompy.ForeColor = System.Drawing.Color.Red
        Me.czas_pracy_pompy.Name = "czas_pracy_pompy"
        '
        'czas_pracy_info
        '
        Me.czas_pracy_info.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.czas_pracy_info.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.czas_pracy_info, "czas_pracy_info")
        Me.czas_pracy_info.ForeColor = System.Drawing.Color.OrangeRed
        Me.czas_pracy_info.Name = "czas_pracy_info"
        '
        'czas_pracy_info1
        '
        Me.czas_pracy_info1.BackColor = System.Drawing.Color.LightGray
        Me.czas_pracy_info1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.czas_pracy_info1, "czas_pracy_info1")
        Me.czas_pracy_info1.ForeColor = System.Drawing.Color.Red
        Me.czas_pracy_info1.Name = "czas_pracy_info1"
        '
        'Label34
        '
        resources.ApplyResources(Me.Label34, "Label34")
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Name = "Label34"
        '
        'Label33
        '
        resources.ApplyResources(Me.Label33, "Label33")
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Name = "Label33"
        '
        'Label32
        '
        resources.ApplyResources(Me.Label32, "Label32")
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Name = "Label32"
        '
        'Label31
        '
        resources.ApplyResources(Me.Label31, "Label31")
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Name = "Label31"
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Gainsboro
        resources.ApplyResources(Me.Label30, "Label30")
        Me.Label30.ForeColor = System.Drawing.Color.Red
        Me.Label30.Name = "Label30"
        '
        'Label29
        '
        resources.ApplyResources(Me.Label29, "Label29")
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Name = "Label29"
        '
        'Label28
        '
        resources.ApplyResources(Me.Label28, "Label28")
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Name = "Label28"
        '
        'Label27
        '
        resources.ApplyResources(Me.Label27, "Label27")
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Name = "Label27"
        '
        'moc_pompy
        '
        resources.ApplyResources(Me.moc_pompy, "moc_pompy")
        Me.moc_pompy.Name = "moc_pompy"
        '
        'Label26
        '
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Name = "Label26"
        '
        'GroupBox5
        '
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.Controls.Add(Me.wybrany_kolektor_image)
        Me.GroupBox5.Controls.Add(Me.info_kolektor)
        Me.GroupBox5.Controls.Add(Me.Label24)
        Me.GroupBox5.Controls.Add(Me.ComboBox1)
        Me.GroupBox5.ForeColor = System.Drawing.Color.DimGray
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
        '
        'wybrany_kolektor_image
        '
        resources.ApplyResources(Me.wybrany_kolektor_image, "wybrany_kolektor_image")
        Me.wybrany_kolektor_image.Name = "wybrany_kolektor_image"
        Me.wybrany_kolektor_image.TabStop = False
        '
        'info_kolektor
        '
        Me.info_kolektor.BackColor = System.Drawing.Color.LightGray
        Me.info_kolektor.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.info_kolektor, "info_kolektor")
        Me.info_kolektor.ForeColor = System.Drawing.Color.Red
        Me.info_kolektor.Name = "info_kolektor"
        Me.info_kolektor.ReadOnly = True
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Name = "Label24"
        '
        'ComboBox1
        '
        Me.ComboBox1.AutoCompleteCustomSource.AddRange(New String() {resources.GetString("ComboBox1.AutoCompleteCustomSource")})
        Me.ComboBox1.CausesValidation = False
        Me.ComboBox1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox1, "ComboBox1")
        Me.ComboBox1.Items.AddRange(New Object() {resources.GetString("ComboBox1.Items"), resources.GetString("ComboBox1.Items1")})
        Me.ComboBox1.Name = "ComboBox1"
        '
        'GroupBox3
        '
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Controls.Add(Me.zapotrz_en_rok)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.Button2)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.temp_zw)
        Me.GroupBox3.Controls.Add(Me.temp_cwu)
        Me.GroupBox3.Controls.Add(Me.il_cwu)
        Me.GroupBox3.Controls.Add(Me.il_osob)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.ForeColor = System.Drawing.Color.DimGray
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'zapotrz_en_rok
        '
        Me.zapotrz_en_rok.BackColor = System.Drawing.Color.Silver
        resources.ApplyResources(Me.zapotrz_en_rok, "zapotrz_en_rok")
        Me.zapotrz_en_rok.ForeColor = System.Drawing.Color.Red
        Me.zapotrz_en_rok.Name = "zapotrz_en_rok"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Name = "Label14"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Name = "Label15"
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Name = "Label16"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Name = "Label17"
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Name = "Label18"
        '
        'Button2
        '
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Name = "Button2"
        Me.Button2.TabStop = False
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Gainsboro
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label19.Name = "Label19"
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Name = "Label20"
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Name = "Label21"
        '
        'Label22
        '
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Name = "Label22"
        '
        'temp_zw
        '
        resources.ApplyResources(Me.temp_zw, "temp_zw")
        Me.temp_zw.Name = "temp_zw"
        '
        'temp_cwu
        '
        resources.ApplyResources(Me.temp_cwu, "temp_cwu")
        Me.temp_cwu.Name = "temp_cwu"
        '
        'il_cwu
        '
        resources.ApplyResources(Me.il_cwu, "il_cwu")
        Me.il_cwu.Name = "il_cwu"
        '
        'il_osob
        '
        resources.ApplyResources(Me.il_osob, "il_osob")
        Me.il_osob.Name = "il_osob"
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Name = "Label23"
        '
        'GroupBox1
        '
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.zapotrz_rok_wlasna)
        Me.GroupBox1.Controls.Add(Me.check_en1_war_wlas)
        Me.GroupBox1.Controls.Add(Me.button_pomoc)
        Me.GroupBox1.Controls.Add(Me.zapotrz_rok)
        Me.GroupBox1.Controls.Add(Me.zapotrzebowanie)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label2007)
        Me.GroupBox1.Controls.Add(Me.Label2003)
        Me.GroupBox1.Controls.Add(Me.Label2005)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Label2006)
        Me.GroupBox1.Controls.Add(Me.Label2004)
        Me.GroupBox1.Controls.Add(Me.Label2002)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.wskaz_na_ener)
        Me.GroupBox1.Controls.Add(Me.wskaz_na_moc)
        Me.GroupBox1.Controls.Add(Me.pow_budynku)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox1.ForeColor = System.Drawing.Color.DimGray
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'zapotrz_rok_wlasna
        '
        Me.zapotrz_rok_wlasna.BackColor = System.Drawing.Color.LightGray
        Me.zapotrz_rok_wlasna.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.zapotrz_rok_wlasna, "zapotrz_rok_wlasna")
        Me.zapotrz_rok_wlasna.ForeColor = System.Drawing.Color.Black
        Me.zapotrz_rok_wlasna.Name = "zapotrz_rok_wlasna"
        '
        'check_en1_war_wlas
        '
        resources.ApplyResources(Me.check_en1_war_wlas, "check_en1_war_wlas")
        Me.check_en1_war_wlas.ForeColor = System.Drawing.Color.Black
        Me.check_en1_war_wlas.Name = "check_en1_war_wlas"
        Me.check_en1_war_wlas.UseVisualStyleBackColor = True
        '
        'button_pomoc
        '
        Me.button_pomoc.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.button_pomoc, "button_pomoc")
        Me.button_pomoc.ForeColor = System.Drawing.Color.Black
        Me.button_pomoc.Name = "button_pomoc"
        Me.button_pomoc.TabStop = False
        Me.button_pomoc.UseVisualStyleBackColor = True
        '
        'zapotrz_rok
        '
        Me.zapotrz_rok.BackColor = System.Drawing.Color.Silver
        resources.ApplyResources(Me.zapotrz_rok, "zapotrz_rok")
        Me.zapotrz_rok.ForeColor = System.Drawing.Color.White
        Me.zapotrz_rok.Name = "zapotrz_rok"
        '
        'zapotrzebowanie
        '
        Me.zapotrzebowanie.ForeColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.zapotrzebowanie, "zapotrzebowanie")
        Me.zapotrzebowanie.Name = "zapotrzebowanie"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Name = "Label13"
        '
        'Label2007
        '
        resources.ApplyResources(Me.Label2007, "Label2007")
        Me.Label2007.ForeColor = System.Drawing.Color.Black
        Me.Label2007.Name = "Label2007"
        '
        'Label2003
        '
        resources.ApplyResources(Me.Label2003, "Label2003")
        Me.Label2003.ForeColor = System.Drawing.Color.Black
        Me.Label2003.Name = "Label2003"
        '
        'Label2005
        '
        resources.ApplyResources(Me.Label2005, "Label2005")
        Me.Label2005.ForeColor = System.Drawing.Color.Black
        Me.Label2005.Name = "Label2005"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Name = "Label9"
        '
        'Button1
        '
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Name = "Button1"
        Me.Button1.TabStop = False
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label2006
        '
        Me.Label2006.BackColor = System.Drawing.Color.Gainsboro
        resources.ApplyResources(Me.Label2006, "Label2006")
        Me.Label2006.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label2006.Name = "Label2006"
        '
        'Label2004
        '
        Me.Label2004.BackColor = System.Drawing.Color.LightGray
        resources.ApplyResources(Me.Label2004, "Label2004")
        Me.Label2004.ForeColor = System.Drawing.Color.Black
        Me.Label2004.Name = "Label2004"
        '
        'Label2002
        '
        Me.Label2002.BackColor = System.Drawing.Color.LightGray
        resources.ApplyResources(Me.Label2002, "Label2002")
        Me.Label2002.ForeColor = System.Drawing.Color.Black
        Me.Label2002.Name = "Label2002"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.LightGray
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Name = "Label5"
        '
        'wskaz_na_ener
        '
        resources.ApplyResources(Me.wskaz_na_ener, "wskaz_na_ener")
        Me.wskaz_na_ener.ForeColor = System.Drawing.Color.Black
        Me.wskaz_na_ener.Name = "wskaz_na_ener"
        '
        'wskaz_na_moc
        '
        resources.ApplyResources(Me.wskaz_na_moc, "wskaz_na_moc")
        Me.wskaz_na_moc.ForeColor = System.Drawing.Color.Black
        Me.wskaz_na_moc.Name = "wskaz_na_moc"
        '
        'pow_budynku
        '
        resources.ApplyResources(Me.pow_budynku, "pow_budynku")
        Me.pow_budynku.ForeColor = System.Drawing.Color.Black
        Me.pow_budynku.Name = "pow_budynku"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.LightGray
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Name = "Label4"
        '
        'GroupBox2
        '
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Controls.Add(Me.obiekt_klient)
        Me.GroupBox2.Controls.Add(Me.Label2001)
        Me.GroupBox2.Controls.Add(Me.Label2000)
        Me.GroupBox2.Controls.Add(Me.opracowal)
        Me.GroupBox2.ForeColor = System.Drawing.Color.DimGray
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'obiekt_klient
        '
        resources.ApplyResources(Me.obiekt_klient, "obiekt_klient")
        Me.obiekt_klient.Name = "obiekt_klient"
        '
        'Label2001
        '
        resources.ApplyResources(Me.Label2001, "Label2001")
        Me.Label2001.ForeColor = System.Drawing.Color.Black
        Me.Label2001.Name = "Label2001"
        '
        'Label2000
        '
        resources.ApplyResources(Me.Label2000, "Label2000")
        Me.Label2000.ForeColor = System.Drawing.Color.Black
        Me.Label2000.Name = "Label2000"
        '
        'opracowal
        '
        resources.ApplyResources(Me.opracowal, "opracowal")
        Me.opracowal.Name = "opracowal"
        '
        'tab_main_poziomy
        '
        Me.tab_main_poziomy.AllowDrop = True
        resources.ApplyResources(Me.tab_main_poziomy, "tab_main_poziomy")
        Me.tab_main_poziomy.BackColor = System.Drawing.Color.LightGray
        Me.tab_main_poziomy.Controls.Add(Me.Panel3)
        Me.tab_main_poziomy.ForeColor = System.Drawing.Color.Red
        Me.tab_main_poziomy.Name = "tab_main_poziomy"
        '
        'Panel3
        '
        Me.Panel3.CausesValidation = False
        Me.Panel3.Controls.Add(Me.GroupBox29)
        Me.Panel3.Controls.Add(Me.GroupBox14)
        Me.Panel3.Controls.Add(Me.GroupBox11)
        Me.Panel3.Controls.Add(Me.PictureBox2)
        Me.Panel3.Controls.Add(Me.PictureBox4)
        Me.Panel3.Controls.Add(Me.GroupBox13)
        Me.Panel3.Controls.Add(Me.GroupBox12)
        resources.ApplyResources(Me.Panel3, "Panel3")
        Me.Panel3.Name = "Panel3"
        '
        'GroupBox29
        '
        resources.ApplyResources(Me.GroupBox29, "GroupBox29")
        Me.GroupBox29.Controls.Add(Me.PictureBox10)
        Me.GroupBox29.Controls.Add(Me.LinkLabel5)
        Me.GroupBox29.ForeColor = System.Drawing.Color.DimGray
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.TabStop = False
        '
        'PictureBox10
        '
        resources.ApplyResources(Me.PictureBox10, "PictureBox10")
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.TabStop = False
        '
        'LinkLabel5
        '
        resources.ApplyResources(Me.LinkLabel5, "LinkLabel5")
        Me.LinkLabel5.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.TabStop = True
        '
        'GroupBox14
        '
        resources.ApplyResources(Me.GroupBox14, "GroupBox14")
        Me.GroupBox14.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox14.Controls.Add(Me.wynik_obieg_m_poz_war_wlas)
        Me.GroupBox14.Controls.Add(Me.Label382)
        Me.GroupBox14.Controls.Add(Me.check_wynik_obieg_m_poz_war_wlas)
        Me.GroupBox14.Controls.Add(Me.GroupBox25)
        Me.GroupBox14.Controls.Add(Me.Label121)
        Me.GroupBox14.Controls.Add(Me.wynik_obieg_m_poz)
        Me.GroupBox14.Controls.Add(Me.Label119)
        Me.GroupBox14.Controls.Add(Me.wynik_obieg_sol_poz)
        Me.GroupBox14.Controls.Add(Me.Label114)
        Me.GroupBox14.Controls.Add(Me.Label115)
        Me.GroupBox14.Controls.Add(Me.Label117)
        Me.GroupBox14.Controls.Add(Me.Label118)
        Me.GroupBox14.ForeColor = System.Drawing.Color.DimGray
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.TabStop = False
        '
        'wynik_obieg_m_poz_war_wlas
        '
        Me.wynik_obieg_m_poz_war_wlas.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.wynik_obieg_m_poz_war_wlas.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.HistoryList
        Me.wynik_obieg_m_poz_war_wlas.BackColor = System.Drawing.Color.LightGray
        Me.wynik_obieg_m_poz_war_wlas.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.wynik_obieg_m_poz_war_wlas, "wynik_obieg_m_poz_war_wlas")
        Me.wynik_obieg_m_poz_war_wlas.ForeColor = System.Drawing.Color.Red
        Me.wynik_obieg_m_poz_war_wlas.Name = "wynik_obieg_m_poz_war_wlas"
        '
        'Label382
        '
        resources.ApplyResources(Me.Label382, "Label382")
        Me.Label382.BackColor = System.Drawing.Color.Transparent
        Me.Label382.ForeColor = System.Drawing.Color.Red
        Me.Label382.Name = "Label382"
        '
        'check_wynik_obieg_m_poz_war_wlas
        '
        resources.ApplyResources(Me.check_wynik_obieg_m_poz_war_wlas, "check_wynik_obieg_m_poz_war_wlas")
        Me.check_wynik_obieg_m_poz_war_wlas.ForeColor = System.Drawing.Color.Black
        Me.check_wynik_obieg_m_poz_war_wlas.Name = "check_wynik_obieg_m_poz_war_wlas"
        Me.check_wynik_obieg_m_poz_war_wlas.UseVisualStyleBackColor = True
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.Label2)
        Me.GroupBox25.Controls.Add(Me.Label44)
        resources.ApplyResources(Me.GroupBox25, "GroupBox25")
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.TabStop = False
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Name = "Label2"
        '
        'Label44
        '
        resources.ApplyResources(Me.Label44, "Label44")
        Me.Label44.ForeColor = System.Drawing.Color.Red
        Me.Label44.Name = "Label44"
        '
        'Label121
        '
        resources.ApplyResources(Me.Label121, "Label121")
        Me.Label121.BackColor = System.Drawing.Color.Transparent
        Me.Label121.ForeColor = System.Drawing.Color.Red
        Me.Label121.Name = "Label121"
        '
        'wynik_obieg_m_poz
        '
        resources.ApplyResources(Me.wynik_obieg_m_poz, "wynik_obieg_m_poz")
        Me.wynik_obieg_m_poz.BackColor = System.Drawing.Color.LightGray
        Me.wynik_obieg_m_poz.ForeColor = System.Drawing.Color.Red
        Me.wynik_obieg_m_poz.Name = "wynik_obieg_m_poz"
        '
        'Label119
        '
        resources.ApplyResources(Me.Label119, "Label119")
        Me.Label119.ForeColor = System.Drawing.Color.Black
        Me.Label119.Name = "Label119"
        '
        'wynik_obieg_sol_poz
        '
        resources.ApplyResources(Me.wynik_obieg_sol_poz, "wynik_obieg_sol_poz")
        Me.wynik_obieg_sol_poz.BackColor = System.Drawing.Color.LightGray
        Me.wynik_obieg_sol_poz.ForeColor = System.Drawing.Color.Red
        Me.wynik_obieg_sol_poz.Name = "wynik_obieg_sol_poz"
        '
        'Label114
        '
        resources.ApplyResources(Me.Label114, "Label114")
        Me.Label114.BackColor = System.Drawing.Color.Transparent
        Me.Label114.ForeColor = System.Drawing.Color.Red
        Me.Label114.Name = "Label114"
        '
        'Label115
        '
        resources.ApplyResources(Me.Label115, "Label115")
        Me.Label115.ForeColor = System.Drawing.Color.Black
        Me.Label115.Name = "Label115"
        '
        'Label117
        '
        resources.ApplyResources(Me.Label117, "Label117")
        Me.Label117.ForeColor = System.Drawing.Color.Black
        Me.Label117.Name = "Label117"
        '
        'Label118
        '
        resources.ApplyResources(Me.Label118, "Label118")
        Me.Label118.ForeColor = System.Drawing.Color.Red
        Me.Label118.Name = "Label118"
        '
        'GroupBox11
        '
        resources.ApplyResources(Me.GroupBox11, "GroupBox11")
        Me.GroupBox11.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox11.Controls.Add(Me.cop_poz)
        Me.GroupBox11.Controls.Add(Me.zwieksz_moc_wod_poz)
        Me.GroupBox11.Controls.Add(Me.ilosc_cwu_poz)
        Me.GroupBox11.Controls.Add(Me.liczba_os_cwu_poz)
        Me.GroupBox11.Controls.Add(Me.norm_obc_poz)
        Me.GroupBox11.Controls.Add(Me.Label64)
        Me.GroupBox11.Controls.Add(Me.Label65)
        Me.GroupBox11.Controls.Add(Me.Label82)
        Me.GroupBox11.Controls.Add(Me.Label84)
        Me.GroupBox11.Controls.Add(Me.Label85)
        Me.GroupBox11.Controls.Add(Me.Label86)
        Me.GroupBox11.Controls.Add(Me.Label87)
        Me.GroupBox11.Controls.Add(Me.Label88)
        Me.GroupBox11.Controls.Add(Me.Label89)
        Me.GroupBox11.Controls.Add(Me.Label90)
        Me.GroupBox11.Controls.Add(Me.Label91)
        Me.GroupBox11.Controls.Add(Me.Label92)
        Me.GroupBox11.Controls.Add(Me.Label93)
        Me.GroupBox11.Controls.Add(Me.Label94)
        Me.GroupBox11.Controls.Add(Me.Label95)
        Me.GroupBox11.Controls.Add(Me.zwieksz_moc_poz)
        Me.GroupBox11.Controls.Add(Me.calk_moc_chl_poz)
        Me.GroupBox11.Controls.Add(Me.calk_moc_grz_poz)
        Me.GroupBox11.ForeColor = System.Drawing.Color.DimGray
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.TabStop = False
        '
        'cop_poz
        '
        resources.ApplyResources(Me.cop_poz, "cop_poz")
        Me.cop_poz.BackColor = System.Drawing.Color.LightGray
        Me.cop_poz.ForeColor = System.Drawing.Color.Red
        Me.cop_poz.Name = "cop_poz"
        '
        'zwieksz_moc_wod_poz
        '
        resources.ApplyResources(Me.zwieksz_moc_wod_poz, "zwieksz_moc_wod_poz")
        Me.zwieksz_moc_wod_poz.BackColor = System.Drawing.Color.Transparent
        Me.zwieksz_moc_wod_poz.ForeColor = System.Drawing.Color.Red
        Me.zwieksz_moc_wod_poz.Name = "zwieksz_moc_wod_poz"
        '
        'ilosc_cwu_poz
        '
        resources.ApplyResources(Me.ilosc_cwu_poz, "ilosc_cwu_poz")
        Me.ilosc_cwu_poz.BackColor = System.Drawing.Color.Transparent
        Me.ilosc_cwu_poz.ForeColor = System.Drawing.Color.Red
        Me.ilosc_cwu_poz.Name = "ilosc_cwu_poz"
        '
        'liczba_os_cwu_poz
        '
        resources.ApplyResources(Me.liczba_os_cwu_poz, "liczba_os_cwu_poz")
        Me.liczba_os_cwu_poz.BackColor = System.Drawing.Color.Transparent
        Me.liczba_os_cwu_poz.ForeColor = System.Drawing.Color.Red
        Me.liczba_os_cwu_poz.Name = "liczba_os_cwu_poz"
        '
        'norm_obc_poz
        '
        resources.ApplyResources(Me.norm_obc_poz, "norm_obc_poz")
        Me.norm_obc_poz.BackColor = System.Drawing.Color.Transparent
        Me.norm_obc_poz.ForeColor = System.Drawing.Color.Red
        Me.norm_obc_poz.Name = "norm_obc_poz"
        '
        'Label64
        '
        resources.ApplyResources(Me.Label64, "Label64")
        Me.Label64.ForeColor = System.Drawing.Color.Black
        Me.Label64.Name = "Label64"
        '
        'Label65
        '
        resources.ApplyResources(Me.Label65, "Label65")
        Me.Label65.ForeColor = System.Drawing.Color.Black
        Me.Label65.Name = "Label65"
        '
        'Label82
        '
        resources.ApplyResources(Me.Label82, "Label82")
        Me.Label82.ForeColor = System.Drawing.Color.Black
        Me.Label82.Name = "Label82"
        '
        'Label84
        '
        resources.ApplyResources(Me.Label84, "Label84")
        Me.Label84.ForeColor = System.Drawing.Color.Black
        Me.Label84.Name = "Label84"
        '
        'Label85
        '
        resources.ApplyResources(Me.Label85, "Label85")
        Me.Label85.ForeColor = System.Drawing.Color.Black
        Me.Label85.Name = "Label85"
        '
        'Label86
        '
        resources.ApplyResources(Me.Label86, "Label86")
        Me.Label86.ForeColor = System.Drawing.Color.Black
        Me.Label86.Name = "Label86"
        '
        'Label87
        '
        resources.ApplyResources(Me.Label87, "Label87")
        Me.Label87.ForeColor = System.Drawing.Color.Black
        Me.Label87.Name = "Label87"
        '
        'Label88
        '
        resources.ApplyResources(Me.Label88, "Label88")
        Me.Label88.ForeColor = System.Drawing.Color.Black
        Me.Label88.Name = "Label88"
        '
        'Label89
        '
        resources.ApplyResources(Me.Label89, "Label89")
        Me.Label89.ForeColor = System.Drawing.Color.Black
        Me.Label89.Name = "Label89"
        '
        'Label90
        '
        resources.ApplyResources(Me.Label90, "Label90")
        Me.Label90.ForeColor = System.Drawing.Color.Black
        Me.Label90.Name = "Label90"
        '
        'Label91
        '
        resources.ApplyResources(Me.Label91, "Label91")
        Me.Label91.ForeColor = System.Drawing.Color.Black
        Me.Label91.Name = "Label91"
        '
        'Label92
        '
        resources.ApplyResources(Me.Label92, "Label92")
        Me.Label92.ForeColor = System.Drawing.Color.Black
        Me.Label92.Name = "Label92"
        '
        'Label93
        '
        resources.ApplyResources(Me.Label93, "Label93")
        Me.Label93.ForeColor = System.Drawing.Color.Black
        Me.Label93.Name = "Label93"
        '
        'Label94
        '
        resources.ApplyResources(Me.Label94, "Label94")
        Me.Label94.ForeColor = System.Drawing.Color.Black
        Me.Label94.Name = "Label94"
        '
        'Label95
        '
        resources.ApplyResources(Me.Label95, "Label95")
        Me.Label95.ForeColor = System.Drawing.Color.Black
        Me.Label95.Name = "Label95"
        '
        'zwieksz_moc_poz
        '
        resources.ApplyResources(Me.zwieksz_moc_poz, "zwieksz_moc_poz")
        Me.zwieksz_moc_poz.Name = "zwieksz_moc_poz"
        Me.zwieksz_moc_poz.TabStop = False
        '
        'calk_moc_chl_poz
        '
        resources.ApplyResources(Me.calk_moc_chl_poz, "calk_moc_chl_poz")
        Me.calk_moc_chl_poz.BackColor = System.Drawing.Color.Transparent
        Me.calk_moc_chl_poz.ForeColor = System.Drawing.Color.Red
        Me.calk_moc_chl_poz.Name = "calk_moc_chl_poz"
        '
        'calk_moc_grz_poz
        '
        resources.ApplyResources(Me.calk_moc_grz_poz, "calk_moc_grz_poz")
        Me.calk_moc_grz_poz.BackColor = System.Drawing.Color.Transparent
        Me.calk_moc_grz_poz.ForeColor = System.Drawing.Color.Red
        Me.calk_moc_grz_poz.Name = "calk_moc_grz_poz"
        '
        'PictureBox2
        '
        resources.ApplyResources(Me.PictureBox2, "PictureBox2")
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.TabStop = False
        '
        'PictureBox4
        '
        resources.ApplyResources(Me.PictureBox4, "PictureBox4")
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.TabStop = False
        '
        'GroupBox13
        '
        resources.ApplyResources(Me.GroupBox13, "GroupBox13")
        Me.GroupBox13.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox13.Controls.Add(Me.GroupBox31)
        Me.GroupBox13.Controls.Add(Me.zalecane_rozstawy_poz)
        Me.GroupBox13.Controls.Add(Me.Label132)
        Me.GroupBox13.Controls.Add(Me.TableLayoutPanel29)
        Me.GroupBox13.Controls.Add(Me.Label130)
        Me.GroupBox13.Controls.Add(Me.Label109)
        Me.GroupBox13.Controls.Add(Me.calk_dl_sol_poz)
        Me.GroupBox13.Controls.Add(Me.Button7)
        Me.GroupBox13.Controls.Add(Me.Label59)
        Me.GroupBox13.Controls.Add(Me.Label63)
        Me.GroupBox13.ForeColor = System.Drawing.Color.DimGray
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.TabStop = False
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.TableLayoutPanel30)
        resources.ApplyResources(Me.GroupBox31, "GroupBox31")
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.TabStop = False
        '
        'TableLayoutPanel30
        '
        resources.ApplyResources(Me.TableLayoutPanel30, "TableLayoutPanel30")
        Me.TableLayoutPanel30.Controls.Add(Me.Label408, 5, 1)
        Me.TableLayoutPanel30.Controls.Add(Me.Label407, 4, 1)
        Me.TableLayoutPanel30.Controls.Add(Me.Label406, 3, 1)
        Me.TableLayoutPanel30.Controls.Add(Me.Label404, 2, 1)
        Me.TableLayoutPanel30.Controls.Add(Me.Label403, 1, 1)
        Me.TableLayoutPanel30.Controls.Add(Me.Label226, 5, 0)
        Me.TableLayoutPanel30.Controls.Add(Me.Label128, 4, 0)
        Me.TableLayoutPanel30.Controls.Add(Me.Label127, 3, 0)
        Me.TableLayoutPanel30.Controls.Add(Me.Label97, 0, 0)
        Me.TableLayoutPanel30.Controls.Add(Me.Label125, 1, 0)
        Me.TableLayoutPanel30.Controls.Add(Me.Label126, 2, 0)
        Me.TableLayoutPanel30.Controls.Add(Me.Label122, 0, 1)
        Me.TableLayoutPanel30.Name = "TableLayoutPanel30"
        '
        'Label408
        '
        resources.ApplyResources(Me.Label408, "Label408")
        Me.Label408.ForeColor = System.Drawing.Color.Black
        Me.Label408.Name = "Label408"
        '
        'Label407
        '
        resources.ApplyResources(Me.Label407, "Label407")
        Me.Label407.ForeColor = System.Drawing.Color.Black
        Me.Label407.Name = "Label407"
        '
        'Label406
        '
        resources.ApplyResources(Me.Label406, "Label406")
        Me.Label406.ForeColor = System.Drawing.Color.Black
        Me.Label406.Name = "Label406"
        '
        'Label404
        '
        resources.ApplyResources(Me.Label404, "Label404")
        Me.Label404.ForeColor = System.Drawing.Color.Black
        Me.Label404.Name = "Label404"
        '
        'Label403
        '
        resources.ApplyResources(Me.Label403, "Label403")
        Me.Label403.ForeColor = System.Drawing.Color.Black
        Me.Label403.Name = "Label403"
        '
        'Label226
        '
        resources.ApplyResources(Me.Label226, "Label226")
        Me.Label226.ForeColor = System.Drawing.Color.Black
        Me.Label226.Name = "Label226"
        '
        'Label128
        '
        resources.ApplyResources(Me.Label128, "Label128")
        Me.Label128.ForeColor = System.Drawing.Color.Black
        Me.Label128.Name = "Label128"
        '
        'Label127
        '
        resources.ApplyResources(Me.Label127, "Label127")
        Me.Label127.ForeColor = System.Drawing.Color.Black
        Me.Label127.Name = "Label127"
        '
        'Label97
        '
        resources.ApplyResources(Me.Label97, "Label97")
        Me.Label97.ForeColor = System.Drawing.Color.Black
        Me.Label97.Name = "Label97"
        '
        'Label125
        '
        resources.ApplyResources(Me.Label125, "Label125")
        Me.Label125.ForeColor = System.Drawing.Color.Black
        Me.Label125.Name = "Label125"
        '
        'Label126
        '
        resources.ApplyResources(Me.Label126, "Label126")
        Me.Label126.ForeColor = System.Drawing.Color.Black
        Me.Label126.Name = "Label126"
        '
        'Label122
        '
        resources.ApplyResources(Me.Label122, "Label122")
        Me.Label122.ForeColor = System.Drawing.Color.Black
        Me.Label122.Name = "Label122"
        '
        'zalecane_rozstawy_poz
        '
        Me.zalecane_rozstawy_poz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.zalecane_rozstawy_poz, "zalecane_rozstawy_poz")
        Me.zalecane_rozstawy_poz.ForeColor = System.Drawing.Color.Black
        Me.zalecane_rozstawy_poz.Name = "zalecane_rozstawy_poz"
        Me.zalecane_rozstawy_poz.TabStop = False
        Me.zalecane_rozstawy_poz.UseVisualStyleBackColor = True
        '
        'Label132
        '
        resources.ApplyResources(Me.Label132, "Label132")
        Me.Label132.BackColor = System.Drawing.Color.Transparent
        Me.Label132.ForeColor = System.Drawing.Color.Red
        Me.Label132.Name = "Label132"
        '
        'TableLayoutPanel29
        '
        Me.TableLayoutPanel29.BackColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.TableLayoutPanel29, "TableLayoutPanel29")
        Me.TableLayoutPanel29.Controls.Add(Me.Label113, 1, 0)
        Me.TableLayoutPanel29.Controls.Add(Me.Label96, 2, 0)
        Me.TableLayoutPanel29.Controls.Add(Me.RadioButton11, 2, 3)
        Me.TableLayoutPanel29.Controls.Add(Me.Label58, 0, 1)
        Me.TableLayoutPanel29.Controls.Add(Me.Label62, 0, 3)
        Me.TableLayoutPanel29.Controls.Add(Me.RadioButton7, 2, 1)
        Me.TableLayoutPanel29.Controls.Add(Me.RadioButton6, 2, 2)
        Me.TableLayoutPanel29.Controls.Add(Me.Label112, 0, 0)
        Me.TableLayoutPanel29.Controls.Add(Me.Label60, 0, 2)
        Me.TableLayoutPanel29.Controls.Add(Me.wybor_rozstaw_poz32, 1, 1)
        Me.TableLayoutPanel29.Controls.Add(Me.wybor_rozstaw_poz45, 1, 3)
        Me.TableLayoutPanel29.Controls.Add(Me.wybor_rozstaw_poz40, 1, 2)
        Me.TableLayoutPanel29.ForeColor = System.Drawing.Color.DimGray
        Me.TableLayoutPanel29.Name = "TableLayoutPanel29"
        '
        'Label113
        '
        resources.ApplyResources(Me.Label113, "Label113")
        Me.Label113.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label113.ForeColor = System.Drawing.Color.Black
        Me.Label113.Name = "Label113"
        '
        'Label96
        '
        resources.ApplyResources(Me.Label96, "Label96")
        Me.Label96.ForeColor = System.Drawing.Color.Black
        Me.Label96.Name = "Label96"
        '
        'RadioButton11
        '
        resources.ApplyResources(Me.RadioButton11, "RadioButton11")
        Me.RadioButton11.ForeColor = System.Drawing.Color.Black
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.TabStop = True
        Me.RadioButton11.UseVisualStyleBackColor = True
        '
        'Label58
        '
        resources.ApplyResources(Me.Label58, "Label58")
        Me.Label58.ForeColor = System.Drawing.Color.Black
        Me.Label58.Name = "Label58"
        '
        'Label62
        '
        resources.ApplyResources(Me.Label62, "Label62")
        Me.Label62.ForeColor = System.Drawing.Color.Black
        Me.Label62.Name = "Label62"
        '
        'RadioButton7
        '
        resources.ApplyResources(Me.RadioButton7, "RadioButton7")
        Me.RadioButton7.ForeColor = System.Drawing.Color.Black
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        resources.ApplyResources(Me.RadioButton6, "RadioButton6")
        Me.RadioButton6.ForeColor = System.Drawing.Color.Black
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'Label112
        '
        resources.ApplyResources(Me.Label112, "Label112")
        Me.Label112.ForeColor = System.Drawing.Color.Black
        Me.Label112.Name = "Label112"
        '
        'Label60
        '
        resources.ApplyResources(Me.Label60, "Label60")
        Me.Label60.ForeColor = System.Drawing.Color.Black
        Me.Label60.Name = "Label60"
        '
        'wybor_rozstaw_poz32
        '
        Me.wybor_rozstaw_poz32.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.wybor_rozstaw_poz32, "wybor_rozstaw_poz32")
        Me.wybor_rozstaw_poz32.FormattingEnabled = True
        Me.wybor_rozstaw_poz32.Items.AddRange(New Object() {resources.GetString("wybor_rozstaw_poz32.Items"), resources.GetString("wybor_rozstaw_poz32.Items1"), resources.GetString("wybor_rozstaw_poz32.Items2"), resources.GetString("wybor_rozstaw_poz32.Items3")})
        Me.wybor_rozstaw_poz32.Name = "wybor_rozstaw_poz32"
        '
        'wybor_rozstaw_poz45
        '
        Me.wybor_rozstaw_poz45.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.wybor_rozstaw_poz45, "wybor_rozstaw_poz45")
        Me.wybor_rozstaw_poz45.FormattingEnabled = True
        Me.wybor_rozstaw_poz45.Items.AddRange(New Object() {resources.GetString("wybor_rozstaw_poz45.Items"), resources.GetString("wybor_rozstaw_poz45.Items1"), resources.GetString("wybor_rozstaw_poz45.Items2"), resources.GetString("wybor_rozstaw_poz45.Items3")})
        Me.wybor_rozstaw_poz45.Name = "wybor_rozstaw_poz45"
        '
        'wybor_rozstaw_poz40
        '
        Me.wybor_rozstaw_poz40.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.wybor_rozstaw_poz40, "wybor_rozstaw_poz40")
        Me.wybor_rozstaw_poz40.FormattingEnabled = True
        Me.wybor_rozstaw_poz40.Items.AddRange(New Object() {resources.GetString("wybor_rozstaw_poz40.Items"), resources.GetString("wybor_rozstaw_poz40.Items1"), resources.GetString("wybor_rozstaw_poz40.Items2"), resources.GetString("wybor_rozstaw_poz40.Items3")})
        Me.wybor_rozstaw_poz40.Name = "wybor_rozstaw_poz40"
        '
        'Label130
        '
        resources.ApplyResources(Me.Label130, "Label130")
        Me.Label130.ForeColor = System.Drawing.Color.Black
        Me.Label130.Name = "Label130"
        '
        'Label109
        '
        Me.Label109.BackColor = System.Drawing.Color.DarkGray
        Me.Label109.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.Label109, "Label109")
        Me.Label109.Name = "Label109"
        '
        'calk_dl_sol_poz
        '
        resources.ApplyResources(Me.calk_dl_sol_poz, "calk_dl_sol_poz")
        Me.calk_dl_sol_poz.BackColor = System.Drawing.Color.LightGray
        Me.calk_dl_sol_poz.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.calk_dl_sol_poz.ForeColor = System.Drawing.Color.Red
        Me.calk_dl_sol_poz.Name = "calk_dl_sol_poz"
        '
        'Button7
        '
        resources.ApplyResources(Me.Button7, "Button7")
        Me.Button7.ForeColor = System.Drawing.Color.Black
        Me.Button7.Name = "Button7"
        Me.Button7.TabStop = False
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Label59
        '
        resources.ApplyResources(Me.Label59, "Label59")
        Me.Label59.ForeColor = System.Drawing.Color.Black
        Me.Label59.Name = "Label59"
        '
        'Label63
        '
        resources.ApplyResources(Me.Label63, "Label63")
        Me.Label63.ForeColor = System.Drawing.Color.Red
        Me.Label63.Name = "Label63"
        '
        'GroupBox12
        '
        resources.ApplyResources(Me.GroupBox12, "GroupBox12")
        Me.GroupBox12.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox12.Controls.Add(Me.grunt_wodonosny_radio_poz)
        Me.GroupBox12.Controls.Add(Me.grunt_spoisty_radio_poz)
        Me.GroupBox12.Controls.Add(Me.grunt_suchy_radio_poz)
        Me.GroupBox12.Controls.Add(Me.Label391)
        Me.GroupBox12.Controls.Add(Me.czas_pracy_poz)
        Me.GroupBox12.Controls.Add(Me.Label358)
        Me.GroupBox12.Controls.Add(Me.Label360)
        Me.GroupBox12.Controls.Add(Me.Label361)
        Me.GroupBox12.Controls.Add(Me.Label98)
        Me.GroupBox12.Controls.Add(Me.pow_przewodow_poz)
        Me.GroupBox12.Controls.Add(Me.Label100)
        Me.GroupBox12.Controls.Add(Me.RadioButton2)
        Me.GroupBox12.Controls.Add(Me.war_wlas_poz)
        Me.GroupBox12.Controls.Add(Me.RadioButton3)
        Me.GroupBox12.Controls.Add(Me.RadioButton4)
        Me.GroupBox12.Controls.Add(Me.RadioButton5)
        Me.GroupBox12.Controls.Add(Me.Label101)
        Me.GroupBox12.Controls.Add(Me.grunt_wodonosny_poz)
        Me.GroupBox12.Controls.Add(Me.grunt_wilgotny_poz)
        Me.GroupBox12.Controls.Add(Me.grunt_suchy_poz)
        Me.GroupBox12.Controls.Add(Me.Label105)
        Me.GroupBox12.Controls.Add(Me.Label106)
        Me.GroupBox12.Controls.Add(Me.Label107)
        Me.GroupBox12.Controls.Add(Me.Label108)
        Me.GroupBox12.Controls.Add(Me.Button6)
        Me.GroupBox12.Controls.Add(Me.Label110)
        Me.GroupBox12.Controls.Add(Me.Label111)
        Me.GroupBox12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox12.ForeColor = System.Drawing.Color.DimGray
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.TabStop = False
        '
        'grunt_wodonosny_radio_poz
        '
        resources.ApplyResources(Me.grunt_wodonosny_radio_poz, "grunt_wodonosny_radio_poz")
        Me.grunt_wodonosny_radio_poz.ForeColor = System.Drawing.Color.Black
        Me.grunt_wodonosny_radio_poz.Name = "grunt_wodonosny_radio_poz"
        '
        'grunt_spoisty_radio_poz
        '
        resources.ApplyResources(Me.grunt_spoisty_radio_poz, "grunt_spoisty_radio_poz")
        Me.grunt_spoisty_radio_poz.ForeColor = System.Drawing.Color.Black
        Me.grunt_spoisty_radio_poz.Name = "grunt_spoisty_radio_poz"
        '
        'grunt_suchy_radio_poz
        '
        resources.ApplyResources(Me.grunt_suchy_radio_poz, "grunt_suchy_radio_poz")
        Me.grunt_suchy_radio_poz.ForeColor = System.Drawing.Color.Black
        Me.grunt_suchy_radio_poz.Name = "grunt_suchy_radio_poz"
        '
        'Label391
        '
        resources.ApplyResources(Me.Label391, "Label391")
        Me.Label391.ForeColor = System.Drawing.Color.Black
        Me.Label391.Name = "Label391"
        '
        'czas_pracy_poz
        '
        resources.ApplyResources(Me.czas_pracy_poz, "czas_pracy_poz")
        Me.czas_pracy_poz.ForeColor = System.Drawing.Color.Black
        Me.czas_pracy_poz.Name = "czas_pracy_poz"
        '
        'Label358
        '
        resources.ApplyResources(Me.Label358, "Label358")
        Me.Label358.BackColor = System.Drawing.Color.Transparent
        Me.Label358.ForeColor = System.Drawing.Color.Black
        Me.Label358.Name = "Label358"
        '
        'Label360
        '
        resources.ApplyResources(Me.Label360, "Label360")
        Me.Label360.BackColor = System.Drawing.Color.Transparent
        Me.Label360.ForeColor = System.Drawing.Color.Black
        Me.Label360.Name = "Label360"
        '
        'Label361
        '
        resources.ApplyResources(Me.Label361, "Label361")
        Me.Label361.BackColor = System.Drawing.Color.Transparent
        Me.Label361.ForeColor = System.Drawing.Color.Black
        Me.Label361.Name = "Label361"
        '
        'Label98
        '
        resources.ApplyResources(Me.Label98, "Label98")
        Me.Label98.BackColor = System.Drawing.Color.Transparent
        Me.Label98.ForeColor = System.Drawing.Color.Red
        Me.Label98.Name = "Label98"
        '
        'pow_przewodow_poz
        '
        resources.ApplyResources(Me.pow_przewodow_poz, "pow_przewodow_poz")
        Me.pow_przewodow_poz.BackColor = System.Drawing.Color.LightGray
        Me.pow_przewodow_poz.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pow_przewodow_poz.ForeColor = System.Drawing.Color.Red
        Me.pow_przewodow_poz.Name = "pow_przewodow_poz"
        '
        'Label100
        '
        resources.ApplyResources(Me.Label100, "Label100")
        Me.Label100.ForeColor = System.Drawing.Color.Black
        Me.Label100.Name = "Label100"
        '
        'RadioButton2
        '
        resources.ApplyResources(Me.RadioButton2, "RadioButton2")
        Me.RadioButton2.ForeColor = System.Drawing.Color.Black
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'war_wlas_poz
        '
        Me.war_wlas_poz.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.war_wlas_poz.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.HistoryList
        resources.ApplyResources(Me.war_wlas_poz, "war_wlas_poz")
        Me.war_wlas_poz.Name = "war_wlas_poz"
        '
        'RadioButton3
        '
        resources.ApplyResources(Me.RadioButton3, "RadioButton3")
        Me.RadioButton3.ForeColor = System.Drawing.Color.Black
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        resources.ApplyResources(Me.RadioButton4, "RadioButton4")
        Me.RadioButton4.ForeColor = System.Drawing.Color.Black
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        resources.ApplyResources(Me.RadioButton5, "RadioButton5")
        Me.RadioButton5.ForeColor = System.Drawing.Color.Black
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'Label101
        '
        resources.ApplyResources(Me.Label101, "Label101")
        Me.Label101.ForeColor = System.Drawing.Color.Black
        Me.Label101.Name = "Label101"
        '
        'grunt_wodonosny_poz
        '
        resources.ApplyResources(Me.grunt_wodonosny_poz, "grunt_wodonosny_poz")
        Me.grunt_wodonosny_poz.ForeColor = System.Drawing.Color.Black
        Me.grunt_wodonosny_poz.Name = "grunt_wodonosny_poz"
        '
        'grunt_wilgotny_poz
        '
        resources.ApplyResources(Me.grunt_wilgotny_poz, "grunt_wilgotny_poz")
        Me.grunt_wilgotny_poz.ForeColor = System.Drawing.Color.Black
        Me.grunt_wilgotny_poz.Name = "grunt_wilgotny_poz"
        '
        'grunt_suchy_poz
        '
        resources.ApplyResources(Me.grunt_suchy_poz, "grunt_suchy_poz")
        Me.grunt_suchy_poz.ForeColor = System.Drawing.Color.Black
        Me.grunt_suchy_poz.Name = "grunt_suchy_poz"
        '
        'Label105
        '
        Me.Label105.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Label105, "Label105")
        Me.Label105.Name = "Label105"
        '
        'Label106
        '
        resources.ApplyResources(Me.Label106, "Label106")
        Me.Label106.ForeColor = System.Drawing.Color.Black
        Me.Label106.Name = "Label106"
        '
        'Label107
        '
        resources.ApplyResources(Me.Label107, "Label107")
        Me.Label107.ForeColor = System.Drawing.Color.Black
        Me.Label107.Name = "Label107"
        '
        'Label108
        '
        resources.ApplyResources(Me.Label108, "Label108")
        Me.Label108.BackColor = System.Drawing.Color.Transparent
        Me.Label108.ForeColor = System.Drawing.Color.Black
        Me.Label108.Name = "Label108"
        '
        'Button6
        '
        resources.ApplyResources(Me.Button6, "Button6")
        Me.Button6.ForeColor = System.Drawing.Color.Black
        Me.Button6.Name = "Button6"
        Me.Button6.TabStop = False
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Label110
        '
        resources.ApplyResources(Me.Label110, "Label110")
        Me.Label110.ForeColor = System.Drawing.Color.Black
        Me.Label110.Name = "Label110"
        '
        'Label111
        '
        resources.ApplyResources(Me.Label111, "Label111")
        Me.Label111.ForeColor = System.Drawing.Color.Red
        Me.Label111.Name = "Label111"
        '
        'tab_main_pionowy
        '
        resources.ApplyResources(Me.tab_main_pionowy, "tab_main_pionowy")
        Me.tab_main_pionowy.BackColor = System.Drawing.Color.LightGray
        Me.tab_main_pionowy.Controls.Add(Me.Panel2)
        Me.tab_main_pionowy.Name = "tab_main_pionowy"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.GroupBox27)
        Me.Panel2.Controls.Add(Me.PictureBox3)
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Controls.Add(Me.GroupBox10)
        Me.Panel2.Controls.Add(Me.GroupBox9)
        Me.Panel2.Controls.Add(Me.GroupBox7)
        Me.Panel2.Controls.Add(Me.GroupBox8)
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Name = "Panel2"
        '
        'GroupBox27
        '
        resources.ApplyResources(Me.GroupBox27, "GroupBox27")
        Me.GroupBox27.Controls.Add(Me.LinkLabel2)
        Me.GroupBox27.Controls.Add(Me.PictureBox8)
        Me.GroupBox27.Controls.Add(Me.PictureBox7)
        Me.GroupBox27.Controls.Add(Me.LinkLabel1)
        Me.GroupBox27.ForeColor = System.Drawing.Color.DimGray
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.TabStop = False
        '
        'LinkLabel2
        '
        resources.ApplyResources(Me.LinkLabel2, "LinkLabel2")
        Me.LinkLabel2.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.TabStop = True
        '
        'PictureBox8
        '
        resources.ApplyResources(Me.PictureBox8, "PictureBox8")
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.TabStop = False
        '
        'PictureBox7
        '
        resources.ApplyResources(Me.PictureBox7, "PictureBox7")
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.TabStop = False
        '
        'LinkLabel1
        '
        resources.ApplyResources(Me.LinkLabel1, "LinkLabel1")
        Me.LinkLabel1.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.TabStop = True
        '
        'PictureBox3
        '
        resources.ApplyResources(Me.PictureBox3, "PictureBox3")
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.TabStop = False
        '
        'PictureBox1
        '
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
    End Sub
End Class
