Imports System.Resources
Imports System.Reflection
Imports System.Text.RegularExpressions 'Sprawdzenie poprawnosci emaila
Imports System.Net.Mail
Imports System.Net.Dns
Imports System.Net
Imports System.Text
Imports System.IO
Imports System.ComponentModel

''' <summary>
''' Registration form that collects company, address, email and login data, emails a random
''' six-digit activation code to the entered address, and creates a local account only after the
''' user types that code back. The register click drives the whole flow: it checks for empty text
''' boxes and for an existing account folder, sends the code, prompts for it, then writes three
''' files under the Konta folder beside the executable and mails a notice with the company data to
''' the sending address. The email box is checked against EmailAddressCheck when focus leaves it.
''' </summary>
Public Class Rejestracja
    Dim KOD As New GardaTix.Activation_Code
    Dim ENC As New GardaTix.Encrypter_System
    ''' <summary>
    ''' Holds the code generated by the latest register click until the prompt compares against it;
    ''' each click replaces it.
    ''' </summary>
    Dim kod_aktywacyjny As String
    Dim czytaj_textbox As String
    ''' <summary>
    ''' Filled from the text boxes at the start of each register click and used only in the
    ''' notification mail body.
    ''' </summary>
    Public user As String
    Public adres1 As String
    Public adres2 As String
    Public email As String

    ''' <summary>
    ''' Shows the login form again before closing this one, so cancelling returns the user to login.
    ''' </summary>
    Private Sub Firma_register_cancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles firma_register_cancel.Click
        login.Show()
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)
        login.Show()
    End Sub

    Private Sub Rejestracja_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The title carries the running assembly's version, the same value later put into the
        ' notification mail.
        Me.Text = "IxtaLin " & Assembly.GetExecutingAssembly().GetName().Version.ToString
    End Sub

    Public Function CheckInternetConnection() As Boolean
        ' Reachability is judged by whether one GET to a fixed public page completes; any
        ' exception, whether from DNS, timeout or HTTP error status, yields False.
        Dim request As WebRequest = WebRequest.Create(New Uri("http://www.google.com/"))
        Try
            request.GetResponse().Close()
            request = Nothing
            Return True
        Catch ex As Exception
            request = Nothing
            Return False
        End Try
    End Function
    Private Sub TextBox1_Validating(sender As Object, e As CancelEventArgs) Handles firma_register_email.Validating
        Dim rm As New ResourceManager("IxtaLin.Resources", Assembly.GetExecutingAssembly())
        Dim rs As ResourceSet = rm.GetResourceSet(My.Application.UICulture, True, True)
        Dim checkdata As String = firma_register_email.Text

        If Not EmailAddressCheck(checkdata) Then

            ' Choosing Yes (retry) sets Cancel and keeps focus in the email box; choosing No lets
            ' focus leave with the invalid address still entered.
            If MessageBox.Show(rm.GetString("ZlyAdresEmail") & rm.GetString("ZlyAdresEmailPowtorz"), rm.GetString("ZlyAdresEmail"), MessageBoxButtons.YesNo, MessageBoxIcon.Error) = System.Windows.Forms.DialogResult.Yes Then


                e.Cancel = True
            End If
        End If
    End Sub
    Function EmailAddressCheck(ByVal emailAddress As String) As Boolean
        Dim pattern As String = "^[a-zA-Z][\w\.-]*[a-zA-Z0-9]@[a-zA-Z0-9][\w\.-]*[a-zA-Z0-9]\.[a-zA-Z][a-zA-Z\.]" & "*[a-zA-Z]$"
        Dim emailAddressMatch As Match = Regex.Match(emailAddress, pattern)
        If emailAddressMatch.Success Then
            EmailAddressCheck = True
        Else
            EmailAddressCheck = False
        End If
    End Function

    Public Function GetRemoteFile(ByVal url As String) As String
        Dim response As HttpWebResponse = DirectCast(DirectCast(WebRequest.Create(url) _
         , HttpWebRequest).GetResponse, HttpWebResponse)
        Dim reader As New StreamReader(response.GetResponseStream)

        ' The whole response body is read into one string; an HTTP error status makes GetResponse
        ' throw before anything is read.
        GetRemoteFile = reader.ReadToEnd
        reader.Dispose()
    End Function
    Private Sub Firma_register_Click(ByVal sender As Object, ByVal e As EventArgs) Handles firma_register.Click
        Dim rm As New ResourceManager("IxtaLin.Resources", Assembly.GetExecutingAssembly())
        Dim rs As ResourceSet = rm.GetResourceSet(My.Application.UICulture, True, True)
        user = firma_register_name.Text
        adres1 = firma_register_adres1.Text
        adres2 = firma_register_adres2.Text
        email = firma_register_email.Text
        Dim Generator As New System.Security.Cryptography.RNGCryptoServiceProvider
        Dim bajty(3) As Byte
        Generator.GetBytes(bajty)
        ' Four random bytes form a UInt32, reduced mod 800000 to 0–799999 and shifted by 100000,
        ' so the code is always six digits from 100000 to 899999; e.g. a value of 1000000 gives
        ' 200000, then 300000.
        Dim gen_kod As String = CStr(100000 + CInt(BitConverter.ToUInt32(bajty, 0) Mod 800000UI))
        kod_aktywacyjny = gen_kod
        ' Only text boxes placed directly on the form are examined; one empty box is enough to
        ' stop registration.
        If (Me.Controls.OfType(Of TextBox).Where(Function(txt) txt.Text.Length = 0).Select(Function(txt) txt.Name).Any()) Then
            MsgBox(rm.GetString("WypelnijPola"))
        Else


            ' The account folder is named after the login text, so an existing folder of that name
            ' means the login is taken.
            If System.IO.Directory.Exists(Application.StartupPath & "\Konta\" & firma_register_user.Text) = True Then
                MsgBox(rm.GetString("UserIstnieje"), vbInformation)
            Else
                Try
                    Dim m As MailMessage = New MailMessage()
                    m.From = New MailAddress("registration@vendor.example", "")
                    m.To.Add(New MailAddress(firma_register_email.Text, ""))

                    m.Subject = rm.GetString("MailSubject")
                    m.Body = rm.GetString("ActivationMail") & " <b>" & kod_aktywacyjny & "</b><br /> <br>----------<br><b>IxtaLin 2.0.2.3 by LanvevoTech: The Best in Earth</b><br><a href='https://vendor.example/PL'>https://vendor.example/PL"
                    m.IsBodyHtml = True
                    Dim smtp As SmtpClient = New SmtpClient("ssl0.ovh.net")
                    smtp.UseDefaultCredentials = False
                    smtp.Credentials = New Net.NetworkCredential("registration@vendor.example", "SMTP_PASSWORD_PLACEHOLDER")
                    smtp.Port = "587"
                    smtp.EnableSsl = True
                    smtp.DeliveryMethod = SmtpDeliveryMethod.Network
                    smtp.Send(m)
                Catch ex As Exception
                    ' A send failure only shows the exception text; the flow still continues to
                    ' the code prompt below.
                    MsgBox(ex.ToString)
                End Try

                ' Cancelling the prompt returns an empty string, which never equals the six-digit
                ' code, so it is treated as a wrong code.
                Dim czy_kod_poprawny As String = InputBox(rm.GetString("PodajKOD"), rm.GetString("AktywujAplikacje"), "")
                If czy_kod_poprawny = kod_aktywacyjny Then
                    MsgBox(rm.GetString("AktywacjaUdana"), vbInformation)
                    If System.IO.Directory.Exists(Application.StartupPath & "\Konta") = False Then
                        System.IO.Directory.CreateDirectory(Application.StartupPath & "\Konta")
                    End If
                    ' The folder is created only after the code matches, so a wrong code leaves no
                    ' trace on disk.
                    System.IO.Directory.CreateDirectory(Application.StartupPath & "\Konta\" & firma_register_user.Text)
                    Dim stream, stream2, stream3 As System.IO.StreamWriter
                    stream = New System.IO.StreamWriter(Application.StartupPath & "\Konta\" & firma_register_user.Text & "\user.dat")

                    stream2 = New System.IO.StreamWriter(Application.StartupPath & "\Konta\" & firma_register_user.Text & "\secret.dat")
                    stream3 = New System.IO.StreamWriter(Application.StartupPath & "\Konta\" & firma_register_user.Text & "\email.dat")
                    ' Each file holds only the value returned by ENC.Encrypt for its field: login,
                    ' password and email respectively.
                    stream.Write(ENC.Encrypt(firma_register_user.Text))

                    stream2.Write(ENC.Encrypt(firma_register_pass.Text))
                    stream3.Write(ENC.Encrypt(firma_register_email.Text))
                    stream.Close()

                    stream2.Close()
                    stream3.Close()
                    ' This notice is sent outside any Try, so a failure here raises after the
                    ' account files already exist and skips the return to login.
                    Dim m As MailMessage = New MailMessage()
                    m.From = New MailAddress("registration@vendor.example", "")
                    m.To.Add(New MailAddress("registration@vendor.example", ""))

                    m.Subject = "Nowy klient używa IxtaLin " & Assembly.GetExecutingAssembly().GetName().Version.ToString & "!"
                    m.Body = "Właśnie zarejestrował się nowy Użytkownik aplikacji <b>IxtaLin " & Assembly.GetExecutingAssembly().GetName().Version.ToString & "</b><br /><br />Dane Użytkownika:<br />Nazwa Firmy:<b>" & user & "</b><br />Ulica:<b>" & adres1 & "</b><br />Miasto:<b>" & adres2 & "</b><br />E-mail:<b>" & email & "</b><br /><br /><br />Informacja wysłana z aplikacji <b>IxtaLin " & Assembly.GetExecutingAssembly().GetName().Version.ToString & "</b>"
                    m.IsBodyHtml = True
                    Dim smtp As SmtpClient = New SmtpClient("ssl0.ovh.net")
                    smtp.UseDefaultCredentials = False
                    smtp.Credentials = New Net.NetworkCredential("registration@vendor.example", "SMTP_PASSWORD_PLACEHOLDER")
                    smtp.Port = "587"
                    smtp.EnableSsl = True
                    smtp.DeliveryMethod = SmtpDeliveryMethod.Network
                    smtp.Send(m)

                    login.Show()
                    Me.Close()

                Else
                    MsgBox(rm.GetString("KodZly"), vbCritical)

                End If
            End If
        End If
    End Sub


End Class
