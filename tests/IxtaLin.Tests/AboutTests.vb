Public Class AboutTests

    ' about_Load reads the name and company of the running program (here the test runner) and the version of IxtaLin.
    <Fact>
    Public Sub AboutShowsNameCompanyAndVersion()
        Using about As New Global.IxtaLin.about
            about.Show()
            Dim program = Diagnostics.FileVersionInfo.GetVersionInfo(Reflection.Assembly.GetEntryAssembly().Location)
            Assert.Equal(program.ProductName, about.app.Text)
            Assert.Equal(program.CompanyName, about.firma.Text)
            Assert.Equal("2.0.2.3", about.version.Text)
        End Using
    End Sub
End Class
