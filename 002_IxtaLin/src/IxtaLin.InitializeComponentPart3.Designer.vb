Partial Public Class IxtaLin
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IxtaLin))
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'GroupBox10
        '
        resources.ApplyResources(Me.GroupBox10, "GroupBox10")
        Me.GroupBox10.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox10.Controls.Add(Me.wynik_pary)
        Me.GroupBox10.Controls.Add(Me.Label55)
        Me.GroupBox10.Controls.Add(Me.Label57)
        Me.GroupBox10.Controls.Add(Me.Label61)
        Me.GroupBox10.Controls.Add(Me.Label81)
        Me.GroupBox10.Controls.Add(Me.Label83)
        Me.GroupBox10.ForeColor = System.Drawing.Color.DimGray
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.TabStop = False
        '
        'wynik_pary
        '
        resources.ApplyResources(Me.wynik_pary, "wynik_pary")
        Me.wynik_pary.BackColor = System.Drawing.Color.LightGray
        Me.wynik_pary.ForeColor = System.Drawing.Color.Red
        Me.wynik_pary.Name = "wynik_pary"
        '
        'Label55
        '
        resources.ApplyResources(Me.Label55, "Label55")
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.ForeColor = System.Drawing.Color.Red
        Me.Label55.Name = "Label55"
        '
        'Label57
        '
        resources.ApplyResources(Me.Label57, "Label57")
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.Name = "Label57"
        '
        'Label61
        '
        resources.ApplyResources(Me.Label61, "Label61")
        Me.Label61.ForeColor = System.Drawing.Color.Red
        Me.Label61.Name = "Label61"
        '
        'Label81
        '
        resources.ApplyResources(Me.Label81, "Label81")
        Me.Label81.ForeColor = System.Drawing.Color.Black
        Me.Label81.Name = "Label81"
        '
        'Label83
        '
        resources.ApplyResources(Me.Label83, "Label83")
        Me.Label83.ForeColor = System.Drawing.Color.Red
        Me.Label83.Name = "Label83"
        '
        'GroupBox9
        '
        resources.ApplyResources(Me.GroupBox9, "GroupBox9")
        Me.GroupBox9.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox9.Controls.Add(Me.Label380)
        Me.GroupBox9.Controls.Add(Me.przyjeto_do_obl)
        Me.GroupBox9.Controls.Add(Me.Label369)
        Me.GroupBox9.Controls.Add(Me.ile_obiegow)
        Me.GroupBox9.Controls.Add(Me.GroupBox26)
        Me.GroupBox9.Controls.Add(Me.ile_odwiertow)
        Me.GroupBox9.Controls.Add(Me.Button5)
        Me.GroupBox9.Controls.Add(Me.niedowym)
        Me.GroupBox9.Controls.Add(Me.gleb_obiegow)
        Me.GroupBox9.Controls.Add(Me.Label53)
        Me.GroupBox9.Controls.Add(Me.Label51)
        Me.GroupBox9.Controls.Add(Me.Label50)
        Me.GroupBox9.Controls.Add(Me.Label49)
        Me.GroupBox9.Controls.Add(Me.Label48)
        Me.GroupBox9.Controls.Add(Me.Label39)
        Me.GroupBox9.ForeColor = System.Drawing.Color.DimGray
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.TabStop = False
        '
        'Label380
        '
        resources.ApplyResources(Me.Label380, "Label380")
        Me.Label380.ForeColor = System.Drawing.Color.Black
        Me.Label380.Name = "Label380"
        '
        'przyjeto_do_obl
        '
        resources.ApplyResources(Me.przyjeto_do_obl, "przyjeto_do_obl")
        Me.przyjeto_do_obl.Name = "przyjeto_do_obl"
        '
        'Label369
        '
        resources.ApplyResources(Me.Label369, "Label369")
        Me.Label369.ForeColor = System.Drawing.Color.Black
        Me.Label369.Name = "Label369"
        '
        'ile_obiegow
        '
        resources.ApplyResources(Me.ile_obiegow, "ile_obiegow")
        Me.ile_obiegow.Name = "ile_obiegow"
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.Label54)
        resources.ApplyResources(Me.GroupBox26, "GroupBox26")
        Me.GroupBox26.ForeColor = System.Drawing.Color.DimGray
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.TabStop = False
        '
        'Label54
        '
        resources.ApplyResources(Me.Label54, "Label54")
        Me.Label54.ForeColor = System.Drawing.Color.Red
        Me.Label54.Name = "Label54"
        '
        'ile_odwiertow
        '
        resources.ApplyResources(Me.ile_odwiertow, "ile_odwiertow")
        Me.ile_odwiertow.BackColor = System.Drawing.Color.Transparent
        Me.ile_odwiertow.ForeColor = System.Drawing.Color.Red
        Me.ile_odwiertow.Name = "ile_odwiertow"
        '
        'Button5
        '
        resources.ApplyResources(Me.Button5, "Button5")
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.Name = "Button5"
        Me.Button5.TabStop = False
        Me.Button5.UseVisualStyleBackColor = True
        '
        'niedowym
        '
        resources.ApplyResources(Me.niedowym, "niedowym")
        Me.niedowym.ForeColor = System.Drawing.Color.Black
        Me.niedowym.Name = "niedowym"
        '
        'gleb_obiegow
        '
        resources.ApplyResources(Me.gleb_obiegow, "gleb_obiegow")
        Me.gleb_obiegow.BackColor = System.Drawing.Color.Transparent
        Me.gleb_obiegow.ForeColor = System.Drawing.Color.Red
        Me.gleb_obiegow.Name = "gleb_obiegow"
        '
        'Label53
        '
        resources.ApplyResources(Me.Label53, "Label53")
        Me.Label53.ForeColor = System.Drawing.Color.Red
        Me.Label53.Name = "Label53"
        '
        'Label51
        '
        resources.ApplyResources(Me.Label51, "Label51")
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Name = "Label51"
        '
        'Label50
        '
        resources.ApplyResources(Me.Label50, "Label50")
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Name = "Label50"
        '
        'Label49
        '
        resources.ApplyResources(Me.Label49, "Label49")
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Name = "Label49"
        '
        'Label48
        '
        resources.ApplyResources(Me.Label48, "Label48")
        Me.Label48.ForeColor = System.Drawing.Color.Black
        Me.Label48.Name = "Label48"
        '
        'Label39
        '
        resources.ApplyResources(Me.Label39, "Label39")
        Me.Label39.ForeColor = System.Drawing.Color.Red
        Me.Label39.Name = "Label39"
        '
        'GroupBox7
        '
        resources.ApplyResources(Me.GroupBox7, "GroupBox7")
        Me.GroupBox7.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox7.Controls.Add(Me.Label396)
        Me.GroupBox7.Controls.Add(Me.Label357)
        Me.GroupBox7.Controls.Add(Me.Label356)
        Me.GroupBox7.Controls.Add(Me.Label354)
        Me.GroupBox7.Controls.Add(Me.grunt_sr_pion)
        Me.GroupBox7.Controls.Add(Me.grunt_norm_pion)
        Me.GroupBox7.Controls.Add(Me.grunt_zle_pion)
        Me.GroupBox7.Controls.Add(Me.GroupBox24)
        Me.GroupBox7.Controls.Add(Me.Label38)
        Me.GroupBox7.Controls.Add(Me.gleb_odwiertu)
        Me.GroupBox7.Controls.Add(Me.Label37)
        Me.GroupBox7.Controls.Add(Me.RadioButton1)
        Me.GroupBox7.Controls.Add(Me.wart_wlas)
        Me.GroupBox7.Controls.Add(Me.radio_sr)
        Me.GroupBox7.Controls.Add(Me.radio_norm)
        Me.GroupBox7.Controls.Add(Me.radio_zle)
        Me.GroupBox7.Controls.Add(Me.Label46)
        Me.GroupBox7.Controls.Add(Me.grunt_norm_sedyment)
        Me.GroupBox7.Controls.Add(Me.grunt_woda_sedyment)
        Me.GroupBox7.Controls.Add(Me.grunt_suchy_sedyment)
        Me.GroupBox7.Controls.Add(Me.line)
        Me.GroupBox7.Controls.Add(Me.czas_pracy)
        Me.GroupBox7.Controls.Add(Me.Label35)
        Me.GroupBox7.Controls.Add(Me.Label40)
        Me.GroupBox7.Controls.Add(Me.Button4)
        Me.GroupBox7.Controls.Add(Me.Label43)
        Me.GroupBox7.ForeColor = System.Drawing.Color.DimGray
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.TabStop = False
        '
        'Label396
        '
        resources.ApplyResources(Me.Label396, "Label396")
        Me.Label396.ForeColor = System.Drawing.Color.Black
        Me.Label396.Name = "Label396"
        '
        'Label357
        '
        resources.ApplyResources(Me.Label357, "Label357")
        Me.Label357.BackColor = System.Drawing.Color.Transparent
        Me.Label357.ForeColor = System.Drawing.Color.Black
        Me.Label357.Name = "Label357"
        '
        'Label356
        '
        resources.ApplyResources(Me.Label356, "Label356")
        Me.Label356.BackColor = System.Drawing.Color.Transparent
        Me.Label356.ForeColor = System.Drawing.Color.Black
        Me.Label356.Name = "Label356"
        '
        'Label354
        '
        resources.ApplyResources(Me.Label354, "Label354")
        Me.Label354.BackColor = System.Drawing.Color.Transparent
        Me.Label354.ForeColor = System.Drawing.Color.Black
        Me.Label354.Name = "Label354"
        '
        'grunt_sr_pion
        '
        resources.ApplyResources(Me.grunt_sr_pion, "grunt_sr_pion")
        Me.grunt_sr_pion.ForeColor = System.Drawing.Color.Black
        Me.grunt_sr_pion.Name = "grunt_sr_pion"
        '
        'grunt_norm_pion
        '
        resources.ApplyResources(Me.grunt_norm_pion, "grunt_norm_pion")
        Me.grunt_norm_pion.ForeColor = System.Drawing.Color.Black
        Me.grunt_norm_pion.Name = "grunt_norm_pion"
        '
        'grunt_zle_pion
        '
        resources.ApplyResources(Me.grunt_zle_pion, "grunt_zle_pion")
        Me.grunt_zle_pion.ForeColor = System.Drawing.Color.Black
        Me.grunt_zle_pion.Name = "grunt_zle_pion"
        '
        'GroupBox24
        '
        Me.GroupBox24.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox24.Controls.Add(Me.Label47)
        Me.GroupBox24.Controls.Add(Me.Label42)
        resources.ApplyResources(Me.GroupBox24, "GroupBox24")
        Me.GroupBox24.ForeColor = System.Drawing.Color.DimGray
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.TabStop = False
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Label47, "Label47")
        Me.Label47.ForeColor = System.Drawing.Color.Red
        Me.Label47.Name = "Label47"
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Label42, "Label42")
        Me.Label42.ForeColor = System.Drawing.Color.Red
        Me.Label42.Name = "Label42"
        '
        'Label38
        '
        resources.ApplyResources(Me.Label38, "Label38")
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.ForeColor = System.Drawing.Color.Red
        Me.Label38.Name = "Label38"
        '
        'gleb_odwiertu
        '
        resources.ApplyResources(Me.gleb_odwiertu, "gleb_odwiertu")
        Me.gleb_odwiertu.BackColor = System.Drawing.Color.LightGray
        Me.gleb_odwiertu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.gleb_odwiertu.ForeColor = System.Drawing.Color.Red
        Me.gleb_odwiertu.Name = "gleb_odwiertu"
        '
        'Label37
        '
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Name = "Label37"
        '
        'RadioButton1
        '
        resources.ApplyResources(Me.RadioButton1, "RadioButton1")
        Me.RadioButton1.ForeColor = System.Drawing.Color.Black
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'wart_wlas
        '
        Me.wart_wlas.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.wart_wlas.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.HistoryList
        resources.ApplyResources(Me.wart_wlas, "wart_wlas")
        Me.wart_wlas.Name = "wart_wlas"
        '
        'radio_sr
        '
        resources.ApplyResources(Me.radio_sr, "radio_sr")
        Me.radio_sr.BackColor = System.Drawing.Color.Transparent
        Me.radio_sr.ForeColor = System.Drawing.Color.Black
        Me.radio_sr.Name = "radio_sr"
        Me.radio_sr.TabStop = True
        Me.radio_sr.UseVisualStyleBackColor = False
        '
        'radio_norm
        '
        resources.ApplyResources(Me.radio_norm, "radio_norm")
        Me.radio_norm.BackColor = System.Drawing.Color.Transparent
        Me.radio_norm.ForeColor = System.Drawing.Color.Black
        Me.radio_norm.Name = "radio_norm"
        Me.radio_norm.TabStop = True
        Me.radio_norm.UseVisualStyleBackColor = False
        '
        'radio_zle
        '
        resources.ApplyResources(Me.radio_zle, "radio_zle")
        Me.radio_zle.BackColor = System.Drawing.Color.Transparent
        Me.radio_zle.ForeColor = System.Drawing.Color.Black
        Me.radio_zle.Name = "radio_zle"
        Me.radio_zle.TabStop = True
        Me.radio_zle.UseVisualStyleBackColor = False
        '
        'Label46
        '
        resources.ApplyResources(Me.Label46, "Label46")
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Name = "Label46"
        '
        'grunt_norm_sedyment
        '
        resources.ApplyResources(Me.grunt_norm_sedyment, "grunt_norm_sedyment")
        Me.grunt_norm_sedyment.BackColor = System.Drawing.Color.Transparent
        Me.grunt_norm_sedyment.ForeColor = System.Drawing.Color.Black
        Me.grunt_norm_sedyment.Name = "grunt_norm_sedyment"
        '
        'grunt_woda_sedyment
        '
        resources.ApplyResources(Me.grunt_woda_sedyment, "grunt_woda_sedyment")
        Me.grunt_woda_sedyment.BackColor = System.Drawing.Color.Transparent
        Me.grunt_woda_sedyment.ForeColor = System.Drawing.Color.Black
        Me.grunt_woda_sedyment.Name = "grunt_woda_sedyment"
        '
        'grunt_suchy_sedyment
        '
        resources.ApplyResources(Me.grunt_suchy_sedyment, "grunt_suchy_sedyment")
        Me.grunt_suchy_sedyment.BackColor = System.Drawing.Color.Transparent
        Me.grunt_suchy_sedyment.ForeColor = System.Drawing.Color.Black
        Me.grunt_suchy_sedyment.Name = "grunt_suchy_sedyment"
        '
        'line
        '
        Me.line.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.line, "line")
        Me.line.Name = "line"
        '
        'czas_pracy
        '
        resources.ApplyResources(Me.czas_pracy, "czas_pracy")
        Me.czas_pracy.ForeColor = System.Drawing.Color.Black
        Me.czas_pracy.Name = "czas_pracy"
        '
        'Label35
        '
        resources.ApplyResources(Me.Label35, "Label35")
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Name = "Label35"
        '
        'Label40
        '
        resources.ApplyResources(Me.Label40, "Label40")
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Name = "Label40"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Button4, "Button4")
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Name = "Button4"
        Me.Button4.TabStop = False
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Label43
        '
        resources.ApplyResources(Me.Label43, "Label43")
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Name = "Label43"
        '
        'GroupBox8
        '
        resources.ApplyResources(Me.GroupBox8, "GroupBox8")
        Me.GroupBox8.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox8.Controls.Add(Me.Label237)
        Me.GroupBox8.Controls.Add(Me.cop_pion)
        Me.GroupBox8.Controls.Add(Me.zwieksz_moc_wod)
        Me.GroupBox8.Controls.Add(Me.ilosc_cwu_label)
        Me.GroupBox8.Controls.Add(Me.liczba_os_cwu)
        Me.GroupBox8.Controls.Add(Me.norm_obc)
        Me.GroupBox8.Controls.Add(Me.Label66)
        Me.GroupBox8.Controls.Add(Me.Label67)
        Me.GroupBox8.Controls.Add(Me.Label68)
        Me.GroupBox8.Controls.Add(Me.Label69)
        Me.GroupBox8.Controls.Add(Me.Label70)
        Me.GroupBox8.Controls.Add(Me.Label71)
        Me.GroupBox8.Controls.Add(Me.Label72)
        Me.GroupBox8.Controls.Add(Me.Label73)
        Me.GroupBox8.Controls.Add(Me.Label74)
        Me.GroupBox8.Controls.Add(Me.Label75)
        Me.GroupBox8.Controls.Add(Me.Label76)
        Me.GroupBox8.Controls.Add(Me.Label77)
        Me.GroupBox8.Controls.Add(Me.Label78)
        Me.GroupBox8.Controls.Add(Me.Label79)
        Me.GroupBox8.Controls.Add(Me.Label80)
        Me.GroupBox8.Controls.Add(Me.zwieksz_moc)
        Me.GroupBox8.Controls.Add(Me.calk_moc_chl)
        Me.GroupBox8.Controls.Add(Me.calk_moc_grz)
        Me.GroupBox8.ForeColor = System.Drawing.Color.DimGray
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.TabStop = False
        '
        'Label237
        '
        resources.ApplyResources(Me.Label237, "Label237")
        Me.Label237.Name = "Label237"
        '
        'cop_pion
        '
        resources.ApplyResources(Me.cop_pion, "cop_pion")
        Me.cop_pion.BackColor = System.Drawing.Color.Transparent
        Me.cop_pion.ForeColor = System.Drawing.Color.Red
        Me.cop_pion.Name = "cop_pion"
        '
        'zwieksz_moc_wod
        '
        resources.ApplyResources(Me.zwieksz_moc_wod, "zwieksz_moc_wod")
        Me.zwieksz_moc_wod.BackColor = System.Drawing.Color.Transparent
        Me.zwieksz_moc_wod.ForeColor = System.Drawing.Color.Red
        Me.zwieksz_moc_wod.Name = "zwieksz_moc_wod"
        '
        'ilosc_cwu_label
        '
        resources.ApplyResources(Me.ilosc_cwu_label, "ilosc_cwu_label")
        Me.ilosc_cwu_label.BackColor = System.Drawing.Color.Transparent
        Me.ilosc_cwu_label.ForeColor = System.Drawing.Color.Red
        Me.ilosc_cwu_label.Name = "ilosc_cwu_label"
        '
        'liczba_os_cwu
        '
        resources.ApplyResources(Me.liczba_os_cwu, "liczba_os_cwu")
        Me.liczba_os_cwu.BackColor = System.Drawing.Color.Transparent
        Me.liczba_os_cwu.ForeColor = System.Drawing.Color.Red
        Me.liczba_os_cwu.Name = "liczba_os_cwu"
        '
        'norm_obc
        '
        resources.ApplyResources(Me.norm_obc, "norm_obc")
        Me.norm_obc.BackColor = System.Drawing.Color.Transparent
        Me.norm_obc.ForeColor = System.Drawing.Color.Red
        Me.norm_obc.Name = "norm_obc"
        '
        'Label66
        '
        resources.ApplyResources(Me.Label66, "Label66")
        Me.Label66.ForeColor = System.Drawing.Color.Black
        Me.Label66.Name = "Label66"
        '
        'Label67
        '
        resources.ApplyResources(Me.Label67, "Label67")
        Me.Label67.ForeColor = System.Drawing.Color.Black
        Me.Label67.Name = "Label67"
        '
        'Label68
        '
        resources.ApplyResources(Me.Label68, "Label68")
        Me.Label68.ForeColor = System.Drawing.Color.Black
        Me.Label68.Name = "Label68"
        '
        'Label69
        '
        resources.ApplyResources(Me.Label69, "Label69")
        Me.Label69.ForeColor = System.Drawing.Color.Black
        Me.Label69.Name = "Label69"
        '
        'Label70
        '
        resources.ApplyResources(Me.Label70, "Label70")
        Me.Label70.ForeColor = System.Drawing.Color.Black
        Me.Label70.Name = "Label70"
        '
        'Label71
        '
        resources.ApplyResources(Me.Label71, "Label71")
        Me.Label71.ForeColor = System.Drawing.Color.Black
        Me.Label71.Name = "Label71"
        '
        'Label72
        '
        resources.ApplyResources(Me.Label72, "Label72")
        Me.Label72.ForeColor = System.Drawing.Color.Black
        Me.Label72.Name = "Label72"
        '
        'Label73
        '
        resources.ApplyResources(Me.Label73, "Label73")
        Me.Label73.ForeColor = System.Drawing.Color.Black
        Me.Label73.Name = "Label73"
        '
        'Label74
        '
        resources.ApplyResources(Me.Label74, "Label74")
        Me.Label74.ForeColor = System.Drawing.Color.Black
        Me.Label74.Name = "Label74"
        '
        'Label75
        '
        resources.ApplyResources(Me.Label75, "Label75")
        Me.Label75.ForeColor = System.Drawing.Color.Black
        Me.Label75.Name = "Label75"
        '
        'Label76
        '
        resources.ApplyResources(Me.Label76, "Label76")
        Me.Label76.ForeColor = System.Drawing.Color.Black
        Me.Label76.Name = "Label76"
        '
        'Label77
        '
        resources.ApplyResources(Me.Label77, "Label77")
        Me.Label77.ForeColor = System.Drawing.Color.Black
        Me.Label77.Name = "Label77"
        '
        'Label78
        '
        resources.ApplyResources(Me.Label78, "Label78")
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.Name = "Label78"
        '
        'Label79
        '
        resources.ApplyResources(Me.Label79, "Label79")
        Me.Label79.ForeColor = System.Drawing.Color.Black
        Me.Label79.Name = "Label79"
        '
        'Label80
        '
        resources.ApplyResources(Me.Label80, "Label80")
        Me.Label80.ForeColor = System.Drawing.Color.Black
        Me.Label80.Name = "Label80"
        '
        'zwieksz_moc
        '
        resources.ApplyResources(Me.zwieksz_moc, "zwieksz_moc")
        Me.zwieksz_moc.Name = "zwieksz_moc"
        Me.zwieksz_moc.TabStop = False
        '
        'calk_moc_chl
        '
        resources.ApplyResources(Me.calk_moc_chl, "calk_moc_chl")
        Me.calk_moc_chl.BackColor = System.Drawing.Color.Transparent
        Me.calk_moc_chl.ForeColor = System.Drawing.Color.Red
        Me.calk_moc_chl.Name = "calk_moc_chl"
        '
        'calk_moc_grz
        '
        resources.ApplyResources(Me.calk_moc_grz, "calk_moc_grz")
        Me.calk_moc_grz.BackColor = System.Drawing.Color.Transparent
        Me.calk_moc_grz.ForeColor = System.Drawing.Color.Red
        Me.calk_moc_grz.Name = "calk_moc_grz"
        '
        'tab_main_opory
        '
        resources.ApplyResources(Me.tab_main_opory, "tab_main_opory")
        Me.tab_main_opory.BackColor = System.Drawing.Color.LightGray
        Me.tab_main_opory.Controls.Add(Me.Panel5)
        Me.tab_main_opory.Name = "tab_main_opory"
        '
        'Panel5
        '
        resources.ApplyResources(Me.Panel5, "Panel5")
        Me.Panel5.Controls.Add(Me.GroupBox30)
        Me.Panel5.Controls.Add(Me.TabControl2)
        Me.Panel5.Controls.Add(Me.GroupBox16)
        Me.Panel5.Controls.Add(Me.GroupBox15)
        Me.Panel5.Name = "Panel5"
        '
        'GroupBox30
        '
        resources.ApplyResources(Me.GroupBox30, "GroupBox30")
        Me.GroupBox30.Controls.Add(Me.TableLayoutPanel5)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.TabStop = False
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.AllowDrop = True
        resources.ApplyResources(Me.TableLayoutPanel5, "TableLayoutPanel5")
        Me.TableLayoutPanel5.BackColor = System.Drawing.Color.Silver
        Me.TableLayoutPanel5.Controls.Add(Me.l45, 6, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.re45, 5, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.chrop_45, 4, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.sr_wew45, 3, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.glikol45, 0, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.gr_45, 2, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.sr_zew45, 1, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.Label161, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label162, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label163, 2, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label165, 3, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label177, 4, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label179, 5, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label196, 6, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.gr_25, 2, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.gr_32, 2, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.gr_40, 2, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.gr_50, 2, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.gr_63, 2, 6)
        Me.TableLayoutPanel5.Controls.Add(Me.gr_75, 2, 7)
        Me.TableLayoutPanel5.Controls.Add(Me.gr_90, 2, 8)
        Me.TableLayoutPanel5.Controls.Add(Me.gr_110, 2, 9)
        Me.TableLayoutPanel5.Controls.Add(Me.gr_125, 2, 10)
        Me.TableLayoutPanel5.Controls.Add(Me.gr_140, 2, 11)
        Me.TableLayoutPanel5.Controls.Add(Me.gr_160, 2, 12)
        Me.TableLayoutPanel5.Controls.Add(Me.gr_180, 2, 13)
        Me.TableLayoutPanel5.Controls.Add(Me.gr_200, 2, 14)
        Me.TableLayoutPanel5.Controls.Add(Me.sr_zew25, 1, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.sr_zew32, 1, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.sr_zew40, 1, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.sr_zew50, 1, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.sr_zew63, 1, 6)
        Me.TableLayoutPanel5.Controls.Add(Me.sr_zew75, 1, 7)
        Me.TableLayoutPanel5.Controls.Add(Me.sr_zew90, 1, 8)
        Me.TableLayoutPanel5.Controls.Add(Me.sr_zew110, 1, 9)
        Me.TableLayoutPanel5.Controls.Add(Me.sr_zew125, 1, 10)
        Me.TableLayoutPanel5.Controls.Add(Me.sr_zew140, 1, 11)
        Me.TableLayoutPanel5.Controls.Add(Me.sr_zew160, 1, 12)
        Me.TableLayoutPanel5.Controls.Add(Me.sr_zew180, 1, 13)
        Me.TableLayoutPanel5.Controls.Add(Me.sr_zew200, 1, 14)
        Me.TableLayoutPanel5.Controls.Add(Me.sr_wew25, 3, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.sr_wew32, 3, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.sr_wew40, 3, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.sr_wew50, 3, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.sr_wew63, 3, 6)
        Me.TableLayoutPanel5.Controls.Add(Me.sr_wew75, 3, 7)
        Me.TableLayoutPanel5.Controls.Add(Me.sr_wew90, 3, 8)
        Me.TableLayoutPanel5.Controls.Add(Me.sr_wew110, 3, 9)
        Me.TableLayoutPanel5.Controls.Add(Me.sr_wew125, 3, 10)
        Me.TableLayoutPanel5.Controls.Add(Me.sr_wew140, 3, 11)
        Me.TableLayoutPanel5.Controls.Add(Me.sr_wew160, 3, 12)
        Me.TableLayoutPanel5.Controls.Add(Me.sr_wew180, 3, 13)
        Me.TableLayoutPanel5.Controls.Add(Me.sr_wew200, 3, 14)
        Me.TableLayoutPanel5.Controls.Add(Me.l25, 6, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.l32, 6, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.l40, 6, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.l50, 6, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.l63, 6, 6)
        Me.TableLayoutPanel5.Controls.Add(Me.l75, 6, 7)
        Me.TableLayoutPanel5.Controls.Add(Me.l90, 6, 8)
        Me.TableLayoutPanel5.Controls.Add(Me.l110, 6, 9)
        Me.TableLayoutPanel5.Controls.Add(Me.l125, 6, 10)
        Me.TableLayoutPanel5.Controls.Add(Me.l140, 6, 11)
        Me.TableLayoutPanel5.Controls.Add(Me.l160, 6, 12)
        Me.TableLayoutPanel5.Controls.Add(Me.l180, 6, 13)
        Me.TableLayoutPanel5.Controls.Add(Me.l200, 6, 14)
        Me.TableLayoutPanel5.Controls.Add(Me.chrop_25, 4, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.chrop_32, 4, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.chrop_40, 4, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.chrop_50, 4, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.chrop_63, 4, 6)
        Me.TableLayoutPanel5.Controls.Add(Me.chrop_75, 4, 7)
        Me.TableLayoutPanel5.Controls.Add(Me.chrop_90, 4, 8)
        Me.TableLayoutPanel5.Controls.Add(Me.chrop_110, 4, 9)
        Me.TableLayoutPanel5.Controls.Add(Me.chrop_125, 4, 10)
        Me.TableLayoutPanel5.Controls.Add(Me.chrop_140, 4, 11)
        Me.TableLayoutPanel5.Controls.Add(Me.chrop_160, 4, 12)
        Me.TableLayoutPanel5.Controls.Add(Me.chrop_180, 4, 13)
        Me.TableLayoutPanel5.Controls.Add(Me.chrop_200, 4, 14)
        Me.TableLayoutPanel5.Controls.Add(Me.re25, 5, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.re32, 5, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.re40, 5, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.re50, 5, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.re63, 5, 6)
        Me.TableLayoutPanel5.Controls.Add(Me.re75, 5, 7)
        Me.TableLayoutPanel5.Controls.Add(Me.re90, 5, 8)
        Me.TableLayoutPanel5.Controls.Add(Me.re110, 5, 9)
        Me.TableLayoutPanel5.Controls.Add(Me.re125, 5, 10)
        Me.TableLayoutPanel5.Controls.Add(Me.re140, 5, 11)
        Me.TableLayoutPanel5.Controls.Add(Me.re160, 5, 12)
        Me.TableLayoutPanel5.Controls.Add(Me.re180, 5, 13)
        Me.TableLayoutPanel5.Controls.Add(Me.re200, 5, 14)
        Me.TableLayoutPanel5.Controls.Add(Me.glikol25, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.glikol32, 0, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.glikol40, 0, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.glikol50, 0, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.glikol75, 0, 7)
        Me.TableLayoutPanel5.Controls.Add(Me.glikol90, 0, 8)
        Me.TableLayoutPanel5.Controls.Add(Me.glikol63, 0, 6)
        Me.TableLayoutPanel5.Controls.Add(Me.glikol110, 0, 9)
        Me.TableLayoutPanel5.Controls.Add(Me.glikol200, 0, 14)
        Me.TableLayoutPanel5.Controls.Add(Me.glikol125, 0, 10)
        Me.TableLayoutPanel5.Controls.Add(Me.glikol140, 0, 11)
        Me.TableLayoutPanel5.Controls.Add(Me.glikol160, 0, 12)
        Me.TableLayoutPanel5.Controls.Add(Me.glikol180, 0, 13)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        '
        'l45
        '
        resources.ApplyResources(Me.l45, "l45")
        Me.l45.ForeColor = System.Drawing.Color.Black
        Me.l45.Name = "l45"
        '
        're45
        '
        resources.ApplyResources(Me.re45, "re45")
        Me.re45.ForeColor = System.Drawing.Color.Black
        Me.re45.Name = "re45"
        '
        'chrop_45
        '
        resources.ApplyResources(Me.chrop_45, "chrop_45")
        Me.chrop_45.ForeColor = System.Drawing.Color.Black
        Me.chrop_45.Name = "chrop_45"
        '
        'sr_wew45
        '
        resources.ApplyResources(Me.sr_wew45, "sr_wew45")
        Me.sr_wew45.ForeColor = System.Drawing.Color.Black
        Me.sr_wew45.Name = "sr_wew45"
        '
        'glikol45
        '
        resources.ApplyResources(Me.glikol45, "glikol45")
        Me.glikol45.ForeColor = System.Drawing.Color.Black
        Me.glikol45.Name = "glikol45"
        '
        'gr_45
        '
        resources.ApplyResources(Me.gr_45, "gr_45")
        Me.gr_45.ForeColor = System.Drawing.Color.Black
        Me.gr_45.Name = "gr_45"
        '
        'sr_zew45
        '
        resources.ApplyResources(Me.sr_zew45, "sr_zew45")
        Me.sr_zew45.ForeColor = System.Drawing.Color.Black
        Me.sr_zew45.Name = "sr_zew45"
        '
        'Label161
        '
        resources.ApplyResources(Me.Label161, "Label161")
        Me.Label161.Name = "Label161"
        '
        'Label162
        '
        resources.ApplyResources(Me.Label162, "Label162")
        Me.Label162.Name = "Label162"
        '
        'Label163
        '
        resources.ApplyResources(Me.Label163, "Label163")
        Me.Label163.Name = "Label163"
        '
        'Label165
        '
        resources.ApplyResources(Me.Label165, "Label165")
        Me.Label165.Name = "Label165"
        '
        'Label177
        '
        resources.ApplyResources(Me.Label177, "Label177")
        Me.Label177.Name = "Label177"
        '
        'Label179
        '
        resources.ApplyResources(Me.Label179, "Label179")
        Me.Label179.Name = "Label179"
        '
        'Label196
        '
        resources.ApplyResources(Me.Label196, "Label196")
        Me.Label196.Name = "Label196"
        '
        'gr_25
        '
        resources.ApplyResources(Me.gr_25, "gr_25")
        Me.gr_25.ForeColor = System.Drawing.Color.Black
        Me.gr_25.Name = "gr_25"
        '
        'gr_32
        '
        resources.ApplyResources(Me.gr_32, "gr_32")
        Me.gr_32.ForeColor = System.Drawing.Color.Black
        Me.gr_32.Name = "gr_32"
        '
        'gr_40
        '
        resources.ApplyResources(Me.gr_40, "gr_40")
        Me.gr_40.ForeColor = System.Drawing.Color.Black
        Me.gr_40.Name = "gr_40"
        '
        'gr_50
        '
        resources.ApplyResources(Me.gr_50, "gr_50")
        Me.gr_50.ForeColor = System.Drawing.Color.Black
        Me.gr_50.Name = "gr_50"
        '
        'gr_63
        '
        resources.ApplyResources(Me.gr_63, "gr_63")
        Me.gr_63.ForeColor = System.Drawing.Color.Black
        Me.gr_63.Name = "gr_63"
        '
        'gr_75
        '
        resources.ApplyResources(Me.gr_75, "gr_75")
        Me.gr_75.ForeColor = System.Drawing.Color.Black
        Me.gr_75.Name = "gr_75"
        '
        'gr_90
        '
        resources.ApplyResources(Me.gr_90, "gr_90")
        Me.gr_90.ForeColor = System.Drawing.Color.Black
        Me.gr_90.Name = "gr_90"
        '
        'gr_110
        '
        resources.ApplyResources(Me.gr_110, "gr_110")
        Me.gr_110.ForeColor = System.Drawing.Color.Black
        Me.gr_110.Name = "gr_110"
        '
        'gr_125
        '
        resources.ApplyResources(Me.gr_125, "gr_125")
        Me.gr_125.ForeColor = System.Drawing.Color.Black
        Me.gr_125.Name = "gr_125"
        '
        'gr_140
        '
        resources.ApplyResources(Me.gr_140, "gr_140")
        Me.gr_140.ForeColor = System.Drawing.Color.Black
        Me.gr_140.Name = "gr_140"
        '
        'gr_160
        '
        resources.ApplyResources(Me.gr_160, "gr_160")
        Me.gr_160.ForeColor = System.Drawing.Color.Black
        Me.gr_160.Name = "gr_160"
        '
        'gr_180
        '
        resources.ApplyResources(Me.gr_180, "gr_180")
        Me.gr_180.ForeColor = System.Drawing.Color.Black
        Me.gr_180.Name = "gr_180"
        '
        'gr_200
        '
        resources.ApplyResources(Me.gr_200, "gr_200")
        Me.gr_200.ForeColor = System.Drawing.Color.Black
        Me.gr_200.Name = "gr_200"
        '
        'sr_zew25
        '
        resources.ApplyResources(Me.sr_zew25, "sr_zew25")
        Me.sr_zew25.Name = "sr_zew25"
        '
        'sr_zew32
        '
        resources.ApplyResources(Me.sr_zew32, "sr_zew32")
        Me.sr_zew32.ForeColor = System.Drawing.Color.Black
        Me.sr_zew32.Name = "sr_zew32"
        '
        'sr_zew40
        '
        resources.ApplyResources(Me.sr_zew40, "sr_zew40")
        Me.sr_zew40.ForeColor = System.Drawing.Color.Black
        Me.sr_zew40.Name = "sr_zew40"
        '
        'sr_zew50
        '
        resources.ApplyResources(Me.sr_zew50, "sr_zew50")
        Me.sr_zew50.ForeColor = System.Drawing.Color.Black
        Me.sr_zew50.Name = "sr_zew50"
        '
        'sr_zew63
        '
        resources.ApplyResources(Me.sr_zew63, "sr_zew63")
        Me.sr_zew63.ForeColor = System.Drawing.Color.Black
        Me.sr_zew63.Name = "sr_zew63"
        '
        'sr_zew75
        '
        resources.ApplyResources(Me.sr_zew75, "sr_zew75")
        Me.sr_zew75.ForeColor = System.Drawing.Color.Black
        Me.sr_zew75.Name = "sr_zew75"
        '
        'sr_zew90
        '
        resources.ApplyResources(Me.sr_zew90, "sr_zew90")
        Me.sr_zew90.ForeColor = System.Drawing.Color.Black
        Me.sr_zew90.Name = "sr_zew90"
        '
        'sr_zew110
        '
        resources.ApplyResources(Me.sr_zew110, "sr_zew110")
        Me.sr_zew110.ForeColor = System.Drawing.Color.Black
        Me.sr_zew110.Name = "sr_zew110"
        '
        'sr_zew125
        '
        resources.ApplyResources(Me.sr_zew125, "sr_zew125")
        Me.sr_zew125.ForeColor = System.Drawing.Color.Black
        Me.sr_zew125.Name = "sr_zew125"
        '
        'sr_zew140
        '
        resources.ApplyResources(Me.sr_zew140, "sr_zew140")
        Me.sr_zew140.ForeColor = System.Drawing.Color.Black
        Me.sr_zew140.Name = "sr_zew140"
        '
        'sr_zew160
        '
        resources.ApplyResources(Me.sr_zew160, "sr_zew160")
        Me.sr_zew160.ForeColor = System.Drawing.Color.Black
        Me.sr_zew160.Name = "sr_zew160"
        '
        'sr_zew180
        '
        resources.ApplyResources(Me.sr_zew180, "sr_zew180")
        Me.sr_zew180.ForeColor = System.Drawing.Color.Black
        Me.sr_zew180.Name = "sr_zew180"
        '
        'sr_zew200
        '
        resources.ApplyResources(Me.sr_zew200, "sr_zew200")
        Me.sr_zew200.ForeColor = System.Drawing.Color.Black
        Me.sr_zew200.Name = "sr_zew200"
        '
        'sr_wew25
        '
        resources.ApplyResources(Me.sr_wew25, "sr_wew25")
        Me.sr_wew25.ForeColor = System.Drawing.Color.Black
        Me.sr_wew25.Name = "sr_wew25"
        '
        'sr_wew32
        '
        resources.ApplyResources(Me.sr_wew32, "sr_wew32")
        Me.sr_wew32.ForeColor = System.Drawing.Color.Black
        Me.sr_wew32.Name = "sr_wew32"
        '
        'sr_wew40
        '
        resources.ApplyResources(Me.sr_wew40, "sr_wew40")
        Me.sr_wew40.ForeColor = System.Drawing.Color.Black
        Me.sr_wew40.Name = "sr_wew40"
        '
        'sr_wew50
        '
        resources.ApplyResources(Me.sr_wew50, "sr_wew50")
        Me.sr_wew50.ForeColor = System.Drawing.Color.Black
        Me.sr_wew50.Name = "sr_wew50"
        '
        'sr_wew63
        '
        resources.ApplyResources(Me.sr_wew63, "sr_wew63")
        Me.sr_wew63.ForeColor = System.Drawing.Color.Black
        Me.sr_wew63.Name = "sr_wew63"
        '
        'sr_wew75
        '
        resources.ApplyResources(Me.sr_wew75, "sr_wew75")
        Me.sr_wew75.ForeColor = System.Drawing.Color.Black
        Me.sr_wew75.Name = "sr_wew75"
        '
        'sr_wew90
        '
        resources.ApplyResources(Me.sr_wew90, "sr_wew90")
        Me.sr_wew90.ForeColor = System.Drawing.Color.Black
        Me.sr_wew90.Name = "sr_wew90"
        '
        'sr_wew110
        '
        resources.ApplyResources(Me.sr_wew110, "sr_wew110")
        Me.sr_wew110.ForeColor = System.Drawing.Color.Black
        Me.sr_wew110.Name = "sr_wew110"
        '
        'sr_wew125
        '
        resources.ApplyResources(Me.sr_wew125, "sr_wew125")
        Me.sr_wew125.ForeColor = System.Drawing.Color.Black
        Me.sr_wew125.Name = "sr_wew125"
        '
        'sr_wew140
        '
        resources.ApplyResources(Me.sr_wew140, "sr_wew140")
        Me.sr_wew140.ForeColor = System.Drawing.Color.Black
        Me.sr_wew140.Name = "sr_wew140"
        '
        'sr_wew160
        '
        resources.ApplyResources(Me.sr_wew160, "sr_wew160")
        Me.sr_wew160.ForeColor = System.Drawing.Color.Black
        Me.sr_wew160.Name = "sr_wew160"
        '
        'sr_wew180
        '
        resources.ApplyResources(Me.sr_wew180, "sr_wew180")
        Me.sr_wew180.ForeColor = System.Drawing.Color.Black
        Me.sr_wew180.Name = "sr_wew180"
        '
        'sr_wew200
        '
        resources.ApplyResources(Me.sr_wew200, "sr_wew200")
        Me.sr_wew200.ForeColor = System.Drawing.Color.Black
        Me.sr_wew200.Name = "sr_wew200"
        '
        'l25
        '
        resources.ApplyResources(Me.l25, "l25")
        Me.l25.ForeColor = System.Drawing.Color.Black
        Me.l25.Name = "l25"
        '
        'l32
        '
        resources.ApplyResources(Me.l32, "l32")
        Me.l32.ForeColor = System.Drawing.Color.Black
        Me.l32.Name = "l32"
        '
        'l40
        '
        resources.ApplyResources(Me.l40, "l40")
        Me.l40.ForeColor = System.Drawing.Color.Black
        Me.l40.Name = "l40"
        '
        'l50
        '
        resources.ApplyResources(Me.l50, "l50")
        Me.l50.ForeColor = System.Drawing.Color.Black
        Me.l50.Name = "l50"
        '
        'l63
        '
        resources.ApplyResources(Me.l63, "l63")
        Me.l63.ForeColor = System.Drawing.Color.Black
        Me.l63.Name = "l63"
        '
        'l75
        '
        resources.ApplyResources(Me.l75, "l75")
        Me.l75.ForeColor = System.Drawing.Color.Black
        Me.l75.Name = "l75"
        '
        'l90
        '
        resources.ApplyResources(Me.l90, "l90")
        Me.l90.ForeColor = System.Drawing.Color.Black
        Me.l90.Name = "l90"
        '
        'l110
        '
        resources.ApplyResources(Me.l110, "l110")
        Me.l110.ForeColor = System.Drawing.Color.Black
        Me.l110.Name = "l110"
        '
        'l125
        '
        resources.ApplyResources(Me.l125, "l125")
        Me.l125.ForeColor = System.Drawing.Color.Black
        Me.l125.Name = "l125"
        '
        'l140
        '
        resources.ApplyResources(Me.l140, "l140")
        Me.l140.ForeColor = System.Drawing.Color.Black
        Me.l140.Name = "l140"
        '
        'l160
        '
        resources.ApplyResources(Me.l160, "l160")
        Me.l160.ForeColor = System.Drawing.Color.Black
        Me.l160.Name = "l160"
        '
        'l180
        '
        resources.ApplyResources(Me.l180, "l180")
        Me.l180.ForeColor = System.Drawing.Color.Black
        Me.l180.Name = "l180"
        '
        'l200
        '
        resources.ApplyResources(Me.l200, "l200")
        Me.l200.ForeColor = System.Drawing.Color.Black
        Me.l200.Name = "l200"
        '
        'chrop_25
        '
        resources.ApplyResources(Me.chrop_25, "chrop_25")
        Me.chrop_25.ForeColor = System.Drawing.Color.Black
        Me.chrop_25.Name = "chrop_25"
        '
        'chrop_32
        '
        resources.ApplyResources(Me.chrop_32, "chrop_32")
        Me.chrop_32.ForeColor = System.Drawing.Color.Black
        Me.chrop_32.Name = "chrop_32"
        '
        'chrop_40
        '
        resources.ApplyResources(Me.chrop_40, "chrop_40")
        Me.chrop_40.ForeColor = System.Drawing.Color.Black
        Me.chrop_40.Name = "chrop_40"
        '
        'chrop_50
        '
        resources.ApplyResources(Me.chrop_50, "chrop_50")
        Me.chrop_50.ForeColor = System.Drawing.Color.Black
        Me.chrop_50.Name = "chrop_50"
        '
        'chrop_63
        '
        resources.ApplyResources(Me.chrop_63, "chrop_63")
        Me.chrop_63.ForeColor = System.Drawing.Color.Black
        Me.chrop_63.Name = "chrop_63"
        '
        'chrop_75
        '
        resources.ApplyResources(Me.chrop_75, "chrop_75")
        Me.chrop_75.ForeColor = System.Drawing.Color.Black
        Me.chrop_75.Name = "chrop_75"
        '
        'chrop_90
        '
        resources.ApplyResources(Me.chrop_90, "chrop_90")
        Me.chrop_90.ForeColor = System.Drawing.Color.Black
        Me.chrop_90.Name = "chrop_90"
        '
        'chrop_110
        '
        resources.ApplyResources(Me.chrop_110, "chrop_110")
        Me.chrop_110.ForeColor = System.Drawing.Color.Black
        Me.chrop_110.Name = "chrop_110"
        '
        'chrop_125
        '
        resources.ApplyResources(Me.chrop_125, "chrop_125")
        Me.chrop_125.ForeColor = System.Drawing.Color.Black
        Me.chrop_125.Name = "chrop_125"
        '
        'chrop_140
        '
        resources.ApplyResources(Me.chrop_140, "chrop_140")
        Me.chrop_140.ForeColor = System.Drawing.Color.Black
        Me.chrop_140.Name = "chrop_140"
        '
        'chrop_160
        '
        resources.ApplyResources(Me.chrop_160, "chrop_160")
        Me.chrop_160.ForeColor = System.Drawing.Color.Black
        Me.chrop_160.Name = "chrop_160"
        '
        'chrop_180
        '
        resources.ApplyResources(Me.chrop_180, "chrop_180")
        Me.chrop_180.ForeColor = System.Drawing.Color.Black
        Me.chrop_180.Name = "chrop_180"
        '
        'chrop_200
        '
        resources.ApplyResources(Me.chrop_200, "chrop_200")
        Me.chrop_200.ForeColor = System.Drawing.Color.Black
        Me.chrop_200.Name = "chrop_200"
        '
        're25
        '
        resources.ApplyResources(Me.re25, "re25")
        Me.re25.ForeColor = System.Drawing.Color.Black
        Me.re25.Name = "re25"
        '
        're32
        '
        resources.ApplyResources(Me.re32, "re32")
        Me.re32.ForeColor = System.Drawing.Color.Black
        Me.re32.Name = "re32"
        '
        're40
        '
        resources.ApplyResources(Me.re40, "re40")
        Me.re40.ForeColor = System.Drawing.Color.Black
        Me.re40.Name = "re40"
        '
        're50
        '
        resources.ApplyResources(Me.re50, "re50")
        Me.re50.ForeColor = System.Drawing.Color.Black
        Me.re50.Name = "re50"
        '
        're63
        '
        resources.ApplyResources(Me.re63, "re63")
        Me.re63.ForeColor = System.Drawing.Color.Black
        Me.re63.Name = "re63"
        '
        're75
        '
        resources.ApplyResources(Me.re75, "re75")
        Me.re75.ForeColor = System.Drawing.Color.Black
        Me.re75.Name = "re75"
        '
        're90
        '
        resources.ApplyResources(Me.re90, "re90")
        Me.re90.ForeColor = System.Drawing.Color.Black
        Me.re90.Name = "re90"
        '
        're110
        '
        resources.ApplyResources(Me.re110, "re110")
        Me.re110.ForeColor = System.Drawing.Color.Black
        Me.re110.Name = "re110"
        '
        're125
        '
        resources.ApplyResources(Me.re125, "re125")
        Me.re125.ForeColor = System.Drawing.Color.Black
        Me.re125.Name = "re125"
        '
        're140
        '
        resources.ApplyResources(Me.re140, "re140")
        Me.re140.ForeColor = System.Drawing.Color.Black
        Me.re140.Name = "re140"
        '
        're160
        '
        resources.ApplyResources(Me.re160, "re160")
        Me.re160.ForeColor = System.Drawing.Color.Black
        Me.re160.Name = "re160"
        '
        're180
        '
        resources.ApplyResources(Me.re180, "re180")
        Me.re180.ForeColor = System.Drawing.Color.Black
        Me.re180.Name = "re180"
        '
        're200
        '
        resources.ApplyResources(Me.re200, "re200")
        Me.re200.ForeColor = System.Drawing.Color.Black
        Me.re200.Name = "re200"
        '
        'glikol25
        '
        resources.ApplyResources(Me.glikol25, "glikol25")
        Me.glikol25.ForeColor = System.Drawing.Color.Black
        Me.glikol25.Name = "glikol25"
        '
        'glikol32
        '
        resources.ApplyResources(Me.glikol32, "glikol32")
        Me.glikol32.ForeColor = System.Drawing.Color.Black
        Me.glikol32.Name = "glikol32"
        '
        'glikol40
        '
        resources.ApplyResources(Me.glikol40, "glikol40")
        Me.glikol40.ForeColor = System.Drawing.Color.Black
        Me.glikol40.Name = "glikol40"
        '
        'glikol50
        '
        resources.ApplyResources(Me.glikol50, "glikol50")
        Me.glikol50.ForeColor = System.Drawing.Color.Black
        Me.glikol50.Name = "glikol50"
        '
        'glikol75
        '
        resources.ApplyResources(Me.glikol75, "glikol75")
        Me.glikol75.ForeColor = System.Drawing.Color.Black
        Me.glikol75.Name = "glikol75"
        '
        'glikol90
        '
        resources.ApplyResources(Me.glikol90, "glikol90")
        Me.glikol90.ForeColor = System.Drawing.Color.Black
        Me.glikol90.Name = "glikol90"
        '
        'glikol63
        '
        resources.ApplyResources(Me.glikol63, "glikol63")
        Me.glikol63.ForeColor = System.Drawing.Color.Black
        Me.glikol63.Name = "glikol63"
        '
        'glikol110
        '
        resources.ApplyResources(Me.glikol110, "glikol110")
        Me.glikol110.ForeColor = System.Drawing.Color.Black
        Me.glikol110.Name = "glikol110"
        '
        'glikol200
        '
        resources.ApplyResources(Me.glikol200, "glikol200")
        Me.glikol200.ForeColor = System.Drawing.Color.Black
        Me.glikol200.Name = "glikol200"
        '
        'glikol125
        '
        resources.ApplyResources(Me.glikol125, "glikol125")
        Me.glikol125.Name = "glikol125"
        '
        'glikol140
        '
        resources.ApplyResources(Me.glikol140, "glikol140")
        Me.glikol140.Name = "glikol140"
        '
        'glikol160
        '
        resources.ApplyResources(Me.glikol160, "glikol160")
        Me.glikol160.Name = "glikol160"
        '
        'glikol180
        '
        resources.ApplyResources(Me.glikol180, "glikol180")
        Me.glikol180.Name = "glikol180"
        '
        'TabControl2
        '
        resources.ApplyResources(Me.TabControl2, "TabControl2")
        Me.TabControl2.Controls.Add(Me.Tab_przew_gl)
        Me.TabControl2.Controls.Add(Me.Tab_poziomy)
        Me.TabControl2.Controls.Add(Me.Tab_pionowy)
        Me.TabControl2.Controls.Add(Me.Tab_rury)
        Me.TabControl2.Controls.Add(Me.Tab_opory_razem)
        Me.TabControl2.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        '
        'Tab_przew_gl
        '
        Me.Tab_przew_gl.Controls.Add(Me.GroupBox17)
        resources.ApplyResources(Me.Tab_przew_gl, "Tab_przew_gl")
        Me.Tab_przew_gl.Name = "Tab_przew_gl"
        Me.Tab_przew_gl.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.TableLayoutPanel24)
        Me.GroupBox17.Controls.Add(Me.TableLayoutPanel3)
        Me.GroupBox17.Controls.Add(Me.TableLayoutPanel4)
        Me.GroupBox17.Controls.Add(Me.Label144)
        Me.GroupBox17.Controls.Add(Me.ComboBox2)
        resources.ApplyResources(Me.GroupBox17, "GroupBox17")
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.TabStop = False
        '
        'TableLayoutPanel24
        '
        resources.ApplyResources(Me.TableLayoutPanel24, "TableLayoutPanel24")
        Me.TableLayoutPanel24.Controls.Add(Me.Label149, 0, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.Label150, 0, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.Label124, 2, 0)
        Me.TableLayoutPanel24.Name = "TableLayoutPanel24"
        '
        'Label149
        '
        resources.ApplyResources(Me.Label149, "Label149")
        Me.Label149.BackColor = System.Drawing.Color.LightGray
        Me.Label149.Name = "Label149"
        '
        'Label150
        '
        resources.ApplyResources(Me.Label150, "Label150")
        Me.Label150.BackColor = System.Drawing.Color.LightGray
        Me.Label150.Name = "Label150"
        '
        'Label124
        '
        resources.ApplyResources(Me.Label124, "Label124")
        Me.Label124.BackColor = System.Drawing.Color.LightGray
        Me.Label124.Name = "Label124"
        '
        'TableLayoutPanel3
        '
        resources.ApplyResources(Me.TableLayoutPanel3, "TableLayoutPanel3")
        Me.TableLayoutPanel3.Controls.Add(Me.Label164, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.sr32, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.sr25, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label166, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label167, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label168, 1, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Label169, 1, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.Label170, 1, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.Label171, 1, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.Label172, 1, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.Label173, 1, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.Label174, 1, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.Label175, 1, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.Label176, 1, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.wybor_sr25, 5, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.wybor_sr32, 5, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.wybor_sr40, 5, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.wybor_sr50, 5, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.wybor_sr63, 5, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.wybor_sr75, 5, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.wybor_sr90, 5, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.wybor_sr110, 5, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.wybor_sr125, 5, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.wybor_sr140, 5, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.wybor_sr160, 5, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.wybor_sr180, 5, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.gr1_25, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.gr1_32, 2, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.gr1_40, 2, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.sr180, 0, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.sr160, 0, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.sr125, 0, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.sr110, 0, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.sr90, 0, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.sr75, 0, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.sr63, 0, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.sr40, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.sr50, 0, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.gr1_50, 2, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.gr1_63, 2, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.gr1_75, 2, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.gr1_90, 2, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.gr1_110, 2, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.gr1_125, 2, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.gr1_140, 2, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.gr1_160, 2, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.gr1_180, 2, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.pr_przepl25, 3, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.pr_przepl32, 3, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.pr_przepl40, 3, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.pr_przepl50, 3, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.pr_przepl63, 3, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.pr_przepl75, 3, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.pr_przepl90, 3, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.pr_przepl110, 3, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.pr_przepl125, 3, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.pr_przepl140, 3, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.pr_przepl160, 3, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.pr_przepl180, 3, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.opor_25, 4, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.opor_32, 4, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.opor_40, 4, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.opor_50, 4, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.opor_63, 4, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.opor_75, 4, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.opor_90, 4, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.opor_110, 4, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.opor_125, 4, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.opor_140, 4, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.opor_160, 4, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.opor_180, 4, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.sprawdz_sr32, 6, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.sprawdz_sr40, 6, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.sprawdz_sr50, 6, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.sprawdz_sr63, 6, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.sprawdz_sr75, 6, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.sprawdz_sr90, 6, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.sprawdz_sr110, 6, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.sprawdz_sr125, 6, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.sprawdz_sr140, 6, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.sprawdz_sr160, 6, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.sprawdz_sr180, 6, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.sr140, 0, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.sprawdz_sr25, 6, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.sr45, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label213, 1, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.gr1_45, 2, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.sr200, 0, 13)
        Me.TableLayoutPanel3.Controls.Add(Me.pr_przepl45, 3, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.opor_45, 4, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.wybor_sr45, 5, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.sprawdz_sr45, 6, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.gr1_200, 2, 13)
        Me.TableLayoutPanel3.Controls.Add(Me.Label221, 1, 13)
        Me.TableLayoutPanel3.Controls.Add(Me.pr_przepl200, 3, 13)
        Me.TableLayoutPanel3.Controls.Add(Me.opor_200, 4, 13)
        Me.TableLayoutPanel3.Controls.Add(Me.wybor_sr200, 5, 13)
        Me.TableLayoutPanel3.Controls.Add(Me.sprawdz_sr200, 6, 13)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        '
        'Label164
        '
        resources.ApplyResources(Me.Label164, "Label164")
        Me.Label164.Name = "Label164"
        '
        'sr32
        '
        resources.ApplyResources(Me.sr32, "sr32")
        Me.sr32.ForeColor = System.Drawing.Color.Black
        Me.sr32.Name = "sr32"
        '
        'sr25
        '
        resources.ApplyResources(Me.sr25, "sr25")
        Me.sr25.Name = "sr25"
        '
        'Label166
        '
        resources.ApplyResources(Me.Label166, "Label166")
        Me.Label166.Name = "Label166"
        '
        'Label167
        '
        resources.ApplyResources(Me.Label167, "Label167")
        Me.Label167.Name = "Label167"
        '
        'Label168
        '
        resources.ApplyResources(Me.Label168, "Label168")
        Me.Label168.Name = "Label168"
        '
        'Label169
        '
        resources.ApplyResources(Me.Label169, "Label169")
        Me.Label169.Name = "Label169"
        '
        'Label170
        '
        resources.ApplyResources(Me.Label170, "Label170")
        Me.Label170.Name = "Label170"
        '
        'Label171
        '
        resources.ApplyResources(Me.Label171, "Label171")
        Me.Label171.Name = "Label171"
        '
        'Label172
        '
        resources.ApplyResources(Me.Label172, "Label172")
        Me.Label172.Name = "Label172"
        '
        'Label173
        '
        resources.ApplyResources(Me.Label173, "Label173")
        Me.Label173.Name = "Label173"
        '
        'Label174
        '
        resources.ApplyResources(Me.Label174, "Label174")
        Me.Label174.Name = "Label174"
        '
        'Label175
        '
        resources.ApplyResources(Me.Label175, "Label175")
        Me.Label175.Name = "Label175"
        '
        'Label176
        '
        resources.ApplyResources(Me.Label176, "Label176")
        Me.Label176.Name = "Label176"
        '
        'wybor_sr25
        '
        resources.ApplyResources(Me.wybor_sr25, "wybor_sr25")
        Me.wybor_sr25.Name = "wybor_sr25"
        Me.wybor_sr25.TabStop = True
        Me.wybor_sr25.UseVisualStyleBackColor = True
        '
        'wybor_sr32
        '
        resources.ApplyResources(Me.wybor_sr32, "wybor_sr32")
        Me.wybor_sr32.Name = "wybor_sr32"
        Me.wybor_sr32.TabStop = True
        Me.wybor_sr32.UseVisualStyleBackColor = True
        '
        'wybor_sr40
        '
        resources.ApplyResources(Me.wybor_sr40, "wybor_sr40")
        Me.wybor_sr40.Name = "wybor_sr40"
        Me.wybor_sr40.TabStop = True
        Me.wybor_sr40.UseVisualStyleBackColor = True
        '
        'wybor_sr50
        '
        resources.ApplyResources(Me.wybor_sr50, "wybor_sr50")
        Me.wybor_sr50.Name = "wybor_sr50"
        Me.wybor_sr50.TabStop = True
        Me.wybor_sr50.UseVisualStyleBackColor = True
        '
        'wybor_sr63
        '
        resources.ApplyResources(Me.wybor_sr63, "wybor_sr63")
        Me.wybor_sr63.Name = "wybor_sr63"
        Me.wybor_sr63.TabStop = True
        Me.wybor_sr63.UseVisualStyleBackColor = True
        '
        'wybor_sr75
        '
        resources.ApplyResources(Me.wybor_sr75, "wybor_sr75")
        Me.wybor_sr75.Name = "wybor_sr75"
        Me.wybor_sr75.TabStop = True
        Me.wybor_sr75.UseVisualStyleBackColor = True
        '
        'wybor_sr90
        '
        resources.ApplyResources(Me.wybor_sr90, "wybor_sr90")
        Me.wybor_sr90.Name = "wybor_sr90"
        Me.wybor_sr90.TabStop = True
        Me.wybor_sr90.UseVisualStyleBackColor = True
        '
        'wybor_sr110
        '
        resources.ApplyResources(Me.wybor_sr110, "wybor_sr110")
        Me.wybor_sr110.Name = "wybor_sr110"
        Me.wybor_sr110.TabStop = True
        Me.wybor_sr110.UseVisualStyleBackColor = True
        '
        'wybor_sr125
        '
        resources.ApplyResources(Me.wybor_sr125, "wybor_sr125")
        Me.wybor_sr125.Name = "wybor_sr125"
        Me.wybor_sr125.TabStop = True
        Me.wybor_sr125.UseVisualStyleBackColor = True
        '
        'wybor_sr140
        '
        resources.ApplyResources(Me.wybor_sr140, "wybor_sr140")
        Me.wybor_sr140.Name = "wybor_sr140"
        Me.wybor_sr140.TabStop = True
        Me.wybor_sr140.UseVisualStyleBackColor = True
        '
        'wybor_sr160
        '
        resources.ApplyResources(Me.wybor_sr160, "wybor_sr160")
        Me.wybor_sr160.Name = "wybor_sr160"
        Me.wybor_sr160.TabStop = True
        Me.wybor_sr160.UseVisualStyleBackColor = True
        '
        'wybor_sr180
        '
        resources.ApplyResources(Me.wybor_sr180, "wybor_sr180")
        Me.wybor_sr180.Name = "wybor_sr180"
        Me.wybor_sr180.TabStop = True
        Me.wybor_sr180.UseVisualStyleBackColor = True
        '
        'gr1_25
        '
        resources.ApplyResources(Me.gr1_25, "gr1_25")
    End Sub

End Class
