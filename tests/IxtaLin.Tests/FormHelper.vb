' Opens the main window as Sub Main builds it, and clicks a button the way a user does.
Module FormHelper
    Function OpenMainWindow() As Global.IxtaLin.IxtaLin
        Dim form As New Global.IxtaLin.IxtaLin
        form.Show()
        Return form
    End Function

    ' The collector type, a 7.5 kW source and a glycol (1: ethylene 30 %, 4: propylene 30 %).
    Function OpenWithGlycol(ByVal collector As Integer, Optional ByVal glikol As Integer = 1) As Global.IxtaLin.IxtaLin
        Dim form = OpenMainWindow()
        form.ComboBox1.SelectedIndex = collector
        form.moc_chl_pompy.Text = "7.5"
        form.combo_glikol.SelectedIndex = glikol
        Return form
    End Function

    Sub Click(ByVal button As Button)
        GetType(Button).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(button, {EventArgs.Empty})
    End Sub

    ' Closes each message box as it opens, as a user pressing OK does.
    Function CloseMessageBoxes() As Timer
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    For Each box In Application.OpenForms.Cast(Of Form).Where(Function(w) w.GetType().Name = "MessageBoxForm").ToList()
                                        box.Close()
                                    Next
                                End Sub
        closer.Start()
        Return closer
    End Function
End Module
