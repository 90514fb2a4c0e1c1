''' <summary>
''' A new main window, not yet shown, must have five tabs with the resistance tab fourth, and text
''' passed through Encrypt must differ and come back from Dncrypt.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub MainWindowHasItsTabs()
        Using form As New Global.IxtaLin.IxtaLin
            Assert.Equal(5, form.TabControl1.TabPages.Count)
            Assert.Same(form.tab_main_opory, form.TabControl1.TabPages(3))
        End Using
    End Sub

    <Fact>
    Public Sub EncryptedValueReadsBack()
        Dim enc As New GardaTix.Encrypter_System
        Dim secret As String = enc.Encrypt("Hasło żółć")
        Assert.NotEqual("Hasło żółć", secret)
        Assert.Equal("Hasło żółć", enc.Dncrypt(secret))
    End Sub
End Class
