' Opens the main window as Sub Main builds it, and clicks a button the way a user does.
Module FormHelper
    Function OpenMainWindow() As Global.IxtaLin.IxtaLin
        Dim form As New Global.IxtaLin.IxtaLin
        form.Show()
        Return form
    End Function

    Sub Click(ByVal button As Button)
        GetType(Button).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(button, {EventArgs.Empty})
    End Sub
End Module
