Partial Class IxtaLin
    Inherits System.Windows.Forms.Form

    'UWAGA: następujące procedury są wymagane przez Projektanta formularzy systemu Windows
    'Możesz to zmodyfikować, używając Projektanta formularzy systemu Windows.  
    'Nie należy modyfikować za pomocą edytora kodu.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(IxtaLin))
        Me.gr1_25.ForeColor = System.Drawing.Color.Black
        Me.gr1_25.Name = "gr1_25"
        resources.ApplyResources(Me.gr1_32, "gr1_32")
        Me.gr1_32.ForeColor = System.Drawing.Color.Black
        Me.gr1_32.Name = "gr1_32"
        resources.ApplyResources(Me.gr1_40, "gr1_40")
        Me.gr1_40.ForeColor = System.Drawing.Color.Black
        Me.gr1_40.Name = "gr1_40"
        resources.ApplyResources(Me.sr180, "sr180")
        Me.sr180.ForeColor = System.Drawing.Color.Black
        Me.sr180.Name = "sr180"
        resources.ApplyResources(Me.sr160, "sr160")
        Me.sr160.ForeColor = System.Drawing.Color.Black
        Me.sr160.Name = "sr160"
        resources.ApplyResources(Me.sr125, "sr125")
        Me.sr125.ForeColor = System.Drawing.Color.Black
        Me.sr125.Name = "sr125"
        resources.ApplyResources(Me.sr110, "sr110")
        Me.sr110.ForeColor = System.Drawing.Color.Black
        Me.sr110.Name = "sr110"
        resources.ApplyResources(Me.sr90, "sr90")
        Me.sr90.ForeColor = System.Drawing.Color.Black
        Me.sr90.Name = "sr90"
        resources.ApplyResources(Me.sr75, "sr75")
        Me.sr75.ForeColor = System.Drawing.Color.Black
        Me.sr75.Name = "sr75"
        resources.ApplyResources(Me.sr63, "sr63")
        Me.sr63.ForeColor = System.Drawing.Color.Black
        Me.sr63.Name = "sr63"
        resources.ApplyResources(Me.sr40, "sr40")
        Me.sr40.ForeColor = System.Drawing.Color.Black
        Me.sr40.Name = "sr40"
        resources.ApplyResources(Me.sr50, "sr50")
        Me.sr50.ForeColor = System.Drawing.Color.Black
        Me.sr50.Name = "sr50"
        resources.ApplyResources(Me.gr1_50, "gr1_50")
        Me.gr1_50.ForeColor = System.Drawing.Color.Black
        Me.gr1_50.Name = "gr1_50"
        resources.ApplyResources(Me.gr1_63, "gr1_63")
        Me.gr1_63.ForeColor = System.Drawing.Color.Black
        Me.gr1_63.Name = "gr1_63"
        resources.ApplyResources(Me.gr1_75, "gr1_75")
        Me.gr1_75.ForeColor = System.Drawing.Color.Black
        Me.gr1_75.Name = "gr1_75"
        resources.ApplyResources(Me.gr1_90, "gr1_90")
        Me.gr1_90.ForeColor = System.Drawing.Color.Black
        Me.gr1_90.Name = "gr1_90"
        resources.ApplyResources(Me.gr1_110, "gr1_110")
        Me.gr1_110.ForeColor = System.Drawing.Color.Black
        Me.gr1_110.Name = "gr1_110"
        resources.ApplyResources(Me.gr1_125, "gr1_125")
        Me.gr1_125.ForeColor = System.Drawing.Color.Black
        Me.gr1_125.Name = "gr1_125"
        resources.ApplyResources(Me.gr1_140, "gr1_140")
        Me.gr1_140.ForeColor = System.Drawing.Color.Black
        Me.gr1_140.Name = "gr1_140"
        resources.ApplyResources(Me.gr1_160, "gr1_160")
        Me.gr1_160.ForeColor = System.Drawing.Color.Black
        Me.gr1_160.Name = "gr1_160"
        resources.ApplyResources(Me.gr1_180, "gr1_180")
        Me.gr1_180.ForeColor = System.Drawing.Color.Black
        Me.gr1_180.Name = "gr1_180"
        resources.ApplyResources(Me.pr_przepl25, "pr_przepl25")
        Me.pr_przepl25.ForeColor = System.Drawing.Color.Black
        Me.pr_przepl25.Name = "pr_przepl25"
        resources.ApplyResources(Me.pr_przepl32, "pr_przepl32")
        Me.pr_przepl32.ForeColor = System.Drawing.Color.Black
        Me.pr_przepl32.Name = "pr_przepl32"
        resources.ApplyResources(Me.pr_przepl40, "pr_przepl40")
        Me.pr_przepl40.ForeColor = System.Drawing.Color.Black
        Me.pr_przepl40.Name = "pr_przepl40"
        resources.ApplyResources(Me.pr_przepl50, "pr_przepl50")
        Me.pr_przepl50.ForeColor = System.Drawing.Color.Black
        Me.pr_przepl50.Name = "pr_przepl50"
        resources.ApplyResources(Me.pr_przepl63, "pr_przepl63")
        Me.pr_przepl63.ForeColor = System.Drawing.Color.Black
        Me.pr_przepl63.Name = "pr_przepl63"
        resources.ApplyResources(Me.pr_przepl75, "pr_przepl75")
        Me.pr_przepl75.ForeColor = System.Drawing.Color.Black
        Me.pr_przepl75.Name = "pr_przepl75"
        resources.ApplyResources(Me.pr_przepl90, "pr_przepl90")
        Me.pr_przepl90.ForeColor = System.Drawing.Color.Black
        Me.pr_przepl90.Name = "pr_przepl90"
        resources.ApplyResources(Me.pr_przepl110, "pr_przepl110")
        Me.pr_przepl110.ForeColor = System.Drawing.Color.Black
        Me.pr_przepl110.Name = "pr_przepl110"
        resources.ApplyResources(Me.pr_przepl125, "pr_przepl125")
        Me.pr_przepl125.ForeColor = System.Drawing.Color.Black
        Me.pr_przepl125.Name = "pr_przepl125"
        resources.ApplyResources(Me.pr_przepl140, "pr_przepl140")
        Me.pr_przepl140.ForeColor = System.Drawing.Color.Black
        Me.pr_przepl140.Name = "pr_przepl140"
        resources.ApplyResources(Me.pr_przepl160, "pr_przepl160")
        Me.pr_przepl160.ForeColor = System.Drawing.Color.Black
        Me.pr_przepl160.Name = "pr_przepl160"
        resources.ApplyResources(Me.pr_przepl180, "pr_przepl180")
        Me.pr_przepl180.ForeColor = System.Drawing.Color.Black
        Me.pr_przepl180.Name = "pr_przepl180"
        resources.ApplyResources(Me.opor_25, "opor_25")
        Me.opor_25.ForeColor = System.Drawing.Color.Black
        Me.opor_25.Name = "opor_25"
        resources.ApplyResources(Me.opor_32, "opor_32")
        Me.opor_32.ForeColor = System.Drawing.Color.Black
        Me.opor_32.Name = "opor_32"
        resources.ApplyResources(Me.opor_40, "opor_40")
        Me.opor_40.ForeColor = System.Drawing.Color.Black
        Me.opor_40.Name = "opor_40"
        resources.ApplyResources(Me.opor_50, "opor_50")
        Me.opor_50.ForeColor = System.Drawing.Color.Black
        Me.opor_50.Name = "opor_50"
        resources.ApplyResources(Me.opor_63, "opor_63")
        Me.opor_63.ForeColor = System.Drawing.Color.Black
        Me.opor_63.Name = "opor_63"
        resources.ApplyResources(Me.opor_75, "opor_75")
        Me.opor_75.ForeColor = System.Drawing.Color.Black
        Me.opor_75.Name = "opor_75"
        resources.ApplyResources(Me.opor_90, "opor_90")
        Me.opor_90.ForeColor = System.Drawing.Color.Black
        Me.opor_90.Name = "opor_90"
        resources.ApplyResources(Me.opor_110, "opor_110")
        Me.opor_110.ForeColor = System.Drawing.Color.Black
        Me.opor_110.Name = "opor_110"
        resources.ApplyResources(Me.opor_125, "opor_125")
        Me.opor_125.ForeColor = System.Drawing.Color.Black
        Me.opor_125.Name = "opor_125"
        resources.ApplyResources(Me.opor_140, "opor_140")
        Me.opor_140.ForeColor = System.Drawing.Color.Black
        Me.opor_140.Name = "opor_140"
        resources.ApplyResources(Me.opor_160, "opor_160")
        Me.opor_160.ForeColor = System.Drawing.Color.Black
        Me.opor_160.Name = "opor_160"
        resources.ApplyResources(Me.opor_180, "opor_180")
        Me.opor_180.ForeColor = System.Drawing.Color.Black
        Me.opor_180.Name = "opor_180"
        resources.ApplyResources(Me.sprawdz_sr32, "sprawdz_sr32")
        Me.sprawdz_sr32.Name = "sprawdz_sr32"
        resources.ApplyResources(Me.sprawdz_sr40, "sprawdz_sr40")
        Me.sprawdz_sr40.Name = "sprawdz_sr40"
        resources.ApplyResources(Me.sprawdz_sr50, "sprawdz_sr50")
        Me.sprawdz_sr50.Name = "sprawdz_sr50"
        resources.ApplyResources(Me.sprawdz_sr63, "sprawdz_sr63")
        Me.sprawdz_sr63.Name = "sprawdz_sr63"
        resources.ApplyResources(Me.sprawdz_sr75, "sprawdz_sr75")
        Me.sprawdz_sr75.Name = "sprawdz_sr75"
        resources.ApplyResources(Me.sprawdz_sr90, "sprawdz_sr90")
        Me.sprawdz_sr90.Name = "sprawdz_sr90"
        resources.ApplyResources(Me.sprawdz_sr110, "sprawdz_sr110")
        Me.sprawdz_sr110.Name = "sprawdz_sr110"
        resources.ApplyResources(Me.sprawdz_sr125, "sprawdz_sr125")
        Me.sprawdz_sr125.Name = "sprawdz_sr125"
        resources.ApplyResources(Me.sprawdz_sr140, "sprawdz_sr140")
        Me.sprawdz_sr140.Name = "sprawdz_sr140"
        resources.ApplyResources(Me.sprawdz_sr160, "sprawdz_sr160")
        Me.sprawdz_sr160.Name = "sprawdz_sr160"
        resources.ApplyResources(Me.sprawdz_sr180, "sprawdz_sr180")
        Me.sprawdz_sr180.Name = "sprawdz_sr180"
        resources.ApplyResources(Me.sr140, "sr140")
        Me.sr140.ForeColor = System.Drawing.Color.Black
        Me.sr140.Name = "sr140"
        resources.ApplyResources(Me.sprawdz_sr25, "sprawdz_sr25")
        Me.sprawdz_sr25.Name = "sprawdz_sr25"
        resources.ApplyResources(Me.sr45, "sr45")
        Me.sr45.ForeColor = System.Drawing.Color.Black
        Me.sr45.Name = "sr45"
        resources.ApplyResources(Me.Label213, "Label213")
        Me.Label213.Name = "Label213"
        resources.ApplyResources(Me.gr1_45, "gr1_45")
        Me.gr1_45.ForeColor = System.Drawing.Color.Black
        Me.gr1_45.Name = "gr1_45"
        resources.ApplyResources(Me.sr200, "sr200")
        Me.sr200.ForeColor = System.Drawing.Color.Black
        Me.sr200.Name = "sr200"
        resources.ApplyResources(Me.pr_przepl45, "pr_przepl45")
        Me.pr_przepl45.ForeColor = System.Drawing.Color.Black
        Me.pr_przepl45.Name = "pr_przepl45"
        resources.ApplyResources(Me.opor_45, "opor_45")
        Me.opor_45.ForeColor = System.Drawing.Color.Black
        Me.opor_45.Name = "opor_45"
        resources.ApplyResources(Me.wybor_sr45, "wybor_sr45")
        Me.wybor_sr45.Name = "wybor_sr45"
        Me.wybor_sr45.TabStop = True
        Me.wybor_sr45.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.sprawdz_sr45, "sprawdz_sr45")
        Me.sprawdz_sr45.Name = "sprawdz_sr45"
        resources.ApplyResources(Me.gr1_200, "gr1_200")
        Me.gr1_200.ForeColor = System.Drawing.Color.Black
        Me.gr1_200.Name = "gr1_200"
        resources.ApplyResources(Me.Label221, "Label221")
        Me.Label221.Name = "Label221"
        resources.ApplyResources(Me.pr_przepl200, "pr_przepl200")
        Me.pr_przepl200.ForeColor = System.Drawing.Color.Black
        Me.pr_przepl200.Name = "pr_przepl200"
        resources.ApplyResources(Me.opor_200, "opor_200")
        Me.opor_200.ForeColor = System.Drawing.Color.Black
        Me.opor_200.Name = "opor_200"
        resources.ApplyResources(Me.wybor_sr200, "wybor_sr200")
        Me.wybor_sr200.Name = "wybor_sr200"
        Me.wybor_sr200.TabStop = True
        Me.wybor_sr200.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.sprawdz_sr200, "sprawdz_sr200")
        Me.sprawdz_sr200.Name = "sprawdz_sr200"
        Me.TableLayoutPanel4.AllowDrop = True
        resources.ApplyResources(Me.TableLayoutPanel4, "TableLayoutPanel4")
        Me.TableLayoutPanel4.Controls.Add(Me.Label191, 0, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.Label192, 0, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.Label193, 0, 7)
        Me.TableLayoutPanel4.Controls.Add(Me.Label190, 0, 8)
        Me.TableLayoutPanel4.Controls.Add(Me.Label194, 0, 9)
        Me.TableLayoutPanel4.Controls.Add(Me.Label178, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label195, 0, 11)
        Me.TableLayoutPanel4.Controls.Add(Me.Label212, 0, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.Label180, 4, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label181, 4, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label182, 4, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label183, 4, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.Label184, 4, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.Label185, 4, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.Label186, 4, 7)
        Me.TableLayoutPanel4.Controls.Add(Me.Label187, 4, 9)
        Me.TableLayoutPanel4.Controls.Add(Me.Label188, 4, 10)
        Me.TableLayoutPanel4.Controls.Add(Me.Label189, 4, 11)
        Me.TableLayoutPanel4.Controls.Add(Me.przeplyw_l, 3, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.przeplyw_kg_ok, 3, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.przeplyw_m3, 3, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.przeplyw_kgs, 3, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.wybrana_sr_rur, 3, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.dlugosc_przew, 3, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.opor_jedn, 3, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.opor_poj_petli, 3, 7)
        Me.TableLayoutPanel4.Controls.Add(Me.opor_miejsc, 3, 8)
        Me.TableLayoutPanel4.Controls.Add(Me.opor_podl_rozdzielacz, 3, 9)
        Me.TableLayoutPanel4.Controls.Add(Me.opor_podl_mh20, 3, 10)
        Me.TableLayoutPanel4.Controls.Add(Me.glikol_poj, 3, 11)
        Me.TableLayoutPanel4.Controls.Add(Me.Button18, 1, 8)
        Me.TableLayoutPanel4.Controls.Add(Me.Button19, 2, 8)
        Me.TableLayoutPanel4.Controls.Add(Me.Label214, 4, 8)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        '
        'Label191
        '
        resources.ApplyResources(Me.Label191, "Label191")
        Me.Label191.Name = "Label191"
        '
        'Label192
        '
        resources.ApplyResources(Me.Label192, "Label192")
        Me.Label192.Name = "Label192"
        '
        'Label193
        '
        resources.ApplyResources(Me.Label193, "Label193")
        Me.Label193.Name = "Label193"
        '
        'Label190
        '
        resources.ApplyResources(Me.Label190, "Label190")
        Me.Label190.Name = "Label190"
        '
        'Label194
        '
        resources.ApplyResources(Me.Label194, "Label194")
        Me.Label194.Name = "Label194"
        '
        'Label178
        '
        resources.ApplyResources(Me.Label178, "Label178")
        Me.Label178.Name = "Label178"
        '
        'Label195
        '
        resources.ApplyResources(Me.Label195, "Label195")
        Me.Label195.Name = "Label195"
        '
        'Label212
        '
        resources.ApplyResources(Me.Label212, "Label212")
        Me.Label212.Name = "Label212"
        '
        'Label180
        '
        resources.ApplyResources(Me.Label180, "Label180")
        Me.Label180.Name = "Label180"
        '
        'Label181
        '
        resources.ApplyResources(Me.Label181, "Label181")
        Me.Label181.Name = "Label181"
        '
        'Label182
        '
        resources.ApplyResources(Me.Label182, "Label182")
        Me.Label182.Name = "Label182"
        '
        'Label183
        '
        resources.ApplyResources(Me.Label183, "Label183")
        Me.Label183.Name = "Label183"
        '
        'Label184
        '
        resources.ApplyResources(Me.Label184, "Label184")
        Me.Label184.Name = "Label184"
        '
        'Label185
        '
        resources.ApplyResources(Me.Label185, "Label185")
        Me.Label185.Name = "Label185"
        '
        'Label186
        '
        resources.ApplyResources(Me.Label186, "Label186")
        Me.Label186.Name = "Label186"
        '
        'Label187
        '
        resources.ApplyResources(Me.Label187, "Label187")
        Me.Label187.Name = "Label187"
        '
        'Label188
        '
        resources.ApplyResources(Me.Label188, "Label188")
        Me.Label188.Name = "Label188"
        '
        'Label189
        '
        resources.ApplyResources(Me.Label189, "Label189")
        Me.Label189.Name = "Label189"
        '
        'przeplyw_l
        '
        resources.ApplyResources(Me.przeplyw_l, "przeplyw_l")
        Me.przeplyw_l.Name = "przeplyw_l"
        '
        'przeplyw_kg_ok
        '
        resources.ApplyResources(Me.przeplyw_kg_ok, "przeplyw_kg_ok")
        Me.przeplyw_kg_ok.Name = "przeplyw_kg_ok"
        '
        'przeplyw_m3
        '
        resources.ApplyResources(Me.przeplyw_m3, "przeplyw_m3")
        Me.przeplyw_m3.Name = "przeplyw_m3"
        '
        'przeplyw_kgs
        '
        resources.ApplyResources(Me.przeplyw_kgs, "przeplyw_kgs")
        Me.przeplyw_kgs.Name = "przeplyw_kgs"
        '
        'wybrana_sr_rur
        '
        resources.ApplyResources(Me.wybrana_sr_rur, "wybrana_sr_rur")
        Me.wybrana_sr_rur.Name = "wybrana_sr_rur"
        '
        'dlugosc_przew
        '
        resources.ApplyResources(Me.dlugosc_przew, "dlugosc_przew")
        Me.dlugosc_przew.Name = "dlugosc_przew"
        '
        'opor_jedn
        '
        resources.ApplyResources(Me.opor_jedn, "opor_jedn")
        Me.opor_jedn.Name = "opor_jedn"
        '
        'opor_poj_petli
        '
        resources.ApplyResources(Me.opor_poj_petli, "opor_poj_petli")
        Me.opor_poj_petli.Name = "opor_poj_petli"
        '
        'opor_miejsc
        '
        resources.ApplyResources(Me.opor_miejsc, "opor_miejsc")
        Me.opor_miejsc.Name = "opor_miejsc"
        '
        'opor_podl_rozdzielacz
        '
        resources.ApplyResources(Me.opor_podl_rozdzielacz, "opor_podl_rozdzielacz")
        Me.opor_podl_rozdzielacz.Name = "opor_podl_rozdzielacz"
        '
        'opor_podl_mh20
        '
        resources.ApplyResources(Me.opor_podl_mh20, "opor_podl_mh20")
        Me.opor_podl_mh20.Name = "opor_podl_mh20"
        '
        'glikol_poj
        '
        resources.ApplyResources(Me.glikol_poj, "glikol_poj")
        Me.glikol_poj.Name = "glikol_poj"
        '
        'Button18
        '
        resources.ApplyResources(Me.Button18, "Button18")
        Me.Button18.Name = "Button18"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button19
        '
        resources.ApplyResources(Me.Button19, "Button19")
        Me.Button19.Name = "Button19"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Label214
        '
        resources.ApplyResources(Me.Label214, "Label214")
        Me.Label214.Name = "Label214"
        '
        'Label144
        '
        resources.ApplyResources(Me.Label144, "Label144")
        Me.Label144.ForeColor = System.Drawing.Color.Black
        Me.Label144.Name = "Label144"
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox2, "ComboBox2")
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {resources.GetString("ComboBox2.Items"), resources.GetString("ComboBox2.Items1"), resources.GetString("ComboBox2.Items2")})
        Me.ComboBox2.Name = "ComboBox2"
        '
        'Tab_poziomy
        '
        Me.Tab_poziomy.Controls.Add(Me.GroupBox18)
        resources.ApplyResources(Me.Tab_poziomy, "Tab_poziomy")
        Me.Tab_poziomy.Name = "Tab_poziomy"
        Me.Tab_poziomy.UseVisualStyleBackColor = True
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.TableLayoutPanel23)
        Me.GroupBox18.Controls.Add(Me.Label210)
        Me.GroupBox18.Controls.Add(Me.TableLayoutPanel6)
        Me.GroupBox18.Controls.Add(Me.TableLayoutPanel7)
        Me.GroupBox18.Controls.Add(Me.TableLayoutPanel8)
        Me.GroupBox18.Controls.Add(Me.ComboBox3)
        resources.ApplyResources(Me.GroupBox18, "GroupBox18")
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.TabStop = False
        '
        'TableLayoutPanel23
        '
        resources.ApplyResources(Me.TableLayoutPanel23, "TableLayoutPanel23")
        Me.TableLayoutPanel23.Controls.Add(Me.Label45, 0, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.Label116, 1, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.Label123, 2, 0)
        Me.TableLayoutPanel23.Name = "TableLayoutPanel23"
        '
        'Label45
        '
        resources.ApplyResources(Me.Label45, "Label45")
        Me.Label45.BackColor = System.Drawing.Color.LightGray
        Me.Label45.Name = "Label45"
        '
        'Label116
        '
        resources.ApplyResources(Me.Label116, "Label116")
        Me.Label116.BackColor = System.Drawing.Color.LightGray
        Me.Label116.Name = "Label116"
        '
        'Label123
        '
        resources.ApplyResources(Me.Label123, "Label123")
        Me.Label123.BackColor = System.Drawing.Color.LightGray
        Me.Label123.Name = "Label123"
        '
        'Label210
        '
        resources.ApplyResources(Me.Label210, "Label210")
        Me.Label210.ForeColor = System.Drawing.Color.Black
        Me.Label210.Name = "Label210"
        '
        'TableLayoutPanel6
        '
        resources.ApplyResources(Me.TableLayoutPanel6, "TableLayoutPanel6")
        Me.TableLayoutPanel6.Controls.Add(Me.sr_poz25x, 1, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.sr_poz25, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label200, 1, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.Label201, 1, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.Label202, 1, 4)
        Me.TableLayoutPanel6.Controls.Add(Me.gr_poz25, 2, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.gr_poz32, 2, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.gr_poz40, 2, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.gr_poz50, 2, 4)
        Me.TableLayoutPanel6.Controls.Add(Me.przepl_poz25, 3, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.przepl_poz32, 3, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.przepl_poz40, 3, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.przepl_poz50, 3, 4)
        Me.TableLayoutPanel6.Controls.Add(Me.opor_poz25, 4, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.opor_poz32, 4, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.opor_poz40, 4, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.opor_poz50, 4, 4)
        Me.TableLayoutPanel6.Controls.Add(Me.Label198, 0, 5)
        Me.TableLayoutPanel6.Controls.Add(Me.Label41, 0, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.Label224, 0, 5)
        Me.TableLayoutPanel6.Controls.Add(Me.Label52, 0, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.Label225, 0, 5)
        Me.TableLayoutPanel6.Controls.Add(Me.Label56, 0, 4)
        Me.TableLayoutPanel6.Controls.Add(Me.sr_poz45_label, 0, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.Label398, 1, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.gr_poz45, 2, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.przepl_poz45, 3, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.opor_poz45, 4, 3)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        '
        'sr_poz25x
        '
        resources.ApplyResources(Me.sr_poz25x, "sr_poz25x")
        Me.sr_poz25x.Name = "sr_poz25x"
        '
        'sr_poz25
        '
        resources.ApplyResources(Me.sr_poz25, "sr_poz25")
        Me.sr_poz25.Name = "sr_poz25"
        '
        'Label200
        '
        resources.ApplyResources(Me.Label200, "Label200")
        Me.Label200.Name = "Label200"
        '
        'Label201
        '
        resources.ApplyResources(Me.Label201, "Label201")
        Me.Label201.Name = "Label201"
        '
        'Label202
        '
        resources.ApplyResources(Me.Label202, "Label202")
        Me.Label202.Name = "Label202"
        '
        'gr_poz25
        '
        resources.ApplyResources(Me.gr_poz25, "gr_poz25")
        Me.gr_poz25.ForeColor = System.Drawing.Color.Black
        Me.gr_poz25.Name = "gr_poz25"
        '
        'gr_poz32
        '
        resources.ApplyResources(Me.gr_poz32, "gr_poz32")
        Me.gr_poz32.ForeColor = System.Drawing.Color.Black
        Me.gr_poz32.Name = "gr_poz32"
        '
        'gr_poz40
        '
        resources.ApplyResources(Me.gr_poz40, "gr_poz40")
        Me.gr_poz40.ForeColor = System.Drawing.Color.Black
        Me.gr_poz40.Name = "gr_poz40"
        '
        'gr_poz50
        '
        resources.ApplyResources(Me.gr_poz50, "gr_poz50")
        Me.gr_poz50.ForeColor = System.Drawing.Color.Black
        Me.gr_poz50.Name = "gr_poz50"
        '
        'przepl_poz25
        '
        resources.ApplyResources(Me.przepl_poz25, "przepl_poz25")
        Me.przepl_poz25.ForeColor = System.Drawing.Color.Black
        Me.przepl_poz25.Name = "przepl_poz25"
        '
        'przepl_poz32
        '
        resources.ApplyResources(Me.przepl_poz32, "przepl_poz32")
        Me.przepl_poz32.ForeColor = System.Drawing.Color.Black
        Me.przepl_poz32.Name = "przepl_poz32"
        '
        'przepl_poz40
        '
        resources.ApplyResources(Me.przepl_poz40, "przepl_poz40")
        Me.przepl_poz40.ForeColor = System.Drawing.Color.Black
        Me.przepl_poz40.Name = "przepl_poz40"
        '
        'przepl_poz50
        '
        resources.ApplyResources(Me.przepl_poz50, "przepl_poz50")
        Me.przepl_poz50.ForeColor = System.Drawing.Color.Black
        Me.przepl_poz50.Name = "przepl_poz50"
        '
        'opor_poz25
        '
        resources.ApplyResources(Me.opor_poz25, "opor_poz25")
        Me.opor_poz25.ForeColor = System.Drawing.Color.Black
        Me.opor_poz25.Name = "opor_poz25"
        '
        'opor_poz32
        '
        resources.ApplyResources(Me.opor_poz32, "opor_poz32")
        Me.opor_poz32.ForeColor = System.Drawing.Color.Black
        Me.opor_poz32.Name = "opor_poz32"
        '
        'opor_poz40
        '
        resources.ApplyResources(Me.opor_poz40, "opor_poz40")
        Me.opor_poz40.ForeColor = System.Drawing.Color.Black
        Me.opor_poz40.Name = "opor_poz40"
        '
        'opor_poz50
        '
        resources.ApplyResources(Me.opor_poz50, "opor_poz50")
        Me.opor_poz50.ForeColor = System.Drawing.Color.Black
        Me.opor_poz50.Name = "opor_poz50"
        '
        'Label198
        '
        resources.ApplyResources(Me.Label198, "Label198")
        Me.Label198.ForeColor = System.Drawing.Color.Black
        Me.Label198.Name = "Label198"
        '
        'Label41
        '
        resources.ApplyResources(Me.Label41, "Label41")
        Me.Label41.Name = "Label41"
        '
        'Label224
        '
        resources.ApplyResources(Me.Label224, "Label224")
        Me.Label224.ForeColor = System.Drawing.Color.Black
        Me.Label224.Name = "Label224"
        '
        'Label52
        '
        resources.ApplyResources(Me.Label52, "Label52")
        Me.Label52.Name = "Label52"
        '
        'Label225
        '
        resources.ApplyResources(Me.Label225, "Label225")
        Me.Label225.ForeColor = System.Drawing.Color.Black
        Me.Label225.Name = "Label225"
        '
        'Label56
        '
        resources.ApplyResources(Me.Label56, "Label56")
        Me.Label56.Name = "Label56"
        '
        'sr_poz45_label
        '
        resources.ApplyResources(Me.sr_poz45_label, "sr_poz45_label")
        Me.sr_poz45_label.Name = "sr_poz45_label"
        '
        'Label398
        '
        resources.ApplyResources(Me.Label398, "Label398")
        Me.Label398.Name = "Label398"
        '
        'gr_poz45
        '
        resources.ApplyResources(Me.gr_poz45, "gr_poz45")
        Me.gr_poz45.ForeColor = System.Drawing.Color.Black
        Me.gr_poz45.Name = "gr_poz45"
        '
        'przepl_poz45
        '
        resources.ApplyResources(Me.przepl_poz45, "przepl_poz45")
        Me.przepl_poz45.ForeColor = System.Drawing.Color.Black
        Me.przepl_poz45.Name = "przepl_poz45"
        '
        'opor_poz45
        '
        resources.ApplyResources(Me.opor_poz45, "opor_poz45")
        Me.opor_poz45.ForeColor = System.Drawing.Color.Black
        Me.opor_poz45.Name = "opor_poz45"
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.BackColor = System.Drawing.Color.Silver
        resources.ApplyResources(Me.TableLayoutPanel7, "TableLayoutPanel7")
        Me.TableLayoutPanel7.Controls.Add(Me.glikol_poz45, 0, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.l_poz45, 6, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.re_poz45, 5, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.chrop_poz45, 4, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.sr_wew_poz45, 3, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.gr_poz1_45, 2, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.sr_zew_poz45, 1, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.Label279, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Label280, 1, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Label281, 2, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Label282, 3, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Label283, 4, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Label284, 5, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Label285, 6, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.gr_poz1_25, 2, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.gr_poz1_32, 2, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.gr_poz1_40, 2, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.gr_poz1_50, 2, 5)
        Me.TableLayoutPanel7.Controls.Add(Me.sr_zew_poz25, 1, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.sr_zew_poz32, 1, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.sr_zew_poz40, 1, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.sr_zew_poz50, 1, 5)
        Me.TableLayoutPanel7.Controls.Add(Me.sr_wew_poz25, 3, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.sr_wew_poz32, 3, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.sr_wew_poz40, 3, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.sr_wew_poz50, 3, 5)
        Me.TableLayoutPanel7.Controls.Add(Me.l_poz25, 6, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.l_poz32, 6, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.l_poz40, 6, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.l_poz50, 6, 5)
        Me.TableLayoutPanel7.Controls.Add(Me.chrop_poz25, 4, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.chrop_poz32, 4, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.chrop_poz40, 4, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.chrop_poz50, 4, 5)
        Me.TableLayoutPanel7.Controls.Add(Me.re_poz25, 5, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.re_poz32, 5, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.re_poz40, 5, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.re_poz50, 5, 5)
        Me.TableLayoutPanel7.Controls.Add(Me.glikol_poz25, 0, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.glikol_poz32, 0, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.glikol_poz40, 0, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.glikol_poz50, 0, 5)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        '
        'glikol_poz45
        '
        resources.ApplyResources(Me.glikol_poz45, "glikol_poz45")
        Me.glikol_poz45.ForeColor = System.Drawing.Color.Black
        Me.glikol_poz45.Name = "glikol_poz45"
        '
        'l_poz45
        '
        resources.ApplyResources(Me.l_poz45, "l_poz45")
        Me.l_poz45.ForeColor = System.Drawing.Color.Black
        Me.l_poz45.Name = "l_poz45"
        '
        're_poz45
        '
        resources.ApplyResources(Me.re_poz45, "re_poz45")
        Me.re_poz45.ForeColor = System.Drawing.Color.Black
        Me.re_poz45.Name = "re_poz45"
        '
        'chrop_poz45
        '
        resources.ApplyResources(Me.chrop_poz45, "chrop_poz45")
        Me.chrop_poz45.ForeColor = System.Drawing.Color.Black
        Me.chrop_poz45.Name = "chrop_poz45"
        '
        'sr_wew_poz45
        '
        resources.ApplyResources(Me.sr_wew_poz45, "sr_wew_poz45")
        Me.sr_wew_poz45.ForeColor = System.Drawing.Color.Black
        Me.sr_wew_poz45.Name = "sr_wew_poz45"
        '
        'gr_poz1_45
        '
        resources.ApplyResources(Me.gr_poz1_45, "gr_poz1_45")
        Me.gr_poz1_45.ForeColor = System.Drawing.Color.Black
        Me.gr_poz1_45.Name = "gr_poz1_45"
        '
        'sr_zew_poz45
        '
        resources.ApplyResources(Me.sr_zew_poz45, "sr_zew_poz45")
        Me.sr_zew_poz45.ForeColor = System.Drawing.Color.Black
        Me.sr_zew_poz45.Name = "sr_zew_poz45"
        '
        'Label279
        '
        resources.ApplyResources(Me.Label279, "Label279")
        Me.Label279.Name = "Label279"
        '
        'Label280
        '
        resources.ApplyResources(Me.Label280, "Label280")
        Me.Label280.Name = "Label280"
        '
        'Label281
        '
        resources.ApplyResources(Me.Label281, "Label281")
        Me.Label281.Name = "Label281"
        '
        'Label282
        '
        resources.ApplyResources(Me.Label282, "Label282")
        Me.Label282.Name = "Label282"
        '
        'Label283
        '
        resources.ApplyResources(Me.Label283, "Label283")
        Me.Label283.Name = "Label283"
        '
        'Label284
        '
        resources.ApplyResources(Me.Label284, "Label284")
        Me.Label284.Name = "Label284"
        '
        'Label285
        '
        resources.ApplyResources(Me.Label285, "Label285")
        Me.Label285.Name = "Label285"
        '
        'gr_poz1_25
        '
        resources.ApplyResources(Me.gr_poz1_25, "gr_poz1_25")
        Me.gr_poz1_25.ForeColor = System.Drawing.Color.Black
        Me.gr_poz1_25.Name = "gr_poz1_25"
        '
        'gr_poz1_32
        '
        resources.ApplyResources(Me.gr_poz1_32, "gr_poz1_32")
        Me.gr_poz1_32.ForeColor = System.Drawing.Color.Black
        Me.gr_poz1_32.Name = "gr_poz1_32"
        '
        'gr_poz1_40
        '
        resources.ApplyResources(Me.gr_poz1_40, "gr_poz1_40")
        Me.gr_poz1_40.ForeColor = System.Drawing.Color.Black
        Me.gr_poz1_40.Name = "gr_poz1_40"
        '
        'gr_poz1_50
        '
        resources.ApplyResources(Me.gr_poz1_50, "gr_poz1_50")
        Me.gr_poz1_50.ForeColor = System.Drawing.Color.Black
        Me.gr_poz1_50.Name = "gr_poz1_50"
        '
        'sr_zew_poz25
        '
        resources.ApplyResources(Me.sr_zew_poz25, "sr_zew_poz25")
        Me.sr_zew_poz25.Name = "sr_zew_poz25"
        '
        'sr_zew_poz32
        '
        resources.ApplyResources(Me.sr_zew_poz32, "sr_zew_poz32")
        Me.sr_zew_poz32.ForeColor = System.Drawing.Color.Black
        Me.sr_zew_poz32.Name = "sr_zew_poz32"
        '
        'sr_zew_poz40
        '
        resources.ApplyResources(Me.sr_zew_poz40, "sr_zew_poz40")
        Me.sr_zew_poz40.ForeColor = System.Drawing.Color.Black
        Me.sr_zew_poz40.Name = "sr_zew_poz40"
        '
        'sr_zew_poz50
        '
        resources.ApplyResources(Me.sr_zew_poz50, "sr_zew_poz50")
        Me.sr_zew_poz50.ForeColor = System.Drawing.Color.Black
        Me.sr_zew_poz50.Name = "sr_zew_poz50"
        '
        'sr_wew_poz25
        '
        resources.ApplyResources(Me.sr_wew_poz25, "sr_wew_poz25")
        Me.sr_wew_poz25.ForeColor = System.Drawing.Color.Black
        Me.sr_wew_poz25.Name = "sr_wew_poz25"
        '
        'sr_wew_poz32
        '
        resources.ApplyResources(Me.sr_wew_poz32, "sr_wew_poz32")
        Me.sr_wew_poz32.ForeColor = System.Drawing.Color.Black
        Me.sr_wew_poz32.Name = "sr_wew_poz32"
        '
        'sr_wew_poz40
        '
        resources.ApplyResources(Me.sr_wew_poz40, "sr_wew_poz40")
        Me.sr_wew_poz40.ForeColor = System.Drawing.Color.Black
        Me.sr_wew_poz40.Name = "sr_wew_poz40"
        '
        'sr_wew_poz50
        '
        resources.ApplyResources(Me.sr_wew_poz50, "sr_wew_poz50")
        Me.sr_wew_poz50.ForeColor = System.Drawing.Color.Black
        Me.sr_wew_poz50.Name = "sr_wew_poz50"
        '
        'l_poz25
        '
        resources.ApplyResources(Me.l_poz25, "l_poz25")
        Me.l_poz25.ForeColor = System.Drawing.Color.Black
        Me.l_poz25.Name = "l_poz25"
        '
        'l_poz32
        '
        resources.ApplyResources(Me.l_poz32, "l_poz32")
        Me.l_poz32.ForeColor = System.Drawing.Color.Black
        Me.l_poz32.Name = "l_poz32"
        '
        'l_poz40
        '
        resources.ApplyResources(Me.l_poz40, "l_poz40")
        Me.l_poz40.ForeColor = System.Drawing.Color.Black
        Me.l_poz40.Name = "l_poz40"
        '
        'l_poz50
        '
        resources.ApplyResources(Me.l_poz50, "l_poz50")
        Me.l_poz50.ForeColor = System.Drawing.Color.Black
        Me.l_poz50.Name = "l_poz50"
        '
        'chrop_poz25
        '
        resources.ApplyResources(Me.chrop_poz25, "chrop_poz25")
        Me.chrop_poz25.ForeColor = System.Drawing.Color.Black
        Me.chrop_poz25.Name = "chrop_poz25"
        '
        'chrop_poz32
        '
        resources.ApplyResources(Me.chrop_poz32, "chrop_poz32")
        Me.chrop_poz32.ForeColor = System.Drawing.Color.Black
        Me.chrop_poz32.Name = "chrop_poz32"
        '
        'chrop_poz40
        '
        resources.ApplyResources(Me.chrop_poz40, "chrop_poz40")
        Me.chrop_poz40.ForeColor = System.Drawing.Color.Black
        Me.chrop_poz40.Name = "chrop_poz40"
        '
        'chrop_poz50
        '
        resources.ApplyResources(Me.chrop_poz50, "chrop_poz50")
        Me.chrop_poz50.ForeColor = System.Drawing.Color.Black
        Me.chrop_poz50.Name = "chrop_poz50"
        '
        're_poz25
        '
        resources.ApplyResources(Me.re_poz25, "re_poz25")
        Me.re_poz25.ForeColor = System.Drawing.Color.Black
        Me.re_poz25.Name = "re_poz25"
        '
        're_poz32
        '
        resources.ApplyResources(Me.re_poz32, "re_poz32")
        Me.re_poz32.ForeColor = System.Drawing.Color.Black
        Me.re_poz32.Name = "re_poz32"
        '
        're_poz40
        '
        resources.ApplyResources(Me.re_poz40, "re_poz40")
        Me.re_poz40.ForeColor = System.Drawing.Color.Black
        Me.re_poz40.Name = "re_poz40"
        '
        're_poz50
        '
        resources.ApplyResources(Me.re_poz50, "re_poz50")
        Me.re_poz50.ForeColor = System.Drawing.Color.Black
        Me.re_poz50.Name = "re_poz50"
        '
        'glikol_poz25
        '
        resources.ApplyResources(Me.glikol_poz25, "glikol_poz25")
        Me.glikol_poz25.ForeColor = System.Drawing.Color.Black
        Me.glikol_poz25.Name = "glikol_poz25"
        '
        'glikol_poz32
        '
        resources.ApplyResources(Me.glikol_poz32, "glikol_poz32")
        Me.glikol_poz32.ForeColor = System.Drawing.Color.Black
        Me.glikol_poz32.Name = "glikol_poz32"
        '
        'glikol_poz40
        '
        resources.ApplyResources(Me.glikol_poz40, "glikol_poz40")
        Me.glikol_poz40.ForeColor = System.Drawing.Color.Black
        Me.glikol_poz40.Name = "glikol_poz40"
        '
        'glikol_poz50
        '
        resources.ApplyResources(Me.glikol_poz50, "glikol_poz50")
        Me.glikol_poz50.ForeColor = System.Drawing.Color.Black
        Me.glikol_poz50.Name = "glikol_poz50"
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.AllowDrop = True
        resources.ApplyResources(Me.TableLayoutPanel8, "TableLayoutPanel8")
        Me.TableLayoutPanel8.Controls.Add(Me.Label377, 0, 7)
        Me.TableLayoutPanel8.Controls.Add(Me.Label386, 0, 9)
        Me.TableLayoutPanel8.Controls.Add(Me.il_obiegow, 0, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Label364, 0, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.Label366, 0, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.Label373, 0, 3)
        Me.TableLayoutPanel8.Controls.Add(Me.Label374, 0, 4)
        Me.TableLayoutPanel8.Controls.Add(Me.Label375, 0, 5)
        Me.TableLayoutPanel8.Controls.Add(Me.Label376, 0, 6)
        Me.TableLayoutPanel8.Controls.Add(Me.Label379, 0, 9)
        Me.TableLayoutPanel8.Controls.Add(Me.Label365, 5, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.Label367, 5, 3)
        Me.TableLayoutPanel8.Controls.Add(Me.Label370, 5, 4)
        Me.TableLayoutPanel8.Controls.Add(Me.Label368, 5, 5)
        Me.TableLayoutPanel8.Controls.Add(Me.Label371, 5, 7)
        Me.TableLayoutPanel8.Controls.Add(Me.Label372, 5, 8)
        Me.TableLayoutPanel8.Controls.Add(Me.Label388, 5, 9)
        Me.TableLayoutPanel8.Controls.Add(Me.poj_glikolu_poz, 4, 9)
        Me.TableLayoutPanel8.Controls.Add(Me.opor_kolektora_mh2_poz, 4, 8)
        Me.TableLayoutPanel8.Controls.Add(Me.opor_kolektora_pa_poz, 4, 7)
        Me.TableLayoutPanel8.Controls.Add(Me.opory_miejsc_poz, 4, 6)
        Me.TableLayoutPanel8.Controls.Add(Me.dl_obiegu_poz, 4, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.sr_rur_poz_gr, 4, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.sr_rur_poz_x, 3, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.sr_rur_poz, 2, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.il_obiegow_poz, 4, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.przeplyw_kgs_poz, 4, 3)
        Me.TableLayoutPanel8.Controls.Add(Me.opor_jedn_poz, 4, 4)
        Me.TableLayoutPanel8.Controls.Add(Me.opor_poj_petli_poz, 4, 5)
        Me.TableLayoutPanel8.Controls.Add(Me.Button13, 1, 6)
        Me.TableLayoutPanel8.Controls.Add(Me.Button12, 2, 6)
        Me.TableLayoutPanel8.Controls.Add(Me.Label197, 5, 6)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        '
        'Label377
        '
        resources.ApplyResources(Me.Label377, "Label377")
        Me.Label377.BackColor = System.Drawing.Color.LightGray
        Me.Label377.Name = "Label377"
        '
        'Label386
        '
        resources.ApplyResources(Me.Label386, "Label386")
        Me.Label386.BackColor = System.Drawing.Color.LightGray
        Me.Label386.Name = "Label386"
        '
        'il_obiegow
        '
        resources.ApplyResources(Me.il_obiegow, "il_obiegow")
        Me.il_obiegow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.il_obiegow.Name = "il_obiegow"
        '
        'Label364
        '
        resources.ApplyResources(Me.Label364, "Label364")
        Me.Label364.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label364.Name = "Label364"
        '
        'Label366
        '
        resources.ApplyResources(Me.Label366, "Label366")
        Me.Label366.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label366.Name = "Label366"
        '
        'Label373
        '
        resources.ApplyResources(Me.Label373, "Label373")
        Me.Label373.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label373.Name = "Label373"
        '
        'Label374
        '
        resources.ApplyResources(Me.Label374, "Label374")
        Me.Label374.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label374.Name = "Label374"
        '
        'Label375
        '
        resources.ApplyResources(Me.Label375, "Label375")
        Me.Label375.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label375.Name = "Label375"
        '
        'Label376
        '
        resources.ApplyResources(Me.Label376, "Label376")
        Me.Label376.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label376.Name = "Label376"
        '
        'Label379
        '
        resources.ApplyResources(Me.Label379, "Label379")
        Me.Label379.Name = "Label379"
        '
        'Label365
        '
        resources.ApplyResources(Me.Label365, "Label365")
        Me.Label365.Name = "Label365"
        '
        'Label367
        '
        resources.ApplyResources(Me.Label367, "Label367")
        Me.Label367.Name = "Label367"
        '
        'Label370
        '
        resources.ApplyResources(Me.Label370, "Label370")
        Me.Label370.Name = "Label370"
        '
        'Label368
        '
        resources.ApplyResources(Me.Label368, "Label368")
        Me.Label368.Name = "Label368"
        '
        'Label371
        '
        resources.ApplyResources(Me.Label371, "Label371")
        Me.Label371.BackColor = System.Drawing.Color.Transparent
        Me.Label371.Name = "Label371"
        '
        'Label372
        '
        resources.ApplyResources(Me.Label372, "Label372")
        Me.Label372.BackColor = System.Drawing.Color.Transparent
        Me.Label372.Name = "Label372"
        '
        'Label388
        '
        resources.ApplyResources(Me.Label388, "Label388")
        Me.Label388.BackColor = System.Drawing.Color.Transparent
        Me.Label388.Name = "Label388"
        '
        'poj_glikolu_poz
        '
        resources.ApplyResources(Me.poj_glikolu_poz, "poj_glikolu_poz")
        Me.poj_glikolu_poz.Name = "poj_glikolu_poz"
        '
        'opor_kolektora_mh2_poz
        '
        resources.ApplyResources(Me.opor_kolektora_mh2_poz, "opor_kolektora_mh2_poz")
        Me.opor_kolektora_mh2_poz.Name = "opor_kolektora_mh2_poz"
        '
        'opor_kolektora_pa_poz
        '
        resources.ApplyResources(Me.opor_kolektora_pa_poz, "opor_kolektora_pa_poz")
        Me.opor_kolektora_pa_poz.BackColor = System.Drawing.Color.Transparent
        Me.opor_kolektora_pa_poz.Name = "opor_kolektora_pa_poz"
        '
        'opory_miejsc_poz
        '
        resources.ApplyResources(Me.opory_miejsc_poz, "opory_miejsc_poz")
        Me.opory_miejsc_poz.Name = "opory_miejsc_poz"
        '
        'dl_obiegu_poz
        '
        resources.ApplyResources(Me.dl_obiegu_poz, "dl_obiegu_poz")
        Me.dl_obiegu_poz.Name = "dl_obiegu_poz"
        '
        'sr_rur_poz_gr
        '
        resources.ApplyResources(Me.sr_rur_poz_gr, "sr_rur_poz_gr")
        Me.sr_rur_poz_gr.Name = "sr_rur_poz_gr"
        '
        'sr_rur_poz_x
        '
        resources.ApplyResources(Me.sr_rur_poz_x, "sr_rur_poz_x")
        Me.sr_rur_poz_x.Name = "sr_rur_poz_x"
        '
        'sr_rur_poz
        '
        resources.ApplyResources(Me.sr_rur_poz, "sr_rur_poz")
        Me.sr_rur_poz.Name = "sr_rur_poz"
        '
        'il_obiegow_poz
        '
        resources.ApplyResources(Me.il_obiegow_poz, "il_obiegow_poz")
        Me.il_obiegow_poz.Name = "il_obiegow_poz"
        '
        'przeplyw_kgs_poz
        '
        resources.ApplyResources(Me.przeplyw_kgs_poz, "przeplyw_kgs_poz")
        Me.przeplyw_kgs_poz.Name = "przeplyw_kgs_poz"
        '
        'opor_jedn_poz
        '
        resources.ApplyResources(Me.opor_jedn_poz, "opor_jedn_poz")
        Me.opor_jedn_poz.Name = "opor_jedn_poz"
        '
        'opor_poj_petli_poz
        '
        resources.ApplyResources(Me.opor_poj_petli_poz, "opor_poj_petli_poz")
        Me.opor_poj_petli_poz.Name = "opor_poj_petli_poz"
        '
        'Button13
        '
        resources.ApplyResources(Me.Button13, "Button13")
        Me.Button13.Name = "Button13"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button12
        '
        resources.ApplyResources(Me.Button12, "Button12")
        Me.Button12.Name = "Button12"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Label197
        '
        resources.ApplyResources(Me.Label197, "Label197")
        Me.Label197.Name = "Label197"
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox3, "ComboBox3")
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {resources.GetString("ComboBox3.Items"), resources.GetString("ComboBox3.Items1"), resources.GetString("ComboBox3.Items2")})
        Me.ComboBox3.Name = "ComboBox3"
        '
        'Tab_pionowy
        '
        Me.Tab_pionowy.Controls.Add(Me.GroupBox19)
        resources.ApplyResources(Me.Tab_pionowy, "Tab_pionowy")
        Me.Tab_pionowy.Name = "Tab_pionowy"
        Me.Tab_pionowy.UseVisualStyleBackColor = True
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.Label262)
        Me.GroupBox19.Controls.Add(Me.TableLayoutPanel25)
        Me.GroupBox19.Controls.Add(Me.Label268)
        Me.GroupBox19.Controls.Add(Me.TableLayoutPanel11)
        Me.GroupBox19.Controls.Add(Me.TableLayoutPanel9)
        Me.GroupBox19.Controls.Add(Me.TableLayoutPanel10)
        Me.GroupBox19.Controls.Add(Me.ComboBox4)
        resources.ApplyResources(Me.GroupBox19, "GroupBox19")
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.TabStop = False
        '
        'Label262
        '
        resources.ApplyResources(Me.Label262, "Label262")
        Me.Label262.ForeColor = System.Drawing.Color.Black
        Me.Label262.Name = "Label262"
        '
        'TableLayoutPanel25
        '
        resources.ApplyResources(Me.TableLayoutPanel25, "TableLayoutPanel25")
        Me.TableLayoutPanel25.Controls.Add(Me.Label156, 0, 0)
        Me.TableLayoutPanel25.Controls.Add(Me.Label227, 0, 0)
        Me.TableLayoutPanel25.Controls.Add(Me.Label151, 2, 0)
        Me.TableLayoutPanel25.Name = "TableLayoutPanel25"
        '
        'Label156
        '
        resources.ApplyResources(Me.Label156, "Label156")
        Me.Label156.BackColor = System.Drawing.Color.LightGray
        Me.Label156.Name = "Label156"
        '
        'Label227
        '
        resources.ApplyResources(Me.Label227, "Label227")
        Me.Label227.BackColor = System.Drawing.Color.LightGray
        Me.Label227.Name = "Label227"
        '
        'Label151
        '
        resources.ApplyResources(Me.Label151, "Label151")
        Me.Label151.BackColor = System.Drawing.Color.LightGray
        Me.Label151.Name = "Label151"
        '
        'Label268
        '
        Me.Label268.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.Label268, "Label268")
        Me.Label268.Name = "Label268"
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.AllowDrop = True
        resources.ApplyResources(Me.TableLayoutPanel11, "TableLayoutPanel11")
        Me.TableLayoutPanel11.Controls.Add(Me.Label199, 0, 7)
        Me.TableLayoutPanel11.Controls.Add(Me.Label300, 0, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.Label301, 0, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.Label305, 0, 5)
        Me.TableLayoutPanel11.Controls.Add(Me.Label248, 5, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.Label263, 5, 7)
        Me.TableLayoutPanel11.Controls.Add(Me.Label265, 5, 9)
        Me.TableLayoutPanel11.Controls.Add(Me.glikol_pion, 4, 9)
        Me.TableLayoutPanel11.Controls.Add(Me.opor_jedna_ururka_pion, 4, 7)
        Me.TableLayoutPanel11.Controls.Add(Me.gleb_odwiertu_pion, 4, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.sr_rur_pion_gr, 4, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.Label291, 3, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.sr_rur_pion, 2, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.przeplyw_ururka_pion, 4, 4)
        Me.TableLayoutPanel11.Controls.Add(Me.Label304, 0, 4)
        Me.TableLayoutPanel11.Controls.Add(Me.Label250, 5, 6)
        Me.TableLayoutPanel11.Controls.Add(Me.Label249, 5, 4)
        Me.TableLayoutPanel11.Controls.Add(Me.Label303, 0, 3)
        Me.TableLayoutPanel11.Controls.Add(Me.Label264, 5, 8)
        Me.TableLayoutPanel11.Controls.Add(Me.opor_kolektor_mh2o_pion, 4, 8)
        Me.TableLayoutPanel11.Controls.Add(Me.opor_ururka_pion, 4, 6)
        Me.TableLayoutPanel11.Controls.Add(Me.il_odwiertow_pion, 4, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.il_ururka_pion, 4, 3)
        Me.TableLayoutPanel11.Controls.Add(Me.Label247, 1, 9)
        Me.TableLayoutPanel11.Controls.Add(Me.Label211, 0, 9)
        Me.TableLayoutPanel11.Controls.Add(Me.Button16, 1, 3)
        Me.TableLayoutPanel11.Controls.Add(Me.Label302, 0, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.wybor_sr_ururka_pion32, 2, 5)
        Me.TableLayoutPanel11.Controls.Add(Me.wybor_sr_ururka_pion40, 3, 5)
        Me.TableLayoutPanel11.Controls.Add(Me.wybor_sr_ururka_pion45, 4, 5)
        Me.TableLayoutPanel11.Controls.Add(Me.Button17, 2, 3)
        Me.TableLayoutPanel11.Controls.Add(Me.Label306, 0, 6)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        '
        'Label199
        '
        resources.ApplyResources(Me.Label199, "Label199")
        Me.Label199.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label199.Name = "Label199"
        '
        'Label300
        '
        resources.ApplyResources(Me.Label300, "Label300")
        Me.Label300.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label300.Name = "Label300"
        '
        'Label301
        '
        resources.ApplyResources(Me.Label301, "Label301")
        Me.Label301.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label301.Name = "Label301"
        '
        'Label305
        '
        resources.ApplyResources(Me.Label305, "Label305")
        Me.Label305.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label305.Name = "Label305"
        '
        'Label248
        '
        resources.ApplyResources(Me.Label248, "Label248")
        Me.Label248.Name = "Label248"
        '
        'Label263
        '
        resources.ApplyResources(Me.Label263, "Label263")
        Me.Label263.BackColor = System.Drawing.Color.Transparent
        Me.Label263.Name = "Label263"
        '
        'Label265
        '
        resources.ApplyResources(Me.Label265, "Label265")
        Me.Label265.BackColor = System.Drawing.Color.Transparent
        Me.Label265.Name = "Label265"
        '
        'glikol_pion
        '
        resources.ApplyResources(Me.glikol_pion, "glikol_pion")
        Me.glikol_pion.BackColor = System.Drawing.Color.Transparent
        Me.glikol_pion.Name = "glikol_pion"
        '
        'opor_jedna_ururka_pion
        '
        resources.ApplyResources(Me.opor_jedna_ururka_pion, "opor_jedna_ururka_pion")
        Me.opor_jedna_ururka_pion.BackColor = System.Drawing.Color.Transparent
        Me.opor_jedna_ururka_pion.Name = "opor_jedna_ururka_pion"
        '
        'gleb_odwiertu_pion
        '
        resources.ApplyResources(Me.gleb_odwiertu_pion, "gleb_odwiertu_pion")
        Me.gleb_odwiertu_pion.Name = "gleb_odwiertu_pion"
        '
        'sr_rur_pion_gr
        '
        resources.ApplyResources(Me.sr_rur_pion_gr, "sr_rur_pion_gr")
        Me.sr_rur_pion_gr.Name = "sr_rur_pion_gr"
        '
        'Label291
        '
        resources.ApplyResources(Me.Label291, "Label291")
        Me.Label291.Name = "Label291"
        '
        'sr_rur_pion
        '
        resources.ApplyResources(Me.sr_rur_pion, "sr_rur_pion")
        Me.sr_rur_pion.Name = "sr_rur_pion"
        '
        'przeplyw_ururka_pion
        '
        resources.ApplyResources(Me.przeplyw_ururka_pion, "przeplyw_ururka_pion")
        Me.przeplyw_ururka_pion.Name = "przeplyw_ururka_pion"
        '
        'Label304
        '
        resources.ApplyResources(Me.Label304, "Label304")
        Me.Label304.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label304.Name = "Label304"
        '
        'Label250
        '
        resources.ApplyResources(Me.Label250, "Label250")
        Me.Label250.Name = "Label250"
        '
        'Label249
        '
        resources.ApplyResources(Me.Label249, "Label249")
        Me.Label249.Name = "Label249"
        '
        'Label303
        '
        resources.ApplyResources(Me.Label303, "Label303")
        Me.Label303.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label303.Name = "Label303"
        '
        'Label264
        '
        resources.ApplyResources(Me.Label264, "Label264")
        Me.Label264.BackColor = System.Drawing.Color.Transparent
        Me.Label264.Name = "Label264"
        '
        'opor_kolektor_mh2o_pion
        '
        resources.ApplyResources(Me.opor_kolektor_mh2o_pion, "opor_kolektor_mh2o_pion")
        Me.opor_kolektor_mh2o_pion.BackColor = System.Drawing.Color.Transparent
        Me.opor_kolektor_mh2o_pion.Name = "opor_kolektor_mh2o_pion"
        '
        'opor_ururka_pion
        '
        resources.ApplyResources(Me.opor_ururka_pion, "opor_ururka_pion")
        Me.opor_ururka_pion.Name = "opor_ururka_pion"
        '
        'il_odwiertow_pion
        '
        resources.ApplyResources(Me.il_odwiertow_pion, "il_odwiertow_pion")
        Me.il_odwiertow_pion.Name = "il_odwiertow_pion"
        '
        'il_ururka_pion
        '
        resources.ApplyResources(Me.il_ururka_pion, "il_ururka_pion")
        Me.il_ururka_pion.Name = "il_ururka_pion"
        '
        'Label247
        '
        resources.ApplyResources(Me.Label247, "Label247")
        Me.Label247.Name = "Label247"
        '
        'Label211
        '
        resources.ApplyResources(Me.Label211, "Label211")
        Me.Label211.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label211.Name = "Label211"
        '
        'Button16
        '
        resources.ApplyResources(Me.Button16, "Button16")
        Me.Button16.Name = "Button16"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Label302
        '
        resources.ApplyResources(Me.Label302, "Label302")
        Me.Label302.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label302.Name = "Label302"
        '
        'wybor_sr_ururka_pion32
        '
        resources.ApplyResources(Me.wybor_sr_ururka_pion32, "wybor_sr_ururka_pion32")
        Me.wybor_sr_ururka_pion32.Name = "wybor_sr_ururka_pion32"
        Me.wybor_sr_ururka_pion32.UseVisualStyleBackColor = True
        '
        'wybor_sr_ururka_pion40
        '
        resources.ApplyResources(Me.wybor_sr_ururka_pion40, "wybor_sr_ururka_pion40")
        Me.wybor_sr_ururka_pion40.Name = "wybor_sr_ururka_pion40"
        Me.wybor_sr_ururka_pion40.UseVisualStyleBackColor = True
        '
        'wybor_sr_ururka_pion45
        '
        resources.ApplyResources(Me.wybor_sr_ururka_pion45, "wybor_sr_ururka_pion45")
        Me.wybor_sr_ururka_pion45.Name = "wybor_sr_ururka_pion45"
        Me.wybor_sr_ururka_pion45.UseVisualStyleBackColor = True
        '
        'Button17
        '
        resources.ApplyResources(Me.Button17, "Button17")
        Me.Button17.Name = "Button17"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Label306
        '
        resources.ApplyResources(Me.Label306, "Label306")
        Me.Label306.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label306.Name = "Label306"
        '
        'TableLayoutPanel9
        '
        resources.ApplyResources(Me.TableLayoutPanel9, "TableLayoutPanel9")
        Me.TableLayoutPanel9.Controls.Add(Me.opor_pion45, 4, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.pr_przepl_pion45, 3, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.gr_pion45, 2, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.Label399, 1, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.sr_pion45, 0, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.Label206, 1, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.Label207, 1, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.gr_pion32, 2, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.gr_pion40, 2, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.pr_przepl_pion32, 3, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.pr_przepl_pion40, 3, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.opor_pion32, 4, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.opor_pion40, 4, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.sr_pion32, 0, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.sr_pion40, 0, 1)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        '
        'opor_pion45
        '
        resources.ApplyResources(Me.opor_pion45, "opor_pion45")
        Me.opor_pion45.ForeColor = System.Drawing.Color.Black
        Me.opor_pion45.Name = "opor_pion45"
        '
        'pr_przepl_pion45
        '
        resources.ApplyResources(Me.pr_przepl_pion45, "pr_przepl_pion45")
        Me.pr_przepl_pion45.ForeColor = System.Drawing.Color.Black
        Me.pr_przepl_pion45.Name = "pr_przepl_pion45"
        '
        'gr_pion45
        '
        resources.ApplyResources(Me.gr_pion45, "gr_pion45")
        Me.gr_pion45.ForeColor = System.Drawing.Color.Black
        Me.gr_pion45.Name = "gr_pion45"
        '
        'Label399
        '
        resources.ApplyResources(Me.Label399, "Label399")
        Me.Label399.Name = "Label399"
        '
        'sr_pion45
        '
        resources.ApplyResources(Me.sr_pion45, "sr_pion45")
        Me.sr_pion45.ForeColor = System.Drawing.Color.Black
        Me.sr_pion45.Name = "sr_pion45"
        '
        'Label206
        '
        resources.ApplyResources(Me.Label206, "Label206")
        Me.Label206.Name = "Label206"
        '
        'Label207
        '
        resources.ApplyResources(Me.Label207, "Label207")
        Me.Label207.Name = "Label207"
        '
        'gr_pion32
        '
        resources.ApplyResources(Me.gr_pion32, "gr_pion32")
        Me.gr_pion32.ForeColor = System.Drawing.Color.Black
        Me.gr_pion32.Name = "gr_pion32"
        '
        'gr_pion40
        '
        resources.ApplyResources(Me.gr_pion40, "gr_pion40")
        Me.gr_pion40.ForeColor = System.Drawing.Color.Black
        Me.gr_pion40.Name = "gr_pion40"
        '
        'pr_przepl_pion32
        '
        resources.ApplyResources(Me.pr_przepl_pion32, "pr_przepl_pion32")
        Me.pr_przepl_pion32.ForeColor = System.Drawing.Color.Black
        Me.pr_przepl_pion32.Name = "pr_przepl_pion32"
        '
        'pr_przepl_pion40
        '
        resources.ApplyResources(Me.pr_przepl_pion40, "pr_przepl_pion40")
        Me.pr_przepl_pion40.ForeColor = System.Drawing.Color.Black
        Me.pr_przepl_pion40.Name = "pr_przepl_pion40"
        '
        'opor_pion32
        '
        resources.ApplyResources(Me.opor_pion32, "opor_pion32")
        Me.opor_pion32.ForeColor = System.Drawing.Color.Black
        Me.opor_pion32.Name = "opor_pion32"
        '
        'opor_pion40
        '
        resources.ApplyResources(Me.opor_pion40, "opor_pion40")
        Me.opor_pion40.ForeColor = System.Drawing.Color.Black
        Me.opor_pion40.Name = "opor_pion40"
        '
        'sr_pion32
        '
        resources.ApplyResources(Me.sr_pion32, "sr_pion32")
        Me.sr_pion32.ForeColor = System.Drawing.Color.Black
        Me.sr_pion32.Name = "sr_pion32"
        '
        'sr_pion40
        '
        resources.ApplyResources(Me.sr_pion40, "sr_pion40")
        Me.sr_pion40.ForeColor = System.Drawing.Color.Black
        Me.sr_pion40.Name = "sr_pion40"
        '
        'TableLayoutPanel10
        '
        Me.TableLayoutPanel10.BackColor = System.Drawing.Color.Silver
        resources.ApplyResources(Me.TableLayoutPanel10, "TableLayoutPanel10")
        Me.TableLayoutPanel10.Controls.Add(Me.l_pion45, 7, 3)
        Me.TableLayoutPanel10.Controls.Add(Me.re_pion45, 6, 3)
        Me.TableLayoutPanel10.Controls.Add(Me.chrop_pion45, 5, 3)
        Me.TableLayoutPanel10.Controls.Add(Me.sr_wew_pion45, 4, 3)
        Me.TableLayoutPanel10.Controls.Add(Me.gr_pion1_45, 3, 3)
        Me.TableLayoutPanel10.Controls.Add(Me.Label260, 3, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.Label239, 1, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.Label102, 0, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.Label240, 2, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.Label244, 6, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.Label245, 7, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.Label243, 5, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.glikol_pion40, 1, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.sr_zew_pion32, 2, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.gr_pion1_32, 3, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.sr_wew_pion32, 4, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.chrop_pion32, 5, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.re_pion32, 6, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.l_pion32, 7, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.sr_zew_pion40, 2, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.sr_wew_pion40, 4, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.chrop_pion40, 5, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.re_pion40, 6, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.l_pion40, 7, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.glikol_pion32, 1, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.Label242, 4, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.gr_pion1_40, 3, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.sr_zew_pion45, 2, 3)
        Me.TableLayoutPanel10.Controls.Add(Me.glikol_pion45, 1, 3)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        '
        'l_pion45
        '
        resources.ApplyResources(Me.l_pion45, "l_pion45")
        Me.l_pion45.ForeColor = System.Drawing.Color.Black
        Me.l_pion45.Name = "l_pion45"
        '
        're_pion45
        '
        resources.ApplyResources(Me.re_pion45, "re_pion45")
        Me.re_pion45.ForeColor = System.Drawing.Color.Black
    End Sub

End Class
