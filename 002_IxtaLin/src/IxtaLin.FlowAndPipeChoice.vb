' Converts a flow entered per second into hourly, volumetric and litre-per-second figures,
' computes the flow per circuit or per tube and the velocity in each of 14 pipe sizes, and applies
' the pipe size picked by radio button to the loss and volume fields. Control passes through
' chained TextChanged events: writing przeplyw_kg_ok triggers the next conversion, then
' przeplyw_m3 the next, and writing opor_jedn starts the main-line loss sum. All shared state
' lives in the text of form controls. Val reads non-numeric text as 0, while CDbl needs text that
' parses as a number.
Imports System.Resources
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports PdfSharp
Imports PdfSharp.Drawing
Imports PdfSharp.Pdf
Imports GTX.LS
Imports System.Windows
Imports Microsoft.Office.Interop
Imports System.Configuration.ConfigurationSettings
Partial Public Class IxtaLin
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every edit of przeplyw_kgs, so it also runs on partial input. Each assignment below
    ''' can fire further handlers before this one continues.
    ''' </summary>
    Private Sub przeplyw_kgs_TextChanged(sender As Object, e As EventArgs) Handles przeplyw_kgs.TextChanged
        ' Per second times 3600 gives per hour, e.g. 1.5 → 5400.0. Writing it fires
        ' przeplyw_kg_TextChanged.
        przeplyw_kg_ok.Text = CStr(Math.Round(CDbl(przeplyw_kgs.Text) * 3600, 1))

        ' VB's And evaluates both operands. A flow of 0 or empty text skips both branches, so the
        ' per-circuit and per-tube fields keep their earlier values. Index 0 divides among
        ' il_obiegow_poz circuits; any other index takes the branch below.
        If Val(przeplyw_kgs.Text) > 0 And ComboBox1.SelectedIndex = 0 Then
            ' Math.Round works on Double here, so an il_obiegow_poz of 0 or empty gives an
            ' infinite result instead of an exception.
            przeplyw_kgs_poz.Text = Math.Round(CDbl(przeplyw_kgs.Text) / Val(il_obiegow_poz.Text), 3)
            przeplyw_ururka_rury.Text = "0"
        ElseIf Val(przeplyw_kgs.Text) > 0 And IsNumeric(il_odwiertow_pion.Text) Then
            ' When the split option is ticked with a positive count,
            ' podzial_oblicz_dla_il_odwiertow replaces il_odwiertow_pion as the first divisor.
            If check_podzial_instalacji.Checked = True And Val(podzial_oblicz_dla_il_odwiertow.Text) > 0 Then

                ' Flow split first by that count and then by il_ururka_pion, e.g. 2 / 10 / 2 =
                ' 0.1.
                przeplyw_ururka_pion.Text = CStr(Math.Round(CDbl(przeplyw_kgs.Text) / Val(podzial_oblicz_dla_il_odwiertow.Text) / Val(il_ururka_pion.Text), 3))

                ' Identical in both branches: the whole flow divided by il_odwiertow_rury, which
                ' must parse for CDbl.
                przeplyw_ururka_rury.Text = Math.Round(CDbl(przeplyw_kgs.Text) / CDbl(il_odwiertow_rury.Text), 3)
            Else
                przeplyw_ururka_pion.Text = CStr(Math.Round(CDbl(przeplyw_kgs.Text) / Val(il_odwiertow_pion.Text) / Val(il_ururka_pion.Text), 3))

                przeplyw_ururka_rury.Text = Math.Round(CDbl(przeplyw_kgs.Text) / CDbl(il_odwiertow_rury.Text), 3)
            End If
        End If

        ' The block runs when either condition holds, because VB's Or is not short-circuit and
        ' needs only one true operand.
        If IsNumeric(przeplyw_kgs.Text) = True Or Val(opory_glikol_gsr.Text) > 0 Then
            ' Outer size minus two wall thicknesses, divided by 1000. For example (32 − 2 × 2.9) /
            ' 1000 = 0.0262. The result is stored as text and read back with CDbl on the next line
            ' in the same culture.
            sr_wew25.Text = (Val(sr_zew25.Text) - Val(gr_25.Text) * 2) / 1000
            ' Flow divided by the circular cross-section π·d²/4 times opory_glikol_gsr. For 0.5
            ' with d = 0.0262 and 1050: area 0.000539, giving 0.5 / 0.566 ≈ 0.88. With kg/s and
            ' kg/m³ this is m/s.
            pr_przepl25.Text = CStr(Math.Round(CDbl(przeplyw_kgs.Text) / (3.14159 * (CDbl(sr_wew25.Text) * CDbl(sr_wew25.Text) / 4) * Val(opory_glikol_gsr.Text)), 2))

            ' The same two steps repeat for each size from 32 to 200, each reading its own
            ' sr_zewNN and gr_NN.
            sr_wew32.Text = (Val(sr_zew32.Text) - Val(gr_32.Text) * 2) / 1000
            pr_przepl32.Text = CStr(Math.Round(CDbl(przeplyw_kgs.Text) / (3.14159 * (CDbl(sr_wew32.Text) * CDbl(sr_wew32.Text) / 4) * Val(opory_glikol_gsr.Text)), 2))

            sr_wew40.Text = (Val(sr_zew40.Text) - Val(gr_40.Text) * 2) / 1000
            pr_przepl40.Text = CStr(Math.Round(CDbl(przeplyw_kgs.Text) / (3.14159 * (CDbl(sr_wew40.Text) * CDbl(sr_wew40.Text) / 4) * Val(opory_glikol_gsr.Text)), 2))
            sr_wew45.Text = (Val(sr_zew45.Text) - Val(gr_45.Text) * 2) / 1000
            pr_przepl45.Text = CStr(Math.Round(CDbl(przeplyw_kgs.Text) / (3.14159 * (CDbl(sr_wew45.Text) * CDbl(sr_wew45.Text) / 4) * Val(opory_glikol_gsr.Text)), 2))
            sr_wew50.Text = (Val(sr_zew50.Text) - Val(gr_50.Text) * 2) / 1000
            pr_przepl50.Text = CStr(Math.Round(CDbl(przeplyw_kgs.Text) / (3.14159 * (CDbl(sr_wew50.Text) * CDbl(sr_wew50.Text) / 4) * Val(opory_glikol_gsr.Text)), 2))
            sr_wew63.Text = (Val(sr_zew63.Text) - Val(gr_63.Text) * 2) / 1000
            pr_przepl63.Text = CStr(Math.Round(CDbl(przeplyw_kgs.Text) / (3.14159 * (CDbl(sr_wew63.Text) * CDbl(sr_wew63.Text) / 4) * Val(opory_glikol_gsr.Text)), 2))
            sr_wew75.Text = (Val(sr_zew75.Text) - Val(gr_75.Text) * 2) / 1000
            pr_przepl75.Text = CStr(Math.Round(CDbl(przeplyw_kgs.Text) / (3.14159 * (CDbl(sr_wew75.Text) * CDbl(sr_wew75.Text) / 4) * Val(opory_glikol_gsr.Text)), 2))
            sr_wew90.Text = (Val(sr_zew90.Text) - Val(gr_90.Text) * 2) / 1000
            pr_przepl90.Text = CStr(Math.Round(CDbl(przeplyw_kgs.Text) / (3.14159 * (CDbl(sr_wew90.Text) * CDbl(sr_wew90.Text) / 4) * Val(opory_glikol_gsr.Text)), 2))
            sr_wew110.Text = (Val(sr_zew110.Text) - Val(gr_110.Text) * 2) / 1000
            pr_przepl110.Text = CStr(Math.Round(CDbl(przeplyw_kgs.Text) / (3.14159 * (CDbl(sr_wew110.Text) * CDbl(sr_wew110.Text) / 4) * Val(opory_glikol_gsr.Text)), 2))
            sr_wew125.Text = (Val(sr_zew125.Text) - Val(gr_125.Text) * 2) / 1000
            pr_przepl125.Text = CStr(Math.Round(CDbl(przeplyw_kgs.Text) / (3.14159 * (CDbl(sr_wew125.Text) * CDbl(sr_wew125.Text) / 4) * Val(opory_glikol_gsr.Text)), 2))
            sr_wew140.Text = (Val(sr_zew140.Text) - Val(gr_140.Text) * 2) / 1000
            pr_przepl140.Text = CStr(Math.Round(CDbl(przeplyw_kgs.Text) / (3.14159 * (CDbl(sr_wew140.Text) * CDbl(sr_wew140.Text) / 4) * Val(opory_glikol_gsr.Text)), 2))
            sr_wew160.Text = (Val(sr_zew160.Text) - Val(gr_160.Text) * 2) / 1000
            pr_przepl160.Text = CStr(Math.Round(CDbl(przeplyw_kgs.Text) / (3.14159 * (CDbl(sr_wew160.Text) * CDbl(sr_wew160.Text) / 4) * Val(opory_glikol_gsr.Text)), 2))
            sr_wew180.Text = (Val(sr_zew180.Text) - Val(gr_180.Text) * 2) / 1000
            pr_przepl180.Text = CStr(Math.Round(CDbl(przeplyw_kgs.Text) / (3.14159 * (CDbl(sr_wew180.Text) * CDbl(sr_wew180.Text) / 4) * Val(opory_glikol_gsr.Text)), 2))
            sr_wew200.Text = (Val(sr_zew200.Text) - Val(gr_200.Text) * 2) / 1000
            pr_przepl200.Text = CStr(Math.Round(CDbl(przeplyw_kgs.Text) / (3.14159 * (CDbl(sr_wew200.Text) * CDbl(sr_wew200.Text) / 4) * Val(opory_glikol_gsr.Text)), 2))

        End If
    End Sub
    ''' <summary>
    ''' Second link of the chain: the hourly value divided by opory_glikol_gsr, e.g. 5400 / 1050 =
    ''' 5.143. It is also copied to wydruk_przeplyw_m3.
    ''' </summary>
    Private Sub przeplyw_kg_TextChanged(sender As Object, e As EventArgs) Handles przeplyw_kg_ok.TextChanged
        przeplyw_m3.Text = CStr(Math.Round(CDbl(przeplyw_kg_ok.Text) / Val(opory_glikol_gsr.Text), 3))
        wydruk_przeplyw_m3.Text = przeplyw_m3.Text
    End Sub

    Private Sub przeplyw_m3_TextChanged(sender As Object, e As EventArgs) Handles przeplyw_m3.TextChanged
        ' Times 1000 and divided by 3600 turns the hourly volume into litres per second, e.g.
        ' 5.143 → 1.429.
        przeplyw_l.Text = CStr(Math.Round(CDbl(przeplyw_m3.Text) * 1000 / 3600, 3))
    End Sub

    ''' <summary>
    ''' The same pattern is used by all fourteen size handlers. The handler does not test Checked,
    ''' so it runs both when its button is set and when it is cleared.
    ''' </summary>
    Private Sub wybor_sr25_CheckedChanged(sender As Object, e As EventArgs) Handles wybor_sr25.CheckedChanged
        ' Builds a label such as "32x2.9" from the size and wall texts. Writing it fires
        ' wybrana_sr_rur_TextChanged.
        wybrana_sr_rur.Text = sr25.Text & "x" & gr1_25.Text
        ' Copying the per-metre loss for this size fires opor_jedn_TextChanged, which recomputes
        ' the main-line totals.
        opor_jedn.Text = opor_25.Text
        ' InStr returns 0 when the digits are absent. glikol_poj therefore changes only if the
        ' built label contains the size number; otherwise it keeps its previous value.
        If InStr(wybrana_sr_rur.Text, "25") <> 0 Then
            ' Line length times the per-metre figure for this size, rounded to 3 places. Only this
            ' handler's matching field is used.
            glikol_poj.Text = CStr(Math.Round(Val(dlugosc_przew.Text) * CDbl(glikol25.Text), 3))
        End If

        ' Only index 1 enables GroupBox15. No handler here disables it again.
        If ComboBox1.SelectedIndex = 1 Then
            GroupBox15.Enabled = True
        End If
    End Sub

    Private Sub wybor_sr32_CheckedChanged(sender As Object, e As EventArgs) Handles wybor_sr32.CheckedChanged
        wybrana_sr_rur.Text = sr32.Text & "x" & gr1_32.Text
        opor_jedn.Text = opor_32.Text
        If InStr(wybrana_sr_rur.Text, "32") <> 0 Then
            glikol_poj.Text = CStr(Math.Round(Val(dlugosc_przew.Text) * CDbl(glikol32.Text), 3))
        End If

        If ComboBox1.SelectedIndex = 1 Then
            GroupBox15.Enabled = True
        End If
    End Sub

    Private Sub wybor_sr40_CheckedChanged(sender As Object, e As EventArgs) Handles wybor_sr40.CheckedChanged
        wybrana_sr_rur.Text = sr40.Text & "x" & gr1_40.Text
        opor_jedn.Text = opor_40.Text
        If InStr(wybrana_sr_rur.Text, "40") <> 0 Then
            glikol_poj.Text = CStr(Math.Round(Val(dlugosc_przew.Text) * CDbl(glikol40.Text), 3))
        End If

        If ComboBox1.SelectedIndex = 1 Then
            GroupBox15.Enabled = True
        End If
    End Sub

    Private Sub wybor_sr45_CheckedChanged(sender As Object, e As EventArgs) Handles wybor_sr45.CheckedChanged
        wybrana_sr_rur.Text = sr45.Text & "x" & gr1_45.Text
        opor_jedn.Text = opor_45.Text
        If InStr(wybrana_sr_rur.Text, "45") <> 0 Then
            glikol_poj.Text = CStr(Math.Round(Val(dlugosc_przew.Text) * CDbl(glikol45.Text), 3))
        End If

        If ComboBox1.SelectedIndex = 1 Then
            GroupBox15.Enabled = True
        End If
    End Sub

    Private Sub wybor_sr50_CheckedChanged(sender As Object, e As EventArgs) Handles wybor_sr50.CheckedChanged
        wybrana_sr_rur.Text = sr50.Text & "x" & gr1_50.Text
        opor_jedn.Text = opor_50.Text

        If InStr(wybrana_sr_rur.Text, "50") <> 0 Then
            glikol_poj.Text = CStr(Math.Round(Val(dlugosc_przew.Text) * CDbl(glikol50.Text), 3))
        End If

        If ComboBox1.SelectedIndex = 1 Then
            GroupBox15.Enabled = True
        End If
    End Sub

    Private Sub wybor_sr63_CheckedChanged(sender As Object, e As EventArgs) Handles wybor_sr63.CheckedChanged
        wybrana_sr_rur.Text = sr63.Text & "x" & gr1_63.Text
        opor_jedn.Text = opor_63.Text
        If InStr(wybrana_sr_rur.Text, "63") <> 0 Then
            glikol_poj.Text = CStr(Math.Round(Val(dlugosc_przew.Text) * CDbl(glikol63.Text), 3))
        End If

        If ComboBox1.SelectedIndex = 1 Then
            GroupBox15.Enabled = True
        End If
    End Sub

    Private Sub wybor_sr75_CheckedChanged(sender As Object, e As EventArgs) Handles wybor_sr75.CheckedChanged
        wybrana_sr_rur.Text = sr75.Text & "x" & gr1_75.Text
        opor_jedn.Text = opor_75.Text
        If InStr(wybrana_sr_rur.Text, "75") <> 0 Then
            glikol_poj.Text = CStr(Math.Round(Val(dlugosc_przew.Text) * CDbl(glikol75.Text), 3))
        End If

        If ComboBox1.SelectedIndex = 1 Then
            GroupBox15.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same steps with the 90 fields. The InStr test matches "90" anywhere in the label.
    ''' </summary>
    Private Sub wybor_sr90_CheckedChanged(sender As Object, e As EventArgs) Handles wybor_sr90.CheckedChanged
        wybrana_sr_rur.Text = sr90.Text & "x" & gr1_90.Text
        opor_jedn.Text = opor_90.Text
        If InStr(wybrana_sr_rur.Text, "90") <> 0 Then
            glikol_poj.Text = CStr(Math.Round(Val(dlugosc_przew.Text) * CDbl(glikol90.Text), 3))
        End If


        If ComboBox1.SelectedIndex = 1 Then
            GroupBox15.Enabled = True
        End If
    End Sub

    Private Sub wybor_sr110_CheckedChanged(sender As Object, e As EventArgs) Handles wybor_sr110.CheckedChanged
        wybrana_sr_rur.Text = sr110.Text & "x" & gr1_110.Text
        opor_jedn.Text = opor_110.Text
        If InStr(wybrana_sr_rur.Text, "110") <> 0 Then
            glikol_poj.Text = CStr(Math.Round(Val(dlugosc_przew.Text) * CDbl(glikol110.Text), 3))
        End If

        If ComboBox1.SelectedIndex = 1 Then
            GroupBox15.Enabled = True
        End If
    End Sub

    Private Sub wybor_sr125_CheckedChanged(sender As Object, e As EventArgs) Handles wybor_sr125.CheckedChanged
        wybrana_sr_rur.Text = sr125.Text & "x" & gr1_125.Text
        opor_jedn.Text = opor_125.Text
        If InStr(wybrana_sr_rur.Text, "125") <> 0 Then
            glikol_poj.Text = CStr(Math.Round(Val(dlugosc_przew.Text) * CDbl(glikol125.Text), 3))
        End If

        If ComboBox1.SelectedIndex = 1 Then
            GroupBox15.Enabled = True
        End If
    End Sub

    Private Sub wybor_sr140_CheckedChanged(sender As Object, e As EventArgs) Handles wybor_sr140.CheckedChanged
        wybrana_sr_rur.Text = sr140.Text & "x" & gr1_140.Text
        opor_jedn.Text = opor_140.Text
        If InStr(wybrana_sr_rur.Text, "140") <> 0 Then
            glikol_poj.Text = CStr(Math.Round(Val(dlugosc_przew.Text) * CDbl(glikol140.Text), 3))
        End If

        If ComboBox1.SelectedIndex = 1 Then
            GroupBox15.Enabled = True
        End If
    End Sub

    Private Sub wybor_sr160_CheckedChanged(sender As Object, e As EventArgs) Handles wybor_sr160.CheckedChanged
        wybrana_sr_rur.Text = sr160.Text & "x" & gr1_160.Text
        opor_jedn.Text = opor_160.Text
        If InStr(wybrana_sr_rur.Text, "160") <> 0 Then
            glikol_poj.Text = CStr(Math.Round(Val(dlugosc_przew.Text) * CDbl(glikol160.Text), 3))
        End If

        If ComboBox1.SelectedIndex = 1 Then
            GroupBox15.Enabled = True
        End If
    End Sub

    Private Sub wybor_sr180_CheckedChanged(sender As Object, e As EventArgs) Handles wybor_sr180.CheckedChanged
        wybrana_sr_rur.Text = sr180.Text & "x" & gr1_180.Text
        opor_jedn.Text = opor_180.Text
        If InStr(wybrana_sr_rur.Text, "180") <> 0 Then
            glikol_poj.Text = CStr(Math.Round(Val(dlugosc_przew.Text) * CDbl(glikol180.Text), 3))
        End If

        If ComboBox1.SelectedIndex = 1 Then
            GroupBox15.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Last of the size handlers, using the 200 fields.
    ''' </summary>
    Private Sub wybor_sr200_CheckedChanged(sender As Object, e As EventArgs) Handles wybor_sr200.CheckedChanged
        wybrana_sr_rur.Text = sr200.Text & "x" & gr1_200.Text
        opor_jedn.Text = opor_200.Text
        If InStr(wybrana_sr_rur.Text, "200") <> 0 Then
            glikol_poj.Text = CStr(Math.Round(Val(dlugosc_przew.Text) * CDbl(glikol200.Text), 3))
        End If

        If ComboBox1.SelectedIndex = 1 Then
            GroupBox15.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Keeps wydruk_srednica_rury in step with every change of the chosen size label.
    ''' </summary>
    Private Sub wybrana_sr_rur_TextChanged(sender As Object, e As EventArgs) Handles wybrana_sr_rur.TextChanged
        wydruk_srednica_rury.Text = wybrana_sr_rur.Text
    End Sub

    ''' <summary>
    ''' Main line: length × loss per metre in Pa, then with the local resistances in percent, and
    ''' that in m H2O (divided by 10000, as for the vertical collector).
    ''' </summary>
    Private Sub opor_jedn_TextChanged(sender As Object, e As EventArgs) Handles opor_jedn.TextChanged, dlugosc_przew.TextChanged, opor_miejsc.TextChanged
        ' Runs when any of the three inputs changes. For example, 100 m × 150 = 15000 is shown as
        ' "15 000" by the "### ###" pattern, whose space is a literal.
        opor_poj_petli.Text = Format(Math.Round(Val(dlugosc_przew.Text) * Val(opor_jedn.Text), 0), "### ###")
        ' Val skips spaces, so "15 000" reads back as 15000. With 30 % local losses: 15000 × 1.3 =
        ' 19500, shown as "19 500".
        opor_podl_rozdzielacz.Text = Format(Math.Round(Val(opor_poj_petli.Text) * (1 + Val(opor_miejsc.Text) / 100), 0), "### ###")
        ' Val again drops the space: 19500 / 10000 = 1.95.
        opor_podl_mh20.Text = Val(opor_podl_rozdzielacz.Text) / 10000
    End Sub


End Class
