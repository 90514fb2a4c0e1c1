''' <summary>
''' Tests the account code. The registration form's email check is run over valid and invalid
''' addresses. The login form's password check is run against an account file written the way
''' registration writes it, using the same Encrypter_System.
''' </summary>
Public Class AccountTests

    ''' <summary>
    ''' The rejected cases show that each of these fails: a domain without a dot-separated suffix, a
    ''' space, an empty part before @, and a leading digit.
    ''' </summary>
    <Theory>
    <InlineData("jan.kowalski@firma.pl", True)>
    <InlineData("a_b-c@serwer.com.pl", True)>
    <InlineData("jan.kowalski@firma", False)>
    <InlineData("jan kowalski@firma.pl", False)>
    <InlineData("@firma.pl", False)>
    <InlineData("1jan@firma.pl", False)>
    Public Sub EmailAddressCheck(ByVal address As String, ByVal valid As Boolean)
        ' The form is created but never shown, so only its check method runs.
        Using registration As New Global.IxtaLin.Rejestracja
            Assert.Equal(valid, registration.EmailAddressCheck(address))
        End Using
    End Sub

    ' The account is written as Rejestracja writes it after a successful activation.
    <Fact>
    Public Sub LoginChecksThePasswordOfTheAccount()
        ' The folder is built from Application.StartupPath, the same base that login uses, so both
        ' sides find the same secret.dat.
        Dim folder As String = IO.Path.Combine(Application.StartupPath, "Konta", "Projektant")
        IO.Directory.CreateDirectory(folder)
        IO.File.WriteAllText(IO.Path.Combine(folder, "secret.dat"), New GardaTix.Encrypter_System().Encrypt("tajne hasło"))
        ' Both login outcomes open a MsgBox that would block the Click call. The timer closes
        ' those boxes so the test can go on.
        Using closer = CloseMessageBoxes()
            Dim wrong As New Global.IxtaLin.login
            wrong.Show()
            wrong.login_user.Text = "Projektant"
            wrong.login_pass.Text = "złe hasło"
            Click(wrong.login_ok)
            Assert.True(wrong.Visible)
            wrong.Close()
            Dim right As New Global.IxtaLin.login
            right.Show()
            right.login_user.Text = "Projektant"
            right.login_pass.Text = "tajne hasło"
            Click(right.login_ok)
            ' Only the success path calls Close, and closing a shown modeless form disposes it.
            ' IsDisposed therefore proves the password matched.
            Assert.True(right.IsDisposed)
        End Using
    End Sub
End Class
