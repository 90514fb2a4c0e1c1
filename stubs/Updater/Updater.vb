' Stand-in for the outside updater program that IxtaLin starts with /checknow, /configure or /silent
' (not to be had here): it shows what it was asked and that there is no update server here.
Module Updater
    Sub Main(ByVal args() As String)
        MessageBox.Show("Polecenie: " & String.Join(" ", args) & vbCrLf & "Brak serwera aktualizacji - nie sprawdzono aktualizacji.", "IxtaLin - aktualizacje")
    End Sub
End Module
