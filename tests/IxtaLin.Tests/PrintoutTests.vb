''' <summary>
''' Checks the printout page: selecting its tab refreshes the glycol name and today's date, and its
''' PDF button, with the save dialog answered by a timer, writes a file that is read back as one
''' page holding an image.
''' </summary>
Public Class PrintoutTests

    <Fact>
    Public Sub OpeningThePrintoutPageRefreshesIt()
        Using f = OpenMainWindow()
            f.ComboBox1.SelectedIndex = 0
            f.combo_glikol.SelectedIndex = 4
            f.TabControl1.SelectedTab = f.tab_main_wydruk
            Assert.Equal("Glikol propylenowy 30%", f.wydruk_rodzaj_glikolu.Text)
            Assert.Equal(CStr(Date.Today), f.data_wydruku.Text)
        End Using
    End Sub

    ' The save dialog is answered by entering the file name and pressing Save, as a user does.
    <Fact>
    Public Sub PdfExportWritesOnePageWithTheImage()
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), "IxtaLin_test.pdf")
        ' Deleted first so a file from an earlier run cannot pass the checks.
        IO.File.Delete(file)
        Using f = OpenMainWindow()
            f.TabControl1.SelectedTab = f.tab_main_wydruk
            Dim answer As New Timer With {.Interval = 300}
            AddHandler answer.Tick, Sub()
                                        Dim dialog = Application.OpenForms.Cast(Of Form).LastOrDefault()
                                        ' Skips the main window, the form named Zaczekaj and
                                        ' hidden forms, so only the visible save dialog is
                                        ' answered; the lookups need a button labelled Save.
                                        If dialog Is Nothing OrElse dialog Is f OrElse dialog.Name = "Zaczekaj" OrElse Not dialog.Visible Then Return
                                        answer.Stop()
                                        Dim controls = dialog.Controls.Cast(Of Control)
                                        controls.First(Function(c) c.Text = "IxtaLin_wydruk").Text = file
                                        CType(controls.First(Function(c) c.Text = "Save"), Button).PerformClick()
                                    End Sub
            ' Started before the click so it can tick while the dialog the click opens waits for
            ' an answer.
            answer.Start()
            Click(f.Button15)
        End Using
        Dim pdf As String = Text.Encoding.ASCII.GetString(IO.File.ReadAllBytes(file))
        Assert.StartsWith("%PDF", pdf)
        Assert.Single(Text.RegularExpressions.Regex.Matches(pdf, "/Type\s*/Page\b"))
        Assert.Contains("/Subtype/Image", pdf)
    End Sub
End Class
