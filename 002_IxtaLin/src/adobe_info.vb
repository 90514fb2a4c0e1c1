''' <summary>
''' Dialog that only closes itself when its OK button is clicked.
''' </summary>
Public Class adobe_info

    Private Sub adobe_info_ok_Click(ByVal sender As Object, ByVal e As EventArgs) Handles adobe_info_ok.Click
        Me.Close()
    End Sub
End Class
