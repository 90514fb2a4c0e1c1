Imports System.Net.Mail.MailMessage
Imports System.Net.Mail
Imports System.Net
Public Class Activation_Code
    ''' <summary>
    ''' Builds the mail, sends it through Gmail's SMTP server on port 587 with SSL, and logs in with
    ''' the sender address and password. The body repeats the code in Polish, English and German.
    ''' Any exception is swallowed by the empty Catch, such as a bad address, a rejected login or a
    ''' network error.
    ''' </summary>
    Public Function Send_Activation_Code(ByVal SendFrom As String, ByVal Password As String, ByVal SendTo As String, ByVal Subject As String, ByVal ActivationCode As String)
        Dim Private_Message As New System.Net.Mail.MailMessage
        Try
            With Private_Message
                .From = New MailAddress(SendFrom)
                .To.Add(SendTo)
                .Subject = Subject
                .Body = "" + "PL - Twój kod aktywacyjny to: " + ActivationCode + vbNewLine + vbNewLine + "EN - Your Activation Code Is: " + ActivationCode + vbNewLine + vbNewLine + "DE - Ihren Aktivierungscode ist: " + ActivationCode + vbNewLine + vbNewLine + "IxtaLin 2.0 by ZalroBex: The Best in Earth"
                Dim Servers As New SmtpClient("smtp.gmail.com")
                Servers.Port = 587
                Servers.EnableSsl = True
                Servers.Credentials = New NetworkCredential(SendFrom, Password)
                With Servers
                    .Send(Private_Message)
                End With
                ' Reached only when Send returns without throwing, so the user sees this prompt
                ' only after a successful send.
                MsgBox("PL - Sprawdź skrzynkę e-mail aby pobrać kod aktywacyjny." + vbNewLine + vbNewLine + "EN - Check Your Email To Get The Activation Code" + vbNewLine + vbNewLine + "DE - Überprüfen Sie Ihre E-Mail bekommt man den Aktivierungscode", MsgBoxStyle.Information, "Activation Code")
            End With
        Catch : End Try
        ' Returns Nothing whether or not the mail was sent.
        Return Nothing
    End Function
End Class
