Partial Class IxtaLin
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IxtaLin))
        resources.ApplyResources(Me.wydruk_rodzaj_glikolu, "wydruk_rodzaj_glikolu")
        Me.wydruk_rodzaj_glikolu.BackColor = System.Drawing.Color.White
        Me.wydruk_rodzaj_glikolu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wydruk_rodzaj_glikolu.Name = "wydruk_rodzaj_glikolu"
        resources.ApplyResources(Me.wydruk_ile_glikolu, "wydruk_ile_glikolu")
        Me.wydruk_ile_glikolu.BackColor = System.Drawing.Color.White
        Me.wydruk_ile_glikolu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wydruk_ile_glikolu.Name = "wydruk_ile_glikolu"
        resources.ApplyResources(Me.Label334, "Label334")
        Me.Label334.Name = "Label334"
        '
        'TableLayoutPanel20
        '
        resources.ApplyResources(Me.TableLayoutPanel20, "TableLayoutPanel20")
        Me.TableLayoutPanel20.Controls.Add(Me.Label329, 0, 1)
        Me.TableLayoutPanel20.Controls.Add(Me.Label330, 0, 2)
        Me.TableLayoutPanel20.Controls.Add(Me.Label331, 0, 3)
        Me.TableLayoutPanel20.Controls.Add(Me.Label332, 0, 4)
        Me.TableLayoutPanel20.Controls.Add(Me.Label333, 0, 5)
        Me.TableLayoutPanel20.Controls.Add(Me.wydruk_calk_moc_chl_poz, 1, 1)
        Me.TableLayoutPanel20.Controls.Add(Me.wydruk_rodzaj_gruntu_poz, 1, 2)
        Me.TableLayoutPanel20.Controls.Add(Me.wydruk_przyj_wyd_gruntu_poz, 1, 3)
        Me.TableLayoutPanel20.Controls.Add(Me.wydruk_pow_kolektora_poz, 1, 4)
        Me.TableLayoutPanel20.Controls.Add(Me.wydruk_rozst_prow_przewodow_poz, 1, 5)
        Me.TableLayoutPanel20.Controls.Add(Me.Label339, 0, 0)
        Me.TableLayoutPanel20.Controls.Add(Me.Label340, 0, 6)
        Me.TableLayoutPanel20.Controls.Add(Me.Label341, 0, 7)
        Me.TableLayoutPanel20.Controls.Add(Me.Label342, 0, 8)
        Me.TableLayoutPanel20.Controls.Add(Me.Label343, 0, 9)
        Me.TableLayoutPanel20.Controls.Add(Me.Label344, 0, 10)
        Me.TableLayoutPanel20.Controls.Add(Me.wydruk_calk_dl_przew_poz, 1, 6)
        Me.TableLayoutPanel20.Controls.Add(Me.wydruk_il_obiegow_poz, 1, 7)
        Me.TableLayoutPanel20.Controls.Add(Me.wydruk_dl_poj_obiegu_poz, 1, 8)
        Me.TableLayoutPanel20.Controls.Add(Me.wydruk_rodzaj_rury_poz, 1, 9)
        Me.TableLayoutPanel20.Controls.Add(Me.wydruk_sr_rury_poz, 1, 10)
        Me.TableLayoutPanel20.Controls.Add(Me.Label326, 2, 1)
        Me.TableLayoutPanel20.Controls.Add(Me.Label338, 2, 3)
        Me.TableLayoutPanel20.Controls.Add(Me.Label349, 2, 4)
        Me.TableLayoutPanel20.Controls.Add(Me.Label350, 2, 5)
        Me.TableLayoutPanel20.Controls.Add(Me.Label353, 2, 6)
        Me.TableLayoutPanel20.Controls.Add(Me.Label355, 2, 8)
        Me.TableLayoutPanel20.Name = "TableLayoutPanel20"
        '
        'Label329
        '
        resources.ApplyResources(Me.Label329, "Label329")
        Me.Label329.Name = "Label329"
        '
        'Label330
        '
        resources.ApplyResources(Me.Label330, "Label330")
        Me.Label330.Name = "Label330"
        '
        'Label331
        '
        resources.ApplyResources(Me.Label331, "Label331")
        Me.Label331.Name = "Label331"
        '
        'Label332
        '
        resources.ApplyResources(Me.Label332, "Label332")
        Me.Label332.Name = "Label332"
        '
        'Label333
        '
        resources.ApplyResources(Me.Label333, "Label333")
        Me.Label333.BackColor = System.Drawing.Color.Transparent
        Me.Label333.Name = "Label333"
        '
        'wydruk_calk_moc_chl_poz
        '
        resources.ApplyResources(Me.wydruk_calk_moc_chl_poz, "wydruk_calk_moc_chl_poz")
        Me.wydruk_calk_moc_chl_poz.BackColor = System.Drawing.Color.White
        Me.wydruk_calk_moc_chl_poz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wydruk_calk_moc_chl_poz.Name = "wydruk_calk_moc_chl_poz"
        '
        'wydruk_rodzaj_gruntu_poz
        '
        resources.ApplyResources(Me.wydruk_rodzaj_gruntu_poz, "wydruk_rodzaj_gruntu_poz")
        Me.wydruk_rodzaj_gruntu_poz.BackColor = System.Drawing.Color.White
        Me.wydruk_rodzaj_gruntu_poz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wydruk_rodzaj_gruntu_poz.Name = "wydruk_rodzaj_gruntu_poz"
        '
        'wydruk_przyj_wyd_gruntu_poz
        '
        resources.ApplyResources(Me.wydruk_przyj_wyd_gruntu_poz, "wydruk_przyj_wyd_gruntu_poz")
        Me.wydruk_przyj_wyd_gruntu_poz.BackColor = System.Drawing.Color.White
        Me.wydruk_przyj_wyd_gruntu_poz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wydruk_przyj_wyd_gruntu_poz.Name = "wydruk_przyj_wyd_gruntu_poz"
        '
        'wydruk_pow_kolektora_poz
        '
        resources.ApplyResources(Me.wydruk_pow_kolektora_poz, "wydruk_pow_kolektora_poz")
        Me.wydruk_pow_kolektora_poz.BackColor = System.Drawing.Color.White
        Me.wydruk_pow_kolektora_poz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wydruk_pow_kolektora_poz.Name = "wydruk_pow_kolektora_poz"
        '
        'wydruk_rozst_prow_przewodow_poz
        '
        resources.ApplyResources(Me.wydruk_rozst_prow_przewodow_poz, "wydruk_rozst_prow_przewodow_poz")
        Me.wydruk_rozst_prow_przewodow_poz.BackColor = System.Drawing.Color.White
        Me.wydruk_rozst_prow_przewodow_poz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wydruk_rozst_prow_przewodow_poz.Name = "wydruk_rozst_prow_przewodow_poz"
        '
        'Label339
        '
        resources.ApplyResources(Me.Label339, "Label339")
        Me.Label339.BackColor = System.Drawing.Color.Gainsboro
        Me.Label339.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label339.Name = "Label339"
        '
        'Label340
        '
        resources.ApplyResources(Me.Label340, "Label340")
        Me.Label340.Name = "Label340"
        '
        'Label341
        '
        resources.ApplyResources(Me.Label341, "Label341")
        Me.Label341.Name = "Label341"
        '
        'Label342
        '
        resources.ApplyResources(Me.Label342, "Label342")
        Me.Label342.Name = "Label342"
        '
        'Label343
        '
        resources.ApplyResources(Me.Label343, "Label343")
        Me.Label343.Name = "Label343"
        '
        'Label344
        '
        resources.ApplyResources(Me.Label344, "Label344")
        Me.Label344.Name = "Label344"
        '
        'wydruk_calk_dl_przew_poz
        '
        resources.ApplyResources(Me.wydruk_calk_dl_przew_poz, "wydruk_calk_dl_przew_poz")
        Me.wydruk_calk_dl_przew_poz.BackColor = System.Drawing.Color.White
        Me.wydruk_calk_dl_przew_poz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wydruk_calk_dl_przew_poz.Name = "wydruk_calk_dl_przew_poz"
        '
        'wydruk_il_obiegow_poz
        '
        resources.ApplyResources(Me.wydruk_il_obiegow_poz, "wydruk_il_obiegow_poz")
        Me.wydruk_il_obiegow_poz.BackColor = System.Drawing.Color.White
        Me.wydruk_il_obiegow_poz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wydruk_il_obiegow_poz.Name = "wydruk_il_obiegow_poz"
        '
        'wydruk_dl_poj_obiegu_poz
        '
        resources.ApplyResources(Me.wydruk_dl_poj_obiegu_poz, "wydruk_dl_poj_obiegu_poz")
        Me.wydruk_dl_poj_obiegu_poz.BackColor = System.Drawing.Color.White
        Me.wydruk_dl_poj_obiegu_poz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wydruk_dl_poj_obiegu_poz.Name = "wydruk_dl_poj_obiegu_poz"
        '
        'wydruk_rodzaj_rury_poz
        '
        resources.ApplyResources(Me.wydruk_rodzaj_rury_poz, "wydruk_rodzaj_rury_poz")
        Me.wydruk_rodzaj_rury_poz.BackColor = System.Drawing.Color.White
        Me.wydruk_rodzaj_rury_poz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wydruk_rodzaj_rury_poz.Name = "wydruk_rodzaj_rury_poz"
        '
        'wydruk_sr_rury_poz
        '
        resources.ApplyResources(Me.wydruk_sr_rury_poz, "wydruk_sr_rury_poz")
        Me.wydruk_sr_rury_poz.BackColor = System.Drawing.Color.White
        Me.wydruk_sr_rury_poz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wydruk_sr_rury_poz.Name = "wydruk_sr_rury_poz"
        '
        'Label326
        '
        resources.ApplyResources(Me.Label326, "Label326")
        Me.Label326.Name = "Label326"
        '
        'Label338
        '
        resources.ApplyResources(Me.Label338, "Label338")
        Me.Label338.Name = "Label338"
        '
        'Label349
        '
        resources.ApplyResources(Me.Label349, "Label349")
        Me.Label349.Name = "Label349"
        '
        'Label350
        '
        resources.ApplyResources(Me.Label350, "Label350")
        Me.Label350.Name = "Label350"
        '
        'Label353
        '
        resources.ApplyResources(Me.Label353, "Label353")
        Me.Label353.Name = "Label353"
        '
        'Label355
        '
        resources.ApplyResources(Me.Label355, "Label355")
        Me.Label355.Name = "Label355"
        '
        'TableLayoutPanel19
        '
        resources.ApplyResources(Me.TableLayoutPanel19, "TableLayoutPanel19")
        Me.TableLayoutPanel19.Controls.Add(Me.Label322, 0, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.Label323, 0, 1)
        Me.TableLayoutPanel19.Controls.Add(Me.Label324, 0, 2)
        Me.TableLayoutPanel19.Controls.Add(Me.Label325, 0, 3)
        Me.TableLayoutPanel19.Controls.Add(Me.wydruk_rodzaj_rury_rozdz, 1, 1)
        Me.TableLayoutPanel19.Controls.Add(Me.wydruk_sr_rury_rozdz, 1, 2)
        Me.TableLayoutPanel19.Controls.Add(Me.wydruk_dl_rur_rozejsc_rozdz, 1, 3)
        Me.TableLayoutPanel19.Controls.Add(Me.wydruk_typ_rury_rozejsc, 2, 1)
        Me.TableLayoutPanel19.Controls.Add(Me.Label337, 2, 3)
        Me.TableLayoutPanel19.Name = "TableLayoutPanel19"
        '
        'Label322
        '
        resources.ApplyResources(Me.Label322, "Label322")
        Me.Label322.BackColor = System.Drawing.Color.Gainsboro
        Me.Label322.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label322.Name = "Label322"
        '
        'Label323
        '
        resources.ApplyResources(Me.Label323, "Label323")
        Me.Label323.Name = "Label323"
        '
        'Label324
        '
        resources.ApplyResources(Me.Label324, "Label324")
        Me.Label324.Name = "Label324"
        '
        'Label325
        '
        resources.ApplyResources(Me.Label325, "Label325")
        Me.Label325.Name = "Label325"
        '
        'wydruk_rodzaj_rury_rozdz
        '
        resources.ApplyResources(Me.wydruk_rodzaj_rury_rozdz, "wydruk_rodzaj_rury_rozdz")
        Me.wydruk_rodzaj_rury_rozdz.BackColor = System.Drawing.Color.White
        Me.wydruk_rodzaj_rury_rozdz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wydruk_rodzaj_rury_rozdz.Name = "wydruk_rodzaj_rury_rozdz"
        '
        'wydruk_sr_rury_rozdz
        '
        resources.ApplyResources(Me.wydruk_sr_rury_rozdz, "wydruk_sr_rury_rozdz")
        Me.wydruk_sr_rury_rozdz.BackColor = System.Drawing.Color.White
        Me.wydruk_sr_rury_rozdz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wydruk_sr_rury_rozdz.Name = "wydruk_sr_rury_rozdz"
        '
        'wydruk_dl_rur_rozejsc_rozdz
        '
        resources.ApplyResources(Me.wydruk_dl_rur_rozejsc_rozdz, "wydruk_dl_rur_rozejsc_rozdz")
        Me.wydruk_dl_rur_rozejsc_rozdz.BackColor = System.Drawing.Color.White
        Me.wydruk_dl_rur_rozejsc_rozdz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wydruk_dl_rur_rozejsc_rozdz.Name = "wydruk_dl_rur_rozejsc_rozdz"
        '
        'wydruk_typ_rury_rozejsc
        '
        resources.ApplyResources(Me.wydruk_typ_rury_rozejsc, "wydruk_typ_rury_rozejsc")
        Me.wydruk_typ_rury_rozejsc.Name = "wydruk_typ_rury_rozejsc"
        '
        'Label337
        '
        resources.ApplyResources(Me.Label337, "Label337")
        Me.Label337.Name = "Label337"
        '
        'TableLayoutPanel18
        '
        resources.ApplyResources(Me.TableLayoutPanel18, "TableLayoutPanel18")
        Me.TableLayoutPanel18.Controls.Add(Me.Label292, 0, 1)
        Me.TableLayoutPanel18.Controls.Add(Me.Label293, 0, 2)
        Me.TableLayoutPanel18.Controls.Add(Me.Label298, 0, 3)
        Me.TableLayoutPanel18.Controls.Add(Me.Label299, 0, 4)
        Me.TableLayoutPanel18.Controls.Add(Me.Label308, 0, 5)
        Me.TableLayoutPanel18.Controls.Add(Me.wydruk_rodzaj_gruntu_pion, 1, 2)
        Me.TableLayoutPanel18.Controls.Add(Me.wydruk_wyd_gruntu_pion, 1, 3)
        Me.TableLayoutPanel18.Controls.Add(Me.wydruk_calk_gleb_odwiert_pion, 1, 4)
        Me.TableLayoutPanel18.Controls.Add(Me.wydruk_przyj_il_odwiert_pion, 1, 5)
        Me.TableLayoutPanel18.Controls.Add(Me.Label315, 0, 0)
        Me.TableLayoutPanel18.Controls.Add(Me.Label316, 0, 6)
        Me.TableLayoutPanel18.Controls.Add(Me.Label317, 0, 7)
        Me.TableLayoutPanel18.Controls.Add(Me.Label318, 0, 8)
        Me.TableLayoutPanel18.Controls.Add(Me.Label319, 0, 9)
        Me.TableLayoutPanel18.Controls.Add(Me.Label320, 0, 10)
        Me.TableLayoutPanel18.Controls.Add(Me.wydruk_gleb_pojedynczy_odwiert_pion, 1, 6)
        Me.TableLayoutPanel18.Controls.Add(Me.wydruk_wielk_rozdz_pion, 1, 7)
        Me.TableLayoutPanel18.Controls.Add(Me.wydruk_rodzaj_rury_pion, 1, 8)
        Me.TableLayoutPanel18.Controls.Add(Me.wydruk_il_ururka_pion, 1, 9)
        Me.TableLayoutPanel18.Controls.Add(Me.wydruk_sr_rury_pion, 1, 10)
        Me.TableLayoutPanel18.Controls.Add(Me.Label297, 2, 1)
        Me.TableLayoutPanel18.Controls.Add(Me.Label327, 2, 3)
        Me.TableLayoutPanel18.Controls.Add(Me.Label328, 2, 4)
        Me.TableLayoutPanel18.Controls.Add(Me.Label335, 2, 6)
        Me.TableLayoutPanel18.Controls.Add(Me.Label336, 2, 7)
        Me.TableLayoutPanel18.Controls.Add(Me.wydruk_calk_moc_chl_pion, 1, 1)
        Me.TableLayoutPanel18.Name = "TableLayoutPanel18"
        '
        'Label292
        '
        resources.ApplyResources(Me.Label292, "Label292")
        Me.Label292.Name = "Label292"
        '
        'Label293
        '
        resources.ApplyResources(Me.Label293, "Label293")
        Me.Label293.Name = "Label293"
        '
        'Label298
        '
        resources.ApplyResources(Me.Label298, "Label298")
        Me.Label298.Name = "Label298"
        '
        'Label299
        '
        resources.ApplyResources(Me.Label299, "Label299")
        Me.Label299.Name = "Label299"
        '
        'Label308
        '
        resources.ApplyResources(Me.Label308, "Label308")
        Me.Label308.BackColor = System.Drawing.Color.Transparent
        Me.Label308.Name = "Label308"
        '
        'wydruk_rodzaj_gruntu_pion
        '
        resources.ApplyResources(Me.wydruk_rodzaj_gruntu_pion, "wydruk_rodzaj_gruntu_pion")
        Me.wydruk_rodzaj_gruntu_pion.BackColor = System.Drawing.Color.White
        Me.wydruk_rodzaj_gruntu_pion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wydruk_rodzaj_gruntu_pion.Name = "wydruk_rodzaj_gruntu_pion"
        '
        'wydruk_wyd_gruntu_pion
        '
        resources.ApplyResources(Me.wydruk_wyd_gruntu_pion, "wydruk_wyd_gruntu_pion")
        Me.wydruk_wyd_gruntu_pion.BackColor = System.Drawing.Color.White
        Me.wydruk_wyd_gruntu_pion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wydruk_wyd_gruntu_pion.Name = "wydruk_wyd_gruntu_pion"
        '
        'wydruk_calk_gleb_odwiert_pion
        '
        resources.ApplyResources(Me.wydruk_calk_gleb_odwiert_pion, "wydruk_calk_gleb_odwiert_pion")
        Me.wydruk_calk_gleb_odwiert_pion.BackColor = System.Drawing.Color.White
        Me.wydruk_calk_gleb_odwiert_pion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wydruk_calk_gleb_odwiert_pion.Name = "wydruk_calk_gleb_odwiert_pion"
        '
        'wydruk_przyj_il_odwiert_pion
        '
        resources.ApplyResources(Me.wydruk_przyj_il_odwiert_pion, "wydruk_przyj_il_odwiert_pion")
        Me.wydruk_przyj_il_odwiert_pion.BackColor = System.Drawing.Color.White
        Me.wydruk_przyj_il_odwiert_pion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wydruk_przyj_il_odwiert_pion.Name = "wydruk_przyj_il_odwiert_pion"
        '
        'Label315
        '
        resources.ApplyResources(Me.Label315, "Label315")
        Me.Label315.BackColor = System.Drawing.Color.Gainsboro
        Me.Label315.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label315.Name = "Label315"
        '
        'Label316
        '
        resources.ApplyResources(Me.Label316, "Label316")
        Me.Label316.Name = "Label316"
        '
        'Label317
        '
        resources.ApplyResources(Me.Label317, "Label317")
        Me.Label317.Name = "Label317"
        '
        'Label318
        '
        resources.ApplyResources(Me.Label318, "Label318")
        Me.Label318.Name = "Label318"
        '
        'Label319
        '
        resources.ApplyResources(Me.Label319, "Label319")
        Me.Label319.Name = "Label319"
        '
        'Label320
        '
        resources.ApplyResources(Me.Label320, "Label320")
        Me.Label320.Name = "Label320"
        '
        'wydruk_gleb_pojedynczy_odwiert_pion
        '
        resources.ApplyResources(Me.wydruk_gleb_pojedynczy_odwiert_pion, "wydruk_gleb_pojedynczy_odwiert_pion")
        Me.wydruk_gleb_pojedynczy_odwiert_pion.BackColor = System.Drawing.Color.White
        Me.wydruk_gleb_pojedynczy_odwiert_pion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wydruk_gleb_pojedynczy_odwiert_pion.Name = "wydruk_gleb_pojedynczy_odwiert_pion"
        '
        'wydruk_wielk_rozdz_pion
        '
        resources.ApplyResources(Me.wydruk_wielk_rozdz_pion, "wydruk_wielk_rozdz_pion")
        Me.wydruk_wielk_rozdz_pion.BackColor = System.Drawing.Color.White
        Me.wydruk_wielk_rozdz_pion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wydruk_wielk_rozdz_pion.Name = "wydruk_wielk_rozdz_pion"
        '
        'wydruk_rodzaj_rury_pion
        '
        resources.ApplyResources(Me.wydruk_rodzaj_rury_pion, "wydruk_rodzaj_rury_pion")
        Me.wydruk_rodzaj_rury_pion.BackColor = System.Drawing.Color.White
        Me.wydruk_rodzaj_rury_pion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wydruk_rodzaj_rury_pion.Name = "wydruk_rodzaj_rury_pion"
        '
        'wydruk_il_ururka_pion
        '
        resources.ApplyResources(Me.wydruk_il_ururka_pion, "wydruk_il_ururka_pion")
        Me.wydruk_il_ururka_pion.BackColor = System.Drawing.Color.White
        Me.wydruk_il_ururka_pion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wydruk_il_ururka_pion.Name = "wydruk_il_ururka_pion"
        '
        'wydruk_sr_rury_pion
        '
        resources.ApplyResources(Me.wydruk_sr_rury_pion, "wydruk_sr_rury_pion")
        Me.wydruk_sr_rury_pion.BackColor = System.Drawing.Color.White
        Me.wydruk_sr_rury_pion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wydruk_sr_rury_pion.Name = "wydruk_sr_rury_pion"
        '
        'Label297
        '
        resources.ApplyResources(Me.Label297, "Label297")
        Me.Label297.Name = "Label297"
        '
        'Label327
        '
        resources.ApplyResources(Me.Label327, "Label327")
        Me.Label327.Name = "Label327"
        '
        'Label328
        '
        resources.ApplyResources(Me.Label328, "Label328")
        Me.Label328.Name = "Label328"
        '
        'Label335
        '
        resources.ApplyResources(Me.Label335, "Label335")
        Me.Label335.Name = "Label335"
        '
        'Label336
        '
        resources.ApplyResources(Me.Label336, "Label336")
        Me.Label336.Name = "Label336"
        '
        'wydruk_calk_moc_chl_pion
        '
        resources.ApplyResources(Me.wydruk_calk_moc_chl_pion, "wydruk_calk_moc_chl_pion")
        Me.wydruk_calk_moc_chl_pion.BackColor = System.Drawing.Color.White
        Me.wydruk_calk_moc_chl_pion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wydruk_calk_moc_chl_pion.Name = "wydruk_calk_moc_chl_pion"
        '
        'TableLayoutPanel17
        '
        resources.ApplyResources(Me.TableLayoutPanel17, "TableLayoutPanel17")
        Me.TableLayoutPanel17.Controls.Add(Me.Label287, 0, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.Label288, 0, 1)
        Me.TableLayoutPanel17.Controls.Add(Me.Label289, 0, 2)
        Me.TableLayoutPanel17.Controls.Add(Me.Label290, 0, 3)
        Me.TableLayoutPanel17.Controls.Add(Me.wydruk_rodzaj_rury, 1, 1)
        Me.TableLayoutPanel17.Controls.Add(Me.wydruk_srednica_rury, 1, 2)
        Me.TableLayoutPanel17.Controls.Add(Me.wydruk_dl_przew_dobieg, 1, 3)
        Me.TableLayoutPanel17.Controls.Add(Me.wydruk_typ_rury, 2, 1)
        Me.TableLayoutPanel17.Controls.Add(Me.Label314, 2, 2)
        Me.TableLayoutPanel17.Controls.Add(Me.Label321, 2, 3)
        Me.TableLayoutPanel17.Name = "TableLayoutPanel17"
        '
        'Label287
        '
        resources.ApplyResources(Me.Label287, "Label287")
        Me.Label287.BackColor = System.Drawing.Color.Gainsboro
        Me.Label287.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label287.Name = "Label287"
        '
        'Label288
        '
        resources.ApplyResources(Me.Label288, "Label288")
        Me.Label288.Name = "Label288"
        '
        'Label289
        '
        resources.ApplyResources(Me.Label289, "Label289")
        Me.Label289.Name = "Label289"
        '
        'Label290
        '
        resources.ApplyResources(Me.Label290, "Label290")
        Me.Label290.Name = "Label290"
        '
        'wydruk_rodzaj_rury
        '
        resources.ApplyResources(Me.wydruk_rodzaj_rury, "wydruk_rodzaj_rury")
        Me.wydruk_rodzaj_rury.BackColor = System.Drawing.Color.White
        Me.wydruk_rodzaj_rury.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wydruk_rodzaj_rury.Name = "wydruk_rodzaj_rury"
        '
        'wydruk_srednica_rury
        '
        resources.ApplyResources(Me.wydruk_srednica_rury, "wydruk_srednica_rury")
        Me.wydruk_srednica_rury.BackColor = System.Drawing.Color.White
        Me.wydruk_srednica_rury.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wydruk_srednica_rury.Name = "wydruk_srednica_rury"
        '
        'wydruk_dl_przew_dobieg
        '
        resources.ApplyResources(Me.wydruk_dl_przew_dobieg, "wydruk_dl_przew_dobieg")
        Me.wydruk_dl_przew_dobieg.BackColor = System.Drawing.Color.White
        Me.wydruk_dl_przew_dobieg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wydruk_dl_przew_dobieg.Name = "wydruk_dl_przew_dobieg"
        '
        'wydruk_typ_rury
        '
        resources.ApplyResources(Me.wydruk_typ_rury, "wydruk_typ_rury")
        Me.wydruk_typ_rury.Name = "wydruk_typ_rury"
        '
        'Label314
        '
        resources.ApplyResources(Me.Label314, "Label314")
        Me.Label314.Name = "Label314"
        '
        'Label321
        '
        resources.ApplyResources(Me.Label321, "Label321")
        Me.Label321.Name = "Label321"
        '
        'TableLayoutPanel16
        '
        resources.ApplyResources(Me.TableLayoutPanel16, "TableLayoutPanel16")
        Me.TableLayoutPanel16.Controls.Add(Me.Label273, 0, 1)
        Me.TableLayoutPanel16.Controls.Add(Me.Label274, 0, 2)
        Me.TableLayoutPanel16.Controls.Add(Me.Label275, 0, 3)
        Me.TableLayoutPanel16.Controls.Add(Me.Label276, 0, 4)
        Me.TableLayoutPanel16.Controls.Add(Me.Label277, 0, 5)
        Me.TableLayoutPanel16.Controls.Add(Me.wydruk_moc_grz, 1, 1)
        Me.TableLayoutPanel16.Controls.Add(Me.wydruk_moc_chl, 1, 2)
        Me.TableLayoutPanel16.Controls.Add(Me.wydruk_pobor_en, 1, 3)
        Me.TableLayoutPanel16.Controls.Add(Me.wydruk_cop, 1, 4)
        Me.TableLayoutPanel16.Controls.Add(Me.wydruk_czas_pracy_pompy, 1, 5)
        Me.TableLayoutPanel16.Controls.Add(Me.Label270, 0, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.Label310, 2, 1)
        Me.TableLayoutPanel16.Controls.Add(Me.Label311, 2, 2)
        Me.TableLayoutPanel16.Controls.Add(Me.Label312, 2, 3)
        Me.TableLayoutPanel16.Controls.Add(Me.Label313, 2, 5)
        Me.TableLayoutPanel16.Name = "TableLayoutPanel16"
        '
        'Label273
        '
        resources.ApplyResources(Me.Label273, "Label273")
        Me.Label273.Name = "Label273"
        '
        'Label274
        '
        resources.ApplyResources(Me.Label274, "Label274")
        Me.Label274.Name = "Label274"
        '
        'Label275
        '
        resources.ApplyResources(Me.Label275, "Label275")
        Me.Label275.Name = "Label275"
        '
        'Label276
        '
        resources.ApplyResources(Me.Label276, "Label276")
        Me.Label276.Name = "Label276"
        '
        'Label277
        '
        resources.ApplyResources(Me.Label277, "Label277")
        Me.Label277.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label277.Name = "Label277"
        '
        'wydruk_moc_grz
        '
        resources.ApplyResources(Me.wydruk_moc_grz, "wydruk_moc_grz")
        Me.wydruk_moc_grz.BackColor = System.Drawing.Color.White
        Me.wydruk_moc_grz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wydruk_moc_grz.Name = "wydruk_moc_grz"
        '
        'wydruk_moc_chl
        '
        resources.ApplyResources(Me.wydruk_moc_chl, "wydruk_moc_chl")
        Me.wydruk_moc_chl.BackColor = System.Drawing.Color.White
        Me.wydruk_moc_chl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wydruk_moc_chl.Name = "wydruk_moc_chl"
        '
        'wydruk_pobor_en
        '
        resources.ApplyResources(Me.wydruk_pobor_en, "wydruk_pobor_en")
        Me.wydruk_pobor_en.BackColor = System.Drawing.Color.White
        Me.wydruk_pobor_en.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wydruk_pobor_en.Name = "wydruk_pobor_en"
        '
        'wydruk_cop
        '
        resources.ApplyResources(Me.wydruk_cop, "wydruk_cop")
        Me.wydruk_cop.BackColor = System.Drawing.Color.White
        Me.wydruk_cop.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wydruk_cop.Name = "wydruk_cop"
        '
        'wydruk_czas_pracy_pompy
        '
        resources.ApplyResources(Me.wydruk_czas_pracy_pompy, "wydruk_czas_pracy_pompy")
        Me.wydruk_czas_pracy_pompy.BackColor = System.Drawing.Color.White
        Me.wydruk_czas_pracy_pompy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wydruk_czas_pracy_pompy.Name = "wydruk_czas_pracy_pompy"
        '
        'Label270
        '
        resources.ApplyResources(Me.Label270, "Label270")
        Me.Label270.BackColor = System.Drawing.Color.Gainsboro
        Me.Label270.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label270.Name = "Label270"
        '
        'Label310
        '
        resources.ApplyResources(Me.Label310, "Label310")
        Me.Label310.Name = "Label310"
        '
        'Label311
        '
        resources.ApplyResources(Me.Label311, "Label311")
        Me.Label311.Name = "Label311"
        '
        'Label312
        '
        resources.ApplyResources(Me.Label312, "Label312")
        Me.Label312.Name = "Label312"
        '
        'Label313
        '
        resources.ApplyResources(Me.Label313, "Label313")
        Me.Label313.Name = "Label313"
        '
        'PictureBox6
        '
        resources.ApplyResources(Me.PictureBox6, "PictureBox6")
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.TabStop = False
        '
        'TableLayoutPanel15
        '
        resources.ApplyResources(Me.TableLayoutPanel15, "TableLayoutPanel15")
        Me.TableLayoutPanel15.Controls.Add(Me.Label229, 0, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.Label246, 0, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.Label251, 0, 4)
        Me.TableLayoutPanel15.Controls.Add(Me.Label252, 0, 5)
        Me.TableLayoutPanel15.Controls.Add(Me.Label253, 0, 6)
        Me.TableLayoutPanel15.Controls.Add(Me.Label254, 0, 7)
        Me.TableLayoutPanel15.Controls.Add(Me.Label255, 0, 8)
        Me.TableLayoutPanel15.Controls.Add(Me.Label256, 0, 11)
        Me.TableLayoutPanel15.Controls.Add(Me.Label257, 0, 12)
        Me.TableLayoutPanel15.Controls.Add(Me.Label258, 0, 13)
        Me.TableLayoutPanel15.Controls.Add(Me.wydruk_il_osob, 1, 5)
        Me.TableLayoutPanel15.Controls.Add(Me.wydruk_il_cwu, 1, 6)
        Me.TableLayoutPanel15.Controls.Add(Me.wydruk_temp_cwu, 1, 7)
        Me.TableLayoutPanel15.Controls.Add(Me.wydruk_temp_zw, 1, 8)
        Me.TableLayoutPanel15.Controls.Add(Me.wydruk_zapotrz_rok_razem, 1, 13)
        Me.TableLayoutPanel15.Controls.Add(Me.wydruk_zapotrz_moc_grz, 1, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.wydruk_zapotrz_en_rok, 1, 11)
        Me.TableLayoutPanel15.Controls.Add(Me.Label271, 2, 5)
        Me.TableLayoutPanel15.Controls.Add(Me.Label272, 2, 6)
        Me.TableLayoutPanel15.Controls.Add(Me.Label278, 2, 7)
        Me.TableLayoutPanel15.Controls.Add(Me.Label286, 2, 8)
        Me.TableLayoutPanel15.Controls.Add(Me.Label294, 2, 11)
        Me.TableLayoutPanel15.Controls.Add(Me.Label295, 2, 12)
        Me.TableLayoutPanel15.Controls.Add(Me.Label296, 2, 13)
        Me.TableLayoutPanel15.Controls.Add(Me.Label269, 2, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.wydruk_zapotrz_en_cwu, 1, 12)
        Me.TableLayoutPanel15.Name = "TableLayoutPanel15"
        '
        'Label229
        '
        resources.ApplyResources(Me.Label229, "Label229")
        Me.Label229.BackColor = System.Drawing.Color.Gainsboro
        Me.Label229.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label229.Name = "Label229"
        '
        'Label246
        '
        resources.ApplyResources(Me.Label246, "Label246")
        Me.Label246.BackColor = System.Drawing.Color.White
        Me.Label246.Name = "Label246"
        '
        'Label251
        '
        resources.ApplyResources(Me.Label251, "Label251")
        Me.Label251.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label251.Name = "Label251"
        '
        'Label252
        '
        resources.ApplyResources(Me.Label252, "Label252")
        Me.Label252.Name = "Label252"
        '
        'Label253
        '
        resources.ApplyResources(Me.Label253, "Label253")
        Me.Label253.Name = "Label253"
        '
        'Label254
        '
        resources.ApplyResources(Me.Label254, "Label254")
        Me.Label254.Name = "Label254"
        '
        'Label255
        '
        resources.ApplyResources(Me.Label255, "Label255")
        Me.Label255.Name = "Label255"
        '
        'Label256
        '
        resources.ApplyResources(Me.Label256, "Label256")
        Me.Label256.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label256.Name = "Label256"
        '
        'Label257
        '
        resources.ApplyResources(Me.Label257, "Label257")
        Me.Label257.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label257.Name = "Label257"
        '
        'Label258
        '
        resources.ApplyResources(Me.Label258, "Label258")
        Me.Label258.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label258.Name = "Label258"
        '
        'wydruk_il_osob
        '
        resources.ApplyResources(Me.wydruk_il_osob, "wydruk_il_osob")
        Me.wydruk_il_osob.BackColor = System.Drawing.Color.White
        Me.wydruk_il_osob.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wydruk_il_osob.Name = "wydruk_il_osob"
        '
        'wydruk_il_cwu
        '
        resources.ApplyResources(Me.wydruk_il_cwu, "wydruk_il_cwu")
        Me.wydruk_il_cwu.BackColor = System.Drawing.Color.White
        Me.wydruk_il_cwu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wydruk_il_cwu.Name = "wydruk_il_cwu"
        '
        'wydruk_temp_cwu
        '
        resources.ApplyResources(Me.wydruk_temp_cwu, "wydruk_temp_cwu")
        Me.wydruk_temp_cwu.BackColor = System.Drawing.Color.White
        Me.wydruk_temp_cwu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wydruk_temp_cwu.Name = "wydruk_temp_cwu"
        '
        'wydruk_temp_zw
        '
        resources.ApplyResources(Me.wydruk_temp_zw, "wydruk_temp_zw")
        Me.wydruk_temp_zw.BackColor = System.Drawing.Color.White
        Me.wydruk_temp_zw.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wydruk_temp_zw.Name = "wydruk_temp_zw"
        '
        'wydruk_zapotrz_rok_razem
        '
        resources.ApplyResources(Me.wydruk_zapotrz_rok_razem, "wydruk_zapotrz_rok_razem")
        Me.wydruk_zapotrz_rok_razem.BackColor = System.Drawing.Color.White
        Me.wydruk_zapotrz_rok_razem.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wydruk_zapotrz_rok_razem.Name = "wydruk_zapotrz_rok_razem"
        '
        'wydruk_zapotrz_moc_grz
        '
        resources.ApplyResources(Me.wydruk_zapotrz_moc_grz, "wydruk_zapotrz_moc_grz")
        Me.wydruk_zapotrz_moc_grz.BackColor = System.Drawing.Color.White
        Me.wydruk_zapotrz_moc_grz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wydruk_zapotrz_moc_grz.Name = "wydruk_zapotrz_moc_grz"
        '
        'wydruk_zapotrz_en_rok
        '
        resources.ApplyResources(Me.wydruk_zapotrz_en_rok, "wydruk_zapotrz_en_rok")
        Me.wydruk_zapotrz_en_rok.BackColor = System.Drawing.Color.White
        Me.wydruk_zapotrz_en_rok.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wydruk_zapotrz_en_rok.Name = "wydruk_zapotrz_en_rok"
        '
        'Label271
        '
        resources.ApplyResources(Me.Label271, "Label271")
        Me.Label271.Name = "Label271"
        '
        'Label272
        '
        resources.ApplyResources(Me.Label272, "Label272")
        Me.Label272.Name = "Label272"
        '
        'Label278
        '
        resources.ApplyResources(Me.Label278, "Label278")
        Me.Label278.Name = "Label278"
        '
        'Label286
        '
        resources.ApplyResources(Me.Label286, "Label286")
        Me.Label286.Name = "Label286"
        '
        'Label294
        '
        resources.ApplyResources(Me.Label294, "Label294")
        Me.Label294.Name = "Label294"
        '
        'Label295
        '
        resources.ApplyResources(Me.Label295, "Label295")
        Me.Label295.Name = "Label295"
        '
        'Label296
        '
        resources.ApplyResources(Me.Label296, "Label296")
        Me.Label296.Name = "Label296"
        '
        'Label269
        '
        resources.ApplyResources(Me.Label269, "Label269")
        Me.Label269.Name = "Label269"
        '
        'wydruk_zapotrz_en_cwu
        '
        resources.ApplyResources(Me.wydruk_zapotrz_en_cwu, "wydruk_zapotrz_en_cwu")
        Me.wydruk_zapotrz_en_cwu.BackColor = System.Drawing.Color.White
        Me.wydruk_zapotrz_en_cwu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wydruk_zapotrz_en_cwu.Name = "wydruk_zapotrz_en_cwu"
        '
        'Label223
        '
        Me.Label223.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.Label223, "Label223")
        Me.Label223.Name = "Label223"
        '
        'Label204
        '
        Me.Label204.BackColor = System.Drawing.Color.Gainsboro
        resources.ApplyResources(Me.Label204, "Label204")
        Me.Label204.Name = "Label204"
        '
        'Label216
        '
        resources.ApplyResources(Me.Label216, "Label216")
        Me.Label216.Name = "Label216"
        '
        'PictureBox5
        '
        resources.ApplyResources(Me.PictureBox5, "PictureBox5")
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.TabStop = False
        '
        'drukuj
        '
        resources.ApplyResources(Me.drukuj, "drukuj")
        Me.drukuj.Name = "drukuj"
        Me.drukuj.UseVisualStyleBackColor = True
        '
        'opory_roznica_temp_old
        '
        resources.ApplyResources(Me.opory_roznica_temp_old, "opory_roznica_temp_old")
        Me.opory_roznica_temp_old.BackColor = System.Drawing.Color.LightGray
        Me.opory_roznica_temp_old.ForeColor = System.Drawing.Color.Red
        Me.opory_roznica_temp_old.Name = "opory_roznica_temp_old"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'PrintPreviewDialog1
        '
        resources.ApplyResources(Me.PrintPreviewDialog1, "PrintPreviewDialog1")
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        '
        'PrintDialog1
        '
        Me.PrintDialog1.AllowCurrentPage = True
        Me.PrintDialog1.AllowPrintToFile = False
        Me.PrintDialog1.AllowSelection = True
        Me.PrintDialog1.AllowSomePages = True
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintForm1
        '
        Me.PrintForm1.DocumentName = "document"
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.PrintForm1.PrinterSettings = CType(resources.GetObject("PrintForm1.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.PrintForm1.PrintFileName = Nothing
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.FileName = "IxtaLin_wydruk"
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.CheckForUpdatesMenuItem, Me.UpdaterOptionsMenuItem, Me.MenuItem_about, Me.MenuItem_konto})
        resources.ApplyResources(Me.MainMenu1, "MainMenu1")
        '
        'CheckForUpdatesMenuItem
        '
        Me.CheckForUpdatesMenuItem.Index = 0
        resources.ApplyResources(Me.CheckForUpdatesMenuItem, "CheckForUpdatesMenuItem")
        '
        'UpdaterOptionsMenuItem
        '
        Me.UpdaterOptionsMenuItem.Index = 1
        resources.ApplyResources(Me.UpdaterOptionsMenuItem, "UpdaterOptionsMenuItem")
        '
        'MenuItem_about
        '
        Me.MenuItem_about.Index = 2
        resources.ApplyResources(Me.MenuItem_about, "MenuItem_about")
        '
        'MenuItem_konto
        '
        Me.MenuItem_konto.Index = 3
        resources.ApplyResources(Me.MenuItem_konto, "MenuItem_konto")
        '
        'MainMenu2
        '
        Me.MainMenu2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem3})
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 0
        resources.ApplyResources(Me.MenuItem3, "MenuItem3")
        '
        'IxtaLin
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.BackColor = System.Drawing.Color.LightGray
        Me.Controls.Add(Me.TabControl1)
        Me.DoubleBuffered = True
        Me.Menu = Me.MainMenu1
        Me.Name = "IxtaLin"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TabControl1.ResumeLayout(False)
        Me.tab_main_dane_podst.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.wybrany_kolektor_image, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.tab_main_poziomy.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox29.PerformLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox31.ResumeLayout(False)
        Me.TableLayoutPanel30.ResumeLayout(False)
        Me.TableLayoutPanel30.PerformLayout()
        Me.TableLayoutPanel29.ResumeLayout(False)
        Me.TableLayoutPanel29.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.tab_main_pionowy.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.tab_main_opory.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.GroupBox30.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        Me.TabControl2.ResumeLayout(False)
        Me.Tab_przew_gl.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.TableLayoutPanel24.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.Tab_poziomy.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.TableLayoutPanel23.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel7.PerformLayout()
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel8.PerformLayout()
        Me.Tab_pionowy.ResumeLayout(False)
        Me.GroupBox19.ResumeLayout(False)
        Me.TableLayoutPanel25.ResumeLayout(False)
        Me.TableLayoutPanel11.ResumeLayout(False)
        Me.TableLayoutPanel11.PerformLayout()
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.TableLayoutPanel9.PerformLayout()
        Me.TableLayoutPanel10.ResumeLayout(False)
        Me.TableLayoutPanel10.PerformLayout()
        Me.Tab_rury.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.TableLayoutPanel26.ResumeLayout(False)
        Me.TableLayoutPanel12.ResumeLayout(False)
        Me.TableLayoutPanel12.PerformLayout()
        Me.TableLayoutPanel13.ResumeLayout(False)
        Me.TableLayoutPanel13.PerformLayout()
        Me.TableLayoutPanel14.ResumeLayout(False)
        Me.TableLayoutPanel14.PerformLayout()
        Me.Tab_opory_razem.ResumeLayout(False)
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        CType(Me.opory_roznica_temp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.opory_temp_zasil, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.tabelka_podzial_instalacji.ResumeLayout(False)
        Me.tabelka_podzial_instalacji.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.tab_main_wydruk.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TableLayoutPanel28.ResumeLayout(False)
        Me.TableLayoutPanel27.ResumeLayout(False)
        Me.GroupBox28.ResumeLayout(False)
        Me.TableLayoutPanel22.ResumeLayout(False)
        Me.TableLayoutPanel21.ResumeLayout(False)
        Me.TableLayoutPanel20.ResumeLayout(False)
        Me.TableLayoutPanel19.ResumeLayout(False)
        Me.TableLayoutPanel18.ResumeLayout(False)
        Me.TableLayoutPanel17.ResumeLayout(False)
        Me.TableLayoutPanel16.ResumeLayout(False)
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel15.ResumeLayout(False)
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub


End Class
