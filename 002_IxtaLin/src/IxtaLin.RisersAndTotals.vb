' Recomputes a form's riser pipe figures and its overall resistance and glycol totals through
' chains of TextChanged handlers, where each handler writes other text boxes whose own handlers
' carry the change further, down to the print fields. ComboBox1's SelectedIndex picks the mode: at
' 0 the totals add the horizontal collector and zero the vertical and riser parts, and at 1 they
' add the vertical collector and risers and zero the horizontal part. RadioButton9, 12 and 10 pick
' one of three pipe sizes, whose loss per metre and glycol factor feed the riser loss and volume.
' Button14 converts the mH2O total into Pa, kPa and a ×1000 figure, then applies the typed extra
' resistance and extra glycol. Every value is held as text and converted at each step, implicitly
' or through Val and Decimal.Parse.
Imports PdfSharp
Imports PdfSharp.Drawing
Imports PdfSharp.Pdf
Imports System.Net.Mail
Imports System.Data.OleDb
Imports System.Drawing.Printing

Partial Public Class IxtaLin
    Inherits Form


    Private Sub sr_odl_odw_rury_TextChanged(sender As Object, e As EventArgs) Handles sr_odl_odw_rury.TextChanged
        ' Riser length is computed only in mode 1, with a positive spacing and a numeric count;
        ' otherwise it falls to "0". IsNumeric guards the count, which the multiplication below
        ' converts implicitly.
        If ComboBox1.SelectedIndex = 1 And Val(sr_odl_odw_rury.Text) > 0 And IsNumeric(il_odwiertow_rury.Text) Then
            ' Count × spacing × 2, for example 8 × 12.5 × 2 = 200; the new length also reaches the
            ' print field through dl_rur_rozejsc_TextChanged.
            dl_rur_rozejsc.Text = il_odwiertow_rury.Text * Val(sr_odl_odw_rury.Text) * 2
        Else
            dl_rur_rozejsc.Text = "0"
        End If

        ' When none of these conditions hold, poj_glikolu_rury is reset to "0", as in the
        ' radio-button handlers.
        If ComboBox1.SelectedIndex = 1 And Val(dl_rur_rozejsc.Text) > 0 And RadioButton9.Checked Then
            ' An empty glycol factor for the chosen size leaves the previous volume in place
            ' instead of zeroing it.
            If Not String.IsNullOrEmpty(glikol_rury40.Text) Then

                ' Length × litres per metre for the selected size, e.g. 200 × 0.85 = 170; setting
                ' the volume fires poj_glikolu_rury_TextChanged, which refreshes the totals.
                poj_glikolu_rury.Text = dl_rur_rozejsc.Text * glikol_rury40.Text
            End If
        ElseIf ComboBox1.SelectedIndex = 1 And Val(dl_rur_rozejsc.Text) > 0 And RadioButton10.Checked Then
            If Not String.IsNullOrEmpty(glikol_rury50.Text) Then

                poj_glikolu_rury.Text = dl_rur_rozejsc.Text * glikol_rury50.Text
            End If
        ElseIf ComboBox1.SelectedIndex = 1 And Val(dl_rur_rozejsc.Text) > 0 And RadioButton12.Checked Then
            If Not String.IsNullOrEmpty(glikol_rury45.Text) Then

                poj_glikolu_rury.Text = dl_rur_rozejsc.Text * glikol_rury45.Text
            End If
        Else
            poj_glikolu_rury.Text = "0"
        End If

    End Sub


    ''' <summary>
    ''' Selecting the first size shows its outer diameter and wall as "diameter x wall" and makes
    ''' its row's loss the unit loss, which opor_jedn_rury_TextChanged turns into the riser loss.
    ''' The handler does not test Checked, so it also runs when this button is cleared.
    ''' </summary>
    Private Sub RadioButton9_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton9.CheckedChanged
        sr_rury_rozejsc.Text = sr_rury40.Text & "x" & gr_rury40.Text
        opor_jedn_rury.Text = opor40_rury.Text

        ' Same mode and length guard as the spacing handler, without looking at the other buttons.
        If ComboBox1.SelectedIndex = 1 And Val(dl_rur_rozejsc.Text) > 0 Then
            If Not String.IsNullOrEmpty(glikol_rury40.Text) Then

                poj_glikolu_rury.Text = dl_rur_rozejsc.Text * glikol_rury40.Text
            End If

        Else
            poj_glikolu_rury.Text = "0"
        End If
    End Sub

    Private Sub RadioButton12_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton12.CheckedChanged
        ' The middle size row, handled like RadioButton9 with the 45-suffixed fields.
        sr_rury_rozejsc.Text = sr_rury45.Text & "x" & gr_rury45.Text
        opor_jedn_rury.Text = opor45_rury.Text
        If ComboBox1.SelectedIndex = 1 And Val(dl_rur_rozejsc.Text) > 0 Then
            If Not String.IsNullOrEmpty(glikol_rury45.Text) Then

                poj_glikolu_rury.Text = dl_rur_rozejsc.Text * glikol_rury45.Text
            End If

        Else
            poj_glikolu_rury.Text = "0"
        End If

    End Sub

    Private Sub RadioButton10_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton10.CheckedChanged
        ' The third size row, handled like RadioButton9 with the 50-suffixed fields.
        sr_rury_rozejsc.Text = sr_rury50.Text & "x" & gr_rury50.Text
        opor_jedn_rury.Text = opor50_rury.Text
        If ComboBox1.SelectedIndex = 1 And Val(dl_rur_rozejsc.Text) > 0 Then
            If Not String.IsNullOrEmpty(glikol_rury50.Text) Then

                poj_glikolu_rury.Text = dl_rur_rozejsc.Text * glikol_rury50.Text
            End If

        Else
            poj_glikolu_rury.Text = "0"
        End If
    End Sub


    Private Sub sr_rury_rozejsc_TextChanged(sender As Object, e As EventArgs) Handles sr_rury_rozejsc.TextChanged
        ' Keeps the printed size string in step with the on-screen one.
        wydruk_sr_rury_rozdz.Text = sr_rury_rozejsc.Text
    End Sub

    ''' <summary>
    ''' The riser rows from the flow per borehole: inner diameter, roughness, velocity, Reynolds
    ''' number, friction factor and loss per metre, as the main table computes them.
    ''' </summary>
    Private Sub przeplyw_ururka_rury_TextChanged(sender As Object, e As EventArgs) Handles przeplyw_ururka_rury.TextChanged
        ' Runs only with a positive flow and a positive opory_glikol_gsr, which is a divisor
        ' below; opory_glikol_lep is also a divisor but is not checked.
        If Val(przeplyw_ururka_rury.Text) > 0 And Val(opory_glikol_gsr.Text) > 0 Then
            ' Inner diameter in metres from millimetre inputs: (outer − 2 × wall) / 1000, e.g. (40
            ' − 2 × 3.7) / 1000 = 0.0326.
            sr_wew40_rury.Text = (Val(sr_zew40_rury.Text) - 2 * Val(gr1_rury40.Text)) / 1000
            ' Roughness 1e-6 divided by the inner diameter, rounded to 5 places; wrapping it in
            ' Decimal makes the text show fixed digits such as "0.00003" instead of the Double
            ' exponent form "3E-05".
            chrop_rury40.Text = New Decimal(Math.Round((1 / 1000000) / sr_wew40_rury.Text, 5))
            ' Flow divided by cross-section area (π d² / 4, π taken as 3.14159) times
            ' opory_glikol_gsr, rounded to 2 places.
            przepl40_rury.Text = Math.Round(przeplyw_ururka_rury.Text / ((3.14159 * ((sr_wew40_rury.Text * sr_wew40_rury.Text) / 4)) * Val(opory_glikol_gsr.Text)), 2)
            ' Diameter × velocity / opory_glikol_lep, rounded to a whole number; the friction
            ' formula below divides by it, so a result of 0 gives infinite terms.
            re_rury40.Text = Math.Round((sr_wew40_rury.Text * przepl40_rury.Text) / Val(opory_glikol_lep.Text), 0)
            ' Explicit friction factor: 1 / (2·log10(k/3.7 − 4.52/Re·log10(7/Re + k/7)))², rounded
            ' to 5 places, computed from the rounded texts above.
            l_rury40.Text = Math.Round(1 / ((2 * Math.Log10(chrop_rury40.Text / 3.7 - 4.52 / re_rury40.Text * Math.Log10(7 / re_rury40.Text + chrop_rury40.Text / 7))) ^ 2), 5)
            ' Loss per metre = factor × opory_glikol_gsr × velocity² / (2 × diameter), rounded to
            ' 1 place; setting it fires opor40_rury_TextChanged.
            opor40_rury.Text = Math.Round(((l_rury40.Text * Val(opory_glikol_gsr.Text) * przepl40_rury.Text ^ 2) / (2 * sr_wew40_rury.Text)), 1)
            ' The same six steps for the middle size; they differ only in the field suffix.
            sr_wew45_rury.Text = (Val(sr_zew45_rury.Text) - 2 * Val(gr1_rury45.Text)) / 1000
            chrop_rury45.Text = New Decimal(Math.Round((1 / 1000000) / sr_wew45_rury.Text, 5))
            przepl45_rury.Text = Math.Round(przeplyw_ururka_rury.Text / ((3.14159 * ((sr_wew45_rury.Text * sr_wew45_rury.Text) / 4)) * Val(opory_glikol_gsr.Text)), 2)
            re_rury45.Text = Math.Round((sr_wew45_rury.Text * przepl45_rury.Text) / Val(opory_glikol_lep.Text), 0)
            l_rury45.Text = Math.Round(1 / ((2 * Math.Log10(chrop_rury45.Text / 3.7 - 4.52 / re_rury45.Text * Math.Log10(7 / re_rury45.Text + chrop_rury45.Text / 7))) ^ 2), 5)
            opor45_rury.Text = Math.Round(((l_rury45.Text * Val(opory_glikol_gsr.Text) * przepl45_rury.Text ^ 2) / (2 * sr_wew45_rury.Text)), 1)
            ' The third size comes last, so its loss is the final one written to opor_jedn_rury
            ' when it changes.
            sr_wew50_rury.Text = (Val(sr_zew50_rury.Text) - 2 * Val(gr1_rury50.Text)) / 1000
            chrop_rury50.Text = New Decimal(Math.Round((1 / 1000000) / sr_wew50_rury.Text, 5))
            przepl50_rury.Text = Math.Round(przeplyw_ururka_rury.Text / ((3.14159 * ((sr_wew50_rury.Text * sr_wew50_rury.Text) / 4)) * Val(opory_glikol_gsr.Text)), 2)
            re_rury50.Text = Math.Round((sr_wew50_rury.Text * przepl50_rury.Text) / Val(opory_glikol_lep.Text), 0)
            l_rury50.Text = Math.Round(1 / ((2 * Math.Log10(chrop_rury50.Text / 3.7 - 4.52 / re_rury50.Text * Math.Log10(7 / re_rury50.Text + chrop_rury50.Text / 7))) ^ 2), 5)
            opor50_rury.Text = Math.Round(((l_rury50.Text * Val(opory_glikol_gsr.Text) * przepl50_rury.Text ^ 2) / (2 * sr_wew50_rury.Text)), 1)
        End If
    End Sub

    Private Sub opor40_rury_TextChanged(sender As Object, e As EventArgs) Handles opor40_rury.TextChanged
        ' Each of the three loss handlers writes the unit loss without checking the selected size,
        ' so after a flow change the value from the last loss text that changed stays until a size
        ' button or wall text is touched again.
        opor_jedn_rury.Text = opor40_rury.Text
    End Sub

    Private Sub opor45_rury_TextChanged(sender As Object, e As EventArgs) Handles opor45_rury.TextChanged
        opor_jedn_rury.Text = opor45_rury.Text
    End Sub

    Private Sub opor50_rury_TextChanged(sender As Object, e As EventArgs) Handles opor50_rury.TextChanged
        opor_jedn_rury.Text = opor50_rury.Text

    End Sub

    Private Sub gr_rury40_TextChanged(sender As Object, e As EventArgs) Handles gr_rury40.TextChanged
        ' A new wall value refreshes the size string and unit loss only when this size is the
        ' selected one.
        If RadioButton9.Checked = True Then
            sr_rury_rozejsc.Text = sr_rury40.Text & "x" & gr_rury40.Text
            opor_jedn_rury.Text = opor40_rury.Text
        End If
    End Sub

    Private Sub gr_rury45_TextChanged(sender As Object, e As EventArgs) Handles gr_rury45.TextChanged
        If RadioButton12.Checked = True Then
            sr_rury_rozejsc.Text = sr_rury45.Text & "x" & gr_rury45.Text
            opor_jedn_rury.Text = opor45_rury.Text
        End If
    End Sub

    Private Sub gr_rury50_TextChanged(sender As Object, e As EventArgs) Handles gr_rury50.TextChanged
        If RadioButton10.Checked = True Then
            sr_rury_rozejsc.Text = sr_rury50.Text & "x" & gr_rury50.Text
            opor_jedn_rury.Text = opor50_rury.Text
        End If
    End Sub

    Private Sub max_odl_odw_rury_KeyPress(sender As Object, e As KeyPressEventArgs) Handles max_odl_odw_rury.KeyPress
        ' Backspace (code 8) is let through; every other non-digit is swallowed with a beep, so
        ' this distance accepts whole numbers only.
        If Asc(e.KeyChar) = 8 Then
            e.KeyChar = e.KeyChar
            Exit Sub
        End If

        If Char.IsDigit(e.KeyChar) = False Then e.Handled = True : Beep()

    End Sub

    Private Sub max_odl_odw_rury_TextChanged(sender As Object, e As EventArgs) Handles max_odl_odw_rury.TextChanged
        ' Unit loss × maximum distance × 2 whenever both texts are non-empty, in either mode;
        ' opor_jedn_rury_TextChanged computes the same product.
        If Not String.IsNullOrEmpty(opor_jedn_rury.Text) And Not String.IsNullOrEmpty(max_odl_odw_rury.Text) Then
            ' e.g. 50 × 120 × 2 = 12000, which opor_rury_najniek_TextChanged divides to 1.2.
            opor_rury_najniek.Text = max_odl_odw_rury.Text * opor_jedn_rury.Text * 2
        End If
    End Sub

    Private Sub opor_jedn_rury_TextChanged(sender As Object, e As EventArgs) Handles opor_jedn_rury.TextChanged
        ' Mode 0 has no riser loss, so it is forced to "0" before any product is formed.
        If ComboBox1.SelectedIndex = 0 Then
            opor_rury_najniek.Text = "0"
            Exit Sub
        End If

        ' A decimal comma in opor_jedn_rury is read as the point, so "1,5" counts as 1.5.
        If Val(max_odl_odw_rury.Text) > 0 Then
            ' Example: distance 50 and unit loss "1,5" give 50 × 1.5 × 2 = 150.
            opor_rury_najniek.Text = max_odl_odw_rury.Text * Val(Replace(opor_jedn_rury.Text, ",", ".")) * 2

        End If
    End Sub

    Private Sub opor_rury_najniek_TextChanged(sender As Object, e As EventArgs) Handles opor_rury_najniek.TextChanged

        ' Writing "0" into this same box fires this handler again, which ends at the same
        ' assignment; in mode 1 the riser loss is divided by 10000, e.g. 12000 becomes 1.2.
        If ComboBox1.SelectedIndex = 0 Then
            opor_rury_najniek.Text = "0"
            Exit Sub
        Else
            ' The new quotient fires opor_ururka_pion_TextChanged, which also handles
            ' opor_rury_mh2o and so pushes it into the totals.
            opor_rury_mh2o.Text = opor_rury_najniek.Text / 10000
        End If

    End Sub

    Private Sub dl_rur_rozejsc_TextChanged(sender As Object, e As EventArgs) Handles dl_rur_rozejsc.TextChanged
        ' Copies the riser length to its print field on every change.
        wydruk_dl_rur_rozejsc_rozdz.Text = dl_rur_rozejsc.Text
    End Sub

    Private Sub poj_glikolu_inne_KeyPress(sender As Object, e As KeyPressEventArgs) Handles poj_glikolu_inne.KeyPress
        Dim Pozycja As Integer
        Dim tekst As String = poj_glikolu_inne.Text
        Pozycja = InStr(1, tekst, ",")
        If Pozycja Then
            Mid(tekst, Pozycja, 1) = "."
        End If

        ' Accepts digits, backspace and the comma; a period and every other key are swallowed with
        ' a beep, so any decimal part arrives with a comma, which the TextChanged handlers replace
        ' before Val.
        If (e.KeyChar >= "0" And e.KeyChar <= "9") Then
            e.KeyChar = e.KeyChar
        ElseIf (Asc(e.KeyChar) = 8) Then
            e.KeyChar = e.KeyChar
        ElseIf (e.KeyChar = ","c) Then
            e.KeyChar = ","c
        ElseIf (e.KeyChar = ".") Then
            e.Handled = True
            Beep()
        Else
            e.Handled = True
            Beep()
        End If

    End Sub


    Private Sub glikol_poj_TextChanged(sender As Object, e As EventArgs) Handles glikol_poj.TextChanged
        ' Mode 0: the vertical and riser volumes are zeroed, and both totals need all four inputs
        ' non-empty; Decimal.Parse follows the current culture and throws on text it cannot read.
        If ComboBox1.SelectedIndex = 0 Then
            glikol_pion.Text = "0"
            poj_glikolu_rury.Text = "0"
            If opor_podl_mh20.Text <> "" And opor_kolektora_mh2_poz.Text <> "" And glikol_poj.Text <> "" And poj_glikolu_poz.Text <> "" Then

                ' Resistance rounded to 2 places, glycol to whole units, e.g. 1.234 + 0.5 = 1.73
                ' and 120.4 + 35.3 = 156.
                opory_razem_mh2o.Text = Math.Round(Decimal.Parse(opor_podl_mh20.Text) + Decimal.Parse(opor_kolektora_mh2_poz.Text), 2)
                glikol_razem.Text = Math.Round(Decimal.Parse(glikol_poj.Text) + Decimal.Parse(poj_glikolu_poz.Text), 0)

            End If
        End If
        ' Mode 1: the horizontal volume is zeroed and the sums use the vertical collector and
        ' riser parts, all six texts needed.
        If ComboBox1.SelectedIndex = 1 Then
            poj_glikolu_poz.Text = "0"
            If opor_podl_mh20.Text <> "" And opor_kolektor_mh2o_pion.Text <> "" And opor_rury_mh2o.Text <> "" And glikol_poj.Text <> "" And glikol_pion.Text <> "" And poj_glikolu_rury.Text <> "" Then


                opory_razem_mh2o.Text = Math.Round(Decimal.Parse(opor_podl_mh20.Text) + Decimal.Parse(opor_kolektor_mh2o_pion.Text) + Decimal.Parse(opor_rury_mh2o.Text), 2)
                glikol_razem.Text = Math.Round(Decimal.Parse(glikol_poj.Text) + Decimal.Parse(glikol_pion.Text) + Decimal.Parse(poj_glikolu_rury.Text), 0)

            End If
        End If

    End Sub

    Private Sub glikol_poz_TextChanged(sender As Object, e As EventArgs) Handles poj_glikolu_poz.TextChanged
        ' Same mode split as glikol_poj_TextChanged, with the other branch taken for any index but
        ' 0.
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
        ' After the horizontal volume changes, the click handler refreshes the Pa, kPa and flow
        ' figures, the extras and the print fields.
        Button14.PerformClick()
    End Sub

    Private Sub glikol_pion_TextChanged(sender As Object, e As EventArgs) Handles glikol_pion.TextChanged
        ' Only the mode 1 sum; it runs in either mode whenever all six texts are filled.
        If opor_podl_mh20.Text <> "" And opor_kolektor_mh2o_pion.Text <> "" And opor_rury_mh2o.Text <> "" And glikol_poj.Text <> "" And glikol_pion.Text <> "" And poj_glikolu_rury.Text <> "" Then

            opory_razem_mh2o.Text = Math.Round(Decimal.Parse(opor_podl_mh20.Text) + Decimal.Parse(opor_kolektor_mh2o_pion.Text) + Decimal.Parse(opor_rury_mh2o.Text), 2)
            glikol_razem.Text = Math.Round(Decimal.Parse(glikol_poj.Text) + Decimal.Parse(glikol_pion.Text) + Decimal.Parse(poj_glikolu_rury.Text), 0)

        End If

    End Sub

    Private Sub poj_glikolu_rury_TextChanged(sender As Object, e As EventArgs) Handles poj_glikolu_rury.TextChanged
        If opor_podl_mh20.Text <> "" And IsNumeric(opor_kolektor_mh2o_pion.Text) And opor_rury_mh2o.Text <> "" And glikol_poj.Text <> "" And glikol_pion.Text <> "" And poj_glikolu_rury.Text <> "" Then
            ' Vertical collector value = depth × unit resistance × 2, then divided by 10000.
            ' Example: 100 × 120 × 2 = 24000, which gives 2.4. Only opor_kolektor_mh2o_pion is
            ' checked as numeric; a depth not yet sized reads as 0, the unit resistance is not checked.
            opor_jedna_ururka_pion.Text = Val(gleb_odwiertu_pion.Text) * opor_ururka_pion.Text * 2
            ' Written before the totals so the sum below uses the freshly computed vertical value.
            opor_kolektor_mh2o_pion.Text = opor_jedna_ururka_pion.Text / 10000
            opory_razem_mh2o.Text = Math.Round(Decimal.Parse(opor_podl_mh20.Text) + Decimal.Parse(opor_kolektor_mh2o_pion.Text) + Decimal.Parse(opor_rury_mh2o.Text), 2)
            ' A new total fires glikol_razem_TextChanged, which carries it to the print field and
            ' the total with extra.
            glikol_razem.Text = Math.Round(Decimal.Parse(glikol_poj.Text) + Decimal.Parse(glikol_pion.Text) + Decimal.Parse(poj_glikolu_rury.Text), 0)
        End If

    End Sub

    Private Sub opor_ururka_pion_TextChanged(sender As Object, e As EventArgs) Handles opor_ururka_pion.TextChanged, opor_rury_mh2o.TextChanged
        ' A new loss per U-tube metre, or of the risers, reaches the borehole loss and the totals, as above.
        If Val(opor_ururka_pion.Text) > 0 Then poj_glikolu_rury_TextChanged(sender, e)
    End Sub

    ''' <summary>
    ''' Same key rules as poj_glikolu_inne_KeyPress: digits, backspace and comma only.
    ''' </summary>
    Private Sub opory_inne_mh2o_KeyPress(sender As Object, e As KeyPressEventArgs) Handles opory_inne_mh2o.KeyPress
        Dim Pozycja As Integer
        Dim tekst As String = opory_inne_mh2o.Text
        Pozycja = InStr(1, tekst, ",")
        If Pozycja Then
            Mid(tekst, Pozycja, 1) = "."
        End If

        If (e.KeyChar >= "0" And e.KeyChar <= "9") Then
            e.KeyChar = e.KeyChar
        ElseIf (Asc(e.KeyChar) = 8) Then
            e.KeyChar = e.KeyChar
        ElseIf (e.KeyChar = ","c) Then
            e.KeyChar = ","c
        ElseIf (e.KeyChar = ".") Then
            e.Handled = True
            Beep()
        Else
            e.Handled = True
            Beep()
        End If

    End Sub

    ''' <summary>
    ''' The extra resistance stays as typed. Its TextChanged handler runs once more at the end, so
    ''' the totals with the extra follow the totals computed here.
    ''' </summary>
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        ' Recomputes the mode totals exactly as the TextChanged handlers do, so a click gives
        ' current figures even when no box changed.
        If ComboBox1.SelectedIndex = 0 Then

            glikol_pion.Text = "0"
            poj_glikolu_rury.Text = "0"

            If opor_podl_mh20.Text <> "" And opor_kolektora_mh2_poz.Text <> "" And glikol_poj.Text <> "" And poj_glikolu_poz.Text <> "" Then

                opory_razem_mh2o.Text = Math.Round(Decimal.Parse(opor_podl_mh20.Text) + Decimal.Parse(opor_kolektora_mh2_poz.Text), 2)
                glikol_razem.Text = Math.Round(Decimal.Parse(glikol_poj.Text) + Decimal.Parse(poj_glikolu_poz.Text), 0)
            End If
        Else
            poj_glikolu_poz.Text = "0"
            ' Here the vertical value must be numeric rather than just non-empty, like
            ' poj_glikolu_rury_TextChanged.
            If opor_podl_mh20.Text <> "" And IsNumeric(opor_kolektor_mh2o_pion.Text) And opor_rury_mh2o.Text <> "" And glikol_poj.Text <> "" And glikol_pion.Text <> "" And poj_glikolu_rury.Text <> "" Then

                opory_razem_mh2o.Text = Math.Round(Decimal.Parse(opor_podl_mh20.Text) + Decimal.Parse(opor_kolektor_mh2o_pion.Text) + Decimal.Parse(opor_rury_mh2o.Text), 2)
                glikol_razem.Text = Math.Round(Decimal.Parse(glikol_poj.Text) + Decimal.Parse(glikol_pion.Text) + Decimal.Parse(poj_glikolu_rury.Text), 0)
            End If
        End If

        If opory_razem_mh2o.Text <> "" Then
            ' Pa = mH2O × 9806.65, e.g. 2.4 × 9806.65 = 23535.96.
            opory_razem_pa.Text = Math.Round(opory_razem_mh2o.Text * 9806.65, 2)
        End If

        If opory_razem_pa.Text <> "" Then
            ' Reads the Pa text just written: 23535.96 / 1000 = 23.54.
            opory_razem_kpa.Text = Math.Round(opory_razem_pa.Text / 1000, 2)
        End If

        If opory_razem_mh2o.Text <> "" Then
            ' The mH2O total × 1000, rounded to whole units: 2.4 gives 2400;
            ' opory_inne_mh2o_TextChanged may overwrite it with the total including the extra.
            opory_razem_mbar.Text = Math.Round(opory_razem_mh2o.Text * 1000, 0)
        End If

        If przeplyw_m3.Text <> "" Then
            ' The flow × 1000, e.g. 1.2 gives 1200, which the print field below shows divided by
            ' 60 as 20.
            przeplyw_razem.Text = przeplyw_m3.Text * 1000

        End If
        ' The total with the extra volume; glikol_razem_z_inne's TextChanged then shows Button20
        ' in green.
        poj_glikolu_inne_TextChanged(poj_glikolu_inne, EventArgs.Empty)
        wydruk_przeplyw_l.Text = przeplyw_razem.Text
        If przeplyw_razem.Text <> "" Then

            ' Skipped when the flow text is empty, leaving the earlier per-minute value.
            wydruk_przeplyw_l_min.Text = Math.Round(przeplyw_razem.Text / 60, 2)
        End If
        ' Copies the base totals to the print fields before the extra is applied, so these stay
        ' without the extra resistance.
        wydruk_mh2o.Text = opory_razem_mh2o.Text
        wydruk_pa.Text = opory_razem_pa.Text
        wydruk_kpa.Text = opory_razem_kpa.Text
        opory_inne_mh2o_TextChanged(opory_inne_mh2o, EventArgs.Empty)

    End Sub

    Private Sub glikol_razem_z_inne_TextChanged(sender As Object, e As EventArgs) Handles glikol_razem_z_inne.TextChanged
        ' Shows the total with the extra in the print field and reveals Button20, which leads to
        ' the print tab.
        wydruk_ile_glikolu.Text = glikol_razem_z_inne.Text
        Button20.Visible = True
        Button20.BackColor = Color.Green

    End Sub

    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        ' Switches to the print tab.
        TabControl1.SelectedTab = tab_main_wydruk
    End Sub

    Private Sub glikol_razem_TextChanged(sender As Object, e As EventArgs) Handles glikol_razem.TextChanged
        ' Written first with the base total; the line below then changes glikol_razem_z_inne,
        ' whose handler overwrites this field with the total that includes the extra.
        wydruk_ile_glikolu.Text = glikol_razem.Text
        ' The extra is typed with a decimal comma, which is read as the point: "2,5" adds 2.5.
        glikol_razem_z_inne.Text = Val(glikol_razem.Text) + Val(Replace(poj_glikolu_inne.Text, ",", "."))

    End Sub

    Private Sub poj_glikolu_inne_TextChanged(sender As Object, e As EventArgs) Handles poj_glikolu_inne.TextChanged

        ' Held as strings; each is read through Val, which stops at the first character it cannot
        ' read.
        Dim liczba1, liczba2 As String

        liczba1 = poj_glikolu_inne.Text
        liczba2 = glikol_razem.Text

        ' The added volume is used only when positive; its decimal comma is read as the point.
        If Val(Replace(liczba1, ",", ".")) > 0 Then
            ' Extra plus base total, e.g. "2,5" and 156 give 158.5.
            glikol_razem_z_inne.Text = Val(Replace(liczba1, ",", ".")) + Val(liczba2)
        ElseIf Val(Replace(liczba1, ",", ".")) = 0 Then
            glikol_razem_z_inne.Text = glikol_razem.Text
        End If
    End Sub

    Private Sub opory_inne_mh2o_TextChanged(sender As Object, e As EventArgs) Handles opory_inne_mh2o.TextChanged
        ' Like the glycol extra, a negative value matches neither branch; only the print copies at
        ' the end run.
        Dim liczba1, liczba2 As String

        liczba1 = opory_inne_mh2o.Text
        liczba2 = opory_razem_mh2o.Text

        ' An extra above zero (typed with a decimal comma) is added to the current total and
        ' converted to Pa and kPa. Zero instead recomputes the base totals and copies them unchanged.
        If Val(Replace(liczba1, ",", ".")) > 0 Then
            ' Extra plus the current base total, e.g. 2.4 + "0,3" gives 2.7.
            opory_razem_mh2o_z_inne.Text = Val(liczba2) + Val(Replace(liczba1, ",", "."))
            ' Pa and kPa for the total with extra use the same factors as Button14, e.g. 2.7 gives
            ' 26477.96 Pa and 26.48 kPa.
            opory_razem_pa_z_inne.Text = Math.Round(opory_razem_mh2o_z_inne.Text * 9806.65, 2)
            opory_razem_kpa_z_inne.Text = Math.Round(opory_razem_pa_z_inne.Text / 1000, 2)
            ' The ×1000 figure follows the total with extra here, e.g. 2.7 gives 2700.
            opory_razem_mbar.Text = Math.Round(opory_razem_mh2o_z_inne.Text * 1000, 0)
        ElseIf Val(Replace(liczba1, ",", ".")) = 0 Then
            ' With no extra the base totals are copied first, then recomputed below from the
            ' current inputs; each sum here needs only its own inputs filled, unlike the other
            ' handlers.
            opory_razem_mh2o_z_inne.Text = opory_razem_mh2o.Text
            opory_razem_pa_z_inne.Text = opory_razem_pa.Text
            opory_razem_kpa_z_inne.Text = opory_razem_kpa.Text
            ' Zeroing these boxes fires their own handlers, which may recompute the totals again
            ' before this branch continues.
            If ComboBox1.SelectedIndex = 0 Then
                glikol_pion.Text = "0"
                poj_glikolu_rury.Text = "0"
                If opor_podl_mh20.Text <> "" And opor_kolektora_mh2_poz.Text <> "" Then
                    opory_razem_mh2o.Text = Math.Round(Decimal.Parse(opor_podl_mh20.Text) + Decimal.Parse(opor_kolektora_mh2_poz.Text), 2)
                End If
                If glikol_poj.Text <> "" And poj_glikolu_poz.Text <> "" Then
                    glikol_razem.Text = Math.Round(Decimal.Parse(glikol_poj.Text) + Decimal.Parse(poj_glikolu_poz.Text), 0)
                End If
            Else
                poj_glikolu_poz.Text = "0"
                If opor_podl_mh20.Text <> "" And opor_kolektor_mh2o_pion.Text <> "" And opor_rury_mh2o.Text <> "" Then
                    opory_razem_mh2o.Text = Math.Round(Decimal.Parse(opor_podl_mh20.Text) + Decimal.Parse(opor_kolektor_mh2o_pion.Text) + Decimal.Parse(opor_rury_mh2o.Text), 2)
                End If
                If glikol_poj.Text <> "" And glikol_pion.Text <> "" And poj_glikolu_rury.Text <> "" Then
                    glikol_razem.Text = Math.Round(Decimal.Parse(glikol_poj.Text) + Decimal.Parse(glikol_pion.Text) + Decimal.Parse(poj_glikolu_rury.Text), 0)
                End If
            End If
            ' Keeps the ×1000 figure on the recomputed base total when there is no extra.
            If opory_razem_mh2o.Text <> "" Then
                opory_razem_mbar.Text = Math.Round(opory_razem_mh2o.Text * 1000, 0)
            End If
        End If
        ' The print fields take the values with extra in every case, including when no branch
        ' above ran.
        wydruk_mh2o_inne.Text = opory_razem_mh2o_z_inne.Text
        wydruk_pa_inne.Text = opory_razem_pa_z_inne.Text
        wydruk_kpa_inne.Text = opory_razem_kpa_z_inne.Text
    End Sub

End Class
