''' <summary>
''' Login window that checks a user name and password against the stored account and reports the
''' result in a localized message box. The password file is read and decrypted with the form's own
''' Encrypter_System instance. A successful login closes the window, and so does switching to
''' registration.
''' </summary>
Public Class login
    Dim ENC As New GardaTix.Encrypter_System

    ' Checks the name and password against the account that Rejestracja writes (Konta\<user>\secret.dat).
    Private Sub login_ok_Click(ByVal sender As Object, ByVal e As EventArgs) Handles login_ok.Click
        Dim rm As New Resources.ResourceManager("IxtaLin.Resources", Reflection.Assembly.GetExecutingAssembly())
        Dim secret As String = Application.StartupPath & "\Konta\" & login_user.Text & "\secret.dat"
        ' AndAlso short-circuits, so an empty name or a missing file fails before any read or
        ' decryption and shows the failure message instead of throwing.
        If login_user.Text <> "" AndAlso System.IO.File.Exists(secret) AndAlso ENC.Dncrypt(System.IO.File.ReadAllText(secret)) = login_pass.Text Then
            MsgBox(rm.GetString("LogowanieUdane"), vbInformation)
            Me.Close()
        Else
            ' On failure the window stays open for another try. The login test relies on this when
            ' it checks Visible.
            MsgBox(rm.GetString("LogowanieNieudane"), vbCritical)
        End If
    End Sub

    Private Sub login_register_Click(ByVal sender As Object, ByVal e As EventArgs) Handles login_register.Click
        ' The registration form is opened through its default instance before this window closes.
        Rejestracja.Show()
        Me.Close()
    End Sub
End Class
