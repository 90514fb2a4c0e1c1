Partial Class IxtaLin
    Inherits System.Windows.Forms.Form

    'UWAGA: następująca procedura jest wymagana przez Projektanta formularzy systemu Windows
    'Możesz to modyfikować, używając projektanta formularzy systemu Windows.  
    'Nie należy modyfikować za pomocą edytora kodu.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IxtaLin))
        Me.re_pion45.Name = "re_pion45"
        resources.ApplyResources(Me.chrop_pion45, "chrop_pion45")
        Me.chrop_pion45.ForeColor = System.Drawing.Color.Black
        Me.chrop_pion45.Name = "chrop_pion45"
        resources.ApplyResources(Me.sr_wew_pion45, "sr_wew_pion45")
        Me.sr_wew_pion45.ForeColor = System.Drawing.Color.Black
        Me.sr_wew_pion45.Name = "sr_wew_pion45"
        resources.ApplyResources(Me.gr_pion1_45, "gr_pion1_45")
        Me.gr_pion1_45.ForeColor = System.Drawing.Color.Black
        Me.gr_pion1_45.Name = "gr_pion1_45"
        resources.ApplyResources(Me.Label260, "Label260")
        Me.Label260.Name = "Label260"
        resources.ApplyResources(Me.Label239, "Label239")
        Me.Label239.Name = "Label239"
        resources.ApplyResources(Me.Label102, "Label102")
        Me.Label102.Name = "Label102"
        resources.ApplyResources(Me.Label240, "Label240")
        Me.Label240.Name = "Label240"
        resources.ApplyResources(Me.Label244, "Label244")
        Me.Label244.Name = "Label244"
        resources.ApplyResources(Me.Label245, "Label245")
        Me.Label245.Name = "Label245"
        resources.ApplyResources(Me.Label243, "Label243")
        Me.Label243.Name = "Label243"
        resources.ApplyResources(Me.glikol_pion40, "glikol_pion40")
        Me.glikol_pion40.ForeColor = System.Drawing.Color.Black
        Me.glikol_pion40.Name = "glikol_pion40"
        resources.ApplyResources(Me.sr_zew_pion32, "sr_zew_pion32")
        Me.sr_zew_pion32.ForeColor = System.Drawing.Color.Black
        Me.sr_zew_pion32.Name = "sr_zew_pion32"
        resources.ApplyResources(Me.gr_pion1_32, "gr_pion1_32")
        Me.gr_pion1_32.ForeColor = System.Drawing.Color.Black
        Me.gr_pion1_32.Name = "gr_pion1_32"
        resources.ApplyResources(Me.sr_wew_pion32, "sr_wew_pion32")
        Me.sr_wew_pion32.ForeColor = System.Drawing.Color.Black
        Me.sr_wew_pion32.Name = "sr_wew_pion32"
        resources.ApplyResources(Me.chrop_pion32, "chrop_pion32")
        Me.chrop_pion32.ForeColor = System.Drawing.Color.Black
        Me.chrop_pion32.Name = "chrop_pion32"
        resources.ApplyResources(Me.re_pion32, "re_pion32")
        Me.re_pion32.ForeColor = System.Drawing.Color.Black
        Me.re_pion32.Name = "re_pion32"
        resources.ApplyResources(Me.l_pion32, "l_pion32")
        Me.l_pion32.ForeColor = System.Drawing.Color.Black
        Me.l_pion32.Name = "l_pion32"
        resources.ApplyResources(Me.sr_zew_pion40, "sr_zew_pion40")
        Me.sr_zew_pion40.ForeColor = System.Drawing.Color.Black
        Me.sr_zew_pion40.Name = "sr_zew_pion40"
        resources.ApplyResources(Me.sr_wew_pion40, "sr_wew_pion40")
        Me.sr_wew_pion40.ForeColor = System.Drawing.Color.Black
        Me.sr_wew_pion40.Name = "sr_wew_pion40"
        resources.ApplyResources(Me.chrop_pion40, "chrop_pion40")
        Me.chrop_pion40.ForeColor = System.Drawing.Color.Black
        Me.chrop_pion40.Name = "chrop_pion40"
        resources.ApplyResources(Me.re_pion40, "re_pion40")
        Me.re_pion40.ForeColor = System.Drawing.Color.Black
        Me.re_pion40.Name = "re_pion40"
        resources.ApplyResources(Me.l_pion40, "l_pion40")
        Me.l_pion40.ForeColor = System.Drawing.Color.Black
        Me.l_pion40.Name = "l_pion40"
        resources.ApplyResources(Me.glikol_pion32, "glikol_pion32")
        Me.glikol_pion32.ForeColor = System.Drawing.Color.Black
        Me.glikol_pion32.Name = "glikol_pion32"
        resources.ApplyResources(Me.Label242, "Label242")
        Me.Label242.Name = "Label242"
        resources.ApplyResources(Me.gr_pion1_40, "gr_pion1_40")
        Me.gr_pion1_40.ForeColor = System.Drawing.Color.Black
        Me.gr_pion1_40.Name = "gr_pion1_40"
        resources.ApplyResources(Me.sr_zew_pion45, "sr_zew_pion45")
        Me.sr_zew_pion45.ForeColor = System.Drawing.Color.Black
        Me.sr_zew_pion45.Name = "sr_zew_pion45"
        resources.ApplyResources(Me.glikol_pion45, "glikol_pion45")
        Me.glikol_pion45.ForeColor = System.Drawing.Color.Black
        Me.glikol_pion45.Name = "glikol_pion45"
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox4, "ComboBox4")
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {resources.GetString("ComboBox4.Items"), resources.GetString("ComboBox4.Items1"), resources.GetString("ComboBox4.Items2")})
        Me.ComboBox4.Name = "ComboBox4"
        Me.Tab_rury.Controls.Add(Me.GroupBox20)
        resources.ApplyResources(Me.Tab_rury, "Tab_rury")
        Me.Tab_rury.Name = "Tab_rury"
        Me.Tab_rury.UseVisualStyleBackColor = True
        Me.GroupBox20.Controls.Add(Me.CheckBox2)
        Me.GroupBox20.Controls.Add(Me.CheckBox1)
        Me.GroupBox20.Controls.Add(Me.Label103)
        Me.GroupBox20.Controls.Add(Me.TableLayoutPanel26)
        Me.GroupBox20.Controls.Add(Me.TableLayoutPanel12)
        Me.GroupBox20.Controls.Add(Me.TableLayoutPanel13)
        Me.GroupBox20.Controls.Add(Me.TableLayoutPanel14)
        Me.GroupBox20.Controls.Add(Me.ComboBox5)
        resources.ApplyResources(Me.GroupBox20, "GroupBox20")
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.TabStop = False
        resources.ApplyResources(Me.CheckBox2, "CheckBox2")
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox1, "CheckBox1")
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label103, "Label103")
        Me.Label103.ForeColor = System.Drawing.Color.Black
        Me.Label103.Name = "Label103"
        resources.ApplyResources(Me.TableLayoutPanel26, "TableLayoutPanel26")
        Me.TableLayoutPanel26.Controls.Add(Me.Label259, 0, 0)
        Me.TableLayoutPanel26.Controls.Add(Me.Label266, 0, 0)
        Me.TableLayoutPanel26.Controls.Add(Me.Label228, 2, 0)
        Me.TableLayoutPanel26.Name = "TableLayoutPanel26"
        resources.ApplyResources(Me.Label259, "Label259")
        Me.Label259.BackColor = System.Drawing.Color.LightGray
        Me.Label259.Name = "Label259"
        resources.ApplyResources(Me.Label266, "Label266")
        Me.Label266.BackColor = System.Drawing.Color.LightGray
        Me.Label266.Name = "Label266"
        resources.ApplyResources(Me.Label228, "Label228")
        Me.Label228.BackColor = System.Drawing.Color.LightGray
        Me.Label228.Name = "Label228"
        resources.ApplyResources(Me.TableLayoutPanel12, "TableLayoutPanel12")
        Me.TableLayoutPanel12.Controls.Add(Me.RadioButton12, 5, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.opor45_rury, 4, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.przepl45_rury, 3, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.gr_rury45, 2, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.sr_rury45, 0, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.sr_rury40, 0, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.RadioButton9, 5, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.opor40_rury, 4, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.Label427, 1, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.przepl40_rury, 3, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.gr_rury40, 2, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.sr_rury50, 0, 2)
        Me.TableLayoutPanel12.Controls.Add(Me.Label238, 1, 2)
        Me.TableLayoutPanel12.Controls.Add(Me.gr_rury50, 2, 2)
        Me.TableLayoutPanel12.Controls.Add(Me.przepl50_rury, 3, 2)
        Me.TableLayoutPanel12.Controls.Add(Me.opor50_rury, 4, 2)
        Me.TableLayoutPanel12.Controls.Add(Me.RadioButton10, 5, 2)
        Me.TableLayoutPanel12.Controls.Add(Me.Label401, 1, 1)
        Me.TableLayoutPanel12.Name = "TableLayoutPanel12"
        '
        'RadioButton12
        '
        resources.ApplyResources(Me.RadioButton12, "RadioButton12")
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.UseVisualStyleBackColor = True
        '
        'opor45_rury
        '
        resources.ApplyResources(Me.opor45_rury, "opor45_rury")
        Me.opor45_rury.ForeColor = System.Drawing.Color.Black
        Me.opor45_rury.Name = "opor45_rury"
        '
        'przepl45_rury
        '
        resources.ApplyResources(Me.przepl45_rury, "przepl45_rury")
        Me.przepl45_rury.ForeColor = System.Drawing.Color.Black
        Me.przepl45_rury.Name = "przepl45_rury"
        '
        'gr_rury45
        '
        resources.ApplyResources(Me.gr_rury45, "gr_rury45")
        Me.gr_rury45.ForeColor = System.Drawing.Color.Black
        Me.gr_rury45.Name = "gr_rury45"
        '
        'sr_rury45
        '
        resources.ApplyResources(Me.sr_rury45, "sr_rury45")
        Me.sr_rury45.ForeColor = System.Drawing.Color.Black
        Me.sr_rury45.Name = "sr_rury45"
        '
        'sr_rury40
        '
        resources.ApplyResources(Me.sr_rury40, "sr_rury40")
        Me.sr_rury40.ForeColor = System.Drawing.Color.Black
        Me.sr_rury40.Name = "sr_rury40"
        '
        'RadioButton9
        '
        resources.ApplyResources(Me.RadioButton9, "RadioButton9")
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'opor40_rury
        '
        resources.ApplyResources(Me.opor40_rury, "opor40_rury")
        Me.opor40_rury.ForeColor = System.Drawing.Color.Black
        Me.opor40_rury.Name = "opor40_rury"
        '
        'Label427
        '
        resources.ApplyResources(Me.Label427, "Label427")
        Me.Label427.Name = "Label427"
        '
        'przepl40_rury
        '
        resources.ApplyResources(Me.przepl40_rury, "przepl40_rury")
        Me.przepl40_rury.ForeColor = System.Drawing.Color.Black
        Me.przepl40_rury.Name = "przepl40_rury"
        '
        'gr_rury40
        '
        resources.ApplyResources(Me.gr_rury40, "gr_rury40")
        Me.gr_rury40.ForeColor = System.Drawing.Color.Black
        Me.gr_rury40.Name = "gr_rury40"
        '
        'sr_rury50
        '
        resources.ApplyResources(Me.sr_rury50, "sr_rury50")
        Me.sr_rury50.ForeColor = System.Drawing.Color.Black
        Me.sr_rury50.Name = "sr_rury50"
        '
        'Label238
        '
        resources.ApplyResources(Me.Label238, "Label238")
        Me.Label238.Name = "Label238"
        '
        'gr_rury50
        '
        resources.ApplyResources(Me.gr_rury50, "gr_rury50")
        Me.gr_rury50.ForeColor = System.Drawing.Color.Black
        Me.gr_rury50.Name = "gr_rury50"
        '
        'przepl50_rury
        '
        resources.ApplyResources(Me.przepl50_rury, "przepl50_rury")
        Me.przepl50_rury.ForeColor = System.Drawing.Color.Black
        Me.przepl50_rury.Name = "przepl50_rury"
        '
        'opor50_rury
        '
        resources.ApplyResources(Me.opor50_rury, "opor50_rury")
        Me.opor50_rury.ForeColor = System.Drawing.Color.Black
        Me.opor50_rury.Name = "opor50_rury"
        '
        'RadioButton10
        '
        resources.ApplyResources(Me.RadioButton10, "RadioButton10")
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'Label401
        '
        resources.ApplyResources(Me.Label401, "Label401")
        Me.Label401.Name = "Label401"
        '
        'TableLayoutPanel13
        '
        Me.TableLayoutPanel13.BackColor = System.Drawing.Color.Silver
        resources.ApplyResources(Me.TableLayoutPanel13, "TableLayoutPanel13")
        Me.TableLayoutPanel13.Controls.Add(Me.l_rury45, 6, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.re_rury45, 5, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.chrop_rury45, 4, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.sr_wew45_rury, 3, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.gr1_rury45, 2, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.sr_zew45_rury, 1, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.glikol_rury45, 0, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.Label261, 1, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.Label267, 4, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.Label104, 3, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.Label446, 0, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.Label451, 5, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.Label452, 6, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.gr1_rury40, 2, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.sr_zew40_rury, 1, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.sr_wew40_rury, 3, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.l_rury40, 6, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.chrop_rury40, 4, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.re_rury40, 5, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.glikol_rury40, 0, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.Label241, 2, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.glikol_rury50, 0, 3)
        Me.TableLayoutPanel13.Controls.Add(Me.sr_zew50_rury, 1, 3)
        Me.TableLayoutPanel13.Controls.Add(Me.gr1_rury50, 2, 3)
        Me.TableLayoutPanel13.Controls.Add(Me.sr_wew50_rury, 3, 3)
        Me.TableLayoutPanel13.Controls.Add(Me.chrop_rury50, 4, 3)
        Me.TableLayoutPanel13.Controls.Add(Me.re_rury50, 5, 3)
        Me.TableLayoutPanel13.Controls.Add(Me.l_rury50, 6, 3)
        Me.TableLayoutPanel13.Name = "TableLayoutPanel13"
        '
        'l_rury45
        '
        resources.ApplyResources(Me.l_rury45, "l_rury45")
        Me.l_rury45.ForeColor = System.Drawing.Color.Black
        Me.l_rury45.Name = "l_rury45"
        '
        're_rury45
        '
        resources.ApplyResources(Me.re_rury45, "re_rury45")
        Me.re_rury45.ForeColor = System.Drawing.Color.Black
        Me.re_rury45.Name = "re_rury45"
        '
        'chrop_rury45
        '
        resources.ApplyResources(Me.chrop_rury45, "chrop_rury45")
        Me.chrop_rury45.ForeColor = System.Drawing.Color.Black
        Me.chrop_rury45.Name = "chrop_rury45"
        '
        'sr_wew45_rury
        '
        resources.ApplyResources(Me.sr_wew45_rury, "sr_wew45_rury")
        Me.sr_wew45_rury.ForeColor = System.Drawing.Color.Black
        Me.sr_wew45_rury.Name = "sr_wew45_rury"
        '
        'gr1_rury45
        '
        resources.ApplyResources(Me.gr1_rury45, "gr1_rury45")
        Me.gr1_rury45.ForeColor = System.Drawing.Color.Black
        Me.gr1_rury45.Name = "gr1_rury45"
        '
        'sr_zew45_rury
        '
        resources.ApplyResources(Me.sr_zew45_rury, "sr_zew45_rury")
        Me.sr_zew45_rury.ForeColor = System.Drawing.Color.Black
        Me.sr_zew45_rury.Name = "sr_zew45_rury"
        '
        'glikol_rury45
        '
        resources.ApplyResources(Me.glikol_rury45, "glikol_rury45")
        Me.glikol_rury45.ForeColor = System.Drawing.Color.Black
        Me.glikol_rury45.Name = "glikol_rury45"
        '
        'Label261
        '
        resources.ApplyResources(Me.Label261, "Label261")
        Me.Label261.Name = "Label261"
        '
        'Label267
        '
        resources.ApplyResources(Me.Label267, "Label267")
        Me.Label267.Name = "Label267"
        '
        'Label104
        '
        resources.ApplyResources(Me.Label104, "Label104")
        Me.Label104.Name = "Label104"
        '
        'Label446
        '
        resources.ApplyResources(Me.Label446, "Label446")
        Me.Label446.Name = "Label446"
        '
        'Label451
        '
        resources.ApplyResources(Me.Label451, "Label451")
        Me.Label451.Name = "Label451"
        '
        'Label452
        '
        resources.ApplyResources(Me.Label452, "Label452")
        Me.Label452.Name = "Label452"
        '
        'gr1_rury40
        '
        resources.ApplyResources(Me.gr1_rury40, "gr1_rury40")
        Me.gr1_rury40.ForeColor = System.Drawing.Color.Black
        Me.gr1_rury40.Name = "gr1_rury40"
        '
        'sr_zew40_rury
        '
        resources.ApplyResources(Me.sr_zew40_rury, "sr_zew40_rury")
        Me.sr_zew40_rury.Name = "sr_zew40_rury"
        '
        'sr_wew40_rury
        '
        resources.ApplyResources(Me.sr_wew40_rury, "sr_wew40_rury")
        Me.sr_wew40_rury.ForeColor = System.Drawing.Color.Black
        Me.sr_wew40_rury.Name = "sr_wew40_rury"
        '
        'l_rury40
        '
        resources.ApplyResources(Me.l_rury40, "l_rury40")
        Me.l_rury40.ForeColor = System.Drawing.Color.Black
        Me.l_rury40.Name = "l_rury40"
        '
        'chrop_rury40
        '
        resources.ApplyResources(Me.chrop_rury40, "chrop_rury40")
        Me.chrop_rury40.ForeColor = System.Drawing.Color.Black
        Me.chrop_rury40.Name = "chrop_rury40"
        '
        're_rury40
        '
        resources.ApplyResources(Me.re_rury40, "re_rury40")
        Me.re_rury40.ForeColor = System.Drawing.Color.Black
        Me.re_rury40.Name = "re_rury40"
        '
        'glikol_rury40
        '
        resources.ApplyResources(Me.glikol_rury40, "glikol_rury40")
        Me.glikol_rury40.ForeColor = System.Drawing.Color.Black
        Me.glikol_rury40.Name = "glikol_rury40"
        '
        'Label241
        '
        resources.ApplyResources(Me.Label241, "Label241")
        Me.Label241.Name = "Label241"
        '
        'glikol_rury50
        '
        resources.ApplyResources(Me.glikol_rury50, "glikol_rury50")
        Me.glikol_rury50.ForeColor = System.Drawing.Color.Black
        Me.glikol_rury50.Name = "glikol_rury50"
        '
        'sr_zew50_rury
        '
        resources.ApplyResources(Me.sr_zew50_rury, "sr_zew50_rury")
        Me.sr_zew50_rury.ForeColor = System.Drawing.Color.Black
        Me.sr_zew50_rury.Name = "sr_zew50_rury"
        '
        'gr1_rury50
        '
        resources.ApplyResources(Me.gr1_rury50, "gr1_rury50")
        Me.gr1_rury50.ForeColor = System.Drawing.Color.Black
        Me.gr1_rury50.Name = "gr1_rury50"
        '
        'sr_wew50_rury
        '
        resources.ApplyResources(Me.sr_wew50_rury, "sr_wew50_rury")
        Me.sr_wew50_rury.ForeColor = System.Drawing.Color.Black
        Me.sr_wew50_rury.Name = "sr_wew50_rury"
        '
        'chrop_rury50
        '
        resources.ApplyResources(Me.chrop_rury50, "chrop_rury50")
        Me.chrop_rury50.ForeColor = System.Drawing.Color.Black
        Me.chrop_rury50.Name = "chrop_rury50"
        '
        're_rury50
        '
        resources.ApplyResources(Me.re_rury50, "re_rury50")
        Me.re_rury50.ForeColor = System.Drawing.Color.Black
        Me.re_rury50.Name = "re_rury50"
        '
        'l_rury50
        '
        resources.ApplyResources(Me.l_rury50, "l_rury50")
        Me.l_rury50.ForeColor = System.Drawing.Color.Black
        Me.l_rury50.Name = "l_rury50"
        '
        'TableLayoutPanel14
        '
        Me.TableLayoutPanel14.AllowDrop = True
        resources.ApplyResources(Me.TableLayoutPanel14, "TableLayoutPanel14")
        Me.TableLayoutPanel14.Controls.Add(Me.sr_rury_rozejsc, 2, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.opor_jedn_rury, 2, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.Label507, 3, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.Label508, 3, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.Label510, 3, 7)
        Me.TableLayoutPanel14.Controls.Add(Me.Label511, 3, 8)
        Me.TableLayoutPanel14.Controls.Add(Me.Label512, 0, 7)
        Me.TableLayoutPanel14.Controls.Add(Me.opor_rury_najniek, 2, 7)
        Me.TableLayoutPanel14.Controls.Add(Me.opor_rury_mh2o, 2, 8)
        Me.TableLayoutPanel14.Controls.Add(Me.Label518, 0, 9)
        Me.TableLayoutPanel14.Controls.Add(Me.poj_glikolu_rury, 2, 9)
        Me.TableLayoutPanel14.Controls.Add(Me.Label520, 3, 9)
        Me.TableLayoutPanel14.Controls.Add(Me.Label522, 0, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.Label523, 0, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.Label203, 0, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.Label205, 3, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.Label208, 0, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.Label524, 0, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.Label529, 3, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.Label509, 3, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.Label525, 0, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.Label526, 0, 6)
        Me.TableLayoutPanel14.Controls.Add(Me.sr_odl_odw_rury, 2, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.Label516, 1, 9)
        Me.TableLayoutPanel14.Controls.Add(Me.il_odwiertow_rury, 2, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.przeplyw_ururka_rury, 2, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.dl_rur_rozejsc, 2, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.max_odl_odw_rury, 2, 2)
        Me.TableLayoutPanel14.Name = "TableLayoutPanel14"
        '
        'sr_rury_rozejsc
        '
        resources.ApplyResources(Me.sr_rury_rozejsc, "sr_rury_rozejsc")
        Me.sr_rury_rozejsc.Name = "sr_rury_rozejsc"
        '
        'opor_jedn_rury
        '
        resources.ApplyResources(Me.opor_jedn_rury, "opor_jedn_rury")
        Me.opor_jedn_rury.Name = "opor_jedn_rury"
        '
        'Label507
        '
        resources.ApplyResources(Me.Label507, "Label507")
        Me.Label507.Name = "Label507"
        '
        'Label508
        '
        resources.ApplyResources(Me.Label508, "Label508")
        Me.Label508.Name = "Label508"
        '
        'Label510
        '
        resources.ApplyResources(Me.Label510, "Label510")
        Me.Label510.Name = "Label510"
        '
        'Label511
        '
        resources.ApplyResources(Me.Label511, "Label511")
        Me.Label511.Name = "Label511"
        '
        'Label512
        '
        resources.ApplyResources(Me.Label512, "Label512")
        Me.Label512.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label512.Name = "Label512"
        '
        'opor_rury_najniek
        '
        resources.ApplyResources(Me.opor_rury_najniek, "opor_rury_najniek")
        Me.opor_rury_najniek.Name = "opor_rury_najniek"
        '
        'opor_rury_mh2o
        '
        resources.ApplyResources(Me.opor_rury_mh2o, "opor_rury_mh2o")
        Me.opor_rury_mh2o.Name = "opor_rury_mh2o"
        '
        'Label518
        '
        resources.ApplyResources(Me.Label518, "Label518")
        Me.Label518.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label518.Name = "Label518"
        '
        'poj_glikolu_rury
        '
        resources.ApplyResources(Me.poj_glikolu_rury, "poj_glikolu_rury")
        Me.poj_glikolu_rury.Name = "poj_glikolu_rury"
        '
        'Label520
        '
        resources.ApplyResources(Me.Label520, "Label520")
        Me.Label520.Name = "Label520"
        '
        'Label522
        '
        resources.ApplyResources(Me.Label522, "Label522")
        Me.Label522.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label522.Name = "Label522"
        '
        'Label523
        '
        resources.ApplyResources(Me.Label523, "Label523")
        Me.Label523.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label523.Name = "Label523"
        '
        'Label203
        '
        resources.ApplyResources(Me.Label203, "Label203")
        Me.Label203.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label203.Name = "Label203"
        '
        'Label205
        '
        resources.ApplyResources(Me.Label205, "Label205")
        Me.Label205.Name = "Label205"
        '
        'Label208
        '
        resources.ApplyResources(Me.Label208, "Label208")
        Me.Label208.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label208.Name = "Label208"
        '
        'Label524
        '
        resources.ApplyResources(Me.Label524, "Label524")
        Me.Label524.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label524.Name = "Label524"
        '
        'Label529
        '
        resources.ApplyResources(Me.Label529, "Label529")
        Me.Label529.Name = "Label529"
        '
        'Label509
        '
        resources.ApplyResources(Me.Label509, "Label509")
        Me.Label509.Name = "Label509"
        '
        'Label525
        '
        resources.ApplyResources(Me.Label525, "Label525")
        Me.Label525.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label525.Name = "Label525"
        '
        'Label526
        '
        resources.ApplyResources(Me.Label526, "Label526")
        Me.Label526.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label526.Name = "Label526"
        '
        'sr_odl_odw_rury
        '
        resources.ApplyResources(Me.sr_odl_odw_rury, "sr_odl_odw_rury")
        Me.sr_odl_odw_rury.BackColor = System.Drawing.Color.White
        Me.sr_odl_odw_rury.ForeColor = System.Drawing.SystemColors.InfoText
        Me.sr_odl_odw_rury.Name = "sr_odl_odw_rury"
        '
        'Label516
        '
        resources.ApplyResources(Me.Label516, "Label516")
        Me.Label516.Name = "Label516"
        '
        'il_odwiertow_rury
        '
        resources.ApplyResources(Me.il_odwiertow_rury, "il_odwiertow_rury")
        Me.il_odwiertow_rury.Name = "il_odwiertow_rury"
        '
        'przeplyw_ururka_rury
        '
        resources.ApplyResources(Me.przeplyw_ururka_rury, "przeplyw_ururka_rury")
        Me.przeplyw_ururka_rury.Name = "przeplyw_ururka_rury"
        '
        'dl_rur_rozejsc
        '
        resources.ApplyResources(Me.dl_rur_rozejsc, "dl_rur_rozejsc")
        Me.dl_rur_rozejsc.Name = "dl_rur_rozejsc"
        '
        'max_odl_odw_rury
        '
        resources.ApplyResources(Me.max_odl_odw_rury, "max_odl_odw_rury")
        Me.max_odl_odw_rury.Name = "max_odl_odw_rury"
        '
        'ComboBox5
        '
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox5, "ComboBox5")
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {resources.GetString("ComboBox5.Items"), resources.GetString("ComboBox5.Items1"), resources.GetString("ComboBox5.Items2")})
        Me.ComboBox5.Name = "ComboBox5"
        '
        'Tab_opory_razem
        '
        Me.Tab_opory_razem.Controls.Add(Me.GroupBox21)
        resources.ApplyResources(Me.Tab_opory_razem, "Tab_opory_razem")
        Me.Tab_opory_razem.Name = "Tab_opory_razem"
        Me.Tab_opory_razem.UseVisualStyleBackColor = True
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.Button20)
        Me.GroupBox21.Controls.Add(Me.Label378)
        Me.GroupBox21.Controls.Add(Me.glikol_razem_z_inne)
        Me.GroupBox21.Controls.Add(Me.Label363)
        Me.GroupBox21.Controls.Add(Me.opory_razem_kpa_z_inne)
        Me.GroupBox21.Controls.Add(Me.opory_razem_pa_z_inne)
        Me.GroupBox21.Controls.Add(Me.opory_razem_mh2o_z_inne)
        Me.GroupBox21.Controls.Add(Me.Label362)
        Me.GroupBox21.Controls.Add(Me.Label309)
        Me.GroupBox21.Controls.Add(Me.opory_razem_kpa)
        Me.GroupBox21.Controls.Add(Me.Label307)
        Me.GroupBox21.Controls.Add(Me.opory_razem_pa)
        Me.GroupBox21.Controls.Add(Me.Button14)
        Me.GroupBox21.Controls.Add(Me.GroupBox22)
        Me.GroupBox21.Controls.Add(Me.Label235)
        Me.GroupBox21.Controls.Add(Me.Label234)
        Me.GroupBox21.Controls.Add(Me.Label233)
        Me.GroupBox21.Controls.Add(Me.Label232)
        Me.GroupBox21.Controls.Add(Me.Label231)
        Me.GroupBox21.Controls.Add(Me.Label230)
        Me.GroupBox21.Controls.Add(Me.glikol_razem)
        Me.GroupBox21.Controls.Add(Me.przeplyw_razem)
        Me.GroupBox21.Controls.Add(Me.opory_razem_mbar)
        Me.GroupBox21.Controls.Add(Me.opory_razem_mh2o)
        Me.GroupBox21.Controls.Add(Me.poj_glikolu_inne)
        Me.GroupBox21.Controls.Add(Me.opory_inne_mh2o)
        Me.GroupBox21.Controls.Add(Me.Label222)
        Me.GroupBox21.Controls.Add(Me.Label220)
        Me.GroupBox21.Controls.Add(Me.Label219)
        Me.GroupBox21.Controls.Add(Me.Label218)
        Me.GroupBox21.Controls.Add(Me.Label217)
        Me.GroupBox21.Controls.Add(Me.Label215)
        resources.ApplyResources(Me.GroupBox21, "GroupBox21")
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.TabStop = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.Silver
        resources.ApplyResources(Me.Button20, "Button20")
        Me.Button20.Name = "Button20"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Label378
        '
        resources.ApplyResources(Me.Label378, "Label378")
        Me.Label378.Name = "Label378"
        '
        'glikol_razem_z_inne
        '
        Me.glikol_razem_z_inne.BackColor = System.Drawing.Color.WhiteSmoke
        resources.ApplyResources(Me.glikol_razem_z_inne, "glikol_razem_z_inne")
        Me.glikol_razem_z_inne.Name = "glikol_razem_z_inne"
        '
        'Label363
        '
        Me.Label363.BackColor = System.Drawing.Color.WhiteSmoke
        resources.ApplyResources(Me.Label363, "Label363")
        Me.Label363.Name = "Label363"
        '
        'opory_razem_kpa_z_inne
        '
        Me.opory_razem_kpa_z_inne.BackColor = System.Drawing.Color.WhiteSmoke
        resources.ApplyResources(Me.opory_razem_kpa_z_inne, "opory_razem_kpa_z_inne")
        Me.opory_razem_kpa_z_inne.Name = "opory_razem_kpa_z_inne"
        '
        'opory_razem_pa_z_inne
        '
        Me.opory_razem_pa_z_inne.BackColor = System.Drawing.Color.WhiteSmoke
        resources.ApplyResources(Me.opory_razem_pa_z_inne, "opory_razem_pa_z_inne")
        Me.opory_razem_pa_z_inne.Name = "opory_razem_pa_z_inne"
        '
        'opory_razem_mh2o_z_inne
        '
        Me.opory_razem_mh2o_z_inne.BackColor = System.Drawing.Color.WhiteSmoke
        resources.ApplyResources(Me.opory_razem_mh2o_z_inne, "opory_razem_mh2o_z_inne")
        Me.opory_razem_mh2o_z_inne.Name = "opory_razem_mh2o_z_inne"
        '
        'Label362
        '
        Me.Label362.BackColor = System.Drawing.Color.Gainsboro
        resources.ApplyResources(Me.Label362, "Label362")
        Me.Label362.Name = "Label362"
        '
        'Label309
        '
        resources.ApplyResources(Me.Label309, "Label309")
        Me.Label309.Name = "Label309"
        '
        'opory_razem_kpa
        '
        resources.ApplyResources(Me.opory_razem_kpa, "opory_razem_kpa")
        Me.opory_razem_kpa.BackColor = System.Drawing.Color.WhiteSmoke
        Me.opory_razem_kpa.Name = "opory_razem_kpa"
        '
        'Label307
        '
        resources.ApplyResources(Me.Label307, "Label307")
        Me.Label307.Name = "Label307"
        '
        'opory_razem_pa
        '
        Me.opory_razem_pa.BackColor = System.Drawing.Color.WhiteSmoke
        resources.ApplyResources(Me.opory_razem_pa, "opory_razem_pa")
        Me.opory_razem_pa.Name = "opory_razem_pa"
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.Orange
        resources.ApplyResources(Me.Button14, "Button14")
        Me.Button14.Name = "Button14"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.Label236)
        resources.ApplyResources(Me.GroupBox22, "GroupBox22")
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.TabStop = False
        '
        'Label236
        '
        resources.ApplyResources(Me.Label236, "Label236")
        Me.Label236.ForeColor = System.Drawing.Color.Red
        Me.Label236.Name = "Label236"
        '
        'Label235
        '
        resources.ApplyResources(Me.Label235, "Label235")
        Me.Label235.Name = "Label235"
        '
        'Label234
        '
        resources.ApplyResources(Me.Label234, "Label234")
        Me.Label234.Name = "Label234"
        '
        'Label233
        '
        resources.ApplyResources(Me.Label233, "Label233")
        Me.Label233.Name = "Label233"
        '
        'Label232
        '
        resources.ApplyResources(Me.Label232, "Label232")
        Me.Label232.Name = "Label232"
        '
        'Label231
        '
        resources.ApplyResources(Me.Label231, "Label231")
        Me.Label231.Name = "Label231"
        '
        'Label230
        '
        resources.ApplyResources(Me.Label230, "Label230")
        Me.Label230.Name = "Label230"
        '
        'glikol_razem
        '
        Me.glikol_razem.BackColor = System.Drawing.Color.WhiteSmoke
        resources.ApplyResources(Me.glikol_razem, "glikol_razem")
        Me.glikol_razem.Name = "glikol_razem"
        '
        'przeplyw_razem
        '
        Me.przeplyw_razem.BackColor = System.Drawing.Color.WhiteSmoke
        resources.ApplyResources(Me.przeplyw_razem, "przeplyw_razem")
        Me.przeplyw_razem.Name = "przeplyw_razem"
        '
        'opory_razem_mbar
        '
        Me.opory_razem_mbar.BackColor = System.Drawing.Color.Gainsboro
        resources.ApplyResources(Me.opory_razem_mbar, "opory_razem_mbar")
        Me.opory_razem_mbar.Name = "opory_razem_mbar"
        '
        'opory_razem_mh2o
        '
        Me.opory_razem_mh2o.BackColor = System.Drawing.Color.WhiteSmoke
        resources.ApplyResources(Me.opory_razem_mh2o, "opory_razem_mh2o")
        Me.opory_razem_mh2o.Name = "opory_razem_mh2o"
        '
        'poj_glikolu_inne
        '
        Me.poj_glikolu_inne.BackColor = System.Drawing.Color.White
        Me.poj_glikolu_inne.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.poj_glikolu_inne, "poj_glikolu_inne")
        Me.poj_glikolu_inne.Name = "poj_glikolu_inne"
        '
        'opory_inne_mh2o
        '
        Me.opory_inne_mh2o.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.opory_inne_mh2o, "opory_inne_mh2o")
        Me.opory_inne_mh2o.Name = "opory_inne_mh2o"
        '
        'Label222
        '
        Me.Label222.BackColor = System.Drawing.Color.WhiteSmoke
        resources.ApplyResources(Me.Label222, "Label222")
        Me.Label222.Name = "Label222"
        '
        'Label220
        '
        Me.Label220.BackColor = System.Drawing.Color.Gainsboro
        resources.ApplyResources(Me.Label220, "Label220")
        Me.Label220.Name = "Label220"
        '
        'Label219
        '
        Me.Label219.BackColor = System.Drawing.Color.WhiteSmoke
        resources.ApplyResources(Me.Label219, "Label219")
        Me.Label219.Name = "Label219"
        '
        'Label218
        '
        Me.Label218.BackColor = System.Drawing.Color.Gainsboro
        resources.ApplyResources(Me.Label218, "Label218")
        Me.Label218.Name = "Label218"
        '
        'Label217
        '
        Me.Label217.BackColor = System.Drawing.Color.WhiteSmoke
        resources.ApplyResources(Me.Label217, "Label217")
        Me.Label217.Name = "Label217"
        '
        'Label215
        '
        Me.Label215.BackColor = System.Drawing.Color.Gainsboro
        resources.ApplyResources(Me.Label215, "Label215")
        Me.Label215.Name = "Label215"
        '
        'GroupBox16
        '
        resources.ApplyResources(Me.GroupBox16, "GroupBox16")
        Me.GroupBox16.Controls.Add(Me.TableLayoutPanel2)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.TabStop = False
        '
        'TableLayoutPanel2
        '
        resources.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2")
        Me.TableLayoutPanel2.Controls.Add(Me.opory_roznica_temp, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label157, 2, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label139, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label140, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label141, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label142, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label143, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Label146, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label148, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.opory_temp_sr, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.opory_temp_powrot, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.opory_chrop, 1, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Label152, 2, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Label153, 0, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.Label154, 0, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.Label155, 0, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.combo_glikol, 1, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.wybierz_glikol, 0, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.Label147, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label158, 2, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.Label159, 2, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.Label160, 2, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.opory_glikol_gsr, 1, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.opory_glikol_ciep, 1, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.opory_glikol_lep, 1, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.opory_temp_zasil, 1, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        '
        'opory_roznica_temp
        '
        resources.ApplyResources(Me.opory_roznica_temp, "opory_roznica_temp")
        Me.opory_roznica_temp.BackColor = System.Drawing.SystemColors.Control
        Me.opory_roznica_temp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.opory_roznica_temp.ForeColor = System.Drawing.Color.Red
        Me.opory_roznica_temp.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.opory_roznica_temp.Minimum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.opory_roznica_temp.Name = "opory_roznica_temp"
        Me.opory_roznica_temp.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label157
        '
        resources.ApplyResources(Me.Label157, "Label157")
        Me.Label157.ForeColor = System.Drawing.Color.Red
        Me.Label157.Name = "Label157"
        '
        'Label139
        '
        resources.ApplyResources(Me.Label139, "Label139")
        Me.Label139.ForeColor = System.Drawing.Color.Black
        Me.Label139.Name = "Label139"
        '
        'Label140
        '
        resources.ApplyResources(Me.Label140, "Label140")
        Me.Label140.ForeColor = System.Drawing.Color.Black
        Me.Label140.Name = "Label140"
        '
        'Label141
        '
        resources.ApplyResources(Me.Label141, "Label141")
        Me.Label141.ForeColor = System.Drawing.Color.Black
        Me.Label141.Name = "Label141"
        '
        'Label142
        '
        resources.ApplyResources(Me.Label142, "Label142")
        Me.Label142.ForeColor = System.Drawing.Color.Black
        Me.Label142.Name = "Label142"
        '
        'Label143
        '
        resources.ApplyResources(Me.Label143, "Label143")
        Me.Label143.ForeColor = System.Drawing.Color.Black
        Me.Label143.Name = "Label143"
        '
        'Label146
        '
        resources.ApplyResources(Me.Label146, "Label146")
        Me.Label146.ForeColor = System.Drawing.Color.Red
        Me.Label146.Name = "Label146"
        '
        'Label148
        '
        resources.ApplyResources(Me.Label148, "Label148")
        Me.Label148.ForeColor = System.Drawing.Color.Red
        Me.Label148.Name = "Label148"
        '
        'opory_temp_sr
        '
        resources.ApplyResources(Me.opory_temp_sr, "opory_temp_sr")
        Me.opory_temp_sr.BackColor = System.Drawing.Color.LightGray
        Me.opory_temp_sr.ForeColor = System.Drawing.Color.Red
        Me.opory_temp_sr.Name = "opory_temp_sr"
        '
        'opory_temp_powrot
        '
        resources.ApplyResources(Me.opory_temp_powrot, "opory_temp_powrot")
        Me.opory_temp_powrot.BackColor = System.Drawing.Color.LightGray
        Me.opory_temp_powrot.ForeColor = System.Drawing.Color.Red
        Me.opory_temp_powrot.Name = "opory_temp_powrot"
        '
        'opory_chrop
        '
        resources.ApplyResources(Me.opory_chrop, "opory_chrop")
        Me.opory_chrop.BackColor = System.Drawing.Color.LightGray
        Me.opory_chrop.ForeColor = System.Drawing.Color.Red
        Me.opory_chrop.Name = "opory_chrop"
        '
        'Label152
        '
        resources.ApplyResources(Me.Label152, "Label152")
        Me.Label152.ForeColor = System.Drawing.Color.Red
        Me.Label152.Name = "Label152"
        '
        'Label153
        '
        resources.ApplyResources(Me.Label153, "Label153")
        Me.Label153.ForeColor = System.Drawing.Color.Black
        Me.Label153.Name = "Label153"
        '
        'Label154
        '
        resources.ApplyResources(Me.Label154, "Label154")
        Me.Label154.ForeColor = System.Drawing.Color.Black
        Me.Label154.Name = "Label154"
        '
        'Label155
        '
        resources.ApplyResources(Me.Label155, "Label155")
        Me.Label155.ForeColor = System.Drawing.Color.Black
        Me.Label155.Name = "Label155"
        '
        'combo_glikol
        '
        Me.combo_glikol.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.combo_glikol, "combo_glikol")
        Me.combo_glikol.FormattingEnabled = True
        Me.combo_glikol.Items.AddRange(New Object() {resources.GetString("combo_glikol.Items"), resources.GetString("combo_glikol.Items1"), resources.GetString("combo_glikol.Items2"), resources.GetString("combo_glikol.Items3"), resources.GetString("combo_glikol.Items4"), resources.GetString("combo_glikol.Items5")})
        Me.combo_glikol.Name = "combo_glikol"
        '
        'wybierz_glikol
        '
        resources.ApplyResources(Me.wybierz_glikol, "wybierz_glikol")
        Me.wybierz_glikol.ForeColor = System.Drawing.Color.Black
        Me.wybierz_glikol.Name = "wybierz_glikol"
        '
        'Label147
        '
        resources.ApplyResources(Me.Label147, "Label147")
        Me.Label147.ForeColor = System.Drawing.Color.Red
        Me.Label147.Name = "Label147"
        '
        'Label158
        '
        resources.ApplyResources(Me.Label158, "Label158")
        Me.Label158.ForeColor = System.Drawing.Color.Red
        Me.Label158.Name = "Label158"
        '
        'Label159
        '
        resources.ApplyResources(Me.Label159, "Label159")
        Me.Label159.ForeColor = System.Drawing.Color.Red
        Me.Label159.Name = "Label159"
        '
        'Label160
        '
        resources.ApplyResources(Me.Label160, "Label160")
        Me.Label160.ForeColor = System.Drawing.Color.Red
        Me.Label160.Name = "Label160"
        '
        'opory_glikol_gsr
        '
        resources.ApplyResources(Me.opory_glikol_gsr, "opory_glikol_gsr")
        Me.opory_glikol_gsr.BackColor = System.Drawing.Color.LightGray
        Me.opory_glikol_gsr.ForeColor = System.Drawing.Color.Red
        Me.opory_glikol_gsr.Name = "opory_glikol_gsr"
        '
        'opory_glikol_ciep
        '
        resources.ApplyResources(Me.opory_glikol_ciep, "opory_glikol_ciep")
        Me.opory_glikol_ciep.BackColor = System.Drawing.Color.LightGray
        Me.opory_glikol_ciep.ForeColor = System.Drawing.Color.Red
        Me.opory_glikol_ciep.Name = "opory_glikol_ciep"
        '
        'opory_glikol_lep
        '
        resources.ApplyResources(Me.opory_glikol_lep, "opory_glikol_lep")
        Me.opory_glikol_lep.ForeColor = System.Drawing.Color.Red
        Me.opory_glikol_lep.Name = "opory_glikol_lep"
        '
        'opory_temp_zasil
        '
        resources.ApplyResources(Me.opory_temp_zasil, "opory_temp_zasil")
        Me.opory_temp_zasil.BackColor = System.Drawing.SystemColors.Control
        Me.opory_temp_zasil.Cursor = System.Windows.Forms.Cursors.Hand
        Me.opory_temp_zasil.ForeColor = System.Drawing.Color.Red
        Me.opory_temp_zasil.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.opory_temp_zasil.Name = "opory_temp_zasil"
        Me.opory_temp_zasil.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'GroupBox15
        '
        resources.ApplyResources(Me.GroupBox15, "GroupBox15")
        Me.GroupBox15.Controls.Add(Me.Label6)
        Me.GroupBox15.Controls.Add(Me.opory_moc_dz_po_podziale)
        Me.GroupBox15.Controls.Add(Me.tabelka_podzial_instalacji)
        Me.GroupBox15.Controls.Add(Me.check_podzial_instalacji)
        Me.GroupBox15.Controls.Add(Me.opory_kolektor_infoo)
        Me.GroupBox15.Controls.Add(Me.Label145)
        Me.GroupBox15.Controls.Add(Me.opory_kolektor_temp)
        Me.GroupBox15.Controls.Add(Me.TableLayoutPanel1)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.TabStop = False
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'opory_moc_dz_po_podziale
        '
        resources.ApplyResources(Me.opory_moc_dz_po_podziale, "opory_moc_dz_po_podziale")
        Me.opory_moc_dz_po_podziale.ForeColor = System.Drawing.Color.Red
        Me.opory_moc_dz_po_podziale.Name = "opory_moc_dz_po_podziale"
        '
        'tabelka_podzial_instalacji
        '
        resources.ApplyResources(Me.tabelka_podzial_instalacji, "tabelka_podzial_instalacji")
        Me.tabelka_podzial_instalacji.Controls.Add(Me.podzial_udzial_pompy, 2, 1)
        Me.tabelka_podzial_instalacji.Controls.Add(Me.podzial_oblicz_dla_il_odwiertow, 1, 1)
        Me.tabelka_podzial_instalacji.Controls.Add(Me.podzial_il_odwiertow, 0, 1)
        Me.tabelka_podzial_instalacji.Controls.Add(Me.Label384, 2, 0)
        Me.tabelka_podzial_instalacji.Controls.Add(Me.Label381, 0, 0)
        Me.tabelka_podzial_instalacji.Controls.Add(Me.Label383, 1, 0)
        Me.tabelka_podzial_instalacji.Name = "tabelka_podzial_instalacji"
        '
        'podzial_udzial_pompy
        '
        resources.ApplyResources(Me.podzial_udzial_pompy, "podzial_udzial_pompy")
        Me.podzial_udzial_pompy.ForeColor = System.Drawing.Color.Red
        Me.podzial_udzial_pompy.Name = "podzial_udzial_pompy"
        '
        'podzial_oblicz_dla_il_odwiertow
        '
        resources.ApplyResources(Me.podzial_oblicz_dla_il_odwiertow, "podzial_oblicz_dla_il_odwiertow")
        Me.podzial_oblicz_dla_il_odwiertow.BackColor = System.Drawing.Color.LightGray
        Me.podzial_oblicz_dla_il_odwiertow.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.podzial_oblicz_dla_il_odwiertow.ForeColor = System.Drawing.Color.Red
        Me.podzial_oblicz_dla_il_odwiertow.Name = "podzial_oblicz_dla_il_odwiertow"
        '
        'podzial_il_odwiertow
        '
        resources.ApplyResources(Me.podzial_il_odwiertow, "podzial_il_odwiertow")
        Me.podzial_il_odwiertow.ForeColor = System.Drawing.Color.Red
        Me.podzial_il_odwiertow.Name = "podzial_il_odwiertow"
        '
        'Label384
        '
        resources.ApplyResources(Me.Label384, "Label384")
        Me.Label384.Name = "Label384"
        '
        'Label381
        '
        resources.ApplyResources(Me.Label381, "Label381")
        Me.Label381.Name = "Label381"
        '
        'Label383
        '
        resources.ApplyResources(Me.Label383, "Label383")
        Me.Label383.Name = "Label383"
        '
        'check_podzial_instalacji
        '
        resources.ApplyResources(Me.check_podzial_instalacji, "check_podzial_instalacji")
        Me.check_podzial_instalacji.ForeColor = System.Drawing.Color.Black
        Me.check_podzial_instalacji.Name = "check_podzial_instalacji"
        Me.check_podzial_instalacji.UseVisualStyleBackColor = True
        '
        'opory_kolektor_infoo
        '
        resources.ApplyResources(Me.opory_kolektor_infoo, "opory_kolektor_infoo")
        Me.opory_kolektor_infoo.BackColor = System.Drawing.Color.LightGray
        Me.opory_kolektor_infoo.ForeColor = System.Drawing.Color.Red
        Me.opory_kolektor_infoo.Name = "opory_kolektor_infoo"
        '
        'Label145
        '
        resources.ApplyResources(Me.Label145, "Label145")
        Me.Label145.ForeColor = System.Drawing.Color.Black
        Me.Label145.Name = "Label145"
        '
        'opory_kolektor_temp
        '
        resources.ApplyResources(Me.opory_kolektor_temp, "opory_kolektor_temp")
        Me.opory_kolektor_temp.BackColor = System.Drawing.Color.LightGray
        Me.opory_kolektor_temp.ForeColor = System.Drawing.Color.Red
        Me.opory_kolektor_temp.Name = "opory_kolektor_temp"
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.Label99, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label120, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label131, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label134, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.opory_moc_chl, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.opory_moc_grz, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label136, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label137, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label138, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.opory_cop, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.opory_pobor_en, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.opory_moc_dz, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label135, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label133, 0, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'Label99
        '
        resources.ApplyResources(Me.Label99, "Label99")
        Me.Label99.ForeColor = System.Drawing.Color.Black
        Me.Label99.Name = "Label99"
        '
        'Label120
        '
        resources.ApplyResources(Me.Label120, "Label120")
        Me.Label120.ForeColor = System.Drawing.Color.Black
        Me.Label120.Name = "Label120"
        '
        'Label131
        '
        resources.ApplyResources(Me.Label131, "Label131")
        Me.Label131.ForeColor = System.Drawing.Color.Black
        Me.Label131.Name = "Label131"
        '
        'Label134
        '
        resources.ApplyResources(Me.Label134, "Label134")
        Me.Label134.ForeColor = System.Drawing.Color.Black
        Me.Label134.Name = "Label134"
        '
        'opory_moc_chl
        '
        resources.ApplyResources(Me.opory_moc_chl, "opory_moc_chl")
        Me.opory_moc_chl.BackColor = System.Drawing.Color.LightGray
        Me.opory_moc_chl.ForeColor = System.Drawing.Color.Red
        Me.opory_moc_chl.Name = "opory_moc_chl"
        '
        'opory_moc_grz
        '
        resources.ApplyResources(Me.opory_moc_grz, "opory_moc_grz")
        Me.opory_moc_grz.BackColor = System.Drawing.Color.LightGray
        Me.opory_moc_grz.ForeColor = System.Drawing.Color.Red
        Me.opory_moc_grz.Name = "opory_moc_grz"
        '
        'Label136
        '
        resources.ApplyResources(Me.Label136, "Label136")
        Me.Label136.ForeColor = System.Drawing.Color.Red
        Me.Label136.Name = "Label136"
        '
        'Label137
        '
        resources.ApplyResources(Me.Label137, "Label137")
        Me.Label137.ForeColor = System.Drawing.Color.Red
        Me.Label137.Name = "Label137"
        '
        'Label138
        '
        resources.ApplyResources(Me.Label138, "Label138")
        Me.Label138.ForeColor = System.Drawing.Color.Red
        Me.Label138.Name = "Label138"
        '
        'opory_cop
        '
        resources.ApplyResources(Me.opory_cop, "opory_cop")
        Me.opory_cop.BackColor = System.Drawing.Color.LightGray
        Me.opory_cop.ForeColor = System.Drawing.Color.Red
        Me.opory_cop.Name = "opory_cop"
        '
        'opory_pobor_en
        '
        resources.ApplyResources(Me.opory_pobor_en, "opory_pobor_en")
        Me.opory_pobor_en.BackColor = System.Drawing.Color.LightGray
        Me.opory_pobor_en.ForeColor = System.Drawing.Color.Red
        Me.opory_pobor_en.Name = "opory_pobor_en"
        '
        'opory_moc_dz
        '
        resources.ApplyResources(Me.opory_moc_dz, "opory_moc_dz")
        Me.opory_moc_dz.BackColor = System.Drawing.Color.LightGray
        Me.opory_moc_dz.ForeColor = System.Drawing.Color.Red
        Me.opory_moc_dz.Name = "opory_moc_dz"
        '
        'Label135
        '
        resources.ApplyResources(Me.Label135, "Label135")
        Me.Label135.ForeColor = System.Drawing.Color.Red
        Me.Label135.Name = "Label135"
        '
        'Label133
        '
        resources.ApplyResources(Me.Label133, "Label133")
        Me.Label133.ForeColor = System.Drawing.Color.Black
        Me.Label133.Name = "Label133"
        '
        'tab_main_wydruk
        '
        resources.ApplyResources(Me.tab_main_wydruk, "tab_main_wydruk")
        Me.tab_main_wydruk.Controls.Add(Me.Button15)
        Me.tab_main_wydruk.Controls.Add(Me.Panel1)
        Me.tab_main_wydruk.Controls.Add(Me.drukuj)
        Me.tab_main_wydruk.Name = "tab_main_wydruk"
        Me.tab_main_wydruk.UseVisualStyleBackColor = True
        '
        'Button15
        '
        resources.ApplyResources(Me.Button15, "Button15")
        Me.Button15.Name = "Button15"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.print_version)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel28)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel27)
        Me.Panel1.Controls.Add(Me.GroupBox28)
        Me.Panel1.Controls.Add(Me.wydruk_obiekt)
        Me.Panel1.Controls.Add(Me.wydruk_opracowal)
        Me.Panel1.Controls.Add(Me.LinkLabel3)
        Me.Panel1.Controls.Add(Me.Label359)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel22)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel21)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel20)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel19)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel18)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel17)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel16)
        Me.Panel1.Controls.Add(Me.PictureBox6)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel15)
        Me.Panel1.Controls.Add(Me.Label223)
        Me.Panel1.Controls.Add(Me.Label204)
        Me.Panel1.Controls.Add(Me.Label216)
        Me.Panel1.Controls.Add(Me.PictureBox5)
        Me.Panel1.Name = "Panel1"
        '
        'print_version
        '
        resources.ApplyResources(Me.print_version, "print_version")
        Me.print_version.Name = "print_version"
        '
        'TableLayoutPanel28
        '
        resources.ApplyResources(Me.TableLayoutPanel28, "TableLayoutPanel28")
        Me.TableLayoutPanel28.Controls.Add(Me.Label405, 3, 0)
        Me.TableLayoutPanel28.Controls.Add(Me.Label395, 0, 0)
        Me.TableLayoutPanel28.Controls.Add(Me.wydruk_pa_inne, 2, 2)
        Me.TableLayoutPanel28.Controls.Add(Me.wydruk_mh2o, 1, 1)
        Me.TableLayoutPanel28.Controls.Add(Me.Label400, 2, 0)
        Me.TableLayoutPanel28.Controls.Add(Me.wydruk_pa, 2, 1)
        Me.TableLayoutPanel28.Controls.Add(Me.wydruk_mh2o_inne, 1, 2)
        Me.TableLayoutPanel28.Controls.Add(Me.Label397, 0, 2)
        Me.TableLayoutPanel28.Controls.Add(Me.wydruk_kpa_inne, 3, 2)
        Me.TableLayoutPanel28.Controls.Add(Me.wydruk_kpa, 3, 1)
        Me.TableLayoutPanel28.Controls.Add(Me.Label394, 1, 0)
        Me.TableLayoutPanel28.Name = "TableLayoutPanel28"
        '
        'Label405
        '
        resources.ApplyResources(Me.Label405, "Label405")
        Me.Label405.Name = "Label405"
        '
        'Label395
        '
        resources.ApplyResources(Me.Label395, "Label395")
        Me.Label395.BackColor = System.Drawing.Color.Gainsboro
        Me.Label395.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label395.Name = "Label395"
        '
        'wydruk_pa_inne
        '
        resources.ApplyResources(Me.wydruk_pa_inne, "wydruk_pa_inne")
        Me.wydruk_pa_inne.BackColor = System.Drawing.Color.White
        Me.wydruk_pa_inne.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wydruk_pa_inne.Name = "wydruk_pa_inne"
        '
        'wydruk_mh2o
        '
        resources.ApplyResources(Me.wydruk_mh2o, "wydruk_mh2o")
        Me.wydruk_mh2o.BackColor = System.Drawing.Color.White
        Me.wydruk_mh2o.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wydruk_mh2o.Name = "wydruk_mh2o"
        '
        'Label400
        '
        resources.ApplyResources(Me.Label400, "Label400")
        Me.Label400.Name = "Label400"
        '
        'wydruk_pa
        '
        resources.ApplyResources(Me.wydruk_pa, "wydruk_pa")
        Me.wydruk_pa.BackColor = System.Drawing.Color.White
        Me.wydruk_pa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wydruk_pa.Name = "wydruk_pa"
        '
        'wydruk_mh2o_inne
        '
        resources.ApplyResources(Me.wydruk_mh2o_inne, "wydruk_mh2o_inne")
        Me.wydruk_mh2o_inne.BackColor = System.Drawing.Color.White
        Me.wydruk_mh2o_inne.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wydruk_mh2o_inne.Name = "wydruk_mh2o_inne"
        '
        'Label397
        '
        resources.ApplyResources(Me.Label397, "Label397")
        Me.Label397.Name = "Label397"
        '
        'wydruk_kpa_inne
        '
        resources.ApplyResources(Me.wydruk_kpa_inne, "wydruk_kpa_inne")
        Me.wydruk_kpa_inne.BackColor = System.Drawing.Color.White
        Me.wydruk_kpa_inne.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wydruk_kpa_inne.Name = "wydruk_kpa_inne"
        '
        'wydruk_kpa
        '
        resources.ApplyResources(Me.wydruk_kpa, "wydruk_kpa")
        Me.wydruk_kpa.BackColor = System.Drawing.Color.White
        Me.wydruk_kpa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wydruk_kpa.Name = "wydruk_kpa"
        '
        'Label394
        '
        resources.ApplyResources(Me.Label394, "Label394")
        Me.Label394.Name = "Label394"
        '
        'TableLayoutPanel27
        '
        resources.ApplyResources(Me.TableLayoutPanel27, "TableLayoutPanel27")
        Me.TableLayoutPanel27.Controls.Add(Me.Label385, 0, 0)
        Me.TableLayoutPanel27.Controls.Add(Me.Label387, 0, 1)
        Me.TableLayoutPanel27.Controls.Add(Me.Label389, 0, 2)
        Me.TableLayoutPanel27.Controls.Add(Me.Label393, 3, 1)
        Me.TableLayoutPanel27.Controls.Add(Me.wydruk_przeplyw_m3, 2, 1)
        Me.TableLayoutPanel27.Controls.Add(Me.Label392, 1, 2)
        Me.TableLayoutPanel27.Controls.Add(Me.Label390, 1, 3)
        Me.TableLayoutPanel27.Controls.Add(Me.wydruk_przeplyw_l, 2, 2)
        Me.TableLayoutPanel27.Controls.Add(Me.wydruk_przeplyw_l_min, 2, 3)
        Me.TableLayoutPanel27.Name = "TableLayoutPanel27"
        '
        'Label385
        '
        resources.ApplyResources(Me.Label385, "Label385")
        Me.Label385.BackColor = System.Drawing.Color.Gainsboro
        Me.Label385.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label385.Name = "Label385"
        '
        'Label387
        '
        resources.ApplyResources(Me.Label387, "Label387")
        Me.Label387.Name = "Label387"
        '
        'Label389
        '
        resources.ApplyResources(Me.Label389, "Label389")
        Me.Label389.Name = "Label389"
        '
        'Label393
        '
        resources.ApplyResources(Me.Label393, "Label393")
        Me.Label393.Name = "Label393"
        '
        'wydruk_przeplyw_m3
        '
        resources.ApplyResources(Me.wydruk_przeplyw_m3, "wydruk_przeplyw_m3")
        Me.wydruk_przeplyw_m3.BackColor = System.Drawing.Color.White
        Me.wydruk_przeplyw_m3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wydruk_przeplyw_m3.Name = "wydruk_przeplyw_m3"
        '
        'Label392
        '
        resources.ApplyResources(Me.Label392, "Label392")
        Me.Label392.Name = "Label392"
        '
        'Label390
        '
        resources.ApplyResources(Me.Label390, "Label390")
        Me.Label390.Name = "Label390"
        '
        'wydruk_przeplyw_l
        '
        resources.ApplyResources(Me.wydruk_przeplyw_l, "wydruk_przeplyw_l")
        Me.wydruk_przeplyw_l.BackColor = System.Drawing.Color.White
        Me.wydruk_przeplyw_l.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wydruk_przeplyw_l.Name = "wydruk_przeplyw_l"
        '
        'wydruk_przeplyw_l_min
        '
        resources.ApplyResources(Me.wydruk_przeplyw_l_min, "wydruk_przeplyw_l_min")
        Me.wydruk_przeplyw_l_min.BackColor = System.Drawing.Color.White
        Me.wydruk_przeplyw_l_min.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wydruk_przeplyw_l_min.Name = "wydruk_przeplyw_l_min"
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.Label209)
        resources.ApplyResources(Me.GroupBox28, "GroupBox28")
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.TabStop = False
        '
        'Label209
        '
        resources.ApplyResources(Me.Label209, "Label209")
        Me.Label209.Name = "Label209"
        '
        'wydruk_obiekt
        '
        Me.wydruk_obiekt.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.wydruk_obiekt, "wydruk_obiekt")
        Me.wydruk_obiekt.Name = "wydruk_obiekt"
        '
        'wydruk_opracowal
        '
        Me.wydruk_opracowal.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.wydruk_opracowal, "wydruk_opracowal")
        Me.wydruk_opracowal.Name = "wydruk_opracowal"
        '
        'LinkLabel3
        '
        resources.ApplyResources(Me.LinkLabel3, "LinkLabel3")
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.TabStop = True
        '
        'Label359
        '
        resources.ApplyResources(Me.Label359, "Label359")
        Me.Label359.Name = "Label359"
        '
        'TableLayoutPanel22
        '
        resources.ApplyResources(Me.TableLayoutPanel22, "TableLayoutPanel22")
        Me.TableLayoutPanel22.Controls.Add(Me.Label348, 0, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.Label352, 1, 1)
        Me.TableLayoutPanel22.Controls.Add(Me.data_wydruku, 1, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.Label351, 0, 1)
        Me.TableLayoutPanel22.Name = "TableLayoutPanel22"
        '
        'Label348
        '
        resources.ApplyResources(Me.Label348, "Label348")
        Me.Label348.Name = "Label348"
        '
        'Label352
        '
        resources.ApplyResources(Me.Label352, "Label352")
        Me.Label352.Name = "Label352"
        '
        'data_wydruku
        '
        resources.ApplyResources(Me.data_wydruku, "data_wydruku")
        Me.data_wydruku.Name = "data_wydruku"
        '
        'Label351
        '
        resources.ApplyResources(Me.Label351, "Label351")
        Me.Label351.Name = "Label351"
        '
        'TableLayoutPanel21
        '
        resources.ApplyResources(Me.TableLayoutPanel21, "TableLayoutPanel21")
        Me.TableLayoutPanel21.Controls.Add(Me.Label345, 0, 0)
        Me.TableLayoutPanel21.Controls.Add(Me.Label346, 0, 1)
        Me.TableLayoutPanel21.Controls.Add(Me.Label347, 0, 2)
        Me.TableLayoutPanel21.Controls.Add(Me.wydruk_rodzaj_glikolu, 1, 1)
        Me.TableLayoutPanel21.Controls.Add(Me.wydruk_ile_glikolu, 1, 2)
        Me.TableLayoutPanel21.Controls.Add(Me.Label334, 2, 2)
        Me.TableLayoutPanel21.Name = "TableLayoutPanel21"
        '
        'Label345
        '
        resources.ApplyResources(Me.Label345, "Label345")
        Me.Label345.BackColor = System.Drawing.Color.Gainsboro
        Me.Label345.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label345.Name = "Label345"
        '
        'Label346
        '
        resources.ApplyResources(Me.Label346, "Label346")
        Me.Label346.Name = "Label346"
        '
        'Label347
        '
        resources.ApplyResources(Me.Label347, "Label347")
        Me.Label347.Name = "Label347"
    End Sub
End Class
